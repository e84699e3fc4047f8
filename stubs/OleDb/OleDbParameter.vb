' Stands in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType: values bound by position to the SQLite statement.
Namespace System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Date] = 7
        DBDate = 133
        LongVarBinary = 205
    End Enum

    Public Class OleDbParameter
        Inherits Common.DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
            Me.Direction = direction
            SourceColumn = srcColumn
            SourceVersion = srcVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType
        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly lst As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            lst.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal name As String, ByVal dataType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType, 0))
        End Function

        Public Overloads Function Add(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType, size))
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return lst(index)
            End Get
            Set(ByVal value As OleDbParameter)
                lst(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal name As String) As OleDbParameter
            Get
                Return lst(IndexOf(name))
            End Get
            Set(ByVal value As OleDbParameter)
                lst(IndexOf(name)) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            lst.Add(CType(value, OleDbParameter))
            Return lst.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As OleDbParameter In values
                lst.Add(p)
            Next
        End Sub

        Public Overrides Sub Clear()
            lst.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return lst.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(lst, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return lst.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return lst.GetEnumerator
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As Common.DbParameter
            Return lst(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As Common.DbParameter
            Return lst(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return lst.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return lst.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            lst.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            lst.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            lst.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            lst.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Common.DbParameter)
            lst(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Common.DbParameter)
            lst(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return lst
            End Get
        End Property

    End Class

End Namespace
