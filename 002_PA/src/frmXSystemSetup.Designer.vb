Namespace PA
Partial Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXSystemSetup))
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.grpRates = New DevExpress.XtraEditors.GroupControl()
        Me.chkFuture = New System.Windows.Forms.CheckBox()
        Me.lblFutureRates = New DevExpress.XtraEditors.LabelControl()
        Me.dtpFuture = New DevExpress.XtraEditors.DateEdit()
        Me.lblThreshold = New DevExpress.XtraEditors.LabelControl()
        Me.dtpThreshold = New DevExpress.XtraEditors.TimeEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.tabRates = New DevExpress.XtraTab.XtraTabControl()
        Me.tabanimal = New DevExpress.XtraTab.XtraTabPage()
        Me.gcAnimal = New DevExpress.XtraGrid.GridControl()
        Me.viewAnimal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.editRate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.tabbreed = New DevExpress.XtraTab.XtraTabPage()
        Me.gcBreed = New DevExpress.XtraGrid.GridControl()
        Me.viewBreed = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabcategory = New DevExpress.XtraTab.XtraTabPage()
        Me.gcCategory = New DevExpress.XtraGrid.GridControl()
        Me.viewCategory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabrunsize = New DevExpress.XtraTab.XtraTabPage()
        Me.gcRunSize = New DevExpress.XtraGrid.GridControl()
        Me.viewRunSize = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabweight = New DevExpress.XtraTab.XtraTabPage()
        Me.gcWeight = New DevExpress.XtraGrid.GridControl()
        Me.viewWeight = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grpReports = New DevExpress.XtraEditors.GroupControl()
        Me.btnCancelReports = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveReports = New DevExpress.XtraEditors.SimpleButton()
        Me.tabReports = New DevExpress.XtraTab.XtraTabControl()
        Me.tabtradingname = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrading = New DevExpress.XtraEditors.MemoEdit()
        Me.tabterms = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTerms = New DevExpress.XtraEditors.MemoEdit()
        Me.taback = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReportsAck = New DevExpress.XtraEditors.MemoEdit()
        Me.tabconf = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReportConf = New DevExpress.XtraEditors.MemoEdit()
        Me.tabinvoice = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReportInv = New DevExpress.XtraEditors.MemoEdit()
        Me.tabprovack = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReportProvAck = New DevExpress.XtraEditors.MemoEdit()
        Me.tabprovconf = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReportProvConf = New DevExpress.XtraEditors.MemoEdit()
        Me.tabprovinvoice = New DevExpress.XtraTab.XtraTabPage()
        Me.txtReportProvInv = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lstSetup = New DevExpress.XtraEditors.ListBoxControl()
        Me.grpSetup = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.gcSetup = New DevExpress.XtraGrid.GridControl()
        Me.viewSetup = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.editTime = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.editNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.mnuAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuRemoveBreed = New DevExpress.XtraBars.BarSubItem()
        Me.mnuRemoveBreedSingle = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuBreedsFor = New DevExpress.XtraBars.BarSubItem()
        Me.mnuRemoveBreedAll = New DevExpress.XtraBars.BarListItem()
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.ssUpdate = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabmedication = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReportMedication = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.grpRates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRates.SuspendLayout()
        CType(Me.dtpFuture.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFuture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpThreshold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabRates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRates.SuspendLayout()
        Me.tabanimal.SuspendLayout()
        CType(Me.gcAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabbreed.SuspendLayout()
        CType(Me.gcBreed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewBreed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabcategory.SuspendLayout()
        CType(Me.gcCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabrunsize.SuspendLayout()
        CType(Me.gcRunSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewRunSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabweight.SuspendLayout()
        CType(Me.gcWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReports.SuspendLayout()
        CType(Me.tabReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReports.SuspendLayout()
        Me.tabtradingname.SuspendLayout()
        CType(Me.txtTrading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabterms.SuspendLayout()
        CType(Me.txtTerms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.taback.SuspendLayout()
        CType(Me.txtReportsAck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabconf.SuspendLayout()
        CType(Me.txtReportConf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabinvoice.SuspendLayout()
        CType(Me.txtReportInv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabprovack.SuspendLayout()
        CType(Me.txtReportProvAck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabprovconf.SuspendLayout()
        CType(Me.txtReportProvConf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabprovinvoice.SuspendLayout()
        CType(Me.txtReportProvInv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSetup.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.gcSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabmedication.SuspendLayout()
        CType(Me.txtReportMedication.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(612, 320)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 31
        Me.btnOK.Text = "Close"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.grpReports)
        Me.PanelControl1.Controls.Add(Me.grpRates)
        Me.PanelControl1.Controls.Add(Me.lstSetup)
        Me.PanelControl1.Controls.Add(Me.grpSetup)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(665, 302)
        Me.PanelControl1.TabIndex = 36
        '
        'grpRates
        '
        Me.grpRates.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpRates.AppearanceCaption.Options.UseFont = True
        Me.grpRates.Controls.Add(Me.chkFuture)
        Me.grpRates.Controls.Add(Me.lblFutureRates)
        Me.grpRates.Controls.Add(Me.dtpFuture)
        Me.grpRates.Controls.Add(Me.lblThreshold)
        Me.grpRates.Controls.Add(Me.dtpThreshold)
        Me.grpRates.Controls.Add(Me.RadioGroup1)
        Me.grpRates.Controls.Add(Me.tabRates)
        Me.grpRates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpRates.Location = New System.Drawing.Point(137, 2)
        Me.grpRates.Name = "grpRates"
        Me.grpRates.Size = New System.Drawing.Size(526, 298)
        Me.grpRates.TabIndex = 5
        Me.grpRates.Text = "Rates"
        '
        'chkFuture
        '
        Me.chkFuture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFuture.AutoSize = True
        Me.chkFuture.Location = New System.Drawing.Point(262, 40)
        Me.chkFuture.Name = "chkFuture"
        Me.chkFuture.Size = New System.Drawing.Size(15, 14)
        Me.chkFuture.TabIndex = 104
        Me.chkFuture.UseVisualStyleBackColor = True
        '
        'lblFutureRates
        '
        Me.lblFutureRates.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFutureRates.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFutureRates.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblFutureRates.Appearance.Options.UseFont = True
        Me.lblFutureRates.Appearance.Options.UseForeColor = True
        Me.lblFutureRates.Location = New System.Drawing.Point(283, 40)
        Me.lblFutureRates.Name = "lblFutureRates"
        Me.lblFutureRates.Size = New System.Drawing.Size(111, 13)
        Me.lblFutureRates.TabIndex = 103
        Me.lblFutureRates.Text = "FUTURE Rates Start"
        '
        'dtpFuture
        '
        Me.dtpFuture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpFuture.EditValue = New Date(2016, 6, 5, 14, 28, 19, 0)
        Me.dtpFuture.Location = New System.Drawing.Point(403, 37)
        Me.dtpFuture.Name = "dtpFuture"
        Me.dtpFuture.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpFuture.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.dtpFuture.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpFuture.Size = New System.Drawing.Size(115, 20)
        Me.dtpFuture.TabIndex = 102
        '
        'lblThreshold
        '
        Me.lblThreshold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThreshold.Location = New System.Drawing.Point(324, 40)
        Me.lblThreshold.Name = "lblThreshold"
        Me.lblThreshold.Size = New System.Drawing.Size(108, 13)
        Me.lblThreshold.TabIndex = 101
        Me.lblThreshold.Text = "Leaving threshold time"
        '
        'dtpThreshold
        '
        Me.dtpThreshold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpThreshold.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dtpThreshold.Location = New System.Drawing.Point(438, 37)
        Me.dtpThreshold.Name = "dtpThreshold"
        Me.dtpThreshold.Properties.Appearance.Options.UseTextOptions = True
        Me.dtpThreshold.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtpThreshold.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpThreshold.Properties.Mask.EditMask = "t"
        Me.dtpThreshold.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtpThreshold.Size = New System.Drawing.Size(80, 20)
        Me.dtpThreshold.TabIndex = 100
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = ""
        Me.RadioGroup1.Location = New System.Drawing.Point(10, 30)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("", "Standard"), New DevExpress.XtraEditors.Controls.RadioGroupItem("L", "Low"), New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Peak")})
        Me.RadioGroup1.Size = New System.Drawing.Size(236, 38)
        Me.RadioGroup1.TabIndex = 99
        '
        'tabRates
        '
        Me.tabRates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.tabRates.Location = New System.Drawing.Point(6, 80)
        Me.tabRates.Name = "tabRates"
        Me.tabRates.SelectedTabPage = Me.tabanimal
        Me.tabRates.Size = New System.Drawing.Size(515, 215)
        Me.tabRates.TabIndex = 98
        Me.tabRates.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabanimal, Me.tabbreed, Me.tabcategory, Me.tabrunsize, Me.tabweight})
        '
        'tabanimal
        '
        Me.tabanimal.Controls.Add(Me.gcAnimal)
        Me.tabanimal.Name = "tabanimal"
        Me.tabanimal.Size = New System.Drawing.Size(509, 187)
        Me.tabanimal.Text = "by Animal"
        '
        'gcAnimal
        '
        Me.gcAnimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAnimal.Location = New System.Drawing.Point(0, 0)
        Me.gcAnimal.MainView = Me.viewAnimal
        Me.gcAnimal.Name = "gcAnimal"
        Me.gcAnimal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editRate})
        Me.gcAnimal.Size = New System.Drawing.Size(509, 187)
        Me.gcAnimal.TabIndex = 75
        Me.gcAnimal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewAnimal})
        '
        'viewAnimal
        '
        Me.viewAnimal.GridControl = Me.gcAnimal
        Me.viewAnimal.Name = "viewAnimal"
        Me.viewAnimal.OptionsCustomization.AllowFilter = False
        Me.viewAnimal.OptionsView.ColumnAutoWidth = False
        Me.viewAnimal.OptionsView.ShowGroupPanel = False
        Me.viewAnimal.OptionsView.ShowIndicator = False
        '
        'editRate
        '
        Me.editRate.Appearance.Options.UseTextOptions = True
        Me.editRate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.editRate.AutoHeight = False
        Me.editRate.Mask.EditMask = "C"
        Me.editRate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.editRate.Mask.UseMaskAsDisplayFormat = True
        Me.editRate.Name = "editRate"
        '
        'tabbreed
        '
        Me.tabbreed.Controls.Add(Me.gcBreed)
        Me.tabbreed.Name = "tabbreed"
        Me.tabbreed.Size = New System.Drawing.Size(509, 187)
        Me.tabbreed.Text = "by Breed"
        '
        'gcBreed
        '
        Me.gcBreed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBreed.Location = New System.Drawing.Point(0, 0)
        Me.gcBreed.MainView = Me.viewBreed
        Me.gcBreed.Name = "gcBreed"
        Me.gcBreed.Size = New System.Drawing.Size(509, 187)
        Me.gcBreed.TabIndex = 76
        Me.gcBreed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewBreed})
        '
        'viewBreed
        '
        Me.viewBreed.GridControl = Me.gcBreed
        Me.viewBreed.Name = "viewBreed"
        Me.viewBreed.OptionsCustomization.AllowFilter = False
        Me.viewBreed.OptionsView.ColumnAutoWidth = False
        Me.viewBreed.OptionsView.ShowGroupPanel = False
        '
        'tabcategory
        '
        Me.tabcategory.Controls.Add(Me.gcCategory)
        Me.tabcategory.Name = "tabcategory"
        Me.tabcategory.Size = New System.Drawing.Size(509, 187)
        Me.tabcategory.Text = "by Category"
        '
        'gcCategory
        '
        Me.gcCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCategory.Location = New System.Drawing.Point(0, 0)
        Me.gcCategory.MainView = Me.viewCategory
        Me.gcCategory.Name = "gcCategory"
        Me.gcCategory.Size = New System.Drawing.Size(509, 187)
        Me.gcCategory.TabIndex = 76
        Me.gcCategory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewCategory})
        '
        'viewCategory
        '
        Me.viewCategory.GridControl = Me.gcCategory
        Me.viewCategory.Name = "viewCategory"
        Me.viewCategory.OptionsCustomization.AllowFilter = False
        Me.viewCategory.OptionsView.ColumnAutoWidth = False
        Me.viewCategory.OptionsView.ShowGroupPanel = False
        '
        'tabrunsize
        '
        Me.tabrunsize.Controls.Add(Me.gcRunSize)
        Me.tabrunsize.Name = "tabrunsize"
        Me.tabrunsize.Size = New System.Drawing.Size(509, 187)
        Me.tabrunsize.Text = "by Run Size"
        '
        'gcRunSize
        '
        Me.gcRunSize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRunSize.Location = New System.Drawing.Point(0, 0)
        Me.gcRunSize.MainView = Me.viewRunSize
        Me.gcRunSize.Name = "gcRunSize"
        Me.gcRunSize.Size = New System.Drawing.Size(509, 187)
        Me.gcRunSize.TabIndex = 76
        Me.gcRunSize.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewRunSize})
        '
        'viewRunSize
        '
        Me.viewRunSize.GridControl = Me.gcRunSize
        Me.viewRunSize.Name = "viewRunSize"
        Me.viewRunSize.OptionsCustomization.AllowFilter = False
        Me.viewRunSize.OptionsView.ColumnAutoWidth = False
        Me.viewRunSize.OptionsView.ShowGroupPanel = False
        '
        'tabweight
        '
        Me.tabweight.Controls.Add(Me.gcWeight)
        Me.tabweight.Name = "tabweight"
        Me.tabweight.Size = New System.Drawing.Size(509, 187)
        Me.tabweight.Text = "byWeight"
        '
        'gcWeight
        '
        Me.gcWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcWeight.Location = New System.Drawing.Point(0, 0)
        Me.gcWeight.MainView = Me.viewWeight
        Me.gcWeight.Name = "gcWeight"
        Me.gcWeight.Size = New System.Drawing.Size(509, 187)
        Me.gcWeight.TabIndex = 76
        Me.gcWeight.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewWeight})
        '
        'viewWeight
        '
        Me.viewWeight.GridControl = Me.gcWeight
        Me.viewWeight.Name = "viewWeight"
        Me.viewWeight.OptionsCustomization.AllowFilter = False
        Me.viewWeight.OptionsView.ColumnAutoWidth = False
        Me.viewWeight.OptionsView.ShowGroupPanel = False
        '
        'grpReports
        '
        Me.grpReports.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpReports.AppearanceCaption.Options.UseFont = True
        Me.grpReports.Controls.Add(Me.btnCancelReports)
        Me.grpReports.Controls.Add(Me.btnSaveReports)
        Me.grpReports.Controls.Add(Me.tabReports)
        Me.grpReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpReports.Location = New System.Drawing.Point(137, 2)
        Me.grpReports.Name = "grpReports"
        Me.grpReports.Size = New System.Drawing.Size(526, 298)
        Me.grpReports.TabIndex = 7
        Me.grpReports.Text = "Reports"
        '
        'btnCancelReports
        '
        Me.btnCancelReports.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelReports.Location = New System.Drawing.Point(451, 261)
        Me.btnCancelReports.Name = "btnCancelReports"
        Me.btnCancelReports.Size = New System.Drawing.Size(65, 25)
        Me.btnCancelReports.TabIndex = 36
        Me.btnCancelReports.Text = "Cancel"
        '
        'btnSaveReports
        '
        Me.btnSaveReports.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveReports.Location = New System.Drawing.Point(380, 261)
        Me.btnSaveReports.Name = "btnSaveReports"
        Me.btnSaveReports.Size = New System.Drawing.Size(65, 25)
        Me.btnSaveReports.TabIndex = 35
        Me.btnSaveReports.Text = "Save"
        '
        'tabReports
        '
        Me.tabReports.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.tabReports.Location = New System.Drawing.Point(5, 25)
        Me.tabReports.Name = "tabReports"
        Me.tabReports.SelectedTabPage = Me.tabtradingname
        Me.tabReports.Size = New System.Drawing.Size(518, 225)
        Me.tabReports.TabIndex = 34
        Me.tabReports.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabtradingname, Me.tabterms, Me.taback, Me.tabconf, Me.tabinvoice, Me.tabprovack, Me.tabprovconf, Me.tabprovinvoice, Me.tabmedication})
        '
        'tabtradingname
        '
        Me.tabtradingname.Controls.Add(Me.LabelControl1)
        Me.tabtradingname.Controls.Add(Me.txtTrading)
        Me.tabtradingname.Name = "tabtradingname"
        Me.tabtradingname.Size = New System.Drawing.Size(512, 197)
        Me.tabtradingname.Text = "Trading Name"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(447, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Your name and address details to print on: Invoice, Contract, Confirmation, Ackno" & _
    "wledgment"
        '
        'txtTrading
        '
        Me.txtTrading.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtTrading.Location = New System.Drawing.Point(3, 29)
        Me.txtTrading.Name = "txtTrading"
        Me.txtTrading.Size = New System.Drawing.Size(505, 164)
        Me.txtTrading.TabIndex = 4
        '
        'tabterms
        '
        Me.tabterms.Controls.Add(Me.LabelControl2)
        Me.tabterms.Controls.Add(Me.txtTerms)
        Me.tabterms.Name = "tabterms"
        Me.tabterms.Size = New System.Drawing.Size(512, 197)
        Me.tabterms.Text = "Contract"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(147, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Text to be printed on Contract"
        '
        'txtTerms
        '
        Me.txtTerms.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtTerms.Location = New System.Drawing.Point(3, 29)
        Me.txtTerms.Name = "txtTerms"
        Me.txtTerms.Size = New System.Drawing.Size(448, 148)
        Me.txtTerms.TabIndex = 2
        '
        'taback
        '
        Me.taback.Controls.Add(Me.LabelControl3)
        Me.taback.Controls.Add(Me.txtReportsAck)
        Me.taback.Name = "taback"
        Me.taback.Size = New System.Drawing.Size(512, 197)
        Me.taback.Text = "Acknowledgement"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(321, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Text to be printed on Acknowledgment (letter without tear-off slip)"
        '
        'txtReportsAck
        '
        Me.txtReportsAck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtReportsAck.Location = New System.Drawing.Point(3, 29)
        Me.txtReportsAck.Name = "txtReportsAck"
        Me.txtReportsAck.Size = New System.Drawing.Size(448, 148)
        Me.txtReportsAck.TabIndex = 2
        '
        'tabconf
        '
        Me.tabconf.Controls.Add(Me.LabelControl4)
        Me.tabconf.Controls.Add(Me.txtReportConf)
        Me.tabconf.Name = "tabconf"
        Me.tabconf.Size = New System.Drawing.Size(512, 197)
        Me.tabconf.Text = "Confirmation"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(285, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Text to be printed on Confirmation (letter with tear-off slip)"
        '
        'txtReportConf
        '
        Me.txtReportConf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtReportConf.Location = New System.Drawing.Point(3, 29)
        Me.txtReportConf.Name = "txtReportConf"
        Me.txtReportConf.Size = New System.Drawing.Size(448, 148)
        Me.txtReportConf.TabIndex = 2
        '
        'tabinvoice
        '
        Me.tabinvoice.Controls.Add(Me.LabelControl5)
        Me.tabinvoice.Controls.Add(Me.txtReportInv)
        Me.tabinvoice.Name = "tabinvoice"
        Me.tabinvoice.Size = New System.Drawing.Size(512, 197)
        Me.tabinvoice.Text = "Invoice"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(236, 13)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "Additional text to be printed at bottom of Invoice"
        '
        'txtReportInv
        '
        Me.txtReportInv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtReportInv.Location = New System.Drawing.Point(3, 29)
        Me.txtReportInv.Name = "txtReportInv"
        Me.txtReportInv.Size = New System.Drawing.Size(448, 148)
        Me.txtReportInv.TabIndex = 2
        '
        'tabprovack
        '
        Me.tabprovack.Controls.Add(Me.LabelControl7)
        Me.tabprovack.Controls.Add(Me.txtReportProvAck)
        Me.tabprovack.Name = "tabprovack"
        Me.tabprovack.Size = New System.Drawing.Size(512, 197)
        Me.tabprovack.Text = "Provisional Ack."
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(375, 13)
        Me.LabelControl7.TabIndex = 7
        Me.LabelControl7.Text = "Text to be printed on Provisional Acknowledgment (letter without tear-off slip)"
        '
        'txtReportProvAck
        '
        Me.txtReportProvAck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtReportProvAck.Location = New System.Drawing.Point(3, 29)
        Me.txtReportProvAck.Name = "txtReportProvAck"
        Me.txtReportProvAck.Size = New System.Drawing.Size(448, 148)
        Me.txtReportProvAck.TabIndex = 6
        '
        'tabprovconf
        '
        Me.tabprovconf.Controls.Add(Me.LabelControl8)
        Me.tabprovconf.Controls.Add(Me.txtReportProvConf)
        Me.tabprovconf.Name = "tabprovconf"
        Me.tabprovconf.Size = New System.Drawing.Size(512, 197)
        Me.tabprovconf.Text = "Provisional Conf."
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(339, 13)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "Text to be printed on Provisional Confirmation (letter with tear-off slip)"
        '
        'txtReportProvConf
        '
        Me.txtReportProvConf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtReportProvConf.Location = New System.Drawing.Point(3, 29)
        Me.txtReportProvConf.Name = "txtReportProvConf"
        Me.txtReportProvConf.Size = New System.Drawing.Size(448, 148)
        Me.txtReportProvConf.TabIndex = 6
        '
        'tabprovinvoice
        '
        Me.tabprovinvoice.Controls.Add(Me.txtReportProvInv)
        Me.tabprovinvoice.Controls.Add(Me.LabelControl6)
        Me.tabprovinvoice.Name = "tabprovinvoice"
        Me.tabprovinvoice.Size = New System.Drawing.Size(512, 197)
        Me.tabprovinvoice.Text = "Provisional Inv."
        '
        'txtReportProvInv
        '
        Me.txtReportProvInv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtReportProvInv.Location = New System.Drawing.Point(3, 29)
        Me.txtReportProvInv.Name = "txtReportProvInv"
        Me.txtReportProvInv.Size = New System.Drawing.Size(448, 148)
        Me.txtReportProvInv.TabIndex = 5
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(324, 13)
        Me.LabelControl6.TabIndex = 4
        Me.LabelControl6.Text = "Additional text to be printed at bottom of Provisional Invoice/Quote"
        '
        'lstSetup
        '
        Me.lstSetup.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstSetup.Location = New System.Drawing.Point(2, 2)
        Me.lstSetup.Name = "lstSetup"
        Me.lstSetup.Size = New System.Drawing.Size(135, 298)
        Me.lstSetup.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.lstSetup.TabIndex = 0
        '
        'grpSetup
        '
        Me.grpSetup.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpSetup.AppearanceCaption.Options.UseFont = True
        Me.grpSetup.Controls.Add(Me.PanelControl4)
        Me.grpSetup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetup.Location = New System.Drawing.Point(2, 2)
        Me.grpSetup.Name = "grpSetup"
        Me.grpSetup.Size = New System.Drawing.Size(661, 298)
        Me.grpSetup.TabIndex = 8
        Me.grpSetup.Text = "Setup"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.gcSetup)
        Me.PanelControl4.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl4.Location = New System.Drawing.Point(5, 25)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(651, 268)
        Me.PanelControl4.TabIndex = 1
        '
        'gcSetup
        '
        Me.gcSetup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSetup.Location = New System.Drawing.Point(2, 32)
        Me.gcSetup.MainView = Me.viewSetup
        Me.gcSetup.Name = "gcSetup"
        Me.gcSetup.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editTime, Me.editNotes})
        Me.gcSetup.Size = New System.Drawing.Size(647, 234)
        Me.gcSetup.TabIndex = 75
        Me.gcSetup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewSetup})
        '
        'viewSetup
        '
        Me.viewSetup.GridControl = Me.gcSetup
        Me.viewSetup.Name = "viewSetup"
        Me.viewSetup.OptionsBehavior.Editable = False
        Me.viewSetup.OptionsCustomization.AllowFilter = False
        Me.viewSetup.OptionsMenu.EnableColumnMenu = False
        Me.viewSetup.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewSetup.OptionsView.ColumnAutoWidth = False
        Me.viewSetup.OptionsView.RowAutoHeight = True
        Me.viewSetup.OptionsView.ShowGroupPanel = False
        Me.viewSetup.OptionsView.ShowIndicator = False
        '
        'editTime
        '
        Me.editTime.Appearance.Options.UseTextOptions = True
        Me.editTime.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.editTime.AutoHeight = False
        Me.editTime.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editTime.Mask.EditMask = "t"
        Me.editTime.Mask.UseMaskAsDisplayFormat = True
        Me.editTime.Name = "editTime"
        '
        'editNotes
        '
        Me.editNotes.Name = "editNotes"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(647, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barMenu, Me.barStatus})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuAdd, Me.mnuModify, Me.mnuRemove, Me.BarStaticItem1, Me.ssUpdate, Me.mnuRemoveBreed, Me.mnuRemoveBreedSingle, Me.mnuBreedsFor, Me.mnuRemoveBreedAll})
        Me.BarManager1.MaxItemId = 9
        '
        'barMenu
        '
        Me.barMenu.BarItemHorzIndent = 15
        Me.barMenu.BarName = "barMenu"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMenu.FloatLocation = New System.Drawing.Point(1473, 211)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemoveBreed)})
        Me.barMenu.OptionsBar.AllowQuickCustomization = False
        Me.barMenu.OptionsBar.DisableClose = True
        Me.barMenu.OptionsBar.DisableCustomization = True
        Me.barMenu.OptionsBar.DrawDragBorder = False
        Me.barMenu.OptionsBar.MultiLine = True
        Me.barMenu.OptionsBar.UseWholeRow = True
        Me.barMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barMenu.Text = "barMenu"
        '
        'mnuAdd
        '
        Me.mnuAdd.Caption = "Add"
        Me.mnuAdd.Id = 0
        Me.mnuAdd.Name = "mnuAdd"
        '
        'mnuModify
        '
        Me.mnuModify.Caption = "Modify"
        Me.mnuModify.Id = 1
        Me.mnuModify.Name = "mnuModify"
        '
        'mnuRemove
        '
        Me.mnuRemove.Caption = "Delete"
        Me.mnuRemove.Id = 2
        Me.mnuRemove.Name = "mnuRemove"
        '
        'mnuRemoveBreed
        '
        Me.mnuRemoveBreed.Caption = "Delete"
        Me.mnuRemoveBreed.Id = 5
        Me.mnuRemoveBreed.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemoveBreedSingle), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBreedsFor)})
        Me.mnuRemoveBreed.Name = "mnuRemoveBreed"
        '
        'mnuRemoveBreedSingle
        '
        Me.mnuRemoveBreedSingle.Caption = "Breed"
        Me.mnuRemoveBreedSingle.Id = 6
        Me.mnuRemoveBreedSingle.Name = "mnuRemoveBreedSingle"
        '
        'mnuBreedsFor
        '
        Me.mnuBreedsFor.Caption = "Breeds for "
        Me.mnuBreedsFor.Id = 7
        Me.mnuBreedsFor.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemoveBreedAll)})
        Me.mnuBreedsFor.Name = "mnuBreedsFor"
        '
        'mnuRemoveBreedAll
        '
        Me.mnuRemoveBreedAll.Caption = "animals"
        Me.mnuRemoveBreedAll.Id = 8
        Me.mnuRemoveBreedAll.Name = "mnuRemoveBreedAll"
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ssUpdate)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        Me.barStatus.Visible = False
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Changes to rates, services, breeds etc. may affect your booking values, click her" & _
    "e to update:"
        Me.BarStaticItem1.Id = 3
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'ssUpdate
        '
        Me.ssUpdate.Caption = "Update Bookings ..."
        Me.ssUpdate.Id = 4
        Me.ssUpdate.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ssUpdate.ItemAppearance.Normal.Options.UseFont = True
        Me.ssUpdate.Name = "ssUpdate"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(689, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 353)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(689, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 353)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(689, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 353)
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        '
        'GridView2
        '
        Me.GridView2.Name = "GridView2"
        '
        'GridView3
        '
        Me.GridView3.Name = "GridView3"
        '
        'GridView4
        '
        Me.GridView4.Name = "GridView4"
        '
        'GridView5
        '
        Me.GridView5.Name = "GridView5"
        '
        'tabmedication
        '
        Me.tabmedication.Controls.Add(Me.LabelControl9)
        Me.tabmedication.Controls.Add(Me.txtReportMedication)
        Me.tabmedication.Name = "tabmedication"
        Me.tabmedication.Size = New System.Drawing.Size(512, 197)
        Me.tabmedication.Text = "Medication"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(3, 10)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(236, 13)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = "Additional text to be printed at bottom of Invoice"
        '
        'txtReportMedication
        '
        Me.txtReportMedication.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtReportMedication.Location = New System.Drawing.Point(3, 29)
        Me.txtReportMedication.Name = "txtReportMedication"
        Me.txtReportMedication.Size = New System.Drawing.Size(448, 148)
        Me.txtReportMedication.TabIndex = 4
        '
        'frmXSystemSetup
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(689, 382)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(705, 420)
        Me.Name = "frmXSystemSetup"
        Me.Text = "System Setup"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.grpRates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRates.ResumeLayout(False)
        Me.grpRates.PerformLayout()
        CType(Me.dtpFuture.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFuture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpThreshold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabRates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRates.ResumeLayout(False)
        Me.tabanimal.ResumeLayout(False)
        CType(Me.gcAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabbreed.ResumeLayout(False)
        CType(Me.gcBreed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewBreed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabcategory.ResumeLayout(False)
        CType(Me.gcCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabrunsize.ResumeLayout(False)
        CType(Me.gcRunSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewRunSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabweight.ResumeLayout(False)
        CType(Me.gcWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReports.ResumeLayout(False)
        CType(Me.tabReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReports.ResumeLayout(False)
        Me.tabtradingname.ResumeLayout(False)
        Me.tabtradingname.PerformLayout()
        CType(Me.txtTrading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabterms.ResumeLayout(False)
        Me.tabterms.PerformLayout()
        CType(Me.txtTerms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.taback.ResumeLayout(False)
        Me.taback.PerformLayout()
        CType(Me.txtReportsAck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabconf.ResumeLayout(False)
        Me.tabconf.PerformLayout()
        CType(Me.txtReportConf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabinvoice.ResumeLayout(False)
        Me.tabinvoice.PerformLayout()
        CType(Me.txtReportInv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabprovack.ResumeLayout(False)
        Me.tabprovack.PerformLayout()
        CType(Me.txtReportProvAck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabprovconf.ResumeLayout(False)
        Me.tabprovconf.PerformLayout()
        CType(Me.txtReportProvConf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabprovinvoice.ResumeLayout(False)
        Me.tabprovinvoice.PerformLayout()
        CType(Me.txtReportProvInv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSetup.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.gcSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabmedication.ResumeLayout(False)
        Me.tabmedication.PerformLayout()
        CType(Me.txtReportMedication.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
