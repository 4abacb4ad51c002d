Imports System.Drawing.Imaging

Public Class ImageTests
    ''' <summary>
    ''' A 32-bit ARGB picture filled with one colour, so pixel checks can tell red mark from white
    ''' background.
    ''' </summary>
    Private Shared Sub Picture(file As String, w As Integer, h As Integer, c As Color, format As ImageFormat)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Using b As New Bitmap(w, h, PixelFormat.Format32bppArgb)
            Using g = Graphics.FromImage(b)
                g.Clear(c)
            End Using
            b.Save(file, format)
        End Using
    End Sub

    ''' <summary>
    ''' A project "site" with pics (a.jpg 400x300, b.png 200x400, sub/c.jpg), a red 32-bit mark, and one
    ''' preset from pics to small: frame 200, the mark at a quarter size at the bottom right, PNG output.
    ''' </summary>
    Private Shared Function NewImageProject(setup As Action(Of DataRow)) As String
        Dim site = NewSite(Sub(c)
                               c.Krow("check画像複写") = "True"
                               With c.DatasetA1.Tables("pcopy定義").Rows(0)
                                   .Item("ReadFolder") = "pics"
                                   .Item("WriteFolder") = "small"
                                   .Item("透かしマーク指示") = True
                                   .Item("MarkFile") = "mark.png"
                                   .Item("表示率") = 100
                                   .Item("マーク位置横") = 100
                                   .Item("作成画像種別") = "png"
                                   .Item("Exif複写") = False
                                   .Item("サブフォルダも処理") = False
                               End With
                               ' setup runs after the defaults, so each test can override any
                               ' field of the preset.
                               setup(c.DatasetA1.Tables("pcopy定義").Rows(0))
                           End Sub)
        Picture(Path.Combine(site, "pics", "a.jpg"), 400, 300, Color.White, ImageFormat.Jpeg)
        Picture(Path.Combine(site, "pics", "b.png"), 200, 400, Color.White, ImageFormat.Png)
        ' c.jpg sits in a subfolder, so サブフォルダも処理 decides whether it is made.
        Picture(Path.Combine(site, "pics", "sub", "c.jpg"), 100, 100, Color.White, ImageFormat.Jpeg)
        ' The mark is solid red 40x40, which the pixel checks below look for.
        Picture(Path.Combine(site, "mark.png"), 40, 40, Color.Red, ImageFormat.Png)
        Return site
    End Function

    Private Shared Function OpenImageWindow() As Form縮小画像作成
        Return OpenFromMain(Of Form縮小画像作成)(Function(f) f.Button画像複写)
    End Function

    Private Shared Function SizeOf(file As String) As Size
        ' Using disposes the bitmap, so the file is not held open after its size is read.
        Using b As New Bitmap(file)
            Return b.Size
        End Using
    End Function

    <Fact>
    Public Sub PresetResizesIntoTheFrameWithTheMarkInTheChosenType()
        Dim site = NewImageProject(Sub(r) Return)
        ' A picture that cannot be read is logged and left out; the run goes on.
        File.WriteAllText(Path.Combine(site, "pics", "bad.jpg"), "not a picture")
        Dim w = OpenImageWindow()
        Using WhenShown(Of Form)(Sub(box) box.Close())
            w.Button実行.PerformClick()
        End Using
        ' Two pictures are made, a and b: bad.jpg is left out, and sub/c.jpg is skipped because
        ' subfolders are off.
        Assert.Equal("2件の画像を作成しました", w.Text)
        Assert.False(File.Exists(Path.Combine(site, "small", "bad.png")))
        CloseAll()
        Dim a = Path.Combine(site, "small", "a.png")
        Using b As New Bitmap(a)
            ' 400x300 into a 200 frame scales by 0.5 to 200x150, and it is saved as PNG because
            ' 作成画像種別 is png.
            Assert.Equal(New Size(200, 150), b.Size)
            Assert.Equal(ImageFormat.Png, b.RawFormat)
            ' (195,145) is 5 px in from the bottom right corner and lies inside the red mark.
            ' (100,50) is away from it, so it stays white, which the test sees as a high green
            ' value.
            Dim corner = b.GetPixel(195, 145)
            Assert.True(corner.R > 200 AndAlso corner.G < 80, corner.ToString())
            Dim free = b.GetPixel(100, 50)
            Assert.True(free.G > 200, free.ToString())
        End Using
        ' The output carries the source's last write time, within one second.
        Assert.True(Math.Abs((File.GetLastWriteTime(Path.Combine(site, "pics", "a.jpg")) - File.GetLastWriteTime(a)).TotalSeconds) < 1)
        ' 200x400 fits the 200 frame by its longer side, which gives 100x200.
        Assert.Equal(New Size(100, 200), SizeOf(Path.Combine(site, "small", "b.png")))
        Assert.False(Directory.Exists(Path.Combine(site, "small", "sub")))
    End Sub

    <Fact>
    Public Sub SubfoldersAreWrittenBelowTheOutputFolder()
        Dim site = NewImageProject(Sub(r) r("サブフォルダも処理") = True)
        Dim w = OpenImageWindow()
        w.Button実行.PerformClick()
        CloseAll()
        ' The 100x100 picture is smaller than the frame, so it keeps its size and is written under
        ' small\sub.
        Assert.Equal(New Size(100, 100), SizeOf(Path.Combine(site, "small", "sub", "c.png")))
    End Sub

    <Fact>
    Public Sub BatchRunsTheTickedPresetsAndMainBatchRunsIt()
        ' The first preset is taken out of the batch, so only presets added below run.
        Dim site = NewImageProject(Sub(r) r("一括処理対象") = False)
        Dim c As New C設定(New 設定DataSet)
        c.Read(Path.Combine(site, "project.xml"))
        For Each n In {2, 3}
            ' Cadd appends a preset. Names 2 and 3 land in rows 1 and 2, and every field not set
            ' here keeps its default.
            c.Cadd(n.ToString)
            With c.DatasetA1.Tables("pcopy定義").Rows(n - 1)
                .Item("ReadFolder") = "pics"
                .Item("WriteFolder") = "small" & n
                .Item("Exif複写") = False
                .Item("サブフォルダも処理") = False
            End With
        Next
        c.write(Path.Combine(site, "project.xml"))
        Dim w = OpenImageWindow()
        w.Size = New Size(900, 400)
        w.Button一括実行.PerformClick()
        ' The summary counts every preset of the batch.
        Assert.Equal("4件の画像を作成しました", w.Text)
        w.Close()
        ' Closing stores the window's size in My.Settings.
        Assert.Equal(New Size(900, 400), Global.HomePageMatrix.My.Settings.画像作成windowSize)
        ' Preset 1 was not ticked for the batch, so small is never created.
        Assert.False(Directory.Exists(Path.Combine(site, "small")))
        ' Preset 2 keeps the .jpg type and still fits a.jpg into 200x150.
        Assert.Equal(New Size(200, 150), SizeOf(Path.Combine(site, "small2", "a.jpg")))

        ' Removed so only the main window's batch can create it again.
        Directory.Delete(Path.Combine(site, "small2"), True)
        Dim f = Global.HomePageMatrix.My.MyProject.Forms.FormMain
        f.タブ.SelectedIndex = 0
        f.Button一括実行.PerformClick()
        f.Close()
        Assert.True(File.Exists(Path.Combine(site, "small2", "a.jpg")))
    End Sub

    <Fact>
    Public Sub FrameTypesFitTheFrameAndEnlargeOnlyWhenAsked()
        Dim site = NewImageProject(Sub(r)
                                       r("ReadFolder") = "frame"
                                       r("透かしマーク指示") = False
                                   End Sub)
        Picture(Path.Combine(site, "frame", "big.png"), 400, 300, Color.White, ImageFormat.Png)
        Picture(Path.Combine(site, "frame", "little.png"), 100, 50, Color.White, ImageFormat.Png)
        Dim w = OpenImageWindow()
        ' Expected sizes with a 200 frame for big 400x300 and little 100x50. 縦幅指定 fixes the height
        ' at 200, which gives 267x200 and 400x200. 対角線長 makes the diagonal 200: 400x300 has a
        ' diagonal of 500, so scaling by 0.4 gives 160x120, and 100x50 (diagonal about 111.8)
        ' scaled by 1.789 gives 179x89.
        Dim expected = New Dictionary(Of String, Size()) From {
            {"正方形内", {New Size(200, 150), New Size(200, 100)}},
            {"横幅指定", {New Size(200, 150), New Size(200, 100)}},
            {"縦幅指定", {New Size(267, 200), New Size(400, 200)}},
            {"対角線長", {New Size(160, 120), New Size(179, 89)}}}
        For Each frame In expected
            For Each enlarge In {"拡大はしない", "拡大もする"}
                ' Both combo boxes are set by their text, and each run overwrites small\big.png
                ' and small\little.png.
                w.ComboBox縮小枠型.Text = frame.Key
                w.ComboBox拡大指定.Text = enlarge
                w.Button実行.PerformClick()
                Assert.Equal(frame.Value(0), SizeOf(Path.Combine(site, "small", "big.png")))
                ' Without enlarging, little.png stays 100x50 whatever the frame type.
                Assert.Equal(If(enlarge = "拡大もする", frame.Value(1), New Size(100, 50)), SizeOf(Path.Combine(site, "small", "little.png")))
            Next
        Next
        CloseAll()
    End Sub
End Class
