''' <summary>
''' Builds HTML as text by appending pieces to the public StringBuilder SS, which ToString returns
''' in full. Tag and TagClass write only opening tags, and closing tags come through Append.
''' Attribute values are wrapped in double quotes by qt, with no escaping of their content. SS is
''' public, so callers can also append to it or change it directly.
''' </summary>
Public Class Html

    ''' 作成中のデータ
    Public SS As New System.Text.StringBuilder()

    ''' -------------------------------------------
    ''' <param name="s">追加文字</param>
    ''' -------------------------------------------
    Public Sub Append(ByVal s As String)
        SS.Append(s)
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     タグ追加
    ''' </summary>
    ''' <param name="タグ名">入れるタグ名</param>
    ''' -------------------------------------------
    Public Sub Tag(ByVal タグ名 As String)
        SS.Append("<" + タグ名 + ">")
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     タグ追加、付加情報需要
    ''' </summary>
    ''' <param name="タグ名">入れるタグ名</param>
    ''' <param name="付加">付加情報</param>
    ''' -------------------------------------------
    Public Sub Tag(ByVal タグ名 As String, ByVal 付加 As String)
        SS.Append("<" + タグ名 + " " + 付加 + ">")
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     Class付きタグ作成
    ''' </summary>
    ''' <param name="タグ名">タグ名</param>
    ''' <param name="クラス名">クラス名</param>
    ''' -------------------------------------------
    Public Sub TagClass(ByVal タグ名 As String, ByVal クラス名 As String)
        ' This gives, for example, Tag("div", "class=""box""") and the output <div class="box">.
        Tag(タグ名, "class=" + qt(クラス名))
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     Class付きタグ作成
    ''' </summary>
    ''' <param name="タグ名">タグ名</param>
    ''' <param name="クラス名">クラス名</param>
    ''' <param name="付加">付加情報</param>
    ''' ------------------------------------------- 
    Public Sub TagClass(ByVal タグ名 As String, ByVal クラス名 As String, ByVal 付加 As String)
        ' The extra text follows the closing quote with no space, so it must begin with one:
        ' TagClass("p", "x", " id=""y""") yields <p class="x" id="y">.
        Tag(タグ名, "class=" + qt(クラス名) + 付加)
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     文字列にする
    ''' </summary>
    ''' <returns>文字列</returns>
    ''' -------------------------------------------
    Public Overrides Function ToString() As String
        ToString = SS.ToString()
    End Function

    ''' -------------------------------------------
    ''' <summary>
    '''     改行追加
    ''' </summary>
    ''' -------------------------------------------
    Public Sub CrLf()
        Append(vbCrLf)
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     <br>追加
    ''' </summary>
    ''' -------------------------------------------
    Public Sub br()
        Append("<br>" + vbCrLf)
    End Sub

    ''' -------------------------------------------
    ''' <summary>
    '''     <a>タグ・href追加
    ''' </summary>
    ''' <param name="url">url</param>
    ''' <param name="s">anchorテキスト</param>
    ''' ------------------------------------------- 
    Public Sub Ahref(ByVal url As String, ByVal s As String)
        ' Both the URL and the anchor text are inserted as given, without HTML encoding.
        Append("<a href=" + qt(url) + ">" + s + "</a>")
    End Sub

    ''' <summary>
    ''' Returns a leading space plus name="value", for example " id=""a""" for ("id", "a"); with no
    ''' declared return type, the result is typed Object.
    ''' </summary>
    Private Function eqt(ByVal pName As String, ByVal pData As String)
        eqt = " " + pName + "=" + qt(pData)
    End Function

    Private Function qt(ByVal s As String) As String
        ' Only the outer quotes are added, so a quote inside s is left as it is.
        qt = """" + s + """"
    End Function
End Class
