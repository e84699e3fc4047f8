' Creates one occurrence of a recurring booking by copying the booking open on the form, and helps
' pick and list the dates of those occurrences. pr_create_booking inserts a new tblbooking row
' from the row numbered iBkNo. It then copies each child table against the new identity, moving
' dated rows by the day gap between the form's start date and the new start date. SQL text is
' built for two back ends, chosen by whether gSQLServer is empty, and the saved row is read back
' at the end for the audit call. fn_start_position turns a date into an ordinal within its month
' for a chosen kind of day, and fn_add_date records each chosen date both on screen and in
' lstRecurDates.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler

Namespace PA
Partial Public Class frmXRecurring
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' sStartDate and sEndDate are the new occurrence's dates. lBookingDays is read only by the
    ''' last-night test inside the boarding branch.
    ''' </summary>
    Private Sub pr_create_booking(ByVal sStartDate As Date, ByVal sEndDate As Date, ByVal lBookingDays As Integer)
        ' Every copy below selects by iOldBkNo and writes iNewBkNo. The day gap iOffset runs from
        ' the form's start date to sStartDate and shifts each copied dated row. For example, a
        ' form start of 3 March and a new start of 10 March give 7, so a diary entry on 4 March is
        ' copied to 11 March.
        Dim iOldBkNo As Integer = iBkNo
        Dim iNewBkNo As Integer

        'Clone main booking
        Dim iOffset As Integer = DateDiff(DateInterval.Day, CDate(txtStartDate.Text), sStartDate)
        Dim iLengthOfBooking As Integer = DateDiff(DateInterval.Day, CDate(txtStartDate.Text), CDate(txtEndDate.Text))
        ' Times come from the form rather than the source row, and their single quotes are doubled
        ' before they go into the SQL text.
        Dim sStartTime As String = txtStartTime.Text
        Dim sEndTime As String = txtEndTime.Text

        ' The copy stores the source booking number in bk_recur and sets a blank status, today as
        ' creation date, the new end date as invoice date and 0 as invoice number. Every other
        ' listed column is copied unchanged.
        fn_sql_write("insert into tblbooking (bk_recur, bk_cust_no, bk_start_date, bk_end_date, bk_start_time, bk_end_time, bk_status, bk_create_date, bk_pickup_no, bk_dropoff_no, bk_type, bk_inv_date, bk_inv_no, bk_disc_value, bk_disc_type, bk_run_lock, bk_alloc, bk_day) " _
                   & "select " & iBkNo.ToString & ",bk_cust_no, " & fn_SQLdate(sStartDate) & "," _
                   & fn_SQLdate(sEndDate) & ", '" & Replace(sStartTime, "'", "''") & "','" & Replace(sEndTime, "'", "''") & "', '', " _
                   & fn_SQLdate(Today) & ", bk_pickup_no, bk_dropoff_no, bk_type, " & fn_SQLdate(sEndDate) & ", 0, bk_disc_value, bk_disc_type, bk_run_lock, bk_alloc, bk_day from tblbooking " _
                   & "where bk_no=" & iOldBkNo)
        ' fn_GetIdentity must follow this insert directly so it returns the new booking's key,
        ' which every later insert relies on.
        iNewBkNo = fn_GetIdentity()
        ' When preference 109 is "A", the new booking's invoice number is set equal to its booking
        ' number.
        If gPrefs(109) = "A" Then fn_sql_write("update tblbooking set bk_inv_no=" & iNewBkNo & " where bk_no=" & iNewBkNo)

        'Clone booking items
        If grpBoarding.Enabled = False OrElse rgBoarding2.EditValue = "keep" Then
            ' With "keep", or with the boarding group disabled, check-in and check-out dates are
            ' the source's shifted by iOffset. Actual times are blanked and estimated times come
            ' from the form. The dateadd interval is quoted as 'd' when gSQLServer is empty and
            ' written bare for SQL Server.
            fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_rs_no, bi_checkin_date, bi_checkin_time, bi_est_checkin_time, bi_checkout_date, bi_checkout_time, bi_est_checkout_time, bi_heating, bi_medication, bi_pickup_date, bi_pickup_time, bi_dropoff_date, bi_dropoff_time) " _
                         & "select " & iNewBkNo & ", bi_pet_no, bi_rs_no, dateadd(" & IIf(gSQLServer = "", "'d'", "d") & "," & iOffset & ", bi_checkin_date),'', '" & Replace(sStartTime, "'", "''") & "', dateadd(" & IIf(gSQLServer = "", "'d'", "d") & "," & iOffset & ", bi_checkout_date),'', '" & Replace(sEndTime, "'", "''") & "', bi_heating, bi_medication, bi_pickup_date, bi_pickup_time, bi_dropoff_date, bi_dropoff_time " _
                         & "from tblbookingitem where bi_bk_no=" & iOldBkNo)
        Else
            ' Otherwise every copied item takes the new occurrence's start and end dates directly,
            ' whatever its original dates were.
            fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_rs_no, bi_checkin_date, bi_checkin_time, bi_est_checkin_time, bi_checkout_date, bi_checkout_time, bi_est_checkout_time, bi_heating, bi_medication, bi_pickup_date, bi_pickup_time, bi_dropoff_date, bi_dropoff_time) " _
                         & "select " & iNewBkNo & ", bi_pet_no, bi_rs_no, " & fn_SQLdate(sStartDate) & ",'', '" & Replace(sStartTime, "'", "''") & "', " & fn_SQLdate(sEndDate) & ", '', '" & Replace(sEndTime, "'", "''") & "', bi_heating, bi_medication, bi_pickup_date, bi_pickup_time, bi_dropoff_date, bi_dropoff_time  " _
                         & "from tblbookingitem where bi_bk_no=" & iOldBkNo)
        End If

        'Clone diary
        fn_sql_write("insert into tbldiary (d_bk_no, d_pet_no, d_start_time, d_end_time, d_date, d_resource_no, d_desc) " _
                        & "select " & iNewBkNo & ", d_pet_no, d_start_time, d_end_time, dateadd(" & IIf(gSQLServer = "", "'d'", "d") & "," & iOffset & ", d_date), d_resource_no, d_desc " _
                        & "from tbldiary where d_bk_no=" & iOldBkNo)

        'Clone discounts
        fn_sql_write("insert into tbldiscount (disc_bk_no, disc_srv_no, disc_peak, disc_pet_no, disc_value, disc_vat_percentage, disc_vat2_percentage) " _
                     & "select " & iNewBkNo & ", disc_srv_no, disc_peak, disc_pet_no, disc_value, disc_vat_percentage, disc_vat2_percentage from tbldiscount where disc_bk_no=" & iOldBkNo)

        'Clone extra items
        fn_sql_write("insert into tblinvextra (ie_bk_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage) " _
                     & "select " & iNewBkNo & ", ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage from tblinvextra where ie_bk_no=" & iOldBkNo)

        'Get pet list
        Dim rdr As OleDb.OleDbDataReader
        ' The list holds one entry per source booking-item row and drives both the run occupancy
        ' copy and the per-pet invoice items.
        Dim lstPetNos As New ArrayList
        rdr = fn_select("select bi_pet_no from tblbookingitem where bi_bk_no=" & iOldBkNo)
        Do While rdr.Read
            lstPetNos.Add(rdr("bi_pet_no"))
        Loop
        rdr.Close()

        ' Run occupancy and run bookings are copied only for booking type "B".
        If sBkType = "B" Then

            'Add run occupancy and run bookings
            Dim lRun As Integer
            Dim bLastNight As Boolean

            If gPrefs(137) = "Y" AndAlso DateDiff(DateInterval.Second, CDate(sEndTime), CDate(gTimeThreshold)) > 0 And lBookingDays > 1 Then
                bLastNight = False
            Else
                bLastNight = True
            End If

            For lCount = 0 To lstPetNos.Count - 1

                ' "leave" writes run -1, which marks the pet unallocated. Otherwise the run comes
                ' from the pet's latest-dated non-gap occupancy row in the source booking, since
                ' "order by 1" sorts on ro_date.
                If rgBoarding1.EditValue = "leave" Then
                    lRun = -1 'Unallocated
                Else
                    rdr = fn_select("select top 1 ro_date, ro_run_no, ro_isolated from tblrunoccupancy where ro_pet_no=" & lstPetNos(lCount) & " and ro_bk_no=" & iOldBkNo & " and ro_gap <> 'Y' order by 1 desc")
                    rdr.Read()
                    lRun = rdr("ro_run_no")
                    rdr.Close()
                End If

                ' All of the pet's occupancy rows, gap rows included, are copied onto the single
                ' chosen run with dates shifted by iOffset.
                fn_sql_write("insert into tblrunoccupancy (ro_bk_no, ro_run_no, ro_pet_no, ro_isolated, ro_date, ro_ignore, ro_gap, ro_pickup_no, ro_dropoff_no) " _
                             & "select " & iNewBkNo & "," & lRun & ", ro_pet_no, ro_isolated, dateadd(" & IIf(gSQLServer = "", "'d'", "d") & "," & iOffset & ", ro_date), " _
                             & "ro_ignore, ro_gap, ro_pickup_no, ro_dropoff_no " _
                             & "from tblrunoccupancy " _
                             & "where ro_bk_no=" & iOldBkNo & " and ro_pet_no=" & lstPetNos(lCount))

            Next

            ' Run bookings in tblbkrun are copied only when sBkAlloc is not "Y".
            If sBkAlloc <> "Y" Then
                fn_sql_write("insert into tblbkrun (br_bk_no, br_spec_no, br_count, br_date, br_rt_no, br_rs_no, br_ignore) " _
                             & "select " & iNewBkNo & ", br_spec_no, br_count, dateadd(" & IIf(gSQLServer = "", "'d'", "d") & "," & iOffset & ", br_date)," _
                             & "br_rt_no, br_rs_no, br_ignore " _
                             & "from tblbkrun " _
                             & "where br_bk_no=" & iOldBkNo)
            End If

        End If

        'Clone service items
        fn_sql_write("insert into tblserviceitem (si_bk_no, si_srv_no, si_pet_no, si_date, si_units, si_peak) " _
                     & "select " & iNewBkNo & ", si_srv_no, si_pet_no, dateadd(" & IIf(gSQLServer = "", "'d'", "d") & "," & iOffset & ", si_date), si_units, '' " _
                     & "from tblserviceitem where si_bk_no=" & iOldBkNo)
        ' Service items were copied just above with dates shifted and si_peak blanked, so peak
        ' flags are rebuilt next for the new dates.
        fn_sql_write("insert into tblservicenote (sn_bk_no, sn_srv_no, sn_pet_no, sn_notes) " _
                     & "select " & iNewBkNo & ", sn_srv_no, sn_pet_no, sn_notes from tblservicenote where sn_bk_no=" & iOldBkNo)

        'Add peak days
        If gSQLServer = "" Then
            ' A service item takes the state of any tblholiday row on its date whose state is P or
            ' L. The Access form uses UPDATE with INNER JOIN and SET, while the SQL Server form
            ' uses UPDATE with FROM.
            fn_sql_write("update tblserviceitem inner join tblholiday on tblserviceitem.si_date = tblholiday.h_date set si_peak=h_state where h_state in ('P','L') and si_bk_no=" & iNewBkNo)
        Else
            fn_sql_write("update tblserviceitem set si_peak=h_state from tblserviceitem inner join tblholiday on tblserviceitem.si_date = tblholiday.h_date where h_state in ('P','L') and si_bk_no=" & iNewBkNo)
        End If

        'Clone main booking invoice items
        fn_sql_write("insert into tblinvitem (ii_bk_no,ii_pet_no,ii_srv_no,ii_quantity,ii_rate,ii_net_amt,ii_vat_percentage,ii_vat2_percentage,ii_peak) " _
                     & "select " & iNewBkNo & ", ii_pet_no, ii_srv_no, ii_quantity,ii_rate,ii_net_amt,ii_vat_percentage,ii_vat2_percentage,ii_peak " _
                     & "from tblinvitem, tblservice " _
                     & "where ii_bk_no=" & iOldBkNo & " and ii_srv_no=srv_no and srv_code in ('PICKUP','DROPOFF')")

        'Add pick up/drop off items to invoice
        For lCount = 0 To lstPetNos.Count - 1
            ' Only PICKUP and DROPOFF invoice lines were copied verbatim above. Each pet is now
            ' passed to pr_insert_invitems with the new booking number, and
            ' pr_update_booking_totals then runs on the new booking.
            pr_insert_invitems(iNewBkNo, lstPetNos(lCount), Nothing, Nothing, Nothing, Nothing)
        Next

        pr_update_booking_totals(iNewBkNo, Nothing, Nothing, Nothing, Nothing)

        'Clone tasks
        fn_sql_write("insert into tblscheduletask (AllDay,Description,EndTime,StartTime,Subject,ReminderInfo,tsk_bk_no,tsk_cust_no,tsk_pet_no,tsk_srv_no) " _
                     & "select AllDay,Description,dateadd(" & IIf(gSQLServer = "", "'d'", "d") & "," & iOffset & ", EndTime)," _
                     & "dateadd(" & IIf(gSQLServer = "", "'d'", "d") & "," & iOffset & ", StartTime)," _
                     & "Subject,ReminderInfo," & iNewBkNo & ",tsk_cust_no,tsk_pet_no,tsk_srv_no " _
                     & "from tblscheduletask " _
                     & "where tsk_bk_no=" & iOldBkNo)

        'Finally, update status and gross amount, and audit
        Dim sAmount As Decimal
        Dim dStartDate As Date
        Dim dEndDate As Date
        ' The row is read after the totals update, so the audit gets the recalculated gross amount
        ' along with the dates as stored.
        rdr = fn_select("select * from tblbooking where bk_no=" & iNewBkNo)
        rdr.Read()
        sAmount = rdr("bk_gross_amt")
        dStartDate = rdr("bk_start_date")
        dEndDate = rdr("bk_end_date")
        rdr.Close()
        pr_audit(iNewBkNo, "B", "A", sAmount, dStartDate, dEndDate)

    End Sub

    ''' <summary>
    ''' Returns the zero-based count of days of the chosen kind from the first of dtp's month
    ''' through dtp. For example, with "Wednesday" and the 15th of a month starting on a Wednesday,
    ''' c goes -1, 0 on the 1st, 1 on the 8th and 2 on the 15th, giving 2. If dtp is not of that
    ''' kind, the result is the index of the last earlier match, or -1 if none exists.
    ''' </summary>
    Private Function fn_start_position(ByVal dtp As Date, ByVal cmb As ComboBoxEdit) As Integer

        Dim c As Integer = -1
        Dim dtmDate As Date

        dtmDate = CDate(dtp)
        ' Steps back one day at a time to the first of the month. The time of day is kept, so the
        ' later equality test with dtp can succeed.
        Do While DatePart(DateInterval.Day, dtmDate) <> 1
            dtmDate = DateAdd(DateInterval.Day, -1, dtmDate)
        Loop

        Do
            ' An item outside these cases counts nothing, so the function returns -1. Weekday uses
            ' its default Sunday-first numbering, which matches the vb day constants.
            Select Case cmb.SelectedItem
                Case "day"
                    c = c + 1
                    GoTo skip
                Case "weekday"
                    If Weekday(dtmDate) <> vbSaturday And Weekday(dtmDate) <> vbSunday Then
                        c = c + 1
                    End If
                    GoTo skip
                Case "weekend day"
                    If Weekday(dtmDate) = vbSaturday Or Weekday(dtmDate) = vbSunday Then
                        c = c + 1
                    End If
                    GoTo skip
                Case "Monday"
                    If Weekday(dtmDate) = vbMonday Then
                        c = c + 1
                    End If
                    GoTo skip
                Case "Tuesday"
                    If Weekday(dtmDate) = vbTuesday Then
                        c = c + 1
                    End If
                    GoTo skip
                Case "Wednesday"
                    If Weekday(dtmDate) = vbWednesday Then
                        c = c + 1
                    End If
                    GoTo skip
                Case "Thursday"
                    If Weekday(dtmDate) = vbThursday Then
                        c = c + 1
                    End If
                    GoTo skip
                Case "Friday"
                    If Weekday(dtmDate) = vbFriday Then
                        c = c + 1
                    End If
                    GoTo skip
                Case "Saturday"
                    If Weekday(dtmDate) = vbSaturday Then
                        c = c + 1
                    End If
                    GoTo skip
                Case "Sunday"
                    If Weekday(dtmDate) = vbSunday Then
                        c = c + 1
                    End If
                    GoTo skip
            End Select
skip:
            ' The walk stops on the exact date and time of dtp, which is reached because dtmDate
            ' moves in whole days from a value derived from it.
            If dtp = dtmDate Then
                Exit Do
            Else
                dtmDate = DateAdd(DateInterval.Day, 1, dtmDate)
            End If
        Loop
        Return c
    End Function

    ''' <summary>
    ''' Shows the date as a short date plus abbreviated day name in the current culture, keeps the
    ''' Date itself in lstRecurDates, and returns i unchanged.
    ''' </summary>
    Private Function fn_add_date(ByVal sDate As Date, ByVal i As Integer) As Integer
        lstDates.Items.Add(String.Format("{0:d} {0:ddd}", sDate))
        lstRecurDates.Add(sDate)
        Return i
    End Function

End Class
End Namespace
