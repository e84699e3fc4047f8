' Intercepts report print-preview toolbar commands for emailing, exporting and printing.
' SendEmailHandler takes the Send commands and acts on preference 661. With any value other than
' "O", it exports the report to a file in the email folder and passes that path to a dialog or
' mail client routine. With "O", it only presets the preview's export and email options (folder,
' file name, recipients, template subject and body) and logs the send. ExportHandler and
' PrintHandler change options or write history, then leave handled False so the preview still runs
' its own command. All three use the shared global gReport, and email also uses gToEmail,
' gToEmail2 and gEmailNo.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.OleDb
Namespace PA
Partial Public Module reports

#Region "new email"

#Region "command handler"

    Partial Public Class SendEmailHandler
        Implements ICommandHandler
        ''' <summary>
        ''' Claims exactly the eight Send commands; the Export commands and the two Print commands
        ''' are matched by the other handlers instead.
        ''' </summary>
        Function CanHandleCommand(ByVal command As PrintingSystemCommand, ByVal control As IPrintControl) As Boolean Implements ICommandHandler.CanHandleCommand
            Return (command = PrintingSystemCommand.SendPdf) Or
              (command = PrintingSystemCommand.SendMht) Or
              (command = PrintingSystemCommand.SendRtf) Or
              (command = PrintingSystemCommand.SendXls) Or
              (command = PrintingSystemCommand.SendXlsx) Or
              (command = PrintingSystemCommand.SendCsv) Or
              (command = PrintingSystemCommand.SendTxt) Or
              (command = PrintingSystemCommand.SendGraphic)


        End Function
        ''' <summary>
        ''' The target is built as folder\name with no extension; an extension is appended only when
        ''' this method exports the file itself.
        ''' </summary>
        Function Process(ByVal command As PrintingSystemCommand, ByVal control As PrintControl) As Boolean
            'get folder paths
            Dim fpath As String = common.fn_folder(C_RPT_EMAIL)

            'get report name
            Dim rname As String = common.fn_get_email_file(gReport)

            'append extension to file path based on print type below

            Dim fextract As String = fpath & "\" & rname

            ' Every preference value except "O" makes this method write the file and dispatch it;
            ' "O" only configures options and lets the preview carry on.
            If preferences.gPrefs(661) <> "O" Then

                With control.PrintingSystem.ExportOptions
                    ' Turning off the options dialog lets each export write straight to fextract
                    ' without asking the user anything.
                    .PrintPreview.ShowOptionsBeforeExport = False
                    .Image.Format = System.Drawing.Imaging.ImageFormat.Jpeg

                    ' Each case appends the extension of its format before exporting, so SendXlsx
                    ' with name R writes fpath\R.xlsx, and fextract then holds that full path for
                    ' the dispatch below.
                    Select Case command
                        Case PrintingSystemCommand.SendPdf
                            fextract = fextract & ".pdf"
                            control.PrintingSystem.ExportToPdf(fextract)
                        Case PrintingSystemCommand.SendMht
                            fextract = fextract & ".mht"
                            control.PrintingSystem.ExportToMht(fextract)
                        Case PrintingSystemCommand.SendRtf
                            fextract = fextract & ".rtf"
                            control.PrintingSystem.ExportToRtf(fextract)
                        Case PrintingSystemCommand.SendXls
                            fextract = fextract & ".xls"
                            control.PrintingSystem.ExportToXls(fextract)
                        Case PrintingSystemCommand.SendXlsx
                            fextract = fextract & ".xlsx"
                            control.PrintingSystem.ExportToXlsx(fextract)
                        Case PrintingSystemCommand.SendCsv
                            fextract = fextract & ".csv"
                            control.PrintingSystem.ExportToCsv(fextract)
                        Case PrintingSystemCommand.SendTxt
                            fextract = fextract & ".txt"
                            control.PrintingSystem.ExportToText(fextract)
                        Case PrintingSystemCommand.SendGraphic
                            fextract = fextract & ".jpg"
                            control.PrintingSystem.ExportOptions.Image.Format = System.Drawing.Imaging.ImageFormat.Jpeg
                            control.PrintingSystem.ExportToImage(fextract)
                    End Select

                    ' "D" opens the application's own email form with the file; "T" goes to
                    ' pr_thunderbird, and any other value besides "O" falls through to pr_outlook.
                    If preferences.gPrefs(661) = "D" Then
                        frmXEmail.ShowDialog(fextract)

                    ElseIf preferences.gPrefs(661) = "T" Then 'thunderbird
                        pr_thunderbird(fextract)
                    Else 'outlook
                        pr_outlook(fextract)
                    End If

                End With

                ' Returning True tells the caller the command was fully dealt with here.
                Return True

            Else

                With control.PrintingSystem.ExportOptions
                    ' Together with SaveMode.UsingDefaultPath below, this makes the preview save
                    ' into fpath under rname without prompting.
                    .PrintPreview.DefaultDirectory = fpath
                    .PrintPreview.DefaultFileName = rname
                    .PrintPreview.ShowOptionsBeforeExport = False
                    .Image.Format = System.Drawing.Imaging.ImageFormat.Jpeg
                    .PrintPreview.SaveMode = SaveMode.UsingDefaultPath


                    .Email.RecipientAddress = gToEmail
                    ' Clearing first stops recipients from a previous send on the same printing
                    ' system from piling up; the second address is added only when it is not
                    ' empty.
                    .Email.AdditionalRecipients.Clear()
                    If gToEmail2 <> "" Then
                        .Email.AddRecipient(New Recipient(gToEmail2))
                    End If

                    ' The template row from tblemail supplies subject and body; if no row matches,
                    ' the current option values are kept and are still scanned below.
                    If gEmailNo > 0 Then
                        Dim dr_email As OleDbDataReader = fn_select("select * from tblemail where email_no=" & gEmailNo)
                        Try
                            If dr_email.Read() Then
                                .Email.Subject = dr_email("email_subject")
                                .Email.Body = dr_email("email_body")
                            End If
                        Finally
                            ' Finally closes the reader even when reading a column throws.
                            dr_email.Close()
                        End Try
                        ' fn_scan_email is applied to both fields after loading, so the logged and
                        ' sent text is the processed version, not the raw template.
                        .Email.Subject = fn_scan_email(.Email.Subject)
                        .Email.Body = fn_scan_email(.Email.Body)
                    End If
                    'current report to email client

                    pr_history("Email Client", gReport, .Email.RecipientAddress, .Email.Subject, .Email.Body, fextract)

                    ' Returning False, unlike the True above, reports the command as not completed
                    ' here; only the options were set.
                    Return False
                End With

            End If


        End Function


    End Class
    Public Class ExportHandler
        Implements ICommandHandler

        ''' <summary>
        ''' For matching commands it adjusts the options and then leaves handled False, so the
        ''' preview still performs the export itself.
        ''' </summary>
        Public Sub HandleCommand(ByVal command As PrintingSystemCommand, ByVal args As Object(), ByVal control As IPrintControl, ByRef handled As Boolean) Implements ICommandHandler.HandleCommand
            If Not CanHandleCommand(command, control) Then
                Return
            End If
            Me.Process(DirectCast(control, PrintControl))
            handled = False
        End Sub

        Public Function CanHandleCommand(ByVal command As PrintingSystemCommand, ByVal control As IPrintControl) As Boolean Implements ICommandHandler.CanHandleCommand
            Return (command = PrintingSystemCommand.ExportPdf) Or (command = PrintingSystemCommand.ExportHtm) Or (command = PrintingSystemCommand.ExportMht) Or
                   (command = PrintingSystemCommand.ExportRtf) Or (command = PrintingSystemCommand.ExportXls) Or (command = PrintingSystemCommand.ExportXlsx) Or (command = PrintingSystemCommand.ExportCsv) Or
                   (command = PrintingSystemCommand.ExportTxt) Or (command = PrintingSystemCommand.ExportGraphic)
        End Function
        Public Sub Process(ByVal control As PrintControl)
            With control.PrintingSystem.ExportOptions
                .PrintPreview.ShowOptionsBeforeExport = False
                ' A save-file dialog is forced here, replacing any default-path save mode the
                ' email handler may have left on the same ExportOptions.
                .PrintPreview.SaveMode = SaveMode.UsingSaveFileDialog
            End With
        End Sub

    End Class

    Public Class PrintHandler
        Implements ICommandHandler

        ''' <summary>
        ''' Logs the print and leaves handled False so printing proceeds as normal.
        ''' </summary>
        Public Sub HandleCommand(ByVal command As PrintingSystemCommand, ByVal args As Object(), ByVal control As IPrintControl, ByRef handled As Boolean) Implements ICommandHandler.HandleCommand
            If Not CanHandleCommand(command, control) Then
                Return
            End If
            Me.Process(DirectCast(control, PrintControl))
            handled = False
        End Sub

        Public Function CanHandleCommand(ByVal command As PrintingSystemCommand, ByVal control As IPrintControl) As Boolean Implements ICommandHandler.CanHandleCommand
            Return (command = PrintingSystemCommand.Print) Or (command = PrintingSystemCommand.PrintDirect)
        End Function
        Public Sub Process(ByVal control As PrintControl)
            ' Empty recipient, subject, body and file fields mark this history entry as a print
            ' rather than an email.
            pr_history("Print", gReport, "", "", "", "")
        End Sub

    End Class
#End Region

#End Region
End Module
End Namespace
