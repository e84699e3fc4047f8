Namespace PA
''' <summary>
''' Statement of account of one customer: the opening balance, invoices and payments of a period
''' (reports.fn_sql_statement) with a running balance. reports.pr_runreport_statement sets the public
''' fields; changing the dates in the parameters reloads the rows.
''' </summary>
Public Class XtraStatement
    Public iCustNo As Integer
    Public sAddress As String = ""
    Public dDate As Date
    Public dDate2 As Date
    Dim dBalance As Decimal

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraStatement"
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Function fn_amount(ByVal sColumn As String) As Decimal
        Dim oValue As Object = GetCurrentColumnValue(sColumn)
        If oValue Is Nothing OrElse IsDBNull(oValue) Then Return 0
        Return CDec(oValue)
    End Function

    Private Sub XtraStatement_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraStatement_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        lblAddress.Text = sAddress
        lblPeriod.Text = String.Format("{0:d} - {1:d}", dDate, dDate2)
        dBalance = 0
    End Sub

    Private Sub XtraStatement_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        dDate = param_start_date.Value
        dDate2 = param_end_date.Value
        DataSource = Nothing
        DataSource = common.fn_select_da(reports.fn_sql_statement(iCustNo, dDate, dDate2))
        DataMember = DataMember
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub

    ' Payments (type C) are credits; the opening balance (A) and invoices (B) are debits.
    Private Sub cellDebit_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellDebit.BeforePrint
        cellDebit.Text = IIf(Convert.ToString(GetCurrentColumnValue("s_type")) = "C", "", String.Format("{0:c}", fn_amount("s_amount")))
    End Sub

    Private Sub cellCredit_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellCredit.BeforePrint
        cellCredit.Text = IIf(Convert.ToString(GetCurrentColumnValue("s_type")) = "C", String.Format("{0:c}", fn_amount("s_amount")), "")
    End Sub

    Private Sub cellBalance_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellBalance.BeforePrint
        dBalance += fn_amount("balance")
        cellBalance.Text = String.Format("{0:c}", dBalance)
    End Sub

    Private Sub lblBalance_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblBalance.BeforePrint
        lblBalance.Text = String.Format("Balance: {0:c}", dBalance)
    End Sub
End Class
End Namespace
