Partial Class HomeManualForm4
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
            '
            'Label9
            '
            Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label9.ForeColor = System.Drawing.Color.Black
            Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label9.Location = New System.Drawing.Point(33, 10)
            Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label9.Name = "Label9"
            Me.Label9.Size = New System.Drawing.Size(52, 19)
            Me.Label9.TabIndex = 382
            Me.Label9.Text = "ホーム"
            '
            'Panel5
            '
            Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel5.Controls.Add(Me.Label104)
            Me.Panel5.Controls.Add(Me.Label103)
            Me.Panel5.Controls.Add(Me.Label102)
            Me.Panel5.Controls.Add(Me.Label101)
            Me.Panel5.Controls.Add(Me.Label10)
            Me.Panel5.Controls.Add(Me.Label30)
            Me.Panel5.Controls.Add(Me.Label95)
            Me.Panel5.Controls.Add(Me.Label7)
            Me.Panel5.Controls.Add(Me.Label6)
            Me.Panel5.Controls.Add(Me.Label15)
            Me.Panel5.Controls.Add(Me.Label282)
            Me.Panel5.Controls.Add(Me.Label16)
            Me.Panel5.Controls.Add(Me.Label17)
            Me.Panel5.Controls.Add(Me.Label20)
            Me.Panel5.Controls.Add(Me.Label22)
            Me.Panel5.Controls.Add(Me.Label36)
            Me.Panel5.Controls.Add(Me.Label41)
            Me.Panel5.Controls.Add(Me.Label51)
            Me.Panel5.Location = New System.Drawing.Point(23, 35)
            Me.Panel5.Name = "Panel5"
            Me.Panel5.Size = New System.Drawing.Size(967, 291)
            Me.Panel5.TabIndex = 361
            '
            'Label104
            '
            Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label104.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label104.ForeColor = System.Drawing.Color.Black
            Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label104.Location = New System.Drawing.Point(522, 184)
            Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label104.Name = "Label104"
            Me.Label104.Size = New System.Drawing.Size(465, 13)
            Me.Label104.TabIndex = 543
            Me.Label104.Text = "※JGMA6101-01(1988)，JGMA6102-01(1989)に基づいて計算を簡素化したものです．"
            '
            'Label103
            '
            Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label103.ForeColor = System.Drawing.Color.Black
            Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label103.Location = New System.Drawing.Point(180, 262)
            Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label103.Name = "Label103"
            Me.Label103.Size = New System.Drawing.Size(741, 19)
            Me.Label103.TabIndex = 542
            Me.Label103.Text = "平歯車およびはすば歯車の歯面強さ計算式　日本歯車工業会歯車規格委員会　2009年1月　日本歯車工業会"
            '
            'Label102
            '
            Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label102.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label102.ForeColor = System.Drawing.Color.Black
            Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label102.Location = New System.Drawing.Point(180, 227)
            Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label102.Name = "Label102"
            Me.Label102.Size = New System.Drawing.Size(741, 14)
            Me.Label102.TabIndex = 541
            Me.Label102.Text = "平歯車およびはすば歯車の曲げ強さ計算式　日本歯車工業会歯車規格委員会　2007年7月　日本歯車工業会"
            '
            'Label101
            '
            Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label101.ForeColor = System.Drawing.Color.Black
            Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label101.Location = New System.Drawing.Point(180, 199)
            Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label101.Name = "Label101"
            Me.Label101.Size = New System.Drawing.Size(741, 14)
            Me.Label101.TabIndex = 540
            Me.Label101.Text = "平歯車およびはすば歯車の強さ簡易計算式　日本歯車工業会歯車規格委員会　2000年5月　日本歯車工業会"
            '
            'Label10
            '
            Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label10.ForeColor = System.Drawing.Color.Black
            Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label10.Location = New System.Drawing.Point(132, 243)
            Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label10.Name = "Label10"
            Me.Label10.Size = New System.Drawing.Size(741, 12)
            Me.Label10.TabIndex = 539
            Me.Label10.Text = "日本歯車工業会（JGMA）規格　歯面強さ計算式　JGMA 6102-02(2009)"
            '
            'Label30
            '
            Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label30.ForeColor = System.Drawing.Color.Black
            Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label30.Location = New System.Drawing.Point(132, 213)
            Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label30.Name = "Label30"
            Me.Label30.Size = New System.Drawing.Size(741, 11)
            Me.Label30.TabIndex = 538
            Me.Label30.Text = "日本歯車工業会（JGMA）規格　曲げ強さ計算式　JGMA 6101-02(2007)"
            '
            'Label95
            '
            Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label95.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label95.ForeColor = System.Drawing.Color.Black
            Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label95.Location = New System.Drawing.Point(132, 184)
            Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label95.Name = "Label95"
            Me.Label95.Size = New System.Drawing.Size(416, 15)
            Me.Label95.TabIndex = 537
            Me.Label95.Text = "日本歯車工業会（JGMA）規格　強さ簡易計算式　JGMA/TR 0002(2000)"
            '
            'Label7
            '
            Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label7.ForeColor = System.Drawing.Color.Black
            Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label7.Location = New System.Drawing.Point(45, 180)
            Me.Label7.Margin = New System.Windows.Forms.Padding(0)
            Me.Label7.Name = "Label7"
            Me.Label7.Size = New System.Drawing.Size(67, 19)
            Me.Label7.TabIndex = 536
            Me.Label7.Text = "【参考文献】"
            Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label6
            '
            Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label6.ForeColor = System.Drawing.Color.Black
            Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label6.Location = New System.Drawing.Point(45, 110)
            Me.Label6.Margin = New System.Windows.Forms.Padding(0)
            Me.Label6.Name = "Label6"
            Me.Label6.Size = New System.Drawing.Size(67, 19)
            Me.Label6.TabIndex = 535
            Me.Label6.Text = "【参考文献】"
            Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label15
            '
            Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label15.ForeColor = System.Drawing.Color.Black
            Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label15.Location = New System.Drawing.Point(132, 114)
            Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label15.Name = "Label15"
            Me.Label15.Size = New System.Drawing.Size(520, 15)
            Me.Label15.TabIndex = 318
            Me.Label15.Text = "機械工学便覧　日本機械学会編　改訂第６版　(1975)　日本機械学会"
            '
            'Label282
            '
            Me.Label282.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label282.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label282.ForeColor = System.Drawing.Color.Black
            Me.Label282.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label282.Location = New System.Drawing.Point(45, 44)
            Me.Label282.Margin = New System.Windows.Forms.Padding(0)
            Me.Label282.Name = "Label282"
            Me.Label282.Size = New System.Drawing.Size(67, 19)
            Me.Label282.TabIndex = 534
            Me.Label282.Text = "【参考文献】"
            Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label16
            '
            Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label16.ForeColor = System.Drawing.Color.Black
            Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label16.Location = New System.Drawing.Point(183, 84)
            Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label16.Name = "Label16"
            Me.Label16.Size = New System.Drawing.Size(441, 19)
            Me.Label16.TabIndex = 511
            Me.Label16.Text = "※下記の日本機械学会（JSME）ハンドブックによる強度の解法です．"
            '
            'Label17
            '
            Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label17.ForeColor = System.Drawing.Color.Black
            Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label17.Location = New System.Drawing.Point(183, 20)
            Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label17.Name = "Label17"
            Me.Label17.Size = New System.Drawing.Size(441, 15)
            Me.Label17.TabIndex = 321
            Me.Label17.Text = "※下記の書籍「実用歯車設計法（杉田稔著）」，その他の文献を参考にしています．"
            '
            'Label20
            '
            Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label20.ForeColor = System.Drawing.Color.Black
            Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label20.Location = New System.Drawing.Point(16, 81)
            Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label20.Name = "Label20"
            Me.Label20.Size = New System.Drawing.Size(113, 18)
            Me.Label20.TabIndex = 319
            Me.Label20.Text = "JSMEによる解法"
            Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label22
            '
            Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label22.ForeColor = System.Drawing.Color.Black
            Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label22.Location = New System.Drawing.Point(132, 47)
            Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label22.Name = "Label22"
            Me.Label22.Size = New System.Drawing.Size(492, 16)
            Me.Label22.TabIndex = 317
            Me.Label22.Text = "実用歯車設計法　杉田稔著　昭和55年12月25日(1980)　初版３刷発行　日刊工業新聞社　"
            '
            'Label36
            '
            Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label36.ForeColor = System.Drawing.Color.Black
            Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label36.Location = New System.Drawing.Point(16, 17)
            Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label36.Name = "Label36"
            Me.Label36.Size = New System.Drawing.Size(244, 18)
            Me.Label36.TabIndex = 42
            Me.Label36.Text = "ルイスの式等による解法"
            Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label41
            '
            Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label41.ForeColor = System.Drawing.Color.Black
            Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label41.Location = New System.Drawing.Point(183, 149)
            Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label41.Name = "Label41"
            Me.Label41.Size = New System.Drawing.Size(583, 22)
            Me.Label41.TabIndex = 525
            Me.Label41.Text = "※下記の日本歯車工業会（JGMA）規格による強度の解法です．"
            '
            'Label51
            '
            Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label51.ForeColor = System.Drawing.Color.Black
            Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label51.Location = New System.Drawing.Point(16, 146)
            Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label51.Name = "Label51"
            Me.Label51.Size = New System.Drawing.Size(142, 18)
            Me.Label51.TabIndex = 320
            Me.Label51.Text = "JGMA規格による解法"
            Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label54
            '
            Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
            Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label54.Location = New System.Drawing.Point(20, 13)
            Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label54.Name = "Label54"
            Me.Label54.Size = New System.Drawing.Size(110, 19)
            Me.Label54.TabIndex = 362
            Me.Label54.Text = "■強度の解法"
            Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Panel73
            '
            Me.Panel73.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel73.Controls.Add(Me.Label4)
            Me.Panel73.Controls.Add(Me.Label489)
            Me.Panel73.ForeColor = System.Drawing.Color.Yellow
            Me.Panel73.Location = New System.Drawing.Point(3, 3)
            Me.Panel73.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel73.Name = "Panel73"
            Me.Panel73.Size = New System.Drawing.Size(1005, 41)
            Me.Panel73.TabIndex = 595
            '
            'Label4
            '
            Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
            Me.Label4.ForeColor = System.Drawing.Color.Black
            Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label4.Location = New System.Drawing.Point(358, 10)
            Me.Label4.Margin = New System.Windows.Forms.Padding(0)
            Me.Label4.Name = "Label4"
            Me.Label4.Size = New System.Drawing.Size(202, 19)
            Me.Label4.TabIndex = 535
            Me.Label4.Text = "【強度の解法と解析手順】"
            Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label489
            '
            Me.Label489.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label489.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
            Me.Label489.ForeColor = System.Drawing.Color.Black
            Me.Label489.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label489.Location = New System.Drawing.Point(10, 6)
            Me.Label489.Margin = New System.Windows.Forms.Padding(0)
            Me.Label489.Name = "Label489"
            Me.Label489.Size = New System.Drawing.Size(144, 23)
            Me.Label489.TabIndex = 466
            Me.Label489.Text = "※強度解法"
            Me.Label489.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'TabPage2
            '
            Me.TabPage2.Controls.Add(Me.Panel78)
            Me.TabPage2.Location = New System.Drawing.Point(4, 22)
            Me.TabPage2.Name = "TabPage2"
            Me.TabPage2.Size = New System.Drawing.Size(1013, 618)
            Me.TabPage2.TabIndex = 4
            Me.TabPage2.Text = "②"
            Me.TabPage2.UseVisualStyleBackColor = True
            '
            'Panel78
            '
            Me.Panel78.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
            Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel78.Controls.Add(Me.Panel14)
            Me.Panel78.Controls.Add(Me.Panel75)
            Me.Panel78.Location = New System.Drawing.Point(-2, 0)
            Me.Panel78.Name = "Panel78"
            Me.Panel78.Size = New System.Drawing.Size(1017, 618)
            Me.Panel78.TabIndex = 575
            '
            'Panel14
            '
            Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel14.Controls.Add(Me.Panel15)
            Me.Panel14.Controls.Add(Me.Panel21)
            Me.Panel14.Location = New System.Drawing.Point(3, 47)
            Me.Panel14.Name = "Panel14"
            Me.Panel14.Size = New System.Drawing.Size(1007, 564)
            Me.Panel14.TabIndex = 596
            '
            'Panel15
            '
            Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel15.Controls.Add(Me.Label164)
            Me.Panel15.Controls.Add(Me.Label348)
            Me.Panel15.Controls.Add(Me.Label34)
            Me.Panel15.Controls.Add(Me.Label166)
            Me.Panel15.Controls.Add(Me.Panel6)
            Me.Panel15.Controls.Add(Me.Panel16)
            Me.Panel15.Controls.Add(Me.Label172)
            Me.Panel15.Controls.Add(Me.Label173)
            Me.Panel15.Controls.Add(Me.Label175)
            Me.Panel15.Controls.Add(Me.Label176)
            Me.Panel15.Controls.Add(Me.Label177)
            Me.Panel15.Controls.Add(Me.Panel20)
            Me.Panel15.Location = New System.Drawing.Point(17, 248)
            Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel15.Name = "Panel15"
            Me.Panel15.Size = New System.Drawing.Size(973, 305)
            Me.Panel15.TabIndex = 513
            '
            'Label33
            '
            Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label33.ForeColor = System.Drawing.Color.Black
            Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label33.Location = New System.Drawing.Point(4, 26)
            Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label33.Name = "Label33"
            Me.Label33.Size = New System.Drawing.Size(262, 19)
            Me.Label33.TabIndex = 533
            Me.Label33.Text = "※Khω＝Kh　：比応力係数"
            '
            'Label348
            '
            Me.Label348.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label348.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label348.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label348.ForeColor = System.Drawing.Color.Black
            Me.Label348.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label348.Location = New System.Drawing.Point(559, 150)
            Me.Label348.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label348.Name = "Label348"
            Me.Label348.Size = New System.Drawing.Size(94, 19)
            Me.Label348.TabIndex = 532
            Me.Label348.Text = "オリジナル式"
            '
            'Label34
            '
            Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label34.ForeColor = System.Drawing.Color.Black
            Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label34.Location = New System.Drawing.Point(502, 150)
            Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label34.Name = "Label34"
            Me.Label34.Size = New System.Drawing.Size(45, 19)
            Me.Label34.TabIndex = 531
            Me.Label34.Text = "←←"
            '
            'Panel6
            '
            Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Panel6.Controls.Add(Me.Label134)
            Me.Panel6.Controls.Add(Me.Label77)
            Me.Panel6.Controls.Add(Me.Label33)
            Me.Panel6.Controls.Add(Me.Label262)
            Me.Panel6.Location = New System.Drawing.Point(657, 150)
            Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel6.Name = "Panel6"
            Me.Panel6.Size = New System.Drawing.Size(222, 83)
            Me.Panel6.TabIndex = 528
            '
            'Label262
            '
            Me.Label262.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label262.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label262.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label262.ForeColor = System.Drawing.Color.Black
            Me.Label262.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label262.Location = New System.Drawing.Point(4, 57)
            Me.Label262.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label262.Name = "Label262"
            Me.Label262.Size = New System.Drawing.Size(276, 19)
            Me.Label262.TabIndex = 530
            Me.Label262.Text = "※βP＝β0　：ピッチ円筒上ねじれ角"
            '
            'Panel16
            '
            Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel16.Controls.Add(Me.Label165)
            Me.Panel16.Location = New System.Drawing.Point(0, 0)
            Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel16.Name = "Panel16"
            Me.Panel16.Size = New System.Drawing.Size(971, 29)
            Me.Panel16.TabIndex = 508
            '
            'Label164
            '
            Me.Label164.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label164.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label164.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Label164.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label164.Location = New System.Drawing.Point(116, 52)
            Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label164.Name = "Label164"
            Me.Label164.Size = New System.Drawing.Size(147, 16)
            Me.Label164.TabIndex = 299
            Me.Label164.Text = "Ft ≦ Ftlim"
            '
            'Label165
            '
            Me.Label165.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Label165.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
            Me.Label165.ForeColor = System.Drawing.Color.Yellow
            Me.Label165.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label165.Location = New System.Drawing.Point(20, 4)
            Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label165.Name = "Label165"
            Me.Label165.Size = New System.Drawing.Size(102, 19)
            Me.Label165.TabIndex = 469
            Me.Label165.Text = "歯面強さ"
            Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label166
            '
            Me.Label166.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label166.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Label166.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label166.Location = New System.Drawing.Point(23, 49)
            Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label166.Name = "Label166"
            Me.Label166.Size = New System.Drawing.Size(102, 19)
            Me.Label166.TabIndex = 300
            Me.Label166.Text = "許容条件"
            Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label77
            '
            Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label77.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label77.ForeColor = System.Drawing.Color.Black
            Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label77.Location = New System.Drawing.Point(4, 7)
            Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label77.Name = "Label77"
            Me.Label77.Size = New System.Drawing.Size(115, 19)
            Me.Label77.TabIndex = 529
            Me.Label77.Text = "※Ftlim＝W"
            '
            'Label172
            '
            Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label172.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label172.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label172.ForeColor = System.Drawing.Color.Black
            Me.Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label172.Location = New System.Drawing.Point(158, 84)
            Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label172.Name = "Label172"
            Me.Label172.Size = New System.Drawing.Size(280, 16)
            Me.Label172.TabIndex = 473
            Me.Label172.Text = "※基準円（基準ピッチ円）上の呼び接線力"
            '
            'Label173
            '
            Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label173.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label173.ForeColor = System.Drawing.Color.Green
            Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label173.Location = New System.Drawing.Point(43, 82)
            Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label173.Name = "Label173"
            Me.Label173.Size = New System.Drawing.Size(144, 16)
            Me.Label173.TabIndex = 470
            Me.Label173.Text = "●接線力　Ft"
            Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label175
            '
            Me.Label175.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label175.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label175.ForeColor = System.Drawing.Color.Green
            Me.Label175.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label175.Location = New System.Drawing.Point(43, 117)
            Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label175.Name = "Label175"
            Me.Label175.Size = New System.Drawing.Size(144, 16)
            Me.Label175.TabIndex = 468
            Me.Label175.Text = "●許容接線力　Ftlim"
            Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label176
            '
            Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label176.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label176.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label176.ForeColor = System.Drawing.Color.Black
            Me.Label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label176.Location = New System.Drawing.Point(68, 221)
            Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label176.Name = "Label176"
            Me.Label176.Size = New System.Drawing.Size(141, 18)
            Me.Label176.TabIndex = 302
            Me.Label176.Text = "※平歯車(βP＝0)の場合"
            '
            'Label177
            '
            Me.Label177.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label177.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label177.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label177.ForeColor = System.Drawing.Color.Maroon
            Me.Label177.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label177.Location = New System.Drawing.Point(116, 248)
            Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label177.Name = "Label177"
            Me.Label177.Size = New System.Drawing.Size(267, 18)
            Me.Label177.TabIndex = 297
            Me.Label177.Text = "Ftlim＝Khω・（Z1・ms・b・（2・Z2/（Z1+Z2）））"
            '
            'Panel20
            '
            Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Panel20.Controls.Add(Me.Label178)
            Me.Panel20.Controls.Add(Me.Label179)
            Me.Panel20.Location = New System.Drawing.Point(85, 142)
            Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel20.Name = "Panel20"
            Me.Panel20.Size = New System.Drawing.Size(391, 27)
            Me.Panel20.TabIndex = 467
            '
            'Label178
            '
            Me.Label178.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label178.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label178.ForeColor = System.Drawing.Color.Maroon
            Me.Label178.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label178.Location = New System.Drawing.Point(315, -1)
            Me.Label178.Margin = New System.Windows.Forms.Padding(0)
            Me.Label178.Name = "Label178"
            Me.Label178.Size = New System.Drawing.Size(10, 15)
            Me.Label178.TabIndex = 300
            Me.Label178.Text = "2"
            Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label179
            '
            Me.Label179.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label179.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label179.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label179.ForeColor = System.Drawing.Color.Maroon
            Me.Label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label179.Location = New System.Drawing.Point(6, 4)
            Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label179.Name = "Label179"
            Me.Label179.Size = New System.Drawing.Size(379, 18)
            Me.Label179.TabIndex = 296
            Me.Label179.Text = "Ftlim＝Khω・（Z1・ms・b・（2・Z2/（Z1+Z2））・（0.8/cos　　(βP）））"
            '
            'Panel21
            '
            Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel21.Controls.Add(Me.Label181)
            Me.Panel21.Controls.Add(Me.Label29)
            Me.Panel21.Controls.Add(Me.Label182)
            Me.Panel21.Controls.Add(Me.Label28)
            Me.Panel21.Controls.Add(Me.Panel44)
            Me.Panel21.Controls.Add(Me.Label113)
            Me.Panel21.Controls.Add(Me.Panel23)
            Me.Panel21.Controls.Add(Me.Panel26)
            Me.Panel21.Controls.Add(Me.Label185)
            Me.Panel21.Controls.Add(Me.Label186)
            Me.Panel21.Controls.Add(Me.Label187)
            Me.Panel21.Controls.Add(Me.Label188)
            Me.Panel21.Location = New System.Drawing.Point(17, 15)
            Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel21.Name = "Panel21"
            Me.Panel21.Size = New System.Drawing.Size(973, 223)
            Me.Panel21.TabIndex = 512
            '
            'Label28
            '
            Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label28.ForeColor = System.Drawing.Color.Black
            Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label28.Location = New System.Drawing.Point(305, 163)
            Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label28.Name = "Label28"
            Me.Label28.Size = New System.Drawing.Size(89, 19)
            Me.Label28.TabIndex = 515
            Me.Label28.Text = "←←"
            '
            'Label29
            '
            Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label29.ForeColor = System.Drawing.Color.Black
            Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label29.Location = New System.Drawing.Point(357, 163)
            Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label29.Name = "Label29"
            Me.Label29.Size = New System.Drawing.Size(106, 19)
            Me.Label29.TabIndex = 514
            Me.Label29.Text = "オリジナル式"
            '
            'Label31
            '
            Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label31.ForeColor = System.Drawing.Color.Black
            Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label31.Location = New System.Drawing.Point(4, 9)
            Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label31.Name = "Label31"
            Me.Label31.Size = New System.Drawing.Size(94, 19)
            Me.Label31.TabIndex = 513
            Me.Label31.Text = "※Ftlim＝W"
            '
            'Panel44
            '
            Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Panel44.Controls.Add(Me.Label31)
            Me.Panel44.Location = New System.Drawing.Point(467, 166)
            Me.Panel44.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel44.Name = "Panel44"
            Me.Panel44.Size = New System.Drawing.Size(191, 38)
            Me.Panel44.TabIndex = 516
            '
            'Label113
            '
            Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label113.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
            Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
            Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label113.Location = New System.Drawing.Point(78, 139)
            Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label113.Name = "Label113"
            Me.Label113.Size = New System.Drawing.Size(120, 21)
            Me.Label113.TabIndex = 512
            Me.Label113.Text = "ルイスの式"
            Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Panel23
            '
            Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel23.Controls.Add(Me.Label183)
            Me.Panel23.Location = New System.Drawing.Point(0, 0)
            Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel23.Name = "Panel23"
            Me.Panel23.Size = New System.Drawing.Size(969, 29)
            Me.Panel23.TabIndex = 508
            '
            'Label181
            '
            Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label181.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label181.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label181.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Label181.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label181.Location = New System.Drawing.Point(116, 50)
            Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label181.Name = "Label181"
            Me.Label181.Size = New System.Drawing.Size(151, 16)
            Me.Label181.TabIndex = 296
            Me.Label181.Text = "Ft ≦ Ftlim "
            '
            'Label182
            '
            Me.Label182.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label182.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label182.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Label182.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label182.Location = New System.Drawing.Point(23, 47)
            Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label182.Name = "Label182"
            Me.Label182.Size = New System.Drawing.Size(102, 19)
            Me.Label182.TabIndex = 297
            Me.Label182.Text = "許容条件"
            Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label183
            '
            Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Label183.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
            Me.Label183.ForeColor = System.Drawing.Color.Yellow
            Me.Label183.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label183.Location = New System.Drawing.Point(16, 4)
            Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label183.Name = "Label183"
            Me.Label183.Size = New System.Drawing.Size(102, 19)
            Me.Label183.TabIndex = 469
            Me.Label183.Text = "曲げ強さ"
            Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Panel26
            '
            Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Panel26.Controls.Add(Me.Label184)
            Me.Panel26.Location = New System.Drawing.Point(81, 160)
            Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel26.Name = "Panel26"
            Me.Panel26.Size = New System.Drawing.Size(168, 24)
            Me.Panel26.TabIndex = 468
            '
            'Label184
            '
            Me.Label184.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label184.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label184.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label184.ForeColor = System.Drawing.Color.Maroon
            Me.Label184.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label184.Location = New System.Drawing.Point(10, 5)
            Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label184.Name = "Label184"
            Me.Label184.Size = New System.Drawing.Size(152, 18)
            Me.Label184.TabIndex = 463
            Me.Label184.Text = "Ftlim＝σω・(mn・b・Ｙn)"
            '
            'Label185
            '
            Me.Label185.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label185.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label185.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label185.ForeColor = System.Drawing.Color.Black
            Me.Label185.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label185.Location = New System.Drawing.Point(175, 81)
            Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label185.Name = "Label185"
            Me.Label185.Size = New System.Drawing.Size(229, 16)
            Me.Label185.TabIndex = 471
            Me.Label185.Text = "※基準円（基準ピッチ円）上の呼び接線力"
            '
            'Label186
            '
            Me.Label186.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label186.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label186.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label186.ForeColor = System.Drawing.Color.Black
            Me.Label186.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label186.Location = New System.Drawing.Point(175, 116)
            Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label186.Name = "Label186"
            Me.Label186.Size = New System.Drawing.Size(238, 16)
            Me.Label186.TabIndex = 275
            Me.Label186.Text = "※基準円（基準ピッチ円）上の許容接線力"
            '
            'Label187
            '
            Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label187.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label187.ForeColor = System.Drawing.Color.Green
            Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label187.Location = New System.Drawing.Point(43, 116)
            Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label187.Name = "Label187"
            Me.Label187.Size = New System.Drawing.Size(144, 16)
            Me.Label187.TabIndex = 326
            Me.Label187.Text = "●許容接線力　Ftlim"
            Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label188
            '
            Me.Label188.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label188.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
            Me.Label188.ForeColor = System.Drawing.Color.Green
            Me.Label188.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label188.Location = New System.Drawing.Point(43, 81)
            Me.Label188.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label188.Name = "Label188"
            Me.Label188.Size = New System.Drawing.Size(144, 16)
            Me.Label188.TabIndex = 470
            Me.Label188.Text = "●接線力　Ft"
            Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Panel75
            '
            Me.Panel75.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel75.Controls.Add(Me.Label78)
            Me.Panel75.Controls.Add(Me.Label431)
            Me.Panel75.Controls.Add(Me.Label180)
            Me.Panel75.ForeColor = System.Drawing.Color.Yellow
            Me.Panel75.Location = New System.Drawing.Point(3, 3)
            Me.Panel75.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel75.Name = "Panel75"
            Me.Panel75.Size = New System.Drawing.Size(1007, 41)
            Me.Panel75.TabIndex = 595
            '
            'Label78
            '
            Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label78.ForeColor = System.Drawing.Color.Black
            Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label78.Location = New System.Drawing.Point(446, 12)
            Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label78.Name = "Label78"
            Me.Label78.Size = New System.Drawing.Size(479, 15)
            Me.Label78.TabIndex = 526
            Me.Label78.Text = "※書籍「実用歯車設計法（杉田稔著）」を参考にしています．"
            '
            'Label431
            '
            Me.Label431.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label431.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
            Me.Label431.ForeColor = System.Drawing.Color.Black
            Me.Label431.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label431.Location = New System.Drawing.Point(30, 10)
            Me.Label431.Margin = New System.Windows.Forms.Padding(0)
            Me.Label431.Name = "Label431"
            Me.Label431.Size = New System.Drawing.Size(139, 19)
            Me.Label431.TabIndex = 535
            Me.Label431.Text = "【ルイスの式等】"
            Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label180
            '
            Me.Label180.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label180.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
            Me.Label180.ForeColor = System.Drawing.Color.Black
            Me.Label180.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label180.Location = New System.Drawing.Point(210, 12)
            Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label180.Name = "Label180"
            Me.Label180.Size = New System.Drawing.Size(228, 17)
            Me.Label180.TabIndex = 527
            Me.Label180.Text = "※ルイスの式等による強度の解法です．"
            '
            'TabPage4
            '
            Me.TabPage4.Controls.Add(Me.Panel80)
            Me.TabPage4.Location = New System.Drawing.Point(4, 22)
            Me.TabPage4.Name = "TabPage4"
            Me.TabPage4.Size = New System.Drawing.Size(1013, 618)
            Me.TabPage4.TabIndex = 5
            Me.TabPage4.Text = "③"
            Me.TabPage4.UseVisualStyleBackColor = True
            '
            'Panel80
            '
            Me.Panel80.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
            Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel80.Controls.Add(Me.Panel54)
            Me.Panel80.Controls.Add(Me.Panel79)
            Me.Panel80.Location = New System.Drawing.Point(-2, 0)
            Me.Panel80.Name = "Panel80"
            Me.Panel80.Size = New System.Drawing.Size(1017, 618)
            Me.Panel80.TabIndex = 575
            '
            'Panel54
            '
            Me.Panel54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel54.Controls.Add(Me.Panel86)
            Me.Panel54.Controls.Add(Me.Panel58)
            Me.Panel54.Location = New System.Drawing.Point(3, 47)
            Me.Panel54.Name = "Panel54"
            Me.Panel54.Size = New System.Drawing.Size(1007, 564)
            Me.Panel54.TabIndex = 596
            '
            'Panel86
            '
            Me.Panel86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel86.Controls.Add(Me.Label562)
            Me.Panel86.Controls.Add(Me.Label564)
            Me.Panel86.Controls.Add(Me.Panel18)
            Me.Panel86.Controls.Add(Me.Label563)
            Me.Panel86.Controls.Add(Me.Label541)
            Me.Panel86.Controls.Add(Me.Label46)
            Me.Panel86.Controls.Add(Me.Label48)
            Me.Panel86.Controls.Add(Me.Label798)
            Me.Panel86.Controls.Add(Me.Label443)
            Me.Panel86.Controls.Add(Me.Panel87)
            Me.Panel86.Controls.Add(Me.Panel88)
            Me.Panel86.Controls.Add(Me.Label522)
            Me.Panel86.Controls.Add(Me.Label524)
            Me.Panel86.Controls.Add(Me.Label528)
            Me.Panel86.Controls.Add(Me.Label533)
            Me.Panel86.Controls.Add(Me.Label537)
            Me.Panel86.Controls.Add(Me.Label538)
            Me.Panel86.Controls.Add(Me.Label540)
            Me.Panel86.Controls.Add(Me.Label544)
            Me.Panel86.Controls.Add(Me.Label548)
            Me.Panel86.Controls.Add(Me.Label552)
            Me.Panel86.Controls.Add(Me.Label553)
            Me.Panel86.Controls.Add(Me.Label554)
            Me.Panel86.Controls.Add(Me.Label555)
            Me.Panel86.Controls.Add(Me.Label557)
            Me.Panel86.Controls.Add(Me.Label559)
            Me.Panel86.Controls.Add(Me.Label560)
            Me.Panel86.Location = New System.Drawing.Point(17, 245)
            Me.Panel86.Margin = New System.Windows.Forms.Padding(0)
            Me.Panel86.Name = "Panel86"
            Me.Panel86.Size = New System.Drawing.Size(971, 311)
            Me.Panel86.TabIndex = 513
            '
            'Label541
            '
            Me.Label541.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.Label541.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label541.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label541.ForeColor = System.Drawing.Color.Black
            Me.Label541.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.Label541.Location = New System.Drawing.Point(218, 206)
            Me.Label541.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
            Me.Label541.Name = "Label541"
        End Sub
End Class
