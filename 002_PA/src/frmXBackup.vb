Namespace PA
''' <summary>
''' Backs the database up into the backup folder (preference 106, else the program's backup folder)
''' under the names fn_encode_backupname gives, as pr_auto_backup does, and restores a chosen backup
''' over the live database. After a restore the program closes so that it starts on the restored data.
''' </summary>
Public Class frmXBackup

    Private Function fn_backup_folder() As String
        If preferences.gPrefs(106) <> "" AndAlso IO.Directory.Exists(preferences.gPrefs(106)) Then
            Return preferences.gPrefs(106)
        Else
            Return fn_folder("backup")
        End If
    End Function

    Private Sub frmXBackup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        pr_load_backups()
    End Sub

    Private Sub pr_load_backups()
        Dim sFolder As String = fn_backup_folder()
        Dim dt As New DataTable
        Dim sName As String

        dt.Columns.Add("backup_date", GetType(String))
        dt.Columns.Add("backup_file", GetType(String))
        dt.Columns.Add("backup_path", GetType(String))
        lblFolder.Text = "Backup folder: " & sFolder
        If IO.Directory.Exists(sFolder) Then
            For Each sFile As String In IO.Directory.GetFiles(sFolder, IIf(gSQLServer = "", "bup_*.mdb", "sql_*.bak"))
                sName = IO.Path.GetFileName(sFile)
                dt.Rows.Add(fn_decode_backupname(sName), sName, sFile)
            Next
        End If
        dt.DefaultView.Sort = "backup_date desc"
        gcBackups.DataSource = dt.DefaultView
    End Sub

    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        Dim sFileName As String = fn_backup_folder() & "\" & fn_encode_backupname(Date.Now(), False)
        Dim sDBname As String

        Try
            Me.Cursor = Cursors.WaitCursor
            If gSQLServer <> "" Then
                If Not gServer Then
                    MsgBox("A SQL Server backup can only be made on the server PC.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sDBname = fn_folder("temp") & "\pa_sql_backup.bak"
                If IO.File.Exists(sDBname) Then IO.File.Delete(sDBname)
                fn_sql_write("backup database " & gDBName & " to disk='" & sDBname & "'")
                IO.File.Copy(sDBname, sFileName)
            Else
                ' As the automatic backup: the live file is copied to temp and the copy compacted
                ' into the backup folder.
                sDBname = fn_folder("temp") & "\pa_backup.mdb"
                If IO.File.Exists(sDBname) Then IO.File.Delete(sDBname)
                IO.File.Copy(gDBName, sDBname)
                pr_compact_database(sDBname, gDBPassword, sFileName, gDBPassword)
            End If
            pr_log_last_backup()
            gLastBackup = Now().ToString
            Me.Cursor = Cursors.Default
            MsgBox("Database was backed up to " & sFileName, MsgBoxStyle.Information)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Backup FAILED: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        pr_load_backups()
    End Sub

    Private Sub btnRestore_Click(sender As Object, e As EventArgs) Handles btnRestore.Click
        Dim sFile As String
        Dim sDBname As String

        If viewBackups.SelectedRowsCount = 0 Then Exit Sub
        sFile = viewBackups.GetFocusedRowCellValue("backup_path")
        If MsgBox("Restore the backup of " & viewBackups.GetFocusedRowCellValue("backup_date") & " ?" & vbCrLf & vbCrLf &
                  "All changes made since then will be lost, and the program will close when the restore is finished.",
                  MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            If gSQLServer <> "" Then
                MsgBox("A SQL Server database is restored with the SQL Server tools.", MsgBoxStyle.Exclamation)
                Exit Sub
            Else
                ' The live database is kept in temp before it is replaced.
                gConn.Close()
                sDBname = fn_folder("temp") & "\pa_before_restore.mdb"
                If IO.File.Exists(sDBname) Then IO.File.Delete(sDBname)
                IO.File.Copy(gDBName, sDBname)
                IO.File.Copy(sFile, gDBName, True)
            End If
            Me.Cursor = Cursors.Default
            MsgBox("The database was restored. The program will now close.", MsgBoxStyle.Information)
            Application.Exit()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Restore FAILED: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmXBackup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub
End Class
End Namespace
