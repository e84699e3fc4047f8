Namespace PA
Partial Public Class frmXReports
    Inherits DevExpress.XtraEditors.XtraForm

    ' The built-in reports' trigger editor (viewReport, tblreport) works as editTriggerLanreLix does.
    Private Sub editTriggerPetAdmin_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles editTriggerPetAdmin.QueryPopUp
        pr_trigger_QueryPopUp("editTriggerLanreLix")
    End Sub

    Private Sub editTriggerPetAdmin_QueryCloseUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles editTriggerPetAdmin.QueryCloseUp
        pr_trigger_QueryResultValue("editTriggerLanreLix")
    End Sub

    Private Sub editTriggerPetAdmin_QueryResultValue(sender As Object, e As DevExpress.XtraEditors.Controls.QueryResultValueEventArgs) Handles editTriggerPetAdmin.QueryResultValue
        pr_trigger_QueryResultValue("editTriggerLanreLix")
    End Sub

End Class
End Namespace
