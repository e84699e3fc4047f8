' Drives the main filing form's context menus, SMS dialogs and report previews from whichever grid
' row has focus. Before each report submenu opens, its glyphs are cleared and rebuilt for the
' focused row, and RTF items are shown or hidden by booking status. Right-clicks on each grid go
' to DoShowMenu with that grid's bar name. SMS and daily-view report items read booking, customer
' and pet numbers and stop early when a needed number is 0. The shared preview/print popup keeps
' two form fields, mnuPressed and sMenuAction: PopupPrint_BeforePopup must set mnuPressed before
' popupPrint_ItemClick stores the chosen action in the ini file and replays that link.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraBars.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO

Namespace PA
Partial Public Class frmXMainFiling
	Inherits DevExpress.XtraEditors.XtraForm

#Region "Main Menu Procedures"
    ''' <summary>
    ''' Only links whose item Tag starts with "RTF" are touched. Each is first reset to visible,
    ''' because the same menu is reused for every row and an item hidden for an earlier row would
    ''' otherwise stay hidden. Then one of the pair is hidden by status. Status "P" hides
    ''' RTF_bookings and leaves RTF_provisional shown. Any other status, such as "C", hides
    ''' RTF_provisional instead. Other RTF-tagged items stay visible either way.
    ''' </summary>
    Private Sub pr_check_RTF_provisional(mnuBar As BarSubItem, sStatus As String)

        With mnuBar
            ' BeginUpdate/EndUpdate bracket the loop so the visibility changes are applied to the
            ' menu as one batch.
            .BeginUpdate()
            Dim mnu As BarItemLink
            For Each mnu In mnuBar.ItemLinks
                If Mid(mnu.Item.Tag, 1, 3) = "RTF" Then
                    mnu.Item.Visibility = BarItemVisibility.Always
                    If sStatus = "P" And mnu.Item.Tag = "RTF_bookings" Then
                        mnu.Item.Visibility = BarItemVisibility.Never
                    End If

                    If sStatus <> "P" And mnu.Item.Tag = "RTF_provisional" Then
                        mnu.Item.Visibility = BarItemVisibility.Never
                    End If
                End If
            Next
            .EndUpdate()
        End With

    End Sub
    Private Sub mnuBookingsPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuBookingsReport.Popup

		' Glyphs are cleared before the selection check, so an empty grid leaves no glyphs from
		' the previous row on the menu.
		pr_clear_glyphs(mnuBookingsReport)

		If viewBookings.SelectedRowsCount = 0 Then Exit Sub

        ' The status decides which of the RTF_bookings / RTF_provisional pair is shown for this
        ' row.
        Dim sStatus As String = viewBookings.GetFocusedRowCellValue("bk_status")
        pr_check_RTF_provisional(mnuBookingsReport, sStatus)

		' A bookings row supplies no pet number here, so 0 is passed in that position.
		pr_glyphs(mnuBookingsReport, viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), 0)


	End Sub
	Private Sub mnuCustomersPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCustomersReport.Popup

        ' Both lists are cleared and refilled in the same loop from one ordered query, so position
        ' n in the menu strings always matches ls_no at position n in addr_labels.
        ' mnuAddressLabels_ListItemClick depends on this through e.Index. Clearing first stops
        ' entries from piling up each time the menu opens.
        addr_labels.Clear()
        mnuCustomersPreviewAddressLabels.Strings.Clear()

        ' "order by 1" sorts on ls_no, which fixes the order that both lists share.
        Dim dr As OleDbDataReader = fn_select("select ls_no, ls_name from tbllabelsheet order by 1")
        While dr.Read

            addr_labels.Add(dr.Item("ls_no"))
            mnuCustomersPreviewAddressLabels.Strings.Add(dr.Item("ls_name"))

        End While
        ' The reader is closed once every row has been copied into the two lists.
        dr.Close()

    End Sub
	Private Sub mnuPetsPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPetsReport.Popup

    End Sub
	Private Sub mnuInvoicesPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInvoicesReport.Popup

		' Same pattern as the bookings popup, but the invoices grid also supplies pet_no, so all
		' three keys reach pr_glyphs.
		pr_clear_glyphs(mnuInvoicesReport)

		If viewInvoices.SelectedRowsCount = 0 Then Exit Sub

        Dim sStatus As String = viewInvoices.GetFocusedRowCellValue("bk_status")
        pr_check_RTF_provisional(mnuInvoicesReport, sStatus)

        pr_glyphs(mnuInvoicesReport, viewInvoices.GetFocusedRowCellValue("bk_no"), viewInvoices.GetFocusedRowCellValue("cust_no"), viewInvoices.GetFocusedRowCellValue("pet_no"))


	End Sub
	Private Sub mnuAdhocsPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAdhocsReport.Popup

		' Ad hoc rows give only booking and customer numbers, so the pet position is 0.
		pr_clear_glyphs(mnuAdhocsReport)

		If viewAdhocs.SelectedRowsCount = 0 Then Exit Sub

		pr_glyphs(mnuAdhocsReport, viewAdhocs.GetFocusedRowCellValue("bk_no"), viewAdhocs.GetFocusedRowCellValue("cust_no"), 0)

	End Sub
    Private Sub mnuPmtsPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPmtsReport.Popup

		' Payment rows give only booking and customer numbers, so the pet position is 0.
		pr_clear_glyphs(mnuPmtsReport)

		If viewPayments.SelectedRowsCount = 0 Then Exit Sub

		pr_glyphs(mnuPmtsReport, viewPayments.GetFocusedRowCellValue("bk_no"), viewPayments.GetFocusedRowCellValue("cust_no"), 0)


	End Sub
    Private Sub mnuVetsPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuVetsReport.Popup

    End Sub
	Private Sub mnuAddrPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAddrReport.Popup

    End Sub
	Private Sub mnuDailyPrint_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDailyReport.Popup

		' The daily grid's keys come from fn_get_keys rather than from named cells. The same
		' lookup feeds every daily-view handler below.
		pr_clear_glyphs(mnuDailyReport)

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column

		With fn_get_keys()
			pr_glyphs(mnuDailyReport, .bk_no, .cust_no, .pet_no)
		End With

	End Sub
	Private Sub mnuAddressLabels_ListItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ListItemClickEventArgs) Handles mnuCustomersPreviewAddressLabels.ListItemClick

		' Passing True as the second argument to fn_access_allowed is the same form used by every
		' access check in this form.
		If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub

		Dim rows() As Integer
		Dim i As Integer
		Dim cust_nos As New ArrayList

		' A single selected row is refused with guidance to use Ctrl-A or Shift/Ctrl. A label
		' sheet is meant to be run over many customers.
		If viewCustomers.SelectedRowsCount = 1 Then
			MsgBox("Only one customer record is selected." & vbNewLine &
				   "To select all customers press Ctrl-A." & vbNewLine &
				   "Otherwise you can use Shift and Ctrl to multi select records.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If
		' The customer numbers are collected from the selected row handles in the order
		' GetSelectedRows returns them.
		rows = viewCustomers.GetSelectedRows()
		For i = 0 To rows.Length - 1
			cust_nos.Add(viewCustomers.GetRowCellValue(rows(i), "cust_no"))
		Next

		' If the selected count equals the view's RowCount, Nothing is passed and no customer
		' filter is applied. For example, 250 rows all selected gives Nothing, while 3 of 250
		' selected passes a list of 3 cust_no values.
		If cust_nos.Count = viewCustomers.RowCount Then
			' addr_labels.Item(e.Index) turns the clicked sheet name into its ls_no, using the
			' index alignment set up in mnuCustomersPrint_Popup.
			reports.fn_runreport_label_sheet("Show", addr_labels.Item(e.Index), Nothing)
		Else
			reports.fn_runreport_label_sheet("Show", addr_labels.Item(e.Index), cust_nos)
		End If

	End Sub
#End Region
#Region "Daily View Procedures"
    Private Sub mnuDailyShowBooking_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyShowBooking.ItemClick

		' The selection check and the Loc-column guard match those in the other daily handlers, so
		' a click with no row or on the Loc column does nothing.
		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column

		With fn_get_keys()
			Dim bk_no As Integer = .bk_no
			' A daily cell with no booking yields bk_no 0, and there is nothing to open.
			If bk_no = 0 Then Exit Sub
			' The daily view is rebuilt only when the booking dialog returns OK. The current
			' TopRowIndex is passed to the refresh.
			If fn_modify_booking(bk_no) = DialogResult.OK Then
				pr_populate_daily_view(viewDaily.TopRowIndex)
			End If
		End With


	End Sub
#End Region
#Region "Right Mouse Click Event Procedures"
    ''' <summary>
    ''' Each right-click handler turns the mouse position, relative to the grid control, into hit
    ''' info for its view. It then passes that hit info, the view, the shared BarManager1 and the
    ''' bar's name string to DoShowMenu. Other buttons are ignored.
    ''' </summary>
    Private Sub gcAddress_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcAddress.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            DoShowMenu(viewAddress.CalcHitInfo(New Point(e.X, e.Y)), viewAddress, BarManager1, "barAddress")
        End If

    End Sub
    Private Sub gcAdhocs_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcAdhocs.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
			DoShowMenu(viewAdhocs.CalcHitInfo(New Point(e.X, e.Y)), viewAdhocs, BarManager1, "barAdhocs")
		End If

	End Sub
    Private Sub gcBookings_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcBookings.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
			DoShowMenu(viewBookings.CalcHitInfo(New Point(e.X, e.Y)), viewBookings, BarManager1, "barBookings")
		End If

    End Sub
    Private Sub gcCustomers_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcCustomers.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
			DoShowMenu(viewCustomers.CalcHitInfo(New Point(e.X, e.Y)), viewCustomers, BarManager1, "barCustomers")
		End If

	End Sub
    Private Sub gcInsurer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcInsurer.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
			DoShowMenu(viewInsurers.CalcHitInfo(New Point(e.X, e.Y)), viewInsurers, BarManager1, "barInsurers")
		End If

	End Sub
	Private Sub gcInvoices_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcInvoices.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            DoShowMenu(viewInvoices.CalcHitInfo(New Point(e.X, e.Y)), viewInvoices, BarManager1, "barInvoices")
        End If

    End Sub
    Private Sub gcPayments_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcPayments.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
			DoShowMenu(viewPayments.CalcHitInfo(New Point(e.X, e.Y)), viewPayments, BarManager1, "barPayments")
		End If

	End Sub
    Private Sub gcPets_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcPets.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
			DoShowMenu(viewPets.CalcHitInfo(New Point(e.X, e.Y)), viewPets, BarManager1, "barPets")
		End If

    End Sub
    Private Sub gcVets_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcVets.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
			DoShowMenu(viewVets.CalcHitInfo(New Point(e.X, e.Y)), viewVets, BarManager1, "barVets")
		End If

	End Sub
    Private Sub gcDaily_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcDaily.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
			' The daily grid uses the same DoShowMenu route. The Loc-column and zero-key checks
			' happen later, in the item handlers, not here.
			DoShowMenu(viewDaily.CalcHitInfo(New Point(e.X, e.Y)), viewDaily, BarManager1, "barDaily")
		End If

    End Sub
