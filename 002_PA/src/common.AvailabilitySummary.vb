Imports PA.GlobalVars
Imports System.Data.OleDb
Imports UtilsCs
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Namespace PA
Partial Module common

#Region "Availability Summary"

    ''' <summary>
    ''' Calculate availability for online/offline and run maintain screens. Uses thread-safe dbConn and dbComm
    ''' </summary>
    ''' <param name="ipDate">First date to calculate (typically today)</param>
    ''' <param name="ipDays">Number of days to show</param>
    ''' <param name="ipSpecNo">Runs can be selected by their run specs OR by runs suitable for pets of specified pet specs</param>
    ''' <param name="arAvail">Array containing availability objects</param>
    ''' <param name="opRunCount">The number of runs</param>
    ''' <param name="dbConn">DB Connection object defined by calling thread (optional)</param>
    ''' <param name="dbComm">DB Command object defined by calling thread (optional)</param>
    Public Sub pr_calc_availability_NEW(ByVal ipDate As Date, ByVal ipDays As Integer, ByVal ipSpecNo As String, ByVal arAvail As ArrayList, ByRef opRunCount As Integer, ByVal ipRtNo As String, ByVal ipRsNo As String, ByVal ipOnline As Boolean, Optional ByVal dbConn As OleDb.OleDbConnection = Nothing, Optional ByVal dbComm As OleDb.OleDbCommand = Nothing)

        ' dbRead is reused for each of the successive queries. Each reader is closed before the
        ' next one is opened, which matters when the caller's single dbConn/dbComm pair is passed
        ' in.
        Dim dbRead As OleDbDataReader
        Dim l_str As String
        Dim l_int_run_count As Integer
        Dim l_date_end As Date
        Dim l_int As Integer
        ' l_int holds ipDays as the last index of every per-day loop, so the window covers
        ' ipDays+1 days (indices 0 to ipDays). arAvail must already hold at least that many
        ' objects exposing the fields set below.
        l_int = ipDays

        Dim l_int_run As Integer
        Dim l_date_di As Date
        Dim l_date_do As Date
        Dim l_date_loop As Date
        Dim l_int_index As Integer

        ' count total runs
        If ipSpecNo <> "" Then
            ' Usable runs are those with a positive run_max_no that are not inactive. With a spec
            ' list, the run must also have a tblrunspec row whose spec is in that list.
            l_str = "select count(run_no) as count_runs from tblrun, tblrunspec " & _
                    "where run_max_no>0 and run_no=rsp_run_no and run_inactive <> 'Y' and rsp_spec_no in " & ipSpecNo
        Else
            l_str = "select count(run_no) as count_runs from tblrun " & _
                    "where run_max_no>0 and run_inactive <> 'Y' "
        End If
        ' ipRtNo, ipRsNo and ipSpecNo are pasted straight after "in", so callers pass a ready-made
        ' parenthesised list such as "(3,7)". An empty string means no filter. Here no space comes
        ' before the list, so the string itself must begin with the parenthesis or a space.
        If ipRtNo <> "" Then l_str = l_str & " and run_rt_no in" & ipRtNo
        If ipRsNo <> "" Then l_str = l_str & " and run_rs_no in " & ipRsNo

        ' ipOnline limits the count to runs flagged run_online='Y', and the same filter is applied
        ' to the run-based queries below.
        If ipOnline Then
            l_str = l_str & " and run_online='Y' "
        End If

        ' With no connection supplied, fn_select is used. Otherwise fn_select_thread runs the
        ' query on the caller's connection and command. The same choice is repeated before every
        ' query below.
        If dbConn Is Nothing Then
            dbRead = fn_select(l_str)
        Else
            dbRead = fn_select_thread(dbConn, dbComm, Nothing, l_str)
        End If

        ' A count query without grouping returns exactly one row, so the result of Read is not
        ' checked.
        dbRead.Read()
        l_int_run_count = dbRead("count_runs")
        dbRead.Close()

        ' opRunCount hands the total back to the caller, and the same value is the base for
        ' free_runs further down.
        opRunCount = l_int_run_count

        'for each day, populate with date
        For l_int_index = 0 To l_int
            ' Each slot is reset and stamped with ipDate plus its index, so slot 0 is ipDate and
            ' slot ipDays is l_date_end. Every later pass only adds to, subtracts from or
            ' overwrites these values.
            arAvail.Item(l_int_index).avail_date = DateAdd(DateInterval.Day, l_int_index, ipDate)
            arAvail.Item(l_int_index).alloc_runs = 0
            arAvail.Item(l_int_index).alloc_runs_night = 0
            arAvail.Item(l_int_index).unalloc_pets = 0
            arAvail.Item(l_int_index).unalloc_pets_night = 0
            arAvail.Item(l_int_index).total_runs = 0
            arAvail.Item(l_int_index).free_runs = 0
            arAvail.Item(l_int_index).free_runs_night = 0
            arAvail.Item(l_int_index).pets_here = 0
            arAvail.Item(l_int_index).pets_here_night = 0
            arAvail.Item(l_int_index).pets_in = 0
            arAvail.Item(l_int_index).pets_out = 0
            arAvail.Item(l_int_index).progress = 0
            arAvail.Item(l_int_index).peak = ""
            arAvail.Item(l_int_index).holiday = ""
            arAvail.Item(l_int_index).online = ""


        Next l_int_index

        ' l_date_end is the inclusive end of the window. For example, ipDate 1 March with ipDays
        ' 13 gives 14 March and slots 0 to 13.
        l_date_end = DateAdd(DateInterval.Day, ipDays, ipDate)

       
        ' Pass 1: bookings not yet allocated to runs (bk_alloc <> 'Y') keep their run needs in
        ' tblbkrun, one row per booking, date and spec, with br_count runs wanted. Only type 'B'
        ' bookings with status '', 'V' or 'O' are counted, and rows flagged br_ignore are skipped.
        l_str = "select br_spec_no, br_date, br_count, bk_end_date, bk_day from tblbkrun, tblbooking " & _
                "where bk_no=br_bk_no " & _
                "and bk_status in ('','V','O') and bk_alloc <> 'Y' and bk_type='B' and br_ignore <> 'Y' " & _
                "and br_date between " & _
                " " & fn_SQLdate(ipDate) & " " & _
                " and " & _
                " " & fn_SQLdate(l_date_end)

        If ipRtNo <> "" Then l_str = l_str & " and br_rt_no in" & ipRtNo
        If ipRsNo <> "" Then l_str = l_str & " and br_rs_no in " & ipRsNo
        If ipSpecNo <> "" Then l_str = l_str & " and br_spec_no in " & ipSpecNo & " "
        l_str = l_str & " order by br_date "

        If dbConn Is Nothing Then
            dbRead = fn_select(l_str)
        Else
            dbRead = fn_select_thread(dbConn, dbComm, Nothing, l_str)
        End If

        While dbRead.Read
            ' br_date is held to the window by the query, so this day offset is a valid slot
            ' index.
            l_int_run = DateDiff(DateInterval.Day, ipDate, dbRead("br_date"))
            arAvail.Item(l_int_run).alloc_runs = arAvail.Item(l_int_run).alloc_runs + dbRead("br_count")
            ' A run counts for the night unless the booking is a day booking or this is its end
            ' date. Example: a booking from the 3rd to the 5th with br_count 2 adds 2 to
            ' alloc_runs on the 3rd, 4th and 5th, but to alloc_runs_night only on the 3rd and 4th.
            If dbRead("bk_day") <> "Y" And dbRead("br_date") <> dbRead("bk_end_date") Then
                arAvail.Item(l_int_run).alloc_runs_night = arAvail.Item(l_int_run).alloc_runs_night + dbRead("br_count")
            End If
        End While
        dbRead.Close()

        'count pets here before checkin time
        If ipRtNo = "" And ipRsNo = "" Then
            ' Pass 2: pet stays on unallocated bookings that overlap the window. With no run type
            ' or size filter a plain join is enough. Otherwise the query joins tblbkrun on the
            ' booking's start date and the pet's spec, so br_rt_no and br_rs_no can be filtered.
            l_str = "select bi_checkin_date, bi_checkout_date, bi_est_checkout_time, bk_day " & _
                 "from tblbookingitem, tblbooking, tblpet " & _
                 "where bk_no=bi_bk_no " & _
                 "and bk_status in ('','V','O') and bk_alloc <> 'Y' and bk_type='B' " & _
                 "and bi_pet_no=pet_no " & _
                 "and bi_checkin_date <= " & fn_SQLdate(l_date_end) & " " & _
                 "and bi_checkout_date >= " & fn_SQLdate(ipDate)
        Else
            l_str = "select bi_checkin_date, bi_checkout_date, bi_est_checkout_time, bk_day " & _
                 "from tblbookingitem, tblbooking, tblpet, tblbkrun " & _
                 "where bk_no=bi_bk_no " & _
                 "and bk_status in ('','V','O') and bk_alloc <> 'Y' and bk_type='B' " & _
                 "and bi_pet_no=pet_no " & _
                 "and bi_checkin_date <= " & fn_SQLdate(l_date_end) & " " & _
                 "and bi_checkout_date >= " & fn_SQLdate(ipDate) & "" & _
                 "and bk_no=br_bk_no and bk_start_date=br_date and pet_spec_no=br_spec_no "


            If ipRtNo <> "" Then l_str = l_str & " and br_rt_no in" & ipRtNo
            If ipRsNo <> "" Then l_str = l_str & " and br_rs_no in " & ipRsNo

        End If

        ' In this pass the spec filter tests the pet's own spec, not a run's spec.
        If ipSpecNo <> "" Then l_str = l_str & " and pet_spec_no in " & ipSpecNo & " "


        If dbConn Is Nothing Then
            dbRead = fn_select(l_str)
        Else
            dbRead = fn_select_thread(dbConn, dbComm, Nothing, l_str)
        End If


        While dbRead.Read
            l_date_di = dbRead("bi_checkin_date")
            l_date_do = dbRead("bi_checkout_date")
            ' The stay is clipped to the window so that every loop day maps to a slot from 0 to
            ' ipDays.
            If l_date_di < ipDate Then
                l_date_di = ipDate
            End If
            If l_date_do > l_date_end Then
                l_date_do = l_date_end
            End If

            l_date_loop = l_date_di
            While l_date_loop <= l_date_do
                l_int_run = DateDiff(DateInterval.Day, ipDate, l_date_loop)
                ' On the final, possibly clipped, day a pet counts as here if it is a same-day
                ' stay or a day booking. Otherwise it counts when preference 137 is not 'Y', or
                ' when its estimated checkout time is later than gTimeThreshold. The final day
                ' never adds a night.
                If l_date_loop = l_date_do Then
                    If dbRead("bi_checkin_date") = dbRead("bi_checkout_date") Or dbRead("bk_day") = "Y" Then
                        arAvail.Item(l_int_run).pets_here = arAvail.Item(l_int_run).pets_here + 1
                    Else
                        If preferences.gPrefs(137) <> "Y" Or dbRead("bi_est_checkout_time") > gTimeThreshold Then
                            arAvail.Item(l_int_run).pets_here = arAvail.Item(l_int_run).pets_here + 1
                        End If
                    End If
                Else
                    ' Earlier days always count as here, and also as a night unless it is a day
                    ' booking. Example: a window starting on the 10th and an overnight stay from
                    ' the 10th to the 12th raise pets_here and pets_here_night on the 10th and
                    ' 11th. The 12th adds to pets_here only under the checkout rule above.
                    arAvail.Item(l_int_run).pets_here = arAvail.Item(l_int_run).pets_here + 1
                    If dbRead("bk_day") <> "Y" Then
                        arAvail.Item(l_int_run).pets_here_night = arAvail.Item(l_int_run).pets_here_night + 1
                    End If
                End If
                l_date_loop = DateAdd(DateInterval.Day, 1, l_date_loop)
            End While
        End While
        dbRead.Close()

        'count allocated and unallocated pets
        l_str = "select distinct ro_bk_no, ro_pet_no, ro_ignore, ro_gap, ro_date, ro_run_no, bi_checkout_date, run_inactive, pet_spec_no, bk_day " & _
                "from tblpet, tblrunoccupancy, tblbooking, tblbookingitem, tblrun, tblrunspec " & _
                "where bk_no=ro_bk_no and bk_status in ('','V','O') " & _
                "and bk_alloc='Y' and pet_no=ro_pet_no " & _
                "and ro_run_no=run_no " & _
                "and bk_type='B' and bk_no=bi_bk_no and bi_pet_no=pet_no " & _
                "and rsp_run_no=run_no " & _
                "and ro_date between " & _
                " " & fn_SQLdate(ipDate) & " " & _
                " and " & _
                " " & fn_SQLdate(l_date_end)

        ' Pass 3 reads tblrunoccupancy for allocated bookings: one row per pet, run and date, with
        ' run -1 meaning the pet has no run yet. DISTINCT removes repeats caused by the tblrunspec
        ' join. With a spec list, a row matches if its run has a listed spec or, for run -1, the
        ' pet's own spec is listed.
        If ipSpecNo <> "" Then l_str = l_str & " and (rsp_spec_no in " & ipSpecNo & " or (pet_spec_no in " & ipSpecNo & " and run_no=-1)) "

        If ipRtNo <> "" Then l_str = l_str & " and run_rt_no in" & ipRtNo
        If ipRsNo <> "" Then l_str = l_str & " and run_rs_no in " & ipRsNo

        If ipOnline Then
            l_str = l_str & " and run_online='Y' "
        End If

        ' Ordering by run and then date places all occupants of one run on one day next to each
        ' other. The loop below depends on this to count that run only once.
        l_str = l_str & " order by ro_run_no, ro_date "
        If dbConn Is Nothing Then
            dbRead = fn_select(l_str)
        Else
            dbRead = fn_select_thread(dbConn, dbComm, Nothing, l_str)
        End If

        ' The -99 starting values make the first counted row always look like a new run and day.
        Dim l_prev_run_no As Integer = -99
        Dim l_prev_index As Integer = -99
        Dim l_alloc As Boolean = False

        While dbRead.Read
            If dbRead("ro_ignore") <> "Y" And dbRead("ro_gap") <> "Y" Then
                l_int_index = DateDiff(DateInterval.Day, ipDate, dbRead("ro_date"))
                ' Only real, active runs add to alloc_runs. Pets on run -1 or on inactive runs are
                ' counted as unallocated further down instead.
                If dbRead("run_inactive") <> "Y" And dbRead("ro_run_no") <> -1 Then
                    'count unique run occupancies for 1 booking
                    If dbRead("ro_run_no") <> l_prev_run_no Or l_int_index <> l_prev_index Then
                        arAvail.Item(l_int_index).alloc_runs = arAvail.Item(l_int_index).alloc_runs + 1
                        l_alloc = True
                    End If
                    ' l_alloc stays set until a night is counted, so a shared run gets at most one
                    ' night per day, taken from the first occupant that stays overnight. For
                    ' example, if the first occupant leaves that day but the second stays, the run
                    ' still counts one night.
                    If l_alloc Then
                        If dbRead("bk_day") <> "Y" And dbRead("ro_date") <> dbRead("bi_checkout_date") Then
                            arAvail.Item(l_int_index).alloc_runs_night = arAvail.Item(l_int_index).alloc_runs_night + 1
                            l_alloc = False
                        End If
                    End If
                End If

                ' pets_here counts every pet row, including pets on run -1 or inactive runs. The
                ' spec test is repeated here because the query also lets in rows whose run, rather
                ' than pet, matches the spec list.
                If ipSpecNo = "" OrElse fn_in_list(dbRead("pet_spec_no"), ipSpecNo) Then
                    arAvail.Item(l_int_index).pets_here = arAvail.Item(l_int_index).pets_here + 1
                    If dbRead("bk_day") <> "Y" And dbRead("ro_date") <> dbRead("bi_checkout_date") Then
                        arAvail.Item(l_int_index).pets_here_night = arAvail.Item(l_int_index).pets_here_night + 1
                    End If
                    ' Pets on run -1 or on an inactive run are here but unallocated. They also
                    ' count for the night unless it is a day booking or their checkout date.
                    If dbRead("ro_run_no") = -1 Or dbRead("run_inactive") = "Y" Then
                        arAvail.Item(l_int_index).unalloc_pets = arAvail.Item(l_int_index).unalloc_pets + 1
                        If dbRead("bk_day") <> "Y" And dbRead("ro_date") <> dbRead("bi_checkout_date") Then
                            arAvail.Item(l_int_index).unalloc_pets_night = arAvail.Item(l_int_index).unalloc_pets_night + 1
                        End If


                    End If
                End If

                ' These are saved only for rows that are not ignored or gaps, so the next row can
                ' tell whether it continues the same run and day.
                l_prev_run_no = dbRead("ro_run_no")
                l_prev_index = l_int_index
            End If

        End While
        dbRead.Close()

        'calculate free runs
        For l_int_index = 0 To l_int
            ' Free runs are the run total minus the runs allocated in passes 1 and 3, and the
            ' result can go below zero. Example: 20 runs with 12 allocated and 15 allocated
            ' overnight give free_runs 8 and free_runs_night 5.
            arAvail.Item(l_int_index).free_runs = l_int_run_count - arAvail.Item(l_int_index).alloc_runs
            arAvail.Item(l_int_index).free_runs_night = l_int_run_count - arAvail.Item(l_int_index).alloc_runs_night
        Next l_int_index


        'Count pets in/out
        l_str = "select bi_checkin_date, bi_checkout_date, bk_cust_no " &
                     "from tblbookingitem, tblpet, tblbooking , tblrun, tblrunoccupancy " &
                     "where bi_pet_no=pet_no " &
                     "and bk_no=bi_bk_no " &
                     "and bk_status in ('','V','O') " &
                     "and bk_type='B' " &
                     "and bk_day<>'Y' " &
                     "and bi_checkout_date >= " & fn_SQLdate(ipDate) & " " &
                     " and bi_checkin_date <=  " & fn_SQLdate(l_date_end) & " " &
                     "and bk_alloc = 'Y' " &
                     "and ro_run_no=run_no " &
                     "and ro_pet_no=pet_no " &
                     "and ro_date=bi_checkin_date " &
                     "and ro_bk_no=bk_no "

        ' Pass 4 collects arrival and departure dates from three result sets joined by union all.
        ' The first is allocated overnight bookings, taken from their occupancy row on the
        ' check-in date. The second is allocated day bookings, and the third is unallocated
        ' bookings, taken from their tblbkrun row on the start date.
        If ipSpecNo <> "" Then l_str = l_str & " and pet_spec_no in " & ipSpecNo

        If ipRtNo <> "" Then l_str = l_str & " and run_rt_no in" & ipRtNo
        If ipRsNo <> "" Then l_str = l_str & " and run_rs_no in " & ipRsNo

        If ipOnline Then
            l_str = l_str & " and run_online='Y' "
        End If


        'daycare single bkgs on final day
        l_str = l_str & " union all " &
                        "select ro_date, ro_date, bk_cust_no " &
                         "from tblbookingitem, tblpet, tblbooking , tblrun, tblrunoccupancy " &
                         "where bi_pet_no=pet_no " &
                         "and bk_no=bi_bk_no " &
                         "and bk_status in ('','V','O') " &
                         "and bk_type='B' " &
                         "and bk_day = 'Y' " &
                         "and bi_checkout_date >= " & fn_SQLdate(ipDate) & " " &
                         " and bi_checkin_date <=  " & fn_SQLdate(l_date_end) & " " &
                         "and bk_alloc = 'Y' " &
                         "and ro_run_no=run_no " &
                         "and ro_pet_no=pet_no " &
                         "and ro_bk_no=bk_no and ro_gap<>'Y' "

        ' For day bookings each non-gap occupancy date becomes its own row, with that date as both
        ' check-in and checkout. A day pet therefore adds one pets_in and one pets_out on every
        ' day it attends.
        If ipSpecNo <> "" Then l_str = l_str & " and pet_spec_no in " & ipSpecNo

        If ipRtNo <> "" Then l_str = l_str & " and run_rt_no in" & ipRtNo
        If ipRsNo <> "" Then l_str = l_str & " and run_rs_no in " & ipRsNo

        If ipOnline Then
            l_str = l_str & " and run_online='Y' "
        End If


        ' Unallocated bookings have no occupancy rows, so run type and size come from tblbkrun
        ' instead of tblrun.
        l_str = l_str & " union all " &
                        "select bi_checkin_date, bi_checkout_date, bk_cust_no " &
                         "from tblbookingitem, tblpet, tblbooking , tblbkrun " &
                         "where bi_pet_no=pet_no " &
                         "and bk_no=bi_bk_no " &
                         "and bk_status in ('','V','O') " &
                         "and bk_type='B' " &
                         "and bi_checkout_date >= " & fn_SQLdate(ipDate) & " " &
                         " and bi_checkin_date <=  " & fn_SQLdate(l_date_end) & " " &
                         "and bk_alloc <> 'Y' " &
                         "and bk_no=br_bk_no and bk_start_date=br_date and pet_spec_no=br_spec_no "

        If ipSpecNo <> "" Then l_str = l_str & " and pet_spec_no in " & ipSpecNo
        If ipRtNo <> "" Then l_str = l_str & " and br_rt_no in" & ipRtNo
        If ipRsNo <> "" Then l_str = l_str & " and br_rs_no in " & ipRsNo

        ' Sorting is by column position. The reader uses the first branch's column names,
        ' bi_checkin_date and bi_checkout_date, for every row. The sort order does not change the
        ' totals.
        l_str = l_str & " order by 3,1,2"

        If dbConn Is Nothing Then
            dbRead = fn_select(l_str)
        Else
            dbRead = fn_select_thread(dbConn, dbComm, Nothing, l_str)
        End If

        While dbRead.Read
            ' A stay can start before the window or end after it, so each end is range-checked on
            ' its own. For example, a stay from the 8th to the 12th in a window starting on the
            ' 10th adds only a pets_out on the 12th.
            l_int_run = DateDiff(DateInterval.Day, ipDate, dbRead("bi_checkin_date"))
            If (l_int_run >= 0 And l_int_run <= ipDays) Then
                arAvail.Item(l_int_run).pets_in = arAvail.Item(l_int_run).pets_in + 1
            End If
            l_int_run = DateDiff(DateInterval.Day, ipDate, dbRead("bi_checkout_date"))
            If (l_int_run >= 0 And l_int_run <= ipDays) Then
                arAvail.Item(l_int_run).pets_out = arAvail.Item(l_int_run).pets_out + 1
            End If
        End While
        dbRead.Close()

        'add in holidays
        l_str = "select h_state, h_date from tblholiday " &
                "where h_date" & " between " &
                " " & fn_SQLdate(ipDate) & " " &
                " and " &
                " " & fn_SQLdate(l_date_end) & "  order by h_state"

        ' Pass 5: holiday rows are ordered by h_state, so when one date has several codes that set
        ' the same field, the alphabetically last code wins. For example, C and H on one day leave
        ' holiday = "H".
        If dbConn Is Nothing Then
            dbRead = fn_select(l_str)
        Else
            dbRead = fn_select_thread(dbConn, dbComm, Nothing, l_str)
        End If

        While dbRead.Read
            l_int_run = DateDiff(DateInterval.Day, ipDate, dbRead("h_date"))
            If l_int_run >= 0 And l_int_run <= ipDays Then


                ' L and P set peak; H, C and E set holiday; O sets online to "OC". Any other code
                ' is ignored.
                If dbRead("h_state") = "L" Then
                    arAvail.Item(l_int_run).peak = "L"
                End If
                If dbRead("h_state") = "P" Then
                    arAvail.Item(l_int_run).peak = "P"
                End If
                If dbRead("h_state") = "H" Then
                    arAvail.Item(l_int_run).holiday = "H"
                End If
                If dbRead("h_state") = "C" Then
                    arAvail.Item(l_int_run).holiday = "C"
                End If
                If dbRead("h_state") = "E" Then
                    arAvail.Item(l_int_run).holiday = "E"
                End If
                If dbRead("h_state") = "O" Then
                    arAvail.Item(l_int_run).online = "OC"

                End If
            End If
        End While
        dbRead.Close()


        'check for closed runs
        l_str = "select distinct rc_run_no, rc_start_date, rc_end_date from tblrunclosed, tblrun, tblrunspec " &
                "where rc_start_date <= " & fn_SQLdate(l_date_end) & " and rc_end_date >= " & fn_SQLdate(ipDate) &
                "and rsp_run_no = run_no and rc_run_no = run_no " &
                "and run_inactive <> 'Y' "

        ' Pass 6: each run closure that overlaps the window takes one run off free_runs and
        ' free_runs_night for every covered day. DISTINCT stops the tblrunspec join from repeating
        ' a closure once per spec.
        If ipSpecNo <> "" Then l_str = l_str & " and rsp_spec_no in " & ipSpecNo
        If ipRtNo <> "" Then l_str = l_str & " and run_rt_no in" & ipRtNo
        If ipRsNo <> "" Then l_str = l_str & " and run_rs_no in " & ipRsNo

        If ipOnline Then
            l_str = l_str & " and run_online='Y' "
        End If


        If dbConn Is Nothing Then
            dbRead = fn_select(l_str)
        Else
            dbRead = fn_select_thread(dbConn, dbComm, Nothing, l_str)
        End If


        While dbRead.Read

            l_date_di = dbRead("rc_start_date")
            l_date_do = dbRead("rc_end_date")
            ' Closures are clipped to the window in the same way as in pass 2. For example, a
            ' closure from the day before ipDate to ipDate+1 decrements slots 0 and 1.
            If l_date_di < ipDate Then
                l_date_di = ipDate
            End If
            If l_date_do > l_date_end Then
                l_date_do = l_date_end
            End If

            l_date_loop = l_date_di

            While l_date_loop <= l_date_do
                l_int_index = DateDiff(DateInterval.Day, ipDate, l_date_loop)
                arAvail.Item(l_int_index).free_runs = arAvail.Item(l_int_index).free_runs - 1
                arAvail.Item(l_int_index).free_runs_night = arAvail.Item(l_int_index).free_runs_night - 1
                l_date_loop = DateAdd(DateInterval.Day, 1, l_date_loop)
            End While

        End While
        dbRead.Close()

        'zero out free runs on entirely closed days
        l_str = "select h_date from tblholiday " &
                "where h_state = 'E' " &
                "and h_date between " & fn_SQLdate(ipDate) &
                " and " & fn_SQLdate(l_date_end)
        ' Days with h_state 'E' have no free runs at all, which overrides the arithmetic above.
        ' This step therefore has to run after the closures are subtracted.
        If dbConn Is Nothing Then
            dbRead = fn_select(l_str)
        Else
            dbRead = fn_select_thread(dbConn, dbComm, Nothing, l_str)
        End If

        While dbRead.Read
            l_int_run = DateDiff(DateInterval.Day, ipDate, dbRead("h_date"))
            ' The query holds h_date to the window, so this offset is always a valid slot.
            arAvail.Item(l_int_run).free_runs = 0
            arAvail.Item(l_int_run).free_runs_night = 0
        End While
        dbRead.Close()

        'calculate progress allocated / total
        For l_int_index = 0 To l_int
            Dim l_total As Integer
            ' Progress is allocated runs as a percentage of allocated plus free runs: 15 allocated
            ' and 5 free give 75. When the sum is 0, for example on an 'E' day with nothing
            ' allocated, progress keeps the 0 it was reset to.
            l_total = arAvail.Item(l_int_index).alloc_runs + arAvail.Item(l_int_index).free_runs
            If l_total <> 0 Then

                arAvail.Item(l_int_index).progress = arAvail.Item(l_int_index).alloc_runs * 100 / l_total
            End If
        Next


    End Sub

#End Region


End Module
End Namespace
