''' <summary>
''' Each test builds a project folder through NewSite with one copy setting from src to dst, then
''' opens the copy window from the main form and clicks its buttons. Afterwards it checks the copied
''' files, the .tsv dictionaries, the window title and the project.xml read back. After a run the
''' title shows "N files Copyed", or the setting name when nothing was copied. CloseAll ends each
''' step so that the saved settings are the ones read next, and WhenShown answers the modal detail
''' dialogs.
''' </summary>
Public Class FileCopyTests
    ''' <summary>
    ''' A project "site" with src (trip.2010.jpg, b.txt and the folders ver.2 and sub with a file each)
    ''' and one copy setting from src to dst, shaped by setup.
    ''' </summary>
    Private Shared Function NewCopyProject(setup As Action(Of DataRow)) As String
        Dim site = NewSite(Sub(c)
                               c.Krow("checkファイル複写") = "True"
                               With c.TbF.Rows(0)
                                   .Item("名前") = "copy"
                                   .Item("元フォルダ") = "src"
                                   .Item("先フォルダ") = "dst"
                               End With
                               ' Runs after the common values, so each test's own settings
                               ' override them.
                               setup(c.TbF.Rows(0))
                           End Sub)
        ' The dots in "trip.2010.jpg" and "ver.2" exercise splitting names on "." Each file's
        ' content is its own relative path, so a copy can be traced back to its source.
        For Each f In {"trip.2010.jpg", "b.txt", Path.Combine("ver.2", "c.txt"), Path.Combine("sub", "d.txt")}
            ' GetDirectoryName is needed so that the nested entries create ver.2 and sub.
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(site, "src", f)))
            File.WriteAllText(Path.Combine(site, "src", f), f)
        Next
        Return site
    End Function

    Private Shared Function OpenCopyWindow() As formファイル複写
        Return OpenFromMain(Of formファイル複写)(Function(f) f.Buttonファイル複写)
    End Function

    Private Shared Function Lines(file As String) As String()
        ' Sorting makes the checks independent of the order in which dictionary lines are written.
        Return IO.File.ReadAllText(file).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub PlainCopyMirrorsTheSourceAndCountsTheFiles()
        Dim site = NewCopyProject(Sub(r) Return)
        Dim w = OpenCopyWindow()
        w.Button複写実行.PerformClick()
        ' Four files means the two in subfolders were copied too.
        Assert.Equal("4 files Copyed", w.Text)
        Assert.Equal(Path.Combine("ver.2", "c.txt"), File.ReadAllText(Path.Combine(site, "dst", "ver.2", "c.txt")))
        Assert.True(File.Exists(Path.Combine(site, "dst", "trip.2010.jpg")))
        CloseAll()
    End Sub

    <Fact>
    Public Sub NumberedCopyNamesFilesAndFoldersAndWritesBothDictionaries()
        Dim site = NewCopyProject(Sub(r)
                                      r("複写方式") = "B:複写先ファイル名の連番化"
                                      r("B分割して辞書を作成する") = True
                                      r("B分離記号") = "."
                                      r("Cフォルダ名を連番化する") = True
                                      r("C辞書を作成する") = True
                                  End Sub)
        OpenCopyWindow().Button複写実行.PerformClick()
        CloseAll()
        Dim dst = Path.Combine(site, "dst")
        Dim files = Lines(Path.Combine(dst, "@.tsv"))
        ' Only the two top-level files appear in dst's @.tsv.
        Assert.Equal(2, files.Length)
        For Each line In files
            Dim f = line.Split(vbTab(0))
            Dim copied = Directory.GetFiles(dst, f(0) & ".*").Single()
            ' Rejoining the parts restores the source name. "number, trip, 2010" becomes
            ' "trip.2010" plus ".jpg", which is the content written into that file.
            Assert.Equal(String.Join(".", f.Skip(1)) & Path.GetExtension(copied), File.ReadAllText(copied))
        Next
        Assert.Contains(files, Function(l) l.EndsWith(vbTab & "trip" & vbTab & "2010"))
        Dim folders = Lines(Path.Combine(dst, "@folderNames.tsv"))
        Assert.Equal(2, folders.Length)
        For Each line In folders
            Dim f = line.Split(vbTab(0))
            ' Folder numbers are two characters long, and each folder's single file is numbered
            ' 001.txt.
            Assert.Equal(2, f(0).Length)
            Assert.Equal(Path.Combine(f(1), If(f(1) = "ver.2", "c.txt", "d.txt")), File.ReadAllText(Path.Combine(dst, f(0), "001.txt")))
        Next
    End Sub

    <Fact>
    Public Sub SameDateCopyIsSkippedOnTheNextRun()
        Dim site = NewCopyProject(Sub(r) r("複写条件") = "同名で同更新日の既存ファイルは更新しない")
        Dim w = OpenCopyWindow()
        w.Button複写実行.PerformClick()
        Assert.Equal("4 files Copyed", w.Text)
        w.Button複写実行.PerformClick()
        ' The second run copies nothing, so the title falls back to the setting name.
        Assert.Equal("copy", w.Text)
        ' Only b.txt now has a newer date, so only it is copied again.
        File.SetLastWriteTime(Path.Combine(site, "src", "b.txt"), Date.Now.AddMinutes(1))
        w.Button複写実行.PerformClick()
        Assert.Equal("1 files Copyed", w.Text)
        CloseAll()
    End Sub

    <Fact>
    Public Sub DeleteStepSendsFilesTheSourceLacksToTheTrashAndKeepsTheDictionary()
        Dim trash = NewFolder()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", trash)
        Dim site = NewCopyProject(Sub(r)
                                      r("複写方式") = "B:複写先ファイル名の連番化"
                                      r("削除指定") = "複写元フォルダに無いファイルは削除"
                                      r("サブフォルダ処理") = False
                                  End Sub)
        Directory.CreateDirectory(Path.Combine(site, "dst"))
        File.WriteAllText(Path.Combine(site, "dst", "old.txt"), "old")
        OpenCopyWindow().Button複写実行.PerformClick()
        CloseAll()
        ' old.txt is absent from src, so it is moved to the trash along with its .trashinfo entry.
        Assert.False(File.Exists(Path.Combine(site, "dst", "old.txt")))
        Assert.Equal("old", File.ReadAllText(Path.Combine(trash, "Trash", "files", "old.txt")))
        Assert.Contains("Path=", File.ReadAllText(Path.Combine(trash, "Trash", "info", "old.txt.trashinfo")))
        ' The numbered dictionary survives the delete step.
        Assert.Equal(2, Lines(Path.Combine(site, "dst", "@.tsv")).Length)
        ' サブフォルダ処理 is off, so sub is not copied.
        Assert.False(Directory.Exists(Path.Combine(site, "dst", "sub")))
    End Sub

    <Fact>
    Public Sub DetailDialogsShowTheirOptionsAndWhatIsSetIsKept()
        Dim site = NewCopyProject(Sub(r) r("複写方式") = "C:辞書で名前変更")
        Dim w = OpenCopyWindow()
        ' The handler runs while PerformClick is blocked in the dialog's modal loop. Using stops
        ' the timer afterwards.
        Using WhenShown(Of Formファイル複写設定D)(Sub(dlg)
                                                 dlg.TextBox辞書ファイル.Text = "names.tsv"
                                                 ' WriteValue pushes the text into the bound row,
                                                 ' because the box never loses focus to do so itself.
                                                 dlg.TextBox辞書ファイル.DataBindings("Text").WriteValue()
                                                 dlg.Close()
                                             End Sub)
            w.Button設定.PerformClick()
        End Using
        CloseAll()
        Dim c As New C設定(New 設定DataSet)
        c.Read(Path.Combine(site, "project.xml"))
        Assert.Equal("names.tsv", c.TbF.Rows(0)("D辞書ファイル"))
        ' Switching to method B makes Button設定 open Formファイル複写設定B.
        c.TbF.Rows(0)("複写方式") = "B:複写先ファイル名の連番化"
        c.write(Path.Combine(site, "project.xml"))

        w = OpenCopyWindow()
        Using WhenShown(Of Formファイル複写設定B)(Sub(b)
                                                 Assert.True(b.ComboBoxB番号書式.Visible)
                                                 Assert.False(b.ComboBoxC番号書式.Visible)
                                                 b.CheckBoxファイル名を連番化する.Checked = False
                                                 Assert.False(b.ComboBoxB番号書式.Visible)
                                                 ' Unchecking numbering also unchecks the dialog's
                                                 ' dictionary box.
                                                 Assert.False(b.CheckBoxBファイル名辞書を作成する.Checked)
                                                 b.CheckBoxフォルダ名を連番化する.Checked = True
                                                 Assert.True(b.ComboBoxC番号書式.Visible)
                                                 b.Close()
                                             End Sub)
            w.Button設定.PerformClick()
        End Using
        CloseAll()
        c.Read(Path.Combine(site, "project.xml"))
        Assert.Equal("false", c.TbF.Rows(0)("Bファイル名を連番化する").ToString().ToLower())
        Assert.False(c.TbF.Rows(0)("B辞書を作成する"))
        Assert.True(c.TbF.Rows(0)("Cフォルダ名を連番化する"))
    End Sub

    <Fact>
    Public Sub BatchRunsTheTickedSettingsAndMainBatchRunsIt()
        Dim site = NewCopyProject(Sub(r) r("一括処理対象") = "False")
        Dim w = OpenCopyWindow()
        w.Button追加.PerformClick()
        w.Button追加.PerformClick()
        ' Index 2 is the second added setting. Deleting it leaves the original and one new
        ' setting.
        w.ListBox1.SelectedIndex = 2
        w.Button設定削除.PerformClick()
        Assert.Equal(2, w.ListBox1.Items.Count)
        w.ListBox1.SelectedIndex = 1
        Assert.Equal("新規複写設定", w.TextBox名前.Text)
        Dim drop As New DataObject(DataFormats.FileDrop, {Path.Combine(site, "src")})
        ' The drop handler is private and is called by reflection with the full path of src. The
        ' box shows it relative to the project.
        CallPrivate(w, "TextBox元フォルダ_DragDrop", w.TextBox元フォルダ, New DragEventArgs(drop, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
        Assert.Equal("src", w.TextBox元フォルダ.Text)
        w.TextBox先フォルダ.Text = "dst2"
        For Each box In {w.TextBox元フォルダ, w.TextBox先フォルダ}
            box.DataBindings("Text").WriteValue()
        Next
        ' Only the new setting is ticked, so only dst2 should be written.
        w.Button一括複写処理.PerformClick()
        w.Close()
        Assert.False(Directory.Exists(Path.Combine(site, "dst")))
        Assert.True(File.Exists(Path.Combine(site, "dst2", "b.txt")))

        ' Cleared so the main form's batch run must recreate dst2 itself.
        Directory.Delete(Path.Combine(site, "dst2"), True)
        Dim f = Global.HomePageMatrix.My.MyProject.Forms.FormMain
        f.タブ.SelectedIndex = 0
        f.Button一括実行.PerformClick()
        f.Close()
        ' The setting edited in the copy window was saved when it closed, and the main batch runs
        ' it again.
        Assert.True(File.Exists(Path.Combine(site, "dst2", "b.txt")))
    End Sub
End Class
