' Stand-in for Word automation (CreateObject("Word.Application")): documents are opened and converted by LibreOffice
' (soffice --headless --convert-to), and a visible document is opened in LibreOffice.
Namespace Word

    <System.Runtime.InteropServices.ProgId("Word.Application")>
    Public Class WordApplication
        Private oDocuments As New Documents
        Private bVisible As Boolean

        Public ReadOnly Property Documents As Documents
            Get
                Return oDocuments
            End Get
        End Property

        ' Showing Word shows its open documents, each in LibreOffice.
        Public Property Visible As Boolean
            Get
                Return bVisible
            End Get
            Set(ByVal value As Boolean)
                bVisible = value
                If value Then
                    For Each oDoc As Document In oDocuments
                        Process.Start("soffice", """" & oDoc.FullName & """")
                    Next
                End If
            End Set
        End Property

        Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
            oDocuments.Clear()
        End Sub
    End Class

    Public Class Documents
        Inherits System.Collections.Generic.List(Of Document)

        Public Function Open(ByVal FileName As Object) As Document
            Dim oDoc As New Document(CStr(FileName).Replace("\", "/"), Me)
            Add(oDoc)
            Return oDoc
        End Function
    End Class

    Public Class Document
        Private oOwner As Documents
        Public ReadOnly Property FullName As String

        Friend Sub New(ByVal sFile As String, ByVal oDocs As Documents)
            FullName = sFile
            oOwner = oDocs
        End Sub

        ' Saves the document under FileName in the format given (6 = RTF, 2 = text, else the document's own).
        Public Sub SaveAs(ByVal FileName As Object, Optional ByVal FileFormat As Object = Nothing)
            Dim sTarget As String = CStr(FileName).Replace("\", "/")
            Dim sFormat As String = If(CInt(If(FileFormat, 0)) = 6, "rtf", If(CInt(If(FileFormat, 0)) = 2, "txt", IO.Path.GetExtension(FullName).TrimStart("."c)))
            Dim sOutDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "wordconv_" & Guid.NewGuid.ToString("N"))
            IO.Directory.CreateDirectory(sOutDir)
            Dim oInfo As New ProcessStartInfo("soffice", String.Format("--headless --convert-to {0} --outdir ""{1}"" ""{2}""", sFormat, sOutDir, FullName))
            oInfo.UseShellExecute = False
            Using oProc As Process = Process.Start(oInfo)
                oProc.WaitForExit()
            End Using
            Dim sOut() As String = IO.Directory.GetFiles(sOutDir)
            If sOut.Length = 0 Then Throw New IO.IOException("The document could not be converted: " & FullName)
            IO.File.Copy(sOut(0), sTarget, True)
            IO.Directory.Delete(sOutDir, True)
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
            oOwner.Remove(Me)
        End Sub
    End Class

End Namespace
