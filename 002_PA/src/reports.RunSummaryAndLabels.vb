Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.OleDb

Namespace PA
Partial Module reports

    ''' <summary>
    ''' Report name passed to pr_check_report_options before the run summary is built.
    ''' </summary>
    Public Const C_REPORT_RUNVIEW_SUMMARY As String = "Run View Summary"

    ''' <summary>
    ''' Row holder with a species string and eight string fields; every constructor argument
    ''' defaults to an empty string, so New() gives a row of blanks.
    ''' </summary>
    Private Class repRunDetail
        Public Property SPEC As String
        Public Property RES As String
        Public Property F1 As String
        Public Property F2 As String
        Public Property F3 As String
        Public Property F4 As String
        Public Property F5 As String
        Public Property F6 As String
        Public Property F7 As String
        Public Sub New(Optional ByVal pSpec As String = "", Optional ByVal p0 As String = "", Optional ByVal p1 As String = "", Optional ByVal p2 As String = "", Optional ByVal p3 As String = "", Optional ByVal p4 As String = "", Optional ByVal p5 As String = "", Optional ByVal p6 As String = "", Optional ByVal p7 As String = "")
            SPEC = pSpec
            RES = p0
            F1 = p1
            F2 = p2
            F3 = p3
            F4 = p4
            F5 = p5
            F6 = p6
            F7 = p7
        End Sub
    End Class

    ''' <summary>
    ''' Holds three strings behind Object-typed properties; a setter stores its value into a String
    ''' field, so the value goes through VB's implicit conversion to String.
    ''' </summary>
    Private Class TranslateRecord

        Private _trans_from As String
        Private _trans_to As String
        Private _trans_match As String

        Public Sub New(trans_from As String, trans_to As String, trans_match As String)
            _trans_from = trans_from
            _trans_to = trans_to
            _trans_match = trans_match
        End Sub

        Public Property trans_from As Object
            Get
                Return _trans_from
            End Get
            Set(value As Object)
                _trans_from = value
            End Set
        End Property

        Public Property trans_to As Object
            Get
                Return _trans_to
            End Get
            Set(value As Object)
                _trans_to = value
            End Set
        End Property

        Public Property trans_match As Object
            Get
                Return _trans_match
            End Get
            Set(value As Object)
                _trans_match = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Lists every active run for the species (plus the ' UNALLOC' run) once per day, left-joined
    ''' to the count of occupying pets of that species per run and day, so runs with no occupancy
    ''' still appear with a null count.
    ''' </summary>
    Public Function fn_run_summary_sql(ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal cpSpec As common.comboPair) As String

        ' Caps the span at 42 days after the start, so at most 43 daily branches are generated;
        ' for example 1 Jan to 1 Mar becomes 1 Jan to 12 Feb.
        If DateAdd(DateInterval.Day, 42, dStartDate) < dEndDate Then
            MsgBox("Date range is too large, limiting to 6 weeks only.", MsgBoxStyle.Information)
            dEndDate = DateAdd(DateInterval.Day, 42, dStartDate)
        End If

        Dim sWholeSQL As String = ""
        Dim dThisDate As Date = dStartDate
        ' One select per day, inclusive of both ends, each stamping its date as the constant
        ' column d so the outer join can match on run and date.
        Do While dThisDate <= dEndDate

            If sWholeSQL <> "" Then
                ' Plain union also removes duplicate rows, so a run linked to several species rows
                ' still appears once per day.
                sWholeSQL &= " union "
            End If

            sWholeSQL &= "select run_code, run_no, " & fn_SQLdate(dThisDate) _
                & " as d from tblrun, tblrunspec where run_no=rsp_run_no and (run_code=' UNALLOC' or rsp_spec_no=" & cpSpec.Value _
                & ") and run_inactive<>'Y'"

            dThisDate = DateAdd(DateInterval.Day, 1, dThisDate)

        Loop
        ' Only bookings with status '', 'V' or 'O' are counted, and occupancy rows flagged as gaps
        ' or ignored are left out; the date filter uses the capped end date.
        sWholeSQL = "select x.run_code, x.d as ro_date, ro.count_ro_pet from (" & sWholeSQL _
            & ") x left join ( select ro_run_no, ro_date, COUNT(ro_pet_no) as count_ro_pet from tblrunoccupancy, tblbooking, tblbookingitem, tblpet where bk_no=bi_bk_no and bk_status in ('','V','O') and ro_gap <> 'Y' and ro_ignore<>'Y' and ro_bk_no=bk_no and ro_pet_no=bi_pet_no and bi_pet_no=pet_no and pet_spec_no=" _
            & cpSpec.Value & " " _
            & "and ro_date between " & fn_SQLdate(dStartDate) _
            & " and " & fn_SQLdate(dEndDate) & " " _
            & "group by ro_run_no, ro_date " _
            & ") " _
            & "ro on x.run_no = ro.ro_run_no and x.d = ro.ro_date"


        Return sWholeSQL

    End Function

    ''' <summary>
    ''' Builds a monthly totals query over payments (when sDateString is "pay_date") or bookings,
    ''' with Access syntax when gSQLServer is empty and SQL Server syntax otherwise; iMonth is the
    ''' first month of the year used for sorting and year numbering.
    ''' </summary>
    Public Function fn_report_sales_totals(ByVal sDateString As String, ByVal iMonth As Integer, bSalesTax As Boolean) As String

        Dim sWholeSQL As String = ""
        If sDateString = "pay_date" Then
            If gSQLServer = "" Then
                sWholeSQL = "select sum(pay_total) as the_total, "
            Else
                sWholeSQL = "select cast(sum(pay_total) as money) as the_total, "
            End If
        Else
            ' With sales tax the gross amount is summed; without it both VAT amounts and extra VAT
            ' are subtracted and the discount VAT added back.
            If bSalesTax Then
                If gSQLServer = "" Then
                    sWholeSQL = "select sum(bk_gross_amt) as the_total, "
                Else
                    sWholeSQL = "select cast(sum(bk_gross_amt) as money) as the_total, "
                End If
            Else
                If gSQLServer = "" Then
                    sWholeSQL = "select sum(bk_gross_amt - bk_vat_amt - bk_extra_vat_amt + bk_disc_vat - bk_vat2_amt - bk_extra_vat2_amt + bk_disc_vat2) as the_total, "
                Else
                    sWholeSQL = "select cast(sum(bk_gross_amt - bk_vat_amt - bk_extra_vat_amt + bk_disc_vat - bk_vat2_amt - bk_extra_vat2_amt + bk_disc_vat2) as money) as the_total, "
                End If
            End If
        End If
        ' the_sort puts iMonth first: with iMonth=4, April gives (4+12-4) mod 12 = 0 and March
        ' gives 11. the_year moves earlier months to the previous year: March gives (15 mod 16)\12
        ' = 1, so year-1, while April gives 16 mod 16 = 0, so the same year.
        If gSQLServer = "" Then
            sWholeSQL &= "format(" & sDateString & ", 'mmm') as the_month, " _
                & "(datepart('m', " & sDateString & ") + 12 -" & iMonth.ToString & ") mod 12 as the_sort, " _
                & "datepart('yyyy', " & sDateString & ") - (((datepart('m', " & sDateString & ") + 12) mod (12+ " & iMonth.ToString & ")) \ 12) as the_year "
        Else
            ' Same formulas in SQL Server form; datepart returns integers, so / divides as
            ' integers here, matching Access's \.
            sWholeSQL &= "left(datename(m, " & sDateString & "),3) as the_month, " _
                & "(datepart(m, " & sDateString & ") + 12 -" & iMonth.ToString & ") % 12 as the_sort, " _
                & "datepart(yyyy, " & sDateString & ") - (((datepart(m, " & sDateString & ") + 12) % (12+ " & iMonth.ToString & ")) / 12) as the_year "
        End If

        If sDateString = "pay_date" Then
            sWholeSQL &= "from tblpayment "
        Else
            ' Bookings with status 'P' or 'S' are left out of the booking totals.
            sWholeSQL &= "from tblbooking where bk_status <> 'P' and bk_status <> 'S' "
        End If
        ' The group by repeats the month, sort and year expressions in full rather than using
        ' their aliases.
        If gSQLServer = "" Then
            sWholeSQL &= "group by format(" & sDateString & ", 'mmm'), (datepart('m', " & sDateString & ") + 12 -" & iMonth.ToString & ") mod 12, " _
                & "datepart('yyyy', " & sDateString & ") - (((datepart('m', " & sDateString & ") + 12) mod (12+ " & iMonth.ToString & ")) \ 12) "
        Else
            sWholeSQL &= "group by left(datename(m, " & sDateString & "),3), (datepart(m, " & sDateString & ") + 12 -" & iMonth.ToString & ") % 12, " _
                & "datepart(yyyy, " & sDateString & ") - (((datepart(m, " & sDateString & ") + 12) % (12+ " & iMonth.ToString & ")) / 12) "
        End If

        Return sWholeSQL

    End Function

    ''' <summary>
    ''' Renders the run summary for one species, or for every species when cp.Value is -99, and
    ''' shows it with the given action; it exits at once if access to this report is refused.
    ''' </summary>
    Public Sub pr_runreport_run_summary(ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal cp As common.comboPair, ByVal sAction As String)

        If fn_access_allowed(common.access_index.C_ACCESS_RPT_RUNVIEW_SUMMARY, True) = False Then Exit Sub

        pr_check_report_options(C_REPORT_RUNVIEW_SUMMARY)

        Dim repX As XtraRunSummary = Nothing
        Dim repX0 As XtraRunSummary = Nothing

        If cp.Value <> -99 Then

            repX = New XtraRunSummary()

            repX.Margins = fn_report_margins(repX)

            pr_report_logo(repX.logo, repX.lblTitle.WidthF)
            repX.DefaultPrinterSettingsUsing.UsePaperKind = True

            repX.param_start_date.Value = dStartDate
            repX.param_end_date.Value = dEndDate

            repX.RequestParameters = False

            Dim sWholeSQL As String = fn_run_summary_sql(dStartDate, dEndDate, cp)

            ' The pivot grid gets its own data source, and the report's DataSource is cleared
            ' below, so only the pivot grid is fed by the query.
            repX.XrPivotGrid1.DataSource = fn_select_da(sWholeSQL)

            ' Keeps the species pair on the report.
            repX.Tag = cp

            repX.DataSource = Nothing

            If gTranslate Then
                pr_translate_report(repX)
            End If
            repX.lblTimestamp.Visible = gTimestamp

            If gPrinter <> "" Then
                repX.PrinterName = gPrinter
            End If

            ' Rendered here so the pages exist before the report is shown.
            repX.CreateDocument()

        Else

            Dim spl As New ArrayList
            spl.Clear()

            ' All species are read into a list and the reader is closed before any per-species
            ' report query runs.
            Dim rd As OleDbDataReader = common.fn_select("select * from tblspecies order by spec_desc")
            Do While rd.Read
                spl.Add(New common.comboPair(rd.Item("spec_no"), rd.Item("spec_desc")))
            Loop
            rd.Close()

            For i = 0 To spl.Count - 1

                repX0 = New XtraRunSummary()

                repX0.Margins = fn_report_margins(repX0)

                pr_report_logo(repX0.logo, repX0.lblTitle.WidthF)
                repX0.DefaultPrinterSettingsUsing.UsePaperKind = True

                repX0.param_start_date.Value = dStartDate
                repX0.param_end_date.Value = dEndDate

                repX0.RequestParameters = False

                ' Each species gets its own report and query; spl(i) is the comboPair built above
                ' from spec_no and spec_desc.
                Dim sWholeSQL As String = fn_run_summary_sql(dStartDate, dEndDate, spl(i))

                repX0.XrPivotGrid1.DataSource = fn_select_da(sWholeSQL)

                repX0.Tag = spl(i)

                repX0.DataSource = Nothing

                If gTranslate Then
                    pr_translate_report(repX0)
                End If
                repX0.lblTimestamp.Visible = gTimestamp

                If gPrinter <> "" Then
                    repX0.PrinterName = gPrinter
                End If

                repX0.CreateDocument()

                ' The first rendered report becomes the container and later reports' pages are
                ' appended to it, so one document holds every species in description order.
                If repX Is Nothing Then
                    repX = repX0
                Else
                    repX.Pages.AddRange(repX0.Pages)
                End If

            Next

            spl.Clear()
            spl = Nothing

        End If

        ' Resets the email recipient before the report is shown.
        pr_set_email_recipient(0, 0, 0)

        ' In the all-species case with no species rows, repX stays Nothing and nothing is shown.
        If Not repX Is Nothing Then
            pr_show_report("PetAdmin", repX, "Run Summary (all)", sAction)
        End If

    End Sub

    ''' <summary>
    ''' Previews customer address labels using a label-sheet layout, then offers to save the layout;
    ''' returns OK only when the user chooses to save, Cancel otherwise.
    ''' </summary>
    Public Function fn_runreport_label_sheet(ByVal sAction As String, ByVal iLsNo As Integer, Optional ByVal arKeys As ArrayList = Nothing) As DialogResult

        Dim repX = New XtraLabelSheet()

        ' "Add" starts from fixed default sizes; any other action loads the row ls_no = iLsNo.
        If sAction = "Add" Then

            repX.param_name.Value = ""
            repX.param_height.Value = 300
            repX.param_vertical_pitch.Value = 310
            repX.param_width.Value = 500
            repX.param_horiz_pitch.Value = 510
            repX.param_top_margin.Value = 20
            repX.param_left_margin.Value = 10
            repX.param_top_indent.Value = 25
            repX.param_left_indent.Value = 25
            repX.param_paper_kind.Value = "A4"
            repX.param_landscape.Value = "Portrait"

        Else

            Dim rd As OleDbDataReader = fn_select("select * from tbllabelsheet where ls_no=" & iLsNo)
            rd.Read()

            repX.param_name.Value = rd.Item("ls_name")
            repX.param_height.Value = rd.Item("ls_height")
            repX.param_vertical_pitch.Value = rd.Item("ls_vertical")
            repX.param_width.Value = rd.Item("ls_width")
            repX.param_horiz_pitch.Value = rd.Item("ls_horizontal")
            repX.param_top_margin.Value = rd.Item("ls_top_margin")
            repX.param_left_margin.Value = rd.Item("ls_left_margin")
            repX.param_top_indent.Value = rd.Item("ls_top_indent")
            repX.param_left_indent.Value = rd.Item("ls_left_indent")
            repX.param_paper_kind.Value = rd.Item("ls_paper_kind")
            repX.param_landscape.Value = rd.Item("ls_orientation")

            rd.Close()

        End If
        ' "Show" hides every layout parameter, so the preview only prints labels.
        If sAction = "Show" Then
            repX.param_height.Visible = False
            repX.param_horiz_pitch.Visible = False
            repX.param_landscape.Visible = False
            repX.param_left_indent.Visible = False
            repX.param_left_margin.Visible = False
            repX.param_lines.Visible = False
            repX.param_name.Visible = False
            repX.param_paper_kind.Visible = False
            repX.param_top_indent.Visible = False
            repX.param_top_margin.Visible = False
            repX.param_vertical_pitch.Visible = False
            repX.param_width.Visible = False
        End If

        ' Customers flagged 'Y' for no promotion are always excluded; when arKeys is given, only
        ' those customer numbers are kept, joined with commas.
        Dim sSQL As String = "select * from tblcustomer where cust_nopromotion<>'Y'"
        If Not arKeys Is Nothing Then
            sSQL &= " and cust_no in ("
            For i = 0 To arKeys.Count - 1
                If i <> 0 Then sSQL &= ","
                sSQL &= arKeys.Item(i)
            Next
            sSQL &= ")"
        End If


        repX.RequestParameters = False
        repX.DataSource = Nothing
        repX.DataSource = fn_select_da(sSQL)
        repX.DataMember = repX.DataMember

        ' The parameter values are captured before the preview so they can be compared once
        ' pr_show_report returns.
        Dim sName As String = repX.param_name.Value
        Dim iHeight As Integer = repX.param_height.Value
        Dim iVertical As Integer = repX.param_vertical_pitch.Value
        Dim iWidth As Integer = repX.param_width.Value
        Dim iHorizontal As Integer = repX.param_horiz_pitch.Value
        Dim iTopMargin As Integer = repX.param_top_margin.Value
        Dim iLeftMargin As Integer = repX.param_left_margin.Value
        Dim iTopIndent As Integer = repX.param_top_indent.Value
        Dim iLeftIndent As Integer = repX.param_left_indent.Value
        Dim sPaperKind As String = repX.param_paper_kind.Value
        Dim sLandscape As String = repX.param_landscape.Value

        ' Hides the Parameters command and the margins warning in the preview.
        repX.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, CommandVisibility.None)
        repX.PrintingSystem.ShowMarginsWarning = False
        repX.CreateDocument()

        pr_show_report("PetAdmin", repX, "Label Sheet", "Preview")

        Dim bPropertiesHaveChanged As Boolean
        bPropertiesHaveChanged = sName <> sLSName _
            Or iHeight <> iLSHeight _
            Or iVertical <> iLSVertical _
            Or iWidth <> iLSWidth _
            Or iHorizontal <> iLSHorizontal _
            Or iTopMargin <> iLSTopMargin _
            Or iLeftMargin <> iLSLeftMargin _
            Or iTopIndent <> iLSTopIndent _
            Or iLeftIndent <> iLSLeftIndent _
            Or sPaperKind <> sLSPaperKind _
            Or sLandscape <> sLSLandscape

        ' A blank name becomes "(No name)" only after the comparison, so this affects the saved
        ' name but not the change test.
        If sLSName = "" Then
            sLSName = "(No name)"
        End If

        If bPropertiesHaveChanged Then
            If MsgBox("Do you want to save your changes (up to last 'Submit')?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' A non-negative iLsNo updates that row; a negative one inserts a new sheet. The
                ' name is cut to 50 characters and single quotes are doubled.
                If iLsNo >= 0 Then
                    fn_sql_write("update tbllabelsheet set ls_name='" & Replace(Left(sLSName, 50), "'", "''") _
                                & "',ls_height=" & iLSHeight _
                                & ",ls_width=" & iLSWidth _
                                & ",ls_vertical=" & iLSVertical _
                                & ",ls_horizontal=" & iLSHorizontal _
                                & ",ls_top_margin=" & iLSTopMargin _
                                & ",ls_left_margin=" & iLSLeftMargin _
                                & ",ls_top_indent=" & iLSTopIndent _
                                & ",ls_left_indent=" & iLSLeftIndent _
                                & ",ls_paper_kind='" & Replace(sLSPaperKind, "'", "''") _
                                & "',ls_orientation='" & Replace(sLSLandscape, "'", "''") _
                                & "' where ls_no=" & iLsNo)
                Else
                    fn_sql_write("insert into tbllabelsheet(ls_name,ls_height,ls_width,ls_vertical,ls_horizontal,ls_top_margin,ls_left_margin,ls_top_indent,ls_left_indent,ls_paper_kind,ls_orientation) " _
                                & "values ('" & Replace(Left(sLSName, 50), "'", "''") _
                                & "'," & iLSHeight _
                                & "," & iLSWidth _
                                & "," & iLSVertical _
                                & "," & iLSHorizontal _
                                & "," & iLSTopMargin _
                                & "," & iLSLeftMargin _
                                & "," & iLSTopIndent _
                                & "," & iLSLeftIndent _
                                & ",'" & Replace(sLSPaperKind, "'", "''") _
                                & "','" & Replace(sLSLandscape, "'", "''") _
                                & "')")
                End If
                Return DialogResult.OK
            Else
                Return DialogResult.Cancel
            End If
        Else
            Return DialogResult.Cancel
        End If
    End Function

    ''' <summary>
    ''' For one booking, runs every active report, RTF document, custom report and email template
    ''' whose trigger letters and booking types match, each with the "Email" action.
    ''' </summary>
    Public Sub pr_auto_email(ByVal sTrigger As String, ByVal iBkNo As Integer, ByVal iCustNo As Integer)

        Dim rd As OleDbDataReader = fn_select("select cust_no, cust_email, bk_type from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_no=" & iBkNo)
        rd.Read()
        ' The customer number is taken from the booking, replacing the passed value; it is ByVal,
        ' so the caller's value is unchanged.
        iCustNo = rd.Item("cust_no")
        Dim sCustEmail As String = Trim(rd.Item("cust_email"))
        Dim sBkType As String = Replace(rd.Item("bk_type"), "'", "''")
        rd.Close()

        ' No email address means nothing is sent.
        If (sCustEmail = "") Then Exit Sub

        Dim sTriggerLetter As String = ""

        ' An unlisted trigger leaves the letter empty, so the like pattern becomes '%%' and
        ' matches any non-null trigger text.
        Select Case sTrigger
            Case "Booking Added"
                sTriggerLetter = "a"
            Case "Booking Modified"
                sTriggerLetter = "b"
            Case "Status Confirmed"
                sTriggerLetter = "c"
            Case "Status Cancelled"
                sTriggerLetter = "d"
            Case "Payment Added"
                sTriggerLetter = "e"
            Case "Payment Modified"
                sTriggerLetter = "f"
            Case "Booking Added (Provisional)"
                sTriggerLetter = "g"
            Case "Booking Modified (Provisional)"
                sTriggerLetter = "h"
            Case "Paid in Full"
                sTriggerLetter = "i"
        End Select

        ' Each source is tagged 1 to 4 and sorted by that tag, so built-in reports run first, then
        ' RTF, custom reports and email templates.
        Dim sSQL As String = "select 1, rep_name, rep_triggers from tblreport where rep_active='Active' and rep_triggers like '%" & sTriggerLetter & "%' and rep_bktype like '%" & sBkType & "%' union " _
                            & "select 2, rtf_name, rtf_triggers from tblrtf where rtf_triggers like '%" & sTriggerLetter & "%' and rtf_bktype like '%" & sBkType & "%' union " _
                            & "select 3, custom_name, custom_triggers from tblcustom where custom_triggers like '%" & sTriggerLetter & "%' and custom_bktype like '%" & sBkType & "%' union " _
                            & "select 4, et_name, et_triggers from tblemailtemplate where et_triggers like '%" & sTriggerLetter & "%' and et_bktype like '%" & sBkType & "%' " _
                            & "order by 1"

        ' The module-level lists are cleared so they hold only this run's matches, in parallel:
        ' type at index i, name at the same index.
        arAutoEmailType.Clear()
        arAutoEmailName.Clear()
        rd = fn_select(sSQL)
        Do While rd.Read()
            arAutoEmailType.Add(rd.Item(0))
            arAutoEmailName.Add(rd.Item(1))
        Loop
        rd.Close()

        For i = 0 To arAutoEmailType.Count - 1
            ' Type 1 names are matched against the known report constants; a name matching none of
            ' them does nothing. Provisional invoice, acknowledgement and confirmation reuse the
            ' standard routines.
            Select Case arAutoEmailType.Item(i)
                Case 1 ' reports
                    Select Case arAutoEmailName.Item(i)
                        Case C_REPORT_ACK
                            pr_runreport_ack(iBkNo, iCustNo, "Email")
                        Case C_REPORT_CONF
                            pr_runreport_conf(iBkNo, iCustNo, "Email")
                        Case C_REPORT_CONTRACTS
                            pr_runreport_contract(iBkNo, iCustNo, "Email")
                        Case C_REPORT_INVOICES
                            pr_runreport_invoice(iBkNo, iCustNo, "Email")
                        Case C_REPORT_STATEMENT
                            ' The statement uses today as both its start and end date.
                            pr_runreport_statement(iCustNo, Today(), Today(), "Email")
                        Case C_REPORT_PROV_INVOICE
                            pr_runreport_invoice(iBkNo, iCustNo, "Email")
                        Case C_REPORT_PROV_ACK
                            pr_runreport_ack(iBkNo, iCustNo, "Email")
                        Case C_REPORT_PROV_CONF
                            pr_runreport_conf(iBkNo, iCustNo, "Email")
                    End Select
                Case 2 ' rtf
                    msword.pr_create_RTF_report(arAutoEmailName.Item(i), iBkNo, iCustNo, 0, "Email")
                Case 3 ' custom
                    pr_run_custom_report(arAutoEmailName.Item(i), Today(), Today(), Today(), iBkNo, iCustNo, 0, "", -1, "Email")
                Case 4 ' email templates
                    pr_run_email_template(arAutoEmailName.Item(i), Today(), Today(), Today(), iBkNo, iCustNo, 0, "", -1, "Email")
            End Select

        Next

    End Sub

    Partial Public Class SendEmailHandler
        Implements DevExpress.XtraPrinting.ICommandHandler

        ''' <summary>
        ''' Returns at once when CanHandleCommand refuses the command; otherwise handled takes
        ''' Process's result, which tells the printing system whether the command was dealt with
        ''' here.
        ''' </summary>
        Public Overridable Sub HandleCommand(ByVal command As DevExpress.XtraPrinting.PrintingSystemCommand, ByVal args() As Object, ByVal control As DevExpress.XtraPrinting.IPrintControl, ByRef handled As Boolean) Implements DevExpress.XtraPrinting.ICommandHandler.HandleCommand
            If Not CanHandleCommand(command, control) Then Exit Sub
            handled = Process(command, control)
        End Sub

    End Class

End Module
End Namespace
