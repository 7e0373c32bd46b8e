' Stands in for Oracle.DataAccess.Client (ODP.NET: OracleConnection, OracleCommand, OracleParameter and its
' collection, OracleDataReader, OracleTransaction). No Oracle server is here: the connection opens the SQLite file
' named by the connection string's Data Source (the OrDsource setting) through Mono.Data.Sqlite. User Id and
' Password are read and ignored. As ODP.NET does by default, parameters bind by position to the :name placeholders,
' an empty string is stored as NULL, and to_date(text, format) turns the date text into a date.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.Oracle.DataAccess.Client

    Public Class OracleConnection
        Implements IDisposable

        Friend ReadOnly Database As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(OracleToDate))
        End Sub

        Public Sub New(ByVal connectionString As String)
            Dim keys As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim file As String = CStr(keys("Data Source")).Replace("\", "/")
            If Not IO.Path.IsPathRooted(file) Then file = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file)
            ' Like a server that cannot be reached, a missing file fails at Open rather than being made empty.
            Database = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Database.State
            End Get
        End Property

        Public Sub Open()
            Database.Open()
        End Sub

        Public Sub Close()
            Database.Close()
        End Sub

        ' The statements run on this connection until Commit or Rollback belong to the transaction.
        Public Function BeginTransaction() As OracleTransaction
            Return New OracleTransaction(Database.BeginTransaction())
        End Function

        Friend Sub Run(ByVal sql As String)
            Using cmd As SqliteCommand = Database.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Database.Dispose()
        End Sub
    End Class

    Public Class OracleTransaction
        Private ReadOnly Work As SqliteTransaction

        Friend Sub New(ByVal work As SqliteTransaction)
            Me.Work = work
        End Sub

        Public Sub Commit()
            Work.Commit()
        End Sub

        Public Sub Rollback()
            Work.Rollback()
        End Sub
    End Class

    Public Class OracleParameter
        Public Sub New(ByVal parameterName As String, ByVal obj As Object)
            Me.ParameterName = parameterName
            Me.Value = obj
        End Sub

        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OracleParameterCollection
        Friend ReadOnly Items As New List(Of OracleParameter)

        Public Function Add(ByVal paramName As String, ByVal val As Object) As OracleParameter
            Return Add(New OracleParameter(paramName, val))
        End Function

        Public Function Add(ByVal param As OracleParameter) As OracleParameter
            Items.Add(param)
            Return param
        End Function

        Public Sub Clear()
            Items.Clear()
        End Sub
    End Class

    Public Class OracleCommand
        Implements IDisposable

        ' A quoted literal (kept as it is) or a :name placeholder.
        Private Shared ReadOnly Placeholder As New Regex("'(?:[^']|'')*'|:([A-Za-z_][A-Za-z0-9_$#]*)")

        Public Property Connection As OracleConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OracleParameterCollection

        Public Function ExecuteNonQuery() As Integer
            ' A statement whose date text does not fit is undone, as Oracle would not apply it: back to a savepoint,
            ' which also serves inside a transaction (a transaction begun there would end the outer one).
            Connection.Run("SAVEPOINT statement")
            Try
                Using cmd As SqliteCommand = Prepare()
                    Dim count As Integer = cmd.ExecuteNonQuery()
                    OracleToDate.ThrowPending()
                    Connection.Run("RELEASE statement")
                    Return count
                End Using
            Catch
                Connection.Run("ROLLBACK TO statement")
                Connection.Run("RELEASE statement")
                Throw
            End Try
        End Function

        ' The rows are read at once, so the reader holds no statement open on the connection.
        Public Function ExecuteReader() As OracleDataReader
            Dim rows As New DataTable
            Using cmd As SqliteCommand = Prepare()
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    rows.Load(reader)
                End Using
            End Using
            OracleToDate.ThrowPending()
            Return New OracleDataReader(rows)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ' Binding is by position: each :name placeholder becomes "?" and takes the next parameter.
        Private Function Prepare() As SqliteCommand
            Dim cmd As SqliteCommand = Connection.Database.CreateCommand()
            cmd.CommandText = Placeholder.Replace(CommandText, Function(m) If(m.Groups(1).Success, "?", m.Value))
            For Each p As OracleParameter In Parameters.Items
                Dim value As Object = p.Value
                If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then value = DBNull.Value
                cmd.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            OracleToDate.Pending = Nothing
            Return cmd
        End Function
    End Class

    Public Class OracleDataReader
        Private ReadOnly rows As DataTable

        Friend Sub New(ByVal rows As DataTable)
            Me.rows = rows
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.Rows.Count > 0
            End Get
        End Property

        ' The rows were read when the command ran, so nothing is left open to close.
        Public Sub Close()
        End Sub
    End Class

    ' to_date(text, format), for the format the exports send ('MM-DD-YYYY:hh:mi:ssam'): reads the text field by
    ' field in the order of the format's elements, whatever punctuation stands between them; elements the text ends
    ' before take Oracle's defaults. NULL or '' gives NULL. An hour over 12 with no AM/PM in the text is read as 24-hour
    ' time, as the invariant culture writes it. Text that does not fit fails the statement, as on Oracle.
    <SqliteFunction(Name:="to_date", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class OracleToDate
        Inherits SqliteFunction

        <ThreadStatic()> Friend Shared Pending As String
        Private Shared ReadOnly Elements As New Regex("YYYY|MM|DD|HH|MI|SS|AM", RegexOptions.IgnoreCase)

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse IsDBNull(args(0)) OrElse CStr(args(0)) = "" Then Return DBNull.Value
            Try
                Return Parse(CStr(args(0)), CStr(args(1)))
            Catch ex As Exception
                ' An exception may not cross SQLite's native frames, so it is raised once the statement returns.
                If Pending Is Nothing Then Pending = ex.Message
                Return DBNull.Value
            End Try
        End Function

        Friend Shared Sub ThrowPending()
            Dim message As String = Pending
            Pending = Nothing
            If message IsNot Nothing Then Throw New InvalidOperationException(message)
        End Sub

        Private Shared Function Parse(ByVal text As String, ByVal format As String) As Date
            Dim year As Integer = Date.Today.Year, month As Integer = Date.Today.Month, day As Integer = 1
            Dim hour As Integer = 0, minute As Integer = 0, second As Integer = 0
            Dim meridian As String = Nothing
            Dim pos As Integer = 0
            For Each element As Match In Elements.Matches(format)
                While pos < text.Length AndAlso Not Char.IsLetterOrDigit(text(pos))
                    pos += 1
                End While
                If pos >= text.Length Then Exit For
                Dim code As String = element.Value.ToUpperInvariant()
                If code = "AM" Then
                    Dim start As Integer = pos
                    While pos < text.Length AndAlso (Char.IsLetter(text(pos)) OrElse text(pos) = "."c)
                        pos += 1
                    End While
                    meridian = text.Substring(start, pos - start).Replace(".", "").ToUpperInvariant()
                    If meridian <> "AM" AndAlso meridian <> "PM" Then Throw New FormatException("ORA-01855: AM/A.M. or PM/P.M. required")
                    Continue For
                End If
                Dim width As Integer = If(code = "YYYY", 4, 2)
                Dim digits As Integer = 0
                While pos + digits < text.Length AndAlso digits < width AndAlso Char.IsDigit(text(pos + digits))
                    digits += 1
                End While
                If digits = 0 Then Throw New FormatException("ORA-01858: a non-numeric character was found where a numeric was expected")
                Dim number As Integer = CInt(text.Substring(pos, digits))
                pos += digits
                Select Case code
                    Case "YYYY" : year = number
                    Case "MM" : month = number
                    Case "DD" : day = number
                    Case "MI" : minute = number
                    Case "SS" : second = number
                    Case Else : hour = number
                End Select
            Next
            While pos < text.Length AndAlso Not Char.IsLetterOrDigit(text(pos))
                pos += 1
            End While
            If pos < text.Length Then Throw New FormatException("ORA-01830: date format picture ends before converting entire input string")
            If month < 1 OrElse month > 12 Then Throw New FormatException("ORA-01843: not a valid month")
            If year < 1 OrElse year > 9999 Then Throw New FormatException("ORA-01841: (full) year must be between -4713 and +9999, and not be 0")
            If day < 1 OrElse day > Date.DaysInMonth(year, month) Then Throw New FormatException("ORA-01847: day of month must be between 1 and last day of month")
            If meridian IsNot Nothing Then
                If hour < 1 OrElse hour > 12 Then Throw New FormatException("ORA-01849: hour must be between 1 and 12")
                hour = hour Mod 12 + If(meridian = "PM", 12, 0)
            End If
            If hour > 23 Then Throw New FormatException("ORA-01850: hour must be between 0 and 23")
            If minute > 59 Then Throw New FormatException("ORA-01851: minutes must be between 0 and 59")
            If second > 59 Then Throw New FormatException("ORA-01852: seconds must be between 0 and 59")
            Return New Date(year, month, day, hour, minute, second)
        End Function
    End Class

End Namespace
