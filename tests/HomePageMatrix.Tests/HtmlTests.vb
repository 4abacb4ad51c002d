''' <summary>
''' Exercises the HTML generator window, opened from the main form, by writing templates and
''' dictionaries into a fresh project and reading the generated pages from its out folder. NewAlbum
''' builds the project and Template wraps each body between a shift_jis header and a closing line.
''' Expand strips that wrapper again, so assertions see only the expanded body. Generation runs
''' either through the window's buttons or, in the error test, by calling its preparation steps and
''' HtmlMake in the order the window does. Templates use [%...] placeholders, and the expected
''' strings show how each form expands.
''' </summary>
Public Class HtmlTests
    ''' <summary>
    ''' Declares shift_jis, while the first test expects the generated page to declare utf-8
    ''' instead.
    ''' </summary>
    Private Const Head As String = "<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=shift_jis""></head><body>" & vbCrLf

    ''' <summary>
    ''' A projects folder with one project "site": images a.jpg and b.png with a caption dictionary
    ''' and a table list.tsv, templates with @.tsv, and one HTML profile over the images.
    ''' </summary>
    Private Shared Function NewAlbum() As String
        ' Ticks HTML generation and points the single profile at img, tpl and out, all relative to
        ' the site folder.
        Dim site = NewSite(Sub(c)
                               c.Krow("checkHTML生成") = "True"
                               With c.DatasetA1.Tables("A設定").Rows(0)
                                   .Item("参照フォルダ") = "img"
                                   .Item("原型フォルダ") = "tpl"
                                   .Item("生成フォルダ") = "out"
                               End With
                           End Sub)
        For Each folder In {"img", "tpl", "out"}
            Directory.CreateDirectory(Path.Combine(site, folder))
        Next
        ' These sizes, 80x60 and 40x30, are what [%.width] and [%.height] must report.
        Using b As New Bitmap(80, 60)
            b.Save(Path.Combine(site, "img", "a.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Using b As New Bitmap(40, 30)
            b.Save(Path.Combine(site, "img", "b.png"), Imaging.ImageFormat.Png)
        End Using
        ' Maps a to Alpha and b to Beta, and the [%:caption|...] lookups read it.
        File.WriteAllText(Path.Combine(site, "img", "caption.tsv"), "a" & vbTab & "Alpha" & vbCrLf & "b" & vbTab & "Beta" & vbCrLf)
        ' Three rows give the table tests a first, a middle and a last row for navigation.
        File.WriteAllText(Path.Combine(site, "img", "list.tsv"), "p1" & vbTab & "First" & vbCrLf & "p2" & vbTab & "Second" & vbCrLf & "p3" & vbTab & "Third" & vbCrLf)
        ' Words for every template. nested refers to title, so it expands to "My Album!", which
        ' shows that lookups are expanded again.
        File.WriteAllText(Path.Combine(site, "tpl", "@.tsv"), "title" & vbTab & "My Album" & vbCrLf & "nested" & vbTab & "[%title]!" & vbCrLf)
        Return site
    End Function

    Private Shared Sub Template(site As String, name As String, body As String)
        ' The body follows Head and ends with a CRLF before the closing tags, which is the shape
        ' Expand relies on when it cuts the page back.
        File.WriteAllText(Path.Combine(site, "tpl", name), Head & body & vbCrLf & "</body></html>")
    End Sub

    Private Shared Function Page(site As String, name As String) As String
        Return File.ReadAllText(Path.Combine(site, "out", name))
    End Function

    ''' <summary>The HTML window as FormMain opens it, on the first project.</summary>
    Private Shared Function OpenHtmlWindow() As FormHTML生成
        Return OpenFromMain(Of FormHTML生成)(Function(f) f.ButtonHTML生成)
    End Function

    ''' <summary>
    ''' Runs one generation and closes every window afterwards, so the pages on disk are final
    ''' before they are read.
    ''' </summary>
    Private Shared Sub Generate()
        Dim h = OpenHtmlWindow()
        ' A failed run opens the log page through a message box; closing it lets the assertions report the failure.
        Using WhenShown(Of Form)(Sub(box) box.Close())
            h.ButtonHTML生成.PerformClick()
        End Using
        CloseAll()
    End Sub

    <Fact>
    Public Sub ProfileOverImagesGivesOnePagePerImageAndAnIndexWithAListing()
        Dim site = NewAlbum()
        ' [%*0 with an LI: line repeats that line for every item. [%] is the item's name, and the
        ' caption lookup falls back to that name.
        Template(site, "index.html", "<h1>[%title]</h1><ul>" & vbCrLf & "[%*0" & vbCrLf & "LI:<li><a href=""[%].html"">[%:caption|[%]]</a></li>" & vbCrLf & "]</ul>")
        ' A template named [%].html yields one page per image, a.html and b.html.
        Template(site, "[%].html", "<h1>[%title] [%_max]</h1><img src=""../img/[%.name]"" width=""[%.width]"" height=""[%.height]"">" &
                 "<p>[%:caption|[%]]</p><a href=""[%-].html"">prev</a><a href=""[%+].html"">next</a>")
        Dim h = OpenHtmlWindow()
        h.ButtonHTML生成.PerformClick()
        Dim a = Page(site, "a.html")
        Assert.Contains("charset=utf-8""", a)
        Assert.Contains("<h1>My Album ", a)
        Assert.Contains("src=""../img/a.jpg"" width=""80"" height=""60""", a)
        ' With only two images, both prev and next of a point to b, so navigation wraps around.
        Assert.Contains("<p>Alpha</p><a href=""b.html"">prev</a><a href=""b.html"">next</a>", a)
        Assert.Contains("width=""40"" height=""30""", Page(site, "b.html"))
        Dim index = Page(site, "index.html")
        Assert.Contains("<li><a href=""a.html"">Alpha</a></li>", index)
        Assert.Contains("<li><a href=""b.html"">Beta</a></li>", index)
        ' After a run, the index button appears and carries the name of the generated index page.
        Assert.True(h.Button_indexhtml.Visible)
        Assert.Equal("index.html", h.Button_indexhtml.Text)
        CloseAll()
    End Sub

    <Fact>
    Public Sub ProfileOverATableGivesOnePagePerRowWithNavigation()
        Dim site = NewAlbum()
        Dim c As New C設定(New 設定DataSet)
        c.Read(Path.Combine(site, "project.xml"))
        ' Setting 参照種別 to list.tsv makes the rows of that table the items, in place of the images.
        c.DatasetA1.Tables("A設定").Rows(0)("参照種別") = "list.tsv"
        c.write(Path.Combine(site, "project.xml"))
        ' The first listing prints every row and marks the page's own row through HIT. The second
        ' keeps only A = 'p1' and prints [%-] in angle brackets.
        Template(site, "[%].html", "[%]=[%.B] no=[%.#00] prev=[%-] next=[%+] in=[%.]/[%..] [%*0" & vbCrLf & "LI:[%]" & vbCrLf & "HIT:*[%]*" & vbCrLf & "]" &
                 "[%*0" & vbCrLf & "LI:<[%-]>" & vbCrLf & "FILTER:A = 'p1']")
        Generate()
        ' For p2 this gives B=Second, the row number padded to 02, neighbours p1 and p3, folders
        ' img and site, the listing p1, *p2*, p3, and then <p1>.
        Assert.Contains("p2=Second no=02 prev=p1 next=p3 in=img/site p1" & vbCrLf & "*p2*" & vbCrLf & vbCrLf & "p3" & vbCrLf & "<p1>", Page(site, "p2.html"))
        ' In a filtered listing the page's previous item lies past the one row left, so it is empty.
        Assert.Contains("p3=Third no=03 prev=p2 next=p1", Page(site, "p3.html"))
        Assert.Contains("<>", Page(site, "p3.html"))
    End Sub

    <Fact>
    Public Sub BatchGeneratesEveryProfileAndMainBatchRunsIt()
        Dim site = NewAlbum()
        Template(site, "t.html", "[%title]")
        Dim h = OpenHtmlWindow()
        ' Adding a profile gives two and selects the new one, so the boxes below edit the second
        ' profile.
        h.Button追加.PerformClick()
        Assert.Equal(2, h.ListBoxMain.Items.Count)
        Assert.Equal(1, h.ListBoxMain.SelectedIndex)
        h.TextBox参照フォルダ.Text = "img"
        h.TextBox原型フォルダ.Text = "tpl"
        Directory.CreateDirectory(Path.Combine(site, "out2"))
        Dim drop As New DataObject(DataFormats.FileDrop, {Path.Combine(site, "out2")})
        ' The handler is private, so it is called by reflection with a FileDrop of out2, and it
        ' stores the path relative to the site.
        CallPrivate(h, "TextBox生成フォルダ_DragDrop", h.TextBox生成フォルダ, New DragEventArgs(drop, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
        Assert.Equal("out2", h.TextBox生成フォルダ.Text)
        ' Leaving a typed box writes it to the profile; the drop has written its own.
        For Each box In {h.TextBox参照フォルダ, h.TextBox原型フォルダ}
            box.DataBindings("Text").WriteValue()
        Next
        ' The batch runs both profiles: the first writes into out and the second into out2.
        h.Button一括処理.PerformClick()
        Assert.True(File.Exists(Path.Combine(site, "out", "t.html")))
        Assert.True(File.Exists(Path.Combine(site, "out2", "t.html")))
        h.Close()

        ' Both outputs are removed so that the main window's batch must create them again.
        File.Delete(Path.Combine(site, "out", "t.html"))
        File.Delete(Path.Combine(site, "out2", "t.html"))
        Dim f = Global.HomePageMatrix.My.MyProject.Forms.FormMain
        f.タブ.SelectedIndex = 0
        f.Button一括実行.PerformClick()
        Assert.True(File.Exists(Path.Combine(site, "out", "t.html")))
        Assert.True(File.Exists(Path.Combine(site, "out2", "t.html")))
        f.Close()
    End Sub

    <Fact>
    Public Sub DroppedFolderAndChosenTargetStayWithTheirProfileAndAreSaved()
        Dim site = NewAlbum()
        Dim h = OpenHtmlWindow()
        h.Button追加.PerformClick()
        ' Back on the first profile, so the drop and the combo choice below are stored in it.
        h.ListBoxMain.SelectedIndex = 0
        Dim drop As New DataObject(DataFormats.FileDrop, {Path.Combine(site, "tpl")})
        CallPrivate(h, "TextBox生成フォルダ_DragDrop", h.TextBox生成フォルダ, New DragEventArgs(drop, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
        h.ComboBox一括指定.SelectedIndex = 1
        ' Leaving and coming back reloads the first profile, which must still hold the dropped
        ' folder and the chosen target.
        h.ListBoxMain.SelectedIndex = 1
        h.ListBoxMain.SelectedIndex = 0
        Assert.Equal("tpl", h.TextBox生成フォルダ.Text)
        Assert.Equal("2 子フォルダ群", h.TextBox処理対象階層.Text)
        ' Closing writes project.xml, which is then read back through a new C設定.
        CloseAll()
        Dim c As New C設定(New 設定DataSet)
        c.Read(Path.Combine(site, "project.xml"))
        Assert.Equal("tpl", c.DatasetA1.Tables("A設定").Rows(0)("生成フォルダ"))
        Assert.Equal("2 子フォルダ群", c.DatasetA1.Tables("A設定").Rows(0)("処理対象階層"))
    End Sub

    <Fact>
    Public Sub ChosenTemplatesRunMakesOnlyThoseAndMinimalUpdateFollowsTheDictionary()
        Dim site = NewAlbum()
        Template(site, "t.html", "[%title]")
        Template(site, "u.html", "[%title]")
        Dim h = OpenHtmlWindow()
        ' With minimal update on, a page is skipped unless its template or dictionary is newer
        ' than the output, as the steps below show.
        h.CheckBox必要最小限更新.Checked = True
        h.Button詳細実行.PerformClick()
        Dim chooser = Global.HomePageMatrix.My.MyProject.Forms.Form処理対象
        ' Deselects only u.html, leaving the other templates selected, so the run makes t.html and
        ' not u.html.
        chooser.ListBox原型ファイルリスト.SetSelected(chooser.ListBox原型ファイルリスト.Items.IndexOf("u.html"), False)
        chooser.Button生成.PerformClick()
        chooser.Close()
        Dim t = Path.Combine(site, "out", "t.html")
        Assert.True(File.Exists(t))
        Assert.False(File.Exists(Path.Combine(site, "out", "u.html")))

        ' The output is now newer than its template and @.tsv. The run must leave it untouched, so
        ' its time stays about 10 minutes back, which the test checks against 5.
        File.SetLastWriteTime(t, Date.Now.AddMinutes(-10))
        File.SetLastWriteTime(Path.Combine(site, "tpl", "t.html"), Date.Now.AddMinutes(-20))
        File.SetLastWriteTime(Path.Combine(site, "tpl", "@.tsv"), Date.Now.AddMinutes(-20))
        h.ButtonHTML生成.PerformClick()
        Assert.Contains("My Album", File.ReadAllText(t))
        Assert.True(File.GetLastWriteTime(t) < Date.Now.AddMinutes(-5))

        ' Rewriting @.tsv makes it newer than the output, so t.html is generated again with the
        ' new title.
        File.WriteAllText(Path.Combine(site, "tpl", "@.tsv"), "title" & vbTab & "Renamed" & vbCrLf)
        h.ButtonHTML生成.PerformClick()
        Assert.Contains("Renamed", File.ReadAllText(t))
        CloseAll()
    End Sub

    <Fact>
    Public Sub DoubleClickedTemplateOpensInTheEditorRegisteredForIt()
        Dim site = NewAlbum()
        Template(site, "my page.html", "")
        ' The script's name contains a space so the test can check how the registered command is
        ' quoted.
        Dim tool = Path.Combine(NewFolder(), "my editor.sh")
        Dim got = tool & ".out"
        ' The script writes each argument in brackets to a temp file, then moves it into place, so
        ' the poll below never reads a half-written file.
        File.WriteAllText(tool, "#!/bin/sh" & vbLf & "printf '[%s]' ""$@"" > """ & got & ".tmp"" && mv """ & got & ".tmp"" """ & got & """" & vbLf)
        Process.Start("chmod", "+x """ & tool & """").WaitForExit()
        ' Registers an edit command for .html pointing at the script, with %1 quoted, so opening a
        ' template must go through that command.
        Dim reg = Microsoft.Win32.Registry.ClassesRoot
        Using k = reg.CreateSubKey(".html")
            k.SetValue("", "htmlfile")
        End Using
        Using k = reg.CreateSubKey("htmlfile\shell\edit\command")
            k.SetValue("", """" & tool & """ ""%1""")
        End Using
        Try
            OpenHtmlWindow().Button詳細実行.PerformClick()
            Dim chooser = Global.HomePageMatrix.My.MyProject.Forms.Form処理対象
            ' Leaves only my page.html selected, so the double click acts on that template.
            chooser.ListBox原型ファイルリスト.ClearSelected()
            chooser.ListBox原型ファイルリスト.SelectedItem = "my page.html"
            ' A failed start is shown in a message box; closing it lets the assertion report it.
            Using WhenShown(Of Form)(Sub(box) box.Close())
                CallPrivate(chooser, "ListBox原型ファイルリスト_MouseDoubleClick", chooser.ListBox原型ファイルリスト, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
            End Using
            For i = 1 To 50
                If File.Exists(got) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            CloseAll()
            Assert.True(File.Exists(got))
            ' A single bracketed argument holding the full path, space included, shows that %1
            ' reached the script as one quoted argument.
            Assert.Equal("[" & Path.Combine(site, "tpl", "my page.html") & "]", File.ReadAllText(got))
        Finally
            ' Runs even when an assertion fails, so the registered keys never outlive the test.
            reg.DeleteSubKeyTree(".html")
            reg.DeleteSubKeyTree("htmlfile")
        End Try
    End Sub

    <Fact>
    Public Sub TemplateErrorsReachTheLogPage()
        Dim site = NewAlbum()
        ' The error page is written into an error folder beside the application.
        Dim logPage = Path.Combine(My.Application.Info.DirectoryPath, "error", "log.html")
        ' One body names an unknown word and the other leaves a bracket open, and each must
        ' produce its own message.
        For Each body In {"[%title] [%unknown]", "[%title"}
            ' Deleted first so a page left from the previous body cannot satisfy the checks.
            File.Delete(logPage)
            Template(site, "t.html", body)
            Dim h = OpenHtmlWindow()
            ' As ALL参照フォルダ処理 runs it, without opening the log page in the shell.
            h.htmlMake設定()
            ' The private template list setup runs by reflection, after htmlMake設定 and before the
            ' folder run, as the window orders them.
            CallPrivate(h, "原型ファイルリスト設定")
            ' Clearing the log means only errors from this run reach the page.
            LOG.clear()
            HtmlMake.参照フォルダ = Path.Combine(site, "img")
            HtmlMake.参照フォルダ単位処理()
            ' MakeErrorHtml must return True here, because this run logged errors.
            Assert.True(LOG.MakeErrorHtml())
            CloseAll()
            Dim text = File.ReadAllText(logPage)
            ' The page must begin with the whole of source.html from the same folder, followed by
            ' the error details.
            Assert.StartsWith(File.ReadAllText(Path.Combine(My.Application.Info.DirectoryPath, "error", "source.html")), text)
            Assert.Contains(If(body.EndsWith("]"), "辞書未登録:", "対応する括弧が無い"), text)
            Assert.Contains("class=""ErrorLine""", text)
        Next
    End Sub

    ''' <summary>One page t.html generated from body; the first image is the page's own item.</summary>
    Private Shared Function Expand(body As String, Optional prepare As Action(Of String) = Nothing) As String
        Dim site = NewAlbum()
        If prepare IsNot Nothing Then prepare(site)
        Template(site, "t.html", body)
        Generate()
        Dim html = Page(site, "t.html")
        ' "<body>" has 6 characters and Head adds a CRLF after it, so +8 skips both. The closing
        ' line Template appended is also removed, which leaves only the expanded body.
        Return html.Substring(html.IndexOf("<body>") + 8).Replace(vbCrLf & "</body></html>", "")
    End Function

    <Fact>
    Public Sub LookupsReadTemplateNamedReverseAndNonstopDictionaries()
        ' title gives "My Album" and nested gives "My Album!". [%dict|k2] gives column B of
        ' dict.tsv, v2, and [%dict.tsv|k1|C] gives column C, w1. rev looks up w2 in column C and
        ' returns its key, k2. nonstop turns the missing key "none" into an empty string.
        ' [%\top|k] reads top.tsv from the site folder.
        Assert.Equal("My Album|My Album!|v2|w1|k2||top", Expand("[%title]|[%nested]|[%dict|k2]|[%dict.tsv|k1|C]|[%dict|w2|C|rev]|[%dict|none|B|nonstop]|[%\top|k]",
            Sub(site)
                File.WriteAllText(Path.Combine(site, "tpl", "dict.tsv"), "k1" & vbTab & "v1" & vbTab & "w1" & vbCrLf & "k2" & vbTab & "v2" & vbTab & "w2" & vbCrLf)
                File.WriteAllText(Path.Combine(site, "top.tsv"), "k" & vbTab & "top" & vbCrLf)
            End Sub))
    End Sub

    <Fact>
    Public Sub ListingsSortFilterTabulateAndListOtherFilesThenLeaveTheItemsWhole()
        ' *3 lays items out three per table row: sorted descending this gives b, a and a
        ' full-width space filling the third cell. The FILTER listing keeps only a. FILES lists
        ' b.png from img. list.tsv sorted by A DESC without p2 gives p3 then p1. [%+] after these
        ' listings still names one of the images.
        Dim r = Expand("[%*3" & vbCrLf & "SORT:name DESC]|[%*0" & vbCrLf & "LI:[%]" & vbCrLf & "FILTER:name LIKE 'a*']|" &
                       "[%*0" & vbCrLf & "LI:[%.name]" & vbCrLf & "FILES:\img\*.png]|" &
                       "[%*0" & vbCrLf & "LI:[%]" & vbCrLf & "FILES:\img\list.tsv" & vbCrLf & "SORT:A DESC" & vbCrLf & "FILTER:A <> 'p2']|[%+]|" &
                       "[%*0" & vbCrLf & "LI:[%.A]=[%.B]" & vbCrLf & "FILES:\img\short.tsv]|[%*0" & vbCrLf & "LI:[%.A]" & vbCrLf & "FILES:\img\single.tsv]",
                       Sub(site)
                           File.WriteAllText(Path.Combine(site, "img", "short.tsv"), "n1" & vbTab & "One" & vbCrLf & "n2" & vbCrLf)
                           File.WriteAllText(Path.Combine(site, "img", "single.tsv"), "s1" & vbCrLf & "s2" & vbCrLf)
                       End Sub)
        ' None of the expected pieces contains "|", so splitting gives one piece per placeholder
        ' group.
        Dim parts = r.Split("|"c)
        Assert.Equal("<tr>" & vbCrLf & "<td>b</td>" & vbCrLf & "<td>a</td>" & vbCrLf & "<td>　</td>" & vbCrLf & "</tr>" & vbCrLf, parts(0))
        Assert.Equal("a" & vbCrLf, parts(1))
        Assert.Equal("b.png" & vbCrLf, parts(2))
        Assert.Equal("p3" & vbCrLf & "p1" & vbCrLf, parts(3))
        Assert.Contains(parts(4), {"a", "b"})
        ' A row shorter than the first gives "" for its missing column, and a one-column table is listed.
        Assert.Equal("n1=One" & vbCrLf & "n2=" & vbCrLf, parts(5))
        Assert.Equal("s1" & vbCrLf & "s2" & vbCrLf, parts(6))
    End Sub

    <Fact>
    Public Sub FunctionsChoicesIncludesArithmeticAndFileInformation()
        ' _left 3 gives abc, _mid from 2 for 3 gives bcd, _mid from 4 gives def, and _right 2
        ' gives ef. [%,2,x,y,z] picks its second choice, y. [%!a=a] gives 1, choosing "same", and
        ' [%!a=b] gives 2. The include with br adds <br> per line. (2+3)*4 gives 20. [%?'...]
        ' selects a.jpg without output, so width/2 is 80/2 = 40, and date:yyyy gives the current
        ' year of the file just written.
        Assert.Equal("abc|bcd|def|ef|a+b+c|007|ABC|y|same|2|line1<br>" & vbCrLf & "line2<br>|line1" & vbCrLf & "line2|20|40|" & Date.Now.Year,
            Expand("[%_left:abcdef,3]|[%_mid:abcdef,2,3]|[%_mid:abcdef,4]|[%_right:abcdef,2]|[%_replace:a-b-c,-,+]|[%_format:7,000]|[%_conv:abc,Uppercase]|" &
                   "[%,2,x,y,z]|[%,[%!a=a],same,diff]|[%!a=b]|[%$inc.txt|br]|[%$inc.txt]|[%#=(2+3)*4]|[%?'\img\a.jpg][%?.width/2]|[%?.date:yyyy]",
                   Sub(site) File.WriteAllText(Path.Combine(site, "tpl", "inc.txt"), "line1" & vbCrLf & "line2")))
    End Sub
End Class
