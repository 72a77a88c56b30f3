' A stand-in for System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite) for this program under Mono.
' SqlCeTransaction: a SQLite transaction begun by SqlCeConnection.BeginTransaction.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' Wraps a SqliteTransaction and passes commit, rollback, isolation level and disposal straight
    ''' to it, keeping the SqlCeConnection that began it as its Connection.
    ''' </summary>
    Public NotInheritable Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlCeConnection
        Private ReadOnly _inner As SqliteTransaction

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
            _connection = connection
            _inner = inner
        End Sub

        Friend ReadOnly Property Inner As SqliteTransaction
            Get
                Return _inner
            End Get
        End Property

        Public Shadows ReadOnly Property Connection As SqlCeConnection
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
                Return _inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            _inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            _inner.Rollback()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
