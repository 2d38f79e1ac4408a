<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.受信 = New System.Windows.Forms.Button()
        Me.RecPort = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.遮断 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.許可IP = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckAny = New System.Windows.Forms.CheckBox()
        Me.表示文字列 = New System.Windows.Forms.TextBox()
        Me.CheckJimaku = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.再描写 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Reset6 = New System.Windows.Forms.Button()
        Me.Reset5 = New System.Windows.Forms.Button()
        Me.Reset4 = New System.Windows.Forms.Button()
        Me.Reset3 = New System.Windows.Forms.Button()
        Me.Reset2 = New System.Windows.Forms.Button()
        Me.Reset1 = New System.Windows.Forms.Button()
        Me.カウンタ6 = New System.Windows.Forms.NumericUpDown()
        Me.カウンタ5 = New System.Windows.Forms.NumericUpDown()
        Me.カウンタ4 = New System.Windows.Forms.NumericUpDown()
        Me.カウンタ3 = New System.Windows.Forms.NumericUpDown()
        Me.カウンタ2 = New System.Windows.Forms.NumericUpDown()
        Me.カウンタ1 = New System.Windows.Forms.NumericUpDown()
        Me.編集文字列 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.キーワード6 = New System.Windows.Forms.TextBox()
        Me.名称6 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.キーワード5 = New System.Windows.Forms.TextBox()
        Me.名称5 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.キーワード4 = New System.Windows.Forms.TextBox()
        Me.名称4 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.キーワード3 = New System.Windows.Forms.TextBox()
        Me.名称3 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.キーワード2 = New System.Windows.Forms.TextBox()
        Me.名称2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.キーワード1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.名称1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.タイトル = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.送信文字列 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.playsound01 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.soundpath01 = New System.Windows.Forms.ComboBox()
        Me.soundname01 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ロード = New System.Windows.Forms.Button()
        Me.セーブ = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.Redirect = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Redirect_Port = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.カウンタ6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.カウンタ5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.カウンタ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.カウンタ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.カウンタ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.カウンタ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '受信
        '
        Me.受信.Location = New System.Drawing.Point(5, 247)
        Me.受信.Name = "受信"
        Me.受信.Size = New System.Drawing.Size(75, 24)
        Me.受信.TabIndex = 7
        Me.受信.Text = "スタート"
        Me.受信.UseVisualStyleBackColor = True
        '
        'RecPort
        '
        Me.RecPort.Location = New System.Drawing.Point(268, 248)
        Me.RecPort.Name = "RecPort"
        Me.RecPort.Size = New System.Drawing.Size(52, 19)
        Me.RecPort.TabIndex = 9
        Me.RecPort.Text = "50343"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(194, 252)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "こっちのポート"
        '
        '遮断
        '
        Me.遮断.Enabled = False
        Me.遮断.Location = New System.Drawing.Point(98, 247)
        Me.遮断.Name = "遮断"
        Me.遮断.Size = New System.Drawing.Size(75, 23)
        Me.遮断.TabIndex = 12
        Me.遮断.Text = "ストップ"
        Me.遮断.UseVisualStyleBackColor = True
        '
        '許可IP
        '
        Me.許可IP.Location = New System.Drawing.Point(6, 27)
        Me.許可IP.Name = "許可IP"
        Me.許可IP.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.許可IP.Size = New System.Drawing.Size(250, 19)
        Me.許可IP.TabIndex = 8
        Me.許可IP.Text = "127.0.0.1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "許可IPアドレス（１つだけ）"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "表示文字列"
        '
        'CheckAny
        '
        Me.CheckAny.AutoSize = True
        Me.CheckAny.Checked = True
        Me.CheckAny.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckAny.Location = New System.Drawing.Point(163, 10)
        Me.CheckAny.Name = "CheckAny"
        Me.CheckAny.Size = New System.Drawing.Size(99, 16)
        Me.CheckAny.TabIndex = 18
        Me.CheckAny.Text = "any（全て許可）"
        Me.CheckAny.UseVisualStyleBackColor = True
        '
        '表示文字列
        '
        Me.表示文字列.BackColor = System.Drawing.SystemColors.Control
        Me.表示文字列.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.表示文字列.Location = New System.Drawing.Point(5, 70)
        Me.表示文字列.Multiline = True
        Me.表示文字列.Name = "表示文字列"
        Me.表示文字列.ReadOnly = True
        Me.表示文字列.Size = New System.Drawing.Size(392, 133)
        Me.表示文字列.TabIndex = 19
        '
        'CheckJimaku
        '
        Me.CheckJimaku.AutoSize = True
        Me.CheckJimaku.Location = New System.Drawing.Point(6, 211)
        Me.CheckJimaku.Name = "CheckJimaku"
        Me.CheckJimaku.Size = New System.Drawing.Size(72, 16)
        Me.CheckJimaku.TabIndex = 20
        Me.CheckJimaku.Text = "字幕表示"
        Me.CheckJimaku.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 297)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "起動完了"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(96, 212)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(72, 12)
        Me.LinkLabel1.TabIndex = 22
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "字幕オプション"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(240, 208)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 23)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "カウンタリセット"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(415, 415)
        Me.TabControl1.TabIndex = 24
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.再描写)
        Me.TabPage1.Controls.Add(Me.許可IP)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.受信)
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.RecPort)
        Me.TabPage1.Controls.Add(Me.CheckJimaku)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.表示文字列)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.CheckAny)
        Me.TabPage1.Controls.Add(Me.遮断)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(407, 390)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "メイン"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        '再描写
        '
        Me.再描写.Location = New System.Drawing.Point(332, 208)
        Me.再描写.Name = "再描写"
        Me.再描写.Size = New System.Drawing.Size(64, 22)
        Me.再描写.TabIndex = 24
        Me.再描写.Text = "再描写"
        Me.再描写.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Reset6)
        Me.TabPage2.Controls.Add(Me.Reset5)
        Me.TabPage2.Controls.Add(Me.Reset4)
        Me.TabPage2.Controls.Add(Me.Reset3)
        Me.TabPage2.Controls.Add(Me.Reset2)
        Me.TabPage2.Controls.Add(Me.Reset1)
        Me.TabPage2.Controls.Add(Me.カウンタ6)
        Me.TabPage2.Controls.Add(Me.カウンタ5)
        Me.TabPage2.Controls.Add(Me.カウンタ4)
        Me.TabPage2.Controls.Add(Me.カウンタ3)
        Me.TabPage2.Controls.Add(Me.カウンタ2)
        Me.TabPage2.Controls.Add(Me.カウンタ1)
        Me.TabPage2.Controls.Add(Me.編集文字列)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.キーワード6)
        Me.TabPage2.Controls.Add(Me.名称6)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.キーワード5)
        Me.TabPage2.Controls.Add(Me.名称5)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.キーワード4)
        Me.TabPage2.Controls.Add(Me.名称4)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.キーワード3)
        Me.TabPage2.Controls.Add(Me.名称3)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.キーワード2)
        Me.TabPage2.Controls.Add(Me.名称2)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.キーワード1)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.名称1)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.タイトル)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(407, 390)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "表示設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Reset6
        '
        Me.Reset6.Location = New System.Drawing.Point(362, 188)
        Me.Reset6.Name = "Reset6"
        Me.Reset6.Size = New System.Drawing.Size(13, 18)
        Me.Reset6.TabIndex = 76
        Me.Reset6.Text = "R"
        Me.Reset6.UseVisualStyleBackColor = True
        '
        'Reset5
        '
        Me.Reset5.Location = New System.Drawing.Point(362, 161)
        Me.Reset5.Name = "Reset5"
        Me.Reset5.Size = New System.Drawing.Size(13, 18)
        Me.Reset5.TabIndex = 75
        Me.Reset5.Text = "R"
        Me.Reset5.UseVisualStyleBackColor = True
        '
        'Reset4
        '
        Me.Reset4.Location = New System.Drawing.Point(362, 132)
        Me.Reset4.Name = "Reset4"
        Me.Reset4.Size = New System.Drawing.Size(13, 18)
        Me.Reset4.TabIndex = 74
        Me.Reset4.Text = "R"
        Me.Reset4.UseVisualStyleBackColor = True
        '
        'Reset3
        '
        Me.Reset3.Location = New System.Drawing.Point(362, 106)
        Me.Reset3.Name = "Reset3"
        Me.Reset3.Size = New System.Drawing.Size(13, 18)
        Me.Reset3.TabIndex = 73
        Me.Reset3.Text = "R"
        Me.Reset3.UseVisualStyleBackColor = True
        '
        'Reset2
        '
        Me.Reset2.Location = New System.Drawing.Point(362, 78)
        Me.Reset2.Name = "Reset2"
        Me.Reset2.Size = New System.Drawing.Size(13, 18)
        Me.Reset2.TabIndex = 72
        Me.Reset2.Text = "R"
        Me.Reset2.UseVisualStyleBackColor = True
        '
        'Reset1
        '
        Me.Reset1.Location = New System.Drawing.Point(362, 53)
        Me.Reset1.Name = "Reset1"
        Me.Reset1.Size = New System.Drawing.Size(13, 18)
        Me.Reset1.TabIndex = 71
        Me.Reset1.Text = "R"
        Me.Reset1.UseVisualStyleBackColor = True
        '
        'カウンタ6
        '
        Me.カウンタ6.Location = New System.Drawing.Point(302, 188)
        Me.カウンタ6.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.カウンタ6.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.カウンタ6.Name = "カウンタ6"
        Me.カウンタ6.Size = New System.Drawing.Size(53, 19)
        Me.カウンタ6.TabIndex = 70
        '
        'カウンタ5
        '
        Me.カウンタ5.Location = New System.Drawing.Point(302, 161)
        Me.カウンタ5.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.カウンタ5.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.カウンタ5.Name = "カウンタ5"
        Me.カウンタ5.Size = New System.Drawing.Size(53, 19)
        Me.カウンタ5.TabIndex = 69
        '
        'カウンタ4
        '
        Me.カウンタ4.Location = New System.Drawing.Point(302, 133)
        Me.カウンタ4.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.カウンタ4.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.カウンタ4.Name = "カウンタ4"
        Me.カウンタ4.Size = New System.Drawing.Size(53, 19)
        Me.カウンタ4.TabIndex = 68
        '
        'カウンタ3
        '
        Me.カウンタ3.Location = New System.Drawing.Point(302, 106)
        Me.カウンタ3.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.カウンタ3.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.カウンタ3.Name = "カウンタ3"
        Me.カウンタ3.Size = New System.Drawing.Size(53, 19)
        Me.カウンタ3.TabIndex = 67
        '
        'カウンタ2
        '
        Me.カウンタ2.Location = New System.Drawing.Point(302, 79)
        Me.カウンタ2.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.カウンタ2.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.カウンタ2.Name = "カウンタ2"
        Me.カウンタ2.Size = New System.Drawing.Size(53, 19)
        Me.カウンタ2.TabIndex = 66
        '
        'カウンタ1
        '
        Me.カウンタ1.Location = New System.Drawing.Point(302, 53)
        Me.カウンタ1.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.カウンタ1.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.カウンタ1.Name = "カウンタ1"
        Me.カウンタ1.Size = New System.Drawing.Size(53, 19)
        Me.カウンタ1.TabIndex = 65
        '
        '編集文字列
        '
        Me.編集文字列.Location = New System.Drawing.Point(15, 248)
        Me.編集文字列.Multiline = True
        Me.編集文字列.Name = "編集文字列"
        Me.編集文字列.Size = New System.Drawing.Size(382, 129)
        Me.編集文字列.TabIndex = 64
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 227)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 12)
        Me.Label19.TabIndex = 63
        Me.Label19.Text = "文字列設定"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(381, 191)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 12)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "$c6"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(274, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 12)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "$k6"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(147, 191)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 12)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "$t6"
        '
        'キーワード6
        '
        Me.キーワード6.Location = New System.Drawing.Point(174, 188)
        Me.キーワード6.Name = "キーワード6"
        Me.キーワード6.Size = New System.Drawing.Size(94, 19)
        Me.キーワード6.TabIndex = 58
        '
        '名称6
        '
        Me.名称6.Location = New System.Drawing.Point(47, 188)
        Me.名称6.Name = "名称6"
        Me.名称6.Size = New System.Drawing.Size(94, 19)
        Me.名称6.TabIndex = 57
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 191)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 12)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "6個目"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(381, 164)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 12)
        Me.Label35.TabIndex = 55
        Me.Label35.Text = "$c5"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(274, 164)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 12)
        Me.Label36.TabIndex = 53
        Me.Label36.Text = "$k5"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(147, 164)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 12)
        Me.Label37.TabIndex = 52
        Me.Label37.Text = "$t5"
        '
        'キーワード5
        '
        Me.キーワード5.Location = New System.Drawing.Point(174, 161)
        Me.キーワード5.Name = "キーワード5"
        Me.キーワード5.Size = New System.Drawing.Size(94, 19)
        Me.キーワード5.TabIndex = 51
        '
        '名称5
        '
        Me.名称5.Location = New System.Drawing.Point(47, 161)
        Me.名称5.Name = "名称5"
        Me.名称5.Size = New System.Drawing.Size(94, 19)
        Me.名称5.TabIndex = 50
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 164)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 12)
        Me.Label38.TabIndex = 49
        Me.Label38.Text = "5個目"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(381, 137)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 12)
        Me.Label31.TabIndex = 48
        Me.Label31.Text = "$c4"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(274, 137)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 12)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "$k4"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(147, 137)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 12)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "$t4"
        '
        'キーワード4
        '
        Me.キーワード4.Location = New System.Drawing.Point(174, 134)
        Me.キーワード4.Name = "キーワード4"
        Me.キーワード4.Size = New System.Drawing.Size(94, 19)
        Me.キーワード4.TabIndex = 44
        '
        '名称4
        '
        Me.名称4.Location = New System.Drawing.Point(47, 134)
        Me.名称4.Name = "名称4"
        Me.名称4.Size = New System.Drawing.Size(94, 19)
        Me.名称4.TabIndex = 43
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 137)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 12)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = "4個目"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(381, 109)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 12)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "$c3"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(274, 109)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 12)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "$k3"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(147, 109)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(21, 12)
        Me.Label29.TabIndex = 38
        Me.Label29.Text = "$t3"
        '
        'キーワード3
        '
        Me.キーワード3.Location = New System.Drawing.Point(174, 106)
        Me.キーワード3.Name = "キーワード3"
        Me.キーワード3.Size = New System.Drawing.Size(94, 19)
        Me.キーワード3.TabIndex = 37
        '
        '名称3
        '
        Me.名称3.Location = New System.Drawing.Point(47, 106)
        Me.名称3.Name = "名称3"
        Me.名称3.Size = New System.Drawing.Size(94, 19)
        Me.名称3.TabIndex = 36
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 109)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 12)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "3個目"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(381, 82)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 12)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "$c2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(274, 82)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 12)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "$k2"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(147, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 12)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "$t2"
        '
        'キーワード2
        '
        Me.キーワード2.Location = New System.Drawing.Point(174, 79)
        Me.キーワード2.Name = "キーワード2"
        Me.キーワード2.Size = New System.Drawing.Size(94, 19)
        Me.キーワード2.TabIndex = 30
        '
        '名称2
        '
        Me.名称2.Location = New System.Drawing.Point(47, 79)
        Me.名称2.Name = "名称2"
        Me.名称2.Size = New System.Drawing.Size(94, 19)
        Me.名称2.TabIndex = 29
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 82)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 12)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "2個目"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(381, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 12)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "$c1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(301, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 12)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "カウンタ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(11, 12)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "#"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(274, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 12)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "$k1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(147, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 12)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "$t1"
        '
        'キーワード1
        '
        Me.キーワード1.Location = New System.Drawing.Point(174, 53)
        Me.キーワード1.Name = "キーワード1"
        Me.キーワード1.Size = New System.Drawing.Size(94, 19)
        Me.キーワード1.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(172, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "キーワード"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(45, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "名称"
        '
        '名称1
        '
        Me.名称1.Location = New System.Drawing.Point(47, 53)
        Me.名称1.Name = "名称1"
        Me.名称1.Size = New System.Drawing.Size(94, 19)
        Me.名称1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "1個目"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(282, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "$title"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "タイトル"
        '
        'タイトル
        '
        Me.タイトル.Location = New System.Drawing.Point(56, 7)
        Me.タイトル.Name = "タイトル"
        Me.タイトル.Size = New System.Drawing.Size(221, 19)
        Me.タイトル.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.送信文字列)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(407, 390)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "送信設定"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        '送信文字列
        '
        Me.送信文字列.Location = New System.Drawing.Point(15, 36)
        Me.送信文字列.Multiline = True
        Me.送信文字列.Name = "送信文字列"
        Me.送信文字列.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.送信文字列.Size = New System.Drawing.Size(382, 341)
        Me.送信文字列.TabIndex = 1
        Me.送信文字列.WordWrap = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(11, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "送信内容"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(Me.Label42)
        Me.TabPage4.Controls.Add(Me.playsound01)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.soundpath01)
        Me.TabPage4.Controls.Add(Me.soundname01)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(407, 390)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "音設定"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(320, 39)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(38, 19)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "参照"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(91, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 12)
        Me.Label42.TabIndex = 20
        Me.Label42.Text = "鳴らす"
        '
        'playsound01
        '
        Me.playsound01.AutoSize = True
        Me.playsound01.Location = New System.Drawing.Point(102, 42)
        Me.playsound01.Name = "playsound01"
        Me.playsound01.Size = New System.Drawing.Size(15, 14)
        Me.playsound01.TabIndex = 19
        Me.playsound01.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(364, 38)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(37, 20)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "play"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(132, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(88, 12)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "wavファイルのパス"
        '
        'soundpath01
        '
        Me.soundpath01.FormattingEnabled = True
        Me.soundpath01.Location = New System.Drawing.Point(136, 38)
        Me.soundpath01.Name = "soundpath01"
        Me.soundpath01.Size = New System.Drawing.Size(178, 20)
        Me.soundpath01.TabIndex = 16
        '
        'soundname01
        '
        Me.soundname01.AutoSize = True
        Me.soundname01.Location = New System.Drawing.Point(49, 42)
        Me.soundname01.Name = "soundname01"
        Me.soundname01.Size = New System.Drawing.Size(0, 12)
        Me.soundname01.TabIndex = 15
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "#"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(47, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 12)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "名称"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(8, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 12)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "1個目"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Redirect_Port)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.Redirect)
        Me.TabPage5.Controls.Add(Me.NumericUpDown1)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.ロード)
        Me.TabPage5.Controls.Add(Me.セーブ)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(407, 390)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "その他"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(121, 20)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(67, 19)
        Me.NumericUpDown1.TabIndex = 6
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(194, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(31, 12)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "ミリ秒"
        '
        'ロード
        '
        Me.ロード.Location = New System.Drawing.Point(193, 52)
        Me.ロード.Name = "ロード"
        Me.ロード.Size = New System.Drawing.Size(66, 18)
        Me.ロード.TabIndex = 3
        Me.ロード.Text = "LOAD"
        Me.ロード.UseVisualStyleBackColor = True
        '
        'セーブ
        '
        Me.セーブ.Location = New System.Drawing.Point(121, 52)
        Me.セーブ.Name = "セーブ"
        Me.セーブ.Size = New System.Drawing.Size(66, 18)
        Me.セーブ.TabIndex = 2
        Me.セーブ.Text = "SAVE"
        Me.セーブ.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(18, 55)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 12)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "データ入出力"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(18, 22)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 12)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "更新速度"
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'Redirect
        '
        Me.Redirect.AutoSize = True
        Me.Redirect.Location = New System.Drawing.Point(20, 93)
        Me.Redirect.Name = "Redirect"
        Me.Redirect.Size = New System.Drawing.Size(201, 16)
        Me.Redirect.TabIndex = 8
        Me.Redirect.Text = "プレイヤーからの接続をリダイレクトする"
        Me.Redirect.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(37, 119)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(117, 12)
        Me.Label45.TabIndex = 9
        Me.Label45.Text = "→リダイレクト先のポート"
        '
        'Redirect_Port
        '
        Me.Redirect_Port.Location = New System.Drawing.Point(175, 113)
        Me.Redirect_Port.Name = "Redirect_Port"
        Me.Redirect_Port.Size = New System.Drawing.Size(84, 19)
        Me.Redirect_Port.TabIndex = 10
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(413, 414)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "m9カウンタ Ver0.05"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.カウンタ6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.カウンタ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.カウンタ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.カウンタ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.カウンタ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.カウンタ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 受信 As System.Windows.Forms.Button
    Friend WithEvents RecPort As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 遮断 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents 許可IP As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckAny As System.Windows.Forms.CheckBox
    Friend WithEvents 表示文字列 As System.Windows.Forms.TextBox
    Friend WithEvents CheckJimaku As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents タイトル As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents キーワード1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents 名称1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents キーワード6 As System.Windows.Forms.TextBox
    Friend WithEvents 名称6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents キーワード5 As System.Windows.Forms.TextBox
    Friend WithEvents 名称5 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents キーワード4 As System.Windows.Forms.TextBox
    Friend WithEvents 名称4 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents キーワード3 As System.Windows.Forms.TextBox
    Friend WithEvents 名称3 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents キーワード2 As System.Windows.Forms.TextBox
    Friend WithEvents 名称2 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents 編集文字列 As System.Windows.Forms.TextBox
    Friend WithEvents 送信文字列 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Reset1 As System.Windows.Forms.Button
    Friend WithEvents カウンタ6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents カウンタ5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents カウンタ4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents カウンタ3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents カウンタ2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents カウンタ1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Reset6 As System.Windows.Forms.Button
    Friend WithEvents Reset5 As System.Windows.Forms.Button
    Friend WithEvents Reset4 As System.Windows.Forms.Button
    Friend WithEvents Reset3 As System.Windows.Forms.Button
    Friend WithEvents Reset2 As System.Windows.Forms.Button
    Friend WithEvents soundname01 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents playsound01 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents soundpath01 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ロード As System.Windows.Forms.Button
    Friend WithEvents セーブ As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents 再描写 As System.Windows.Forms.Button
    Friend WithEvents Redirect_Port As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Redirect As System.Windows.Forms.CheckBox

End Class
