' Helpers that read service, run and charge data into the shared booking structure gBk and write a
' booking's per-pet details back to the database. Lookup arrays are filled from tblservice and
' tblrun by the load functions. The insert routines then read gBk and gPrefs to add service items,
' notes, run occupancy, daily run counts, diary entries and schedule tasks for a given booking
' number. fn_load_services must run before pr_insert_services, because that routine matches
' against avServices and uses the pickup and dropoff service numbers it sets. All SQL is built as
' concatenated text and sent through fn_select and fn_sql_write.
Imports DevExpress.XtraScheduler
Namespace PA
Partial Public Module common

    ''' <summary>
    ''' These codes are compared with srv_code in fn_load_services to find the service numbers used
    ''' for pickup and dropoff rows.
    ''' </summary>
    Public Const C_SERVICE_PICKUP As String = "PICKUP"
    Public Const C_SERVICE_DROPOFF As String = "DROPOFF"

    Public Sub pr_initialise_discounts()

        Dim dtrTemp As OleDb.OleDbDataReader
        dtrTemp = fn_select("select count(disc_pet_no) as d_count from tbldiscount where disc_bk_no=" & gBk.iBkNo)
        If dtrTemp.Read() Then
            ' ReDim to the row count makes the upper bound equal the count, so there are count+1
            ' slots; loops in this module run 0 To UBound - 1 and so cover exactly the counted
            ' rows. ReDim without Preserve discards any earlier contents.
            ReDim gBk.aDiscount(dtrTemp.Item("d_count"))
        Else
            ReDim gBk.aDiscount(-1)
        End If
        dtrTemp.Close()

    End Sub


    Public Sub pr_initialise_extras()

        Dim dtrTemp As OleDb.OleDbDataReader
        dtrTemp = fn_select("select count(ie_no) as d_count from tblinvextra where ie_bk_no=" & gBk.iBkNo)
        If dtrTemp.Read() Then
            ' Sized in the same way as the discount array: upper bound equals the number of extras
            ' on the booking.
            ReDim gBk.aExtras(dtrTemp.Item("d_count"))
        Else
            ReDim gBk.aExtras(-1)
        End If
        dtrTemp.Close()

    End Sub
    '15/05/2008 added place marker
    Function fn_InStrService(ByVal iStart As Integer, ByVal sText As String, ByVal sSrvCode As String) As Integer

        Dim iPos, iLength As Integer
        Dim sChar As String

        If sText Is Nothing Then
            sText = ""
        End If

        ' Returns the position of sSrvCode only where it stands as a whole token. It must start at
        ' iStart or follow a space, and it must end the string or be followed by a space or "(".
        ' For example, "BATH" in "GR BATH(2)" gives 4, because position 3 is a space and position
        ' 8 is "(". A Nothing text is treated as empty and gives 0.
        fn_InStrService = 0
        Do
            iPos = InStr(iStart, sText, sSrvCode)
            If iPos = 0 Then Exit Do
            iLength = Len(sSrvCode)
            'END OF STRING
            If Len(sText) = iPos + iLength - 1 Then
                If iPos = iStart Then
                    fn_InStrService = iPos
                    Exit Do
                ElseIf Mid(sText, iPos - 1, 1) = " " Then
                    fn_InStrService = iPos
                    Exit Do
                End If
            End If
            'END OF SERVCE CODE
            sChar = Mid(sText, iPos + iLength, 1)
            If sChar = " " Or sChar = "(" Then
                If iPos = iStart Then
                    fn_InStrService = iPos
                    Exit Do
                ElseIf Mid(sText, iPos - 1, 1) = " " Then
                    fn_InStrService = iPos
                    Exit Do
                End If
            End If
            ' Moving one past the rejected match means "GR" in "GRX GR" skips the hit at 1 and is
            ' found at 5.
            iStart = iPos + 1

        Loop
    End Function
    Function fn_service_units(ByVal iPos As Integer, ByVal s As String) As Integer


        Dim iUnits, iUnitsPos, iStringPos As Integer

        '15/05/2008 reversed in-line conditions to cope with Bracket after space
        iUnitsPos = InStr(iPos, s, "(")
        ' The units count is read only when "(" lies after the code and before the next space. In
        ' "GR BATH(12) X" with iPos 4, "(" is at 8 and the space at 12, so the digits "12" give 12
        ' units. Any other layout, such as "BATH (2)", counts as 1 unit.
        iStringPos = InStr(iPos, s, " ")


        If iUnitsPos > iPos And iStringPos > iPos And iUnitsPos < iStringPos Then
            iUnitsPos = iUnitsPos + 1
            iUnits = 0
            ' Digits are accumulated until the first non-digit, so "(3)" gives 3 and "()" gives 0.
            Do While IsNumeric(Mid(s, iUnitsPos, 1))
                iUnits = iUnits * 10 + CInt(Mid(s, iUnitsPos, 1))
                iUnitsPos = iUnitsPos + 1
            Loop
            Return iUnits
        Else
            Return 1
        End If

    End Function

    Function fn_load_services() As Boolean

        ' to reduce number of times we hit the db to get number of units for each service
        'table
        ' Else our little array will rain indexerrors.
        Dim dtrService As OleDb.OleDbDataReader
        Dim iCounter As Integer

        dtrService = fn_select("select count(srv_code) from tblservice")
        dtrService.Read()
        ' The count query sizes the array first so that the filling loop below can index by
        ' position. The upper bound equals the number of services, which leaves the usual trailing
        ' spare slot.
        ReDim gBk.avServices(dtrService.Item(0))
        dtrService.Close()

        dtrService = fn_select("select * from tblservice order by srv_position")
        iCounter = 0
        Do While dtrService.Read
            ' The pickup and dropoff service numbers are remembered while loading, so later
            ' inserts can add those rows without another lookup.
            If dtrService.Item("srv_code") = C_SERVICE_PICKUP Then gBk.iPickupSrvNo = dtrService.Item("srv_no")
            If dtrService.Item("srv_code") = C_SERVICE_DROPOFF Then gBk.iDropoffSrvNo = dtrService.Item("srv_no")
            gBk.avServices(iCounter).srv_no = dtrService.Item("srv_no")
            gBk.avServices(iCounter).srv_code = dtrService.Item("srv_code")
            gBk.avServices(iCounter).srv_desc = dtrService.Item("srv_desc")
            gBk.avServices(iCounter).srv_bk_type = dtrService.Item("srv_bk_type")
            gBk.avServices(iCounter).srv_bill_type = dtrService.Item("srv_bill_type")
            gBk.avServices(iCounter).srv_inactive = dtrService.Item("srv_inactive")
            gBk.avServices(iCounter).srv_vat_percentage = dtrService.Item("srv_vat_percentage")
            gBk.avServices(iCounter).srv_vat2_percentage = dtrService.Item("srv_vat2_percentage")
            iCounter += 1

        Loop

        dtrService.Close()

        Return True


    End Function

    Function fn_load_runs() As Boolean

        Dim dtrTemp As OleDb.OleDbDataReader
        Dim iCounter As Integer

        ' The count uses the same join and inactive filter as the fill query below, so the array
        ' matches the rows that will be read.
        dtrTemp = fn_select("select count(run_code) as x from tblrun, tblrunspec where run_no=rsp_run_no and run_inactive<>'Y'")
        dtrTemp.Read()
        ReDim gBk.avRuns(dtrTemp.Item("x"))
        dtrTemp.Close()

        dtrTemp = fn_select("select * from tblrun, tblrunspec where run_no=rsp_run_no and run_inactive<>'Y' order by run_code")
        iCounter = 0
        Do While dtrTemp.Read

            gBk.avRuns(iCounter).run_no = dtrTemp.Item("run_no")
            gBk.avRuns(iCounter).run_code = dtrTemp.Item("run_code")
            gBk.avRuns(iCounter).run_max_no = dtrTemp.Item("run_max_no")
            ' The spec number comes from tblrunspec through the join, not from tblrun.
            gBk.avRuns(iCounter).run_spec_no = dtrTemp.Item("rsp_spec_no")
            gBk.avRuns(iCounter).run_rs_no = dtrTemp.Item("run_rs_no")
            gBk.avRuns(iCounter).run_rt_no = dtrTemp.Item("run_rt_no")
            iCounter = iCounter + 1

        Loop
        dtrTemp.Close()
        Return True


    End Function


    Function fn_get_custbal(ByVal ipCustId As Integer, ByVal ipBkNo As Integer) As Double

        Dim dbUnpaid As Double
        Dim dtrUnpaid As OleDb.OleDbDataReader
        Dim tmpSQL As String

        dbUnpaid = 0.0

        ' Sums the outstanding amounts on this customer's other bookings that have started by
        ' today, leaving out statuses P and S.
        tmpSQL = "select sum(bk_amt_outstanding) as unpaid_total from tblbooking  " & _
                 "where bk_cust_no = " & ipCustId & " and bk_start_date <=  " & fn_SQLdate(Today.Date) & " and bk_status<>'P' and bk_status<>'S' " & _
                 " and bk_amt_outstanding <> 0 and bk_no <> " & ipBkNo
        ' With the preference off, bookings with status C or N are also left out. With it on, they
        ' stay in, and a second row adds C and N bookings that start after today.
        If gPrefs(120) <> "Y" Then 'if not checked
            tmpSQL &= " and bk_status<>'C' and bk_status<>'N' " 'not confirmed or non paying
        Else
            tmpSQL &= " union all " & "select sum(bk_amt_outstanding) from tblbooking  " & _
                     "where bk_cust_no = " & ipCustId & " and bk_start_date >  " & fn_SQLdate(Today.Date) & " and bk_status in ('C','N') " & _
                     " and bk_amt_outstanding <> 0 and bk_no <> " & ipBkNo 'all paying alerts from the future
        End If

        dtrUnpaid = fn_select(tmpSQL)

        ' UNION ALL can return two rows; both are read under the first select's column name,
        ' unpaid_total. A NULL sum, when no rows qualify, adds nothing.
        Do While dtrUnpaid.Read()
            If Not IsDBNull(dtrUnpaid("unpaid_total")) Then dbUnpaid += dtrUnpaid("unpaid_total")
        Loop
        dtrUnpaid.Close()

        Return dbUnpaid

    End Function



    Public Sub pr_insert_services(ByVal iBkNo As Integer, ByVal iPetno As Integer)


        Dim iPetIX, iSrvIX, iUnits As Integer
        Dim sSrvCodes, sPeak As String
        Dim sSrvCode As String
        Dim iPos As Integer
        Dim dDate As Date


        For iPetIX = 0 To UBound(gBk.aPets) - 1
            If gBk.aPets(iPetIX).iPetno = iPetno Then
                Exit For
            End If
        Next

        ' Each service day of the pet carries a string of service codes. Every known service code
        ' found in it as a whole token becomes one tblserviceitem row with its parsed unit count.
        ' Only the first occurrence of each code is searched, so a repeated code produces a single
        ' row.
        For iSrvIX = 0 To UBound(gBk.aPets(iPetIX).aServices) - 1

            For iCounter = 0 To UBound(gBk.avServices) - 1
                sSrvCodes = gBk.aPets(iPetIX).aServices(iSrvIX).sSrvCodes
                iPos = fn_InStrService(1, sSrvCodes, gBk.avServices(iCounter).srv_code)
                If iPos > 0 Then
                    iUnits = fn_service_units(iPos, sSrvCodes)
                    dDate = gBk.aPets(iPetIX).aServices(iSrvIX).dDate
                    sPeak = gBk.aPets(iPetIX).aServices(iSrvIX).sPeak
                    fn_sql_write("insert into tblserviceitem (si_bk_no, si_srv_no, si_pet_no, si_date, si_units, si_peak) " & _
                        "values (" & iBkNo & ",'" & fn_Quotes(CStr(gBk.avServices(iCounter).srv_no)) & "'," & gBk.aPets(iPetIX).iPetno & ", " & fn_SQLdate(dDate) & " ," & iUnits & ",'" & sPeak & "')")
                End If

            Next
            ' Pickup and dropoff are stored as separate items with 1 unit and a blank peak flag.
            ' They use the numbers found in fn_load_services.
            If gBk.aPets(iPetIX).aServices(iSrvIX).iPickupNo > 0 Then
                'insert pickup service
                fn_sql_write("insert into tblserviceitem (si_bk_no, si_srv_no, si_pet_no, si_date, si_units, si_peak) " & _
                             "values (" & iBkNo & "," & gBk.iPickupSrvNo & "," & gBk.aPets(iPetIX).iPetno & ", " & _
                             fn_SQLdate(gBk.aPets(iPetIX).aServices(iSrvIX).dDate) & " , 1,'')")
                ' Preference 134 also creates a schedule task for each pickup or dropoff day.
                If gPrefs(134) = "Y" Then pr_pickup_reminder("Pickup", iBkNo, iPetIX, gBk.aPets(iPetIX).aServices(iSrvIX).dDate) 'control dropdowns => reminder
            End If
            If gBk.aPets(iPetIX).aServices(iSrvIX).iDropoffNo > 0 Then
                fn_sql_write("insert into tblserviceitem (si_bk_no, si_srv_no, si_pet_no, si_date, si_units, si_peak) " & _
                              "values (" & iBkNo & "," & gBk.iDropoffSrvNo & "," & gBk.aPets(iPetIX).iPetno & ", " & _
                              fn_SQLdate(gBk.aPets(iPetIX).aServices(iSrvIX).dDate) & " , 1,'')")
                If gPrefs(134) = "Y" Then pr_pickup_reminder("Dropoff", iBkNo, iPetIX, gBk.aPets(iPetIX).aServices(iSrvIX).dDate) 'control dropdowns => reminder
            End If
        Next

        ' Notes are stored against the service number, so each note's service code is looked up in
        ' avServices by a linear search.
        For iNotesIX = 0 To UBound(gBk.aPets(iPetIX).aNotes) - 1

            If gBk.aPets(iPetIX).aNotes(iNotesIX).sNotes <> "" Then
                For iSrvIX = 0 To UBound(gBk.avServices) - 1 'convert srv_code to srv_no
                    If gBk.aPets(iPetIX).aNotes(iNotesIX).sSrvCode = gBk.avServices(iSrvIX).srv_code Then Exit For
                Next

                fn_sql_write("insert into tblservicenote (sn_bk_no, sn_srv_no, sn_pet_no, sn_notes) " & _
                              "values (" & iBkNo & "," & gBk.avServices(iSrvIX).srv_no & "," & gBk.aPets(iPetIX).iPetno & ",'" & fn_Quotes(gBk.aPets(iPetIX).aNotes(iNotesIX).sNotes) & "')")
            End If
        Next

    End Sub

    Private Sub pr_pickup_reminder(ByVal sPickup As String, iBkNo As Integer, iPetIX As Integer, dDate As Date)
        ' The subject reads, for example, "Pickup Rex (town)", combining the kind, the pet name
        ' and the customer's second address line.
        Dim sSubject = String.Format("{0} {1} ({2})", sPickup, gBk.aPets(iPetIX).sPetName, gBk.sCustAddr2)
        Dim sDescr, sXML As String
        sDescr = ""
        sXML = ""
        ' Description and reminder XML are filled only when preference 143 asks for a reminder;
        ' otherwise both are written as empty strings.
        If gPrefs(143) = "with reminder" Then
            sDescr = "Reminder: " & gPrefs(144)
            sXML = frmXMainToDo.fn_set_reminder_xml(dDate)
        End If

        ' The task starts and ends at the same date-time. AllDay is written as a bare false when
        ' gSQLServer is empty and as a quoted string otherwise. Any kind other than "Dropoff" is
        ' filed under the pickup service number.
        fn_sql_write("insert into tblscheduletask (AllDay" & "," &
                              "Description" & "," &
                              "EndTime" & "," &
                              "StartTime" & "," &
                              "Subject" & "," &
                              "ReminderInfo" & "," &
                              "tsk_bk_no" & "," &
                              "tsk_cust_no" & "," &
                              "tsk_pet_no" & "," &
                              "tsk_srv_no" & ") " &
        "values (" & IIf(gSQLServer = "", "false", "'false'") & ",'" & _
                  fn_Quotes(sDescr) & "', " &
                  fn_SQLdateTime(dDate) & "," &
                  fn_SQLdateTime(dDate) & ",'" &
                  fn_Quotes(sSubject) & "','" &
                  fn_Quotes(sXML) & "'," &
                  iBkNo & "," &
                  gBk.iCustNo & "," &
                  gBk.aPets(iPetIX).iPetno & "," &
                  If(sPickup = "Dropoff", gBk.iDropoffSrvNo, gBk.iPickupSrvNo) & ")")

    End Sub

    Public Sub pr_insert_runs(ByVal iBkNo As Integer, ByVal iPetno As Integer)


        Dim iPetIX, iResIX, iRunNo As Integer
        Dim dDate As Date
        Dim sGap As String
        Dim iPickupNo, iDropoffNo As Integer
        Dim iLastRunNo As Integer = -1
        Dim sPeak As String

        'default date if not given
        If Not gBk.aPets(0).bRuns Then pr_initialise_run_dates("")

        For iPetIX = 0 To UBound(gBk.aPets) - 1
            If gBk.aPets(iPetIX).iPetno = iPetno Then
                Exit For
            End If
        Next


        For iResIX = 0 To UBound(gBk.aPets(iPetIX).aRuns) - 1

            iRunNo = gBk.aPets(iPetIX).aRuns(iResIX).iRun
            dDate = gBk.aPets(iPetIX).aRuns(iResIX).dDate
            sGap = gBk.aPets(iPetIX).aRuns(iResIX).sGap
            ' The gap value is kept only when gBk.sDay is non-empty.
            If gBk.sDay = "" Then sGap = ""
            iPickupNo = gBk.aPets(iPetIX).aRuns(iResIX).iPickupNo
            iDropoffNo = gBk.aPets(iPetIX).aRuns(iResIX).iDropoffNo
            ' Entries without a run are still written, with run -1 and isolated set to 'N', so
            ' every date of the stay has an occupancy row.
            If iRunNo >= 0 Then

                sPeak = IIf(gBk.aPets(iPetIX).bIsolate, "Y", "")
                fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date, ro_bk_no, ro_isolated, ro_ignore, ro_gap, ro_pickup_no, ro_dropoff_no) " & _
                              "values (" & iRunNo & "," & gBk.aPets(iPetIX).iPetno & ", " & fn_SQLdate(dDate) & " ," & iBkNo & ",'" & sPeak & "', '','" & sGap & "'," & iPickupNo & "," & iDropoffNo & ")")
                If dDate <> gBk.aPets(0).dEndDate Then iLastRunNo = iRunNo 'last run excluded for Daycare
            Else
                fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date, ro_bk_no, ro_isolated, ro_ignore, ro_gap, ro_pickup_no, ro_dropoff_no) " & _
                              "values (" & -1 & "," & gBk.aPets(iPetIX).iPetno & ", " & fn_SQLdate(dDate) & " ," & iBkNo & ",'N', '','" & sGap & "'," & iPickupNo & "," & iDropoffNo & ")")

                If dDate <> gBk.aPets(0).dEndDate Then iLastRunNo = -1 'last run excluded for Daycare
            End If

        Next

        ' For stays longer than one day that are not flagged as day bookings, preference 137 frees
        ' the end date when the pet leaves before gTimeThreshold. The end-date row is marked
        ' ignored and moved to the run held on the last earlier date. For example, runs 5, 5 and 7
        ' over three days turn the end-date row into run 5 with ro_ignore set to Y.
        If gBk.aPets(iPetIX).idays > 1 And gBk.sDay <> "Y" Then
            If gPrefs(137) = "Y" AndAlso fn_timeD(gBk.aPets(iPetIX).dEndTime) < CDate(gTimeThreshold) Then
                'ignore conflicts on day-end date
                fn_sql_write("update tblrunoccupancy set ro_ignore = 'Y', ro_run_no = " & iLastRunNo & " where ro_bk_no = " & iBkNo & " and ro_pet_no = " & gBk.aPets(iPetIX).iPetno & " and ro_date = " & fn_SQLdate(gBk.aPets(iPetIX).dEndDate))
            End If
        End If

    End Sub

    Public Sub pr_insert_runcount(ByVal iBkNo As Integer)

        Dim iPetIX, iRunIX, iRuntypeIX, iDaysCount As Integer



        ' The day count is inclusive: a booking from the 1st to the 3rd gives 3 days and therefore
        ' 3 rows per run type.
        iDaysCount = DateDiff(DateInterval.Day, gBk.dStartDate, gBk.dEndDate) + 1

        'ensure count of 1 for existing bookings that were FFW or FFC at initialisation
        If gBk.sStatus = "P" Or gBk.sStatus = "S" Then

            ' For status P or S, every run type that matches a pet's spec number is forced to a
            ' count of 1 before the rows are written.
            For iPetIX = 0 To UBound(gBk.aPets) - 1
                For iRuntypeIX = 0 To UBound(gBk.aRunCount) - 1
                    If gBk.aPets(iPetIX).iSpecNo = gBk.aRunCount(iRuntypeIX).iSpecNo Then
                        gBk.aRunCount(iRuntypeIX).iRunCount = 1
                        Exit For 'runtype found
                    End If
                Next 'runtype
            Next 'pet
        End If
        ' One tblbkrun row is written per run type with a positive count, for each day of the
        ' booking.
        For iRunIX = 0 To UBound(gBk.aRunCount) - 1
            If gBk.aRunCount(iRunIX).iRunCount > 0 Then
                'insert runs for Daycare
                For iDayIX = 0 To iDaysCount - 1
                    fn_sql_write("insert into tblbkrun (br_bk_no, br_spec_no, br_count, br_date, br_rt_no, br_rs_no, br_ignore) " & _
                                 "values (" & iBkNo & "," & gBk.aRunCount(iRunIX).iSpecNo & ", " & gBk.aRunCount(iRunIX).iRunCount & ", " & _
                                 fn_SQLdate(DateAdd(DateInterval.Day, iDayIX, gBk.dStartDate)) & ", " & gBk.aRunCount(iRunIX).iRunType & _
                                 ", " & gBk.aRunCount(iRunIX).iRunSize & ",  '')")
                Next 'day
            End If
        Next 'run

        ' The same end-date rule as in pr_insert_runs, but it uses the booking-level end time and
        ' flags every run-count row on the end date.
        If iDaysCount > 1 And gBk.sDay <> "Y" Then
            If gPrefs(137) = "Y" AndAlso fn_timeD(gBk.dEndTime) < CDate(gTimeThreshold) Then
                'ignore conflicts on day-end date
                fn_sql_write("update tblbkrun set br_ignore = 'Y' where br_bk_no = " & iBkNo & " and br_date = " & fn_SQLdate(gBk.dEndDate))
            End If
        End If

    End Sub

    Public Sub pr_insert_diary(ByVal iBkNo As Integer, ByVal iPetno As Integer)


        Dim iPetIX, iResIX As Integer


        For iPetIX = 0 To UBound(gBk.aPets) - 1
            If gBk.aPets(iPetIX).iPetno = iPetno Then
                Exit For
            End If
        Next

        ' An upper bound below zero means the resource array was never sized, so there is nothing
        ' to write.
        If UBound(gBk.aPets(iPetIX).aResources) < 0 Then Exit Sub
        For iResIX = 0 To UBound(gBk.aPets(iPetIX).aResources) - 1
            ' A start time of 00:00 is treated as no time being set, and that resource gets no
            ' diary entry. Times are stored as HH:mm text.
            If Format(gBk.aPets(iPetIX).aResources(iResIX).dStartTime, "HH:mm") <> "00:00" Then
                fn_sql_write("insert into tbldiary (d_bk_no, d_pet_no, d_start_time, d_end_time, d_date, d_desc, d_resource_no) " & _
                              "values (" & iBkNo & "," & gBk.aPets(iPetIX).iPetno & ",'" & Format(gBk.aPets(iPetIX).aResources(iResIX).dStartTime, "HH:mm") & "','" & _
                               Format(gBk.aPets(iPetIX).aResources(iResIX).dEndTime, "HH:mm") & "', " & fn_SQLdate(gBk.aPets(iPetIX).aResources(iResIX).dDate) & _
                               " ,'" & fn_Quotes(gBk.aPets(iPetIX).aResources(iResIX).sDesc) & "' ," & gBk.aPets(iPetIX).aResources(iResIX).iResourceNo & ")")
            End If
        Next

    End Sub
    Public Sub pr_finish_invitems(ByVal sTable As String)

        ' Drops the table whose name the caller passes in.
        fn_sql_write("drop table " & sTable)

    End Sub
    Private Function fn_per_booking_rate(ByVal iBkNo As Integer, ByVal iSrvNo As Integer, ByVal cRate As Double, _
                                         Optional ByVal dbConn As OleDb.OleDbConnection = Nothing, _
                                         Optional ByVal dbCommRead As OleDb.OleDbCommand = Nothing, _
                                         Optional ByVal dbCommWrite As OleDb.OleDbCommand = Nothing, _
                                         Optional ByVal oleDBTrans As OleDb.OleDbTransaction = Nothing _
                                         ) As Double

        'to calculate % of booking that each servId represents
        'Total Rate/total number of days booked for srvCode

        Dim dtrTemp As OleDb.OleDbDataReader
        Dim iDayCount, iDayTotal As Integer
        Dim sSQL As String

        iDayCount = 0

        ' The share of a rate is the number of distinct dates the service appears on divided by
        ' its total item rows. For example, a rate of 30 over 2 pets for 3 days gives 30 × 3 / 6 =
        ' 15 per item.
        sSQL = "select distinct si_date from tblserviceitem where si_srv_no=" & iSrvNo & " and si_bk_no=" & iBkNo

        ' When a connection is supplied, both reads run through fn_select_thread with the caller's
        ' commands and transaction, instead of the default fn_select.
        If dbConn Is Nothing Then
            dtrTemp = fn_select(sSQL)
        Else
            dtrTemp = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
        End If
        Do While dtrTemp.Read()
            iDayCount = iDayCount + 1
        Loop

        dtrTemp.Close()

        iDayTotal = 0

        sSQL = "select count(si_srv_no) from tblserviceitem where si_srv_no=" & iSrvNo & " and si_bk_no=" & iBkNo
        If dbConn Is Nothing Then
            dtrTemp = fn_select(sSQL)
        Else
            dtrTemp = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
        End If


        If dtrTemp.Read Then iDayTotal = dtrTemp.Item(0)

        dtrTemp.Close()

        ' Returns 0 when the service has no items on the booking, which also avoids dividing by
        ' zero.
        If iDayTotal = 0 Then Return 0

        Return cRate * iDayCount / iDayTotal

    End Function

    Public Sub pr_set_rate_globals()

        Dim dtrTemp As OleDb.OleDbDataReader

        ' All five flags are cleared first, so only bill types that are still on active services
        ' leave a flag set.
        gRateAnimal = False
        gRateCategory = False
        gRateWeight = False
        gRateBreed = False
        gRateRunsize = False
        dtrTemp = fn_select("select distinct srv_bill_type from tblservice where srv_inactive <> 'Y'")
        Do While dtrTemp.Read

            ' Each distinct bill-type code sets its flag; any other code is ignored.
            Select Case dtrTemp.Item(0)
                Case "C" : gRateCategory = True
                Case "B" : gRateBreed = True
                Case "A" : gRateAnimal = True
                Case "R" : gRateRunsize = True
                Case "W" : gRateWeight = True
            End Select
        Loop
        dtrTemp.Close()

    End Sub


End Module

End Namespace
