''' -------------------------------------------
''' <summary>
'''       テンプレートのカーソル。[% … ] の入れ子を数えてコマンドを切り出し、出力は ChgText に貯める
''' </summary>
''' -------------------------------------------
Public Class ClassChgText
    ''' <summary>
    ''' Template being scanned. It is set only by TextSet, and Cmd reads it from the cursor P
    ''' onward.
    ''' </summary>
    Private text As String
    ''' <summary>
    ''' 1-based cursor into text, as InStr and Mid expect.
    ''' </summary>
    Private P As Integer
    ''' <summary>
    ''' Collects every piece of template text that Cmd passes over, plus whatever Chg adds. TextSet
    ''' does not clear it, so output from earlier templates stays in it.
    ''' </summary>
    Private OS As New ChgText()
    ''' <summary>
    ''' Set by Cmd when a "[%" has no matching bracket. Only TextSet clears it.
    ''' </summary>
    Public 対応する括弧が無い As Boolean

    ''' -------------------------------------------
    ''' <summary>
    '''     テンプレートを設定
    ''' </summary>
    ''' -------------------------------------------
    Sub TextSet(ByVal t As String)
        P = 1
        text = t
        対応する括弧が無い = False
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     次までcmd抜き出し、テンプレートのカーソールも移動
    ''' </summary>
    ''' <returns>"[" の次から対応する "]" の前まで。"[%title]" は "%title"</returns>
    ''' -------------------------------------------
    Public Function Cmd() As String
        ' 1-based position of the next "[%" at or after the cursor, or 0 when there is none.
        Dim b As Integer = InStr(P, text, "[%")
        ' With no command left, the rest of the template goes to the output and the cursor moves
        ' past the end, so every later call also returns "".
        If b = 0 Then
            OS.Chg(Mid(text, P))
            P = Len(text) + 1
            Return ""
        End If
        ' Text before the command is copied to the output unchanged. For "ab[%x]cd" with P=1, b is
        ' 3 and "ab" is appended.
        OS.Chg(Mid(text, P, b - P))

        Dim e As Integer = 文字列分離.toEndKako(text, b + 2)
        ' For that same "ab[%x]cd", the matching "]" is at 6, so "%x" is returned and P becomes 7,
        ' just after the bracket.
        If e <= Len(text) Then
            P = e + 1
            Return Mid(text, b + 1, e - b - 1)
        End If
        対応する括弧が無い = True
        P = Len(text) + 1
        Return Mid(text, b + 1)
    End Function

    ''' -------------------------------------------
    ''' <summary>
    '''     文字列をデータに追加
    ''' </summary>
    ''' -------------------------------------------
    Public Sub Chg(ByVal ChgText As String)
        OS.Chg(ChgText)
    End Sub

    Public Overrides Function ToString() As String
        Return OS.ToString()
    End Function
End Class
