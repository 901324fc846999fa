Partial Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(102, 19)
        Label138.TabIndex = 430
        Label138.Text = "■諸元設定"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel28
        '
        Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel28.Controls.Add(Me.TextBox17)
        Panel28.Controls.Add(Me.TextBox50)
        Panel28.Controls.Add(Me.TextBox51)
        Panel28.Controls.Add(Me.TextBox16)
        Panel28.Controls.Add(Me.TextBox120)
        Panel28.Controls.Add(Me.TextBox42)
        Panel28.Controls.Add(Me.TextBox47)
        Panel28.Controls.Add(Me.TextBox35)
        Panel28.Controls.Add(Me.TextBox13)
        Panel28.Controls.Add(Me.Label118)
        Panel28.Controls.Add(Me.Label38)
        Panel28.Controls.Add(Me.Label39)
        Panel28.Controls.Add(Me.Label121)
        Panel28.Controls.Add(Me.Label31)
        Panel28.Controls.Add(Me.Label42)
        Panel28.Controls.Add(Me.Label144)
        Panel28.Controls.Add(Me.TextBox95)
        Panel28.Location = New System.Drawing.Point(712, 32)
        Panel28.Margin = New System.Windows.Forms.Padding(0)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(276, 176)
        Panel28.TabIndex = 323
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(95, 42)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(79, 19)
        Me.TextBox17.TabIndex = 329
        Me.TextBox17.Text = "SNCM415"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.White
        Me.TextBox50.Location = New System.Drawing.Point(174, 60)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(81, 19)
        Me.TextBox50.TabIndex = 381
        Me.TextBox50.Text = "－"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(174, 42)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(81, 19)
        Me.TextBox51.TabIndex = 380
        Me.TextBox51.Text = "POM"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.Location = New System.Drawing.Point(95, 60)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(79, 19)
        Me.TextBox16.TabIndex = 331
        Me.TextBox16.Text = "浸炭焼き入れ"
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.Silver
        Me.TextBox120.Enabled = False
        Me.TextBox120.Location = New System.Drawing.Point(174, 138)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(81, 19)
        Me.TextBox120.TabIndex = 472
        Me.TextBox120.Visible = False
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.Silver
        Me.TextBox42.Enabled = False
        Me.TextBox42.Location = New System.Drawing.Point(174, 100)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(62, 19)
        Me.TextBox42.TabIndex = 377
        Me.TextBox42.Visible = False
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.Silver
        Me.TextBox47.Enabled = False
        Me.TextBox47.Location = New System.Drawing.Point(174, 119)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(62, 19)
        Me.TextBox47.TabIndex = 382
        Me.TextBox47.Visible = False
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.Silver
        Me.TextBox35.Enabled = False
        Me.TextBox35.Location = New System.Drawing.Point(112, 100)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(62, 19)
        Me.TextBox35.TabIndex = 167
        Me.TextBox35.Visible = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.Silver
        Me.TextBox13.Enabled = False
        Me.TextBox13.Location = New System.Drawing.Point(112, 119)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(62, 19)
        Me.TextBox13.TabIndex = 332
        Me.TextBox13.Visible = False
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Silver
        Me.Label118.Enabled = False
        Me.Label118.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(9, 118)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(106, 19)
        Me.Label118.TabIndex = 327
        Me.Label118.Text = "＊硬さ（表面）"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label118.Visible = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Silver
        Me.Label38.Enabled = False
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(9, 105)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(106, 13)
        Me.Label38.TabIndex = 326
        Me.Label38.Text = "＊有効硬化層深さ"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Visible = False
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(9, 42)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(72, 19)
        Me.Label39.TabIndex = 328
        Me.Label39.Text = "材料"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label121.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(9, 60)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(82, 19)
        Me.Label121.TabIndex = 326
        Me.Label121.Text = "処理"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Olive
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(180, 24)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 17)
        Me.Label31.TabIndex = 468
        Me.Label31.Text = "歯車２"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Olive
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(99, 23)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(75, 18)
        Me.Label42.TabIndex = 467
        Me.Label42.Text = "歯車１"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Silver
        Me.Label144.Enabled = False
        Me.Label144.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label144.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label144.Location = New System.Drawing.Point(9, 140)
        Me.Label144.Margin = New System.Windows.Forms.Padding(0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(50, 19)
        Me.Label144.TabIndex = 398
        Me.Label144.Text = "処理"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label144.Visible = False
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.Silver
        Me.TextBox95.Enabled = False
        Me.TextBox95.Location = New System.Drawing.Point(95, 138)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(79, 19)
        Me.TextBox95.TabIndex = 397
        Me.TextBox95.Visible = False
        '
        'Panel27
        '
        Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel27.Controls.Add(Me.Button2)
        Panel27.Controls.Add(Me.TextBox55)
        Panel27.Controls.Add(Me.TextBox7)
        Panel27.Controls.Add(Me.TextBox53)
        Panel27.Controls.Add(Me.Label45)
        Panel27.Controls.Add(Me.TextBox57)
        Panel27.Controls.Add(Me.TextBox56)
        Panel27.Controls.Add(Me.TextBox1)
        Panel27.Controls.Add(Me.TextBox11)
        Panel27.Controls.Add(Me.TextBox32)
        Panel27.Controls.Add(Me.TextBox34)
        Panel27.Controls.Add(Me.TextBox37)
        Panel27.Controls.Add(Me.TextBox39)
        Panel27.Controls.Add(Me.TextBox40)
        Panel27.Controls.Add(Me.TextBox41)
        Panel27.Controls.Add(Me.TextBox3)
        Panel27.Controls.Add(Me.TextBox58)
        Panel27.Controls.Add(Me.Label44)
        Panel27.Controls.Add(Me.TextBox23)
        Panel27.Controls.Add(Me.TextBox30)
        Panel27.Controls.Add(Me.Label47)
        Panel27.Controls.Add(Me.Label106)
        Panel27.Controls.Add(Me.TextBox8)
        Panel27.Controls.Add(Me.TextBox15)
        Panel27.Controls.Add(Me.TextBox25)
        Panel27.Controls.Add(Me.TextBox18)
        Panel27.Controls.Add(Me.Label55)
        Panel27.Controls.Add(Me.Label110)
        Panel27.Controls.Add(Me.TextBox12)
        Panel27.Controls.Add(Me.Label208)
        Panel27.Controls.Add(Me.TextBox21)
        Panel27.Controls.Add(Me.TextBox20)
        Panel27.Controls.Add(Me.Label37)
        Panel27.Controls.Add(Me.Label207)
        Panel27.Controls.Add(Me.Label112)
        Panel27.Controls.Add(Me.TextBox27)
        Panel27.Controls.Add(Me.Label35)
        Panel27.Controls.Add(Me.Label120)
        Panel27.Controls.Add(Me.TextBox22)
        Panel27.Controls.Add(Me.Label119)
        Panel27.Controls.Add(Me.TextBox4)
        Panel27.Controls.Add(Me.Label80)
        Panel27.Controls.Add(Me.Label56)
        Panel27.Controls.Add(Me.Label51)
        Panel27.Controls.Add(Me.Label72)
        Panel27.Controls.Add(Me.TextBox19)
        Panel27.Controls.Add(Me.Label108)
        Panel27.Controls.Add(Me.TextBox54)
        Panel27.Controls.Add(Me.TextBox10)
        Panel27.Location = New System.Drawing.Point(378, 33)
        Panel27.Margin = New System.Windows.Forms.Padding(0)
        Panel27.Name = "Panel27"
        Panel27.Size = New System.Drawing.Size(313, 381)
        Panel27.TabIndex = 322
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Yellow
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(49, 273)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 23)
        Me.Button2.TabIndex = 475
        Me.Button2.Text = "↑"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(231, 356)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(22, 19)
        Me.TextBox55.TabIndex = 388
        Me.TextBox55.Text = "1"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(79, 251)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(61, 19)
        Me.TextBox7.TabIndex = 54
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(212, 335)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(81, 19)
        Me.TextBox53.TabIndex = 387
        Me.TextBox53.Text = "研削仕上げ"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Silver
        Me.Label45.Enabled = False
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(25, 315)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(81, 19)
        Me.Label45.TabIndex = 347
        Me.Label45.Text = "☆＊リード"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Visible = False
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox57.Enabled = False
        Me.TextBox57.Location = New System.Drawing.Point(191, 251)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(62, 19)
        Me.TextBox57.TabIndex = 385
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(212, 296)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(42, 19)
        Me.TextBox56.TabIndex = 384
        Me.TextBox56.Text = "7"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(203, 118)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(62, 19)
        Me.TextBox1.TabIndex = 383
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(203, 192)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(62, 19)
        Me.TextBox11.TabIndex = 381
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(203, 8)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(62, 19)
        Me.TextBox32.TabIndex = 374
        Me.TextBox32.Text = "転位"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox34.Enabled = False
        Me.TextBox34.Location = New System.Drawing.Point(203, 172)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(62, 19)
        Me.TextBox34.TabIndex = 380
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.Silver
        Me.TextBox37.Enabled = False
        Me.TextBox37.Location = New System.Drawing.Point(213, 313)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(62, 19)
        Me.TextBox37.TabIndex = 379
        Me.TextBox37.Text = "　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Me.TextBox37.Visible = False
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox39.Enabled = False
        Me.TextBox39.Location = New System.Drawing.Point(203, 156)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(62, 19)
        Me.TextBox39.TabIndex = 378
        Me.TextBox39.Text = "左"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(252, 244)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(49, 19)
        Me.TextBox40.TabIndex = 373
        Me.TextBox40.Text = "-0.02"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(252, 263)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(49, 19)
        Me.TextBox41.TabIndex = 372
        Me.TextBox41.Text = "-0.1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(176, 356)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(22, 19)
        Me.TextBox3.TabIndex = 301
        Me.TextBox3.Text = "1"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox58.Enabled = False
        Me.TextBox58.Location = New System.Drawing.Point(141, 118)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(62, 19)
        Me.TextBox58.TabIndex = 369
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(13, 120)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(81, 19)
        Me.Label44.TabIndex = 368
        Me.Label44.Text = "☆歯数"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(141, 210)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(124, 19)
        Me.TextBox23.TabIndex = 359
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(150, 296)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(42, 19)
        Me.TextBox30.TabIndex = 327
        Me.TextBox30.Text = "3"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(24, 27)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(111, 19)
        Me.Label47.TabIndex = 328
        Me.Label47.Text = "歯形基準平面"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label106.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(13, 211)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(106, 19)
        Me.Label106.TabIndex = 321
        Me.Label106.Text = "☆全歯たけ"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(141, 63)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(124, 19)
        Me.TextBox8.TabIndex = 54
        Me.TextBox8.Text = "並歯"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(141, 27)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(124, 19)
        Me.TextBox15.TabIndex = 331
        Me.TextBox15.Text = "歯直角"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(141, 191)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(62, 19)
        Me.TextBox25.TabIndex = 355
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(141, 80)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(124, 19)
        Me.TextBox18.TabIndex = 333
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(13, 192)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(106, 19)
        Me.Label55.TabIndex = 320
        Me.Label55.Text = "☆転位量"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label110.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(47, 296)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(240, 19)
        Me.Label110.TabIndex = 321
        Me.Label110.Text = "（またぎ歯数＝　 　　　 　　　　　　 　　　　　　　）"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(141, 8)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(62, 19)
        Me.TextBox12.TabIndex = 327
        Me.TextBox12.Text = "転位"
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label208.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label208.Location = New System.Drawing.Point(13, 8)
        Me.Label208.Margin = New System.Windows.Forms.Padding(0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(75, 19)
        Me.Label208.TabIndex = 238
        Me.Label208.Text = "☆歯車歯形"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(141, 172)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(62, 19)
        Me.TextBox21.TabIndex = 350
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(141, 99)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(124, 19)
        Me.TextBox20.TabIndex = 337
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(13, 156)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(81, 19)
        Me.Label37.TabIndex = 343
        Me.Label37.Text = "☆ねじれ方向"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label207.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label207.Location = New System.Drawing.Point(37, 62)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(65, 19)
        Me.Label207.TabIndex = 48
        Me.Label207.Text = "歯形"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label112.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(24, 335)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(75, 19)
        Me.Label112.TabIndex = 238
        Me.Label112.Text = "仕上げ方法"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(133, 335)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(79, 19)
        Me.TextBox27.TabIndex = 364
        Me.TextBox27.Text = "研削仕上げ"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(13, 174)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(116, 19)
        Me.Label35.TabIndex = 277
        Me.Label35.Text = "☆基準ピッチ円直径"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label120.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(24, 356)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(75, 19)
        Me.Label120.TabIndex = 324
        Me.Label120.Text = "精度"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.Silver
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(151, 313)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(62, 19)
        Me.TextBox22.TabIndex = 346
        Me.TextBox22.Text = "　　"
        Me.TextBox22.Visible = False
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label119.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(110, 356)
        Me.Label119.Margin = New System.Windows.Forms.Padding(0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(183, 19)
        Me.Label119.TabIndex = 325
        Me.Label119.Text = "JIS B 1702　　　　　　　　       級"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(141, 137)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(124, 19)
        Me.TextBox4.TabIndex = 53
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(24, 80)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(88, 16)
        Me.Label80.TabIndex = 287
        Me.Label80.Text = "☆モジュール"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(13, 137)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 19)
        Me.Label56.TabIndex = 320
        Me.Label56.Text = "☆ねじれ角"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(24, 99)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(62, 19)
        Me.Label51.TabIndex = 297
        Me.Label51.Text = "☆圧力角"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(25, 46)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(77, 16)
        Me.Label72.TabIndex = 323
        Me.Label72.Text = "基準ラック"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(141, 156)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(62, 19)
        Me.TextBox19.TabIndex = 342
        Me.TextBox19.Text = "右"
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label108.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(13, 236)
        Me.Label108.Margin = New System.Windows.Forms.Padding(0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(88, 11)
        Me.Label108.TabIndex = 324
        Me.Label108.Text = "☆またぎ歯厚"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(140, 244)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(50, 19)
        Me.TextBox54.TabIndex = 294
        Me.TextBox54.Text = "-0.02"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(140, 263)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(50, 19)
        Me.TextBox10.TabIndex = 167
        Me.TextBox10.Text = "-0.1"
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label213.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label213.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label213.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label213.Location = New System.Drawing.Point(710, 10)
        Me.Label213.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(102, 19)
        Me.Label213.TabIndex = 437
        Me.Label213.Text = "■材質"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel59
        '
        Panel59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel59.Controls.Add(Me.TextBox129)
        Panel59.Controls.Add(Me.Label174)
        Panel59.Controls.Add(Me.TextBox128)
        Panel59.Controls.Add(Me.Label116)
        Panel59.Controls.Add(Me.TextBox125)
        Panel59.Controls.Add(Me.Label114)
        Panel59.Controls.Add(Me.TextBox91)
        Panel59.Controls.Add(Me.Label140)
        Panel59.Controls.Add(Me.TextBox94)
        Panel59.Controls.Add(Me.Label143)
        Panel59.Controls.Add(Me.TextBox90)
        Panel59.Controls.Add(Me.Label141)
        Panel59.Controls.Add(Me.TextBox88)
        Panel59.Controls.Add(Me.Label139)
        Panel59.Location = New System.Drawing.Point(16, 32)
        Panel59.Name = "Panel59"
        Panel59.Size = New System.Drawing.Size(336, 165)
        Panel59.TabIndex = 431
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(96, 51)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(201, 19)
        Me.TextBox129.TabIndex = 401
        Me.TextBox129.Text = "見本精工"
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label174.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label174.Location = New System.Drawing.Point(18, 51)
        Me.Label174.Margin = New System.Windows.Forms.Padding(0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(149, 19)
        Me.Label174.TabIndex = 402
        Me.Label174.Text = "会社名"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(96, 108)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(201, 19)
        Me.TextBox128.TabIndex = 399
        Me.TextBox128.Text = "山田太郎"
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label116.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(19, 108)
        Me.Label116.Margin = New System.Windows.Forms.Padding(0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(149, 19)
        Me.Label116.TabIndex = 400
        Me.Label116.Text = "承認"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(96, 89)
        Me.TextBox125.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(201, 19)
        Me.TextBox125.TabIndex = 397
        Me.TextBox125.Text = "山田太郎"
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label114.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(19, 89)
        Me.Label114.Margin = New System.Windows.Forms.Padding(0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(149, 19)
        Me.Label114.TabIndex = 398
        Me.Label114.Text = "照査"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(96, 127)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(201, 19)
        Me.TextBox91.TabIndex = 395
        Me.TextBox91.Text = "2019.7.11"
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label140.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label140.Location = New System.Drawing.Point(19, 127)
        Me.Label140.Margin = New System.Windows.Forms.Padding(0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(149, 19)
        Me.Label140.TabIndex = 396
        Me.Label140.Text = "日付"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(96, 70)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(201, 19)
        Me.TextBox94.TabIndex = 393
        Me.TextBox94.Text = "山田太郎"
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label143.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label143.Location = New System.Drawing.Point(19, 70)
        Me.Label143.Margin = New System.Windows.Forms.Padding(0)
    End Sub

End Class
