Imports System.Windows.Forms

Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set in the designer, so this load replaces any rows already in the
        ' table rather than adding to them.
        ' Mono moves the grid's current cell onto its new-row placeholder while Fill loads the
        ' table, which calls AddNew and breaks off the refresh, leaving grid and fields empty.
        DataGridView1.AllowUserToAddRows = False
        Me.MRC___StatusTableAdapter.Fill(Me._PELTALIN_County_Hunter___ZALTAZODataSet1._MRC___Status)

    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        btnedit_Click(sender, e)

    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        ' Commits the pending edit in the bound fields to the DataTable; without it, the current
        ' row's last changes are not sent by Update.
        Me.MRCStatusBindingSource.EndEdit()

        Me.MRC___StatusTableAdapter.Update(Me._PELTALIN_County_Hunter___ZALTAZODataSet1._MRC___Status)
        MessageBox.Show(" Successfully Saved !!")

    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        ' Marks the row deleted in the DataSet only; the database row is deleted on the next Save.
        Me.MRCStatusBindingSource.RemoveCurrent()

    End Sub

    Private Sub btnPrevious_Click(sender As Object, e As EventArgs) Handles btnPrevious.Click
        Me.MRCStatusBindingSource.MovePrevious()

    End Sub

    Private Sub btnFirst_Click(sender As Object, e As EventArgs) Handles btnFirst.Click
        Me.MRCStatusBindingSource.MoveFirst()

    End Sub

    Private Sub btnnext_Click(sender As Object, e As EventArgs) Handles btnnext.Click
        Me.MRCStatusBindingSource.MoveNext()

    End Sub

    Private Sub btnLast_Click(sender As Object, e As EventArgs) Handles btnLast.Click
        Me.MRCStatusBindingSource.MoveLast()

    End Sub

    Private Sub btnedit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        ' Adds a blank row and makes it current; it reaches the database only after Save.
        Me.MRCStatusBindingSource.AddNew()
        ' Mono's AddNew leaves Position on the old record; the blank row is the last one.
        Me.MRCStatusBindingSource.MoveLast()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Cells are read by position, matching the column order set in the designer.
        txtbMRCNumber.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value)
        txtbDateSent.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value)
        txtbDateReturned.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value)
        cmbSentVia.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(3).Value)

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim row As Object

        row = FindRow(DataGridView1, "MRC ID", txtbSearch.Text)
        If row >= 0 Then
            DataGridView1.CurrentCell = DataGridView1.Rows(row).Cells(0)
        Else
            MsgBox("Row was not found.")
        End If

    End Sub

    Function FindRow(Grid, ColumnId, Value)
        Dim i
        For i = 0 To Grid.RowCount - 1
            With Grid
                If Convert.ToString(.Rows(i).DataBoundItem(ColumnId)) = txtbSearch.Text Then FindRow = i : Exit Function
            End With
        Next
        FindRow = -1
    End Function


    Private Sub CreateMRCAndPrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateMRCAndPrintToolStripMenuItem.Click
        'Create MRCS and print
        Needed_counties.Show()
        Me.Hide()

    End Sub
End Class
