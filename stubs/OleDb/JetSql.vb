' Stands in for the SQL dialect of the Microsoft Jet 4.0 engine behind System.Data.OleDb: the Jet
' statement forms the program's SQL uses that SQLite cannot parse are rewritten here (the one place),
' and the Jet functions it calls are registered as SQLite functions.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetSql

        Private Shared ReadOnly DeleteStar As New Regex("^\s*DELETE\s+(\w+\.)?\*\s+FROM\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly OtherFile As New Regex("\[\s*;\s*DATABASE\s*=\s*([^;\]]*)[^\]]*\]\.", RegexOptions.IgnoreCase)
        Private Shared ReadOnly AddColumns As New Regex("^\s*ALTER\s+TABLE\s+(\S+)\s+ADD\s+COLUMN\s+(.*?)[\s;]*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Private Shared ReadOnly AppendQuery As New Regex("^\s*INSERT\s+INTO(?=\s+[^\s(]+\s*(\([^)]*\)\s*)?SELECT\b)", RegexOptions.IgnoreCase)
        Private Shared ReadOnly AlterColumn As New Regex("^\s*ALTER\s+TABLE\s+(\S+)\s+ALTER\s+COLUMN\s+(\S+)\s.*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Private Shared ReadOnly Identity As New Regex("@@IDENTITY\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly QuotedNumber As New Regex("(\b(Month|Year)\s*\([^()]*\)\s*(=|<>|<=|>=|<|>)\s*)'(\d+)'", RegexOptions.IgnoreCase)
        Private Shared ReadOnly StoredDate() As String = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd"}
        Private Shared _registered As Boolean

        ''' <summary>
        ''' The statement as SQLite takes it. A "[;DATABASE=file;PWD=…]." prefix names another file: it is
        ''' returned in attachFile, to be attached as "jetfile" for the statement.
        ''' </summary>
        Friend Shared Function Rewrite(ByVal sql As String, ByRef attachFile As String) As String
            attachFile = Nothing
            Dim text As String = If(sql, "")
            ' DELETE T.* FROM T … and DELETE * FROM T …
            text = DeleteStar.Replace(text, "DELETE FROM")
            ' INSERT INTO [;DATABASE=<path>;PWD=…].T …
            Dim m As Match = OtherFile.Match(text)
            If m.Success Then
                attachFile = OleDbConnection.LocalPath(m.Groups(1).Value)
                text = text.Remove(m.Index, m.Length).Insert(m.Index, "jetfile.")
            End If
            ' INSERT INTO T SELECT …: a Jet append query leaves out, without an error, the rows whose
            ' key is already in T.
            text = AppendQuery.Replace(text, "INSERT OR IGNORE INTO")
            ' ALTER TABLE T ADD COLUMN a TEXT(50), b TEXT(250): one ALTER per column.
            m = AddColumns.Match(text)
            If m.Success Then
                Dim statements As New List(Of String)
                For Each column As String In SplitList(m.Groups(2).Value)
                    statements.Add("ALTER TABLE " & m.Groups(1).Value & " ADD COLUMN " & column)
                Next
                text = String.Join("; ", statements.ToArray())
            End If
            ' ALTER TABLE T ALTER COLUMN c MEMO / TEXT(50): a SQLite column holds text of any length, so
            ' only the column's existence is checked.
            m = AlterColumn.Match(text)
            If m.Success Then text = "SELECT " & m.Groups(2).Value & " FROM " & m.Groups(1).Value & " LIMIT 0"
            ' Month(d) = '5': Jet compares the number with the quoted digits as numbers.
            text = QuotedNumber.Replace(text, "$1$4")
            ' SELECT @@IDENTITY: the AutoNumber the connection's last insert gave.
            text = Identity.Replace(text, "last_insert_rowid()")
            Return text
        End Function

        ''' <summary>Splits "a TEXT(50), b TEXT(250)" at the commas outside parentheses.</summary>
        Private Shared Function SplitList(ByVal list As String) As List(Of String)
            Dim parts As New List(Of String)
            Dim depth, start As Integer
            For i As Integer = 0 To list.Length - 1
                Select Case list(i)
                    Case "("c : depth += 1
                    Case ")"c : depth -= 1
                    Case ","c
                        If depth = 0 Then
                            parts.Add(list.Substring(start, i - start).Trim())
                            start = i + 1
                        End If
                End Select
            Next
            parts.Add(list.Substring(start).Trim())
            Return parts
        End Function

        Friend Shared Sub Attach(ByVal connection As SqliteConnection, ByVal file As String)
            If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("Could not find file '" & file & "'.", file)
            Using command As New SqliteCommand("ATTACH DATABASE ? AS jetfile", connection)
                command.Parameters.Add(New SqliteParameter() With {.Value = file})
                command.ExecuteNonQuery()
            End Using
        End Sub

        Friend Shared Sub Detach(ByVal connection As SqliteConnection)
            Using command As New SqliteCommand("DETACH DATABASE jetfile", connection)
                command.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' A date held as text: the "yyyy-MM-dd HH:mm:ss" the parameters write, or text in the current
        ''' culture's form, which Jet would have turned into a date when it was written.
        ''' </summary>
        Friend Shared Function TryDate(ByVal value As Object, ByRef result As Date) As Boolean
            Dim text As String = TryCast(value, String)
            If String.IsNullOrEmpty(text) Then Return False
            Return Date.TryParseExact(text, StoredDate, CultureInfo.InvariantCulture, DateTimeStyles.None, result) OrElse
                Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, result)
        End Function

        Friend Shared Sub RegisterFunctions()
            If _registered Then Return
            SqliteFunction.RegisterFunction(GetType(JetMonth))
            SqliteFunction.RegisterFunction(GetType(JetYear))
            SqliteFunction.RegisterFunction(GetType(JetLen))
            _registered = True
        End Sub

        <SqliteFunction(Name:="Month", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private NotInheritable Class JetMonth
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                Dim d As Date
                If TryDate(args(0), d) Then Return d.Month
                Return Nothing
            End Function
        End Class

        <SqliteFunction(Name:="Year", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private NotInheritable Class JetYear
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                Dim d As Date
                If TryDate(args(0), d) Then Return d.Year
                Return Nothing
            End Function
        End Class

        <SqliteFunction(Name:="Len", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private NotInheritable Class JetLen
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return Nothing
                Return Convert.ToString(args(0), CultureInfo.InvariantCulture).Length
            End Function
        End Class

    End Class

End Namespace
