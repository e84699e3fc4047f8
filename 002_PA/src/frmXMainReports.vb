' Builds report previews for an embedded DevExpress print preview control, PrintControl1, based on
' the item selected in one of two lists on the main MDI form. pr_select_report maps a fixed report
' name to its report class and runs it through the same setup chain: access check, printer,
' margins, logo, parameters, translation, timestamp, then CreateDocument. pr_select_custom instead
' loads a saved layout from tblcustom. Both start with pr_clear_report, so at most one printing
' system is attached to the control at a time. Both then add email, export and print command
' handlers to whichever printing system is attached.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Namespace PA
Public Class frmXMainReports
    Dim rep As New XtraReport
    ''' <summary>
    ''' Returns True on the first call and False on each later call. The Static flag keeps its value
    ''' between calls on the same form instance and is cleared right after being read.
    ''' </summary>
    Private Function fn_first_time() As Boolean
        Static first_time As Boolean = True

        ' The function result is taken before the flag is cleared, so the first caller still sees
        ' True.
        fn_first_time = first_time
        first_time = False
    End Function
    ''' <summary>
    ''' Nothing is set up on load; the preview stays empty until pr_select_report or
    ''' pr_select_custom attaches a printing system.
    ''' </summary>
    Private Sub frmMainReports_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Detaches the current preview so the next report starts from an empty control. When nothing
    ''' is attached it does nothing, which makes it harmless to call before every selection.
    ''' </summary>
    Public Sub pr_clear_report()
        If Not PrintControl1.PrintingSystem Is Nothing Then
            ' Sends the Parameters command with False so the parameter panel is turned off while
            ' the old printing system is still attached.
            PrintControl1.ExecCommand(PrintingSystemCommand.Parameters, New Object() {False})
            ' The generated document is disposed before the reference is dropped, because the
            ' control is then set to Nothing and this document is no longer reachable through it.
            PrintControl1.PrintingSystem.Document.Dispose()
            ' Leaving PrintingSystem as Nothing is what the check at the end of pr_select_report
            ' relies on to tell whether a case attached a new report.
            PrintControl1.PrintingSystem = Nothing

        End If
    End Sub
    ''' <summary>
    ''' Clears the preview, records the selected name, then picks a branch by matching the name
    ''' against the Case labels. A name that matches no label, or that lands on an empty Case,
    ''' leaves the control empty. A failed access check also leaves it empty and exits early. Only
    ''' when a branch attaches a printing system does the closing block add the preview commands.
    ''' </summary>
    Public Sub pr_select_report()
        ' Clearing comes first so that every early exit below, such as a denied access check,
        ' leaves an empty preview rather than the previous report.
        pr_clear_report()

        ' gReport holds the selected name even when the access check below later refuses the
        ' report.
        gReport = PA.frmXMainMDI.lstReports.SelectedItem

        ' Called with all zeros before any report object exists.
        pr_set_email_recipient(0, 0, 0)
        pr_check_report_options(PA.frmXMainMDI.lstReports.SelectedItem)
        ' Matching is on the list item's text, so a list entry must read exactly like one of these
        ' labels to produce a report.
        Select Case PA.frmXMainMDI.lstReports.SelectedItem
            Case "Address Book"
                ' A False result ends the whole method at this point. No report object is created,
                ' nothing is attached, and the closing block that adds command handlers does not
                ' run.
                If fn_access_allowed(access_index.C_ACCESS_RPT_ADDRESS_BOOK, True) = False Then Exit Sub
                Dim rptAddress As New XtraAddressBook
                ' An empty gPrinter keeps the report's own printer setting; any other value
                ' overrides it for this report only.
                If gPrinter <> "" Then rptAddress.PrinterName = gPrinter
                ' Margins are computed from the report object itself, so they are set before the
                ' document is generated.
                rptAddress.Margins = fn_report_margins(rptAddress)
                ' The logo is placed with the title label's width, so the title layout must
                ' already exist, which it does once the report is constructed.
                pr_report_logo(rptAddress.logo, rptAddress.lblTitle.WidthF)

                ' The report's printing system is attached to the preview before CreateDocument,
                ' so the pages it generates appear in PrintControl1.
                PrintControl1.PrintingSystem = rptAddress.PrintingSystem
                ' Paper kind is taken from the default printer settings rather than from the
                ' report design.
                rptAddress.DefaultPrinterSettingsUsing.UsePaperKind = True
                ' With RequestParameters on, the preview asks for the report's parameter values
                ' before the document is filled in.
                rptAddress.RequestParameters = True
                If gTranslate Then pr_translate_report(rptAddress)
                ' The timestamp label's visibility follows the global gTimestamp setting.
                rptAddress.lblTimestamp.Visible = gTimestamp
                ' CreateDocument runs last because it builds the pages from every setting applied
                ' above; anything changed after this would not show until the document is
                ' regenerated.
                rptAddress.CreateDocument()
            Case "Bookings (Invalid)"
                If fn_access_allowed(access_index.C_ACCESS_RPT_NOSHOWS, True) = False Then Exit Sub
                Dim rptInvalid As New XtraBookingsInvalid
                If gPrinter <> "" Then rptInvalid.PrinterName = gPrinter
                rptInvalid.Margins = fn_report_margins(rptInvalid)

                pr_report_logo(rptInvalid.logo, rptInvalid.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptInvalid.PrintingSystem
                rptInvalid.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptInvalid.RequestParameters = True
                If gTranslate Then pr_translate_report(rptInvalid)
                rptInvalid.lblTimestamp.Visible = gTimestamp
                rptInvalid.CreateDocument()

            Case "Bookings (Unconfirmed)"
                If fn_access_allowed(access_index.C_ACCESS_RPT_UNCONFIRMED, True) = False Then Exit Sub
                Dim rptUnconfirm As New XtraBookingsUnconfirmed
                If gPrinter <> "" Then rptUnconfirm.PrinterName = gPrinter
                rptUnconfirm.Margins = fn_report_margins(rptUnconfirm)
                pr_report_logo(rptUnconfirm.logo, rptUnconfirm.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptUnconfirm.PrintingSystem

                rptUnconfirm.DefaultPrinterSettingsUsing.UsePaperKind = True

                rptUnconfirm.RequestParameters = True

                If gTranslate Then pr_translate_report(rptUnconfirm)
                rptUnconfirm.lblTimestamp.Visible = gTimestamp
                rptUnconfirm.CreateDocument()

            Case "Check In"
                If fn_access_allowed(access_index.C_ACCESS_RPT_CHECK_IN, True) = False Then Exit Sub

                Dim rptcheck_in As New XtraCheckIn

                If gPrinter <> "" Then rptcheck_in.PrinterName = gPrinter


                rptcheck_in.Margins = fn_report_margins(rptcheck_in)
                pr_report_logo(rptcheck_in.logo, rptcheck_in.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptcheck_in.PrintingSystem

                rptcheck_in.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptcheck_in.RequestParameters = True

                If gTranslate Then pr_translate_report(rptcheck_in)
                rptcheck_in.lblTimestamp.Visible = gTimestamp
                rptcheck_in.CreateDocument()
            Case "Check Out"
                If fn_access_allowed(access_index.C_ACCESS_RPT_CHECK_OUT, True) = False Then Exit Sub

                Dim rptcheck_out As New XtraCheckOut

                If gPrinter <> "" Then rptcheck_out.PrinterName = gPrinter


                rptcheck_out.Margins = fn_report_margins(rptcheck_out)
                pr_report_logo(rptcheck_out.logo, rptcheck_out.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptcheck_out.PrintingSystem

                rptcheck_out.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptcheck_out.RequestParameters = True

                If gTranslate Then pr_translate_report(rptcheck_out)
                rptcheck_out.lblTimestamp.Visible = gTimestamp
                rptcheck_out.CreateDocument()
            Case "Customer Spend"
                If fn_access_allowed(access_index.C_ACCESS_RPT_CUSTSPEND, True) = False Then Exit Sub
                Dim rpt_cust_spend As New XtraCustSpend
                If gPrinter <> "" Then rpt_cust_spend.PrinterName = gPrinter
                rpt_cust_spend.Margins = fn_report_margins(rpt_cust_spend)
                pr_report_logo(rpt_cust_spend.logo, rpt_cust_spend.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rpt_cust_spend.PrintingSystem

                rpt_cust_spend.DefaultPrinterSettingsUsing.UsePaperKind = True
                rpt_cust_spend.RequestParameters = True

                If gTranslate Then pr_translate_report(rpt_cust_spend)
                rpt_cust_spend.lblTimestamp.Visible = gTimestamp
                rpt_cust_spend.CreateDocument()
            Case "Clubs"
                If fn_access_allowed(access_index.C_ACCESS_RPT_CLUBS, True) = False Then Exit Sub

                Dim rptClubs As New XtraClubs
                If gPrinter <> "" Then rptClubs.PrinterName = gPrinter

                rptClubs.Margins = fn_report_margins(rptClubs)
                pr_report_logo(rptClubs.logo, rptClubs.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptClubs.PrintingSystem

                rptClubs.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptClubs.RequestParameters = True

                If gTranslate Then pr_translate_report(rptClubs)
                rptClubs.lblTimestamp.Visible = gTimestamp
                rptClubs.CreateDocument()

            Case "Debtors"
                If fn_access_allowed(access_index.C_ACCESS_RPT_DEBTORS, True) = False Then Exit Sub
                Dim rptDebtors As New XtraDebtors
                If gPrinter <> "" Then rptDebtors.PrinterName = gPrinter

                rptDebtors.Margins = fn_report_margins(rptDebtors)
                pr_report_logo(rptDebtors.logo, rptDebtors.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptDebtors.PrintingSystem

                rptDebtors.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptDebtors.RequestParameters = True

                If gTranslate Then pr_translate_report(rptDebtors)
                rptDebtors.lblTimestamp.Visible = gTimestamp
                rptDebtors.CreateDocument()
            Case "Diary Schedule"
                If fn_access_allowed(access_index.C_ACCESS_RPT_DIARY, True) = False Then Exit Sub
                Dim rptDiarySchedule As New XtraDiarySchedule
                If gPrinter <> "" Then rptDiarySchedule.PrinterName = gPrinter

                rptDiarySchedule.Margins = fn_report_margins(rptDiarySchedule)
                pr_report_logo(rptDiarySchedule.logo, rptDiarySchedule.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptDiarySchedule.PrintingSystem

                rptDiarySchedule.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptDiarySchedule.RequestParameters = True

                If gTranslate Then pr_translate_report(rptDiarySchedule)
                rptDiarySchedule.lblTimestamp.Visible = gTimestamp
                rptDiarySchedule.CreateDocument()
            Case "Diary Detail"
                If fn_access_allowed(access_index.C_ACCESS_RPT_DIARY_DETAIL, True) = False Then Exit Sub
                Dim rptDiaryDetail As New XtraDiaryDetail
                If gPrinter <> "" Then rptDiaryDetail.PrinterName = gPrinter

                rptDiaryDetail.Margins = fn_report_margins(rptDiaryDetail)
                pr_report_logo(rptDiaryDetail.logo, rptDiaryDetail.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptDiaryDetail.PrintingSystem

                rptDiaryDetail.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptDiaryDetail.RequestParameters = True

                If gTranslate Then pr_translate_report(rptDiaryDetail)
                rptDiaryDetail.lblTimestamp.Visible = gTimestamp
                rptDiaryDetail.CreateDocument()
            ' Matches these names but builds nothing, so PrintingSystem stays Nothing and the
            ' closing block is skipped.
            Case "Customer Retention", "Daily Log"

            Case "Deferred Income Detail"
                If fn_access_allowed(access_index.C_ACCESS_RPT_INCOME_DETAIL, True) = False Then Exit Sub
                ' The deferred reports all use XtraMPSFinDetail, and the Tag string is what
                ' carries the variant name to it. These branches skip the logo,
                ' translation and timestamp that the other reports apply.
                Dim rpt_deferredDetail As New XtraMPSFinDetail

                If gPrinter <> "" Then rpt_deferredDetail.PrinterName = gPrinter

                rpt_deferredDetail.Margins = fn_report_margins(rpt_deferredDetail)
                PrintControl1.PrintingSystem = rpt_deferredDetail.PrintingSystem
                rpt_deferredDetail.DefaultPrinterSettingsUsing.UsePaperKind = True
                rpt_deferredDetail.RequestParameters = True

                rpt_deferredDetail.Tag = "Deferred Income Detail"
                rpt_deferredDetail.CreateDocument()
            ' Same report class as the detail variant; only the access key and the Tag string
            ' differ.
            Case "Deferred Income Summary"
                If fn_access_allowed(access_index.C_ACCESS_RPT_INCOME_SUMMARY, True) = False Then Exit Sub
                Dim rpt_deferredIncDetail As New XtraMPSFinDetail

                If gPrinter <> "" Then rpt_deferredIncDetail.PrinterName = gPrinter

                rpt_deferredIncDetail.Margins = fn_report_margins(rpt_deferredIncDetail)
                PrintControl1.PrintingSystem = rpt_deferredIncDetail.PrintingSystem
                rpt_deferredIncDetail.DefaultPrinterSettingsUsing.UsePaperKind = True
                rpt_deferredIncDetail.RequestParameters = True
                rpt_deferredIncDetail.Tag = "Deferred Income Summary"
                rpt_deferredIncDetail.CreateDocument()
            Case "Deferred Revenue Detail"
                If fn_access_allowed(access_index.C_ACCESS_RPT_REVENUE_DETAIL, True) = False Then Exit Sub
                Dim rpt_deferredRevDetail As New XtraMPSFinDetail

                If gPrinter <> "" Then rpt_deferredRevDetail.PrinterName = gPrinter

                rpt_deferredRevDetail.Margins = fn_report_margins(rpt_deferredRevDetail)
                PrintControl1.PrintingSystem = rpt_deferredRevDetail.PrintingSystem
                rpt_deferredRevDetail.DefaultPrinterSettingsUsing.UsePaperKind = True
                rpt_deferredRevDetail.RequestParameters = True
                rpt_deferredRevDetail.Tag = "Deferred Revenue Detail"

                rpt_deferredRevDetail.CreateDocument()
            Case "Deferred Revenue Summary"
                If fn_access_allowed(access_index.C_ACCESS_RPT_REVENUE_SUMMARY, True) = False Then Exit Sub
                Dim rpt_deferredRevSummary As New XtraMPSFinDetail

                If gPrinter <> "" Then rpt_deferredRevSummary.PrinterName = gPrinter

                rpt_deferredRevSummary.Margins = fn_report_margins(rpt_deferredRevSummary)
                PrintControl1.PrintingSystem = rpt_deferredRevSummary.PrintingSystem
                rpt_deferredRevSummary.DefaultPrinterSettingsUsing.UsePaperKind = True
                rpt_deferredRevSummary.RequestParameters = True
                rpt_deferredRevSummary.Tag = "Deferred Revenue Summary"
                rpt_deferredRevSummary.CreateDocument()
            ' The discount variant also reuses XtraMPSFinDetail and is told its role only through
            ' the Tag set below.
            Case "Deferred Discount"
                If fn_access_allowed(access_index.C_ACCESS_RPT_DISCOUNT, True) = False Then Exit Sub
                Dim rpt_DeferredDiscount As New XtraMPSFinDetail

                If gPrinter <> "" Then rpt_DeferredDiscount.PrinterName = gPrinter

                rpt_DeferredDiscount.Margins = fn_report_margins(rpt_DeferredDiscount)
                PrintControl1.PrintingSystem = rpt_DeferredDiscount.PrintingSystem
                rpt_DeferredDiscount.DefaultPrinterSettingsUsing.UsePaperKind = True

                rpt_DeferredDiscount.RequestParameters = True

                rpt_DeferredDiscount.Tag = "Deferred Discount"
                rpt_DeferredDiscount.CreateDocument()
            Case "Events"
                If fn_access_allowed(access_index.C_ACCESS_RPT_EVENTS, True) = False Then Exit Sub
                Dim rptEvents As New XtraEvents
                If gPrinter <> "" Then rptEvents.PrinterName = gPrinter

                rptEvents.Margins = fn_report_margins(rptEvents)
                pr_report_logo(rptEvents.logo, rptEvents.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptEvents.PrintingSystem

                rptEvents.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptEvents.RequestParameters = True

                If gTranslate Then pr_translate_report(rptEvents)
                rptEvents.lblTimestamp.Visible = gTimestamp
                rptEvents.CreateDocument()
            Case "Feeding List"
                If fn_access_allowed(access_index.C_ACCESS_RPT_FEEDING, True) = False Then Exit Sub
                Dim rptFeeding As New XtraFeedList
                If gPrinter <> "" Then rptFeeding.PrinterName = gPrinter

                rptFeeding.Margins = fn_report_margins(rptFeeding)
                pr_report_logo(rptFeeding.logo, rptFeeding.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptFeeding.PrintingSystem

                rptFeeding.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptFeeding.RequestParameters = True

                If gTranslate Then pr_translate_report(rptFeeding)
                rptFeeding.lblTimestamp.Visible = gTimestamp
                rptFeeding.CreateDocument()

            Case "Medication List"
                If fn_access_allowed(access_index.C_ACCESS_RPT_MEDICATION, True) = False Then Exit Sub
                Dim rptMedic As New XtraMedicList
                If gPrinter <> "" Then rptMedic.PrinterName = gPrinter

                rptMedic.Margins = fn_report_margins(rptMedic)
                pr_report_logo(rptMedic.logo, rptMedic.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptMedic.PrintingSystem

                rptMedic.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptMedic.RequestParameters = True

                If gTranslate Then pr_translate_report(rptMedic)
                rptMedic.lblTimestamp.Visible = gTimestamp
                rptMedic.CreateDocument()
            Case "Inoculation Expiry"
                If fn_access_allowed(access_index.C_ACCESS_RPT_INOC_EXPIRY, True) = False Then Exit Sub
                Dim rptVaccine As New XtraVaccine

                If gPrinter <> "" Then rptVaccine.PrinterName = gPrinter

                ' Each row of tblinnoculation, in order of its first column, becomes one extra
                ' string parameter on the report. These parameters are added before
                ' RequestParameters is set, so they appear in the same parameter prompt.
                Dim dsvac As OleDb.OleDbDataReader = fn_select("select * from tblinnoculation order by 1")
                Dim p As DevExpress.XtraReports.Parameters.Parameter
                Try
                    ' An empty table adds no parameters and the report still runs with only its
                    ' designed ones.
                    Do While dsvac.Read
                        p = New DevExpress.XtraReports.Parameters.Parameter

                        ' The parameter name is p_ joined to the row's inn_no, for example inn_no
                        ' 3 gives p_3. Two rows with the same inn_no would produce the same
                        ' parameter name.
                        p.Name = "p_" & dsvac("inn_no")
                        p.Type = GetType(String)
                        ' inn_desc becomes the prompt text the user sees next to the parameter.
                        p.Description = dsvac("inn_desc")
                        p.Visible = True
                        ' Each added parameter starts blank, so the user fills it in on the
                        ' prompt.
                        p.Value = ""
                        rptVaccine.Parameters.Add(p)
                    Loop
                Finally
                    ' The reader is closed whether or not reading a row throws.
                    dsvac.Close()
                End Try

                rptVaccine.Margins = fn_report_margins(rptVaccine)
                pr_report_logo(rptVaccine.logo, rptVaccine.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptVaccine.PrintingSystem

                rptVaccine.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptVaccine.RequestParameters = True
                If gTranslate Then pr_translate_report(rptVaccine)
                rptVaccine.lblTimestamp.Visible = gTimestamp
                rptVaccine.CreateDocument()
            Case "Invoices"
                If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub
                ' The invoices report skips the margins, logo and timestamp steps that the other
                ' branches apply; it only gets the printer, paper kind, parameters and
                ' translation.
                Dim rptInvoices As New XtraBatchInvoices
                If gPrinter <> "" Then rptInvoices.PrinterName = gPrinter

                PrintControl1.PrintingSystem = rptInvoices.PrintingSystem

                rptInvoices.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptInvoices.RequestParameters = True

                If gTranslate Then pr_translate_report(rptInvoices)
                rptInvoices.CreateDocument()

            Case "Movements"
                If fn_access_allowed(access_index.C_ACCESS_RPT_MOVEMENTS, True) = False Then Exit Sub
                Dim rptMovements As New XtraMovements
                If gPrinter <> "" Then rptMovements.PrinterName = gPrinter

                rptMovements.Margins = fn_report_margins(rptMovements)
                pr_report_logo(rptMovements.logo, rptMovements.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptMovements.PrintingSystem

                rptMovements.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptMovements.RequestParameters = True

                If gTranslate Then pr_translate_report(rptMovements)
                rptMovements.lblTimestamp.Visible = gTimestamp
                rptMovements.CreateDocument()
            Case "New Customers"
                If fn_access_allowed(access_index.C_ACCESS_RPT_NEWCUST, True) = False Then Exit Sub
                Dim rptNewCust As New XtraNewCustomers
                If gPrinter <> "" Then rptNewCust.PrinterName = gPrinter

                rptNewCust.Margins = fn_report_margins(rptNewCust)
                pr_report_logo(rptNewCust.logo, rptNewCust.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptNewCust.PrintingSystem

                rptNewCust.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptNewCust.RequestParameters = True

                If gTranslate Then pr_translate_report(rptNewCust)
                rptNewCust.lblTimestamp.Visible = gTimestamp
                rptNewCust.CreateDocument()

            Case "Payment Details"
                If fn_access_allowed(access_index.C_ACCESS_RPT_PAYMENTS, True) = False Then Exit Sub
                Dim rptPayments As New XtraPayments

                If gPrinter <> "" Then rptPayments.PrinterName = gPrinter

                rptPayments.Margins = fn_report_margins(rptPayments)
                pr_report_logo(rptPayments.logo, rptPayments.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptPayments.PrintingSystem


                rptPayments.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptPayments.RequestParameters = True

                If gTranslate Then pr_translate_report(rptPayments)
                rptPayments.lblTimestamp.Visible = gTimestamp
                rptPayments.CreateDocument()

            Case "Payment Summary"
                If fn_access_allowed(access_index.C_ACCESS_RPT_PAYMENT_SUMMARY, True) = False Then Exit Sub

                Dim rptPaymentSummary As New XtraPaymentSummary
                If gPrinter <> "" Then rptPaymentSummary.PrinterName = gPrinter

                rptPaymentSummary.Margins = fn_report_margins(rptPaymentSummary)
                pr_report_logo(rptPaymentSummary.logo, rptPaymentSummary.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptPaymentSummary.PrintingSystem


                rptPaymentSummary.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptPaymentSummary.RequestParameters = True

                If gTranslate Then pr_translate_report(rptPaymentSummary)
                rptPaymentSummary.lblTimestamp.Visible = gTimestamp
                rptPaymentSummary.CreateDocument()
            Case "Pets Here"
                If fn_access_allowed(access_index.C_ACCESS_RPT_PETS_HERE, True) = False Then Exit Sub
                Dim rptPetsHere As New XtraPetsHere
                If gPrinter <> "" Then rptPetsHere.PrinterName = gPrinter

                rptPetsHere.Margins = fn_report_margins(rptPetsHere)
                pr_report_logo(rptPetsHere.logo, rptPetsHere.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptPetsHere.PrintingSystem


                rptPetsHere.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptPetsHere.RequestParameters = True

                If gTranslate Then pr_translate_report(rptPetsHere)
                rptPetsHere.lblTimestamp.Visible = gTimestamp
                rptPetsHere.CreateDocument()
            Case "Pet Details", "Run Cards"
            Case "Run View Summary"
                If fn_access_allowed(access_index.C_ACCESS_RPT_RUNVIEW_SUMMARY, True) = False Then Exit Sub
                Dim rptRunSum As New XtraRunSummary
                If gPrinter <> "" Then rptRunSum.PrinterName = gPrinter

                rptRunSum.Margins = fn_report_margins(rptRunSum)
                pr_report_logo(rptRunSum.logo, rptRunSum.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptRunSum.PrintingSystem


                rptRunSum.DefaultPrinterSettingsUsing.UsePaperKind = True
                ' The report's data source is handed to the pivot grid, and the report's own
                ' source is then cleared. This way the pivot grid summarises the rows while the
                ' report's bands are not repeated once per row.
                rptRunSum.XrPivotGrid1.DataSource = rptRunSum.DataSource
                rptRunSum.DataSource = Nothing
                rptRunSum.RequestParameters = True

                ' Defaults shown in the parameter prompt: the range starts today and ends one
                ' calendar month later. For example, 15 March gives 15 April, while 31 January
                ' ends on the last day of February because month addition clamps to the month's
                ' length.
                rptRunSum.param_start_date.Value = Today
                rptRunSum.param_end_date.Value = DateAdd(DateInterval.Month, 1, Today())


                If gTranslate Then pr_translate_report(rptRunSum)
                rptRunSum.lblTimestamp.Visible = gTimestamp
                rptRunSum.CreateDocument()
            Case "Run View Detail"
                If fn_access_allowed(access_index.C_ACCESS_RPT_RUNVIEW_DETAIL, True) = False Then Exit Sub
                Dim rptRunDetail As New XtraRunDetail
                If gPrinter <> "" Then rptRunDetail.PrinterName = gPrinter

                rptRunDetail.Margins = fn_report_margins(rptRunDetail)
                pr_report_logo(rptRunDetail.logo, rptRunDetail.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptRunDetail.PrintingSystem


                rptRunDetail.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptRunDetail.RequestParameters = True
                ' The single date parameter defaults to today before the prompt is shown.
                rptRunDetail.param_date.Value = Today

                If gTranslate Then pr_translate_report(rptRunDetail)
                rptRunDetail.lblTimestamp.Visible = gTimestamp
                rptRunDetail.CreateDocument()
            Case "Run Overload"
                If fn_access_allowed(access_index.C_ACCESS_RPT_RUN_OVERLOAD, True) = False Then Exit Sub
                Dim rptOverload As New XtraRunOverload
                If gPrinter <> "" Then rptOverload.PrinterName = gPrinter

                rptOverload.Margins = fn_report_margins(rptOverload)
                pr_report_logo(rptOverload.logo, rptOverload.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptOverload.PrintingSystem

                rptOverload.DefaultPrinterSettingsUsing.UsePaperKind = True

                ' The customer parameter is hidden and fixed at -1, so the prompt never offers it
                ' and this report always runs with that value.
                rptOverload.param_cust_no.Visible = False
                rptOverload.param_cust_no.Value = -1

                rptOverload.RequestParameters = True

                If gTranslate Then pr_translate_report(rptOverload)
                rptOverload.lblTimestamp.Visible = gTimestamp
                rptOverload.CreateDocument()
            Case "Sales Forecast"
                If fn_access_allowed(access_index.C_ACCESS_RPT_SALES, True) = False Then Exit Sub
                Dim rptSales As New XtraSales
                If gPrinter <> "" Then rptSales.PrinterName = gPrinter

                rptSales.Margins = fn_report_margins(rptSales)
                pr_report_logo(rptSales.logo, rptSales.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptSales.PrintingSystem


                rptSales.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptSales.RequestParameters = True

                If gTranslate Then pr_translate_report(rptSales)

                rptSales.lblTimestamp.Visible = gTimestamp
                rptSales.CreateDocument()
            Case "Sales Totals"
                If fn_access_allowed(access_index.C_ACCESS_RPT_SALES_TOTALS, True) = False Then Exit Sub
                Dim rptSalesT As New XtraSalesTotals

                If gPrinter <> "" Then rptSalesT.PrinterName = gPrinter

                rptSalesT.Margins = fn_report_margins(rptSalesT)
                pr_report_logo(rptSalesT.logo, rptSalesT.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptSalesT.PrintingSystem


                rptSalesT.DefaultPrinterSettingsUsing.UsePaperKind = True
                ' Same hand-over as the run view summary: the pivot grid takes the rows and the
                ' report itself gets no data source.
                rptSalesT.XrPivotGrid1.DataSource = rptSalesT.DataSource
                rptSalesT.DataSource = Nothing
                rptSalesT.RequestParameters = True

                If gTranslate Then pr_translate_report(rptSalesT)
                rptSalesT.lblTimestamp.Visible = gTimestamp
                rptSalesT.CreateDocument()

            ' Services matches but builds nothing, leaving the preview empty.
            Case "Services"
            Case "Service Summary"
                If fn_access_allowed(access_index.C_ACCESS_RPT_SERVICE_SUMMARY, True) = False Then Exit Sub

                Dim rptServiceSumm As New XtraServiceSummary
                If gPrinter <> "" Then rptServiceSumm.PrinterName = gPrinter

                rptServiceSumm.Margins = fn_report_margins(rptServiceSumm)
                pr_report_logo(rptServiceSumm.logo, rptServiceSumm.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptServiceSumm.PrintingSystem


                rptServiceSumm.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptServiceSumm.RequestParameters = True

                If gTranslate Then pr_translate_report(rptServiceSumm)
                rptServiceSumm.lblTimestamp.Visible = gTimestamp
                rptServiceSumm.CreateDocument()
            ' These names match but build nothing, leaving the preview empty.
            Case "Register (Day Camp)", "Report Services"
            Case "Stand By"
                If fn_access_allowed(access_index.C_ACCESS_RPT_STANDBY, True) = False Then Exit Sub
                Dim rptStandBy As New XtraStandBy
                If gPrinter <> "" Then rptStandBy.PrinterName = gPrinter

                rptStandBy.Margins = fn_report_margins(rptStandBy)
                pr_report_logo(rptStandBy.logo, rptStandBy.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptStandBy.PrintingSystem


                rptStandBy.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptStandBy.RequestParameters = True

                If gTranslate Then pr_translate_report(rptStandBy)
                rptStandBy.lblTimestamp.Visible = gTimestamp
                rptStandBy.CreateDocument()
            ' Matches but builds nothing, leaving the preview empty.
            Case "Statement of Account"

            Case "Vets"
                If fn_access_allowed(access_index.C_ACCESS_RPT_VETS, True) = False Then Exit Sub
                Dim rptVets As New XtraVets
                If gPrinter <> "" Then rptVets.PrinterName = gPrinter

                rptVets.Margins = fn_report_margins(rptVets)
                pr_report_logo(rptVets.logo, rptVets.lblTitle.WidthF)
                PrintControl1.PrintingSystem = rptVets.PrintingSystem


                rptVets.DefaultPrinterSettingsUsing.UsePaperKind = True
                rptVets.RequestParameters = True

                If gTranslate Then pr_translate_report(rptVets)
                rptVets.lblTimestamp.Visible = gTimestamp
                rptVets.CreateDocument()


        End Select

        ' Reached only when no Exit Sub fired. It does anything only if a branch attached a
        ' printing system, which leaves out the empty cases and unmatched names.
        If Not PrintControl1.PrintingSystem Is Nothing Then

            ' The close button is hidden because the preview is embedded in this form rather than
            ' opened in its own window.
            PrintControl1.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.ClosePreview, CommandVisibility.None)

            ' The three handlers are registered on this printing system so the email, export and
            ' print commands go through them. A new printing system is attached on each selection,
            ' so the handlers are not stacked on one object.
            PrintControl1.PrintingSystem.AddCommandHandler(New SendEmailHandler)
            PrintControl1.PrintingSystem.AddCommandHandler(New ExportHandler)
            PrintControl1.PrintingSystem.AddCommandHandler(New PrintHandler)

            ' pr_page is tied to this printing system's PageSettingsChanged, so page setup changes
            ' made in the preview are passed on. Because the previous system was disposed in
            ' pr_clear_report, the event is wired once per attached system.
            AddHandler PrintControl1.PrintingSystem.PageSettingsChanged, AddressOf pr_page
        End If
    End Sub
    ''' <summary>
    ''' This runs on PageSettingsChanged and passes the live printing system to
    ''' pr_new_set_report_defaults with "LanreLix" as the first argument.
    ''' </summary>
    Private Sub pr_page(ByVal sender As Object, ByVal e As EventArgs)
        Dim doc = PrintControl1.PrintingSystem.Document
        ' Passes the printing system that is attached now, which is the one whose page settings
        ' just changed, because pr_page is only wired to the system attached by pr_select_report.
        pr_new_set_report_defaults("LanreLix", PrintControl1.PrintingSystem)

    End Sub
    ''' <summary>
    ''' Builds a preview from a layout saved in tblcustom under the selected custom name, rather
    ''' than from a compiled report class. It clears the preview, reads the saved layout and email
    ''' number, loads the layout into a blank XtraReport, and feeds it from tblsystem. It then
    ''' applies saved defaults and adds the same preview commands as pr_select_report.
    ''' </summary>
    Public Sub pr_select_custom()
        ' With nothing selected it exits before clearing, so the current preview stays on screen.
        If PA.frmXMainMDI.lstCustom.SelectedIndex = -1 Then Exit Sub
        pr_clear_report()

        ' gReport is set to the custom name, just as pr_select_report sets it to the standard
        ' report name.
        gReport = PA.frmXMainMDI.lstCustom.SelectedItem
        Dim se As String = ""
        ' Single quotes in the name are doubled so the name stays inside the SQL literal; for
        ' example O'Neil is sent as 'O''Neil'.
        Dim rsc As OleDb.OleDbDataReader = fn_select("select * from tblcustom where custom_name='" & Replace(CStr(PA.frmXMainMDI.lstCustom.SelectedItem), "'", "''") & "'")
        ' Only the first matching row is used. custom_data holds the serialized layout, and
        ' custom_email_no is copied to the global gEmailNo.
        rsc.Read()
        se = rsc("custom_data")
        gEmailNo = rsc("custom_email_no")
        ' The reader is closed before any report work starts, so the connection is free for the
        ' data adapter below.
        rsc.Close()

        ' Called with all zeros after gEmailNo has been set from the saved row.
        pr_set_email_recipient(0, 0, 0)
        Dim rpt As New XtraReport
        ' The saved layout string is turned into a stream so LoadLayout can restore the report
        ' design.
        rpt.LoadLayout(fn_string_to_stream(se))

        ' Attached before CreateDocument so the generated pages show in the preview.
        PrintControl1.PrintingSystem = rpt.PrintingSystem

        ' The shared gComm command is reused, and its CommandText is overwritten here. Any later
        ' code that runs gComm without setting its own text will query tblsystem.
        gComm.CommandText = "select * from tblsystem"
        Dim da As New OleDb.OleDbDataAdapter(gComm)

        ' The adapter becomes the report's data adapter, so the loaded layout is filled from
        ' tblsystem.
        rpt.DataAdapter = da
        rpt.RequestParameters = True


        ' The document is generated before the saved defaults are applied on the next line.
        rpt.CreateDocument()

        ' Defaults are looked up under the Custom category and the selected name, and applied to
        ' this report.
        pr_get_report_defaults("Custom", PA.frmXMainMDI.lstCustom.SelectedItem, rpt)


        ' No Nothing check is needed here because a printing system was attached a few lines
        ' above. Unlike pr_select_report, no PageSettingsChanged handler is wired for custom
        ' reports.
        PrintControl1.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.ClosePreview, CommandVisibility.None)

        ' The same three command handlers as for standard reports, registered on the newly
        ' attached printing system.
        PrintControl1.PrintingSystem.AddCommandHandler(New SendEmailHandler)
        PrintControl1.PrintingSystem.AddCommandHandler(New ExportHandler)
        PrintControl1.PrintingSystem.AddCommandHandler(New PrintHandler)



    End Sub
End Class
End Namespace
