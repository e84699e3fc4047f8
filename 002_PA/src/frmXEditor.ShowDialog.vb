Namespace PA
Partial Public Class frmXEditor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens an RTF document: sMode "Run" shows a report to print or send (prints are logged under
    ''' sReportName), "Design" edits the layout. Output goes to sPrinter.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal sReport As String, ByVal sFile As String, ByVal sRunMode As String, ByVal sPrinterName As String) As DialogResult
        sReportName = sReport
        sFilename = sFile
        sMode = sRunMode
        sPrinter = sPrinterName

        If sReportName <> "" Then Me.Text = sReportName Else Me.Text = sFilename
        If sFilename <> "" AndAlso IO.File.Exists(sFilename) Then rtfEdit.LoadDocument(sFilename)
        ' Nothing is changed yet, so Save waits for an edit.
        paSave.Enabled = False

        Dim result As DialogResult = MyBase.ShowDialog()
        ' The callers offer the file last saved here as the report's path.
        gRTFFilename = sFilename
        Return result
    End Function

End Class
End Namespace
