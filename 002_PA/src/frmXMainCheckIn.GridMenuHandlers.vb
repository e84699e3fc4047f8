' Handles the check-in grid's events and menu commands: filtering rows through the search box,
' styling and captioning cells, showing a hovered row's contact details, and opening dialogs and
' reports for the focused booking. A typed search or a date or checkbox change either re-filters
' arCheckIn into arSearch through pr_display_msfg or reloads through pr_load_data. Each edit
' dialog that returns OK reloads through pr_load_data_with_focus. The search box shows a gray
' placeholder when empty, and its ForeColor is the state the handlers share: only black text
' counts as a real search. Most row commands first need a selected row and then a passing
' fn_access_allowed check, and read the booking, customer and pet numbers from the focused row.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo


Namespace PA
Partial Public Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub pr_display_msfg()

        ' The search text passed on is empty while the box shows its gray placeholder, so the
        ' placeholder words are never used as a filter; arSearch is then the array bound to the
        ' grid below.
        Call search.pr_search_cols(arCheckIn, arSearch, sSearch, sFieldName, IIf(mnuSearch.ForeColor = Color.Gray, "", mnuSearch.Text), btnSearchOptions.Text)

        ' Clearing the source first makes the grid drop its binding, so assigning the same
        ' arSearch object again still rebinds it and shows the new contents.
        gcCheckIn.DataSource = Nothing
        gcCheckIn.DataSource = arSearch

        ' RowCount is read after the rebind, so it counts the filtered rows; the contact caption
        ' is cleared because the row it described may have been filtered out.
        ssRows.Caption = "Rows: " & viewCheckIn.RowCount
        ssContact.Caption = ""

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub chkShow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShow.CheckedChanged
        Call pr_load_data()
    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuSearch_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.GotFocus

        lblSearch.Text = "Search " & sSearch
        lblSearch.Visible = True

        ' Any text whose first six characters are "Search" is cleared, not only the placeholder.
        If Mid(mnuSearch.Text, 1, 6) = "Search" Then
            mnuSearch.Text = ""
        End If

        ' Black is set after the text is cleared, so the TextChanged raised by clearing still sees
        ' gray and does not run a search for the empty box.
        mnuSearch.ForeColor = Color.Black

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuSearch_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.LostFocus

        ' IF SEARCH IS BLANK THEN SET DEFAULT TEXT
        If mnuSearch.Text = "" Then
            ' Gray is set before the placeholder text, so the TextChanged that the new text raises
            ' skips pr_display_msfg and the placeholder is not searched for.
            mnuSearch.ForeColor = Color.Gray
            mnuSearch.Text = "Search " & sSearch
            lblSearch.Visible = False
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.TextChanged

        Call common.pr_resize_search(mnuSearch, Nothing)
        ' Black marks text the user typed; gray placeholder changes only resize the box.
        If mnuSearch.ForeColor = Color.Black Then
            Call pr_display_msfg()
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub viewCheckIn_CustomRowCellEditForEditing(ByVal sender As Object,
                 ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewCheckIn.CustomRowCellEditForEditing
        ' Only the bk_status column swaps in the editStatus editor while editing; every other
        ' column keeps its default editor.
        If e.Column.FieldName = "bk_status" Then
            e.RepositoryItem = editStatus
        End If
    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub viewCheckIn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles viewCheckIn.MouseMove

        Dim str As String
        Dim strHome As String
        Dim strHandle As String

        ' With no rows there is nothing to describe, and the caption keeps its last value.
        If viewCheckIn.RowCount = 0 Then Exit Sub

        Dim hi As GridHitInfo = viewCheckIn.CalcHitInfo(e.Location)

        ' Outside a data row, such as over a header or empty space, the caption is left as it was
        ' rather than cleared.
        If Not hi Is Nothing AndAlso hi.InRow Then

            str = ""
            ssContact.Caption = ""

            Dim RowHandle As Integer = hi.RowHandle

            ' strHome is reused for each phone number and then for each contact name; a field is
            ' added only when not empty, so a row with only a work number gives "Contact: Work (…)
            ' ".
            strHome = viewCheckIn.GetRowCellValue(RowHandle, "cust_telno_home")
            If strHome <> "" Then
                str = str & "Home (" & strHome & ") "
            End If

            strHome = viewCheckIn.GetRowCellValue(RowHandle, "cust_telno_work")
            If strHome <> "" Then
                str = str & "Work (" & strHome & ") "
            End If

            strHome = viewCheckIn.GetRowCellValue(RowHandle, "cust_telno_mobile")
            If strHome <> "" Then
                str = str & "Mobile 1 (" & strHome & ") "
            End If

            strHome = viewCheckIn.GetRowCellValue(RowHandle, "cust_telno_mobile2")
            If strHome <> "" Then
                str = str & "Mobile 2 (" & strHome & ") "
            End If

            ' A contact shows as name and number, name only or number only; when both are empty
            ' nothing is added. For example, name "Ann" with no number adds "Contact1 (Ann) ".
            strHome = viewCheckIn.GetRowCellValue(RowHandle, "cust_contact_name")
            strHandle = viewCheckIn.GetRowCellValue(RowHandle, "cust_contact_telno")
            If strHome <> "" And strHandle <> "" Then
                str = str & "Contact1 (" & strHome & " : " & strHandle & ") "
            End If
            If strHome <> "" And strHandle = "" Then
                str = str & "Contact1 (" & strHome & ") "
            End If
            If strHome = "" And strHandle <> "" Then
                str = str & "Contact1 (" & strHandle & ") "
            End If

            strHome = viewCheckIn.GetRowCellValue(RowHandle, "cust_contact2_name")
            strHandle = viewCheckIn.GetRowCellValue(RowHandle, "cust_contact2_telno")
            If strHome <> "" And strHandle <> "" Then
                str = str & "Contact2 (" & strHome & " : " & strHandle & ") "
            End If
            If strHome <> "" And strHandle = "" Then
                str = str & "Contact2 (" & strHome & ") "
            End If
            If strHome = "" And strHandle <> "" Then
                str = str & "Contact2 (" & strHandle & ") "
            End If

            ssContact.Caption = "Contact: " & str

        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub viewCheckIn_CustomDrawCell(ByVal sender As System.Object,
                                           ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewCheckIn.CustomDrawCell

        ' Only the shown text changes, not the cell value: "Y" shows as "Isolate" and any other
        ' value, including blank, shows as an empty cell.
        If e.Column.FieldName = "pet_isolate" Then
            If e.CellValue = "Y" Then
                e.DisplayText = "Isolate"
            Else
                e.DisplayText = ""
            End If
        ElseIf e.Column.FieldName = "bk_socialisation" Or e.Column.FieldName = "bk_facebook" Then
            If e.CellValue = "Y" Then
                e.DisplayText = "Yes"
            Else
                e.DisplayText = ""
            End If
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Shared ReadOnly cellStyleFonts As New Dictionary(Of String, Font)

    ''' <summary>
    ''' Friend Shared, so other code in the assembly can share the same cache through this function.
    ''' </summary>
    Friend Shared Function fn_cell_style_font(ByVal baseFont As Font, ByVal style As FontStyle) As Font
        ' The key leaves out the base font's own style because New Font(baseFont, style) takes its
        ' style only from the style argument, so bases differing only in style share one entry.
        Dim sKey As String = baseFont.Name & "|" & baseFont.Size & "|" & baseFont.Unit & "|" & baseFont.GdiCharSet & "|" & baseFont.GdiVerticalFont & "|" & style
        Dim f As Font = Nothing
        ' On a miss the font is built and stored under the key; later calls with the same
        ' attributes and style return that same instance.
        If Not cellStyleFonts.TryGetValue(sKey, f) Then
            f = New Font(baseFont, style)
            cellStyleFonts.Add(sKey, f)
        End If
        Return f
    End Function

    ''' <summary>
    ''' Rules run in order and each may overwrite Font, ForeColor or BackColor set by an earlier
    ''' one, so the later rules win: strikeout replaces bold, italic replaces strikeout, and the
    ''' checked-in colors replace red or blue text.
    ''' </summary>
    Private Sub viewCheckIn_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles viewCheckIn.RowCellStyle

        If e.Column.FieldName = "cust_surname" Then
            ' bk_new is read through its display text; "Y" marks the surname red, while "O" below
            ' marks both surname and pet name blue.
            If viewCheckIn.GetRowCellDisplayText(e.RowHandle, "bk_new") = "Y" Then
                ' Each rule below sets a Font made from the current appearance with one style, so
                ' only the last matching rule's style shows. For example, a new "Y" customer with
                ' status "C" ends up struck through, not bold.
                e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
                e.Appearance.ForeColor = Color.Red
            End If
        End If

        If (e.Column.FieldName = "cust_surname" Or e.Column.FieldName = "pet_name") Then
            If viewCheckIn.GetRowCellDisplayText(e.RowHandle, "bk_new") = "O" Then
                e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
                e.Appearance.ForeColor = Color.Blue
            End If
        End If

        If e.Column.FieldName = "inoculation" Then
            ' Any value other than exactly "OK", blank included, is flagged in red.
            If e.CellValue <> "OK" Then
                e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
                e.Appearance.ForeColor = Color.Red
            End If
        End If

        If e.Column.FieldName = "balance" Then
            ' Only a positive balance is flagged; zero and credit balances keep the default look.
            If e.CellValue > 0 Then
                e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
                e.Appearance.ForeColor = Color.Red
            End If
        End If

        If e.Column.FieldName = "pickup" Then
            If e.CellValue = "Yes" Then
                e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
                e.Appearance.ForeColor = Color.Red
            End If
        End If

        If e.Column.FieldName = "pet_isolate" Then
            ' Isolation cells are bold whatever their value, unless a later rule replaces the
            ' font.
            e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
        End If

        ' Status is read once and applies to every column of the row, not just the status cell.
        Dim Status As String = viewCheckIn.GetRowCellValue(e.RowHandle, "bk_status")

        ' The condition reduces to "status is C, N, P or S"; such rows are struck through in every
        ' column. Because each Font set here carries one style outright, this replaces any bold set above,
        ' and the italic rules below replace the strikeout.
        If Not (Status <> "C" And Status <> "N" And Status <> "P") Or Status = "S" Then
            e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Strikeout)
        End If

        ' The memo cell is flagged only when the row's bk_memo_flag_in is "Y"; for a
        ' struck-through row its bold replaces the strikeout in that cell.
        If e.Column.FieldName = "bk_memo" And viewCheckIn.GetRowCellValue(e.RowHandle, "bk_memo_flag_in") = "Y" Then
            e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.ForeColor = Color.Red
        End If

        ' do not color focus bar with highlight colors
        If Not viewCheckIn.FocusedRowHandle = e.RowHandle Then

            ' A non-empty check-in time marks the row as checked in; both back colors are set
            ' alike so the cell fills with one flat color, and the text turns black, replacing red
            ' or blue set above.
            If viewCheckIn.GetRowCellValue(e.RowHandle, "bi_checkin_time") <> "" Then
                e.Appearance.BackColor = colBgCheck
                e.Appearance.BackColor2 = colBgCheck
                e.Appearance.ForeColor = Color.Black
            End If

        End If

        ' On the Clubs tab, rows whose bk_no is -1 are shown in italic.
        If tabCheckIn.Visible Then
            If tabCheckIn.SelectedTabPage.Text = "Clubs" Then
                If viewCheckIn.GetRowCellValue(e.RowHandle, "bk_no") = -1 Then
                    e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Italic)
                End If
            End If
        End If

        ' Day bookings are italic in every column; as the last rule, this replaces any bold or
        ' strikeout set earlier.
        If viewCheckIn.GetRowCellValue(e.RowHandle, "bk_day") = "Y" Then
            e.Appearance.Font = fn_cell_style_font(e.Appearance.Font, FontStyle.Italic)
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub viewCheckIn_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewCheckIn.RowClick
        ' A double-click runs the same check-in as the menu item; passing Nothing as the event
        ' argument is possible because that handler never reads e.
        If e.Clicks = 2 Then Call mnuCheckIn_ItemClick(sender, Nothing)
    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub viewCheckIn_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles viewCheckIn.RowStyle

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub dtpCheckIn_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCheckIn.EditValueChanged
        Call pr_load_data()
    End Sub

    Private Sub dtpCheckIn_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpCheckIn.KeyUp

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuCheckIn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCheckIn.ItemClick

        Dim ibkNo As Integer
        Dim iCustno As Integer
        Dim iPetno As Integer
        Dim sStatus As String

        ' Needs a selected row and check-in access before anything is read from the focused row.
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_CHECKIN, True) Then Exit Sub

        ibkNo = viewCheckIn.GetFocusedRowCellValue("bk_no")
        iCustno = viewCheckIn.GetFocusedRowCellValue("cust_no")
        iPetno = viewCheckIn.GetFocusedRowCellValue("pet_no")
        sStatus = viewCheckIn.GetFocusedRowCellValue("bk_status")

        ' Only a status of "" or "V" can be checked in; any other status just shows the message
        ' and opens no dialog.
        If sStatus <> "" And sStatus <> "V" Then

            MsgBox("The booking must have a status of 'Booking' or 'Confirmed' before it is checked in.", MsgBoxStyle.Exclamation)

        Else

            ' On the Boarding tab, day bookings use frmXCheckIn2 with the picked date and this
            ' form's name, others use frmXCheckIn; every other tab always uses frmXCheckIn2.
            If tabCheckIn.SelectedTabPage.Text = "Boarding" Then
                If viewCheckIn.GetFocusedRowCellValue("bk_day") = "Y" Then
                    If frmXCheckIn2.ShowDialog(ibkNo, iCustno, iPetno, dtpCheckIn.DateTime, Me.Name) = System.Windows.Forms.DialogResult.OK Then
                        Call pr_load_data_with_focus()
                    End If
                Else
                    If frmXCheckIn.ShowDialog(ibkNo, iCustno, iPetno) = System.Windows.Forms.DialogResult.OK Then
                        Call pr_load_data_with_focus()
                    End If
                End If
            Else
                If frmXCheckIn2.ShowDialog(ibkNo, iCustno, iPetno, dtpCheckIn.DateTime, Me.Name) = System.Windows.Forms.DialogResult.OK Then
                    Call pr_load_data_with_focus()
                End If
            End If

        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuShowCustomer_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuShowCustomer.ItemClick

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_CUSTOMERS_EDIT, True) Then Exit Sub

        ' The customer dialog opens in "Modify" mode for the focused row's customer, and the grid
        ' reloads only when it returns OK.
        If frmXCustomer.ShowDialog("Modify", viewCheckIn.GetFocusedRowCellValue("cust_no")) = System.Windows.Forms.DialogResult.OK Then
            Call pr_load_data_with_focus()
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuShowPet_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuShowPet.ItemClick

        Dim iCustno As Integer
        Dim iPetno As Integer

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        ' Rows on the Events tab have no pet to open, so the command does nothing there.
        If tabCheckIn.SelectedTabPage.Text = "Events" Then Exit Sub
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub

        iCustno = viewCheckIn.GetFocusedRowCellValue("cust_no")
        iPetno = viewCheckIn.GetFocusedRowCellValue("pet_no")

        If frmXPetDetails.ShowDialog("Modify", iCustno, iPetno) = System.Windows.Forms.DialogResult.OK Then
            Call pr_load_data_with_focus()
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuShowInvoice_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuShowInvoice.ItemClick

        Dim ibkNo As Integer

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        ibkNo = viewCheckIn.GetFocusedRowCellValue("bk_no")

        ' Opens the focused booking's invoice with 0 as the third argument and reloads the grid on
        ' OK.
        If frmXInvoice.ShowDialog("Invoice", ibkNo, 0) = System.Windows.Forms.DialogResult.OK Then
            Call pr_load_data_with_focus()
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuReportCheckIn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewCheckIn.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_CHECK_IN, True) Then Exit Sub
        ' Menus are closed before the report runs so they do not stay open over the preview.
        e.Item.Manager.CloseMenus()
        Call reports.pr_runreport_checkin(dtpCheckIn.DateTime, tabCheckIn.SelectedTabPage.Text, sMenuAction)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuReportContractThis_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewContractThis.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_CONTRACTS, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        ' Menus close before the selection check, so with no row selected the command just closes
        ' them and does nothing more.
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        Call reports.pr_runreport_contract(viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), sMenuAction)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuReportContractAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewContractAll.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_CONTRACTS, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        ' The tab caption is mapped through fn_dbbktype to the booking type passed to the report,
        ' together with the picked date.
        Call reports.pr_runreport_contract_all(dtpCheckIn.DateTime, common.fn_dbbktype(tabCheckIn.SelectedTabPage.Text), sMenuAction)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuReportInvoiceThis_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewInvoiceThis.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_INVOICES, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        Call reports.pr_runreport_invoice(viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), sMenuAction)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuRuns_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRuns.ItemClick

        Dim ibkNo As Integer
        Dim i As Integer

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        ibkNo = viewCheckIn.GetFocusedRowCellValue("bk_no")
        ' The steps after the dialog take the booking number and pets from gBk, not from ibkNo, so
        ' this load has to come before them.
        Call common.pr_get_booking(ibkNo, -1)
        If frmXRun.ShowDialog("Runs") = System.Windows.Forms.DialogResult.OK Then

            ' NEED TO DELETE RUN OCCUPANCY FIRST AS THERE IS A KEY STORED ON THIS TABLE 
            Call common.fn_sql_write("delete from tblrunoccupancy where ro_bk_no=" & gBk.iBkNo)

            ' Run rows are inserted for each pet entry from index 0 to one below the array's upper
            ' bound.
            For i = 0 To UBound(gBk.aPets) - 1
                Call common.pr_insert_runs(gBk.iBkNo, gBk.aPets(i).iPetno)
            Next i

            ' The old run counts are deleted and rebuilt only after the occupancy rows are
            ' written.
            Call common.fn_sql_write("delete from tblbkrun where br_bk_no=" & gBk.iBkNo)
            Call common.pr_insert_runcount(gBk.iBkNo)
            ' Single quotes in the allocation are doubled so the SQL literal stays closed; for
            ' example O'Neil is written as O''Neil.
            Call common.fn_sql_write("update tblbooking set bk_alloc='" & Replace(gBk.sAlloc, "'", "''") & "' where bk_no=" & gBk.iBkNo)

            ' REFRESH MSFG WITH FOCUS ON SELECTED CUSTOMER
            pr_load_data_with_focus()

        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuPreviewInvoiceAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewInvoiceAll.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_INVOICES, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        Dim sWhere As String
        ' Picks invoices for bookings with status '', 'V' or 'O' that start on the picked date and
        ' match the tab's booking type; status 'O' is included here even though check-in allows
        ' only '' and 'V'.
        sWhere = "and bk_status in ('','V','O') " & _
                " and bk_start_date = " & common.fn_SQLdate(dtpCheckIn.DateTime) & _
                "  and bk_type='" & common.fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' "
        Call reports.pr_runreport_invoice_all(sWhere, sMenuAction)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuGoToCheckOut_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuGoToCheckOut.ItemClick

        Dim dtCheckOutDate As Date
        ' With no selection the check-out screen opens on today; otherwise it opens on the focused
        ' booking's check-out date.
        If viewCheckIn.SelectedRowsCount = 0 Then
            dtCheckOutDate = Today
        Else
            dtCheckOutDate = viewCheckIn.GetFocusedRowCellValue("bi_checkout_date")
        End If

        ' The check-out screen is activated first, then its date and its tab are set to match the
        ' tab open here.
        frmXMainMDI.checkout_ItemChanged()
        frmXMainCheckOut.dtpCheckIn.DateTime = dtCheckOutDate
        common.pr_set_tab_from_text(frmXMainCheckOut.tabCheckIn, tabCheckIn.SelectedTabPage.Text)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuBookingRecur_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingRecur.ItemClick

        Dim ibkNo As Integer
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        ibkNo = viewCheckIn.GetFocusedRowCellValue("bk_no")
        ' After OK the grid reloads through pr_load_data, not pr_load_data_with_focus as the other
        ' dialogs use.
        If frmXRecurring.ShowDialog(ibkNo) = System.Windows.Forms.DialogResult.OK Then
            Call pr_load_data()
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuBookingProperties_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingProperties.ItemClick

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        ' The properties dialog gets the focused booking number, and the grid reloads with focus
        ' only on OK.
        If frmXBkProp.ShowDialog(viewCheckIn.GetFocusedRowCellValue("bk_no")) = System.Windows.Forms.DialogResult.OK Then
            Call pr_load_data_with_focus()
        End If

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuReportFeedChartThis_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewFeedChartThis.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_FEED_CHART, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        ' Runs the feed chart for the focused booking, customer and pet, with an empty string as
        ' the fourth argument.
        Call reports.pr_runreport_feed_chart(viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), "", sMenuAction)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuReportFeedChartAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewFeedChartAll.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_FEED_CHART, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        ' Covers every booking on the picked date for the current tab's booking type, not just the
        ' focused row.
        Call reports.pr_runreport_feed_chart_all(dtpCheckIn.DateTime, common.fn_dbbktype(tabCheckIn.SelectedTabPage.Text), sMenuAction)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuReportFeedChartExtThis_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewFeedChartExtThis.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_FEED_CHART_EXT, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        ' The extended feed chart takes the same focused booking, customer and pet, and an empty
        ' fourth argument, like the plain one.
        Call reports.pr_runreport_feed_chart_ext(viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), "", sMenuAction)

    End Sub

    ''------------------------------------------------------------------------------------------------------------------------------
    Private Sub mnuReportFeedChartExtAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewFeedChartExtAll.ItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_RPT_FEED_CHART_EXT, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        ' Like the plain all-bookings feed chart, it takes the picked date and the tab's booking
        ' type from fn_dbbktype.
        Call reports.pr_runreport_feed_chart_ext_all(dtpCheckIn.DateTime, common.fn_dbbktype(tabCheckIn.SelectedTabPage.Text), sMenuAction)

    End Sub

End Class
End Namespace
