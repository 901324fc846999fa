Partial Public Class HomeDetailSettingsForm : Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "
< System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart12()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeDetailSettingsForm))
'
'Panel58
'
Me.Panel58.Controls.Add(Me.Label102)
Me.Panel58.Location = New System.Drawing.Point(458, 32)
Me.Panel58.Name = "Panel58"
Me.Panel58.Size = New System.Drawing.Size(240, 116)
Me.Panel58.TabIndex = 433
'
'Label105
'
Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label105.Location = New System.Drawing.Point(21, 26)
Me.Label105.Margin = New System.Windows.Forms.Padding(0)
Me.Label105.Name = "Label105"
Me.Label105.Size = New System.Drawing.Size(14, 19)
Me.Label105.TabIndex = 403
Me.Label105.Text = "自"
Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'TextBox82
'
Me.TextBox82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.TextBox82.Location = New System.Drawing.Point(133, 26)
Me.TextBox82.Margin = New System.Windows.Forms.Padding(0)
Me.TextBox82.Name = "TextBox82"
Me.TextBox82.Size = New System.Drawing.Size(62, 19)
Me.TextBox82.TabIndex = 393
Me.TextBox82.Text = "20"
'
'Label104
'
Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label104.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label104.Location = New System.Drawing.Point(131, 5)
Me.Label104.Margin = New System.Windows.Forms.Padding(0)
Me.Label104.Name = "Label104"
Me.Label104.Size = New System.Drawing.Size(48, 19)
Me.Label104.TabIndex = 392
Me.Label104.Text = "分割数"
Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'TextBox79
'
Me.TextBox79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.TextBox79.Location = New System.Drawing.Point(51, 45)
Me.TextBox79.Margin = New System.Windows.Forms.Padding(0)
Me.TextBox79.Name = "TextBox79"
Me.TextBox79.Size = New System.Drawing.Size(62, 19)
Me.TextBox79.TabIndex = 390
Me.TextBox79.Text = "10"
'
'Label101
'
Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label101.Location = New System.Drawing.Point(21, 45)
Me.Label101.Margin = New System.Windows.Forms.Padding(0)
Me.Label101.Name = "Label101"
Me.Label101.Size = New System.Drawing.Size(37, 19)
Me.Label101.TabIndex = 391
Me.Label101.Text = "至"
Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'TextBox81
'
Me.TextBox81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.TextBox81.Location = New System.Drawing.Point(51, 26)
Me.TextBox81.Margin = New System.Windows.Forms.Padding(0)
Me.TextBox81.Name = "TextBox81"
Me.TextBox81.Size = New System.Drawing.Size(62, 19)
Me.TextBox81.TabIndex = 386
Me.TextBox81.Text = "-10"
'
'Label102
'
Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label102.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label102.Location = New System.Drawing.Point(21, 5)
Me.Label102.Margin = New System.Windows.Forms.Padding(0)
Me.Label102.Name = "Label102"
Me.Label102.Size = New System.Drawing.Size(100, 19)
Me.Label102.TabIndex = 389
Me.Label102.Text = "ラック軌跡位置"
Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Panel57
'
Me.Panel57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel57.Controls.Add(Me.Label109)
Me.Panel57.Controls.Add(Me.TextBox89)
Me.Panel57.Controls.Add(Me.Label115)
Me.Panel57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Panel57.Location = New System.Drawing.Point(704, 32)
Me.Panel57.Name = "Panel57"
Me.Panel57.Size = New System.Drawing.Size(240, 116)
Me.Panel57.TabIndex = 434
'
'Label109
'
Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label109.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!)
Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label109.Location = New System.Drawing.Point(19, 50)
Me.Label109.Margin = New System.Windows.Forms.Padding(0)
Me.Label109.Name = "Label109"
Me.Label109.Size = New System.Drawing.Size(134, 24)
Me.Label109.TabIndex = 390
Me.Label109.Text = "*係数1に対してラック移動Ｙ方向に(1/4ピッチ)　移動"
Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'TextBox89
'
Me.TextBox89.Location = New System.Drawing.Point(21, 26)
Me.TextBox89.Margin = New System.Windows.Forms.Padding(0)
Me.TextBox89.Name = "TextBox89"
Me.TextBox89.Size = New System.Drawing.Size(62, 19)
Me.TextBox89.TabIndex = 386
Me.TextBox89.Text = "-1"
'
'Label115
'
Me.Label115.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label115.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label115.Location = New System.Drawing.Point(9, 5)
Me.Label115.Margin = New System.Windows.Forms.Padding(0)
Me.Label115.Name = "Label115"
Me.Label115.Size = New System.Drawing.Size(100, 19)
Me.Label115.TabIndex = 389
Me.Label115.Text = "包絡線位置係数"
Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label125
'
Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label125.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Bold)
Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label125.Location = New System.Drawing.Point(455, 10)
Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label125.Name = "Label125"
Me.Label125.Size = New System.Drawing.Size(146, 19)
Me.Label125.TabIndex = 436
Me.Label125.Text = "ラック軌跡範囲設定"
Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label126
'
Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label126.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Bold)
Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label126.Location = New System.Drawing.Point(701, 10)
Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label126.Name = "Label126"
Me.Label126.Size = New System.Drawing.Size(162, 19)
Me.Label126.TabIndex = 437
Me.Label126.Text = "包絡線位置係数設定"
Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label229
'
Me.Label229.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label229.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label229.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label229.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label229.Location = New System.Drawing.Point(20, 16)
Me.Label229.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label229.Name = "Label229"
Me.Label229.Size = New System.Drawing.Size(163, 19)
Me.Label229.TabIndex = 549
Me.Label229.Text = "■ラック包絡設定"
'
'Label224
'
Me.Label224.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label224.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label224.ForeColor = System.Drawing.Color.Navy
Me.Label224.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label224.Location = New System.Drawing.Point(748, 251)
Me.Label224.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label224.Name = "Label224"
Me.Label224.Size = New System.Drawing.Size(241, 35)
Me.Label224.TabIndex = 548
Me.Label224.Text = "☆例　かみあいラック包絡" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　かみあいラック歯先端軌跡"
'
'Label225
'
Me.Label225.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label225.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label225.ForeColor = System.Drawing.Color.Navy
Me.Label225.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label225.Location = New System.Drawing.Point(519, 251)
Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label225.Name = "Label225"
Me.Label225.Size = New System.Drawing.Size(214, 19)
Me.Label225.TabIndex = 547
Me.Label225.Text = "☆例　角Ｒ加工ラック包絡"
'
'PictureBox18
'
Me.PictureBox18.BackColor = System.Drawing.Color.White
Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
Me.PictureBox18.Location = New System.Drawing.Point(267, 288)
Me.PictureBox18.Name = "PictureBox18"
Me.PictureBox18.Size = New System.Drawing.Size(238, 229)
Me.PictureBox18.TabIndex = 543
Me.PictureBox18.TabStop = False
'
'PictureBox19
'
Me.PictureBox19.BackColor = System.Drawing.Color.White
Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
Me.PictureBox19.Location = New System.Drawing.Point(755, 287)
Me.PictureBox19.Name = "PictureBox19"
Me.PictureBox19.Size = New System.Drawing.Size(238, 229)
Me.PictureBox19.TabIndex = 546
Me.PictureBox19.TabStop = False
'
'PictureBox20
'
Me.PictureBox20.BackColor = System.Drawing.Color.White
Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
Me.PictureBox20.Location = New System.Drawing.Point(511, 287)
Me.PictureBox20.Name = "PictureBox20"
Me.PictureBox20.Size = New System.Drawing.Size(238, 229)
Me.PictureBox20.TabIndex = 545
Me.PictureBox20.TabStop = False
'
'Label226
'
Me.Label226.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label226.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label226.ForeColor = System.Drawing.Color.Navy
Me.Label226.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label226.Location = New System.Drawing.Point(268, 251)
Me.Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label226.Name = "Label226"
Me.Label226.Size = New System.Drawing.Size(243, 35)
Me.Label226.TabIndex = 544
Me.Label226.Text = "☆例　加工ラック包絡" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　加工ラック歯先端軌跡"
'
'Panel116
'
Me.Panel116.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Panel116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel116.Controls.Add(Me.Panel117)
Me.Panel116.Location = New System.Drawing.Point(0, 1)
Me.Panel116.Name = "Panel116"
Me.Panel116.Size = New System.Drawing.Size(1017, 593)
Me.Panel116.TabIndex = 570
'
'Panel117
'
Me.Panel117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Panel117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel117.Controls.Add(Me.Label214)
Me.Panel117.Controls.Add(Me.Label241)
Me.Panel117.Controls.Add(Me.Label256)
Me.Panel117.ForeColor = System.Drawing.Color.Yellow
Me.Panel117.Location = New System.Drawing.Point(3, 3)
Me.Panel117.Margin = New System.Windows.Forms.Padding(0)
Me.Panel117.Name = "Panel117"
Me.Panel117.Size = New System.Drawing.Size(1005, 51)
Me.Panel117.TabIndex = 595
'
'Label214
'
Me.Label214.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label214.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label214.ForeColor = System.Drawing.Color.Yellow
Me.Label214.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label214.Location = New System.Drawing.Point(30, 10)
Me.Label214.Margin = New System.Windows.Forms.Padding(0)
Me.Label214.Name = "Label214"
Me.Label214.Size = New System.Drawing.Size(139, 19)
Me.Label214.TabIndex = 532
Me.Label214.Text = "【ラック包絡設定】"
Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label241
'
Me.Label241.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label241.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label241.ForeColor = System.Drawing.Color.Yellow
Me.Label241.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label241.Location = New System.Drawing.Point(246, 21)
Me.Label241.Margin = New System.Windows.Forms.Padding(0)
Me.Label241.Name = "Label241"
Me.Label241.Size = New System.Drawing.Size(325, 26)
Me.Label241.TabIndex = 551
Me.Label241.Text = "★ 歯形創成や切り下げの解析に有効です．"
Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label256
'
Me.Label256.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label256.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label256.ForeColor = System.Drawing.Color.Yellow
Me.Label256.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label256.Location = New System.Drawing.Point(246, 4)
Me.Label256.Margin = New System.Windows.Forms.Padding(0)
Me.Label256.Name = "Label256"
Me.Label256.Size = New System.Drawing.Size(380, 19)
Me.Label256.TabIndex = 417
Me.Label256.Text = "★ 歯車１のラック包絡（ラックの包絡軌跡）を解析図に表示します．"
Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'TabPage15
'
Me.TabPage15.Controls.Add(Me.Panel123)
Me.TabPage15.Location = New System.Drawing.Point(4, 22)
Me.TabPage15.Name = "TabPage15"
Me.TabPage15.Size = New System.Drawing.Size(1013, 590)
Me.TabPage15.TabIndex = 15
Me.TabPage15.Text = "(＊)"
Me.TabPage15.UseVisualStyleBackColor = True
'
'Panel123
'
Me.Panel123.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Panel123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel123.Controls.Add(Me.Panel78)
Me.Panel123.Controls.Add(Me.Panel122)
Me.Panel123.Location = New System.Drawing.Point(-2, 0)
Me.Panel123.Name = "Panel123"
Me.Panel123.Size = New System.Drawing.Size(1017, 591)
Me.Panel123.TabIndex = 325
'
'Panel78
'
Me.Panel78.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel78.Controls.Add(Me.Panel151)
Me.Panel78.Controls.Add(Me.Panel149)
Me.Panel78.Controls.Add(Me.Panel148)
Me.Panel78.Controls.Add(Me.Label231)
Me.Panel78.Controls.Add(Me.Label230)
Me.Panel78.Controls.Add(Me.Label135)
Me.Panel78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Panel78.Location = New System.Drawing.Point(3, 48)
Me.Panel78.Margin = New System.Windows.Forms.Padding(0)
Me.Panel78.Name = "Panel78"
Me.Panel78.Size = New System.Drawing.Size(1006, 532)
Me.Panel78.TabIndex = 83
'
'Panel151
'
Me.Panel151.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel151.Controls.Add(Me.Label236)
Me.Panel151.Controls.Add(Me.Label234)
Me.Panel151.Location = New System.Drawing.Point(33, 280)
Me.Panel151.Name = "Panel151"
Me.Panel151.Size = New System.Drawing.Size(409, 58)
Me.Panel151.TabIndex = 569
'
'Label236
'
Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label236.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label236.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label236.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label236.Location = New System.Drawing.Point(17, 10)
Me.Label236.Margin = New System.Windows.Forms.Padding(0)
Me.Label236.Name = "Label236"
Me.Label236.Size = New System.Drawing.Size(464, 21)
Me.Label236.TabIndex = 558
Me.Label236.Text = "◆加工ラック包絡は，加工時のラックによる包絡です．"
Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label234
'
Me.Label234.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label234.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label234.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label234.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label234.Location = New System.Drawing.Point(17, 31)
Me.Label234.Margin = New System.Windows.Forms.Padding(0)
Me.Label234.Name = "Label234"
Me.Label234.Size = New System.Drawing.Size(464, 21)
Me.Label234.TabIndex = 560
Me.Label234.Text = "◆合いラック包絡は，かみ合い時のラックによる包絡です．"
Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Panel149
'
Me.Panel149.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel149.Controls.Add(Me.Label136)
Me.Panel149.Location = New System.Drawing.Point(33, 171)
Me.Panel149.Name = "Panel149"
Me.Panel149.Size = New System.Drawing.Size(409, 58)
Me.Panel149.TabIndex = 568
'
'Label136
'
Me.Label136.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label136.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label136.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label136.Location = New System.Drawing.Point(15, 14)
Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label136.Name = "Label136"
Me.Label136.Size = New System.Drawing.Size(328, 19)
Me.Label136.TabIndex = 563
Me.Label136.Text = "◆変数ＡＢは表示設定フォームで設定します．"
Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Panel148
'
Me.Panel148.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel148.Controls.Add(Me.Label113)
Me.Panel148.Controls.Add(Me.Label133)
Me.Panel148.Location = New System.Drawing.Point(33, 61)
Me.Panel148.Name = "Panel148"
Me.Panel148.Size = New System.Drawing.Size(409, 58)
Me.Panel148.TabIndex = 567
'
'Label113
'
Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label113.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label113.Location = New System.Drawing.Point(15, 6)
Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label113.Name = "Label113"
Me.Label113.Size = New System.Drawing.Size(303, 21)
Me.Label113.TabIndex = 561
Me.Label113.Text = "◆歯車１のラックによる包絡を扱います．"
Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label133
'
Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label133.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label133.Location = New System.Drawing.Point(15, 27)
Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label133.Name = "Label133"
Me.Label133.Size = New System.Drawing.Size(303, 20)
Me.Label133.TabIndex = 562
Me.Label133.Text = "◆ラック包絡は軸直角面上で考えます．"
Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label231
'
Me.Label231.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label231.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label231.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label231.Location = New System.Drawing.Point(30, 258)
Me.Label231.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label231.Name = "Label231"
Me.Label231.Size = New System.Drawing.Size(163, 19)
Me.Label231.TabIndex = 566
Me.Label231.Text = "■ラック包絡設定"
'
'Label230
'
Me.Label230.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label230.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label230.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label230.Location = New System.Drawing.Point(30, 149)
Me.Label230.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label230.Name = "Label230"
Me.Label230.Size = New System.Drawing.Size(143, 19)
Me.Label230.TabIndex = 565
Me.Label230.Text = "■歯面設定"
'
'Label135
'
Me.Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label135.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label135.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label135.Location = New System.Drawing.Point(30, 39)
Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label135.Name = "Label135"
Me.Label135.Size = New System.Drawing.Size(143, 19)
Me.Label135.TabIndex = 564
Me.Label135.Text = "■解析項目選択"
'
'Panel122
'
Me.Panel122.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel122.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel122.Controls.Add(Me.Label253)
Me.Panel122.ForeColor = System.Drawing.Color.Yellow
Me.Panel122.Location = New System.Drawing.Point(3, 3)
Me.Panel122.Name = "Panel122"
Me.Panel122.Size = New System.Drawing.Size(1007, 42)
Me.Panel122.TabIndex = 9
'
'Label253
'
Me.Label253.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label253.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label253.ForeColor = System.Drawing.Color.Black
Me.Label253.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label253.Location = New System.Drawing.Point(30, 10)
Me.Label253.Margin = New System.Windows.Forms.Padding(0)
Me.Label253.Name = "Label253"
Me.Label253.Size = New System.Drawing.Size(76, 19)
Me.Label253.TabIndex = 569
Me.Label253.Text = "【補足】"
Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'TabPage4
'
Me.TabPage4.Controls.Add(Me.Panel10)
Me.TabPage4.Controls.Add(Me.Panel118)
Me.TabPage4.Location = New System.Drawing.Point(4, 22)
Me.TabPage4.Name = "TabPage4"
Me.TabPage4.Size = New System.Drawing.Size(1013, 590)
Me.TabPage4.TabIndex = 3
Me.TabPage4.Text = "会線"
Me.TabPage4.UseVisualStyleBackColor = True
'
'Panel10
'
Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel10.Controls.Add(Me.Label342)
Me.Panel10.Controls.Add(Me.PictureBox50)
Me.Panel10.Controls.Add(Me.Label338)
Me.Panel10.Controls.Add(Me.Label339)
Me.Panel10.Controls.Add(Me.PictureBox31)
Me.Panel10.Controls.Add(Me.Label301)
Me.Panel10.Controls.Add(Me.Panel135)
Me.Panel10.Controls.Add(Me.Label27)
Me.Panel10.Controls.Add(Me.Label29)
Me.Panel10.Controls.Add(Me.Label28)
Me.Panel10.Controls.Add(Me.CheckBox14)
Me.Panel10.Controls.Add(Me.Panel12)
Me.Panel10.Controls.Add(Me.CheckBox23)
Me.Panel10.Controls.Add(Me.Label7)
Me.Panel10.Controls.Add(Me.Label14)
Me.Panel10.Controls.Add(Me.Label6)
Me.Panel10.Location = New System.Drawing.Point(4, 48)
Me.Panel10.Name = "Panel10"
Me.Panel10.Size = New System.Drawing.Size(1004, 539)
Me.Panel10.TabIndex = 11
'
'Label342
'
Me.Label342.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label342.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
Me.Label342.ForeColor = System.Drawing.Color.Navy
Me.Label342.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label342.Location = New System.Drawing.Point(98, 276)
Me.Label342.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label342.Name = "Label342"
Me.Label342.Size = New System.Drawing.Size(156, 16)
Me.Label342.TabIndex = 597
Me.Label342.Text = "（会線+歯面）"
'
'PictureBox50
'
Me.PictureBox50.BackColor = System.Drawing.Color.White
Me.PictureBox50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
Me.PictureBox50.Location = New System.Drawing.Point(304, 295)
Me.PictureBox50.Name = "PictureBox50"
Me.PictureBox50.Size = New System.Drawing.Size(238, 229)
Me.PictureBox50.TabIndex = 596
Me.PictureBox50.TabStop = False
'
'Label338
'
Me.Label338.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label338.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
Me.Label338.ForeColor = System.Drawing.Color.Navy
Me.Label338.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label338.Location = New System.Drawing.Point(373, 276)
Me.Label338.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label338.Name = "Label338"
Me.Label338.Size = New System.Drawing.Size(156, 16)
Me.Label338.TabIndex = 595
Me.Label338.Text = "（右側面図）"
'
'Label339
'
Me.Label339.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label339.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label339.ForeColor = System.Drawing.Color.Navy
Me.Label339.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label339.Location = New System.Drawing.Point(301, 273)
Me.Label339.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label339.Name = "Label339"
Me.Label339.Size = New System.Drawing.Size(151, 19)
Me.Label339.TabIndex = 594
Me.Label339.Text = "☆例"
'
'PictureBox31
'
Me.PictureBox31.BackColor = System.Drawing.Color.White
Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
Me.PictureBox31.Location = New System.Drawing.Point(43, 295)
Me.PictureBox31.Name = "PictureBox31"
Me.PictureBox31.Size = New System.Drawing.Size(238, 229)
Me.PictureBox31.TabIndex = 592
Me.PictureBox31.TabStop = False
'
'Label301
'
Me.Label301.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label301.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label301.ForeColor = System.Drawing.Color.Navy
Me.Label301.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label301.Location = New System.Drawing.Point(40, 273)
Me.Label301.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label301.Name = "Label301"
Me.Label301.Size = New System.Drawing.Size(253, 19)
Me.Label301.TabIndex = 593
Me.Label301.Text = "☆例"
'
'Panel135
'
Me.Panel135.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel135.Location = New System.Drawing.Point(-7, 265)
Me.Panel135.Name = "Panel135"
Me.Panel135.Size = New System.Drawing.Size(1015, 5)
Me.Panel135.TabIndex = 591
'
'Label27
'
Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label27.Enabled = False
Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
Me.Label27.ForeColor = System.Drawing.Color.Black
Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label27.Location = New System.Drawing.Point(225, 118)
Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label27.Name = "Label27"
Me.Label27.Size = New System.Drawing.Size(121, 19)
Me.Label27.TabIndex = 47
Me.Label27.Text = "【媒介歯面と歯面２】"
Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.Label27.Visible = False
'
'Label29
'
Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label29.ForeColor = System.Drawing.Color.Black
Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label29.Location = New System.Drawing.Point(212, 81)
Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label29.Name = "Label29"
Me.Label29.Size = New System.Drawing.Size(353, 23)
Me.Label29.TabIndex = 61
Me.Label29.Text = "※会線に平行な接触点軌跡線上の性質は等価です．"
Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label28
'
Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label28.ForeColor = System.Drawing.Color.Black
Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label28.Location = New System.Drawing.Point(212, 55)
Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label28.Name = "Label28"
Me.Label28.Size = New System.Drawing.Size(422, 23)
Me.Label28.TabIndex = 60
Me.Label28.Text = "※会線は設計基準点を通る設計基準面上の接触点軌跡線です．"
Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'CheckBox14
'
Me.CheckBox14.AutoSize = True
Me.CheckBox14.BackColor = System.Drawing.Color.Gray
Me.CheckBox14.Enabled = False
Me.CheckBox14.Location = New System.Drawing.Point(227, 215)
Me.CheckBox14.Name = "CheckBox14"
Me.CheckBox14.Size = New System.Drawing.Size(72, 16)
Me.CheckBox14.TabIndex = 49
Me.CheckBox14.Text = "同軌跡面"
Me.CheckBox14.UseVisualStyleBackColor = False
Me.CheckBox14.Visible = False
'
'Panel12
'
Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel12.Controls.Add(Me.CheckBox41)
Me.Panel12.Controls.Add(Me.CheckBox43)
Me.Panel12.Controls.Add(Me.CheckBox44)
Me.Panel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Panel12.Location = New System.Drawing.Point(43, 40)
Me.Panel12.Name = "Panel12"
Me.Panel12.Size = New System.Drawing.Size(162, 203)
Me.Panel12.TabIndex = 9
'
'CheckBox41
'
Me.CheckBox41.AutoSize = True
Me.CheckBox41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.CheckBox41.Location = New System.Drawing.Point(6, 72)
Me.CheckBox41.Name = "CheckBox41"
Me.CheckBox41.Size = New System.Drawing.Size(108, 28)
Me.CheckBox41.TabIndex = 46
Me.CheckBox41.Text = "接触面" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（接触線軌跡面）"
Me.CheckBox41.UseVisualStyleBackColor = True
'
'CheckBox43
'
Me.CheckBox43.AutoSize = True
Me.CheckBox43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.CheckBox43.Location = New System.Drawing.Point(6, 46)
Me.CheckBox43.Name = "CheckBox43"
Me.CheckBox43.Size = New System.Drawing.Size(60, 16)
Me.CheckBox43.TabIndex = 44
Me.CheckBox43.Text = "接触線"
Me.CheckBox43.UseVisualStyleBackColor = True
'
'CheckBox44
'
Me.CheckBox44.AutoSize = True
Me.CheckBox44.Checked = True
Me.CheckBox44.CheckState = System.Windows.Forms.CheckState.Checked
Me.CheckBox44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.CheckBox44.Location = New System.Drawing.Point(6, 17)
Me.CheckBox44.Name = "CheckBox44"
Me.CheckBox44.Size = New System.Drawing.Size(48, 16)
Me.CheckBox44.TabIndex = 43
Me.CheckBox44.Text = "会線"
Me.CheckBox44.UseVisualStyleBackColor = True
'
'CheckBox23
'
Me.CheckBox23.AutoSize = True
Me.CheckBox23.BackColor = System.Drawing.Color.Gray
Me.CheckBox23.Enabled = False
Me.CheckBox23.Location = New System.Drawing.Point(227, 193)
Me.CheckBox23.Name = "CheckBox23"
Me.CheckBox23.Size = New System.Drawing.Size(60, 16)
Me.CheckBox23.TabIndex = 48
Me.CheckBox23.Text = "接触線"
Me.CheckBox23.UseVisualStyleBackColor = False
Me.CheckBox23.Visible = False
'
'Label7
'
Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label7.Location = New System.Drawing.Point(40, 18)
Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(102, 19)
Me.Label7.TabIndex = 42
Me.Label7.Text = "■各種選択"
Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label14
'
Me.Label14.BackColor = System.Drawing.Color.Gray
Me.Label14.Enabled = False
Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
Me.Label14.ForeColor = System.Drawing.Color.Black
Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label14.Location = New System.Drawing.Point(225, 171)
Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label14.Name = "Label14"
Me.Label14.Size = New System.Drawing.Size(121, 19)
Me.Label14.TabIndex = 47
Me.Label14.Text = "【歯車２とラック】"
Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.Label14.Visible = False
'
'Label6
'
Me.Label6.BackColor = System.Drawing.Color.Gray
Me.Label6.Enabled = False
Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
Me.Label6.ForeColor = System.Drawing.Color.Black
Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label6.Location = New System.Drawing.Point(225, 143)
Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(121, 19)
Me.Label6.TabIndex = 44
Me.Label6.Text = "【歯車１とラック】"
Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.Label6.Visible = False
'
'Panel118
'
Me.Panel118.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Panel118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel118.Controls.Add(Me.Panel119)
Me.Panel118.Location = New System.Drawing.Point(-2, -1)
Me.Panel118.Name = "Panel118"
Me.Panel118.Size = New System.Drawing.Size(1017, 593)
Me.Panel118.TabIndex = 570
'
'Panel119
'
Me.Panel119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Panel119.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel119.Controls.Add(Me.Label368)
Me.Panel119.Controls.Add(Me.Label195)
Me.Panel119.ForeColor = System.Drawing.Color.Yellow
Me.Panel119.Location = New System.Drawing.Point(3, 3)
Me.Panel119.Margin = New System.Windows.Forms.Padding(0)
Me.Panel119.Name = "Panel119"
Me.Panel119.Size = New System.Drawing.Size(1005, 41)
Me.Panel119.TabIndex = 595
'
'Label368
'
Me.Label368.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label368.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label368.ForeColor = System.Drawing.Color.Yellow
Me.Label368.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label368.Location = New System.Drawing.Point(98, 10)
Me.Label368.Margin = New System.Windows.Forms.Padding(0)
Me.Label368.Name = "Label368"
Me.Label368.Size = New System.Drawing.Size(131, 19)
Me.Label368.TabIndex = 658
Me.Label368.Text = "【各種選択】"
Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label195
'
Me.Label195.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label195.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
Me.Label195.ForeColor = System.Drawing.Color.Yellow
Me.Label195.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label195.Location = New System.Drawing.Point(10, 6)
Me.Label195.Margin = New System.Windows.Forms.Padding(0)
Me.Label195.Name = "Label195"
Me.Label195.Size = New System.Drawing.Size(79, 23)
Me.Label195.TabIndex = 466
Me.Label195.Text = "会線"
Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'TabPage5
'
Me.TabPage5.Controls.Add(Me.Panel13)
Me.TabPage5.Controls.Add(Me.Panel120)
Me.TabPage5.Location = New System.Drawing.Point(4, 22)
Me.TabPage5.Name = "TabPage5"
Me.TabPage5.Size = New System.Drawing.Size(1013, 590)
Me.TabPage5.TabIndex = 4
Me.TabPage5.Text = "触線"
Me.TabPage5.UseVisualStyleBackColor = True
'
'Panel13
'
Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel13.Controls.Add(Me.Label343)
Me.Panel13.Controls.Add(Me.PictureBox51)
Me.Panel13.Controls.Add(Me.Label340)
Me.Panel13.Controls.Add(Me.Label341)
Me.Panel13.Controls.Add(Me.PictureBox30)
Me.Panel13.Controls.Add(Me.Label300)
Me.Panel13.Controls.Add(Me.Panel136)
Me.Panel13.Controls.Add(Me.Label20)
Me.Panel13.Controls.Add(Me.Label22)
Me.Panel13.Controls.Add(Me.Panel14)
Me.Panel13.Controls.Add(Me.Label8)
Me.Panel13.Controls.Add(Me.Panel15)
Me.Panel13.Controls.Add(Me.Label9)
Me.Panel13.Location = New System.Drawing.Point(4, 48)
Me.Panel13.Name = "Panel13"
Me.Panel13.Size = New System.Drawing.Size(1004, 539)
Me.Panel13.TabIndex = 11
'
'Label343
'
Me.Label343.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label343.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
Me.Label343.ForeColor = System.Drawing.Color.Navy
Me.Label343.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label343.Location = New System.Drawing.Point(86, 276)
Me.Label343.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label343.Name = "Label343"
Me.Label343.Size = New System.Drawing.Size(156, 16)
Me.Label343.TabIndex = 601
Me.Label343.Text = "（触線+会線+歯面）（斜視図）"
'
'PictureBox51
'
Me.PictureBox51.BackColor = System.Drawing.Color.White
Me.PictureBox51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
Me.PictureBox51.Location = New System.Drawing.Point(294, 295)
Me.PictureBox51.Name = "PictureBox51"
Me.PictureBox51.Size = New System.Drawing.Size(238, 229)
Me.PictureBox51.TabIndex = 596
Me.PictureBox51.TabStop = False
'
'Label340
'
Me.Label340.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label340.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
Me.Label340.ForeColor = System.Drawing.Color.Navy
Me.Label340.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label340.Location = New System.Drawing.Point(357, 276)
Me.Label340.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label340.Name = "Label340"
Me.Label340.Size = New System.Drawing.Size(156, 16)
Me.Label340.TabIndex = 595
Me.Label340.Text = "（触線+会線+歯面）（平面図）"
'
'Label341
'
Me.Label341.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label341.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label341.ForeColor = System.Drawing.Color.Navy
Me.Label341.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label341.Location = New System.Drawing.Point(291, 273)
Me.Label341.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label341.Name = "Label341"
Me.Label341.Size = New System.Drawing.Size(151, 19)
Me.Label341.TabIndex = 594
Me.Label341.Text = "☆例"
'
'PictureBox30
'
Me.PictureBox30.BackColor = System.Drawing.Color.White
Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
Me.PictureBox30.Location = New System.Drawing.Point(33, 295)
Me.PictureBox30.Name = "PictureBox30"
Me.PictureBox30.Size = New System.Drawing.Size(238, 229)
Me.PictureBox30.TabIndex = 592
Me.PictureBox30.TabStop = False
'
'Label300
'
Me.Label300.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label300.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
Me.Label300.ForeColor = System.Drawing.Color.Navy
Me.Label300.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label300.Location = New System.Drawing.Point(30, 273)
Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label300.Name = "Label300"
Me.Label300.Size = New System.Drawing.Size(253, 19)
Me.Label300.TabIndex = 593
Me.Label300.Text = "☆例"
'
'Panel136
'
Me.Panel136.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel136.Location = New System.Drawing.Point(-7, 265)
Me.Panel136.Name = "Panel136"
Me.Panel136.Size = New System.Drawing.Size(1015, 5)
Me.Panel136.TabIndex = 591
'
'Label20
'
Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label20.ForeColor = System.Drawing.Color.Black
Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label20.Location = New System.Drawing.Point(387, 75)
Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label20.Name = "Label20"
Me.Label20.Size = New System.Drawing.Size(337, 23)
Me.Label20.TabIndex = 63
Me.Label20.Text = "※触線に平行な歯面上の接触点軌跡線上の性質は等価です．"
Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label22
'
Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label22.ForeColor = System.Drawing.Color.Black
Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Label22.Location = New System.Drawing.Point(387, 52)
Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label22.Name = "Label22"
Me.Label22.Size = New System.Drawing.Size(542, 23)
Me.Label22.TabIndex = 60
Me.Label22.Text = "※触線は，設計基準点を通る設計基準面上の接触点軌跡線に対応する，歯面上の接触点軌跡線です．"
Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Panel14
'
Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Panel14.Controls.Add(Me.RadioButton9)
Me.Panel14.Controls.Add(Me.RadioButton10)
Me.Panel14.Location = New System.Drawing.Point(224, 40)
Me.Panel14.Name = "Panel14"
Me.Panel14.Size = New System.Drawing.Size(146, 194)
Me.Panel14.TabIndex = 43
'
'RadioButton9
'
Me.RadioButton9.AutoSize = True
Me.RadioButton9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.RadioButton9.Checked = True
Me.RadioButton9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
Me.RadioButton9.ForeColor = System.Drawing.Color.Olive
Me.RadioButton9.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.RadioButton9.Location = New System.Drawing.Point(6, 17)
Me.RadioButton9.Name = "RadioButton9"
Me.RadioButton9.Size = New System.Drawing.Size(49, 16)
Me.RadioButton9.TabIndex = 51
Me.RadioButton9.TabStop = True

End Sub
#End Region

End Class
