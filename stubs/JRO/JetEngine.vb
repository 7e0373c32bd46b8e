' Stands in for JRO.JetEngine (Microsoft Jet and Replication Objects, COM), used by Module1.compactSelDB.
' The ".mdb" files are SQLite databases: the compacted copy is written with SQLite's VACUUM INTO.
Imports Mono.Data.Sqlite

Namespace Global.JRO

    Public Class JetEngine

        ''' <summary>
        ''' Both arguments are Jet connection strings; their "Data Source" files are the database and the
        ''' compacted copy, which must not exist yet.
        ''' </summary>
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim source As String = Global.System.Data.OleDb.OleDbConnection.FileOf(SourceConnection)
            Dim target As String = Global.System.Data.OleDb.OleDbConnection.FileOf(Destconnection)
            If Not IO.File.Exists(source) Then Throw New IO.FileNotFoundException("Could not find file '" & source & "'.", source)
            If IO.File.Exists(target) Then Throw New IO.IOException("Database already exists.")
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = source
            Using connection As New SqliteConnection(builder.ConnectionString)
                connection.Open()
                Using command As New SqliteCommand("VACUUM INTO ?", connection)
                    command.Parameters.Add(New SqliteParameter() With {.Value = target})
                    command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
