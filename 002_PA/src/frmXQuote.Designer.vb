Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXQuote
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXQuote))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCustomer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtVat = New DevExpress.XtraEditors.TextEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.mnuRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuClearAll = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPreviewQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.popPreview = New DevExpress.XtraBars.BarCheckItem()
        Me.popEmail = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint = New DevExpress.XtraBars.BarCheckItem()
        Me.lblVat = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddExtra = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddService = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTax2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbTax1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblTax = New DevExpress.XtraEditors.LabelControl()
        Me.txtUnitPrice = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtraUnits = New DevExpress.XtraEditors.SpinEdit()
        Me.cmbDesc = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbRate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtServiceUnits = New DevExpress.XtraEditors.SpinEdit()
        Me.cmbAnimal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBreed = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblBreed = New DevExpress.XtraEditors.LabelControl()
        Me.cmbService = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbDaysNights = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtDays = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpLeaving = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpArriving = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.gcQuote = New DevExpress.XtraGrid.GridControl()
        Me.viewQuote = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editCost = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popPrint2 = New DevExpress.XtraBars.BarCheckItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cmbCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbTax2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTax1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtraUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAnimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBreed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbDaysNights.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpLeaving.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpLeaving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpArriving.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpArriving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcQuote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewQuote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.cmbCustomer)
        Me.PanelControl1.Controls.Add(Me.txtVat)
        Me.PanelControl1.Controls.Add(Me.lblVat)
        Me.PanelControl1.Controls.Add(Me.txtTotal)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.btnAddExtra)
        Me.PanelControl1.Controls.Add(Me.btnAddService)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(708, 367)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(43, 149)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl6.TabIndex = 131
        Me.LabelControl6.Text = "Customer"
        '
        'cmbCustomer
        '
        Me.cmbCustomer.Location = New System.Drawing.Point(95, 146)
        Me.cmbCustomer.Name = "cmbCustomer"
        Me.cmbCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomer.Size = New System.Drawing.Size(147, 20)
        Me.cmbCustomer.TabIndex = 130
        '
        'txtVat
        '
        Me.txtVat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVat.Location = New System.Drawing.Point(593, 316)
        Me.txtVat.MenuManager = Me.BarManager1
        Me.txtVat.Name = "txtVat"
        Me.txtVat.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVat.Size = New System.Drawing.Size(89, 20)
        Me.txtVat.TabIndex = 129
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuRemove, Me.mnuClearAll, Me.mnuReport, Me.mnuPreviewQuote, Me.BarStaticItem1, Me.popPreview, Me.popEmail, Me.popPrint, Me.popPrint2})
        Me.BarManager1.MaxItemId = 16
        '
        'barMenu
        '
        Me.barMenu.BarItemHorzIndent = 15
        Me.barMenu.BarName = "barMenu"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMenu.FloatLocation = New System.Drawing.Point(1410, 277)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuClearAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuReport)})
        Me.barMenu.OptionsBar.AllowQuickCustomization = False
        Me.barMenu.OptionsBar.DrawDragBorder = False
        Me.barMenu.OptionsBar.MultiLine = True
        Me.barMenu.OptionsBar.UseWholeRow = True
        Me.barMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barMenu.Text = "barMenu"
        '
        'mnuRemove
        '
        Me.mnuRemove.Caption = "Delete"
        Me.mnuRemove.Id = 0
        Me.mnuRemove.Name = "mnuRemove"
        '
        'mnuClearAll
        '
        Me.mnuClearAll.Caption = "Clear All"
        Me.mnuClearAll.Id = 1
        Me.mnuClearAll.Name = "mnuClearAll"
        '
        'mnuReport
        '
        Me.mnuReport.Caption = "Report"
        Me.mnuReport.Id = 4
        Me.mnuReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewQuote)})
        Me.mnuReport.Name = "mnuReport"
        '
        'mnuPreviewQuote
        '
        Me.mnuPreviewQuote.Caption = "Quote"
        Me.mnuPreviewQuote.Id = 5
        Me.mnuPreviewQuote.Name = "mnuPreviewQuote"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(694, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(732, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 422)
        Me.barDockControlBottom.Size = New System.Drawing.Size(732, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 422)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(732, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 422)
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "need for resize"
        Me.BarStaticItem1.Id = 6
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'popPreview
        '
        Me.popPreview.Caption = "Preview"
        Me.popPreview.Id = 12
        Me.popPreview.Name = "popPreview"
        '
        'popEmail
        '
        Me.popEmail.Caption = "Email"
        Me.popEmail.Id = 13
        Me.popEmail.Name = "popEmail"
        '
        'popPrint
        '
        Me.popPrint.Caption = "Print"
        Me.popPrint.Id = 14
        Me.popPrint.Name = "popPrint"
        '
        'lblVat
        '
        Me.lblVat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVat.Location = New System.Drawing.Point(544, 319)
        Me.lblVat.Name = "lblVat"
        Me.lblVat.Size = New System.Drawing.Size(43, 13)
        Me.lblVat.TabIndex = 128
        Me.lblVat.Text = "sales tax"
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.Location = New System.Drawing.Point(593, 342)
        Me.txtTotal.MenuManager = Me.BarManager1
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Size = New System.Drawing.Size(89, 20)
        Me.txtTotal.TabIndex = 127
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Location = New System.Drawing.Point(558, 345)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl13.TabIndex = 126
        Me.LabelControl13.Text = "Total"
        '
        'btnAddExtra
        '
        Me.btnAddExtra.Location = New System.Drawing.Point(478, 143)
        Me.btnAddExtra.Name = "btnAddExtra"
        Me.btnAddExtra.Size = New System.Drawing.Size(224, 25)
        Me.btnAddExtra.TabIndex = 125
        Me.btnAddExtra.Text = "Add Extra to Quote"
        '
        'btnAddService
        '
        Me.btnAddService.Location = New System.Drawing.Point(248, 143)
        Me.btnAddService.Name = "btnAddService"
        Me.btnAddService.Size = New System.Drawing.Size(224, 25)
        Me.btnAddService.TabIndex = 124
        Me.btnAddService.Text = "Add Service to Quote"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.cmbTax2)
        Me.GroupControl3.Controls.Add(Me.cmbTax1)
        Me.GroupControl3.Controls.Add(Me.lblTax)
        Me.GroupControl3.Controls.Add(Me.txtUnitPrice)
        Me.GroupControl3.Controls.Add(Me.txtExtraUnits)
        Me.GroupControl3.Controls.Add(Me.cmbDesc)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.LabelControl10)
        Me.GroupControl3.Controls.Add(Me.LabelControl12)
        Me.GroupControl3.Location = New System.Drawing.Point(478, 5)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(224, 132)
        Me.GroupControl3.TabIndex = 100
        Me.GroupControl3.Text = "Extras"
        '
        'cmbTax2
        '
        Me.cmbTax2.Location = New System.Drawing.Point(157, 103)
        Me.cmbTax2.MenuManager = Me.BarManager1
        Me.cmbTax2.Name = "cmbTax2"
        Me.cmbTax2.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbTax2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmbTax2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTax2.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbTax2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTax2.Size = New System.Drawing.Size(62, 20)
        Me.cmbTax2.TabIndex = 101
        '
        'cmbTax1
        '
        Me.cmbTax1.Location = New System.Drawing.Point(79, 103)
        Me.cmbTax1.MenuManager = Me.BarManager1
        Me.cmbTax1.Name = "cmbTax1"
        Me.cmbTax1.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbTax1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmbTax1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTax1.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbTax1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTax1.Size = New System.Drawing.Size(62, 20)
        Me.cmbTax1.TabIndex = 100
        '
        'lblTax
        '
        Me.lblTax.Location = New System.Drawing.Point(13, 106)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(60, 13)
        Me.lblTax.TabIndex = 99
        Me.lblTax.Text = "Sales Tax %"
        '
        'txtUnitPrice
        '
        Me.txtUnitPrice.Location = New System.Drawing.Point(79, 51)
        Me.txtUnitPrice.MenuManager = Me.BarManager1
        Me.txtUnitPrice.Name = "txtUnitPrice"
        Me.txtUnitPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUnitPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtUnitPrice.Properties.Mask.EditMask = "c"
        Me.txtUnitPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtUnitPrice.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtUnitPrice.Size = New System.Drawing.Size(73, 20)
        Me.txtUnitPrice.TabIndex = 98
        '
        'txtExtraUnits
        '
        Me.txtExtraUnits.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtExtraUnits.Location = New System.Drawing.Point(79, 77)
        Me.txtExtraUnits.MenuManager = Me.BarManager1
        Me.txtExtraUnits.Name = "txtExtraUnits"
        Me.txtExtraUnits.Properties.Appearance.Options.UseTextOptions = True
        Me.txtExtraUnits.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtExtraUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtExtraUnits.Properties.IsFloatValue = False
        Me.txtExtraUnits.Properties.Mask.EditMask = "N00"
        Me.txtExtraUnits.Size = New System.Drawing.Size(73, 20)
        Me.txtExtraUnits.TabIndex = 14
        '
        'cmbDesc
        '
        Me.cmbDesc.Location = New System.Drawing.Point(79, 25)
        Me.cmbDesc.MenuManager = Me.BarManager1
        Me.cmbDesc.Name = "cmbDesc"
        Me.cmbDesc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDesc.Size = New System.Drawing.Size(140, 20)
        Me.cmbDesc.TabIndex = 12
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(20, 28)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl9.TabIndex = 13
        Me.LabelControl9.Text = "Description"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(49, 80)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl10.TabIndex = 11
        Me.LabelControl10.Text = "Units"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(28, 54)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl12.TabIndex = 7
        Me.LabelControl12.Text = "Unit Price"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.cmbRate)
        Me.GroupControl2.Controls.Add(Me.txtServiceUnits)
        Me.GroupControl2.Controls.Add(Me.cmbAnimal)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.cmbBreed)
        Me.GroupControl2.Controls.Add(Me.lblBreed)
        Me.GroupControl2.Controls.Add(Me.cmbService)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Location = New System.Drawing.Point(248, 5)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(224, 132)
        Me.GroupControl2.TabIndex = 99
        Me.GroupControl2.Text = "Services"
        '
        'cmbRate
        '
        Me.cmbRate.EditValue = "Select rate..."
        Me.cmbRate.Enabled = False
        Me.cmbRate.Location = New System.Drawing.Point(110, 77)
        Me.cmbRate.MenuManager = Me.BarManager1
        Me.cmbRate.Name = "cmbRate"
        Me.cmbRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRate.Properties.Items.AddRange(New Object() {"Standard", "Peak", "Low"})
        Me.cmbRate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRate.Size = New System.Drawing.Size(89, 20)
        Me.cmbRate.TabIndex = 15
        '
        'txtServiceUnits
        '
        Me.txtServiceUnits.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtServiceUnits.Location = New System.Drawing.Point(60, 77)
        Me.txtServiceUnits.MenuManager = Me.BarManager1
        Me.txtServiceUnits.Name = "txtServiceUnits"
        Me.txtServiceUnits.Properties.Appearance.Options.UseTextOptions = True
        Me.txtServiceUnits.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtServiceUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtServiceUnits.Properties.IsFloatValue = False
        Me.txtServiceUnits.Properties.Mask.EditMask = "N00"
        Me.txtServiceUnits.Size = New System.Drawing.Size(44, 20)
        Me.txtServiceUnits.TabIndex = 14
        '
        'cmbAnimal
        '
        Me.cmbAnimal.Location = New System.Drawing.Point(60, 25)
        Me.cmbAnimal.MenuManager = Me.BarManager1
        Me.cmbAnimal.Name = "cmbAnimal"
        Me.cmbAnimal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAnimal.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbAnimal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAnimal.Size = New System.Drawing.Size(115, 20)
        Me.cmbAnimal.TabIndex = 12
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(23, 28)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl8.TabIndex = 13
        Me.LabelControl8.Text = "Animal"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(30, 80)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "Units"
        '
        'cmbBreed
        '
        Me.cmbBreed.Location = New System.Drawing.Point(60, 103)
        Me.cmbBreed.MenuManager = Me.BarManager1
        Me.cmbBreed.Name = "cmbBreed"
        Me.cmbBreed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBreed.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbBreed.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBreed.Size = New System.Drawing.Size(115, 20)
        Me.cmbBreed.TabIndex = 8
        '
        'lblBreed
        '
        Me.lblBreed.Location = New System.Drawing.Point(26, 106)
        Me.lblBreed.Name = "lblBreed"
        Me.lblBreed.Size = New System.Drawing.Size(28, 13)
        Me.lblBreed.TabIndex = 9
        Me.lblBreed.Text = "Breed"
        '
        'cmbService
        '
        Me.cmbService.Location = New System.Drawing.Point(60, 51)
        Me.cmbService.MenuManager = Me.BarManager1
        Me.cmbService.Name = "cmbService"
        Me.cmbService.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbService.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbService.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbService.Size = New System.Drawing.Size(115, 20)
        Me.cmbService.TabIndex = 6
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 54)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Service"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.cmbDaysNights)
        Me.GroupControl1.Controls.Add(Me.cmbType)
        Me.GroupControl1.Controls.Add(Me.txtDays)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.dtpLeaving)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.dtpArriving)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(237, 132)
        Me.GroupControl1.TabIndex = 98
        Me.GroupControl1.Text = "Dates"
        '
        'cmbDaysNights
        '
        Me.cmbDaysNights.Location = New System.Drawing.Point(135, 103)
        Me.cmbDaysNights.MenuManager = Me.BarManager1
        Me.cmbDaysNights.Name = "cmbDaysNights"
        Me.cmbDaysNights.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDaysNights.Properties.Items.AddRange(New Object() {"Days", "Nights"})
        Me.cmbDaysNights.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDaysNights.Size = New System.Drawing.Size(70, 20)
        Me.cmbDaysNights.TabIndex = 98
        '
        'cmbType
        '
        Me.cmbType.Location = New System.Drawing.Point(90, 25)
        Me.cmbType.MenuManager = Me.BarManager1
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbType.Size = New System.Drawing.Size(115, 20)
        Me.cmbType.TabIndex = 4
        '
        'txtDays
        '
        Me.txtDays.Location = New System.Drawing.Point(90, 103)
        Me.txtDays.MenuManager = Me.BarManager1
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDays.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDays.Properties.ReadOnly = True
        Me.txtDays.Size = New System.Drawing.Size(39, 20)
        Me.txtDays.TabIndex = 97
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(20, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Booking Type"
        '
        'dtpLeaving
        '
        Me.dtpLeaving.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpLeaving.Location = New System.Drawing.Point(90, 77)
        Me.dtpLeaving.Name = "dtpLeaving"
        Me.dtpLeaving.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpLeaving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpLeaving.Properties.EditValueChangedDelay = 1500
        Me.dtpLeaving.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpLeaving.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpLeaving.Size = New System.Drawing.Size(115, 20)
        Me.dtpLeaving.TabIndex = 96
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(47, 80)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Leaving"
        '
        'dtpArriving
        '
        Me.dtpArriving.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpArriving.Location = New System.Drawing.Point(90, 51)
        Me.dtpArriving.Name = "dtpArriving"
        Me.dtpArriving.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpArriving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpArriving.Properties.EditValueChangedDelay = 1500
        Me.dtpArriving.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpArriving.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpArriving.Size = New System.Drawing.Size(115, 20)
        Me.dtpArriving.TabIndex = 95
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(47, 54)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "Arriving"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.gcQuote)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(5, 182)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(698, 128)
        Me.PanelControl2.TabIndex = 0
        '
        'gcQuote
        '
        Me.gcQuote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcQuote.Location = New System.Drawing.Point(2, 32)
        Me.gcQuote.MainView = Me.viewQuote
        Me.gcQuote.MenuManager = Me.BarManager1
        Me.gcQuote.Name = "gcQuote"
        Me.gcQuote.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editCost})
        Me.gcQuote.Size = New System.Drawing.Size(694, 94)
        Me.gcQuote.TabIndex = 1
        Me.gcQuote.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewQuote})
        '
        'viewQuote
        '
        Me.viewQuote.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.viewQuote.GridControl = Me.gcQuote
        Me.viewQuote.Name = "viewQuote"
        Me.viewQuote.OptionsBehavior.Editable = False
        Me.viewQuote.OptionsCustomization.AllowFilter = False
        Me.viewQuote.OptionsMenu.EnableColumnMenu = False
        Me.viewQuote.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewQuote.OptionsView.ColumnAutoWidth = False
        Me.viewQuote.OptionsView.ShowGroupPanel = False
        Me.viewQuote.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Animal"
        Me.GridColumn1.FieldName = "spec_desc"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Detail"
        Me.GridColumn2.FieldName = "detail"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Units"
        Me.GridColumn3.FieldName = "units"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Service"
        Me.GridColumn4.FieldName = "srv_code"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.Caption = "Cost"
        Me.GridColumn5.ColumnEdit = Me.editCost
        Me.GridColumn5.FieldName = "cost"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'editCost
        '
        Me.editCost.Appearance.Options.UseTextOptions = True
        Me.editCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.editCost.AutoHeight = False
        Me.editCost.Mask.EditMask = "c"
        Me.editCost.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.editCost.Mask.UseMaskAsDisplayFormat = True
        Me.editCost.Name = "editCost"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(655, 385)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(65, 25)
        Me.btnClose.TabIndex = 119
        Me.btnClose.Text = "Close"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.popEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'popPrint2
        '
        Me.popPrint2.Caption = "Print x 2"
        Me.popPrint2.Id = 15
        Me.popPrint2.Name = "popPrint2"
        '
        'frmXQuote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(732, 422)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(748, 460)
        Me.Name = "frmXQuote"
        Me.Text = "Quick Quote"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cmbCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.cmbTax2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTax1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtraUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.cmbRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAnimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBreed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cmbDaysNights.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpLeaving.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpLeaving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpArriving.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpArriving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcQuote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewQuote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcQuote As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewQuote As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    Friend WithEvents mnuRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuClearAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtExtraUnits As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmbDesc As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtServiceUnits As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmbAnimal As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBreed As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblBreed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbService As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDays As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dtpLeaving As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpArriving As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnAddService As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtUnitPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAddExtra As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbTax2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbTax1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblTax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mnuReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPreviewQuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents editCost As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCustomer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbDaysNights As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents popPreview As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents cmbRate As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents popPrint2 As DevExpress.XtraBars.BarCheckItem

End Class
End Namespace
