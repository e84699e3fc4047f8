' Event handlers for the report-maintenance tabs of frmXReports: the RTF, Word document, custom
' report, email template and translation grids. Add, modify and remove actions open frmXSystemEdit
' or call fn_delete with the table name and the focused row's key. When the dialog or delete
' returns OK, they call tab_SelectedPageChanged to reload the tab. Double-clicking a row runs the
' same path as Modify. Custom reports are instead imported from layout files by
' pr_load_custom_report, which checks for duplicates in tblcustom and stores the whole file text
' there.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace PA
Partial Public Class frmXReports
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub editRTF_Click(sender As Object, e As EventArgs) Handles editRTF.Click
        Dim sPath As String

        ' The focused row's stored path decides both the existence check and what the editor
        ' opens.
        sPath = viewRTF.GetFocusedRowCellValue("rtf_path")

        ' An empty path skips the existence check, so the editor is still opened with no file;
        ' only a non-empty path that is missing aborts.
        If sPath <> "" Then
            If Not IO.File.Exists(sPath) Then
                MsgBox("Cannot find file: " & sPath)
                Exit Sub
            End If
        End If

        My.Forms.frmXEditor.ShowDialog(viewRTF.GetFocusedRowCellValue("rtf_name"), sPath, "Design", "")

        ' gRTFFilename is read only after the editor dialog has returned, so its value at that
        ' point is compared with the path the row had before. If they differ, the user may persist
        ' the new path to tblrtf and to the grid cell, which keeps the grid in step without a
        ' reload.
        If gRTFFilename <> sPath Then
            If MsgBox("Would you like to change the path to: " & gRTFFilename, vbYesNo) = MsgBoxResult.Yes Then
                fn_sql_write("update tblrtf set rtf_path='" & fn_Quotes(gRTFFilename) & "' where rtf_no=" & viewRTF.GetFocusedRowCellValue("rtf_no"))
                viewRTF.SetFocusedRowCellValue("rtf_path", gRTFFilename)
            End If
        End If

    End Sub

    Private Sub viewRTF_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewRTF.RowClick
        ' Only a double click acts; e is passed as Nothing because the modify handler reads only
        ' the focused row, not the event args.
        If e.Clicks = 2 Then mnuRTFModify_ItemClick(sender, Nothing)
    End Sub

    Private Sub mnuMSWordAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuMSWordAdd.ItemClick
        ' Reloading through tab_SelectedPageChanged happens only on OK, so a cancelled dialog
        ' leaves the grid as it was.
        If My.Forms.frmXSystemEdit.ShowDialog("Add", "tblmsword") = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub mnuMSWordModify_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuMSWordModify.ItemClick
        ' The guard stops GetFocusedRowCellValue from being read when nothing is selected.
        If viewMSWord.SelectedRowsCount = 0 Then Exit Sub

        Dim iCode As Integer = viewMSWord.GetFocusedRowCellValue("msw_no")
        If My.Forms.frmXSystemEdit.ShowDialog("Modify", "tblmsword", iCode) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub mnuMSWordRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuMSWordRemove.ItemClick
        If viewMSWord.SelectedRowsCount = 0 Then Exit Sub

        Dim iCode As Integer = viewMSWord.GetFocusedRowCellValue("msw_no")
        ' fn_delete's result is compared with DialogResult.OK, and only that result triggers a
        ' reload of the tab.
        If fn_delete("tblmsword", "msw_no", iCode) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub editMSW_Click(sender As Object, e As EventArgs) Handles editMSW.Click
        Dim sPath As String

        ' Same path handling as editRTF_Click: an empty path goes straight to Word without the
        ' existence check.
        sPath = viewMSWord.GetFocusedRowCellValue("msw_path")

        If sPath <> "" Then
            If Not IO.File.Exists(sPath) Then
                MsgBox("Cannot find file: " & sPath)
                Exit Sub
            End If
        End If

        ' Both objects are late-bound, so the Documents collection and Open call are resolved at
        ' run time against the word.application COM object.
        Dim Wordapp As Object = Nothing, Wordfile As Object

        Try
            ' Wordapp stays Nothing if CreateObject throws, which is how the Catch block tells a
            ' failed start apart from a failed open.
            Wordapp = CreateObject("word.application")
            Wordfile = Wordapp.Documents

            Wordfile.Open(sPath)
            Wordapp.Visible = True

        Catch ex As Exception
            ' When the application object was created but the document failed to open, it is quit
            ' without saving so no hidden instance is left running. Any error from Quit itself is
            ' swallowed so that the message still shows.
            If Wordapp IsNot Nothing Then
                Try
                    Wordapp.Quit(False)
                Catch
                End Try
                MsgBox("Cannot open file in MS Word: " & sPath, MsgBoxStyle.Critical)
            Else
                MsgBox("Cannot create MS Word object, please check that MS Word is installed.", MsgBoxStyle.Critical)
            End If
        End Try

    End Sub
    Private Sub viewMSWord_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewMSWord.RowClick
        If e.Clicks = 2 Then mnuMSWordModify_ItemClick(sender, Nothing)
    End Sub
    ''' <summary>
    ''' sAction is "Add" or "Reload"; it sets the dialog title, the prompt wording via LCase,
    ''' whether the duplicate check excludes iCustomNo, and whether an insert or an update is
    ''' written. iCustomNo is only used for Reload, so Add passes 0.
    ''' </summary>
    Private Sub pr_load_custom_report(sAction As String, iCustomNo As Integer)
        dlgFind.Title = sAction & " Custom Report"
        dlgFind.Filter = "PetAdmin Report Files (*.REPX)|*.REPX|All Files (*.*)|*.*"
        If dlgFind.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' Blank file names are rejected even after OK so that the reader below never opens an
        ' empty path.
        If dlgFind.FileName = "" Then Exit Sub

        Dim ans As MsgBoxResult = MsgBox("Do you want to " & LCase(sAction) & " the report file " & dlgFind.FileName, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If ans = MsgBoxResult.No Then Exit Sub

        ' Only the first three characters are read into a six-slot buffer. A file shorter than
        ' that leaves the unread slots as Nul, which then fails the check below.
        Dim sr As New IO.StreamReader(dlgFind.FileName)
        Dim cTest(5) As Char
        sr.Read(cTest, 0, 3)

        sr.Close()

        ' A layout file is accepted only if it starts with two slash characters; anything else
        ' stops the import before the layout is loaded.
        If cTest(0) <> "/" Or cTest(1) <> "/" Then
            MsgBox("Import halted - this file does not look like a custom report, please check and try again.", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim report As New DevExpress.XtraReports.UI.XtraReport
        ' The layout is loaded only to learn report.Name and report.Tag; the stored data comes
        ' from the raw file text read later.
        report.LoadLayout(dlgFind.FileName)

        Dim sSQL As String = "select count(custom_no) from tblcustom where custom_code='" & fn_Quotes(report.Name) & "'"
        ' For Reload the report's own row is excluded, so reloading custom_no 7 with the same name
        ' counts only other rows and finds 0. A different row already holding that name gives 1
        ' and blocks the reload.
        If sAction = "Reload" Then sSQL = sSQL & " and custom_no <> " & iCustomNo

        Dim dr As OleDb.OleDbDataReader = fn_select(sSQL)

        dr.Read()
        ' The count query always returns one row, so dr(0) is read straight after a single Read.
        Dim iReports As Integer = dr(0)
        dr.Close()

        If iReports > 0 Then
            MsgBox("This report (" & report.Name & ") has already been imported.", MsgBoxStyle.Information)
            report.Dispose()
            Exit Sub
        End If

        ' The file is reopened from the start to capture the full text, since the first reader was
        ' closed after the three-character probe.
        sr = New IO.StreamReader(dlgFind.FileName)

        Dim sReportData As String = sr.ReadToEnd

        sr.Close()

        If sAction = "Add" Then
            ' A new row uses report.Name for both code and name, report.Tag for the first
            ' locations field and an empty second locations field. The whole file text goes into
            ' custom_data.
            fn_sql_write("insert into tblcustom(custom_code, custom_name, custom_locations1, custom_locations2, custom_data) values ('" & fn_Quotes(report.Name) & "', '" & fn_Quotes(report.Name) & "', '" & fn_Quotes(CStr(report.Tag)) & "', '', '" & fn_Quotes(sReportData) & "')")
        Else
            ' Reload replaces only custom_data, so the name, locations and email settings already
            ' edited on that row are kept.
            fn_sql_write("update tblcustom set custom_data='" & fn_Quotes(sReportData) & "' where custom_no=" & iCustomNo)
        End If

        report.Dispose()
        report = Nothing
        sr = Nothing
        ' Sender is Nothing here because this routine is shared by menu and button callers.
        tab_SelectedPageChanged(Nothing, Nothing)

    End Sub
    Private Sub mnuCustomAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomAdd.ItemClick
        pr_load_custom_report("Add", 0)
    End Sub
    Private Sub editReloadCustom_Click(sender As Object, e As EventArgs) Handles editReloadCustom.Click
        ' No selection guard here; the focused row's custom_no is passed directly as the row to
        ' overwrite.
        pr_load_custom_report("Reload", viewCustom.GetFocusedRowCellValue("custom_no"))
    End Sub
    Private Sub mnuCustomModify_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomModify.ItemClick
        If viewCustom.SelectedRowsCount = 0 Then Exit Sub

        Dim iCode As Integer = viewCustom.GetFocusedRowCellValue("custom_no")
        If My.Forms.frmXSystemEdit.ShowDialog("Modify", "tblcustom", iCode) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub mnuCustomRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomRemove.ItemClick
        If viewCustom.SelectedRowsCount = 0 Then Exit Sub

        Dim iCode As Integer = viewCustom.GetFocusedRowCellValue("custom_no")
        If fn_delete("tblcustom", "custom_no", iCode) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub viewCustom_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewCustom.RowClick
        If e.Clicks = 2 Then mnuCustomModify_ItemClick(sender, Nothing)
    End Sub
    Private Sub editCustom_Click(sender As Object, e As EventArgs) Handles editCustom.Click

        If viewCustom.SelectedRowsCount = 0 Then Exit Sub

        ' The custom report is previewed by name with today's date for all three date arguments
        ' and zero or empty values for the rest.
        pr_run_custom_report(viewCustom.GetFocusedRowCellValue("custom_name"), Today(), Today(), Today(), 0, 0, 0, "", 0, "Preview")

    End Sub
    Private Sub mnuTemplateAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTemplateAdd.ItemClick
        If My.Forms.frmXSystemEdit.ShowDialog("Add", "tblemailtemplate") = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub mnuTemplateModify_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTemplateModify.ItemClick
        If viewTemplate.SelectedRowsCount = 0 Then Exit Sub

        Dim iCode As Integer = viewTemplate.GetFocusedRowCellValue("et_no")
        If My.Forms.frmXSystemEdit.ShowDialog("Modify", "tblemailtemplate", iCode) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub mnuTemplateDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTemplateDelete.ItemClick
        If viewTemplate.SelectedRowsCount = 0 Then Exit Sub

        Dim iCode As Integer = viewTemplate.GetFocusedRowCellValue("et_no")
        If fn_delete("tblemailtemplate", "et_no", iCode) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub editEmailBuiltIn_Click(sender As Object, e As EventArgs) Handles editEmailBuiltIn.Click
        ' The letter passed to frmXEmailText tells which list the row comes from: B built-in, C
        ' custom, M Word, R RTF, E email template. The row's key and its current email number are
        ' passed with it.
        If My.Forms.frmXEmailText.ShowDialog("B", viewReport.GetFocusedRowCellValue("rep_no"), viewReport.GetFocusedRowCellValue("rep_email_no")) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub editEmailCustom_Click(sender As Object, e As EventArgs) Handles editEmailCustom.Click
        If My.Forms.frmXEmailText.ShowDialog("C", viewCustom.GetFocusedRowCellValue("custom_no"), viewCustom.GetFocusedRowCellValue("custom_email_no")) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub editEmailMSWord_Click(sender As Object, e As EventArgs) Handles editEmailMSWord.Click
        If My.Forms.frmXEmailText.ShowDialog("M", viewMSWord.GetFocusedRowCellValue("msw_no"), viewMSWord.GetFocusedRowCellValue("msw_email_no")) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub editEmailRTF_Click(sender As Object, e As EventArgs) Handles editEmailRTF.Click
        If My.Forms.frmXEmailText.ShowDialog("R", viewRTF.GetFocusedRowCellValue("rtf_no"), viewRTF.GetFocusedRowCellValue("rtf_email_no")) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub editEmailText_Click(sender As Object, e As EventArgs) Handles editEmailText.Click
        If My.Forms.frmXEmailText.ShowDialog("E", viewTemplate.GetFocusedRowCellValue("et_no"), viewTemplate.GetFocusedRowCellValue("et_email_no")) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub mnuTransAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTransAdd.ItemClick
        If My.Forms.frmXSystemEdit.ShowDialog("Add", "tbltranslate") = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub mnuTransModify_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTransModify.ItemClick
        If viewTranslations.SelectedRowsCount = 0 Then Exit Sub

        Dim iCode As Integer = viewTranslations.GetFocusedRowCellValue("trans_no")
        If My.Forms.frmXSystemEdit.ShowDialog("Modify", "tbltranslate", iCode) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub mnuTransRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTransRemove.ItemClick
        If viewTranslations.SelectedRowsCount = 0 Then Exit Sub

        Dim iCode As Integer = viewTranslations.GetFocusedRowCellValue("trans_no")
        If fn_delete("tbltranslate", "trans_no", iCode) = Windows.Forms.DialogResult.OK Then tab_SelectedPageChanged(sender, Nothing)
    End Sub
    Private Sub viewTranslations_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewTranslations.RowClick
        If e.Clicks = 2 Then mnuTransModify_ItemClick(sender, Nothing)
    End Sub
    Private Sub viewTemplate_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewTemplate.RowClick
        If e.Clicks = 2 Then mnuTemplateModify_ItemClick(sender, Nothing)
    End Sub
    ''' <summary>
    ''' The count shown is Len of the focused row's triggers string, so a value of "ABC" gives "Auto
    ''' Email (3) ..." and an empty value gives "Auto Email  ...".
    ''' </summary>
    Private Sub editTriggerPetAdmin_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles editTriggerLanreLix.CustomDisplayText
        Dim iCount As Integer
        iCount = Len(viewReport.GetFocusedRowCellValue("rep_triggers"))
        e.DisplayText = "Auto Email " & IIf(iCount <> 0, "(" & iCount & ") ", " ") & "..."
    End Sub
    ''' <summary>
    ''' Same display rule as above, applied to the email template grid's et_triggers.
    ''' </summary>
    Private Sub editTrigger_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles editTrigger.CustomDisplayText
        Dim iCount As Integer
        iCount = Len(viewTemplate.GetFocusedRowCellValue("et_triggers"))
        e.DisplayText = "Auto Email " & IIf(iCount <> 0, "(" & iCount & ") ", " ") & "..."
    End Sub
    ''' <summary>
    ''' Same display rule, applied to custom_triggers on the custom report grid.
    ''' </summary>
    Private Sub editTriggerCustom_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles editTriggerCustom.CustomDisplayText
        Dim iCount As Integer
        iCount = Len(viewCustom.GetFocusedRowCellValue("custom_triggers"))
        e.DisplayText = "Auto Email " & IIf(iCount <> 0, "(" & iCount & ") ", " ") & "..."
    End Sub
    ''' <summary>
    ''' Same display rule, applied to rtf_triggers on the RTF grid.
    ''' </summary>
    Private Sub editTriggerRTF_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles editTriggerRTF.CustomDisplayText
        Dim iCount As Integer
        iCount = Len(viewRTF.GetFocusedRowCellValue("rtf_triggers"))
        e.DisplayText = "Auto Email " & IIf(iCount <> 0, "(" & iCount & ") ", " ") & "..."
    End Sub
    Private Sub viewReport_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewReport.CustomRowCellEdit
        ' The matched names have empty Case branches that fall through to the assignment below;
        ' any other name exits and keeps the column's default editor. Matching is exact, so each
        ' spelling must equal the stored rep_name.
        If e.Column.Name = "lanrelixtriggers" Then
            Select Case CStr(viewReport.GetRowCellValue(e.RowHandle, "rep_name"))
                Case "Acknowledgement"
                Case "Confirmation"
                Case "Contracts"
                Case "Invoices"
                Case "Statement of Account"
                Case "Provisional Invoice"
                Case "Provisional Acknowledgment"
                Case "Provisional Confirmation"
                Case Else
                    Exit Sub
            End Select
            e.RepositoryItem = editTriggerLanreLix
        End If
    End Sub
    Private Sub viewReport_ShowingEditor(sender As Object, e As ComponentModel.CancelEventArgs) Handles viewReport.ShowingEditor
        ' This list must stay identical to the one in viewReport_CustomRowCellEdit; otherwise a
        ' row could show the trigger editor but refuse to open it, or the reverse.
        If viewReport.FocusedColumn.Name = "lanrelixtriggers" Then
            Select Case CStr(viewReport.GetFocusedRowCellValue("rep_name"))
                Case "Acknowledgement"
                Case "Confirmation"
                Case "Contracts"
                Case "Invoices"
                Case "Statement of Account"
                Case "Provisional Invoice"
                Case "Provisional Acknowledgment"
                Case "Provisional Confirmation"
                Case Else
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub editTrigger_QueryPopUp(sender As Object, e As ComponentModel.CancelEventArgs) Handles editTrigger.QueryPopUp
        ' The popup handling is delegated to pr_trigger_QueryPopUp, with the editor's name telling
        ' it which trigger editor is opening.
        pr_trigger_QueryPopUp("editTrigger")
    End Sub

End Class
End Namespace
