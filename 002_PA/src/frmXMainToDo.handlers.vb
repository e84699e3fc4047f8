Namespace PA
Partial Public Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Tasks"

    ''' <summary>
    ''' Writes the tasks added, changed or removed in the scheduler back to tblscheduletask, row by
    ''' row of the bound table, and keeps the numbers the database gives new tasks.
    ''' </summary>
    Private Sub pr_save_tasks()
        Dim tbl As DataTable
        Dim oCmd As OleDb.OleDbCommand
        Dim sCols As String
        Dim sMarks As String

        If dataSetTask Is Nothing Then Exit Sub
        tbl = dataSetTask.Tables(0)
        If gConn.State <> ConnectionState.Open Then gConn.Open()

        For Each row As DataRow In tbl.Rows
            Select Case row.RowState
                Case DataRowState.Added, DataRowState.Modified
                    oCmd = New OleDb.OleDbCommand()
                    oCmd.Connection = gConn
                    sCols = ""
                    sMarks = ""
                    For Each col As DataColumn In tbl.Columns
                        If col.ColumnName <> "schtask_no" Then
                            If row.RowState = DataRowState.Added Then
                                sCols &= IIf(sCols = "", "", ", ") & col.ColumnName
                                sMarks &= IIf(sMarks = "", "?", ", ?")
                            Else
                                sCols &= IIf(sCols = "", "", ", ") & col.ColumnName & "=?"
                            End If
                            oCmd.Parameters.AddWithValue("p" & oCmd.Parameters.Count, row(col))
                        End If
                    Next
                    If row.RowState = DataRowState.Added Then
                        oCmd.CommandText = "insert into tblscheduletask (" & sCols & ") values (" & sMarks & ")"
                        oCmd.ExecuteNonQuery()
                        oCmd = New OleDb.OleDbCommand("select @@identity", gConn)
                        row("schtask_no") = oCmd.ExecuteScalar()
                    Else
                        oCmd.CommandText = "update tblscheduletask set " & sCols & " where schtask_no=?"
                        oCmd.Parameters.AddWithValue("p" & oCmd.Parameters.Count, row("schtask_no"))
                        oCmd.ExecuteNonQuery()
                    End If
                Case DataRowState.Deleted
                    oCmd = New OleDb.OleDbCommand("delete from tblscheduletask where schtask_no=?", gConn)
                    oCmd.Parameters.AddWithValue("p0", row("schtask_no", DataRowVersion.Original))
                    oCmd.ExecuteNonQuery()
            End Select
        Next
        tbl.AcceptChanges()
        ssRows.Caption = "Tasks: " & tbl.Rows.Count
    End Sub

    Private Sub SchedulerStorage1_AppointmentChanging(sender As Object, e As DevExpress.XtraScheduler.PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentChanging
        ' A task made for a booking changes that booking's plan, so it needs the right to edit
        ' bookings.
        Dim apt As DevExpress.XtraScheduler.Appointment = e.Object
        Dim oBkNo As Object = apt.GetValue(SchedulerStorage1, "tsk_bk_no")
        If oBkNo Is Nothing OrElse IsDBNull(oBkNo) OrElse CInt(oBkNo) <= 0 Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then e.Cancel = True
    End Sub

    Private Sub SchedulerStorage1_AppointmentDeleting(sender As Object, e As DevExpress.XtraScheduler.PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentDeleting
        If MsgBox("Remove this task?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then e.Cancel = True
    End Sub

    Private Sub SchedulerStorage1_AppointmentsChanged(sender As Object, e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsChanged
        pr_save_tasks()
    End Sub

    Private Sub SchedulerStorage1_AppointmentsDeleted(sender As Object, e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsDeleted
        pr_save_tasks()
    End Sub

    Private Sub SchedulerStorage1_AppointmentsInserted(sender As Object, e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsInserted
        pr_save_tasks()
    End Sub

#End Region

#Region "Transport and services dates"

    Private Sub dtpPickup_EditValueChanged(sender As Object, e As EventArgs) Handles dtpPickup.EditValueChanged
        pr_load_todo_pickup()
    End Sub

    Private Sub dtpPickup2_EditValueChanged(sender As Object, e As EventArgs) Handles dtpPickup2.EditValueChanged
        pr_load_todo_pickup()
    End Sub

    Private Sub dtpServices_EditValueChanged(sender As Object, e As EventArgs) Handles dtpServices.EditValueChanged
        pr_load_todo_services()
    End Sub

    Private Sub dtpServices2_EditValueChanged(sender As Object, e As EventArgs) Handles dtpServices2.EditValueChanged
        pr_load_todo_services()
    End Sub

#End Region

End Class
End Namespace
