' Handles the grooming and boarding scheduler on the availability form: it vets and carries out
' deletions, writes dragged or resized appointments back to the diary, and turns menu and grid
' actions into booking dialogs. Edits to the database go through the `common` helpers, and every
' change that succeeds is followed by a reload (`pr_load_data`, `pr_load_diary_storage` or
' `pr_refresh_data`) so the scheduler and grid show the stored rows again. The `bAddAppointment`
' flag links `InitNewAppointment` to `EditAppointmentFormShowing`, so the scheduler's built-in
' form is replaced by the add path or the modify path. Which tab is selected ("Boarding" or
' another) decides whether a selection comes from `boardNav` or from the scheduler view.
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler.Reporting

Namespace PA
Partial Public Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SchedulerStorage1_AppointmentDeleting(sender As Object, e As PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentDeleting

        Dim iBkNo As Integer
        Dim iPetNo As Integer
        Dim iDNo As Integer
        Dim sBkType As String

        ' Access is checked before anything is read, so a user without delete rights is stopped
        ' before the confirmation dialogs appear.
        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_DELETE, True) = False Then
            e.Cancel = True
            Exit Sub
        End If

        ' The custom fields come from the storage's mapped columns; `bk_no`, `pet_no`, `d_no` and
        ' `bk_type` identify the diary row and its booking.
        Dim apt As Appointment = CType(e.Object, Appointment)
        iBkNo = CType(apt.GetValue(SchedulerStorage1, "bk_no"), Integer)
        iPetNo = CType(apt.GetValue(SchedulerStorage1, "pet_no"), Integer)
        iDNo = CType(apt.GetValue(SchedulerStorage1, "d_no"), Integer)
        sBkType = CType(apt.GetValue(SchedulerStorage1, "bk_type"), String)

        ' Boarding appointments ("B") cannot be removed here, because they belong to a booking
        ' that must be edited as a whole.
        If sBkType = "B" Then
            MsgBox("This appointment is part of a boarding booking." & vbNewLine & "To remove it please modify the booking.")
            e.Cancel = True
            Exit Sub
        End If

        Dim sql As String
        Dim rsPets As OleDbDataReader
        Dim rsDiary As OleDbDataReader
        Dim sPets As String = ""
        Dim sDate As String = ""
        Dim nResponse As Integer

        ' Collects the names of every other pet on the same booking, because the whole booking is
        ' removed, not just this pet's appointment.
        sql = "select pet_name from tblpet, tblbookingitem where bi_bk_no=" & iBkNo & " and bi_pet_no=pet_no and pet_no <> " & iPetNo & " order by 1"
        rsPets = common.fn_select(sql)
        Do While rsPets.Read
            ' Builds a comma list: the first name stands alone, and later ones are appended, so
            ' "Rex" then "Tom" gives "Rex, Tom". An empty result means no other pets.
            sPets = IIf(sPets = "", rsPets("pet_name"), sPets & ", " & rsPets("pet_name"))
        Loop
        rsPets.Close()

        ' Collects this pet's other diary dates in the booking, leaving out the appointment being
        ' deleted (`d_no <> iDNo`).
        sql = "select d_date from tbldiary where d_bk_no=" & iBkNo & " and d_pet_no=" & iPetNo & " and d_no <> " & iDNo & " order by 1"
        rsDiary = common.fn_select(sql)
        Do While rsDiary.Read
            sDate = IIf(sDate = "", rsDiary("d_date"), sDate & ", " & rsDiary("d_date"))
        Loop
        rsDiary.Close()

        ' Four cases cover both lists being empty or not, so the prompt names everything that will
        ' go with the booking. Style 36 is Yes/No buttons (4) plus the question icon (32);
        ' answering No cancels the storage deletion.
        If sPets = "" And sDate = "" Then
            nResponse = MsgBox("Remove this booking?", 36)
            If nResponse = vbNo Then
                e.Cancel = True
                Exit Sub
            End If

        ElseIf sPets <> "" And sDate = "" Then
            nResponse = MsgBox("This booking contains other pets that will also be removed:" & vbNewLine & "(" & sPets & ")" & vbNewLine & vbNewLine & "Do you still want to remove this booking?", 36)
            If nResponse = vbNo Then
                e.Cancel = True
                Exit Sub
            End If

        ElseIf sPets = "" And sDate <> "" Then
            nResponse = MsgBox("This pet has other diary dates within this booking that will also be removed:" & vbNewLine & "(" & sDate & ")" & vbNewLine & vbNewLine & "Do you still want to remove this booking?", 36)
            If nResponse = vbNo Then
                e.Cancel = True
                Exit Sub
            End If

        Else
            nResponse = MsgBox("This booking contains other pets that will also be removed:" & vbNewLine & "(" & sPets & ")" & vbNewLine & vbNewLine & "This pet has other diary dates within this booking that will also be removed:" & vbNewLine & "(" & sDate & ")" & vbNewLine & vbNewLine & "Do you still want to remove this booking?", 36)
            If nResponse = vbNo Then
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' Deletes the whole booking for the current tab; if that fails, the scheduler deletion is
        ' cancelled so the appointment stays shown.
        If common.fn_check_and_delete_booking(iBkNo, tabAvail.SelectedTabPage.Text) = False Then
            e.Cancel = True
            Exit Sub
        End If

        ' Reloads the diary storage so that any other appointments removed with the booking vanish
        ' from the scheduler as well.
        pr_load_diary_storage()

    End Sub

    Private Sub SchedulerStorage1_AppointmentInserting(sender As Object, e As PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentInserting

    End Sub

    ''' <summary>
    ''' Each changed appointment is handled in turn. The stored row is read before it is
    ''' overwritten, because service items are matched on the old date.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentsChanged(sender As Object, e As PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsChanged

        Dim iBkNo As Integer
        Dim iPetNo As Integer
        Dim iDNo As Integer
        Dim sBkType As String
        Dim dDate As Date
        Dim dStartTime As Date
        Dim dEndTime As Date
        Dim rsDiary As OleDbDataReader

        ' Each changed appointment gets its own read, update and commit, so one transaction covers
        ' one appointment's diary, service-item and booking updates.
        For Each oChanged As Object In e.Objects
        Dim apt As Appointment = CType(oChanged, Appointment)
        iBkNo = CType(apt.GetValue(SchedulerStorage1, "bk_no"), Integer)
        iPetNo = CType(apt.GetValue(SchedulerStorage1, "pet_no"), Integer)
        iDNo = CType(apt.GetValue(SchedulerStorage1, "d_no"), Integer)
        sBkType = CType(apt.GetValue(SchedulerStorage1, "bk_type"), String)

        rsDiary = common.fn_select("select d_date, d_start_time, d_end_time, d_bk_no, d_pet_no from tbldiary where d_no=" & iDNo)
        ' Assumes the diary row for `d_no` still exists; the old date is needed below to find the
        ' service items to move.
        rsDiary.Read()
        dDate = rsDiary("d_date")
        dStartTime = rsDiary("d_start_time")
        dEndTime = rsDiary("d_end_time")
        rsDiary.Close()

        common.pr_begin_transaction()

        ' Writes the new date, start and end times (as HH:mm), description and resource; quotes in
        ' the description go through `fn_Quotes`.
        common.fn_sql_write("update tbldiary set " & _
                     "d_date= " & common.fn_SQLdate(apt.Start) & ", " & _
                     "d_start_time= '" & String.Format("{0:HH:mm}", apt.Start) & "', " & _
                     "d_end_time= '" & String.Format("{0:HH:mm}", apt.End) & "', " & _
                     "d_desc= '" & common.fn_Quotes(apt.Description) & "', " & _
                     "d_resource_no= " & apt.ResourceId & " " & _
                     "where d_no=" & iDNo)

        ' Boarding appointments only update the diary row; service items and booking totals are
        ' adjusted only for other booking types.
        If sBkType <> "B" Then
            ' Dates are compared in their SQL-formatted form. Moving 3 June 10:00 to 3 June 14:00
            ' leaves service items alone, while a move to 4 June re-dates the items that had
            ' si_date = 3 June.
            If common.fn_SQLdate(dDate) <> common.fn_SQLdate(apt.Start) Then
                common.fn_sql_write("update tblserviceitem set " & _
                      "si_date=" & common.fn_SQLdate(apt.Start) & " " & _
                      "where si_bk_no=" & iBkNo & " " & _
                      "and si_pet_no=" & iPetNo & " " & _
                      "and si_date=" & common.fn_SQLdate(dDate))
            End If

            ' Runs inside the open transaction, after the diary update, so the recalculated range
            ' includes the new times.
            pr_booking_dates_and_times(iBkNo, iPetNo)

        End If

        common.pr_commit_transaction()
        Next

    End Sub

    Private Sub pr_booking_dates_and_times(ByVal iBkNo As Integer, ByVal iPetNo As Integer)

        Dim sStartTime As String = ""
        Dim sEndTime As String = ""
        Dim dStartDate As Date
        Dim dEndDate As Date
        Dim rsTimes As OleDbDataReader

        ' Sorting by date, start and end means the first row holds the earliest start and the last
        ' row the latest end. Rows (1 Jun 09:00–10:00) and (3 Jun 14:00–15:00) give check-in 1 Jun
        ' 09:00 and check-out 3 Jun 15:00.
        rsTimes = common.fn_select("select d_date, d_start_time, d_end_time from tbldiary where d_bk_no=" & iBkNo & " and d_pet_no=" & iPetNo & " order by 1,2,3 ")
        Do While rsTimes.Read
            ' The first row is detected by `sStartTime` still being empty, so only that row sets
            ' the start. Every row overwrites the end, so the last row's end is kept.
            If sStartTime = "" Then
                sStartTime = rsTimes("d_start_time")
                dStartDate = rsTimes("d_date")
            End If

            sEndTime = rsTimes("d_end_time")
            dEndDate = rsTimes("d_date")
        Loop
        rsTimes.Close()

        ' If the pet has no diary rows, the dates stay at their default `Date` value and the times
        ' are written as empty strings.
        common.fn_sql_write("update tblbookingitem set " & _
                        "bi_checkin_date = " & common.fn_SQLdate(dStartDate) & ", " & _
                        "bi_checkout_date = " & common.fn_SQLdate(dEndDate) & ", " & _
                        "bi_est_checkin_time = '" & sStartTime & "', " & _
                        "bi_est_checkout_time = '" & sEndTime & "' " & _
                        "where bi_bk_no=" & iBkNo & " " & _
                        "and bi_pet_no=" & iPetNo)

        ' Clears the start time so the first-row test works again for the second pass.
        sStartTime = ""
        sEndTime = ""

        ' Same scan across all pets in the booking, giving the booking-wide start and end for
        ' `tblbooking`.
        rsTimes = common.fn_select("select d_date, d_start_time, d_end_time from tbldiary where d_bk_no=" & iBkNo & " order by 1,2,3 ")
        Do While rsTimes.Read
            If sStartTime = "" Then
                sStartTime = rsTimes("d_start_time")
                dStartDate = rsTimes("d_date")
            End If

            sEndTime = rsTimes("d_end_time")
            dEndDate = rsTimes("d_date")
        Loop
        rsTimes.Close()

        common.fn_sql_write("update tblbooking set " & _
                        "bk_start_date = " & common.fn_SQLdate(dStartDate) & ", " & _
                        "bk_end_date = " & common.fn_SQLdate(dEndDate) & ", " & _
                        "bk_start_time = '" & sStartTime & "', " & _
                        "bk_end_time = '" & sEndTime & "' " & _
                        "where bk_no=" & iBkNo)

    End Sub

    Private Sub SchedulerStorage1_AppointmentsDeleted(sender As Object, e As PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsDeleted

    End Sub

    Private Sub SchedulerStorage1_AppointmentsInserted(sender As Object, e As PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsInserted

    End Sub

    Private Sub SchedulerControl1_AllowAppointmentDrag(sender As Object, e As AppointmentOperationEventArgs) Handles SchedulerControl1.AllowAppointmentDrag, SchedulerControl1.AllowAppointmentResize, SchedulerControl1.AllowAppointmentDragBetweenResources, SchedulerControl1.AllowAppointmentEdit, SchedulerControl1.AllowAppointmentDelete

    End Sub

    Private Sub SchedulerControl1_AllowInplaceEditor(sender As Object, e As AppointmentOperationEventArgs) Handles SchedulerControl1.AllowInplaceEditor

        ' Turns off in-place editing, so every edit goes through `EditAppointmentFormShowing` and
        ' its dialogs.
        e.Allow = False

    End Sub

    Private Sub SchedulerControl1_InitNewAppointment(sender As Object, e As AppointmentEventArgs) Handles SchedulerControl1.InitNewAppointment

        ' Marks that the next edit form is for a new appointment; `EditAppointmentFormShowing`
        ' reads this flag.
        bAddAppointment = True

    End Sub

    Private Sub pr_add_appointment(a As Appointment)

        ' Clears the flag first, so later edit forms take the modify path even if access is then
        ' denied.
        bAddAppointment = False

        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, False) = False Then
            common.pr_access_denied()
            Exit Sub
        End If

        ' Opens the booking dialog in "Add" mode for the current tab; the grid is reloaded only
        ' when the dialog returns OK.
        If common.pr_booking("Add", tabAvail.SelectedTabPage.Text, -1, 0, #1/1/1970#, #1/1/1970#, "") = DialogResult.OK Then
            pr_load_data()
        End If

    End Sub

    Private Sub pr_modify_appointment(a As Appointment)

        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, False) = False Then
            common.pr_access_denied()
            Exit Sub
        End If

        ' With no resources in storage there is nothing to assign the appointment to, so the
        ' dialog is not opened.
        If SchedulerStorage1.Resources.Count = 0 Then
            Exit Sub
        End If

        frmXDiaryAppointment.ShowDialog(a, SchedulerStorage1, tabAvail.SelectedTabPage.Text)

    End Sub

    Private Sub SchedulerControl1_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing

        If bAddAppointment = True Then
            pr_add_appointment(e.Appointment)
        Else
            pr_modify_appointment(e.Appointment)
        End If

        ' Marks the event handled so the scheduler's built-in appointment form is not shown after
        ' these dialogs.
        e.Handled = True

    End Sub

    Private Sub OnPreparePopupMenu(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs) Handles SchedulerControl1.PopupMenuShowing

        ' Appointment menu: removes the built-in open and delete items and puts the three add
        ' actions at positions 0–2, so the image indices match those items.
        If e.Menu.Id = SchedulerMenuItemId.AppointmentMenu Then

            e.Menu.RemoveMenuItem(SchedulerMenuItemId.OpenAppointment)
            e.Menu.RemoveMenuItem(SchedulerMenuItemId.DeleteAppointment)

            e.Menu.Items.Insert(0, New SchedulerMenuItem("Add Booking", AddressOf pr_groom_add_booking))
            e.Menu.Items(0).Image = ImageCollection1.Images(0)

            e.Menu.Items.Insert(1, New SchedulerMenuItem("Add Provisional", AddressOf pr_groom_add_provisional))
            e.Menu.Items(1).Image = ImageCollection1.Images(4)

            e.Menu.Items.Insert(2, New SchedulerMenuItem("Add Stand By", AddressOf pr_groom_add_standby))
            e.Menu.Items(2).Image = ImageCollection1.Images(5)

        ElseIf e.Menu.Id = SchedulerMenuItemId.DefaultMenu Then

            ' Background menu: drops the day and work-week view switches and adds a "Screen"
            ' submenu that opens related records for the selected appointment.
            e.Menu.RemoveMenuItem(SchedulerMenuItemId.SwitchToDayView)
            e.Menu.RemoveMenuItem(SchedulerMenuItemId.SwitchToWorkWeekView)

            Dim appointmentItem As SchedulerPopupMenu
            appointmentItem = New SchedulerPopupMenu
            appointmentItem.Caption = "Screen"
            appointmentItem.BeginGroup = True

            appointmentItem.Items.Add(New SchedulerMenuItem("Booking ...", AddressOf pr_popup_booking))
            appointmentItem.Items.Add(New SchedulerMenuItem("Customer ...", AddressOf pr_popup_customer))
            appointmentItem.Items.Add(New SchedulerMenuItem("Pet ...", AddressOf pr_popup_pet))
            appointmentItem.Items.Add(New SchedulerMenuItem("Invoice ...", AddressOf pr_popup_invoice))
            appointmentItem.Items.Add(New SchedulerMenuItem("Properties ...", AddressOf pr_popup_properties))

            e.Menu.Items.Add(appointmentItem)

        ElseIf e.Menu.Id = SchedulerMenuItemId.RulerMenu Then

            ' Ruler menu: only the delete item is removed.
            e.Menu.RemoveMenuItem(SchedulerMenuItemId.DeleteAppointment)

        End If

    End Sub

    Private Sub pr_board_add_booking_now(ByVal sBkType As String)

        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, False) = False Then
            common.pr_access_denied()
            Exit Sub
        End If

        Dim dFrom As Date
        Dim dTo As Date

        ' The navigator selection can run in either direction; the IIf pair below passes the
        ' earlier date first, so selecting 10th back to 7th books 7th to 10th.
        dFrom = boardNav.SelectionStart
        dTo = boardNav.SelectionEnd

        If common.pr_booking("Add", tabAvail.SelectedTabPage.Text, -1, 0, IIf(dFrom < dTo, dFrom, dTo), IIf(dFrom < dTo, dTo, dFrom), sBkType) = DialogResult.OK Then
            pr_load_data()
        End If

    End Sub

    Private Sub pr_board_add_booking()
        pr_board_add_booking_now("")
    End Sub

    Private Sub pr_board_add_provisional()
        pr_board_add_booking_now("P")
    End Sub

    Private Sub pr_board_add_standby()
        pr_board_add_booking_now("S")
    End Sub


    Private Sub pr_groom_add_booking_now(ByVal sBkType As String)

        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, False) = False Then
            common.pr_access_denied()
            Exit Sub
        End If

        ' A grooming booking starts and ends on the start of the selected interval, so it is a
        ' single day.
        If common.pr_booking("Add", tabAvail.SelectedTabPage.Text, -1, 0, SchedulerControl1.ActiveView.SelectedInterval.Start, SchedulerControl1.ActiveView.SelectedInterval.Start, sBkType) = DialogResult.OK Then
            pr_load_data()
        End If

    End Sub

    Private Sub pr_groom_add_booking()
        pr_groom_add_booking_now("")
    End Sub

    Private Sub pr_groom_add_provisional()
        pr_groom_add_booking_now("P")
    End Sub

    Private Sub pr_groom_add_standby()
        pr_groom_add_booking_now("S")
    End Sub

    Private Sub popupAddBooking_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popupAddBooking.ItemClick

        ' The tab caption picks the source of the dates: the boarding navigator for "Boarding",
        ' otherwise the scheduler selection.
        If tabAvail.SelectedTabPage.Text = "Boarding" Then
            pr_board_add_booking()
        Else
            pr_groom_add_booking()
        End If

    End Sub

    Private Sub popupAddProvisional_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popupAddProvisional.ItemClick

        If tabAvail.SelectedTabPage.Text = "Boarding" Then
            pr_board_add_provisional()
        Else
            pr_groom_add_provisional()
        End If

    End Sub

    Private Sub popupAddStandBy_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popupAddStandBy.ItemClick

        If tabAvail.SelectedTabPage.Text = "Boarding" Then
            pr_board_add_standby()
        Else
            pr_groom_add_standby()
        End If

    End Sub

    Private Sub pr_popup_booking(sender As Object, e As EventArgs)

        Dim iBkNo As Integer

        If SchedulerControl1.SelectedAppointments.Count = 0 Then
            Exit Sub
        End If

        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then
            Exit Sub
        End If

        ' Only the first selected appointment is used. The booking is loaded through
        ' `pr_get_booking` before the dialog opens in "Modify" mode.
        iBkNo = CType(SchedulerControl1.SelectedAppointments(0).GetValue(SchedulerStorage1, "bk_no"), Integer)
        common.pr_get_booking(iBkNo, -1)

        If common.pr_booking("Modify", "Boarding", iBkNo, 0, #1/1/1970#, #1/1/1970#, "") = DialogResult.OK Then
            pr_load_data()
        End If

    End Sub

    Private Sub pr_popup_customer(sender As Object, e As EventArgs)

        Dim iCustNo As Integer

        If SchedulerControl1.SelectedAppointments.Count = 0 Then
            Exit Sub
        End If

        If common.fn_access_allowed(common.access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then
            Exit Sub
        End If

        ' Opens the appointment's customer from its mapped `cust_no` field; a result of OK reloads
        ' the data so changed names show.
        iCustNo = CType(SchedulerControl1.SelectedAppointments(0).GetValue(SchedulerStorage1, "cust_no"), Integer)

        If frmXCustomer.ShowDialog("Modify", iCustNo) = DialogResult.OK Then
            pr_load_data()
        End If

    End Sub

    Private Sub pr_popup_pet(sender As Object, e As EventArgs)

        Dim iCustNo As Integer, iPetNo As Integer

        If SchedulerControl1.SelectedAppointments.Count = 0 Then
            Exit Sub
        End If

        If common.fn_access_allowed(common.access_index.C_ACCESS_PETS_EDIT, True) = False Then
            Exit Sub
        End If

        ' Both the customer and pet numbers are passed so the pet dialog opens under its owner.
        iCustNo = CType(SchedulerControl1.SelectedAppointments(0).GetValue(SchedulerStorage1, "cust_no"), Integer)
        iPetNo = CType(SchedulerControl1.SelectedAppointments(0).GetValue(SchedulerStorage1, "pet_no"), Integer)

        If frmXPetDetails.ShowDialog("Modify", iCustNo, iPetNo) = DialogResult.OK Then
            pr_load_data()
        End If

    End Sub

    Private Sub pr_popup_invoice(sender As Object, e As EventArgs)

        Dim iBkNo As Integer

        If SchedulerControl1.SelectedAppointments.Count = 0 Then
            Exit Sub
        End If

        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then
            Exit Sub
        End If

        iBkNo = CType(SchedulerControl1.SelectedAppointments(0).GetValue(SchedulerStorage1, "bk_no"), Integer)

        ' Opens the booking's invoice; the dialog result does not trigger a reload here.
        If frmXInvoice.ShowDialog("Invoice", iBkNo, 0) = DialogResult.OK Then
        End If

    End Sub

    Private Sub pr_popup_properties(sender As Object, e As EventArgs)

        Dim iBkNo As Integer

        If SchedulerControl1.SelectedAppointments.Count = 0 Then
            Exit Sub
        End If

        ' Opens the booking properties dialog for the first selected appointment and reloads the
        ' data on OK.
        iBkNo = CType(SchedulerControl1.SelectedAppointments(0).GetValue(SchedulerStorage1, "bk_no"), Integer)

        If frmXBkProp.ShowDialog(iBkNo) = DialogResult.OK Then
            pr_load_data()
        End If

    End Sub

    Private Sub viewAvail_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles viewAvail.RowCellClick

        ' Only double-clicks act; single clicks are ignored.
        If e.Clicks <> 2 Then Exit Sub

        ' A double-click on the allocations column switches to the run view and sets its date and
        ' animal. The animal comes from the first checked entry in `clbAnimal`.
        If e.Column.Name = "allocations" Then

            Dim dDate As Date
            Dim sAnimal As Object

            frmXMainMDI.goto_runview()

            dDate = viewAvail.GetFocusedRowCellValue("avail_date")
            sAnimal = clbAnimal.Items(clbAnimal.CheckedIndices(0)).Description
            frmXMainFiling.dtpDailyView.EditValue = dDate
            ' The animal is picked in the daily-view combo by its description.
            common.pr_set_combo_description(frmXMainFiling.cmbDailyViewAnimal, sAnimal, -9)

        Else

            If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then
                Exit Sub
            End If

            Dim dDate As Date

            ' The row handle is used as a day offset from `dtpDate`. Row 3 with `dtpDate` on the
            ' 1st gives the 4th, which is booked as a one-day boarding stay.
            dDate = DateAdd(DateInterval.Day, e.RowHandle, dtpDate.DateTime)

            If common.pr_booking("Add", "Boarding", -1, 0, dDate, dDate, "") = DialogResult.OK Then
                pr_refresh_data()
            End If

        End If

    End Sub

End Class
End Namespace
