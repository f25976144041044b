' STAND-IN: System.Data.OleDb for machines without OleDb and the Access (Jet) engine, such as Linux under Mono.
' Compiled into the program only when not building on Windows (see the .vbproj); the work is handed to SQLite through
' Mono.Data.Sqlite. This file: OleDbParameter. As with OleDb, the name plays no part in binding: OleDbCommand binds the
' parameters by their position in the collection.

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits Common.DbParameter

        Private _name As String = ""
        Private _value As Object
        Private _type As OleDbType
        Private _typeSet As Boolean
        Private _size As Integer
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _sourceColumnNullMapping As Boolean
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _isNullable As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            _value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            ParameterName = name
            OleDbType = dataType
            _size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType, size)
            SourceColumn = srcColumn
        End Sub

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property

        Public Property OleDbType() As OleDbType
            Get
                If _typeSet Then Return _type
                Return TypeOfValue(_value)
            End Get
            Set(ByVal value As OleDbType)
                _type = value
                _typeSet = True
            End Set
        End Property

        Public Overrides Property DbType() As DbType
            Get
                Select Case OleDbType
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.BigInt : Return DbType.Int64
                    Case OleDbType.UnsignedTinyInt : Return DbType.Byte
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric, OleDbType.VarNumeric : Return DbType.Decimal
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp : Return DbType.DateTime
                    Case OleDbType.Guid : Return DbType.Guid
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                    Case OleDbType.Variant, OleDbType.Empty : Return DbType.Object
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Int16 : OleDbType = OleDbType.SmallInt
                    Case DbType.Int64 : OleDbType = OleDbType.BigInt
                    Case DbType.Byte : OleDbType = OleDbType.UnsignedTinyInt
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Double : OleDbType = OleDbType.Double
                    Case DbType.Currency : OleDbType = OleDbType.Currency
                    Case DbType.Decimal : OleDbType = OleDbType.Decimal
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    ' DbType.Date and DbType.DateTime both become OleDbType.Date here, where OleDb
                    ' sets DBDate and DBTimeStamp. Every DbType not listed, AnsiString among them,
                    ' becomes VarWChar, where OleDb gives VarChar for AnsiString.
                    Case DbType.Date, DbType.DateTime : OleDbType = OleDbType.Date
                    Case DbType.Guid : OleDbType = OleDbType.Guid
                    Case DbType.Binary : OleDbType = OleDbType.Binary
                    Case DbType.Object : OleDbType = OleDbType.Variant
                    Case Else : OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _typeSet = False
        End Sub

        Private Shared Function TypeOfValue(ByVal value As Object) As OleDbType
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return OleDbType.Empty
            Select Case Type.GetTypeCode(value.GetType())
                Case TypeCode.Int32 : Return OleDbType.Integer
                Case TypeCode.Int16 : Return OleDbType.SmallInt
                Case TypeCode.Int64 : Return OleDbType.BigInt
                Case TypeCode.Byte : Return OleDbType.UnsignedTinyInt
                Case TypeCode.Single : Return OleDbType.Single
                Case TypeCode.Double : Return OleDbType.Double
                Case TypeCode.Decimal : Return OleDbType.Decimal
                Case TypeCode.Boolean : Return OleDbType.Boolean
                ' A Date value is taken as OleDbType.Date here, where OleDb infers DBTimeStamp
                ' from a DateTime value.
                Case TypeCode.DateTime : Return OleDbType.Date
                Case TypeCode.String, TypeCode.Char : Return OleDbType.VarWChar
            End Select
            If TypeOf value Is Byte() Then Return OleDbType.VarBinary
            If TypeOf value Is Guid Then Return OleDbType.Guid
            Return OleDbType.Variant
        End Function

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return _isNullable
            End Get
            Set(ByVal value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

    End Class

End Namespace
