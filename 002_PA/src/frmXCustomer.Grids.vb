' Handles the customer form's grid and editor events. Bookings, adhoc charges and payments each
' get an invoice action, reached by menu or double-click, and a delete action, all gated by
' fn_access_allowed. After any successful change the grid is reloaded and its focused row and
' scroll position are put back. Right-clicks on the grids open their bar menus through DoShowMenu.
' Other handlers keep combo add-entries, the recommending customer (held in iCustRecommendNo), the
' documents grid, the nine custom-field control sets, the notes box and date column text in step.
Namespace PA
Partial Public Class frmXCustomer
    Inherits DevExpress.XtraEditors.XtraForm

#Region "grids"
    ''' <summary>
    ''' Does nothing unless a row is selected and the user has booking-edit rights. Then opens the
    ''' invoice dialog in "Invoice" mode for the focused booking, reloading only when the dialog
    ''' returns OK.
    ''' </summary>
    Private Sub mnuBookingsInvoice_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsInvoice.ItemClick
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub
        Dim bk_no As Integer = viewBookings.GetFocusedRowCellValue("bk_no")
        If frmXInvoice.ShowDialog("Invoice", bk_no, 0) = DialogResult.OK Then
            'reload and set focus
            Dim iTopRowIndex As Integer = viewBookings.TopRowIndex
            ' Top row and focused handle are captured before pr_load_bookings rebuilds the rows.
            ' The handle is reapplied as a plain number, not tied to bk_no, and the top row is set
            ' last so the saved scroll position wins over any scrolling caused by focusing.
            Dim iRowHandle As Integer = viewBookings.FocusedRowHandle
            pr_load_bookings()
            viewBookings.FocusedRowHandle = iRowHandle
            viewBookings.TopRowIndex = iTopRowIndex
        End If
    End Sub
    ''' <summary>
    ''' Only a double-click opens the invoice. Passing Nothing as e is harmless because the invoice
    ''' handler never reads e.
    ''' </summary>
    Private Sub viewBookings_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewBookings.RowCellClick
        If e.Clicks = 2 Then
            mnuBookingsInvoice_ItemClick(sender, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Unlike invoice and delete, this path makes no access check; it only needs a selected row.
    ''' </summary>
    Private Sub mnuBookingsProperties_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsProperties.ItemClick
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        frmXBkProp.ShowDialog(viewBookings.GetFocusedRowCellValue("bk_no"))
    End Sub
    ''' <summary>
    ''' The prompt defaults to No (DefaultButton2), so pressing Enter keeps the booking. Number and
    ''' type are read from the focused row before anything is deleted or reloaded.
    ''' </summary>
    Private Sub mnuBookingsDelete_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsDelete.ItemClick
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_DELETE, True) Then Exit Sub
        Dim iBookNo As Integer = viewBookings.GetFocusedRowCellValue("bk_no")
        Dim sBktype As String = viewBookings.GetFocusedRowCellValue("bk_type")
        ' Left unset here; they are passed to fn_test_standbys and later handed to
        ' pr_ask_standbys.
        Dim dateStart As Date
        Dim dateEnd As Date
        If MsgBox("If you prefer you can mark a booking as cancelled (or no-show) via the 'Status' column." _
                & ControlChars.NewLine _
                & "If you delete a booking then all its details are removed and cannot be undone." _
                            & ControlChars.NewLine & ControlChars.NewLine _
                            & "Are you sure you want to delete this booking?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) _
                            = MsgBoxResult.Yes Then
            'test for standbys
            Dim bOK As Boolean = fn_test_standbys(iBookNo, dateStart, dateEnd)
            ' fn_test_standbys has already run before this delete. The standby offer below needs
            ' both that result (bOK) and a successful delete; if either is False the offer is
            ' skipped.
            If fn_check_and_delete_booking(iBookNo, fn_bktype(sBktype, "")) Then
                'reload and set focus
                Dim iTopRowIndex As Integer = viewBookings.TopRowIndex
                ' Same save, reload, restore sequence as the invoice handler, so the view stays
                ' near the deleted row's position.
                Dim iRowHandle As Integer = viewBookings.FocusedRowHandle
                pr_load_bookings()
                viewBookings.FocusedRowHandle = iRowHandle
                viewBookings.TopRowIndex = iTopRowIndex
                'offer to make standby bookings for the freed space
                If bOK Then pr_ask_standbys(dateStart, dateEnd)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same flow as the booking invoice, but it opens the dialog in "Adhoc" mode and is gated by
    ''' the adhoc-edit right rather than booking-edit.
    ''' </summary>
    Private Sub mnuAdhocsInvoice_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdhocsInvoice.ItemClick
        If viewAdhocs.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_ADHOC_EDIT, True) Then Exit Sub
        Dim bk_no As Integer = viewAdhocs.GetFocusedRowCellValue("bk_no")
        If frmXInvoice.ShowDialog("Adhoc", bk_no, 0) = DialogResult.OK Then
            'reload and set focus
            Dim iTopRowIndex As Integer = viewAdhocs.TopRowIndex
            Dim iRowHandle As Integer = viewAdhocs.FocusedRowHandle
            pr_load_adhocs()
            viewAdhocs.FocusedRowHandle = iRowHandle
            viewAdhocs.TopRowIndex = iTopRowIndex
        End If
    End Sub
    ''' <summary>
    ''' Key, customer number and gross amount are read before fn_delete, because the row disappears
    ''' on reload. Only a DialogResult.OK from fn_delete leads to the last-activity update, the
    ''' audit entry and the reload.
    ''' </summary>
    Private Sub mnuAdhocsDelete_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdhocsDelete.ItemClick
        If viewAdhocs.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_ADHOC_DELETE, True) Then Exit Sub
        Dim bk_no As Integer = viewAdhocs.GetFocusedRowCellValue("bk_no")
        Dim cust_no As Integer = viewAdhocs.GetFocusedRowCellValue("bk_cust_no")
        Dim amt As Double = viewAdhocs.GetFocusedRowCellValue("bk_gross_amt")
        If fn_delete("tblbooking", "bk_no", bk_no) = DialogResult.OK Then
            pr_set_last_activity(cust_no)
            ' Audit type "A" with action "D" records the deleted amount against the booking
            ' number, using fixed date strings for both date arguments.
            pr_audit(bk_no, "A", "D", amt, "1970-01-01", "1970-01-01")
            'reload and set focus
            Dim iTopRowIndex As Integer = viewAdhocs.TopRowIndex
            Dim iRowHandle As Integer = viewAdhocs.FocusedRowHandle
            pr_load_adhocs()
            viewAdhocs.FocusedRowHandle = iRowHandle
            viewAdhocs.TopRowIndex = iTopRowIndex
        End If
    End Sub
    Private Sub viewAdhocs_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewAdhocs.RowCellClick
        If e.Clicks = 2 Then
            mnuAdhocsInvoice_ItemClick(sender, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' A payment row opens the invoice of the booking it belongs to (pay_bk_no), so it uses
    ''' booking-edit rights and "Invoice" mode, not a payment-specific mode.
    ''' </summary>
    Private Sub mnuPaymentsInvoice_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPaymentsInvoice.ItemClick
        If viewPayments.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub
        Dim bk_no As Integer = viewPayments.GetFocusedRowCellValue("pay_bk_no")
        If frmXInvoice.ShowDialog("Invoice", bk_no, 0) = DialogResult.OK Then
            'reload and set focus
            Dim iTopRowIndex As Integer = viewPayments.TopRowIndex
            Dim iRowHandle As Integer = viewPayments.FocusedRowHandle
            pr_load_payments()
            viewPayments.FocusedRowHandle = iRowHandle
            viewPayments.TopRowIndex = iTopRowIndex
        End If
    End Sub
    Private Sub viewPayments_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewPayments.RowCellClick
        If e.Clicks = 2 Then
            mnuPaymentsInvoice_ItemClick(sender, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Deletes by pay_no but audits under the payment's booking number with type "P". Amount and
    ''' booking number are read before the row is removed.
    ''' </summary>
    Private Sub mnuPaymentsDelete_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPaymentsDelete.ItemClick
        If viewPayments.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_PAYMENTS_DELETE, True) Then Exit Sub
        Dim pay_no As Integer = viewPayments.GetFocusedRowCellValue("pay_no")
        Dim bk_no As Integer = viewPayments.GetFocusedRowCellValue("pay_bk_no")
        Dim amt As Decimal = viewPayments.GetFocusedRowCellValue("pay_amount")
        If fn_delete("tblpayment", "pay_no", pay_no) = DialogResult.OK Then
            pr_audit(bk_no, "P", "D", amt, "1970-01-01", "1970-01-01")
            'reload and set focus
            Dim iTopRowIndex As Integer = viewPayments.TopRowIndex
            Dim iRowHandle As Integer = viewPayments.FocusedRowHandle
            pr_load_payments()
            viewPayments.FocusedRowHandle = iRowHandle
            viewPayments.TopRowIndex = iTopRowIndex
        End If
    End Sub
    'mouse down
    Private Sub gcAdhocs_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcAdhocs.MouseDown
        ' Each right-click handler turns the mouse position on its grid control into hit info for
        ' its view. DoShowMenu then receives that hit info, the view, the shared BarManager1 and
        ' the name of the bar to show.
        If e.Button = Windows.Forms.MouseButtons.Right Then DoShowMenu(viewAdhocs.CalcHitInfo(New Point(e.X, e.Y)), viewAdhocs, BarManager1, "barAdhocs")
    End Sub
    Private Sub gcBookings_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcBookings.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then DoShowMenu(viewBookings.CalcHitInfo(New Point(e.X, e.Y)), viewBookings, BarManager1, "barBookings")
    End Sub
    Private Sub gcPayments_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcPayments.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then DoShowMenu(viewPayments.CalcHitInfo(New Point(e.X, e.Y)), viewPayments, BarManager1, "barPayments")
    End Sub
    Private Sub gcPets_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcPets.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then DoShowMenu(viewPets.CalcHitInfo(New Point(e.X, e.Y)), viewPets, BarManager1, "barPets")
    End Sub

    'comboboxes
    Private Sub cmbSource_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSource.SelectedIndexChanged
        ' SelectedIndex <= 0 skips both "no selection" (-1) and the first item. This also stops
        ' the reset to index 0 below from re-entering the add logic when it raises this event
        ' again.
        If cmbSource.SelectedIndex <= 0 Then Exit Sub
        ' An item whose Value is -99 is the add entry. Choosing it opens the add dialog for
        ' tblsource; on OK the combo is refilled and set to gParamKey, otherwise the selection
        ' goes back to the first item.
        If CType(cmbSource.SelectedItem, comboPair).Value = -99 Then
            If frmXSystemEdit.ShowDialog("Add", "tblsource") = DialogResult.OK Then
                pr_fill_combo(cmbSource, "tblsource", "<add source>", "")
                pr_set_combo_value(cmbSource, gParamKey, -9)
            Else
                cmbSource.SelectedIndex = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as cmbSource, applied to tbltitle with its own add-entry text.
    ''' </summary>
    Private Sub cmbTitle_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTitle.SelectedIndexChanged
        If cmbTitle.SelectedIndex <= 0 Then Exit Sub
        If CType(cmbTitle.SelectedItem, comboPair).Value = -99 Then
            If frmXSystemEdit.ShowDialog("Add", "tbltitle") = DialogResult.OK Then
                pr_fill_combo(cmbTitle, "tbltitle", "<add title>", "")
                pr_set_combo_value(cmbTitle, gParamKey, -9)
            Else
                cmbTitle.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds txtRecommend from the customer numbered iCustRecommendNo: title, forename and surname
    ''' (each skipped when empty), the customer number in parentheses, a line break, then
    ''' fn_address_screen's text. With an empty forename the first line reads title, space, surname,
    ''' " (", number, ")". If no row is found the text box keeps its old contents.
    ''' </summary>
    Private Sub pr_recommended_by()
        Dim str As String = ""
        Dim dr As OleDb.OleDbDataReader
        dr = fn_select("select * from tblcustomer where cust_no=" & CInt(iCustRecommendNo))
        If dr.Read Then
            str = dr("cust_title") & " "
            If dr("cust_forename") <> "" Then str = str & dr("cust_forename") & " "
            If dr("cust_surname") <> "" Then str = str & dr("cust_surname")
            str = str & " (" & dr("cust_no") & ")" & ControlChars.NewLine
            Dim address As String = fn_address_screen(dr)
            str = str & address
            txtRecommend.Text = str
        End If
        ' The reader is closed whether or not a row was read.
        dr.Close()
    End Sub
    Private Sub btnRecommend_Click(sender As Object, e As EventArgs) Handles btnRecommend.Click
        ' The chosen customer's key comes back through the shared gParamKey. The text is refreshed
        ' only on OK, so cancelling keeps the previous recommender.
        If frmXCustList.ShowDialog("List") = DialogResult.OK Then
            iCustRecommendNo = gParamKey
            pr_recommended_by()
        End If
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Zero is the value this form stores for "no recommender"; the text is cleared to match.
        iCustRecommendNo = 0
        txtRecommend.Text = ""
    End Sub


