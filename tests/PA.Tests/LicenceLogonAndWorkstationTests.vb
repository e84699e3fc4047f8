' The start-up as the program runs it: the licence prompt, Logon, the workstation's row in
' tblsystem (connect, heartbeat, exit) and the remote close asked for from the Connections screen.
Public Class LicenceLogonAndWorkstationTests

    ' A stored unlock code that is not this machine's is refused; with no code entered at the prompt,
    ' which names the machine's serial, the program runs as the restricted version.
    <Fact>
    Public Sub LicenceRefusesAWrongCodeAndRunsRestricted()
        Dim sUnlock As String = common.fn_folder("system") & "\unlock6.txt"
        IO.File.WriteAllText(sUnlock, "123-456-789-012")
        Try
            Dim oDialogs As New Dialogs
            oDialogs.Run(Sub() common.main_pre_new())
            Assert.True(common.gRestricted)
            Assert.Equal(16, Len(common.gRegSerial))
            Assert.Contains("The unlock code is incorrect.", oDialogs.Texts)
            Assert.Contains(oDialogs.Texts, Function(s) s.Contains("Your serial number is " & common.gRegSerial & "."))
        Finally
            IO.File.Delete(sUnlock)
            common.gRestricted = False
        End Try
    End Sub

    ' Logon refuses a wrong password and, with the right one, opens the main window as that user.
    <Fact>
    Public Sub LogonAcceptsTheRightPasswordAndRefusesAWrongOne()
        TestDb.pr_connect_fresh()
        common.fn_sql_write("insert into tbluser (u_init, u_name, u_password, u_state, u_timeout) values ('JB', 'Jo Bloggs', '" & preferences.fn_encode_password("secret") & "', '', 0)")
        common.gUser = ""
        Dim bMainShown As Boolean
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         Dim f As New frmXLogon
                         f.Show()
                         Application.DoEvents()
                         Dim cmb As Object = f.Controls.Find("cmbInitials", True)(0)
                         cmb.SelectedIndex = 0
                         f.Controls.Find("txtPassword", True)(0).Text = "wrong"
                         CType(f.Controls.Find("btnLogon", True)(0), Button).PerformClick()
                         Assert.Equal("", common.gUser)
                         f.Controls.Find("txtPassword", True)(0).Text = "secret"
                         CType(f.Controls.Find("btnLogon", True)(0), Button).PerformClick()
                         Dim fMain As Form = Dialogs.fn_shown("frmXMainMDI")
                         bMainShown = fMain IsNot Nothing AndAlso fMain.Visible
                         If fMain IsNot Nothing Then fMain.Hide()
                     End Sub)
        Assert.Contains("Invalid password, access denied.", oDialogs.Texts)
        Assert.Equal("JB", common.gUser)
        Assert.Equal("Jo Bloggs", common.gUserName)
        Assert.True(bMainShown)
    End Sub

    ' Connect writes this workstation's row, the heartbeat refreshes its time and Exit removes it.
    <Fact>
    Public Sub ConnectHeartbeatAndExitKeepThisWorkstationsRow()
        TestDb.pr_connect_fresh()
        common.fn_sql_write("update tblsystem set sys_value='01/01/2020 00:00:00' where sys_description='" & common.gPAName & "'")
        common.pr_update_connection()
        Assert.NotEqual("01/01/2020 00:00:00", fn_value(common.gPAName))
        common.pr_remove_connection()
        Assert.Null(fn_value(common.gPAName))
    End Sub

    ' Shutdown on the Connections screen writes the text the other workstation's heartbeat waits for:
    ' that heartbeat removes its row.
    <Fact>
    Public Sub ConnectionsShutdownClosesTheOtherWorkstation()
        TestDb.pr_connect_fresh()
        Dim sOther As String = "PC_OTHER_____4242"
        common.fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) values ('PC_OTHER_____4242', 'S', '" & sOther & "', '" & Now.ToString & "')")
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         Dim f As New frmXConnections
                         f.Show()
                         f.GetType().GetMethod("editShutdown_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {Nothing, EventArgs.Empty})
                         f.Close()
                     End Sub)
        Assert.Contains(oDialogs.Texts, Function(s) s.StartsWith("Please click 'OK' to confirm shutdown"))
        Assert.Equal("Closing PetAdmin ...", fn_value(sOther))
        ' the other workstation's heartbeat
        Dim sMe As String = common.gPAName
        common.gPAName = sOther
        Try
            common.pr_update_connection()
        Finally
            common.gPAName = sMe
        End Try
        Assert.Null(fn_value(sOther))
        Assert.NotNull(fn_value(sMe))
    End Sub

    Private Shared Function fn_value(ByVal sDescription As String) As String
        Dim rs = common.fn_select("select sys_value from tblsystem where sys_description='" & sDescription & "'")
        Dim s As String = Nothing
        If rs.Read() Then s = CStr(rs(0))
        rs.Close()
        Return s
    End Function
End Class

