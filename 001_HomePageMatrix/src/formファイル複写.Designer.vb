<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formファイル複写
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formファイル複写))
        Me.Button画像フォルダ = New System.Windows.Forms.Button()
        Me.Button参照1 = New System.Windows.Forms.Button()
        Me.TextBox元フォルダ = New System.Windows.Forms.TextBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.設定DataSet = New HomePageMatrix.設定DataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button参照2 = New System.Windows.Forms.Button()
        Me.TextBox先フォルダ = New System.Windows.Forms.TextBox()
        Me.Button複写実行 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button設定削除 = New System.Windows.Forms.Button()
        Me.Button追加 = New System.Windows.Forms.Button()
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.TextBox名前 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox複写方式 = New System.Windows.Forms.ComboBox()
        Me.Button設定 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ComboBox複写条件 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBoxサブフォルダ処理 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox削除指定 = New System.Windows.Forms.ComboBox()
        Me.Button一括複写処理 = New System.Windows.Forms.Button()
        Me.設定DataSet1 = New HomePageMatrix.設定DataSet()
        Me.ComboBox抽出指定 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox一括処理対象 = New System.Windows.Forms.CheckBox()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button画像フォルダ
        '
        Me.Button画像フォルダ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button画像フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button画像フォルダ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Magenta
        Me.Button画像フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button画像フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button画像フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button画像フォルダ.Location = New System.Drawing.Point(128, 44)
        Me.Button画像フォルダ.Name = "Button画像フォルダ"
        Me.Button画像フォルダ.Size = New System.Drawing.Size(104, 28)
        Me.Button画像フォルダ.TabIndex = 15
        Me.Button画像フォルダ.Text = "元フォルダ"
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
        Me.Button参照1.Location = New System.Drawing.Point(599, 44)
        Me.Button参照1.Name = "Button参照1"
        Me.Button参照1.Size = New System.Drawing.Size(47, 23)
        Me.Button参照1.TabIndex = 14
        Me.Button参照1.Text = "参照"
        Me.Button参照1.UseVisualStyleBackColor = False
        '
        'TextBox元フォルダ
        '
        Me.TextBox元フォルダ.AllowDrop = True
        Me.TextBox元フォルダ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox元フォルダ.BackColor = System.Drawing.Color.White
        Me.TextBox元フォルダ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "元フォルダ", True))
        Me.TextBox元フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox元フォルダ.ForeColor = System.Drawing.Color.Black
        Me.TextBox元フォルダ.Location = New System.Drawing.Point(240, 44)
        Me.TextBox元フォルダ.Name = "TextBox元フォルダ"
        Me.TextBox元フォルダ.Size = New System.Drawing.Size(351, 25)
        Me.TextBox元フォルダ.TabIndex = 13
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "F複写"
        Me.BindingSource1.DataSource = Me.設定DataSet
        '
        '設定DataSet
        '
        Me.設定DataSet.DataSetName = "設定DataSet"
        Me.設定DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Magenta
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(128, 84)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 28)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "複写先フォルダ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button参照2
        '
        Me.Button参照2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button参照2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button参照2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button参照2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Magenta
        Me.Button参照2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button参照2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button参照2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button参照2.Location = New System.Drawing.Point(601, 84)
        Me.Button参照2.Name = "Button参照2"
        Me.Button参照2.Size = New System.Drawing.Size(45, 23)
        Me.Button参照2.TabIndex = 17
        Me.Button参照2.Text = "参照"
        Me.Button参照2.UseVisualStyleBackColor = False
        '
        'TextBox先フォルダ
        '
        Me.TextBox先フォルダ.AllowDrop = True
        Me.TextBox先フォルダ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox先フォルダ.BackColor = System.Drawing.Color.White
        Me.TextBox先フォルダ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "先フォルダ", True))
        Me.TextBox先フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox先フォルダ.ForeColor = System.Drawing.Color.Black
        Me.TextBox先フォルダ.Location = New System.Drawing.Point(240, 84)
        Me.TextBox先フォルダ.Name = "TextBox先フォルダ"
        Me.TextBox先フォルダ.Size = New System.Drawing.Size(351, 25)
        Me.TextBox先フォルダ.TabIndex = 16
        '
        'Button複写実行
        '
        Me.Button複写実行.BackColor = System.Drawing.SystemColors.Control
        Me.Button複写実行.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button複写実行.Location = New System.Drawing.Point(544, 220)
        Me.Button複写実行.Name = "Button複写実行"
        Me.Button複写実行.Size = New System.Drawing.Size(96, 36)
        Me.Button複写実行.TabIndex = 19
        Me.Button複写実行.Text = "複写実行(&C)"
        Me.Button複写実行.UseVisualStyleBackColor = False
        '
        'Button設定削除
        '
        Me.Button設定削除.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button設定削除.BackColor = System.Drawing.SystemColors.Control
        Me.Button設定削除.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button設定削除.Location = New System.Drawing.Point(64, 220)
        Me.Button設定削除.Name = "Button設定削除"
        Me.Button設定削除.Size = New System.Drawing.Size(40, 28)
        Me.Button設定削除.TabIndex = 80
        Me.Button設定削除.Text = "削除"
        Me.Button設定削除.UseVisualStyleBackColor = False
        '
        'Button追加
        '
        Me.Button追加.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button追加.BackColor = System.Drawing.SystemColors.Control
        Me.Button追加.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button追加.Location = New System.Drawing.Point(0, 220)
        Me.Button追加.Name = "Button追加"
        Me.Button追加.Size = New System.Drawing.Size(64, 28)
        Me.Button追加.TabIndex = 79
        Me.Button追加.Text = "設定追加"
        Me.Button追加.UseVisualStyleBackColor = False
        '
        'TextBoxID
        '
        Me.TextBoxID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "ID", True))
        Me.TextBoxID.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxID.Location = New System.Drawing.Point(128, 8)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.ReadOnly = True
        Me.TextBoxID.Size = New System.Drawing.Size(24, 25)
        Me.TextBoxID.TabIndex = 81
        Me.TextBoxID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox名前
        '
        Me.TextBox名前.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "名前", True))
        Me.TextBox名前.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox名前.Location = New System.Drawing.Point(240, 8)
        Me.TextBox名前.Name = "TextBox名前"
        Me.TextBox名前.Size = New System.Drawing.Size(120, 25)
        Me.TextBox名前.TabIndex = 82
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBox1.DataSource = Me.BindingSource1
        Me.ListBox1.DisplayMember = "名前"
        Me.ListBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(104, 219)
        Me.ListBox1.TabIndex = 83
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 18)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "設定名称"
        '
        'ComboBox複写方式
        '
        Me.ComboBox複写方式.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "複写方式", True))
        Me.ComboBox複写方式.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox複写方式.FormattingEnabled = True
        Me.ComboBox複写方式.Items.AddRange(New Object() {"A:通常コピー", "B:複写先ファイル名の連番化"})
        Me.ComboBox複写方式.Location = New System.Drawing.Point(240, 128)
        Me.ComboBox複写方式.Name = "ComboBox複写方式"
        Me.ComboBox複写方式.Size = New System.Drawing.Size(296, 26)
        Me.ComboBox複写方式.TabIndex = 85
        Me.ComboBox複写方式.Text = "A:通常コピー"
        '
        'Button設定
        '
        Me.Button設定.BackColor = System.Drawing.SystemColors.Control
        Me.Button設定.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button設定.Location = New System.Drawing.Point(544, 124)
        Me.Button設定.Name = "Button設定"
        Me.Button設定.Size = New System.Drawing.Size(100, 31)
        Me.Button設定.TabIndex = 86
        Me.Button設定.Text = "詳細設定(&S)"
        Me.Button設定.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(176, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 18)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "複写方式"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Teal
        Me.ProgressBar1.Location = New System.Drawing.Point(120, 263)
        Me.ProgressBar1.Maximum = 1000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(518, 8)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 88
        Me.ProgressBar1.Visible = False
        '
        'ComboBox複写条件
        '
        Me.ComboBox複写条件.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "複写条件", True))
        Me.ComboBox複写条件.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox複写条件.FormattingEnabled = True
        Me.ComboBox複写条件.Items.AddRange(New Object() {"無条件複写", "同名で同更新日の既存ファイルは更新しない"})
        Me.ComboBox複写条件.Location = New System.Drawing.Point(240, 160)
        Me.ComboBox複写条件.Name = "ComboBox複写条件"
        Me.ComboBox複写条件.Size = New System.Drawing.Size(296, 26)
        Me.ComboBox複写条件.TabIndex = 89
        Me.ComboBox複写条件.Text = "同名で同更新日の既存ファイルは更新しない"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 164)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 18)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "複写条件"
        '
        'CheckBoxサブフォルダ処理
        '
        Me.CheckBoxサブフォルダ処理.AutoSize = True
        Me.CheckBoxサブフォルダ処理.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "サブフォルダ処理", True))
        Me.CheckBoxサブフォルダ処理.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxサブフォルダ処理.Location = New System.Drawing.Point(392, 228)
        Me.CheckBoxサブフォルダ処理.Name = "CheckBoxサブフォルダ処理"
        Me.CheckBoxサブフォルダ処理.Size = New System.Drawing.Size(135, 22)
        Me.CheckBoxサブフォルダ処理.TabIndex = 91
        Me.CheckBoxサブフォルダ処理.Text = "サブフォルダも実行"
        Me.CheckBoxサブフォルダ処理.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(176, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 18)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "削除指定"
        '
        'ComboBox削除指定
        '
        Me.ComboBox削除指定.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "削除指定", True))
        Me.ComboBox削除指定.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox削除指定.FormattingEnabled = True
        Me.ComboBox削除指定.Items.AddRange(New Object() {"複写元フォルダに無いファイルは削除", "削除しない"})
        Me.ComboBox削除指定.Location = New System.Drawing.Point(240, 192)
        Me.ComboBox削除指定.Name = "ComboBox削除指定"
        Me.ComboBox削除指定.Size = New System.Drawing.Size(296, 26)
        Me.ComboBox削除指定.TabIndex = 92
        Me.ComboBox削除指定.Text = "削除しない"
        '
        'Button一括複写処理
        '
        Me.Button一括複写処理.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button一括複写処理.BackColor = System.Drawing.SystemColors.Control
        Me.Button一括複写処理.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button一括複写処理.Location = New System.Drawing.Point(0, 247)
        Me.Button一括複写処理.Name = "Button一括複写処理"
        Me.Button一括複写処理.Size = New System.Drawing.Size(104, 24)
        Me.Button一括複写処理.TabIndex = 94
        Me.Button一括複写処理.Text = "一括複写処理"
        Me.Button一括複写処理.UseVisualStyleBackColor = False
        '
        '設定DataSet1
        '
        Me.設定DataSet1.DataSetName = "設定DataSet"
        Me.設定DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox抽出指定
        '
        Me.ComboBox抽出指定.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "抽出指定", True))
        Me.ComboBox抽出指定.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox抽出指定.FormattingEnabled = True
        Me.ComboBox抽出指定.Items.AddRange(New Object() {"*.*", "*.jpg", "*.gif", "*.txt"})
        Me.ComboBox抽出指定.Location = New System.Drawing.Point(240, 224)
        Me.ComboBox抽出指定.Name = "ComboBox抽出指定"
        Me.ComboBox抽出指定.Size = New System.Drawing.Size(112, 26)
        Me.ComboBox抽出指定.TabIndex = 95
        Me.ComboBox抽出指定.Text = "*.*"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(176, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 18)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "抽出指定"
        '
        'CheckBox一括処理対象
        '
        Me.CheckBox一括処理対象.AutoSize = True
        Me.CheckBox一括処理対象.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "一括処理対象", True))
        Me.CheckBox一括処理対象.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox一括処理対象.Location = New System.Drawing.Point(400, 12)
        Me.CheckBox一括処理対象.Name = "CheckBox一括処理対象"
        Me.CheckBox一括処理対象.Size = New System.Drawing.Size(99, 22)
        Me.CheckBox一括処理対象.TabIndex = 97
        Me.CheckBox一括処理対象.Text = "一括処理対象"
        Me.CheckBox一括処理対象.UseVisualStyleBackColor = True
        '
        'formファイル複写
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(652, 274)
        Me.Controls.Add(Me.CheckBox一括処理対象)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox抽出指定)
        Me.Controls.Add(Me.Button一括複写処理)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox削除指定)
        Me.Controls.Add(Me.CheckBoxサブフォルダ処理)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox複写条件)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button設定)
        Me.Controls.Add(Me.ComboBox複写方式)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox名前)
        Me.Controls.Add(Me.TextBoxID)
        Me.Controls.Add(Me.Button設定削除)
        Me.Controls.Add(Me.Button追加)
        Me.Controls.Add(Me.Button複写実行)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button参照2)
        Me.Controls.Add(Me.TextBox先フォルダ)
        Me.Controls.Add(Me.Button画像フォルダ)
        Me.Controls.Add(Me.Button参照1)
        Me.Controls.Add(Me.TextBox元フォルダ)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "formファイル複写"
        Me.Text = "ファイル複写"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button画像フォルダ As System.Windows.Forms.Button
    Friend WithEvents Button参照1 As System.Windows.Forms.Button
    Friend WithEvents TextBox元フォルダ As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button参照2 As System.Windows.Forms.Button
    Friend WithEvents TextBox先フォルダ As System.Windows.Forms.TextBox
    Friend WithEvents Button複写実行 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button設定削除 As System.Windows.Forms.Button
    Friend WithEvents Button追加 As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents 設定DataSet As HomePageMatrix.設定DataSet
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents TextBox名前 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox複写方式 As System.Windows.Forms.ComboBox
    Friend WithEvents Button設定 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ComboBox複写条件 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxサブフォルダ処理 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox削除指定 As System.Windows.Forms.ComboBox
    Friend WithEvents Button一括複写処理 As System.Windows.Forms.Button
    Friend WithEvents 設定DataSet1 As HomePageMatrix.設定DataSet
    Friend WithEvents ComboBox抽出指定 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox一括処理対象 As System.Windows.Forms.CheckBox
End Class
