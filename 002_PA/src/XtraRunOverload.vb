Namespace PA
''' <summary>
''' Runs shared on the same day by pets of different customers (reports.fn_runoverload_sql). Built by
''' reports.pr_runreport_runoverload, or from the report list, where the dates are asked for.
''' </summary>
Public Class XtraRunOverload
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraRunOverload"
        param_start_date.Value = Today
        param_end_date.Value = DateAdd(DateInterval.Month, 1, Today)
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraRunOverload_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraRunOverload_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        lblTitle.Text = String.Format("Run Overload ({0:d} - {1:d})", param_start_date.Value, param_end_date.Value)
        bLoaded = True
    End Sub

    Private Sub XtraRunOverload_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Name, Me)
        DataSource = Nothing
        DataSource = common.fn_select_da(reports.fn_runoverload_sql(param_start_date.Value, param_end_date.Value, param_cust_no.Value))
        DataMember = DataMember
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub
End Class
End Namespace
