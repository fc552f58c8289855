Imports MRC_Printer.My

Public Class NeededCountiesTests
    Implements IDisposable

    ' Cook already has a QSO Id, so W9XYZ's contact is not needed; the rows are stored out of order.
    Private ReadOnly db As New TestDatabase("INSERT INTO [MRC - Control] VALUES (1, 'Adams', 'CO', NULL), (2, 'Butler', 'OH', NULL), (3, 'Cook', 'IL', 7), (4, 'Dade', 'FL', NULL);" &
        "INSERT INTO [QSO - Master] VALUES (1, 'N5DEF', 4, '2026-10-04', '15:00', '14.056', 'CW', 599), (2, 'K1ABC', 2, '2026-10-02', '13:00', '14.336', 'SSB', 59)," &
        "(3, 'W9XYZ', 3, '2026-10-03', '14:00', '7.188', 'SSB', 59), (4, 'K1ABC', 1, '2026-10-01', '12:00', '14.336', 'SSB', 59);")
    ''' <summary>
    ''' As in Form1Tests, declared after db, so the forms load from this test's folder.
    ''' </summary>
    Private ReadOnly main As Form1 = MyProject.Forms.Form1

    Public Sub New()
        main.Show()
        ' Run in the constructor, so every test starts with Needed_counties shown and Form1
        ' hidden.
        main.CreateMRCAndPrintToolStripMenuItem.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Calls(ByVal grid As DataGridView) As String
        ' Turns each row into call/county and joins the rows with spaces, skipping the grid's
        ' new-row placeholder, so a whole grid compares as one string.
        Return String.Join(" ", grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "/" & r.Cells(1).Value))
    End Function

    <Fact>
    Public Sub CreateMRCAndPrintListsTheNeededContactsInOrder()
        Assert.False(main.Visible)
        Assert.True(MyProject.Forms.Needed_counties.Visible)
        ' Cook is left out because it has a QSO Id. The expected order differs from the stored
        ' order (Dade, Butler, Cook, Adams), so the form sorts the rows it lists.
        Assert.Equal("K1ABC/Adams K1ABC/Butler N5DEF/Dade", Calls(MyProject.Forms.Needed_counties.DataGridView2))
        ' The report value comes back as Int64 (59L), while the date, time and frequency stay
        ' text.
        Assert.Equal({"K1ABC", "Adams", "CO", "2026-10-01", "12:00", "14.336", "SSB", 59L}, MyProject.Forms.Needed_counties.DataGridView2.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
    End Sub

    <Fact>
    Public Sub MoveQsosMovesOneContactPerCallOnce()
        Dim needed As Needed_counties = MyProject.Forms.Needed_counties
        needed.btnMoveQso.PerformClick()
        ' K1ABC has two needed contacts, Adams and Butler, but only the first listed, Adams, is
        ' moved.
        Assert.Equal("K1ABC/Adams N5DEF/Dade", Calls(needed.DataGridView3))
        Assert.Equal({"N5DEF", "Dade", "FL", "2026-10-04", "15:00", "14.056", "CW", 599L}, needed.DataGridView3.Rows(1).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
        needed.btnMoveQso.PerformClick()
        ' A second click adds nothing, because each call has already been moved once.
        Assert.Equal("K1ABC/Adams N5DEF/Dade", Calls(needed.DataGridView3))
    End Sub

    <Fact>
    Public Sub PostMRCsAndCreateMRCAndPrintSwitchBetweenTheSameForms()
        Dim needed As Needed_counties = MyProject.Forms.Needed_counties
        needed.btnMoveQso.PerformClick()
        needed.PostMRCsToolStripMenuItem.PerformClick()
        Assert.False(needed.Visible)
        Assert.True(main.Visible)
        ' Both menu items reuse the default form instances instead of creating new ones.
        Assert.Same(main, MyProject.Forms.Form1)
        main.CreateMRCAndPrintToolStripMenuItem.PerformClick()
        Assert.Same(needed, MyProject.Forms.Needed_counties)
        Assert.True(needed.Visible)
        ' Switching back leaves both grids' contents as they were.
        Assert.Equal("K1ABC/Adams K1ABC/Butler N5DEF/Dade", Calls(needed.DataGridView2))
        Assert.Equal("K1ABC/Adams N5DEF/Dade", Calls(needed.DataGridView3))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub
End Class
