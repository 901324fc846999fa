Partial Class HomeDetailSettingsForm3
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'TextBox74
        '
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(62, 19)
        Me.TextBox74.TabIndex = 597
        Me.TextBox74.Text = "1"
        '
        'TextBox95
        '
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox95.Location = New System.Drawing.Point(862, 374)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(62, 19)
        Me.TextBox95.TabIndex = 625
        Me.TextBox95.Text = "1"
        '
        'TextBox71
        '
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox71.Location = New System.Drawing.Point(800, 96)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(62, 19)
        Me.TextBox71.TabIndex = 595
        Me.TextBox71.Text = "1"
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label279.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label279.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label279.Location = New System.Drawing.Point(549, 340)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(182, 28)
        Me.Label279.TabIndex = 602
        Me.Label279.Text = "曲げ強さに対するねじれ角係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　　　　　"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label167.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label167.Location = New System.Drawing.Point(549, 96)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(131, 19)
        Me.Label167.TabIndex = 594
        Me.Label167.Text = "修正係数　Yu"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox96
        '
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox96.Location = New System.Drawing.Point(862, 340)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(62, 19)
        Me.TextBox96.TabIndex = 624
        Me.TextBox96.Text = "1"
        '
        'TextBox75
        '
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox75.Location = New System.Drawing.Point(862, 77)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(62, 19)
        Me.TextBox75.TabIndex = 596
        Me.TextBox75.Text = "0.97"
        '
        'TextBox89
        '
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox89.Location = New System.Drawing.Point(862, 292)
        Me.TextBox89.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(62, 19)
        Me.TextBox89.TabIndex = 618
        Me.TextBox89.Text = "4.07"
        '
        'TextBox72
        '
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox72.Location = New System.Drawing.Point(800, 77)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(62, 19)
        Me.TextBox72.TabIndex = 593
        Me.TextBox72.Text = "0.97"
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Location = New System.Drawing.Point(800, 374)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(62, 19)
        Me.TextBox7.TabIndex = 605
        Me.TextBox7.Text = "1"
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label170.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(549, 76)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(134, 18)
        Me.Label170.TabIndex = 592
        Me.Label170.Text = "寸法係数　Yx "
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox80
        '
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox80.Location = New System.Drawing.Point(862, 273)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(62, 19)
        Me.TextBox80.TabIndex = 623
        Me.TextBox80.Text = "1"
        '
        'TextBox33
        '
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Location = New System.Drawing.Point(800, 235)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(62, 19)
        Me.TextBox33.TabIndex = 613
        Me.TextBox33.Text = "1"
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Location = New System.Drawing.Point(800, 427)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(62, 19)
        Me.TextBox9.TabIndex = 607
        Me.TextBox9.Text = "1"
        '
        'TextBox54
        '
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.Location = New System.Drawing.Point(800, 216)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(62, 19)
        Me.TextBox54.TabIndex = 611
        Me.TextBox54.Text = "1"
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label280.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label280.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label280.Location = New System.Drawing.Point(549, 369)
        Me.Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(102, 19)
        Me.Label280.TabIndex = 604
        Me.Label280.Text = "使用係数　KA"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Location = New System.Drawing.Point(800, 457)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(62, 19)
        Me.TextBox13.TabIndex = 609
        Me.TextBox13.Text = "1.1"
        '
        'Label491
        '
        Me.Label491.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label491.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label491.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label491.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label491.Location = New System.Drawing.Point(549, 235)
        Me.Label491.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(176, 19)
        Me.Label491.TabIndex = 612
        Me.Label491.Text = "曲げ強さに対する寸法係数　YX"
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox81
        '
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox81.Location = New System.Drawing.Point(862, 254)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(62, 19)
        Me.TextBox81.TabIndex = 622
        Me.TextBox81.Text = "1"
        '
        'Label490
        '
        Me.Label490.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label490.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label490.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label490.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label490.Location = New System.Drawing.Point(549, 254)
        Me.Label490.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(183, 15)
        Me.Label490.TabIndex = 614
        Me.Label490.Text = "運転条件係数　BT"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox88
        '
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox88.Location = New System.Drawing.Point(862, 311)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(62, 19)
        Me.TextBox88.TabIndex = 619
        Me.TextBox88.Text = "0.87"
        '
        'Label488
        '
        Me.Label488.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label488.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label488.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label488.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label488.Location = New System.Drawing.Point(549, 220)
        Me.Label488.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(183, 15)
        Me.Label488.TabIndex = 610
        Me.Label488.Text = "曲げ強さに対する寿命係数　YN"
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label311.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label311.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label311.Location = New System.Drawing.Point(549, 426)
        Me.Label311.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(228, 19)
        Me.Label311.TabIndex = 606
        Me.Label311.Text = "動荷重係数(曲げ許容荷重を求める場合) "
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label486
        '
        Me.Label486.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label486.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label486.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label486.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label486.Location = New System.Drawing.Point(549, 269)
        Me.Label486.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(176, 19)
        Me.Label486.TabIndex = 616
        Me.Label486.Text = "材料に関する安全率　SFM"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox83
        '
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox83.Location = New System.Drawing.Point(862, 235)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(62, 19)
        Me.TextBox83.TabIndex = 621
        Me.TextBox83.Text = "1"
        '
        'TextBox59
        '
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox59.Location = New System.Drawing.Point(800, 273)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(62, 19)
        Me.TextBox59.TabIndex = 617
        Me.TextBox59.Text = "1"
        '
        'Label481
        '
        Me.Label481.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label481.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label481.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label481.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label481.Location = New System.Drawing.Point(549, 460)
        Me.Label481.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(192, 16)
        Me.Label481.TabIndex = 608
        Me.Label481.Text = "曲げ強さに対する歯すじ荷重分布" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　　　　"
        Me.Label481.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox84
        '
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox84.Location = New System.Drawing.Point(862, 216)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(62, 19)
        Me.TextBox84.TabIndex = 620
        Me.TextBox84.Text = "1"
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label128.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label128.Location = New System.Drawing.Point(86, 178)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(379, 21)
        Me.Label128.TabIndex = 591
        Me.Label128.Text = "※はすば歯車の場合Y，Yεは，相当平歯車について求める．"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label410
        '
        Me.Label410.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label410.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label410.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label410.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label410.Location = New System.Drawing.Point(55, 314)
        Me.Label410.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(102, 19)
        Me.Label410.TabIndex = 588
        Me.Label410.Text = "歯当たり係数　Kb"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label549
        '
        Me.Label549.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label549.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label549.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label549.Location = New System.Drawing.Point(55, 295)
        Me.Label549.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(102, 19)
        Me.Label549.TabIndex = 587
        Me.Label549.Text = "速度係数　KD"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label547
        '
        Me.Label547.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label547.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label547.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label547.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label547.Location = New System.Drawing.Point(55, 276)
        Me.Label547.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(102, 19)
        Me.Label547.TabIndex = 586
        Me.Label547.Text = "衝撃係数　KA"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label543
        '
        Me.Label543.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label543.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label543.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label543.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label543.Location = New System.Drawing.Point(55, 257)
        Me.Label543.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(102, 19)
        Me.Label543.TabIndex = 585
        Me.Label543.Text = "切欠き係数　KS"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label542
        '
        Me.Label542.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label542.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label542.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label542.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label542.Location = New System.Drawing.Point(55, 234)
        Me.Label542.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(181, 27)
        Me.Label542.TabIndex = 584
        Me.Label542.Text = "かみあい率係数    Yε"
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label393
        '
        Me.Label393.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label393.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label393.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label393.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label393.Location = New System.Drawing.Point(55, 219)
        Me.Label393.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(199, 19)
        Me.Label393.TabIndex = 570
        Me.Label393.Text = "歯形係数　Y"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox63
        '
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox63.Location = New System.Drawing.Point(306, 220)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(62, 19)
        Me.TextBox63.TabIndex = 571
        Me.TextBox63.Text = "2.18"
        '
        'TextBox65
        '
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox65.Location = New System.Drawing.Point(306, 239)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(62, 19)
        Me.TextBox65.TabIndex = 572
        Me.TextBox65.Text = "1"
        '
        'TextBox66
        '
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox66.Location = New System.Drawing.Point(368, 315)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(62, 19)
        Me.TextBox66.TabIndex = 582
        Me.TextBox66.Text = "1.5"
        '
        'TextBox132
        '
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox132.Location = New System.Drawing.Point(368, 296)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(62, 19)
        Me.TextBox132.TabIndex = 581
        Me.TextBox132.Text = "1.2"
        '
        'TextBox216
        '
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox216.Location = New System.Drawing.Point(368, 220)
        Me.TextBox216.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(62, 19)
        Me.TextBox216.TabIndex = 577
        Me.TextBox216.Text = "2"
        '
        'TextBox162
        '
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox162.Location = New System.Drawing.Point(306, 258)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(62, 19)
        Me.TextBox162.TabIndex = 573
        Me.TextBox162.Text = "1"
        '
        'TextBox215
        '
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox215.Location = New System.Drawing.Point(368, 239)
        Me.TextBox215.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(62, 19)
        Me.TextBox215.TabIndex = 578
        Me.TextBox215.Text = "1"
        '
        'TextBox203
        '
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox203.Location = New System.Drawing.Point(368, 277)
        Me.TextBox203.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(62, 19)
        Me.TextBox203.TabIndex = 580
        Me.TextBox203.Text = "1"
        '
        'TextBox210
        '
        Me.TextBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox210.Location = New System.Drawing.Point(306, 315)
        Me.TextBox210.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(62, 19)
        Me.TextBox210.TabIndex = 576
        Me.TextBox210.Text = "1.5"
        '
        'TextBox204
        '
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox204.Location = New System.Drawing.Point(368, 258)
        Me.TextBox204.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(62, 19)
        Me.TextBox204.TabIndex = 579
        Me.TextBox204.Text = "1"
        '
        'TextBox208
        '
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox208.Location = New System.Drawing.Point(306, 296)
        Me.TextBox208.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(62, 19)
        Me.TextBox208.TabIndex = 575
        Me.TextBox208.Text = "1.2"
        '
        'TextBox205
        '
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox205.Location = New System.Drawing.Point(306, 277)
        Me.TextBox205.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(62, 19)
        Me.TextBox205.TabIndex = 574
        Me.TextBox205.Text = "1"
        '
        'Label849
        '
        Me.Label849.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label849.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label849.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label849.ForeColor = System.Drawing.Color.Olive
        Me.Label849.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label849.Location = New System.Drawing.Point(515, 182)
        Me.Label849.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(135, 19)
        Me.Label849.TabIndex = 502
        Me.Label849.Text = "【JGMA】"
        '
        'Label875
        '
        Me.Label875.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label875.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label875.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label875.ForeColor = System.Drawing.Color.Olive
        Me.Label875.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label875.Location = New System.Drawing.Point(21, 182)
        Me.Label875.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(61, 19)
        Me.Label875.TabIndex = 492
        Me.Label875.Text = "【JSME】"
        '
        'Panel97
        '
        Me.Panel97.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel97.Controls.Add(Me.Panel96)
        Me.Panel97.Location = New System.Drawing.Point(-2, -2)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(1017, 622)
        Me.Panel97.TabIndex = 573
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel96.Controls.Add(Me.Label425)
        Me.Panel96.Controls.Add(Me.Label143)
        Me.Panel96.Controls.Add(Me.Label771)
        Me.Panel96.ForeColor = System.Drawing.Color.Yellow
        Me.Panel96.Location = New System.Drawing.Point(3, 3)
        Me.Panel96.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(1005, 42)
        Me.Panel96.TabIndex = 595
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label425.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label425.ForeColor = System.Drawing.Color.Yellow
        Me.Label425.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label425.Location = New System.Drawing.Point(30, 10)
        Me.Label425.Margin = New System.Windows.Forms.Padding(0)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(74, 19)
        Me.Label425.TabIndex = 533
        Me.Label425.Text = "【係数】"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label143.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label143.Location = New System.Drawing.Point(141, 21)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(567, 17)
        Me.Label143.TabIndex = 574
        Me.Label143.Text = "※数値は関連する便覧，規格，解説書，インターネット上の解説，メーカーカタログ等を参照して決定ください．"
        '
        'Label771
        '
        Me.Label771.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label771.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label771.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label771.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label771.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label771.Location = New System.Drawing.Point(141, 5)
        Me.Label771.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(300, 16)
        Me.Label771.TabIndex = 571
        Me.Label771.Text = "※用語・記号等は主として各解法に従います．"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Panel136)
        Me.TabPage16.Controls.Add(Me.Panel99)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage16.TabIndex = 15
        Me.TabPage16.Text = "②"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel136.Controls.Add(Me.Label60)
        Me.Panel136.Controls.Add(Me.Panel140)
        Me.Panel136.Location = New System.Drawing.Point(3, 48)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(1005, 566)
        Me.Panel136.TabIndex = 20
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(13, 20)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(142, 19)
        Me.Label60.TabIndex = 368
        Me.Label60.Text = "■係数②"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel140
        '
        Me.Panel140.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel140.Controls.Add(Me.Label391)
        Me.Panel140.Controls.Add(Me.Label390)
        Me.Panel140.Controls.Add(Me.Label389)
        Me.Panel140.Controls.Add(Me.Label388)
        Me.Panel140.Controls.Add(Me.TextBox167)
        Me.Panel140.Controls.Add(Me.TextBox168)
        Me.Panel140.Controls.Add(Me.Label387)
        Me.Panel140.Controls.Add(Me.Label385)
        Me.Panel140.Controls.Add(Me.TextBox165)
        Me.Panel140.Controls.Add(Me.Label386)
        Me.Panel140.Controls.Add(Me.TextBox166)
        Me.Panel140.Controls.Add(Me.Label378)
        Me.Panel140.Controls.Add(Me.Label377)
        Me.Panel140.Controls.Add(Me.Label400)
        Me.Panel140.Controls.Add(Me.Label375)
        Me.Panel140.Controls.Add(Me.Label411)
        Me.Panel140.Controls.Add(Me.TextBox160)
        Me.Panel140.Controls.Add(Me.TextBox161)
        Me.Panel140.Controls.Add(Me.Label374)
        Me.Panel140.Controls.Add(Me.Label373)
        Me.Panel140.Controls.Add(Me.Label42)
        Me.Panel140.Controls.Add(Me.Label278)
        Me.Panel140.Controls.Add(Me.Label277)
        Me.Panel140.Controls.Add(Me.Label158)
        Me.Panel140.Controls.Add(Me.Label140)
        Me.Panel140.Controls.Add(Me.Label142)
        Me.Panel140.Controls.Add(Me.Label125)
        Me.Panel140.Controls.Add(Me.Label127)
        Me.Panel140.Controls.Add(Me.Label141)
        Me.Panel140.Controls.Add(Me.Label61)
        Me.Panel140.Controls.Add(Me.Label62)
        Me.Panel140.Controls.Add(Me.Label1)
        Me.Panel140.Controls.Add(Me.TextBox15)
        Me.Panel140.Controls.Add(Me.Label121)
        Me.Panel140.Controls.Add(Me.TextBox14)
        Me.Panel140.Controls.Add(Me.TextBox107)
        Me.Panel140.Controls.Add(Me.TextBox97)
        Me.Panel140.Controls.Add(Me.TextBox106)
        Me.Panel140.Controls.Add(Me.TextBox12)
        Me.Panel140.Controls.Add(Me.TextBox105)
        Me.Panel140.Controls.Add(Me.TextBox11)
        Me.Panel140.Controls.Add(Me.TextBox104)
        Me.Panel140.Controls.Add(Me.TextBox4)
        Me.Panel140.Controls.Add(Me.Label419)
        Me.Panel140.Controls.Add(Me.TextBox21)
        Me.Panel140.Controls.Add(Me.Label396)
        Me.Panel140.Controls.Add(Me.Label398)
        Me.Panel140.Controls.Add(Me.TextBox19)
        Me.Panel140.Controls.Add(Me.Label399)
        Me.Panel140.Controls.Add(Me.TextBox18)
        Me.Panel140.Controls.Add(Me.TextBox17)
        Me.Panel140.Controls.Add(Me.Label402)
        Me.Panel140.Controls.Add(Me.TextBox16)
        Me.Panel140.Controls.Add(Me.TextBox110)
        Me.Panel140.Controls.Add(Me.Label422)
        Me.Panel140.Controls.Add(Me.Label405)
        Me.Panel140.Controls.Add(Me.TextBox111)
        Me.Panel140.Controls.Add(Me.TextBox26)
        Me.Panel140.Controls.Add(Me.Label404)
        Me.Panel140.Controls.Add(Me.TextBox112)
        Me.Panel140.Controls.Add(Me.Label418)
        Me.Panel140.Controls.Add(Me.TextBox113)
        Me.Panel140.Controls.Add(Me.Label416)
        Me.Panel140.Controls.Add(Me.Label414)
        Me.Panel140.Controls.Add(Me.TextBox114)
        Me.Panel140.Controls.Add(Me.Label406)
        Me.Panel140.Controls.Add(Me.TextBox25)
        Me.Panel140.Controls.Add(Me.TextBox115)
        Me.Panel140.Controls.Add(Me.TextBox102)
        Me.Panel140.Controls.Add(Me.TextBox116)
        Me.Panel140.Controls.Add(Me.Label412)
        Me.Panel140.Controls.Add(Me.Label407)
        Me.Panel140.Controls.Add(Me.TextBox37)
        Me.Panel140.Controls.Add(Me.TextBox117)
        Me.Panel140.Controls.Add(Me.TextBox40)
        Me.Panel140.Controls.Add(Me.TextBox118)
        Me.Panel140.Controls.Add(Me.TextBox91)
        Me.Panel140.Controls.Add(Me.TextBox38)
        Me.Panel140.Controls.Add(Me.TextBox36)
        Me.Panel140.Controls.Add(Me.Label409)
        Me.Panel140.Controls.Add(Me.Label585)
        Me.Panel140.Controls.Add(Me.Label586)
        Me.Panel140.Controls.Add(Me.Label574)
        Me.Panel140.Controls.Add(Me.TextBox230)
        Me.Panel140.Controls.Add(Me.TextBox243)
        Me.Panel140.Controls.Add(Me.TextBox244)
        Me.Panel140.Controls.Add(Me.Label459)
        Me.Panel140.Controls.Add(Me.TextBox245)
        Me.Panel140.Controls.Add(Me.Label460)
        Me.Panel140.Controls.Add(Me.TextBox231)
        Me.Panel140.Controls.Add(Me.TextBox232)
        Me.Panel140.Controls.Add(Me.TextBox258)
        Me.Panel140.Controls.Add(Me.TextBox262)
        Me.Panel140.Controls.Add(Me.Label927)
        Me.Panel140.Controls.Add(Me.Label2)
        Me.Panel140.Controls.Add(Me.Label889)
        Me.Panel140.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel140.Location = New System.Drawing.Point(16, 39)
        Me.Panel140.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(981, 514)
        Me.Panel140.TabIndex = 365
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label391.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label391.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label391.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label391.Location = New System.Drawing.Point(563, 468)
        Me.Label391.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(153, 14)
        Me.Label391.TabIndex = 624
        Me.Label391.Text = "(曲げ許容荷重を求める場合) "
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label390
        '
        Me.Label390.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label390.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label390.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label390.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label390.Location = New System.Drawing.Point(561, 440)
        Me.Label390.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(131, 14)
        Me.Label390.TabIndex = 623
        Me.Label390.Text = "(歯元応力を求める場合)"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label389
        '
        Me.Label389.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label389.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label389.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label389.Location = New System.Drawing.Point(561, 411)
        Me.Label389.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(153, 14)
        Me.Label389.TabIndex = 622
        Me.Label389.Text = "(曲げ許容荷重を求める場合) "
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label388.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label388.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label388.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label388.Location = New System.Drawing.Point(561, 382)
        Me.Label388.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(131, 14)
        Me.Label388.TabIndex = 621
        Me.Label388.Text = "(歯元応力を求める場合)"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox167
        '
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox167.Location = New System.Drawing.Point(860, 424)
        Me.TextBox167.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(62, 19)
        Me.TextBox167.TabIndex = 620
        Me.TextBox167.Text = "1"
        '
        'TextBox168
        '
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox168.Location = New System.Drawing.Point(798, 424)
        Me.TextBox168.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(62, 19)
        Me.TextBox168.TabIndex = 619
        Me.TextBox168.Text = "1"
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label387.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label387.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label387.Location = New System.Drawing.Point(546, 425)
        Me.Label387.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(207, 19)
        Me.Label387.TabIndex = 618
        Me.Label387.Text = "正面荷重分布係数  KHα"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label385
        '
        Me.Label385.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label385.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.Olive
        Me.Label385.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label385.Location = New System.Drawing.Point(714, 382)
        Me.Label385.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(38, 10)
        Me.Label385.TabIndex = 617
        Me.Label385.Text = "KHβ"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox165
        '
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox165.Location = New System.Drawing.Point(859, 367)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(62, 19)
        Me.TextBox165.TabIndex = 616
        Me.TextBox165.Text = "1.2"
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label386.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label386.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label386.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label386.Location = New System.Drawing.Point(546, 369)
        Me.Label386.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(206, 13)
        Me.Label386.TabIndex = 614
        Me.Label386.Text = "歯面強さに対する歯すじ荷重分布係数"
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox166
        '
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox166.Location = New System.Drawing.Point(797, 367)
        Me.TextBox166.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(62, 19)
        Me.TextBox166.TabIndex = 615
        Me.TextBox166.Text = "1.2"
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label378.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Olive
        Me.Label378.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label378.Location = New System.Drawing.Point(714, 413)
        Me.Label378.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(38, 10)
        Me.Label378.TabIndex = 613
        Me.Label378.Text = "K'Hβ"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label377
        '
        Me.Label377.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label377.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label377.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label377.Location = New System.Drawing.Point(678, 238)
        Me.Label377.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(27, 10)
        Me.Label377.TabIndex = 612
        Me.Label377.Text = "Zε"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label400
        '
        Me.Label400.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label400.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label400.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label400.Location = New System.Drawing.Point(546, 220)
        Me.Label400.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(182, 18)
        Me.Label400.TabIndex = 547
        Me.Label400.Text = "歯面強さに対するかみあい率係数"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label375.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label375.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label375.Location = New System.Drawing.Point(677, 263)
        Me.Label375.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(30, 10)
        Me.Label375.TabIndex = 611
        Me.Label375.Text = "Zβ"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label411.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label411.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
