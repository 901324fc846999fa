Partial Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeDetailSettingsForm))
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(108, 116)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(32, 19)
        Me.Label54.TabIndex = 414
        Me.Label54.Text = "▽④"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(140, 116)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(51, 19)
        Me.TextBox63.TabIndex = 416
        Me.TextBox63.Text = "1"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(307, 97)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(48, 19)
        Me.TextBox65.TabIndex = 411
        Me.TextBox65.Text = "1"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(108, 97)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(32, 19)
        Me.Label57.TabIndex = 405
        Me.Label57.Text = "▽③"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(140, 97)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(51, 19)
        Me.TextBox66.TabIndex = 406
        Me.TextBox66.Text = "1"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(307, 78)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(48, 19)
        Me.TextBox59.TabIndex = 402
        Me.TextBox59.Text = "1"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(108, 78)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(32, 19)
        Me.Label48.TabIndex = 396
        Me.Label48.Text = "▽②"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(140, 78)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(51, 19)
        Me.TextBox61.TabIndex = 398
        Me.TextBox61.Text = "1"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(17, 59)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(45, 17)
        Me.Label50.TabIndex = 380
        Me.Label50.Text = "削り代"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(307, 59)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(48, 19)
        Me.TextBox64.TabIndex = 392
        Me.TextBox64.Text = "1"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Red
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(108, 59)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(32, 19)
        Me.Label49.TabIndex = 376
        Me.Label49.Text = "▽①"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(140, 59)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(51, 19)
        Me.TextBox60.TabIndex = 380
        Me.TextBox60.Text = "1"
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel101.Controls.Add(Me.Label181)
        Me.Panel101.ForeColor = System.Drawing.Color.Yellow
        Me.Panel101.Location = New System.Drawing.Point(3, 3)
        Me.Panel101.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(1005, 28)
        Me.Panel101.TabIndex = 595
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label181.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label181.ForeColor = System.Drawing.Color.Yellow
        Me.Label181.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label181.Location = New System.Drawing.Point(30, 3)
        Me.Label181.Margin = New System.Windows.Forms.Padding(0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(217, 20)
        Me.Label181.TabIndex = 451
        Me.Label181.Text = "【外径，公差，表面処理】"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel61)
        Me.TabPage12.Controls.Add(Me.Panel102)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "⑤"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel61.Controls.Add(Me.Panel38)
        Me.Panel61.Controls.Add(Me.Panel37)
        Me.Panel61.Controls.Add(Me.Button7)
        Me.Panel61.Controls.Add(Me.PictureBox12)
        Me.Panel61.Controls.Add(Me.Panel64)
        Me.Panel61.Controls.Add(Me.Panel68)
        Me.Panel61.Controls.Add(Me.Panel62)
        Me.Panel61.Controls.Add(Me.Panel69)
        Me.Panel61.Controls.Add(Me.Panel63)
        Me.Panel61.Controls.Add(Me.Panel60)
        Me.Panel61.Controls.Add(Me.PictureBox2)
        Me.Panel61.Controls.Add(Me.Label62)
        Me.Panel61.Controls.Add(Me.Label98)
        Me.Panel61.Controls.Add(Me.Panel31)
        Me.Panel61.Controls.Add(Me.Label99)
        Me.Panel61.Controls.Add(Me.Label156)
        Me.Panel61.Controls.Add(Me.Label184)
        Me.Panel61.Controls.Add(Me.PictureBox11)
        Me.Panel61.Controls.Add(Me.Label157)
        Me.Panel61.Controls.Add(Me.Panel35)
        Me.Panel61.Controls.Add(Me.Label183)
        Me.Panel61.Controls.Add(Me.Panel67)
        Me.Panel61.Controls.Add(Me.Label179)
        Me.Panel61.Location = New System.Drawing.Point(4, 85)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(1006, 499)
        Me.Panel61.TabIndex = 16
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Silver
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel38.Controls.Add(Me.RadioButton57)
        Me.Panel38.Controls.Add(Me.RadioButton58)
        Me.Panel38.Enabled = False
        Me.Panel38.Location = New System.Drawing.Point(177, 4)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(76, 24)
        Me.Panel38.TabIndex = 458
        Me.Panel38.Visible = False
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.BackColor = System.Drawing.Color.Silver
        Me.RadioButton57.Checked = True
        Me.RadioButton57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton57.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton57.Location = New System.Drawing.Point(38, 0)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton57.TabIndex = 333
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.Text = "有"
        Me.RadioButton57.UseVisualStyleBackColor = False
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.BackColor = System.Drawing.Color.Silver
        Me.RadioButton58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton58.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton58.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton58.TabIndex = 380
        Me.RadioButton58.Text = "無"
        Me.RadioButton58.UseVisualStyleBackColor = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Gray
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Panel99)
        Me.Panel37.Controls.Add(Me.RadioButton52)
        Me.Panel37.Controls.Add(Me.RadioButton56)
        Me.Panel37.Enabled = False
        Me.Panel37.Location = New System.Drawing.Point(491, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(102, 39)
        Me.Panel37.TabIndex = 456
        Me.Panel37.Visible = False
        '
        'Panel99
        '
        Me.Panel99.BackColor = System.Drawing.Color.Silver
        Me.Panel99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel99.Controls.Add(Me.RadioButton47)
        Me.Panel99.Controls.Add(Me.RadioButton55)
        Me.Panel99.Enabled = False
        Me.Panel99.Location = New System.Drawing.Point(3, 16)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(84, 21)
        Me.Panel99.TabIndex = 496
        Me.Panel99.Visible = False
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.BackColor = System.Drawing.Color.Silver
        Me.RadioButton47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton47.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton47.Location = New System.Drawing.Point(-2, 0)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton47.TabIndex = 381
        Me.RadioButton47.Text = "直線"
        Me.RadioButton47.UseVisualStyleBackColor = False
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.BackColor = System.Drawing.Color.Silver
        Me.RadioButton55.Checked = True
        Me.RadioButton55.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton55.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton55.Location = New System.Drawing.Point(47, 1)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton55.TabIndex = 333
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.Text = "円弧"
        Me.RadioButton55.UseVisualStyleBackColor = False
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.BackColor = System.Drawing.Color.Silver
        Me.RadioButton52.Checked = True
        Me.RadioButton52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton52.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton52.Location = New System.Drawing.Point(51, 0)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton52.TabIndex = 383
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "有"
        Me.RadioButton52.UseVisualStyleBackColor = False
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.BackColor = System.Drawing.Color.Silver
        Me.RadioButton56.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton56.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton56.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton56.TabIndex = 380
        Me.RadioButton56.Text = "無"
        Me.RadioButton56.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Silver
        Me.Button7.Enabled = False
        Me.Button7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Yellow
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(-2, 145)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 29)
        Me.Button7.TabIndex = 494
        Me.Button7.Text = "↓"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox12.ErrorImage = Nothing
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.InitialImage = Nothing
        Me.PictureBox12.Location = New System.Drawing.Point(535, 232)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(461, 261)
        Me.PictureBox12.TabIndex = 492
        Me.PictureBox12.TabStop = False
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.TextBox97)
        Me.Panel64.Controls.Add(Me.TextBox99)
        Me.Panel64.Controls.Add(Me.TextBox100)
        Me.Panel64.Controls.Add(Me.TextBox98)
        Me.Panel64.Controls.Add(Me.TextBox102)
        Me.Panel64.Controls.Add(Me.TextBox101)
        Me.Panel64.Controls.Add(Me.TextBox96)
        Me.Panel64.Location = New System.Drawing.Point(769, 42)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(117, 190)
        Me.Panel64.TabIndex = 471
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox97.Enabled = False
        Me.TextBox97.Location = New System.Drawing.Point(23, 74)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(62, 19)
        Me.TextBox97.TabIndex = 398
        Me.TextBox97.Text = "3.6"
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox99.Enabled = False
        Me.TextBox99.Location = New System.Drawing.Point(23, 33)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(62, 19)
        Me.TextBox99.TabIndex = 380
        Me.TextBox99.Text = "13.8"
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox100.Enabled = False
        Me.TextBox100.Location = New System.Drawing.Point(23, 53)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(62, 19)
        Me.TextBox100.TabIndex = 406
        Me.TextBox100.Text = "12.4"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox98.Enabled = False
        Me.TextBox98.Location = New System.Drawing.Point(23, 131)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(62, 19)
        Me.TextBox98.TabIndex = 392
        Me.TextBox98.Text = "12"
        Me.TextBox98.Visible = False
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox102.Enabled = False
        Me.TextBox102.Location = New System.Drawing.Point(23, 93)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(62, 19)
        Me.TextBox102.TabIndex = 407
        Me.TextBox102.Text = "13"
        Me.TextBox102.Visible = False
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox101.Enabled = False
        Me.TextBox101.Location = New System.Drawing.Point(23, 112)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(62, 19)
        Me.TextBox101.TabIndex = 408
        Me.TextBox101.Text = "0"
        Me.TextBox101.Visible = False
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox96.Enabled = False
        Me.TextBox96.Location = New System.Drawing.Point(23, 149)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(62, 19)
        Me.TextBox96.TabIndex = 402
        Me.TextBox96.Text = "3"
        Me.TextBox96.Visible = False
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.TextBox84)
        Me.Panel68.Controls.Add(Me.TextBox86)
        Me.Panel68.Location = New System.Drawing.Point(431, 174)
        Me.Panel68.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(92, 117)
        Me.Panel68.TabIndex = 490
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox84.Enabled = False
        Me.TextBox84.Location = New System.Drawing.Point(11, 73)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(62, 19)
        Me.TextBox84.TabIndex = 402
        Me.TextBox84.Text = "0.4"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox86.Enabled = False
        Me.TextBox86.Location = New System.Drawing.Point(11, 54)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(62, 19)
        Me.TextBox86.TabIndex = 392
        Me.TextBox86.Text = "0.08"
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.TextBox105)
        Me.Panel62.Controls.Add(Me.Label280)
        Me.Panel62.Controls.Add(Me.Label167)
        Me.Panel62.Controls.Add(Me.TextBox104)
        Me.Panel62.Controls.Add(Me.Label154)
        Me.Panel62.Controls.Add(Me.Label161)
        Me.Panel62.Controls.Add(Me.TextBox38)
        Me.Panel62.Controls.Add(Me.Label147)
        Me.Panel62.Controls.Add(Me.TextBox44)
        Me.Panel62.Controls.Add(Me.Label95)
        Me.Panel62.Controls.Add(Me.Label88)
        Me.Panel62.Controls.Add(Me.Label61)
        Me.Panel62.ForeColor = System.Drawing.Color.Green
        Me.Panel62.Location = New System.Drawing.Point(22, 105)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(148, 186)
        Me.Panel62.TabIndex = 448
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox105.Enabled = False
        Me.TextBox105.Location = New System.Drawing.Point(83, 127)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(62, 19)
        Me.TextBox105.TabIndex = 406
        Me.TextBox105.Text = "136"
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label280.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Green
        Me.Label280.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label280.Location = New System.Drawing.Point(79, 80)
        Me.Label280.Margin = New System.Windows.Forms.Padding(0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(60, 20)
        Me.Label280.TabIndex = 498
        Me.Label280.Text = "H②＝H①"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label167.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Green
        Me.Label167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label167.Location = New System.Drawing.Point(48, 126)
        Me.Label167.Margin = New System.Windows.Forms.Padding(0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(49, 20)
        Me.Label167.TabIndex = 405
        Me.Label167.Text = "Ｒ①"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox104.Enabled = False
        Me.TextBox104.Location = New System.Drawing.Point(83, 146)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(62, 19)
        Me.TextBox104.TabIndex = 408
        Me.TextBox104.Text = "136"
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label154.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label154.Location = New System.Drawing.Point(29, 104)
        Me.Label154.Margin = New System.Windows.Forms.Padding(0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(115, 17)
        Me.Label154.TabIndex = 494
        Me.Label154.Text = "クラウニング半径"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label161.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Green
        Me.Label161.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label161.Location = New System.Drawing.Point(48, 143)
        Me.Label161.Margin = New System.Windows.Forms.Padding(0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(49, 20)
        Me.Label161.TabIndex = 407
        Me.Label161.Text = "Ｒ②"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox38.Enabled = False
        Me.TextBox38.Location = New System.Drawing.Point(77, 60)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(62, 19)
        Me.TextBox38.TabIndex = 398
        Me.TextBox38.Text = "0.1"
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label147.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Olive
        Me.Label147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label147.Location = New System.Drawing.Point(9, 4)
        Me.Label147.Margin = New System.Windows.Forms.Padding(0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(135, 19)
        Me.Label147.TabIndex = 481
        Me.Label147.Text = "■クラウニング諸元"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox44.Enabled = False
        Me.TextBox44.Location = New System.Drawing.Point(77, 40)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(62, 19)
        Me.TextBox44.TabIndex = 380
        Me.TextBox44.Text = "0.1"
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label95.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Green
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(44, 40)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(49, 20)
        Me.Label95.TabIndex = 376
        Me.Label95.Text = "H①"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label88.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Green
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(45, 60)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(49, 20)
        Me.Label88.TabIndex = 384
        Me.Label88.Text = "H②"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(29, 23)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(115, 17)
        Me.Label61.TabIndex = 386
        Me.Label61.Text = "クラウニング量"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.TextBox117)
        Me.Panel69.Controls.Add(Me.TextBox119)
        Me.Panel69.Controls.Add(Me.TextBox118)
        Me.Panel69.Controls.Add(Me.TextBox114)
        Me.Panel69.Controls.Add(Me.TextBox116)
        Me.Panel69.Controls.Add(Me.TextBox111)
        Me.Panel69.Controls.Add(Me.TextBox113)
        Me.Panel69.Location = New System.Drawing.Point(885, 42)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(110, 190)
        Me.Panel69.TabIndex = 470
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox117.Enabled = False
        Me.TextBox117.Location = New System.Drawing.Point(20, 73)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(62, 19)
        Me.TextBox117.TabIndex = 470
        Me.TextBox117.Text = "8.7"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox119.Enabled = False
        Me.TextBox119.Location = New System.Drawing.Point(20, 34)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(62, 19)
        Me.TextBox119.TabIndex = 468
        Me.TextBox119.Text = "37.1"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox118.Enabled = False
        Me.TextBox118.Location = New System.Drawing.Point(20, 131)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(62, 19)
        Me.TextBox118.TabIndex = 469
        Me.TextBox118.Text = "12"
        Me.TextBox118.Visible = False
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox114.Enabled = False
        Me.TextBox114.Location = New System.Drawing.Point(20, 54)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(62, 19)
        Me.TextBox114.TabIndex = 472
        Me.TextBox114.Text = "34.1"
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox116.Enabled = False
        Me.TextBox116.Location = New System.Drawing.Point(20, 150)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(62, 19)
        Me.TextBox116.TabIndex = 471
        Me.TextBox116.Text = "3"
        Me.TextBox116.Visible = False
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox111.Enabled = False
        Me.TextBox111.Location = New System.Drawing.Point(20, 112)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(62, 19)
        Me.TextBox111.TabIndex = 474
        Me.TextBox111.Text = "0"
        Me.TextBox111.Visible = False
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox113.Enabled = False
        Me.TextBox113.Location = New System.Drawing.Point(20, 92)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(62, 19)
        Me.TextBox113.TabIndex = 473
        Me.TextBox113.Text = "13"
        Me.TextBox113.Visible = False
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Controls.Add(Me.Label63)
        Me.Panel63.Controls.Add(Me.Panel36)
        Me.Panel63.Location = New System.Drawing.Point(279, 42)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(244, 132)
        Me.Panel63.TabIndex = 489
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Olive
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(11, 4)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(144, 17)
        Me.Label63.TabIndex = 461
        Me.Label63.Text = "■歯形修正有無と種類"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel36.Controls.Add(Me.Panel94)
        Me.Panel36.Controls.Add(Me.RadioButton50)
        Me.Panel36.Controls.Add(Me.RadioButton51)
        Me.Panel36.Enabled = False
        Me.Panel36.Location = New System.Drawing.Point(44, 29)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(164, 81)
        Me.Panel36.TabIndex = 455
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel94.Controls.Add(Me.RadioButton46)
        Me.Panel94.Controls.Add(Me.RadioButton54)
        Me.Panel94.Location = New System.Drawing.Point(82, 22)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(65, 40)
        Me.Panel94.TabIndex = 495
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton46.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton46.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton46.TabIndex = 381
        Me.RadioButton46.Text = "直線"
        Me.RadioButton46.UseVisualStyleBackColor = False
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton54.Checked = True
        Me.RadioButton54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton54.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton54.Location = New System.Drawing.Point(3, 21)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton54.TabIndex = 333
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "円弧"
        Me.RadioButton54.UseVisualStyleBackColor = False
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton50.Checked = True
        Me.RadioButton50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton50.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton50.Location = New System.Drawing.Point(67, 2)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton50.TabIndex = 382
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = "有"
        Me.RadioButton50.UseVisualStyleBackColor = False
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton51.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton51.Location = New System.Drawing.Point(16, 2)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton51.TabIndex = 380
        Me.RadioButton51.Text = "無"
        Me.RadioButton51.UseVisualStyleBackColor = False
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.TextBox36)
        Me.Panel60.Controls.Add(Me.TextBox107)
        Me.Panel60.Controls.Add(Me.TextBox43)
        Me.Panel60.Controls.Add(Me.TextBox106)
        Me.Panel60.Location = New System.Drawing.Point(170, 105)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(83, 186)
        Me.Panel60.TabIndex = 490
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox36.Enabled = False
        Me.TextBox36.Location = New System.Drawing.Point(7, 61)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(62, 19)
        Me.TextBox36.TabIndex = 402
        Me.TextBox36.Text = "0.1"
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox107.Enabled = False
        Me.TextBox107.Location = New System.Drawing.Point(6, 127)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(62, 19)
        Me.TextBox107.TabIndex = 410
        Me.TextBox107.Text = "136"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox43.Enabled = False
        Me.TextBox43.Location = New System.Drawing.Point(7, 41)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(62, 19)
        Me.TextBox43.TabIndex = 392
        Me.TextBox43.Text = "0.1"
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox106.Enabled = False
        Me.TextBox106.Location = New System.Drawing.Point(6, 146)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(62, 19)
        Me.TextBox106.TabIndex = 412
        Me.TextBox106.Text = "136"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(279, 291)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(243, 202)
        Me.PictureBox2.TabIndex = 466
        Me.PictureBox2.TabStop = False
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(276, 7)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 14)
        Me.Label62.TabIndex = 489
        Me.Label62.Text = "■歯形修正"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Olive
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(913, 23)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(45, 19)
        Me.Label98.TabIndex = 491
        Me.Label98.Text = "歯車２"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Panel39)
        Me.Panel31.Controls.Add(Me.Label149)
        Me.Panel31.Location = New System.Drawing.Point(22, 42)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(231, 63)
        Me.Panel31.TabIndex = 488
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.RadioButton59)
        Me.Panel39.Controls.Add(Me.RadioButton60)
        Me.Panel39.Enabled = False
        Me.Panel39.Location = New System.Drawing.Point(47, 29)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(119, 23)
        Me.Panel39.TabIndex = 460
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton59.Checked = True
        Me.RadioButton59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton59.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton59.Location = New System.Drawing.Point(62, 2)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton59.TabIndex = 333
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = "有"
        Me.RadioButton59.UseVisualStyleBackColor = False
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton60.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton60.Location = New System.Drawing.Point(12, 2)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton60.TabIndex = 380
        Me.RadioButton60.Text = "無"
        Me.RadioButton60.UseVisualStyleBackColor = False
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label149.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Olive
        Me.Label149.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label149.Location = New System.Drawing.Point(9, 8)
        Me.Label149.Margin = New System.Windows.Forms.Padding(0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(115, 17)
        Me.Label149.TabIndex = 459
        Me.Label149.Text = "■クラウニング有無"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label99.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Olive
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub

End Class
