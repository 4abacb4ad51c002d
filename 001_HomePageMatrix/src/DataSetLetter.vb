''' <summary>
''' 文字画像作成の受け渡しファイル (exec.letjob)。setting に処理区分と文字種別、info に辞書ごとの指示
''' </summary>
Public Class DataSetLetter
    Inherits DataSet

    Public Sub New()
        ' The name given here becomes the root element of the XML job file.
        MyBase.New("DataSetLetter")
        With Tables.Add("setting").Columns
            .Add("処理区分", GetType(String))
            .Add("処理対象文字種別", GetType(String))
        End With
        With Tables.Add("info").Columns
            .Add("処理対象", GetType(String))
            .Add("設定ファイル", GetType(String))
            .Add("出力フォルダ", GetType(String))
            ' This column and the next hold zero-based column indexes into each tab-separated line
            ' of the 処理対象 file. One names the image and the other gives its text.
            .Add("出力名列", GetType(Integer))
            .Add("作成文列", GetType(Integer))
        End With
    End Sub
End Class
