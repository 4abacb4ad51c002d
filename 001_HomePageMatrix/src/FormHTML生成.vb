''' <summary>
''' Generates HTML files for the selected setting by combining a prototype folder, a reference
''' folder and an output folder, all bound to A設定.DatasetA1 through two BindingSources. HTML生成 first
''' fills the shared list 参照フォルダリスト with the reference folders at the chosen depth, then fills
''' 原型ファイルリスト with the prototype HTML paths. It then copies the folder and option values into
''' HtmlMake and runs HtmlMake.ALL参照フォルダ処理. 一括処理 repeats this for every entry in ListBoxMain. After
''' each run, Check_indexhtml shows a button when the output folder contains an index file.
''' </summary>
Public Class FormHTML生成

    'オリジナル参照フォルダ　　処理対象HTMLファイルが存在するフォルダ、以下のすべてのフォルダが処理対象
    Private 大本参照フォルダ As String
    '原型フォルダ
    Private 原型フォルダ As String
    '生成フォルダ
    Private 大本生成フォルダ As String
    '処理対象階層
    Private 処理対象階層 As Integer

    Private fm処理対象 As Form処理対象

    Public Form処理対象opened As Boolean


    Private Sub FormHTML生成_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both binding sources point at the same dataset, so list selection and the text boxes
        ' stay on one current setting.
        Me.A設定BindingSource.DataSource = A設定.DatasetA1
        Me.BindingSource基本.DataSource = A設定.DatasetA1

        ' Runs at load so the index button reflects the output folder of the setting shown first.
        Check_indexhtml()

        ButtonHTML生成.Select()

        Me.Form処理対象opened = False

    End Sub
    Private Sub FormHTML生成_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'EndEditassinでｴﾗｰが起きるので、直下で実行
        ' Me.Validate（）　でもだめ
        Me.BindingSource基本.EndEdit()
        Me.A設定BindingSource.EndEdit()
        ' Clearing the flag on FormMain lets the main form know this window is closed.
        FormMain.openedHTML生成 = False
    End Sub

    Private Sub FormHTML生成_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ' Commits pending edits whenever focus leaves, so typed folder values reach the dataset.
        Me.A設定BindingSource.EndEdit()
        Me.BindingSource基本.EndEdit()
    End Sub

    Private Sub TextBox参照フォルダ_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox参照フォルダ.DragDrop
        DragDropSub(Me.TextBox参照フォルダ, e)
    End Sub
    Private Sub TextBox参照フォルダ_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox参照フォルダ.DragEnter
        DragDropEffectSet(e)
    End Sub
    Private Sub TextBox生成フォルダ_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox生成フォルダ.DragDrop
        DragDropSub(Me.TextBox生成フォルダ, e)
    End Sub
    Private Sub TextBox生成フォルダ_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox生成フォルダ.DragEnter
        DragDropEffectSet(e)
    End Sub
    Private Sub TextBox原型フォルダ_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox原型フォルダ.DragDrop
        DragDropSub(Me.TextBox原型フォルダ, e)
    End Sub
    Private Sub TextBox原型フォルダ_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox原型フォルダ.DragEnter
        DragDropEffectSet(e)
    End Sub


    Private Sub Button参照1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参照1.Click
        フォルダ参照(FolderBrowserDialog1, Me.TextBox参照フォルダ, "処理対象の画像")
    End Sub

    Private Sub Button参照2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参照2.Click
        フォルダ参照(FolderBrowserDialog1, Me.TextBox生成フォルダ, "HTMLファイルを生成する")
    End Sub

    ''' <summary>
    ''' Checks the prototype, image and output folders in that order and stops at the first missing
    ''' one, so only one message appears. It has no declared return type, so it returns Object.
    ''' </summary>
    Private Function フォルダ存在検査()

        If IO.Directory.Exists(Me.TextBox原型フォルダ.Text) = False Then
            MsgBox("原型フォルダがありません")
            Return False
        End If
        If IO.Directory.Exists(Me.TextBox参照フォルダ.Text) = False Then
            MsgBox("画像フォルダがありません")
            Return False
        End If
        If IO.Directory.Exists(Me.TextBox生成フォルダ.Text) = False Then
            MsgBox("Html生成フォルダがありません")
            Return False
        End If
        Return True
    End Function

    Private Sub Button画像情報設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If IO.Directory.Exists(Me.TextBox参照フォルダ.Text) = False Then
            MsgBox("画像フォルダがありません")
            Exit Sub
        End If

        Dim fm画像情報 As New 画像情報
        fm画像情報.画像フォルダ = Me.TextBox参照フォルダ.Text
        fm画像情報.Show()

    End Sub


