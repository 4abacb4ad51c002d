<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHTML生成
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHTML生成))
        Me.TextBox生成フォルダ = New System.Windows.Forms.TextBox
        Me.A設定BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.設定DataSet = New HomePageMatrix.設定DataSet
        Me.TextBox参照フォルダ = New System.Windows.Forms.TextBox
        Me.Button参照1 = New System.Windows.Forms.Button
        Me.Button参照2 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Button画像フォルダ = New System.Windows.Forms.Button
        Me.Button生成フォルダ = New System.Windows.Forms.Button
        Me.Button参照原型フォルダ = New System.Windows.Forms.Button
        Me.ListBoxMain = New System.Windows.Forms.ListBox
        Me.BindingSource基本 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox定義名 = New System.Windows.Forms.TextBox
        Me.Button追加 = New System.Windows.Forms.Button
        Me.Button原型フォルダ = New System.Windows.Forms.Button
        Me.TextBox原型フォルダ = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ButtonHTML生成 = New System.Windows.Forms.Button
        Me.ComboBox一括指定 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox処理対象階層 = New System.Windows.Forms.TextBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button設定削除 = New System.Windows.Forms.Button
        Me.CheckBox必要最小限更新 = New System.Windows.Forms.CheckBox
        Me.設定DataSet1 = New HomePageMatrix.設定DataSet
        Me.Button一括処理 = New System.Windows.Forms.Button
        Me.Button_indexhtml = New System.Windows.Forms.Button
        Me.ComboBox参照種別 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button詳細実行 = New System.Windows.Forms.Button
        Me.ProgressBar0 = New System.Windows.Forms.ProgressBar
        Me.Label原型ファイル = New System.Windows.Forms.Label
        CType(Me.A設定BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource基本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox生成フォルダ
        '
        Me.TextBox生成フォルダ.AllowDrop = True
        Me.TextBox生成フォルダ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox生成フォルダ.BackColor = System.Drawing.Color.White
        Me.TextBox生成フォルダ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.A設定BindingSource, "生成フォルダ", True))
        Me.TextBox生成フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox生成フォルダ.ForeColor = System.Drawing.Color.Blue
        Me.TextBox生成フォルダ.Location = New System.Drawing.Point(267, 184)
        Me.TextBox生成フォルダ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox生成フォルダ.Name = "TextBox生成フォルダ"
        Me.TextBox生成フォルダ.Size = New System.Drawing.Size(524, 25)
        Me.TextBox生成フォルダ.TabIndex = 2
        '
        'A設定BindingSource
        '
        Me.A設定BindingSource.DataMember = "A設定"
        Me.A設定BindingSource.DataSource = Me.設定DataSet
        '
        '設定DataSet
        '
        Me.設定DataSet.DataSetName = "設定DataSet"
        Me.設定DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox参照フォルダ
        '
        Me.TextBox参照フォルダ.AllowDrop = True
        Me.TextBox参照フォルダ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox参照フォルダ.BackColor = System.Drawing.Color.White
        Me.TextBox参照フォルダ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.A設定BindingSource, "参照フォルダ", True))
        Me.TextBox参照フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox参照フォルダ.ForeColor = System.Drawing.Color.Blue
        Me.TextBox参照フォルダ.Location = New System.Drawing.Point(267, 94)
        Me.TextBox参照フォルダ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox参照フォルダ.Name = "TextBox参照フォルダ"
        Me.TextBox参照フォルダ.Size = New System.Drawing.Size(524, 25)
        Me.TextBox参照フォルダ.TabIndex = 5
        '
        'Button参照1
        '
        Me.Button参照1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button参照1.BackColor = System.Drawing.Color.Transparent
        Me.Button参照1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button参照1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button参照1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button参照1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button参照1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button参照1.Location = New System.Drawing.Point(788, 94)
        Me.Button参照1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button参照1.Name = "Button参照1"
        Me.Button参照1.Size = New System.Drawing.Size(56, 26)
        Me.Button参照1.TabIndex = 7
        Me.Button参照1.Text = "参照"
        Me.Button参照1.UseVisualStyleBackColor = False
        '
        'Button参照2
        '
        Me.Button参照2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button参照2.BackColor = System.Drawing.Color.Transparent
        Me.Button参照2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button参照2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button参照2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button参照2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button参照2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button参照2.Location = New System.Drawing.Point(788, 184)
        Me.Button参照2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button参照2.Name = "Button参照2"
        Me.Button参照2.Size = New System.Drawing.Size(56, 26)
        Me.Button参照2.TabIndex = 8
        Me.Button参照2.Text = "参照"
        Me.Button参照2.UseVisualStyleBackColor = False
        '
        'Button画像フォルダ
        '
        Me.Button画像フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button画像フォルダ.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button画像フォルダ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button画像フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button画像フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button画像フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button画像フォルダ.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button画像フォルダ.Location = New System.Drawing.Point(127, 94)
        Me.Button画像フォルダ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button画像フォルダ.Name = "Button画像フォルダ"
        Me.Button画像フォルダ.Size = New System.Drawing.Size(140, 30)
        Me.Button画像フォルダ.TabIndex = 12
        Me.Button画像フォルダ.Text = "基本参照フォルダ"
        Me.Button画像フォルダ.UseVisualStyleBackColor = True
        '
        'Button生成フォルダ
        '
        Me.Button生成フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button生成フォルダ.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button生成フォルダ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button生成フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button生成フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button生成フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button生成フォルダ.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button生成フォルダ.Location = New System.Drawing.Point(127, 184)
        Me.Button生成フォルダ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button生成フォルダ.Name = "Button生成フォルダ"
        Me.Button生成フォルダ.Size = New System.Drawing.Size(140, 30)
        Me.Button生成フォルダ.TabIndex = 13
        Me.Button生成フォルダ.Text = "基本生成フォルダ"
        Me.Button生成フォルダ.UseVisualStyleBackColor = True
        '
        'Button参照原型フォルダ
        '
        Me.Button参照原型フォルダ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button参照原型フォルダ.BackColor = System.Drawing.Color.Transparent
        Me.Button参照原型フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button参照原型フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button参照原型フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button参照原型フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button参照原型フォルダ.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button参照原型フォルダ.Location = New System.Drawing.Point(788, 46)
        Me.Button参照原型フォルダ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button参照原型フォルダ.Name = "Button参照原型フォルダ"
        Me.Button参照原型フォルダ.Size = New System.Drawing.Size(56, 26)
        Me.Button参照原型フォルダ.TabIndex = 15
        Me.Button参照原型フォルダ.Text = "参照"
        Me.Button参照原型フォルダ.UseVisualStyleBackColor = False
        '
        'ListBoxMain
        '
        Me.ListBoxMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBoxMain.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBoxMain.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.BindingSource基本, "Html生成ID", True))
        Me.ListBoxMain.DataSource = Me.A設定BindingSource
        Me.ListBoxMain.DisplayMember = "名前"
        Me.ListBoxMain.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBoxMain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBoxMain.FormattingEnabled = True
        Me.ListBoxMain.IntegralHeight = False
        Me.ListBoxMain.ItemHeight = 18
        Me.ListBoxMain.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxMain.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListBoxMain.Name = "ListBoxMain"
        Me.ListBoxMain.Size = New System.Drawing.Size(121, 240)
        Me.ListBoxMain.TabIndex = 22
        Me.ListBoxMain.ValueMember = "ID"
        '
        'BindingSource基本
        '
        Me.BindingSource基本.DataMember = "基本"
        Me.BindingSource基本.DataSource = Me.設定DataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(140, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 18)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "定義名"
        '
        'TextBox定義名
        '
        Me.TextBox定義名.AllowDrop = True
        Me.TextBox定義名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.A設定BindingSource, "名前", True))
        Me.TextBox定義名.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox定義名.Location = New System.Drawing.Point(196, 12)
        Me.TextBox定義名.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox定義名.Name = "TextBox定義名"
        Me.TextBox定義名.Size = New System.Drawing.Size(177, 25)
        Me.TextBox定義名.TabIndex = 23
        '
        'Button追加
        '
        Me.Button追加.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button追加.BackColor = System.Drawing.SystemColors.Control
        Me.Button追加.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button追加.Location = New System.Drawing.Point(-1, 242)
        Me.Button追加.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button追加.Name = "Button追加"
        Me.Button追加.Size = New System.Drawing.Size(75, 36)
        Me.Button追加.TabIndex = 25
        Me.Button追加.Text = "設定追加"
        Me.Button追加.UseVisualStyleBackColor = False
        '
        'Button原型フォルダ
        '
        Me.Button原型フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button原型フォルダ.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button原型フォルダ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button原型フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button原型フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button原型フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button原型フォルダ.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button原型フォルダ.Location = New System.Drawing.Point(127, 46)
        Me.Button原型フォルダ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button原型フォルダ.Name = "Button原型フォルダ"
        Me.Button原型フォルダ.Size = New System.Drawing.Size(140, 30)
        Me.Button原型フォルダ.TabIndex = 31
        Me.Button原型フォルダ.Text = "基本原型フォルダ"
        Me.Button原型フォルダ.UseVisualStyleBackColor = True
        '
        'TextBox原型フォルダ
        '
        Me.TextBox原型フォルダ.AllowDrop = True
        Me.TextBox原型フォルダ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox原型フォルダ.BackColor = System.Drawing.Color.White
        Me.TextBox原型フォルダ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.A設定BindingSource, "原型フォルダ", True))
        Me.TextBox原型フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox原型フォルダ.ForeColor = System.Drawing.Color.Black
        Me.TextBox原型フォルダ.Location = New System.Drawing.Point(267, 46)
        Me.TextBox原型フォルダ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox原型フォルダ.Name = "TextBox原型フォルダ"
        Me.TextBox原型フォルダ.Size = New System.Drawing.Size(524, 25)
        Me.TextBox原型フォルダ.TabIndex = 30
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(232, 266)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(616, 12)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 46
        Me.ProgressBar1.Visible = False
        '
        'ButtonHTML生成
        '
        Me.ButtonHTML生成.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonHTML生成.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHTML生成.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHTML生成.Location = New System.Drawing.Point(364, 222)
        Me.ButtonHTML生成.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonHTML生成.Name = "ButtonHTML生成"
        Me.ButtonHTML生成.Size = New System.Drawing.Size(140, 36)
        Me.ButtonHTML生成.TabIndex = 55
        Me.ButtonHTML生成.Text = "HTML生成(&S)"
        Me.ButtonHTML生成.UseVisualStyleBackColor = False
        '
        'ComboBox一括指定
        '
        Me.ComboBox一括指定.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox一括指定.FormattingEnabled = True
        Me.ComboBox一括指定.Items.AddRange(New Object() {"1 指定フォルダ単独", "2 子フォルダ群", "3 孫フォルダ群", "0 全サブフォルダ群"})
        Me.ComboBox一括指定.Location = New System.Drawing.Point(268, 140)
        Me.ComboBox一括指定.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox一括指定.Name = "ComboBox一括指定"
        Me.ComboBox一括指定.Size = New System.Drawing.Size(195, 26)
        Me.ComboBox一括指定.TabIndex = 70
        Me.ComboBox一括指定.Text = "1 指定フォルダ単独"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(193, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 18)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "処理対象"
        '
        'TextBox処理対象階層
        '
        Me.TextBox処理対象階層.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.A設定BindingSource, "処理対象階層", True))
        Me.TextBox処理対象階層.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox処理対象階層.Location = New System.Drawing.Point(268, 140)
        Me.TextBox処理対象階層.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox処理対象階層.Name = "TextBox処理対象階層"
        Me.TextBox処理対象階層.Size = New System.Drawing.Size(177, 25)
        Me.TextBox処理対象階層.TabIndex = 72
        Me.TextBox処理対象階層.Text = "1 指定フォルダ単独"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button設定削除
        '
        Me.Button設定削除.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button設定削除.BackColor = System.Drawing.SystemColors.Control
        Me.Button設定削除.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button設定削除.Location = New System.Drawing.Point(74, 242)
        Me.Button設定削除.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button設定削除.Name = "Button設定削除"
        Me.Button設定削除.Size = New System.Drawing.Size(47, 36)
        Me.Button設定削除.TabIndex = 78
        Me.Button設定削除.Text = "削除"
        Me.Button設定削除.UseVisualStyleBackColor = False
        '
        'CheckBox必要最小限更新
        '
        Me.CheckBox必要最小限更新.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox必要最小限更新.AutoSize = True
        Me.CheckBox必要最小限更新.Checked = True
        Me.CheckBox必要最小限更新.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox必要最小限更新.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.A設定BindingSource, "必要最小限更新", True))
        Me.CheckBox必要最小限更新.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox必要最小限更新.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox必要最小限更新.Location = New System.Drawing.Point(228, 230)
        Me.CheckBox必要最小限更新.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox必要最小限更新.Name = "CheckBox必要最小限更新"
        Me.CheckBox必要最小限更新.Size = New System.Drawing.Size(111, 22)
        Me.CheckBox必要最小限更新.TabIndex = 79
        Me.CheckBox必要最小限更新.Text = "必要最小限更新"
        Me.CheckBox必要最小限更新.UseVisualStyleBackColor = True
        '
        '設定DataSet1
        '
        Me.設定DataSet1.DataSetName = "設定DataSet"
        Me.設定DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button一括処理
        '
        Me.Button一括処理.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button一括処理.BackColor = System.Drawing.SystemColors.Control
        Me.Button一括処理.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button一括処理.Location = New System.Drawing.Point(120, 242)
        Me.Button一括処理.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button一括処理.Name = "Button一括処理"
        Me.Button一括処理.Size = New System.Drawing.Size(103, 36)
        Me.Button一括処理.TabIndex = 81
        Me.Button一括処理.Text = "一括生成(&A)"
        Me.Button一括処理.UseVisualStyleBackColor = False
        '
        'Button_indexhtml
        '
        Me.Button_indexhtml.BackColor = System.Drawing.Color.Transparent
        Me.Button_indexhtml.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_indexhtml.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Fuchsia
        Me.Button_indexhtml.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_indexhtml.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_indexhtml.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_indexhtml.ForeColor = System.Drawing.Color.Blue
        Me.Button_indexhtml.Location = New System.Drawing.Point(411, 12)
        Me.Button_indexhtml.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_indexhtml.Name = "Button_indexhtml"
        Me.Button_indexhtml.Size = New System.Drawing.Size(93, 28)
        Me.Button_indexhtml.TabIndex = 82
        Me.Button_indexhtml.Text = "index.html"
        Me.Button_indexhtml.UseVisualStyleBackColor = False
        Me.Button_indexhtml.Visible = False
        '
        'ComboBox参照種別
        '
        Me.ComboBox参照種別.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.A設定BindingSource, "参照種別", True))
        Me.ComboBox参照種別.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox参照種別.FormattingEnabled = True
        Me.ComboBox参照種別.Items.AddRange(New Object() {"*.jpg", "*.gif", "*.txt", "*.*"})
        Me.ComboBox参照種別.Location = New System.Drawing.Point(613, 140)
        Me.ComboBox参照種別.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox参照種別.Name = "ComboBox参照種別"
        Me.ComboBox参照種別.Size = New System.Drawing.Size(180, 26)
        Me.ComboBox参照種別.TabIndex = 83
        Me.ComboBox参照種別.Text = "*.jpg"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(548, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 18)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "参照種別"
        '
        'Button詳細実行
        '
        Me.Button詳細実行.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button詳細実行.BackColor = System.Drawing.SystemColors.Control
        Me.Button詳細実行.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button詳細実行.Location = New System.Drawing.Point(504, 222)
        Me.Button詳細実行.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button詳細実行.Name = "Button詳細実行"
        Me.Button詳細実行.Size = New System.Drawing.Size(112, 36)
        Me.Button詳細実行.TabIndex = 85
        Me.Button詳細実行.Text = "詳細実行(&D)"
        Me.Button詳細実行.UseVisualStyleBackColor = False
        '
        'ProgressBar0
        '
        Me.ProgressBar0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProgressBar0.Location = New System.Drawing.Point(140, 2)
        Me.ProgressBar0.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBar0.Name = "ProgressBar0"
        Me.ProgressBar0.Size = New System.Drawing.Size(699, 12)
        Me.ProgressBar0.Step = 1
        Me.ProgressBar0.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar0.TabIndex = 89
        Me.ProgressBar0.Visible = False
        '
        'Label原型ファイル
        '
        Me.Label原型ファイル.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label原型ファイル.AutoSize = True
        Me.Label原型ファイル.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label原型ファイル.ForeColor = System.Drawing.Color.Blue
        Me.Label原型ファイル.Location = New System.Drawing.Point(664, 229)
        Me.Label原型ファイル.Name = "Label原型ファイル"
        Me.Label原型ファイル.Size = New System.Drawing.Size(0, 18)
        Me.Label原型ファイル.TabIndex = 90
        '
        'FormHTML生成
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(856, 278)
        Me.Controls.Add(Me.Label原型ファイル)
        Me.Controls.Add(Me.ProgressBar0)
        Me.Controls.Add(Me.Button詳細実行)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox参照種別)
        Me.Controls.Add(Me.ButtonHTML生成)
        Me.Controls.Add(Me.Button_indexhtml)
        Me.Controls.Add(Me.Button一括処理)
        Me.Controls.Add(Me.CheckBox必要最小限更新)
        Me.Controls.Add(Me.Button設定削除)
        Me.Controls.Add(Me.TextBox処理対象階層)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox一括指定)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button原型フォルダ)
        Me.Controls.Add(Me.TextBox原型フォルダ)
        Me.Controls.Add(Me.Button追加)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox定義名)
        Me.Controls.Add(Me.ListBoxMain)
        Me.Controls.Add(Me.Button参照原型フォルダ)
        Me.Controls.Add(Me.Button生成フォルダ)
        Me.Controls.Add(Me.Button画像フォルダ)
        Me.Controls.Add(Me.Button参照2)
        Me.Controls.Add(Me.Button参照1)
        Me.Controls.Add(Me.TextBox参照フォルダ)
        Me.Controls.Add(Me.TextBox生成フォルダ)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(736, 316)
        Me.Name = "FormHTML生成"
        Me.Text = "Htmlファイル生成"
        CType(Me.A設定BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource基本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox生成フォルダ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox参照フォルダ As System.Windows.Forms.TextBox
    Friend WithEvents Button参照1 As System.Windows.Forms.Button
    Friend WithEvents Button参照2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button画像フォルダ As System.Windows.Forms.Button
    Friend WithEvents Button生成フォルダ As System.Windows.Forms.Button
    Friend WithEvents Button参照原型フォルダ As System.Windows.Forms.Button
    Friend WithEvents ListBoxMain As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox定義名 As System.Windows.Forms.TextBox
    Friend WithEvents 設定DataSet As HomePageMatrix.設定DataSet
    Friend WithEvents A設定BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button追加 As System.Windows.Forms.Button
    Friend WithEvents Button原型フォルダ As System.Windows.Forms.Button
    Friend WithEvents TextBox原型フォルダ As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonHTML生成 As System.Windows.Forms.Button
    Friend WithEvents ComboBox一括指定 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox処理対象階層 As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button設定削除 As System.Windows.Forms.Button
    Friend WithEvents CheckBox必要最小限更新 As System.Windows.Forms.CheckBox
    Friend WithEvents 設定DataSet1 As HomePageMatrix.設定DataSet
    Friend WithEvents Button一括処理 As System.Windows.Forms.Button
    Friend WithEvents Button_indexhtml As System.Windows.Forms.Button
    Friend WithEvents BindingSource基本 As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox参照種別 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button詳細実行 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar0 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label原型ファイル As System.Windows.Forms.Label
End Class
