<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form処理対象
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form処理対象))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ListBox原型ファイルリスト = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox参照フォルダリスト = New System.Windows.Forms.ListBox()
        Me.Button生成 = New System.Windows.Forms.Button()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "原型ファイルリスト"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox原型ファイルリスト)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox参照フォルダリスト)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button生成)
        Me.SplitContainer1.Size = New System.Drawing.Size(624, 259)
        Me.SplitContainer1.SplitterDistance = 162
        Me.SplitContainer1.TabIndex = 2
        '
        'ListBox原型ファイルリスト
        '
        Me.ListBox原型ファイルリスト.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox原型ファイルリスト.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox原型ファイルリスト.ItemHeight = 18
        Me.ListBox原型ファイルリスト.Location = New System.Drawing.Point(0, 32)
        Me.ListBox原型ファイルリスト.Name = "ListBox原型ファイルリスト"
        Me.ListBox原型ファイルリスト.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox原型ファイルリスト.Size = New System.Drawing.Size(160, 220)
        Me.ListBox原型ファイルリスト.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "参照フォルダリスト"
        '
        'ListBox参照フォルダリスト
        '
        Me.ListBox参照フォルダリスト.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox参照フォルダリスト.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox参照フォルダリスト.ItemHeight = 18
        Me.ListBox参照フォルダリスト.Location = New System.Drawing.Point(0, 32)
        Me.ListBox参照フォルダリスト.Name = "ListBox参照フォルダリスト"
        Me.ListBox参照フォルダリスト.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox参照フォルダリスト.Size = New System.Drawing.Size(448, 220)
        Me.ListBox参照フォルダリスト.TabIndex = 3
        '
        'Button生成
        '
        Me.Button生成.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button生成.Location = New System.Drawing.Point(344, 4)
        Me.Button生成.Name = "Button生成"
        Me.Button生成.Size = New System.Drawing.Size(107, 28)
        Me.Button生成.TabIndex = 0
        Me.Button生成.Text = "Html生成(&D)"
        Me.Button生成.UseVisualStyleBackColor = True
        '
        'Form処理対象
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 259)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form処理対象"
        Me.Text = "詳細実行"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListBox原型ファイルリスト As System.Windows.Forms.ListBox
    Friend WithEvents Button生成 As System.Windows.Forms.Button
    Friend WithEvents ListBox参照フォルダリスト As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
