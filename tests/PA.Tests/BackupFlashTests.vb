Imports System.Reflection

' The "Backup" item the main window's timer flashes in the top bar while a backup is overdue; a double-click
' on it opens Backup/Restore.
Public Class BackupFlashTests

    ' BACKUP_HOURS set and no backup made; the flashing item is double-clicked as the mouse gives it to
    ' the bar, the timer ticking after each click
    <Fact>
    Public Sub DoubleClickOnTheFlashingBackupItemOpensBackupRestore()
        TestDb.pr_connect_fresh()
        common.fn_SetSystemValue("FIRST_TIME", "N")
        Dim oDialogs As New Dialogs
        oDialogs.Run(Sub()
                         Dim f As New frmXMainMDI
                         f.Show()
                         MainTimerTests.pr_tick(f)
                         common.gBackupHours = 1
                         common.gLastBackup = ""
                         MainTimerTests.pr_tick(f)
                         Dim ms As MenuStrip = CType(UiDriver.fn_ctl(f, "barDockControlTop"), Control).Controls.OfType(Of MenuStrip)().First()
                         Dim r As Rectangle = ms.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Backup").Bounds
                         For iClicks As Integer = 1 To 2
                             Dim e As New MouseEventArgs(MouseButtons.Left, iClicks, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
                             For Each sOn As String In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
                                 GetType(MenuStrip).GetMethod(sOn, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ms, New Object() {e})
                             Next
                             MainTimerTests.pr_tick(f)
                         Next
                         f.Hide()
                     End Sub)
        common.gBackupHours = 0
        Assert.Contains("frmXBackup", oDialogs.Forms)
    End Sub

End Class
