Namespace PA
Partial Public Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub pr_refresh_all()
        bLoaded = False

        ' one page per service that preferences show on the availability screen
        boarding.PageVisible = (gPrefs(808) = "Y")
        grooming.PageVisible = (gPrefs(809) = "Y")
        hydrotherapy.PageVisible = (gPrefs(810) = "Y")
        training.PageVisible = (gPrefs(811) = "Y")
        clubs.PageVisible = (gPrefs(813) = "Y")
        _events.PageVisible = (gPrefs(814) = "Y")
        daycamp.PageVisible = (gPrefs(833) = "Y")
        walking.PageVisible = (gPrefs(837) = "Y")

        Dim bVisible As Boolean = False
        For n As Integer = 0 To tabAvail.TabPages.Count - 1
            If tabAvail.TabPages(n).PageVisible Then bVisible = True
        Next
        ' With no service enabled, the whole tab control is hidden.
        tabAvail.Visible = bVisible

        pr_set_icons_16(ImageCollection1)

        bLoaded = True
        pr_refresh_gridstyle()
        pr_refresh_data()
    End Sub

    'the date navigator, the animal list and the period are set up from the ini before the first load
    Private Sub frmXMainAvailability_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As OleDb.OleDbDataReader
        arOthers = New ArrayList
        For i As Integer = 0 To 50
            arOthers.Add(New AvailOthers(DateAdd(DateInterval.Day, i, Date.Today)))
        Next
        boardNav = New MyDateNavigator
        boardNav.Bounds = dateNavBoard.Bounds : boardNav.Anchor = dateNavBoard.Anchor : boardNav.FirstDayOfWeek = dateNavBoard.FirstDayOfWeek : dateNavBoard.Visible = False
        sfNavBoard.Controls.Add(boardNav)
        AddHandler boardNav.EditValueChanged, AddressOf boardNav_EditDateModified
        dr = fn_select("select spec_no, spec_desc from tblspecies order by spec_desc")
        Do While dr.Read
            clbAnimal.Items.Add(dr("spec_no"), CStr(dr("spec_desc")), IIf(CStr(dr("spec_desc")) = fn_ini_read(Name, "clbAnimal"), CheckState.Checked, CheckState.Unchecked), True)
        Loop
        dr.Close()
        If clbAnimal.CheckedItemsCount = 0 And clbAnimal.ItemCount > 0 Then clbAnimal.Items(0).CheckState = CheckState.Checked
        pr_set_search_fields()
        btnAllocations.Visible = clbAnimal.CheckedItemsCount = 1
        cmbFor.SelectedItem = IIf(fn_ini_read(Name, "cmbFor") = "", "1 month", fn_ini_read(Name, "cmbFor"))
        dtpDate.DateTime = Date.Today
        dtpDateOthers.DateTime = Date.Today : SchedulerControl1.Start = Date.Today
        pr_refresh_all()
    End Sub

    Public Sub pr_refresh_gridstyle()
        gScheme.LoadScheme(gGridStyle, viewAvail)
        gScheme.LoadScheme(gGridStyle, viewOthers)
    End Sub

    Public Sub pr_refresh_data()
        pr_load_data()
    End Sub

    'the diary columns of the selected tab: its active resources
    Private Sub pr_load_diary_resources()

        SchedulerStorage1.Resources.Clear()
        SchedulerStorage1.Resources.DataSource = Nothing

        SchedulerStorage1.Resources.Mappings.Id = "res_no"
        SchedulerStorage1.Resources.Mappings.Caption = "res_desc"
        SchedulerStorage1.Resources.DataSource = fn_select_da_param("select res_no, res_desc, res_start_time, res_end_time " &
                                                                    "from tblresource where res_bk_type=? and res_inactive <> 'Y' order by 2",
                                                                    fn_dbbktype(tabAvail.SelectedTabPage.Text))

    End Sub

    Private Sub pr_load_grooming()
        ' The diary panel is shared by the diary tabs and moved onto the selected one.
        sfDiary.Parent = tabAvail.SelectedTabPage
        pr_load_diary_resources()
        pr_load_diary_storage()
    End Sub

    ''' <summary>
    ''' One row per day from dtpDate for the period in cmbFor: the runs used and free by day and by
    ''' night, the pets arriving, leaving and here, and the pets with no run. Runs are those of the
    ''' animals, run types and sizes chosen (sAnimalList, sRunTypeList, sRunSizeList); a day
    ''' boarder (bk_day "Y") is here by day only, and a pet staying the night is here from its
    ''' check-in day to the day before it leaves.
    ''' </summary>
    Private Sub pr_load_boarding()
        Dim rdr As OleDb.OleDbDataReader
        Dim dStart As Date = dtpDate.DateTime.Date
        Dim dEnd As Date
        Dim iDays As Integer
        Dim i As Integer
        Dim sFor As String = CStr(cmbFor.SelectedItem)
        Dim sSQL As String
        Dim aRuns As New HashSet(Of Integer)
        Dim aAlloc As New HashSet(Of String)
        Dim aGap As New HashSet(Of String)
        Dim aDayRuns() As HashSet(Of Integer)
        Dim aNightRuns() As HashSet(Of Integer)
        Dim rec As AvailBoard
        Dim sKey As String
        Dim dIn As Date, dOut As Date

        ' "2 weeks" gives 14 days, "3 months" three calendar months, "1 year" a calendar year
        If InStr(sFor, "week") > 0 Then
            dEnd = DateAdd(DateInterval.Day, 7 * Val(sFor), dStart)
        ElseIf InStr(sFor, "year") > 0 Then
            dEnd = DateAdd(DateInterval.Year, Val(sFor), dStart)
        Else
            dEnd = DateAdd(DateInterval.Month, IIf(Val(sFor) = 0, 1, Val(sFor)), dStart)
        End If
        iDays = DateDiff(DateInterval.Day, dStart, dEnd)
        dEnd = DateAdd(DateInterval.Day, -1, dEnd)

        arAvail = New ArrayList
        ReDim aDayRuns(iDays - 1)
        ReDim aNightRuns(iDays - 1)
        For i = 0 To iDays - 1
            arAvail.Add(New AvailBoard(DateAdd(DateInterval.Day, i, dStart)))
            aDayRuns(i) = New HashSet(Of Integer)
            aNightRuns(i) = New HashSet(Of Integer)
        Next

        ' the runs that count: active, for the animals, run types and sizes chosen
        sSQL = "select distinct run_no from tblrun, tblrunspec where run_no=rsp_run_no and run_inactive<>'Y' "
        If sAnimalList <> "" Then sSQL &= " and rsp_spec_no in " & sAnimalList
        If sRunTypeList <> "" Then sSQL &= " and run_rt_no in " & sRunTypeList
        If sRunSizeList <> "" Then sSQL &= " and run_rs_no in " & sRunSizeList
        rdr = fn_select(sSQL)
        Do While rdr.Read
            aRuns.Add(rdr("run_no"))
        Loop
        rdr.Close()

        ' runs in use each day and night; gap days are days a day boarder does not come
        rdr = fn_select_param("select ro_bk_no, ro_pet_no, ro_run_no, ro_date, ro_gap, bk_day, bi_checkout_date " &
                              "from tblrunoccupancy, tblbooking, tblbookingitem " &
                              "where ro_bk_no=bk_no and bi_bk_no=ro_bk_no and bi_pet_no=ro_pet_no and bk_type='B' and bk_status in ('','V','O') " &
                              "and ro_date between ? and ?", dStart, dEnd)
        Do While rdr.Read
            i = DateDiff(DateInterval.Day, dStart, CDate(rdr("ro_date")))
            sKey = rdr("ro_bk_no") & "|" & rdr("ro_pet_no") & "|" & i
            If rdr("ro_gap") = "Y" Then
                aGap.Add(sKey)
            ElseIf rdr("ro_run_no") > 0 Then
                aAlloc.Add(sKey)
                If aRuns.Contains(rdr("ro_run_no")) Then
                    aDayRuns(i).Add(rdr("ro_run_no"))
                    If rdr("bk_day") <> "Y" And CDate(rdr("ro_date")) < CDate(rdr("bi_checkout_date")) Then aNightRuns(i).Add(rdr("ro_run_no"))
                End If
            End If
        Loop
        rdr.Close()

        ' the pets booked in over the period
        sSQL = "select bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkout_date, bk_day from tblbooking, tblbookingitem, tblpet " &
               "where bk_no=bi_bk_no and pet_no=bi_pet_no and bk_type='B' and bk_status in ('','V','O') " &
               "and bi_checkin_date <= ? and bi_checkout_date >= ? "
        If sAnimalList <> "" Then sSQL &= " and pet_spec_no in " & sAnimalList
        rdr = fn_select_param(sSQL, dEnd, dStart)
        Do While rdr.Read
            dIn = rdr("bi_checkin_date")
            dOut = rdr("bi_checkout_date")
            For i = Math.Max(0, DateDiff(DateInterval.Day, dStart, dIn)) To Math.Min(iDays - 1, DateDiff(DateInterval.Day, dStart, dOut))
                rec = arAvail(i)
                sKey = rdr("bi_bk_no") & "|" & rdr("bi_pet_no") & "|" & i
                If rec.avail_date = dIn Then rec.pets_in += 1
                If rec.avail_date = dOut Then rec.pets_out += 1
                If Not aGap.Contains(sKey) Then
                    ' without "Pets include unalloc." only pets with a run are counted as here
                    If aAlloc.Contains(sKey) Then
                        rec.pets_here += 1
                    Else
                        rec.unalloc_pets += 1
                        If chkPets.Checked Then rec.pets_here += 1
                    End If
                    If rdr("bk_day") <> "Y" And rec.avail_date < dOut Then
                        If aAlloc.Contains(sKey) Then
                            rec.pets_here_night += 1
                        Else
                            rec.unalloc_pets_night += 1
                            If chkPets.Checked Then rec.pets_here_night += 1
                        End If
                    End If
                End If
            Next
        Loop
        rdr.Close()

        ' peak and low days, holidays, closed and empty days, and days closed to online bookings
        rdr = fn_select_param("select h_date, h_state from tblholiday where h_date between ? and ?", dStart, dEnd)
        Do While rdr.Read
            rec = arAvail(CInt(DateDiff(DateInterval.Day, dStart, CDate(rdr("h_date")))))
            Select Case rdr("h_state")
                Case C_GRAPH_PEAK, C_GRAPH_LOW : rec.peak = rdr("h_state")
                Case "H", "C", "E" : rec.holiday = rdr("h_state")
                Case "O" : rec.online = rdr("h_state")
            End Select
        Loop
        rdr.Close()

        ' the graph shows the share of runs used (with "Graph includes unalloc." also the pets
        ' still waiting for a run), e.g. 15 of 20 runs gives 75
        For i = 0 To iDays - 1
            rec = arAvail(i)
            rec.total_runs = aRuns.Count
            rec.alloc_runs = aDayRuns(i).Count
            rec.alloc_runs_night = aNightRuns(i).Count
            rec.free_runs = aRuns.Count - aDayRuns(i).Count
            rec.free_runs_night = aRuns.Count - aNightRuns(i).Count
            If aRuns.Count > 0 Then
                If chkGraph.Checked Then
                    rec.progress = CInt(Math.Max(aDayRuns(i).Count + rec.unalloc_pets, aNightRuns(i).Count + rec.unalloc_pets_night) * 100 / aRuns.Count)
                Else
                    rec.progress = CInt(Math.Max(aDayRuns(i).Count, aNightRuns(i).Count) * 100 / aRuns.Count)
                End If
            End If
        Next

        gcAvail.DataSource = Nothing
        gcAvail.DataSource = arAvail
        viewAvail.OptionsView.ShowHorizontalLines = IIf(gPrefs(338) = "Y", DevExpress.Utils.DefaultBoolean.True, DevExpress.Utils.DefaultBoolean.False)

    End Sub

End Class
End Namespace
