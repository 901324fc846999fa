Partial Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'RadioButton9
        '
        Me.RadioButton9.Text = "触線"
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton10.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton10.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(88, 16)
        Me.RadioButton10.TabIndex = 52
        Me.RadioButton10.Text = "触線軌跡面"
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(222, 18)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 19)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "■各種選択"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.CheckBox52)
        Me.Panel15.Controls.Add(Me.CheckBox54)
        Me.Panel15.Controls.Add(Me.CheckBox55)
        Me.Panel15.Location = New System.Drawing.Point(32, 40)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(149, 194)
        Me.Panel15.TabIndex = 9
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(6, 61)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(47, 16)
        Me.CheckBox52.TabIndex = 46
        Me.CheckBox52.Text = "ラック"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Checked = True
        Me.CheckBox54.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox54.Location = New System.Drawing.Point(6, 39)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(56, 16)
        Me.CheckBox54.TabIndex = 44
        Me.CheckBox54.Text = "歯車２"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Checked = True
        Me.CheckBox55.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox55.Location = New System.Drawing.Point(6, 17)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(56, 16)
        Me.CheckBox55.TabIndex = 43
        Me.CheckBox55.Text = "歯車１"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(30, 18)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 19)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "■歯車選択"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel120
        '
        Me.Panel120.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel120.Controls.Add(Me.Panel121)
        Me.Panel120.Location = New System.Drawing.Point(-2, -1)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(1017, 593)
        Me.Panel120.TabIndex = 570
        '
        'Panel121
        '
        Me.Panel121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel121.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel121.Controls.Add(Me.Label373)
        Me.Panel121.Controls.Add(Me.Label372)
        Me.Panel121.Controls.Add(Me.Label274)
        Me.Panel121.ForeColor = System.Drawing.Color.Yellow
        Me.Panel121.Location = New System.Drawing.Point(3, 3)
        Me.Panel121.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(1005, 41)
        Me.Panel121.TabIndex = 595
        '
        'Label373
        '
        Me.Label373.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label373.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label373.ForeColor = System.Drawing.Color.Yellow
        Me.Label373.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label373.Location = New System.Drawing.Point(194, 10)
        Me.Label373.Margin = New System.Windows.Forms.Padding(0)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(131, 19)
        Me.Label373.TabIndex = 660
        Me.Label373.Text = "【各種選択】"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label372
        '
        Me.Label372.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label372.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label372.ForeColor = System.Drawing.Color.Yellow
        Me.Label372.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label372.Location = New System.Drawing.Point(89, 10)
        Me.Label372.Margin = New System.Windows.Forms.Padding(0)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(131, 19)
        Me.Label372.TabIndex = 659
        Me.Label372.Text = "【歯車選択】"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label274.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label274.ForeColor = System.Drawing.Color.Yellow
        Me.Label274.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label274.Location = New System.Drawing.Point(10, 6)
        Me.Label274.Margin = New System.Windows.Forms.Padding(0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(79, 23)
        Me.Label274.TabIndex = 466
        Me.Label274.Text = "触線"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.Silver
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Controls.Add(Me.Label189)
        Me.Panel71.Controls.Add(Me.RadioButton61)
        Me.Panel71.Controls.Add(Me.RadioButton62)
        Me.Panel71.Enabled = False
        Me.Panel71.Location = New System.Drawing.Point(244, 660)
        Me.Panel71.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(107, 42)
        Me.Panel71.TabIndex = 479
        Me.Panel71.Visible = False
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label189.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label189.ForeColor = System.Drawing.Color.Olive
        Me.Label189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label189.Location = New System.Drawing.Point(4, -1)
        Me.Label189.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(102, 19)
        Me.Label189.TabIndex = 473
        Me.Label189.Text = "【図表示法】"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton61.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton61.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton61.Location = New System.Drawing.Point(57, 20)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton61.TabIndex = 471
        Me.RadioButton61.Text = "定図"
        Me.RadioButton61.UseVisualStyleBackColor = False
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton62.Checked = True
        Me.RadioButton62.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton62.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton62.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton62.TabIndex = 470
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.Text = "作図"
        Me.RadioButton62.UseVisualStyleBackColor = False
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Silver
        Me.Label187.Enabled = False
        Me.Label187.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(1, 0)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(132, 19)
        Me.Label187.TabIndex = 473
        Me.Label187.Text = "【歯車選択 】"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label187.Visible = False
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.Silver
        Me.Label186.Enabled = False
        Me.Label186.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label186.Location = New System.Drawing.Point(1, 2)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(132, 19)
        Me.Label186.TabIndex = 472
        Me.Label186.Text = "【図の種類 】"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label186.Visible = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Silver
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.RadioButton18)
        Me.Panel26.Controls.Add(Me.Label187)
        Me.Panel26.Controls.Add(Me.RadioButton17)
        Me.Panel26.Enabled = False
        Me.Panel26.Location = New System.Drawing.Point(696, 660)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(133, 72)
        Me.Panel26.TabIndex = 470
        Me.Panel26.Visible = False
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton18.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton18.Location = New System.Drawing.Point(11, 44)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(58, 16)
        Me.RadioButton18.TabIndex = 49
        Me.RadioButton18.Text = "歯車２"
        Me.RadioButton18.UseVisualStyleBackColor = False
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton17.Checked = True
        Me.RadioButton17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton17.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton17.Location = New System.Drawing.Point(11, 22)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(58, 16)
        Me.RadioButton17.TabIndex = 51
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "歯車１"
        Me.RadioButton17.UseVisualStyleBackColor = False
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.Silver
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel65.Controls.Add(Me.RadioButton44)
        Me.Panel65.Controls.Add(Me.RadioButton45)
        Me.Panel65.Controls.Add(Me.Label186)
        Me.Panel65.Enabled = False
        Me.Panel65.ForeColor = System.Drawing.Color.White
        Me.Panel65.Location = New System.Drawing.Point(557, 660)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(133, 69)
        Me.Panel65.TabIndex = 471
        Me.Panel65.Visible = False
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.BackColor = System.Drawing.Color.Silver
        Me.RadioButton44.Checked = True
        Me.RadioButton44.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RadioButton44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton44.Location = New System.Drawing.Point(12, 24)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(88, 16)
        Me.RadioButton44.TabIndex = 46
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "図面ａ 作図"
        Me.RadioButton44.UseVisualStyleBackColor = False
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.BackColor = System.Drawing.Color.Silver
        Me.RadioButton45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RadioButton45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton45.Location = New System.Drawing.Point(12, 46)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(57, 16)
        Me.RadioButton45.TabIndex = 45
        Me.RadioButton45.Text = "図面ｂ"
        Me.RadioButton45.UseVisualStyleBackColor = False
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Silver
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel55.Controls.Add(Me.TextBox29)
        Me.Panel55.Controls.Add(Me.Label130)
        Me.Panel55.Controls.Add(Me.Button10)
        Me.Panel55.Controls.Add(Me.TextBox83)
        Me.Panel55.Controls.Add(Me.Label100)
        Me.Panel55.Controls.Add(Me.Button1)
        Me.Panel55.Enabled = False
        Me.Panel55.Location = New System.Drawing.Point(6, 660)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(235, 83)
        Me.Panel55.TabIndex = 55
        Me.Panel55.Visible = False
        '
        'TextBox29
        '
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(74, 0)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(62, 19)
        Me.TextBox29.TabIndex = 429
        Me.TextBox29.Text = "20.2"
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label130.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Olive
        Me.Label130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label130.Location = New System.Drawing.Point(0, 0)
        Me.Label130.Margin = New System.Windows.Forms.Padding(0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(136, 19)
        Me.Label130.TabIndex = 428
        Me.Label130.Text = "元のねじれ角"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(-2, 19)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(122, 21)
        Me.Button10.TabIndex = 407
        Me.Button10.Text = "圧力角変更"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TextBox83
        '
        Me.TextBox83.Enabled = False
        Me.TextBox83.Location = New System.Drawing.Point(166, 62)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(62, 19)
        Me.TextBox83.TabIndex = 409
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label100.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Olive
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(1, 60)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(165, 19)
        Me.Label100.TabIndex = 411
        Me.Label100.Text = "確認用　歯直角圧力角の入力欄"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(-2, 40)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 21)
        Me.Button1.TabIndex = 408
        Me.Button1.Text = "圧力角を戻す"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Navy
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Yellow
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(882, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(134, 29)
        Me.Button6.TabIndex = 45
        Me.Button6.Text = "Back　ホームへ"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.BackColor = System.Drawing.Color.Silver
        Me.RadioButton48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RadioButton48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton48.Location = New System.Drawing.Point(3, 32)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton48.TabIndex = 46
        Me.RadioButton48.Text = "保存"
        Me.RadioButton48.UseVisualStyleBackColor = False
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.BackColor = System.Drawing.Color.Silver
        Me.RadioButton49.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RadioButton49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton49.Location = New System.Drawing.Point(3, 54)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(43, 16)
        Me.RadioButton49.TabIndex = 46
        Me.RadioButton49.Text = "開く"
        Me.RadioButton49.UseVisualStyleBackColor = False
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.Silver
        Me.TextBox112.Enabled = False
        Me.TextBox112.Location = New System.Drawing.Point(123, 19)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(62, 19)
        Me.TextBox112.TabIndex = 391
        Me.TextBox112.Visible = False
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label145.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Olive
        Me.Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label145.Location = New System.Drawing.Point(88, 9)
        Me.Label145.Margin = New System.Windows.Forms.Padding(0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(35, 38)
        Me.Label145.TabIndex = 397
        Me.Label145.Text = "TS2"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.BackColor = System.Drawing.Color.Silver
        Me.RadioButton53.Checked = True
        Me.RadioButton53.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RadioButton53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton53.Location = New System.Drawing.Point(3, 10)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(82, 16)
        Me.RadioButton53.TabIndex = 470
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "保存開く無"
        Me.RadioButton53.UseVisualStyleBackColor = False
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label146.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Olive
        Me.Label146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label146.Location = New System.Drawing.Point(88, 54)
        Me.Label146.Margin = New System.Windows.Forms.Padding(0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(35, 19)
        Me.Label146.TabIndex = 397
        Me.Label146.Text = "TS1"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.Silver
        Me.TextBox115.Enabled = False
        Me.TextBox115.Location = New System.Drawing.Point(123, 53)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(62, 19)
        Me.TextBox115.TabIndex = 391
        Me.TextBox115.Visible = False
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Silver
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel66.Controls.Add(Me.TextBox115)
        Me.Panel66.Controls.Add(Me.Label146)
        Me.Panel66.Controls.Add(Me.RadioButton53)
        Me.Panel66.Controls.Add(Me.Label145)
        Me.Panel66.Controls.Add(Me.TextBox112)
        Me.Panel66.Controls.Add(Me.RadioButton49)
        Me.Panel66.Controls.Add(Me.RadioButton48)
        Me.Panel66.Enabled = False
        Me.Panel66.ForeColor = System.Drawing.Color.White
        Me.Panel66.Location = New System.Drawing.Point(354, 660)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(197, 84)
        Me.Panel66.TabIndex = 474
        Me.Panel66.Visible = False
        '
        'HomeDetailSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1123, 746)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel66)
        Me.Controls.Add(Me.Panel65)
        Me.Controls.Add(Me.Panel71)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel55)
        Me.Name = "HomeDetailSettingsForm"
        Me.Text = "解析詳細設定Ⅰ"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.Panel152.ResumeLayout(False)
        Me.Panel153.ResumeLayout(False)
        Me.Panel124.ResumeLayout(False)
        Me.Panel93.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel161.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel97.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel98.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.Panel95.ResumeLayout(False)
        Me.Panel72.ResumeLayout(False)
        Me.Panel87.ResumeLayout(False)
        Me.Panel87.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel96.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.Panel100.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel101.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.Panel61.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel99.ResumeLayout(False)
        Me.Panel99.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel94.ResumeLayout(False)
        Me.Panel94.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel102.ResumeLayout(False)
        Me.Panel103.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.Panel137.ResumeLayout(False)
        Me.Panel138.ResumeLayout(False)
        Me.Panel140.ResumeLayout(False)
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel139.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel104.ResumeLayout(False)
        Me.Panel105.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.Panel89.ResumeLayout(False)
        Me.Panel92.ResumeLayout(False)
        Me.Panel90.ResumeLayout(False)
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel125.ResumeLayout(False)
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel79.ResumeLayout(False)
        Me.Panel80.ResumeLayout(False)
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel81.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.Panel82.ResumeLayout(False)
        Me.Panel83.ResumeLayout(False)
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel84.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.Panel154.ResumeLayout(False)
        Me.Panel155.ResumeLayout(False)
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel145.ResumeLayout(False)
        Me.Panel85.ResumeLayout(False)
        Me.Panel163.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.Panel106.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel54.ResumeLayout(False)
        Me.Panel86.ResumeLayout(False)
        Me.Panel86.PerformLayout()
        Me.Panel107.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.Panel108.ResumeLayout(False)
        Me.Panel91.ResumeLayout(False)
        Me.Panel147.ResumeLayout(False)
        Me.Panel146.ResumeLayout(False)
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel127.ResumeLayout(False)
        Me.Panel126.ResumeLayout(False)
        Me.Panel110.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.Panel142.ResumeLayout(False)
        Me.Panel143.ResumeLayout(False)
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel159.ResumeLayout(False)
        Me.Panel160.ResumeLayout(False)
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        Me.Panel88.ResumeLayout(False)
        Me.Panel88.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel150.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel109.ResumeLayout(False)
        Me.Panel111.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel112.ResumeLayout(False)
        Me.Panel113.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.Panel157.ResumeLayout(False)
        Me.Panel158.ResumeLayout(False)
        Me.Panel77.ResumeLayout(False)
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel164.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel76.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel114.ResumeLayout(False)
        Me.Panel115.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.Panel74.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel75.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel116.ResumeLayout(False)
        Me.Panel117.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.Panel123.ResumeLayout(False)
        Me.Panel78.ResumeLayout(False)
        Me.Panel151.ResumeLayout(False)
        Me.Panel149.ResumeLayout(False)
        Me.Panel148.ResumeLayout(False)
        Me.Panel122.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel118.ResumeLayout(False)
        Me.Panel119.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel120.ResumeLayout(False)
        Me.Panel121.ResumeLayout(False)
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
