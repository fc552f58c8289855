' Stand-in for System.Data.OleDb and the Access (Jet) provider, which Mono leaves unimplemented.
' Just the members MRC Printer calls; SQLite, through Mono.Data.Sqlite, does the work. The
' database is the file that the connection string's Data Source names, taken from the folder
' that the environment variable MRC_PRINTER_DATA names; stubs/schema.sql makes its tables.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim source As String = New Common.DbConnectionStringBuilder() With {.ConnectionString = connectionString}("Data Source")
            Sqlite = New SqliteConnection("Data Source=" & IO.Path.Combine(Environment.GetEnvironmentVariable("MRC_PRINTER_DATA"), source.Substring(source.LastIndexOf("\"c) + 1)))
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As SqliteCommand

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Sqlite = New SqliteCommand(commandText, connection.Sqlite)
            Parameters.Sqlite = Sqlite.Parameters
        End Sub

        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function
    End Class

    ' Jet binds the ? placeholders by position, whatever the names; SQLite does so for unnamed ones.
    Public Class OleDbParameterCollection
        Friend Sqlite As SqliteParameterCollection

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Sqlite.AddWithValue(Nothing, value)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.Sqlite).Fill(dataTable)
        End Function
    End Class
End Namespace
