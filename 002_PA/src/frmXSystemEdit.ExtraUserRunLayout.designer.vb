Namespace PA
Partial Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXSystemEdit))
        '
        'cmbRateType
        '
        Me.cmbRateType.Name = "cmbRateType"
        Me.cmbRateType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRateType.Properties.Items.AddRange(New Object() {"per Booking", "per Pet"})
        Me.cmbRateType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRateType.Size = New System.Drawing.Size(127, 20)
        Me.cmbRateType.TabIndex = 2
        '
        'txtRate
        '
        Me.txtRate.Location = New System.Drawing.Point(133, 77)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRate.Properties.Mask.EditMask = "c"
        Me.txtRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtRate.Size = New System.Drawing.Size(106, 20)
        Me.txtRate.TabIndex = 1
        '
        'txtZoneCode
        '
        Me.txtZoneCode.Location = New System.Drawing.Point(133, 51)
        Me.txtZoneCode.Name = "txtZoneCode"
        Me.txtZoneCode.Properties.MaxLength = 12
        Me.txtZoneCode.Size = New System.Drawing.Size(106, 20)
        Me.txtZoneCode.TabIndex = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(66, 80)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl14.TabIndex = 7
        Me.LabelControl14.Text = "Charge Rate"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(65, 106)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl19.TabIndex = 5
        Me.LabelControl19.Text = "Charge Type"
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(75, 54)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl25.TabIndex = 0
        Me.LabelControl25.Text = "Zone Code"
        '
        'sfExtra
        '
        Me.sfExtra.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfExtra.AppearanceCaption.Options.UseFont = True
        Me.sfExtra.Controls.Add(Me.lblVat)
        Me.sfExtra.Controls.Add(Me.cmbExVat2)
        Me.sfExtra.Controls.Add(Me.cmbExVat)
        Me.sfExtra.Controls.Add(Me.txtExtraNetAmt)
        Me.sfExtra.Controls.Add(Me.txtExtraDesc)
        Me.sfExtra.Controls.Add(Me.LabelControl18)
        Me.sfExtra.Controls.Add(Me.lblExVatRate)
        Me.sfExtra.Controls.Add(Me.lblExVat2Rate)
        Me.sfExtra.Controls.Add(Me.lblExTaxName2)
        Me.sfExtra.Controls.Add(Me.lblExTaxName)
        Me.sfExtra.Controls.Add(Me.LabelControl28)
        Me.sfExtra.Location = New System.Drawing.Point(759, 54)
        Me.sfExtra.Name = "sfExtra"
        Me.sfExtra.Size = New System.Drawing.Size(420, 250)
        Me.sfExtra.TabIndex = 37
        Me.sfExtra.Text = "Extra"
        '
        'lblVat
        '
        Me.lblVat.Location = New System.Drawing.Point(258, 80)
        Me.lblVat.Name = "lblVat"
        Me.lblVat.Size = New System.Drawing.Size(104, 13)
        Me.lblVat.TabIndex = 15
        Me.lblVat.Text = "(amount includes tax)"
        Me.lblVat.Visible = False
        '
        'cmbExVat2
        '
        Me.cmbExVat2.Location = New System.Drawing.Point(133, 129)
        Me.cmbExVat2.Name = "cmbExVat2"
        Me.cmbExVat2.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbExVat2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmbExVat2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbExVat2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbExVat2.Size = New System.Drawing.Size(75, 20)
        Me.cmbExVat2.TabIndex = 3
        Me.cmbExVat2.Visible = False
        '
        'cmbExVat
        '
        Me.cmbExVat.Location = New System.Drawing.Point(133, 103)
        Me.cmbExVat.Name = "cmbExVat"
        Me.cmbExVat.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbExVat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmbExVat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbExVat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbExVat.Size = New System.Drawing.Size(75, 20)
        Me.cmbExVat.TabIndex = 2
        Me.cmbExVat.Visible = False
        '
        'txtExtraNetAmt
        '
        Me.txtExtraNetAmt.Location = New System.Drawing.Point(133, 77)
        Me.txtExtraNetAmt.Name = "txtExtraNetAmt"
        Me.txtExtraNetAmt.Properties.Appearance.Options.UseTextOptions = True
        Me.txtExtraNetAmt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtExtraNetAmt.Properties.Mask.EditMask = "c"
        Me.txtExtraNetAmt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtExtraNetAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtExtraNetAmt.Size = New System.Drawing.Size(108, 20)
        Me.txtExtraNetAmt.TabIndex = 1
        '
        'txtExtraDesc
        '
        Me.txtExtraDesc.Location = New System.Drawing.Point(133, 51)
        Me.txtExtraDesc.Name = "txtExtraDesc"
        Me.txtExtraDesc.Properties.MaxLength = 50
        Me.txtExtraDesc.Size = New System.Drawing.Size(237, 20)
        Me.txtExtraDesc.TabIndex = 0
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(90, 80)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl18.TabIndex = 7
        Me.LabelControl18.Text = "Amount"
        '
        'lblExVatRate
        '
        Me.lblExVatRate.Location = New System.Drawing.Point(64, 106)
        Me.lblExVatRate.Name = "lblExVatRate"
        Me.lblExVatRate.Size = New System.Drawing.Size(63, 13)
        Me.lblExVatRate.TabIndex = 4
        Me.lblExVatRate.Text = "Tax rate (%)"
        Me.lblExVatRate.Visible = False
        '
        'lblExVat2Rate
        '
        Me.lblExVat2Rate.Location = New System.Drawing.Point(55, 132)
        Me.lblExVat2Rate.Name = "lblExVat2Rate"
        Me.lblExVat2Rate.Size = New System.Drawing.Size(72, 13)
        Me.lblExVat2Rate.TabIndex = 3
        Me.lblExVat2Rate.Text = "Tax rate 2 (%)"
        Me.lblExVat2Rate.Visible = False
        '
        'lblExTaxName2
        '
        Me.lblExTaxName2.Location = New System.Drawing.Point(214, 132)
        Me.lblExTaxName2.Name = "lblExTaxName2"
        Me.lblExTaxName2.Size = New System.Drawing.Size(27, 13)
        Me.lblExTaxName2.TabIndex = 2
        Me.lblExTaxName2.Text = "(VAT)"
        Me.lblExTaxName2.Visible = False
        '
        'lblExTaxName
        '
        Me.lblExTaxName.Location = New System.Drawing.Point(214, 106)
        Me.lblExTaxName.Name = "lblExTaxName"
        Me.lblExTaxName.Size = New System.Drawing.Size(27, 13)
        Me.lblExTaxName.TabIndex = 1
        Me.lblExTaxName.Text = "(VAT)"
        Me.lblExTaxName.Visible = False
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(74, 54)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl28.TabIndex = 0
        Me.LabelControl28.Text = "Description"
        '
        'sfPayRef
        '
        Me.sfPayRef.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfPayRef.AppearanceCaption.Options.UseFont = True
        Me.sfPayRef.Controls.Add(Me.txtPayRefText)
        Me.sfPayRef.Controls.Add(Me.LabelControl30)
        Me.sfPayRef.Location = New System.Drawing.Point(730, 70)
        Me.sfPayRef.Name = "sfPayRef"
        Me.sfPayRef.Size = New System.Drawing.Size(420, 250)
        Me.sfPayRef.TabIndex = 38
        Me.sfPayRef.Text = "Payment Ref"
        '
        'txtPayRefText
        '
        Me.txtPayRefText.Location = New System.Drawing.Point(133, 51)
        Me.txtPayRefText.Name = "txtPayRefText"
        Me.txtPayRefText.Properties.MaxLength = 25
        Me.txtPayRefText.Size = New System.Drawing.Size(237, 20)
        Me.txtPayRefText.TabIndex = 0
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(74, 54)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl30.TabIndex = 0
        Me.LabelControl30.Text = "Description"
        '
        'sfSMS
        '
        Me.sfSMS.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfSMS.AppearanceCaption.Options.UseFont = True
        Me.sfSMS.Controls.Add(Me.LabelControl77)
        Me.sfSMS.Controls.Add(Me.cmbBookingTypeSMS)
        Me.sfSMS.Controls.Add(Me.LabelControl75)
        Me.sfSMS.Controls.Add(Me.cmbAutoSend)
        Me.sfSMS.Controls.Add(Me.LabelControl90)
        Me.sfSMS.Controls.Add(Me.spinAutoDays)
        Me.sfSMS.Controls.Add(Me.chkAutoSMS)
        Me.sfSMS.Controls.Add(Me.LabelControl20)
        Me.sfSMS.Controls.Add(Me.txtSMSText)
        Me.sfSMS.Controls.Add(Me.txtSMSCode)
        Me.sfSMS.Controls.Add(Me.LabelControl2)
        Me.sfSMS.Location = New System.Drawing.Point(518, 98)
        Me.sfSMS.Name = "sfSMS"
        Me.sfSMS.Size = New System.Drawing.Size(420, 250)
        Me.sfSMS.TabIndex = 39
        Me.sfSMS.Text = "SMS"
        '
        'cmbAutoSend
        '
        Me.cmbAutoSend.Enabled = False
        Me.cmbAutoSend.Location = New System.Drawing.Point(193, 176)
        Me.cmbAutoSend.Name = "cmbAutoSend"
        Me.cmbAutoSend.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAutoSend.Properties.Items.AddRange(New Object() {"days before start date", "days before end date", "days after start date", "days after end date", "days after create date"})
        Me.cmbAutoSend.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAutoSend.Size = New System.Drawing.Size(177, 20)
        Me.cmbAutoSend.TabIndex = 15
        '
        'LabelControl90
        '
        Me.LabelControl90.Location = New System.Drawing.Point(77, 157)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl90.TabIndex = 14
        Me.LabelControl90.Text = "Auto Send"
        '
        'spinAutoDays
        '
        Me.spinAutoDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinAutoDays.Enabled = False
        Me.spinAutoDays.Location = New System.Drawing.Point(135, 177)
        Me.spinAutoDays.Name = "spinAutoDays"
        Me.spinAutoDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinAutoDays.Properties.Mask.EditMask = "d"
        Me.spinAutoDays.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spinAutoDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinAutoDays.Size = New System.Drawing.Size(46, 20)
        Me.spinAutoDays.TabIndex = 13
        '
        'chkAutoSMS
        '
        Me.chkAutoSMS.Location = New System.Drawing.Point(133, 154)
        Me.chkAutoSMS.Name = "chkAutoSMS"
        Me.chkAutoSMS.Properties.AutoWidth = True
        Me.chkAutoSMS.Properties.Caption = ""
        Me.chkAutoSMS.Size = New System.Drawing.Size(19, 19)
        Me.chkAutoSMS.TabIndex = 12
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(84, 80)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl20.TabIndex = 11
        Me.LabelControl20.Text = "SMS text"
        '
        'txtSMSText
        '
        Me.txtSMSText.Location = New System.Drawing.Point(133, 77)
        Me.txtSMSText.Name = "txtSMSText"
        Me.txtSMSText.Size = New System.Drawing.Size(237, 70)
        Me.txtSMSText.TabIndex = 1
        '
        'txtSMSCode
        '
        Me.txtSMSCode.Location = New System.Drawing.Point(133, 51)
        Me.txtSMSCode.Name = "txtSMSCode"
        Me.txtSMSCode.Properties.MaxLength = 15
        Me.txtSMSCode.Size = New System.Drawing.Size(106, 20)
        Me.txtSMSCode.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(102, 54)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Code"
        '
        'sfUser
        '
        Me.sfUser.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfUser.AppearanceCaption.Options.UseFont = True
        Me.sfUser.Controls.Add(Me.txtPassword)
        Me.sfUser.Controls.Add(Me.udTimeout)
        Me.sfUser.Controls.Add(Me.btnSecurity)
        Me.sfUser.Controls.Add(Me.cmbStatus)
        Me.sfUser.Controls.Add(Me.txtName)
        Me.sfUser.Controls.Add(Me.txtInitials)
        Me.sfUser.Controls.Add(Me.LabelControl23)
        Me.sfUser.Controls.Add(Me.LabelControl24)
        Me.sfUser.Controls.Add(Me.LabelControl26)
        Me.sfUser.Controls.Add(Me.LabelControl27)
        Me.sfUser.Controls.Add(Me.lblTimeout)
        Me.sfUser.Controls.Add(Me.LabelControl33)
        Me.sfUser.Location = New System.Drawing.Point(679, 100)
        Me.sfUser.Name = "sfUser"
        Me.sfUser.Size = New System.Drawing.Size(420, 250)
        Me.sfUser.TabIndex = 40
        Me.sfUser.Text = "User"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(132, 103)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.MaxLength = 40
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(106, 20)
        Me.txtPassword.TabIndex = 2
        '
        'udTimeout
        '
        Me.udTimeout.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udTimeout.Location = New System.Drawing.Point(133, 155)
        Me.udTimeout.Name = "udTimeout"
        Me.udTimeout.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udTimeout.Properties.IsFloatValue = False
        Me.udTimeout.Properties.Mask.EditMask = "N00"
        Me.udTimeout.Size = New System.Drawing.Size(64, 20)
        Me.udTimeout.TabIndex = 4
        '
        'btnSecurity
        '
        Me.btnSecurity.Location = New System.Drawing.Point(132, 195)
        Me.btnSecurity.Name = "btnSecurity"
        Me.btnSecurity.Size = New System.Drawing.Size(65, 25)
        Me.btnSecurity.TabIndex = 5
        Me.btnSecurity.Text = "Security ..."
        '
        'cmbStatus
        '
        Me.cmbStatus.Location = New System.Drawing.Point(133, 129)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Items.AddRange(New Object() {"OK", "Inactive"})
        Me.cmbStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbStatus.Size = New System.Drawing.Size(106, 20)
        Me.cmbStatus.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(133, 77)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 30
        Me.txtName.Size = New System.Drawing.Size(237, 20)
        Me.txtName.TabIndex = 1
        '
        'txtInitials
        '
        Me.txtInitials.Location = New System.Drawing.Point(133, 51)
        Me.txtInitials.Name = "txtInitials"
        Me.txtInitials.Properties.MaxLength = 4
        Me.txtInitials.Size = New System.Drawing.Size(106, 20)
        Me.txtInitials.TabIndex = 0
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(100, 80)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl23.TabIndex = 7
        Me.LabelControl23.Text = "Name"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(81, 106)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl24.TabIndex = 6
        Me.LabelControl24.Text = "Password"
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(96, 132)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl26.TabIndex = 5
        Me.LabelControl26.Text = "Status"
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(61, 158)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl27.TabIndex = 4
        Me.LabelControl27.Text = "Login Timeout"
        '
        'lblTimeout
        '
        Me.lblTimeout.Location = New System.Drawing.Point(203, 158)
        Me.lblTimeout.Name = "lblTimeout"
        Me.lblTimeout.Size = New System.Drawing.Size(47, 13)
        Me.lblTimeout.TabIndex = 1
        Me.lblTimeout.Text = "(seconds)"
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(96, 54)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl33.TabIndex = 0
        Me.LabelControl33.Text = "Initials"
        '
        'sfRun
        '
        Me.sfRun.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfRun.AppearanceCaption.Options.UseFont = True
        Me.sfRun.Controls.Add(Me.chkOnline)
        Me.sfRun.Controls.Add(Me.LabelControl79)
        Me.sfRun.Controls.Add(Me.cmbRunGroup)
        Me.sfRun.Controls.Add(Me.lstSpecies)
        Me.sfRun.Controls.Add(Me.chkRunInactive)
        Me.sfRun.Controls.Add(Me.udRunMaxNo)
        Me.sfRun.Controls.Add(Me.cmbRunType)
        Me.sfRun.Controls.Add(Me.cmbRunSize)
        Me.sfRun.Controls.Add(Me.txtRunCode)
        Me.sfRun.Controls.Add(Me.LabelControl29)
        Me.sfRun.Controls.Add(Me.LabelControl31)
        Me.sfRun.Controls.Add(Me.LabelControl34)
        Me.sfRun.Controls.Add(Me.LabelControl35)
        Me.sfRun.Controls.Add(Me.LabelControl39)
        Me.sfRun.Location = New System.Drawing.Point(511, 223)
        Me.sfRun.Name = "sfRun"
        Me.sfRun.Size = New System.Drawing.Size(420, 250)
        Me.sfRun.TabIndex = 41
        Me.sfRun.Text = "Run"
        '
        'chkOnline
        '
        Me.chkOnline.Location = New System.Drawing.Point(133, 204)
        Me.chkOnline.Name = "chkOnline"
        Me.chkOnline.Properties.Caption = "Used for online bookings"
        Me.chkOnline.Size = New System.Drawing.Size(177, 19)
        Me.chkOnline.TabIndex = 10
        '
        'LabelControl79
        '
        Me.LabelControl79.Location = New System.Drawing.Point(100, 158)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl79.TabIndex = 9
        Me.LabelControl79.Text = "Group"
        '
        'cmbRunGroup
        '
        Me.cmbRunGroup.Location = New System.Drawing.Point(133, 155)
        Me.cmbRunGroup.Name = "cmbRunGroup"
        Me.cmbRunGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRunGroup.Properties.MaxLength = 20
        Me.cmbRunGroup.Size = New System.Drawing.Size(106, 20)
        Me.cmbRunGroup.TabIndex = 8
        '
        'lstSpecies
        '
        Me.lstSpecies.CheckOnClick = True
        Me.lstSpecies.Location = New System.Drawing.Point(265, 52)
        Me.lstSpecies.Name = "lstSpecies"
        Me.lstSpecies.Size = New System.Drawing.Size(137, 144)
        Me.lstSpecies.TabIndex = 4
        '
        'chkRunInactive
        '
        Me.chkRunInactive.Location = New System.Drawing.Point(132, 179)
        Me.chkRunInactive.Name = "chkRunInactive"
        Me.chkRunInactive.Properties.Caption = "Inactive"
        Me.chkRunInactive.Size = New System.Drawing.Size(69, 19)
        Me.chkRunInactive.TabIndex = 5
        '
        'udRunMaxNo
        '
        Me.udRunMaxNo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udRunMaxNo.Location = New System.Drawing.Point(133, 129)
        Me.udRunMaxNo.Name = "udRunMaxNo"
        Me.udRunMaxNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udRunMaxNo.Properties.IsFloatValue = False
        Me.udRunMaxNo.Properties.Mask.EditMask = "N00"
        Me.udRunMaxNo.Size = New System.Drawing.Size(64, 20)
        Me.udRunMaxNo.TabIndex = 3
        '
        'cmbRunType
        '
        Me.cmbRunType.Location = New System.Drawing.Point(133, 103)
        Me.cmbRunType.Name = "cmbRunType"
        Me.cmbRunType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRunType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRunType.Size = New System.Drawing.Size(106, 20)
        Me.cmbRunType.TabIndex = 2
        '
        'cmbRunSize
        '
        Me.cmbRunSize.Location = New System.Drawing.Point(133, 77)
        Me.cmbRunSize.Name = "cmbRunSize"
        Me.cmbRunSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRunSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRunSize.Size = New System.Drawing.Size(106, 20)
        Me.cmbRunSize.TabIndex = 1
        '
        'txtRunCode
        '
        Me.txtRunCode.Location = New System.Drawing.Point(133, 51)
        Me.txtRunCode.Name = "txtRunCode"
        Me.txtRunCode.Properties.MaxLength = 15
        Me.txtRunCode.Size = New System.Drawing.Size(106, 20)
        Me.txtRunCode.TabIndex = 0
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(270, 36)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl29.TabIndex = 7
        Me.LabelControl29.Text = "Animal"
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(86, 80)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl31.TabIndex = 6
        Me.LabelControl31.Text = "Run Size"
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(103, 106)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl34.TabIndex = 5
        Me.LabelControl34.Text = "Type"
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(74, 132)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl35.TabIndex = 4
        Me.LabelControl35.Text = "Max Places"
        '
        'LabelControl39
        '
        Me.LabelControl39.Location = New System.Drawing.Point(108, 54)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl39.TabIndex = 0
        Me.LabelControl39.Text = "Run"
        '
        'sfInnoculation
        '
        Me.sfInnoculation.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfInnoculation.AppearanceCaption.Options.UseFont = True
        Me.sfInnoculation.Controls.Add(Me.udInnDuration)
        Me.sfInnoculation.Controls.Add(Me.chkMandatory)
        Me.sfInnoculation.Controls.Add(Me.cmbInocAnimal)
        Me.sfInnoculation.Controls.Add(Me.txtInnDesc)
        Me.sfInnoculation.Controls.Add(Me.LabelControl37)
        Me.sfInnoculation.Controls.Add(Me.LabelControl40)
        Me.sfInnoculation.Controls.Add(Me.LabelControl44)
        Me.sfInnoculation.Location = New System.Drawing.Point(629, 144)
        Me.sfInnoculation.Name = "sfInnoculation"
        Me.sfInnoculation.Size = New System.Drawing.Size(420, 250)
        Me.sfInnoculation.TabIndex = 42
        Me.sfInnoculation.Text = "Inoculation"
        '
        'udInnDuration
        '
        Me.udInnDuration.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udInnDuration.Location = New System.Drawing.Point(133, 77)
        Me.udInnDuration.Name = "udInnDuration"
        Me.udInnDuration.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udInnDuration.Properties.IsFloatValue = False
        Me.udInnDuration.Properties.Mask.EditMask = "N00"
        Me.udInnDuration.Size = New System.Drawing.Size(64, 20)
        Me.udInnDuration.TabIndex = 1
        '
        'chkMandatory
        '
        Me.chkMandatory.Location = New System.Drawing.Point(301, 104)
        Me.chkMandatory.Name = "chkMandatory"
        Me.chkMandatory.Properties.Caption = "Mandatory"
        Me.chkMandatory.Size = New System.Drawing.Size(86, 19)
        Me.chkMandatory.TabIndex = 16
        '
        'cmbInocAnimal
        '
        Me.cmbInocAnimal.Location = New System.Drawing.Point(133, 103)
        Me.cmbInocAnimal.Name = "cmbInocAnimal"
        Me.cmbInocAnimal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbInocAnimal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbInocAnimal.Size = New System.Drawing.Size(127, 20)
        Me.cmbInocAnimal.TabIndex = 2
        '
        'txtInnDesc
        '
        Me.txtInnDesc.Location = New System.Drawing.Point(133, 51)
        Me.txtInnDesc.Name = "txtInnDesc"
        Me.txtInnDesc.Properties.MaxLength = 25
        Me.txtInnDesc.Size = New System.Drawing.Size(237, 20)
        Me.txtInnDesc.TabIndex = 0
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(97, 107)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl37.TabIndex = 6
        Me.LabelControl37.Text = "Animal"
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(40, 80)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl40.TabIndex = 4
        Me.LabelControl40.Text = "Duration (months)"
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(74, 54)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl44.TabIndex = 0
        Me.LabelControl44.Text = "Inoculation"
        '
        'sfTraining
        '
        Me.sfTraining.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfTraining.AppearanceCaption.Options.UseFont = True
        Me.sfTraining.Controls.Add(Me.udPlaces)
        Me.sfTraining.Controls.Add(Me.udDuration)
        Me.sfTraining.Controls.Add(Me.txtCourse)
        Me.sfTraining.Controls.Add(Me.LabelControl21)
        Me.sfTraining.Controls.Add(Me.LabelControl36)
        Me.sfTraining.Controls.Add(Me.LabelControl38)
        Me.sfTraining.Location = New System.Drawing.Point(674, 116)
        Me.sfTraining.Name = "sfTraining"
        Me.sfTraining.Size = New System.Drawing.Size(420, 250)
        Me.sfTraining.TabIndex = 43
        Me.sfTraining.Text = "Training"
        '
        'udPlaces
        '
        Me.udPlaces.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udPlaces.Location = New System.Drawing.Point(133, 104)
        Me.udPlaces.Name = "udPlaces"
        Me.udPlaces.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udPlaces.Properties.IsFloatValue = False
        Me.udPlaces.Properties.Mask.EditMask = "N00"
        Me.udPlaces.Size = New System.Drawing.Size(64, 20)
        Me.udPlaces.TabIndex = 2
        '
        'udDuration
        '
        Me.udDuration.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udDuration.Location = New System.Drawing.Point(133, 77)
        Me.udDuration.Name = "udDuration"
        Me.udDuration.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udDuration.Properties.IsFloatValue = False
        Me.udDuration.Properties.Mask.EditMask = "N00"
        Me.udDuration.Size = New System.Drawing.Size(64, 20)
        Me.udDuration.TabIndex = 1
        '
        'txtCourse
        '
        Me.txtCourse.Location = New System.Drawing.Point(133, 51)
        Me.txtCourse.Name = "txtCourse"
        Me.txtCourse.Properties.MaxLength = 50
        Me.txtCourse.Size = New System.Drawing.Size(237, 20)
        Me.txtCourse.TabIndex = 0
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(97, 107)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl21.TabIndex = 6
        Me.LabelControl21.Text = "Places"
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(45, 80)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl36.TabIndex = 4
        Me.LabelControl36.Text = "Duration (weeks)"
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(63, 54)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl38.TabIndex = 0
        Me.LabelControl38.Text = "Course Name"
        '
        'sfAnimal
        '
        Me.sfAnimal.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfAnimal.AppearanceCaption.Options.UseFont = True
        Me.sfAnimal.Controls.Add(Me.lblAlertLow)
        Me.sfAnimal.Controls.Add(Me.LabelControl78)
        Me.sfAnimal.Controls.Add(Me.lblAlertPeak)
        Me.sfAnimal.Controls.Add(Me.LabelControl76)
        Me.sfAnimal.Controls.Add(Me.udALertLow)
        Me.sfAnimal.Controls.Add(Me.udAlertPeak)
        Me.sfAnimal.Controls.Add(Me.LabelControl73)
        Me.sfAnimal.Controls.Add(Me.udAlert)
        Me.sfAnimal.Controls.Add(Me.LabelControl72)
        Me.sfAnimal.Controls.Add(Me.udMaxPlaces)
        Me.sfAnimal.Controls.Add(Me.txtAnimal)
        Me.sfAnimal.Controls.Add(Me.LabelControl42)
        Me.sfAnimal.Controls.Add(Me.LabelControl43)
        Me.sfAnimal.Location = New System.Drawing.Point(598, 160)
        Me.sfAnimal.Name = "sfAnimal"
        Me.sfAnimal.Size = New System.Drawing.Size(420, 250)
        Me.sfAnimal.TabIndex = 44
        Me.sfAnimal.Text = "Animal"
        '
        'lblAlertLow
        '
        Me.lblAlertLow.Location = New System.Drawing.Point(202, 158)
        Me.lblAlertLow.Name = "lblAlertLow"
        Me.lblAlertLow.Size = New System.Drawing.Size(91, 13)
        Me.lblAlertLow.TabIndex = 13
        Me.lblAlertLow.Text = "during low periods."
        '
        'LabelControl78
        '
        Me.LabelControl78.Location = New System.Drawing.Point(31, 158)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl78.TabIndex = 12
        Me.LabelControl78.Text = "Alert when exceeds"
        '
        'lblAlertPeak
        '
        Me.lblAlertPeak.Location = New System.Drawing.Point(202, 132)
        Me.lblAlertPeak.Name = "lblAlertPeak"
        Me.lblAlertPeak.Size = New System.Drawing.Size(98, 13)
        Me.lblAlertPeak.TabIndex = 11
        Me.lblAlertPeak.Text = "during peak periods."
        '
        'LabelControl76
        '
        Me.LabelControl76.Location = New System.Drawing.Point(31, 132)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl76.TabIndex = 10
        Me.LabelControl76.Text = "Alert when exceeds"
        '
        'udALertLow
        '
        Me.udALertLow.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udALertLow.Location = New System.Drawing.Point(132, 155)
        Me.udALertLow.Name = "udALertLow"
        Me.udALertLow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udALertLow.Properties.IsFloatValue = False
        Me.udALertLow.Properties.Mask.EditMask = "N00"
        Me.udALertLow.Size = New System.Drawing.Size(64, 20)
        Me.udALertLow.TabIndex = 9
        '
        'udAlertPeak
        '
        Me.udAlertPeak.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udAlertPeak.Location = New System.Drawing.Point(132, 129)
        Me.udAlertPeak.Name = "udAlertPeak"
        Me.udAlertPeak.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udAlertPeak.Properties.IsFloatValue = False
        Me.udAlertPeak.Properties.Mask.EditMask = "N00"
        Me.udAlertPeak.Size = New System.Drawing.Size(64, 20)
        Me.udAlertPeak.TabIndex = 7
        '
        'LabelControl73
        '
        Me.LabelControl73.Location = New System.Drawing.Point(202, 106)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl73.TabIndex = 8
        Me.LabelControl73.Text = "during normal periods."
        '
        'udAlert
        '
        Me.udAlert.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udAlert.Location = New System.Drawing.Point(132, 103)
        Me.udAlert.Name = "udAlert"
        Me.udAlert.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udAlert.Properties.IsFloatValue = False
        Me.udAlert.Properties.Mask.EditMask = "N00"
        Me.udAlert.Size = New System.Drawing.Size(64, 20)
        Me.udAlert.TabIndex = 5
        '
        'LabelControl72
        '
        Me.LabelControl72.Location = New System.Drawing.Point(31, 106)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl72.TabIndex = 6
        Me.LabelControl72.Text = "Alert when exceeds"
        '
        'udMaxPlaces
        '
        Me.udMaxPlaces.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udMaxPlaces.Location = New System.Drawing.Point(133, 77)
        Me.udMaxPlaces.Name = "udMaxPlaces"
        Me.udMaxPlaces.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udMaxPlaces.Properties.IsFloatValue = False
        Me.udMaxPlaces.Properties.Mask.EditMask = "N00"
        Me.udMaxPlaces.Size = New System.Drawing.Size(64, 20)
        Me.udMaxPlaces.TabIndex = 1
        Me.udMaxPlaces.Visible = False
        '
        'txtAnimal
        '
        Me.txtAnimal.Location = New System.Drawing.Point(133, 51)
        Me.txtAnimal.Name = "txtAnimal"
        Me.txtAnimal.Properties.MaxLength = 20
        Me.txtAnimal.Size = New System.Drawing.Size(237, 20)
        Me.txtAnimal.TabIndex = 0
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(75, 81)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl42.TabIndex = 4
        Me.LabelControl42.Text = "Max Places"
        Me.LabelControl42.Visible = False
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(96, 54)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl43.TabIndex = 0
        Me.LabelControl43.Text = "Animal"
        '
        'sfRunType
        '
        Me.sfRunType.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfRunType.AppearanceCaption.Options.UseFont = True
        Me.sfRunType.Controls.Add(Me.txtRunType)
        Me.sfRunType.Controls.Add(Me.LabelControl41)
        Me.sfRunType.Location = New System.Drawing.Point(558, 180)
        Me.sfRunType.Name = "sfRunType"
        Me.sfRunType.Size = New System.Drawing.Size(420, 250)
        Me.sfRunType.TabIndex = 45
        Me.sfRunType.Text = "Run Type"
        '
        'txtRunType
        '
        Me.txtRunType.Location = New System.Drawing.Point(133, 51)
        Me.txtRunType.Name = "txtRunType"
        Me.txtRunType.Properties.MaxLength = 12
        Me.txtRunType.Size = New System.Drawing.Size(237, 20)
        Me.txtRunType.TabIndex = 0
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(81, 54)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl41.TabIndex = 0
        Me.LabelControl41.Text = "Run Type"
        '
        'sfPayment
        '
        Me.sfPayment.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfPayment.AppearanceCaption.Options.UseFont = True
        Me.sfPayment.Controls.Add(Me.cmbBkStatusNew)
        Me.sfPayment.Controls.Add(Me.lblBookingStatus)
        Me.sfPayment.Controls.Add(Me.lblSurcharge)
        Me.sfPayment.Controls.Add(Me.cmbSurcharge)
        Me.sfPayment.Controls.Add(Me.lblPlusSurcharge)
        Me.sfPayment.Controls.Add(Me.popAddress)
        Me.sfPayment.Controls.Add(Me.optPayment)
        Me.sfPayment.Controls.Add(Me.cmbPayType)
        Me.sfPayment.Controls.Add(Me.dtpPmt)
        Me.sfPayment.Controls.Add(Me.txtPmtAmt)
        Me.sfPayment.Controls.Add(Me.btnDeposit)
        Me.sfPayment.Controls.Add(Me.cmbPayRef)
        Me.sfPayment.Controls.Add(Me.LabelControl45)
        Me.sfPayment.Controls.Add(Me.LabelControl46)
        Me.sfPayment.Controls.Add(Me.LabelControl47)
        Me.sfPayment.Controls.Add(Me.lblDeposit1)
        Me.sfPayment.Controls.Add(Me.lblDeposit2)
        Me.sfPayment.Controls.Add(Me.LabelControl50)
        Me.sfPayment.Location = New System.Drawing.Point(12, 286)
        Me.sfPayment.Name = "sfPayment"
        Me.sfPayment.Size = New System.Drawing.Size(420, 250)
        Me.sfPayment.TabIndex = 46
        Me.sfPayment.Text = "Payment"
        '
        'cmbBkStatusNew
        '
        Me.cmbBkStatusNew.Location = New System.Drawing.Point(133, 188)
        Me.cmbBkStatusNew.Name = "cmbBkStatusNew"
        Me.cmbBkStatusNew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBkStatusNew.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Booking", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Confirmed", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cancelled", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("No Show", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Provisional", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Stand By", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Online", "O", 6)})
        Me.cmbBkStatusNew.Properties.SmallImages = Me.ImageCollection1
        Me.cmbBkStatusNew.Size = New System.Drawing.Size(115, 20)
        Me.cmbBkStatusNew.TabIndex = 17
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
        'lblBookingStatus
        '
        Me.lblBookingStatus.Location = New System.Drawing.Point(55, 192)
        Me.lblBookingStatus.Name = "lblBookingStatus"
        Me.lblBookingStatus.Size = New System.Drawing.Size(71, 13)
        Me.lblBookingStatus.TabIndex = 16
        Me.lblBookingStatus.Text = "Booking Status"
        '
        'lblSurcharge
        '
        Me.lblSurcharge.Location = New System.Drawing.Point(254, 80)
        Me.lblSurcharge.Name = "lblSurcharge"
        Me.lblSurcharge.Size = New System.Drawing.Size(8, 13)
        Me.lblSurcharge.TabIndex = 14
        Me.lblSurcharge.Text = "+"
        '
        'cmbSurcharge
        '
        Me.cmbSurcharge.EditValue = "Surcharge"
        Me.cmbSurcharge.Location = New System.Drawing.Point(270, 77)
        Me.cmbSurcharge.Name = "cmbSurcharge"
    End Sub

End Class
End Namespace
