Namespace PA
Partial Public Module reports

    ''' <summary>
    ''' Opens a new Outlook mail to the current recipients (gToEmail, copy to gToEmail2) with sPath
    ''' attached. A stored e-mail (gEmailNo) supplies the subject, body and extra attachments, as
    ''' for Thunderbird.
    ''' </summary>
    Public Sub pr_outlook(ByVal sPath As String)
        Dim objOutLook As New Microsoft.Office.Interop.Outlook.Application
        Dim objNameSpace As Microsoft.Office.Interop.Outlook.NameSpace
        Dim objOlMsg As Microsoft.Office.Interop.Outlook.MailItem
        Dim rs As OleDb.OleDbDataReader

        objNameSpace = objOutLook.GetNamespace("MAPI")
        objNameSpace.Logon()

        objOlMsg = objOutLook.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
        objOlMsg.To = gToEmail
        If gToEmail2 <> "" Then objOlMsg.CC = gToEmail2

        If gEmailNo > 0 Then
            rs = fn_select_param("select email_subject, email_body, email_html from tblemail where email_no=?", gEmailNo)
            If rs.Read() Then
                objOlMsg.Subject = fn_scan_email(rs.Item("email_subject"))
                If rs.Item("email_html") = "Y" Then
                    objOlMsg.HTMLBody = fn_scan_email(rs.Item("email_body"))
                Else
                    objOlMsg.Body = fn_scan_email(rs.Item("email_body"))
                End If
            End If
            rs.Close()
        End If

        If sPath <> "" Then objOlMsg.Attachments.Add(sPath)

        'now do extra attachments; files that no longer exist are skipped
        If gEmailNo > 0 Then
            rs = fn_select_param("select att_path from tblemailattachment where att_email_no=?", gEmailNo)
            While rs.Read()
                If IO.File.Exists(rs.Item("att_path")) Then objOlMsg.Attachments.Add(rs.Item("att_path"))
            End While
            rs.Close()
        End If

        objOlMsg.Display()

    End Sub

End Module
End Namespace
