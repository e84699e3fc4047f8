' Prints shared RTF text stretched to the printable page width, and on a preview double-click lets
' the user edit it in a modal editor, then rebuilds and prints the report. A hidden rich-edit
' control moves the RTF between the report and a temp file.
Imports DevExpress.XtraRichEdit
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraRTF
    ''' <summary>
    ''' Never displayed; it only converts RTF text to and from the temp file.
    ''' </summary>
    Dim rtf As RichEditControl = New RichEditControl

    Private Sub XrRichText1_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles XrRichText1.BeforePrint
        ' For example, page width 850 with margins 100 and 100 gives 650.
        XrRichText1.WidthF = PageWidth - Margins.Left - Margins.Right
        XrRichText1.Rtf = gRTFText
    End Sub

    Private Sub XrRichText1_PreviewDoubleClick(sender As Object, e As PreviewMouseEventArgs) Handles XrRichText1.PreviewDoubleClick
        Try
            Dim tempFile As String = fn_folder("temp") & "\editrtf.rtf"

            ' remove file if exists

            If System.IO.File.Exists(tempFile) Then
                System.IO.File.Delete(tempFile)
            End If

            rtf.RtfText = XrRichText1.Rtf

            rtf.SaveDocument(tempFile, DocumentFormat.Rtf)

            gRTFFilename = tempFile

            ' Modal, so the reload below reads the file only after the editor closes.
            frmXEditor.ShowDialog("", tempFile, "Run", PrinterName)

            ' write rtf back to text

            rtf.LoadDocument(tempFile)

            XrRichText1.Rtf = rtf.RtfText

            ' Keeps the edited text globally so the next BeforePrint applies it again.
            gRTFText = XrRichText1.Rtf.ToString
            CreateDocument()
            PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Print, New Object() {False})
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
