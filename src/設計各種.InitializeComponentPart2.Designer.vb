Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計各種))
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(323, 70)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(161, 13)
        Me.Label34.TabIndex = 616
        Me.Label34.Text = "※使用諸元で線接触の場合"
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.White
        Me.TextBox137.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox137.Enabled = False
        Me.TextBox137.Location = New System.Drawing.Point(207, 67)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(60, 19)
        Me.TextBox137.TabIndex = 101
        Me.TextBox137.Text = "1.15"
        '
        'Label437
        '
        Me.Label437.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label437.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label437.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label437.ForeColor = System.Drawing.Color.Black
        Me.Label437.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label437.Location = New System.Drawing.Point(323, 44)
        Me.Label437.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(161, 13)
        Me.Label437.TabIndex = 615
        Me.Label437.Text = "※使用諸元で線接触の場合"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.Navy
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(62, 43)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(97, 14)
        Me.Label37.TabIndex = 96
        Me.Label37.Text = "全かみあい率"
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.White
        Me.TextBox138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox138.Enabled = False
        Me.TextBox138.Location = New System.Drawing.Point(207, 41)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(60, 19)
        Me.TextBox138.TabIndex = 95
        Me.TextBox138.Text = "2.04"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(61, 68)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 15)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "正面かみ合い率"
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label115.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label115.ForeColor = System.Drawing.Color.Red
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(73, 325)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(312, 15)
        Me.Label115.TabIndex = 617
        Me.Label115.Text = "★ かみあい率は点接触か線接触かで異なります．"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(73, 310)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(312, 15)
        Me.Label46.TabIndex = 616
        Me.Label46.Text = "★ かみあい率は使用諸元か標準諸元かで異なります．"
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label129.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label129.ForeColor = System.Drawing.Color.Navy
        Me.Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label129.Location = New System.Drawing.Point(22, 283)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(228, 14)
        Me.Label129.TabIndex = 613
        Me.Label129.Text = "●  詳細"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel28)
        Me.Panel2.Controls.Add(Me.Label410)
        Me.Panel2.Controls.Add(Me.Label168)
        Me.Panel2.Controls.Add(Me.Label405)
        Me.Panel2.Controls.Add(Me.TextBox132)
        Me.Panel2.Controls.Add(Me.Label353)
        Me.Panel2.Controls.Add(Me.TextBox11)
        Me.Panel2.Controls.Add(Me.Label99)
        Me.Panel2.Controls.Add(Me.TextBox21)
        Me.Panel2.Controls.Add(Me.Label403)
        Me.Panel2.Controls.Add(Me.Label407)
        Me.Panel2.Controls.Add(Me.TextBox31)
        Me.Panel2.Controls.Add(Me.Label87)
        Me.Panel2.Controls.Add(Me.Label406)
        Me.Panel2.Controls.Add(Me.Label70)
        Me.Panel2.Controls.Add(Me.Label408)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(75, 366)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(895, 227)
        Me.Panel2.TabIndex = 612
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label26)
        Me.Panel28.Controls.Add(Me.Label140)
        Me.Panel28.Controls.Add(Me.TextBox22)
        Me.Panel28.Controls.Add(Me.TextBox131)
        Me.Panel28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel28.ForeColor = System.Drawing.Color.White
        Me.Panel28.Location = New System.Drawing.Point(68, 148)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(308, 59)
        Me.Panel28.TabIndex = 626
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.Navy
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(23, 12)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 14)
        Me.Label26.TabIndex = 96
        Me.Label26.Text = "全かみあい率"
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label140.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label140.ForeColor = System.Drawing.Color.Navy
        Me.Label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label140.Location = New System.Drawing.Point(23, 31)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(113, 15)
        Me.Label140.TabIndex = 97
        Me.Label140.Text = "正面かみ合い率"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(176, 10)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(60, 19)
        Me.TextBox22.TabIndex = 95
        Me.TextBox22.Text = "2.04"
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.White
        Me.TextBox131.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox131.Enabled = False
        Me.TextBox131.Location = New System.Drawing.Point(176, 29)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(60, 19)
        Me.TextBox131.TabIndex = 101
        Me.TextBox131.Text = "1.15"
        '
        'Label410
        '
        Me.Label410.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label410.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label410.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label410.ForeColor = System.Drawing.Color.Black
        Me.Label410.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label410.Location = New System.Drawing.Point(92, 76)
        Me.Label410.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(99, 15)
        Me.Label410.TabIndex = 625
        Me.Label410.Text = "かみあい率"
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label168.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label168.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label168.Location = New System.Drawing.Point(590, 76)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(99, 15)
        Me.Label168.TabIndex = 624
        Me.Label168.Text = "かみあい率"
        '
        'Label405
        '
        Me.Label405.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label405.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label405.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label405.ForeColor = System.Drawing.Color.Black
        Me.Label405.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label405.Location = New System.Drawing.Point(44, 51)
        Me.Label405.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(97, 19)
        Me.Label405.TabIndex = 99
        Me.Label405.Text = "【点接触の場合　】"
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.White
        Me.TextBox132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox132.Enabled = False
        Me.TextBox132.Location = New System.Drawing.Point(743, 174)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(60, 19)
        Me.TextBox132.TabIndex = 609
        Me.TextBox132.Text = "1.52"
        '
        'Label353
        '
        Me.Label353.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label353.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label353.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label353.ForeColor = System.Drawing.Color.Navy
        Me.Label353.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label353.Location = New System.Drawing.Point(503, 25)
        Me.Label353.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(228, 14)
        Me.Label353.TabIndex = 605
        Me.Label353.Text = "◇ 標準諸元の場合"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(245, 72)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(60, 19)
        Me.TextBox11.TabIndex = 73
        Me.TextBox11.Text = "1.29"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(149, 50)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(334, 19)
        Me.Label99.TabIndex = 98
        Me.Label99.Text = "＊設計基準点を通る歯面法線上に接触点軌跡線がある場合"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(743, 156)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(60, 19)
        Me.TextBox21.TabIndex = 91
        Me.TextBox21.Text = "2.4"
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label403.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label403.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label403.ForeColor = System.Drawing.Color.Navy
        Me.Label403.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label403.Location = New System.Drawing.Point(15, 25)
        Me.Label403.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(228, 14)
        Me.Label403.TabIndex = 606
        Me.Label403.Text = "◇ 使用諸元の場合"
        '
        'Label407
        '
        Me.Label407.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label407.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label407.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label407.ForeColor = System.Drawing.Color.Black
        Me.Label407.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label407.Location = New System.Drawing.Point(531, 119)
        Me.Label407.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(97, 16)
        Me.Label407.TabIndex = 608
        Me.Label407.Text = "【線接触の場合　】"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox31.Enabled = False
        Me.TextBox31.Location = New System.Drawing.Point(743, 72)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(60, 19)
        Me.TextBox31.TabIndex = 73
        Me.TextBox31.Text = "1.7"
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(590, 160)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(99, 15)
        Me.Label87.TabIndex = 90
        Me.Label87.Text = "全かみあい率"
        '
        'Label406
        '
        Me.Label406.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label406.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label406.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label406.ForeColor = System.Drawing.Color.Black
        Me.Label406.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label406.Location = New System.Drawing.Point(44, 119)
        Me.Label406.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(97, 16)
        Me.Label406.TabIndex = 100
        Me.Label406.Text = "【線接触の場合　】"
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(590, 178)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(99, 16)
        Me.Label70.TabIndex = 69
        Me.Label70.Text = "正面かみ合い率"
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label408.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label408.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label408.ForeColor = System.Drawing.Color.Black
        Me.Label408.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label408.Location = New System.Drawing.Point(531, 51)
        Me.Label408.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(97, 19)
        Me.Label408.TabIndex = 607
        Me.Label408.Text = "【点接触の場合　】"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label409)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel3.Location = New System.Drawing.Point(-5, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(992, 47)
        Me.Panel3.TabIndex = 102
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label409.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label409.ForeColor = System.Drawing.Color.Yellow
        Me.Label409.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label409.Location = New System.Drawing.Point(269, 22)
        Me.Label409.Margin = New System.Windows.Forms.Padding(0)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(396, 16)
        Me.Label409.TabIndex = 607
        Me.Label409.Text = "★ 切り下げによりかみ合い長さが短くなる場合，かみ合い率が下がります．"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(269, 6)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(364, 16)
        Me.Label28.TabIndex = 419
        Me.Label28.Text = "★ かみあう為にはかみ合い率が１以上である必要があります．"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(19, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 27)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "かみあい率"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel18)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(998, 628)
        Me.TabPage7.TabIndex = 15
        Me.TabPage7.Text = "(＊)"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.AllowDrop = True
        Me.Panel18.AutoScroll = True
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.Panel38)
        Me.Panel18.Controls.Add(Me.PictureBox14)
        Me.Panel18.Controls.Add(Me.Label35)
        Me.Panel18.Controls.Add(Me.PictureBox1)
        Me.Panel18.Controls.Add(Me.Label294)
        Me.Panel18.Controls.Add(Me.Panel45)
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel18.ForeColor = System.Drawing.Color.White
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1003, 632)
        Me.Panel18.TabIndex = 93
        Me.Panel18.TabStop = True
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Label97)
        Me.Panel38.Controls.Add(Me.Label420)
        Me.Panel38.Controls.Add(Me.Label419)
        Me.Panel38.Controls.Add(Me.Label418)
        Me.Panel38.Controls.Add(Me.Label417)
        Me.Panel38.Controls.Add(Me.Label40)
        Me.Panel38.Controls.Add(Me.Label367)
        Me.Panel38.Controls.Add(Me.Label448)
        Me.Panel38.Controls.Add(Me.Label429)
        Me.Panel38.Controls.Add(Me.Label288)
        Me.Panel38.Controls.Add(Me.Label286)
        Me.Panel38.Controls.Add(Me.Label285)
        Me.Panel38.Controls.Add(Me.Label284)
        Me.Panel38.Controls.Add(Me.Label270)
        Me.Panel38.Controls.Add(Me.Label119)
        Me.Panel38.Controls.Add(Me.Label269)
        Me.Panel38.Controls.Add(Me.Label266)
        Me.Panel38.Controls.Add(Me.Label265)
        Me.Panel38.Controls.Add(Me.Label264)
        Me.Panel38.Controls.Add(Me.Label82)
        Me.Panel38.Controls.Add(Me.Label261)
        Me.Panel38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel38.ForeColor = System.Drawing.Color.White
        Me.Panel38.Location = New System.Drawing.Point(17, 74)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(959, 247)
        Me.Panel38.TabIndex = 630
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(550, 209)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(209, 22)
        Me.Label97.TabIndex = 423
        Me.Label97.Text = "◇ヘリカル補正分 ＝歯幅＊ tan(βb)"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label420.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label420.ForeColor = System.Drawing.Color.Black
        Me.Label420.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label420.Location = New System.Drawing.Point(147, 145)
        Me.Label420.Margin = New System.Windows.Forms.Padding(0)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(409, 22)
        Me.Label420.TabIndex = 637
        Me.Label420.Text = "＝ 正面上のかみ合い長さ / (歯面法線ピッチ / cos(βb))"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label419
        '
        Me.Label419.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label419.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label419.ForeColor = System.Drawing.Color.Black
        Me.Label419.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label419.Location = New System.Drawing.Point(220, 30)
        Me.Label419.Margin = New System.Windows.Forms.Padding(0)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(295, 22)
        Me.Label419.TabIndex = 636
        Me.Label419.Text = "＊設計基準を通る歯面法線で接触する点接触歯車．"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label418
        '
        Me.Label418.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label418.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label418.ForeColor = System.Drawing.Color.Black
        Me.Label418.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label418.Location = New System.Drawing.Point(147, 52)
        Me.Label418.Margin = New System.Windows.Forms.Padding(0)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(366, 22)
        Me.Label418.TabIndex = 635
        Me.Label418.Text = "＝ 歯面法線上のかみ合い長さ/ 歯面法線ピッチ"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label417
        '
        Me.Label417.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label417.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label417.ForeColor = System.Drawing.Color.Black
        Me.Label417.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label417.Location = New System.Drawing.Point(45, 52)
        Me.Label417.Margin = New System.Windows.Forms.Padding(0)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(69, 22)
        Me.Label417.TabIndex = 634
        Me.Label417.Text = "かみ合い率"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label40.ForeColor = System.Drawing.Color.Navy
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(20, 83)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(196, 18)
        Me.Label40.TabIndex = 633
        Me.Label40.Text = "【　線接触歯車のかみ合い率　】"
        '
        'Label367
        '
        Me.Label367.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label367.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Black
        Me.Label367.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label367.Location = New System.Drawing.Point(759, 209)
        Me.Label367.Margin = New System.Windows.Forms.Padding(0)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(169, 22)
        Me.Label367.TabIndex = 578
        Me.Label367.Text = "◇βb　：歯面母線のねじれ角"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.Navy
        Me.Label448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label448.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label448.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label448.ForeColor = System.Drawing.Color.White
        Me.Label448.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label448.Location = New System.Drawing.Point(-1, 0)
        Me.Label448.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(203, 23)
        Me.Label448.TabIndex = 582
        Me.Label448.Text = "かみ合い率関係式"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label429.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label429.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label429.ForeColor = System.Drawing.Color.Navy
        Me.Label429.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label429.Location = New System.Drawing.Point(20, 34)
        Me.Label429.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(196, 18)
        Me.Label429.TabIndex = 601
        Me.Label429.Text = "【　点接触歯車のかみ合い率　】"
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label288.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label288.Location = New System.Drawing.Point(403, 101)
        Me.Label288.Margin = New System.Windows.Forms.Padding(0)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(446, 22)
        Me.Label288.TabIndex = 587
        Me.Label288.Text = "◇正面接触角  　：正面歯形の接触の始めから終わりまでの間に歯車が回転する角"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label286.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.Black
        Me.Label286.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label286.Location = New System.Drawing.Point(517, 123)
        Me.Label286.Margin = New System.Windows.Forms.Padding(0)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(162, 22)
        Me.Label286.TabIndex = 586
        Me.Label286.Text = "◇正面 　：軸直角面"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label285.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Black
        Me.Label285.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label285.Location = New System.Drawing.Point(307, 101)
        Me.Label285.Margin = New System.Windows.Forms.Padding(0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(66, 22)
        Me.Label285.TabIndex = 585
        Me.Label285.Text = "◇JIS表示"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label284.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Black
        Me.Label284.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label284.Location = New System.Drawing.Point(147, 101)
        Me.Label284.Margin = New System.Windows.Forms.Padding(0)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(170, 22)
        Me.Label284.TabIndex = 580
        Me.Label284.Text = "＝ 正面接触角 / 角ピッチ"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label270.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Black
        Me.Label270.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label270.Location = New System.Drawing.Point(147, 123)
        Me.Label270.Margin = New System.Windows.Forms.Padding(0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(277, 22)
        Me.Label270.TabIndex = 584
        Me.Label270.Text = "＝ 正面上のかみ合い長さ / 正面上の歯形法線ピッチ"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label119.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(147, 187)
        Me.Label119.Margin = New System.Windows.Forms.Padding(0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(299, 22)
        Me.Label119.TabIndex = 578
        Me.Label119.Text = "＝ 最大かみ合い長さ/最大かみ合い長さ方向のピッチ"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label269.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Black
        Me.Label269.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label269.Location = New System.Drawing.Point(45, 101)
        Me.Label269.Margin = New System.Windows.Forms.Padding(0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(113, 22)
        Me.Label269.TabIndex = 582
        Me.Label269.Text = "正面かみ合い率"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label266.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.Black
        Me.Label266.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label266.Location = New System.Drawing.Point(397, 167)
        Me.Label266.Margin = New System.Windows.Forms.Padding(0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(425, 22)
        Me.Label266.TabIndex = 580
        Me.Label266.Text = "　◇全接触角　：一つの歯面の接触の始めから終わりまでの間に歯車が回転する角"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label265.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.Black
        Me.Label265.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label265.Location = New System.Drawing.Point(307, 169)
        Me.Label265.Margin = New System.Windows.Forms.Padding(0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(66, 18)
        Me.Label265.TabIndex = 578
        Me.Label265.Text = "◇JIS表示"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label264.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.Black
        Me.Label264.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label264.Location = New System.Drawing.Point(147, 170)
        Me.Label264.Margin = New System.Windows.Forms.Padding(0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(138, 19)
        Me.Label264.TabIndex = 579
        Me.Label264.Text = "＝ 全接触角 / 角ピッチ"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(147, 209)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(428, 22)
        Me.Label82.TabIndex = 422
        Me.Label82.Text = "＝ （正面上のかみ合い長さ＋ヘリカル補正分） / 正面上の歯形法線ピッチ"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label261.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label261.Location = New System.Drawing.Point(45, 165)
        Me.Label261.Margin = New System.Windows.Forms.Padding(0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(256, 22)
        Me.Label261.TabIndex = 421
        Me.Label261.Text = "全かみ合い率"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(17, 390)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(241, 229)
        Me.PictureBox14.TabIndex = 592
        Me.PictureBox14.TabStop = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.Navy
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(14, 368)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(216, 19)
        Me.Label35.TabIndex = 593
        Me.Label35.Text = "☆図説　ヘリカルギヤの場合"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(264, 390)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox1.TabIndex = 590
        Me.PictureBox1.TabStop = False
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label294.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label294.ForeColor = System.Drawing.Color.Navy
        Me.Label294.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label294.Location = New System.Drawing.Point(261, 368)
        Me.Label294.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(234, 19)
        Me.Label294.TabIndex = 591
        Me.Label294.Text = "☆図説　かみあい率（正面上）"
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label451)
        Me.Panel45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel45.Location = New System.Drawing.Point(2, 1)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(994, 48)
        Me.Panel45.TabIndex = 140
        '
        'Label451
        '
        Me.Label451.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label451.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label451.ForeColor = System.Drawing.Color.Yellow
        Me.Label451.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label451.Location = New System.Drawing.Point(23, 9)
        Me.Label451.Margin = New System.Windows.Forms.Padding(0)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(74, 19)
        Me.Label451.TabIndex = 528
        Me.Label451.Text = "【補足】"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel26)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(998, 628)
        Me.TabPage8.TabIndex = 16
        Me.TabPage8.Text = "最小歯数"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.AllowDrop = True
        Me.Panel26.AutoScroll = True
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.Panel69)
        Me.Panel26.Controls.Add(Me.Panel4)
        Me.Panel26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel26.ForeColor = System.Drawing.Color.White
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(998, 632)
        Me.Panel26.TabIndex = 93
        Me.Panel26.TabStop = True
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.Label110)
        Me.Panel69.Controls.Add(Me.Label438)
        Me.Panel69.Controls.Add(Me.Label442)
        Me.Panel69.Controls.Add(Me.Label102)
        Me.Panel69.Controls.Add(Me.Label132)
        Me.Panel69.Controls.Add(Me.TextBox139)
        Me.Panel69.Controls.Add(Me.TextBox134)
        Me.Panel69.Controls.Add(Me.Label114)
        Me.Panel69.Controls.Add(Me.TextBox135)
        Me.Panel69.Controls.Add(Me.Label143)
        Me.Panel69.Controls.Add(Me.Label440)
        Me.Panel69.Controls.Add(Me.Label441)
        Me.Panel69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel69.ForeColor = System.Drawing.Color.White
        Me.Panel69.Location = New System.Drawing.Point(16, 95)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(961, 198)
        Me.Panel69.TabIndex = 619
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Navy
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(403, 118)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(242, 19)
        Me.Label110.TabIndex = 623
        Me.Label110.Text = "相手が加工ラックの場合"
        '
        'Label438
        '
        Me.Label438.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label438.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label438.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label438.ForeColor = System.Drawing.Color.Navy
        Me.Label438.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label438.Location = New System.Drawing.Point(403, 43)
        Me.Label438.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(242, 19)
        Me.Label438.TabIndex = 618
        Me.Label438.Text = "相手が加工ラックの場合"
        '
        'Label442
        '
        Me.Label442.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label442.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label442.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label442.ForeColor = System.Drawing.Color.Navy
        Me.Label442.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label442.Location = New System.Drawing.Point(403, 69)
        Me.Label442.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(297, 19)
        Me.Label442.TabIndex = 620
        Me.Label442.Text = "相手がかみあいラックの場合"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Navy
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(287, 67)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(147, 15)
        Me.Label102.TabIndex = 627
        Me.Label102.Text = "※標準諸元の場合"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Navy
        Me.Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label132.Location = New System.Drawing.Point(287, 118)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(147, 15)
    End Sub

End Class
