' Bookings: acknowledging a new online booking from the main window's status item.
Public Class OnlineBookingAndDaysStepTests

    ' the online "get" makes its day table in the first run of a session only; each test's fresh database is a new session
    Private Shared Sub pr_first_run()
        Dim iFound As Integer = 0
        For Each fi As Reflection.FieldInfo In GetType(online).GetFields(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
            If fi.Name.Contains("bFirstRun") AndAlso fi.FieldType Is GetType(Boolean) Then fi.SetValue(Nothing, True) : iFound += 1
        Next
        Assert.Equal(1, iFound)
    End Sub

    ' a booking made on the site (the services stand-in) comes in with the online "get", which
    ' raises the notice; acknowledging it clears the notice and the open filing cabinet lists the booking
    <Fact>
    Public Sub AcknowledgingNewOnlineBookingsRefreshesTheScreens()
        TestDb.pr_connect_fresh()
        preferences.pr_read_prefs()
        Dim sRoot As String = "", aPorts As Integer() = Nothing
        Dim p As Process = TestDb.fn_start_services(sRoot, aPorts)
        Dim sUrl As String = "http://127.0.0.1:" & aPorts(0)
        Try
            Dim wc As New Net.WebClient
            ' what the pet owner entered on the site: a new customer with a dog of a breed the site lists, and a stay
            common.fn_sql_write("insert into tblspecies (spec_desc) values ('Dog')")
            Dim iSpec As Integer = fn_scalar("select max(spec_no) from tblspecies")
            common.fn_sql_write("insert into tblbreed (breed_desc, breed_spec_no) values ('Labrador', " & iSpec & ")")
            Dim iBreed As Integer = fn_scalar("select max(breed_no) from tblbreed")
            wc.UploadString(sUrl & "/online/export_newinfo.php", "2000001|1|1|cust_surname|Newman||cust_forename|Nora||cust_email|nora@example.org" & vbLf & "2000002|2|1|spec_no|" & iSpec & "||pet_name|Bess||breed|" & iBreed & "||gender|Male")
            wc.UploadString(sUrl & "/online/export.php", "5002|2000001|" & Today.AddDays(3).ToString("yyyy-MM-dd") & "|" & Today.AddDays(5).ToString("yyyy-MM-dd") & "|25.00|1 High St|2000002|share|Likes walks||")
            ' the online settings as Preferences saves them
            For Each kv As KeyValuePair(Of Integer, String) In New Dictionary(Of Integer, String) From {{49, "Y"}, {30, "127.0.0.1:" & aPorts(1)}, {31, "lanrelix"}, {32, "lanrelix"}}
                common.fn_sql_write("delete from tblsystem where sys_id='gPref" & kv.Key & "'")
                common.fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) values ('gPref" & kv.Key & "', 'S', 'gPref" & kv.Key & "', '" & kv.Value & "')")
                preferences.gPrefs(kv.Key) = kv.Value
            Next
            inifile.pr_ini_write("Global", "OnlineURL", sUrl)
            Dim bNotice As Boolean, bAfter As Boolean = True, iBefore As Integer = -1, iRows As Integer = -1, sStatus As String = ""
            Dim oDialogs As New Dialogs
            oDialogs.Run(Sub()
                             Dim f As New frmXMainMDI
                             f.Show()
                             f.bookings_LinkClicked(Nothing, Nothing)
                             Dim fFiling As Form = Application.OpenForms.Cast(Of Form).First(Function(x) x.Name = "frmXMainFiling" AndAlso Not x.InvokeRequired AndAlso x.Visible)
                             Dim oView As Object = BookingTests.fn_member(fFiling, "viewBookings")
                             BookingTests.fn_member(fFiling, "cmbBookingsShow").SelectedItem = "current and future"
                             iBefore = oView.RowCount
                             online.gOnlineError = ""
                             pr_first_run()
                             online.pr_online("")
                             bNotice = online.gNewOnlineBooking
                             f.GetType().GetMethod("mnuOnlineBookings_ItemClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {Nothing, Nothing})
                             bAfter = online.gNewOnlineBooking
                             iRows = oView.RowCount
                             If iRows > 0 Then sStatus = CStr(oView.GetRowCellValue(0, "bk_status"))
                             Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, BookingTests.fn_member(f, "mnuOnlineBookings").Visibility)
                             f.Hide()
                         End Sub)
            Assert.Equal("", online.gOnlineError)
            Assert.Equal(0, iBefore)
            Assert.True(bNotice)
            Assert.False(bAfter)
            Assert.Equal(1, iRows)
            Assert.Equal("O", sStatus)
        Finally
            inifile.pr_ini_write("Global", "OnlineURL", "")
            preferences.gPrefs(49) = "N"
            pr_first_run()
            p.Kill()
            p.WaitForExit()
        End Try
    End Sub

    ' a stand-by booked by day ("Day Only"): the days step opens on the first pet, a day
    ' clicked on its calendar is listed, and Next keeps only the picked day, the others being gaps
    <Fact>
    Public Sub DaysStepOpensOnTheFirstPetAndKeepsThePickedDay()
        pr_run_sta(Sub()
                       Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                       common.gBk = New common.tBooking
                       common.gBk.iBkNo = -1
                       common.gBk.iCustNo = iCust
                       common.gBk.sBookingType = "Boarding"
                       common.gBk.sStatus = "S"
                       common.gBk.dStartDate = Today
                       common.gBk.dEndDate = Today.AddDays(2)
                       ReDim common.gBk.aPets(1)
                       common.gBk.aPets(0).iPetno = fn_scalar("select max(pet_no) from tblpet")
                       common.gBk.aPets(0).sPetName = "Bess"
                       common.gBk.aPets(0).sBreedDesc = "Labrador"
                       common.gBk.aPets(0).sSpecDesc = "Dog"
                       common.gBk.aPets(0).sPetWarning = ""
                       common.gBk.aPets(0).dStartDate = Today
                       common.gBk.aPets(0).dEndDate = Today.AddDays(2)
                       common.gBk.aPets(0).idays = 3
                       common.pr_initialise_run_dates("Y")
                       Dim f As New frmXDays
                       f.Show()
                       Assert.Equal(0, CInt(BookingTests.fn_member(f, "iLastPet")))
                       Dim cal As DevExpress.XtraScheduler.DateNavigator = BookingTests.fn_member(f, "cal")
                       cal.SetSelectionRange(Today.AddDays(1), Today.AddDays(1))
                       GetType(DevExpress.XtraScheduler.DateNavigator).GetMethod("OnMouseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cal, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                       Assert.Equal(1, CInt(BookingTests.fn_member(f, "lst").Items.Count))
                       CType(BookingTests.fn_member(f, "btnNext"), Button).PerformClick()
                       Assert.Equal(DialogResult.Yes, f.DialogResult)
                       Assert.Equal({"Y", "", "Y"}, common.gBk.aPets(0).aRuns.Take(3).Select(Function(r) r.sGap).ToArray())
                       f.Close()
                   End Sub)
    End Sub

End Class
