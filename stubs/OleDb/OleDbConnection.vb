' Stands in for System.Data.OleDb.OleDbConnection and OleDbSchemaGuid (the Microsoft Jet 4.0 OLE DB
' provider), which Mono does not implement. The ".mdb" files are SQLite databases, opened through
' Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _fileName As String = ""
        Private _sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' Only "Data Source" is used. Provider, "Jet OLEDB:Database Password" and any other key are
        ''' read and ignored.
        ''' </summary>
        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                ' OleDbConnection throws ArgumentException when the string names no Provider, but
                ' this stub accepts any string. A string with no Data Source gives an empty file
                ' name, which Open then reports as not found.
                _fileName = FileOf(value)
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The file a Jet connection string names: "|DataDirectory|" is the program's folder and the
        ''' Windows "\" separators become "/".
        ''' </summary>
        Friend Shared Function FileOf(ByVal connectionString As String) As String
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = If(connectionString, "")
            Dim source As Object = Nothing
            If Not builder.TryGetValue("Data Source", source) Then Return ""
            Return LocalPath(CStr(source))
        End Function

        Friend Shared Function LocalPath(ByVal jetPath As String) As String
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            Return jetPath.Trim().Replace("|DataDirectory|", dataDirectory.TrimEnd("/"c, "\"c)).Replace("\"c, "/"c)
        End Function

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return _fileName
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' This is a fixed version, returned even while the connection is closed, where
                ' OleDbConnection throws InvalidOperationException.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Public Overrides Sub Open()
            If _sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            ' A missing file raises FileNotFoundException here, where the Jet provider raises
            ' OleDbException.
            If Not File.Exists(_fileName) Then Throw New FileNotFoundException("Could not find file '" & _fileName & "'.", _fileName)
            JetSql.RegisterFunctions()
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = _fileName
            Dim connection As New SqliteConnection(builder.ConnectionString)
            connection.Open()
            _sqlite = connection
        End Sub

        Public Overrides Sub Close()
            If _sqlite Is Nothing Then Return
            _sqlite.Dispose()
            _sqlite = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Me.Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' OleDbConnection supports BeginTransaction with Jet, but here every transaction
            ' request throws.
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ''' <summary>
        ''' Only OleDbSchemaGuid.Columns is asked for: a row per column (TABLE_NAME, COLUMN_NAME,
        ''' ORDINAL_POSITION) of the table named in restrictions(2), or of every table when it is Nothing.
        ''' </summary>
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions() As Object) As DataTable
            If schema <> OleDbSchemaGuid.Columns Then Throw New NotSupportedException()
            If _sqlite Is Nothing Then Throw New InvalidOperationException("The connection is closed.")
            Dim result As New DataTable("Columns")
            result.Columns.Add("TABLE_NAME", GetType(String))
            result.Columns.Add("COLUMN_NAME", GetType(String))
            result.Columns.Add("ORDINAL_POSITION", GetType(Long))
            Dim tables As New List(Of String)
            ' Only TABLE_NAME (index 2) is applied as a restriction, so a COLUMN_NAME in index 3
            ' is ignored. The result has only three of the columns OleDb returns for this schema.
            If restrictions IsNot Nothing AndAlso restrictions.Length > 2 AndAlso restrictions(2) IsNot Nothing Then
                tables.Add(CStr(restrictions(2)))
            Else
                Using command As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table'", _sqlite)
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        While reader.Read()
                            tables.Add(reader.GetString(0))
                        End While
                    End Using
                End Using
            End If
            For Each table As String In tables
                Using command As New SqliteCommand("SELECT name, cid FROM pragma_table_info(?)", _sqlite)
                    command.Parameters.Add(New SqliteParameter() With {.Value = table})
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        While reader.Read()
                            result.Rows.Add(table, reader.GetString(0), reader.GetInt64(1) + 1)
                        End While
                    End Using
                End Using
            Next
            Return result
        End Function

    End Class

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Columns As New Guid("c8b52214-5cf3-11ce-ade5-00aa0044773d")
    End Class

End Namespace
