' Stands in for System.Data.OleDb.OleDbDataReader: the rows of one SQLite query, read at once, as values of Jet's CLR types.
Namespace System.Data.OleDb

    Public Class OleDbDataReader
        Inherits Common.DbDataReader

        Private ReadOnly aNames() As String
        Private ReadOnly aTypes() As Type
        Private ReadOnly dicOrdinal As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly lstRows As New List(Of Object())
        Private iRow As Integer = -1
        Private bClosed As Boolean = False

        ' the rows are read at once, so several readers may be open on one connection, with writes in between
        Friend Sub New(ByVal cmd As Mono.Data.Sqlite.SqliteCommand, ByVal lstTypes As List(Of JetSql.ColType))
            Using rdr As Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader
                Dim n As Integer = rdr.FieldCount
                ReDim aNames(n - 1)
                ReDim aTypes(n - 1)
                For i As Integer = 0 To n - 1
                    aNames(i) = rdr.GetName(i)
                    If Not dicOrdinal.ContainsKey(aNames(i)) Then dicOrdinal.Add(aNames(i), i)
                    ' the declared type of the column, else the type Jet gives the expression
                    aTypes(i) = JetSql.fn_decl_type(rdr.GetDataTypeName(i))
                    If aTypes(i) Is Nothing AndAlso lstTypes IsNot Nothing Then
                        Dim sName As String = aNames(i)
                        Dim ct As JetSql.ColType = lstTypes.FirstOrDefault(Function(x) String.Equals(x.Name, sName, StringComparison.OrdinalIgnoreCase))
                        If ct Is Nothing AndAlso lstTypes.Count = n Then ct = lstTypes(i)
                        If ct IsNot Nothing Then aTypes(i) = ct.Ty
                    End If
                Next
                While rdr.Read
                    Dim a(n - 1) As Object
                    For i As Integer = 0 To n - 1
                        Try
                            a(i) = rdr.GetValue(i)
                        Catch ex As Exception
                            ' text that does not fit the declared type (SQLite stores it all the same)
                            a(i) = rdr.GetString(i)
                        End Try
                    Next
                    lstRows.Add(a)
                End While
            End Using
            For i As Integer = 0 To aTypes.Length - 1
                If aTypes(i) Is Nothing Then aTypes(i) = fn_value_type(i)
                For Each a As Object() In lstRows
                    a(i) = fn_convert(a(i), aTypes(i))
                Next
            Next
        End Sub

        ' a column of no known type takes the type of its values
        Private Function fn_value_type(ByVal i As Integer) As Type
            Dim ty As Type = Nothing
            Dim bDates As Boolean = True
            For Each a As Object() In lstRows
                Dim v As Object = a(i)
                If TypeOf v Is DBNull Then Continue For
                If TypeOf v Is Long Then
                    If ty Is Nothing OrElse ty Is GetType(Integer) Then ty = If(CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue, GetType(Double), GetType(Integer))
                ElseIf TypeOf v Is Double Then
                    If ty Is Nothing OrElse ty Is GetType(Integer) Then ty = GetType(Double)
                ElseIf TypeOf v Is String Then
                    ty = GetType(String)
                    bDates = bDates AndAlso JetFunctions.fn_is_date_text(v)
                ElseIf ty Is Nothing Then
                    ty = v.GetType
                End If
            Next
            If ty Is Nothing Then Return GetType(String)
            If ty Is GetType(String) AndAlso bDates Then Return GetType(DateTime)
            Return ty
        End Function

        Private Function fn_convert(ByVal v As Object, ByVal ty As Type) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If v.GetType Is ty Then
                If ty Is GetType(Decimal) Then Return Math.Round(CDec(v), 4)
                Return v
            End If
            Try
                If ty Is GetType(String) Then Return If(TypeOf v Is DateTime, CStr(v), JetFunctions.fn_str(v))
                If ty Is GetType(DateTime) Then
                    If TypeOf v Is String AndAlso CStr(v) = "" Then Return DBNull.Value
                    Dim o As Object = JetFunctions.fn_date(v)
                    Return If(o Is Nothing, v, o)
                End If
                If TypeOf v Is String AndAlso CStr(v) = "" Then Return DBNull.Value
                If TypeOf v Is String AndAlso Not IsNumeric(v) Then Return v
                If ty Is GetType(Integer) Then Return CInt(v)
                If ty Is GetType(Decimal) Then Return Math.Round(CDec(v), 4)
                If ty Is GetType(Double) Then Return CDbl(v)
                If ty Is GetType(Boolean) Then Return CDbl(v) <> 0
            Catch ex As Exception
            End Try
            Return v
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return aNames.Length
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return lstRows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return bClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return -1
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            If bClosed Then Throw New InvalidOperationException("Invalid attempt to call Read when reader is closed.")
            iRow += 1
            Return iRow < lstRows.Count
        End Function

        Public Overrides Function NextResult() As Boolean
            Return False
        End Function

        Public Overrides Sub Close()
            bClosed = True
        End Sub

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return aNames(ordinal)
        End Function

        ' Jet finds columns whatever the case of their names
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Dim i As Integer
            If dicOrdinal.TryGetValue(name, i) Then Return i
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return aTypes(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return aTypes(ordinal).Name
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If iRow < 0 OrElse iRow >= lstRows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return lstRows(iRow)(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, aNames.Length)
            Array.Copy(lstRows(iRow), values, n)
            Return n
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim a() As Byte = CType(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return a.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, a.Length - dataOffset)))
            Array.Copy(a, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim a() As Char = CStr(GetValue(ordinal)).ToCharArray
            If buffer Is Nothing Then Return a.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, a.Length - dataOffset)))
            Array.Copy(a, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New Common.DbEnumerator(Me)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim dt As New DataTable("SchemaTable")
            dt.Columns.Add("ColumnName", GetType(String))
            dt.Columns.Add("ColumnOrdinal", GetType(Integer))
            dt.Columns.Add("ColumnSize", GetType(Integer))
            dt.Columns.Add("DataType", GetType(Type))
            dt.Columns.Add("AllowDBNull", GetType(Boolean))
            For i As Integer = 0 To aNames.Length - 1
                dt.Rows.Add(aNames(i), i, -1, aTypes(i), True)
            Next
            Return dt
        End Function

    End Class

End Namespace
