' Dialog that shows today's date and runs pr_rollover when Set is clicked; it passes itself to
' pr_load_form on load and to pr_save_form on closing.
Imports DevExpress.XtraEditors

Namespace PA
Public Class frmXRollover

    Private Sub btnLeave_Click(sender As Object, e As EventArgs) Handles btnLeave.Click
        Me.Close()
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        pr_rollover()
        ' Close raises FormClosing, so pr_save_form always runs after pr_rollover.
        Me.Close()
    End Sub

    Private Sub frmXRollover_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub

    Private Sub frmXRollover_Load(sender As Object, e As EventArgs) Handles Me.Load
        pr_load_form(Me)
        ' Today, a Date, becomes text through implicit conversion in the current culture's short
        ' date format.
        lblDate.Text = Today
    End Sub
End Class
End Namespace
