Namespace PA
Partial Public Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

#Region "OK and Cancel"

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The menu password is typed twice and both must agree.
        If txtPassword.Text <> txtPassword1.Text Then
            MsgBox("The two passwords do not match.", MsgBoxStyle.Exclamation)
            lstSetup.SelectedIndex = pref.PASSWORD
            txtPassword.Focus()
            Exit Sub
        End If

        pr_store_diary()
        pr_store_colours()
        pr_store_custom()
        pr_store_functions()
        pr_store_general()
        pr_store_logo()
        pr_store_tax()
        pr_store_email_settings()
        pr_store_password()
        pr_store_postcode()
        pr_store_booking_types()
        pr_store_sms()
        pr_store_hiding()
        pr_store_formats()
        pr_store_online()
        pr_store_icons()
        pr_store_invoice()
        pr_store_payments()
        pr_store_folders()
        pr_store_rates()

        pr_write_prefs()

        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' A test e-mail may have put unsaved settings into gPrefs, so the stored ones are read back.
        pr_read_prefs()
        Me.DialogResult = DialogResult.Cancel
    End Sub

#End Region

#Region "section stores: each puts its section's controls back into gPrefs, as the loaders read them"

    Private Sub pr_store_diary()
        gPrefs(20) = String.Format("{0:HH:mm}", dteGroomStart.Time)
        gPrefs(21) = String.Format("{0:HH:mm}", dteGroomEnd.Time)
        gPrefs(22) = String.Format("{0:HH:mm}", dteHydroStart.Time)
        gPrefs(23) = String.Format("{0:HH:mm}", dteHydroEnd.Time)
        gPrefs(24) = String.Format("{0:HH:mm}", dteDaycampStart.Time)
        gPrefs(25) = String.Format("{0:HH:mm}", dteDaycampEnd.Time)
        gPrefs(28) = String.Format("{0:HH:mm}", dteWalkStart.Time)
        gPrefs(29) = String.Format("{0:HH:mm}", dteWalkEnd.Time)
    End Sub

    Private Sub pr_store_custom_field(ByVal chk As DevExpress.XtraEditors.CheckEdit, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit, ByVal iFlag As Integer, ByVal iText As Integer, ByVal iType As Integer)
        gPrefs(iFlag) = IIf(chk.Checked, "Y", "")
        gPrefs(iText) = txt.Text
        gPrefs(iType) = IIf(cmb.Text = "", "Text", cmb.Text)
    End Sub

    Private Sub pr_store_custom()
        pr_store_custom_field(chkCustom1, txtCustom1, cmbCustom1, 60, 61, 232)
        pr_store_custom_field(chkCustom2, txtCustom2, cmbCustom2, 62, 63, 233)
        pr_store_custom_field(chkCustom3, txtCustom3, cmbCustom3, 64, 65, 234)
        pr_store_custom_field(chkCustom4, txtcustom4, cmbCustom4, 220, 221, 235)
        pr_store_custom_field(chkCustom5, txtCustom5, cmbCustom5, 222, 223, 236)
        pr_store_custom_field(chkCustom6, txtCustom6, cmbCustom6, 224, 225, 237)
        pr_store_custom_field(chkCustom7, txtCustom7, cmbCustom7, 226, 227, 238)
        pr_store_custom_field(chkCustom8, txtCustom8, cmbCustom8, 228, 229, 239)
        pr_store_custom_field(chkCustom9, txtCustom9, cmbCustom9, 230, 231, 240)

        pr_store_custom_field(chkCustomPet1, txtCustomPet1, cmbCustomPet1, 241, 242, 259)
        pr_store_custom_field(chkCustomPet2, txtCustomPet2, cmbCustomPet2, 243, 244, 260)
        pr_store_custom_field(chkCustomPet3, txtCustomPet3, cmbCustomPet3, 245, 246, 261)
        pr_store_custom_field(chkCustomPet4, txtCustomPet4, cmbCustomPet4, 247, 248, 262)
        pr_store_custom_field(chkCustomPet5, txtCustomPet5, cmbCustomPet5, 249, 250, 263)
        pr_store_custom_field(chkCustomPet6, txtCustomPet6, cmbCustomPet6, 251, 252, 264)
        pr_store_custom_field(chkCustomPet7, txtCustomPet7, cmbCustomPet7, 253, 254, 265)
        pr_store_custom_field(chkCustomPet8, txtCustomPet8, cmbCustomPet8, 255, 256, 266)
        pr_store_custom_field(chkCustomPet9, txtCustomPet9, cmbCustomPet9, 257, 258, 267)

        pr_store_custom_field(chkCustomBk1, txtCustomBk1, cmbCustomBk1, 268, 269, 286)
        pr_store_custom_field(chkCustomBk2, txtCustomBk2, cmbCustomBk2, 270, 271, 287)
        pr_store_custom_field(chkCustomBk3, txtCustomBk3, cmbCustomBk3, 272, 273, 288)
        pr_store_custom_field(chkCustomBk4, txtCustomBk4, cmbCustomBk4, 274, 275, 289)
        pr_store_custom_field(chkCustomBk5, txtCustomBk5, cmbCustomBk5, 276, 277, 290)
        pr_store_custom_field(chkCustomBk6, txtCustomBk6, cmbCustomBk6, 278, 279, 291)
        pr_store_custom_field(chkCustomBk7, txtCustomBk7, cmbCustomBk7, 280, 281, 292)
        pr_store_custom_field(chkCustomBk8, txtCustomBk8, cmbCustomBk8, 282, 283, 293)
        pr_store_custom_field(chkCustomBk9, txtCustomBk9, cmbCustomBk9, 284, 285, 294)
    End Sub

    Private Sub pr_store_general()
        gPrefs(55) = String.Format("{0:HH:mm}", txtPickupTime.Time)
        gPrefs(56) = String.Format("{0:HH:mm}", txtDropoffTime.Time)
        gPrefs(131) = String.Format("{0:HH:mm}", txtWorkStart.Time)
        gPrefs(132) = String.Format("{0:HH:mm}", txtWorkEnd.Time)
        gPrefs(163) = String.Format("{0:HH:mm}", txtArrivingMon.Time)
        gPrefs(164) = String.Format("{0:HH:mm}", txtLeavingMon.Time)
        gPrefs(165) = String.Format("{0:HH:mm}", txtArrivingTue.Time)
        gPrefs(166) = String.Format("{0:HH:mm}", txtLeavingTue.Time)
        gPrefs(167) = String.Format("{0:HH:mm}", txtArrivingWed.Time)
        gPrefs(168) = String.Format("{0:HH:mm}", txtLeavingWed.Time)
        gPrefs(169) = String.Format("{0:HH:mm}", txtArrivingThu.Time)
        gPrefs(170) = String.Format("{0:HH:mm}", txtLeavingThu.Time)
        gPrefs(171) = String.Format("{0:HH:mm}", txtArrivingFri.Time)
        gPrefs(172) = String.Format("{0:HH:mm}", txtLeavingFri.Time)
        gPrefs(173) = String.Format("{0:HH:mm}", txtArrivingSat.Time)
        gPrefs(174) = String.Format("{0:HH:mm}", txtLeavingSat.Time)
        gPrefs(175) = String.Format("{0:HH:mm}", txtArrivingSun.Time)
        gPrefs(176) = String.Format("{0:HH:mm}", txtLeavingSun.Time)
        gPrefs(145) = cmbRollover.Text
        gPrefs(133) = IIf(cmbCallerID.SelectedIndex = 1, "N", "Y")

        gPrefs(57) = IIf(chkReportTimes.Checked, "Y", "N")
        gPrefs(180) = IIf(chkReportIcons.Checked, "Y", "N")
        gPrefs(179) = IIf(chkShowBalance.Checked, "Y", "N")
        gPrefs(102) = IIf(chkAddExtra.Checked, "Y", "N")
        ' "N" leaves cancelled and no-show values alone, "Y" matches the payments, "Z" takes them to zero
        gPrefs(135) = IIf(Not chkAdjust.Checked, "N", IIf(cmbAdjustCancelled.SelectedIndex = 0, "Y", "Z"))
        gPrefs(178) = IIf(Not chkAdjustNoshow.Checked, "N", IIf(cmbAdjustNoshow.SelectedIndex = 0, "Y", "Z"))
        gPrefs(17) = txtCancelPercent1.Text
        gPrefs(18) = txtCancelPercent2.Text
        gPrefs(129) = IIf(rgPetScores.EditValue = "Add", "A", "M")
        gPrefs(137) = IIf(chkThresholdAlloc.Checked, "Y", "N")
        gPrefs(138) = IIf(chkThresholdCharge.Checked, "Y", "N")
        gPrefs(136) = IIf(chkDebug.Checked, "Y", "N")
        gPrefs(130) = IIf(chkDisconnect.Checked, "Y", "N")
        gPrefs(103) = IIf(chkMessage.Checked, "Y", "N")
        gPrefs(104) = IIf(chkHighlight.Checked, "Y", "N")
        gPrefs(105) = IIf(chkNewIsolated.Checked, "Y", "N")
        gPrefs(107) = IIf(chkCustWarning.Checked, "Y", "N")
        gPrefs(112) = IIf(chkInocMessage.Checked, "Y", "N")
        gPrefs(120) = IIf(chkBalance.Checked, "Y", "N")
        gPrefs(123) = IIf(chkCheckIn.Checked, "Y", "N")
        gPrefs(124) = IIf(chkDisableAuditTrack.Checked, "Y", "N")

        gPrefs(134) = IIf(chkPickupTask.Checked, "Y", "N")
        gPrefs(143) = cmbPickup.Text
        gPrefs(144) = cmbPickupText.Text
        gPrefs(140) = IIf(chkProvTask.Checked, "Y", "N")
        gPrefs(141) = CStr(Val(seDays.EditValue))
        gPrefs(142) = cmbProvTask.Text
        gPrefs(146) = IIf(chkBookingsTask.Checked, "Y", "N")
        gPrefs(147) = CStr(Val(seBookingDays.EditValue))
        gPrefs(148) = cmbBookingsTask.Text
        gPrefs(149) = IIf(chkConfirmedTask.Checked, "Y", "N")
        gPrefs(150) = CStr(Val(seConfirmedDays.EditValue))
        gPrefs(151) = cmbConfirmedTask.Text
        gPrefs(152) = IIf(chkOnlineTask.Checked, "Y", "N")
        gPrefs(153) = CStr(Val(seOnlineDays.EditValue))
        gPrefs(154) = cmbOnlineTask.Text
    End Sub

    Private Sub pr_store_logo()
        gPrefs(50) = txtLogoPath.Text
        gPrefs(51) = cmbAlignment.Text
    End Sub

    Private Sub pr_store_tax()
        gPrefs(1) = IIf(chkVat.Checked, "Y", "N")
        gPrefs(2) = txtVatNo.Text
        gPrefs(3) = IIf(cmbNetGross.SelectedIndex = 0, "gross", "net")
        gPrefs(4) = txtTax1.Text
        gPrefs(5) = txtTax2.Text
        gPrefs(12) = txtVatNoName.Text
    End Sub

    Private Sub pr_store_email_settings()
        gPrefs(650) = txtSMTPServer.Text
        gPrefs(651) = txtSMTPUser.Text
        gPrefs(652) = fn_encode_password(txtSMTPPassword.Text)
        gPrefs(653) = txtSenderName.Text
        gPrefs(654) = txtSenderEmail.Text
        gPrefs(658) = txtSMTPPort.Text
        gPrefs(659) = txtMessageTimeout.Text
        Select Case cmbEmail.SelectedIndex
            Case 1 : gPrefs(661) = "O"
            Case 2 : gPrefs(661) = "D"
            Case 3 : gPrefs(661) = "T"
            Case Else : gPrefs(661) = ""
        End Select
        gPrefs(662) = IIf(chkSSL.Checked, "Y", "N")
        gPrefs(663) = txtTemplate.Text
        gPrefs(664) = IIf(chkTLS11.Checked, "Y", "N")
        gPrefs(665) = IIf(chkTLS12.Checked, "Y", "N")
    End Sub

    Private Sub pr_store_password()
        gPrefs(108) = fn_encode_password(txtPassword.Text)
    End Sub

    Private Sub pr_store_postcode()
        gPrefs(13) = txtPostcodeAccount.Text
        gPrefs(16) = IIf(chkPostcodeCounty.Checked, "Y", "")
    End Sub

    Private Sub pr_store_booking_types()
        gPrefs(800) = IIf(chkB1.Checked, "Y", "N") : gPrefs(808) = IIf(chkB2.Checked, "Y", "N") : gPrefs(816) = IIf(chkB3.Checked, "Y", "N") : gPrefs(824) = IIf(chkB4.Checked, "Y", "N")
        gPrefs(801) = IIf(chkG1.Checked, "Y", "N") : gPrefs(809) = IIf(chkG2.Checked, "Y", "N") : gPrefs(817) = IIf(chkG3.Checked, "Y", "N") : gPrefs(825) = IIf(chkG4.Checked, "Y", "N")
        gPrefs(802) = IIf(chkH1.Checked, "Y", "N") : gPrefs(810) = IIf(chkH2.Checked, "Y", "N") : gPrefs(818) = IIf(chkH3.Checked, "Y", "N") : gPrefs(826) = IIf(chkH4.Checked, "Y", "N")
        gPrefs(803) = IIf(chkT1.Checked, "Y", "N") : gPrefs(811) = IIf(chkT2.Checked, "Y", "N") : gPrefs(819) = IIf(chkT3.Checked, "Y", "N") : gPrefs(827) = IIf(chkT4.Checked, "Y", "N")
        gPrefs(805) = IIf(chkC1.Checked, "Y", "N") : gPrefs(813) = IIf(chkC2.Checked, "Y", "N") : gPrefs(821) = IIf(chkC3.Checked, "Y", "N") : gPrefs(829) = IIf(chkC4.Checked, "Y", "N")
        gPrefs(806) = IIf(chkE1.Checked, "Y", "N") : gPrefs(814) = IIf(chkE2.Checked, "Y", "N") : gPrefs(822) = IIf(chkE3.Checked, "Y", "N") : gPrefs(830) = IIf(chkE4.Checked, "Y", "N")
        gPrefs(832) = IIf(chkD1.Checked, "Y", "N") : gPrefs(833) = IIf(chkD2.Checked, "Y", "N") : gPrefs(834) = IIf(chkD3.Checked, "Y", "N") : gPrefs(835) = IIf(chkD4.Checked, "Y", "N")
        gPrefs(836) = IIf(chkW1.Checked, "Y", "N") : gPrefs(837) = IIf(chkW2.Checked, "Y", "N") : gPrefs(838) = IIf(chkW3.Checked, "Y", "N") : gPrefs(839) = IIf(chkW4.Checked, "Y", "N")
    End Sub

    Private Sub pr_store_sms()
        gPrefs(753) = IIf(chkSMS.Checked, "Y", "N")
        gPrefs(752) = txtSMSAPIID.Text
        gPrefs(754) = txtSMSSenderID.Text
        gPrefs(755) = txtSMSCountry.Text
        ' automatic sending runs on the one PC named here, none when unticked
        gPrefs(756) = IIf(chkSMSAutoSend.Checked, txtSMSAutoSendPC.Text, "")
    End Sub

    Private Sub pr_store_hiding()
        gPrefs(706) = cmbArchive.Text
        gPrefs(707) = Format(dtpArchive.DateTime, "yyyy-MM-dd")
    End Sub

    Private Sub pr_store_formats()
        gPrefs(15) = IIf(cmbTimeFormat.Text = "", "Default", cmbTimeFormat.Text)
    End Sub

    Private Function fn_combo_key(ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit) As String
        If cmb.SelectedIndex < 0 Then Return "0"
        Return CStr(CType(cmb.SelectedItem, comboPair).Value)
    End Function

    Private Sub pr_store_online()
        gPrefs(30) = txtFTPSite.Text
        gPrefs(31) = txtFTPUsername.Text
        gPrefs(32) = txtFTPPassword.Text
        gPrefs(33) = txtUploadFreq.Text
        gPrefs(34) = txtDownloadFreq.Text
        gPrefs(35) = IIf(chkFTP.Checked, txtFTPPC.Text, "")
        gPrefs(95) = IIf(chkPassive.Checked, "Y", "N")
        gPrefs(49) = IIf(chkOnlineCheckIn.Checked, "Y", "N")

        gPrefs(36) = txtWebCSS.Text
        gPrefs(37) = txtWebSuccess.Text
        gPrefs(38) = txtWebCancel.Text
        gPrefs(39) = IIf(cmbOnlineBookings.SelectedIndex = 0, "Y", "N")
        gPrefs(45) = txtWebTitle.Text
        gPrefs(77) = txtWebFromEmail.Text
        gPrefs(78) = CStr(Val(spMaxOcc.EditValue))
        gPrefs(91) = IIf(cmbRunType.SelectedIndex = 1, "Displayed", "")
        gPrefs(92) = IIf(cmbAvailCheck.SelectedIndex = 1, "Run Type", "")

        gPrefs(70) = cmbOnlinePayment.Text
        gPrefs(71) = txtOnlineID.Text
        gPrefs(72) = cmbOnlineCalc.Text
        gPrefs(73) = txtOnlineAmount.Text
        gPrefs(74) = txtOnlineMin.Text
        gPrefs(75) = cmbOnlineMode.Text
        gPrefs(76) = txtOnlineMax.Text
        gPrefs(79) = txtOnlinePSKey.Text
        gPrefs(80) = txtOnlinePSPassword.Text
        gPrefs(46) = txtOnlineCurrency.Text
        gPrefs(47) = txtOnlineSymbol.Text
        gPrefs(48) = txtOnlineCountry.Text
        gPrefs(93) = IIf(cmbCustEmail.SelectedIndex <= 0, "", cmbCustEmail.Text)
        gPrefs(94) = txtEmailCopy.Text

        gPrefs(81) = fn_combo_key(cmbService1)
        gPrefs(82) = fn_combo_key(cmbService2)
        gPrefs(83) = fn_combo_key(cmbService3)
        gPrefs(84) = fn_combo_key(cmbService4)
        gPrefs(85) = fn_combo_key(cmbService5)
        gPrefs(86) = IIf(chk2share.Checked, "Y", "N")
        gPrefs(87) = IIf(chk3share.Checked, "Y", "N")
        gPrefs(88) = IIf(chk4share.Checked, "Y", "N")
        gPrefs(89) = IIf(chk5share.Checked, "Y", "N")

        gPrefs(90) = txtEmail.Text
    End Sub

    Private Sub pr_store_icons()
        gPrefs(40) = cmbBookingIcon.EditValue & ""
        gPrefs(41) = cmbProvisionalIcon.EditValue & ""
        gPrefs(42) = cmbStandByIcon.EditValue & ""
    End Sub

    Private Sub pr_store_invoice()
        gPrefs(109) = IIf(cmbInvoice.SelectedIndex = 0, "A", "M")
        Select Case cmbInvDate.SelectedIndex
            Case 0 : gPrefs(128) = "S"
            Case 2 : gPrefs(128) = "SA"
            Case 3 : gPrefs(128) = "EA"
            Case 4 : gPrefs(128) = "C"
            Case Else : gPrefs(128) = "E"
        End Select
        gPrefs(155) = IIf(chkDisplayPayments.Checked, "Y", "N")
    End Sub

    Private Sub pr_store_payments()
        gPrefs(119) = cmbPayType.Text
        gPrefs(121) = txtDefaultDeposit.Text
        gPrefs(122) = txtMinimumDeposit.Text
    End Sub

