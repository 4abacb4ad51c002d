''' -------------------------------------------
''' <summary>
'''       テンプレートからデータを作成
''' </summary>
''' -------------------------------------------
Public Class ChgText
    ''' <summary>
    ''' Holds the template being expanded; both Read and TextSet replace it, and Cmd scans it from
    ''' the cursor P.
    ''' </summary>
    Private text As String
    ''' <summary>
    ''' P is a 1-based cursor into text, as InStr and Mid expect, and marks where the next Cmd call
    ''' starts looking.
    ''' </summary>
    Private P As Integer
    ''' <summary>
    ''' Output accumulates here across templates; neither TextSet nor Read clears it, only a
    ''' successful Write does.
    ''' </summary>
    Private OS As New System.Text.StringBuilder()

    ''' -------------------------------------------
    ''' <summary>
    '''     テンプレートを設定
    ''' </summary>
    ''' -------------------------------------------
    Sub TextSet(ByVal t As String)
        ' The cursor is reset to the first character so that Cmd scans the new template from its
        ' start.
        P = 1
        text = t
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     テンプレートからの読み込み
    ''' </summary>
    ''' <param name="path">読み込み場所</param>
    ''' -------------------------------------------
    Public Sub Read(ByVal path As String)
        Try
            Using sr As New System.IO.StreamReader(path, System.Text.Encoding.Default)
                text = sr.ReadToEnd()
            End Using
        Catch
            MsgBox(Err.Description)
            text = ""
        End Try
        ' A failed read leaves no text, so nothing of the previous template is given again.
        P = 1
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     次までcmd抜き出し、テンプレートのカーソールも移動
    ''' </summary>
    ''' <returns>抜き出されたコマンド</returns>
    ''' -------------------------------------------
    Public Function Cmd() As String
        ' Cmd looks for the next "[%" opener at or after the cursor.
        Dim b As Integer = InStr(P, text, "[%")
        ' With no opener left, the rest of the template is copied and an empty command is
        ' returned; P is not moved.
        If b = 0 Then
            OS.Append(Mid(text, P))
            Cmd = ""
            Exit Function
        End If
        ' Literal text before the marker is copied first. For example, with text "ab[%x]c" and
        ' P=1, b=3 appends "ab", b becomes 5 and e=6, giving the command "x" and P=7; the next
        ' call appends "c" and returns "".
        OS.Append(Mid(text, P, b - P))

        b += 2
        Dim e As Integer = InStr(b, text, "]")
        ' On a missing "]", the text before the marker is already in OS and P stays at its old
        ' position.
        If e = 0 Then
            MsgBox("]がない")
            Return ""
        End If
        Cmd = Mid(text, b, e - b)
        P = e + 1
    End Function

    ''' -------------------------------------------
    ''' <summary>
    '''     文字列をデータに追加
    ''' </summary>
    ''' <param name="ChgText">追加する文字列</param>
    ''' -------------------------------------------
    Public Sub Chg(ByVal ChgText As String)
        ' The caller passes the replacement for each command here, so it lands between the literal
        ' pieces that Cmd copies.
        OS.Append(ChgText)
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     作成したデータを取り出し
    ''' </summary>
    ''' <returns>データ</returns>
    ''' -------------------------------------------
    Public Overrides Function ToString() As String
        Return OS.ToString()
    End Function

    ''' -------------------------------------------
    ''' <summary>
    '''     ファイル書き込み
    ''' </summary>
    ''' <param name="生成path">書き込みパス名</param>
    ''' -------------------------------------------
    Public Sub Write(ByVal 生成path As String)
        Try
            Using wr As New System.IO.StreamWriter(生成path, False, System.Text.Encoding.Default)
                wr.Write(OS.ToString())
            End Using
            ' The buffer is emptied only after the file was written, so on failure the output is
            ' kept.
            OS.Remove(0, OS.Length)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
