Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Label482
        '
        Me.Label482.Size = New System.Drawing.Size(466, 20)
        Me.Label482.TabIndex = 603
        Me.Label482.Text = "★歯車がスムーズに回転し，騒音を低減するには最適なバックラッシュが必要です．"
        '
        'Label485
        '
        Me.Label485.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label485.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label485.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label485.ForeColor = System.Drawing.Color.Yellow
        Me.Label485.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label485.Location = New System.Drawing.Point(19, 9)
        Me.Label485.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(191, 27)
        Me.Label485.TabIndex = 6
        Me.Label485.Text = "バックラッシュ"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel11)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(998, 628)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "②"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.AllowDrop = True
        Me.Panel11.AutoScroll = True
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Label470)
        Me.Panel11.Controls.Add(Me.Panel31)
        Me.Panel11.Controls.Add(Me.Panel32)
        Me.Panel11.Controls.Add(Me.Panel54)
        Me.Panel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel11.ForeColor = System.Drawing.Color.White
        Me.Panel11.Location = New System.Drawing.Point(1, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1001, 632)
        Me.Panel11.TabIndex = 106
        Me.Panel11.TabStop = True
        '
        'Label470
        '
        Me.Label470.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label470.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label470.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label470.ForeColor = System.Drawing.Color.Black
        Me.Label470.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label470.Location = New System.Drawing.Point(260, 107)
        Me.Label470.Margin = New System.Windows.Forms.Padding(0)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(353, 10)
        Me.Label470.TabIndex = 620
        Me.Label470.Text = "※バックラッシュの単位はmm，角度バックラッシュの単位はラジアンです．"
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label334)
        Me.Panel31.Controls.Add(Me.Label501)
        Me.Panel31.Controls.Add(Me.Label324)
        Me.Panel31.Controls.Add(Me.Panel65)
        Me.Panel31.Controls.Add(Me.Panel84)
        Me.Panel31.Controls.Add(Me.Label498)
        Me.Panel31.Controls.Add(Me.Panel68)
        Me.Panel31.Controls.Add(Me.Label444)
        Me.Panel31.Controls.Add(Me.Label372)
        Me.Panel31.Controls.Add(Me.Label343)
        Me.Panel31.Controls.Add(Me.Label346)
        Me.Panel31.Controls.Add(Me.Label53)
        Me.Panel31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel31.ForeColor = System.Drawing.Color.White
        Me.Panel31.Location = New System.Drawing.Point(26, 376)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(915, 250)
        Me.Panel31.TabIndex = 117
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label334.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label334.ForeColor = System.Drawing.Color.Navy
        Me.Label334.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label334.Location = New System.Drawing.Point(50, 33)
        Me.Label334.Margin = New System.Windows.Forms.Padding(0)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(186, 19)
        Me.Label334.TabIndex = 655
        Me.Label334.Text = "■歯車軸の周りの回転角表示"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label501
        '
        Me.Label501.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label501.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label501.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!)
        Me.Label501.ForeColor = System.Drawing.Color.Black
        Me.Label501.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label501.Location = New System.Drawing.Point(637, 104)
        Me.Label501.Margin = New System.Windows.Forms.Padding(0)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(39, 30)
        Me.Label501.TabIndex = 658
        Me.Label501.Text = "⇒"
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label324.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label324.ForeColor = System.Drawing.Color.Navy
        Me.Label324.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label324.Location = New System.Drawing.Point(692, 33)
        Me.Label324.Margin = New System.Windows.Forms.Padding(0)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(211, 19)
        Me.Label324.TabIndex = 656
        Me.Label324.Text = "■歯直角面（設計基準面）上表示"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel65.Controls.Add(Me.Label500)
        Me.Panel65.Controls.Add(Me.TextBox114)
        Me.Panel65.Location = New System.Drawing.Point(53, 58)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(182, 172)
        Me.Panel65.TabIndex = 611
        '
        'Label500
        '
        Me.Label500.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label500.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label500.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label500.ForeColor = System.Drawing.Color.Black
        Me.Label500.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label500.Location = New System.Drawing.Point(3, 13)
        Me.Label500.Margin = New System.Windows.Forms.Padding(0)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(146, 19)
        Me.Label500.TabIndex = 132
        Me.Label500.Text = "　角度バックラッシュの合計"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox114.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox114.Enabled = False
        Me.TextBox114.Location = New System.Drawing.Point(26, 44)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(62, 19)
        Me.TextBox114.TabIndex = 91
        Me.TextBox114.Text = "0.008"
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel84.Controls.Add(Me.Label499)
        Me.Panel84.Controls.Add(Me.TextBox151)
        Me.Panel84.Location = New System.Drawing.Point(694, 58)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(209, 172)
        Me.Panel84.TabIndex = 657
        '
        'Label499
        '
        Me.Label499.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label499.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label499.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label499.ForeColor = System.Drawing.Color.Black
        Me.Label499.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label499.Location = New System.Drawing.Point(13, 18)
        Me.Label499.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(174, 19)
        Me.Label499.TabIndex = 603
        Me.Label499.Text = "ピッチ線上バックラッシュの合計"
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox151.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox151.Enabled = False
        Me.TextBox151.Location = New System.Drawing.Point(48, 50)
        Me.TextBox151.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(62, 19)
        Me.TextBox151.TabIndex = 91
        Me.TextBox151.Text = "0.106"
        '
        'Label498
        '
        Me.Label498.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label498.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label498.ForeColor = System.Drawing.Color.Navy
        Me.Label498.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label498.Location = New System.Drawing.Point(323, 33)
        Me.Label498.Margin = New System.Windows.Forms.Padding(0)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(211, 19)
        Me.Label498.TabIndex = 655
        Me.Label498.Text = "■軸直角面上表示"
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel68.Controls.Add(Me.Label375)
        Me.Panel68.Controls.Add(Me.Label400)
        Me.Panel68.Controls.Add(Me.Label374)
        Me.Panel68.Controls.Add(Me.TextBox35)
        Me.Panel68.Controls.Add(Me.TextBox117)
        Me.Panel68.Controls.Add(Me.TextBox116)
        Me.Panel68.Controls.Add(Me.TextBox115)
        Me.Panel68.Controls.Add(Me.Label341)
        Me.Panel68.Controls.Add(Me.Label331)
        Me.Panel68.Controls.Add(Me.Label332)
        Me.Panel68.Controls.Add(Me.Label333)
        Me.Panel68.Location = New System.Drawing.Point(325, 58)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(291, 172)
        Me.Panel68.TabIndex = 612
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label375.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label375.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.Black
        Me.Label375.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label375.Location = New System.Drawing.Point(29, 37)
        Me.Label375.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(252, 26)
        Me.Label375.TabIndex = 616
        Me.Label375.Text = "＝ピッチ円上バックラッシュ（円周方向バックラッシ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "＝歯形法線１上バックラッシュ/cos(αt)"
        '
        'Label400
        '
        Me.Label400.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label400.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label400.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400.ForeColor = System.Drawing.Color.Black
        Me.Label400.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label400.Location = New System.Drawing.Point(32, 123)
        Me.Label400.Margin = New System.Windows.Forms.Padding(0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(258, 24)
        Me.Label400.TabIndex = 622
        Me.Label400.Text = "※基礎線１はピツチ線に平行で基礎円1に接する線．"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label374.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label374.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label374.Location = New System.Drawing.Point(32, 147)
        Me.Label374.Margin = New System.Windows.Forms.Padding(0)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(181, 10)
        Me.Label374.TabIndex = 618
        Me.Label374.Text = "※下３種類のバックラッシュは同じ値"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox35.Enabled = False
        Me.TextBox35.Location = New System.Drawing.Point(219, 18)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(62, 19)
        Me.TextBox35.TabIndex = 615
        Me.TextBox35.Text = "0.113"
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox117.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox117.Enabled = False
        Me.TextBox117.Location = New System.Drawing.Point(219, 104)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(62, 19)
        Me.TextBox117.TabIndex = 601
        Me.TextBox117.Text = "0.106"
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox116.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox116.Enabled = False
        Me.TextBox116.Location = New System.Drawing.Point(219, 85)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(62, 19)
        Me.TextBox116.TabIndex = 600
        Me.TextBox116.Text = "0.106"
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox115.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox115.Enabled = False
        Me.TextBox115.Location = New System.Drawing.Point(219, 66)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(62, 19)
        Me.TextBox115.TabIndex = 599
        Me.TextBox115.Text = "0.106"
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label341.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label341.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label341.ForeColor = System.Drawing.Color.Black
        Me.Label341.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label341.Location = New System.Drawing.Point(15, 18)
        Me.Label341.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(178, 19)
        Me.Label341.TabIndex = 602
        Me.Label341.Text = "ピッチ線上バックラッシュ"
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label331.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label331.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label331.ForeColor = System.Drawing.Color.Black
        Me.Label331.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label331.Location = New System.Drawing.Point(15, 71)
        Me.Label331.Margin = New System.Windows.Forms.Padding(0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(165, 14)
        Me.Label331.TabIndex = 596
        Me.Label331.Text = "歯形法線上バックラッシュ"
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label332.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label332.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label332.ForeColor = System.Drawing.Color.Black
        Me.Label332.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label332.Location = New System.Drawing.Point(15, 90)
        Me.Label332.Margin = New System.Windows.Forms.Padding(0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(165, 14)
        Me.Label332.TabIndex = 597
        Me.Label332.Text = "基礎円１上バックラッシュ"
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label333.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label333.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label333.ForeColor = System.Drawing.Color.Black
        Me.Label333.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label333.Location = New System.Drawing.Point(15, 108)
        Me.Label333.Margin = New System.Windows.Forms.Padding(0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(143, 16)
        Me.Label333.TabIndex = 598
        Me.Label333.Text = "基礎線１上バックラッシュ"
        '
        'Label444
        '
        Me.Label444.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label444.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label444.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.Black
        Me.Label444.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label444.Location = New System.Drawing.Point(251, 89)
        Me.Label444.Margin = New System.Windows.Forms.Padding(0)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(24, 10)
        Me.Label444.TabIndex = 654
        Me.Label444.Text = "rad"
        '
        'Label372
        '
        Me.Label372.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label372.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label372.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label372.Location = New System.Drawing.Point(291, 89)
        Me.Label372.Margin = New System.Windows.Forms.Padding(0)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(24, 10)
        Me.Label372.TabIndex = 646
        Me.Label372.Text = "mm"
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label343.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label343.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!)
        Me.Label343.ForeColor = System.Drawing.Color.Black
        Me.Label343.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label343.Location = New System.Drawing.Point(257, 142)
        Me.Label343.Margin = New System.Windows.Forms.Padding(0)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(53, 20)
        Me.Label343.TabIndex = 617
        Me.Label343.Text = "変換"
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label346.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label346.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!)
        Me.Label346.ForeColor = System.Drawing.Color.Black
        Me.Label346.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label346.Location = New System.Drawing.Point(260, 104)
        Me.Label346.Margin = New System.Windows.Forms.Padding(0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(39, 30)
        Me.Label346.TabIndex = 616
        Me.Label346.Text = "⇒"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Navy
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(-1, 0)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(205, 22)
        Me.Label53.TabIndex = 88
        Me.Label53.Text = "　最終（合計）バックラッシュ量"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label504)
        Me.Panel32.Controls.Add(Me.Label506)
        Me.Panel32.Controls.Add(Me.Label497)
        Me.Panel32.Controls.Add(Me.Label505)
        Me.Panel32.Controls.Add(Me.Label166)
        Me.Panel32.Controls.Add(Me.TextBox8)
        Me.Panel32.Controls.Add(Me.Label464)
        Me.Panel32.Controls.Add(Me.TextBox122)
        Me.Panel32.Controls.Add(Me.TextBox113)
        Me.Panel32.Controls.Add(Me.TextBox118)
        Me.Panel32.Controls.Add(Me.Label327)
        Me.Panel32.Controls.Add(Me.Panel34)
        Me.Panel32.Controls.Add(Me.Label345)
        Me.Panel32.Controls.Add(Me.TextBox27)
        Me.Panel32.Controls.Add(Me.Label325)
        Me.Panel32.Controls.Add(Me.Label344)
        Me.Panel32.Controls.Add(Me.Label340)
        Me.Panel32.Controls.Add(Me.TextBox28)
        Me.Panel32.Controls.Add(Me.Label337)
        Me.Panel32.Controls.Add(Me.Label326)
        Me.Panel32.Controls.Add(Me.Label335)
        Me.Panel32.Controls.Add(Me.Label336)
        Me.Panel32.Controls.Add(Me.Label323)
        Me.Panel32.Controls.Add(Me.Label50)
        Me.Panel32.Controls.Add(Me.Label36)
        Me.Panel32.Controls.Add(Me.Label21)
        Me.Panel32.Controls.Add(Me.Label92)
        Me.Panel32.Controls.Add(Me.Label93)
        Me.Panel32.Controls.Add(Me.Label94)
        Me.Panel32.Controls.Add(Me.Label96)
        Me.Panel32.Controls.Add(Me.Label103)
        Me.Panel32.Controls.Add(Me.Panel30)
        Me.Panel32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel32.ForeColor = System.Drawing.Color.White
        Me.Panel32.Location = New System.Drawing.Point(26, 117)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(915, 259)
        Me.Panel32.TabIndex = 124
        '
        'Label504
        '
        Me.Label504.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label504.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label504.ForeColor = System.Drawing.Color.Black
        Me.Label504.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label504.Location = New System.Drawing.Point(782, 28)
        Me.Label504.Margin = New System.Windows.Forms.Padding(0)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(121, 19)
        Me.Label504.TabIndex = 655
        Me.Label504.Text = "※歯車２は歯車１に換算"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label506
        '
        Me.Label506.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label506.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label506.ForeColor = System.Drawing.Color.Navy
        Me.Label506.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label506.Location = New System.Drawing.Point(423, 28)
        Me.Label506.Margin = New System.Windows.Forms.Padding(0)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(124, 19)
        Me.Label506.TabIndex = 657
        Me.Label506.Text = "■軸直角面上表示"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label497
        '
        Me.Label497.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label497.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label497.ForeColor = System.Drawing.Color.Navy
        Me.Label497.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label497.Location = New System.Drawing.Point(611, 28)
        Me.Label497.Margin = New System.Windows.Forms.Padding(0)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(186, 19)
        Me.Label497.TabIndex = 654
        Me.Label497.Text = "■歯車軸の周りの回転角表示"
        Me.Label497.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label505
        '
        Me.Label505.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label505.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label505.ForeColor = System.Drawing.Color.Navy
        Me.Label505.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label505.Location = New System.Drawing.Point(251, 28)
        Me.Label505.Margin = New System.Windows.Forms.Padding(0)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(131, 19)
        Me.Label505.TabIndex = 656
        Me.Label505.Text = "■歯直角面上表示"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label166.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label166.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label166.Location = New System.Drawing.Point(547, 113)
        Me.Label166.Margin = New System.Windows.Forms.Padding(0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(24, 10)
        Me.Label166.TabIndex = 645
        Me.Label166.Text = "mm"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(469, 218)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(62, 19)
        Me.TextBox8.TabIndex = 89
        Me.TextBox8.Text = "0.012"
        '
        'Label464
        '
        Me.Label464.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label464.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label464.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label464.ForeColor = System.Drawing.Color.Black
        Me.Label464.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label464.Location = New System.Drawing.Point(586, 113)
        Me.Label464.Margin = New System.Windows.Forms.Padding(0)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(24, 10)
        Me.Label464.TabIndex = 653
        Me.Label464.Text = "rad"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.White
        Me.TextBox122.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox122.Enabled = False
        Me.TextBox122.Location = New System.Drawing.Point(826, 218)
        Me.TextBox122.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(62, 19)
        Me.TextBox122.TabIndex = 614
        Me.TextBox122.Text = "0.001"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox113.Enabled = False
        Me.TextBox113.Location = New System.Drawing.Point(628, 218)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(62, 19)
        Me.TextBox113.TabIndex = 612
        Me.TextBox113.Text = "0.003"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox118.Enabled = False
        Me.TextBox118.Location = New System.Drawing.Point(716, 218)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(62, 19)
        Me.TextBox118.TabIndex = 613
        Me.TextBox118.Text = "0.003"
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label327.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label327.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!)
        Me.Label327.ForeColor = System.Drawing.Color.Black
        Me.Label327.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label327.Location = New System.Drawing.Point(555, 170)
        Me.Label327.Margin = New System.Windows.Forms.Padding(0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(53, 20)
        Me.Label327.TabIndex = 611
        Me.Label327.Text = "変換"
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.TextBox120)
        Me.Panel34.Controls.Add(Me.TextBox130)
        Me.Panel34.Controls.Add(Me.TextBox127)
        Me.Panel34.Controls.Add(Me.TextBox126)
        Me.Panel34.Controls.Add(Me.TextBox123)
        Me.Panel34.Controls.Add(Me.TextBox121)
        Me.Panel34.Controls.Add(Me.TextBox119)
        Me.Panel34.Location = New System.Drawing.Point(613, 97)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(290, 119)
        Me.Panel34.TabIndex = 610
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.White
        Me.TextBox120.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox120.Enabled = False
        Me.TextBox120.Location = New System.Drawing.Point(13, 12)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(62, 19)
        Me.TextBox120.TabIndex = 117
        Me.TextBox120.Text = "0.003"
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.White
        Me.TextBox130.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox130.Enabled = False
        Me.TextBox130.Location = New System.Drawing.Point(101, 11)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(62, 19)
        Me.TextBox130.TabIndex = 123
        Me.TextBox130.Text = "0.003"
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.White
        Me.TextBox127.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox127.Enabled = False
        Me.TextBox127.Location = New System.Drawing.Point(101, 68)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(62, 19)
        Me.TextBox127.TabIndex = 125
        Me.TextBox127.Text = "0"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.White
        Me.TextBox126.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox126.Enabled = False
        Me.TextBox126.Location = New System.Drawing.Point(13, 87)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(62, 19)
        Me.TextBox126.TabIndex = 120
        Me.TextBox126.Text = "0"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.White
        Me.TextBox123.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox123.Enabled = False
        Me.TextBox123.Location = New System.Drawing.Point(101, 87)
        Me.TextBox123.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(62, 19)
        Me.TextBox123.TabIndex = 126
        Me.TextBox123.Text = "0"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.White
        Me.TextBox121.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox121.Enabled = False
        Me.TextBox121.Location = New System.Drawing.Point(13, 68)
        Me.TextBox121.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(62, 19)
        Me.TextBox121.TabIndex = 119
        Me.TextBox121.Text = "0"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.White
        Me.TextBox119.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox119.Enabled = False
        Me.TextBox119.Location = New System.Drawing.Point(211, 45)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(62, 19)
        Me.TextBox119.TabIndex = 118
        Me.TextBox119.Text = "0.001"
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label345.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label345.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!)
        Me.Label345.ForeColor = System.Drawing.Color.Black
        Me.Label345.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label345.Location = New System.Drawing.Point(558, 133)
        Me.Label345.Margin = New System.Windows.Forms.Padding(0)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(39, 30)
        Me.Label345.TabIndex = 608
        Me.Label345.Text = "⇒"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(263, 219)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(62, 19)
        Me.TextBox27.TabIndex = 100
        Me.TextBox27.Text = "0.05"
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label325.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label325.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.Black
        Me.Label325.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label325.Location = New System.Drawing.Point(51, 148)
        Me.Label325.Margin = New System.Windows.Forms.Padding(0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(185, 15)
        Me.Label325.TabIndex = 599
        Me.Label325.Text = "+軸間組立誤差によるバックラッシュB"
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label344.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label344.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.Black
        Me.Label344.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label344.Location = New System.Drawing.Point(421, 47)
        Me.Label344.Margin = New System.Windows.Forms.Padding(0)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(123, 25)
        Me.Label344.TabIndex = 597
        Me.Label344.Text = "　法線方向バックラッシュ"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label340.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label340.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label340.ForeColor = System.Drawing.Color.Black
        Me.Label340.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label340.Location = New System.Drawing.Point(467, 84)
        Me.Label340.Margin = New System.Windows.Forms.Padding(0)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(53, 10)
        Me.Label340.TabIndex = 134
        Me.Label340.Text = "【共通】"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox28.Enabled = False
        Me.TextBox28.Location = New System.Drawing.Point(357, 219)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(62, 19)
        Me.TextBox28.TabIndex = 112
        Me.TextBox28.Text = "0.05"
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label337.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label337.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.Black
        Me.Label337.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label337.Location = New System.Drawing.Point(613, 47)
        Me.Label337.Margin = New System.Windows.Forms.Padding(0)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(290, 25)
        Me.Label337.TabIndex = 131
        Me.Label337.Text = "　角度バックラッシュ　"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label326.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label326.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.Black
        Me.Label326.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label326.Location = New System.Drawing.Point(253, 47)
        Me.Label326.Margin = New System.Windows.Forms.Padding(0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(169, 25)
        Me.Label326.TabIndex = 130
        Me.Label326.Text = "　ピッチ線上バックラッシュ"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label335.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label335.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label335.ForeColor = System.Drawing.Color.Black
        Me.Label335.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label335.Location = New System.Drawing.Point(261, 85)
        Me.Label335.Margin = New System.Windows.Forms.Padding(0)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(53, 10)
        Me.Label335.TabIndex = 116
        Me.Label335.Text = "【歯車１】"
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label336.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label336.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.Black
        Me.Label336.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label336.Location = New System.Drawing.Point(355, 84)
        Me.Label336.Margin = New System.Windows.Forms.Padding(0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(53, 10)
        Me.Label336.TabIndex = 122
        Me.Label336.Text = "【歯車２】"
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label323.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label323.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Black
        Me.Label323.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label323.Location = New System.Drawing.Point(825, 84)
        Me.Label323.Margin = New System.Windows.Forms.Padding(0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(53, 20)
        Me.Label323.TabIndex = 113
        Me.Label323.Text = "【共通】"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(24, 115)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(97, 10)
        Me.Label50.TabIndex = 92
        Me.Label50.Text = "設計バックラッシュ"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(623, 84)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 20)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "【歯車１】"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Navy
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(-2, 0)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(150, 23)
        Me.Label21.TabIndex = 87
        Me.Label21.Text = "　各種バックラッシュ量"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(24, 134)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(142, 12)
        Me.Label92.TabIndex = 94
        Me.Label92.Text = "転位によるバックラッシュ"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(24, 176)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(166, 15)
        Me.Label93.TabIndex = 96
        Me.Label93.Text = "軸間加工誤差によるバックラッシュ"
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(25, 191)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(185, 10)
        Me.Label94.TabIndex = 98
        Me.Label94.Text = "軸間組立誤差によるバックラッシュA"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(215, 222)
        Me.Label96.Margin = New System.Windows.Forms.Padding(0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(167, 14)
        Me.Label96.TabIndex = 101
        Me.Label96.Text = "小計"
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
