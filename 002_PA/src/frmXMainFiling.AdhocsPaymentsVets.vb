' Runs the Adhocs, Payments and Vets tabs of the main filing form: menu commands to add, modify
' and remove records, report previews, and a search box over each grid. pr_populate_payments and
' pr_populate_vets read database rows into the shared arRecords list, then their pr_display_dgv*
' partner calls pr_search_filing and binds arSearch to the grid. Every add, modify and delete
' handler saves the grid's top row index and focused row handle, reloads, and puts the view back
' where it was. Each search box shows a grey "Search <field>" hint, and its text colour (black or
' gray) tells TextChanged whether the text is real input to filter on. The loaders do nothing
' until bLoaded is True.
Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    'GENERAL DECLARATIONS

    'ADHOCS DECLARATIONS

    'PAYMENTS DECLARATIONS

    'VETS DECLARATIONS

#Region "Adhocs"

    ''' <summary>
    ''' Adds an adhoc charge. The user first picks a customer, then frmXInvoice opens in "Adhoc"
    ''' mode with booking 0 and common.gParamKey. On OK the grid reloads and the code tries to focus
    ''' the row whose bk_no equals common.gParamKey.
    ''' </summary>
    Private Sub mnuAdhocsAdd_Click(sender As Object, e As System.EventArgs) Handles mnuAdhocsAdd.ItemClick
        Dim ff As Integer, fh As Integer

        If common.fn_access_allowed(common.access_index.C_ACCESS_ADHOC_EDIT, True) = False Then Exit Sub

        'get customer
        If frmXCustList.ShowDialog = Windows.Forms.DialogResult.OK Then
            'add an adhoc to the selected customer
            If frmXInvoice.ShowDialog("Adhoc", 0, common.gParamKey) = Windows.Forms.DialogResult.OK Then

                ' The position is captured before pr_populate_adhocs rebinds the grid, because
                ' rebinding resets scroll and focus.
                ff = viewAdhocs.TopRowIndex
                fh = viewAdhocs.FocusedRowHandle

                pr_populate_adhocs(False)

                ' fn_find_row returns False when no row has that bk_no. In that case the old focus
                ' and scroll position are restored instead.
                If common.fn_find_row(viewAdhocs, "bk_no", common.gParamKey) = False Then
                    viewAdhocs.FocusedRowHandle = fh
                    viewAdhocs.TopRowIndex = ff
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the focused adhoc booking in frmXInvoice by its bk_no. On OK it reloads the adhocs and
    ''' restores the previous view.
    ''' </summary>
    Private Sub mnuAdhocsModify_Click(sender As Object, e As System.EventArgs) Handles mnuAdhocsModify.ItemClick
        Dim iBookingno As Integer, iCustNo As Integer
        Dim ff As Integer, fh As Integer

        ' Focused-row values are read only when at least one row is selected, so an empty grid
        ' exits here.
        If viewAdhocs.SelectedRowsCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_ADHOC_EDIT, True) = False Then Exit Sub

        iBookingno = viewAdhocs.GetFocusedRowCellValue("bk_no")
        iCustNo = viewAdhocs.GetFocusedRowCellValue("cust_no")

        If frmXInvoice.ShowDialog("Adhoc", iBookingno, 0) = Windows.Forms.DialogResult.OK Then
            ff = viewAdhocs.TopRowIndex
            fh = viewAdhocs.FocusedRowHandle

            pr_populate_adhocs(False)

            ' Focus is restored by row handle, not by bk_no. After the reload, the same grid
            ' position is focused even if row order has changed.
            viewAdhocs.FocusedRowHandle = fh
            viewAdhocs.TopRowIndex = ff
        End If

    End Sub

    ''' <summary>
    ''' Removes the focused adhoc booking. Key, customer and gross amount are read from the grid
    ''' before deletion, because the row is gone after the reload.
    ''' </summary>
    Private Sub mnuAdhocsRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdhocsRemove.ItemClick
        Dim iBookingno As Integer, iCustNo As Integer, dValue As Double
        Dim ff As Integer, fh As Integer

        If viewAdhocs.SelectedRowsCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_ADHOC_DELETE, True) = False Then Exit Sub

        iBookingno = viewAdhocs.GetFocusedRowCellValue("bk_no")
        iCustNo = viewAdhocs.GetFocusedRowCellValue("cust_no")
        dValue = viewAdhocs.GetFocusedRowCellValue("bk_gross_amt")

        ' fn_delete returns a DialogResult. Only OK leads to the activity update, audit entry and
        ' reload.
        If common.fn_delete("tblbooking", "bk_no", iBookingno) = Windows.Forms.DialogResult.OK Then

            common.pr_set_last_activity(iCustNo)
            ' The audit entry uses type "A" and action "D" with the deleted gross amount, and
            ' passes fixed 1970-01-01 values for both date arguments.
            common.pr_audit(iBookingno, "A", "D", dValue, CDate("1970-01-01"), CDate("1970-01-01"))

            ff = viewAdhocs.TopRowIndex
            fh = viewAdhocs.FocusedRowHandle

            pr_populate_adhocs(False)

            viewAdhocs.FocusedRowHandle = fh
            viewAdhocs.TopRowIndex = ff
        End If

    End Sub

    ''' <summary>
    ''' Menus are closed before the report runs so the popup does not stay over the preview. The
    ''' invoice report is chosen by the focused row's bk_no and cust_no, and sMenuAction is passed
    ''' through.
    ''' </summary>
    Private Sub mnuAdhocsPrintInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdhocsPreviewInv.ItemClick

        e.Item.Manager.CloseMenus()
        If viewAdhocs.SelectedRowsCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub

        reports.pr_runreport_invoice(viewAdhocs.GetFocusedRowCellValue("bk_no"), viewAdhocs.GetFocusedRowCellValue("cust_no"), sMenuAction)

    End Sub

    ''' <summary>
    ''' When the box gets focus, the label above it names the search field. The hint text is cleared
    ''' while the colour is still gray, so the TextChanged this fires does not filter. Switching to
    ''' black then marks the box as holding user input.
    ''' </summary>
    Private Sub mnuAdhocsSearch_GotFocus(sender As Object, e As System.EventArgs) Handles mnuAdhocsSearch.GotFocus

        lblAdhocsSearch.Text = "Search " + sAdhocsSearch
        lblAdhocsSearch.Visible = True
        If Mid(mnuAdhocsSearch.Text, 1, 6) = "Search" Then mnuAdhocsSearch.Text = ""
        mnuAdhocsSearch.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' The hint is restored only when the box was left empty. ForeColor is set to gray before the
    ''' text changes, so the resulting TextChanged skips filtering.
    ''' </summary>
    Private Sub mnuAdhocsSearch_LostFocus(sender As Object, e As System.EventArgs) Handles mnuAdhocsSearch.LostFocus

        If mnuAdhocsSearch.Text = "" Then
            mnuAdhocsSearch.ForeColor = Color.Gray
            mnuAdhocsSearch.Text = "Search " + sAdhocsSearch
            lblAdhocsSearch.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Filtering runs only while the text is black, which means on real typing and not on hint
    ''' changes.
    ''' </summary>
    Private Sub mnuAdhocsSearch_TextChanged(sender As Object, e As System.EventArgs) Handles mnuAdhocsSearch.TextChanged

        common.pr_resize_search(mnuAdhocsSearch, Nothing)
        If mnuAdhocsSearch.ForeColor = Color.Black Then pr_display_dgvadhocs()

    End Sub

    ''' <summary>
    ''' The combo index is also used to pick the field name from arAdhocsFields, so the combo items
    ''' and that list must be in the same order. The full list is reloaded before focusing the box,
    ''' and the starts/contains option is disabled for "All".
    ''' </summary>
    Private Sub cmbAdhocsSearch_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbAdhocsSearch.SelectedIndexChanged

        sAdhocsSearch = cmbAdhocsSearch.SelectedItem
        sAdhocsFieldName = arAdhocsFields.Item(cmbAdhocsSearch.SelectedIndex)
        pr_populate_adhocs(False)    'get all the records again to show all before Searching
        mnuAdhocsSearch.Focus()
        If sAdhocsSearch = "All" Then
            btnSearchAdhocsOptions.Enabled = False
        Else
            btnSearchAdhocsOptions.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The button's own text is the search mode, toggling between "Search contains" and "Search
    ''' starts". Pressing it re-runs the filter with the new mode.
    ''' </summary>
    Private Sub btnSearchAdhocsOptions_Click(sender As Object, e As System.EventArgs) Handles btnSearchAdhocsOptions.Click

        If btnSearchAdhocsOptions.Text = "Search contains" Then
            btnSearchAdhocsOptions.Text = "Search starts"
        Else
            btnSearchAdhocsOptions.Text = "Search contains"
        End If
        pr_display_dgvadhocs()

    End Sub

