' Builds HTML pages from template files by expanding "[%...]" macros against a reference folder,
' whose items are either the files matching a pattern or the rows of a TSV table inside it.
' ALL参照フォルダ処理 walks the folder list and calls 参照フォルダ単位処理, which loads the reference items and
' hands each template to 単File処理, once for a plain page or once per item when the template name
' contains "[%]". Expansion runs through text置換, which takes each macro from ClassChgText and
' routes it in 文法解析 by its first character to dictionary lookups, file details, text includes,
' listings or string functions, each of which may expand nested macros in turn. Shared fields
' carry the current item index, the listing index, the mode flags and the newest dependency time
' used to skip unchanged outputs. Errors go to LOG, and the loops stop as soon as LOG reports one.
Imports System.Text
Imports System.windows.Forms
Imports System.Collections.Generic
Imports System.IO

Class Html生成
    '処理前に設定する
    Public 参照フォルダ, 参照種別, 原型フォルダ, 原型パス As String '参照フォルダは１件単位
    Public フォルダ内削除指示 As Boolean = False
    ''' <summary>
    ''' The constructor creates entries 0 to 5; entry 0 is reset once per run and entry 1 once per
    ''' reference folder, and every lookup in this class goes through entry 0.
    ''' </summary>
    Public F字引集(6) As c辞書管理

    ''' <summary>
    ''' When True, a page is not rewritten if the existing output is at least as new as the template
    ''' and every dictionary consulted while expanding it.
    ''' </summary>
    Public 必要最小限更新 As Boolean

    '   処理単位ごと設定
    Public 生成フォルダ管理 As c生成path
    ''' <summary>
    ''' Output folder of the template in progress; '=' paths in macros resolve against it.
    ''' </summary>
    Private 生成フォルダ As String
    Private 親該当フォルダ名 As String
    Private 該当フォルダ名 As String
    ''' <summary>
    ''' Number of rows in the reference view; page loops, "_max" and the wrap-around of next and
    ''' back names depend on it.
    ''' </summary>
    Private 参照ファイル数 As Integer
    ''' <summary>
    ''' Newest time among the template and the dictionaries used so far for the current page; reset
    ''' to the template time by 単File処理 and raised by 参照最新日更新.
    ''' </summary>
    Private 参照最新日時 As Date
    Public 妹フォルダ名 As String '処理単位に設定
    Public 姉フォルダ名 As String '処理単位に設定
    ''' <summary>
    ''' Must be assigned before ALL参照フォルダ処理, which sets its range and hides it when done.
    ''' </summary>
    Public ProgressBar1 As ProgressBar
    Private 姉妹 As c姉妹

    ''' <summary>
    ''' Path text from the last '?' macro with its leading prefix character removed.
    ''' </summary>
    Private 調査ファイル As String

    Private 原型更新日 As Date

    ''' <summary>
    ''' Position of the current page's item in the reference view; 0 for a template that yields a
    ''' single page.
    ''' </summary>
    Private 参照ix As Integer

    '羅列mode
    Private 羅列ix As Integer
    ''' <summary>
    ''' 羅列mode is True while a '*' listing runs, so item details come from the listing index;
    ''' 羅列別Fmode marks a listing over another folder's files and 羅列tsv表mode one over a separate TSV
    ''' table.
    ''' </summary>
    Private 羅列mode As Boolean = False
    Private 羅列別Fmode As Boolean = False
    Private 羅列tsv表mode As Boolean '2013/5/28 タスク
    ''' <summary>
    ''' Holds the single file loaded by a '?' macro, read by "?." details.
    ''' </summary>
    Private 調査F As New CfileJoho
    Private 参照F As New CfileJoho
    Private 羅列F As New CfileJoho
    ''' <summary>
    ''' 参照H holds the reference items when 参照種別 names a TSV table, 羅列H a table named by a listing's
    ''' FILES line; 参照Hmode says whether 参照H or 参照F holds the reference items.
    ''' </summary>
    Private 参照H As New C参照表
    Private 羅列H As New C参照表
    Private 参照Hmode As Boolean

    ''' <summary>
    ''' Set by 抽出ini: the left side of "a=b" expanded once, and the right side kept raw so 抽出比較 can
    ''' expand it again later.
    ''' </summary>
    Private 固定対象 As String
    Private 反復対象 As String

    ''' <summary>
    ''' Fills entries 0 to 5 of F字引集; the other fields get their values from the caller or from the
    ''' processing methods.
    ''' </summary>
    Sub New()
        For i As Integer = 0 To 5
            F字引集(i) = New c辞書管理
        Next
    End Sub

    ''' <summary>
    ''' Processes every folder from 参照フォルダリスト in turn, showing the count and relative path on the
    ''' form. LOG and dictionary entry 0 are reset first. The loop stops at the first folder that
    ''' leaves an error in LOG; then a beep sounds and the error page is built and opened, otherwise
    ''' the template label is cleared.
    ''' </summary>
    Public Sub ALL参照フォルダ処理()
        LOG.clear()
        F字引集(0).初期化()
        Dim msg As String

        Dim f As ArrayList = 参照フォルダリスト
        ProgressBar1.Maximum = f.Count
        ProgressBar1.Visible = True
        For i As Integer = 0 To f.Count - 1
            ProgressBar1.Value = i
            参照フォルダ = f(i)
            FormHTML生成.Text = CStr(i + 1) & "　" & 相対パス確定(参照フォルダ)
            参照フォルダ単位処理()
            If LOG.エラーがあった Then Exit For
        Next
        ProgressBar1.Visible = False
        f = Nothing

        If LOG.エラーがあった Then
            System.Media.SystemSounds.Beep.Play()
            ' The error page is opened only when MakeErrorHtml reports that it was built.
            If LOG.MakeErrorHtml() Then
                msg = Path.Combine(My.Application.Info.DirectoryPath, "error\log.html")
                ProcessStart(msg)
            End If
        Else
            FormHTML生成.Label原型ファイル.Text = ""
            System.Media.SystemSounds.Asterisk.Play()
        End If
    End Sub

    ''' <summary>
    ''' Generates every template for the current 参照フォルダ: it resolves the output base, loads the
    ''' reference items, then for each entry of 原型ファイルリスト makes the output subfolder and produces
    ''' the page or pages. A folder that does not exist is skipped without a log entry; one with no
    ''' reference items is logged as an error. .xml, .tsv and other templates without "[%]" in the
    ''' name produce nothing.
    ''' </summary>
    Public Sub 参照フォルダ単位処理()
        Dim str1 As String
        If Not Directory.Exists(参照フォルダ) Then Exit Sub
        LOG.参照フォルダ = 参照フォルダ
        Dim 生成フォルダ基本 As String

        生成フォルダ基本 = 生成フォルダ管理.参照to生成path(参照フォルダ)

        ' Dictionary entry 1 is reset for each reference folder.
        F字引集(1).初期化()
        姉妹 = New c姉妹(参照フォルダ)
        該当フォルダ名 = Path.GetFileName(参照フォルダ)
        str1 = Path.GetDirectoryName(参照フォルダ)
        親該当フォルダ名 = Path.GetFileName(str1)
        ' A 参照種別 such as "list.tsv" reads that table from this folder, one reference item per
        ' non-empty line; any other value, such as "*.jpg", lists the matching files.
        If Path.GetExtension(参照種別).ToLower = ".tsv" Then

            Dim p As String = Path.Combine(参照フォルダ, 参照種別)
            If Not File.Exists(p) Then
                参照ファイル数 = 0
            Else
                参照Hmode = True
                参照H.read参照表(p)
                参照ファイル数 = 参照H.行数()
            End If
        Else
            参照Hmode = False
            参照F.readFolder(参照フォルダ, 参照種別)
            参照ファイル数 = 参照F.行数()
        End If
        If 参照ファイル数 = 0 Then
            LOG.err("参照ファイル無し:", 参照フォルダ)
            Exit Sub
        End If

        Dim 原型ファイルshort As String
        Dim 生成ファイル As String = ""

        For k1 As Integer = 0 To 原型ファイルリスト.Count - 1
            My.Application.DoEvents()
            原型ファイルshort = 原型ファイルリスト(k1)
            原型パス = Path.Combine(原型フォルダ, 原型ファイルshort)
            LOG.原型ファイルパス = 原型パス
            Dim ext As String = Path.GetExtension(原型パス)
            原型更新日 = File.GetLastWriteTime(原型パス)
            Dim 原型ファイル名 As String = Path.GetFileName(原型ファイルshort)
            FormHTML生成.Label原型ファイル.Text = 原型ファイル名
            生成フォルダ = Path.Combine(生成フォルダ基本, Path.GetDirectoryName(原型ファイルshort))
            ' 生成フォルダ is the output base plus the template's relative folder: template
            ' "sub\page.html" under base "out\A" gives "out\A\sub", created here when missing.
            If Not Directory.Exists(生成フォルダ) Then
                Directory.CreateDirectory(生成フォルダ)
            End If

            ' A name like "p[%].html" yields one page per reference item; a plain .html or .htm
            ' name yields a single page with item index 0.
            If InStr(原型ファイル名, "[%]") > 0 Then
                Files処理(原型ファイル名)
            Else
                Select Case ext.ToLower
                    Case ".html", ".htm"
                        Dim 生成パス As String = 生成フォルダ & "\" & 原型ファイル名
                        参照ix = 0
                        単File処理(生成パス)
                    Case ".xml"
                    Case ".tsv"
                End Select
            End If
            If LOG.エラーがあった Then Exit For
        Next
        ' The reference table must be removed before the next folder reads one, because C参照表 adds
        ' its table under a fixed name.
        If 参照Hmode Then
            参照H.delTable()
        End If

    End Sub

    ''' <summary>
    ''' Writes one page per reference item, replacing "[%]" in the template name with the item's
    ''' name: template "photo[%].html" and item "IMG01.jpg" give "photoIMG01.html". 参照ix is set
    ''' before each page so its macros read that item.
    ''' </summary>
    Private Sub Files処理(ByVal 原型ファイル名 As String)
        For k As Integer = 0 To 参照ファイル数 - 1
            My.Application.DoEvents()
            参照ix = k
            Dim tag As String = ixToFile名前(k)
            Dim 生成ファイル As String = 原型ファイル名.Replace("[%]", tag)
            Dim 生成パス As String = 生成フォルダ & "\" & 生成ファイル

            単File処理(生成パス)

            If LOG.エラーがあった Then Exit For

        Next
    End Sub

    ''' <summary>
    ''' Expands the template for the current item and writes it. The listing modes are cleared so
    ''' every page starts on its own item. Expansion runs before the up-to-date check because
    ''' dictionary lookups during it raise 参照最新日時; an existing output written at or after that time
    ''' is left as it is. Empty template text gives no output, and the meta charset is set to the
    ''' output encoding before writing.
    ''' </summary>
    Private Sub 単File処理(ByVal 生成パス As String)
        Dim str1 As String
        Dim エラーメッセージ As String

        参照最新日時 = 原型更新日
        羅列tsv表mode = False
        羅列別Fmode = False
        羅列mode = False

        str1 = TextRead(原型パス, 入力文字種別)
        If str1 = "" Then Exit Sub

        エラーメッセージ = "原型ファイル:" & エラーpath表現(原型パス)
        str1 = text置換0(str1, エラーメッセージ)

        If 必要最小限更新 Then
            If File.Exists(生成パス) Then
                Dim dt As DateTime
                dt = File.GetLastWriteTime(生成パス)
                If dt >= 参照最新日時 Then Exit Sub
            End If
        End If

        charset記述変更(str1)
        TextWrite(生成パス, str1, 出力文字種別)

    End Sub

    ''' <summary>
    ''' Wraps text置換 for a whole document such as a template, a dictionary result or an included
    ''' file. LOG.SP counts the depth of these calls; past its limit an error is logged and ""
    ''' returned. If an error occurs inside, this text and msg are recorded so the log can point at
    ''' the source, and jPop then balances the jPush.
    ''' </summary>
    Private Function text置換0(ByVal text As String, ByVal msg As String) As String
        Dim ret As String
        If LOG.SP.jPush() = False Then
            LOG.err("呼び出し超過", "")
            Return ""
        End If
        ret = text置換(text)
        If LOG.エラーがあった Then LOG.SP.setText(text, msg)
        LOG.SP.jPop()
        Return ret
    End Function

    ''' <summary>
    ''' Replaces each macro in text with its expansion. Text without "[%" comes back unchanged, and
    ''' once LOG holds an error every call returns "". ClassChgText yields one command at a time;
    ''' its first character is dropped before 文法解析 and the result is put back in place. An unmatched
    ''' bracket or an error inside a macro stops the loop and marks the macro text in LOG.SP; iPush
    ''' and iPop limit the nesting depth.
    ''' </summary>
    Private Function text置換(ByVal text As String) As String
        Dim ct As ClassChgText
        Dim cmd As String


        If InStr(text, "[%") = 0 Then Return text
        If LOG.エラーがあった Then Return ""

        If LOG.SP.iPush = False Then
            LOG.err("入れ子超過", "")
            Return ""
        End If


        ct = New ClassChgText
        ct.TextSet(text)
        Do
            cmd = ct.Cmd()
            If cmd = "" Then Exit Do
            If ct.対応する括弧が無い Then
                LOG.err("対応する括弧が無い", "")
                LOG.SP.setSelectText("[" & cmd)
                Exit Do
            End If
            ct.Chg(文法解析(Mid(cmd, 2)))
            If LOG.エラーがあった Then
                LOG.SP.setSelectText("[" & cmd & "]")
                Exit Do
            End If
        Loop
        LOG.SP.iPop()
        Return ct.ToString()
    End Function
    ''' <summary>
    ''' Dispatches one macro body by its first character. An empty body gives the current item's
    ''' name without extension. A body starting with a letter, a digit, a control character or a
    ''' character above 127 is a word in the default dictionary; ':', '=' and '\' choose a
    ''' dictionary relative to the reference, output or base folder. Bodies that match no case, such
    ''' as "+x" or "#x", fall through to a dictionary lookup of the whole body.
    ''' </summary>
    Private Function 文法解析(ByVal cmd As String) As String
        If cmd = "" Then Return ファイル情報("")

        Dim code As Integer
        Dim 指定 As String
        指定 = Mid(cmd, 2)
        Dim 先頭 As Char = CChar(Left(cmd, 1))
        code = AscW(先頭)
        If code < 32 OrElse code > 127 OrElse Char.IsLetterOrDigit(先頭) Then
            Return F字引処理("", 0, cmd)
        End If

        Select Case 先頭
            Case ":"c, "="c, "\"c
                Return F字引処理(先頭, 0, 指定)
            Case "$"c
                Return テキストファイル参照(指定)
            Case "*"c
                Return 反復処理(指定)
            Case "_"c
                Return 文字列関数(指定)
            Case ","c
                Return 文字列選択(指定)
            Case "!"c
                Return 文字列比較(指定)
            ' A leading apostrophe returns the rest unchanged, with no lookup.
            Case "'"c
                Return 指定
            Case "-"c, "+"c
                Select Case cmd
                    Case "+"
                        Return next名前()
                    Case "-"
                        Return back名前()
                End Select
            ' '.' forms: "." is the current folder name, ".." the parent folder name, ".+" and
            ' ".-" the sibling folders, ".#fmt" the item's 1-based position, and forms such as
            ' ".name" or ".date:yyyy" a detail of the current item.
            Case "."c
                Select Case cmd
                    Case "."
                        Return 該当フォルダ名
                    Case ".+"
                        Return 姉妹.妹フォルダ()
                    Case ".-"
                        Return 姉妹.姉フォルダ()
                    Case ".."
                        Return 親該当フォルダ名
                    Case Else
                        Select Case Mid(cmd, 1, 2)
                            Case ".#"
                                Return 何番目(Mid(指定, 2))
                            Case ".."
                                F字引処理("", 0, cmd)
                            Case Else
                                Return ファイル情報(指定)
                        End Select
                End Select
            ' '?' forms load one file as 調査F: "?'path" loads it and outputs nothing, "?=path",
            ' "?:path" and "?\path" load it and output the path after its prefix character, and
            ' "?.detail" reads a detail of the file loaded earlier.
            Case "?"c '調査ファイル
                Select Case Mid(cmd, 2, 1)
                    Case "'"
                        ファイル調査(Mid(cmd, 3))
                        Return ""
                    Case "=", ":", "\"
                        ファイル調査(Mid(cmd, 2))
                        Return 調査ファイル

                    Case "."
                        Return ファイル情報置換2(調査F, 0, Mid(cmd, 3)) '2013/11/13
                End Select
            ' Only "#=expr" is arithmetic; any other '#' body ends in the dictionary lookup below.
            Case "#"c 'ver 0.7 算術
                Select Case Mid(cmd, 2, 1)
                    Case "="
                        Return 算術計算(Mid(cmd, 3))
                End Select

        End Select

        Return F字引処理("", 0, cmd)
    End Function

    ''' <summary>
    ''' The expression's own macros are expanded first, then mcCalc evaluates it and the answer is
    ''' turned into text with ToString.
    ''' </summary>
    Private Function 算術計算(計算式) As String
        Dim calc As New mcCalc
        計算式 = text置換(計算式)
        Dim ans = calc.evaluate(計算式)
        Return ans.ToString
    End Function
    ''' <summary>
    ''' Returns the 1-based position of the current item: the listing position during a '*' listing,
    ''' otherwise the page's item. An optional format pads it, so index 2 with "000" gives "003".
    ''' </summary>
    Private Function 何番目(ByVal cmd1) As String
        Dim ix As Integer
        If 羅列mode Then
            ix = 羅列ix + 1
        Else
            ix = 参照ix + 1
        End If
        If cmd1 = "" Then
            Return ix.ToString()
        Else
            Return Format(ix, CStr(cmd1))
        End If
    End Function
    ''' <summary>
    ''' Reads a detail of the current item from the active source: outside a listing the reference
    ''' table or files at 参照ix; inside one the listing table, else the reference table, else another
    ''' folder's files or the reference files, each at 羅列ix.
    ''' </summary>
    Private Function ファイル情報(ByVal cmd1) As String
        'cmd1の次の区切りの前まで
        If 羅列mode = False Then
            If 参照Hmode Then
                Return 参照H.item(参照ix, cmd1)
            Else
                Return ファイル情報置換2(参照F, 参照ix, CStr(cmd1))
            End If
        Else
            If 羅列tsv表mode Then
                Return 羅列H.item(羅列ix, cmd1)
            Else
                If 参照Hmode Then
                    Return 参照H.item(羅列ix, cmd1)
                End If
                If 羅列別Fmode Then
                    Return ファイル情報置換2(羅列F, 羅列ix, CStr(cmd1))
                Else
                    Return ファイル情報置換2(参照F, 羅列ix, CStr(cmd1))
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns one detail of row ix. An empty command gives the name without extension, "val" the
    ''' digits in the name, and "width" or "height" the image size, optionally followed by
    ''' arithmetic. Otherwise the command is split at ':' into a field and a format: "size", "kb",
    ''' "mb" and "gb" scale the byte size ("kb:0.0" on 3072 bytes gives "3.0"), the three time
    ''' fields go through 日付書式化, and any other name is read as an image field. A source with no rows
    ''' logs an error.
    ''' </summary>
    Public Function ファイル情報置換2(ByVal fjoho As CfileJoho, ByVal ix As Integer, ByVal cmd As String) As String
        If fjoho.行数() = 0 Then
            LOG.err("ファイル情報 非存在 ", cmd)
            Return ""
        End If
        Dim fn As String = fjoho.item(ix, "name")

        If cmd = "" Then Return Path.GetFileNameWithoutExtension(fn)

        Dim lower As String = cmd.ToLower()


        Select Case lower
            Case ""
                Return fn
            Case "val"
                Return 数値抽出(fn)
        End Select

        Dim t As New c命令検査(lower)

        ' The prefix test runs on the lowercased command, so "Width/2" on a 640-pixel image also
        ' gives "320".
        If t.調査("width") Then Return t.val(fjoho.画像itemInt(ix, "width"))
        If t.調査("height") Then Return t.val(fjoho.画像itemInt(ix, "height"))

        Dim val As String
        Dim fmt As String


        Dim p As Long
        val = ""
        fmt = ""
        sprit2(cmd, ":", val, fmt)
        p = fjoho.itemlong(ix, "size")
        ' Unit names match in any case, while the time field names below must match exactly.
        Select Case val.ToLower
            Case "size"
                Return Format(p, fmt)
            Case "kb"
                Return Format(p / 1024, fmt)
            Case "mb"
                Return Format(p / (1024 * 1024), fmt)
            Case "gb"
                Return Format(p / (1024 * 1024 * 1024), fmt)
        End Select
        Select Case val
            Case "date", "CreationTime", "LastAccessTime"
                Dim d As Date
                d = fjoho.itemDate(ix, val)
                Return 日付書式化(d, fmt)
            Case Else
                Dim item As String = ""

                item = fjoho.画像item(ix, val) 'ver 0.4
                If fmt <> "" Then
                    ' A value shaped like the Exif date "yyyy:MM:dd HH:mm:ss" is re-formatted when
                    ' a format is given; other values are returned as read.
                    If Mid(item, 5, 1) = ":" AndAlso Mid(item, 8, 1) = ":" Then
                        Dim dt As System.DateTime
                        dt = DateTime.ParseExact(item, "yyyy:MM:dd HH:mm:ss", Nothing)
                        item = Format(dt, fmt)
                    End If
                End If
                Return item
        End Select

    End Function

    ''' <summary>
    ''' Formats a date with the trimmed format, or "yyyy/MM/dd" when it is empty. A format that
    ''' Format rejects logs an error and yields "".
    ''' </summary>
    Private Function 日付書式化(ByVal ymd As Date, ByVal 書式 As String) As String
        Dim str1 As String

        書式 = Trim(書式)
        If 書式 = "" Then
            書式 = "yyyy/MM/dd"
        End If
        Try
            str1 = Format(ymd, 書式)
        Catch ex As Exception
            str1 = ""
            LOG.err("書式エラー:", 書式 & "<br>" & ex.Message)
        End Try
        Return str1
    End Function


    ''' <summary>
    ''' First and last reference item names, used by "_min" and "_max".
    ''' </summary>
    Private Function minID()
        Return ixToFile名前(0)
    End Function
    Private Function maxID()
        Dim ix As Integer
        ix = 参照ファイル数 - 1
        Return ixToFile名前(ix)
    End Function

    ''' <summary>
    ''' Name of the following item, wrapping to the first: with 3 items and 参照ix 2 it returns item
    ''' 0's name.
    ''' </summary>
    Private Function next名前() As String
        '対象ix+1を返す
        Dim ix As Integer
        ix = 参照ix + 1
        If ix >= 参照ファイル数 Then ix = 0
        Return ixToFile名前(ix)
    End Function
    ''' <summary>
    ''' Name of the preceding item, wrapping to the last: with 3 items and 参照ix 0 it returns item
    ''' 2's name.
    ''' </summary>
    Private Function back名前() As String
        '対象ix-1を返す
        Dim ix As Integer
        ix = 参照ix - 1
        If ix < 0 Then ix = 参照ファイル数 - 1
        Return ixToFile名前(ix)
    End Function
    ''' <summary>
    ''' Name used for page file names and navigation: column A of the reference table as it stands,
    ''' or the file name without extension in folder mode.
    ''' </summary>
    Private Function ixToFile名前(ByVal ix As Integer) As String
        Dim str1 As String
        If 参照Hmode Then
            Return 参照H.item(ix, "A")
        Else
            str1 = 参照F.item(ix, "name")
        End If
        Return Path.GetFileNameWithoutExtension(str1)
    End Function


    ''' <summary>
    ''' Looks up a dictionary word. The command is split at '|' into up to four parts: with one part
    ''' the word is looked up in "@.tsv"; otherwise they are dictionary path (".tsv" added when
    ''' missing), word, search mode (default "B") and an option, "rev" for a reverse search or
    ''' "nonstop" passed as the ignore flag. Parts holding macros are expanded. The dictionary's
    ''' update time raises 参照最新日時, and the found text is expanded again as a document of its own.
    ''' </summary>
    Private Function F字引処理(ByVal 先頭記号 As String, ByVal 字引種別 As Integer, ByVal cmd As String) As String
        If cmd = "" Then
            Return ""
        End If
        Dim fpath As String = ""
        Dim val As String = ""
        Dim kmode As String = "B"
        Dim file As String = ""
        Dim ignor As Boolean = False
        Dim エラーメッセージ As String
        Dim rev As Boolean = False
        Dim 分離個数 As Integer

        Dim sp As New 文字列分離(cmd, "|")
        分離個数 = sp.分離数()
        If 分離個数 = 1 Then
            ' A body "red" looks up "red" in 原型フォルダ\@.tsv; ":colors|red" looks it up in
            ' 参照フォルダ\colors.tsv.
            fpath = 先頭記号 & "@.tsv"
            val = get分離単語(sp, 0)
        Else
            fpath = 先頭記号 & get分離単語(sp, 0)
            If Path.GetExtension(fpath).ToLower <> ".tsv" Then fpath &= ".tsv"
            val = get分離単語(sp, 1)
            If 分離個数 >= 3 Then
                kmode = get分離単語(sp, 2)
                If 分離個数 >= 4 Then
                    file = get分離単語(sp, 3)
                    Select Case file.ToLower
                        Case "rev"
                            rev = True
                        Case "nonstop"
                            ignor = True
                    End Select
                End If
            End If
        End If

        Dim cmdpath As String = 省略パス解析(fpath)
        If kmode = "" Then kmode = "B"

        Dim ret As String
        If rev Then '2013/3/12
            ret = F字引集(字引種別).逆検索(cmdpath, val, kmode, ignor)
        Else
            ret = F字引集(字引種別).検索(cmdpath, val, kmode, ignor)
        End If
        '最新情報更新
        参照最新日更新(F字引集(字引種別).検索辞書の更新日時)
        ' A failed lookup returns "" without expanding the result.
        If LOG.エラーがあった Then Return ""

        エラーメッセージ = "辞書ファイル:" & エラーpath表現(cmdpath) &
            "　　単語:" & val
        Return text置換0(ret, エラーメッセージ)

    End Function
    ''' <summary>
    ''' Turns a prefixed path into a full path: one with a drive such as "C:\x.tsv" is kept, a
    ''' leading '\' starts from 基本フォルダ, ':' from the reference folder, '=' from the output folder,
    ''' and anything else is taken whole, relative to the template folder.
    ''' </summary>
    Private Function 省略パス解析(ByVal cmdpath As String) As String
        '[----]の部分を解析
        'ファイルパスにする
        If Mid(cmdpath, 2, 2) = ":\" Then Return cmdpath
        Dim 残りパス As String
        残りパス = Mid(cmdpath, 2)
        Dim start As String
        start = Mid(cmdpath, 1, 1)
        Select Case start
            Case "\"
                start = 基本フォルダ
            Case ":"
                start = 参照フォルダ
            Case "="
                start = 生成フォルダ
            Case Else
                start = 原型フォルダ
                残りパス = cmdpath
        End Select

        Return Path.Combine(start, 残りパス)
    End Function

    Private Function エラーpath表現(ByVal fpath As String) As String
        Dim folder As String = Path.GetDirectoryName(fpath)
        Dim str1 As String
        str1 = "<a href=""file://" & folder & """>" _
             & 相対パス確定(folder) & "</a>"
        str1 &= "\<a href=""file://" & fpath & """>" _
             & Path.GetFileName(fpath) & "</a>"
        Return str1
    End Function

    ''' <summary>
    ''' Returns part i of a split command, "" past the last part, with any macros in that part
    ''' expanded.
    ''' </summary>
    Private Function get分離単語(ByVal sp As 文字列分離, ByVal i As Integer) As String
        If i >= sp.分離数 Then Return ""
        If sp.抽象表現有(i) Then
            Return text置換(sp.分離単語(i))
        End If
        Return sp.分離単語(i)
    End Function

    ''' <summary>
    ''' Expands a '*' listing. A one-line parameter is one detail of the listing's current file.
    ''' Otherwise the first line, expanded, is the column count, and later lines are "KEY:value":
    ''' LI, TD, TDS, TR, /TR and HIT give the HTML for items, cells, filler cells, row start, row
    ''' end and the current page's item, and lines with no known key extend the last of these;
    ''' FILES, FILTER and SORT choose the items.
    ''' </summary>
    Private Function 反復処理(ByVal prm As String) As String
        Dim row1 As String()
        Dim row2 As String
        Dim max As Integer
        Dim filter As String
        Dim data As String
        Dim q As Integer
        Dim sort As String
        Dim filemode As String
        Dim dicFname As String
        Dim fpath As String

        row1 = Split(prm, vbNewLine)
        If row1.Length = 1 Then Return ファイル情報置換2(羅列F, 羅列ix, prm)

        data = ""
        filemode = ""
        filter = ""
        sort = ""
        dicFname = ""

        Dim key As String, 値 As String
        Dim li As String = ""
        Dim td As String = ""
        Dim tds As String = ""
        Dim tr As String = ""
        Dim tr2 As String = ""
        Dim wr1 As String 'tr 1行前
        Dim hit As String = "" 'ver 0.6
        Dim row0 As String

        '1行目の解析
        row0 = text置換(row1(0))
        ' Val reads the leading number, so "3" gives 3 columns and a line with no number gives 0,
        ' a plain list.
        max = Val(row0)
        wr1 = ""

        For i As Integer = 1 To row1.Length - 1
            row2 = row1(i)
            key = ""
            値 = ""
            sprit2(row2, ":", key, 値)
            key = Trim(key).ToUpper
            Select Case key
                Case "LI"
                    li = 値
                    wr1 = key
                Case "TD"
                    td = 値
                    wr1 = key
                Case "TDS"
                    tds = 値
                    wr1 = key
                Case "TR"
                    tr = 値
                    wr1 = key
                Case "/TR"
                    tr2 = 値
                    wr1 = key
                Case "HIT"
                    hit = 値
                    wr1 = key
                Case "FILES"
                    data = 値
                Case "DIRES"
                    filemode = 値
                Case "FILTER"
                    filter = 値
                Case "SORT"
                    sort = 値
                Case "DICTIONARY"
                    dicFname = 値
                Case Else
                    Select Case wr1
                        Case "LI"
                            li &= vbNewLine & row2
                        Case "TD"
                            td &= vbNewLine & row2
                        Case "TDS"
                            tds &= vbNewLine & row2
                        Case "TR"
                            tr &= vbNewLine & row2
                        Case "/TR"
                            tr2 &= vbNewLine & row2
                        Case "HIT" 'ver 0.6
                            hit &= vbNewLine & row2
                    End Select
            End Select
        Next
        ' The defaults write each item through "[%]", whose empty body expands to the item's name
        ' without extension.
        If li = "" Then li = "<li>[%]</li>"
        If tds = "" Then tds = "<td>　</td>"
        If td = "" Then td = "<td>[%]</td>"
        If tr = "" Then tr = "<tr>"
        If tr2 = "" Then tr2 = "</tr>"

        '変数設定
        Dim 表 As Boolean

        表 = False
        fpath = "*.*"
        ' FILES, FILTER and SORT may hold macros and are expanded before use.
        If data <> "" Then data = text置換(data)
        If filter <> "" Then filter = text置換(filter)
        If sort <> "" Then sort = text置換(sort)

        Dim 羅列数 As Integer

        羅列mode = True
        羅列別Fmode = False
        羅列tsv表mode = False
        ' With no FILES line the reference items themselves are sorted and filtered, and reset
        ' after the listing. A .tsv value reads that table into 羅列H; any other value is a folder
        ' and file pattern read into 羅列F. An invalid sort expression ends the listing with "".
        If data = "" Then
            If 参照Hmode Then
                If 参照H.setSort(sort) = False Then Return ""
                参照H.setFilter(filter)
                羅列数 = 参照H.行数()
            Else
                If 参照F.setSort(sort) = False Then Return ""
                参照F.setFilter(filter)
                羅列数 = 参照F.行数()
            End If
        ElseIf Path.GetExtension(data).ToLower = ".tsv" Then
            羅列tsv表mode = True

            Dim cmdpath As String = 省略パス解析(data)
            If Not File.Exists(cmdpath) Then
                LOG.err("参照表が無い:", cmdpath)
                Return ""
            End If
            羅列H.read参照表(cmdpath)
            羅列H.setSort(sort)
            羅列H.setFilter(filter)
            羅列数 = 羅列H.行数()
        Else
            羅列別Fmode = True

            Dim folder As String

            Try
                Dim p As String = 省略パス解析(data)
                folder = Path.GetDirectoryName(p)
                folder = Path.Combine(基本フォルダ, folder)
                fpath = Path.GetFileName(data)
            Catch ex As Exception
                LOG.err(ex.Message & "<br> files:", data)
                Return ""
            End Try


            羅列F.readFolder(folder, fpath)
            If 羅列F.setSort(sort) = False Then Return ""
            羅列F.setFilter(filter)
            羅列数 = 羅列F.行数()
        End If
        q = 1
        羅列ix = 0
        Dim sb1 As New StringBuilder()
        羅列mode = True

        ' List form: each item is written once, with HIT instead of LI for the item whose listing
        ' position equals the current page's index.
        If max = 0 Then
            For i As Integer = 1 To 羅列数

                If hit <> "" AndAlso 参照ix = 羅列ix Then
                    欄出力(sb1, hit) 'ver 0.6
                Else
                    欄出力(sb1, li)
                End If
                羅列ix += q
            Next
        Else
            Dim row As Integer
            Dim ix As Integer
            ' Table form: rows are the item count divided by the columns, rounded up, and cells
            ' past the last item use TDS. Seven items in 3 columns give 3 rows, the last with one
            ' item and two fillers.
            row = Math.Ceiling(羅列数 / max)
            ix = 羅列ix
            For i As Integer = 1 To row
                欄出力(sb1, tr)
                For j As Integer = 1 To max
                    If ix >= 羅列数 Or ix < 0 Then
                        欄出力(sb1, tds)
                    Else
                        羅列ix = ix
                        If hit <> "" AndAlso 参照ix = 羅列ix Then
                            欄出力(sb1, hit) 'ver 0.6
                        Else
                            欄出力(sb1, td)
                        End If
                    End If

                    ix += q
                Next
                欄出力(sb1, tr2)
            Next
        End If

        ' The listing table is removed so the next listing can load one under the same name, and
        ' the modes are cleared so later macros read the page's own item.
        If 羅列tsv表mode Then
            羅列H.delTable()
        End If
        羅列tsv表mode = False
        羅列mode = False
        ' The reference items' sort and filter are cleared so later commands and the next page see
        ' all of them in read order again.
        If 参照Hmode Then
            参照H.setSort("")
            参照H.setFilter("")
        Else
            参照F.setSort("")
            参照F.setFilter("")
        End If

        Return sb1.ToString
    End Function

    ''' <summary>
    ''' Splits "fixed=repeated" at '='; the fixed side is expanded now, the repeated side on each
    ''' 抽出比較, so the comparison follows whatever the fields then point at.
    ''' </summary>
    Public Sub 抽出ini(ByVal cmd As String)
        Dim sp As New 文字列分離(cmd, "=")
        固定対象 = sp.分離単語(0)
        固定対象 = text置換(固定対象)
        反復対象 = sp.分離単語(1)
    End Sub

    ''' <summary>
    ''' True when the repeated side, expanded now, equals the fixed side.
    ''' </summary>
    Public Function 抽出比較() As Boolean
        Return 固定対象 = text置換(反復対象)
    End Function
    ''' <summary>
    ''' Expands one item or row template and appends it with a line break.
    ''' </summary>
    Private Sub 欄出力(ByVal os As StringBuilder, ByVal txt As String)
        os.Append(text置換(txt))
        os.Append(vbNewLine)
    End Sub
    ''' <summary>
    ''' Expands the path, keeps it without its prefix character in 調査ファイル, and loads that one file
    ''' into 調査F by listing its folder with the file name as the pattern. A missing file logs an
    ''' error and leaves 調査F as it was.
    ''' </summary>
    Private Sub ファイル調査(ByVal prm As String)
        Dim p As String
        p = text置換(prm)
        調査ファイル = Mid(p, 2)
        Dim cmdpath As String = 省略パス解析(p)
        If Not File.Exists(cmdpath) Then
            LOG.err("調査ファイル不在:", cmdpath)
            Exit Sub
        End If
        調査F.readFolder(Path.GetDirectoryName(cmdpath), Path.GetFileName(cmdpath))

    End Sub
    ''' <summary>
    ''' Keeps only the digits of s after full-width characters are made narrow, then drops leading
    ''' zeros through Val: "IMG_0012.jpg" gives "12", and a name with no digits gives "0".
    ''' </summary>
    Private Function 数値抽出(ByVal s As String) As String
        Dim sb1 As New StringBuilder
        Dim ch As String
        s = StrConv(s, VbStrConv.Narrow)
        For Each ch In s
            If ch >= "0" And ch <= "9" Then
                sb1.Append(ch)
            End If
        Next
        Return Val(sb1.ToString).ToString
    End Function
    ''' <summary>
    ''' Keeps the newest date seen for the current page.
    ''' </summary>
    Private Sub 参照最新日更新(ByVal 日付 As Date)

        If 日付 > 参照最新日時 Then 参照最新日時 = 日付

    End Sub
    ''' <summary>
    ''' Includes a text file given as "path|options". The file is read with the input encoding and
    ''' its macros are expanded, then each comma-separated option is applied in order: "br" or "br
    ''' /" adds a break tag at each line end, "link" passes the text to urlLink化, "h" converts
    ''' heading lines, and any other option wraps every line in that tag. A missing file logs an
    ''' error and yields "".
    ''' </summary>
    Private Function テキストファイル参照(ByVal cmd As String) As String
        Dim fpath As String
        Dim sp1 As New 文字列分離(cmd, "|")
        Dim cmdpath As String = get分離単語(sp1, 0)
        Dim cmd1 As String = get分離単語(sp1, 1)

        fpath = 省略パス解析(cmdpath)
        If Not File.Exists(fpath) Then
            LOG.err("文書ファイルがありません:", fpath)
            Return ""
        End If
        Dim doc As String
        Dim エラーメッセージ As String

        doc = TextRead(fpath, 入力文字種別)
        エラーメッセージ = "文書ファイル" & エラーpath表現(fpath)
        doc = text置換0(doc, エラーメッセージ)

        Dim s1() As String

        s1 = Split(cmd1, ",")

        Dim s As String, a As String, b As String
        For Each s In s1
            Select Case s
                Case ""
                    ' No option, as in "[%$file]", leaves the text as it is.
                Case "br"
                    行頭末付加(doc, "", "<br>")
                Case "br /"
                    行頭末付加(doc, "", "<br />")
                Case "link"
                    urlLink化(doc)
                Case "h"
                    h処理(doc)
                Case Else
                    a = "" : b = ""
                    ' The closing tag uses only the text before the first space, so "p class='x'"
                    ' wraps each line as "<p class='x'>line</p>".
                    sprit2(s, " ", a, b)
                    行頭末付加(doc, "<" & s & ">", "</" & a & ">")

            End Select
        Next

        Return doc
    End Function
    ''' <summary>
    ''' Turns lines of the form "hN:text" with N from 1 to 9 into headings, so "h2:Title" becomes
    ''' "&lt;h2&gt;Title&lt;/h2&gt;"; other lines pass through. A line break is added after every
    ''' line and the last two characters are then cut, which removes the one after the final line.
    ''' </summary>
    Private Sub h処理(ByRef text As String)
        Dim 行 As String()
        Dim row As String
        Dim sb As New StringBuilder
        Dim row2 As String
        Dim n As Integer
        行 = Split(text, vbNewLine)
        For Each row In 行
            row2 = row
            If Mid(row, 1, 1) = "h" AndAlso Mid(row, 3, 1) = ":" Then
                n = Val(Mid(row, 2, 1))
                If n >= 1 And n <= 9 Then
                    row2 = "<h" & n & ">" & Mid(row, 4) & "</h" & n & ">"
                End If
            End If
            sb.Append(row2 & vbNewLine)
        Next
        text = Mid(sb.ToString, 1, sb.Length - 2)
    End Sub

    ''' <summary>
    ''' Adds 行頭付加 before and 行末付加 after every line. A trailing line break is set aside first and
    ''' restored last, so no empty tagged line appears: "a", CRLF, "b", CRLF with "&lt;br&gt;" gives
    ''' "a&lt;br&gt;", CRLF, "b&lt;br&gt;", CRLF.
    ''' </summary>
    Private Sub 行頭末付加(ByRef text As String, ByVal 行頭付加 As String, ByVal 行末付加 As String)
        '最後には行頭付加  vbNewLine 行末付加
        Dim v As Boolean
        v = Right(text, 2) = vbNewLine
        If v Then text = Mid(text, 1, Len(text) - 2)
        text = 行頭付加 & Replace(text, vbNewLine, 行末付加 & vbNewLine & 行頭付加) & 行末付加
        If v Then text &= vbNewLine
    End Sub

    ''' <summary>
    ''' Renders image tags as an HTML table sorted by key, each key shown in decimal and as four hex
    ''' digits beside its value; an exception is shown in a message box and the table built so far
    ''' is returned.
    ''' </summary>
    Private Function 画像情報一覧(ByVal joho As Hashtable) As String
        Dim sb As New StringBuilder
        Dim tdpre As String = "<td class='joho'>"
        Dim tdpro As String = "</td>"
        Dim s1 As SortedList
        s1 = New SortedList(joho)
        Try
            sb.Append("<table class='joho'>")

            sb.Append("<tr><th class='joho'>Tag ID</th><th class='joho'>Tag ID(hex)</th><th class='joho'>Values </th></tr>" & vbCrLf)

            For jj As Integer = 0 To s1.Count - 1
                sb.Append("<tr>")
                sb.Append(tdpre & s1.Keys(jj) & tdpro & tdpre & "0x" & Format(s1.Keys(jj), "x4") & tdpro & tdpre & s1.Values(jj) & tdpro & vbCrLf)
                sb.Append("</tr>")
            Next
            sb.Append("</table>")
        Catch ex As Exception
            MsgBox(ex.Message, , "画像joho")
        End Try
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Rewrites the charset value in a meta tag to the output encoding's web name. Only the first
    ''' "charset=" is examined, and only if its line also holds "meta" and "content" in any case and
    ''' a double quote follows on that line. The text from the '=' to that quote is replaced, so
    ''' charset=EUC-JP" becomes charset=utf-8" for UTF-8 output.
    ''' </summary>
    Private Function charset記述変更(ByRef text As String) As Boolean
        '　<meta content="text/html; charset=EUC-JP" http-equiv="Content-Type">
        Dim ix1 As Integer
        Dim ix2 As Integer
        Dim ix3 As Integer, ix4 As Integer, ix5 As Integer
        Dim ix6 As Integer

        ix1 = InStr(text, "charset=")
        If ix1 = 0 Then Return False


        ix2 = InStr(ix1, text, "=")
        Dim str1 As String
        str1 = Mid(text, 1, ix2)

        ' ix3 is the start of the line holding "charset=", or 1 on the first line; ix4 is that
        ' line's end.
        ix3 = InStrRev(str1, vbNewLine)
        If ix3 = 0 Then ix3 = 1

        ix4 = InStr(ix2, text, vbNewLine)
        If ix4 = 0 Then ix4 = Len(text)
        Dim str2 As String
        str2 = Mid(text, ix3, ix4 - ix3).ToLower
        ix5 = InStr(str2, "meta")
        If ix5 = 0 Then Return False
        ix5 = InStr(str2, "content")
        If ix5 = 0 Then Return False

        ix6 = InStr(ix2, text, """") '2013/4/7
        If ix6 = 0 Or ix6 > ix4 Then Return False
        text = str1 & 出力文字種別.WebName & Mid(text, ix6)
        Return True
    End Function

    ''' <summary>
    ''' Compares "a=b" after expanding any side that holds a macro: "1" when equal, "2" when not,
    ''' and "" for any other number of parts, so the result can serve as the index of a ',' choice.
    ''' </summary>
    Private Function 文字列比較(ByVal prm As String) As String
        Dim 分解 As New 文字列分離(prm, "=")
        Dim str() As String
        Dim num As Integer

        num = 分解.分離数()
        ReDim str(num)
        For i As Integer = 0 To num - 1
            Dim k As String
            k = 分解.分離単語(i)
            If 分解.抽象表現有(i) Then
                str(i) = text置換(k)
            Else
                str(i) = k
            End If
        Next
        Select Case num
            Case 2
                If str(0) = str(1) Then
                    Return "1"
                Else
                    Return "2"
                End If
            Case Else
        End Select
        Return ""

    End Function

    ''' <summary>
    ''' Picks from a list: the first part is a 1-based index into the parts after it, so "2,x,y,z"
    ''' gives "y". An index below 1, past the list or not a number gives "".
    ''' </summary>
    Private Function 文字列選択(ByVal prm As String) As String
        Dim 分解 As New 文字列分離(prm, ",")
        Dim str() As String
        Dim num As Integer


        num = 分解.分離数()
        ReDim str(num)
        For i As Integer = 0 To num - 1
            Dim k As String
            k = 分解.分離単語(i)
            If 分解.抽象表現有(i) Then
                str(i) = text置換(k)
            Else
                str(i) = k
            End If
        Next
        If num = 0 Then Return ""
        Dim ix As Integer
        ix = Val(str(0))
        If ix >= 1 And ix <= num Then
            Return str(ix)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' String functions: "max" and "min" give the last and first item names; otherwise
    ''' "name:arg,arg[,arg]" with macros in the arguments expanded. With two arguments mid, left and
    ''' right take a position or length ("left:abcdef,3" gives "abc"), format uses _Format and conv
    ''' uses _StrConv; with three, mid takes start and length and replace swaps text. Japanese names
    ''' work as aliases, and unmatched names or argument counts give "".
    ''' </summary>
    Private Function 文字列関数(ByVal cmdline As String) As String
        Dim cmd As String = ""
        Select Case cmdline
            Case "max"
                Return maxID()
            Case "min"
                Return minID()
        End Select
        Dim fnc As String, cmd2 As String = ""
        If sprit2(cmdline, ":", cmd, cmd2) = False Then Return ""
        fnc = cmd.ToLower
        Dim 分解 As New 文字列分離(cmd2, ",")
        Dim num As Integer
        Dim str() As String

        num = 分解.分離数()
        ReDim str(num)
        For i As Integer = 0 To num - 1
            Dim k As String
            k = 分解.分離単語(i)
            If 分解.抽象表現有(i) Then
                str(i) = text置換(k)
            Else
                str(i) = k
            End If
        Next
        Dim ix(1) As Integer
        Dim s_0 As String, s_1 As String, s_2 As String
        s_0 = str(0)
        s_1 = "" : s_2 = ""
        ix(0) = 0
        ix(1) = 0
        If num >= 3 Then
            s_2 = str(2)
            ix(1) = Val(s_2)
        End If
        If num >= 2 Then
            s_1 = str(1)
            ix(0) = Val(s_1)
        End If


        Select Case num
            Case 2
                Select Case fnc
                    Case "中", "mid"
                        Return Mid(s_0, ix(0))
                    Case "左", "left"
                        Return Left(s_0, ix(0))
                    Case "右", "right"
                        Return Right(s_0, ix(0))
                    Case "整形", "format" 'ver 0.7
                        Return _Format(s_0, s_1)
                    Case "変換", "conv"
                        Return _StrConv(s_0, s_1)
                End Select
            Case 3
                Select Case fnc
                    Case "中", "mid"
                        Return Mid(s_0, ix(0), ix(1))
                    Case "置換", "replace"
                        Return Replace(s_0, s_1, s_2)

                End Select

        End Select
        Return ""
    End Function
    ''' <summary>
    ''' Maps an English or Japanese conversion name to a VbStrConv flag; an unknown name logs an
    ''' error and yields "".
    ''' </summary>
    Private Function _StrConv(ByVal 文字列 As String, ByVal 変換方式 As String) As String
        Dim f As VbStrConv
        Select Case 変換方式
            Case "Hiragana", "ひらがな"
                f = VbStrConv.Hiragana
            Case "Katakana", "カタカナ"
                f = VbStrConv.Katakana
            Case "LinguisticCasing"
                f = VbStrConv.LinguisticCasing
            Case "Lowercase", "小文字"
                f = VbStrConv.Lowercase
            Case "Narrow", "半角文字"
                f = VbStrConv.Narrow
            Case "None"
                f = VbStrConv.None
            Case "ProperCase", "先頭大文字"
                f = VbStrConv.ProperCase
            Case "SimplifiedChinese", "簡体字"
                f = VbStrConv.SimplifiedChinese
            Case "TraditionalChinese", "繁体字"
                f = VbStrConv.TraditionalChinese
            Case "Uppercase", "大文字"
                f = VbStrConv.Uppercase
            Case "Wide", "全角文字"
                f = VbStrConv.Wide
            Case Else
                LOG.err("不正指定:", 変換方式)
                Return ""
        End Select
        Return StrConv(文字列, f)
    End Function

    ''' <summary>
    ''' Formats text that reads as a date as a date, numeric text as a number through Val, and any
    ''' other text with the format as it stands.
    ''' </summary>
    Private Function _Format(ByVal 対象 As String, ByVal 書式 As String)
        If IsDate(対象) Then
            Return Format(CDate(対象), 書式)
        ElseIf IsNumeric(対象) Then
            Return Format(Val(対象), 書式)
        Else
            Return Format(対象, 書式)
        End If
    End Function


    ''' <summary>
    ''' Tests a lowercased command for a prefix and evaluates what follows it as arithmetic on a
    ''' number. 調査 stores the prefix length that val uses, so val must follow a successful 調査 for
    ''' the same prefix. With no suffix the number is returned as is; "width*2" on 100 evaluates
    ''' "100*2" and gives "200".
    ''' </summary>
    Public Class c命令検査
        Private cmdLine As String
        Private cmdlen As Integer

        Sub New(ByVal cmd As String)
            cmdLine = cmd
        End Sub
        Public Function 調査(ByVal 調査命令 As String) As Boolean
            cmdlen = Len(調査命令)
            Return Mid(cmdLine, 1, cmdlen) = 調査命令
        End Function
        Public Function val(ByVal 数値 As Integer) As String
            Dim str As String
            str = Mid(cmdLine, cmdlen + 1)
            If str = "" Then Return 数値.ToString()
            Return 数式計算(CStr(数値) & str)
        End Function
        ''' <summary>
        ''' Math.Round rounds halves to even, so an answer of 2.5 gives "2".
        ''' </summary>
        Public Function 数式計算(ByVal 数式 As String) As String
            Dim calc As New mcCalc
            Dim ans = calc.evaluate(数式)
            Return Math.Round(ans).ToString
        End Function
    End Class


    ''' <summary>
    ''' A TSV file held as a DataTable whose columns are named from their index with NtoAA; reads go
    ''' through a DataView, so sorting and filtering change row positions. The table is added under
    ''' a fixed name, so delTable must run before the same instance reads another file.
    ''' </summary>
    Public Class C参照表
        Private Ds As New DataSet("参照表")
        Dim Dt As DataTable
        Public 列数 As Integer
        Dim PrimaryColumn As DataColumn

        Private Dv As DataView

        ''' <summary>
        ''' Applies a DataView row filter; an invalid expression logs an error and returns False.
        ''' </summary>
        Public Function setFilter(ByVal filter As String) As Boolean '2013/4/24
            If filter = "" Then
                ' Select all the rows.
                Dv.RowFilter = Nothing
            Else
                Try
                    Dv.RowFilter = filter
                    Return True
                Catch ex As Exception
                    LOG.err("filter指定エラー:", filter)
                    Return False
                End Try
            End If
        End Function
        Public Function 行数() As Integer
            Return Dv.Count
        End Function
        Public Function setSort(ByVal sort As String) As Boolean
            If sort = "" Then
                ' Select all the rows.
                Dv.Sort = Nothing
            Else
                Try
                    Dv.Sort = sort
                Catch ex As Exception
                    LOG.err("sort項目指定エラー:", sort)
                    Return False
                End Try
            End If
            Return True
        End Function

        ''' <summary>
        ''' A column name is turned into an index with AAtoN; a negative result falls back to the
        ''' first column.
        ''' </summary>
        Public Function item(ByVal row As Integer, ByVal col As String) As String
            Dim ix As Integer
            ix = AAtoN(col)
            If ix < 0 Then ix = 0
            Return item(row, ix)
        End Function
        Public Function item(ByVal row As Integer, ByVal col As Integer) As String
            ' Rows are counted in the view, which a filter may make shorter than the table; a cell
            ' that its line left unset holds DBNull, which ToString turns into "".
            If row >= 0 AndAlso row < Dv.Count AndAlso col >= 0 AndAlso col < 列数 Then
                Return Dv.Item(row).Item(col).ToString
            Else
                Return ""
            End If
        End Function
        Public Sub test()
            Dim a As String
            a = Dt.Rows(2).Item(4)
            MsgBox(a)
        End Sub
        ''' <summary>
        ''' Reads the file with the dictionary encoding and adds each non-empty line as a row, the
        ''' first line included. The first line's field count fixes the columns: extra fields on
        ''' later lines are dropped and missing ones stay unset. The view is bound to the new table
        ''' at the end, so it starts with no sort or filter.
        ''' </summary>
        Public Sub read参照表(ByVal path As String)
            Dim s As String, rows() As String, rowx() As String
            s = TextRead(path, 辞書文字種別)
            rows = Split(s, vbNewLine)
            If rows.Length = 0 Then Exit Sub
            rowx = Split(rows(0), vbTab)
            列数 = rowx.Length
            ' The first line fixes the column count; a single column makes a one-column table.
            newTable(列数)

            For i As Integer = 0 To rows.Length - 1
                Dim row As String
                row = rows(i)
                If row <> "" Then
                    Dim items() As String
                    items = Split(row, vbTab)

                    Dim newRow As DataRow = Dt.NewRow()
                    For j As Integer = 0 To Math.Min(列数, items.Length) - 1
                        newRow(j) = items(j)
                    Next

                    Dt.Rows.Add(newRow)
                End If
            Next

            Dv = Dt.DefaultView
        End Sub

        ''' <summary>
        ''' Adds the table under the name "参照表" with string columns named by NtoAA.
        ''' </summary>
        Public Sub newTable(ByVal 列数 As Integer)
            Dt = Ds.Tables.Add("参照表")
            For i As Integer = 0 To 列数 - 1
                Dim n As String = NtoAA(i)
                Dt.Columns.Add(n, _
                    Type.GetType("System.String"))
            Next

        End Sub
        Public Sub delTable()
            'read参照表()で取り込まれたtableを消却
            Ds.Tables.Remove("参照表")
        End Sub
    End Class

    ''' <summary>
    ''' File details of one folder in the typed table "FileJoho", read through its default view.
    ''' readFolder fills the basic details at once; image size and Exif fields are filled for all
    ''' rows on first request and kept until the next readFolder.
    ''' </summary>
    Public Class CfileJoho
        Dim Ds As New DataSetFile情報
        Dim Dt As DataTable = Ds.Tables("FileJoho")
        Dim DirPath As String
        Dim 画像情報読込済 As Boolean
        Dim Dv As DataView = Dt.DefaultView

        ''' <summary>
        ''' Lists the files matching pattern, skipping hidden, system and .tsv files; each kept file
        ''' gets a running ID, its name, creation, access and write times and its size. If listing
        ''' fails the error is logged and the earlier rows stay. The image flag is cleared so image
        ''' details are read again for the new rows.
        ''' </summary>
        Public Sub readFolder(ByVal DirctoryPath As String, ByVal pattern As String)

            Dim files() As String
            Dim i As Integer
            DirPath = DirctoryPath
            Try
                files = Directory.GetFiles(DirctoryPath, pattern)
            Catch ex As Exception
                LOG.err("GetFiles失敗:", ex.Message)
                Exit Sub
            End Try

            Dt.Clear()
            i = 0
            For Each fpath As String In files
                Dim attr As System.IO.FileAttributes = IO.File.GetAttributes(fpath)

                If (attr And IO.FileAttributes.Hidden) = IO.FileAttributes.Hidden Or (attr And IO.FileAttributes.System) = IO.FileAttributes.System Then
                    Continue For
                End If
                Select Case Path.GetExtension(fpath).ToLower
                    Case ".tsv"
                        Continue For
                End Select

                Dim row As DataRow = Dt.NewRow()
                row.Item("ID") = i
                row.Item("name") = Path.GetFileName(fpath)
                row.Item("CreationTime") = File.GetCreationTime(fpath)
                row.Item("LastAccessTime") = File.GetLastAccessTime(fpath)
                row.Item("date") = File.GetLastWriteTime(fpath)
                row.Item("size") = getFileサイズ(fpath)
                Dt.Rows.Add(row)
                i += 1
            Next
            画像情報読込済 = False

        End Sub
        Public Function 行数() As Integer
            Return Dv.Count
        End Function

        ''' <summary>
        ''' An invalid sort expression logs an error and returns False, which ends a listing.
        ''' </summary>
        Public Function setSort(ByVal sort As String) As Boolean
            If sort = "" Then
                Dv.Sort = Nothing
            Else
                Try
                    Dv.Sort = sort
                Catch ex As Exception
                    LOG.err("sort項目指定エラー:", sort)
                    Return False
                End Try
            End If
            Return True
        End Function


        Public Function setFilter(ByVal filter As String) As Boolean
            If filter = "" Then
                Dv.RowFilter = Nothing
            Else
                Try
                    Dv.RowFilter = filter
                    Return True
                Catch ex As Exception
                    LOG.err("filter指定エラー:", filter)
                    Return False
                End Try
            End If
        End Function


        ''' <summary>
        ''' Fills width, height and every Exif field that getExif名 maps to a column name, for each
        ''' row with an image extension, in table order.
        ''' </summary>
        Private Sub Read画像情報()
            Dim row As Integer
            For row = 0 To Dt.Rows.Count - 1
                Dim fpath As String
                fpath = Path.Combine(DirPath, Dt.Rows(row).Item("name"))
                If 画像拡張子です(Path.GetExtension(fpath)) Then
                    Dim sz As Size
                    Dim contain2 As Hashtable
                    sz = New Size
                    contain2 = New Hashtable
                    set画像info(fpath, sz, contain2)
                    Dt.Rows(row).Item("width") = sz.Width
                    Dt.Rows(row).Item("height") = sz.Height
                    Dim de2 As System.Collections.IDictionaryEnumerator
                    de2 = contain2.GetEnumerator
                    Dim de As DictionaryEntry
                    Dim na As String

                    While de2.MoveNext()
                        de = de2.Current
                        na = getExif名(de.Key)
                        If na <> "" Then
                            Dt.Rows(row).Item(na) = de.Value
                        End If
                    End While
                End If
            Next
            画像情報読込済 = True
        End Sub

        ''' <summary>
        ''' Reads a field of a view row as text; a bad row or column logs an error and returns "".
        ''' </summary>
        Public Function item(ByVal row As Integer, ByVal col As String) As String
            Dim s As String
            Try
                s = Dv(row).Item(col).ToString
            Catch ex As Exception
                LOG.err("ファイル情報項目エラー:", ex.Message)
                s = ""
            End Try
            Return s
        End Function
        ''' <summary>
        ''' Typed reads of a view cell; a conversion exception goes to the caller.
        ''' </summary>
        Public Function itemlong(ByVal row As Integer, ByVal col As String) As Long
            Return CLng(Dv(row).Item(col))
        End Function
        Public Function itemInt(ByVal row As Integer, ByVal col As String) As Integer
            Return CInt(Dv(row).Item(col))
        End Function
        Public Function itemDate(ByVal row As Integer, ByVal col As String) As Date
            Return CDate(Dv(row).Item(col))
        End Function

        ''' <summary>
        ''' Image fields are loaded for the whole folder before the first image read.
        ''' </summary>
        Public Function 画像itemInt(ByVal row As Integer, ByVal col As String) As Integer
            If 画像情報読込済 = False Then
                Read画像情報()
            End If

            Return itemInt(row, col)
        End Function
        Public Function 画像item(ByVal row As Integer, ByVal col As String) As String
            If 画像情報読込済 = False Then
                Read画像情報()
            End If

            Return item(row, col)
        End Function
    End Class

End Class
