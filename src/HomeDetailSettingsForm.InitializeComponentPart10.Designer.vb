Partial Public Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeDetailSettingsForm))
        '
        'Panel40
        '
        Me.Panel40.Location = New System.Drawing.Point(30, 36)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(397, 84)
        Me.Panel40.TabIndex = 622
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel88.Controls.Add(Me.Label83)
        Me.Panel88.Controls.Add(Me.TextBox80)
        Me.Panel88.Controls.Add(Me.TextBox31)
        Me.Panel88.Controls.Add(Me.Label90)
        Me.Panel88.Location = New System.Drawing.Point(16, 6)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(367, 62)
        Me.Panel88.TabIndex = 588
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label83.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(11, 9)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(106, 19)
        Me.Label83.TabIndex = 389
        Me.Label83.Text = "歯車１またぎ歯数"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(117, 33)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(62, 19)
        Me.TextBox80.TabIndex = 390
        Me.TextBox80.Text = "3"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(117, 9)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(62, 19)
        Me.TextBox31.TabIndex = 386
        Me.TextBox31.Text = "3"
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label90.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(11, 33)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(106, 19)
        Me.Label90.TabIndex = 391
        Me.Label90.Text = "歯車２またぎ歯数"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Green
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Label366)
        Me.Panel42.Controls.Add(Me.Label263)
        Me.Panel42.Location = New System.Drawing.Point(30, 126)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(397, 85)
        Me.Panel42.TabIndex = 621
        '
        'Label366
        '
        Me.Label366.BackColor = System.Drawing.Color.Green
        Me.Label366.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label366.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Yellow
        Me.Label366.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label366.Location = New System.Drawing.Point(17, 34)
        Me.Label366.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(362, 31)
        Me.Label366.TabIndex = 643
        Me.Label366.Text = "★軸間加工誤差による法線バックラッシュは，またぎ歯厚誤差として現れます．"
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.Green
        Me.Label263.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.Yellow
        Me.Label263.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label263.Location = New System.Drawing.Point(17, 13)
        Me.Label263.Margin = New System.Windows.Forms.Padding(0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(375, 21)
        Me.Label263.TabIndex = 586
        Me.Label263.Text = "★ またぎ歯厚はバックラッシュにより異なります．"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel150.Controls.Add(Me.Label377)
        Me.Panel150.Controls.Add(Me.Label273)
        Me.Panel150.ForeColor = System.Drawing.Color.Yellow
        Me.Panel150.Location = New System.Drawing.Point(3, 3)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(1007, 42)
        Me.Panel150.TabIndex = 9
        '
        'Label377
        '
        Me.Label377.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label377.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label377.ForeColor = System.Drawing.Color.Yellow
        Me.Label377.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label377.Location = New System.Drawing.Point(133, 9)
        Me.Label377.Margin = New System.Windows.Forms.Padding(0)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(185, 20)
        Me.Label377.TabIndex = 572
        Me.Label377.Text = "【オーバピン(玉)寸法】"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label273.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label273.ForeColor = System.Drawing.Color.Yellow
        Me.Label273.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label273.Location = New System.Drawing.Point(11, 9)
        Me.Label273.Margin = New System.Windows.Forms.Padding(0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(122, 20)
        Me.Label273.TabIndex = 571
        Me.Label273.Text = "【またぎ歯厚】"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel109)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "設計基準"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PictureBox47)
        Me.Panel1.Controls.Add(Me.Label330)
        Me.Panel1.Controls.Add(Me.Panel131)
        Me.Panel1.Controls.Add(Me.PictureBox28)
        Me.Panel1.Controls.Add(Me.Label290)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Location = New System.Drawing.Point(5, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1005, 538)
        Me.Panel1.TabIndex = 10
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.White
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.Location = New System.Drawing.Point(290, 298)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox47.TabIndex = 590
        Me.PictureBox47.TabStop = False
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label330.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label330.ForeColor = System.Drawing.Color.Navy
        Me.Label330.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label330.Location = New System.Drawing.Point(287, 276)
        Me.Label330.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(253, 19)
        Me.Label330.TabIndex = 591
        Me.Label330.Text = "☆例"
        '
        'Panel131
        '
        Me.Panel131.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel131.Location = New System.Drawing.Point(-7, 268)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(1015, 5)
        Me.Panel131.TabIndex = 589
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.White
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(29, 298)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox28.TabIndex = 587
        Me.PictureBox28.TabStop = False
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label290.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label290.ForeColor = System.Drawing.Color.Navy
        Me.Label290.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label290.Location = New System.Drawing.Point(26, 276)
        Me.Label290.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(253, 19)
        Me.Label290.TabIndex = 588
        Me.Label290.Text = "☆例"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Label19)
        Me.Panel20.Controls.Add(Me.CheckBox7)
        Me.Panel20.Location = New System.Drawing.Point(216, 199)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(151, 56)
        Me.Panel20.TabIndex = 64
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.Olive
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(4, 6)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 19)
        Me.Label19.TabIndex = 67
        Me.Label19.Text = "（同時解析）"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(22, 28)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox7.TabIndex = 44
        Me.CheckBox7.Text = "歯筋方向線"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Label18)
        Me.Panel11.Controls.Add(Me.CheckBox4)
        Me.Panel11.Location = New System.Drawing.Point(28, 199)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(155, 56)
        Me.Panel11.TabIndex = 63
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Olive
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(4, 6)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(102, 19)
        Me.Label18.TabIndex = 67
        Me.Label18.Text = "（同時解析）"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(18, 28)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox4.TabIndex = 45
        Me.CheckBox4.Text = "歯面法線"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.CheckBox11)
        Me.Panel2.Controls.Add(Me.CheckBox9)
        Me.Panel2.Controls.Add(Me.CheckBox10)
        Me.Panel2.Controls.Add(Me.CheckBox5)
        Me.Panel2.Controls.Add(Me.CheckBox6)
        Me.Panel2.Controls.Add(Me.CheckBox8)
        Me.Panel2.Location = New System.Drawing.Point(216, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(151, 163)
        Me.Panel2.TabIndex = 43
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(6, 39)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(61, 16)
        Me.CheckBox11.TabIndex = 49
        Me.CheckBox11.Text = "ピッチ円"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(6, 105)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(81, 16)
        Me.CheckBox9.TabIndex = 48
        Me.CheckBox9.Text = "ピッチ円筒２"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(34, 127)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox10.TabIndex = 47
        Me.CheckBox10.Text = "同母線"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(6, 61)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(81, 16)
        Me.CheckBox5.TabIndex = 46
        Me.CheckBox5.Text = "ピッチ円筒１"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(34, 83)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox6.TabIndex = 45
        Me.CheckBox6.Text = "同母線"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(6, 17)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(73, 16)
        Me.CheckBox8.TabIndex = 43
        Me.CheckBox8.Text = "ピッチ平面"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(213, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 19)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "■ピッチ円筒等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.CheckBox3)
        Me.Panel4.Controls.Add(Me.CheckBox2)
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Location = New System.Drawing.Point(28, 34)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(155, 170)
        Me.Panel4.TabIndex = 9
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox3.Location = New System.Drawing.Point(6, 61)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox3.TabIndex = 46
        Me.CheckBox3.Text = "歯車中心垂直線"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox2.Location = New System.Drawing.Point(6, 39)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox2.TabIndex = 44
        Me.CheckBox2.Text = "歯車中心線"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox1.Location = New System.Drawing.Point(6, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox1.TabIndex = 43
        Me.CheckBox1.Text = "設計基準面"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(26, 12)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 19)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "■設計基準面等"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel109.Controls.Add(Me.Panel111)
        Me.Panel109.Location = New System.Drawing.Point(0, 0)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(1017, 593)
        Me.Panel109.TabIndex = 570
        '
        'Panel111
        '
        Me.Panel111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel111.Controls.Add(Me.Label364)
        Me.Panel111.Controls.Add(Me.Label349)
        Me.Panel111.Controls.Add(Me.Label129)
        Me.Panel111.ForeColor = System.Drawing.Color.Yellow
        Me.Panel111.Location = New System.Drawing.Point(3, 3)
        Me.Panel111.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(1005, 41)
        Me.Panel111.TabIndex = 595
        '
        'Label364
        '
        Me.Label364.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label364.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label364.ForeColor = System.Drawing.Color.Yellow
        Me.Label364.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label364.Location = New System.Drawing.Point(258, 9)
        Me.Label364.Margin = New System.Windows.Forms.Padding(0)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(119, 20)
        Me.Label364.TabIndex = 592
        Me.Label364.Text = "【ピッチ円筒等】"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label349
        '
        Me.Label349.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label349.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label349.ForeColor = System.Drawing.Color.Yellow
        Me.Label349.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label349.Location = New System.Drawing.Point(131, 9)
        Me.Label349.Margin = New System.Windows.Forms.Padding(0)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(121, 20)
        Me.Label349.TabIndex = 592
        Me.Label349.Text = "【設計基準面等】"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label129.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label129.ForeColor = System.Drawing.Color.Yellow
        Me.Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label129.Location = New System.Drawing.Point(10, 6)
        Me.Label129.Margin = New System.Windows.Forms.Padding(0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(121, 23)
        Me.Label129.TabIndex = 466
        Me.Label129.Text = "設計基準"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.Panel112)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "歯面基準"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label337)
        Me.Panel3.Controls.Add(Me.Label336)
        Me.Panel3.Controls.Add(Me.PictureBox49)
        Me.Panel3.Controls.Add(Me.Label335)
        Me.Panel3.Controls.Add(Me.PictureBox48)
        Me.Panel3.Controls.Add(Me.Label331)
        Me.Panel3.Controls.Add(Me.Panel132)
        Me.Panel3.Controls.Add(Me.PictureBox29)
        Me.Panel3.Controls.Add(Me.Label299)
        Me.Panel3.Controls.Add(Me.Panel19)
        Me.Panel3.Controls.Add(Me.Panel18)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(3, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1004, 539)
        Me.Panel3.TabIndex = 11
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label337.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label337.ForeColor = System.Drawing.Color.Navy
        Me.Label337.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label337.Location = New System.Drawing.Point(610, 285)
        Me.Label337.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(116, 16)
        Me.Label337.TabIndex = 598
        Me.Label337.Text = "（平面図）"
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label336.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label336.ForeColor = System.Drawing.Color.Navy
        Me.Label336.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label336.Location = New System.Drawing.Point(345, 285)
        Me.Label336.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(116, 16)
        Me.Label336.TabIndex = 597
        Me.Label336.Text = "（右側面図）"
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.White
        Me.PictureBox49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(548, 304)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox49.TabIndex = 596
        Me.PictureBox49.TabStop = False
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label335.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label335.ForeColor = System.Drawing.Color.Navy
        Me.Label335.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label335.Location = New System.Drawing.Point(548, 282)
        Me.Label335.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(253, 19)
        Me.Label335.TabIndex = 595
        Me.Label335.Text = "☆例"
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.White
        Me.PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(290, 304)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox48.TabIndex = 592
        Me.PictureBox48.TabStop = False
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label331.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label331.ForeColor = System.Drawing.Color.Navy
        Me.Label331.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label331.Location = New System.Drawing.Point(287, 282)
        Me.Label331.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(253, 19)
        Me.Label331.TabIndex = 593
        Me.Label331.Text = "☆例"
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel132.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel132.Location = New System.Drawing.Point(-7, 265)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(1015, 5)
        Me.Panel132.TabIndex = 591
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.White
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(30, 304)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox29.TabIndex = 589
        Me.PictureBox29.TabStop = False
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label299.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label299.ForeColor = System.Drawing.Color.Navy
        Me.Label299.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label299.Location = New System.Drawing.Point(27, 282)
        Me.Label299.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(253, 19)
        Me.Label299.TabIndex = 590
        Me.Label299.Text = "☆例"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Controls.Add(Me.CheckBox12)
        Me.Panel19.Controls.Add(Me.CheckBox15)
        Me.Panel19.Controls.Add(Me.Label16)
        Me.Panel19.Location = New System.Drawing.Point(225, 141)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(154, 84)
        Me.Panel19.TabIndex = 66
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(25, 37)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox12.TabIndex = 49
        Me.CheckBox12.Text = "歯面法線２"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(25, 59)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox15.TabIndex = 46
        Me.CheckBox15.Text = "歯形接線２"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Olive
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(4, 15)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 19)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = "（同時解析）"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.Label15)
        Me.Panel18.Controls.Add(Me.CheckBox19)
        Me.Panel18.Controls.Add(Me.CheckBox21)
        Me.Panel18.Location = New System.Drawing.Point(30, 141)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(150, 84)
        Me.Panel18.TabIndex = 65
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Olive
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(4, 15)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 19)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "（同時解析）"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(14, 59)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox19.TabIndex = 46
        Me.CheckBox19.Text = "歯形接線１"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(14, 37)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox21.TabIndex = 44
        Me.CheckBox21.Text = "歯面法線１"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.CheckBox13)
        Me.Panel5.Controls.Add(Me.CheckBox16)
        Me.Panel5.Controls.Add(Me.CheckBox17)
        Me.Panel5.Location = New System.Drawing.Point(225, 40)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(154, 101)
        Me.Panel5.TabIndex = 43
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(25, 61)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox13.TabIndex = 48
        Me.CheckBox13.Text = "同母線"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(6, 39)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox16.TabIndex = 45
        Me.CheckBox16.Text = "基礎円筒２"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(6, 17)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox17.TabIndex = 44
        Me.CheckBox17.Text = "基礎平面２"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(222, 18)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 19)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "■歯面２基準選択"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.CheckBox20)
        Me.Panel6.Controls.Add(Me.CheckBox22)
        Me.Panel6.Controls.Add(Me.CheckBox18)
        Me.Panel6.Location = New System.Drawing.Point(30, 40)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(150, 101)
        Me.Panel6.TabIndex = 9
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Location = New System.Drawing.Point(6, 39)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox20.TabIndex = 45
        Me.CheckBox20.Text = "基礎円筒１"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(6, 17)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox22.TabIndex = 43
        Me.CheckBox22.Text = "基礎平面１"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(18, 61)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox18.TabIndex = 43
        Me.CheckBox18.Text = "同母線"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(28, 18)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 19)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "■歯面１基準選択"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel112
        '
        Me.Panel112.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel112.Controls.Add(Me.Panel113)
        Me.Panel112.Location = New System.Drawing.Point(-2, -1)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(1017, 593)
        Me.Panel112.TabIndex = 570
        '
        'Panel113
        '
        Me.Panel113.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel113.Controls.Add(Me.Label367)
        Me.Panel113.Controls.Add(Me.Label365)
        Me.Panel113.Controls.Add(Me.Label131)
        Me.Panel113.ForeColor = System.Drawing.Color.Yellow
        Me.Panel113.Location = New System.Drawing.Point(3, 3)
        Me.Panel113.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(1005, 41)
        Me.Panel113.TabIndex = 595
        '
        'Label367
        '
        Me.Label367.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label367.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label367.ForeColor = System.Drawing.Color.Yellow
        Me.Label367.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label367.Location = New System.Drawing.Point(287, 9)
        Me.Label367.Margin = New System.Windows.Forms.Padding(0)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(143, 20)
        Me.Label367.TabIndex = 600
        Me.Label367.Text = "【歯面２基準選択】"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label365
        '
        Me.Label365.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label365.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label365.ForeColor = System.Drawing.Color.Yellow
        Me.Label365.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label365.Location = New System.Drawing.Point(149, 9)
        Me.Label365.Margin = New System.Windows.Forms.Padding(0)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(140, 20)
        Me.Label365.TabIndex = 599
        Me.Label365.Text = "【歯面１基準選択】"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label131.ForeColor = System.Drawing.Color.Yellow
        Me.Label131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label131.Location = New System.Drawing.Point(10, 6)
        Me.Label131.Margin = New System.Windows.Forms.Padding(0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(123, 23)
        Me.Label131.TabIndex = 466
        Me.Label131.Text = "歯面基準"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.Panel157)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage22.TabIndex = 23
        Me.TabPage22.Text = "★歯面"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Panel157
        '
        Me.Panel157.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel157.Controls.Add(Me.Panel158)
        Me.Panel157.Controls.Add(Me.Panel164)
        Me.Panel157.Location = New System.Drawing.Point(0, 0)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(1017, 594)
        Me.Panel157.TabIndex = 327
        '
        'Panel158
        '
        Me.Panel158.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel158.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel158.Controls.Add(Me.Label581)
        Me.Panel158.Controls.Add(Me.Label590)
        Me.Panel158.Controls.Add(Me.Label345)
        Me.Panel158.Controls.Add(Me.Label380)
        Me.Panel158.Controls.Add(Me.Label381)
        Me.Panel158.Controls.Add(Me.Panel77)
        Me.Panel158.Controls.Add(Me.Label480)
        Me.Panel158.Controls.Add(Me.Panel162)
        Me.Panel158.Controls.Add(Me.Label385)
        Me.Panel158.Location = New System.Drawing.Point(3, 50)
        Me.Panel158.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(1005, 531)
        Me.Panel158.TabIndex = 13
        '
        'Label581
        '
        Me.Label581.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label581.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label581.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label581.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label581.Location = New System.Drawing.Point(667, 40)
        Me.Label581.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(116, 19)
        Me.Label581.TabIndex = 664
        Me.Label581.Text = "■解析図A，B，1"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label590
        '
        Me.Label590.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label590.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label590.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label590.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label590.Location = New System.Drawing.Point(622, 14)
        Me.Label590.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(229, 19)
        Me.Label590.TabIndex = 661
        Me.Label590.Text = "◇包絡線解析結果の表示"
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label345.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label345.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label345.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label345.Location = New System.Drawing.Point(67, 46)
        Me.Label345.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(143, 19)
        Me.Label345.TabIndex = 660
        Me.Label345.Text = "■解析項目選択"
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label380.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label380.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label380.Location = New System.Drawing.Point(67, 83)
        Me.Label380.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(163, 19)
        Me.Label380.TabIndex = 658
        Me.Label380.Text = "■ラック包絡設定"
        '
        'Label381
        '
        Me.Label381.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label381.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label381.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label381.Location = New System.Drawing.Point(67, 65)
        Me.Label381.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(143, 19)
        Me.Label381.TabIndex = 659
        Me.Label381.Text = "■歯面設定"
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Controls.Add(Me.Panel73)
        Me.Panel77.Location = New System.Drawing.Point(326, 36)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(205, 159)
        Me.Panel77.TabIndex = 657
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel73.Controls.Add(Me.Label240)
    End Sub

End Class
