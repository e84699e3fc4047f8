' What runs by itself, through the main window's timer and the routines it calls: the first
' tick's checks, the daily backup, the overdue flash, the auto-SMS queue, the online sync against the
' services stand-in, the day rollover, idle log-off and the automatic e-mails.
Public Class MainTimerTests

    Private Const C_FLAGS As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic

    ' sets a preference as Preferences' Save stores it, and in memory
    Private Shared Sub pr_pref(ByVal iPref As Integer, ByVal sValue As String)
        common.fn_sql_write("delete from tblsystem where sys_id='gPref" & iPref & "'")
        common.fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) values ('gPref" & iPref & "', 'S', 'gPref" & iPref & "', '" & sValue & "')")
        preferences.gPrefs(iPref) = sValue
    End Sub

    Friend Shared Sub pr_tick(ByVal f As Form)
        f.GetType().GetMethod("Timer1_Tick", C_FLAGS).Invoke(f, {f, EventArgs.Empty})
    End Sub

    Private Shared Function fn_member(ByVal f As Form, ByVal sName As String) As Object
        Dim p As Reflection.PropertyInfo = f.GetType().GetProperty(sName, C_FLAGS)
        If p IsNot Nothing Then Return p.GetValue(f, Nothing)
        Return f.GetType().GetField(sName, C_FLAGS).GetValue(f)
    End Function

    ' a customer with a mobile number and an e-mail address, one pet and a boarding booking
    Private Shared Function fn_booking(ByVal dStart As Date, ByVal dEnd As Date, Optional ByVal sStatus As String = "") As Integer
        common.fn_sql_write("insert into tblspecies (spec_desc) values ('Dog')")
        common.fn_sql_write("insert into tblcustomer (cust_forename, cust_surname, cust_email, cust_telno_mobile, cust_create_date) values ('Ann', 'Walker', 'ann@example.org', '07700900456', " & common.fn_SQLdate(Today) & ")")
        Dim iCust As Integer = CInt(fn_scalar("select max(cust_no) from tblcustomer"))
        common.fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_deceased) values (" & iCust & ", 'Rex', " & CInt(fn_scalar("select max(spec_no) from tblspecies")) & ", 'N')")
        Dim iPet As Integer = CInt(fn_scalar("select max(pet_no) from tblpet"))
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_start_date, bk_end_date, bk_status, bk_type, bk_day, bk_create_date) values (" & iCust & ", " & common.fn_SQLdate(dStart) & ", " & common.fn_SQLdate(dEnd) & ", '" & sStatus & "', 'B', '', " & common.fn_SQLdate(Today) & ")")
        Dim iBk As Integer = CInt(fn_scalar("select max(bk_no) from tblbooking"))
        common.fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkout_date, bi_checkin_time) values (" & iBk & ", " & iPet & ", " & common.fn_SQLdate(dStart) & ", " & common.fn_SQLdate(dEnd) & ", '')")
        Return iBk
    End Function

    ' FIRST_TIME=Y: the first tick opens the first-run wizard (Preferences on its booking types, then
    ' System Setup) and stores FIRST_TIME=N and the backup folder.
    <Fact>
    Public Sub FirstTickOnAFirstRunOpensTheWizard()
        TestDb.pr_connect_fresh()
        common.fn_SetSystemValue("FIRST_TIME", "Y")
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         Dim f As New frmXMainMDI
                         f.Show()
                         pr_tick(f)
                         f.Hide()
                     End Sub)
        Assert.Contains(oDialogs.Texts, Function(s) s.StartsWith("Welcome to PetAdmin!"))
        Assert.Equal({"frmXPreferences", "frmXSystemSetup"}, oDialogs.Forms.Where(Function(s) s.StartsWith("frmX")).Distinct().ToArray())
        Assert.Equal("N", common.fn_GetSystemValue("FIRST_TIME"))
        Assert.NotEqual("", CStr(fn_scalar("select sys_value from tblsystem where sys_id='gPref106'")))
    End Sub

    ' Otherwise the first tick promotes future rates whose date has come, counts the pets overdue for
    ' checking in, notes open stand-by requests and reopens the last screen.
    <Fact>
    Public Sub FirstTickRunsTheStartUpChecks()
        TestDb.pr_connect_fresh()
        common.fn_SetSystemValue("FIRST_TIME", "N")
        pr_pref(800, "Y")
        pr_pref(816, "Y")
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) values (1, 1, 10, 'S', 'D')")
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype, r_date) values (1, 1, 12, 'S', 'D', " & common.fn_SQLdate(Today) & ")")
        fn_booking(Today.AddDays(-1), Today.AddDays(3))
        common.fn_sql_write("insert into tblstandby (sb_cust_no, sb_spec_no, sb_startdate, sb_enddate, sb_number, sb_requestdate) values (1, 1, " & common.fn_SQLdate(Today) & ", " & common.fn_SQLdate(Today.AddDays(5)) & ", 1, " & common.fn_SQLdate(Today) & ")")
        inifile.pr_ini_write("Global", "Screen", "Filing Cabinet")
        inifile.pr_ini_write("Global", "ScreenSection", "Customers")
        Dim bStandBy As Boolean, bFiling As Boolean
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         Dim f As New frmXMainMDI
                         f.Show()
                         pr_tick(f)
                         bStandBy = fn_member(f, "bOldStandBy")
                         Dim fFiling As Form = Dialogs.fn_shown("frmXMainFiling")
                         bFiling = fFiling IsNot Nothing AndAlso fFiling.Visible
                         f.Hide()
                     End Sub)
        Assert.Equal(12D, CDec(fn_scalar("select r_srv_rate from tblrate")))
        Assert.Equal(0, CInt(fn_scalar("select count(*) from tblrate where r_date is not null")))
        Assert.Equal(1, common.gInNoShowsB)
        Assert.True(bStandBy)
        Assert.True(bFiling)
    End Sub

    ' An event held yesterday that nobody checked in counts as overdue for checking in on Events.
    <Fact>
    Public Sub EventNotCheckedInCountsAsOverdue()
        TestDb.pr_connect_fresh()
        pr_pref(806, "Y")
        pr_pref(822, "Y")
        common.fn_sql_write("insert into tblevent (ev_name, ev_date, ev_time) values ('Agility', " & common.fn_SQLdate(Today.AddDays(-1)) & ", '10:00')")
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_status, bk_type, bk_ev_no, bk_ev_places) values (1, '', 'E', " & CInt(fn_scalar("select max(ev_no) from tblevent")) & ", 1)")
        common.pr_checkin_noshows()
        Assert.Equal(1, common.gInNoShowsE)
    End Sub

    ' A Day Camp day yesterday that the pet was not checked in (then not checked out) for counts as overdue on Day Camp.
    <Fact>
    Public Sub DayCampNotCheckedInCountsAsOverdue()
        TestDb.pr_connect_fresh()
        pr_pref(832, "Y")
        pr_pref(834, "Y")
        pr_pref(835, "Y")
        Dim iBk As Integer = fn_booking(Today.AddDays(-1), Today.AddDays(-1))
        common.fn_sql_write("update tblbooking set bk_type='P' where bk_no=" & iBk)
        Dim iPet As Integer = CInt(fn_scalar("select max(pet_no) from tblpet"))
        common.fn_sql_write("insert into tbldiary (d_bk_no, d_pet_no, d_date) values (" & iBk & ", " & iPet & ", " & common.fn_SQLdate(Today.AddDays(-1)) & ")")
        common.pr_checkin_noshows()
        Assert.Equal(1, common.gInNoShowsP)
        ' checked in: the count goes back to nought
        common.fn_sql_write("insert into tblcheckin (ci_bk_no, ci_pet_no, ci_date, ci_time) values (" & iBk & ", " & iPet & ", " & common.fn_SQLdate(Today.AddDays(-1)) & ", '09:00')")
        common.pr_checkin_noshows()
        Assert.Equal(0, common.gInNoShowsP)
        ' and not checked out: overdue checking out
        common.pr_checkout_noshows()
        Assert.Equal(1, common.gOutNoShowsP)
    End Sub

    ' The daily backup runs only on the PC preference 139 names, once a day: a compacted copy in the
    ' backup folder and LAST_BACKUP.
    <Fact>
    Public Sub AutoBackupRunsOnceADayOnTheNamedPC()
        TestDb.pr_connect_fresh()
        preferences.pr_read_prefs()
        Dim sFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "pa_backup_" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(sFolder)
        preferences.gPrefs(106) = sFolder
        Try
            Dim oDialogs As New Dialogs
            oDialogs.Run(Sub()
                             preferences.gPrefs(139) = "ANOTHER-PC"
                             common.gLastBackup = ""
                             common.pr_auto_backup()
                             Assert.Empty(IO.Directory.GetFiles(sFolder))
                             preferences.gPrefs(139) = My.Computer.Name
                             common.pr_auto_backup()
                             common.pr_auto_backup()
                         End Sub)
            Dim aFiles() As String = IO.Directory.GetFiles(sFolder)
            Assert.Single(aFiles)
            Assert.StartsWith("bup_", IO.Path.GetFileName(aFiles(0)))
            Assert.True(IsDate(common.fn_GetSystemValue("LAST_BACKUP")))
        Finally
            preferences.gPrefs(106) = ""
            preferences.gPrefs(139) = ""
            IO.Directory.Delete(sFolder, True)
        End Try
    End Sub

    ' The Backup item flashes while the last backup is older than BACKUP_HOURS, and is hidden after a
    ' recent one.
    <Fact>
    Public Sub BackupFlashesWhenOverdue()
        TestDb.pr_connect_fresh()
        common.fn_SetSystemValue("FIRST_TIME", "N")
        Dim bOverdue As Boolean, bRecent As Boolean
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         Dim f As New frmXMainMDI
                         f.Show()
                         pr_tick(f)
                         common.gBackupHours = 1
                         common.gLastBackup = Now.AddHours(-2).ToString
                         pr_tick(f)
                         bOverdue = fn_member(f, "mnuBackupFlash").Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                         common.gLastBackup = Now.ToString
                         pr_tick(f)
                         bRecent = fn_member(f, "mnuBackupFlash").Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                         f.Hide()
                     End Sub)
        common.gBackupHours = 0
        Assert.True(bOverdue)
        Assert.False(bRecent)
    End Sub

    ' The hourly queue takes each automatic SMS once per booking: a "before start" text for a booking
    ' starting within its days is queued, and not again once tblhistory holds it.
    <Fact>
    Public Sub AutoSmsQueueTakesDueTextsOnce()
        TestDb.pr_connect_fresh()
        preferences.pr_read_prefs()
        common.fn_sql_write("insert into tblsms (sms_code, sms_text, sms_auto_days, sms_auto_trigger, sms_bk_type) values ('REM', 'See you soon', 2, 'bs', '')")
        Dim iBk As Integer = fn_booking(Today.AddDays(1), Today.AddDays(4))
        fn_booking(Today.AddDays(10), Today.AddDays(12))
        Dim iQueued As Integer, iAfter As Integer
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         Dim f As New frmXMainMDI
                         Dim m As Reflection.MethodInfo = f.GetType().GetMethod("pr_autosms", C_FLAGS)
                         m.Invoke(f, Nothing)
                         iQueued = fn_member(f, "arSendBkNo").Count
                         common.fn_sql_write("insert into tblhistory (hist_bk_no, hist_type, hist_report) values (" & iBk & ", 'SMS', 'REM')")
                         m.Invoke(f, Nothing)
                         iAfter = fn_member(f, "arSendBkNo").Count
                     End Sub)
        Assert.Equal(1, iQueued)
        Assert.Equal(0, iAfter)
    End Sub

    ' The online sync against the services stand-in: a customer, pet and booking made on the site come
    ' in (with the payment), and the upload leaves the customers and the confirmations on the site.
    <Fact>
    Public Sub OnlineSyncBringsBookingsInAndPutsTheSiteFilesUp()
        TestDb.pr_connect_fresh()
        preferences.pr_read_prefs()
        Dim sRoot As String = "", aPorts As Integer() = Nothing
        Dim p As Process = TestDb.fn_start_services(sRoot, aPorts)
        Dim iFtp As Integer = aPorts(1)
        Dim sUrl As String = "http://127.0.0.1:" & aPorts(0)
        Try
            Dim wc As New Net.WebClient
            wc.UploadString(sUrl & "/online/export_newinfo.php", "2000001|1|1|cust_surname|Online||cust_forename|Olive||cust_email|olive@example.org" & vbLf & "2000002|2|1|spec_no|1||pet_name|Rex||gender|Male")
            wc.UploadString(sUrl & "/online/export.php", "5001|2000001|" & Today.AddDays(3).ToString("yyyy-MM-dd") & "|" & Today.AddDays(5).ToString("yyyy-MM-dd") & "|25.00|1 High St|2000002|share|Likes walks||")
            ' a check-in form filled in on the site for the same customer (number 1 in the fresh database)
            wc.UploadString(sUrl & "/checkin/export_checkin.php", "exp|9001|1|ABC|customer|1|Mrs|Olive|Online|2 New Road|Townsend|||||AB1 2CD||07700900999|||||")
            pr_pref(49, "Y")
            inifile.pr_ini_write("Global", "OnlineURL", sUrl)
            pr_pref(30, "127.0.0.1:" & iFtp)
            pr_pref(31, "lanrelix")
            pr_pref(32, "lanrelix")
            online.gOnlineError = ""
            online.gNewCustomers.Clear()
            online.pr_online("")
            Assert.Equal("", online.gOnlineError)
            Assert.Contains("Online Olive", online.gNewCustomers.Cast(Of String))
            Dim iCust As Integer = CInt(fn_scalar("select cust_no from tblcustomer where cust_surname='Online'"))
            Assert.Equal("Rex", CStr(fn_scalar("select pet_name from tblpet where pet_cust_no=" & iCust)))
            Assert.Equal(iCust, CInt(fn_scalar("select bk_cust_no from tblbooking where bk_payref=5001 and bk_status='O'")))
            Assert.Equal(25D, CDec(fn_scalar("select pay_amount from tblpayment where pay_cust_no=" & iCust)))
            Assert.Equal(3, CInt(fn_scalar("select count(*) from tblrunoccupancy where ro_bk_no=(select bk_no from tblbooking where bk_payref=5001)")))
            Assert.Contains("olive@example.org", IO.File.ReadAllText(IO.Path.Combine(sRoot, "site", "customers.txt")))
            Assert.Contains("5001", IO.File.ReadAllText(IO.Path.Combine(sRoot, "site", "confirms.txt")))
            Assert.Equal("", wc.DownloadString(sUrl & "/online/export.php"))
            Assert.Equal("2 New Road", CStr(fn_scalar("select cust_addr1 from tblcustomer where cust_no=" & iCust)))
            Assert.Equal("", wc.DownloadString(sUrl & "/checkin/export_checkin.php"))
        Finally
            inifile.pr_ini_write("Global", "OnlineURL", "")
            preferences.gPrefs(49) = "N"
            p.Kill()
            p.WaitForExit()
        End Try
    End Sub

    ' The rollover puts the open screens back on today's date.
    <Fact>
    Public Sub RolloverResetsTheOpenScreensToToday()
        TestDb.pr_connect_fresh()
        Dim dShown As Date
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         Dim f As New frmXMainMDI
                         f.Show()
                         f.GetType().GetMethod("checkinpets_LinkClicked", C_FLAGS).Invoke(f, {Nothing, Nothing})
                         Dim fCheckIn As Form = Dialogs.fn_shown("frmXMainCheckIn")
                         Dim dtp As Object = fn_member(fCheckIn, "dtpCheckIn")
                         dtp.DateTime = Today.AddDays(-1)
                         common.pr_rollover()
                         dShown = dtp.DateTime
                         f.Hide()
                     End Sub)
        Assert.Equal(Today, dShown.Date)
    End Sub

    ' With a user time-out, the idle main window counts down and logs off back to Logon; the user logs on again
    ' there and is logged off again. Logon is refreshed when it is activated, so its display has a window manager
    ' as start.sh gives it: when it comes back after that logon its password box is empty and the user's time-out is
    ' read again, so the count-down logs off once more.
    <Fact>
    Public Sub IdleLogOffReturnsToLogon()
        TestDb.pr_connect_fresh()
        common.fn_sql_write("insert into tbluser (u_init, u_name, u_password, u_state, u_timeout) values ('JB', 'Jo Bloggs', '" & preferences.fn_encode_password("secret") & "', '', 3)")
        common.fn_SetSystemValue("FIRST_TIME", "N")
        pr_pref(130, "N")
        Dim aTicks As New List(Of Integer), aPasswords As New List(Of String), aTimeouts As New List(Of Integer)
        Dim oDialogs As New Dialogs
        Try
            oDialogs.RunUnderWindowManager(Sub()
                             common.gUser = "JB"
                             common.gTimeout = 3
                             Dim f As Form = New frmXMainMDI
                             f.Show()
                             For iRound As Integer = 1 To 3
                                 Dim iTicks As Integer = 0
                                 While f.Visible AndAlso iTicks < 10
                                     pr_tick(f)
                                     iTicks += 1
                                 End While
                                 aTicks.Add(iTicks)
                                 Dim fLogon As Form = Dialogs.fn_shown("frmXLogon")
                                 If fLogon Is Nothing Then Exit For
                                 Dim txtPassword As Control = fLogon.Controls.Find("txtPassword", True)(0)
                                 Dim cmbInitials As Object = fLogon.Controls.Find("cmbInitials", True)(0)
                                 ' Logon's refresh when it is shown, and after a logon there when it is activated (the
                                 ' window manager may leave the focus where it was until the user clicks the window)
                                 If iRound = 2 Then fLogon.Activate()
                                 Dialogs.fn_wait(15, Function() Not (cmbInitials.Properties.Items.Count = 0 OrElse (iRound = 2 AndAlso (common.gTimeout = 0 OrElse txtPassword.Text <> ""))))
                                 If iRound = 1 Then
                                     cmbInitials.SelectedIndex = 0
                                 Else
                                     If iRound = 3 Then Exit For
                                     aPasswords.Add(txtPassword.Text)
                                     aTimeouts.Add(common.gTimeout)
                                 End If
                                 ' the main window's timer ticks on while Logon is up: hidden, it keeps the count full
                                 pr_tick(f)
                                 txtPassword.Text = "secret"
                                 CType(fLogon.Controls.Find("btnLogon", True)(0), Button).PerformClick()
                                 f = Dialogs.fn_shown("frmXMainMDI")
                                 If f Is Nothing Then Exit For
                                 f.Activate() ' the user goes on in the main window, so Logon is activated anew when it comes back
                             Next
                         End Sub)
        Finally
            common.gTimeout = 0
        End Try
        Assert.Equal(3, aTicks.Count)
        Assert.All(aTicks, Sub(i) Assert.InRange(i, 3, 5))
        Assert.Equal({""}, aPasswords)
        Assert.Equal({3}, aTimeouts)
    End Sub

    ' A "Booking Added" e-mail template goes to the booking's customer by the Outlook route
    ' (preference 661 empty): an .eml in the e-mail folder with the template's subject.
    <Fact>
    Public Sub BookingAddedSendsItsEmailTemplate()
        TestDb.pr_connect_fresh()
        preferences.pr_read_prefs()
        Dim iBk As Integer = fn_booking(Today.AddDays(7), Today.AddDays(9))
        common.fn_sql_write("insert into tblemail (email_subject, email_body, email_html) values ('Thank you for booking', 'See you soon', 'N')")
        common.fn_sql_write("insert into tblemailtemplate (et_name, et_desc, et_email_no, et_locations, et_triggers, et_bktype) values ('Thanks', 'Thanks', " & CInt(fn_scalar("select max(email_no) from tblemail")) & ", '', 'a', 'B')")
        pr_pref(661, "")
        Dim sFolder As String = common.fn_folder("email")
        Dim aBefore As String() = IO.Directory.GetFiles(sFolder, "*.eml")
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         reports.pr_auto_email("Booking Modified", iBk, 0)
                         Assert.Equal(aBefore.Length, IO.Directory.GetFiles(sFolder, "*.eml").Length)
                         reports.pr_auto_email("Booking Added", iBk, 0)
                     End Sub)
        Dim aNew = IO.Directory.GetFiles(sFolder, "*.eml").Except(aBefore).ToArray()
        Assert.Single(aNew)
        Dim sMail As String = IO.File.ReadAllText(aNew(0))
        Assert.Contains("ann@example.org", sMail)
        Assert.Contains("Thank you for booking", sMail)
    End Sub
End Class
