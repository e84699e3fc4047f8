' Stands in for System.Data.OleDb.OleDbCommand: translates the command's Jet SQL (JetSql.vb) and runs it on the connection's SQLite database.
Namespace System.Data.OleDb

    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private oConn As OleDbConnection
        Private oTrans As OleDbTransaction
        Private ReadOnly oParams As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal sSql As String)
            CommandText = sSql
        End Sub

        Public Sub New(ByVal sSql As String, ByVal oConn As OleDbConnection)
            CommandText = sSql
            Me.oConn = oConn
        End Sub

        Public Sub New(ByVal sSql As String, ByVal oConn As OleDbConnection, ByVal oTrans As OleDbTransaction)
            CommandText = sSql
            Me.oConn = oConn
            Me.oTrans = oTrans
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As OleDbConnection
            Get
                Return oConn
            End Get
            Set(ByVal value As OleDbConnection)
                oConn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return oConn
            End Get
            Set(ByVal value As Common.DbConnection)
                oConn = CType(value, OleDbConnection)
            End Set
        End Property

        ' SQLite's transactions belong to the connection, so every command runs in the open one, set here or not
        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return oTrans
            End Get
            Set(ByVal value As OleDbTransaction)
                oTrans = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction
            Get
                Return oTrans
            End Get
            Set(ByVal value As Common.DbTransaction)
                oTrans = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return oParams
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return oParams
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return fn_run(True, 0)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Return fn_run(True, 0)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Common.DbDataReader
            Return fn_run(True, 0)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim iChanges As Integer = 0
            fn_run(False, iChanges)
            Return iChanges
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim rdr As OleDbDataReader = fn_run(True, 0)
            If rdr Is Nothing OrElse Not rdr.Read Then Return Nothing
            Return rdr.GetValue(0)
        End Function

        ' a new SQLite command with the parameters' values, in order
        Private Function fn_command(ByVal sSql As String) As Mono.Data.Sqlite.SqliteCommand
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(sSql, oConn.cn)
            For Each p As OleDbParameter In oParams
                Dim v As Object = p.Value
                If v Is Nothing Then v = DBNull.Value
                If TypeOf v Is DateTime Then v = JetFunctions.fn_date_text(CDate(v))
                If TypeOf v Is Boolean Then v = If(CBool(v), -1, 0)
                If TypeOf v Is Decimal Then v = CDbl(v)
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = v})
            Next
            Return cmd
        End Function

        Private Function fn_run(ByVal bQuery As Boolean, ByRef iChanges As Integer) As OleDbDataReader
            If oConn Is Nothing OrElse oConn.cn Is Nothing Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is closed.")
            If oConn.bServer Then
                ' SQL Server's own statements (databases, configuration, procedures) do their work on the files
                Dim rdrServer As OleDbDataReader = Nothing
                If SqlServer.fn_statement(oConn, CommandText, rdrServer) Then Return rdrServer
            End If
            If JetSql.fn_ddl(oConn.cn, CommandText, oConn.bServer) Then
                oConn.pr_schema_changed()
                Return Nothing
            End If
            Dim lstTypes As New List(Of JetSql.ColType), sInto As String = ""
            Dim sSql As String = JetSql.fn_translate(CommandText, AddressOf oConn.fn_column_type, oConn.iIdentity, lstTypes, sInto, oConn.bServer)
            If sInto <> "" Then
                ' SELECT ... INTO: a new table with the Jet types of the selected columns, then its rows
                Dim rdr As OleDbDataReader
                Using cmd As Mono.Data.Sqlite.SqliteCommand = fn_command(sSql)
                    rdr = New OleDbDataReader(cmd, lstTypes)
                End Using
                Dim lstDefs As New List(Of String)
                For i As Integer = 0 To rdr.FieldCount - 1
                    lstDefs.Add("""" & rdr.GetName(i) & """ " & JetSql.fn_type_decl(rdr.GetFieldType(i)))
                Next
                JetSql.fn_exec(oConn.cn, "CREATE TABLE " & sInto & " (" & String.Join(", ", lstDefs) & ")")
                Using cmd As Mono.Data.Sqlite.SqliteCommand = fn_command("INSERT INTO " & sInto & " SELECT * FROM (" & sSql & ")")
                    iChanges = cmd.ExecuteNonQuery()
                End Using
                oConn.pr_schema_changed()
                Return Nothing
            End If
            Using cmd As Mono.Data.Sqlite.SqliteCommand = fn_command(sSql)
                If bQuery Then Return New OleDbDataReader(cmd, lstTypes)
                iChanges = cmd.ExecuteNonQuery()
            End Using
            ' @@identity follows inserts into tables with a counter
            Dim lst As List(Of JetSql.Node) = JetSql.fn_parse(CommandText)
            If lst.Count > 2 AndAlso lst(0).IsWord("insert") AndAlso lst(1).IsWord("into") AndAlso oConn.fn_has_counter(JetSql.fn_unbracket(lst(2).T)) Then
                Using cmd As New Mono.Data.Sqlite.SqliteCommand("select last_insert_rowid()", oConn.cn)
                    oConn.iIdentity = CLng(cmd.ExecuteScalar)
                End Using
            End If
            Return Nothing
        End Function

    End Class

End Namespace
