Namespace PA
Partial Public Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'opens on the first section
    Public Function ShowDialog() As DialogResult
        Return ShowDialog(0)
    End Function

    'a row of the function keys grid
    Private Class PrefFuncKeys
        Private _function_key As String
        Private _action As String

        Sub New(ByVal pKey As String, ByVal pAction As String)
            _function_key = pKey
            _action = pAction
        End Sub

        Public Property function_key As Object
            Get
                Return _function_key
            End Get
            Set(value As Object)
                _function_key = value
            End Set
        End Property

        Public Property action As Object
            Get
                Return _action
            End Get
            Set(value As Object)
                _action = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Turns an action text of the function keys grid back into its stored code, the inverse of
    ''' fn_key_string. An empty or unknown text returns "".
    ''' </summary>
    Private Function fn_key_value(ByVal s As String) As String

        Select Case s
            Case "<Reserved>" : Return C_FUNCKEY_reserved
            Case "<Refresh>" : Return C_FUNCKEY_refresh
            Case "Add Booking" : Return C_FUNCKEY_add_booking
            Case "Add Provisional Booking" : Return C_FUNCKEY_bookings_add_provisional
            Case "Add Stand By Booking" : Return C_FUNCKEY_bookings_add_stand_by
            Case "Availability" : Return C_FUNCKEY_availability
            Case "Check In" : Return C_FUNCKEY_check_in
            Case "Check Out" : Return C_FUNCKEY_check_out
            Case "Filing Cabinet -> Bookings" : Return C_FUNCKEY_filing_bookings
            Case "Filing Cabinet -> Customers" : Return C_FUNCKEY_filing_customers
            Case "Filing Cabinet -> Pets" : Return C_FUNCKEY_filing_pets
            Case "Filing Cabinet -> Invoices" : Return C_FUNCKEY_filing_invoices
            Case "Filing Cabinet -> Adhocs" : Return C_FUNCKEY_filing_adhocs
            Case "Filing Cabinet -> Payments" : Return C_FUNCKEY_filing_payments
            Case "Filing cabinet -> Vets" : Return C_FUNCKEY_filing_vets
            Case "Filing Cabinet -> Run View" : Return C_FUNCKEY_filing_daily_view
            Case "Filing Cabinet -> Address Book" : Return C_FUNCKEY_filing_address_book
            Case "Filing Cabinet -> Insurers" : Return C_FUNCKEY_filing_insurers
            Case "To Do -> Tasks" : Return C_FUNCKEY_to_do_tasks
            Case "To Do -> Transport" : Return C_FUNCKEY_to_do_transport
            Case "To Do -> Services" : Return C_FUNCKEY_to_do_services
            Case "To Do -> Movements" : Return C_FUNCKEY_to_do_movements
            Case "Reports" : Return C_FUNCKEY_reports
            Case "Menu -> Setup -> System Setup" : Return C_FUNCKEY_menu_setup
            Case "Menu -> Setup -> Preferences" : Return C_FUNCKEY_menu_preferences
            Case "Menu -> Setup -> Reports" : Return C_FUNCKEY_menu_manage_reports
            Case "Menu -> Setup -> Training" : Return C_FUNCKEY_menu_training
            Case "Menu -> Setup -> Events" : Return C_FUNCKEY_menu_events
            Case "Menu -> Setup -> Date Ranges" : Return C_FUNCKEY_menu_date_ranges
            Case "Menu -> Databse -> Outlook Export" : Return C_FUNCKEY_menu_export_outlook
            Case "Menu -> Database -> Backup/Restore" : Return C_FUNCKEY_menu_dbutil
            Case "Menu -> Database -> Audit Trail" : Return C_FUNCKEY_menu_db_audit
            Case "Menu -> Database -> Query" : Return C_FUNCKEY_menu_db_query
            Case "Menu ->Booking -> Quick Quote" : Return C_FUNCKEY_menu_quick_quote
            Case "Menu -> Daily Notes" : Return C_FUNCKEY_menu_daily_notes
            Case "Logoff" : Return C_FUNCKEY_logoff
            Case "Exit" : Return C_FUNCKEY_menu_exit
        End Select

        Return ("")

    End Function

    '############################################################################################################
    ' section loaders: each shows the stored gPrefs values in its section's controls

    Private Sub pr_load_diary()
        dteGroomStart.Time = CDate(gPrefs(20))
        dteGroomEnd.Time = CDate(gPrefs(21))
        dteHydroStart.Time = CDate(gPrefs(22))
        dteHydroEnd.Time = CDate(gPrefs(23))
        dteDaycampStart.Time = CDate(gPrefs(24))
        dteDaycampEnd.Time = CDate(gPrefs(25))
        dteWalkStart.Time = CDate(gPrefs(28))
        dteWalkEnd.Time = CDate(gPrefs(29))
    End Sub

    'one custom field: its tick ("Y"), display text and type ("Text", "Tick box", "Date")
    Private Sub pr_load_custom_field(ByVal chk As DevExpress.XtraEditors.CheckEdit, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit, ByVal iFlag As Integer, ByVal iText As Integer, ByVal iType As Integer)
        chk.Checked = (gPrefs(iFlag) = "Y")
        txt.Text = gPrefs(iText)
        cmb.SelectedItem = gPrefs(iType)
    End Sub

    Private Sub pr_load_custom()
        pr_load_custom_field(chkCustom1, txtCustom1, cmbCustom1, 60, 61, 232)
        pr_load_custom_field(chkCustom2, txtCustom2, cmbCustom2, 62, 63, 233)
        pr_load_custom_field(chkCustom3, txtCustom3, cmbCustom3, 64, 65, 234)
        pr_load_custom_field(chkCustom4, txtcustom4, cmbCustom4, 220, 221, 235)
        pr_load_custom_field(chkCustom5, txtCustom5, cmbCustom5, 222, 223, 236)
        pr_load_custom_field(chkCustom6, txtCustom6, cmbCustom6, 224, 225, 237)
        pr_load_custom_field(chkCustom7, txtCustom7, cmbCustom7, 226, 227, 238)
        pr_load_custom_field(chkCustom8, txtCustom8, cmbCustom8, 228, 229, 239)
        pr_load_custom_field(chkCustom9, txtCustom9, cmbCustom9, 230, 231, 240)

        pr_load_custom_field(chkCustomPet1, txtCustomPet1, cmbCustomPet1, 241, 242, 259)
        pr_load_custom_field(chkCustomPet2, txtCustomPet2, cmbCustomPet2, 243, 244, 260)
        pr_load_custom_field(chkCustomPet3, txtCustomPet3, cmbCustomPet3, 245, 246, 261)
        pr_load_custom_field(chkCustomPet4, txtCustomPet4, cmbCustomPet4, 247, 248, 262)
        pr_load_custom_field(chkCustomPet5, txtCustomPet5, cmbCustomPet5, 249, 250, 263)
        pr_load_custom_field(chkCustomPet6, txtCustomPet6, cmbCustomPet6, 251, 252, 264)
        pr_load_custom_field(chkCustomPet7, txtCustomPet7, cmbCustomPet7, 253, 254, 265)
        pr_load_custom_field(chkCustomPet8, txtCustomPet8, cmbCustomPet8, 255, 256, 266)
        pr_load_custom_field(chkCustomPet9, txtCustomPet9, cmbCustomPet9, 257, 258, 267)

        pr_load_custom_field(chkCustomBk1, txtCustomBk1, cmbCustomBk1, 268, 269, 286)
        pr_load_custom_field(chkCustomBk2, txtCustomBk2, cmbCustomBk2, 270, 271, 287)
        pr_load_custom_field(chkCustomBk3, txtCustomBk3, cmbCustomBk3, 272, 273, 288)
        pr_load_custom_field(chkCustomBk4, txtCustomBk4, cmbCustomBk4, 274, 275, 289)
        pr_load_custom_field(chkCustomBk5, txtCustomBk5, cmbCustomBk5, 276, 277, 290)
        pr_load_custom_field(chkCustomBk6, txtCustomBk6, cmbCustomBk6, 278, 279, 291)
        pr_load_custom_field(chkCustomBk7, txtCustomBk7, cmbCustomBk7, 280, 281, 292)
        pr_load_custom_field(chkCustomBk8, txtCustomBk8, cmbCustomBk8, 282, 283, 293)
        pr_load_custom_field(chkCustomBk9, txtCustomBk9, cmbCustomBk9, 284, 285, 294)

        ' the name and type of a field are usable only while it is ticked
        pr_reset_custom_tickbox()
        pr_reset_custom_pet_tickbox()
        pr_reset_custom_booking_tickbox()
    End Sub

    'general values and flags, and the reminder tasks
    Private Sub pr_load_general()
        txtPickupTime.Time = CDate(gPrefs(55))
        txtDropoffTime.Time = CDate(gPrefs(56))
        txtWorkStart.Time = CDate(gPrefs(131))
        txtWorkEnd.Time = CDate(gPrefs(132))
        txtArrivingMon.Time = CDate(gPrefs(163))
        txtLeavingMon.Time = CDate(gPrefs(164))
        txtArrivingTue.Time = CDate(gPrefs(165))
        txtLeavingTue.Time = CDate(gPrefs(166))
        txtArrivingWed.Time = CDate(gPrefs(167))
        txtLeavingWed.Time = CDate(gPrefs(168))
        txtArrivingThu.Time = CDate(gPrefs(169))
        txtLeavingThu.Time = CDate(gPrefs(170))
        txtArrivingFri.Time = CDate(gPrefs(171))
        txtLeavingFri.Time = CDate(gPrefs(172))
        txtArrivingSat.Time = CDate(gPrefs(173))
        txtLeavingSat.Time = CDate(gPrefs(174))
        txtArrivingSun.Time = CDate(gPrefs(175))
        txtLeavingSun.Time = CDate(gPrefs(176))
        cmbRollover.SelectedItem = gPrefs(145)
        ' "N" enters only the number of runs needed; anything else allocates actual runs
        cmbCallerID.SelectedIndex = IIf(gPrefs(133) = "N", 1, 0)

        chkReportTimes.Checked = (gPrefs(57) = "Y")
        chkReportIcons.Checked = (gPrefs(180) = "Y")
        chkShowBalance.Checked = (gPrefs(179) = "Y")
        chkAddExtra.Checked = (gPrefs(102) = "Y")
        ' cancelled and no-show values: "N" leaves them alone, "Y" matches the payments, any other
        ' value takes them to zero
        chkAdjust.Checked = (gPrefs(135) <> "N")
        cmbAdjustCancelled.SelectedIndex = IIf(gPrefs(135) = "Y", 0, 1)
        chkAdjustNoshow.Checked = (gPrefs(178) <> "N")
        cmbAdjustNoshow.SelectedIndex = IIf(gPrefs(178) = "Y", 0, 1)
        txtCancelPercent1.Text = gPrefs(17)
        txtCancelPercent2.Text = gPrefs(18)
        rgPetScores.EditValue = IIf(gPrefs(129) = "A", "Add", "Multiply")
        chkThresholdAlloc.Checked = (gPrefs(137) = "Y")
        chkThresholdCharge.Checked = (gPrefs(138) = "Y")
        chkDebug.Checked = (gPrefs(136) = "Y")
        chkDisconnect.Checked = (gPrefs(130) = "Y")
        chkMessage.Checked = (gPrefs(103) = "Y")
        chkHighlight.Checked = (gPrefs(104) = "Y")
        chkNewIsolated.Checked = (gPrefs(105) = "Y")
        chkCustWarning.Checked = (gPrefs(107) = "Y")
        chkInocMessage.Checked = (gPrefs(112) = "Y")
        chkBalance.Checked = (gPrefs(120) = "Y")
        chkCheckIn.Checked = (gPrefs(123) = "Y")
        chkDisableAuditTrack.Checked = (gPrefs(124) = "Y")

        chkPickupTask.Checked = (gPrefs(134) = "Y")
        cmbPickup.SelectedItem = gPrefs(143)
        cmbPickupText.SelectedItem = gPrefs(144)
        chkProvTask.Checked = (gPrefs(140) = "Y")
        seDays.EditValue = Val(gPrefs(141))
        cmbProvTask.SelectedItem = gPrefs(142)
        chkBookingsTask.Checked = (gPrefs(146) = "Y")
        seBookingDays.EditValue = Val(gPrefs(147))
        cmbBookingsTask.SelectedItem = gPrefs(148)
        chkConfirmedTask.Checked = (gPrefs(149) = "Y")
        seConfirmedDays.EditValue = Val(gPrefs(150))
        cmbConfirmedTask.SelectedItem = gPrefs(151)
        chkOnlineTask.Checked = (gPrefs(152) = "Y")
        seOnlineDays.EditValue = Val(gPrefs(153))
        cmbOnlineTask.SelectedItem = gPrefs(154)
    End Sub

    Private Sub pr_load_logo()
        txtLogoPath.Text = gPrefs(50)
        cmbAlignment.SelectedItem = gPrefs(51)
        If gPrefs(50) <> "" AndAlso IO.File.Exists(gPrefs(50)) Then imgLogo.Image = Image.FromFile(gPrefs(50))
    End Sub

    Private Sub pr_load_tax(ByVal sender As Object, ByVal e As EventArgs)
        chkVat.Checked = (gPrefs(1) = "Y")
        txtVatNo.Text = gPrefs(2)
        ' the first entry is "gross amounts (include tax)"
        cmbNetGross.SelectedIndex = IIf(gPrefs(3) = "gross", 0, 1)
        txtTax1.Text = gPrefs(4)
        txtTax2.Text = gPrefs(5)
        txtVatNoName.Text = gPrefs(12)
    End Sub

    Private Sub pr_load_email_settings(ByVal sender As Object, ByVal e As EventArgs)
        txtSMTPServer.Text = gPrefs(650)
        txtSMTPUser.Text = gPrefs(651)
        txtSMTPPassword.Text = fn_decode_password(gPrefs(652))
        txtSenderName.Text = gPrefs(653)
        txtSenderEmail.Text = gPrefs(654)
        txtSMTPPort.Text = gPrefs(658)
        txtMessageTimeout.Text = gPrefs(659)
        ' "O" is the default mail program, "D" direct SMTP, "T" Thunderbird, anything else Outlook
        Select Case gPrefs(661)
            Case "O" : cmbEmail.SelectedIndex = 1
            Case "D" : cmbEmail.SelectedIndex = 2
            Case "T" : cmbEmail.SelectedIndex = 3
            Case Else : cmbEmail.SelectedIndex = 0
        End Select
        chkSSL.Checked = (gPrefs(662) = "Y")
        txtTemplate.Text = gPrefs(663)
        chkTLS11.Checked = (gPrefs(664) = "Y")
        chkTLS12.Checked = (gPrefs(665) = "Y")
    End Sub

    'the menu password (the database password is only entered to change it)
    Private Sub pr_load_password()
        txtPassword.Text = fn_decode_password(gPrefs(108))
        txtPassword1.Text = txtPassword.Text
        txtDBPasswordOld.Text = ""
        txtDBPassword.Text = ""
        txtDBPassword1.Text = ""
        btnApplyNow.Enabled = False
    End Sub

    Private Sub pr_load_postcode()
        txtPostcodeAccount.Text = gPrefs(13)
        chkPostcodeCounty.Checked = (gPrefs(16) = "Y")
    End Sub

    'per service: used, on the availability screen, on check in, on check out
    Private Sub pr_load_booking_types()
        chkB1.Checked = (gPrefs(800) = "Y") : chkB2.Checked = (gPrefs(808) = "Y") : chkB3.Checked = (gPrefs(816) = "Y") : chkB4.Checked = (gPrefs(824) = "Y")
        chkG1.Checked = (gPrefs(801) = "Y") : chkG2.Checked = (gPrefs(809) = "Y") : chkG3.Checked = (gPrefs(817) = "Y") : chkG4.Checked = (gPrefs(825) = "Y")
        chkH1.Checked = (gPrefs(802) = "Y") : chkH2.Checked = (gPrefs(810) = "Y") : chkH3.Checked = (gPrefs(818) = "Y") : chkH4.Checked = (gPrefs(826) = "Y")
        chkT1.Checked = (gPrefs(803) = "Y") : chkT2.Checked = (gPrefs(811) = "Y") : chkT3.Checked = (gPrefs(819) = "Y") : chkT4.Checked = (gPrefs(827) = "Y")
        chkC1.Checked = (gPrefs(805) = "Y") : chkC2.Checked = (gPrefs(813) = "Y") : chkC3.Checked = (gPrefs(821) = "Y") : chkC4.Checked = (gPrefs(829) = "Y")
        chkE1.Checked = (gPrefs(806) = "Y") : chkE2.Checked = (gPrefs(814) = "Y") : chkE3.Checked = (gPrefs(822) = "Y") : chkE4.Checked = (gPrefs(830) = "Y")
        chkD1.Checked = (gPrefs(832) = "Y") : chkD2.Checked = (gPrefs(833) = "Y") : chkD3.Checked = (gPrefs(834) = "Y") : chkD4.Checked = (gPrefs(835) = "Y")
        chkW1.Checked = (gPrefs(836) = "Y") : chkW2.Checked = (gPrefs(837) = "Y") : chkW3.Checked = (gPrefs(838) = "Y") : chkW4.Checked = (gPrefs(839) = "Y")
    End Sub

    Private Sub pr_load_sms()
        chkSMS.Checked = (gPrefs(753) = "Y")
        txtSMSAPIID.Text = gPrefs(752)
        txtSMSSenderID.Text = gPrefs(754)
        txtSMSCountry.Text = gPrefs(755)
        ' automatic sending runs on the one PC named here
        chkSMSAutoSend.Checked = (gPrefs(756) <> "")
        txtSMSAutoSendPC.Text = gPrefs(756)
    End Sub

    'the archive: which date decides, the cut-off date, and how many bookings (and how much unpaid)
    'lie before it
    Private Sub pr_load_hiding()
        Dim rdr As OleDb.OleDbDataReader
        Dim sField As String

        cmbArchive.SelectedItem = gPrefs(706)
        dtpArchive.DateTime = CDate(gPrefs(707))

        Select Case gPrefs(706)
            Case "Booking Start Date" : sField = "bk_start_date"
            Case "Booking End Date" : sField = "bk_end_date"
            Case Else : sField = "bk_inv_date"
        End Select
        rdr = fn_select_param("select count(bk_no), sum(bk_amt_outstanding) from tblbooking where " & sField & " < ?", CDate(gPrefs(707)))
        rdr.Read()
        lblCount.Text = rdr(0)
        lblBalance.Text = String.Format("{0:c}", IIf(IsDBNull(rdr(1)), 0, rdr(1)))
        rdr.Close()
    End Sub

    Private Sub pr_load_formats()
        cmbTimeFormat.SelectedItem = gPrefs(15)
        If gPrefs(15) = "Default" Then
            txtTimeSample.Text = String.Format("{0:t}", Now)
        Else
            txtTimeSample.Text = Format(Now, gPrefs(15))
        End If
    End Sub

    Private Sub pr_load_online()
        ' FTP
        txtFTPSite.Text = gPrefs(30)
        txtFTPUsername.Text = gPrefs(31)
        txtFTPPassword.Text = gPrefs(32)
        txtUploadFreq.Text = gPrefs(33)
        txtDownloadFreq.Text = gPrefs(34)
        ' the transfers run on the one PC named here
        chkFTP.Checked = (gPrefs(35) <> "")
        txtFTPPC.Text = gPrefs(35)
        chkPassive.Checked = (gPrefs(95) = "Y")
        chkOnlineCheckIn.Checked = (gPrefs(49) = "Y")

        ' web pages
        txtWebCSS.Text = gPrefs(36)
        txtWebSuccess.Text = gPrefs(37)
        txtWebCancel.Text = gPrefs(38)
        cmbOnlineBookings.SelectedIndex = IIf(gPrefs(39) = "Y", 0, 1)
        txtWebTitle.Text = gPrefs(45)
        txtWebFromEmail.Text = gPrefs(77)
        spMaxOcc.EditValue = Val(gPrefs(78))
        cmbRunType.SelectedIndex = IIf(gPrefs(91) = "Displayed", 1, 0)
        cmbAvailCheck.SelectedIndex = IIf(gPrefs(92) = "Run Type", 1, 0)

        ' payments
        cmbOnlinePayment.SelectedItem = gPrefs(70)
        txtOnlineID.Text = gPrefs(71)
        cmbOnlineCalc.SelectedItem = gPrefs(72)
        txtOnlineAmount.Text = gPrefs(73)
        txtOnlineMin.Text = gPrefs(74)
        cmbOnlineMode.SelectedItem = gPrefs(75)
        txtOnlineMax.Text = gPrefs(76)
        txtOnlinePSKey.Text = gPrefs(79)
        txtOnlinePSPassword.Text = gPrefs(80)
        txtOnlineCurrency.Text = gPrefs(46)
        txtOnlineSymbol.Text = gPrefs(47)
        txtOnlineCountry.Text = gPrefs(48)
        If gPrefs(93) = "" Then cmbCustEmail.SelectedIndex = 0 Else cmbCustEmail.SelectedItem = gPrefs(93)
        txtEmailCopy.Text = gPrefs(94)

        ' services offered online (by service number) and whether each applies to all pets in a share
        pr_PopulateXCombo(cmbService1, "tblservice", "")
        pr_PopulateXCombo(cmbService2, "tblservice", "")
        pr_PopulateXCombo(cmbService3, "tblservice", "")
        pr_PopulateXCombo(cmbService4, "tblservice", "")
        pr_PopulateXCombo(cmbService5, "tblservice", "")
        pr_set_combo_value(cmbService1, Val(gPrefs(81)))
        pr_set_combo_value(cmbService2, Val(gPrefs(82)))
        pr_set_combo_value(cmbService3, Val(gPrefs(83)))
        pr_set_combo_value(cmbService4, Val(gPrefs(84)))
        pr_set_combo_value(cmbService5, Val(gPrefs(85)))
        chk2share.Checked = (gPrefs(86) = "Y")
        chk3share.Checked = (gPrefs(87) = "Y")
        chk4share.Checked = (gPrefs(88) = "Y")
        chk5share.Checked = (gPrefs(89) = "Y")

        ' the text added to the online booking e-mails
        txtEmail.Text = gPrefs(90)
    End Sub

    'the icons of bookings, provisional and stand-by bookings (by colour name)
    Private Sub pr_load_icons()
        cmbBookingIcon.EditValue = gPrefs(40)
        cmbProvisionalIcon.EditValue = gPrefs(41)
        cmbStandByIcon.EditValue = gPrefs(42)
    End Sub

    Private Sub pr_load_invoice()
        ' "A" numbers invoices by the booking id; anything else is entered by hand
        cmbInvoice.SelectedIndex = IIf(gPrefs(109) = "A", 0, 1)
        Select Case gPrefs(128)
            Case "S" : cmbInvDate.SelectedIndex = 0
            Case "SA" : cmbInvDate.SelectedIndex = 2
            Case "EA" : cmbInvDate.SelectedIndex = 3
            Case "C" : cmbInvDate.SelectedIndex = 4
            Case Else : cmbInvDate.SelectedIndex = 1
        End Select
        chkDisplayPayments.Checked = (gPrefs(155) = "Y")
    End Sub

    Private Sub pr_load_payments()
        cmbPayType.SelectedItem = gPrefs(119)
        txtDefaultDeposit.Text = gPrefs(121)
        txtMinimumDeposit.Text = gPrefs(122)
    End Sub

End Class
End Namespace
