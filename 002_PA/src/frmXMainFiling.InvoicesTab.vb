' Drives the pets search box and the Invoices and Ad Hoc Invoices tabs of the main filing form.
' Each populate routine checks access, builds a SQL query and reads the rows into the shared
' arRecords list as SearchRecord objects. It then calls its display routine, which runs
' pr_search_filing and rebinds the grid to arSearch. Search boxes use gray text for the "Search
' <field>" placeholder and black for typed text, and TextChanged refilters only on black. Menu
' handlers take bk_no or cust_no from the focused row, check rights and open a dialog; on OK most
' of them reload the grid and put back the scroll and focus.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls

Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Pets"

    Private Sub mnuPetsSearch_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPetsSearch.LostFocus
        If mnuPetsSearch.Text = "" Then
            ' The colour has to change before the text, so the TextChanged event raised by the
            ' next line sees gray and skips a grid refresh.
            mnuPetsSearch.ForeColor = Color.Gray
            mnuPetsSearch.Text = "Search " & sPetsSearch
            lblPetsSearch.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Every edit resizes the box, but only black (typed) text refreshes the grid; placeholder
    ''' writes are gray and skip the refresh.
    ''' </summary>
    Private Sub mnuPetsSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPetsSearch.TextChanged
        pr_resize_search(mnuPetsSearch, Nothing)
        If mnuPetsSearch.ForeColor = Color.Black Then pr_display_dgvpets()
    End Sub

    Private Sub cmbPetsSearch_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbPetsSearch.SelectedIndexChanged
        ' The field name is looked up in arPetsFields by the combo's index, so the combo items and
        ' arPetsFields must stay in the same order.
        sPetsSearch = CStr(cmbPetsSearch.SelectedItem)
        sPetsFieldName = CStr(arPetsFields(cmbPetsSearch.SelectedIndex))
        pr_populate_pets(False)
        mnuPetsSearch.Focus()
        ' "All" has nothing to match against, so the contains/starts toggle is disabled for it.
        If sPetsSearch = "All" Then
            btnSearchPetsOptions.Enabled = False
        Else
            btnSearchPetsOptions.Enabled = True
        End If
    End Sub

    Private Sub btnSearchPetsOptions_Click(sender As System.Object, e As System.EventArgs) Handles btnSearchPetsOptions.Click
        ' The button caption itself holds the match mode; any caption other than "Search contains"
        ' flips to it.
        If btnSearchPetsOptions.Text = "Search contains" Then btnSearchPetsOptions.Text = "Search starts" Else btnSearchPetsOptions.Text = "Search contains"
        pr_display_dgvpets()
    End Sub

#End Region

