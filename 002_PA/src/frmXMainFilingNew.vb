' Routes clicks on report popup menu items to the matching report or template routine for the
' record focused on the current filing tab. The item's Tag picks the output kind: Word document,
' RTF, custom report or email template. The selected tab page picks which grid view supplies the
' keys. Booking, customer and pet numbers come from the focused grid row, except on the daily run
' view, where fn_get_keys builds them. Whatever the form-level sMenuAction holds at click time is
' passed to every routine except the Word one.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler
Imports PA.Printing
Imports DevExpress.XtraBars
Imports System.Drawing
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

#Region "menu_popup"
    ''' <summary>
    ''' Handles a popup menu item click. Tag values and tab page names not listed below match no
    ''' Case, so the click only closes the menu.
    ''' </summary>
    Private Sub menu_ItemClick(sender As Object, e As ItemClickEventArgs)

        ' Closes the open popup menus first, so the menu is gone before any report routine starts.
        e.Item.Manager.CloseMenus()

        ' Tag is an Object, so each Case compares it as a string. The item's Caption is passed on
        ' as the name of the report or template to run.
        Select Case e.Item.Tag
            Case "MS Word"
                ' Each tab maps to its own grid view. Keys a tab lacks are passed as 0; for
                ' example, the customers tab sends booking 0 and pet 0 with the focused cust_no.
                Select Case tabFiling.SelectedTabPage.Name
                    Case "tabbookings"
                        ' Word and RTF output need a selected row; with none, the handler returns
                        ' without building anything.
                        If viewBookings.SelectedRowsCount = 0 Then Return
                        pr_create_MSW_report(e.Item.Caption, viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), 0)
                    Case "tabcustomers"
                        If viewCustomers.SelectedRowsCount = 0 Then Return
                        pr_create_MSW_report(e.Item.Caption, 0, viewCustomers.GetFocusedRowCellValue("cust_no"), 0)
                    Case "tabpets"
                        If viewPets.SelectedRowsCount = 0 Then Return
                        pr_create_MSW_report(e.Item.Caption, 0, viewPets.GetFocusedRowCellValue("cust_no"), viewPets.GetFocusedRowCellValue("pet_no"))
                    Case "tabinvoices"
                        If viewInvoices.SelectedRowsCount = 0 Then Return
                        pr_create_MSW_report(e.Item.Caption, viewInvoices.GetFocusedRowCellValue("bk_no"), viewInvoices.GetFocusedRowCellValue("cust_no"), 0)
                    Case "tabadhocs"
                        If viewAdhocs.SelectedRowsCount = 0 Then Return
                        pr_create_MSW_report(e.Item.Caption, viewAdhocs.GetFocusedRowCellValue("bk_no"), viewAdhocs.GetFocusedRowCellValue("cust_no"), 0)
                    Case "tabpayments"
                        If viewPayments.SelectedRowsCount = 0 Then Return
                        pr_create_MSW_report(e.Item.Caption, viewPayments.GetFocusedRowCellValue("bk_no"), viewPayments.GetFocusedRowCellValue("cust_no"), 0)
                    Case "tabrunview"
                        If viewDaily.SelectedRowsCount = 0 Then Return
                        ' The daily run view also returns when the focused column is the first
                        ' visible one (VisibleIndex 0). Otherwise fn_get_keys supplies the
                        ' booking, customer and pet numbers together in one DailyView._keys value.
                        If viewDaily.FocusedColumn.VisibleIndex = 0 Then Return
                        Dim keys As DailyView._keys = fn_get_keys()
                        pr_create_MSW_report(e.Item.Caption, keys.bk_no, keys.cust_no, keys.pet_no)
                End Select

            ' The three RTF tags are handled identically here. The tag variant itself is not
            ' forwarded, only the caption and sMenuAction.
            Case "RTF", "RTF_bookings", "RTF_provisional"
                Select Case tabFiling.SelectedTabPage.Name
                    Case "tabbookings"
                        If viewBookings.SelectedRowsCount = 0 Then Return
                        pr_create_RTF_report(e.Item.Caption, viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), 0, sMenuAction)
                    Case "tabcustomers"
                        If viewCustomers.SelectedRowsCount = 0 Then Return
                        pr_create_RTF_report(e.Item.Caption, 0, viewCustomers.GetFocusedRowCellValue("cust_no"), 0, sMenuAction)
                    Case "tabpets"
                        If viewPets.SelectedRowsCount = 0 Then Return
                        pr_create_RTF_report(e.Item.Caption, 0, viewPets.GetFocusedRowCellValue("cust_no"), viewPets.GetFocusedRowCellValue("pet_no"), sMenuAction)
                    Case "tabinvoices"
                        If viewInvoices.SelectedRowsCount = 0 Then Return
                        pr_create_RTF_report(e.Item.Caption, viewInvoices.GetFocusedRowCellValue("bk_no"), viewInvoices.GetFocusedRowCellValue("cust_no"), 0, sMenuAction)
                    Case "tabadhocs"
                        If viewAdhocs.SelectedRowsCount = 0 Then Return
                        pr_create_RTF_report(e.Item.Caption, viewAdhocs.GetFocusedRowCellValue("bk_no"), viewAdhocs.GetFocusedRowCellValue("cust_no"), 0, sMenuAction)
                    Case "tabpayments"
                        If viewPayments.SelectedRowsCount = 0 Then Return
                        pr_create_RTF_report(e.Item.Caption, viewPayments.GetFocusedRowCellValue("bk_no"), viewPayments.GetFocusedRowCellValue("cust_no"), 0, sMenuAction)
                    Case "tabrunview"
                        If viewDaily.SelectedRowsCount = 0 Then Return
                        If viewDaily.FocusedColumn.VisibleIndex = 0 Then Return
                        Dim keys As DailyView._keys = fn_get_keys()
                        pr_create_RTF_report(e.Item.Caption, keys.bk_no, keys.cust_no, keys.pet_no, sMenuAction)
                End Select

            ' Custom reports take these arguments in order: start, end and invoice dates; the
            ' three keys; a booking type string; and a number. That number is -1 except on the
            ' vets and address book tabs, which this branch reaches but the Word and RTF branches
            ' do not.
            Case "Custom"
                Select Case tabFiling.SelectedTabPage.Name
                    Case "tabbookings"
                        ' Booking dates come from the focused row. The booking type string is
                        ' derived by fn_dbbktype from the bookings tab's type combo, and the
                        ' invoices tab does the same with its own combo.
                        pr_run_custom_report(e.Item.Caption, viewBookings.GetFocusedRowCellValue("bk_start_date"), viewBookings.GetFocusedRowCellValue("bk_end_date"), viewBookings.GetFocusedRowCellValue("bk_inv_date"), viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), 0, fn_dbbktype(cmbBookingsType.SelectedItem), -1, sMenuAction)
                    Case "tabcustomers"
                        ' Tabs without dates of their own pass Today for all three date arguments
                        ' and an empty booking type.
                        pr_run_custom_report(e.Item.Caption, Today, Today, Today, 0, viewCustomers.GetFocusedRowCellValue("cust_no"), 0, "", -1, sMenuAction)
                    Case "tabpets"
                        pr_run_custom_report(e.Item.Caption, Today, Today, Today, 0, viewPets.GetFocusedRowCellValue("cust_no"), viewPets.GetFocusedRowCellValue("pet_no"), "", -1, sMenuAction)
                    Case "tabinvoices"
                        pr_run_custom_report(e.Item.Caption, viewInvoices.GetFocusedRowCellValue("bk_start_date"), viewInvoices.GetFocusedRowCellValue("bk_end_date"), viewInvoices.GetFocusedRowCellValue("bk_inv_date"), viewInvoices.GetFocusedRowCellValue("bk_no"), viewInvoices.GetFocusedRowCellValue("cust_no"), 0, fn_dbbktype(cmbInvoicesType.SelectedItem), -1, sMenuAction)
                    Case "tabadhocs"
                        ' Adhocs pass Today for start and end, but take the invoice date from the
                        ' focused row.
                        pr_run_custom_report(e.Item.Caption, Today, Today, viewAdhocs.GetFocusedRowCellValue("bk_inv_date"), viewAdhocs.GetFocusedRowCellValue("bk_no"), viewAdhocs.GetFocusedRowCellValue("cust_no"), 0, "", -1, sMenuAction)
                    Case "tabpayments"
                        ' Payments use the tab's range pickers, dtpPmt1 as start and dtpPmt2 as
                        ' end, rather than row dates.
                        pr_run_custom_report(e.Item.Caption, dtpPmt1.DateTime, dtpPmt2.DateTime, viewPayments.GetFocusedRowCellValue("bk_inv_date"), viewPayments.GetFocusedRowCellValue("bk_no"), viewPayments.GetFocusedRowCellValue("cust_no"), 0, "", -1, sMenuAction)
                    Case "tabrunview"
                        Dim keys As DailyView._keys = fn_get_keys()
                        ' The daily run view passes its single picked date as start, end and
                        ' invoice date alike.
                        pr_run_custom_report(e.Item.Caption, dtpDailyView.DateTime, dtpDailyView.DateTime, dtpDailyView.DateTime, keys.bk_no, keys.cust_no, keys.pet_no, "", -1, sMenuAction)
                    Case "tabvets"
                        ' Vet and address book rows carry no booking, customer or pet, so those
                        ' keys are 0. The focused vet_no or abk_no goes into the second-to-last
                        ' argument instead of -1.
                        pr_run_custom_report(e.Item.Caption, Today, Today, Today, 0, 0, 0, "", viewVets.GetFocusedRowCellValue("vet_no"), sMenuAction)
                    Case "tabaddressbook"
                        pr_run_custom_report(e.Item.Caption, Today, Today, Today, 0, 0, 0, "", viewAddress.GetFocusedRowCellValue("abk_no"), sMenuAction)
                End Select

            ' Email templates get exactly the same arguments as custom reports, tab by tab, and
            ' the three Template tags behave alike here.
            Case "Template", "Template_bookings", "Template_provisional"
                Select Case tabFiling.SelectedTabPage.Name
                    Case "tabbookings"
                        pr_run_email_template(e.Item.Caption, viewBookings.GetFocusedRowCellValue("bk_start_date"), viewBookings.GetFocusedRowCellValue("bk_end_date"), viewBookings.GetFocusedRowCellValue("bk_inv_date"), viewBookings.GetFocusedRowCellValue("bk_no"), viewBookings.GetFocusedRowCellValue("cust_no"), 0, fn_dbbktype(cmbBookingsType.SelectedItem), -1, sMenuAction)
                    Case "tabcustomers"
                        pr_run_email_template(e.Item.Caption, Today, Today, Today, 0, viewCustomers.GetFocusedRowCellValue("cust_no"), 0, "", -1, sMenuAction)
                    Case "tabpets"
                        pr_run_email_template(e.Item.Caption, Today, Today, Today, 0, viewPets.GetFocusedRowCellValue("cust_no"), viewPets.GetFocusedRowCellValue("pet_no"), "", -1, sMenuAction)
                    Case "tabinvoices"
                        pr_run_email_template(e.Item.Caption, viewInvoices.GetFocusedRowCellValue("bk_start_date"), viewInvoices.GetFocusedRowCellValue("bk_end_date"), viewInvoices.GetFocusedRowCellValue("bk_inv_date"), viewInvoices.GetFocusedRowCellValue("bk_no"), viewInvoices.GetFocusedRowCellValue("cust_no"), 0, fn_dbbktype(cmbInvoicesType.SelectedItem), -1, sMenuAction)
                    Case "tabadhocs"
                        pr_run_email_template(e.Item.Caption, Today, Today, viewAdhocs.GetFocusedRowCellValue("bk_inv_date"), viewAdhocs.GetFocusedRowCellValue("bk_no"), viewAdhocs.GetFocusedRowCellValue("cust_no"), 0, "", -1, sMenuAction)
                    Case "tabpayments"
                        pr_run_email_template(e.Item.Caption, dtpPmt1.DateTime, dtpPmt2.DateTime, viewPayments.GetFocusedRowCellValue("bk_inv_date"), viewPayments.GetFocusedRowCellValue("bk_no"), viewPayments.GetFocusedRowCellValue("cust_no"), 0, "", -1, sMenuAction)
                    Case "tabrunview"
                        Dim keys As DailyView._keys = fn_get_keys()
                        pr_run_email_template(e.Item.Caption, dtpDailyView.DateTime, dtpDailyView.DateTime, dtpDailyView.DateTime, keys.bk_no, keys.cust_no, keys.pet_no, "", -1, sMenuAction)
                    Case "tabvets"
                        ' As in the custom branch, vets and address book pass 0 for every customer
                        ' key and hand over the focused vet_no or abk_no.
                        pr_run_email_template(e.Item.Caption, Today, Today, Today, 0, 0, 0, "", viewVets.GetFocusedRowCellValue("vet_no"), sMenuAction)
                    Case "tabaddressbook"
                        pr_run_email_template(e.Item.Caption, Today, Today, Today, 0, 0, 0, "", viewAddress.GetFocusedRowCellValue("abk_no"), sMenuAction)
                End Select
        End Select

    End Sub

#End Region


End Class
End Namespace
