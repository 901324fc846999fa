Partial Class HomeManualForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Panel12
        '
        Me.Panel12.Size = New System.Drawing.Size(129, 68)
        Me.Panel12.TabIndex = 31
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(4, 2)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 17)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "解析"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA5
        '
        Me.ButtonA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA5.ForeColor = System.Drawing.Color.White
        Me.ButtonA5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA5.Location = New System.Drawing.Point(7, 39)
        Me.ButtonA5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA5.Name = "ButtonA5"
        Me.ButtonA5.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA5.TabIndex = 15
        Me.ButtonA5.Text = "設計基準２"
        Me.ButtonA5.UseVisualStyleBackColor = False
        '
        'ButtonA4
        '
        Me.ButtonA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA4.ForeColor = System.Drawing.Color.White
        Me.ButtonA4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA4.Location = New System.Drawing.Point(7, 18)
        Me.ButtonA4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA4.Name = "ButtonA4"
        Me.ButtonA4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA4.TabIndex = 16
        Me.ButtonA4.Text = "設計基準"
        Me.ButtonA4.UseVisualStyleBackColor = False
        '
        'ButtonA1
        '
        Me.ButtonA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonA1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonA1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonA1.Name = "ButtonA1"
        Me.ButtonA1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonA1.TabIndex = 26
        Me.ButtonA1.Text = "概要"
        Me.ButtonA1.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.Label15)
        Me.Panel16.Controls.Add(Me.ButtonA2)
        Me.Panel16.Location = New System.Drawing.Point(8, 33)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(129, 49)
        Me.Panel16.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(4, 2)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 17)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "設定"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA2
        '
        Me.ButtonA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA2.ForeColor = System.Drawing.Color.White
        Me.ButtonA2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA2.Location = New System.Drawing.Point(7, 19)
        Me.ButtonA2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA2.Name = "ButtonA2"
        Me.ButtonA2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA2.TabIndex = 16
        Me.ButtonA2.Text = "詳細設定"
        Me.ButtonA2.UseVisualStyleBackColor = False
        '
        'ButtonA17
        '
        Me.ButtonA17.BackColor = System.Drawing.Color.Gray
        Me.ButtonA17.Enabled = False
        Me.ButtonA17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA17.ForeColor = System.Drawing.Color.Black
        Me.ButtonA17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA17.Location = New System.Drawing.Point(184, 530)
        Me.ButtonA17.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA17.Name = "ButtonA17"
        Me.ButtonA17.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA17.TabIndex = 15
        Me.ButtonA17.Text = "左右ねじれ"
        Me.ButtonA17.UseVisualStyleBackColor = False
        Me.ButtonA17.Visible = False
        '
        'ButtonA14
        '
        Me.ButtonA14.BackColor = System.Drawing.Color.Gray
        Me.ButtonA14.Enabled = False
        Me.ButtonA14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA14.ForeColor = System.Drawing.Color.Black
        Me.ButtonA14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA14.Location = New System.Drawing.Point(184, 395)
        Me.ButtonA14.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA14.Name = "ButtonA14"
        Me.ButtonA14.Size = New System.Drawing.Size(115, 36)
        Me.ButtonA14.TabIndex = 47
        Me.ButtonA14.Text = "ねじれ方向と設計基準（ウォーム主体）"
        Me.ButtonA14.UseVisualStyleBackColor = False
        Me.ButtonA14.Visible = False
        '
        'ButtonA7
        '
        Me.ButtonA7.BackColor = System.Drawing.Color.Gray
        Me.ButtonA7.Enabled = False
        Me.ButtonA7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA7.ForeColor = System.Drawing.Color.Black
        Me.ButtonA7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA7.Location = New System.Drawing.Point(184, 228)
        Me.ButtonA7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA7.Name = "ButtonA7"
        Me.ButtonA7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA7.TabIndex = 15
        Me.ButtonA7.Text = "設計基準面構成"
        Me.ButtonA7.UseVisualStyleBackColor = False
        Me.ButtonA7.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'TextBox77
        '
        Me.TextBox77.AllowDrop = True
        Me.TextBox77.Location = New System.Drawing.Point(156, 55)
        Me.TextBox77.Multiline = True
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox77.Size = New System.Drawing.Size(422, 557)
        Me.TextBox77.TabIndex = 54
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "歯面基準"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Panel13)
        Me.Panel4.Controls.Add(Me.ButtonB9)
        Me.Panel4.Controls.Add(Me.Panel10)
        Me.Panel4.Controls.Add(Me.ButtonB11)
        Me.Panel4.Controls.Add(Me.Panel17)
        Me.Panel4.Controls.Add(Me.ButtonB10)
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.ButtonB8)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1015, 648)
        Me.Panel4.TabIndex = 59
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.Label9)
        Me.Panel13.Controls.Add(Me.ButtonB12)
        Me.Panel13.Enabled = False
        Me.Panel13.Location = New System.Drawing.Point(197, 432)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(129, 51)
        Me.Panel13.TabIndex = 35
        Me.Panel13.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gray
        Me.Label9.Enabled = False
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(4, 2)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 17)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "応用"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Visible = False
        '
        'ButtonB12
        '
        Me.ButtonB12.BackColor = System.Drawing.Color.Gray
        Me.ButtonB12.Enabled = False
        Me.ButtonB12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB12.ForeColor = System.Drawing.Color.Black
        Me.ButtonB12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB12.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB12.Name = "ButtonB12"
        Me.ButtonB12.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB12.TabIndex = 16
        Me.ButtonB12.Text = "歯面基準と歯面"
        Me.ButtonB12.UseVisualStyleBackColor = False
        Me.ButtonB12.Visible = False
        '
        'ButtonB9
        '
        Me.ButtonB9.BackColor = System.Drawing.Color.Gray
        Me.ButtonB9.Enabled = False
        Me.ButtonB9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB9.ForeColor = System.Drawing.Color.Black
        Me.ButtonB9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB9.Location = New System.Drawing.Point(197, 298)
        Me.ButtonB9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB9.Name = "ButtonB9"
        Me.ButtonB9.Size = New System.Drawing.Size(115, 31)
        Me.ButtonB9.TabIndex = 44
        Me.ButtonB9.Text = "ねじれ方向と歯面基準（ホイール）"
        Me.ButtonB9.UseVisualStyleBackColor = False
        Me.ButtonB9.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Panel21)
        Me.Panel10.Controls.Add(Me.Panel22)
        Me.Panel10.Controls.Add(Me.Panel23)
        Me.Panel10.Controls.Add(Me.ButtonB1)
        Me.Panel10.Controls.Add(Me.Panel24)
        Me.Panel10.Location = New System.Drawing.Point(4, 56)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(147, 554)
        Me.Panel10.TabIndex = 61
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.ButtonB7)
        Me.Panel21.Controls.Add(Me.Label13)
        Me.Panel21.Controls.Add(Me.ButtonB6)
        Me.Panel21.Location = New System.Drawing.Point(8, 152)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(129, 69)
        Me.Panel21.TabIndex = 33
        '
        'ButtonB7
        '
        Me.ButtonB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB7.ForeColor = System.Drawing.Color.Black
        Me.ButtonB7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB7.Location = New System.Drawing.Point(7, 40)
        Me.ButtonB7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB7.Name = "ButtonB7"
        Me.ButtonB7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB7.TabIndex = 43
        Me.ButtonB7.Text = "基礎平面と接触線"
        Me.ButtonB7.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(4, 2)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 17)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "詳細"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB6
        '
        Me.ButtonB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB6.ForeColor = System.Drawing.Color.Black
        Me.ButtonB6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB6.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB6.Name = "ButtonB6"
        Me.ButtonB6.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB6.TabIndex = 15
        Me.ButtonB6.Text = "歯面と基礎平面"
        Me.ButtonB6.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel22.Controls.Add(Me.Label14)
        Me.Panel22.Controls.Add(Me.ButtonB4)
        Me.Panel22.Controls.Add(Me.ButtonB5)
        Me.Panel22.Location = New System.Drawing.Point(8, 81)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(129, 71)
        Me.Panel22.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(4, 2)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 17)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "解析"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB4
        '
        Me.ButtonB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB4.ForeColor = System.Drawing.Color.White
        Me.ButtonB4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB4.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB4.Name = "ButtonB4"
        Me.ButtonB4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB4.TabIndex = 16
        Me.ButtonB4.Text = "歯面基準"
        Me.ButtonB4.UseVisualStyleBackColor = False
        '
        'ButtonB5
        '
        Me.ButtonB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB5.ForeColor = System.Drawing.Color.White
        Me.ButtonB5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB5.Location = New System.Drawing.Point(7, 40)
        Me.ButtonB5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB5.Name = "ButtonB5"
        Me.ButtonB5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB5.TabIndex = 16
        Me.ButtonB5.Text = "基礎平面"
        Me.ButtonB5.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.Label16)
        Me.Panel23.Controls.Add(Me.ButtonB3)
        Me.Panel23.Location = New System.Drawing.Point(8, 221)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(129, 50)
        Me.Panel23.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(4, 2)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 17)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "転位歯形の場合"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB3
        '
        Me.ButtonB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB3.ForeColor = System.Drawing.Color.Black
        Me.ButtonB3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB3.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB3.Name = "ButtonB3"
        Me.ButtonB3.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB3.TabIndex = 15
        Me.ButtonB3.Text = "表示タイプ"
        Me.ButtonB3.UseVisualStyleBackColor = False
        '
        'ButtonB1
        '
        Me.ButtonB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonB1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonB1.Name = "ButtonB1"
        Me.ButtonB1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonB1.TabIndex = 26
        Me.ButtonB1.Text = "概要"
        Me.ButtonB1.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.Label17)
        Me.Panel24.Controls.Add(Me.ButtonB2)
        Me.Panel24.Location = New System.Drawing.Point(8, 33)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(129, 48)
        Me.Panel24.TabIndex = 30
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(4, 2)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 17)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "設定"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB2
        '
        Me.ButtonB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB2.ForeColor = System.Drawing.Color.White
        Me.ButtonB2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB2.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB2.Name = "ButtonB2"
        Me.ButtonB2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB2.TabIndex = 16
        Me.ButtonB2.Text = "詳細設定"
        Me.ButtonB2.UseVisualStyleBackColor = False
        '
        'ButtonB11
        '
        Me.ButtonB11.BackColor = System.Drawing.Color.Gray
        Me.ButtonB11.Enabled = False
        Me.ButtonB11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB11.ForeColor = System.Drawing.Color.Black
        Me.ButtonB11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB11.Location = New System.Drawing.Point(197, 399)
        Me.ButtonB11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB11.Name = "ButtonB11"
        Me.ButtonB11.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB11.TabIndex = 15
        Me.ButtonB11.Text = "左右ねじれ"
        Me.ButtonB11.UseVisualStyleBackColor = False
        Me.ButtonB11.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Navy
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.ButtonBH)
        Me.Panel17.Controls.Add(Me.Label6)
        Me.Panel17.Location = New System.Drawing.Point(4, 4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(999, 47)
        Me.Panel17.TabIndex = 57
        '
        'ButtonBH
        '
        Me.ButtonBH.BackColor = System.Drawing.Color.Navy
        Me.ButtonBH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonBH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonBH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonBH.Name = "ButtonBH"
        Me.ButtonBH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonBH.TabIndex = 16
        Me.ButtonBH.Text = "Back　ホームへ"
        Me.ButtonBH.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Navy
        Me.Label6.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(4, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(276, 43)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "歯面基準"
        '
        'ButtonB10
        '
        Me.ButtonB10.BackColor = System.Drawing.Color.Gray
        Me.ButtonB10.Enabled = False
        Me.ButtonB10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB10.ForeColor = System.Drawing.Color.Black
        Me.ButtonB10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB10.Location = New System.Drawing.Point(197, 378)
        Me.ButtonB10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB10.Name = "ButtonB10"
        Me.ButtonB10.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB10.TabIndex = 16
        Me.ButtonB10.Text = "左右歯面"
        Me.ButtonB10.UseVisualStyleBackColor = False
        Me.ButtonB10.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox3.TabIndex = 55
        Me.PictureBox3.TabStop = False
        '
        'ButtonB8
        '
        Me.ButtonB8.BackColor = System.Drawing.Color.Gray
        Me.ButtonB8.Enabled = False
        Me.ButtonB8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB8.ForeColor = System.Drawing.Color.Black
        Me.ButtonB8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB8.Location = New System.Drawing.Point(197, 266)
        Me.ButtonB8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB8.Name = "ButtonB8"
        Me.ButtonB8.Size = New System.Drawing.Size(115, 32)
        Me.ButtonB8.TabIndex = 31
        Me.ButtonB8.Text = "ねじれ方向と歯面基準（ウォーム）"
        Me.ButtonB8.UseVisualStyleBackColor = False
        Me.ButtonB8.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.AllowDrop = True
        Me.TextBox2.Location = New System.Drawing.Point(156, 55)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(422, 557)
        Me.TextBox2.TabIndex = 54
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "★歯面"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Panel69)
        Me.Panel11.Controls.Add(Me.Panel9)
        Me.Panel11.Controls.Add(Me.Panel25)
        Me.Panel11.Controls.Add(Me.Panel30)
        Me.Panel11.Controls.Add(Me.Panel18)
        Me.Panel11.Controls.Add(Me.ButtonC15)
        Me.Panel11.Controls.Add(Me.PictureBox4)
        Me.Panel11.Controls.Add(Me.ButtonC14)
        Me.Panel11.Controls.Add(Me.TextBox3)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1015, 648)
        Me.Panel11.TabIndex = 59
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel69.Controls.Add(Me.Button48)
        Me.Panel69.Controls.Add(Me.Label51)
        Me.Panel69.Controls.Add(Me.Button49)
        Me.Panel69.Enabled = False
        Me.Panel69.Location = New System.Drawing.Point(166, 81)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(129, 73)
        Me.Panel69.TabIndex = 63
        Me.Panel69.Visible = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Blue
        Me.Button48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button48.Location = New System.Drawing.Point(7, 20)
        Me.Button48.Margin = New System.Windows.Forms.Padding(0)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(115, 21)
        Me.Button48.TabIndex = 62
        Me.Button48.Text = "ホーム１"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.ForeColor = System.Drawing.Color.Transparent
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(4, 2)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(100, 17)
        Me.Label51.TabIndex = 42
        Me.Label51.Text = "ホーム"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Blue
        Me.Button49.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button49.ForeColor = System.Drawing.Color.White
        Me.Button49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button49.Location = New System.Drawing.Point(7, 41)
        Me.Button49.Margin = New System.Windows.Forms.Padding(0)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(115, 21)
        Me.Button49.TabIndex = 16
        Me.Button49.Text = "ホーム２"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Controls.Add(Me.ButtonC17)
        Me.Panel9.Enabled = False
        Me.Panel9.Location = New System.Drawing.Point(217, 518)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(129, 51)
        Me.Panel9.TabIndex = 36
        Me.Panel9.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gray
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(4, 2)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 17)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "多条ウォームの場合"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'ButtonC17
        '
        Me.ButtonC17.BackColor = System.Drawing.Color.Gray
        Me.ButtonC17.Enabled = False
        Me.ButtonC17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC17.ForeColor = System.Drawing.Color.Black
        Me.ButtonC17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC17.Location = New System.Drawing.Point(7, 19)
        Me.ButtonC17.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC17.Name = "ButtonC17"
        Me.ButtonC17.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC17.TabIndex = 16
        Me.ButtonC17.Text = "多条ウォームの場合"
        Me.ButtonC17.UseVisualStyleBackColor = False
        Me.ButtonC17.Visible = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.Panel41)
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.Panel28)
        Me.Panel25.Controls.Add(Me.ButtonC1)
        Me.Panel25.Controls.Add(Me.Panel31)
        Me.Panel25.Location = New System.Drawing.Point(3, 55)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(147, 554)
        Me.Panel25.TabIndex = 61
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel41.Controls.Add(Me.Button47)
        Me.Panel41.Controls.Add(Me.ButtonC4)
        Me.Panel41.Controls.Add(Me.Label31)
        Me.Panel41.Controls.Add(Me.ButtonC3)
        Me.Panel41.Location = New System.Drawing.Point(8, 97)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(129, 99)
        Me.Panel41.TabIndex = 36
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button47.ForeColor = System.Drawing.Color.White
        Me.Button47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button47.Location = New System.Drawing.Point(7, 63)
        Me.Button47.Margin = New System.Windows.Forms.Padding(0)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(115, 21)
        Me.Button47.TabIndex = 62
        Me.Button47.Text = "ラック歯形包絡軌跡"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'ButtonC4
        '
        Me.ButtonC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC4.ForeColor = System.Drawing.Color.White
        Me.ButtonC4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC4.Location = New System.Drawing.Point(7, 42)
        Me.ButtonC4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC4.Name = "ButtonC4"
        Me.ButtonC4.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC4.TabIndex = 31
        Me.ButtonC4.Text = "歯面表示方法"
        Me.ButtonC4.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(4, 2)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 17)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "解析"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC3
        '
        Me.ButtonC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC3.ForeColor = System.Drawing.Color.White
        Me.ButtonC3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC3.Location = New System.Drawing.Point(7, 21)
        Me.ButtonC3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC3.Name = "ButtonC3"
        Me.ButtonC3.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC3.TabIndex = 15
        Me.ButtonC3.Text = "歯面数"
        Me.ButtonC3.UseVisualStyleBackColor = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.Label18)
        Me.Panel26.Controls.Add(Me.ButtonC16)
        Me.Panel26.Controls.Add(Me.ButtonC5)
        Me.Panel26.Location = New System.Drawing.Point(8, 328)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(129, 69)
        Me.Panel26.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(4, 2)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 17)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "転位歯形の場合"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC16
        '
        Me.ButtonC16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC16.ForeColor = System.Drawing.Color.Black
        Me.ButtonC16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC16.Location = New System.Drawing.Point(7, 40)
        Me.ButtonC16.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC16.Name = "ButtonC16"
        Me.ButtonC16.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC16.TabIndex = 16
        Me.ButtonC16.Text = "転位歯形の場合"
        Me.ButtonC16.UseVisualStyleBackColor = False
        '
        'ButtonC5
        '
        Me.ButtonC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC5.ForeColor = System.Drawing.Color.Black
        Me.ButtonC5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC5.Location = New System.Drawing.Point(7, 19)
        Me.ButtonC5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC5.Name = "ButtonC5"
        Me.ButtonC5.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC5.TabIndex = 29
        Me.ButtonC5.Text = "表示タイプ"
        Me.ButtonC5.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.ButtonC13)
        Me.Panel28.Controls.Add(Me.ButtonC11)
        Me.Panel28.Controls.Add(Me.Label20)
        Me.Panel28.Controls.Add(Me.ButtonC10)
        Me.Panel28.Controls.Add(Me.ButtonC9)
        Me.Panel28.Controls.Add(Me.ButtonC12)
        Me.Panel28.Location = New System.Drawing.Point(8, 196)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(129, 132)
        Me.Panel28.TabIndex = 33
        '
        'ButtonC13
        '
        Me.ButtonC13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC13.ForeColor = System.Drawing.Color.Black
        Me.ButtonC13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC13.Location = New System.Drawing.Point(7, 102)
        Me.ButtonC13.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC13.Name = "ButtonC13"
        Me.ButtonC13.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC13.TabIndex = 44
        Me.ButtonC13.Text = "触線"
        Me.ButtonC13.UseVisualStyleBackColor = False
        '
        'ButtonC11
        '
        Me.ButtonC11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC11.ForeColor = System.Drawing.Color.Black
        Me.ButtonC11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC11.Location = New System.Drawing.Point(7, 60)
        Me.ButtonC11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC11.Name = "ButtonC11"
        Me.ButtonC11.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC11.TabIndex = 43
        Me.ButtonC11.Text = "インボリュート歯形"
        Me.ButtonC11.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(4, 2)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 17)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "詳細"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC10
        '
        Me.ButtonC10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC10.ForeColor = System.Drawing.Color.Black
        Me.ButtonC10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC10.Location = New System.Drawing.Point(7, 39)
        Me.ButtonC10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC10.Name = "ButtonC10"
        Me.ButtonC10.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC10.TabIndex = 15
        Me.ButtonC10.Text = "歯面母線"
        Me.ButtonC10.UseVisualStyleBackColor = False
        '
        'ButtonC9
        '
        Me.ButtonC9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC9.ForeColor = System.Drawing.Color.Black
        Me.ButtonC9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC9.Location = New System.Drawing.Point(7, 18)
        Me.ButtonC9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC9.Name = "ButtonC9"
        Me.ButtonC9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC9.TabIndex = 16
        Me.ButtonC9.Text = "歯面構成"
        Me.ButtonC9.UseVisualStyleBackColor = False
        '
        'ButtonC12
        '
        Me.ButtonC12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC12.ForeColor = System.Drawing.Color.Black
        Me.ButtonC12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC12.Location = New System.Drawing.Point(7, 82)
        Me.ButtonC12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC12.Name = "ButtonC12"
        Me.ButtonC12.Size = New System.Drawing.Size(115, 20)
        Me.ButtonC12.TabIndex = 31
        Me.ButtonC12.Text = "つる巻き線"
        Me.ButtonC12.UseVisualStyleBackColor = False
        '
        'ButtonC1
        '
        Me.ButtonC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonC1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonC1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonC1.Name = "ButtonC1"
        Me.ButtonC1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonC1.TabIndex = 26
        Me.ButtonC1.Text = "概要"
        Me.ButtonC1.UseVisualStyleBackColor = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel31.Controls.Add(Me.Label23)
        Me.Panel31.Controls.Add(Me.ButtonC2)
        Me.Panel31.Location = New System.Drawing.Point(8, 46)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(129, 49)
        Me.Panel31.TabIndex = 30
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(4, 2)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 17)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "設定"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC2
        '
        Me.ButtonC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC2.ForeColor = System.Drawing.Color.White
        Me.ButtonC2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC2.Location = New System.Drawing.Point(7, 19)
        Me.ButtonC2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC2.Name = "ButtonC2"
        Me.ButtonC2.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC2.TabIndex = 16
        Me.ButtonC2.Text = "詳細設定"
        Me.ButtonC2.UseVisualStyleBackColor = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Gray
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Label22)
        Me.Panel30.Controls.Add(Me.ButtonC8)
        Me.Panel30.Controls.Add(Me.ButtonC7)
        Me.Panel30.Controls.Add(Me.ButtonC6)
        Me.Panel30.Enabled = False
        Me.Panel30.Location = New System.Drawing.Point(166, 187)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(129, 90)
        Me.Panel30.TabIndex = 31
        Me.Panel30.Visible = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(4, 3)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 19)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "解析"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC8
        '
        Me.ButtonC8.BackColor = System.Drawing.Color.Gray
        Me.ButtonC8.Enabled = False
        Me.ButtonC8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC8.ForeColor = System.Drawing.Color.Black
        Me.ButtonC8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC8.Location = New System.Drawing.Point(7, 64)
        Me.ButtonC8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC8.Name = "ButtonC8"
        Me.ButtonC8.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC8.TabIndex = 16
        Me.ButtonC8.Text = "全歯面"
        Me.ButtonC8.UseVisualStyleBackColor = False
        Me.ButtonC8.Visible = False
        '
        'ButtonC7
        '
        Me.ButtonC7.BackColor = System.Drawing.Color.Gray
        Me.ButtonC7.Enabled = False
        Me.ButtonC7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC7.ForeColor = System.Drawing.Color.Black
        Me.ButtonC7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC7.Location = New System.Drawing.Point(7, 43)
        Me.ButtonC7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC7.Name = "ButtonC7"
        Me.ButtonC7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC7.TabIndex = 15
        Me.ButtonC7.Text = "複歯面"
        Me.ButtonC7.UseVisualStyleBackColor = False
        Me.ButtonC7.Visible = False
        '
        'ButtonC6
        '
        Me.ButtonC6.BackColor = System.Drawing.Color.Gray
        Me.ButtonC6.Enabled = False
        Me.ButtonC6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC6.ForeColor = System.Drawing.Color.Black
        Me.ButtonC6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC6.Location = New System.Drawing.Point(7, 22)
        Me.ButtonC6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC6.Name = "ButtonC6"

    End Sub

End Class
