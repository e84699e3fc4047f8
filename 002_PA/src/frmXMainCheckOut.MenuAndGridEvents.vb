' Handles the check-out grid's events: a search box with placeholder text, cell styling, a hover
' line of contact details, and menu actions that open dialogs for the focused booking, customer or
' pet. Most actions follow one pattern. They return early when no row is selected or
' fn_access_allowed refuses, read keys from the focused row, open a modal dialog, and call
' pr_load_data_with_focus when it returns OK. The search box uses its ForeColor as a state flag:
' Gray means the placeholder is showing and Black means real text. Report items share sMenuAction
' and mnuPressed. PopupPrint_BeforePopup sets them, and popupPrint_ItemClick then relies on them.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils 
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.ViewInfo

Namespace PA
Partial Public Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_display_msfg()

        ' When the box is gray, an empty string is passed as the search text, so the placeholder
        ' "Search ..." never acts as a filter; the grid is then bound to arSearch.
        search.pr_search_cols(arCheckIn, arSearch, sSearch, sFieldName, IIf(mnuSearch.ForeColor = Color.Gray, "", mnuSearch.Text), btnSearchOptions.Text)

        ' Clearing DataSource first makes the grid rebind even when arSearch is the same object
        ' already bound.
        gcCheckIn.DataSource = Nothing
        gcCheckIn.DataSource = arSearch

        ' The count is read from the view after binding, so it reflects the rows the view actually
        ' shows.
        ssRows.Caption = "Rows: " & viewCheckIn.RowCount

    End Sub

    Private Sub chkShow_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShow.CheckedChanged
        pr_load_data()
    End Sub
    Private Sub mnuSearch_GotFocus(sender As Object, e As EventArgs) Handles mnuSearch.GotFocus
        ' sSearch names the searched field; the label shows it while the box has focus, because
        ' the placeholder text disappears.
        lblSearch.Text = "Search " & sSearch
        lblSearch.Visible = True
        ' Any text whose first six characters are "Search" is treated as the placeholder and
        ' cleared. This happens while the colour is still gray, so the TextChanged it raises does
        ' not run a search.
        If Mid(mnuSearch.Text, 1, 6) = "Search" Then mnuSearch.Text = ""
        mnuSearch.ForeColor = Color.Black

    End Sub
    Private Sub mnuSearch_LostFocus(sender As Object, e As EventArgs) Handles mnuSearch.LostFocus
        ' The placeholder comes back only when the box was left empty; typed text stays black.
        ' ForeColor turns gray before Text is set, so the resulting TextChanged skips the search.
        If mnuSearch.Text = "" Then
            mnuSearch.ForeColor = Color.Gray
            mnuSearch.Text = "Search " & sSearch
            lblSearch.Visible = False
        End If
    End Sub
    Private Sub mnuSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.TextChanged

        ' Resizing runs on every change, placeholder included; the search runs only for black
        ' (real) text.
        common.pr_resize_search(mnuSearch, Nothing)

        If mnuSearch.ForeColor = Color.Black Then pr_display_msfg()

    End Sub
    Private Sub viewCheckIn_CustomRowCellEditForEditing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewCheckIn.CustomRowCellEditForEditing

        ' The status column edits through editStatus, whose dropdown editStatus_QueryPopUp blocks
        ' for users without cancel rights.
        If e.Column.FieldName = "bk_status" Then e.RepositoryItem = editStatus

    End Sub
    Private Sub viewCheckIn_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles viewCheckIn.MouseMove

        ' Builds the status-bar contact line from the row under the pointer. The caption is left
        ' unchanged when the pointer is over headers or empty space.
        If viewCheckIn.RowCount = 0 Then Exit Sub

        Dim hitInfo As GridHitInfo = viewCheckIn.CalcHitInfo(e.Location)
        If Not hitInfo Is Nothing Then
            If hitInfo.InRow Then

                Dim sContact As String
                sContact = ""

                ssContact.Caption = ""

                Dim rowHandle As Integer
                rowHandle = hitInfo.RowHandle

                Dim sPhoneType, sPhoneNo As String

                'PHONE NUMBER
                sPhoneType = viewCheckIn.GetRowCellValue(rowHandle, "cust_telno_home")
                ' Each phone field is appended only when non-empty. For example, home "111" with
                ' only a second-contact number "222" gives "Contact: Home (111) Contact2 (222) ".
                If sPhoneType <> "" Then
                    sContact = sContact & "Home" & " (" & sPhoneType & ") "
                End If

                sPhoneType = viewCheckIn.GetRowCellValue(rowHandle, "cust_telno_work")
                If sPhoneType <> "" Then
                    sContact = sContact & "Work" & " (" & sPhoneType & ") "
                End If

                sPhoneType = viewCheckIn.GetRowCellValue(rowHandle, "cust_telno_mobile")
                If sPhoneType <> "" Then
                    sContact = sContact & "Mobile 1" & " (" & sPhoneType & ") "
                End If

                sPhoneType = viewCheckIn.GetRowCellValue(rowHandle, "cust_telno_mobile2")
                If sPhoneType <> "" Then
                    sContact = sContact & "Mobile 2" & " (" & sPhoneType & ") "
                End If

                sPhoneType = viewCheckIn.GetRowCellValue(rowHandle, "cust_contact_name")
                sPhoneNo = viewCheckIn.GetRowCellValue(rowHandle, "cust_contact_telno")

                ' These three tests cover name with number, name only, and number only; when both
                ' are empty nothing is added for that contact.
                If sPhoneType <> "" And sPhoneNo <> "" Then
                    sContact = sContact & "Contact1" & " (" & sPhoneType & " : " & sPhoneNo & ") "
                End If
                If sPhoneType <> "" And sPhoneNo = "" Then
                    sContact = sContact & "Contact1" & " (" & sPhoneType & ") "
                End If
                If sPhoneType = "" And sPhoneNo <> "" Then
                    sContact = sContact & "Contact1" & " (" & sPhoneNo & ") "
                End If

                sPhoneType = viewCheckIn.GetRowCellValue(rowHandle, "cust_contact2_name")
                sPhoneNo = viewCheckIn.GetRowCellValue(rowHandle, "cust_contact2_telno")

                If sPhoneType <> "" And sPhoneNo <> "" Then
                    sContact = sContact & "Contact2" & " (" & sPhoneType & " : " & sPhoneNo & ") "
                End If
                If sPhoneType <> "" And sPhoneNo = "" Then
                    sContact = sContact & "Contact2" & " (" & sPhoneType & ") "
                End If
                If sPhoneType = "" And sPhoneNo <> "" Then
                    sContact = sContact & "Contact2" & " (" & sPhoneNo & ") "
                End If

                ssContact.Caption = "Contact: " & sContact

            End If
        End If


    End Sub
    Private Sub viewCheckIn_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles viewCheckIn.RowCellStyle

        ' New bookings (bk_new "Y") show the surname cell in bold red.
        If e.Column.FieldName = "cust_surname" AndAlso viewCheckIn.GetRowCellDisplayText(e.RowHandle, "bk_new") = "Y" Then
            ' Each font set here carries one style, replacing the style rather than adding to it. When several
            ' rules match a cell, the last one wins; for example, a day booking (bk_day "Y") shows
            ' italic only and loses bold or strikeout.
            e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.ForeColor = System.Drawing.Color.Red
        End If

        ' A positive balance is flagged; zero or negative balances keep the default look.
        If e.Column.FieldName = "balance" AndAlso e.CellValue > 0 Then
            e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.ForeColor = System.Drawing.Color.Red
        End If

        ' The text is compared exactly, so only the value "Yes" is highlighted.
        If e.Column.FieldName = "dropoff" AndAlso e.CellValue = "Yes" Then
            e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.ForeColor = System.Drawing.Color.Red
        End If

        ' This test has no column check, so every cell of a row with status C, N, P or S is struck
        ' out.
        Select Case CStr(viewCheckIn.GetRowCellValue(e.RowHandle, "bk_status"))
            Case "C", "N", "P", "S"
                e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Strikeout)
        End Select

        ' The memo cell is highlighted only when the row's bk_memo_flag_out is "Y".
        If e.Column.FieldName = "bk_memo" And viewCheckIn.GetRowCellValue(e.RowHandle, "bk_memo_flag_out") = "Y" Then
            e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.ForeColor = System.Drawing.Color.Red
        End If

        ' The focused row is skipped so its focus highlight stays visible. Other rows that have a
        ' check-out time get the colBgCheck background and black text, which overrides any red set
        ' above.
        If viewCheckIn.FocusedRowHandle <> e.RowHandle Then
            If viewCheckIn.GetRowCellValue(e.RowHandle, "bi_checkout_time") <> "" Then
                e.Appearance.BackColor = colBgCheck
                e.Appearance.BackColor2 = colBgCheck
                e.Appearance.ForeColor = System.Drawing.Color.Black
            End If
        End If

        If viewCheckIn.GetRowCellValue(e.RowHandle, "bk_day") = "Y" Then
            e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Italic)
        End If

    End Sub
    Private Sub viewCheckIn_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewCheckIn.RowClick

        ' A double-click does the same as the Check Out menu item; that handler does not use its
        ' event argument, so Nothing is passed safely.
        If e.Clicks = 2 Then
            mnuCheckOut_ItemClick(sender, Nothing)
        End If

    End Sub
    Private Sub viewCheckIn_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles viewCheckIn.RowStyle

    End Sub
    Private Sub dtpCheckIn_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCheckIn.EditValueChanged
        ' Changing the date reloads the grid for that day.
        pr_load_data()
    End Sub
    Private Sub dtpCheckIn_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpCheckIn.KeyUp
    End Sub
    Private Sub mnuCheckOut_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuCheckOut.ItemClick

        ' Check-out needs a selected row and check-out rights before any row values are read.
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_CHECKOUT, True) = False Then Exit Sub

        Dim iBooking, iCust, iPet As Integer
        With viewCheckIn
            iBooking = .GetFocusedRowCellValue("bk_no")
            iCust = .GetFocusedRowCellValue("cust_no")
            iPet = .GetFocusedRowCellValue("pet_no")
        End With

        Dim sStatus As String
        sStatus = viewCheckIn.GetFocusedRowCellValue("bk_status")
        ' Only an empty status or "V" may be checked out; the message calls these 'Booking' and
        ' 'Confirmed'.
        If sStatus <> "" And sStatus <> "V" Then
            MsgBox("The booking must have a status of 'Booking' or 'Confirmed' before it is checked out.", vbOKOnly + vbExclamation)
            Exit Sub
        End If

        ' On the Boarding tab, day bookings go to frmXCheckIn2 and others to frmXCheckOut. Every
        ' other tab always uses frmXCheckIn2, which also receives the picker date and this form's
        ' Name.
        If tabCheckIn.SelectedTabPage.Text = "Boarding" Then
            If viewCheckIn.GetFocusedRowCellValue("bk_day") = "Y" Then
                If frmXCheckIn2.ShowDialog(iBooking, iCust, iPet, dtpCheckIn.DateTime, Name) = DialogResult.OK Then pr_load_data_with_focus()
            Else
                If frmXCheckOut.ShowDialog(iBooking, iCust, iPet) = DialogResult.OK Then pr_load_data_with_focus()
            End If
        Else
            If frmXCheckIn2.ShowDialog(iBooking, iCust, iPet, dtpCheckIn.DateTime, Name) = DialogResult.OK Then pr_load_data_with_focus()
        End If

    End Sub
    Private Sub mnuShowCustomer_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuShowCustomer.ItemClick
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub

        Dim iCust As Integer
        With viewCheckIn
            iCust = .GetFocusedRowCellValue("cust_no")
        End With

        If frmXCustomer.ShowDialog("Modify", iCust) = DialogResult.OK Then
            pr_load_data_with_focus()
        End If

    End Sub
    Private Sub mnuShowPet_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuShowPet.ItemClick
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        ' Pet editing is not offered from the Events tab.
        If tabCheckIn.SelectedTabPage.Text = "Events" Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) = False Then Exit Sub

        Dim iCust, iPet As Integer
        With viewCheckIn
            iCust = .GetFocusedRowCellValue("cust_no")
            iPet = .GetFocusedRowCellValue("pet_no")
        End With

        If frmXPetDetails.ShowDialog("Modify", iCust, iPet) = DialogResult.OK Then
            pr_load_data_with_focus()
        End If

    End Sub
    Private Sub mnuShowInvoice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuShowInvoice.ItemClick

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub

        Dim iBooking, iPet As Integer
        Dim dOutstanding As Double
        With viewCheckIn
            iBooking = .GetFocusedRowCellValue("bk_no")
            iPet = .GetFocusedRowCellValue("pet_no")
            ' The outstanding amount is captured before the invoice dialog so it can be compared
            ' with the value after the reload.
            dOutstanding = .GetFocusedRowCellValue("bk_amt_outstanding")
        End With

        If frmXInvoice.ShowDialog("Invoice", iBooking, 0) = DialogResult.OK Then
            pr_load_data_with_focus()

            ' Any exception while reading the refreshed focused row ends the handler silently,
            ' after the reload has already happened.
            Try
                Dim dOutstanding2 As Double
                Dim sCheckOut As String

                dOutstanding2 = viewCheckIn.GetFocusedRowCellValue("bk_amt_outstanding")
                sCheckOut = viewCheckIn.GetFocusedRowCellValue("bi_checkout_time")

                ' Offers check-out only when the balance went from non-zero to zero and no
                ' check-out time exists. For example, 50 before and 0 after with an empty
                ' check-out time prompts; 0 before does not.
                If dOutstanding <> 0 And dOutstanding2 = 0 And sCheckOut = "" Then
                    If MsgBox("The invoice is paid up - would you now like to check out this pet?", vbYesNo) = vbNo Then
                        Exit Sub
                    End If
                    ' The check-out handler repeats its own selection, access and status checks.
                    mnuCheckOut_ItemClick(sender, e)
                End If
            Catch ex As Exception

            End Try

        End If

    End Sub
    Private Sub mnuPrintCheckOut_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuPreviewCheckOutList.ItemClick
        If fn_access_allowed(access_index.C_ACCESS_RPT_CHECK_OUT, True) = False Then Exit Sub

        ' The menu is closed before the report runs, so it is not left open over the preview or
        ' print.
        e.Item.Manager.CloseMenus()

        ' sMenuAction carries the preview/email/print choice made in the print popup.
        pr_runreport_checkout(dtpCheckIn.DateTime, tabCheckIn.SelectedTabPage.Text, sMenuAction)

    End Sub
    Private Sub mnuPrintInvoiceThis_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuPreviewInvoiceThis.ItemClick

        If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub

        e.Item.Manager.CloseMenus()

        ' The access check and menu close happen before the empty-selection check, so a refused
        ' user is told even with no row selected.
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub

        pr_runreport_invoice(viewCheckIn.GetFocusedRowCellValue("bk_no"),
                             viewCheckIn.GetFocusedRowCellValue("cust_no"),
                             sMenuAction)

    End Sub
    Private Sub mnuPrintInvoiceAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuPreviewInvoiceAll.ItemClick

        If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub

        e.Item.Manager.CloseMenus()

        Dim sSql As String
        ' The fragment starts with "and" so it can be appended to the report's own WHERE clause.
        ' It selects statuses '', 'V' and 'O' ending on the picker date for the current tab's
        ' booking type.
        sSql = "and bk_status in ('','V','O') " & _
               " and bk_end_date = " & fn_SQLdate(dtpCheckIn.DateTime) & " " & _
               " and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' "

        pr_runreport_invoice_all(sSql, sMenuAction)

    End Sub
    Private Sub mnuPreviewDailyNotesThis_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuPreviewDailyNotesThis.ItemClick

        If fn_access_allowed(access_index.C_ACCESS_RPT_DAILY_NOTES, True) = False Then Exit Sub

        e.Item.Manager.CloseMenus()

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub

        pr_runreport_daily_notes(viewCheckIn.GetFocusedRowCellValue("bk_no"),
                             viewCheckIn.GetFocusedRowCellValue("pet_no"),
                             sMenuAction)

    End Sub
    Private Sub mnuGoToCheckIn_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuGoToCheckIn.ItemClick

        Dim dDate As Date
        ' With no selected row the check-in screen opens on today; otherwise it opens on the
        ' focused booking's check-in date.
        If viewCheckIn.SelectedRowsCount = 0 Then
            dDate = Today
        Else
            dDate = viewCheckIn.GetFocusedRowCellValue("bi_checkin_date")
        End If

        ' The check-in screen is switched to first; then its date is set and its tab is matched to
        ' this form's current tab text.
        frmXMainMDI.checkin_ItemChanged()
        frmXMainCheckIn.dtpCheckIn.DateTime = dDate
        pr_set_tab_from_text(frmXMainCheckIn.tabCheckIn, tabCheckIn.SelectedTabPage.Text)

    End Sub
    Private Sub mnuBookingProperties_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuBookingProperties.ItemClick

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub

        If frmXBkProp.ShowDialog(viewCheckIn.GetFocusedRowCellValue("bk_no")) = DialogResult.OK Then
            pr_load_data_with_focus()
        End If

    End Sub
    Private Sub mnuShowLog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuShowLog.ItemClick
        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub

        frmXHistory.ShowDialog(viewCheckIn.GetFocusedRowCellValue("cust_no"))

    End Sub
    Private Sub mnuPrint_Popup(ByVal sender As Object, e As EventArgs) Handles mnuReport.Popup

        ' Glyphs are cleared on every popup, so with no row selected the menu shows none rather
        ' than the previous row's.
        pr_clear_glyphs(mnuReport)

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub

        common.pr_glyphs(mnuReport, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"))

    End Sub
    Private Sub pr_booking_add(sStatus As String)

        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub

        Dim iCust As Integer = 0
        ' The focused row's customer is offered as the default; with no selection 0 is passed.
        If viewCheckIn.SelectedRowsCount > 0 Then iCust = viewCheckIn.GetFocusedRowCellValue("cust_no")

        ' The shared add routine receives -1 as the booking, the fixed 1970 dates and the status
        ' chosen by the calling menu item.
        If pr_booking("Add", "Boarding", -1, iCust, #1/1/1970#, #1/1/1970#, sStatus) = DialogResult.OK Then
            pr_load_data_with_focus()
        End If

    End Sub
    Private Sub mnuAddBooking_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuAddBooking.ItemClick
        pr_booking_add("")
    End Sub
    Private Sub mnuAddProvisional_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuAddProvisional.ItemClick
        pr_booking_add("P")
    End Sub
    Private Sub mnuAddStandBy_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuAddStandBy.ItemClick
        pr_booking_add("S")
    End Sub
    Private Sub mnuShowBooking_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuShowBooking.ItemClick

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub

        Dim iBooking As Integer
        iBooking = viewCheckIn.GetFocusedRowCellValue("bk_no")

        If frmXMainFiling.fn_modify_booking(iBooking) = DialogResult.OK Then
            pr_load_data_with_focus()
        End If

    End Sub
    Private Sub gcCheckIn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcCheckIn.MouseDown

        If e.Button = MouseButtons.Right Then
            ' A right-click shows the barCheckOut menu for the hit-tested point in the view.
            Call DoShowMenu(viewCheckIn.CalcHitInfo(New Point(e.X, e.Y)), viewCheckIn, BarManager1, "barCheckOut")
        End If

    End Sub
    Private Sub mnuSMS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuSMS.ItemClick

        If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_SMS, True) = False Then Exit Sub

        Dim iBooking, iCust, iPet As Integer
        With viewCheckIn
            iBooking = .GetFocusedRowCellValue("bk_no")
            iCust = .GetFocusedRowCellValue("cust_no")
            iPet = .GetFocusedRowCellValue("pet_no")
        End With

        frmXSMS.ShowDialog(iBooking, iCust, iPet)

    End Sub
    Private Sub tabCheckIn_SelectedPageChanging(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangingEventArgs) Handles tabCheckIn.SelectedPageChanging

        ' Layout saving is skipped until the form has finished loading. Saving runs before the
        ' page changes, so the layout is stored under the booking type of the page being left.
        If bLoaded = False Then Exit Sub
        pr_save_grid(Me, viewCheckIn, fn_dbbktype(e.PrevPage.Text))

    End Sub

    ''' <summary>
    ''' One handler serves all four output choices. It checks only the clicked item and stores its
    ''' caption as sMenuAction. It persists that caption under the pressed report's caption plus
    ''' "_report_popup", then clicks mnuPressed so the report runs at once with the new choice.
    ''' </summary>
    Private Sub popupPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles popPreview.ItemClick, popEmail.ItemClick, popPrint.ItemClick, popPrint2.ItemClick

        popPreview.Checked = e.Item.Caption = popPreview.Caption
        popEmail.Checked = e.Item.Caption = popEmail.Caption
        popPrint.Checked = e.Item.Caption = popPrint.Caption
        popPrint2.Checked = e.Item.Caption = popPrint2.Caption

        sMenuAction = e.Item.Caption
        pr_ini_write(Me.Name, mnuPressed.Caption + "_report_popup", e.Item.Caption)

        Dim s As BarSelectionInfo = BarManager1.InternalGetService(GetType(BarSelectionInfo))
        ' mnuPressed must already have been set by PopupPrint_BeforePopup; the popup always opens
        ' before one of its items can be clicked.
        s.ClickLink(mnuPressed)

    End Sub
    Private Sub PopupPrint_BeforePopup(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PopupPrint.BeforePopup

        ' The highlighted link when the popup opens is the report item it belongs to. Its saved
        ' choice is restored, defaulting to Preview when none was stored.
        mnuPressed = BarManager1.HighlightedLink
        sMenuAction = fn_ini_read(Me.Name, mnuPressed.Caption + "_report_popup")
        If sMenuAction = "" Then sMenuAction = popPreview.Caption

        popPreview.Checked = sMenuAction = popPreview.Caption
        popPrint.Checked = sMenuAction = popPrint.Caption
        popPrint2.Checked = sMenuAction = popPrint2.Caption
        popEmail.Checked = sMenuAction = popEmail.Caption

    End Sub
    Private Sub editStatus_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles editStatus.QueryPopUp
        ' Cancelling QueryPopUp stops the status dropdown from opening, so users without cancel
        ' rights cannot pick a status in the grid.
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_CANCEL, False) = False Then e.Cancel = True
    End Sub
End Class
End Namespace
