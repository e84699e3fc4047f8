Namespace PA
''' <summary>
''' Customers waiting for a place (tblstandby). Built by reports.pr_runreport_standby, or from the report
''' list, where the dates are asked for and the rows come from reports.fn_sql_standby.
''' </summary>
Public Class XtraStandBy
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraStandBy"
        param_from.Value = Today
        param_to.Value = DateAdd(DateInterval.Month, 1, Today)
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraStandBy_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraStandBy_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        ' 1/1/1970 for both dates means every standby (pr_runreport_standby).
        If param_from.Value = #1/1/1970# And param_to.Value = #1/1/1970# Then
            lblTitle.Text = "Stand By"
        Else
            lblTitle.Text = String.Format("Stand By ({0:d} - {1:d})", param_from.Value, param_to.Value)
        End If
        bLoaded = True
    End Sub

    Private Sub XtraStandBy_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Name, Me)
        DataSource = Nothing
        DataSource = common.fn_select_da(reports.fn_sql_standby(param_from.Value, param_to.Value))
        DataMember = DataMember
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub
End Class
End Namespace
