''' <summary>
''' Tests FormFiles, the window that lists a folder named on the command line. Subfolders come
''' first, marked with "&gt;", and .tsv files follow as paths relative to that folder, including
''' files inside subfolders. Selecting an entry either enters the folder or opens the file in
''' FormData, and two menu items open a file dialog and a folder dialog. Each test calls SetArgs
''' before creating the form, and WhenShown callbacks inspect or drive the windows that open
''' meanwhile and then close them.
''' </summary>
Public Class FormFilesTests
    <Fact>
    Public Sub FolderArgumentListsFoldersAndTsvFilesAndNavigates()
        Dim d = TestFolder.Make()
        SetArgs(d)
        Using f As New FormFiles
            f.Show()
            Assert.Equal(d, f.Text)
            Dim items = f.ListBox1.Items.Cast(Of String)().ToList()
            Assert.Equal(">sub", items(0))
            ' File order is not asserted, so the entries are sorted before comparing a.tsv with
            ' sub\b.tsv.
            Assert.Equal({"a.tsv", Path.Combine("sub", "b.tsv")}, items.Skip(1).OrderBy(Function(s) s))

            ' Selecting ">sub" enters that folder. Its list then holds only b.tsv, named relative
            ' to the new folder.
            f.ListBox1.SelectedIndex = 0
            Assert.Equal(Path.Combine(d, "sub"), f.Text)
            Assert.Equal({"b.tsv"}, f.ListBox1.Items.Cast(Of String)())

            ' Going up restores the root's three entries: ">sub", a.tsv and sub\b.tsv.
            f.Button上階層.PerformClick()
            Assert.Equal(d, f.Text)
            Assert.Equal(3, f.ListBox1.Items.Count)
        End Using
        ' A folder given with its closing separator lists the same entries.
        SetArgs(d & Path.DirectorySeparatorChar)
        Using f As New FormFiles
            f.Show()
            Assert.Equal(">sub", f.ListBox1.Items(0))
        End Using
    End Sub

    <Fact>
    Public Sub TsvArgumentOpensTheEditorAndClosingItEndsTheProgram()
        Dim d = TestFolder.Make()
        ' With a .tsv argument the editor opens and is closed inside f.Show(). By the time Show
        ' returns, rows holds a.tsv's two lines and FormFiles has not become visible.
        SetArgs(Path.Combine(d, "a.tsv"))
        Dim rows = -1
        Using WhenShown(Of FormData)(Sub(e)
                                         rows = e.DataGridView1.RowCount - 1
                                         e.Close()
                                     End Sub)
            Using f As New FormFiles
                f.Show()
                Assert.Equal(2, rows)
                Assert.False(f.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ClickingATsvEntryOpensItInTheEditor()
        Dim d = TestFolder.Make()
        SetArgs(d)
        Dim title = "", header = ""
        Using f As New FormFiles
            f.Show()
            Using WhenShown(Of FormData)(Sub(e)
                                             title = e.Text
                                             ' Column 1's header "B" joined with row 1's value "B"
                                             ' gives "BB", which shows that a.tsv was loaded with
                                             ' its own headers.
                                             header = e.DataGridView1.Columns(1).HeaderText & e.DataGridView1.Rows(1).Cells(1).Value
                                             e.Close()
                                         End Sub)
                f.ListBox1.SelectedItem = "a.tsv"
            End Using
        End Using
        Assert.Equal(Path.Combine(d, "a.tsv"), title)
        Assert.Equal("BB", header)
    End Sub

    <Fact>
    Public Sub FileDialogOpensTheChosenTsv()
        Dim d = TestFolder.Make()
        SetArgs(d)
        Dim title = ""
        Using f As New FormFiles
            f.Show()
            Using WhenShown(Of FormData)(Sub(e)
                                             title = e.Text
                                             e.Close()
                                         End Sub)
                Using WhenShown(Of Form)(Sub(dlg)
                                             ' The callback types sub\b.tsv into the dialog's
                                             ' fileNameComboBox and clicks its openSaveButton, as
                                             ' a user would. The outer WhenShown then catches the
                                             ' FormData that opens.
                                             Dim box = CType(Field(f.OpenFileDialog1, "fileNameComboBox"), ComboBox)
                                             box.Text = Path.Combine(d, "sub", "b.tsv")
                                             CType(Field(f.OpenFileDialog1, "openSaveButton"), Button).PerformClick()
                                         End Sub)
                    f.TSVファイル指示ToolStripMenuItem.PerformClick()
                End Using
            End Using
        End Using
        Assert.Equal(Path.Combine(d, "sub", "b.tsv"), title)
    End Sub

    <Fact>
    Public Sub FolderDialogListsTheChosenFolder()
        Dim d = TestFolder.Make()
        SetArgs(d)
        Using f As New FormFiles
            f.Show()
            Using WhenShown(Of Form)(Sub(dlg)
                                         ' The callback sets the dialog's SelectedPath to sub
                                         ' before pressing its okButton. The window then lists
                                         ' only b.tsv.
                                         f.FolderBrowserDialog1.SelectedPath = Path.Combine(d, "sub")
                                         CType(Field(f.FolderBrowserDialog1, "okButton"), Button).PerformClick()
                                     End Sub)
                f.フォルダ指定ToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal(Path.Combine(d, "sub"), f.Text)
            Assert.Equal({"b.tsv"}, f.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub
End Class
