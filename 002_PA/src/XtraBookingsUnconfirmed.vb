' A DevExpress report that lists customer bookings whose status is blank, 'P', or either, filtered
' by a chosen date column between two dates. The constructor binds the detail cells and sets both
' dates to today. When parameters are submitted, a SQL query is built from the date choice, status
' ticks and dates, and loaded as the data source. The ticks are saved to an ini section named
' after the report, and the parameter dialog reads them back next time. Header-cell clicks re-sort
' the rows, starting from the sort set on the first print.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraEditors


Namespace PA
Public Class XtraBookingsUnconfirmed

    ''' <summary>
    ''' Header cell the rows are currently sorted by. It is passed to reports.pr_column_sort and
    ''' then replaced by the clicked cell.
    ''' </summary>
    Dim currentSortCell As XRTableCell
    ''' <summary>
    ''' Stays False until the first BeforePrint. It limits the initial sort to that first print and
    ''' stops report defaults being saved before then.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Set before anything else because the name forms the ini section "Reports_" & Name and
        ' the key used by the report-defaults routines.
        Me.Name = "XtraBookingsUnconfirmed"

        param_from.Value = Today
        param_to.Value = Today

        ' The query returns contact_info as an empty string, so cellContactInfo's text is actually
        ' filled in its own BeforePrint handler.
        cellBkNo.DataBindings.Add("Text", DataSource, "bk_no")
        cellCustNo.DataBindings.Add("Text", DataSource, "cust_no")
        cellCustSurname.DataBindings.Add("Text", DataSource, "cust_surname")
        cellBkStartDate.DataBindings.Add("Text", DataSource, "bk_start_date", "{0:d}")
        cellBkEndDate.DataBindings.Add("Text", DataSource, "bk_end_date", "{0:d}")
        cellBkGrossAmt.DataBindings.Add("Text", DataSource, "bk_gross_amt", "{0:c}")
        cellContactInfo.DataBindings.Add("Text", DataSource, "contact_info")

        AddHandler PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub

    Private Sub XtraBookingsUnconfirmed_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint

        ' Once printing completes, stored defaults for this report are applied, and the Parameters
        ' command is shown in the preview.
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)

        Me.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, CommandVisibility.All)

    End Sub

    Private Sub XtraBookingsUnconfirmed_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        lblTitle.Text = String.Format("Bookings - Unconfirmed ({0:d} - {1:d})", param_from.Value, param_to.Value)

        ' Only the first print sets the starting sort cell, so later re-prints keep the order
        ' chosen by header clicks.
        If bLoaded = False Then
            ' Ensure the 1st column is sorted (so that the sort icon appears): 
            currentSortCell = reports.fn_before_print_sort(Me, Me.Detail)
        End If
        bLoaded = True

    End Sub

    Private Sub XtraBookingsUnconfirmed_ParametersRequestBeforeShow(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

        Dim paramInfo As DevExpress.XtraReports.Parameters.ParameterInfo

        For Each paramInfo In e.ParametersInformation

            If paramInfo.Parameter.Name = "param_using" Then
                ' Replace a standard editor for the "param_using" parameter with a combo box editor.
                Dim comboBox As New ComboBoxEdit
                comboBox.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                comboBox.Properties.Items.Add("Booking Start Date")
                comboBox.Properties.Items.Add("Booking End Date")
                comboBox.Properties.Items.Add("Invoice Date")
                comboBox.Properties.Items.Add("Here between From/To")
                paramInfo.Editor = comboBox
                ' Each time the dialog opens, the choice resets to "Booking Start Date" rather
                ' than keeping the previous selection.
                paramInfo.Parameter.Value = comboBox.Properties.Items(0)

            ElseIf paramInfo.Parameter.Name = "param_bookings" Then

                Dim checkBoxEdit As New CheckEdit
                checkBoxEdit.Text = "unconfirmed"
                ' Replace a standard editor with Check Edit.
                paramInfo.Editor = checkBoxEdit
                ' Set the editor's value.
                paramInfo.Parameter.Value = (inifile.fn_ini_read("Reports_" & Me.Name, "param_bookings") = "Y")

            ElseIf paramInfo.Parameter.Name = "param_provisional" Then

                Dim checkBoxEdit As New CheckEdit
                checkBoxEdit.Text = "provisional"
                ' Replace a standard editor with Check Edit.
                paramInfo.Editor = checkBoxEdit
                ' Set the editor's value.
                paramInfo.Parameter.Value = (inifile.fn_ini_read("Reports_" & Me.Name, "param_provisional") = "Y")

            End If

        Next paramInfo

    End Sub

    Private Sub XtraBookingsUnconfirmed_ParametersRequestSubmit(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        ' Set the data source only after all parameters are initialized.
        Dim paramInfo As DevExpress.XtraReports.Parameters.ParameterInfo
        Dim dDateFrom As Date
        Dim dDateTo As Date

        ' Defaults are saved only after the report has printed at least once.
        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        Dim selection_date As String = ""
        Dim selection_date2 As String = ""

        ' Only the date choice and the two dates are taken from the loop. The tick values are read
        ' straight from the parameter fields below.
        For Each paramInfo In e.ParametersInformation

            Select Case paramInfo.Parameter.Name

                Case "param_using"
                    selection_date = paramInfo.Parameter.Value

                Case "param_from"
                    dDateFrom = paramInfo.Parameter.Value

                Case "param_to"
                    dDateTo = paramInfo.Parameter.Value

            End Select

        Next paramInfo

        ' Maps each display text to column names, with the first used against From and the second
        ' against To. For "Here between From/To", a booking from the 3rd to the 10th with range
        ' 5th–6th passes, because end 10 >= 5 and start 3 <= 6.
        If selection_date = "Booking Start Date" Then selection_date = "bk_start_date" : selection_date2 = "bk_start_date"
        If selection_date = "Booking End Date" Then selection_date = "bk_end_date" : selection_date2 = "bk_end_date"
        If selection_date = "Invoice Date" Then selection_date = "bk_inv_date" : selection_date2 = "bk_inv_date"
        If selection_date = "Here between From/To" Then selection_date = "bk_end_date" : selection_date2 = "bk_start_date"

        Dim bk_status As String = ""
        ' Both ticked selects blank or 'P' status, and one tick selects just that status. With
        ' none ticked, the report is emptied and the sub exits before the ini writes, so the
        ' stored ticks stay as they were.
        If param_bookings.Value And param_provisional.Value Then
            bk_status = " bk_status in ('', 'P') "
        ElseIf param_bookings.Value Then
            bk_status = " bk_status = '' "
        ElseIf param_provisional.Value Then
            bk_status = " bk_status = 'P' "
        Else
            MsgBox("Please tick at least one of the include options.") : DataSource = Nothing : Exit Sub
        End If

        Dim sSql As String
        ' Joins each booking to its customer and shows the surname followed by the title in
        ' brackets. The phone and contact columns are selected only to feed the contact cell;
        ' dates are formatted by common.fn_SQLdate.
        sSql = "select bk_no, cust_no, cust_surname + ' (' + cust_title + ')' as cust_surname, bk_start_date, bk_end_date, bk_gross_amt, " & _
                "cust_telno_home, cust_telno_work, cust_telno_mobile, cust_telno_mobile2, " & _
                "cust_contact_name, cust_contact_telno, cust_contact2_name, cust_contact2_telno, " & _
                "'' as contact_info " & _
                "from tblcustomer, tblbooking " & _
                "where cust_no = bk_cust_no and " & _
                bk_status & "and " & _
                selection_date & " >= " & common.fn_SQLdate(dDateFrom) & " and " & _
                selection_date2 & " <= " & common.fn_SQLdate(dDateTo) & " "

        ' The data source is cleared first so the report drops the previous result before the new
        ' one is assigned.
        DataSource = Nothing
        DataSource = common.fn_select_da(sSql)
        DataMember = DataMember
        PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, {False})
        ' Ticks are saved as "Y" or "" only after a successful load, so they become the defaults
        ' the next time the dialog opens.
        inifile.pr_ini_write("Reports_" & Me.Name, "param_bookings", IIf(param_bookings.Value, "Y", ""))

        inifile.pr_ini_write("Reports_" & Me.Name, "param_provisional", IIf(param_provisional.Value, "Y", ""))

    End Sub

    Private Sub XrContactInfo_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellContactInfo.BeforePrint

        Dim sTemp As String
        Dim sTel As String = ""

        ' Concatenates all columns to create a single cell value
        Try

            ' Each non-empty value adds a line ending in a newline. A row with home and mobile
            ' numbers therefore shows two lines, and empty columns add nothing.
            sTemp = (GetCurrentColumnValue("cust_telno_home")).ToString()
            If sTemp <> "" Then sTel = sTel & sTemp & vbNewLine
            sTemp = (GetCurrentColumnValue("cust_telno_work")).ToString()
            If sTemp <> "" Then sTel = sTel & sTemp & vbNewLine
            sTemp = (GetCurrentColumnValue("cust_telno_mobile")).ToString()
            If sTemp <> "" Then sTel = sTel & sTemp & vbNewLine
            sTemp = (GetCurrentColumnValue("cust_telno_mobile2")).ToString()
            If sTemp <> "" Then sTel = sTel & sTemp & vbNewLine

            sTemp = (GetCurrentColumnValue("cust_contact_name")).ToString()
            If sTemp <> "" Then sTel = sTel & sTemp & vbNewLine
            sTemp = (GetCurrentColumnValue("cust_contact_telno")).ToString()
            If sTemp <> "" Then sTel = sTel & sTemp & vbNewLine

            sTemp = (GetCurrentColumnValue("cust_contact2_name")).ToString()
            If sTemp <> "" Then sTel = sTel & sTemp & vbNewLine
            sTemp = (GetCurrentColumnValue("cust_contact2_telno")).ToString()
            If sTemp <> "" Then sTel = sTel & sTemp & vbNewLine


        Catch ex As Exception

        End Try

        ' Display the value.
        cellContactInfo.Text = sTel

    End Sub

    ''' <summary>
    ''' All seven header cells share this handler, and the sender identifies which column to sort
    ''' by.
    ''' </summary>
    Private Sub XrTableCell1_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) _
     Handles XrTableCell1.PreviewClick, XrTableCell2.PreviewClick, XrTableCell3.PreviewClick, XrTableCell4.PreviewClick, XrTableCell5.PreviewClick, XrTableCell6.PreviewClick, XrTableCell7.PreviewClick

        reports.pr_column_sort(Me, Me.Detail, currentSortCell, sender)

        ' Recorded after sorting so the next click is compared against this column.
        currentSortCell = CType(sender, XRTableCell)


    End Sub

End Class
End Namespace
