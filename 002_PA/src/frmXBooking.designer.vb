Namespace PA
Partial Class frmXBooking
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXBooking))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblSearch = New DevExpress.XtraEditors.LabelControl()
        Me.sfPickup = New DevExpress.XtraEditors.PanelControl()
        Me.cmbDropoff = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssRows = New DevExpress.XtraBars.BarStaticItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.mnuAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.cmbPickup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkDropoff = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPickup = New DevExpress.XtraEditors.CheckEdit()
        Me.tab = New DevExpress.XtraTab.XtraTabControl()
        Me.tabboarding = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEndSlot = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStartSlot = New DevExpress.XtraEditors.SimpleButton()
        Me.rfDayAndNight = New DevExpress.XtraEditors.RadioGroup()
        Me.dteLeaving = New DevExpress.XtraEditors.TimeEdit()
        Me.dteArriving = New DevExpress.XtraEditors.TimeEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpLeaving = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpArriving = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.tabgrooming = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.tabhydrotherapy = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.tabdaycamp = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.tabtraining = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbDates = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCourse = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.tabclubs = New DevExpress.XtraTab.XtraTabPage()
        Me.lstClub = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.cmbClubs = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.tabevents = New DevExpress.XtraTab.XtraTabPage()
        Me.txtEventAvailable = New DevExpress.XtraEditors.TextEdit()
        Me.txtEventDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtEventPlaces = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbEvents = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.tabwalking = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSearchOptions = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbSearch = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRecent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gcCustomers = New DevExpress.XtraGrid.GridControl()
        Me.viewCustomers = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.mnuSearch = New DevExpress.XtraEditors.TextEdit()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblWarning = New DevExpress.XtraEditors.LabelControl()
        Me.dlgFind = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.sfPickup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfPickup.SuspendLayout()
        CType(Me.cmbDropoff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDropoff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab.SuspendLayout()
        Me.tabboarding.SuspendLayout()
        CType(Me.rfDayAndNight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteLeaving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteArriving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpLeaving.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpLeaving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpArriving.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpArriving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabgrooming.SuspendLayout()
        Me.tabhydrotherapy.SuspendLayout()
        Me.tabdaycamp.SuspendLayout()
        Me.tabtraining.SuspendLayout()
        CType(Me.cmbDates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCourse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabclubs.SuspendLayout()
        CType(Me.lstClub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbClubs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabevents.SuspendLayout()
        CType(Me.txtEventAvailable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEventDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEventPlaces.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEvents.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cmbSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.lblSearch)
        Me.PanelControl1.Controls.Add(Me.sfPickup)
        Me.PanelControl1.Controls.Add(Me.tab)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(723, 315)
        Me.PanelControl1.TabIndex = 0
        '
        'lblSearch
        '
        Me.lblSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblSearch.Appearance.Options.UseForeColor = True
        Me.lblSearch.Location = New System.Drawing.Point(586, 3)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblSearch.TabIndex = 90
        Me.lblSearch.Text = "Search Surname"
        Me.lblSearch.Visible = False
        '
        'sfPickup
        '
        Me.sfPickup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sfPickup.Controls.Add(Me.cmbDropoff)
        Me.sfPickup.Controls.Add(Me.cmbPickup)
        Me.sfPickup.Controls.Add(Me.chkDropoff)
        Me.sfPickup.Controls.Add(Me.chkPickup)
        Me.sfPickup.Location = New System.Drawing.Point(516, 225)
        Me.sfPickup.Name = "sfPickup"
        Me.sfPickup.Size = New System.Drawing.Size(199, 83)
        Me.sfPickup.TabIndex = 2
        '
        'cmbDropoff
        '
        Me.cmbDropoff.Enabled = False
        Me.cmbDropoff.Location = New System.Drawing.Point(80, 44)
        Me.cmbDropoff.MenuManager = Me.BarManager1
        Me.cmbDropoff.Name = "cmbDropoff"
        Me.cmbDropoff.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDropoff.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDropoff.Size = New System.Drawing.Size(114, 20)
        Me.cmbDropoff.TabIndex = 10
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barStatus, Me.barMenu})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuAdd, Me.mnuModify, Me.mnuRemove, Me.ssRows})
        Me.BarManager1.MaxItemId = 9
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barStatus.FloatLocation = New System.Drawing.Point(199, 559)
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssRows)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.barStatus.Text = "barStatus"
        '
        'ssRows
        '
        Me.ssRows.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssRows.Caption = "Rows"
        Me.ssRows.Id = 3
        Me.ssRows.Name = "ssRows"
        Me.ssRows.Size = New System.Drawing.Size(80, 0)
        Me.ssRows.Width = 80
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 382)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(747, 26)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barMenu
        '
        Me.barMenu.BarItemHorzIndent = 15
        Me.barMenu.BarName = "barMenu"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMenu.FloatLocation = New System.Drawing.Point(251, 239)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemove)})
        Me.barMenu.OptionsBar.AllowQuickCustomization = False
        Me.barMenu.OptionsBar.DisableClose = True
        Me.barMenu.OptionsBar.DisableCustomization = True
        Me.barMenu.OptionsBar.DrawDragBorder = False
        Me.barMenu.OptionsBar.UseWholeRow = True
        Me.barMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barMenu.Text = "barMenu"
        '
        'mnuAdd
        '
        Me.mnuAdd.Caption = "Add"
        Me.mnuAdd.Id = 0
        Me.mnuAdd.Name = "mnuAdd"
        ToolTipItem1.Text = "Add a customer."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.mnuAdd.SuperTip = SuperToolTip1
        '
        'mnuModify
        '
        Me.mnuModify.Caption = "Modify"
        Me.mnuModify.Id = 1
        Me.mnuModify.Name = "mnuModify"
        ToolTipItem2.Text = "Modify customer details."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.mnuModify.SuperTip = SuperToolTip2
        '
        'mnuRemove
        '
        Me.mnuRemove.Caption = "Delete"
        Me.mnuRemove.Id = 2
        Me.mnuRemove.Name = "mnuRemove"
        ToolTipItem3.Text = "Delete customer record."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.mnuRemove.SuperTip = SuperToolTip3
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(709, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(747, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 408)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(747, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 408)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(747, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 408)
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'cmbPickup
        '
        Me.cmbPickup.Enabled = False
        Me.cmbPickup.Location = New System.Drawing.Point(80, 15)
        Me.cmbPickup.MenuManager = Me.BarManager1
        Me.cmbPickup.Name = "cmbPickup"
        Me.cmbPickup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPickup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPickup.Size = New System.Drawing.Size(114, 20)
        Me.cmbPickup.TabIndex = 9
        '
        'chkDropoff
        '
        Me.chkDropoff.Location = New System.Drawing.Point(6, 44)
        Me.chkDropoff.MenuManager = Me.BarManager1
        Me.chkDropoff.Name = "chkDropoff"
        Me.chkDropoff.Properties.Caption = "Dropoff"
        Me.chkDropoff.Size = New System.Drawing.Size(68, 19)
        Me.chkDropoff.TabIndex = 1
        '
        'chkPickup
        '
        Me.chkPickup.Location = New System.Drawing.Point(6, 15)
        Me.chkPickup.MenuManager = Me.BarManager1
        Me.chkPickup.Name = "chkPickup"
        Me.chkPickup.Properties.Caption = "Pickup"
        Me.chkPickup.Size = New System.Drawing.Size(72, 19)
        Me.chkPickup.TabIndex = 0
        '
        'tab
        '
        Me.tab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tab.Location = New System.Drawing.Point(5, 203)
        Me.tab.Name = "tab"
        Me.tab.SelectedTabPage = Me.tabboarding
        Me.tab.Size = New System.Drawing.Size(504, 107)
        Me.tab.TabIndex = 1
        Me.tab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabboarding, Me.tabgrooming, Me.tabhydrotherapy, Me.tabdaycamp, Me.tabtraining, Me.tabclubs, Me.tabevents, Me.tabwalking})
        '
        'tabboarding
        '
        Me.tabboarding.Controls.Add(Me.btnEndSlot)
        Me.tabboarding.Controls.Add(Me.btnStartSlot)
        Me.tabboarding.Controls.Add(Me.rfDayAndNight)
        Me.tabboarding.Controls.Add(Me.dteLeaving)
        Me.tabboarding.Controls.Add(Me.dteArriving)
        Me.tabboarding.Controls.Add(Me.LabelControl4)
        Me.tabboarding.Controls.Add(Me.LabelControl2)
        Me.tabboarding.Controls.Add(Me.dtpLeaving)
        Me.tabboarding.Controls.Add(Me.LabelControl1)
        Me.tabboarding.Controls.Add(Me.dtpArriving)
        Me.tabboarding.Controls.Add(Me.LabelControl3)
        Me.tabboarding.Name = "tabboarding"
        Me.tabboarding.Size = New System.Drawing.Size(498, 79)
        Me.tabboarding.Text = "Boarding"
        '
        'btnEndSlot
        '
        Me.btnEndSlot.Location = New System.Drawing.Point(293, 42)
        Me.btnEndSlot.Name = "btnEndSlot"
        Me.btnEndSlot.Size = New System.Drawing.Size(35, 19)
        Me.btnEndSlot.TabIndex = 98
        Me.btnEndSlot.Text = "Slot"
        '
        'btnStartSlot
        '
        Me.btnStartSlot.Location = New System.Drawing.Point(293, 17)
        Me.btnStartSlot.Name = "btnStartSlot"
        Me.btnStartSlot.Size = New System.Drawing.Size(35, 19)
        Me.btnStartSlot.TabIndex = 35
        Me.btnStartSlot.Text = "Slot"
        '
        'rfDayAndNight
        '
        Me.rfDayAndNight.Location = New System.Drawing.Point(334, 16)
        Me.rfDayAndNight.MenuManager = Me.BarManager1
        Me.rfDayAndNight.Name = "rfDayAndNight"
        Me.rfDayAndNight.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Night", "Day && Night"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Day", "Day Only")})
        Me.rfDayAndNight.Size = New System.Drawing.Size(113, 46)
        Me.rfDayAndNight.TabIndex = 97
        '
        'dteLeaving
        '
        Me.dteLeaving.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dteLeaving.Location = New System.Drawing.Point(207, 42)
        Me.dteLeaving.Name = "dteLeaving"
        Me.dteLeaving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteLeaving.Properties.EditValueChangedDelay = 2000
        Me.dteLeaving.Properties.Mask.EditMask = "t"
        Me.dteLeaving.Size = New System.Drawing.Size(80, 20)
        Me.dteLeaving.TabIndex = 96
        '
        'dteArriving
        '
        Me.dteArriving.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dteArriving.Location = New System.Drawing.Point(207, 16)
        Me.dteArriving.Name = "dteArriving"
        Me.dteArriving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteArriving.Properties.EditValueChangedDelay = 2000
        Me.dteArriving.Properties.Mask.EditMask = "t"
        Me.dteArriving.Size = New System.Drawing.Size(80, 20)
        Me.dteArriving.TabIndex = 95
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(191, 45)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(10, 13)
        Me.LabelControl4.TabIndex = 94
        Me.LabelControl4.Text = "at"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(191, 19)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(10, 13)
        Me.LabelControl2.TabIndex = 93
        Me.LabelControl2.Text = "at"
        '
        'dtpLeaving
        '
        Me.dtpLeaving.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpLeaving.Location = New System.Drawing.Point(70, 42)
        Me.dtpLeaving.Name = "dtpLeaving"
        Me.dtpLeaving.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpLeaving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpLeaving.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpLeaving.Size = New System.Drawing.Size(115, 20)
        Me.dtpLeaving.TabIndex = 92
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl1.TabIndex = 91
        Me.LabelControl1.Text = "Arriving"
        '
        'dtpArriving
        '
        Me.dtpArriving.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpArriving.Location = New System.Drawing.Point(70, 16)
        Me.dtpArriving.Name = "dtpArriving"
        Me.dtpArriving.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpArriving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpArriving.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpArriving.Size = New System.Drawing.Size(115, 20)
        Me.dtpArriving.TabIndex = 90
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(27, 45)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl3.TabIndex = 89
        Me.LabelControl3.Text = "Leaving"
        '
        'tabgrooming
        '
        Me.tabgrooming.Controls.Add(Me.LabelControl5)
        Me.tabgrooming.Name = "tabgrooming"
        Me.tabgrooming.Size = New System.Drawing.Size(498, 79)
        Me.tabgrooming.Text = "Grooming"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(30, 30)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(154, 13)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "Click Next to enter diary details."
        '
        'tabhydrotherapy
        '
        Me.tabhydrotherapy.Controls.Add(Me.LabelControl6)
        Me.tabhydrotherapy.Name = "tabhydrotherapy"
        Me.tabhydrotherapy.Size = New System.Drawing.Size(498, 79)
        Me.tabhydrotherapy.Text = "Hydrotherapy"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(30, 30)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(154, 13)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "Click Next to enter diary details."
        '
        'tabdaycamp
        '
        Me.tabdaycamp.Controls.Add(Me.LabelControl8)
        Me.tabdaycamp.Name = "tabdaycamp"
        Me.tabdaycamp.Size = New System.Drawing.Size(498, 79)
        Me.tabdaycamp.Text = "Day Camp"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(30, 30)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(154, 13)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "Click Next to enter diary details."
        '
        'tabtraining
        '
        Me.tabtraining.Controls.Add(Me.cmbDates)
        Me.tabtraining.Controls.Add(Me.LabelControl10)
        Me.tabtraining.Controls.Add(Me.cmbCourse)
        Me.tabtraining.Controls.Add(Me.LabelControl9)
        Me.tabtraining.Name = "tabtraining"
        Me.tabtraining.Size = New System.Drawing.Size(498, 79)
        Me.tabtraining.Text = "Training"
        '
        'cmbDates
        '
        Me.cmbDates.Location = New System.Drawing.Point(83, 43)
        Me.cmbDates.MenuManager = Me.BarManager1
        Me.cmbDates.Name = "cmbDates"
        Me.cmbDates.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDates.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDates.Size = New System.Drawing.Size(214, 20)
        Me.cmbDates.TabIndex = 6
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(27, 46)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl10.TabIndex = 5
        Me.LabelControl10.Text = "Start Date"
        '
        'cmbCourse
        '
        Me.cmbCourse.Location = New System.Drawing.Point(83, 17)
        Me.cmbCourse.MenuManager = Me.BarManager1
        Me.cmbCourse.Name = "cmbCourse"
        Me.cmbCourse.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCourse.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCourse.Size = New System.Drawing.Size(214, 20)
        Me.cmbCourse.TabIndex = 4
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(43, 20)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl9.TabIndex = 3
        Me.LabelControl9.Text = "Course"
        '
        'tabclubs
        '
        Me.tabclubs.Controls.Add(Me.lstClub)
        Me.tabclubs.Controls.Add(Me.cmbClubs)
        Me.tabclubs.Controls.Add(Me.LabelControl11)
        Me.tabclubs.Name = "tabclubs"
        Me.tabclubs.Size = New System.Drawing.Size(498, 79)
        Me.tabclubs.Text = "Clubs"
        '
        'lstClub
        '
        Me.lstClub.CheckOnClick = True
        Me.lstClub.Location = New System.Drawing.Point(288, 12)
        Me.lstClub.Name = "lstClub"
        Me.lstClub.Size = New System.Drawing.Size(151, 53)
        Me.lstClub.TabIndex = 7
        '
        'cmbClubs
        '
        Me.cmbClubs.Location = New System.Drawing.Point(57, 27)
        Me.cmbClubs.MenuManager = Me.BarManager1
        Me.cmbClubs.Name = "cmbClubs"
        Me.cmbClubs.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbClubs.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbClubs.Size = New System.Drawing.Size(201, 20)
        Me.cmbClubs.TabIndex = 6
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(30, 30)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl11.TabIndex = 5
        Me.LabelControl11.Text = "Club"
        '
        'tabevents
        '
        Me.tabevents.Controls.Add(Me.txtEventAvailable)
        Me.tabevents.Controls.Add(Me.txtEventDate)
        Me.tabevents.Controls.Add(Me.txtEventPlaces)
        Me.tabevents.Controls.Add(Me.LabelControl15)
        Me.tabevents.Controls.Add(Me.LabelControl14)
        Me.tabevents.Controls.Add(Me.LabelControl13)
        Me.tabevents.Controls.Add(Me.cmbEvents)
        Me.tabevents.Controls.Add(Me.LabelControl12)
        Me.tabevents.Name = "tabevents"
        Me.tabevents.Size = New System.Drawing.Size(498, 79)
        Me.tabevents.Text = "Events"
        '
        'txtEventAvailable
        '
        Me.txtEventAvailable.Location = New System.Drawing.Point(362, 42)
        Me.txtEventAvailable.MenuManager = Me.BarManager1
        Me.txtEventAvailable.Name = "txtEventAvailable"
        Me.txtEventAvailable.Properties.ReadOnly = True
        Me.txtEventAvailable.Size = New System.Drawing.Size(67, 20)
        Me.txtEventAvailable.TabIndex = 14
        '
        'txtEventDate
        '
        Me.txtEventDate.Location = New System.Drawing.Point(71, 42)
        Me.txtEventDate.MenuManager = Me.BarManager1
        Me.txtEventDate.Name = "txtEventDate"
        Me.txtEventDate.Properties.ReadOnly = True
        Me.txtEventDate.Size = New System.Drawing.Size(104, 20)
        Me.txtEventDate.TabIndex = 13
        '
        'txtEventPlaces
        '
        Me.txtEventPlaces.Location = New System.Drawing.Point(362, 16)
        Me.txtEventPlaces.MenuManager = Me.BarManager1
        Me.txtEventPlaces.Name = "txtEventPlaces"
        Me.txtEventPlaces.Size = New System.Drawing.Size(67, 20)
        Me.txtEventPlaces.TabIndex = 12
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(326, 18)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl15.TabIndex = 11
        Me.LabelControl15.Text = "Places"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(42, 44)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl14.TabIndex = 10
        Me.LabelControl14.Text = "Date"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(313, 45)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl13.TabIndex = 9
        Me.LabelControl13.Text = "Available"
        '
        'cmbEvents
        '
        Me.cmbEvents.Location = New System.Drawing.Point(71, 16)
        Me.cmbEvents.MenuManager = Me.BarManager1
        Me.cmbEvents.Name = "cmbEvents"
        Me.cmbEvents.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEvents.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbEvents.Size = New System.Drawing.Size(201, 20)
        Me.cmbEvents.TabIndex = 8
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(37, 19)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl12.TabIndex = 7
        Me.LabelControl12.Text = "Event"
        '
        'tabwalking
        '
        Me.tabwalking.Name = "tabwalking"
        Me.tabwalking.Size = New System.Drawing.Size(498, 79)
        Me.tabwalking.Text = "Walking"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.btnSearchOptions)
        Me.PanelControl2.Controls.Add(Me.cmbSearch)
        Me.PanelControl2.Controls.Add(Me.cmbRecent)
        Me.PanelControl2.Controls.Add(Me.gcCustomers)
        Me.PanelControl2.Controls.Add(Me.mnuSearch)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(5, 18)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(713, 165)
        Me.PanelControl2.TabIndex = 0
        '
        'btnSearchOptions
        '
        Me.btnSearchOptions.AllowFocus = False
        Me.btnSearchOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchOptions.Location = New System.Drawing.Point(478, 5)
        Me.btnSearchOptions.Name = "btnSearchOptions"
        Me.btnSearchOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchOptions.TabIndex = 92
        Me.btnSearchOptions.Text = "Search contains"
        '
        'cmbSearch
        '
        Me.cmbSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSearch.Location = New System.Drawing.Point(689, 6)
        Me.cmbSearch.MenuManager = Me.BarManager1
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSearch.Properties.DropDownRows = 40
        Me.cmbSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbSearch.TabIndex = 91
        '
        'cmbRecent
        '
        Me.cmbRecent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbRecent.Location = New System.Drawing.Point(322, 5)
        Me.cmbRecent.MenuManager = Me.BarManager1
        Me.cmbRecent.Name = "cmbRecent"
        Me.cmbRecent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRecent.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRecent.Size = New System.Drawing.Size(133, 20)
        Me.cmbRecent.TabIndex = 19
        '
        'gcCustomers
        '
        Me.gcCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCustomers.Location = New System.Drawing.Point(2, 32)
        Me.gcCustomers.MainView = Me.viewCustomers
        Me.gcCustomers.Name = "gcCustomers"
        Me.gcCustomers.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.gcCustomers.Size = New System.Drawing.Size(709, 131)
        Me.gcCustomers.TabIndex = 87
        Me.gcCustomers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewCustomers})
        '
        'viewCustomers
        '
        Me.viewCustomers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn15, Me.GridColumn22, Me.GridColumn13, Me.GridColumn21, Me.GridColumn20, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn29, Me.GridColumn16, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn14, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38})
        Me.viewCustomers.GridControl = Me.gcCustomers
        Me.viewCustomers.Name = "viewCustomers"
        Me.viewCustomers.OptionsBehavior.AllowIncrementalSearch = True
        Me.viewCustomers.OptionsBehavior.Editable = False
        Me.viewCustomers.OptionsMenu.EnableColumnMenu = False
        Me.viewCustomers.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewCustomers.OptionsView.ColumnAutoWidth = False
        Me.viewCustomers.OptionsView.RowAutoHeight = True
        Me.viewCustomers.OptionsView.ShowGroupPanel = False
        Me.viewCustomers.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Cust ID"
        Me.GridColumn1.FieldName = "cust_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Title"
        Me.GridColumn2.FieldName = "cust_title"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Surname"
        Me.GridColumn3.FieldName = "cust_surname"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Forename(s)"
        Me.GridColumn4.FieldName = "cust_forename"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Phone"
        Me.GridColumn5.FieldName = "cust_telno_home"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Mobile"
        Me.GridColumn15.FieldName = "cust_telno_mobile"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 5
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Mobile 2"
        Me.GridColumn22.FieldName = "cust_telno_mobile2"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 6
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Pet Name"
        Me.GridColumn13.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn13.FieldName = "pet_name"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 7
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Animal"
        Me.GridColumn21.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn21.FieldName = "spec_desc"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 8
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Breed"
        Me.GridColumn20.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn20.FieldName = "breed_desc"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 9
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Post Code"
        Me.GridColumn6.FieldName = "cust_postcode"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 10
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Address"
        Me.GridColumn7.FieldName = "cust_addr"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 11
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Email"
        Me.GridColumn8.FieldName = "cust_email"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 12
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Email 2"
        Me.GridColumn29.FieldName = "cust_email2"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 13
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Notes"
        Me.GridColumn16.FieldName = "cust_notes"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 14
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Warning"
        Me.GridColumn9.FieldName = "cust_warning"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "cust_status"
        Me.GridColumn10.FieldName = "cust_status"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "cust_pickup_no"
        Me.GridColumn11.FieldName = "cust_pickup_no"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Pickup/Dropoff Zone"
        Me.GridColumn12.FieldName = "cust_pickup_zonecode"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "cust_discount"
        Me.GridColumn14.FieldName = "cust_discount"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Custom1"
        Me.GridColumn17.FieldName = "cust_custom1"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Custom2"
        Me.GridColumn18.FieldName = "cust_custom2"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Custom3"
        Me.GridColumn19.FieldName = "cust_custom3"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Custom4"
        Me.GridColumn23.FieldName = "cust_custom4"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Custom5"
        Me.GridColumn24.FieldName = "cust_custom5"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Custom6"
        Me.GridColumn25.FieldName = "cust_custom6"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Custom7"
        Me.GridColumn26.FieldName = "cust_custom7"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Custom8"
        Me.GridColumn27.FieldName = "cust_custom8"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Custom9"
        Me.GridColumn28.FieldName = "cust_custom9"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Petcustom1"
        Me.GridColumn30.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn30.FieldName = "pet_custom1"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Petcustom2"
        Me.GridColumn31.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn31.FieldName = "pet_custom2"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Petcustom3"
        Me.GridColumn32.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn32.FieldName = "pet_custom3"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Petcustom4"
        Me.GridColumn33.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn33.FieldName = "pet_custom4"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Petcustom5"
        Me.GridColumn34.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn34.FieldName = "pet_custom5"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Petcustom6"
        Me.GridColumn35.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn35.FieldName = "pet_custom6"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Petcustom7"
        Me.GridColumn36.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn36.FieldName = "pet_custom7"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Petcustom8"
        Me.GridColumn37.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn37.FieldName = "pet_custom8"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Petcustom9"
        Me.GridColumn38.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn38.FieldName = "pet_custom9"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        '
        'mnuSearch
        '
        Me.mnuSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuSearch.Location = New System.Drawing.Point(578, 5)
        Me.mnuSearch.MenuManager = Me.BarManager1
        Me.mnuSearch.Name = "mnuSearch"
        Me.mnuSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuSearch.TabIndex = 0
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.ImageOptions.Image = CType(resources.GetObject("btnBack.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(528, 335)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(65, 25)
        Me.btnBack.TabIndex = 26
        Me.btnBack.Text = "Back"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.ImageOptions.Image = CType(resources.GetObject("btnNext.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNext.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNext.Location = New System.Drawing.Point(599, 335)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(65, 25)
        Me.btnNext.TabIndex = 27
        Me.btnNext.Text = "Next"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(670, 335)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "Cancel"
        '
        'lblWarning
        '
        Me.lblWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblWarning.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Appearance.Options.UseFont = True
        Me.lblWarning.Appearance.Options.UseForeColor = True
        Me.lblWarning.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWarning.Location = New System.Drawing.Point(12, 333)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(509, 33)
        Me.lblWarning.TabIndex = 29
        Me.lblWarning.Text = "Warning"
        '
        'frmXBooking
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(747, 408)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.StandaloneBarDockControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(755, 400)
        Me.Name = "frmXBooking"
        Me.Text = "frmXBooking"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.sfPickup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfPickup.ResumeLayout(False)
        CType(Me.cmbDropoff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDropoff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab.ResumeLayout(False)
        Me.tabboarding.ResumeLayout(False)
        Me.tabboarding.PerformLayout()
        CType(Me.rfDayAndNight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteLeaving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteArriving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpLeaving.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpLeaving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpArriving.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpArriving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabgrooming.ResumeLayout(False)
        Me.tabgrooming.PerformLayout()
        Me.tabhydrotherapy.ResumeLayout(False)
        Me.tabhydrotherapy.PerformLayout()
        Me.tabdaycamp.ResumeLayout(False)
        Me.tabdaycamp.PerformLayout()
        Me.tabtraining.ResumeLayout(False)
        Me.tabtraining.PerformLayout()
        CType(Me.cmbDates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCourse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabclubs.ResumeLayout(False)
        Me.tabclubs.PerformLayout()
        CType(Me.lstClub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbClubs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabevents.ResumeLayout(False)
        Me.tabevents.PerformLayout()
        CType(Me.txtEventAvailable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEventDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEventPlaces.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEvents.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.cmbSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
