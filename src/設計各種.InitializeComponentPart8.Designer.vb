Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計各種))
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(714, 85)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(53, 20)
        Me.Label103.TabIndex = 102
        Me.Label103.Text = "【歯車２】"
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.TextBox37)
        Me.Panel30.Controls.Add(Me.TextBox30)
        Me.Panel30.Controls.Add(Me.TextBox26)
        Me.Panel30.Controls.Add(Me.TextBox29)
        Me.Panel30.Controls.Add(Me.TextBox25)
        Me.Panel30.Controls.Add(Me.TextBox23)
        Me.Panel30.Controls.Add(Me.TextBox24)
        Me.Panel30.Location = New System.Drawing.Point(253, 97)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(291, 119)
        Me.Panel30.TabIndex = 609
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox37.Enabled = False
        Me.TextBox37.Location = New System.Drawing.Point(102, 10)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(62, 19)
        Me.TextBox37.TabIndex = 104
        Me.TextBox37.Text = "0.05"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox30.Enabled = False
        Me.TextBox30.Location = New System.Drawing.Point(102, 68)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(62, 19)
        Me.TextBox30.TabIndex = 108
        Me.TextBox30.Text = "0"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox26.Enabled = False
        Me.TextBox26.Location = New System.Drawing.Point(8, 87)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(62, 19)
        Me.TextBox26.TabIndex = 97
        Me.TextBox26.Text = "0"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(102, 88)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(62, 19)
        Me.TextBox29.TabIndex = 110
        Me.TextBox29.Text = "0"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(8, 68)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(62, 19)
        Me.TextBox25.TabIndex = 95
        Me.TextBox25.Text = "0"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(8, 12)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(62, 19)
        Me.TextBox23.TabIndex = 91
        Me.TextBox23.Text = "0.05"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(214, 45)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(62, 19)
        Me.TextBox24.TabIndex = 93
        Me.TextBox24.Text = "0.012"
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Controls.Add(Me.Label112)
        Me.Panel54.Controls.Add(Me.Label416)
        Me.Panel54.Controls.Add(Me.Label414)
        Me.Panel54.Controls.Add(Me.Label355)
        Me.Panel54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel54.Location = New System.Drawing.Point(1, 1)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(994, 68)
        Me.Panel54.TabIndex = 140
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label112.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label112.ForeColor = System.Drawing.Color.Yellow
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(35, 9)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(93, 19)
        Me.Label112.TabIndex = 620
        Me.Label112.Text = "● 詳細"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label416.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label416.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.ForeColor = System.Drawing.Color.Yellow
        Me.Label416.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label416.Location = New System.Drawing.Point(185, 9)
        Me.Label416.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(411, 12)
        Me.Label416.TabIndex = 604
        Me.Label416.Text = "★バックラッシュは，設計バックラッシュ，軸間誤差等によって異なります．"
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label414.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label414.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label414.ForeColor = System.Drawing.Color.Yellow
        Me.Label414.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label414.Location = New System.Drawing.Point(185, 27)
        Me.Label414.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(411, 12)
        Me.Label414.TabIndex = 602
        Me.Label414.Text = "★転位によっても，バックラッシは発生します．"
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label355.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label355.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.Yellow
        Me.Label355.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label355.Location = New System.Drawing.Point(185, 43)
        Me.Label355.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(468, 11)
        Me.Label355.TabIndex = 601
        Me.Label355.Text = "★軸間加工誤差による法線方向バックラッシュは，またぎ歯厚誤差として現れます．"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Panel64)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(998, 628)
        Me.TabPage11.TabIndex = 11
        Me.TabPage11.Text = "(*)"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel64.Controls.Add(Me.Panel85)
        Me.Panel64.Controls.Add(Me.Label514)
        Me.Panel64.Controls.Add(Me.Label513)
        Me.Panel64.Controls.Add(Me.Label512)
        Me.Panel64.Controls.Add(Me.Label510)
        Me.Panel64.Controls.Add(Me.Label511)
        Me.Panel64.Controls.Add(Me.Label303)
        Me.Panel64.Controls.Add(Me.PictureBox21)
        Me.Panel64.Controls.Add(Me.PictureBox5)
        Me.Panel64.Controls.Add(Me.PictureBox19)
        Me.Panel64.Controls.Add(Me.PictureBox6)
        Me.Panel64.Controls.Add(Me.Label279)
        Me.Panel64.Controls.Add(Me.Label89)
        Me.Panel64.Controls.Add(Me.Label315)
        Me.Panel64.Controls.Add(Me.Label88)
        Me.Panel64.Controls.Add(Me.Label86)
        Me.Panel64.Controls.Add(Me.PictureBox15)
        Me.Panel64.Controls.Add(Me.PictureBox18)
        Me.Panel64.Controls.Add(Me.Label364)
        Me.Panel64.Controls.Add(Me.Label365)
        Me.Panel64.ForeColor = System.Drawing.Color.Olive
        Me.Panel64.Location = New System.Drawing.Point(0, 0)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(1003, 632)
        Me.Panel64.TabIndex = 16
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel85.Controls.Add(Me.Label575)
        Me.Panel85.Controls.Add(Me.Label528)
        Me.Panel85.Controls.Add(Me.Label515)
        Me.Panel85.Controls.Add(Me.Label516)
        Me.Panel85.Controls.Add(Me.Label517)
        Me.Panel85.Controls.Add(Me.Label518)
        Me.Panel85.Controls.Add(Me.Label519)
        Me.Panel85.Controls.Add(Me.Label520)
        Me.Panel85.Controls.Add(Me.PictureBox24)
        Me.Panel85.Controls.Add(Me.PictureBox25)
        Me.Panel85.Controls.Add(Me.PictureBox26)
        Me.Panel85.Controls.Add(Me.PictureBox27)
        Me.Panel85.Controls.Add(Me.Label521)
        Me.Panel85.Controls.Add(Me.Label522)
        Me.Panel85.Controls.Add(Me.Label523)
        Me.Panel85.Controls.Add(Me.Label524)
        Me.Panel85.Controls.Add(Me.Label525)
        Me.Panel85.Controls.Add(Me.PictureBox28)
        Me.Panel85.Controls.Add(Me.PictureBox29)
        Me.Panel85.Controls.Add(Me.Label526)
        Me.Panel85.Controls.Add(Me.Label527)
        Me.Panel85.ForeColor = System.Drawing.Color.Olive
        Me.Panel85.Location = New System.Drawing.Point(-2, -2)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(1003, 632)
        Me.Panel85.TabIndex = 663
        '
        'Label575
        '
        Me.Label575.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label575.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label575.ForeColor = System.Drawing.Color.Yellow
        Me.Label575.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label575.Location = New System.Drawing.Point(94, 9)
        Me.Label575.Margin = New System.Windows.Forms.Padding(0)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(161, 19)
        Me.Label575.TabIndex = 664
        Me.Label575.Text = "各種バックラッシュ"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label528
        '
        Me.Label528.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label528.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label528.ForeColor = System.Drawing.Color.Navy
        Me.Label528.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label528.Location = New System.Drawing.Point(424, 366)
        Me.Label528.Margin = New System.Windows.Forms.Padding(0)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(66, 19)
        Me.Label528.TabIndex = 663
        Me.Label528.Text = "軸直角面"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label515
        '
        Me.Label515.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label515.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label515.ForeColor = System.Drawing.Color.Navy
        Me.Label515.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label515.Location = New System.Drawing.Point(171, 366)
        Me.Label515.Margin = New System.Windows.Forms.Padding(0)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(66, 19)
        Me.Label515.TabIndex = 662
        Me.Label515.Text = "軸直角面"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label516
        '
        Me.Label516.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label516.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label516.ForeColor = System.Drawing.Color.Navy
        Me.Label516.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label516.Location = New System.Drawing.Point(424, 74)
        Me.Label516.Margin = New System.Windows.Forms.Padding(0)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(66, 19)
        Me.Label516.TabIndex = 661
        Me.Label516.Text = "軸直角面"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label517
        '
        Me.Label517.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label517.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label517.ForeColor = System.Drawing.Color.Navy
        Me.Label517.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label517.Location = New System.Drawing.Point(910, 74)
        Me.Label517.Margin = New System.Windows.Forms.Padding(0)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(66, 19)
        Me.Label517.TabIndex = 660
        Me.Label517.Text = "軸直角面"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label518
        '
        Me.Label518.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label518.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label518.ForeColor = System.Drawing.Color.Navy
        Me.Label518.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label518.Location = New System.Drawing.Point(659, 74)
        Me.Label518.Margin = New System.Windows.Forms.Padding(0)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(66, 19)
        Me.Label518.TabIndex = 659
        Me.Label518.Text = "軸直角面"
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label519
        '
        Me.Label519.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label519.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label519.ForeColor = System.Drawing.Color.Red
        Me.Label519.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label519.Location = New System.Drawing.Point(156, 74)
        Me.Label519.Margin = New System.Windows.Forms.Padding(0)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(67, 19)
        Me.Label519.TabIndex = 658
        Me.Label519.Text = "歯直角面"
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label520
        '
        Me.Label520.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label520.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label520.ForeColor = System.Drawing.Color.Navy
        Me.Label520.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label520.Location = New System.Drawing.Point(503, 61)
        Me.Label520.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(236, 19)
        Me.Label520.TabIndex = 614
        Me.Label520.Text = "☆転位によるバックラッシュ2(計算用)"
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.White
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(505, 94)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(244, 229)
        Me.PictureBox24.TabIndex = 613
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.White
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(262, 94)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(237, 229)
        Me.PictureBox25.TabIndex = 605
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.White
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(262, 387)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox26.TabIndex = 604
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.White
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(18, 94)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox27.TabIndex = 611
        Me.PictureBox27.TabStop = False
        '
        'Label521
        '
        Me.Label521.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label521.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label521.ForeColor = System.Drawing.Color.Navy
        Me.Label521.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label521.Location = New System.Drawing.Point(19, 61)
        Me.Label521.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(236, 19)
        Me.Label521.TabIndex = 612
        Me.Label521.Text = "☆設計バックラッシュ"
        '
        'Label522
        '
        Me.Label522.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label522.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label522.ForeColor = System.Drawing.Color.Navy
        Me.Label522.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label522.Location = New System.Drawing.Point(260, 352)
        Me.Label522.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(241, 19)
        Me.Label522.TabIndex = 609
        Me.Label522.Text = "☆軸間組立誤差によるバックラッシュB"
        '
        'Label523
        '
        Me.Label523.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label523.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label523.ForeColor = System.Drawing.Color.Navy
        Me.Label523.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label523.Location = New System.Drawing.Point(9, 352)
        Me.Label523.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(264, 13)
        Me.Label523.TabIndex = 610
        Me.Label523.Text = "☆軸間組立誤差によるバックラッシュA"
        '
        'Label524
        '
        Me.Label524.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label524.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label524.ForeColor = System.Drawing.Color.Navy
        Me.Label524.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label524.Location = New System.Drawing.Point(753, 61)
        Me.Label524.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(264, 13)
        Me.Label524.TabIndex = 608
        Me.Label524.Text = "☆軸間加工誤差によるバックラッシュ"
        '
        'Label525
        '
        Me.Label525.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label525.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label525.ForeColor = System.Drawing.Color.Navy
        Me.Label525.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label525.Location = New System.Drawing.Point(263, 61)
        Me.Label525.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(236, 19)
        Me.Label525.TabIndex = 607
        Me.Label525.Text = "☆転位によるバックラッシュ"
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.White
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(17, 388)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox28.TabIndex = 606
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.White
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(755, 94)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox29.TabIndex = 603
        Me.PictureBox29.TabStop = False
        '
        'Label526
        '
        Me.Label526.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label526.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label526.ForeColor = System.Drawing.Color.Yellow
        Me.Label526.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label526.Location = New System.Drawing.Point(18, 9)
        Me.Label526.Margin = New System.Windows.Forms.Padding(0)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(74, 19)
        Me.Label526.TabIndex = 527
        Me.Label526.Text = "【補足】"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label527
        '
        Me.Label527.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label527.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label527.ForeColor = System.Drawing.Color.Yellow
        Me.Label527.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label527.Location = New System.Drawing.Point(-1, -2)
        Me.Label527.Margin = New System.Windows.Forms.Padding(0)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(1009, 41)
        Me.Label527.TabIndex = 414
        Me.Label527.Text = vbCrLf & vbCrLf
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label514
        '
        Me.Label514.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label514.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label514.ForeColor = System.Drawing.Color.Navy
        Me.Label514.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label514.Location = New System.Drawing.Point(171, 366)
        Me.Label514.Margin = New System.Windows.Forms.Padding(0)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(66, 19)
        Me.Label514.TabIndex = 662
        Me.Label514.Text = "軸直角面"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label513
        '
        Me.Label513.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label513.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label513.ForeColor = System.Drawing.Color.Navy
        Me.Label513.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label513.Location = New System.Drawing.Point(424, 74)
        Me.Label513.Margin = New System.Windows.Forms.Padding(0)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(66, 19)
        Me.Label513.TabIndex = 661
        Me.Label513.Text = "軸直角面"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label512
        '
        Me.Label512.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label512.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label512.ForeColor = System.Drawing.Color.Navy
        Me.Label512.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label512.Location = New System.Drawing.Point(910, 74)
        Me.Label512.Margin = New System.Windows.Forms.Padding(0)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(66, 19)
        Me.Label512.TabIndex = 660
        Me.Label512.Text = "軸直角面"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label510
        '
        Me.Label510.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label510.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label510.ForeColor = System.Drawing.Color.Navy
        Me.Label510.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label510.Location = New System.Drawing.Point(659, 74)
        Me.Label510.Margin = New System.Windows.Forms.Padding(0)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(66, 19)
        Me.Label510.TabIndex = 659
        Me.Label510.Text = "軸直角面"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label511
        '
        Me.Label511.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label511.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label511.ForeColor = System.Drawing.Color.Navy
        Me.Label511.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label511.Location = New System.Drawing.Point(156, 74)
        Me.Label511.Margin = New System.Windows.Forms.Padding(0)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(67, 19)
        Me.Label511.TabIndex = 658
        Me.Label511.Text = "歯直角面"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.Navy
        Me.Label303.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label303.Location = New System.Drawing.Point(503, 61)
        Me.Label303.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(236, 19)
        Me.Label303.TabIndex = 614
        Me.Label303.Text = "☆転位によるバックラッシュ2(計算用)"
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.White
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(505, 94)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(244, 229)
        Me.PictureBox21.TabIndex = 613
        Me.PictureBox21.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(262, 94)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(237, 229)
        Me.PictureBox5.TabIndex = 605
        Me.PictureBox5.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.White
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(262, 387)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox19.TabIndex = 604
        Me.PictureBox19.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(18, 94)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox6.TabIndex = 611
        Me.PictureBox6.TabStop = False
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label279.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label279.ForeColor = System.Drawing.Color.Navy
        Me.Label279.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label279.Location = New System.Drawing.Point(19, 61)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(236, 19)
        Me.Label279.TabIndex = 612
        Me.Label279.Text = "☆設計バックラッシュ"
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.Navy
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(260, 352)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(241, 19)
        Me.Label89.TabIndex = 609
        Me.Label89.Text = "☆軸間組立誤差によるバックラッシュB"
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label315.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label315.ForeColor = System.Drawing.Color.Navy
        Me.Label315.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label315.Location = New System.Drawing.Point(9, 352)
        Me.Label315.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(264, 13)
        Me.Label315.TabIndex = 610
        Me.Label315.Text = "☆軸間組立誤差によるバックラッシュA"
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Navy
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(753, 61)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(264, 13)
        Me.Label88.TabIndex = 608
        Me.Label88.Text = "☆軸間加工誤差によるバックラッシュ"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Navy
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(263, 61)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(236, 19)
        Me.Label86.TabIndex = 607
        Me.Label86.Text = "☆転位によるバックラッシュ"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.White
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(17, 388)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox15.TabIndex = 606
        Me.PictureBox15.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.White
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(755, 94)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox18.TabIndex = 603
        Me.PictureBox18.TabStop = False
        '
        'Label364
        '
        Me.Label364.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label364.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Yellow
        Me.Label364.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label364.Location = New System.Drawing.Point(20, 4)
        Me.Label364.Margin = New System.Windows.Forms.Padding(0)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(74, 19)
        Me.Label364.TabIndex = 527
        Me.Label364.Text = "【補足３】"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label365
        '
        Me.Label365.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label365.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label365.ForeColor = System.Drawing.Color.Yellow
        Me.Label365.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label365.Location = New System.Drawing.Point(-1, -2)
        Me.Label365.Margin = New System.Windows.Forms.Padding(0)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(1009, 41)
        Me.Label365.TabIndex = 414
        Me.Label365.Text = vbCrLf & vbCrLf
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Panel40)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(998, 628)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "(*)"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Panel86)
        Me.Panel40.Controls.Add(Me.Label533)
        Me.Panel40.Controls.Add(Me.PictureBox17)
        Me.Panel40.Controls.Add(Me.PictureBox10)
        Me.Panel40.Controls.Add(Me.Label530)
        Me.Panel40.Controls.Add(Me.Label529)
        Me.Panel40.Controls.Add(Me.Label38)
        Me.Panel40.Controls.Add(Me.Label263)
        Me.Panel40.Controls.Add(Me.Label321)
        Me.Panel40.Controls.Add(Me.Panel61)
        Me.Panel40.Controls.Add(Me.Label312)
        Me.Panel40.Controls.Add(Me.Panel60)
        Me.Panel40.Controls.Add(Me.Label277)
        Me.Panel40.Controls.Add(Me.Panel43)
        Me.Panel40.Controls.Add(Me.Panel57)
        Me.Panel40.Controls.Add(Me.Label280)
        Me.Panel40.Controls.Add(Me.Label289)
        Me.Panel40.Controls.Add(Me.Label290)
        Me.Panel40.ForeColor = System.Drawing.Color.Olive
        Me.Panel40.Location = New System.Drawing.Point(0, 0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(1003, 632)
        Me.Panel40.TabIndex = 15
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel86.Controls.Add(Me.Label537)
        Me.Panel86.Controls.Add(Me.Panel90)
        Me.Panel86.Controls.Add(Me.Label564)
        Me.Panel86.Controls.Add(Me.Panel92)
        Me.Panel86.Controls.Add(Me.Label556)
        Me.Panel86.Controls.Add(Me.PictureBox32)
        Me.Panel86.Controls.Add(Me.Label574)
        Me.Panel86.Controls.Add(Me.Label573)
        Me.Panel86.Controls.Add(Me.Label534)
        Me.Panel86.Controls.Add(Me.PictureBox30)
        Me.Panel86.Controls.Add(Me.PictureBox31)
        Me.Panel86.Controls.Add(Me.Label535)
        Me.Panel86.Controls.Add(Me.Label536)
        Me.Panel86.Controls.Add(Me.Label538)
        Me.Panel86.Controls.Add(Me.Label539)
        Me.Panel86.Controls.Add(Me.Panel88)
        Me.Panel86.Controls.Add(Me.Label547)
        Me.Panel86.Controls.Add(Me.Panel89)
        Me.Panel86.Controls.Add(Me.Label550)
        Me.Panel86.Controls.Add(Me.Panel91)
        Me.Panel86.Controls.Add(Me.Label570)
        Me.Panel86.Controls.Add(Me.Label571)
        Me.Panel86.Controls.Add(Me.Label572)
        Me.Panel86.ForeColor = System.Drawing.Color.Olive
        Me.Panel86.Location = New System.Drawing.Point(-2, -2)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(1003, 632)
        Me.Panel86.TabIndex = 666
        '
        'Label537
        '
        Me.Label537.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label537.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label537.ForeColor = System.Drawing.Color.Navy
        Me.Label537.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label537.Location = New System.Drawing.Point(20, 353)
        Me.Label537.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(200, 19)
        Me.Label537.TabIndex = 677
        Me.Label537.Text = "☆バックラッシュ各種①"
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.Label559)
        Me.Panel90.Controls.Add(Me.Label558)
        Me.Panel90.Controls.Add(Me.Label560)
        Me.Panel90.Controls.Add(Me.Label551)
        Me.Panel90.Controls.Add(Me.Label552)
        Me.Panel90.Controls.Add(Me.Label553)
        Me.Panel90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel90.Location = New System.Drawing.Point(263, 86)
        Me.Panel90.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(246, 174)
        Me.Panel90.TabIndex = 586
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label559.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label559.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label559.ForeColor = System.Drawing.Color.Navy
        Me.Label559.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label559.Location = New System.Drawing.Point(20, 11)
        Me.Label559.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(187, 16)
        Me.Label559.TabIndex = 673
        Me.Label559.Text = "・角度バックラッシュ　"
        '
        'Label558
        '
        Me.Label558.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label558.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label558.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label558.ForeColor = System.Drawing.Color.Navy
        Me.Label558.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label558.Location = New System.Drawing.Point(20, 48)
        Me.Label558.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(200, 16)
        Me.Label558.TabIndex = 673
        Me.Label558.Text = "・ピッチ円上バックラッシュ"
        '
        'Label560
        '
        Me.Label560.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label560.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label560.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.Navy
        Me.Label560.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label560.Location = New System.Drawing.Point(20, 29)
        Me.Label560.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(200, 16)
        Me.Label560.TabIndex = 325
        Me.Label560.Text = "・ピッチ線上バックラッシュ"
        '
        'Label551
        '
        Me.Label551.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label551.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label551.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label551.ForeColor = System.Drawing.Color.Navy
        Me.Label551.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label551.Location = New System.Drawing.Point(20, 103)
        Me.Label551.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(178, 16)
        Me.Label551.TabIndex = 324
        Me.Label551.Text = "・基礎円上バックラッシュ"
        '
        'Label552
        '
        Me.Label552.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label552.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label552.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.Navy
        Me.Label552.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label552.Location = New System.Drawing.Point(20, 125)
        Me.Label552.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(153, 18)
        Me.Label552.TabIndex = 323
        Me.Label552.Text = "・基礎線上バックラッシュバックラッシュ"
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label553.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label553.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label553.ForeColor = System.Drawing.Color.Navy
        Me.Label553.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label553.Location = New System.Drawing.Point(20, 86)
        Me.Label553.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(178, 16)
        Me.Label553.TabIndex = 322
        Me.Label553.Text = "・歯形法線上バックラッシュ"
        '
        'Label564
        '
        Me.Label564.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label564.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label564.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label564.ForeColor = System.Drawing.Color.Navy
        Me.Label564.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label564.Location = New System.Drawing.Point(514, 55)
        Me.Label564.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(228, 31)
        Me.Label564.TabIndex = 676
        Me.Label564.Text = "■ピッチ平面上バック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　ラッシュ各種"
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Controls.Add(Me.Label565)
        Me.Panel92.Controls.Add(Me.Label566)
        Me.Panel92.Controls.Add(Me.Label567)
        Me.Panel92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel92.Location = New System.Drawing.Point(515, 86)
        Me.Panel92.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(242, 174)
        Me.Panel92.TabIndex = 675
        '
        'Label565
        '
        Me.Label565.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label565.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label565.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label565.ForeColor = System.Drawing.Color.Navy
        Me.Label565.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label565.Location = New System.Drawing.Point(20, 11)
        Me.Label565.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(187, 16)
        Me.Label565.TabIndex = 673
        Me.Label565.Text = "・軸方向バックラッシュ　"
        '
        'Label566
        '
        Me.Label566.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label566.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

End Class
