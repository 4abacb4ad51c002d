''' <summary>
''' Tests the letter image window opened from the main form. Its buttons write a job file,
''' letterimage\exec.letjob, which Job reads back, and the renderer writes PNGs into the project.
''' NewLetterProject makes two dictionaries, a and b, with two lines each, and one preset on a. Each
''' test then checks the job's setting and info tables and the PNG names produced. The batch test
''' also runs the main window's batch and, last, a batch with every preset deleted.
''' </summary>
Public Class LetterTests
    ''' <summary>
    ''' A project "site" with dictionaries words/a/dict.tsv and words/b/dict.tsv and one preset on the first
    ''' one writing to out/a, shaped by setup.
    ''' </summary>
    Private Shared Function NewLetterProject(setup As Action(Of DataRow)) As String
        Dim site = NewSite(Sub(c)
                               c.Krow("check文字画像作成") = "True"
                               With c.DatasetA1.Tables("M文字画像").Rows(0)
                                   .Item("辞書ファイル") = "words\a\dict.tsv"
                                   .Item("出力フォルダ") = "out\a"
                                   .Item("反復区分") = "0 指定ファイル・フォルダで処理"
                               End With
                               ' setup runs last, so each test can override any of the preset's
                               ' fields.
                               setup(c.DatasetA1.Tables("M文字画像").Rows(0))
                           End Sub)
        For Each f In {"a", "b"}
            Directory.CreateDirectory(Path.Combine(site, "words", f))
            ' Each line is a key and a text separated by a tab, for example a1 Hello and a2 World.
            File.WriteAllText(Path.Combine(site, "words", f, "dict.tsv"), f & "1" & vbTab & "Hello" & vbCrLf & f & "2" & vbTab & "World" & vbCrLf)
        Next
        Return site
    End Function

    Private Shared Function OpenLetterWindow() As Form文字画像
        Return OpenFromMain(Of Form文字画像)(Function(f) f.Button文字画像作成)
    End Function

    Private Shared Function Job(site As String) As DataSet
        Dim ds As New DataSetLetter
        ' Read with Text.Encoding.Default, the encoding that the setting row's 処理対象文字種別 names.
        Using r As New StreamReader(Path.Combine(site, "letterimage", "exec.letjob"), Text.Encoding.Default)
            ds.ReadXml(r)
        End Using
        Return ds
    End Function

    Private Shared Function Pngs(folder As String) As String()
        Return Directory.GetFiles(folder, "*.png").Select(Function(p) Path.GetFileName(p)).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub SettingSendsOneInfoRowAndTheRendererWritesTheSettingFile()
        Dim site = NewLetterProject(Sub(r) Return)
        ' The 設定 button sends a job with a single info row, for the preset's dictionary.
        OpenLetterWindow().Button設定.PerformClick()
        CloseAll()
        Dim ds = Job(site)
        Assert.Equal("設定", ds.Tables("setting").Rows(0)("処理区分"))
        Assert.Equal(Text.Encoding.Default.WebName, ds.Tables("setting").Rows(0)("処理対象文字種別"))
        Dim info = ds.Tables("info").Rows.Cast(Of DataRow)().Single()
        Assert.Equal(Path.Combine(site, "words", "a", "dict.tsv"), Path.GetFullPath(info("処理対象")))
        Assert.Equal(Path.Combine(site, "out", "a"), Path.GetFullPath(info("出力フォルダ")))
        ' The setting file is stored by absolute path as set0.letset beside the job, and it must
        ' contain the preset's output folder.
        Assert.Equal(Path.Combine(site, "letterimage", "set0.letset"), info("設定ファイル"))
        Assert.Contains("<出力フォルダ>", File.ReadAllText(info("設定ファイル")))
    End Sub

    <Fact>
    Public Sub MakingDrawsOnePngPerLineNamedFromTheChosenColumn()
        Dim site = NewLetterProject(Sub(r)
                                        ' Column 1 (Hello, World) names the files and column 0
                                        ' (a1, a2) is drawn. The drawn key is wider than it is
                                        ' tall.
                                        r("出力名列") = 1
                                        r("作成文列") = 0
                                    End Sub)
        OpenLetterWindow().Button文字画像作成.PerformClick()
        CloseAll()
        Assert.Equal("作成", Job(site).Tables("setting").Rows(0)("処理区分"))
        Assert.Equal({"Hello.png", "World.png"}, Pngs(Path.Combine(site, "out", "a")))
        Using b As New Bitmap(Path.Combine(site, "out", "a", "Hello.png"))
            Assert.True(b.Width > b.Height)
        End Using
    End Sub

    <Fact>
    Public Sub MakingOverATreeTakesEveryFolderAtTheDepthWithTheDictionary()
        ' With this 反復区分, the sibling folder b at the same depth is processed too. That gives one
        ' info row per folder, and out\b mirrors out\a.
        Dim site = NewLetterProject(Sub(r) r("反復区分") = "1 姉妹フォルダも同様に一括処理")
        OpenLetterWindow().Button文字画像作成.PerformClick()
        CloseAll()
        Assert.Equal(2, Job(site).Tables("info").Rows.Count)
        Assert.Equal({"a1.png", "a2.png"}, Pngs(Path.Combine(site, "out", "a")))
        Assert.Equal({"b1.png", "b2.png"}, Pngs(Path.Combine(site, "out", "b")))
    End Sub

    <Fact>
    Public Sub BatchSendsEveryPresetInOneJobAndMainBatchRunsIt()
        Dim site = NewLetterProject(Sub(r) Return)
        Dim w = OpenLetterWindow()
        ' Adds a second preset, which is then selected and pointed at dictionary b and out\b.
        w.Button追加.PerformClick()
        w.ListBox1.SelectedIndex = 1
        w.TextBox辞書ファイル.Text = "words\b\dict.tsv"
        w.TextBox出力フォルダ.Text = "out\b"
        w.ComboBox反復区分.Text = "0"
        For Each c As Control In {w.TextBox辞書ファイル, w.TextBox出力フォルダ, w.ComboBox反復区分}
            ' WriteValue stores each control's text in the bound preset field without waiting for
            ' focus to move.
            c.DataBindings("Text").WriteValue()
        Next
        w.Button一括処理.PerformClick()
        w.Close()
        ' The batch puts both presets into one job, so it has two info rows.
        Assert.Equal(2, Job(site).Tables("info").Rows.Count)
        Assert.Equal({"b1.png", "b2.png"}, Pngs(Path.Combine(site, "out", "b")))

        ' Output is deleted so that the main window's batch must draw both dictionaries again.
        Directory.Delete(Path.Combine(site, "out"), True)
        Dim f = Global.HomePageMatrix.My.MyProject.Forms.FormMain
        f.タブ.SelectedIndex = 0
        ' The main window's ticks come from the project: letter images ticked and file copy not.
        Assert.True(f.CheckBox文字画像作成.Checked)
        Assert.False(f.CheckBoxファイル複写.Checked)
        f.Button一括実行.PerformClick()
        f.Close()
        Assert.Equal({"a1.png", "a2.png"}, Pngs(Path.Combine(site, "out", "a")))
        Assert.Equal({"b1.png", "b2.png"}, Pngs(Path.Combine(site, "out", "b")))

        ' With every preset deleted the batch sends an empty job.
        Dim empty = OpenLetterWindow()
        ' Deletes the presets one by one until the list is empty.
        While empty.ListBox1.Items.Count > 0
            empty.ListBox1.SelectedIndex = 0
            empty.Button削除.PerformClick()
        End While
        empty.Button一括処理.PerformClick()
        CloseAll()
        ' An empty batch still writes a job, and it has no info rows.
        Assert.Equal(0, Job(site).Tables("info").Rows.Count)
    End Sub
End Class
