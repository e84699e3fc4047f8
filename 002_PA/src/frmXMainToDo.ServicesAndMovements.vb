' Drives the services, movements, tasks and pickup tabs of the to-do form. It builds SQL from the
' checked service list and the date pickers, binds the results to DevExpress grids, and opens
' booking, customer, pet, invoice and run dialogs from context menus. After an OK result it
' reloads the grid and restores the scroll position and focus. The shared sMenuAction, set by the
' print popup from a saved INI value or the user's pick, decides whether report items preview or
' print. The bIgnoreServices flag lets the bulk check and clear menus stop the per-item check
' handler, so the services grid loads once.
Imports DevExpress.XtraScheduler
Imports System.Math

Namespace PA
Partial Public Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds an "and srv_code in (...)" clause from the checked services, folding in the item
    ''' being toggled: when bChecked is False that code is skipped, and when True it is appended.
    ''' With A and B checked, unchecking B gives "and srv_code in ('A') "; checking C with A checked
    ''' gives in ('A', 'C'). If the toggled code is already in CheckedItems it appears twice, which
    ''' does not change what IN matches.
    ''' </summary>
    Private Sub pr_load_todo_services(Optional ByVal sSrvCode As String = "", Optional ByVal bChecked As Boolean = False)

        ' Does not query while the form is hidden; the tab reloads when shown.
        If Not Visible Then Exit Sub
        Dim sCriteria As String = ""
        Dim sNote As String = ""
        Dim sSQL As String
        Dim iCnt As Integer

        For iCnt = 0 To lstTodayServices.CheckedItems.Count - 1

            ' A code is skipped only when it is the toggled one and it is being unchecked.
            If (sSrvCode = lstTodayServices.CheckedItems(iCnt)) And Not bChecked Then Continue For

            If sCriteria = "" Then
                sCriteria = "and srv_code in ('" & fn_Quotes(lstTodayServices.CheckedItems(iCnt)) & "'"
            Else
                sCriteria = sCriteria & ", '" & fn_Quotes(lstTodayServices.CheckedItems(iCnt)) & "'"
            End If

        Next

        If (sSrvCode <> "") And bChecked Then
            If sCriteria = "" Then
                sCriteria = "and srv_code in ('" & fn_Quotes(sSrvCode) & "'"
            Else
                sCriteria = sCriteria & ", '" & fn_Quotes(sSrvCode) & "'"
            End If
        End If

        ' With no codes the grid is emptied and the routine stops, so the SQL never gets an empty
        ' "in ()" list.
        If sCriteria = "" Then
            gcServices.DataSource = Nothing
            Exit Sub
        Else
            sCriteria = sCriteria & ") "
        End If

        ' Unless chkShow is ticked, services flagged inactive with 'Y' are left out.
        If Not chkShow.Checked Then
            sCriteria = sCriteria & " and srv_inactive <> 'Y' "
        End If

        ' The first half of the UNION covers type 'B' bookings and joins run occupancy on the same
        ' date to get run_code, skipping gap rows. The second half covers all other booking types
        ' with a blank run. Both halves select the same ten columns in the same order, as UNION
        ' requires. sCriteria is placed in both halves, and the ORDER BY sorts the combined
        ' result.
        sSQL = "select distinct si_date, srv_code, pet_name, cust_surname, run_code, '' as sn_notes, " &
            "si_bk_no, si_srv_no, si_pet_no, cust_no " &
            "from tblbooking, tblservice, tblserviceitem, tblrunoccupancy, tblrun, tblcustomer, tblpet where " &
            "cust_no = pet_cust_no and bk_no=si_bk_no " & sCriteria &
            "and si_pet_no=pet_no and srv_no=si_srv_no and si_bk_no=bk_no and " &
            "bk_status in ('','V','O') and bk_type = 'B' and " &
            "si_date between " & fn_SQLdate(dtpServices.EditValue) & "  and " & fn_SQLdate(dtpServices2.EditValue) & " " &
            "and ro_date=si_date and ro_bk_no=si_bk_no and ro_pet_no=si_pet_no and " &
            "ro_run_no=run_no and ro_gap <> 'Y' union " &
             "select distinct si_date, srv_code, pet_name, cust_surname, '', '', " &
            "si_bk_no, si_srv_no, si_pet_no, cust_no from tblbooking, tblservice, " &
            "tblserviceitem, tblcustomer, tblpet where cust_no = pet_cust_no and bk_no=si_bk_no " & sCriteria &
            "and si_pet_no=pet_no and srv_no=si_srv_no and si_bk_no=bk_no and " &
            "bk_status in ('','V','O') and bk_type <> 'B' and " &
            "si_date between " & fn_SQLdate(dtpServices.EditValue) & "  and " & fn_SQLdate(dtpServices2.EditValue) & " " &
            "order by si_date, srv_code, pet_name, cust_surname"


        ' Clearing the source first makes the grid rebind fully, even if the new table has the
        ' same shape.
        gcServices.DataSource = Nothing
        gcServices.DataSource = fn_select_da(sSQL)

        ' Notes are merged after binding. Each note row is compared with every grid row on
        ' booking, service and pet, and the blank sn_notes cell is filled on a match. Because
        ' si_date is not part of the key, one note fills every date's row for that booking,
        ' service and pet. Notes are filtered only by date, not by service code, so some match no
        ' row.
        If viewServices.RowCount > 0 Then

            Dim rst As OleDb.OleDbDataReader

            rst = fn_select(
                "select sn_bk_no, sn_srv_no, sn_pet_no, sn_notes " &
                "from tblservicenote, tblserviceitem where si_srv_no=sn_srv_no " &
                "and si_bk_no=sn_bk_no " &
                "and si_pet_no=sn_pet_no " &
                "and si_date between " & fn_SQLdate(dtpServices.EditValue) & "  and " & fn_SQLdate(dtpServices2.EditValue) & " ")

            While rst.Read

                For iCnt = 0 To viewServices.RowCount - 1

                    If viewServices.GetRowCellValue(iCnt, "si_bk_no") = rst("sn_bk_no") And
                        viewServices.GetRowCellValue(iCnt, "si_srv_no") = rst("sn_srv_no") And
                        viewServices.GetRowCellValue(iCnt, "si_pet_no") = rst("sn_pet_no") Then

                        viewServices.SetRowCellValue(iCnt, "sn_notes", rst("sn_notes"))

                    End If
                Next
            End While

            rst.Close()

        End If

        ' The shared status caption shows this grid's row count; the movements loader overwrites
        ' the same caption.
        ssRows.Caption = "Rows: " & viewServices.RowCount

    End Sub

    ''' <summary>
    ''' Finds run changes by self-joining run occupancy: the same pet and booking in one run on a
    ''' date (oldo) and a different run on the next day (newo). For example, run A on the 3rd and
    ''' run B on the 4th gives one row A to B with from_date the 3rd. Only the from date has to fall
    ''' in the picker range.
    ''' </summary>
    Private Sub pr_load_todo_movements()

        If Not Visible Then Exit Sub
        ' A zero date means a picker has not been set yet, so no query is run.
        If dtpMovements.EditValue = #12:00:00 AM# Then Exit Sub
        If dtpMovements2.EditValue = #12:00:00 AM# Then Exit Sub
        Dim sSQL As String

        sSQL = "select pet_name, cust_surname, spec_desc, " &
            "oldr.run_code as from_run, " &
            "newr.run_code as to_run, " &
            "bk_no, pet_no, cust_no, oldo.ro_date as from_date, " &
            "newo.ro_date as to_date " &
            "from " &
            "tblrunoccupancy oldo, " &
            "tblrunoccupancy newo, " &
            "tblpet, tblcustomer, tblspecies, tblbooking, " &
            "tblrun oldr, " &
            "tblrun newr " &
            "where " &
            "oldo.ro_bk_no = newo.ro_bk_no " &
            "and oldo.ro_ignore <> 'Y' " &
            "and newo.ro_ignore <> 'Y' " &
            "and oldo.ro_gap <> 'Y' " &
            "and newo.ro_gap <> 'Y' " &
            "and oldo.ro_pet_no=newo.ro_pet_no " &
            "and oldo.ro_run_no<>newo.ro_run_no " &
            "and oldo.ro_date between " & fn_SQLdate(dtpMovements.EditValue) & " and " & fn_SQLdate(dtpMovements2.EditValue) & " " &
            "and oldo.ro_pet_no=pet_no " &
            "and pet_cust_no=cust_no " &
            "and pet_spec_no=spec_no " &
            "and oldo.ro_bk_no=bk_no " &
            "and bk_status in ('','V','O') " &
            "and oldo.ro_run_no=oldr.run_no " &
            "and newo.ro_run_no=newr.run_no  "

        ' An empty gSQLServer selects the Access-style dateadd, which needs the interval as a
        ' quoted 'd'. Otherwise the SQL Server form with a bare d is used.
        If gSQLServer = "" Then
            sSQL = sSQL & "and newo.ro_date= dateadd('d',1,oldo.ro_date) "
        Else
            sSQL = sSQL & "and newo.ro_date= dateadd(d,1,oldo.ro_date) "
        End If

        ' Sorts by column position: species, pet name, surname, from run, then to run.
        sSQL = sSQL & "order by 3,1,2,4,5"

        gcMovements.DataSource = Nothing
        gcMovements.DataSource = fn_select_da(sSQL)

        ssRows.Caption = "Rows: " & viewMovements.RowCount

    End Sub

    ''' <summary>
    ''' Runs the movements report for the picker range, using whichever preview, print or email
    ''' action the popup last set.
    ''' </summary>
    Private Sub mnuPrintMovement_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuMovementsPreviewMovement.ItemClick

        e.Item.Manager.CloseMenus()

        pr_runreport_movements(dtpMovements.DateTime, dtpMovements2.DateTime, sMenuAction)

    End Sub

    ''' <summary>
    ''' Passes the toggled item's code and its new state, because the loader builds its list with
    ''' that item added or removed. During bulk changes the flag makes this handler do nothing.
    ''' </summary>
    Private Sub lstTodayServices_ItemCheck1(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles lstTodayServices.ItemCheck

        If bIgnoreServices Then Exit Sub
        pr_load_todo_services(lstTodayServices.Items(e.Index).Description, e.State <> CheckState.Unchecked)

    End Sub

    ''' <summary>
    ''' Checks every item with the per-item handler muted, then reloads once with no toggled code,
    ''' since CheckedItems now holds them all.
    ''' </summary>
    Private Sub mnuSetAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSetAll.ItemClick

        bIgnoreServices = True

        Dim iCnt As Integer

        For iCnt = 0 To lstTodayServices.Items.Count - 1
            lstTodayServices.SetItemChecked(iCnt, True)
        Next

        pr_load_todo_services()

        bIgnoreServices = False

    End Sub

    ''' <summary>
    ''' After every item is unchecked, the single reload finds no codes and empties the services
    ''' grid.
    ''' </summary>
    Private Sub mnuClearAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuClearAll.ItemClick

        bIgnoreServices = True

        Dim iCnt As Integer

        For iCnt = 0 To lstTodayServices.Items.Count - 1
            lstTodayServices.SetItemChecked(iCnt, False)
        Next

        pr_load_todo_services()

        bIgnoreServices = False

    End Sub


    Private Sub dtpMovements_EditValueChanged(sender As Object, e As EventArgs) Handles dtpMovements.EditValueChanged
        pr_load_todo_movements()
    End Sub

    Private Sub dtpMovements2_EditValueChanged(sender As Object, e As EventArgs) Handles dtpMovements2.EditValueChanged
        pr_load_todo_movements()
    End Sub

    Private Sub dtpMovements_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpMovements.KeyUp
    End Sub

    ''' <summary>
    ''' The report needs at least one service. It gets a bare comma-separated list of quoted codes
    ''' without the "in (" wrapper that the grid query uses.
    ''' </summary>
    Private Sub mnuPrintServices_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuServicesPreviewServices.ItemClick

        e.Item.Manager.CloseMenus()

        If lstTodayServices.CheckedItems.Count = 0 Then
            MsgBox("Please select one or more services to report on.", vbInformation)
            Exit Sub
        End If

        Dim iCnt As Integer
        Dim sCriteria As String = ""

        For iCnt = 0 To lstTodayServices.CheckedItems.Count - 1

            If iCnt = 0 Then
                sCriteria = "'" & fn_Quotes(lstTodayServices.CheckedItems(iCnt)) & "'"
            Else
                sCriteria = sCriteria & ", '" & fn_Quotes(lstTodayServices.CheckedItems(iCnt)) & "'"
            End If

        Next

        pr_runreport_services(dtpServices.DateTime, dtpServices2.DateTime, sCriteria, sMenuAction)

    End Sub

    ''' <summary>
    ''' Previews the scheduler only when sMenuAction is exactly "Preview"; any other action, email
    ''' included, prints.
    ''' </summary>
    Private Sub mnuTasksPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTasksPreviewTasks.ItemClick

        e.Item.Manager.CloseMenus()

        If sMenuAction = "Preview" Then
            schTasks.ShowPrintPreview()
        Else
            schTasks.Print()
        End If

    End Sub


    ''' <summary>
    ''' Picking a date in the navigator reloads the task scheduler.
    ''' </summary>
    Private Sub DateNavigator1_Click(sender As Object, e As EventArgs) Handles DateNavigator1.Click

        pr_load_scheduler_new()

    End Sub

    ''' <summary>
    ''' Edits runs for the focused movement's booking. On OK it rewrites that booking's allocation:
    ''' it deletes all occupancy rows, inserts them again per pet from gBk, deletes the run rows,
    ''' saves bk_alloc and recounts. The delete comes before the insert, so the old and new
    ''' occupancy do not sit side by side.
    ''' </summary>
    Private Sub mnuRuns_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRuns.ItemClick

        Dim bk_no As Integer

        If viewMovements.SelectedRowsCount = 0 Then Exit Sub

        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        ' Uses the focused row; the selection count above only makes sure some row exists.
        bk_no = viewMovements.GetFocusedRowCellValue("bk_no")

        pr_get_booking(bk_no, -1)

        If frmXRun.ShowDialog("Runs") = DialogResult.OK Then

            fn_sql_write("delete from tblrunoccupancy where ro_bk_no=" & gBk.iBkNo)

            For iNoOccupancy As Integer = 0 To UBound(gBk.aPets) - 1
                pr_insert_runs(gBk.iBkNo, gBk.aPets(iNoOccupancy).iPetno)
            Next

            fn_sql_write("delete from tblbkrun where br_bk_no=" & gBk.iBkNo)

            fn_sql_write(
                    "update tblbooking set " &
                    "bk_alloc='" & fn_Quotes(gBk.sAlloc) & "' " &
                    "where bk_no=" & gBk.iBkNo)

            pr_insert_runcount(gBk.iBkNo)

            ' The scroll and focus are captured before the reload, because rebinding resets them.
            ' The same handles are put back afterwards, so they may point at a different row if
            ' the result set changed.
            Dim iRow As Integer = viewMovements.TopRowIndex()
            Dim iFocus As Integer = viewMovements.FocusedRowHandle

            pr_load_todo_movements()

            viewMovements.FocusedRowHandle = iFocus
            viewMovements.TopRowIndex = iRow

        End If

    End Sub

    ''' <summary>
    ''' A double click on a cell acts like the Runs menu. Nothing is passed for the event args,
    ''' which works because that handler never reads e.
    ''' </summary>
    Private Sub viewMovements_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewMovements.RowCellClick

        If e.Clicks <> 2 Then Exit Sub

        mnuRuns_ItemClick(sender, Nothing)

    End Sub

    ''' <summary>
    ''' Records the chosen action in sMenuAction, ticks only the matching popup item, and saves the
    ''' choice to the INI under the pressed menu's caption. It then clicks that menu link again, so
    ''' its report runs at once with the new action.
    ''' </summary>
    Private Sub popupPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
     Handles popPreview.ItemClick, popEmail.ItemClick, popPrint.ItemClick

        popPreview.Checked = e.Item.Caption = popPreview.Caption
        popEmail.Checked = e.Item.Caption = popEmail.Caption
        popPrint.Checked = e.Item.Caption = popPrint.Caption
        popPrint2.Checked = e.Item.Caption = popPrint2.Caption
        sMenuAction = e.Item.Caption

        pr_ini_write(Me.Name, mnuPressed.Caption & "_report_popup", e.Item.Caption)

        Dim mb As DevExpress.XtraBars.ViewInfo.BarSelectionInfo = BarManager1.InternalGetService(GetType(DevExpress.XtraBars.ViewInfo.BarSelectionInfo))
        mb.ClickLink(mnuPressed)

    End Sub

    ''' <summary>
    ''' Before the popup opens, it remembers the highlighted menu link for the click handler above
    ''' to re-click. It restores that menu's saved action from the INI, falling back to Preview when
    ''' none is stored.
    ''' </summary>
    Private Sub PopupPrint_BeforePopup(ByVal sender As System.Object,
     ByVal e As System.ComponentModel.CancelEventArgs) Handles PopupPrint.BeforePopup

        mnuPressed = BarManager1.HighlightedLink
        sMenuAction = fn_ini_read(Name, mnuPressed.Caption & "_report_popup")
        If sMenuAction = "" Then sMenuAction = popPreview.Caption
        popPreview.Checked = sMenuAction = popPreview.Caption
        popPrint.Checked = sMenuAction = popPrint.Caption
        popPrint2.Checked = sMenuAction = popPrint2.Caption
        popEmail.Checked = sMenuAction = popEmail.Caption

    End Sub

    Private Sub mnuTasksRefresh_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTasksRefresh.ItemClick

        pr_load_scheduler_new()

    End Sub

    ''' <summary>
    ''' Tasks that carry a service number are locked from dragging. Only tasks with a null or
    ''' missing tsk_srv_no can be moved.
    ''' </summary>
    Private Sub schTasks_AllowAppointmentDrag(sender As Object, e As AppointmentOperationEventArgs) Handles schTasks.AllowAppointmentDrag

        If Not (IsDBNull(e.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no")) Or IsNothing(e.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no"))) Then
            e.Allow = False
        End If

    End Sub

    ''' <summary>
    ''' Resizing follows the same rule as dragging: tasks tied to a service keep their times.
    ''' </summary>
    Private Sub schTasks_AllowAppointmentResize(sender As Object, e As AppointmentOperationEventArgs) Handles schTasks.AllowAppointmentResize

        If Not (IsDBNull(e.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no")) Or IsNothing(e.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no"))) Then
            e.Allow = False
        End If

    End Sub

    Private Sub schTasks_AppointmentDrag(sender As Object, e As AppointmentDragEventArgs) Handles schTasks.AppointmentDrag


    End Sub

    Private Sub schTasks_AppointmentResizing(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.AppointmentResizeEventArgs) Handles schTasks.AppointmentResizing


    End Sub


    ''' <summary>
    ''' A task without a booking number leaves Handled false, so the built-in editor still opens. A
    ''' booking task with no service opens the booking editor and reloads on OK. A booking task with
    ''' a service opens nothing, but Handled is still set, so no form appears.
    ''' </summary>
    Private Sub schTasks_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles schTasks.EditAppointmentFormShowing
        ' This event is raised each time the built-in appointment edit form is shown.

        If e.Appointment.GetValue(SchedulerStorage1, "tsk_bk_no") Is Nothing Then Exit Sub
        If IsDBNull(e.Appointment.GetValue(SchedulerStorage1, "tsk_bk_no")) Then Exit Sub
        Dim bk_no As Integer = e.Appointment.GetValue(SchedulerStorage1, "tsk_bk_no")

        pr_get_booking(bk_no, -1)

        If IsDBNull(e.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no")) Then
            If frmXMainFiling.fn_modify_booking(bk_no) = DialogResult.OK Then
                pr_load_scheduler_new()
            End If
        End If

        ' Mark this event as handled to prevent the built-in appointment form from being shown. 
        e.Handled = True

    End Sub

    Private Sub schTasks_EditRecurrentAppointmentFormShowing(sender As Object, e As EditRecurrentAppointmentFormEventArgs) Handles schTasks.EditRecurrentAppointmentFormShowing
        ' This event is raised each time the built-in "Open Recurring Item" form is shown.
        If IsNothing(e.Appointment.RecurrenceInfo) Then

        End If
    End Sub

    ''' <summary>
    ''' Pickup and drop-off service tasks get background colours from preferences, which are stored
    ''' as ARGB integers for Color.FromArgb. Tasks with a null service number keep the default look.
    ''' </summary>
    Private Sub schTasks_AppointmentViewInfoCustomizing(sender As Object, e As AppointmentViewInfoCustomizingEventArgs) Handles schTasks.AppointmentViewInfoCustomizing

        Dim aptViewInfo As Drawing.AppointmentViewInfo = e.ViewInfo

        If IsDBNull(aptViewInfo.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no")) Then Exit Sub
        Dim intSrvNo As Integer = aptViewInfo.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no")
        If intSrvNo = iPickupSrvNo Then
            aptViewInfo.Appearance.Options.UseBackColor = True
            aptViewInfo.Appearance.BackColor = Color.FromArgb(gPrefs(preferences.index.TaskRunPickupBackColor))
        End If
        If intSrvNo = iDropoffSrvNo Then
            aptViewInfo.Appearance.Options.UseBackColor = True
            aptViewInfo.Appearance.BackColor = Color.FromArgb(gPrefs(preferences.index.TaskRunDropoffBackColor))
        End If

    End Sub

    ''' <summary>
    ''' Start and end times are hidden only for tasks linked to a service; other tasks show them as
    ''' usual.
    ''' </summary>
    Private Sub schTasks_InitAppointmentDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentDisplayTextEventArgs) Handles schTasks.InitAppointmentDisplayText

        Dim aptViewInfo As Drawing.AppointmentViewInfo = e.ViewInfo
        If aptViewInfo.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no") Is Nothing Then Exit Sub
        If IsDBNull(aptViewInfo.Appointment.GetValue(SchedulerStorage1, "tsk_srv_no")) Then Exit Sub
        e.ViewInfo.Options.ShowStartTime = False
        e.ViewInfo.Options.ShowEndTime = False

    End Sub

    ''' <summary>
    ''' A right-click opens the services context menu. DoShowMenu receives the hit info at the mouse
    ''' point, so it can tell which part of the grid was clicked.
    ''' </summary>
    Private Sub gcServices_MouseDown(sender As Object, e As MouseEventArgs) Handles gcServices.MouseDown

        If e.Button = MouseButtons.Right Then
            common.DoShowMenu(viewServices.CalcHitInfo(New Point(e.X, e.Y)), viewServices, BarManager1, "barServices2")
        End If

    End Sub

    Private Sub gcMovements_MouseDown(sender As Object, e As MouseEventArgs) Handles gcMovements.MouseDown

        If e.Button = MouseButtons.Right Then
            common.DoShowMenu(viewMovements.CalcHitInfo(New Point(e.X, e.Y)), viewMovements, BarManager1, "barMovements")
        End If

    End Sub

    Private Sub gcPickup_MouseDown(sender As Object, e As MouseEventArgs) Handles gcPickup.MouseDown

        If e.Button = MouseButtons.Right Then
            common.DoShowMenu(viewPickup.CalcHitInfo(New Point(e.X, e.Y)), viewPickup, BarManager1, "barPickup")
        End If

    End Sub

    ''' <summary>
    ''' Reloads the pickup grid while keeping its scroll and focus. The pickup menu handlers call it
    ''' after a dialog returns OK.
    ''' </summary>
    Private Sub pr_reload_pickup()

        Dim iRow As Integer = viewPickup.TopRowIndex()
        Dim iFocus As Integer = viewPickup.FocusedRowHandle

        pr_load_todo_pickup()

        viewPickup.FocusedRowHandle = iFocus
        viewPickup.TopRowIndex = iRow

    End Sub


    ''' <summary>
    ''' Every pickup action here returns quietly when no row is selected, and the edit actions also
    ''' check the matching access right first.
    ''' </summary>
    Private Sub mnuPickupBooking_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupBooking.ItemClick

        If viewPickup.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        Dim iBkNo As Integer

        iBkNo = viewPickup.GetFocusedRowCellValue("bk_no")
        If frmXMainFiling.fn_modify_booking(iBkNo) = DialogResult.OK Then
            pr_reload_pickup()
        End If

    End Sub

    Private Sub mnuPickupCustomer_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupCustomer.ItemClick

        If viewPickup.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) Then Exit Sub
        Dim iCtNo As Integer
        iCtNo = viewPickup.GetFocusedRowCellValue("cust_no")
        If frmXCustomer.ShowDialog("Modify", iCtNo) = DialogResult.OK Then
            pr_reload_pickup()
        End If

    End Sub

    Private Sub mnuPickupPet_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupPet.ItemClick

        If viewPickup.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub

        Dim iPetNo As Integer
        Dim iCtNo As Integer

        iPetNo = viewPickup.GetFocusedRowCellValue("pet_no")
        iCtNo = viewPickup.GetFocusedRowCellValue("cust_no")
        If frmXPetDetails.ShowDialog("Modify", iCtNo, iPetNo) = DialogResult.OK Then
            pr_reload_pickup()
        End If

    End Sub

    Private Sub mnuPickupInvoice_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupInvoice.ItemClick

        If viewPickup.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        Dim iBkNo As Integer

        iBkNo = viewPickup.GetFocusedRowCellValue("bk_no")
        If frmXInvoice.ShowDialog("Invoice", iBkNo, 0) = DialogResult.OK Then
            pr_reload_pickup()
        End If



    End Sub

    Private Sub mnuPickupProperties_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupProperties.ItemClick

        If viewPickup.SelectedRowsCount = 0 Then Exit Sub
        ' Booking properties and logs open without an access check; only a selected row is needed.
        frmXBkProp.ShowDialog(CInt(viewPickup.GetFocusedRowCellValue("bk_no")))

    End Sub

    Private Sub mnuPickupLogs_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupLogs.ItemClick

        If viewPickup.SelectedRowsCount = 0 Then Exit Sub
        frmXHistory.ShowDialog(CInt(viewPickup.GetFocusedRowCellValue("cust_no")))

    End Sub

    ''' <summary>
    ''' Jumps to check-in on the focused row's pickup date. A value equal to CDate("00:00") counts
    ''' as no date, so nothing happens. The MDI is switched to the check-in view before its date
    ''' picker is set.
    ''' </summary>
    Private Sub mnuPickupCheckIn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupCheckIn.ItemClick

        If viewPickup.SelectedRowsCount = 0 Then Exit Sub
        Dim dt As Date = CDate(viewPickup.GetFocusedRowCellValue("pickup_date"))
        If dt = CDate("00:00") Then Exit Sub
        frmXMainMDI.checkin_ItemChanged()
        frmXMainCheckIn.dtpCheckIn.DateTime = dt

    End Sub

    ''' <summary>
    ''' Works like check-in, but uses the row's dropoff_date and sets the same check-in date picker.
    ''' </summary>
    Private Sub mnuPickupCheckOut_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupCheckOut.ItemClick

        If viewPickup.SelectedRowsCount = 0 Then Exit Sub
        Dim dt As Date = CDate(viewPickup.GetFocusedRowCellValue("dropoff_date"))
        If dt = CDate("00:00") Then Exit Sub
        frmXMainMDI.checkin_ItemChanged()
        frmXMainCheckIn.dtpCheckIn.DateTime = dt

    End Sub

End Class
End Namespace
