Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.Label252.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Black
        Me.Label252.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label252.Location = New System.Drawing.Point(21, 212)
        Me.Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(87, 15)
        Me.Label252.TabIndex = 127
        Me.Label252.Text = "mx"
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label253.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label253.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.Black
        Me.Label253.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label253.Location = New System.Drawing.Point(21, 192)
        Me.Label253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(87, 19)
        Me.Label253.TabIndex = 126
        Me.Label253.Text = "pkrQ"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(40, 77)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton2.TabIndex = 125
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "基本諸元確定"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.Navy
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label272.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label272.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.White
        Me.Label272.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label272.Location = New System.Drawing.Point(14, 106)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(151, 21)
        Me.Label272.TabIndex = 124
        Me.Label272.Text = "pkrQの数値解　歯車１"
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label273.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label273.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.Black
        Me.Label273.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label273.Location = New System.Drawing.Point(23, 150)
        Me.Label273.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(87, 15)
        Me.Label273.TabIndex = 121
        Me.Label273.Text = "mx"
        '
        'TextBox124
        '
        Me.TextBox124.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox124.Location = New System.Drawing.Point(110, 130)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(53, 19)
        Me.TextBox124.TabIndex = 122
        Me.TextBox124.Text = "20"
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label274.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label274.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label274.ForeColor = System.Drawing.Color.Black
        Me.Label274.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label274.Location = New System.Drawing.Point(23, 130)
        Me.Label274.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(87, 19)
        Me.Label274.TabIndex = 120
        Me.Label274.Text = "pkrQ"
        '
        'TextBox125
        '
        Me.TextBox125.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox125.Location = New System.Drawing.Point(110, 146)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(53, 19)
        Me.TextBox125.TabIndex = 123
        Me.TextBox125.Text = "20"
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel51.Controls.Add(Me.Label275)
        Me.Panel51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel51.Location = New System.Drawing.Point(0, 3)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(163, 28)
        Me.Panel51.TabIndex = 119
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label275.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label275.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Black
        Me.Label275.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label275.Location = New System.Drawing.Point(4, 3)
        Me.Label275.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(151, 21)
        Me.Label275.TabIndex = 117
        Me.Label275.Text = "pkrQの数値解"
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Navy
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label276.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label276.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.White
        Me.Label276.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label276.Location = New System.Drawing.Point(14, 44)
        Me.Label276.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(151, 21)
        Me.Label276.TabIndex = 118
        Me.Label276.Text = "基本諸元確定"
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Gray
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel48.Controls.Add(Me.Label257)
        Me.Panel48.Controls.Add(Me.Label258)
        Me.Panel48.Controls.Add(Me.TextBox111)
        Me.Panel48.Controls.Add(Me.Label259)
        Me.Panel48.Controls.Add(Me.TextBox112)
        Me.Panel48.Controls.Add(Me.Label220)
        Me.Panel48.Controls.Add(Me.TextBox84)
        Me.Panel48.Controls.Add(Me.Label221)
        Me.Panel48.Controls.Add(Me.TextBox85)
        Me.Panel48.Controls.Add(Me.Label222)
        Me.Panel48.Controls.Add(Me.TextBox86)
        Me.Panel48.Controls.Add(Me.Label223)
        Me.Panel48.Controls.Add(Me.Label224)
        Me.Panel48.Controls.Add(Me.TextBox89)
        Me.Panel48.Controls.Add(Me.Label225)
        Me.Panel48.Controls.Add(Me.TextBox90)
        Me.Panel48.Controls.Add(Me.Label226)
        Me.Panel48.Controls.Add(Me.TextBox91)
        Me.Panel48.Controls.Add(Me.Label227)
        Me.Panel48.Controls.Add(Me.TextBox92)
        Me.Panel48.Controls.Add(Me.Label228)
        Me.Panel48.Controls.Add(Me.TextBox93)
        Me.Panel48.Controls.Add(Me.Label232)
        Me.Panel48.Controls.Add(Me.TextBox94)
        Me.Panel48.Controls.Add(Me.Label233)
        Me.Panel48.Controls.Add(Me.TextBox95)
        Me.Panel48.Controls.Add(Me.Label234)
        Me.Panel48.Controls.Add(Me.TextBox96)
        Me.Panel48.Controls.Add(Me.Label235)
        Me.Panel48.Controls.Add(Me.Label236)
        Me.Panel48.Controls.Add(Me.TextBox97)
        Me.Panel48.Controls.Add(Me.Label237)
        Me.Panel48.Controls.Add(Me.TextBox98)
        Me.Panel48.Controls.Add(Me.Label238)
        Me.Panel48.Controls.Add(Me.Label239)
        Me.Panel48.Controls.Add(Me.TextBox99)
        Me.Panel48.Controls.Add(Me.Label240)
        Me.Panel48.Controls.Add(Me.TextBox100)
        Me.Panel48.Controls.Add(Me.Label241)
        Me.Panel48.Controls.Add(Me.Label242)
        Me.Panel48.Controls.Add(Me.TextBox101)
        Me.Panel48.Controls.Add(Me.Label243)
        Me.Panel48.Controls.Add(Me.TextBox102)
        Me.Panel48.Controls.Add(Me.Label244)
        Me.Panel48.Controls.Add(Me.Label245)
        Me.Panel48.Controls.Add(Me.TextBox103)
        Me.Panel48.Controls.Add(Me.Label246)
        Me.Panel48.Controls.Add(Me.TextBox104)
        Me.Panel48.Controls.Add(Me.Panel49)
        Me.Panel48.Controls.Add(Me.Label248)
        Me.Panel48.Controls.Add(Me.Label249)
        Me.Panel48.Controls.Add(Me.TextBox105)
        Me.Panel48.Controls.Add(Me.Label250)
        Me.Panel48.Controls.Add(Me.TextBox106)
        Me.Panel48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel48.Enabled = False
        Me.Panel48.ForeColor = System.Drawing.Color.White
        Me.Panel48.Location = New System.Drawing.Point(365, 275)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(341, 335)
        Me.Panel48.TabIndex = 116
        Me.Panel48.Visible = False
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Navy
        Me.Label257.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label257.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label257.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.White
        Me.Label257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label257.Location = New System.Drawing.Point(14, 88)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(151, 21)
        Me.Label257.TabIndex = 403
        Me.Label257.Text = "変数V基礎の範囲"
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label258.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label258.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.Black
        Me.Label258.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label258.Location = New System.Drawing.Point(23, 128)
        Me.Label258.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(87, 15)
        Me.Label258.TabIndex = 400
        Me.Label258.Text = "V1H2基礎"
        '
        'TextBox111
        '
        Me.TextBox111.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox111.Location = New System.Drawing.Point(110, 108)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(53, 19)
        Me.TextBox111.TabIndex = 401
        Me.TextBox111.Text = "20"
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label259.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label259.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.Black
        Me.Label259.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label259.Location = New System.Drawing.Point(23, 108)
        Me.Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(87, 19)
        Me.Label259.TabIndex = 399
        Me.Label259.Text = "V1H1基礎"
        '
        'TextBox112
        '
        Me.TextBox112.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox112.Location = New System.Drawing.Point(110, 124)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(53, 19)
        Me.TextBox112.TabIndex = 402
        Me.TextBox112.Text = "20"
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label220.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label220.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label220.Location = New System.Drawing.Point(187, 289)
        Me.Label220.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(87, 15)
        Me.Label220.TabIndex = 163
        Me.Label220.Text = "rG◇基礎円筒半径"
        '
        'TextBox84
        '
        Me.TextBox84.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox84.Location = New System.Drawing.Point(274, 269)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(53, 19)
        Me.TextBox84.TabIndex = 164
        Me.TextBox84.Text = "20"
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label221.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label221.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label221.Location = New System.Drawing.Point(187, 272)
        Me.Label221.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(87, 16)
        Me.Label221.TabIndex = 162
        Me.Label221.Text = "B1P ◇ピッチ歯幅"
        '
        'TextBox85
        '
        Me.TextBox85.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox85.Location = New System.Drawing.Point(274, 285)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(53, 19)
        Me.TextBox85.TabIndex = 165
        Me.TextBox85.Text = "20"
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label222.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label222.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label222.Location = New System.Drawing.Point(187, 254)
        Me.Label222.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(87, 15)
        Me.Label222.TabIndex = 160
        Me.Label222.Text = "B1Q ◇会線歯幅"
        '
        'TextBox86
        '
        Me.TextBox86.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox86.Location = New System.Drawing.Point(274, 250)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(53, 19)
        Me.TextBox86.TabIndex = 161
        Me.TextBox86.Text = "20"
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.Navy
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label223.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label223.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.White
        Me.Label223.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label223.Location = New System.Drawing.Point(178, 192)
        Me.Label223.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(151, 21)
        Me.Label223.TabIndex = 159
        Me.Label223.Text = "かみ合い"
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label224.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label224.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label224.Location = New System.Drawing.Point(187, 236)
        Me.Label224.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(87, 15)
        Me.Label224.TabIndex = 156
        Me.Label224.Text = "km線 ◇かみ合い率/線接触の場合"
        '
        'TextBox89
        '
        Me.TextBox89.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox89.Location = New System.Drawing.Point(274, 216)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(53, 19)
        Me.TextBox89.TabIndex = 157
        Me.TextBox89.Text = "20"
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label225.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label225.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label225.Location = New System.Drawing.Point(187, 216)
        Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(87, 19)
        Me.Label225.TabIndex = 155
        Me.Label225.Text = "km線◇かみ合い率/線接触の場合"
        '
        'TextBox90
        '
        Me.TextBox90.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox90.Location = New System.Drawing.Point(274, 232)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(53, 19)
        Me.TextBox90.TabIndex = 158
        Me.TextBox90.Text = "20"
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label226.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label226.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label226.Location = New System.Drawing.Point(187, 167)
        Me.Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(87, 15)
        Me.Label226.TabIndex = 151
        Me.Label226.Text = "V2H1f◇歯底ツルマキ線"
        '
        'TextBox91
        '
        Me.TextBox91.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox91.Location = New System.Drawing.Point(274, 147)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(53, 19)
        Me.TextBox91.TabIndex = 152
        Me.TextBox91.Text = "20"
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label227.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label227.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label227.Location = New System.Drawing.Point(187, 150)
        Me.Label227.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(87, 16)
        Me.Label227.TabIndex = 150
        Me.Label227.Text = "V1H1f ◇歯底ツルマキ線"
        '
        'TextBox92
        '
        Me.TextBox92.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox92.Location = New System.Drawing.Point(274, 163)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(53, 19)
        Me.TextBox92.TabIndex = 153
        Me.TextBox92.Text = "20"
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label228.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label228.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.Black
        Me.Label228.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label228.Location = New System.Drawing.Point(187, 132)
        Me.Label228.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(87, 15)
        Me.Label228.TabIndex = 146
        Me.Label228.Text = "V2H1k◇歯先ツルマキ線"
        '
        'TextBox93
        '
        Me.TextBox93.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox93.Location = New System.Drawing.Point(274, 112)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(53, 19)
        Me.TextBox93.TabIndex = 147
        Me.TextBox93.Text = "20"
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label232.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label232.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label232.Location = New System.Drawing.Point(187, 115)
        Me.Label232.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(87, 16)
        Me.Label232.TabIndex = 145
        Me.Label232.Text = "V1H1k◇歯先ツルマキ線"
        '
        'TextBox94
        '
        Me.TextBox94.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox94.Location = New System.Drawing.Point(274, 128)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(53, 19)
        Me.TextBox94.TabIndex = 148
        Me.TextBox94.Text = "20"
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label233.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label233.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.Black
        Me.Label233.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label233.Location = New System.Drawing.Point(187, 97)
        Me.Label233.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(87, 15)
        Me.Label233.TabIndex = 141
        Me.Label233.Text = "V2H1U"
        '
        'TextBox95
        '
        Me.TextBox95.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox95.Location = New System.Drawing.Point(274, 77)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(53, 19)
        Me.TextBox95.TabIndex = 142
        Me.TextBox95.Text = "20"
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label234.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label234.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.Black
        Me.Label234.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label234.Location = New System.Drawing.Point(187, 80)
        Me.Label234.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(87, 16)
        Me.Label234.TabIndex = 140
        Me.Label234.Text = "V1H1U"
        '
        'TextBox96
        '
        Me.TextBox96.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox96.Location = New System.Drawing.Point(274, 93)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(53, 19)
        Me.TextBox96.TabIndex = 143
        Me.TextBox96.Text = "20"
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.Navy
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label235.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label235.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.White
        Me.Label235.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label235.Location = New System.Drawing.Point(178, 8)
        Me.Label235.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(151, 31)
        Me.Label235.TabIndex = 139
        Me.Label235.Text = "[変数 Vの範囲　歯面１用　]　追加　外形"
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label236.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label236.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label236.Location = New System.Drawing.Point(187, 62)
        Me.Label236.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(87, 15)
        Me.Label236.TabIndex = 136
        Me.Label236.Text = "V2H1D"
        '
        'TextBox97
        '
        Me.TextBox97.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox97.Location = New System.Drawing.Point(274, 42)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(53, 19)
        Me.TextBox97.TabIndex = 137
        Me.TextBox97.Text = "20"
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label237.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label237.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.Black
        Me.Label237.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label237.Location = New System.Drawing.Point(187, 42)
        Me.Label237.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(87, 19)
        Me.Label237.TabIndex = 135
        Me.Label237.Text = "V1H1D"
        '
        'TextBox98
        '
        Me.TextBox98.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox98.Location = New System.Drawing.Point(274, 58)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(53, 19)
        Me.TextBox98.TabIndex = 138
        Me.TextBox98.Text = "20"
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.Navy
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label238.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label238.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.White
        Me.Label238.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label238.Location = New System.Drawing.Point(14, 263)
        Me.Label238.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(151, 30)
        Me.Label238.TabIndex = 134
        Me.Label238.Text = " [変数 Uの範囲]　追加　ツルマキ線集合面"
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label239.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label239.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.Black
        Me.Label239.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label239.Location = New System.Drawing.Point(23, 316)
        Me.Label239.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(87, 15)
        Me.Label239.TabIndex = 131
        Me.Label239.Text = "U2Z"
        '
        'TextBox99
        '
        Me.TextBox99.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox99.Location = New System.Drawing.Point(112, 296)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(53, 19)
        Me.TextBox99.TabIndex = 132
        Me.TextBox99.Text = "20"
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label240.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label240.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label240.Location = New System.Drawing.Point(23, 296)
        Me.Label240.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(87, 19)
        Me.Label240.TabIndex = 130
        Me.Label240.Text = "U1Z"
        '
        'TextBox100
        '
        Me.TextBox100.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox100.Location = New System.Drawing.Point(112, 312)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(53, 19)
        Me.TextBox100.TabIndex = 133
        Me.TextBox100.Text = "20"
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.Navy
        Me.Label241.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label241.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label241.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.White
        Me.Label241.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label241.Location = New System.Drawing.Point(14, 204)
        Me.Label241.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(151, 21)
        Me.Label241.TabIndex = 129
        Me.Label241.Text = "変数B1S1の範囲"
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label242.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label242.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Black
        Me.Label242.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label242.Location = New System.Drawing.Point(23, 248)
        Me.Label242.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(87, 15)
        Me.Label242.TabIndex = 126
        Me.Label242.Text = "B1S2"
        '
        'TextBox101
        '
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox101.Location = New System.Drawing.Point(110, 228)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(53, 19)
        Me.TextBox101.TabIndex = 127
        Me.TextBox101.Text = "20"
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label243.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label243.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.Black
        Me.Label243.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label243.Location = New System.Drawing.Point(23, 228)
        Me.Label243.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(87, 19)
        Me.Label243.TabIndex = 125
        Me.Label243.Text = "B1S1"
        '
        'TextBox102
        '
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox102.Location = New System.Drawing.Point(110, 244)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(53, 19)
        Me.TextBox102.TabIndex = 128
        Me.TextBox102.Text = "20"
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.Navy
        Me.Label244.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label244.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label244.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.White
        Me.Label244.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label244.Location = New System.Drawing.Point(12, 145)
        Me.Label244.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(151, 21)
        Me.Label244.TabIndex = 124
        Me.Label244.Text = " 変数 Vの範囲　歯面１用"
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label245.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label245.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Black
        Me.Label245.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label245.Location = New System.Drawing.Point(21, 189)
        Me.Label245.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(87, 15)
        Me.Label245.TabIndex = 121
        Me.Label245.Text = "V2H1"
        '
        'TextBox103
        '
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox103.Location = New System.Drawing.Point(108, 169)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(53, 19)
        Me.TextBox103.TabIndex = 122
        Me.TextBox103.Text = "20"
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label246.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label246.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label246.Location = New System.Drawing.Point(21, 169)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(87, 19)
        Me.Label246.TabIndex = 120
        Me.Label246.Text = "V1H1"
        '
        'TextBox104
        '
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox104.Location = New System.Drawing.Point(108, 185)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(53, 19)
        Me.TextBox104.TabIndex = 123
        Me.TextBox104.Text = "20"
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel49.Controls.Add(Me.Label247)
        Me.Panel49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel49.Location = New System.Drawing.Point(0, 3)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(163, 28)
        Me.Panel49.TabIndex = 119
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label247.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label247.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.Black
        Me.Label247.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label247.Location = New System.Drawing.Point(4, 3)
        Me.Label247.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(151, 21)
        Me.Label247.TabIndex = 117
        Me.Label247.Text = "変数範囲データＢ"
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.Navy
        Me.Label248.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label248.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label248.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.White
        Me.Label248.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label248.Location = New System.Drawing.Point(14, 29)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(151, 21)
        Me.Label248.TabIndex = 118
        Me.Label248.Text = "変数 Uの範囲"
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label249.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label249.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Black
        Me.Label249.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label249.Location = New System.Drawing.Point(23, 73)
        Me.Label249.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(87, 15)
        Me.Label249.TabIndex = 73
        Me.Label249.Text = "U1"
        '
        'TextBox105
        '
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox105.Location = New System.Drawing.Point(110, 53)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(53, 19)
        Me.TextBox105.TabIndex = 77
        Me.TextBox105.Text = "20"
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label250.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label250.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.ForeColor = System.Drawing.Color.Black
        Me.Label250.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label250.Location = New System.Drawing.Point(23, 53)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(87, 19)
        Me.Label250.TabIndex = 72
        Me.Label250.Text = "U1"
        '
        'TextBox106
        '
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox106.Location = New System.Drawing.Point(110, 69)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(53, 19)
        Me.TextBox106.TabIndex = 78
        Me.TextBox106.Text = "20"
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Gray
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel46.Controls.Add(Me.Label421)
        Me.Panel46.Controls.Add(Me.TextBox133)
        Me.Panel46.Controls.Add(Me.Label254)
        Me.Panel46.Controls.Add(Me.Label255)
        Me.Panel46.Controls.Add(Me.TextBox109)
        Me.Panel46.Controls.Add(Me.Label256)
        Me.Panel46.Controls.Add(Me.TextBox110)
        Me.Panel46.Controls.Add(Me.TextBox75)
        Me.Panel46.Controls.Add(Me.Label208)
        Me.Panel46.Controls.Add(Me.TextBox81)
        Me.Panel46.Controls.Add(Me.Label211)
        Me.Panel46.Controls.Add(Me.TextBox82)
        Me.Panel46.Controls.Add(Me.Label214)
        Me.Panel46.Controls.Add(Me.TextBox83)
        Me.Panel46.Controls.Add(Me.Label229)
        Me.Panel46.Controls.Add(Me.Label230)
        Me.Panel46.Controls.Add(Me.TextBox87)
        Me.Panel46.Controls.Add(Me.Label231)
        Me.Panel46.Controls.Add(Me.TextBox88)
        Me.Panel46.Controls.Add(Me.Label209)
        Me.Panel46.Controls.Add(Me.TextBox73)
        Me.Panel46.Controls.Add(Me.Label210)
        Me.Panel46.Controls.Add(Me.TextBox74)
        Me.Panel46.Controls.Add(Me.Label212)
        Me.Panel46.Controls.Add(Me.Label213)
        Me.Panel46.Controls.Add(Me.TextBox76)
        Me.Panel46.Controls.Add(Me.Label215)
        Me.Panel46.Controls.Add(Me.TextBox77)
        Me.Panel46.Controls.Add(Me.Label216)
        Me.Panel46.Controls.Add(Me.TextBox78)
        Me.Panel46.Controls.Add(Me.Label217)
        Me.Panel46.Controls.Add(Me.Label218)
        Me.Panel46.Controls.Add(Me.TextBox79)
        Me.Panel46.Controls.Add(Me.Label219)
        Me.Panel46.Controls.Add(Me.TextBox80)
        Me.Panel46.Controls.Add(Me.Label205)
        Me.Panel46.Controls.Add(Me.Label206)
        Me.Panel46.Controls.Add(Me.TextBox71)
        Me.Panel46.Controls.Add(Me.Label207)
        Me.Panel46.Controls.Add(Me.TextBox72)
        Me.Panel46.Controls.Add(Me.Label201)
        Me.Panel46.Controls.Add(Me.Label203)
        Me.Panel46.Controls.Add(Me.TextBox68)
        Me.Panel46.Controls.Add(Me.Label204)
        Me.Panel46.Controls.Add(Me.TextBox70)
        Me.Panel46.Controls.Add(Me.Label197)
        Me.Panel46.Controls.Add(Me.Label198)
        Me.Panel46.Controls.Add(Me.TextBox65)
        Me.Panel46.Controls.Add(Me.Label199)
        Me.Panel46.Controls.Add(Me.TextBox66)
        Me.Panel46.Controls.Add(Me.Panel47)
        Me.Panel46.Controls.Add(Me.Label196)
        Me.Panel46.Controls.Add(Me.Label200)
        Me.Panel46.Controls.Add(Me.TextBox67)
        Me.Panel46.Controls.Add(Me.Label202)
        Me.Panel46.Controls.Add(Me.TextBox69)
        Me.Panel46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel46.Enabled = False
        Me.Panel46.ForeColor = System.Drawing.Color.White
        Me.Panel46.Location = New System.Drawing.Point(9, 269)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(341, 347)
        Me.Panel46.TabIndex = 115
        Me.Panel46.Visible = False
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label421.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label421.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label421.ForeColor = System.Drawing.Color.Black
        Me.Label421.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label421.Location = New System.Drawing.Point(187, 255)
        Me.Label421.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(87, 15)
        Me.Label421.TabIndex = 399
        Me.Label421.Text = "km線 ◇かみ合い率/線接触の場合かみ合い率/【正面かみあい率　】"
        '
        'TextBox133
        '
        Me.TextBox133.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox133.Location = New System.Drawing.Point(274, 252)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(53, 19)
        Me.TextBox133.TabIndex = 400
        Me.TextBox133.Text = "20"
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Navy
        Me.Label254.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label254.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label254.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.White
        Me.Label254.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label254.Location = New System.Drawing.Point(12, 88)
        Me.Label254.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(151, 21)
        Me.Label254.TabIndex = 398
        Me.Label254.Text = "変数V基礎の範囲"
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label255.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label255.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Black
        Me.Label255.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label255.Location = New System.Drawing.Point(21, 132)
        Me.Label255.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(87, 15)
        Me.Label255.TabIndex = 395
        Me.Label255.Text = "V1H2基礎"
        '
        'TextBox109
        '
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox109.Location = New System.Drawing.Point(108, 112)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(53, 19)
        Me.TextBox109.TabIndex = 396
        Me.TextBox109.Text = "20"
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label256.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label256.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Black
        Me.Label256.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label256.Location = New System.Drawing.Point(21, 112)
    End Sub

End Class
