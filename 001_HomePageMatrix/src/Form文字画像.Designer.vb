<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form文字画像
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form文字画像))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.M文字画像BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.設定DataSet = New HomePageMatrix.設定DataSet()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button一括処理 = New System.Windows.Forms.Button()
        Me.Button削除 = New System.Windows.Forms.Button()
        Me.Button追加 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDown作成文列 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDown出力名列 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox名前 = New System.Windows.Forms.TextBox()
        Me.Button出力フォルダ = New System.Windows.Forms.Button()
        Me.Button辞書ファイル = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ComboBox反復区分 = New System.Windows.Forms.ComboBox()
        Me.Button文字画像作成 = New System.Windows.Forms.Button()
        Me.Button設定 = New System.Windows.Forms.Button()
        Me.Button参照2 = New System.Windows.Forms.Button()
        Me.TextBox出力フォルダ = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button参照1 = New System.Windows.Forms.Button()
        Me.TextBox辞書ファイル = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.M文字画像BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.NumericUpDown作成文列, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown出力名列, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBox1.DataSource = Me.M文字画像BindingSource
        Me.ListBox1.DisplayMember = "名前"
        Me.ListBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Navy
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(107, 222)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.ValueMember = "ID"
        '
        'M文字画像BindingSource
        '
        Me.M文字画像BindingSource.DataMember = "M文字画像"
        Me.M文字画像BindingSource.DataSource = Me.設定DataSet
        '
        '設定DataSet
        '
        Me.設定DataSet.DataSetName = "設定DataSet"
        Me.設定DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button一括処理)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button削除)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button追加)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NumericUpDown作成文列)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NumericUpDown出力名列)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBox名前)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button出力フォルダ)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button辞書ファイル)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ComboBox反復区分)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button文字画像作成)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button設定)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button参照2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBox出力フォルダ)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button参照1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBox辞書ファイル)
        Me.SplitContainer1.Panel2.ForeColor = System.Drawing.Color.Teal
        Me.SplitContainer1.Size = New System.Drawing.Size(705, 272)
        Me.SplitContainer1.SplitterDistance = 107
        Me.SplitContainer1.TabIndex = 1
        '
        'Button一括処理
        '
        Me.Button一括処理.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button一括処理.BackColor = System.Drawing.SystemColors.Control
        Me.Button一括処理.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button一括処理.Location = New System.Drawing.Point(0, 246)
        Me.Button一括処理.Name = "Button一括処理"
        Me.Button一括処理.Size = New System.Drawing.Size(104, 26)
        Me.Button一括処理.TabIndex = 12
        Me.Button一括処理.Text = "一括処理(&A)"
        Me.Button一括処理.UseVisualStyleBackColor = False
        '
        'Button削除
        '
        Me.Button削除.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button削除.BackColor = System.Drawing.SystemColors.Control
        Me.Button削除.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button削除.Location = New System.Drawing.Point(56, 222)
        Me.Button削除.Name = "Button削除"
        Me.Button削除.Size = New System.Drawing.Size(49, 24)
        Me.Button削除.TabIndex = 11
        Me.Button削除.Text = "削除"
        Me.Button削除.UseVisualStyleBackColor = False
        '
        'Button追加
        '
        Me.Button追加.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button追加.BackColor = System.Drawing.SystemColors.Control
        Me.Button追加.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button追加.Location = New System.Drawing.Point(0, 222)
        Me.Button追加.Name = "Button追加"
        Me.Button追加.Size = New System.Drawing.Size(56, 24)
        Me.Button追加.TabIndex = 10
        Me.Button追加.Text = "追加"
        Me.Button追加.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(328, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 12)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "作成文字列指定列"
        '
        'NumericUpDown作成文列
        '
        Me.NumericUpDown作成文列.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.M文字画像BindingSource, "作成文列", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.NumericUpDown作成文列.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown作成文列.Location = New System.Drawing.Point(432, 116)
        Me.NumericUpDown作成文列.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown作成文列.Name = "NumericUpDown作成文列"
        Me.NumericUpDown作成文列.Size = New System.Drawing.Size(40, 25)
        Me.NumericUpDown作成文列.TabIndex = 17
        Me.NumericUpDown作成文列.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(128, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 12)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "出力ファイル名指定列"
        '
        'NumericUpDown出力名列
        '
        Me.NumericUpDown出力名列.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.M文字画像BindingSource, "出力名列", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.NumericUpDown出力名列.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown出力名列.Location = New System.Drawing.Point(248, 116)
        Me.NumericUpDown出力名列.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown出力名列.Name = "NumericUpDown出力名列"
        Me.NumericUpDown出力名列.Size = New System.Drawing.Size(40, 25)
        Me.NumericUpDown出力名列.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(48, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 18)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "設定名："
        '
        'TextBox名前
        '
        Me.TextBox名前.AllowDrop = True
        Me.TextBox名前.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox名前.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.M文字画像BindingSource, "名前", True))
        Me.TextBox名前.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox名前.Location = New System.Drawing.Point(104, 44)
        Me.TextBox名前.Name = "TextBox名前"
        Me.TextBox名前.Size = New System.Drawing.Size(128, 25)
        Me.TextBox名前.TabIndex = 13
        '
        'Button出力フォルダ
        '
        Me.Button出力フォルダ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button出力フォルダ.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button出力フォルダ.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button出力フォルダ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.Button出力フォルダ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button出力フォルダ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button出力フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button出力フォルダ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button出力フォルダ.Location = New System.Drawing.Point(8, 156)
        Me.Button出力フォルダ.Name = "Button出力フォルダ"
        Me.Button出力フォルダ.Size = New System.Drawing.Size(96, 28)
        Me.Button出力フォルダ.TabIndex = 12
        Me.Button出力フォルダ.Text = "出力フォルダ"
        Me.Button出力フォルダ.UseVisualStyleBackColor = False
        '
        'Button辞書ファイル
        '
        Me.Button辞書ファイル.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button辞書ファイル.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button辞書ファイル.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button辞書ファイル.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.Button辞書ファイル.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button辞書ファイル.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button辞書ファイル.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button辞書ファイル.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button辞書ファイル.Location = New System.Drawing.Point(8, 84)
        Me.Button辞書ファイル.Name = "Button辞書ファイル"
        Me.Button辞書ファイル.Size = New System.Drawing.Size(96, 28)
        Me.Button辞書ファイル.TabIndex = 11
        Me.Button辞書ファイル.Text = "辞書ファイル"
        Me.Button辞書ファイル.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 256)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(559, 12)
        Me.ProgressBar1.TabIndex = 10
        Me.ProgressBar1.Visible = False
        '
        'ComboBox反復区分
        '
        Me.ComboBox反復区分.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.M文字画像BindingSource, "反復区分", True))
        Me.ComboBox反復区分.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox反復区分.FormattingEnabled = True
        Me.ComboBox反復区分.Items.AddRange(New Object() {"0 指定ファイル・フォルダで処理", "1 姉妹フォルダも同様に一括処理", "2 従妹フォルダも同様に一括処理"})
        Me.ComboBox反復区分.Location = New System.Drawing.Point(96, 204)
        Me.ComboBox反復区分.Name = "ComboBox反復区分"
        Me.ComboBox反復区分.Size = New System.Drawing.Size(240, 26)
        Me.ComboBox反復区分.TabIndex = 9
        Me.ComboBox反復区分.Text = "0 指定ファイル・フォルダで処理"
        '
        'Button文字画像作成
        '
        Me.Button文字画像作成.BackColor = System.Drawing.SystemColors.Control
        Me.Button文字画像作成.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button文字画像作成.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button文字画像作成.Location = New System.Drawing.Point(344, 204)
        Me.Button文字画像作成.Name = "Button文字画像作成"
        Me.Button文字画像作成.Size = New System.Drawing.Size(152, 28)
        Me.Button文字画像作成.TabIndex = 8
        Me.Button文字画像作成.Text = "文字画像作成(&D)"
        Me.Button文字画像作成.UseVisualStyleBackColor = False
        '
        'Button設定
        '
        Me.Button設定.BackColor = System.Drawing.SystemColors.Control
        Me.Button設定.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button設定.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button設定.Location = New System.Drawing.Point(344, 44)
        Me.Button設定.Name = "Button設定"
        Me.Button設定.Size = New System.Drawing.Size(152, 28)
        Me.Button設定.TabIndex = 7
        Me.Button設定.Text = "作成画像の詳細設定(&S)"
        Me.Button設定.UseVisualStyleBackColor = False
        '
        'Button参照2
        '
        Me.Button参照2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button参照2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button参照2.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button参照2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.Button参照2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button参照2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button参照2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button参照2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button参照2.Location = New System.Drawing.Point(536, 160)
        Me.Button参照2.Name = "Button参照2"
        Me.Button参照2.Size = New System.Drawing.Size(48, 24)
        Me.Button参照2.TabIndex = 6
        Me.Button参照2.Text = "参照"
        Me.Button参照2.UseVisualStyleBackColor = False
        '
        'TextBox出力フォルダ
        '
        Me.TextBox出力フォルダ.AllowDrop = True
        Me.TextBox出力フォルダ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox出力フォルダ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.M文字画像BindingSource, "出力フォルダ", True))
        Me.TextBox出力フォルダ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox出力フォルダ.Location = New System.Drawing.Point(110, 160)
        Me.TextBox出力フォルダ.Name = "TextBox出力フォルダ"
        Me.TextBox出力フォルダ.Size = New System.Drawing.Size(425, 25)
        Me.TextBox出力フォルダ.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(32, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(518, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "辞書の「ファイル名:文字列 」リストから画像ファイル群を作成します"
        '
        'Button参照1
        '
        Me.Button参照1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button参照1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button参照1.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button参照1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.Button参照1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button参照1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button参照1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button参照1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button参照1.Location = New System.Drawing.Point(536, 88)
        Me.Button参照1.Name = "Button参照1"
        Me.Button参照1.Size = New System.Drawing.Size(48, 24)
        Me.Button参照1.TabIndex = 2
        Me.Button参照1.Text = "参照"
        Me.Button参照1.UseVisualStyleBackColor = False
        '
        'TextBox辞書ファイル
        '
        Me.TextBox辞書ファイル.AllowDrop = True
        Me.TextBox辞書ファイル.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox辞書ファイル.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.M文字画像BindingSource, "辞書ファイル", True))
        Me.TextBox辞書ファイル.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox辞書ファイル.Location = New System.Drawing.Point(110, 88)
        Me.TextBox辞書ファイル.Name = "TextBox辞書ファイル"
        Me.TextBox辞書ファイル.Size = New System.Drawing.Size(425, 25)
        Me.TextBox辞書ファイル.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Form文字画像
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(705, 272)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form文字画像"
        Me.Text = "Form文字画像"
        CType(Me.M文字画像BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.NumericUpDown作成文列, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown出力名列, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button文字画像作成 As System.Windows.Forms.Button
    Friend WithEvents Button設定 As System.Windows.Forms.Button
    Friend WithEvents Button参照2 As System.Windows.Forms.Button
    Friend WithEvents TextBox出力フォルダ As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button参照1 As System.Windows.Forms.Button
    Friend WithEvents TextBox辞書ファイル As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ComboBox反復区分 As System.Windows.Forms.ComboBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button削除 As System.Windows.Forms.Button
    Friend WithEvents Button追加 As System.Windows.Forms.Button
    Friend WithEvents M文字画像BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 設定DataSet As HomePageMatrix.設定DataSet
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button一括処理 As System.Windows.Forms.Button
    Friend WithEvents Button出力フォルダ As System.Windows.Forms.Button
    Friend WithEvents Button辞書ファイル As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox名前 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown作成文列 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown出力名列 As System.Windows.Forms.NumericUpDown
End Class
