Imports System.IO

Module Module1

    ''' <summary>
    ''' Errors are shown in a message box, not thrown, and the caller then gets Nothing.
    ''' </summary>
    Public Function TextRead(ByVal filepath As String, ByVal Encoding As System.Text.Encoding) As String
        Dim str_R As String = ""
        Try

            Using aim_R As New StreamReader(filepath, Encoding)
                str_R = aim_R.ReadToEnd()
            End Using

        Catch ex As Exception

            MessageBox.Show(ex.Message, "textRead Err")
            str_R = Nothing
        End Try

        Return str_R
    End Function

    ''' <summary>
    ''' Every .tsv below the folder. A subfolder that may not be read stops the recursive search,
    ''' and then only the folder's own files are given.
    ''' </summary>
    Public Function tsvファイル一覧(ByVal フォルダ As String) As String()
        Try
            Return Directory.GetFiles(フォルダ, "*.tsv", SearchOption.AllDirectories)
        Catch ex As UnauthorizedAccessException
            Return Directory.GetFiles(フォルダ, "*.tsv")
        End Try
    End Function

    Public Sub TextWrite(ByVal 生成path As String, ByVal 内容 As String, ByVal Encoding As System.Text.Encoding)
        Try
            ' False overwrites the file instead of appending to it.
            Using aim_W As New StreamWriter(生成path, False, Encoding)
                aim_W.Write(内容)

            End Using
        Catch ex As Exception

            MessageBox.Show(ex.Message, "textWrite Err")
        End Try

    End Sub

    Public Function DragDropSub(ByVal e As System.Windows.Forms.DragEventArgs) As String
        ' Only the first dropped path is used.
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, False)
        If files.Length > 0 Then
            Return files(0)
        Else
            Return ""
        End If

    End Function

    Public Sub DragDropEffectSet(ByVal e As System.Windows.Forms.DragEventArgs)

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' This maps a 0-based index to column letters: 0 gives "A", 25 gives "Z", 26 gives "AA", and
    ''' 52 gives "BA".
    ''' </summary>
    Public Function NtoAA(ByVal n As Integer) As String

        Dim a As Integer = n Mod 26
        Dim b As Integer = n \ 26
        NtoAA = Chr(65 + a)
        If n >= 26 Then
            NtoAA = Chr(64 + b) & NtoAA
        End If

    End Function


End Module
