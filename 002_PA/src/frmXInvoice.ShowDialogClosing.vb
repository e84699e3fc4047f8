' Shows the invoice form modally for an action and optional book and customer numbers; on closing
' it saves the layout, publishes the book number in common.gParamKey and reports OK when bSaved is
' set.
Namespace PA
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    Public Overloads Function ShowDialog(ByVal ipAction As String) As DialogResult
        pAction = ipAction
        ' Zeroed so numbers from an earlier call on the same instance don't carry over.
        iBkNo = 0
        iCustNo = 0
        ShowDialog = MyBase.ShowDialog()
    End Function
    Public Overloads Function ShowDialog(ByVal ipAction As String, ByVal ipBkNo As Integer, Optional ByVal ipCustNo As Integer = 0) As DialogResult
        pAction = ipAction
        iBkNo = ipBkNo
        iCustNo = ipCustNo
        ShowDialog = MyBase.ShowDialog()
    End Function

    Private Sub frmXInvoice_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call inifile.pr_save_form(Me)
        common.gParamKey = iBkNo

        If pAction <> "Adhoc" Then
            Call inifile.pr_save_grid(Me, viewInvoice, "")
        End If

        ' Otherwise the dialog keeps whatever result the closing had already set.
        If bSaved = True Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If

        Me.Dispose()
    End Sub
End Class
End Namespace