#Region "docs ----------------------------------------------------------------"
    'docs
    Private Sub mnuDocsAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDocsAdd.ItemClick
        ' The new row starts with both fields as empty strings. mnuDocsRemove treats a row with
        ' both fields empty as blank and deletes it without asking.
        viewDocs.AddNewRow()
        viewDocs.SetFocusedRowCellValue("cd_desc", "")
        viewDocs.SetFocusedRowCellValue("cd_path", "")
    End Sub
    Private Sub mnuDocsRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDocsRemove.ItemClick
        If viewDocs.SelectedRowsCount = 0 Then Exit Sub
        ' A blank row is removed at once. Otherwise the confirmation names the description if
        ' there is one, or falls back to the path.
        If viewDocs.GetFocusedRowCellValue("cd_desc") = "" And viewDocs.GetFocusedRowCellValue("cd_path") = "" Then
            viewDocs.DeleteRow(viewDocs.FocusedRowHandle)
            Exit Sub
        End If
        If viewDocs.GetFocusedRowCellValue("cd_desc") <> "" Then
            If MsgBox("Remove entry for " & viewDocs.GetFocusedRowCellValue("cd_desc") & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                viewDocs.DeleteRow(viewDocs.FocusedRowHandle)
            End If
        Else
            If MsgBox("Remove entry for " & viewDocs.GetFocusedRowCellValue("cd_path") & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                viewDocs.DeleteRow(viewDocs.FocusedRowHandle)
            End If
        End If
    End Sub
    ''' <summary>
    ''' An empty Filter lets the dialog show all files. The start folder is the docs folder for a
    ''' new entry, or the folder of the current path, so re-browsing opens where the file was.
    ''' Cancel or an empty file name leaves the row as it was.
    ''' </summary>
    Private Sub editBrowseDocs_Click(sender As Object, e As EventArgs) Handles editBrowseDocs.Click
        dlgFind.Title = "Find Document"
        dlgFind.Filter = ""
        Dim file As String = viewDocs.GetFocusedRowCellValue("cd_path")
        If file = "" Then
            dlgFind.InitialDirectory = fn_folder("docs")
        Else
            dlgFind.InitialDirectory = System.IO.Path.GetDirectoryName(file)
        End If
        If dlgFind.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If dlgFind.FileName = "" Then Exit Sub
        viewDocs.SetFocusedRowCellValue("cd_path", dlgFind.FileName)
    End Sub

    ''' <summary>
    ''' Opens the stored document through its shell association. If that fails, it looks for the
    ''' same file name under the docs folder.
    ''' </summary>
    Private Sub editViewDoc_Click(sender As Object, e As EventArgs) Handles editViewDoc.Click
        Dim sFullPath As String = viewDocs.GetFocusedRowCellValue("cd_path")
        If sFullPath = "" Then Exit Sub
        Dim folder As String = fn_folder("docs")
        Dim dir As String = System.IO.Path.GetDirectoryName(sFullPath)
        Dim filename As String = System.IO.Path.GetFileName(sFullPath)
        ' A path with no directory part, such as a bare file name, is never opened directly. Even
        ' if a file of that name exists in the working directory, it goes to the docs-folder
        ' search.
        If dir <> "" And System.IO.File.Exists(sFullPath) Then
            System.Diagnostics.Process.Start(sFullPath)
        Else
            ' fn_find_file searches the docs folder for the bare file name. Example: a stored path
            ' whose folder no longer holds the file, while the docs folder does, opens that copy
            ' instead.
            Dim altFile = fn_find_file(folder, filename)
            If System.IO.File.Exists(altFile) Then
                ' The row handle is captured before the file is launched and the message box is
                ' shown, so the accepted path is written to the row that was focused when the user
                ' asked to view.
                Dim row As Integer = viewDocs.FocusedRowHandle()
                System.Diagnostics.Process.Start(altFile)
                If MsgBox("Could not find document but found an alternative." _
                        & ControlChars.NewLine & ControlChars.NewLine _
                        & "Would you like to set the document path to be:" _
                        & ControlChars.NewLine & altFile, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    viewDocs.SetRowCellValue(row, "cd_path", altFile)
                End If
            Else
                ' The message shows the stored path, not the docs-folder location that was also
                ' searched.
                MsgBox("Cannot find file: " & sFullPath)
            End If
        End If
    End Sub
#End Region

#Region "Custom fields"
    ''' <summary>
    ''' Each custom-field handler does nothing until bLoaded is set, so filling the controls during
    ''' load does not trigger pr_custom_check_changed. Checks 1 to 9 pass the constants 232 to 240
    ''' in order, with that field's text, check and date controls.
    ''' </summary>
    Private Sub chkCustom1_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom1.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(232, txtCustom1, chkCustom1, dtpCustom1)
    End Sub
    Private Sub chkCustom2_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom2.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(233, txtCustom2, chkCustom2, dtpCustom2)
    End Sub
    Private Sub chkCustom3_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom3.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(234, txtCustom3, chkCustom3, dtpCustom3)
    End Sub
    Private Sub chkCustom4_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom4.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(235, txtCustom4, chkCustom4, dtpCustom4)
    End Sub
    Private Sub chkCustom5_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom5.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(236, txtCustom5, chkCustom5, dtpCustom5)
    End Sub
    Private Sub chkCustom6_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom6.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(237, txtCustom6, chkCustom6, dtpCustom6)
    End Sub
    Private Sub chkCustom7_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom7.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(238, txtCustom7, chkCustom7, dtpCustom7)
    End Sub
    Private Sub chkCustom8_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom8.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(239, txtCustom8, chkCustom8, dtpCustom8)
    End Sub
    Private Sub chkCustom9_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom9.CheckedChanged
        If Not bLoaded Then Exit Sub
        pr_custom_check_changed(240, txtCustom9, chkCustom9, dtpCustom9)
    End Sub

    ''' <summary>
    ''' Each date picker copies its value into the matching text box. VB's Date-to-String conversion
    ''' follows the current culture and leaves out the time when it is midnight.
    ''' </summary>
    Private Sub dtpCustom1_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom1.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom1.Text = dtpCustom1.DateTime
    End Sub
    Private Sub dtpCustom2_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom2.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom2.Text = dtpCustom2.DateTime
    End Sub
    Private Sub dtpCustom3_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom3.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom3.Text = dtpCustom3.DateTime
    End Sub
    Private Sub dtpCustom4_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom4.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom4.Text = dtpCustom4.DateTime
    End Sub
    Private Sub dtpCustom5_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom5.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom5.Text = dtpCustom5.DateTime
    End Sub
    Private Sub dtpCustom6_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom6.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom6.Text = dtpCustom6.DateTime
    End Sub
    Private Sub dtpCustom7_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom7.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom7.Text = dtpCustom7.DateTime
    End Sub
    Private Sub dtpCustom8_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom8.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom8.Text = dtpCustom8.DateTime
    End Sub
    Private Sub dtpCustom9_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom9.EditValueChanged
        If Not bLoaded Then Exit Sub
        txtCustom9.Text = dtpCustom9.DateTime
    End Sub
#End Region

#End Region

    Private Sub txtNotes_KeyUp(sender As Object, e As KeyEventArgs) Handles txtNotes.KeyUp
        ' Ctrl+D alone (no Shift or Alt) inserts today's date and a space at the caret, replacing
        ' any selected text.
        If e.Modifiers = Keys.Control And e.KeyValue = Keys.D Then
            ' Date.Today has a midnight time, so the string holds only the culture's date form.
            Dim s As String = Date.Today
            Dim start As Integer = txtNotes.SelectionStart
            ' Mid is 1-based. For text "abcdef" with SelectionStart 2 and SelectionLength 2, it
            ' keeps "ab", adds the date and a space, then appends from position 5 ("ef"), dropping
            ' "cd".
            txtNotes.Text =
                    Mid(txtNotes.Text, 1, start) _
                 & s & " " _
                 & Mid(txtNotes.Text, 1 + start + txtNotes.SelectionLength)
            ' Assigning Text resets the caret, so it is put back just after the inserted space:
            ' start plus the date length plus 1.
            txtNotes.SelectionStart = start + Len(s) + 1
        End If
    End Sub

    ''' <summary>
    ''' Shows the booking start and end dates in the culture's short date form ("{0:d}"), hiding any
    ''' time part. Other columns keep their default text.
    ''' </summary>
    Private Sub viewBookings_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewBookings.CustomColumnDisplayText
        Dim field As String = e.Column.FieldName
        Select Case field
            Case "bk_start_date", "bk_end_date"
                e.DisplayText = String.Format("{0:d}", CDate(e.Value))
        End Select
    End Sub

    ''' <summary>
    ''' Same short-date display for the payment date column only.
    ''' </summary>
    Private Sub viewPayments_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewPayments.CustomColumnDisplayText
        Dim field As String = e.Column.FieldName
        Select Case field
            Case "pay_date"
                e.DisplayText = String.Format("{0:d}", CDate(e.Value))
        End Select
    End Sub

    ''' <summary>
    ''' Same short-date display for the adhoc invoice date column only.
    ''' </summary>
    Private Sub viewAdhocs_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewAdhocs.CustomColumnDisplayText
        Dim field As String = e.Column.FieldName
        Select Case field
            Case "bk_inv_date"
                e.DisplayText = String.Format("{0:d}", CDate(e.Value))
        End Select
    End Sub

End Class
End Namespace
