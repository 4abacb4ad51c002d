''' <summary>
''' Drives FormData, the grid editor for one TSV file, through its menu items and its drop handler.
''' The tests cover row insert and delete at the current cell, the column-width toggle, closing
''' without edits, and loading dropped files. Cells joins one grid row's values with commas so that
''' a whole row can be compared at once.
''' </summary>
Public Class FormDataTests
    Private Shared Function Cells(f As FormData, row As Integer) As String
        Return String.Join(",", Enumerable.Range(0, f.DataGridView1.ColumnCount).Select(Function(c) f.DataGridView1.Rows(row).Cells(c).Value.ToString()))
    End Function

    <Fact>
    Public Sub EditorInsertsAndDeletesRowsAndSwitchesColumnWidth()
        Dim d = TestFolder.Make()
        Dim f As New FormData With {.tsvPath = Path.Combine(d, "a.tsv")}
        f.Show()
        Assert.Equal({"A", "B", "C"}, f.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(0)

        ' Inserting while the current cell is in row 1 puts an empty row there and moves "2,B,y"
        ' down to row 2.
        f.行挿入AToolStripMenuItem.PerformClick()
        Assert.Equal(",,", Cells(f, 1))
        Assert.Equal("2,B,y", Cells(f, 2))

        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        ' Deleting row 0 removes "1,A,x", so the empty inserted row becomes the first row.
        f.行削除DToolStripMenuItem.PerformClick()
        Assert.Equal(",,", Cells(f, 0))
        Assert.Equal("2,B,y", Cells(f, 1))

        ' The same item toggles the mode. The first click turns autosizing off and relabels the
        ' item 列幅自動, and the second click restores AllCells.
        f.列幅解除ToolStripMenuItem.PerformClick()
        Assert.Equal(DataGridViewAutoSizeColumnsMode.None, f.DataGridView1.AutoSizeColumnsMode)
        Assert.Equal("列幅自動", f.列幅解除ToolStripMenuItem.Text)
        f.列幅解除ToolStripMenuItem.PerformClick()
        Assert.Equal(DataGridViewAutoSizeColumnsMode.AllCells, f.DataGridView1.AutoSizeColumnsMode)
        ' Closing now would ask whether to save, so the changed editor is only hidden.
        f.Hide()
    End Sub

    <Fact>
    Public Sub ClosingWithoutAChangeLeavesTheFileAndKeepsTheWindowSize()
        Dim p = Path.Combine(TestFolder.Make(), "a.tsv")
        ' The bytes are compared afterwards, so any rewrite on close fails the test even if the
        ' content were the same.
        Dim before = File.ReadAllBytes(p)
        Using f As New FormData With {.tsvPath = p}
            f.Show()
            f.Size = New Size(520, 310)
            f.Close()
        End Using
        Assert.Equal(before, File.ReadAllBytes(p))
        ' Closing stores the window's size in the settings width and height.
        Assert.Equal(520, Global.TsvEdit.My.Settings.width)
        Assert.Equal(310, Global.TsvEdit.My.Settings.height)
    End Sub

    <Fact>
    Public Sub DroppingTsvFilesLoadsEachInTurn()
        Dim d = TestFolder.Make()
        Using f As New FormData With {.tsvPath = Path.Combine(d, "a.tsv")}
            f.Show()
            For Each name In {Path.Combine("sub", "b.tsv"), "a.tsv"}
                Dim drop As New DataObject(DataFormats.FileDrop, {Path.Combine(d, name)})
                ' The private handler is called directly with a FileDrop of one path. Dropping
                ' sub\b.tsv and then a.tsv shows that the title follows each file in turn.
                CallPrivate(f, "DataGridView1_DragDrop", f.DataGridView1, New DragEventArgs(drop, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
                Assert.Equal(Path.Combine(d, name), f.Text)
            Next
            Assert.Equal("1,A,x", Cells(f, 0))
            ' RowCount minus one must equal a.tsv's two lines, so the reload replaced b.tsv's row
            ' instead of adding to it.
            Assert.Equal(2, f.DataGridView1.RowCount - 1)
            f.Close()
        End Using
    End Sub
End Class
