' Drives the to-do form's pickup list and its task scheduler. The pickup radio group relabels the
' grid band and reloads the list, and the preview menu item sends the same date range and mode to
' the transport report. For scheduler tasks tied to a booking, the appointment context menu is
' rebuilt: it gains a Reminder submenu and a Screen submenu that opens the booking, customer, pet,
' invoice or properties dialog, and inline editing is blocked. pr_provisional_reminder adds an
' all-day reminder task for a booking, dated by the status-specific preferences, and
' fn_set_reminder_xml serializes one reminder whose lead time comes from a preference.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler

Namespace PA
Partial Public Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub rgPickup_EditValueChanged(sender As Object, e As EventArgs) Handles rgPickup.EditValueChanged
        ' Changes made while the form is not shown neither relabel the band nor reload the list.
        If Me.Visible = False Then Exit Sub

        ' Any value other than "Pickup" is treated as dropoff mode.
        If rgPickup.EditValue = "Pickup" Then
            viewPickup.Bands("pickup").Caption = "PICKUP"
        Else
            viewPickup.Bands("pickup").Caption = "DROPOFF"
        End If
        ' The list is reloaded after the caption is set, so the band title matches the mode being
        ' loaded.
        Call pr_load_todo_pickup()
    End Sub
    Private Sub mnuPickupPreviewPickup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupPreviewPickup.ItemClick
        e.Item.Manager.CloseMenus()
        ' The report gets the same two dates and pickup/dropoff mode the list uses, plus the
        ' current sMenuAction value.
        Call reports.pr_runreport_transport(dtpPickup.DateTime, dtpPickup2.DateTime, rgPickup.EditValue, sMenuAction)
    End Sub
    Private Sub chkShow_CheckedChanged(sender As Object, e As EventArgs) Handles chkShow.CheckedChanged
        ' Reuses the tab-change handler to refresh the current tab with the new show setting, so
        ' that handler must accept Nothing for both sender and arguments.
        Call tabToDo_SelectedPageChanged(Nothing, Nothing)
    End Sub

