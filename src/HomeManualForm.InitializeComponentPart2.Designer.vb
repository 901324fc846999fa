Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Button94
        '
        Me.Button94.Size = New System.Drawing.Size(116, 21)
        Me.Button94.TabIndex = 43
        Me.Button94.Text = "標準諸元表"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button93.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button93.ForeColor = System.Drawing.Color.White
        Me.Button93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button93.Location = New System.Drawing.Point(6, 45)
        Me.Button93.Margin = New System.Windows.Forms.Padding(0)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(116, 21)
        Me.Button93.TabIndex = 43
        Me.Button93.Text = "加工諸元表"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(4, 2)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 17)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "各種諸元リスト"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.Gray
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel54.Controls.Add(Me.Label35)
        Me.Panel54.Controls.Add(Me.Button14)
        Me.Panel54.Controls.Add(Me.Button15)
        Me.Panel54.Controls.Add(Me.Button16)
        Me.Panel54.Controls.Add(Me.Button17)
        Me.Panel54.Enabled = False
        Me.Panel54.Location = New System.Drawing.Point(166, 495)
        Me.Panel54.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(129, 115)
        Me.Panel54.TabIndex = 74
        Me.Panel54.Visible = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Gray
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(4, 2)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 17)
        Me.Label35.TabIndex = 42
        Me.Label35.Text = "関係"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(7, 64)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(115, 21)
        Me.Button14.TabIndex = 54
        Me.Button14.Text = "諸元と解析"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(7, 85)
        Me.Button15.Margin = New System.Windows.Forms.Padding(0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(116, 21)
        Me.Button15.TabIndex = 52
        Me.Button15.Text = "解析と諸元"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(7, 22)
        Me.Button16.Margin = New System.Windows.Forms.Padding(0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(116, 21)
        Me.Button16.TabIndex = 53
        Me.Button16.Text = "各諸元①"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button17.Location = New System.Drawing.Point(7, 43)
        Me.Button17.Margin = New System.Windows.Forms.Padding(0)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(115, 21)
        Me.Button17.TabIndex = 51
        Me.Button17.Text = "各諸元②"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel43.Controls.Add(Me.Panel47)
        Me.Panel43.Controls.Add(Me.Button23)
        Me.Panel43.Location = New System.Drawing.Point(3, 55)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(147, 554)
        Me.Panel43.TabIndex = 60
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel47.Controls.Add(Me.Button21)
        Me.Panel47.Controls.Add(Me.Label37)
        Me.Panel47.Controls.Add(Me.Button54)
        Me.Panel47.Location = New System.Drawing.Point(10, 33)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(129, 75)
        Me.Panel47.TabIndex = 61
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(6, 19)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(116, 21)
        Me.Button21.TabIndex = 64
        Me.Button21.Text = "主要諸元"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(4, 2)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 17)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "画面"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button54.Location = New System.Drawing.Point(6, 40)
        Me.Button54.Margin = New System.Windows.Forms.Padding(0)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(116, 21)
        Me.Button54.TabIndex = 16
        Me.Button54.Text = "諸量表示"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button23.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button23.Location = New System.Drawing.Point(10, 3)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(129, 24)
        Me.Button23.TabIndex = 63
        Me.Button23.Text = "概要"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Navy
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel48.Controls.Add(Me.ButtonDS2)
        Me.Panel48.Controls.Add(Me.Label38)
        Me.Panel48.Location = New System.Drawing.Point(3, 2)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(999, 47)
        Me.Panel48.TabIndex = 57
        '
        'ButtonDS2
        '
        Me.ButtonDS2.BackColor = System.Drawing.Color.Navy
        Me.ButtonDS2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDS2.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonDS2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonDS2.Location = New System.Drawing.Point(889, 4)
        Me.ButtonDS2.Name = "ButtonDS2"
        Me.ButtonDS2.Size = New System.Drawing.Size(100, 27)
        Me.ButtonDS2.TabIndex = 16
        Me.ButtonDS2.Text = "Back　ホームへ"
        Me.ButtonDS2.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Navy
        Me.Label38.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.Color.Yellow
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(4, 0)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(276, 43)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "諸量"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox7.TabIndex = 55
        Me.PictureBox7.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.AllowDrop = True
        Me.TextBox7.Location = New System.Drawing.Point(156, 55)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox7.Size = New System.Drawing.Size(422, 557)
        Me.TextBox7.TabIndex = 54
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel50)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "★各種設計"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel50.Controls.Add(Me.Button37)
        Me.Panel50.Controls.Add(Me.Panel56)
        Me.Panel50.Controls.Add(Me.Panel51)
        Me.Panel50.Controls.Add(Me.PictureBox6)
        Me.Panel50.Controls.Add(Me.TextBox5)
        Me.Panel50.Location = New System.Drawing.Point(2, 0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(1015, 648)
        Me.Panel50.TabIndex = 61
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Silver
        Me.Button37.Enabled = False
        Me.Button37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button37.Location = New System.Drawing.Point(169, 201)
        Me.Button37.Margin = New System.Windows.Forms.Padding(0)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(116, 21)
        Me.Button37.TabIndex = 64
        Me.Button37.Text = "歯幅"
        Me.Button37.UseVisualStyleBackColor = False
        Me.Button37.Visible = False
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel56.Controls.Add(Me.Panel67)
        Me.Panel56.Controls.Add(Me.Panel65)
        Me.Panel56.Controls.Add(Me.Panel55)
        Me.Panel56.Controls.Add(Me.Panel58)
        Me.Panel56.Controls.Add(Me.Button26)
        Me.Panel56.Location = New System.Drawing.Point(3, 55)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(147, 554)
        Me.Panel56.TabIndex = 62
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel67.Controls.Add(Me.Button46)
        Me.Panel67.Controls.Add(Me.Button43)
        Me.Panel67.Controls.Add(Me.Button42)
        Me.Panel67.Controls.Add(Me.Button45)
        Me.Panel67.Controls.Add(Me.Label49)
        Me.Panel67.Location = New System.Drawing.Point(8, 435)
        Me.Panel67.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(129, 115)
        Me.Panel67.TabIndex = 66
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button46.Location = New System.Drawing.Point(6, 82)
        Me.Button46.Margin = New System.Windows.Forms.Padding(0)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(116, 21)
        Me.Button46.TabIndex = 67
        Me.Button46.Text = "最小歯数条件"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button43.ForeColor = System.Drawing.Color.Black
        Me.Button43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button43.Location = New System.Drawing.Point(6, 61)
        Me.Button43.Margin = New System.Windows.Forms.Padding(0)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(116, 21)
        Me.Button43.TabIndex = 66
        Me.Button43.Text = "ラック歯形包絡軌跡"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button42.ForeColor = System.Drawing.Color.Black
        Me.Button42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button42.Location = New System.Drawing.Point(6, 19)
        Me.Button42.Margin = New System.Windows.Forms.Padding(0)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(116, 21)
        Me.Button42.TabIndex = 65
        Me.Button42.Text = "切り下げと最小歯数"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button45.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button45.ForeColor = System.Drawing.Color.Black
        Me.Button45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button45.Location = New System.Drawing.Point(7, 40)
        Me.Button45.Margin = New System.Windows.Forms.Padding(0)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(116, 21)
        Me.Button45.TabIndex = 65
        Me.Button45.Text = "切り下げ発生原理"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(4, 2)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(100, 17)
        Me.Label49.TabIndex = 42
        Me.Label49.Text = "詳細　最小歯数"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel65.Controls.Add(Me.Label34)
        Me.Panel65.Controls.Add(Me.Button44)
        Me.Panel65.Location = New System.Drawing.Point(8, 30)
        Me.Panel65.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(129, 49)
        Me.Panel65.TabIndex = 66
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(4, 2)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 17)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = "設定"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button44.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button44.Location = New System.Drawing.Point(7, 19)
        Me.Button44.Margin = New System.Windows.Forms.Padding(0)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(115, 21)
        Me.Button44.TabIndex = 16
        Me.Button44.Text = "詳細設定"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel55.Controls.Add(Me.Button90)
        Me.Panel55.Controls.Add(Me.Label39)
        Me.Panel55.Location = New System.Drawing.Point(8, 378)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(129, 57)
        Me.Panel55.TabIndex = 65
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button90.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button90.ForeColor = System.Drawing.Color.Black
        Me.Button90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button90.Location = New System.Drawing.Point(6, 19)
        Me.Button90.Margin = New System.Windows.Forms.Padding(0)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(116, 21)
        Me.Button90.TabIndex = 66
        Me.Button90.Text = "かみあい率"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(5, 2)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 17)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "詳細"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel58.Controls.Add(Me.Button59)
        Me.Panel58.Controls.Add(Me.Button58)
        Me.Panel58.Controls.Add(Me.Button57)
        Me.Panel58.Controls.Add(Me.Button56)
        Me.Panel58.Controls.Add(Me.Button55)
        Me.Panel58.Controls.Add(Me.Button53)
        Me.Panel58.Controls.Add(Me.Button52)
        Me.Panel58.Controls.Add(Me.Button8)
        Me.Panel58.Controls.Add(Me.Button27)
        Me.Panel58.Controls.Add(Me.Button22)
        Me.Panel58.Controls.Add(Me.Button38)
        Me.Panel58.Controls.Add(Me.Button25)
        Me.Panel58.Controls.Add(Me.Label40)
        Me.Panel58.Location = New System.Drawing.Point(8, 79)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(129, 303)
        Me.Panel58.TabIndex = 31
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button58.ForeColor = System.Drawing.Color.White
        Me.Button58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button58.Location = New System.Drawing.Point(6, 183)
        Me.Button58.Margin = New System.Windows.Forms.Padding(0)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(116, 21)
        Me.Button58.TabIndex = 70
        Me.Button58.Text = "バックラッシュ"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button57.ForeColor = System.Drawing.Color.White
        Me.Button57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button57.Location = New System.Drawing.Point(6, 120)
        Me.Button57.Margin = New System.Windows.Forms.Padding(0)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(116, 21)
        Me.Button57.TabIndex = 69
        Me.Button57.Text = "切り下げ指標"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button56.ForeColor = System.Drawing.Color.White
        Me.Button56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button56.Location = New System.Drawing.Point(6, 57)
        Me.Button56.Margin = New System.Windows.Forms.Padding(0)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(116, 21)
        Me.Button56.TabIndex = 68
        Me.Button56.Text = "最小歯数"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button55.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button55.Location = New System.Drawing.Point(6, 19)
        Me.Button55.Margin = New System.Windows.Forms.Padding(0)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(116, 21)
        Me.Button55.TabIndex = 67
        Me.Button55.Text = "かみあい率"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button53.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button53.Location = New System.Drawing.Point(6, 162)
        Me.Button53.Margin = New System.Windows.Forms.Padding(0)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(116, 21)
        Me.Button53.TabIndex = 66
        Me.Button53.Text = "切り下げ指標３"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button52.ForeColor = System.Drawing.Color.White
        Me.Button52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button52.Location = New System.Drawing.Point(6, 99)
        Me.Button52.Margin = New System.Windows.Forms.Padding(0)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(116, 21)
        Me.Button52.TabIndex = 65
        Me.Button52.Text = "最小歯数３"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(6, 225)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(116, 21)
        Me.Button8.TabIndex = 64
        Me.Button8.Text = "またぎ歯厚"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button27.Location = New System.Drawing.Point(6, 78)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(116, 21)
        Me.Button27.TabIndex = 63
        Me.Button27.Text = "最小歯数２"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button22.Location = New System.Drawing.Point(6, 141)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(116, 21)
        Me.Button22.TabIndex = 54
        Me.Button22.Text = "切り下げ指標２"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(6, 204)
        Me.Button38.Margin = New System.Windows.Forms.Padding(0)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(116, 21)
        Me.Button38.TabIndex = 63
        Me.Button38.Text = "バックラッシュ２"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(6, 38)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(116, 21)
        Me.Button25.TabIndex = 53
        Me.Button25.Text = "かみあい率２"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(4, 2)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 17)
        Me.Label40.TabIndex = 42
        Me.Label40.Text = "解析"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button26.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button26.Location = New System.Drawing.Point(8, 3)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(129, 24)
        Me.Button26.TabIndex = 26
        Me.Button26.Text = "概要"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.Navy
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel51.Controls.Add(Me.ButtonFS)
        Me.Panel51.Controls.Add(Me.Label41)
        Me.Panel51.Location = New System.Drawing.Point(3, 2)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(999, 47)
        Me.Panel51.TabIndex = 57
        '
        'ButtonFS
        '
        Me.ButtonFS.BackColor = System.Drawing.Color.Blue
        Me.ButtonFS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonFS.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonFS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonFS.Location = New System.Drawing.Point(889, 4)
        Me.ButtonFS.Name = "ButtonFS"
        Me.ButtonFS.Size = New System.Drawing.Size(100, 27)
        Me.ButtonFS.TabIndex = 16
        Me.ButtonFS.Text = "Back　ホームへ"
        Me.ButtonFS.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Navy
        Me.Label41.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.Yellow
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(4, 0)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(276, 43)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "各種設計"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox6.TabIndex = 55
        Me.PictureBox6.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.AllowDrop = True
        Me.TextBox5.Location = New System.Drawing.Point(156, 55)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox5.Size = New System.Drawing.Size(422, 557)
        Me.TextBox5.TabIndex = 54
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "設計基準"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Navy
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.ButtonAH)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(7, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(999, 47)
        Me.Panel3.TabIndex = 56
        '
        'ButtonAH
        '
        Me.ButtonAH.BackColor = System.Drawing.Color.Navy
        Me.ButtonAH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonAH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonAH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonAH.Name = "ButtonAH"
        Me.ButtonAH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonAH.TabIndex = 16
        Me.ButtonAH.Text = "Back　ホームへ"
        Me.ButtonAH.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Navy
        Me.Label1.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(4, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(276, 43)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "設計基準"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.ButtonA15)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.ButtonA16)
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.ButtonA17)
        Me.Panel5.Controls.Add(Me.ButtonA14)
        Me.Panel5.Controls.Add(Me.ButtonA7)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.TextBox77)
        Me.Panel5.Location = New System.Drawing.Point(2, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1015, 648)
        Me.Panel5.TabIndex = 58
        '
        'ButtonA15
        '
        Me.ButtonA15.BackColor = System.Drawing.Color.Gray
        Me.ButtonA15.Enabled = False
        Me.ButtonA15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA15.ForeColor = System.Drawing.Color.Black
        Me.ButtonA15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA15.Location = New System.Drawing.Point(184, 431)
        Me.ButtonA15.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA15.Name = "ButtonA15"
        Me.ButtonA15.Size = New System.Drawing.Size(115, 39)
        Me.ButtonA15.TabIndex = 49
        Me.ButtonA15.Text = "ねじれ方向と設計基準（ホイール主体）"
        Me.ButtonA15.UseVisualStyleBackColor = False
        Me.ButtonA15.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Gray
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.ButtonA18)
        Me.Panel6.Enabled = False
        Me.Panel6.Location = New System.Drawing.Point(184, 551)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(129, 51)
        Me.Panel6.TabIndex = 35
        Me.Panel6.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(4, 2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "応用"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA18
        '
        Me.ButtonA18.BackColor = System.Drawing.Color.Gray
        Me.ButtonA18.Enabled = False
        Me.ButtonA18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA18.ForeColor = System.Drawing.Color.Black
        Me.ButtonA18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA18.Location = New System.Drawing.Point(6, 19)
        Me.ButtonA18.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA18.Name = "ButtonA18"
        Me.ButtonA18.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA18.TabIndex = 16
        Me.ButtonA18.Text = "設計基準と歯面"
        Me.ButtonA18.UseVisualStyleBackColor = False
        Me.ButtonA18.Visible = False
        '
        'ButtonA16
        '
        Me.ButtonA16.BackColor = System.Drawing.Color.Gray
        Me.ButtonA16.Enabled = False
        Me.ButtonA16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA16.ForeColor = System.Drawing.Color.Black
        Me.ButtonA16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA16.Location = New System.Drawing.Point(184, 509)
        Me.ButtonA16.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA16.Name = "ButtonA16"
        Me.ButtonA16.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA16.TabIndex = 16
        Me.ButtonA16.Text = "左右歯面"
        Me.ButtonA16.UseVisualStyleBackColor = False
        Me.ButtonA16.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel15)
        Me.Panel2.Controls.Add(Me.Panel42)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.ButtonA1)
        Me.Panel2.Controls.Add(Me.Panel16)
        Me.Panel2.Location = New System.Drawing.Point(3, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(147, 554)
        Me.Panel2.TabIndex = 60
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.Label2)
        Me.Panel15.Controls.Add(Me.ButtonA3)
        Me.Panel15.Location = New System.Drawing.Point(8, 326)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(129, 50)
        Me.Panel15.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(4, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "転位歯形の場合"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA3
        '
        Me.ButtonA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA3.ForeColor = System.Drawing.Color.Black
        Me.ButtonA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA3.Location = New System.Drawing.Point(6, 19)
        Me.ButtonA3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA3.Name = "ButtonA3"
        Me.ButtonA3.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA3.TabIndex = 15
        Me.ButtonA3.Text = "表示タイプ"
        Me.ButtonA3.UseVisualStyleBackColor = False
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel42.Controls.Add(Me.Button1)
        Me.Panel42.Controls.Add(Me.Button2)
        Me.Panel42.Controls.Add(Me.Button3)
        Me.Panel42.Controls.Add(Me.Button4)
        Me.Panel42.Controls.Add(Me.Button5)
        Me.Panel42.Controls.Add(Me.Label32)
        Me.Panel42.Controls.Add(Me.Button6)
        Me.Panel42.Controls.Add(Me.Button7)
        Me.Panel42.Location = New System.Drawing.Point(8, 150)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(129, 176)
        Me.Panel42.TabIndex = 33
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(7, 144)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 21)
        Me.Button1.TabIndex = 48
        Me.Button1.Text = "ピッチ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(7, 123)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 21)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "相対速度"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(7, 102)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 21)
        Me.Button3.TabIndex = 46
        Me.Button3.Text = "ピッチ平面と円筒"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(7, 81)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 21)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "歯形寸法"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(7, 40)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(115, 21)
        Me.Button5.TabIndex = 43
        Me.Button5.Text = "ねじれ角"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(4, 2)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 17)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "詳細"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(7, 19)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(116, 21)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "基準面と基準点"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(7, 61)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(115, 20)
        Me.Button7.TabIndex = 31
        Me.Button7.Text = "設計基準とラック"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Label10)
        Me.Panel12.Controls.Add(Me.ButtonA5)
        Me.Panel12.Controls.Add(Me.ButtonA4)
        Me.Panel12.Location = New System.Drawing.Point(8, 82)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
    End Sub

End Class
