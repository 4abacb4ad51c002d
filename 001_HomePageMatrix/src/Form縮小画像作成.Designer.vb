<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form縮小画像作成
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form縮小画像作成))
        Me.CheckBox透かしマーク指示 = New System.Windows.Forms.CheckBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.設定DataSet1 = New HomePageMatrix.設定DataSet()
        Me.ComboBox補完方法 = New System.Windows.Forms.ComboBox()
        Me.Label透かし表示サイズ率 = New System.Windows.Forms.Label()
        Me.Label7Ps = New System.Windows.Forms.Label()
        Me.TextBoxマークサイズ率 = New System.Windows.Forms.TextBox()
        Me.Labelピクセル = New System.Windows.Forms.Label()
        Me.TextBox縮小枠 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown表示率 = New System.Windows.Forms.NumericUpDown()
        Me.jpg画像品質 = New System.Windows.Forms.NumericUpDown()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label透かしマーク位置 = New System.Windows.Forms.Label()
        Me.ComboBox位置 = New System.Windows.Forms.ComboBox()
        Me.LabelPs = New System.Windows.Forms.Label()
        Me.Label透かし表示度 = New System.Windows.Forms.Label()
        Me.Button実行 = New System.Windows.Forms.Button()
        Me.ButtonMarkFile = New System.Windows.Forms.Button()
        Me.TextBoxMarkFile = New System.Windows.Forms.TextBox()
        Me.ButtonWriteFolder = New System.Windows.Forms.Button()
        Me.ButtonReadFolder = New System.Windows.Forms.Button()
        Me.TextBoxWriteFolder = New System.Windows.Forms.TextBox()
        Me.TextBoxReadfolder = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Labeljpg画像品質 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button追加 = New System.Windows.Forms.Button()
        Me.Button削除 = New System.Windows.Forms.Button()
        Me.CheckBoxサブフォルダも処理 = New System.Windows.Forms.CheckBox()
        Me.ComboBox既存時 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox一括処理対象 = New System.Windows.Forms.CheckBox()
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button一括実行 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBox名前 = New System.Windows.Forms.TextBox()
        Me.Button上移動 = New System.Windows.Forms.Button()
        Me.Button下移動 = New System.Windows.Forms.Button()
        Me.Numericマーク位置横 = New System.Windows.Forms.NumericUpDown()
        Me.Labelマーク位置横 = New System.Windows.Forms.Label()
        Me.Labelマーク位置縦 = New System.Windows.Forms.Label()
        Me.Numericマーク位置縦 = New System.Windows.Forms.NumericUpDown()
        Me.Labelマーク位置縦ps = New System.Windows.Forms.Label()
        Me.ComboBox縮小枠型 = New System.Windows.Forms.ComboBox()
        Me.ComboBox拡大指定 = New System.Windows.Forms.ComboBox()
        Me.CheckBox縮小指示 = New System.Windows.Forms.CheckBox()
        Me.ComboBox出力画像種別 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button画像生成フォルダ = New System.Windows.Forms.Button()
        Me.Button透かし画像ファイル = New System.Windows.Forms.Button()
        Me.Button処理対象画像フォルダ = New System.Windows.Forms.Button()
        Me.CheckBoxExif複写 = New System.Windows.Forms.CheckBox()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown表示率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jpg画像品質, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numericマーク位置横, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numericマーク位置縦, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBox透かしマーク指示
        '
        Me.CheckBox透かしマーク指示.AutoSize = True
        Me.CheckBox透かしマーク指示.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox透かしマーク指示.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "透かしマーク指示", True))
        Me.CheckBox透かしマーク指示.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox透かしマーク指示.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox透かしマーク指示.Location = New System.Drawing.Point(80, 88)
        Me.CheckBox透かしマーク指示.Name = "CheckBox透かしマーク指示"
        Me.CheckBox透かしマーク指示.Size = New System.Drawing.Size(99, 22)
        Me.CheckBox透かしマーク指示.TabIndex = 60
        Me.CheckBox透かしマーク指示.Text = "透かしマーク"
        Me.CheckBox透かしマーク指示.UseVisualStyleBackColor = False
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "pcopy定義"
        Me.BindingSource1.DataSource = Me.設定DataSet1
        '
        '設定DataSet1
        '
        Me.設定DataSet1.DataSetName = "設定DataSet"
        Me.設定DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox補完方法
        '
        Me.ComboBox補完方法.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "補完方法", True))
        Me.ComboBox補完方法.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox補完方法.Items.AddRange(New Object() {"低品質補間", "最近傍補間", "Default", "Bilinear", "Bicubic", "高品質Bilinear", "高品質Bicubic", "高品質補間"})
        Me.ComboBox補完方法.Location = New System.Drawing.Point(376, 216)
        Me.ComboBox補完方法.Name = "ComboBox補完方法"
        Me.ComboBox補完方法.Size = New System.Drawing.Size(112, 26)
        Me.ComboBox補完方法.TabIndex = 57
        Me.ComboBox補完方法.Text = "高品質補間"
        '
        'Label透かし表示サイズ率
        '
        Me.Label透かし表示サイズ率.BackColor = System.Drawing.Color.Transparent
        Me.Label透かし表示サイズ率.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label透かし表示サイズ率.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label透かし表示サイズ率.Location = New System.Drawing.Point(328, 92)
        Me.Label透かし表示サイズ率.Name = "Label透かし表示サイズ率"
        Me.Label透かし表示サイズ率.Size = New System.Drawing.Size(87, 19)
        Me.Label透かし表示サイズ率.TabIndex = 56
        Me.Label透かし表示サイズ率.Text = "マークサイズ"
        Me.Label透かし表示サイズ率.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7Ps
        '
        Me.Label7Ps.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7Ps.Location = New System.Drawing.Point(456, 92)
        Me.Label7Ps.Name = "Label7Ps"
        Me.Label7Ps.Size = New System.Drawing.Size(24, 20)
        Me.Label7Ps.TabIndex = 55
        Me.Label7Ps.Text = "%"
        Me.Label7Ps.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxマークサイズ率
        '
        Me.TextBoxマークサイズ率.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "マークサイズ率", True))
        Me.TextBoxマークサイズ率.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxマークサイズ率.Location = New System.Drawing.Point(416, 88)
        Me.TextBoxマークサイズ率.Name = "TextBoxマークサイズ率"
        Me.TextBoxマークサイズ率.Size = New System.Drawing.Size(40, 25)
        Me.TextBoxマークサイズ率.TabIndex = 54
        Me.TextBoxマークサイズ率.Text = "30"
        Me.TextBoxマークサイズ率.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Labelピクセル
        '
        Me.Labelピクセル.AutoSize = True
        Me.Labelピクセル.BackColor = System.Drawing.Color.Transparent
        Me.Labelピクセル.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelピクセル.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labelピクセル.Location = New System.Drawing.Point(257, 273)
        Me.Labelピクセル.Name = "Labelピクセル"
        Me.Labelピクセル.Size = New System.Drawing.Size(68, 18)
        Me.Labelピクセル.TabIndex = 52
        Me.Labelピクセル.Text = "ピクセルの"
        '
        'TextBox縮小枠
        '
        Me.TextBox縮小枠.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "縮小枠", True))
        Me.TextBox縮小枠.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox縮小枠.Location = New System.Drawing.Point(217, 269)
        Me.TextBox縮小枠.Name = "TextBox縮小枠"
        Me.TextBox縮小枠.Size = New System.Drawing.Size(42, 25)
        Me.TextBox縮小枠.TabIndex = 51
        Me.TextBox縮小枠.Text = "200"
        Me.TextBox縮小枠.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown表示率
        '
        Me.NumericUpDown表示率.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "表示率", True))
        Me.NumericUpDown表示率.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown表示率.Location = New System.Drawing.Point(256, 88)
        Me.NumericUpDown表示率.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown表示率.Name = "NumericUpDown表示率"
        Me.NumericUpDown表示率.Size = New System.Drawing.Size(44, 25)
        Me.NumericUpDown表示率.TabIndex = 50
        Me.NumericUpDown表示率.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown表示率.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'jpg画像品質
        '
        Me.jpg画像品質.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource2, "jpg品質", True))
        Me.jpg画像品質.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.jpg画像品質.Location = New System.Drawing.Point(320, 216)
        Me.jpg画像品質.Name = "jpg画像品質"
        Me.jpg画像品質.Size = New System.Drawing.Size(43, 25)
        Me.jpg画像品質.TabIndex = 46
        Me.jpg画像品質.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.jpg画像品質.Value = New Decimal(New Integer() {85, 0, 0, 0})
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "pcopy定義"
        Me.BindingSource2.DataSource = Me.設定DataSet1
        '
        'Label透かしマーク位置
        '
        Me.Label透かしマーク位置.BackColor = System.Drawing.Color.Transparent
        Me.Label透かしマーク位置.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label透かしマーク位置.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label透かしマーク位置.Location = New System.Drawing.Point(488, 92)
        Me.Label透かしマーク位置.Name = "Label透かしマーク位置"
        Me.Label透かしマーク位置.Size = New System.Drawing.Size(72, 16)
        Me.Label透かしマーク位置.TabIndex = 45
        Me.Label透かしマーク位置.Text = "マーク位置"
        Me.Label透かしマーク位置.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox位置
        '
        Me.ComboBox位置.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "マーク位置", True))
        Me.ComboBox位置.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox位置.Items.AddRange(New Object() {"中央", "左上", "右上", "左下", "右下", "上", "下", "左", "右"})
        Me.ComboBox位置.Location = New System.Drawing.Point(560, 88)
        Me.ComboBox位置.MaxDropDownItems = 10
        Me.ComboBox位置.Name = "ComboBox位置"
        Me.ComboBox位置.Size = New System.Drawing.Size(48, 26)
        Me.ComboBox位置.TabIndex = 44
        '
        'LabelPs
        '
        Me.LabelPs.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPs.Location = New System.Drawing.Point(300, 88)
        Me.LabelPs.Name = "LabelPs"
        Me.LabelPs.Size = New System.Drawing.Size(22, 22)
        Me.LabelPs.TabIndex = 42
        Me.LabelPs.Text = "%"
        Me.LabelPs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label透かし表示度
        '
        Me.Label透かし表示度.BackColor = System.Drawing.Color.Transparent
        Me.Label透かし表示度.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label透かし表示度.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label透かし表示度.Location = New System.Drawing.Point(180, 90)
        Me.Label透かし表示度.Name = "Label透かし表示度"
        Me.Label透かし表示度.Size = New System.Drawing.Size(74, 19)
        Me.Label透かし表示度.TabIndex = 41
        Me.Label透かし表示度.Text = "透明表示度"
        Me.Label透かし表示度.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button実行
        '
        Me.Button実行.BackColor = System.Drawing.SystemColors.Control
        Me.Button実行.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button実行.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button実行.Location = New System.Drawing.Point(544, 264)
        Me.Button実行.Name = "Button実行"
        Me.Button実行.Size = New System.Drawing.Size(96, 32)
        Me.Button実行.TabIndex = 43
        Me.Button実行.Text = "作成実行"
        Me.Button実行.UseVisualStyleBackColor = False
        '
        'ButtonMarkFile
        '
        Me.ButtonMarkFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMarkFile.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMarkFile.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMarkFile.Location = New System.Drawing.Point(751, 120)
        Me.ButtonMarkFile.Name = "ButtonMarkFile"
        Me.ButtonMarkFile.Size = New System.Drawing.Size(40, 28)
        Me.ButtonMarkFile.TabIndex = 40
        Me.ButtonMarkFile.TabStop = False
        Me.ButtonMarkFile.Text = "参照"
        Me.ButtonMarkFile.UseVisualStyleBackColor = False
        '
        'TextBoxMarkFile
        '
        Me.TextBoxMarkFile.AllowDrop = True
        Me.TextBoxMarkFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxMarkFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "MarkFile", True))
        Me.TextBoxMarkFile.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxMarkFile.Location = New System.Drawing.Point(216, 120)
        Me.TextBoxMarkFile.Name = "TextBoxMarkFile"
        Me.TextBoxMarkFile.Size = New System.Drawing.Size(535, 25)
        Me.TextBoxMarkFile.TabIndex = 39
        '
        'ButtonWriteFolder
        '
        Me.ButtonWriteFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonWriteFolder.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWriteFolder.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonWriteFolder.Location = New System.Drawing.Point(751, 160)
        Me.ButtonWriteFolder.Name = "ButtonWriteFolder"
        Me.ButtonWriteFolder.Size = New System.Drawing.Size(40, 26)
        Me.ButtonWriteFolder.TabIndex = 37
        Me.ButtonWriteFolder.TabStop = False
        Me.ButtonWriteFolder.Text = "参照"
        Me.ButtonWriteFolder.UseVisualStyleBackColor = False
        '
        'ButtonReadFolder
        '
        Me.ButtonReadFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReadFolder.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonReadFolder.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonReadFolder.Location = New System.Drawing.Point(751, 44)
        Me.ButtonReadFolder.Name = "ButtonReadFolder"
        Me.ButtonReadFolder.Size = New System.Drawing.Size(40, 27)
        Me.ButtonReadFolder.TabIndex = 34
        Me.ButtonReadFolder.TabStop = False
        Me.ButtonReadFolder.Text = "参照"
        Me.ButtonReadFolder.UseVisualStyleBackColor = False
        '
        'TextBoxWriteFolder
        '
        Me.TextBoxWriteFolder.AllowDrop = True
        Me.TextBoxWriteFolder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxWriteFolder.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource2, "WriteFolder", True))
        Me.TextBoxWriteFolder.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxWriteFolder.Location = New System.Drawing.Point(216, 160)
        Me.TextBoxWriteFolder.Name = "TextBoxWriteFolder"
        Me.TextBoxWriteFolder.Size = New System.Drawing.Size(535, 25)
        Me.TextBoxWriteFolder.TabIndex = 36
        '
        'TextBoxReadfolder
        '
        Me.TextBoxReadfolder.AllowDrop = True
        Me.TextBoxReadfolder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxReadfolder.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource2, "ReadFolder", True))
        Me.TextBoxReadfolder.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxReadfolder.Location = New System.Drawing.Point(216, 45)
        Me.TextBoxReadfolder.Name = "TextBoxReadfolder"
        Me.TextBoxReadfolder.Size = New System.Drawing.Size(535, 25)
        Me.TextBoxReadfolder.TabIndex = 33
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Location = New System.Drawing.Point(680, 196)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(111, 94)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(72, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 20)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "作成画像種別"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeljpg画像品質
        '
        Me.Labeljpg画像品質.BackColor = System.Drawing.Color.Transparent
        Me.Labeljpg画像品質.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljpg画像品質.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labeljpg画像品質.Location = New System.Drawing.Point(232, 220)
        Me.Labeljpg画像品質.Name = "Labeljpg画像品質"
        Me.Labeljpg画像品質.Size = New System.Drawing.Size(99, 15)
        Me.Labeljpg画像品質.TabIndex = 47
        Me.Labeljpg画像品質.Text = "JPEG画像品質"
        Me.Labeljpg画像品質.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBox1.DataSource = Me.BindingSource1
        Me.ListBox1.DisplayMember = "名前"
        Me.ListBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(64, 194)
        Me.ListBox1.TabIndex = 61
        Me.ListBox1.ValueMember = "ID"
        '
        'Button追加
        '
        Me.Button追加.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button追加.BackColor = System.Drawing.SystemColors.Control
        Me.Button追加.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button追加.Location = New System.Drawing.Point(0, 194)
        Me.Button追加.Name = "Button追加"
        Me.Button追加.Size = New System.Drawing.Size(64, 28)
        Me.Button追加.TabIndex = 62
        Me.Button追加.TabStop = False
        Me.Button追加.Text = "設定追加"
        Me.Button追加.UseVisualStyleBackColor = False
        '
        'Button削除
        '
        Me.Button削除.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button削除.BackColor = System.Drawing.SystemColors.Control
        Me.Button削除.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button削除.Location = New System.Drawing.Point(0, 222)
        Me.Button削除.Name = "Button削除"
        Me.Button削除.Size = New System.Drawing.Size(64, 23)
        Me.Button削除.TabIndex = 63
        Me.Button削除.TabStop = False
        Me.Button削除.Text = "設定削除"
        Me.Button削除.UseVisualStyleBackColor = False
        '
        'CheckBoxサブフォルダも処理
        '
        Me.CheckBoxサブフォルダも処理.AutoSize = True
        Me.CheckBoxサブフォルダも処理.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxサブフォルダも処理.Checked = True
        Me.CheckBoxサブフォルダも処理.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxサブフォルダも処理.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "サブフォルダも処理", True))
        Me.CheckBoxサブフォルダも処理.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxサブフォルダも処理.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxサブフォルダも処理.Location = New System.Drawing.Point(560, 12)
        Me.CheckBoxサブフォルダも処理.Name = "CheckBoxサブフォルダも処理"
        Me.CheckBoxサブフォルダも処理.Size = New System.Drawing.Size(135, 22)
        Me.CheckBoxサブフォルダも処理.TabIndex = 64
        Me.CheckBoxサブフォルダも処理.Text = "サブフォルダも処理"
        Me.CheckBoxサブフォルダも処理.UseVisualStyleBackColor = False
        '
        'ComboBox既存時
        '
        Me.ComboBox既存時.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "既存時", True))
        Me.ComboBox既存時.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox既存時.Items.AddRange(New Object() {"上書き", "スキップ", "新画像更新"})
        Me.ComboBox既存時.Location = New System.Drawing.Point(552, 216)
        Me.ComboBox既存時.Name = "ComboBox既存時"
        Me.ComboBox既存時.Size = New System.Drawing.Size(88, 26)
        Me.ComboBox既存時.TabIndex = 65
        Me.ComboBox既存時.Text = "新画像更新"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(496, 220)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "既存時"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox一括処理対象
        '
        Me.CheckBox一括処理対象.AutoSize = True
        Me.CheckBox一括処理対象.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox一括処理対象.Checked = True
        Me.CheckBox一括処理対象.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox一括処理対象.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "一括処理対象", True))
        Me.CheckBox一括処理対象.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox一括処理対象.ForeColor = System.Drawing.Color.Navy
        Me.CheckBox一括処理対象.Location = New System.Drawing.Point(80, 8)
        Me.CheckBox一括処理対象.Name = "CheckBox一括処理対象"
        Me.CheckBox一括処理対象.Size = New System.Drawing.Size(99, 22)
        Me.CheckBox一括処理対象.TabIndex = 67
        Me.CheckBox一括処理対象.Text = "一括実行対象"
        Me.CheckBox一括処理対象.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox一括処理対象.UseVisualStyleBackColor = False
        '
        'TextBoxID
        '
        Me.TextBoxID.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "ID", True))
        Me.TextBoxID.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxID.Location = New System.Drawing.Point(768, 0)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.Size = New System.Drawing.Size(32, 25)
        Me.TextBoxID.TabIndex = 68
        Me.TextBoxID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxID.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(216, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 16)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "設定名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button一括実行
        '
        Me.Button一括実行.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button一括実行.BackColor = System.Drawing.SystemColors.Control
        Me.Button一括実行.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button一括実行.Location = New System.Drawing.Point(0, 270)
        Me.Button一括実行.Name = "Button一括実行"
        Me.Button一括実行.Size = New System.Drawing.Size(64, 40)
        Me.Button一括実行.TabIndex = 70
        Me.Button一括実行.TabStop = False
        Me.Button一括実行.Text = "一括実行"
        Me.Button一括実行.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(80, 297)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(711, 11)
        Me.ProgressBar1.TabIndex = 71
        Me.ProgressBar1.Visible = False
        '
        'TextBox名前
        '
        Me.TextBox名前.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "名前", True))
        Me.TextBox名前.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox名前.Location = New System.Drawing.Point(280, 8)
        Me.TextBox名前.Name = "TextBox名前"
        Me.TextBox名前.Size = New System.Drawing.Size(104, 25)
        Me.TextBox名前.TabIndex = 72
        '
        'Button上移動
        '
        Me.Button上移動.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button上移動.BackColor = System.Drawing.SystemColors.Control
        Me.Button上移動.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button上移動.Location = New System.Drawing.Point(0, 246)
        Me.Button上移動.Name = "Button上移動"
        Me.Button上移動.Size = New System.Drawing.Size(32, 23)
        Me.Button上移動.TabIndex = 73
        Me.Button上移動.TabStop = False
        Me.Button上移動.Text = "↑"
        Me.Button上移動.UseVisualStyleBackColor = False
        '
        'Button下移動
        '
        Me.Button下移動.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button下移動.BackColor = System.Drawing.SystemColors.Control
        Me.Button下移動.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button下移動.Location = New System.Drawing.Point(32, 246)
        Me.Button下移動.Name = "Button下移動"
        Me.Button下移動.Size = New System.Drawing.Size(32, 23)
        Me.Button下移動.TabIndex = 74
        Me.Button下移動.TabStop = False
        Me.Button下移動.Text = "↓"
        Me.Button下移動.UseVisualStyleBackColor = False
        '
        'Numericマーク位置横
        '
        Me.Numericマーク位置横.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "マーク位置横", True))
        Me.Numericマーク位置横.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Numericマーク位置横.Location = New System.Drawing.Point(640, 88)
        Me.Numericマーク位置横.Name = "Numericマーク位置横"
        Me.Numericマーク位置横.Size = New System.Drawing.Size(48, 25)
        Me.Numericマーク位置横.TabIndex = 75
        '
        'Labelマーク位置横
        '
        Me.Labelマーク位置横.AutoSize = True
        Me.Labelマーク位置横.BackColor = System.Drawing.Color.Transparent
        Me.Labelマーク位置横.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelマーク位置横.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labelマーク位置横.Location = New System.Drawing.Point(616, 92)
        Me.Labelマーク位置横.Name = "Labelマーク位置横"
        Me.Labelマーク位置横.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Labelマーク位置横.Size = New System.Drawing.Size(20, 18)
        Me.Labelマーク位置横.TabIndex = 76
        Me.Labelマーク位置横.Text = "横"
        Me.Labelマーク位置横.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelマーク位置縦
        '
        Me.Labelマーク位置縦.AutoSize = True
        Me.Labelマーク位置縦.BackColor = System.Drawing.Color.Transparent
        Me.Labelマーク位置縦.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelマーク位置縦.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labelマーク位置縦.Location = New System.Drawing.Point(696, 92)
        Me.Labelマーク位置縦.Name = "Labelマーク位置縦"
        Me.Labelマーク位置縦.Size = New System.Drawing.Size(20, 18)
        Me.Labelマーク位置縦.TabIndex = 78
        Me.Labelマーク位置縦.Text = "縦"
        Me.Labelマーク位置縦.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Numericマーク位置縦
        '
        Me.Numericマーク位置縦.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "マーク位置縦", True))
        Me.Numericマーク位置縦.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Numericマーク位置縦.Location = New System.Drawing.Point(720, 88)
        Me.Numericマーク位置縦.Name = "Numericマーク位置縦"
        Me.Numericマーク位置縦.Size = New System.Drawing.Size(48, 25)
        Me.Numericマーク位置縦.TabIndex = 77
        '
        'Labelマーク位置縦ps
        '
        Me.Labelマーク位置縦ps.AutoSize = True
        Me.Labelマーク位置縦ps.BackColor = System.Drawing.Color.Transparent
        Me.Labelマーク位置縦ps.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelマーク位置縦ps.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labelマーク位置縦ps.Location = New System.Drawing.Point(768, 92)
        Me.Labelマーク位置縦ps.Name = "Labelマーク位置縦ps"
        Me.Labelマーク位置縦ps.Size = New System.Drawing.Size(20, 18)
        Me.Labelマーク位置縦ps.TabIndex = 79
        Me.Labelマーク位置縦ps.Text = "%"
        '
        'ComboBox縮小枠型
        '
        Me.ComboBox縮小枠型.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "縮小枠型", True))
        Me.ComboBox縮小枠型.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox縮小枠型.Items.AddRange(New Object() {"正方形内", "横幅指定", "縦幅指定", "対角線長"})
        Me.ComboBox縮小枠型.Location = New System.Drawing.Point(328, 268)
        Me.ComboBox縮小枠型.Name = "ComboBox縮小枠型"
        Me.ComboBox縮小枠型.Size = New System.Drawing.Size(72, 26)
        Me.ComboBox縮小枠型.TabIndex = 80
        Me.ComboBox縮小枠型.Text = "正方形内"
        '
        'ComboBox拡大指定
        '
        Me.ComboBox拡大指定.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "拡大指定", True))
        Me.ComboBox拡大指定.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox拡大指定.Items.AddRange(New Object() {"拡大はしない", "拡大もする"})
        Me.ComboBox拡大指定.Location = New System.Drawing.Point(408, 268)
        Me.ComboBox拡大指定.Name = "ComboBox拡大指定"
        Me.ComboBox拡大指定.Size = New System.Drawing.Size(104, 26)
        Me.ComboBox拡大指定.TabIndex = 81
        Me.ComboBox拡大指定.Text = "拡大はしない"
        '
        'CheckBox縮小指示
        '
        Me.CheckBox縮小指示.AutoSize = True
        Me.CheckBox縮小指示.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox縮小指示.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "縮小指示", True))
        Me.CheckBox縮小指示.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox縮小指示.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox縮小指示.Location = New System.Drawing.Point(112, 272)
        Me.CheckBox縮小指示.Name = "CheckBox縮小指示"
        Me.CheckBox縮小指示.Size = New System.Drawing.Size(75, 22)
        Me.CheckBox縮小指示.TabIndex = 82
        Me.CheckBox縮小指示.Text = "縮小指示"
        Me.CheckBox縮小指示.UseVisualStyleBackColor = False
        '
        'ComboBox出力画像種別
        '
        Me.ComboBox出力画像種別.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "作成画像種別", True))
        Me.ComboBox出力画像種別.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox出力画像種別.FormattingEnabled = True
        Me.ComboBox出力画像種別.Items.AddRange(New Object() {"jpg", "bmp", "gif", "tif", "png"})
        Me.ComboBox出力画像種別.Location = New System.Drawing.Point(160, 216)
        Me.ComboBox出力画像種別.Name = "ComboBox出力画像種別"
        Me.ComboBox出力画像種別.Size = New System.Drawing.Size(48, 26)
        Me.ComboBox出力画像種別.TabIndex = 83
        Me.ComboBox出力画像種別.Text = "jpg"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BindingSource2
        Me.ComboBox1.DisplayMember = "名前"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(416, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(24, 20)
        Me.ComboBox1.TabIndex = 84
        Me.ComboBox1.Visible = False
        '
        'Button画像生成フォルダ
        '
        Me.Button画像生成フォルダ.BackColor = System.Drawing.Color.AliceBlue
        Me.Button画像生成フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button画像生成フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button画像生成フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button画像生成フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button画像生成フォルダ.ForeColor = System.Drawing.Color.Teal
        Me.Button画像生成フォルダ.Location = New System.Drawing.Point(72, 160)
        Me.Button画像生成フォルダ.Name = "Button画像生成フォルダ"
        Me.Button画像生成フォルダ.Size = New System.Drawing.Size(144, 28)
        Me.Button画像生成フォルダ.TabIndex = 85
        Me.Button画像生成フォルダ.Text = "画像生成フォルダ"
        Me.Button画像生成フォルダ.UseVisualStyleBackColor = False
        '
        'Button透かし画像ファイル
        '
        Me.Button透かし画像ファイル.BackColor = System.Drawing.Color.AliceBlue
        Me.Button透かし画像ファイル.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button透かし画像ファイル.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button透かし画像ファイル.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button透かし画像ファイル.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button透かし画像ファイル.ForeColor = System.Drawing.Color.Teal
        Me.Button透かし画像ファイル.Location = New System.Drawing.Point(72, 120)
        Me.Button透かし画像ファイル.Name = "Button透かし画像ファイル"
        Me.Button透かし画像ファイル.Size = New System.Drawing.Size(144, 28)
        Me.Button透かし画像ファイル.TabIndex = 86
        Me.Button透かし画像ファイル.Text = "透かし画像ファイル"
        Me.Button透かし画像ファイル.UseVisualStyleBackColor = False
        '
        'Button処理対象画像フォルダ
        '
        Me.Button処理対象画像フォルダ.BackColor = System.Drawing.Color.AliceBlue
        Me.Button処理対象画像フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button処理対象画像フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button処理対象画像フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button処理対象画像フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button処理対象画像フォルダ.ForeColor = System.Drawing.Color.Teal
        Me.Button処理対象画像フォルダ.Location = New System.Drawing.Point(72, 44)
        Me.Button処理対象画像フォルダ.Name = "Button処理対象画像フォルダ"
        Me.Button処理対象画像フォルダ.Size = New System.Drawing.Size(144, 28)
        Me.Button処理対象画像フォルダ.TabIndex = 87
        Me.Button処理対象画像フォルダ.Text = "処理対象画像フォルダ"
        Me.Button処理対象画像フォルダ.UseVisualStyleBackColor = False
        '
        'CheckBoxExif複写
        '
        Me.CheckBoxExif複写.AutoSize = True
        Me.CheckBoxExif複写.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxExif複写.Checked = True
        Me.CheckBoxExif複写.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxExif複写.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource2, "Exif複写", True))
        Me.CheckBoxExif複写.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxExif複写.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxExif複写.Location = New System.Drawing.Point(264, 244)
        Me.CheckBoxExif複写.Name = "CheckBoxExif複写"
        Me.CheckBoxExif複写.Size = New System.Drawing.Size(72, 22)
        Me.CheckBoxExif複写.TabIndex = 88
        Me.CheckBoxExif複写.Text = "Exif情報"
        Me.CheckBoxExif複写.UseVisualStyleBackColor = False
        '
        'Form縮小画像作成
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(804, 309)
        Me.Controls.Add(Me.CheckBoxExif複写)
        Me.Controls.Add(Me.Button処理対象画像フォルダ)
        Me.Controls.Add(Me.Button透かし画像ファイル)
        Me.Controls.Add(Me.Button画像生成フォルダ)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox出力画像種別)
        Me.Controls.Add(Me.CheckBox縮小指示)
        Me.Controls.Add(Me.ComboBox拡大指定)
        Me.Controls.Add(Me.ComboBox縮小枠型)
        Me.Controls.Add(Me.Labelマーク位置縦ps)
        Me.Controls.Add(Me.Labelマーク位置縦)
        Me.Controls.Add(Me.Numericマーク位置縦)
        Me.Controls.Add(Me.Numericマーク位置横)
        Me.Controls.Add(Me.Button下移動)
        Me.Controls.Add(Me.Button上移動)
        Me.Controls.Add(Me.TextBox名前)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button一括実行)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxID)
        Me.Controls.Add(Me.CheckBox一括処理対象)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox既存時)
        Me.Controls.Add(Me.CheckBoxサブフォルダも処理)
        Me.Controls.Add(Me.Button削除)
        Me.Controls.Add(Me.Button追加)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.CheckBox透かしマーク指示)
        Me.Controls.Add(Me.ComboBox補完方法)
        Me.Controls.Add(Me.Label透かし表示サイズ率)
        Me.Controls.Add(Me.Label7Ps)
        Me.Controls.Add(Me.TextBoxマークサイズ率)
        Me.Controls.Add(Me.Labelピクセル)
        Me.Controls.Add(Me.TextBox縮小枠)
        Me.Controls.Add(Me.NumericUpDown表示率)
        Me.Controls.Add(Me.jpg画像品質)
        Me.Controls.Add(Me.Label透かしマーク位置)
        Me.Controls.Add(Me.ComboBox位置)
        Me.Controls.Add(Me.LabelPs)
        Me.Controls.Add(Me.Label透かし表示度)
        Me.Controls.Add(Me.Button実行)
        Me.Controls.Add(Me.ButtonMarkFile)
        Me.Controls.Add(Me.TextBoxMarkFile)
        Me.Controls.Add(Me.ButtonWriteFolder)
        Me.Controls.Add(Me.ButtonReadFolder)
        Me.Controls.Add(Me.TextBoxWriteFolder)
        Me.Controls.Add(Me.TextBoxReadfolder)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Labeljpg画像品質)
        Me.Controls.Add(Me.Labelマーク位置横)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(812, 346)
        Me.Name = "Form縮小画像作成"
        Me.Text = "縮小画像作成"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown表示率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jpg画像品質, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numericマーク位置横, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numericマーク位置縦, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox透かしマーク指示 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox補完方法 As System.Windows.Forms.ComboBox
    Friend WithEvents Label透かし表示サイズ率 As System.Windows.Forms.Label
    Friend WithEvents Label7Ps As System.Windows.Forms.Label
    Friend WithEvents TextBoxマークサイズ率 As System.Windows.Forms.TextBox
    Friend WithEvents Labelピクセル As System.Windows.Forms.Label
    Friend WithEvents TextBox縮小枠 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown表示率 As System.Windows.Forms.NumericUpDown
    Friend WithEvents jpg画像品質 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label透かしマーク位置 As System.Windows.Forms.Label
    Friend WithEvents ComboBox位置 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPs As System.Windows.Forms.Label
    Friend WithEvents Label透かし表示度 As System.Windows.Forms.Label
    Friend WithEvents Button実行 As System.Windows.Forms.Button
    Friend WithEvents ButtonMarkFile As System.Windows.Forms.Button
    Friend WithEvents TextBoxMarkFile As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWriteFolder As System.Windows.Forms.Button
    Friend WithEvents ButtonReadFolder As System.Windows.Forms.Button
    Friend WithEvents TextBoxWriteFolder As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReadfolder As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Labeljpg画像品質 As System.Windows.Forms.Label
    Friend WithEvents 設定DataSet1 As HomePageMatrix.設定DataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button追加 As System.Windows.Forms.Button
    Friend WithEvents Button削除 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxサブフォルダも処理 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox既存時 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox一括処理対象 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button一括実行 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox名前 As System.Windows.Forms.TextBox
    Friend WithEvents Button上移動 As System.Windows.Forms.Button
    Friend WithEvents Button下移動 As System.Windows.Forms.Button
    Friend WithEvents Numericマーク位置横 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Labelマーク位置横 As System.Windows.Forms.Label
    Friend WithEvents Labelマーク位置縦 As System.Windows.Forms.Label
    Friend WithEvents Numericマーク位置縦 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Labelマーク位置縦ps As System.Windows.Forms.Label
    Friend WithEvents ComboBox縮小枠型 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox拡大指定 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox縮小指示 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox出力画像種別 As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button画像生成フォルダ As System.Windows.Forms.Button
    Friend WithEvents Button透かし画像ファイル As System.Windows.Forms.Button
    Friend WithEvents Button処理対象画像フォルダ As System.Windows.Forms.Button
    Friend WithEvents CheckBoxExif複写 As System.Windows.Forms.CheckBox
End Class
