<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form番号加工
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox書式 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button実行 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(452, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "リストのTSVファイルすべてについて、先頭列が番号である場合、桁調整します。"
        '
        'ComboBox書式
        '
        Me.ComboBox書式.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox書式.FormattingEnabled = True
        Me.ComboBox書式.Items.AddRange(New Object() {"0", "00", "000", "0000"})
        Me.ComboBox書式.Location = New System.Drawing.Point(136, 60)
        Me.ComboBox書式.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox書式.Name = "ComboBox書式"
        Me.ComboBox書式.Size = New System.Drawing.Size(74, 26)
        Me.ComboBox書式.TabIndex = 1
        Me.ComboBox書式.Text = "000"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(89, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "書式"
        '
        'Button実行
        '
        Me.Button実行.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button実行.Location = New System.Drawing.Point(280, 60)
        Me.Button実行.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button実行.Name = "Button実行"
        Me.Button実行.Size = New System.Drawing.Size(87, 32)
        Me.Button実行.TabIndex = 3
        Me.Button実行.Text = "実行"
        Me.Button実行.UseVisualStyleBackColor = True
        '
        'Form番号加工
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 116)
        Me.Controls.Add(Me.Button実行)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox書式)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form番号加工"
        Me.Text = "TSVファイル　番号加工"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox書式 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button実行 As System.Windows.Forms.Button
End Class
