Partial Class 図解析図
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。   
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Button73.Location = New System.Drawing.Point(983, 152)
        Me.Button73.Margin = New System.Windows.Forms.Padding(0)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(22, 72)
        Me.Button73.TabIndex = 83
        Me.Button73.Text = "プレビュー"
        Me.Button73.UseVisualStyleBackColor = False
        'Button72
        Me.Button72.BackColor = System.Drawing.Color.Blue
        Me.Button72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.ForeColor = System.Drawing.Color.White
        Me.Button72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button72.Location = New System.Drawing.Point(983, 455)
        Me.Button72.Margin = New System.Windows.Forms.Padding(0)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(22, 72)
        Me.Button72.TabIndex = 82
        Me.Button72.Text = "プレビュー"
        Me.Button72.UseVisualStyleBackColor = False
        'Button71
        Me.Button71.BackColor = System.Drawing.Color.Blue
        Me.Button71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.ForeColor = System.Drawing.Color.White
        Me.Button71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button71.Location = New System.Drawing.Point(231, 455)
        Me.Button71.Margin = New System.Windows.Forms.Padding(0)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(22, 72)
        Me.Button71.TabIndex = 81
        Me.Button71.Text = "プレビュー"
        Me.Button71.UseVisualStyleBackColor = False
        'Button70
        Me.Button70.BackColor = System.Drawing.Color.Blue
        Me.Button70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.ForeColor = System.Drawing.Color.White
        Me.Button70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button70.Location = New System.Drawing.Point(231, 152)
        Me.Button70.Margin = New System.Windows.Forms.Padding(0)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(22, 72)
        Me.Button70.TabIndex = 80
        Me.Button70.Text = "プレビュー"
        Me.Button70.UseVisualStyleBackColor = False
        'PictureBox16
        Me.PictureBox16.BackColor = System.Drawing.Color.White
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox16.Location = New System.Drawing.Point(613, 8)
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(364, 304)
        Me.PictureBox16.TabIndex = 61
        Me.PictureBox16.TabStop = False
        'PictureBox15
        Me.PictureBox15.BackColor = System.Drawing.Color.White
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox15.Location = New System.Drawing.Point(613, 311)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(364, 297)
        Me.PictureBox15.TabIndex = 35
        Me.PictureBox15.TabStop = False
        'PictureBox14
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox14.Location = New System.Drawing.Point(254, 312)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(364, 297)
        Me.PictureBox14.TabIndex = 36
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.WaitOnLoad = True
        'Button24
        Me.Button24.BackColor = System.Drawing.Color.Blue
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(231, 102)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(22, 50)
        Me.Button24.TabIndex = 71
        Me.Button24.Text = "印刷"
        Me.Button24.UseVisualStyleBackColor = False
        'Panel10
        Me.Panel10.BackColor = System.Drawing.Color.Blue
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label43)
        Me.Panel10.Controls.Add(Me.TextBox7)
        Me.Panel10.Controls.Add(Me.Label8)
        Me.Panel10.Controls.Add(Me.RadioButton3)
        Me.Panel10.Controls.Add(Me.RadioButton4)
        Me.Panel10.Controls.Add(Me.Label25)
        Me.Panel10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel10.ForeColor = System.Drawing.Color.White
        Me.Panel10.Location = New System.Drawing.Point(3, 139)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(216, 51)
        Me.Panel10.TabIndex = 55
        'Label43
        Me.Label43.BackColor = System.Drawing.Color.Blue
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(127, 28)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 17)
        Me.Label43.TabIndex = 90
        Me.Label43.Text = "(0.1～100)"
        'TextBox7
        Me.TextBox7.Location = New System.Drawing.Point(76, 25)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(44, 19)
        Me.TextBox7.TabIndex = 41
        Me.TextBox7.Text = "10"
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.Blue
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Lime
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(10, 28)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 19)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "倍率"
        'RadioButton3
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Blue
        Me.RadioButton3.Checked = True
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(139, 3)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(68, 16)
        Me.RadioButton3.TabIndex = 14
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "基準点Ｐ"
        Me.RadioButton3.UseVisualStyleBackColor = False
        'RadioButton4
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Blue
        Me.RadioButton4.ForeColor = System.Drawing.Color.White
        Me.RadioButton4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton4.Location = New System.Drawing.Point(62, 3)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton4.TabIndex = 13
        Me.RadioButton4.Text = "歯車中心"
        Me.RadioButton4.UseVisualStyleBackColor = False
        'Label25
        Me.Label25.BackColor = System.Drawing.Color.Blue
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Lime
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(10, 3)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 19)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "センタ"
        'Button25
        Me.Button25.BackColor = System.Drawing.Color.Green
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(983, 248)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(22, 50)
        Me.Button25.TabIndex = 65
        Me.Button25.Text = "コピー"
        Me.Button25.UseVisualStyleBackColor = False
        'PictureBox13
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox13.Location = New System.Drawing.Point(253, 8)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(364, 304)
        Me.PictureBox13.TabIndex = 58
        Me.PictureBox13.TabStop = False
        'Button26
        Me.Button26.BackColor = System.Drawing.Color.Blue
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button26.Location = New System.Drawing.Point(983, 102)
        Me.Button26.Margin = New System.Windows.Forms.Padding(0)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(22, 50)
        Me.Button26.TabIndex = 64
        Me.Button26.Text = "印刷"
        Me.Button26.UseVisualStyleBackColor = False
        'Button27
        Me.Button27.BackColor = System.Drawing.Color.Blue
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button27.Location = New System.Drawing.Point(983, 405)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(22, 50)
        Me.Button27.TabIndex = 68
        Me.Button27.Text = "印刷"
        Me.Button27.UseVisualStyleBackColor = False
        'Button38
        Me.Button38.BackColor = System.Drawing.Color.Green
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(231, 248)
        Me.Button38.Margin = New System.Windows.Forms.Padding(0)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(22, 50)
        Me.Button38.TabIndex = 63
        Me.Button38.Text = "コピー"
        Me.Button38.UseVisualStyleBackColor = False
        'Button39
        Me.Button39.BackColor = System.Drawing.Color.Green
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button39.Location = New System.Drawing.Point(983, 539)
        Me.Button39.Margin = New System.Windows.Forms.Padding(0)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(22, 50)
        Me.Button39.TabIndex = 69
        Me.Button39.Text = "コピー"
        Me.Button39.UseVisualStyleBackColor = False
        'TextBox8
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox8.Location = New System.Drawing.Point(3, 227)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox8.Size = New System.Drawing.Size(216, 381)
        Me.TextBox8.TabIndex = 39
        'Button40
        Me.Button40.BackColor = System.Drawing.Color.Green
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button40.Location = New System.Drawing.Point(231, 539)
        Me.Button40.Margin = New System.Windows.Forms.Padding(0)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(22, 50)
        Me.Button40.TabIndex = 67
        Me.Button40.Text = "コピー"
        Me.Button40.UseVisualStyleBackColor = False
        'Button41
        Me.Button41.BackColor = System.Drawing.Color.Blue
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button41.Location = New System.Drawing.Point(232, 405)
        Me.Button41.Margin = New System.Windows.Forms.Padding(0)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(22, 50)
        Me.Button41.TabIndex = 66
        Me.Button41.Text = "印刷"
        Me.Button41.UseVisualStyleBackColor = False
        'Label27
        Me.Label27.BackColor = System.Drawing.Color.Blue
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(224, 8)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 304)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "  平面図"
        'Label28
        Me.Label28.BackColor = System.Drawing.Color.Blue
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(975, 8)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 304)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "  斜視図"
        'Label29
        Me.Label29.BackColor = System.Drawing.Color.Blue
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(224, 311)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 297)
        Me.Label29.TabIndex = 59
        Me.Label29.Text = "  正面図"
        'Label30
        Me.Label30.BackColor = System.Drawing.Color.Blue
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(975, 309)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 299)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "  右側面図"
        'Label31
        Me.Label31.BackColor = System.Drawing.Color.Blue
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(3, 203)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(216, 24)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "　諸量"
        'TabPage3
        Me.TabPage3.Controls.Add(Me.Panel9)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1015, 619)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "解析図Ｂ"
        Me.TabPage3.UseVisualStyleBackColor = True
        'Panel9
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.Button69)
        Me.Panel9.Controls.Add(Me.Button68)
        Me.Panel9.Controls.Add(Me.Button67)
        Me.Panel9.Controls.Add(Me.Button66)
        Me.Panel9.Controls.Add(Me.Button5)
        Me.Panel9.Controls.Add(Me.PictureBox11)
        Me.Panel9.Controls.Add(Me.PictureBox12)
        Me.Panel9.Controls.Add(Me.PictureBox9)
        Me.Panel9.Controls.Add(Me.Button35)
        Me.Panel9.Controls.Add(Me.Panel11)
        Me.Panel9.Controls.Add(Me.Button44)
        Me.Panel9.Controls.Add(Me.Button45)
        Me.Panel9.Controls.Add(Me.Button46)
        Me.Panel9.Controls.Add(Me.Button47)
        Me.Panel9.Controls.Add(Me.Button48)
        Me.Panel9.Controls.Add(Me.TextBox6)
        Me.Panel9.Controls.Add(Me.PictureBox10)
        Me.Panel9.Controls.Add(Me.Button49)
        Me.Panel9.Controls.Add(Me.Button50)
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Controls.Add(Me.Label20)
        Me.Panel9.Controls.Add(Me.Label23)
        Me.Panel9.Controls.Add(Me.Label24)
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Location = New System.Drawing.Point(1, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1013, 619)
        Me.Panel9.TabIndex = 71
        'Label18
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("ＤＦ行書体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(16, 8)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(196, 34)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "解析図Ｂ"
        'Button69
        Me.Button69.BackColor = System.Drawing.Color.Blue
        Me.Button69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.ForeColor = System.Drawing.Color.White
        Me.Button69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button69.Location = New System.Drawing.Point(983, 154)
        Me.Button69.Margin = New System.Windows.Forms.Padding(0)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(22, 72)
        Me.Button69.TabIndex = 82
        Me.Button69.Text = "プレビュー"
        Me.Button69.UseVisualStyleBackColor = False
        'Button68
        Me.Button68.BackColor = System.Drawing.Color.Blue
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.ForeColor = System.Drawing.Color.White
        Me.Button68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button68.Location = New System.Drawing.Point(983, 455)
        Me.Button68.Margin = New System.Windows.Forms.Padding(0)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(22, 72)
        Me.Button68.TabIndex = 81
        Me.Button68.Text = "プレビュー"
        Me.Button68.UseVisualStyleBackColor = False
        'Button67
        Me.Button67.BackColor = System.Drawing.Color.Blue
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.ForeColor = System.Drawing.Color.White
        Me.Button67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button67.Location = New System.Drawing.Point(228, 455)
        Me.Button67.Margin = New System.Windows.Forms.Padding(0)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(22, 72)
        Me.Button67.TabIndex = 80
        Me.Button67.Text = "プレビュー"
        Me.Button67.UseVisualStyleBackColor = False
        'Button66
        Me.Button66.BackColor = System.Drawing.Color.Blue
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.ForeColor = System.Drawing.Color.White
        Me.Button66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button66.Location = New System.Drawing.Point(231, 154)
        Me.Button66.Margin = New System.Windows.Forms.Padding(0)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(22, 72)
        Me.Button66.TabIndex = 79
        Me.Button66.Text = "プレビュー"
        Me.Button66.UseVisualStyleBackColor = False
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.Navy
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Yellow
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(2, 60)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(217, 36)
        Me.Button5.TabIndex = 77
        Me.Button5.Text = "Back　ホームへ"
        Me.Button5.UseVisualStyleBackColor = False
        'PictureBox11
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox11.Location = New System.Drawing.Point(614, 309)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(364, 299)
        Me.PictureBox11.TabIndex = 35
        Me.PictureBox11.TabStop = False
        'PictureBox12
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox12.Location = New System.Drawing.Point(614, 8)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(364, 304)
        Me.PictureBox12.TabIndex = 61
        Me.PictureBox12.TabStop = False
        'PictureBox9
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox9.Location = New System.Drawing.Point(253, 8)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(364, 301)
        Me.PictureBox9.TabIndex = 58
        Me.PictureBox9.TabStop = False
        'Button35
        Me.Button35.BackColor = System.Drawing.Color.Blue
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button35.Location = New System.Drawing.Point(231, 104)
        Me.Button35.Margin = New System.Windows.Forms.Padding(0)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(22, 50)
        Me.Button35.TabIndex = 71
        Me.Button35.Text = "印刷"
        Me.Button35.UseVisualStyleBackColor = False
        'Panel11
        Me.Panel11.BackColor = System.Drawing.Color.Blue
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label42)
        Me.Panel11.Controls.Add(Me.TextBox5)
        Me.Panel11.Controls.Add(Me.Label16)
        Me.Panel11.Controls.Add(Me.RadioButton5)
        Me.Panel11.Controls.Add(Me.RadioButton6)
        Me.Panel11.Controls.Add(Me.Label17)
        Me.Panel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel11.ForeColor = System.Drawing.Color.White
        Me.Panel11.Location = New System.Drawing.Point(3, 104)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(216, 51)
        Me.Panel11.TabIndex = 55
        'Label42
        Me.Label42.BackColor = System.Drawing.Color.Blue
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(127, 27)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(69, 17)
        Me.Label42.TabIndex = 90
        Me.Label42.Text = "(0.1～100)"
        'TextBox5
        Me.TextBox5.Location = New System.Drawing.Point(76, 25)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(44, 19)
        Me.TextBox5.TabIndex = 41
        Me.TextBox5.Text = "10"
        'Label16
        Me.Label16.BackColor = System.Drawing.Color.Blue
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Lime
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(10, 28)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 19)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "倍率"
        'RadioButton5
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.Color.Blue
        Me.RadioButton5.Checked = True
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(139, 3)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(68, 16)
        Me.RadioButton5.TabIndex = 14
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "基準点Ｐ"
        Me.RadioButton5.UseVisualStyleBackColor = False
        'RadioButton6
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.Color.Blue
        Me.RadioButton6.ForeColor = System.Drawing.Color.White
        Me.RadioButton6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton6.Location = New System.Drawing.Point(62, 3)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton6.TabIndex = 13
        Me.RadioButton6.Text = "歯車中心"
        Me.RadioButton6.UseVisualStyleBackColor = False
        'Label17
        Me.Label17.BackColor = System.Drawing.Color.Blue
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Lime
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(10, 3)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 19)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "センタ"
        'Button44
        Me.Button44.BackColor = System.Drawing.Color.Green
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button44.Location = New System.Drawing.Point(983, 248)
        Me.Button44.Margin = New System.Windows.Forms.Padding(0)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(22, 50)
        Me.Button44.TabIndex = 65
        Me.Button44.Text = "コピー"
        Me.Button44.UseVisualStyleBackColor = False
        'Button45
        Me.Button45.BackColor = System.Drawing.Color.Blue
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.ForeColor = System.Drawing.Color.White
        Me.Button45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button45.Location = New System.Drawing.Point(983, 104)
        Me.Button45.Margin = New System.Windows.Forms.Padding(0)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(22, 50)
        Me.Button45.TabIndex = 64
        Me.Button45.Text = "印刷"
        Me.Button45.UseVisualStyleBackColor = False
        'Button46
        Me.Button46.BackColor = System.Drawing.Color.Blue
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.ForeColor = System.Drawing.Color.White
        Me.Button46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button46.Location = New System.Drawing.Point(983, 405)
        Me.Button46.Margin = New System.Windows.Forms.Padding(0)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(22, 50)
        Me.Button46.TabIndex = 68
        Me.Button46.Text = "印刷"
        Me.Button46.UseVisualStyleBackColor = False
        'Button47
        Me.Button47.BackColor = System.Drawing.Color.Green
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.ForeColor = System.Drawing.Color.White
        Me.Button47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button47.Location = New System.Drawing.Point(231, 248)
        Me.Button47.Margin = New System.Windows.Forms.Padding(0)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(22, 50)
        Me.Button47.TabIndex = 63
        Me.Button47.Text = "コピー"
        Me.Button47.UseVisualStyleBackColor = False
        'Button48
        Me.Button48.BackColor = System.Drawing.Color.Green
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button48.Location = New System.Drawing.Point(983, 539)
        Me.Button48.Margin = New System.Windows.Forms.Padding(0)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(22, 50)
        Me.Button48.TabIndex = 69
        Me.Button48.Text = "コピー"
        Me.Button48.UseVisualStyleBackColor = False
        'TextBox6
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox6.Location = New System.Drawing.Point(3, 193)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox6.Size = New System.Drawing.Size(216, 415)
        Me.TextBox6.TabIndex = 39
        'PictureBox10
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox10.Location = New System.Drawing.Point(250, 309)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(364, 299)
        Me.PictureBox10.TabIndex = 36
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.WaitOnLoad = True
        'Button49
        Me.Button49.BackColor = System.Drawing.Color.Green
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.ForeColor = System.Drawing.Color.White
        Me.Button49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button49.Location = New System.Drawing.Point(228, 539)
        Me.Button49.Margin = New System.Windows.Forms.Padding(0)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(22, 50)
        Me.Button49.TabIndex = 67
        Me.Button49.Text = "コピー"
        Me.Button49.UseVisualStyleBackColor = False
        'Button50
        Me.Button50.BackColor = System.Drawing.Color.Blue
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.ForeColor = System.Drawing.Color.White
        Me.Button50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button50.Location = New System.Drawing.Point(228, 405)
        Me.Button50.Margin = New System.Windows.Forms.Padding(0)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(22, 50)
        Me.Button50.TabIndex = 66
        Me.Button50.Text = "印刷"
        Me.Button50.UseVisualStyleBackColor = False
        'Label19
        Me.Label19.BackColor = System.Drawing.Color.Blue
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(224, 8)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 301)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "  平面図"
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.Blue
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(975, 8)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 304)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "  斜視図"
        'Label23
        Me.Label23.BackColor = System.Drawing.Color.Blue
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(224, 309)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 299)
        Me.Label23.TabIndex = 59
        Me.Label23.Text = "  正面図"
        'Label24
        Me.Label24.BackColor = System.Drawing.Color.Blue
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(975, 309)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 299)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "  右側面図"
        'Label21
        Me.Label21.BackColor = System.Drawing.Color.Blue
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(3, 169)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(216, 24)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "　諸量"
        'TabPage2
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1015, 619)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "解析図Ｓ"
        Me.TabPage2.UseVisualStyleBackColor = True
        'Panel5
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Button65)
        Me.Panel5.Controls.Add(Me.Button64)
        Me.Panel5.Controls.Add(Me.Button63)
        Me.Panel5.Controls.Add(Me.Button62)
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Controls.Add(Me.PictureBox8)
        Me.Panel5.Controls.Add(Me.Button19)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Button28)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.Button29)
        Me.Panel5.Controls.Add(Me.Button30)
        Me.Panel5.Controls.Add(Me.Button31)
        Me.Panel5.Controls.Add(Me.Button32)
        Me.Panel5.Controls.Add(Me.TextBox4)
        Me.Panel5.Controls.Add(Me.PictureBox6)
        Me.Panel5.Controls.Add(Me.Button33)
        Me.Panel5.Controls.Add(Me.Button34)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Location = New System.Drawing.Point(1, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1013, 619)
        Me.Panel5.TabIndex = 71
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.Navy
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Yellow
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(4, 65)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(216, 32)
        Me.Button2.TabIndex = 76
        Me.Button2.Text = "Back　ホームへ"
        Me.Button2.UseVisualStyleBackColor = False
        'Label9
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("ＤＦ行書体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(12, 8)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(196, 34)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "解析図Ｓ"
        'Button65
        Me.Button65.BackColor = System.Drawing.Color.Blue
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button65.Location = New System.Drawing.Point(983, 149)
        Me.Button65.Margin = New System.Windows.Forms.Padding(0)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(22, 72)
        Me.Button65.TabIndex = 81
        Me.Button65.Text = "プレビュー"
        Me.Button65.UseVisualStyleBackColor = False
        'Button64
        Me.Button64.BackColor = System.Drawing.Color.Blue
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.ForeColor = System.Drawing.Color.White
        Me.Button64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button64.Location = New System.Drawing.Point(983, 447)
        Me.Button64.Margin = New System.Windows.Forms.Padding(0)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(22, 72)
        Me.Button64.TabIndex = 80
        Me.Button64.Text = "プレビュー"
        Me.Button64.UseVisualStyleBackColor = False
        'Button63
        Me.Button63.BackColor = System.Drawing.Color.Blue
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.ForeColor = System.Drawing.Color.White
        Me.Button63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button63.Location = New System.Drawing.Point(232, 447)
        Me.Button63.Margin = New System.Windows.Forms.Padding(0)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(22, 72)
        Me.Button63.TabIndex = 79
        Me.Button63.Text = "プレビュー"
        Me.Button63.UseVisualStyleBackColor = False
        'Button62
        Me.Button62.BackColor = System.Drawing.Color.Blue
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.ForeColor = System.Drawing.Color.White
        Me.Button62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button62.Location = New System.Drawing.Point(231, 149)
        Me.Button62.Margin = New System.Windows.Forms.Padding(0)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(22, 72)
        Me.Button62.TabIndex = 78
        Me.Button62.Text = "プレビュー"
        Me.Button62.UseVisualStyleBackColor = False
        'PictureBox7
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(614, 307)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(364, 301)
        Me.PictureBox7.TabIndex = 35
        Me.PictureBox7.TabStop = False
        'PictureBox8
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox8.Location = New System.Drawing.Point(614, 8)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(364, 299)
        Me.PictureBox8.TabIndex = 61
        Me.PictureBox8.TabStop = False
        'Button19
        Me.Button19.BackColor = System.Drawing.Color.Blue
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19.Location = New System.Drawing.Point(231, 101)
        Me.Button19.Margin = New System.Windows.Forms.Padding(0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(22, 50)
        Me.Button19.TabIndex = 71
        Me.Button19.Text = "印刷"
        Me.Button19.UseVisualStyleBackColor = False
        'Panel7
        Me.Panel7.BackColor = System.Drawing.Color.Blue
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label41)
        Me.Panel7.Controls.Add(Me.TextBox3)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel7.ForeColor = System.Drawing.Color.White
        Me.Panel7.Location = New System.Drawing.Point(3, 111)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(217, 40)
        Me.Panel7.TabIndex = 55
        'Label41
        Me.Label41.BackColor = System.Drawing.Color.Blue
    End Sub
End Class
