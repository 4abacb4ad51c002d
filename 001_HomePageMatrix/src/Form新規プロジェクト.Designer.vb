<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form新規プロジェクト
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
        Me.TextBox新規名 = New System.Windows.Forms.TextBox()
        Me.Button作成 = New System.Windows.Forms.Button()
        Me.Button中止 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox新規名
        '
        Me.TextBox新規名.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox新規名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox新規名.Location = New System.Drawing.Point(8, 4)
        Me.TextBox新規名.Name = "TextBox新規名"
        Me.TextBox新規名.Size = New System.Drawing.Size(224, 18)
        Me.TextBox新規名.TabIndex = 0
        '
        'Button作成
        '
        Me.Button作成.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button作成.BackColor = System.Drawing.SystemColors.Control
        Me.Button作成.Location = New System.Drawing.Point(160, 28)
        Me.Button作成.Name = "Button作成"
        Me.Button作成.Size = New System.Drawing.Size(71, 28)
        Me.Button作成.TabIndex = 1
        Me.Button作成.Text = "作成(&D)"
        Me.Button作成.UseVisualStyleBackColor = False
        '
        'Button中止
        '
        Me.Button中止.BackColor = System.Drawing.SystemColors.Control
        Me.Button中止.Location = New System.Drawing.Point(8, 28)
        Me.Button中止.Name = "Button中止"
        Me.Button中止.Size = New System.Drawing.Size(72, 28)
        Me.Button中止.TabIndex = 2
        Me.Button中止.Text = "中止(&C)"
        Me.Button中止.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox新規名)
        Me.Panel1.Controls.Add(Me.Button中止)
        Me.Panel1.Controls.Add(Me.Button作成)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 60)
        Me.Panel1.TabIndex = 4
        '
        'Form新規プロジェクト
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(240, 60)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form新規プロジェクト"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "新規プロジェクト"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBox新規名 As System.Windows.Forms.TextBox
    Friend WithEvents Button作成 As System.Windows.Forms.Button
    Friend WithEvents Button中止 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
