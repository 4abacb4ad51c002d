' Fills two list boxes from the shared lists 原型ファイルリスト and 参照フォルダリスト, selects every entry and
' focuses the generate button. Clicking generate rebuilds both shared lists from the current
' selections, then calls HtmlMake.ALL参照フォルダ処理. Folders are shown relative to 基本フォルダ and turned
' back into absolute paths when stored. Double-clicking an entry opens that template file or
' folder. Closing the form clears FormHTML生成.Form処理対象opened.
Imports System.IO



Public Class Form処理対象
    Private Sub Form処理対象_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        原型ファイル表示()
        参照フォルダリスト表示()
        ' Because everything starts selected, pressing generate without changes stores every
        ' loaded entry again.
        AllSelect()
        Button生成.Select()
    End Sub

    Private Sub Form処理対象_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormHTML生成.Form処理対象opened = False

    End Sub
    Private Sub 参照フォルダリスト表示()
        Dim 相対パス As String
        Dim i As Integer
        With 参照フォルダリスト
            For i = 0 To 参照フォルダリスト.Count - 1
                相対パス = 相対パス化2(基本フォルダ, CStr(.Item(i)))
                ListBox参照フォルダリスト.Items.Add(相対パス)
            Next
        End With
    End Sub
    Private Sub 原型ファイル表示()
        Dim i As Integer
        With 原型ファイルリスト
            For i = 0 To 原型ファイルリスト.Count - 1
                ListBox原型ファイルリスト.Items.Add(.Item(i))
            Next
        End With
    End Sub
    Private Sub AllSelect()
        Dim iCount As Integer
        With ListBox原型ファイルリスト
            For iCount = 0 To .Items.Count - 1
                .SetSelected(iCount, True)
            Next
        End With
        With ListBox参照フォルダリスト
            For iCount = 0 To .Items.Count - 1
                .SetSelected(iCount, True)
            Next
        End With
    End Sub

    Private Sub reSet原型ファイルリスト()
        原型ファイルリスト.Clear()
        Dim i As Integer
        Dim name As String
        With ListBox原型ファイルリスト
            For i = 0 To .SelectedItems.Count - 1
                name = .SelectedItems(i).ToString
                原型ファイルリスト.Add(name)
            Next
        End With
    End Sub
    Private Sub reSet参照フォルダリスト()
        参照フォルダリスト.Clear()
        Dim i As Integer
        Dim name As String
        With ListBox参照フォルダリスト
            For i = 0 To .SelectedItems.Count - 1
                name = .SelectedItems(i).ToString
                name = 絶対パス確定(name)
                参照フォルダリスト.Add(name)
            Next
        End With
    End Sub
    Private Sub Button生成_Click(sender As System.Object, e As System.EventArgs) Handles Button生成.Click
        ' Both shared lists are replaced before ALL参照フォルダ処理 runs.
        reSet原型ファイルリスト()
        reSet参照フォルダリスト()
        HtmlMake.ALL参照フォルダ処理()

    End Sub

    Private Sub disp()
        Dim str As String = ""
        Dim A As Integer
        'original
        With 原型ファイルリスト
            For A = 0 To .Count - 1
                ' Joins the entries of both shared lists, one per line, into a single message box.
                str = str & .Item(A) & vbCrLf
            Next
        End With
        'Reference
        With 参照フォルダリスト
            For A = 0 To .Count - 1
                str = str & .Item(A) & vbCrLf
            Next
        End With

        MsgBox(str)
    End Sub

    Private Sub ListBox原型ファイルリスト_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ListBox原型ファイルリスト.MouseDoubleClick

        Dim 原型fileName As String
        原型fileName = Path.Combine(HtmlMake.原型フォルダ, ListBox原型ファイルリスト.Text)
        Module1.ProcessStartEdit(原型fileName)

    End Sub

    Private Sub ListBox参照フォルダリスト_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ListBox参照フォルダリスト.MouseDoubleClick
        ProcessStart(絶対パス確定(ListBox参照フォルダリスト.Text))
    End Sub
End Class
