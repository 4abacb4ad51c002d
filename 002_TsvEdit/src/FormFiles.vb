' Browses a folder for .tsv files and opens the one picked in a modal FormData editor. On load,
' the last command-line argument (or a fixed default path) is opened directly if it ends in .tsv,
' and this form then closes; if it is an existing folder, that folder is listed instead. The
' folder is kept in フォルダ, which the list, menu items, parent button and numbering dialog all read.
' Every change to it is followed by リスト表示, which refills ListBox1 and resizes the form to fit.
Imports Microsoft.Win32.RegistryKey
Imports System.IO
Imports System.Security.Permissions

Public Class FormFiles
    Dim フォルダ As String
    Private Sub FormFiles_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim argPath As String = ""
        argPath = "D:\A 創作\web\趣味人\web\pic"
        For Each arg As String In My.Application.CommandLineArgs

            argPath = arg
        Next
        ' An argument that is neither a .tsv path nor an existing folder leaves the list empty and
        ' フォルダ unset.
        If Path.GetExtension(argPath).ToLower = ".tsv" Then
            選択編集(argPath, Path.GetFileName(argPath))
            Me.Close()
        ElseIf Directory.Exists(argPath) Then
            フォルダ = argPath
            リスト表示()
        End If

    End Sub
    Private Sub リスト表示()
        Me.Text = フォルダ
        ' This is the 1-based Mid start just past the folder and its separator. For "C:\data"
        ' (length 7) it is 9, so "C:\data\a.tsv" is listed as "a.tsv"; a separator that ends the
        ' folder, as in "C:\", is not counted twice.
        Dim 開始位置 As Integer = Len(フォルダ.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)) + 2
        Dim di() As String = System.IO.Directory.GetDirectories(フォルダ)
        With ListBox1
            .Items.Clear()
            For Each i As String In di
                ' Subfolders come first, marked with a leading ">" that the selection handler
                ' strips to tell them from files.
                .Items.Add(">" & Mid(i, 開始位置))
            Next
        End With

        ' The file search is recursive, so an entry can carry a subfolder part such as
        ' "sub\b.tsv", which Path.Combine joins back onto フォルダ when it is picked.
        Dim fi() = tsvファイル一覧(フォルダ)

        If fi.Length >= 1000 Then
            If MsgBox("tsvファイル数が" & (fi.Length) & "もあります。中止しますか", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Stopping here keeps only the subfolder entries and skips the resize.
                Exit Sub
            End If

        End If

        With ListBox1
            For Each i As String In fi
                .Items.Add(Mid(i, 開始位置))
            Next
        End With
        横幅算出()
        縦幅算出()

    End Sub

    ''' <summary>
    ''' Sets the form width to the widest item text, in pixels at the list's font, plus 40.
    ''' </summary>
    Private Sub 横幅算出()
        Dim 最大幅 As Integer = 0
        For Each item In ListBox1.Items
            最大幅 = Math.Max(最大幅, TextRenderer.MeasureText(CStr(item), ListBox1.Font).Width)
        Next
        最大幅 += 40
        Me.Width = 最大幅
    End Sub
    ''' <summary>
    ''' Fits the form's height to every item plus one spare row and the outer-minus-client height,
    ''' capped at the primary screen height; 10 items of 13 pixels with 39 extra give 13 × 11 + 39 =
    ''' 182.
    ''' </summary>
    Private Sub 縦幅算出()
        Dim min As Integer
        Dim y_list As Integer = ListBox1.ItemHeight * (ListBox1.Items.Count + 1)
        Dim 余分 As Integer = Me.Height - Me.ClientRectangle.Height
        min = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
        Me.Height = Math.Min(min, y_list + 余分)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim buf As String = ListBox1.Text
        ' Clearing the list while an entry is selected comes here with no entry.
        If buf = "" Then Exit Sub
        ' A ">" entry is a subfolder: the mark is dropped, the name is joined to the folder and
        ' the list is rebuilt for it.
        If Mid(buf, 1, 1) = ">" Then
            buf = Mid(buf, 2)
            フォルダ = Path.Combine(フォルダ, buf)
            リスト表示()
        Else
            Dim tsvFile = Path.Combine(フォルダ, buf)
            選択編集(tsvFile, buf)
        End If
    End Sub

    ''' <summary>フォーム起動
    ''' </summary>
    ''' <param name="tsvPath"></param>
    ''' <param name="txt">フォーム表題</param>
    ''' <remarks></remarks>
    Private Sub 選択編集(ByVal tsvPath As String, ByVal txt As String)
        Dim f As New FormData
        f.tsvPath = tsvPath
        f.Text = txt
        ' The path is set before ShowDialog, which blocks until the editor closes.
        f.ShowDialog()
    End Sub

    Private Function 関連付け有無() As Boolean
        ' Returns True only when a TsvEdit key exists under HKEY_CLASSES_ROOT; the key opened for
        ' the test is closed again.
        Dim reg As Microsoft.Win32.RegistryKey = _
            Microsoft.Win32.Registry.ClassesRoot.OpenSubKey _
            ("TsvEdit")
        If reg Is Nothing Then
            Return False
        Else
            reg.Close()
            Return True
        End If
    End Function

    Private Sub 関連付けToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ExeTsvEditRelate("")
    End Sub

    Private Sub 関連付け削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ExeTsvEditRelate("/del")
    End Sub

    Private Sub ExeTsvEditRelate(ByVal arg As String)
        ' The helper is looked for in the folder the application runs from; a start failure is
        ' shown by processStart rather than thrown.
        Dim TsvEditRelate As String = Path.Combine(My.Application.Info.DirectoryPath, "TsvEditRelate.exe")
        processStart(TsvEditRelate, arg)
    End Sub
    Private Sub processStart(ByVal exePath As String, ByVal arg As String)
        '_____エラー処理
        Try
            Process.Start(exePath, arg)
        Catch ex As Exception
            MessageBox.Show(exePath & " が起動できません", ex.Message, _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub フォルダ指定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles フォルダ指定ToolStripMenuItem.Click
        With FolderBrowserDialog1
            .Description = "tsvファイルのあるフォルダを指定してください"
            .SelectedPath = フォルダ
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                フォルダ = .SelectedPath
                リスト表示()
            End If

        End With

    End Sub

    Private Sub TSVファイル指示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSVファイル指示ToolStripMenuItem.Click
        Dim filePath As String

        With OpenFileDialog1
            .Filter = "TSVファイル|*.tsv|すべてのファイル|*.*"
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                filePath = .FileName
                選択編集(filePath, Path.GetFileName(filePath))

            End If

        End With
    End Sub

    Private Sub Button上階層_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button上階層.Click
        Dim 親フォルダ As String = Path.GetDirectoryName(フォルダ)
        ' At a root such as "C:\" GetDirectoryName gives Nothing, which equals "" in Visual Basic,
        ' so the list stays where it is.
        If 親フォルダ = "" Then
            Return
        End If
        フォルダ = 親フォルダ
        リスト表示()
    End Sub

    Private Sub TSVファイル番号加工ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSVファイル番号加工ToolStripMenuItem.Click
        Dim fm As New Form番号加工
        ' The numbering dialog works on every .tsv below the folder now listed.
        fm.フォルダ = フォルダ
        fm.ShowDialog()
    End Sub
End Class
