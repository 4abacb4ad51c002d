''' <summary>
''' Keeps the first error reported during a staged processing run and renders it as an HTML log.
''' While work proceeds, stages and notation levels are pushed on SP, and each stage's source text,
''' header and current notation are stored there. err freezes the current stage and level indices,
''' so later pops do not lose them. MakeErrorHtml then walks the frozen stages from the failing one
''' down to stage 0, finds each notation in its text, and writes line-numbered, highlighted tables
''' after a header template into error\log.html. clear must run before a run so the stage index
''' starts at -1.
''' </summary>
Public Class ログ管理
    Public エラーがあった As Boolean
    Public 参照フォルダ As String
    Public 原型ファイルパス As String
    Public エラー行 As Int32

    Dim ErrorLength As Int32
    Public エラー種別 As String

    Public Sub clear()
        SP.jIni()
        エラーがあった = False
    End Sub
    ''' <summary>
    ''' Wraps the kind name in an ErrName span and passes the combined text to the single-argument
    ''' overload.
    ''' </summary>
    Public Sub err(ByVal 種別名 As String, ByVal msg As String)
        err("<span class=""ErrName"">" + 種別名 + "</span> " + msg)
    End Sub

    Public Sub err(ByVal msg As String)
        ' Only the first error of a run is kept; later calls return at once until clear resets the
        ' flag.
        If エラーがあった Then Exit Sub

        Me.エラー種別 = msg

        ' Freezes the stage and level indices so the error's position survives later jPop and iPop
        ' calls.
        SP.番号決定()
        エラーがあった = True
    End Sub
    Public Function MakeErrorHtml() As Boolean
        Dim s As String = ""
        Dim i As Int32


        ' This is negative when err ran after clear but before any jPush, so no stage text exists
        ' and the message box is the only report.
        If SP.j番号決定 < 0 Then
            MsgBox("参照フォルダ:" + 参照フォルダ + vbCrLf + エラー種別, , "初期エラー")

            Return False
        End If

        ' Goes from the error stage down to stage 0; a stage whose notation is not found (jPoint
        ' 0) gets no table.
        For i = SP.j番号決定 To 0 Step -1
            Dim jPoint = SP.jPoint(i)
            If jPoint > 0 Then
                Dim 抽象表記 = SP.get抽象表記(i)
                Dim text = SP.sourceText(i)
                Dim headerText = SP.HeaderMsg(i)
                s = s + MakeErrorHtmlSub(jPoint, text, 抽象表記, headerText)
            End If
        Next
        Dim sb = New System.Text.StringBuilder

        Dim Header As String

        Dim path = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "error\source.html")
        Header = TextRead(path, System.Text.Encoding.Default)
        ' An empty template result stops here without writing log.html.
        If Header = "" Then
            Return False
        End If
        sb.Append(Header)

        sb.Append("<table class=""info"">" + vbCrLf)
        ' エラー行 holds whatever the last MakeErrorHtmlSub call left, which comes from the
        ' lowest-numbered stage rendered, or 0 if none was rendered.
        sb.Append("<tr><th class=""info"">エラー行</th><td class=""info"">" + CStr(エラー行) + "</td></tr>" + vbCrLf)
        sb.Append("<tr><th class=""info"">エラー表記</th><td class=""info"">" + タグ無効化(SP.get抽象表記(SP.j番号決定)) + "</td></tr>" + vbCrLf)
        sb.Append("<tr><th class=""info"">エラー種別</th><td class=""info"">" + エラー種別 + "</td></tr>" + vbCrLf)
        sb.Append("</table>" + vbCrLf)
        sb.Append(s)
        sb.Append("</body></html>")
        path = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "error\log.html")
        TextWrite(path, sb.ToString(), System.Text.Encoding.Default)


        Return True
    End Function

    Private Function MakeErrorHtmlSub(ByVal p0 As Int32 _
      , ByVal 原型text As String _
      , ByVal 抽象表記 As String _
      , ByVal header As String _
      ) As String
        Dim msg = New ErrorMsg
        ' p0 is 1-based, so the prefix is the p0-1 characters before the hit; the suffix resumes
        ' after the notation's full length in the source.
        msg.nomalOut(Mid(原型text, 1, p0 - 1))
        msg.ErrOut(抽象表記)
        Dim i As Int32
        i = p0 + Len(抽象表記)
        msg.nomalOut(Mid(原型text, i))
        Dim sb = New System.Text.StringBuilder
        ' errorPoint is an offset into the escaped output, so the line ranges below are measured
        ' in that same text.
        Dim errpoint = msg.errorPoint
        Dim sArr = Split(msg.ToString, vbCrLf)

        Dim iStart As Int32

        Dim iEnd As Int32
        Dim LineStyle As String


        iStart = 0
        エラー行 = 0

        For i = 0 To sArr.Length - 1
            iEnd = iStart + Len(sArr(i)) + 2
            LineStyle = ""
            If errpoint >= iStart And errpoint < iEnd Then
                エラー行 = i + 1
                LineStyle = " class=""ErrorLine"""
            End If

            sb.Append("<tr" + LineStyle + "><th>" + CStr(i + 1) + "</th>")
            sb.Append("<td>" + sArr(i) + "</td></tr>" + vbCrLf)
            iStart = iEnd
        Next

        sb.Append("</table>")
        Return "<table><tr><th class=""header"">　</th><td class=""header"">" & header & "</td></tr>" & vbCrLf & sb.ToString() & "</table>" & vbCrLf
    End Function


    Class ErrorMsg
        Dim os As New System.Text.StringBuilder
        Public errorPoint As Int32
        ''' <summary>
        ''' A "&lt;" opens a tag-class span and a "&gt;" closes it, so each bracketed tag is
        ''' highlighted; every other character is copied unchanged.
        ''' </summary>
        Public Sub nomalOut(ByVal str As String)
            Dim c As Char

            For i = 1 To str.Length
                c = Mid(str, i, 1)
                Select Case c
                    Case "<"
                        os.Append("<span class=""tag"">&lt;")
                    Case ">"
                        os.Append("&gt;</span>")
                    Case Else
                        os.Append(c)
                End Select
            Next
        End Sub
        Public Sub ErrOut(ByVal 抽象表記 As String)
            ' Records where the marker starts, before any of its markup is appended.
            errorPoint = os.Length


            os.Append("<b>[</b><span class=""error"">")
            ' The first character of the notation is always dropped; a trailing "]" is also
            ' dropped and drawn as a bold bracket.
            If Microsoft.VisualBasic.Right(抽象表記, 1) = "]" Then
                nomalOut(Mid(抽象表記, 2, Len(抽象表記) - 2))
                os.Append("</span><b>]</b>")
            Else
                nomalOut(Mid(抽象表記, 2))
                os.Append("</span>")
            End If

        End Sub


        Public Overrides Function ToString() As String
            Return os.ToString()
        End Function
    End Class
#Region "原型と抽象表記の位置変換搭載"

    Public Class source記録

        Const i限度 = 10 '(iを使わないので、実質10個まで)
        Const j限度 = 5
        Dim sErrorMsg As String

        Public sourceText() As String = New String(j限度) {}

        ''' <summary>
        ''' Indexed by (level, stage); each stage j tracks its own current level in i番号(j).
        ''' </summary>
        Dim 抽象表記(i限度, j限度) As String
        Dim i番号(j限度) As Int32
        Dim i番号決定(j限度) As Int32 'ステージ番号 決定番号固定用
        Dim j番号 As Int32
        Public j番号決定 As Int32
        Public HeaderMsg(j限度) As String

        Public Sub jIni()
            j番号 = -1
        End Sub
        Public Function get抽象表記(ByVal j As Int32) As String
            ' Uses the level frozen by 番号決定, not the current one.
            Return 抽象表記(i番号決定(j), j)
        End Function

        Public Sub setText(ByVal text As String, ByVal msg As String)
            sourceText(j番号) = text
            HeaderMsg(j番号) = msg
        End Sub
        Public Sub setSelectText(ByVal cmd As String)
            抽象表記(i番号(j番号), j番号) = cmd
        End Sub
        Public Sub 番号決定()
            Dim j As Int32
            'エラーの起きているステージで確定
            j番号決定 = j番号
            ' Copies the levels of stages 0 through the current stage; entries for deeper stages
            ' keep their older values.
            For j = 0 To j番号
                i番号決定(j) = i番号(j)
            Next
        End Sub
        Public Function jPoint(ByVal j As Int32) As Int32 'i番号を手動で求めた場合
            Dim m As Int32 = 1
            Dim text = sourceText(j)
            ' Each search starts at the previous hit, so the notations are matched in order and
            ' the last one gives the 1-based error position; one not found gives 0.
            For i = 0 To i番号決定(j)
                m = InStr(m, text, 抽象表記(i, j))
                If m = 0 Then Exit For
            Next
            Return m
        End Function

        Public Function iPush()
            ' At the limit this returns False without changing state; levels run from 0 to 10,
            ' matching the array bounds.
            If i番号(j番号) >= i限度 Then
                Return False
            End If
            i番号(j番号) += 1
            Return True
        End Function
        Public Sub iPop()
            i番号(j番号) -= 1
        End Sub
        Public Function jPush()
            If j番号 >= j限度 Then
                Return False
            End If
            j番号 += 1
            ' A new stage starts with no level, so iPush must run before setSelectText can write
            ' level 0.
            i番号(j番号) = -1
            Return True
        End Function
        Public Sub jPop()
            j番号 -= 1
        End Sub
    End Class
#End Region
    Public SP As source記録 = New source記録

End Class
