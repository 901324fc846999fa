Partial Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeDetailSettingsForm))
        '
        'PictureBox38
        '
        Me.PictureBox38.Location = New System.Drawing.Point(300, 295)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox38.TabIndex = 595
        Me.PictureBox38.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.White
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(32, 295)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox37.TabIndex = 593
        Me.PictureBox37.TabStop = False
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label306.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label306.ForeColor = System.Drawing.Color.Navy
        Me.Label306.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label306.Location = New System.Drawing.Point(30, 273)
        Me.Label306.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(46, 19)
        Me.Label306.TabIndex = 594
        Me.Label306.Text = "☆例"
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel141.Location = New System.Drawing.Point(-7, 263)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(650, 5)
        Me.Panel141.TabIndex = 592
        '
        'Panel125
        '
        Me.Panel125.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel125.Controls.Add(Me.PictureBox36)
        Me.Panel125.Controls.Add(Me.Label196)
        Me.Panel125.Controls.Add(Me.Label305)
        Me.Panel125.Controls.Add(Me.Label247)
        Me.Panel125.Controls.Add(Me.Label251)
        Me.Panel125.Controls.Add(Me.Label257)
        Me.Panel125.Controls.Add(Me.Label291)
        Me.Panel125.Controls.Add(Me.Label292)
        Me.Panel125.Controls.Add(Me.Label293)
        Me.Panel125.Controls.Add(Me.Label295)
        Me.Panel125.Controls.Add(Me.Label296)
        Me.Panel125.Controls.Add(Me.Label297)
        Me.Panel125.Controls.Add(Me.Label298)
        Me.Panel125.Controls.Add(Me.Label275)
        Me.Panel125.Controls.Add(Me.Label269)
        Me.Panel125.Location = New System.Drawing.Point(162, 38)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(475, 192)
        Me.Panel125.TabIndex = 583
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.White
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(-20, 239)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox36.TabIndex = 593
        Me.PictureBox36.TabStop = False
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Olive
        Me.Label196.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label196.Location = New System.Drawing.Point(125, 47)
        Me.Label196.Margin = New System.Windows.Forms.Padding(0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(337, 84)
        Me.Label196.TabIndex = 609
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label305
        '
        Me.Label305.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label305.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label305.ForeColor = System.Drawing.Color.Navy
        Me.Label305.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label305.Location = New System.Drawing.Point(-22, 217)
        Me.Label305.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(46, 19)
        Me.Label305.TabIndex = 594
        Me.Label305.Text = "☆例"
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label247.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.Olive
        Me.Label247.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label247.Location = New System.Drawing.Point(67, 162)
        Me.Label247.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(143, 19)
        Me.Label247.TabIndex = 606
        Me.Label247.Text = " 諸元（設計図関連）"
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label251.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.Olive
        Me.Label251.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label251.Location = New System.Drawing.Point(373, 162)
        Me.Label251.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(143, 19)
        Me.Label251.TabIndex = 607
        Me.Label251.Text = " 諸量"
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label257.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Olive
        Me.Label257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label257.Location = New System.Drawing.Point(262, 162)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(143, 19)
        Me.Label257.TabIndex = 608
        Me.Label257.Text = " 諸元"
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label291.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.Yellow
        Me.Label291.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label291.Location = New System.Drawing.Point(340, 27)
        Me.Label291.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(122, 20)
        Me.Label291.TabIndex = 605
        Me.Label291.Text = " 転位　使用諸元"
        '
        'Label292
        '
        Me.Label292.BackColor = System.Drawing.Color.Green
        Me.Label292.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.Yellow
        Me.Label292.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label292.Location = New System.Drawing.Point(219, 27)
        Me.Label292.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(123, 20)
        Me.Label292.TabIndex = 604
        Me.Label292.Text = " 転位　加工諸元"
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label293.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.Yellow
        Me.Label293.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label293.Location = New System.Drawing.Point(125, 27)
        Me.Label293.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(95, 20)
        Me.Label293.TabIndex = 603
        Me.Label293.Text = " 標準諸元"
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label295.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.Olive
        Me.Label295.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label295.Location = New System.Drawing.Point(42, 105)
        Me.Label295.Margin = New System.Windows.Forms.Padding(0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(61, 21)
        Me.Label295.TabIndex = 602
        Me.Label295.Text = "各種"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label296.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label296.ForeColor = System.Drawing.Color.Olive
        Me.Label296.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label296.Location = New System.Drawing.Point(42, 84)
        Me.Label296.Margin = New System.Windows.Forms.Padding(0)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(83, 21)
        Me.Label296.TabIndex = 601
        Me.Label296.Text = "歯形"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label297.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.Olive
        Me.Label297.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label297.Location = New System.Drawing.Point(42, 63)
        Me.Label297.Margin = New System.Windows.Forms.Padding(0)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(83, 21)
        Me.Label297.TabIndex = 600
        Me.Label297.Text = "主要４諸元"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label298
        '
        Me.Label298.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label298.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.Olive
        Me.Label298.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label298.Location = New System.Drawing.Point(42, 48)
        Me.Label298.Margin = New System.Windows.Forms.Padding(0)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(128, 15)
        Me.Label298.TabIndex = 599
        Me.Label298.Text = "主要５諸元"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label275.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label275.ForeColor = System.Drawing.Color.Olive
        Me.Label275.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label275.Location = New System.Drawing.Point(18, 143)
        Me.Label275.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(143, 19)
        Me.Label275.TabIndex = 593
        Me.Label275.Text = "◆設計諸量"
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label269.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label269.ForeColor = System.Drawing.Color.Olive
        Me.Label269.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label269.Location = New System.Drawing.Point(18, 10)
        Me.Label269.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(143, 19)
        Me.Label269.TabIndex = 591
        Me.Label269.Text = "◆主要諸元"
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label151.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label151.Location = New System.Drawing.Point(158, 16)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(173, 19)
        Me.Label151.TabIndex = 567
        Me.Label151.Text = "※諸量項目"
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label270.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label270.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label270.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label270.Location = New System.Drawing.Point(640, 16)
        Me.Label270.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(197, 19)
        Me.Label270.TabIndex = 565
        Me.Label270.Text = "※基礎平面と歯面母線"
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.White
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(643, 38)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(353, 466)
        Me.PictureBox26.TabIndex = 56
        Me.PictureBox26.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel24)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "(＊)"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.Panel79)
        Me.Panel24.Location = New System.Drawing.Point(1, 1)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1012, 610)
        Me.Panel24.TabIndex = 14
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel79.Controls.Add(Me.Panel80)
        Me.Panel79.Controls.Add(Me.Panel81)
        Me.Panel79.Location = New System.Drawing.Point(0, 0)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(1017, 591)
        Me.Panel79.TabIndex = 323
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel80.Controls.Add(Me.PictureBox21)
        Me.Panel80.ForeColor = System.Drawing.Color.White
        Me.Panel80.Location = New System.Drawing.Point(3, 51)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(1000, 531)
        Me.Panel80.TabIndex = 62
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.White
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(995, 521)
        Me.PictureBox21.TabIndex = 560
        Me.PictureBox21.TabStop = False
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel81.Controls.Add(Me.Label252)
        Me.Panel81.Controls.Add(Me.Label243)
        Me.Panel81.ForeColor = System.Drawing.Color.Yellow
        Me.Panel81.Location = New System.Drawing.Point(3, 3)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(1000, 42)
        Me.Panel81.TabIndex = 9
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label252.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Black
        Me.Label252.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label252.Location = New System.Drawing.Point(25, 10)
        Me.Label252.Margin = New System.Windows.Forms.Padding(0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(76, 19)
        Me.Label252.TabIndex = 567
        Me.Label252.Text = "【補足】"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label243.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label243.ForeColor = System.Drawing.Color.Black
        Me.Label243.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label243.Location = New System.Drawing.Point(101, 12)
        Me.Label243.Margin = New System.Windows.Forms.Padding(0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(58, 19)
        Me.Label243.TabIndex = 533
        Me.Label243.Text = "使用諸元"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.Transparent
        Me.TabPage16.Controls.Add(Me.Panel82)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage16.TabIndex = 16
        Me.TabPage16.Text = "(＊)"
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel82.Controls.Add(Me.Panel83)
        Me.Panel82.Controls.Add(Me.Panel84)
        Me.Panel82.Location = New System.Drawing.Point(0, 0)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(1017, 622)
        Me.Panel82.TabIndex = 324
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel83.Controls.Add(Me.PictureBox23)
        Me.Panel83.ForeColor = System.Drawing.Color.White
        Me.Panel83.Location = New System.Drawing.Point(3, 65)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(1005, 520)
        Me.Panel83.TabIndex = 62
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.White
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(995, 505)
        Me.PictureBox23.TabIndex = 560
        Me.PictureBox23.TabStop = False
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel84.Controls.Add(Me.Label32)
        Me.Panel84.Controls.Add(Me.Label246)
        Me.Panel84.Controls.Add(Me.Label248)
        Me.Panel84.Controls.Add(Me.Label249)
        Me.Panel84.ForeColor = System.Drawing.Color.White
        Me.Panel84.Location = New System.Drawing.Point(3, 3)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(1005, 56)
        Me.Panel84.TabIndex = 9
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(24, 9)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 19)
        Me.Label32.TabIndex = 568
        Me.Label32.Text = "【補足】"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label246.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label246.Location = New System.Drawing.Point(229, 28)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(344, 14)
        Me.Label246.TabIndex = 535
        Me.Label246.Text = "☆逆に転位等により圧力角等を変えることができます．"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label248.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label248.ForeColor = System.Drawing.Color.Black
        Me.Label248.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label248.Location = New System.Drawing.Point(229, 9)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(330, 19)
        Me.Label248.TabIndex = 534
        Me.Label248.Text = "☆転位等により圧力角等の使用諸元の一部が異なります．"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label249.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label249.ForeColor = System.Drawing.Color.Black
        Me.Label249.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label249.Location = New System.Drawing.Point(100, 11)
        Me.Label249.Margin = New System.Windows.Forms.Padding(0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(106, 19)
        Me.Label249.TabIndex = 533
        Me.Label249.Text = "各種諸元比較"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.Panel154)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage21.TabIndex = 22
        Me.TabPage21.Text = "★各種設計"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel154.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel154.Controls.Add(Me.Panel155)
        Me.Panel154.Controls.Add(Me.Panel163)
        Me.Panel154.Location = New System.Drawing.Point(0, 0)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(1017, 622)
        Me.Panel154.TabIndex = 326
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel155.Controls.Add(Me.Label375)
        Me.Panel155.Controls.Add(Me.Label376)
        Me.Panel155.Controls.Add(Me.Label369)
        Me.Panel155.Controls.Add(Me.Label360)
        Me.Panel155.Controls.Add(Me.Label359)
        Me.Panel155.Controls.Add(Me.Label358)
        Me.Panel155.Controls.Add(Me.Label357)
        Me.Panel155.Controls.Add(Me.Label356)
        Me.Panel155.Controls.Add(Me.Label354)
        Me.Panel155.Controls.Add(Me.Label352)
        Me.Panel155.Controls.Add(Me.Label350)
        Me.Panel155.Controls.Add(Me.Label344)
        Me.Panel155.Controls.Add(Me.Label318)
        Me.Panel155.Controls.Add(Me.PictureBox39)
        Me.Panel155.Controls.Add(Me.Label309)
        Me.Panel155.Controls.Add(Me.Panel145)
        Me.Panel155.Controls.Add(Me.Panel85)
        Me.Panel155.Controls.Add(Me.Label272)
        Me.Panel155.Controls.Add(Me.Panel156)
        Me.Panel155.Controls.Add(Me.Label374)
        Me.Panel155.Location = New System.Drawing.Point(3, 50)
        Me.Panel155.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(1005, 531)
        Me.Panel155.TabIndex = 13
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label375.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label375.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label375.Location = New System.Drawing.Point(206, 136)
        Me.Label375.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(102, 16)
        Me.Label375.TabIndex = 657
        Me.Label375.Text = "設定なし"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label376.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label376.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label376.Location = New System.Drawing.Point(67, 134)
        Me.Label376.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(141, 16)
        Me.Label376.TabIndex = 656
        Me.Label376.Text = "■オーバーピン寸法"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label369
        '
        Me.Label369.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label369.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.Olive
        Me.Label369.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label369.Location = New System.Drawing.Point(205, 116)
        Me.Label369.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(102, 16)
        Me.Label369.TabIndex = 655
        Me.Label369.Text = "設定有り"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label360
        '
        Me.Label360.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label360.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Olive
        Me.Label360.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label360.Location = New System.Drawing.Point(205, 63)
        Me.Label360.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(102, 16)
        Me.Label360.TabIndex = 654
        Me.Label360.Text = "設定有り"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label359
        '
        Me.Label359.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label359.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label359.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label359.Location = New System.Drawing.Point(205, 82)
        Me.Label359.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(102, 16)
        Me.Label359.TabIndex = 653
        Me.Label359.Text = "設定なし"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label358
        '
        Me.Label358.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label358.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label358.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label358.Location = New System.Drawing.Point(205, 100)
        Me.Label358.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(102, 16)
        Me.Label358.TabIndex = 652
        Me.Label358.Text = "設定なし"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label357.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label357.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label357.Location = New System.Drawing.Point(66, 115)
        Me.Label357.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(118, 19)
        Me.Label357.TabIndex = 651
        Me.Label357.Text = "■またぎ歯厚"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label356
        '
        Me.Label356.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label356.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label356.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label356.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label356.Location = New System.Drawing.Point(66, 98)
        Me.Label356.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(141, 16)
        Me.Label356.TabIndex = 650
        Me.Label356.Text = "■バックラッシュ"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label354
        '
        Me.Label354.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label354.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label354.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label354.Location = New System.Drawing.Point(66, 82)
        Me.Label354.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(148, 16)
        Me.Label354.TabIndex = 649
        Me.Label354.Text = "■切り下げ指標"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label352
        '
        Me.Label352.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label352.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label352.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label352.Location = New System.Drawing.Point(66, 63)
        Me.Label352.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(102, 19)
        Me.Label352.TabIndex = 648
        Me.Label352.Text = "■最小歯数"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label350
        '
        Me.Label350.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label350.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label350.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label350.Location = New System.Drawing.Point(205, 45)
        Me.Label350.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(102, 16)
        Me.Label350.TabIndex = 644
        Me.Label350.Text = "設定なし"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label344.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label344.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label344.Location = New System.Drawing.Point(66, 45)
        Me.Label344.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(131, 18)
        Me.Label344.TabIndex = 643
        Me.Label344.Text = "■かみあい率"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label318.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label318.ForeColor = System.Drawing.Color.Navy
        Me.Label318.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label318.Location = New System.Drawing.Point(437, 272)
        Me.Label318.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(116, 16)
        Me.Label318.TabIndex = 640
        Me.Label318.Text = "（かみあい率）"
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.White
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(384, 291)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox39.TabIndex = 641
        Me.PictureBox39.TabStop = False
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label309.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label309.ForeColor = System.Drawing.Color.Navy
        Me.Label309.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label309.Location = New System.Drawing.Point(382, 269)
        Me.Label309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(46, 19)
        Me.Label309.TabIndex = 642
        Me.Label309.Text = "☆例"
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.Green
        Me.Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel145.Controls.Add(Me.Label332)
        Me.Panel145.Controls.Add(Me.Label334)
        Me.Panel145.Location = New System.Drawing.Point(384, 128)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(252, 106)
        Me.Panel145.TabIndex = 639
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.Color.Green
        Me.Label332.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.Yellow
        Me.Label332.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label332.Location = New System.Drawing.Point(11, 45)
        Me.Label332.Margin = New System.Windows.Forms.Padding(0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(226, 29)
        Me.Label332.TabIndex = 631
        Me.Label332.Text = "★ 切り下げによりかみ合い長さが短くなる場合，かみ合い率が下がります．"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.Color.Green
        Me.Label334.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label334.ForeColor = System.Drawing.Color.Yellow
        Me.Label334.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label334.Location = New System.Drawing.Point(11, 11)
        Me.Label334.Margin = New System.Windows.Forms.Padding(0)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(226, 35)
        Me.Label334.TabIndex = 630
        Me.Label334.Text = "★ かみあう為にはかみ合い率が１以上である必要があります．"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.Label327)
        Me.Panel85.Location = New System.Drawing.Point(384, 29)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(252, 103)
        Me.Panel85.TabIndex = 638
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label327.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.Olive
        Me.Label327.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label327.Location = New System.Drawing.Point(27, 16)
        Me.Label327.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(102, 16)
        Me.Label327.TabIndex = 587
        Me.Label327.Text = "設定なし"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label272.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label272.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label272.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label272.Location = New System.Drawing.Point(383, 10)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(131, 18)
        Me.Label272.TabIndex = 637
        Me.Label272.Text = "■かみあい率"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel156.Location = New System.Drawing.Point(-3, 261)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(1006, 5)
        Me.Panel156.TabIndex = 636
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label374.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label374.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label374.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label374.Location = New System.Drawing.Point(21, 12)
        Me.Label374.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(193, 19)
        Me.Label374.TabIndex = 631
        Me.Label374.Text = "◇設計項目と設定の有無"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel163
        '
        Me.Panel163.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel163.Controls.Add(Me.Label399)
        Me.Panel163.Controls.Add(Me.Label400)
        Me.Panel163.ForeColor = System.Drawing.Color.Yellow
        Me.Panel163.Location = New System.Drawing.Point(3, 3)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(1005, 44)
        Me.Panel163.TabIndex = 595
        '
        'Label399
        '
        Me.Label399.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label399.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label399.ForeColor = System.Drawing.Color.Yellow
        Me.Label399.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label399.Location = New System.Drawing.Point(157, 10)
        Me.Label399.Margin = New System.Windows.Forms.Padding(0)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(109, 20)
        Me.Label399.TabIndex = 567
        Me.Label399.Text = "【かみあい率】"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label400
        '
        Me.Label400.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label400.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label400.ForeColor = System.Drawing.Color.Yellow
        Me.Label400.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label400.Location = New System.Drawing.Point(10, 7)
        Me.Label400.Margin = New System.Windows.Forms.Padding(0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(121, 23)
        Me.Label400.TabIndex = 566
        Me.Label400.Text = "各種設計"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel106)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "②"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel106.Controls.Add(Me.Panel23)
        Me.Panel106.Controls.Add(Me.Panel107)
        Me.Panel106.Location = New System.Drawing.Point(0, 0)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(1017, 622)
        Me.Panel106.TabIndex = 325
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.Label322)
        Me.Panel23.Controls.Add(Me.Label321)
        Me.Panel23.Controls.Add(Me.PictureBox44)
        Me.Panel23.Controls.Add(Me.Label317)
        Me.Panel23.Controls.Add(Me.PictureBox40)
        Me.Panel23.Controls.Add(Me.Label310)
        Me.Panel23.Controls.Add(Me.Panel129)
        Me.Panel23.Controls.Add(Me.Panel34)
        Me.Panel23.Controls.Add(Me.Label259)
        Me.Panel23.Controls.Add(Me.PictureBox24)
        Me.Panel23.Controls.Add(Me.Label294)
        Me.Panel23.Controls.Add(Me.Panel54)
        Me.Panel23.Location = New System.Drawing.Point(3, 50)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1005, 531)
        Me.Panel23.TabIndex = 13
        '
        'Label322
        '
        Me.Label322.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label322.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label322.ForeColor = System.Drawing.Color.Navy
        Me.Label322.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label322.Location = New System.Drawing.Point(362, 272)
        Me.Label322.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(116, 16)
        Me.Label322.TabIndex = 629
        Me.Label322.Text = "（最小歯数）"
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label321.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label321.ForeColor = System.Drawing.Color.Navy
        Me.Label321.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label321.Location = New System.Drawing.Point(98, 272)
        Me.Label321.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(116, 16)
        Me.Label321.TabIndex = 628
        Me.Label321.Text = "（最小歯数）"
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.White
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.Location = New System.Drawing.Point(295, 291)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox44.TabIndex = 626
        Me.PictureBox44.TabStop = False
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label317.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label317.ForeColor = System.Drawing.Color.Navy
        Me.Label317.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label317.Location = New System.Drawing.Point(292, 269)
        Me.Label317.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(46, 19)
        Me.Label317.TabIndex = 627
        Me.Label317.Text = "☆例"
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.White
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(32, 291)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox40.TabIndex = 624
        Me.PictureBox40.TabStop = False
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    End Sub

End Class
