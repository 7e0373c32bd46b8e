' Stands in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType (the
' Microsoft Jet 4.0 OLE DB provider), which Mono does not implement. As with Jet, "?" markers take the
' parameters by position and the names are ignored; each value is converted to its OleDbType first.
Imports System.Data.Common
Imports System.Globalization

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        BSTR = 8
        IDispatch = 9
        [Error] = 10
        [Boolean] = 11
        [Variant] = 12
        IUnknown = 13
        [Decimal] = 14
        TinyInt = 16
        UnsignedTinyInt = 17
        UnsignedSmallInt = 18
        UnsignedInt = 19
        BigInt = 20
        UnsignedBigInt = 21
        Filetime = 64
        Guid = 72
        Binary = 128
        [Char] = 129
        WChar = 130
        Numeric = 131
        DBDate = 133
        DBTime = 134
        DBTimeStamp = 135
        PropVariant = 138
        VarNumeric = 139
        VarChar = 200
        LongVarChar = 201
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _type As OleDbType
        Private _typeSet As Boolean
        Private _value As Object
        Private _size As Integer
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _sourceColumnNullMapping As Boolean
        Private _isNullable As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _name = name
            _value = value
        End Sub

        ''' <summary>The form the generated table adapters use.</summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            _name = parameterName
            Me.OleDbType = dbType
            _size = size
            _direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            _sourceVersion = sourceVersion
            _sourceColumnNullMapping = sourceColumnNullMapping
            _value = value
        End Sub

        ''' <summary>Set explicitly, or taken from the value's type as OleDb does.</summary>
        Public Property OleDbType() As OleDbType
            Get
                If _typeSet Then Return _type
                Select Case Type.GetTypeCode(If(_value Is Nothing, Nothing, _value.GetType()))
                    Case TypeCode.Boolean : Return OleDbType.Boolean
                    Case TypeCode.Byte : Return OleDbType.UnsignedTinyInt
                    Case TypeCode.Int16 : Return OleDbType.SmallInt
                    Case TypeCode.Int32 : Return OleDbType.Integer
                    Case TypeCode.Int64 : Return OleDbType.BigInt
                    Case TypeCode.Single : Return OleDbType.Single
                    Case TypeCode.Double : Return OleDbType.Double
                    Case TypeCode.Decimal : Return OleDbType.Decimal
                    Case TypeCode.DateTime : Return OleDbType.DBTimeStamp
                    Case TypeCode.String, TypeCode.Char : Return OleDbType.VarWChar
                    ' SByte, UInt16, UInt32, UInt64, TimeSpan and any other type fall to Empty
                    ' here. OleDbParameter infers TinyInt, UnsignedSmallInt, UnsignedInt,
                    ' UnsignedBigInt, DBTime or Variant for them.
                    Case Else
                        If TypeOf _value Is Byte() Then Return OleDbType.VarBinary
                        If TypeOf _value Is Guid Then Return OleDbType.Guid
                        Return OleDbType.Empty
                End Select
            End Get
            Set(ByVal value As OleDbType)
                _type = value
                _typeSet = True
            End Set
        End Property

        ''' <summary>
        ''' The value as it goes to SQLite: dates as "yyyy-MM-dd HH:mm:ss" text (what Mono.Data.Sqlite
        ''' reads back as DateTime), Yes/No as 1 or 0, numbers as Long or Double.
        ''' </summary>
        Friend Function SqliteValue() As Object
            Dim v As Object = _value
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Select Case Me.OleDbType
                Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTime, OleDbType.DBTimeStamp, OleDbType.Filetime
                    Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                Case OleDbType.Boolean
                    Return If(CBool(v), 1L, 0L)
                Case OleDbType.TinyInt, OleDbType.SmallInt, OleDbType.Integer, OleDbType.BigInt, OleDbType.UnsignedTinyInt, OleDbType.UnsignedSmallInt, OleDbType.UnsignedInt, OleDbType.UnsignedBigInt
                    Return CLng(v)
                Case OleDbType.Decimal, OleDbType.Numeric, OleDbType.Currency, OleDbType.VarNumeric
                    Dim d As Decimal = CDec(v)
                    ' A fractional Decimal or Currency value is sent as Double, so digits past
                    ' Double's precision are lost, where the Jet provider keeps Currency exact.
                    If d = Decimal.Truncate(d) AndAlso Math.Abs(d) <= Long.MaxValue Then Return CLng(d)
                    Return CDbl(d)
                Case OleDbType.Single, OleDbType.Double
                    Return CDbl(v)
                Case OleDbType.Char, OleDbType.VarChar, OleDbType.LongVarChar, OleDbType.WChar, OleDbType.VarWChar, OleDbType.LongVarWChar, OleDbType.BSTR, OleDbType.Guid
                    Return v.ToString()
                Case Else
                    Return v
            End Select
        End Function

        Public Overrides Property DbType() As DbType
            Get
                Select Case Me.OleDbType
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.BigInt : Return DbType.Int64
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric : Return DbType.Decimal
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp : Return DbType.DateTime
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                    Case OleDbType.Guid : Return DbType.Guid
                    ' Types with no case here, such as UnsignedTinyInt inferred from a Byte value,
                    ' report String. OleDbParameter reports the matching DbType, which is Byte for
                    ' UnsignedTinyInt.
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Boolean : Me.OleDbType = OleDbType.Boolean
                    Case DbType.Int16 : Me.OleDbType = OleDbType.SmallInt
                    Case DbType.Int32 : Me.OleDbType = OleDbType.Integer
                    Case DbType.Int64 : Me.OleDbType = OleDbType.BigInt
                    Case DbType.Single : Me.OleDbType = OleDbType.Single
                    Case DbType.Double : Me.OleDbType = OleDbType.Double
                    Case DbType.Currency : Me.OleDbType = OleDbType.Currency
                    Case DbType.Decimal : Me.OleDbType = OleDbType.Decimal
                    ' DbType.Date becomes DBTimeStamp here, while OleDbParameter maps it to
                    ' DBDate.
                    Case DbType.Date, DbType.DateTime : Me.OleDbType = OleDbType.DBTimeStamp
                    Case DbType.Binary : Me.OleDbType = OleDbType.VarBinary
                    Case DbType.Guid : Me.OleDbType = OleDbType.Guid
                    ' Every other DbType becomes VarWChar here, including Byte, AnsiString and
                    ' Time. OleDbParameter maps those three to UnsignedTinyInt, VarChar and
                    ' DBTime.
                    Case Else : Me.OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _typeSet = False
        End Sub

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

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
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

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                _sourceColumnNullMapping = value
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

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            ' A Nothing parameter, or one already held by another collection, is added without the
            ' ArgumentNullException or ArgumentException that OleDbParameterCollection throws.
            _items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Me.Add(New OleDbParameter(parameterName, value))
        End Function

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
                ' An unknown name makes IndexOf return -1, so the list throws
                ' ArgumentOutOfRangeException, where OleDbParameterCollection throws
                ' IndexOutOfRangeException. The same holds for every lookup by name below.
                Return _items(Me.IndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(Me.IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Me.Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return Me.IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(Me.IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides ReadOnly Property IsFixedSize() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Sub Remove(ByVal value As Object)
            ' Removing a parameter that is not in the collection does nothing here, while
            ' OleDbParameterCollection throws ArgumentException.
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(Me.IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(Me.IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return CType(_items, ICollection).SyncRoot
            End Get
        End Property

    End Class

End Namespace
