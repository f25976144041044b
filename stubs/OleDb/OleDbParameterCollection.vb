' STAND-IN: System.Data.OleDb for machines without OleDb and the Access (Jet) engine, such as Linux under Mono.
' Compiled into the program only when not building on Windows (see the .vbproj); the work is handed to SQLite through
' Mono.Data.Sqlite. This file: OleDbParameterCollection, the ordered list of a command's parameters (their order is what
' binds them, as with OleDb).

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)
        Private ReadOnly _syncRoot As New Object

        Friend Sub New()
        End Sub

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return _items(IndexOrThrow(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(IndexOrThrow(parameterName)) = value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            If value Is Nothing Then Throw New ArgumentNullException("value")
            ' Unlike OleDb, nothing here stops adding a parameter that already belongs to another
            ' collection. A parameter with no name keeps its empty name instead of being given a
            ' default one.
            _items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _syncRoot
            End Get
        End Property

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            ' A parameter that is not in the list is passed over here without error, where OleDb
            ' throws ArgumentException.
            _items.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOrThrow(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As Common.DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As Common.DbParameter
            Return _items(IndexOrThrow(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Common.DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Common.DbParameter)
            _items(IndexOrThrow(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub

        Private Function IndexOrThrow(ByVal parameterName As String) As Integer
            Dim index As Integer = IndexOf(parameterName)
            If index < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
            Return index
        End Function

    End Class

End Namespace
