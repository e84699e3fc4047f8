' Runs a modal check-in dialog for one pet on one booking. ShowDialog stores the booking, customer
' and pet numbers, and Load then fills the customer, pet, booking-item and notes panels from the
' database. Before any sub-dialog opens, pr_interim_update writes back the edited inventory,
' weight and flags, so the reload that follows keeps them. btnCheckIn_Click validates the entry,
' writes the check-in inside a transaction, recalculates the booking's start date and time and may
' extend its end time. It then commits and audits any change to the gross amount or dates. Fields
' filled by the load routines drive those validations.
Namespace PA
Public Class frmXCheckIn
    Const C_TEXT_NONE = "None"
    ''' <summary>
    ''' Set only by ShowDialog and built into every query and update on this form, so they must hold
    ''' before Load runs.
    ''' </summary>
    Dim iBkNo, iCustNo, iPetno As Integer
    Dim bChanged As Boolean
    Dim vlblNotesColour As Object
    Dim sCheckOutDate As Date
    ''' <summary>
    ''' sOrigEstCheckOutTime keeps the leaving time as loaded, for the threshold checks and to
    ''' decide whether the booking end time needs writing. A non-empty sCheckOutTime means the pet
    ''' has already checked out.
    ''' </summary>
    Dim sEstCheckInTime, sOrigEstCheckOutTime, sCheckOutTime As String
    Dim sCheckInDate As Date
    Dim sDTPDate, sBkEndDate As Date
    Dim sBkEndTime As String
    ''' <summary>
    ''' Filled by pr_load_pet; bMedicNotes is true when the pet has any medication notes and feeds
    ''' the medication check at check-in.
    ''' </summary>
    Dim bFeed, bMedicNotes As Boolean
    Dim sCustPhones(3) As String
    Dim sContacts(2), sContactPhones(2) As String
    Dim iDTPKeyCode As Integer
    Dim iPhoneSub, iContactSub As Integer
    ''' <summary>
    ''' Only type "B" gets the medication check, and only types other than "B" get the check-in date
    ''' mismatch prompt.
    ''' </summary>
    Dim sBkType As String
    ''' <summary>
    ''' Hides the base ShowDialog so callers pass the three numbers. They are stored before
    ''' MyBase.ShowDialog because Load, which queries with them, fires inside that call.
    ''' </summary>
    Public Shadows Function ShowDialog(ByVal pBkNo As Integer, ByVal pCustNo As Integer, ByVal pPetNo As Integer) As System.Windows.Forms.DialogResult
        iBkNo = pBkNo
        iCustNo = pCustNo
        iPetno = pPetNo

        Return MyBase.ShowDialog()
    End Function

    Private Sub btnNotes_Click() Handles btnNotes.Click
        ' The notes dialog may change the booking memo or pet comments, so the notes panel is
        ' rebuilt afterwards.
        frmXBkProp.ShowDialog("Notes", iBkNo)
        pr_load_notes()
    End Sub

    Private Sub frmXCheckIn_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The form layout is saved before the instance is disposed.
        inifile.pr_save_form(Me)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Restores the saved layout, then loads customer, pet, booking-item details and notes in that
    ''' order.
    ''' </summary>
    Private Sub frmXCheckIn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        inifile.pr_load_form(Me)

        With dteCheckIn.Properties
            ' Delays the check-in time editor's value-changed notification until 2000 ms after the
            ' last edit.
            .EditValueChangedDelay = 2000
        End With

        ' The balance button stays visible only when preference 179 is "Y".
        If preferences.gPrefs(179) <> "Y" Then
            btnBalance.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        pr_load_customer()
        pr_load_pet()
        pr_load_details()
        pr_load_notes()
    End Sub

    ''' <summary>
    ''' Reads the single joined booking and booking-item row for this pet and expects it to exist,
    ''' because the result of Read is not checked. Its values seed the editors and the fields used
    ''' by the check-in validations.
    ''' </summary>
    Private Sub pr_load_details()
        Dim sSQL As String
        Dim oData As OleDb.OleDbDataReader


        sSQL = "select bi_checkin_date, bi_checkin_time, " &
                "bi_checkout_date, bi_est_checkin_time, " &
                "bi_est_checkout_time, bi_checkout_time, " &
                "bi_medication, bi_in_season, bi_heating, " &
                "bk_type, bk_end_time, bk_end_date " &
                "from tblbookingitem, tblbooking " &
                "where bk_no=bi_bk_no and bi_bk_no=" & iBkNo & " " &
                "and bi_pet_no=" & iPetno
        oData = common.fn_select(sSQL)
        oData.Read()

        ' An empty stored check-in time means the pet is not yet checked in. The date and time
        ' then default to today and the current time, ready to confirm.
        If oData("bi_checkin_time") = "" Then
            dtpCheckIn.DateTime = Today()
            dteCheckIn.EditValue = Now()
        Else
            dtpCheckIn.DateTime = oData("bi_checkin_date")
            dteCheckIn.EditValue = CDate(oData("bi_checkin_time"))
        End If

        ' Shows the short leaving date followed by the abbreviated day name in brackets.
        txtLeaving.Text = String.Format("{0:d} ({0:ddd})", oData("bi_checkout_date"))
        dteCheckOut.EditValue = CDate(oData("bi_est_checkout_time"))
        ' Kept as loaded text so a later comparison with the formatted editor time can tell
        ' whether the leaving time was changed.
        sOrigEstCheckOutTime = oData("bi_est_checkout_time")

        sBkEndTime = oData("bk_end_time")
        sBkEndDate = oData("bk_end_date")
        sCheckInDate = oData("bi_checkin_date")
        sCheckOutDate = oData("bi_checkout_date")
        sCheckOutTime = oData("bi_checkout_time")
        sBkType = oData("bk_type")

        chkHeating.Checked = (oData("bi_heating") = "Y")
        chkInSeason.Checked = (oData("bi_in_season") = "Y")
        chkMedication.Checked = (oData("bi_medication") = "Y")

        oData.Close()

        ' Once a check-out time exists, the leaving time and the slot picker are locked.
        If sCheckOutTime <> "" Then
            dteCheckOut.Enabled = False
            btnSlot.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the name line and a multi-line phone list with one line per number and contact. It
    ''' then shows the balance from fn_get_custbal for this customer and booking.
    ''' </summary>
    Private Sub pr_load_customer()
        Dim sSQL As String
        Dim oData As OleDb.OleDbDataReader
        Dim dBalance As Double

        sSQL = "select cust_title, cust_forename, cust_surname, " &
                "cust_telno_home, cust_telno_work, " &
                "cust_telno_mobile, cust_telno_mobile2, " &
                "cust_contact_name, cust_contact_telno, " &
                "cust_contact2_name, cust_contact2_telno " &
                "from tblcustomer where cust_no=" & iCustNo

        oData = common.fn_select(sSQL)
        oData.Read()

        txtCustName.Text = oData("cust_title") & " " &
                            oData("cust_forename") & " " &
                            oData("cust_surname")

        txtPhones.Text = "Home: " & oData("cust_telno_home") & vbCrLf
        txtPhones.Text = txtPhones.Text & "Work: " & oData("cust_telno_work") & vbCrLf
        txtPhones.Text = txtPhones.Text & "Mobile 1: " & vbTab & oData("cust_telno_mobile") & vbCrLf
        txtPhones.Text = txtPhones.Text & "Mobile 2: " & vbTab & oData("cust_telno_mobile2") & vbCrLf
        txtPhones.Text = txtPhones.Text & "Contact 1: " & oData("cust_contact_name") & vbCrLf
        txtPhones.Text = txtPhones.Text & oData("cust_contact_telno") & vbCrLf
        txtPhones.Text = txtPhones.Text & "Contact 2: " & oData("cust_contact2_name") & vbCrLf
        txtPhones.Text = txtPhones.Text & oData("cust_contact2_telno") & vbCrLf
        oData.Close()

        dBalance = common.fn_get_custbal(iCustNo, iBkNo)
        btnBalance.Caption = "Customer Balance: " & String.Format("{0:c}", dBalance)

        ' A positive balance is shown in bold red and a negative one in bold green; zero leaves
        ' the appearance as it is.
        If dBalance > 0 Then
            btnBalance.Appearance.Font = New Font(btnBalance.Appearance.Font, FontStyle.Bold)
            btnBalance.Appearance.ForeColor = Color.Red
        ElseIf dBalance < 0 Then
            btnBalance.Appearance.Font = New Font(btnBalance.Appearance.Font, FontStyle.Bold)
            btnBalance.Appearance.ForeColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Builds txtPet in stages: feed, feed times and medication first, then microchip and vet are
    ''' prepended and insurer appended after the main reader closes. The final order is Vet,
    ''' Microchip, Feed, Feed Times, Medication, Insurer.
    ''' </summary>
    Private Sub pr_load_pet()
        Dim sSQL As String
        Dim oData As OleDb.OleDbDataReader
        Dim iVetno, iPinsNo As Integer
        Dim sMicrochip As String

        sSQL = "select pet_name, pet_inventory, pet_weight, " &
                "pet_vet_no, pet_pins_no, " &
                "pet_feedtype, pet_feedtype2, pet_feed_am, " &
                "pet_feed_noon, pet_feed_pm, pet_feed_night, " &
                "pet_medic_notes, pet_warning, " &
                "pet_sex, pet_neutered, pet_microchip " &
                "from tblpet where pet_no=" & iPetno
        oData = common.fn_select(sSQL)
        oData.Read()

        Dim sSQL1, sSQL2 As String
        Dim oData1, oData2 As OleDb.OleDbDataReader
        sfCheckIn.Text = "Check In for " & oData("pet_name")
        memoInventory.Text = oData("pet_inventory")
        txtWeight.Text = String.Format("{0:n3}", oData("pet_weight"))

        sMicrochip = oData("pet_microchip")
        iVetno = oData("pet_vet_no")
        iPinsNo = oData("pet_pins_no")

        txtPet.Text = "Feed: " & oData("pet_feedtype")
        ' With both feed types the text reads "Feed: A / B". With only the second type the text is
        ' replaced by that value alone, without the "Feed: " label.
        If oData("pet_feedtype2") <> "" Then
            If oData("pet_feedtype") <> "" Then
                txtPet.Text = txtPet.Text & " / " & oData("pet_feedtype2")
            Else
                txtPet.Text = oData("pet_feedtype2")
            End If
        End If
        bFeed = False
        ssFeed.Caption = "FEED: There are no feed details."
        If oData("pet_feedtype") <> "" Or oData("pet_feedtype2") <> "" Then
            bFeed = True
            ssFeed.Caption = ""
            ' Collects ticked feed times, comma-separated in day order; for example am and pm
            ' ticked gives "AM, PM".
            Dim sTimes As String = ""
            If oData("pet_feed_am") = "Y" Then
                sTimes = "AM"
            End If
            If oData("pet_feed_noon") = "Y" Then
                sTimes = IIf(sTimes = "", "", sTimes & ", ") & "Noon"
            End If
            If oData("pet_feed_pm") = "Y" Then
                sTimes = IIf(sTimes = "", "", sTimes & ", ") & "PM"
            End If
            If oData("pet_feed_night") = "Y" Then
                sTimes = IIf(sTimes = "", "", sTimes & ", ") & "Night"
            End If
            txtPet.Text = txtPet.Text & vbCrLf & "Feed Times: " & sTimes
        End If
        txtPet.Text = txtPet.Text & vbCrLf & vbCrLf
        txtPet.Text = txtPet.Text & "Medication: " & oData("pet_medic_notes")
        bMedicNotes = (oData("pet_medic_notes") <> "")
        ' A male or neutered pet cannot be in season, so the box is unticked and locked.
        If oData("pet_sex") = "M" Or oData("pet_neutered") = "Y" Then
            chkInSeason.Enabled = False
            chkInSeason.Checked = False

        End If
        ' ToString lets an empty warning hide the panel; any text shows it with a prefix.
        If oData("pet_warning").ToString() = "" Then
            ssPetWarning.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            ssPetWarning.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssPetWarning.Caption = "Pet warning: " & oData("pet_warning")
        End If


        ' The values still needed were copied to locals, so the reader can close before the vet
        ' and insurer lookups.
        oData.Close()
        txtPet.Text = "Microchip: " & sMicrochip & vbCrLf & vbCrLf & txtPet.Text
        ' A vet number of 0 means no vet is linked, so the label is shown with no practice name.
        ' Insurer number 0 is handled the same way below.
        If iVetno <> 0 Then
            sSQL1 = "select vet_practice_name from tblvet where vet_no=" & iVetno
            oData1 = common.fn_select(sSQL1)
            oData1.Read()
            txtPet.Text = "Vet: " & oData1("vet_practice_name") & vbCrLf & vbCrLf & txtPet.Text
            oData1.Close()
        Else
            txtPet.Text = "Vet: " & vbCrLf & vbCrLf & txtPet.Text
        End If

        If iPinsNo <> 0 Then
            sSQL2 = "select pins_name from tblpetinsurer where pins_no=" & iPinsNo
            oData2 = common.fn_select(sSQL2)
            oData2.Read()
            txtPet.Text = txtPet.Text & vbCrLf & vbCrLf & "Insurer: " & oData2("pins_name")
            oData2.Close()
        Else
            txtPet.Text = txtPet.Text & vbCrLf & vbCrLf & "Insurer: "
        End If

    End Sub

    Private Sub btnCustomer_Click() Handles btnCustomer.Click

        ' Needs customer-edit access. Unsaved inventory, weight and flag edits are written first
        ' because reloading the pet after OK would overwrite those editors.
        If common.fn_access_allowed(common.access_index.C_ACCESS_CUSTOMERS_EDIT, True) <> True Then
            Exit Sub
        End If

        pr_interim_update()

        If frmXCustomer.ShowDialog("Modify", iCustNo) = Windows.Forms.DialogResult.OK Then
            pr_load_customer()
            pr_load_pet()
        End If
    End Sub

    Private Sub btnPet_Click() Handles btnPet.Click

        ' Needs pet-edit access and saves pending edits first for the same reason: pr_load_pet
        ' refills inventory and weight from the table.
        If common.fn_access_allowed(common.access_index.C_ACCESS_PETS_EDIT, True) <> True Then
            Exit Sub
        End If

        pr_interim_update()

        If frmXPetDetails.ShowDialog("Modify", iCustNo, iPetno) = Windows.Forms.DialogResult.OK Then
            pr_load_pet()
        End If
    End Sub

    Private Sub btnCancel_Click() Handles btnCancel.Click
        ' Closes the dialog without the check-in writes, but any pr_interim_update already run
        ' from a sub-dialog button stays stored.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


    ''' <summary>
    ''' Writes the editable pet fields to tblpet and the three flags to this pet's booking item,
    ''' outside any transaction. Callers use it so reloads, and the check-in that follows, start
    ''' from what is on screen.
    ''' </summary>
    Private Sub pr_interim_update()
        ' A weight text that is not numeric (e.g. a cleared box) is stored as 0. Flags are stored
        ' as "Y" or an empty string.
        common.fn_sql_write("update tblpet set " &
                     "pet_inventory='" & common.fn_Quotes(memoInventory.Text) & "'," &
                     "pet_weight=" & common.fn_SQLNum(If(IsNumeric(txtWeight.Text), CDec(txtWeight.Text), 0)) & " where pet_no=" & iPetno)
        common.fn_sql_write("update tblbookingitem set " &
                     "bi_in_season='" & IIf(chkInSeason.Checked = True, "Y", "") & "', " &
                     "bi_heating='" & IIf(chkHeating.Checked = True, "Y", "") & "', " &
                     "bi_medication='" & IIf(chkMedication.Checked = True, "Y", "") & "' " &
                     "where bi_bk_no=" & iBkNo & " " &
                     "and bi_pet_no=" & iPetno)
    End Sub


    ''' <summary>
    ''' Runs in stages: validate the medication, threshold and date/time entries; snapshot the
    ''' booking totals; write the check-in for this pet and optionally same-day pets; reset the
    ''' booking start and possibly end time; commit; audit the changes. Every validation failure
    ''' exits before anything is written.
    ''' </summary>
    Private Sub btnCheckIn_Click() Handles btnCheckIn.Click

        Dim sSQL As String
        Dim oData As OleDb.OleDbDataReader
        Dim iAdjust As DialogResult
        Dim iDays, iCount As Integer
        Dim iMedic As String
        Dim dBal As Double
        Dim dStartDate, dEndDate, dMinDate As Date
        Dim sMinTime As String

        iMedic = ""
        ' For booking type "B", ticked medication with no notes blocks check-in. Unticked
        ' medication with existing notes asks for confirmation.
        If sBkType = "B" Then
            If chkMedication.Checked Then
                If bMedicNotes = False Then
                    MsgBox("Medication is required for the pet, but there are no medication notes. " & vbLf &
                           "Click on the 'Pet' button to enter medication notes. ",
                           MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
                    chkMedication.Focus()
                    Exit Sub
                Else
                    iMedic = "Y"
                End If
            Else
                If bMedicNotes = True Then
                    If MsgBox("Medication not ticked but there are medication notes, continue anyway?",
                                    MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' When preference 137 or 138 is "Y", a leaving time may not cross gTimeThreshold in either
        ' direction. An original time at or before it cannot move past it, and one after it cannot
        ' move to or before it.
        If preferences.gPrefs(137) = "Y" Or preferences.gPrefs(138) = "Y" Then

            If CDate(sOrigEstCheckOutTime) <= common.gTimeThreshold And
                    common.fn_timeD(dteCheckOut.EditValue) > common.gTimeThreshold Then
                MsgBox("The new leaving time is beyond the threshold time." & vbCrLf &
                       "Please modify the booking to make this change.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If CDate(sOrigEstCheckOutTime) > common.gTimeThreshold And
                common.fn_timeD(dteCheckOut.EditValue) <= common.gTimeThreshold Then
                MsgBox("The new leaving time is before the threshold time." & vbCrLf &
                       "Please modify the booking to make this change.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        ' A check-in time of exactly 00:00 counts as not set. That is refused if the pet has
        ' already checked out and otherwise needs confirmation.
        If DatePart(DateInterval.Hour, dteCheckIn.EditValue) = 0 And
                DatePart(DateInterval.Minute, dteCheckIn.EditValue) = 0 Then
            If sCheckOutTime <> "" Then
                MsgBox("The check-in time is not set (i.e. not checked in), however this pet has already checked-out.",
                       MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                Exit Sub
            Else
                If MsgBox("The check-in time is not set (i.e. not checked in)" & vbCrLf &
                          "Are you sure you want to continue?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
        Else
            ' With a real time, a check-in date after the leaving date is refused. For a pet
            ' already checked out on the same day, DateDiff from check-in to check-out must not be
            ' negative; for example in 15:00 and out 10:00 gives -18000 seconds and is refused.
            If dtpCheckIn.DateTime > sCheckOutDate Then
                MsgBox("The check-in date is after the check-out date.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                Exit Sub
            ElseIf sCheckOutTime <> "" Then
                If dtpCheckIn.DateTime = sCheckOutDate And
                        DateDiff(DateInterval.Second, CDate(dteCheckIn.Text), CDate(sCheckOutTime)) < 0 Then
                    MsgBox("The check-in time is later than the check-out time on the same day.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            ElseIf sBkType <> "B" And sCheckInDate <> dtpCheckIn.DateTime Then
                iAdjust = MsgBox("The check-in date does not match the booking date." & vbCrLf &
                          "Are you sure you want to continue?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                If iAdjust = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        'begin write to database
        '-----------------------

        gAuditWritten = False

        ' Snapshot of gross amount and dates before any write, compared after commit to decide the
        ' audit. The audit block runs only while gAuditWritten is still False.
        sSQL = "select bk_start_date, bk_end_date, bk_gross_amt from tblbooking " &
                        "where bk_no=" & iBkNo
        oData = common.fn_select(sSQL)
        oData.Read()

        dBal = oData("bk_gross_amt")
        dStartDate = oData("bk_start_date")
        dEndDate = oData("bk_end_date")

        oData.Close()

        ' The interim update runs before the transaction begins, so pet and flag edits stay stored
        ' even if the check-in is rolled back.
        pr_interim_update()
        common.pr_begin_transaction()

        ' iDays 0 and iCount 1 mean only this pet, on its booked date, unless the steps below
        ' change them.
        iDays = 0
        iCount = 1

        Dim sInTime As String = ""

        ' sInTime stays empty for a 00:00 time, so the writes below store an empty check-in time,
        ' meaning not checked in.
        If DatePart(DateInterval.Hour, dteCheckIn.EditValue) <> 0 Or
            DatePart(DateInterval.Minute, dteCheckIn.EditValue) <> 0 Then
            sInTime = common.fn_timeS(dteCheckIn.EditValue)
        End If

        If sInTime <> "" Then

            ' Whole days between the booked and chosen check-in dates; for example a check-in two
            ' days after the booked date gives 2 and opens the adjustment dialog.
            iDays = DateDiff(DateInterval.Day, sCheckInDate, dtpCheckIn.DateTime)

            If iDays <> 0 Then
                If frmXAdjust.ShowDialog(iBkNo, iCustNo,
                                                iPetno, sCheckInDate,
                                                dtpCheckIn.DateTime, sEstCheckInTime,
                                                dteCheckIn.Text, iDays, "IN") = Windows.Forms.DialogResult.Cancel Then
                    ' On cancel, an open transaction is rolled back; otherwise the screen is
                    ' reloaded from the database before exiting.
                    If gInsideTrans = True Then
                        common.pr_rollback_transaction()
                    Else
                        MsgBox("Reloading screen ...", MsgBoxStyle.Information)
                        pr_load_details()
                        pr_load_customer()
                        pr_load_pet()
                    End If
                    Exit Sub
                End If

            Else
                ' Counts the booking's other pets due in on the same date and neither checked in
                ' nor out; iCount includes this pet. For example two such pets give 3 and the
                ' prompt says "additional 2".
                sSQL = "select count(bi_bk_no) as bkno_count from tblbookingitem where bi_checkin_date= " & common.fn_SQLdate(dtpCheckIn.DateTime) & "  " &
                                "and bi_checkin_time='' and bi_checkout_time='' " &
                                "and bi_pet_no<>" & iPetno & " " &
                                "and bi_bk_no=" & iBkNo

                oData = common.fn_select(sSQL)
                oData.Read()
                iCount = oData("bkno_count") + 1

                oData.Close()
                If iCount > 1 Then
                    iAdjust = MsgBox("There is an additional " & iCount - 1 & " pet(s) due to check in as part of this booking." & vbCrLf & vbCrLf &
                                      "Do you want to check them all in now?", MsgBoxStyle.YesNoCancel Or
                                                        MsgBoxStyle.Question)

                    ' No limits the write to this pet; Cancel rolls back any open transaction and
                    ' writes nothing.
                    If iAdjust = DialogResult.No Then
                        iCount = 1
                    ElseIf iAdjust = DialogResult.Cancel Then
                        If gInsideTrans = True Then
                            common.pr_rollback_transaction()
                        End If
                        Exit Sub
                    End If

                End If
            End If

        End If


        ' Makes sure the writes below run inside a transaction, whichever path was taken above.
        If gInsideTrans = False Then
            common.pr_begin_transaction()
        End If

        'update current pet only.
        'update either pets with blank or pets whose in-date is same as current pet.
        common.fn_sql_write("update tblbookingitem set " &
                     "bi_checkin_time='" & sInTime & "', " &
                     "bi_est_checkout_time='" & common.fn_timeS(dteCheckOut.EditValue) & "', " &
                     "bi_in_season='" & IIf(chkInSeason.Checked = True, "Y", "") & "', " &
                     "bi_heating='" & IIf(chkHeating.Checked = True, "Y", "") & "', " &
                     "bi_medication='" & IIf(chkMedication.Checked = True, "Y", "") & "' " &
                     "where bi_bk_no=" & iBkNo & " " &
                     "and bi_pet_no=" & iPetno)

        ' Only a real check-in time also sets the booked time and date to the actual ones and
        ' records gUser as the checking-in user.
        If sInTime <> "" Then

            common.fn_sql_write("update tblbookingitem set " &
                "bi_est_checkin_time='" & sInTime & "', " &
                "bi_checkin_time='" & sInTime & "', " &
                "bi_checkin_date= " & common.fn_SQLdate(dtpCheckIn.DateTime) & "  " &
                " , bi_init_in = '" & common.fn_Quotes(gUser) & "' " &
                "where bi_bk_no=" & iBkNo & " " &
                "and bi_pet_no=" & iPetno)

            ' Gives the counted same-day pets this pet's check-in time, date, user and leaving
            ' time. It uses the same filter as the count, so only pets not yet in or out change.
            If iCount > 1 Then
                common.fn_sql_write("update tblbookingitem set " &
                "bi_est_checkin_time='" & sInTime & "', " &
                "bi_est_checkout_time='" & common.fn_timeS(dteCheckOut.EditValue) & "', " &
                "bi_checkin_time='" & sInTime & "', " &
                "bi_checkin_date= " & common.fn_SQLdate(dtpCheckIn.DateTime) & "  " &
                " , bi_init_in = '" & common.fn_Quotes(gUser) & "' " &
                "where bi_bk_no=" & iBkNo & " " &
                "and bi_pet_no<>" & iPetno & " " &
                "and bi_checkin_date= " & common.fn_SQLdate(dtpCheckIn.DateTime) & "  " &
                "and bi_checkin_time='' and bi_checkout_time='' ")


            End If


        End If

        'master level full-check-in update to change booking start at first full check in
        sSQL = "select MIN(bi_checkin_date) as min_date from tblbookingitem where bi_bk_no=" & iBkNo
        ' The earliest check-in date across all the booking's items becomes the booking start
        ' date; the filter skips the write when it already matches.
        oData = common.fn_select(sSQL)
        oData.Read()

        dMinDate = oData("min_date")
        oData.Close()

        common.fn_sql_write("update tblbooking set " &
                     "bk_start_date= " & common.fn_SQLdate(dMinDate) & "  " &
                     "where bk_no=" & iBkNo & " and bk_start_date <>  " & common.fn_SQLdate(dMinDate) & "  ")


        sSQL = "select MIN(bi_est_checkin_time) as min_time from tblbookingitem " &
               "where bi_bk_no=" & iBkNo & " and bi_checkin_date= " & common.fn_SQLdate(dMinDate) & " "
        ' The earliest booked check-in time among items on that first date becomes the booking
        ' start time, again written only when different.
        oData = common.fn_select(sSQL)
        oData.Read()

        sMinTime = oData("min_time")
        oData.Close()

        common.fn_sql_write("update tblbooking set " &
                     "bk_start_time='" & sMinTime & "' " &
                     "where bk_no=" & iBkNo & " " &
                     "and bk_start_time<>'" & sMinTime & "'")

        'need to write booking end time if its a multi day booking and different checkout time.

        If common.fn_timeS(dteCheckOut.EditValue) <> sOrigEstCheckOutTime Then
            ' A changed leaving time only extends the booking: it is written when this item leaves
            ' on the booking end date and the new time, compared as text, is later than the
            ' current end time.
            If sCheckOutDate = sBkEndDate Then
                If common.fn_timeS(dteCheckOut.EditValue) > sBkEndTime Then
                    common.fn_sql_write("update tblbooking set " &
                          "bk_end_time='" & common.fn_timeS(dteCheckOut.EditValue) & "' " &
                          "where bk_no=" & iBkNo)
                End If
            End If

        End If

        ' Commits every write since the transaction began; the last-customer marker is set only
        ' after the commit.
        common.pr_commit_transaction()

        common.pr_set_last_customer(iCustNo)
        '-----------------------
        'end write to database

        'write audit if need be
        If gAuditWritten = False Then

            Dim dNewGross As Double
            Dim dtTempStartDate As Date
            Dim dtTempEndDate As Date

            sSQL = "select bk_start_date, bk_end_date, bk_gross_amt from tblbooking " &
                            "where bk_no=" & iBkNo
            oData = common.fn_select(sSQL)
            oData.Read()

            ' A changed gross amount is passed as the new value; an unchanged one becomes 0.
            If CDbl(oData("bk_gross_amt")) <> dBal Then
                dNewGross = oData("bk_gross_amt")
            Else
                dNewGross = 0
            End If

            ' Unchanged dates are replaced by the 1970-01-01 marker, so the audit runs only when
            ' at least one of the three values changed. For example gross going from 100 to 120
            ' with unchanged dates audits 120 with both markers.
            If dStartDate = CDate(oData("bk_start_date")) Then
                dtTempStartDate = "1970-01-01"
            Else
                dtTempStartDate = oData("bk_start_date")
            End If

            If dEndDate = CDate(oData("bk_end_date")) Then
                dtTempEndDate = "1970-01-01"
            Else
                dtTempEndDate = oData("bk_end_date")
            End If

            oData.Close()

            If dNewGross <> 0 Or dtTempStartDate <> "1970-01-01" Or dtTempEndDate <> "1970-01-01" Then
                common.pr_audit(iBkNo, "B", "M", dNewGross, dtTempStartDate, dtTempEndDate)
            End If

        End If

        '-----------end audit

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


    ''' <summary>
    ''' Turns a negative numeric weight positive, so "-2.5" becomes "2.5". Non-numeric text is left
    ''' alone and is later stored as 0 by pr_interim_update.
    ''' </summary>
    Private Sub txtWeight_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtWeight.Validating
        If IsNumeric(txtWeight.Text) Then
            txtWeight.Text = IIf(txtWeight.Text < 0, (-txtWeight.Text), txtWeight.Text)
        End If
    End Sub


    ''' <summary>
    ''' Builds the check-in notes from the booking memo plus this pet's booking comments flagged for
    ''' check-in, and colours them red when flagged.
    ''' </summary>
    Private Sub pr_load_notes()
        Dim sSQL, sText, sNotesIn As String
        Dim oData As OleDb.OleDbDataReader

        sSQL = "select bk_memo, bk_memo_flag_in from tblbooking where bk_no=" & iBkNo
        oData = common.fn_select(sSQL)
        oData.Read()
        If IsDBNull(oData("bk_memo")) Then
            sNotesIn = ""
        Else
            sNotesIn = oData("bk_memo")
        End If
        ' The flag's value, or any flagged pet comment, decides whether the notes turn red; a null
        ' flag counts as not flagged.
        If IsDBNull(oData("bk_memo_flag_in")) Then
            sText = ""
        Else
            sText = oData("bk_memo_flag_in")
        End If
        oData.Close()

        'add pet specific notes where flagin=Y

        sSQL = "select * from tblbookingcomments where bkcomm_bk_no=" & iBkNo & " and bkcomm_pet_no=" & iPetno
        oData = common.fn_select(sSQL)

        ' Each flagged comment is appended on its own line as date, " - ", then text, and forces
        ' the red colour even when the booking flag is off.
        While oData.Read()
            If oData("bkcomm_flagin") = "Y" Then
                If sNotesIn <> "" Then
                    sNotesIn = sNotesIn & vbCrLf
                End If
                sNotesIn = sNotesIn & oData("bkcomm_date") & " - " & oData("bkcomm_text")
                sText = "Y"
            End If
        End While
        oData.Close()

        ' Empty notes just clear the box and leave the colour unchanged.
        If sNotesIn = "" Then
            txtNotes.Text = ""
        Else
            txtNotes.Text = sNotesIn
            If sText = "Y" Then
                txtNotes.ForeColor = Color.Red
            Else
                txtNotes.ForeColor = txtCustName.ForeColor
            End If
        End If
    End Sub

    Private Sub btnBalance_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBalance.ItemClick
        ' Paying or invoicing can change the balance, so only the customer panel and balance
        ' caption are reloaded after OK.
        If frmXInvoice.ShowDialog("Invoice", iBkNo, 0) = DialogResult.OK Then
            pr_load_customer()
        End If
    End Sub

    Private Sub chkMedication_CheckStateChanged(sender As Object, e As EventArgs) Handles chkMedication.CheckStateChanged
        ' The medication icon is shown only while medication is ticked, and clicking it opens the
        ' pet form in medication mode.
        picMedic.Visible = chkMedication.Checked
    End Sub

    Private Sub picMedic_Click(sender As Object, e As EventArgs) Handles picMedic.Click
        ' Same access check and pending-edit save as the Pet button, since the pet panel is
        ' reloaded after OK.
        If common.fn_access_allowed(common.access_index.C_ACCESS_PETS_EDIT, True) <> True Then
            Exit Sub
        End If

        pr_interim_update()

        If frmXPetDetails.ShowDialog("Medic", iCustNo, iPetno) = Windows.Forms.DialogResult.OK Then
            pr_load_pet()
        End If
    End Sub

    Private Sub btnSlot_Click(sender As Object, e As EventArgs) Handles btnSlot.Click
        ' Opens the slot picker at the leaving date and current leaving time and adopts the slot
        ' chosen there on OK.
        If frmXSlot.ShowDialog(iBkNo, sCheckOutDate, dteCheckOut.Time) = Windows.Forms.DialogResult.OK Then
            dteCheckOut.Time = common.gSlot
        End If
    End Sub
End Class
End Namespace
