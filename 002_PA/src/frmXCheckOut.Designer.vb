Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXCheckOut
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXCheckOut))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.memoInventory = New DevExpress.XtraEditors.MemoExEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.btnBalance = New DevExpress.XtraBars.BarButtonItem()
        Me.ssPetWarning = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnNextInvNo = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInvNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpInvDate = New DevExpress.XtraEditors.DateEdit()
        Me.sfCheckIn = New DevExpress.XtraEditors.GroupControl()
        Me.dtpCheckOut = New DevExpress.XtraEditors.DateEdit()
        Me.dteCheckOut = New DevExpress.XtraEditors.TimeEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.btnNotes = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCheckOut = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtPhones = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCustomer = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCustName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtTotalDue = New DevExpress.XtraEditors.TextEdit()
        Me.txtPaid = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnInvoice = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.memoInventory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpInvDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpInvDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfCheckIn.SuspendLayout()
        CType(Me.dtpCheckOut.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCheckOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteCheckOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtPhones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtTotalDue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.memoInventory)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 89)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(571, 51)
        Me.PanelControl1.TabIndex = 109
        '
        'memoInventory
        '
        Me.memoInventory.Location = New System.Drawing.Point(93, 15)
        Me.memoInventory.MenuManager = Me.BarManager1
        Me.memoInventory.Name = "memoInventory"
        Me.memoInventory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.memoInventory.Properties.ReadOnly = True
        Me.memoInventory.Properties.ShowIcon = False
        Me.memoInventory.Size = New System.Drawing.Size(375, 20)
        Me.memoInventory.TabIndex = 2
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barStatus})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ssPetWarning, Me.btnBalance})
        Me.BarManager1.MaxItemId = 3
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnBalance), New DevExpress.XtraBars.LinkPersistInfo(Me.ssPetWarning)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        '
        'btnBalance
        '
        Me.btnBalance.Caption = "Customer Balance 000.00"
        Me.btnBalance.Id = 2
        Me.btnBalance.Name = "btnBalance"
        ToolTipItem1.Text = "Click here to goto Invoice screen."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnBalance.SuperTip = SuperToolTip1
        '
        'ssPetWarning
        '
        Me.ssPetWarning.Caption = "Pet Warning"
        Me.ssPetWarning.Id = 1
        Me.ssPetWarning.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.ssPetWarning.ItemAppearance.Normal.Options.UseForeColor = True
        Me.ssPetWarning.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.ssPetWarning.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ssPetWarning.Name = "ssPetWarning"
        Me.ssPetWarning.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(594, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 482)
        Me.barDockControlBottom.Size = New System.Drawing.Size(594, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 482)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(594, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 482)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(39, 18)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Inventory"
        '
        'btnNextInvNo
        '
        Me.btnNextInvNo.Enabled = False
        Me.btnNextInvNo.Location = New System.Drawing.Point(185, 60)
        Me.btnNextInvNo.Name = "btnNextInvNo"
        Me.btnNextInvNo.Size = New System.Drawing.Size(79, 20)
        Me.btnNextInvNo.TabIndex = 12
        Me.btnNextInvNo.Text = "Next Inv. No."
        '
        'txtInvNo
        '
        Me.txtInvNo.Location = New System.Drawing.Point(81, 60)
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Properties.ReadOnly = True
        Me.txtInvNo.Size = New System.Drawing.Size(98, 20)
        Me.txtInvNo.TabIndex = 11
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(20, 63)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl2.TabIndex = 85
        Me.LabelControl2.Text = "Invoice No."
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(14, 37)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl1.TabIndex = 84
        Me.LabelControl1.Text = "Invoice Date"
        '
        'dtpInvDate
        '
        Me.dtpInvDate.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpInvDate.Location = New System.Drawing.Point(81, 34)
        Me.dtpInvDate.Name = "dtpInvDate"
        Me.dtpInvDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpInvDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.dtpInvDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpInvDate.Size = New System.Drawing.Size(98, 20)
        Me.dtpInvDate.TabIndex = 5
        '
        'sfCheckIn
        '
        Me.sfCheckIn.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfCheckIn.AppearanceCaption.Options.UseFont = True
        Me.sfCheckIn.Controls.Add(Me.dtpCheckOut)
        Me.sfCheckIn.Controls.Add(Me.dteCheckOut)
        Me.sfCheckIn.Controls.Add(Me.LabelControl4)
        Me.sfCheckIn.Controls.Add(Me.LabelControl5)
        Me.sfCheckIn.Location = New System.Drawing.Point(12, 12)
        Me.sfCheckIn.Name = "sfCheckIn"
        Me.sfCheckIn.Size = New System.Drawing.Size(571, 71)
        Me.sfCheckIn.TabIndex = 108
        Me.sfCheckIn.Text = "Check Out for ..."
        '
        'dtpCheckOut
        '
        Me.dtpCheckOut.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpCheckOut.Location = New System.Drawing.Point(131, 34)
        Me.dtpCheckOut.Name = "dtpCheckOut"
        Me.dtpCheckOut.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCheckOut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.dtpCheckOut.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCheckOut.Size = New System.Drawing.Size(115, 20)
        Me.dtpCheckOut.TabIndex = 0
        '
        'dteCheckOut
        '
        Me.dteCheckOut.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dteCheckOut.Location = New System.Drawing.Point(388, 34)
        Me.dteCheckOut.Name = "dteCheckOut"
        Me.dteCheckOut.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.dteCheckOut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteCheckOut.Properties.Mask.EditMask = "t"
        Me.dteCheckOut.Properties.NullText = "not set"
        Me.dteCheckOut.Properties.NullValuePrompt = "not set"
        Me.dteCheckOut.Properties.NullValuePromptShowForEmptyValue = True
        Me.dteCheckOut.Size = New System.Drawing.Size(80, 20)
        Me.dteCheckOut.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Location = New System.Drawing.Point(72, 37)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl4.TabIndex = 97
        Me.LabelControl4.Text = "OUT Date"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Location = New System.Drawing.Point(328, 37)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl5.TabIndex = 98
        Me.LabelControl5.Text = "OUT Time"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.btnNotes)
        Me.GroupControl4.Controls.Add(Me.txtNotes)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 347)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(571, 93)
        Me.GroupControl4.TabIndex = 113
        Me.GroupControl4.Text = "Notes"
        '
        'btnNotes
        '
        Me.btnNotes.Location = New System.Drawing.Point(0, 0)
        Me.btnNotes.Name = "btnNotes"
        Me.btnNotes.Size = New System.Drawing.Size(65, 21)
        Me.btnNotes.TabIndex = 6
        Me.btnNotes.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(62, 30)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Properties.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(473, 51)
        Me.txtNotes.TabIndex = 16
        '
        'btnCheckOut
        '
        Me.btnCheckOut.Location = New System.Drawing.Point(447, 446)
        Me.btnCheckOut.Name = "btnCheckOut"
        Me.btnCheckOut.Size = New System.Drawing.Size(65, 25)
        Me.btnCheckOut.TabIndex = 7
        Me.btnCheckOut.Text = "Check Out"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(518, 446)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtPhones)
        Me.GroupControl2.Controls.Add(Me.btnCustomer)
        Me.GroupControl2.Controls.Add(Me.txtCustName)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 146)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(283, 195)
        Me.GroupControl2.TabIndex = 116
        Me.GroupControl2.Text = "Customer"
        '
        'txtPhones
        '
        Me.txtPhones.Location = New System.Drawing.Point(60, 60)
        Me.txtPhones.MenuManager = Me.BarManager1
        Me.txtPhones.Name = "txtPhones"
        Me.txtPhones.Properties.ReadOnly = True
        Me.txtPhones.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPhones.Properties.WordWrap = False
        Me.txtPhones.Size = New System.Drawing.Size(207, 124)
        Me.txtPhones.TabIndex = 10
        '
        'btnCustomer
        '
        Me.btnCustomer.Location = New System.Drawing.Point(0, 0)
        Me.btnCustomer.Name = "btnCustomer"
        Me.btnCustomer.Size = New System.Drawing.Size(65, 21)
        Me.btnCustomer.TabIndex = 3
        Me.btnCustomer.Text = "Customer"
        '
        'txtCustName
        '
        Me.txtCustName.Location = New System.Drawing.Point(60, 34)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.Properties.ReadOnly = True
        Me.txtCustName.Size = New System.Drawing.Size(207, 20)
        Me.txtCustName.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(27, 37)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "Name"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(24, 80)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl9.TabIndex = 99
        Me.LabelControl9.Text = "Phone"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtTotalDue)
        Me.GroupControl1.Controls.Add(Me.txtPaid)
        Me.GroupControl1.Controls.Add(Me.txtTotal)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.btnNextInvNo)
        Me.GroupControl1.Controls.Add(Me.txtInvNo)
        Me.GroupControl1.Controls.Add(Me.btnInvoice)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.dtpInvDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(301, 146)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(281, 195)
        Me.GroupControl1.TabIndex = 121
        '
        'txtTotalDue
        '
        Me.txtTotalDue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDue.Location = New System.Drawing.Point(81, 152)
        Me.txtTotalDue.MenuManager = Me.BarManager1
        Me.txtTotalDue.Name = "txtTotalDue"
        Me.txtTotalDue.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalDue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalDue.Properties.Mask.EditMask = "C"
        Me.txtTotalDue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalDue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotalDue.Properties.ReadOnly = True
        Me.txtTotalDue.Size = New System.Drawing.Size(98, 20)
        Me.txtTotalDue.TabIndex = 15
        '
        'txtPaid
        '
        Me.txtPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPaid.Location = New System.Drawing.Point(81, 126)
        Me.txtPaid.MenuManager = Me.BarManager1
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPaid.Properties.Mask.EditMask = "C"
        Me.txtPaid.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPaid.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPaid.Properties.ReadOnly = True
        Me.txtPaid.Size = New System.Drawing.Size(98, 20)
        Me.txtPaid.TabIndex = 14
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.Location = New System.Drawing.Point(81, 100)
        Me.txtTotal.MenuManager = Me.BarManager1
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.Mask.EditMask = "C"
        Me.txtTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotal.Properties.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(98, 20)
        Me.txtTotal.TabIndex = 13
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(13, 103)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl7.TabIndex = 118
        Me.LabelControl7.Text = "Invoice Total"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Location = New System.Drawing.Point(15, 129)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl8.TabIndex = 117
        Me.LabelControl8.Text = "Amount Paid"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Location = New System.Drawing.Point(20, 155)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl10.TabIndex = 116
        Me.LabelControl10.Text = "TOTAL DUE"
        '
        'btnInvoice
        '
        Me.btnInvoice.Location = New System.Drawing.Point(0, 0)
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(65, 21)
        Me.btnInvoice.TabIndex = 4
        Me.btnInvoice.Text = "Invoice"
        '
        'frmXCheckOut
        '
        Me.AcceptButton = Me.btnCheckOut
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(594, 511)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.btnCheckOut)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.sfCheckIn)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXCheckOut"
        Me.Text = "Check Out"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.memoInventory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpInvDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpInvDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfCheckIn.ResumeLayout(False)
        Me.sfCheckIn.PerformLayout()
        CType(Me.dtpCheckOut.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCheckOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteCheckOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtPhones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtTotalDue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sfCheckIn As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtpCheckOut As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteCheckOut As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnNotes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnCheckOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNextInvNo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtInvNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpInvDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ssPetWarning As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnBalance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInvoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPhones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtTotalDue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memoInventory As DevExpress.XtraEditors.MemoExEdit
End Class
End Namespace
