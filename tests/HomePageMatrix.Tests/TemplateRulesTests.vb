Public Class TemplateRulesTests
    <Fact>
    Public Sub CursorReturnsNestedCommandsAndCopiesTheTextBetween()
        Dim ct As New ClassChgText
        ct.TextSet("a[%x]b[%y[%z]w]c")
        Assert.Equal("%x", ct.Cmd())
        ct.Chg("X")
        Assert.Equal("%y[%z]w", ct.Cmd())
        ct.Chg("Y")
        Assert.Equal("", ct.Cmd())
        Assert.False(ct.対応する括弧が無い)
        Assert.Equal("aXbYc", ct.ToString())
    End Sub

    <Fact>
    Public Sub CursorFlagsAMissingBracketAndPassesPlainText()
        Dim ct As New ClassChgText
        ct.TextSet("a[%x[%y]")
        Assert.Equal("%x[%y]", ct.Cmd())
        Assert.True(ct.対応する括弧が無い)

        Dim plain As New ClassChgText
        plain.TextSet("no command")
        Assert.Equal("", plain.Cmd())
        Assert.Equal("no command", plain.ToString())
    End Sub

    <Fact>
    Public Sub ExifRationalWithAZeroDenominatorKeepsTheTagsAfterIt()
        ' A JPEG whose EXIF holds XResolution 72/0 and then Software "Cam": after the TIFF header an
        ' IFD of two 12-byte entries (tag, type, count, value or offset), no next IFD, and the
        ' rational's two numbers at offset 38.
        Dim ms As New MemoryStream
        Using b As New Bitmap(4, 4)
            b.Save(ms, Imaging.ImageFormat.Jpeg)
        End Using
        Dim tiff As Byte() = {&H49, &H49, &H2A, 0, 8, 0, 0, 0, 2, 0,
                              &H1A, 1, 5, 0, 1, 0, 0, 0, 38, 0, 0, 0,
                              &H31, 1, 2, 0, 4, 0, 0, 0, &H43, &H61, &H6D, 0,
                              0, 0, 0, 0, 72, 0, 0, 0, 0, 0, 0, 0}
        Dim app1 = Text.Encoding.ASCII.GetBytes("Exif" & vbNullChar & vbNullChar).Concat(tiff).ToArray()
        Dim jpg = ms.ToArray()
        Dim file = Path.Combine(TestProject.NewFolder(), "exif.jpg")
        IO.File.WriteAllBytes(file, jpg.Take(2).Concat({&HFF, &HE1, 0, CByte(app1.Length + 2)}).Concat(app1).Concat(jpg.Skip(2)).ToArray())

        Dim info As New Hashtable
        ' A failed read is shown in a message box; closing it lets the assertions report it.
        Using WhenShown(Of Form)(Sub(box) box.Close())
            Assert.True(set画像info(file, New Size, info))
        End Using
        Assert.Equal("72/0", info(282))
        Assert.Equal("Cam", info(305))
    End Sub

    <Theory>
    <InlineData("(2+3)*4", 20)>
    <InlineData("400/2", 200)>
    <InlineData("2+3*4", 14)>
    <InlineData("2-3-4", -5)>
    <InlineData("8/2/2", 2)>
    <InlineData("-2*-(1.5+1.5)", 6)>
    Public Sub CalcKeepsPrecedenceParenthesesAndSign(expression As String, expected As Double)
        Assert.Equal(expected, New mcCalc().evaluate(expression))
    End Sub
End Class
