' Issue 16 (the work screens), through the forms as the nav bar shows them; J2Ui is in Issue19Tests.vb.
Public Class Issue16Tests

    ' job 23: the filing cabinet's Load creates its lists, so the tabs fill; the surname search narrows the list
    <Fact>
    Public Sub FilingCabinetTabsFillAndSearch()
        J2Ui.pr_fresh()
        J2Ui.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Brown')")
        J2Ui.pr_add_pet(J2Ui.fn_scalar("select min(cust_no) from tblcustomer"), "Rex")
        J2Ui.fn_run(Sub()
                        Dim f As New frmXMainFiling
                        f.Show()
                        Application.DoEvents()
                        For Each sTab As String In New String() {"tabcustomers", "tabpets", "tabvets"}
                            f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = sTab)
                            Application.DoEvents()
                        Next
                        Assert.Equal(1, J2Ui.fn_ctl(f, "viewVets").RowCount)
                        f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabcustomers")
                        Assert.Equal(2, J2Ui.fn_ctl(f, "viewCustomers").RowCount)
                        Dim txt = J2Ui.fn_ctl(f, "mnuCustomersSearch")
                        txt.ForeColor = Color.Black
                        txt.Text = "Bro"
                        Application.DoEvents()
                        Assert.Equal(1, J2Ui.fn_ctl(f, "viewCustomers").RowCount)
                        Assert.Equal("Brown", J2Ui.fn_ctl(f, "viewCustomers").GetRowCellValue(0, "cust_surname"))
                        f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabpets")
                        Assert.Equal("Rex (?)", J2Ui.fn_ctl(f, "viewPets").GetRowCellValue(0, "pet_name"))
                        f.Close()
                    End Sub)
    End Sub

    ' job 16: the boarding grid has one row per day of the period chosen (kept in the ini), from today
    <Fact>
    Public Sub AvailabilityGridShowsThePeriodFromToday()
        J2Ui.pr_fresh()
        J2Ui.pr_dog_and_vet()
        J2Ui.fn_run(Sub()
                        Dim f As New frmXMainAvailability
                        f.Show()
                        Application.DoEvents()
                        Dim v = J2Ui.fn_ctl(f, "viewAvail")
                        J2Ui.fn_ctl(f, "cmbFor").SelectedItem = "1 month"
                        Application.DoEvents()
                        Assert.Equal(DateDiff(DateInterval.Day, Date.Today, Date.Today.AddMonths(1)), CLng(v.RowCount))
                        Assert.Equal(Date.Today, CDate(v.GetRowCellValue(0, "avail_date")))
                        J2Ui.fn_ctl(f, "cmbFor").SelectedItem = "2 weeks"
                        Application.DoEvents()
                        Assert.Equal(14, v.RowCount)
                        f.Close()
                    End Sub)
    End Sub

    ' job 24: To Do starts its date ranges at today and lists the services of setup
    <Fact>
    Public Sub ToDoDatesStartTodayAndServicesAreListed()
        J2Ui.pr_fresh()
        J2Ui.fn_run(Sub()
                        Dim f As New frmXMainToDo
                        f.Show()
                        Application.DoEvents()
                        Assert.Equal(Date.Today, J2Ui.fn_ctl(f, "dtpPickup").DateTime.Date)
                        Assert.Equal(Date.Today, J2Ui.fn_ctl(f, "dtpMovements2").DateTime.Date)
                        Assert.Equal(CInt(J2Ui.fn_scalar("select count(*) from tblservice")), J2Ui.fn_ctl(f, "lstTodayServices").ItemCount)
                        f.Close()
                    End Sub)
    End Sub

    ' jobs 21-22: the check-in list of the day shows the pet arriving; the check-out list of its leaving day shows it once checked in
    <Fact>
    Public Sub CheckInAndCheckOutListsOfTheDay()
        J2Ui.pr_fresh()
        J2Ui.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        Dim iCust As Integer = J2Ui.fn_scalar("select max(cust_no) from tblcustomer")
        J2Ui.pr_add_pet(iCust, "Rex")
        J2Ui.pr_booking(iCust, J2Ui.fn_scalar("select max(pet_no) from tblpet"))
        J2Ui.fn_run(Sub()
                        Dim f As New frmXMainCheckIn
                        f.Show()
                        Application.DoEvents()
                        J2Ui.fn_ctl(f, "dtpCheckIn").DateTime = Date.Today
                        Application.DoEvents()
                        Assert.Equal("in 1", "in " & J2Ui.fn_ctl(f, "viewCheckIn").RowCount)
                        f.Close()
                        common.fn_sql_write("update tblbookingitem set bi_checkin_time='09:00'")
                        Dim g As New frmXMainCheckOut
                        g.Show()
                        Application.DoEvents()
                        J2Ui.fn_ctl(g, "dtpCheckIn").DateTime = Date.Today.AddDays(3)
                        Application.DoEvents()
                        Assert.Equal("out 1", "out " & J2Ui.fn_ctl(g, "viewCheckIn").RowCount)
                        g.Close()
                    End Sub)
    End Sub
End Class
