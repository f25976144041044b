' STAND-IN: System.Data.OleDb for machines without OleDb and the Access (Jet) engine, such as Linux under Mono.
' Compiled into the program only when not building on Windows (see the .vbproj); the work is handed to SQLite through
' Mono.Data.Sqlite. This file: OleDbTransaction, what OleDbConnection.BeginTransaction hands out (an SQLite transaction).

Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbTransaction
        Inherits Common.DbTransaction

        Private _connection As OleDbConnection
        Private ReadOnly _inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            _connection = connection
            _inner = inner
        End Sub

        Friend ReadOnly Property Inner() As SqliteTransaction
            Get
                Return _inner
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As Common.DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return _inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            _inner.Commit()
            _connection = Nothing
        End Sub

        Public Overrides Sub Rollback()
            _inner.Rollback()
            _connection = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
