' STAND-IN: System.Data.OleDb for machines without OleDb and the Access (Jet) engine, such as Linux under Mono.
' Compiled into the program only when not building on Windows (see the .vbproj); the work is handed to SQLite through
' Mono.Data.Sqlite. This file: OleDbDataReader. Values come back with the types Access gives: whole numbers as Integer
' (Int32; SQLite gives Int64), numbers with decimals as Double (Mono.Data.Sqlite gives a REAL column as Single), dates
' as Date, whether the date was stored by a Date parameter (yyyy-MM-dd HH:mm:ss) or as text in the user's date format.
' A column's type follows the type its table declares.

Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits Common.DbDataReader

        Private Enum ColumnKind
            Other
            Whole
            Real
            Text
            [Date]
            Bytes
        End Enum

        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _command As SqliteCommand
        Private ReadOnly _inner As SqliteDataReader
        Private ReadOnly _closeConnection As Boolean
        Private _kinds As ColumnKind()
        Private _closed As Boolean

        Friend Sub New(ByVal connection As OleDbConnection, ByVal command As SqliteCommand, ByVal inner As SqliteDataReader, ByVal closeConnection As Boolean)
            _connection = connection
            _command = command
            _inner = inner
            _closeConnection = closeConnection
            _connection.ReaderOpened(Me)
        End Sub

        ' The kind of each column, read from the type its table declares (SQLite's own rules on the type name);
        ' a column with no declared type (an expression) goes by what SQLite returns.
        Private Function Kind(ByVal ordinal As Integer) As ColumnKind
            If _kinds Is Nothing Then
                Dim kinds(_inner.FieldCount - 1) As ColumnKind
                For i As Integer = 0 To kinds.Length - 1
                    Dim declared As String = If(_inner.GetDataTypeName(i), "").ToUpperInvariant()
                    If declared.Contains("DATE") OrElse declared.Contains("TIME") Then
                        kinds(i) = ColumnKind.Date
                    ElseIf declared.Contains("INT") Then
                        kinds(i) = ColumnKind.Whole
                    ElseIf declared.Contains("CHAR") OrElse declared.Contains("CLOB") OrElse declared.Contains("TEXT") Then
                        kinds(i) = ColumnKind.Text
                    ElseIf declared.Contains("BLOB") Then
                        kinds(i) = ColumnKind.Bytes
                    ElseIf declared.Contains("REAL") OrElse declared.Contains("FLOA") OrElse declared.Contains("DOUB") Then
                        kinds(i) = ColumnKind.Real
                    ElseIf _inner.GetFieldType(i) Is GetType(Long) Then
                        kinds(i) = ColumnKind.Whole
                    Else
                        kinds(i) = ColumnKind.Other
                    End If
                Next
                _kinds = kinds
            End If
            Return _kinds(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Select Case Kind(ordinal)
                Case ColumnKind.Whole : Return GetType(Integer)
                Case ColumnKind.Real : Return GetType(Double)
                Case ColumnKind.Text : Return GetType(String)
                Case ColumnKind.Date : Return GetType(Date)
                Case ColumnKind.Bytes : Return GetType(Byte())
                Case Else : Return _inner.GetFieldType(ordinal)
            End Select
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If _inner.IsDBNull(ordinal) Then Return DBNull.Value
            Select Case Kind(ordinal)
                Case ColumnKind.Whole
                    Return Convert.ToInt32(_inner.GetValue(ordinal))
                Case ColumnKind.Real
                    Return _inner.GetDouble(ordinal)
                Case ColumnKind.Date
                    Try
                        Return _inner.GetDateTime(ordinal)
                    Catch ex As FormatException
                        Return Date.Parse(_inner.GetString(ordinal), Globalization.CultureInfo.CurrentCulture)
                    End Try
                Case Else
                    Return _inner.GetValue(ordinal)
            End Select
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim count As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To count - 1
                values(i) = GetValue(i)
            Next
            Return count
        End Function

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

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        ' As in OleDb: the exact name first, then the name in any case.
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            For i As Integer = 0 To FieldCount - 1
                If String.Equals(GetName(i), name, StringComparison.Ordinal) Then Return i
            Next
            For i As Integer = 0 To FieldCount - 1
                If String.Equals(GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function

        ' The typed getters cast the value, as OleDb does: asking for another type than the column's is an error.
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return DirectCast(GetValue(ordinal), Boolean)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return DirectCast(GetValue(ordinal), Byte)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return DirectCast(GetValue(ordinal), Char)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return DirectCast(GetValue(ordinal), Date)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return DirectCast(GetValue(ordinal), Decimal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return DirectCast(GetValue(ordinal), Double)
        End Function

        ''' <summary>
        ''' Columns read as REAL, FLOAT or DOUBLE come back from GetValue as Double, so this cast
        ''' fails on them. OleDb returns an Access Single field as Single, which GetFloat then
        ''' reads.
        ''' </summary>
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return DirectCast(GetValue(ordinal), Single)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return DirectCast(GetValue(ordinal), Guid)
        End Function

        ''' <summary>
        ''' Whole-number columns come back from GetValue as Integer, so this cast fails on them, as
        ''' GetByte's does. OleDb returns an Access Integer field as Short and a Byte field as Byte.
        ''' </summary>
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return DirectCast(GetValue(ordinal), Short)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return DirectCast(GetValue(ordinal), Integer)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return DirectCast(GetValue(ordinal), Long)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return DirectCast(GetValue(ordinal), String)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim data As Byte() = DirectCast(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return data.Length
            Dim count As Integer = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            Array.Copy(data, dataOffset, buffer, bufferOffset, count)
            Return count
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim data As String = DirectCast(GetValue(ordinal), String)
            If buffer Is Nothing Then Return data.Length
            Dim count As Integer = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            data.CopyTo(CInt(dataOffset), buffer, bufferOffset, count)
            Return count
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim table As DataTable = _inner.GetSchemaTable()
            ' Only the DataType column is brought into line with GetFieldType. The schema table's
            ' other columns stay as Mono.Data.Sqlite fills them, not as OleDb would.
            Dim typeColumn As DataColumn = table.Columns("DataType")
            typeColumn.ReadOnly = False
            For i As Integer = 0 To table.Rows.Count - 1
                table.Rows(i)(typeColumn) = GetFieldType(i)
            Next
            table.AcceptChanges()
            Return table
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New Common.DbEnumerator(Me)
        End Function

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            _kinds = Nothing
            Return _inner.NextResult()
        End Function

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides Sub Close()
            If _closed Then Return
            _closed = True
            _inner.Close()
            _command.Dispose()
            _connection.ReaderClosed(Me)
            If _closeConnection Then _connection.Close()
        End Sub

    End Class

End Namespace
