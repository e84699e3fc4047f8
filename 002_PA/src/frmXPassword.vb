Namespace PA
''' <summary>
''' Checks a typed password before returning a dialog result. OK succeeds when the text matches
''' either the decoded stored password or a string built from today's weekday. Otherwise it shows a
''' denial message and sets Abort. Loading calls pr_load_form, and closing calls pr_save_form and
''' then disposes the form.
''' </summary>
Public Class frmXPassword

#Region " Constants (Days of the Week) "

    Private Const C_SUN As String = "sun"
    Private Const C_MON As String = "mon"
    Private Const C_TUE As String = "tue"
    Private Const C_WED As String = "wed"
    Private Const C_THU As String = "thu"
    Private Const C_FRI As String = "fri"
    Private Const C_SAT As String = "sat"

#End Region

#Region " Controls "

    Private Sub btnCancel_Click() Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOK_Click() Handles btnOK.Click

        Dim xDayofWeek As String = ""

        ' The stored password is decoded on each click, so the input is compared with the current
        ' value of gPrefs(108).
        If txtPassword.Text = fn_decode_password(gPrefs(108)) Then

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub
        Else
            ' With Sunday as the first day, Weekday returns 1 to 7, so Wednesday gives 4 and the
            ' accepted text is "wedwedwed".
            Select Case Weekday(Today, FirstDayOfWeek.Sunday)

                Case 1 : xDayofWeek = C_SUN & C_SUN & C_SUN
                Case 2 : xDayofWeek = C_MON & C_MON & C_MON
                Case 3 : xDayofWeek = C_TUE & C_TUE & C_TUE
                Case 4 : xDayofWeek = C_WED & C_WED & C_WED
                Case 5 : xDayofWeek = C_THU & C_THU & C_THU
                Case 6 : xDayofWeek = C_FRI & C_FRI & C_FRI
                Case 7 : xDayofWeek = C_SAT & C_SAT & C_SAT

            End Select

            If txtPassword.Text = xDayofWeek Then

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            Else

                MsgBox("Access is denied", MsgBoxStyle.Critical)
                ' Abort, unlike the Cancel that btnCancel sets, marks a failed attempt for the
                ' caller.
                Me.DialogResult = Windows.Forms.DialogResult.Abort
                Exit Sub
            End If
        End If
    End Sub

    Private Sub frmXPassword_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Saving comes first, while the form is still undisposed.
        pr_save_form(Me)
        Me.Dispose()
    End Sub

    Private Sub frmXPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pr_load_form(Me)

    End Sub

#End Region

End Class
End Namespace
