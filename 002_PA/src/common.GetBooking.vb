' Loads one booking and its linked records from the database into the shared gBk structure, and
' checks for stand-by bookings that could use freed dates. pr_get_booking runs a fixed series of
' queries (booking header, pets, run counts, run nights, discounts, extras, diary resources, club
' days, services, service notes), each filling a part of gBk. Before most sections it calls an
' initialise routine that prepares the arrays the rows are matched into. fn_test_standbys and
' pr_ask_standbys work as a pair: the first finds an overlapping stand-by booking, the second
' offers to open the bookings list filtered to stand-bys.
Imports System.Data.OleDb
Imports System.text.regularexpressions
Imports System.Math
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports System.Windows.Forms


Namespace PA
Partial Public Module common
    
#Region "bookings"

    ''' <summary>
    ''' Fills gBk for booking iBkNo; pass -1 as iPetno to load every pet, or a pet number to load
    ''' only that pet. If either lookup load fails the routine returns at once and leaves gBk as it
    ''' was.
    ''' </summary>
    Public Sub pr_get_booking(ByVal iBkNo As Integer, ByVal iPetno As Integer)

        Dim rdr As OleDbDataReader
        Dim iCount As Integer

        If Not fn_load_services() Then Exit Sub
        If Not fn_load_runs() Then Exit Sub

        '********** booking

        rdr = fn_select("select * from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_no=" & iBkNo)
        rdr.Read()

        With gBk
            .iBkNo = iBkNo
            .iCustNo = rdr("bk_cust_no")
            .sCustTitle = rdr("cust_title")
            .sCustSurname = rdr("cust_surname")
            .sCustAddr2 = rdr("cust_addr2")
            .dStartDate = rdr("bk_start_date")
            .dEndDate = rdr("bk_end_date")
            ' A blank stored time becomes "00:00" so the date-typed field still gets a valid
            ' value.
            .dStartTime = IIf(rdr("bk_start_time") = "", "00:00", rdr("bk_start_time"))
            .dEndTime = IIf(rdr("bk_end_time") = "", "00:00", rdr("bk_end_time"))
            ' Day count is inclusive of both ends: a start of the 1st and an end of the 3rd gives
            ' DateDiff 2, plus 1, so 3 days.
            .idays = DateDiff("d", .dStartDate, .dEndDate) + 1
            .iPickupNo = rdr("bk_pickup_no")
            .iDropOffNo = rdr("bk_dropoff_no")
            .sPickupStatus = rdr("bk_pickup_status")
            .sDropoffStatus = rdr("bk_dropoff_status")
            .sBookingType = fn_bktype(rdr("bk_type"), "")
            .iTrainingNo = rdr("bk_tr_no")
            .iTrainItemNo = rdr("bk_ti_no")
            .iClubNo = rdr("bk_club_no")
            .iEventNo = rdr("bk_ev_no")
            .iEventPlaces = rdr("bk_ev_places")
            .dInvDate = rdr("bk_inv_date")
            .iInvNo = rdr("bk_inv_no")
            .sStatus = rdr("bk_status")
            .sRunLock = rdr("bk_run_lock")
            .sNotes = rdr("bk_memo")
            .sAlloc = rdr("bk_alloc")
            .sDay = rdr("bk_day")
            .sCustom1 = rdr("bk_custom1")
            .sCustom2 = rdr("bk_custom2")
            .sCustom3 = rdr("bk_custom3")
            .sCustom4 = rdr("bk_custom4")
            .sCustom5 = rdr("bk_custom5")
            .sCustom6 = rdr("bk_custom6")
            .sCustom7 = rdr("bk_custom7")
            .sCustom8 = rdr("bk_custom8")
            .sCustom9 = rdr("bk_custom9")
        End With
        rdr.Close()

        ' ReDim takes an upper bound, so ReDim(n) yields n+1 slots; the later loops stop at
        ' UBound-1, so only the first n slots hold pets. A single pet needs bound 1, and a count
        ' of 3 gives slots 0 to 3 with 0 to 2 used.
        If iPetno <> -1 Then
            ReDim gBk.aPets(1)
        Else
            rdr = fn_select("select count(bi_pet_no) from tblbookingitem where bi_bk_no=" & iBkNo)
            rdr.Read()
            iCount = rdr(0)
            rdr.Close()
            ReDim gBk.aPets(iCount)
        End If

        iCount = 0
        rdr = fn_select("select pet_no, pet_spec_no, spec_desc, breed_desc, pet_name, pet_warning, pet_isolate, bi_checkin_date, bi_checkin_time, bi_checkout_date, bi_checkout_time, bi_est_checkin_time, bi_est_checkout_time, bi_heating, bi_medication, bi_groom, bi_groom_date, bi_rs_no, bi_init_in, bi_init_out, pet_groom_notes, pet_groomer, bi_pickup_date, bi_pickup_time, bi_dropoff_date, bi_dropoff_time from tblpet, tblbookingitem, tblspecies, tblbreed where bi_bk_no=" & iBkNo & " and pet_no=bi_pet_no and pet_spec_no=spec_no and pet_breed_no=breed_no ")
        Do While rdr.Read
            ' When one pet was asked for, rows for other pets are skipped and the matching pet
            ' lands in slot 0.
            If iPetno = -1 Or iPetno = rdr("pet_no") Then
                With gBk.aPets(iCount)
                    .iPetno = rdr("pet_no")
                    .iSpecNo = rdr("pet_spec_no")
                    .sSpecDesc = rdr("spec_desc")
                    .sBreedDesc = rdr("breed_desc")
                    .sPetName = rdr("pet_name")
                    .sPetWarning = rdr("pet_warning")
                    .dStartDate = rdr("bi_checkin_date")
                    .dEndDate = rdr("bi_checkout_date")
                    .dStartTime = rdr("bi_est_checkin_time")
                    .dEndTime = rdr("bi_est_checkout_time")
                    .dCheckInTime = IIf(rdr("bi_checkin_time") = "", "00:00", rdr("bi_checkin_time"))
                    .dCheckOutTime = IIf(rdr("bi_checkout_time") = "", "00:00", rdr("bi_checkout_time"))
                    .idays = DateDiff("d", .dStartDate, .dEndDate) + 1
                    .iRunSize = rdr("bi_rs_no")
                    .sInitIn = rdr("bi_init_in")
                    .sInitOut = rdr("bi_init_out")
                    .sPetGroomNotes = rdr("pet_groom_notes")
                    .sPetGroomer = rdr("pet_groomer")
                    .bPickup = Not IsDBNull(rdr("bi_pickup_date"))
                    ' The pickup and dropoff times come from preference entries, not from the
                    ' booking item row; only the date comes from the row.
                    If .bPickup Then
                        .dPickupDate = rdr("bi_pickup_date")
                        .dPickupTime = gPrefs(55)
                    End If
                    .bDropoff = Not IsDBNull(rdr("bi_dropoff_date"))
                    If .bDropoff Then
                        .dDropoffDate = rdr("bi_dropoff_date")
                        .dDropoffTime = gPrefs(56)
                    End If
                    ' Only an exact "Y" sets the flag; any other value clears it.
                    If rdr("pet_isolate") = "Y" Then
                        .bIsolate = True
                    Else
                        .bIsolate = False
                    End If
                    ' A null medication or heating column is read as False before comparing, since
                    ' comparing a DBNull to "Y" would raise an error.
                    If IsDBNull(rdr("bi_medication")) Then
                        .bMedication = False
                    Else
                        If rdr("bi_medication") = "Y" Then
                            .bMedication = True
                        Else
                            .bMedication = False
                        End If
                    End If
                    If IsDBNull(rdr("bi_heating")) Then
                        .bHeating = False
                    Else
                        If rdr("bi_heating") = "Y" Then
                            .bHeating = True
                        Else
                            .bHeating = False
                        End If
                    End If
                    .bGroom = False
                    ' Grooming is flagged only by the code "G".
                    If rdr("bi_groom") = "G" Then .bGroom = True
                End With
                iCount += 1
            End If
        Loop
        rdr.Close()

        ' Each stored run-count row is copied onto the first prepared entry with the same species;
        ' rows for a species with no prepared entry are dropped. A null run type or run size
        ' becomes -1.
        pr_initialise_run_count()
        rdr = fn_select("select br_spec_no, br_count, br_rt_no, br_rs_no from tblbkrun where br_bk_no=" & iBkNo)
        Do While rdr.Read
            For iCount = 0 To UBound(gBk.aRunCount) - 1
                If gBk.aRunCount(iCount).iSpecNo = rdr("br_spec_no") Then
                    gBk.aRunCount(iCount).iRunCount = rdr("br_count")
                    gBk.aRunCount(iCount).iRunType = IIf(IsDBNull(rdr("br_rt_no")), -1, rdr("br_rt_no"))
                    gBk.aRunCount(iCount).iRunSize = IIf(IsDBNull(rdr("br_rs_no")), -1, rdr("br_rs_no"))
                    Exit For
                End If
            Next
        Loop
        rdr.Close()

        '********** runs
        pr_initialise_run_dates("")
        ' Each occupancy row is placed into the run slot of the matching pet whose date equals
        ' ro_date; rows with no matching pet or date slot are ignored, so the run slots must
        ' already cover the booking's dates.
        rdr = fn_select("select ro_pet_no, ro_run_no, ro_date, ro_gap, ro_pickup_no, ro_dropoff_no from tblrunoccupancy where ro_bk_no=" & iBkNo)
        Dim n As Integer
        Do While rdr.Read()
            For iCount = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(iCount).iPetno = rdr("ro_pet_no") Then
                    For n = 0 To UBound(gBk.aPets(iCount).aRuns) - 1
                        If gBk.aPets(iCount).aRuns(n).dDate = rdr("ro_date") Then
                            gBk.aPets(iCount).aRuns(n).iRun = rdr("ro_run_no")
                            gBk.aPets(iCount).aRuns(n).sGap = rdr("ro_gap")
                            gBk.aPets(iCount).aRuns(n).iPickupNo = rdr("ro_pickup_no")
                            gBk.aPets(iCount).aRuns(n).iDropoffNo = rdr("ro_dropoff_no")
                            Exit For
                        End If
                    Next
                    Exit For
                End If
            Next
        Loop
        rdr.Close()

        Dim c As Integer
        Dim d As Integer
        Dim e As Integer

        '********** discounts
        pr_initialise_discounts()
        ' Discounts and extras are copied into consecutive slots from index 0 in reader order, so
        ' the prepared arrays must have at least as many slots as there are rows.
        rdr = fn_select("select disc_srv_no, disc_pet_no, disc_value, srv_code, disc_peak, srv_vat_percentage, srv_vat2_percentage from tbldiscount, tblservice where srv_no=disc_srv_no and disc_bk_no=" & iBkNo)
        c = 0
        Do While rdr.Read
            gBk.aDiscount(c).iSrvNo = rdr("disc_srv_no")
            gBk.aDiscount(c).sSrvCode = rdr("srv_code")
            gBk.aDiscount(c).sPeak = rdr("disc_peak")
            gBk.aDiscount(c).iPetNo = rdr("disc_pet_no")
            gBk.aDiscount(c).dValue = rdr("disc_value")
            gBk.aDiscount(c).dVAT = rdr("srv_vat_percentage")
            gBk.aDiscount(c).dVAT2 = rdr("srv_vat2_percentage")
            c += 1
        Loop
        rdr.Close()

        '********** extras
        pr_initialise_extras()
        rdr = fn_select("select ie_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage from tblinvextra where ie_bk_no=" & iBkNo)
        c = 0
        Do While rdr.Read
            gBk.aExtras(c).iIeNo = rdr("ie_no")
            gBk.aExtras(c).iBkNo = iBkNo
            gBk.aExtras(c).sDesc = rdr("ie_desc")
            gBk.aExtras(c).dPrice = rdr("ie_unit_price")
            gBk.aExtras(c).iQuantity = rdr("ie_quantity")
            gBk.aExtras(c).dTotal = rdr("ie_total")
            gBk.aExtras(c).dVatPercent = rdr("ie_vat_percentage")
            gBk.aExtras(c).dVat2Percent = rdr("ie_vat2_percentage")
            c += 1
        Loop
        rdr.Close()

        pr_initialise_resources()
        ' Rows come in date and start-time order, and each goes to the first resource slot of the
        ' pet whose start time still reads 00:00, so a slot counts as free while its start time is
        ' midnight and the slots fill chronologically.
        rdr = fn_select("select d_pet_no, d_start_time, d_end_time, d_date, d_desc, d_resource_no from tbldiary where d_bk_no=" & gBk.iBkNo & " order by d_date, d_start_time ")
        Do While rdr.Read()
            For iCount = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(iCount).iPetno = rdr("d_pet_no") Then
                    For n = 0 To UBound(gBk.aPets(iCount).aResources) - 1
                        If String.Format("{0:HH:mm}", gBk.aPets(iCount).aResources(n).dStartTime) = "00:00" Then
                            gBk.aPets(iCount).aResources(n).dStartTime = rdr("d_start_time")
                            gBk.aPets(iCount).aResources(n).dEndTime = rdr("d_end_time")
                            gBk.aPets(iCount).aResources(n).dDate = rdr("d_date")
                            gBk.aPets(iCount).aResources(n).sDesc = rdr("d_desc")
                            gBk.aPets(iCount).aResources(n).iResourceNo = rdr("d_resource_no")
                            Exit For
                        End If
                    Next
                End If
            Next
        Loop
        rdr.Close()

        '********** clubs
        rdr = fn_select("select count(cd_date) from tblclubday where cd_bk_no=" & iBkNo)
        rdr.Read()
        gBk.iClubCount = rdr(0)
        ' Same sizing as the pets array: a count of 2 gives slots 0 to 2, with dates filled into 0
        ' and 1 in ascending order.
        ReDim gBk.aClubs(gBk.iClubCount)
        rdr.Close()

        If gBk.iClubCount > 0 Then
            rdr = fn_select("select cd_date from tblclubday where cd_bk_no=" & iBkNo & " order by 1")
            c = 0
            Do While rdr.Read
                gBk.aClubs(c).dDate = rdr("cd_date")
                c += 1
            Loop
            rdr.Close()
        End If

        '********** services
        pr_initialise_service_dates()
        ' Pickup and dropoff service items are left out of the per-day code text; they are shown
        ' through the pickup and dropoff numbers copied from the runs further down.
        rdr = fn_select("select si_pet_no, srv_code, si_date, si_units from tblservice, tblserviceitem where si_bk_no=" & iBkNo & " and srv_code<>'PICKUP' and srv_code<>'DROPOFF' and si_srv_no=srv_no ")
        Do While rdr.Read
            For c = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(c).iPetno = rdr("si_pet_no") Then
                    For d = 0 To UBound(gBk.aPets(c).aServices) - 1
                        If gBk.aPets(c).aServices(d).dDate = rdr("si_date") Then
                            ' Codes are appended to the day's text with two trailing spaces, and a
                            ' unit count above 1 is shown in brackets: codes WALK with 1 unit and
                            ' BATH with 2 give "WALK  BATH(2)  ".
                            If rdr("si_units") = 0 Or rdr("si_units") = 1 Then
                                gBk.aPets(c).aServices(d).sSrvCodes &= rdr("srv_code") & "  "
                            Else
                                gBk.aPets(c).aServices(d).sSrvCodes &= rdr("srv_code") & "(" & rdr("si_units") & ")  "
                            End If
                            Exit For
                        End If
                    Next
                    Exit For
                End If
            Next
        Loop
        rdr.Close()


        ' Copies each run night's pickup and dropoff numbers onto the service day with the same
        ' date for the same pet, so this must run after both the runs and the services are loaded.
        For c = 0 To UBound(gBk.aPets) - 1
            For d = 0 To UBound(gBk.aPets(c).aServices) - 1
                For e = 0 To UBound(gBk.aPets(c).aRuns) - 1
                    If gBk.aPets(c).aServices(d).dDate = gBk.aPets(c).aRuns(e).dDate Then
                        gBk.aPets(c).aServices(d).iPickupNo = gBk.aPets(c).aRuns(e).iPickupNo
                        gBk.aPets(c).aServices(d).iDropoffNo = gBk.aPets(c).aRuns(e).iDropoffNo
                    End If
                Next
            Next
        Next

        '********** service notes
        pr_initialise_service_notes()
        ' A note is stored only if the pet already has a prepared note slot with that service
        ' code; other notes are dropped.
        rdr = fn_select("select sn_pet_no, srv_code, sn_notes from tblservicenote, tblservice where sn_bk_no=" & iBkNo & " and sn_srv_no=srv_no")
        Do While rdr.Read
            For c = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(c).iPetno = rdr("sn_pet_no") Then
                    For d = 0 To UBound(gBk.aPets(c).aNotes) - 1
                        If gBk.aPets(c).aNotes(d).sSrvCode = rdr("srv_code") Then
                            gBk.aPets(c).aNotes(d).sNotes = rdr("sn_notes")
                            Exit For
                        End If
                    Next
                    Exit For
                End If
            Next
        Loop
        rdr.Close()

    End Sub

    ''' <summary>
    ''' Returns True if booking lBkNo overlaps another booking of the same type that has status 'S',
    ''' where both end today or later. On a match the ByRef dates are set; otherwise they keep their
    ''' incoming values.
    ''' </summary>
    Public Function fn_test_standbys(ByVal lBkNo As Integer, ByRef sStartDate As Date, ByRef sEndDate As Date) As Boolean

        Dim rdr As OleDbDataReader

        fn_test_standbys = False
        ' Alias a is the given booking, b a candidate stand-by; the ranges overlap when b starts
        ' on or before a's end and ends on or after a's start, so a 10th–15th booking and a
        ' 14th–20th stand-by match. The start date returned comes from a and the end date from b;
        ' only the first row read is used.
        rdr = fn_select("select a.bk_start_date, b.bk_end_date from tblbooking a, tblbooking b where a.bk_no=" & lBkNo & " and a.bk_end_date >= " & fn_SQLdate(Today) & " and b.bk_end_date >= " & fn_SQLdate(Today) & " and a.bk_no <> b.bk_no and b.bk_status = 'S' and a.bk_type = b.bk_type and b.bk_start_date <= a.bk_end_date and b.bk_end_date >= a.bk_start_date")
        If rdr.Read Then
            fn_test_standbys = True
            sStartDate = rdr("bk_start_date")
            sEndDate = rdr("bk_end_date")
        End If
        rdr.Close()

    End Function

    Public Sub pr_ask_standbys(ByVal sStartDate As Date, ByVal sEndDate As Date)

        ' Users without stand-by access get no prompt; the False argument is passed unchanged to
        ' the access check.
        If Not fn_access_allowed(access_index.C_ACCESS_STANDBY, False) Then Exit Sub

        If MsgBox("There may now be availability for stand-by customers." & vbNewLine & "Would you like to view current stand-by bookings ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' The bookings view is opened first, then the status buttons are set so only the
            ' stand-by filter stays checked.
            frmXMainMDI.bookings_LinkClicked(Nothing, Nothing)

            frmXMainFiling.btnBookings.Checked = False
            frmXMainFiling.btnCancelled.Checked = False
            frmXMainFiling.btnConfirmed.Checked = False
            frmXMainFiling.btnNoShow.Checked = False
            frmXMainFiling.btnProvisional.Checked = False
            frmXMainFiling.btnStandBy.Checked = True

        End If

    End Sub

#End Region

End Module
End Namespace
