' Prints tasks for a date range chosen through two date parameters. Before the prompt appears, an
' implausible start date resets both dates to today. On submit, rows for the range are loaded and
' bound, and before printing the title shows the range.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters

Namespace PA
Public Class XtraTasks

    Private Sub XtraTasks_BeforePrint(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

         ' The "d" format gives each date in the current culture's short date form.
         lblTitle.Text = _
            String.Format("Tasks {0:d} - {1:d}", param_from.Value, param_to.Value)

    End Sub

    Private Sub XtraTasks_ParametersRequestBeforeShow(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        ' A start date more than 50 years back, such as an unset minimum date, sets both dates to
        ' today.
        If param_from.Value < DateAdd(DateInterval.Year, -50, Today) Then
            param_from.Value = Today
            param_to.Value = Today
        End If
    End Sub

    Private Sub XtraTasks_ParametersRequestSubmit(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        ' The data is fetched again on each submit, so a changed range rebinds fresh rows.
        Me.DataSource = Me.DtRepTasksTableAdapter.GetData(param_from.Value, param_to.Value)
        Me.DataMember = "dtRepTasks"
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub

End Class
End Namespace
