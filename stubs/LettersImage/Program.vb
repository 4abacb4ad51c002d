' Stand-in for LettersImage.exe, the separate letter-image renderer that HomePageMatrix starts and that
' cannot be had here. It reads the job file (exec.letjob, DataSetLetter as XML) it is given:
' 作成 writes one PNG per dictionary line into 出力フォルダ, named from column 出力名列, with the text of
' column 作成文列 drawn plainly; 設定 writes the info row's 設定ファイル (.letset) with what it was given.
Module Program
    Function Main(ByVal args() As String) As Integer
        Dim job As New DataSet()
        Using r As New IO.StreamReader(args(0), Text.Encoding.Default)
            job.ReadXml(r)
        End Using
        If job.Tables("setting") Is Nothing OrElse job.Tables("info") Is Nothing Then Return 0
        Dim setting As DataRow = job.Tables("setting").Rows(0)
        Dim encoding As Text.Encoding = Text.Encoding.GetEncoding(CStr(setting("処理対象文字種別")))
        For Each info As DataRow In job.Tables("info").Rows
            Select Case CStr(setting("処理区分"))
                Case "作成"
                    作成(info, encoding)
                Case "設定"
                    Dim letset As DataSet = job.Clone()
                    letset.Tables("setting").ImportRow(setting)
                    letset.Tables("info").ImportRow(info)
                    letset.WriteXml(CStr(info("設定ファイル")))
            End Select
        Next
        Return 0
    End Function

    Private Sub 作成(ByVal info As DataRow, ByVal encoding As Text.Encoding)
        Dim folder As String = CStr(info("出力フォルダ"))
        Dim name As Integer = info("出力名列"), text As Integer = info("作成文列")
        IO.Directory.CreateDirectory(folder)
        Using font As New Font(FontFamily.GenericSansSerif, 24), blank As New Bitmap(1, 1), measure As Graphics = Graphics.FromImage(blank)
            For Each line As String In IO.File.ReadAllText(CStr(info("処理対象")), encoding).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields() As String = line.Split(vbTab)
                If name >= fields.Length OrElse text >= fields.Length Then Continue For
                Dim size As SizeF = measure.MeasureString(fields(text), font)
                Using image As New Bitmap(Math.Max(1, CInt(Math.Ceiling(size.Width))), Math.Max(1, CInt(Math.Ceiling(size.Height))))
                    Using g As Graphics = Graphics.FromImage(image)
                        g.Clear(Color.White)
                        g.DrawString(fields(text), font, Brushes.Black, 0, 0)
                    End Using
                    image.Save(IO.Path.Combine(folder, fields(name) & ".png"), Imaging.ImageFormat.Png)
                End Using
            Next
        End Using
    End Sub
End Module
