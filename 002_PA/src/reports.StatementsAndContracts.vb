' Builds and shows the statement, training register, contract, acknowledgment, confirmation and
' daily-notes reports, plus the events query. Each fn_sql_* function assembles a SELECT string
' from its arguments, and the matching pr_runreport_* routine feeds that string to fn_select_da as
' the report's data source. Every runner follows the same order. It checks access, reads any extra
' values through a short-lived reader, applies pr_check_report_options, then configures a new
' report object. After that it sets the email recipient, optionally translates, builds the
' document and hands it to pr_show_report. State shared through module globals such as gSQLServer,
' gPrinter, gTranslate, gTimestamp and the gBkNoList/gCustNoList lists shapes both the SQL dialect
' and the output.
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting

Namespace PA
Partial Public Module reports

    ''' <summary>
    ''' These names are passed to pr_check_report_options. The acknowledgment and confirmation
    ''' runners pick the provisional variant instead when the booking status is 'P', and
    ''' C_REPORT_CONF also serves as the confirmation title and caption.
    ''' </summary>
    Public Const C_REPORT_ACK As String = "Acknowledgement"
    Public Const C_REPORT_CONF As String = "Confirmation"
    Public Const C_REPORT_CONTRACTS As String = "Contracts"
    Public Const C_REPORT_DAILY_NOTES As String = "Daily Notes"
    Public Const C_REPORT_TRAINING As String = "Training Course Register"
    Public Const C_REPORT_STATEMENT As String = "Statement of Account"
    Public Const C_REPORT_PROV_ACK As String = "Provisional Acknowledgment"
    Public Const C_REPORT_PROV_CONF As String = "Provisional Confirmation"

#Region "Statement of account"
    ''' <summary>
    ''' Returns statement SQL with three kinds of row, told apart by s_type. 'A' is one opening
    ''' balance, 'B' is an invoice and 'C' is a payment, and all are sorted by date and then by type
    ''' letter.
    ''' </summary>
    Public Function fn_sql_statement(iCustNo As Integer, dDate As Date, dDate2 As Date) As String

        Dim dStart As Date
        Dim rdr As OleDbDataReader
        Dim dBalance As Double
        Dim dPayments As Double
        Dim sFilter, sSQL As String

        ' The two dates are put in order so callers may pass them either way round. For example,
        ' dDate 31st and dDate2 1st of a month gives dStart, dDate = 1st and dDate2 = 31st.
        dStart = dDate
        If dDate > dDate2 Then
            dStart = dDate2
            dDate2 = dDate
            dDate = dStart
        End If

        ' Opening invoices are all of the customer's bookings invoiced before the start date,
        ' whatever their status; a null SUM (no rows) becomes 0.
        rdr = fn_select("select sum(bk_gross_amt) from tblbooking" &
                        " where bk_cust_no=" & iCustNo &
                        " and bk_inv_date < " & fn_SQLdate(dStart))
        rdr.Read()
        dBalance = IIf(IsDBNull(rdr(0)), 0, rdr(0))
        rdr.Close()

        ' Prior payments are chosen by the invoice date of the booking they pay, not by the
        ' payment's own date, so they match the invoices summed above.
        rdr = fn_select("select sum(pay_amount) from tblpayment, tblbooking" &
                        " where bk_cust_no=" & iCustNo &
                        " and pay_bk_no=bk_no" &
                        " and bk_inv_date < " & fn_SQLdate(dStart))

        rdr.Read()
        dPayments = IIf(IsDBNull(rdr(0)), 0, rdr(0))
        rdr.Close()

        ' sFilter is concatenated into both branches but is always empty here, so it adds only a
        ' space.
        sFilter = ""
        ' An empty gSQLServer selects the dialect that concatenates with & and converts numbers
        ' implicitly. Otherwise the query uses + and an explicit CAST of the invoice number.
        If gSQLServer = "" Then

            ' Payment rows carry pay_amount in s_amount but its negative in balance, so summing
            ' balance over all rows gives the closing figure. The balance row is a constant
            ' computed here, e.g. invoices 500 and payments 200 give 300. SELECT DISTINCT over
            ' tblsystem reduces it to a single row, and yields none if tblsystem is empty. Since
            ' 'A' sorts before 'B' and 'C', it heads entries dated on the start day.
            sSQL = "select 'B' as s_type, bk_inv_date as s_date," &
                      " 'Invoice (' & bk_inv_no & ')' as s_desc, " &
                      " bk_status," &
                      " bk_gross_amt as s_amount," &
                      " bk_gross_amt as balance," &
                      " bk_type, bk_inv_no from tblbooking " &
                      " where bk_status in ('','V','O','C','N','A')" &
                      " and bk_cust_no= " & iCustNo &
                      " and bk_inv_date between " & fn_SQLdate(dDate) &
                      " and " & fn_SQLdate(dDate2) & " " & sFilter &
                  "union all select 'C', pay_date, 'Payment (' & pay_ref & ' : ' & pay_type & ')', '', pay_amount, -pay_amount, '', 0 " &
                        " from tblpayment, tblbooking " &
                        " where bk_no = pay_bk_no and pay_cust_no = " & iCustNo &
                        " and bk_inv_date between " & fn_SQLdate(dDate) &
                        " and " & fn_SQLdate(dDate2) & " " & sFilter &
                        "union all " &
                        "select distinct 'A', " & fn_SQLdate(dDate) & ", 'Balance', '', " & (dBalance - dPayments) & "," & (dBalance - dPayments) & ",'',0 from tblsystem order by 2,1"

        Else

            ' Same three-part union as above with SQL Server string syntax; any change to columns
            ' or filters must be made in both branches so the report's fields still match.
            sSQL = "select 'B' as s_type, bk_inv_date as s_date," &
                      " 'Invoice (' + CAST(bk_inv_no AS NVARCHAR) + ')' as s_desc, " &
                      " bk_status," &
                      " bk_gross_amt as s_amount," &
                      " bk_gross_amt as balance," &
                      " bk_type, bk_inv_no from tblbooking " &
                      " where bk_status in ('','V','O','C','N','A')" &
                      " and bk_cust_no= " & iCustNo &
                      " and bk_inv_date between " & fn_SQLdate(dDate) &
                      " and " & fn_SQLdate(dDate2) & " " & sFilter &
                    "union all select 'C', pay_date, 'Payment (' + pay_ref + ' : ' + pay_type + ')', '', pay_amount, -pay_amount, '', 0 " &
                        " from tblpayment, tblbooking " &
                        " where bk_no = pay_bk_no and pay_cust_no = " & iCustNo &
                        " and bk_inv_date between " & fn_SQLdate(dDate) &
                        " and " & fn_SQLdate(dDate2) & " " & sFilter &
                        "union all " &
                        "select distinct 'A', " & fn_SQLdate(dDate) & ", 'Balance', '', " & (dBalance - dPayments) & "," & (dBalance - dPayments) & ",'',0 from tblsystem order by 2,1"

        End If

        Return sSQL

    End Function

    ''' <summary>
    ''' Prints a customer statement for a date range. The address block is built from the customer
    ''' row before the report exists, because the reader is closed once it has been read.
    ''' </summary>
    Public Sub pr_runreport_statement(iCustNo As Integer, dDate As Date, dDate2 As Date, sAction As String)

        Dim rdr As OleDbDataReader
        Dim xrpt As XtraStatement
        Dim sAddress As String

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_STATEMENT, True) Then Return

        rdr = fn_select("select * from tblcustomer where cust_no=" & iCustNo)
        rdr.Read()

        ' Title is always included while forename and surname are appended only when non-empty.
        ' The customer number in brackets and a carriage return then precede the lines from
        ' fn_address_report.
        sAddress = rdr("cust_title") & " "
        If rdr("cust_forename") <> "" Then sAddress = sAddress & rdr("cust_forename") & " "
        If rdr("cust_surname") <> "" Then sAddress = sAddress & rdr("cust_surname") & " "
        sAddress = sAddress &
                    "(" & iCustNo & ")" & Chr(13) &
                    fn_address_report(rdr)
        rdr.Close()

        pr_check_report_options(C_REPORT_STATEMENT)

        xrpt = New XtraStatement
        If gPrinter <> "" Then xrpt.PrinterName = gPrinter
        xrpt.Margins = fn_report_margins(xrpt)
        pr_report_logo(xrpt.logo, xrpt.lblTitle.WidthF)
        xrpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        ' Unlike the other runners, this report requests its parameters, so both date parameters
        ' are pre-filled with the caller's dates. These are passed as given; only the SQL puts
        ' them in order.
        xrpt.RequestParameters = True
        xrpt.iCustNo = iCustNo
        xrpt.sAddress = sAddress
        xrpt.dDate = dDate
        xrpt.dDate2 = dDate2
        xrpt.param_start_date.Value = dDate
        xrpt.param_end_date.Value = dDate2
        xrpt.DataSource = Nothing
        xrpt.DataSource = fn_select_da(fn_sql_statement(iCustNo, dDate, dDate2))
        xrpt.DataMember = xrpt.DataMember
        ' Recipient is keyed by customer only, with no booking number.
        pr_set_email_recipient(0, iCustNo, 0)
        If gTranslate Then pr_translate_report(xrpt)
        xrpt.lblTimestamp.Visible = gTimestamp
        xrpt.CreateDocument()

        pr_show_report("PetAdmin", xrpt, "Statement", sAction)
    End Sub

