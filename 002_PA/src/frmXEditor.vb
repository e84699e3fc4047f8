' Edits an RTF document in a rich-edit control, saves it to disk, prints it, and sends it as a PDF
' by email. The save handlers share sFilename. The Save button is enabled when the control reports
' edits and disabled after each successful save. Every print path builds a fresh
' PrintableComponentLink around the editor and targets sPrinter. When sMode is "Run", printing is
' logged through pr_history under sReportName.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraGrid
Imports DevExpress.XtraRichEdit
Imports System.ComponentModel
Imports System.IO

Namespace PA
Partial Public Class frmXEditor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' An empty value means the document has no file yet, so Save falls through to Save As, which
    ''' fills it in.
    ''' </summary>
    Dim sFilename As String
    Dim sReportName As String
    ''' <summary>
    ''' Only the value "Run" causes print actions to be logged; any other mode prints without a
    ''' history entry.
    ''' </summary>
    Dim sMode As String
    ''' <summary>
    ''' Quick print sends output straight to this printer, while the dialog and preview only
    ''' preselect it.
    ''' </summary>
    Dim sPrinter As String
    Friend WithEvents rtfEdit As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents paSave As DevExpress.XtraBars.BarButtonItem

    Private Sub paSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles paSave.ItemClick
        If sFilename = "" Then
            paSaveAs_ItemClick(sender, e)
        Else
            ' Reloading right after writing leaves the editor showing exactly what was saved; the
            ' button stays off until ModifiedChanged reports a new edit.
            rtfEdit.SaveDocument(sFilename, DocumentFormat.Rtf)
            rtfEdit.LoadDocument(sFilename)
            paSave.Enabled = False
        End If
    End Sub
    Private Sub paSaveAs_ItemClick(sender As Object, e As ItemClickEventArgs) Handles paSaveAs.ItemClick
        Dim dlg As New SaveFileDialog()
        dlg.InitialDirectory = fn_folder("reports")
        dlg.Filter = "RTF files (*.rtf)|*.rtf|All files (*.*)|*.*"
        dlg.FilterIndex = 1
        If dlg.ShowDialog() = DialogResult.OK Then
            rtfEdit.SaveDocument(dlg.FileName, DocumentFormat.Rtf)
            sFilename = dlg.FileName
            rtfEdit.LoadDocument(sFilename)
            paSave.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This handler only ever enables the button, so disabling is left to the two save handlers.
    ''' </summary>
    Private Sub rtfEdit_ModifiedChanged(sender As Object, e As EventArgs) Handles rtfEdit.ModifiedChanged
        If rtfEdit.Modified = True Then
            paSave.Enabled = True
        End If
    End Sub
    Private Sub InsertPetImage_ItemClick(sender As Object, e As ItemClickEventArgs) Handles InsertPetImage.ItemClick
        Dim pimage As String
        pimage = fn_folder("system") & "\petimage.jpg"
        ' If there is no image file, the click does nothing and gives no message.
        If Not File.Exists(pimage) Then
            Exit Sub
        End If
        Try
            ' The pixels are copied into a new Bitmap, so the inserted image outlives the disposed
            ' original and the file is released when Using ends.
            Using img As Image = Image.FromFile(pimage)
                rtfEdit.Document.Images.Insert(rtfEdit.Document.CaretPosition, New Bitmap(img))
            End Using
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This handler and PrintItem1's only write the log entry and contain no printing code
    ''' themselves.
    ''' </summary>
    Private Sub QuickPrintItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles QuickPrintItem1.ItemClick
        If sMode = "Run" Then
            pr_history("Print", sReportName, "", "", "", "")
        End If
    End Sub

    Private Sub PrintItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PrintItem1.ItemClick
        If sMode = "Run" Then
            pr_history("Print", sReportName, "", "", "", "")
        End If
    End Sub
    ''' <summary>
    ''' Runs only when printing actually starts from the dialog or preview, so a cancelled dialog
    ''' logs nothing; the output goes to the printer chosen by the user (sPrinter is preselected).
    ''' </summary>
    Private Sub pr_start_print(sender As Object, e As PrintDocumentEventArgs)
        If sMode = "Run" Then
            pr_history("Print", sReportName, "", "", "", "")
        End If
    End Sub
    Private Sub paQuickPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles paQuickPrint.ItemClick
        ' The entry is written before printing, with no dialog in between.
        If sMode = "Run" Then
            pr_history("Print", sReportName, "", "", "", "")
        End If
        Dim pcl As New PrintableComponentLink(New PrintingSystem)
        pcl.Component = rtfEdit
        pcl.Print(sPrinter)

    End Sub
    Private Sub paPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles paPrint.ItemClick
        Dim pcl As New PrintableComponentLink(New PrintingSystem)
        pcl.Component = rtfEdit
        pcl.PrintingSystem.PageSettings.PrinterName = sPrinter
        ' Logging is tied to the printing system's StartPrint event rather than to this click.
        AddHandler pcl.PrintingSystemBase.StartPrint, AddressOf pr_start_print

        pcl.PrintDlg()
    End Sub

    Private Sub paPrintPreview_ItemClick(sender As Object, e As ItemClickEventArgs) Handles paPrintPreview.ItemClick
        Dim pcl As New PrintableComponentLink(New PrintingSystem)
        pcl.Component = rtfEdit
        pcl.PrintingSystem.PageSettings.PrinterName = sPrinter

        AddHandler pcl.PrintingSystemBase.StartPrint, AddressOf pr_start_print
        pcl.ShowPreviewDialog()

    End Sub

    Private Sub SendEmail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SendEmail.ItemClick
        Dim pcl As New PrintableComponentLink(New PrintingSystem)
        pcl.Component = rtfEdit
        ' The pages are generated first so that the PrintControl and the export command have
        ' content to work on.
        pcl.CreateDocument()
        Dim pcontrol As New PrintControl
        pcontrol.PrintingSystem = pcl.PrintingSystem
        pcl.PrintingSystem.AddCommandHandler(New reports.SendEmailHandler)
        pcl.PrintingSystem.AddCommandHandler(New reports.ExportHandler)
        ' Hides the progress window while the PDF is produced.
        pcl.PrintingSystem.ShowPrintStatusDialog = False
        ' Runs only after both handlers from reports are attached, so they are registered when the
        ' SendPdf command executes.
        pcl.PrintingSystem.ExecCommand(PrintingSystemCommand.SendPdf)

    End Sub

End Class
End Namespace
