' The work screens, through the forms as the nav bar shows them; UiDriver is in CustomerAndPetTests.vb.
Public Class WorkScreenTests

    ' the filing cabinet's Load creates its lists, so the tabs fill; the surname search narrows the list
    <Fact>
    Public Sub FilingCabinetTabsFillAndSearch()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Brown')")
        UiDriver.pr_add_pet(fn_scalar("select min(cust_no) from tblcustomer"), "Rex")
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainFiling
                        f.Show()
                        Application.DoEvents()
                        For Each sTab As String In New String() {"tabcustomers", "tabpets", "tabvets"}
                            f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = sTab)
                            Application.DoEvents()
                        Next
                        Assert.Equal(1, UiDriver.fn_ctl(f, "viewVets").RowCount)
                        f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabcustomers")
                        Assert.Equal(2, UiDriver.fn_ctl(f, "viewCustomers").RowCount)
                        Dim txt = UiDriver.fn_ctl(f, "mnuCustomersSearch")
                        txt.ForeColor = Color.Black
                        txt.Text = "Bro"
                        Application.DoEvents()
                        Assert.Equal(1, UiDriver.fn_ctl(f, "viewCustomers").RowCount)
                        Assert.Equal("Brown", UiDriver.fn_ctl(f, "viewCustomers").GetRowCellValue(0, "cust_surname"))
                        f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabpets")
                        Assert.Equal("Rex (?)", UiDriver.fn_ctl(f, "viewPets").GetRowCellValue(0, "pet_name"))
                        f.Close()
                    End Sub)
    End Sub

    ' the boarding grid has one row per day of the period chosen (kept in the ini), from today
    <Fact>
    Public Sub AvailabilityGridShowsThePeriodFromToday()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainAvailability
                        f.Show()
                        Application.DoEvents()
                        Dim v = UiDriver.fn_ctl(f, "viewAvail")
                        UiDriver.fn_ctl(f, "cmbFor").SelectedItem = "1 month"
                        Application.DoEvents()
                        Assert.Equal(DateDiff(DateInterval.Day, Date.Today, Date.Today.AddMonths(1)), CLng(v.RowCount))
                        Assert.Equal(Date.Today, CDate(v.GetRowCellValue(0, "avail_date")))
                        UiDriver.fn_ctl(f, "cmbFor").SelectedItem = "2 weeks"
                        Application.DoEvents()
                        Assert.Equal(14, v.RowCount)
                        f.Close()
                    End Sub)
    End Sub

    ' To Do starts its date ranges at today and lists the services of setup
    <Fact>
    Public Sub ToDoDatesStartTodayAndServicesAreListed()
        UiDriver.pr_fresh()
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainToDo
                        f.Show()
                        Application.DoEvents()
                        Assert.Equal(Date.Today, UiDriver.fn_ctl(f, "dtpPickup").DateTime.Date)
                        Assert.Equal(Date.Today, UiDriver.fn_ctl(f, "dtpMovements2").DateTime.Date)
                        Assert.Equal(CInt(fn_scalar("select count(*) from tblservice")), UiDriver.fn_ctl(f, "lstTodayServices").ItemCount)
                        f.Close()
                    End Sub)
    End Sub

    ' Smith's dog Rex booked for grooming today 10:00-11:00 on Table 1, with its diary row, and grooming shown; gives the booking
    Friend Shared Function fn_grooming_today() As Integer
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        Dim iCust As Integer = fn_scalar("select max(cust_no) from tblcustomer")
        UiDriver.pr_add_pet(iCust, "Rex")
        Dim iPet As Integer = fn_scalar("select max(pet_no) from tblpet"), sToday As String = common.fn_SQLdate(Date.Today)
        common.fn_sql_write("insert into tblresource (res_desc, res_bk_type, res_start_time, res_end_time, res_max, res_day, res_inactive) values ('Table 1', 'G', '09:00', '17:00', 0, '', '')")
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_type, bk_status, bk_start_date, bk_end_date, bk_day, bk_inv_no, bk_inv_date) values (" & iCust & ", 'G', '', " & sToday & ", " & sToday & ", '', 0, " & sToday & ")")
        Dim iBk As Integer = fn_scalar("select max(bk_no) from tblbooking"), iRes As Integer = fn_scalar("select max(res_no) from tblresource")
        common.fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time) values (" & iBk & ", " & iPet & ", " & sToday & ", " & sToday & ", '10:00', '11:00')")
        common.fn_sql_write("insert into tbldiary (d_bk_no, d_pet_no, d_date, d_start_time, d_end_time, d_resource_no, d_desc) values (" & iBk & ", " & iPet & ", " & sToday & ", '10:00', '11:00', " & iRes & ", 'wash')")
        preferences.gPrefs(809) = "Y"
        Return iBk
    End Function

    ' an appointment moved in the grooming diary moves its diary row and the pet's booked times
    <Fact>
    Public Sub DiaryAppointmentMovedUpdatesDiaryAndBooking()
        fn_grooming_today()
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainAvailability
                        f.Show()
                        Application.DoEvents()
                        f.pr_set_tab_page("Grooming")
                        Application.DoEvents()
                        Dim oStorage = UiDriver.fn_ctl(f, "SchedulerStorage1")
                        Assert.Equal(1, oStorage.Appointments.Count)
                        Dim apt = oStorage.Appointments(0)
                        apt.Start = apt.Start.AddHours(2)
                        Application.DoEvents()
                        f.Close()
                    End Sub)
        Assert.Equal("12:00-13:00|12:00-13:00", fn_scalar("select (select d_start_time || '-' || d_end_time from tbldiary) || '|' || (select bi_est_checkin_time || '-' || bi_est_checkout_time from tblbookingitem)"))
    End Sub

    ' the check-in list of the day shows the pet arriving; the check-out list of its leaving day shows it once checked in
    <Fact>
    Public Sub CheckInAndCheckOutListsOfTheDay()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        Dim iCust As Integer = fn_scalar("select max(cust_no) from tblcustomer")
        UiDriver.pr_add_pet(iCust, "Rex")
        UiDriver.pr_booking(iCust, fn_scalar("select max(pet_no) from tblpet"))
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainCheckIn
                        f.Show()
                        Application.DoEvents()
                        UiDriver.fn_ctl(f, "dtpCheckIn").DateTime = Date.Today
                        Application.DoEvents()
                        Assert.Equal("in 1", "in " & UiDriver.fn_ctl(f, "viewCheckIn").RowCount)
                        f.Close()
                        common.fn_sql_write("update tblbookingitem set bi_checkin_time='09:00'")
                        Dim g As New frmXMainCheckOut
                        g.Show()
                        Application.DoEvents()
                        UiDriver.fn_ctl(g, "dtpCheckIn").DateTime = Date.Today.AddDays(3)
                        Application.DoEvents()
                        Assert.Equal("out 1", "out " & UiDriver.fn_ctl(g, "viewCheckIn").RowCount)
                        g.Close()
                    End Sub)
    End Sub

    ' a task added in the To Do scheduler is written to tblscheduletask, and a change to it too
    <Fact>
    Public Sub ToDoTaskAddedAndChangedIsSaved()
        UiDriver.pr_fresh()
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainToDo
                        f.Show()
                        Application.DoEvents()
                        Dim oStorage = UiDriver.fn_ctl(f, "SchedulerStorage1")
                        Dim apt = oStorage.Appointments.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                        apt.Subject = "Call the vet"
                        apt.Start = Date.Today.AddHours(10)
                        apt.End = Date.Today.AddHours(11)
                        oStorage.Appointments.Add(apt)
                        Application.DoEvents()
                        apt.Subject = "Call the vet again"
                        Application.DoEvents()
                        f.Close()
                    End Sub)
        Assert.Equal("Call the vet again", fn_scalar("select Subject from tblscheduletask"))
    End Sub

    ' two event bookings today, one of them checked in: with Show Checked In off the other still shows
    <Fact>
    Public Sub CheckInEventsListKeepsTheBookingsNotCheckedIn()
        UiDriver.pr_fresh()
        Dim sToday As String = common.fn_SQLdate(Date.Today)
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblevent (ev_name, ev_date, ev_time) values ('Show', " & sToday & ", '10:00')")
        For i As Integer = 1 To 2
            common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_type, bk_status, bk_start_date, bk_end_date, bk_day, bk_inv_no, bk_inv_date, bk_ev_no) values (1, 'E', '', " & sToday & ", " & sToday & ", '', 0, " & sToday & ", 1)")
        Next
        common.fn_sql_write("insert into tblcheckin (ci_bk_no, ci_pet_no, ci_date, ci_time) values (1, -99, " & sToday & ", '10:05')")
        preferences.gPrefs(816) = ""
        preferences.gPrefs(822) = "Y"
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainCheckIn
                        f.Show()
                        Application.DoEvents()
                        UiDriver.fn_ctl(f, "chkShow").Checked = False
                        Application.DoEvents()
                        Assert.Equal("Events", f.tabCheckIn.SelectedTabPage.Text)
                        Assert.Equal(2, CInt(UiDriver.fn_ctl(f, "viewCheckIn").GetRowCellValue(0, "bk_no")))
                        Assert.Equal(1, UiDriver.fn_ctl(f, "viewCheckIn").RowCount)
                        f.Close()
                    End Sub)
    End Sub

    ' an event booking in five days owing 50, and 30 owed on a booking started before today: its row shows 30 still owed
    <Fact>
    Public Sub CheckInBalanceOfAFutureBookingIsWhatElseIsOwed()
        UiDriver.pr_fresh()
        Dim sDay As String = common.fn_SQLdate(Date.Today.AddDays(5)), sBefore As String = common.fn_SQLdate(Date.Today.AddDays(-2))
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblevent (ev_name, ev_date, ev_time) values ('Show', " & sDay & ", '10:00')")
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_type, bk_status, bk_start_date, bk_end_date, bk_day, bk_inv_no, bk_inv_date, bk_ev_no, bk_amt_outstanding) values (1, 'E', '', " & sBefore & ", " & sBefore & ", '', 0, " & sBefore & ", 0, 30)")
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_type, bk_status, bk_start_date, bk_end_date, bk_day, bk_inv_no, bk_inv_date, bk_ev_no, bk_amt_outstanding) values (1, 'E', '', " & sDay & ", " & sDay & ", '', 0, " & sDay & ", 1, 50)")
        preferences.gPrefs(816) = ""
        preferences.gPrefs(822) = "Y"
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainCheckIn
                        f.Show()
                        Application.DoEvents()
                        UiDriver.fn_ctl(f, "dtpCheckIn").DateTime = Date.Today.AddDays(5)
                        Application.DoEvents()
                        Assert.Equal(30.0, CDbl(UiDriver.fn_ctl(f, "viewCheckIn").GetRowCellValue(0, "balance")))
                        f.Close()
                    End Sub)
    End Sub

    ' a right-click on an empty cell of the To Do scheduler, with no task selected, gets the default menu
    <Fact>
    Public Sub ToDoRightClickOnAnEmptyCellGivesTheDefaultMenu()
        UiDriver.pr_fresh()
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainToDo
                        f.Show()
                        Application.DoEvents()
                        Dim menu As New DevExpress.XtraScheduler.SchedulerPopupMenu(DevExpress.XtraScheduler.SchedulerMenuItemId.DefaultMenu)
                        GetType(frmXMainToDo).GetMethod("schTasks_PopupMenuShowing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {Nothing, New DevExpress.XtraScheduler.PopupMenuShowingEventArgs(menu)})
                        Assert.Equal(0, menu.Items.Count)
                        f.Close()
                    End Sub)
    End Sub
End Class
