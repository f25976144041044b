' STAND-IN: System.Data.OleDb for machines without OleDb and the Access (Jet) engine, such as Linux under Mono.
' Compiled into the program only when not building on Windows (see the .vbproj); the work is handed to SQLite through
' Mono.Data.Sqlite. This file: OleDbCommand. The SQL text is run as it is, except the parameter marks: as with OleDb,
' parameters bind by position, whether the SQL says ? or @name (Jet takes an unknown @name for a parameter).

Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits Common.DbCommand

        Private _commandText As String = ""
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _commandTimeout As Integer = 30
        Private _commandType As CommandType = CommandType.Text
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private _designTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _commandTimeout
            End Get
            Set(ByVal value As Integer)
                ' A negative timeout is stored as given in this stub. OleDb's CommandTimeout
                ' throws ArgumentException for it.
                _commandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As CommandType)
                ' The type is kept but never read here: NewInnerCommand runs the text as SQL even
                ' for StoredProcedure or TableDirect. OleDb would call a procedure or open a table
                ' for those.
                _commandType = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As Common.DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Common.DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As Common.DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As Common.DbTransaction)
                _transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(ByVal value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Empty in this stub, so a running statement is not stopped. OleDb's Cancel asks the
        ''' provider to stop it.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Empty in this stub, so it does not throw on a closed connection as OleDb's Prepare does.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Using inner As SqliteCommand = NewInnerCommand()
                Return inner.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader()
                If reader.FieldCount > 0 AndAlso reader.Read() Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim inner As SqliteCommand = NewInnerCommand()
            Try
                Return New OleDbDataReader(_connection, inner, inner.ExecuteReader(), (behavior And CommandBehavior.CloseConnection) <> 0)
            Catch
                inner.Dispose()
                Throw
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Common.DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' The SQLite command for one execution: the SQL with its parameter marks numbered, and the values of the
        ' parameters taken in order.
        Private Function NewInnerCommand() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim count As Integer
            Dim sql As String = NumberParameterMarks(_commandText, count)
            If count > _parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim inner As SqliteCommand = _connection.Inner.CreateCommand()
            inner.CommandText = sql
            inner.CommandTimeout = _commandTimeout
            ' The transaction is used without checking it against the connection. OleDb throws
            ' when a connection in a pending transaction runs a command without that transaction.
            If _transaction IsNot Nothing Then inner.Transaction = _transaction.Inner
            For index As Integer = 0 To count - 1
                Dim parameter As SqliteParameter = inner.CreateParameter()
                parameter.ParameterName = "@p" & index
                parameter.Value = ValueForSqlite(_parameters(index).Value)
                inner.Parameters.Add(parameter)
            Next
            Return inner
        End Function

        ' Each ? becomes the next parameter; so does each new @name, and a repeated @name is the same parameter again.
        ' Text inside '...', "...", [...] and `...` is left as it is.
        Private Shared Function NumberParameterMarks(ByVal sql As String, ByRef count As Integer) As String
            Dim result As New Text.StringBuilder(sql.Length + 16)
            Dim names As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            count = 0
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c OrElse c = """"c OrElse c = "`"c OrElse c = "["c Then
                    Dim closing As Integer = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                    If closing < 0 Then closing = sql.Length - 1
                    result.Append(sql, i, closing - i + 1)
                    i = closing + 1
                ElseIf c = "?"c Then
                    result.Append("@p").Append(count)
                    count += 1
                    i += 1
                ElseIf c = "@"c AndAlso i + 1 < sql.Length AndAlso (Char.IsLetter(sql(i + 1)) OrElse sql(i + 1) = "_"c) Then
                    Dim j As Integer = i + 1
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    End While
                    Dim name As String = sql.Substring(i, j - i)
                    Dim index As Integer
                    If Not names.TryGetValue(name, index) Then
                        index = count
                        names.Add(name, index)
                        count += 1
                    End If
                    result.Append("@p").Append(index)
                    i = j
                Else
                    result.Append(c)
                    i += 1
                End If
            End While
            Return result.ToString()
        End Function

        ' Dates are stored as text that sorts and compares as dates (yyyy-MM-dd HH:mm:ss, Access keeps whole seconds);
        ' OleDbDataReader reads them back as DateTime. SQLite has no decimal or single type: those go as Double.
        Private Shared Function ValueForSqlite(ByVal value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            If TypeOf value Is Decimal OrElse TypeOf value Is Single Then Return Convert.ToDouble(value)
            Return value
        End Function

    End Class

End Namespace
