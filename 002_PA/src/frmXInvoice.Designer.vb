Namespace PA
Partial Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXInvoice))
        Me.grpMain = New DevExpress.XtraEditors.GroupControl()
        Me.dtpInvDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnNextInvNo = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDiscAmount = New DevExpress.XtraEditors.TextEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssBalance = New DevExpress.XtraBars.BarStaticItem()
        Me.ssNet = New DevExpress.XtraBars.BarStaticItem()
        Me.ssTax1 = New DevExpress.XtraBars.BarStaticItem()
        Me.ssTax2 = New DevExpress.XtraBars.BarStaticItem()
        Me.ssSurcharges = New DevExpress.XtraBars.BarStaticItem()
        Me.ssSaveBooking = New DevExpress.XtraBars.BarStaticItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.mnuExtras = New DevExpress.XtraBars.BarSubItem()
        Me.mnuExtrasAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuExtrasModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuExtrasRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPreviewInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreviewAck = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreviewConf = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreviewContract = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreviewStatement = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreviewMSWord = New DevExpress.XtraBars.BarListItem()
        Me.mnuPreviewRTF = New DevExpress.XtraBars.BarListItem()
        Me.mnuPreviewCustom = New DevExpress.XtraBars.BarListItem()
        Me.mnuPayments = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPaymentsAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPaymentsList = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPaidInFull = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPaymentsPaidInFull = New DevExpress.XtraBars.BarListItem()
        Me.mnuPaidInFullQuick = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarListItem1 = New DevExpress.XtraBars.BarListItem()
        Me.popPreview = New DevExpress.XtraBars.BarCheckItem()
        Me.popEmail = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint2 = New DevExpress.XtraBars.BarCheckItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.txtDiscPercent = New DevExpress.XtraEditors.TextEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.txtInvNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalDue = New DevExpress.XtraEditors.TextEdit()
        Me.txtPaid = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtVAT = New DevExpress.XtraEditors.TextEdit()
        Me.txtDiscountTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtBkNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblVAT = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblBkNo = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gcInvoice = New DevExpress.XtraGrid.GridControl()
        Me.viewInvoice = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPetName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPeakLow = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbBkStatusNew = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.grpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMain.SuspendLayout()
        CType(Me.dtpInvDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpInvDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtDiscAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiscPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiscountTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBkNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBkStatusNew.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpMain
        '
        Me.grpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMain.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpMain.AppearanceCaption.Options.UseFont = True
        Me.grpMain.Controls.Add(Me.dtpInvDate)
        Me.grpMain.Controls.Add(Me.btnNextInvNo)
        Me.grpMain.Controls.Add(Me.GroupControl2)
        Me.grpMain.Controls.Add(Me.txtInvNo)
        Me.grpMain.Controls.Add(Me.txtTotalDue)
        Me.grpMain.Controls.Add(Me.txtPaid)
        Me.grpMain.Controls.Add(Me.txtTotal)
        Me.grpMain.Controls.Add(Me.txtVAT)
        Me.grpMain.Controls.Add(Me.txtDiscountTotal)
        Me.grpMain.Controls.Add(Me.txtSubTotal)
        Me.grpMain.Controls.Add(Me.txtBkNo)
        Me.grpMain.Controls.Add(Me.LabelControl9)
        Me.grpMain.Controls.Add(Me.LabelControl8)
        Me.grpMain.Controls.Add(Me.LabelControl7)
        Me.grpMain.Controls.Add(Me.LabelControl6)
        Me.grpMain.Controls.Add(Me.lblVAT)
        Me.grpMain.Controls.Add(Me.LabelControl4)
        Me.grpMain.Controls.Add(Me.LabelControl3)
        Me.grpMain.Controls.Add(Me.LabelControl2)
        Me.grpMain.Controls.Add(Me.lblBkNo)
        Me.grpMain.Controls.Add(Me.PanelControl1)
        Me.grpMain.Location = New System.Drawing.Point(12, 12)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(742, 291)
        Me.grpMain.TabIndex = 0
        Me.grpMain.Text = "booking type"
        '
        'dtpInvDate
        '
        Me.dtpInvDate.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpInvDate.Location = New System.Drawing.Point(619, 31)
        Me.dtpInvDate.Name = "dtpInvDate"
        Me.dtpInvDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpInvDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpInvDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpInvDate.Size = New System.Drawing.Size(115, 20)
        Me.dtpInvDate.TabIndex = 3
        '
        'btnNextInvNo
        '
        Me.btnNextInvNo.Location = New System.Drawing.Point(400, 31)
        Me.btnNextInvNo.Name = "btnNextInvNo"
        Me.btnNextInvNo.Size = New System.Drawing.Size(83, 20)
        Me.btnNextInvNo.TabIndex = 2
        Me.btnNextInvNo.Text = "Next Inv. No."
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.txtDiscAmount)
        Me.GroupControl2.Controls.Add(Me.txtDiscPercent)
        Me.GroupControl2.Controls.Add(Me.RadioGroup1)
        Me.GroupControl2.Location = New System.Drawing.Point(7, 208)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(217, 78)
        Me.GroupControl2.TabIndex = 20
        Me.GroupControl2.Text = "Discount"
        '
        'txtDiscAmount
        '
        Me.txtDiscAmount.Enabled = False
        Me.txtDiscAmount.Location = New System.Drawing.Point(140, 27)
        Me.txtDiscAmount.MenuManager = Me.BarManager1
        Me.txtDiscAmount.Name = "txtDiscAmount"
        Me.txtDiscAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiscAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDiscAmount.Properties.Mask.EditMask = "c"
        Me.txtDiscAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiscAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDiscAmount.Size = New System.Drawing.Size(60, 20)
        Me.txtDiscAmount.TabIndex = 7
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuExtras, Me.mnuPayments, Me.mnuReport, Me.mnuExtrasAdd, Me.mnuExtrasModify, Me.mnuExtrasRemove, Me.mnuPaymentsList, Me.mnuPreviewInvoice, Me.mnuPreviewAck, Me.mnuPreviewConf, Me.mnuPreviewStatement, Me.ssBalance, Me.ssNet, Me.ssTax1, Me.ssTax2, Me.ssSaveBooking, Me.mnuPreviewCustom, Me.mnuPreviewRTF, Me.mnuPreviewMSWord, Me.mnuPaidInFull, Me.BarListItem1, Me.mnuPaymentsPaidInFull, Me.mnuPaymentsAdd, Me.mnuPaidInFullQuick, Me.ssSurcharges, Me.popPreview, Me.popEmail, Me.popPrint, Me.mnuNotes, Me.popPrint2, Me.mnuPreviewContract})
        Me.BarManager1.MaxItemId = 57
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barStatus.FloatLocation = New System.Drawing.Point(1334, 543)
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssBalance), New DevExpress.XtraBars.LinkPersistInfo(Me.ssNet), New DevExpress.XtraBars.LinkPersistInfo(Me.ssTax1), New DevExpress.XtraBars.LinkPersistInfo(Me.ssTax2), New DevExpress.XtraBars.LinkPersistInfo(Me.ssSurcharges), New DevExpress.XtraBars.LinkPersistInfo(Me.ssSaveBooking)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.barStatus.Text = "barStatus"
        '
        'ssBalance
        '
        Me.ssBalance.Caption = "Customer Balance (000.00)"
        Me.ssBalance.Id = 17
        Me.ssBalance.Name = "ssBalance"
        '
        'ssNet
        '
        Me.ssNet.Caption = "Net (000.00)"
        Me.ssNet.Id = 18
        Me.ssNet.Name = "ssNet"
        '
        'ssTax1
        '
        Me.ssTax1.Caption = "VAT (000.00)"
        Me.ssTax1.Id = 19
        Me.ssTax1.Name = "ssTax1"
        '
        'ssTax2
        '
        Me.ssTax2.Caption = "VAT2 (000.00)"
        Me.ssTax2.Id = 20
        Me.ssTax2.Name = "ssTax2"
        '
        'ssSurcharges
        '
        Me.ssSurcharges.Caption = "Surcharges (000.00)"
        Me.ssSurcharges.Id = 32
        Me.ssSurcharges.Name = "ssSurcharges"
        '
        'ssSaveBooking
        '
        Me.ssSaveBooking.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ssSaveBooking.Caption = "Saving booking ..."
        Me.ssSaveBooking.Id = 22
        Me.ssSaveBooking.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.ssSaveBooking.ItemAppearance.Normal.Options.UseForeColor = True
        Me.ssSaveBooking.Name = "ssSaveBooking"
        Me.ssSaveBooking.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 340)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(766, 26)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barMenu
        '
        Me.barMenu.BarItemHorzIndent = 15
        Me.barMenu.BarName = "barMenu"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMenu.FloatLocation = New System.Drawing.Point(1358, 222)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExtras), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuReport), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPayments), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPaidInFull), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPaidInFullQuick), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNotes, True)})
        Me.barMenu.OptionsBar.AllowQuickCustomization = False
        Me.barMenu.OptionsBar.DisableClose = True
        Me.barMenu.OptionsBar.DisableCustomization = True
        Me.barMenu.OptionsBar.DrawDragBorder = False
        Me.barMenu.OptionsBar.UseWholeRow = True
        Me.barMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barMenu.Text = "barMenu"
        '
        'mnuExtras
        '
        Me.mnuExtras.Caption = "Extras"
        Me.mnuExtras.CausesValidation = True
        Me.mnuExtras.Id = 0
        Me.mnuExtras.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExtrasAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExtrasModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExtrasRemove)})
        Me.mnuExtras.Name = "mnuExtras"
        '
        'mnuExtrasAdd
        '
        Me.mnuExtrasAdd.Caption = "Add"
        Me.mnuExtrasAdd.Id = 4
        Me.mnuExtrasAdd.Name = "mnuExtrasAdd"
        '
        'mnuExtrasModify
        '
        Me.mnuExtrasModify.Caption = "Modify"
        Me.mnuExtrasModify.Id = 5
        Me.mnuExtrasModify.Name = "mnuExtrasModify"
        '
        'mnuExtrasRemove
        '
        Me.mnuExtrasRemove.Caption = "Delete"
        Me.mnuExtrasRemove.Id = 6
        Me.mnuExtrasRemove.Name = "mnuExtrasRemove"
        '
        'mnuReport
        '
        Me.mnuReport.Caption = "Report"
        Me.mnuReport.CausesValidation = True
        Me.mnuReport.Id = 3
        Me.mnuReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewAck), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewConf), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewContract), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewStatement), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewMSWord), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewCustom)})
        Me.mnuReport.Name = "mnuReport"
        '
        'mnuPreviewInvoice
        '
        Me.mnuPreviewInvoice.Caption = "Invoice"
        Me.mnuPreviewInvoice.Id = 13
        Me.mnuPreviewInvoice.Name = "mnuPreviewInvoice"
        '
        'mnuPreviewAck
        '
        Me.mnuPreviewAck.Caption = "Acknowledgement"
        Me.mnuPreviewAck.Id = 14
        Me.mnuPreviewAck.Name = "mnuPreviewAck"
        '
        'mnuPreviewConf
        '
        Me.mnuPreviewConf.Caption = "Confirmation"
        Me.mnuPreviewConf.Id = 15
        Me.mnuPreviewConf.Name = "mnuPreviewConf"
        '
        'mnuPreviewContract
        '
        Me.mnuPreviewContract.Caption = "Contract"
        Me.mnuPreviewContract.Id = 56
        Me.mnuPreviewContract.Name = "mnuPreviewContract"
        '
        'mnuPreviewStatement
        '
        Me.mnuPreviewStatement.Caption = "Statement"
        Me.mnuPreviewStatement.Id = 16
        Me.mnuPreviewStatement.Name = "mnuPreviewStatement"
        '
        'mnuPreviewMSWord
        '
        Me.mnuPreviewMSWord.Caption = "MSWord"
        Me.mnuPreviewMSWord.Id = 25
        Me.mnuPreviewMSWord.Name = "mnuPreviewMSWord"
        '
        'mnuPreviewRTF
        '
        Me.mnuPreviewRTF.Caption = "RTF"
        Me.mnuPreviewRTF.Id = 24
        Me.mnuPreviewRTF.Name = "mnuPreviewRTF"
        '
        'mnuPreviewCustom
        '
        Me.mnuPreviewCustom.Caption = "Custom"
        Me.mnuPreviewCustom.Id = 23
        Me.mnuPreviewCustom.Name = "mnuPreviewCustom"
        '
        'mnuPayments
        '
        Me.mnuPayments.Caption = "Payments"
        Me.mnuPayments.CausesValidation = True
        Me.mnuPayments.Id = 1
        Me.mnuPayments.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPaymentsAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPaymentsList)})
        Me.mnuPayments.Name = "mnuPayments"
        '
        'mnuPaymentsAdd
        '
        Me.mnuPaymentsAdd.Caption = "Add"
        Me.mnuPaymentsAdd.Id = 30
        Me.mnuPaymentsAdd.Name = "mnuPaymentsAdd"
        '
        'mnuPaymentsList
        '
        Me.mnuPaymentsList.Caption = "List"
        Me.mnuPaymentsList.Id = 8
        Me.mnuPaymentsList.Name = "mnuPaymentsList"
        '
        'mnuPaidInFull
        '
        Me.mnuPaidInFull.Caption = "Paid in Full"
        Me.mnuPaidInFull.Id = 27
        Me.mnuPaidInFull.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPaymentsPaidInFull)})
        Me.mnuPaidInFull.Name = "mnuPaidInFull"
        '
        'mnuPaymentsPaidInFull
        '
        Me.mnuPaymentsPaidInFull.Caption = "payment types"
        Me.mnuPaymentsPaidInFull.Id = 29
        Me.mnuPaymentsPaidInFull.Name = "mnuPaymentsPaidInFull"
        '
        'mnuPaidInFullQuick
        '
        Me.mnuPaidInFullQuick.Caption = "Paid in Full (Credit Card)"
        Me.mnuPaidInFullQuick.Id = 31
        Me.mnuPaidInFullQuick.Name = "mnuPaidInFullQuick"
        '
        'mnuNotes
        '
        Me.mnuNotes.Caption = "Notes"
        Me.mnuNotes.Id = 53
        Me.mnuNotes.Name = "mnuNotes"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(728, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(766, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 366)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(766, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 366)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(766, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 366)
        '
        'BarListItem1
        '
        Me.BarListItem1.Caption = "x"
        Me.BarListItem1.Id = 28
        Me.BarListItem1.Name = "BarListItem1"
        '
        'popPreview
        '
        Me.popPreview.Caption = "Preview"
        Me.popPreview.Id = 50
        Me.popPreview.Name = "popPreview"
        '
        'popEmail
        '
        Me.popEmail.Caption = "Email"
        Me.popEmail.Id = 51
        Me.popEmail.Name = "popEmail"
        '
        'popPrint
        '
        Me.popPrint.Caption = "Print"
        Me.popPrint.Id = 52
        Me.popPrint.Name = "popPrint"
        '
        'popPrint2
        '
        Me.popPrint2.Caption = "Print x 2"
        Me.popPrint2.Id = 55
        Me.popPrint2.Name = "popPrint2"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Confirmed"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'txtDiscPercent
        '
        Me.txtDiscPercent.Enabled = False
        Me.txtDiscPercent.Location = New System.Drawing.Point(140, 52)
        Me.txtDiscPercent.MenuManager = Me.BarManager1
        Me.txtDiscPercent.Name = "txtDiscPercent"
        Me.txtDiscPercent.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiscPercent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDiscPercent.Properties.Mask.EditMask = "F2"
        Me.txtDiscPercent.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiscPercent.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDiscPercent.Size = New System.Drawing.Size(60, 20)
        Me.txtDiscPercent.TabIndex = 9
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 20)
        Me.RadioGroup1.MenuManager = Me.BarManager1
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Amount", "Amount Discount"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Percent", "Percent Discount")})
        Me.RadioGroup1.Size = New System.Drawing.Size(213, 56)
        Me.RadioGroup1.TabIndex = 13
        '
        'txtInvNo
        '
        Me.txtInvNo.Location = New System.Drawing.Point(300, 31)
        Me.txtInvNo.MenuManager = Me.BarManager1
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtInvNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtInvNo.Size = New System.Drawing.Size(98, 20)
        Me.txtInvNo.TabIndex = 1
        '
        'txtTotalDue
        '
        Me.txtTotalDue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDue.Location = New System.Drawing.Point(636, 257)
        Me.txtTotalDue.MenuManager = Me.BarManager1
        Me.txtTotalDue.Name = "txtTotalDue"
        Me.txtTotalDue.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalDue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalDue.Properties.Mask.EditMask = "C"
        Me.txtTotalDue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalDue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotalDue.Properties.ReadOnly = True
        Me.txtTotalDue.Size = New System.Drawing.Size(98, 20)
        Me.txtTotalDue.TabIndex = 18
        '
        'txtPaid
        '
        Me.txtPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPaid.Location = New System.Drawing.Point(636, 231)
        Me.txtPaid.MenuManager = Me.BarManager1
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPaid.Properties.Mask.EditMask = "C"
        Me.txtPaid.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPaid.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPaid.Properties.ReadOnly = True
        Me.txtPaid.Size = New System.Drawing.Size(98, 20)
        Me.txtPaid.TabIndex = 17
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.Location = New System.Drawing.Point(636, 205)
        Me.txtTotal.MenuManager = Me.BarManager1
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.Mask.EditMask = "C"
        Me.txtTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotal.Properties.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(98, 20)
        Me.txtTotal.TabIndex = 16
        '
        'txtVAT
        '
        Me.txtVAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVAT.Location = New System.Drawing.Point(437, 257)
        Me.txtVAT.MenuManager = Me.BarManager1
        Me.txtVAT.Name = "txtVAT"
        Me.txtVAT.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVAT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVAT.Properties.Mask.EditMask = "C"
        Me.txtVAT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtVAT.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtVAT.Properties.ReadOnly = True
        Me.txtVAT.Size = New System.Drawing.Size(98, 20)
        Me.txtVAT.TabIndex = 15
        '
        'txtDiscountTotal
        '
        Me.txtDiscountTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDiscountTotal.Location = New System.Drawing.Point(437, 231)
        Me.txtDiscountTotal.MenuManager = Me.BarManager1
        Me.txtDiscountTotal.Name = "txtDiscountTotal"
        Me.txtDiscountTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiscountTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDiscountTotal.Properties.Mask.EditMask = "C"
        Me.txtDiscountTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiscountTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDiscountTotal.Properties.ReadOnly = True
        Me.txtDiscountTotal.Size = New System.Drawing.Size(98, 20)
        Me.txtDiscountTotal.TabIndex = 14
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubTotal.Location = New System.Drawing.Point(437, 205)
        Me.txtSubTotal.MenuManager = Me.BarManager1
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSubTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSubTotal.Properties.Mask.EditMask = "C"
        Me.txtSubTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSubTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtSubTotal.Properties.ReadOnly = True
        Me.txtSubTotal.Size = New System.Drawing.Size(98, 20)
        Me.txtSubTotal.TabIndex = 13
        '
        'txtBkNo
        '
        Me.txtBkNo.Location = New System.Drawing.Point(76, 31)
        Me.txtBkNo.MenuManager = Me.BarManager1
        Me.txtBkNo.Name = "txtBkNo"
        Me.txtBkNo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBkNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtBkNo.Properties.ReadOnly = True
        Me.txtBkNo.Size = New System.Drawing.Size(98, 20)
        Me.txtBkNo.TabIndex = 0
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(239, 34)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl9.TabIndex = 9
        Me.LabelControl9.Text = "Invoice No."
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(552, 34)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl8.TabIndex = 8
        Me.LabelControl8.Text = "Invoice Date"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(386, 208)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl7.TabIndex = 7
        Me.LabelControl7.Text = "Sub Total"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(390, 234)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl6.TabIndex = 6
        Me.LabelControl6.Text = "Discount"
        '
        'lblVAT
        '
        Me.lblVAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVAT.Location = New System.Drawing.Point(385, 260)
        Me.lblVAT.Name = "lblVAT"
        Me.lblVAT.Size = New System.Drawing.Size(46, 13)
        Me.lblVAT.TabIndex = 5
        Me.lblVAT.Text = "Sales Tax"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Location = New System.Drawing.Point(568, 208)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Invoice Total"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(570, 234)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Amount Paid"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(575, 260)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "TOTAL DUE"
        '
        'lblBkNo
        '
        Me.lblBkNo.Location = New System.Drawing.Point(19, 34)
        Me.lblBkNo.Name = "lblBkNo"
        Me.lblBkNo.Size = New System.Drawing.Size(51, 13)
        Me.lblBkNo.TabIndex = 1
        Me.lblBkNo.Text = "Booking ID"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.gcInvoice)
        Me.PanelControl1.Controls.Add(Me.cmbBkStatusNew)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(5, 66)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(732, 133)
        Me.PanelControl1.TabIndex = 0
        '
        'gcInvoice
        '
        Me.gcInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInvoice.Location = New System.Drawing.Point(2, 32)
        Me.gcInvoice.MainView = Me.viewInvoice
        Me.gcInvoice.Name = "gcInvoice"
        Me.gcInvoice.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.gcInvoice.Size = New System.Drawing.Size(728, 99)
        Me.gcInvoice.TabIndex = 5
        Me.gcInvoice.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewInvoice})
        '
        'viewInvoice
        '
        Me.viewInvoice.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPetName, Me.GridColumn2, Me.GridColumn3, Me.colPeakLow, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13})
        Me.viewInvoice.GridControl = Me.gcInvoice
        Me.viewInvoice.Name = "viewInvoice"
        Me.viewInvoice.OptionsCustomization.AllowFilter = False
        Me.viewInvoice.OptionsMenu.EnableColumnMenu = False
        Me.viewInvoice.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewInvoice.OptionsView.ColumnAutoWidth = False
        Me.viewInvoice.OptionsView.ShowGroupPanel = False
        Me.viewInvoice.OptionsView.ShowIndicator = False
        '
        'colPetName
        '
        Me.colPetName.Caption = "Pet"
        Me.colPetName.FieldName = "pet_name"
        Me.colPetName.Name = "colPetName"
        Me.colPetName.OptionsColumn.AllowEdit = False
        Me.colPetName.Visible = True
        Me.colPetName.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Animal"
        Me.GridColumn2.FieldName = "spec_desc"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.FieldName = "srv_code"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'colPeakLow
        '
        Me.colPeakLow.Caption = "Rate"
        Me.colPeakLow.FieldName = "ii_peak"
        Me.colPeakLow.Name = "colPeakLow"
        Me.colPeakLow.OptionsColumn.AllowEdit = False
        Me.colPeakLow.Visible = True
        Me.colPeakLow.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.Caption = "Price per Unit"
        Me.GridColumn5.DisplayFormat.FormatString = "C"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "ii_rate"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Units"
        Me.GridColumn6.DisplayFormat.FormatString = "0"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "ii_units"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "Cost"
        Me.GridColumn7.DisplayFormat.FormatString = "C"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "ii_cost"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "% Discount"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn8.DisplayFormat.FormatString = "F2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "ii_discount"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "F2"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Type"
        Me.GridColumn9.FieldName = "ii_type"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "ii_vat_percentage"
        Me.GridColumn10.FieldName = "ii_vat_percentage"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "ii_vat_amount"
        Me.GridColumn11.FieldName = "ii_vat_amount"
        Me.GridColumn11.Name = "GridColumn11"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "ii_vat2_percentage"
        Me.GridColumn12.FieldName = "ii_vat2_percentage"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "ii_vat2_amount"
        Me.GridColumn13.FieldName = "ii_vat2_amount"
        Me.GridColumn13.Name = "GridColumn13"
        '
        'cmbBkStatusNew
        '
        Me.cmbBkStatusNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBkStatusNew.Location = New System.Drawing.Point(612, 5)
        Me.cmbBkStatusNew.Name = "cmbBkStatusNew"
        Me.cmbBkStatusNew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBkStatusNew.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Booking", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Confirmed", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cancelled", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("No Show", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Provisional", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Stand By", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Online", "O", 6)})
        Me.cmbBkStatusNew.Properties.SmallImages = Me.ImageCollection1
        Me.cmbBkStatusNew.Size = New System.Drawing.Size(115, 20)
        Me.cmbBkStatusNew.TabIndex = 21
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
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(689, 309)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.ImageOptions.Image = CType(resources.GetObject("btnBack.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(547, 309)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(65, 25)
        Me.btnBack.TabIndex = 10
        Me.btnBack.Text = "Back"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(618, 309)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(65, 25)
        Me.btnNext.TabIndex = 11
        Me.btnNext.Text = "Finish"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.popEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'PrintDocument1
        '
        '
        'frmXInvoice
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(766, 366)
        Me.Controls.Add(Me.StandaloneBarDockControl2)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.grpMain)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(782, 404)
        Me.Name = "frmXInvoice"
        Me.Text = "frmXInvoice"
        CType(Me.grpMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMain.ResumeLayout(False)
        Me.grpMain.PerformLayout()
        CType(Me.dtpInvDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpInvDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtDiscAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiscPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiscountTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBkNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBkStatusNew.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
