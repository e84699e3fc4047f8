' Stands in for SQL Server's own statements on the SQLOLEDB path: databases are SQLite files in the connection's server folder.
Namespace System.Data.OleDb

    Friend Module SqlServer

        Private Function fn_name(ByVal nd As JetSql.Node) As String
            Dim s As String = JetSql.fn_unbracket(nd.T)
            Return s.Substring(s.LastIndexOf("."c) + 1)
        End Function

        Private Function fn_run(ByVal oConn As OleDbConnection, ByVal sSql As String, ByVal ParamArray aValues() As Object) As OleDbDataReader
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sSql, oConn.cn)
                For Each v As Object In aValues
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = v})
                Next
                Return New OleDbDataReader(cmd, Nothing)
            End Using
        End Function

        ' runs sSql when it is one of SQL Server's own statements; returns False when it is not
        Function fn_statement(ByVal oConn As OleDbConnection, ByVal sSql As String, ByRef rdr As OleDbDataReader) As Boolean
            Dim lst As List(Of JetSql.Node) = JetSql.fn_parse(sSql)
            If lst.Count = 0 Then Return False
            Dim sFirst As String = lst(0).T.ToLowerInvariant
            Dim sSecond As String = If(lst.Count > 1, lst(1).T.ToLowerInvariant, "")
            Dim sUpper As String = sSql.ToUpperInvariant
            ' server settings: nothing to do
            If sFirst = "exec" OrElse sFirst = "execute" OrElse sFirst = "reconfigure" OrElse (sFirst = "alter" AndAlso sSecond = "database") Then Return True
            If sSecond = "database" AndAlso lst.Count > 2 Then
                Dim sFile As String = OleDbConnection.fn_server_file(oConn.sServer, fn_name(lst(2)))
                Select Case sFirst
                    Case "create"
                        If IO.File.Exists(sFile) Then Throw New InvalidOperationException("Database '" & fn_name(lst(2)) & "' already exists. Choose a different database name.")
                        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & sFile & ";Version=3")
                            cn.Open()
                            JetSql.fn_exec(cn, "PRAGMA user_version=1")
                        End Using
                    Case "drop"
                        If Not IO.File.Exists(sFile) Then Throw New InvalidOperationException("Cannot drop the database '" & fn_name(lst(2)) & "', because it does not exist or you do not have permission.")
                        For Each sPart As String In {"", "-wal", "-shm"}
                            If IO.File.Exists(sFile & sPart) Then IO.File.Delete(sFile & sPart)
                        Next
                    Case "restore"
                        ' restore ... from disk='<file>' [with replace, move ...]: the backup file becomes the database
                        Dim iDisk As Integer = lst.FindIndex(Function(x) x.IsWord("disk"))
                        IO.File.Copy(lst(iDisk + 2).T.Replace("\"c, IO.Path.DirectorySeparatorChar), sFile, True)
                    Case "backup"
                        ' backup ... to disk='<file>': a whole copy of the database
                        Dim iDisk As Integer = lst.FindIndex(Function(x) x.IsWord("disk"))
                        IO.File.Copy(sFile, lst(iDisk + 2).T.Replace("\"c, IO.Path.DirectorySeparatorChar), True)
                    Case Else
                        Return False
                End Select
                Return True
            End If
            ' stored procedures are kept as text, since nothing calls them
            If sUpper.StartsWith("IF EXISTS") AndAlso sUpper.Contains("DROP PROCEDURE") Then
                JetSql.fn_exec(oConn.cn, "CREATE TABLE IF NOT EXISTS sys_procedure (name TEXT COLLATE NOCASE, definition TEXT)")
                fn_run(oConn, "DELETE FROM sys_procedure WHERE name = ?", fn_name(lst(lst.Count - 1)))
                Return True
            End If
            If sFirst = "create" AndAlso (sSecond = "procedure" OrElse sSecond = "proc") Then
                JetSql.fn_exec(oConn.cn, "CREATE TABLE IF NOT EXISTS sys_procedure (name TEXT COLLATE NOCASE, definition TEXT)")
                fn_run(oConn, "INSERT INTO sys_procedure (name, definition) VALUES (?, ?)", fn_name(lst(2)), sSql)
                Return True
            End If
            ' the server's catalogue: where a database's files are, and who is connected
            If sUpper.Contains("SYS.MASTER_FILES") Then
                Dim iName As Integer = lst.FindIndex(Function(x) x.IsWord("name"))
                Dim sName As String = lst(iName + 2).T
                Dim bLog As Boolean = sName.EndsWith("_log", StringComparison.OrdinalIgnoreCase)
                Dim sFile As String = OleDbConnection.fn_server_file(oConn.sServer, If(bLog, sName.Substring(0, sName.Length - 4), sName))
                If Not IO.File.Exists(sFile) Then
                    rdr = fn_run(oConn, "SELECT ? AS name, ? AS physical_name WHERE 0 = 1", sName, sFile)
                Else
                    rdr = fn_run(oConn, "SELECT ? AS name, ? AS physical_name", sName, If(bLog, IO.Path.ChangeExtension(sFile, ".ldf"), sFile))
                End If
                Return True
            End If
            If sUpper.Contains("@@SERVERNAME") Then
                rdr = fn_run(oConn, "SELECT ?, ?, ?", oConn.sServer, oConn.sDatabase, Environment.UserName)
                Return True
            End If
            Return False
        End Function

    End Module

End Namespace
