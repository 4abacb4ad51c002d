<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.基本BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.設定DataSet = New 設定DataSet()
        Me.Button一括実行 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ListBoxProject = New System.Windows.Forms.ListBox()
        Me.Buttonプロジェクト = New System.Windows.Forms.Button()
        Me.Buttonプロジェクト名 = New System.Windows.Forms.Button()
        Me.Button設定 = New System.Windows.Forms.Button()
        Me.Button新規 = New System.Windows.Forms.Button()
        Me.Buttonindex = New System.Windows.Forms.Button()
        Me.タブ = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button説明書 = New System.Windows.Forms.Button()
        Me.Button基本フォルダを開く = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button辞書設定 = New System.Windows.Forms.Button()
        Me.Buttonファイル複写 = New System.Windows.Forms.Button()
        Me.ButtonHTML生成 = New System.Windows.Forms.Button()
        Me.Button文字画像作成 = New System.Windows.Forms.Button()
        Me.Button画像複写 = New System.Windows.Forms.Button()
        Me.CheckBoxファイル複写 = New System.Windows.Forms.CheckBox()
        Me.CheckBox文字画像作成 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxHTML生成 = New System.Windows.Forms.CheckBox()
        Me.CheckBox画像複写 = New System.Windows.Forms.CheckBox()
        CType(Me.基本BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.タブ.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        '基本BindingSource
        '
        Me.基本BindingSource.DataMember = "基本"
        Me.基本BindingSource.DataSource = Me.設定DataSet
        '
        '設定DataSet
        '
        Me.設定DataSet.DataSetName = "設定DataSet"
        Me.設定DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button一括実行
        '
        Me.Button一括実行.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button一括実行.BackColor = System.Drawing.SystemColors.Control
        Me.Button一括実行.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button一括実行.Location = New System.Drawing.Point(40, 108)
        Me.Button一括実行.Name = "Button一括実行"
        Me.Button一括実行.Size = New System.Drawing.Size(136, 44)
        Me.Button一括実行.TabIndex = 82
        Me.Button一括実行.Text = "一括生成処理(&A)"
        Me.Button一括実行.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ListBoxProject
        '
        Me.ListBoxProject.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxProject.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBoxProject.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBoxProject.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBoxProject.FormattingEnabled = True
        Me.ListBoxProject.IntegralHeight = False
        Me.ListBoxProject.ItemHeight = 18
        Me.ListBoxProject.Location = New System.Drawing.Point(0, 32)
        Me.ListBoxProject.Name = "ListBoxProject"
        Me.ListBoxProject.Size = New System.Drawing.Size(150, 244)
        Me.ListBoxProject.TabIndex = 90
        '
        'Buttonプロジェクト
        '
        Me.Buttonプロジェクト.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Buttonプロジェクト.BackColor = System.Drawing.Color.Lavender
        Me.Buttonプロジェクト.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Buttonプロジェクト.FlatAppearance.BorderSize = 0
        Me.Buttonプロジェクト.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Magenta
        Me.Buttonプロジェクト.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Buttonプロジェクト.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buttonプロジェクト.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Buttonプロジェクト.Location = New System.Drawing.Point(0, 0)
        Me.Buttonプロジェクト.Name = "Buttonプロジェクト"
        Me.Buttonプロジェクト.Size = New System.Drawing.Size(149, 32)
        Me.Buttonプロジェクト.TabIndex = 92
        Me.Buttonプロジェクト.Text = "　　　プロジェクト"
        Me.Buttonプロジェクト.UseVisualStyleBackColor = True
        '
        'Buttonプロジェクト名
        '
        Me.Buttonプロジェクト名.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Buttonプロジェクト名.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Buttonプロジェクト名.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Magenta
        Me.Buttonプロジェクト名.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Buttonプロジェクト名.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buttonプロジェクト名.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Buttonプロジェクト名.Location = New System.Drawing.Point(168, 4)
        Me.Buttonプロジェクト名.Name = "Buttonプロジェクト名"
        Me.Buttonプロジェクト名.Size = New System.Drawing.Size(200, 32)
        Me.Buttonプロジェクト名.TabIndex = 94
        Me.Buttonプロジェクト名.UseVisualStyleBackColor = True
        '
        'Button設定
        '
        Me.Button設定.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button設定.BackColor = System.Drawing.SystemColors.Control
        Me.Button設定.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button設定.Location = New System.Drawing.Point(36, 8)
        Me.Button設定.Name = "Button設定"
        Me.Button設定.Size = New System.Drawing.Size(64, 36)
        Me.Button設定.TabIndex = 96
        Me.Button設定.Text = "設定(&E)"
        Me.Button設定.UseVisualStyleBackColor = False
        '
        'Button新規
        '
        Me.Button新規.BackColor = System.Drawing.SystemColors.Control
        Me.Button新規.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button新規.Location = New System.Drawing.Point(2, 4)
        Me.Button新規.Name = "Button新規"
        Me.Button新規.Size = New System.Drawing.Size(48, 24)
        Me.Button新規.TabIndex = 102
        Me.Button新規.Text = "新規"
        Me.Button新規.UseVisualStyleBackColor = False
        '
        'Buttonindex
        '
        Me.Buttonindex.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Buttonindex.FlatAppearance.BorderColor = System.Drawing.Color.GhostWhite
        Me.Buttonindex.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Magenta
        Me.Buttonindex.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Buttonindex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buttonindex.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Buttonindex.ForeColor = System.Drawing.Color.Blue
        Me.Buttonindex.Location = New System.Drawing.Point(12, 160)
        Me.Buttonindex.Name = "Buttonindex"
        Me.Buttonindex.Size = New System.Drawing.Size(184, 28)
        Me.Buttonindex.TabIndex = 104
        Me.Buttonindex.Text = "index.html"
        Me.Buttonindex.UseVisualStyleBackColor = True
        '
        'タブ
        '
        Me.タブ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.タブ.Controls.Add(Me.TabPage1)
        Me.タブ.Controls.Add(Me.TabPage2)
        Me.タブ.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Global.HomePageMatrix.My.MySettings.Default, "TabIX", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.タブ.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.タブ.Location = New System.Drawing.Point(152, 40)
        Me.タブ.Name = "タブ"
        Me.タブ.SelectedIndex = Global.HomePageMatrix.My.MySettings.Default.TabIX
        Me.タブ.Size = New System.Drawing.Size(224, 236)
        Me.タブ.TabIndex = 105
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.Button説明書)
        Me.TabPage1.Controls.Add(Me.Button基本フォルダを開く)
        Me.TabPage1.Controls.Add(Me.Button一括実行)
        Me.TabPage1.Controls.Add(Me.Buttonindex)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(216, 205)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "実行"
        '
        'Button説明書
        '
        Me.Button説明書.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button説明書.BackColor = System.Drawing.SystemColors.Control
        Me.Button説明書.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button説明書.Location = New System.Drawing.Point(40, 16)
        Me.Button説明書.Name = "Button説明書"
        Me.Button説明書.Size = New System.Drawing.Size(136, 24)
        Me.Button説明書.TabIndex = 106
        Me.Button説明書.Text = "説明書(&D)"
        Me.Button説明書.UseVisualStyleBackColor = False
        '
        'Button基本フォルダを開く
        '
        Me.Button基本フォルダを開く.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button基本フォルダを開く.BackColor = System.Drawing.SystemColors.Control
        Me.Button基本フォルダを開く.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button基本フォルダを開く.Location = New System.Drawing.Point(40, 44)
        Me.Button基本フォルダを開く.Name = "Button基本フォルダを開く"
        Me.Button基本フォルダを開く.Size = New System.Drawing.Size(136, 24)
        Me.Button基本フォルダを開く.TabIndex = 105
        Me.Button基本フォルダを開く.Text = "基本フォルダを開く(&F)"
        Me.Button基本フォルダを開く.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.Button辞書設定)
        Me.TabPage2.Controls.Add(Me.Buttonファイル複写)
        Me.TabPage2.Controls.Add(Me.ButtonHTML生成)
        Me.TabPage2.Controls.Add(Me.Button文字画像作成)
        Me.TabPage2.Controls.Add(Me.Button画像複写)
        Me.TabPage2.Controls.Add(Me.CheckBoxファイル複写)
        Me.TabPage2.Controls.Add(Me.Button設定)
        Me.TabPage2.Controls.Add(Me.CheckBox文字画像作成)
        Me.TabPage2.Controls.Add(Me.CheckBoxHTML生成)
        Me.TabPage2.Controls.Add(Me.CheckBox画像複写)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(216, 205)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "構成"
        '
        'Button辞書設定
        '
        Me.Button辞書設定.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button辞書設定.BackColor = System.Drawing.SystemColors.Control
        Me.Button辞書設定.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button辞書設定.Location = New System.Drawing.Point(104, 8)
        Me.Button辞書設定.Name = "Button辞書設定"
        Me.Button辞書設定.Size = New System.Drawing.Size(88, 36)
        Me.Button辞書設定.TabIndex = 101
        Me.Button辞書設定.Text = "辞書設定(&D)"
        Me.Button辞書設定.UseVisualStyleBackColor = False
        '
        'Buttonファイル複写
        '
        Me.Buttonファイル複写.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Buttonファイル複写.BackColor = System.Drawing.SystemColors.Control
        Me.Buttonファイル複写.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Buttonファイル複写.Location = New System.Drawing.Point(36, 48)
        Me.Buttonファイル複写.Name = "Buttonファイル複写"
        Me.Buttonファイル複写.Size = New System.Drawing.Size(123, 36)
        Me.Buttonファイル複写.TabIndex = 95
        Me.Buttonファイル複写.Text = "ファイル複写(&F)"
        Me.Buttonファイル複写.UseVisualStyleBackColor = False
        '
        'ButtonHTML生成
        '
        Me.ButtonHTML生成.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonHTML生成.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHTML生成.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHTML生成.Location = New System.Drawing.Point(36, 156)
        Me.ButtonHTML生成.Name = "ButtonHTML生成"
        Me.ButtonHTML生成.Size = New System.Drawing.Size(123, 40)
        Me.ButtonHTML生成.TabIndex = 69
        Me.ButtonHTML生成.Text = "HTML生成(&S)"
        Me.ButtonHTML生成.UseVisualStyleBackColor = False
        '
        'Button文字画像作成
        '
        Me.Button文字画像作成.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button文字画像作成.BackColor = System.Drawing.SystemColors.Control
        Me.Button文字画像作成.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button文字画像作成.Location = New System.Drawing.Point(36, 84)
        Me.Button文字画像作成.Name = "Button文字画像作成"
        Me.Button文字画像作成.Size = New System.Drawing.Size(123, 36)
        Me.Button文字画像作成.TabIndex = 99
        Me.Button文字画像作成.Text = "文字画像作成(&T)"
        Me.Button文字画像作成.UseVisualStyleBackColor = False
        '
        'Button画像複写
        '
        Me.Button画像複写.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button画像複写.BackColor = System.Drawing.SystemColors.Control
        Me.Button画像複写.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button画像複写.Location = New System.Drawing.Point(36, 120)
        Me.Button画像複写.Name = "Button画像複写"
        Me.Button画像複写.Size = New System.Drawing.Size(123, 36)
        Me.Button画像複写.TabIndex = 68
        Me.Button画像複写.Text = "画像複写(&G)"
        Me.Button画像複写.UseVisualStyleBackColor = False
        '
        'CheckBoxファイル複写
        '
        Me.CheckBoxファイル複写.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxファイル複写.AutoSize = True
        Me.CheckBoxファイル複写.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxファイル複写.Checked = True
        Me.CheckBoxファイル複写.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxファイル複写.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本BindingSource, "checkファイル複写", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBoxファイル複写.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxファイル複写.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxファイル複写.Location = New System.Drawing.Point(173, 60)
        Me.CheckBoxファイル複写.Name = "CheckBoxファイル複写"
        Me.CheckBoxファイル複写.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxファイル複写.TabIndex = 98
        Me.CheckBoxファイル複写.UseVisualStyleBackColor = False
        '
        'CheckBox文字画像作成
        '
        Me.CheckBox文字画像作成.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox文字画像作成.AutoSize = True
        Me.CheckBox文字画像作成.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox文字画像作成.Checked = True
        Me.CheckBox文字画像作成.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox文字画像作成.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本BindingSource, "check文字画像作成", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBox文字画像作成.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox文字画像作成.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox文字画像作成.Location = New System.Drawing.Point(173, 96)
        Me.CheckBox文字画像作成.Name = "CheckBox文字画像作成"
        Me.CheckBox文字画像作成.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox文字画像作成.TabIndex = 100
        Me.CheckBox文字画像作成.UseVisualStyleBackColor = False
        '
        'CheckBoxHTML生成
        '
        Me.CheckBoxHTML生成.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxHTML生成.AutoSize = True
        Me.CheckBoxHTML生成.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxHTML生成.Checked = True
        Me.CheckBoxHTML生成.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHTML生成.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本BindingSource, "checkHTML生成", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBoxHTML生成.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxHTML生成.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxHTML生成.Location = New System.Drawing.Point(173, 168)
        Me.CheckBoxHTML生成.Name = "CheckBoxHTML生成"
        Me.CheckBoxHTML生成.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxHTML生成.TabIndex = 81
        Me.CheckBoxHTML生成.UseVisualStyleBackColor = False
        '
        'CheckBox画像複写
        '
        Me.CheckBox画像複写.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox画像複写.AutoSize = True
        Me.CheckBox画像複写.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox画像複写.Checked = True
        Me.CheckBox画像複写.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox画像複写.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本BindingSource, "check画像複写", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBox画像複写.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox画像複写.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox画像複写.Location = New System.Drawing.Point(173, 132)
        Me.CheckBox画像複写.Name = "CheckBox画像複写"
        Me.CheckBox画像複写.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox画像複写.TabIndex = 80
        Me.CheckBox画像複写.UseVisualStyleBackColor = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(381, 281)
        Me.Controls.Add(Me.タブ)
        Me.Controls.Add(Me.Button新規)
        Me.Controls.Add(Me.Buttonプロジェクト名)
        Me.Controls.Add(Me.Buttonプロジェクト)
        Me.Controls.Add(Me.ListBoxProject)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(389, 319)
        Me.Name = "FormMain"
        Me.Text = "HomePage Matrix"
        CType(Me.基本BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.タブ.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button一括実行 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents 設定DataSet As 設定DataSet
    Friend WithEvents 基本BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ListBoxProject As System.Windows.Forms.ListBox
    Friend WithEvents Buttonプロジェクト As System.Windows.Forms.Button
    Friend WithEvents Buttonプロジェクト名 As System.Windows.Forms.Button
    Friend WithEvents Button設定 As System.Windows.Forms.Button
    Friend WithEvents Button新規 As System.Windows.Forms.Button
    Friend WithEvents Buttonindex As System.Windows.Forms.Button
    Friend WithEvents タブ As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Buttonファイル複写 As System.Windows.Forms.Button
    Friend WithEvents ButtonHTML生成 As System.Windows.Forms.Button
    Friend WithEvents Button文字画像作成 As System.Windows.Forms.Button
    Friend WithEvents Button画像複写 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxファイル複写 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox文字画像作成 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxHTML生成 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox画像複写 As System.Windows.Forms.CheckBox
    Friend WithEvents Button説明書 As System.Windows.Forms.Button
    Friend WithEvents Button基本フォルダを開く As System.Windows.Forms.Button
    Friend WithEvents Button辞書設定 As System.Windows.Forms.Button

End Class
