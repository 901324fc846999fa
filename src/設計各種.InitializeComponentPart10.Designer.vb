Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計各種))
        Me.Label317.Text = "αｎ："
        Me.Label282.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label282.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label282.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label282.ForeColor = System.Drawing.Color.Navy
        Me.Label282.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label282.Location = New System.Drawing.Point(41, 84)
        Me.Label282.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(139, 15)
        Me.Label282.TabIndex = 610
        Me.Label282.Text = "歯形法線上バックラッシュ"
        Me.Label391.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label391.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label391.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label391.ForeColor = System.Drawing.Color.Navy
        Me.Label391.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label391.Location = New System.Drawing.Point(41, 62)
        Me.Label391.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(161, 18)
        Me.Label391.TabIndex = 614
        Me.Label391.Text = "：基礎円半径"
        Me.Label390.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label390.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label390.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 7.0!)
        Me.Label390.ForeColor = System.Drawing.Color.Navy
        Me.Label390.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label390.Location = New System.Drawing.Point(27, 55)
        Me.Label390.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(19, 19)
        Me.Label390.TabIndex = 613
        Me.Label390.Text = "G1"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label389.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label389.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label389.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 7.0!)
        Me.Label389.ForeColor = System.Drawing.Color.Navy
        Me.Label389.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label389.Location = New System.Drawing.Point(37, 20)
        Me.Label389.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(19, 19)
        Me.Label389.TabIndex = 612
        Me.Label389.Text = "G1"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label377.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label377.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label377.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label377.ForeColor = System.Drawing.Color.Navy
        Me.Label377.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label377.Location = New System.Drawing.Point(19, 83)
        Me.Label377.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(27, 19)
        Me.Label377.TabIndex = 607
        Me.Label377.Text = "ｃ："
        Me.Label388.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label388.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label388.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!)
        Me.Label388.ForeColor = System.Drawing.Color.Navy
        Me.Label388.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label388.Location = New System.Drawing.Point(19, 58)
        Me.Label388.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(37, 18)
        Me.Label388.TabIndex = 612
        Me.Label388.Text = "ｒ"
        Me.Label308.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label308.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label308.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!)
        Me.Label308.ForeColor = System.Drawing.Color.Navy
        Me.Label308.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label308.Location = New System.Drawing.Point(4, 24)
        Me.Label308.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(90, 18)
        Me.Label308.TabIndex = 592
        Me.Label308.Text = "ｃ＝ｒ　　・αｃ"
        Me.Label296.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label296.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label296.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 7.0!)
        Me.Label296.ForeColor = System.Drawing.Color.Navy
        Me.Label296.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label296.Location = New System.Drawing.Point(15, 3)
        Me.Label296.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(14, 18)
        Me.Label296.TabIndex = 592
        Me.Label296.Text = "R"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label291.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label291.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label291.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!)
        Me.Label291.ForeColor = System.Drawing.Color.Navy
        Me.Label291.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label291.Location = New System.Drawing.Point(4, 6)
        Me.Label291.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(161, 18)
        Me.Label291.TabIndex = 323
        Me.Label291.Text = "ｃ R ＝ｃ/cos(αｎ)"
        Me.Label271.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label271.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label271.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Navy
        Me.Label271.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label271.Location = New System.Drawing.Point(9, 15)
        Me.Label271.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(187, 16)
        Me.Label271.TabIndex = 321
        Me.Label271.Text = "・バックラッシュ角"
        Me.Label268.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label268.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label268.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.Navy
        Me.Label268.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label268.Location = New System.Drawing.Point(9, 32)
        Me.Label268.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(187, 16)
        Me.Label268.TabIndex = 320
        Me.Label268.Text = "・ラックのピッチ線上バックラッシュ"
        Me.Label280.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label280.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label280.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Navy
        Me.Label280.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label280.Location = New System.Drawing.Point(20, 67)
        Me.Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(228, 19)
        Me.Label280.TabIndex = 572
        Me.Label280.Text = "■バックラッシュ（基本表示）"
        Me.Label289.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label289.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.Yellow
        Me.Label289.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label289.Location = New System.Drawing.Point(20, 4)
        Me.Label289.Margin = New System.Windows.Forms.Padding(0)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(74, 19)
        Me.Label289.TabIndex = 527
        Me.Label289.Text = "【補足２】"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label290.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label290.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label290.ForeColor = System.Drawing.Color.Yellow
        Me.Label290.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label290.Location = New System.Drawing.Point(-1, -2)
        Me.Label290.Margin = New System.Windows.Forms.Padding(0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(1009, 44)
        Me.Label290.TabIndex = 414
        Me.Label290.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage16.Controls.Add(Me.Panel83)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(998, 628)
        Me.TabPage16.TabIndex = 19
        Me.TabPage16.Text = "(*)"
        Me.TabPage16.UseVisualStyleBackColor = True
        Me.Panel83.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel83.Controls.Add(Me.Panel14)
        Me.Panel83.Controls.Add(Me.Label531)
        Me.Panel83.Controls.Add(Me.Label532)
        Me.Panel83.ForeColor = System.Drawing.Color.Olive
        Me.Panel83.Location = New System.Drawing.Point(-2, -2)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(1003, 632)
        Me.Panel83.TabIndex = 16
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label118)
        Me.Panel14.Controls.Add(Me.Label376)
        Me.Panel14.Controls.Add(Me.Label342)
        Me.Panel14.Controls.Add(Me.Label295)
        Me.Panel14.Controls.Add(Me.Label293)
        Me.Panel14.Controls.Add(Me.Label267)
        Me.Panel14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel14.ForeColor = System.Drawing.Color.White
        Me.Panel14.Location = New System.Drawing.Point(36, 82)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(915, 127)
        Me.Panel14.TabIndex = 616
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label118.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(20, 90)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(382, 12)
        Me.Label118.TabIndex = 439
        Me.Label118.Text = "★標準諸元ではバックラッシュは零として扱います．"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label376.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label376.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label376.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.Black
        Me.Label376.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label376.Location = New System.Drawing.Point(20, 73)
        Me.Label376.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(468, 21)
        Me.Label376.TabIndex = 619
        Me.Label376.Text = "★軸間加工誤差による法線バックラッシュは，またぎ歯厚誤差として現れます．"
        Me.Label342.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label342.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label342.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.Black
        Me.Label342.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label342.Location = New System.Drawing.Point(20, 28)
        Me.Label342.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(721, 15)
        Me.Label342.TabIndex = 134
        Me.Label342.Text = "★法線方向バックラッシ　：JIS表記，一対の歯車のかみ合い側歯面を接触させているときの，反かみ合い側歯" &
    "面の最短距離．"
        Me.Label295.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label295.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label295.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.Black
        Me.Label295.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label295.Location = New System.Drawing.Point(20, 58)
        Me.Label295.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(664, 15)
        Me.Label295.TabIndex = 133
        Me.Label295.Text = "★角度バックラッシ　：JIS表記，相手歯車が，所定の中心距離で固定されたとき，一つの歯車が動くことができ" &
    "る角度の最大値．"
        Me.Label293.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label293.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label293.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.Black
        Me.Label293.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label293.Location = New System.Drawing.Point(20, 43)
        Me.Label293.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(664, 15)
        Me.Label293.TabIndex = 132
        Me.Label293.Text = "★基準バックラッシ　：JIS表記，円周方向バックラッシと基準円直径の積をピッチ円直径で除した値に等しい" &
    "基準円の弧の長さ．"
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label267.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label267.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label267.Location = New System.Drawing.Point(20, 13)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(851, 15)
        Me.Label267.TabIndex = 131
        Me.Label267.Text = "★円周方向バックラッシ　：JIS表記，相手歯車を固定し，一方の歯車をお互いの反かみ合い側歯面が接触す" &
    "るまで回転させることができるピッチ円上の弧の長さ．"
        Me.Label531.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label531.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label531.ForeColor = System.Drawing.Color.Yellow
        Me.Label531.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label531.Location = New System.Drawing.Point(20, 4)
        Me.Label531.Margin = New System.Windows.Forms.Padding(0)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(74, 19)
        Me.Label531.TabIndex = 527
        Me.Label531.Text = "【補足】"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label532.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label532.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label532.ForeColor = System.Drawing.Color.Yellow
        Me.Label532.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label532.Location = New System.Drawing.Point(-1, -2)
        Me.Label532.Margin = New System.Windows.Forms.Padding(0)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(1009, 44)
        Me.Label532.TabIndex = 414
        Me.Label532.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage6.Controls.Add(Me.Panel33)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(998, 628)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "またぎ歯厚"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.Panel33.AllowDrop = True
        Me.Panel33.AutoScroll = True
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Controls.Add(Me.Panel82)
        Me.Panel33.Controls.Add(Me.Panel37)
        Me.Panel33.Controls.Add(Me.PictureBox12)
        Me.Panel33.Controls.Add(Me.Label10)
        Me.Panel33.Controls.Add(Me.PictureBox11)
        Me.Panel33.Controls.Add(Me.Label9)
        Me.Panel33.Controls.Add(Me.Panel55)
        Me.Panel33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel33.ForeColor = System.Drawing.Color.White
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(1003, 628)
        Me.Panel33.TabIndex = 91
        Me.Panel33.TabStop = True
        Me.Panel82.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel82.Location = New System.Drawing.Point(1, 345)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(995, 5)
        Me.Panel82.TabIndex = 657
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Label404)
        Me.Panel37.Controls.Add(Me.Label299)
        Me.Panel37.Controls.Add(Me.Label179)
        Me.Panel37.Controls.Add(Me.Label292)
        Me.Panel37.Controls.Add(Me.Label95)
        Me.Panel37.Controls.Add(Me.Label357)
        Me.Panel37.Controls.Add(Me.Label122)
        Me.Panel37.Controls.Add(Me.TextBox44)
        Me.Panel37.Controls.Add(Me.Label304)
        Me.Panel37.Controls.Add(Me.TextBox38)
        Me.Panel37.Controls.Add(Me.Label120)
        Me.Panel37.Controls.Add(Me.TextBox129)
        Me.Panel37.Controls.Add(Me.TextBox39)
        Me.Panel37.Controls.Add(Me.TextBox128)
        Me.Panel37.Controls.Add(Me.TextBox45)
        Me.Panel37.Controls.Add(Me.Label474)
        Me.Panel37.Controls.Add(Me.Label473)
        Me.Panel37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel37.ForeColor = System.Drawing.Color.Black
        Me.Panel37.Location = New System.Drawing.Point(15, 76)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(965, 189)
        Me.Panel37.TabIndex = 89
        Me.Label404.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label404.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label404.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.Black
        Me.Label404.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label404.Location = New System.Drawing.Point(437, 96)
        Me.Label404.Margin = New System.Windows.Forms.Padding(0)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(24, 10)
        Me.Label404.TabIndex = 644
        Me.Label404.Text = "mm"
        Me.Label299.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label299.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label299.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.Black
        Me.Label299.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label299.Location = New System.Drawing.Point(437, 72)
        Me.Label299.Margin = New System.Windows.Forms.Padding(0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(24, 10)
        Me.Label299.TabIndex = 643
        Me.Label299.Text = "mm"
        Me.Label179.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label179.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label179.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label179.Location = New System.Drawing.Point(273, 97)
        Me.Label179.Margin = New System.Windows.Forms.Padding(0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(24, 10)
        Me.Label179.TabIndex = 643
        Me.Label179.Text = "mm"
        Me.Label292.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label292.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label292.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.Black
        Me.Label292.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label292.Location = New System.Drawing.Point(273, 72)
        Me.Label292.Margin = New System.Windows.Forms.Padding(0)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(24, 10)
        Me.Label292.TabIndex = 642
        Me.Label292.Text = "mm"
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label95.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Navy
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(640, 92)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(187, 16)
        Me.Label95.TabIndex = 605
        Me.Label95.Text = "※下図参照，図は軸直角面上の図"
        Me.Label357.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label357.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label357.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.Navy
        Me.Label357.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label357.Location = New System.Drawing.Point(357, 41)
        Me.Label357.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(115, 16)
        Me.Label357.TabIndex = 606
        Me.Label357.Text = "軸垂直面上"
        Me.Label122.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label122.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Navy
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(640, 69)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(187, 16)
        Me.Label122.TabIndex = 604
        Me.Label122.Text = "※下図参照，図は軸直角面上の図"
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.Enabled = False
        Me.TextBox44.Location = New System.Drawing.Point(516, 67)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(62, 19)
        Me.TextBox44.TabIndex = 391
        Me.TextBox44.Text = "3"
        Me.Label304.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label304.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label304.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.Navy
        Me.Label304.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label304.Location = New System.Drawing.Point(198, 41)
        Me.Label304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(187, 16)
        Me.Label304.TabIndex = 605
        Me.Label304.Text = "歯直角面上"
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.Enabled = False
        Me.TextBox38.ForeColor = System.Drawing.Color.Black
        Me.TextBox38.Location = New System.Drawing.Point(200, 92)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(62, 19)
        Me.TextBox38.TabIndex = 392
        Me.TextBox38.Text = "10.679"
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label120.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Navy
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(505, 38)
        Me.Label120.Margin = New System.Windows.Forms.Padding(0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(187, 19)
        Me.Label120.TabIndex = 389
        Me.Label120.Text = "（またぎ歯数）"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox129.BackColor = System.Drawing.Color.White
        Me.TextBox129.Enabled = False
        Me.TextBox129.Location = New System.Drawing.Point(359, 92)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(62, 19)
        Me.TextBox129.TabIndex = 397
        Me.TextBox129.Text = "11.300"
        Me.TextBox39.BackColor = System.Drawing.Color.White
        Me.TextBox39.Enabled = False
        Me.TextBox39.ForeColor = System.Drawing.Color.Black
        Me.TextBox39.Location = New System.Drawing.Point(516, 92)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(62, 19)
        Me.TextBox39.TabIndex = 395
        Me.TextBox39.Text = "3"
        Me.TextBox128.BackColor = System.Drawing.Color.White
        Me.TextBox128.Enabled = False
        Me.TextBox128.Location = New System.Drawing.Point(359, 67)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(62, 19)
        Me.TextBox128.TabIndex = 396
        Me.TextBox128.Text = "10.517"
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Enabled = False
        Me.TextBox45.Location = New System.Drawing.Point(200, 67)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(62, 19)
        Me.TextBox45.TabIndex = 386
        Me.TextBox45.Text = "9.939"
        Me.Label474.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label474.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label474.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label474.ForeColor = System.Drawing.Color.Navy
        Me.Label474.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label474.Location = New System.Drawing.Point(25, 95)
        Me.Label474.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(175, 16)
        Me.Label474.TabIndex = 616
        Me.Label474.Text = "【またぎ歯厚】 歯車２ "
        Me.Label473.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label473.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label473.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label473.ForeColor = System.Drawing.Color.Navy
        Me.Label473.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label473.Location = New System.Drawing.Point(25, 69)
        Me.Label473.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(186, 13)
        Me.Label473.TabIndex = 617
        Me.Label473.Text = "【またぎ歯厚】 歯車１"
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(259, 391)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(242, 229)
        Me.PictureBox12.TabIndex = 602
        Me.PictureBox12.TabStop = False
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(12, 368)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(239, 19)
        Me.Label10.TabIndex = 603
        Me.Label10.Text = "☆図説　またぎ歯厚と転位"
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(15, 390)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox11.TabIndex = 600
        Me.PictureBox11.TabStop = False
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(251, 368)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(291, 19)
        Me.Label9.TabIndex = 601
        Me.Label9.Text = "☆図説　またぎ歯厚誤差とバックラッシュ"
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Controls.Add(Me.Label301)
        Me.Panel55.Controls.Add(Me.Label366)
        Me.Panel55.Controls.Add(Me.Label360)
        Me.Panel55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel55.Location = New System.Drawing.Point(2, 1)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(994, 52)
        Me.Panel55.TabIndex = 140
        Me.Label301.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label301.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label301.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label301.ForeColor = System.Drawing.Color.Yellow
        Me.Label301.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label301.Location = New System.Drawing.Point(19, 7)
        Me.Label301.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(164, 27)
        Me.Label301.TabIndex = 6
        Me.Label301.Text = "またぎ歯厚"
        Me.Label366.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label366.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label366.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Yellow
        Me.Label366.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label366.Location = New System.Drawing.Point(222, 26)
        Me.Label366.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(468, 21)
        Me.Label366.TabIndex = 600
        Me.Label366.Text = "★軸間加工誤差による法線バックラッシュは，またぎ歯厚誤差として現れます．"
        Me.Label360.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label360.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label360.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Yellow
        Me.Label360.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label360.Location = New System.Drawing.Point(222, 9)
        Me.Label360.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(326, 17)
        Me.Label360.TabIndex = 131
        Me.Label360.Text = "★またぎ歯厚は転位，設計バックラッシによって異なります．"
        Me.TabPage12.Controls.Add(Me.Panel71)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(998, 628)
        Me.TabPage12.TabIndex = 12
        Me.TabPage12.Text = "(*)"
        Me.TabPage12.UseVisualStyleBackColor = True
        Me.Panel71.AllowDrop = True
        Me.Panel71.AutoScroll = True
        Me.Panel71.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel71.Controls.Add(Me.Panel66)
        Me.Panel71.Controls.Add(Me.Label356)
        Me.Panel71.Controls.Add(Me.PictureBox20)
        Me.Panel71.Controls.Add(Me.Label339)
        Me.Panel71.Controls.Add(Me.PictureBox13)
        Me.Panel71.Controls.Add(Me.PictureBox9)
        Me.Panel71.Controls.Add(Me.Label307)
        Me.Panel71.Controls.Add(Me.Panel78)
        Me.Panel71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel71.ForeColor = System.Drawing.Color.White
        Me.Panel71.Location = New System.Drawing.Point(0, 0)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(1003, 632)
        Me.Panel71.TabIndex = 92
        Me.Panel71.TabStop = True
        Me.Panel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.Label338)
        Me.Panel66.Controls.Add(Me.Label399)
        Me.Panel66.Controls.Add(Me.Label398)
        Me.Panel66.Controls.Add(Me.Label396)
        Me.Panel66.Controls.Add(Me.Label397)
        Me.Panel66.Controls.Add(Me.Label395)
        Me.Panel66.Controls.Add(Me.Label361)
        Me.Panel66.Controls.Add(Me.Label394)
        Me.Panel66.Controls.Add(Me.Label393)
        Me.Panel66.Controls.Add(Me.Label392)
        Me.Panel66.Controls.Add(Me.Label386)
        Me.Panel66.Controls.Add(Me.Label348)
        Me.Panel66.Controls.Add(Me.Label378)
        Me.Panel66.Controls.Add(Me.Label384)
        Me.Panel66.Controls.Add(Me.Label385)
        Me.Panel66.Controls.Add(Me.Label383)
        Me.Panel66.Controls.Add(Me.Label382)
        Me.Panel66.Controls.Add(Me.Label381)
        Me.Panel66.Controls.Add(Me.Label380)
        Me.Panel66.Controls.Add(Me.Label379)
        Me.Panel66.Controls.Add(Me.Label359)
        Me.Panel66.Controls.Add(Me.Label362)
        Me.Panel66.Controls.Add(Me.Label33)
        Me.Panel66.Controls.Add(Me.Label320)
        Me.Panel66.Controls.Add(Me.Label358)
        Me.Panel66.Controls.Add(Me.Label352)
        Me.Panel66.Controls.Add(Me.Label351)
        Me.Panel66.Controls.Add(Me.Label27)
        Me.Panel66.Controls.Add(Me.Label347)
        Me.Panel66.Controls.Add(Me.Label350)
        Me.Panel66.Controls.Add(Me.Label330)
        Me.Panel66.Controls.Add(Me.Label349)
        Me.Panel66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel66.ForeColor = System.Drawing.Color.White
        Me.Panel66.Location = New System.Drawing.Point(13, 64)
        Me.Panel66.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(968, 254)
        Me.Panel66.TabIndex = 139
        Me.Label338.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label338.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label338.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label338.ForeColor = System.Drawing.Color.Navy
        Me.Label338.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label338.Location = New System.Drawing.Point(136, 33)
        Me.Label338.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(86, 18)
        Me.Label338.TabIndex = 629
        Me.Label338.Text = "：歯直角面"
        Me.Label399.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label399.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label399.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label399.ForeColor = System.Drawing.Color.Navy
        Me.Label399.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label399.Location = New System.Drawing.Point(709, 78)
        Me.Label399.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(233, 18)
        Me.Label399.TabIndex = 628
        Me.Label399.Text = "pt/4+ct/2＋(x＋Δx)＊mn＊tan(αt)"
        Me.Label398.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label398.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label398.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label398.ForeColor = System.Drawing.Color.Navy
        Me.Label398.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label398.Location = New System.Drawing.Point(700, 186)
        Me.Label398.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(222, 18)
        Me.Label398.TabIndex = 627
        Me.Label398.Text = "Δx：軸間加工誤差（転位係数誤差）"
        Me.Label396.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label396.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label396.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label396.ForeColor = System.Drawing.Color.Navy
        Me.Label396.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label396.Location = New System.Drawing.Point(727, 94)
        Me.Label396.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(235, 36)
        Me.Label396.TabIndex = 625
        Me.Label396.Text = "軸直角面上のピッチ線上ラック歯幅の半分"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label397.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label397.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label397.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label397.ForeColor = System.Drawing.Color.Navy
        Me.Label397.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label397.Location = New System.Drawing.Point(700, 96)
        Me.Label397.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(36, 15)
        Me.Label397.TabIndex = 626
        Me.Label397.Text = "ptb："
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label395.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label395.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label395.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label395.ForeColor = System.Drawing.Color.Navy
        Me.Label395.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label395.Location = New System.Drawing.Point(312, 213)
        Me.Label395.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(161, 18)
        Me.Label395.TabIndex = 624
        Me.Label395.Text = "ｒG1：基礎円半径"
        Me.Label361.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label361.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label361.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label361.ForeColor = System.Drawing.Color.Navy
        Me.Label361.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label361.Location = New System.Drawing.Point(312, 231)
        Me.Label361.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(161, 18)
        Me.Label361.TabIndex = 610
        Me.Label361.Text = "αt：軸直角面上の圧力角"
        Me.Label394.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label394.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label394.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label394.ForeColor = System.Drawing.Color.Navy
        Me.Label394.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label394.Location = New System.Drawing.Point(312, 195)
        Me.Label394.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(336, 18)
        Me.Label394.TabIndex = 623
        Me.Label394.Text = "Sa0：基礎円と歯形法線の接点からピッチ点への距離"
        Me.Label393.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label393.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label393.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label393.ForeColor = System.Drawing.Color.Navy
        Me.Label393.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label393.Location = New System.Drawing.Point(283, 177)
        Me.Label393.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(232, 18)
        Me.Label393.TabIndex = 622
        Me.Label393.Text = "Sa＝ｒG1*(Sa0/ｒG1－αt) "
        Me.Label392.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label392.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label392.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label392.ForeColor = System.Drawing.Color.Navy
        Me.Label392.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label392.Location = New System.Drawing.Point(263, 150)
        Me.Label392.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(402, 18)
        Me.Label392.TabIndex = 621
        Me.Label392.Text = "■ピッチ点を通る左右歯形と基礎線の交点間距離：Sa，軸直角面"
        Me.Label386.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label386.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label386.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label386.ForeColor = System.Drawing.Color.Navy
        Me.Label386.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label386.Location = New System.Drawing.Point(639, 33)
        Me.Label386.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(323, 18)
        Me.Label386.TabIndex = 620
        Me.Label386.Text = "■ピッチ点からラック歯形への歯形法線方向距離：Sb，軸直角面"
        Me.Label348.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label348.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label348.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label348.ForeColor = System.Drawing.Color.Navy
        Me.Label348.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label348.Location = New System.Drawing.Point(4, 33)
        Me.Label348.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(161, 18)
        Me.Label348.TabIndex = 601
        Me.Label348.Text = "【　またぎ歯厚：Sn　】"
        Me.Label378.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label378.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label378.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label378.ForeColor = System.Drawing.Color.Navy
        Me.Label378.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label378.Location = New System.Drawing.Point(27, 51)
        Me.Label378.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label378.Name = "Label378"
    End Sub

End Class
