' Loads customers with their living pets into the customers grid, filters that grid from the
' search box, and adds, edits and deletes customers from it. It also handles the search box, field
' combo and options button of the bookings grid. pr_populate_customers rebuilds arRecords from the
' database, and pr_display_dgvcustomers filters it into arSearch and binds that to the grid. The
' add, modify and delete handlers each call pr_populate_customers again after a change, then put
' back the scroll position and focused row they saved. Gray search-box text marks placeholder
' text, and black text marks a real search term.
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub mnuBookingsSearch_TextChanged(sender As Object, e As EventArgs) Handles mnuBookingsSearch.TextChanged
        ' The filter is applied only when the text is black, so setting the gray "Search ..."
        ' placeholder does not run a search.
        pr_resize_search(mnuBookingsSearch, Nothing)
        If mnuBookingsSearch.ForeColor = Color.Black Then
            pr_display_dgvbookings()
        End If
    End Sub

    Private Sub mnuBookingsProperties_Click(sender As Object, e As EventArgs) Handles mnuBookingsProperties.ItemClick
        ' Acts only when exactly one row is selected, and opens the properties dialog for the
        ' focused row's bk_no; the bookings are reloaded only if the dialog returns OK.
        If viewBookings.SelectedRowsCount = 1 Then
            If frmXBkProp.ShowDialog(CInt(viewBookings.GetFocusedRowCellValue("bk_no"))) = DialogResult.OK Then
                pr_populate_bookings(False)
            End If
        End If
    End Sub

    Private Sub cmbBookingsSearch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBookingsSearch.SelectedIndexChanged
        sBookingsSearch = cmbBookingsSearch.SelectedItem
        ' arBookingsFields is indexed in parallel with the combo items, so item n searches field
        ' n.
        sBookingsFieldName = arBookingsFields(cmbBookingsSearch.SelectedIndex)
        pr_populate_bookings(False)
        mnuBookingsSearch.Focus()
        ' When "All" fields are searched, the contains/starts option button is disabled.
        If sBookingsSearch = "All" Then
            btnSearchBookingsOptions.Enabled = False
        Else
            btnSearchBookingsOptions.Enabled = True
        End If
    End Sub

    Private Sub btnSearchBookingsOptions_Click(sender As Object, e As EventArgs) Handles btnSearchBookingsOptions.Click
        ' The button text itself holds the match mode, switching between "Search contains" and
        ' "Search starts", and the filter is reapplied with the new mode.
        If btnSearchBookingsOptions.Text = "Search contains" Then
            btnSearchBookingsOptions.Text = "Search starts"
        Else
            btnSearchBookingsOptions.Text = "Search contains"
        End If
        pr_display_dgvbookings()
    End Sub

    ''' <summary>
    ''' Rebuilds arRecords with one record per customer, then refreshes the search setup and the
    ''' filtered grid; bReset also restores the gray placeholder text in the search box.
    ''' </summary>
    Private Sub pr_populate_customers(Optional ByVal bReset As Boolean = False)
        ' Does nothing until bLoaded is True.
        If bLoaded = False Then Exit Sub

        ' Without view access the grid is hidden and the access-denied display is shown in its
        ' place, and nothing is loaded.
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_VIEW, False) = False Then
            gcCustomers.Visible = False
            pr_access_denied(gcCustomers)
        Else
            Dim i As Integer = 0
            Dim dr As OleDbDataReader
            gcCustomers.Visible = True
            ' -999 acts as a sentinel that matches no customer, so the first row read always
            ' starts a new record.
            Dim iCustNo As Integer = -999
            Dim cRec As search.SearchRecord
            Dim sSQL As String

            Me.Cursor = Cursors.WaitCursor

            ' The address parts are joined with ", " separators, and each part's comma is chosen
            ' from whether earlier parts are empty. For example, addr1 "", addr2 "Mill Lane",
            ' addr3 "Town" and empty addr2a/addr2b give "Mill Lane, Town". The pet join skips
            ' deceased pets and keeps customers with no pets, and ordering by cust_no puts each
            ' customer's rows next to each other.
            sSQL = "select * from (select cust_no, cust_title, cust_surname, cust_forename, cust_postcode, cust_telno_home," _
            & "cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno, cust_addr1 + " _
            & fn_iif("cust_addr2 =''", "''", fn_iif("cust_addr1=''", "cust_addr2", "', ' + cust_addr2")) _
            & " + " _
            & fn_iif("cust_addr2a=''", "''", fn_iif("cust_addr1='' and cust_addr2=''", "cust_addr2a", "', ' + cust_addr2a")) _
            & " + " _
            & fn_iif("cust_addr2b=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a=''", "cust_addr2b", "', ' + cust_addr2b")) _
            & " + " _
            & fn_iif("cust_addr3=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a='' and cust_addr2b=''", "cust_addr3", "', ' + cust_addr3")) _
            & " as cust_addr, cust_email, cust_email2, cust_src_no, cust_custom1,cust_custom2,cust_custom3,cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, pet_custom1,pet_custom2,pet_custom3,pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9, cust_warning, cust_status, cust_activity, pet_no, pet_name, pet_sex from tblcustomer left join tblpet on (tblpet.pet_cust_no = tblcustomer.cust_no and tblpet.pet_deceased <> 'Y') ) a left join tblsource on a.cust_src_no = tblsource.src_no order by cust_no"

            dr = fn_select(sSQL)

            arRecords.Clear()

            Do While dr.Read
                ' A change of cust_no starts a new record; further rows for the same customer are
                ' extra pets and are merged into cRec below.
                If dr("cust_no") <> iCustNo Then
                    cRec = New search.SearchRecord()
                    cRec.cust_no = dr("cust_no")
                    cRec.cust_title = dr("cust_title")
                    cRec.cust_surname = dr("cust_surname")
                    cRec.cust_forename = dr("cust_forename")
                    cRec.cust_postcode = dr("cust_postcode")
                    cRec.cust_addr = dr("cust_addr")
                    cRec.cust_email = dr("cust_email")
                    cRec.cust_email2 = dr("cust_email2")
                    cRec.cust_status = dr("cust_status")
                    cRec.cust_telno_home = dr("cust_telno_home")
                    cRec.cust_telno_mobile = dr("cust_telno_mobile")
                    cRec.cust_telno_mobile2 = dr("cust_telno_mobile2")
                    cRec.cust_telno_work = dr("cust_telno_work")
                    cRec.cust_contact_name = dr("cust_contact_name")
                    cRec.cust_contact_telno = dr("cust_contact_telno")
                    cRec.cust_contact2_name = dr("cust_contact2_name")
                    cRec.cust_contact2_telno = dr("cust_contact2_telno")
                    cRec.cust_warning = dr("cust_warning")
                    ' A null activity is stored as "00:00", which CustomDrawCell then shows as
                    ' blank.
                    cRec.cust_activity = IIf(IsDBNull(dr("cust_activity")), "00:00", dr("cust_activity"))
                    cRec.src_desc = IIf(IsDBNull(dr("src_desc")), "", dr("src_desc"))

                    ' A null pet_no comes from the left join for a customer with no living pets,
                    ' so pet_count stays 0.
                    If IsDBNull(dr("pet_no")) Then
                        cRec.pet_count = 0
                    Else
                        cRec.pet_count = 1
                        cRec.pet_no_list = dr("pet_no")
                        ' Each pet is shown as its name followed by its sex in brackets, for
                        ' example "Rex (M)".
                        cRec.pet_name = dr("pet_name") & " (" & dr("pet_sex") & ")"
                        ' Each pet custom field is copied only when its gPrefs flag is "Y"; the
                        ' flag indices match the ones used in the merge branch below.
                        If gPrefs(241) = "Y" Then cRec.pet_custom1 = dr("pet_custom1")
                        If gPrefs(243) = "Y" Then cRec.pet_custom2 = dr("pet_custom2")
                        If gPrefs(245) = "Y" Then cRec.pet_custom3 = dr("pet_custom3")
                        If gPrefs(247) = "Y" Then cRec.pet_custom4 = dr("pet_custom4")
                        If gPrefs(249) = "Y" Then cRec.pet_custom5 = dr("pet_custom5")
                        If gPrefs(251) = "Y" Then cRec.pet_custom6 = dr("pet_custom6")
                        If gPrefs(253) = "Y" Then cRec.pet_custom7 = dr("pet_custom7")
                        If gPrefs(255) = "Y" Then cRec.pet_custom8 = dr("pet_custom8")
                        If gPrefs(257) = "Y" Then cRec.pet_custom9 = dr("pet_custom9")
                    End If

                    ' Customer custom fields are gated by gPrefs flags in the same way, and they
                    ' are read once per customer.
                    If gPrefs(60) = "Y" Then cRec.cust_custom1 = dr("cust_custom1")
                    If gPrefs(62) = "Y" Then cRec.cust_custom2 = dr("cust_custom2")
                    If gPrefs(64) = "Y" Then cRec.cust_custom3 = dr("cust_custom3")
                    If gPrefs(220) = "Y" Then cRec.cust_custom4 = dr("cust_custom4")
                    If gPrefs(222) = "Y" Then cRec.cust_custom5 = dr("cust_custom5")
                    If gPrefs(224) = "Y" Then cRec.cust_custom6 = dr("cust_custom6")
                    If gPrefs(226) = "Y" Then cRec.cust_custom7 = dr("cust_custom7")
                    If gPrefs(228) = "Y" Then cRec.cust_custom8 = dr("cust_custom8")
                    If gPrefs(230) = "Y" Then cRec.cust_custom9 = dr("cust_custom9")

                    arRecords.Add(cRec)
                Else
                    ' Second and later pets are appended line by line. A customer with pets Rex
                    ' (M) and Tibby (F) ends with pet_count 2 and pet_name "Rex (M)" and "Tibby
                    ' (F)" on separate lines, and the pet numbers and enabled custom fields are
                    ' listed in the same order.
                    cRec.pet_no_list = cRec.pet_no_list & vbNewLine & dr("pet_no")
                    cRec.pet_name = cRec.pet_name & vbNewLine & dr("pet_name") & " (" & dr("pet_sex") & ")"
                    cRec.pet_count = cRec.pet_count + 1
                    If gPrefs(241) = "Y" Then cRec.pet_custom1 = cRec.pet_custom1 & vbNewLine & dr("pet_custom1")
                    If gPrefs(243) = "Y" Then cRec.pet_custom2 = cRec.pet_custom2 & vbNewLine & dr("pet_custom2")
                    If gPrefs(245) = "Y" Then cRec.pet_custom3 = cRec.pet_custom3 & vbNewLine & dr("pet_custom3")
                    If gPrefs(247) = "Y" Then cRec.pet_custom4 = cRec.pet_custom4 & vbNewLine & dr("pet_custom4")
                    If gPrefs(249) = "Y" Then cRec.pet_custom5 = cRec.pet_custom5 & vbNewLine & dr("pet_custom5")
                    If gPrefs(251) = "Y" Then cRec.pet_custom6 = cRec.pet_custom6 & vbNewLine & dr("pet_custom6")
                    If gPrefs(253) = "Y" Then cRec.pet_custom7 = cRec.pet_custom7 & vbNewLine & dr("pet_custom7")
                    If gPrefs(255) = "Y" Then cRec.pet_custom8 = cRec.pet_custom8 & vbNewLine & dr("pet_custom8")
                    If gPrefs(257) = "Y" Then cRec.pet_custom9 = cRec.pet_custom9 & vbNewLine & dr("pet_custom9")
                End If
                ' Remembers this row's customer so the next row can tell whether it continues the
                ' same customer.
                iCustNo = dr("cust_no")
            Loop
            dr.Close()

            ' Sets up the custom columns on the grid view before the data is bound.
            pr_cust_custom_columns(viewCustomers)
            pr_pet_custom_columns(viewCustomers)

            ' whole_row runs on each record only after every pet row has been merged, so it sees
            ' each customer's complete pet lists.
            For i = 0 To arRecords.Count - 1
                cRec = arRecords(i)
                cRec.whole_row()
            Next

            search.pr_search_setup(cmbCustomersSearch, arCustomersFields, viewCustomers)
            ' With no search field chosen yet, Surname is selected by default.
            If sCustomersSearch = "" Then cmbCustomersSearch.SelectedItem = "Surname"
            If sCustomersSearchOption <> "" Then btnSearchCustomersOptions.Text = sCustomersSearchOption
            If sCustomersSearch = "All" Then btnSearchCustomersOptions.Enabled = False
            ' The placeholder is set in gray so the TextChanged check does not treat it as a
            ' search term.
            If bReset Then
                mnuCustomersSearch.ForeColor = Color.Gray
                mnuCustomersSearch.Text = "Search " & sCustomersSearch
            End If
            pr_display_dgvcustomers()

            Me.Cursor = Cursors.Default

            ' pr_valid_key is called only when the filtered grid shows more than ten rows.
            If viewCustomers.RowCount > 10 Then pr_valid_key()

        End If
    End Sub

    ''' <summary>
    ''' pr_search_filing filters the records into arSearch using the chosen field, the box text and
    ''' the match mode in the button text; the row count in the status bar is then read from the
    ''' rebound view.
    ''' </summary>
    Private Sub pr_display_dgvcustomers()
        pr_search_filing(sCustomersSearch, sCustomersFieldName, mnuCustomersSearch, btnSearchCustomersOptions.Text)
        ' Setting the DataSource to Nothing first makes the grid rebind to arSearch even if the
        ' same list object is assigned again.
        gcCustomers.DataSource = Nothing
        gcCustomers.DataSource = arSearch
        ssRows.Caption = "Rows: " & viewCustomers.RowCount
    End Sub

    Private Sub viewCustomers_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles viewCustomers.CustomDrawCell
        ' Rows whose cust_status is "H" are drawn in strikeout in every column.
        If viewCustomers.GetRowCellValue(e.RowHandle, "cust_status") = "H" Then
            e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Strikeout)
        End If

        If e.Column.FieldName = "cust_activity" Then
            If e.CellValue = "00:00" Then
                e.DisplayText = ""
            End If
        End If
    End Sub

    Private Sub viewCustomers_RowClick(sender As Object, e As RowClickEventArgs) Handles viewCustomers.RowClick
        ' A double click opens the focused customer for editing, the same as the Modify menu item.
        If e.Clicks = 2 Then
            mnuCustomersModify_Click(sender, Nothing)
        End If
    End Sub

    Private Sub mnuCustomersAdd_Click(sender As Object, e As EventArgs) Handles mnuCustomersAdd.ItemClick
        Dim iTopIndex As Integer
        Dim iRowHandle As Integer

        ' Needs edit access. After a successful add, the grid tries to focus the row whose cust_no
        ' equals gParamKey; if no such row is found, the old focus and scroll position are
        ' restored.
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub
        If frmXCustomer.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            iTopIndex = viewCustomers.TopRowIndex
            iRowHandle = viewCustomers.FocusedRowHandle
            pr_populate_customers(False)
            If fn_find_row(viewCustomers, "cust_no", gParamKey) = False Then
                viewCustomers.FocusedRowHandle = iRowHandle
                viewCustomers.TopRowIndex = iTopIndex
            End If
        End If
    End Sub

    Private Sub mnuCustomersModify_Click(sender As Object, e As EventArgs) Handles mnuCustomersModify.ItemClick
        Dim iTopIndex As Integer
        Dim iRowHandle As Integer
        Dim iRecNo As Integer

        ' Works on the focused row, and needs at least one selected row and edit access.
        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub
        iRecNo = viewCustomers.GetFocusedRowCellValue("cust_no")
        If frmXCustomer.ShowDialog("Modify", CInt(viewCustomers.GetFocusedRowCellValue("cust_no"))) = Windows.Forms.DialogResult.OK Then
            iTopIndex = viewCustomers.TopRowIndex
            iRowHandle = viewCustomers.FocusedRowHandle
            ' After the reload, focus is restored by row position and not by cust_no, so a change
            ' in row order can move the focus to a different customer.
            pr_populate_customers(False)
            viewCustomers.FocusedRowHandle = iRowHandle
            viewCustomers.TopRowIndex = iTopIndex
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected customers together with their payments, bookings, pets and pet
    ''' inoculation rows in one transaction, after asking the user to confirm.
    ''' </summary>
    Private Sub mnuCustomersRemove_Click(sender As Object, e As EventArgs) Handles mnuCustomersRemove.ItemClick
        Dim iRecNo As Integer
        Dim aPets As New ArrayList
        Dim aBookings As New ArrayList
        Dim aAmounts As New ArrayList
        Dim aPayments As New ArrayList
        Dim aBkNos As New ArrayList
        Dim aTotals As New ArrayList
        Dim dr As OleDbDataReader
        Dim arDeleted As New ArrayList
        Dim arSelected() As Integer
        Dim i As Integer
        Dim iTopIndex As Integer
        Dim iRowHandle As Integer
        Dim ii As Integer

        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_DELETE, True) = False Then Exit Sub
        iRecNo = viewCustomers.GetFocusedRowCellValue("cust_no")
        ' With one row selected, the focused customer's pets, bookings and payments are counted
        ' for the warning; with several rows, only the number of selected rows is shown.
        If viewCustomers.SelectedRowsCount = 1 Then
            dr = fn_select("select pet_no from tblpet where pet_cust_no=" & iRecNo)
            Do While dr.Read
                aPets.Add(dr(0))
            Loop
            dr.Close()
            dr = fn_select("select bk_no, bk_gross_amt from tblbooking where bk_cust_no=" & iRecNo)
            Do While dr.Read
                aBookings.Add(dr(0))
                aAmounts.Add(dr(1))
            Loop
            dr.Close()
            dr = fn_select("select pay_no, pay_bk_no, pay_total from tblpayment where pay_cust_no=" & iRecNo)
            Do While dr.Read
                aPayments.Add(dr(0))
                aBkNos.Add(dr(1))
                aTotals.Add(dr(2))
            Loop
            dr.Close()
            ' Cancel leaves the method before any data is changed.
            If MsgBox("This customer has: " & vbNewLine & vbNewLine _
                      & vbTab & aPets.Count & " pet(s)" & vbNewLine _
                      & vbTab & aBookings.Count & " booking(s)" & vbNewLine _
                      & vbTab & aPayments.Count & " payment(s)" & vbNewLine & vbNewLine _
                      & "You are PERMANENTLY deleting this customer record." & vbNewLine _
                      & "Press 'OK' to delete all linked bookings, payments and pets.", vbOKCancel Or vbCritical Or vbQuestion) = vbCancel Then Exit Sub
            arDeleted.Add(iRecNo)
        Else
            ' GetSelectedRows returns row handles, which are turned into cust_no values here so
            ' the deletes do not depend on the grid.
            arSelected = viewCustomers.GetSelectedRows
            For ii = 0 To arSelected.Length - 1
                arDeleted.Add(viewCustomers.GetRowCellValue(arSelected(ii), "cust_no"))
            Next
            If MsgBox("You have selected " & arSelected.Length & " records to delete." & vbNewLine & "Press OK to confirm delete.", vbOKCancel Or vbCritical Or vbQuestion) = vbCancel Then Exit Sub
        End If

        ' Linked rows are fetched again for each customer, and the lists are cleared first,
        ' because they may still hold the counts from the single-customer warning or from the
        ' previous customer.
        pr_begin_transaction()
        For i = 0 To arDeleted.Count - 1
            iRecNo = arDeleted(i)
            dr = fn_select("select pet_no from tblpet where pet_cust_no=" & iRecNo)
            aPets.Clear()
            Do While dr.Read
                aPets.Add(dr(0))
            Loop
            dr.Close()
            dr = fn_select("select bk_no, bk_gross_amt from tblbooking where bk_cust_no=" & iRecNo)
            aBookings.Clear()
            aAmounts.Clear()
            Do While dr.Read
                aBookings.Add(dr(0))
                aAmounts.Add(dr(1))
            Loop
            dr.Close()
            dr = fn_select("select pay_no, pay_bk_no, pay_total from tblpayment where pay_cust_no=" & iRecNo)
            aPayments.Clear()
            aBkNos.Clear()
            aTotals.Clear()
            Do While dr.Read
                aPayments.Add(dr(0))
                aBkNos.Add(dr(1))
                aTotals.Add(dr(2))
            Loop
            dr.Close()

            ' Each payment gets an audit entry with its booking number and total before it is
            ' deleted.
            For ii = 0 To aPayments.Count - 1
                pr_audit(aBkNos(ii), "P", "D", aTotals(ii), CDate("1970-01-01"), CDate("1970-01-01"))
                fn_sql_write("delete from tblpayment where pay_no=" & aPayments(ii))
            Next
            ' Each booking is audited with its gross amount and then removed through
            ' pr_delete_booking.
            For ii = 0 To aBookings.Count - 1
                pr_audit(aBookings(ii), "B", "D", aAmounts(ii), CDate("1970-01-01"), CDate("1970-01-01"))
                pr_delete_booking(aBookings(ii))
            Next
            ' Inoculation rows are deleted before their pet, and all pets, bookings and payments
            ' before the customer row, so child rows are removed ahead of their parents.
            For ii = 0 To aPets.Count - 1
                fn_sql_write("delete from tblpetinnoculation where pi_pet_no=" & aPets(ii))
                fn_sql_write("delete from tblpet where pet_no = " & aPets(ii))
            Next
            fn_sql_write("delete from tblcustomer where cust_no=" & iRecNo)
        Next
        ' The grid is reloaded only after the commit, and it is restored by position like in
        ' Modify.
        pr_commit_transaction()
        iTopIndex = viewCustomers.TopRowIndex
        iRowHandle = viewCustomers.FocusedRowHandle
        pr_populate_customers(False)
        viewCustomers.FocusedRowHandle = iRowHandle
        viewCustomers.TopRowIndex = iTopIndex

    End Sub

End Class
End Namespace
