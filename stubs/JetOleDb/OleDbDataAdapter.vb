' STAND-IN for the Jet 4.0 OleDb provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), compiled into
' VALLATO from this source: the data adapter (the filling is DbDataAdapter's own) and the transaction,
' a SQLite transaction on the connection's database.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Only the parameterless constructor exists here, unlike System.Data.OleDb's adapter, which
    ''' also takes a select command, or its text with a connection.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly owner As OleDbConnection
        Friend ReadOnly sqlite As SqliteTransaction

        Friend Sub New(owner As OleDbConnection, sqlite As SqliteTransaction)
            Me.owner = owner
            Me.sqlite = sqlite
        End Sub

        ''' <summary>
        ''' Gives the owning connection even after Commit or Rollback, where System.Data.OleDb's
        ''' transaction gives Nothing once it has ended.
        ''' </summary>
        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return owner
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            sqlite.Rollback()
        End Sub
    End Class

End Namespace
