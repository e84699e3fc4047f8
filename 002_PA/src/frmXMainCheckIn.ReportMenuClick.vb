' Handles report-menu clicks on the check-in form, and reloads its grid while keeping the user's
' place. menu_ItemClick branches on the clicked item's Tag. Per-row reports take the booking,
' customer and pet numbers from the focused row of viewCheckIn. List reports build a SQL query
' from the selected tab and the date in dtpCheckIn, then hand it to the RTF list routine along
' with sMenuAction. pr_load_data_with_focus records the top row and the focused pet number, calls
' pr_load_data, then refocuses that pet and scrolls until it shows.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI

Namespace PA
Partial Public Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub menu_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        e.Item.Manager.CloseMenus() 'CLOSE MENU ON CLICK - AUTO DOES NOT WORK WITH ALLOWHTMLDRAW:FALSE?
        Dim sReport As String = ""

        'MS Word Report for logged in record pet
        Select Case e.Item.Tag
            ' The guard tests the selection count, but the values passed come from the focused
            ' row, so with several rows selected only the focused one is reported.
            Case "MS Word"
                If viewCheckIn.SelectedRowsCount = 0 Then Return
                pr_create_MSW_report(e.Item.Caption, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"))

            Case "RTF"
                If viewCheckIn.SelectedRowsCount = 0 Then Return
                ' Unlike the MS Word branch, this call also receives sMenuAction, which is shared
                ' form state.
                pr_create_RTF_report(e.Item.Caption, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), sMenuAction)
                Return

            Case "RTFAllPets" 'ALL PETS CHECK IN/OUT LIST
                sReport = ""
                ' The tab caption picks the query. Every query ends inside its where clause so
                ' that the shared suffix after End Select can append further conditions with
                ' "and".
                Select Case tabCheckIn.SelectedTabPage.Text
                    Case "Boarding"
                        ' Boarding matches on the booking item's check-in date. Grooming,
                        ' Hydrotherapy, Walking and Day Camp match on the diary date, Training and
                        ' Clubs on their day tables, and Events on the event date.
                        sReport = "select distinct bk_no, bk_cust_no, bi_pet_no, cust_surname from tblbooking,tblcustomer,tblbookingitem " _
                            & "where bk_cust_no=cust_no and bk_no=bi_bk_no and bi_checkin_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Grooming"
                        sReport = "select distinct bk_no, bk_cust_no, d_pet_no, cust_surname from tblbooking,tblcustomer,tbldiary " _
                            & "where bk_cust_no=cust_no and bk_no=d_bk_no and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Training"
                        sReport = "select distinct bk_no, bk_cust_no, bi_pet_no, cust_surname from tblbooking,tblcustomer,tblbookingitem,tbltrainday " _
                            & "where bk_cust_no=cust_no and bk_no=bi_bk_no and bk_tr_no=td_tr_no and bk_ti_no=td_ti_no and td_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Hydrotherapy"
                        sReport = "select distinct bk_no, bk_cust_no, d_pet_no, cust_surname from tblbooking,tblcustomer,tbldiary " _
                            & "where bk_cust_no=cust_no and bk_no=d_bk_no and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Walking"
                        sReport = "select distinct bk_no, bk_cust_no, d_pet_no, cust_surname from tblbooking,tblcustomer,tbldiary " _
                            & "where bk_cust_no=cust_no and bk_no=d_bk_no and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Day Camp"
                        sReport = "select distinct bk_no, bk_cust_no, d_pet_no, cust_surname from tblbooking,tblcustomer,tbldiary " _
                            & "where bk_cust_no=cust_no and bk_no=d_bk_no and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Clubs"
                        sReport = "select distinct bk_no, bk_cust_no, bi_pet_no, cust_surname from tblbooking,tblcustomer,tblbookingitem,tblclubday " _
                            & "where bk_cust_no=cust_no and bk_no=bi_bk_no and cd_bk_no=bk_no and cd_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Events"
                        ' Events selects a literal 0 in the third column where the other queries
                        ' select a pet number.
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tblevent " _
                            & "where bk_cust_no=cust_no and bk_ev_no=ev_no and ev_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                End Select
                ' The booking type comes from fn_dbbktype of the same tab caption, so the type
                ' filter and the tab agree. Only statuses '', 'V' and 'O' are listed, sorted by
                ' surname. For example, Grooming on a chosen date ends as "...d_date=<date> and
                ' bk_type='<type>' and bk_status in (...) order by cust_surname".
                sReport = sReport & " and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and bk_status in ('', 'V', 'O') order by cust_surname "
                pr_create_RTF_report_all(e.Item.Caption, sReport, sMenuAction)

            ' Mirrors RTFAllPets, but every query puts 0 in the third column. Distinct therefore
            ' collapses a booking's pets into one row per booking and customer.
            Case "RTFAllBookings" 'BOOKING NOT PET LIST
                sReport = ""
                Select Case tabCheckIn.SelectedTabPage.Text
                    Case "Boarding"
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tblbookingitem " _
                            & "where bk_cust_no=cust_no and bk_no=bi_bk_no and bi_checkin_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Grooming"
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tbldiary " _
                            & "where bk_cust_no=cust_no and bk_no=d_bk_no and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Training"
                        ' Unlike the per-pet Training query, this one drops the tblbookingitem
                        ' join, since no pet column is needed.
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tbltrainday " _
                            & "where bk_cust_no=cust_no and bk_tr_no=td_tr_no and bk_ti_no=td_ti_no and td_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Hydrotherapy"
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tbldiary " _
                            & "where bk_cust_no=cust_no and bk_no=d_bk_no and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Walking"
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tbldiary " _
                            & "where bk_cust_no=cust_no and bk_no=d_bk_no and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Day Camp"
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tbldiary " _
                            & "where bk_cust_no=cust_no and bk_no=d_bk_no and d_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Clubs"
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tblclubday " _
                            & "where bk_cust_no=cust_no and cd_bk_no=bk_no and cd_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                    Case "Events"
                        sReport = "select distinct bk_no, bk_cust_no, 0, cust_surname from tblbooking,tblcustomer,tblevent " _
                            & "where bk_cust_no=cust_no and bk_ev_no=ev_no and ev_date= " & fn_SQLdate(dtpCheckIn.EditValue)
                End Select
                sReport = sReport & " and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and bk_status in ('', 'V', 'O') order by cust_surname "
                pr_create_RTF_report_all(e.Item.Caption, sReport, sMenuAction)

            Case "Custom"
                ' The check-in date is passed three times, along with -1. No selected-row check
                ' precedes this call or the Template one.
                pr_run_custom_report(e.Item.Caption, dtpCheckIn.DateTime, dtpCheckIn.DateTime, dtpCheckIn.DateTime, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), fn_dbbktype(tabCheckIn.SelectedTabPage.Text), -1, sMenuAction)

            Case "Template"
                pr_run_email_template(e.Item.Caption, dtpCheckIn.DateTime, dtpCheckIn.DateTime, dtpCheckIn.DateTime, viewCheckIn.GetFocusedRowCellValue("bk_no"), viewCheckIn.GetFocusedRowCellValue("cust_no"), viewCheckIn.GetFocusedRowCellValue("pet_no"), fn_dbbktype(tabCheckIn.SelectedTabPage.Text), -1, sMenuAction)
        End Select
    End Sub

    ''' <summary>
    ''' Callers use this instead of pr_load_data when the grid must keep its scroll position and
    ''' focused pet after a refresh.
    ''' </summary>
    Private Sub pr_load_data_with_focus()
        'SAME AS PR_LOAD_DATA BUT DOESNT RESETS VIEW POSITION
        Dim iRowTop As Integer = viewCheckIn.TopRowIndex
        ' This holds the focused row's pet_no, not a count. It is captured before the reload
        ' replaces the rows.
        Dim iCount As Integer = viewCheckIn.GetFocusedRowCellValue("pet_no")
        Dim i As Integer, bUpdate As Object
        Dim iCurrentPos As Integer

        pr_load_data()

        'GET CURRENT ROW POSITION FOR BOOKING NO AND SET FOCUS
        bUpdate = False
        ' This is a linear scan of the reloaded rows. The first row whose pet_no matches wins, so
        ' a pet that appears in more than one row gets focus on its earliest row.
        For i = 0 To viewCheckIn.RowCount - 1
            If iCount = viewCheckIn.GetRowCellValue(i, "pet_no") Then
                viewCheckIn.FocusedRowHandle = i
                bUpdate = True
                Exit For
            End If
        Next i

        ' If the pet is no longer in the grid, focus stays wherever pr_load_data left it and the
        ' old top row is not restored.
        If bUpdate = False Then Exit Sub

        'SET ORIGINAL ROW POSITION OF VIEW TO DISPLAY FOR USER IF THE CURRENT ENTRY HAS CHANGED (NOT IN VIEW ANY MORE)
        viewCheckIn.TopRowIndex = iRowTop
        ' Restoring the old top row can leave the refocused row off-screen, for example when rows
        ' above it were added or removed by the reload.
        If viewCheckIn.IsRowVisible(viewCheckIn.FocusedRowHandle) = RowVisibleState.Hidden Then
            ' The step is +1 when the focused row lies below the top row and -1 when it lies
            ' above, so the loop walks toward it.
            iCurrentPos = IIf(viewCheckIn.TopRowIndex < viewCheckIn.FocusedRowHandle, 1, -1)
            ' The top row moves one row at a time until the focused row first becomes visible,
            ' then moves one step further. For example, with top 5 and focused 40, the step is +1.
            ' If row 40 first shows at top 21, the top row ends at 22.
            For i = viewCheckIn.TopRowIndex To viewCheckIn.FocusedRowHandle Step iCurrentPos
                viewCheckIn.TopRowIndex = i

                If viewCheckIn.IsRowVisible(viewCheckIn.FocusedRowHandle) = RowVisibleState.Visible Then
                    viewCheckIn.TopRowIndex = i + iCurrentPos
                    Exit For
                End If
            Next
        End If
    End Sub

End Class
End Namespace
