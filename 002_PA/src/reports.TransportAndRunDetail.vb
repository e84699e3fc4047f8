' Builds and displays a family of printed reports. Each pr_runreport_ routine checks access and
' prepares a new report object with printer, margins, logo and paper settings. It then fills the
' report's parameters, binds a data source, optionally translates the report, renders it with
' CreateDocument and passes it to pr_show_report with the caller's action. Most data comes from
' SQL strings assembled here, while the run detail report is bound to an ArrayList that
' fn_run_detail_datasource pivots into one row per run with seven day columns. Per-report choices
' are read with fn_ini_read from a section named "Reports_" plus the report's Name, and the
' module-level globals gPrinter, gTranslate, gTimestamp and gPrefs drive the shared settings.
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler.Reporting
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraPrinting
Imports DevExpress.Data.Filtering

Namespace PA
Partial Public Module reports
    ''' <summary>
    ''' These names are passed to pr_check_report_options and pr_show_report. The transport report
    ''' uses the literal "Pickup/Dropoff" instead, and the run detail report is shown under the
    ''' title "Run Detail" rather than this constant's text.
    ''' </summary>
    Public Const C_REPORT_ADDRESS_BOOK As String = "Address Book"
    Public Const C_REPORT_RUNVIEW_DETAIL As String = "Run View Detail"
    Public Const C_REPORT_RUN_OVERLOAD As String = "Run Overload"
    Public Const C_REPORT_SERVICES As String = "Services"

    ''' <summary>
    ''' Returns SQL that lists each pet occupancy day in the date range with a pickup or dropoff
    ''' service, together with customer address and phone details. Any sType other than "Pickup" is
    ''' treated as dropoff.
    ''' </summary>
    Public Function fn_sql_transport(dStartDate As Date, dEndDate As Date, sType As String) As String
        Dim sFieldTime As String

        If sType = "Pickup" Then
            ' The time does not come from the booking: one preference value is written as a
            ' literal transport_time column on every row.
            sFieldTime = gPrefs(prefENUM.pickupTime)
        Else
            sFieldTime = gPrefs(prefENUM.dropoffTime)
        End If

        ' The right join to tblservicenote keeps occupancy rows that have no note, with null note
        ' columns. Only bookings with status '', 'V' or 'O' and a nonzero pickup or dropoff number
        ' on the occupancy row are included.
        fn_sql_transport = "select * from tblservicenote sn right join ( " &
            "select bk_no, cust_no, pet_no, srv_no, ro_date as transport_date, '" & sFieldTime & "' as transport_time, '' as transport_status, " &
            "cust_title, cust_forename, cust_surname, cust_addr1, cust_addr2, cust_addr2a, cust_addr2b, cust_addr3, cust_postcode, " &
            "cust_telno_home, cust_telno_work, cust_telno_mobile, cust_telno_mobile2, cust_contact_name, cust_contact2_name, cust_contact_telno, cust_contact2_telno, " &
            "pet_name, spec_desc, breed_desc " &
            "from tblcustomer, tblbooking, tblrunoccupancy, tblpet, tblspecies, tblbreed, tblservice " &
            "where pet_cust_no=cust_no and bk_cust_no=cust_no and ro_bk_no=bk_no and bk_status in ('','V','O') and pet_spec_no=spec_no and pet_breed_no=breed_no and ro_pet_no=pet_no  " &
            "and ro_date between " & fn_SQLdate(dStartDate) & " and " & fn_SQLdate(dEndDate) & "  " &
            "and srv_code = " & IIf(sType = "Pickup", "'PICKUP'", "'DROPOFF'") & " and " & IIf(sType = "Pickup", "ro_pickup_no", "ro_dropoff_no") & " > 0 " &
            ") x " &
            "on sn.sn_bk_no = x.bk_no and sn.sn_pet_no = x.pet_no and sn.sn_srv_no = x.srv_no"
    End Function

    ''' <summary>
    ''' Returns SQL that finds run clashes: two occupancy rows on the same date and the same run,
    ''' belonging to pets of different customers. Ignored rows and gap rows are excluded on both
    ''' sides.
    ''' </summary>
    Public Function fn_runoverload_sql(dStartDate As Date, dEndDate As Date, iCustNo As Integer) As String
        Dim sSQL As String

        sSQL = "select ro1.ro_date, spec_desc, run_code, ro1.ro_bk_no as bk_no1, c1.cust_surname as cust_surname1, p1.pet_name as pet_name1, ro2.ro_bk_no as bk_no2, c2.cust_surname as cust_surname2, p2.pet_name as pet_name2 from tblrunoccupancy ro1, tblrunoccupancy ro2, tblspecies, tblrun, tblrunspec, tblcustomer c1, tblpet p1, tblcustomer c2, tblpet p2 " &
               " where ro1.ro_date = ro2.ro_date and ro1.ro_ignore <> 'Y' and ro2.ro_ignore <> 'Y' and ro1.ro_gap <> 'Y' and ro2.ro_gap <> 'Y' " &
               " and ro1.ro_run_no = ro2.ro_run_no " &
               " and ro1.ro_bk_no < ro2.ro_bk_no  "

        ' A customer number of zero or less means all customers. A positive number keeps only
        ' clashes where either side belongs to that customer.
        If iCustNo > 0 Then
            sSQL &= "and (p1.pet_cust_no = " & iCustNo & " or p2.pet_cust_no = " & iCustNo & ") "
        End If

        ' Pets of the same customer sharing a run do not count as overload. "order by 1,2,3" sorts
        ' by column position: date, species, then run code.
        sSQL &= "And p1.pet_cust_no <> p2.pet_cust_no " &
            " And ro1.ro_run_no = run_no " &
            " And ro1.ro_run_no=rsp_run_no And rsp_spec_no = spec_no " &
            " And ro1.ro_pet_no = p1.pet_no " &
            " And ro2.ro_pet_no = p2.pet_no " &
            " And p1.pet_cust_no = c1.cust_no " &
            " And p2.pet_cust_no = c2.cust_no " &
            " And ro1.ro_date between " & fn_SQLdate(dStartDate) & " And " & fn_SQLdate(dEndDate) &
            " order by 1,2,3"

        Return sSQL
    End Function

    Public Sub pr_runreport_runoverload(dStartDate As Date, dEndDate As Date, iCustNo As Integer, sAction As String)
        ' When access is refused the routine returns before any report object is created.
        If fn_access_allowed(access_index.C_ACCESS_RPT_RUN_OVERLOAD, True) = False Then Exit Sub
        Call pr_check_report_options(C_REPORT_RUN_OVERLOAD)
        Dim rep As New XtraRunOverload()
        If gPrinter <> "" Then rep.PrinterName = gPrinter

        ' set margins
        rep.Margins = fn_report_margins(rep)

        ' set company logo
        Call pr_report_logo(rep.logo, rep.lblTitle.WidthF)

        ' set paperkind option
        rep.DefaultPrinterSettingsUsing.UsePaperKind = True

        rep.param_start_date.Value = dStartDate
        rep.param_end_date.Value = dEndDate
        rep.param_cust_no.Value = iCustNo
        ' The parameters only carry values into the report layout; the filtering itself is done by
        ' the SQL built from the same arguments.
        rep.param_cust_no.Visible = False

        ' Turning off RequestParameters stops the viewer from prompting for values that are
        ' already filled in.
        rep.RequestParameters = False
        rep.DataSource = Nothing
        rep.DataSource = fn_select_da(fn_runoverload_sql(dStartDate, dEndDate, iCustNo))
        rep.DataMember = rep.DataMember

        ' Each report routine here calls this with three zeros.
        Call pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            Call pr_translate_report(rep)
        End If

        rep.lblTimestamp.Visible = gTimestamp

        ' The document is rendered here, so translation and timestamp visibility must be set
        ' before this line to appear in the output.
        rep.CreateDocument()

        pr_show_report("PetAdmin", rep, C_REPORT_RUN_OVERLOAD, sAction)
    End Sub



    ''' <summary>
    ''' Same sequence as the overload report, but the data comes from fn_sql_services and the filter
    ''' text is also stored as a report parameter.
    ''' </summary>
    Public Sub pr_runreport_services(dStartDate As Date, dEndDate As Date, sFilter As String, sAction As String)
        If fn_access_allowed(access_index.C_ACCESS_RPT_SERVICES, True) = False Then Exit Sub
        Call pr_check_report_options(C_REPORT_SERVICES)
        Dim rep As New XtraServices()
        If gPrinter <> "" Then rep.PrinterName = gPrinter

        ' set margins
        rep.Margins = fn_report_margins(rep)

        ' set company logo
        Call pr_report_logo(rep.logo, rep.lblTitle.WidthF)

        ' set paperkind option
        rep.DefaultPrinterSettingsUsing.UsePaperKind = True

        rep.param_from.Value = dStartDate
        rep.param_to.Value = dEndDate
        rep.param_filter.Value = sFilter
        ' Grouping and page-break choices persist in the ini file. For example, a report whose
        ' Name is X reads section "Reports_X".
        rep.param_groupby.Value = fn_ini_read("Reports_" & rep.Name, "param_groupby")
        rep.param_page_breaks.Value = fn_ini_read("Reports_" & rep.Name, "param_page_breaks")

        rep.RequestParameters = False
        rep.DataSource = Nothing
        rep.DataSource = fn_select_da(fn_sql_services(dStartDate, dEndDate, sFilter))
        rep.DataMember = rep.DataMember

        Call pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            Call pr_translate_report(rep)
        End If

        rep.lblTimestamp.Visible = gTimestamp

        rep.CreateDocument()
        pr_show_report("PetAdmin", rep, C_REPORT_SERVICES, sAction)
    End Sub

    ''' <summary>
    ''' The same sType drives both the SQL and the displayed param_type. The options key and the
    ''' display title are the fixed "Pickup/Dropoff".
    ''' </summary>
    Public Sub pr_runreport_transport(dStartDate As Date, dEndDate As Date, sType As String, sAction As String)
        If fn_access_allowed(access_index.C_ACCESS_RPT_TRANSPORT, True) = False Then Exit Sub
        Call pr_check_report_options("Pickup/Dropoff")
        Dim rep As New XtraTransport()
        If gPrinter <> "" Then rep.PrinterName = gPrinter

        ' set margins
        rep.Margins = fn_report_margins(rep)

        ' set company logo
        Call pr_report_logo(rep.logo, rep.lblTitle.WidthF)

        ' set paperkind option
        rep.DefaultPrinterSettingsUsing.UsePaperKind = True

        rep.param_from.Value = dStartDate
        rep.param_to.Value = dEndDate
        rep.param_type.Value = sType

        rep.RequestParameters = False
        rep.DataSource = Nothing
        rep.DataSource = fn_select_da(fn_sql_transport(dStartDate, dEndDate, sType))
        rep.DataMember = rep.DataMember

        Call pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            Call pr_translate_report(rep)
        End If

        rep.lblTimestamp.Visible = gTimestamp

        rep.CreateDocument()
        pr_show_report("PetAdmin", rep, "Pickup/Dropoff", sAction)
    End Sub

    Public Sub pr_runreport_quote(arows As ArrayList)

    End Sub

    ''' <summary>
    ''' This report has no parameters and lists every address book row.
    ''' </summary>
    Public Sub pr_runreport_address_book(sAction As String)
        If fn_access_allowed(access_index.C_ACCESS_RPT_ADDRESS_BOOK, True) = False Then Exit Sub
        Call pr_check_report_options(C_REPORT_ADDRESS_BOOK)
        Dim rep As New XtraAddressBook()
        If gPrinter <> "" Then rep.PrinterName = gPrinter

        ' set margins
        rep.Margins = fn_report_margins(rep)

        ' set company logo
        Call pr_report_logo(rep.logo, rep.lblTitle.WidthF)

        ' set paperkind option
        rep.DefaultPrinterSettingsUsing.UsePaperKind = True

        rep.RequestParameters = False
        rep.DataSource = Nothing
        ' abk_name joins title, forename and surname with single spaces.
        rep.DataSource = fn_select_da("Select *, abk_title + ' ' + abk_forename + ' ' + abk_surname as abk_name from tbladdressbook")
        rep.DataMember = rep.DataMember

        Call pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            Call pr_translate_report(rep)
        End If

        rep.lblTimestamp.Visible = gTimestamp

        rep.CreateDocument()
        pr_show_report("PetAdmin", rep, C_REPORT_ADDRESS_BOOK, sAction)
    End Sub

    ''' <summary>
    ''' Builds the run detail rows for seven days starting at dDate, one repRunDetail per species
    ''' and run, with day texts in F1 to F7. One SQL statement is assembled as a union of
    ''' per-species blocks and read in sort order. Rows are merged while the run and species stay
    ''' the same.
    ''' </summary>
    Public Function fn_run_detail_datasource(dDate As Date, cpSpec As common.comboPair, bIncludeUnallocs As Boolean, bIncludesEmpty As Boolean) As ArrayList
        Dim drTemp As OleDb.OleDbDataReader
        Dim i As Integer
        Dim alSpecList As New ArrayList
        alSpecList.Clear()

        ' check if all species were selected
        If cpSpec.Value = -99 Then
            ' A Value of -99 expands to every species in tblspecies, sorted by description;
            ' otherwise only the chosen pair is used.
            drTemp = fn_select("select * from tblspecies order by spec_desc")
            While drTemp.Read() = True
                alSpecList.Add(New common.comboPair(drTemp("spec_no"), drTemp("spec_desc")))
            End While
            drTemp.Close()
        Else
            alSpecList.Add(New common.comboPair(cpSpec.Value, cpSpec.Description))
        End If
        Dim sSQL As String = ""

        ' Each species adds its own block. The blocks are joined with union, which also drops
        ' duplicate rows across blocks.
        For i = 0 To alSpecList.Count - 1
            If sSQL <> "" Then
                sSQL &= " union "
            End If
            ' Allocated stays: runs are linked to the species through tblrunspec, and only booking
            ' type 'B' is included. The window is dDate plus six days, so a start on the 1st
            ' covers the 1st to the 7th.
            sSQL &= "select distinct cust_no, pet_no, cust_surname, pet_name, ro_date, run_code, spec_desc, bi_checkin_date, bi_est_checkin_time, bi_checkout_date, bi_est_checkout_time, bk_day from tblcustomer, tblpet, tblspecies, tblrunoccupancy, tblrun, tblbooking, tblbookingitem, tblrunspec " &
                "where bk_no=bi_bk_no and bk_status in ('','V','O') and ro_gap <> 'Y' and ro_ignore<>'Y' and run_inactive<>'Y' and ro_run_no=run_no and ro_bk_no=bk_no and ro_pet_no=pet_no and run_no=rsp_run_no and bk_cust_no=cust_no and bi_pet_no=pet_no and rsp_spec_no=spec_no and pet_cust_no=cust_no and bk_type = 'B' " &
                "and rsp_spec_no=" & alSpecList(i).Value & " " &
                "and ro_date between " & fn_SQLdate(dDate) & " and " & fn_SQLdate(DateAdd(DateInterval.Day, 6, dDate))

            ' Unallocated stays sit on run -1, so the species is taken from the pet rather than
            ' from tblrunspec.
            If bIncludeUnallocs = True Then
                sSQL &= " union " &
                    "select distinct cust_no, pet_no, cust_surname, pet_name, ro_date, run_code, spec_desc, bi_checkin_date, bi_est_checkin_time, bi_checkout_date, bi_est_checkout_time, bk_day from tblcustomer, tblpet, tblspecies, tblrunoccupancy, tblrun, tblbooking, tblbookingitem " &
                    "where bk_no=bi_bk_no and bk_status in ('','V','O') and ro_gap <> 'Y' and ro_ignore<>'Y' and run_inactive<>'Y' and ro_run_no=run_no and ro_bk_no=bk_no and ro_pet_no=pet_no and run_no=-1 and bk_cust_no=cust_no and bi_pet_no=pet_no and pet_spec_no=spec_no and pet_cust_no=cust_no and bk_type = 'B' " &
                    "and pet_spec_no=" & alSpecList(i).Value & " " &
                    "and ro_date between " & fn_SQLdate(dDate) & " and " & fn_SQLdate(DateAdd(DateInterval.Day, 6, dDate))
            End If

            ' Adds one placeholder per active run of the species, with a null check-in date and
            ' ro_date ten years ahead. This sorts after real dates, and its day offset of about
            ' 3650 matches no Case, so it only guarantees the run gets a row with empty days.
            If bIncludesEmpty = True Then
                sSQL &= " union " &
                    "select distinct 0, 0, '', '', " & fn_SQLdate(DateAdd(DateInterval.Year, 10, dDate)) & ", run_code, spec_desc, null, '', null, '', '' from tblspecies, tblrunspec, tblrun where rsp_spec_no=spec_no and rsp_run_no=run_no and run_inactive<>'Y' and spec_no=" & alSpecList(i).Value
            End If
        Next
        ' The loop below depends on this order: all rows of one species and run must be
        ' consecutive, because a new output row starts whenever either value changes.
        sSQL &=
            " order by spec_desc, run_code, ro_date, cust_surname, pet_name"

        alSpecList.Clear()
        alSpecList = Nothing
        ' The reader variable is reused for the combined query after the species reader was
        ' closed.
        drTemp = fn_select(sSQL)

        Dim sResourceName, sSpecName As Object
        Dim sData As String
        Dim rep As repRunDetail = Nothing
        Dim alRows As New ArrayList
        sResourceName = ""
        sSpecName = ""
        sData = ""
        While drTemp.Read() = True
            ' Placeholder rows from the empty-run block have no check-in date and contribute empty
            ' text.
            If IsDBNull(drTemp("bi_checkin_date")) Then
                sData = ""
            Else
                ' The cell text is "surname, pet name" followed by tags on new lines: [day] for
                ' day bookings, otherwise [in time] on the check-in date and [out time] on the
                ' checkout date.
                sData = drTemp("cust_surname") & ", " & drTemp("pet_name")
                If drTemp("bk_day") = "Y" Then
                    sData &= vbCrLf & " [day]"
                Else
                    If drTemp("ro_date") = drTemp("bi_checkin_date") Then sData &= vbCrLf & " [in " & drTemp("bi_est_checkin_time") & "]"
                    If drTemp("ro_date") = drTemp("bi_checkout_date") Then sData &= vbCrLf & " [out " & drTemp("bi_est_checkout_time") & "]"

                    ' On the day before checkout, when the time threshold is enabled and the
                    ' estimated checkout time is earlier than gTimeThreshold, an abbreviated
                    ' weekday tag is added. For example, checkout at 09:00 against a threshold of
                    ' 10:00 gives +3600 seconds, so the tag is added.
                    If DateDiff(DateInterval.Day, drTemp("ro_date"), drTemp("bi_checkout_date")) = 1 Then
                        If gPrefs(prefENUM.enableTimethreshold) = "Y" Then
                            If DateDiff(DateInterval.Second, CDate(drTemp("bi_est_checkout_time")), CDate(gTimeThreshold)) > 0 Then
                                sData &= vbCrLf & " [out " & WeekdayName(Weekday(drTemp("bi_checkout_date")), True, vbSunday) & "] "
                            End If
                        End If
                    End If
                End If
            End If
            ' Same run and species: the text is appended to the day column for its offset from
            ' dDate, on a new line if the cell already has text. For example, a date two days
            ' after dDate goes to F3.
            If drTemp("run_code") = sResourceName And drTemp("spec_desc") = sSpecName Then
                Select Case DateDiff(DateInterval.Day, dDate, drTemp("ro_date"))
                    Case 0
                        rep.F1 = IIf(rep.F1 = "", sData, rep.F1 & vbCrLf & sData)
                    Case 1
                        rep.F2 = IIf(rep.F2 = "", sData, rep.F2 & vbCrLf & sData)
                    Case 2
                        rep.F3 = IIf(rep.F3 = "", sData, rep.F3 & vbCrLf & sData)
                    Case 3
                        rep.F4 = IIf(rep.F4 = "", sData, rep.F4 & vbCrLf & sData)
                    Case 4
                        rep.F5 = IIf(rep.F5 = "", sData, rep.F5 & vbCrLf & sData)
                    Case 5
                        rep.F6 = IIf(rep.F6 = "", sData, rep.F6 & vbCrLf & sData)
                    Case 6
                        rep.F7 = IIf(rep.F7 = "", sData, rep.F7 & vbCrLf & sData)
                End Select

            Else
                ' A change of run or species closes the current row. On the very first record
                ' nothing is stored yet, because sResourceName is still empty.
                If sResourceName <> "" Then
                    alRows.Add(rep)
                End If
                sResourceName = drTemp("run_code")
                sSpecName = drTemp("spec_desc")
                ' A new row starts with species, run and seven empty day cells, and the current
                ' record is then placed into its day column.
                rep = New repRunDetail(sSpecName, sResourceName, "", "", "", "", "", "", "")


                Select Case DateDiff(DateInterval.Day, dDate, drTemp("ro_date"))
                    Case 0
                        rep.F1 = sData
                    Case 1
                        rep.F2 = sData
                    Case 2
                        rep.F3 = sData
                    Case 3
                        rep.F4 = sData
                    Case 4
                        rep.F5 = sData
                    Case 5
                        rep.F6 = sData
                    Case 6
                        rep.F7 = sData
                End Select

            End If
        End While
        ' The last row is only added here, since no later change triggers it. With no records at
        ' all, an empty list is returned.
        If sResourceName <> "" Then
            alRows.Add(rep)
        End If
        drTemp.Close()

        Return alRows
    End Function
    ''' <summary>
    ''' Builds the run detail report from an object list rather than SQL. The unallocated and
    ''' empty-run options are read from the ini file, where "Y" means True, and are passed on to
    ''' fn_run_detail_datasource.
    ''' </summary>
    Public Sub pr_runreport_run_detail(dDate As Date, cp As common.comboPair, sAction As String)
        If fn_access_allowed(access_index.C_ACCESS_RPT_RUNVIEW_DETAIL, True) = False Then Exit Sub
        Call pr_check_report_options(C_REPORT_RUNVIEW_DETAIL)
        Dim rep As New XtraRunDetail()
        If gPrinter <> "" Then rep.PrinterName = gPrinter

        ' set margins
        rep.Margins = fn_report_margins(rep)

        ' set company logo
        Call pr_report_logo(rep.logo, rep.lblTitle.WidthF)

        ' set paperkind option
        rep.DefaultPrinterSettingsUsing.UsePaperKind = True

        rep.RequestParameters = False
        rep.param_date.Value = dDate
        rep.param_unalloc.Value = IIf(fn_ini_read("Reports_" & rep.Name, "param_unalloc") = "Y", True, False)
        rep.param_empty.Value = IIf(fn_ini_read("Reports_" & rep.Name, "param_empty") = "Y", True, False)
        Dim alRows As ArrayList = fn_run_detail_datasource(dDate, cp, rep.param_unalloc.Value, rep.param_empty.Value)

        ' The selected species pair is kept on the report's Tag.
        rep.Tag = cp
        rep.DataSource = Nothing
        rep.DataSource = alRows
        rep.DataMember = rep.DataMember
        ' Labels bind to the RES and F1 to F7 properties of the rows in the list. These bindings
        ' must exist before CreateDocument renders the report.
        rep.lblResource.DataBindings.Add("Text", alRows, "RES")
        rep.lbl1.DataBindings.Add("Text", alRows, "F1")
        rep.lbl2.DataBindings.Add("Text", alRows, "F2")
        rep.lbl3.DataBindings.Add("Text", alRows, "F3")
        rep.lbl4.DataBindings.Add("Text", alRows, "F4")
        rep.lbl5.DataBindings.Add("Text", alRows, "F5")
        rep.lbl6.DataBindings.Add("Text", alRows, "F6")
        rep.lbl7.DataBindings.Add("Text", alRows, "F7")

        ' Rows are grouped by RES in the first group header and by SPEC in the second.
        Dim gf1 As New GroupField()
        gf1.FieldName = "RES"
        rep.GroupHeader1.GroupFields.Add(gf1)
        Dim gf As New GroupField()
        gf.FieldName = "SPEC"
        rep.GroupHeader2.GroupFields.Add(gf)

        Call pr_set_email_recipient(0, 0, 0)

        If gTranslate Then
            Call pr_translate_report(rep)
        End If

        rep.lblTimestamp.Visible = gTimestamp

        rep.CreateDocument()
        pr_show_report("PetAdmin", rep, "Run Detail", sAction)

    End Sub
End Module
End Namespace