#Region "フォルダ設定ボタン"
    Private Sub Button画像フォルダ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button画像フォルダ.Click
        ProcesStartZ(Me.TextBox参照フォルダ.Text)
    End Sub

    Private Sub Button生成フォルダ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button生成フォルダ.Click
        ProcesStartZ(Me.TextBox生成フォルダ.Text)
    End Sub

    Private Sub Button追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button追加.Click
        ' The new setting is selected by taking the last list index, which relies on A設定.add
        ' appending it at the end.
        A設定.add("新規")
        Me.ListBoxMain.SelectedIndex = Me.ListBoxMain.Items.Count - 1

    End Sub
#End Region


    Private Sub Button原型フォルダ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button原型フォルダ.Click
        ProcesStartZ(Me.TextBox原型フォルダ.Text)
    End Sub

    Private Sub Button参照原型フォルダ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参照原型フォルダ.Click
        フォルダ参照(FolderBrowserDialog1, TextBox原型フォルダ, "処理対象の原型")
    End Sub

    Private Sub ButtonTEST2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox(A設定.Krow("入力文字種別"))
    End Sub

    Private Sub ButtonHTML生成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHTML生成.Click
        HTML生成()
    End Sub

    Private Sub Button一括処理_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button一括処理.Click
        一括処理()
    End Sub

    Public Sub 一括処理()
        Me.ProgressBar0.Visible = True
        With Me.ListBoxMain
            ' Each entry takes two progress steps and the bar shows the odd one. For example, with
            ' 3 entries Maximum is 6 and Value goes 1, 3, 5.
            Me.ProgressBar0.Maximum = .Items.Count * 2
            For i As Integer = 0 To .Items.Count - 1
                Me.ProgressBar0.Value = i * 2 + 1
                .SelectedIndex = i
                ' Lets pending messages run after the selection change, so the bound text boxes
                ' can show the new setting before HTML生成 reads them.
                My.Application.DoEvents()
                Me.HTML生成()
            Next
        End With
        Me.ProgressBar0.Visible = False
    End Sub

    Private Sub HTML生成()
        参照リストmake()
        If 原型ファイルリスト設定() = False Then
            Exit Sub
        End If
        htmlMake設定()
        HtmlMake.ALL参照フォルダ処理()
        ' Refreshes the index button, since generation may just have created the index file.
        Check_indexhtml()

    End Sub


    Private Sub 参照リストmake()
        大本参照フォルダ = 絶対パス確定(TextBox参照フォルダ.Text)
        処理対象階層 = Val(TextBox処理対象階層.Text)

        参照フォルダリスト.Clear()
        参照リストsub(大本参照フォルダ, 1)
    End Sub

    ''' <summary>
    ''' Level 1 is the top reference folder. With a target depth of 2, the top folder is not added
    ''' but its children are, and they are not searched further. With depth 0, every folder in the
    ''' tree is added.
    ''' </summary>
    Private Sub 参照リストsub(ByVal 参照フォルダ As String, ByVal 階層レベル As Integer)

        If 処理対象階層 = 0 Or 階層レベル = 処理対象階層 Then
            '処理対象に追加
            参照フォルダリスト.Add(参照フォルダ)
        End If

        If 処理対象階層 = 0 Or 階層レベル < 処理対象階層 Then
            '次の階層を調べる
            Dim 次階層参照フォルダ() As String
            ' A folder whose subfolders cannot be listed is skipped below that point, but it stays
            ' in the list if it was already added above.
            Try
                次階層参照フォルダ = IO.Directory.GetDirectories(参照フォルダ)
            Catch ex As Exception
                Exit Sub
            End Try

            Dim 次フォルダ As String
            For Each 次フォルダ In 次階層参照フォルダ
                参照リストsub(次フォルダ, 階層レベル + 1)
            Next
        End If


    End Sub

    Private Sub ComboBox一括指定_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox一括指定.SelectedIndexChanged
        Me.TextBox処理対象階層.Text = Me.ComboBox一括指定.Text
        Text書込(Me.TextBox処理対象階層)
    End Sub

    Private Sub Button設定削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button設定削除.Click
        ' The confirmation is shown before the selection is checked, so OK with nothing selected
        ' just returns.
        If MessageBox.Show(Me.TextBox定義名.Text & " の設定を削除します", "削除確認", MessageBoxButtons.OKCancel) <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        If Me.ListBoxMain.SelectedIndex < 0 Then
            Exit Sub
        End If

        A設定.Adel(Me.ListBoxMain.SelectedIndex)

        マウス位置指定(Me.Button設定削除)

    End Sub

#Region "index.html検査"

    Public indexhtmlPath As String

    Private Sub Check_indexhtml()

        ' index.html is checked before index.htm, so when both exist the button opens index.html.
        Dim 検索対象() As String = {"index.html", "index.htm"}

        Dim 参照 As String = 絶対パス確定(TextBox生成フォルダ.Text)

        For Each 検索対象名 As String In 検索対象
            Dim 検索ファイル As String = System.IO.Path.Combine(参照, 検索対象名)
            If System.IO.File.Exists(検索ファイル) Then
                Button_indexhtml.Visible = True
                Button_indexhtml.Text = 検索対象名
                indexhtmlPath = 検索ファイル
                Exit Sub
            End If
        Next

        ' Clearing the path keeps the click handler from opening an old file once the index is
        ' gone.
        indexhtmlPath = ""
        Button_indexhtml.Visible = False
    End Sub

    Private Sub Button_indexhtml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_indexhtml.Click
        If indexhtmlPath <> "" Then
            ProcesStartZ(indexhtmlPath)
        End If
    End Sub

#End Region

#Region "イベント発生なし"

    Private Sub TextBox参照フォルダ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox参照フォルダ.TextChanged

    End Sub

    Private Sub Button詳細実行_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button詳細実行.Click
        ' Configures HtmlMake and builds both lists without processing, then shows Form処理対象 on
        ' top.
        htmlMake設定()
        参照リストmake()
        原型ファイルリスト設定()

        Form処理対象.Select()
        Form処理対象.Show()

    End Sub
#End Region

    Public Sub htmlMake設定()

        With HtmlMake
            Dim 参照フォルダ As String = 絶対パス確定(TextBox参照フォルダ.Text)
            Dim 生成フォルダ As String = 絶対パス確定(TextBox生成フォルダ.Text)

            ' The output path manager is built from both absolute folders, so it must be rebuilt
            ' whenever either text box changes.
            .生成フォルダ管理 = New c生成path(参照フォルダ, 生成フォルダ)
            .原型フォルダ = 絶対パス確定(TextBox原型フォルダ.Text)

            .参照種別 = ComboBox参照種別.Text
            .必要最小限更新 = CheckBox必要最小限更新.Checked
            .ProgressBar1 = Me.ProgressBar1
        End With

    End Sub

    Private Function 原型ファイルリスト設定() As Boolean
        Dim 核フォルダ As String = 絶対パス確定(Me.TextBox原型フォルダ.Text)

        If IO.Directory.Exists(核フォルダ) = False Then
            Return False
        End If

        Dim 原型ファイルs() As String
        原型ファイルs = IO.Directory.GetFiles(核フォルダ, "*.htm*", IO.SearchOption.AllDirectories)
        原型ファイルリスト.Clear()

        ' Keeps each path relative to the prototype folder by dropping the folder and one
        ' separator. For example, folder C:\p has length 4, so Mid starts at 6 and C:\p\a\b.html
        ' becomes a\b.html, provided the folder has no trailing separator.
        Dim 基本部位文字数 As Integer = Len(核フォルダ) + 2
        Dim pathmae As String
        For Each strFile As String In 原型ファイルs
            pathmae = Mid(strFile, 基本部位文字数)
            原型ファイルリスト.Add(pathmae)
        Next
        Return True
    End Function

    Private Sub ListBoxMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxMain.SelectedIndexChanged
        ' The output folder changes with the selected setting, so the index button is checked
        ' again.
        Check_indexhtml()
    End Sub

    Private Sub Label原型ファイル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label原型ファイル.Click
        ' Opens whatever prototype path HtmlMake holds from its latest processing.
        ProcessStartEdit(HtmlMake.原型パス)
    End Sub
End Class
