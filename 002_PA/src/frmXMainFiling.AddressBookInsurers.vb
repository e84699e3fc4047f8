' Two grids on the filing form, the address book and the pet insurers, are run by two matching
' sets of routines. Each populate routine builds a SQL query that joins the address parts into one
' column, reads every row into the shared arRecords list and sets up its search combo. It then
' calls its display routine, which filters through pr_search_filing and rebinds the grid to
' arSearch. The Add, Modify and Remove handlers change data through a dialog or fn_delete, then
' repopulate and restore the grid's focus and scroll. Each search box shows gray "Search <field>"
' placeholder text, and filtering runs only while its text is black.
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing
Imports System.Windows.Forms

Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Does nothing until bLoaded is set. Passing bReset puts the search box back into its gray
    ''' placeholder state after the reload.
    ''' </summary>
    Private Sub pr_populate_address_book(Optional ByVal bReset As Boolean = False)
        'POPULATE GRID
        If bLoaded = False Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' Each fn_iif call gets a condition, the text to use when it holds, and the text
        ' otherwise. A ", " is put before an address part only when that part is non-empty and
        ' some earlier part is also non-empty. For example, addr1='', addr2='High St', addr2a='',
        ' addr2b='', addr3='Town' and postcode='AB1' give 'High St' + ', Town' + ' AB1' = "High
        ' St, Town AB1". The forename is appended only when it is non-empty.
        Dim SQL As String = "select abk_no" _
                         & ", abk_surname + " & fn_iif("abk_forename=''", "''", "' ,' + abk_forename") & " as abk_name" _
                         & ", abk_company_name, abk_telno_1, abk_telno_mobile, abk_telno_2" _
                         & ", abk_addr1 + " & fn_iif("abk_addr2 =''", "''", fn_iif("abk_addr1=''", "abk_addr2", "', ' + abk_addr2")) & " + " _
                                         & fn_iif("abk_addr2a=''", "''", fn_iif("abk_addr1='' and abk_addr2=''", "abk_addr2a", "', ' + abk_addr2a")) & " + " _
                                         & fn_iif("abk_addr2b=''", "''", fn_iif("abk_addr1='' and abk_addr2='' and abk_addr2a=''", "abk_addr2b", "', ' + abk_addr2b")) & " + " _
                                         & fn_iif("abk_addr3 =''", "''", fn_iif("abk_addr1='' and abk_addr2='' and abk_addr2a='' and abk_addr2b=''", "abk_addr3", "', ' + abk_addr3")) & " + ' ' + abk_postcode as abk_addr" _
                         & ", abk_email, abk_notes" _
                & " from tbladdressbook "

        Dim dr As OleDbDataReader = fn_select(SQL)
        ' arRecords is also filled by pr_populate_insurers, so it holds only the rows of whichever
        ' grid was loaded last.
        arRecords.Clear()

        Dim o As New SearchRecord
        While dr.Read
            o.abk_no = dr("abk_no")
            o.abk_name = dr("abk_name")
            o.abk_company_name = dr("abk_company_name")
            o.abk_addr = dr("abk_addr")
            o.abk_telno_1 = dr("abk_telno_1")
            o.abk_telno_mobile = dr("abk_telno_mobile")
            o.abk_telno_2 = dr("abk_telno_2")
            o.abk_email = dr("abk_email")
            o.abk_notes = dr("abk_notes")

            o.whole_row()
            arRecords.Add(o)
            ' A new instance is created after each Add so that each stored entry has its own
            ' object and the next row is not written into the one just added.
            o = New SearchRecord
        End While
        ' The reader is closed before the search setup below, because that setup can lead to this
        ' routine being entered again.
        dr.Close()

        pr_search_setup(cmbAddrSearch, arAddrFields, viewAddress)
        ' When no field has been chosen yet, this selects the first one. The index change may
        ' raise cmbAddrSearch_SelectedIndexChanged, which calls this routine again.
        If sAddrSearch = "" Then cmbAddrSearch.SelectedIndex = 0
        If Not sAddrSearchOption = "" Then btnSearchAddressOptions.Text = sAddrSearchOption
        ' This only disables the contains/starts toggle. It is enabled again in
        ' cmbAddrSearch_SelectedIndexChanged.
        If sAddrSearch = "All" Then btnSearchAddressOptions.Enabled = False

        If bReset Then
            mnuAddrSearch.ForeColor = Color.Gray
            mnuAddrSearch.Text = "Search " & sAddrSearch
        End If

        pr_display_dgvaddr()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The grid's DataSource is set to Nothing before arSearch is assigned, so the grid rebinds
    ''' even when arSearch is the same list object. The row count is read after binding, so it shows
    ''' the filtered count.
    ''' </summary>
    Private Sub pr_display_dgvaddr()
        pr_search_filing(sAddrSearch, sAddrFieldName, mnuAddrSearch, btnSearchAddressOptions.Text)
        gcAddress.DataSource = Nothing
        gcAddress.DataSource = arSearch
        ssRows.Caption = "Rows: " & viewAddress.RowCount
    End Sub

    Private Sub viewAddress_RowClick(ByVal sender As Object, ByVal e As RowClickEventArgs) Handles viewAddress.RowClick
        If e.Clicks = 2 Then mnuAddrModify_Click(sender, Nothing)  'double-click
    End Sub

    ''' <summary>
    ''' After a successful add, fn_find_row tries to focus the record whose key is in gParamKey. If
    ''' that row is not found, for example because the current search filters it out, the previous
    ''' focus and scroll position are restored instead.
    ''' </summary>
    Private Sub mnuAddrAdd_Click(sender As Object, e As EventArgs) Handles mnuAddrAdd.ItemClick
        If frmXAddressBook.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            Dim iTop As Integer = viewAddress.TopRowIndex
            Dim pr_rowindex As Integer = viewAddress.FocusedRowHandle
            pr_populate_address_book()
            If fn_find_row(viewAddress, "abk_no", gParamKey) = False Then
                viewAddress.FocusedRowHandle = pr_rowindex
                viewAddress.TopRowIndex = iTop
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing without a selected row. After the edit, the position is restored by row handle,
    ''' not by abk_no, so focus returns to the same grid position after the reload.
    ''' </summary>
    Private Sub mnuAddrModify_Click(sender As Object, e As EventArgs) Handles mnuAddrModify.ItemClick
        If viewAddress.SelectedRowsCount = 0 Then Exit Sub
        If frmXAddressBook.ShowDialog("Modify", viewAddress.GetFocusedRowCellValue("abk_no")) = Windows.Forms.DialogResult.OK Then
            Dim iTop As Integer = viewAddress.TopRowIndex
            Dim pr_rowindex As Integer = viewAddress.FocusedRowHandle
            pr_populate_address_book()
            viewAddress.FocusedRowHandle = pr_rowindex
            viewAddress.TopRowIndex = iTop
        End If
    End Sub

    ''' <summary>
    ''' The grid is reloaded only when fn_delete returns OK. The old row handle then points at the
    ''' row that moved into the deleted row's place.
    ''' </summary>
    Private Sub mnuAddrRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAddrRemove.ItemClick
        If viewAddress.SelectedRowsCount = 0 Then Exit Sub
        Dim iAddressNo As Integer = viewAddress.GetFocusedRowCellValue("abk_no")
        If Windows.Forms.DialogResult.OK = fn_delete("tbladdressbook", "abk_no", iAddressNo) Then
            Dim iTop As Integer = viewAddress.TopRowIndex
            Dim pr_rowindex As Integer = viewAddress.FocusedRowHandle
            pr_populate_address_book()
            viewAddress.FocusedRowHandle = pr_rowindex
            viewAddress.TopRowIndex = iTop
        End If
    End Sub

    ''' <summary>
    ''' Menus are closed first so they do not stay open over the report. Nothing is run when the
    ''' grid has no rows.
    ''' </summary>
    Private Sub mnuAddrPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAddrPreviewList.ItemClick
        e.Item.Manager.CloseMenus()
        If viewAddress.RowCount = 0 Then Exit Sub
        pr_runreport_address_book(sMenuAction)
    End Sub

    ''' <summary>
    ''' Clearing the placeholder raises TextChanged while the text is still gray, so no filter runs
    ''' then. The color turns black only afterwards.
    ''' </summary>
    Private Sub mnuAddrSearch_GotFocus(sender As Object, e As EventArgs) Handles mnuAddrSearch.GotFocus
        lblAddrSearch.Text = "Search " & sAddrSearch
        lblAddrSearch.Visible = True
        If Mid(mnuAddrSearch.Text, 1, 6) = "Search" Then mnuAddrSearch.Text = ""
        mnuAddrSearch.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The color is set to gray before the placeholder text is written, so the TextChanged that
    ''' follows does not filter on the placeholder.
    ''' </summary>
    Private Sub mnuAddrSearch_LostFocus(sender As Object, e As EventArgs) Handles mnuAddrSearch.LostFocus
        If mnuAddrSearch.Text = "" Then
            mnuAddrSearch.ForeColor = Color.Gray
            mnuAddrSearch.Text = "Search " & sAddrSearch
            lblAddrSearch.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Black text means the user typed it, so only then is the grid filtered. Gray placeholder
    ''' changes only resize the box.
    ''' </summary>
    Private Sub mnuAddrSearch_TextChanged(sender As Object, e As EventArgs) Handles mnuAddrSearch.TextChanged
        pr_resize_search(mnuAddrSearch, Nothing)
        If mnuAddrSearch.ForeColor = Color.Black Then pr_display_dgvaddr()
    End Sub

    ''' <summary>
    ''' arAddrFields runs parallel to the combo items, so the selected index picks the field name.
    ''' Focusing the search box afterwards fires GotFocus, which clears the placeholder.
    ''' </summary>
    Private Sub cmbAddrSearch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAddrSearch.SelectedIndexChanged
        sAddrSearch = cmbAddrSearch.SelectedItem
        sAddrFieldName = arAddrFields(cmbAddrSearch.SelectedIndex)
        pr_populate_address_book()
        mnuAddrSearch.Focus()
        If sAddrSearch = "All" Then btnSearchAddressOptions.Enabled = False Else btnSearchAddressOptions.Enabled = True
    End Sub

    ''' <summary>
    ''' The button's own caption is the search mode that pr_display_dgvaddr passes to
    ''' pr_search_filing.
    ''' </summary>
    Private Sub btnSearchAddressOptions_Click(sender As Object, e As EventArgs) Handles btnSearchAddressOptions.Click
        If btnSearchAddressOptions.Text = "Search contains" Then btnSearchAddressOptions.Text = "Search starts" Else btnSearchAddressOptions.Text = "Search contains"
        pr_display_dgvaddr()
    End Sub

    ''' <summary>
    ''' Mirrors pr_populate_address_book for tblpetinsurer. It also refills the shared arRecords
    ''' list.
    ''' </summary>
    Private Sub pr_populate_insurers(Optional ByVal bReset As Boolean = False)
        'POPULATE GRID
        If bLoaded = False Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' The address joining works as in the address book query. For example, pins_addr1='1
        ' Road', pins_addr2='', pins_addr2a='Area', pins_addr2b='', pins_addr3='' and
        ' pins_postcode='ZZ9' give "1 Road, Area ZZ9".
        Dim SQL As String = "select pins_no" _
                         & ", pins_name" _
                         & ", pins_addr1 + " & fn_iif("pins_addr2=''", "''", fn_iif("pins_addr1=''", "pins_addr2", "', ' + pins_addr2")) & " + " _
                                         & fn_iif("pins_addr2a=''", "''", fn_iif("pins_addr1='' and pins_addr2=''", "pins_addr2a", "', ' + pins_addr2a")) & " + " _
                                         & fn_iif("pins_addr2b=''", "''", fn_iif("pins_addr1='' and pins_addr2='' and pins_addr2a=''", "pins_addr2b", "', ' + pins_addr2b")) & " + " _
                                         & fn_iif("pins_addr3 =''", "''", fn_iif("pins_addr1='' and pins_addr2='' and pins_addr2a='' and pins_addr2b=''", "pins_addr3", "', ' + pins_addr3")) & " + ' ' + pins_postcode as pins_addr" _
                         & ", pins_telno_1" _
                         & ", pins_telno_2" _
                         & ", pins_notes " _
                & "from tblpetinsurer "
        Dim dr As OleDbDataReader = fn_select(SQL)
        arRecords.Clear()

        ' Each row gets its own instance, renewed after every Add.
        Dim o As New SearchRecord
        While dr.Read
            o.pins_no = dr("pins_no")
            o.pins_name = dr("pins_name")
            o.pins_addr = dr("pins_addr")
            o.pins_telno_1 = dr("pins_telno_1")
            o.pins_telno_2 = dr("pins_telno_2")
            o.pins_notes = dr("pins_notes")

            o.whole_row()
            arRecords.Add(o)
            o = New SearchRecord
        End While
        dr.Close()

        pr_search_setup(cmbInsurerSearch, arInsurerFields, viewInsurers)
        ' Setting the index may raise cmbInsurerSearch_SelectedIndexChanged, which calls this
        ' routine again.
        If sInsurerSearch = "" Then cmbInsurerSearch.SelectedIndex = 0
        If Not sInsurerSearchOption = "" Then btnSearchInsurersOptions.Text = sInsurerSearchOption
        If sInsurerSearch = "All" Then btnSearchInsurersOptions.Enabled = False

        If bReset Then
            mnuInsurerSearch.ForeColor = Color.Gray
            mnuInsurerSearch.Text = "Search " & sInsurerSearch
        End If

        pr_display_dgvinsurer()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The grid is cleared before arSearch is bound so that it picks up the new contents, and the
    ''' row count shows the filtered result.
    ''' </summary>
    Private Sub pr_display_dgvinsurer()
        pr_search_filing(sInsurerSearch, sInsurerFieldName, mnuInsurerSearch, btnSearchInsurersOptions.Text)
        gcInsurer.DataSource = Nothing
        gcInsurer.DataSource = arSearch
        ssRows.Caption = "Rows: " & viewInsurers.RowCount
    End Sub

    Private Sub viewInsurers_RowClick(ByVal sender As Object, ByVal e As RowClickEventArgs) Handles viewInsurers.RowClick
        If e.Clicks = 2 Then mnuInsurerModify_Click(sender, Nothing)  'double-click
    End Sub

    ''' <summary>
    ''' Tries to focus the newly added insurer by gParamKey, and falls back to the old focus and
    ''' scroll position when it is not found.
    ''' </summary>
    Private Sub mnuInsurerAdd_Click(sender As Object, e As EventArgs) Handles mnuInsurerAdd.ItemClick
        If frmXInsurerDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            Dim iTop As Integer = viewInsurers.TopRowIndex
            Dim pr_rowindex As Integer = viewInsurers.FocusedRowHandle
            pr_populate_insurers()
            If fn_find_row(viewInsurers, "pins_no", gParamKey) = False Then
                viewInsurers.FocusedRowHandle = pr_rowindex
                viewInsurers.TopRowIndex = iTop
            End If
        End If
    End Sub

    ''' <summary>
    ''' After the edit, the position is restored by row handle rather than by pins_no.
    ''' </summary>
    Private Sub mnuInsurerModify_Click(sender As Object, e As EventArgs) Handles mnuInsurerModify.ItemClick
        If viewInsurers.SelectedRowsCount = 0 Then Exit Sub
        If frmXInsurerDetail.ShowDialog("Modify", viewInsurers.GetFocusedRowCellValue("pins_no")) = Windows.Forms.DialogResult.OK Then
            Dim iTop As Integer = viewInsurers.TopRowIndex
            Dim pr_rowindex As Integer = viewInsurers.FocusedRowHandle
            pr_populate_insurers()
            viewInsurers.FocusedRowHandle = pr_rowindex
            viewInsurers.TopRowIndex = iTop
        End If
    End Sub

    ''' <summary>
    ''' The grid is reloaded only when fn_delete returns OK. The old handle then lands on the row
    ''' that follows the deleted one.
    ''' </summary>
    Private Sub mnuInsurerRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInsurerRemove.ItemClick
        If viewInsurers.SelectedRowsCount = 0 Then Exit Sub
        Dim iPetInsurerNo As Integer = viewInsurers.GetFocusedRowCellValue("pins_no")
        If Windows.Forms.DialogResult.OK = fn_delete("tblpetinsurer", "pins_no", iPetInsurerNo) Then
            Dim iTop As Integer = viewInsurers.TopRowIndex
            Dim pr_rowindex As Integer = viewInsurers.FocusedRowHandle
            pr_populate_insurers()
            viewInsurers.FocusedRowHandle = pr_rowindex
            viewInsurers.TopRowIndex = iTop
        End If
    End Sub


    ''' <summary>
    ''' The placeholder is cleared while the text is still gray so that no filter runs, then the
    ''' text is set to black for typing.
    ''' </summary>
    Private Sub mnuInsurerSearch_GotFocus(sender As Object, e As EventArgs) Handles mnuInsurerSearch.GotFocus
        lblInsurerSearch.Text = "Search " & sInsurerSearch
        lblInsurerSearch.Visible = True
        If Mid(mnuInsurerSearch.Text, 1, 6) = "Search" Then mnuInsurerSearch.Text = ""
        mnuInsurerSearch.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The color is set to gray before the placeholder text is written, so TextChanged skips the
    ''' filter.
    ''' </summary>
    Private Sub mnuInsurerSearch_LostFocus(sender As Object, e As EventArgs) Handles mnuInsurerSearch.LostFocus
        If mnuInsurerSearch.Text = "" Then
            mnuInsurerSearch.ForeColor = Color.Gray
            mnuInsurerSearch.Text = "Search " & sInsurerSearch
            lblInsurerSearch.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Filters only on black, user-typed text.
    ''' </summary>
    Private Sub mnuInsurerSearch_TextChanged(sender As Object, e As EventArgs) Handles mnuInsurerSearch.TextChanged
        pr_resize_search(mnuInsurerSearch, Nothing)
        If mnuInsurerSearch.ForeColor = Color.Black Then pr_display_dgvinsurer()
    End Sub

    ''' <summary>
    ''' arInsurerFields is indexed in step with the combo items. Focusing the search box clears its
    ''' placeholder through GotFocus.
    ''' </summary>
    Private Sub cmbInsurerSearch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbInsurerSearch.SelectedIndexChanged
        sInsurerSearch = cmbInsurerSearch.SelectedItem
        sInsurerFieldName = arInsurerFields(cmbInsurerSearch.SelectedIndex)
        pr_populate_insurers()
        mnuInsurerSearch.Focus()
        If sInsurerSearch = "All" Then btnSearchInsurersOptions.Enabled = False Else btnSearchInsurersOptions.Enabled = True
    End Sub

    ''' <summary>
    ''' Flips the caption between the two modes and refilters, since the caption is the mode passed
    ''' to pr_search_filing.
    ''' </summary>
    Private Sub btnSearchInsurersOptions_Click(sender As Object, e As EventArgs) Handles btnSearchInsurersOptions.Click
        If btnSearchInsurersOptions.Text = "Search contains" Then btnSearchInsurersOptions.Text = "Search starts" Else btnSearchInsurersOptions.Text = "Search contains"
        pr_display_dgvinsurer()
    End Sub

End Class
End Namespace
