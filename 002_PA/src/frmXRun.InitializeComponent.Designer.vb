Namespace PA
Partial Class frmXRun
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXRun))
        Me.sfMain = New DevExpress.XtraEditors.GroupControl()
        Me.tabRun = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.spinDays = New DevExpress.XtraEditors.SpinEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssLastDay = New DevExpress.XtraBars.BarStaticItem()
        Me.ssMale = New DevExpress.XtraBars.BarStaticItem()
        Me.ssFemale = New DevExpress.XtraBars.BarStaticItem()
        Me.ssNeut = New DevExpress.XtraBars.BarStaticItem()
        Me.ssInSeason = New DevExpress.XtraBars.BarStaticItem()
        Me.ssDate = New DevExpress.XtraBars.BarStaticItem()
        Me.ssSelectedDate = New DevExpress.XtraBars.BarStaticItem()
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.mnuSetAll = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuSetSel = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuClearAll = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuClearSel = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.chkOverlap = New DevExpress.XtraEditors.CheckEdit()
        Me.cmb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblEmpty = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gcRun = New DevExpress.XtraGrid.GridControl()
        Me.viewRun = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbRun = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCurrent = New DevExpress.XtraEditors.LabelControl()
        Me.chkNames = New DevExpress.XtraEditors.CheckEdit()
        Me.lblThis = New DevExpress.XtraEditors.LabelControl()
        Me.chkRunLock = New DevExpress.XtraEditors.CheckEdit()
        Me.lblIsolated = New DevExpress.XtraEditors.LabelControl()
        Me.lblOccupied = New DevExpress.XtraEditors.LabelControl()
        Me.lblFull = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbRS5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRT5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRS4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRT4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRS3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRT3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRS2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRT2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRS1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRT1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinEdit5 = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinEdit4 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinEdit3 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.layoutPets = New DevExpress.XtraLayout.LayoutControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lstBreed = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lstLastRun = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lstArriving = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lstWarning = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lstLeaving = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.chkAllPets = New System.Windows.Forms.CheckBox()
        Me.lstPet = New DevExpress.XtraEditors.ListBoxControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.tt = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.sfMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfMain.SuspendLayout()
        CType(Me.tabRun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRun.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.spinDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOverlap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNames.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRunLock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.cmbRS5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRT5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRT4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRT3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutPets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.layoutPets.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.lstBreed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.lstLastRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.lstArriving, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.lstWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.lstLeaving, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.lstPet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sfMain
        '
        Me.sfMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sfMain.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfMain.AppearanceCaption.Options.UseFont = True
        Me.sfMain.Controls.Add(Me.tabRun)
        Me.sfMain.Controls.Add(Me.layoutPets)
        Me.sfMain.Location = New System.Drawing.Point(12, 12)
        Me.sfMain.Name = "sfMain"
        Me.sfMain.Size = New System.Drawing.Size(799, 400)
        Me.sfMain.TabIndex = 0
        Me.sfMain.Text = "Boarding"
        '
        'tabRun
        '
        Me.tabRun.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabRun.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.tabRun.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.tabRun.Location = New System.Drawing.Point(5, 125)
        Me.tabRun.Name = "tabRun"
        Me.tabRun.SelectedTabPage = Me.XtraTabPage1
        Me.tabRun.Size = New System.Drawing.Size(789, 270)
        Me.tabRun.TabIndex = 39
        Me.tabRun.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.spinDays)
        Me.XtraTabPage1.Controls.Add(Me.chkOverlap)
        Me.XtraTabPage1.Controls.Add(Me.cmb)
        Me.XtraTabPage1.Controls.Add(Me.lblEmpty)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Controls.Add(Me.lblCurrent)
        Me.XtraTabPage1.Controls.Add(Me.chkNames)
        Me.XtraTabPage1.Controls.Add(Me.lblThis)
        Me.XtraTabPage1.Controls.Add(Me.chkRunLock)
        Me.XtraTabPage1.Controls.Add(Me.lblIsolated)
        Me.XtraTabPage1.Controls.Add(Me.lblOccupied)
        Me.XtraTabPage1.Controls.Add(Me.lblFull)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(718, 264)
        Me.XtraTabPage1.Text = "Allocations"
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Location = New System.Drawing.Point(649, 157)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl12.TabIndex = 42
        Me.LabelControl12.Text = "Before/After"
        '
        'spinDays
        '
        Me.spinDays.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spinDays.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.spinDays.Location = New System.Drawing.Point(608, 154)
        Me.spinDays.MenuManager = Me.BarManager1
        Me.spinDays.Name = "spinDays"
        Me.spinDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinDays.Properties.Mask.EditMask = "d"
        Me.spinDays.Properties.MaxValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.spinDays.Size = New System.Drawing.Size(37, 20)
        Me.spinDays.TabIndex = 41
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
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuSetAll, Me.mnuSetSel, Me.mnuClearSel, Me.mnuClearAll, Me.ssLastDay, Me.ssMale, Me.ssFemale, Me.ssNeut, Me.ssInSeason, Me.ssDate, Me.ssSelectedDate, Me.mnuNotes})
        Me.BarManager1.MaxItemId = 18
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssLastDay), New DevExpress.XtraBars.LinkPersistInfo(Me.ssMale), New DevExpress.XtraBars.LinkPersistInfo(Me.ssFemale), New DevExpress.XtraBars.LinkPersistInfo(Me.ssNeut), New DevExpress.XtraBars.LinkPersistInfo(Me.ssInSeason), New DevExpress.XtraBars.LinkPersistInfo(Me.ssDate), New DevExpress.XtraBars.LinkPersistInfo(Me.ssSelectedDate)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        Me.barStatus.Visible = False
        '
        'ssLastDay
        '
        Me.ssLastDay.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssLastDay.Caption = "Leaves before 00:00"
        Me.ssLastDay.Id = 4
        Me.ssLastDay.Name = "ssLastDay"
        Me.ssLastDay.TextAlignment = System.Drawing.StringAlignment.Near
        Me.ssLastDay.Width = 130
        '
        'ssMale
        '
        Me.ssMale.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssMale.Caption = "Male (xx)"
        Me.ssMale.Id = 5
        Me.ssMale.Name = "ssMale"
        Me.ssMale.TextAlignment = System.Drawing.StringAlignment.Near
        Me.ssMale.Width = 80
        '
        'ssFemale
        '
        Me.ssFemale.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssFemale.Caption = "Female (xx)"
        Me.ssFemale.Id = 6
        Me.ssFemale.Name = "ssFemale"
        Me.ssFemale.TextAlignment = System.Drawing.StringAlignment.Near
        Me.ssFemale.Width = 80
        '
        'ssNeut
        '
        Me.ssNeut.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssNeut.Caption = "Neut/Spay (xx)"
        Me.ssNeut.Id = 7
        Me.ssNeut.Name = "ssNeut"
        Me.ssNeut.TextAlignment = System.Drawing.StringAlignment.Near
        Me.ssNeut.Width = 80
        '
        'ssInSeason
        '
        Me.ssInSeason.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssInSeason.Caption = "In Season (xx)"
        Me.ssInSeason.Id = 8
        Me.ssInSeason.Name = "ssInSeason"
        Me.ssInSeason.TextAlignment = System.Drawing.StringAlignment.Near
        Me.ssInSeason.Width = 80
        '
        'ssDate
        '
        Me.ssDate.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssDate.Caption = "01/01/1970 Mon"
        Me.ssDate.Id = 9
        Me.ssDate.Name = "ssDate"
        Me.ssDate.TextAlignment = System.Drawing.StringAlignment.Near
        Me.ssDate.Width = 100
        '
        'ssSelectedDate
        '
        Me.ssSelectedDate.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssSelectedDate.Caption = "01/01/1970 Mon"
        Me.ssSelectedDate.Id = 11
        Me.ssSelectedDate.Name = "ssSelectedDate"
        Me.ssSelectedDate.TextAlignment = System.Drawing.StringAlignment.Near
        Me.ssSelectedDate.Width = 100
        '
        'barMenu
        '
        Me.barMenu.BarItemHorzIndent = 15
        Me.barMenu.BarName = "barMenu"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMenu.FloatLocation = New System.Drawing.Point(1368, 264)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSetAll, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSetSel), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuClearAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuClearSel), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNotes, True)})
        Me.barMenu.OptionsBar.AllowQuickCustomization = False
        Me.barMenu.OptionsBar.DisableClose = True
        Me.barMenu.OptionsBar.DisableCustomization = True
        Me.barMenu.OptionsBar.DrawDragBorder = False
        Me.barMenu.OptionsBar.UseWholeRow = True
        Me.barMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barMenu.Text = "barMenu"
        '
        'mnuSetAll
        '
        Me.mnuSetAll.Caption = "Set All"
        Me.mnuSetAll.Id = 0
        Me.mnuSetAll.Name = "mnuSetAll"
        '
        'mnuSetSel
        '
        Me.mnuSetSel.Caption = "Set Selected"
        Me.mnuSetSel.Id = 1
        Me.mnuSetSel.Name = "mnuSetSel"
        '
        'mnuClearAll
        '
        Me.mnuClearAll.Caption = "Clear All"
        Me.mnuClearAll.Id = 3
        Me.mnuClearAll.Name = "mnuClearAll"
        '
        'mnuClearSel
        '
        Me.mnuClearSel.Caption = "Clear Selected"
        Me.mnuClearSel.Id = 2
        Me.mnuClearSel.Name = "mnuClearSel"
        '
        'mnuNotes
        '
        Me.mnuNotes.Caption = "Notes"
        Me.mnuNotes.Id = 13
        Me.mnuNotes.Name = "mnuNotes"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(573, 32)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(823, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 455)
        Me.barDockControlBottom.Size = New System.Drawing.Size(823, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 455)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(823, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 455)
        '
        'chkOverlap
        '
        Me.chkOverlap.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOverlap.Location = New System.Drawing.Point(606, 231)
        Me.chkOverlap.MenuManager = Me.BarManager1
        Me.chkOverlap.Name = "chkOverlap"
        Me.chkOverlap.Properties.Caption = "Check Overlaps"
        Me.chkOverlap.Size = New System.Drawing.Size(106, 19)
        Me.chkOverlap.TabIndex = 40
        Me.chkOverlap.ToolTip = "Tick this box to check for overlapping alloctaions with pets from other bookings."
        '
        'cmb
        '
        Me.cmb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb.Location = New System.Drawing.Point(608, 15)
        Me.cmb.MenuManager = Me.BarManager1
        Me.cmb.Name = "cmb"
        Me.cmb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb.Properties.Items.AddRange(New Object() {"Show All Runs", "Empty Only", "Part Empty"})
        Me.cmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb.Size = New System.Drawing.Size(96, 20)
        Me.cmb.TabIndex = 8
        '
        'lblEmpty
        '
        Me.lblEmpty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEmpty.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblEmpty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEmpty.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEmpty.Location = New System.Drawing.Point(608, 44)
        Me.lblEmpty.Name = "lblEmpty"
        Me.lblEmpty.Size = New System.Drawing.Size(96, 15)
        Me.lblEmpty.TabIndex = 1
        Me.lblEmpty.Text = "Empty"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.gcRun)
        Me.PanelControl1.Controls.Add(Me.cmbRun)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(13, 10)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(577, 242)
        Me.PanelControl1.TabIndex = 0
        '
        'gcRun
        '
        Me.gcRun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRun.Location = New System.Drawing.Point(2, 34)
        Me.gcRun.MainView = Me.viewRun
        Me.gcRun.Name = "gcRun"
        Me.gcRun.Size = New System.Drawing.Size(573, 206)
        Me.gcRun.TabIndex = 103
        Me.gcRun.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewRun, Me.GridView1})
        '
        'viewRun
        '
        Me.viewRun.Appearance.Row.BackColor = System.Drawing.Color.Lime
        Me.viewRun.Appearance.Row.Options.UseBackColor = True
        Me.viewRun.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.viewRun.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.viewRun.Appearance.SelectedRow.Options.UseFont = True
        Me.viewRun.Appearance.SelectedRow.Options.UseForeColor = True
        Me.viewRun.GridControl = Me.gcRun
        Me.viewRun.Name = "viewRun"
        Me.viewRun.OptionsBehavior.Editable = False
        Me.viewRun.OptionsCustomization.AllowFilter = False
        Me.viewRun.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.viewRun.OptionsSelection.MultiSelect = True
        Me.viewRun.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.viewRun.OptionsView.ColumnAutoWidth = False
        Me.viewRun.OptionsView.ShowColumnHeaders = False
        Me.viewRun.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.viewRun.OptionsView.ShowGroupPanel = False
        Me.viewRun.OptionsView.ShowIndicator = False
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcRun
        Me.GridView1.Name = "GridView1"
        '
        'cmbRun
        '
        Me.cmbRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbRun.Location = New System.Drawing.Point(476, 5)
        Me.cmbRun.MenuManager = Me.BarManager1
        Me.cmbRun.Name = "cmbRun"
        Me.cmbRun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRun.Properties.DropDownRows = 30
        Me.cmbRun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRun.Size = New System.Drawing.Size(96, 20)
        Me.cmbRun.TabIndex = 9
        Me.cmbRun.ToolTip = "Select a cell and then click this dropdown box to move the pets in that cell to ano" &
    "ther run."
        '
        'lblCurrent
        '
        Me.lblCurrent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCurrent.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.lblCurrent.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCurrent.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCurrent.Location = New System.Drawing.Point(608, 109)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(96, 15)
        Me.lblCurrent.TabIndex = 4
        Me.lblCurrent.Text = "This Pet"
        '
        'chkNames
        '
        Me.chkNames.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkNames.Location = New System.Drawing.Point(606, 181)
        Me.chkNames.MenuManager = Me.BarManager1
        Me.chkNames.Name = "chkNames"
        Me.chkNames.Properties.Caption = "Show Details"
        Me.chkNames.Size = New System.Drawing.Size(105, 19)
        Me.chkNames.TabIndex = 39
        Me.tt.SetToolTip(Me.chkNames, "Tick this box to constantly display pet and customer details as you move the mouse" &
        " over the cells." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clear this box if you want to click on a cell to see the de" &
        "tails.")
        '
        'lblThis
        '
        Me.lblThis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThis.Appearance.BackColor = System.Drawing.Color.Cyan
        Me.lblThis.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblThis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblThis.Location = New System.Drawing.Point(608, 126)
        Me.lblThis.Name = "lblThis"
        Me.lblThis.Size = New System.Drawing.Size(96, 15)
        Me.lblThis.TabIndex = 3
        Me.lblThis.Text = "This Booking"
        '
        'chkRunLock
        '
        Me.chkRunLock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRunLock.Location = New System.Drawing.Point(606, 206)
        Me.chkRunLock.MenuManager = Me.BarManager1
        Me.chkRunLock.Name = "chkRunLock"
        Me.chkRunLock.Properties.Caption = "Lock Allocations"
        Me.chkRunLock.Size = New System.Drawing.Size(106, 19)
        Me.chkRunLock.TabIndex = 39
        Me.chkRunLock.ToolTip = "Tick this box to keep the current allocations locked for the booking." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clear this box if yo" &
    "u wish to allocate or reallocate runs."
        '
        'lblIsolated
        '
        Me.lblIsolated.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIsolated.Appearance.BackColor = System.Drawing.Color.Black
        Me.lblIsolated.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblIsolated.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblIsolated.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblIsolated.Location = New System.Drawing.Point(608, 92)
        Me.lblIsolated.Name = "lblIsolated"
        Me.lblIsolated.Size = New System.Drawing.Size(96, 15)
        Me.lblIsolated.TabIndex = 5
        Me.lblIsolated.Text = "Isolated"
        '
        'lblOccupied
        '
        Me.lblOccupied.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOccupied.Appearance.BackColor = System.Drawing.Color.Fuchsia
        Me.lblOccupied.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOccupied.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOccupied.Location = New System.Drawing.Point(608, 60)
        Me.lblOccupied.Name = "lblOccupied"
        Me.lblOccupied.Size = New System.Drawing.Size(96, 15)
        Me.lblOccupied.TabIndex = 2
        Me.lblOccupied.Text = "Occupied"
        '
        'lblFull
        '
        Me.lblFull.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFull.Appearance.BackColor = System.Drawing.Color.Red
        Me.lblFull.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFull.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFull.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFull.Location = New System.Drawing.Point(608, 76)
        Me.lblFull.Name = "lblFull"
        Me.lblFull.Size = New System.Drawing.Size(96, 15)
        Me.lblFull.TabIndex = 6
        Me.lblFull.Text = "Full"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.cmbRS5)
        Me.XtraTabPage2.Controls.Add(Me.cmbRT5)
        Me.XtraTabPage2.Controls.Add(Me.cmbRS4)
        Me.XtraTabPage2.Controls.Add(Me.cmbRT4)
        Me.XtraTabPage2.Controls.Add(Me.cmbRS3)
        Me.XtraTabPage2.Controls.Add(Me.cmbRT3)
        Me.XtraTabPage2.Controls.Add(Me.cmbRS2)
        Me.XtraTabPage2.Controls.Add(Me.cmbRT2)
        Me.XtraTabPage2.Controls.Add(Me.cmbRS1)
        Me.XtraTabPage2.Controls.Add(Me.cmbRT1)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage2.Controls.Add(Me.SpinEdit5)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage2.Controls.Add(Me.SpinEdit4)
        Me.XtraTabPage2.Controls.Add(Me.SpinEdit1)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage2.Controls.Add(Me.SpinEdit3)
        Me.XtraTabPage2.Controls.Add(Me.SpinEdit2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(718, 264)
        Me.XtraTabPage2.Text = "Run Count"
        '
        'cmbRS5
        '
        Me.cmbRS5.Location = New System.Drawing.Point(396, 212)
        Me.cmbRS5.MenuManager = Me.BarManager1
        Me.cmbRS5.Name = "cmbRS5"
        Me.cmbRS5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRS5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRS5.Size = New System.Drawing.Size(128, 20)
        Me.cmbRS5.TabIndex = 24
        '
        'cmbRT5
        '
        Me.cmbRT5.Location = New System.Drawing.Point(217, 212)
        Me.cmbRT5.MenuManager = Me.BarManager1
        Me.cmbRT5.Name = "cmbRT5"
        Me.cmbRT5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRT5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRT5.Size = New System.Drawing.Size(128, 20)
        Me.cmbRT5.TabIndex = 23
        '
        'cmbRS4
        '
        Me.cmbRS4.Location = New System.Drawing.Point(396, 186)
        Me.cmbRS4.MenuManager = Me.BarManager1
        Me.cmbRS4.Name = "cmbRS4"
        Me.cmbRS4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRS4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRS4.Size = New System.Drawing.Size(128, 20)
        Me.cmbRS4.TabIndex = 22
        '
        'cmbRT4
        '
        Me.cmbRT4.Location = New System.Drawing.Point(217, 186)
        Me.cmbRT4.MenuManager = Me.BarManager1
        Me.cmbRT4.Name = "cmbRT4"
        Me.cmbRT4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRT4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRT4.Size = New System.Drawing.Size(128, 20)
        Me.cmbRT4.TabIndex = 21
        '
        'cmbRS3
        '
        Me.cmbRS3.Location = New System.Drawing.Point(396, 161)
        Me.cmbRS3.MenuManager = Me.BarManager1
        Me.cmbRS3.Name = "cmbRS3"
        Me.cmbRS3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRS3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRS3.Size = New System.Drawing.Size(128, 20)
        Me.cmbRS3.TabIndex = 20
        '
        'cmbRT3
        '
        Me.cmbRT3.Location = New System.Drawing.Point(217, 161)
        Me.cmbRT3.MenuManager = Me.BarManager1
        Me.cmbRT3.Name = "cmbRT3"
        Me.cmbRT3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRT3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRT3.Size = New System.Drawing.Size(128, 20)
        Me.cmbRT3.TabIndex = 19
        '
        'cmbRS2
        '
        Me.cmbRS2.Location = New System.Drawing.Point(396, 135)
        Me.cmbRS2.MenuManager = Me.BarManager1
        Me.cmbRS2.Name = "cmbRS2"
        Me.cmbRS2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRS2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRS2.Size = New System.Drawing.Size(128, 20)
        Me.cmbRS2.TabIndex = 18
        '
        'cmbRT2
        '
        Me.cmbRT2.Location = New System.Drawing.Point(217, 135)
        Me.cmbRT2.MenuManager = Me.BarManager1
        Me.cmbRT2.Name = "cmbRT2"
        Me.cmbRT2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRT2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRT2.Size = New System.Drawing.Size(128, 20)
        Me.cmbRT2.TabIndex = 17
        '
        'cmbRS1
        '
        Me.cmbRS1.Location = New System.Drawing.Point(396, 109)
        Me.cmbRS1.MenuManager = Me.BarManager1
        Me.cmbRS1.Name = "cmbRS1"
        Me.cmbRS1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRS1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRS1.Size = New System.Drawing.Size(128, 20)
        Me.cmbRS1.TabIndex = 16
        '
        'cmbRT1
        '
        Me.cmbRT1.Location = New System.Drawing.Point(217, 109)
        Me.cmbRT1.MenuManager = Me.BarManager1
        Me.cmbRT1.Name = "cmbRT1"
        Me.cmbRT1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRT1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRT1.Size = New System.Drawing.Size(128, 20)
        Me.cmbRT1.TabIndex = 15
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Location = New System.Drawing.Point(396, 90)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl11.TabIndex = 14
        Me.LabelControl11.Text = "Run Size"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Location = New System.Drawing.Point(217, 90)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "Run Type"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Location = New System.Drawing.Point(53, 90)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl9.TabIndex = 12
        Me.LabelControl9.Text = "Count"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(53, 60)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(607, 13)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "NOTE: Run count applies to the overall booking dates and not to individual pet da" &
    "tes. They are ignored if any allocations exist."
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(53, 41)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(571, 13)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "If you don't want to allocate now or if you don't use allocations at all then run" &
    " counts will help indicate how full you are."
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(53, 22)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(230, 13)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "Run counts are used for the availability screen. "
        '
        'SpinEdit5
        '
        Me.SpinEdit5.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit5.Location = New System.Drawing.Point(53, 212)
        Me.SpinEdit5.MenuManager = Me.BarManager1
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit5.Properties.Mask.EditMask = "n0"
        Me.SpinEdit5.Size = New System.Drawing.Size(39, 20)
        Me.SpinEdit5.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(98, 215)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "..."
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(98, 112)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "..."
        '
        'SpinEdit4
        '
        Me.SpinEdit4.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit4.Location = New System.Drawing.Point(53, 186)
        Me.SpinEdit4.MenuManager = Me.BarManager1
        Me.SpinEdit4.Name = "SpinEdit4"
        Me.SpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit4.Properties.Mask.EditMask = "n0"
        Me.SpinEdit4.Size = New System.Drawing.Size(39, 20)
        Me.SpinEdit4.TabIndex = 7
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(53, 109)
        Me.SpinEdit1.MenuManager = Me.BarManager1
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit1.Properties.Mask.EditMask = "n0"
        Me.SpinEdit1.Properties.MaxLength = 2
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(39, 20)
        Me.SpinEdit1.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(98, 189)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "..."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(98, 138)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "..."
        '
        'SpinEdit3
        '
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit3.Location = New System.Drawing.Point(53, 161)
        Me.SpinEdit3.MenuManager = Me.BarManager1
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit3.Properties.Mask.EditMask = "n0"
        Me.SpinEdit3.Size = New System.Drawing.Size(39, 20)
        Me.SpinEdit3.TabIndex = 5
        '
        'SpinEdit2
        '
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit2.Location = New System.Drawing.Point(53, 135)
        Me.SpinEdit2.MenuManager = Me.BarManager1
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit2.Properties.Mask.EditMask = "n0"
        Me.SpinEdit2.Size = New System.Drawing.Size(39, 20)
        Me.SpinEdit2.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(98, 164)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "..."
        '
        'layoutPets
        '
        Me.layoutPets.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.layoutPets.Controls.Add(Me.GroupControl6)
        Me.layoutPets.Controls.Add(Me.GroupControl5)
        Me.layoutPets.Controls.Add(Me.GroupControl3)
        Me.layoutPets.Controls.Add(Me.GroupControl2)
        Me.layoutPets.Controls.Add(Me.GroupControl1)
        Me.layoutPets.Controls.Add(Me.GroupControl4)
        Me.layoutPets.Location = New System.Drawing.Point(3, 22)
        Me.layoutPets.Name = "layoutPets"
        Me.layoutPets.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(2617, 374, 250, 350))
        Me.layoutPets.Root = Me.LayoutControlGroup1
        Me.layoutPets.Size = New System.Drawing.Size(789, 101)
        Me.layoutPets.TabIndex = 9
        Me.layoutPets.Text = "LayoutControl1"
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.lstBreed)
        Me.GroupControl6.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(134, 97)
        Me.GroupControl6.TabIndex = 57
        Me.GroupControl6.Text = "Breed"
        '
        'lstBreed
        '
        Me.lstBreed.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstBreed.Location = New System.Drawing.Point(0, 21)
        Me.lstBreed.Name = "lstBreed"
        Me.lstBreed.Size = New System.Drawing.Size(134, 74)
        Me.lstBreed.TabIndex = 1
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.lstLastRun)
        Me.GroupControl5.Location = New System.Drawing.Point(266, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(131, 97)
        Me.GroupControl5.TabIndex = 56
        Me.GroupControl5.Text = "Last Run Used"
        '
        'lstLastRun
        '
        Me.lstLastRun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLastRun.Location = New System.Drawing.Point(0, 21)
        Me.lstLastRun.Name = "lstLastRun"
        Me.lstLastRun.Size = New System.Drawing.Size(131, 74)
        Me.lstLastRun.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.lstArriving)
        Me.GroupControl3.Location = New System.Drawing.Point(397, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(130, 97)
        Me.GroupControl3.TabIndex = 55
        Me.GroupControl3.Text = "Arriving"
        '
        'lstArriving
        '
        Me.lstArriving.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstArriving.Location = New System.Drawing.Point(0, 21)
        Me.lstArriving.Name = "lstArriving"
        Me.lstArriving.Size = New System.Drawing.Size(130, 74)
        Me.lstArriving.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.lstWarning)
        Me.GroupControl2.Location = New System.Drawing.Point(658, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(129, 97)
        Me.GroupControl2.TabIndex = 54
        Me.GroupControl2.Text = "Warning"
        '
        'lstWarning
        '
        Me.lstWarning.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstWarning.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lstWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lstWarning.Appearance.Options.UseFont = True
        Me.lstWarning.Appearance.Options.UseForeColor = True
        Me.lstWarning.Location = New System.Drawing.Point(0, 21)
        Me.lstWarning.Name = "lstWarning"
        Me.lstWarning.Size = New System.Drawing.Size(129, 74)
        Me.lstWarning.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.lstLeaving)
        Me.GroupControl1.Location = New System.Drawing.Point(527, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(131, 97)
        Me.GroupControl1.TabIndex = 54
        Me.GroupControl1.Text = "Leaving"
        '
        'lstLeaving
        '
        Me.lstLeaving.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLeaving.Location = New System.Drawing.Point(0, 21)
        Me.lstLeaving.Name = "lstLeaving"
        Me.lstLeaving.Size = New System.Drawing.Size(131, 74)
        Me.lstLeaving.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.chkAllPets)
        Me.GroupControl4.Controls.Add(Me.lstPet)
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(130, 97)
        Me.GroupControl4.TabIndex = 54
        Me.GroupControl4.Text = "Pet"
        '
        'chkAllPets
        '
        Me.chkAllPets.AutoSize = True
        Me.chkAllPets.Location = New System.Drawing.Point(5, 1)
        Me.chkAllPets.Name = "chkAllPets"
        Me.chkAllPets.Size = New System.Drawing.Size(61, 17)
        Me.chkAllPets.TabIndex = 54
        Me.chkAllPets.Text = "All Pets"
        Me.chkAllPets.UseVisualStyleBackColor = True
        '
        'lstPet
        '
        Me.lstPet.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstPet.Location = New System.Drawing.Point(0, 21)
        Me.lstPet.Name = "lstPet"
        Me.lstPet.Size = New System.Drawing.Size(130, 74)
        Me.lstPet.TabIndex = 1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(789, 101)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GroupControl4
        Me.LayoutControlItem1.CustomizationFormText = " "
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(130, 97)
        Me.LayoutControlItem1.Text = " "
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GroupControl1
        Me.LayoutControlItem2.CustomizationFormText = " "
        Me.LayoutControlItem2.Location = New System.Drawing.Point(525, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(131, 97)
        Me.LayoutControlItem2.Text = " "
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GroupControl2
        Me.LayoutControlItem3.CustomizationFormText = " "
        Me.LayoutControlItem3.Location = New System.Drawing.Point(656, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem3.ShowInCustomizationForm = False
        Me.LayoutControlItem3.Size = New System.Drawing.Size(129, 97)
        Me.LayoutControlItem3.Text = " "
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.GroupControl3
        Me.LayoutControlItem4.CustomizationFormText = " "
        Me.LayoutControlItem4.Location = New System.Drawing.Point(395, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem4.ShowInCustomizationForm = False
        Me.LayoutControlItem4.Size = New System.Drawing.Size(130, 97)
        Me.LayoutControlItem4.Text = " "
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.GroupControl5
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(264, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(131, 97)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.GroupControl6
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(130, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(134, 97)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(746, 418)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 34
        Me.btnCancel.Text = "Cancel"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNext.Location = New System.Drawing.Point(675, 418)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(65, 25)
        Me.btnNext.TabIndex = 33
        Me.btnNext.Text = "Next"
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(604, 418)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(65, 25)
        Me.btnBack.TabIndex = 32
        Me.btnBack.Text = "Back"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(675, 418)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(65, 25)
        Me.btnSave.TabIndex = 33
        Me.btnSave.Text = "Save"
        Me.btnSave.Visible = False
        '
        'frmXRun
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(823, 484)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.sfMain)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(839, 522)
        Me.Name = "frmXRun"
        Me.Text = "frmXRun"
        CType(Me.sfMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfMain.ResumeLayout(False)
        CType(Me.tabRun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRun.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.spinDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOverlap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNames.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRunLock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.cmbRS5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRT5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRT4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRT3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutPets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.layoutPets.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.lstBreed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.lstLastRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.lstArriving, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.lstWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.lstLeaving, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.lstPet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
