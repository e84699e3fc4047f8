Namespace PA
Partial Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TimeRuler5 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler6 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainToDo))
        Me.dtpMovements = New DevExpress.XtraEditors.DateEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barMovements = New DevExpress.XtraBars.Bar()
        Me.mnuMovementsReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuMovementsPreviewMovement = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuMovementsPreviewCustom = New DevExpress.XtraBars.BarListItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuRuns = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barServices1 = New DevExpress.XtraBars.Bar()
        Me.mnuSetAll = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuClearAll = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barServices2 = New DevExpress.XtraBars.Bar()
        Me.mnuServicesReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuServicesPreviewServices = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuServicesPreviewCustom = New DevExpress.XtraBars.BarListItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barTasks = New DevExpress.XtraBars.Bar()
        Me.mnuTasksReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuTasksPreviewTasks = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuTasksPreviewCustom = New DevExpress.XtraBars.BarListItem()
        Me.mnuTasksRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssRows = New DevExpress.XtraBars.BarStaticItem()
        Me.barPickup = New DevExpress.XtraBars.Bar()
        Me.mnuPickupReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPickupPreviewPickup = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPickupBooking = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupPet = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupProperties = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupLogs = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupCheckIn = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPickupCheckOut = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl6 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarSubItem14 = New DevExpress.XtraBars.BarSubItem()
        Me.popPreview = New DevExpress.XtraBars.BarCheckItem()
        Me.popEmail = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint2 = New DevExpress.XtraBars.BarCheckItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.gcMovements = New DevExpress.XtraGrid.GridControl()
        Me.viewMovements = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.schTasks = New DevExpress.XtraScheduler.SchedulerControl()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.tt = New DevExpress.Utils.ToolTipController(Me.components)
        Me.tabtasks = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.DateNavigator1 = New DevExpress.XtraScheduler.DateNavigator()
        Me.tabservices = New DevExpress.XtraTab.XtraTabPage()
        Me.chkShow = New DevExpress.XtraEditors.CheckEdit()
        Me.dtpServices2 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.dtpServices = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.lstTodayServices = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.gcServices = New DevExpress.XtraGrid.GridControl()
        Me.viewServices = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editMemo = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabmovements = New DevExpress.XtraTab.XtraTabPage()
        Me.dtpMovements2 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.tabToDo = New DevExpress.XtraTab.XtraTabControl()
        Me.tabtransport = New DevExpress.XtraTab.XtraTabPage()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.rgPickup = New DevExpress.XtraEditors.RadioGroup()
        Me.dtpPickup2 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpPickup = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gcPickup = New DevExpress.XtraGrid.GridControl()
        Me.viewPickup = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.pickup = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.transport_date = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.transport_time = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.address = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.keepThisForRowSizing = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.phone = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.contact = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.pet_name = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.spec_desc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.breed_desc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bk_no = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.transport_notes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.editNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.pet_no = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cust_no = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.dtpMovements.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpMovements.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcMovements, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewMovements, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.schTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabtasks.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabservices.SuspendLayout()
        CType(Me.chkShow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpServices2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpServices2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpServices.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpServices.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.lstTodayServices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.gcServices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewServices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabmovements.SuspendLayout()
        CType(Me.dtpMovements2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpMovements2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabToDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabToDo.SuspendLayout()
        Me.tabtransport.SuspendLayout()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPickup2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPickup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPickup.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcPickup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPickup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keepThisForRowSizing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpMovements
        '
        Me.dtpMovements.EditValue = New Date(CType(0, Long))
        Me.dtpMovements.Location = New System.Drawing.Point(53, 15)
        Me.dtpMovements.MenuManager = Me.BarManager1
        Me.dtpMovements.Name = "dtpMovements"
        Me.dtpMovements.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpMovements.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpMovements.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpMovements.Properties.EditValueChangedDelay = 1500
        Me.dtpMovements.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpMovements.Size = New System.Drawing.Size(115, 20)
        Me.dtpMovements.TabIndex = 78
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barMovements, Me.barServices1, Me.barServices2, Me.barTasks, Me.barStatus, Me.barPickup})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl4)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl6)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuMovementsPreviewMovement, Me.mnuSetAll, Me.mnuClearAll, Me.mnuServicesPreviewServices, Me.mnuTasksPreviewTasks, Me.mnuTasksReport, Me.mnuTasksPreviewCustom, Me.mnuServicesReport, Me.mnuServicesPreviewCustom, Me.mnuMovementsReport, Me.mnuMovementsPreviewCustom, Me.BarSubItem4, Me.mnuRuns, Me.BarSubItem14, Me.popPreview, Me.popEmail, Me.popPrint, Me.mnuTasksRefresh, Me.mnuPickupReport, Me.BarSubItem1, Me.mnuPickupBooking, Me.mnuPickupCustomer, Me.mnuPickupPet, Me.mnuPickupInvoice, Me.mnuPickupProperties, Me.mnuPickupLogs, Me.mnuPickupCheckIn, Me.mnuPickupCheckOut, Me.mnuPickupPreviewPickup, Me.ssRows, Me.popPrint2})
        Me.BarManager1.MaxItemId = 51
        Me.BarManager1.MdiMenuMergeStyle = CType(3, DevExpress.XtraBars.BarMdiMenuMergeStyle)
        '
        'barMovements
        '
        Me.barMovements.BarItemHorzIndent = 15
        Me.barMovements.BarName = "barMovements"
        Me.barMovements.DockCol = 0
        Me.barMovements.DockRow = 0
        Me.barMovements.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMovements.FloatLocation = New System.Drawing.Point(529, 252)
        Me.barMovements.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMovementsReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4)})
        Me.barMovements.OptionsBar.AllowQuickCustomization = False
        Me.barMovements.OptionsBar.DisableClose = True
        Me.barMovements.OptionsBar.DisableCustomization = True
        Me.barMovements.OptionsBar.DrawDragBorder = False
        Me.barMovements.OptionsBar.MultiLine = True
        Me.barMovements.OptionsBar.UseWholeRow = True
        Me.barMovements.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barMovements.Text = "barMovements"
        '
        'mnuMovementsReport
        '
        Me.mnuMovementsReport.Caption = "Report"
        Me.mnuMovementsReport.Id = 10
        Me.mnuMovementsReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMovementsPreviewMovement), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMovementsPreviewCustom)})
        Me.mnuMovementsReport.Name = "mnuMovementsReport"
        '
        'mnuMovementsPreviewMovement
        '
        Me.mnuMovementsPreviewMovement.Caption = "Movements"
        Me.mnuMovementsPreviewMovement.Id = 1
        Me.mnuMovementsPreviewMovement.Name = "mnuMovementsPreviewMovement"
        '
        'mnuMovementsPreviewCustom
        '
        Me.mnuMovementsPreviewCustom.Caption = "Custom"
        Me.mnuMovementsPreviewCustom.Id = 11
        Me.mnuMovementsPreviewCustom.Name = "mnuMovementsPreviewCustom"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Screen"
        Me.BarSubItem4.Id = 12
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRuns)})
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'mnuRuns
        '
        Me.mnuRuns.Caption = "Runs ..."
        Me.mnuRuns.Id = 13
        Me.mnuRuns.Name = "mnuRuns"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(669, 27)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barServices1
        '
        Me.barServices1.BarItemHorzIndent = 15
        Me.barServices1.BarName = "barServices1"
        Me.barServices1.DockCol = 0
        Me.barServices1.DockRow = 0
        Me.barServices1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barServices1.FloatLocation = New System.Drawing.Point(511, 241)
        Me.barServices1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSetAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuClearAll)})
        Me.barServices1.OptionsBar.AllowQuickCustomization = False
        Me.barServices1.OptionsBar.AllowRename = True
        Me.barServices1.OptionsBar.DisableClose = True
        Me.barServices1.OptionsBar.DisableCustomization = True
        Me.barServices1.OptionsBar.DrawDragBorder = False
        Me.barServices1.OptionsBar.UseWholeRow = True
        Me.barServices1.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.barServices1.Text = "barServices1"
        '
        'mnuSetAll
        '
        Me.mnuSetAll.Caption = "Set All"
        Me.mnuSetAll.Id = 2
        Me.mnuSetAll.Name = "mnuSetAll"
        '
        'mnuClearAll
        '
        Me.mnuClearAll.Caption = "Clear All"
        Me.mnuClearAll.Id = 3
        Me.mnuClearAll.Name = "mnuClearAll"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(152, 27)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barServices2
        '
        Me.barServices2.BarItemHorzIndent = 15
        Me.barServices2.BarName = "barServices2"
        Me.barServices2.DockCol = 0
        Me.barServices2.DockRow = 0
        Me.barServices2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barServices2.FloatLocation = New System.Drawing.Point(688, 277)
        Me.barServices2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuServicesReport)})
        Me.barServices2.OptionsBar.AllowQuickCustomization = False
        Me.barServices2.OptionsBar.AllowRename = True
        Me.barServices2.OptionsBar.DisableClose = True
        Me.barServices2.OptionsBar.DisableCustomization = True
        Me.barServices2.OptionsBar.DrawDragBorder = False
        Me.barServices2.OptionsBar.UseWholeRow = True
        Me.barServices2.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.barServices2.Text = "barServices2"
        '
        'mnuServicesReport
        '
        Me.mnuServicesReport.Caption = "Report"
        Me.mnuServicesReport.Id = 8
        Me.mnuServicesReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuServicesPreviewServices), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuServicesPreviewCustom)})
        Me.mnuServicesReport.Name = "mnuServicesReport"
        '
        'mnuServicesPreviewServices
        '
        Me.mnuServicesPreviewServices.Caption = "Services"
        Me.mnuServicesPreviewServices.Id = 4
        Me.mnuServicesPreviewServices.Name = "mnuServicesPreviewServices"
        '
        'mnuServicesPreviewCustom
        '
        Me.mnuServicesPreviewCustom.Caption = "Custom"
        Me.mnuServicesPreviewCustom.Id = 9
        Me.mnuServicesPreviewCustom.Name = "mnuServicesPreviewCustom"
        '
        'StandaloneBarDockControl3
        '
        Me.StandaloneBarDockControl3.CausesValidation = False
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Size = New System.Drawing.Size(507, 28)
        Me.StandaloneBarDockControl3.Text = "StandaloneBarDockControl3"
        '
        'barTasks
        '
        Me.barTasks.BarItemHorzIndent = 15
        Me.barTasks.BarName = "barTasks"
        Me.barTasks.DockCol = 0
        Me.barTasks.DockRow = 0
        Me.barTasks.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barTasks.FloatLocation = New System.Drawing.Point(491, 195)
        Me.barTasks.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTasksReport), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTasksRefresh)})
        Me.barTasks.OptionsBar.AllowQuickCustomization = False
        Me.barTasks.OptionsBar.DisableClose = True
        Me.barTasks.OptionsBar.DisableCustomization = True
        Me.barTasks.OptionsBar.DrawDragBorder = False
        Me.barTasks.OptionsBar.UseWholeRow = True
        Me.barTasks.StandaloneBarDockControl = Me.StandaloneBarDockControl4
        Me.barTasks.Text = "barTasks"
        '
        'mnuTasksReport
        '
        Me.mnuTasksReport.Caption = "Report"
        Me.mnuTasksReport.Id = 6
        Me.mnuTasksReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTasksPreviewTasks), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTasksPreviewCustom)})
        Me.mnuTasksReport.Name = "mnuTasksReport"
        '
        'mnuTasksPreviewTasks
        '
        Me.mnuTasksPreviewTasks.Caption = "Tasks"
        Me.mnuTasksPreviewTasks.Id = 5
        Me.mnuTasksPreviewTasks.Name = "mnuTasksPreviewTasks"
        '
        'mnuTasksPreviewCustom
        '
        Me.mnuTasksPreviewCustom.Caption = "Custom"
        Me.mnuTasksPreviewCustom.Id = 7
        Me.mnuTasksPreviewCustom.Name = "mnuTasksPreviewCustom"
        '
        'mnuTasksRefresh
        '
        Me.mnuTasksRefresh.Caption = "Refresh"
        Me.mnuTasksRefresh.Id = 36
        Me.mnuTasksRefresh.Name = "mnuTasksRefresh"
        '
        'StandaloneBarDockControl4
        '
        Me.StandaloneBarDockControl4.CausesValidation = False
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl4.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.StandaloneBarDockControl4.Size = New System.Drawing.Size(668, 28)
        Me.StandaloneBarDockControl4.Text = "StandaloneBarDockControl4"
        '
        'barStatus
        '
        Me.barStatus.BarItemHorzIndent = 10
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.FloatLocation = New System.Drawing.Point(229, 576)
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssRows)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        '
        'ssRows
        '
        Me.ssRows.Caption = "Rows"
        Me.ssRows.Id = 49
        Me.ssRows.Name = "ssRows"
        '
        'barPickup
        '
        Me.barPickup.BarItemHorzIndent = 15
        Me.barPickup.BarName = "barPickup"
        Me.barPickup.DockCol = 0
        Me.barPickup.DockRow = 0
        Me.barPickup.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barPickup.FloatLocation = New System.Drawing.Point(2646, 205)
        Me.barPickup.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1)})
        Me.barPickup.OptionsBar.AllowQuickCustomization = False
        Me.barPickup.OptionsBar.DisableClose = True
        Me.barPickup.OptionsBar.DisableCustomization = True
        Me.barPickup.OptionsBar.DrawDragBorder = False
        Me.barPickup.OptionsBar.UseWholeRow = True
        Me.barPickup.StandaloneBarDockControl = Me.StandaloneBarDockControl6
        Me.barPickup.Text = "barPickup"
        '
        'mnuPickupReport
        '
        Me.mnuPickupReport.Caption = "Report"
        Me.mnuPickupReport.Id = 37
        Me.mnuPickupReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupPreviewPickup)})
        Me.mnuPickupReport.Name = "mnuPickupReport"
        '
        'mnuPickupPreviewPickup
        '
        Me.mnuPickupPreviewPickup.Caption = "Transport"
        Me.mnuPickupPreviewPickup.Id = 48
        Me.mnuPickupPreviewPickup.Name = "mnuPickupPreviewPickup"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Screen"
        Me.BarSubItem1.Id = 38
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupCustomer), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupPet), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupLogs), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupCheckIn, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPickupCheckOut)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuPickupBooking
        '
        Me.mnuPickupBooking.Caption = "Booking ..."
        Me.mnuPickupBooking.Id = 39
        Me.mnuPickupBooking.Name = "mnuPickupBooking"
        '
        'mnuPickupCustomer
        '
        Me.mnuPickupCustomer.Caption = "Customer ..."
        Me.mnuPickupCustomer.Id = 40
        Me.mnuPickupCustomer.Name = "mnuPickupCustomer"
        '
        'mnuPickupPet
        '
        Me.mnuPickupPet.Caption = "Pet ..."
        Me.mnuPickupPet.Id = 41
        Me.mnuPickupPet.Name = "mnuPickupPet"
        '
        'mnuPickupInvoice
        '
        Me.mnuPickupInvoice.Caption = "Invoice ..."
        Me.mnuPickupInvoice.Id = 42
        Me.mnuPickupInvoice.Name = "mnuPickupInvoice"
        '
        'mnuPickupProperties
        '
        Me.mnuPickupProperties.Caption = "Properties"
        Me.mnuPickupProperties.Id = 44
        Me.mnuPickupProperties.Name = "mnuPickupProperties"
        '
        'mnuPickupLogs
        '
        Me.mnuPickupLogs.Caption = "Logs"
        Me.mnuPickupLogs.Id = 45
        Me.mnuPickupLogs.Name = "mnuPickupLogs"
        '
        'mnuPickupCheckIn
        '
        Me.mnuPickupCheckIn.Caption = "Check In"
        Me.mnuPickupCheckIn.Id = 46
        Me.mnuPickupCheckIn.Name = "mnuPickupCheckIn"
        '
        'mnuPickupCheckOut
        '
        Me.mnuPickupCheckOut.Caption = "Check Out"
        Me.mnuPickupCheckOut.Id = 47
        Me.mnuPickupCheckOut.Name = "mnuPickupCheckOut"
        '
        'StandaloneBarDockControl6
        '
        Me.StandaloneBarDockControl6.CausesValidation = False
        Me.StandaloneBarDockControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl6.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl6.Manager = Me.BarManager1
        Me.StandaloneBarDockControl6.Name = "StandaloneBarDockControl6"
        Me.StandaloneBarDockControl6.Size = New System.Drawing.Size(669, 27)
        Me.StandaloneBarDockControl6.Text = "StandaloneBarDockControl6"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(709, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 469)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(709, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 469)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(709, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 469)
        '
        'BarSubItem14
        '
        Me.BarSubItem14.Caption = "Custom"
        Me.BarSubItem14.Id = 31
        Me.BarSubItem14.Name = "BarSubItem14"
        '
        'popPreview
        '
        Me.popPreview.Caption = "Preview"
        Me.popPreview.Id = 33
        Me.popPreview.Name = "popPreview"
        '
        'popEmail
        '
        Me.popEmail.Caption = "Email"
        Me.popEmail.Id = 34
        Me.popEmail.Name = "popEmail"
        '
        'popPrint
        '
        Me.popPrint.Caption = "Print"
        Me.popPrint.Id = 35
        Me.popPrint.Name = "popPrint"
        '
        'popPrint2
        '
        Me.popPrint2.Caption = "Print x 2"
        Me.popPrint2.Id = 50
        Me.popPrint2.Name = "popPrint2"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.gcMovements)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(673, 382)
        Me.PanelControl2.TabIndex = 1
        '
        'gcMovements
        '
        Me.gcMovements.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMovements.Location = New System.Drawing.Point(2, 29)
        Me.gcMovements.MainView = Me.viewMovements
        Me.gcMovements.Name = "gcMovements"
        Me.gcMovements.Size = New System.Drawing.Size(669, 351)
        Me.gcMovements.TabIndex = 68
        Me.gcMovements.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewMovements})
        '
        'viewMovements
        '
        Me.viewMovements.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn20, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.viewMovements.GridControl = Me.gcMovements
        Me.viewMovements.Name = "viewMovements"
        Me.viewMovements.OptionsBehavior.Editable = False
        Me.viewMovements.OptionsCustomization.AllowFilter = False
        Me.viewMovements.OptionsMenu.EnableColumnMenu = False
        Me.viewMovements.OptionsView.ColumnAutoWidth = False
        Me.viewMovements.OptionsView.ShowGroupPanel = False
        Me.viewMovements.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Pet Name"
        Me.GridColumn1.FieldName = "pet_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Customer"
        Me.GridColumn2.FieldName = "cust_surname"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Animal"
        Me.GridColumn3.FieldName = "spec_desc"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "From Run"
        Me.GridColumn4.FieldName = "from_run"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Date"
        Me.GridColumn20.FieldName = "to_date"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "To Run"
        Me.GridColumn5.FieldName = "to_run"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Bk ID"
        Me.GridColumn6.FieldName = "bk_no"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Pet ID"
        Me.GridColumn7.FieldName = "pet_no"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Cust ID"
        Me.GridColumn8.FieldName = "cust_no"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'schTasks
        '
        Me.schTasks.DataStorage = Me.SchedulerStorage1
        Me.schTasks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.schTasks.Location = New System.Drawing.Point(2, 30)
        Me.schTasks.MenuManager = Me.BarManager1
        Me.schTasks.Name = "schTasks"
        Me.schTasks.OptionsView.ToolTipVisibility = CType(2, DevExpress.XtraScheduler.ToolTipVisibility)
        Me.schTasks.Size = New System.Drawing.Size(477, 371)
        Me.schTasks.Start = New Date(2010, 5, 21, 0, 0, 0, 0)
        Me.schTasks.TabIndex = 68
        Me.schTasks.Text = "SchedulerControl1"
        Me.schTasks.ToolTipController = Me.tt
        Me.schTasks.Views.DayView.TimeRulers.Add(TimeRuler5)
        Me.schTasks.Views.WorkWeekView.TimeRulers.Add(TimeRuler6)
        '
        'SchedulerStorage1
        '
        '
        'tt
        '
        Me.tt.AutoPopDelay = 60000
        '
        'tabtasks
        '
        Me.tabtasks.Controls.Add(Me.PanelControl6)
        Me.tabtasks.Name = "tabtasks"
        Me.tabtasks.Size = New System.Drawing.Size(679, 426)
        Me.tabtasks.Text = "Tasks"
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.schTasks)
        Me.PanelControl6.Controls.Add(Me.DateNavigator1)
        Me.PanelControl6.Controls.Add(Me.StandaloneBarDockControl4)
        Me.PanelControl6.Location = New System.Drawing.Point(3, 16)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(672, 403)
        Me.PanelControl6.TabIndex = 76
        '
        'DateNavigator1
        '
        Me.DateNavigator1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateNavigator1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DateNavigator1.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateNavigator1.Location = New System.Drawing.Point(479, 30)
        Me.DateNavigator1.Name = "DateNavigator1"
        Me.DateNavigator1.SchedulerControl = Me.schTasks
        Me.DateNavigator1.Size = New System.Drawing.Size(191, 371)
        Me.DateNavigator1.TabIndex = 86
        '
        'tabservices
        '
        Me.tabservices.Controls.Add(Me.chkShow)
        Me.tabservices.Controls.Add(Me.dtpServices2)
        Me.tabservices.Controls.Add(Me.LabelControl2)
        Me.tabservices.Controls.Add(Me.LabelControl1)
        Me.tabservices.Controls.Add(Me.PictureEdit1)
        Me.tabservices.Controls.Add(Me.dtpServices)
        Me.tabservices.Controls.Add(Me.PanelControl4)
        Me.tabservices.Controls.Add(Me.PanelControl5)
        Me.tabservices.Name = "tabservices"
        Me.tabservices.Size = New System.Drawing.Size(679, 426)
        Me.tabservices.Text = "Services"
        '
        'chkShow
        '
        Me.chkShow.Location = New System.Drawing.Point(345, 16)
        Me.chkShow.MenuManager = Me.BarManager1
        Me.chkShow.Name = "chkShow"
        Me.chkShow.Properties.Caption = "Show Inactive"
        Me.chkShow.Size = New System.Drawing.Size(123, 19)
        Me.chkShow.TabIndex = 90
        '
        'dtpServices2
        '
        Me.dtpServices2.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpServices2.Location = New System.Drawing.Point(198, 15)
        Me.dtpServices2.MenuManager = Me.BarManager1
        Me.dtpServices2.Name = "dtpServices2"
        Me.dtpServices2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpServices2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpServices2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpServices2.Properties.EditValueChangedDelay = 1500
        Me.dtpServices2.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpServices2.Size = New System.Drawing.Size(115, 20)
        Me.dtpServices2.TabIndex = 89
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(174, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl2.TabIndex = 88
        Me.LabelControl2.Text = "and"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl1.TabIndex = 87
        Me.LabelControl1.Text = "Between"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(629, 4)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit1.TabIndex = 86
        '
        'dtpServices
        '
        Me.dtpServices.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpServices.Location = New System.Drawing.Point(53, 15)
        Me.dtpServices.MenuManager = Me.BarManager1
        Me.dtpServices.Name = "dtpServices"
        Me.dtpServices.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpServices.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpServices.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpServices.Properties.EditValueChangedDelay = 1500
        Me.dtpServices.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpServices.Size = New System.Drawing.Size(115, 20)
        Me.dtpServices.TabIndex = 80
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.lstTodayServices)
        Me.PanelControl4.Controls.Add(Me.StandaloneBarDockControl2)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(156, 382)
        Me.PanelControl4.TabIndex = 82
        '
        'lstTodayServices
        '
        Me.lstTodayServices.CheckOnClick = True
        Me.lstTodayServices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstTodayServices.Location = New System.Drawing.Point(2, 29)
        Me.lstTodayServices.Name = "lstTodayServices"
        Me.lstTodayServices.Size = New System.Drawing.Size(152, 351)
        Me.lstTodayServices.TabIndex = 1
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.gcServices)
        Me.PanelControl5.Controls.Add(Me.StandaloneBarDockControl3)
        Me.PanelControl5.Location = New System.Drawing.Point(165, 52)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(511, 382)
        Me.PanelControl5.TabIndex = 83
        '
        'gcServices
        '
        Me.gcServices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcServices.Location = New System.Drawing.Point(2, 30)
        Me.gcServices.MainView = Me.viewServices
        Me.gcServices.Name = "gcServices"
        Me.gcServices.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editMemo})
        Me.gcServices.Size = New System.Drawing.Size(507, 350)
        Me.gcServices.TabIndex = 69
        Me.gcServices.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewServices})
        '
        'viewServices
        '
        Me.viewServices.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn18, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.viewServices.GridControl = Me.gcServices
        Me.viewServices.Name = "viewServices"
        Me.viewServices.OptionsBehavior.Editable = False
        Me.viewServices.OptionsCustomization.AllowFilter = False
        Me.viewServices.OptionsMenu.EnableColumnMenu = False
        Me.viewServices.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewServices.OptionsView.ColumnAutoWidth = False
        Me.viewServices.OptionsView.RowAutoHeight = True
        Me.viewServices.OptionsView.ShowGroupPanel = False
        Me.viewServices.OptionsView.ShowIndicator = False
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Date"
        Me.GridColumn18.FieldName = "si_date"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Service"
        Me.GridColumn9.FieldName = "srv_code"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Pet"
        Me.GridColumn10.FieldName = "pet_name"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Customer"
        Me.GridColumn11.FieldName = "cust_surname"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Run"
        Me.GridColumn12.FieldName = "run_code"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Notes"
        Me.GridColumn13.ColumnEdit = Me.editMemo
        Me.GridColumn13.FieldName = "sn_notes"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 5
        '
        'editMemo
        '
        Me.editMemo.Name = "editMemo"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Bk ID"
        Me.GridColumn14.FieldName = "si_bk_no"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Service ID"
        Me.GridColumn15.FieldName = "si_srv_no"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Pet ID"
        Me.GridColumn16.FieldName = "si_pet_no"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Cust ID"
        Me.GridColumn17.FieldName = "cust_no"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'tabmovements
        '
        Me.tabmovements.Controls.Add(Me.dtpMovements2)
        Me.tabmovements.Controls.Add(Me.LabelControl3)
        Me.tabmovements.Controls.Add(Me.LabelControl4)
        Me.tabmovements.Controls.Add(Me.PictureEdit2)
        Me.tabmovements.Controls.Add(Me.dtpMovements)
        Me.tabmovements.Controls.Add(Me.PanelControl2)
        Me.tabmovements.Name = "tabmovements"
        Me.tabmovements.Size = New System.Drawing.Size(679, 426)
        Me.tabmovements.Text = "Movements"
        '
        'dtpMovements2
        '
        Me.dtpMovements2.EditValue = New Date(CType(0, Long))
        Me.dtpMovements2.Location = New System.Drawing.Point(198, 15)
        Me.dtpMovements2.MenuManager = Me.BarManager1
        Me.dtpMovements2.Name = "dtpMovements2"
        Me.dtpMovements2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpMovements2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpMovements2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpMovements2.Properties.EditValueChangedDelay = 1500
        Me.dtpMovements2.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpMovements2.Size = New System.Drawing.Size(115, 20)
        Me.dtpMovements2.TabIndex = 91
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(174, 18)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl3.TabIndex = 90
        Me.LabelControl3.Text = "and"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(5, 18)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl4.TabIndex = 89
        Me.LabelControl4.Text = "Between"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = CType(resources.GetObject("PictureEdit2.EditValue"), Object)
        Me.PictureEdit2.Location = New System.Drawing.Point(629, 4)
        Me.PictureEdit2.MenuManager = Me.BarManager1
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit2.TabIndex = 87
        '
        'tabToDo
        '
        Me.tabToDo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabToDo.Location = New System.Drawing.Point(12, 12)
        Me.tabToDo.Name = "tabToDo"
        Me.tabToDo.SelectedTabPage = Me.tabtasks
        Me.tabToDo.Size = New System.Drawing.Size(685, 454)
        Me.tabToDo.TabIndex = 82
        Me.tabToDo.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabtasks, Me.tabtransport, Me.tabservices, Me.tabmovements})
        '
        'tabtransport
        '
        Me.tabtransport.Controls.Add(Me.PictureEdit3)
        Me.tabtransport.Controls.Add(Me.rgPickup)
        Me.tabtransport.Controls.Add(Me.dtpPickup2)
        Me.tabtransport.Controls.Add(Me.LabelControl5)
        Me.tabtransport.Controls.Add(Me.LabelControl6)
        Me.tabtransport.Controls.Add(Me.dtpPickup)
        Me.tabtransport.Controls.Add(Me.PanelControl1)
        Me.tabtransport.Name = "tabtransport"
        Me.tabtransport.Size = New System.Drawing.Size(679, 426)
        Me.tabtransport.Text = "Transport"
        '
        'PictureEdit3
        '
        Me.PictureEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit3.EditValue = CType(resources.GetObject("PictureEdit3.EditValue"), Object)
        Me.PictureEdit3.Location = New System.Drawing.Point(629, 4)
        Me.PictureEdit3.MenuManager = Me.BarManager1
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit3.TabIndex = 101
        '
        'rgPickup
        '
        Me.rgPickup.EditValue = "Pickup"
        Me.rgPickup.Location = New System.Drawing.Point(356, 10)
        Me.rgPickup.MenuManager = Me.BarManager1
        Me.rgPickup.Name = "rgPickup"
        Me.rgPickup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Pickup", "Pickup"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Dropoff", "Dropoff")})
        Me.rgPickup.Size = New System.Drawing.Size(172, 32)
        Me.rgPickup.TabIndex = 100
        '
        'dtpPickup2
        '
        Me.dtpPickup2.EditValue = New Date(CType(0, Long))
        Me.dtpPickup2.Location = New System.Drawing.Point(198, 15)
        Me.dtpPickup2.MenuManager = Me.BarManager1
        Me.dtpPickup2.Name = "dtpPickup2"
        Me.dtpPickup2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpPickup2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpPickup2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpPickup2.Properties.EditValueChangedDelay = 1500
        Me.dtpPickup2.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpPickup2.Size = New System.Drawing.Size(115, 20)
        Me.dtpPickup2.TabIndex = 96
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(174, 18)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl5.TabIndex = 95
        Me.LabelControl5.Text = "and"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(5, 18)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl6.TabIndex = 94
        Me.LabelControl6.Text = "Between"
        '
        'dtpPickup
        '
        Me.dtpPickup.EditValue = New Date(CType(0, Long))
        Me.dtpPickup.Location = New System.Drawing.Point(53, 15)
        Me.dtpPickup.MenuManager = Me.BarManager1
        Me.dtpPickup.Name = "dtpPickup"
        Me.dtpPickup.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpPickup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpPickup.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpPickup.Properties.EditValueChangedDelay = 1500
        Me.dtpPickup.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpPickup.Size = New System.Drawing.Size(115, 20)
        Me.dtpPickup.TabIndex = 93
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.gcPickup)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl6)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(673, 382)
        Me.PanelControl1.TabIndex = 92
        '
        'gcPickup
        '
        Me.gcPickup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPickup.Location = New System.Drawing.Point(2, 29)
        Me.gcPickup.MainView = Me.viewPickup
        Me.gcPickup.Name = "gcPickup"
        Me.gcPickup.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editNotes, Me.keepThisForRowSizing})
        Me.gcPickup.Size = New System.Drawing.Size(669, 351)
        Me.gcPickup.TabIndex = 68
        Me.gcPickup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPickup})
        '
        'viewPickup
        '
        Me.viewPickup.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.pickup})
        Me.viewPickup.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.transport_date, Me.transport_time, Me.address, Me.phone, Me.contact, Me.pet_name, Me.spec_desc, Me.breed_desc, Me.bk_no, Me.transport_notes, Me.pet_no, Me.cust_no})
        Me.viewPickup.DetailTabHeaderLocation = CType(3, DevExpress.XtraTab.TabHeaderLocation)
        Me.viewPickup.GridControl = Me.gcPickup
        Me.viewPickup.Name = "viewPickup"
        Me.viewPickup.OptionsCustomization.AllowFilter = False
        Me.viewPickup.OptionsMenu.EnableColumnMenu = False
        Me.viewPickup.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewPickup.OptionsView.ColumnAutoWidth = False
        Me.viewPickup.OptionsView.RowAutoHeight = True
        Me.viewPickup.OptionsView.ShowGroupPanel = False
        Me.viewPickup.OptionsView.ShowIndicator = False
        '
        'pickup
        '
        Me.pickup.AppearanceHeader.Options.UseTextOptions = True
        Me.pickup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.pickup.Caption = "PICKUP"
        Me.pickup.Columns.Add(Me.transport_date)
        Me.pickup.Columns.Add(Me.transport_time)
        Me.pickup.Columns.Add(Me.address)
        Me.pickup.Columns.Add(Me.phone)
        Me.pickup.Columns.Add(Me.contact)
        Me.pickup.Columns.Add(Me.pet_name)
        Me.pickup.Columns.Add(Me.spec_desc)
        Me.pickup.Columns.Add(Me.breed_desc)
        Me.pickup.Columns.Add(Me.bk_no)
        Me.pickup.Columns.Add(Me.transport_notes)
        Me.pickup.Columns.Add(Me.pet_no)
        Me.pickup.Columns.Add(Me.cust_no)
        Me.pickup.Name = "pickup"
        Me.pickup.VisibleIndex = 0
        Me.pickup.Width = 750
        '
        'transport_date
        '
        Me.transport_date.AppearanceHeader.Options.UseTextOptions = True
        Me.transport_date.AppearanceHeader.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Me.transport_date.Caption = "Date"
        Me.transport_date.FieldName = "transport_date"
        Me.transport_date.Name = "transport_date"
        Me.transport_date.OptionsColumn.AllowEdit = False
        Me.transport_date.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.transport_date.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.transport_date.Visible = True
        '
        'transport_time
        '
        Me.transport_time.AppearanceHeader.Options.UseTextOptions = True
        Me.transport_time.AppearanceHeader.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Me.transport_time.Caption = "Time"
        Me.transport_time.FieldName = "transport_time"
        Me.transport_time.Name = "transport_time"
        Me.transport_time.OptionsColumn.AllowEdit = False
        Me.transport_time.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.transport_time.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.transport_time.Visible = True
        '
        'address
        '
        Me.address.Caption = "Address"
        Me.address.ColumnEdit = Me.keepThisForRowSizing
        Me.address.FieldName = "address"
        Me.address.Name = "address"
        Me.address.OptionsColumn.AllowEdit = False
        Me.address.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.address.Visible = True
        '
        'keepThisForRowSizing
        '
        Me.keepThisForRowSizing.Name = "keepThisForRowSizing"
        '
        'phone
        '
        Me.phone.Caption = "Phone"
        Me.phone.ColumnEdit = Me.keepThisForRowSizing
        Me.phone.FieldName = "phone"
        Me.phone.Name = "phone"
        Me.phone.OptionsColumn.AllowEdit = False
        Me.phone.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.phone.Visible = True
        '
        'contact
        '
        Me.contact.Caption = "Contact"
        Me.contact.ColumnEdit = Me.keepThisForRowSizing
        Me.contact.FieldName = "contact"
        Me.contact.Name = "contact"
        Me.contact.OptionsColumn.AllowEdit = False
        Me.contact.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.contact.Visible = True
        '
        'pet_name
        '
        Me.pet_name.Caption = "Pet Name"
        Me.pet_name.FieldName = "pet_name"
        Me.pet_name.Name = "pet_name"
        Me.pet_name.OptionsColumn.AllowEdit = False
        Me.pet_name.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.pet_name.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.pet_name.Visible = True
        '
        'spec_desc
        '
        Me.spec_desc.Caption = "Animal"
        Me.spec_desc.FieldName = "spec_desc"
        Me.spec_desc.Name = "spec_desc"
        Me.spec_desc.OptionsColumn.AllowEdit = False
        Me.spec_desc.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.spec_desc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.spec_desc.Visible = True
        '
        'breed_desc
        '
        Me.breed_desc.Caption = "Breed"
        Me.breed_desc.FieldName = "breed_desc"
        Me.breed_desc.Name = "breed_desc"
        Me.breed_desc.OptionsColumn.AllowEdit = False
        Me.breed_desc.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.breed_desc.Visible = True
        '
        'bk_no
        '
        Me.bk_no.Caption = "Bk ID"
        Me.bk_no.FieldName = "bk_no"
        Me.bk_no.Name = "bk_no"
        Me.bk_no.OptionsColumn.AllowEdit = False
        Me.bk_no.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.bk_no.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.bk_no.Visible = True
        '
        'transport_notes
        '
        Me.transport_notes.Caption = "Notes"
        Me.transport_notes.ColumnEdit = Me.editNotes
        Me.transport_notes.FieldName = "transport_notes"
        Me.transport_notes.Name = "transport_notes"
        Me.transport_notes.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.transport_notes.Visible = True
        '
        'editNotes
        '
        Me.editNotes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editNotes.Name = "editNotes"
        Me.editNotes.ShowIcon = False
        '
        'pet_no
        '
        Me.pet_no.Caption = "pet_no"
        Me.pet_no.FieldName = "pet_no"
        Me.pet_no.Name = "pet_no"
        Me.pet_no.OptionsColumn.AllowEdit = False
        Me.pet_no.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.pet_no.OptionsColumn.ShowInCustomizationForm = False
        '
        'cust_no
        '
        Me.cust_no.Caption = "cust_no"
        Me.cust_no.FieldName = "cust_no"
        Me.cust_no.Name = "cust_no"
        Me.cust_no.OptionsColumn.AllowEdit = False
        Me.cust_no.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.cust_no.OptionsColumn.ShowInCustomizationForm = False
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.popEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'frmXMainToDo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 498)
        Me.Controls.Add(Me.tabToDo)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmXMainToDo"
        Me.Text = "frmXMainToDo"
        CType(Me.dtpMovements.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpMovements.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcMovements, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewMovements, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.schTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabtasks.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.DateNavigator1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabservices.ResumeLayout(False)
        Me.tabservices.PerformLayout()
        CType(Me.chkShow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpServices2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpServices2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpServices.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpServices.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.lstTodayServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.gcServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editMemo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabmovements.ResumeLayout(False)
        Me.tabmovements.PerformLayout()
        CType(Me.dtpMovements2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpMovements2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabToDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabToDo.ResumeLayout(False)
        Me.tabtransport.ResumeLayout(False)
        Me.tabtransport.PerformLayout()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPickup2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPickup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPickup.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcPickup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPickup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keepThisForRowSizing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
