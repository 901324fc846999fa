Partial Class HomeManualForm4
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        '
        'Label777
        '
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(176, 19)
        Me.Label777.TabIndex = 284
        Me.Label777.Text = "歯直角モジュール mn 0.2～40mm"
        Me.Label777.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label778
        '
        Me.Label778.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label778.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label778.ForeColor = System.Drawing.Color.Olive
        Me.Label778.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label778.Location = New System.Drawing.Point(298, 0)
        Me.Label778.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label778.Name = "Label778"
        Me.Label778.Size = New System.Drawing.Size(163, 19)
        Me.Label778.TabIndex = 285
        Me.Label778.Text = "基準円直径 d  20～8000mm"
        Me.Label778.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label779
        '
        Me.Label779.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label779.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label779.ForeColor = System.Drawing.Color.Olive
        Me.Label779.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label779.Location = New System.Drawing.Point(477, 0)
        Me.Label779.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label779.Name = "Label779"
        Me.Label779.Size = New System.Drawing.Size(119, 19)
        Me.Label779.TabIndex = 286
        Me.Label779.Text = "周速度 v 25m/s以下 "
        Me.Label779.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label780
        '
        Me.Label780.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label780.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label780.ForeColor = System.Drawing.Color.Olive
        Me.Label780.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label780.Location = New System.Drawing.Point(601, 0)
        Me.Label780.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(174, 19)
        Me.Label780.TabIndex = 287
        Me.Label780.Text = "回転数 n 3600rpm以下 "
        Me.Label780.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label781
        '
        Me.Label781.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label781.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label781.ForeColor = System.Drawing.Color.Olive
        Me.Label781.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label781.Location = New System.Drawing.Point(114, 19)
        Me.Label781.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(132, 19)
        Me.Label781.TabIndex = 289
        Me.Label781.Text = "精度等級  　　N5～N11"
        Me.Label781.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label782
        '
        Me.Label782.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label782.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label782.ForeColor = System.Drawing.Color.Olive
        Me.Label782.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label782.Location = New System.Drawing.Point(298, 19)
        Me.Label782.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(110, 19)
        Me.Label782.TabIndex = 290
        Me.Label782.Text = "歯形　："
        Me.Label782.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label802
        '
        Me.Label802.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label802.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label802.ForeColor = System.Drawing.Color.Olive
        Me.Label802.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label802.Location = New System.Drawing.Point(601, 20)
        Me.Label802.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(232, 21)
        Me.Label802.TabIndex = 283
        Me.Label802.Text = "正面かみあい率２以上及び１以下は適用外"
        Me.Label802.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label784
        '
        Me.Label784.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label784.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label784.ForeColor = System.Drawing.Color.Olive
        Me.Label784.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label784.Location = New System.Drawing.Point(27, 0)
        Me.Label784.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(102, 19)
        Me.Label784.TabIndex = 184
        Me.Label784.Text = "※適用範囲"
        Me.Label784.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel133.Controls.Add(Me.Label786)
        Me.Panel133.Controls.Add(Me.Panel63)
        Me.Panel133.Controls.Add(Me.Label840)
        Me.Panel133.Controls.Add(Me.Panel61)
        Me.Panel133.Controls.Add(Me.Label470)
        Me.Panel133.Controls.Add(Me.Label471)
        Me.Panel133.Controls.Add(Me.Panel135)
        Me.Panel133.Location = New System.Drawing.Point(10, 74)
        Me.Panel133.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(982, 227)
        Me.Panel133.TabIndex = 584
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Controls.Add(Me.Label397)
        Me.Panel63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel63.Location = New System.Drawing.Point(124, 102)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(325, 24)
        Me.Panel63.TabIndex = 514
        '
        'Label397
        '
        Me.Label397.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label397.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label397.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label397.ForeColor = System.Drawing.Color.Maroon
        Me.Label397.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label397.Location = New System.Drawing.Point(5, 5)
        Me.Label397.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(336, 19)
        Me.Label397.TabIndex = 268
        Me.Label397.Text = "σF = (Ft/(mn・b))・(YFS・Yε・Yβ・KA・KV・KFβ)　　"
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.Label415)
        Me.Panel61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel61.Location = New System.Drawing.Point(124, 177)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(325, 24)
        Me.Panel61.TabIndex = 513
        '
        'Label415
        '
        Me.Label415.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label415.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label415.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label415.ForeColor = System.Drawing.Color.Maroon
        Me.Label415.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label415.Location = New System.Drawing.Point(8, 3)
        Me.Label415.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(324, 16)
        Me.Label415.TabIndex = 272
        Me.Label415.Text = "σFP = 1.5・σFlim・YN・YX・BT/SFM"
        '
        'Label470
        '
        Me.Label470.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label470.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label470.ForeColor = System.Drawing.Color.Green
        Me.Label470.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label470.Location = New System.Drawing.Point(82, 151)
        Me.Label470.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(265, 19)
        Me.Label470.TabIndex = 510
        Me.Label470.Text = "●許容歯元曲げ応力　σFP"
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label471
        '
        Me.Label471.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label471.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label471.ForeColor = System.Drawing.Color.Green
        Me.Label471.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label471.Location = New System.Drawing.Point(84, 77)
        Me.Label471.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(145, 19)
        Me.Label471.TabIndex = 509
        Me.Label471.Text = "●歯元曲げ応力　σF"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel135.Controls.Add(Me.Label841)
        Me.Panel135.Location = New System.Drawing.Point(0, 0)
        Me.Panel135.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(978, 27)
        Me.Panel135.TabIndex = 507
        '
        'Label786
        '
        Me.Label786.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label786.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label786.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label786.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label786.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label786.Location = New System.Drawing.Point(133, 49)
        Me.Label786.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(113, 14)
        Me.Label786.TabIndex = 353
        Me.Label786.Text = "σF ≦σFP/SFB"
        '
        'Label840
        '
        Me.Label840.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label840.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label840.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label840.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label840.Location = New System.Drawing.Point(38, 46)
        Me.Label840.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(102, 19)
        Me.Label840.TabIndex = 460
        Me.Label840.Text = "許容条件"
        Me.Label840.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label841
        '
        Me.Label841.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label841.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label841.ForeColor = System.Drawing.Color.Yellow
        Me.Label841.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label841.Location = New System.Drawing.Point(13, 5)
        Me.Label841.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(158, 19)
        Me.Label841.TabIndex = 297
        Me.Label841.Text = "曲げ強さ（1）"
        Me.Label841.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.Label106)
        Me.Panel39.Controls.Add(Me.Label870)
        Me.Panel39.ForeColor = System.Drawing.Color.Yellow
        Me.Panel39.Location = New System.Drawing.Point(3, 3)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(1007, 41)
        Me.Panel39.TabIndex = 595
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label106.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(38, 9)
        Me.Label106.Margin = New System.Windows.Forms.Padding(0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(220, 19)
        Me.Label106.TabIndex = 539
        Me.Label106.Text = "【JGMAの解法】　（曲げ強さ）"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label870
        '
        Me.Label870.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label870.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label870.ForeColor = System.Drawing.Color.Black
        Me.Label870.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label870.Location = New System.Drawing.Point(289, 14)
        Me.Label870.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(583, 19)
        Me.Label870.TabIndex = 586
        Me.Label870.Text = "※日本歯車工業会（JGMA）規格による強度の解法です．"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel85)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage6.TabIndex = 7
        Me.TabPage6.Text = "⑦"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel85.Controls.Add(Me.Panel47)
        Me.Panel85.Controls.Add(Me.Panel84)
        Me.Panel85.Location = New System.Drawing.Point(-2, 0)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(1017, 618)
        Me.Panel85.TabIndex = 575
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel47.Controls.Add(Me.Panel128)
        Me.Panel47.Controls.Add(Me.Panel130)
        Me.Panel47.Controls.Add(Me.Panel49)
        Me.Panel47.Controls.Add(Me.Panel50)
        Me.Panel47.Controls.Add(Me.Panel52)
        Me.Panel47.Location = New System.Drawing.Point(3, 47)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(1007, 564)
        Me.Panel47.TabIndex = 596
        '
        'Panel128
        '
        Me.Panel128.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel128.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel128.Controls.Add(Me.Label791)
        Me.Panel128.Controls.Add(Me.Label404)
        Me.Panel128.Controls.Add(Me.Label826)
        Me.Panel128.Controls.Add(Me.Label53)
        Me.Panel128.Controls.Add(Me.Panel64)
        Me.Panel128.Controls.Add(Me.Panel62)
        Me.Panel128.Controls.Add(Me.Label473)
        Me.Panel128.Controls.Add(Me.Label472)
        Me.Panel128.Controls.Add(Me.Panel25)
        Me.Panel128.Location = New System.Drawing.Point(18, 96)
        Me.Panel128.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(981, 206)
        Me.Panel128.TabIndex = 579
        '
        'Label404
        '
        Me.Label404.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label404.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label404.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label404.ForeColor = System.Drawing.Color.Black
        Me.Label404.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label404.Location = New System.Drawing.Point(711, 91)
        Me.Label404.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(87, 14)
        Me.Label404.TabIndex = 615
        Me.Label404.Text = "オリジナル式"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(664, 88)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(39, 19)
        Me.Label53.TabIndex = 613
        Me.Label53.Text = "←←"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(4, 9)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 13)
        Me.Label11.TabIndex = 610
        Me.Label11.Text = "※b＝bH　：有効歯幅"
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label266.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label266.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label266.ForeColor = System.Drawing.Color.Black
        Me.Label266.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label266.Location = New System.Drawing.Point(4, 22)
        Me.Label266.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(186, 15)
        Me.Label266.TabIndex = 604
        Me.Label266.Text = "※ i＝u　：歯数比（Z2/Z1）"
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.Label448)
        Me.Panel64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel64.Location = New System.Drawing.Point(108, 168)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(360, 24)
        Me.Panel64.TabIndex = 603
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label448.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label448.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label448.ForeColor = System.Drawing.Color.Maroon
        Me.Label448.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label448.Location = New System.Drawing.Point(6, 7)
        Me.Label448.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(353, 20)
        Me.Label448.TabIndex = 268
        Me.Label448.Text = "σHP = σHlim・(ZN・ZL・ZV・ZR・ZW・ZX)/SHmim"
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.Label408)
        Me.Panel62.Controls.Add(Me.Label401)
        Me.Panel62.Controls.Add(Me.Label394)
        Me.Panel62.Controls.Add(Me.Label417)
        Me.Panel62.Controls.Add(Me.Label403)
        Me.Panel62.Controls.Add(Me.Label441)
        Me.Panel62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel62.Location = New System.Drawing.Point(111, 81)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(542, 35)
        Me.Panel62.TabIndex = 602
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label408.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label408.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label408.ForeColor = System.Drawing.Color.Black
        Me.Label408.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label408.Location = New System.Drawing.Point(349, 6)
        Me.Label408.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(21, 19)
        Me.Label408.TabIndex = 605
        Me.Label408.Text = "√　"
        '
        'Label401
        '
        Me.Label401.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label401.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label401.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label401.ForeColor = System.Drawing.Color.Black
        Me.Label401.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label401.Location = New System.Drawing.Point(368, -6)
        Me.Label401.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(223, 16)
        Me.Label401.TabIndex = 604
        Me.Label401.Text = "_________________________________"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label394.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label394.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label394.ForeColor = System.Drawing.Color.Maroon
        Me.Label394.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label394.Location = New System.Drawing.Point(339, 10)
        Me.Label394.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(293, 17)
        Me.Label394.TabIndex = 269
        Me.Label394.Text = "・√  (KA・KV・KHβ・KHα)"
        '
        'Label417
        '
        Me.Label417.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label417.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label417.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label417.ForeColor = System.Drawing.Color.Black
        Me.Label417.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label417.Location = New System.Drawing.Point(180, 4)
        Me.Label417.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(20, 19)
        Me.Label417.TabIndex = 606
        Me.Label417.Text = "√　"
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label403.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label403.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label403.ForeColor = System.Drawing.Color.Black
        Me.Label403.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label403.Location = New System.Drawing.Point(192, -6)
        Me.Label403.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(149, 15)
        Me.Label403.TabIndex = 605
        Me.Label403.Text = "_____________________________________"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label441
        '
        Me.Label441.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label441.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label441.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label441.ForeColor = System.Drawing.Color.Maroon
        Me.Label441.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label441.Location = New System.Drawing.Point(4, 12)
        Me.Label441.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(491, 15)
        Me.Label441.TabIndex = 268
        Me.Label441.Text = "σH = (ZH・ZC・ZE・Zε・Zβ)・√ ((Fｔ/(d・b))・((i＋1)/i))"
        '
        'Label473
        '
        Me.Label473.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label473.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label473.ForeColor = System.Drawing.Color.Green
        Me.Label473.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label473.Location = New System.Drawing.Point(75, 56)
        Me.Label473.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(116, 19)
        Me.Label473.TabIndex = 600
        Me.Label473.Text = "●接触応力　σH"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label472
        '
        Me.Label472.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label472.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label472.ForeColor = System.Drawing.Color.Green
        Me.Label472.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label472.Location = New System.Drawing.Point(75, 145)
        Me.Label472.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(269, 19)
        Me.Label472.TabIndex = 601
        Me.Label472.Text = "●許容接触応力　σHP"
        Me.Label472.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel130
        '
        Me.Panel130.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel130.Controls.Add(Me.Label828)
        Me.Panel130.Location = New System.Drawing.Point(17, 69)
        Me.Panel130.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(982, 27)
        Me.Panel130.TabIndex = 578
        '
        'Label791
        '
        Me.Label791.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label791.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label791.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label791.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label791.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label791.Location = New System.Drawing.Point(117, 25)
        Me.Label791.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(113, 14)
        Me.Label791.TabIndex = 368
        Me.Label791.Text = "σH≦σHP/SHB"
        '
        'Label826
        '
        Me.Label826.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label826.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label826.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label826.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label826.Location = New System.Drawing.Point(40, 22)
        Me.Label826.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(69, 19)
        Me.Label826.TabIndex = 437
        Me.Label826.Text = "許容条件"
        Me.Label826.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label828
        '
        Me.Label828.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label828.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label828.ForeColor = System.Drawing.Color.Yellow
        Me.Label828.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label828.Location = New System.Drawing.Point(20, 4)
        Me.Label828.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(102, 19)
        Me.Label828.TabIndex = 297
        Me.Label828.Text = "歯面強さ（1）"
        Me.Label828.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel49.Controls.Add(Me.Label300)
        Me.Panel49.Controls.Add(Me.Label301)
        Me.Panel49.Controls.Add(Me.Label304)
        Me.Panel49.Controls.Add(Me.Label306)
        Me.Panel49.Controls.Add(Me.Label308)
        Me.Panel49.Controls.Add(Me.Label309)
        Me.Panel49.Controls.Add(Me.Label312)
        Me.Panel49.Controls.Add(Me.Label313)
        Me.Panel49.Controls.Add(Me.Label314)
        Me.Panel49.Controls.Add(Me.Label315)
        Me.Panel49.Controls.Add(Me.Label317)
        Me.Panel49.Location = New System.Drawing.Point(17, 12)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(982, 46)
        Me.Panel49.TabIndex = 576
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label300.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.Olive
        Me.Label300.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label300.Location = New System.Drawing.Point(748, 2)
        Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(143, 19)
        Me.Label300.TabIndex = 288
        Me.Label300.Text = "ねじれ角 β 30度以下"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label301.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.Olive
        Me.Label301.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label301.Location = New System.Drawing.Point(477, 19)
        Me.Label301.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(110, 19)
        Me.Label301.TabIndex = 291
        Me.Label301.Text = "標準基準ラック歯形"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label304
        '
        Me.Label304.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label304.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.Olive
        Me.Label304.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label304.Location = New System.Drawing.Point(343, 21)
        Me.Label304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(140, 15)
        Me.Label304.TabIndex = 301
        Me.Label304.Text = "インボリュート歯車歯形"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label306.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.Olive
        Me.Label306.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label306.Location = New System.Drawing.Point(114, 0)
        Me.Label306.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(176, 19)
        Me.Label306.TabIndex = 284
        Me.Label306.Text = "歯直角モジュール mn 0.2～40mm"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label308.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.Olive
        Me.Label308.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label308.Location = New System.Drawing.Point(298, 0)
        Me.Label308.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(163, 19)
        Me.Label308.TabIndex = 285
        Me.Label308.Text = "基準円直径 d  20～8000mm"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label309.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.Olive
        Me.Label309.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label309.Location = New System.Drawing.Point(477, 0)
        Me.Label309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(119, 19)
        Me.Label309.TabIndex = 286
        Me.Label309.Text = "周速度 v 25m/s以下 "
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label312.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.Olive
        Me.Label312.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label312.Location = New System.Drawing.Point(601, 0)
        Me.Label312.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(174, 19)
        Me.Label312.TabIndex = 287
        Me.Label312.Text = "回転数 n 3600rpm以下 "
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label313.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.Olive
        Me.Label313.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label313.Location = New System.Drawing.Point(114, 19)
        Me.Label313.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(132, 19)
        Me.Label313.TabIndex = 289
        Me.Label313.Text = "精度等級  　　N5～N11"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label314.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.Olive
        Me.Label314.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label314.Location = New System.Drawing.Point(298, 19)
        Me.Label314.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(110, 19)
        Me.Label314.TabIndex = 290
        Me.Label314.Text = "歯形　："
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label315.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.Olive
        Me.Label315.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label315.Location = New System.Drawing.Point(601, 20)
        Me.Label315.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(232, 21)
        Me.Label315.TabIndex = 283
        Me.Label315.Text = "正面かみあい率２以上及び１以下は適用外"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label317.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label317.ForeColor = System.Drawing.Color.Olive
        Me.Label317.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label317.Location = New System.Drawing.Point(27, 0)
        Me.Label317.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(102, 19)
        Me.Label317.TabIndex = 184
        Me.Label317.Text = "※適用範囲"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel50.Controls.Add(Me.Label344)
        Me.Panel50.Controls.Add(Me.Label25)
        Me.Panel50.Controls.Add(Me.Label345)
        Me.Panel50.Controls.Add(Me.Label26)
        Me.Panel50.Controls.Add(Me.Panel28)
        Me.Panel50.Controls.Add(Me.Panel34)
        Me.Panel50.Controls.Add(Me.Label338)
        Me.Panel50.Controls.Add(Me.Label340)
        Me.Panel50.Controls.Add(Me.Label341)
        Me.Panel50.Controls.Add(Me.Label343)
        Me.Panel50.Location = New System.Drawing.Point(18, 335)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(981, 219)
        Me.Panel50.TabIndex = 575
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.Label274)
        Me.Panel34.Controls.Add(Me.Label91)
        Me.Panel34.Controls.Add(Me.Label92)
        Me.Panel34.Controls.Add(Me.Label69)
        Me.Panel34.Location = New System.Drawing.Point(113, 102)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(542, 74)
        Me.Panel34.TabIndex = 613
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label274.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label274.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label274.ForeColor = System.Drawing.Color.Maroon
        Me.Label274.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label274.Location = New System.Drawing.Point(348, 2)
        Me.Label274.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(10, 20)
        Me.Label274.TabIndex = 594
        Me.Label274.Text = "2"
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Maroon
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(88, 2)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(10, 20)
        Me.Label91.TabIndex = 269
        Me.Label91.Text = "2"
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(40, 40)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(353, 20)
        Me.Label92.TabIndex = 268
        Me.Label92.Text = "σHP = σHlim・(ZN・ZL・ZV・ZR・ZW・ZX)/SHmin"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Maroon
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(4, 9)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(682, 20)
        Me.Label69.TabIndex = 262
        Me.Label69.Text = " Ftlim = σHP　・d・b・(i/(i＋1))・(1/(ZH・ZC・ZE・Zε・Zβ))　・(1/(KA・K'V・K'Hβ・K'Hα))"
        '
        'Label396
        '
        Me.Label396.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label396.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label396.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label396.ForeColor = System.Drawing.Color.Black
        Me.Label396.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label396.Location = New System.Drawing.Point(4, 24)
        Me.Label396.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(186, 15)
        Me.Label396.TabIndex = 606
        Me.Label396.Text = "※ i＝u　：歯数比（Z2/Z1）"
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label338.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label338.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label338.ForeColor = System.Drawing.Color.Olive
        Me.Label338.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label338.Location = New System.Drawing.Point(174, 49)
        Me.Label338.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(280, 16)
        Me.Label338.TabIndex = 471
        Me.Label338.Text = "※基準円（基準ピッチ円）上の呼び接線力"
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label310.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label310.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label310.ForeColor = System.Drawing.Color.Black
        Me.Label310.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label310.Location = New System.Drawing.Point(4, 6)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(173, 18)
        Me.Label310.TabIndex = 607
        Me.Label310.Text = "※b＝bH　：有効歯幅"
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label340.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label340.ForeColor = System.Drawing.Color.Green
        Me.Label340.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label340.Location = New System.Drawing.Point(75, 83)
        Me.Label340.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(144, 16)
        Me.Label340.TabIndex = 362
        Me.Label340.Text = "●許容接線力　Ftlim"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label341.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label341.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label341.ForeColor = System.Drawing.Color.Olive
        Me.Label341.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label341.Location = New System.Drawing.Point(226, 85)
        Me.Label341.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(241, 17)
        Me.Label341.TabIndex = 275
        Me.Label341.Text = "※基準円（基準ピッチ円）上の許容接線力"
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label343.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label343.ForeColor = System.Drawing.Color.Green
        Me.Label343.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label343.Location = New System.Drawing.Point(75, 49)
        Me.Label343.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(144, 16)
        Me.Label343.TabIndex = 470
        Me.Label343.Text = "●接線力　Ft"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel52.Controls.Add(Me.Label346)
        Me.Panel52.Location = New System.Drawing.Point(18, 311)
    End Sub

End Class
