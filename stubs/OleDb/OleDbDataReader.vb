' Stands in for System.Data.OleDb.OleDbDataReader (the Microsoft Jet 4.0 OLE DB provider), which Mono
' does not implement. It reads through Mono.Data.Sqlite, which gives each column the type its declared
' type names (DATETIME as Date, BIT as Boolean, …).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _command As SqliteCommand
        Private ReadOnly _inner As SqliteDataReader
        Private ReadOnly _behavior As CommandBehavior
        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _attached As Boolean
        Private _closed As Boolean

        Friend Sub New(ByVal command As SqliteCommand, ByVal behavior As CommandBehavior, ByVal connection As OleDbConnection, ByVal attached As Boolean)
            ' CloseConnection is stripped because Close applies it to the OleDb connection itself.
            ' KeyInfo is stripped as well, so GetSchemaTable does not get the key details SQLite
            ' adds only when KeyInfo is asked for.
            _inner = command.ExecuteReader(behavior And Not (CommandBehavior.CloseConnection Or CommandBehavior.KeyInfo))
            _command = command
            _behavior = behavior
            _connection = connection
            _attached = attached
        End Sub

        Public Overrides Sub Close()
            If _closed Then Return
            _closed = True
            _inner.Close()
            _command.Dispose()
            If _attached Then JetSql.Detach(_connection.Sqlite)
            If (_behavior And CommandBehavior.CloseConnection) <> 0 Then _connection.Close()
        End Sub

        ''' <summary>
        ''' Dates and Yes/No values that were written as text (Jet converts such text when it is written)
        ''' are read back as Date and Boolean; text in a date column that is no date is Null.
        ''' </summary>
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If _inner.IsDBNull(ordinal) Then Return DBNull.Value
            Dim type As Type = _inner.GetFieldType(ordinal)
            If type Is GetType(Date) OrElse type Is GetType(Boolean) Then
                Dim text As String = Me.StoredText(ordinal)
                If text IsNot Nothing Then
                    If type Is GetType(Date) Then
                        Dim d As Date
                        If JetSql.TryDate(text, d) Then Return d
                        Return DBNull.Value
                    End If
                    Dim b As Boolean
                    If text.Trim() = "" Then Return DBNull.Value
                    If Boolean.TryParse(text, b) Then Return b
                End If
            End If
            Return _inner.GetValue(ordinal)
        End Function

        ''' <summary>The value when SQLite holds it as text, else Nothing.</summary>
        Private Function StoredText(ByVal ordinal As Integer) As String
            Try
                Return _inner.GetString(ordinal)
            Catch ex As InvalidCastException
                Return Nothing
            End Try
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim count As Integer = Math.Min(values.Length, Me.FieldCount)
            For i As Integer = 0 To count - 1
                values(i) = Me.GetValue(i)
            Next
            Return count
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return TypeOf Me.GetValue(ordinal) Is DBNull
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return Me.GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Me.GetValue(Me.GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _inner.NextResult()
        End Function

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _closed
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

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _inner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _inner.GetSchemaTable()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        ''' <summary>
        ''' These typed getters convert with the VB casts, so GetInt32 on a Long or on numeric text
        ''' succeeds. OleDbDataReader throws InvalidCastException unless the column already holds
        ''' that exact type.
        ''' </summary>
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return CBool(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CChar(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return CDate(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(Me.GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return CStr(Me.GetValue(ordinal))
        End Function

    End Class

End Namespace
