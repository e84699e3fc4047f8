Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm



    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainFiling))
        Me.PictureEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit5.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit5.TabIndex = 87
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.btnSearchAdhocsOptions)
        Me.PanelControl5.Controls.Add(Me.cmbAdhocsSearch)
        Me.PanelControl5.Controls.Add(Me.mnuAdhocsSearch)
        Me.PanelControl5.Controls.Add(Me.gcAdhocs)
        Me.PanelControl5.Controls.Add(Me.StandaloneBarDockControl5)
        Me.PanelControl5.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl5.TabIndex = 0
        '
        'btnSearchAdhocsOptions
        '
        Me.btnSearchAdhocsOptions.AllowFocus = False
        Me.btnSearchAdhocsOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchAdhocsOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchAdhocsOptions.Name = "btnSearchAdhocsOptions"
        Me.btnSearchAdhocsOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchAdhocsOptions.TabIndex = 92
        Me.btnSearchAdhocsOptions.Text = "Search contains"
        '
        'cmbAdhocsSearch
        '
        Me.cmbAdhocsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAdhocsSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbAdhocsSearch.MenuManager = Me.BarManager1
        Me.cmbAdhocsSearch.Name = "cmbAdhocsSearch"
        Me.cmbAdhocsSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAdhocsSearch.Properties.DropDownRows = 40
        Me.cmbAdhocsSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAdhocsSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbAdhocsSearch.TabIndex = 89
        '
        'mnuAdhocsSearch
        '
        Me.mnuAdhocsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuAdhocsSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuAdhocsSearch.MenuManager = Me.BarManager1
        Me.mnuAdhocsSearch.Name = "mnuAdhocsSearch"
        Me.mnuAdhocsSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuAdhocsSearch.TabIndex = 89
        '
        'gcAdhocs
        '
        Me.gcAdhocs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAdhocs.Location = New System.Drawing.Point(2, 32)
        Me.gcAdhocs.MainView = Me.viewAdhocs
        Me.gcAdhocs.Name = "gcAdhocs"
        Me.gcAdhocs.Size = New System.Drawing.Size(766, 298)
        Me.gcAdhocs.TabIndex = 69
        Me.gcAdhocs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewAdhocs})
        '
        'viewAdhocs
        '
        Me.viewAdhocs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38})
        Me.viewAdhocs.GridControl = Me.gcAdhocs
        Me.viewAdhocs.Name = "viewAdhocs"
        Me.viewAdhocs.OptionsBehavior.Editable = False
        Me.viewAdhocs.OptionsMenu.EnableColumnMenu = False
        Me.viewAdhocs.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewAdhocs.OptionsView.ColumnAutoWidth = False
        Me.viewAdhocs.OptionsView.ShowFooter = True
        Me.viewAdhocs.OptionsView.ShowGroupPanel = False
        Me.viewAdhocs.OptionsView.ShowIndicator = False
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Bk ID"
        Me.GridColumn29.FieldName = "bk_no"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 0
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Cust ID"
        Me.GridColumn30.FieldName = "cust_no"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 1
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Surname"
        Me.GridColumn31.FieldName = "cust_surname"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 2
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Invoice No."
        Me.GridColumn32.FieldName = "bk_inv_no"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 3
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Invoice Date"
        Me.GridColumn33.DisplayFormat.FormatString = "d"
        Me.GridColumn33.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.DateTime
        Me.GridColumn33.FieldName = "bk_inv_date"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn33.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 4
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn34.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn34.Caption = "Amount"
        Me.GridColumn34.DisplayFormat.FormatString = "C"
        Me.GridColumn34.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.Numeric
        Me.GridColumn34.FieldName = "bk_net_amt"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn34.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_net_amt", "{0:c}")})
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 5
        '
        'GridColumn35
        '
        Me.GridColumn35.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn35.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn35.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn35.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn35.Caption = "TAX1"
        Me.GridColumn35.DisplayFormat.FormatString = "C"
        Me.GridColumn35.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.Numeric
        Me.GridColumn35.FieldName = "bk_vat_amt"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn35.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_vat_amt", "{0:c}")})
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 6
        '
        'GridColumn36
        '
        Me.GridColumn36.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn36.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn36.Caption = "TAX2"
        Me.GridColumn36.DisplayFormat.FormatString = "C"
        Me.GridColumn36.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.FieldName = "bk_vat2_amt"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn36.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_vat2_amt", "{0:c}")})
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 7
        '
        'GridColumn37
        '
        Me.GridColumn37.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn37.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn37.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn37.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn37.Caption = "Total"
        Me.GridColumn37.DisplayFormat.FormatString = "C"
        Me.GridColumn37.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.Numeric
        Me.GridColumn37.FieldName = "bk_gross_amt"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn37.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_gross_amt", "{0:c}")})
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 8
        '
        'GridColumn38
        '
        Me.GridColumn38.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn38.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn38.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn38.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn38.Caption = "Unpaid"
        Me.GridColumn38.DisplayFormat.FormatString = "C"
        Me.GridColumn38.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.Numeric
        Me.GridColumn38.FieldName = "bk_amt_outstanding"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn38.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_amt_outstanding", "{0:c}")})
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 9
        '
        'tabpayments
        '
        Me.tabpayments.Controls.Add(Me.lblPmtsSearch)
        Me.tabpayments.Controls.Add(Me.PictureEdit6)
        Me.tabpayments.Controls.Add(Me.LabelControl4)
        Me.tabpayments.Controls.Add(Me.dtpPmt2)
        Me.tabpayments.Controls.Add(Me.dtpPmt1)
        Me.tabpayments.Controls.Add(Me.LabelControl3)
        Me.tabpayments.Controls.Add(Me.PanelControl6)
        Me.tabpayments.Name = "tabpayments"
        Me.tabpayments.Size = New System.Drawing.Size(777, 386)
        Me.tabpayments.Text = "Payments"
        '
        'lblPmtsSearch
        '
        Me.lblPmtsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPmtsSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblPmtsSearch.Appearance.Options.UseForeColor = True
        Me.lblPmtsSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblPmtsSearch.Name = "lblPmtsSearch"
        Me.lblPmtsSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblPmtsSearch.TabIndex = 92
        Me.lblPmtsSearch.Text = "Search Surname"
        Me.lblPmtsSearch.Visible = False
        '
        'PictureEdit6
        '
        Me.PictureEdit6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit6.EditValue = CType(resources.GetObject("PictureEdit6.EditValue"), Object)
        Me.PictureEdit6.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit6.MenuManager = Me.BarManager1
        Me.PictureEdit6.Name = "PictureEdit6"
        Me.PictureEdit6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit6.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit6.TabIndex = 91
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(221, 18)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl4.TabIndex = 90
        Me.LabelControl4.Text = "and"
        '
        'dtpPmt2
        '
        Me.dtpPmt2.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpPmt2.Location = New System.Drawing.Point(245, 15)
        Me.dtpPmt2.Name = "dtpPmt2"
        Me.dtpPmt2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpPmt2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpPmt2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpPmt2.Properties.EditValueChangedDelay = 1500
        Me.dtpPmt2.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpPmt2.Size = New System.Drawing.Size(115, 20)
        Me.dtpPmt2.TabIndex = 89
        '
        'dtpPmt1
        '
        Me.dtpPmt1.EditValue = New Date(2010, 10, 5, 0, 0, 0, 0)
        Me.dtpPmt1.Location = New System.Drawing.Point(100, 15)
        Me.dtpPmt1.Name = "dtpPmt1"
        Me.dtpPmt1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpPmt1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpPmt1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpPmt1.Properties.EditValueChangedDelay = 1500
        Me.dtpPmt1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpPmt1.Size = New System.Drawing.Size(115, 20)
        Me.dtpPmt1.TabIndex = 88
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(5, 18)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl3.TabIndex = 87
        Me.LabelControl3.Text = "Pay Date between"
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.btnSearchPaymentsOptions)
        Me.PanelControl6.Controls.Add(Me.cmbPmtsSearch)
        Me.PanelControl6.Controls.Add(Me.mnuPmtsSearch)
        Me.PanelControl6.Controls.Add(Me.gcPayments)
        Me.PanelControl6.Controls.Add(Me.StandaloneBarDockControl6)
        Me.PanelControl6.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl6.TabIndex = 0
        '
        'btnSearchPaymentsOptions
        '
        Me.btnSearchPaymentsOptions.AllowFocus = False
        Me.btnSearchPaymentsOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchPaymentsOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchPaymentsOptions.Name = "btnSearchPaymentsOptions"
        Me.btnSearchPaymentsOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchPaymentsOptions.TabIndex = 93
        Me.btnSearchPaymentsOptions.Text = "Search contains"
        '
        'cmbPmtsSearch
        '
        Me.cmbPmtsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPmtsSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbPmtsSearch.MenuManager = Me.BarManager1
        Me.cmbPmtsSearch.Name = "cmbPmtsSearch"
        Me.cmbPmtsSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPmtsSearch.Properties.DropDownRows = 40
        Me.cmbPmtsSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPmtsSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbPmtsSearch.TabIndex = 92
        '
        'mnuPmtsSearch
        '
        Me.mnuPmtsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuPmtsSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuPmtsSearch.MenuManager = Me.BarManager1
        Me.mnuPmtsSearch.Name = "mnuPmtsSearch"
        Me.mnuPmtsSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuPmtsSearch.TabIndex = 89
        '
        'gcPayments
        '
        Me.gcPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPayments.Location = New System.Drawing.Point(2, 32)
        Me.gcPayments.MainView = Me.viewPayments
        Me.gcPayments.Name = "gcPayments"
        Me.gcPayments.Size = New System.Drawing.Size(766, 298)
        Me.gcPayments.TabIndex = 69
        Me.gcPayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPayments})
        '
        'viewPayments
        '
        Me.viewPayments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn89, Me.GridColumn91, Me.GridColumn92})
        Me.viewPayments.GridControl = Me.gcPayments
        Me.viewPayments.Name = "viewPayments"
        Me.viewPayments.OptionsBehavior.Editable = False
        Me.viewPayments.OptionsMenu.EnableColumnMenu = False
        Me.viewPayments.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewPayments.OptionsView.ColumnAutoWidth = False
        Me.viewPayments.OptionsView.ShowFooter = True
        Me.viewPayments.OptionsView.ShowGroupPanel = False
        Me.viewPayments.OptionsView.ShowIndicator = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Bk ID"
        Me.GridColumn20.FieldName = "bk_no"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Cust ID"
        Me.GridColumn21.FieldName = "cust_no"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 1
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Surname"
        Me.GridColumn22.FieldName = "cust_surname"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 2
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Invoice No."
        Me.GridColumn23.FieldName = "bk_inv_no"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 3
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Invoice Date"
        Me.GridColumn24.DisplayFormat.FormatString = "d"
        Me.GridColumn24.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.DateTime
        Me.GridColumn24.FieldName = "bk_inv_date"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn24.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 4
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Pay Date"
        Me.GridColumn25.DisplayFormat.FormatString = "d"
        Me.GridColumn25.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.DateTime
        Me.GridColumn25.FieldName = "pay_date"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn25.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 5
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Pay Type"
        Me.GridColumn26.FieldName = "pay_type"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 6
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Pay Ref."
        Me.GridColumn27.FieldName = "pay_ref"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 7
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn28.Caption = "Amount"
        Me.GridColumn28.DisplayFormat.FormatString = "C"
        Me.GridColumn28.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.Numeric
        Me.GridColumn28.FieldName = "pay_amount"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn28.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pay_amount", "{0:c}")})
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 8
        '
        'GridColumn89
        '
        Me.GridColumn89.Caption = "Pay ID"
        Me.GridColumn89.FieldName = "pay_no"
        Me.GridColumn89.Name = "GridColumn89"
        '
        'GridColumn91
        '
        Me.GridColumn91.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn91.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn91.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn91.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn91.Caption = "Surcharge"
        Me.GridColumn91.DisplayFormat.FormatString = "c"
        Me.GridColumn91.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.Numeric
        Me.GridColumn91.FieldName = "pay_surcharge"
        Me.GridColumn91.Name = "GridColumn91"
        Me.GridColumn91.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn91.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pay_surcharge", "{0:c}")})
        Me.GridColumn91.Visible = True
        Me.GridColumn91.VisibleIndex = 9
        '
        'GridColumn92
        '
        Me.GridColumn92.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn92.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn92.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn92.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn92.Caption = "Total Paid"
        Me.GridColumn92.DisplayFormat.FormatString = "c"
        Me.GridColumn92.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.Numeric
        Me.GridColumn92.FieldName = "pay_total"
        Me.GridColumn92.Name = "GridColumn92"
        Me.GridColumn92.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn92.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pay_total", "{0:c}")})
        Me.GridColumn92.Visible = True
        Me.GridColumn92.VisibleIndex = 10
        '
        'tabrunview
        '
        Me.tabrunview.Controls.Add(Me.Label2)
        Me.tabrunview.Controls.Add(Me.cmbDailySpan)
        Me.tabrunview.Controls.Add(Me.lblRightDay)
        Me.tabrunview.Controls.Add(Me.lblRightWeek)
        Me.tabrunview.Controls.Add(Me.lblRightMonth)
        Me.tabrunview.Controls.Add(Me.lblLeftDay)
        Me.tabrunview.Controls.Add(Me.lblLeftWeek)
        Me.tabrunview.Controls.Add(Me.btnRightW)
        Me.tabrunview.Controls.Add(Me.btnRightM)
        Me.tabrunview.Controls.Add(Me.btnLeftM)
        Me.tabrunview.Controls.Add(Me.btnLeftW)
        Me.tabrunview.Controls.Add(Me.btnRightD)
        Me.tabrunview.Controls.Add(Me.btnLeftD)
        Me.tabrunview.Controls.Add(Me.radRunView)
        Me.tabrunview.Controls.Add(Me.ssUnknown)
        Me.tabrunview.Controls.Add(Me.PictureEdit7)
        Me.tabrunview.Controls.Add(Me.txtDays)
        Me.tabrunview.Controls.Add(Me.ssIsolate)
        Me.tabrunview.Controls.Add(Me.ssFemaleInSeason)
        Me.tabrunview.Controls.Add(Me.ssFemaleSpey)
        Me.tabrunview.Controls.Add(Me.ssFemale)
        Me.tabrunview.Controls.Add(Me.ssMaleNeut)
        Me.tabrunview.Controls.Add(Me.ssMale)
        Me.tabrunview.Controls.Add(Me.dtpDailyView)
        Me.tabrunview.Controls.Add(Me.lblLeftMonth)
        Me.tabrunview.Controls.Add(Me.cmbDailyViewAnimal)
        Me.tabrunview.Controls.Add(Me.LabelControl5)
        Me.tabrunview.Controls.Add(Me.PanelControl8)
        Me.tabrunview.Name = "tabrunview"
        Me.tabrunview.Size = New System.Drawing.Size(777, 386)
        Me.tabrunview.Text = "Run View"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(453, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "for"
        '
        'cmbDailySpan
        '
        Me.cmbDailySpan.Location = New System.Drawing.Point(480, 16)
        Me.cmbDailySpan.MenuManager = Me.BarManager1
        Me.cmbDailySpan.Name = "cmbDailySpan"
        Me.cmbDailySpan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDailySpan.Properties.DropDownRows = 12
        Me.cmbDailySpan.Properties.Items.AddRange(New Object() {"1 day", "2 days", "3 days", "4 days", "5 days", "6 days", "1 week", "2 weeks", "3 weeks", "4 weeks", "1 month"})
        Me.cmbDailySpan.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbDailySpan.Size = New System.Drawing.Size(144, 20)
        Me.cmbDailySpan.TabIndex = 125
        '
        'lblRightDay
        '
        Me.lblRightDay.Location = New System.Drawing.Point(362, 2)
        Me.lblRightDay.Name = "lblRightDay"
        Me.lblRightDay.Size = New System.Drawing.Size(19, 13)
        Me.lblRightDay.TabIndex = 124
        Me.lblRightDay.Text = "Day"
        Me.lblRightDay.Visible = False
        '
        'lblRightWeek
        '
        Me.lblRightWeek.Location = New System.Drawing.Point(382, 2)
        Me.lblRightWeek.Name = "lblRightWeek"
        Me.lblRightWeek.Size = New System.Drawing.Size(27, 13)
        Me.lblRightWeek.TabIndex = 123
        Me.lblRightWeek.Text = "Week"
        Me.lblRightWeek.Visible = False
        '
        'lblRightMonth
        '
        Me.lblRightMonth.Location = New System.Drawing.Point(405, 2)
        Me.lblRightMonth.Name = "lblRightMonth"
        Me.lblRightMonth.Size = New System.Drawing.Size(30, 13)
        Me.lblRightMonth.TabIndex = 122
        Me.lblRightMonth.Text = "Month"
        Me.lblRightMonth.Visible = False
        '
        'lblLeftDay
        '
        Me.lblLeftDay.Location = New System.Drawing.Point(215, 2)
        Me.lblLeftDay.Name = "lblLeftDay"
        Me.lblLeftDay.Size = New System.Drawing.Size(19, 13)
        Me.lblLeftDay.TabIndex = 121
        Me.lblLeftDay.Text = "Day"
        Me.lblLeftDay.Visible = False
        '
        'lblLeftWeek
        '
        Me.lblLeftWeek.Location = New System.Drawing.Point(187, 2)
        Me.lblLeftWeek.Name = "lblLeftWeek"
        Me.lblLeftWeek.Size = New System.Drawing.Size(27, 13)
        Me.lblLeftWeek.TabIndex = 120
        Me.lblLeftWeek.Text = "Week"
        Me.lblLeftWeek.Visible = False
        '
        'btnRightW
        '
        Me.btnRightW.ImageOptions.Image = CType(resources.GetObject("btnRightW.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRightW.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnRightW.Location = New System.Drawing.Point(385, 16)
        Me.btnRightW.Name = "btnRightW"
        Me.btnRightW.Size = New System.Drawing.Size(20, 20)
        Me.btnRightW.TabIndex = 119
        '
        'btnRightM
        '
        Me.btnRightM.ImageOptions.Image = CType(resources.GetObject("btnRightM.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRightM.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnRightM.Location = New System.Drawing.Point(409, 16)
        Me.btnRightM.Name = "btnRightM"
        Me.btnRightM.Size = New System.Drawing.Size(20, 20)
        Me.btnRightM.TabIndex = 118
        '
        'btnLeftM
        '
        Me.btnLeftM.ImageOptions.Image = CType(resources.GetObject("btnLeftM.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLeftM.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnLeftM.Location = New System.Drawing.Point(166, 16)
        Me.btnLeftM.Name = "btnLeftM"
        Me.btnLeftM.Size = New System.Drawing.Size(20, 20)
        Me.btnLeftM.TabIndex = 117
        '
        'btnLeftW
        '
        Me.btnLeftW.ImageOptions.Image = CType(resources.GetObject("btnLeftW.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLeftW.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnLeftW.Location = New System.Drawing.Point(190, 16)
        Me.btnLeftW.Name = "btnLeftW"
        Me.btnLeftW.Size = New System.Drawing.Size(20, 20)
        Me.btnLeftW.TabIndex = 116
        '
        'btnRightD
        '
        Me.btnRightD.ImageOptions.Image = CType(resources.GetObject("btnRightD.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRightD.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnRightD.Location = New System.Drawing.Point(361, 16)
        Me.btnRightD.Name = "btnRightD"
        Me.btnRightD.Size = New System.Drawing.Size(20, 20)
        Me.btnRightD.TabIndex = 114
        '
        'btnLeftD
        '
        Me.btnLeftD.ImageOptions.Image = CType(resources.GetObject("btnLeftD.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLeftD.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnLeftD.Location = New System.Drawing.Point(214, 16)
        Me.btnLeftD.Name = "btnLeftD"
        Me.btnLeftD.Size = New System.Drawing.Size(20, 20)
        Me.btnLeftD.TabIndex = 113
        '
        'radRunView
        '
        Me.radRunView.EditValue = "Allocations"
        Me.radRunView.Location = New System.Drawing.Point(677, 0)
        Me.radRunView.MenuManager = Me.BarManager1
        Me.radRunView.Name = "radRunView"
        Me.radRunView.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Allocations", "Allocations"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Counts", "Counts")})
        Me.radRunView.Size = New System.Drawing.Size(117, 21)
        Me.radRunView.TabIndex = 111
        Me.radRunView.Visible = False
        '
        'ssUnknown
        '
        Me.ssUnknown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ssUnknown.Appearance.Options.UseTextOptions = True
        Me.ssUnknown.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ssUnknown.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ssUnknown.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ssUnknown.Location = New System.Drawing.Point(490, 359)
        Me.ssUnknown.Name = "ssUnknown"
        Me.ssUnknown.Size = New System.Drawing.Size(91, 16)
        Me.ssUnknown.TabIndex = 110
        Me.ssUnknown.Text = "Unknown"
        '
        'PictureEdit7
        '
        Me.PictureEdit7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit7.EditValue = CType(resources.GetObject("PictureEdit7.EditValue"), Object)
        Me.PictureEdit7.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit7.MenuManager = Me.BarManager1
        Me.PictureEdit7.Name = "PictureEdit7"
        Me.PictureEdit7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit7.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit7.TabIndex = 106
        '
        'txtDays
        '
        Me.txtDays.EditValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.txtDays.Location = New System.Drawing.Point(630, -1)
        Me.txtDays.MenuManager = Me.BarManager1
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDays.Properties.Mask.EditMask = "n0"
        Me.txtDays.Properties.MaxValue = New Decimal(New Integer() {28, 0, 0, 0})
        Me.txtDays.Properties.MinValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.txtDays.Size = New System.Drawing.Size(41, 20)
        Me.txtDays.TabIndex = 103
        Me.txtDays.Visible = False
        '
        'ssIsolate
        '
        Me.ssIsolate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ssIsolate.Appearance.Options.UseTextOptions = True
        Me.ssIsolate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ssIsolate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ssIsolate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ssIsolate.Location = New System.Drawing.Point(587, 359)
        Me.ssIsolate.Name = "ssIsolate"
        Me.ssIsolate.Size = New System.Drawing.Size(91, 16)
        Me.ssIsolate.TabIndex = 100
        Me.ssIsolate.Text = "Isolate"
        '
        'ssFemaleInSeason
        '
        Me.ssFemaleInSeason.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ssFemaleInSeason.Appearance.Options.UseTextOptions = True
        Me.ssFemaleInSeason.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ssFemaleInSeason.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ssFemaleInSeason.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ssFemaleInSeason.Location = New System.Drawing.Point(393, 359)
        Me.ssFemaleInSeason.Name = "ssFemaleInSeason"
        Me.ssFemaleInSeason.Size = New System.Drawing.Size(91, 16)
        Me.ssFemaleInSeason.TabIndex = 99
        Me.ssFemaleInSeason.Text = "Female In Season"
        '
        'ssFemaleSpey
        '
        Me.ssFemaleSpey.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ssFemaleSpey.Appearance.Options.UseTextOptions = True
        Me.ssFemaleSpey.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ssFemaleSpey.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ssFemaleSpey.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ssFemaleSpey.Location = New System.Drawing.Point(296, 359)
        Me.ssFemaleSpey.Name = "ssFemaleSpey"
        Me.ssFemaleSpey.Size = New System.Drawing.Size(91, 16)
        Me.ssFemaleSpey.TabIndex = 98
        Me.ssFemaleSpey.Text = "Female Spay."
        '
        'ssFemale
        '
        Me.ssFemale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ssFemale.Appearance.Options.UseTextOptions = True
        Me.ssFemale.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ssFemale.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ssFemale.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ssFemale.Location = New System.Drawing.Point(199, 359)
        Me.ssFemale.Name = "ssFemale"
        Me.ssFemale.Size = New System.Drawing.Size(91, 16)
        Me.ssFemale.TabIndex = 97
        Me.ssFemale.Text = "Female"
        '
        'ssMaleNeut
        '
        Me.ssMaleNeut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ssMaleNeut.Appearance.Options.UseTextOptions = True
        Me.ssMaleNeut.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ssMaleNeut.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ssMaleNeut.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ssMaleNeut.Location = New System.Drawing.Point(102, 359)
        Me.ssMaleNeut.Name = "ssMaleNeut"
        Me.ssMaleNeut.Size = New System.Drawing.Size(91, 16)
        Me.ssMaleNeut.TabIndex = 96
        Me.ssMaleNeut.Text = "Male Neut."
        '
        'ssMale
        '
        Me.ssMale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ssMale.Appearance.Options.UseTextOptions = True
        Me.ssMale.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ssMale.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ssMale.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ssMale.Location = New System.Drawing.Point(5, 359)
        Me.ssMale.Name = "ssMale"
        Me.ssMale.Size = New System.Drawing.Size(91, 16)
        Me.ssMale.TabIndex = 95
        Me.ssMale.Text = "Male"
        '
        'dtpDailyView
        '
        Me.dtpDailyView.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpDailyView.Location = New System.Drawing.Point(240, 16)
        Me.dtpDailyView.Name = "dtpDailyView"
        Me.dtpDailyView.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpDailyView.Properties.Appearance.Options.UseTextOptions = True
        Me.dtpDailyView.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dtpDailyView.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDailyView.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDailyView.Properties.EditValueChangedDelay = 1500
        Me.dtpDailyView.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpDailyView.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtpDailyView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtpDailyView.Size = New System.Drawing.Size(115, 20)
        Me.dtpDailyView.TabIndex = 90
        '
        'lblLeftMonth
        '
        Me.lblLeftMonth.Location = New System.Drawing.Point(161, 2)
        Me.lblLeftMonth.Name = "lblLeftMonth"
        Me.lblLeftMonth.Size = New System.Drawing.Size(30, 13)
        Me.lblLeftMonth.TabIndex = 5
        Me.lblLeftMonth.Text = "Month"
        Me.lblLeftMonth.Visible = False
        '
        'cmbDailyViewAnimal
        '
        Me.cmbDailyViewAnimal.Location = New System.Drawing.Point(37, 16)
        Me.cmbDailyViewAnimal.MenuManager = Me.BarManager1
        Me.cmbDailyViewAnimal.Name = "cmbDailyViewAnimal"
        Me.cmbDailyViewAnimal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDailyViewAnimal.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbDailyViewAnimal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbDailyViewAnimal.Size = New System.Drawing.Size(110, 20)
        Me.cmbDailyViewAnimal.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(5, 19)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "Show"
        '
        'PanelControl8
        '
        Me.PanelControl8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl8.Controls.Add(Me.txtCell)
        Me.PanelControl8.Controls.Add(Me.gcDaily)
        Me.PanelControl8.Controls.Add(Me.StandaloneBarDockControl8)
        Me.PanelControl8.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(770, 301)
        Me.PanelControl8.TabIndex = 0
        '
        'txtCell
        '
        Me.txtCell.Enabled = False
        Me.txtCell.Location = New System.Drawing.Point(352, 24)
        Me.txtCell.MenuManager = Me.BarManager1
        Me.txtCell.Name = "txtCell"
        Me.txtCell.Size = New System.Drawing.Size(76, 20)
        Me.txtCell.TabIndex = 10
        Me.txtCell.Visible = False
        '
        'gcDaily
        '
        Me.gcDaily.AllowDrop = True
        Me.gcDaily.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDaily.Location = New System.Drawing.Point(2, 32)
        Me.gcDaily.MainView = Me.viewDaily
        Me.gcDaily.Name = "gcDaily"
        Me.gcDaily.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.gcDaily.Size = New System.Drawing.Size(766, 267)
        Me.gcDaily.TabIndex = 71
        Me.gcDaily.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewDaily})
        '
        'viewDaily
        '
        Me.viewDaily.Appearance.HorzLine.BackColor = System.Drawing.Color.DarkGray
        Me.viewDaily.Appearance.HorzLine.Options.UseBackColor = True
        Me.viewDaily.Appearance.VertLine.BackColor = System.Drawing.Color.DarkGray
        Me.viewDaily.Appearance.VertLine.Options.UseBackColor = True
    End Sub

End Class
End Namespace
