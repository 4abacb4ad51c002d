' Reformats the numeric first column of every .tsv file below a folder that the caller puts in
' フォルダ before showing the form. After a confirmation giving the file count, each file is read and
' written back in the system default encoding. In between, file加工 applies the pattern in
' ComboBox書式 line by line.
Imports System.IO

Public Class Form番号加工
    Public フォルダ As String

    Private Sub Button実行_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button実行.Click
        実行()
        ' The form closes whether or not the rewrite was confirmed.
        Me.Close()
    End Sub

    Private Sub 実行()
        Dim 内容 As String
        Dim files() = tsvファイル一覧(フォルダ)
        If MessageBox.Show(files.Length & " 個の .tsvファイルを書き換えます", "実行確認",
MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.OK Then

            For Each tsvFile As String In files
                内容 = Module1.TextRead(tsvFile, System.Text.Encoding.Default)
                ' A file that could not be read is left as it is.
                If 内容 Is Nothing Then Continue For
                内容 = file加工(内容)
                Module1.TextWrite(tsvFile, 内容, System.Text.Encoding.Default)

            Next
        End If
    End Sub
    Private Function file加工(ByVal txt As String) As String

        Dim f As String
        ' Lines are split on CRLF only, so text ending in CRLF yields an empty last element.
        Dim RLine() As String = Split(txt, vbCrLf)
        '書式取得
        f = ComboBox書式.Text

        Dim sb As New System.Text.StringBuilder
        For i As Integer = 0 To RLine.Length - 1
            Dim buf As String = RLine(i)
            If buf <> "" Then

                Dim D() As String = Split(buf, vbTab)


                Dim cnt As Integer = D.Length
                If cnt > 0 Then
                    ' Only a numeric first column changes, converted to Decimal and then
                    ' formatted, so "7" with "000" becomes "007" and "1.5" becomes "001.5".
                    If IsNumeric(D(0)) Then
                        Dim num As Decimal = CDec(D(0))
                        ' The 28 optional places, Decimal's largest scale, keep any fraction
                        ' without adding trailing zeros.
                        D(0) = Format(num, f & ".############################")
                        Dim sum As New System.Text.StringBuilder

                        For j As Integer = 0 To cnt - 2
                            sum.Append(D(j) & vbTab)
                        Next
                        sum.Append(D(cnt - 1))
                        buf = sum.ToString
                    End If

                End If
            End If
            ' The empty element after a final CRLF is dropped, so with "000" a file "7\tA\r\n"
            ' becomes "007\tA\r\n", a file lacking the final CRLF gains one, and blank lines
            ' elsewhere stay.
            If ((i = RLine.Length - 1) And buf = "") = False Then

                sb.Append(buf & vbCrLf)
            End If

        Next

        Return sb.ToString

    End Function

    Private Sub Form番号加工_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = フォルダ
    End Sub
End Class
