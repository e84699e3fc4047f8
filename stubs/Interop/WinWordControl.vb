' Stand-in for the third-party WinWordControl (a Word document hosted in a form): it shows the document's text in a
' RichTextBox and prints it through System.Drawing.Printing.
Namespace WinWordControl

    Public Class WinWordControl
        Inherits System.Windows.Forms.UserControl

        Private rtbDocument As New System.Windows.Forms.RichTextBox With {.Dock = DockStyle.Fill, .ReadOnly = True}
        Private iPrinted As Integer

        Public Sub New()
            Controls.Add(rtbDocument)
        End Sub

        Public Sub LoadDocument(ByVal sFile As String)
            sFile = sFile.Replace("\", "/")
            If IO.File.ReadAllText(sFile).StartsWith("{\rtf") Then rtbDocument.LoadFile(sFile) Else rtbDocument.Text = IO.File.ReadAllText(sFile)
        End Sub

        Public Sub PrintDocument()
            Using oDoc As New System.Drawing.Printing.PrintDocument()
                iPrinted = 0
                AddHandler oDoc.PrintPage, AddressOf pr_print_page
                oDoc.Print()
            End Using
        End Sub

        Private Sub pr_print_page(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
            Dim iChars, iLines As Integer
            Dim sRest As String = rtbDocument.Text.Substring(iPrinted)
            e.Graphics.MeasureString(sRest, rtbDocument.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, iChars, iLines)
            e.Graphics.DrawString(sRest, rtbDocument.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
            iPrinted += iChars
            e.HasMorePages = iPrinted < rtbDocument.Text.Length
        End Sub

        Public Sub CloseControl()
            rtbDocument.Clear()
        End Sub
    End Class

End Namespace
