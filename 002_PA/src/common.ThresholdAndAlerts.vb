' Keeps the shared no-show counters and run-occupancy flags in step with the booking tables, and
' raises capacity warnings. pr_checkout_noshows fills the global gOutNoShows counters from a
' separate query for each booking type, and each query runs only when its pair of gPrefs flags is
' set. pr_thresholdchange rewrites ro_ignore and br_ignore on stays ending today or later,
' comparing them against gTimeThreshold, and then aligns the run numbers on ignored rows.
' pr_check_alerts skips ignored and gap rows, so what pr_thresholdchange flags changes which days
' count towards the species alert limits. The remaining routines look up service numbers, purge
' archived bookings, show an access-denied message and return culture-formatted short day names.
Namespace PA
Partial Public Module common


    ''' <summary>
    ''' Counts bookings whose service dates fall in the two days before today but which were never
    ''' checked in or out, and stores one total per booking type in the global counters. Each window
    ''' runs from two days ago inclusive to today exclusive; for example, a call on a Thursday
    ''' covers Tuesday and Wednesday.
    ''' </summary>
    Public Sub pr_checkout_noshows()
        ' All counters are zeroed first, so a type whose preferences are off, or whose query
        ' returns no row, reports 0 rather than a figure left from an earlier call.
        gOutNoShowsB = 0
        gOutNoShowsG = 0
        gOutNoShowsH = 0
        gOutNoShowsT = 0
        gOutNoShowsP = 0
        gOutNoShowsC = 0
        gOutNoShowsE = 0
        gOutNoShowsQ = 0
        gOutNoShowsW = 0
        '** boarding
        If gPrefs(800) = "Y" And gPrefs(824) = "Y" Then
            ' Boarding needs both of its preference flags set to Y. Overnight stays (bk_day empty)
            ' and day boarding (bk_day Y) are counted by different queries and summed into
            ' gOutNoShowsB.
            Dim drNoShows As OleDb.OleDbDataReader
            ' An overnight item counts when it has a check-in time, an empty checkout time and a
            ' checkout date in the window. As in every query here, only bookings of status '', V
            ' or O and pets not marked deceased are included.
            drNoShows = fn_select("select count(bi_checkout_time) as noshows from tblbookingitem, tblbooking, tblpet where bi_checkin_time<>'' and bi_checkout_time ='' and bk_status in ('','V','O') and bi_bk_no=bk_no and pet_no=bi_pet_no and pet_deceased<>'Y' and bi_checkout_date <  " + fn_SQLdate(DateTime.Today()) + "  and bi_checkout_date >=  " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + "  and bk_type='B' and bk_day='' ")
            If drNoShows.Read Then
                gOutNoShowsB = drNoShows.Item("noshows")
            End If
            drNoShows.Close()
            ' Day boarding has no checkout time to test, so a run-occupancy row counts when the
            ' pet has no tblcheckin row dated in the window. Any check-in for that pet in the
            ' window excludes all of its rows, whatever the booking, and gap rows are left out.
            drNoShows = fn_select("select count(ro_pet_no) as noshows from tblrunoccupancy, tblbooking, tblpet where bk_status in ('','V','O') and ro_bk_no=bk_no and pet_no=ro_pet_no and pet_deceased<>'Y' and ro_date <  " + fn_SQLdate(DateTime.Today()) + "  and ro_date >=  " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + "  and ro_pet_no not in (select ci_pet_no from tblcheckin where      ci_date <  " + fn_SQLdate(DateTime.Today()) + "  and ci_date >= " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + " ) and bk_type='B' and bk_day='Y' and ro_gap <> 'Y' ")
            If drNoShows.Read Then
                ' Added rather than assigned, so the overnight count from the first query is kept.
                gOutNoShowsB = gOutNoShowsB + drNoShows.Item("noshows")
            End If
            drNoShows.Close()
        End If
        '** grooming/holding
        If (gPrefs(801) = "Y" And gPrefs(825) = "Y") Or _
            (gPrefs(802) = "Y" And gPrefs(826) = "Y") Or _
        (gPrefs(836) = "Y" And gPrefs(839) = "Y") Or _
        (gPrefs(832) = "Y" And gPrefs(835) = "Y") Then
            ' The shared diary query runs if any of the four flag pairs is on, so a type whose own
            ' pair is off can still receive a count here.
            Dim drNoShows As OleDb.OleDbDataReader
            ' One query grouped by bk_type returns a row for each type that has diary entries in
            ' the window and no tblcheckout row for the pet in that window; the loop routes each
            ' row to its counter.
            drNoShows = fn_select("select count(d_pet_no) as noshows, bk_type from tbldiary, tblbooking, tblpet where bk_status in ('','V','O') and d_bk_no=bk_no and pet_no=d_pet_no and pet_deceased<>'Y' and d_date <  " + fn_SQLdate(DateTime.Today()) + "  and d_date >=  " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + "  and d_pet_no not in (select co_pet_no from tblcheckout where      co_date <  " + fn_SQLdate(DateTime.Today()) + "  and co_date >= " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + " ) and bk_type in ('G','H','D','P') group by bk_type")
            Do While drNoShows.Read
                If drNoShows.Item("bk_type") = "G" Then
                    gOutNoShowsG = drNoShows.Item("noshows")
                End If
                If drNoShows.Item("bk_type") = "H" Then
                    gOutNoShowsH = drNoShows.Item("noshows")
                End If
                ' Type P is stored in gOutNoShowsP and type D in gOutNoShowsE.
                If drNoShows.Item("bk_type") = "P" Then
                    gOutNoShowsP = drNoShows.Item("noshows")
                End If
                If drNoShows.Item("bk_type") = "D" Then
                    gOutNoShowsE = drNoShows.Item("noshows")
                End If
                If drNoShows.Item("bk_type") = "W" Then
                    gOutNoShowsW = drNoShows.Item("noshows")
                End If
            Loop
            drNoShows.Close()
        End If

        '** events
        If gPrefs(806) = "Y" And gPrefs(830) = "Y" Then
            Dim drNoShows As OleDb.OleDbDataReader
            ' Event no-shows are counted per booking, not per pet: a tblcheckout row with
            ' co_pet_no -99 is taken as the booking's checkout. OLE DB parameters are positional,
            ' so the four values bind to the ? markers in order: today, two days ago, today, two
            ' days ago.
            drNoShows = fn_select_param("select count(bk_no) as noshows from tblbooking, tblevent where bk_status in ('','V','O') and bk_ev_no=ev_no and ev_date < ? and ev_date >= ? and bk_no not in (select co_bk_no from tblcheckout where co_pet_no=-99 and co_date < ? and co_date >= ?) and bk_type ='E' ", DateTime.Today, DateTime.Today.AddDays(-2), DateTime.Today, DateTime.Today.AddDays(-2))
            If drNoShows.Read Then
                gOutNoShowsE = drNoShows.Item("noshows")
            End If
            drNoShows.Close()
        End If

        '** daily training
        If gPrefs(803) = "Y" And gPrefs(827) = "Y" Then
            Dim drNoShows As OleDb.OleDbDataReader
            ' Training bookings link to their training days through both bk_tr_no and bk_ti_no.
            ' Each booking item on a day in the window counts unless the pet has a checkout row
            ' dated in the window.
            drNoShows = fn_select("select count(bi_checkout_time) as noshows from tblbookingitem, tbltrainday, tblbooking, tblpet where bk_status in ('','V','O') and bk_tr_no=td_tr_no and bk_ti_no=td_ti_no and pet_deceased<>'Y' and bk_no=bi_bk_no and bi_pet_no=pet_no and td_date <  " + fn_SQLdate(DateTime.Today()) + "  and td_date >=  " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + "  and bi_pet_no not in (select co_pet_no from tblcheckout where      co_date <  " + fn_SQLdate(DateTime.Today()) + "  and co_date >= " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + " ) and bk_type ='T' ")
            If drNoShows.Read Then
                gOutNoShowsT = drNoShows.Item("noshows")
            End If
            drNoShows.Close()
        End If

        '** club boarding
        If gPrefs(805) = "Y" And gPrefs(829) = "Y" Then
            Dim drNoShows As OleDb.OleDbDataReader
            ' Club bookings are counted through their club days, so a booking with several club
            ' days in the window counts once for each day and pet.
            drNoShows = fn_select("select count(bi_checkout_time) as noshows from tblbookingitem, tblclubday, tblbooking, tblpet where bk_status in ('','V','O') and cd_bk_no=bk_no and pet_deceased<>'Y' and bk_no=bi_bk_no and bi_pet_no=pet_no and cd_date <  " + fn_SQLdate(DateTime.Today()) + "  and cd_date >=  " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + "  and bi_pet_no not in (select co_pet_no from tblcheckout where      co_date <  " + fn_SQLdate(DateTime.Today()) + "  and co_date >= " + fn_SQLdate(DateAdd(DateInterval.Day, -2, DateTime.Today())) + " ) and bk_type ='C' ")
            If drNoShows.Read Then
                gOutNoShowsC = drNoShows.Item("noshows")
            End If
            drNoShows.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns srv_no for the given code, or -9 when no service has that code. Quotes are doubled
    ''' so the code can sit inside an SQL string literal, and if several rows share the code the
    ''' first one the reader returns is used.
    ''' </summary>
    Public Function fn_get_service_no(ByVal ipServiceCode As String) As Integer
        Dim drService As OleDb.OleDbDataReader
        Dim ipNumber As Integer
        ipServiceCode = Replace(ipServiceCode, "'", "''")
        drService = fn_select("select srv_no from tblservice where srv_code = '" + ipServiceCode + "'")
        If drService.Read Then
            ipNumber = drService.Item("srv_no")
        Else
            ipNumber = -9
        End If
        drService.Close()
        Return ipNumber
    End Function

    '*****************************
    '** Common subs/fns
    '*****************************

    Public Sub pr_access_denied()
        MsgBox("Access denied - this option is disabled for '" + gUser + "'.", MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' Deletes every booking whose bk_archive equals sFlag, together with its rows in the dependent
    ''' tables. The child deletes must run before the final tblbooking delete, because each one
    ''' finds its rows through a subquery on tblbooking; reversing the order would leave those rows
    ''' behind.
    ''' </summary>
    Public Sub pr_archive_booking(ByVal sFlag As String)
        sFlag = Replace(sFlag, "'", "''")
        fn_sql_write("delete from tblbookingitem where bi_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tblrunoccupancy where ro_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tblservicenote where sn_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tblinvitem where ii_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tblserviceitem where si_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tblpayment where pay_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tblinvextra where ie_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        ' Audit rows are matched by aud_key against the booking number.
        fn_sql_write("delete from tblaudit where aud_key in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tbldiary where d_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tblclubday where cd_bk_no in (select bk_no from tblbooking where bk_archive='" + sFlag + "')")
        fn_sql_write("delete from tblbooking where bk_archive='" + sFlag + "'")
    End Sub

    ''' <summary>
    ''' Decides whether the final day of each stay counts as occupied, based on whether departure is
    ''' at or before gTimeThreshold. It first inserts a placeholder row (run -1, ignore Y, gap Y)
    ''' for each boarding item whose checkout date has no run-occupancy row, so the later updates
    ''' have a row to flag. Gap rows are skipped by pr_check_alerts and by the day-boarding no-show
    ''' count. The flag updates only touch end dates from today onward.
    ''' </summary>
    Public Sub pr_thresholdchange()
        '** In case no ro records exist for bookings
        fn_sql_write("insert into tblrunoccupancy (ro_bk_no,ro_pet_no,ro_date,ro_run_no,ro_isolated,ro_ignore,ro_gap) " + _
                               "select distinct bi_bk_no, bi_pet_no, bi_checkout_date, -1, '', 'Y', 'Y' from " + _
                               "(select bi1.* from tblbooking, tblbookingitem bi1 where bk_no=bi_bk_no and bk_type='B') bi " + _
                               "left outer join tblrunoccupancy ro " + _
                               "on bi.bi_bk_no = ro.ro_bk_no and bi.bi_pet_no = ro.ro_pet_no and bi.bi_checkout_date=ro.ro_date " + _
                               "where ro.ro_date is null")

        Dim drTidy As OleDb.OleDbDataReader
        ' With the threshold option off, the flag is cleared on every run-occupancy row dated
        ' today or later, so all of those days count.
        If gPrefs(137) <> "Y" Then
            fn_sql_write("update tblrunoccupancy set ro_ignore = '' where ro_ignore = 'Y' and ro_date >= " + fn_SQLdate(Today.Date))
        Else
            ' Times are compared as text, so the ordering holds only when estimated checkout times
            ' and the threshold share one fixed-width format. With a threshold of 10:00, 09:30 <=
            ' 10:00 sets the flag, but an unpadded 9:30 compares as greater and clears it.
            Dim slThreshold As String = Replace(gTimeThreshold, "'", "''")
            '** Reset
            If gSQLServer = "" Then
                ' An empty gSQLServer selects the UPDATE ... INNER JOIN ... SET form; the Else
                ' branch repeats the same five statements in the UPDATE ... SET ... FROM form, so
                ' any change must be made in both. The reset runs first and clears a flag set
                ' earlier when the checkout time is now after the threshold.
                fn_sql_write("update tblrunoccupancy " + _
                         "inner join (select * from tblbookingitem where bi_checkout_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                         " on x.bi_bk_no=tblrunoccupancy.ro_bk_no " + _
                         " and x.bi_pet_no=tblrunoccupancy.ro_pet_no " + _
                         " and tblrunoccupancy.ro_date= x.bi_checkout_date " + _
                         " set tblrunoccupancy.ro_ignore = '' " + _
                         " where tblrunoccupancy.ro_ignore = 'Y' " + _
                         " and x.bi_est_checkout_time > '" + slThreshold + "' ")
                ' Same reset for booking-level run rows, keyed on the booking's end date and end
                ' time.
                fn_sql_write("update tblbkrun " + _
                             "inner join (select * from tblbooking where bk_end_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bk_no=tblbkrun.br_bk_no " + _
                             " and tblbkrun.br_date= x.bk_end_date " + _
                             " set tblbkrun.br_ignore = '' " + _
                             " where tblbkrun.br_ignore = 'Y' " + _
                             " and x.bk_end_time > '" + slThreshold + "' ")

                '** Set
                fn_sql_write("update tblrunoccupancy " + _
                             "inner join (select * from tblbookingitem where bi_checkin_date <> bi_checkout_date and bi_checkout_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bi_bk_no=tblrunoccupancy.ro_bk_no " + _
                             " and x.bi_pet_no=tblrunoccupancy.ro_pet_no " + _
                             " and tblrunoccupancy.ro_date= x.bi_checkout_date " + _
                             " set tblrunoccupancy.ro_ignore = 'Y' " + _
                             " where tblrunoccupancy.ro_ignore = '' " + _
                             " and x.bi_est_checkout_time <= '" + slThreshold + "' ")
                ' The two set statements flag the final day when departure is at or before the
                ' threshold, but skip stays that start and end on the same date, so such a stay
                ' keeps its only day counted. For example, with a threshold of 11:00, a 10:30
                ' checkout after three nights drops the last date from the occupancy totals. The
                ' last statement then clears the flag on the end date of every day booking (bk_day
                ' Y).
                fn_sql_write("update tblbkrun " + _
                             "inner join (select * from tblbooking where bk_start_date<>bk_end_date and bk_end_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bk_no=tblbkrun.br_bk_no " + _
                             " and tblbkrun.br_date= x.bk_end_date " + _
                             " set tblbkrun.br_ignore = 'Y' " + _
                             " where tblbkrun.br_ignore = '' " + _
                             " and x.bk_end_time <= '" + slThreshold + "' ")

                '** Same day day care
                fn_sql_write("update tblrunoccupancy " + _
                         "inner join (select * from tblbooking where bk_day='Y' and bk_end_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                         " on x.bk_no=tblrunoccupancy.ro_bk_no " + _
                         " and tblrunoccupancy.ro_date= x.bk_end_date " + _
                         " set tblrunoccupancy.ro_ignore = '' " + _
                         " where tblrunoccupancy.ro_ignore = 'Y' ")


            Else
                '** Reset
                fn_sql_write("update tblrunoccupancy " + _
                             " set tblrunoccupancy.ro_ignore = '' " + _
                             "from tblrunoccupancy " + _
                             "inner join (select * from tblbookingitem where bi_checkout_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bi_bk_no=tblrunoccupancy.ro_bk_no " + _
                             " and x.bi_pet_no=tblrunoccupancy.ro_pet_no " + _
                             " and tblrunoccupancy.ro_date= x.bi_checkout_date " + _
                             " where tblrunoccupancy.ro_ignore = 'Y' " + _
                             " and x.bi_est_checkout_time > '" + slThreshold + "' ")
                fn_sql_write("update tblbkrun " + _
                             " set tblbkrun.br_ignore = '' " + _
                             "from tblbkrun " + _
                             "inner join (select * from tblbooking where bk_end_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bk_no=tblbkrun.br_bk_no " + _
                             " and tblbkrun.br_date= x.bk_end_date " + _
                             " where tblbkrun.br_ignore = 'Y' " + _
                             " and x.bk_end_time > '" + slThreshold + "' ")

                '** Set
                fn_sql_write("update tblrunoccupancy " + _
                             " set tblrunoccupancy.ro_ignore = 'Y' " + _
                             "from tblrunoccupancy " + _
                             "inner join (select * from tblbookingitem where bi_checkin_date <> bi_checkout_date and bi_checkout_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bi_bk_no=tblrunoccupancy.ro_bk_no " + _
                             " and x.bi_pet_no=tblrunoccupancy.ro_pet_no " + _
                             " and tblrunoccupancy.ro_date= x.bi_checkout_date " + _
                             " where tblrunoccupancy.ro_ignore = '' " + _
                             " and x.bi_est_checkout_time <= '" + slThreshold + "' ")
                fn_sql_write("update tblbkrun " + _
                             " set tblbkrun.br_ignore = 'Y' " + _
                             "from tblbkrun " + _
                             "inner join (select * from tblbooking where bk_start_date<>bk_end_date and bk_end_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bk_no=tblbkrun.br_bk_no " + _
                             " and tblbkrun.br_date= x.bk_end_date " + _
                             " where tblbkrun.br_ignore = '' " + _
                             " and x.bk_end_time <= '" + slThreshold + "' ")

                '** Same day day care
                fn_sql_write("update tblrunoccupancy " + _
                             " set tblrunoccupancy.ro_ignore = '' " + _
                             "from tblrunoccupancy " + _
                             "inner join (select * from tblbooking where bk_day='Y' and bk_end_date >= " + fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bk_no=tblrunoccupancy.ro_bk_no " + _
                             " and tblrunoccupancy.ro_date= x.bk_end_date " + _
                             " where tblrunoccupancy.ro_ignore = 'Y' ")
            End If

            ' Finds ignored rows whose run differs from the run on the pet's last counted date,
            ' for booking and pet pairs whose last counted date is yesterday or later. This keeps
            ' a flagged final day on the same run as the rest of the stay, and placeholder rows
            ' inserted with run -1 pick up a real run here.
            drTidy = fn_select("select b.* " + _
                             "from tblrunoccupancy " + _
                             "inner join ( " + _
                             "select ro.ro_bk_no, ro.ro_pet_no, ro.ro_run_no " + _
                             "from tblrunoccupancy ro " + _
                             "inner join ( " + _
                             "select max(ro_date) as ro_date, ro_bk_no, ro_pet_no " + _
                             "from tblrunoccupancy " + _
                             "where ro_ignore='' " + _
                             "group by ro_bk_no, ro_pet_no having max(ro_date) >= " + fn_SQLdate(DateAdd(DateInterval.Day, -1, Today.Date)) + _
                             " ) a on a.ro_bk_no = ro.ro_bk_no and a.ro_pet_no = ro.ro_pet_no and a.ro_date = ro.ro_date " + _
                             ") b on b.ro_bk_no = tblrunoccupancy.ro_bk_no and b.ro_pet_no = tblrunoccupancy.ro_pet_no " + _
                             "where tblrunoccupancy.ro_ignore='Y' and tblrunoccupancy.ro_run_no <> b.ro_run_no ")
            ' Each mismatch rewrites every ignored row of that booking and pet, so a pair with
            ' several differing rows is updated once per row with the same value.
            Do While drTidy.Read
                Try
                    fn_sql_write("update tblrunoccupancy set ro_run_no = " & drTidy.Item("ro_run_no") & " " &
                             "where ro_bk_no = " & drTidy.Item("ro_bk_no") & " " &
                             "and ro_pet_no = " & drTidy.Item("ro_pet_no") & " " &
                             "and ro_ignore = 'Y'")

                Catch ex As Exception
                    ' Static keeps the count across calls for the life of the process, so at most
                    ' four messages are ever shown; later failures pass silently and the loop
                    ' continues.
                    Static iError As Integer = 0
                    iError = iError + 1
                    If iError < 5 Then
                        MsgBox("An error occurred during threshold tidyup for booking ID " & drTidy.Item("ro_bk_no") & ". Continuing ...")
                    End If
                End Try
            Loop
            drTidy.Close()


        End If
    End Sub

    ''' <summary>
    ''' Warns when the number of pets of one species on a date from today onward exceeds that
    ''' species' alert limit for the date's rate band. Dates marked P or L in tblholiday use
    ''' spec_alert_peak or spec_alert_low, and any other date uses spec_alert. A limit of 0 turns
    ''' the check off for that band.
    ''' </summary>
    Public Sub pr_check_alerts()
        '** Check for day use date alerts
        Dim drAlert As OleDb.OleDbDataReader
        Dim ilSTD As Integer = 0
        Dim ilPeak As Integer = 0
        Dim ilLow As Integer = 0
        Dim slStdStart As DateTime
        Dim slPeakStart As DateTime
        Dim slLowStart As DateTime
        Dim slStdEnd As DateTime
        Dim slPeakEnd As DateTime
        Dim slLowEnd As DateTime
        ' Counts run-occupancy rows per date and species from today onward, skipping ignored and
        ' gap rows. It then right-joins the peak and low holiday dates, so every counted row
        ' survives and has a null h_state when its date is standard. Rows arrive in date order, so
        ' the first match in each band is the earliest date.
        drAlert = fn_select("select x.num, x.ro_date, h_date, h_state, spec_no, spec_desc, " + _
                                "spec_max_places, spec_alert, spec_alert_peak, spec_alert_low " + _
                                "from (select * from tblholiday where h_state in ('P','L')) h " + _
                                "right join ( " + _
                                "select count(ro_pet_no) as num, ro_date, " + _
                                "spec_no, spec_desc, spec_max_places, spec_alert, spec_alert_peak, spec_alert_low " + _
                                "from tblrunoccupancy, tblpet, tblspecies, tblbooking " + _
                                "where ro_ignore <> 'Y' " + _
                                "and ro_gap <> 'Y' " + _
                                "and ro_pet_no = pet_no " + _
                                "and bk_status in ('','V','O') " + _
                                "and ro_bk_no=bk_no " + _
                                "and pet_spec_no = spec_no " + _
                                "and ro_date >= " + fn_SQLdate(Today()) + " " + _
                                "group by ro_date, " + _
                                "spec_no, spec_desc, spec_max_places, spec_alert, spec_alert_peak, spec_alert_low " + _
                                ") x on h.h_date = x.ro_date " + _
                                "order by x.ro_date ")
        ' For example, a species with a limit of 10 and 12 pets on a standard date gives one
        ' occurrence; a second species over its limit on the same date adds another, hence
        ' date/animal occurrences.
        Do While drAlert.Read
            If IsDBNull(drAlert.Item("h_state")) Then ' Standard rate
                If drAlert.Item("spec_alert") <> 0 And drAlert.Item("num") > drAlert.Item("spec_alert") Then
                    ilSTD = ilSTD + 1
                    ' An unassigned DateTime equals Nothing, so only the first, and therefore
                    ' earliest, offending date is stored as the start; the end is overwritten on
                    ' each match and ends as the latest.
                    If slStdStart = Nothing Then
                        slStdStart = drAlert.Item("ro_date")
                    End If
                    slStdEnd = drAlert.Item("ro_date")
                End If
            ElseIf drAlert.Item("h_state") = "P" Then 'Peak rate
                If drAlert.Item("spec_alert_peak") <> 0 And drAlert.Item("num") > drAlert.Item("spec_alert_peak") Then
                    ilPeak = ilPeak + 1
                    If slPeakStart = Nothing Then
                        slPeakStart = drAlert.Item("ro_date")
                    End If
                    slPeakEnd = drAlert.Item("ro_date")
                End If
            ElseIf drAlert.Item("h_state") = "L" Then 'Low rate
                If drAlert.Item("spec_alert_low") <> 0 And drAlert.Item("num") > drAlert.Item("spec_alert_low") Then
                    ilLow = ilLow + 1
                    If slLowStart = Nothing Then
                        slLowStart = drAlert.Item("ro_date")
                    End If
                    slLowEnd = drAlert.Item("ro_date")
                End If
            End If
        Loop
        drAlert.Close()

        ' Builds the message text: each band with at least one occurrence adds a block with its
        ' count and date range, and the peak and low blocks are labelled with gRate1 and gRate2.
        Dim ilAlert As String = ""
        If ilSTD > 0 Then
            ilAlert = ilAlert + "Exceeded limit for STANDARD rate days." & vbNewLine + _
                "Found " & ilSTD & " date/animal occurrences." & vbNewLine + _
                "Ranging between " & slStdStart & " - " & slStdEnd & vbNewLine + vbNewLine
        End If
        If ilPeak > 0 Then
            ilAlert = ilAlert + "Exceeded limit for " & gRate1 & " rate days." & vbNewLine + _
                "Found " & ilPeak & " date/animal occurrences." & vbNewLine + _
                "Ranging between " & slPeakStart & " - " & slPeakEnd & vbNewLine + vbNewLine
        End If
        If ilLow > 0 Then
            ilAlert = ilAlert + "Exceeded limit for " & gRate2 & " rate days." & vbNewLine + _
                "Found " & ilLow & " date/animal occurrences." & vbNewLine + _
                "Ranging between " & slLowStart & " - " & slLowEnd & vbNewLine + vbNewLine
        End If
        If ilAlert <> "" Then
            ' The alert form is shown only when some band exceeded its limit, and a blank line is
            ' placed before the first block.
            ilAlert = vbNewLine & ilAlert
            frmXMainMDI.AlertOverdue.Show(frmXMainMDI, "PetAdmin Alert", ilAlert)
        End If
    End Sub

    ''' <summary>
    ''' Formats a fixed date that falls on a Monday with the ddd pattern, which gives the current
    ''' culture's short day name; the six functions below do the same for the following days of the
    ''' week.
    ''' </summary>
    Public Function fn_monday() As String
        fn_monday = String.Format("{0:ddd}", CDate("2008-09-01"))
    End Function

    Public Function fn_tuesday() As String
        fn_tuesday = String.Format("{0:ddd}", CDate("2008-09-02"))
    End Function

    Public Function fn_wednesday() As String
        fn_wednesday = String.Format("{0:ddd}", CDate("2008-09-03"))
    End Function

    Public Function fn_thursday() As String
        fn_thursday = String.Format("{0:ddd}", CDate("2008-09-04"))
    End Function

    Public Function fn_friday() As String
        fn_friday = String.Format("{0:ddd}", CDate("2008-09-05"))
    End Function

    Public Function fn_saturday() As String
        fn_saturday = String.Format("{0:ddd}", CDate("2008-09-06"))
    End Function

    Public Function fn_sunday() As String
        fn_sunday = String.Format("{0:ddd}", CDate("2008-09-07"))
    End Function
End Module
End Namespace
