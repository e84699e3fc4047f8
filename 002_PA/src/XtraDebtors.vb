' Builds a printable list of bookings that have a nonzero outstanding amount and whose end date
' falls in a chosen range, filtered to positive balances, negative balances or both. Submitting
' the parameters composes the SQL, rebinds the data source and hides the parameter panel. Per-row
' BeforePrint handlers then format the status, address, customer name and age in days. The bLoaded
' flag links the handlers: the first BeforePrint sets up sorting and sets the flag, and only after
' that does a submit store the report defaults.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UI.XRChart
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraEditors
Namespace PA
Public Class XtraDebtors
    ''' <summary>
    ''' Header cell that currently drives the sort; it is handed to pr_column_sort as the previous
    ''' cell and is then replaced by the clicked cell.
    ''' </summary>
    Dim currentSortCell As XRTableCell
    ''' <summary>
    ''' False until the first BeforePrint has run; it limits sort setup to once and gates saving
    ''' defaults on submit.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        MyBase.Name = "XtraDebtors"
        ' Both dates default to today, so an untouched range only matches bookings ending today.
        Me.param_start_date.Value = DateAndTime.Today
        Me.param_end_date.Value = DateAndTime.Today
        Me.cellBkNo.DataBindings.Add("Text", Me.DataSource, "bk_no")
        Me.cellCustomer.DataBindings.Add("Text", Me.DataSource, "cust_surname")
        Me.cellCustTelnoHome.DataBindings.Add("Text", Me.DataSource, "cust_telno_home")
        ' Format strings apply per row: {0:d} gives a short date and {0:c} gives currency in the
        ' current culture.
        Me.cellBkInvDate.DataBindings.Add("Text", Me.DataSource, "bk_inv_date", "{0:d}")
        Me.cellBkPaidAmt.DataBindings.Add("Text", Me.DataSource, "bk_paid_amt", "{0:c}")
        Me.cellBkAmtOutstanding.DataBindings.Add("Text", Me.DataSource, "bk_amt_outstanding", "{0:c}")
        AddHandler Me.PrintingSystem.AfterMarginsChange, New MarginsChangeEventHandler(AddressOf reports.pr_margin_change)
    End Sub

    Private Sub XtraDebtors_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' Once printing finishes, the stored defaults for this report name are reapplied and the
        ' Parameters command is made visible again so the user can rerun the report.
        reports.pr_get_report_defaults("PetAdmin", MyBase.Name, Me)
        Me.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, CommandVisibility.All)
    End Sub

    Private Sub XtraDebtors_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Me.lblTitle.Text = String.Format("Debtors ({0:d} - {1:d})", param_start_date.Value, param_end_date.Value)

        ' Sort setup runs only on the first print, so later reprints keep whatever sort cell the
        ' user picked by clicking.
        If Not bLoaded Then
            currentSortCell = reports.fn_before_print_sort(Me, Me.Detail)
        End If
        bLoaded = True
    End Sub

    Private Sub XtraDebtors_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        For Each parameterInfo As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            ' Replaces the editor for param_type with a read-only dropdown and preselects its
            ' first item, so a default run lists debtors only.
            If parameterInfo.Parameter.Name = "param_type" Then
                Dim editor As New DevExpress.XtraEditors.ComboBoxEdit()
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                editor.Properties.Items.Add("Debtors")
                editor.Properties.Items.Add("Creditors")
                editor.Properties.Items.Add("All")
                parameterInfo.Editor = editor
                parameterInfo.Parameter.Value = editor.Properties.Items(0)
            End If
        Next
    End Sub

    Private Sub XtraDebtors_ParametersRequestSubmit(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        Dim sql As String
        Dim sql_where As String

        ' Defaults are stored only after the report has printed once, so the parameters shown at
        ' the first request are not saved.
        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", MyBase.Name, Me)
        End If

        sql_where = ""
        ' The base query already excludes zero balances, so "All" returns both positive and
        ' negative outstanding amounts.
        Select Case Me.param_type.Value
            Case "Debtors"
                sql_where = " and bk_amt_outstanding > 0 "
            Case "Creditors"
                sql_where = " and bk_amt_outstanding < 0 "
            Case Else
                sql_where = ""
        End Select

        ' Joins each booking to its customer, drops statuses P and S, and filters on bk_end_date
        ' rather than the invoice date, inclusive at both ends because BETWEEN is used; the dates
        ' are formatted into the SQL text by fn_SQLdate.
        sql = "select bk_no, cust_surname, cust_title, cust_forename, cust_telno_home, bk_paid_amt, bk_amt_outstanding, bk_inv_date, bk_status, " &
              "cust_addr1, cust_addr2, cust_addr2a, cust_addr2b, cust_addr3, cust_postcode " &
              "from tblcustomer, tblbooking where " &
              "bk_cust_no = cust_no and " &
              "bk_status <> 'P' and " &
              "bk_status <> 'S' and " &
              "bk_end_date between " & fn_SQLdate(param_start_date.Value) & " and " & fn_SQLdate(param_end_date.Value) & " and " &
              "bk_amt_outstanding <> 0 " & sql_where

        'Set up datasource for the report.
        Me.DataSource = Nothing
        Me.DataSource = fn_select_da(sql)
        Me.DataMember = Me.DataMember

        ' Passing False to the Parameters command hides the parameter panel once the new data is
        ' bound.
        Me.PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, New Object() {False})
    End Sub

    Private Sub cellAge_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellAge.BeforePrint
        ' Age is the number of days from the invoice date to today, parsed back from the invoice
        ' cell's formatted text; for example, an invoice dated 30 days ago prints 30. A blank
        ' invoice cell gives a blank age.
        If cellBkInvDate.Text = "" Then
            cellAge.Text = ""
        Else
            cellAge.Text = DateAndTime.DateDiff(DateInterval.Day, CDate(cellBkInvDate.Text), DateAndTime.Today)
        End If
    End Sub

    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles XrTableCell7.PreviewClick, XrTableCell6.PreviewClick, XrTableCell5.PreviewClick, XrTableCell4.PreviewClick, XrTableCell3.PreviewClick, XrTableCell2.PreviewClick, XrTableCell1.PreviewClick
        ' Passes both the previous sort cell and the clicked header to the shared helper, then
        ' records the clicked header for the next click.
        reports.pr_column_sort(Me, Me.Detail, currentSortCell, sender)
        currentSortCell = sender
    End Sub

    Private Sub cellBkStatus_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellBkStatus.BeforePrint
        Dim status As String
        Try
            ' A null column value makes ToString throw, which lands in the Catch and leaves the
            ' cell blank; codes not listed here also print blank.
            status = Me.GetCurrentColumnValue("bk_status").ToString
            Select Case status
                Case "C"
                    status = "Cancelled"
                Case "N"
                    status = "No-show"
                Case "V"
                    status = "Confirmed"
                Case "A"
                    status = "Adhoc"
                Case Else
                    status = ""
            End Select

            cellBkStatus.Text = status
        Catch ex As Exception
            cellBkStatus.Text = ""
        End Try
    End Sub

    Private Sub cellAddress_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellAddress.BeforePrint
        Dim text As String
        Dim text2 As String

        Try
            'Get address info
            text = Me.GetCurrentColumnValue("cust_addr1").ToString
            text2 = Me.GetCurrentColumnValue("cust_addr2").ToString
            If text2 <> "" Then
                text = text & ", " & text2
            End If
            text2 = Me.GetCurrentColumnValue("cust_addr2a").ToString
            If text2 <> "" Then
                text = text & ", " & text2
            End If
            ' For AUS the order is addr2a, postcode, addr2b and addr3 is omitted; other countries
            ' use addr2b, addr3, postcode.
            If common.fn_country_code = "AUS" Then
                text2 = Me.GetCurrentColumnValue("cust_postcode").ToString
                If text2 <> "" Then
                    text = text & ", " & text2
                End If
                text2 = Me.GetCurrentColumnValue("cust_addr2b").ToString
                If text2 <> "" Then
                    text = text & ", " & text2
                End If
            Else
                text2 = Me.GetCurrentColumnValue("cust_addr2b").ToString
                If text2 <> "" Then
                    text = text & ", " & text2
                End If
                text2 = Me.GetCurrentColumnValue("cust_addr3").ToString
                If text2 <> "" Then
                    text = text & ", " & text2
                End If
                text2 = Me.GetCurrentColumnValue("cust_postcode").ToString
                If text2 <> "" Then
                    text = text & ", " & text2
                End If
            End If
            cellAddress.Text = text
        Catch ex As Exception
            cellAddress.Text = ""
        End Try
    End Sub

    Private Sub cellCustomer_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellCustomer.BeforePrint
        Dim title As String
        Dim forename As String
        Dim surname As String

        Try
            'Get customer info
            title = Me.GetCurrentColumnValue("cust_title").ToString
            forename = Me.GetCurrentColumnValue("cust_forename").ToString
            surname = Me.GetCurrentColumnValue("cust_surname").ToString
            ' Produces "Surname, Title Forename" and adds the comma only when a title or forename
            ' follows; for example, surname Brown with title Mr and no forename gives "Brown, Mr".
            If title <> "" Or forename <> "" Then
                surname = surname & ","
            End If
            If title <> "" Then
                surname = surname & " " & title
            End If
            If forename <> "" Then
                surname = surname & " " & forename
            End If

            cellCustomer.Text = surname
        Catch ex As Exception
            cellCustomer.Text = ""
        End Try
    End Sub


End Class
End Namespace
