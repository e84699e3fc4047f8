' Stands in for System.Data.OleDb.OleDbDataAdapter: fills DataTables and DataSets from an OleDbCommand's reader.
Namespace System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter
        Implements IDbDataAdapter

        Private oSelect As OleDbCommand
        Private oInsert As OleDbCommand
        Private oUpdate As OleDbCommand
        Private oDelete As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            oSelect = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            oSelect = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return oSelect
            End Get
            Set(ByVal value As OleDbCommand)
                oSelect = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return oInsert
            End Get
            Set(ByVal value As OleDbCommand)
                oInsert = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return oUpdate
            End Get
            Set(ByVal value As OleDbCommand)
                oUpdate = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return oDelete
            End Get
            Set(ByVal value As OleDbCommand)
                oDelete = value
            End Set
        End Property

        Private Property IDbDataAdapter_SelectCommand As IDbCommand Implements IDbDataAdapter.SelectCommand
            Get
                Return oSelect
            End Get
            Set(ByVal value As IDbCommand)
                oSelect = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDataAdapter_InsertCommand As IDbCommand Implements IDbDataAdapter.InsertCommand
            Get
                Return oInsert
            End Get
            Set(ByVal value As IDbCommand)
                oInsert = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDataAdapter_UpdateCommand As IDbCommand Implements IDbDataAdapter.UpdateCommand
            Get
                Return oUpdate
            End Get
            Set(ByVal value As IDbCommand)
                oUpdate = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDataAdapter_DeleteCommand As IDbCommand Implements IDbDataAdapter.DeleteCommand
            Get
                Return oDelete
            End Get
            Set(ByVal value As IDbCommand)
                oDelete = CType(value, OleDbCommand)
            End Set
        End Property

    End Class

End Namespace
