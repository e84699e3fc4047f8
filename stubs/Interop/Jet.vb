' Stand-in for the Jet COM libraries (ADODB, ADOX, JRO) on the program's SQLite database: the catalogue is read from
' the database itself, and compacting writes a compacted copy (VACUUM INTO).
Namespace ADODB
    Public Class Connection
        Public Property ConnectionString As String = ""
        Friend oConn As System.Data.OleDb.OleDbConnection

        Public Sub Open(Optional ByVal sConnectionString As String = "")
            If sConnectionString <> "" Then ConnectionString = sConnectionString
            oConn = New System.Data.OleDb.OleDbConnection(ConnectionString)
            oConn.Open()
        End Sub

        Public Sub Close()
            oConn.Close()
        End Sub
    End Class
End Namespace

Namespace ADOX
    Public Enum DataTypeEnum
        adInteger = 3
        adDouble = 5
        adCurrency = 6
        adDate = 7
        adBoolean = 11
        adChar = 129
        adWChar = 130
        adVarChar = 200
        adLongVarChar = 201
        adVarWChar = 202
        adLongVarWChar = 203
    End Enum

    Public Class [Property]
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class Properties
        Private dProps As New System.Collections.Generic.Dictionary(Of String, [Property])(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property Item(ByVal sName As String) As [Property]
            Get
                If Not dProps.ContainsKey(sName) Then dProps(sName) = New [Property] With {.Name = sName}
                Return dProps(sName)
            End Get
        End Property
    End Class

    Public Class Column
        Public Property Name As String
        Public Property Type As DataTypeEnum
        Public ReadOnly Property Properties As New Properties
    End Class

    Public Class Table
        Public Property Name As String
        Public Property Type As String = "TABLE"
        Public ReadOnly Property Columns As New System.Collections.Generic.List(Of Column)
    End Class

    Public Class Catalog
        Private oConnection As ADODB.Connection

        Public Property ActiveConnection As Object
            Get
                Return oConnection
            End Get
            Set(ByVal value As Object)
                oConnection = value
            End Set
        End Property

        ' The tables and their columns, with each declared column type mapped to its ADO data type.
        Public ReadOnly Property Tables As System.Collections.Generic.List(Of Table)
            Get
                Dim lTables As New System.Collections.Generic.List(Of Table)
                Dim sSql As String = "select m.name, p.name, p.type from sqlite_master m join pragma_table_info(m.name) p where m.type = 'table'"
                Using oCmd As New System.Data.OleDb.OleDbCommand(sSql, oConnection.oConn)
                    Using oRead As System.Data.OleDb.OleDbDataReader = oCmd.ExecuteReader()
                        While oRead.Read()
                            Dim sTable As String = CStr(oRead(0))
                            Dim oTable As Table = lTables.Find(Function(t) t.Name = sTable)
                            If oTable Is Nothing Then
                                oTable = New Table With {.Name = sTable}
                                lTables.Add(oTable)
                            End If
                            oTable.Columns.Add(New Column With {.Name = CStr(oRead(1)), .Type = fn_ado_type(CStr(oRead(2)))})
                        End While
                    End Using
                End Using
                Return lTables
            End Get
        End Property

        Private Shared Function fn_ado_type(ByVal sDeclared As String) As DataTypeEnum
            Select Case True
                Case sDeclared Like "*[Mm][Ee][Mm][Oo]*", sDeclared Like "*[Ll][Oo][Nn][Gg][Tt][Ee][Xx][Tt]*"
                    Return DataTypeEnum.adLongVarWChar
                Case sDeclared Like "*[Cc][Hh][Aa][Rr]*", sDeclared Like "*[Tt][Ee][Xx][Tt]*"
                    Return DataTypeEnum.adVarWChar
                Case sDeclared Like "*[Dd][Aa][Tt][Ee]*"
                    Return DataTypeEnum.adDate
                Case sDeclared Like "*[Bb][Ii][Tt]*", sDeclared Like "*[Yy][Ee][Ss]*", sDeclared Like "*[Bb][Oo][Oo][Ll]*"
                    Return DataTypeEnum.adBoolean
                Case sDeclared Like "*[Dd][Oo][Uu][Bb][Ll][Ee]*", sDeclared Like "*[Ff][Ll][Oo][Aa][Tt]*", sDeclared Like "*[Rr][Ee][Aa][Ll]*"
                    Return DataTypeEnum.adDouble
                Case sDeclared Like "*[Cc][Uu][Rr][Rr]*", sDeclared Like "*[Mm][Oo][Nn][Ee][Yy]*"
                    Return DataTypeEnum.adCurrency
                Case Else
                    Return DataTypeEnum.adInteger
            End Select
        End Function
    End Class
End Namespace

Namespace JRO
    Public Class JetEngine
        ' Writes a compacted copy of the source database to the target's file.
        Public Sub CompactDatabase(ByVal sSourceConnection As String, ByVal sDestConnection As String)
            Dim sTarget As String = New System.Data.Common.DbConnectionStringBuilder() With {.ConnectionString = sDestConnection}("Data Source").ToString.Replace("\", "/")
            If IO.File.Exists(sTarget) Then Throw New IO.IOException("Database already exists: " & sTarget)
            Using oConn As New System.Data.OleDb.OleDbConnection(sSourceConnection)
                oConn.Open()
                Using oCmd As New System.Data.OleDb.OleDbCommand("VACUUM INTO ?", oConn)
                    oCmd.Parameters.AddWithValue("target", sTarget)
                    oCmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class
End Namespace
