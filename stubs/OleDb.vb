' Stand-in for System.Data.OleDb and the Jet engine, which Mono lacks: only the members that
' ROUTESTableAdapter uses. The connection string's Data Source is opened as an SQLite database
' through Mono.Data.Sqlite, and the SQL runs there as it stands.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        ' Like Jet, a Data Source that names no database fails: no empty one is made in its place.
        Public Function Fill(dataTable As DataTable) As Integer
            Dim jet As New Common.DbConnectionStringBuilder With {.ConnectionString = SelectCommand.Connection.ConnectionString}
            Dim sqlite As New Global.Mono.Data.Sqlite.SqliteConnectionStringBuilder With {.DataSource = CStr(jet("Data Source")).Trim(), .FailIfMissing = True}
            Using connection As New Global.Mono.Data.Sqlite.SqliteConnection(sqlite.ConnectionString)
                Using adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.CommandText, connection)
                    Return adapter.Fill(dataTable)
                End Using
            End Using
        End Function
    End Class
End Namespace