#End Region
#Region "SMS Procedures"
    Private Sub mnuBookingsSMS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsSMS.ItemClick

		' Every SMS handler checks the selection before the SMS access right. With no row
		' selected, no access check or message is raised.
		If viewBookings.SelectedRowsCount = 0 Then Exit Sub
		If fn_access_allowed(access_index.C_ACCESS_SMS, True) = False Then Exit Sub

		Dim bk_no As Integer = viewBookings.GetFocusedRowCellValue("bk_no")
		Dim cust_no As Integer = viewBookings.GetFocusedRowCellValue("cust_no")

        ' A bookings row has no pet number, so 0 is passed in the pet position.
        frmXSMS.ShowDialog(bk_no, cust_no, 0)

	End Sub
    Private Sub mnuCustomersSMS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomersSMS.ItemClick

		If viewCustomers.SelectedRowsCount = 0 Then Exit Sub
		If fn_access_allowed(access_index.C_ACCESS_SMS, True) = False Then Exit Sub

		Dim cust_no As Integer = viewCustomers.GetFocusedRowCellValue("cust_no")

        ' Only a customer is known from this grid, so booking and pet are both 0.
        frmXSMS.ShowDialog(0, cust_no, 0)

	End Sub
    Private Sub mnuPetsSMS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPetsSMS.ItemClick

		If viewPets.SelectedRowsCount = 0 Then Exit Sub
		If fn_access_allowed(access_index.C_ACCESS_SMS, True) = False Then Exit Sub

		Dim cust_no As Integer = viewPets.GetFocusedRowCellValue("cust_no")
		Dim pet_no As Integer = viewPets.GetFocusedRowCellValue("pet_no")

        ' A pet row supplies customer and pet but no booking, so booking is 0.
        frmXSMS.ShowDialog(0, cust_no, pet_no)

	End Sub
    Private Sub mnuInvoicesSMS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesSMS.ItemClick

		If viewInvoices.SelectedRowsCount = 0 Then Exit Sub
		If fn_access_allowed(access_index.C_ACCESS_SMS, True) = False Then Exit Sub

		Dim bk_no As Integer = viewInvoices.GetFocusedRowCellValue("bk_no")
		Dim cust_no As Integer = viewInvoices.GetFocusedRowCellValue("cust_no")

        frmXSMS.ShowDialog(bk_no, cust_no, 0)

	End Sub
    Private Sub mnuAdhocsSMS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdhocsSMS.ItemClick

		If viewAdhocs.SelectedRowsCount = 0 Then Exit Sub
		If fn_access_allowed(access_index.C_ACCESS_SMS, True) = False Then Exit Sub

		Dim bk_no As Integer = viewAdhocs.GetFocusedRowCellValue("bk_no")
		Dim cust_no As Integer = viewAdhocs.GetFocusedRowCellValue("cust_no")

        frmXSMS.ShowDialog(bk_no, cust_no, 0)

	End Sub
    Private Sub mnuPmtsSMS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPmtsSMS.ItemClick

		If viewPayments.SelectedRowsCount = 0 Then Exit Sub
		If fn_access_allowed(access_index.C_ACCESS_SMS, True) = False Then Exit Sub

		Dim bk_no As Integer = viewPayments.GetFocusedRowCellValue("bk_no")
		Dim cust_no As Integer = viewPayments.GetFocusedRowCellValue("cust_no")

        frmXSMS.ShowDialog(bk_no, cust_no, 0)

	End Sub
    Private Sub mnuDailySMS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailySMS.ItemClick

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		' The access check comes after the Loc-column guard, so clicking the Loc column never
		' raises an access prompt.
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column
		If fn_access_allowed(access_index.C_ACCESS_SMS, True) = False Then Exit Sub

		With fn_get_keys()
			Dim bk_no As Integer = .bk_no
			Dim cust_no As Integer = .cust_no
			Dim pet_no As Integer = .pet_no
			' Only cust_no is required here. bk_no and pet_no may be 0 and are passed on as they
			' are.
			If cust_no = 0 Then Exit Sub

            frmXSMS.ShowDialog(bk_no, cust_no, pet_no)

        End With

	End Sub
