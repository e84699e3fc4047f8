Imports System.Reflection

' A dialog shown from a work screen and closed leaves the work screen that was in front in front.
Public Class DialogActivationTests

    ' Filing Cabinet, then Check In, then Filing Cabinet again in front; About is shown and closed (under openbox, as
    ' start.sh runs the program)
    <Fact>
    Public Sub TheScreenInFrontStaysInFrontAfterADialog()
        TestDb.pr_connect_fresh()
        common.fn_SetSystemValue("FIRST_TIME", "N")
        Dim sFront As String = "", sActive As String = ""
        Dim oDialogs As New Dialogs
        oDialogs.RunUnderWindowManager(Sub()
                                           Dim f As New frmXMainMDI
                                           Dim fn_call As Action(Of String, Object()) = Sub(sName, aArgs) f.GetType().GetMethod(sName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, aArgs)
                                           f.Show()
                                           Application.DoEvents()
                                           For Each sKey As String In {"6", "3", "6"}
                                               fn_call("pr_do_functionkey", {sKey})
                                               Application.DoEvents()
                                           Next
                                           fn_call("mnuHelpAbout_ItemClick", {Nothing, Nothing})
                                           Dialogs.fn_wait(2, Function() False)
                                           sActive = f.ActiveMdiChild?.Name
                                           sFront = f.Controls.OfType(Of MdiClient)().First().Controls.Cast(Of Control)().First(Function(c) c.Visible).Name
                                           f.Hide()
                                       End Sub)
        Assert.Contains("frmXAbout", oDialogs.Forms)
        Assert.Equal({"frmXMainFiling", "frmXMainFiling"}, {sFront, sActive})
    End Sub
End Class
