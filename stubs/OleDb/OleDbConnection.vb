' Stands in for System.Data.OleDb.OleDbConnection: a Jet connection string opens its .mdb file as an SQLite database through Mono.Data.Sqlite.
Namespace System.Data.OleDb

    Public Class OleDbConnection
        Inherits Common.DbConnection

        Private sConnectionString As String = ""
        Friend cn As Mono.Data.Sqlite.SqliteConnection
        Friend oTrans As OleDbTransaction
        ' @@identity: the last counter value this connection made
        Friend iIdentity As Long = 0
        ' SQL Server (Provider=SQLOLEDB, or a .udl file naming it): its databases are SQLite files in a folder of this stand-in's own
        Friend bServer As Boolean = False
        Friend sServer As String = ""
        Friend sDatabase As String = ""

        Friend Shared Function fn_server_file(ByVal sServer As String, ByVal sDatabase As String) As String
            Dim sDir As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "data", "sqlserver", fn_file_name(sServer)))
            IO.Directory.CreateDirectory(sDir)
            Return IO.Path.Combine(sDir, fn_file_name(sDatabase) & ".mdf")
        End Function

        Private Shared Function fn_file_name(ByVal s As String) As String
            For Each c As Char In IO.Path.GetInvalidFileNameChars.Concat({"\"c, ":"c})
                s = s.Replace(c, "_"c)
            Next
            Return If(s = "", "default", s)
        End Function

        ' column name -> declared type, and the tables with a counter, read from the database when needed
        Private dicColumns As Dictionary(Of String, String)
        Private dicCounter As HashSet(Of String)

        Shared Sub New()
            JetFunctions.pr_register()
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal sConnectionString As String)
            Me.sConnectionString = sConnectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return sConnectionString
            End Get
            Set(ByVal value As String)
                sConnectionString = If(value, "")
            End Set
        End Property

        Private Function fn_setting(ByVal sKey As String) As String
            Return fn_setting(sKey, sConnectionString)
        End Function

        Private Shared Function fn_setting(ByVal sKey As String, ByVal sFrom As String) As String
            For Each sPart As String In sFrom.Split(";"c)
                Dim i As Integer = sPart.IndexOf("="c)
                If i > 0 AndAlso String.Equals(sPart.Substring(0, i).Trim, sKey, StringComparison.OrdinalIgnoreCase) Then Return sPart.Substring(i + 1).Trim
            Next
            Return ""
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return fn_setting("Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return cn.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(cn IsNot Nothing, ConnectionState.Open, ConnectionState.Closed)
            End Get
        End Property

        Public Overrides Sub Open()
            Dim sFile As String = fn_setting("Data Source").Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim sSettings As String = sConnectionString
            ' a .udl file holds its connection string on its last line
            If fn_setting("FILE NAME") <> "" Then
                sSettings = IO.File.ReadAllLines(fn_setting("FILE NAME").Replace("\"c, IO.Path.DirectorySeparatorChar)).Last(Function(x) x.Trim <> "" AndAlso Not x.StartsWith(";") AndAlso Not x.StartsWith("["))
            End If
            bServer = fn_setting("Provider", sSettings).ToUpperInvariant.StartsWith("SQL")
            If bServer Then
                sServer = fn_setting("Server", sSettings)
                If sServer = "" Then sServer = fn_setting("Data Source", sSettings)
                sDatabase = fn_setting("Database", sSettings)
                If sDatabase = "" Then sDatabase = fn_setting("Initial Catalog", sSettings)
                If sDatabase = "" Then sDatabase = "master"
                sFile = fn_server_file(sServer, sDatabase)
                If Not IO.File.Exists(sFile) AndAlso Not sDatabase.Equals("master", StringComparison.OrdinalIgnoreCase) Then Throw New InvalidOperationException("Cannot open database """ & sDatabase & """ requested by the login. The login failed.")
            ElseIf Not IO.File.Exists(sFile) Then
                Throw New InvalidOperationException("Could not find file '" & fn_setting("Data Source") & "'.")
            End If
            ' WAL and a busy timeout: a second connection (another thread) reads beside the first and waits for its writes
            cn = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & sFile & ";Version=3;Journal Mode=WAL;Default Timeout=30")
            cn.Open()
            JetSql.fn_exec(cn, "PRAGMA busy_timeout=30000")
            ' every commit reaches the .mdb file itself, which the program's backups copy
            JetSql.fn_exec(cn, "PRAGMA wal_autocheckpoint=1")
            iIdentity = 0
        End Sub

        Public Overrides Sub Close()
            If cn Is Nothing Then Return
            cn.Close()
            cn = Nothing
            oTrans = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            oTrans = New OleDbTransaction(Me)
            Return oTrans
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            Return BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ' the declared type of a column, by its name alone (the program's column names carry their table's prefix)
        Friend Function fn_column_type(ByVal sColumn As String) As String
            If dicColumns Is Nothing Then pr_read_schema()
            Dim sType As String = Nothing
            dicColumns.TryGetValue(sColumn, sType)
            Return sType
        End Function

        Friend Function fn_has_counter(ByVal sTable As String) As Boolean
            If dicColumns Is Nothing Then pr_read_schema()
            Return dicCounter.Contains(sTable)
        End Function

        Friend Sub pr_schema_changed()
            dicColumns = Nothing
        End Sub

        Private Sub pr_read_schema()
            Dim dic As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim hs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim lstTables As New List(Of String)
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("select name, sql from sqlite_master where type='table'", cn)
                Using rdr = cmd.ExecuteReader
                    While rdr.Read
                        lstTables.Add(rdr.GetString(0))
                        If Not rdr.IsDBNull(1) AndAlso rdr.GetString(1).ToUpperInvariant.Contains("AUTOINCREMENT") Then hs.Add(rdr.GetString(0))
                    End While
                End Using
                For Each sTable As String In lstTables
                    cmd.CommandText = "pragma table_info(""" & sTable & """)"
                    Using rdr = cmd.ExecuteReader
                        While rdr.Read
                            If Not dic.ContainsKey(rdr.GetString(1)) Then dic.Add(rdr.GetString(1), rdr.GetString(2))
                        End While
                    End Using
                Next
            End Using
            dicCounter = hs
            dicColumns = dic
        End Sub

    End Class

End Namespace