#End Region

#Region "Training register"

    ''' <summary>
    ''' Returns the training register rows for one training instance (ti_no): each customer, pet and
    ''' breed booked on it with bookings of type 'T' and a status in '', 'V' or 'O'. The course
    ''' name, dates and places come alongside.
    ''' </summary>
    Private Function fn_sql_training(iTiNo As Integer) As String

        Dim sPetDOB As String

        If gSQLServer = "" Then

            ' Pet age is whole years as days since birth divided by 365 and truncated. Months are
            ' counted from the birth date advanced by those years. For example, 800 days gives 2y,
            ' then the months since the second birthday.
            sPetDOB = "int(DateDiff('d', pet_dob, Now) / 365) & 'y ' & " &
                    "DateDiff('m', DateAdd('yyyy', int(DateDiff('d', pet_dob, Now) / 365), pet_dob), Now ) & 'm' as pet_age "

        Else

            ' The same age calculation in SQL Server syntax, where each number must be cast to
            ' nvarchar before concatenating with '+'.
            sPetDOB = "cast(cast(DateDiff(d, pet_dob, getdate()) / 365 as int) as nvarchar) " &
                      " + 'y ' + cast(DateDiff(m, DateAdd(yyyy, DateDiff(d, pet_dob, getdate()) / 365, pet_dob), getdate() ) as nvarchar) + 'm' as pet_age "

        End If

        fn_sql_training = "select cust_surname, cust_title, pet_name, breed_desc, " &
                            sPetDOB & ", " &
                            "bk_amt_outstanding, " &
                            "tr_name, ti_no, ti_startdate, ti_duration, ti_places, ti_taken " &
                            "from tblcustomer, tblbooking, tblbookingitem, tblpet, tblbreed, tbltrainitem, tbltraining " &
                            " where cust_no=bk_cust_no and pet_cust_no=cust_no and" &
                            " bi_bk_no=bk_no and bi_pet_no=pet_no and bk_ti_no=ti_no and bk_type='T'" &
                            " and ti_tr_no=tr_no and ti_no=" & iTiNo &
                            " and pet_breed_no=breed_no and bk_status IN ('','V','O')"

    End Function

    ''' <summary>
    ''' Prints the register for one training instance. The session dates are read first into a
    ''' single label, and the data source supplies the attendee rows.
    ''' </summary>
    Public Sub pr_runreport_training(iTiNo As Integer, sAction As String)

        Dim rdr As OleDbDataReader
        Dim xrpt As XtraTraining
        Dim sDates As String

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_TRAINING, True) Then Return

        sDates = ""
        rdr = fn_select("select * from tbltrainday where td_ti_no=" & iTiNo & " order by td_date")
        Do While rdr.Read
            If sDates <> "" Then sDates = sDates & Chr(13)
            ' Each session becomes one line, each line after the first preceded by a carriage
            ' return. A line shows the short date, the abbreviated day name and the two-digit
            ' 24-hour hour of td_time in brackets, in td_date order.
            sDates = sDates & String.Format("{0:d} {0:ddd}({1:HH})", rdr("td_date"), rdr("td_time"))
        Loop
        rdr.Close()

        pr_check_report_options(C_REPORT_TRAINING)

        xrpt = New XtraTraining
        If gPrinter <> "" Then xrpt.PrinterName = gPrinter
        xrpt.Margins = fn_report_margins(xrpt)
        pr_report_logo(xrpt.logo, xrpt.lblTitle.WidthF)
        xrpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        xrpt.RequestParameters = False
        xrpt.lblDateList.Text = sDates
        xrpt.DataSource = Nothing
        xrpt.DataSource = fn_select_da(fn_sql_training(iTiNo))
        xrpt.DataMember = xrpt.DataMember
        ' All zeros clears the recipient, since the register belongs to no single booking or
        ' customer.
        pr_set_email_recipient(0, 0, 0)
        If gTranslate Then pr_translate_report(xrpt)
        xrpt.lblTimestamp.Visible = gTimestamp
        xrpt.CreateDocument()

        pr_show_report("PetAdmin", xrpt, "Training", sAction)

    End Sub

#End Region

#Region "Contracts & Acknowledgments & Confirmations"

    ''' <summary>
    ''' Returns one row per pet on the booking. The inner b query joins customer, booking, item,
    ''' pet, species and breed. The invoice items for service codes DROPOFF (c) and PICKUP (a) are
    ''' attached per pet by outer joins, so pickup or dropoff is null when the pet has no such item.
    ''' A pet with several such items repeats. The address column is an empty placeholder.
    ''' </summary>
    Private Function fn_sql_contract(iBkNo As Integer) As String

        fn_sql_contract = "select b.*, a.srv_code as pickup, c.srv_code as dropoff " &
                            "from" &
                            " (select * from tblinvitem, tblservice where ii_srv_no=srv_no and ii_bk_no=" & iBkNo & " and srv_code='PICKUP') a right join" &
                            " (" &
                            "( select bk_no, bk_gross_amt, bk_paid_amt, bk_amt_outstanding, bk_start_date, bk_end_date," &
                            " cust_title + ' ' + cust_surname as cust_name," &
                            " cust_title, cust_forename, cust_surname," &
                            " pet_name, spec_desc, breed_desc, pet_petcolour," &
                            " breed_desc + ' (' + pet_petcolour + ')' as breed_colour," &
                            " bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time," &
                            " bi_bk_no, bi_pet_no, cust_addr1,cust_addr2,cust_addr2a,cust_addr2b,cust_addr3,cust_postcode, '' as address" &
                            " from tblcustomer, tblbooking, tblbookingitem, tblpet, tblspecies, tblbreed" &
                            " where cust_no = bk_cust_no and bk_no=bi_bk_no and bi_pet_no=pet_no" &
                            " and pet_spec_no=spec_no and pet_breed_no=breed_no and bk_no=" & iBkNo & " ) b" &
                            " left join " &
                            " (select * from tblinvitem, tblservice where ii_srv_no=srv_no and ii_bk_no=" & iBkNo & " and srv_code='DROPOFF') c " &
                            " on b.bi_bk_no=c.ii_bk_no and b.bi_pet_no=c.ii_pet_no) on b.bi_bk_no=a.ii_bk_no and b.bi_pet_no=a.ii_pet_no "

    End Function

    ''' <summary>
    ''' Prints a single contract. The shared contract layout is reused by hiding the acknowledgment
    ''' and confirmation groups.
    ''' </summary>
    Public Sub pr_runreport_contract(iBkNo As Integer, iCustNo As Integer, sAction As String)

        Dim rdr As OleDbDataReader
        Dim xrpt As XtraContract

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_CONTRACTS, True) Then Return

        pr_check_report_options(C_REPORT_CONTRACTS)

        xrpt = New XtraContract
        If gPrinter <> "" Then xrpt.PrinterName = gPrinter
        xrpt.Margins = fn_report_margins(xrpt)
        pr_report_logo(xrpt.logo, xrpt.lblTitle.WidthF)
        xrpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        xrpt.grpAck.Visible = False
        xrpt.grpConf.Visible = False
        xrpt.lblTitle.Text = "Contract"

        ' Trading name and terms are read from tblsystem; Read's result is not checked, so both
        ' keys are expected to exist.
        rdr = fn_select("select sys_value from tblsystem where sys_id='TRADING_NAME'")
        rdr.Read()
        xrpt.lblTradingName.Text = rdr("sys_value")
        rdr.Close()

        rdr = fn_select("select sys_value from tblsystem where sys_id='TRADING_TERMS'")
        rdr.Read()
        xrpt.lblContractText.Text = rdr("sys_value")
        rdr.Close()

        xrpt.RequestParameters = False
        xrpt.DataSource = Nothing
        xrpt.DataSource = fn_select_da(fn_sql_contract(iBkNo))
        xrpt.DataMember = xrpt.DataMember
        pr_set_email_recipient(iBkNo, iCustNo, 0)
        If gTranslate Then pr_translate_report(xrpt)

        xrpt.lblTimestamp.Visible = gTimestamp
        ' The terms text is passed through fn_scan_email after pr_set_email_recipient and
        ' translation, so it is scanned against this booking and customer.
        xrpt.lblContractText.Text = fn_scan_email(xrpt.lblContractText.Text)
        xrpt.CreateDocument()

        pr_show_report("PetAdmin", xrpt, "Contract", sAction)

    End Sub

    ''' <summary>
    ''' Builds one combined contract document for every booking of the given type starting on dDate
    ''' with a status in '', 'V' or 'O', ordered by customer surname. Nothing is shown when no
    ''' booking matches.
    ''' </summary>
    Public Sub pr_runreport_contract_all(dDate As Date, sBkType As String, sAction As String)

        Dim rdr As OleDbDataReader
        Dim xrpt As XtraContract = Nothing
        Dim xrpt2 As XtraContract = Nothing
        Dim sTradingName, sTradingTerms As String

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_CONTRACTS, True) Then Return

        ' Trading name and terms are read once before the loop and copied into every contract.
        sTradingName = fn_GetSystemValue("TRADING_NAME")
        sTradingTerms = fn_GetSystemValue("TRADING_TERMS")

        pr_check_report_options(C_REPORT_CONTRACTS)

        ' Any quote in sBkType is doubled so the value stays inside its SQL literal. This reader
        ' stays open for the whole loop while each pass runs further queries through fn_select_da.
        rdr = fn_select_nested_nested("select * from tblcustomer, tblbooking where bk_cust_no=cust_no and bk_status in ('','V','O') and bk_start_date = " & fn_SQLdate(dDate) &
                                    " and bk_type='" & Replace(sBkType, "'", "''") & "' order by cust_surname")
        Do While rdr.Read

            xrpt2 = New XtraContract
            xrpt2.Margins = fn_report_margins(xrpt2)
            pr_report_logo(xrpt2.logo, xrpt2.lblTitle.WidthF)
            xrpt2.DefaultPrinterSettingsUsing.UsePaperKind = True
            xrpt2.grpAck.Visible = False
            xrpt2.grpConf.Visible = False
            xrpt2.lblTitle.Text = "Contract"
            xrpt2.lblTradingName.Text = sTradingName
            xrpt2.lblContractText.Text = sTradingTerms
            xrpt2.param_bk_no.Value = rdr("bk_no")
            xrpt2.RequestParameters = False
            xrpt2.DataSource = Nothing
            xrpt2.DataSource = fn_select_da(fn_sql_contract(rdr("bk_no")))
            xrpt2.DataMember = xrpt2.DataMember

            ' Every booking and customer number included is added to the global lists, in the same
            ' order as the pages.
            gBkNoList.Add(rdr("bk_no"))
            gCustNoList.Add(rdr("bk_cust_no"))

            If gTranslate Then pr_translate_report(xrpt2)

            xrpt2.lblTimestamp.Visible = gTimestamp

            ' Only when the terms contain both '<' and '>' is the recipient set to this booking
            ' and the text scanned; otherwise the terms are used unchanged.
            If InStr(xrpt2.lblContractText.Text, "<") > 0 And InStr(xrpt2.lblContractText.Text, ">") > 0 Then
                pr_set_email_recipient(rdr("bk_no"), rdr("bk_cust_no"), 0)
                xrpt2.lblContractText.Text = fn_scan_email(xrpt2.lblContractText.Text)
            End If

            If gPrinter <> "" Then xrpt2.PrinterName = gPrinter

            ' Each contract is rendered on its own before its pages are merged.
            xrpt2.CreateDocument()
            pr_get_report_defaults("PetAdmin", xrpt2.Name, xrpt2)

            ' The first contract becomes the container document and the pages of each later one
            ' are appended to it, so the combined output follows the surname order.
            If xrpt Is Nothing Then
                xrpt = xrpt2
            Else
                xrpt.Pages.AddRange(xrpt2.Pages)
            End If

        Loop
        rdr.Close()

        ' The recipient is reset after the loop so no single booking's recipient remains for the
        ' combined document.
        pr_set_email_recipient(0, 0, 0)
        If xrpt IsNot Nothing Then pr_show_report("PetAdmin", xrpt, "Contract (all)", sAction)

    End Sub

    ''' <summary>
    ''' Prints an acknowledgment for one booking using the contract layout with the contract and
    ''' confirmation groups hidden. A status of 'P' switches both the report option and the system
    ''' text key to their provisional forms.
    ''' </summary>
    Public Sub pr_runreport_ack(iBkNo As Integer, iCustNo As Integer, sAction As String)

        Dim rdr As OleDbDataReader
        Dim xrpt As XtraContract
        Dim sStatus As String
        Dim rpt_option As String

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_BOOKINGS, True) Then Return

        ' The status read here decides the option set and text below; the booking must exist, as
        ' Read's result is not checked.
        rdr = fn_select("select bk_status from tblbooking where bk_no=" & iBkNo)
        rdr.Read()
        sStatus = rdr("bk_status")
        rdr.Close()

        rpt_option = IIf(sStatus = "P", C_REPORT_PROV_ACK, C_REPORT_ACK)
        pr_check_report_options(rpt_option)

        xrpt = New XtraContract
        If gPrinter <> "" Then xrpt.PrinterName = gPrinter
        xrpt.Name = "Ack"
        xrpt.Margins = fn_report_margins(xrpt)
        pr_report_logo(xrpt.logo, xrpt.lblTitle.WidthF)
        xrpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        xrpt.grpContract.Visible = False
        xrpt.grpConf.Visible = False
        xrpt.lblTitle.Text = "Acknowledgment"
        xrpt.param_bk_no.Value = iBkNo

        xrpt.lblTradingName.Text = fn_GetSystemValue("TRADING_NAME")
        xrpt.lblAckText.Text = fn_GetSystemValue(IIf(sStatus = "P", "PROV_ACK_TEXT", "ACKNOWLEDGE_TEXT"))
        xrpt.RequestParameters = False
        xrpt.DataSource = Nothing
        xrpt.DataSource = fn_select_da(fn_sql_contract(iBkNo))
        xrpt.DataMember = xrpt.DataMember
        pr_set_email_recipient(iBkNo, iCustNo, 0)
        If gTranslate Then pr_translate_report(xrpt)
        xrpt.lblTimestamp.Visible = gTimestamp
        ' Scanning follows pr_set_email_recipient and translation so the acknowledgment text is
        ' resolved for this booking and customer.
        xrpt.lblAckText.Text = fn_scan_email(xrpt.lblAckText.Text)
        xrpt.CreateDocument()

        pr_show_report("PetAdmin", xrpt, "Acknowledgment", sAction)

    End Sub

    ''' <summary>
    ''' Prints a confirmation, mirroring the acknowledgment runner with the contract and
    ''' acknowledgment groups hidden. Status 'P' selects the provisional option and the
    ''' PROV_CONF_TEXT key instead of BOOKING_TEXT.
    ''' </summary>
    Public Sub pr_runreport_conf(iBkNo As Integer, iCustNo As Integer, sAction As String)

        Dim rdr As OleDbDataReader
        Dim xrpt As XtraContract
        Dim sStatus As String
        Dim rpt_option As String

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_BOOKINGS, True) Then Return

        rdr = fn_select("select bk_status from tblbooking where bk_no=" & iBkNo)
        rdr.Read()
        sStatus = rdr("bk_status")
        rdr.Close()

        rpt_option = IIf(sStatus = "P", C_REPORT_PROV_CONF, C_REPORT_CONF)
        pr_check_report_options(rpt_option)

        xrpt = New XtraContract
        If gPrinter <> "" Then xrpt.PrinterName = gPrinter
        xrpt.Name = "Conf"
        xrpt.Margins = fn_report_margins(xrpt)
        pr_report_logo(xrpt.logo, xrpt.lblTitle.WidthF)
        xrpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        xrpt.grpContract.Visible = False
        xrpt.grpAck.Visible = False

        'ensure signature and date lines are visible (AUS specific)
        If fn_country_code() = "AUS" Then
            xrpt.lblStaffText.Visible = True
            xrpt.lblStaffLine.Visible = True
            xrpt.lblStaffDate.Visible = True
            xrpt.lblDateLine.Visible = True
        End If

        ' The title reuses the option-name constant, so changing C_REPORT_CONF also changes the
        ' printed title and the caption passed to pr_show_report.
        xrpt.lblTitle.Text = C_REPORT_CONF
        xrpt.param_bk_no.Value = iBkNo

        xrpt.lblTradingName.Text = fn_GetSystemValue("TRADING_NAME")
        xrpt.lblConfText.Text = fn_GetSystemValue(IIf(sStatus = "P", "PROV_CONF_TEXT", "BOOKING_TEXT"))
        xrpt.RequestParameters = False
        xrpt.DataSource = Nothing
        xrpt.DataSource = fn_select_da(fn_sql_contract(iBkNo))
        xrpt.DataMember = xrpt.DataMember
        pr_set_email_recipient(iBkNo, iCustNo, 0)
        If gTranslate Then pr_translate_report(xrpt)
        xrpt.lblTimestamp.Visible = gTimestamp
        xrpt.lblConfText.Text = fn_scan_email(xrpt.lblConfText.Text)
        xrpt.CreateDocument()

        pr_show_report("PetAdmin", xrpt, C_REPORT_CONF, sAction)

    End Sub