#Region "Invoices"

    Private Sub pr_populate_invoices(Optional ByVal bReset As Boolean = False)
        Dim oDataRead As OleDb.OleDbDataReader
        Dim sSQL As String
        Dim oSearchRecord As search.SearchRecord

        ' Does nothing until the form has finished loading, so combo events fired during setup do
        ' not query the database.
        If bLoaded = False Then Exit Sub
        ' Without view rights the grid is hidden and the access-denied display is shown instead;
        ' totals in the footer need a separate right.
        If fn_access_allowed(access_index.C_ACCESS_INVOICES_VIEW, False) = False Then
            gcInvoices.Visible = False
            pr_access_denied(gcInvoices)
            Exit Sub
        End If
        gcInvoices.Visible = True
        viewInvoices.OptionsView.ShowFooter = fn_access_allowed(access_index.C_ACCESS_DISPLAY_TOTALS, False)
        Me.Cursor = Cursors.WaitCursor
        ' DISTINCT matters because the non-Events query joins tblbookingitem, which gives one row
        ' per booking item; every selected column comes from the booking or the customer, so
        ' duplicates collapse to one row per booking.
        sSQL = "select distinct bk_no, cust_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, " & _
        "bk_start_date, bk_end_date, " & fn_iif("bk_inv_no=0", "''", "bk_inv_no") & " as bk_inv_no, bk_inv_date, bk_day, "
        ' With gPrefs(1) = "Y" the net and VAT columns are base plus extras minus discount, e.g.
        ' net 100 + extra 20 − discount 10 = 110; an empty gPrefs(5) forces the second VAT column
        ' to 0. Otherwise all three are 0, so the column set stays the same either way.
        If gPrefs(1) = "Y" Then
            If gPrefs(5) = "" Then
                sSQL = sSQL & "bk_net_amt+bk_extra_net_amt-bk_disc_total as bk_net_amt, bk_vat_amt+bk_extra_vat_amt-bk_disc_vat as bk_vat_amt, 0 as bk_vat2_amt, "
            Else
                sSQL = sSQL & "bk_net_amt+bk_extra_net_amt-bk_disc_total as bk_net_amt, bk_vat_amt+bk_extra_vat_amt-bk_disc_vat as bk_vat_amt, bk_vat2_amt+bk_extra_vat2_amt-bk_disc_vat2 as bk_vat2_amt, "
            End If
        Else
            sSQL = sSQL & "0 as bk_net_amt, 0 as bk_vat_amt, 0 as bk_vat2_amt, "
        End If
        sSQL = sSQL & "bk_gross_amt, bk_paid_amt, bk_amt_outstanding, bk_status "
        sSQL = sSQL & ",cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno,bk_day "
        ' Events bookings skip the item join; every other type joins tblbookingitem, so a booking
        ' with no items does not appear. Status 'A' is left out here because the Ad Hoc tab lists
        ' exactly those rows.
        If cmbInvoicesType.SelectedItem = "Events" Then
            sSQL = sSQL & "from tblcustomer, tblbooking where cust_no=bk_cust_no and bk_type='" & fn_dbbktype(CStr(cmbInvoicesType.SelectedItem)) & "' and bk_status<>'A' "
        Else
            sSQL = sSQL & "from tblcustomer, tblbooking, tblbookingitem where cust_no=bk_cust_no and bk_type='" & fn_dbbktype(CStr(cmbInvoicesType.SelectedItem)) & "' and bk_status<>'A' and bk_no=bi_bk_no "
        End If
        ' fn_show appends further conditions built from the type and show combos.
        sSQL = sSQL & fn_show(cmbInvoicesType, cmbInvoicesShow)

        oDataRead = fn_select(sSQL)
        ' arRecords is shared with pr_populate_adhocs, so it holds whichever tab was loaded last.
        arRecords.Clear()
        Do While oDataRead.Read = True
            ' For Boarding, the day/night filter runs on the client: bk_day "Y" rows are dropped
            ' unless Day is ticked, and empty bk_day rows are dropped unless Night is ticked. Any
            ' other bk_day value passes both checks.
            If cmbInvoicesType.SelectedItem = "Boarding" Then
                ' The jump lands on the label just before Loop, so the next row is read without
                ' adding this one.
                If chkInvoicesDay.Checked = False And oDataRead("bk_day") = "Y" Then GoTo skip_record
                If chkInvoicesNight.Checked = False And oDataRead("bk_day") = "" Then GoTo skip_record
            End If
            oSearchRecord = New search.SearchRecord
            oSearchRecord.bk_no = CInt(oDataRead("bk_no"))
            oSearchRecord.cust_no = CInt(oDataRead("cust_no"))
            oSearchRecord.cust_surname = oDataRead("cust_surname")
            oSearchRecord.cust_forename = oDataRead("cust_forename")
            oSearchRecord.bk_day = oDataRead("bk_day")
            oSearchRecord.bk_start_date = oDataRead("bk_start_date")
            oSearchRecord.bk_end_date = oDataRead("bk_end_date")
            oSearchRecord.bk_inv_no = oDataRead("bk_inv_no")
            oSearchRecord.bk_inv_date = oDataRead("bk_inv_date")
            oSearchRecord.bk_gross_amt = oDataRead("bk_gross_amt")
            oSearchRecord.bk_paid_amt = oDataRead("bk_paid_amt")
            oSearchRecord.bk_net_amt = oDataRead("bk_net_amt")
            oSearchRecord.bk_vat_amt = oDataRead("bk_vat_amt")
            oSearchRecord.bk_vat2_amt = oDataRead("bk_vat2_amt")
            oSearchRecord.bk_amt_outstanding = oDataRead("bk_amt_outstanding")
            oSearchRecord.bk_status = oDataRead("bk_status")
            oSearchRecord.cust_telno_home = oDataRead("cust_telno_home")
            oSearchRecord.cust_telno_mobile = oDataRead("cust_telno_mobile")
            oSearchRecord.cust_telno_mobile2 = oDataRead("cust_telno_mobile2")
            oSearchRecord.cust_telno_work = oDataRead("cust_telno_work")
            oSearchRecord.cust_contact_name = oDataRead("cust_contact_name")
            oSearchRecord.cust_contact_telno = oDataRead("cust_contact_telno")
            oSearchRecord.cust_contact2_name = oDataRead("cust_contact2_name")
            oSearchRecord.cust_contact2_telno = oDataRead("cust_contact2_telno")
            oSearchRecord.whole_row()
            arRecords.Add(oSearchRecord)
