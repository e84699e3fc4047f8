' Edits the subject, body, HTML flag and attachment paths of one stored email and links it to an
' owning record. The caller passes an owner type code, the owner's key and an existing email
' number through ShowDialog, and the Load handler uses them to fill the controls from tblemail and
' tblemailattachment. On OK the old email rows are deleted, a new email row is inserted, its
' identity is written into the owner table chosen by the type code, and each listed attachment is
' stored against that identity. When preference 661 is "O", attachment editing and the HTML option
' are disabled.
Namespace PA
Public Class frmXEmailText
    ''' <summary>
    ''' Owner type code: "B", "C", "M", "R" or "E" picks the owner table to update, and any other
    ''' value saves the email without linking it.
    ''' </summary>
    Dim sType As String
    Dim iKey As Integer
    ''' <summary>
    ''' Zero means there is no existing email, so nothing is loaded on open or deleted on save.
    ''' </summary>
    Dim iEmailNo As Integer

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stores the three values before showing the form modally, so the Load handler can read them;
    ''' calling the base ShowDialog instead leaves them at Nothing, 0 and 0, which opens a blank
    ''' email.
    ''' </summary>
    Public Overloads Function ShowDialog( _
        ByVal pType As String, _
        ByVal pKey As Integer, _
        ByVal pEmailNo As Integer) As System.Windows.Forms.DialogResult
        sType = pType
        iKey = pKey
        iEmailNo = pEmailNo
        ShowDialog = MyBase.ShowDialog()
    End Function

    Private Sub frmXEmailText_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        inifile.pr_save_form(Me)
        ' The form is disposed on close, so each instance can be shown only once.
        Me.Dispose()
    End Sub

    Private Sub frmXEmailText_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        inifile.pr_load_form(Me)
        pr_load_data()
        If gPrefs(661) = "O" Then ' outlook
            btnAdd.Enabled = False
            btnView.Enabled = False
            btnDelete.Enabled = False
            lstAttachments.Enabled = False
            chkHTML.Enabled = False
        End If
    End Sub
    Private Sub pr_load_data()
        Dim dr As OleDb.OleDbDataReader

            ' With email number 0 the controls keep their designer defaults.
            If iEmailNo <> 0 Then
                dr = fn_select("select * from tblemail where email_no=" & iEmailNo.ToString)
                If dr.Read Then
                    txtSubject.Text = dr("email_subject")
                    txtBody.Text = dr("email_body")
                    ' Only "Y" counts as HTML, which matches what btnOK_Click writes: "Y" or an
                    ' empty string.
                    chkHTML.Checked = IIf(dr("email_html") = "Y", True, False)
                End If
                dr.Close()
                lstAttachments.Items.Clear()
                dr = fn_select("select att_path from tblemailattachment where att_email_no=" & iEmailNo.ToString)
                Do While dr.Read
                    lstAttachments.Items.Add(dr("att_path"))
                Loop
                dr.Close()
            End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Saving replaces the email rather than updating it, so the owner row is pointed at the
        ' new number further down.
        If iEmailNo <> 0 Then
            fn_sql_write("delete from tblemail where email_no=" & iEmailNo.ToString)
            fn_sql_write("delete from tblemailattachment where att_email_no=" & iEmailNo.ToString)
        End If
        fn_sql_write("insert into tblemail(email_subject, email_body, email_html) " & _
                        "values ('" & common.fn_Quotes(txtSubject.Text) & "','" & common.fn_Quotes(txtBody.Text) & "','" & _
                        IIf(chkHTML.Checked, "Y", "") & "')")
        ' Read straight after the insert because the owner update and the attachment rows below
        ' both need the new email number.
        Dim iNewEmailNo As Object = fn_GetIdentity()
        Select Case sType
            Case "B" ' batch report
                fn_sql_write("update tblreport set rep_email_no=" & iNewEmailNo.ToString & " where rep_no=" & iKey.ToString)
            Case "C" ' custom letter
                fn_sql_write("update tblcustom set custom_email_no=" & iNewEmailNo.ToString & " where custom_no=" & iKey.ToString)
            Case "M" ' ms word letter
                fn_sql_write("update tblmsword set msw_email_no=" & iNewEmailNo.ToString & " where msw_no=" & iKey.ToString)
            Case "R" ' ms rtf letter
                fn_sql_write("update tblrtf set rtf_email_no=" & iNewEmailNo.ToString & " where rtf_no=" & iKey.ToString)
            Case "E" ' email template
                fn_sql_write("update tblemailtemplate set et_email_no=" & iNewEmailNo.ToString & " where et_no=" & iKey.ToString)
        End Select
        ' Each list entry becomes one row, so two attachments give two tblemailattachment rows
        ' with the same att_email_no.
        For i As Integer = 0 To lstAttachments.ItemCount - 1
            fn_sql_write("insert into tblemailattachment(att_email_no, att_path) " & _
                                       "values (" & iNewEmailNo.ToString & ", '" & common.fn_Quotes(lstAttachments.Items(i)) & "')")
        Next
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' If the folder lookup fails, the error is ignored and the dialog keeps its previous
            ' initial directory.
            dlgAttachment.InitialDirectory = common.fn_folder("email")
        Catch ex As Exception
        End Try
        ' Cleared first so that cancelling the dialog leaves FileName empty and nothing is added.
        dlgAttachment.FileName = ""
        dlgAttachment.ShowDialog()
        If dlgAttachment.FileName = "" Then Exit Sub
        lstAttachments.Items.Add(dlgAttachment.FileName)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lstAttachments.SelectedIndex < 0 Then Exit Sub
        lstAttachments.Items.RemoveAt(lstAttachments.SelectedIndex)
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        If lstAttachments.SelectedIndex < 0 Then Exit Sub
        Try
            ' Opens the file with its associated program, and failures such as a missing file are
            ' shown as a warning instead of being thrown.
            Process.Start(lstAttachments.SelectedItem)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub lstAttachments_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstAttachments.MouseDoubleClick
        ' Nothing is passed as the event args because btnView_Click does not use them.
        btnView_Click(sender, Nothing)
    End Sub

    ''' <summary>
    ''' This also runs when pr_load_data sets Checked from the stored flag, so the HTML tab follows
    ''' the loaded email.
    ''' </summary>
    Private Sub chkHTML_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHTML.CheckedChanged
        If gPrefs(661) = "O" Then
            tabHTML.PageEnabled = False
        Else
            tabHTML.PageEnabled = chkHTML.Checked
        End If
    End Sub

    Private Sub txtBody_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBody.EditValueChanged
        ' Copies the body text into the HTML preview on every edit, so the preview always shows
        ' the current body.
        htmlBody.HtmlText = txtBody.Text
    End Sub
End Class
End Namespace
