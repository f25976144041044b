' STAND-IN: System.Data.OleDb for machines without OleDb and the Access (Jet) engine, such as Linux under Mono.
' Compiled into the program only when not building on Windows (see the .vbproj); the work is handed to SQLite through
' Mono.Data.Sqlite. This file: OleDbConnection. The connection string's Data Source names the database file (an SQLite
' file here); the Provider part and any other keys are ignored. As with Access, a missing file is an error, not a new file,
' and text compares without regard to case.

Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits Common.DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection
        Private ReadOnly _readers As New List(Of OleDbDataReader)

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(TextComparison))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                If _inner IsNot Nothing Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New Common.DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim file As Object = Nothing
                If builder.TryGetValue("Data Source", file) Then Return CStr(file)
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return If(_inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Friend ReadOnly Property Inner() As SqliteConnection
            Get
                If _inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
                Return _inner
            End Get
        End Property

        Public Overrides Sub Open()
            If _inner IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = Me.DataSource
            builder.FailIfMissing = True
            ' The rollback journal is kept, not made and deleted at each write: Mono gives a folder's last change for its
            ' creation time, which the trial counts from, and the data file lies in the working folder here.
            builder.JournalMode = SQLiteJournalModeEnum.Persist
            Dim connection As New SqliteConnection(builder.ConnectionString)
            connection.Open()
            _inner = connection
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _inner Is Nothing Then Return
            For Each reader As OleDbDataReader In _readers.ToArray()
                reader.Close()
            Next
            _inner.Dispose()
            _inner = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Friend Sub ReaderOpened(ByVal reader As OleDbDataReader)
            _readers.Add(reader)
        End Sub

        Friend Sub ReaderClosed(ByVal reader As OleDbDataReader)
            _readers.Remove(reader)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ' SQLite's default comparison of text (BINARY), in the program's connections: ignoring case, as Access compares text.
    <SqliteFunction(Name:="BINARY", FuncType:=FunctionType.Collation)>
    Friend NotInheritable Class TextComparison
        Inherits SqliteFunction

        Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
            Return String.Compare(param1, param2, StringComparison.OrdinalIgnoreCase)
        End Function

    End Class

End Namespace
