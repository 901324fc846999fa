Partial Class HomeDetailSettingsForm3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        'Label411
        Me.Label411.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label411.Location = New System.Drawing.Point(546, 337)
        Me.Label411.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(228, 14)
        Me.Label411.TabIndex = 565
        Me.Label411.Text = "動荷重係数(曲げ許容荷重を求める場合) "
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox160
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox160.Location = New System.Drawing.Point(859, 303)
        Me.TextBox160.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(62, 19)
        Me.TextBox160.TabIndex = 610
        Me.TextBox160.Text = "1.16"
        'TextBox161
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox161.Location = New System.Drawing.Point(797, 303)
        Me.TextBox161.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(62, 19)
        Me.TextBox161.TabIndex = 609
        Me.TextBox161.Text = "1.16"
        'Label374
        Me.Label374.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label374.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label374.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label374.Location = New System.Drawing.Point(677, 353)
        Me.Label374.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(24, 12)
        Me.Label374.TabIndex = 608
        Me.Label374.Text = "K'V"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label373
        Me.Label373.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label373.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label373.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label373.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label373.Location = New System.Drawing.Point(677, 316)
        Me.Label373.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(28, 17)
        Me.Label373.TabIndex = 607
        Me.Label373.Text = "KV"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label42
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(546, 302)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(228, 19)
        Me.Label42.TabIndex = 606
        Me.Label42.Text = "動荷重係数(歯元応力を求める場合)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label278
        Me.Label278.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label278.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label278.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label278.Location = New System.Drawing.Point(456, 119)
        Me.Label278.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(273, 19)
        Me.Label278.TabIndex = 605
        Me.Label278.Text = "※曲げ強さと同じです．解析時に表示されます．"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label277
        Me.Label277.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label277.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label277.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label277.Location = New System.Drawing.Point(456, 138)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(273, 19)
        Me.Label277.TabIndex = 604
        Me.Label277.Text = "※曲げ強さと同じです．解析時に表示されます．"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label158
        Me.Label158.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label158.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label158.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Olive
        Me.Label158.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label158.Location = New System.Drawing.Point(31, 161)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(135, 10)
        Me.Label158.TabIndex = 603
        Me.Label158.Text = "【JGMA簡易】　　－"
        'Label140
        Me.Label140.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label140.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Olive
        Me.Label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label140.Location = New System.Drawing.Point(31, 460)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(135, 10)
        Me.Label140.TabIndex = 599
        Me.Label140.Text = "【JSME】　　－"
        'Label142
        Me.Label142.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Olive
        Me.Label142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label142.Location = New System.Drawing.Point(31, 444)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(135, 19)
        Me.Label142.TabIndex = 602
        Me.Label142.Text = "【ルイスの式等】　　－"
        'Label125
        Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Olive
        Me.Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label125.Location = New System.Drawing.Point(31, 475)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(135, 10)
        Me.Label125.TabIndex = 601
        Me.Label125.Text = "【JGMA簡易】　　－"
        'Label127
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Olive
        Me.Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label127.Location = New System.Drawing.Point(31, 494)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(135, 19)
        Me.Label127.TabIndex = 600
        Me.Label127.Text = "【JGMA】　　－"
        'Label141
        Me.Label141.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Olive
        Me.Label141.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label141.Location = New System.Drawing.Point(31, 41)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(148, 19)
        Me.Label141.TabIndex = 598
        Me.Label141.Text = "【ルイスの式等】　　－"
        'Label61
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Olive
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(859, 183)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 19)
        Me.Label61.TabIndex = 597
        Me.Label61.Text = "歯車２"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label62
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Olive
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(797, 183)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 19)
        Me.Label62.TabIndex = 596
        Me.Label62.Text = "歯車１"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(67, 132)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 19)
        Me.Label1.TabIndex = 595
        Me.Label1.Text = "歯当たり係数　Kb"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox15
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Location = New System.Drawing.Point(317, 222)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(62, 19)
        Me.TextBox15.TabIndex = 554
        Me.TextBox15.Text = "1.07"
        'Label121
        Me.Label121.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(14, 409)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(142, 19)
        Me.Label121.TabIndex = 368
        Me.Label121.Text = "スコーリング強さ"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox14
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Location = New System.Drawing.Point(317, 260)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(62, 19)
        Me.TextBox14.TabIndex = 556
        Me.TextBox14.Text = "0.9"
        'TextBox107
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.Location = New System.Drawing.Point(379, 222)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(62, 19)
        Me.TextBox107.TabIndex = 576
        Me.TextBox107.Text = "1.07"
        'TextBox97
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox97.Location = New System.Drawing.Point(379, 203)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(62, 19)
        Me.TextBox97.TabIndex = 581
        Me.TextBox97.Text = "1.3"
        'TextBox106
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox106.Location = New System.Drawing.Point(379, 260)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(62, 19)
        Me.TextBox106.TabIndex = 577
        Me.TextBox106.Text = "0.9"
        'TextBox12
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Location = New System.Drawing.Point(317, 203)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(62, 19)
        Me.TextBox12.TabIndex = 571
        Me.TextBox12.Text = "1.3"
        'TextBox105
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.Location = New System.Drawing.Point(379, 241)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(62, 19)
        Me.TextBox105.TabIndex = 578
        Me.TextBox105.Text = "0.92"
        'TextBox11
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Location = New System.Drawing.Point(317, 241)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(62, 19)
        Me.TextBox11.TabIndex = 558
        Me.TextBox11.Text = "0.92"
        'TextBox104
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox104.Location = New System.Drawing.Point(379, 279)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(62, 19)
        Me.TextBox104.TabIndex = 579
        Me.TextBox104.Text = "1"
        'TextBox4
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Location = New System.Drawing.Point(317, 279)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(62, 19)
        Me.TextBox4.TabIndex = 560
        Me.TextBox4.Text = "1"
        'Label419
        Me.Label419.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label419.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label419.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label419.ForeColor = System.Drawing.Color.Olive
        Me.Label419.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label419.Location = New System.Drawing.Point(31, 182)
        Me.Label419.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(135, 19)
        Me.Label419.TabIndex = 594
        Me.Label419.Text = "【JGMA】"
        'TextBox21
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.Location = New System.Drawing.Point(317, 352)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(62, 19)
        Me.TextBox21.TabIndex = 544
        Me.TextBox21.Text = "2.193"
        'Label396
        Me.Label396.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label396.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label396.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label396.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label396.Location = New System.Drawing.Point(546, 248)
        Me.Label396.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(209, 14)
        Me.Label396.TabIndex = 549
        Me.Label396.Text = "歯面強さに対するねじれ角係数"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label398
        Me.Label398.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label398.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label398.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label398.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label398.Location = New System.Drawing.Point(67, 354)
        Me.Label398.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(166, 19)
        Me.Label398.TabIndex = 543
        Me.Label398.Text = "領域係数  ZH"
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox19
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Location = New System.Drawing.Point(797, 202)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(62, 19)
        Me.TextBox19.TabIndex = 546
        Me.TextBox19.Text = "189.8"
        'Label399
        Me.Label399.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label399.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label399.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label399.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label399.Location = New System.Drawing.Point(546, 201)
        Me.Label399.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(127, 19)
        Me.Label399.TabIndex = 545
        Me.Label399.Text = "材料定数係数  ZE"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox18
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Location = New System.Drawing.Point(797, 221)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(62, 19)
        Me.TextBox18.TabIndex = 548
        Me.TextBox18.Text = "0.934"
        'TextBox17
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Location = New System.Drawing.Point(797, 254)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(62, 19)
        Me.TextBox17.TabIndex = 550
        Me.TextBox17.Text = "1"
        'Label402
        Me.Label402.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label402.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label402.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label402.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label402.Location = New System.Drawing.Point(546, 284)
        Me.Label402.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(209, 19)
        Me.Label402.TabIndex = 551
        Me.Label402.Text = "使用係数  KA"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox16
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Location = New System.Drawing.Point(797, 285)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(62, 19)
        Me.TextBox16.TabIndex = 552
        Me.TextBox16.Text = "1"
        'TextBox110
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox110.Location = New System.Drawing.Point(379, 370)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(62, 19)
        Me.TextBox110.TabIndex = 591
        Me.TextBox110.Text = "1"
        'Label422
        Me.Label422.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label422.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label422.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label422.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label422.Location = New System.Drawing.Point(67, 201)
        Me.Label422.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(227, 19)
        Me.Label422.TabIndex = 570
        Me.Label422.Text = "寿命係数  ZN"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label405
        Me.Label405.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label405.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label405.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label405.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label405.Location = New System.Drawing.Point(66, 257)
        Me.Label405.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(113, 19)
        Me.Label405.TabIndex = 555
        Me.Label405.Text = "粗さ係数  ZR"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox111
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox111.Location = New System.Drawing.Point(859, 396)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(62, 19)
        Me.TextBox111.TabIndex = 589
        Me.TextBox111.Text = "1.2"
        'TextBox26
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Location = New System.Drawing.Point(317, 298)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(62, 19)
        Me.TextBox26.TabIndex = 575
        Me.TextBox26.Text = "1"
        'Label404
        Me.Label404.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label404.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label404.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label404.Location = New System.Drawing.Point(66, 221)
        Me.Label404.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(227, 19)
        Me.Label404.TabIndex = 553
        Me.Label404.Text = "潤滑油係数  ZL"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox112
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox112.Location = New System.Drawing.Point(859, 337)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(62, 19)
        Me.TextBox112.TabIndex = 590
        Me.TextBox112.Text = "1"
        'Label418
        Me.Label418.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label418.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label418.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label418.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label418.Location = New System.Drawing.Point(67, 369)
        Me.Label418.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(127, 19)
        Me.Label418.TabIndex = 572
        Me.Label418.Text = "最悪荷重点係数  ZC"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox113
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox113.Location = New System.Drawing.Point(860, 452)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(62, 19)
        Me.TextBox113.TabIndex = 588
        Me.TextBox113.Text = "1"
        'Label416
        Me.Label416.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label416.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label416.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label416.Location = New System.Drawing.Point(67, 295)
        Me.Label416.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(227, 19)
        Me.Label416.TabIndex = 574
        Me.Label416.Text = "寸法係数  ZX"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label414
        Me.Label414.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label414.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label414.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label414.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label414.Location = New System.Drawing.Point(67, 317)
        Me.Label414.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(174, 29)
        Me.Label414.TabIndex = 567
        Me.Label414.Text = "歯面強さに対する材料の安全率" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　  SHmim"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox114
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox114.Location = New System.Drawing.Point(859, 285)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(62, 19)
        Me.TextBox114.TabIndex = 587
        Me.TextBox114.Text = "1"
        'Label406
        Me.Label406.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label406.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label406.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label406.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label406.Location = New System.Drawing.Point(66, 238)
        Me.Label406.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(127, 19)
        Me.Label406.TabIndex = 557
        Me.Label406.Text = "潤滑速度係数  ZV"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox25
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Location = New System.Drawing.Point(317, 370)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(62, 19)
        Me.TextBox25.TabIndex = 573
        Me.TextBox25.Text = "1"
        'TextBox115
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox115.Location = New System.Drawing.Point(859, 254)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(62, 19)
        Me.TextBox115.TabIndex = 586
        Me.TextBox115.Text = "1"
        'TextBox102
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox102.Location = New System.Drawing.Point(379, 317)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(62, 19)
        Me.TextBox102.TabIndex = 580
        Me.TextBox102.Text = "1"
        'TextBox116
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox116.Location = New System.Drawing.Point(859, 221)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(62, 19)
        Me.TextBox116.TabIndex = 585
        Me.TextBox116.Text = "0.934"
        'Label412
        Me.Label412.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label412.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label412.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label412.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label412.Location = New System.Drawing.Point(546, 396)
        Me.Label412.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(206, 17)
        Me.Label412.TabIndex = 563
        Me.Label412.Text = "歯面強さに対する歯すじ荷重分布係数"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label407
        Me.Label407.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label407.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label407.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label407.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label407.Location = New System.Drawing.Point(66, 276)
        Me.Label407.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(227, 19)
        Me.Label407.TabIndex = 559
        Me.Label407.Text = "硬さ比係数  ZW"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox37
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.Location = New System.Drawing.Point(797, 396)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(62, 19)
        Me.TextBox37.TabIndex = 564
        Me.TextBox37.Text = "1.2"
        'TextBox117
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox117.Location = New System.Drawing.Point(859, 202)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(62, 19)
        Me.TextBox117.TabIndex = 584
        Me.TextBox117.Text = "189.8"
        'TextBox40
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.Location = New System.Drawing.Point(317, 317)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(62, 19)
        Me.TextBox40.TabIndex = 568
        Me.TextBox40.Text = "1"
        'TextBox118
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox118.Location = New System.Drawing.Point(379, 352)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(62, 19)
        Me.TextBox118.TabIndex = 583
        Me.TextBox118.Text = "2.193"
        'TextBox91
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox91.Location = New System.Drawing.Point(379, 298)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(62, 19)
        Me.TextBox91.TabIndex = 582
        Me.TextBox91.Text = "1"
        'TextBox38
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.Location = New System.Drawing.Point(798, 452)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(62, 19)
        Me.TextBox38.TabIndex = 562
        Me.TextBox38.Text = "1"
        'TextBox36
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Location = New System.Drawing.Point(797, 337)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(62, 19)
        Me.TextBox36.TabIndex = 566
        Me.TextBox36.Text = "1"
        'Label409
        Me.Label409.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label409.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label409.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label409.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label409.Location = New System.Drawing.Point(545, 454)
        Me.Label409.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(207, 13)
        Me.Label409.TabIndex = 561
        Me.Label409.Text = "正面荷重分布係数  K'Hα"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label585
        Me.Label585.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label585.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label585.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label585.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label585.Location = New System.Drawing.Point(67, 113)
        Me.Label585.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(102, 19)
        Me.Label585.TabIndex = 541
        Me.Label585.Text = "速度係数　KD"
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label586
        Me.Label586.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label586.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label586.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label586.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label586.Location = New System.Drawing.Point(67, 94)
        Me.Label586.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(102, 19)
        Me.Label586.TabIndex = 540
        Me.Label586.Text = "衝撃係数　KA"
        Me.Label586.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label574
        Me.Label574.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label574.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label574.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label574.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label574.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label574.Location = New System.Drawing.Point(67, 81)
        Me.Label574.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(96, 19)
        Me.Label574.TabIndex = 539
        Me.Label574.Text = "縱弾性係数　E"
        'TextBox230
        Me.TextBox230.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox230.Enabled = False
        Me.TextBox230.Location = New System.Drawing.Point(317, 138)
        Me.TextBox230.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(62, 19)
        Me.TextBox230.TabIndex = 529
        Me.TextBox230.Text = "1.5"
        'TextBox243
        Me.TextBox243.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox243.Enabled = False
        Me.TextBox243.Location = New System.Drawing.Point(317, 100)
        Me.TextBox243.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(62, 19)
        Me.TextBox243.TabIndex = 530
        Me.TextBox243.Text = "1.8"
        'TextBox244
        Me.TextBox244.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox244.Enabled = False
        Me.TextBox244.Location = New System.Drawing.Point(379, 119)
        Me.TextBox244.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(62, 19)
        Me.TextBox244.TabIndex = 534
        Me.TextBox244.Text = "1.5"
        'Label459
        Me.Label459.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label459.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label459.ForeColor = System.Drawing.Color.Olive
        Me.Label459.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label459.Location = New System.Drawing.Point(377, 59)
        Me.Label459.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(54, 19)
        Me.Label459.TabIndex = 538
        Me.Label459.Text = "歯車２"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox245
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox245.Location = New System.Drawing.Point(317, 81)
        Me.TextBox245.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(62, 19)
        Me.TextBox245.TabIndex = 531
        Me.TextBox245.Text = "2092"
        'Label460
        Me.Label460.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label460.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.Olive
        Me.Label460.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label460.Location = New System.Drawing.Point(315, 59)
        Me.Label460.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(53, 19)
        Me.Label460.TabIndex = 537
        Me.Label460.Text = "歯車１"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox231
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox231.Location = New System.Drawing.Point(379, 81)
        Me.TextBox231.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(62, 19)
        Me.TextBox231.TabIndex = 536
        Me.TextBox231.Text = "2092"
        'TextBox232
        Me.TextBox232.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox232.Enabled = False
        Me.TextBox232.Location = New System.Drawing.Point(379, 100)
        Me.TextBox232.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(62, 19)
        Me.TextBox232.TabIndex = 535
        Me.TextBox232.Text = "1.8"
        'TextBox258
        Me.TextBox258.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox258.Enabled = False
        Me.TextBox258.Location = New System.Drawing.Point(379, 138)
        Me.TextBox258.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(62, 19)
        Me.TextBox258.TabIndex = 533
        Me.TextBox258.Text = "1.5"
        'TextBox262
        Me.TextBox262.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox262.Enabled = False
        Me.TextBox262.Location = New System.Drawing.Point(317, 119)
        Me.TextBox262.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(62, 19)
        Me.TextBox262.TabIndex = 532
        Me.TextBox262.Text = "1.5"
    End Sub

End Class
