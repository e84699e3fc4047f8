Namespace PA
''' <summary>
''' Pickups or drop-offs in a date range with the customer's address, telephones and the service notes
''' (reports.fn_sql_transport), built by reports.pr_runreport_transport.
''' </summary>
Public Class XtraTransport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraTransport"
        param_from.Value = Today
        param_to.Value = Today
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Function fn_value(ByVal sColumn As String) As String
        Return Convert.ToString(GetCurrentColumnValue(sColumn))
    End Function

    Private Function fn_join(ByVal sSeparator As String, ByVal ParamArray aColumns() As String) As String
        Dim sText As String = ""
        For Each sColumn As String In aColumns
            If fn_value(sColumn) <> "" Then sText &= IIf(sText = "", "", sSeparator) & fn_value(sColumn)
        Next
        Return sText
    End Function

    Private Sub XtraTransport_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
    End Sub

    Private Sub XtraTransport_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        lblTitle.Text = String.Format("{0} ({1:d} - {2:d})", IIf(param_type.Value = "Pickup", "Pickups", "Drop-offs"), param_from.Value, param_to.Value)
    End Sub

    Private Sub cellCustomer_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellCustomer.BeforePrint
        cellCustomer.Text = fn_join(" ", "cust_title", "cust_forename", "cust_surname")
    End Sub

    Private Sub cellAddress_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellAddress.BeforePrint
        cellAddress.Text = fn_join(vbCrLf, "cust_addr1", "cust_addr2", "cust_addr2a", "cust_addr2b", "cust_addr3", "cust_postcode")
    End Sub

    Private Sub cellPhone_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellPhone.BeforePrint
        cellPhone.Text = fn_join(vbCrLf, "cust_telno_home", "cust_telno_mobile", "cust_telno_mobile2", "cust_telno_work")
    End Sub
End Class
End Namespace
