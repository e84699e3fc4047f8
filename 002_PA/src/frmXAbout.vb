Namespace PA
Public Class frmXAbout

    Private Sub frmXAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        lblProduct.Text = Application.ProductName
        lblVersion.Text = "Version " & inifile.fn_version()

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

End Class
End Namespace