#End Region
#Region "Report Previews"
    Private Sub mnuDailyPrintContract_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewContract.ItemClick

		' Menus are closed before any check, so the popup is dismissed even when the handler exits
		' early.
		e.Item.Manager.CloseMenus()

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column
		' Each daily report item checks its own access right, here the contracts right.
		If fn_access_allowed(access_index.C_ACCESS_RPT_CONTRACTS, True) = False Then Exit Sub

		With fn_get_keys()
			Dim bk_no As Integer = .bk_no
			Dim cust_no = .cust_no
			' Contract and invoice reports need both booking and customer. `Or` makes any zero key
			' abort the run.
			If bk_no = 0 Or cust_no = 0 Then Exit Sub

			' sMenuAction carries the preview/print/email choice made in the shared popup print
			' menu.
			reports.pr_runreport_contract(bk_no, cust_no, sMenuAction)
		End With

	End Sub
	Private Sub mnuDailyPrintFeedChart_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewFeedChart.ItemClick

		e.Item.Manager.CloseMenus()

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column
		If fn_access_allowed(access_index.C_ACCESS_RPT_FEED_CHART, True) = False Then Exit Sub

		With fn_get_keys()
			Dim bk_no As Integer = .bk_no
			Dim cust_no = .cust_no
			Dim pet_no = .pet_no
			' Feed charts, medication charts, run cards and daily notes need all three keys to be
			' non-zero.
			If bk_no = 0 Or cust_no = 0 Or pet_no = 0 Then Exit Sub

            ' An empty string is passed in the fourth position. The same applies to the extended
            ' feed chart and the medic chart.
            reports.pr_runreport_feed_chart(bk_no, cust_no, pet_no, "", sMenuAction)
        End With

    End Sub
    Private Sub mnuDailyPrintFeedChartExt_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewFeedChartExt.ItemClick

		e.Item.Manager.CloseMenus()

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column
		If fn_access_allowed(access_index.C_ACCESS_RPT_FEED_CHART_EXT, True) = False Then Exit Sub

		With fn_get_keys()
			Dim bk_no As Integer = .bk_no
			Dim cust_no = .cust_no
			Dim pet_no = .pet_no
			If bk_no = 0 Or cust_no = 0 Or pet_no = 0 Then Exit Sub

            reports.pr_runreport_feed_chart_ext(bk_no, cust_no, pet_no, "", sMenuAction)
        End With

    End Sub
    Private Sub mnuDailyPrintInvoice_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewInvoice.ItemClick

		e.Item.Manager.CloseMenus()

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column
		If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub

        With fn_get_keys()

            Dim bk_no As Integer = .bk_no
            Dim cust_no = .cust_no
            If bk_no = 0 Or cust_no = 0 Then Exit Sub

            ' The invoice is run with only booking and customer numbers. No pet is involved.
            reports.pr_runreport_invoice(bk_no, cust_no, sMenuAction)

        End With

    End Sub
    Private Sub mnuDailyPrintMedicChart_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewMedicChart.ItemClick

		e.Item.Manager.CloseMenus()

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column
		If fn_access_allowed(access_index.C_ACCESS_RPT_MEDIC_CHART, True) = False Then Exit Sub

		With fn_get_keys()
			Dim bk_no As Integer = .bk_no
			Dim cust_no = .cust_no
			Dim pet_no = .pet_no
			If bk_no = 0 Or cust_no = 0 Or pet_no = 0 Then Exit Sub

            reports.pr_runreport_medic_chart(bk_no, cust_no, pet_no, "", sMenuAction)
        End With

    End Sub
    Private Sub mnuDailyPrintRunCard_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewRunCard.ItemClick

		e.Item.Manager.CloseMenus()

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column
		If fn_access_allowed(access_index.C_ACCESS_RPT_RUN_CARDS, True) = False Then Exit Sub

		With fn_get_keys()
			Dim bk_no As Integer = .bk_no
			Dim cust_no = .cust_no
			Dim pet_no = .pet_no
			If bk_no = 0 Or cust_no = 0 Or pet_no = 0 Then Exit Sub

            ' The run card date is the daily picker's date plus the focused column's visible index
            ' minus 1. Visible index 1 gives the picker's own date, and index 3 gives two days
            ' later.
            reports.pr_runreport_runcard(bk_no, cust_no, pet_no, DateAdd(DateInterval.Day, viewDaily.FocusedColumn.VisibleIndex - 1, dtpDailyView.DateTime), sMenuAction)
        End With

    End Sub
    Private Sub mnuDailyPreviewDailyNotes_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewDailyNotes.ItemClick

		e.Item.Manager.CloseMenus()

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub ' clicked on Loc column
		If fn_access_allowed(access_index.C_ACCESS_RPT_DAILY_NOTES, True) = False Then Exit Sub

		With fn_get_keys()
			Dim bk_no As Integer = .bk_no
			Dim cust_no = .cust_no
			Dim pet_no = .pet_no
			If bk_no = 0 Or cust_no = 0 Or pet_no = 0 Then Exit Sub

            ' cust_no must be non-zero to get here, but only bk_no and pet_no are passed to the
            ' daily notes report.
            reports.pr_runreport_daily_notes(bk_no, pet_no, sMenuAction)
        End With

    End Sub
