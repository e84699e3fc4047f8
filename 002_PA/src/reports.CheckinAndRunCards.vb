' Builds, fills and shows the DevExpress reports for events, stand-by lists, check-in and
' check-out lists, socialisation and photo lists, run cards and medication charts. Most
' pr_runreport_ routines follow the same order: an access check, pr_check_report_options, creating
' the report, applying printer, margins and logo, setting parameters, binding data from SQL text
' built by the fn_sql_ helpers or fn_checkin_sql through fn_select_da, setting the email
' recipient, translating, then CreateDocument and pr_show_report with the caller's sAction. Dates
' are written into the SQL through fn_SQLdate. Shared state lives in globals such as gPrinter,
' gTranslate, gTimestamp and the booking, customer and pet number lists filled by the
' all-run-cards routine.
Imports System.Data.OleDb
Imports System.Math

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace PA
Partial Module reports

    ''' <summary>
    ''' These names are passed to pr_check_report_options and pr_show_report, and C_REPORT_CLUBS and
    ''' C_REPORT_EVENTS also serve as booking-type values that fn_checkin_sql compares against
    ''' sBkType.
    ''' </summary>
    Public Const C_REPORT_CLUBS As String = "Clubs"
    Public Const C_REPORT_EVENTS As String = "Events"
    Public Const C_REPORT_MEDIC_CHART As String = "Medication Chart"
    Public Const C_REPORT_RUN_CARDS As String = "Run Cards"
    Public Const C_REPORT_STANDBY As String = "Stand By"

    ''' <summary>
    ''' Lists a single day's events for event number iEvNo: the start and end parameters and the SQL
    ''' date range are both dDate.
    ''' </summary>
    Public Sub pr_runreport_events(iEvNo As Integer, dDate As Date, sAction As String)
        Dim rpt As XtraEvents
        Dim sRptname As String = C_REPORT_EVENTS

        ' When access is refused the routine returns before any report object is created, so
        ' nothing is shown.
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_EVENTS, True) Then Exit Sub

        pr_check_report_options(sRptname)

        rpt = New XtraEvents
        If gPrinter <> "" Then rpt.PrinterName = gPrinter

        rpt.Margins = fn_report_margins(rpt)

        pr_report_logo(rpt.logo, CInt(rpt.lblTitle.WidthF)) 'Scale the logo to fit the width of the lblTitle

        rpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        ' The parameters are filled in code below, so the viewer is told not to prompt for them.
        rpt.RequestParameters = False

        rpt.param_start_date.Value = dDate
        rpt.param_end_date.Value = dDate


        ' The data source is cleared before the new adapter is assigned, and the DataMember is
        ' then reassigned so the report picks up the new binding.
        rpt.DataSource = Nothing
        rpt.DataSource = fn_select_da(fn_sql_events(dDate, dDate, iEvNo))
        rpt.DataMember = rpt.DataMember ' to ensure datasource does get set

        ' Zeros are passed for booking, customer and pet numbers, the same argument order that the
        ' run card and medication chart use with real numbers.
        pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            pr_translate_report(rpt)
        End If
        rpt.lblTimestamp.Visible = gTimestamp

        ' The document is generated only after data, translation and timestamp visibility are set,
        ' because the rendered pages take on whatever state the report has at this point.
        rpt.CreateDocument()
        pr_show_report("PetAdmin", rpt, C_REPORT_EVENTS, sAction)

    End Sub
    ''' <summary>
    ''' Picks stand-by rows whose period overlaps the requested range, not only those that fall
    ''' inside it: the end must be on or after dStartDate and the start on or before dEndDate.
    ''' Example: a stand-by from 3 to 10 March and a range from 8 to 15 March gives 10 &gt;= 8 and 3
    ''' &lt;= 15, so the row is included. Rows are ordered by start date.
    ''' </summary>
    Public Function fn_sql_standby(dStartDate As Date, dEndDate As Date) As String
        fn_sql_standby = "select cust_no, cust_surname, cust_telno_home, sb_startdate, sb_enddate, " &
                            "spec_desc, sb_number, sb_requestdate from tblcustomer, tblstandby, tblspecies " &
                            "where sb_cust_no=cust_no and sb_spec_no=spec_no " &
                            "and sb_enddate >= " & fn_SQLdate(dStartDate) & " and sb_startdate <= " &
                             fn_SQLdate(dEndDate) & " order by sb_startdate"
    End Function
    Public Sub pr_runreport_standby(dStart As Date, dEnd As Date, sAction As String)
        Dim rpt As XtraStandBy

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_STANDBY, True) Then Exit Sub

        pr_check_report_options(C_REPORT_STANDBY)

        rpt = New XtraStandBy
        If gPrinter <> "" Then rpt.PrinterName = gPrinter

        rpt.Margins = fn_report_margins(rpt)

        pr_report_logo(rpt.logo, CInt(rpt.lblTitle.WidthF)) 'Scale the logo to fit the width of the lblTitle

        rpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        rpt.RequestParameters = False
        rpt.param_from.Value = dStart
        rpt.param_to.Value = dEnd

        rpt.DataSource = Nothing
        ' If both dates are 1/1/1970, no range was chosen and the query is widened from 1900-01-01
        ' to 2100-01-01, so every stand-by is listed. The report parameters still hold the 1970
        ' values.
        If dStart = #1/1/1970# And dEnd = #1/1/1970# Then
            rpt.DataSource = fn_select_da(fn_sql_standby(CDate("1900-01-01"), CDate("2100-01-01")))
        Else
            rpt.DataSource = fn_select_da(fn_sql_standby(dStart, dEnd))
        End If


        rpt.DataMember = rpt.DataMember ' to ensure datasource does get set

        pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            pr_translate_report(rpt)
        End If
        rpt.lblTimestamp.Visible = gTimestamp

        rpt.CreateDocument()
        pr_show_report("PetAdmin", rpt, "StandBy", sAction)

    End Sub

    ''' <summary>
    ''' Returns SQL for the check-in and check-out lists, with columns aliased to the same names for
    ''' each booking type so one report layout can bind to any of them. sCol names the item date
    ''' column used to filter boarding bookings (bi_checkin_date or bi_checkout_date). sFormat
    ''' decides how cust_name is built. The non-boarding branches do not select run_code or
    ''' run_group.
    ''' </summary>
    Public Function fn_checkin_sql(sBkType As String, dFromDate As Date, dToDate As Date, sCol As String, sFormat As String) As String
        Dim sSQL As String
        Dim sName As String
        Dim sUnion As String

        ' The name is built with '+' concatenation in SQL. Any unmatched format, including the "to
        ' do" passed by the check-out routine, falls through to surname only.
        Select Case sFormat
            Case "Full name with title"
                sName = "cust_title + ' ' + cust_forename + ' ' + cust_surname "

            Case "Full name no title"
                sName = "cust_forename + ' ' + cust_surname "

            Case Else
                sName = "cust_surname "

        End Select

        ' Boarding joins run occupancy on the day given by sCol, so each pet row carries the run
        ' it holds on its arrival or departure day. Occupancy rows flagged ro_gap = 'Y' are left
        ' out, and only the bk_status values '', 'V' and 'O' are included.
        If sBkType = "Boarding" Then


            'no longer fetches cage or cage group from tblbookingitem

            sSQL = "select cust_surname, pet_name, spec_desc, breed_desc, bi_est_checkin_time, " &
                   "bi_est_checkout_time, bi_checkin_time, bi_checkout_time, " &
                   "pet_warning, pet_inventory, run_code, run_group, bk_no, pet_no, bk_gross_amt, " &
                   "bk_amt_outstanding, bk_status, " & sName & " as cust_name, " &
                   "bi_checkin_date, bi_checkout_date, cust_custom6 " &
                   "from tblbreed, tblbooking, tblcustomer, tblpet, tblbookingitem, tblspecies, tblrun, tblrunoccupancy " &
                   "where run_no=ro_run_no and ro_bk_no=bk_no and ro_pet_no=pet_no and ro_date=" & sCol &
                   " and ro_gap <> 'Y' " &
                   "and cust_no=pet_cust_no and pet_spec_no=spec_no and bk_no=bi_bk_no and bk_type='" & fn_dbbktype(sBkType) &
                   "' and pet_no=bi_pet_no " &
                   "and bk_status in ('','V','O') and pet_breed_no=breed_no" &
                   " and " & sCol & " between " & fn_SQLdate(dFromDate) & " and " & fn_SQLdate(dToDate)

            ' The union adds day bookings (bk_day='Y') on every occupancy date in the range that
            ' is not the booking's own sCol date. ro_date is substituted for that date and the
            ' actual times are blanked, so a multi-day day booking appears on each of its days.
            ' Example: a day booking in on 1 June and out on 3 June, with a check-in list for 2
            ' June: the first part misses it because 1 June is outside the range, and the union
            ' returns it with bi_checkin_date = 2 June. Because UNION is used, duplicate rows are
            ' removed.
            sUnion = " union select cust_surname, pet_name, spec_desc, breed_desc, " &
                   "bi_est_checkin_time, bi_est_checkout_time, '' as bi_checkin_time, " &
                   "'' as bi_checkout_time, " &
                   "pet_warning, pet_inventory, run_code, run_group, bk_no, pet_no, bk_gross_amt, " &
                   "bk_amt_outstanding, bk_status, " & sName & " as cust_name, "

            ' The substituted column follows sCol, so the date shown on the list is the occupancy
            ' day for whichever side, check-in or check-out, is being reported.
            If sCol = "bi_checkin_date" Then
                sUnion = sUnion & " ro_date as bi_checkin_date, bi_checkout_date, cust_custom6 "
            Else
                sUnion = sUnion & " bi_checkin_date, ro_date as bi_checkout_date, cust_custom6 "
            End If

            sUnion = sUnion & "from tblbreed, tblbooking, tblcustomer, tblpet, tblbookingitem, tblspecies, tblrun, tblrunoccupancy " &
                    "where run_no=ro_run_no and ro_bk_no=bk_no and ro_pet_no=pet_no and bk_day='Y' " &
                    "and ro_gap <> 'Y' " &
                    "and cust_no=pet_cust_no and pet_spec_no=spec_no and bk_no=bi_bk_no and bk_type='" & fn_dbbktype(sBkType) &
                    "' and pet_no=bi_pet_no " &
                    "and bk_status in ('','V','O') and pet_breed_no=breed_no" &
                    " and ro_date <> " & sCol & " and ro_date between " & fn_SQLdate(dFromDate) & " and " & fn_SQLdate(dToDate)

            sSQL = sSQL & sUnion

        ElseIf sBkType = "Training" Then
            ' Training bookings take time and date from the training-day rows that match both
            ' bk_tr_no and bk_ti_no, and use td_date for both check-in and check-out dates. sCol
            ' plays no part here.
            sSQL = "select cust_surname, pet_name, spec_desc, breed_desc, td_time as bi_est_checkin_time, " &
                   "'' as bi_est_checkout_time, '' as bi_checkin_time, '' as bi_checkout_time," &
                   "pet_warning, pet_inventory, bk_no, pet_no, bk_gross_amt, " &
                   "bk_amt_outstanding, bk_status, " & sName & " as cust_name, " &
                   "td_date as bi_checkin_date, td_date as bi_checkout_date, cust_custom6 " &
                   "from tblbreed, tblbooking, tblcustomer, tblpet, tblbookingitem, tbltrainday, " &
                   "tblspecies where cust_no=pet_cust_no and pet_spec_no=spec_no and bk_no=bi_bk_no and bk_type='" &
                   fn_dbbktype(sBkType) & "' and pet_no=bi_pet_no " &
                   "and bk_status in ('','V','O') and pet_breed_no=breed_no and bk_tr_no=td_tr_no and bk_ti_no=td_ti_no" &
                   " and td_date between " & fn_SQLdate(dFromDate) & " and " & fn_SQLdate(dToDate)

        ElseIf sBkType = C_REPORT_CLUBS Then
            ' Clubs take their dates from the club-day rows linked through cd_bk_no. The club's
            ' club_time becomes the estimated check-in time, and cd_date fills both date columns.
            sSQL = "select cust_surname, pet_name, spec_desc, breed_desc, club_time as bi_est_checkin_time, " &
                   "'' as bi_est_checkout_time, '' as bi_checkin_time, '' as bi_checkout_time," &
                   "pet_warning, pet_inventory, bk_no, pet_no, bk_gross_amt, " &
                   "bk_amt_outstanding, bk_status, " & sName & " as cust_name, " &
                   "cd_date as bi_checkin_date, cd_date as bi_checkout_date, cust_custom6 " &
                   "from tblbreed, tblbooking, tblcustomer, tblpet, tblbookingitem, tblclub, tblclubday, " &
                   "tblspecies where cust_no=pet_cust_no and pet_spec_no=spec_no and bk_no=bi_bk_no and bk_type='" &
                   fn_dbbktype(sBkType) & "' and pet_no=bi_pet_no " &
                   "and bk_status in ('','V','O') and pet_breed_no=breed_no and bk_club_no=club_no and cd_bk_no=bk_no" &
                   " and cd_date between " & fn_SQLdate(dFromDate) & " and " & fn_SQLdate(dToDate)

        ElseIf sBkType = C_REPORT_EVENTS Then
            ' Event bookings have no pet join, so the pet columns are blank strings and pet_no is
            ' 0. The customer is joined directly through bk_cust_no, and both dates come from
            ' ev_date.
            sSQL = "select cust_surname, '' as pet_name, '' as spec_desc, '' as breed_desc, " &
                   "ev_time as bi_est_checkin_time, '' as bi_est_checkout_time, '' as bi_checkin_time, " &
                   "'' as bi_checkout_time,'' as pet_warning, '' as pet_inventory, bk_no, 0 as pet_no, bk_gross_amt, " &
                   "bk_amt_outstanding, bk_status, " & sName & " as cust_name, " &
                   "ev_date as bi_checkin_date, ev_date as bi_checkout_date, cust_custom6 " &
                   "from tblbooking, tblcustomer, tblevent where cust_no=bk_cust_no and bk_type='" &
                   fn_dbbktype(sBkType) & "' and bk_ev_no=ev_no " &
                   "and bk_status in ('','V','O') " &
                   "and ev_date between " & fn_SQLdate(dFromDate) & " and " & fn_SQLdate(dToDate)

        Else
            ' Every other booking type reads its date and start and end times from tbldiary
            ' entries matched on both booking and pet.
            sSQL = "select cust_surname, pet_name, spec_desc, breed_desc, d_start_time as bi_est_checkin_time, " &
                   "d_end_time as bi_est_checkout_time, '' as bi_checkin_time, '' as bi_checkout_time," &
                   "pet_warning, pet_inventory, bk_no, pet_no, bk_gross_amt, " &
                   "bk_amt_outstanding, bk_status, " & sName & " as cust_name, " &
                   "d_date as bi_checkin_date, d_date as bi_checkout_date, cust_custom6 " &
                   "from tblbreed, tblbooking, tblcustomer, tblpet, tbldiary, tblspecies " &
                   "where cust_no=pet_cust_no and pet_spec_no=spec_no and bk_no=d_bk_no and bk_type='" &
                    fn_dbbktype(sBkType) & "' and pet_no=d_pet_no " &
                    "and bk_status in ('','V','O') and pet_breed_no=breed_no" &
                    " and d_date between " & fn_SQLdate(dFromDate) & " and " & fn_SQLdate(dToDate)

        End If

        Return sSQL

    End Function

    ''' <summary>
    ''' Builds the socialisation list without an access check or a data source bound here.
    ''' RequestParameters is True, so the parameter panel stays available in the preview with
    ''' param_date preset to dDate.
    ''' </summary>
    Public Sub pr_runreport_socialisation(dDate As Date, sAction As String)
        Dim rpt As XtraJalriNoSoc

        rpt = New XtraJalriNoSoc


        If gPrinter <> "" Then rpt.PrinterName = gPrinter

        rpt.Margins = fn_report_margins(rpt)

        rpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        rpt.param_date.Value = dDate
        rpt.RequestParameters = True
        ' Hides the direct-print command in the preview's printing system, so output goes through
        ' the preview.
        rpt.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect, DevExpress.XtraPrinting.CommandVisibility.None)
        rpt.lblTimestamp.Visible = gTimestamp

        rpt.CreateDocument()
        pr_show_report("PetAdmin", rpt, "Socialisation", sAction)

    End Sub
    ''' <summary>
    ''' Same setup as the socialisation routine, but for the photo report shown under the name
    ''' "Facebook".
    ''' </summary>
    Public Sub pr_runreport_facebook(dDate As Date, sAction As String)
        Dim rpt As XtraJalriNoPhoto

        rpt = New XtraJalriNoPhoto

        If gPrinter <> "" Then rpt.PrinterName = gPrinter

        rpt.Margins = fn_report_margins(rpt)

        rpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        rpt.param_date.Value = dDate
        rpt.RequestParameters = True
        rpt.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect, DevExpress.XtraPrinting.CommandVisibility.None)
        rpt.lblTimestamp.Visible = gTimestamp

        rpt.CreateDocument()
        pr_show_report("PetAdmin", rpt, "Facebook", sAction)

    End Sub
    ''' <summary>
    ''' The check-in list for one day restores format, amounts, grouping and page-break settings
    ''' from the ini section "Reports_" plus the report's name before building the query.
    ''' </summary>
    Public Sub pr_runreport_checkin(dDate As Date, sBkType As String, sAction As String)
        Dim rpt As XtraCheckIn

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_CHECK_IN, True) Then Exit Sub

        pr_check_report_options("Check In")

        rpt = New XtraCheckIn
        If gPrinter <> "" Then rpt.PrinterName = gPrinter
        rpt.Margins = fn_report_margins(rpt)

        pr_report_logo(rpt.logo, CInt(rpt.lblTitle.WidthF)) 'Scale the logo to fit the width of the lblTitle

        rpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        rpt.check_in_from.Value = dDate
        rpt.check_in_to.Value = dDate
        rpt.param_bk_type.Value = sBkType
        rpt.param_format.Value = fn_ini_read("Reports_" & rpt.Name, "param_format")
        ' The comparison produces a Boolean: only a stored "Y" turns amounts on, and a missing or
        ' different value gives False.
        rpt.param_amounts.Value = fn_ini_read("Reports_" & rpt.Name, "param_amounts") = "Y"
        rpt.param_groupby.Value = fn_ini_read("Reports_" & rpt.Name, "param_groupby")
        rpt.param_page_breaks.Value = fn_ini_read("Reports_" & rpt.Name, "param_page_breaks")

        rpt.DataSource = Nothing
        ' param_format must already hold the saved format at this point, because it is passed to
        ' fn_checkin_sql to choose the cust_name expression. Rows are filtered on bi_checkin_date.
        rpt.DataSource = fn_select_da(fn_checkin_sql(sBkType, dDate, dDate, "bi_checkin_date", CStr(rpt.param_format.Value)))
        rpt.DataMember = rpt.DataMember ' to ensure datasource does get set
        rpt.RequestParameters = False
        rpt.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect, DevExpress.XtraPrinting.CommandVisibility.None)
        pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            pr_translate_report(rpt)
        End If
        rpt.lblTimestamp.Visible = gTimestamp

        rpt.CreateDocument()
        pr_show_report("PetAdmin", rpt, "Check In List", sAction)

    End Sub
    ''' <summary>
    ''' Mirrors the check-in routine but filters on bi_checkout_date and uses the check-out access
    ''' right and parameters.
    ''' </summary>
    Public Sub pr_runreport_checkout(dDate As Date, sBkType As String, sAction As String)
        Dim rpt As XtraCheckOut

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_CHECK_OUT, True) Then Exit Sub

        pr_check_report_options("Check Out")

        rpt = New XtraCheckOut
        If gPrinter <> "" Then rpt.PrinterName = gPrinter
        rpt.Margins = fn_report_margins(rpt)

        pr_report_logo(rpt.logo, CInt(rpt.lblTitle.WidthF)) 'Scale the logo to fit the width of the lblTitle

        rpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        rpt.check_out_from.Value = dDate
        rpt.check_out_to.Value = dDate
        rpt.param_bk_type.Value = sBkType
        rpt.param_format.Value = fn_ini_read("Reports_" & rpt.Name, "param_format")
        rpt.param_amounts.Value = fn_ini_read("Reports_" & rpt.Name, "param_amounts") = "Y"
        rpt.param_groupby.Value = fn_ini_read("Reports_" & rpt.Name, "param_groupby")
        rpt.param_page_breaks.Value = fn_ini_read("Reports_" & rpt.Name, "param_page_breaks")

        rpt.DataSource = Nothing
        ' The format argument is "to do", so cust_name is always surname only here, whatever
        ' param_format was read from the ini file.
        rpt.DataSource = fn_select_da(fn_checkin_sql(sBkType, dDate, dDate, "bi_checkout_date", "to do"))
        rpt.DataMember = rpt.DataMember ' to ensure datasource does get set
        rpt.RequestParameters = False
        rpt.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect, DevExpress.XtraPrinting.CommandVisibility.None)
        pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            pr_translate_report(rpt)
        End If
        rpt.lblTimestamp.Visible = gTimestamp

        rpt.CreateDocument()
        pr_show_report("PetAdmin", rpt, "Check Out List", sAction)

    End Sub
    ''' <summary>
    ''' The inner query returns the booking item, customer, pet, breed, species and run for one
    ''' booking and pet, on the run occupancy row for dDate. The right join to tblvet keeps that row
    ''' even when pet_vet_no matches no vet, in which case the vet columns come back null.
    ''' </summary>
    Private Function fn_sql_runcard(iBkNo As Integer, iPetNo As Integer, dDate As Date) As String
        Dim sSQL As String

        sSQL = "select * from tblvet right join ( select * from tblbooking, tblbookingitem, " &
            "tblcustomer, tblpet, tblbreed, tblspecies, tblrunoccupancy, tblrun " &
            "where bk_no=bi_bk_no and bk_no= " & iBkNo &
            " and bk_cust_no=cust_no and bi_pet_no=pet_no and pet_no = " & iPetNo & " and pet_spec_no=spec_no" &
            " and pet_breed_no=breed_no and run_no=ro_run_no and ro_date=" &
            fn_SQLdate(dDate) & " and ro_pet_no=pet_no and ro_bk_no=bk_no ) x on tblvet.vet_no = x.pet_vet_no"

        Return sSQL
    End Function
    ''' <summary>
    ''' Prints one run card for a single booking and pet, using the run the pet occupies on dDate.
    ''' </summary>
    Public Sub pr_runreport_runcard(iBkNo As Integer, iCustNo As Integer, iPetNo As Integer, dDate As Date, sAction As String)
        Dim rpt As XtraRunCard

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_RUN_CARDS, True) Then Exit Sub

        pr_check_report_options(C_REPORT_RUN_CARDS)

        rpt = New XtraRunCard

        If gPrinter <> "" Then rpt.PrinterName = gPrinter

        rpt.Margins = fn_report_margins(rpt)

        pr_report_logo(rpt.logo, CInt(rpt.lblTitle.WidthF)) 'Scale the logo to fit the width of the lblTitle

        rpt.DefaultPrinterSettingsUsing.UsePaperKind = True

        rpt.param_bk_no.Value = iBkNo
        rpt.param_pet_no.Value = iPetNo
        ' The parameters are set in code and hidden, so the preview offers no way to change them.
        rpt.param_bk_no.Visible = False
        rpt.param_pet_no.Visible = False

        rpt.DataSource = Nothing
        rpt.DataSource = fn_select_da(fn_sql_runcard(iBkNo, iPetNo, dDate))
        rpt.DataMember = rpt.DataMember ' to ensure datasource does get set

        ' Unlike the list reports, this passes its own booking, customer and pet numbers so the
        ' email recipient is tied to this card.
        pr_set_email_recipient(iBkNo, iCustNo, iPetNo)

        If gTranslate Then
            pr_translate_report(rpt)
        End If
        rpt.lblTimestamp.Visible = gTimestamp

        rpt.CreateDocument()
        pr_show_report("PetAdmin", rpt, "Run Card", sAction)

    End Sub
    ''' <summary>
    ''' Builds one run card per boarding booking item ('B') whose booking starts on dDate, in
    ''' surname order, and joins all the cards into one document for a single preview.
    ''' </summary>
    Public Sub pr_runreport_runcard_all(dDate As Date, sAction As String)
        Dim rsBookings As OleDbDataReader

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_RUN_CARDS, True) Then Exit Sub
        Dim rptAll As XtraRunCard = Nothing
        Dim rptSingle As XtraRunCard = Nothing
        pr_check_report_options(C_REPORT_RUN_CARDS)


        rsBookings = fn_select_nested("select * from tblbookingitem, tblbooking, tblcustomer where " &
                                      "bk_no=bi_bk_no and cust_no=bk_cust_no and bk_status in ('','V','O') " &
                                      "and bk_start_date = " & fn_SQLdate(dDate) &
                                      " and bk_type='B' order by cust_surname")

        ' Each pass creates a full report for one pet, because every card needs its own data
        ' source and generated pages before those pages can be merged.
        While rsBookings.Read

            rptSingle = New XtraRunCard()

            rptSingle.Margins = fn_report_margins(rptSingle)

            pr_report_logo(rptSingle.logo, CInt(rptSingle.lblTitle.WidthF)) 'Scale the logo to fit the width of the lblTitle

            rptSingle.DefaultPrinterSettingsUsing.UsePaperKind = True

            rptSingle.param_bk_no.Value = rsBookings("bk_no")
            rptSingle.param_pet_no.Value = rsBookings("bi_pet_no")
            rptSingle.param_bk_no.Visible = False
            rptSingle.param_pet_no.Visible = False


            rptSingle.DataSource = Nothing
            ' The occupancy date used for the card is the item's bi_checkin_date, not dDate, so
            ' each card shows the run held on that pet's check-in day.
            rptSingle.DataSource = fn_select_da(fn_sql_runcard(CInt(rsBookings("bk_no")), CInt(rsBookings("bi_pet_no")), CDate(rsBookings("bi_checkin_date"))))
            rptSingle.DataMember = rptSingle.DataMember ' to ensure datasource does get set

            ' The booking, customer and pet numbers are appended to the global lists in the same
            ' order as the cards are added.
            gBkNoList.Add(rsBookings("bk_no"))
            gCustNoList.Add(rsBookings("bk_cust_no"))
            gPetNoList.Add(rsBookings("bi_pet_no"))

            If gTranslate Then
                pr_translate_report(rptSingle)
            End If
            rptSingle.lblTimestamp.Visible = gTimestamp
            If gPrinter <> "" Then rptSingle.PrinterName = gPrinter

            rptSingle.CreateDocument()
            ' pr_get_report_defaults is called after CreateDocument for each card.
            pr_get_report_defaults("PetAdmin", rptSingle.Name, rptSingle)
            ' The first card becomes the container, and later cards only contribute their pages.
            ' The combined document therefore keeps the first card's settings, such as margins and
            ' printer.
            If rptAll Is Nothing Then
                rptAll = rptSingle
            Else
                rptAll.Pages.AddRange(rptSingle.Pages)
            End If

        End While
        ' The reader is closed after the loop. The email recipient is then reset to zeros, since
        ' the combined report covers many bookings.
        rsBookings.Close()

        pr_set_email_recipient(0, 0, 0)

        ' If no booking matched, rptAll stays Nothing and no preview is shown.
        If rptAll IsNot Nothing Then
            pr_show_report("PetAdmin", rptAll, "Run Card (all)", sAction)
        End If

    End Sub
    ''' <summary>
    ''' Returns one row per occupancy day times per medication row of the pet, for booking items
    ''' flagged bi_medication='Y'. Medication rows are matched on pet only, not on booking. Example:
    ''' three occupancy days and two medication rows give six rows.
    ''' </summary>
    Private Function fn_sql_medic_chart(iBkNo As Integer, iPetNo As Integer) As String
        Dim sSQL As String

        sSQL = "select spec_no, spec_desc, cust_surname, pet_name, breed_desc, pet_petcolour, run_code, pet_no, " &
                "ro_date, cust_telno_home, cust_telno_work, cust_telno_mobile, cust_telno_mobile2, " &
                "bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time, " &
                "pm_medic_am, pm_medic_noon, pm_medic_pm, pm_medic_night, pm_medic_notes, " &
                "pm_frequency, pm_dates, pm_start_date, pm_end_date, pet_sex, pet_dob " &
                "from tblbooking, tblpet, tblbookingitem, tblrunoccupancy, tblspecies, " &
                "tblcustomer, tblbreed, tblrun, tblpetmedic " &
                "where bk_cust_no=cust_no and pet_no=bi_pet_no and bi_bk_no=bk_no and bk_status in ('','V','O') " &
                "and bk_type='B' and pet_spec_no=spec_no and pet_breed_no=breed_no and ro_bk_no=bk_no " &
                "and ro_pet_no=pet_no and ro_run_no=run_no and ro_gap <> 'Y' and bi_bk_no=" & iBkNo &
                " and bi_pet_no=" & iPetNo & " and bi_medication='Y' and pm_pet_no=pet_no "

        ' The second sort key is applied only when gSQLServer is empty. Otherwise rows are ordered
        ' by ro_date alone.
        If gSQLServer = "" Then
            sSQL = sSQL & " order by ro_date, pm_medic_notes" ' sort so "Add Subsequent" comes out in order of entry
        Else
            sSQL = sSQL & " order by ro_date"
        End If

        Return sSQL
    End Function
    ''' <summary>
    ''' When sPetName is empty, the name is looked up by pet number for the title. If no pet row is
    ''' found, the title ends with an empty name.
    ''' </summary>
    Public Sub pr_runreport_medic_chart(iBkNo As Integer, iCustNo As Integer, iPetNo As Integer, sPetName As String, sAction As String)
        Dim rpt As XtraMedicChart
        Dim rs As OleDbDataReader

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_MEDIC_CHART, True) Then Exit Sub

        pr_check_report_options(C_REPORT_MEDIC_CHART)

        rpt = New XtraMedicChart

        If gPrinter <> "" Then rpt.PrinterName = gPrinter

        rpt.Margins = fn_report_margins(rpt)

        pr_report_logo(rpt.logo, CInt(rpt.lblTitle.WidthF)) 'Scale the logo to fit the width of the lblTitle


        rpt.DefaultPrinterSettingsUsing.UsePaperKind = True

        If sPetName = "" Then
            rs = fn_select("select pet_name from tblpet where pet_no=" & iPetNo)
            If rs.Read Then
                sPetName = CStr(rs("pet_name"))
            End If
            rs.Close()
        End If
        ' The chart's footer text comes from the system value MEDICATION_TEXT, and the label is
        ' hidden when that value is empty so no blank space is printed.
        rpt.lblMedicationText.Text = fn_GetSystemValue("MEDICATION_TEXT")
        If rpt.lblMedicationText.Text = "" Then rpt.lblMedicationText.Visible = False

        rpt.lblTitle.Text = "Medication Chart for " & sPetName

        rpt.param_bk_no.Value = iBkNo
        rpt.param_pet_no.Value = iPetNo
        rpt.param_bk_no.Visible = False
        rpt.param_pet_no.Visible = False

        rpt.DataSource = Nothing
        ' Booking and pet are filtered inside the SQL itself. The hidden parameters above only
        ' carry the same numbers into the report.
        rpt.DataSource = fn_select_da(fn_sql_medic_chart(iBkNo, iPetNo))

        rpt.DataMember = rpt.DataMember ' to ensure datasource does get set

        pr_set_email_recipient(iBkNo, iCustNo, iPetNo)

        If gTranslate Then
            pr_translate_report(rpt)
        End If
        rpt.lblTimestamp.Visible = gTimestamp

        rpt.CreateDocument()
        pr_show_report("PetAdmin", rpt, C_REPORT_MEDIC_CHART, sAction)

    End Sub

End Module
End Namespace
