' Builds booking invoices as DevExpress reports, either for one booking or for every booking that
' matches a caller-supplied SQL filter. The single version reads the booking status, then fills an
' XtraInvoice with customer, amount, text, VAT and diary-date fields. It binds the invoice lines
' and, when enabled, a payments subreport, then creates the document and passes it to
' pr_show_report. The batch version counts the matches, asks for confirmation when there are many,
' and builds one invoice per row while moving a progress bar. It merges every invoice's pages into
' the first report, and both versions read the global printer, preference, translation and
' timestamp settings.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Namespace PA
Partial Public Module reports

    ''' <summary>
    ''' Report option name used for ordinary invoices; pr_check_report_options receives it by name.
    ''' </summary>
    Public Const C_REPORT_INVOICES As String = "Invoices"
    ''' <summary>
    ''' Report option name used instead of the ordinary one when the booking status is "P".
    ''' </summary>
    Public Const C_REPORT_PROV_INVOICE As String = "Provisional Invoice"

    ''' <summary>
    ''' Shows or prints the invoice for one booking, with sAction passed straight through to
    ''' pr_show_report.
    ''' </summary>
    Public Sub pr_runreport_invoice(iBkNo As Integer, iCustNo As Integer, sAction As String)
        ' Leaves without building anything when the invoice-report access check fails.
        If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub
        Dim sTradingName As String = fn_GetSystemValue("TRADING_NAME")
        Dim objData As OleDbDataReader
        ' Reads only the status first, because it decides which report options load before the
        ' invoice object exists; the booking must exist, since Read's result is not checked.
        objData = fn_select("select bk_status from tblbooking where bk_no=" & iBkNo)
        objData.Read()
        Dim sBkStatus As String = objData.Item("bk_status")
        objData.Close()

        pr_check_report_options(IIf(sBkStatus = "P", C_REPORT_PROV_INVOICE, C_REPORT_INVOICES))

        Dim xrptInv As XtraInvoice = New XtraInvoice
        If gPrinter <> "" Then xrptInv.PrinterName = gPrinter

        Dim sAddress As String = ""
        ' Second read joins the booking to its customer; this reader stays open until every field
        ' the method needs has been copied out.
        objData = fn_select("select * from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_no=" & iBkNo)
        objData.Read()
        sAddress = fn_address_report(objData)

        Dim sTitle As String = objData.Item("cust_title")
        Dim sForename As String = objData.Item("cust_forename")
        ' Builds the display name from whichever parts are present: title "Mr", empty forename and
        ' surname "Smith" give "Mr Smith", while empty title, forename "Ann" and surname "Lee"
        ' give "Ann Lee".
        If sTitle <> "" Then sTitle &= " "
        If sForename <> "" Then sTitle &= sForename & " "
        xrptInv.cellName.Text = sTitle & objData.Item("cust_surname")
        If sBkStatus = "P" Then
            xrptInv.lblTitle.Text = "Pro Forma Invoice / Quote"
        End If

        ' Status "A" hides both the booking-number caption and its value.
        If sBkStatus = "A" Then
            xrptInv.cellBkNo.Visible = False
            xrptInv.lblBkNo.Visible = False
        End If

        ' A customer reference is shown only when both the reference and its display flag are
        ' non-empty; And evaluates both sides.
        If objData.Item("cust_ref") <> "" And objData.Item("cust_ref_on_inv") <> "" Then
            xrptInv.lblYourRef.Visible = True
            xrptInv.lblYourRefText.Visible = True
            xrptInv.lblYourRefText.Text = objData.Item("cust_ref")
            If objData.Item("cust_ref_on_inv") = "S" Then                       ' S=Show on screen
                ' Clearing the parameters means the report holds no customer-reference parameter
                ' to fill.
                xrptInv.Parameters.Clear()
            Else                                                                ' P=Popup every time
                xrptInv.param_cust_ref.Value = objData.Item("cust_ref")         ' Insert into field inside report
            End If
        Else
            ' With no customer reference, a trading name containing this text (case-insensitive)
            ' reuses the reference slot to show the booking end time under the caption "Actual
            ' Time".
            If InStr(sTradingName, "birchwood kennels", CompareMethod.Text) > 0 Then
                xrptInv.lblYourRef.Visible = True
                xrptInv.lblYourRefText.Visible = True
                xrptInv.lblYourRef.Text = "Actual Time"
                xrptInv.lblYourRefText.Text = objData.Item("bk_end_time")
                xrptInv.param_cust_ref.Value = objData.Item("bk_end_time")
            Else
                xrptInv.lblYourRef.Visible = False
                xrptInv.lblYourRefText.Visible = False
                xrptInv.Parameters.Clear()
            End If
        End If

        xrptInv.cellBkInvNo.Text = objData.Item("bk_inv_no")
        xrptInv.cellBkInvDate.Text = String.Format("{0:d}", objData.Item("bk_inv_date"))
        xrptInv.cellDates.Text = String.Format("{0:d} - {1:d}", objData.Item("bk_start_date"), objData.Item("bk_end_date"))
        xrptInv.cellBkNo.Text = objData.Item("bk_no")
        xrptInv.cellBkDiscTotal.Text = String.Format("{0:c}", objData.Item("bk_disc_total"))
        xrptInv.cellBkGrossAmt.Text = String.Format("{0:c}", objData.Item("bk_gross_amt"))
        xrptInv.cellBkPaidAmt.Text = String.Format("{0:c}", objData.Item("bk_paid_amt"))
        xrptInv.cellBkAmtOutstanding.Text = String.Format("{0:c}", objData.Item("bk_amt_outstanding"))

        ' Type, memo and memo flag are copied into locals so the reader can be closed before the
        ' helper calls below run their own queries.
        Dim sBkType As String = objData.Item("bk_type")
        Dim sBkMemo As String = objData.Item("bk_memo")
        Dim sBkMemoPrint As String = objData.Item("bk_memo_print")
        objData.Close()

        xrptInv.Margins = fn_report_margins(xrptInv)
        pr_report_logo(xrptInv.logo, xrptInv.lblTitle.WidthF)
        xrptInv.DefaultPrinterSettingsUsing.UsePaperKind = True
        xrptInv.lblTradingName.Text = sTradingName
        ' The intro text key follows the status, so a provisional booking gets its own text.
        xrptInv.lblText.Text = fn_GetSystemValue(IIf(sBkStatus = "P", "PROVISIONAL_TEXT", "INVOICE_TEXT"))
        ' The booking memo is printed only when its flag is "Y"; it is appended after a blank line
        ' when intro text exists, otherwise it replaces the empty text.
        If sBkMemoPrint = "Y" Then
            If xrptInv.lblText.Text = "" Then
                xrptInv.lblText.Text = sBkMemo
            Else
                xrptInv.lblText.Text &= vbNewLine & vbNewLine & sBkMemo
            End If
        End If
        xrptInv.lblAddress.Text = sAddress

        ' Preference 1 set to "Y" turns on the VAT registration fields and the VAT notes computed
        ' for this booking; otherwise they are blanked and the includes-tax labels hidden.
        If gPrefs(1) = "Y" Then
            xrptInv.lblVarRegNoText.Text = gPrefs(2)
            xrptInv.lblVatRegNo.Text = gPrefs(12)
            xrptInv.lblVatNotes.Text = fn_calc_invoice_vat(iBkNo)
        Else
            xrptInv.lblVarRegNoText.Text = ""
            xrptInv.lblVatRegNo.Text = ""
            xrptInv.lblVatNotes.Text = ""
            xrptInv.lblIncludesTax.Visible = False
            xrptInv.lblIncludesTaxText.Visible = False
        End If
        xrptInv.lblDiaryDates.Text = fn_diary_dates(iBkNo, sBkType)
        xrptInv.RequestParameters = False                 ' Popup for changing parameters
        xrptInv.lblAddress.Text = sAddress
        xrptInv.DataSource = Nothing
        ' Invoice lines come from the query fn_sql_invoice builds for this booking.
        xrptInv.DataSource = fn_select_da(fn_sql_invoice(iBkNo))
        xrptInv.DataMember = xrptInv.DataMember
        ' Preference 155 set to "Y" attaches a fresh payments subreport bound to this booking's
        ' payments in date order; otherwise the subreport is hidden.
        If gPrefs(155) = "Y" Then
            Dim xrptInvPay As XtraInvPay = New XtraInvPay
            xrptInv.XrSubreport1.ReportSource = xrptInvPay
            xrptInv.XrSubreport1.ReportSource.DataSource = Nothing
            xrptInv.XrSubreport1.ReportSource.DataSource = fn_select_da("select * from tblpayment where pay_bk_no=" & iBkNo & " order by pay_date")
            xrptInv.XrSubreport1.ReportSource.DataMember = "tblpayment"
            If gTranslate = True Then pr_translate_report(xrptInv.XrSubreport1.ReportSource)
        Else
            xrptInv.XrSubreport1.Visible = False
        End If

        ' Sets the email recipient for this booking and customer before fn_scan_email rewrites the
        ' intro text below.
        pr_set_email_recipient(iBkNo, iCustNo, 0)

        If gTranslate = True Then pr_translate_report(xrptInv)
        xrptInv.lblTimestamp.Visible = gTimestamp

        xrptInv.lblText.Text = fn_scan_email(xrptInv.lblText.Text)
        ' The document must be created after all fields, data sources and translation are set,
        ' because later changes would not reach the generated pages.
        xrptInv.CreateDocument()
        pr_show_report("PetAdmin", xrptInv, "Invoice", sAction)     ' show the report
    End Sub

    ''' <summary>
    ''' Builds invoices for every booking matched by sSQL, which is appended after the
    ''' customer-booking join and so must start with a connector such as "and".
    ''' </summary>
    Public Sub pr_runreport_invoice_all(sSQL As String, sAction As String)
        '----------------------------------
        ' Generate Multiple Invoices
        '----------------------------------
        If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub
        ' xrptInv gathers all pages, while xrptInv1 is the invoice for the current row.
        Dim xrptInv As XtraInvoice = Nothing
        Dim xrptInv1 As XtraInvoice = Nothing
        Dim sTradingName As String = fn_GetSystemValue("TRADING_NAME")
        ' Invoice text is read once and reused for every row; unlike the single version,
        ' provisional text is never chosen here.
        Dim sInvText As String = fn_GetSystemValue("INVOICE_TEXT")

        pr_check_report_options(C_REPORT_INVOICES)

        Dim sAddress As String = ""

        Dim sql As String = "select count(bk_no) from tblcustomer, tblbooking where bk_cust_no=cust_no " & sSQL
        Dim objData As OleDbDataReader = fn_select(sql)
        objData.Read()
        Dim iCount As Integer = objData.Item(0)
        objData.Close()
        ' Estimates three seconds per invoice; 60 invoices give 180 seconds and 3 minutes, shown
        ' as "180 seconds (about 3 mins)". 50 give 150 seconds, and 2.5 rounds to 2 minutes, so no
        ' minutes are added.
        If iCount >= 10 Then                                            ' Check time to run all invoices ?
            Dim iSecs As Integer = iCount * 3
            Dim iMins As Integer = iSecs / 60
            Dim sTime As String = iSecs & " seconds"
            If iMins > 2 Then sTime &= " (about " & iMins & " mins)"
            If MsgBox("There are " & iCount & " invoices selected." & vbNewLine & "This may take a while, estimated at least " & sTime & vbNewLine & "OK to continue ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        frmXMainMDI.progReport.Visible = True
        frmXMainMDI.progReport.Position = 0
        frmXMainMDI.progReport.Width = frmXMainMDI.lstReports.Width
        Dim sOrderBy As String = "cust_surname"
        ' The sort key follows the filter text: bk_no wins over bk_inv_no when both appear, and
        ' cust_surname is the default.
        If InStr(sSQL, "bk_inv_no") > 0 Then sOrderBy = "bk_inv_no"
        If InStr(sSQL, "bk_no") > 0 Then sOrderBy = "bk_no"
        sql = "select * from tblcustomer, tblbooking where bk_cust_no=cust_no " & sSQL & " order by " & sOrderBy
        ' This reader stays open for the whole loop while the helper calls inside it run further
        ' queries.
        objData = fn_select_nested_nested(sql)
        Dim iRecCount As Integer = 0
        While objData.Read
            iRecCount += 1
            ' Progress is a rounded percentage; with 3 invoices the positions are 33, 67 and 100.
            Dim iPos As Integer = (iRecCount * 100) / iCount
            frmXMainMDI.progReport.Position = iPos
            frmXMainMDI.progReport.Refresh()

            sAddress = fn_address_report(objData)
            xrptInv1 = New XtraInvoice
            ' Parameters are cleared on every invoice here, so no reference popup is ever set up
            ' in batch mode.
            xrptInv1.Parameters.Clear()

            Dim sTitle As String = objData.Item("cust_title")
            Dim sForename As String = objData.Item("cust_forename")
            If sTitle <> "" Then sTitle &= " "
            If sForename <> "" Then sTitle &= sForename & " "
            xrptInv1.cellName.Text = sTitle & objData.Item("cust_surname")

            If objData.Item("cust_ref") <> "" And objData.Item("cust_ref_on_inv") <> "" Then
                xrptInv1.lblYourRef.Visible = True
                xrptInv1.lblYourRefText.Visible = True
                xrptInv1.lblYourRefText.Text = objData.Item("cust_ref")
            Else
                If InStr(sTradingName, "birchwood kennels", CompareMethod.Text) > 0 Then
                    xrptInv1.lblYourRef.Visible = True
                    xrptInv1.lblYourRefText.Visible = True
                    xrptInv1.lblYourRef.Text = "Actual Time"
                    xrptInv1.lblYourRefText.Text = objData.Item("bk_end_time")
                    xrptInv1.param_cust_ref.Value = objData.Item("bk_end_time")
                Else
                    xrptInv1.lblYourRef.Visible = False
                    xrptInv1.lblYourRefText.Visible = False
                End If
            End If

            xrptInv1.cellBkInvNo.Text = objData.Item("bk_inv_no")
            xrptInv1.cellBkInvDate.Text = String.Format("{0:d}", objData.Item("bk_inv_date"))
            xrptInv1.cellDates.Text = String.Format("{0:d} - {1:d}", objData.Item("bk_start_date"), objData.Item("bk_end_date"))
            xrptInv1.cellBkInvNo.Text = objData.Item("bk_inv_no")
            xrptInv1.cellBkNo.Text = objData.Item("bk_no")
            xrptInv1.cellBkDiscTotal.Text = String.Format("{0:c}", objData.Item("bk_disc_total"))
            xrptInv1.cellBkGrossAmt.Text = String.Format("{0:c}", objData.Item("bk_gross_amt"))
            xrptInv1.cellBkPaidAmt.Text = String.Format("{0:c}", objData.Item("bk_paid_amt"))
            xrptInv1.cellBkAmtOutstanding.Text = String.Format("{0:c}", objData.Item("bk_amt_outstanding"))

            xrptInv1.Margins = fn_report_margins(xrptInv1)
            pr_report_logo(xrptInv1.logo, xrptInv1.lblTitle.WidthF)
            xrptInv1.DefaultPrinterSettingsUsing.UsePaperKind = True

            Dim sBkMemo As String = objData.Item("bk_memo")
            Dim sBkMemoPrint As String = objData.Item("bk_memo_print")

            xrptInv1.lblTradingName.Text = sTradingName
            xrptInv1.lblText.Text = sInvText
            If sBkMemoPrint = "Y" Then
                If sInvText = "" Then
                    xrptInv1.lblText.Text = sBkMemo
                Else
                    xrptInv1.lblText.Text = sInvText & vbNewLine & vbNewLine & sBkMemo
                End If
            End If
            xrptInv1.lblAddress.Text = sAddress

            If gPrefs(1) = "Y" Then
                xrptInv1.lblVarRegNoText.Text = gPrefs(2)
                xrptInv1.lblVatRegNo.Text = gPrefs(12)
                ' VAT notes and diary dates are computed per row from that row's booking number.
                xrptInv1.lblVatNotes.Text = fn_calc_invoice_vat(objData.Item("bk_no"))
            Else
                xrptInv1.lblVarRegNoText.Text = ""
                xrptInv1.lblVatRegNo.Text = ""
                xrptInv1.lblVatNotes.Text = ""
                xrptInv1.lblIncludesTax.Visible = False
                xrptInv1.lblIncludesTaxText.Visible = False
            End If
            xrptInv1.lblDiaryDates.Text = fn_diary_dates(CInt(objData.Item("bk_no")), objData.Item("bk_type"))
            xrptInv1.RequestParameters = False                ' Popup for changing parameters
            xrptInv1.DataSource = Nothing
            xrptInv1.DataSource = fn_select_da(fn_sql_invoice(objData.Item("bk_no")))
            xrptInv1.DataMember = xrptInv1.DataMember
            If gPrefs(155) = "Y" Then
                Dim xrptInvPay As XtraInvPay = New XtraInvPay
                xrptInv1.XrSubreport1.ReportSource = xrptInvPay
                xrptInv1.XrSubreport1.ReportSource.DataSource = Nothing
                xrptInv1.XrSubreport1.ReportSource.DataSource = fn_select_da("select * from tblpayment where pay_bk_no=" & objData.Item("bk_no") & " order by pay_date")
                xrptInv1.XrSubreport1.ReportSource.DataMember = "tblpayment"
                If gTranslate = True Then pr_translate_report(xrptInv1.XrSubreport1.ReportSource)
            Else
                xrptInv1.XrSubreport1.Visible = False
            End If
            ' Each booking and customer number is collected in the global lists for later
            ' emailing.
            gBkNoList.Add(objData.Item("bk_no"))                        ' add to array for email
            gCustNoList.Add(objData.Item("bk_cust_no"))
            If gTranslate = True Then pr_translate_report(xrptInv1)
            xrptInv1.lblTimestamp.Visible = gTimestamp
            ' The recipient is set and the text scanned only when the intro text contains both "<"
            ' and ">", which skips that per-row work otherwise.
            If InStr(xrptInv1.lblText.Text, "<") > 0 And InStr(xrptInv1.lblText.Text, ">") > 0 Then
                pr_set_email_recipient(objData.Item("bk_no"), objData.Item("bk_cust_no"), 0)
                xrptInv1.lblText.Text = fn_scan_email(xrptInv1.lblText.Text)
            End If
            If gPrinter <> "" Then xrptInv1.PrinterName = gPrinter
            ' Each invoice is rendered on its own before its pages are taken, so every row keeps
            ' its own fields and data.
            xrptInv1.CreateDocument()

            pr_get_report_defaults("PetAdmin", xrptInv1.Name, xrptInv1)

            ' The first rendered invoice becomes the container, and later ones only contribute
            ' their pages to it.
            If xrptInv Is Nothing Then
                xrptInv = xrptInv1
            Else
                xrptInv.Pages.AddRange(xrptInv1.Pages)
            End If
        End While
        objData.Close()
        ' After the loop, the recipient is reset with zero booking, customer and third arguments.
        pr_set_email_recipient(0, 0, 0)
        frmXMainMDI.progReport.Visible = False
        ' When the filter matched no rows, nothing is shown.
        If Not xrptInv Is Nothing Then pr_show_report("PetAdmin", xrptInv, "Invoice (all)", sAction) ' show the report
    End Sub

End Module
End Namespace
