Namespace PA
''' <summary>
''' Sales forecast: the live bookings starting in a date range with their totals, from the report list.
''' </summary>
Public Class XtraSales
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraSales"
        param_start_date.Value = Today
        param_end_date.Value = DateAdd(DateInterval.Month, 1, Today)
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraSales_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraSales_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        lblTitle.Text = String.Format("Sales Forecast ({0:d} - {1:d})", param_start_date.Value, param_end_date.Value)
        bLoaded = True
    End Sub

    Private Sub XtraSales_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Name, Me)
        DataSource = Nothing
        DataSource = fn_select_da_param("select cust_surname, tblbooking.* from tblbooking, tblcustomer " &
                                     "where bk_cust_no=cust_no and bk_status in ('','V','O') and bk_start_date between ? and ? " &
                                     "order by bk_start_date, cust_surname",
                                     CDate(param_start_date.Value), CDate(param_end_date.Value))
        DataMember = DataMember
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub

    Private Sub lblTotal_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblTotal.BeforePrint
        If TypeOf DataSource Is DataTable Then
            Dim dt As DataTable = DataSource
            lblTotal.Text = String.Format("Total: {0:c}   Paid: {1:c}   Outstanding: {2:c}", dt.Compute("sum(bk_gross_amt)", ""), dt.Compute("sum(bk_paid_amt)", ""), dt.Compute("sum(bk_amt_outstanding)", ""))
        Else
            lblTotal.Text = ""
        End If
    End Sub
End Class
End Namespace
