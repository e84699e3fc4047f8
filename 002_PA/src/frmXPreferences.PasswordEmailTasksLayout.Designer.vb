Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXPreferences))
        Me.txtCustomPet6.Name = "txtCustomPet6"
        Me.txtCustomPet6.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet6.TabIndex = 124
        Me.txtCustomPet5.Location = New System.Drawing.Point(198, 127)
        Me.txtCustomPet5.Name = "txtCustomPet5"
        Me.txtCustomPet5.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet5.TabIndex = 123
        Me.txtCustomPet4.Location = New System.Drawing.Point(198, 102)
        Me.txtCustomPet4.Name = "txtCustomPet4"
        Me.txtCustomPet4.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet4.TabIndex = 122
        Me.chkCustomPet5.Location = New System.Drawing.Point(24, 128)
        Me.chkCustomPet5.Name = "chkCustomPet5"
        Me.chkCustomPet5.Properties.Caption = "Custom field 5 display text"
        Me.chkCustomPet5.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet5.TabIndex = 119
        Me.chkCustomPet4.Location = New System.Drawing.Point(24, 103)
        Me.chkCustomPet4.Name = "chkCustomPet4"
        Me.chkCustomPet4.Properties.Caption = "Custom field 4 display text"
        Me.chkCustomPet4.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet4.TabIndex = 121
        Me.chkCustomPet6.Location = New System.Drawing.Point(24, 153)
        Me.chkCustomPet6.Name = "chkCustomPet6"
        Me.chkCustomPet6.Properties.Caption = "Custom field 6 display text"
        Me.chkCustomPet6.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet6.TabIndex = 120
        Me.LabelControl39.Location = New System.Drawing.Point(22, 292)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(420, 13)
        Me.LabelControl39.TabIndex = 118
        Me.LabelControl39.Text = "These data fields can be set in the Pet screen and will be displayed in appropria" & _
    "te grids."
        Me.LabelControl50.Location = New System.Drawing.Point(22, 275)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(263, 13)
        Me.LabelControl50.TabIndex = 117
        Me.LabelControl50.Text = "Enter a display text that will act as a label for the field."
        Me.LabelControl171.Location = New System.Drawing.Point(22, 258)
        Me.LabelControl171.Name = "LabelControl171"
        Me.LabelControl171.Size = New System.Drawing.Size(377, 13)
        Me.LabelControl171.TabIndex = 116
        Me.LabelControl171.Text = "Custom fields let you define your own data fields for data up to 30 characters." & _
    ""
        Me.txtCustomPet3.Location = New System.Drawing.Point(198, 77)
        Me.txtCustomPet3.Name = "txtCustomPet3"
        Me.txtCustomPet3.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet3.TabIndex = 115
        Me.txtCustomPet2.Location = New System.Drawing.Point(198, 52)
        Me.txtCustomPet2.Name = "txtCustomPet2"
        Me.txtCustomPet2.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet2.TabIndex = 114
        Me.txtCustomPet1.Location = New System.Drawing.Point(198, 27)
        Me.txtCustomPet1.Name = "txtCustomPet1"
        Me.txtCustomPet1.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet1.TabIndex = 113
        Me.chkCustomPet2.Location = New System.Drawing.Point(24, 53)
        Me.chkCustomPet2.Name = "chkCustomPet2"
        Me.chkCustomPet2.Properties.Caption = "Custom field 2 display text"
        Me.chkCustomPet2.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet2.TabIndex = 110
        Me.chkCustomPet1.Location = New System.Drawing.Point(24, 28)
        Me.chkCustomPet1.Name = "chkCustomPet1"
        Me.chkCustomPet1.Properties.Caption = "Custom field 1 display text"
        Me.chkCustomPet1.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet1.TabIndex = 112
        Me.chkCustomPet3.Location = New System.Drawing.Point(24, 78)
        Me.chkCustomPet3.Name = "chkCustomPet3"
        Me.chkCustomPet3.Properties.Caption = "Custom field 3 display text"
        Me.chkCustomPet3.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet3.TabIndex = 111
        Me.sfPassword.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfPassword.AppearanceCaption.Options.UseFont = True
        Me.sfPassword.Controls.Add(Me.GroupControl3)
        Me.sfPassword.Controls.Add(Me.sfMenu)
        Me.sfPassword.Location = New System.Drawing.Point(144, 5)
        Me.sfPassword.Name = "sfPassword"
        Me.sfPassword.Size = New System.Drawing.Size(628, 388)
        Me.sfPassword.TabIndex = 93
        Me.sfPassword.Text = "Password"
        Me.GroupControl3.Controls.Add(Me.txtDBPassword1)
        Me.GroupControl3.Controls.Add(Me.LabelControl172)
        Me.GroupControl3.Controls.Add(Me.btnApplyNow)
        Me.GroupControl3.Controls.Add(Me.txtDBPassword)
        Me.GroupControl3.Controls.Add(Me.txtDBPasswordOld)
        Me.GroupControl3.Controls.Add(Me.LabelControl170)
        Me.GroupControl3.Controls.Add(Me.lblOldPassword)
        Me.GroupControl3.Location = New System.Drawing.Point(40, 202)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(558, 166)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Database"
        Me.txtDBPassword1.Enabled = False
        Me.txtDBPassword1.Location = New System.Drawing.Point(134, 92)
        Me.txtDBPassword1.Name = "txtDBPassword1"
        Me.txtDBPassword1.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtDBPassword1.Size = New System.Drawing.Size(200, 20)
        Me.txtDBPassword1.TabIndex = 2
        Me.LabelControl172.Location = New System.Drawing.Point(34, 95)
        Me.LabelControl172.Name = "LabelControl172"
        Me.LabelControl172.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl172.TabIndex = 52
        Me.LabelControl172.Text = "Confirm Password"
        Me.btnApplyNow.Enabled = False
        Me.btnApplyNow.Location = New System.Drawing.Point(134, 126)
        Me.btnApplyNow.Name = "btnApplyNow"
        Me.btnApplyNow.Size = New System.Drawing.Size(65, 25)
        Me.btnApplyNow.TabIndex = 3
        Me.btnApplyNow.Text = "Apply Now"
        Me.txtDBPassword.Enabled = False
        Me.txtDBPassword.Location = New System.Drawing.Point(134, 61)
        Me.txtDBPassword.Name = "txtDBPassword"
        Me.txtDBPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtDBPassword.Size = New System.Drawing.Size(200, 20)
        Me.txtDBPassword.TabIndex = 1
        Me.txtDBPasswordOld.Enabled = False
        Me.txtDBPasswordOld.Location = New System.Drawing.Point(134, 31)
        Me.txtDBPasswordOld.Name = "txtDBPasswordOld"
        Me.txtDBPasswordOld.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtDBPasswordOld.Size = New System.Drawing.Size(200, 20)
        Me.txtDBPasswordOld.TabIndex = 0
        Me.LabelControl170.Location = New System.Drawing.Point(48, 65)
        Me.LabelControl170.Name = "LabelControl170"
        Me.LabelControl170.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl170.TabIndex = 0
        Me.LabelControl170.Text = "New Password"
        Me.lblOldPassword.Location = New System.Drawing.Point(52, 34)
        Me.lblOldPassword.Name = "lblOldPassword"
        Me.lblOldPassword.Size = New System.Drawing.Size(65, 13)
        Me.lblOldPassword.TabIndex = 1
        Me.lblOldPassword.Text = "Old Password"
        Me.sfMenu.Controls.Add(Me.txtPassword)
        Me.sfMenu.Controls.Add(Me.txtPassword1)
        Me.sfMenu.Controls.Add(Me.LabelControl34)
        Me.sfMenu.Controls.Add(Me.LabelControl35)
        Me.sfMenu.Location = New System.Drawing.Point(40, 41)
        Me.sfMenu.Name = "sfMenu"
        Me.sfMenu.Size = New System.Drawing.Size(558, 143)
        Me.sfMenu.TabIndex = 2
        Me.sfMenu.Text = "System Setup && Preferences"
        Me.txtPassword.Location = New System.Drawing.Point(133, 46)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(201, 20)
        Me.txtPassword.TabIndex = 0
        Me.txtPassword1.Location = New System.Drawing.Point(134, 77)
        Me.txtPassword1.Name = "txtPassword1"
        Me.txtPassword1.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword1.Size = New System.Drawing.Size(200, 20)
        Me.txtPassword1.TabIndex = 1
        Me.LabelControl34.Location = New System.Drawing.Point(47, 50)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl34.TabIndex = 0
        Me.LabelControl34.Text = "Enter Password"
        Me.LabelControl35.Location = New System.Drawing.Point(34, 80)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl35.TabIndex = 1
        Me.LabelControl35.Text = "Confirm Password"
        Me.sfEmailSettings.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfEmailSettings.AppearanceCaption.Options.UseFont = True
        Me.sfEmailSettings.Controls.Add(Me.chkTLS12)
        Me.sfEmailSettings.Controls.Add(Me.chkTLS11)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl110)
        Me.sfEmailSettings.Controls.Add(Me.btnBrowseTemplate)
        Me.sfEmailSettings.Controls.Add(Me.txtTemplate)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl9)
        Me.sfEmailSettings.Controls.Add(Me.txtTestEmail)
        Me.sfEmailSettings.Controls.Add(Me.btnTestEmail)
        Me.sfEmailSettings.Controls.Add(Me.chkSSL)
        Me.sfEmailSettings.Controls.Add(Me.txtSMTPUser)
        Me.sfEmailSettings.Controls.Add(Me.txtSMTPPassword)
        Me.sfEmailSettings.Controls.Add(Me.txtSenderName)
        Me.sfEmailSettings.Controls.Add(Me.txtSenderEmail)
        Me.sfEmailSettings.Controls.Add(Me.txtMessageTimeout)
        Me.sfEmailSettings.Controls.Add(Me.txtSMTPPort)
        Me.sfEmailSettings.Controls.Add(Me.txtSMTPServer)
        Me.sfEmailSettings.Controls.Add(Me.cmbEmail)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl17)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl16)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl15)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl14)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl13)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl12)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl11)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl10)
        Me.sfEmailSettings.Controls.Add(Me.LabelControl8)
        Me.sfEmailSettings.Location = New System.Drawing.Point(144, 5)
        Me.sfEmailSettings.Name = "sfEmailSettings"
        Me.sfEmailSettings.Size = New System.Drawing.Size(628, 388)
        Me.sfEmailSettings.TabIndex = 93
        Me.sfEmailSettings.Text = "Email Settings"
        Me.chkTLS12.Location = New System.Drawing.Point(464, 243)
        Me.chkTLS12.Name = "chkTLS12"
        Me.chkTLS12.Properties.Caption = "TLS 1.2"
        Me.chkTLS12.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkTLS12.Size = New System.Drawing.Size(63, 19)
        Me.chkTLS12.TabIndex = 27
        Me.chkTLS11.Location = New System.Drawing.Point(464, 218)
        Me.chkTLS11.Name = "chkTLS11"
        Me.chkTLS11.Properties.Caption = "TLS 1.1"
        Me.chkTLS11.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkTLS11.Size = New System.Drawing.Size(63, 19)
        Me.chkTLS11.TabIndex = 26
        Me.LabelControl110.Location = New System.Drawing.Point(29, 79)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl110.TabIndex = 25
        Me.LabelControl110.Text = "Outlook Template"
        Me.btnBrowseTemplate.Location = New System.Drawing.Point(340, 76)
        Me.btnBrowseTemplate.Name = "btnBrowseTemplate"
        Me.btnBrowseTemplate.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowseTemplate.TabIndex = 24
        Me.btnBrowseTemplate.Text = "Browse ..."
        Me.txtTemplate.Location = New System.Drawing.Point(118, 76)
        Me.txtTemplate.Name = "txtTemplate"
        Me.txtTemplate.Size = New System.Drawing.Size(216, 20)
        Me.txtTemplate.TabIndex = 23
        Me.LabelControl9.Location = New System.Drawing.Point(118, 333)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(233, 13)
        Me.LabelControl9.TabIndex = 22
        Me.LabelControl9.Text = "Please check mailbox to confirm successful send."
        Me.txtTestEmail.Enabled = False
        Me.txtTestEmail.Location = New System.Drawing.Point(118, 307)
        Me.txtTestEmail.Name = "txtTestEmail"
        Me.txtTestEmail.Size = New System.Drawing.Size(216, 20)
        Me.txtTestEmail.TabIndex = 9
        Me.btnTestEmail.Location = New System.Drawing.Point(7, 304)
        Me.btnTestEmail.Name = "btnTestEmail"
        Me.btnTestEmail.Size = New System.Drawing.Size(105, 25)
        Me.btnTestEmail.TabIndex = 10
        Me.btnTestEmail.Text = "Send test email to:"
        Me.chkSSL.Location = New System.Drawing.Point(370, 195)
        Me.chkSSL.Name = "chkSSL"
        Me.chkSSL.Properties.Caption = "Encrypted connection (SSL)"
        Me.chkSSL.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSSL.Size = New System.Drawing.Size(157, 19)
        Me.chkSSL.TabIndex = 8
        Me.txtSMTPUser.Enabled = False
        Me.txtSMTPUser.Location = New System.Drawing.Point(118, 169)
        Me.txtSMTPUser.Name = "txtSMTPUser"
        Me.txtSMTPUser.Size = New System.Drawing.Size(216, 20)
        Me.txtSMTPUser.TabIndex = 2
        Me.txtSMTPPassword.Enabled = False
        Me.txtSMTPPassword.Location = New System.Drawing.Point(118, 195)
        Me.txtSMTPPassword.Name = "txtSMTPPassword"
        Me.txtSMTPPassword.Size = New System.Drawing.Size(216, 20)
        Me.txtSMTPPassword.TabIndex = 3
        Me.txtSenderName.Enabled = False
        Me.txtSenderName.Location = New System.Drawing.Point(118, 238)
        Me.txtSenderName.Name = "txtSenderName"
        Me.txtSenderName.Size = New System.Drawing.Size(216, 20)
        Me.txtSenderName.TabIndex = 4
        Me.txtSenderEmail.Enabled = False
        Me.txtSenderEmail.Location = New System.Drawing.Point(118, 264)
        Me.txtSenderEmail.Name = "txtSenderEmail"
        Me.txtSenderEmail.Size = New System.Drawing.Size(216, 20)
        Me.txtSenderEmail.TabIndex = 5
        Me.txtMessageTimeout.Enabled = False
        Me.txtMessageTimeout.Location = New System.Drawing.Point(510, 169)
        Me.txtMessageTimeout.Name = "txtMessageTimeout"
        Me.txtMessageTimeout.Size = New System.Drawing.Size(72, 20)
        Me.txtMessageTimeout.TabIndex = 7
        Me.txtSMTPPort.Enabled = False
        Me.txtSMTPPort.Location = New System.Drawing.Point(510, 142)
        Me.txtSMTPPort.Name = "txtSMTPPort"
        Me.txtSMTPPort.Size = New System.Drawing.Size(72, 20)
        Me.txtSMTPPort.TabIndex = 6
        Me.txtSMTPServer.Enabled = False
        Me.txtSMTPServer.Location = New System.Drawing.Point(118, 103)
        Me.txtSMTPServer.Name = "txtSMTPServer"
        Me.txtSMTPServer.Size = New System.Drawing.Size(216, 20)
        Me.txtSMTPServer.TabIndex = 1
        Me.cmbEmail.Location = New System.Drawing.Point(118, 50)
        Me.cmbEmail.Name = "cmbEmail"
        Me.cmbEmail.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEmail.Properties.Items.AddRange(New Object() {"Outlook", "Default Email Program", "Direct SMTP", "Thunderbird"})
        Me.cmbEmail.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbEmail.Size = New System.Drawing.Size(216, 20)
        Me.cmbEmail.TabIndex = 0
        Me.LabelControl17.Location = New System.Drawing.Point(51, 106)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl17.TabIndex = 9
        Me.LabelControl17.Text = "SMTP Server"
        Me.LabelControl16.Location = New System.Drawing.Point(69, 145)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(265, 13)
        Me.LabelControl16.TabIndex = 8
        Me.LabelControl16.Text = "Only required if you need to login to your SMTP server."
        Me.LabelControl15.Location = New System.Drawing.Point(35, 172)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl15.TabIndex = 7
        Me.LabelControl15.Text = "SMTP Username"
        Me.LabelControl14.Location = New System.Drawing.Point(37, 198)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl14.TabIndex = 6
        Me.LabelControl14.Text = "SMTP Password"
        Me.LabelControl13.Location = New System.Drawing.Point(43, 241)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl13.TabIndex = 5
        Me.LabelControl13.Text = "Senders Name"
        Me.LabelControl12.Location = New System.Drawing.Point(46, 267)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl12.TabIndex = 4
        Me.LabelControl12.Text = "Senders Email"
        Me.LabelControl11.Location = New System.Drawing.Point(415, 145)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl11.TabIndex = 3
        Me.LabelControl11.Text = "SMTP Port Number"
        Me.LabelControl10.Location = New System.Drawing.Point(389, 172)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(115, 13)
        Me.LabelControl10.TabIndex = 2
        Me.LabelControl10.Text = "Message Timeout (secs)"
        Me.LabelControl8.Location = New System.Drawing.Point(49, 53)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "Email Method"
        Me.sfTasks.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfTasks.AppearanceCaption.Options.UseFont = True
        Me.sfTasks.Controls.Add(Me.cmbConfirmedTask)
        Me.sfTasks.Controls.Add(Me.LabelControl168)
        Me.sfTasks.Controls.Add(Me.seConfirmedDays)
        Me.sfTasks.Controls.Add(Me.chkProvTask)
        Me.sfTasks.Controls.Add(Me.seDays)
        Me.sfTasks.Controls.Add(Me.chkConfirmedTask)
        Me.sfTasks.Controls.Add(Me.LabelControl136)
        Me.sfTasks.Controls.Add(Me.cmbOnlineTask)
        Me.sfTasks.Controls.Add(Me.cmbProvTask)
        Me.sfTasks.Controls.Add(Me.LabelControl167)
        Me.sfTasks.Controls.Add(Me.seOnlineDays)
        Me.sfTasks.Controls.Add(Me.chkOnlineTask)
        Me.sfTasks.Controls.Add(Me.cmbBookingsTask)
        Me.sfTasks.Controls.Add(Me.LabelControl166)
        Me.sfTasks.Controls.Add(Me.seBookingDays)
        Me.sfTasks.Controls.Add(Me.chkBookingsTask)
        Me.sfTasks.Controls.Add(Me.cmbPickupText)
        Me.sfTasks.Controls.Add(Me.cmbPickup)
        Me.sfTasks.Controls.Add(Me.chkPickupTask)
        Me.sfTasks.Location = New System.Drawing.Point(144, 5)
        Me.sfTasks.Name = "sfTasks"
        Me.sfTasks.Size = New System.Drawing.Size(628, 388)
        Me.sfTasks.TabIndex = 101
        Me.sfTasks.Text = "Tasks/Reminders"
        Me.cmbConfirmedTask.Location = New System.Drawing.Point(400, 128)
        Me.cmbConfirmedTask.Name = "cmbConfirmedTask"
        Me.cmbConfirmedTask.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConfirmedTask.Properties.Items.AddRange(New Object() {"before start date", "after booking added"})
        Me.cmbConfirmedTask.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbConfirmedTask.Size = New System.Drawing.Size(119, 20)
        Me.cmbConfirmedTask.TabIndex = 53
        Me.LabelControl168.Location = New System.Drawing.Point(369, 131)
        Me.LabelControl168.Name = "LabelControl168"
        Me.LabelControl168.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl168.TabIndex = 52
        Me.LabelControl168.Text = "days"
        Me.seConfirmedDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seConfirmedDays.Location = New System.Drawing.Point(322, 128)
        Me.seConfirmedDays.Name = "seConfirmedDays"
        Me.seConfirmedDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seConfirmedDays.Properties.Mask.EditMask = "n0"
        Me.seConfirmedDays.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.seConfirmedDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seConfirmedDays.Size = New System.Drawing.Size(42, 20)
        Me.seConfirmedDays.TabIndex = 51
        Me.chkProvTask.Location = New System.Drawing.Point(32, 179)
        Me.chkProvTask.Name = "chkProvTask"
        Me.chkProvTask.Properties.Caption = "Create reminder Task for Provisional bookings"
        Me.chkProvTask.Size = New System.Drawing.Size(256, 19)
        Me.chkProvTask.TabIndex = 36
        Me.seDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seDays.Location = New System.Drawing.Point(322, 178)
        Me.seDays.Name = "seDays"
        Me.seDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seDays.Properties.Mask.EditMask = "n0"
        Me.seDays.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.seDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seDays.Size = New System.Drawing.Size(42, 20)
        Me.seDays.TabIndex = 37
        Me.chkConfirmedTask.Location = New System.Drawing.Point(32, 129)
        Me.chkConfirmedTask.Name = "chkConfirmedTask"
        Me.chkConfirmedTask.Properties.Caption = "Create reminder Task for Confirmed bookings"
        Me.chkConfirmedTask.Size = New System.Drawing.Size(256, 19)
        Me.chkConfirmedTask.TabIndex = 50
        Me.LabelControl136.Location = New System.Drawing.Point(369, 181)
        Me.LabelControl136.Name = "LabelControl136"
        Me.LabelControl136.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl136.TabIndex = 38
        Me.LabelControl136.Text = "days"
        Me.cmbOnlineTask.Location = New System.Drawing.Point(400, 153)
        Me.cmbOnlineTask.Name = "cmbOnlineTask"
        Me.cmbOnlineTask.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOnlineTask.Properties.Items.AddRange(New Object() {"before start date", "after booking added"})
        Me.cmbOnlineTask.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOnlineTask.Size = New System.Drawing.Size(119, 20)
        Me.cmbOnlineTask.TabIndex = 49
        Me.cmbProvTask.Location = New System.Drawing.Point(400, 178)
        Me.cmbProvTask.Name = "cmbProvTask"
        Me.cmbProvTask.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProvTask.Properties.Items.AddRange(New Object() {"before start date", "after booking added"})
        Me.cmbProvTask.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbProvTask.Size = New System.Drawing.Size(119, 20)
        Me.cmbProvTask.TabIndex = 39
        Me.LabelControl167.Location = New System.Drawing.Point(369, 156)
        Me.LabelControl167.Name = "LabelControl167"
        Me.LabelControl167.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl167.TabIndex = 48
        Me.LabelControl167.Text = "days"
        Me.seOnlineDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seOnlineDays.Location = New System.Drawing.Point(322, 153)
        Me.seOnlineDays.Name = "seOnlineDays"
        Me.seOnlineDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seOnlineDays.Properties.Mask.EditMask = "n0"
        Me.seOnlineDays.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.seOnlineDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seOnlineDays.Size = New System.Drawing.Size(42, 20)
        Me.seOnlineDays.TabIndex = 47
        Me.chkOnlineTask.Location = New System.Drawing.Point(32, 154)
        Me.chkOnlineTask.Name = "chkOnlineTask"
        Me.chkOnlineTask.Properties.Caption = "Create reminder Task for Online bookings"
        Me.chkOnlineTask.Size = New System.Drawing.Size(256, 19)
        Me.chkOnlineTask.TabIndex = 46
        Me.cmbBookingsTask.Location = New System.Drawing.Point(400, 103)
        Me.cmbBookingsTask.Name = "cmbBookingsTask"
        Me.cmbBookingsTask.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBookingsTask.Properties.Items.AddRange(New Object() {"before start date", "after booking added"})
        Me.cmbBookingsTask.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBookingsTask.Size = New System.Drawing.Size(119, 20)
        Me.cmbBookingsTask.TabIndex = 45
        Me.LabelControl166.Location = New System.Drawing.Point(369, 106)
        Me.LabelControl166.Name = "LabelControl166"
        Me.LabelControl166.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl166.TabIndex = 44
        Me.LabelControl166.Text = "days"
        Me.seBookingDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seBookingDays.Location = New System.Drawing.Point(322, 103)
        Me.seBookingDays.Name = "seBookingDays"
        Me.seBookingDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seBookingDays.Properties.Mask.EditMask = "n0"
        Me.seBookingDays.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.seBookingDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seBookingDays.Size = New System.Drawing.Size(42, 20)
        Me.seBookingDays.TabIndex = 43
        Me.chkBookingsTask.Location = New System.Drawing.Point(32, 104)
        Me.chkBookingsTask.Name = "chkBookingsTask"
        Me.chkBookingsTask.Properties.Caption = "Create reminder Task for bookings"
        Me.chkBookingsTask.Size = New System.Drawing.Size(294, 19)
        Me.chkBookingsTask.TabIndex = 42
        Me.cmbPickupText.Location = New System.Drawing.Point(449, 53)
        Me.cmbPickupText.Name = "cmbPickupText"
        Me.cmbPickupText.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPickupText.Properties.Items.AddRange(New Object() {"1 hour", "2 hours", "4 hours", "8 hours", "1 day", "2 days", "3 days", "4 days", "1 week", "2 weeks"})
        Me.cmbPickupText.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPickupText.Size = New System.Drawing.Size(119, 20)
        Me.cmbPickupText.TabIndex = 41
        Me.cmbPickup.Location = New System.Drawing.Point(321, 53)
        Me.cmbPickup.Name = "cmbPickup"
        Me.cmbPickup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPickup.Properties.Items.AddRange(New Object() {"with no reminder", "with reminder"})
        Me.cmbPickup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPickup.Size = New System.Drawing.Size(119, 20)
        Me.cmbPickup.TabIndex = 40
        Me.chkPickupTask.Location = New System.Drawing.Point(32, 54)
        Me.chkPickupTask.Name = "chkPickupTask"
        Me.chkPickupTask.Properties.Caption = "Create Task entry for Pickup/Dropoff appointments"
        Me.chkPickupTask.Size = New System.Drawing.Size(337, 19)
        Me.chkPickupTask.TabIndex = 35
        Me.sfInvoice.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfInvoice.AppearanceCaption.Options.UseFont = True
        Me.sfInvoice.Controls.Add(Me.chkDisplayPayments)
        Me.sfInvoice.Controls.Add(Me.LabelControl169)
        Me.sfInvoice.Controls.Add(Me.cmbInvoice)
        Me.sfInvoice.Controls.Add(Me.LabelControl28)
        Me.sfInvoice.Controls.Add(Me.cmbInvDate)
        Me.sfInvoice.Controls.Add(Me.LabelControl44)
        Me.sfInvoice.Location = New System.Drawing.Point(144, 5)
        Me.sfInvoice.Name = "sfInvoice"
        Me.sfInvoice.Size = New System.Drawing.Size(628, 388)
        Me.sfInvoice.TabIndex = 99
        Me.sfInvoice.Text = "Invoice"
        Me.chkDisplayPayments.Location = New System.Drawing.Point(239, 160)
        Me.chkDisplayPayments.Name = "chkDisplayPayments"
        Me.chkDisplayPayments.Properties.Caption = ""
        Me.chkDisplayPayments.Size = New System.Drawing.Size(41, 19)
        Me.chkDisplayPayments.TabIndex = 105
        Me.LabelControl169.Location = New System.Drawing.Point(98, 162)
        Me.LabelControl169.Name = "LabelControl169"
        Me.LabelControl169.Size = New System.Drawing.Size(137, 13)
        Me.LabelControl169.TabIndex = 104
        Me.LabelControl169.Text = "Display Payments on Invoice"
        Me.cmbInvoice.Location = New System.Drawing.Point(241, 126)
        Me.cmbInvoice.Name = "cmbInvoice"
        Me.cmbInvoice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbInvoice.Properties.Items.AddRange(New Object() {"Use the booking id", "Manually enter"})
        Me.cmbInvoice.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbInvoice.Size = New System.Drawing.Size(180, 20)
        Me.cmbInvoice.TabIndex = 102
        Me.LabelControl28.Location = New System.Drawing.Point(156, 129)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl28.TabIndex = 103
        Me.LabelControl28.Text = "Invoice numbers"
        Me.cmbInvDate.Location = New System.Drawing.Point(241, 94)
        Me.cmbInvDate.Name = "cmbInvDate"
        Me.cmbInvDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbInvDate.Properties.Items.AddRange(New Object() {"Default to Start Date", "Default to End Date", "Auto update to Start Date", "Auto update to End Date", "Default to Creation Date"})
        Me.cmbInvDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbInvDate.Size = New System.Drawing.Size(180, 20)
        Me.cmbInvDate.TabIndex = 100
        Me.LabelControl44.Location = New System.Drawing.Point(173, 97)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl44.TabIndex = 101
        Me.LabelControl44.Text = "Invoice Date"
        Me.sfPayment.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfPayment.AppearanceCaption.Options.UseFont = True
        Me.sfPayment.Controls.Add(Me.cmbPayType)
        Me.sfPayment.Controls.Add(Me.txtDefaultDeposit)
        Me.sfPayment.Controls.Add(Me.txtMinimumDeposit)
        Me.sfPayment.Controls.Add(Me.LabelControl48)
        Me.sfPayment.Controls.Add(Me.LabelControl47)
        Me.sfPayment.Controls.Add(Me.LabelControl46)
        Me.sfPayment.Location = New System.Drawing.Point(144, 5)
        Me.sfPayment.Name = "sfPayment"
        Me.sfPayment.Size = New System.Drawing.Size(628, 388)
        Me.sfPayment.TabIndex = 100
        Me.sfPayment.Text = "Payments/Deposits"
        Me.cmbPayType.Location = New System.Drawing.Point(253, 85)
        Me.cmbPayType.Name = "cmbPayType"
        Me.cmbPayType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPayType.Properties.Items.AddRange(New Object() {"", "Bank Xfer", "Cash", "Cheque", "Credit Card", "Debit Card", "Direct Debit", "EFTPOS", "iCredit", "iDebit", "Internet", "Other", "Prepaid", "Refused Card", "Refused Cheq", "Transfer"})
        Me.cmbPayType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPayType.Size = New System.Drawing.Size(134, 20)
        Me.cmbPayType.TabIndex = 106
        Me.txtDefaultDeposit.Location = New System.Drawing.Point(253, 121)
        Me.txtDefaultDeposit.Name = "txtDefaultDeposit"
        Me.txtDefaultDeposit.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDefaultDeposit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDefaultDeposit.Properties.Mask.EditMask = "n3"
        Me.txtDefaultDeposit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDefaultDeposit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDefaultDeposit.Size = New System.Drawing.Size(80, 20)
        Me.txtDefaultDeposit.TabIndex = 107
        Me.txtMinimumDeposit.Location = New System.Drawing.Point(254, 157)
        Me.txtMinimumDeposit.Name = "txtMinimumDeposit"
        Me.txtMinimumDeposit.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMinimumDeposit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMinimumDeposit.Properties.Mask.EditMask = "c"
        Me.txtMinimumDeposit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMinimumDeposit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMinimumDeposit.Size = New System.Drawing.Size(80, 20)
        Me.txtMinimumDeposit.TabIndex = 108
        Me.LabelControl48.Location = New System.Drawing.Point(142, 88)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl48.TabIndex = 111
        Me.LabelControl48.Text = "Default payment type"
        Me.LabelControl47.Location = New System.Drawing.Point(117, 124)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl47.TabIndex = 110
        Me.LabelControl47.Text = "Default % deposit required"
        Me.LabelControl46.Location = New System.Drawing.Point(88, 160)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl46.TabIndex = 109
        Me.LabelControl46.Text = "Minimum deposit amount required"
        Me.sfIcons.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfIcons.AppearanceCaption.Options.UseFont = True
        Me.sfIcons.Controls.Add(Me.cmbStandByIcon)
        Me.sfIcons.Controls.Add(Me.cmbProvisionalIcon)
        Me.sfIcons.Controls.Add(Me.cmbBookingIcon)
        Me.sfIcons.Controls.Add(Me.LabelControl135)
        Me.sfIcons.Controls.Add(Me.LabelControl125)
        Me.sfIcons.Controls.Add(Me.LabelControl131)
        Me.sfIcons.Location = New System.Drawing.Point(144, 5)
        Me.sfIcons.Name = "sfIcons"
        Me.sfIcons.Size = New System.Drawing.Size(628, 388)
        Me.sfIcons.TabIndex = 98
        Me.sfIcons.Text = "Icons"
        Me.cmbStandByIcon.Location = New System.Drawing.Point(473, 70)
        Me.cmbStandByIcon.Name = "cmbStandByIcon"
        Me.cmbStandByIcon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStandByIcon.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmbStandByIcon.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "blue", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "green", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "red", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "white", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "yellow", 4)})
        Me.cmbStandByIcon.Properties.SmallImages = Me.ImageCollection1
        Me.cmbStandByIcon.Size = New System.Drawing.Size(69, 20)
        Me.cmbStandByIcon.TabIndex = 5
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.cmbProvisionalIcon.Location = New System.Drawing.Point(297, 71)
        Me.cmbProvisionalIcon.Name = "cmbProvisionalIcon"
        Me.cmbProvisionalIcon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProvisionalIcon.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmbProvisionalIcon.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "blue", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "green", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "red", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "white", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "yellow", 4)})
        Me.cmbProvisionalIcon.Properties.SmallImages = Me.ImageCollection1
        Me.cmbProvisionalIcon.Size = New System.Drawing.Size(69, 20)
        Me.cmbProvisionalIcon.TabIndex = 4
        Me.cmbBookingIcon.Location = New System.Drawing.Point(119, 71)
        Me.cmbBookingIcon.Name = "cmbBookingIcon"
        Me.cmbBookingIcon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBookingIcon.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmbBookingIcon.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "blue", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "green", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "red", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "white", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "yellow", 4)})
        Me.cmbBookingIcon.Properties.SmallImages = Me.ImageCollection1
        Me.cmbBookingIcon.Size = New System.Drawing.Size(69, 20)
        Me.cmbBookingIcon.TabIndex = 3
        Me.LabelControl135.Location = New System.Drawing.Point(421, 74)
        Me.LabelControl135.Name = "LabelControl135"
        Me.LabelControl135.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl135.TabIndex = 2
        Me.LabelControl135.Text = "Stand By"
        Me.LabelControl125.Location = New System.Drawing.Point(239, 75)
        Me.LabelControl125.Name = "LabelControl125"
        Me.LabelControl125.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl125.TabIndex = 1
        Me.LabelControl125.Text = "Provisional"
        Me.LabelControl131.Location = New System.Drawing.Point(73, 75)
        Me.LabelControl131.Name = "LabelControl131"
    End Sub
End Class
End Namespace
