' Turns a folder of images into processed copies in an output folder, optionally stamping a
' semi-transparent watermark bitmap onto each one, optionally scaling it to fit a size frame, and
' saving it in the chosen output format with the source file's last-write time. A run starts in
' 実行処理, which copies the current control values into the form's fields and validates them. It then
' hands off to フォルダ単位処理, which walks the files and, optionally, the subfolders, and calls 縮小画像作成
' for each image it keeps. Those methods read only the fields, so 実行処理 must fill them first. 一括作成
' repeats the run for each saved settings entry in ListBox1. Cログ gathers errors and a
' created-image count; it is cleared before a run and reported after it.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text

Public Class Form縮小画像作成
    ''' <summary>
    ''' Any non-empty value, not only "C", makes the Shown handler run once and then close the form.
    ''' </summary>
    Public 実行種別 As String = "" '"C":呼び出し元が実行指示し終了する
    Private MarkFilePath As String
    Private setrow As DataRow
    ''' <summary>
    ''' Loaded in 実行処理 only when watermarking is on, read by 縮小画像作成 for each file, and disposed when
    ''' the run ends or fails validation.
    ''' </summary>
    Private btmMK As Bitmap

    '設定まわり
    Private 透かしマーク指示 As Boolean
    ''' <summary>
    ''' Fraction from 0 to 1 taken from a percent control; it becomes the alpha multiplier of the
    ''' watermark's color matrix.
    ''' </summary>
    Private 表示率 As Single
    ''' <summary>
    ''' Both position ratios run from 0 to 1 across the space left over after the mark: 0 puts the
    ''' mark on the left or top edge, 1 on the right or bottom edge.
    ''' </summary>
    Private マーク位置率横 As Single
    Private マーク位置率縦 As Single
    ''' <summary>
    ''' Percent of the reference length chosen by 縮小枠型 that the watermark's longer side should span.
    ''' </summary>
    Private マークサイズ率 As Single
    Private jpg品質 As Integer
    Private 縮小指示 As Boolean
    Private Exif複写 As Boolean
    Private 縮小枠 As Integer
    ''' <summary>
    ''' 実行中 makes the Closing handler intercept a close; 中断指示 is polled between files and folders to
    ''' stop the loops.
    ''' </summary>
    Private 実行中 As Boolean
    Private 中断指示 As Boolean
    Private 補完方法 As String
    Private 縮小枠型 As String
    Private 拡大はしない As Boolean = True
    Private 画像種別 As String


    Private 生成フォルダ As String
    Private LOG As New Cログ

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Both binding sources share one dataset. The saved window size is clamped to MinimumSize,
    ''' e.g. a saved 300x200 with a 500x400 minimum restores as 500x400.
    ''' </summary>
    Private Sub Form縮小画像作成_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BindingSource1.DataSource = A設定.DatasetA1
        BindingSource2.DataSource = A設定.DatasetA1
        Dim s As Size = My.Settings.画像作成windowSize
        s.Width = Math.Max(s.Width, Me.MinimumSize.Width)
        s.Height = Math.Max(s.Height, Me.MinimumSize.Height)
        Me.Size = s
    End Sub

    Private Sub Form縮小画像作成_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        '呼び元から実行指示でスタートしたら実行したら終了
        If 実行種別 <> "" Then
            実行処理()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' While a run is active the close is always cancelled, even after Yes; Yes only raises the
    ''' abort flag, which the loop sees at its next check, so the user has to close again once it
    ''' stops.
    ''' </summary>
    Private Sub Form縮小画像作成_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        If 実行中 Then
            Dim r As MsgBoxResult = MsgBox("実行中です。処理を中断しますか", MsgBoxStyle.YesNo, "終了確認")
            If r = MsgBoxResult.Yes Then
                中断指示 = True
            End If
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Commits pending binding edits so setting changes made in the controls reach the dataset, and
    ''' clears the main form's open flag.
    ''' </summary>
    Private Sub 縮小画像作成_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Settings.画像作成windowSize = Me.Size
        Me.BindingSource1.EndEdit()
        Me.BindingSource2.EndEdit()
        FormMain.opened画像複写 = False
    End Sub
#End Region
    Private Sub Button一括作成_Click(sender As System.Object, e As System.EventArgs) Handles Button一括実行.Click
        一括作成()
    End Sub

    ''' <summary>
    ''' Selecting each entry in turn makes the bound controls show that entry before 実行処理 reads
    ''' them, including the per-entry batch checkbox.
    ''' </summary>
    Public Sub 一括作成()
        LOG.clear()
        With ListBox1
            For i As Integer = 0 To .Items.Count - 1
                .SelectedIndex = i
                If CheckBox一括処理対象.Checked Then
                    実行処理()
                End If
                ' 警告 also sets 中断指示, so a validation failure in one entry ends the whole batch,
                ' not just that entry.
                If 中断指示 Then Exit For
            Next
        End With
        Me.Text = LOG.output()
    End Sub

    Private Sub Button実行_Click(sender As System.Object, e As System.EventArgs) Handles Button実行.Click
        LOG.clear()
        実行処理()
        Me.Text = LOG.output()
    End Sub

    ''' <summary>
    ''' Percent controls are scaled by 0.01, e.g. an opacity setting of 60 gives 表示率 = 0.6.
    ''' </summary>
    Public Sub 実行処理()
        透かしマーク指示 = Me.CheckBox透かしマーク指示.Checked
        表示率 = NumericUpDown表示率.Value * 0.01
        マーク位置率横 = Numericマーク位置横.Value * 0.01
        マーク位置率縦 = Numericマーク位置縦.Value * 0.01
        jpg品質 = jpg画像品質.Value
        画像種別 = ComboBox出力画像種別.Text

        MarkFilePath = 絶対パス確定(Nzs(TextBoxMarkFile.Text))

        縮小指示 = Me.CheckBox縮小指示.Checked
        縮小枠 = Val(TextBox縮小枠.Text)
        マークサイズ率 = Val(Me.TextBoxマークサイズ率.Text)
        補完方法 = ComboBox補完方法.Text
        Exif複写 = CheckBoxExif複写.Checked
        縮小枠型 = ComboBox縮小枠型.Text
        拡大はしない = (ComboBox拡大指定.Text <> "拡大もする")

        If 縮小指示 And 縮小枠 <= 0 Then
            TextBox縮小枠.Select()
            警告("縮小枠を指定してください")
            Exit Sub
        End If
        If 透かしマーク指示 AndAlso MarkFilePath = "" Then
            TextBoxMarkFile.Select()
            警告("透かしマーク画像ファイルを指定してください")
            Exit Sub
        End If

        If TextBoxReadfolder.Text = "" Then
            警告("処理対象フォルダを指定して下さい")
            Exit Sub
        End If
        Dim Readfolder As String = 絶対パス確定(TextBoxReadfolder.Text)
        If Not Directory.Exists(Readfolder) Then
            TextBoxReadfolder.Select()
            警告("処理対象フォルダがありません")
            Exit Sub
        End If
        生成フォルダ = 絶対パス確定(TextBoxWriteFolder.Text)

        If 透かしマーク指示 Then
            If マークサイズ率 <= 0 Then
                TextBoxマークサイズ率.Select()
                警告("透かし表示サイズ率を正しく入力してください")
                Exit Sub
            End If
            Try
                btmMK = New Bitmap(MarkFilePath)
            Catch ex As Exception
                TextBoxMarkFile.Select()
                警告("透かしマーク画像ファイル指定が変です")
                Exit Sub
            End Try
        End If


        ' Both paths are absolute by now, so this string comparison catches the same folder typed
        ' in relative and absolute forms; the mark bitmap loaded above is released before leaving.
        If Readfolder = 生成フォルダ Then
            If 透かしマーク指示 Then btmMK.Dispose()
            警告("処理対象フォルダと生成フォルダが同じです。")
            Exit Sub
        End If


        Button実行.Visible = False
        Me.実行中 = True
        中断指示 = False

        ' All controls stay disabled during the run; input is still processed by the DoEvents
        ' calls in フォルダ単位処理, which lets the Closing handler ask to abort.
        For Each c As Control In Me.Controls
            c.Enabled = False
        Next
        ProgressBar1.Visible = True
        フォルダ単位処理(Readfolder, 生成フォルダ)
        If 透かしマーク指示 Then
            btmMK.Dispose()
        End If
        Me.実行中 = False
        ProgressBar1.Visible = False
        Me.Text = "終了しました"
        Me.Enabled = True
        Button実行.Visible = True
        For Each c As Control In Me.Controls
            c.Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' Besides showing the message, this sets 中断指示, which both ends the current run and breaks out
    ''' of a batch.
    ''' </summary>
    Private Sub 警告(msg)
        中断指示 = True
        MessageBox.Show(msg, "入力値異常", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Recursive. The guard on the next line skips an output folder nested in the source: with
    ''' 生成フォルダ = source\out and subfolders on, recursion reaches source\out and returns at once.
    ''' </summary>
    Private Sub フォルダ単位処理(処理対象フォルダ As String, WriteDir As String)
        If 処理対象フォルダ = 生成フォルダ Then Exit Sub
        If Not Directory.Exists(WriteDir) Then
            ' If the output folder can't be created, that folder's files and subfolders are
            ' skipped without a message from this method.
            If Not CreateDirectory(WriteDir) Then Exit Sub
        End If

        ' Only the folder's own files are listed here; the progress bar is reset for each folder,
        ' so it shows progress within the current folder.
        Dim ファイルlist() As String = Directory.GetFiles(処理対象フォルダ)
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = ファイルlist.Length
        Dim 処理ファイル As String
        Dim ExtS As String
        For Each 処理ファイル In ファイルlist
            ProgressBar1.Value += 1
            Application.DoEvents()
            If 中断指示 Then Exit For
            ExtS = IO.Path.GetExtension(処理ファイル)
            ' Mid drops the leading dot, and aliases are mapped to one name, e.g. ".JPEG" becomes
            ' "jpeg" and then "jpg".
            ExtS = Mid(ExtS, 2)
            ExtS = ExtS.ToLower
            Select Case ExtS
                Case "jpeg", "jpe", "jpif"
                    ExtS = "jpg"
                Case "tiff"
                    ExtS = "tif"
            End Select
            Select Case ExtS
                ' Files with other extensions are skipped without being logged.
                Case "jpg", "gif", "bmp", "tif", "png", "wmf", "ico", "emf"
                Case Else
                    Continue For
            End Select
            Dim ファイル名 As String
            ' The name is kept when the types match, otherwise the extension is replaced: with
            ' output type "png", photo.jpeg becomes photo.png; with "jpg", photo.jpeg keeps its
            ' name because "jpeg" was mapped to "jpg".
            If 画像種別 = ExtS Then
                ファイル名 = IO.Path.GetFileName(処理ファイル)
            Else
                ファイル名 = IO.Path.GetFileNameWithoutExtension(処理ファイル) & "." & 画像種別
            End If

            Dim 生成ファイル As String = IO.Path.Combine(WriteDir, ファイル名)

            Dim 処理すべき As Boolean = True
            Dim 更新日元 As Date = File.GetLastWriteTime(処理ファイル)
            ' Any other option text always overwrites an existing output file.
            Select Case ComboBox既存時.Text
                Case "スキップ"
                    If File.Exists(生成ファイル) Then
                        処理すべき = False
                    End If
                Case "新画像更新"
                    If File.Exists(生成ファイル) Then
                        Dim f As Date = File.GetLastWriteTime(生成ファイル)
                        ' An output at least as new as its source is skipped. Outputs are stamped
                        ' with the source time after writing, so an unchanged source gives equal
                        ' times and is skipped on the next run.
                        If f >= 更新日元 Then
                            処理すべき = False
                        End If
                    End If
            End Select
            If 処理すべき Then
                縮小画像作成(処理ファイル, 生成ファイル)
                '更新日設定
                If File.Exists(生成ファイル) Then File.SetLastWriteTime(生成ファイル, 更新日元)
            End If
        Next
        If CheckBoxサブフォルダも処理.Checked Then
            ' Each subfolder is mirrored under the output folder by name, e.g. source\a is written
            ' to out\a.
            For Each s As String In Directory.GetDirectories(処理対象フォルダ)
                Application.DoEvents()
                If 中断指示 Then Exit For
                フォルダ単位処理(s, Path.Combine(WriteDir, Path.GetFileName(s)))
            Next
        End If
    End Sub

    Private Sub 縮小画像作成(btmPath As String, MakeFilePath As String)
        'オリジナルの画像オブジェクト作成
        Dim srcBtm As Bitmap
        ' An unreadable image is logged as an error and is not counted as created.
        Try
            srcBtm = New Bitmap(btmPath)
        Catch ex As Exception
            LOG.ErrMsg("異常画像:" & btmPath)
            Exit Sub
        End Try

        Dim sx, sy As Integer
        Dim mは, nは As Integer
        sx = srcBtm.Width
        sy = srcBtm.Height

        '縮小率の計算　枠内に収まるようにする
        Dim factor As Double = 縮小率計算(sx, sy, 120)
        Dim sme As Image = srcBtm.GetThumbnailImage(sx * factor, sy * factor, Nothing, System.IntPtr.Zero)
        ' The old preview is disposed only after the PictureBox has the new one, so the control
        ' never holds a disposed image.
        Dim 前表示 As Image = PictureBox2.Image
        PictureBox2.Image = sme
        If 前表示 IsNot Nothing Then 前表示.Dispose()
        PictureBox2.Refresh()
        Me.Text = MakeFilePath

        Dim jtck As ColorMatrix
        '画像にマークする時
        If 透かしマーク指示 Then
            ' Identity matrix except that alpha is multiplied by 表示率, so the mark is drawn at that
            ' opacity and its colors are unchanged.
            jtck = New ColorMatrix
            jtck.Matrix00 = 1
            jtck.Matrix11 = 1
            jtck.Matrix22 = 1
            jtck.Matrix33 = 表示率    '不透明表示
            jtck.Matrix44 = 1
            Dim ij As New ImageAttributes
            ij.SetColorMatrix(jtck)
            'マークする画像の描画対象を取得
            Dim MK画像draw As Graphics
            Dim sx_mk, sy_mk, px_mk, py_mk As Integer
            Dim 短辺 As Integer
            Try
                ' The mark is drawn onto the source bitmap itself, so both the unscaled save and
                ' the resized copy include it.
                MK画像draw = Graphics.FromImage(srcBtm)
                px_mk = btmMK.Width
                py_mk = btmMK.Height

                If マークサイズ率 = 0 Then
                    sx_mk = px_mk
                    sy_mk = py_mk
                Else
                    ' Reference length: for a 4000x3000 image, 横幅指定 gives 4000, 縦幅指定 3000, 対角線長
                    ' 5000, and any other text the longer side, 4000.
                    Select Case 縮小枠型
                        Case "横幅指定"
                            短辺 = sx
                        Case "縦幅指定"
                            短辺 = sy
                        Case "対角線長"
                            短辺 = Math.Sqrt(sx * sx + sy * sy)
                        Case Else
                            短辺 = Math.Max(sx, sy)
                    End Select

                    'サイズ調整
                    Dim f As Single = 短辺 * マークサイズ率 * 0.01 / Math.Max(px_mk, py_mk)
                    sx_mk = px_mk * f
                    sy_mk = py_mk * f
                End If
                'マーク位置の決定
                mは = (sx - sx_mk) * マーク位置率横
                nは = (sy - sy_mk) * マーク位置率縦
                MK画像draw.InterpolationMode = get補完種別()

                MK画像draw.DrawImage(btmMK, New Rectangle(mは, nは, sx_mk, sy_mk), 0, 0, px_mk, py_mk, GraphicsUnit.Pixel, ij)
                MK画像draw.Dispose()
            Catch ex As Exception
                ' If marking fails, the error is logged and the image is still resized and saved,
                ' without the mark.
                LOG.ErrMsg("マーク失敗:" & btmPath)
            End Try
        End If
        'サイズ調整　縮小時

        If 縮小指示 Then
            ' The factor is computed from the original size, e.g. frame 800 with the longer-side
            ' rule on 4000x3000 gives 0.2.
            mは = sx : nは = sy
            factor = 縮小率計算(mは, nは, 縮小枠)
        Else
            factor = 1.0
        End If

        Dim newBtm As Bitmap
        ' At factor 1 no second bitmap is made and the marked source is saved directly.
        If factor <> 1 Then
            ' Assigning to Integer rounds to whole pixels, e.g. 4000x3000 times 0.2 gives 800x600.
            mは = mは * factor
            nは = nは * factor
            newBtm = New Bitmap(mは, nは)
            Dim SK画像draw As Graphics = Graphics.FromImage(newBtm)
            SK画像draw.InterpolationMode = get補完種別()
            'サイズ調整時　描画
            SK画像draw.DrawImage(srcBtm, 0, 0, mは, nは)
            SK画像draw.Dispose()
        Else
            newBtm = Nothing
        End If

        If 画像種別 = "jpg" Then
            '画質低下率設定
            Dim eps As New EncoderParameters(1)
            Dim ep As New EncoderParameter(Imaging.Encoder.Quality, jpg品質)
            eps.Param(0) = ep
            Dim ic As ImageCodecInfo
            '.jpg用の描画クラスを指定 
            For Each ic In ImageCodecInfo.GetImageEncoders()
                If ic.MimeType = "image/jpeg" Then
                    If factor = 1 Then
                        srcBtm.Save(MakeFilePath, ic, eps)
                    Else
                        ' Property items are copied only in the resized branch, since only that
                        ' branch saves a newly created bitmap.
                        If Exif複写 Then '縮小時exif保存
                            Dim p As PropertyItem
                            For i As Integer = 0 To srcBtm.PropertyItems.Length - 1
                                p = srcBtm.PropertyItems(i)
                                newBtm.SetPropertyItem(p)
                            Next
                        End If
                        newBtm.Save(MakeFilePath, ic, eps)
                    End If

                    Exit For
                End If
            Next
        Else
            ' Only bmp, gif, tif and png are written on this branch; with any other output type,
            ' nothing is saved.
            Dim 描画クラス As ImageFormat
            Select Case 画像種別
                Case "bmp"
                    描画クラス = ImageFormat.Bmp
                Case "gif"
                    描画クラス = ImageFormat.Gif
                Case "tif"
                    描画クラス = ImageFormat.Tiff
                Case "png"
                    描画クラス = ImageFormat.Png
                Case Else
                    描画クラス = Nothing
            End Select
            If Not IsNothing(描画クラス) Then
                If factor = 1 Then
                    srcBtm.Save(MakeFilePath, 描画クラス)
                Else
                    newBtm.Save(MakeFilePath, 描画クラス)
                End If
            End If
        End If
        srcBtm.Dispose()
        If factor <> 1 Then newBtm.Dispose()
        ' Counted after the save step whichever branch ran.
        LOG.count()
    End Sub

    ''' <summary>
    ''' Unmatched text leaves the function without a Return, which yields the enum's zero value,
    ''' InterpolationMode.Default.
    ''' </summary>
    Private Function get補完種別() As InterpolationMode
        Select Case 補完方法
            Case "低品質補間"
                Return InterpolationMode.Low
            Case "最近傍補間"
                Return InterpolationMode.NearestNeighbor
            Case "Default"
                Return InterpolationMode.Default
            Case "Bilinear"
                Return InterpolationMode.Bilinear
            Case "Bicubic"
                Return InterpolationMode.Bicubic
            Case "高品質Bilinear"
                Return InterpolationMode.HighQualityBilinear
            Case "高品質Bicubic"
                Return InterpolationMode.HighQualityBicubic
            Case "高品質補間"
                Return InterpolationMode.High
        End Select

    End Function
    ''' <summary>
    ''' Examples: 横幅指定 with frame 800 on width 4000 gives 0.2; 対角線長 with frame 500 on 300x400 gives
    ''' sqrt(250000 / 250000) = 1. When enlarging is off, any result above 1 is capped at 1.
    ''' </summary>
    Private Function 縮小率計算(x As Integer, y As Integer, 枠幅 As Integer) As Double
        Dim F As Double

        Select Case 縮小枠型
            Case "横幅指定"
                F = 枠幅 / x
            Case "縦幅指定"
                F = 枠幅 / y
            Case "対角線長"
                F = Math.Sqrt(枠幅 * 枠幅 / (x * x + y * y))
            Case Else
                F = 枠幅 / Math.Max(x, y)
        End Select
        If 拡大はしない Then
            F = Math.Min(1, F)
        End If
        Return F
    End Function

    Private Sub ButtonReadFolder_Click(sender As Object, e As EventArgs) Handles ButtonReadFolder.Click
        フォルダ参照(FolderBrowserDialog1, TextBoxReadfolder, "処理対象の画像")
    End Sub

    Private Sub ButtonWriteFolder_Click(sender As Object, e As EventArgs) Handles ButtonWriteFolder.Click
        フォルダ参照(FolderBrowserDialog1, TextBoxWriteFolder, "生成する")
    End Sub

    Private Sub ButtonMarkFile_Click(sender As Object, e As EventArgs) Handles ButtonMarkFile.Click
        ファイル参照(OpenFileDialog1, TextBoxMarkFile, "透かし画像", "GIF,PNGファイル(*.gif;*.png)|*.gif;*.png|All(*.*)|*.*")
    End Sub

    ''' <summary>
    ''' Maps DBNull to an empty string and returns anything else unchanged.
    ''' </summary>
    Private Function Nzs(a) As String
        If IsDBNull(a) Then
            Return ""
        Else
            Return a
        End If
    End Function

    ''' <summary>
    ''' DBNull becomes 100; NzTrue below maps DBNull to -1, the integer value of True in Visual
    ''' Basic.
    ''' </summary>
    Private Function Nz100(a) As Integer
        If IsDBNull(a) Then
            Return 100
        Else
            Return CInt(a)
        End If
    End Function

    Private Function NzTrue(a) As Integer
        If IsDBNull(a) Then
            Return -1
        Else
            Return CInt(a)
        End If
    End Function

    Private Sub CheckBox縮小指示_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox縮小指示.CheckedChanged
        Visible設定()
    End Sub


    Private Sub ComboBox出力画像種別_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox出力画像種別.SelectedIndexChanged
        Visible設定()
    End Sub

    Private Sub CheckBox透かしマーク指示_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox透かしマーク指示.CheckedChanged
        Visible設定()
    End Sub

    ''' <summary>
    ''' Shows only the controls that apply: JPEG quality for jpg output, the mark controls when
    ''' watermarking, and the frame controls when shrinking.
    ''' </summary>
    Private Sub Visible設定()
        Dim jpg選択 As Boolean = LCase(ComboBox出力画像種別.Text) = "jpg"
        jpg画像品質.Visible = jpg選択
        Labeljpg画像品質.Visible = jpg選択
        Dim Mark選択 As Boolean = Me.CheckBox透かしマーク指示.Checked
        Label透かしマーク位置.Visible = Mark選択
        ComboBox位置.Visible = Mark選択
        Label透かし表示度.Visible = Mark選択
        LabelPs.Visible = Mark選択
        Label透かし表示サイズ率.Visible = Mark選択
        NumericUpDown表示率.Visible = Mark選択
        TextBoxマークサイズ率.Visible = Mark選択
        Label7Ps.Visible = Mark選択
        Button透かし画像ファイル.Visible = Mark選択
        TextBoxMarkFile.Visible = Mark選択
        ButtonMarkFile.Visible = Mark選択
        Labelマーク位置横.Visible = Mark選択
        Labelマーク位置縦.Visible = Mark選択
        Labelマーク位置縦ps.Visible = Mark選択
        Numericマーク位置横.Visible = Mark選択
        Numericマーク位置縦.Visible = Mark選択

        Dim 縮小 As Boolean = Me.CheckBox縮小指示.Checked
        TextBox縮小枠.Visible = 縮小
        Labelピクセル.Visible = 縮小
        ComboBox拡大指定.Visible = 縮小
        ' Interpolation and frame type also matter for watermarking, because the frame type picks
        ' the mark's reference length and the mark is drawn with the chosen interpolation.
        ComboBox補完方法.Visible = 縮小 Or Mark選択
        ComboBox縮小枠型.Visible = 縮小 Or Mark選択
        ' Exif copying shows only for jpg output with shrinking, the only path that copies
        ' property items.
        CheckBoxExif複写.Visible = jpg選択 And 縮小

    End Sub

#Region "D&D"
    Private Sub TextBoxReadfolder_DragDrop(sender As Object, e As Windows.Forms.DragEventArgs) Handles TextBoxReadfolder.DragDrop
        DragDropSub(TextBoxReadfolder, e)
    End Sub

    Private Sub TextBoxReadfolder_DragEnter(sender As Object, e As Windows.Forms.DragEventArgs) Handles TextBoxReadfolder.DragEnter
        DragDropEffectSet(e)
    End Sub

    Private Sub TextBoxMarkFile_DragDrop(sender As Object, e As Windows.Forms.DragEventArgs) Handles TextBoxMarkFile.DragDrop
        DragDropSub(TextBoxMarkFile, e)
    End Sub

    Private Sub TextBoxMarkFile_DragEnter(sender As Object, e As Windows.Forms.DragEventArgs) Handles TextBoxMarkFile.DragEnter
        DragDropEffectSet(e)
    End Sub

    Private Sub TextBoxWriteFolder_DragDrop(sender As Object, e As Windows.Forms.DragEventArgs) Handles TextBoxWriteFolder.DragDrop
        DragDropSub(TextBoxWriteFolder, e)
    End Sub

    Private Sub TextBoxWriteFolder_DragEnter(sender As Object, e As Windows.Forms.DragEventArgs) Handles TextBoxWriteFolder.DragEnter
        DragDropEffectSet(e)
    End Sub

#End Region


    Private Sub Button画像生成フォルダ_Click(sender As Object, e As EventArgs) Handles Button画像生成フォルダ.Click
        ProcesStartZ(TextBoxWriteFolder.Text)
    End Sub

    Private Sub Button透かし画像ファイル_Click(sender As Object, e As EventArgs) Handles Button透かし画像ファイル.Click
        ProcesStartZ(TextBoxMarkFile.Text)
    End Sub

    Private Sub Button処理対象画像フォルダ_Click(sender As Object, e As EventArgs) Handles Button処理対象画像フォルダ.Click
        ProcesStartZ(TextBoxReadfolder.Text)
    End Sub


    Private Sub Button追加_Click(sender As System.Object, e As System.EventArgs) Handles Button追加.Click
        ' The new entry is named with the next sequence number and selected, so the controls show
        ' it.
        A設定.Cadd((ListBox1.Items.Count + 1).ToString)

        ListBox1.SelectedIndex = ListBox1.Items.Count - 1
    End Sub

    Private Sub Button削除_Click(sender As System.Object, e As System.EventArgs) Handles Button削除.Click
        Dim dr削除 = ListBox1.SelectedIndex
        If dr削除 < 0 Then Exit Sub
        If MessageBox.Show(TextBox名前.Text & " の諸設定を削除しますか？", "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK Then
            A設定.Cdel(dr削除)
            Call マウス位置指定(Button削除)
        End If

    End Sub


    Private Sub Button上移動_Click(sender As System.Object, e As System.EventArgs) Handles Button上移動.Click
        Dim 選択位置 = ListBox1.SelectedIndex
        If 選択位置 <= 0 Then Exit Sub
        ' Index 0 can't move up; the "C" argument is passed through to A設定 with the index.
        A設定.moveUp("C", 選択位置)
        ListBox1.SelectedIndex = 選択位置 - 1
    End Sub

    Private Sub Button下移動_Click(sender As System.Object, e As System.EventArgs) Handles Button下移動.Click
        Dim 選択位置 = ListBox1.SelectedIndex
        If 選択位置 < 0 Then Exit Sub
        ' The last entry can't move down.
        If 選択位置 >= ListBox1.Items.Count - 1 Then Exit Sub
        A設定.moveDown("C", ListBox1.SelectedIndex)
        ListBox1.SelectedIndex = 選択位置 + 1
    End Sub

    ''' <summary>
    ''' Maps the nine named positions to 0, 50 or 100 percent on each axis, e.g. "右下" gives 100/100
    ''' and "上" gives 50/0; any other text centres the mark at 50/50.
    ''' </summary>
    Private Sub ComboBox位置_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox位置.SelectedIndexChanged
        Dim 横位置 As Integer = 50
        Dim 縦位置 As Integer = 50
        Select Case ComboBox位置.Text
            Case "左上", "左", "左下"
                横位置 = 0
            Case "右上", "右", "右下"
                横位置 = 100
        End Select
        Select Case ComboBox位置.Text
            Case "左上", "上", "右上"
                縦位置 = 0
            Case "左下", "下", "右下"
                縦位置 = 100
        End Select
        Numericマーク位置縦.Value = 縦位置
        Numericマーク位置横.Value = 横位置
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ComboBox1.Text = ListBox1.Text
    End Sub

    ''' <summary>
    ''' Collects error lines, an error count and a created-image count across one run or batch.
    ''' </summary>
    Public Class Cログ
        Private ErrMsgString As New StringBuilder
        Private ErrCounter As Integer
        Private 作成画像数 As Integer
        Public Sub clear()
            ErrMsgString.Remove(0, ErrMsgString.Length)
            ErrCounter = 0
            作成画像数 = 0
        End Sub

        ''' <summary>
        ''' With errors, the messages go to a time-stamped text file on the desktop; if writing
        ''' fails, the exception is swallowed and no message box appears. The created-count text is
        ''' returned in every case.
        ''' </summary>
        Public Function output() As String
            Dim Msg As String = ""
            If ErrCounter > 0 Then
                Beep()
                Dim out As String = "WaterMarkエラー詳細" & Format(Now(), "MMdd_HHmmss") & ".txt"
                Dim strD_Txt As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), out)
                Try
                    Using wr As StreamWriter = New StreamWriter(strD_Txt)
                        wr.Write(ErrMsgString.ToString)
                        MessageBox.Show("エラーが" & ErrCounter & "件ありました。" & vbCrLf & "詳細はディスクトップに作成した" & out & "　を参照してください")
                    End Using
                Catch ex As Exception

                End Try
            End If
            Return CStr(作成画像数) & "件の画像を作成しました"
        End Function

        ''' <summary>
        ''' Each call appends one line and counts one error.
        ''' </summary>
        Public Sub ErrMsg(msg As String)
            ErrMsgString.Append(msg & vbCrLf)
            ErrCounter += 1
        End Sub

        Public Sub count()
            作成画像数 += 1
        End Sub
    End Class

End Class