#End Region
#Region "Run Map Procedures"
    Private Sub mnuRunMap_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRunMap.ItemClick

		' The run map dialog is opened with the "View" argument.
		frmXRunMap.ShowDialog("View")

	End Sub
#End Region
#Region "Popup Preview/Print Menu Procedures"
    Private Sub popupPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles popPreview.ItemClick, popEmail.ItemClick, popPrint.ItemClick, popPrint2.ItemClick

        ' Items are compared by caption, so exactly one of the four is checked as long as their
        ' captions differ.
        popPreview.Checked = (e.Item.Caption = popPreview.Caption)
        popEmail.Checked = (e.Item.Caption = popEmail.Caption)
		popPrint.Checked = (e.Item.Caption = popPrint.Caption)
		popPrint2.Checked = (e.Item.Caption = popPrint2.Caption)
		' sMenuAction now holds the chosen caption. The report handlers above pass it on as the
		' output action.
		sMenuAction = e.Item.Caption

		' save action to ini 
		pr_ini_write(Name, mnuPressed.Caption & "_report_popup", e.Item.Caption)

		' now simulate clicking the original menu item
		Dim bsi As BarSelectionInfo = BarManager1.InternalGetService(GetType(BarSelectionInfo))
		' Replaying mnuPressed fires that report item's own ItemClick handler with the updated
		' sMenuAction. This relies on PopupPrint_BeforePopup having set mnuPressed first.
		bsi.ClickLink(mnuPressed)

	End Sub
	''' <summary>
	''' Runs before the shared print popup opens. It records which report link it belongs to and
	''' restores that link's last action.
	''' </summary>
	Private Sub PopupPrint_BeforePopup(sender As Object, e As CancelEventArgs) Handles PopupPrint.BeforePopup

		' the popup print menu is common to all reports so we remember which one is currently being displayed
		mnuPressed = BarManager1.HighlightedLink

		' get last menu selection from ini file
		sMenuAction = fn_ini_read(Name, mnuPressed.Caption & "_report_popup")
		' With no saved entry, the action defaults to Preview. For example, a report never run
		' before opens with Preview checked.
		If sMenuAction = "" Then sMenuAction = popPreview.Caption

		' The checkmarks are set from the restored action, so the popup opens showing the action
		' that a click will reuse.
		popPreview.Checked = (sMenuAction = popPreview.Caption)
		popPrint.Checked = (sMenuAction = popPrint.Caption)
		popPrint2.Checked = (sMenuAction = popPrint2.Caption)
		popEmail.Checked = (sMenuAction = popEmail.Caption)


	End Sub
