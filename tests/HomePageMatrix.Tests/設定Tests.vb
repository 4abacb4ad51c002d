''' <summary>
''' Checks that C設定 saves project.xml and reads it back unchanged. Reading a path in a fresh, empty
''' folder must give exactly one default row per table. Edits to several tables are then written
''' with checkWrite, and a second C設定 that reads the same file must match the first one row by row.
''' </summary>
Public Class 設定Tests
    <Fact>
    Public Sub ProjectXmlRoundTripKeepsEveryTableRowAndValue()
        Dim p = Path.Combine(TestProject.NewFolder(), "project.xml")
        Dim a As New C設定(New 設定DataSet)
        a.Read(p)
        For Each t As DataTable In a.DatasetA1.Tables
            Assert.Equal(1, t.Rows.Count)
        Next
        Assert.Equal("*.*", a.DatasetA1.Tables("A設定").Rows(0)("参照種別"))
        Assert.Equal("ID", a.TbF.PrimaryKey(0).ColumnName)

        a.add("二番目")
        ' add appends a second A設定 row whose ID is 1.
        Assert.Equal(1, a.DatasetA1.Tables("A設定").Rows(1)("ID"))
        a.Krow("indexhtmlPath") = "web\top.html"
        a.Krow("Html生成ID") = 3
        With a.TbF.Rows(0)
            .Item("D辞書ファイル") = "d.tsv"
            .Item("D対象指定列") = "1"
            .Item("サブフォルダ処理") = False
        End With
        a.DatasetA1.Tables("pcopy定義").Rows(0)("マーク位置横") = 25
        a.DatasetA1.Tables("M文字画像").Rows(0)("出力名列") = 2
        a.checkWrite(p)

        Dim b As New C設定(New 設定DataSet)
        b.Read(p)
        For Each t As DataTable In a.DatasetA1.Tables
            Dim u = b.DatasetA1.Tables(t.TableName)
            Assert.Equal(t.Rows.Count, u.Rows.Count)
            For i = 0 To t.Rows.Count - 1
                ' ItemArray compares every column value, so a value that is lost or comes back as
                ' another type fails here.
                Assert.Equal(t.Rows(i).ItemArray, u.Rows(i).ItemArray)
            Next
        Next
        Assert.Equal("d.tsv", b.TbF.Rows(0)("D辞書ファイル"))
        ' A fresh Read must leave nothing pending to save.
        Assert.False(b.DatasetA1.HasChanges)
    End Sub
End Class
