' Fills the filing screen's report menus with custom reports and email templates read from the
' database, and handles switching between the filing tabs. Each loader first calls
' pr_clear_menu_items on every report menu with a group name. It then reads the rows and calls
' pr_add_menu_item with that same group name for each menu whose letter appears in the row's
' location string. The tab-change handler sets the status caption and gScreenSection, resizes
' tabFiling around subButtons, and then repopulates and focuses the selected tab.
' pr_filing_tabchanged lets other code rerun that handler without a real event.
Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_load_custom_reports()

        Dim xsql, xformname, xloc As String
        Dim otemp As OleDb.OleDbDataReader

        ' The group name "Custom" is passed to both the clearing and the adding calls, so each
        ' reload works on the same group of entries.
        xformname = "Custom"

        pr_clear_menu_items(xformname, Me.mnuBookingsReport)
        pr_clear_menu_items(xformname, Me.mnuCustomersReport)
        pr_clear_menu_items(xformname, Me.mnuPetsReport)
        pr_clear_menu_items(xformname, Me.mnuInvoicesReport)
        pr_clear_menu_items(xformname, Me.mnuAdhocsReport)
        pr_clear_menu_items(xformname, Me.mnuPmtsReport)
        pr_clear_menu_items(xformname, Me.mnuDailyReport)
        pr_clear_menu_items(xformname, Me.mnuVetsReport)
        pr_clear_menu_items(xformname, Me.mnuAddrReport)

        ' Rows are sorted by custom_name, so items are added to each menu in name order.
        xsql = "select custom_name, custom_locations2 from tblcustom order by 1"
        otemp = common.fn_select(xsql)
        ' One row can land in several menus. For example, a location string "CF" adds the report
        ' under both the bookings and the invoices menus. InStr returns 0 when the letter is
        ' absent.
        While otemp.Read
            xloc = otemp("custom_locations2")
            If InStr(xloc, "C") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuBookingsReport)
            If InStr(xloc, "D") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuCustomersReport)
            If InStr(xloc, "E") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuPetsReport)
            If InStr(xloc, "F") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuInvoicesReport)
            If InStr(xloc, "G") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuAdhocsReport)
            If InStr(xloc, "H") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuPmtsReport)
            If InStr(xloc, "I") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuVetsReport)
            If InStr(xloc, "J") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuDailyReport)
            If InStr(xloc, "K") > 0 Then pr_add_menu_item(otemp("custom_name"), xformname, Me.mnuAddrReport)
        End While
        ' The reader is closed only after the loop has consumed every row.
        otemp.Close()

    End Sub
    Private Sub pr_load_email_templates()

        Dim xsql, xformname, xloc As String
        Dim otemp As OleDb.OleDbDataReader

        ' Bookings and invoices menus are cleared of three groups, "Template", "Template_bookings"
        ' and "Template_provisional", because templates for those two menus can be added under any
        ' of them.
        xformname = "Template"

        pr_clear_menu_items(xformname, Me.mnuBookingsReport)
        pr_clear_menu_items(xformname & "_bookings", Me.mnuBookingsReport)
        pr_clear_menu_items(xformname & "_provisional", Me.mnuBookingsReport)
        pr_clear_menu_items(xformname, Me.mnuCustomersReport)
        pr_clear_menu_items(xformname, Me.mnuPetsReport)
        pr_clear_menu_items(xformname, Me.mnuInvoicesReport)
        pr_clear_menu_items(xformname & "_bookings", Me.mnuInvoicesReport)
        pr_clear_menu_items(xformname & "_provisional", Me.mnuInvoicesReport)
        pr_clear_menu_items(xformname, Me.mnuAdhocsReport)
        pr_clear_menu_items(xformname, Me.mnuPmtsReport)
        pr_clear_menu_items(xformname, Me.mnuDailyReport)
        pr_clear_menu_items(xformname, Me.mnuVetsReport)
        pr_clear_menu_items(xformname, Me.mnuAddrReport)

        xsql = "select et_name, et_locations from tblemailtemplate order by 1"
        otemp = common.fn_select(xsql)
        While otemp.Read
            xloc = otemp("et_locations")
            ' Letters C and U decide the bookings group. Both letters give "Template", C alone
            ' gives "Template_bookings" and U alone gives "Template_provisional". For example,
            ' "CU" goes to "Template" and "U" goes to "Template_provisional". With neither letter,
            ' nothing is added.
            If InStr(xloc, "C") > 0 Or InStr(xloc, "U") > 0 Then
                If InStr(xloc, "C") > 0 And InStr(xloc, "U") > 0 Then
                    pr_add_menu_item(otemp("et_name"), xformname, Me.mnuBookingsReport)
                Else
                    If InStr(xloc, "C") > 0 Then
                        pr_add_menu_item(otemp("et_name"), xformname & "_bookings", Me.mnuBookingsReport)
                    Else
                        pr_add_menu_item(otemp("et_name"), xformname & "_provisional", Me.mnuBookingsReport)
                    End If
                End If
            End If
            If InStr(xloc, "D") > 0 Then pr_add_menu_item(otemp("et_name"), xformname, Me.mnuCustomersReport)
            If InStr(xloc, "E") > 0 Then pr_add_menu_item(otemp("et_name"), xformname, Me.mnuPetsReport)
            ' Letters F and W pick the invoices group in the same way that C and U do for
            ' bookings.
            If InStr(xloc, "F") > 0 Or InStr(xloc, "W") > 0 Then
                If InStr(xloc, "F") > 0 And InStr(xloc, "W") > 0 Then
                    pr_add_menu_item(otemp("et_name"), xformname, Me.mnuInvoicesReport)
                Else
                    If InStr(xloc, "F") > 0 Then
                        pr_add_menu_item(otemp("et_name"), xformname & "_bookings", Me.mnuInvoicesReport)
                    Else
                        pr_add_menu_item(otemp("et_name"), xformname & "_provisional", Me.mnuInvoicesReport)
                    End If
                End If
            End If
            If InStr(xloc, "G") > 0 Then pr_add_menu_item(otemp("et_name"), xformname, Me.mnuAdhocsReport)
            If InStr(xloc, "H") > 0 Then pr_add_menu_item(otemp("et_name"), xformname, Me.mnuPmtsReport)
            If InStr(xloc, "I") > 0 Then pr_add_menu_item(otemp("et_name"), xformname, Me.mnuVetsReport)
            If InStr(xloc, "J") > 0 Then pr_add_menu_item(otemp("et_name"), xformname, Me.mnuDailyReport)
            If InStr(xloc, "K") > 0 Then pr_add_menu_item(otemp("et_name"), xformname, Me.mnuAddrReport)
        End While
        otemp.Close()

    End Sub

    ''' <summary>
    ''' The handler ignores sender and e, so passing Nothing for both is enough to rerun it.
    ''' </summary>
    Public Sub pr_filing_tabchanged()

        tabFiling_SelectedIndexChanged(Nothing, Nothing)

    End Sub
    Private Sub tabFiling_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabFiling.SelectedPageChanged

        ' Only the run view sets a caption. Because the Else branch is empty, other tabs leave
        ' ssRows showing whatever caption it had before.
        If Me.tabFiling.SelectedTabPage.Name = "tabrunview" Then
            ssRows.Caption = "Use drag && drop to move pet, mouse = 1 day, Ctrl+mouse = future, Shift+mouse = all"
        Else

        End If
        ' gScreenSection receives the tab's visible text, not its Name.
        gScreenSection = Me.tabFiling.SelectedTabPage.Text
        ' On bookings and invoices the tab stops 10 pixels above subButtons, keeping them visible.
        ' For example, with tabFiling at Y=50 and subButtons at Y=500 the height becomes 440.
        ' Other tabs stretch down to subButtons' bottom edge, so height 40 gives 490, and
        ' subButtons is sent behind the tab.
        If Me.tabFiling.SelectedTabPage.Name = "tabbookings" Or Me.tabFiling.SelectedTabPage.Name = "tabinvoices" Then
            Me.tabFiling.Height = subButtons.Location.Y - Me.tabFiling.Location.Y - 10
            Me.tabFiling.Width = subButtons.Width
        Else
            Me.tabFiling.Height = subButtons.Location.Y + subButtons.Height - Me.tabFiling.Location.Y
            Me.tabFiling.Width = subButtons.Width
            subButtons.SendToBack()
        End If

        ' Matching is by the page's Name, so a tab with no listed name is neither populated nor
        ' focused. The run view calls pr_populate_daily_view with 0 and focuses no search menu.
        Select Case Me.tabFiling.SelectedTabPage.Name
            Case "tabbookings"
                pr_populate_bookings(True)
                Me.mnuBookingsSearch.Focus()
            Case "tabcustomers"
                pr_populate_customers(True)
                Me.mnuCustomersSearch.Focus()
            Case "tabpets"
                pr_populate_pets(True)
                Me.mnuPetsSearch.Focus()
            Case "tabinvoices"
                pr_populate_invoices(True)
                Me.mnuInvoicesSearch.Focus()
            Case "tabadhocs"
                pr_populate_adhocs(True)
                Me.mnuAdhocsSearch.Focus()
            Case "tabpayments"
                pr_populate_payments(True)
                Me.mnuPmtsSearch.Focus()
            Case "tabrunview"
                pr_populate_daily_view(0)
            Case "tabvets"
                pr_populate_vets(True)
                Me.mnuVetsSearch.Focus()
            Case "tabaddressbook"
                pr_populate_address_book(True)
                Me.mnuAddrSearch.Focus()
            Case "tabinsurers"
                pr_populate_insurers(True)
                Me.mnuInsurerSearch.Focus()
        End Select

    End Sub

End Class
End Namespace
