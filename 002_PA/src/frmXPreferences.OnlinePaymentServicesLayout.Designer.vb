Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.tabPayments.Name = "tabPayments"
        Me.tabPayments.Size = New System.Drawing.Size(594, 233)
        Me.tabPayments.Text = "Payments"
        '
        'LabelControl190
        '
        Me.LabelControl190.Location = New System.Drawing.Point(313, 204)
        Me.LabelControl190.Name = "LabelControl190"
        Me.LabelControl190.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl190.TabIndex = 138
        Me.LabelControl190.Text = "Send copy to"
        '
        'txtEmailCopy
        '
        Me.txtEmailCopy.Location = New System.Drawing.Point(382, 201)
        Me.txtEmailCopy.Name = "txtEmailCopy"
        Me.txtEmailCopy.Size = New System.Drawing.Size(200, 20)
        Me.txtEmailCopy.TabIndex = 137
        Me.txtEmailCopy.ToolTip = "Send a copy of the customer email to this email address"
        '
        'LabelControl189
        '
        Me.LabelControl189.Location = New System.Drawing.Point(31, 203)
        Me.LabelControl189.Name = "LabelControl189"
        Me.LabelControl189.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl189.TabIndex = 135
        Me.LabelControl189.Text = "Customer Email"
        '
        'cmbCustEmail
        '
        Me.cmbCustEmail.Location = New System.Drawing.Point(110, 200)
        Me.cmbCustEmail.Name = "cmbCustEmail"
        Me.cmbCustEmail.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustEmail.Properties.Items.AddRange(New Object() {"Do not send", "Send after confirm (before payment)", "Send after successful payment"})
        Me.cmbCustEmail.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustEmail.Size = New System.Drawing.Size(191, 20)
        Me.cmbCustEmail.TabIndex = 134
        Me.cmbCustEmail.ToolTip = "Select if and how a customer email is sent"
        '
        'lblPSPassword
        '
        Me.lblPSPassword.Location = New System.Drawing.Point(439, 36)
        Me.lblPSPassword.Name = "lblPSPassword"
        Me.lblPSPassword.Size = New System.Drawing.Size(46, 13)
        Me.lblPSPassword.TabIndex = 133
        Me.lblPSPassword.Text = "Password"
        '
        'lblPSPreShare
        '
        Me.lblPSPreShare.Location = New System.Drawing.Point(279, 36)
        Me.lblPSPreShare.Name = "lblPSPreShare"
        Me.lblPSPreShare.Size = New System.Drawing.Size(73, 13)
        Me.lblPSPreShare.TabIndex = 132
        Me.lblPSPreShare.Text = "Pre-shared key"
        '
        'txtOnlinePSPassword
        '
        Me.txtOnlinePSPassword.Enabled = False
        Me.txtOnlinePSPassword.Location = New System.Drawing.Point(438, 50)
        Me.txtOnlinePSPassword.Name = "txtOnlinePSPassword"
        Me.txtOnlinePSPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtOnlinePSPassword.Size = New System.Drawing.Size(112, 20)
        Me.txtOnlinePSPassword.TabIndex = 131
        Me.txtOnlinePSPassword.ToolTip = "Enter your payment gateway identification."
        '
        'txtOnlinePSKey
        '
        Me.txtOnlinePSKey.Enabled = False
        Me.txtOnlinePSKey.Location = New System.Drawing.Point(276, 50)
        Me.txtOnlinePSKey.Name = "txtOnlinePSKey"
        Me.txtOnlinePSKey.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtOnlinePSKey.Size = New System.Drawing.Size(148, 20)
        Me.txtOnlinePSKey.TabIndex = 130
        Me.txtOnlinePSKey.ToolTip = "Enter your payment gateway identification."
        '
        'txtOnlineMax
        '
        Me.txtOnlineMax.Location = New System.Drawing.Point(110, 150)
        Me.txtOnlineMax.Name = "txtOnlineMax"
        Me.txtOnlineMax.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlineMax.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlineMax.Properties.Mask.EditMask = "c"
        Me.txtOnlineMax.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOnlineMax.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOnlineMax.Size = New System.Drawing.Size(100, 20)
        Me.txtOnlineMax.TabIndex = 129
        Me.txtOnlineMax.ToolTip = "Enter a maximum deposit payment amount (or 0 if no limit)."
        '
        'LabelControl153
        '
        Me.LabelControl153.Location = New System.Drawing.Point(15, 153)
        Me.LabelControl153.Name = "LabelControl153"
        Me.LabelControl153.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl153.TabIndex = 128
        Me.LabelControl153.Text = "Maximum Payment"
        '
        'txtOnlineSymbol
        '
        Me.txtOnlineSymbol.Location = New System.Drawing.Point(438, 125)
        Me.txtOnlineSymbol.Name = "txtOnlineSymbol"
        Me.txtOnlineSymbol.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlineSymbol.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlineSymbol.Size = New System.Drawing.Size(48, 20)
        Me.txtOnlineSymbol.TabIndex = 127
        '
        'LabelControl152
        '
        Me.LabelControl152.Location = New System.Drawing.Point(319, 128)
        Me.LabelControl152.Name = "LabelControl152"
        Me.LabelControl152.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl152.TabIndex = 126
        Me.LabelControl152.Text = "Currency Symbol eg. £"
        '
        'txtOnlineCountry
        '
        Me.txtOnlineCountry.Location = New System.Drawing.Point(438, 150)
        Me.txtOnlineCountry.Name = "txtOnlineCountry"
        Me.txtOnlineCountry.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlineCountry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlineCountry.Size = New System.Drawing.Size(48, 20)
        Me.txtOnlineCountry.TabIndex = 125
        '
        'LabelControl151
        '
        Me.LabelControl151.Location = New System.Drawing.Point(326, 153)
        Me.LabelControl151.Name = "LabelControl151"
        Me.LabelControl151.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl151.TabIndex = 124
        Me.LabelControl151.Text = "Country Code eg. GB"
        '
        'LabelControl150
        '
        Me.LabelControl150.Location = New System.Drawing.Point(343, 103)
        Me.LabelControl150.Name = "LabelControl150"
        Me.LabelControl150.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl150.TabIndex = 123
        Me.LabelControl150.Text = "Currency eg. GBP"
        '
        'txtOnlineCurrency
        '
        Me.txtOnlineCurrency.Location = New System.Drawing.Point(438, 100)
        Me.txtOnlineCurrency.Name = "txtOnlineCurrency"
        Me.txtOnlineCurrency.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlineCurrency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlineCurrency.Size = New System.Drawing.Size(48, 20)
        Me.txtOnlineCurrency.TabIndex = 122
        '
        'txtOnlineMin
        '
        Me.txtOnlineMin.Location = New System.Drawing.Point(110, 125)
        Me.txtOnlineMin.Name = "txtOnlineMin"
        Me.txtOnlineMin.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlineMin.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlineMin.Properties.Mask.EditMask = "c"
        Me.txtOnlineMin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOnlineMin.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOnlineMin.Size = New System.Drawing.Size(100, 20)
        Me.txtOnlineMin.TabIndex = 121
        Me.txtOnlineMin.ToolTip = "Enter a minimum desposit amount."
        '
        'LabelControl145
        '
        Me.LabelControl145.Location = New System.Drawing.Point(41, 53)
        Me.LabelControl145.Name = "LabelControl145"
        Me.LabelControl145.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl145.TabIndex = 119
        Me.LabelControl145.Text = "Identification"
        '
        'txtOnlineID
        '
        Me.txtOnlineID.Location = New System.Drawing.Point(110, 50)
        Me.txtOnlineID.Name = "txtOnlineID"
        Me.txtOnlineID.Size = New System.Drawing.Size(154, 20)
        Me.txtOnlineID.TabIndex = 118
        Me.txtOnlineID.ToolTip = "Enter your payment gateway identification."
        '
        'LabelControl143
        '
        Me.LabelControl143.Location = New System.Drawing.Point(78, 178)
        Me.LabelControl143.Name = "LabelControl143"
        Me.LabelControl143.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl143.TabIndex = 117
        Me.LabelControl143.Text = "Mode"
        '
        'cmbOnlineMode
        '
        Me.cmbOnlineMode.Location = New System.Drawing.Point(110, 175)
        Me.cmbOnlineMode.Name = "cmbOnlineMode"
        Me.cmbOnlineMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOnlineMode.Properties.Items.AddRange(New Object() {"Test", "Live"})
        Me.cmbOnlineMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOnlineMode.Size = New System.Drawing.Size(100, 20)
        Me.cmbOnlineMode.TabIndex = 116
        Me.cmbOnlineMode.ToolTip = "Set the payment gateway mode."
        '
        'LabelControl141
        '
        Me.LabelControl141.Location = New System.Drawing.Point(19, 128)
        Me.LabelControl141.Name = "LabelControl141"
        Me.LabelControl141.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl141.TabIndex = 114
        Me.LabelControl141.Text = "Minimum Payment"
        '
        'txtOnlineAmount
        '
        Me.txtOnlineAmount.Location = New System.Drawing.Point(110, 100)
        Me.txtOnlineAmount.Name = "txtOnlineAmount"
        Me.txtOnlineAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlineAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlineAmount.Properties.Mask.EditMask = "c"
        Me.txtOnlineAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOnlineAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOnlineAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtOnlineAmount.TabIndex = 113
        Me.txtOnlineAmount.ToolTip = "Used for the deposit payment calculation."
        '
        'LabelControl139
        '
        Me.LabelControl139.Location = New System.Drawing.Point(66, 103)
        Me.LabelControl139.Name = "LabelControl139"
        Me.LabelControl139.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl139.TabIndex = 112
        Me.LabelControl139.Text = "Amount"
        '
        'LabelControl123
        '
        Me.LabelControl123.Location = New System.Drawing.Point(52, 78)
        Me.LabelControl123.Name = "LabelControl123"
        Me.LabelControl123.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl123.TabIndex = 111
        Me.LabelControl123.Text = "Calculation"
        '
        'cmbOnlineCalc
        '
        Me.cmbOnlineCalc.Location = New System.Drawing.Point(110, 75)
        Me.cmbOnlineCalc.Name = "cmbOnlineCalc"
        Me.cmbOnlineCalc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOnlineCalc.Properties.Items.AddRange(New Object() {"Fixed Amount", "Pets x Amount", "Days x Amount", "Days(-1) x Amount", "Pets x Days x Amount", "Pets x Days(-1) x Amount"})
        Me.cmbOnlineCalc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOnlineCalc.Size = New System.Drawing.Size(136, 20)
        Me.cmbOnlineCalc.TabIndex = 110
        Me.cmbOnlineCalc.ToolTip = "This determines how to calculate the required deposit payment."
        '
        'cmbOnlinePayment
        '
        Me.cmbOnlinePayment.Location = New System.Drawing.Point(110, 25)
        Me.cmbOnlinePayment.Name = "cmbOnlinePayment"
        Me.cmbOnlinePayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOnlinePayment.Properties.Items.AddRange(New Object() {"None", "Elavon", "PayFast", "PaymentSense", "PayPal", "Worldpay"})
        Me.cmbOnlinePayment.Size = New System.Drawing.Size(100, 20)
        Me.cmbOnlinePayment.TabIndex = 109
        Me.cmbOnlinePayment.ToolTip = "Select your payment gateway (or None if you do not require deposit payments)."
        '
        'LabelControl117
        '
        Me.LabelControl117.Location = New System.Drawing.Point(22, 28)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl117.TabIndex = 108
        Me.LabelControl117.Text = "Payment/Deposit"
        '
        'tabServices
        '
        Me.tabServices.Controls.Add(Me.LabelControl161)
        Me.tabServices.Controls.Add(Me.LabelControl173)
        Me.tabServices.Controls.Add(Me.chk3share)
        Me.tabServices.Controls.Add(Me.chk5share)
        Me.tabServices.Controls.Add(Me.chk4share)
        Me.tabServices.Controls.Add(Me.chk2share)
        Me.tabServices.Controls.Add(Me.LabelControl160)
        Me.tabServices.Controls.Add(Me.cmbService5)
        Me.tabServices.Controls.Add(Me.LabelControl159)
        Me.tabServices.Controls.Add(Me.cmbService4)
        Me.tabServices.Controls.Add(Me.LabelControl158)
        Me.tabServices.Controls.Add(Me.cmbService3)
        Me.tabServices.Controls.Add(Me.LabelControl157)
        Me.tabServices.Controls.Add(Me.cmbService2)
        Me.tabServices.Controls.Add(Me.LabelControl146)
        Me.tabServices.Controls.Add(Me.cmbService1)
        Me.tabServices.Name = "tabServices"
        Me.tabServices.Size = New System.Drawing.Size(594, 233)
        Me.tabServices.Text = "Services"
        '
        'LabelControl161
        '
        Me.LabelControl161.Location = New System.Drawing.Point(57, 194)
        Me.LabelControl161.Name = "LabelControl161"
        Me.LabelControl161.Size = New System.Drawing.Size(526, 13)
        Me.LabelControl161.TabIndex = 132
        Me.LabelControl161.Text = "Tick boxes if same service applies to all pets in a share eg. if Service3 applies" & _
            " to all pets in a 3-share then tick."
        '
        'LabelControl173
        '
        Me.LabelControl173.Location = New System.Drawing.Point(58, 168)
        Me.LabelControl173.Name = "LabelControl173"
        Me.LabelControl173.Size = New System.Drawing.Size(513, 13)
        Me.LabelControl173.TabIndex = 131
        Me.LabelControl173.Text = "Set the service to be applied for each pet of a share. Service 1 to first pet, Ser" & _
            "vice 2 to second pet ... etc."
        '
        'chk3share
        '
        Me.chk3share.Location = New System.Drawing.Point(263, 76)
        Me.chk3share.Name = "chk3share"
        Me.chk3share.Properties.Caption = "Apply to all in a 3-share"
        Me.chk3share.Size = New System.Drawing.Size(142, 19)
        Me.chk3share.TabIndex = 130
        '
        'chk5share
        '
        Me.chk5share.Location = New System.Drawing.Point(263, 126)
        Me.chk5share.Name = "chk5share"
        Me.chk5share.Properties.Caption = "Apply to all in a 5-share"
        Me.chk5share.Size = New System.Drawing.Size(142, 19)
        Me.chk5share.TabIndex = 129
        '
        'chk4share
        '
        Me.chk4share.Location = New System.Drawing.Point(263, 100)
        Me.chk4share.Name = "chk4share"
        Me.chk4share.Properties.Caption = "Apply to all in a 4-share"
        Me.chk4share.Size = New System.Drawing.Size(142, 19)
        Me.chk4share.TabIndex = 128
        '
        'chk2share
        '
        Me.chk2share.Location = New System.Drawing.Point(263, 51)
        Me.chk2share.Name = "chk2share"
        Me.chk2share.Properties.Caption = "Apply to all in a 2-share"
        Me.chk2share.Size = New System.Drawing.Size(142, 19)
        Me.chk2share.TabIndex = 127
        '
        'LabelControl160
        '
        Me.LabelControl160.Location = New System.Drawing.Point(60, 128)
        Me.LabelControl160.Name = "LabelControl160"
        Me.LabelControl160.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl160.TabIndex = 121
        Me.LabelControl160.Text = "Service 5"
        '
        'cmbService5
        '
        Me.cmbService5.Location = New System.Drawing.Point(110, 125)
        Me.cmbService5.Name = "cmbService5"
        Me.cmbService5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbService5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbService5.Size = New System.Drawing.Size(136, 20)
        Me.cmbService5.TabIndex = 120
        Me.cmbService5.ToolTip = "This determines how to calculate the required deposit payment."
        '
        'LabelControl159
        '
        Me.LabelControl159.Location = New System.Drawing.Point(60, 103)
        Me.LabelControl159.Name = "LabelControl159"
        Me.LabelControl159.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl159.TabIndex = 119
        Me.LabelControl159.Text = "Service 4"
        '
        'cmbService4
        '
        Me.cmbService4.Location = New System.Drawing.Point(110, 100)
        Me.cmbService4.Name = "cmbService4"
        Me.cmbService4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbService4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbService4.Size = New System.Drawing.Size(136, 20)
        Me.cmbService4.TabIndex = 118
        Me.cmbService4.ToolTip = "This determines how to calculate the required deposit payment."
        '
        'LabelControl158
        '
        Me.LabelControl158.Location = New System.Drawing.Point(60, 78)
        Me.LabelControl158.Name = "LabelControl158"
        Me.LabelControl158.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl158.TabIndex = 117
        Me.LabelControl158.Text = "Service 3"
        '
        'cmbService3
        '
        Me.cmbService3.Location = New System.Drawing.Point(110, 75)
        Me.cmbService3.Name = "cmbService3"
        Me.cmbService3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbService3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbService3.Size = New System.Drawing.Size(136, 20)
        Me.cmbService3.TabIndex = 116
        Me.cmbService3.ToolTip = "This determines how to calculate the required deposit payment."
        '
        'LabelControl157
        '
        Me.LabelControl157.Location = New System.Drawing.Point(60, 53)
        Me.LabelControl157.Name = "LabelControl157"
        Me.LabelControl157.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl157.TabIndex = 115
        Me.LabelControl157.Text = "Service 2"
        '
        'cmbService2
        '
        Me.cmbService2.Location = New System.Drawing.Point(110, 50)
        Me.cmbService2.Name = "cmbService2"
        Me.cmbService2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbService2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbService2.Size = New System.Drawing.Size(136, 20)
        Me.cmbService2.TabIndex = 114
        Me.cmbService2.ToolTip = "This determines how to calculate the required deposit payment."
        '
        'LabelControl146
        '
        Me.LabelControl146.Location = New System.Drawing.Point(60, 28)
        Me.LabelControl146.Name = "LabelControl146"
        Me.LabelControl146.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl146.TabIndex = 113
        Me.LabelControl146.Text = "Service 1"
        '
        'cmbService1
        '
        Me.cmbService1.Location = New System.Drawing.Point(110, 25)
        Me.cmbService1.Name = "cmbService1"
        Me.cmbService1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbService1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbService1.Size = New System.Drawing.Size(136, 20)
        Me.cmbService1.TabIndex = 112
        Me.cmbService1.ToolTip = "This determines how to calculate the required deposit payment."
        '
        'tabHTML
        '
        Me.tabHTML.Controls.Add(Me.LabelControl163)
        Me.tabHTML.Controls.Add(Me.LabelControl162)
        Me.tabHTML.Controls.Add(Me.htmlEmail)
        Me.tabHTML.Controls.Add(Me.txtEmail)
        Me.tabHTML.Name = "tabHTML"
        Me.tabHTML.Size = New System.Drawing.Size(594, 233)
        Me.tabHTML.Text = "HTML"
        '
        'LabelControl163
        '
        Me.LabelControl163.Location = New System.Drawing.Point(297, 17)
        Me.LabelControl163.Name = "LabelControl163"
        Me.LabelControl163.Size = New System.Drawing.Size(278, 13)
        Me.LabelControl163.TabIndex = 96
        Me.LabelControl163.Text = "HTML viewer - make sure text appears as expected below"
        '
        'LabelControl162
        '
        Me.LabelControl162.Location = New System.Drawing.Point(17, 17)
        Me.LabelControl162.Name = "LabelControl162"
        Me.LabelControl162.Size = New System.Drawing.Size(221, 13)
        Me.LabelControl162.TabIndex = 95
        Me.LabelControl162.Text = "Additional HTML/text to add to customer email"
        '
        'htmlEmail
        '
        Me.htmlEmail.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.htmlEmail.LayoutUnit = DevExpress.XtraRichEdit.DocumentLayoutUnit.Pixel
        Me.htmlEmail.Location = New System.Drawing.Point(297, 45)
        Me.htmlEmail.Name = "htmlEmail"
        Me.htmlEmail.ReadOnly = True
        Me.htmlEmail.Size = New System.Drawing.Size(280, 154)
        Me.htmlEmail.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(17, 46)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(257, 153)
        Me.txtEmail.TabIndex = 0
        '
        'hyperOnlineLanreLix
        '
        Me.hyperOnlineLanreLix.EditValue = "www.kennelsoftware.example"
        Me.hyperOnlineLanreLix.Location = New System.Drawing.Point(484, 337)
        Me.hyperOnlineLanreLix.Name = "hyperOnlineLanreLix"
        Me.hyperOnlineLanreLix.Properties.Appearance.Options.UseTextOptions = True
        Me.hyperOnlineLanreLix.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.hyperOnlineLanreLix.Size = New System.Drawing.Size(114, 20)
        Me.hyperOnlineLanreLix.TabIndex = 100
        Me.hyperOnlineLanreLix.TabStop = False
        '
        'LabelControl86
        '
        Me.LabelControl86.Location = New System.Drawing.Point(23, 340)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(455, 13)
        Me.LabelControl86.TabIndex = 94
        Me.LabelControl86.Text = "If you would like to subscribe to this service or require further information the" & _
            "n please contact:"
        '
        'LabelControl118
        '
        Me.LabelControl118.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl118.Appearance.Options.UseFont = True
        Me.LabelControl118.Location = New System.Drawing.Point(23, 319)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(278, 13)
        Me.LabelControl118.TabIndex = 24
        Me.LabelControl118.Text = "Download online bookings directly into LanreLix."
        '
        'sfHiding
        '
        Me.sfHiding.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfHiding.AppearanceCaption.Options.UseFont = True
        Me.sfHiding.Controls.Add(Me.chkReverse)
        Me.sfHiding.Controls.Add(Me.btnArchive)
        Me.sfHiding.Controls.Add(Me.dtpArchive)
        Me.sfHiding.Controls.Add(Me.cmbArchive)
        Me.sfHiding.Controls.Add(Me.lblBalance)
        Me.sfHiding.Controls.Add(Me.lblCount)
        Me.sfHiding.Controls.Add(Me.LabelControl7)
        Me.sfHiding.Controls.Add(Me.LabelControl6)
        Me.sfHiding.Controls.Add(Me.LabelControl5)
        Me.sfHiding.Controls.Add(Me.LabelControl4)
        Me.sfHiding.Controls.Add(Me.LabelControl3)
        Me.sfHiding.Controls.Add(Me.LabelControl2)
        Me.sfHiding.Controls.Add(Me.LabelControl1)
        Me.sfHiding.Location = New System.Drawing.Point(144, 5)
        Me.sfHiding.Name = "sfHiding"
        Me.sfHiding.Size = New System.Drawing.Size(628, 388)
        Me.sfHiding.TabIndex = 1
        Me.sfHiding.Text = "Archiving"
        '
        'chkReverse
        '
        Me.chkReverse.Location = New System.Drawing.Point(511, 126)
        Me.chkReverse.Name = "chkReverse"
        Me.chkReverse.Properties.Caption = "Reverse"
        Me.chkReverse.Size = New System.Drawing.Size(73, 19)
        Me.chkReverse.TabIndex = 7
        Me.chkReverse.Visible = False
        '
        'btnArchive
        '
        Me.btnArchive.Location = New System.Drawing.Point(154, 232)
        Me.btnArchive.Name = "btnArchive"
        Me.btnArchive.Size = New System.Drawing.Size(115, 25)
        Me.btnArchive.TabIndex = 4
        Me.btnArchive.Text = "Archive Now ..."
        '
        'dtpArchive
        '
        Me.dtpArchive.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpArchive.Location = New System.Drawing.Point(323, 126)
        Me.dtpArchive.Name = "dtpArchive"
        Me.dtpArchive.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpArchive.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpArchive.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpArchive.Properties.EditValueChangedDelay = 1500
        Me.dtpArchive.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpArchive.Size = New System.Drawing.Size(115, 20)
        Me.dtpArchive.TabIndex = 1
        '
        'cmbArchive
        '
        Me.cmbArchive.Location = New System.Drawing.Point(154, 126)
        Me.cmbArchive.Name = "cmbArchive"
        Me.cmbArchive.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbArchive.Properties.Items.AddRange(New Object() {"Booking Start Date", "Booking End Date", "Invoice Date"})
        Me.cmbArchive.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbArchive.Size = New System.Drawing.Size(115, 20)
        Me.cmbArchive.TabIndex = 0
        '
        'lblBalance
        '
        Me.lblBalance.Location = New System.Drawing.Point(442, 166)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Properties.Appearance.Options.UseTextOptions = True
        Me.lblBalance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBalance.Properties.DisplayFormat.FormatString = "C"
        Me.lblBalance.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.lblBalance.Properties.ReadOnly = True
        Me.lblBalance.Size = New System.Drawing.Size(83, 20)
        Me.lblBalance.TabIndex = 3
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(154, 166)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCount.Properties.ReadOnly = True
        Me.lblCount.Size = New System.Drawing.Size(83, 20)
        Me.lblCount.TabIndex = 2
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(34, 64)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(380, 13)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "You can then use LanreLix to access your database for viewing and reporting."
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(34, 129)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(114, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Archive bookings where"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(275, 129)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "is before"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(96, 169)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "will archive"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(154, 308)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(331, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "For networked versions, please ensure you are the only current user"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(243, 169)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(194, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "bookings with an outstanding balance of"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(34, 45)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(530, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "You can archive bookings to an archive database. This will remove the booking rec" & _
            "ords and cannot be undone."
        '
        'sfGeneralValues
        '
        Me.sfGeneralValues.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfGeneralValues.AppearanceCaption.Options.UseFont = True
        Me.sfGeneralValues.Controls.Add(Me.LabelControl208)
        Me.sfGeneralValues.Controls.Add(Me.txtDropoffTime)
        Me.sfGeneralValues.Controls.Add(Me.txtPickupTime)
        Me.sfGeneralValues.Controls.Add(Me.LabelControl210)
        Me.sfGeneralValues.Controls.Add(Me.GroupControl4)
        Me.sfGeneralValues.Controls.Add(Me.cmbRollover)
        Me.sfGeneralValues.Controls.Add(Me.LabelControl126)
        Me.sfGeneralValues.Controls.Add(Me.lblCallerID)
        Me.sfGeneralValues.Controls.Add(Me.cmbCallerID)
        Me.sfGeneralValues.Controls.Add(Me.LabelControl108)
        Me.sfGeneralValues.Controls.Add(Me.txtWorkEnd)
        Me.sfGeneralValues.Controls.Add(Me.txtWorkStart)
        Me.sfGeneralValues.Controls.Add(Me.LabelControl107)
        Me.sfGeneralValues.Location = New System.Drawing.Point(144, 5)
        Me.sfGeneralValues.Name = "sfGeneralValues"
        Me.sfGeneralValues.Size = New System.Drawing.Size(628, 388)
        Me.sfGeneralValues.TabIndex = 93
        Me.sfGeneralValues.Text = "General (Default Values)"
        '
        'LabelControl208
        '
        Me.LabelControl208.Location = New System.Drawing.Point(263, 304)
        Me.LabelControl208.Name = "LabelControl208"
        Me.LabelControl208.Size = New System.Drawing.Size(7, 13)
        Me.LabelControl208.TabIndex = 119
        Me.LabelControl208.Text = " /"
        '
        'txtDropoffTime
        '
        Me.txtDropoffTime.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtDropoffTime.Location = New System.Drawing.Point(277, 300)
        Me.txtDropoffTime.Name = "txtDropoffTime"
        Me.txtDropoffTime.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDropoffTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDropoffTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDropoffTime.Properties.Mask.EditMask = "t"
        Me.txtDropoffTime.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDropoffTime.Size = New System.Drawing.Size(80, 20)
        Me.txtDropoffTime.TabIndex = 117
        '
        'txtPickupTime
        '
        Me.txtPickupTime.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtPickupTime.Location = New System.Drawing.Point(177, 300)
        Me.txtPickupTime.Name = "txtPickupTime"
        Me.txtPickupTime.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPickupTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPickupTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPickupTime.Properties.Mask.EditMask = "t"
        Me.txtPickupTime.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPickupTime.Size = New System.Drawing.Size(80, 20)
        Me.txtPickupTime.TabIndex = 116
        '
        'LabelControl210
        '
        Me.LabelControl210.Location = New System.Drawing.Point(66, 304)
        Me.LabelControl210.Name = "LabelControl210"
        Me.LabelControl210.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl210.TabIndex = 118
        Me.LabelControl210.Text = "Pickup / Dropoff times"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl201)
        Me.GroupControl4.Controls.Add(Me.txtArrivingSun)
        Me.GroupControl4.Controls.Add(Me.LabelControl202)
        Me.GroupControl4.Controls.Add(Me.txtLeavingSun)
        Me.GroupControl4.Controls.Add(Me.LabelControl199)
        Me.GroupControl4.Controls.Add(Me.txtArrivingSat)
        Me.GroupControl4.Controls.Add(Me.LabelControl200)
        Me.GroupControl4.Controls.Add(Me.txtLeavingSat)
        Me.GroupControl4.Controls.Add(Me.LabelControl197)
        Me.GroupControl4.Controls.Add(Me.txtArrivingFri)
        Me.GroupControl4.Controls.Add(Me.LabelControl198)
        Me.GroupControl4.Controls.Add(Me.txtLeavingFri)
        Me.GroupControl4.Controls.Add(Me.LabelControl195)
        Me.GroupControl4.Controls.Add(Me.txtArrivingThu)
        Me.GroupControl4.Controls.Add(Me.LabelControl196)
        Me.GroupControl4.Controls.Add(Me.txtLeavingThu)
        Me.GroupControl4.Controls.Add(Me.LabelControl193)
        Me.GroupControl4.Controls.Add(Me.txtArrivingWed)
        Me.GroupControl4.Controls.Add(Me.LabelControl194)
        Me.GroupControl4.Controls.Add(Me.txtLeavingWed)
        Me.GroupControl4.Controls.Add(Me.LabelControl191)
        Me.GroupControl4.Controls.Add(Me.txtArrivingTue)
        Me.GroupControl4.Controls.Add(Me.LabelControl192)
        Me.GroupControl4.Controls.Add(Me.txtLeavingTue)
        Me.GroupControl4.Controls.Add(Me.LabelControl65)
        Me.GroupControl4.Controls.Add(Me.txtArrivingMon)
        Me.GroupControl4.Controls.Add(Me.LabelControl53)
        Me.GroupControl4.Controls.Add(Me.txtLeavingMon)
        Me.GroupControl4.Location = New System.Drawing.Point(70, 38)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(347, 223)
        Me.GroupControl4.TabIndex = 115
        Me.GroupControl4.Text = "Opening/Closing Times"
        '
        'LabelControl201
        '
        Me.LabelControl201.Location = New System.Drawing.Point(61, 193)
        Me.LabelControl201.Name = "LabelControl201"
        Me.LabelControl201.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl201.TabIndex = 135
        Me.LabelControl201.Text = "Sunday"
        '
        'txtArrivingSun
        '
        Me.txtArrivingSun.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtArrivingSun.Location = New System.Drawing.Point(107, 190)
        Me.txtArrivingSun.Name = "txtArrivingSun"
        Me.txtArrivingSun.Properties.Appearance.Options.UseTextOptions = True
        Me.txtArrivingSun.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtArrivingSun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtArrivingSun.Properties.Mask.EditMask = "t"
        Me.txtArrivingSun.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtArrivingSun.Size = New System.Drawing.Size(80, 20)
        Me.txtArrivingSun.TabIndex = 12
        '
        'LabelControl202
        '
        Me.LabelControl202.Location = New System.Drawing.Point(194, 193)
        Me.LabelControl202.Name = "LabelControl202"
        Me.LabelControl202.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl202.TabIndex = 138
        Me.LabelControl202.Text = "/"
        '
        'txtLeavingSun
        '
        Me.txtLeavingSun.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtLeavingSun.Location = New System.Drawing.Point(206, 190)
        Me.txtLeavingSun.Name = "txtLeavingSun"
        Me.txtLeavingSun.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLeavingSun.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLeavingSun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLeavingSun.Properties.Mask.EditMask = "t"
        Me.txtLeavingSun.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLeavingSun.Size = New System.Drawing.Size(80, 20)
        Me.txtLeavingSun.TabIndex = 13
        '
        'LabelControl199
        '
        Me.LabelControl199.Location = New System.Drawing.Point(53, 167)
        Me.LabelControl199.Name = "LabelControl199"
        Me.LabelControl199.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl199.TabIndex = 131
        Me.LabelControl199.Text = "Saturday"
        '
        'txtArrivingSat
        '
        Me.txtArrivingSat.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtArrivingSat.Location = New System.Drawing.Point(107, 164)
        Me.txtArrivingSat.Name = "txtArrivingSat"
        Me.txtArrivingSat.Properties.Appearance.Options.UseTextOptions = True
        Me.txtArrivingSat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtArrivingSat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtArrivingSat.Properties.Mask.EditMask = "t"
        Me.txtArrivingSat.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtArrivingSat.Size = New System.Drawing.Size(80, 20)
        Me.txtArrivingSat.TabIndex = 10
        '
        'LabelControl200
        '
        Me.LabelControl200.Location = New System.Drawing.Point(194, 167)
        Me.LabelControl200.Name = "LabelControl200"
        Me.LabelControl200.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl200.TabIndex = 134
        Me.LabelControl200.Text = "/"
        '
        'txtLeavingSat
        '
        Me.txtLeavingSat.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtLeavingSat.Location = New System.Drawing.Point(206, 164)
        Me.txtLeavingSat.Name = "txtLeavingSat"
        Me.txtLeavingSat.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLeavingSat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLeavingSat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLeavingSat.Properties.Mask.EditMask = "t"
        Me.txtLeavingSat.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLeavingSat.Size = New System.Drawing.Size(80, 20)
        Me.txtLeavingSat.TabIndex = 11
        '
        'LabelControl197
        '
        Me.LabelControl197.Location = New System.Drawing.Point(67, 140)
        Me.LabelControl197.Name = "LabelControl197"
        Me.LabelControl197.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl197.TabIndex = 127
        Me.LabelControl197.Text = "Friday"
        '
        'txtArrivingFri
        '
        Me.txtArrivingFri.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtArrivingFri.Location = New System.Drawing.Point(107, 137)
        Me.txtArrivingFri.Name = "txtArrivingFri"
        Me.txtArrivingFri.Properties.Appearance.Options.UseTextOptions = True
        Me.txtArrivingFri.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtArrivingFri.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtArrivingFri.Properties.Mask.EditMask = "t"
        Me.txtArrivingFri.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtArrivingFri.Size = New System.Drawing.Size(80, 20)
        Me.txtArrivingFri.TabIndex = 8
        '
        'LabelControl198
        '
        Me.LabelControl198.Location = New System.Drawing.Point(194, 140)
        Me.LabelControl198.Name = "LabelControl198"
        Me.LabelControl198.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl198.TabIndex = 130
        Me.LabelControl198.Text = "/"
        '
        'txtLeavingFri
        '
        Me.txtLeavingFri.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtLeavingFri.Location = New System.Drawing.Point(206, 137)
    End Sub

End Class
End Namespace
