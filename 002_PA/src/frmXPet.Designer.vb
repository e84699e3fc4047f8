Namespace PA
Partial Class frmXPet
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXPet))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.grpBkType = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.splitPanel = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcPets = New DevExpress.XtraGrid.GridControl()
        Me.viewPets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editCheckBookIn = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editSlot = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.popupTime = New DevExpress.XtraEditors.PopupContainerControl()
        Me.btnSlot = New DevExpress.XtraEditors.SimpleButton()
        Me.dteTime = New DevExpress.XtraEditors.TimeEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editCheckMedic = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editCheckYes = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editTime = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editMedic = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.popupMedic = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMedicNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.mnuAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuCustom = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssRows = New DevExpress.XtraBars.BarStaticItem()
        Me.ssExpire = New DevExpress.XtraBars.BarStaticItem()
        Me.ssWillExpire = New DevExpress.XtraBars.BarStaticItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.chkMedic = New DevExpress.XtraEditors.CheckEdit()
        Me.panelCustom = New DevExpress.XtraEditors.PanelControl()
        Me.dtpCustom2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom3 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom4 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom5 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom6 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom7 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom8 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpCustom9 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom1 = New DevExpress.XtraEditors.DateEdit()
        Me.chkCustom9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom1 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCustom9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom9 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom8 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom7 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom6 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom5 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom4 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom1 = New DevExpress.XtraEditors.TextEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.lblWarning = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grpBkType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBkType.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.splitPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitPanel.SuspendLayout()
        CType(Me.gcPets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCheckBookIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editDate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editSlot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupTime.SuspendLayout()
        CType(Me.dteTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCheckMedic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCheckYes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editMedic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupMedic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupMedic.SuspendLayout()
        CType(Me.txtMedicNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMedic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelCustom.SuspendLayout()
        CType(Me.dtpCustom2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom4.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom5.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom6.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom7.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom8.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom9.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBkType
        '
        Me.grpBkType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBkType.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpBkType.AppearanceCaption.Options.UseFont = True
        Me.grpBkType.Controls.Add(Me.PanelControl1)
        Me.grpBkType.Location = New System.Drawing.Point(12, 12)
        Me.grpBkType.Name = "grpBkType"
        Me.grpBkType.Size = New System.Drawing.Size(710, 425)
        Me.grpBkType.TabIndex = 0
        Me.grpBkType.Text = "booking type"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.splitPanel)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(5, 36)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(700, 384)
        Me.PanelControl1.TabIndex = 0
        '
        'splitPanel
        '
        Me.splitPanel.CollapsePanel = DevExpress.XtraEditors.SplitCollapsePanel.Panel2
        Me.splitPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitPanel.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.splitPanel.Horizontal = False
        Me.splitPanel.IsSplitterFixed = True
        Me.splitPanel.Location = New System.Drawing.Point(2, 32)
        Me.splitPanel.Name = "splitPanel"
        '
        'splitPanel.Panel1
        '
        Me.splitPanel.Panel1.Controls.Add(Me.gcPets)
        Me.splitPanel.Panel1.Text = "Panel1"
        '
        'splitPanel.Panel2
        '
        Me.splitPanel.Panel2.Controls.Add(Me.panelCustom)
        Me.splitPanel.Panel2.MinSize = 230
        Me.splitPanel.Panel2.Text = "Panel2"
        Me.splitPanel.Size = New System.Drawing.Size(696, 350)
        Me.splitPanel.SplitterPosition = 230
        Me.splitPanel.TabIndex = 71
        Me.splitPanel.Text = "SplitContainerControl1"
        '
        'gcPets
        '
        Me.gcPets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPets.Location = New System.Drawing.Point(0, 0)
        Me.gcPets.MainView = Me.viewPets
        Me.gcPets.Name = "gcPets"
        Me.gcPets.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editCheckYes, Me.editDate, Me.editTime, Me.editCheckBookIn, Me.editMedic, Me.editCheckMedic, Me.editSlot})
        Me.gcPets.Size = New System.Drawing.Size(696, 115)
        Me.gcPets.TabIndex = 68
        Me.gcPets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPets})
        '
        'viewPets
        '
        Me.viewPets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn18, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn24, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn19, Me.GridColumn20, Me.GridColumn28, Me.GridColumn27, Me.GridColumn26, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn25, Me.GridColumn29, Me.GridColumn30})
        Me.viewPets.GridControl = Me.gcPets
        Me.viewPets.Name = "viewPets"
        Me.viewPets.OptionsCustomization.AllowFilter = False
        Me.viewPets.OptionsMenu.EnableColumnMenu = False
        Me.viewPets.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewPets.OptionsView.ColumnAutoWidth = False
        Me.viewPets.OptionsView.ShowGroupPanel = False
        Me.viewPets.OptionsView.ShowIndicator = False
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "pet_no"
        Me.GridColumn18.FieldName = "pet_no"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Name"
        Me.GridColumn1.FieldName = "pet_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Animal"
        Me.GridColumn2.FieldName = "spec_desc"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Book In"
        Me.GridColumn3.ColumnEdit = Me.editCheckBookIn
        Me.GridColumn3.FieldName = "book_in"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'editCheckBookIn
        '
        Me.editCheckBookIn.AutoHeight = False
        Me.editCheckBookIn.DisplayValueChecked = "Book In"
        Me.editCheckBookIn.Name = "editCheckBookIn"
        Me.editCheckBookIn.ValueChecked = "Y"
        Me.editCheckBookIn.ValueGrayed = "N"
        Me.editCheckBookIn.ValueUnchecked = ""
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Breed"
        Me.GridColumn4.FieldName = "breed_desc"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Arrive Date"
        Me.GridColumn5.ColumnEdit = Me.editDate
        Me.GridColumn5.DisplayFormat.FormatString = "d"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "bi_checkin_date"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'editDate
        '
        Me.editDate.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.editDate.AutoHeight = False
        Me.editDate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editDate.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editDate.Mask.UseMaskAsDisplayFormat = True
        Me.editDate.Name = "editDate"
        Me.editDate.NullDate = New Date(1970, 1, 1, 0, 0, 0, 0)
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Arrive Time"
        Me.GridColumn6.ColumnEdit = Me.editSlot
        Me.GridColumn6.DisplayFormat.FormatString = "t"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn6.FieldName = "bi_est_checkin_time"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        '
        'editSlot
        '
        Me.editSlot.AutoHeight = False
        Me.editSlot.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editSlot.DisplayFormat.FormatString = "t"
        Me.editSlot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.editSlot.Name = "editSlot"
        Me.editSlot.PopupControl = Me.popupTime
        Me.editSlot.PopupSizeable = False
        Me.editSlot.ShowPopupCloseButton = False
        '
        'popupTime
        '
        Me.popupTime.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.popupTime.Controls.Add(Me.btnSlot)
        Me.popupTime.Controls.Add(Me.dteTime)
        Me.popupTime.Location = New System.Drawing.Point(98, 1)
        Me.popupTime.Name = "popupTime"
        Me.popupTime.Size = New System.Drawing.Size(130, 31)
        Me.popupTime.TabIndex = 43
        '
        'btnSlot
        '
        Me.btnSlot.Location = New System.Drawing.Point(89, 6)
        Me.btnSlot.Name = "btnSlot"
        Me.btnSlot.Size = New System.Drawing.Size(35, 19)
        Me.btnSlot.TabIndex = 97
        Me.btnSlot.Text = "Slot"
        '
        'dteTime
        '
        Me.dteTime.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dteTime.Location = New System.Drawing.Point(3, 5)
        Me.dteTime.Name = "dteTime"
        Me.dteTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteTime.Properties.EditValueChangedDelay = 2000
        Me.dteTime.Properties.Mask.EditMask = "t"
        Me.dteTime.Size = New System.Drawing.Size(80, 20)
        Me.dteTime.TabIndex = 96
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Leave date"
        Me.GridColumn7.ColumnEdit = Me.editDate
        Me.GridColumn7.DisplayFormat.FormatString = "d"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn7.FieldName = "bi_checkout_date"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Leave Time"
        Me.GridColumn8.ColumnEdit = Me.editSlot
        Me.GridColumn8.DisplayFormat.FormatString = "t"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn8.FieldName = "bi_est_checkout_time"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Medication"
        Me.GridColumn9.ColumnEdit = Me.editCheckMedic
        Me.GridColumn9.FieldName = "medication"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'editCheckMedic
        '
        Me.editCheckMedic.AutoHeight = False
        Me.editCheckMedic.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.editCheckMedic.ImageOptions.ImageChecked = CType(resources.GetObject("editCheckMedic.ImageOptions.ImageChecked"), System.Drawing.Image)
        Me.editCheckMedic.Name = "editCheckMedic"
        Me.editCheckMedic.ValueChecked = "Yes"
        Me.editCheckMedic.ValueUnchecked = ""
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Heating"
        Me.GridColumn10.ColumnEdit = Me.editCheckYes
        Me.GridColumn10.FieldName = "heating"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'editCheckYes
        '
        Me.editCheckYes.AutoHeight = False
        Me.editCheckYes.DisplayValueChecked = "Yes"
        Me.editCheckYes.Name = "editCheckYes"
        Me.editCheckYes.ValueChecked = "Y"
        Me.editCheckYes.ValueGrayed = "N"
        Me.editCheckYes.ValueUnchecked = ""
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Inoculations"
        Me.GridColumn11.FieldName = "inoculations"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Groom"
        Me.GridColumn12.ColumnEdit = Me.editCheckYes
        Me.GridColumn12.FieldName = "groom"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Isolate"
        Me.GridColumn24.FieldName = "pet_isolate"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Training Course"
        Me.GridColumn14.FieldName = "tr_name"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Start Date"
        Me.GridColumn15.ColumnEdit = Me.editDate
        Me.GridColumn15.DisplayFormat.FormatString = "d"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn15.FieldName = "ti_startdate"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Day"
        Me.GridColumn16.FieldName = "ti_day"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Time"
        Me.GridColumn17.ColumnEdit = Me.editTime
        Me.GridColumn17.FieldName = "ti_time"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        '
        'editTime
        '
        Me.editTime.AutoHeight = False
        Me.editTime.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editTime.Mask.EditMask = "t"
        Me.editTime.Name = "editTime"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Club"
        Me.GridColumn19.FieldName = "club_name"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Date"
        Me.GridColumn20.ColumnEdit = Me.editDate
        Me.GridColumn20.FieldName = "cd_date"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Day"
        Me.GridColumn28.FieldName = "cd_day"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Time"
        Me.GridColumn27.ColumnEdit = Me.editTime
        Me.GridColumn27.FieldName = "cd_time"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Notes"
        Me.GridColumn26.FieldName = "pet_notes"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "pet_warning"
        Me.GridColumn21.FieldName = "pet_warning"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "expired"
        Me.GridColumn22.FieldName = "expired"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "will_expire"
        Me.GridColumn23.FieldName = "will_expire"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "pet_deceased"
        Me.GridColumn25.FieldName = "pet_deceased"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Age"
        Me.GridColumn29.FieldName = "pet_age"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "DoB"
        Me.GridColumn30.FieldName = "pet_dob"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        '
        'editMedic
        '
        Me.editMedic.Appearance.Options.UseTextOptions = True
        Me.editMedic.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.editMedic.AutoHeight = False
        Me.editMedic.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editMedic.Name = "editMedic"
        Me.editMedic.PopupControl = Me.popupMedic
        Me.editMedic.PopupFormMinSize = New System.Drawing.Size(220, 160)
        Me.editMedic.ShowPopupCloseButton = False
        '
        'popupMedic
        '
        Me.popupMedic.Controls.Add(Me.LabelControl1)
        Me.popupMedic.Controls.Add(Me.txtMedicNotes)
        Me.popupMedic.Controls.Add(Me.chkMedic)
        Me.popupMedic.Location = New System.Drawing.Point(324, 1)
        Me.popupMedic.Name = "popupMedic"
        Me.popupMedic.Size = New System.Drawing.Size(220, 160)
        Me.popupMedic.TabIndex = 18
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(21, 140)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(149, 13)
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "Double click on Notes to modify"
        '
        'txtMedicNotes
        '
        Me.txtMedicNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMedicNotes.Location = New System.Drawing.Point(20, 50)
        Me.txtMedicNotes.MenuManager = Me.BarManager1
        Me.txtMedicNotes.Name = "txtMedicNotes"
        Me.txtMedicNotes.Properties.ReadOnly = True
        Me.txtMedicNotes.Size = New System.Drawing.Size(182, 87)
        Me.txtMedicNotes.TabIndex = 1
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
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuAdd, Me.mnuModify, Me.mnuRemove, Me.ssRows, Me.ssExpire, Me.ssWillExpire, Me.mnuNotes, Me.mnuCustom})
        Me.BarManager1.MaxItemId = 10
        '
        'barMenu
        '
        Me.barMenu.BarItemHorzIndent = 15
        Me.barMenu.BarName = "barMenu"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMenu.FloatLocation = New System.Drawing.Point(1387, 208)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNotes, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustom)})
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
        ToolTipItem2.Text = "Add a new pet record."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.mnuAdd.SuperTip = SuperToolTip2
        '
        'mnuModify
        '
        Me.mnuModify.Caption = "Modify"
        Me.mnuModify.Id = 1
        Me.mnuModify.Name = "mnuModify"
        ToolTipItem3.Text = "Modify pet record details."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.mnuModify.SuperTip = SuperToolTip3
        '
        'mnuRemove
        '
        Me.mnuRemove.Caption = "Delete"
        Me.mnuRemove.Id = 2
        Me.mnuRemove.Name = "mnuRemove"
        ToolTipItem4.Text = "Delete a pet record."
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.mnuRemove.SuperTip = SuperToolTip4
        '
        'mnuNotes
        '
        Me.mnuNotes.Caption = "Notes"
        Me.mnuNotes.Id = 8
        Me.mnuNotes.Name = "mnuNotes"
        ToolTipItem5.Text = "Add or modify booking notes"
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.mnuNotes.SuperTip = SuperToolTip5
        '
        'mnuCustom
        '
        Me.mnuCustom.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.mnuCustom.Caption = "Hide Custom Fields"
        Me.mnuCustom.Id = 9
        Me.mnuCustom.Name = "mnuCustom"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(696, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barStatus
        '
        Me.barStatus.BarItemHorzIndent = 10
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barStatus.FloatLocation = New System.Drawing.Point(1375, 544)
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssRows), New DevExpress.XtraBars.LinkPersistInfo(Me.ssExpire), New DevExpress.XtraBars.LinkPersistInfo(Me.ssWillExpire)})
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
        Me.ssRows.Caption = "rows"
        Me.ssRows.Id = 3
        Me.ssRows.Name = "ssRows"
        Me.ssRows.Size = New System.Drawing.Size(80, 0)
        Me.ssRows.Width = 80
        '
        'ssExpire
        '
        Me.ssExpire.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.ssExpire.Caption = "Expire"
        Me.ssExpire.Id = 5
        Me.ssExpire.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.ssExpire.ItemAppearance.Normal.Options.UseForeColor = True
        Me.ssExpire.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.ssExpire.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ssExpire.Name = "ssExpire"
        '
        'ssWillExpire
        '
        Me.ssWillExpire.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.ssWillExpire.Caption = "Will Expire"
        Me.ssWillExpire.Id = 6
        Me.ssWillExpire.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.ssWillExpire.ItemAppearance.Normal.Options.UseForeColor = True
        Me.ssWillExpire.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.ssWillExpire.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ssWillExpire.Name = "ssWillExpire"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 486)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(734, 26)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(734, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 512)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(734, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 512)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(734, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 512)
        '
        'chkMedic
        '
        Me.chkMedic.Location = New System.Drawing.Point(19, 12)
        Me.chkMedic.MenuManager = Me.BarManager1
        Me.chkMedic.Name = "chkMedic"
        Me.chkMedic.Properties.Caption = "Medication Required"
        Me.chkMedic.Size = New System.Drawing.Size(168, 19)
        Me.chkMedic.TabIndex = 0
        '
        'panelCustom
        '
        Me.panelCustom.Controls.Add(Me.dtpCustom2)
        Me.panelCustom.Controls.Add(Me.dtpCustom3)
        Me.panelCustom.Controls.Add(Me.dtpCustom4)
        Me.panelCustom.Controls.Add(Me.dtpCustom5)
        Me.panelCustom.Controls.Add(Me.dtpCustom6)
        Me.panelCustom.Controls.Add(Me.dtpCustom7)
        Me.panelCustom.Controls.Add(Me.dtpCustom8)
        Me.panelCustom.Controls.Add(Me.LabelControl38)
        Me.panelCustom.Controls.Add(Me.dtpCustom9)
        Me.panelCustom.Controls.Add(Me.dtpCustom1)
        Me.panelCustom.Controls.Add(Me.chkCustom9)
        Me.panelCustom.Controls.Add(Me.chkCustom8)
        Me.panelCustom.Controls.Add(Me.chkCustom7)
        Me.panelCustom.Controls.Add(Me.chkCustom6)
        Me.panelCustom.Controls.Add(Me.chkCustom5)
        Me.panelCustom.Controls.Add(Me.chkCustom4)
        Me.panelCustom.Controls.Add(Me.chkCustom3)
        Me.panelCustom.Controls.Add(Me.chkCustom2)
        Me.panelCustom.Controls.Add(Me.chkCustom1)
        Me.panelCustom.Controls.Add(Me.lblCustom9)
        Me.panelCustom.Controls.Add(Me.txtCustom9)
        Me.panelCustom.Controls.Add(Me.lblCustom8)
        Me.panelCustom.Controls.Add(Me.txtCustom8)
        Me.panelCustom.Controls.Add(Me.lblCustom7)
        Me.panelCustom.Controls.Add(Me.txtCustom7)
        Me.panelCustom.Controls.Add(Me.lblCustom6)
        Me.panelCustom.Controls.Add(Me.txtCustom6)
        Me.panelCustom.Controls.Add(Me.lblCustom5)
        Me.panelCustom.Controls.Add(Me.txtCustom5)
        Me.panelCustom.Controls.Add(Me.lblCustom4)
        Me.panelCustom.Controls.Add(Me.txtCustom4)
        Me.panelCustom.Controls.Add(Me.lblCustom3)
        Me.panelCustom.Controls.Add(Me.txtCustom3)
        Me.panelCustom.Controls.Add(Me.lblCustom2)
        Me.panelCustom.Controls.Add(Me.txtCustom2)
        Me.panelCustom.Controls.Add(Me.lblCustom1)
        Me.panelCustom.Controls.Add(Me.txtCustom1)
        Me.panelCustom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelCustom.Location = New System.Drawing.Point(0, 0)
        Me.panelCustom.Name = "panelCustom"
        Me.panelCustom.Size = New System.Drawing.Size(696, 230)
        Me.panelCustom.TabIndex = 70
        '
        'dtpCustom2
        '
        Me.dtpCustom2.EditValue = New Date(CType(0, Long))
        Me.dtpCustom2.Enabled = False
        Me.dtpCustom2.Location = New System.Drawing.Point(395, 37)
        Me.dtpCustom2.Name = "dtpCustom2"
        Me.dtpCustom2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom2.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom2.TabIndex = 136
        '
        'dtpCustom3
        '
        Me.dtpCustom3.EditValue = New Date(CType(0, Long))
        Me.dtpCustom3.Enabled = False
        Me.dtpCustom3.Location = New System.Drawing.Point(395, 57)
        Me.dtpCustom3.Name = "dtpCustom3"
        Me.dtpCustom3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom3.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom3.TabIndex = 135
        '
        'dtpCustom4
        '
        Me.dtpCustom4.EditValue = New Date(CType(0, Long))
        Me.dtpCustom4.Enabled = False
        Me.dtpCustom4.Location = New System.Drawing.Point(395, 77)
        Me.dtpCustom4.Name = "dtpCustom4"
        Me.dtpCustom4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom4.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom4.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom4.TabIndex = 134
        '
        'dtpCustom5
        '
        Me.dtpCustom5.EditValue = New Date(CType(0, Long))
        Me.dtpCustom5.Enabled = False
        Me.dtpCustom5.Location = New System.Drawing.Point(395, 97)
        Me.dtpCustom5.Name = "dtpCustom5"
        Me.dtpCustom5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom5.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom5.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom5.TabIndex = 133
        '
        'dtpCustom6
        '
        Me.dtpCustom6.EditValue = New Date(CType(0, Long))
        Me.dtpCustom6.Enabled = False
        Me.dtpCustom6.Location = New System.Drawing.Point(395, 117)
        Me.dtpCustom6.Name = "dtpCustom6"
        Me.dtpCustom6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom6.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom6.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom6.TabIndex = 132
        '
        'dtpCustom7
        '
        Me.dtpCustom7.EditValue = New Date(CType(0, Long))
        Me.dtpCustom7.Enabled = False
        Me.dtpCustom7.Location = New System.Drawing.Point(395, 137)
        Me.dtpCustom7.Name = "dtpCustom7"
        Me.dtpCustom7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom7.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom7.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom7.TabIndex = 131
        '
        'dtpCustom8
        '
        Me.dtpCustom8.EditValue = New Date(CType(0, Long))
        Me.dtpCustom8.Enabled = False
        Me.dtpCustom8.Location = New System.Drawing.Point(395, 157)
        Me.dtpCustom8.Name = "dtpCustom8"
        Me.dtpCustom8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom8.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom8.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom8.TabIndex = 130
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(165, 203)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(184, 13)
        Me.LabelControl38.TabIndex = 106
        Me.LabelControl38.Text = "Configure custom fields in Preferences"
        '
        'dtpCustom9
        '
        Me.dtpCustom9.EditValue = New Date(CType(0, Long))
        Me.dtpCustom9.Enabled = False
        Me.dtpCustom9.Location = New System.Drawing.Point(395, 177)
        Me.dtpCustom9.Name = "dtpCustom9"
        Me.dtpCustom9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom9.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom9.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom9.TabIndex = 129
        '
        'dtpCustom1
        '
        Me.dtpCustom1.EditValue = New Date(CType(0, Long))
        Me.dtpCustom1.Enabled = False
        Me.dtpCustom1.Location = New System.Drawing.Point(395, 17)
        Me.dtpCustom1.Name = "dtpCustom1"
        Me.dtpCustom1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom1.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom1.TabIndex = 128
        '
        'chkCustom9
        '
        Me.chkCustom9.Enabled = False
        Me.chkCustom9.Location = New System.Drawing.Point(365, 178)
        Me.chkCustom9.MenuManager = Me.BarManager1
        Me.chkCustom9.Name = "chkCustom9"
        Me.chkCustom9.Properties.Caption = ""
        Me.chkCustom9.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom9.TabIndex = 127
        '
        'chkCustom8
        '
        Me.chkCustom8.Enabled = False
        Me.chkCustom8.Location = New System.Drawing.Point(365, 158)
        Me.chkCustom8.MenuManager = Me.BarManager1
        Me.chkCustom8.Name = "chkCustom8"
        Me.chkCustom8.Properties.Caption = ""
        Me.chkCustom8.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom8.TabIndex = 126
        '
        'chkCustom7
        '
        Me.chkCustom7.Enabled = False
        Me.chkCustom7.Location = New System.Drawing.Point(365, 138)
        Me.chkCustom7.MenuManager = Me.BarManager1
        Me.chkCustom7.Name = "chkCustom7"
        Me.chkCustom7.Properties.Caption = ""
        Me.chkCustom7.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom7.TabIndex = 125
        '
        'chkCustom6
        '
        Me.chkCustom6.Enabled = False
        Me.chkCustom6.Location = New System.Drawing.Point(365, 118)
        Me.chkCustom6.MenuManager = Me.BarManager1
        Me.chkCustom6.Name = "chkCustom6"
        Me.chkCustom6.Properties.Caption = ""
        Me.chkCustom6.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom6.TabIndex = 124
        '
        'chkCustom5
        '
        Me.chkCustom5.Enabled = False
        Me.chkCustom5.Location = New System.Drawing.Point(365, 98)
        Me.chkCustom5.MenuManager = Me.BarManager1
        Me.chkCustom5.Name = "chkCustom5"
        Me.chkCustom5.Properties.Caption = ""
        Me.chkCustom5.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom5.TabIndex = 123
        '
        'chkCustom4
        '
        Me.chkCustom4.Enabled = False
        Me.chkCustom4.Location = New System.Drawing.Point(365, 78)
        Me.chkCustom4.MenuManager = Me.BarManager1
        Me.chkCustom4.Name = "chkCustom4"
        Me.chkCustom4.Properties.Caption = ""
        Me.chkCustom4.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom4.TabIndex = 122
        '
        'chkCustom3
        '
        Me.chkCustom3.Enabled = False
        Me.chkCustom3.Location = New System.Drawing.Point(365, 58)
        Me.chkCustom3.MenuManager = Me.BarManager1
        Me.chkCustom3.Name = "chkCustom3"
        Me.chkCustom3.Properties.Caption = ""
        Me.chkCustom3.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom3.TabIndex = 121
        '
        'chkCustom2
        '
        Me.chkCustom2.Enabled = False
        Me.chkCustom2.Location = New System.Drawing.Point(365, 38)
        Me.chkCustom2.MenuManager = Me.BarManager1
        Me.chkCustom2.Name = "chkCustom2"
        Me.chkCustom2.Properties.Caption = ""
        Me.chkCustom2.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom2.TabIndex = 120
        '
        'chkCustom1
        '
        Me.chkCustom1.Enabled = False
        Me.chkCustom1.Location = New System.Drawing.Point(365, 18)
        Me.chkCustom1.MenuManager = Me.BarManager1
        Me.chkCustom1.Name = "chkCustom1"
        Me.chkCustom1.Properties.Caption = ""
        Me.chkCustom1.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom1.TabIndex = 119
        '
        'lblCustom9
        '
        Me.lblCustom9.Appearance.Options.UseTextOptions = True
        Me.lblCustom9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom9.Enabled = False
        Me.lblCustom9.Location = New System.Drawing.Point(5, 180)
        Me.lblCustom9.Name = "lblCustom9"
        Me.lblCustom9.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom9.TabIndex = 118
        Me.lblCustom9.Text = "Custom Field 9"
        '
        'txtCustom9
        '
        Me.txtCustom9.Enabled = False
        Me.txtCustom9.Location = New System.Drawing.Point(165, 177)
        Me.txtCustom9.MenuManager = Me.BarManager1
        Me.txtCustom9.Name = "txtCustom9"
        Me.txtCustom9.Properties.MaxLength = 30
        Me.txtCustom9.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom9.TabIndex = 117
        '
        'lblCustom8
        '
        Me.lblCustom8.Appearance.Options.UseTextOptions = True
        Me.lblCustom8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom8.Enabled = False
        Me.lblCustom8.Location = New System.Drawing.Point(5, 161)
        Me.lblCustom8.Name = "lblCustom8"
        Me.lblCustom8.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom8.TabIndex = 116
        Me.lblCustom8.Text = "Custom Field 8"
        '
        'txtCustom8
        '
        Me.txtCustom8.Enabled = False
        Me.txtCustom8.Location = New System.Drawing.Point(165, 157)
        Me.txtCustom8.MenuManager = Me.BarManager1
        Me.txtCustom8.Name = "txtCustom8"
        Me.txtCustom8.Properties.MaxLength = 30
        Me.txtCustom8.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom8.TabIndex = 115
        '
        'lblCustom7
        '
        Me.lblCustom7.Appearance.Options.UseTextOptions = True
        Me.lblCustom7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom7.Enabled = False
        Me.lblCustom7.Location = New System.Drawing.Point(5, 140)
        Me.lblCustom7.Name = "lblCustom7"
        Me.lblCustom7.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom7.TabIndex = 114
        Me.lblCustom7.Text = "Custom Field 7"
        '
        'txtCustom7
        '
        Me.txtCustom7.Enabled = False
        Me.txtCustom7.Location = New System.Drawing.Point(165, 137)
        Me.txtCustom7.MenuManager = Me.BarManager1
        Me.txtCustom7.Name = "txtCustom7"
        Me.txtCustom7.Properties.MaxLength = 30
        Me.txtCustom7.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom7.TabIndex = 113
        '
        'lblCustom6
        '
        Me.lblCustom6.Appearance.Options.UseTextOptions = True
        Me.lblCustom6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom6.Enabled = False
        Me.lblCustom6.Location = New System.Drawing.Point(5, 120)
        Me.lblCustom6.Name = "lblCustom6"
        Me.lblCustom6.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom6.TabIndex = 112
        Me.lblCustom6.Text = "Custom Field 6"
        '
        'txtCustom6
        '
        Me.txtCustom6.Enabled = False
        Me.txtCustom6.Location = New System.Drawing.Point(165, 117)
        Me.txtCustom6.MenuManager = Me.BarManager1
        Me.txtCustom6.Name = "txtCustom6"
        Me.txtCustom6.Properties.MaxLength = 30
        Me.txtCustom6.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom6.TabIndex = 111
        '
        'lblCustom5
        '
        Me.lblCustom5.Appearance.Options.UseTextOptions = True
        Me.lblCustom5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom5.Enabled = False
        Me.lblCustom5.Location = New System.Drawing.Point(5, 100)
        Me.lblCustom5.Name = "lblCustom5"
        Me.lblCustom5.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom5.TabIndex = 110
        Me.lblCustom5.Text = "Custom Field 5"
        '
        'txtCustom5
        '
        Me.txtCustom5.Enabled = False
        Me.txtCustom5.Location = New System.Drawing.Point(165, 97)
        Me.txtCustom5.MenuManager = Me.BarManager1
        Me.txtCustom5.Name = "txtCustom5"
        Me.txtCustom5.Properties.MaxLength = 30
        Me.txtCustom5.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom5.TabIndex = 109
        '
        'lblCustom4
        '
        Me.lblCustom4.Appearance.Options.UseTextOptions = True
        Me.lblCustom4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom4.Enabled = False
        Me.lblCustom4.Location = New System.Drawing.Point(5, 80)
        Me.lblCustom4.Name = "lblCustom4"
        Me.lblCustom4.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom4.TabIndex = 108
        Me.lblCustom4.Text = "Custom Field 4"
        '
        'txtCustom4
        '
        Me.txtCustom4.Enabled = False
        Me.txtCustom4.Location = New System.Drawing.Point(165, 77)
        Me.txtCustom4.MenuManager = Me.BarManager1
        Me.txtCustom4.Name = "txtCustom4"
        Me.txtCustom4.Properties.MaxLength = 30
        Me.txtCustom4.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom4.TabIndex = 107
        '
        'lblCustom3
        '
        Me.lblCustom3.Appearance.Options.UseTextOptions = True
        Me.lblCustom3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom3.Enabled = False
        Me.lblCustom3.Location = New System.Drawing.Point(5, 60)
        Me.lblCustom3.Name = "lblCustom3"
        Me.lblCustom3.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom3.TabIndex = 105
        Me.lblCustom3.Text = "Custom Field 3"
        '
        'txtCustom3
        '
        Me.txtCustom3.Enabled = False
        Me.txtCustom3.Location = New System.Drawing.Point(165, 57)
        Me.txtCustom3.MenuManager = Me.BarManager1
        Me.txtCustom3.Name = "txtCustom3"
        Me.txtCustom3.Properties.MaxLength = 30
        Me.txtCustom3.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom3.TabIndex = 104
        '
        'lblCustom2
        '
        Me.lblCustom2.Appearance.Options.UseTextOptions = True
        Me.lblCustom2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom2.Enabled = False
        Me.lblCustom2.Location = New System.Drawing.Point(5, 40)
        Me.lblCustom2.Name = "lblCustom2"
        Me.lblCustom2.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom2.TabIndex = 103
        Me.lblCustom2.Text = "Custom Field 2"
        '
        'txtCustom2
        '
        Me.txtCustom2.Enabled = False
        Me.txtCustom2.Location = New System.Drawing.Point(165, 37)
        Me.txtCustom2.MenuManager = Me.BarManager1
        Me.txtCustom2.Name = "txtCustom2"
        Me.txtCustom2.Properties.MaxLength = 30
        Me.txtCustom2.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom2.TabIndex = 102
        '
        'lblCustom1
        '
        Me.lblCustom1.Appearance.Options.UseTextOptions = True
        Me.lblCustom1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom1.Enabled = False
        Me.lblCustom1.Location = New System.Drawing.Point(5, 20)
        Me.lblCustom1.Name = "lblCustom1"
        Me.lblCustom1.Size = New System.Drawing.Size(154, 13)
        Me.lblCustom1.TabIndex = 101
        Me.lblCustom1.Text = "Custom Field 1"
        '
        'txtCustom1
        '
        Me.txtCustom1.Enabled = False
        Me.txtCustom1.Location = New System.Drawing.Point(165, 17)
        Me.txtCustom1.MenuManager = Me.BarManager1
        Me.txtCustom1.Name = "txtCustom1"
        Me.txtCustom1.Properties.MaxLength = 30
        Me.txtCustom1.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom1.TabIndex = 100
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(657, 443)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 31
        Me.btnCancel.Text = "Cancel"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.ImageOptions.Image = CType(resources.GetObject("btnNext.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNext.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNext.Location = New System.Drawing.Point(586, 443)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(65, 25)
        Me.btnNext.TabIndex = 30
        Me.btnNext.Text = "Next"
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.ImageOptions.Image = CType(resources.GetObject("btnBack.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(515, 443)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(65, 25)
        Me.btnBack.TabIndex = 29
        Me.btnBack.Text = "Back"
        '
        'lblWarning
        '
        Me.lblWarning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWarning.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Appearance.Options.UseFont = True
        Me.lblWarning.Appearance.Options.UseForeColor = True
        Me.lblWarning.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWarning.Location = New System.Drawing.Point(12, 443)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(475, 33)
        Me.lblWarning.TabIndex = 37
        Me.lblWarning.Text = "Warning"
        '
        'frmXPet
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(734, 512)
        Me.Controls.Add(Me.popupTime)
        Me.Controls.Add(Me.popupMedic)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.StandaloneBarDockControl2)
        Me.Controls.Add(Me.grpBkType)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(750, 550)
        Me.Name = "frmXPet"
        Me.Text = "frmXPet"
        CType(Me.grpBkType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBkType.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.splitPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitPanel.ResumeLayout(False)
        CType(Me.gcPets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCheckBookIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editDate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editSlot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupTime.ResumeLayout(False)
        CType(Me.dteTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCheckMedic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCheckYes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editMedic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupMedic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupMedic.ResumeLayout(False)
        Me.popupMedic.PerformLayout()
        CType(Me.txtMedicNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMedic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelCustom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelCustom.ResumeLayout(False)
        Me.panelCustom.PerformLayout()
        CType(Me.dtpCustom2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom4.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom5.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom6.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom7.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom8.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom9.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
