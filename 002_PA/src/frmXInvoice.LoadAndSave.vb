' Loads a booking's invoice lines into arInv and saves the form's work in one of three ways.
' pr_load_invoice builds service lines, reduces them by any stored discounts and then appends the
' extras. pr_save picks the adhoc, invoice or booking save from pAction. Each of those saves opens
' its own transaction, writes rows under iBkNo, recomputes the booking totals and then commits.
' The buttons close the form through DialogResult, and btnNext can open the extras screen instead
' of saving.
Imports DevExpress.XtraReports.UI
Imports System.Net.Mail
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills arInv in three passes that must run in this order: service lines, then discounts
    ''' against those lines, then extras. Extras are added last, so the discount pass never sees
    ''' them.
    ''' </summary>
    Private Sub pr_load_invoice()

        Dim dtItems As OleDb.OleDbDataReader
        Dim sPeak As String

        ' Clearing first means that reloading the same booking does not duplicate lines.
        arInv.Clear()
        dtItems = fn_select("select pet_name, spec_desc, pet_no, srv_code, ii_quantity, ii_rate, ii_vat_percentage, ii_vat2_percentage, ii_peak from tblpet, tblservice, tblinvitem, tblspecies where pet_no=ii_pet_no and ii_srv_no=srv_no and pet_spec_no=spec_no and ii_bk_no=" & iBkNo & " order by 1,2")
        While dtItems.Read
            ' Maps the stored peak flag "P" to "Peak" and "L" to "Low", and any other value to an
            ' empty string. The discount pass later compares against this same text.
            sPeak = IIf(dtItems("ii_peak") = "P", "Peak", IIf(dtItems("ii_peak") = "L", "Low", ""))
            ' Service lines get line type "S" and cost = rate × quantity. For example, a rate of
            ' 20 with a quantity of 3 gives a cost of 60. The other numeric slots are passed as
            ' zero.
            arInv.Add(New InvRecord(CInt(dtItems("pet_no")), CStr(dtItems("pet_name")), CStr(dtItems("spec_desc")), CStr(dtItems("srv_code")), 0, sPeak, CDbl(dtItems("ii_rate")), CInt(dtItems("ii_quantity")), CDbl(dtItems("ii_rate") * dtItems("ii_quantity")), 0, "S", CDbl(dtItems("ii_vat_percentage")), 0, CDbl(dtItems("ii_vat2_percentage")), 0))
        End While
        dtItems.Close()

        ' Each discount row is a percentage for one pet, service code and peak band of this
        ' booking.
        dtItems = fn_select("select srv_code, disc_peak, disc_pet_no, disc_value, disc_vat_percentage, disc_vat2_percentage from tbldiscount, tblservice where srv_no=disc_srv_no and disc_bk_no=" & iBkNo & " order by 1,2")
        While dtItems.Read
            sPeak = IIf(dtItems("disc_peak") = "P", "Peak", IIf(dtItems("disc_peak") = "L", "Low", ""))

            Dim rec As InvRecord
            For i As Integer = 0 To arInv.Count - 1
                rec = CType(arInv(i), InvRecord)

                ' A line takes a discount only when its pet number, peak text and service code all
                ' match the discount row. VB's And evaluates all three comparisons.
                If rec.pet_no = dtItems("disc_pet_no") And rec.ii_peak = sPeak And rec.srv_code = dtItems("srv_code") Then
                    rec.ii_discount = dtItems("disc_value")
                    ' Reduces the cost by the discount as a percentage. For example, a cost of 60
                    ' with a discount of 10 gives 60 − 6 = 54. If a second discount row matches
                    ' the same line, it reduces the already reduced cost again.
                    rec.ii_cost = rec.ii_cost - ((rec.ii_cost * rec.ii_discount) / 100)

                End If
            Next
        End While
        dtItems.Close()

        ' Extras have no pet, so the pet number is 0 and the name fields are empty. The
        ' description goes in the service code slot, ie_no is kept, and the line type is "E".
        dtItems = fn_select("select ie_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage from tblinvextra where ie_bk_no=" & iBkNo & " order by 1")
        While dtItems.Read
            ' The cost is unit price × quantity, worked out here rather than read from ie_total.
            arInv.Add(New InvRecord(0, "", "", CStr(dtItems("ie_desc")), CInt(dtItems("ie_no")), "", CDbl(dtItems("ie_unit_price")), CInt(dtItems("ie_quantity")), CDbl(dtItems("ie_unit_price") * dtItems("ie_quantity")), 0, "E", CDbl(dtItems("ie_vat_percentage")), 0, CDbl(dtItems("ie_vat2_percentage")), 0))
        End While
        dtItems.Close()

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        ' Setting DialogResult closes the modal form, returning No.
        DialogResult = DialogResult.No
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Returns OK when bSaved is set, even though the user pressed Cancel.
        If bSaved Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Function fn_booking_status() As String
        ' The status code chosen in the status combo, read once by pr_save_booking before it
        ' writes anything.
        Return cmbBkStatusNew.EditValue
    End Function

    Private Sub pr_save()
        ' Any pAction other than "Adhoc" or "Invoice" falls through to the full booking save.
        If pAction = "Adhoc" Then
            pr_save_adhoc()
        ElseIf pAction = "Invoice" Then
            pr_save_invoice()
        Else
            pr_save_booking()
        End If

        ' Runs after whichever save was chosen.
        pr_set_last_activity(iCustNo)
        pr_set_last_customer(iCustNo)
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        ' Force user to go into the Exras screen
        If btnNext.Text = "Finish" And gPrefs(177) = "Y" Then
            Dim bExtra As Boolean = False

            Dim rec As InvRecord
            ' Looks for at least one extra ("E") line in the loaded invoice.
            For i As Integer = 0 To arInv.Count - 1
                rec = CType(arInv(i), InvRecord)
                If rec.line_type = "E" Then
                    bExtra = True
                    Exit For
                End If
            Next

            If Not bExtra Then
                If MsgBox("No extras found, add an extra ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' When the user accepts, the extras screen opens and the method returns
                    ' without saving or closing.
                    mnuExtrasAdd_Click(sender, e)
                    Return
                End If
            End If
        End If

        ' Reached when nothing diverts to the extras screen: the form saves and then closes with
        ' OK.
        pr_save()
        DialogResult = DialogResult.OK

    End Sub


    Private Sub pr_save_adhoc()
        pr_begin_transaction()

        ' An adhoc invoice with no booking yet gets a minimal booking row: today's dates, '00:00'
        ' times and status 'A'.
        If iBkNo = 0 Then
            fn_sql_write("insert into tblbooking (bk_cust_no, bk_start_date, bk_end_date, bk_start_time, bk_end_time, bk_status, bk_create_date) values (" & iCustNo & "," & fn_SQLdate(Date.Today) & "," & fn_SQLdate(Date.Today) & ",'00:00','00:00','A'," & fn_SQLdate(Date.Today) & ")")
            ' The identity is read straight after the insert, inside the same transaction.
            iBkNo = fn_GetIdentity()
            If gPrefs(109) = "A" Then
                ' When gPrefs(109) is "A", the invoice number shown is the new booking number.
                txtInvNo.Text = iBkNo
            End If
        End If

        pr_insert_extras()

        pr_update_from_screen()

        ' Totals are recalculated after the extras and screen values are written, so they include
        ' them.
        pr_update_booking_totals(iBkNo, Nothing, Nothing, Nothing, Nothing)

        pr_commit_transaction()
    End Sub

    Private Sub pr_save_invoice()
        pr_begin_transaction()

        pr_insert_discounts()
        pr_insert_extras()

        pr_update_from_screen()

        pr_update_booking_totals(iBkNo, Nothing, Nothing, Nothing, Nothing)

        ' Audit change
        If txtTotal.EditValue <> dOrigTotal Then
            dAuditTotal = txtTotal.EditValue
        Else
            dAuditTotal = 0
        End If
        ' 1970-01-01 acts as the marker for "no date change"; the invoice save never changes
        ' dates.
        sAuditStartDate = CDate("1970-01-01")   ' In case underlying value cannot be a valid date
        sAuditEndDate = CDate("1970-01-01")    ' In case underlying value cannot be a valid date
        ' Only a changed total is audited. For example, an original of 100 and a new total of 120
        ' audits 120; an unchanged total audits nothing.
        If dAuditTotal <> 0 Then
            pr_audit(iBkNo, "B", "M", dAuditTotal, sAuditStartDate, sAuditEndDate)
        End If

        pr_commit_transaction()
    End Sub

    Private Sub pr_save_booking()
        ' NB already in a transaction to save activity
        Dim dtBkItem As OleDb.OleDbDataReader
        Dim i As Integer
        ' The status is taken from the combo before the transaction starts and is used both for a
        ' new row and for the reminder check at the end.
        Dim sBkStatus As String = fn_booking_status()
        Dim tr As tRates
        Dim arRates As New ArrayList

        pr_begin_transaction()

        ' The booking number box shows C_NEW_BOOKING until a booking row exists; that text decides
        ' between insert and update.
        If txtBkNo.Text = C_NEW_BOOKING Then

            ' New Booking

            gLastCustNo = gBk.iCustNo

            fn_sql_write("insert into tblbooking (bk_cust_no, bk_start_date, bk_end_date, bk_start_time, bk_end_time, bk_status, bk_create_date, bk_pickup_no, bk_dropoff_no, bk_pickup_status, bk_dropoff_status, bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9, bk_type, bk_tr_no, bk_ti_no, bk_club_no, bk_ev_no, bk_ev_places, bk_new, bk_run_lock, bk_memo, bk_alloc, bk_day) values (" & gBk.iCustNo & ", " & fn_SQLdate(gBk.dStartDate) & " , " & fn_SQLdate(gBk.dEndDate) & " ,'" & String.Format("{0:HH:mm}", gBk.dStartTime) & "','" & String.Format("{0:HH:mm}", gBk.dEndTime) & "','" & fn_Quotes(sBkStatus) & "', " & fn_SQLdate(Date.Today) & " ," & gBk.iPickupNo & "," & gBk.iDropOffNo & ",'" & fn_Quotes(gBk.sPickupStatus) & "','" & fn_Quotes(gBk.sDropoffStatus) & "','" & fn_Quotes(gBk.sCustom1) & "','" & fn_Quotes(gBk.sCustom2) & "','" & fn_Quotes(gBk.sCustom3) & "','" & fn_Quotes(gBk.sCustom4) & "','" & fn_Quotes(gBk.sCustom5) & "','" & fn_Quotes(gBk.sCustom6) & "','" & fn_Quotes(gBk.sCustom7) & "','" & fn_Quotes(gBk.sCustom8) & "','" & fn_Quotes(gBk.sCustom9) & "','" & fn_dbbktype(gBk.sBookingType) & "'," & gBk.iTrainingNo & "," & gBk.iTrainItemNo & "," & gBk.iClubNo & "," & gBk.iEventNo & "," & gBk.iEventPlaces & ",'" & fn_Quotes(gBk.sNew) & "','" & fn_Quotes(gBk.sRunLock) & "','" & fn_Quotes(gBk.sNotes) & "','" & fn_Quotes(gBk.sAlloc) & "','" & fn_Quotes(gBk.sDay) & "')")
            ' The new number is kept in iBkNo for every later write and copied to gParamKey.
            iBkNo = fn_GetIdentity()
            gParamKey = iBkNo

            If gPrefs(109) = "A" Then
                txtInvNo.Text = iBkNo
            End If

            ' A new booking is audited as "A" with the full total and both dates.
            pr_audit(iBkNo, "B", "A", CDec(txtTotal.EditValue), gBk.dStartDate, gBk.dEndDate)

        Else

            ' Existing Booking

            ' JIC rates have been changed
            If gBk.bOriginalRates Then
                ' Saves the current rate of each pet, service and peak band, apart from pickup and
                ' dropoff, before the details are deleted. The same rates are written back near
                ' the end of this method.
                dtBkItem = fn_select("select distinct ii_pet_no, ii_srv_no, ii_rate, ii_peak from tblinvitem, tblservice where ii_srv_no=srv_no and srv_code <> 'PICKUP' and srv_code <> 'DROPOFF' and ii_bk_no=" & iBkNo)
                While dtBkItem.Read

                    tr = New tRates
                    tr.ii_pet_no = CInt(dtBkItem("ii_pet_no"))
                    tr.ii_srv_no = CInt(dtBkItem("ii_srv_no"))
                    tr.ii_rate = CDec(dtBkItem("ii_rate"))
                    tr.ii_peak = CStr(dtBkItem("ii_peak"))

                    arRates.Add(tr)

                End While
                dtBkItem.Close()
            End If

            ' Clear deleted items from last time
            pr_delete_booking_details(iBkNo)

            ' The update leaves status, customer and booking type as they were, and resets
            ' bk_diary_count to 0.
            fn_sql_write("update tblbooking set bk_start_date= " & fn_SQLdate(gBk.dStartDate) & " , bk_end_date= " & fn_SQLdate(gBk.dEndDate) & " , bk_start_time='" & String.Format("{0:HH:mm}", gBk.dStartTime) & "', bk_end_time='" & String.Format("{0:HH:mm}", gBk.dEndTime) & "', bk_custom1='" & fn_Quotes(gBk.sCustom1) & "',bk_custom2='" & fn_Quotes(gBk.sCustom2) & "',bk_custom3='" & fn_Quotes(gBk.sCustom3) & "',bk_custom4='" & fn_Quotes(gBk.sCustom4) & "',bk_custom5='" & fn_Quotes(gBk.sCustom5) & "',bk_custom6='" & fn_Quotes(gBk.sCustom6) & "',bk_custom7='" & fn_Quotes(gBk.sCustom7) & "',bk_custom8='" & fn_Quotes(gBk.sCustom8) & "',bk_custom9='" & fn_Quotes(gBk.sCustom9) & "',bk_ev_places=" & gBk.iEventPlaces & ", bk_diary_count=0,bk_run_lock='" & fn_Quotes(gBk.sRunLock) & "', bk_alloc='" & fn_Quotes(gBk.sAlloc) & "', bk_day='" & fn_Quotes(gBk.sDay) & "', bk_memo='" & fn_Quotes(gBk.sNotes) & "', bk_pickup_status='" & fn_Quotes(gBk.sPickupStatus) & "', bk_dropoff_status='" & fn_Quotes(gBk.sDropoffStatus) & "', bk_pickup_no=" & gBk.iPickupNo & ", bk_dropoff_no=" & gBk.iDropOffNo & " where bk_no=" & iBkNo)

            ' Audit change
            dAuditTotal = IIf(txtTotal.EditValue <> dOrigTotal, txtTotal.EditValue, 0)
            ' Each audited date is the 1970 marker when unchanged, otherwise the new date. IIf
            ' evaluates both branches.
            sAuditStartDate = IIf(sOrigStartDate = gBk.dStartDate, CDate("1970-01-01"), gBk.dStartDate)      ' In case underlying value cannot be a valid date
            sAuditEndDate = IIf(sOrigEndDate = gBk.dEndDate, CDate("1970-01-01"), gBk.dEndDate)           ' In case underlying value cannot be a valid date

            ' Audits when the total or either date moved.
            If dAuditTotal <> 0 Or sAuditStartDate <> CDate("1970-01-01") Or sAuditEndDate <> CDate("1970-01-01") Then
                pr_audit(iBkNo, "B", "M", dAuditTotal, sAuditStartDate, sAuditEndDate)
            End If
        End If

        If gBk.sBookingType = "Clubs" Then
            pr_insert_clubdays()
        End If

        ' Discounts and extras are written once per booking, before the per-pet loop.
        pr_insert_discounts()
        pr_insert_extras()

        ' Covers indexes 0 to UBound − 1, so the element at the upper bound is not written.
        For i = 0 To UBound(gBk.aPets) - 1

            ' A time of "00:00" is stored as an empty string in the insert below.
            Dim sPickupTime As String = fn_timeS(gBk.aPets(i).dCheckInTime)
            Dim sDropOffTime As String = fn_timeS(gBk.aPets(i).dCheckOutTime)
            Dim sMedication As String = IIf(gBk.aPets(i).bMedication, "Y", "N")
            Dim sHeating As String = IIf(gBk.aPets(i).bHeating, "Y", "N")
            Dim sGroom As String = ""
            ' Collection times come from gPrefs(55) and gPrefs(56) and are parsed with CDate in
            ' the insert, so these values must be valid times.
            Dim dStartCollect As String = gPrefs(55)
            Dim dFinishCollect As String = gPrefs(56)
            ' A date equal to "00:00" becomes the SQL literal Null; otherwise it is formatted by
            ' fn_SQLdate.
            Dim dPickupDate As String = IIf(gBk.aPets(i).dPickupDate = "00:00", "Null", fn_SQLdate(gBk.aPets(i).dPickupDate))
            Dim dDropoffDate As String = IIf(gBk.aPets(i).dDropoffDate = "00:00", "Null", fn_SQLdate(gBk.aPets(i).dDropoffDate))

            If gBk.aPets(i).bGroom Then sGroom = "G"

            fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkin_time, bi_checkout_date, bi_checkout_time, bi_est_checkin_time, bi_est_checkout_time, bi_heating, bi_medication, bi_groom, bi_groom_date, bi_rs_no, bi_init_in, bi_init_out, bi_pickup_date, bi_pickup_time, bi_dropoff_date, bi_dropoff_time) values (" & iBkNo & "," & gBk.aPets(i).iPetno & ", " & fn_SQLdate(gBk.aPets(i).dStartDate) & " ,'" & IIf(sPickupTime = "00:00", "", sPickupTime) & "', " & fn_SQLdate(gBk.aPets(i).dEndDate) & " ,'" & IIf(sDropOffTime = "00:00", "", sDropOffTime) & "','" & fn_timeS(gBk.aPets(i).dStartTime) & "','" & fn_timeS(gBk.aPets(i).dEndTime) & "','" & sHeating & "','" & sMedication & "','" & sGroom & "', Null," & CStr(gBk.aPets(i).iRunSize) & ",'" & fn_Quotes(gBk.aPets(i).sInitIn) & "','" & fn_Quotes(gBk.aPets(i).sInitOut) & "'," & CStr(dPickupDate) & ",'" & fn_timeS(CDate(dStartCollect)) & "'," & CStr(dDropoffDate) & ",'" & fn_timeS(CDate(dFinishCollect)) & "')")

            pr_insert_services(iBkNo, gBk.aPets(i).iPetno)

            ' Every booking type except Events gets runs for each pet.
            If gBk.sBookingType <> "Events" Then
                pr_insert_runs(iBkNo, gBk.aPets(i).iPetno)
            End If
            If gBk.sBookingType = "Hydrotherapy" Then
                pr_insert_diary(iBkNo, gBk.aPets(i).iPetno)
            End If
            If gBk.sBookingType = "Walking" Then
                pr_insert_diary(iBkNo, gBk.aPets(i).iPetno)
            End If
            If gBk.sBookingType = "Grooming" Then
                pr_insert_diary(iBkNo, gBk.aPets(i).iPetno)
            End If
            If gBk.sBookingType = "Day Camp" Then
                pr_insert_diary(iBkNo, gBk.aPets(i).iPetno)
            End If

            ' Runs in addition to the type checks above, so a pet can reach pr_insert_diary from
            ' both.
            If fn_use_diary() Then
                pr_insert_diary(iBkNo, gBk.aPets(i).iPetno)
            End If

            ' Invoice items are written per pet after services, runs and diary entries.
            pr_insert_invitems(iBkNo, gBk.aPets(i).iPetno, Nothing, Nothing, Nothing, Nothing)

        Next i

        ' Pickup and dropoff rows are written once for the booking, after all pets.
        pr_insert_pickup_dropoff(iBkNo)

        If gBk.sBookingType = "Boarding" Then
            pr_insert_runcount(iBkNo)
        End If

        ' If thay chsnge rates when forced to do so
        If gBk.bOriginalRates Then
            ' Restores the earlier rates onto the rebuilt items and recomputes the net amount as
            ' quantity × rate. Invariant formatting keeps a dot separator; for example, 12.5 is
            ' written as "12.5" whatever the locale.
            For i = 0 To arRates.Count - 1
                fn_sql_write("update tblinvitem set ii_rate=" & CType(arRates(i), tRates).ii_rate.ToString(System.Globalization.CultureInfo.InvariantCulture) & ",ii_net_amt = ii_quantity * " & CType(arRates(i), tRates).ii_rate.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where ii_bk_no=" & iBkNo & " and ii_peak='" & fn_Quotes(CType(arRates(i), tRates).ii_peak) & "' and ii_srv_no=" & CType(arRates(i), tRates).ii_srv_no & " and ii_pet_no=" & CType(arRates(i), tRates).ii_pet_no)
            Next
        End If

        pr_update_from_screen()

        ' Totals are recalculated after every item and restored rate is in place.
        pr_update_booking_totals(iBkNo, Nothing, Nothing, Nothing, Nothing)

        If gBk.sBookingType = "Training" Then
            pr_sync_training(gBk.iTrainItemNo, 0)
        End If
        If gBk.sBookingType = "Events" Then
            pr_sync_events(gBk.iEventNo, 0)
        End If

        ' The commit comes before the reminder, so the reminder sees the committed booking.
        pr_commit_transaction()

        ' And binds tighter than Or, so each status is paired with its own preference. For
        ' example, status "V" triggers the reminder only when gPrefs(149) is "Y".
        If sBkStatus = "" And gPrefs(146) = "Y" Or sBkStatus = "V" And gPrefs(149) = "Y" Or sBkStatus = "O" And gPrefs(152) = "Y" Or sBkStatus = "P" And gPrefs(140) = "Y" Then
            frmXMainToDo.pr_provisional_reminder(iBkNo, gBk.iCustNo, gBk.sCustSurname, gBk.dStartDate, sBkStatus)
        End If
    End Sub


End Class
End Namespace