skip_record:
        Loop
        oDataRead.Close()
        search.pr_search_setup(cmbInvoicesSearch, arInvoicesFields, viewInvoices)
        ' Setting SelectedItem can raise cmbInvoicesSearch_SelectedIndexChanged, which sets
        ' sInvoicesSearch and calls this routine again. On first use this gives a nested reload
        ' with "Surname" as the field.
        If sInvoicesSearch = "" Then cmbInvoicesSearch.SelectedItem = "Surname"
        ' Restores the saved contains/starts mode into the button caption, which
        ' pr_display_dgvinvoices passes on as the match mode.
        If sInvoicesSearchOption <> "" Then btnSearchInvoicesOptions.Text = sInvoicesSearchOption
        If sInvoicesSearch = "All" Then btnSearchInvoicesOptions.Enabled = False
        ' A reset puts the gray placeholder back; the colour is set first so the text change does
        ' not refilter, because the display call below does that.
        If bReset = True Then
            mnuInvoicesSearch.ForeColor = Color.Gray
            mnuInvoicesSearch.Text = "Search " & sInvoicesSearch
        End If

        pr_display_dgvinvoices()
        Me.Cursor = Cursors.Default
        If viewInvoices.RowCount > 10 Then pr_valid_key()
    End Sub

    Private Sub pr_display_dgvinvoices()
        ' Applies the text search and then the status filter before binding, so arSearch holds the
        ' filtered rows.
        pr_search_filing(sInvoicesSearch, sInvoicesFieldName, mnuInvoicesSearch, btnSearchInvoicesOptions.Text)
        pr_search_bk_status()
        ' Clearing DataSource first makes the grid rebind even when arSearch is the same list
        ' object as before.
        gcInvoices.DataSource = Nothing
        gcInvoices.DataSource = arSearch
        ' ssRows is shared by the tabs, so it shows the count of the tab that was refreshed last.
        ssRows.Caption = "Rows: " & viewInvoices.RowCount
        ' Needs a bk_amt_outstanding column in the view; the column's filter then matches on the
        ' stored value rather than on the displayed text.
        viewInvoices.Columns("bk_amt_outstanding").FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
    End Sub

    Private Sub viewInvoices_CustomRowCellEditForEditing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewInvoices.CustomRowCellEditForEditing
        ' Only the status column gets the editStatusInv editor when edited; every other column
        ' keeps its default editor.
        If e.Column.FieldName = "bk_status" Then e.RepositoryItem = editStatusInv
    End Sub

    Private Sub viewInvoices_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewInvoices.RowClick
        ' A double click behaves the same as the Modify menu item.
        If e.Clicks = 2 Then mnuInvoicesModify_Click(sender, Nothing)
    End Sub

    Private Sub mnuInvoicesModify_Click(sender As Object, e As System.EventArgs) Handles mnuInvoicesModify.ItemClick
        Dim iBkNo, iTopRowIndex, iFocusedRowHandle As Integer

        ' Needs a focused row and booking edit rights before the invoice dialog opens.
        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub
        iBkNo = viewInvoices.GetFocusedRowCellValue("bk_no")
        If frmXInvoice.ShowDialog("Invoice", iBkNo, 0) = Windows.Forms.DialogResult.OK Then
            ' Scroll and focus are saved before the reload and put back after it. Restoring is by
            ' row position, not by bk_no, so if the reload changes the order a different booking
            ' may end up focused.
            iTopRowIndex = viewInvoices.TopRowIndex
            iFocusedRowHandle = viewInvoices.FocusedRowHandle
            pr_populate_invoices()
            viewInvoices.FocusedRowHandle = iFocusedRowHandle
            viewInvoices.TopRowIndex = iTopRowIndex
        End If
    End Sub

    Private Sub mnuInvoicesShowBooking_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesShowBooking.ItemClick
        Dim iBkNo, iTopRowIndex, iFocusedRowHandle As Integer

        ' Same flow as Modify, but without a rights check at this level; fn_modify_booking decides
        ' the dialog result.
        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        iBkNo = viewInvoices.GetFocusedRowCellValue("bk_no")
        If fn_modify_booking(iBkNo) = Windows.Forms.DialogResult.OK Then
            iTopRowIndex = viewInvoices.TopRowIndex
            iFocusedRowHandle = viewInvoices.FocusedRowHandle
            pr_populate_invoices()
            viewInvoices.FocusedRowHandle = iFocusedRowHandle
            viewInvoices.TopRowIndex = iTopRowIndex
        End If
    End Sub

    Private Sub mnuInvoicesShowCustomer_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesShowCustomer.ItemClick
        Dim iCustNo As Integer

        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub
        iCustNo = viewInvoices.GetFocusedRowCellValue("cust_no")
        ' The result is not used and the grid is not reloaded, so customer changes show only after
        ' the next populate.
        If frmXCustomer.ShowDialog("Modify", iCustNo) = Windows.Forms.DialogResult.OK Then
            ' do nothing for now
        End If
    End Sub

    Private Sub mnuInvoicesShowInvoice_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesShowInvoice.ItemClick
        ' Shares the Modify path, including its rights check and reload.
        mnuInvoicesModify_Click(sender, Nothing)
    End Sub

    Private Sub mnuInvoicesPrintAck_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesPreviewAck.ItemClick
        Dim iBkNo, iCustNo As Integer

        ' Menus close before any check, so they also close when the action stops early;
        ' sMenuAction, set outside this code, picks how the report runs.
        e.Item.Manager.CloseMenus()
        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_ACK, True) = False Then Exit Sub
        iBkNo = viewInvoices.GetFocusedRowCellValue("bk_no")
        iCustNo = viewInvoices.GetFocusedRowCellValue("cust_no")
        pr_runreport_ack(iBkNo, iCustNo, sMenuAction)
    End Sub

    Private Sub mnuInvoicesPrintConf_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesPreviewConf.ItemClick
        Dim iBkNo, iCustNo As Integer

        e.Item.Manager.CloseMenus()
        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_BOOKINGS, True) = False Then Exit Sub
        iBkNo = viewInvoices.GetFocusedRowCellValue("bk_no")
        iCustNo = viewInvoices.GetFocusedRowCellValue("cust_no")
        pr_runreport_conf(iBkNo, iCustNo, sMenuAction)
    End Sub

    Private Sub mnuInvoicesPrintContract_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesPreviewContract.ItemClick
        Dim iBkNo, iCustNo As Integer

        e.Item.Manager.CloseMenus()
        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_CONTRACTS, True) = False Then Exit Sub
        iBkNo = viewInvoices.GetFocusedRowCellValue("bk_no")
        iCustNo = viewInvoices.GetFocusedRowCellValue("cust_no")
        pr_runreport_contract(iBkNo, iCustNo, sMenuAction)
    End Sub

    Private Sub mnuInvoicesPrintInv_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesPreviewInv.ItemClick
        Dim iBkNo, iCustNo As Integer
        Dim i As Integer
        Dim arSelectedRows As Integer()
        Dim sSQL As String

        e.Item.Manager.CloseMenus()
        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub
        ' One selected row prints through the single-invoice report using the focused row. Several
        ' rows build a clause for the batch report: bk_no 12, 15 and 20 give " and bk_no in
        ' (12,15,20) ".
        If viewInvoices.SelectedRowsCount = 1 Then
            iBkNo = viewInvoices.GetFocusedRowCellValue("bk_no")
            iCustNo = viewInvoices.GetFocusedRowCellValue("cust_no")
            pr_runreport_invoice(iBkNo, iCustNo, sMenuAction)
        Else
            arSelectedRows = viewInvoices.GetSelectedRows()
            sSQL = " and bk_no in ("
            For i = 0 To arSelectedRows.Length - 1
                ' The first value has no leading comma, so the list stays valid SQL.
                If i = 0 Then
                    sSQL = sSQL & viewInvoices.GetRowCellValue(arSelectedRows(i), "bk_no")
                Else
                    sSQL = sSQL & "," & viewInvoices.GetRowCellValue(arSelectedRows(i), "bk_no")
                End If
            Next i
            sSQL = sSQL & ") "
            ' Cancel stops before any report runs; the message shows the number of selected rows.
            If MsgBox("You have selected " & arSelectedRows.Length & " invoices." & vbNewLine & "Press OK to continue.", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation) = MsgBoxResult.Cancel Then Exit Sub
            pr_runreport_invoice_all(sSQL, sMenuAction)
        End If
    End Sub


    Private Sub mnuInvoicesRecur_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesRecur.ItemClick
        Dim iBkNo, iTopRowIndex, iFocusedRowHandle As Integer

        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub
        iBkNo = viewInvoices.GetFocusedRowCellValue("bk_no")
        ' Recurring setup uses the same edit right and the same reload-and-restore pattern as
        ' Modify.
        If frmXRecurring.ShowDialog(iBkNo) = Windows.Forms.DialogResult.OK Then
            iTopRowIndex = viewInvoices.TopRowIndex
            iFocusedRowHandle = viewInvoices.FocusedRowHandle
            pr_populate_invoices()
            viewInvoices.FocusedRowHandle = iFocusedRowHandle
            viewInvoices.TopRowIndex = iTopRowIndex
        End If
    End Sub

    Private Sub mnuInvoicesProperties_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesProperties.ItemClick
        Dim iBkNo As Integer

        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
        iBkNo = viewInvoices.GetFocusedRowCellValue("bk_no")
        ' The properties dialog result is ignored and the grid is not reloaded.
        frmXBkProp.ShowDialog(iBkNo)
    End Sub

    Private Sub mnuInvoicesSearch_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInvoicesSearch.GotFocus
        lblInvoicesSearch.Text = "Search " & sInvoicesSearch
        lblInvoicesSearch.Visible = True
        ' Any text starting with "Search" is treated as the placeholder and cleared, including a
        ' typed query that begins with that word. The clear happens while the colour is still
        ' gray, so it does not trigger a refilter.
        If Mid(mnuInvoicesSearch.Text, 1, 6) = "Search" Then mnuInvoicesSearch.Text = ""
        mnuInvoicesSearch.ForeColor = Color.Black
    End Sub

    Private Sub mnuInvoicesSearch_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInvoicesSearch.LostFocus
        If mnuInvoicesSearch.Text = "" Then
            mnuInvoicesSearch.ForeColor = Color.Gray
            mnuInvoicesSearch.Text = "Search " & sInvoicesSearch
            lblInvoicesSearch.Visible = False
        End If
    End Sub

    Private Sub mnuInvoicesSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInvoicesSearch.TextChanged
        pr_resize_search(mnuInvoicesSearch, Nothing)
        ' Only typed (black) text refilters; resizing happens for every change.
        If mnuInvoicesSearch.ForeColor = Color.Black Then pr_display_dgvinvoices()
    End Sub

    Private Sub cmbInvoicesType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInvoicesType.SelectedIndexChanged
        ' Changing the booking type reloads from the database without a reset, so typed search
        ' text is kept.
        pr_populate_invoices()
    End Sub

    Private Sub cmbInvoicesShow_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInvoicesShow.SelectedIndexChanged
        ' Changing the show option also reloads from the database without resetting the search
        ' text.
        pr_populate_invoices()
    End Sub

    Private Sub cmbInvoicesSearch_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbInvoicesSearch.SelectedIndexChanged
        sInvoicesSearch = CStr(cmbInvoicesSearch.SelectedItem)
        ' The field name comes from arInvoicesFields at the combo's index, so both must list
        ' fields in the same order.
        sInvoicesFieldName = CStr(arInvoicesFields(cmbInvoicesSearch.SelectedIndex))
        pr_populate_invoices()
        mnuInvoicesSearch.Focus()
        If sInvoicesSearch = "All" Then
            btnSearchInvoicesOptions.Enabled = False
        Else
            btnSearchInvoicesOptions.Enabled = True
        End If
    End Sub

    Private Sub btnSearchInvoicesOptions_Click(sender As System.Object, e As System.EventArgs) Handles btnSearchInvoicesOptions.Click
        ' The caption is the match mode passed to pr_search_filing; the grid refilters at once.
        If btnSearchInvoicesOptions.Text = "Search contains" Then btnSearchInvoicesOptions.Text = "Search starts" Else btnSearchInvoicesOptions.Text = "Search contains"
        pr_display_dgvinvoices()
    End Sub