#End Region

#Region "Daily notes"

    ''' <summary>
    ''' Returns the dated notes for one pet on one booking in date order. The pet is matched by
    ''' iPetNo alone, while the comments are matched on both the booking and the pet number.
    ''' </summary>
    Public Function fn_sql_daily_notes(iBkNo As Integer, iPetNo As Integer) As String

        fn_sql_daily_notes = "select cust_title, cust_surname, pet_name, bkcomm_date, bkcomm_text " &
                                "from tblbooking, tblcustomer, tblpet, tblbookingcomments" &
                                " where bk_no = " & iBkNo &
                                " and bk_cust_no=cust_no" &
                                " and pet_no=" & iPetNo &
                                " and bkcomm_bk_no = " & iBkNo &
                                " and bkcomm_pet_no= " & iPetNo &
                                " order by bkcomm_date"

    End Function

    ''' <summary>
    ''' Prints daily notes for a booking and pet, or shows a message and stops when no notes exist.
    ''' </summary>
    Public Sub pr_runreport_daily_notes(iBkNo As Integer, iPetNo As Integer, sAction As String)

        Dim xrpt As XtraDailyNotes
        Dim rdr As OleDbDataReader
        Dim bData As Boolean

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_DAILY_NOTES, True) Then Return

        ' Reading one row is enough to know whether any notes exist; the report is built only if
        ' this finds one.
        rdr = fn_select("select * from tblbookingcomments where bkcomm_bk_no=" & iBkNo & " and bkcomm_pet_no=" & iPetNo)
        bData = rdr.Read()
        rdr.Close()

        If Not bData Then
            MsgBox("There are no daily notes for this booking/pet.", MsgBoxStyle.Information)
            Return
        End If

        pr_check_report_options(C_REPORT_DAILY_NOTES)

        xrpt = New XtraDailyNotes
        If gPrinter <> "" Then xrpt.PrinterName = gPrinter
        xrpt.Margins = fn_report_margins(xrpt)
        pr_report_logo(xrpt.logo, xrpt.lblTitle.WidthF)
        xrpt.DefaultPrinterSettingsUsing.UsePaperKind = True
        xrpt.RequestParameters = False
        xrpt.DataSource = Nothing
        xrpt.DataSource = fn_select_da(fn_sql_daily_notes(iBkNo, iPetNo))
        xrpt.DataMember = xrpt.DataMember
        pr_set_email_recipient(0, 0, 0)
        If gTranslate Then pr_translate_report(xrpt)
        xrpt.lblTimestamp.Visible = gTimestamp
        xrpt.CreateDocument()

        pr_show_report("PetAdmin", xrpt, C_REPORT_DAILY_NOTES, sAction)

    End Sub

#End Region

#Region "Events"
    ''' <summary>
    ''' Returns event bookings of type 'E' with a status in '', 'V' or 'O' whose event date falls in
    ''' the range. A negative iEvNo leaves out the event filter so all events are returned; for
    ''' example, 7 adds "and bk_ev_no=7". No ORDER BY is applied.
    ''' </summary>
    Public Function fn_sql_events(dStartDate As Date, dEndDate As Date, iEvNo As Integer) As String

        fn_sql_events = "select cust_title, cust_surname, bk_ev_places, bk_ev_no, ev_name, bk_gross_amt, bk_paid_amt, bk_amt_outstanding " _
                    & "from tblbooking, tblcustomer, tblevent where bk_type = 'E' " _
                    & "and bk_status in ('','V','O') " _
                    & "and cust_no = bk_cust_no and ev_no = bk_ev_no " _
                    & IIf(iEvNo < 0, "", "and bk_ev_no=" & iEvNo) & " " _
                    & "and ev_date between " & fn_SQLdate(dStartDate) & " and " & fn_SQLdate(dEndDate) & " "

    End Function
#End Region

End Module
End Namespace
