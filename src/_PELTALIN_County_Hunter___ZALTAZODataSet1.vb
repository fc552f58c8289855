Imports System.Data.OleDb

' The DataSet that Form1 binds to: the table [MRC - Status] of the logger's Access database.
Public Class _PELTALIN_County_Hunter___ZALTAZODataSet1
    Inherits DataSet

    ''' <summary>
    ''' The only table the constructor makes. Fill and Update both work by column position, so this
    ''' column order must match the SELECT list and the four ? placeholders in the INSERT and UPDATE
    ''' statements.
    ''' </summary>
    Public ReadOnly Property _MRC___Status As DataTable

    Public Sub New()
        ' Tables.Add with a name both creates the table and registers it in this DataSet, so the
        ' property and the DataSet share one table from construction on.
        _MRC___Status = Tables.Add("MRC - Status")
        _MRC___Status.Columns.Add("MRC ID", GetType(Integer))
        _MRC___Status.Columns.Add("MRC Sent Date", GetType(Date))
        _MRC___Status.Columns.Add("MRC Returned Date", GetType(Date))
        _MRC___Status.Columns.Add("Sent Via", GetType(String))
    End Sub
End Class

Namespace _PELTALIN_County_Hunter___ZALTAZODataSet1TableAdapters
    ' Loads [MRC - Status] from the database that Needed_counties reads, and writes its changes back.
    Public Class MRC___StatusTableAdapter
        ''' <summary>
        ''' Fill and Update share this one connection. Update opens and closes it itself, while Fill
        ''' leaves it closed and lets the data adapter open and close it around the query.
        ''' </summary>
        Private ReadOnly conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\ZALTAZO RoadRunner Logger Data\MARAC County Hunter - ZALTAZO.mdb;Jet OLEDB:Database Password = YOUR_DB_PASSWORD;")

        ''' <summary>
        ''' The table has no primary key, so with this left False a second Fill adds the loaded rows
        ''' beside the old ones instead of merging them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Dim adpt As New OleDbDataAdapter
            adpt.SelectCommand = New OleDbCommand("SELECT [MRC ID], [MRC Sent Date], [MRC Returned Date], [Sent Via] FROM [MRC - Status]", conn)
            ' Returns how many rows the query added to the table.
            Return adpt.Fill(dataTable)
        End Function

        ' Inserts the added rows, updates the changed ones and deletes the removed ones, by their
        ' original MRC ID, then accepts the changes.
        Public Function Update(ByVal dataTable As DataTable) As Integer
            ' Adds up the rows each statement affected, so a statement whose WHERE matches nothing
            ' adds 0 to the total.
            Dim count As Integer = 0
            conn.Open()
            Try
                ' Deleted rows stay in Rows until AcceptChanges, which is why this loop still sees
                ' them.
                For Each row As DataRow In dataTable.Rows
                    Dim cmd As OleDbCommand
                    Select Case row.RowState
                        Case DataRowState.Added
                            cmd = New OleDbCommand("INSERT INTO [MRC - Status] ([MRC ID], [MRC Sent Date], [MRC Returned Date], [Sent Via]) VALUES (?, ?, ?, ?)", conn)
                        Case DataRowState.Modified
                            cmd = New OleDbCommand("UPDATE [MRC - Status] SET [MRC ID] = ?, [MRC Sent Date] = ?, [MRC Returned Date] = ?, [Sent Via] = ? WHERE [MRC ID] = ?", conn)
                        Case DataRowState.Deleted
                            cmd = New OleDbCommand("DELETE FROM [MRC - Status] WHERE [MRC ID] = ?", conn)
                        Case Else
                            Continue For
                    End Select
                    ' A deleted row's current values can't be read, so only inserts and updates
                    ' bind the four values, in column order.
                    If row.RowState <> DataRowState.Deleted Then
                        For Each value As Object In row.ItemArray
                            cmd.Parameters.AddWithValue("?", value)
                        Next
                    End If
                    ' The WHERE key is the original MRC ID, so editing a row's ID from 102 to 105
                    ' updates the record still stored as 102 rather than missing it.
                    If row.RowState <> DataRowState.Added Then cmd.Parameters.AddWithValue("?", row("MRC ID", DataRowVersion.Original))
                    count += cmd.ExecuteNonQuery()
                Next
                ' Runs only after every statement has succeeded. If one throws, Finally still
                ' closes the connection, and every row keeps its state, so the next Update sends
                ' the rows already written again.
                dataTable.AcceptChanges()
            Finally
                conn.Close()
            End Try
            Return count
        End Function
    End Class
End Namespace
