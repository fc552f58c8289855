Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A fresh database from stubs/schema.sql in a temporary folder, which MRC_PRINTER_DATA names;
' disposing it closes the program's forms, so the next test starts them anew.
Public Class TestDatabase
    Implements IDisposable

    Public ReadOnly File As String

    Public Sub New(ByVal rows As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("MRC_PRINTER_DATA", folder)
        File = Path.Combine(folder, "MARAC County Hunter - ZALTAZO.mdb")
        Execute(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")) & rows)
    End Sub

    Public Function Execute(ByVal sql As String) As DataTable
        Dim table As New DataTable
        Using connection As New SqliteConnection("Data Source=" & File)
            Dim adapter As New SqliteDataAdapter(sql, connection)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ' Clicks the button and closes the message box it shows; returns how many it met.
    Public Shared Function ClickPastMessage(ByVal button As Button) As Integer
        Dim shown As Integer = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If box.Modal Then shown += 1 : box.Close()
                                   Next
                               End Sub
        timer.Start()
        button.Focus()
        button.PerformClick()
        timer.Dispose()
        Return shown
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.MRC_Printer.My.MyProject.Forms.Needed_counties.Dispose()
        Global.MRC_Printer.My.MyProject.Forms.Form1.Dispose()
        Directory.Delete(Path.GetDirectoryName(File), True)
    End Sub
End Class
