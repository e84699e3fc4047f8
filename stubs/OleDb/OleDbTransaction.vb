' Stands in for System.Data.OleDb.OleDbTransaction: a transaction of the connection's SQLite database.
Namespace System.Data.OleDb

    Public Class OleDbTransaction
        Inherits Common.DbTransaction

        Private ReadOnly oConn As OleDbConnection
        Private tx As Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal oConn As OleDbConnection)
            Me.oConn = oConn
            tx = oConn.cn.BeginTransaction()
        End Sub

        Public Overrides Sub Commit()
            tx.Commit()
            If oConn.oTrans Is Me Then oConn.oTrans = Nothing
        End Sub

        Public Overrides Sub Rollback()
            tx.Rollback()
            If oConn.oTrans Is Me Then oConn.oTrans = Nothing
            ' Jet forgets the DDL it rolled back as well
            oConn.pr_schema_changed()
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
            Get
                Return oConn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return IsolationLevel.ReadCommitted
            End Get
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso tx IsNot Nothing Then tx.Dispose()
            If oConn.oTrans Is Me Then oConn.oTrans = Nothing
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