#Region "Scheduler"


    Private Sub schTasks_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles schTasks.PopupMenuShowing
        With e.Menu
            ' Only the appointment menu is customised; every other scheduler menu keeps its
            ' default items.
            If .Id = SchedulerMenuItemId.AppointmentMenu Then
                ' Recurring appointments keep the default menu. Reading SelectedAppointments(0)
                ' expects at least one selected appointment whenever this menu appears.
                If (IsNothing(schTasks.SelectedAppointments(0).RecurrenceInfo) = False) Then
                    Exit Sub
                End If

                ' Tasks with no booking number, whether DBNull or Nothing, also keep the default
                ' menu and reach none of the booking screens below.
                If (IsDBNull(schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_bk_no"))) Or (IsNothing(schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_bk_no"))) Then Exit Sub

                ' Booking-linked tasks cannot be opened, deleted, edited as a series or used to
                ' start a new appointment from this menu.
                .RemoveMenuItem(SchedulerMenuItemId.OpenAppointment)
                .RemoveMenuItem(SchedulerMenuItemId.DeleteAppointment)
                .RemoveMenuItem(SchedulerMenuItemId.EditSeries)
                .RemoveMenuItem(SchedulerMenuItemId.DeleteSeries)
                .RemoveMenuItem(SchedulerMenuItemId.NewAppointment)

                'Add new submenu
                Dim subMenuReminder As New SchedulerPopupMenu() With {.Caption = "Reminder"}
                ' Each item calls a handler with a fixed lead time. The captions match the
                ' gPrefs(144) values that fn_set_reminder_xml recognises.
                subMenuReminder.Items.Add(New SchedulerMenuItem("No reminder", AddressOf pr_popup_no_reminder))
                subMenuReminder.Items.Add(New SchedulerMenuItem("1 hour", AddressOf pr_popup_1hour))
                subMenuReminder.Items.Add(New SchedulerMenuItem("2 hours", AddressOf pr_popup_2hours))
                subMenuReminder.Items.Add(New SchedulerMenuItem("4 hours", AddressOf pr_popup_4hours))
                subMenuReminder.Items.Add(New SchedulerMenuItem("8 hours", AddressOf pr_popup_8hours))
                subMenuReminder.Items.Add(New SchedulerMenuItem("1 day", AddressOf pr_popup_1day))
                subMenuReminder.Items.Add(New SchedulerMenuItem("2 days", AddressOf pr_popup_2days))
                subMenuReminder.Items.Add(New SchedulerMenuItem("3 days", AddressOf pr_popup_3days))
                subMenuReminder.Items.Add(New SchedulerMenuItem("4 days", AddressOf pr_popup_4days))
                subMenuReminder.Items.Add(New SchedulerMenuItem("1 week", AddressOf pr_popup_1week))
                subMenuReminder.Items.Add(New SchedulerMenuItem("2 weeks", AddressOf pr_popup_2weeks))
                e.Menu.Items.Add(subMenuReminder)

                ' BeginGroup puts a separator between the Reminder and Screen submenus.
                Dim subMenuScreen As New SchedulerPopupMenu() With {.Caption = "Screen", .BeginGroup = True}
                subMenuScreen.Items.Add(New SchedulerMenuItem("Booking ...", AddressOf pr_popup_booking))
                subMenuScreen.Items.Add(New SchedulerMenuItem("Customer ...", AddressOf pr_popup_customer))
                ' Only DBNull is tested here. The pet handler reads tsk_cust_no and tsk_pet_no,
                ' not tsk_srv_no.
                If Not IsDBNull(schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_srv_no")) Then
                    subMenuScreen.Items.Add(New SchedulerMenuItem("Pet ...", AddressOf pr_popup_pet))
                End If
                subMenuScreen.Items.Add(New SchedulerMenuItem("Invoice ...", AddressOf pr_popup_invoice))
                subMenuScreen.Items.Add(New SchedulerMenuItem("Properties ...", AddressOf pr_popup_properties))
                e.Menu.Items.Add(subMenuScreen)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Each status has its own preference pair: P uses 141/142, V 150/151, O 153/154, and anything
    ''' else 147/148. If the mode preference contains "after", the alert falls N days after today
    ''' and is skipped when it lands on or after the start. Otherwise it falls N days before the
    ''' start and is skipped when it lands on or before today. Example, before mode with N=3 and a
    ''' start on the 10th: today the 5th gives an alert on the 7th; today the 7th adds nothing.
    ''' </summary>
    Public Sub pr_provisional_reminder(iBkNo As Integer, iCustNo As Integer, sCustomer As String, dStart As Date, sBkStatus As String)

        Dim dAlertTime As Date
        Dim sSubject As String
        Select Case sBkStatus
            Case "P"
                If InStr(gPrefs(142), "after") > 0 Then
                    dAlertTime = DateAdd(DateInterval.Day, CDbl(gPrefs(141)), Today)
                    If dAlertTime >= dStart Then Exit Sub
                Else
                    ' Negating the preference relies on implicit numeric conversion, so the day
                    ' count must be numeric.
                    dAlertTime = DateAdd(DateInterval.Day, -gPrefs(141), dStart)
                    If dAlertTime <= Today Then Exit Sub
                End If
                sSubject = "Provisional booking reminder for " & sCustomer & ", Bk ID = " & iBkNo
            Case "V"
                If InStr(gPrefs(151), "after") > 0 Then
                    dAlertTime = DateAdd(DateInterval.Day, CDbl(gPrefs(150)), Today)
                    If dAlertTime >= dStart Then Exit Sub
                Else
                    dAlertTime = DateAdd(DateInterval.Day, -gPrefs(150), dStart)
                    If dAlertTime <= Today Then Exit Sub
                End If
                sSubject = "Confirmed booking reminder for " & sCustomer & ", Bk ID = " & iBkNo
            Case "O"
                If InStr(gPrefs(154), "after") > 0 Then
                    dAlertTime = DateAdd(DateInterval.Day, CDbl(gPrefs(153)), Today)
                    If dAlertTime >= dStart Then Exit Sub
                Else
                    dAlertTime = DateAdd(DateInterval.Day, -gPrefs(153), dStart)
                    If dAlertTime <= Today Then Exit Sub
                End If
                sSubject = "Online booking reminder for " & sCustomer & ", Bk ID = " & iBkNo
            Case Else
                If InStr(gPrefs(148), "after") > 0 Then
                    dAlertTime = DateAdd(DateInterval.Day, CDbl(gPrefs(147)), Today)
                    If dAlertTime >= dStart Then Exit Sub
                Else
                    dAlertTime = DateAdd(DateInterval.Day, -gPrefs(147), dStart)
                    If dAlertTime <= Today Then Exit Sub
                End If
                sSubject = "Booking reminder for " & sCustomer & ", Bk ID = " & iBkNo
        End Select

        ' The appointment is added to storage before its booking and customer numbers are set. The
        ' popup menu and Screen handlers read those two fields back.
        Dim apt As Appointment = SchedulerStorage1.Appointments.CreateAppointment(AppointmentType.Normal)
        apt.Subject = sSubject
        apt.Start = dAlertTime
        apt.AllDay = True

        SchedulerStorage1.Appointments.Add(apt)

        apt.SetValue(SchedulerStorage1, "tsk_bk_no", iBkNo)
        apt.SetValue(SchedulerStorage1, "tsk_cust_no", iCustNo)

        ' Because the task is all-day, it starts at midnight on the alert date and the reminder
        ' fires one minute earlier. The description uses the same "Reminder: " format as
        ' pr_set_reminder.
        Dim aptReminder As Reminder = apt.CreateNewReminder()
        aptReminder.TimeBeforeStart = TimeSpan.FromMinutes(1)
        apt.Reminders.Clear()
        apt.Reminders.Add(aptReminder)
        apt.Description = "Reminder: 1 minute"
    End Sub
    ''' <summary>
    ''' Moves the given event time back by the preferred lead time to get the alert time and stores
    ''' the lead as TimeBeforeStart. Example: an event at 10:00 with "2 hours" gives an alert at
    ''' 08:00 and a 2-hour span. If gPrefs(144) matches no case, the time is unchanged and the span
    ''' stays zero. The return value is the XML of a one-item reminder collection.
    ''' </summary>
    Function fn_set_reminder_xml(dAlertTime As Date) As String


        Dim ts As TimeSpan
        Dim ri As New DevExpress.XtraScheduler.Xml.ReminderInfo

        Select Case gPrefs(144)
            Case "1 hour"
                dAlertTime = DateAdd(DateInterval.Hour, -1, dAlertTime)
                ts = TimeSpan.FromHours(1)
            Case "2 hours"
                dAlertTime = DateAdd(DateInterval.Hour, -2, dAlertTime)
                ts = TimeSpan.FromHours(2)
            Case "4 hours"
                dAlertTime = DateAdd(DateInterval.Hour, -4, dAlertTime)
                ts = TimeSpan.FromHours(4)
            Case "8 hours"
                dAlertTime = DateAdd(DateInterval.Hour, -8, dAlertTime)
                ts = TimeSpan.FromHours(8)
            Case "1 day"
                dAlertTime = DateAdd(DateInterval.Day, -1, dAlertTime)
                ts = TimeSpan.FromDays(1)
            Case "2 days"
                dAlertTime = DateAdd(DateInterval.Day, -2, dAlertTime)
                ts = TimeSpan.FromDays(2)
            Case "3 days"
                dAlertTime = DateAdd(DateInterval.Day, -3, dAlertTime)
                ts = TimeSpan.FromDays(3)
            Case "4 days"
                dAlertTime = DateAdd(DateInterval.Day, -4, dAlertTime)
                ts = TimeSpan.FromDays(4)
            Case "1 week"
                dAlertTime = DateAdd(DateInterval.Day, -7, dAlertTime)
                ts = TimeSpan.FromDays(7)
            Case "2 weeks"
                dAlertTime = DateAdd(DateInterval.Day, -14, dAlertTime)
                ts = TimeSpan.FromDays(14)
        End Select

        ri.AlertTime = dAlertTime
        ri.TimeBeforeStart = ts

        Dim list As New DevExpress.XtraScheduler.Xml.ReminderInfoCollection()
        list.Add(ri)
        Dim serializer As New DevExpress.XtraScheduler.Xml.ReminderInfoCollectionXmlPersistenceHelper(list)
        Return serializer.ToXml()
    End Function

    'Menu Functions
    Private Sub pr_set_reminder(span As TimeSpan, spanDesc As String)
        ' Acts only on the first selected appointment. Clearing before adding leaves exactly one
        ' reminder, whatever it had before.
        Dim apt As Appointment = schTasks.SelectedAppointments(0)
        Dim aptReminder As Reminder = apt.CreateNewReminder()
        aptReminder.TimeBeforeStart = span
        apt.Reminders.Clear()
        apt.Reminders.Add(aptReminder)
        apt.Description = "Reminder: " & spanDesc
    End Sub

    ''' <summary>
    ''' The description is cleared too, so it no longer shows a lead time that has been removed.
    ''' </summary>
    Private Sub pr_popup_no_reminder(sender As Object, e As EventArgs)
        schTasks.SelectedAppointments(0).Reminders.Clear()
        schTasks.SelectedAppointments(0).Description = ""
    End Sub
    Private Sub pr_popup_1hour(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromHours(1), "1 hour")
    End Sub
    Private Sub pr_popup_2hours(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromHours(2), "2 hours")
    End Sub
    Private Sub pr_popup_4hours(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromHours(4), "4 hours")
    End Sub
    Private Sub pr_popup_8hours(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromHours(8), "8 hours")
    End Sub
    Private Sub pr_popup_1day(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromDays(1), "1 day")
    End Sub
    Private Sub pr_popup_2days(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromDays(2), "2 days")
    End Sub
    Private Sub pr_popup_3days(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromDays(3), "3 days")
    End Sub
    Private Sub pr_popup_4days(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromDays(4), "4 days")
    End Sub
    Private Sub pr_popup_1week(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromDays(7), "1 week")
    End Sub
    Private Sub pr_popup_2weeks(sender As Object, e As EventArgs)
        pr_set_reminder(TimeSpan.FromDays(14), "2 weeks")
    End Sub
    Private Sub pr_popup_booking(sender As Object, e As EventArgs)
        ' Each Screen handler checks the selection first. The booking handlers also check the
        ' matching access right before reading any fields.
        If schTasks.SelectedAppointments.Count = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub

        ' The booking number is implicitly converted to Integer, so the popup menu's earlier
        ' booking-number check is what keeps DBNull away from here.
        Dim iBkNo As Integer = schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_bk_no")
        ' Loads the booking before the modify dialog opens, and the task list is reloaded only
        ' when that dialog returns OK.
        Call pr_get_booking(iBkNo, -1)

        If pr_booking("Modify", "Boarding", iBkNo, 0, #1/1/1970#, #1/1/1970#, "") = DialogResult.OK Then
            Call pr_load_todo_tasks()
        End If
    End Sub
    Private Sub pr_popup_customer(sender As Object, e As EventArgs)
        If schTasks.SelectedAppointments.Count = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then Exit Sub

        ' The customer dialog opens in "Modify" mode for the task's stored customer number. Its
        ' result does not refresh the task list.
        Dim iCustNo As Integer = schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_cust_no")

        If frmXCustomer.ShowDialog("Modify", iCustNo) = DialogResult.OK Then
        End If
    End Sub
    Private Sub pr_popup_pet(sender As Object, e As EventArgs)
        If schTasks.SelectedAppointments.Count = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) = False Then Exit Sub

        Dim iCustNo As Integer = schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_cust_no")
        ' Both the customer and pet numbers come from the task's own fields, so the pet dialog
        ' opens in the context of that customer.
        Dim iPetNo As Integer = schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_pet_no")

        If frmXPetDetails.ShowDialog("Modify", iCustNo, iPetNo) = DialogResult.OK Then
        End If
    End Sub
    Private Sub pr_popup_invoice(sender As Object, e As EventArgs)
        If schTasks.SelectedAppointments.Count = 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub
        ' The invoice dialog is guarded by the bookings-edit right, the same right the booking
        ' screen uses.
        Dim iBkNo As Integer = schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_bk_no")

        If frmXInvoice.ShowDialog("Invoice", iBkNo, 0) = DialogResult.OK Then
        End If
    End Sub
    Private Sub pr_popup_properties(sender As Object, e As EventArgs)
        If schTasks.SelectedAppointments.Count = 0 Then Exit Sub
        ' No access check is made here. The properties dialog opens for any selected task's
        ' booking number.
        Dim iBkNo As Integer = schTasks.SelectedAppointments(0).GetValue(SchedulerStorage1, "tsk_bk_no")

        If frmXBkProp.ShowDialog(iBkNo) = DialogResult.OK Then
        End If
    End Sub

    ''' <summary>
    ''' Tasks with a booking number cannot have their subject edited inline. If reading the field
    ''' throws, the exception is discarded and Allow keeps its default.
    ''' </summary>
    Private Sub schTasks_AllowInplaceEditor(sender As Object, e As AppointmentOperationEventArgs) Handles schTasks.AllowInplaceEditor
        Try
            If Not IsDBNull(e.Appointment.GetValue(SchedulerStorage1, "tsk_bk_no")) Then
                e.Allow = False
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
End Namespace
