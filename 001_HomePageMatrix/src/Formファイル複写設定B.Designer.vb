<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formファイル複写設定B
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formファイル複写設定B))
        Me.Label作成辞書名 = New System.Windows.Forms.Label()
        Me.TextBoxBファイル名辞書名 = New System.Windows.Forms.TextBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.設定DataSet1 = New HomePageMatrix.設定DataSet()
        Me.Labelファイル名番号書式 = New System.Windows.Forms.Label()
        Me.ComboBoxB番号書式 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxBファイル名辞書を作成する = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB分離して辞書を作成する = New System.Windows.Forms.CheckBox()
        Me.Label分離記号 = New System.Windows.Forms.Label()
        Me.ComboBoxB分離記号 = New System.Windows.Forms.ComboBox()
        Me.LabelBできます = New System.Windows.Forms.Label()
        Me.Labelフォルダ名番号書式 = New System.Windows.Forms.Label()
        Me.CheckBoxフォルダ名を連番化する = New System.Windows.Forms.CheckBox()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelTxt = New System.Windows.Forms.Label()
        Me.ComboBoxC番号書式 = New System.Windows.Forms.ComboBox()
        Me.LabelTxtC = New System.Windows.Forms.Label()
        Me.LabelCできます = New System.Windows.Forms.Label()
        Me.ComboBoxC分離記号 = New System.Windows.Forms.ComboBox()
        Me.Label分離記号C = New System.Windows.Forms.Label()
        Me.CheckBoxC分離して辞書を作成する = New System.Windows.Forms.CheckBox()
        Me.LabelC作成辞書名 = New System.Windows.Forms.Label()
        Me.TextBoxCファイル名辞書名 = New System.Windows.Forms.TextBox()
        Me.CheckBoxファイル名を連番化する = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCフォルダ名辞書を作成する = New System.Windows.Forms.CheckBox()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label作成辞書名
        '
        Me.Label作成辞書名.AutoSize = True
        Me.Label作成辞書名.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label作成辞書名.Location = New System.Drawing.Point(40, 208)
        Me.Label作成辞書名.Name = "Label作成辞書名"
        Me.Label作成辞書名.Size = New System.Drawing.Size(104, 18)
        Me.Label作成辞書名.TabIndex = 34
        Me.Label作成辞書名.Text = "ファイル名辞書名"
        '
        'TextBoxBファイル名辞書名
        '
        Me.TextBoxBファイル名辞書名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "B辞書名", True))
        Me.TextBoxBファイル名辞書名.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxBファイル名辞書名.Location = New System.Drawing.Point(160, 204)
        Me.TextBoxBファイル名辞書名.Name = "TextBoxBファイル名辞書名"
        Me.TextBoxBファイル名辞書名.Size = New System.Drawing.Size(92, 25)
        Me.TextBoxBファイル名辞書名.TabIndex = 32
        Me.TextBoxBファイル名辞書名.Text = "@"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "F複写"
        Me.BindingSource1.DataSource = Me.設定DataSet1
        '
        '設定DataSet1
        '
        Me.設定DataSet1.DataSetName = "設定DataSet"
        Me.設定DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Labelファイル名番号書式
        '
        Me.Labelファイル名番号書式.AutoSize = True
        Me.Labelファイル名番号書式.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelファイル名番号書式.Location = New System.Drawing.Point(24, 100)
        Me.Labelファイル名番号書式.Name = "Labelファイル名番号書式"
        Me.Labelファイル名番号書式.Size = New System.Drawing.Size(116, 18)
        Me.Labelファイル名番号書式.TabIndex = 29
        Me.Labelファイル名番号書式.Text = "ファイル名番号書式"
        '
        'ComboBoxB番号書式
        '
        Me.ComboBoxB番号書式.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Bファイル番号書式", True))
        Me.ComboBoxB番号書式.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxB番号書式.FormattingEnabled = True
        Me.ComboBoxB番号書式.Items.AddRange(New Object() {"0", "00", "000", "'pic'000", "'img-'000"})
        Me.ComboBoxB番号書式.Location = New System.Drawing.Point(152, 96)
        Me.ComboBoxB番号書式.Name = "ComboBoxB番号書式"
        Me.ComboBoxB番号書式.Size = New System.Drawing.Size(100, 26)
        Me.ComboBoxB番号書式.TabIndex = 28
        Me.ComboBoxB番号書式.Text = "000"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(112, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(411, 28)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "複写先ファイル名、フォルダ名を連番化します"
        '
        'CheckBoxBファイル名辞書を作成する
        '
        Me.CheckBoxBファイル名辞書を作成する.AutoSize = True
        Me.CheckBoxBファイル名辞書を作成する.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "B辞書を作成する", True))
        Me.CheckBoxBファイル名辞書を作成する.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxBファイル名辞書を作成する.Location = New System.Drawing.Point(24, 176)
        Me.CheckBoxBファイル名辞書を作成する.Name = "CheckBoxBファイル名辞書を作成する"
        Me.CheckBoxBファイル名辞書を作成する.Size = New System.Drawing.Size(171, 22)
        Me.CheckBoxBファイル名辞書を作成する.TabIndex = 36
        Me.CheckBoxBファイル名辞書を作成する.Text = "ファイル名辞書を作成する"
        Me.CheckBoxBファイル名辞書を作成する.UseVisualStyleBackColor = True
        '
        'CheckBoxB分離して辞書を作成する
        '
        Me.CheckBoxB分離して辞書を作成する.AutoSize = True
        Me.CheckBoxB分離して辞書を作成する.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "B分割して辞書を作成する", True))
        Me.CheckBoxB分離して辞書を作成する.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxB分離して辞書を作成する.Location = New System.Drawing.Point(32, 244)
        Me.CheckBoxB分離して辞書を作成する.Name = "CheckBoxB分離して辞書を作成する"
        Me.CheckBoxB分離して辞書を作成する.Size = New System.Drawing.Size(250, 22)
        Me.CheckBoxB分離して辞書を作成する.TabIndex = 37
        Me.CheckBoxB分離して辞書を作成する.Text = "ファイル名をtab分離して辞書を作成する"
        Me.CheckBoxB分離して辞書を作成する.UseVisualStyleBackColor = True
        '
        'Label分離記号
        '
        Me.Label分離記号.AutoSize = True
        Me.Label分離記号.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label分離記号.Location = New System.Drawing.Point(48, 280)
        Me.Label分離記号.Name = "Label分離記号"
        Me.Label分離記号.Size = New System.Drawing.Size(56, 18)
        Me.Label分離記号.TabIndex = 40
        Me.Label分離記号.Text = "分離記号"
        '
        'ComboBoxB分離記号
        '
        Me.ComboBoxB分離記号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "B分離記号", True))
        Me.ComboBoxB分離記号.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxB分離記号.FormattingEnabled = True
        Me.ComboBoxB分離記号.Items.AddRange(New Object() {" ", ",", "_", "-"})
        Me.ComboBoxB分離記号.Location = New System.Drawing.Point(112, 272)
        Me.ComboBoxB分離記号.Name = "ComboBoxB分離記号"
        Me.ComboBoxB分離記号.Size = New System.Drawing.Size(56, 27)
        Me.ComboBoxB分離記号.TabIndex = 41
        Me.ComboBoxB分離記号.Text = " ,"
        '
        'LabelBできます
        '
        Me.LabelBできます.AutoSize = True
        Me.LabelBできます.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelBできます.Location = New System.Drawing.Point(16, 144)
        Me.LabelBできます.Name = "LabelBできます"
        Me.LabelBできます.Size = New System.Drawing.Size(282, 20)
        Me.LabelBできます.TabIndex = 42
        Me.LabelBできます.Text = "元のファイル名を辞書ファイルに記録できます"
        '
        'Labelフォルダ名番号書式
        '
        Me.Labelフォルダ名番号書式.AutoSize = True
        Me.Labelフォルダ名番号書式.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelフォルダ名番号書式.Location = New System.Drawing.Point(360, 100)
        Me.Labelフォルダ名番号書式.Name = "Labelフォルダ名番号書式"
        Me.Labelフォルダ名番号書式.Size = New System.Drawing.Size(116, 18)
        Me.Labelフォルダ名番号書式.TabIndex = 46
        Me.Labelフォルダ名番号書式.Text = "フォルダ名番号書式"
        '
        'CheckBoxフォルダ名を連番化する
        '
        Me.CheckBoxフォルダ名を連番化する.AutoSize = True
        Me.CheckBoxフォルダ名を連番化する.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource2, "Cフォルダ名を連番化する", True))
        Me.CheckBoxフォルダ名を連番化する.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxフォルダ名を連番化する.Location = New System.Drawing.Point(360, 52)
        Me.CheckBoxフォルダ名を連番化する.Name = "CheckBoxフォルダ名を連番化する"
        Me.CheckBoxフォルダ名を連番化する.Size = New System.Drawing.Size(159, 22)
        Me.CheckBoxフォルダ名を連番化する.TabIndex = 47
        Me.CheckBoxフォルダ名を連番化する.Text = "フォルダ名を連番化する"
        Me.CheckBoxフォルダ名を連番化する.UseVisualStyleBackColor = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "F複写"
        Me.BindingSource2.DataSource = Me.設定DataSet1
        '
        'LabelTxt
        '
        Me.LabelTxt.AutoSize = True
        Me.LabelTxt.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTxt.Location = New System.Drawing.Point(260, 208)
        Me.LabelTxt.Name = "LabelTxt"
        Me.LabelTxt.Size = New System.Drawing.Size(30, 18)
        Me.LabelTxt.TabIndex = 48
        Me.LabelTxt.Text = ".tsv"
        '
        'ComboBoxC番号書式
        '
        Me.ComboBoxC番号書式.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource2, "Cフォルダ番号書式", True))
        Me.ComboBoxC番号書式.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxC番号書式.FormattingEnabled = True
        Me.ComboBoxC番号書式.Items.AddRange(New Object() {"0", "00", "000", "'pics'00", "'images'00"})
        Me.ComboBoxC番号書式.Location = New System.Drawing.Point(488, 96)
        Me.ComboBoxC番号書式.Name = "ComboBoxC番号書式"
        Me.ComboBoxC番号書式.Size = New System.Drawing.Size(100, 26)
        Me.ComboBoxC番号書式.TabIndex = 50
        Me.ComboBoxC番号書式.Text = "00"
        '
        'LabelTxtC
        '
        Me.LabelTxtC.AutoSize = True
        Me.LabelTxtC.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTxtC.Location = New System.Drawing.Point(576, 208)
        Me.LabelTxtC.Name = "LabelTxtC"
        Me.LabelTxtC.Size = New System.Drawing.Size(30, 18)
        Me.LabelTxtC.TabIndex = 60
        Me.LabelTxtC.Text = ".tsv"
        '
        'LabelCできます
        '
        Me.LabelCできます.AutoSize = True
        Me.LabelCできます.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCできます.Location = New System.Drawing.Point(352, 144)
        Me.LabelCできます.Name = "LabelCできます"
        Me.LabelCできます.Size = New System.Drawing.Size(282, 20)
        Me.LabelCできます.TabIndex = 57
        Me.LabelCできます.Text = "元のフォルダ名を辞書ファイルに記録できます"
        '
        'ComboBoxC分離記号
        '
        Me.ComboBoxC分離記号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource2, "C分離記号", True))
        Me.ComboBoxC分離記号.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxC分離記号.FormattingEnabled = True
        Me.ComboBoxC分離記号.Items.AddRange(New Object() {" ", ",", "_", "-"})
        Me.ComboBoxC分離記号.Location = New System.Drawing.Point(440, 272)
        Me.ComboBoxC分離記号.Name = "ComboBoxC分離記号"
        Me.ComboBoxC分離記号.Size = New System.Drawing.Size(56, 27)
        Me.ComboBoxC分離記号.TabIndex = 56
        Me.ComboBoxC分離記号.Text = " ,"
        '
        'Label分離記号C
        '
        Me.Label分離記号C.AutoSize = True
        Me.Label分離記号C.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label分離記号C.Location = New System.Drawing.Point(376, 280)
        Me.Label分離記号C.Name = "Label分離記号C"
        Me.Label分離記号C.Size = New System.Drawing.Size(56, 18)
        Me.Label分離記号C.TabIndex = 55
        Me.Label分離記号C.Text = "分離記号"
        '
        'CheckBoxC分離して辞書を作成する
        '
        Me.CheckBoxC分離して辞書を作成する.AutoSize = True
        Me.CheckBoxC分離して辞書を作成する.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource2, "C分割して辞書を作成する", True))
        Me.CheckBoxC分離して辞書を作成する.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxC分離して辞書を作成する.Location = New System.Drawing.Point(360, 244)
        Me.CheckBoxC分離して辞書を作成する.Name = "CheckBoxC分離して辞書を作成する"
        Me.CheckBoxC分離して辞書を作成する.Size = New System.Drawing.Size(250, 22)
        Me.CheckBoxC分離して辞書を作成する.TabIndex = 54
        Me.CheckBoxC分離して辞書を作成する.Text = "フォルダ名をtab分離して辞書を作成する"
        Me.CheckBoxC分離して辞書を作成する.UseVisualStyleBackColor = True
        '
        'LabelC作成辞書名
        '
        Me.LabelC作成辞書名.AutoSize = True
        Me.LabelC作成辞書名.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelC作成辞書名.Location = New System.Drawing.Point(360, 208)
        Me.LabelC作成辞書名.Name = "LabelC作成辞書名"
        Me.LabelC作成辞書名.Size = New System.Drawing.Size(104, 18)
        Me.LabelC作成辞書名.TabIndex = 52
        Me.LabelC作成辞書名.Text = "フォルダ名辞書名"
        '
        'TextBoxCファイル名辞書名
        '
        Me.TextBoxCファイル名辞書名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource2, "C辞書名", True))
        Me.TextBoxCファイル名辞書名.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCファイル名辞書名.Location = New System.Drawing.Point(480, 204)
        Me.TextBoxCファイル名辞書名.Name = "TextBoxCファイル名辞書名"
        Me.TextBoxCファイル名辞書名.Size = New System.Drawing.Size(92, 25)
        Me.TextBoxCファイル名辞書名.TabIndex = 51
        Me.TextBoxCファイル名辞書名.Text = "@folderName"
        '
        'CheckBoxファイル名を連番化する
        '
        Me.CheckBoxファイル名を連番化する.AutoSize = True
        Me.CheckBoxファイル名を連番化する.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "Bファイル名を連番化する", True))
        Me.CheckBoxファイル名を連番化する.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxファイル名を連番化する.Location = New System.Drawing.Point(32, 52)
        Me.CheckBoxファイル名を連番化する.Name = "CheckBoxファイル名を連番化する"
        Me.CheckBoxファイル名を連番化する.Size = New System.Drawing.Size(159, 22)
        Me.CheckBoxファイル名を連番化する.TabIndex = 62
        Me.CheckBoxファイル名を連番化する.Text = "ファイル名を連番化する"
        Me.CheckBoxファイル名を連番化する.UseVisualStyleBackColor = True
        '
        'CheckBoxCフォルダ名辞書を作成する
        '
        Me.CheckBoxCフォルダ名辞書を作成する.AutoSize = True
        Me.CheckBoxCフォルダ名辞書を作成する.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource2, "C辞書を作成する", True))
        Me.CheckBoxCフォルダ名辞書を作成する.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCフォルダ名辞書を作成する.Location = New System.Drawing.Point(344, 176)
        Me.CheckBoxCフォルダ名辞書を作成する.Name = "CheckBoxCフォルダ名辞書を作成する"
        Me.CheckBoxCフォルダ名辞書を作成する.Size = New System.Drawing.Size(171, 22)
        Me.CheckBoxCフォルダ名辞書を作成する.TabIndex = 63
        Me.CheckBoxCフォルダ名辞書を作成する.Text = "フォルダ名辞書を作成する"
        Me.CheckBoxCフォルダ名辞書を作成する.UseVisualStyleBackColor = True
        '
        'Formファイル複写設定B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 342)
        Me.Controls.Add(Me.CheckBoxCフォルダ名辞書を作成する)
        Me.Controls.Add(Me.CheckBoxファイル名を連番化する)
        Me.Controls.Add(Me.LabelTxtC)
        Me.Controls.Add(Me.LabelCできます)
        Me.Controls.Add(Me.ComboBoxC分離記号)
        Me.Controls.Add(Me.Label分離記号C)
        Me.Controls.Add(Me.CheckBoxC分離して辞書を作成する)
        Me.Controls.Add(Me.LabelC作成辞書名)
        Me.Controls.Add(Me.TextBoxCファイル名辞書名)
        Me.Controls.Add(Me.ComboBoxC番号書式)
        Me.Controls.Add(Me.LabelTxt)
        Me.Controls.Add(Me.CheckBoxフォルダ名を連番化する)
        Me.Controls.Add(Me.Labelフォルダ名番号書式)
        Me.Controls.Add(Me.LabelBできます)
        Me.Controls.Add(Me.ComboBoxB分離記号)
        Me.Controls.Add(Me.Label分離記号)
        Me.Controls.Add(Me.CheckBoxB分離して辞書を作成する)
        Me.Controls.Add(Me.CheckBoxBファイル名辞書を作成する)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label作成辞書名)
        Me.Controls.Add(Me.TextBoxBファイル名辞書名)
        Me.Controls.Add(Me.Labelファイル名番号書式)
        Me.Controls.Add(Me.ComboBoxB番号書式)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(672, 379)
        Me.Name = "Formファイル複写設定B"
        Me.Text = "ファイル連番化複写設定"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label作成辞書名 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBファイル名辞書名 As System.Windows.Forms.TextBox
    Friend WithEvents Labelファイル名番号書式 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxB番号書式 As System.Windows.Forms.ComboBox
    Friend WithEvents 設定DataSet1 As HomePageMatrix.設定DataSet
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBファイル名辞書を作成する As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB分離して辞書を作成する As System.Windows.Forms.CheckBox
    Friend WithEvents Label分離記号 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxB分離記号 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBできます As System.Windows.Forms.Label
    Friend WithEvents Labelフォルダ名番号書式 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxフォルダ名を連番化する As System.Windows.Forms.CheckBox
    Friend WithEvents LabelTxt As System.Windows.Forms.Label
    Friend WithEvents ComboBoxC番号書式 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTxtC As System.Windows.Forms.Label
    Friend WithEvents LabelCできます As System.Windows.Forms.Label
    Friend WithEvents ComboBoxC分離記号 As System.Windows.Forms.ComboBox
    Friend WithEvents Label分離記号C As System.Windows.Forms.Label
    Friend WithEvents CheckBoxC分離して辞書を作成する As System.Windows.Forms.CheckBox
    Friend WithEvents LabelC作成辞書名 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCファイル名辞書名 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxファイル名を連番化する As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCフォルダ名辞書を作成する As System.Windows.Forms.CheckBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
End Class