#End Region

#Region "sections list"

    Private Sub lstSetup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstSetup.SelectedIndexChanged
        ' One section panel shows at a time, in the place they all share.
        Dim sfShow As Control = Nothing
        Select Case lstSetup.SelectedIndex
            Case pref.ARCHIVE : sfShow = sfHiding
            Case pref.BOOKING_TYPES : sfShow = sfBookingType
            Case pref.COLOURS : sfShow = sfColours
            Case pref.CUSTOM : sfShow = sfCustom
            Case pref.DIARY_TIMES : sfShow = sfDiary
            Case pref.EMAIL : sfShow = sfEmailSettings
            Case pref.FOLDERS : sfShow = sfFolders
            Case pref.FORMATS : sfShow = sfFormats
            Case pref.FUNCTION_KEYS : sfShow = sfKeys
            Case pref.GENERAL_VALUES : sfShow = sfGeneralValues
            Case pref.GENERAL_FLAGS : sfShow = sfGeneralFlags
            Case pref.ICONS : sfShow = sfIcons
            Case pref.INVOICE : sfShow = sfInvoice
            Case pref.LOGO : sfShow = sfLogo
            Case pref.PASSWORD : sfShow = sfPassword
            Case pref.PAYMENTS : sfShow = sfPayment
            Case pref.POSTCODE : sfShow = sfPostcode
            Case pref.RATES : sfShow = sfRates
            Case pref.TASKS : sfShow = sfTasks
            Case pref.VAT : sfShow = sfVAT
            Case pref.SMS : sfShow = sfSMS
            Case pref.ONLINE : sfShow = sfOnline
        End Select
        If sfShow Is Nothing Then Exit Sub
        For Each ctl As Control In sfShow.Parent.Controls
            If Mid(ctl.Name, 1, 2) = "sf" Then ctl.Visible = (ctl Is sfShow)
        Next
        sfShow.BringToFront()
    End Sub

