' Shows a booking's diary entries on a DevExpress scheduler so they can be placed one pet at a
' time or for all pets at once. On load it reads the booking held in gBk and loads the resources
' for the booking's group. It then loads other bookings' entries as fixed background rows marked
' with petIndex -99, and adds this booking's stored entries as editable appointments tagged with
' their pet index. Storage and control events refuse any change to -99 rows, send new and opened
' appointments through frmXDiaryAppointment, and keep the selected pet's date list current. Back
' and Next rewrite each pet's aResources from the scheduler, and Next also derives the start and
' end of each pet and of the booking.
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils.Menu

Namespace PA
Public Class frmXDiary

    Dim arDayCamp As New ArrayList
    ''' <summary>
    ''' Set during load when any boarding pet is flagged for grooming; once True it stays True for
    ''' the rest of the scan.
    ''' </summary>
    Dim bGroom As Boolean
    ''' <summary>
    ''' Index into gBk.aPets of the pet picked in lstPet, used as the owner of appointments created
    ''' for a single pet.
    ''' </summary>
    Dim iThisPet As Integer
    Dim lEditIx As Integer
    ''' <summary>
    ''' While True, lstDates selection changes are ignored, so rebuilding the list does not move the
    ''' scheduler.
    ''' </summary>
    Dim bIgnore As Boolean = False
    ''' <summary>
    ''' Raised by InitNewAppointment so the next appointment form request is treated as an add
    ''' rather than an edit; pr_add_appointment clears it.
    ''' </summary>
    Dim bAddAppointment As Boolean = False
    ''' <summary>
    ''' Group label for the diary, usually the booking type with a leading space; only the
    ''' grooming-for-boarding case is set without one, which is why some comparisons use Trim and
    ''' others match "Grooming (Boarding)" directly.
    ''' </summary>
    Dim sGroupText As String
    Dim pAction As String

    ''' <summary>
    ''' Holds one resource row's number, description and start and end times; only the number and
    ''' description are exposed as properties.
    ''' </summary>
    Private Class cResource
        Private _res_no As Integer
        Private _res_desc As String
        Private _res_start_time As String
        Private _res_end_time As String

        Public Sub New(ByVal newResNo As Integer, ByVal newResDesc As String, _
            ByVal newResStartTime As String, ByVal newResEndTime As String)

            _res_no = newResNo
            _res_desc = newResDesc
            _res_start_time = newResStartTime
            _res_end_time = newResEndTime
        End Sub

        Public Property res_no() As Object
            Get
                Return _res_no
            End Get
            Set(ByVal value As Object)
                _res_no = value
            End Set
        End Property

        Public Property res_desc() As Object
            Get
                Return _res_desc
            End Get
            Set(ByVal value As Object)
                _res_desc = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Keeps the caller's action text in pAction and then shows the form modally, returning Yes for
    ''' Next, No for Back or Cancel.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String) As System.Windows.Forms.DialogResult

        pAction = ipAction
        Return MyBase.ShowDialog()

    End Function

    Private Sub frmXDiary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' The layout, group choice and active view are written before Dispose, while the controls
        ' can still be read.
        pr_save_form(Me)
        pr_ini_write(Me.Name, "cmbGroup", cmbGroup.SelectedItem)
        pr_ini_write(Me.Name, "ActiveViewType", SchedulerControl1.ActiveViewType.ToString)
        Me.Dispose()

    End Sub

    Private Sub frmDiary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim c As Integer

        ' Window title and group caption come from the customer and booking type; the diary opens
        ' on the booking start date, or today if that is null.
        pr_load_form(Me)
        Me.Text = "Diary (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"
        Me.grpBkType.Text = " " & gBk.sBookingType
        sGroupText = " " & gBk.sBookingType
        If IsDBNull(gBk.dStartDate) Then
            DateNavigator1.DateTime = Today
        Else
            DateNavigator1.DateTime = gBk.dStartDate
        End If
        ' Restores the grouping choice; setting SelectedItem raises cmbGroup_SelectedIndexChanged,
        ' which applies the matching group type.
        cmbGroup.SelectedItem = fn_ini_read(Me.Name, "cmbGroup")
        pr_set_scheduler_view(Me.Name, SchedulerControl1)

        ' Day Camp bookings skip both the grooming check and the resource warning.
        If gBk.sBookingType = "Day Camp" Then
        Else

            bGroom = False
            ' A boarding booking with any pet flagged for grooming is shown as a grooming diary,
            ' so resources and other bookings' entries are loaded for grooming.
            If gBk.sBookingType = "Boarding" Then
                For c = 0 To UBound(gBk.aPets)
                    If bGroom = False Then bGroom = gBk.aPets(c).bGroom
                Next
            End If
            If bGroom = True Then
                grpBkType.Text = "Grooming (Boarding)"
                sGroupText = "Grooming (Boarding)"
            End If

            pr_load_resources()

        End If

        ' Picks the visible day range from a pair of gPrefs entries chosen by the trimmed group
        ' text; anything not listed, grooming included, uses the default pair.
        Select Case Trim(sGroupText)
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
        ' The work week view shows the same hours as the day view.
        SchedulerControl1.WorkWeekView.VisibleTime.Start = SchedulerControl1.DayView.VisibleTime.Start
        SchedulerControl1.WorkWeekView.VisibleTime.End = SchedulerControl1.DayView.VisibleTime.End
        SchedulerControl1.OptionsCustomization.AllowAppointmentDrag = CType(5, UsedAppointmentType)
        SchedulerControl1.OptionsCustomization.AllowAppointmentDelete = CType(5, UsedAppointmentType)
        SchedulerControl1.OptionsCustomization.AllowAppointmentEdit = CType(5, UsedAppointmentType)
        SchedulerControl1.OptionsCustomization.AllowAppointmentResize = CType(5, UsedAppointmentType)
        SchedulerControl1.OptionsCustomization.AllowInplaceEditor = CType(5, UsedAppointmentType)
        SchedulerControl1.OptionsCustomization.AllowAppointmentDragBetweenResources = CType(5, UsedAppointmentType)


        ' Resources and storage must be loaded before a pet is selected, because selecting index 0
        ' raises lstPet_SelectedIndexChanged, which lists that pet's dates from the appointments
        ' already in storage.
        pr_load_diary_resources()
        pr_load_diary_storage()
        pr_load_pet()

        lstPet.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Counts the active resources of the group's booking type and only warns when there are none;
    ''' nothing is loaded here.
    ''' </summary>
    Private Sub pr_load_resources()

        Dim n As Integer = 0
        Dim r As OleDb.OleDbDataReader
        r = fn_select("select count(res_no) from tblresource where res_inactive <> 'Y' and res_bk_type='" & fn_dbbktype(Trim(sGroupText)) & "'")
        r.Read()
        n = r.Item(0)
        r.Close()

        ' With no resources the message names the kind of staff missing; a plain boarding booking
        ' with no grooming pet gets no message.
        If n = 0 Then
            If gBk.sBookingType = "Grooming" Then
                MsgBox("No groomers are defined, these can be configured in the System Setup screen.", MsgBoxStyle.Information)
            ElseIf gBk.sBookingType = "Hydrotherapy" Then
                MsgBox("No hydro users/pools are defined, these can be configured in the System Setup screen.", MsgBoxStyle.Information)
            ElseIf gBk.sBookingType = "Walking" Then
                MsgBox("No walkers are defined, these can be configured in the System Setup screen.", MsgBoxStyle.Information)
            ElseIf Trim(sGroupText) = "Grooming (Boarding)" Then
                MsgBox("No groomers are defined, these can be configured in the System Setup screen.", MsgBoxStyle.Information)
            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Fills lstPet with one line per pet and hides "all pets" when the pets do not share the same
    ''' dates and times.
    ''' </summary>
    Private Sub pr_load_pet()

        Dim p As Integer

        lstPet.Items.Clear()

        ' The last element of gBk.aPets is never read; each loop in this form stops one short of
        ' UBound, so a UBound of 1 means a single pet.
        For p = 0 To UBound(gBk.aPets) - 1

            ' A pet not flagged for grooming is still listed in a grooming-for-boarding diary, but
            ' marked so.
            If sGroupText = "Grooming (Boarding)" And gBk.aPets(p).bGroom = False Then
                lstPet.Items.Add(gBk.aPets(p).sPetName & "   (NO GROOM)")
            Else
                lstPet.Items.Add(gBk.aPets(p).sPetName & "   (" & gBk.aPets(p).sBreedDesc & ")")
            End If

            ' Each later pet is compared with the first pet; any difference in start or end date
            ' or time means one appointment cannot serve all pets.
            If p > 0 Then
                If gBk.aPets(p).dStartDate <> gBk.aPets(0).dStartDate Then chkAllPets.Visible = False
                If gBk.aPets(p).dEndDate <> gBk.aPets(0).dEndDate Then chkAllPets.Visible = False
                If fn_timeD(gBk.aPets(p).dStartTime) <> fn_timeD(gBk.aPets(0).dStartTime) Then chkAllPets.Visible = False
                If fn_timeD(gBk.aPets(p).dEndTime) <> fn_timeD(gBk.aPets(0).dEndTime) Then chkAllPets.Visible = False
            End If

        Next

        ' With only one pet the all-pets option has no use.
        If UBound(gBk.aPets) = 1 Then chkAllPets.Visible = False

    End Sub

    ''' <summary>
    ''' Rebuilds every pet's aResources from the appointments now in storage, reading the owning pet
    ''' from the petIndex custom field.
    ''' </summary>
    Private Sub pr_save()

        ' Save entries into appointment array

        Dim i As Integer
        Dim p As Appointment
        Dim c As Integer
        Dim r As Integer

        ' Each list is reset to a single slot; the trailing slot of aResources stays empty,
        ' matching loops that stop at UBound - 1.
        For i = 0 To UBound(gBk.aPets) - 1
            ReDim gBk.aPets(i).aResources(0)
        Next

        For i = SchedulerStorage1.Appointments.Count - 1 To 0 Step -1

            p = SchedulerStorage1.Appointments(i)

            ' ------------------------------------------------------------------------------
            ' get pet index from "petIndex" field- must have an entry in tbldiarycustomfield

            c = p.GetValue(SchedulerStorage1, "petIndex")

            ' The loop stops at the first appointment carrying -99, the marker the storage query
            ' gives to other bookings' rows.
            If c = -99 Then Exit Sub
            ' Grows the array by one and fills the old last slot, so the empty slot stays at the
            ' end: after the reset UBound is 0, the entry goes into slot 0 and UBound becomes 1.
            r = UBound(gBk.aPets(c).aResources)
            If r = -1 Then r = 0
            ReDim Preserve gBk.aPets(c).aResources(r + 1)

            ' Date and times are stored as short date and short time text in the current culture,
            ' the form fn_datetime later rebuilds into a Date.
            gBk.aPets(c).aResources(r).dDate = String.Format("{0:d}", p.Start)
            gBk.aPets(c).aResources(r).sDesc = p.Description
            gBk.aPets(c).aResources(r).dStartTime = String.Format("{0:t}", p.Start)
            gBk.aPets(c).aResources(r).dEndTime = String.Format("{0:t}", p.End)
            ' A resource id that is not numeric is stored as -9.
            gBk.aPets(c).aResources(r).iResourceNo = IIf(IsNumeric(p.ResourceId), p.ResourceId, -9)

        Next

    End Sub

    ''' <summary>
    ''' Lists the start date of each appointment owned by the selected pet; bReselect False means
    ''' the list is rebuilt without letting its selection events move the scheduler.
    ''' </summary>
    Private Sub pr_list_dates(ByVal bReselect As Boolean)

        Dim i As Integer
        Dim p As Appointment
        Dim c As Integer

        ' Clearing and refilling the list raises SelectedIndexChanged; for a reselect the handler
        ' still runs, and its -1 check covers the cleared list.
        bIgnore = IIf(bReselect = True, False, True)
        lstDates.Items.Clear()

        For i = SchedulerStorage1.Appointments.Count - 1 To 0 Step -1
            ' get pet index from "petIndex" field

            p = SchedulerStorage1.Appointments(i)
            c = p.GetValue(SchedulerStorage1, "petIndex")
            If c = -99 Then Exit For
            ' Appointments of other pets and of other bookings never appear in the list.
            If c = lstPet.SelectedIndex Then
                lstDates.Items.Add(Format(p.Start, "d"))
            End If
        Next

        bIgnore = False

    End Sub

    ''' <summary>
    ''' Back keeps the edits in the booking arrays before returning No to the caller.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        pr_save()
        ' Setting DialogResult closes the modal form.
        Me.DialogResult = Windows.Forms.DialogResult.No

    End Sub

    ''' <summary>
    ''' Cancel closes without copying the scheduler into the booking arrays.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' Saves the entries, then finds each pet's earliest start and latest end and the same over all
    ''' pets. It closes with Yes only when the checks pass or the user accepts the warnings.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        pr_save()

        Dim i As Integer
        Dim c As Integer
        Dim dTempStart As Date
        Dim dTempStartTime As Date
        Dim dTempEnd As Date
        Dim dTempEndTime As Date
        Dim dHighStart As Date
        Dim dHighStartTime As Date
        Dim dHighEnd As Date
        Dim dHighEndTime As Date

        ' A value equal to "00:00" means "not yet set", both for the per-pet span and for the
        ' booking-wide span.
        dHighStart = "00:00"
        dHighStartTime = "00:00"
        dHighEnd = "00:00"
        dHighEndTime = "00:00"

        ' Worked example for one pet with entries on the 3rd 10:00-11:00, the 3rd 09:00-09:30 and
        ' the 5th 14:00-15:00. The first entry sets the span to the 3rd 10:00-11:00, and the
        ' second lowers the start time to 09:00. The third moves the end to the 5th at 15:00,
        ' giving idays of 3.
        For i = 0 To UBound(gBk.aPets) - 1

            dTempStart = "00:00"
            dTempStartTime = "00:00"
            dTempEnd = "00:00"
            dTempEndTime = "00:00"

            For c = 0 To UBound(gBk.aPets(i).aResources) - 1

                ' Entries starting at midnight are skipped, the same filter used when the entries
                ' are loaded back into the scheduler.
                If fn_timeS(gBk.aPets(i).aResources(c).dStartTime) <> "00:00" Then

                    If dTempStart = "00:00" Then

                        dTempStart = gBk.aPets(i).aResources(c).dDate
                        dTempEnd = gBk.aPets(i).aResources(c).dDate
                        dTempStartTime = fn_timeD(gBk.aPets(i).aResources(c).dStartTime)
                        dTempEndTime = fn_timeD(gBk.aPets(i).aResources(c).dEndTime)

                    End If

                    ' On the same start day only the time can move earlier; an earlier day
                    ' replaces both the date and the time.
                    If dTempStart = gBk.aPets(i).aResources(c).dDate Then
                        If dTempStartTime > gBk.aPets(i).aResources(c).dStartTime Then
                            dTempStartTime = gBk.aPets(i).aResources(c).dStartTime
                        End If
                    End If

                    ' A later end day replaces both the end date and the end time, while the same
                    ' end day only pushes the time later.
                    If dTempStart > gBk.aPets(i).aResources(c).dDate Then
                        dTempStart = gBk.aPets(i).aResources(c).dDate
                        dTempStartTime = fn_timeD(gBk.aPets(i).aResources(c).dStartTime)
                    End If

                    If dTempEnd = gBk.aPets(i).aResources(c).dDate Then
                        If dTempEndTime < gBk.aPets(i).aResources(c).dEndTime Then
                            dTempEndTime = fn_timeD(gBk.aPets(i).aResources(c).dEndTime)
                        End If
                    End If

                    If dTempEnd < gBk.aPets(i).aResources(c).dDate Then
                        dTempEnd = gBk.aPets(i).aResources(c).dDate
                        dTempEndTime = fn_timeD(gBk.aPets(i).aResources(c).dEndTime)
                    End If

                End If

            Next

            ' A pet with no timed entry stops the whole step, unless it is a pet left out of
            ' grooming in a grooming-for-boarding diary.
            If dTempStart = "00:00" Then

                If sGroupText = "Grooming (Boarding)" And gBk.aPets(i).bGroom = False Then
                    Continue For
                Else
                    MsgBox("No diary entry has been made for " & gBk.aPets(i).sPetName, MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

            End If

            ' For boarding the pet and booking dates are kept as they were; the grooming span is
            ' only compared with them below.
            If gBk.sBookingType <> "Boarding" Then

                gBk.aPets(i).dStartDate = dTempStart
                gBk.aPets(i).dEndDate = dTempEnd
                gBk.aPets(i).dStartTime = dTempStartTime
                gBk.aPets(i).dEndTime = dTempEndTime
                ' Both end days count, so an entry starting and ending on the same day gives 1.
                gBk.aPets(i).idays = DateDiff("d", dTempStart, dTempEnd) + 1

            End If

            ' The booking-wide span takes the earliest start and the latest end across all pets,
            ' using the same date-then-time rule as each pet's span.
            If dHighStart = "00:00" Then
                dHighStart = dTempStart
                dHighEnd = dTempEnd
                dHighStartTime = dTempStartTime
                dHighEndTime = dTempEndTime
            End If

            If dHighStart = dTempStart Then
                If dHighStartTime < dTempStartTime Then
                Else
                    dHighStartTime = dTempStartTime
                End If
            End If

            If dHighStart > dTempStart Then
                dHighStart = dTempStart
                dHighStartTime = dTempStartTime
            End If

            If dHighEnd = dTempEnd Then
                If dHighEndTime > dTempEndTime Then
                Else
                    dHighEndTime = dTempEndTime
                End If
            End If

            If dHighEnd < dTempEnd Then
                dHighEnd = dTempEnd
                dHighEndTime = dTempEndTime
            End If

        Next

        ' For non-boarding bookings the booking's own dates become the span of all entries.
        If gBk.sBookingType <> "Boarding" Then

            gBk.dStartDate = dHighStart
            gBk.dEndDate = dHighEnd
            gBk.dStartTime = dHighStartTime
            gBk.dEndTime = dHighEndTime
            gBk.idays = DateDiff(DateInterval.Day, dHighStart, dHighEnd) + 1

        End If

        ' Only the first condition that holds is asked about; answering No leaves the form open
        ' with DialogResult unset.
        If gBk.sBookingType = "Boarding" Then
            If dHighStart < gBk.dStartDate Then
                If MsgBox("One or more grooming dates are before the boarding start date. Continue anyway ?", _
                MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = vbNo Then
                    Exit Sub
                End If
            ElseIf dHighEnd > gBk.dEndDate Then
                If MsgBox("One or more grooming dates are after the boarding end date. Continue anyway ?", _
                MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = vbNo Then
                    Exit Sub
                End If
            ElseIf dHighStart = gBk.dStartDate And dHighStartTime < gBk.dStartTime Then
                If MsgBox("One or more grooming times are before the boarding arrival time. Continue anyway ?", _
                MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = vbNo Then
                    Exit Sub
                End If
            ElseIf dHighEnd = gBk.dEndDate And dHighEndTime > gBk.dEndTime Then
                If MsgBox("One or more grooming times are after the boarding leaving time. Continue anyway ?", _
                MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = vbNo Then
                    Exit Sub
                End If
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.Yes

    End Sub

    ''' <summary>
    ''' Changing pet relists its dates, and for grooming diaries shows the pet's preferred groomer,
    ''' which pr_add_appointment later uses to pick the resource.
    ''' </summary>
    Private Sub lstPet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPet.SelectedIndexChanged

        iThisPet = lstPet.SelectedIndex
        pr_list_dates(True)
        ssGroomer.Caption = ""
        If Trim(sGroupText) = "Grooming" Or Trim(sGroupText) = "Grooming (Boarding)" Then
            If gBk.aPets(iThisPet).sPetGroomer <> "" Then ssGroomer.Caption = "Groomer: " & gBk.aPets(iThisPet).sPetGroomer
        End If

    End Sub

    ''' <summary>
    ''' Jumps the navigator and scheduler to the date picked in the list, unless the list is being
    ''' rebuilt or nothing is selected.
    ''' </summary>
    Private Sub lstDates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstDates.SelectedIndexChanged

        If bIgnore = True Then Exit Sub
        If lstDates.SelectedIndex = -1 Then Exit Sub

        DateNavigator1.DateTime = lstDates.SelectedItem
        SchedulerControl1.GoToDate(DateNavigator1.DateTime)

    End Sub

    ''' <summary>
    ''' Builds "year-month-day time" text from a date and a time string and lets VB convert it to a
    ''' Date; day 5 of month 3 with "09:30" becomes "...-3-5 09:30".
    ''' </summary>
    Private Function fn_datetime(ByVal d As Date, ByVal t As String) As Date

        fn_datetime = CStr(DatePart(DateInterval.Year, d)) & "-" & DatePart(DateInterval.Month, d) & "-" & DatePart(DateInterval.Day, d) & " " & t

    End Function

    ''' <summary>
    ''' Rebinds the resource list to the group's resources, ordered by description, including
    ''' inactive ones that this booking's diary rows already use.
    ''' </summary>
    Private Sub pr_load_diary_resources()

        Dim sSQL As String

        SchedulerStorage1.Resources.Clear()
        SchedulerStorage1.Resources.DataSource = Nothing

        ' The subquery keeps inactive resources that this booking already refers to, so its
        ' existing entries still have a row to sit in.
        sSQL = "select res_no, res_desc, res_start_time, res_end_time, res_inactive " & _
                  "from tblresource " & _
                  " where res_bk_type='" & fn_dbbktype(Trim(sGroupText)) & "' " & _
                  " and (res_inactive <> 'Y' or res_no in (select d_resource_no from tbldiary where d_bk_no=" & gBk.iBkNo & ") ) " & _
                  " order by 2"

        ' Resource id and caption come from the result columns; appointments link to a resource
        ' through ResourceId matching res_no.
        SchedulerStorage1.Resources.Mappings.Id = "res_no"
        SchedulerStorage1.Resources.Mappings.Caption = "res_desc"
        SchedulerStorage1.Resources.DataSource = fn_select_da(sSQL)

    End Sub

    ''' <summary>
    ''' Loads other bookings' diary rows as fixed background entries and then adds this booking's
    ''' own entries from gBk so they can be edited.
    ''' </summary>
    Private Sub pr_load_diary_storage()

        Dim sSQL As String
        Dim p As Integer
        Dim s As Integer

        ' Day Camp rows are selected by booking type; other diaries are selected through the
        ' resource's booking type, which is why tblresource is joined only in that branch.
        If gBk.sBookingType = "Day Camp" Then

            ' The constant -99 in petIndex marks a row as belonging to another booking; every
            ' handler below tests for it before allowing changes.
            sSQL = "select -99 as petIndex, d_desc as Description, "
            If gSQLServer = "" Then
                ' Access
                sSQL += "'#' & datepart('yyyy', d_date) & '-' & datepart('m', d_date) & '-' & datepart('d', d_date) & ' ' & d_start_time & '#' as StartTime,  " & _
                        " '#' & datepart('yyyy', d_date) & '-' & datepart('m', d_date) & '-' & datepart('d', d_date) & ' ' & d_end_time & '#' as EndTime, "
            Else
                ' SQLServer 
                sSQL += "cast(d_date as datetime) + cast(d_start_time as datetime) as StartTime, " & _
                        "cast(d_date as datetime) + cast(d_end_time as datetime) as EndTime, "
            End If
            ' cust_surname and breed_desc are read back in InitAppointmentDisplayText, so other
            ' bookings show their own customer and breed.
            sSQL += "pet_name as Subject, d_resource_no as ResourceId, cust_surname, breed_desc, pet_groom_notes " & _
                    "from tbldiary, tblpet, tblbooking, tblcustomer, tblbreed " & _
                    " where bk_cust_no=cust_no and pet_breed_no=breed_no  and d_pet_no = pet_no and d_bk_no=bk_no and bk_status in ('','V','O') " & _
                    " and bk_type = '" & fn_dbbktype(gBk.sBookingType) & "' " & _
                    " and d_bk_no <> " & gBk.iBkNo & " "

        Else

            sSQL = "select -99 as petIndex, d_desc as Description, "
            If gSQLServer = "" Then
                ' Access
                sSQL += "'#' & datepart('yyyy', d_date) & '-' & datepart('m', d_date) & '-' & datepart('d', d_date) & ' ' & d_start_time & '#' as StartTime,  " & _
                        " '#' & datepart('yyyy', d_date) & '-' & datepart('m', d_date) & '-' & datepart('d', d_date) & ' ' & d_end_time & '#' as EndTime, "
            Else
                ' SQLServer 
                sSQL += "cast(d_date as datetime) + cast(d_start_time as datetime) as StartTime, " & _
                        "cast(d_date as datetime) + cast(d_end_time as datetime) as EndTime, "
            End If
            sSQL += " pet_name as Subject, d_resource_no as ResourceId, cust_surname, breed_desc, pet_groom_notes  " & _
                    "from tbldiary, tblpet, tblbooking, tblresource, tblcustomer, tblbreed " & _
                    " where d_pet_no = pet_no and d_bk_no=bk_no and bk_cust_no=cust_no and pet_breed_no=breed_no  and d_bk_no <> " & gBk.iBkNo & " " & _
                    "and bk_status in ('','V','O') " & _
                    " and d_resource_no = res_no and res_bk_type='" & fn_dbbktype(Trim(sGroupText)) & "'  "

        End If

        ' Mappings are set before the data source is bound so the rows map to start, end, subject,
        ' description and resource.
        SchedulerStorage1.Appointments.Mappings.End = "EndTime"
        SchedulerStorage1.Appointments.Mappings.Start = "StartTime"
        SchedulerStorage1.Appointments.Mappings.Subject = "Subject"
        SchedulerStorage1.Appointments.Mappings.Description = "Description"
        SchedulerStorage1.Appointments.Mappings.ResourceId = "ResourceId"
        SchedulerStorage1.Appointments.Clear()
        SchedulerStorage1.Appointments.DataSource = Nothing
        SchedulerStorage1.Appointments.DataSource = fn_select_da(sSQL)

        ' This booking's entries are rebuilt from aPets, skipping the trailing empty slot and any
        ' entry starting at midnight.
        For p = 0 To UBound(gBk.aPets) - 1
            For s = 0 To UBound(gBk.aPets(p).aResources) - 1
                If fn_timeS(gBk.aPets(p).aResources(s).dStartTime) <> "00:00" Then
                    pr_insert_all(p, fn_datetime(gBk.aPets(p).aResources(s).dDate, gBk.aPets(p).aResources(s).dStartTime), fn_datetime(gBk.aPets(p).aResources(s).dDate, gBk.aPets(p).aResources(s).dEndTime), gBk.aPets(p).sPetName, gBk.aPets(p).sBreedDesc, gBk.aPets(p).aResources(s).iResourceNo, gBk.aPets(p).aResources(s).sDesc)
                End If
            Next
        Next
        ' Keeps the scheduler on the date set during load.
        SchedulerControl1.GoToDate(DateNavigator1.DateTime)

    End Sub

    ''' <summary>
    ''' Blocks any change to an appointment marked -99.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentChanging

        Dim p As Appointment = e.Object
        Dim c As Integer

        c = p.GetValue(SchedulerStorage1, "petIndex")

        If c = -99 Then

            ' none selected, don't allow changes
            e.Cancel = True
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Other bookings' entries can never be deleted; this booking's entries need a Yes to the
    ''' prompt.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentDeleting(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentDeleting

        Dim p As Appointment = e.Object
        Dim c As Integer

        c = p.GetValue(SchedulerStorage1, "petIndex")

        If c = -99 Then
            e.Cancel = True
        Else
            Dim i As DialogResult

            i = MsgBox("Remove this entry?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

            If i = vbNo Then
                e.Cancel = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' A new appointment must carry a numeric resource id or it is refused, including appointments
    ''' added by pr_insert_all and pr_add_appointment.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentInserting(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentInserting

        ' This event is raised before an appointment is added to the Appointment Storage 
        Dim p As Appointment = e.Object

        If Not IsNumeric(p.ResourceId) Then
            MsgBox("Please choose a resource.")
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Any change in storage relists the selected pet's dates without moving the scheduler.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentsChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsChanged

        Dim appointment As Appointment = CType(e.Objects(0), Appointment)

        pr_list_dates(False)

    End Sub

    Private Sub SchedulerStorage1_AppointmentsDeleted(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsDeleted

        pr_list_dates(False)

    End Sub

    ''' <summary>
    ''' Every newly added appointment is first stamped with the selected pet's index; the callers
    ''' that add appointments set petIndex again after Add to name the pet actually meant.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentsInserted(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsInserted

        Dim appointment As Appointment = CType(e.Objects(0), Appointment)

        Call appointment.SetValue(SchedulerStorage1, "petIndex", iThisPet)
        pr_list_dates(False)

    End Sub

    ''' <summary>
    ''' Adds one stored entry of this booking to the scheduler with its pet index, customer surname
    ''' and breed, which drive the display text and the -99 checks.
    ''' </summary>
    Private Sub pr_insert_all(ByVal petIndex As Integer, ByVal dStart As Date, ByVal dEnd As Date, ByVal sPetName As String, ByVal sBreedDesc As String, ByVal dResNo As Integer, ByVal sDesc As String)

        Dim appointment As Appointment

        appointment = SchedulerStorage1.Appointments.CreateAppointment(AppointmentType.Normal, dStart, dEnd, sPetName)
        appointment.ResourceId = dResNo
        appointment.Description = sDesc
        ' The custom fields are set after Add, replacing the selected-pet index stamped by
        ' AppointmentsInserted.
        SchedulerStorage1.Appointments.Add(appointment)
        ' assign additional properties
        Call appointment.SetValue(SchedulerStorage1, "petIndex", petIndex)
        Call appointment.SetValue(SchedulerStorage1, "cust_surname", gBk.sCustSurname)
        Call appointment.SetValue(SchedulerStorage1, "breed_desc", sBreedDesc)

    End Sub

    ''' <summary>
    ''' One handler serves delete, drag, resize, edit and drag between resources: appointments
    ''' marked -99 are refused and all others keep the default.
    ''' </summary>
    Private Sub SchedulerControl1_AllowAppointmentDrag(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentOperationEventArgs) Handles SchedulerControl1.AllowAppointmentDelete, SchedulerControl1.AllowAppointmentDrag, SchedulerControl1.AllowAppointmentResize, SchedulerControl1.AllowAppointmentEdit, SchedulerControl1.AllowAppointmentDragBetweenResources

        Dim pIndex As Integer

        pIndex = CType(e.Appointment, DevExpress.XtraScheduler.IPersistentObject).GetValue(Me.SchedulerStorage1, "petIndex")

        If pIndex = -99 Then
            ' no pet select - so no editing allowed
            e.Allow = False

        End If

    End Sub

    ''' <summary>
    ''' In-place editing is always refused, so text changes go through the appointment form.
    ''' </summary>
    Private Sub SchedulerControl1_AllowInplaceEditor(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentOperationEventArgs) Handles SchedulerControl1.AllowInplaceEditor
        e.Allow = False
    End Sub

    ''' <summary>
    ''' Colours this booking's appointments by booking type, looking up a per-type key with a
    ''' built-in colour also supplied; other bookings' entries keep the default look.
    ''' </summary>
    Private Sub SchedulerControl1_AppointmentViewInfoCustomizing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs) Handles SchedulerControl1.AppointmentViewInfoCustomizing

        Dim pIndex As Integer

        pIndex = CType(e.ViewInfo.Appointment, DevExpress.XtraScheduler.IPersistentObject).GetValue(Me.SchedulerStorage1, "petIndex")

        If pIndex = -99 Then
            Exit Sub
        End If

        ' A boarding diary showing grooming matches the last branch through the group text.
        If gBk.sBookingType = "Day Camp" Then
            e.ViewInfo.Appearance.ForeColor = fn_get_local_colour("colFgDaycamp", Color.Black)
            e.ViewInfo.Appearance.BackColor = fn_get_local_colour("colBgDaycamp", Color.Tomato)
        ElseIf gBk.sBookingType = "Hydrotherapy" Then
            e.ViewInfo.Appearance.ForeColor = fn_get_local_colour("colFgHydro", Color.Black)
            e.ViewInfo.Appearance.BackColor = fn_get_local_colour("colBgHydro", Color.Tomato)
        ElseIf gBk.sBookingType = "Walking" Then
            e.ViewInfo.Appearance.ForeColor = fn_get_local_colour("colFgWalking", Color.Black)
            e.ViewInfo.Appearance.BackColor = fn_get_local_colour("colBgWalking", Color.Tomato)
        ElseIf gBk.sBookingType = "Grooming" Or InStr(sGroupText, "Grooming") > 0 Then
            e.ViewInfo.Appearance.ForeColor = fn_get_local_colour("colFgGroom", Color.Black)
            e.ViewInfo.Appearance.BackColor = fn_get_local_colour("colBgGroom", Color.Tomato)
        End If


    End Sub

    ''' <summary>
    ''' Marks the coming appointment form request as an add.
    ''' </summary>
    Private Sub SchedulerControl1_InitNewAppointment(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentEventArgs) Handles SchedulerControl1.InitNewAppointment

        bAddAppointment = True

    End Sub

    ''' <summary>
    ''' Creates a new appointment for the selected pet or for all pets, lets the user edit it in
    ''' frmXDiaryAppointment, and adds it to storage only on OK; appointment is Nothing when called
    ''' from the Add button.
    ''' </summary>
    Private Sub pr_add_appointment(ByVal appointment As Appointment)

        Dim p As Integer

        ' The flag is cleared first, so an early exit still leaves later form requests treated as
        ' edits.
        bAddAppointment = False

        ' In a grooming-for-boarding diary a pet not flagged for grooming cannot be given an
        ' entry, either alone or as part of all pets.
        If chkAllPets.Checked = True Then

            ' are ALL pets selected ?
            For p = 0 To UBound(gBk.aPets) - 1
                If sGroupText = "Grooming (Boarding)" And gBk.aPets(p).bGroom = False Then
                    MsgBox("One of the pets is not flagged for grooming.", MsgBoxStyle.Information)
                    Exit Sub
                End If
            Next

        Else
            ' are THIS pet selected
            If sGroupText = "Grooming (Boarding)" And gBk.aPets(iThisPet).bGroom = False Then
                MsgBox("This pet is not flagged for grooming.", MsgBoxStyle.Information)
                Exit Sub
            End If

        End If

        ' Without resources nothing is created, since AppointmentsInserting refuses any
        ' appointment without a numeric resource.
        If SchedulerStorage1.Resources.Count = 0 Then
            MsgBox("No resources are defined for this booking type, you can create one in System Setup.")
        Else

            ' always 1hr appointments (bug workaround (or is it ?))

            If SchedulerControl1.SelectedInterval.Duration.Days > 0 Then
                ' A selection of whole days becomes a one-hour slot starting at the day view's
                ' first visible time; with a visible start of 08:30 a selected day becomes 08:30
                ' to 09:30.
                Dim dTime As TimeSpan
                Dim dDate As Date
                dTime = SchedulerControl1.DayView.VisibleTime.Start
                dDate = SchedulerControl1.SelectedInterval.Start
                dDate = dDate.AddHours(dTime.Hours)
                dDate = dDate.AddMinutes(dTime.Minutes)
                appointment = SchedulerStorage1.Appointments.CreateAppointment(AppointmentType.Normal, dDate, TimeSpan.FromHours(1), gBk.aPets(iThisPet).sPetName)
            ElseIf appointment Is Nothing Then
                ' From the Add button the selected interval gives the start and length.
                appointment = SchedulerStorage1.Appointments.CreateAppointment(AppointmentType.Normal, SchedulerControl1.SelectedInterval.Start, SchedulerControl1.SelectedInterval.Duration, gBk.aPets(iThisPet).sPetName)
            End If

            ' Any subject set here only shows in the form; all pets get their own name when added.
            If chkAllPets.Checked Then
                appointment.Subject = "All Pets"
            Else
                appointment.Subject = gBk.aPets(iThisPet).sPetName
            End If
            ' The selected pet's grooming notes start the description, even in all-pets mode.
            appointment.Description = gBk.aPets(iThisPet).sPetGroomNotes


            ' The resource is the selected one when it has a numeric id, otherwise the first
            ' loaded resource.
            If IsNumeric(SchedulerControl1.SelectedResource.Id) Then
                appointment.ResourceId = SchedulerControl1.SelectedResource.Id
            Else
                appointment.ResourceId = SchedulerStorage1.Resources(0).Id
            End If

            ' A shown groomer overrides that choice with the resource whose caption matches the
            ' groomer's name, ignoring case; if several match, the last one wins.
            If ssGroomer.Caption <> "" Then
                Dim c As Integer
                For c = 0 To SchedulerStorage1.Resources.Count - 1
                    If LCase(SchedulerStorage1.Resources(c).Caption) = LCase(gBk.aPets(iThisPet).sPetGroomer) Then
                        appointment.ResourceId = SchedulerStorage1.Resources(c).Id
                    End If
                Next
            End If

            ' Nothing is stored unless the form returns OK.
            If frmXDiaryAppointment.ShowDialog(appointment, SchedulerStorage1, gBk.sBookingType) = Windows.Forms.DialogResult.OK Then
                ' store appointment in the lot
                If chkAllPets.Checked Then
                    ' a lot

                    Dim n As Integer

                    ' The first pet takes the edited appointment itself, and each later pet a copy
                    ' made from the one just added, so all share the times, resource and
                    ' description.
                    For n = 0 To UBound(gBk.aPets) - 1

                        ' Copying keeps each pet's entry a separate object in storage.
                        If n > 0 Then appointment = appointment.Copy

                        appointment.Subject = gBk.aPets(n).sPetName
                        ' The custom fields are set after Add so they replace the index stamped by
                        ' AppointmentsInserted.
                        SchedulerStorage1.Appointments.Add(appointment)

                        ' assign additional properties
                        Call appointment.SetValue(SchedulerStorage1, "petIndex", n)
                        Call appointment.SetValue(SchedulerStorage1, "cust_surname", gBk.sCustSurname)
                        Call appointment.SetValue(SchedulerStorage1, "breed_desc", gBk.aPets(n).sBreedDesc)

                    Next

                Else
                    ' just one

                    SchedulerStorage1.Appointments.Add(appointment)

                    ' Set after Add for the same reason as in the all-pets branch.
                    Call appointment.SetValue(SchedulerStorage1, "petIndex", iThisPet)
                    Call appointment.SetValue(SchedulerStorage1, "cust_surname", gBk.sCustSurname)
                    Call appointment.SetValue(SchedulerStorage1, "breed_desc", gBk.aPets(iThisPet).sBreedDesc)

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens this booking's appointment in the form for editing in place; entries marked -99 are
    ''' skipped, as are all appointments when no resources exist.
    ''' </summary>
    Private Sub pr_modify_appointment(ByVal appointment As Appointment)

        Dim pIndex As Integer
        pIndex = appointment.GetValue(Me.SchedulerStorage1, "petIndex")
        If pIndex = -99 Then Exit Sub

        If SchedulerStorage1.Resources.Count = 0 Then Exit Sub

        ' The subject is reset to the owning pet's name, so an appointment added as "All Pets"
        ' shows its own pet here.
        appointment.Subject = gBk.aPets(pIndex).sPetName
        frmXDiaryAppointment.ShowDialog(appointment, SchedulerStorage1, gBk.sBookingType)

    End Sub

    ''' <summary>
    ''' Sends every appointment form request to this form's own add or edit routine, chosen by
    ''' bAddAppointment.
    ''' </summary>
    Private Sub SchedulerControl1_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing

        If bAddAppointment = True Then
            pr_add_appointment(e.Appointment)
        Else
            pr_modify_appointment(e.Appointment)
        End If
        ' Marking the event handled stops the scheduler from showing its built-in form as well.
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Adds an appointment from the current selection without one being prepared by the scheduler.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        pr_add_appointment(Nothing)

    End Sub

    ''' <summary>
    ''' Index 1 groups by date, index 2 by resource, and any other index turns grouping off.
    ''' </summary>
    Private Sub cmbGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGroup.SelectedIndexChanged

        If cmbGroup.SelectedIndex = 1 Then
            SchedulerControl1.GroupType = SchedulerGroupType.Date
        ElseIf cmbGroup.SelectedIndex = 2 Then
            SchedulerControl1.GroupType = SchedulerGroupType.Resource
        Else
            SchedulerControl1.GroupType = SchedulerGroupType.None
        End If

    End Sub

    ''' <summary>
    ''' Removes particular items from three scheduler popup menus, each chosen by numeric id.
    ''' </summary>
    Private Sub OnPreparePopupMenu(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs) Handles SchedulerControl1.PopupMenuShowing

        If e.Menu.Id = CType(21, SchedulerMenuItemId) Then
            e.Menu.RemoveMenuItem(CType(5, SchedulerMenuItemId))
        ElseIf e.Menu.Id = CType(20, SchedulerMenuItemId) Then
            e.Menu.RemoveMenuItem(CType(18, SchedulerMenuItemId))
            e.Menu.RemoveMenuItem(CType(17, SchedulerMenuItemId))
        ElseIf e.Menu.Id = CType(19, SchedulerMenuItemId) Then
            e.Menu.RemoveMenuItem(CType(5, SchedulerMenuItemId))
        End If

    End Sub

    ''' <summary>
    ''' Shows each appointment as subject, customer surname in brackets, then breed; own entries get
    ''' these values from SetValue, others from their query columns.
    ''' </summary>
    Private Sub SchedulerControl1_InitAppointmentDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentDisplayTextEventArgs) Handles SchedulerControl1.InitAppointmentDisplayText
        e.Text = e.Appointment.Subject & " (" & (CType(e.Appointment, IPersistentObject).GetValue(Me.SchedulerStorage1, "cust_surname")) & ") - " & (CType(e.Appointment, IPersistentObject).GetValue(Me.SchedulerStorage1, "breed_desc"))
    End Sub

    ''' <summary>
    ''' While all-pets mode is on the pet list is disabled, so iThisPet stays on the pet selected
    ''' before.
    ''' </summary>
    Private Sub chkAllPets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllPets.CheckedChanged

        Me.lstPet.Enabled = IIf(chkAllPets.Checked = True, False, True)

    End Sub

End Class
End Namespace
