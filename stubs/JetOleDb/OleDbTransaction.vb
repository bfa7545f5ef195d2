' Stand-in for System.Data.OleDb.OleDbTransaction, on a SQLite transaction.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    ''' <summary>
    ''' Disposing this stub leaves the SQLite transaction open and CurrentTransaction set, while
    ''' System.Data.OleDb rolls back an uncommitted transaction.
    ''' </summary>
    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _level As IsolationLevel
        Friend Inner As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction, level As IsolationLevel)
            _connection = connection
            Me.Inner = inner
            _level = level
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _level
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
            _connection.CurrentTransaction = Nothing
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
            _connection.CurrentTransaction = Nothing
        End Sub

    End Class

End Namespace
