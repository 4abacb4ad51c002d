''' <summary>
''' Lists project folders and loads the selected project's settings, then opens the tool windows or
''' runs them in batch. Folders come from subfolders of the projects folder plus .lnk shortcuts
''' whose targets are existing folders. Selecting a project makes its folder the current directory,
''' reads its project.xml into A設定, and derives the encodings and index page path that control which
''' buttons are visible. Pending edits bound through 基本BindingSource are committed and written with
''' A設定.checkWrite before switching project and on close. Window size, tab and list selection
''' persist in My.MySettings.
''' </summary>
Public Class FormMain
    Public 設定ファイルパス As String
    Public インストールフォルダ As String
    Public projectsフォルダ As String
    Const 設定ファイル名 As String = "project.xml"
    Const 設定フォルダ名 As String = "setting"
    ''' <summary>
    ''' Folder paths kept in the same order as ListBoxProject items, so a list index picks its
    ''' folder directly; リストアップ fills both together.
    ''' </summary>
    Dim 設定フォルダ群 As New ArrayList
    ''' <summary>
    ''' Relative default until get基本情報 replaces it with a path under the loaded project folder.
    ''' </summary>
    Dim indexhtmlPath As String = "web/index.html"
    Public openedファイル複写 As Boolean = False
    Public opened文字画像作成 As Boolean = False
    Public opened画像複写 As Boolean = False
    Public openedHTML生成 As Boolean = False

    Private fmファイル複写 As formファイル複写
    Private fm文字画像作成 As Form文字画像
    Private fm画像複写 As Form縮小画像作成
    Private fmHTML生成 As FormHTML生成

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim m As Integer
        With My.MySettings.Default
            Dim w As Size = .MainWindowSize
            ' Clamping to MinimumSize keeps a zero or tiny saved size from producing an unusable
            ' window.
            w.Width = Math.Max(w.Width, Me.MinimumSize.Width)
            w.Height = Math.Max(w.Height, Me.MinimumSize.Height)
            Me.Size = w

            m = .TabIX
            タブ.SelectedIndex = 1
            タブ.SelectedIndex = m
        End With
        インストールフォルダ = IO.Path.GetDirectoryName(My.Application.Info.DirectoryPath)
        projectsフォルダ = IO.Path.Combine(インストールフォルダ, My.MySettings.Default.projectsFolder)
        基本BindingSource.DataSource = A設定.DatasetA1

        リストアップ()
        With My.MySettings.Default
            m = .selectIX
            ' Ignores a saved index that no longer fits the list, such as after folders were
            ' removed, or -1 when nothing was selected.
            If m >= 0 And m <= ListBoxProject.Items.Count - 1 Then ListBoxProject.SelectedIndex = m
        End With

        ButtonHTML生成.Select()
    End Sub

    Private Sub FormMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        基本設定()
    End Sub

    Private Sub FormMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        基本BindingSource.EndEdit()
        A設定.checkWrite(設定ファイルパス)
        My.MySettings.Default.selectIX = ListBoxProject.SelectedIndex
        My.MySettings.Default.MainWindowSize = Me.Size
    End Sub

    Private Sub ButtonHTML生成_Click(sender As Object, e As EventArgs) Handles ButtonHTML生成.Click
        ' The default form instance is reused across clicks, unlike the new instances in batch
        ' mode.
        FormHTML生成.Show()
        FormHTML生成.Select()
    End Sub

    Private Sub ListBoxProject_SelectedValueChanged(sender As Object, e As EventArgs) Handles ListBoxProject.SelectedValueChanged
        ' Blocks the event raised while Load fills and selects the list.
        If Not Me.CanFocus Then Exit Sub
        基本BindingSource.EndEdit()
        ' Saves to the previous project's path, which 基本設定 overwrites only afterwards.
        A設定.checkWrite(設定ファイルパス)
        基本設定()
    End Sub

    Private Sub 基本設定()
        If Not Me.CanFocus Then Exit Sub
        Dim i As Integer = ListBoxProject.SelectedIndex
        If i < 0 Then Exit Sub

        Buttonプロジェクト名.Text = ListBoxProject.Text
        基本フォルダ = 設定フォルダ群(i)
        ' From here on, relative paths resolve against the selected project folder.
        IO.Directory.SetCurrentDirectory(基本フォルダ)
        設定ファイルパス = IO.Path.Combine(基本フォルダ, 設定ファイル名)
        A設定.Read(設定ファイルパス)

        get基本情報()

    End Sub

    Private Sub Button画像転送_Click(sender As Object, e As EventArgs) Handles Button画像複写.Click
        Form縮小画像作成.Select()
        Form縮小画像作成.Show()
    End Sub

    Private Sub リストアップ()
        設定フォルダ群.Clear()
        With ListBoxProject
            Dim d, l, t As String
            .Items.Clear()

            ' Directories are appended first and shortcuts after, each to both lists, so indices
            ' stay aligned. The leading space or ">" marks the entry kind and also appears on
            ' Buttonプロジェクト名.
            Dim dirs() As String = IO.Directory.GetDirectories(projectsフォルダ)
            For Each d In dirs
                .Items.Add(" " & IO.Path.GetFileName(d))
                設定フォルダ群.Add(d)
            Next

            Dim files() As String = IO.Directory.GetFiles(projectsフォルダ, "*.lnk")
            For Each l In files
                t = ショートカットターゲット獲得(l)
                ' A shortcut whose target is not an existing directory is added to neither list.
                If IO.Directory.Exists(t) Then
                    .Items.Add(">" & IO.Path.GetFileNameWithoutExtension(l))
                    設定フォルダ群.Add(t)
                End If
            Next
        End With
    End Sub

    Private Sub Buttonプロジェクト_Click(sender As Object, e As EventArgs) Handles Buttonプロジェクト.Click
        ProcessStart(projectsフォルダ)
    End Sub

    Private Sub Buttonプロジェクト名_Click(sender As Object, e As EventArgs) Handles Buttonプロジェクト名.Click
        ProcessStart(基本フォルダ)
    End Sub

    Private Sub Buttonファイル複写_Click(sender As Object, e As EventArgs) Handles Buttonファイル複写.Click
        formファイル複写.Show()
        formファイル複写.Select()
    End Sub

    Private Sub Button設定_Click(sender As Object, e As EventArgs) Handles Button設定.Click
        Dim d As New Form設定
        d.ShowDialog()
        ' Settings may have changed in the modal dialog, so the encodings and paths are reread.
        get基本情報()
    End Sub

    Private Sub get基本情報()

        入力文字種別 = GetEncoding(基本情報("入力文字種別"))
        出力文字種別 = GetEncoding(基本情報("出力文字種別"))
        辞書文字種別 = GetEncoding(基本情報("辞書文字種別"))
        indexhtmlPath = 基本combine(基本情報("indexhtmlPath"))
        ボタン表示()

    End Sub

    Private Function 基本情報(item As String) As String
        Return A設定.Krow(item).ToString
    End Function

    Private Function GetEncoding(文字種別 As String) As System.Text.Encoding
        ' "Default" or an empty value selects the system default encoding. Any other name goes to
        ' Encoding.GetEncoding, which throws for an unknown name.
        If 文字種別 = "Default" Or 文字種別 = "" Then Return System.Text.Encoding.Default
        MsgBox(文字種別, , "文字種別")
        Return System.Text.Encoding.GetEncoding(文字種別)
    End Function

    Private Sub Button一括実行_Click(sender As Object, e As EventArgs) Handles Button一括実行.Click
        ' Each checked tool runs in a fresh instance that is shown, processed and closed before
        ' the next one starts. The order is file copy, text images, reduced images, then HTML.
        If CheckBoxファイル複写.Checked Then
            Dim w As New formファイル複写
            w.Show()
            w.一括処理()
            w.Close()
        End If
        If CheckBox文字画像作成.Checked Then
            Dim w As New Form文字画像
            w.Show()
            w.一括処理()
            w.Close()
        End If
        If CheckBox画像複写.Checked Then
            Dim w As New Form縮小画像作成
            w.Show()
            w.一括作成()
            w.Close()
        End If
        If CheckBoxHTML生成.Checked Then
            Dim w As New FormHTML生成
            w.Show()
            w.一括処理()
            w.Close()
            ボタン表示()
        End If
    End Sub

    Private Sub Button文字画像作成_Click(sender As Object, e As EventArgs) Handles Button文字画像作成.Click
        Form文字画像.Show()
        Form文字画像.Select()
    End Sub

    Private Sub Button新規_Click(sender As Object, e As EventArgs) Handles Button新規.Click
        Dim f As New Form新規プロジェクト
        Dim point As New Point

        With ListBoxProject
            ' Places the dialog so its text box lines up with the list just below the last item.
            ' With 5 items 13 pixels high, Y is offset by 65 + 4 plus the caption height. The
            ' width grows so the text box matches the list's width.
            point.X = Me.Location.X - f.TextBox新規名.Location.X + 2 + SystemInformation.BorderSize.Width
            point.Y = Me.Location.Y + .Location.Y + .ItemHeight * .Items.Count + 4 + SystemInformation.CaptionHeight
            f.Width = f.Width + .Width - f.TextBox新規名.Width

        End With
        f.Location = point

        If f.ShowDialog = DialogResult.OK Then
            Dim name As String = f.TextBox新規名.Text
            ' An empty name does nothing. An existing folder is not recreated, but the list is
            ' still refreshed.
            If Not name = "" Then
                Dim path As String = IO.Path.Combine(projectsフォルダ, name)
                If Not IO.Directory.Exists(path) Then
                    IO.Directory.CreateDirectory(path)
                End If
                リストアップ()
            End If
        End If

    End Sub

    Private Sub ボタン表示()
        Buttonindex.Text = IO.Path.GetFileName(indexhtmlPath)
        ' The index button shows only when the generated file exists.
        Buttonindex.Visible = IO.File.Exists(indexhtmlPath)
        Button説明書.Visible = IO.File.Exists(基本combine("help.html"))
    End Sub

    Private Sub Buttonindex_Click(sender As Object, e As EventArgs) Handles Buttonindex.Click
        ProcessStart(indexhtmlPath)
    End Sub

    Private Function 基本combine(fileName As String) As String
        Return IO.Path.Combine(基本フォルダ, fileName)
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button基本フォルダを開く_Click(sender As Object, e As EventArgs) Handles Button基本フォルダを開く.Click
        ProcessStart(基本フォルダ)
    End Sub

    Private Sub Button説明書_Click(sender As Object, e As EventArgs) Handles Button説明書.Click
        ProcessStart(基本combine("help.html"))
    End Sub

    Private Sub Button辞書設定_Click(sender As Object, e As EventArgs) Handles Button辞書設定.Click
        processStartTsvEdit(基本フォルダ)
    End Sub

    Private Sub ListBoxProject_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxProject.SelectedIndexChanged
        ButtonSelect()
    End Sub

    Private Sub タブ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles タブ.SelectedIndexChanged
        ButtonSelect()
    End Sub

    Public Sub ButtonSelect()
        ' Focuses the main button of tab 0 or 1; other tabs leave focus unchanged.
        Select Case タブ.SelectedIndex
            Case 0
                Button説明書.Select()
            Case 1
                ButtonHTML生成.Select()
            Case Else
        End Select
    End Sub
End Class
