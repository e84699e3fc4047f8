' Stand-in for Microsoft Outlook automation (Microsoft.Office.Interop.Outlook): a mail that is displayed or sent
' is written as an .eml file into the program's e-mail folder.
Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    Public Class Application
        Public Function GetNamespace(ByVal sType As String) As [NameSpace]
            Return New [NameSpace]
        End Function

        Public Function CreateItem(ByVal iType As OlItemType) As Object
            Return New MailItem
        End Function

        Public Sub Quit()
        End Sub
    End Class

    Public Class [NameSpace]
        Public Sub Logon(Optional ByVal Profile As Object = Nothing, Optional ByVal Password As Object = Nothing, _
                         Optional ByVal ShowDialog As Object = Nothing, Optional ByVal NewSession As Object = Nothing)
        End Sub
    End Class

    Public Class Attachments
        Inherits System.Collections.Generic.List(Of String)

        Public Overloads Function Add(ByVal Source As Object) As Object
            MyBase.Add(CStr(Source))
            Return Source
        End Function
    End Class

    Public Class MailItem
        Public Property [To] As String = ""
        Public Property CC As String = ""
        Public Property Subject As String = ""
        Public Property Body As String = ""
        Public Property HTMLBody As String = ""
        Public ReadOnly Property Attachments As New Attachments
        Public Property SavedPath As String = ""

        Public Sub Display(Optional ByVal Modal As Object = Nothing)
            Save()
        End Sub

        Public Sub Send()
            Save()
        End Sub

        ' Writes the mail as an .eml file (through SmtpClient's pickup folder) into the program's e-mail folder.
        Public Sub Save()
            Dim sFolder As String = PA.common.fn_folder("email").Replace("\", "/")
            Using oMsg As New System.Net.Mail.MailMessage()
                oMsg.From = New System.Net.Mail.MailAddress(Environment.UserName & "@localhost")
                For Each sAddr As String In Me.To.Split(";"c)
                    If sAddr.Trim <> "" Then oMsg.To.Add(sAddr.Trim)
                Next
                For Each sAddr As String In Me.CC.Split(";"c)
                    If sAddr.Trim <> "" Then oMsg.CC.Add(sAddr.Trim)
                Next
                oMsg.Subject = Subject
                oMsg.IsBodyHtml = HTMLBody <> ""
                oMsg.Body = If(HTMLBody <> "", HTMLBody, Body)
                For Each sFile As String In Attachments
                    oMsg.Attachments.Add(New System.Net.Mail.Attachment(sFile.Replace("\", "/")))
                Next
                Dim lBefore As New System.Collections.Generic.HashSet(Of String)(IO.Directory.GetFiles(sFolder, "*.eml"))
                Dim oSmtp As New System.Net.Mail.SmtpClient()
                oSmtp.DeliveryMethod = System.Net.Mail.SmtpDeliveryMethod.SpecifiedPickupDirectory
                oSmtp.PickupDirectoryLocation = sFolder
                oSmtp.Send(oMsg)
                For Each sFile As String In IO.Directory.GetFiles(sFolder, "*.eml")
                    If Not lBefore.Contains(sFile) Then SavedPath = sFile
                Next
            End Using
        End Sub
    End Class

End Namespace

Namespace email
    ' Stand-in for the Simple MAPI mail helper: the mail goes the same way as the Outlook stand-in's.
    Public Class MAPI2
        Private oMail As New Microsoft.Office.Interop.Outlook.MailItem

        Public Sub AddRecipientTo(ByVal sEmail As String)
            oMail.To = If(oMail.To = "", sEmail, oMail.To & ";" & sEmail)
        End Sub

        Public Sub AddRecipientCC(ByVal sEmail As String)
            oMail.CC = If(oMail.CC = "", sEmail, oMail.CC & ";" & sEmail)
        End Sub

        Public Sub AddAttachment(ByVal sFile As String)
            oMail.Attachments.Add(sFile)
        End Sub

        Public Function SendMailPopup(ByVal sSubject As String, ByVal sBody As String) As Integer
            oMail.Subject = sSubject
            oMail.Body = sBody
            oMail.Display()
            Return 0
        End Function
    End Class
End Namespace
