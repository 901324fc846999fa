Partial Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeDetailSettingsForm))
        '
        'Label143
        '
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(149, 19)
        Me.Label143.TabIndex = 394
        Me.Label143.Text = "設計者"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(96, 32)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(201, 19)
        Me.TextBox90.TabIndex = 391
        Me.TextBox90.Text = "Oｇ001001"
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label141.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label141.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label141.Location = New System.Drawing.Point(18, 32)
        Me.Label141.Margin = New System.Windows.Forms.Padding(0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(149, 19)
        Me.Label141.TabIndex = 392
        Me.Label141.Text = "品番"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(96, 13)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(201, 19)
        Me.TextBox88.TabIndex = 386
        Me.TextBox88.Text = "平歯車"
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label139.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label139.Location = New System.Drawing.Point(18, 13)
        Me.Label139.Margin = New System.Windows.Forms.Padding(0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(149, 19)
        Me.Label139.TabIndex = 389
        Me.Label139.Text = "品名"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel98
        '
        Me.Panel98.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel98.Controls.Add(Me.Button15)
        Me.Panel98.Controls.Add(Me.Label158)
        Me.Panel98.ForeColor = System.Drawing.Color.Yellow
        Me.Panel98.Location = New System.Drawing.Point(3, 17)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(1005, 36)
        Me.Panel98.TabIndex = 595
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(440, 5)
        Me.Button15.Margin = New System.Windows.Forms.Padding(0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(121, 23)
        Me.Button15.TabIndex = 482
        Me.Button15.Text = "☆印入力"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label158.ForeColor = System.Drawing.Color.Yellow
        Me.Label158.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label158.Location = New System.Drawing.Point(29, 8)
        Me.Label158.Margin = New System.Windows.Forms.Padding(0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(196, 20)
        Me.Label158.TabIndex = 466
        Me.Label158.Text = "【品名等，諸元等】"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Panel95)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "③"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel95.Controls.Add(Me.Panel72)
        Me.Panel95.Controls.Add(Me.Panel96)
        Me.Panel95.Location = New System.Drawing.Point(0, 0)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(1010, 594)
        Me.Panel95.TabIndex = 569
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel72.Controls.Add(Me.Label235)
        Me.Panel72.Controls.Add(Me.Panel87)
        Me.Panel72.Location = New System.Drawing.Point(2, 38)
        Me.Panel72.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(998, 547)
        Me.Panel72.TabIndex = 15
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label235.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label235.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label235.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label235.Location = New System.Drawing.Point(12, 10)
        Me.Label235.Margin = New System.Windows.Forms.Padding(0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(133, 19)
        Me.Label235.TabIndex = 458
        Me.Label235.Text = "■軸穴形状設定"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel87.Controls.Add(Me.TextBox155)
        Me.Panel87.Controls.Add(Me.TextBox156)
        Me.Panel87.Controls.Add(Me.TextBox153)
        Me.Panel87.Controls.Add(Me.TextBox154)
        Me.Panel87.Controls.Add(Me.Label218)
        Me.Panel87.Controls.Add(Me.TextBox148)
        Me.Panel87.Controls.Add(Me.Label219)
        Me.Panel87.Controls.Add(Me.TextBox149)
        Me.Panel87.Controls.Add(Me.TextBox146)
        Me.Panel87.Controls.Add(Me.TextBox147)
        Me.Panel87.Controls.Add(Me.TextBox144)
        Me.Panel87.Controls.Add(Me.TextBox145)
        Me.Panel87.Controls.Add(Me.TextBox137)
        Me.Panel87.Controls.Add(Me.TextBox138)
        Me.Panel87.Controls.Add(Me.Label197)
        Me.Panel87.Controls.Add(Me.Label200)
        Me.Panel87.Controls.Add(Me.Label202)
        Me.Panel87.Controls.Add(Me.TextBox131)
        Me.Panel87.Controls.Add(Me.TextBox132)
        Me.Panel87.Controls.Add(Me.TextBox133)
        Me.Panel87.Controls.Add(Me.TextBox134)
        Me.Panel87.Controls.Add(Me.Label203)
        Me.Panel87.Controls.Add(Me.TextBox135)
        Me.Panel87.Controls.Add(Me.TextBox136)
        Me.Panel87.Controls.Add(Me.Label221)
        Me.Panel87.Controls.Add(Me.Label220)
        Me.Panel87.Controls.Add(Me.Label198)
        Me.Panel87.Controls.Add(Me.TextBox150)
        Me.Panel87.Controls.Add(Me.Label237)
        Me.Panel87.Controls.Add(Me.TextBox151)
        Me.Panel87.Controls.Add(Me.TextBox152)
        Me.Panel87.Controls.Add(Me.TextBox126)
        Me.Panel87.Controls.Add(Me.Label238)
        Me.Panel87.Controls.Add(Me.Label201)
        Me.Panel87.Controls.Add(Me.TextBox127)
        Me.Panel87.Controls.Add(Me.Label239)
        Me.Panel87.Controls.Add(Me.PictureBox22)
        Me.Panel87.Controls.Add(Me.RadioButton90)
        Me.Panel87.Controls.Add(Me.PictureBox13)
        Me.Panel87.Controls.Add(Me.RadioButton92)
        Me.Panel87.Controls.Add(Me.TextBox124)
        Me.Panel87.Controls.Add(Me.RadioButton91)
        Me.Panel87.Controls.Add(Me.Label199)
        Me.Panel87.Location = New System.Drawing.Point(14, 30)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(953, 509)
        Me.Panel87.TabIndex = 457
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(658, 409)
        Me.TextBox155.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(51, 19)
        Me.TextBox155.TabIndex = 502
        Me.TextBox155.Text = "+0.02"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(658, 428)
        Me.TextBox156.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(51, 19)
        Me.TextBox156.TabIndex = 501
        Me.TextBox156.Text = "+0.01"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(658, 371)
        Me.TextBox153.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(51, 19)
        Me.TextBox153.TabIndex = 500
        Me.TextBox153.Text = "+0.02"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(658, 390)
        Me.TextBox154.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(51, 19)
        Me.TextBox154.TabIndex = 499
        Me.TextBox154.Text = "+0.01"
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label218.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Olive
        Me.Label218.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label218.Location = New System.Drawing.Point(614, 35)
        Me.Label218.Margin = New System.Windows.Forms.Padding(0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(75, 19)
        Me.Label218.TabIndex = 382
        Me.Label218.Text = "歯車２"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(501, 410)
        Me.TextBox148.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(51, 19)
        Me.TextBox148.TabIndex = 498
        Me.TextBox148.Text = "+0.01"
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label219.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Olive
        Me.Label219.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label219.Location = New System.Drawing.Point(461, 35)
        Me.Label219.Margin = New System.Windows.Forms.Padding(0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(75, 19)
        Me.Label219.TabIndex = 332
        Me.Label219.Text = "歯車１"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(501, 429)
        Me.TextBox149.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(51, 19)
        Me.TextBox149.TabIndex = 497
        Me.TextBox149.Text = "0"
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(501, 371)
        Me.TextBox146.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(51, 19)
        Me.TextBox146.TabIndex = 496
        Me.TextBox146.Text = "+0.01"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(501, 390)
        Me.TextBox147.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(51, 19)
        Me.TextBox147.TabIndex = 495
        Me.TextBox147.Text = "0"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(658, 332)
        Me.TextBox144.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(51, 19)
        Me.TextBox144.TabIndex = 494
        Me.TextBox144.Text = "+0.02"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(658, 351)
        Me.TextBox145.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(51, 19)
        Me.TextBox145.TabIndex = 493
        Me.TextBox145.Text = "+0.01"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(501, 332)
        Me.TextBox137.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(51, 19)
        Me.TextBox137.TabIndex = 492
        Me.TextBox137.Text = "+0.01"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(501, 351)
        Me.TextBox138.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(51, 19)
        Me.TextBox138.TabIndex = 491
        Me.TextBox138.Text = "0"
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label197.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label197.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label197.Location = New System.Drawing.Point(666, 318)
        Me.Label197.Margin = New System.Windows.Forms.Padding(0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(33, 14)
        Me.Label197.TabIndex = 484
        Me.Label197.Text = "公差"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label200.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label200.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label200.Location = New System.Drawing.Point(614, 318)
        Me.Label200.Margin = New System.Windows.Forms.Padding(0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(34, 14)
        Me.Label200.TabIndex = 483
        Me.Label200.Text = "寸法"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label202.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label202.Location = New System.Drawing.Point(614, 76)
        Me.Label202.Margin = New System.Windows.Forms.Padding(0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(34, 14)
        Me.Label202.TabIndex = 482
        Me.Label202.Text = "寸法"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(607, 409)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(51, 19)
        Me.TextBox131.TabIndex = 481
        Me.TextBox131.Text = "1.25"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(607, 371)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(51, 19)
        Me.TextBox132.TabIndex = 480
        Me.TextBox132.Text = "7.68"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(607, 332)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(51, 19)
        Me.TextBox133.TabIndex = 479
        Me.TextBox133.Text = "13.34"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(658, 90)
        Me.TextBox134.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(51, 19)
        Me.TextBox134.TabIndex = 478
        Me.TextBox134.Text = "+0.02"
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label203.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label203.Location = New System.Drawing.Point(666, 76)
        Me.Label203.Margin = New System.Windows.Forms.Padding(0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(33, 14)
        Me.Label203.TabIndex = 475
        Me.Label203.Text = "公差"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(658, 109)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(51, 19)
        Me.TextBox135.TabIndex = 477
        Me.TextBox135.Text = "+0.01"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(607, 90)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(51, 19)
        Me.TextBox136.TabIndex = 476
        Me.TextBox136.Text = "13.34"
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label221.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label221.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label221.Location = New System.Drawing.Point(509, 318)
        Me.Label221.Margin = New System.Windows.Forms.Padding(0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(33, 14)
        Me.Label221.TabIndex = 468
        Me.Label221.Text = "公差"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label220.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label220.Location = New System.Drawing.Point(457, 318)
        Me.Label220.Margin = New System.Windows.Forms.Padding(0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(34, 14)
        Me.Label220.TabIndex = 467
        Me.Label220.Text = "寸法"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label198.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label198.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label198.Location = New System.Drawing.Point(457, 76)
        Me.Label198.Margin = New System.Windows.Forms.Padding(0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(34, 14)
        Me.Label198.TabIndex = 466
        Me.Label198.Text = "寸法"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(450, 409)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(51, 19)
        Me.TextBox150.TabIndex = 464
        Me.TextBox150.Text = "1.24"
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label237.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label237.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label237.Location = New System.Drawing.Point(392, 411)
        Me.Label237.Margin = New System.Windows.Forms.Padding(0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(61, 14)
        Me.Label237.TabIndex = 465
        Me.Label237.Text = "ｃ"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(450, 371)
        Me.TextBox151.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(51, 19)
        Me.TextBox151.TabIndex = 461
        Me.TextBox151.Text = "7.67"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(450, 332)
        Me.TextBox152.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(51, 19)
        Me.TextBox152.TabIndex = 460
        Me.TextBox152.Text = "13.33"
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(501, 90)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(51, 19)
        Me.TextBox126.TabIndex = 397
        Me.TextBox126.Text = "+0.01"
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label238.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label238.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label238.Location = New System.Drawing.Point(392, 337)
        Me.Label238.Margin = New System.Windows.Forms.Padding(0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(61, 14)
        Me.Label238.TabIndex = 462
        Me.Label238.Text = "ａ"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label201.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label201.Location = New System.Drawing.Point(509, 76)
        Me.Label201.Margin = New System.Windows.Forms.Padding(0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(33, 14)
        Me.Label201.TabIndex = 393
        Me.Label201.Text = "公差"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(501, 109)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(51, 19)
        Me.TextBox127.TabIndex = 396
        Me.TextBox127.Text = "0"
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label239.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label239.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label239.Location = New System.Drawing.Point(392, 373)
        Me.Label239.Margin = New System.Windows.Forms.Padding(0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(61, 14)
        Me.Label239.TabIndex = 463
        Me.Label239.Text = "ｂ"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.White
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(53, 300)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(314, 200)
        Me.PictureBox22.TabIndex = 457
        Me.PictureBox22.TabStop = False
        '
        'RadioButton90
        '
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton90.Checked = True
        Me.RadioButton90.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton90.Location = New System.Drawing.Point(16, 13)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton90.TabIndex = 453
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.Text = "無"
        Me.RadioButton90.UseVisualStyleBackColor = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.InitialImage = Nothing
        Me.PictureBox13.Location = New System.Drawing.Point(53, 57)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(314, 206)
        Me.PictureBox13.TabIndex = 452
        Me.PictureBox13.TabStop = False
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton92.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton92.Location = New System.Drawing.Point(16, 278)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(97, 16)
        Me.RadioButton92.TabIndex = 456
        Me.RadioButton92.Text = "キー溝付円筒"
        Me.RadioButton92.UseVisualStyleBackColor = False
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(450, 90)
        Me.TextBox124.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(51, 19)
        Me.TextBox124.TabIndex = 394
        Me.TextBox124.Text = "13.33"
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton91.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton91.Location = New System.Drawing.Point(16, 35)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton91.TabIndex = 454
        Me.RadioButton91.Text = "円筒"
        Me.RadioButton91.UseVisualStyleBackColor = False
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label199.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label199.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label199.Location = New System.Drawing.Point(392, 95)
        Me.Label199.Margin = New System.Windows.Forms.Padding(0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(61, 14)
        Me.Label199.TabIndex = 398
        Me.Label199.Text = "ａ"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel96.Controls.Add(Me.Label192)
        Me.Panel96.ForeColor = System.Drawing.Color.Yellow
        Me.Panel96.Location = New System.Drawing.Point(3, 3)
        Me.Panel96.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(998, 33)
        Me.Panel96.TabIndex = 595
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label192.ForeColor = System.Drawing.Color.Yellow
        Me.Label192.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label192.Location = New System.Drawing.Point(30, 3)
        Me.Label192.Margin = New System.Windows.Forms.Padding(0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(217, 20)
        Me.Label192.TabIndex = 451
        Me.Label192.Text = "【軸穴形状】"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Panel100)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "④"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Panel100
        '
        Me.Panel100.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel100.Controls.Add(Me.Panel29)
        Me.Panel100.Controls.Add(Me.Panel101)
        Me.Panel100.Location = New System.Drawing.Point(0, 0)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(1017, 593)
        Me.Panel100.TabIndex = 569
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.Label211)
        Me.Panel29.Controls.Add(Me.Panel43)
        Me.Panel29.Controls.Add(Me.Panel32)
        Me.Panel29.Controls.Add(Me.Panel33)
        Me.Panel29.Controls.Add(Me.Label52)
        Me.Panel29.Controls.Add(Me.Label46)
        Me.Panel29.Controls.Add(Me.PictureBox1)
        Me.Panel29.Controls.Add(Me.Panel30)
        Me.Panel29.Location = New System.Drawing.Point(2, 34)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(1006, 549)
        Me.Panel29.TabIndex = 14
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label211.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label211.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label211.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label211.Location = New System.Drawing.Point(43, 32)
        Me.Label211.Margin = New System.Windows.Forms.Padding(0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(217, 20)
        Me.Label211.TabIndex = 452
        Me.Label211.Text = "■外径，公差，表面処理設定"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.TextBox108)
        Me.Panel43.Controls.Add(Me.TextBox109)
        Me.Panel43.Controls.Add(Me.Label170)
        Me.Panel43.Controls.Add(Me.TextBox5)
        Me.Panel43.Controls.Add(Me.TextBox2)
        Me.Panel43.Controls.Add(Me.TextBox93)
        Me.Panel43.Controls.Add(Me.Label93)
        Me.Panel43.Controls.Add(Me.Label92)
        Me.Panel43.Controls.Add(Me.TextBox6)
        Me.Panel43.Controls.Add(Me.TextBox28)
        Me.Panel43.Controls.Add(Me.Label123)
        Me.Panel43.Controls.Add(Me.TextBox92)
        Me.Panel43.Controls.Add(Me.Label66)
        Me.Panel43.Location = New System.Drawing.Point(46, 95)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(367, 95)
        Me.Panel43.TabIndex = 385
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox108.Enabled = False
        Me.TextBox108.Location = New System.Drawing.Point(139, 9)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(51, 19)
        Me.TextBox108.TabIndex = 401
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox109.Enabled = False
        Me.TextBox109.Location = New System.Drawing.Point(307, 9)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(51, 19)
        Me.TextBox109.TabIndex = 402
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label170.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(0, 9)
        Me.Label170.Margin = New System.Windows.Forms.Padding(0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(49, 19)
        Me.Label170.TabIndex = 400
        Me.Label170.Text = "☆歯幅"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(140, 68)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(51, 19)
        Me.TextBox5.TabIndex = 395
        Me.TextBox5.Text = "-0.01"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(140, 49)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(51, 19)
        Me.TextBox2.TabIndex = 394
        Me.TextBox2.Text = "0"
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox93.Enabled = False
        Me.TextBox93.Location = New System.Drawing.Point(139, 28)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(51, 19)
        Me.TextBox93.TabIndex = 380
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(82, 70)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(61, 14)
        Me.Label93.TabIndex = 399
        Me.Label93.Text = "下公差"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label92.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Olive
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(82, 54)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(61, 14)
        Me.Label92.TabIndex = 398
        Me.Label92.Text = "上公差"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(308, 68)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(51, 19)
        Me.TextBox6.TabIndex = 397
        Me.TextBox6.Text = "-0.01"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(308, 49)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(51, 19)
        Me.TextBox28.TabIndex = 396
        Me.TextBox28.Text = "0"
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label123.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label123.Location = New System.Drawing.Point(0, 28)
        Me.Label123.Margin = New System.Windows.Forms.Padding(0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(49, 19)
        Me.Label123.TabIndex = 376
        Me.Label123.Text = "☆外径"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox92.Enabled = False
        Me.TextBox92.Location = New System.Drawing.Point(307, 28)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(51, 19)
        Me.TextBox92.TabIndex = 392
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(13, 54)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(129, 14)
        Me.Label66.TabIndex = 393
        Me.Label66.Text = "外径公差"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Panel51)
        Me.Panel32.Controls.Add(Me.Panel52)
        Me.Panel32.Controls.Add(Me.Panel53)
        Me.Panel32.Controls.Add(Me.Panel50)
        Me.Panel32.Controls.Add(Me.Panel49)
        Me.Panel32.Controls.Add(Me.Panel48)
        Me.Panel32.Controls.Add(Me.TextBox73)
        Me.Panel32.Controls.Add(Me.TextBox69)
        Me.Panel32.Controls.Add(Me.TextBox71)
        Me.Panel32.Controls.Add(Me.TextBox74)
        Me.Panel32.Controls.Add(Me.TextBox70)
        Me.Panel32.Controls.Add(Me.TextBox72)
        Me.Panel32.Controls.Add(Me.Label77)
        Me.Panel32.Controls.Add(Me.Label84)
        Me.Panel32.Controls.Add(Me.Label85)
        Me.Panel32.Controls.Add(Me.Label81)
        Me.Panel32.Controls.Add(Me.Label60)
        Me.Panel32.Controls.Add(Me.Label78)
        Me.Panel32.Controls.Add(Me.Label79)
        Me.Panel32.Location = New System.Drawing.Point(46, 270)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(367, 93)
        Me.Panel32.TabIndex = 384
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.White
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.RadioButton31)
        Me.Panel51.Controls.Add(Me.RadioButton32)
        Me.Panel51.Location = New System.Drawing.Point(195, 60)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(77, 19)
        Me.Panel51.TabIndex = 453
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.BackColor = System.Drawing.Color.White
        Me.RadioButton31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton31.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton31.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton31.TabIndex = 441
        Me.RadioButton31.Text = "無"
        Me.RadioButton31.UseVisualStyleBackColor = False
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.BackColor = System.Drawing.Color.White
        Me.RadioButton32.Checked = True
        Me.RadioButton32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton32.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton32.Location = New System.Drawing.Point(40, 0)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton32.TabIndex = 333
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "有"
        Me.RadioButton32.UseVisualStyleBackColor = False
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.White
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Controls.Add(Me.RadioButton33)
        Me.Panel52.Controls.Add(Me.RadioButton34)
        Me.Panel52.Location = New System.Drawing.Point(195, 41)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(77, 19)
        Me.Panel52.TabIndex = 452
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.BackColor = System.Drawing.Color.White
        Me.RadioButton33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton33.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton33.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton33.TabIndex = 441
        Me.RadioButton33.Text = "無"
        Me.RadioButton33.UseVisualStyleBackColor = False
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.BackColor = System.Drawing.Color.White
        Me.RadioButton34.Checked = True
        Me.RadioButton34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton34.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton34.Location = New System.Drawing.Point(40, 0)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton34.TabIndex = 333
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "有"
        Me.RadioButton34.UseVisualStyleBackColor = False
    End Sub
End Class
