' Lists logged contacts whose linked county record has no QSO Id yet, and lets the user copy
' chosen rows into a second grid. Loading the form fills DataGridView2 from the Access database
' through a joined query. The move button then appends each row whose eighth cell is true to
' DataGridView3, skipping any call already listed there. A menu item hides this form and shows
' Form1.
Imports System.Data.OleDb
Public Class Needed_counties
    Dim dt As New DataTable
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\ZALTAZO RoadRunner Logger Data\MARAC County Hunter - ZALTAZO.mdb;Jet OLEDB:Database Password = YOUR_DB_PASSWORD;")

    Private Sub Needed_counties_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindDataGridView2()
    End Sub

    Private da As New OleDbDataAdapter

    Private Sub BindDataGridView2()

        Dim cmd As OleDbCommand

        ' The inner join keeps only contacts that have a matching county row, and the null test
        ' keeps only counties not yet tied to a contact. Sorting by call, county and state groups
        ' each station's entries together.
        cmd = New OleDbCommand("SELECT [QSO - Master].[Call], [MRC - Control].County, [MRC - Control].[State ID], [QSO - Master].Date, 
                                             [QSO - Master].Time, [QSO - Master].Frequency, [QSO - Master].Mode, [QSO - Master].[RST - Mine]
                                      FROM [QSO - Master] 
                                      INNER JOIN [MRC - Control] 
                                      ON [MRC - Control].[ID] = [QSO - Master].[County ID] 
                                      WHERE [MRC - Control].[QSO Id] IS Null 
                                      ORDER BY [QSO - Master].Call, [MRC - Control].County, [MRC - Control].[State ID] ", conn)


        conn.Close()

        Dim adpt As New OleDbDataAdapter
        Dim dt As New DataTable

        adpt.SelectCommand = cmd
        dt.Clear()
        ' Fill opens the closed connection itself for the query and closes it again afterwards, so
        ' no explicit Open is needed.
        adpt.Fill(dt)

        DataGridView2.DataSource = dt
        conn.Close()

    End Sub

    Private Sub btnMoveQso_Click(sender As Object, e As EventArgs) Handles btnMoveQso.Click
        For a As Integer = 0 To DataGridView2.Rows.Count - 1
            Dim exist As Boolean = False
            ' Only rows whose eighth cell converts to True are considered for copying.
            If CBool(DataGridView2.Rows(a).Cells(7).Value) = True Then
                Dim rowObj As DataGridViewRow = DataGridView2.Rows(a)
                If DataGridView3.Rows.Count > 0 Then
                    For b As Integer = 0 To DataGridView3.Rows.Count - 1
                        ' Duplicates are judged by the first column alone. For example, if W1AW is
                        ' already in DataGridView3, a second W1AW row for another county is
                        ' skipped.
                        If rowObj.Cells.Item(0).Value.ToString = CStr(DataGridView3.Rows(b).Cells.Item(0).Value) Then
                            exist = True
                            Exit For
                        End If
                    Next
                    If exist = False Then
                        ' Each cell is copied as a string except the eighth, which keeps its
                        ' original value.
                        DataGridView3.Rows.Add(rowObj.Cells(0).Value.ToString, rowObj.Cells(1).Value.ToString, rowObj.Cells(2).Value.ToString, rowObj.Cells(3).Value.ToString,
                                               rowObj.Cells(4).Value.ToString, rowObj.Cells(5).Value.ToString, rowObj.Cells(6).Value.ToString, rowObj.Cells(7).Value)
                    End If
                Else
                    DataGridView3.Rows.Add(rowObj.Cells(0).Value.ToString, rowObj.Cells(1).Value.ToString, rowObj.Cells(2).Value.ToString, rowObj.Cells(3).Value.ToString,
                                          rowObj.Cells(4).Value.ToString, rowObj.Cells(5).Value.ToString, rowObj.Cells(6).Value.ToString, rowObj.Cells(7).Value)
                End If
            End If
        Next
    End Sub

    Private Sub txtmCall_TextChanged(sender As Object, e As EventArgs) Handles txtmCall.TextChanged

    End Sub

    Private Sub PostMRCsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PostMRCsToolStripMenuItem.Click
        ' Hiding the form rather than closing it keeps it and its grid contents in memory.
        Me.Hide()
        Form1.Show()
    End Sub
End Class
