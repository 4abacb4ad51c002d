' Holds the program's shared state and the helpers its forms and HTML generation call: a base
' folder, text encodings, a global settings object, number and string utilities, EXIF reading, a
' cache of tab-separated dictionaries, folder navigation, process launching, and path conversion.
' Paths typed by the user are kept relative to 基本フォルダ, so that folder must be assigned before the
' path, dialog or drag-drop helpers run. 絶対パス確定 turns a stored path into an absolute one, and
' 相対パス確定 turns a chosen one back for storage. Settings live in a DataSet that C設定 loads from XML
' and writes back only when something changed. Most helpers show errors in message boxes or the
' log and return a neutral value rather than throwing.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web

Module Module1

    ''' <summary>
    ''' Html 生成する基本フォルダ
    ''' </summary>
    Public 基本フォルダ As String
    Public LOG As New ログ管理
    ''' <summary>
    ''' All three encodings start as the system default; 入力文字種別 is the one c辞書管理 passes to TextRead
    ''' when it loads dictionary files.
    ''' </summary>
    Public 入力文字種別 As System.Text.Encoding = System.Text.Encoding.Default
    Public 出力文字種別 As System.Text.Encoding = System.Text.Encoding.Default
    Public 辞書文字種別 As System.Text.Encoding = System.Text.Encoding.Default

    Public 原型ファイルリスト As New ArrayList
    Public 参照フォルダリスト As New ArrayList
    Public HtmlMake As New Html生成
    ''' <summary>
    ''' The constructor fetches its tables by name, so 設定DataSet must define tables named "A設定",
    ''' "pcopy定義", "基本", "F複写" and "M文字画像".
    ''' </summary>
    Public A設定 As New C設定(New 設定DataSet)
    Public 画像情報モード As String

    Public MsgStr As String  ' メッセージエリア

    ''' <summary>
    ''' Moves the mouse pointer to the centre of the control, converting the centre from the
    ''' parent's client coordinates to screen coordinates.
    ''' </summary>
    Public Sub マウス位置指定(ByVal c As Control)
        With c
            ' The halves are Double and are rounded when the Point is built, so Left 10 and Width
            ' 21 give 20.5, which rounds to 20.
            Dim p As New System.Drawing.Point(.Left + .Width / 2, .Top + .Height / 2)
            ' Assigning Parent to a Form variable casts it, so the control's direct parent must be
            ' a form and not a panel or group box.
            Dim frm As Form = c.Parent

            Call Cursor.Hide()
            Cursor.Position = frm.PointToScreen(p)
            Call Cursor.Show()
        End With
    End Sub


    ''' <summary>
    ''' 数字部分のみ値として返す
    ''' </summary>
    Public Function VAlStr(ByVal s As String) As String
        ' Keeps the characters before the first one IsNumeric rejects, so "12ab" gives "12", "ab"
        ' gives "" and "123" is returned whole; an empty string also gives "".
        For i As Integer = 1 To Len(s)
            If Not IsNumeric(Mid(s, i, 1)) Then
                Return Mid(s, 1, i - 1)
            End If
        Next
        Return s
    End Function

    ''' <summary>
    ''' 左0を取り除く
    ''' </summary>
    Public Function trim数字列(ByVal s As String) As String
        ' Returns the text from the first character that is not "0", so "007" gives "7" and "0a"
        ' gives "a"; all zeros or an empty string give "0".
        For i As Integer = 1 To Len(s)
            If Mid(s, i, 1) <> "0" Then
                Return Mid(s, i)
            End If
        Next
        Return "0"
    End Function

    Private chd As Boolean

    ''' <summary>
    ''' Only DBNull is replaced by the default; any other value, Nothing included, is converted to
    ''' String as it is.
    ''' </summary>
    Public Function Nzs(ByVal s As Object, Optional ByVal os As String = "") As String
        If IsDBNull(s) Then
            Return os
        End If
        Return s
    End Function

    ''' <summary>
    ''' A value that is neither DBNull nor convertible to Integer throws on the implicit conversion
    ''' in the Return.
    ''' </summary>
    Public Function Nzi(ByVal s As Object, Optional ByVal i As Integer = 0) As Integer
        If IsDBNull(s) Then
            Return i
        End If
        Return s

    End Function

    Public Function Nzb(ByVal b As Object) As Boolean
        If IsDBNull(b) Then
            Return False
        End If
        Return b
    End Function


    ''' <summary>
    ''' Builds a name='value' filter expression with single quotes doubled, so ("名前", "O'Neil")
    ''' gives 名前='O''Neil'.
    ''' </summary>
    Public Function FilterString(
            ByVal nam As String, ByVal va As String) As String
        va = va.Replace("'", "''")
        Return nam & "='" & va & "'"

    End Function

    ''' <summary>
    ''' Adds a backslash only when dirPath lacks one: "C:\a" and "C:\a\" both give "C:\a\b.htm" for
    ''' "b.htm".
    ''' </summary>
    Public Function PathFileName(ByVal dirPath As String, ByVal fileName As String) As String
        If Strings.Right(dirPath, 1) = "\" Then Return dirPath & fileName
        Return dirPath & "\" & fileName
    End Function

    ''' <summary>
    ''' The extension must include its dot and is compared case-insensitively; ".JPEG" becomes
    ''' ".jpeg", is folded to ".jpg" and passes, while "jpg" without the dot fails.
    ''' </summary>
    Public Function 画像拡張子です(ByVal ext As String) As Boolean
        ext = ext.ToLower
        Select Case ext
            Case ".jpeg", ".jpe"
                ext = ".jpg"
            Case ".tiff"
                ext = ".tif"
        End Select

        Select Case ext
            Case ".jpg", ".gif", ".bmp", ".tif", ".png", ".wmf", ".emf"
                Return True
        End Select
        Return False
    End Function


    ''' <summary>
    ''' Turns a zero-based column index into spreadsheet letters: 0 gives "A", 25 "Z", 26 gives b =
    ''' 1 and a = 0, so "AA", and 701 gives "ZZ". Only 0 to 701 produce letters.
    ''' </summary>
    Public Function NtoAA(ByVal n As Integer) As String
        Dim a As Integer = n Mod 26
        Dim b As Integer = n \ 26
        NtoAA = Chr(Asc("A") + a)

        If n >= 26 Then
            NtoAA = Chr(Asc("A") - 1 + b) & NtoAA
        End If
        Return NtoAA
    End Function


    ''' <summary>
    ''' Inverse of NtoAA, zero-based: "A" gives 0, "b" gives 1, "AA" gives 0 + 1 * 26 = 26; an empty
    ''' string gives -1.
    ''' </summary>
    Public Function AAtoN(ByVal s As String) As Integer
        ' Only the first two characters count, so "ABC" is read as "AB", which is 27.
        s = Mid(s, 1, 2)
        s = s.ToUpper
        If Len(s) = 0 Then Return -1
        Dim a As String = Strings.Right(s, 1)
        AAtoN = Asc(a) - Asc("A")

        If Len(s) > 1 Then
            a = Left(s, 1)
            AAtoN += (Asc(a) - Asc("A") + 1) * 26
        End If

        Return AAtoN

    End Function

    ''' <summary>
    ''' Fills 画像サイズ and gazinfo from the image and returns True; a missing file or any load error
    ''' gives False, with the error shown in a message box.
    ''' </summary>
    Public Function set画像info(ByVal 画像パス As String, ByRef 画像サイズ As Drawing.Size, ByRef gazinfo As Hashtable) As Boolean
        If Not System.IO.File.Exists(画像パス) Then
            Return False
        End If

        Try
            If Not System.IO.File.Exists(画像パス) Then
                MsgBox(画像パス, , "無い")
                Return False
            End If
            ' The Bitmap is disposed right after use so the image file is not kept open.
            Dim bmp As New Bitmap(画像パス)
            画像サイズ = bmp.Size

            setExif情報(bmp, gazinfo)
            bmp.Dispose()

            Return True
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
        Return False

    End Function

    '------------------------------------------------------------
    'exif情報をセット
    '------------------------------------------------------------
    Public Sub setExif情報(ByRef bmp As Bitmap, ByRef gazinfo As Hashtable)

        'PropertyItemの引数Typeとプロパティデータ型の関係
        'データ型　Type
        'Byte　1
        'ASCII　2
        'Short　3
        'Long　4
        'Ration　5
        'Undefined　7
        'SLONG　9
        'SRATIONAL　10
        Dim exif As PropertyItem
        Dim 項目Id As Integer
        Dim 設定value As String
        Dim 分子 As Long, 分母 As Long

        Try
            ' gazinfo must already exist; it is emptied first, so it holds only this image's tags
            ' afterwards.
            gazinfo.Clear()

            ' Each property item is decoded by its data type into a string, a few coded tags are
            ' given names, and the result is stored under the numeric tag id.
            For Each exif In bmp.PropertyItems
                Select Case exif.Type
                    ' ASCII values are trimmed of NUL characters at either end.
                    Case 2
                        設定value = System.Text.Encoding.ASCII.GetString(exif.Value).Trim(Chr(0))

                    ' Only the first value of the item is read: two bytes for Short here, four
                    ' bytes for Long below.
                    Case 3
                        設定value = BitConverter.ToUInt16(exif.Value, 0)

                    Case 4
                        設定value = BitConverter.ToUInt32(exif.Value, 0)

                    ' Only the first rational is read, from the first eight bytes: numerator at
                    ' offset 0, denominator at offset 4.
                    Case 5, 10
                        Select Case exif.Type
                            Case 5   'Ration
                                分子 = (BitConverter.ToUInt32(exif.Value, 0))
                                分母 = (BitConverter.ToUInt32(exif.Value, 4))
                            Case 10  'SRATIONAL
                                分子 = (BitConverter.ToInt32(exif.Value, 0))
                                分母 = (BitConverter.ToInt32(exif.Value, 4))
                        End Select

                        ' Denominators 10, 100 and 1000 are shown as decimals (28/10 gives 2.8).
                        ' Otherwise an exact division is shown whole (4/1 gives 4), a numerator
                        ' dividing the denominator becomes a unit fraction (10/1250 gives 1/125),
                        ' and anything else, a zero denominator too, stays as n/d (3/7, 0/0).
                        Select Case 分母
                            Case 10, 100, 1000
                                Dim v As Double
                                v = 分子 / 分母
                                設定value = v.ToString
                            Case 0
                                設定value = 分子 & "/" & 分母
                            Case Else
                                ' A zero numerator always divides evenly here and gives "0", so
                                ' the Mod by 分子 below never sees zero.
                                If 分子 Mod 分母 = 0 Then
                                    Dim v As Double
                                    v = 分子 / 分母
                                    設定value = v.ToString
                                Else
                                    If 分母 Mod 分子 = 0 Then
                                        設定value = 1 & "/" & 分母 / 分子
                                    Else
                                        設定value = 分子 & "/" & 分母
                                    End If
                                End If
                        End Select

                    ' Types without a decoder are recorded as a description, such as "type=7
                    ' 12byte" for an undefined item of 12 bytes.
                    Case Else
                        設定value = "type=" & exif.Type & " " & exif.Len & "byte"
                End Select

                項目Id = exif.Id
                ' Tag 40961 is ColorSpace and 41996 is SubjectDistanceRange, as getExif名 shows;
                ' codes not listed keep their numeric text.
                Select Case 項目Id
                    Case 40961
                        Select Case Val(設定value)
                            Case 1
                                設定value = "sRGB "
                            Case 2
                                設定value = "Adobe RGB "
                            Case 65535
                                設定value = "Uncalibrated"
                        End Select
                    Case 41996
                        Select Case Val(設定value)
                            Case 0
                                設定value = "Unknown"
                            Case 1
                                設定value = "Macro"
                            Case 2
                                設定value = "Close"
                            Case 3
                                設定value = "Distant"
                        End Select
                End Select

                ' Hashtable.Add throws on an id already present, and the Catch then ends the loop,
                ' leaving the tags read so far.
                gazinfo.Add(項目Id, 設定value)
            Next

        Catch ex As Exception
            MsgBox(ex.Message, , "set画像情報")
        End Try
    End Sub


    ''' <summary>
    ''' Maps a tag name to its EXIF id; other text may be "0x" followed by hex digits, so "0x9003"
    ''' gives 36867, or a decimal number read by Val.
    ''' </summary>
    Public Function getExif番号(ByVal ExifName As String) As Integer
        getExif番号 = 0

        Select Case ExifName
            Case "Make"
                Return 271
            Case "Model"
                Return 272
            Case "XResolution"
                Return 282
            Case "YResolution"
                Return 283
            Case "CreatorTool"
                Return 305
            Case "ExposureTime"
                Return 33434
            Case "FNumber"
                Return 33437
            Case "ISOSpeedRatings"
                Return 34855
            Case "DateTimeOriginal"
                Return 36867
            Case "ExposureBiasValue"
                Return 37380
            Case "Flash"
                Return 37385
            Case "FocalLength"
                Return 37386
            Case "ColorSpace"
                Return 40961
            Case "PixelXDimension"
                Return 40962
            Case "PixelYDimension"
                Return 40963
            Case "SensingMethod"
                Return 41495
            Case "FocalLengthIn35mmFilm"
                Return 41989
            Case "SubjectDistanceRange"
                Return 41996

            Case Else
                ' The "0x" test ignores case; Convert.ToInt32 with base 16 accepts the prefix and
                ' throws FormatException on digits that are not hex.
                If Mid(ExifName, 1, 2).ToLower = "0x" Then
                    Return Convert.ToInt32(ExifName, 16)
                End If

                ' Val reads only the leading number, so a name that is not listed and is not
                ' numeric gives 0.
                Return Val(ExifName)

        End Select
    End Function

    ''' <summary>
    ''' Reverse of getExif番号 over the same 18 pairs, so a name and its id round-trip; any other id
    ''' gives "".
    ''' </summary>
    Public Function getExif名(ByVal exifNo As Integer) As String
        Select Case exifNo
            Case 271
                Return "Make"
            Case 272
                Return "Model"
            Case 282
                Return "XResolution"
            Case 283
                Return "YResolution"
            Case 305
                Return "CreatorTool"
            Case 33434
                Return "ExposureTime"
            Case 33437
                Return "FNumber"
            Case 34855
                Return "ISOSpeedRatings"
            Case 36867
                Return "DateTimeOriginal"
            Case 37380
                Return "ExposureBiasValue"
            Case 37385
                Return "Flash"
            Case 37386
                Return "FocalLength"
            Case 40961
                Return "ColorSpace"
            Case 40962
                Return "PixelXDimension"
            Case 40963
                Return "PixelYDimension"
            Case 41495
                Return "SensingMethod"
            Case 41989
                Return "FocalLengthIn35mmFilm"
            Case 41996
                Return "SubjectDistanceRange"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Returns the size in bytes; any error is logged and gives 0, which matches the result for an
    ''' empty file.
    ''' </summary>
    Public Function getFileサイズ(ByVal ファイルパス As String) As Long
        Try
            Dim fi As New System.IO.FileInfo(ファイルパス)
            Return fi.Length
        Catch ex As Exception
            LOG.err("Fileサイズ:", ex.Message)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Caches tab-separated dictionary files by path, loading each on its first lookup and keeping
    ''' it until 初期化.
    ''' </summary>
    Public Class c辞書管理
        ''' <summary>
        ''' 字引 maps a key from the first column to the remaining columns of its line; 更新日 is the
        ''' file's last write time at loading.
        ''' </summary>
        Public Class c辞書
            Public 字引 As New Hashtable
            Public 更新日 As DateTime
        End Class

        Private 辞書集 As New Hashtable
        ''' <summary>
        ''' Set by each 検索 and 逆検索 that reaches a loaded dictionary, so callers read it after the
        ''' lookup to learn that dictionary's date.
        ''' </summary>
        Public 検索辞書の更新日時 As DateTime

        ''' <summary>
        ''' Empties the cache so the next lookup re-reads each file; without it, edits to a loaded
        ''' file are not seen.
        ''' </summary>
        Public Sub 初期化()
            辞書集.Clear()
        End Sub

        ''' <summary>
        ''' Loads one file into the cache; a line "りんご&lt;TAB&gt;apple&lt;TAB&gt;red" becomes key
        ''' "りんご" with values {"apple", "red"}.
        ''' </summary>
        Private Function 辞書登録( _
            ByVal 辞書パス As String) As Boolean
            Dim text As String = TextRead(辞書パス, 入力文字種別)
            Dim ct As New c辞書(), key As String, value As String()
            ct.更新日 = System.IO.File.GetLastWriteTime(辞書パス)

            ' Lines are split on CRLF only, so a file with bare LF endings reads as one line.
            Dim lines() As String = Split(text, vbCrLf)
            For Each line As String In lines
                Dim i As Integer = line.IndexOf(vbTab)
                ' A line without a tab, or one starting with a tab (i = 0), has no key and is
                ' skipped.
                If i >= 1 Then
                    key = line.Substring(0, i)
                    Dim v As String = line.Substring(i + 1)
                    value = Split(v, vbTab)
                    Try
                        ct.字引.Add(key, value)
                    Catch ex As System.Exception
                        ' A repeated key logs the file and returns False before the Add to 辞書集, so
                        ' the dictionary stays uncached and each later lookup reads it and fails
                        ' again.
                        Dim path As String = 相対パス確定(辞書パス)
                        LOG.err("A列2重登録:", ex.Message & "<br>辞書=<a href='" & 辞書パス & "'>" & path & "</a>")
                        Return False
                    End Try
                End If

            Next
            辞書集.Add(辞書パス, ct)
            Return True

        End Function

        ''' <summary>
        ''' Column letters count the key as column A, so values start at "B"; a missing dictionary,
        ''' word or column gives "".
        ''' </summary>
        Public Function 検索(ByVal 辞書パス As String, ByVal 単語 As String, ByVal 列名 As String, ByVal nonStop As Boolean) As String
            Dim col As Integer = AAtoN(列名)
            ' Only the -1 of an empty 列名 is caught here and logged even when nonStop is set; other
            ' bad letters fall out in the range test below.
            If col = -1 Then
                LOG.err("列指定不正 ", 列名)
                Return ""
            End If

            If 単語 = "" Then
                If Not nonStop Then LOG.err("単語指定無し", "")
                Return ""
            End If

            ' Loads the file on first use; when it fails, the error has already been logged unless
            ' nonStop is set.
            If Not 辞書存在確認(辞書パス, nonStop) Then Return ""

            Dim ct As c辞書 = 辞書集(辞書パス)
            検索辞書の更新日時 = ct.更新日

            Dim ss() As String = ct.字引(単語)
            If ss Is Nothing Then
                If Not nonStop Then LOG.err("辞書未登録:", 相対パス確定(辞書パス) & "　単語:" & 単語)
                Return ""
            End If

            Dim l As Integer = ss.Length
            ' Column "B" gives col 1 and index 0, the first value after the key; "A" gives index
            ' -1 and so "".
            Dim c As Integer = col - 1
            If c >= 0 And c < l Then Return ss(c)
            Return ""
        End Function

        ''' <summary>
        ''' The Hashtable indexer returns Nothing for a path not yet cached, which triggers loading.
        ''' </summary>
        Private Function 辞書存在確認(ByVal 辞書パス As String,
                ByVal nonStop As Boolean) As Boolean

            If IsNothing(辞書集(辞書パス)) Then
                If Not System.IO.File.Exists(辞書パス) Then
                    If Not nonStop Then LOG.err("辞書無し:", 相対パス確定(辞書パス))
                    Return False
                End If
                If Not 辞書登録(辞書パス) Then Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Scans every entry for a line whose given column equals 検索文字 and returns that line's key;
        ''' column "A" or an empty 検索文字 gives "" without logging.
        ''' </summary>
        Public Function 逆検索(ByVal 辞書名 As String, ByVal 検索文字 As String, ByVal 列名 As String, ByVal nonStop As Boolean) As String
            Dim col As Integer = AAtoN(列名) - 1
            If col < 0 Then Return ""

            If 検索文字 = "" Then
                Return ""
            End If

            If Not 辞書存在確認(辞書名, nonStop) Then Return ""

            Dim ct As c辞書 = 辞書集(辞書名)
            検索辞書の更新日時 = ct.更新日
            Dim ht As Hashtable = ct.字引
            ' Hashtable order is not defined, so when several lines match, which key is returned
            ' is not fixed.
            For Each de As DictionaryEntry In ht
                Dim ss() As String = de.Value
                Dim l As Integer = ss.Length
                If l > 0 Then
                    If l > col Then
                        If ss(col) = 検索文字 Then
                            Return de.Key
                        End If
                    End If
                End If
            Next
            Return ""
        End Function
    End Class

    ''' <summary>
    ''' Maps a folder under a reference root to the same relative place under an output root.
    ''' </summary>
    Public Class c生成path
        Private 基本参照length As Integer
        Private 基本生成フォルダ As String

        Public Sub New(ByVal 基本参照 As String, ByVal 基本生成 As String)
            基本参照length = 基本参照.Length
            基本生成フォルダ = 基本生成
        End Sub

        Public Function 参照to生成path(ByVal 参照フォルダ As String) As String
            ' Only the root's length is used: with roots "C:\src" and "D:\out", "C:\src\a\b" gives
            ' "D:\out\a\b"; a path shorter than the root throws.
            Return 基本生成フォルダ & 参照フォルダ.Substring(基本参照length)
        End Function

    End Class

    ''' <summary>
    ''' Wraps the settings DataSet: row adding, deleting and reordering, XML load and save, and
    ''' Krow, the first row of table 基本.
    ''' </summary>
    Public Class C設定
        Public DatasetA1 As DataSet
        Private TbA As DataTable
        Private TbC As DataTable
        Private TbK As DataTable
        Public TbF As DataTable
        Private TbM As DataTable

        Public Krow As DataRow
        ''' <summary>
        ''' Set by add and Delele, which call AcceptChanges and so hide their edits from HasChanges;
        ''' checkWrite checks both.
        ''' </summary>
        Public 保存指令 As Boolean

        Public Sub New(ByVal ds As DataSet)
            DatasetA1 = ds
            TbA = DatasetA1.Tables("A設定")
            TbC = DatasetA1.Tables("pcopy定義")
            TbK = DatasetA1.Tables("基本")
            TbF = DatasetA1.Tables("F複写")
            TbM = DatasetA1.Tables("M文字画像")
            ' 初期値設定
            保存指令 = False
        End Sub

        Public Sub add(ByVal new名前 As String)
            add(TbA, new名前)
        End Sub

        Public Sub Cadd(ByVal new名前 As String)
            add(Me.TbC, new名前)
        End Sub

        Public Sub Fadd(ByVal new名前 As String)
            add(Me.TbF, new名前)
        End Sub

        Public Sub Madd(ByVal 名前 As String)
            add(Me.TbM, 名前)
        End Sub

        Public Sub Kadd()
            add(Me.TbK)
        End Sub

        ''' <summary>
        ''' Adds an empty row without AcceptChanges, so it still shows in HasChanges until Read
        ''' accepts it.
        ''' </summary>
        Public Sub add(ByVal tbl As DataTable)
            With tbl
                Dim nrow As DataRow = .NewRow
                .Rows.Add(nrow)
            End With
        End Sub

        ''' <summary>
        ''' The new row's ID is the largest ID plus one, or 0 in an empty table: IDs 0, 1 and 4 give
        ''' 5. The table needs "ID" and "名前" columns.
        ''' </summary>
        Private Sub add(ByVal tbl As DataTable, ByVal new名前 As String)
            With tbl
                Dim nrow As DataRow
                nrow = .NewRow
                Dim id名前 As Integer = -1
                ' MAX(ID) in the filter picks the row or rows holding the largest ID.
                Dim rows() As DataRow = .Select("ID = MAX(ID) ", "")
                If rows.Length > 0 Then id名前 = rows(0)("ID")
                nrow("ID") = 1 + id名前
                nrow("名前") = new名前
                .Rows.Add(nrow)
                .AcceptChanges()
                保存指令 = True
            End With
        End Sub

        ''' <summary>
        ''' The argument is used as a row position, not matched against the ID column.
        ''' </summary>
        Public Sub Mdel(ByVal id As Integer)
            Delele(TbM, id)
        End Sub

        Public Sub Cdel(ByVal id As Integer)
            Delele(TbC, id)
        End Sub

        Public Sub Adel(ByVal id As Integer)
            Delele(TbA, id)
        End Sub

        Public Sub Fdel(ByVal id As Integer)
            Delele(TbF, id)
        End Sub

        ''' <summary>
        ''' A position outside the table deletes nothing, but the table is still accepted and 保存指令
        ''' is still set.
        ''' </summary>
        Public Sub Delele(ByVal tbl As DataTable, ByVal ix As Integer)
            With tbl
                If ix < .Rows.Count And ix >= 0 Then
                    ' Delete followed by AcceptChanges removes the row outright, so every later
                    ' row moves up one position.
                    .Rows(ix).Delete()
                End If
                .AcceptChanges()
                保存指令 = True
            End With
        End Sub
        Public Sub Read(ByVal 設定filePath As String)

            ' A missing or unreadable file leaves the tables empty, and a read error is shown;
            ' the defaults below then give every table at least one row and set Krow.
            Me.DatasetA1.Clear()

            If System.IO.File.Exists(設定filePath) Then
                Try
                    Using Sr As New StreamReader(設定filePath, System.Text.Encoding.Default)
                        Me.DatasetA1.ReadXml(Sr)
                    End Using
                Catch ex As Exception
                    MsgBox(ex.Message, , "設定read")
                End Try
            End If
            ' Krow is set before the other defaults and points at row 0 of 基本, which this line
            ' guarantees exists.
            If Me.TbK.Rows.Count = 0 Then Me.Kadd()
            Me.Krow = Me.TbK.Rows(0)
            If Me.TbA.Rows.Count = 0 Then Me.add("新規設定")
            If Me.TbC.Rows.Count = 0 Then Cadd("新規設定")
            If Me.TbM.Rows.Count = 0 Then Madd("新規設定")
            If Me.TbF.Rows.Count = 0 Then Fadd("新規設定")

            ' Accepting and clearing 保存指令 here means the default rows added above do not by
            ' themselves cause checkWrite to save.
            DatasetA1.AcceptChanges()
            保存指令 = False
        End Sub

        ''' <summary>
        ''' An empty path skips saving; otherwise the file is written only when there are pending
        ''' changes or 保存指令 is set.
        ''' </summary>
        Public Sub checkWrite(ByVal 設定ファイルパス)
            If 設定ファイルパス = "" Then Return

            If DatasetA1.HasChanges Or 保存指令 Then write(設定ファイルパス)
        End Sub

        ''' <summary>
        ''' Overwrites the file with the dataset's XML in the system default encoding; errors are
        ''' shown, not thrown.
        ''' </summary>
        Public Sub write(ByVal 設定ファイルパス)
            DatasetA1.AcceptChanges()
            Try
                Using Sw As New StreamWriter(設定ファイルパス, False, System.Text.Encoding.Default)
                    Me.DatasetA1.WriteXml(Sw)
                End Using
            Catch ex As Exception
                MsgBox(ex.Message, , "設定write")
            End Try
        End Sub

        Public Sub moveUp(ByVal tbl指定 As String, ByVal ix As Integer)
            move(-1, tbl指定, ix)
        End Sub

        Public Sub moveDown(ByVal tbl指定 As String, ByVal ix As Integer)
            move(+1, tbl指定, ix)
        End Sub

        ''' <summary>
        ''' Swaps row ix with its neighbour in table "A" or "C" (either case); other table names, or
        ''' a neighbour outside the table, change nothing.
        ''' </summary>
        Private Sub move(ByVal 先 As Integer, ByVal tbl指定 As String, ByVal ix As Integer)
            Dim ix2 As Integer = ix + 先

            Dim tbl As DataTable
            Select Case tbl指定.ToUpper
                Case "A"
                    tbl = Me.TbA
                Case "C"
                    tbl = Me.TbC
                Case Else
                    Return
            End Select

            With tbl
                If ix2 < 0 Or ix2 > .Rows.Count - 1 Then Return
                ' Columns start at 1, so column 0 stays with its row position while every other
                ' value moves. No AcceptChanges is called, so the edits appear through HasChanges.
                For i As Integer = 1 To .Columns.Count - 1
                    Dim w As Object = .Rows(ix2)(i)
                    .Rows(ix2)(i) = .Rows(ix)(i)
                    .Rows(ix)(i) = w
                Next
            End With
        End Sub
    End Class

    ''' <summary>
    ''' Finds the previous and next folders beside a given folder in its parent, wrapping at both
    ''' ends.
    ''' </summary>
    Public Class c姉妹
        Private 親フォルダ As String
        Private フォルダ名 As String
        Private folders() As String
        Private ix As Integer

        Public Sub New(ByVal フォルダパス)
            親フォルダ = System.IO.Path.GetDirectoryName(フォルダパス)
            フォルダ名 = System.IO.Path.GetFileName(フォルダパス)
            ix = -1
        End Sub

        Public Function 姉フォルダ() As String
            Dim i As Integer = getix()
            If i < 0 Then Return ""
            i -= 1
            ' Siblings {a, b, c}: from b, 姉 gives a and 妹 gives c; from a, 姉 wraps to c. A folder
            ' with no siblings returns itself.
            If i < 0 Then i = folders.Length - 1
            Return folders(i)
        End Function

        Public Function 妹フォルダ() As String
            Dim i As Integer = getix()
            If i < 0 Then Return ""
            i += 1
            If i >= folders.Length Then i = 0
            Return folders(i)
        End Function

        ''' <summary>
        ''' Lists the parent's subfolder names once, on first use, and reuses them; ix stays -1 when
        ''' the folder is not among them, as with a path ending in "\", and both methods then return
        ''' "".
        ''' </summary>
        Private Function getix() As Integer
            If folders Is Nothing Then
                folders = System.IO.Directory.GetDirectories(親フォルダ)
                For i As Integer = 0 To folders.Length - 1
                    folders(i) = System.IO.Path.GetFileName(folders(i))
                    If フォルダ名 = folders(i) Then ix = i
                Next
            End If
            Return ix
        End Function
    End Class

    ''' <summary>
    ''' Splits a string on a one-character separator, leaving separators inside "[%" ... "]" blocks
    ''' alone and recording for each piece whether it holds such a block.
    ''' </summary>
    Public Class 文字列分離
        Private p As Integer
        Private txt As String
        Private pe As Integer
        Private AL分離単語 As New ArrayList
        Private AL抽象表現 As New ArrayList
        Public Sub New(ByVal 文字列 As String, ByVal 区切り記号 As String)
            txt = 文字列
            pe = Len(文字列)
            Dim s As String
            Dim 抽象表現 As Boolean = False
            p = 1
            Dim prog As Integer = 1

            ' "a,[%x,y%],b" split on "," gives "a" (False), "[%x,y%]" (True) and "b" (False): at
            ' "[%" the scan jumps to the closing "]", so the inner comma is never tested.
            While True
                If p > pe Then
                    AL抽象表現.Add(抽象表現)
                    AL分離単語.Add(Mid(txt, prog, p - prog))
                    Exit Sub
                End If

                s = Mid(txt, p, 1)
                Select Case s
                    Case "["
                        If Mid(txt, p + 1, 1) = "%" Then
                            抽象表現 = True
                            p = toEndKako(txt, p + 2)
                        End If

                    ' The separator is compared with a single character, so a longer separator
                    ' never matches and the text stays one piece.
                    Case 区切り記号
                        AL抽象表現.Add(抽象表現)
                        AL分離単語.Add(Mid(txt, prog, p - prog))
                        抽象表現 = False
                        prog = p + 1
                End Select

                p += 1
            End While

        End Sub

        ''' <summary>
        ''' Always at least 1: an empty string gives one empty piece, and a trailing separator adds
        ''' a final empty piece.
        ''' </summary>
        Public Function 分離数() As Integer
            Return AL分離単語.Count
        End Function
        ''' <summary>
        ''' An index at or past the piece count gives ""; 抽象表現有 gives False in that case.
        ''' </summary>
        Public Function 分離単語(ByVal i As Integer) As String
            If AL分離単語.Count > i Then
                Return AL分離単語.Item(i)
            End If
            Return ""
        End Function
        Public Function 抽象表現有(ByVal i As Integer) As Boolean
            If AL分離単語.Count > i Then
                Return CBool(AL抽象表現.Item(i))
            End If
            Return False
        End Function


        ''' <summary>
        ''' Returns the position of the "]" that closes the block whose text starts at p, or
        ''' Len(txt) + 1 when it is unclosed; the caller's p += 1 then steps past it. A
        ''' plain "]" closes a block, and a "[%" inside one raises the nesting level.
        ''' </summary>
        Public Shared Function toEndKako(ByVal txt As String, ByVal p As Integer) As Integer
            Dim ネスト As Integer

            ネスト = 0
            While True
                If p > Len(txt) Then Return p
                Dim s As String
                s = Mid(txt, p, 1)
                Select Case s
                    Case "]"
                        If ネスト = 0 Then
                            Return p
                        Else
                            ネスト -= 1
                        End If

                    Case "["
                        If Mid(txt, p + 1, 1) = "%" Then
                            ネスト += 1
                            ' Skips the "%" so that a "[%" pair raises the nesting level only
                            ' once.
                            p += 1
                        End If
                End Select

                p += 1
            End While
        End Function
    End Class

    ''' <summary>
    ''' Deletes every file matching "*.htm*" (such as .htm and .html) in the folder and all its
    ''' subfolders; folders stay. The first failure shows a message and stops the remaining
    ''' deletions.
    ''' </summary>
    Public Sub フォルダ内ファイル消去(ByVal フォルダパス As String)
        Try
            For Each 削除ファイル As String In _
                    System.IO.Directory.GetFiles(フォルダパス,
                            "*.htm*", IO.SearchOption.AllDirectories)
                IO.File.Delete(削除ファイル)
            Next
        Catch ex As System.Exception

            MessageBox.Show(ex.Message, "削除:" & フォルダパス,
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Errors from starting the process are shown in a message box, not passed to the caller.
    ''' </summary>
    Public Sub ProcessStart(ByVal path As String)
        Try
            System.Diagnostics.Process.Start(path)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "ProcessStart",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub ProcessStart(ByVal path As String, ByVal argu As String)
        Try
            System.Diagnostics.Process.Start(path, argu)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "ProcessStart",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Starts the program and blocks the calling thread until it exits.
    ''' </summary>
    Public Sub ProcessStartWaite(AppName As String, Args As String)
        Dim pInfo As System.Diagnostics.ProcessStartInfo, p As Process
        Try
            p = New System.Diagnostics.Process()

            pInfo = New System.Diagnostics.ProcessStartInfo With {
                .FileName = AppName,
                .Arguments = Args
            }
            p.StartInfo = pInfo
            p.Start()
            p.WaitForExit()
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "ProcessStart",
                MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Public Sub ProcessStartEdit(ByVal 処理対象path As String)
        ' Throws when no edit command is registered, and this call is outside the Try. A command
        ' such as "C:\X\app.exe" "%1" becomes C:\X\app.exe.
        Dim edit As String = FindAssociatedExecutableFile(処理対象path, "edit")
        ' The "%1" placeholder, quoted or not, and the quotes around the program are removed.
        edit = Replace(Replace(edit, " ""%1""", ""), " %1", "").Trim(""""c)

        Try
            System.Diagnostics.Process.Start(edit, chr34(処理対象path))
        Catch ex As Exception
            ' ファイルが存在しない等の場合を想定
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Runs TsvEdit.exe from the TsvEdit folder beside the application, passing the argument in
    ''' quotes.
    ''' </summary>
    Public Sub processStartTsvEdit(ByVal argu As String)
        Dim path As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "TsvEdit\TsvEdit.exe")
        ProcessStart(path, chr34(argu))
    End Sub

    ''' <summary>
    ''' sep で二分する
    ''' </summary>
    ''' <returns>sepが存在した場合 True それ以外は False</returns>
    Public Function sprit2(ByVal text As String, ByVal 区切記号 As String, ByRef s0 As String, ByRef s1 As String) As Boolean
        ' Splits at the first occurrence, "key=val=x" giving "key" and "val=x". s1 starts one
        ' character after the match, so only a one-character separator is dropped whole.
        Dim i As Integer = text.IndexOf(区切記号)

        If i >= 0 Then
            s0 = text.Substring(0, i)
            s1 = text.Substring(i + 1)
            Return True
        Else
            s0 = text
            s1 = ""
            Return False
        End If

    End Function


    ''' <summary>
    ''' On any error the message is shown and "" is returned, so a failed read looks like an empty
    ''' file; 辞書登録 would then cache an empty dictionary.
    ''' </summary>
    Public Function TextRead(ByVal filepath As String, ByVal Encoding As System.Text.Encoding) As String
        Dim r As String = ""
        Try
            Using s As New IO.StreamReader(filepath, Encoding)
                r = s.ReadToEnd()
            End Using
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "textRead Err")
        End Try
        Return r
    End Function

    ''' <summary>
    ''' Replaces any existing file rather than appending.
    ''' </summary>
    Public Sub TextWrite(ByVal 生成path As String, ByVal 内容 As String, ByVal Encoding As System.Text.Encoding)

        Try
            Using Sw As New StreamWriter(生成path, False, Encoding)
                Sw.Write(内容)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "textWrite Err")
        End Try
    End Sub

    Public Sub ProcesStartZ(ByVal 指定パス)
        ProcessStart(絶対パス確定(指定パス))
    End Sub


    ''' <summary>
    ''' Resolves against 基本フォルダ, which must be set first.
    ''' </summary>
    Public Function 絶対パス確定(ByVal 指定パス As String) As String
        Return 絶対パス確定(基本フォルダ, 指定パス)
    End Function

    Public Function 絶対パス確定(ByVal 基本パス As String, ByVal 指定パス As String) As String
        ' A second character of ":" marks a drive path, returned unchanged; anything else is
        ' resolved through Uri, so base "C:\site" with "img\a.jpg" gives "C:\site\img\a.jpg" and
        ' "..\b" gives "C:\b".
        If Mid(指定パス, 2, 1) = ":" Then
            Return 指定パス
        End If

        Return 絶対パス化(基本パス & "\", 指定パス)
    End Function

    Public Function 相対パス確定(ByVal 指定パス As String) As String
        Return 相対パス確定(基本フォルダ, 指定パス)
    End Function

    ''' <summary>
    ''' A path is made relative only when it starts with the base folder's parent, so siblings of
    ''' the base come back as "..\x"; a path on another drive is returned absolute.
    ''' </summary>
    Public Function 相対パス確定(ByVal 基本パス As String, ByVal 絶対パス As String) As String
        Dim ch As String = System.IO.Path.GetDirectoryName(基本パス)
        If Mid(絶対パス, 1, Len(ch)) = ch Then
            Return 相対パス化2(基本パス, 絶対パス)
        End If
        Return 絶対パス
    End Function

    Public Function 絶対パス化(ByVal 基本パス As String, ByVal 相対パス As String) As String
        Dim BasePath As System.Uri = New Uri(基本パス)
        Dim TargetPath As System.Uri = New Uri(BasePath, 相対パス)
        Return TargetPath.LocalPath
    End Function

    ''' <summary>
    ''' Both paths get a trailing "\" so Uri treats them as folders: base "C:\site\root" with
    ''' "C:\site\root\a.htm" gives "a.htm/", then "a.htm" once unescaped, converted to backslashes
    ''' and trimmed.
    ''' </summary>
    Public Function 相対パス化2(ByVal 基本パス As String, ByVal 絶対パス As String) As String
        Dim u1 As Uri = New Uri(基本パス & "\")
        Dim u2 As Uri = New Uri(u1, 絶対パス & "\")
        相対パス化2 = u1.MakeRelativeUri(u2).ToString()

        'URLデコードして半角スラッシュは円記号に変換(\\→\に変換)
        相対パス化2 = Uri.UnescapeDataString(相対パス化2).Replace("/"c, "\"c)
        ' The trailing separator added for the Uri step is removed; identical paths give "".
        If Right(相対パス化2, 1) = "\" Then
            相対パス化2 = 相対パス化2.Substring(0, Len(相対パス化2) - 1)
        End If

        Return 相対パス化2
    End Function

    ''' <summary>
    ''' Reads a shortcut's target through the late-bound WScript.Shell COM object; any error shows a
    ''' message and gives "".
    ''' </summary>
    Public Function ショートカットターゲット獲得(ByVal ショートカットファイルパス As String) As String
        Dim myShell As Object = Nothing
        Dim myShortcut As Object = Nothing, target As String = ""
        Try
            myShell = CreateObject("WScript.Shell")
            myShortcut = myShell.CreateShortcut(ショートカットファイルパス)
            target = myShortcut.TargetPath
        Catch ex As System.Exception
            MsgBox(ex.Message, , "ショートカットターゲット獲得")
        Finally
            ' Both COM objects are released in Finally, so they are freed whether or not the
            ' lookup succeeded.
            If myShortcut IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(myShortcut) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(myShortcut)
            End If
            If myShell IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(myShell) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(myShell)
            End If
        End Try

        Return target
    End Function


    ''' <summary>
    ''' The dialog opens at the absolute form of the text box's path; the chosen folder is stored
    ''' relative and pushed to the bound data.
    ''' </summary>
    Public Sub フォルダ参照(ByVal FolderBrowserDialog1 As FolderBrowserDialog,
            ByVal TextBoxフォルダ As TextBox, ByVal Description As String)
        With FolderBrowserDialog1
            .Description =
                 Description & "フォルダを指定して下さい"
            .SelectedPath = 絶対パス確定(TextBoxフォルダ.Text)

            If .ShowDialog() = DialogResult.OK Then

                TextBoxフォルダ.Text = 相対パス確定(.SelectedPath)
                Text書込(TextBoxフォルダ)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Starts in the folder of the text box's current file; the chosen file is stored relative and
    ''' pushed to the bound data.
    ''' </summary>
    Public Sub ファイル参照(ByVal OpenFileDialog1 As OpenFileDialog,
            ByVal TextBoxファイル As TextBox, ByVal Title As String,
            ByVal filter As String)
        Dim パス As String = 絶対パス確定(TextBoxファイル.Text)
        With OpenFileDialog1
            .InitialDirectory = System.IO.Path.GetDirectoryName(パス)
            .Title = Title & "ファイルを指定して下さい"
            .FileName = System.IO.Path.GetFileName(パス)
            .Filter = filter

            If .ShowDialog() = DialogResult.OK Then
                TextBoxファイル.Text = 相対パス確定(.FileName)
                Text書込(TextBoxファイル)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Missing parent folders are created too, and a folder that already exists is not an error;
    ''' False only after an error message.
    ''' </summary>
    Public Function CreateDirectory(ByVal directoryPath As String) As Boolean
        Try
            My.Computer.FileSystem.CreateDirectory(directoryPath)
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "makeDir Err",
                      MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

    End Function

    'Dragエンターイベントを利用したテキストボックスへの部分入力のための関数
    'TextBoxへのドラッグ＆ドロップを可能にする
    Public Sub DragDropSub(ByVal textBox As TextBox, ByVal e As DragEventArgs)
        ' GetData returns Nothing when no file list is being dropped, and the Length test would
        ' then throw, so this relies on DragDropEffectSet accepting only file drops. Only the
        ' first of several files is used.
        Dim fileName() As String =
          DirectCast(e.Data.GetData("FileDrop", False), String())
        If fileName.Length > 0 Then
            'ドロップ先がテキストボックスでなくても、エラーは発生しない
            textBox.Text = 相対パス確定(fileName(0))
            Text書込(textBox)
        End If
    End Sub

    'コードで設定したTextを連結先の行へ書き込む(Monoの連結は検証時にしか書き込まない)
    Public Sub Text書込(ByVal textBox As TextBox)
        If textBox.DataBindings("Text") IsNot Nothing Then textBox.DataBindings("Text").WriteValue()
    End Sub

    'Dragエンターイベントを利用したテキストボックスへの部分入力のための関数
    'Dragメソッドのイベントハンドラで利用(コントロール数分)
    Public Sub DragDropEffectSet(ByVal e As DragEventArgs)
        'コントロール上にカーソルが移動してきた時に実行される
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            'ファイルがドラッグされている場合は、
            'ドラッグされているデータにファイル形式のデータがあるか調べる
            '入力モードをコピーにする
            e.Effect = DragDropEffects.All
        Else
            '入力モードをなしにする
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' 文字列を引用符で挟む
    ''' </summary>
    Public Function chr34(ByVal s As String) As String
        Return """" & s & """"
    End Function

    ''' <summary>
    ''' Floors the Double quotient and multiplies back: 12 and 4 give 3 * 4 = 12, True; 10 and 4
    ''' give 2 * 4 = 8, False. With 分母 = 0 the quotient is not finite and its conversion to Long
    ''' throws.
    ''' </summary>
    Public Function 割り切れる(ByVal 分子 As Long, ByVal 分母 As Long) As Boolean
        Dim int商 As Long = Int(分子 / 分母)

        Return (int商 * 分母) = 分子

    End Function


    ''' <summary>
    ''' 文字のURLをLINK化する
    ''' </summary>
    Public Sub urlLink化(ByRef text As String)
        ' Each http or https URL is replaced in place; the match runs over the listed URL
        ' characters, so it stops at a space, "<" or a quote.
        Dim regex As String = "https?:\/\/[-_.!~*'()a-zA-Z0-9;/?:@&=+$,%#]+"
        text = System.Text.RegularExpressions.Regex.Replace(text, regex, AddressOf urlLink化の置換処理)
    End Sub

    ''' <summary>
    ''' リンクを置換する
    ''' </summary>
    Private Function urlLink化の置換処理(ByVal m As Match) As String
        ' The matched text is used unchanged as both the href and the link text.
        Dim s As String = m.Value
        Return "<a href=""" & s & """ >" & s & "</a>"
    End Function

    ''' <summary>
    ''' "a&lt;b&gt;" followed by CRLF and "c" becomes "a&amp;lt;b&amp;gt;&lt;br&gt;", CRLF, "c"; a
    ''' lone LF gets no &lt;br&gt;.
    ''' </summary>
    Public Function タグ無効化(ByVal s As String) As String
        s = Replace(s, "<", "&lt;")
        s = Replace(s, ">", "&gt;")
        s = Replace(s, vbCrLf, "<br>" & vbCrLf)
        Return s
    End Function


    Public Function FindAssociatedExecutableFile(ByVal fileName As String) _
        As String
        'openに関連付けられたexeのパスを取得する
        Return FindAssociatedExecutableFile(fileName, "open")
    End Function
    ''' <summary>
    ''' Reads the extension's file type from HKEY_CLASSES_ROOT, then that type's
    ''' shell\&lt;verb&gt;\command default value. That value is a full command line, often ending in
    ''' "%1", which is why ProcessStartEdit strips it.
    ''' </summary>
    Public Function FindAssociatedExecutableFile(ByVal fileName As String,
                ByVal extra As String) As String
        'extraに関連付けられたexeのパスを取得する
        '関連付けられたプログラムが一つも見つからなかったり、
        'extraに関連付けがない時は、例外を発生させる

        If fileName = "" Then Return ""

        '拡張子を取り出す
        Dim extension As String = IO.Path.GetExtension(fileName)
        '拡張子から「ファイルタイプ名」を取得する
        Dim fileType As String
        Dim regkey_extension As Microsoft.Win32.RegistryKey =
            Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(extension)
        If regkey_extension Is Nothing Then
            Throw New Exception(
                "見つかりませんでした。")
        End If
        ' The default value of the extension key names the file type whose shell commands are
        ' looked up next.
        fileType = CStr(regkey_extension.GetValue(""))
        regkey_extension.Close()

        'ファイルタイプから実行ファイルのパスを取得する
        Dim exePath As String
        Dim regkey_fileType As Microsoft.Win32.RegistryKey =
            Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(
                String.Format("{0}\shell\{1}\command", fileType, extra))
        If regkey_fileType Is Nothing Then
            Throw New Exception(
                "見つかりませんでした。")
        End If
        'REG_SZかREG_EXPAND_SZで取得できるはず
        exePath = CStr(regkey_fileType.GetValue(""))
        regkey_fileType.Close()

        ' RegistryKey.GetValue expands environment variables in REG_EXPAND_SZ values by default,
        ' so the result holds no %SystemRoot%-style names.
        Return exePath
    End Function


End Module
