' Copies a source folder tree into a destination tree, driven by copy-setting rows in
' A設定.DatasetA1 that the form shows through BindingSource1 and ListBox1. Each run goes through
' 複写処理, which loads the current row into the form-level fields, and then through the recursive
' 複写sub, which reads those fields at every level. In mode B, files and subfolders can be renamed
' to sequence numbers, and 辞書作成 collects the old/new name pairs and writes them as a TSV file in
' each destination folder. 複写数 and 中断指示 are shared by the whole run, so they are reset before it
' starts, and an abort unwinds every recursion level and the batch loop.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Public Class formファイル複写


    '******** グローバル変数とその初期定数代入 **********


    Dim 抽出指定 As String = "*.*"
    Dim 番号書式 As String = "00"
    Dim 複写先フォルダ0 As String
    Dim 複写方式 As String
    Dim 複写条件 As String
    Dim Bファイル名を連番化する As Boolean
    Dim Bファイル番号書式 As String
    Dim B辞書名 As String
    Dim B分離記号 As String
    Dim B辞書を作成する As Boolean
    Dim B分割して辞書を作成する As Boolean
    Dim Cフォルダ名を連番化する As Boolean
    Dim Cフォルダ番号書式 As String
    Dim C辞書名 As String
    Dim C分離記号 As String
    Dim C辞書を作成する As Boolean
    Dim C分割して辞書を作成する As Boolean
    Dim 複写数 As Integer
    ''' <summary>
    ''' Set when the user chooses to abort after a copy error, then checked by every recursion level
    ''' and by the batch loop.
    ''' </summary>
    Dim 中断指示 As Boolean

    Dim サブフォルダ処理 As Boolean = True


    Private Sub formファイル複写_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' 設定visible runs after binding so the settings button matches the copy mode of the first
        ' record shown.
        BindingSource1.DataSource = A設定.DatasetA1  'Module1に定義

        設定visible()

        Button設定.Select()


    End Sub


    Private Sub formファイル複写_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Commits any pending edit on the bound row, so changes typed just before closing reach
        ' the dataset.
        BindingSource1.EndEdit()

        FormMain.openedファイル複写 = False

    End Sub

    '*****************************************************
    '*         一括複写処理
    '****************************************************

    Private Sub Button一括複写処理_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button一括複写処理.Click

        一括処理()

        System.Media.SystemSounds.Asterisk.Play()

    End Sub

    ''' <summary>
    ''' Runs every setting row whose batch checkbox is ticked, sharing one copy count and one abort
    ''' flag across all rows.
    ''' </summary>
    Public Sub 一括処理()
        複写数 = 0
        中断指示 = False
        Dim i As Integer
        With ListBox1
            ProgressBar1.Visible = True

            ProgressBar1.Maximum = .Items.Count - 1
            ProgressBar1.Visible = True

            For i = 0 To .Items.Count - 1
                ProgressBar1.Value = i
                ' Selecting the item moves the bound record, so the checkbox and text boxes read
                ' on the next lines belong to row i.
                .SelectedIndex = i  '一括処理対象のレコードを表示

                .Refresh()

                If CheckBox一括処理対象.Checked Then
                    複写処理()
                End If
                ' Set by a copy error the user chose to abort, which ends the batch at the current
                ' row.
                If 中断指示 Then Exit For

            Next
            ProgressBar1.Visible = False
        End With

    End Sub


    '*****************************************************
    '            ファイル複写処理
    '***************************************************

    Private Sub Button複写実行_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button複写実行.Click

        複写数 = 0
        中断指示 = False
        複写処理()

        System.Media.SystemSounds.Asterisk.Play()
    End Sub

    ''' <summary>
    ''' Reads the current row into the fields 複写sub depends on, so it must run before each copy,
    ''' including every row of a batch.
    ''' </summary>
    Private Sub 複写処理()


        Dim drp As System.Data.DataRow

        ' Looks up the row by primary key using the numeric value of the ID text box.
        drp = A設定.TbF.Rows.Find(Val(TextBoxID.Text))

        抽出指定 = drp.Item("抽出指定").ToString
        ' Empty settings fall back to defaults: an empty filter means every file, and an empty
        ' separator means a space.
        If 抽出指定 = "" Then 抽出指定 = "*.*"

        Bファイル名を連番化する = Nzb(drp.Item("Bファイル名を連番化する"))
        Bファイル番号書式 = drp.Item("Bファイル番号書式").ToString
        B辞書名 = drp.Item("B辞書名").ToString
        B分離記号 = drp.Item("B分離記号").ToString
        If B分離記号 = "" Then B分離記号 = " "
        B辞書を作成する = Nzb(drp.Item("B辞書を作成する"))
        B分割して辞書を作成する = Nzb(drp.Item("B分割して辞書を作成する"))

        Cフォルダ名を連番化する = Nzb(drp.Item("Cフォルダ名を連番化する"))
        Cフォルダ番号書式 = drp.Item("Cフォルダ番号書式").ToString
        C辞書名 = drp.Item("C辞書名").ToString
        C分離記号 = drp.Item("C分離記号").ToString
        If C分離記号 = "" Then C分離記号 = " "
        C辞書を作成する = Nzb(drp.Item("C辞書を作成する"))
        C分割して辞書を作成する = Nzb(drp.Item("C分割して辞書を作成する"))


        サブフォルダ処理 = CheckBoxサブフォルダ処理.Checked
        複写方式 = Mid(ComboBox複写方式.Text, 1, 1)
        複写条件 = ComboBox複写条件.Text

        複写先フォルダ0 = 絶対パス確定(TextBox先フォルダ.Text)

        ' The window title shows the setting name until the first successful copy replaces it with
        ' the running count.
        Text = TextBox名前.Text

        複写sub(絶対パス確定(TextBox元フォルダ.Text), 複写先フォルダ0)

    End Sub


    ''' <summary>
    ''' Copies one folder level, then calls itself for each subfolder with the matching destination
    ''' path, so the destination tree mirrors the source, apart from renamed folders.
    ''' </summary>
    Private Sub 複写sub(ByVal 元フォルダ As String, ByVal 先フォルダ As String)

        ' Stops the copy from descending into the top-level destination when it lies inside the
        ' source; only an exact string match is caught.
        If 元フォルダ = 複写先フォルダ0 Then Exit Sub
        If Not System.IO.Directory.Exists(元フォルダ) Then
            Exit Sub
        End If

        フォルダ作成(先フォルダ)

        Dim files() As String
        Dim dirs() As String
        Dim i As Integer

        files = System.IO.Directory.GetFiles(元フォルダ, 抽出指定)

        dirs = System.IO.Directory.GetDirectories(元フォルダ) '元フォルダ内のサブフォルダを調べる

        Dim targetCount As Integer
        If サブフォルダ処理 Then
            targetCount = files.Length + dirs.Length
        Else
            targetCount = files.Length
        End If

        ' The destination folder has already been created here, so an empty source folder still
        ' gives an empty destination folder, and the delete step below is skipped for it.
        If targetCount = 0 Then Exit Sub


        '--------- 複写処理

        Dim files複写後 As New ArrayList


        Dim ファイル辞書 As New 辞書作成(先フォルダ, B辞書を作成する, B辞書名, B分割して辞書を作成する, B分離記号)

        Dim ファイル番号 As Integer = 1
        Dim filechk As Boolean
        For i = 0 To files.Length - 1

            Dim oldName As String = files(i)

            ' Hidden files are neither copied nor numbered, and they stay out of files複写後.
            If (File.GetAttributes(files(i)) And System.IO.FileAttributes.Hidden) <> System.IO.FileAttributes.Hidden Then

                Dim oldFile As String = System.IO.Path.GetFileName(oldName)

                Dim newFile As String

                If 複写方式 = "B" AndAlso Bファイル名を連番化する Then
                    ' Example: with format "000", the third visible file "photo.jpg" becomes
                    ' "003.jpg", and the dictionary records ("photo", "003.jpg").
                    newFile = ファイル番号.ToString(Bファイル番号書式) & _
                    System.IO.Path.GetExtension(oldFile)

                    ファイル辞書.add(System.IO.Path.GetFileNameWithoutExtension(oldFile), newFile)
                Else
                    newFile = oldFile
                End If

                ' Recorded before the date check, so a file skipped as unchanged still counts as
                ' present and the delete step keeps it.
                files複写後.Add(newFile)

                Dim newName As String
                newName = System.IO.Path.Combine(先フォルダ, newFile)

                filechk = True

                If 複写条件 = "同名で同更新日の既存ファイルは更新しない" Then
                    If IO.File.Exists(newName) Then
                        Dim lastDate As Date = IO.File.GetLastWriteTime(newName)
                        Dim sourceDate As Date = IO.File.GetLastWriteTime(oldName)
                        ' Needs an exact match of last-write times; File.Copy carries the source's
                        ' time over, so a file copied once matches on the next run.
                        If lastDate = sourceDate Then
                            filechk = False
                        End If
                    End If
                End If

                If filechk Then
                    Try
                        System.IO.File.Copy(oldName, newName, True)
                        複写数 += 1
                        ' The count grows across folders and, in a batch, across settings, because
                        ' it is reset only by the callers.
                        Me.Text = 複写数 & " files Copyed"

                    Catch ex As Exception
                        ' Yes stops the whole copy: this folder's dictionaries, deletion and
                        ' subfolders are skipped, and so are the callers' next folders and settings.
                        If MessageBox.Show(newName & vbCrLf & ex.Message & vbCrLf & "中断しますか？", _
                                           "FileCopy Error", MessageBoxButtons.YesNo, _
                                           MessageBoxIcon.Error, _
                                           MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                            中断指示 = True
                            Exit Sub
                        End If

                    End Try
                End If


                ファイル番号 = ファイル番号 + 1
            End If

        Next


        '削除指定処理

        Select Case ComboBox削除指定.Text

            ' Any file in this destination folder whose name is not among this level's copied
            ' names goes to the recycle bin; subfolders are not touched.
            Case "複写元フォルダに無いファイルは削除"
                Dim files削除 As String() = IO.Directory.GetFiles(先フォルダ)
                Dim j As Integer

                For j = 0 To files削除.Length - 1
                    files削除(j) = System.IO.Path.GetFileName(files削除(j))
                Next

                For Each f As Object In files複写後
                    ' Each name found is blanked, so whatever stays non-blank has no counterpart
                    ' in the source.
                    Dim x As Integer = Array.IndexOf(files削除, f)
                    If x >= 0 Then
                        files削除(x) = ""
                    End If
                Next

                For Each 削除対象 As String In files削除
                    If 削除対象 <> "" Then

                        Try
                            My.Computer.FileSystem.DeleteFile(System.IO.Path.Combine(先フォルダ, 削除対象), _
                            UIOption.OnlyErrorDialogs, RecycleOption.SendToRecycleBin)
                        Catch ex As Exception
                            ' A failed delete is reported and the loop goes on with the next file.
                            MessageBox.Show(ex.Message, "Delete Err", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    End If
                Next

            Case Else

        End Select

        ' Written after the delete step, which would otherwise remove it as a file the source lacks.
        If 複写方式 = "B" And Bファイル名を連番化する Then
            ファイル辞書.作成()
        End If

        ' Each folder level gets its own folder dictionary, written into that level's destination
        ' folder.
        Dim フォルダ辞書 As New 辞書作成(先フォルダ, C辞書を作成する, C辞書名, C分割して辞書を作成する, C分離記号)

        ファイル番号 = 1

        If サブフォルダ処理 Then

            '--------------------------------------
            '   サブフォルダの処理

            For i = 1 To dirs.Length

                Dim str As String = dirs(i - 1)
                Dim oldName As String = IO.Path.GetFileName(str)
                Dim newName As String = oldName


                If 複写方式 = "B" And Cフォルダ名を連番化する Then
                    ' Example: with format "00", the third subfolder becomes "03"; hidden
                    ' subfolders are numbered too, because dirs is not filtered.
                    newName = Format(ファイル番号, Cフォルダ番号書式)

                    フォルダ辞書.add(oldName, newName)

                End If

                Dim path新 As String = System.IO.Path.Combine(先フォルダ, newName)

                '-------------- サブフォルダの再帰処理
                複写sub(str, path新)
                ' An abort returns before the folder dictionary below is written.
                If 中断指示 Then Exit Sub

                ファイル番号 = ファイル番号 + 1
            Next
        End If


        ' Written only after every subfolder has been processed, so it lists all of this level's
        ' renames.
        If 複写方式 = "B" And Cフォルダ名を連番化する Then
            フォルダ辞書.作成()
        End If


    End Sub


    '*********************************************
    '　　　フォルダの作成
    '********************************************

    Private Sub フォルダ作成(ByVal フォルダ As String)
        ' A creation failure is only shown; the caller carries on, and copies into the missing
        ' folder then fail one by one.
        Try
            '存在しない時は作成する
            If Not System.IO.Directory.Exists(フォルダ) Then
                System.IO.Directory.CreateDirectory(フォルダ)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '**************************************************************
    '           ファイル複写処理の　 設定
    '**************************************************************


    Private Sub Button参照1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参照1.Click
        フォルダ参照(FolderBrowserDialog1, TextBox元フォルダ, "処理対象の")
    End Sub

    Private Sub Button参照2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参照2.Click
        フォルダ参照(FolderBrowserDialog1, TextBox先フォルダ, "複写先の")
    End Sub

    Private Sub Button画像フォルダ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button画像フォルダ.Click
        ProcesStartZ(TextBox元フォルダ.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ProcesStartZ(TextBox先フォルダ.Text)
    End Sub


    Private Sub Button追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button追加.Click
        A設定.Fadd("新規複写設定")

    End Sub

    Private Sub Button設定削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button設定削除.Click

        Dim i As Integer = ListBox1.SelectedIndex
        ' Index 0 and no selection (-1) are both refused, so the first setting can never be
        ' removed here.
        If i > 0 Then
            A設定.Fdel(i)
        End If
    End Sub

    Private Sub TextBox元フォルダ_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox元フォルダ.DragDrop
        DragDropSub(TextBox元フォルダ, e)
    End Sub

    Private Sub TextBox元フォルダ_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox元フォルダ.DragEnter
        DragDropEffectSet(e)
    End Sub

    Private Sub TextBox先フォルダ_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox先フォルダ.DragDrop
        DragDropSub(TextBox先フォルダ, e)
    End Sub

    Private Sub TextBox先フォルダ_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox先フォルダ.DragEnter
        DragDropEffectSet(e)
    End Sub

    Private Sub Button設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button設定.Click

        Dim strFilter As String
        ' Uses the mode last read by 設定visible or 複写処理; mode A has no settings dialog, and its
        ' button is hidden.
        Select Case 複写方式

            Case "B"
                Dim dlg As New Formファイル複写設定B
                dlg.BindingSource1.DataSource = A設定.DatasetA1
                dlg.BindingSource2.DataSource = A設定.DatasetA1

                ' Both binding sources are narrowed to the current row, so the dialog edits only
                ' this setting.
                strFilter = "ID=" & Val(TextBoxID.Text)


                dlg.BindingSource1.Filter = strFilter
                dlg.BindingSource2.Filter = strFilter

                dlg.ShowDialog()

            Case "C"
                Dim dlg As New Formファイル複写設定D
                dlg.F複写BindingSource.DataSource = A設定.DatasetA1

                strFilter = "ID=" & Val(TextBoxID.Text)


                dlg.F複写BindingSource.Filter = strFilter

                dlg.ShowDialog()
        End Select

        Me.Refresh()

    End Sub

    Private Sub ComboBox複写方式_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox複写方式.SelectedIndexChanged

        設定visible()

    End Sub
    ''' <summary>
    ''' Refreshes 複写方式 from the combo box and shows the settings button for every mode except A.
    ''' </summary>
    Public Sub 設定visible()

        複写方式 = Mid(ComboBox複写方式.Text, 1, 1)
        Select Case 複写方式

            Case "A"
                Button設定.Visible = False
            Case Else
                Button設定.Visible = True
        End Select

    End Sub
    

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Collects old/new name pairs during one folder level and, when asked, writes them as a
    ''' tab-separated file into that folder.
    ''' </summary>
    Public Class 辞書作成
        Dim oldNames As New ArrayList
        Dim newNames As New ArrayList

        Dim 辞書を作成する As Boolean
        Dim 辞書名 As String
        Dim 分割して辞書を作成する As Boolean
        Dim 分離記号 As String

        Dim 作成フォルダ As String

        Sub New(ByVal i作成フォルダ As String, ByVal i辞書を作成する As Boolean, ByVal i辞書名 As String, _
                ByVal i分割して辞書を作成する As Boolean, ByVal i分離記号 As String)
            辞書を作成する = i辞書を作成する
            辞書名 = i辞書名
            分割して辞書を作成する = i分割して辞書を作成する
            分離記号 = i分離記号
            作成フォルダ = i作成フォルダ
        End Sub

        Sub add(ByVal oldName As String, ByVal newName As String)


            ' The two lists stay index-aligned; 作成 pairs entry i of one with entry i of the other.
            oldNames.Add(oldName)
            newNames.Add(newName)

            '変換元　変換先

        End Sub

        Sub 作成()

            ' Pairs are collected either way, but the file is written only when the setting asks
            ' for it.
            If 辞書を作成する = False Then Exit Sub

            Dim sb As New System.Text.StringBuilder
            Dim oldText As String
            Dim newText As String

            Dim i As Integer

            For i = 0 To oldNames.Count - 1

                ' add receives file names without their extension and folder names as they are.
                oldText = CStr(oldNames(i))
                If 分割して辞書を作成する Then
                    ' Splitting turns each separator in the old name into a tab, so the parts
                    ' become extra columns.
                    oldText = oldText.Replace(分離記号, vbTab)
                End If

                newText = IO.Path.GetFileNameWithoutExtension( _
                    CStr(newNames(i)))


                If newText <> "" And oldText <> "" Then
                    ' Each line is the new name without its extension, a tab, then the old name;
                    ' pairs with an empty side are dropped.
                    sb.Append(newText & vbTab & oldText & vbCrLf)
                End If

            Next


            Dim wkfile As String
            wkfile = IO.Path.Combine(作成フォルダ, 辞書名 & ".tsv")


            ' With no lines, nothing is written and any earlier dictionary file keeps its
            ' contents.
            If sb.Length > 0 Then
                TextWrite(wkfile, sb.ToString, Module1.辞書文字種別)

            End If

        End Sub


    End Class

    ''' <summary>
    ''' Holds a lookup table loaded from a tab-separated dictionary file, mapping one chosen column
    ''' to another.
    ''' </summary>
    Public Class D名前変更


        '----------------------------------
        '  辞書クラス

        Public 辞書ファイル As String


        ''' <summary>
        ''' Zero-based column indexes into each tab-split line.
        ''' </summary>
        Public 対象指定列 As Integer
        Public 置換指定列 As Integer

        Dim 辞書 As New Hashtable

        Private Sub csv読み込み()

            Dim strTxt As String

            ' Read with the same encoding 辞書作成 uses when writing, so files made by this form read
            ' back consistently.
            strTxt = TextRead(辞書ファイル, 辞書文字種別)
            Dim aryLine As String() = Split(strTxt, vbCrLf)
            Dim strLine As String
            Dim aryData As String()
            Dim KazuKaiki As Integer

            For Each strLine In aryLine
                ' Limit -1 keeps every field, so empty cells keep their column positions.
                aryData = Split(strLine, vbTab, -1)

                ' KazuKaiki is the last column index; a line is used only when both chosen columns
                ' exist, so short lines such as a trailing empty one are skipped.
                KazuKaiki = aryData.Length - 1
                If KazuKaiki >= 対象指定列 AndAlso KazuKaiki >= 置換指定列 Then
                    辞書.Add(aryData(対象指定列), aryData(置換指定列))
                End If
            Next

        End Sub
    End Class

  
End Class
