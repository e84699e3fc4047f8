Namespace PA
Partial Class frmXService
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXService))
        Me.grpMain = New DevExpress.XtraEditors.GroupControl()
        Me.splitter = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.grpNotes = New DevExpress.XtraEditors.GroupControl()
        Me.btnPrevNotes = New DevExpress.XtraEditors.SimpleButton()
        Me.txxtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.mnuApply = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuClear = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupMain = New DevExpress.XtraBars.BarSubItem()
        Me.cmbPickup = New DevExpress.XtraBars.BarEditItem()
        Me.pickup = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPickupSetFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupSetAll = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPickupClearFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupClearAll = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupNotes = New DevExpress.XtraBars.BarEditItem()
        Me.pickupNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.mnuDropoffMain = New DevExpress.XtraBars.BarSubItem()
        Me.cmbDropoff = New DevExpress.XtraBars.BarEditItem()
        Me.dropoff = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuDropoffSetLast = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDropoffSetAll = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuDropoffClearLast = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDropoffClearAll = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDropoffNotes = New DevExpress.XtraBars.BarEditItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssLastDay = New DevExpress.XtraBars.BarStaticItem()
        Me.ssInsurer = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkAllPets = New System.Windows.Forms.CheckBox()
        Me.lstPet = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lstUnits = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lstFrequency = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.btnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.lstService = New DevExpress.XtraEditors.ListBoxControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCombo = New DevExpress.XtraEditors.LabelControl()
        Me.cmb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gcService = New DevExpress.XtraGrid.GridControl()
        Me.viewService = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editServiceOff = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editUnits = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPickup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDropoff = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editServiceOn = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.dropoffNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        CType(Me.grpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMain.SuspendLayout()
        CType(Me.splitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitter.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grpNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNotes.SuspendLayout()
        CType(Me.txxtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickupNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dropoff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.lstPet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.lstUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.lstFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.lstService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cmb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editServiceOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editServiceOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dropoffNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpMain
        '
        Me.grpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMain.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpMain.AppearanceCaption.Options.UseFont = True
        Me.grpMain.Controls.Add(Me.splitter)
        Me.grpMain.Location = New System.Drawing.Point(12, 12)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(756, 282)
        Me.grpMain.TabIndex = 0
        Me.grpMain.Text = "booking type"
        '
        'splitter
        '
        Me.splitter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitter.Horizontal = False
        Me.splitter.Location = New System.Drawing.Point(2, 20)
        Me.splitter.Name = "splitter"
        '
        'splitter.Panel1
        '
        Me.splitter.Panel1.Controls.Add(Me.LayoutControl1)
        Me.splitter.Panel1.Text = "Panel1"
        '
        'splitter.Panel2
        '
        Me.splitter.Panel2.Controls.Add(Me.PanelControl1)
        Me.splitter.Panel2.Text = "Panel2"
        Me.splitter.Size = New System.Drawing.Size(752, 260)
        Me.splitter.SplitterPosition = 105
        Me.splitter.TabIndex = 0
        Me.splitter.Text = "SplitContainerControl1"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.grpNotes)
        Me.LayoutControl1.Controls.Add(Me.GroupControl2)
        Me.LayoutControl1.Controls.Add(Me.GroupControl5)
        Me.LayoutControl1.Controls.Add(Me.GroupControl4)
        Me.LayoutControl1.Controls.Add(Me.GroupControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1481, 406, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(752, 105)
        Me.LayoutControl1.TabIndex = 42
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'grpNotes
        '
        Me.grpNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpNotes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpNotes.AppearanceCaption.Options.UseFont = True
        Me.grpNotes.Controls.Add(Me.btnPrevNotes)
        Me.grpNotes.Controls.Add(Me.txxtNotes)
        Me.grpNotes.Location = New System.Drawing.Point(603, 12)
        Me.grpNotes.Name = "grpNotes"
        Me.grpNotes.Size = New System.Drawing.Size(137, 81)
        Me.grpNotes.TabIndex = 4
        Me.grpNotes.Text = "Service Notes"
        '
        'btnPrevNotes
        '
        Me.btnPrevNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrevNotes.Location = New System.Drawing.Point(93, 0)
        Me.btnPrevNotes.Name = "btnPrevNotes"
        Me.btnPrevNotes.Size = New System.Drawing.Size(42, 22)
        Me.btnPrevNotes.TabIndex = 38
        Me.btnPrevNotes.Text = "..."
        '
        'txxtNotes
        '
        Me.txxtNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txxtNotes.Location = New System.Drawing.Point(2, 22)
        Me.txxtNotes.MenuManager = Me.BarManager1
        Me.txxtNotes.Name = "txxtNotes"
        Me.txxtNotes.Size = New System.Drawing.Size(133, 57)
        Me.txxtNotes.TabIndex = 0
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuApply, Me.mnuClear, Me.ssLastDay, Me.ssInsurer, Me.mnuNotes, Me.cmbDropoff, Me.mnuDropoffMain, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarSubItem2, Me.BarSubItem3, Me.mnuDropoffSetLast, Me.mnuDropoffSetAll, Me.mnuDropoffClearLast, Me.mnuDropoffClearAll, Me.mnuPickupMain, Me.cmbPickup, Me.BarSubItem5, Me.BarSubItem6, Me.mnuPickupSetFirst, Me.mnuPickupSetAll, Me.mnuPickupClearFirst, Me.mnuPickupClearAll, Me.mnuPickupNotes, Me.mnuDropoffNotes})
        Me.BarManager1.MaxItemId = 33
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.dropoff, Me.pickup, Me.pickupNotes, Me.dropoffNotes})
        '
        'barMenu
        '
        Me.barMenu.BarItemHorzIndent = 15
        Me.barMenu.BarName = "barMenu"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMenu.FloatLocation = New System.Drawing.Point(1361, 330)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuApply), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuClear), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNotes, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupMain, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDropoffMain)})
        Me.barMenu.OptionsBar.AllowQuickCustomization = False
        Me.barMenu.OptionsBar.DisableClose = True
        Me.barMenu.OptionsBar.DisableCustomization = True
        Me.barMenu.OptionsBar.DrawDragBorder = False
        Me.barMenu.OptionsBar.MultiLine = True
        Me.barMenu.OptionsBar.UseWholeRow = True
        Me.barMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barMenu.Text = "barMenu"
        '
        'mnuApply
        '
        Me.mnuApply.Caption = "Apply ..."
        Me.mnuApply.Id = 2
        Me.mnuApply.Name = "mnuApply"
        '
        'mnuClear
        '
        Me.mnuClear.Caption = "Clear"
        Me.mnuClear.Id = 3
        Me.mnuClear.Name = "mnuClear"
        '
        'mnuNotes
        '
        Me.mnuNotes.Caption = "Notes"
        Me.mnuNotes.Id = 9
        Me.mnuNotes.Name = "mnuNotes"
        '
        'mnuPickupMain
        '
        Me.mnuPickupMain.Caption = "Pickup"
        Me.mnuPickupMain.DrawMenuSideStrip = DevExpress.Utils.DefaultBoolean.[False]
        Me.mnuPickupMain.Id = 23
        Me.mnuPickupMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.cmbPickup, "", False, True, True, 79), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupNotes)})
        Me.mnuPickupMain.Name = "mnuPickupMain"
        '
        'cmbPickup
        '
        Me.cmbPickup.Edit = Me.pickup
        Me.cmbPickup.Id = 24
        Me.cmbPickup.Name = "cmbPickup"
        '
        'pickup
        '
        Me.pickup.AutoHeight = False
        Me.pickup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.pickup.Name = "pickup"
        Me.pickup.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Set"
        Me.BarSubItem5.DrawMenuSideStrip = DevExpress.Utils.DefaultBoolean.[False]
        Me.BarSubItem5.Id = 25
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupSetFirst), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupSetAll)})
        Me.BarSubItem5.Name = "BarSubItem5"
        '
        'mnuPickupSetFirst
        '
        Me.mnuPickupSetFirst.Caption = "First Date"
        Me.mnuPickupSetFirst.Id = 27
        Me.mnuPickupSetFirst.Name = "mnuPickupSetFirst"
        '
        'mnuPickupSetAll
        '
        Me.mnuPickupSetAll.Caption = "All Dates"
        Me.mnuPickupSetAll.Id = 28
        Me.mnuPickupSetAll.Name = "mnuPickupSetAll"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Clear"
        Me.BarSubItem6.DrawMenuSideStrip = DevExpress.Utils.DefaultBoolean.[False]
        Me.BarSubItem6.Id = 26
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupClearFirst), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupClearAll)})
        Me.BarSubItem6.Name = "BarSubItem6"
        '
        'mnuPickupClearFirst
        '
        Me.mnuPickupClearFirst.Caption = "First Date"
        Me.mnuPickupClearFirst.Id = 29
        Me.mnuPickupClearFirst.Name = "mnuPickupClearFirst"
        '
        'mnuPickupClearAll
        '
        Me.mnuPickupClearAll.Caption = "All Dates"
        Me.mnuPickupClearAll.Id = 30
        Me.mnuPickupClearAll.Name = "mnuPickupClearAll"
        '
        'mnuPickupNotes
        '
        Me.mnuPickupNotes.Caption = "Notes"
        Me.mnuPickupNotes.Edit = Me.pickupNotes
        Me.mnuPickupNotes.Id = 31
        Me.mnuPickupNotes.Name = "mnuPickupNotes"
        '
        'pickupNotes
        '
        Me.pickupNotes.AutoHeight = False
        Me.pickupNotes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.pickupNotes.Name = "pickupNotes"
        '
        'mnuDropoffMain
        '
        Me.mnuDropoffMain.Caption = "Dropoff"
        Me.mnuDropoffMain.DrawMenuSideStrip = DevExpress.Utils.DefaultBoolean.[False]
        Me.mnuDropoffMain.Id = 12
        Me.mnuDropoffMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.cmbDropoff, "", False, True, True, 89), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDropoffNotes)})
        Me.mnuDropoffMain.Name = "mnuDropoffMain"
        '
        'cmbDropoff
        '
        Me.cmbDropoff.Edit = Me.dropoff
        Me.cmbDropoff.Id = 11
        Me.cmbDropoff.Name = "cmbDropoff"
        '
        'dropoff
        '
        Me.dropoff.AutoHeight = False
        Me.dropoff.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dropoff.Name = "dropoff"
        Me.dropoff.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Set"
        Me.BarSubItem2.DrawMenuSideStrip = DevExpress.Utils.DefaultBoolean.[False]
        Me.BarSubItem2.Id = 16
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDropoffSetLast), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDropoffSetAll)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'mnuDropoffSetLast
        '
        Me.mnuDropoffSetLast.Caption = "Last Date"
        Me.mnuDropoffSetLast.Id = 18
        Me.mnuDropoffSetLast.Name = "mnuDropoffSetLast"
        '
        'mnuDropoffSetAll
        '
        Me.mnuDropoffSetAll.Caption = "All Dates"
        Me.mnuDropoffSetAll.Id = 19
        Me.mnuDropoffSetAll.Name = "mnuDropoffSetAll"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Clear"
        Me.BarSubItem3.DrawMenuSideStrip = DevExpress.Utils.DefaultBoolean.[False]
        Me.BarSubItem3.Id = 17
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDropoffClearLast), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDropoffClearAll)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'mnuDropoffClearLast
        '
        Me.mnuDropoffClearLast.Caption = "Last Date"
        Me.mnuDropoffClearLast.Id = 20
        Me.mnuDropoffClearLast.Name = "mnuDropoffClearLast"
        '
        'mnuDropoffClearAll
        '
        Me.mnuDropoffClearAll.Caption = "All Dates"
        Me.mnuDropoffClearAll.Id = 21
        Me.mnuDropoffClearAll.Name = "mnuDropoffClearAll"
        '
        'mnuDropoffNotes
        '
        Me.mnuDropoffNotes.Caption = "Notes"
        Me.mnuDropoffNotes.Edit = Me.dropoffNotes
        Me.mnuDropoffNotes.Id = 32
        Me.mnuDropoffNotes.Name = "mnuDropoffNotes"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(728, 29)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barStatus
        '
        Me.barStatus.BarItemHorzIndent = 10
        Me.barStatus.BarName = "Custom 3"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssLastDay, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ssInsurer)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.RotateWhenVertical = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "Custom 3"
        Me.barStatus.Visible = False
        '
        'ssLastDay
        '
        Me.ssLastDay.Caption = "Last Day"
        Me.ssLastDay.Id = 5
        Me.ssLastDay.Name = "ssLastDay"
        '
        'ssInsurer
        '
        Me.ssInsurer.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ssInsurer.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssInsurer.Caption = "Insurer"
        Me.ssInsurer.Id = 7
        Me.ssInsurer.Name = "ssInsurer"
        Me.ssInsurer.Size = New System.Drawing.Size(200, 0)
        Me.ssInsurer.Width = 200
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(780, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 337)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(780, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 337)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(780, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 337)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Set Last Date"
        Me.BarButtonItem1.Id = 13
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Clear Last Date"
        Me.BarButtonItem2.Id = 14
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Set All Dates"
        Me.BarButtonItem3.Id = 15
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.chkAllPets)
        Me.GroupControl2.Controls.Add(Me.lstPet)
        Me.GroupControl2.Location = New System.Drawing.Point(18, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(136, 81)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Pet"
        '
        'chkAllPets
        '
        Me.chkAllPets.AutoSize = True
        Me.chkAllPets.Location = New System.Drawing.Point(5, 1)
        Me.chkAllPets.Name = "chkAllPets"
        Me.chkAllPets.Size = New System.Drawing.Size(61, 17)
        Me.chkAllPets.TabIndex = 42
        Me.chkAllPets.Text = "All Pets"
        Me.chkAllPets.UseVisualStyleBackColor = True
        '
        'lstPet
        '
        Me.lstPet.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstPet.Location = New System.Drawing.Point(2, 22)
        Me.lstPet.Name = "lstPet"
        Me.lstPet.Size = New System.Drawing.Size(132, 57)
        Me.lstPet.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.lstUnits)
        Me.GroupControl5.Location = New System.Drawing.Point(457, 12)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(136, 81)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Units"
        '
        'lstUnits
        '
        Me.lstUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstUnits.Appearance.Options.UseTextOptions = True
        Me.lstUnits.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lstUnits.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.lstUnits.Location = New System.Drawing.Point(2, 22)
        Me.lstUnits.Name = "lstUnits"
        Me.lstUnits.Size = New System.Drawing.Size(132, 57)
        Me.lstUnits.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.lstFrequency)
        Me.GroupControl4.Location = New System.Drawing.Point(310, 12)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(137, 81)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Frequency"
        '
        'lstFrequency
        '
        Me.lstFrequency.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstFrequency.Items.AddRange(New Object() {"Every Day", "Every 2nd Day(1)", "Every 2nd Day(2)", "Every 3rd Day(1)", "Every 3rd Day(2)", "Every 3rd Day(3)", "1st Day", "2nd Last Day", "Last Day", "Mondays", "Tuesdays", "Wednesdays", "Thursdays", "Fridays", "Saturdays", "Sundays", "First x Days", "Last x Days"})
        Me.lstFrequency.Location = New System.Drawing.Point(2, 22)
        Me.lstFrequency.Name = "lstFrequency"
        Me.lstFrequency.Size = New System.Drawing.Size(133, 57)
        Me.lstFrequency.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.btnDown)
        Me.GroupControl3.Controls.Add(Me.btnUp)
        Me.GroupControl3.Controls.Add(Me.lstService)
        Me.GroupControl3.Location = New System.Drawing.Point(164, 12)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(136, 81)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Service"
        '
        'btnDown
        '
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDown.ImageOptions.Image = CType(resources.GetObject("btnDown.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDown.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDown.Location = New System.Drawing.Point(110, 58)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(21, 18)
        Me.btnDown.TabIndex = 3
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.ImageOptions.Image = CType(resources.GetObject("btnUp.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUp.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUp.Location = New System.Drawing.Point(110, 25)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(21, 18)
        Me.btnUp.TabIndex = 2
        '
        'lstService
        '
        Me.lstService.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstService.Location = New System.Drawing.Point(2, 22)
        Me.lstService.Name = "lstService"
        Me.lstService.Size = New System.Drawing.Size(102, 57)
        Me.lstService.TabIndex = 1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(752, 105)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GroupControl2
        Me.LayoutControlItem1.CustomizationFormText = " "
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(146, 85)
        Me.LayoutControlItem1.Text = " "
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(3, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GroupControl4
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(292, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(147, 85)
        Me.LayoutControlItem3.Text = " "
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(3, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.GroupControl5
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(439, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(146, 85)
        Me.LayoutControlItem4.Text = " "
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(3, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.grpNotes
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(585, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(147, 85)
        Me.LayoutControlItem5.Text = " "
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(3, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GroupControl3
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(146, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(146, 85)
        Me.LayoutControlItem2.Text = " "
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(3, 13)
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.lblCombo)
        Me.PanelControl1.Controls.Add(Me.cmb)
        Me.PanelControl1.Controls.Add(Me.gcService)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(8, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(732, 147)
        Me.PanelControl1.TabIndex = 0
        '
        'lblCombo
        '
        Me.lblCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCombo.Location = New System.Drawing.Point(479, 6)
        Me.lblCombo.Name = "lblCombo"
        Me.lblCombo.Size = New System.Drawing.Size(58, 13)
        Me.lblCombo.TabIndex = 38
        Me.lblCombo.Text = "Combo label"
        '
        'cmb
        '
        Me.cmb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb.Location = New System.Drawing.Point(581, 3)
        Me.cmb.MenuManager = Me.BarManager1
        Me.cmb.Name = "cmb"
        Me.cmb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb.Size = New System.Drawing.Size(148, 20)
        Me.cmb.TabIndex = 38
        '
        'gcService
        '
        Me.gcService.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcService.Location = New System.Drawing.Point(2, 31)
        Me.gcService.MainView = Me.viewService
        Me.gcService.Name = "gcService"
        Me.gcService.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editUnits, Me.editServiceOn, Me.editServiceOff})
        Me.gcService.Size = New System.Drawing.Size(728, 114)
        Me.gcService.TabIndex = 97
        Me.gcService.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewService})
        '
        'viewService
        '
        Me.viewService.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.colPickup, Me.colDropoff, Me.GridColumn6})
        Me.viewService.GridControl = Me.gcService
        Me.viewService.Name = "viewService"
        Me.viewService.OptionsCustomization.AllowFilter = False
        Me.viewService.OptionsMenu.EnableColumnMenu = False
        Me.viewService.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewService.OptionsView.ColumnAutoWidth = False
        Me.viewService.OptionsView.ShowGroupPanel = False
        Me.viewService.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Service"
        Me.GridColumn1.ColumnEdit = Me.editServiceOff
        Me.GridColumn1.FieldName = "srv_code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'editServiceOff
        '
        Me.editServiceOff.AutoHeight = False
        Me.editServiceOff.Caption = ""
        Me.editServiceOff.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.editServiceOff.Name = "editServiceOff"
        Me.editServiceOff.ValueChecked = "srv_code"
        Me.editServiceOff.ValueUnchecked = ""
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Units"
        Me.GridColumn2.ColumnEdit = Me.editUnits
        Me.GridColumn2.FieldName = "units"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'editUnits
        '
        Me.editUnits.AutoHeight = False
        Me.editUnits.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editUnits.IsFloatValue = False
        Me.editUnits.Mask.EditMask = "N00"
        Me.editUnits.Name = "editUnits"
        Me.editUnits.ValidateOnEnterKey = True
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Date"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "srv_date"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Day"
        Me.GridColumn4.FieldName = "srv_day"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Rate Band"
        Me.GridColumn5.FieldName = "rate_band"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'colPickup
        '
        Me.colPickup.Caption = "Pickup"
        Me.colPickup.FieldName = "pickup"
        Me.colPickup.Name = "colPickup"
        Me.colPickup.OptionsColumn.AllowEdit = False
        Me.colPickup.Visible = True
        Me.colPickup.VisibleIndex = 5
        '
        'colDropoff
        '
        Me.colDropoff.Caption = "Dropoff"
        Me.colDropoff.FieldName = "dropoff"
        Me.colDropoff.Name = "colDropoff"
        Me.colDropoff.OptionsColumn.AllowEdit = False
        Me.colDropoff.Visible = True
        Me.colDropoff.VisibleIndex = 6
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Services"
        Me.GridColumn6.FieldName = "services"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        '
        'editServiceOn
        '
        Me.editServiceOn.AutoHeight = False
        Me.editServiceOn.Caption = ""
        Me.editServiceOn.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.editServiceOn.Name = "editServiceOn"
        Me.editServiceOn.ValueChecked = "srv_code"
        Me.editServiceOn.ValueUnchecked = ""
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(703, 300)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 37
        Me.btnCancel.Text = "Cancel"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.ImageOptions.Image = CType(resources.GetObject("btnNext.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNext.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNext.Location = New System.Drawing.Point(632, 300)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(65, 25)
        Me.btnNext.TabIndex = 36
        Me.btnNext.Text = "Next"
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.ImageOptions.Image = CType(resources.GetObject("btnBack.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(561, 300)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(65, 25)
        Me.btnBack.TabIndex = 35
        Me.btnBack.Text = "Back"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 4"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.Text = "Custom 4"
        '
        'dropoffNotes
        '
        Me.dropoffNotes.AutoHeight = False
        Me.dropoffNotes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dropoffNotes.Name = "dropoffNotes"
        '
        'frmXService
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(780, 366)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.grpMain)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(796, 404)
        Me.Name = "frmXService"
        Me.Text = "frmXService"
        CType(Me.grpMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMain.ResumeLayout(False)
        CType(Me.splitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitter.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grpNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNotes.ResumeLayout(False)
        CType(Me.txxtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pickup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pickupNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dropoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.lstPet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.lstUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.lstFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.lstService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cmb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editServiceOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editServiceOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dropoffNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
