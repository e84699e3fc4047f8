Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXTraining
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXTraining))
        Me.sfMain = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbShow = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.mnuAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPreviewTraining = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuSchedule = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuBooking = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.popPreview = New DevExpress.XtraBars.BarCheckItem()
        Me.popEmail = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint2 = New DevExpress.XtraBars.BarCheckItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.gcTraining = New DevExpress.XtraGrid.GridControl()
        Me.viewTraining = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editPlaces = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editTime = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.sfCourse = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCourse = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnAddCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddOK = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.sfMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfMain.SuspendLayout()
        CType(Me.cmbShow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcTraining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewTraining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editDate.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfCourse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfCourse.SuspendLayout()
        CType(Me.cmbCourse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sfMain
        '
        Me.sfMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sfMain.Controls.Add(Me.LabelControl1)
        Me.sfMain.Controls.Add(Me.cmbShow)
        Me.sfMain.Controls.Add(Me.PanelControl2)
        Me.sfMain.Location = New System.Drawing.Point(12, 12)
        Me.sfMain.Name = "sfMain"
        Me.sfMain.Size = New System.Drawing.Size(568, 311)
        Me.sfMain.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(21, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Show"
        '
        'cmbShow
        '
        Me.cmbShow.Location = New System.Drawing.Point(53, 14)
        Me.cmbShow.MenuManager = Me.BarManager1
        Me.cmbShow.Name = "cmbShow"
        Me.cmbShow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbShow.Properties.Items.AddRange(New Object() {"all", "current", "current and future", "future"})
        Me.cmbShow.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbShow.Size = New System.Drawing.Size(181, 20)
        Me.cmbShow.TabIndex = 1
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barMenu})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuAdd, Me.mnuRemove, Me.mnuSchedule, Me.mnuBooking, Me.BarStaticItem1, Me.mnuReport, Me.mnuPreviewTraining, Me.BarSubItem1, Me.popPreview, Me.popEmail, Me.popPrint, Me.popPrint2})
        Me.BarManager1.MaxItemId = 17
        '
        'barMenu
        '
        Me.barMenu.BarItemHorzIndent = 15
        Me.barMenu.BarName = "barMenu"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMenu.FloatLocation = New System.Drawing.Point(1399, 242)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1)})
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
        'mnuRemove
        '
        Me.mnuRemove.Caption = "Delete"
        Me.mnuRemove.Id = 1
        Me.mnuRemove.Name = "mnuRemove"
        '
        'mnuReport
        '
        Me.mnuReport.Caption = "Report"
        Me.mnuReport.Id = 6
        Me.mnuReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewTraining)})
        Me.mnuReport.Name = "mnuReport"
        '
        'mnuPreviewTraining
        '
        Me.mnuPreviewTraining.Caption = "Training"
        Me.mnuPreviewTraining.Id = 7
        Me.mnuPreviewTraining.Name = "mnuPreviewTraining"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Screen"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSchedule), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBooking)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuSchedule
        '
        Me.mnuSchedule.Caption = "Schedule"
        Me.mnuSchedule.CausesValidation = True
        Me.mnuSchedule.Id = 2
        Me.mnuSchedule.Name = "mnuSchedule"
        '
        'mnuBooking
        '
        Me.mnuBooking.Caption = "Add Booking ..."
        Me.mnuBooking.Id = 4
        Me.mnuBooking.Name = "mnuBooking"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(554, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(592, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 366)
        Me.barDockControlBottom.Size = New System.Drawing.Size(592, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 366)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(592, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 366)
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "need for resize"
        Me.BarStaticItem1.Id = 5
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'popPreview
        '
        Me.popPreview.Caption = "Preview"
        Me.popPreview.Id = 13
        Me.popPreview.Name = "popPreview"
        '
        'popEmail
        '
        Me.popEmail.Caption = "Email"
        Me.popEmail.Id = 14
        Me.popEmail.Name = "popEmail"
        '
        'popPrint
        '
        Me.popPrint.Caption = "Print"
        Me.popPrint.Id = 15
        Me.popPrint.Name = "popPrint"
        '
        'popPrint2
        '
        Me.popPrint2.Caption = "Print x 2"
        Me.popPrint2.Id = 16
        Me.popPrint2.Name = "popPrint2"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.gcTraining)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(5, 50)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(558, 256)
        Me.PanelControl2.TabIndex = 0
        '
        'gcTraining
        '
        Me.gcTraining.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTraining.Location = New System.Drawing.Point(2, 32)
        Me.gcTraining.MainView = Me.viewTraining
        Me.gcTraining.Name = "gcTraining"
        Me.gcTraining.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editPlaces, Me.editDate, Me.editTime})
        Me.gcTraining.Size = New System.Drawing.Size(554, 222)
        Me.gcTraining.TabIndex = 68
        Me.gcTraining.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewTraining})
        '
        'viewTraining
        '
        Me.viewTraining.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14})
        Me.viewTraining.GridControl = Me.gcTraining
        Me.viewTraining.Name = "viewTraining"
        Me.viewTraining.OptionsCustomization.AllowFilter = False
        Me.viewTraining.OptionsMenu.EnableColumnMenu = False
        Me.viewTraining.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewTraining.OptionsView.ColumnAutoWidth = False
        Me.viewTraining.OptionsView.ShowGroupPanel = False
        Me.viewTraining.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "ID"
        Me.GridColumn1.FieldName = "ti_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 60
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Course"
        Me.GridColumn2.FieldName = "tr_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 90
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Duration"
        Me.GridColumn3.FieldName = "ti_duration"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 60
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Places"
        Me.GridColumn4.ColumnEdit = Me.editPlaces
        Me.GridColumn4.FieldName = "ti_places"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 60
        '
        'editPlaces
        '
        Me.editPlaces.AutoHeight = False
        Me.editPlaces.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editPlaces.IsFloatValue = False
        Me.editPlaces.Mask.EditMask = "N00"
        Me.editPlaces.Name = "editPlaces"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Available"
        Me.GridColumn5.FieldName = "avail"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 60
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Start Date"
        Me.GridColumn6.ColumnEdit = Me.editDate
        Me.GridColumn6.FieldName = "ti_startdate"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'editDate
        '
        Me.editDate.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.editDate.AutoHeight = False
        Me.editDate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editDate.Name = "editDate"
        Me.editDate.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Mon"
        Me.GridColumn7.ColumnEdit = Me.editTime
        Me.GridColumn7.FieldName = "ti_mon"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 60
        '
        'editTime
        '
        Me.editTime.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.editTime.AutoHeight = False
        Me.editTime.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editTime.Mask.EditMask = "t"
        Me.editTime.Mask.UseMaskAsDisplayFormat = True
        Me.editTime.Name = "editTime"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Tue"
        Me.GridColumn8.ColumnEdit = Me.editTime
        Me.GridColumn8.FieldName = "ti_tue"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 60
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Wed"
        Me.GridColumn9.ColumnEdit = Me.editTime
        Me.GridColumn9.FieldName = "ti_wed"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 60
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Thu"
        Me.GridColumn10.ColumnEdit = Me.editTime
        Me.GridColumn10.FieldName = "ti_thu"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 60
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Fri"
        Me.GridColumn11.ColumnEdit = Me.editTime
        Me.GridColumn11.FieldName = "ti_fri"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        Me.GridColumn11.Width = 60
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Sat"
        Me.GridColumn12.ColumnEdit = Me.editTime
        Me.GridColumn12.FieldName = "ti_sat"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        Me.GridColumn12.Width = 60
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Sun"
        Me.GridColumn13.ColumnEdit = Me.editTime
        Me.GridColumn13.FieldName = "ti_sun"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        Me.GridColumn13.Width = 60
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "tr_no"
        Me.GridColumn14.FieldName = "tr_no"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(515, 329)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 32
        Me.btnOK.Text = "Close"
        '
        'sfCourse
        '
        Me.sfCourse.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfCourse.AppearanceCaption.Options.UseFont = True
        Me.sfCourse.Controls.Add(Me.cmbCourse)
        Me.sfCourse.Controls.Add(Me.btnAddCancel)
        Me.sfCourse.Controls.Add(Me.btnAddOK)
        Me.sfCourse.Location = New System.Drawing.Point(515, 3)
        Me.sfCourse.Name = "sfCourse"
        Me.sfCourse.Size = New System.Drawing.Size(331, 100)
        Me.sfCourse.TabIndex = 37
        Me.sfCourse.Text = "Select a training course to add"
        Me.sfCourse.Visible = False
        '
        'cmbCourse
        '
        Me.cmbCourse.Location = New System.Drawing.Point(5, 34)
        Me.cmbCourse.MenuManager = Me.BarManager1
        Me.cmbCourse.Name = "cmbCourse"
        Me.cmbCourse.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCourse.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCourse.Size = New System.Drawing.Size(321, 20)
        Me.cmbCourse.TabIndex = 35
        '
        'btnAddCancel
        '
        Me.btnAddCancel.Location = New System.Drawing.Point(261, 65)
        Me.btnAddCancel.Name = "btnAddCancel"
        Me.btnAddCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnAddCancel.TabIndex = 34
        Me.btnAddCancel.Text = "Cancel"
        '
        'btnAddOK
        '
        Me.btnAddOK.Location = New System.Drawing.Point(190, 65)
        Me.btnAddOK.Name = "btnAddOK"
        Me.btnAddOK.Size = New System.Drawing.Size(65, 25)
        Me.btnAddOK.TabIndex = 33
        Me.btnAddOK.Text = "OK"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.popEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'frmXTraining
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.sfCourse)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.sfMain)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "frmXTraining"
        Me.Text = "Training"
        CType(Me.sfMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfMain.ResumeLayout(False)
        Me.sfMain.PerformLayout()
        CType(Me.cmbShow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editDate.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfCourse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfCourse.ResumeLayout(False)
        CType(Me.cmbCourse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sfMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents gcTraining As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewTraining As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editPlaces As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editTime As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbShow As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents sfCourse As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCourse As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnAddCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents mnuAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSchedule As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents mnuReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPreviewTraining As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents popPreview As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popPrint As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint2 As DevExpress.XtraBars.BarCheckItem
End Class
End Namespace
