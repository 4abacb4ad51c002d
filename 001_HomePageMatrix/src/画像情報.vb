''' <summary>
''' 画像フォルダの画像情報を示すフォーム。FormHTML生成 の配線されていない Button画像情報設定_Click だけが使う
''' </summary>
Public Class 画像情報
    Inherits Form
    Public 画像フォルダ As String
End Class
