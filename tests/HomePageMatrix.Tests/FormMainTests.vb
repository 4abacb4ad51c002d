''' <summary>
''' Drives the main window through its default form instance against project folders built on disk,
''' and checks how it lists projects, switches between them and keeps its state. Each test shows the
''' form, acts on its controls or on the settings object A設定 and the folder 基本フォルダ, then closes it.
''' Switching projects and closing the form are the points where project.xml is written, so every
''' file check comes after one of them. The saved selection, tab and size come back through
''' My.Settings, so anything a test sets there must happen before Show.
''' </summary>
Public Class FormMainTests
    ''' <summary>
    ''' Returns the VB default instance; once Close has disposed it, the next call gives a fresh
    ''' form, which is how a test checks what a new window reads back.
    ''' </summary>
    Private Shared Function Main() As FormMain
        Return Global.HomePageMatrix.My.MyProject.Forms.FormMain
    End Function

    Private Shared Function Projects(f As FormMain) As String()
        ' Sorted so the assertions do not depend on list order. Entries keep the one-character
        ' prefix, " " or ">", that the list box shows.
        Return f.ListBoxProject.Items.Cast(Of String)().OrderBy(Function(s) s).ToArray()
    End Function

    ''' <summary>p1 and p2 each get a project.xml whose index page is named after the folder, shaped further by setup.</summary>
    Private Shared Function NewProjectsWithSettings(Optional setup As Action(Of String, C設定) = Nothing) As String
        ' Only p1 and p2 get settings written below, so any other entry in this folder keeps what
        ' NewProjects gave it.
        Dim d = NewProjects()
        For Each name In {"p1", "p2"}
            Dim c As New C設定(New 設定DataSet)
            c.Read("")
            ' Naming the index page after the folder, for example p1.html, lets a test tell which
            ' project's settings are loaded.
            c.Krow("indexhtmlPath") = name & ".html"
            ' setup runs after the default index page is set, so it can override that value or add
            ' ticks per project name.
            If setup IsNot Nothing Then setup(name, c)
            ' Written inside the project's own folder, where the main form later reads it and
            ' 設定ファイルパス points.
            c.write(Path.Combine(d, name, "project.xml"))
        Next
        Return d
    End Function

    <Fact>
    Public Sub StartListsProjectsAndShortcutsAndReadsTheSavedSelection()
        NewProjectsWithSettings()
        ' Set before Show, because the form reads selectIX when it starts and chooses its first
        ' entry from it.
        Global.HomePageMatrix.My.MySettings.Default.selectIX = 1
        Dim f = Main()
        f.Show()
        ' The " " and ">" prefixes tell apart the two kinds of entry named in the test.
        Assert.Equal({" p1", " p2", ">third"}, Projects(f))
        Assert.Equal(1, f.ListBoxProject.SelectedIndex)
        Assert.Equal(f.ListBoxProject.Text, f.Buttonプロジェクト名.Text)
        ' The loaded settings must belong to the selected entry. For " p2", Trim drops the prefix,
        ' which gives p2.html.
        Assert.Equal(f.ListBoxProject.Text.Trim() & ".html", A設定.Krow("indexhtmlPath"))
        Assert.Equal(Path.Combine(基本フォルダ, "project.xml"), f.設定ファイルパス)
        f.Close()
    End Sub

    <Fact>
    Public Sub AProjectXmlWithoutTheLetterImageTickShowsItsOwnTicksAndKeepsThem()
        ' p1 ticks all three boxes and p2 clears them. Both tick file copy, and p2 has no value at
        ' all (DBNull) for check文字画像作成.
        Dim d = NewProjectsWithSettings(Sub(name, c)
                                            For Each check In {"check文字画像作成", "check画像複写", "checkHTML生成"}
                                                c.Krow(check) = (name = "p1").ToString()
                                            Next
                                            c.Krow("checkファイル複写") = "True"
                                            If name = "p2" Then c.Krow("check文字画像作成") = DBNull.Value
                                        End Sub)
        Dim f = Main()
        f.Show()
        ' Going from p1 to p2 moves from ticked to unticked boxes, so any tick carried over from
        ' p1 would show in the assertion.
        f.ListBoxProject.SelectedItem = " p1"
        f.ListBoxProject.SelectedItem = " p2"
        Assert.Equal({True, False, False, False}, {f.CheckBoxファイル複写.Checked, f.CheckBox文字画像作成.Checked, f.CheckBox画像複写.Checked, f.CheckBoxHTML生成.Checked})
        f.Close()
        ' Closing saves p2, and its file must keep its own False ticks rather than p1's True.
        Dim xml = File.ReadAllText(Path.Combine(d, "p2", "project.xml"))
        Assert.Contains("<check画像複写>False</check画像複写>", xml)
        Assert.Contains("<checkHTML生成>False</checkHTML生成>", xml)
        Assert.Contains("<checkファイル複写>True</checkファイル複写>", xml)
    End Sub

    <Fact>
    Public Sub NewProjectDialogCreatesTheFolderAndListsIt()
        Dim d = NewProjects()
        Dim f = Main()
        f.Show()
        ' The handler is in place before the click that opens the dialog, and the Using block
        ' limits it to that click.
        Using WhenShown(Of Form新規プロジェクト)(Sub(dlg)
                                                 dlg.TextBox新規名.Text = "made"
                                                 dlg.Button作成.PerformClick()
                                             End Sub)
            f.Button新規.PerformClick()
        End Using
        Assert.True(Directory.Exists(Path.Combine(d, "made")))
        ' A folder created through the dialog is listed with the same " " prefix as the other
        ' projects.
        Assert.Contains(" made", Projects(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub SelectingAnotherProjectSavesTheChangeAndLoadsTheOther()
        Dim d = NewProjectsWithSettings()
        Global.HomePageMatrix.My.MySettings.Default.selectIX = 0
        Dim f = Main()
        f.Show()
        ' Captured before switching, because 基本フォルダ then points at the newly selected project.
        Dim first = 基本フォルダ
        ' This is an unsaved edit to the shared settings, and selecting another entry must write
        ' it to the first project's file.
        A設定.Krow("indexhtmlPath") = "changed.html"
        f.ListBoxProject.SelectedItem = ">third"
        Assert.Contains("changed.html", File.ReadAllText(Path.Combine(first, "project.xml")))
        Assert.NotEqual(first, 基本フォルダ)
        ' NewProjectsWithSettings never wrote settings for third, so this is the value stored for
        ' third that the switch loads.
        Assert.Equal("wieb\index.html", A設定.Krow("indexhtmlPath"))
        f.Close()
    End Sub

    <Fact>
    Public Sub SettingsDialogEditsTheIndexPageThatIsSavedAndShown()
        NewProjects()
        Dim f = Main()
        f.Show()
        ' The page is created on disk so that the path the dialog enters names a real file.
        Directory.CreateDirectory(Path.Combine(基本フォルダ, "site"))
        File.WriteAllText(Path.Combine(基本フォルダ, "site", "top.html"), "")
        f.タブ.SelectedIndex = 1
        Using WhenShown(Of Form設定)(Sub(s)
                                       s.TextBox_indexhtml.Text = "site\top.html"
                                       ' WriteValue pushes the text into the bound settings field
                                       ' at once, without waiting for focus to leave the box.
                                       s.TextBox_indexhtml.DataBindings("Text").WriteValue()
                                       s.Close()
                                   End Sub)
            f.Button設定.PerformClick()
        End Using
        f.タブ.SelectedIndex = 0
        ' The button shows only the file name of site\top.html.
        Assert.Equal("top.html", f.Buttonindex.Text)
        Assert.True(f.Buttonindex.Visible)
        Dim xml = Path.Combine(基本フォルダ, "project.xml")
        ' The path is taken before Close, and the file is checked after it because closing is what
        ' saves it.
        f.Close()
        Assert.Contains("site\top.html", File.ReadAllText(xml))
    End Sub

    <Fact>
    Public Sub DictionaryButtonStartsTsvEditOnTheProjectFolder()
        NewProjects()
        Dim f = Main()
        f.Show()
        f.タブ.SelectedIndex = 1
        f.Button辞書設定.PerformClick()
        Dim started As Process = Nothing
        For i = 1 To 50
            ' Linux /proc cmdline separates arguments with NUL, so "TsvEdit.exe" followed by NUL
            ' and then the folder means the folder was passed as the next argument. The loop polls
            ' up to 50 times at 100 ms, about 5 seconds.
            started = Process.GetProcesses().FirstOrDefault(Function(p) CommandLine(p.Id).Contains("TsvEdit.exe" & vbNullChar & 基本フォルダ))
            If started IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(started)
        ' Kills the started editor so it does not outlive the test.
        started.Kill()
        f.Close()
    End Sub

    Private Shared Function CommandLine(pid As Integer) As String
        Try
            ' An IOException, for example from a process that exits during the scan, gives "" so
            ' that process never matches.
            Return File.ReadAllText("/proc/" & pid & "/cmdline")
        Catch ex As IOException
            Return ""
        End Try
    End Function

    <Fact>
    Public Sub ClosingSavesTheProjectTheSelectionTheTabAndTheSize()
        NewProjectsWithSettings()
        Dim f = Main()
        f.Show()
        f.ListBoxProject.SelectedIndex = 2
        f.タブ.SelectedIndex = 1
        f.Size = New Size(500, 400)
        ' This edit is made last, so only the save done by closing can put it in the file.
        A設定.Krow("indexhtmlPath") = "closing.html"
        ' Read before Close so it names the project that is selected when the form closes.
        Dim xml = f.設定ファイルパス
        f.Close()
        Assert.Contains("closing.html", File.ReadAllText(xml))

        ' A new default instance must bring back the selection, tab and size that closing saved.
        Dim g = Main()
        g.Show()
        Assert.Equal(2, g.ListBoxProject.SelectedIndex)
        Assert.Equal(1, g.タブ.SelectedIndex)
        Assert.Equal(New Size(500, 400), g.Size)
        g.Close()
    End Sub
End Class