#End Region

#Region "buttons"

    Private Sub btnTestEmail_Click(sender As Object, e As EventArgs) Handles btnTestEmail.Click
        If txtTestEmail.Text = "" Then
            MsgBox("Please enter the address to send the test email to.", MsgBoxStyle.Information)
            txtTestEmail.Focus()
            Exit Sub
        End If
        ' The test uses the settings as they are shown, before they are saved.
        pr_store_email_settings()
        Me.Cursor = Cursors.WaitCursor
        Dim result As DialogResult = fn_send_email(txtSenderEmail.Text, txtSenderName.Text, txtTestEmail.Text, "", "Test email", "This is a test email sent from the Preferences screen.", Nothing, False)
        Me.Cursor = Cursors.Default
        If result = DialogResult.OK Then MsgBox("The test email was sent to " & txtTestEmail.Text & ".", MsgBoxStyle.Information)
    End Sub

    Private Sub btnApplyNow_Click(sender As Object, e As EventArgs) Handles btnApplyNow.Click
        If txtDBPassword.Text <> txtDBPassword1.Text Then
            MsgBox("The two new passwords do not match.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtDBPasswordOld.Text <> gDBPassword Then
            MsgBox("The old password is not correct.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            fn_sql_write("ALTER DATABASE PASSWORD " & IIf(txtDBPassword.Text = "", "NULL", "[" & txtDBPassword.Text & "]") & " " & IIf(gDBPassword = "", "NULL", "[" & gDBPassword & "]"))
        Catch ex As Exception
            MsgBox("The database password could not be changed:" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        gDBPassword = txtDBPassword.Text
        txtDBPasswordOld.Text = ""
        txtDBPassword.Text = ""
        txtDBPassword1.Text = ""
        btnApplyNow.Enabled = False
        MsgBox("The database password has been changed.", MsgBoxStyle.Information)
    End Sub

    Private Sub lblOldPassword_DoubleClick(sender As Object, e As EventArgs) Handles lblOldPassword.DoubleClick
        ' The old password is asked for only when the database has one.
        txtDBPasswordOld.Enabled = True
        txtDBPasswordOld.Focus()
    End Sub

    Private Sub lblCallerID_DoubleClick(sender As Object, e As EventArgs) Handles lblCallerID.DoubleClick
        cmbCallerID.Enabled = True
        cmbCallerID.Focus()
    End Sub

    'the field of the archive date: bookings before the date in it are archived
    Private Function fn_archive_field() As String
        Select Case cmbArchive.Text
            Case "Booking Start Date" : Return "bk_start_date"
            Case "Booking End Date" : Return "bk_end_date"
            Case Else : Return "bk_inv_date"
        End Select
    End Function

    Private Sub pr_archive_count()
        Dim rdr As OleDb.OleDbDataReader
        rdr = fn_select_param("select count(bk_no), sum(bk_amt_outstanding) from tblbooking where " & fn_archive_field() & " < ?", dtpArchive.DateTime.Date)
        rdr.Read()
        lblCount.Text = rdr(0)
        lblBalance.Text = String.Format("{0:c}", IIf(IsDBNull(rdr(1)), 0, rdr(1)))
        rdr.Close()
    End Sub

    Private Sub dtpArchive_EditValueChanged(sender As Object, e As EventArgs) Handles dtpArchive.EditValueChanged
        If Not bLoaded Then Exit Sub
        pr_archive_count()
    End Sub

    Private Sub dtpArchive_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpArchive.KeyUp
        If e.KeyCode = Keys.Enter Then pr_archive_count()
    End Sub

    Private Sub btnArchive_Click(sender As Object, e As EventArgs) Handles btnArchive.Click
        Dim sFile As String
        Dim oCmd As OleDb.OleDbCommand

        pr_archive_count()
        If Val(lblCount.Text) = 0 Then
            MsgBox("There are no bookings before " & String.Format("{0:d}", dtpArchive.DateTime) & " to archive.", MsgBoxStyle.Information)
            Exit Sub
        End If
        If MsgBox("Archiving removes " & lblCount.Text & " bookings (" & lblBalance.Text & " unpaid) with a " & LCase(cmbArchive.Text) & " before " & String.Format("{0:d}", dtpArchive.DateTime) & " and all their details." & vbCrLf & vbCrLf &
                  "A copy of the database is saved first." & vbCrLf & vbCrLf & "Are you sure you want to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) <> MsgBoxResult.Yes Then Exit Sub

        ' The copy holds everything as it was, so the archived bookings can still be looked up.
        If gSQLServer = "" Then
            dlgArchive.InitialDirectory = txtArchiveFolder.Text
            dlgArchive.FileName = "archive_" & Format(Today, "yyyyMMdd") & ".mdb"
            dlgArchive.Filter = "Access database (*.mdb)|*.mdb"
            If dlgArchive.ShowDialog <> DialogResult.OK Then Exit Sub
            sFile = dlgArchive.FileName
            If IO.File.Exists(sFile) Then IO.File.Delete(sFile)
            IO.File.Copy(gDBName, sFile)
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            oCmd = New OleDb.OleDbCommand("update tblbooking set bk_archive='Y' where " & fn_archive_field() & " < ?", gConn)
            oCmd.Parameters.AddWithValue("p0", dtpArchive.DateTime.Date)
            oCmd.ExecuteNonQuery()
            pr_archive_booking("Y")
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Archiving failed:" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default

        pr_archive_count()
        MsgBox("The bookings have been archived.", MsgBoxStyle.Information)
    End Sub

    Private Sub btnLoadPostcode_Click(sender As Object, e As EventArgs) Handles btnLoadPostcode.Click
        Dim aFields() As String
        Dim iCount As Integer = 0
        Dim oCmd As OleDb.OleDbCommand

        ' The file holds one locality a line: postcode, locality, state (a header line is skipped).
        dlgBrowse.Title = "Load Postcode File"
        dlgBrowse.Filter = "Postcode files (*.csv;*.txt)|*.csv;*.txt|All files (*.*)|*.*"
        dlgBrowse.FileName = ""
        If dlgBrowse.ShowDialog <> DialogResult.OK Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        Dim oTrans As OleDb.OleDbTransaction = gConn.BeginTransaction()
        Try
            oCmd = New OleDb.OleDbCommand("delete from tblauspostcode", gConn, oTrans)
            oCmd.ExecuteNonQuery()
            oCmd = New OleDb.OleDbCommand("insert into tblauspostcode (aus_postcode, aus_locality, aus_state) values (?,?,?)", gConn, oTrans)
            For Each sLine As String In IO.File.ReadAllLines(dlgBrowse.FileName)
                aFields = Split(Replace(sLine, """", ""), ",")
                If UBound(aFields) >= 2 AndAlso IsNumeric(Trim(aFields(0))) Then
                    oCmd.Parameters.Clear()
                    oCmd.Parameters.AddWithValue("p0", Trim(aFields(0)))
                    oCmd.Parameters.AddWithValue("p1", Trim(aFields(1)))
                    oCmd.Parameters.AddWithValue("p2", Trim(aFields(2)))
                    oCmd.ExecuteNonQuery()
                    iCount += 1
                End If
            Next
            oTrans.Commit()
        Catch ex As Exception
            oTrans.Rollback()
            Me.Cursor = Cursors.Default
            MsgBox("The postcode file could not be loaded:" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default
        MsgBox(iCount & " postcodes were loaded.", MsgBoxStyle.Information)
    End Sub

    'lets the user pick a folder for txt, starting in the one it names
    Private Sub pr_browse_folder(ByVal txt As DevExpress.XtraEditors.TextEdit)
        dlgFolder.SelectedPath = txt.Text
        If dlgFolder.ShowDialog = DialogResult.OK Then txt.Text = dlgFolder.SelectedPath
    End Sub

    Private Sub btnBrowseArchive_Click(sender As Object, e As EventArgs) Handles btnBrowseArchive.Click
        pr_browse_folder(txtArchiveFolder)
    End Sub

    Private Sub btnBrowseBackups_Click(sender As Object, e As EventArgs) Handles btnBrowseBackups.Click
        pr_browse_folder(txtBackupsFolder)
    End Sub

    Private Sub btnBrowseDocs_Click(sender As Object, e As EventArgs) Handles btnBrowseDocs.Click
        pr_browse_folder(txtDocsFolder)
    End Sub

    Private Sub btnBrowseEmails_Click(sender As Object, e As EventArgs) Handles btnBrowseEmails.Click
        pr_browse_folder(txtEmailFolder)
    End Sub

    Private Sub btnBrowseLogos_Click(sender As Object, e As EventArgs) Handles btnBrowseLogos.Click
        pr_browse_folder(txtLogosFolder)
    End Sub

    Private Sub btnBrowsePhotos_Click(sender As Object, e As EventArgs) Handles btnBrowsePhotos.Click
        pr_browse_folder(txtPhotosFolder)
    End Sub

    Private Sub btnBrowseReports_Click(sender As Object, e As EventArgs) Handles btnBrowseReports.Click
        pr_browse_folder(txtReportsFolder)
    End Sub

    Private Sub btnBrowseRunMap_Click(sender As Object, e As EventArgs) Handles btnBrowseRunMap.Click
        pr_browse_folder(txtRunMapFolder)
    End Sub

    Private Sub btnBrowseLogo_Click(sender As Object, e As EventArgs) Handles btnBrowseLogo.Click
        dlgBrowse.Title = "Find Logo"
        dlgBrowse.Filter = "Images (*.bmp;*.gif;*.jpg;*.jpeg;*.png)|*.bmp;*.gif;*.jpg;*.jpeg;*.png|All files (*.*)|*.*"
        dlgBrowse.InitialDirectory = txtLogosFolder.Text
        dlgBrowse.FileName = ""
        If dlgBrowse.ShowDialog = DialogResult.OK Then txtLogoPath.Text = dlgBrowse.FileName
    End Sub

    Private Sub btnBrowseTemplate_Click(sender As Object, e As EventArgs) Handles btnBrowseTemplate.Click
        dlgBrowse.Title = "Find Email Template"
        dlgBrowse.Filter = "HTML files (*.htm;*.html)|*.htm;*.html|All files (*.*)|*.*"
        dlgBrowse.InitialDirectory = txtEmailFolder.Text
        dlgBrowse.FileName = ""
        If dlgBrowse.ShowDialog = DialogResult.OK Then txtTemplate.Text = dlgBrowse.FileName
    End Sub

    Private Sub hyperOnlinePetAdmin_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles hyperOnlinePetAdmin.OpenLink
        ' The online pages live on the site named in the FTP settings.
        If txtFTPSite.Text <> "" Then e.EditValue = "http://" & txtFTPSite.Text
    End Sub

#End Region

#Region "ticks and choices"

    Private Sub chkCustomBk_CheckStateChanged(sender As Object, e As EventArgs) Handles chkCustomBk1.CheckStateChanged, chkCustomBk2.CheckStateChanged, chkCustomBk3.CheckStateChanged, chkCustomBk4.CheckStateChanged, chkCustomBk5.CheckStateChanged, chkCustomBk6.CheckStateChanged, chkCustomBk9.CheckStateChanged
        pr_reset_custom_booking_tickbox()
    End Sub

    Private Sub chkTask1_CheckStateChanged(sender As Object, e As EventArgs) Handles chkTask1.CheckStateChanged
        pr_reset_task_tickbox()
    End Sub

    Private Sub pr_reset_reminders()
        cmbPickup.Enabled = chkPickupTask.Checked
        cmbPickupText.Enabled = chkPickupTask.Checked And cmbPickup.SelectedIndex = 1
        seDays.Enabled = chkProvTask.Checked
        cmbProvTask.Enabled = chkProvTask.Checked
        seBookingDays.Enabled = chkBookingsTask.Checked
        cmbBookingsTask.Enabled = chkBookingsTask.Checked
        seConfirmedDays.Enabled = chkConfirmedTask.Checked
        cmbConfirmedTask.Enabled = chkConfirmedTask.Checked
        seOnlineDays.Enabled = chkOnlineTask.Checked
        cmbOnlineTask.Enabled = chkOnlineTask.Checked
    End Sub

    Private Sub chkReminders_CheckStateChanged(sender As Object, e As EventArgs) Handles chkPickupTask.CheckStateChanged, chkProvTask.CheckStateChanged, chkBookingsTask.CheckStateChanged, chkConfirmedTask.CheckStateChanged, chkOnlineTask.CheckStateChanged
        pr_reset_reminders()
    End Sub

    Private Sub cmbPickup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPickup.SelectedIndexChanged
        pr_reset_reminders()
    End Sub

    Private Sub chkVat_CheckedChanged(sender As Object, e As EventArgs) Handles chkVat.CheckedChanged
        txtVatNo.Enabled = chkVat.Checked
        txtVatNoName.Enabled = chkVat.Checked
        cmbNetGross.Enabled = chkVat.Checked
        txtTax1.Enabled = chkVat.Checked
        txtTax2.Enabled = chkVat.Checked
    End Sub

    Private Sub chkSMSAutoSend_CheckedChanged(sender As Object, e As EventArgs) Handles chkSMSAutoSend.CheckedChanged
        ' Ticking names this PC as the one that sends.
        txtSMSAutoSendPC.Enabled = chkSMSAutoSend.Checked
        If chkSMSAutoSend.Checked And txtSMSAutoSendPC.Text = "" Then txtSMSAutoSendPC.Text = Environment.MachineName
    End Sub

    Private Sub chkFTP_CheckedChanged(sender As Object, e As EventArgs) Handles chkFTP.CheckedChanged
        ' Ticking "Controlling PC" names this PC as the one that runs the online get and put.
        If chkFTP.Checked And txtFTPPC.Text = "" Then txtFTPPC.Text = Environment.MachineName
    End Sub

    Private Sub cmbEmail_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbEmail.SelectedIndexChanged
        ' The server settings and the test are used only for direct SMTP.
        Dim bDirect As Boolean = (cmbEmail.SelectedIndex = 2)
        txtSMTPServer.Enabled = bDirect
        txtSMTPUser.Enabled = bDirect
        txtSMTPPassword.Enabled = bDirect
        txtSMTPPort.Enabled = bDirect
        txtMessageTimeout.Enabled = bDirect
        txtSenderName.Enabled = bDirect
        txtSenderEmail.Enabled = bDirect
        chkSSL.Enabled = bDirect
        chkTLS11.Enabled = bDirect
        chkTLS12.Enabled = bDirect
        btnTestEmail.Enabled = bDirect
        txtTestEmail.Enabled = bDirect
    End Sub

    Private Sub cmbTimeFormat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTimeFormat.SelectedIndexChanged
        If cmbTimeFormat.Text = "Default" Then
            txtTimeSample.Text = String.Format("{0:t}", Now)
        Else
            txtTimeSample.Text = Format(Now, cmbTimeFormat.Text)
        End If
    End Sub

    Private Sub txtEmail_EditValueChanged(sender As Object, e As EventArgs) Handles txtEmail.EditValueChanged
        ' The HTML text is shown as it will look in the e-mails.
        htmlEmail.HtmlText = txtEmail.Text
    End Sub

    Private Sub txtLogoPath_TextChanged(sender As Object, e As EventArgs) Handles txtLogoPath.TextChanged
        If txtLogoPath.Text <> "" AndAlso IO.File.Exists(txtLogoPath.Text) Then
            imgLogo.Image = Image.FromFile(txtLogoPath.Text)
        Else
            imgLogo.Image = Nothing
        End If
    End Sub

    Private Sub viewFunctions_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles viewFunctions.ShowingEditor
        ' Only the action can be changed, and F1 (the first row) always opens the help.
        If viewFunctions.FocusedColumn.FieldName <> "action" Or viewFunctions.FocusedRowHandle = 0 Then e.Cancel = True
    End Sub

    'the sample grids show the colours as they are picked
    Private Sub colours_EditValueChanged(sender As Object, e As EventArgs) Handles colBgDaycamp.EditValueChanged, colBgEmpty.EditValueChanged, colBgFemale.EditValueChanged, colBgFemaleInSeason.EditValueChanged, colBgFemaleSpey.EditValueChanged, colBgFree.EditValueChanged, colBgFull.EditValueChanged, colBgGroom.EditValueChanged, colBgHCEOccEnd.EditValueChanged, colBgHydro.EditValueChanged, colBgIsolate.EditValueChanged, colBgIsolated.EditValueChanged, colBgMale.EditValueChanged, colBgMaleNeut.EditValueChanged, colBgOccEnd.EditValueChanged, colBgOccStart.EditValueChanged, colBgOccupied.EditValueChanged, colBgThisBooking.EditValueChanged, colBgThisPet.EditValueChanged, colBgUnknown.EditValueChanged, colBgWalking.EditValueChanged,
            colFgDaycamp.EditValueChanged, colFgEmpty.EditValueChanged, colFgFemale.EditValueChanged, colFgFemaleInSeason.EditValueChanged, colFgFemaleSpey.EditValueChanged, colFgFull.EditValueChanged, colFgGroom.EditValueChanged, colFgHydro.EditValueChanged, colFgIsolate.EditValueChanged, colFgIsolated.EditValueChanged, colFgMale.EditValueChanged, colFgMaleNeut.EditValueChanged, colFgOccupied.EditValueChanged, colFgThisBooking.EditValueChanged, colFgThisPet.EditValueChanged, colFgUnknown.EditValueChanged, colFgWalking.EditValueChanged,
            colTask1.EditValueChanged, colTask2.EditValueChanged, colTask3.EditValueChanged, colTask4.EditValueChanged, colTask5.EditValueChanged, colTask6.EditValueChanged, colTask7.EditValueChanged, colTask8.EditValueChanged, colTaskDone.EditValueChanged, chkHorizLines.CheckStateChanged
        If Not bLoaded Then Exit Sub
        viewOccupied.LayoutChanged()
        viewHCEOccupied.LayoutChanged()
    End Sub

#End Region

End Class
End Namespace
