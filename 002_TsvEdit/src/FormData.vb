' Windows Forms window that shows a TSV file in a grid bound to the table held by 表. A file is
' opened at load from tsvPath or later by dropping it on the grid, and 編集 reads it and rebinds the
' grid. Row insert and delete use the current row index and are handled by 表. On close the form
' calls 表.チェック保存 with the same tsvPath and stores the window size in My.Settings.
Imports System.IO

Public Class FormData
    Public tsvPath As String
    ''' <summary>
    ''' Holds the table for the whole form; each open reads into this same instance and rebinds to
    ''' its Dt.
    ''' </summary>
    Dim 表 As New ClassDATA

    Private Sub FormData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Saved sizes of 100 or less, including an unset 0, leave the designer size in place.
        If My.Settings.width > 100 Then Me.Width = My.Settings.width
        If My.Settings.height > 100 Then Me.Height = My.Settings.height

        ' With no path given the grid stays empty until a file is dropped.
        If tsvPath <> "" Then 編集(tsvPath)
    End Sub


    Private Sub FormData_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub FormData_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Taking focus off the grid ends any cell edit before チェック保存 runs, so a value still being
        ' typed is included.
        Button1.Select() 'セルを編集中でなくする
        表.チェック保存(tsvPath)


        If My.Settings.width <> Me.Width Then My.Settings.width = Me.Width
        If My.Settings.height <> Me.Height Then My.Settings.height = Me.Height

    End Sub
    Private Sub 編集(fileName As String)
        Me.Text = fileName

        表.read参照表(fileName)
        ' Mono's grid throws when it sizes AllCells columns while binding, so the mode is set after.
        Dim mode As DataGridViewAutoSizeColumnsMode = DataGridView1.AutoSizeColumnsMode
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        Me.DataGridView1.DataSource = 表.Dt
        DataGridView1.AutoSizeColumnsMode = mode
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged

    End Sub

    Private Sub DataGridView1_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragDrop
        Dim filepath As String = DragDropSub(e) '名前変更のためFileNameでなくfilepath

        ' The extension is lowercased, so "A.TSV" opens too; other files are ignored and tsvPath
        ' keeps the old path.
        If Path.GetExtension(filepath).ToLower = ".tsv" Then
            tsvPath = filepath
            編集(tsvPath)
        End If

    End Sub

    Private Sub DataGridView1_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragEnter
        DragDropEffectSet(e)
    End Sub

    Private Sub 保存SToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        保存()
    End Sub
    Private Sub 保存()
        表.保存(tsvPath)
    End Sub

    Private Sub 行挿入AToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 行挿入AToolStripMenuItem.Click
        Try

            ' With no current row, CurrentRow is Nothing and the exception is shown in the message
            ' box below.
            Dim index As Integer = Me.DataGridView1.CurrentRow.Index
            表.挿入(index)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 行削除DToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 行削除DToolStripMenuItem.Click
        Try

            Dim index As Integer = Me.DataGridView1.CurrentRow.Index
            表.削除(index)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    Private Sub 列幅解除ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 列幅解除ToolStripMenuItem.Click
        Dim text As String = 列幅解除ToolStripMenuItem.Text
        ' The menu text is the toggle state: "列幅自動" turns on AllCells sizing, any other text turns
        ' sizing off.
        Select Case text
            Case "列幅自動"
                DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                列幅解除ToolStripMenuItem.Text = "列幅解除"
            Case Else
                DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
                列幅解除ToolStripMenuItem.Text = "列幅自動"
        End Select

    End Sub
End Class
