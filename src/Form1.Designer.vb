<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.お薬事典フォルダの作成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.患者管理モードToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.薬剤設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox0 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.お薬事典フォルダの作成ToolStripMenuItem, Me.患者管理モードToolStripMenuItem, Me.薬剤設定ToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'お薬事典フォルダの作成ToolStripMenuItem
        '
        Me.お薬事典フォルダの作成ToolStripMenuItem.Name = "お薬事典フォルダの作成ToolStripMenuItem"
        Me.お薬事典フォルダの作成ToolStripMenuItem.Size = New System.Drawing.Size(144, 20)
        Me.お薬事典フォルダの作成ToolStripMenuItem.Text = "お薬事典フォルダの作成"
        '
        '患者管理モードToolStripMenuItem
        '
        Me.患者管理モードToolStripMenuItem.Enabled = False
        Me.患者管理モードToolStripMenuItem.Name = "患者管理モードToolStripMenuItem"
        Me.患者管理モードToolStripMenuItem.Size = New System.Drawing.Size(96, 20)
        Me.患者管理モードToolStripMenuItem.Text = "患者管理モード"
        '
        '薬剤設定ToolStripMenuItem
        '
        Me.薬剤設定ToolStripMenuItem.Enabled = False
        Me.薬剤設定ToolStripMenuItem.Name = "薬剤設定ToolStripMenuItem"
        Me.薬剤設定ToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.薬剤設定ToolStripMenuItem.Text = "薬剤設定"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'TextBox0
        '
        Me.TextBox0.Location = New System.Drawing.Point(12, 32)
        Me.TextBox0.Name = "TextBox0"
        Me.TextBox0.Size = New System.Drawing.Size(480, 19)
        Me.TextBox0.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 64)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 19)
        Me.TextBox1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(218, 58)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "検索"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(281, 44)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "前方一致"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(100, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.Text = "部分一致"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 142)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(281, 388)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 7
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(12, 538)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 30)
        Me.Button12.TabIndex = 8
        Me.Button12.Text = "表示"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(93, 538)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 30)
        Me.Button20.TabIndex = 9
        Me.Button20.Text = "検証"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(303, 142)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(190, 19)
        Me.TextBox2.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(303, 167)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(190, 19)
        Me.TextBox3.TabIndex = 11
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(303, 192)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(190, 19)
        Me.TextBox4.TabIndex = 12
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(303, 217)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(190, 19)
        Me.TextBox5.TabIndex = 13
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(303, 242)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(190, 120)
        Me.RichTextBox1.TabIndex = 14
        Me.RichTextBox1.Text = ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(303, 368)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(190, 193)
        Me.RichTextBox2.TabIndex = 15
        Me.RichTextBox2.Text = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(512, 64)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(200, 19)
        Me.TextBox7.TabIndex = 16
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(718, 58)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 30)
        Me.Button5.TabIndex = 17
        Me.Button5.Text = "検索"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Location = New System.Drawing.Point(512, 90)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton5.TabIndex = 19
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "前方一致"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(100, 18)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton6.TabIndex = 20
        Me.RadioButton6.Text = "部分一致"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton7)
        Me.GroupBox3.Controls.Add(Me.RadioButton8)
        Me.GroupBox3.Location = New System.Drawing.Point(718, 90)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(270, 44)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton7.TabIndex = 22
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "医療用"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(100, 18)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton8.TabIndex = 23
        Me.RadioButton8.Text = "一般用"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(512, 142)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(200, 232)
        Me.ListBox4.Sorted = True
        Me.ListBox4.TabIndex = 24
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(718, 142)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(270, 19)
        Me.TextBox8.TabIndex = 25
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(718, 167)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(270, 19)
        Me.TextBox9.TabIndex = 26
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(718, 192)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(270, 19)
        Me.TextBox10.TabIndex = 27
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(718, 217)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(270, 19)
        Me.TextBox11.TabIndex = 28
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(718, 242)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(270, 120)
        Me.RichTextBox3.TabIndex = 29
        Me.RichTextBox3.Text = ""
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(718, 368)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(270, 193)
        Me.RichTextBox4.TabIndex = 30
        Me.RichTextBox4.Text = ""
        '
        'Button16
        '
        Me.Button16.Image = Global.お薬事典2022.My.Resources.Resources.追加矢印
        Me.Button16.Location = New System.Drawing.Point(512, 382)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 40)
        Me.Button16.TabIndex = 31
        Me.Button16.UseVisualStyleBackColor = True
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(512, 430)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(200, 136)
        Me.ListBox5.TabIndex = 32
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(512, 572)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(45, 30)
        Me.Button17.TabIndex = 33
        Me.Button17.Text = "↑"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(563, 572)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(45, 30)
        Me.Button18.TabIndex = 34
        Me.Button18.Text = "↓"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(614, 572)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(98, 30)
        Me.Button19.TabIndex = 35
        Me.Button19.Text = "並べ替え"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(12, 665)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(100, 30)
        Me.Button15.TabIndex = 36
        Me.Button15.Text = "バージョン情報"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(303, 600)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(190, 19)
        Me.TextBox100.TabIndex = 37
        Me.TextBox100.Visible = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(120, 640)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(53, 12)
        Me.Label101.TabIndex = 38
        Me.Label101.Text = "Label101"
        Me.Label101.Visible = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(174, 640)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(53, 12)
        Me.Label102.TabIndex = 39
        Me.Label102.Text = "Label102"
        Me.Label102.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(228, 640)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(53, 12)
        Me.Label103.TabIndex = 40
        Me.Label103.Text = "Label103"
        Me.Label103.Visible = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(282, 640)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(53, 12)
        Me.Label104.TabIndex = 41
        Me.Label104.Text = "Label104"
        Me.Label104.Visible = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(336, 640)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(53, 12)
        Me.Label105.TabIndex = 42
        Me.Label105.Text = "Label105"
        Me.Label105.Visible = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(390, 640)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(53, 12)
        Me.Label106.TabIndex = 43
        Me.Label106.Text = "Label106"
        Me.Label106.Visible = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(444, 640)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(53, 12)
        Me.Label107.TabIndex = 44
        Me.Label107.Text = "Label107"
        Me.Label107.Visible = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(498, 640)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(53, 12)
        Me.Label108.TabIndex = 45
        Me.Label108.Text = "Label108"
        Me.Label108.Visible = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(552, 640)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(53, 12)
        Me.Label109.TabIndex = 46
        Me.Label109.Text = "Label109"
        Me.Label109.Visible = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(606, 640)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(53, 12)
        Me.Label110.TabIndex = 47
        Me.Label110.Text = "Label110"
        Me.Label110.Visible = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(660, 640)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(53, 12)
        Me.Label111.TabIndex = 48
        Me.Label111.Text = "Label111"
        Me.Label111.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(714, 640)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(53, 12)
        Me.Label112.TabIndex = 49
        Me.Label112.Text = "Label112"
        Me.Label112.Visible = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(768, 640)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(53, 12)
        Me.Label113.TabIndex = 50
        Me.Label113.Text = "Label113"
        Me.Label113.Visible = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(822, 640)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(53, 12)
        Me.Label114.TabIndex = 51
        Me.Label114.Text = "Label114"
        Me.Label114.Visible = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(876, 640)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(53, 12)
        Me.Label115.TabIndex = 52
        Me.Label115.Text = "Label115"
        Me.Label115.Visible = False
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(930, 640)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(53, 12)
        Me.Label116.TabIndex = 53
        Me.Label116.Text = "Label116"
        Me.Label116.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.RichTextBox4)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
End Class
