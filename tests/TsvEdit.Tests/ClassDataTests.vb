''' <summary>
''' Exercises ClassDATA's tab-separated table. Load writes text into a fresh test folder and reads
''' it with read参照表. The tests then check three things: the column count taken from the first line,
''' blank-line skipping, and padding of short rows. They also cover insert, delete and the saved
''' format, plus the numbering of first columns done by Form番号加工's private file加工.
''' </summary>
Public Class ClassDataTests
    Private Shared Function Load(text As String) As ClassDATA
        Dim p = Path.Combine(TestFolder.Make(), "t.tsv")
        File.WriteAllText(p, text)
        Dim t As New ClassDATA
        t.read参照表(p)
        Return t
    End Function

    <Fact>
    Public Sub LoadTakesTheFirstLinesColumnsAndSkipsBlankLines()
        ' The first line "1, a" fixes two columns, and the blank line adds no row. In "2, b,
        ' extra" the third value is dropped. "3" becomes row 2 with DBNull in column 1, and item
        ' returns "" for that cell and for the out-of-range column 2.
        Dim t = Load("1" & vbTab & "a" & vbCrLf & vbCrLf & "2" & vbTab & "b" & vbTab & "extra" & vbCrLf & "3" & vbCrLf)
        Assert.Equal(2, t.列数)
        Assert.Equal(3, t.行数)
        Assert.Equal("b", t.item(1, 1))
        Assert.Equal("", t.item(1, 2))
        Assert.Equal(DBNull.Value, t.Dt.Rows(2)(1))
        Assert.Equal("", t.item(2, 1))
        ' A file with no tab in its first line gives one column and leaves Dt Nothing.
        Assert.Null(Load("only" & vbCrLf & "one" & vbCrLf).Dt)
    End Sub

    <Fact>
    Public Sub InsertDeleteAndSaveWriteTabsAndCrLf()
        Dim t = Load("1" & vbTab & "a" & vbCrLf & "2" & vbTab & "b" & vbCrLf)
        ' Inserting at 1 pushes "2, b" to row 2. Deleting row 0 then moves "new" to row 0 and "2,
        ' b" to row 1, so item reports "" for the now missing row 2.
        t.挿入(1)
        t.Dt.Rows(1)(0) = "new"
        Assert.Equal("b", t.item(2, 1))
        t.削除(0)
        Assert.Equal("", t.item(2, 0))
        Dim p = Path.Combine(TestFolder.Make(), "out.tsv")
        t.保存(p)
        Assert.Equal("new" & vbTab & vbCrLf & "2" & vbTab & "b" & vbCrLf, File.ReadAllText(p))
    End Sub

    <Fact>
    Public Sub NumberFormatRewritesOnlyNumericFirstColumns()
        Dim d = TestFolder.Make()
        Dim f As New FormFiles
        ' FormFiles takes the folder from the command line, and Form番号加工 shows that folder as its
        ' title.
        SetArgs(d)
        f.Show()
        Dim result = ""
        Using WhenShown(Of Form番号加工)(Sub(fm)
                                          Assert.Equal(d, fm.Text)
                                          fm.ComboBox書式.Text = "000"
                                          ' With format 000, "1" becomes "001", "12" becomes
                                          ' "012", "1.5" becomes "001.5" and "1,234" becomes
                                          ' "1234". "3000000000", the "x" row and the blank line
                                          ' pass unchanged.
                                          result = CallPrivate(fm, "file加工", "1" & vbTab & "A" & vbTab & "x" & vbCrLf & "x" & vbTab & "B" & vbCrLf & vbCrLf & "12" & vbCrLf & "1.5" & vbCrLf & "1,234" & vbCrLf & "3000000000" & vbCrLf)
                                          fm.Close()
                                      End Sub)
            f.TSVファイル番号加工ToolStripMenuItem.PerformClick()
        End Using
        f.Close()
        Assert.Equal("001" & vbTab & "A" & vbTab & "x" & vbCrLf & "x" & vbTab & "B" & vbCrLf & vbCrLf & "012" & vbCrLf & "001.5" & vbCrLf & "1234" & vbCrLf & "3000000000" & vbCrLf, result)
    End Sub
End Class
