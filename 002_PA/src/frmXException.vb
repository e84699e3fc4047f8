Namespace PA
Public Class frmXException

    ''' <summary>
    ''' Shows the error that reached the thread-exception handler: its message on top, the full
    ''' text (type, message and stack) below.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ex As Exception) As System.Windows.Forms.DialogResult

        lblMessage.Text = ex.Message
        txtDetails.Text = ex.ToString()
        Return MyBase.ShowDialog()

    End Function

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

End Class
End Namespace