''' <summary>
''' Runs a test body on its own single-threaded apartment (as WinForms needs, with its own default
''' form instances) while a timer answers the program's modal dialogs: a message box with Yes or OK,
''' an InputBox with Cancel, any other modal form by closing it. The texts shown are kept.
''' </summary>
Friend Class Dialogs
    Public ReadOnly Texts As New List(Of String)
    Public ReadOnly Forms As New List(Of String)
    Public ReadOnly Errors As New List(Of String)
    Private ReadOnly aSeen As New List(Of Form)
    Private WithEvents oTimer As Timer

    Public Sub Run(ByVal oBody As Action)
        Dim oError As Exception = Nothing
        ' an error in an event handler is kept, as the program's own handler (frmXDatabase) would show it
        Dim oHandler As New Threading.ThreadExceptionEventHandler(Sub(sender, e) Errors.Add(e.Exception.ToString()))
        Dim t As New Threading.Thread(Sub()
                                          ' the grid styles frmXDatabase's Load reads at the program's start
                                          If common.gScheme Is Nothing Then
                                              common.gScheme = New DevExpress.XtraGrid.Design.XAppearances(common.fn_folder("system") & "\DevExpress.XtraGrid.Appearances.xml")
                                              common.gGridStyle = "Pastel#1"
                                          End If
                                          ' forms earlier tests left on their ended threads would stand in for this thread's
                                          ' own (the program looks its screens up in Application.OpenForms)
                                          For Each fOld As Form In Application.OpenForms.Cast(Of Form).ToList()
                                              Try
                                                  fOld.Dispose()
                                              Catch ex As Exception
                                              End Try
                                          Next
                                          AddHandler Application.ThreadException, oHandler
                                          oTimer = New Timer With {.Interval = 150}
                                          oTimer.Start()
                                          Try
                                              oBody()
                                          Catch ex As Exception
                                              oError = ex
                                          Finally
                                              oTimer.Stop()
                                              RemoveHandler Application.ThreadException, oHandler
                                          End Try
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(2)) Then
            t.Abort()
            Throw New TimeoutException("a dialog stayed open")
        End If
        If oError IsNot Nothing Then Throw New Exception(oError.Message, oError)
    End Sub

    ' runs oBody as Run does, with openbox managing the test display's windows, as start.sh runs the program
    Public Sub RunUnderWindowManager(ByVal oBody As Action)
        Dim oWM As Process = Process.Start(New ProcessStartInfo("openbox") With {.UseShellExecute = False})
        Threading.Thread.Sleep(2000)
        Try
            Run(oBody)
        Finally
            oWM.Kill()
        End Try
    End Sub

    Private Sub oTimer_Tick(sender As Object, e As EventArgs) Handles oTimer.Tick
        Dim fTop As Form = Nothing
        For Each f As Form In Application.OpenForms
            ' only this thread's forms: forms of earlier tests' threads stay in Application.OpenForms
            If f.Visible AndAlso f.Modal AndAlso Not f.InvokeRequired Then fTop = f
        Next
        If fTop Is Nothing Then Exit Sub
        Dim fi As Reflection.FieldInfo = fTop.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If fi IsNot Nothing Then
            Texts.Add(CStr(fi.GetValue(fTop)))
            pr_click(fTop, "Yes", "OK")
        ElseIf fTop.GetType().Namespace <> "PA" AndAlso fn_controls(fTop).Exists(Function(c) TypeOf c Is TextBox) Then
            ' the InputBox
            For Each c As Control In fn_controls(fTop)
                If TypeOf c Is Label Then Texts.Add(c.Text)
            Next
            pr_click(fTop, "Cancel")
        ElseIf aSeen.Contains(fTop) Then
            ' a form is closed on the tick after it was first seen, once its Load has run
            Forms.Add(fTop.Name)
            fTop.Close()
        Else
            aSeen.Add(fTop)
        End If
    End Sub

    ' pumps the messages for up to iSecs seconds, until fDone
    Public Shared Function fn_wait(ByVal iSecs As Integer, ByVal fDone As Func(Of Boolean)) As Boolean
        Dim dUntil As Date = Now.AddSeconds(iSecs)
        Do Until fDone() OrElse Now > dUntil
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return fDone()
    End Function

    ' the shown form of that name (forms of earlier tests' threads stay in Application.OpenForms)
    Public Shared Function fn_shown(ByVal sName As String) As Form
        For Each f As Form In Application.OpenForms
            If f.Name = sName AndAlso f.Visible AndAlso Not f.InvokeRequired Then Return f
        Next
        Return Nothing
    End Function

    Private Function pr_click(ByVal f As Form, ByVal ParamArray aCaptions() As String) As Boolean
        For Each s As String In aCaptions
            For Each c As Control In fn_controls(f)
                If TypeOf c Is Button AndAlso Replace(c.Text, "&", "") = s Then
                    CType(c, Button).PerformClick()
                    Return True
                End If
            Next
        Next
        Return False
    End Function

    Private Function fn_controls(ByVal c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each cc As Control In c.Controls
            l.Add(cc)
            l.AddRange(fn_controls(cc))
        Next
        Return l
    End Function
End Class