#End Region

#Region "Ad Hoc Invoices"

    Private Sub pr_populate_adhocs(Optional ByVal bReset As Boolean = False)
        Dim oDataRead As OleDb.OleDbDataReader
        Dim sSQL As String
        Dim oSearchRecord As search.SearchRecord

        If bLoaded = False Then Exit Sub
        ' Same access, footer and cursor handling as pr_populate_invoices, but under the ad hoc
        ' view right.
        If fn_access_allowed(access_index.C_ACCESS_ADHOC_VIEW, False) = False Then
            gcAdhocs.Visible = False
            pr_access_denied(gcAdhocs)
            Exit Sub
        End If
        gcAdhocs.Visible = True
        viewAdhocs.OptionsView.ShowFooter = fn_access_allowed(access_index.C_ACCESS_DISPLAY_TOTALS, False)
        Me.Cursor = Cursors.WaitCursor
        ' Selects only status 'A' bookings with no booking-item join and no day/night filter.
        ' Dates, forename and paid amount are not read, so those SearchRecord fields keep their
        ' defaults. The empty bkno column is selected but not copied into the record.
        sSQL = "select distinct bk_no, '' as bkno, cust_no, cust_surname + ' (' + cust_title + ')' as cust_surname, " & _
        fn_iif("bk_inv_no=0", "''", "bk_inv_no") & " as bk_inv_no, bk_inv_date, "
        ' Uses the same gPrefs rules for the net and VAT columns as the invoices query, so both
        ' tabs show matching totals.
        If gPrefs(1) = "Y" Then
            If gPrefs(5) = "" Then
                sSQL = sSQL & "bk_net_amt+bk_extra_net_amt-bk_disc_total as bk_net_amt, bk_vat_amt+bk_extra_vat_amt-bk_disc_vat as bk_vat_amt, 0 as bk_vat2_amt, "
            Else
                sSQL = sSQL & "bk_net_amt+bk_extra_net_amt-bk_disc_total as bk_net_amt, bk_vat_amt+bk_extra_vat_amt-bk_disc_vat as bk_vat_amt, bk_vat2_amt+bk_extra_vat2_amt-bk_disc_vat2 as bk_vat2_amt, "
            End If
        Else
            sSQL = sSQL & "0 as bk_net_amt, 0 as bk_vat_amt, 0 as bk_vat2_amt, "
        End If
        sSQL = sSQL & "bk_gross_amt, bk_amt_outstanding "
        sSQL = sSQL & ",cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno "
        sSQL = sSQL & "from tblcustomer, tblbooking where cust_no=bk_cust_no and bk_status='A' "
        oDataRead = fn_select(sSQL)
        ' Clears the arRecords list shared with the invoices tab before filling it with ad hoc
        ' rows.
        arRecords.Clear()
        Do While oDataRead.Read = True
            oSearchRecord = New search.SearchRecord
            oSearchRecord.bk_no = CInt(oDataRead("bk_no"))
            oSearchRecord.cust_no = CInt(oDataRead("cust_no"))
            oSearchRecord.cust_surname = oDataRead("cust_surname")
            oSearchRecord.bk_inv_no = oDataRead("bk_inv_no")
            oSearchRecord.bk_inv_date = oDataRead("bk_inv_date")
            oSearchRecord.bk_gross_amt = oDataRead("bk_gross_amt")
            oSearchRecord.bk_net_amt = oDataRead("bk_net_amt")
            oSearchRecord.bk_vat_amt = oDataRead("bk_vat_amt")
            oSearchRecord.bk_vat2_amt = oDataRead("bk_vat2_amt")
            oSearchRecord.bk_amt_outstanding = oDataRead("bk_amt_outstanding")
            oSearchRecord.cust_telno_home = oDataRead("cust_telno_home")
            oSearchRecord.cust_telno_mobile = oDataRead("cust_telno_mobile")
            oSearchRecord.cust_telno_mobile2 = oDataRead("cust_telno_mobile2")
            oSearchRecord.cust_telno_work = oDataRead("cust_telno_work")
            oSearchRecord.cust_contact_name = oDataRead("cust_contact_name")
            oSearchRecord.cust_contact_telno = oDataRead("cust_contact_telno")
            oSearchRecord.cust_contact2_name = oDataRead("cust_contact2_name")
            oSearchRecord.cust_contact2_telno = oDataRead("cust_contact2_telno")
            oSearchRecord.whole_row()
            arRecords.Add(oSearchRecord)
        Loop
        oDataRead.Close()
        search.pr_search_setup(cmbAdhocsSearch, arAdhocsFields, viewAdhocs)
        ' As on the invoices tab, setting SelectedItem can raise cmbAdhocsSearch events that
        ' reload this tab.
        If sAdhocsSearch = "" Then cmbAdhocsSearch.SelectedItem = "Surname"
        If sAdhocsSearchOption <> "" Then btnSearchAdhocsOptions.Text = sAdhocsSearchOption
        If sAdhocsSearch = "All" Then btnSearchAdhocsOptions.Enabled = False
        If bReset = True Then
            mnuAdhocsSearch.ForeColor = Color.Gray
            mnuAdhocsSearch.Text = "Search " & sAdhocsSearch
        End If

        pr_display_dgvadhocs()
        Me.Cursor = Cursors.Default
        If viewAdhocs.RowCount > 10 Then pr_valid_key()
    End Sub

    Private Sub pr_display_dgvadhocs()
        ' Unlike the invoices display, no status filter or column filter-mode change is applied
        ' here.
        pr_search_filing(sAdhocsSearch, sAdhocsFieldName, mnuAdhocsSearch, btnSearchAdhocsOptions.Text)
        gcAdhocs.DataSource = Nothing
        gcAdhocs.DataSource = arSearch
        ssRows.Caption = "Rows: " & viewAdhocs.RowCount
    End Sub

    Private Sub viewAdhocs_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewAdhocs.RowClick
        ' A double click routes to mnuAdhocsModify_Click with no event arguments.
        If e.Clicks = 2 Then mnuAdhocsModify_Click(sender, Nothing)
    End Sub

#End Region


End Class
End Namespace
