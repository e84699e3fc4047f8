' Shows the booking form modally after storing a caller-supplied action string in pAction.
Namespace PA
Partial Public Class frmXBooking
    Inherits DevExpress.XtraEditors.XtraForm

    Public Shadows Function ShowDialog(ByVal ipAction As String) As System.Windows.Forms.DialogResult
        ' Assigned before showing, so the form's load and display handlers already see the action.
        pAction = ipAction

        Return MyBase.ShowDialog()

    End Function

End Class
End Namespace
