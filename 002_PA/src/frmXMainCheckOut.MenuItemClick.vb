' Handles the check-out form's popup report menu and reloads the check-in grid while keeping the
' same pet focused. menu_ItemClick branches on the clicked item's Tag. Single-row reports take
' bk_no, cust_no and pet_no from viewCheckIn's focused row. The bulk cases build a query from the
' selected tab of tabCheckIn and the date in dtpCheckIn, then pass it to pr_create_RTF_report_all.
' pr_load_data_with_focus saves the focused pet and scroll position, calls pr_load_data, then
' restores both.
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraLayout
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPivotGrid
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.XtraNavBar

Namespace PA
Partial Public Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Each menu item carries its report kind in Tag and the report or template name in Caption.
    ''' The Caption is passed through unchanged as the first argument of every report routine called
    ''' here.
    ''' </summary>
    Private Sub menu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Closes the bar manager's open menus before any report work starts, so the popup is not
        ' left showing while the report is produced.
        e.Item.Manager.CloseMenus()
        Dim tag As Object = e.Item.Tag
        ' Tag is an Object compared against string literals. An item whose Tag matches none of the
        ' cases does nothing.
        Select Case tag
            Case "MS Word"
                ' Without a selected row there are no focused-row values to pass, so the report is
                ' skipped.
                If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
                pr_create_MSW_report(e.Item.Caption, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"))
            Case "RTF"
                If viewCheckIn.SelectedRowsCount = 0 Then Exit Sub
                ' Same arguments as the Word report, plus sMenuAction.
                pr_create_RTF_report(e.Item.Caption, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), sMenuAction)
            Case "RTFAllPets"
                ' Produces one row per booking, customer and pet with the customer surname.
                ' DISTINCT collapses duplicates that come from several matching activity rows.
                ' Each case stops inside its WHERE clause so the filter added below can continue
                ' it with "and".
                Dim qsSQL As String = ""
                ' The tab caption picks the table that holds that service's date. Boarding uses
                ' the booking item checkout date. Grooming, Hydrotherapy, Walking and Day Camp use
                ' the diary date. Training, Clubs and Events use their own day or event tables.
                Select Case tabCheckIn.SelectedTabPage.Text
                    Case "Boarding"
                        qsSQL = "select distinct bk_no, bk_cust_no, bi_pet_no, cust_surname" _
                        & " from tblbooking,tblcustomer,tblbookingitem" _
                        & " where bk_cust_no=cust_no and bk_no=bi_bk_no" _
                        & " and bi_checkout_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Grooming"
                        qsSQL = "select distinct bk_no, bk_cust_no, d_pet_no, cust_surname" _
                        & " from tblbooking,tblcustomer,tbldiary" _
                        & " where bk_cust_no=cust_no and bk_no=d_bk_no" _
                        & " and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Training"
                        qsSQL = "select distinct bk_no, bk_cust_no, bi_pet_no, cust_surname" _
                        & " from tblbooking,tblcustomer,tblbookingitem,tbltrainday" _
                        & " where bk_cust_no=cust_no and bk_no=bi_bk_no and bk_tr_no=td_tr_no and bk_ti_no=td_ti_no" _
                        & " and td_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Hydrotherapy"
                        qsSQL = "select distinct bk_no, bk_cust_no, d_pet_no, cust_surname" _
                        & " from tblbooking,tblcustomer,tbldiary" _
                        & " where bk_cust_no=cust_no and bk_no=d_bk_no" _
                        & " and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Walking"
                        qsSQL = "select distinct bk_no, bk_cust_no, d_pet_no, cust_surname" _
                        & " from tblbooking,tblcustomer,tbldiary" _
                        & " where bk_cust_no=cust_no and bk_no=d_bk_no" _
                        & " and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Day Camp"
                        qsSQL = "select distinct bk_no, bk_cust_no, d_pet_no, cust_surname" _
                        & " from tblbooking,tblcustomer,tbldiary" _
                        & " where bk_cust_no=cust_no and bk_no=d_bk_no" _
                        & " and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Clubs"
                        qsSQL = "select distinct bk_no, bk_cust_no, bi_pet_no, cust_surname" _
                        & " from tblbooking,tblcustomer,tblbookingitem,tblclubday" _
                        & " where bk_cust_no=cust_no and bk_no=bi_bk_no and cd_bk_no=bk_no" _
                        & " and cd_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Events"
                        ' The joined tables supply no pet number for events, so a literal 0 fills
                        ' the pet column.
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tblevent" _
                        & " where bk_cust_no=cust_no and bk_ev_no=ev_no" _
                        & " and ev_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                End Select

                ' fn_dbbktype turns the tab caption into the stored booking type code. Only
                ' bookings with status '', 'V' or 'O' are kept. Ordering by surname sets the order
                ' of the combined report.
                qsSQL = qsSQL & " and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and bk_status in ('', 'V', 'O') order by cust_surname "
                pr_create_RTF_report_all(e.Item.Caption, qsSQL, sMenuAction)
            Case "RTFAllBookings"
                ' Same as the all-pets query, except the pet column is always 0, so DISTINCT
                ' leaves one row per booking. For example, booking 100 with pets 1 and 2 gives
                ' rows (100, c, 1) and (100, c, 2) for all pets. Here it gives only (100, c, 0).
                Dim qsSQL As String = ""
                Select Case tabCheckIn.SelectedTabPage.Text
                    Case "Boarding"
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tblbookingitem" _
                        & " where bk_cust_no=cust_no and bk_no=bi_bk_no" _
                        & " and bi_checkout_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Grooming"
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tbldiary" _
                        & " where bk_cust_no=cust_no and bk_no=d_bk_no" _
                        & " and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Training"
                        ' No booking item join is needed here because no pet number is selected.
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tbltrainday" _
                        & " where bk_cust_no=cust_no and bk_tr_no=td_tr_no and bk_ti_no=td_ti_no" _
                        & " and td_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Hydrotherapy"
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tbldiary" _
                        & " where bk_cust_no=cust_no and bk_no=d_bk_no" _
                        & " and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Walking"
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tbldiary" _
                        & " where bk_cust_no=cust_no and bk_no=d_bk_no" _
                        & " and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Day Camp"
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tbldiary" _
                        & " where bk_cust_no=cust_no and bk_no=d_bk_no" _
                        & " and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Clubs"
                        ' Clubs likewise drop the booking item join and match club days directly
                        ' on the booking number.
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tblclubday" _
                        & " where bk_cust_no=cust_no and cd_bk_no=bk_no" _
                        & " and cd_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Events"
                        qsSQL = "select distinct bk_no, bk_cust_no, 0, cust_surname" _
                        & " from tblbooking,tblcustomer,tblevent" _
                        & " where bk_cust_no=cust_no and bk_ev_no=ev_no" _
                        & " and ev_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                End Select

                qsSQL = qsSQL & " and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and bk_status in ('', 'V', 'O') order by cust_surname "
                pr_create_RTF_report_all(e.Item.Caption, qsSQL, sMenuAction)

            Case "Custom"
                ' The picker's date is passed three times as the date arguments, followed by the
                ' focused row's identifiers, the booking type code, -1 and sMenuAction.
                pr_run_custom_report(e.Item.Caption, dtpCheckIn.DateTime, dtpCheckIn.DateTime, dtpCheckIn.DateTime, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), fn_dbbktype(tabCheckIn.SelectedTabPage.Text), -1, sMenuAction)
            Case "Template"
                ' Uses the same argument list as the custom report, but runs the email template
                ' named by the caption.
                pr_run_email_template(e.Item.Caption, dtpCheckIn.DateTime, dtpCheckIn.DateTime, dtpCheckIn.DateTime, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), fn_dbbktype(tabCheckIn.SelectedTabPage.Text), -1, sMenuAction)
        End Select
    End Sub

    ''' <summary>
    ''' Reloads the grid, then refocuses the row with the previously focused pet number and tries to
    ''' restore the scroll position.
    ''' </summary>
    Private Sub pr_load_data_with_focus()

        ' Top row and pet number are read before the reload because pr_load_data replaces the
        ' rows. Row handles are not reused afterwards; the pet number is the matching key.
        Dim iCurrentTopRowIndex As Integer = viewCheckIn.TopRowIndex
        Dim iPetNo As Integer = viewCheckIn.GetFocusedRowCellValue("pet_no")
        Dim iCurrentRowHandle As Integer

        Call pr_load_data()

        Dim bFound As Object = False
        For iCurrentRowHandle = 0 To viewCheckIn.RowCount - 1
            ' The first row with the same pet number wins. If the pet appears on several rows, the
            ' later ones are never focused.
            If iPetNo = viewCheckIn.GetRowCellValue(iCurrentRowHandle, "pet_no") Then
                viewCheckIn.FocusedRowHandle = iCurrentRowHandle
                bFound = True
                Exit For
            End If
        Next iCurrentRowHandle

        ' reset the row position
        If bFound = False Then Exit Sub
        ' Restores the previous scroll position so the grid does not jump back to the top after
        ' reloading.
        viewCheckIn.TopRowIndex = iCurrentTopRowIndex

        ' The IsRowVisible result decides whether the focused row still needs to be scrolled
        ' toward after the old top row is restored.
        If (viewCheckIn.IsRowVisible(viewCheckIn.FocusedRowHandle) = Nothing) Then


            ' Scrolls downward (+1) when the focused row lies below the current top row, otherwise
            ' upward (-1).
            Dim iDirection As Integer = IIf(viewCheckIn.TopRowIndex < viewCheckIn.FocusedRowHandle, 1, -1)
            Dim y As Integer
            ' Moves TopRowIndex one row at a time toward the focused row handle. It stops at the
            ' first position where the visibility check succeeds. For example, with top row 10 and
            ' focused row 4, y runs 10, 9, 8 and so on.
            For y = viewCheckIn.TopRowIndex To viewCheckIn.FocusedRowHandle Step iDirection
                viewCheckIn.TopRowIndex = y
                If viewCheckIn.IsRowVisible(viewCheckIn.FocusedRowHandle) = True Then
                    ' Steps one row past the position that passed the check. If the check succeeds
                    ' at y = 6 in the example above, the top row becomes 5.
                    viewCheckIn.TopRowIndex = y + iDirection
                    Exit For
                End If
            Next
        End If
    End Sub
End Class
End Namespace
