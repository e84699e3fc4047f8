' The function keys straight after a logon that reopens no screen, pressed on the display's keyboard
' (under openbox, as start.sh runs the program) with no click first.
Public Class FunctionKeyTests

    ' F2 set to Customers: after the logon the main window's first tick loads the To Do screen out of view, and F2
    ' then opens the Filing Cabinet on Customers.
    <Fact>
    Public Sub F2OpensItsScreenAfterALogonWithNoSavedScreen()
        TestDb.pr_connect_fresh()
        common.fn_sql_write("insert into tbluser (u_init, u_name, u_password, u_state, u_timeout) values ('JB', 'Jo Bloggs', '" & preferences.fn_encode_password("secret") & "', '', 0)")
        common.fn_SetSystemValue("FIRST_TIME", "N")
        common.fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) values ('gPref201', 'S', 'gPref201', '6')")
        preferences.pr_read_prefs()
        inifile.pr_ini_write("Global", "Screen", "")
        inifile.pr_ini_write("Global", "ScreenSection", "")
        Dim bToDoLoaded As Boolean, bFiling As Boolean
        Dim oDialogs As New Dialogs
        oDialogs.RunUnderWindowManager(Sub()
                                           Dim fLogon As New frmXLogon
                                           fLogon.Show()
                                           Application.DoEvents()
                                           Dim cmbInitials As Object = fLogon.Controls.Find("cmbInitials", True)(0)
                                           cmbInitials.SelectedIndex = 0
                                           fLogon.Controls.Find("txtPassword", True)(0).Text = "secret"
                                           CType(fLogon.Controls.Find("btnLogon", True)(0), Button).PerformClick()
                                           ' the main window's timer runs the start-up, which loads To Do and hides it; the window
                                           ' manager then settles
                                           bToDoLoaded = Dialogs.fn_wait(15, Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.Name = "frmXMainToDo" AndAlso Not f.InvokeRequired))
                                           Dialogs.fn_wait(2, Function() False)
                                           ' the user presses F2 on the keyboard: X gives it to the focused window
                                           Process.Start(New ProcessStartInfo("xdotool", "key F2") With {.UseShellExecute = False}).WaitForExit()
                                           bFiling = Dialogs.fn_wait(10, Function() Dialogs.fn_shown("frmXMainFiling") IsNot Nothing)
                                           Dialogs.fn_shown("frmXMainMDI")?.Hide()
                                       End Sub)
        Assert.True(bToDoLoaded)
        Assert.True(bFiling)
    End Sub
End Class
