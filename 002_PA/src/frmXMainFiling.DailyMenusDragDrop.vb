' Drives the daily run grid of the main filing form: option toggles and context-menu items that
' act on the booking under the focused cell, plus a mouse drag that moves a pet's run allocation.
' Each menu handler follows the same steps: it needs a selected row, skips the first visible
' column in Allocations mode, checks access, reads the cell's keys with fn_get_keys, opens a
' dialog, and on OK rebuilds the grid from the current TopRowIndex. The drag shares form-level
' state across three handlers. MouseDown records DragDropHitInfo, DragDropKeys and a floating
' txtCell whose text prefix encodes the move scope, MouseMove carries txtCell with the cursor, and
' MouseUp reads that prefix, checks for closed runs and clashes, rewrites tblrunoccupancy and
' repopulates. MouseUp relies on MouseDown having run first in the same gesture.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.PivotGrid
Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Grid Drag & Drop"

#End Region

#Region "Daily View"

    ''' <summary>
    ''' Each display option rebuilds the grid, passing the current top visible row to
    ''' pr_populate_daily_view.
    ''' </summary>
    Private Sub chkCustomerName_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDailyOptionsCustomerNameFirst.CheckedChanged
        pr_populate_daily_view(viewDaily.TopRowIndex)
    End Sub

    Private Sub chkMergeCells_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDailyOptionsMergeCells.CheckedChanged
        pr_populate_daily_view(viewDaily.TopRowIndex)
    End Sub

    Private Sub chkTimes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDailyOptionsInOutTimes.CheckedChanged
        pr_populate_daily_view(viewDaily.TopRowIndex)
    End Sub

    Private Sub mnuDailyShowCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyShowCustomer.ItemClick
        ' A booking action needs a row; with nothing selected the keys would describe no booking.
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub

        ' In Allocations mode column 0 is not a day column (day columns start at VisibleIndex 1,
        ' as MouseUp's date arithmetic shows), so it carries no booking keys.
        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub

        If Not fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) Then Exit Sub

        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()

        ' A cust_no of 0 means the focused cell holds no customer, so no dialog opens.
        If Not keys.cust_no = 0 Then
            If frmXCustomer.ShowDialog("Modify", keys.cust_no) = Windows.Forms.DialogResult.OK Then pr_populate_daily_view(viewDaily.TopRowIndex)
        End If
    End Sub

    Private Sub mnuDailyShowPet_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyShowPet.ItemClick
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub

        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub

        If Not fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub

        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()

        ' The pet dialog needs both the owning customer and the pet, so both keys must be
        ' non-zero.
        If Not keys.pet_no = 0 And Not keys.cust_no = 0 Then
            If frmXPetDetails.ShowDialog("Modify", keys.cust_no, keys.pet_no) = Windows.Forms.DialogResult.OK Then pr_populate_daily_view(viewDaily.TopRowIndex)
        End If
    End Sub

    Private Sub mnuDailyRuns_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyRuns.ItemClick
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub

        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub

        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()

        ' pr_get_booking loads the booking into the shared gBk, which frmXRun edits and the writes
        ' below read back.
        If Not keys.bk_no = 0 Then
            Call pr_get_booking(keys.bk_no, -1)
            If frmXRun.ShowDialog("Runs") = Windows.Forms.DialogResult.OK Then

                ' On OK the allocation is rewritten from scratch: old occupancy rows are deleted
                ' first so pr_insert_runs does not add duplicates beside them.
                fn_sql_write("delete from tblrunoccupancy where ro_bk_no=" & gBk.iBkNo)

                fn_sql_write("update tblbooking set bk_run_lock='" & gBk.sRunLock & "' where bk_no=" & gBk.iBkNo)

                ' The loop stops one short of the array's upper bound, so with UBound 3 it inserts
                ' runs for pets at indices 0, 1 and 2.
                For i As Integer = 0 To UBound(gBk.aPets) - 1
                    Call pr_insert_runs(gBk.iBkNo, gBk.aPets(i).iPetno)
                Next

                ' Run counts are cleared and rebuilt the same way, then the allocation string from
                ' the dialog is saved.
                fn_sql_write("delete from tblbkrun where br_bk_no=" & gBk.iBkNo)
                Call pr_insert_runcount(gBk.iBkNo)
                fn_sql_write("update tblbooking set bk_alloc='" & gBk.sAlloc & "' where bk_no=" & gBk.iBkNo)

                pr_populate_daily_view(viewDaily.TopRowIndex)

            End If
        End If
    End Sub

    Private Sub mnuDailyGoToCheckIn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyGoToCheckIn.ItemClick
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub

        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub
        Dim dCheckDate As Date

        ' Today is the fallback when no booking item row matches the booking and pet.
        dCheckDate = Today
        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()

        If Not keys.bk_no = 0 Then
            Dim rsTemp As OleDbDataReader = fn_select("select bi_checkin_date from tblbookingitem where bi_bk_no=" & keys.bk_no & " and bi_pet_no=" & keys.pet_no)
            If rsTemp.Read Then
                dCheckDate = rsTemp("bi_checkin_date")
            End If
            rsTemp.Close()

            ' The check-in screen is brought up first; only then are its date and its Boarding tab
            ' set to the pet's check-in date.
            frmXMainMDI.checkin_ItemChanged()
            frmXMainCheckIn.dtpCheckIn.EditValue = dCheckDate
            pr_set_tab_from_text(frmXMainCheckIn.tabCheckIn, "Boarding")
        End If
    End Sub

    Private Sub mnuDailyGoToCheckOut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyGoToCheckOut.ItemClick
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub

        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub
        Dim dCheckDate As Date

        dCheckDate = Today
        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()

        If Not keys.bk_no = 0 Then
            ' Mirrors the check-in handler but reads the check-out date and drives the check-out
            ' screen, whose date control is also named dtpCheckIn.
            Dim rsTemp As OleDbDataReader = fn_select("select bi_checkout_date from tblbookingitem where bi_bk_no=" & keys.bk_no & " and bi_pet_no=" & keys.pet_no)
            If rsTemp.Read Then
                dCheckDate = rsTemp("bi_checkout_date")
            End If
            rsTemp.Close()

            frmXMainMDI.checkout_ItemChanged()
            frmXMainCheckOut.dtpCheckIn.EditValue = dCheckDate
            pr_set_tab_from_text(frmXMainCheckOut.tabCheckIn, "Boarding")
        End If
    End Sub

    Private Sub mnuDailyPrintDetail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewDetail.ItemClick
        ' Menus close before the access prompt or report can appear.
        e.Item.Manager.CloseMenus()
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_RUNVIEW_DETAIL, True) Then Exit Sub

        ' With no animal chosen, the report receives a comboPair of -99 meaning All.
        If cmbDailyViewAnimal.SelectedIndex = -1 Then
            Call reports.pr_runreport_run_detail(dtpDailyView.DateTime, New comboPair(-99, "All"), sMenuAction)
        Else
            Call reports.pr_runreport_run_detail(dtpDailyView.DateTime, cmbDailyViewAnimal.SelectedItem, sMenuAction)
        End If

    End Sub

    Private Sub mnuDailyPrintSummary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyPreviewSummary.ItemClick
        e.Item.Manager.CloseMenus()
        If Not fn_access_allowed(access_index.C_ACCESS_RPT_RUNVIEW_SUMMARY, True) Then Exit Sub

        If cmbDailyViewAnimal.SelectedIndex = -1 Then
            ' The summary spans one calendar month from the view date, for example 10 March to 10
            ' April.
            Call reports.pr_runreport_run_summary(dtpDailyView.DateTime, DateAdd(DateInterval.Month, 1, dtpDailyView.DateTime), New comboPair(-99, "All"), sMenuAction)
        Else
            Call reports.pr_runreport_run_summary(dtpDailyView.DateTime, DateAdd(DateInterval.Month, 1, dtpDailyView.DateTime), cmbDailyViewAnimal.SelectedItem, sMenuAction)
        End If
    End Sub

    Private Sub mnuDailyProperties_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyProperties.ItemClick
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub

        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub
        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()

        If Not keys.bk_no = 0 Then
            frmXBkProp.ShowDialog(keys.bk_no)
        End If
    End Sub

    Private Sub mnuDailyRecur_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyRecur.ItemClick
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub

        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub

        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub
        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()

        If Not keys.bk_no = 0 Then
            If frmXRecurring.ShowDialog(keys.bk_no) = Windows.Forms.DialogResult.OK Then pr_populate_daily_view(viewDaily.TopRowIndex)
        End If
    End Sub

    Private Sub mnuDailyShowInvoice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyShowInvoice.ItemClick
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub

        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub

        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()

        If Not keys.bk_no = 0 Then
            ' Unlike the other dialogs, OK here does not trigger a repopulate.
            If frmXInvoice.ShowDialog("Invoice", keys.bk_no, 0) = Windows.Forms.DialogResult.OK Then
            End If
        End If
    End Sub

    Private Sub viewDaily_CalcRowHeight(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowHeightEventArgs) Handles viewDaily.CalcRowHeight
        ' Runs on each row-height calculation but writes only when the height differs from the
        ' cached sRunViewRowHeight, so the ini file is touched once per change. The key carries
        ' the animal value, for example runViewRowHeight_2, giving each animal type its own
        ' height.
        If Not CDbl(sRunViewRowHeight) = viewDaily.RowHeight AndAlso cmbDailyViewAnimal.SelectedItem IsNot Nothing Then
            Call pr_ini_write(MyBase.Name, "runViewRowHeight_" & DirectCast(cmbDailyViewAnimal.SelectedItem, comboPair).Value, viewDaily.RowHeight)
            sRunViewRowHeight = viewDaily.RowHeight
        End If
    End Sub

    Private Sub viewDaily_CellMerge(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CellMergeEventArgs) Handles viewDaily.CellMerge
        ' Two empty cells never merge, so blank slots stay separate even with merging on.
        If e.CellValue1 = "" And e.CellValue2 = "" Then e.Merge = False : e.Handled = True
    End Sub

    Private Sub viewDaily_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles viewDaily.MouseDown
        ' Only the left button starts a drag.
        If Not e.Button = Windows.Forms.MouseButtons.Left Then Exit Sub

        If e.Button = MouseButtons.Middle Then Exit Sub

        ' Dragging is only available in Allocations mode.
        If Not radRunView.EditValue = "Allocations" Then Exit Sub

        ' The flag is set and the text cleared before any early exit, so MouseMove hides txtCell
        ' unless this press reaches a real cell.
        bMouseDown = True
        txtCell.Text = ""

        dragPoint.X = e.X
        dragPoint.Y = e.Y
        DragDropHitInfo = viewDaily.CalcHitInfo(dragPoint)

        If Not DragDropHitInfo.InRowCell Then Exit Sub

        Dim viewInfo As GridViewInfo = viewDaily.GetViewInfo
        ' txtCell is laid over the clicked cell; its bounds are grid-relative, so the grid
        ' control's location is added.
        Dim rc As Rectangle = viewInfo.GetGridCellInfo(DragDropHitInfo.RowHandle, DragDropHitInfo.Column).Bounds

        txtCell.Location = New Point(rc.X + gcDaily.Location.X, rc.Y + gcDaily.Location.Y)
        txtCell.Height = rc.Height
        txtCell.Width = rc.Width

        ' The delta keeps the grab point under the cursor. With the cell at X 130 and the click at
        ' 150, the delta is -20, so moving the cursor to 200 puts txtCell at 180.
        iDeltaX = txtCell.Location.X - e.X
        iDeltaY = txtCell.Location.Y - e.Y

        DragDropKeys = fn_get_keys(DragDropHitInfo.RowHandle, DragDropHitInfo.Column.Name)

        ' An empty cell leaves txtCell blank, so MouseMove never shows it and MouseUp ignores the
        ' drop.
        If DragDropKeys.cust_no = 0 Then Exit Sub

        ' A locked allocation shows a marker that MouseMove does not move and MouseUp discards.
        If DragDropKeys.run_lock = "Y" Then
            txtCell.Text = "<<< LOCKED >>>"
        Else
            txtCell.Text = viewDaily.GetRowCellValue(DragDropHitInfo.RowHandle, DragDropHitInfo.Column)

            ' The prefix is the only record of scope passed to MouseUp. Shift alone gives (All),
            ' Ctrl alone gives (Future), and both give (...), since the exact tests above fail
            ' when both are held. Other combinations, such as Shift with Alt, add no prefix and
            ' the move covers one day.
            If Control.ModifierKeys = Keys.Shift Then
                txtCell.Text = "(All) " & txtCell.Text
            ElseIf Control.ModifierKeys = Keys.Control Then
                txtCell.Text = "(Future) " & txtCell.Text
            ElseIf (Control.ModifierKeys() And Keys.Shift) = Keys.Shift And (Control.ModifierKeys() And Keys.Control) = Keys.Control Then
                txtCell.Text = "(...) " & txtCell.Text
            End If
        End If
    End Sub

    Private Sub viewDaily_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles viewDaily.MouseMove
        If Not radRunView.EditValue = "Allocations" Then Exit Sub

        ' Shown only while a press that found movable text is active; MouseUp clears bMouseDown,
        ' which hides it on the next move.
        If bMouseDown And txtCell.Text <> "" Then
            txtCell.Visible = True
            If txtCell.Text <> "<<< LOCKED >>>" Then
                pPoint.X = e.X + iDeltaX
                pPoint.Y = e.Y + iDeltaY
                txtCell.Location = pPoint
            End If
            ' Dragging past the grid's lower or upper edge scrolls by one row per move event.
            If txtCell.Location.Y > gcDaily.Height Then
                viewDaily.TopRowIndex = viewDaily.TopRowIndex + 1
            ElseIf txtCell.Location.Y < gcDaily.Top Then
                viewDaily.TopRowIndex = viewDaily.TopRowIndex - 1
            End If
        Else
            txtCell.Visible = False
        End If
    End Sub

    Private Sub viewDaily_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles viewDaily.MouseUp
        Dim rsTemp As OleDbDataReader
        Dim bInUse As Boolean = False
        Dim bIsClosed As Boolean = False
        Dim iClashCount As Integer = 0

        If Not radRunView.EditValue = "Allocations" Then Exit Sub

        bMouseDown = False

        ' Blank or locked text means nothing was picked up.
        If txtCell.Text = "" Or txtCell.Text = "<<< LOCKED >>>" Then
            txtCell.Visible = False
            Exit Sub
        End If

        dropPoint.X = e.X
        dropPoint.Y = e.Y

        Dim DropHitInfo As GridHitInfo
        DropHitInfo = viewDaily.CalcHitInfo(dropPoint)

        If Not DropHitInfo.InRowCell Then
            txtCell.Visible = False
            Exit Sub
        End If

        ' Dropping on the cell it came from changes nothing.
        If DragDropHitInfo.RowHandle = DropHitInfo.RowHandle And DragDropHitInfo.Column.VisibleIndex = DropHitInfo.Column.VisibleIndex Then
            txtCell.Visible = False
            Exit Sub
        End If

        If DragDropKeys.bk_no = 0 Then
            txtCell.Visible = False
            Exit Sub
        End If

        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then
            txtCell.Visible = False
            Exit Sub
        End If

        ' The row handle is used as an index into arDailyViewRecs, so grid rows must follow that
        ' list's order; the target run is that record's run_no.
        Dim iRunNumber As Integer = CType(arDailyViewRecs.Item(DropHitInfo.RowHandle), frmXMainFiling.DailyView).run_no
        ' Hidden before any prompt. An early exit below leaves the text set, but bMouseDown is
        ' already false.
        txtCell.Visible = False

        ' The All scope moves every occupancy row of this pet in this booking. It first refuses if
        ' any of them falls inside a closed period of the target run.
        If Mid(txtCell.Text, 1, 6) = "(All) " Then
            rsTemp = fn_select("select * from tblrunoccupancy, tblrunclosed where rc_run_no=" & iRunNumber & " and ro_gap <> 'Y' and ro_date between rc_start_date and rc_end_date and ro_bk_no=" & DragDropKeys.bk_no & " and ro_pet_no=" & DragDropKeys.pet_no & " ")
            bIsClosed = rsTemp.Read()
            rsTemp.Close()
            If bIsClosed = True Then
                MsgBox("This run is closed for some of these dates - changes were not saved.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Counts days within the pet's stay on which the target run holds rows from other
            ' bookings; the user may accept the clash.
            rsTemp = fn_select("select count(ro_date) from tblrunoccupancy, tblbookingitem where ro_run_no=" & iRunNumber & " and ro_ignore <> 'Y' and ro_gap <> 'Y' and ro_date between bi_checkin_date and bi_checkout_date and bi_bk_no=" & DragDropKeys.bk_no & " and bi_pet_no=" & DragDropKeys.pet_no & " and ro_bk_no<>" & DragDropKeys.bk_no & " ")
            rsTemp.Read()
            iClashCount = rsTemp(0)
            rsTemp.Close()
            If iClashCount > 0 Then
                If MsgBox("This run already has a pet from another booking for " & iClashCount & " days." & vbNewLine & vbNewLine & "Press 'Yes' to move the pet anyway or 'No' to cancel.", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical) = MsgBoxResult.No Then Exit Sub
            End If

            fn_sql_write("update tblrunoccupancy set ro_run_no= " & iRunNumber & " where ro_bk_no=" & DragDropKeys.bk_no & " and ro_pet_no=" & DragDropKeys.pet_no & " ")

        ElseIf Mid(txtCell.Text, 1, 9) = "(Future) " Or Mid(txtCell.Text, 1, 6) = "(...) " Then
            ' The Future scope moves rows dated from today onward, while (...) moves rows from the
            ' dragged column's date onward. With the view on 10 May and column 3, that date is 12
            ' May.
            Dim dCheckDate As Date = Today

            If Mid(txtCell.Text, 1, 6) = "(...) " Then
                dCheckDate = DateAdd(DateInterval.Day, DragDropHitInfo.Column.VisibleIndex - 1, dtpDailyView.DateTime)
            End If

            rsTemp = fn_select("select * from tblrunoccupancy, tblrunclosed where rc_run_no=" & iRunNumber & " and ro_ignore <> 'Y' and ro_gap <> 'Y' and ro_date between rc_start_date and rc_end_date and ro_date>=" & fn_SQLdate(dCheckDate) & " and ro_bk_no=" & DragDropKeys.bk_no & " and ro_pet_no=" & DragDropKeys.pet_no & " ")
            bIsClosed = rsTemp.Read()
            rsTemp.Close()
            If bIsClosed = True Then
                MsgBox("This run is closed for some of these dates - changes were not saved.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            rsTemp = fn_select("select count(ro_date) from tblrunoccupancy, tblbookingitem where ro_run_no=" & iRunNumber & " and ro_ignore <> 'Y' and ro_gap <> 'Y' and ro_date between bi_checkin_date and bi_checkout_date and ro_date>=" & fn_SQLdate(dCheckDate) & " and bi_bk_no=" & DragDropKeys.bk_no & " and bi_pet_no=" & DragDropKeys.pet_no & " and ro_bk_no<>" & DragDropKeys.bk_no & " ")
            rsTemp.Read()
            iClashCount = rsTemp(0)
            rsTemp.Close()
            If iClashCount > 0 Then
                If MsgBox("This run already has a pet from another booking for " & iClashCount & " days." & vbNewLine & vbNewLine & "Press 'Yes' to move the pet anyway or 'No' to cancel.", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical) = MsgBoxResult.No Then Exit Sub
            End If

            fn_sql_write("update tblrunoccupancy set ro_run_no= " & iRunNumber & " where ro_bk_no=" & DragDropKeys.bk_no & " and ro_pet_no=" & DragDropKeys.pet_no & " and ro_date>=" & fn_SQLdate(dCheckDate) & " ")
        Else
            ' The default scope moves a single day: the date of the column the drag started in.
            Dim dCheckDate As Date = DateAdd(DateInterval.Day, DragDropHitInfo.Column.VisibleIndex - 1, dtpDailyView.DateTime)

            rsTemp = fn_select("select * from tblrunoccupancy, tblrunclosed where rc_run_no=" & iRunNumber & " and ro_gap <> 'Y' and ro_date between rc_start_date and rc_end_date and ro_date=" & fn_SQLdate(dCheckDate) & " and ro_bk_no=" & DragDropKeys.bk_no & " and ro_pet_no=" & DragDropKeys.pet_no & " ")
            bIsClosed = rsTemp.Read()
            rsTemp.Close()
            If bIsClosed = True Then
                MsgBox("This run is closed for this date - change was not saved.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The clash test here is for the target run on that one date only, across all other
            ' bookings.
            rsTemp = fn_select("select count(ro_date) from tblrunoccupancy where ro_run_no=" & iRunNumber & " and ro_gap <> 'Y' and ro_date=" & fn_SQLdate(dCheckDate) & " and ro_bk_no<>" & DragDropKeys.bk_no & " ")
            rsTemp.Read()
            iClashCount = rsTemp.Item(0)
            rsTemp.Close()
            If iClashCount > 0 Then
                If MsgBox("This run already has a pet from another booking." & vbNewLine & vbNewLine & "Press 'Yes' to move the pet anyway or 'No' to cancel.", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical) = MsgBoxResult.No Then Exit Sub
            End If

            ' Restricting to the source row's run and that date moves only the dragged cell's
            ' occupancy row.
            fn_sql_write("update tblrunoccupancy set ro_run_no= " & iRunNumber & " where ro_bk_no=" & DragDropKeys.bk_no & " and ro_pet_no=" & DragDropKeys.pet_no & " and ro_run_no=" & CType(arDailyViewRecs.Item(DragDropHitInfo.RowHandle), frmXMainFiling.DailyView).run_no & " " & "and ro_date=" & fn_SQLdate(dCheckDate) & " ")
        End If

        ' Cleared so the next MouseMove keeps txtCell hidden; the grid is then rebuilt from the
        ' same top row.
        txtCell.Text = ""
        Call pr_populate_runs(viewDaily.TopRowIndex)
    End Sub

#End Region

End Class
End Namespace
