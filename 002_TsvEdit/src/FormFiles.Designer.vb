<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFiles
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFiles))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.フォルダ指定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSVファイル指示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button上階層 = New System.Windows.Forms.Button()
        Me.TSVファイル番号加工ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(0, 36)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(228, 195)
        Me.ListBox1.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.フォルダ指定ToolStripMenuItem, Me.TSVファイル指示ToolStripMenuItem, Me.TSVファイル番号加工ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(197, 92)
        '
        'フォルダ指定ToolStripMenuItem
        '
        Me.フォルダ指定ToolStripMenuItem.Name = "フォルダ指定ToolStripMenuItem"
        Me.フォルダ指定ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.フォルダ指定ToolStripMenuItem.Text = "フォルダ指定"
        '
        'TSVファイル指示ToolStripMenuItem
        '
        Me.TSVファイル指示ToolStripMenuItem.Name = "TSVファイル指示ToolStripMenuItem"
        Me.TSVファイル指示ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.TSVファイル指示ToolStripMenuItem.Text = "TSVファイル指示"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button上階層
        '
        Me.Button上階層.Location = New System.Drawing.Point(8, 8)
        Me.Button上階層.Name = "Button上階層"
        Me.Button上階層.Size = New System.Drawing.Size(56, 23)
        Me.Button上階層.TabIndex = 1
        Me.Button上階層.Text = "上階層"
        Me.Button上階層.UseVisualStyleBackColor = True
        '
        'TSVファイル番号加工ToolStripMenuItem
        '
        Me.TSVファイル番号加工ToolStripMenuItem.Name = "TSVファイル番号加工ToolStripMenuItem"
        Me.TSVファイル番号加工ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.TSVファイル番号加工ToolStripMenuItem.Text = "TSVファイル番号加工"
        '
        'FormFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(228, 231)
        Me.Controls.Add(Me.Button上階層)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(244, 269)
        Me.Name = "FormFiles"
        Me.Text = "TsvEdit"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents フォルダ指定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TSVファイル指示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button上階層 As System.Windows.Forms.Button
    Friend WithEvents TSVファイル番号加工ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
