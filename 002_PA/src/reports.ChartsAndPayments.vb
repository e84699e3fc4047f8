Imports System.Data.OleDb
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Namespace PA
Partial Public Module reports

    ' RALBERIA-190
    Public Const C_REPORT_FEED_CHART As String = "Feeding Chart"
    ''' <summary>
    ''' These names are passed to pr_check_report_options, and most are also used as the shown
    ''' report titles.
    ''' </summary>
    Public Const C_REPORT_FEED_CHART_EXT As String = "Feeding Chart (Extended)"
    Public Const C_REPORT_MOVEMENTS As String = "Movements"
    Public Const C_REPORT_PAYMENTS As String = "Payment Details"
    Public Const C_REPORT_PAYMENT_SUMMARY As String = "Payment Summary"
    Public Const C_REPORT_VETS As String = "Vets"

    '---- Globals --------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------

    Public Sub pr_runreport_medic_chart_all(ByVal dDate As Date, ByVal sBkType As String, ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_MEDIC_CHART, True) Then
            Exit Sub
        End If

        'display a medication chart for each animal/booking
        Dim tool As XtraMedicChart = Nothing
        ' tool collects every page. tool_next is built fresh for each row.
        Dim tool_next As XtraMedicChart = Nothing
        Dim r As OleDbDataReader
        ' This is read once for all charts. When it is empty, the label is hidden instead of
        ' printing a blank line.
        Dim sMedicationText As String = fn_GetSystemValue("MEDICATION_TEXT")

        pr_check_report_options(C_REPORT_MEDIC_CHART)

        ' For each booking of the selected type on the date
        r = fn_select_nested("select * from tblbookingitem, tblbooking, tblpet, tblcustomer where bk_no=bi_bk_no and bi_pet_no=pet_no and bk_cust_no=cust_no and bk_status in ('','V','O') and bi_medication='Y' and bk_start_date = " & _
                             fn_SQLdate(dDate) & " and bk_type='" & Replace(sBkType, "'", "''") & "' order by cust_surname")

        ' Only bookings that start on dDate, have status '', V or O, and have bi_medication = 'Y'
        ' are picked. Each row gives one chart, and pages follow customer surname order. The
        ' reader stays open while fn_select_da runs for each row.
        Do While r.Read

            tool_next = New XtraMedicChart

            'margins
            tool_next.Margins = fn_report_margins(tool_next)

            'logo : fit right to the end of the title bar
            pr_report_logo(tool_next.logo, tool_next.lblTitle.WidthF)

            ' The paper size comes from the printer's settings rather than from the report layout.
            tool_next.DefaultPrinterSettingsUsing.UsePaperKind = True
            tool_next.lblMedicationText.Text = sMedicationText
            If tool_next.lblMedicationText.Text = "" Then
                tool_next.lblMedicationText.Visible = False
            End If

            'this title will be overriden by the translation table
            tool_next.lblTitle.Text = "Medication Chart for " & r("pet_name")

            ' These values tie the chart to one booking and pet. They are hidden so they do not
            ' appear in the parameters panel.
            tool_next.param_bk_no.Value = r("bk_no")
            tool_next.param_pet_no.Value = r("bi_pet_no")

            'hide parameters
            tool_next.param_bk_no.Visible = False
            tool_next.param_pet_no.Visible = False

            'set report datasource : if left to defaults, DataSource takes care of DataMember
            tool_next.DataSource = Nothing
            tool_next.DataSource = fn_select_da(fn_sql_medic_chart(r("bk_no"), r("bi_pet_no")))
            tool_next.DataMember = tool_next.DataMember

            'global list of customer nos
            gBkNoList.Add(r("bk_no"))
            gCustNoList.Add(r("bk_cust_no"))
            gPetNoList.Add(r("bi_pet_no"))

            'reference globals here
            If gTranslate Then
                pr_translate_report(tool_next)
            End If
            ' This is set before CreateDocument; changes made after the document is built do not
            ' appear on the existing pages.
            tool_next.lblTimestamp.Visible = gTimestamp

            'call explicitly if you want to 
            '-specifiy the document name 
            '-or access pages before the report is shown 
            '-or export to file without showing a report on screen
            If gPrinter <> "" Then
                ' This is set before CreateDocument because the paper size is taken from the
                ' printer and must be known when the pages are laid out.
                tool_next.PrinterName = gPrinter
            End If
            ' Pages only exist after CreateDocument, so it must run before the pages are appended
            ' below; otherwise nothing would be added to the merged report.
            tool_next.CreateDocument()

            'after creating the document you can specify the page setup options and the embedded edit control (ribbon status bar)
            pr_get_report_defaults("PetAdmin", tool_next.Name, tool_next)

            ' The first report becomes the container, and every later report only contributes its
            ' pages. The merged document is therefore shown with the first report's printer and
            ' page settings.
            If tool Is Nothing Then
                tool = tool_next
            Else
                tool.Pages.AddRange(tool_next.Pages)
            End If

        Loop
        ' If no rows were read, tool stays Nothing and no report is shown. The email recipient is
        ' reset anyway.
        r.Close()

        'return the global email list to zero after storing records
        pr_set_email_recipient(0, 0, 0)

        'one report for all pages
        If Not (tool Is Nothing) Then
            ' One preview, print or email covers every pet's chart.
            pr_show_report("PetAdmin", tool, "Medication Chart (all)", sAction)
        End If

    End Sub

    ''' <summary>
    ''' Only bookings of type 'B' return rows, whatever type the caller selected. The result has one
    ''' row per occupied day, ordered by date, and gap days are excluded.
    ''' </summary>
    Private Function fn_sql_feed_chart(ByVal iBkNo As Integer, ByVal iPetNo As Integer) As String

        Return "select spec_no, spec_desc, cust_title, cust_surname, pet_name, breed_desc, pet_petcolour, " &
                "ro_date, run_code, cust_telno_home, cust_telno_work, cust_telno_mobile, cust_telno_mobile2, " &
                "bi_checkin_date, bi_checkout_date, " &
                "bi_est_checkin_time, bi_est_checkout_time, " &
                "pet_feedtype, pet_feedtype2, pet_feed_am, pet_feed_noon, pet_feed_pm, pet_feed_night, pet_feed_notes, " &
                "pet_sex, pet_dob, pet_notes " &
                "from tblbooking, tblpet, tblbookingitem, tblrunoccupancy, tblspecies, tblcustomer, tblbreed, tblrun " &
                "where bk_cust_no=cust_no and pet_no=bi_pet_no and bi_bk_no=bk_no and bk_status in ('','V','O') " &
                "and bk_type='B' " &
                "and pet_spec_no=spec_no " &
                "and pet_breed_no=breed_no " &
                "and ro_bk_no=bk_no and ro_pet_no=pet_no and ro_run_no=run_no and ro_gap <> 'Y' " &
                 "and bi_bk_no=" & iBkNo &
                 " and bi_pet_no=" & iPetNo & " order by ro_date"

    End Function

    ''' <summary>
    ''' Builds one extended feeding chart. When sPetName is empty, the name is looked up from
    ''' iPetNo.
    ''' </summary>
    Public Sub pr_runreport_feed_chart_ext(ByVal iBkNo As Integer, ByVal iCustNo As Integer, ByVal iPetNo As Integer, ByVal sPetName As String, ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_FEED_CHART_EXT, True) Then
            Exit Sub
        End If

        pr_check_report_options(C_REPORT_FEED_CHART_EXT)

        'display a feed chart for each pet/booking
        Dim tool As XtraFeedChartExt = New XtraFeedChartExt

        If gPrinter <> "" Then
            tool.PrinterName = gPrinter
        End If

        'margins
        tool.Margins = fn_report_margins(tool)

        'logo : fit right to the end of the title bar
        pr_report_logo(tool.logo, tool.lblTitle.WidthF)

        tool.DefaultPrinterSettingsUsing.UsePaperKind = True

        ' RALBERIA-190
        If sPetName = "" Then
            ' If no pet matches, the title ends with no name.
            Dim r2 As OleDbDataReader = fn_select("select pet_name from tblpet where pet_no=" & iPetNo)
            If r2.Read Then
                sPetName = r2("pet_name")
            End If
            r2.Close()
        End If
        tool.lblTitle.Text = "Feeding Chart for " & sPetName

        tool.param_bk_no.Value = iBkNo
        tool.param_pet_no.Value = iPetNo

        'hide parameters
        tool.param_bk_no.Visible = False
        tool.param_pet_no.Visible = False

        ' Only the exact value Y in the ini section "Reports_" plus the report name turns the
        ' notes on.
        tool.param_notes.Value = (inifile.fn_ini_read("Reports_" & tool.Name, "param_notes") = "Y")

        ' Parameters are already set, so the preview does not prompt for them.
        tool.RequestParameters = False

        'set report datasource : if left to defaults, DataSource takes care of DataMember
        tool.DataSource = Nothing
        tool.DataSource = fn_select_da(fn_sql_feed_chart(iBkNo, iPetNo))
        tool.DataMember = tool.DataMember

        ' Single-chart reports pass their own booking, customer and pet here. List and multi-chart
        ' reports pass zeros.
        pr_set_email_recipient(iBkNo, iCustNo, iPetNo)

        'reference globals here
        If gTranslate Then
            pr_translate_report(tool)
        End If
        tool.lblTimestamp.Visible = gTimestamp

        'call explicitly if you want to 
        '-specifiy the document name 
        '-or access pages before the report is shown 
        '-or export to file without showing a report on screen
        tool.CreateDocument()

        pr_show_report("PetAdmin", tool, "Feed Chart Ext.", sAction)

    End Sub

    ''' <summary>
    ''' This follows the same pattern as the medication charts, but it has no medication filter, so
    ''' every pet on a booking that starts on dDate gets a chart.
    ''' </summary>
    Public Sub pr_runreport_feed_chart_ext_all(ByVal dDate As Date, ByVal sBkType As String, ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_FEED_CHART_EXT, True) Then
            Exit Sub
        End If

        'display a feed chart for each animal/booking
        Dim tool As XtraFeedChartExt = Nothing
        Dim tool_next As XtraFeedChartExt = Nothing
        Dim r As OleDbDataReader

        pr_check_report_options(C_REPORT_FEED_CHART_EXT)

        ' For each booking of the selected type on the date
        r = fn_select_nested("select * from tblbookingitem, tblbooking, tblpet, tblcustomer where bk_no=bi_bk_no and bi_pet_no=pet_no and bk_cust_no=cust_no and bk_status in ('','V','O') and bk_start_date = " & _
                             fn_SQLdate(dDate) & " and bk_type='" & Replace(sBkType, "'", "''") & "' order by cust_surname")

        Do While r.Read

            tool_next = New XtraFeedChartExt

            'margins
            tool_next.Margins = fn_report_margins(tool_next)

            'logo : fit right to the end of the title bar
            pr_report_logo(tool_next.logo, tool_next.lblTitle.WidthF)

            tool_next.DefaultPrinterSettingsUsing.UsePaperKind = True

            'this title will be overriden by the translation table
            tool_next.lblTitle.Text = "Feeding Chart for " & r("pet_name")

            tool_next.param_bk_no.Value = r("bk_no")
            tool_next.param_pet_no.Value = r("bi_pet_no")

            'hide parameters
            tool_next.param_bk_no.Visible = False
            tool_next.param_pet_no.Visible = False

            ' param_notes is hidden here as well, because this loop does not turn
            ' RequestParameters off.
            tool_next.param_notes.Visible = False
            tool_next.param_notes.Value = (inifile.fn_ini_read("Reports_" & tool_next.Name, "param_notes") = "Y")

            'set report datasource : if left to defaults, DataSource takes care of DataMember
            tool_next.DataSource = Nothing
            tool_next.DataSource = fn_select_da(fn_sql_feed_chart(r("bk_no"), r("bi_pet_no")))
            tool_next.DataMember = tool_next.DataMember

            'global list of customer nos
            gBkNoList.Add(r("bk_no"))
            gCustNoList.Add(r("bk_cust_no"))
            gPetNoList.Add(r("bi_pet_no"))

            'reference globals here
            If gTranslate Then
                pr_translate_report(tool_next)
            End If
            tool_next.lblTimestamp.Visible = gTimestamp

            'call explicitly if you want to 
            '-specifiy the document name 
            '-or access pages before the report is shown 
            '-or export to file without showing a report on screen
            If gPrinter <> "" Then
                tool_next.PrinterName = gPrinter
            End If
            tool_next.CreateDocument()

            'after creating the document you can specify the page setup options and the embedded edit control (ribbon status bar)
            pr_get_report_defaults("PetAdmin", tool_next.Name, tool_next)

            If tool Is Nothing Then
                tool = tool_next
            Else
                tool.Pages.AddRange(tool_next.Pages)
            End If

        Loop
        r.Close()

        'return the global email list to zero after storing records
        pr_set_email_recipient(0, 0, 0)

        'one report for all pages
        If Not (tool Is Nothing) Then
            pr_show_report("PetAdmin", tool, "Feed Chart Ext. (all)", sAction)
        End If

    End Sub

    ''' <summary>
    ''' This is the plain feeding chart. It uses the same query as the extended one and has no notes
    ''' parameter.
    ''' </summary>
    Public Sub pr_runreport_feed_chart(ByVal iBkNo As Integer, ByVal iCustNo As Integer, ByVal iPetNo As Integer, ByVal sPetName As String, ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_FEED_CHART, True) Then
            Exit Sub
        End If

        pr_check_report_options(C_REPORT_FEED_CHART)

        'display a feed chart for each pet/booking
        Dim tool As XtraFeedChart = New XtraFeedChart

        If gPrinter <> "" Then
            tool.PrinterName = gPrinter
        End If

        'margins
        tool.Margins = fn_report_margins(tool)

        'logo : fit right to the end of the title bar
        pr_report_logo(tool.logo, tool.lblTitle.WidthF)

        tool.DefaultPrinterSettingsUsing.UsePaperKind = True

        ' RALBERIA-190
        If sPetName = "" Then
            Dim r2 As OleDbDataReader = fn_select("select pet_name from tblpet where pet_no=" & iPetNo)
            If r2.Read Then
                sPetName = r2("pet_name")
            End If
            r2.Close()
        End If
        tool.lblTitle.Text = "Feeding Chart for " & sPetName

        tool.param_bk_no.Value = iBkNo
        tool.param_pet_no.Value = iPetNo

        'hide parameters
        tool.param_bk_no.Visible = False
        tool.param_pet_no.Visible = False

        'set report datasource : if left to defaults, DataSource takes care of DataMember
        tool.DataSource = Nothing
        tool.DataSource = fn_select_da(fn_sql_feed_chart(iBkNo, iPetNo))
        tool.DataMember = tool.DataMember

        ' Lets the group header grow to fit long text instead of clipping it.
        tool.GroupHeader1.CanGrow = True

        pr_set_email_recipient(iBkNo, iCustNo, iPetNo)

        'reference globals here
        If gTranslate Then
            pr_translate_report(tool)
        End If
        tool.lblTimestamp.Visible = gTimestamp

        'call explicitly if you want to 
        '-specifiy the document name 
        '-or access pages before the report is shown 
        '-or export to file without showing a report on screen
        tool.CreateDocument()

        pr_show_report("PetAdmin", tool, "Feed Chart", sAction)

    End Sub

    ''' <summary>
    ''' Produces one plain feeding chart per pet on bookings of sBkType that start on dDate, merged
    ''' into a single report.
    ''' </summary>
    Public Sub pr_runreport_feed_chart_all(ByVal dDate As Date, ByVal sBkType As String, ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_FEED_CHART, True) Then
            Exit Sub
        End If

        'display a feed chart for each animal/booking
        Dim tool As XtraFeedChart = Nothing
        Dim tool_next As XtraFeedChart = Nothing
        Dim r As OleDbDataReader

        pr_check_report_options(C_REPORT_FEED_CHART)

        ' For each booking of the selected type on the date
        r = fn_select_nested("select * from tblbookingitem, tblbooking, tblpet, tblcustomer where bk_no=bi_bk_no and bi_pet_no=pet_no and bk_cust_no=cust_no and bk_status in ('','V','O') and bk_start_date = " & _
                             fn_SQLdate(dDate) & " and bk_type='" & Replace(sBkType, "'", "''") & "' order by cust_surname")

        Do While r.Read

            tool_next = New XtraFeedChart

            'margins
            tool_next.Margins = fn_report_margins(tool_next)

            'logo : fit right to the end of the title bar
            pr_report_logo(tool_next.logo, tool_next.lblTitle.WidthF)

            tool_next.DefaultPrinterSettingsUsing.UsePaperKind = True

            'this title will be overriden by the translation table
            tool_next.lblTitle.Text = "Feeding Chart for " & r("pet_name")

            tool_next.param_bk_no.Value = r("bk_no")
            tool_next.param_pet_no.Value = r("bi_pet_no")

            'hide parameters
            tool_next.param_bk_no.Visible = False
            tool_next.param_pet_no.Visible = False

            'set report datasource : if left to defaults, DataSource takes care of DataMember
            tool_next.DataSource = Nothing
            tool_next.DataSource = fn_select_da(fn_sql_feed_chart(r("bk_no"), r("bi_pet_no")))
            tool_next.DataMember = tool_next.DataMember

            tool_next.GroupHeader1.CanGrow = True

            'global list of customer nos
            gBkNoList.Add(r("bk_no"))
            gCustNoList.Add(r("bk_cust_no"))
            gPetNoList.Add(r("bi_pet_no"))

            'reference globals here
            If gTranslate Then
                pr_translate_report(tool_next)
            End If
            tool_next.lblTimestamp.Visible = gTimestamp

            'call explicitly if you want to 
            '-specifiy the document name 
            '-or access pages before the report is shown 
            '-or export to file without showing a report on screen
            If gPrinter <> "" Then
                tool_next.PrinterName = gPrinter
            End If
            tool_next.CreateDocument()

            'after creating the document you can specify the page setup options and the embedded edit control (ribbon status bar)
            pr_get_report_defaults("PetAdmin", tool_next.Name, tool_next)

            If tool Is Nothing Then
                tool = tool_next
            Else
                tool.Pages.AddRange(tool_next.Pages)
            End If

        Loop
        r.Close()

        'return the global email list to zero after storing records
        pr_set_email_recipient(0, 0, 0)

        'one report for all pages
        If Not (tool Is Nothing) Then
            pr_show_report("PetAdmin", tool, "Feed Chart (all)", sAction)
        End If

    End Sub

    ''' <summary>
    ''' prorata is the VAT share of a payment: (bk_vat_amt + bk_extra_vat_amt - bk_disc_vat) *
    ''' pay_total / bk_gross_amt. For example, VAT 20 + extra 5 - discount 5 = 20 on a gross of 120,
    ''' with a payment of 60, gives prorata 10, and pay_net_amount is pay_amount minus that 10. The
    ''' divisor bk_gross_amt is passed to fn_iszero along with the expression. sUsing is inserted as
    ''' a column name; every caller here passes "pay_date". Both range ends are included by between.
    ''' pay_no is in the select list so that distinct never merges two payments with identical
    ''' values.
    ''' </summary>
    Public Function fn_sql_payment_details(ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal sUsing As String) As String

        Dim sql As String

        sql = "select distinct bk_type, cust_surname, bk_inv_no, bk_inv_date, " &
        "pay_date, pay_type, pay_ref, pay_amount, pay_surcharge, pay_total, pay_no, " &
        fn_iszero("bk_gross_amt", "(bk_vat_amt + bk_extra_vat_amt - bk_disc_vat) * pay_total / bk_gross_amt") & " as prorata, " &
        "pay_amount - " & fn_iszero("bk_gross_amt", "(bk_vat_amt + bk_extra_vat_amt - bk_disc_vat) * pay_total / bk_gross_amt") & " as pay_net_amount " &
        "from tblcustomer, tblbooking, tblpayment " &
        "where cust_no=bk_cust_no and pay_bk_no=bk_no and pay_cust_no=cust_no and " & sUsing & " between " & fn_SQLdate(dStartDate) & " and " & fn_SQLdate(dEndDate) & " order by bk_type, pay_date"


        Return sql

    End Function

    ''' <summary>
    ''' Lists payments whose pay_date falls within the range, both ends included, grouped by booking
    ''' type and then payment date.
    ''' </summary>
    Public Sub pr_runreport_payment_details(ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_PAYMENTS, True) Then
            Exit Sub
        End If

        Dim tool As XtraPayments

        pr_check_report_options(C_REPORT_PAYMENTS)

        tool = New XtraPayments

        If gPrinter <> "" Then
            tool.PrinterName = gPrinter
        End If

        'margins
        tool.Margins = fn_report_margins(tool)

        'logo : fit right to the end of the title bar
        pr_report_logo(tool.logo, tool.lblTitle.WidthF)

        tool.DefaultPrinterSettingsUsing.UsePaperKind = True

        tool.param_start_date.Value = dStartDate
        tool.param_end_date.Value = dEndDate

        tool.RequestParameters = False

        'set report datasource : if left to defaults, DataSource takes care of DataMember
        tool.DataSource = Nothing
        tool.DataSource = fn_select_da(fn_sql_payment_details(dStartDate, dEndDate, "pay_date"))
        tool.DataMember = tool.DataMember

        ' This report is not tied to a single booking, so the recipient is cleared.
        pr_set_email_recipient(0, 0, 0)

        'reference globals here
        If gTranslate Then
            pr_translate_report(tool)
        End If
        tool.lblTimestamp.Visible = gTimestamp

        'call explicitly if you want to 
        '-specifiy the document name 
        '-or access pages before the report is shown 
        '-or export to file without showing a report on screen
        tool.CreateDocument()

        pr_show_report("PetAdmin", tool, C_REPORT_PAYMENTS, sAction)

    End Sub

    ''' <summary>
    ''' This uses the same VAT share as the payment details, but without distinct or pay_no. Rows
    ''' are sorted only by booking type.
    ''' </summary>
    Public Function fn_sql_payment_summary(ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal sUsing As String) As String

        Dim sql As String


        sql = "select bk_type, pay_type, pay_ref, pay_amount, pay_surcharge, pay_total, " &
        fn_iszero("bk_gross_amt", "(bk_vat_amt + bk_extra_vat_amt - bk_disc_vat) * pay_total / bk_gross_amt") & " as prorata, " &
        "pay_amount - " & fn_iszero("bk_gross_amt", "(bk_vat_amt + bk_extra_vat_amt - bk_disc_vat) * pay_total / bk_gross_amt") & " as pay_net_amount " &
        "from tblcustomer, tblbooking, tblpayment " &
        "where cust_no=bk_cust_no and pay_bk_no=bk_no and pay_cust_no=cust_no and " & sUsing &
        " between " & fn_SQLdate(dStartDate) & " and " & fn_SQLdate(dEndDate) & " order by bk_type "

        Return sql

    End Function

    Public Sub pr_runreport_payment_summary(ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_PAYMENT_SUMMARY, True) Then
            Exit Sub
        End If

        Dim tool As XtraPaymentSummary

        pr_check_report_options(C_REPORT_PAYMENT_SUMMARY)

        tool = New XtraPaymentSummary

        If gPrinter <> "" Then
            tool.PrinterName = gPrinter
        End If

        'margins
        tool.Margins = fn_report_margins(tool)

        'logo : fit right to the end of the title bar
        pr_report_logo(tool.logo, tool.lblTitle.WidthF)

        tool.DefaultPrinterSettingsUsing.UsePaperKind = True

        tool.param_start_date.Value = dStartDate
        tool.param_end_date.Value = dEndDate
        ' The grouping comes from the ini file without any check.
        tool.param_groupby.Value = inifile.fn_ini_read("Reports_" & tool.Name, "param_groupby")

        tool.RequestParameters = False

        'set report datasource : if left to defaults, DataSource takes care of DataMember
        tool.DataSource = Nothing
        tool.DataSource = fn_select_da(fn_sql_payment_summary(dStartDate, dEndDate, "pay_date"))
        tool.DataMember = tool.DataMember

        pr_set_email_recipient(0, 0, 0)

        'reference globals here
        If gTranslate Then
            pr_translate_report(tool)
        End If
        tool.lblTimestamp.Visible = gTimestamp

        'call explicitly if you want to 
        '-specifiy the document name 
        '-or access pages before the report is shown 
        '-or export to file without showing a report on screen
        tool.CreateDocument()

        pr_show_report("PetAdmin", tool, C_REPORT_PAYMENT_SUMMARY, sAction)

    End Sub

    Public Sub pr_runreport_vets(ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_VETS, True) Then
            Exit Sub
        End If

        Dim tool As XtraVets

        pr_check_report_options(C_REPORT_VETS)

        tool = New XtraVets

        If gPrinter <> "" Then
            tool.PrinterName = gPrinter
        End If

        'margins
        tool.Margins = fn_report_margins(tool)

        'logo : fit right to the end of the title bar
        pr_report_logo(tool.logo, tool.lblTitle.WidthF)

        tool.DefaultPrinterSettingsUsing.UsePaperKind = True

        tool.RequestParameters = False

        'set report datasource : if left to defaults, DataSource takes care of DataMember
        tool.DataSource = Nothing
        ' Every vet is listed, sorted by practice name.
        tool.DataSource = fn_select_da("select * from tblvet order by vet_practice_name")
        tool.DataMember = tool.DataMember

        pr_set_email_recipient(0, 0, 0)

        'reference globals here
        If gTranslate Then
            pr_translate_report(tool)
        End If
        tool.lblTimestamp.Visible = gTimestamp

        'call explicitly if you want to 
        '-specifiy the document name 
        '-or access pages before the report is shown 
        '-or export to file without showing a report on screen
        tool.CreateDocument()

        pr_show_report("PetAdmin", tool, C_REPORT_VETS, sAction)

    End Sub

    ''' <summary>
    ''' Only tasks that lie entirely inside the range are returned; a task that overlaps either end
    ''' is left out.
    ''' </summary>
    Public Function fn_sql_tasks(ByVal dStartDate As Date, ByVal dEndDate As Date) As String

        Dim sQuery As String


        'sql statement that should get all tasks for the given date
        sQuery = "select * from tblscheduletask where StartTime >= " & fn_SQLdate(dStartDate) &
                " and EndTime <= " & fn_SQLdate(dEndDate) & " order by StartTime"

        Return sQuery

    End Function

    ''' <summary>
    ''' Pairs each occupancy row with the row for the same booking and pet on the next day, where
    ''' the run differs, giving one row per move. For example, a pet in run A on the 3rd and run B
    ''' on the 4th gives old_run_code A, new_run_code B, from_date the 3rd and to_date the 4th. Only
    ''' the earlier day has to fall in the range, so a move out of the last day is still listed.
    ''' Rows marked ignore or gap on either day are left out, so a run change that spans a gap day
    ''' produces no row. The dateadd interval is quoted when gSQLServer is empty and bare otherwise.
    ''' The sort is by from_date, spec_desc, pet_name, cust_surname, old_run_code, new_run_code.
    ''' </summary>
    Public Function fn_movements_sql(ByVal dStart As Date, ByVal dEnd As Date) As String

        Return "select pet_name, cust_surname, spec_desc, oldr.run_code as old_run_code, newr.run_code as new_run_code, " &
        "oldo.ro_date as from_date, newo.ro_date as to_date " &
        "from tblrunoccupancy oldo, tblrunoccupancy newo, tblpet, tblcustomer, tblspecies, tblbooking, tblrun oldr, tblrun newr " &
        "where oldo.ro_bk_no = newo.ro_bk_no and oldo.ro_ignore <> 'Y' and newo.ro_ignore <> 'Y' " &
        "and oldo.ro_pet_no=newo.ro_pet_no and oldo.ro_run_no<>newo.ro_run_no " &
        "and oldo.ro_date between " & fn_SQLdate(dStart) &
        " and " & fn_SQLdate(dEnd) &
        " and newo.ro_date=dateadd(" & IIf(gSQLServer = "", "'d'", "d") & ",1,oldo.ro_date)  " &
        "and oldo.ro_pet_no=pet_no " &
        "and pet_cust_no=cust_no " &
        "and pet_spec_no=spec_no " &
        "and oldo.ro_bk_no=bk_no " &
        "and oldo.ro_gap<>'Y' and newo.ro_gap<>'Y' " &
        "and bk_status in ('','V','O') " &
        "and oldo.ro_run_no=oldr.run_no " &
        "and newo.ro_run_no=newr.run_no  " &
        "order by 6,3,1,2,4,5"

    End Function

    Public Sub pr_runreport_movements(ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal sAction As String)

        ' ralberia-187
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_MOVEMENTS, True) Then
            Exit Sub
        End If

        Dim tool As XtraMovements

        pr_check_report_options(C_REPORT_MOVEMENTS)

        tool = New XtraMovements

        If gPrinter <> "" Then
            tool.PrinterName = gPrinter
        End If

        'margins
        tool.Margins = fn_report_margins(tool)

        'logo : fit right to the end of the title bar
        pr_report_logo(tool.logo, tool.lblTitle.WidthF)

        tool.DefaultPrinterSettingsUsing.UsePaperKind = True

        tool.param_start_date.Value = dStartDate
        tool.param_end_date.Value = dEndDate

        tool.RequestParameters = False

        'set report datasource : if left to defaults, DataSource takes care of DataMember
        tool.DataSource = Nothing
        tool.DataSource = fn_select_da(fn_movements_sql(dStartDate, dEndDate))
        tool.DataMember = tool.DataMember


        pr_set_email_recipient(0, 0, 0)

        'reference globals here
        If gTranslate Then
            pr_translate_report(tool)
        End If
        tool.lblTimestamp.Visible = gTimestamp

        'call explicitly if you want to 
        '-specifiy the document name 
        '-or access pages before the report is shown 
        '-or export to file without showing a report on screen
        tool.CreateDocument()

        pr_show_report("PetAdmin", tool, C_REPORT_MOVEMENTS, sAction)

    End Sub

    ''' <summary>
    ''' sFilter is inserted as it stands inside in (...), so it must be a non-empty, already quoted,
    ''' comma-separated list of codes. The right joins keep every matching service item, even when
    ''' it has no occupancy row for that date, no run or no service note. The columns from those
    ''' tables then come back null.
    ''' </summary>
    Public Function fn_sql_services(ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal sFilter As String) As String

        Dim sQuery As String


        'select * from tblservicenote sn where existence of matching 
        'tblrun r via x2
        'tblrunoccupancy ro via x1 where ro_bk_no=x1.bk_no and ro_pet_no=x1.pet_no and ro_date=x1.si_date
        'bk/date/pet/srv pairs with si_date between H&L AND bk_status in ('','V','O') and srv_code in (sFilter)


        sQuery = "select * from tblservicenote sn right join ( " &
            "select * from tblrun r right join ( " &
                "select * from tblrunoccupancy ro right join ( " &
                    "select distinct bk_no, pet_no, srv_no, srv_code, pet_name, pet_warning, breed_desc, cust_surname, bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time, si_date " &
                    "from tblpet, tblcustomer, tblbreed, tblservice, tblserviceitem, tblbooking, tblbookingitem  " &
                    "where bk_no = bi_bk_no " &
                    "And bi_pet_no = pet_no " &
                    "and pet_cust_no=cust_no " &
                    "and pet_breed_no=breed_no " &
                    "and srv_no=si_srv_no " &
                    "and si_bk_no=bk_no " &
                    "and bk_status in ('','V','O') " &
                    "and si_pet_no=pet_no " &
                    "and si_date between " & fn_SQLdate(dStartDate) & " and " & fn_SQLdate(dEndDate) &
                    " and srv_code in (" & sFilter & ") " &
                ")  x1 on ro.ro_bk_no=x1.bk_no and ro.ro_pet_no=x1.pet_no and ro.ro_date=x1.si_date " &
            ") x2 on r.run_no = x2.ro_run_no " &
            ") x3 on sn.sn_bk_no = x3.bk_no and sn.sn_pet_no = x3.pet_no and sn.sn_srv_no = x3.srv_no"

        Return sQuery

    End Function

End Module
End Namespace
