' The stand-in's popups and bottom bars as a user meets them (those of Date Ranges in RatesRightsAndLayoutTests).
Public Class RecentDatabaseListTests

    ' Delete on a database picked in the Connect screen's "Previously Connected ..." list asks, removes it, and
    ' the list the screen saves leaves it out. The key goes where the X server hands it: to the window with the focus.
    <Fact>
    Public Sub Delete_in_the_recent_list_forgets_that_database()
        inifile.pr_ini_write("frmXDatabase", "lastDB0", "first.mdb")
        inifile.pr_ini_write("frmXDatabase", "lastDB1", "second.mdb")
        inifile.pr_ini_write("frmXDatabase", "autoConnect", "")
        Dim oDialogs As New Dialogs
        Try
            oDialogs.Run(Sub()
                             Dim f As New frmXDatabase
                             f.Show()
                             Application.DoEvents()
                             f.popPrevious.ShowPopup()
                             f.lstDatabase.SelectedIndex = 1
                             Dim a As Reflection.Assembly = GetType(Control).Assembly
                             Dim tX As Type = a.GetType("System.Windows.Forms.XplatUI"), tMsg As Type = a.GetType("System.Windows.Forms.Msg")
                             Dim bf As Reflection.BindingFlags = Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic
                             Dim hFocus As Object = tX.GetMethod("GetFocus", bf).Invoke(Nothing, Nothing)
                             tX.GetMethod("PostMessage", bf, Nothing, {GetType(IntPtr), tMsg, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {hFocus, [Enum].ToObject(tMsg, &H100), New IntPtr(Keys.Delete), IntPtr.Zero})
                             Application.DoEvents()
                             f.GetType().GetMethod("pr_save_database_list", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, Nothing)
                             ' the handlers the screen's Load gave the process
                             RemoveHandler Application.ThreadException, CType([Delegate].CreateDelegate(GetType(Threading.ThreadExceptionEventHandler), GetType(frmXDatabase), "Application_ThreadException"), Threading.ThreadExceptionEventHandler)
                             RemoveHandler AppDomain.CurrentDomain.UnhandledException, CType([Delegate].CreateDelegate(GetType(UnhandledExceptionEventHandler), f, "MyHandler"), UnhandledExceptionEventHandler)
                             f.Close()
                         End Sub)
        Finally
            common.gRestricted = False
        End Try
        Assert.Contains("Do you want to remove this item from the list?" & vbCrLf & "Don't worry, this will not delete the database.", oDialogs.Texts)
        Assert.Equal("first.mdb", inifile.fn_ini_read("frmXDatabase", "lastDB0"))
        Assert.Equal("", inifile.fn_ini_read("frmXDatabase", "lastDB1"))
    End Sub

    ' a click at the middle of the place where the form's bar draws that link, as the user gives it
    Friend Shared Sub pr_click_drawn(ByVal c As Control, ByVal sCaption As String)
        For Each k As Control In c.Controls
            If TypeOf k Is ToolStrip Then
                Dim ts As ToolStrip = CType(k, ToolStrip)
                For Each it As ToolStripItem In ts.Items
                    If it.Text = sCaption Then ts.GetItemAt(it.Bounds.X + it.Bounds.Width \ 2, it.Bounds.Y + it.Bounds.Height \ 2).PerformClick()
                Next
            Else
                pr_click_drawn(k, sCaption)
            End If
        Next
    End Sub
End Class
