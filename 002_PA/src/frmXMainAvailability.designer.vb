Namespace PA
Partial Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainAvailability))
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Me.editOthers = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.colPetsHere = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.colLeaving = New DevExpress.XtraGrid.Columns.GridColumn
        Me.editAllocs = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.colFreeRunsDay = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRunsUsedDay = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUnallocPets = New DevExpress.XtraGrid.Columns.GridColumn
        Dim GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
        Me.allocations = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.gcAvail = New DevExpress.XtraGrid.GridControl
        Me.viewAvail = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDay = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPeakLow = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRunsUsedNight = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFreeRunsNight = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPetsHereNight = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.tabAvail = New DevExpress.XtraTab.XtraTabControl
        Me.boarding = New DevExpress.XtraTab.XtraTabPage
        Me.lblRunType = New System.Windows.Forms.Label
        Me.pucBoarding = New DevExpress.XtraEditors.PopupContainerControl
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.clbAnimal = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.clbRunType = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.clbRunSize = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem
        Me.SimpleLabelItem2 = New DevExpress.XtraLayout.SimpleLabelItem
        Me.SimpleLabelItem3 = New DevExpress.XtraLayout.SimpleLabelItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.popupAvailabilityEdit = New DevExpress.XtraEditors.PopupContainerEdit
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.popupAddBooking = New DevExpress.XtraBars.BarButtonItem
        Me.popupAddProvisional = New DevExpress.XtraBars.BarButtonItem
        Me.popupAddStandBy = New DevExpress.XtraBars.BarButtonItem
        Me.chkPets = New DevExpress.XtraEditors.CheckEdit
        Me.lblShowHide = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.sfNavBoard = New DevExpress.XtraEditors.PanelControl
        Me.btnAllocations = New DevExpress.XtraEditors.SimpleButton
        Me.btnAddBookingBoard = New DevExpress.XtraEditors.DropDownButton
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.dateNavBoard = New DevExpress.XtraScheduler.DateNavigator
        Me.SchedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl
        Me.tt = New DevExpress.Utils.ToolTipController(Me.components)
        Me.cmbFor = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.chkGraph = New DevExpress.XtraEditors.CheckEdit
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.dtpDate = New DevExpress.XtraEditors.DateEdit
        Me.grooming = New DevExpress.XtraTab.XtraTabPage
        Me.sfDiary = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.btnAddBooking = New DevExpress.XtraEditors.DropDownButton
        Me.cmbGroup = New DevExpress.XtraEditors.ComboBoxEdit
        Me.DateNavigator1 = New DevExpress.XtraScheduler.DateNavigator
        Me.hydrotherapy = New DevExpress.XtraTab.XtraTabPage
        Me.daycamp = New DevExpress.XtraTab.XtraTabPage
        Me.walking = New DevExpress.XtraTab.XtraTabPage
        Me.training = New DevExpress.XtraTab.XtraTabPage
        Me.sfOthers = New DevExpress.XtraEditors.PanelControl
        Me.gcOthers = New DevExpress.XtraGrid.GridControl
        Me.viewOthers = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colDateOthers = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit
        Me.dtpDateOthers = New DevExpress.XtraEditors.DateEdit
        Me.clubs = New DevExpress.XtraTab.XtraTabPage
        Me._events = New DevExpress.XtraTab.XtraTabPage
        Me.lblBlankScreen = New DevExpress.XtraEditors.LabelControl
        GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.editOthers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editAllocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAvail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewAvail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabAvail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAvail.SuspendLayout()
        Me.boarding.SuspendLayout()
        CType(Me.pucBoarding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pucBoarding.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.clbAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clbRunType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clbRunSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupAvailabilityEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPets.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.sfNavBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfNavBoard.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateNavBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateNavBoard.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGraph.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grooming.SuspendLayout()
        CType(Me.sfDiary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfDiary.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cmbGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.training.SuspendLayout()
        CType(Me.sfOthers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfOthers.SuspendLayout()
        CType(Me.gcOthers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewOthers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDateOthers.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDateOthers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn4
        '
        GridColumn4.AppearanceCell.Options.UseTextOptions = True
        GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn4.Caption = "Arriving"
        GridColumn4.FieldName = "pets_in"
        GridColumn4.MinWidth = 50
        GridColumn4.Name = "colArriving"
        GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "pets_in", "{0:n0}")})
        GridColumn4.Visible = True
        GridColumn4.VisibleIndex = 11
        GridColumn4.Width = 50
        '
        'editOthers
        '
        Me.editOthers.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editOthers.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.editOthers.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.editOthers.AppearanceDisabled.ForeColor = System.Drawing.Color.Teal
        Me.editOthers.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.editOthers.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editOthers.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.editOthers.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.editOthers.EndColor = System.Drawing.Color.Red
        Me.editOthers.Name = "editOthers"
        Me.editOthers.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.editOthers.ReadOnly = True
        Me.editOthers.ShowTitle = True
        Me.editOthers.StartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colPetsHere
        '
        Me.colPetsHere.AppearanceCell.Options.UseTextOptions = True
        Me.colPetsHere.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPetsHere.AppearanceHeader.Options.UseTextOptions = True
        Me.colPetsHere.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPetsHere.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPetsHere.Caption = "Here (Day)"
        Me.colPetsHere.FieldName = "pets_here"
        Me.colPetsHere.MinWidth = 50
        Me.colPetsHere.Name = "colPetsHere"
        Me.colPetsHere.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "pets_here", "{0:n0}")})
        Me.colPetsHere.Visible = True
        Me.colPetsHere.VisibleIndex = 13
        Me.colPetsHere.Width = 50
        '
        'colLeaving
        '
        Me.colLeaving.AppearanceCell.Options.UseTextOptions = True
        Me.colLeaving.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLeaving.AppearanceHeader.Options.UseTextOptions = True
        Me.colLeaving.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLeaving.Caption = "Leaving"
        Me.colLeaving.FieldName = "pets_out"
        Me.colLeaving.MinWidth = 50
        Me.colLeaving.Name = "colLeaving"
        Me.colLeaving.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "pets_out", "{0:n0}")})
        Me.colLeaving.Visible = True
        Me.colLeaving.VisibleIndex = 12
        Me.colLeaving.Width = 50
        '
        'editAllocs
        '
        Me.editAllocs.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editAllocs.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.editAllocs.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.editAllocs.AppearanceDisabled.ForeColor = System.Drawing.Color.Teal
        Me.editAllocs.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.editAllocs.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editAllocs.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.editAllocs.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.editAllocs.EndColor = System.Drawing.Color.Red
        Me.editAllocs.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.editAllocs.LookAndFeel.UseDefaultLookAndFeel = False
        Me.editAllocs.Name = "editAllocs"
        Me.editAllocs.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.editAllocs.ReadOnly = True
        Me.editAllocs.ShowTitle = True
        Me.editAllocs.StartColor = System.Drawing.Color.Salmon
        '
        'colFreeRunsDay
        '
        Me.colFreeRunsDay.AppearanceCell.Options.UseTextOptions = True
        Me.colFreeRunsDay.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFreeRunsDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colFreeRunsDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFreeRunsDay.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colFreeRunsDay.Caption = "Free Runs (Day)"
        Me.colFreeRunsDay.FieldName = "free_runs"
        Me.colFreeRunsDay.MinWidth = 60
        Me.colFreeRunsDay.Name = "colFreeRunsDay"
        Me.colFreeRunsDay.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "free_runs", "{0:n0}")})
        Me.colFreeRunsDay.Visible = True
        Me.colFreeRunsDay.VisibleIndex = 9
        Me.colFreeRunsDay.Width = 60
        '
        'colRunsUsedDay
        '
        Me.colRunsUsedDay.AppearanceCell.Options.UseTextOptions = True
        Me.colRunsUsedDay.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRunsUsedDay.AppearanceHeader.Options.UseTextOptions = True
        Me.colRunsUsedDay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRunsUsedDay.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colRunsUsedDay.Caption = "Runs Used (Day)"
        Me.colRunsUsedDay.FieldName = "alloc_runs"
        Me.colRunsUsedDay.MinWidth = 60
        Me.colRunsUsedDay.Name = "colRunsUsedDay"
        Me.colRunsUsedDay.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "alloc_runs", "{0:n0}")})
        Me.colRunsUsedDay.Visible = True
        Me.colRunsUsedDay.VisibleIndex = 6
        Me.colRunsUsedDay.Width = 60
        '
        'colUnallocPets
        '
        Me.colUnallocPets.AppearanceCell.Options.UseTextOptions = True
        Me.colUnallocPets.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnallocPets.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnallocPets.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnallocPets.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colUnallocPets.Caption = "Unalloc. Pets"
        Me.colUnallocPets.FieldName = "unalloc_pets"
        Me.colUnallocPets.MinWidth = 50
        Me.colUnallocPets.Name = "colUnallocPets"
        Me.colUnallocPets.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "unalloc_pets", "{0:n0}")})
        Me.colUnallocPets.Visible = True
        Me.colUnallocPets.VisibleIndex = 8
        Me.colUnallocPets.Width = 50
        '
        'allocations
        '
        Me.allocations.AppearanceCell.BackColor = System.Drawing.Color.Chartreuse
        Me.allocations.AppearanceCell.Options.UseBackColor = True
        Me.allocations.Caption = "Graph"
        Me.allocations.ColumnEdit = Me.editAllocs
        Me.allocations.FieldName = "progress"
        Me.allocations.MinWidth = 200
        Me.allocations.Name = "allocations"
        Me.allocations.Visible = True
        Me.allocations.VisibleIndex = 5
        Me.allocations.Width = 200
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn10.Caption = "H C E"
        Me.GridColumn10.FieldName = "holiday"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.ToolTip = "Displays H for holidays, C for closed (for ins and outs) and E for empty i.e. no " & _
            "boarding."
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        Me.GridColumn10.Width = 20
        '
        'gcAvail
        '
        Me.gcAvail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcAvail.Location = New System.Drawing.Point(2, 2)
        Me.gcAvail.MainView = Me.viewAvail
        Me.gcAvail.Name = "gcAvail"
        Me.gcAvail.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editAllocs, Me.RepositoryItemProgressBar1})
        Me.gcAvail.Size = New System.Drawing.Size(467, 387)
        Me.gcAvail.TabIndex = 80
        Me.gcAvail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewAvail})
        '
        'viewAvail
        '
        Me.viewAvail.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.viewAvail.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.viewAvail.ColumnPanelRowHeight = 35
        Me.viewAvail.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDate, Me.colDay, Me.colPeakLow, Me.GridColumn10, Me.GridColumn11, Me.allocations, Me.colRunsUsedDay, Me.colRunsUsedNight, Me.colUnallocPets, Me.colFreeRunsDay, Me.colFreeRunsNight, GridColumn4, Me.colLeaving, Me.colPetsHere, Me.colPetsHereNight})
        Me.viewAvail.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.viewAvail.GridControl = Me.gcAvail
        Me.viewAvail.Name = "viewAvail"
        Me.viewAvail.OptionsBehavior.Editable = False
        Me.viewAvail.OptionsCustomization.AllowFilter = False
        Me.viewAvail.OptionsCustomization.AllowSort = False
        Me.viewAvail.OptionsMenu.EnableColumnMenu = False
        Me.viewAvail.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewAvail.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.viewAvail.OptionsView.ColumnAutoWidth = False
        Me.viewAvail.OptionsView.ShowFooter = True
        Me.viewAvail.OptionsView.ShowGroupPanel = False
        Me.viewAvail.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewAvail.OptionsView.ShowIndicator = False
        '
        'colDate
        '
        Me.colDate.Caption = "Date"
        Me.colDate.DisplayFormat.FormatString = "d"
        Me.colDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDate.FieldName = "avail_date"
        Me.colDate.MinWidth = 60
        Me.colDate.Name = "colDate"
        Me.colDate.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "avail_date", "Totals"), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "avail_date", "Average")})
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 60
        '
        'colDay
        '
        Me.colDay.Caption = "Day"
        Me.colDay.DisplayFormat.FormatString = "ddd"
        Me.colDay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDay.FieldName = "avail_date"
        Me.colDay.MinWidth = 50
        Me.colDay.Name = "colDay"
        Me.colDay.Visible = True
        Me.colDay.VisibleIndex = 1
        Me.colDay.Width = 50
        '
        'colPeakLow
        '
        Me.colPeakLow.AppearanceCell.Options.UseTextOptions = True
        Me.colPeakLow.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPeakLow.AppearanceHeader.Options.UseTextOptions = True
        Me.colPeakLow.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPeakLow.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPeakLow.Caption = "P L"
        Me.colPeakLow.FieldName = "peak"
        Me.colPeakLow.Name = "colPeakLow"
        Me.colPeakLow.ToolTip = "Displays P for days that are charged at peak rate and L for those charged at low " & _
            "rate."
        Me.colPeakLow.Visible = True
        Me.colPeakLow.VisibleIndex = 2
        Me.colPeakLow.Width = 20
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Image = My.Resources.Resources.earth161
        Me.GridColumn11.AppearanceHeader.Options.UseImage = True
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn11.Caption = "OC"
        Me.GridColumn11.FieldName = "online"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.ToolTip = "Displays OC for online closed i.e. prevent online bookings for this date."
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 4
        Me.GridColumn11.Width = 30
        '
        'colRunsUsedNight
        '
        Me.colRunsUsedNight.AppearanceCell.Options.UseTextOptions = True
        Me.colRunsUsedNight.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRunsUsedNight.AppearanceHeader.Options.UseTextOptions = True
        Me.colRunsUsedNight.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRunsUsedNight.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colRunsUsedNight.Caption = "Runs Used (Night)"
        Me.colRunsUsedNight.FieldName = "alloc_runs_night"
        Me.colRunsUsedNight.MinWidth = 60
        Me.colRunsUsedNight.Name = "colRunsUsedNight"
        Me.colRunsUsedNight.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "alloc_runs_night", "{0:n0}")})
        Me.colRunsUsedNight.Visible = True
        Me.colRunsUsedNight.VisibleIndex = 7
        Me.colRunsUsedNight.Width = 60
        '
        'colFreeRunsNight
        '
        Me.colFreeRunsNight.AppearanceCell.Options.UseTextOptions = True
        Me.colFreeRunsNight.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFreeRunsNight.AppearanceHeader.Options.UseTextOptions = True
        Me.colFreeRunsNight.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFreeRunsNight.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colFreeRunsNight.Caption = "Free Runs (Night)"
        Me.colFreeRunsNight.FieldName = "free_runs_night"
        Me.colFreeRunsNight.MinWidth = 60
        Me.colFreeRunsNight.Name = "colFreeRunsNight"
        Me.colFreeRunsNight.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "free_runs_night", "{0:n0}")})
        Me.colFreeRunsNight.Visible = True
        Me.colFreeRunsNight.VisibleIndex = 10
        Me.colFreeRunsNight.Width = 60
        '
        'colPetsHereNight
        '
        Me.colPetsHereNight.AppearanceCell.Options.UseTextOptions = True
        Me.colPetsHereNight.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPetsHereNight.AppearanceHeader.Options.UseTextOptions = True
        Me.colPetsHereNight.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPetsHereNight.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPetsHereNight.Caption = "Here (Night)"
        Me.colPetsHereNight.FieldName = "pets_here_night"
        Me.colPetsHereNight.MinWidth = 50
        Me.colPetsHereNight.Name = "colPetsHereNight"
        Me.colPetsHereNight.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "pets_here_night", "{0:n0}")})
        Me.colPetsHereNight.Visible = True
        Me.colPetsHereNight.VisibleIndex = 14
        Me.colPetsHereNight.Width = 50
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'tabAvail
        '
        Me.tabAvail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabAvail.Location = New System.Drawing.Point(12, 12)
        Me.tabAvail.Name = "tabAvail"
        Me.tabAvail.SelectedTabPage = Me.boarding
        Me.tabAvail.Size = New System.Drawing.Size(685, 474)
        Me.tabAvail.TabIndex = 0
        Me.tabAvail.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.boarding, Me.grooming, Me.hydrotherapy, Me.daycamp, Me.walking, Me.training, Me.clubs, Me._events})
        '
        'boarding
        '
        Me.boarding.Controls.Add(Me.lblRunType)
        Me.boarding.Controls.Add(Me.pucBoarding)
        Me.boarding.Controls.Add(Me.popupAvailabilityEdit)
        Me.boarding.Controls.Add(Me.chkPets)
        Me.boarding.Controls.Add(Me.lblShowHide)
        Me.boarding.Controls.Add(Me.PanelControl2)
        Me.boarding.Controls.Add(Me.cmbFor)
        Me.boarding.Controls.Add(Me.LabelControl1)
        Me.boarding.Controls.Add(Me.chkGraph)
        Me.boarding.Controls.Add(Me.PictureEdit1)
        Me.boarding.Controls.Add(Me.dtpDate)
        Me.boarding.Name = "boarding"
        Me.boarding.Size = New System.Drawing.Size(679, 446)
        Me.boarding.Text = "Boarding"
        '
        'lblRunType
        '
        Me.lblRunType.AutoSize = True
        Me.lblRunType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRunType.Location = New System.Drawing.Point(501, 18)
        Me.lblRunType.Name = "lblRunType"
        Me.lblRunType.Size = New System.Drawing.Size(123, 13)
        Me.lblRunType.TabIndex = 97
        Me.lblRunType.Text = "Run Type && Run Size"
        '
        'pucBoarding
        '
        Me.pucBoarding.Controls.Add(Me.LayoutControl1)
        Me.pucBoarding.Location = New System.Drawing.Point(8, 41)
        Me.pucBoarding.MinimumSize = New System.Drawing.Size(300, 150)
        Me.pucBoarding.Name = "pucBoarding"
        Me.pucBoarding.Size = New System.Drawing.Size(300, 150)
        Me.pucBoarding.TabIndex = 96
        '
        'LayoutControl1
        '
        Me.LayoutControl1.BackColor = System.Drawing.Color.Transparent
        Me.LayoutControl1.Controls.Add(Me.clbAnimal)
        Me.LayoutControl1.Controls.Add(Me.clbRunType)
        Me.LayoutControl1.Controls.Add(Me.clbRunSize)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2028, 224, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(300, 150)
        Me.LayoutControl1.TabIndex = 6
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'clbAnimal
        '
        Me.clbAnimal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.clbAnimal.CheckOnClick = True
        Me.clbAnimal.Location = New System.Drawing.Point(12, 29)
        Me.clbAnimal.Name = "clbAnimal"
        Me.clbAnimal.Size = New System.Drawing.Size(90, 109)
        Me.clbAnimal.StyleController = Me.LayoutControl1
        Me.clbAnimal.TabIndex = 0
        '
        'clbRunType
        '
        Me.clbRunType.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.clbRunType.CheckOnClick = True
        Me.clbRunType.Location = New System.Drawing.Point(106, 29)
        Me.clbRunType.Name = "clbRunType"
        Me.clbRunType.Size = New System.Drawing.Size(88, 109)
        Me.clbRunType.StyleController = Me.LayoutControl1
        Me.clbRunType.TabIndex = 1
        '
        'clbRunSize
        '
        Me.clbRunSize.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.clbRunSize.CheckOnClick = True
        Me.clbRunSize.Location = New System.Drawing.Point(198, 29)
        Me.clbRunSize.Name = "clbRunSize"
        Me.clbRunSize.Size = New System.Drawing.Size(90, 109)
        Me.clbRunSize.StyleController = Me.LayoutControl1
        Me.clbRunSize.TabIndex = 2
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem1, Me.SimpleLabelItem2, Me.SimpleLabelItem3, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(300, 150)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleLabelItem1.AppearanceItemCaption.Options.UseFont = True
        Me.SimpleLabelItem1.CustomizationFormText = "Animal"
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem1.MinSize = New System.Drawing.Size(50, 17)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(93, 17)
        Me.SimpleLabelItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem1.Text = "Animal"
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(53, 13)
        '
        'SimpleLabelItem2
        '
        Me.SimpleLabelItem2.AllowHotTrack = False
        Me.SimpleLabelItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleLabelItem2.AppearanceItemCaption.Options.UseFont = True
        Me.SimpleLabelItem2.CustomizationFormText = "Run Type"
        Me.SimpleLabelItem2.Location = New System.Drawing.Point(93, 0)
        Me.SimpleLabelItem2.MinSize = New System.Drawing.Size(50, 17)
        Me.SimpleLabelItem2.Name = "SimpleLabelItem2"
        Me.SimpleLabelItem2.Size = New System.Drawing.Size(93, 17)
        Me.SimpleLabelItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem2.Text = "Run Type"
        Me.SimpleLabelItem2.TextSize = New System.Drawing.Size(53, 13)
        '
        'SimpleLabelItem3
        '
        Me.SimpleLabelItem3.AllowHotTrack = False
        Me.SimpleLabelItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleLabelItem3.AppearanceItemCaption.Options.UseFont = True
        Me.SimpleLabelItem3.CustomizationFormText = "Run Size"
        Me.SimpleLabelItem3.Location = New System.Drawing.Point(186, 0)
        Me.SimpleLabelItem3.MinSize = New System.Drawing.Size(50, 17)
        Me.SimpleLabelItem3.Name = "SimpleLabelItem3"
        Me.SimpleLabelItem3.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem3.Text = "Run Size"
        Me.SimpleLabelItem3.TextSize = New System.Drawing.Size(53, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.clbAnimal
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 17)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(54, 4)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(94, 113)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.clbRunType
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(94, 17)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(92, 113)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.clbRunSize
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(186, 17)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(54, 4)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(94, 113)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'popupAvailabilityEdit
        '
        Me.popupAvailabilityEdit.EditValue = "Animal Type"
        Me.popupAvailabilityEdit.Location = New System.Drawing.Point(266, 15)
        Me.popupAvailabilityEdit.MenuManager = Me.BarManager1
        Me.popupAvailabilityEdit.Name = "popupAvailabilityEdit"
        Me.popupAvailabilityEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.popupAvailabilityEdit.Properties.Appearance.Options.UseFont = True
        Me.popupAvailabilityEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.popupAvailabilityEdit.Properties.PopupControl = Me.pucBoarding
        Me.popupAvailabilityEdit.Properties.UsePopupControlMinSize = True
        Me.popupAvailabilityEdit.Size = New System.Drawing.Size(227, 20)
        Me.popupAvailabilityEdit.TabIndex = 95
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImageCollection1
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.popupAddBooking, Me.popupAddProvisional, Me.popupAddStandBy})
        Me.BarManager1.MaxItemId = 9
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 498)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(709, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 498)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(709, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 498)
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "led_white16.png")
        Me.ImageCollection1.Images.SetKeyName(1, "navigate_check16.png")
        Me.ImageCollection1.Images.SetKeyName(2, "sign_warning16.png")
        Me.ImageCollection1.Images.SetKeyName(3, "sign_warning_harmful16.png")
        Me.ImageCollection1.Images.SetKeyName(4, "led_green16.png")
        Me.ImageCollection1.Images.SetKeyName(5, "led_red16.png")
        Me.ImageCollection1.Images.SetKeyName(6, "led_yellow16.png")
        Me.ImageCollection1.Images.SetKeyName(7, "led_blue16.png")
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Add"
        Me.BarSubItem1.Id = 2
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'popupAddBooking
        '
        Me.popupAddBooking.Caption = "Booking"
        Me.popupAddBooking.Id = 6
        Me.popupAddBooking.ImageOptions.ImageIndex = 0
        Me.popupAddBooking.Name = "popupAddBooking"
        '
        'popupAddProvisional
        '
        Me.popupAddProvisional.Caption = "Provisional"
        Me.popupAddProvisional.Id = 7
        Me.popupAddProvisional.ImageOptions.ImageIndex = 4
        Me.popupAddProvisional.Name = "popupAddProvisional"
        '
        'popupAddStandBy
        '
        Me.popupAddStandBy.Caption = "Stand By"
        Me.popupAddStandBy.Id = 8
        Me.popupAddStandBy.ImageOptions.ImageIndex = 5
        Me.popupAddStandBy.Name = "popupAddStandBy"
        '
        'chkPets
        '
        Me.chkPets.Location = New System.Drawing.Point(280, -2)
        Me.chkPets.Name = "chkPets"
        Me.chkPets.Properties.Caption = "Pets include unalloc."
        Me.chkPets.Size = New System.Drawing.Size(144, 19)
        Me.chkPets.TabIndex = 94
        Me.chkPets.Visible = False
        '
        'lblShowHide
        '
        Me.lblShowHide.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblShowHide.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowHide.Appearance.Options.UseFont = True
        Me.lblShowHide.Location = New System.Drawing.Point(657, 49)
        Me.lblShowHide.Name = "lblShowHide"
        Me.lblShowHide.Size = New System.Drawing.Size(18, 10)
        Me.lblShowHide.TabIndex = 93
        Me.lblShowHide.Text = ">>>"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.sfNavBoard)
        Me.PanelControl2.Controls.Add(Me.gcAvail)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(673, 391)
        Me.PanelControl2.TabIndex = 92
        '
        'sfNavBoard
        '
        Me.sfNavBoard.Controls.Add(Me.btnAllocations)
        Me.sfNavBoard.Controls.Add(Me.btnAddBookingBoard)
        Me.sfNavBoard.Controls.Add(Me.dateNavBoard)
        Me.sfNavBoard.Dock = System.Windows.Forms.DockStyle.Right
        Me.sfNavBoard.Location = New System.Drawing.Point(471, 2)
        Me.sfNavBoard.Name = "sfNavBoard"
        Me.sfNavBoard.Size = New System.Drawing.Size(200, 387)
        Me.sfNavBoard.TabIndex = 116
        '
        'btnAllocations
        '
        Me.btnAllocations.Location = New System.Drawing.Point(38, 49)
        Me.btnAllocations.Name = "btnAllocations"
        Me.btnAllocations.Size = New System.Drawing.Size(133, 23)
        Me.btnAllocations.TabIndex = 117
        Me.btnAllocations.Text = "View Allocations"
        Me.btnAllocations.ToolTip = "Select date range from calendar below and then click here to view allocations."
        '
        'btnAddBookingBoard
        '
        Me.btnAddBookingBoard.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.btnAddBookingBoard.DropDownControl = Me.PopupMenu1
        Me.btnAddBookingBoard.Location = New System.Drawing.Point(38, 11)
        Me.btnAddBookingBoard.Name = "btnAddBookingBoard"
        Me.btnAddBookingBoard.Size = New System.Drawing.Size(133, 23)
        Me.btnAddBookingBoard.TabIndex = 116
        Me.btnAddBookingBoard.Text = "Add"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popupAddBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.popupAddProvisional), New DevExpress.XtraBars.LinkPersistInfo(Me.popupAddStandBy)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'dateNavBoard
        '
        Me.dateNavBoard.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateNavBoard.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateNavBoard.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dateNavBoard.Location = New System.Drawing.Point(5, 88)
        Me.dateNavBoard.Name = "dateNavBoard"
        Me.dateNavBoard.SchedulerControl = Me.SchedulerControl1
        Me.dateNavBoard.ShowWeekNumbers = False
        Me.dateNavBoard.Size = New System.Drawing.Size(190, 294)
        Me.dateNavBoard.TabIndex = 113
        '
        'SchedulerControl1
        '
        Me.SchedulerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SchedulerControl1.DataStorage = Me.SchedulerStorage1
        Me.SchedulerControl1.Location = New System.Drawing.Point(2, 2)
        Me.SchedulerControl1.MenuManager = Me.BarManager1
        Me.SchedulerControl1.Name = "SchedulerControl1"
        Me.SchedulerControl1.OptionsView.ToolTipVisibility = DevExpress.XtraScheduler.ToolTipVisibility.Never
        Me.SchedulerControl1.Size = New System.Drawing.Size(468, 436)
        Me.SchedulerControl1.Start = New Date(2010, 5, 23, 0, 0, 0, 0)
        Me.SchedulerControl1.TabIndex = 112
        Me.SchedulerControl1.Text = "SchedulerControl1"
        Me.SchedulerControl1.ToolTipController = Me.tt
        Me.SchedulerControl1.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.SchedulerControl1.Views.WorkWeekView.TimeRulers.Add(TimeRuler2)
        '
        'tt
        '
        Me.tt.AutoPopDelay = 60000
        '
        'cmbFor
        '
        Me.cmbFor.Location = New System.Drawing.Point(146, 15)
        Me.cmbFor.Name = "cmbFor"
        Me.cmbFor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFor.Properties.DropDownRows = 16
        Me.cmbFor.Properties.Items.AddRange(New Object() {"1 week", "2 weeks", "3 weeks", "4 weeks", "1 month", "2 months", "3 months", "4 months", "5 months", "6 months", "7 months", "8 months", "9 months", "10 months", "11 months", "1 year"})
        Me.cmbFor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbFor.Size = New System.Drawing.Size(105, 20)
        Me.cmbFor.TabIndex = 90
        Me.cmbFor.ToolTip = "Click here to select period"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(126, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(14, 13)
        Me.LabelControl1.TabIndex = 89
        Me.LabelControl1.Text = "for"
        '
        'chkGraph
        '
        Me.chkGraph.Location = New System.Drawing.Point(452, -2)
        Me.chkGraph.Name = "chkGraph"
        Me.chkGraph.Properties.Caption = "Graph includes unalloc."
        Me.chkGraph.Size = New System.Drawing.Size(144, 19)
        Me.chkGraph.TabIndex = 87
        Me.chkGraph.Visible = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(630, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit1.TabIndex = 86
        '
        'dtpDate
        '
        Me.dtpDate.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpDate.Location = New System.Drawing.Point(5, 15)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDate.Properties.EditValueChangedDelay = 1500
        Me.dtpDate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpDate.Size = New System.Drawing.Size(115, 20)
        Me.dtpDate.TabIndex = 81
        '
        'grooming
        '
        Me.grooming.Controls.Add(Me.sfDiary)
        Me.grooming.Name = "grooming"
        Me.grooming.Size = New System.Drawing.Size(679, 446)
        Me.grooming.Text = "Grooming"
        '
        'sfDiary
        '
        Me.sfDiary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sfDiary.Controls.Add(Me.PanelControl1)
        Me.sfDiary.Controls.Add(Me.SchedulerControl1)
        Me.sfDiary.Location = New System.Drawing.Point(3, 3)
        Me.sfDiary.Name = "sfDiary"
        Me.sfDiary.Size = New System.Drawing.Size(673, 440)
        Me.sfDiary.TabIndex = 82
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnAddBooking)
        Me.PanelControl1.Controls.Add(Me.cmbGroup)
        Me.PanelControl1.Controls.Add(Me.DateNavigator1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(471, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(200, 436)
        Me.PanelControl1.TabIndex = 115
        '
        'btnAddBooking
        '
        Me.btnAddBooking.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.btnAddBooking.DropDownControl = Me.PopupMenu1
        Me.btnAddBooking.Location = New System.Drawing.Point(38, 33)
        Me.btnAddBooking.Name = "btnAddBooking"
        Me.btnAddBooking.Size = New System.Drawing.Size(133, 23)
        Me.btnAddBooking.TabIndex = 116
        Me.btnAddBooking.Text = "Add"
        '
        'cmbGroup
        '
        Me.cmbGroup.Location = New System.Drawing.Point(38, 5)
        Me.cmbGroup.Name = "cmbGroup"
        Me.cmbGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroup.Properties.Items.AddRange(New Object() {"No grouping", "Group by date", "Group by resource"})
        Me.cmbGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbGroup.Size = New System.Drawing.Size(133, 20)
        Me.cmbGroup.TabIndex = 114
        '
        'DateNavigator1
        '
        Me.DateNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateNavigator1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateNavigator1.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateNavigator1.Location = New System.Drawing.Point(5, 75)
        Me.DateNavigator1.Name = "DateNavigator1"
        Me.DateNavigator1.SchedulerControl = Me.SchedulerControl1
        Me.DateNavigator1.Size = New System.Drawing.Size(190, 356)
        Me.DateNavigator1.TabIndex = 113
        '
        'hydrotherapy
        '
        Me.hydrotherapy.Name = "hydrotherapy"
        Me.hydrotherapy.Size = New System.Drawing.Size(679, 446)
        Me.hydrotherapy.Text = "Hydrotherapy"
        '
        'daycamp
        '
        Me.daycamp.Name = "daycamp"
        Me.daycamp.Size = New System.Drawing.Size(679, 446)
        Me.daycamp.Text = "Day Camp"
        '
        'walking
        '
        Me.walking.Name = "walking"
        Me.walking.Size = New System.Drawing.Size(679, 446)
        Me.walking.Text = "Walking"
        '
        'training
        '
        Me.training.Controls.Add(Me.sfOthers)
        Me.training.Controls.Add(Me.PictureEdit2)
        Me.training.Controls.Add(Me.dtpDateOthers)
        Me.training.Name = "training"
        Me.training.Size = New System.Drawing.Size(679, 446)
        Me.training.Text = "Training"
        '
        'sfOthers
        '
        Me.sfOthers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sfOthers.Controls.Add(Me.gcOthers)
        Me.sfOthers.Location = New System.Drawing.Point(3, 52)
        Me.sfOthers.Name = "sfOthers"
        Me.sfOthers.Size = New System.Drawing.Size(673, 391)
        Me.sfOthers.TabIndex = 88
        '
        'gcOthers
        '
        Me.gcOthers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcOthers.Location = New System.Drawing.Point(2, 2)
        Me.gcOthers.MainView = Me.viewOthers
        Me.gcOthers.Name = "gcOthers"
        Me.gcOthers.Size = New System.Drawing.Size(669, 388)
        Me.gcOthers.TabIndex = 80
        Me.gcOthers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewOthers})
        '
        'viewOthers
        '
        Me.viewOthers.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.viewOthers.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.viewOthers.ColumnPanelRowHeight = 35
        Me.viewOthers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDateOthers, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        Me.viewOthers.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.viewOthers.GridControl = Me.gcOthers
        Me.viewOthers.Name = "viewOthers"
        Me.viewOthers.OptionsBehavior.Editable = False
        Me.viewOthers.OptionsCustomization.AllowFilter = False
        Me.viewOthers.OptionsMenu.EnableColumnMenu = False
        Me.viewOthers.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewOthers.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.viewOthers.OptionsSelection.UseIndicatorForSelection = False
        Me.viewOthers.OptionsView.ColumnAutoWidth = False
        Me.viewOthers.OptionsView.ShowGroupPanel = False
        Me.viewOthers.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewOthers.OptionsView.ShowIndicator = False
        '
        'colDateOthers
        '
        Me.colDateOthers.Caption = "Date"
        Me.colDateOthers.DisplayFormat.FormatString = "d"
        Me.colDateOthers.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDateOthers.FieldName = "avail_date"
        Me.colDateOthers.MinWidth = 80
        Me.colDateOthers.Name = "colDateOthers"
        Me.colDateOthers.Visible = True
        Me.colDateOthers.VisibleIndex = 0
        Me.colDateOthers.Width = 80
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.BackColor = System.Drawing.Color.Chartreuse
        Me.GridColumn14.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn14.Caption = "Graph"
        Me.GridColumn14.ColumnEdit = Me.editOthers
        Me.GridColumn14.FieldName = "progress"
        Me.GridColumn14.MinWidth = 200
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        Me.GridColumn14.Width = 290
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Name"
        Me.GridColumn15.FieldName = "name"
        Me.GridColumn15.MinWidth = 170
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        Me.GridColumn15.Width = 170
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Places"
        Me.GridColumn16.FieldName = "places"
        Me.GridColumn16.MinWidth = 50
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        Me.GridColumn16.Width = 50
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Taken"
        Me.GridColumn17.FieldName = "taken"
        Me.GridColumn17.MinWidth = 50
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 4
        Me.GridColumn17.Width = 50
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Free"
        Me.GridColumn18.FieldName = "free"
        Me.GridColumn18.MinWidth = 50
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 5
        Me.GridColumn18.Width = 50
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = CType(resources.GetObject("PictureEdit2.EditValue"), Object)
        Me.PictureEdit2.Location = New System.Drawing.Point(630, 4)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit2.TabIndex = 87
        '
        'dtpDateOthers
        '
        Me.dtpDateOthers.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpDateOthers.Location = New System.Drawing.Point(5, 15)
        Me.dtpDateOthers.Name = "dtpDateOthers"
        Me.dtpDateOthers.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpDateOthers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDateOthers.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDateOthers.Properties.EditValueChangedDelay = 1500
        Me.dtpDateOthers.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpDateOthers.Size = New System.Drawing.Size(115, 20)
        Me.dtpDateOthers.TabIndex = 82
        '
        'clubs
        '
        Me.clubs.Name = "clubs"
        Me.clubs.Size = New System.Drawing.Size(679, 446)
        Me.clubs.Text = "Clubs"
        '
        '_events
        '
        Me._events.Name = "_events"
        Me._events.Size = New System.Drawing.Size(679, 446)
        Me._events.Text = "Events"
        '
        'lblBlankScreen
        '
        Me.lblBlankScreen.Location = New System.Drawing.Point(100, 100)
        Me.lblBlankScreen.Name = "lblBlankScreen"
        Me.lblBlankScreen.Size = New System.Drawing.Size(406, 13)
        Me.lblBlankScreen.TabIndex = 13
        Me.lblBlankScreen.Text = "Availability display is switched off - see menu->Setup->Preferences->Booking Type" & _
            "s"
        '
        'frmXMainAvailability
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 498)
        Me.Controls.Add(Me.tabAvail)
        Me.Controls.Add(Me.lblBlankScreen)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXMainAvailability"
        Me.ShowIcon = False
        Me.Text = "frmXMainAvailability"
        CType(Me.editOthers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editAllocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAvail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewAvail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabAvail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAvail.ResumeLayout(False)
        Me.boarding.ResumeLayout(False)
        Me.boarding.PerformLayout()
        CType(Me.pucBoarding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pucBoarding.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.clbAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clbRunType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clbRunSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupAvailabilityEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPets.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.sfNavBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfNavBoard.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateNavBoard.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateNavBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGraph.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grooming.ResumeLayout(False)
        CType(Me.sfDiary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfDiary.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.cmbGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.training.ResumeLayout(False)
        CType(Me.sfOthers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfOthers.ResumeLayout(False)
        CType(Me.gcOthers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewOthers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDateOthers.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDateOthers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
