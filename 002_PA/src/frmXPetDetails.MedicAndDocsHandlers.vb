' Event handlers for the pet details form, covering the medication and document grids, right-click
' grid menus, owner change, webcam capture, vet lookup, a date stamp in the notes box, and syncing
' the custom fields. New medication rows get default values and a marker note, which is then used
' to find the row and open its notes editor. CellValueChanging, ShowingEditor and CustomDrawCell
' work together on the start and end date cells: the pm_dates flag decides whether those dates can
' be edited, and a placeholder date is drawn as blank. The document handlers keep pd_path current
' through a browse dialog, and when the stored path is stale they search the docs folder for a
' file of the same name. The custom check and date handlers do nothing until bLoaded is True.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls

Namespace PA
Partial Public Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub mnuMedicAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMedicAdd.ItemClick
        viewMedic.FocusedRowHandle = -1
        ' AddNewRow focuses the new row, so the SetFocusedRowCellValue calls below write into it.
        viewMedic.AddNewRow()

        ' Every schedule flag starts as "N", so a new entry has no dose times and is not marked
        ' long term.
        viewMedic.SetFocusedRowCellValue("pm_medic_am", "N")
        viewMedic.SetFocusedRowCellValue("pm_medic_noon", "N")
        viewMedic.SetFocusedRowCellValue("pm_medic_pm", "N")
        viewMedic.SetFocusedRowCellValue("pm_medic_night", "N")
        viewMedic.SetFocusedRowCellValue("pm_medic_longterm", "N")

        ' A temporary marker note that lets the loop below find the new row by its value rather
        ' than by its row handle.
        viewMedic.SetFocusedRowCellValue("pm_medic_notes", "---new---")

        ' With pm_dates set to "N", ShowingEditor blocks the start and end date cells until the
        ' user switches it to "Y".
        viewMedic.SetFocusedRowCellValue("pm_dates", "N")
        viewMedic.SetFocusedRowCellValue("pm_frequency", "Every Day")

        ' Scans the data rows and stops at the first row holding the marker. It clears the marker
        ' and opens the notes editor, so the user types the description straight away. If no row
        ' matches, nothing is focused and the marker stays in place.
        viewMedic.FocusedRowHandle = -1
        For z As Integer = 0 To viewMedic.RowCount - 1
            If viewMedic.GetRowCellValue(z, "pm_medic_notes") = "---new---" Then
                viewMedic.FocusedRowHandle = z
                viewMedic.SetFocusedRowCellValue("pm_medic_notes", "")
                viewMedic.FocusedColumn = viewMedic.Columns("pm_medic_notes")
                viewMedic.ShowEditor()
                Exit For
            End If
        Next
    End Sub
    Private Sub mnuMedicRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMedicRemove.ItemClick
        ' Does nothing when no row is selected.
        If viewMedic.SelectedRowsCount = 0 Then Exit Sub

        ' A row with empty notes, such as one just added, is deleted without a prompt. Otherwise
        ' the user confirms, and the prompt quotes the notes text.
        If viewMedic.GetFocusedRowCellValue("pm_medic_notes") = "" Then
            viewMedic.DeleteRow(viewMedic.FocusedRowHandle)
        Else
            If MsgBox("Remove entry for " & viewMedic.GetFocusedRowCellValue("pm_medic_notes") & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                viewMedic.DeleteRow(viewMedic.FocusedRowHandle)
            End If
        End If
    End Sub
    Private Sub cmbFeedType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFeedType.SelectedValueChanged, cmbFeedType2.SelectedValueChanged
        ' Both feed-type combos share this handler, so a change in either one re-runs
        ' pr_feed_warning.
        pr_feed_warning()
    End Sub
    Private Sub gcHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcHistory.MouseDown
        ' Right-click only. The hit info, the view, BarManager1 and the menu name are passed to
        ' common.DoShowMenu. The bookings grid uses "barBookings", and the inoculation grid below
        ' passes Nothing and an empty name.
        If e.Button = Windows.Forms.MouseButtons.Right Then common.DoShowMenu(viewHistory.CalcHitInfo(New Point(e.X, e.Y)), viewHistory, BarManager1, "barBookings")
    End Sub
    Private Sub gcInoc_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcInoc.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then common.DoShowMenu(viewInoc.CalcHitInfo(New Point(e.X, e.Y)), viewInoc, Nothing, "")
    End Sub
    Private Sub gcMedic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcMedic.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then common.DoShowMenu(viewMedic.CalcHitInfo(New Point(e.X, e.Y)), viewMedic, BarManager1, "barMedic")
    End Sub
    Private Sub gcWeight_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcWeight.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then common.DoShowMenu(viewWeight.CalcHitInfo(New Point(e.X, e.Y)), viewWeight, BarManager1, "barWeight")
    End Sub
    Private Sub btnChangeOwner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeOwner.Click
        ' Cancelling either the message box or the customer list leaves the owner unchanged. After
        ' OK, the chosen customer key is read from gParamKey, kept in iNewOwnerCustNo and passed
        ' to pr_customer.
        If MsgBox("This will create a copy of the pet record and will link to the new owner." & vbNewLine & _
               "The original pet record will be marked as 'hidden'.", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            If frmXCustList.ShowDialog = Windows.Forms.DialogResult.OK Then
                iNewOwnerCustNo = gParamKey
                pr_customer(iNewOwnerCustNo)
            End If
        End If
    End Sub
    Private Sub mnuDocsAdd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDocsAdd.ItemClick
        ' The new row's description and path start empty, so Remove deletes it silently until one
        ' of them is filled in.
        viewDocs.AddNewRow()
        viewDocs.SetFocusedRowCellValue("pd_desc", "")
        viewDocs.SetFocusedRowCellValue("pd_path", "")
    End Sub
    Private Sub mnuDocsRemove_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDocsRemove.ItemClick
        If viewDocs.SelectedRowsCount = 0 Then Exit Sub

        ' There are three cases. If both fields are empty, the row is deleted at once. If there is
        ' a description, the prompt names it. If only a path is set, the prompt names the path.
        If viewDocs.GetFocusedRowCellValue("pd_desc") = "" And viewDocs.GetFocusedRowCellValue("pd_path") = "" Then
            viewDocs.DeleteRow(viewDocs.FocusedRowHandle)

        ElseIf viewDocs.GetFocusedRowCellValue("pd_desc") <> "" Then
            If MsgBox("Remove entry for " & viewDocs.GetFocusedRowCellValue("pd_desc") & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                viewDocs.DeleteRow(viewDocs.FocusedRowHandle)
            End If
        Else
            If MsgBox("Remove entry for " & viewDocs.GetFocusedRowCellValue("pd_path") & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                viewDocs.DeleteRow(viewDocs.FocusedRowHandle)
            End If
        End If

    End Sub
    Private Sub editBrowseDocs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editBrowseDocs.Click
        Dim sPath As String

        dlgFind.Title = "Find Document"
        ' An empty filter string means the dialog applies no file-type filter.
        dlgFind.Filter = ""

        sPath = viewDocs.GetFocusedRowCellValue("pd_path")
        ' With no stored path, the dialog opens in the configured docs folder. Otherwise it opens
        ' in the folder of the current path, for example C:\Docs\Rex for C:\Docs\Rex\xray.pdf.
        If sPath = "" Then
            dlgFind.InitialDirectory = fn_folder("docs")
        Else
            dlgFind.InitialDirectory = System.IO.Path.GetDirectoryName(sPath)
        End If

        ' Cancel or an empty file name leaves the stored path as it was.
        If dlgFind.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If dlgFind.FileName = "" Then Exit Sub

        viewDocs.SetFocusedRowCellValue("pd_path", dlgFind.FileName)

    End Sub
    Private Sub editViewDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editViewDoc.Click
        Dim sFolder As String
        Dim sFile As String
        Dim sPath As String
        Dim sFileName As String
        Dim sFileExist As Object
        Dim iRow As Integer

        sPath = viewDocs.GetFocusedRowCellValue("pd_path")
        ' Rows without a path have nothing to open.
        If sPath = "" Then Exit Sub

        sFolder = fn_folder("docs")
        sFile = System.IO.Path.GetDirectoryName(sPath)
        sFileName = System.IO.Path.GetFileName(sPath)

        ' The file opens directly only when the path has a folder part and the file exists. A bare
        ' name such as xray.pdf has an empty folder part, so it falls through to the search below.
        If sFile <> "" And System.IO.File.Exists(sPath) Then
            Process.Start(sPath)
            Exit Sub
        End If

        ' Fallback: searches the docs folder for a file with the same name. A file that is found
        ' is opened first, and then the user is asked whether to store its path.
        sFileExist = fn_find_file(sFolder, sFileName)
        If System.IO.File.Exists(sFileExist) Then
            ' The row handle is captured before the viewer and the message box run, so the new
            ' path goes to the row that was focused when the user clicked.
            iRow = viewDocs.FocusedRowHandle
            Process.Start(sFileExist)
            If MsgBox("Could not find document but found an alternative." & vbNewLine & vbNewLine & "Would you like to set the document path to be:" & vbNewLine & sFileExist, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                viewDocs.SetRowCellValue(iRow, "pd_path", sFileExist)
            End If
        Else
            ' Neither the stored path nor the docs-folder search produced an existing file.
            MsgBox("Cannot find file: " & sPath)
        End If

    End Sub
    Private Sub chkDoB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDoB.CheckedChanged
        ' The age, months and date-of-birth inputs are only enabled while the box is ticked.
        txtAge.Enabled = chkDoB.Checked
        txtMonths.Enabled = chkDoB.Checked
        dtpDOB.Enabled = chkDoB.Checked
    End Sub
    Private Sub btnWebcam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWebcam.Click
        Dim iPetNumber As Integer
        Dim drPet As OleDb.OleDbDataReader

        ' When iPetNo is negative, the highest pet_no in tblpet is used instead. If the table is
        ' empty or the maximum is null, the number stays negative. The reader is closed in both
        ' cases.
        iPetNumber = iPetNo
        If iPetNumber < 0 Then
            drPet = fn_select("select max(pet_no) from tblpet")
            If drPet.Read Then
                If Not IsDBNull(drPet(0)) Then iPetNumber = drPet(0)
            End If
            drPet.Close()
        End If

        Call frmXWebcam.ShowDialog(iPetNumber, txtName.Text)


        ' gWebcamImagePath is read after the webcam dialog closes. A non-empty value is offered as
        ' the image path, and pr_set_image runs only if the user accepts.
        If gWebcamImagePath <> "" Then
            If MsgBox("Do you want to set the image path to: " & gWebcamImagePath & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                txtImage.Text = gWebcamImagePath
                pr_set_image()
            End If
        End If
    End Sub
    Private Sub viewMedic_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewMedic.CellValueChanged

    End Sub
    Private Sub viewMedic_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewMedic.CellValueChanging
        ' A cleared start or end date is replaced with a placeholder date instead of being left
        ' null. CustomDrawCell blanks that placeholder when the grid draws the cell.
        If viewMedic.FocusedColumn.FieldName = "pm_start_date" Then
            If IsDBNull(e.Value) Then viewMedic.SetFocusedRowCellValue("pm_start_date", "#1970-01-01#")
        End If
        If viewMedic.FocusedColumn.FieldName = "pm_end_date" Then
            If IsDBNull(e.Value) Then viewMedic.SetFocusedRowCellValue("pm_end_date", "#1970-01-01#")
        End If

        ' e.Value holds the incoming flag value. "Y" fills both dates with today, and any other
        ' value puts both back to the placeholder.
        If viewMedic.FocusedColumn.FieldName = "pm_dates" Then
            If e.Value = "Y" Then
                viewMedic.SetFocusedRowCellValue("pm_start_date", Today)
                viewMedic.SetFocusedRowCellValue("pm_end_date", Today)
            Else
                viewMedic.SetFocusedRowCellValue("pm_start_date", "#1970-01-01#")
                viewMedic.SetFocusedRowCellValue("pm_end_date", "#1970-01-01#")
            End If
        End If
    End Sub
    Private Sub viewMedic_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewMedic.CustomDrawCell
        ' Only the displayed text changes. The cell's underlying value is kept.
        If e.Column.FieldName = "pm_start_date" Or e.Column.FieldName = "pm_end_date" Then
            If IsDBNull(e.CellValue) OrElse e.CellValue = "1970-01-01" Then
                e.DisplayText = ""

            End If
        End If
    End Sub
    Private Sub viewMedic_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles viewMedic.ShowingEditor
        ' The date cells can only be edited while the row's pm_dates flag is "Y". Other columns
        ' are not affected.
        If viewMedic.GetFocusedRowCellValue("pm_dates") <> "Y" Then
            If viewMedic.FocusedColumn.FieldName = "pm_start_date" Then
                e.Cancel = True
            End If
            If viewMedic.FocusedColumn.FieldName = "pm_end_date" Then
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub btnSearchVet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchVet.Click
        Dim iVetNo As Integer

        iVetNo = 0
        ' The currently selected vet key is passed to the vet list, or 0 when nothing is selected.
        If cmbVet.SelectedIndex >= 0 Then
            iVetNo = CType(cmbVet.SelectedItem, comboPair).Value
        End If
        If frmXVetList.ShowDialog(iVetNo) = Windows.Forms.DialogResult.OK Then
            ' The combo is refilled first so that a vet added in the list can be found. The entry
            ' matching gParamKey is then selected.
            pr_fill_combo(cmbVet, "tblvet", "<add vet>", "")
            pr_set_combo_value(cmbVet, gParamKey, -9)
        End If

    End Sub
    Private Sub txtNotes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNotes.KeyUp
        ' Fires on Ctrl+D with no other modifier (68 is the D key code). It inserts today's date
        ' and a space at the caret, replacing any selected text.
        If e.Modifiers = Keys.Control And e.KeyValue = 68 Then
            Dim sDate As String
            Dim iPos As Integer

            ' The date is converted to a string in the current culture's short date format.
            sDate = Date.Today
            iPos = txtNotes.SelectionStart

            ' Keeps the text before the caret, adds the date and a space, then skips the selected
            ' characters. For example, with a caret at 0, no selection and a 10-character date in
            ' "Fed well", the result is the date, a space and "Fed well", and the caret moves to
            ' 11.
            txtNotes.Text = Mid(txtNotes.Text, 1, iPos) & sDate & " " & Mid(txtNotes.Text, 1 + iPos + txtNotes.SelectionLength)
            txtNotes.SelectionStart = iPos + Len(sDate) + 1

        End If
    End Sub
    Private Sub editMedicNotes_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles editMedicNotes.EditValueChanging
        ' Pushes each change into the focused row's notes cell while the editor is still open, not
        ' only when editing ends.
        viewMedic.SetFocusedRowCellValue("pm_medic_notes", e.NewValue)
    End Sub
    Private Sub chkCustom1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom1.CheckedChanged
        ' Each custom slot passes its own parameter code, text box, check box and date picker to
        ' the shared pr_custom_check_changed. The bLoaded guard stops these handlers from acting
        ' while the form is being filled.
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom1, txtCustom1, chkCustom1, dtpCustom1)
    End Sub
    Private Sub chkCustom2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom2.CheckedChanged
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom2, txtCustom2, chkCustom2, dtpCustom2)
    End Sub
    Private Sub chkCustom3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom3.CheckedChanged
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom3, txtCustom3, chkCustom3, dtpCustom3)
    End Sub
    Private Sub chkCustom4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom4.CheckedChanged
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom4, txtCustom4, chkCustom4, dtpCustom4)
    End Sub
    Private Sub chkCustom5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom5.CheckedChanged
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom5, txtCustom5, chkCustom5, dtpCustom5)
    End Sub
    Private Sub chkCustom6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom6.CheckedChanged
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom6, txtCustom6, chkCustom6, dtpCustom6)
    End Sub
    Private Sub chkCustom7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom7.CheckedChanged
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom7, txtCustom7, chkCustom7, dtpCustom7)
    End Sub
    Private Sub chkCustom8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom8.CheckedChanged
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom8, txtCustom8, chkCustom8, dtpCustom8)
    End Sub
    Private Sub chkCustom9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom9.CheckedChanged
        If bLoaded = True Then pr_custom_check_changed(parameter_code.cCustom9, txtCustom9, chkCustom9, dtpCustom9)
    End Sub
    Private Sub dtpCustom1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom1.EditValueChanged
        ' Copies the picked date into the matching text box as a culture-formatted string, once
        ' the form has loaded.
        If bLoaded = True Then txtCustom1.Text = dtpCustom1.DateTime
    End Sub
    Private Sub dtpCustom2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom2.EditValueChanged
        If bLoaded = True Then txtCustom2.Text = dtpCustom2.DateTime
    End Sub
    Private Sub dtpCustom3_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom3.EditValueChanged
        If bLoaded = True Then txtCustom3.Text = dtpCustom3.DateTime
    End Sub
    Private Sub dtpCustom4_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom4.EditValueChanged
        If bLoaded = True Then txtCustom4.Text = dtpCustom4.DateTime
    End Sub
    Private Sub dtpCustom5_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom5.EditValueChanged
        If bLoaded = True Then txtCustom5.Text = dtpCustom5.DateTime
    End Sub
    Private Sub dtpCustom6_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom6.EditValueChanged
        If bLoaded = True Then txtCustom6.Text = dtpCustom6.DateTime
    End Sub
    Private Sub dtpCustom7_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom7.EditValueChanged
        If bLoaded = True Then txtCustom7.Text = dtpCustom7.DateTime
    End Sub
    Private Sub dtpCustom8_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom8.EditValueChanged
        If bLoaded = True Then txtCustom8.Text = dtpCustom8.DateTime
    End Sub
    Private Sub dtpCustom9_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCustom9.EditValueChanged
        If bLoaded = True Then txtCustom9.Text = dtpCustom9.DateTime
    End Sub
End Class
End Namespace
