''' <summary>
''' Builds a job of dictionary-file and output-folder entries and hands it to the LettersImage
''' executable. 処理 resets the nested letterimageOut with one setting row and fills its info table
''' through 選択処理. It does this for the current entry alone, or in batch mode for every ListBox1
''' entry, moving the selection before each call. It then writes the DataSet as XML to exec.letjob
''' and passes that quoted path to the executable. The fields set by 選択処理 (辞書名, 反復区分 and both column
''' numbers) are read later by 作成処理 and LetOadd, so they must be refreshed before each tree walk.
''' </summary>
Public Class Form文字画像
    Dim 反復区分 As Integer
    Dim 辞書名 As String
    Dim LetO As New letterimageOut
    Dim Let受け渡しフォルダ As String
    Dim 出力名列 As Integer
    Dim 作成文列 As Integer
    Private Sub Form文字画像_Load(sender As Object, e As EventArgs) Handles Me.Load

        M文字画像BindingSource.DataSource = A設定.DatasetA1

        Let受け渡しフォルダ = IO.Path.Combine(基本フォルダ, "letterimage")

    End Sub
    Private Sub Form文字画像_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Commits any pending edit to the bound settings before the form goes away, then clears
        ' the main form's open flag.
        M文字画像BindingSource.EndEdit()

        FormMain.opened文字画像作成 = False
    End Sub

    Private Sub Button参照1_Click(sender As Object, e As EventArgs) Handles Button参照1.Click
        ファイル参照(OpenFileDialog1, TextBox辞書ファイル, "辞書ファイル", "TSVファイル(*.tsv)|*.tsv|テキストファイル(*.txt)|*.txt|All(*.*)|*.*")
    End Sub

    Private Sub Button参照2_Click(sender As Object, e As EventArgs) Handles Button参照2.Click
        フォルダ参照(FolderBrowserDialog1, TextBox出力フォルダ, "出力フォルタ")
    End Sub

    Private Sub TextBox辞書ファイル_DragDrop(sender As Object, e As DragEventArgs) Handles TextBox辞書ファイル.DragDrop
        DragDropSub(TextBox辞書ファイル, e)
    End Sub
    Private Sub TextBox辞書ファイル_DragEnter(sender As Object, e As DragEventArgs) Handles TextBox辞書ファイル.DragEnter
        DragDropEffectSet(e)
    End Sub

    Private Sub TextBox出力フォルダ_DragDrop(sender As Object, e As DragEventArgs) Handles TextBox出力フォルダ.DragDrop
        DragDropSub(TextBox出力フォルダ, e)
    End Sub
    Private Sub TextBox出力フォルダ_DragEnter(sender As Object, e As DragEventArgs) Handles TextBox出力フォルダ.DragEnter
        DragDropEffectSet(e)
    End Sub
    Private Sub Button追加_Click(sender As Object, e As EventArgs) Handles Button追加.Click
        A設定.Madd(ListBox1.Items.Count)
    End Sub

    Private Sub Button削除_Click(sender As Object, e As EventArgs) Handles Button削除.Click
        A設定.Mdel(ListBox1.SelectedIndex)
    End Sub
    Private Sub Button設定_Click(sender As Object, e As EventArgs) Handles Button設定.Click
        処理("設定", False)
    End Sub
    Private Sub Button文字画像作成_Click(sender As Object, e As EventArgs) Handles Button文字画像作成.Click
        処理("作成", False)
    End Sub
    Public Sub 一括処理()
        処理("作成", True)
    End Sub
    Public Sub 処理(処理区分 As String, 一括指令 As Boolean)

        ' Empties the info rows left by an earlier run, so each job file holds only the entries
        ' added below.
        LetO.clear(処理区分, 辞書文字種別.WebName)

        If 一括指令 Then
            With ListBox1
                ProgressBar1.Visible = True
                ' The maximum is Count - 1 so the last index fits in Value. Math.Max keeps it at 0
                ' for an empty list, in which case the loop body never runs.
                ProgressBar1.Maximum = Math.Max(.Items.Count - 1, 0)
                For i As Integer = 0 To .Items.Count - 1
                    ProgressBar1.Value = i
                    .SelectedIndex = i
                    '1つ選択処理
                    選択処理(処理区分)
                    ' Lets the form repaint the progress bar and selection between entries.
                    My.Application.DoEvents()
                Next
            End With
        Else
            '1つ選択処理
            選択処理(処理区分)
        End If

        If Not IO.Directory.Exists(Let受け渡しフォルダ) Then
            IO.Directory.CreateDirectory(Let受け渡しフォルダ)
        End If

        Dim パス As String

        パス = IO.Path.Combine(Let受け渡しフォルダ, "exec.letjob")

        ' write has already shown the error message when it returns False, and the executable is
        ' then not started.
        If Not LetO.write(パス) Then Exit Sub


        処理実行(パス)
    End Sub
    Public Sub 選択処理(処理区分 As String)

        出力名列 = NumericUpDown出力名列.Value
        作成文列 = NumericUpDown作成文列.Value

        反復区分 = Val(ComboBox反復区分.Text)
        辞書名 = IO.Path.GetFileName(TextBox辞書ファイル.Text)

        Dim 辞書path As String
        Dim 出力fol As String

        辞書path = 絶対パス確定(TextBox辞書ファイル.Text)
        出力fol = 絶対パス確定(TextBox出力フォルダ.Text)

        Dim 辞書基本dir As String
        Dim 出力基本fol As String
        辞書基本dir = ルート探索(反復区分, IO.Path.GetDirectoryName(辞書path))
        出力基本fol = ルート探索(反復区分, 出力fol)

        Select Case 処理区分
            Case "設定"
                設定処理(辞書path, 出力fol)
            Case "作成"
                作成処理(辞書基本dir, 出力基本fol, 0)

        End Select

    End Sub
    Sub 作成処理(辞書dir As String, 出力fol As String, 階層 As Integer)

        ' Files are only added at exactly the configured depth. The recursion below still descends
        ' into every subfolder, but deeper levels never match. With 反復区分 0 only the root itself is
        ' checked.
        If 階層 = 反復区分 Then
            Dim 辞書path As String
            辞書path = IO.Path.Combine(辞書dir, 辞書名)
            If IO.File.Exists(辞書path) Then
                LetOadd(辞書path, 出力fol)
            End If
        End If

        Dim dirs As String()
        dirs = IO.Directory.GetDirectories(辞書dir)
        Dim 辞書path2 As String, 出力fol2 As String
        For Each 辞書path2 In dirs
            出力fol2 = IO.Path.Combine(出力fol, IO.Path.GetFileName(辞書path2))
            作成処理(辞書path2, 出力fol2, 階層 + 1)
        Next

    End Sub
    Sub 設定処理(辞書ファイル As String, 出力フォルダ As String)
        LetOadd(辞書ファイル, 出力フォルダ)
    End Sub
    Sub LetOadd(辞書path As String, 出力fol As String)
        Dim パス As String
        パス = IO.Path.Combine(Let受け渡しフォルダ, "set" & ListBox1.SelectedIndex & ".letset")
        LetO.add(辞書path, パス, 出力fol, 出力名列, 作成文列)
    End Sub
    ''' <summary>
    ''' The Integer field arrives here converted to String and back to a loop bound. Each pass
    ''' strips one trailing folder name.
    ''' </summary>
    Private Function ルート探索(反復区分 As String, フォルダ As String) As String
        For i As Integer = 1 To 反復区分
            フォルダ = IO.Path.GetDirectoryName(フォルダ)
        Next
        Return フォルダ
    End Function
    Private Sub 処理実行(param As String)

        Dim path As String
        ' The executable is expected in a LettersImage folder beside this application's own
        ' directory.
        path = IO.Path.Combine(My.Application.Info.DirectoryPath, "LettersImage\LettersImage.exe")

        ProcessStartWaite(path, chr34(param))
    End Sub
    Private Sub Button辞書ファイル_Click(sender As Object, e As EventArgs) Handles Button辞書ファイル.Click
        Dim 辞書ファイル As String
        辞書ファイル = 絶対パス確定(TextBox辞書ファイル.Text)
        If IO.File.Exists(辞書ファイル) Then
            processStartTsvEdit(辞書ファイル)
        Else
            MessageBox.Show(辞書ファイル, "ファイル不在", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    Private Sub Button出力フォルダ_Click(sender As Object, e As EventArgs) Handles Button出力フォルダ.Click
        ProcesStartZ(TextBox出力フォルダ.Text)
    End Sub

    Private Sub TextBox出力フォルダ_TextChanged(sender As Object, e As EventArgs) Handles TextBox出力フォルダ.TextChanged

    End Sub
    Private Sub Button一括処理_Click(sender As Object, e As EventArgs) Handles Button一括処理.Click
        一括処理()
    End Sub

    ''' <summary>
    ''' Accumulates one setting row and any number of info rows in a DataSetLetter, then serialises
    ''' them as the job file read by the external program.
    ''' </summary>
    Public Class letterimageOut

        Dim ds1 As DataSet = New DataSetLetter
        Dim infotbl As DataTable

        Sub New()
            infotbl = ds1.Tables("info")
        End Sub
        Public Sub clear(処理区分 As String, 処理対象文字種別 As String)

            ' Both tables are emptied so a new run never carries rows from the previous one. The
            ' setting table always ends with exactly one row.
            infotbl.Clear()

            Dim tbl As DataTable = ds1.Tables("setting")
            tbl.Clear()
            Dim newrow As DataRow
            newrow = tbl.NewRow()

            newrow("処理区分") = 処理区分
            newrow("処理対象文字種別") = 処理対象文字種別
            tbl.Rows.Add(newrow)

        End Sub
        Public Sub add(処理対象 As String, 設定ファイル As String, 出力フォルダ As String, 出力名列 As Integer, 作成文列 As Integer)

            Dim newrow As DataRow

            newrow = infotbl.NewRow()

            newrow("処理対象") = 処理対象
            newrow("設定ファイル") = 設定ファイル
            newrow("出力フォルダ") = 出力フォルダ
            newrow("出力名列") = 出力名列
            newrow("作成文列") = 作成文列

            infotbl.Rows.Add(newrow)
        End Sub

        Public Function write(設定ファイルパス) As Boolean
            Try
                ' False overwrites any existing job file. Encoding.Default writes in the system's
                ' default encoding rather than fixed UTF-8.
                Using file As New System.IO.StreamWriter(設定ファイルパス, False, System.Text.Encoding.Default)
                    ds1.WriteXml(file)
                End Using
            Catch ex As Exception
                MsgBox(ex.Message, , "letterOut write")
                Return False
            End Try
            Return True
        End Function


    End Class
End Class
