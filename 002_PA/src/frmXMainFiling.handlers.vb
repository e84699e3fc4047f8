Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Bookings tab"

    ' pet numbers of the focused booking, in the order of the pets in mnuBookingsShowPets
    Private aBookingsPetKeys() As String

    'reloads the bookings, keeping the focused row and the scroll position
    Private Sub pr_reload_bookings()
        Dim iTopRowIndex As Integer = viewBookings.TopRowIndex
        Dim iFocusedRowHandle As Integer = viewBookings.FocusedRowHandle
        pr_populate_bookings(False)
        viewBookings.FocusedRowHandle = iFocusedRowHandle
        viewBookings.TopRowIndex = iTopRowIndex
    End Sub

    Private Sub cmbBookingsType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBookingsType.SelectedIndexChanged
        pr_populate_bookings(False)
    End Sub

    Private Sub cmbBookingsShow_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBookingsShow.SelectedIndexChanged
        pr_populate_bookings(False)
    End Sub

    Private Sub pr_bookings_booking_add(sStatus As String)
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub
        ' The focused booking's customer is offered first.
        Dim iCustNo As Integer = 0
        If viewBookings.SelectedRowsCount > 0 Then iCustNo = viewBookings.GetFocusedRowCellValue("cust_no")
        If pr_booking("Add", CStr(cmbBookingsType.SelectedItem), -1, iCustNo, #1/1/1970#, #1/1/1970#, sStatus) = DialogResult.OK Then
            pr_reload_bookings()
        End If
    End Sub

    Private Sub mnuBookingsAddBooking_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsAddBooking.ItemClick
        pr_bookings_booking_add("")
    End Sub

    Private Sub mnuBookingsAddProvisional_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsAddProvisional.ItemClick
        pr_bookings_booking_add("P")
    End Sub

    Private Sub mnuBookingsAddStandBy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsAddStandBy.ItemClick
        pr_bookings_booking_add("S")
    End Sub

    Private Sub mnuBookingsModify_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsModify.ItemClick
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If fn_modify_booking(viewBookings.GetFocusedRowCellValue("bk_no")) = DialogResult.OK Then
            pr_reload_bookings()
        End If
    End Sub

    Private Sub mnuBookingsShowBooking_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsShowBooking.ItemClick
        mnuBookingsModify_ItemClick(sender, e)
    End Sub

    Private Sub viewBookings_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewBookings.RowClick
        ' A double click opens the booking, the same as Modify.
        If e.Clicks = 2 Then mnuBookingsModify_ItemClick(sender, Nothing)
    End Sub

    Private Sub mnuBookingsRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsRemove.ItemClick
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_DELETE, True) Then Exit Sub
        Dim iBookNo As Integer = viewBookings.GetFocusedRowCellValue("bk_no")
        Dim dateStart As Date
        Dim dateEnd As Date
        If MsgBox("If you prefer you can mark a booking as cancelled (or no-show) via the 'Status' column." _
                & ControlChars.NewLine _
                & "If you delete a booking then all its details are removed and cannot be undone." _
                            & ControlChars.NewLine & ControlChars.NewLine _
                            & "Are you sure you want to delete this booking?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) _
                            = MsgBoxResult.Yes Then
            Dim bOK As Boolean = fn_test_standbys(iBookNo, dateStart, dateEnd)
            If fn_check_and_delete_booking(iBookNo, CStr(cmbBookingsType.SelectedItem)) Then
                pr_reload_bookings()
                If bOK Then pr_ask_standbys(dateStart, dateEnd)
            End If
        End If
    End Sub

    Private Sub mnuBookingsShowCustomer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsShowCustomer.ItemClick
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub
        If frmXCustomer.ShowDialog("Modify", viewBookings.GetFocusedRowCellValue("cust_no")) = Windows.Forms.DialogResult.OK Then
            pr_reload_bookings()
        End If
    End Sub

    Private Sub mnuBookingsShowInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsShowInvoice.ItemClick
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub
        If frmXInvoice.ShowDialog("Invoice", viewBookings.GetFocusedRowCellValue("bk_no"), 0) = Windows.Forms.DialogResult.OK Then
            pr_reload_bookings()
        End If
    End Sub

    Private Sub mnuBookingsShow_Popup(sender As Object, e As EventArgs) Handles mnuBookingsShow.Popup
        ' The pets of the focused booking, one line each in pet_name and pet_no_list.
        mnuBookingsShowPets.Strings.Clear()
        aBookingsPetKeys = New String() {}
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        Dim sNames As String = viewBookings.GetFocusedRowCellValue("pet_name") & ""
        Dim sKeys As String = viewBookings.GetFocusedRowCellValue("pet_no_list") & ""
        If sKeys = "" Then Exit Sub
        aBookingsPetKeys = Split(sKeys, vbNewLine)
        Dim aNames() As String = Split(sNames, vbNewLine)
        For i As Integer = 0 To aBookingsPetKeys.Length - 1
            mnuBookingsShowPets.Strings.Add(IIf(i <= UBound(aNames), aNames(i), aBookingsPetKeys(i)))
        Next
    End Sub

    Private Sub mnuBookingsShowPets_ListItemClick(sender As Object, e As DevExpress.XtraBars.ListItemClickEventArgs) Handles mnuBookingsShowPets.ListItemClick
        If Not fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub
        If aBookingsPetKeys Is Nothing OrElse e.Index > UBound(aBookingsPetKeys) Then Exit Sub
        If frmXPetDetails.ShowDialog("Modify", viewBookings.GetFocusedRowCellValue("cust_no"), CInt(aBookingsPetKeys(e.Index))) = DialogResult.OK Then
            pr_reload_bookings()
        End If
    End Sub

    Private Sub mnuBookingsRecur_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsRecur.ItemClick
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub
        If frmXRecurring.ShowDialog(CInt(viewBookings.GetFocusedRowCellValue("bk_no"))) = Windows.Forms.DialogResult.OK Then
            pr_reload_bookings()
        End If
    End Sub

    Private Sub pr_bookings_goto(ByVal bCheckIn As Boolean)
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        Dim dCheckDate As Date = IIf(bCheckIn, viewBookings.GetFocusedRowCellValue("bk_start_date"), viewBookings.GetFocusedRowCellValue("bk_end_date"))
        Dim sType As String = CStr(cmbBookingsType.SelectedItem)
        If bCheckIn Then
            frmXMainMDI.checkin_ItemChanged()
            frmXMainCheckIn.dtpCheckIn.EditValue = dCheckDate
            pr_set_tab_from_text(frmXMainCheckIn.tabCheckIn, sType)
        Else
            frmXMainMDI.checkout_ItemChanged()
            frmXMainCheckOut.dtpCheckIn.EditValue = dCheckDate
            pr_set_tab_from_text(frmXMainCheckOut.tabCheckIn, sType)
        End If
    End Sub

    Private Sub mnuBookingsGoToCheckIn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsGoToCheckIn.ItemClick
        pr_bookings_goto(True)
    End Sub

    Private Sub mnuBookingsGoToCheckOut_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsGoToCheckOut.ItemClick
        pr_bookings_goto(False)
    End Sub

    'prints a label ("L") or a collar ("C") for each pet of the focused booking
    Private Sub pr_bookings_collar(ByVal sType As String)
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        Dim sKeys As String = viewBookings.GetFocusedRowCellValue("pet_no_list") & ""
        If sKeys = "" Then Exit Sub
        For Each sPetNo As String In Split(sKeys, vbNewLine)
            My.Forms.frmXPrintCollar.ShowDialog(CInt(sPetNo), sType)
        Next
    End Sub

    Private Sub mnuBookingsLabel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsLabel.ItemClick
        pr_bookings_collar("L")
    End Sub

    Private Sub mnuBookingsCollar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsCollar.ItemClick
        pr_bookings_collar("C")
    End Sub

    Private Sub mnuBookingsPreviewAck_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsPreviewAck.ItemClick
        e.Item.Manager.CloseMenus()
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_ACK, True) = False Then Exit Sub
        pr_runreport_ack(viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), sMenuAction)
    End Sub

    Private Sub mnuBookingsPreviewConf_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsPreviewConf.ItemClick
        e.Item.Manager.CloseMenus()
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_BOOKINGS, True) = False Then Exit Sub
        pr_runreport_conf(viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), sMenuAction)
    End Sub

    Private Sub mnuBookingsPreviewContract_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsPreviewContract.ItemClick
        e.Item.Manager.CloseMenus()
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_CONTRACTS, True) = False Then Exit Sub
        pr_runreport_contract(viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), sMenuAction)
    End Sub

    Private Sub mnuBookingsPreviewInv_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsPreviewInv.ItemClick
        e.Item.Manager.CloseMenus()
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub
        pr_runreport_invoice(viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), sMenuAction)
    End Sub

    Private Sub mnuBookingsSearch_GotFocus(sender As Object, e As EventArgs) Handles mnuBookingsSearch.GotFocus
        lblBookingsSearch.Text = "Search " & sBookingsSearch
        lblBookingsSearch.Visible = True
        If Mid(mnuBookingsSearch.Text, 1, 6) = "Search" Then mnuBookingsSearch.Text = ""
        mnuBookingsSearch.ForeColor = Color.Black
    End Sub

    Private Sub mnuBookingsSearch_LostFocus(sender As Object, e As EventArgs) Handles mnuBookingsSearch.LostFocus
        If mnuBookingsSearch.Text = "" Then
            mnuBookingsSearch.ForeColor = Color.Gray
            mnuBookingsSearch.Text = "Search " & sBookingsSearch
            lblBookingsSearch.Visible = False
        End If
    End Sub

    Private Sub viewBookings_CustomColumnSort(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnSortEventArgs) Handles viewBookings.CustomColumnSort
        ' The times are text such as "9:30", so they sort as times rather than as text.
        If e.Column.FieldName = "bk_start_time" Or e.Column.FieldName = "bk_end_time" Then
            If IsDate(e.Value1) And IsDate(e.Value2) Then
                e.Result = Date.Compare(fn_timeD(e.Value1), fn_timeD(e.Value2))
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub viewBookings_CustomRowCellEditForEditing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewBookings.CustomRowCellEditForEditing
        If e.Column.FieldName = "bk_status" Then e.RepositoryItem = editStatus
    End Sub

#End Region

End Class
End Namespace
