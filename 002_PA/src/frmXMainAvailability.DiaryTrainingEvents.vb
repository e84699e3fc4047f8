' Loads the data behind the availability tabs of the main availability form. Diary-style tabs fill
' a DevExpress scheduler from a SQL query, and the training and events tabs fill a 51-row grid
' with one row per day. Each tab loader first moves the shared controls onto the selected tab page
' and then loads its data. The diary loaders call pr_load_diary_resources before
' pr_load_diary_storage, which builds the query, sets visible hours and read-only options, and
' binds the appointments. The grid loaders reset the preallocated arOthers list, merge query rows
' into it by date, trim it back to 51 rows and rebind gcOthers.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraScheduler.Outlook
Imports DevExpress.XtraScheduler.Outlook.Objects
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base

Namespace PA
Partial Public Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds one appointment query for the selected tab, sets the scheduler's visible hours and
    ''' editing options, and binds the result to SchedulerStorage1. The column aliases in the query
    ''' must match the mapping names set further down.
    ''' </summary>
    Private Sub pr_load_diary_storage()

        Dim sSql As String

        ' Day Camp selects bookings by the booking's own bk_type. Every other tab joins
        ' tblresource and selects by the resource's res_bk_type, so which diary rows appear
        ' depends on the resource, not the booking.
        If tabAvail.SelectedTabPage.Text = "Day Camp" Then
            sSql = "select d_no, pet_no, bk_no, d_desc as Description, "
            ' The first branch builds StartTime and EndTime as Access-style text literals such as
            ' #yyyy-m-d hh:mm#. The SQL Server branch adds the date and the time of day, each cast
            ' to datetime. Both yield one start and one end value per diary row.
            If (gSQLServer = "") Then
                sSql = sSql & "'#' & datepart('yyyy', d_date) " & _
                                     "& '-' & datepart('m', d_date) " & _
                                     "& '-' & datepart('d', d_date) " & _
                                     "& ' ' & d_start_time & '#' as StartTime,  " & _
                                     " '#' & datepart('yyyy', d_date) " & _
                                     "& '-' & datepart('m', d_date) " & _
                                     "& '-' & datepart('d', d_date) " & _
                                     "& ' ' & d_end_time & '#' as EndTime, "
            Else
                'sql server
                sSql = sSql & "cast(d_date as datetime) + cast(d_start_time as datetime) as StartTime, " & _
                                        "cast(d_date as datetime) + cast(d_end_time as datetime) as EndTime, "
            End If
            ' Only bookings with status '', 'V' or 'O' are shown. fn_dbbktype turns the tab
            ' caption into the stored booking-type code.
            sSql = sSql & " pet_name as Subject, d_resource_no as ResourceId, " & _
                        " cust_no, cust_surname, cust_telno_home," & _
                        "cust_telno_work,cust_telno_mobile,cust_telno_mobile2," & _
                        "cust_contact_name,cust_contact_telno,cust_contact2_name," & _
                        "cust_contact2_telno, breed_desc, bk_type " & _
                        " from tbldiary, tblpet, tblbooking, tblcustomer, tblbreed " & _
                        " where bk_cust_no=cust_no and pet_breed_no=breed_no " & _
                        " and d_pet_no = pet_no and d_bk_no=bk_no and bk_status in ('','V','O') " & _
                       " and bk_type = '" & fn_dbbktype(tabAvail.SelectedTabPage.Text) & "' "

        Else
            sSql = "select d_no, pet_no, bk_no, d_desc as Description, "
            If (gSQLServer = "") Then
                sSql = sSql & "'#' & datepart('yyyy', d_date) " & _
                                             "& '-' & datepart('m', d_date) " & _
                                             "& '-' & datepart('d', d_date) " & _
                                             "& ' ' & d_start_time & '#' as StartTime,  " & _
                                             " '#' & datepart('yyyy', d_date) " & _
                                             "& '-' & datepart('m', d_date) " & _
                                             "& '-' & datepart('d', d_date) " & _
                                             "& ' ' & d_end_time & '#' as EndTime, "
            Else
                'sql server
                sSql = sSql & "cast(d_date as datetime) + cast(d_start_time as datetime) as StartTime, " & _
                                        "cast(d_date as datetime) + cast(d_end_time as datetime) as EndTime, "
            End If
            ' Same columns as the Day Camp query. The extra join on d_resource_no = res_no drops
            ' any diary row whose resource is missing from tblresource.
            sSql = sSql & " pet_name as Subject, d_resource_no as ResourceId, " & _
                        " cust_no, cust_surname, cust_telno_home," & _
                        "cust_telno_work,cust_telno_mobile,cust_telno_mobile2," & _
                        "cust_contact_name,cust_contact_telno,cust_contact2_name," & _
                        "cust_contact2_telno, breed_desc, bk_type " & _
                        " from tbldiary, tblpet, tblbooking, tblresource, tblcustomer, tblbreed " & _
                       " where d_pet_no = pet_no and d_bk_no=bk_no and bk_cust_no = cust_no and pet_breed_no=breed_no " & _
                        " and bk_status in ('','V','O') " & _
                        " and d_resource_no = res_no " & _
                         "and res_bk_type='" + fn_dbbktype(tabAvail.SelectedTabPage.Text) + "' "
        End If

        ' Both views are first reset to the full 0–24 hour day and then narrowed to the range for
        ' the selected tab.
        SchedulerControl1.DayView.VisibleTime.Start = New System.TimeSpan(0, 0, 0)
        SchedulerControl1.WorkWeekView.VisibleTime.Start = New System.TimeSpan(0, 0, 0)
        SchedulerControl1.DayView.VisibleTime.End = New System.TimeSpan(24, 0, 0)
        SchedulerControl1.WorkWeekView.VisibleTime.End = New System.TimeSpan(24, 0, 0)

        ' Each tab reads its own pair of preference entries, start then end, which fn_timespan
        ' converts. Any tab not listed here uses the default pair.
        Select Case tabAvail.SelectedTabPage.Text
            Case "Hydrotherapy"
                SchedulerControl1.DayView.VisibleTime.Start = fn_timespan(gPrefs(22))
                SchedulerControl1.DayView.VisibleTime.End = fn_timespan(gPrefs(23))
            Case "Walking"
                SchedulerControl1.DayView.VisibleTime.Start = fn_timespan(gPrefs(28))
                SchedulerControl1.DayView.VisibleTime.End = fn_timespan(gPrefs(29))
            Case "Day Camp"
                SchedulerControl1.DayView.VisibleTime.Start = fn_timespan(gPrefs(24))
                SchedulerControl1.DayView.VisibleTime.End = fn_timespan(gPrefs(25))
            Case Else
                SchedulerControl1.DayView.VisibleTime.Start = fn_timespan(gPrefs(20))
                SchedulerControl1.DayView.VisibleTime.End = fn_timespan(gPrefs(21))
        End Select
        ' The work-week view copies the day view's range, so both views always show the same
        ' hours.
        SchedulerControl1.WorkWeekView.VisibleTime.Start = SchedulerControl1.DayView.VisibleTime.Start
        SchedulerControl1.WorkWeekView.VisibleTime.End = SchedulerControl1.DayView.VisibleTime.End

        ' All drag, delete, edit, resize and in-place editing are turned off, which leaves the
        ' diary read-only in the scheduler.
        SchedulerControl1.OptionsCustomization.AllowAppointmentDrag = UsedAppointmentType.None
        SchedulerControl1.OptionsCustomization.AllowAppointmentDelete = UsedAppointmentType.None
        SchedulerControl1.OptionsCustomization.AllowAppointmentEdit = UsedAppointmentType.None
        SchedulerControl1.OptionsCustomization.AllowAppointmentResize = UsedAppointmentType.None
        SchedulerControl1.OptionsCustomization.AllowInplaceEditor = UsedAppointmentType.None

        SchedulerControl1.OptionsCustomization.AllowAppointmentDragBetweenResources = UsedAppointmentType.None

        ' These mapping names must match the aliases in sSql: StartTime, EndTime, Subject,
        ' Description and ResourceId.
        SchedulerStorage1.Appointments.Mappings.End = "EndTime"
        SchedulerStorage1.Appointments.Mappings.Start = "StartTime"
        SchedulerStorage1.Appointments.Mappings.Subject = "Subject"
        SchedulerStorage1.Appointments.Mappings.Description = "Description"
        SchedulerStorage1.Appointments.Mappings.ResourceId = "ResourceId"

        ' The old appointments are cleared and the storage is unbound before the new source is
        ' attached, so no rows from the previous tab remain.
        SchedulerStorage1.Appointments.Clear()
        SchedulerStorage1.Appointments.DataSource = Nothing

        SchedulerStorage1.Appointments.DataSource = fn_select_da(sSql)

        ' Scrolls the scheduler to the date currently chosen in the date navigator.
        SchedulerControl1.GoToDate(Me.DateNavigator1.DateTime)

    End Sub

    ''' <summary>
    ''' Moves the shared scheduler control onto the active tab page. Resources are loaded before the
    ''' appointments that refer to them by ResourceId.
    ''' </summary>
    Private Sub pr_load_hydrotherapy()
        sfDiary.Parent = tabAvail.SelectedTabPage
        pr_load_diary_resources()
        pr_load_diary_storage()
    End Sub

    Private Sub pr_load_walking()

        sfDiary.Parent = tabAvail.SelectedTabPage
        pr_load_diary_resources()
        pr_load_diary_storage()

    End Sub

    Private Sub pr_load_day_camp()

        sfDiary.Parent = tabAvail.SelectedTabPage
        pr_load_diary_resources()
        pr_load_diary_storage()

    End Sub

    ''' <summary>
    ''' Returns one shared progress-bar editor per whole value from 0 to 100. Out-of-range input is
    ''' clamped, so −5 uses slot 0 and 130 uses slot 100. Each slot is created and coloured only on
    ''' first use and is reused after that.
    ''' </summary>
    Private Function fn_progress(ByVal ix As Integer) As RepositoryItemProgressBar
        If ix < 0 Then ix = 0
        If ix > 100 Then ix = 100
        If arProgress(ix) Is Nothing Then
            arProgress(ix) = New RepositoryItemProgressBar()
            arProgress(ix).StartColor = fn_get_local_colour("colBgOccStart", Color.Salmon)
            arProgress(ix).EndColor = fn_get_local_colour("colBgOccEnd", Color.Red)
            arProgress(ix).ShowTitle = True
            arProgress(ix).ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
            arProgress(ix).LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            arProgress(ix).LookAndFeel.UseDefaultLookAndFeel = False
        End If
        Return arProgress(ix)
    End Function

    ''' <summary>
    ''' Fills the 51-day grid with training items that start within 50 days of the chosen date. Each
    ''' matching day row gets the item name, places, taken and free counts.
    ''' </summary>
    Private Sub pr_load_training()

        PictureEdit2.Parent = tabAvail.SelectedTabPage
        dtpDateOthers.Parent = tabAvail.SelectedTabPage
        sfOthers.Parent = tabAvail.SelectedTabPage


        Dim tmp As Integer

        ' Resets the first 51 rows so that row i stands for start date plus i days, with an empty
        ' name and zero counts. An empty name marks a row that no query row has filled yet.
        For tmp = 0 To 50
            arOthers.Item(tmp).avail_date = DateAdd(DateInterval.Day, tmp, dtpDateOthers.EditValue)
            arOthers.Item(tmp).name = ""
            arOthers.Item(tmp).progress = 0
            arOthers.Item(tmp).places = 0
            arOthers.Item(tmp).taken = 0
            arOthers.Item(tmp).free = 0
            arOthers.Item(tmp).key = 0
        Next

        Dim sSql As String
        Dim oRs As OleDb.OleDbDataReader
        Dim dteEnd As Date
        Dim n As Integer

        ' The range is inclusive at both ends, so it covers 51 days, the same as the grid rows 0
        ' to 50.
        dteEnd = DateAdd(DateInterval.Day, 50, dtpDateOthers.EditValue)

        sSql = "select ti_startdate, tr_name, ti_places, ti_taken " & _
                    "from tbltrainitem, tbltraining " & _
                    "where ti_tr_no=tr_no and ti_startdate between  " & _
                    fn_SQLdate(dtpDateOthers.EditValue) & "  and  " & fn_SQLdate(dteEnd)

        oRs = fn_select(sSql)

        ' For each training item, the code scans for the first row whose date matches. Only rows
        ' 0–50 are scanned.
        Do While oRs.Read
            For n = 0 To 50
                If arOthers.Item(n).avail_date = oRs.Item("ti_startdate") Then
                    ' If the day's row is still unused, the item goes into it. Otherwise a new row
                    ' with the same date is inserted just after it and filled instead.
                    If arOthers.Item(n).name = "" Then
                        ' it is an initialisation record
                    Else
                        ' Each insert shifts later rows down by one. For example, two items on day
                        ' 3 occupy rows 3 and 4, and day 50 moves to row 51.
                        arOthers.Insert(n + 1, New AvailOthers(oRs.Item("ti_startdate")))
                        n = n + 1
                    End If
                    arOthers.Item(n).name = oRs.Item("tr_name")
                    arOthers.Item(n).places = oRs.Item("ti_places")
                    arOthers.Item(n).taken = oRs.Item("ti_taken")
                    arOthers.Item(n).progress = oRs.Item("ti_taken")
                    ' free is places minus taken. With 12 places and 9 taken, free is 3. progress
                    ' holds the raw taken count, not a percentage.
                    arOthers.Item(n).free = oRs.Item("ti_places") - oRs.Item("ti_taken")
                    Exit For
                End If
            Next

        Loop
        oRs.Close()

        ' Drops rows beyond index 50 so the grid always ends with exactly 51 rows, whatever was
        ' inserted.
        Do While arOthers.Count > 51
            arOthers.RemoveAt(arOthers.Count - 1)
        Loop

        ' The data source is set to Nothing and then rebound, so the grid picks up the changed
        ' list contents.
        gcOthers.DataSource = Nothing
        gcOthers.DataSource = arOthers

        viewOthers.Columns("progress").AppearanceCell.BackColor = _
            fn_get_local_colour("colBgFree", Color.Chartreuse)
        ' Horizontal grid lines are shown only when that preference is "Y".
        viewOthers.OptionsView.ShowHorizontalLines = IIf(gPrefs(338) = "Y", DevExpress.Utils.DefaultBoolean.True, DevExpress.Utils.DefaultBoolean.False)

        editOthers.StartColor = fn_get_local_colour("colBgOccStart", Color.Salmon)
        editOthers.EndColor = fn_get_local_colour("colBgOccEnd", Color.Red)

    End Sub

    ''' <summary>
    ''' Fills the 51-day grid with events in two passes. The first pass places each event on its
    ''' date row and stores ev_no in key. The second pass adds the places already booked for each
    ''' event.
    ''' </summary>
    Private Sub pr_load_events()

        PictureEdit2.Parent = tabAvail.SelectedTabPage
        dtpDateOthers.Parent = tabAvail.SelectedTabPage
        sfOthers.Parent = tabAvail.SelectedTabPage


        Dim tmp As Integer

        For tmp = 0 To 50
            arOthers.Item(tmp).avail_date = DateAdd(DateInterval.Day, tmp, dtpDateOthers.EditValue)
            arOthers.Item(tmp).name = ""
            arOthers.Item(tmp).progress = 0
            arOthers.Item(tmp).places = 0
            arOthers.Item(tmp).taken = 0
            arOthers.Item(tmp).free = 0
            arOthers.Item(tmp).key = 0
        Next

        Dim sSql As String
        Dim oRs As OleDb.OleDbDataReader
        Dim dteEnd As Date
        Dim n As Integer

        ' This query has no date filter. Events dated outside the 51-day window find no matching
        ' row and are ignored.
        sSql = "select ev_no, ev_name, ev_date, ev_places " & _
                    "from tblevent "
        oRs = fn_select(sSql)

        Do While oRs.Read
            For n = 0 To 50
                ' An event lands in the first unused row for its date. A second event on the same
                ' date gets a new row inserted just after it, as in the training loader.
                If arOthers.Item(n).avail_date = oRs.Item("ev_date") Then
                    If arOthers.Item(n).name = "" Then
                        ' it is an initialisation record
                    Else
                        ' The inserted row copies the matched row's date, so later date matches
                        ' still find it.
                        arOthers.Insert(n + 1, New AvailOthers(arOthers.Item(n).avail_date))
                        n = n + 1
                    End If
                    arOthers.Item(n).name = oRs.Item("ev_name")
                    arOthers.Item(n).key = oRs.Item("ev_no")
                    arOthers.Item(n).places = oRs.Item("ev_places")
                    n = n + 6
                End If
            Next
        Loop
        oRs.Close()

        dteEnd = DateAdd(DateInterval.Day, 50, dtpDateOthers.EditValue)

        ' Booked places are summed per start date and event for the booking type of the selected
        ' tab. Only statuses '', 'V' and 'O' are counted.
        sSql = "select bk_start_date, bk_ev_no, sum(bk_ev_places) as taken " & _
                    "from tblbooking " & _
                    "where bk_status in ('','V','O') and bk_start_date between  " & _
                    fn_SQLdate(dtpDateOthers.EditValue) & "  and  " & fn_SQLdate(dteEnd) & _
                    " and bk_type = '" + fn_dbbktype(tabAvail.SelectedTabPage.Text) + "' group by bk_start_date, bk_ev_no"

        oRs = fn_select(sSql)

        Do While oRs.Read
            For n = 0 To 50
                ' A booking total must match both the date and the event number stored in key. Two
                ' events on the same day therefore each get their own total.
                If arOthers.Item(n).avail_date = oRs.Item("bk_start_date") _
                    And arOthers.Item(n).key = oRs.Item("bk_ev_no") Then
                    arOthers.Item(n).taken = oRs.Item("taken")
                    arOthers.Item(n).progress = oRs.Item("taken")
                    ' free uses the places stored in the first pass. For example, 20 places with
                    ' 14 taken gives free = 6, and progress is set to 14.
                    arOthers.Item(n).free = arOthers.Item(n).places - oRs.Item("taken")
                    Exit For
                End If
            Next
        Loop
        oRs.Close()

        Do While arOthers.Count > 51
            arOthers.RemoveAt(arOthers.Count - 1)
        Loop

        gcOthers.DataSource = Nothing
        gcOthers.DataSource = arOthers

        viewOthers.Columns("progress").AppearanceCell.BackColor = _
            fn_get_local_colour("colBgFree", Color.Chartreuse)
        viewOthers.OptionsView.ShowHorizontalLines = IIf(gPrefs(338) = "Y", DevExpress.Utils.DefaultBoolean.True, DevExpress.Utils.DefaultBoolean.False)

        editOthers.StartColor = fn_get_local_colour("colBgOccStart", Color.Salmon)
        editOthers.EndColor = fn_get_local_colour("colBgOccEnd", Color.Red)

    End Sub

    ''' <summary>
    ''' Maps a three-letter English day abbreviation to DayOfWeek. Any other text leaves the return
    ''' value at the enum's default, which is Sunday.
    ''' </summary>
    Private Function fn_day(ByVal ipDay As String) As DayOfWeek

        Select Case ipDay
            Case "Mon"
                fn_day = DayOfWeek.Monday
            Case "Tue"
                fn_day = DayOfWeek.Tuesday
            Case "Wed"
                fn_day = DayOfWeek.Wednesday
            Case "Thu"
                fn_day = DayOfWeek.Thursday
            Case "Fri"
                fn_day = DayOfWeek.Friday
            Case "Sat"
                fn_day = DayOfWeek.Saturday
            Case "Sun"
                fn_day = DayOfWeek.Sunday
        End Select

    End Function



End Class
End Namespace
