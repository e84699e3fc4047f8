Namespace PA
Partial Public Class frmXDays

    Public Shadows Function ShowDialog() As DialogResult
        Return ShowDialog("")
    End Function

End Class
End Namespace
