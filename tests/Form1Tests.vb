Imports MRC_Printer.My

''' <summary>
''' xUnit builds a new instance for each test, and Dispose closes the forms, so each test gets a
''' fresh database and a fresh default Form1.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The IDs 101, 102 and 104 leave 103 free for the insert test. Only 101 has a returned date.
    ''' </summary>
    Private ReadOnly db As New TestDatabase("INSERT INTO [MRC - Status] VALUES (101, '2026-11-02', '2026-11-20', 'MRC'), (102, '2026-11-05', NULL, 'QSL'), (104, '2026-11-09', NULL, 'MRC');")
    ''' <summary>
    ''' Declared after db, so MRC_PRINTER_DATA already names the new folder when the default Form1
    ''' is created and loads its data.
    ''' </summary>
    Private ReadOnly main As Form1 = MyProject.Forms.Form1

    Public Sub New()
        main.Show()
        ' Lets the shown form handle its pending messages before any test reads its controls.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Focuses the box before changing its text, as a user would, so the next focus change, such as
    ''' ClickPastMessage focusing a button, leaves this box.
    ''' </summary>
    Private Sub Type(ByVal box As Control, ByVal text As String)
        box.Focus()
        box.Text = text
    End Sub

    <Fact>
    Public Sub StartShowsEveryRecordAndTheFirstInTheFields()
        ' A count of 3 means the grid holds only the data rows, with no extra row for adding.
        Assert.Equal(3, main.DataGridView1.Rows.Count)
        Assert.Equal(104, main.DataGridView1.Rows(2).Cells(0).Value)
        Assert.Equal("101", main.txtbMRCNumber.Text)
        ' CDate parses whatever date format the box displays, so the check doesn't depend on the
        ' display format.
        Assert.Equal(#11/2/2026#, CDate(main.txtbDateSent.Text))
        Assert.Equal(#11/20/2026#, CDate(main.txtbDateReturned.Text))
        Assert.Equal("MRC", main.cmbSentVia.Text)
    End Sub

    <Fact>
    Public Sub BrowsingReachesEachRecord()
        main.btnLast.PerformClick()
        Assert.Equal("104", main.txtbMRCNumber.Text)
        main.btnPrevious.PerformClick()
        Assert.Equal("102", main.txtbMRCNumber.Text)
        main.btnFirst.PerformClick()
        Assert.Equal("101", main.txtbMRCNumber.Text)
        main.btnnext.PerformClick()
        Assert.Equal("102", main.txtbMRCNumber.Text)
        ' The navigation buttons also move the grid's current row, here to index 1.
        Assert.Equal(1, main.DataGridView1.CurrentRow.Index)
    End Sub

    <Fact>
    Public Sub ClickingACellPutsItsRowInTheFields()
        main.DataGridView1.CurrentCell = main.DataGridView1.Rows(1).Cells(3)
        ' OnCellContentClick is protected, so reflection raises the grid's CellContentClick as a
        ' click on column 3 of row 1 would, after CurrentCell has been set to that cell.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.DataGridView1, {New DataGridViewCellEventArgs(3, 1)})
        Assert.Equal("102", main.txtbMRCNumber.Text)
        Assert.Equal(#11/5/2026#, CDate(main.txtbDateSent.Text))
        ' Record 102 has a NULL returned date, which shows as an empty box.
        Assert.Equal("", main.txtbDateReturned.Text)
        Assert.Equal("QSL", main.cmbSentVia.Text)
    End Sub

    <Fact>
    Public Sub SearchMakesTheFoundRecordCurrent()
        main.btnSearch.Visible = True ' hidden in the designer, and a hidden button takes no click
        main.txtbSearch.Text = "104"
        main.btnSearch.PerformClick()
        Assert.Equal("104", main.txtbMRCNumber.Text)
        Assert.Equal(2, main.DataGridView1.CurrentRow.Index)
        main.txtbSearch.Text = "999"
        ' 999 matches no record, so exactly one message box appears and the fields stay on 104.
        Assert.Equal(1, TestDatabase.ClickPastMessage(main.btnSearch))
        Assert.Equal("104", main.txtbMRCNumber.Text)
    End Sub

    <Fact>
    Public Sub NewThenSaveInsertsTheTypedRecord()
        main.btnNew.PerformClick()
        Assert.Equal("", main.txtbMRCNumber.Text)
        Type(main.txtbMRCNumber, "103")
        Type(main.txtbDateSent, "2026-12-01")
        Type(main.cmbSentVia, "QSL")
        Assert.Equal(1, TestDatabase.ClickPastMessage(main.btnsave))
        Dim rows As DataTable = db.Execute("SELECT * FROM [MRC - Status] ORDER BY [MRC ID]")
        Assert.Equal(4, rows.Rows.Count)
        ' SQLite returns integer columns as Int64, hence 103L. The returned date was never typed
        ' and is stored as NULL.
        Assert.Equal({103L, #12/1/2026#, DBNull.Value, "QSL"}, rows.Rows(2).ItemArray)
        Assert.Equal({101L, #11/2/2026#, #11/20/2026#, "MRC"}, rows.Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub EditThenSaveUpdatesThatRecordOnly()
        main.btnnext.PerformClick()
        ' Renames record 102 to 105. Because Update finds the record by its original ID, the table
        ' ends with 101, 104 and 105 and gains no fourth row.
        Type(main.txtbMRCNumber, "105")
        Type(main.txtbDateReturned, "2026-12-03")
        TestDatabase.ClickPastMessage(main.btnsave)
        Dim rows As DataTable = db.Execute("SELECT * FROM [MRC - Status] ORDER BY [MRC ID]")
        Assert.Equal({101L, #11/2/2026#, #11/20/2026#, "MRC"}, rows.Rows(0).ItemArray)
        Assert.Equal({104L, #11/9/2026#, DBNull.Value, "MRC"}, rows.Rows(1).ItemArray)
        Assert.Equal({105L, #11/5/2026#, #12/3/2026#, "QSL"}, rows.Rows(2).ItemArray)
    End Sub

    <Fact>
    Public Sub RemoveThenSaveDeletesTheRecord()
        main.btnnext.PerformClick()
        main.btnRemove.Visible = True ' hidden in the designer, and a hidden button takes no click
        main.btnRemove.PerformClick()
        Assert.Equal(2, main.DataGridView1.Rows.Count)
        ' Remove changes only the bound table; the database keeps all three records until Save.
        Assert.Equal(3, db.Execute("SELECT * FROM [MRC - Status]").Rows.Count)
        TestDatabase.ClickPastMessage(main.btnsave)
        Dim rows As DataTable = db.Execute("SELECT [MRC ID] FROM [MRC - Status] ORDER BY [MRC ID]")
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal({101L, 104L}, {rows.Rows(0)(0), rows.Rows(1)(0)})
    End Sub

    <Fact>
    Public Sub CloseClosesTheMainWindow()
        main.btnClose.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub
End Class
