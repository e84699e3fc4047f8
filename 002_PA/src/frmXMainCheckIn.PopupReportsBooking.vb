' Handles the check-in grid's right-click menu and buttons. Report items check access, close the
' menu, read booking, customer and pet numbers from the focused row, and pass them with
' sMenuAction to the report routines. sMenuAction and mnuPressed are shared with the print-mode
' popup. PopupPrint_BeforePopup records which report item was highlighted and loads its saved
' mode. popupPrint_ItemClick stores the chosen mode and clicks that item again, so the report runs
' in the new mode. Booking edits reload the grid on OK, and layout changes are saved per booking
' type once bLoaded is set.
Namespace PA
Partial Public Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Popup Menu Reports"
    ''' <summary>
    ''' Runs the medication chart for the focused pet only, and only when its bi_medication cell
    ''' reads exactly "Yes"; any other value gets the information message instead.
    ''' </summary>
    Private Sub mnuReportMedicChartThis_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewMedicChartThis.ItemClick
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_MEDIC_CHART, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        ' The menu is already closed and access already checked, so an empty selection just ends
        ' quietly without a message.
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If viewCheckIn.GetFocusedRowCellValue("bi_medication") <> "Yes" Then
            MsgBox("This pet is not flagged for medication.", MsgBoxStyle.Information)
        Else
            pr_runreport_medic_chart(viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), "", sMenuAction)
        End If
    End Sub
    ''' <summary>
    ''' Checks that at least one row in the grid is flagged, but the report then covers the whole
    ''' date and booking type, not just the rows shown.
    ''' </summary>
    Private Sub mnuReportMedicChartAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewMedicChartAll.ItemClick
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_MEDIC_CHART, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        Dim i As Integer
        ' After a completed For loop the counter is one past the end, so i equals RowCount only
        ' when no row matched. With 3 unflagged rows i ends at 3; with an empty grid the loop
        ' never runs and i stays 0, which also equals RowCount.
        For i = 0 To viewCheckIn.RowCount - 1
            If viewCheckIn.GetRowCellValue(i, "bi_medication") = "Yes" Then Exit For
        Next
        If i = viewCheckIn.RowCount Then
            MsgBox("No pets are flagged for medication.", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The booking type comes from the current tab's caption, converted by fn_dbbktype.
        pr_runreport_medic_chart_all(dtpCheckIn.DateTime, fn_dbbktype(tabCheckIn.SelectedTabPage.Text), sMenuAction)
    End Sub
    Private Sub mnuReportRunCardThis_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewRunCardThis.ItemClick
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_RUN_CARDS, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        pr_runreport_runcard(viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), dtpCheckIn.DateTime, sMenuAction)
    End Sub
    ''' <summary>
    ''' No selection check is needed because this covers every pet for the chosen date.
    ''' </summary>
    Private Sub mnuReportRunCardAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewRunCardAll.ItemClick
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_RUN_CARDS, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        pr_runreport_runcard_all(dtpCheckIn.DateTime, sMenuAction)
    End Sub
    Private Sub mnuPreviewDailyNotesThis_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewDailyNotesThis.ItemClick
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_DAILY_NOTES, True) Then Exit Sub
        e.Item.Manager.CloseMenus()
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        pr_runreport_daily_notes(viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), sMenuAction)
    End Sub
    Private Sub mnuShowLog_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuShowLog.ItemClick
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        'display the history log
        'don't have to check access here because if no access then no bookings will come up
        frmXHistory.ShowDialog(viewCheckIn.GetFocusedRowCellValue("cust_no"))
    End Sub
    ''' <summary>
    ''' Glyphs are cleared first so that, with no selection, the menu shows no markers left over
    ''' from the previous row.
    ''' </summary>
    Private Sub mnuPreview_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReport.Popup
        pr_clear_glyphs(mnuReport)
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        pr_glyphs(mnuReport, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"))
    End Sub
#End Region
    ''' <summary>
    ''' Shared by the three add items, which pass "", "P" or "S" as the status. Prefills the
    ''' customer from the focused row, or 0 when nothing is selected, and passes booking number -1
    ''' and fixed dates with the "Add" mode.
    ''' </summary>
    Private Sub pr_booking_add(ByVal sStatus As String)
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub
        Dim lCust As Integer = 0
        If viewCheckIn.SelectedRowsCount > 0 Then lCust = viewCheckIn.GetFocusedRowCellValue("cust_no")
        If pr_booking("Add", "Boarding", -1, lCust, #1/1/1970#, #1/1/1970#, sStatus) = Windows.Forms.DialogResult.OK Then pr_load_data_with_focus()
    End Sub
    Private Sub mnuAddBooking_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAddBooking.ItemClick
        pr_booking_add("")
    End Sub
    Private Sub mnuAddProvisional_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAddProvisional.ItemClick
        pr_booking_add("P")
    End Sub
    Private Sub mnuAddStandBy_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAddStandBy.ItemClick
        pr_booking_add("S")
    End Sub
    Private Sub mnuShowBooking_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuShowBooking.ItemClick
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        Dim lBooking As Integer = viewCheckIn.GetFocusedRowCellValue("bk_no")
        If frmXMainFiling.fn_modify_booking(lBooking) = Windows.Forms.DialogResult.OK Then pr_load_data_with_focus()
    End Sub
    Private Sub gcCheckIn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcCheckIn.MouseDown
        ' Only a right click opens the barCheckIn menu, using the grid hit info at the mouse
        ' point.
        If e.Button = Windows.Forms.MouseButtons.Right Then DoShowMenu(viewCheckIn.CalcHitInfo(New Point(e.X, e.Y)), viewCheckIn, BarManager1, "barCheckIn")
    End Sub
    ''' <summary>
    ''' Selection is checked before access, so an empty grid never triggers the access check.
    ''' </summary>
    Private Sub mnuSMS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSMS.ItemClick
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_SMS, True) Then Exit Sub
        Dim lBooking As Integer = viewCheckIn.GetFocusedRowCellValue("bk_no")
        Dim lCust As Integer = viewCheckIn.GetFocusedRowCellValue("cust_no")
        Dim lPet As Integer = viewCheckIn.GetFocusedRowCellValue("pet_no")
        Call frmXSMS.ShowDialog(lBooking, lCust, lPet)
    End Sub
    ''' <summary>
    ''' Saves the layout under the booking type of the page being left, before the switch, so each
    ''' tab keeps its own column layout; skipped while the form is still loading.
    ''' </summary>
    Private Sub tabCheckIn_SelectedPageChanging(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangingEventArgs) Handles tabCheckIn.SelectedPageChanging
        If Not bLoaded Then Exit Sub
        pr_save_grid(Me, viewCheckIn, fn_dbbktype(e.PrevPage.Text))
    End Sub

    ''' <summary>
    ''' One handler serves all four print modes. Comparing captions checks exactly the clicked item,
    ''' so the modes behave like radio buttons.
    ''' </summary>
    Private Sub popupPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles popPreview.ItemClick, popEmail.ItemClick, popPrint.ItemClick, popPrint2.ItemClick
        popPreview.Checked = (e.Item.Caption = popPreview.Caption)
        popEmail.Checked = (e.Item.Caption = popEmail.Caption)
        popPrint.Checked = (e.Item.Caption = popPrint.Caption)
        popPrint2.Checked = (e.Item.Caption = popPrint2.Caption)
        sMenuAction = e.Item.Caption
        ' The ini key is the pressed report item's caption plus "_report_popup", which is the same
        ' key BeforePopup reads, so each report item remembers its own mode.
        pr_ini_write(Name, mnuPressed.Caption + "_report_popup", e.Item.Caption)
        ' Re-clicks the report item captured in BeforePopup, so its ItemClick handler runs with
        ' the new sMenuAction. This relies on mnuPressed having been set when the popup opened.
        Dim lnk As DevExpress.XtraBars.ViewInfo.BarSelectionInfo = BarManager1.InternalGetService(GetType(DevExpress.XtraBars.ViewInfo.BarSelectionInfo))
        lnk.ClickLink(mnuPressed)
    End Sub

    ''' <summary>
    ''' Captures the highlighted report item before the mode popup takes focus, then restores that
    ''' item's last mode.
    ''' </summary>
    Private Sub PopupPrint_BeforePopup(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PopupPrint.BeforePopup
        mnuPressed = BarManager1.HighlightedLink
        sMenuAction = fn_ini_read(Name, mnuPressed.Caption + "_report_popup")
        ' With no saved mode, Preview is the default.
        If sMenuAction = "" Then sMenuAction = popPreview.Caption
        popPreview.Checked = (sMenuAction = popPreview.Caption)
        popPrint.Checked = (sMenuAction = popPrint.Caption)
        popPrint2.Checked = (sMenuAction = popPrint2.Caption)
        popEmail.Checked = (sMenuAction = popEmail.Caption)
    End Sub

    ''' <summary>
    ''' Without cancel permission the status dropdown does not open at all.
    ''' </summary>
    Private Sub editStatus_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles editStatus.QueryPopUp
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_CANCEL, False) Then e.Cancel = True
    End Sub
    ''' <summary>
    ''' The old status is read before fn_set_status runs. Any result other than OK writes it back to
    ''' the cell, so the grid never shows a status that was not applied.
    ''' </summary>
    Private Sub editStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editStatus.SelectedIndexChanged
        Dim lBooking As Integer = viewCheckIn.GetFocusedRowCellValue("bk_no")
        Dim cmb As DevExpress.XtraEditors.ImageComboBoxEdit = DirectCast(sender, DevExpress.XtraEditors.ImageComboBoxEdit)
        Dim sStatus As String = viewCheckIn.GetFocusedRowCellValue("bk_status")
        Select Case fn_set_status(lBooking, sStatus, cmb.EditValue.ToString, tabCheckIn.SelectedTabPage.Text)
            Case Windows.Forms.DialogResult.OK
                pr_load_data_with_focus()
            Case Else
                viewCheckIn.SetFocusedRowCellValue("bk_status", sStatus)
        End Select
    End Sub

    Private Sub cmbSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSearch.SelectedIndexChanged
        sSearch = cmbSearch.SelectedItem
        ' arFields is indexed in parallel with the combo's items, so their order must match.
        sFieldName = arFields(cmbSearch.SelectedIndex)
        pr_load_data()
        mnuSearch.Focus()
        ' The options button is disabled for "All", since there is no field to match against.
        If sSearch = "All" Then
            btnSearchOptions.Enabled = False
        Else
            btnSearchOptions.Enabled = True
        End If
    End Sub

    Private Sub btnSearchOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchOptions.Click
        ' Toggles between the two modes; any other text becomes "Search contains".
        If btnSearchOptions.Text = "Search contains" Then btnSearchOptions.Text = "Search starts" Else btnSearchOptions.Text = "Search contains"
        pr_display_msfg()
    End Sub

    Private Sub viewCheckIn_ColumnPositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewCheckIn.ColumnPositionChanged
        If Not bLoaded Then Exit Sub
        pr_save_grid(Me, viewCheckIn, fn_dbbktype(tabCheckIn.SelectedTabPage.Text))
    End Sub

    Private Sub btnCheckInRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckInRefresh.Click
        ' Forces an online fetch before reloading, then clears the refresh button's highlight and
        ' the gNewCheckInUpdates flag.
        pr_online("force_get")
        pr_load_data()
        btnCheckInRefresh.ForeColor = Color.Black
        gNewCheckInUpdates = False
    End Sub

    ''' <summary>
    ''' Unlike the other report items, this one and the Facebook item check no access and use only
    ''' the check-in date.
    ''' </summary>
    Private Sub mnuPreviewSoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewSoc.ItemClick
        e.Item.Manager.CloseMenus()
        reports.pr_runreport_socialisation(dtpCheckIn.DateTime, sMenuAction)
    End Sub

    Private Sub mnuPreviewFacebook_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewFacebook.ItemClick
        e.Item.Manager.CloseMenus()
        reports.pr_runreport_facebook(dtpCheckIn.DateTime, sMenuAction)
    End Sub

    ''' <summary>
    ''' Width changes, like column moves and sorting, save the layout under the current tab's
    ''' booking type.
    ''' </summary>
    Private Sub viewCheckIn_ColumnWidthChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ColumnEventArgs) Handles viewCheckIn.ColumnWidthChanged
        If Not bLoaded Then Exit Sub
        pr_save_grid(Me, viewCheckIn, fn_dbbktype(tabCheckIn.SelectedTabPage.Text))
    End Sub

    Private Sub viewCheckIn_EndSorting(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewCheckIn.EndSorting
        If Not bLoaded Then Exit Sub
        pr_save_grid(Me, viewCheckIn, fn_dbbktype(tabCheckIn.SelectedTabPage.Text))
    End Sub
End Class
End Namespace
