Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計各種))
        '
        'Label566
        '
        Me.Label566.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label566.ForeColor = System.Drawing.Color.Navy
        Me.Label566.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label566.Location = New System.Drawing.Point(20, 48)
        Me.Label566.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(200, 16)
        Me.Label566.TabIndex = 673
        Me.Label566.Text = "・軸直角バックラッシュ"
        '
        'Label567
        '
        Me.Label567.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label567.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label567.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label567.ForeColor = System.Drawing.Color.Navy
        Me.Label567.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label567.Location = New System.Drawing.Point(20, 29)
        Me.Label567.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(200, 16)
        Me.Label567.TabIndex = 325
        Me.Label567.Text = "・歯直角バックラッシュ"
        '
        'Label556
        '
        Me.Label556.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label556.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label556.ForeColor = System.Drawing.Color.Navy
        Me.Label556.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label556.Location = New System.Drawing.Point(522, 353)
        Me.Label556.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(239, 33)
        Me.Label556.TabIndex = 672
        Me.Label556.Text = "☆ピッチ平面上バック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　ラッシュ各種"
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.White
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(515, 389)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(242, 229)
        Me.PictureBox32.TabIndex = 670
        Me.PictureBox32.TabStop = False
        '
        'Label574
        '
        Me.Label574.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label574.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label574.ForeColor = System.Drawing.Color.Navy
        Me.Label574.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label574.Location = New System.Drawing.Point(912, 370)
        Me.Label574.Margin = New System.Windows.Forms.Padding(0)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(66, 19)
        Me.Label574.TabIndex = 667
        Me.Label574.Text = "軸直角面上"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label573
        '
        Me.Label573.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label573.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label573.ForeColor = System.Drawing.Color.Red
        Me.Label573.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label573.Location = New System.Drawing.Point(901, 68)
        Me.Label573.Margin = New System.Windows.Forms.Padding(0)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(67, 19)
        Me.Label573.TabIndex = 666
        Me.Label573.Text = "歯直角面上"
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label534
        '
        Me.Label534.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label534.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label534.ForeColor = System.Drawing.Color.Navy
        Me.Label534.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label534.Location = New System.Drawing.Point(423, 68)
        Me.Label534.Margin = New System.Windows.Forms.Padding(0)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(66, 19)
        Me.Label534.TabIndex = 665
        Me.Label534.Text = "軸直角面上"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.White
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(262, 389)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(247, 229)
        Me.PictureBox30.TabIndex = 607
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.White
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(19, 389)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox31.TabIndex = 606
        Me.PictureBox31.TabStop = False
        '
        'Label535
        '
        Me.Label535.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label535.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label535.ForeColor = System.Drawing.Color.Navy
        Me.Label535.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label535.Location = New System.Drawing.Point(195, 372)
        Me.Label535.Margin = New System.Windows.Forms.Padding(0)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(66, 19)
        Me.Label535.TabIndex = 664
        Me.Label535.Text = "軸直角面上"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label536
        '
        Me.Label536.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label536.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label536.ForeColor = System.Drawing.Color.Navy
        Me.Label536.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label536.Location = New System.Drawing.Point(443, 372)
        Me.Label536.Margin = New System.Windows.Forms.Padding(0)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(66, 19)
        Me.Label536.TabIndex = 663
        Me.Label536.Text = "軸直角面上"
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label538.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label538.ForeColor = System.Drawing.Color.Navy
        Me.Label538.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label538.Location = New System.Drawing.Point(281, 353)
        Me.Label538.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(200, 19)
        Me.Label538.TabIndex = 609
        Me.Label538.Text = "☆バックラッシュ各種②"
        '
        'Label539
        '
        Me.Label539.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label539.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label539.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label539.ForeColor = System.Drawing.Color.Navy
        Me.Label539.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label539.Location = New System.Drawing.Point(760, 353)
        Me.Label539.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(228, 19)
        Me.Label539.TabIndex = 595
        Me.Label539.Text = "■ 評価"
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.Label540)
        Me.Panel88.Controls.Add(Me.Label541)
        Me.Panel88.Controls.Add(Me.Label542)
        Me.Panel88.Controls.Add(Me.Label543)
        Me.Panel88.Controls.Add(Me.Label544)
        Me.Panel88.Controls.Add(Me.Label545)
        Me.Panel88.Controls.Add(Me.Label546)
        Me.Panel88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel88.Location = New System.Drawing.Point(763, 389)
        Me.Panel88.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(225, 174)
        Me.Panel88.TabIndex = 594
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label540.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label540.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label540.ForeColor = System.Drawing.Color.Navy
        Me.Label540.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label540.Location = New System.Drawing.Point(18, 13)
        Me.Label540.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(187, 16)
        Me.Label540.TabIndex = 596
        Me.Label540.Text = "・バックラッシュ角"
        '
        'Label541
        '
        Me.Label541.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label541.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label541.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label541.ForeColor = System.Drawing.Color.Navy
        Me.Label541.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label541.Location = New System.Drawing.Point(50, 31)
        Me.Label541.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(187, 16)
        Me.Label541.TabIndex = 596
        Me.Label541.Text = "⇒ピッチ角の誤差"
        '
        'Label542
        '
        Me.Label542.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label542.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label542.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label542.ForeColor = System.Drawing.Color.Navy
        Me.Label542.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label542.Location = New System.Drawing.Point(50, 131)
        Me.Label542.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(164, 28)
        Me.Label542.TabIndex = 597
        Me.Label542.Text = "＊またぎ歯厚は転位により異なる．"
        '
        'Label543
        '
        Me.Label543.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label543.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label543.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label543.ForeColor = System.Drawing.Color.Red
        Me.Label543.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label543.Location = New System.Drawing.Point(50, 104)
        Me.Label543.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(135, 15)
        Me.Label543.TabIndex = 596
        Me.Label543.Text = "⇒またぎ歯厚誤差"
        '
        'Label544
        '
        Me.Label544.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label544.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label544.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label544.ForeColor = System.Drawing.Color.Navy
        Me.Label544.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label544.Location = New System.Drawing.Point(50, 68)
        Me.Label544.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(187, 16)
        Me.Label544.TabIndex = 595
        Me.Label544.Text = "⇒歯形の法線ピッチ誤差"
        '
        'Label545
        '
        Me.Label545.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label545.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label545.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label545.ForeColor = System.Drawing.Color.Navy
        Me.Label545.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label545.Location = New System.Drawing.Point(18, 86)
        Me.Label545.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(145, 18)
        Me.Label545.TabIndex = 323
        Me.Label545.Text = "・基礎線上バックラッシュバックラッシュ"
        '
        'Label546
        '
        Me.Label546.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label546.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label546.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label546.ForeColor = System.Drawing.Color.Navy
        Me.Label546.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label546.Location = New System.Drawing.Point(18, 49)
        Me.Label546.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(178, 16)
        Me.Label546.TabIndex = 322
        Me.Label546.Text = "・歯形法線上バックラッシュ"
        '
        'Label547
        '
        Me.Label547.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label547.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label547.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label547.ForeColor = System.Drawing.Color.Navy
        Me.Label547.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label547.Location = New System.Drawing.Point(764, 55)
        Me.Label547.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(84, 19)
        Me.Label547.TabIndex = 593
        Me.Label547.Text = "■ 加工"
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Controls.Add(Me.Label548)
        Me.Panel89.Controls.Add(Me.Label549)
        Me.Panel89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel89.Location = New System.Drawing.Point(763, 87)
        Me.Panel89.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(225, 174)
        Me.Panel89.TabIndex = 592
        '
        'Label548
        '
        Me.Label548.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label548.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label548.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label548.ForeColor = System.Drawing.Color.Navy
        Me.Label548.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label548.Location = New System.Drawing.Point(13, 17)
        Me.Label548.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(187, 16)
        Me.Label548.TabIndex = 595
        Me.Label548.Text = "・ピッチ線上バックラッシュ"
        '
        'Label549
        '
        Me.Label549.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label549.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label549.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.Navy
        Me.Label549.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label549.Location = New System.Drawing.Point(38, 44)
        Me.Label549.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(162, 14)
        Me.Label549.TabIndex = 594
        Me.Label549.Text = "⇒加工ラックの歯形修正"
        '
        'Label550
        '
        Me.Label550.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label550.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label550.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label550.ForeColor = System.Drawing.Color.Navy
        Me.Label550.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label550.Location = New System.Drawing.Point(259, 55)
        Me.Label550.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(228, 19)
        Me.Label550.TabIndex = 591
        Me.Label550.Text = "■ バックラッシュ各種"
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel91.Controls.Add(Me.Label562)
        Me.Panel91.Controls.Add(Me.Label555)
        Me.Panel91.Controls.Add(Me.Label582)
        Me.Panel91.Controls.Add(Me.Label580)
        Me.Panel91.Controls.Add(Me.Label578)
        Me.Panel91.Controls.Add(Me.Label568)
        Me.Panel91.Controls.Add(Me.Label569)
        Me.Panel91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel91.Location = New System.Drawing.Point(23, 86)
        Me.Panel91.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(234, 174)
        Me.Panel91.TabIndex = 573
        '
        'Label562
        '
        Me.Label562.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label562.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label562.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label562.ForeColor = System.Drawing.Color.Navy
        Me.Label562.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label562.Location = New System.Drawing.Point(32, 91)
        Me.Label562.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(203, 14)
        Me.Label562.TabIndex = 675
        Me.Label562.Text = "・ピッチ円上（方向）バックラッシュ"
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label555.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label555.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.Navy
        Me.Label555.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label555.Location = New System.Drawing.Point(51, 52)
        Me.Label555.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(187, 16)
        Me.Label555.TabIndex = 676
        Me.Label555.Text = "（バックラッシュ角）"
        '
        'Label582
        '
        Me.Label582.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label582.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label582.ForeColor = System.Drawing.Color.Navy
        Me.Label582.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label582.Location = New System.Drawing.Point(10, 9)
        Me.Label582.Margin = New System.Windows.Forms.Padding(0)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(66, 19)
        Me.Label582.TabIndex = 675
        Me.Label582.Text = "軸直角面上"
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label580
        '
        Me.Label580.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label580.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label580.ForeColor = System.Drawing.Color.Red
        Me.Label580.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label580.Location = New System.Drawing.Point(9, 123)
        Me.Label580.Margin = New System.Windows.Forms.Padding(0)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(67, 19)
        Me.Label580.TabIndex = 675
        Me.Label580.Text = "歯直角面上"
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label578
        '
        Me.Label578.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label578.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label578.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label578.ForeColor = System.Drawing.Color.Navy
        Me.Label578.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label578.Location = New System.Drawing.Point(32, 151)
        Me.Label578.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(208, 15)
        Me.Label578.TabIndex = 595
        Me.Label578.Text = "・ピッチ線上（方向）バックラッシュ"
        '
        'Label568
        '
        Me.Label568.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label568.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label568.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label568.ForeColor = System.Drawing.Color.Navy
        Me.Label568.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label568.Location = New System.Drawing.Point(31, 36)
        Me.Label568.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(187, 16)
        Me.Label568.TabIndex = 321
        Me.Label568.Text = "・角度バックラッシュ　"
        '
        'Label569
        '
        Me.Label569.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label569.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label569.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label569.ForeColor = System.Drawing.Color.Navy
        Me.Label569.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label569.Location = New System.Drawing.Point(31, 73)
        Me.Label569.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(203, 14)
        Me.Label569.TabIndex = 320
        Me.Label569.Text = "・ピッチ線上（方向）バックラッシュ"
        '
        'Label570
        '
        Me.Label570.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label570.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label570.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label570.ForeColor = System.Drawing.Color.Navy
        Me.Label570.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label570.Location = New System.Drawing.Point(23, 55)
        Me.Label570.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(228, 19)
        Me.Label570.TabIndex = 572
        Me.Label570.Text = "■バックラッシュ"
        '
        'Label571
        '
        Me.Label571.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label571.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label571.ForeColor = System.Drawing.Color.Yellow
        Me.Label571.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label571.Location = New System.Drawing.Point(20, 4)
        Me.Label571.Margin = New System.Windows.Forms.Padding(0)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(74, 19)
        Me.Label571.TabIndex = 527
        Me.Label571.Text = "【補足】"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label572
        '
        Me.Label572.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label572.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label572.ForeColor = System.Drawing.Color.Yellow
        Me.Label572.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label572.Location = New System.Drawing.Point(-1, -2)
        Me.Label572.Margin = New System.Windows.Forms.Padding(0)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(1009, 44)
        Me.Label572.TabIndex = 414
        Me.Label572.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label533
        '
        Me.Label533.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label533.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label533.ForeColor = System.Drawing.Color.Navy
        Me.Label533.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label533.Location = New System.Drawing.Point(404, 68)
        Me.Label533.Margin = New System.Windows.Forms.Padding(0)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(66, 19)
        Me.Label533.TabIndex = 665
        Me.Label533.Text = "軸直角面"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.White
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(258, 389)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox17.TabIndex = 607
        Me.PictureBox17.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(19, 389)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox10.TabIndex = 606
        Me.PictureBox10.TabStop = False
        '
        'Label530
        '
        Me.Label530.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label530.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label530.ForeColor = System.Drawing.Color.Navy
        Me.Label530.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label530.Location = New System.Drawing.Point(176, 372)
        Me.Label530.Margin = New System.Windows.Forms.Padding(0)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(66, 19)
        Me.Label530.TabIndex = 664
        Me.Label530.Text = "軸直角面"
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label529
        '
        Me.Label529.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label529.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label529.ForeColor = System.Drawing.Color.Navy
        Me.Label529.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label529.Location = New System.Drawing.Point(430, 372)
        Me.Label529.Margin = New System.Windows.Forms.Padding(0)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(66, 19)
        Me.Label529.TabIndex = 663
        Me.Label529.Text = "軸直角面"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.Color.Navy
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(20, 353)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(200, 19)
        Me.Label38.TabIndex = 608
        Me.Label38.Text = "☆バックラッシュ基本表示"
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label263.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label263.ForeColor = System.Drawing.Color.Navy
        Me.Label263.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label263.Location = New System.Drawing.Point(255, 353)
        Me.Label263.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(200, 19)
        Me.Label263.TabIndex = 609
        Me.Label263.Text = "☆各種バックラッシュ表示"
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label321.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label321.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.Navy
        Me.Label321.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label321.Location = New System.Drawing.Point(734, 67)
        Me.Label321.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(228, 19)
        Me.Label321.TabIndex = 595
        Me.Label321.Text = "■ 評価"
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.Label318)
        Me.Panel61.Controls.Add(Me.Label316)
        Me.Panel61.Controls.Add(Me.Label313)
        Me.Panel61.Controls.Add(Me.Label314)
        Me.Panel61.Controls.Add(Me.Label322)
        Me.Panel61.Controls.Add(Me.Label328)
        Me.Panel61.Controls.Add(Me.Label329)
        Me.Panel61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel61.Location = New System.Drawing.Point(737, 87)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(229, 174)
        Me.Panel61.TabIndex = 594
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label318.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label318.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.Navy
        Me.Label318.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label318.Location = New System.Drawing.Point(18, 13)
        Me.Label318.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(187, 16)
        Me.Label318.TabIndex = 596
        Me.Label318.Text = "・バックラッシュ角"
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label316.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label316.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.Navy
        Me.Label316.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label316.Location = New System.Drawing.Point(50, 31)
        Me.Label316.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(187, 16)
        Me.Label316.TabIndex = 596
        Me.Label316.Text = "⇒ピッチ角の誤差"
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label313.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label313.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.Navy
        Me.Label313.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label313.Location = New System.Drawing.Point(50, 131)
        Me.Label313.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(164, 28)
        Me.Label313.TabIndex = 597
        Me.Label313.Text = "＊またぎ歯厚は転位により異なる．"
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label314.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label314.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.Red
        Me.Label314.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label314.Location = New System.Drawing.Point(50, 104)
        Me.Label314.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(135, 15)
        Me.Label314.TabIndex = 596
        Me.Label314.Text = "⇒またぎ歯厚誤差"
        '
        'Label322
        '
        Me.Label322.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label322.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label322.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.Navy
        Me.Label322.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label322.Location = New System.Drawing.Point(50, 68)
        Me.Label322.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(187, 16)
        Me.Label322.TabIndex = 595
        Me.Label322.Text = "⇒歯形の法線ピッチ誤差"
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label328.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label328.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.Navy
        Me.Label328.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label328.Location = New System.Drawing.Point(18, 86)
        Me.Label328.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(145, 18)
        Me.Label328.TabIndex = 323
        Me.Label328.Text = "・基礎線上バックラッシュバックラッシュ"
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label329.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label329.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.Navy
        Me.Label329.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label329.Location = New System.Drawing.Point(18, 49)
        Me.Label329.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(178, 16)
        Me.Label329.TabIndex = 322
        Me.Label329.Text = "・歯形法線上バックラッシュ"
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label312.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label312.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.Navy
        Me.Label312.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label312.Location = New System.Drawing.Point(498, 55)
        Me.Label312.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(228, 19)
        Me.Label312.TabIndex = 593
        Me.Label312.Text = "■ 加工"
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.Label387)
        Me.Panel60.Controls.Add(Me.Label319)
        Me.Panel60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel60.Location = New System.Drawing.Point(501, 87)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(229, 174)
        Me.Panel60.TabIndex = 592
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label387.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label387.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.Navy
        Me.Label387.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label387.Location = New System.Drawing.Point(4, 17)
        Me.Label387.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(187, 16)
        Me.Label387.TabIndex = 595
        Me.Label387.Text = "・ラックのピッチ線上バックラッシュ"
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label319.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label319.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.Navy
        Me.Label319.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label319.Location = New System.Drawing.Point(38, 44)
        Me.Label319.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(162, 14)
        Me.Label319.TabIndex = 594
        Me.Label319.Text = "⇒加工ラックの歯形修正"
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label277.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label277.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.Navy
        Me.Label277.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label277.Location = New System.Drawing.Point(259, 55)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(228, 19)
        Me.Label277.TabIndex = 591
        Me.Label277.Text = "■ 各種バックラッシュ表示"
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.Label311)
        Me.Panel43.Controls.Add(Me.Label310)
        Me.Panel43.Controls.Add(Me.Label309)
        Me.Panel43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel43.Location = New System.Drawing.Point(262, 87)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(230, 174)
        Me.Panel43.TabIndex = 586
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label311.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label311.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.Navy
        Me.Label311.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label311.Location = New System.Drawing.Point(19, 31)
        Me.Label311.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(178, 16)
        Me.Label311.TabIndex = 324
        Me.Label311.Text = "・基礎円上バックラッシュ"
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label310.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label310.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.Navy
        Me.Label310.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label310.Location = New System.Drawing.Point(19, 49)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(153, 18)
        Me.Label310.TabIndex = 323
        Me.Label310.Text = "・基礎線上バックラッシュバックラッシュ"
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label309.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label309.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.Navy
        Me.Label309.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label309.Location = New System.Drawing.Point(19, 13)
        Me.Label309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(178, 16)
        Me.Label309.TabIndex = 322
        Me.Label309.Text = "・歯形法線上バックラッシュ"
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.Label302)
        Me.Panel57.Controls.Add(Me.Label300)
        Me.Panel57.Controls.Add(Me.Label298)
        Me.Panel57.Controls.Add(Me.Panel58)
        Me.Panel57.Controls.Add(Me.Label271)
        Me.Panel57.Controls.Add(Me.Label268)
        Me.Panel57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel57.Location = New System.Drawing.Point(23, 86)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(232, 175)
        Me.Panel57.TabIndex = 573
        '
        'Label302
        '
        Me.Label302.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label302.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label302.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.Navy
        Me.Label302.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label302.Location = New System.Drawing.Point(148, 15)
        Me.Label302.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(34, 16)
        Me.Label302.TabIndex = 592
        Me.Label302.Text = "αｃ"
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label300.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label300.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!)
        Me.Label300.ForeColor = System.Drawing.Color.Navy
        Me.Label300.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label300.Location = New System.Drawing.Point(202, 26)
        Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(10, 18)
        Me.Label300.TabIndex = 594
        Me.Label300.Text = "R"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label298
        '
        Me.Label298.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label298.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label298.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!)
        Me.Label298.ForeColor = System.Drawing.Color.Navy
        Me.Label298.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label298.Location = New System.Drawing.Point(191, 28)
        Me.Label298.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(40, 18)
        Me.Label298.TabIndex = 592
        Me.Label298.Text = "ｃ"
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.Label373)
        Me.Panel58.Controls.Add(Me.Label317)
        Me.Panel58.Controls.Add(Me.Label282)
        Me.Panel58.Controls.Add(Me.Label391)
        Me.Panel58.Controls.Add(Me.Label390)
        Me.Panel58.Controls.Add(Me.Label389)
        Me.Panel58.Controls.Add(Me.Label377)
        Me.Panel58.Controls.Add(Me.Label388)
        Me.Panel58.Controls.Add(Me.Label308)
        Me.Panel58.Controls.Add(Me.Label296)
        Me.Panel58.Controls.Add(Me.Label291)
        Me.Panel58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel58.Location = New System.Drawing.Point(31, 48)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(181, 112)
        Me.Panel58.TabIndex = 592
        '
        'Label373
        '
        Me.Label373.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label373.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label373.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label373.ForeColor = System.Drawing.Color.Navy
        Me.Label373.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label373.Location = New System.Drawing.Point(54, 45)
        Me.Label373.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(56, 11)
        Me.Label373.TabIndex = 612
        Me.Label373.Text = "圧力角"
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label317.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label317.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label317.ForeColor = System.Drawing.Color.Navy
        Me.Label317.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label317.Location = New System.Drawing.Point(19, 44)
        Me.Label317.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(37, 18)
        Me.Label317.TabIndex = 611
    End Sub


End Class
