Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainFiling))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        '
        'mnuDailyOptionsInOutTimes
        '
        Me.mnuDailyOptionsInOutTimes.Caption = "In/Out Times"
        Me.mnuDailyOptionsInOutTimes.Id = 285
        Me.mnuDailyOptionsInOutTimes.Name = "mnuDailyOptionsInOutTimes"
        '
        'mnuDailyOptionsCustomerNameFirst
        '
        Me.mnuDailyOptionsCustomerNameFirst.Caption = "Customer Name First"
        Me.mnuDailyOptionsCustomerNameFirst.Id = 286
        Me.mnuDailyOptionsCustomerNameFirst.Name = "mnuDailyOptionsCustomerNameFirst"
        '
        'mnuDailyOptionsMergeCells
        '
        Me.mnuDailyOptionsMergeCells.Caption = "Merge Cells"
        Me.mnuDailyOptionsMergeCells.Id = 287
        Me.mnuDailyOptionsMergeCells.Name = "mnuDailyOptionsMergeCells"
        '
        'StandaloneBarDockControl8
        '
        Me.StandaloneBarDockControl8.CausesValidation = False
        Me.StandaloneBarDockControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl8.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl8.Manager = Me.BarManager1
        Me.StandaloneBarDockControl8.Name = "StandaloneBarDockControl8"
        Me.StandaloneBarDockControl8.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl8.Text = "StandaloneBarDockControl8"
        '
        'barAddress
        '
        Me.barAddress.BarItemHorzIndent = 15
        Me.barAddress.BarName = "barAddress"
        Me.barAddress.DockCol = 0
        Me.barAddress.DockRow = 0
        Me.barAddress.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barAddress.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddrAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddrModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddrRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddrReport)})
        Me.barAddress.OptionsBar.AllowQuickCustomization = False
        Me.barAddress.OptionsBar.DisableClose = True
        Me.barAddress.OptionsBar.DisableCustomization = True
        Me.barAddress.OptionsBar.DrawDragBorder = False
        Me.barAddress.OptionsBar.UseWholeRow = True
        Me.barAddress.StandaloneBarDockControl = Me.StandaloneBarDockControl9
        Me.barAddress.Text = "barAddress"
        '
        'mnuAddrAdd
        '
        Me.mnuAddrAdd.Caption = "Add"
        Me.mnuAddrAdd.Id = 80
        Me.mnuAddrAdd.Name = "mnuAddrAdd"
        '
        'mnuAddrModify
        '
        Me.mnuAddrModify.Caption = "Modify"
        Me.mnuAddrModify.Id = 81
        Me.mnuAddrModify.Name = "mnuAddrModify"
        '
        'mnuAddrRemove
        '
        Me.mnuAddrRemove.Caption = "Delete"
        Me.mnuAddrRemove.Id = 82
        Me.mnuAddrRemove.Name = "mnuAddrRemove"
        '
        'mnuAddrReport
        '
        Me.mnuAddrReport.Caption = "Report"
        Me.mnuAddrReport.Id = 130
        Me.mnuAddrReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddrPreviewList), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddrPreviewCustom)})
        Me.mnuAddrReport.Name = "mnuAddrReport"
        '
        'mnuAddrPreviewList
        '
        Me.mnuAddrPreviewList.Caption = "Address Book"
        Me.mnuAddrPreviewList.Id = 83
        Me.mnuAddrPreviewList.Name = "mnuAddrPreviewList"
        '
        'mnuAddrPreviewCustom
        '
        Me.mnuAddrPreviewCustom.Caption = "Custom"
        Me.mnuAddrPreviewCustom.Id = 131
        Me.mnuAddrPreviewCustom.Name = "mnuAddrPreviewCustom"
        '
        'StandaloneBarDockControl9
        '
        Me.StandaloneBarDockControl9.CausesValidation = False
        Me.StandaloneBarDockControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl9.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl9.Manager = Me.BarManager1
        Me.StandaloneBarDockControl9.Name = "StandaloneBarDockControl9"
        Me.StandaloneBarDockControl9.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl9.Text = "StandaloneBarDockControl9"
        '
        'barInsurers
        '
        Me.barInsurers.BarItemHorzIndent = 15
        Me.barInsurers.BarName = "barInsurers"
        Me.barInsurers.DockCol = 0
        Me.barInsurers.DockRow = 0
        Me.barInsurers.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barInsurers.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInsurerAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInsurerModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInsurerRemove)})
        Me.barInsurers.OptionsBar.AllowQuickCustomization = False
        Me.barInsurers.OptionsBar.DisableClose = True
        Me.barInsurers.OptionsBar.DisableCustomization = True
        Me.barInsurers.OptionsBar.DrawDragBorder = False
        Me.barInsurers.OptionsBar.UseWholeRow = True
        Me.barInsurers.StandaloneBarDockControl = Me.StandaloneBarDockControl10
        Me.barInsurers.Text = "barInsurers"
        '
        'mnuInsurerAdd
        '
        Me.mnuInsurerAdd.Caption = "Add"
        Me.mnuInsurerAdd.Id = 84
        Me.mnuInsurerAdd.Name = "mnuInsurerAdd"
        '
        'mnuInsurerModify
        '
        Me.mnuInsurerModify.Caption = "Modify"
        Me.mnuInsurerModify.Id = 85
        Me.mnuInsurerModify.Name = "mnuInsurerModify"
        '
        'mnuInsurerRemove
        '
        Me.mnuInsurerRemove.Caption = "Delete"
        Me.mnuInsurerRemove.Id = 86
        Me.mnuInsurerRemove.Name = "mnuInsurerRemove"
        '
        'StandaloneBarDockControl10
        '
        Me.StandaloneBarDockControl10.CausesValidation = False
        Me.StandaloneBarDockControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl10.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl10.Manager = Me.BarManager1
        Me.StandaloneBarDockControl10.Name = "StandaloneBarDockControl10"
        Me.StandaloneBarDockControl10.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl10.Text = "StandaloneBarDockControl10"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(807, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 469)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(807, 29)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(807, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 469)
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
        Me.ImageCollection1.InsertImage(My.Resources.Resources.earth16, "earth16", GetType(My.Resources.Resources), 6)
        Me.ImageCollection1.Images.SetKeyName(6, "earth16")
        Me.ImageCollection1.Images.SetKeyName(7, "marker16.png")
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Status"
        Me.BarSubItem4.Id = 6
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Caption = "Status"
        Me.BarSubItem10.Id = 44
        Me.BarSubItem10.Name = "BarSubItem10"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Collar"
        Me.BarButtonItem15.Id = 102
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarListItem2
        '
        Me.BarListItem2.Caption = "MS Word"
        Me.BarListItem2.Id = 109
        Me.BarListItem2.Name = "BarListItem2"
        '
        'popPreview
        '
        Me.popPreview.Caption = "Preview"
        Me.popPreview.Id = 265
        Me.popPreview.Name = "popPreview"
        '
        'popEmail
        '
        Me.popEmail.Caption = "Email"
        Me.popEmail.Id = 266
        Me.popEmail.Name = "popEmail"
        '
        'popPrint
        '
        Me.popPrint.Caption = "Print"
        Me.popPrint.Id = 267
        Me.popPrint.Name = "popPrint"
        '
        'popPrint2
        '
        Me.popPrint2.Caption = "Print x 2"
        Me.popPrint2.Id = 274
        Me.popPrint2.Name = "popPrint2"
        '
        'chkBookingsDay
        '
        Me.chkBookingsDay.EditValue = True
        Me.chkBookingsDay.Location = New System.Drawing.Point(366, 6)
        Me.chkBookingsDay.MenuManager = Me.BarManager1
        Me.chkBookingsDay.Name = "chkBookingsDay"
        Me.chkBookingsDay.Properties.Caption = "Day"
        Me.chkBookingsDay.Size = New System.Drawing.Size(54, 19)
        Me.chkBookingsDay.TabIndex = 89
        '
        'lblBookingsSearch
        '
        Me.lblBookingsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBookingsSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblBookingsSearch.Appearance.Options.UseForeColor = True
        Me.lblBookingsSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblBookingsSearch.Name = "lblBookingsSearch"
        Me.lblBookingsSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblBookingsSearch.TabIndex = 88
        Me.lblBookingsSearch.Text = "Search Surname"
        Me.lblBookingsSearch.Visible = False
        '
        'lblSecurity
        '
        Me.lblSecurity.Location = New System.Drawing.Point(470, 18)
        Me.lblSecurity.Name = "lblSecurity"
        Me.lblSecurity.Size = New System.Drawing.Size(68, 13)
        Me.lblSecurity.TabIndex = 87
        Me.lblSecurity.Text = "Access denied"
        Me.lblSecurity.Visible = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit1.TabIndex = 86
        '
        'cmbBookingsType
        '
        Me.cmbBookingsType.Location = New System.Drawing.Point(5, 15)
        Me.cmbBookingsType.MenuManager = Me.BarManager1
        Me.cmbBookingsType.Name = "cmbBookingsType"
        Me.cmbBookingsType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBookingsType.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbBookingsType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbBookingsType.Size = New System.Drawing.Size(105, 20)
        Me.cmbBookingsType.TabIndex = 3
        '
        'cmbBookingsShow
        '
        Me.cmbBookingsShow.Location = New System.Drawing.Point(172, 15)
        Me.cmbBookingsShow.MenuManager = Me.BarManager1
        Me.cmbBookingsShow.Name = "cmbBookingsShow"
        Me.cmbBookingsShow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBookingsShow.Properties.DropDownRows = 12
        Me.cmbBookingsShow.Properties.Items.AddRange(New Object() {"current and future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbBookingsShow.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbBookingsShow.Size = New System.Drawing.Size(160, 20)
        Me.cmbBookingsShow.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(140, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Show"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.btnSearchBookingsOptions)
        Me.PanelControl1.Controls.Add(Me.cmbBookingsSearch)
        Me.PanelControl1.Controls.Add(Me.mnuBookingsSearch)
        Me.PanelControl1.Controls.Add(Me.gcBookings)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl1.TabIndex = 0
        '
        'btnSearchBookingsOptions
        '
        Me.btnSearchBookingsOptions.AllowFocus = False
        Me.btnSearchBookingsOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchBookingsOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchBookingsOptions.Name = "btnSearchBookingsOptions"
        Me.btnSearchBookingsOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchBookingsOptions.TabIndex = 92
        Me.btnSearchBookingsOptions.Text = "Search contains"
        '
        'cmbBookingsSearch
        '
        Me.cmbBookingsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBookingsSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbBookingsSearch.MenuManager = Me.BarManager1
        Me.cmbBookingsSearch.Name = "cmbBookingsSearch"
        Me.cmbBookingsSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBookingsSearch.Properties.DropDownRows = 40
        Me.cmbBookingsSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBookingsSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbBookingsSearch.TabIndex = 88
        '
        'mnuBookingsSearch
        '
        Me.mnuBookingsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuBookingsSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuBookingsSearch.MenuManager = Me.BarManager1
        Me.mnuBookingsSearch.Name = "mnuBookingsSearch"
        Me.mnuBookingsSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuBookingsSearch.TabIndex = 85
        '
        'gcBookings
        '
        Me.gcBookings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBookings.Location = New System.Drawing.Point(2, 32)
        Me.gcBookings.MainView = Me.viewBookings
        Me.gcBookings.MenuManager = Me.BarManager1
        Me.gcBookings.Name = "gcBookings"
        Me.gcBookings.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.editTime, Me.editStatus, Me.editStatusImage})
        Me.gcBookings.Size = New System.Drawing.Size(766, 298)
        Me.gcBookings.TabIndex = 73
        Me.gcBookings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewBookings})
        '
        'viewBookings
        '
        Me.viewBookings.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn83, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn115, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn87, Me.GridColumn86, Me.GridColumn85, Me.GridColumn84, Me.GridColumn90, Me.GridColumn88, Me.ev_name, Me.bk_ev_places, Me.loc_name, Me.tr_name, Me.GridColumn93, Me.GridColumn94, Me.GridColumn99, Me.GridColumn95, Me.GridColumn97, Me.GridColumn101, Me.GridColumn112, Me.GridColumn131, Me.GridColumn105, Me.GridColumn106, Me.GridColumn107, Me.GridColumn118, Me.GridColumn119, Me.GridColumn120, Me.GridColumn121, Me.GridColumn122, Me.GridColumn123, Me.GridColumn134, Me.GridColumn135, Me.GridColumn136, Me.GridColumn137, Me.GridColumn138, Me.GridColumn139, Me.GridColumn140, Me.GridColumn141, Me.GridColumn142, Me.GridColumn143, Me.GridColumn144, Me.GridColumn145, Me.GridColumn146, Me.GridColumn147, Me.GridColumn148, Me.GridColumn149, Me.GridColumn150, Me.GridColumn151, Me.GridColumn170, Me.GridColumn171})
        Me.viewBookings.GridControl = Me.gcBookings
        Me.viewBookings.Name = "viewBookings"
        Me.viewBookings.OptionsMenu.EnableColumnMenu = False
        Me.viewBookings.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewBookings.OptionsView.ColumnAutoWidth = False
        Me.viewBookings.OptionsView.RowAutoHeight = True
        Me.viewBookings.OptionsView.ShowGroupPanel = False
        Me.viewBookings.OptionsView.ShowIndicator = False
        '
        'GridColumn83
        '
        Me.GridColumn83.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn83.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn83.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn83.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn83.Caption = "Status"
        Me.GridColumn83.ColumnEdit = Me.editStatusImage
        Me.GridColumn83.FieldName = "bk_status"
        Me.GridColumn83.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn83.MinWidth = 120
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.OptionsColumn.AllowMove = False
        Me.GridColumn83.OptionsColumn.AllowShowHide = False
        Me.GridColumn83.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn83.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn83.OptionsFilter.AllowFilter = False
        Me.GridColumn83.Visible = True
        Me.GridColumn83.VisibleIndex = 0
        Me.GridColumn83.Width = 120
        '
        'editStatusImage
        '
        Me.editStatusImage.AutoHeight = False
        Me.editStatusImage.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editStatusImage.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.editStatusImage.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "O", 6)})
        Me.editStatusImage.Name = "editStatusImage"
        Me.editStatusImage.SmallImages = Me.ImageCollection1
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Bk ID"
        Me.GridColumn76.FieldName = "bk_no"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn76.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 1
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Cust ID"
        Me.GridColumn77.FieldName = "cust_no"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        Me.GridColumn77.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn77.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 2
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "Surname"
        Me.GridColumn78.FieldName = "cust_surname"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.OptionsColumn.AllowEdit = False
        Me.GridColumn78.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 3
        '
        'GridColumn115
        '
        Me.GridColumn115.Caption = "Forename"
        Me.GridColumn115.FieldName = "cust_forename"
        Me.GridColumn115.Name = "GridColumn115"
        Me.GridColumn115.OptionsColumn.AllowEdit = False
        Me.GridColumn115.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn115.Visible = True
        Me.GridColumn115.VisibleIndex = 4
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "In Date"
        Me.GridColumn79.DisplayFormat.FormatString = "d"
        Me.GridColumn79.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn79.FieldName = "bk_start_date"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.OptionsColumn.AllowEdit = False
        Me.GridColumn79.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn79.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 5
        '
        'GridColumn80
        '
        Me.GridColumn80.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn80.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn80.Caption = "In Time"
        Me.GridColumn80.ColumnEdit = Me.editTime
        Me.GridColumn80.FieldName = "bk_start_time"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.OptionsColumn.AllowEdit = False
        Me.GridColumn80.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn80.Visible = True
        Me.GridColumn80.VisibleIndex = 6
        '
        'editTime
        '
        Me.editTime.AutoHeight = False
        Me.editTime.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editTime.Mask.EditMask = "t"
        Me.editTime.Mask.UseMaskAsDisplayFormat = True
        Me.editTime.Name = "editTime"
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "Out Date"
        Me.GridColumn81.DisplayFormat.FormatString = "d"
        Me.GridColumn81.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn81.FieldName = "bk_end_date"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.OptionsColumn.AllowEdit = False
        Me.GridColumn81.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn81.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 7
        '
        'GridColumn82
        '
        Me.GridColumn82.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn82.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn82.Caption = "Out Time"
        Me.GridColumn82.ColumnEdit = Me.editTime
        Me.GridColumn82.FieldName = "bk_end_time"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.OptionsColumn.AllowEdit = False
        Me.GridColumn82.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn82.Visible = True
        Me.GridColumn82.VisibleIndex = 8
        '
        'GridColumn87
        '
        Me.GridColumn87.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn87.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn87.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn87.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn87.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn87.Caption = "Pet ID"
        Me.GridColumn87.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn87.FieldName = "pet_no_list"
        Me.GridColumn87.Name = "GridColumn87"
        Me.GridColumn87.OptionsColumn.AllowEdit = False
        Me.GridColumn87.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn87.OptionsFilter.AllowFilter = False
        Me.GridColumn87.Visible = True
        Me.GridColumn87.VisibleIndex = 9
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn86
        '
        Me.GridColumn86.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn86.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn86.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn86.Caption = "Pet Name"
        Me.GridColumn86.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn86.FieldName = "pet_name"
        Me.GridColumn86.Name = "GridColumn86"
        Me.GridColumn86.OptionsColumn.AllowEdit = False
        Me.GridColumn86.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn86.OptionsFilter.AllowFilter = False
        Me.GridColumn86.Visible = True
        Me.GridColumn86.VisibleIndex = 10
        '
        'GridColumn85
        '
        Me.GridColumn85.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn85.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn85.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn85.Caption = "Animal"
        Me.GridColumn85.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn85.FieldName = "spec_desc"
        Me.GridColumn85.Name = "GridColumn85"
        Me.GridColumn85.OptionsColumn.AllowEdit = False
        Me.GridColumn85.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn85.OptionsFilter.AllowFilter = False
        Me.GridColumn85.Visible = True
        Me.GridColumn85.VisibleIndex = 11
        '
        'GridColumn84
        '
        Me.GridColumn84.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn84.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn84.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn84.Caption = "Breed"
        Me.GridColumn84.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn84.FieldName = "breed_desc"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.OptionsColumn.AllowEdit = False
        Me.GridColumn84.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn84.OptionsFilter.AllowFilter = False
        Me.GridColumn84.Visible = True
        Me.GridColumn84.VisibleIndex = 12
        '
        'GridColumn90
        '
        Me.GridColumn90.Caption = "Diary Places"
        Me.GridColumn90.FieldName = "bk_diary_count"
        Me.GridColumn90.Name = "GridColumn90"
        Me.GridColumn90.OptionsColumn.AllowEdit = False
        Me.GridColumn90.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn90.Visible = True
        Me.GridColumn90.VisibleIndex = 13
        '
        'GridColumn88
        '
        Me.GridColumn88.Caption = "pet_count"
        Me.GridColumn88.FieldName = "pet_count"
        Me.GridColumn88.Name = "GridColumn88"
        Me.GridColumn88.OptionsColumn.AllowEdit = False
        Me.GridColumn88.OptionsColumn.ShowInCustomizationForm = False
        '
        'ev_name
        '
        Me.ev_name.Caption = "Event"
        Me.ev_name.FieldName = "ev_name"
        Me.ev_name.Name = "ev_name"
        Me.ev_name.OptionsColumn.AllowEdit = False
        Me.ev_name.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'bk_ev_places
        '
        Me.bk_ev_places.Caption = "Places"
        Me.bk_ev_places.FieldName = "bk_ev_places"
        Me.bk_ev_places.Name = "bk_ev_places"
        Me.bk_ev_places.OptionsColumn.AllowEdit = False
        Me.bk_ev_places.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'loc_name
        '
        Me.loc_name.Caption = "Location"
        Me.loc_name.FieldName = "loc_name"
        Me.loc_name.Name = "loc_name"
        Me.loc_name.OptionsColumn.AllowEdit = False
        Me.loc_name.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'tr_name
        '
        Me.tr_name.Caption = "Course"
        Me.tr_name.FieldName = "tr_name"
        Me.tr_name.Name = "tr_name"
        Me.tr_name.OptionsColumn.AllowEdit = False
        Me.tr_name.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn93
        '
        Me.GridColumn93.Caption = "Home Phone"
        Me.GridColumn93.FieldName = "cust_telno_home"
        Me.GridColumn93.Name = "GridColumn93"
        Me.GridColumn93.OptionsColumn.AllowEdit = False
        Me.GridColumn93.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn93.Visible = True
        Me.GridColumn93.VisibleIndex = 14
        '
        'GridColumn94
        '
        Me.GridColumn94.Caption = "Mobile Phone 1"
        Me.GridColumn94.FieldName = "cust_telno_mobile"
        Me.GridColumn94.Name = "GridColumn94"
        Me.GridColumn94.OptionsColumn.AllowEdit = False
        Me.GridColumn94.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn94.Visible = True
        Me.GridColumn94.VisibleIndex = 15
        '
        'GridColumn99
        '
        Me.GridColumn99.Caption = "Mobile Phone 2"
        Me.GridColumn99.FieldName = "cust_telno_mobile2"
        Me.GridColumn99.Name = "GridColumn99"
        Me.GridColumn99.OptionsColumn.AllowEdit = False
        Me.GridColumn99.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn99.Visible = True
        Me.GridColumn99.VisibleIndex = 16
        '
        'GridColumn95
        '
        Me.GridColumn95.Caption = "Work Phone"
        Me.GridColumn95.FieldName = "cust_telno_work"
        Me.GridColumn95.Name = "GridColumn95"
        Me.GridColumn95.OptionsColumn.AllowEdit = False
        Me.GridColumn95.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn95.Visible = True
        Me.GridColumn95.VisibleIndex = 17
        '
        'GridColumn97
        '
        Me.GridColumn97.Caption = "Days"
        Me.GridColumn97.FieldName = "bk_days"
        Me.GridColumn97.Name = "GridColumn97"
        Me.GridColumn97.OptionsColumn.AllowEdit = False
        Me.GridColumn97.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn97.Visible = True
        Me.GridColumn97.VisibleIndex = 18
        '
        'GridColumn101
        '
        Me.GridColumn101.Caption = "Notes"
        Me.GridColumn101.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn101.FieldName = "bk_memo"
        Me.GridColumn101.Name = "GridColumn101"
        Me.GridColumn101.OptionsColumn.AllowEdit = False
        Me.GridColumn101.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn101.OptionsFilter.AllowFilter = False
        Me.GridColumn101.Visible = True
        Me.GridColumn101.VisibleIndex = 19
        '
        'GridColumn112
        '
        Me.GridColumn112.Caption = "Email"
        Me.GridColumn112.FieldName = "cust_email"
        Me.GridColumn112.Name = "GridColumn112"
        Me.GridColumn112.OptionsColumn.AllowEdit = False
        Me.GridColumn112.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn112.Visible = True
        Me.GridColumn112.VisibleIndex = 20
        '
        'GridColumn131
        '
        Me.GridColumn131.Caption = "Email 2"
        Me.GridColumn131.FieldName = "cust_email2"
        Me.GridColumn131.Name = "GridColumn131"
        Me.GridColumn131.OptionsColumn.AllowEdit = False
        Me.GridColumn131.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn131.Visible = True
        Me.GridColumn131.VisibleIndex = 21
        '
        'GridColumn105
        '
        Me.GridColumn105.Caption = "Custom1"
        Me.GridColumn105.FieldName = "cust_custom1"
        Me.GridColumn105.Name = "GridColumn105"
        Me.GridColumn105.OptionsColumn.AllowEdit = False
        Me.GridColumn105.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn106
        '
        Me.GridColumn106.Caption = "Custom2"
        Me.GridColumn106.FieldName = "cust_custom2"
        Me.GridColumn106.Name = "GridColumn106"
        Me.GridColumn106.OptionsColumn.AllowEdit = False
        Me.GridColumn106.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn107
        '
        Me.GridColumn107.Caption = "Custom3"
        Me.GridColumn107.FieldName = "cust_custom3"
        Me.GridColumn107.Name = "GridColumn107"
        Me.GridColumn107.OptionsColumn.AllowEdit = False
        Me.GridColumn107.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn118
        '
        Me.GridColumn118.Caption = "Custom4"
        Me.GridColumn118.FieldName = "cust_custom4"
        Me.GridColumn118.Name = "GridColumn118"
        Me.GridColumn118.OptionsColumn.AllowEdit = False
        Me.GridColumn118.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn119
        '
        Me.GridColumn119.Caption = "Custom5"
        Me.GridColumn119.FieldName = "cust_custom5"
        Me.GridColumn119.Name = "GridColumn119"
        Me.GridColumn119.OptionsColumn.AllowEdit = False
        Me.GridColumn119.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn120
        '
        Me.GridColumn120.Caption = "Custom6"
        Me.GridColumn120.FieldName = "cust_custom6"
        Me.GridColumn120.Name = "GridColumn120"
        Me.GridColumn120.OptionsColumn.AllowEdit = False
        Me.GridColumn120.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn121
        '
        Me.GridColumn121.Caption = "Custom7"
        Me.GridColumn121.FieldName = "cust_custom7"
        Me.GridColumn121.Name = "GridColumn121"
        Me.GridColumn121.OptionsColumn.AllowEdit = False
        Me.GridColumn121.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn122
        '
        Me.GridColumn122.Caption = "Custom8"
        Me.GridColumn122.FieldName = "cust_custom8"
        Me.GridColumn122.Name = "GridColumn122"
        Me.GridColumn122.OptionsColumn.AllowEdit = False
        Me.GridColumn122.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn123
        '
        Me.GridColumn123.Caption = "Custom9"
        Me.GridColumn123.FieldName = "cust_custom9"
        Me.GridColumn123.Name = "GridColumn123"
        Me.GridColumn123.OptionsColumn.AllowEdit = False
        Me.GridColumn123.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn134
        '
        Me.GridColumn134.Caption = "Petcustom1"
        Me.GridColumn134.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn134.FieldName = "pet_custom1"
        Me.GridColumn134.Name = "GridColumn134"
        Me.GridColumn134.OptionsColumn.AllowEdit = False
        '
        'GridColumn135
        '
        Me.GridColumn135.Caption = "Petcustom2"
        Me.GridColumn135.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn135.FieldName = "pet_custom2"
        Me.GridColumn135.Name = "GridColumn135"
        Me.GridColumn135.OptionsColumn.AllowEdit = False
        '
        'GridColumn136
        '
        Me.GridColumn136.Caption = "Petcustom3"
        Me.GridColumn136.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn136.FieldName = "pet_custom3"
        Me.GridColumn136.Name = "GridColumn136"
        Me.GridColumn136.OptionsColumn.AllowEdit = False
        '
        'GridColumn137
        '
        Me.GridColumn137.Caption = "Petcustom4"
        Me.GridColumn137.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn137.FieldName = "pet_custom4"
        Me.GridColumn137.Name = "GridColumn137"
        Me.GridColumn137.OptionsColumn.AllowEdit = False
        '
        'GridColumn138
        '
        Me.GridColumn138.Caption = "Petcustom5"
        Me.GridColumn138.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn138.FieldName = "pet_custom5"
        Me.GridColumn138.Name = "GridColumn138"
        Me.GridColumn138.OptionsColumn.AllowEdit = False
        '
        'GridColumn139
        '
        Me.GridColumn139.Caption = "Petcustom6"
        Me.GridColumn139.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn139.FieldName = "pet_custom6"
        Me.GridColumn139.Name = "GridColumn139"
        Me.GridColumn139.OptionsColumn.AllowEdit = False
        '
        'GridColumn140
        '
        Me.GridColumn140.Caption = "Petcustom7"
        Me.GridColumn140.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn140.FieldName = "pet_custom7"
        Me.GridColumn140.Name = "GridColumn140"
        Me.GridColumn140.OptionsColumn.AllowEdit = False
        '
        'GridColumn141
        '
        Me.GridColumn141.Caption = "Petcustom8"
        Me.GridColumn141.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn141.FieldName = "pet_custom8"
        Me.GridColumn141.Name = "GridColumn141"
        Me.GridColumn141.OptionsColumn.AllowEdit = False
        '
        'GridColumn142
        '
        Me.GridColumn142.Caption = "Petcustom9"
        Me.GridColumn142.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn142.FieldName = "pet_custom9"
        Me.GridColumn142.Name = "GridColumn142"
        Me.GridColumn142.OptionsColumn.AllowEdit = False
        '
        'GridColumn143
        '
        Me.GridColumn143.Caption = "Bkcustom1"
        Me.GridColumn143.FieldName = "bk_custom1"
        Me.GridColumn143.Name = "GridColumn143"
        Me.GridColumn143.OptionsColumn.AllowEdit = False
        Me.GridColumn143.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn144
        '
        Me.GridColumn144.Caption = "Bkcustom2"
        Me.GridColumn144.FieldName = "bk_custom2"
        Me.GridColumn144.Name = "GridColumn144"
        Me.GridColumn144.OptionsColumn.AllowEdit = False
        Me.GridColumn144.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn145
        '
        Me.GridColumn145.Caption = "Bkcustom3"
        Me.GridColumn145.FieldName = "bk_custom3"
        Me.GridColumn145.Name = "GridColumn145"
        Me.GridColumn145.OptionsColumn.AllowEdit = False
        Me.GridColumn145.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn146
        '
        Me.GridColumn146.Caption = "Bkcustom4"
        Me.GridColumn146.FieldName = "bk_custom4"
        Me.GridColumn146.Name = "GridColumn146"
        Me.GridColumn146.OptionsColumn.AllowEdit = False
        Me.GridColumn146.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn147
        '
        Me.GridColumn147.Caption = "Bkcustom5"
        Me.GridColumn147.FieldName = "bk_custom5"
        Me.GridColumn147.Name = "GridColumn147"
        Me.GridColumn147.OptionsColumn.AllowEdit = False
        Me.GridColumn147.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn148
        '
        Me.GridColumn148.Caption = "Bkcustom6"
        Me.GridColumn148.FieldName = "bk_custom6"
        Me.GridColumn148.Name = "GridColumn148"
        Me.GridColumn148.OptionsColumn.AllowEdit = False
        Me.GridColumn148.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn149
        '
        Me.GridColumn149.Caption = "Bkcustom7"
        Me.GridColumn149.FieldName = "bk_custom7"
        Me.GridColumn149.Name = "GridColumn149"
        Me.GridColumn149.OptionsColumn.AllowEdit = False
        Me.GridColumn149.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn150
        '
        Me.GridColumn150.Caption = "Bkcustom8"
        Me.GridColumn150.FieldName = "bk_custom8"
        Me.GridColumn150.Name = "GridColumn150"
        Me.GridColumn150.OptionsColumn.AllowEdit = False
        Me.GridColumn150.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn151
        '
        Me.GridColumn151.Caption = "Bkcustom9"
        Me.GridColumn151.FieldName = "bk_custom9"
        Me.GridColumn151.Name = "GridColumn151"
        Me.GridColumn151.OptionsColumn.AllowEdit = False
        Me.GridColumn151.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn170
        '
        Me.GridColumn170.Caption = "Added Date"
        Me.GridColumn170.DisplayFormat.FormatString = "d"
        Me.GridColumn170.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn170.FieldName = "bk_create_date"
        Me.GridColumn170.Name = "GridColumn170"
        Me.GridColumn170.OptionsColumn.AllowEdit = False
        Me.GridColumn170.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn170.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn170.Visible = True
        Me.GridColumn170.VisibleIndex = 22
        '
        'GridColumn171
        '
        Me.GridColumn171.Caption = "BkDay"
        Me.GridColumn171.FieldName = "bk_day"
        Me.GridColumn171.Name = "GridColumn171"
        '
        'editStatus
        '
        Me.editStatus.AutoHeight = False
        Me.editStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Booking", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Confirmed", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cancelled", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("No Show", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Provisional", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Stand By", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Online", "O", 6)})
        Me.editStatus.Name = "editStatus"
        Me.editStatus.SmallImages = Me.ImageCollection1
        '
        'tabcustomers
        '
        Me.tabcustomers.Controls.Add(Me.lblCustomersSearch)
        Me.tabcustomers.Controls.Add(Me.PictureEdit2)
        Me.tabcustomers.Controls.Add(Me.PanelControl2)
        Me.tabcustomers.Name = "tabcustomers"
        Me.tabcustomers.Size = New System.Drawing.Size(777, 386)
        Me.tabcustomers.Text = "Customers"
        '
        'lblCustomersSearch
        '
        Me.lblCustomersSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCustomersSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblCustomersSearch.Appearance.Options.UseForeColor = True
        Me.lblCustomersSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblCustomersSearch.Name = "lblCustomersSearch"
        Me.lblCustomersSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblCustomersSearch.TabIndex = 89
        Me.lblCustomersSearch.Text = "Search Surname"
        Me.lblCustomersSearch.Visible = False
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = resources.GetObject("PictureEdit2.EditValue")
        Me.PictureEdit2.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit2.MenuManager = Me.BarManager1
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit2.TabIndex = 87
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.btnSearchCustomersOptions)
        Me.PanelControl2.Controls.Add(Me.cmbCustomersSearch)
        Me.PanelControl2.Controls.Add(Me.mnuCustomersSearch)
        Me.PanelControl2.Controls.Add(Me.gcCustomers)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl2)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl2.TabIndex = 0
        '
        'btnSearchCustomersOptions
        '
        Me.btnSearchCustomersOptions.AllowFocus = False
        Me.btnSearchCustomersOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchCustomersOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchCustomersOptions.Name = "btnSearchCustomersOptions"
        Me.btnSearchCustomersOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchCustomersOptions.TabIndex = 92
        Me.btnSearchCustomersOptions.Text = "Search contains"
        '
        'cmbCustomersSearch
        '
        Me.cmbCustomersSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCustomersSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbCustomersSearch.MenuManager = Me.BarManager1
        Me.cmbCustomersSearch.Name = "cmbCustomersSearch"
        Me.cmbCustomersSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomersSearch.Properties.DropDownRows = 40
        Me.cmbCustomersSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomersSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbCustomersSearch.TabIndex = 89
        '
        'mnuCustomersSearch
        '
        Me.mnuCustomersSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuCustomersSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuCustomersSearch.MenuManager = Me.BarManager1
        Me.mnuCustomersSearch.Name = "mnuCustomersSearch"
        Me.mnuCustomersSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuCustomersSearch.TabIndex = 86
        '
        'gcCustomers
        '
        Me.gcCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCustomers.Location = New System.Drawing.Point(2, 32)
        Me.gcCustomers.MainView = Me.viewCustomers
        Me.gcCustomers.Name = "gcCustomers"
        Me.gcCustomers.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.gcCustomers.Size = New System.Drawing.Size(766, 298)
        Me.gcCustomers.TabIndex = 72
        Me.gcCustomers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewCustomers})
    End Sub

End Class
End Namespace
