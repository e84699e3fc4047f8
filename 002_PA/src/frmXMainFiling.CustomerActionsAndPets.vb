' Handles the customer and pet pages of the main filing form: statement previews, new bookings,
' anonymising and merging customers, adding, editing and removing pets, and the search boxes that
' filter each grid. Pet data is read by one joined query into arRecords, filtered through
' pr_search_filing, and bound to gcPets from arSearch; the customer grid is reloaded through
' pr_populate_customers. Most edit handlers check access, read keys from the focused row, run a
' dialog or SQL, and on success reload the grid while saving and restoring the top row and focused
' handle so the user keeps their place. Several dialogs are followed by a read of gParamKey to
' find the chosen or new record. Search boxes share one convention: gray text is the prompt and
' black text is a real query.
Imports System.Data.OleDb
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting

Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    'customers
    'pets

#Region "Customer Section"

    ''' <summary>
    ''' Previews a statement for the focused customer, with a date range that starts at the
    ''' customer's earliest booking invoice date and ends today.
    ''' </summary>
    Private Sub mnuCustomersPrintStatement_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomersPreviewStatement.ItemClick

        Dim cust_no As Integer
        Dim start_date As Date

        ' The menu is closed first so it is gone before any access message or the report preview
        ' appears.
        e.Item.Manager.CloseMenus()

        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_STATEMENT, True) = False Then Exit Sub

        cust_no = viewCustomers.GetFocusedRowCellValue("cust_no")

        ' MIN over no rows, or over only null dates, returns one row holding NULL, so the IsDBNull
        ' test leaves start_date as Nothing for a customer with no invoiced bookings; for a Date
        ' that is its default value, midnight on 1 January of year 1.
        Dim result As OleDbDataReader = fn_select("select min(bk_inv_date) from tblbooking where bk_cust_no=" & cust_no)
        start_date = Nothing
        If result.Read() Then
            If Not IsDBNull(result(0)) Then start_date = result(0)
        End If
        result.Close()

        pr_runreport_statement(cust_no, start_date, Today, sMenuAction)

    End Sub

    ''' <summary>
    ''' Shared body of the three customer Add Booking menus; sStatus goes to pr_booking unchanged
    ''' ("" from the plain menu, "P" provisional, "S" stand-by). Customer number 0 is passed when no
    ''' row is selected.
    ''' </summary>
    Private Sub pr_customers_booking_add(sStatus As String)

        Dim i As Integer
        Dim nTopRow, nHandle As Integer

        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub

        i = 0
        'get customer number from existing selected customer
        If viewCustomers.SelectedRowsCount > 0 Then
            i = viewCustomers.GetFocusedRowCellValue("cust_no")
        End If

        ' On OK the customer grid is reloaded and gParamKey is looked up as a cust_no; when no row
        ' matches, the saved focused handle and top row are put back so the view does not jump.
        If pr_booking("Add", "Boarding", -1, i, #1/1/1970#, #1/1/1970#, sStatus) = DialogResult.OK Then
            'added ok - refresh page
            nTopRow = viewCustomers.TopRowIndex
            nHandle = viewCustomers.FocusedRowHandle
            pr_populate_customers(False)
            'find row added
            If fn_find_row(viewCustomers, "cust_no", gParamKey) = False Then
                viewCustomers.FocusedRowHandle = nHandle
                viewCustomers.TopRowIndex = nTopRow
            End If
        End If

    End Sub
    Private Sub mnuCustomersAddBooking_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomersAddBooking.ItemClick
        pr_customers_booking_add("")
    End Sub
    Private Sub mnuCustomersAddProvisional_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomersAddProvisional.ItemClick
        pr_customers_booking_add("P")
    End Sub
    Private Sub mnuCustomersAddStandBy_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomersAddStandBy.ItemClick
        pr_customers_booking_add("S")
    End Sub
    ''' <summary>
    ''' Blanks a customer's personal fields and renames the surname to "_Anonymous_" followed by the
    ''' customer number, e.g. customer 42 becomes "_Anonymous_42".
    ''' </summary>
    Private Sub mnuCustomersAnonymous_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim sSurname As String
        Dim nTopRow, nHandle, nCust As Integer

        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub

        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub

        nCust = viewCustomers.GetFocusedRowCellValue("cust_no")
        sSurname = viewCustomers.GetFocusedRowCellValue("cust_surname")
        ' That same prefix marks a customer already anonymised, so a second run exits here before
        ' asking for confirmation.
        If Mid(sSurname, 1, 11) = "_Anonymous_" Then Exit Sub
        If MsgBox("Are you sure you want to remove personal details for this customer?" & vbCrLf & vbCrLf & "This includes: name, address, postcode, telephone, email, contacts" & vbCrLf & "and cannot be reversed!", vbYesNo + vbQuestion) = vbNo Then Exit Sub

        sSurname = "_Anonymous_" & nCust

        ' Both updates share one transaction so the customer row and the audit rows are renamed
        ' together; tblaudit holds its own copy of the surname, which would otherwise still show
        ' the old name.
        pr_begin_transaction()
        ' cust_anonymous_date records today's date, formatted for SQL by fn_SQLdate.
        fn_sql_write("update tblcustomer set " &
                     "cust_title=''" &
                        ", cust_forename=''" &
                        ", cust_surname='" & sSurname & "'" &
                        ", cust_addr1=''" &
                        ", cust_addr2=''" &
                        ", cust_addr2a=''" &
                        ", cust_addr2b=''" &
                        ", cust_addr3=''" &
                        ", cust_postcode=''" &
                        ", cust_email=''" &
                        ", cust_email2=''" &
                        ", cust_company_name=''" &
                        ", cust_warning=''" &
                        ", cust_notes=''" &
                        ", cust_telno_home=''" &
                        ", cust_telno_work=''" &
                        ", cust_telno_mobile=''" &
                        ", cust_telno_mobile2=''" &
                        ", cust_contact_name=''" &
                        ", cust_contact_telno=''" &
                        ", cust_contact2_name=''" &
                        ", cust_contact2_telno=''" &
                        ", cust_anonymous_date=" & fn_SQLdate(Today) &
                     " where cust_no=" & nCust)
        fn_sql_write("update tblaudit set aud_cust_surname='" & sSurname & "' where aud_cust_no=" & nCust)
        pr_commit_transaction()

        'refresh page
        nTopRow = viewCustomers.TopRowIndex
        nHandle = viewCustomers.FocusedRowHandle
        ' The customer keeps its number and stays in the grid, so the saved handle and top row put
        ' focus back on it as long as the row order is unchanged.
        pr_populate_customers(False)
        viewCustomers.FocusedRowHandle = nHandle
        viewCustomers.TopRowIndex = nTopRow

    End Sub

    ''' <summary>
    ''' Merges another customer into the focused one: the focused row (nNewCust) is kept, while the
    ''' customer picked in frmXCustList, read back from gParamKey, has its records moved across and
    ''' is then deleted.
    ''' </summary>
    Private Sub mnuCustomersMerge_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomersMerge.ItemClick

        Dim nTopRow, nHandle, nNewCust As Integer
        Dim sSurname, sNewSurname As String

        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub

        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub

        nNewCust = viewCustomers.GetFocusedRowCellValue("cust_no")
        sSurname = viewCustomers.GetFocusedRowCellValue("cust_surname")
        If MsgBox("Please select the customer record that you wish to merge with this one.", vbOKCancel) = vbCancel Then Exit Sub
        If frmXCustList.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Picking the same customer would move rows onto themselves and then delete the only
            ' record, so this exits quietly.
            If gParamKey = nNewCust Then Exit Sub
            'get new customer details
            Dim result As OleDbDataReader = fn_select("select cust_surname from tblcustomer where cust_no=" & gParamKey)
            result.Read()
            sNewSurname = result("cust_surname")
            result.Close()
            If MsgBox("Please confirm you wish to merge details from: " & vbCrLf & vbCrLf & sNewSurname & " (Cust ID = " & gParamKey & ")" & vbCrLf & "to" & vbCrLf & sSurname & " (Cust ID = " & nNewCust & ")" & vbCrLf & vbCrLf & "Merged details include bookings, pets, payments etc." & vbCrLf & "The customer record for Cust ID " & gParamKey & " will then be deleted.", vbOKCancel) = vbCancel Then Exit Sub
            'update customer switch
            Try
                ' Every child table is repointed before the customer row is deleted, all in one
                ' transaction, and any exception rolls the lot back. Example: merging 17 into 5
                ' moves bookings, pets, history, payments, stand-bys, audit rows, documents and
                ' scheduled tasks from 17 to 5, then deletes customer 17.
                pr_begin_transaction()
                fn_sql_write("update tblbooking set bk_cust_no=" & nNewCust & " where bk_cust_no=" & gParamKey)
                fn_sql_write("update tblpet set pet_cust_no=" & nNewCust & " where pet_cust_no=" & gParamKey)
                fn_sql_write("update tblhistory set hist_cust_no=" & nNewCust & " where hist_cust_no=" & gParamKey)
                fn_sql_write("update tblpayment set pay_cust_no=" & nNewCust & " where pay_cust_no=" & gParamKey)
                fn_sql_write("update tblstandby set sb_cust_no=" & nNewCust & " where sb_cust_no=" & gParamKey)
                ' Audit rows also take the kept customer's surname, with single quotes doubled so
                ' a surname containing an apostrophe stays valid SQL.
                fn_sql_write("update tblaudit set aud_cust_surname='" & Replace(sSurname, "'", "''") & "', aud_cust_no=" & nNewCust & " where aud_cust_no=" & gParamKey)
                fn_sql_write("update tblcustdocument set cd_cust_no=" & nNewCust & " where cd_cust_no=" & gParamKey)
                fn_sql_write("update tblscheduletask set tsk_cust_no=" & nNewCust & " where tsk_cust_no=" & gParamKey)
                fn_sql_write("delete from tblcustomer where cust_no=" & gParamKey)
                pr_commit_transaction()

                'refresh page
                nTopRow = viewCustomers.TopRowIndex
                nHandle = viewCustomers.FocusedRowHandle
                pr_populate_customers(False)
                'find merged row
                If fn_find_row(viewCustomers, "cust_no", nNewCust) = False Then
                    viewCustomers.FocusedRowHandle = nHandle
                    viewCustomers.TopRowIndex = nTopRow
                End If

            Catch ex As Exception
                pr_rollback_transaction()
                MsgBox("An error occurred merging customer records: " & vbCrLf & ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' When idle the box shows a gray "Search &lt;field&gt;" prompt; on focus the prompt moves to
    ''' the label and the box is emptied and turned black for typing.
    ''' </summary>
    Private Sub mnuCustomersSearch_GotFocus(sender As Object, e As EventArgs) Handles mnuCustomersSearch.GotFocus

        lblCustomersSearch.Text = "Search " & sCustomersSearch
        lblCustomersSearch.Visible = True
        ' Text is cleared while the box is still gray, so TextChanged ignores this change and the
        ' grid is not refiltered with an empty query.
        If Mid(mnuCustomersSearch.Text, 1, 6) = "Search" Then mnuCustomersSearch.Text = ""
        mnuCustomersSearch.ForeColor = Color.Black

    End Sub
    ''' <summary>
    ''' Only an empty box gets the prompt back; a real query stays in place and keeps the grid
    ''' filtered.
    ''' </summary>
    Private Sub mnuCustomersSearch_LostFocus(sender As Object, e As EventArgs) Handles mnuCustomersSearch.LostFocus

        If mnuCustomersSearch.Text = "" Then
            ' Gray is set before the prompt text is written, so TextChanged sees gray and does not
            ' treat "Search ..." as a query.
            mnuCustomersSearch.ForeColor = Color.Gray
            mnuCustomersSearch.Text = "Search " & sCustomersSearch
            lblCustomersSearch.Visible = False
        End If

    End Sub
    Private Sub mnuCustomersSearch_TextChanged(sender As Object, e As EventArgs) Handles mnuCustomersSearch.TextChanged

        ' pr_resize_search runs on every change, whether prompt or typed text.
        pr_resize_search(mnuCustomersSearch, Nothing)

        'only update grid if user is typing and not prompt text
        If mnuCustomersSearch.ForeColor = Color.Black Then pr_display_dgvcustomers()

    End Sub
    ''' <summary>
    ''' arCustomersFields is indexed by the combo's SelectedIndex, so its entries must stay in the
    ''' same order as the combo items.
    ''' </summary>
    Private Sub cmbCustomersSearch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCustomersSearch.SelectedIndexChanged

        sCustomersSearch = cmbCustomersSearch.SelectedItem
        sCustomersFieldName = arCustomersFields(cmbCustomersSearch.SelectedIndex)
        ' Reloads the grid for the new field, then returns focus to the search box, which clears
        ' the prompt through the GotFocus handler.
        pr_populate_customers(False)
        mnuCustomersSearch.Focus()
        ' The match-mode toggle is disabled while "All" is chosen and enabled for any other field.
        If sCustomersSearch = "All" Then
            btnSearchCustomersOptions.Enabled = False
        Else
            btnSearchCustomersOptions.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' The button text is itself the match mode: it flips between "Search contains" and "Search
    ''' starts", and that text is what gets passed to the filter, as pr_display_dgvpets shows for
    ''' pets.
    ''' </summary>
    Private Sub btnSearchCustomersOptions_Click(sender As Object, e As EventArgs) Handles btnSearchCustomersOptions.Click

        If btnSearchCustomersOptions.Text = "Search contains" Then
            btnSearchCustomersOptions.Text = "Search starts"
        Else
            btnSearchCustomersOptions.Text = "Search contains"
        End If

        pr_display_dgvcustomers()

    End Sub
#End Region

#Region "Pets Section"

    ''' <summary>
    ''' Reloads the whole pet list from the database into arRecords, then reapplies the current
    ''' search so gcPets shows the filtered result; bReset also puts the gray prompt back in the
    ''' search box. Nothing happens until bLoaded is set.
    ''' </summary>
    Private Sub pr_populate_pets(Optional bReset As Boolean = False)

        If bLoaded = False Then Exit Sub

        ' Without view rights the grid is hidden and handed to pr_access_denied instead of being
        ' filled.
        If fn_access_allowed(access_index.C_ACCESS_PETS_VIEW, False) = False Then
            'remove old data from job grid
            gcPets.Visible = False
            pr_access_denied(gcPets)

        Else
            gcPets.Visible = True

            Cursor = Cursors.WaitCursor
            ' The inner query joins each pet to its customer, species and breed; the outer left
            ' join adds the vet practice, so pets with no matching vet still appear with a null
            ' practice name. Surname is built as surname plus title in brackets, and pet_isolate
            ' becomes "Yes" or an empty string through fn_iif.
            Dim result As OleDbDataReader = fn_select("select a.*, v.vet_practice_name from " &
            "(select pet_no, cust_no, cust_surname + ' (' + cust_title + ')' as cust_surname, pet_name, pet_sex, spec_desc, breed_desc, pet_dob, " &
            fn_iif("pet_isolate='Y'", "'Yes'", "''") & " as pet_isolate, pet_microchip, pet_notes, pet_warning, pet_deceased, cust_status, cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno, " &
            "pet_custom1,pet_custom2,pet_custom3,pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9, " &
            "pet_vet_no from tblcustomer, tblpet p, tblbreed, tblspecies where pet_spec_no = spec_no and pet_breed_no = breed_no and pet_cust_no = cust_no) a left outer join tblvet v on a.pet_vet_no = v.vet_no ")
            ' Clearing arRecords first makes each call a full reload rather than an append.
            arRecords.Clear()

            While result.Read()

                Dim obj As New search.SearchRecord
                obj.cust_no = result("cust_no")
                obj.cust_surname = result("cust_surname")
                obj.pet_no = result("pet_no")
                ' The sex is appended for display, e.g. a pet named Rex with sex M shows as "Rex
                ' (M)".
                obj.pet_name = result("pet_name") & " (" & result("pet_sex") & ")"
                obj.spec_desc = result("spec_desc")
                obj.breed_desc = result("breed_desc")
                obj.pet_dob = result("pet_dob")
                obj.pet_isolate = result("pet_isolate")
                obj.pet_microchip = result("pet_microchip")
                obj.pet_notes = result("pet_notes")
                obj.pet_warning = result("pet_warning")
                obj.pet_deceased = result("pet_deceased")
                obj.cust_status = result("cust_status")
                obj.cust_telno_home = result("cust_telno_home")
                obj.cust_telno_mobile = result("cust_telno_mobile")
                obj.cust_telno_mobile2 = result("cust_telno_mobile2")
                obj.cust_telno_work = result("cust_telno_work")
                obj.cust_contact_name = result("cust_contact_name")
                obj.cust_contact_telno = result("cust_contact_telno")
                obj.cust_contact2_name = result("cust_contact2_name")
                obj.cust_contact2_telno = result("cust_contact2_telno")
                ' fn_pet_age derives the age from the same date of birth.
                obj.pet_age = fn_pet_age(result("pet_dob"))
                ' Null practice names from the left join become an empty string here.
                obj.vet_practice_name = IIf(IsDBNull(result("vet_practice_name")), "", result("vet_practice_name"))
                obj.vet_no = result("pet_vet_no")
                ' Each custom field is copied only when its gPrefs flag holds "Y"; otherwise that
                ' property is left unset on the record.
                If gPrefs(241) = "Y" Then obj.pet_custom1 = result("pet_custom1")
                If gPrefs(243) = "Y" Then obj.pet_custom2 = result("pet_custom2")
                If gPrefs(245) = "Y" Then obj.pet_custom3 = result("pet_custom3")
                If gPrefs(247) = "Y" Then obj.pet_custom4 = result("pet_custom4")
                If gPrefs(249) = "Y" Then obj.pet_custom5 = result("pet_custom5")
                If gPrefs(251) = "Y" Then obj.pet_custom6 = result("pet_custom6")
                If gPrefs(253) = "Y" Then obj.pet_custom7 = result("pet_custom7")
                If gPrefs(255) = "Y" Then obj.pet_custom8 = result("pet_custom8")
                If gPrefs(257) = "Y" Then obj.pet_custom9 = result("pet_custom9")
                ' whole_row is called after every field is set, so it works on the finished record
                ' before it is added.
                obj.whole_row()
                arRecords.Add(obj)

            End While
            result.Close()

            'clear custom columns
            pr_pet_custom_columns(viewPets)

            ' When no search field has been chosen yet the default is Surname, and a saved match
            ' mode is put back on the options button.
            pr_search_setup(cmbPetsSearch, arPetsFields, viewPets)
            If sPetsSearch = "" Then cmbPetsSearch.SelectedItem = "Surname"
            If sPetsSearchOption <> "" Then btnSearchPetsOptions.Text = sPetsSearchOption
            If sPetsSearch = "All" Then btnSearchPetsOptions.Enabled = False
            ' On reset the box shows the gray prompt for the current field instead of the last
            ' query.
            If bReset Then
                mnuPetsSearch.ForeColor = Color.Gray
                mnuPetsSearch.Text = "Search " & sPetsSearch
            End If
            pr_display_dgvpets()

            Cursor = Cursors.Default

            ' Runs after the filtered rows are bound, so RowCount here counts rows left by the
            ' search, and pr_valid_key is called only when more than ten remain.
            If viewPets.RowCount > 10 Then pr_valid_key()

        End If

    End Sub

    ''' <summary>
    ''' Filters arRecords using the chosen field, the typed text and the match mode, then rebinds
    ''' the grid to arSearch and updates the row count on the status bar.
    ''' </summary>
    Private Sub pr_display_dgvpets()

        'populate search grid with filter criteria
        pr_search_filing(sPetsSearch, sPetsFieldName, mnuPetsSearch, btnSearchPetsOptions.Text)

        ' Clearing DataSource before assigning arSearch makes the grid drop its old binding and
        ' read the list afresh.
        gcPets.DataSource = Nothing
        gcPets.DataSource = arSearch
        ' RowCount is read after binding, so the caption shows the filtered count.
        ssRows.Caption = "Rows: " & viewPets.RowCount

    End Sub
    ''' <summary>
    ''' Strikes out the row when the pet is deceased, or when its customer's status is "H"; the
    ''' check runs for every cell, so every column of that row is struck out.
    ''' </summary>
    Private Sub viewPets_CustomDrawCell(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewPets.CustomDrawCell

        'strikeout deceased pet
        If viewPets.GetRowCellValue(e.RowHandle, "pet_deceased") = "Y" Then
            e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Strikeout)
        Else
            'strikeout customer if marked as deceased
            If viewPets.GetRowCellValue(e.RowHandle, "cust_status") = "H" Then e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Strikeout)
        End If

        ' A date of birth of 1970-01-01 is shown as a blank cell.
        If e.Column.FieldName = "pet_dob" Then
            If e.CellValue = "1970-01-01" Then e.DisplayText = ""
        End If

    End Sub
    Private Sub viewPets_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewPets.RowClick
        ' A double-click does the same as the Modify menu command.
        If e.Clicks = 2 Then
            'Modify pet details
            mnuPetsModify_Click(sender, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Adding a pet takes two dialogs: the customer list leaves the chosen customer in gParamKey,
    ''' which is passed to the pet dialog; after OK the grid is reloaded and gParamKey is then
    ''' looked up as a pet_no, with the old focus and scroll position restored if nothing matches.
    ''' </summary>
    Private Sub mnuPetsAdd_Click(sender As System.Object, e As System.EventArgs) Handles mnuPetsAdd.ItemClick

        Dim nTopRow, nHandle As Integer

        If fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) = False Then Exit Sub

        If frmXCustList.ShowDialog = Windows.Forms.DialogResult.OK Then
            'find selected customer
            If frmXPetDetails.ShowDialog("Add", gParamKey) = Windows.Forms.DialogResult.OK Then
                'added ok - refresh page

                nTopRow = viewPets.TopRowIndex
                nHandle = viewPets.FocusedRowHandle
                pr_populate_pets(False)
                'find row added
                If fn_find_row(viewPets, "pet_no", gParamKey) = False Then
                    viewPets.FocusedRowHandle = nHandle
                    viewPets.TopRowIndex = nTopRow
                End If

            End If
        End If

    End Sub
    ''' <summary>
    ''' Customer and pet numbers both come from the focused row; after a successful edit the grid is
    ''' reloaded and the same row handle and top row are restored, which keeps the user's place when
    ''' the row order is unchanged.
    ''' </summary>
    Private Sub mnuPetsModify_Click(sender As System.Object, e As System.EventArgs) Handles mnuPetsModify.ItemClick

        Dim nTopRow, nHandle, nCust, nPet As Integer

        If viewPets.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) = False Then Exit Sub

        nCust = viewPets.GetFocusedRowCellValue("cust_no")
        nPet = viewPets.GetFocusedRowCellValue("pet_no")

        If frmXPetDetails.ShowDialog("Modify", nCust, nPet) = Windows.Forms.DialogResult.OK Then
            'modified ok - refresh page
            nTopRow = viewPets.TopRowIndex
            nHandle = viewPets.FocusedRowHandle
            pr_populate_pets(False)
            viewPets.FocusedRowHandle = nHandle
            viewPets.TopRowIndex = nTopRow
        End If

    End Sub
    Private Sub mnuPetsRemove_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPetsRemove.ItemClick

        Dim nTopRow, nHandle, i As Integer

        If viewPets.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_PETS_DELETE, True) = False Then Exit Sub

        i = viewPets.GetFocusedRowCellValue("pet_no")
        If fn_delete("tblpet", "pet_no", i) = DialogResult.OK Then
            'deleted ok - refresh page
            nTopRow = viewPets.TopRowIndex
            nHandle = viewPets.FocusedRowHandle
            pr_populate_pets(False)
            viewPets.FocusedRowHandle = nHandle
            viewPets.TopRowIndex = nTopRow
        End If

    End Sub
    ''' <summary>
    ''' Same flow as pr_customers_booking_add, but the customer comes from the focused pet row, and
    ''' after OK the old handle and scroll position are restored rather than searched for.
    ''' </summary>
    Private Sub pr_pets_booking_add(sStatus As String)

        Dim i As Integer
        Dim nTopRow, nHandle As Integer

        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub

        i = 0
        If viewPets.SelectedRowsCount > 0 Then
            i = viewPets.GetFocusedRowCellValue("cust_no")
        End If
        If pr_booking("Add", "Boarding", -1, i, #1/1/1970#, #1/1/1970#, sStatus) = DialogResult.OK Then
            'added ok - refresh page
            nTopRow = viewPets.TopRowIndex
            nHandle = viewPets.FocusedRowHandle
            pr_populate_pets(False)
            viewPets.FocusedRowHandle = nHandle
            viewPets.TopRowIndex = nTopRow
        End If

    End Sub
    Private Sub mnuPetsAddBooking_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPetsAddBooking.ItemClick
        pr_pets_booking_add("")
    End Sub
    Private Sub mnuPetsAddProvisional_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPetsAddProvisional.ItemClick
        pr_pets_booking_add("P")
    End Sub
    Private Sub mnuPetsAddStandBy_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPetsAddStandBy.ItemClick
        pr_pets_booking_add("S")
    End Sub
    ''' <summary>
    ''' Opens the focused pet's customer for editing; the pet grid is reloaded afterwards because it
    ''' shows the customer's surname, title, status and phone numbers.
    ''' </summary>
    Private Sub mnuPetsCustomer_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPetsCustomer.ItemClick

        Dim nTopRow, nHandle As Integer

        If viewPets.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub

        If frmXCustomer.ShowDialog("Modify", CInt(viewPets.GetFocusedRowCellValue("cust_no"))) = Windows.Forms.DialogResult.OK Then
            'modified ok - refresh page
            nTopRow = viewPets.TopRowIndex
            nHandle = viewPets.FocusedRowHandle
            pr_populate_pets(False)
            viewPets.FocusedRowHandle = nHandle
            viewPets.TopRowIndex = nTopRow
        End If

    End Sub
    ''' <summary>
    ''' Same prompt pattern as the customer search box: the label takes over the "Search
    ''' &lt;field&gt;" prompt and the box is emptied before turning black for input.
    ''' </summary>
    Private Sub mnuPetsSearch_GotFocus(sender As Object, e As EventArgs) Handles mnuPetsSearch.GotFocus

        lblPetsSearch.Text = "Search " & sPetsSearch
        lblPetsSearch.Visible = True
        If Mid(mnuPetsSearch.Text, 1, 6) = "Search" Then mnuPetsSearch.Text = ""
        mnuPetsSearch.ForeColor = Color.Black

    End Sub
#End Region

End Class
End Namespace