#End Region
#Region "RunSheet Daily Morning List popup"
    Private Sub mnuDailyShow_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDailyShow.Popup

		' The pet list is cleared first, so an early exit leaves an empty list instead of pets
		' from the previous row.
		mnuDailyPetList.Strings.Clear()

		If viewDaily.SelectedRowsCount = 0 Then Exit Sub
		' Unlike the other daily handlers, Allocations mode exits here for every column, not just
		' the Loc column.
		If radRunView.EditValue = "Allocations" Then Exit Sub

		With fn_get_keys()

			Dim cust_no As Integer = .cust_no
			If cust_no = 0 Then Exit Sub

			Dim pet_str As String = .pet_name_list
			' Names and numbers come from two comma-separated strings split the same way. Entry i
			' in the menu and pet_keys(i) refer to the same pet only if both lists keep the same
			' order and count.
			Dim pet_name() = Split(pet_str, ",")

			Dim keys As String = .pet_no_list
			' pet_keys is a form field, so the numbers stay available after the popup handler
			' returns. For example, "12,15" gives pet_keys(1) = "15", matching the second menu
			' string.
			pet_keys = Split(keys, ",")

			Dim ctr As Integer
			For ctr = 0 To pet_name.Length - 1
				' One menu string is added per split name, in list order, keeping positions
				' aligned with pet_keys.
				mnuDailyPetList.Strings.Add(pet_name.GetValue(ctr))
			Next

		End With

	End Sub
#End Region

End Class
End Namespace
