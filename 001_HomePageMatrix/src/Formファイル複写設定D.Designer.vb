<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formファイル複写設定D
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
        Me.components = New System.ComponentModel.Container()
        Me.TextBox辞書ファイル = New System.Windows.Forms.TextBox()
        Me.F複写BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.設定DataSet = New HomePageMatrix.設定DataSet()
        Me.Button画像フォルダ = New System.Windows.Forms.Button()
        Me.Button参照1 = New System.Windows.Forms.Button()
        Me.ComboBox列番号 = New System.Windows.Forms.ComboBox()
        Me.Labelファイル名番号書式 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        CType(Me.F複写BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox辞書ファイル
        '
        Me.TextBox辞書ファイル.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.F複写BindingSource, "D辞書ファイル", True))
        Me.TextBox辞書ファイル.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox辞書ファイル.Location = New System.Drawing.Point(120, 32)
        Me.TextBox辞書ファイル.Name = "TextBox辞書ファイル"
        Me.TextBox辞書ファイル.Size = New System.Drawing.Size(320, 25)
        Me.TextBox辞書ファイル.TabIndex = 0
        '
        'F複写BindingSource
        '
        Me.F複写BindingSource.DataMember = "F複写"
        Me.F複写BindingSource.DataSource = Me.設定DataSet
        '
        '設定DataSet
        '
        Me.設定DataSet.DataSetName = "設定DataSet"
        Me.設定DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button画像フォルダ
        '
        Me.Button画像フォルダ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button画像フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button画像フォルダ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Magenta
        Me.Button画像フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button画像フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button画像フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button画像フォルダ.Location = New System.Drawing.Point(8, 32)
        Me.Button画像フォルダ.Name = "Button画像フォルダ"
        Me.Button画像フォルダ.Size = New System.Drawing.Size(104, 28)
        Me.Button画像フォルダ.TabIndex = 16
        Me.Button画像フォルダ.Text = "辞書ファイル"
        Me.Button画像フォルダ.UseVisualStyleBackColor = False
        '
        'Button参照1
        '
        Me.Button参照1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button参照1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button参照1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button参照1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Magenta
        Me.Button参照1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button参照1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button参照1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button参照1.Location = New System.Drawing.Point(448, 32)
        Me.Button参照1.Name = "Button参照1"
        Me.Button参照1.Size = New System.Drawing.Size(47, 23)
        Me.Button参照1.TabIndex = 17
        Me.Button参照1.Text = "参照"
        Me.Button参照1.UseVisualStyleBackColor = False
        '
        'ComboBox列番号
        '
        Me.ComboBox列番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.F複写BindingSource, "D対象指定列", True))
        Me.ComboBox列番号.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox列番号.FormattingEnabled = True
        Me.ComboBox列番号.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBox列番号.Location = New System.Drawing.Point(168, 96)
        Me.ComboBox列番号.Name = "ComboBox列番号"
        Me.ComboBox列番号.Size = New System.Drawing.Size(58, 26)
        Me.ComboBox列番号.TabIndex = 29
        Me.ComboBox列番号.Text = "1"
        '
        'Labelファイル名番号書式
        '
        Me.Labelファイル名番号書式.AutoSize = True
        Me.Labelファイル名番号書式.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelファイル名番号書式.Location = New System.Drawing.Point(40, 100)
        Me.Labelファイル名番号書式.Name = "Labelファイル名番号書式"
        Me.Labelファイル名番号書式.Size = New System.Drawing.Size(116, 18)
        Me.Labelファイル名番号書式.TabIndex = 30
        Me.Labelファイル名番号書式.Text = "変換対象文字指定列"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(256, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 18)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "→　置換文字指定列"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.F複写BindingSource, "D置換指定列", True))
        Me.ComboBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBox1.Location = New System.Drawing.Point(384, 96)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(58, 26)
        Me.ComboBox1.TabIndex = 31
        Me.ComboBox1.Text = "0"
        '
        'Formファイル複写設定D
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 164)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Labelファイル名番号書式)
        Me.Controls.Add(Me.ComboBox列番号)
        Me.Controls.Add(Me.Button参照1)
        Me.Controls.Add(Me.Button画像フォルダ)
        Me.Controls.Add(Me.TextBox辞書ファイル)
        Me.Name = "Formファイル複写設定D"
        Me.Text = "ファイル複写時のファイル名変換の指定"
        CType(Me.F複写BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox辞書ファイル As System.Windows.Forms.TextBox
    Friend WithEvents Button画像フォルダ As System.Windows.Forms.Button
    Friend WithEvents Button参照1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox列番号 As System.Windows.Forms.ComboBox
    Friend WithEvents Labelファイル名番号書式 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents F複写BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 設定DataSet As HomePageMatrix.設定DataSet
End Class
