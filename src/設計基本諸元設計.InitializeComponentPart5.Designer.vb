Partial Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計基本諸元設計))
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(118, 20)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "(補足２)"
        Me.Label96.BackColor = System.Drawing.Color.Red
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label96.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label96.ForeColor = System.Drawing.Color.Yellow
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(4, 3)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(166, 28)
        Me.Label96.TabIndex = 8
        Me.Label96.Text = "基本諸元設計"
        Me.Label75.BackColor = System.Drawing.Color.Red
        Me.Label75.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label75.ForeColor = System.Drawing.Color.Yellow
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(313, 5)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(292, 23)
        Me.Label75.TabIndex = 486
        Me.Label75.Text = "基本諸元設計(諸元Ⅱ)の設計思想①"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(6, 126)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(995, 557)
        Me.PictureBox7.TabIndex = 524
        Me.PictureBox7.TabStop = False
        Me.Button104.BackColor = System.Drawing.Color.Blue
        Me.Button104.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button104.ForeColor = System.Drawing.Color.Yellow
        Me.Button104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button104.Location = New System.Drawing.Point(904, 1)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(100, 27)
        Me.Button104.TabIndex = 523
        Me.Button104.Text = "Back　ホームへ"
        Me.Button104.UseVisualStyleBackColor = False
        Me.TabPage8.Controls.Add(Me.Panel54)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1011, 688)
        Me.TabPage8.TabIndex = 11
        Me.TabPage8.Text = "(補足３)"
        Me.TabPage8.UseVisualStyleBackColor = True
        Me.Panel54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel54.Controls.Add(Me.Panel43)
        Me.Panel54.Controls.Add(Me.Panel42)
        Me.Panel54.Controls.Add(Me.PictureBox12)
        Me.Panel54.Controls.Add(Me.Button105)
        Me.Panel54.ForeColor = System.Drawing.Color.White
        Me.Panel54.Location = New System.Drawing.Point(0, 0)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(1017, 688)
        Me.Panel54.TabIndex = 46
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.Label163)
        Me.Panel43.Controls.Add(Me.Label162)
        Me.Panel43.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel43.Location = New System.Drawing.Point(6, 44)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(997, 72)
        Me.Panel43.TabIndex = 527
        Me.Label163.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label163.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label163.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label163.Location = New System.Drawing.Point(37, 27)
        Me.Label163.Margin = New System.Windows.Forms.Padding(0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(449, 13)
        Me.Label163.TabIndex = 108
        Me.Label163.Text = "◇　この計算は手作業でおこなっていますが，ソフト上は自動設計でおこなっています．"
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label162.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label162.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label162.Location = New System.Drawing.Point(37, 14)
        Me.Label162.Margin = New System.Windows.Forms.Padding(0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(449, 13)
        Me.Label162.TabIndex = 107
        Me.Label162.Text = "◇　ここでは基本諸元設計(諸元Ⅱ)の設計プロセスに従った計算例を示します．"
        Me.Panel42.BackColor = System.Drawing.Color.Red
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel42.Controls.Add(Me.Label157)
        Me.Panel42.Controls.Add(Me.Label159)
        Me.Panel42.Controls.Add(Me.Label87)
        Me.Panel42.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel42.Location = New System.Drawing.Point(7, 3)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(997, 35)
        Me.Panel42.TabIndex = 526
        Me.Label157.BackColor = System.Drawing.Color.Red
        Me.Label157.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label157.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Yellow
        Me.Label157.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label157.Location = New System.Drawing.Point(178, 3)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(118, 20)
        Me.Label157.TabIndex = 9
        Me.Label157.Text = "(補足３)"
        Me.Label159.BackColor = System.Drawing.Color.Red
        Me.Label159.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label159.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label159.ForeColor = System.Drawing.Color.Yellow
        Me.Label159.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label159.Location = New System.Drawing.Point(4, 3)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(166, 28)
        Me.Label159.TabIndex = 8
        Me.Label159.Text = "基本諸元設計"
        Me.Label87.BackColor = System.Drawing.Color.Red
        Me.Label87.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label87.ForeColor = System.Drawing.Color.Yellow
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(319, 5)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(290, 23)
        Me.Label87.TabIndex = 486
        Me.Label87.Text = "基本諸元設計(諸元Ⅱ)の設計思想②"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(6, 122)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(995, 557)
        Me.PictureBox12.TabIndex = 524
        Me.PictureBox12.TabStop = False
        Me.Button105.BackColor = System.Drawing.Color.Blue
        Me.Button105.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button105.ForeColor = System.Drawing.Color.Yellow
        Me.Button105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button105.Location = New System.Drawing.Point(904, 1)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(100, 27)
        Me.Button105.TabIndex = 523
        Me.Button105.Text = "Back　ホームへ"
        Me.Button105.UseVisualStyleBackColor = False
        Me.TabPage6.Controls.Add(Me.Panel40)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1011, 688)
        Me.TabPage6.TabIndex = 9
        Me.TabPage6.Text = "(補足４)"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.Panel40.AllowDrop = True
        Me.Panel40.AutoScroll = True
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Label173)
        Me.Panel40.Controls.Add(Me.Label171)
        Me.Panel40.Controls.Add(Me.PictureBox1)
        Me.Panel40.Controls.Add(Me.PictureBox6)
        Me.Panel40.Controls.Add(Me.Label172)
        Me.Panel40.Controls.Add(Me.PictureBox8)
        Me.Panel40.Controls.Add(Me.Label170)
        Me.Panel40.Controls.Add(Me.Label33)
        Me.Panel40.Controls.Add(Me.PictureBox9)
        Me.Panel40.Controls.Add(Me.Panel46)
        Me.Panel40.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel40.ForeColor = System.Drawing.Color.White
        Me.Panel40.Location = New System.Drawing.Point(0, 1)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(1007, 687)
        Me.Panel40.TabIndex = 60
        Me.Panel40.TabStop = True
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label173.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label173.Location = New System.Drawing.Point(548, 116)
        Me.Label173.Margin = New System.Windows.Forms.Padding(0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(234, 19)
        Me.Label173.TabIndex = 586
        Me.Label173.Text = "軸直角面面上の仮想歯形"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label171.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label171.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label171.Location = New System.Drawing.Point(305, 116)
        Me.Label171.Margin = New System.Windows.Forms.Padding(0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(234, 19)
        Me.Label171.TabIndex = 585
        Me.Label171.Text = "軸直角面面上の歯形"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(64, 137)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox1.TabIndex = 584
        Me.PictureBox1.TabStop = False
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(307, 138)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox6.TabIndex = 583
        Me.PictureBox6.TabStop = False
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label172.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label172.Location = New System.Drawing.Point(68, 116)
        Me.Label172.Margin = New System.Windows.Forms.Padding(0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(234, 19)
        Me.Label172.TabIndex = 581
        Me.Label172.Text = "歯直角面面上の歯形"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(551, 138)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(239, 229)
        Me.PictureBox8.TabIndex = 579
        Me.PictureBox8.TabStop = False
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label170.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label170.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(19, 83)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(374, 19)
        Me.Label170.TabIndex = 578
        Me.Label170.Text = "■ ラック歯形"
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(19, 427)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(374, 19)
        Me.Label33.TabIndex = 577
        Me.Label33.Text = "■ 例　ねじれ角による歯直角モジュールｍｎの標準化"
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(22, 449)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(950, 229)
        Me.PictureBox9.TabIndex = 576
        Me.PictureBox9.TabStop = False
        Me.Panel46.BackColor = System.Drawing.Color.Red
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel46.Controls.Add(Me.Label179)
        Me.Panel46.Controls.Add(Me.Label180)
        Me.Panel46.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel46.Location = New System.Drawing.Point(3, 0)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(997, 47)
        Me.Panel46.TabIndex = 9
        Me.Label179.BackColor = System.Drawing.Color.Red
        Me.Label179.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label179.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Yellow
        Me.Label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label179.Location = New System.Drawing.Point(177, 9)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(181, 20)
        Me.Label179.TabIndex = 9
        Me.Label179.Text = "(補足４)"
        Me.Label180.BackColor = System.Drawing.Color.Red
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label180.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label180.ForeColor = System.Drawing.Color.Yellow
        Me.Label180.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label180.Location = New System.Drawing.Point(13, 8)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(166, 28)
        Me.Label180.TabIndex = 8
        Me.Label180.Text = "基本諸元設計"
        Me.TabPage4.Controls.Add(Me.Panel22)
        Me.TabPage4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1011, 688)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "（設計補助）"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.Panel22.AllowDrop = True
        Me.Panel22.AutoScroll = True
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel22.Controls.Add(Me.Panel29)
        Me.Panel22.Controls.Add(Me.Panel26)
        Me.Panel22.Controls.Add(Me.Panel25)
        Me.Panel22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel22.ForeColor = System.Drawing.Color.White
        Me.Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1005, 599)
        Me.Panel22.TabIndex = 60
        Me.Panel22.TabStop = True
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Panel27)
        Me.Panel29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel29.Location = New System.Drawing.Point(13, 254)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(524, 126)
        Me.Panel29.TabIndex = 57
        Me.Panel27.BackColor = System.Drawing.Color.Navy
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.TextBox48)
        Me.Panel27.Controls.Add(Me.TextBox50)
        Me.Panel27.Controls.Add(Me.TextBox51)
        Me.Panel27.Controls.Add(Me.Label119)
        Me.Panel27.Controls.Add(Me.Button18)
        Me.Panel27.Controls.Add(Me.Label36)
        Me.Panel27.Controls.Add(Me.Button20)
        Me.Panel27.Controls.Add(Me.TextBox36)
        Me.Panel27.Controls.Add(Me.Label118)
        Me.Panel27.Controls.Add(Me.Label117)
        Me.Panel27.Controls.Add(Me.Label121)
        Me.Panel27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel27.Location = New System.Drawing.Point(9, 13)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(502, 102)
        Me.Panel27.TabIndex = 55
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox48.Location = New System.Drawing.Point(246, 57)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(44, 19)
        Me.TextBox48.TabIndex = 72
        Me.TextBox48.Text = "0"
        Me.TextBox50.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox50.Location = New System.Drawing.Point(290, 57)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(44, 19)
        Me.TextBox50.TabIndex = 73
        Me.TextBox50.Text = "0"
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox51.Location = New System.Drawing.Point(334, 57)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(44, 19)
        Me.TextBox51.TabIndex = 74
        Me.TextBox51.Text = "0"
        Me.Label119.BackColor = System.Drawing.Color.Navy
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label119.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(71, 40)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(46, 14)
        Me.Label119.TabIndex = 81
        Me.Label119.Text = "度"
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18.Location = New System.Drawing.Point(130, 56)
        Me.Button18.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(50, 20)
        Me.Button18.TabIndex = 82
        Me.Button18.Text = "←変換"
        Me.Button18.UseVisualStyleBackColor = False
        Me.Label36.BackColor = System.Drawing.Color.Navy
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(5, 12)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 23)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "角度変換"
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(180, 56)
        Me.Button20.Margin = New System.Windows.Forms.Padding(0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 20)
        Me.Button20.TabIndex = 83
        Me.Button20.Text = "変換→"
        Me.Button20.UseVisualStyleBackColor = False
        Me.TextBox36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox36.Location = New System.Drawing.Point(73, 57)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(44, 19)
        Me.TextBox36.TabIndex = 39
        Me.TextBox36.Text = "0"
        Me.Label118.BackColor = System.Drawing.Color.Navy
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label118.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(291, 40)
        Me.Label118.Margin = New System.Windows.Forms.Padding(0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(43, 19)
        Me.Label118.TabIndex = 82
        Me.Label118.Text = "分"
        Me.Label117.BackColor = System.Drawing.Color.Navy
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label117.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(336, 40)
        Me.Label117.Margin = New System.Windows.Forms.Padding(0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(43, 19)
        Me.Label117.TabIndex = 83
        Me.Label117.Text = "秒"
        Me.Label121.BackColor = System.Drawing.Color.Navy
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label121.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(247, 40)
        Me.Label121.Margin = New System.Windows.Forms.Padding(0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(43, 19)
        Me.Label121.TabIndex = 49
        Me.Label121.Text = "度"
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Panel24)
        Me.Panel26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel26.Location = New System.Drawing.Point(13, 89)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(524, 155)
        Me.Panel26.TabIndex = 56
        Me.Panel24.BackColor = System.Drawing.Color.Navy
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label35)
        Me.Panel24.Controls.Add(Me.Label115)
        Me.Panel24.Controls.Add(Me.Label116)
        Me.Panel24.Controls.Add(Me.Button26)
        Me.Panel24.Controls.Add(Me.Label122)
        Me.Panel24.Controls.Add(Me.TextBox35)
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel24.ForeColor = System.Drawing.Color.Yellow
        Me.Panel24.Location = New System.Drawing.Point(9, 13)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(502, 131)
        Me.Panel24.TabIndex = 51
        Me.Label35.BackColor = System.Drawing.Color.Red
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Yellow
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(75, 100)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 19)
        Me.Label35.TabIndex = 85
        Me.Label35.Text = "軸間距離"
        Me.Label115.BackColor = System.Drawing.Color.Navy
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label115.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(193, 103)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(90, 19)
        Me.Label115.TabIndex = 32
        Me.Label115.Text = "(１～1000mm)"
        Me.Label116.BackColor = System.Drawing.Color.Navy
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label116.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(25, 42)
        Me.Label116.Margin = New System.Windows.Forms.Padding(0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(424, 40)
        Me.Label116.TabIndex = 29
        Me.Label116.Text = "■下記テキストに軸間距離を記入しボタンを押すと，回転比が一定で，歯車の大きさがこの軸間距離" & _
            "になるようにスケーリングされます．変化する諸元は，軸間距離，基準点の位置，歯直角モジュール" & _
            "そして歯幅です．設計基準面の角度は一定です．"
        Me.Button26.BackColor = System.Drawing.Color.Maroon
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.Yellow
        Me.Button26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button26.Location = New System.Drawing.Point(302, 95)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(118, 27)
        Me.Button26.TabIndex = 33
        Me.Button26.Text = "ＧＯ"
        Me.Button26.UseVisualStyleBackColor = False
        Me.Label122.BackColor = System.Drawing.Color.Navy
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label122.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Yellow
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(5, 6)
        Me.Label122.Margin = New System.Windows.Forms.Padding(0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(176, 19)
        Me.Label122.TabIndex = 31
        Me.Label122.Text = "オートスケーリング"
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox35.Location = New System.Drawing.Point(142, 100)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(44, 19)
        Me.TextBox35.TabIndex = 38
        Me.TextBox35.Text = "50"
        Me.Panel25.BackColor = System.Drawing.Color.Blue
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.Button31)
        Me.Panel25.Controls.Add(Me.Label128)
        Me.Panel25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel25.Location = New System.Drawing.Point(1, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(994, 63)
        Me.Panel25.TabIndex = 52
        Me.Button31.BackColor = System.Drawing.Color.Navy
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Yellow
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(871, 9)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(100, 27)
        Me.Button31.TabIndex = 9
        Me.Button31.Text = "Back　ホームへ"
        Me.Button31.UseVisualStyleBackColor = False
        Me.Label128.BackColor = System.Drawing.Color.Blue
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label128.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Yellow
        Me.Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label128.Location = New System.Drawing.Point(4, 9)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(447, 43)
        Me.Label128.TabIndex = 6
        Me.Label128.Text = "（設計補助）"
        Me.TabPage3.Controls.Add(Me.Panel13)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1011, 688)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.TextBox28)
        Me.Panel13.Controls.Add(Me.Label106)
        Me.Panel13.Controls.Add(Me.Button10)
        Me.Panel13.Controls.Add(Me.Button7)
        Me.Panel13.Controls.Add(Me.Label67)
        Me.Panel13.Controls.Add(Me.Panel31)
        Me.Panel13.Controls.Add(Me.TextBox23)
        Me.Panel13.Controls.Add(Me.Label84)
        Me.Panel13.Controls.Add(Me.Label100)
        Me.Panel13.Controls.Add(Me.Button12)
        Me.Panel13.Controls.Add(Me.Button3)
        Me.Panel13.Controls.Add(Me.TextBox20)
        Me.Panel13.Controls.Add(Me.Label49)
        Me.Panel13.Controls.Add(Me.Label83)
        Me.Panel13.Controls.Add(Me.Panel33)
        Me.Panel13.Controls.Add(Me.TextBox32)
        Me.Panel13.Controls.Add(Me.TextBox47)
        Me.Panel13.Controls.Add(Me.TextBox33)
        Me.Panel13.Controls.Add(Me.TextBox31)
        Me.Panel13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel13.Enabled = False
        Me.Panel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel13.Location = New System.Drawing.Point(21, 17)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(978, 351)
        Me.Panel13.TabIndex = 109
        Me.Panel13.Visible = False
        Me.Label106.BackColor = System.Drawing.Color.Navy
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label106.Enabled = False
        Me.Label106.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(5, 3)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(51, 19)
        Me.Label106.TabIndex = 90
        Me.Label106.Text = "Z1(mm)"
        Me.Label106.Visible = False
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button7.Enabled = False
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(107, 21)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(140, 23)
        Me.Button7.TabIndex = 89
        Me.Button7.Text = " 評価２（各種設計２へ）"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        Me.Panel31.BackColor = System.Drawing.Color.Silver
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel31.Controls.Add(Me.Label103)
        Me.Panel31.Controls.Add(Me.Label105)
        Me.Panel31.Controls.Add(Me.Label109)
        Me.Panel31.Controls.Add(Me.TextBox44)
        Me.Panel31.Controls.Add(Me.TextBox45)
        Me.Panel31.Controls.Add(Me.Label111)
        Me.Panel31.Controls.Add(Me.Label112)
        Me.Panel31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel31.Enabled = False
        Me.Panel31.Location = New System.Drawing.Point(626, 7)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(348, 54)
        Me.Panel31.TabIndex = 108
        Me.Panel31.Visible = False
        Me.Label103.BackColor = System.Drawing.Color.Navy
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(276, 6)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(65, 22)
        Me.Label103.TabIndex = 117
        Me.Label103.Text = " 公差上限値"
        Me.Label105.BackColor = System.Drawing.Color.Navy
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(249, 28)
        Me.Label105.Margin = New System.Windows.Forms.Padding(0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(101, 19)
        Me.Label105.TabIndex = 116
        Me.Label105.Text = "0　　　公差下限値"
        Me.Label109.BackColor = System.Drawing.Color.Navy
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label109.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(165, 0)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(50, 28)
        Me.Label109.TabIndex = 115
        Me.Label109.Text = "　誤差" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(-5～5)"
        Me.TextBox44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox44.Location = New System.Drawing.Point(226, 5)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(44, 19)
        Me.TextBox44.TabIndex = 42
        Me.TextBox44.Text = "0"
        Me.TextBox45.BackColor = System.Drawing.Color.Silver
        Me.TextBox45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox45.Enabled = False
        Me.TextBox45.Location = New System.Drawing.Point(171, 28)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(44, 19)
        Me.TextBox45.TabIndex = 99
        Me.TextBox45.Text = "0"
        Me.TextBox45.Visible = False
        Me.Label111.BackColor = System.Drawing.Color.Navy
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label111.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(14, 5)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(133, 19)
        Me.Label111.TabIndex = 41
        Me.Label111.Text = "軸角組立誤差２(公差２)"
        Me.Label112.BackColor = System.Drawing.Color.Navy
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label112.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(87, 24)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(66, 19)
        Me.Label112.TabIndex = 44
        Me.Label112.Text = "ΔΣ2(mm)"
        Me.Label84.BackColor = System.Drawing.Color.Navy
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label84.Enabled = False
        Me.Label84.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(5, 61)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(51, 23)
        Me.Label84.TabIndex = 95
        Me.Label84.Text = "ＺP(mm)　"
        Me.Label84.Visible = False
        Me.Label100.BackColor = System.Drawing.Color.Navy
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label100.Enabled = False
        Me.Label100.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(5, 42)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(51, 19)
        Me.Label100.TabIndex = 91
        Me.Label100.Text = "ＹP(mm)　"
        Me.Label100.Visible = False
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button3.Enabled = False
    End Sub

End Class
