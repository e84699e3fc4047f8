Imports DevExpress.XtraEditors

Namespace PA
Public Class frmXAdjust
    Dim iBkNo, iCustNo, iPetno As Integer
    Dim sOldDate, sNewDate As Date
    Dim sOldTime, sNewTime As String
    Dim lDays As Integer
    Dim sMode As String

    ''' <summary>
    ''' Holds one service's total units for this pet across the stay, used to work out a per-day
    ''' share.
    ''' </summary>
    Private Structure rec_si
        Dim num_units As Integer
        Dim srv_no As Integer
    End Structure
    ''' <summary>
    ''' Holds an invoice line's rate and peak flag, captured before the lines are rebuilt.
    ''' </summary>
    Private Structure rec_ii
        Dim pet_no As Integer
        Dim srv_no As Integer
        Dim rate As Double
        Dim peak As String
    End Structure

    ''' <summary>
    ''' The arguments are stored before MyBase.ShowDialog because frmXAdjust_Load reads lDays and
    ''' sMode. A pMode of "IN" means check-in, and any other value is treated as check-out.
    ''' </summary>
    Public Shadows Function ShowDialog(ByVal pBkNo As Integer, _
        ByVal pCustNo As Integer, _
        ByVal pPetNo As Integer, _
        ByVal pOldDate As Date, _
        ByVal pNewDate As Date, _
        ByVal pOldTime As String, _
        ByVal pNewTime As String, _
        ByVal pDays As Integer, _
        ByVal pMode As String) As DialogResult

        iBkNo = pBkNo
        iCustNo = pCustNo
        iPetno = pPetNo
        sOldDate = pOldDate
        sNewDate = pNewDate
        sOldTime = pOldTime
        sNewTime = pNewTime
        lDays = pDays
        sMode = pMode

        pr_dump_screen("Enter", Me.Name, "bk_no,cust_no,pet_no,olddate,newdate,oldtime,newtime,days,mode", _
        CStr(pBkNo) & "," & _
        CStr(pCustNo) & "," & _
        CStr(pPetNo) & "," & _
        CStr(pOldDate) & "," & _
        CStr(pNewDate) & "," & _
        CStr(pOldTime) & "," & _
        CStr(pNewTime) & "," & _
        CStr(pDays) & "," & _
        CStr(pMode))

        Return MyBase.ShowDialog()
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXAdjust_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call pr_save_form(Me)
        ' The form disposes itself on closing, so a new instance is needed for each use.
        Me.Dispose()
    End Sub

    Private Sub frmXAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call pr_load_form(Me)

        ' A positive lDays means the actual date is later than booked. Zero is shown as "early by
        ' 0 day(s)".
        If lDays > 0 Then
            lblAdjust.Text = "overdue by " & CStr(lDays) & " day(s)."
        Else
            lblAdjust.Text = "early by " & CStr(-lDays) & " day(s)."
        End If

        If sMode = "IN" Then
            btnLeave.Text = "Save check-in details but leave booking alone."
        Else
            btnLeave.Text = "Save check-out details but leave booking alone."
        End If

    End Sub

    Private Sub btnManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManual.Click
        ' Any open transaction is rolled back before the wizard opens.
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        Dim sString As Object
        Dim lDiffInDays As Integer

        'check whether the rates have changed
        '############################
        '# Allow maker to use original rates or not
        sString = fn_rates_have_changed(iBkNo)
        ' Cancel at the rates prompt leaves without changes. Yes sets gBk.bOriginalRates so the
        ' original rates are kept.
        If sString = MsgBoxResult.Cancel Then
            Exit Sub
        ElseIf sString = MsgBoxResult.Yes Then
            gBk.bOriginalRates = True
        Else
            gBk.bOriginalRates = False
        End If
        '############################
        pr_get_booking(iBkNo, -1)

        ' If the wizard does not return OK, no DialogResult is set and this dialog stays open.
        If pr_booking("Modify", "Boarding", iBkNo, 0, #1/1/1970#, #1/1/1970#, "") <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Dim lDiffInMins As Integer, oReader As OleDb.OleDbDataReader
        ' The saved dates are re-read after the wizard. OK is returned only when the booked date
        ' now equals the actual date, so Cancel tells the caller the mismatch remains even though
        ' the wizard saved.
        oReader = fn_select("select bi_checkin_date, bi_est_checkin_time, bi_checkout_date, bi_est_checkout_time from tblbookingitem where bi_bk_no=" & _
                CStr(iBkNo) & " and bi_pet_no=" & CStr(iPetno))
        oReader.Read()
        If sMode = "IN" Then
            ' DateDiff by day counts calendar-day boundaries and ignores the time part. For
            ' example, a booking on the 3rd with an actual date of the 5th gives 2, which returns
            ' Cancel.
            lDiffInDays = DateDiff("d", oReader("bi_checkin_date"), sNewDate)
            oReader.Close()
            If lDiffInDays <> 0 Then
                MsgBox("The booking changes have been saved but the leaving date and check-in date do not match.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Else
                MsgBox("The booking changes have been saved.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Else
            lDiffInDays = DateDiff(DateInterval.Day, CDate(oReader("bi_checkout_date")), sNewDate)
            ' Both differences are in seconds and only their signs matter, with a positive value
            ' meaning before the threshold. A time exactly at the threshold gives 0 and never
            ' counts as crossing it.
            lDiffInMins = DateDiff(DateInterval.Second, CDate(oReader("bi_est_checkout_time")), CDate(gTimeThreshold))
            Dim lDiffInMinsNew As Integer = DateDiff(DateInterval.Second, CDate(sNewTime), CDate(gTimeThreshold))
            oReader.Close()
            If lDiffInDays <> 0 Then
                MsgBox("The booking changes have been saved." & vbCrLf & _
                "However, the leaving date and check-out date do not match.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            ElseIf gBk.sDay <> "Y" And (gPrefs(137) = "Y" Or gPrefs(138) = "Y") Then
                If (lDiffInMins < 0 And lDiffInMinsNew > 0) Or (lDiffInMins > 0 And lDiffInMinsNew < 0) Then
                    MsgBox("The booking changes have been saved." & vbCrLf & _
                         "However, the leaving time and check-out time must be on the same side of the threshold.", MsgBoxStyle.Information)
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Else
                    MsgBox("The booking changes have been saved.", MsgBoxStyle.Information)
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            Else
                MsgBox("The booking changes have been saved.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub btnAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuto.Click
        Dim oReader As OleDb.OleDbDataReader
        Dim sCmp, sString As String
        Dim sPeak As String
        Dim lNumDays, iNumUnits As Integer
        Dim dStartDate, dEndDate, dNewStartDate, dNewEndDate As Date
        Dim rccur As rec_si
        Dim arecsi As ArrayList
        'check whether the rates have changed
        '############################
        '# Allow maker to use original rates or not
        sString = fn_rates_have_changed(iBkNo)
        If sString = DialogResult.Cancel Then
            Exit Sub
        ElseIf sString = DialogResult.Yes Then
            gBk.bOriginalRates = True
        Else
            gBk.bOriginalRates = False
        End If
        '############################

        pr_get_booking(iBkNo, iPetno)

        If sMode = "IN" Then
            If lDays > 0 Then
                ' For a late check-in, rows before the new arrival date are deleted and the new
                ' date itself is kept. For example, a booking for the 3rd with arrival on the 5th
                ' removes the 3rd and 4th.
                sCmp = "< " & fn_SQLdate(sNewDate) & " "
                sString = "delete from tblserviceitem where si_bk_no=" & CStr(iBkNo) & _
                " and si_pet_no=" & CStr(iPetno) & " and si_date" & sCmp
                fn_sql_write(sString)
                sString = "delete from tblrunoccupancy where ro_bk_no=" & CStr(iBkNo) & _
                " and ro_pet_no=" & CStr(iPetno) & " and ro_date" & sCmp
                fn_sql_write(sString)
            Else
                ' For an early check-in, each service's total units are spread evenly over the old
                ' booked days, counted inclusively. For example, a check-in on the 10th and
                ' check-out on the 14th gives 5 days. The resulting per-day units are written for
                ' each day from the new arrival to the day before the old one.
                oReader = fn_select("select bi_checkout_date from tblbookingitem where bi_bk_no=" & CStr(iBkNo) & _
                    " and bi_pet_no=" & CStr(iPetno))
                oReader.Read()

                'get number of days from old leaving date to old checkout date
                lNumDays = DateDiff(DateInterval.Day, sOldDate, oReader("bi_checkout_date")) + 1
                oReader.Close()
                'get total number of units for each service
                arecsi = New ArrayList
                oReader = fn_select("select SUM(si_units) as num_units, si_srv_no from tblserviceitem " & _
                " where si_bk_no=" & CStr(iBkNo) & _
                " and si_pet_no=" & CStr(iPetno) & _
                " group by si_srv_no")
                Do While oReader.Read = True
                    With rccur
                        .num_units = oReader("num_units")
                        .srv_no = oReader("si_srv_no")
                    End With
                    arecsi.Add(rccur)
                Loop
                oReader.Close()

                dStartDate = sNewDate
                dEndDate = DateAdd(DateInterval.Day, -1, sOldDate)
                Do Until dStartDate > dEndDate
                    For Each rccur In arecsi
                        ' CInt rounds halves to even, so the small offset pushes an exact half
                        ' upward. For example, 10 units over 4 days is 2.5, giving 3 per day
                        ' rather than 2, and 6 over 4 gives 2. A service averaging under half a
                        ' unit a day, such as 1 unit over 4 days, rounds to 0 and gets no rows.
                        iNumUnits = CInt(rccur.num_units / lNumDays + 0.00001)
                        If iNumUnits > 0 Then
                            ' The holiday state P or L is stored as si_peak, and a non-holiday
                            ' date gets an empty string.
                            oReader = fn_select("select h_state from tblholiday where h_state in ('P','L') and h_date=" & fn_SQLdate(dStartDate) & " ")
                            If oReader.Read Then
                                sPeak = oReader("h_state")
                            Else
                                sPeak = ""
                            End If
                            oReader.Close()
                            fn_sql_write("insert into tblserviceitem (si_bk_no,si_srv_no, si_pet_no, si_date, si_units, si_peak) values (" & CStr(iBkNo) & "," & _
                            CStr(rccur.srv_no) & "," & CStr(iPetno) & "," & fn_SQLdate(dStartDate) & "," & CStr(iNumUnits) & ",'" & sPeak & "')")
                        End If
                    Next
                    ' One occupancy row is added per day with run -1, whether or not any service
                    ' rows were written for that day.
                    fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date,ro_bk_no, ro_isolated, ro_ignore) values (-1," & CStr(iPetno) & "," & _
                    fn_SQLdate(dStartDate) & "," & CStr(iBkNo) & ",'N', '')")
                    dStartDate = DateAdd("d", 1, dStartDate)
                Loop
            End If
        Else
            If lDays > 0 Then
                'get number of days from old checkin date to old leave date
                oReader = fn_select("select bi_checkin_date from tblbookingitem where bi_bk_no=" & CStr(iBkNo) & _
                    " and bi_pet_no=" & CStr(iPetno))
                oReader.Read()
                lNumDays = DateDiff(DateInterval.Day, oReader("bi_checkin_date"), sOldDate) + 1
                oReader.Close()

                'get total number of units for each service
                arecsi = New ArrayList
                oReader = fn_select("select SUM(si_units) as num_units, si_srv_no from tblserviceitem where si_bk_no=" & _
                CStr(iBkNo) & " and si_pet_no=" & CStr(iPetno) & " group by si_srv_no")
                Do While oReader.Read = True
                    With rccur
                        .num_units = oReader("num_units")
                        .srv_no = oReader("si_srv_no")
                    End With
                    arecsi.Add(rccur)
                Loop
                oReader.Close()

                'add service(s) used from the old leaving date to the new leaving date 
                'with number of units = obtained from dividing its number of units 
                'between the check-in date and old leaving date by the number of checked in days.
                'The system will add unused dates for services and/ or run occupancy
                'between old leaving date and new leaving date inclusive.
                'all unused dates are not ignored for running except for that for the new last date. It is ignored.
                'the last date will not be ignored for day facility and overnight facility.
                'With each addition or removal of units from a service on each date, 
                'update on the service used if overnight facility and day facility are used.
                'E.g. - 2 units of grooming on the past three days and 1 unit on the new leaving date used.
                '     - The customer changes the checkedout date to the past 4 days ago.
                '     - The number of checked in days is 4 days. 4 days ago to 1 day ago, 2 units of grooming is needed for each day.
                '     - For tommorrow, 1 unit of grooming is needed.
                '     - The system will add 2 units of grooming for the past four days and for the new leaving day, it will be 1 unit.

                'Note : For  tblserviceitem, the field, si_units is underined.  
                '       Positive number stands for used or charged.  
                '       Negative number stands for to be refunded.

                'If the customer changes the checkedout date again to the past five days now, 
                'the number of leaving days is 5. 5 days ago to 1 day ago, 1 units of grooming is needed for each day. 
                'For tommorrow, 1 unit of grooming is still needed.
                'The system will add 1 unit of grooming for the past five days only and for the new leaving day, 
                'it will still be 1 unit of grooming. The new leaving can not be the day ago.

                If gBk.sDay <> "Y" And gPrefs(137) = "Y" Then
                    ' DateDiff(time, threshold) > 0 means the time is before gTimeThreshold. With
                    ' gPrefs(137) on, run occupancy restarts on the old leaving day itself when
                    ' the old time was before the threshold, and otherwise on the next day.
                    If DateDiff("s", sOldTime, gTimeThreshold) > 0 Then
                        dStartDate = sOldDate
                    Else
                        dStartDate = DateAdd("d", 1, sOldDate)
                    End If
                Else
                    dStartDate = DateAdd("d", 1, sOldDate)
                End If

                ' gPrefs(138) sets the service range the same way. For example, with an old leave
                ' on the 10th at 09:00, a threshold of 12:00 and a new leave on the 13th at 15:00,
                ' services are written for the 10th through the 13th.
                If gBk.sDay <> "Y" And gPrefs(138) = "Y" Then
                    If DateDiff("s", sOldTime, gTimeThreshold) > 0 Then
                        dEndDate = sOldDate
                    Else
                        dEndDate = DateAdd("d", 1, sOldDate)
                    End If
                Else
                    dEndDate = DateAdd("d", 1, sOldDate)
                End If

                ' A new leaving time before the threshold stops both ranges on the day before the
                ' new date. The new date then only gets the ignored occupancy row inserted below.
                If gBk.sDay <> "Y" And gPrefs(137) = "Y" Then
                    If DateDiff("s", sNewTime, gTimeThreshold) > 0 Then
                        dNewStartDate = DateAdd("d", -1, (sNewDate))
                    Else
                        dNewStartDate = sNewDate
                    End If
                Else
                    dNewStartDate = sNewDate
                End If

                If gBk.sDay <> "Y" And gPrefs(138) = "Y" Then
                    If DateDiff("s", sNewTime, gTimeThreshold) > 0 Then
                        dNewEndDate = DateAdd("d", -1, (sNewDate))
                    Else
                        dNewEndDate = sNewDate
                    End If
                Else
                    dNewEndDate = sNewDate
                End If

                Do Until dEndDate > dNewEndDate
                    For Each rccur In arecsi
                        iNumUnits = CInt(rccur.num_units / lNumDays + 0.00001)
                        If iNumUnits > 0 Then
                            oReader = fn_select("select h_state from tblholiday where h_state in ('P','L') and h_date=" & fn_SQLdate(dEndDate) & " ")
                            If oReader.Read Then
                                sPeak = oReader("h_state")
                            Else
                                sPeak = ""
                            End If
                            oReader.Close()
                            oReader = fn_select("select count(si_srv_no) as si_count from tblserviceitem where " & _
                            "si_bk_no=" & CStr(iBkNo) & " and si_srv_no=" & CStr(rccur.srv_no) & " and si_pet_no=" & CStr(iPetno) & _
                            " and si_date=" & fn_SQLdate(dEndDate) & " ")
                            oReader.Read()
                            ' The count check skips any date that already has a row for this
                            ' service, such as the old leaving day, so units are never doubled.
                            If oReader("si_count") = 0 Then
                                fn_sql_write("insert into tblserviceitem (si_bk_no,si_srv_no, si_pet_no, si_date, si_units, si_peak) values (" & CStr(iBkNo) & "," & _
                                CStr(rccur.srv_no) & "," & CStr(iPetno) & "," & fn_SQLdate(dEndDate) & "," & CStr(iNumUnits) & ",'" & sPeak & "')")
                            End If
                            oReader.Close()
                        End If
                    Next
                    dEndDate = DateAdd("d", 1, dEndDate)
                Loop

                Do Until dStartDate > dNewStartDate
                    ' On the old leaving day, no row is inserted. Instead every ro_ignore='Y' flag
                    ' for this booking and pet is cleared, not only the flag on that date.
                    If dStartDate = sOldDate Then
                        fn_sql_write("update tblrunoccupancy set ro_ignore='' where ro_bk_no=" & CStr(iBkNo) & " and ro_ignore='Y' and ro_pet_no=" & CStr(iPetno))
                    Else
                        fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date,ro_bk_no, ro_isolated, ro_ignore) values (-1," & _
                        CStr(iPetno) & "," & fn_SQLdate(dStartDate) & "," & CStr(iBkNo) & ",'N', '')")
                    End If
                    dStartDate = DateAdd("d", 1, dStartDate)
                Loop

            Else
                ' For an early check-out, rows after the new date are removed. With the matching
                ' preference on and the new time before the threshold, the new date is removed
                ' too. For example, a leave on the 12th at 10:00 with a 12:00 threshold removes
                ' the 12th onward.
                If gBk.sDay <> "Y" And gPrefs(138) = "Y" Then
                    If DateDiff("s", sNewTime, gTimeThreshold) > 0 Then
                        sCmp = ">=" & fn_SQLdate(sNewDate) & " "
                    Else
                        sCmp = ">" & fn_SQLdate(sNewDate) & " "
                    End If
                Else
                    sCmp = ">" & fn_SQLdate(sNewDate) & " "
                End If
                'remove services and run occupancy on the new leaving date and after
                fn_sql_write("delete from tblserviceitem where si_bk_no=" & CStr(iBkNo) & " and si_pet_no=" & _
                CStr(iPetno) & " and si_date" & sCmp)
                If gBk.sDay <> "Y" And gPrefs(137) = "Y" Then
                    If DateDiff("s", sNewTime, gTimeThreshold) > 0 Then
                        sCmp = ">=" & fn_SQLdate(sNewDate) & " "
                    Else
                        sCmp = ">" & fn_SQLdate(sNewDate) & " "
                    End If
                Else
                    sCmp = ">" & fn_SQLdate(sNewDate) & " "
                End If
                fn_sql_write("delete from tblrunoccupancy where ro_bk_no=" & CStr(iBkNo) & _
                      " and ro_pet_no=" & CStr(iPetno) & " and ro_date" & sCmp)
            End If

            ' This runs after both the overdue and early check-out branches. When leaving before
            ' the threshold, the new leaving day gets an occupancy row flagged ro_ignore='Y',
            ' which matches the >= delete above.
            If gBk.sDay <> "Y" And gPrefs(137) = "Y" Then
                If DateDiff("s", sNewTime, gTimeThreshold) > 0 Then
                    'insert a new run occupancy on the new leaving date
                    fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date,ro_bk_no, ro_isolated, ro_ignore) values (-1," & _
                    CStr(iPetno) & "," & fn_SQLdate(sNewDate) & "," & CStr(iBkNo) & ",'N', 'Y')")
                End If
            End If

        End If
        'adding the record back if the facility is used.
        oReader = fn_select("select srv_no from tblservice where srv_code='PICKUP'")
        oReader.Read()
        Dim iPickupNo As Integer = oReader("srv_no")
        oReader.Close()
        oReader = fn_select("select srv_no from tblservice where srv_code='DROPOFF'")
        oReader.Read()
        Dim iDropoffNo As Integer = oReader("srv_no")
        oReader.Close()
        Dim aRateCode As New ArrayList
        Dim iCount As Integer
        ' Rates are captured for every pet on the booking before the lines are deleted, because
        ' pr_insert_invitems rebuilds the lines at current rates. They are reapplied below,
        ' matched by pet, service and peak, and ii_net_amt is recomputed as quantity times rate.
        If gBk.bOriginalRates Then
            oReader = fn_select("select distinct ii_pet_no, ii_srv_no, ii_rate, ii_peak" & _
                      " from tblinvitem where ii_srv_no<>" & iPickupNo & " and ii_srv_no<>" & iDropoffNo & _
                      " and ii_bk_no=" & CStr(iBkNo))
            Dim rccur2 As rec_ii
            Do While oReader.Read = True
                With rccur2
                    .pet_no = oReader("ii_pet_no")
                    .srv_no = oReader("ii_srv_no")
                    .rate = oReader("ii_rate")
                    .peak = oReader("ii_peak")
                End With
                aRateCode.Add(rccur2)
            Loop
            oReader.Close()
        End If
        'before updating the item, delete all discounts of that booking in case there is the existence of discount for each item.
        fn_sql_write("delete from tblinvitem where ii_srv_no<>" & iPickupNo & " and ii_srv_no<>" & iDropoffNo & _
             " and ii_bk_no=" & CStr(iBkNo) & _
             " and ii_pet_no=" & CStr(iPetno))

        pr_insert_invitems(iBkNo, iPetno, Nothing, Nothing, Nothing, Nothing)
        If gBk.bOriginalRates Then
            For iCount = 0 To aRateCode.Count - 1
                fn_sql_write("update tblinvitem set ii_rate=" & CType(aRateCode.Item(iCount), rec_ii).rate.ToString(System.Globalization.CultureInfo.InvariantCulture) & _
                ",ii_net_amt = ii_quantity * " & CType(aRateCode.Item(iCount), rec_ii).rate.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where ii_bk_no=" & _
                iBkNo & " and ii_peak='" & CType(aRateCode.Item(iCount), rec_ii).peak & "' and ii_srv_no=" & CType(aRateCode.Item(iCount), rec_ii).srv_no & _
                " and ii_pet_no=" & CType(aRateCode.Item(iCount), rec_ii).pet_no)
            Next
        End If
        ' Totals are recalculated only after the rate overrides, so they include the overridden
        ' amounts.
        pr_update_booking_totals(iBkNo, Nothing, Nothing, Nothing, Nothing)
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub btnLeave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeave.Click
        Dim dStartDate, dEndDate As Date
        ' For a late check-in, services are moved onto the arrival date. For an early check-in,
        ' only occupancy is added, from the new arrival to the day before the old one, and no
        ' services are added.
        If sMode = "IN" Then
            If lDays > 0 Then
                pr_leave_alone()
            Else
                'insert run occupancy on the new leaving date and before or on the leave date
                dStartDate = sNewDate
                dEndDate = DateAdd(DateInterval.Day, -1, sOldDate)
                Do Until dStartDate > dEndDate
                    fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date,ro_bk_no, ro_isolated, ro_ignore) values (-1," & _
                    CStr(iPetno) & ", " & fn_SQLdate(dStartDate) & " ," & CStr(iBkNo) & ",'N', '')")
                    dStartDate = DateAdd(DateInterval.Day, 1, dStartDate)
                Loop
            End If
        Else
            If lDays > 0 Then
                'update run occupancy and service: add records for day(s) after the day of old leaving date and before or on the day of the new leaving date
                '&, unignore the run ocupancy record on the old leaving date.
                'ignore the run on the new leaving date
                dStartDate = DateAdd(DateInterval.Day, 1, sOldDate)
                dEndDate = sNewDate
                Do Until dStartDate > dEndDate
                    fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date,ro_bk_no, ro_isolated, ro_ignore) values (-1," & _
                    CStr(iPetno) & ", " & fn_SQLdate(dStartDate) & " ," & CStr(iBkNo) & ",'N', '')")
                    dStartDate = DateAdd(DateInterval.Day, 1, dStartDate)
                Loop
                fn_sql_write("update tblrunoccupancy set ro_ignore='' where ro_bk_no=" & CStr(iBkNo) & " and ro_ignore='Y' and ro_pet_no=" & CStr(iPetno))
                'if the run is only one day and the leaving time is after the time threshold, update run occupancy: ignore the run on the new leaving date
                'if only one day and the leaving time is before the time threshold, update run occuppancy: do nothing
                'if multiple day and the leaving time is after the time threshold, update run occupancy: ignore the run on the new leaving date
                'if multiple day and the leaving time is before the time threshold, update run occupancy: do nothing
                If gPrefs(137) = "Y" Then
                    If DateDiff(DateInterval.Second, CDate(sNewTime), CDate(gTimeThreshold)) > 0 Then
                        fn_sql_write("update tblrunoccupancy set ro_ignore='Y' where ro_bk_no=" & _
                          CStr(iBkNo) & " and ro_date=" & fn_SQLdate(sNewDate) & " and ro_pet_no=" & CStr(iPetno))
                    End If
                End If
            Else
                'remove all the services on the new leaving date and after and run occupancy on the day after the new leaving date and before or on the old leaving date
                pr_leave_alone()
            End If

        End If
        ' This path always returns OK, whichever branch ran.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub pr_leave_alone()
        Dim oReader As OleDb.OleDbDataReader
        Dim sCmp As String
        Dim arecsi As New ArrayList
        Dim rccur As rec_si

        If sMode = "IN" Then
            sCmp = "<"
        Else
            sCmp = ">"
        End If
        ' Units must be summed before the delete below, or they are lost. For example, on
        ' check-out with a new leave on the 12th and 1 unit of grooming on each of the 13th and
        ' 14th, the 12th gains 2 units and the later rows go.
        oReader = fn_select("select SUM(si_units) as num_units, si_srv_no from tblserviceitem where si_bk_no=" & _
        CStr(iBkNo) & " and si_pet_no=" & CStr(iPetno) & " and si_date " & sCmp & "  " & fn_SQLdate(sNewDate) & " " & _
        " group by si_srv_no")
        Do While oReader.Read = True
            With rccur

                .num_units = oReader("num_units")
                .srv_no = oReader("si_srv_no")

            End With
            arecsi.Add(rccur)
        Loop
        oReader.Close()
        'adding service without run occupancy after the leaving date
        For Each rccur In arecsi
            oReader = fn_select("select count(si_srv_no) as si_count from tblserviceitem where " & _
            "si_bk_no=" & CStr(iBkNo) & " and si_srv_no=" & CStr(rccur.srv_no) & " and si_pet_no=" & CStr(iPetno) & _
            " and si_date= " & fn_SQLdate(sNewDate) & " ")
            oReader.Read()
            ' The total is added to an existing row for the new date, or a row is inserted for it.
            ' Inserted rows carry no si_peak value.
            If oReader("si_count") = 0 Then
                fn_sql_write("insert into tblserviceitem (si_bk_no,si_srv_no, si_pet_no, si_date, si_units) values (" & CStr(iBkNo) & "," & _
                                              CStr(rccur.srv_no) & "," & CStr(iPetno) & ", " & fn_SQLdate(sNewDate) & " ," & _
                                              CStr(rccur.num_units) & ")")
            Else
                fn_sql_write("update tblserviceitem set si_units=si_units + " & CStr(rccur.num_units) & " where si_bk_no=" & CStr(iBkNo) & " and si_srv_no=" & CStr(rccur.srv_no) & _
                        " and si_pet_no=" & CStr(iPetno) & " and si_date= " & fn_SQLdate(sNewDate) & " ")
            End If
            oReader.Close()
        Next

        fn_sql_write("delete from tblserviceitem where si_bk_no=" & CStr(iBkNo) & " and si_pet_no=" & _
        CStr(iPetno) & " and si_date " & sCmp & "  " & fn_SQLdate(sNewDate) & "  ")
        ' Occupancy outside the new date is dropped with no replacement, while its services were
        ' moved onto the new date above.
        fn_sql_write("delete from tblrunoccupancy where ro_bk_no=" & CStr(iBkNo) & _
        " and ro_pet_no=" & CStr(iPetno) & " and ro_date " & sCmp & "  " & fn_SQLdate(sNewDate) & "  ")


    End Sub
End Class
End Namespace
