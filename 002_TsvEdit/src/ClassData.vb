''' <summary>
''' Holds a tab-separated table as a DataTable named 参照表 inside a DataSet, loads it from a text
''' file, lets callers read cells and insert or delete rows, and writes it back. read参照表 rebuilds
''' the table through newTable and resets 列数 and 行数. item, 欄文字数勘定 and 挿入 rely on those counts
''' matching Dt. Unsaved edits are detected from the DataSet's HasChanges together with the save指示
''' flag, which チェック保存 checks before offering to save through 保存.
''' </summary>
Public Class ClassDATA

    Dim Ds As New DataSet("DATA")
    Public Dt As DataTable
    Public 列数 As Integer
    Public 行数 As Integer
    Dim PrimaryColumn As DataColumn
    '欄毎の各文字列の最大文字数
    Private 最大長文字() As String

    ''' <summary>
    ''' 削除 sets this because its AcceptChanges wipes the change record, which would otherwise hide
    ''' the deletion from チェック保存.
    ''' </summary>
    Private save指示 As Boolean = False


    ''' <summary>
    ''' Out-of-range indices return "" instead of throwing, e.g. row = -1 or col = 列数.
    ''' </summary>
    Public Function item(row As Integer, col As Integer) As String
        If row >= 0 AndAlso row < 行数 AndAlso col >= 0 AndAlso col < 列数 Then
            ' An unset cell holds DBNull, which ToString turns into "".
            Return Dt.Rows(row).Item(col).ToString
        Else
            Return ""
        End If
    End Function

    Public Sub test()
        Dim aaa As String = Dt.Rows(2)(4)

        MsgBox(aaa)
    End Sub

    Public Sub read参照表(path As String)
        Dim t1() As String
        Dim r() As String
        Dim text As String

        Dim row As String
        Dim s() As String
        Dim NewRow As DataRow
        Dim ix As Integer

        text = TextRead(path, System.Text.Encoding.Default)
        ' Blank lines, including the empty one after a final line break, are skipped below, so
        ' table rows need not match file line numbers.
        r = Split(text, vbCrLf)
        If r.Length = 0 Then Exit Sub

        t1 = Split(r(0), Chr(9))
        ' The first line sets the column count; single-column files are not loaded and leave it as it was.
        If t1.Length <= 1 Then Exit Sub
        列数 = t1.Length

        newTable(列数)

        行数 = 0

        For ix = 0 To r.Length - 1
            row = r(ix)
            If row <> "" Then
                s = Split(row, Chr(9))
                NewRow = Dt.NewRow
                ' Extra fields are ignored and missing ones stay DBNull; with 列数 = 3, "a<tab>b"
                ' fills two columns.
                For j = 0 To Math.Min(列数, s.Length) - 1
                    NewRow(j) = Trim(s(j))
                Next
                Dt.Rows.Add(NewRow)
                行数 = 行数 + 1
            End If
        Next
        ' The loaded rows count as unchanged, so HasChanges reports only later edits.
        Ds.AcceptChanges()
    End Sub
    Public Sub 欄文字数勘定()
        ' Stores each column's longest string, not its length; a column with no text keeps
        ' Nothing.
        ReDim 最大長文字(列数 - 1)
        Dim test As String = ""
        For i = 0 To 行数 - 1

            For j = 0 To 列数 - 1
                test = Dt.Rows(i)(j).ToString
                If Len(最大長文字(j)) < Len(test) Then
                    最大長文字(j) = test
                End If
            Next
        Next
    End Sub
    Public Sub newTable(列数 As Integer)

        ' Table names must be unique in a DataSet, so the old 参照表 must go before a new one is
        ' added.
        If Dt IsNot Nothing Then delTable()
        Dt = Ds.Tables.Add("参照表")

        For j = 0 To 列数 - 1
            Dim col_j As String = NtoAA(j)
            Dt.Columns.Add(col_j, Type.GetType("System.String"))
        Next
    End Sub
    Public Sub delTable()
        Ds.Tables.Remove("参照表")
    End Sub

    Public Sub チェック保存(path As String)
        If Ds.HasChanges Or save指示 Then
            If MessageBox.Show("変更を保存しますか", "確認", MessageBoxButtons.OKCancel) = DialogResult.OK Then
                保存(path)
            End If
        End If
    End Sub
    Public Sub 保存(path As String)
        Dim Sb As New System.Text.StringBuilder
        Dim c, mx As Integer

        mx = Dt.Columns.Count - 1

        Dim Datarow As DataRow
        ' AcceptChanges clears HasChanges and save指示 is reset, so チェック保存 will not ask again after this save.
        Dt.AcceptChanges()
        save指示 = False
        For Each Datarow In Dt.Rows
            For c = 0 To mx - 1
                Sb.Append(Datarow(c) & Chr(9))
            Next
            Sb.Append(Datarow(mx) & vbCrLf)
        Next
        TextWrite(path, Sb.ToString, System.Text.Encoding.Default)
    End Sub
    Public Sub 挿入(ix As Integer)
        Dim Newrow As DataRow = Dt.NewRow
        Dt.Rows.Add(Newrow) '最後に追加
        ' Shifts values down from the end; with 3 rows and ix = 1, row 2 moves to 3 and row 1 to
        ' 2, then row 1 is blanked.
        For r = Dt.Rows.Count - 2 To ix Step -1
            For c = 0 To 列数 - 1
                Dt.Rows(r + 1)(c) = Dt.Rows(r)(c)
            Next
        Next
        For j = 0 To 列数 - 1
            Dt.Rows(ix)(j) = ""
        Next
        行数 = 行数 + 1
    End Sub
    Public Sub 削除(ix As Integer)
        Dt.Rows(ix).Delete()
        ' This removes the row from Dt.Rows so indices match 行数, but it also commits every pending
        ' edit.
        Dt.AcceptChanges()
        save指示 = True
        行数 = 行数 - 1
    End Sub
End Class