#End Region

#Region "Payments"

    ''' <summary>
    ''' Loads payments whose pay_date falls between the two date pickers into arRecords, then
    ''' filters and binds them. Without view access the grid is hidden and pr_access_denied is shown
    ''' instead, and the footer totals appear only with the display-totals right.
    ''' </summary>
    Private Sub pr_populate_payments(Optional bReset As Boolean = False)
        Dim dr1 As OleDb.OleDbDataReader
        Dim rec As New SearchRecord

        If bLoaded = False Then Exit Sub

        If common.fn_access_allowed(common.access_index.C_ACCESS_PAYMENTS_VIEW, False) = False Then
            gcPayments.Visible = False
            pr_access_denied(gcPayments)
        Else
            gcPayments.Visible = True
            viewPayments.OptionsView.ShowFooter = common.fn_access_allowed(common.access_index.C_ACCESS_DISPLAY_TOTALS, False)

            Cursor = Cursors.WaitCursor
            ' Joins customer, payment and booking. paybkno is blank for bookings with status 'A',
            ' and bk_inv_no is blank when it is 0. The surname is shown with the title in
            ' brackets, e.g. Smith and Mr give "Smith (Mr)".
            dr1 = common.fn_select("select pay_no, " + common.fn_iif("bk_status='A'", "''", "pay_bk_no") + " as paybkno, cust_no, cust_surname + ' (' + cust_title + ')' as cust_surname, " + common.fn_iif("bk_inv_no=0", "''", "bk_inv_no") + " as bk_inv_no, bk_inv_date, pay_date, pay_type, pay_ref, pay_amount, pay_bk_no, bk_inv_no, pay_amount, pay_surcharge, pay_total from tblcustomer, tblpayment, tblbooking where pay_cust_no=cust_no and pay_bk_no=bk_no and bk_cust_no=cust_no and pay_date between " + common.fn_SQLdate(dtpPmt1.EditValue) + "  and  " + common.fn_SQLdate(dtpPmt2.EditValue) + " ")
            ' arRecords is cleared and refilled on every load. A new SearchRecord is created after
            ' each Add so that every list entry is a separate object.
            arRecords.Clear()
            Do While dr1.Read
                rec.pay_no = dr1.Item("pay_no")
                rec.bk_no = dr1.Item("pay_bk_no")
                rec.cust_no = dr1.Item("cust_no")
                rec.cust_surname = dr1.Item("cust_surname")
                rec.bk_inv_no = dr1.Item("bk_inv_no")
                rec.bk_inv_date = dr1.Item("bk_inv_date")
                rec.pay_date = dr1.Item("pay_date")
                rec.pay_ref = dr1.Item("pay_ref")
                rec.pay_amount = dr1.Item("pay_amount")
                rec.pay_surcharge = dr1.Item("pay_surcharge")
                rec.pay_total = dr1.Item("pay_total")
                rec.pay_type = dr1.Item("pay_type")
                rec.whole_row()
                arRecords.Add(rec)
                rec = New SearchRecord
            Loop
            dr1.Close()

            search.pr_search_setup(cmbPmtsSearch, arPmtsFields, viewPayments)
            ' When no field has been chosen yet, "Surname" is selected. If that changes the
            ' selection, cmbPmtsSearch_SelectedIndexChanged runs, which sets sPmtsSearch and calls
            ' this loader again.
            If sPmtsSearch = "" Then cmbPmtsSearch.SelectedItem = "Surname"
            If sPmtsSearchOption <> "" Then btnSearchPaymentsOptions.Text = sPmtsSearchOption
            If sPmtsSearch = "All" Then btnSearchPaymentsOptions.Enabled = False

            ' With bReset the box goes back to its gray hint. Colour is set before text, so
            ' TextChanged does not filter.
            If bReset = True Then
                mnuPmtsSearch.ForeColor = Color.Gray
                mnuPmtsSearch.Text = "Search " + sPmtsSearch
            End If

            pr_display_dgvpmts()

            Cursor = Cursors.Default

            ' pr_valid_key is called only when the grid shows more than 10 rows after filtering.
            If viewPayments.RowCount > 10 Then common.pr_valid_key()
        End If

    End Sub

    ''' <summary>
    ''' Filters arRecords through pr_search_filing using the current field, box and mode, then binds
    ''' arSearch. The DataSource is cleared first so the grid re-reads the list even when it is the
    ''' same object, and the status bar shows the visible row count.
    ''' </summary>
    Private Sub pr_display_dgvpmts()
        pr_search_filing(sPmtsSearch, sPmtsFieldName, mnuPmtsSearch, btnSearchPaymentsOptions.Text)
        gcPayments.DataSource = Nothing
        gcPayments.DataSource = arSearch
        ssRows.Caption = "Rows: " & viewPayments.RowCount
    End Sub

    ''' <summary>
    ''' A double click on a row acts like the Modify menu. Nothing is passed for e, which that
    ''' handler never reads.
    ''' </summary>
    Private Sub viewPayments_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewPayments.RowClick

        If e.Clicks = 2 Then mnuPmtsModify_ItemClick(sender, Nothing)

    End Sub

    ''' <summary>
    ''' Edits the focused payment through frmXSystemEdit, passing tblpayment, pay_no and cust_no. On
    ''' OK it reloads and restores the view.
    ''' </summary>
    Private Sub mnuPmtsModify_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPmtsModify.ItemClick
        Dim iPayNo As Integer, iCustNo As Integer
        Dim ff As Integer, fh As Integer

        If viewPayments.SelectedRowsCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_PAYMENTS_EDIT, True) = False Then Exit Sub

        iPayNo = viewPayments.GetFocusedRowCellValue("pay_no")
        iCustNo = viewPayments.GetFocusedRowCellValue("cust_no")

        If frmXSystemEdit.ShowDialog("Modify", "tblpayment", iPayNo, iCustNo) = Windows.Forms.DialogResult.OK Then
            ff = viewPayments.TopRowIndex
            fh = viewPayments.FocusedRowHandle

            pr_populate_payments()

            viewPayments.FocusedRowHandle = fh
            viewPayments.TopRowIndex = ff
        End If

    End Sub

    ''' <summary>
    ''' Deletes the focused payment. Its booking number and amount are read from tblpayment by
    ''' pay_no before the delete, so the audit entry (type "P", action "D") can record them
    ''' afterwards.
    ''' </summary>
    Private Sub mnuPmtsRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPmtsRemove.ItemClick
        Dim iPayNo As Integer, iBookingNo As Integer, dValue As Decimal
        Dim ff As Integer, fh As Integer, dr1 As OleDb.OleDbDataReader

        If viewPayments.SelectedRowsCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_PAYMENTS_DELETE, True) = False Then Exit Sub

        iPayNo = viewPayments.GetFocusedRowCellValue("pay_no")
        dr1 = common.fn_select("select pay_bk_no, pay_amount from tblpayment where pay_no=" & iPayNo)
        dr1.Read()
        iBookingNo = dr1.Item("pay_bk_no")
        dValue = dr1.Item("pay_amount")
        dr1.Close()
        If common.fn_delete("tblpayment", "pay_no", iPayNo) = Windows.Forms.DialogResult.OK Then
            common.pr_audit(iBookingNo, "P", "D", dValue, CDate("1970-01-01"), CDate("1970-01-01"))

            ff = viewPayments.TopRowIndex
            fh = viewPayments.FocusedRowHandle

            pr_populate_payments()

            viewPayments.FocusedRowHandle = fh
            viewPayments.TopRowIndex = ff
        End If

    End Sub

    ''' <summary>
    ''' The details report uses the picker date range, not the selection, so it only needs the grid
    ''' to have at least one row.
    ''' </summary>
    Private Sub mnuPmtsPrintDetails_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPmtsPreviewDetails.ItemClick

        e.Item.Manager.CloseMenus()
        If viewPayments.RowCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_RPT_PAYMENTS, True) = False Then Exit Sub

        reports.pr_runreport_payment_details(dtpPmt1.DateTime, dtpPmt2.DateTime, sMenuAction)

    End Sub

    ''' <summary>
    ''' Same rules as the details report, but runs the summary report under its own access right.
    ''' </summary>
    Private Sub mnuPmtsPrintSummary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPmtsPreviewSummary.ItemClick

        e.Item.Manager.CloseMenus()
        If viewPayments.RowCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_RPT_PAYMENT_SUMMARY, True) = False Then Exit Sub

        reports.pr_runreport_payment_summary(dtpPmt1.DateTime, dtpPmt2.DateTime, sMenuAction)

    End Sub

    Private Sub mnuPmtsSearch_GotFocus(sender As Object, e As System.EventArgs) Handles mnuPmtsSearch.GotFocus

        lblPmtsSearch.Text = "Search " + sPmtsSearch
        lblPmtsSearch.Visible = True
        If Mid(mnuPmtsSearch.Text, 1, 6) = "Search" Then mnuPmtsSearch.Text = ""
        mnuPmtsSearch.ForeColor = Color.Black

    End Sub

    Private Sub mnuPmtsSearch_LostFocus(sender As Object, e As System.EventArgs) Handles mnuPmtsSearch.LostFocus

        If mnuPmtsSearch.Text = "" Then
            mnuPmtsSearch.ForeColor = Color.Gray
            mnuPmtsSearch.Text = "Search " + sPmtsSearch
            lblPmtsSearch.Visible = False
        End If

    End Sub

    Private Sub mnuPmtsSearch_TextChanged(sender As Object, e As System.EventArgs) Handles mnuPmtsSearch.TextChanged

        common.pr_resize_search(mnuPmtsSearch, Nothing)
        If mnuPmtsSearch.ForeColor = Color.Black Then pr_display_dgvpmts()

    End Sub

    ''' <summary>
    ''' Any change to either date reloads from the database, so changing both dates runs the query
    ''' twice.
    ''' </summary>
    Private Sub dtpPmt1_ValueChanged(sender As Object, e As System.EventArgs) Handles dtpPmt1.EditValueChanged

        pr_populate_payments()

    End Sub

    Private Sub dtpPmt2_ValueChanged(sender As Object, e As System.EventArgs) Handles dtpPmt2.EditValueChanged

        pr_populate_payments()

    End Sub

    Private Sub dtpPmt1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpPmt1.KeyUp

    End Sub

    Private Sub dtpPmt2_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpPmt2.KeyUp

    End Sub

    ''' <summary>
    ''' Mirrors the adhoc search combo. The index selects from arPmtsFields, the data is reloaded,
    ''' and the mode button is disabled for "All".
    ''' </summary>
    Private Sub cmbPmtsSearch_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbPmtsSearch.SelectedIndexChanged

        sPmtsSearch = cmbPmtsSearch.SelectedItem
        sPmtsFieldName = arPmtsFields.Item(cmbPmtsSearch.SelectedIndex)
        pr_populate_payments()    'get all the records again to show all before Searching
        mnuPmtsSearch.Focus()
        If sPmtsSearch = "All" Then
            btnSearchPaymentsOptions.Enabled = False
        Else
            btnSearchPaymentsOptions.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Toggles between "Search contains" and "Search starts" and filters the payments again using
    ''' the button text as the mode.
    ''' </summary>
    Private Sub btnSearchPaymentsOptions_Click(sender As Object, e As System.EventArgs) Handles btnSearchPaymentsOptions.Click

        If btnSearchPaymentsOptions.Text = "Search contains" Then
            btnSearchPaymentsOptions.Text = "Search starts"
        Else
            btnSearchPaymentsOptions.Text = "Search contains"
        End If
        pr_display_dgvpmts()

    End Sub

