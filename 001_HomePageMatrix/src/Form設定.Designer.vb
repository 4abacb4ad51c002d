<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form設定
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form設定))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox出力文字種別 = New System.Windows.Forms.ComboBox()
        Me.基本BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.設定DataSet1 = New HomePageMatrix.設定DataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox入力文字種別 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox辞書文字種別 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_indexhtml = New System.Windows.Forms.TextBox()
        CType(Me.基本BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(64, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 18)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "作成 Htmlファイル文字種別"
        '
        'ComboBox出力文字種別
        '
        Me.ComboBox出力文字種別.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.基本BindingSource, "出力文字種別", True))
        Me.ComboBox出力文字種別.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox出力文字種別.FormattingEnabled = True
        Me.ComboBox出力文字種別.Items.AddRange(New Object() {"Default", "shift_jis", "utf-8", "utf-16", "iso-2022-jp", "euc-jp"})
        Me.ComboBox出力文字種別.Location = New System.Drawing.Point(240, 68)
        Me.ComboBox出力文字種別.Name = "ComboBox出力文字種別"
        Me.ComboBox出力文字種別.Size = New System.Drawing.Size(96, 26)
        Me.ComboBox出力文字種別.TabIndex = 85
        Me.ComboBox出力文字種別.Text = "Default"
        '
        '基本BindingSource
        '
        Me.基本BindingSource.DataMember = "基本"
        Me.基本BindingSource.DataSource = Me.設定DataSet1
        '
        '設定DataSet1
        '
        Me.設定DataSet1.DataSetName = "設定DataSet"
        Me.設定DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 18)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "原型 htmlファイル文字種別"
        '
        'ComboBox入力文字種別
        '
        Me.ComboBox入力文字種別.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.基本BindingSource, "入力文字種別", True))
        Me.ComboBox入力文字種別.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox入力文字種別.FormattingEnabled = True
        Me.ComboBox入力文字種別.Items.AddRange(New Object() {"Default", "shift_jis", "utf-8", "utf-16", "iso-2022-jp", "euc-jp"})
        Me.ComboBox入力文字種別.Location = New System.Drawing.Point(240, 28)
        Me.ComboBox入力文字種別.Name = "ComboBox入力文字種別"
        Me.ComboBox入力文字種別.Size = New System.Drawing.Size(96, 26)
        Me.ComboBox入力文字種別.TabIndex = 83
        Me.ComboBox入力文字種別.Text = "Default"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(64, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 18)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "参照 辞書ファイル文字種別"
        '
        'ComboBox辞書文字種別
        '
        Me.ComboBox辞書文字種別.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.基本BindingSource, "辞書文字種別", True))
        Me.ComboBox辞書文字種別.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox辞書文字種別.FormattingEnabled = True
        Me.ComboBox辞書文字種別.Items.AddRange(New Object() {"Default", "shift_jis", "utf-8", "utf-16", "iso-2022-jp", "euc-jp"})
        Me.ComboBox辞書文字種別.Location = New System.Drawing.Point(240, 108)
        Me.ComboBox辞書文字種別.Name = "ComboBox辞書文字種別"
        Me.ComboBox辞書文字種別.Size = New System.Drawing.Size(96, 26)
        Me.ComboBox辞書文字種別.TabIndex = 87
        Me.ComboBox辞書文字種別.Text = "Default"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 18)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Home index.html"
        '
        'TextBox_indexhtml
        '
        Me.TextBox_indexhtml.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.基本BindingSource, "indexhtmlPath", True))
        Me.TextBox_indexhtml.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_indexhtml.Location = New System.Drawing.Point(160, 156)
        Me.TextBox_indexhtml.Name = "TextBox_indexhtml"
        Me.TextBox_indexhtml.Size = New System.Drawing.Size(208, 25)
        Me.TextBox_indexhtml.TabIndex = 90
        '
        'Form設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 200)
        Me.Controls.Add(Me.TextBox_indexhtml)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox辞書文字種別)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox出力文字種別)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox入力文字種別)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form設定"
        Me.Text = " "
        CType(Me.基本BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox出力文字種別 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox入力文字種別 As System.Windows.Forms.ComboBox
    Friend WithEvents 設定DataSet1 As 設定DataSet
    Friend WithEvents 基本BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox辞書文字種別 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_indexhtml As System.Windows.Forms.TextBox
End Class
