' Stands in for System.Data.OleDb.OleDbCommand (the Microsoft Jet 4.0 OLE DB provider), which Mono does
' not implement. The SQL is run by SQLite after JetSql.Rewrite; the "?" markers take the parameters by
' position.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _commandText As String = ""
        Private _commandTimeout As Integer = 30
        Private _commandType As CommandType = CommandType.Text
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private _designTimeVisible As Boolean = True
        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            Me.CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.CommandText = cmdText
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
                ' Any value is stored here, a negative one included, which the real OleDbCommand
                ' rejects with an ArgumentException.
                _commandTimeout = value
            End Set
        End Property

        ''' <summary>Only CommandType.Text occurs in the program.</summary>
        Public Overrides Property CommandType() As CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As CommandType)
                ' The value is kept, but Start always runs CommandText as SQL text, whereas the
                ' real class also runs stored procedures and TableDirect.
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

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' No transaction is kept: the getter gives Nothing and the setter discards the value,
        ''' unlike the real class, which stores it.
        ''' </summary>
        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return Nothing
            End Get
            Set(ByVal value As DbTransaction)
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

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        ''' <summary>
        ''' Does nothing, whereas the real class tries to cancel a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing, whereas the real class prepares the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' The SQLite command for this statement on the open connection, with the parameter values in
        ''' collection order. A file the statement names in "[;DATABASE=…]" is attached as "jetfile".
        ''' </summary>
        Private Function Start(ByVal method As String, ByRef attached As Boolean) As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException(method & ": Connection property has not been initialized.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException(method & " requires an open and available Connection. The connection's current state is closed.")
            Dim file As String = Nothing
            Dim command As New SqliteCommand(JetSql.Rewrite(_commandText, file), _connection.Sqlite)
            command.CommandTimeout = _commandTimeout
            For Each parameter As OleDbParameter In _parameters
                command.Parameters.Add(New SqliteParameter() With {.Value = parameter.SqliteValue()})
            Next
            If file IsNot Nothing Then
                Try
                    JetSql.Attach(_connection.Sqlite, file)
                Catch
                    command.Dispose()
                    Throw
                End Try
            End If
            attached = file IsNot Nothing
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim attached As Boolean
            Dim command As SqliteCommand = Me.Start("ExecuteNonQuery", attached)
            Try
                Return command.ExecuteNonQuery()
            Finally
                command.Dispose()
                If attached Then JetSql.Detach(_connection.Sqlite)
            End Try
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return Me.ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim attached As Boolean
            Dim command As SqliteCommand = Me.Start("ExecuteReader", attached)
            Try
                Return New OleDbDataReader(command, behavior, _connection, attached)
            Catch
                command.Dispose()
                If attached Then JetSql.Detach(_connection.Sqlite)
                Throw
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Me.ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = Me.ExecuteReader()
                If reader.Read() AndAlso reader.FieldCount > 0 Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

    End Class

End Namespace