#End Region

#Region "Vets"

    ''' <summary>
    ''' Loads all vets into arRecords without a date range or an access check, then sets up search
    ''' and binds through pr_display_dgvvets.
    ''' </summary>
    Private Sub pr_populate_vets(Optional bReset As Boolean = False)
        Dim dr1 As OleDb.OleDbDataReader, rec As New SearchRecord

        If bLoaded = False Then Exit Sub

        Cursor = Cursors.WaitCursor

        ' Builds one address column in SQL by joining the non-empty parts with ", " and no leading
        ' comma. For example, addr1 '', addr2 'High St', addr3 'Town' and postcode 'X1' (other
        ' parts empty) give "High St, Town, X1".
        dr1 = common.fn_select("select vet_no, vet_practice_name, vet_telno_1, vet_telno_2, vet_email, vet_faxno" + _
        ", vet_addr1 + " + common.fn_iif("vet_addr2 =''", "''", common.fn_iif("vet_addr1=''", "vet_addr2", "', ' + vet_addr2")) + " + " + common.fn_iif("vet_addr2a=''", "''", common.fn_iif("vet_addr1='' and vet_addr2=''", "vet_addr2a", "', ' + vet_addr2a")) + " + " + common.fn_iif("vet_addr2b=''", "''", common.fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a=''", "vet_addr2b", "', ' + vet_addr2b")) + " + " + common.fn_iif("vet_addr3=''", "''", common.fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a='' and vet_addr2b=''", "vet_addr3", "', ' + vet_addr3")) + " + " + common.fn_iif("vet_postcode=''", "''", common.fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a='' and vet_addr2b='' and vet_addr3=''", "vet_postcode", "', ' + vet_postcode")) + " as vet_addr " + _
        "from tblvet ")
        arRecords.Clear()
        Do While dr1.Read
            rec.vet_no = dr1.Item("vet_no")
            rec.vet_practice_name = dr1.Item("vet_practice_name")
            rec.vet_addr = dr1.Item("vet_addr")
            rec.vet_telno_1 = dr1.Item("vet_telno_1")
            rec.vet_telno_2 = dr1.Item("vet_telno_2")
            rec.vet_email = dr1.Item("vet_email")
            rec.vet_faxno = dr1.Item("vet_faxno")
            rec.whole_row()
            arRecords.Add(rec)
            rec = New SearchRecord
        Loop
        dr1.Close()

        search.pr_search_setup(cmbVetsSearch, arVetsFields, viewVets)
        ' With no field chosen yet, the first combo entry is selected. The payments tab picks
        ' "Surname" by name instead.
        If sVetsSearch = "" Then cmbVetsSearch.SelectedIndex = 0
        If sVetsSearchOption <> "" Then btnSearchVetsOptions.Text = sVetsSearchOption
        If sVetsSearch = "All" Then btnSearchVetsOptions.Enabled = False

        If bReset = True Then
            mnuVetsSearch.ForeColor = Color.Gray
            mnuVetsSearch.Text = "Search " + sVetsSearch
        End If

        pr_display_dgvvets()

        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Filters the vet records into arSearch and rebinds. Clearing the DataSource first forces a
    ''' refresh, and the row count goes to the shared ssRows caption.
    ''' </summary>
    Private Sub pr_display_dgvvets()
        pr_search_filing(sVetsSearch, sVetsFieldName, mnuVetsSearch, btnSearchVetsOptions.Text)
        gcVets.DataSource = Nothing
        gcVets.DataSource = arSearch
        ssRows.Caption = "Rows: " & viewVets.RowCount
    End Sub

    Private Sub viewVets_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewVets.RowClick

        If e.Clicks = 2 Then mnuVetsModify_Click(sender, Nothing)

    End Sub

    ''' <summary>
    ''' Opens frmXVetDetail in "Add" mode. On OK it reloads and focuses the row whose vet_no equals
    ''' common.gParamKey, restoring the old position if that row is not found.
    ''' </summary>
    Private Sub mnuVetsAdd_Click(sender As Object, e As System.EventArgs) Handles mnuVetsAdd.ItemClick
        Dim iRowIndex As Integer, iRowHandle As Integer

        If frmXVetDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then

            iRowIndex = viewVets.TopRowIndex
            iRowHandle = viewVets.FocusedRowHandle

            pr_populate_vets()

            If common.fn_find_row(viewVets, "vet_no", common.gParamKey) = False Then
                viewVets.FocusedRowHandle = iRowHandle
                viewVets.TopRowIndex = iRowIndex
            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the focused vet in frmXVetDetail for editing by vet_no. On OK it reloads and restores
    ''' the prior scroll and focus.
    ''' </summary>
    Private Sub mnuVetsModify_Click(sender As Object, e As System.EventArgs) Handles mnuVetsModify.ItemClick
        Dim iVetNo As Integer
        Dim iRowIndex As Integer, iRowHandle As Integer

        If viewVets.SelectedRowsCount = 0 Then Exit Sub

        iVetNo = viewVets.GetFocusedRowCellValue("vet_no")

        If frmXVetDetail.ShowDialog("Modify", iVetNo) = Windows.Forms.DialogResult.OK Then

            iRowIndex = viewVets.TopRowIndex
            iRowHandle = viewVets.FocusedRowHandle

            pr_populate_vets()

            viewVets.FocusedRowHandle = iRowHandle
            viewVets.TopRowIndex = iRowIndex

        End If

    End Sub

    ''' <summary>
    ''' Deletes the focused vet through fn_delete. The grid is reloaded only when that returns OK,
    ''' and no audit entry or activity update is written here.
    ''' </summary>
    Private Sub mnuVetsRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuVetsRemove.ItemClick
        Dim iVetNo As Integer
        Dim iRowIndex As Integer, iRowHandle As Integer

        If viewVets.SelectedRowsCount = 0 Then Exit Sub

        iVetNo = viewVets.GetFocusedRowCellValue("vet_no")

        If common.fn_delete("tblvet", "vet_no", iVetNo) = Windows.Forms.DialogResult.OK Then

            iRowIndex = viewVets.TopRowIndex
            iRowHandle = viewVets.FocusedRowHandle

            pr_populate_vets()

            viewVets.FocusedRowHandle = iRowHandle
            viewVets.TopRowIndex = iRowIndex
        End If

    End Sub

    ''' <summary>
    ''' Menus are closed first. The vets list report runs only when the grid shows at least one row,
    ''' and sMenuAction is passed through.
    ''' </summary>
    Private Sub mnuVetsPrintList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuVetsPreviewList.ItemClick

        e.Item.Manager.CloseMenus()
        If viewVets.RowCount = 0 Then Exit Sub

        reports.pr_runreport_vets(sMenuAction)

    End Sub

    ''' <summary>
    ''' Same hint handling as the other tabs: the text is cleared while still gray, then the box
    ''' turns black to mark real input.
    ''' </summary>
    Private Sub mnuVetsSearch_GotFocus(sender As Object, e As System.EventArgs) Handles mnuVetsSearch.GotFocus

        lblVetsSearch.Text = "Search " + sVetsSearch
        lblVetsSearch.Visible = True
        If Mid(mnuVetsSearch.Text, 1, 6) = "Search" Then mnuVetsSearch.Text = ""
        mnuVetsSearch.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' The gray hint comes back only for an empty box. The colour is set before the text so no
    ''' filter runs.
    ''' </summary>
    Private Sub mnuVetsSearch_LostFocus(sender As Object, e As System.EventArgs) Handles mnuVetsSearch.LostFocus

        If mnuVetsSearch.Text = "" Then
            mnuVetsSearch.ForeColor = Color.Gray
            mnuVetsSearch.Text = "Search " + sVetsSearch
            lblVetsSearch.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Re-filters the vets only while the box holds user input, which the black text colour marks.
    ''' </summary>
    Private Sub mnuVetsSearch_TextChanged(sender As Object, e As System.EventArgs) Handles mnuVetsSearch.TextChanged

        common.pr_resize_search(mnuVetsSearch, Nothing)
        If mnuVetsSearch.ForeColor = Color.Black Then pr_display_dgvvets()

    End Sub

    ''' <summary>
    ''' The combo index picks the field name from arVetsFields, so both lists must keep the same
    ''' order. The full list is reloaded before the box takes focus.
    ''' </summary>
    Private Sub cmbVetsSearch_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbVetsSearch.SelectedIndexChanged

        sVetsSearch = cmbVetsSearch.SelectedItem
        sVetsFieldName = arVetsFields.Item(cmbVetsSearch.SelectedIndex)
        pr_populate_vets()    'get all the records again shown before Searching
        mnuVetsSearch.Focus()
        If sVetsSearch = "All" Then
            btnSearchVetsOptions.Enabled = False
        Else
            btnSearchVetsOptions.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Toggles the vets search mode between "Search contains" and "Search starts", then filters
    ''' again using the new button text.
    ''' </summary>
    Private Sub btnSearchVetsOptions_Click(sender As Object, e As System.EventArgs) Handles btnSearchVetsOptions.Click

        If btnSearchVetsOptions.Text = "Search contains" Then
            btnSearchVetsOptions.Text = "Search starts"
        Else
            btnSearchVetsOptions.Text = "Search contains"
        End If
        pr_display_dgvvets()

    End Sub

#End Region

End Class
End Namespace
