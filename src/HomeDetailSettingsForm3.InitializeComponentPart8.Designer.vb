Partial Class HomeDetailSettingsForm3
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Label114.ForeColor = System.Drawing.Color.Olive
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(34, 399)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(135, 14)
        Me.Label114.TabIndex = 630
        Me.Label114.Text = "【ルイスの式等】　　－"
        '
        'TextBox172
        '
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox172.Location = New System.Drawing.Point(439, 249)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(62, 19)
        Me.TextBox172.TabIndex = 608
        Me.TextBox172.Text = "50"
        '
        'TextBox49
        '
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Location = New System.Drawing.Point(439, 282)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(62, 19)
        Me.TextBox49.TabIndex = 617
        Me.TextBox49.Text = "0.85"
        '
        'TextBox61
        '
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox61.Location = New System.Drawing.Point(442, 195)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(62, 19)
        Me.TextBox61.TabIndex = 596
        Me.TextBox61.Text = "0.039"
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Maroon
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(595, 321)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(109, 13)
        Me.Label103.TabIndex = 629
        Me.Label103.Text = "総合安全率　ＳHB"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox22
        '
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Location = New System.Drawing.Point(727, 318)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(60, 19)
        Me.TextBox22.TabIndex = 628
        Me.TextBox22.Text = "1.1"
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(797, 324)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(144, 15)
        Me.Label105.TabIndex = 627
        Me.Label105.Text = "※ＳHBは通常1.1とする"
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label94.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Maroon
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(595, 282)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(109, 13)
        Me.Label94.TabIndex = 626
        Me.Label94.Text = "総合安全率　ＳHB"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(727, 279)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(60, 19)
        Me.TextBox6.TabIndex = 625
        Me.TextBox6.Text = "1.1"
        '
        'Label302
        '
        Me.Label302.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label302.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label302.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label302.ForeColor = System.Drawing.Color.Black
        Me.Label302.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label302.Location = New System.Drawing.Point(797, 281)
        Me.Label302.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(144, 15)
        Me.Label302.TabIndex = 624
        Me.Label302.Text = "※ＳHBは通常1.1とする"
        '
        'TextBox198
        '
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox198.Location = New System.Drawing.Point(727, 249)
        Me.TextBox198.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(60, 19)
        Me.TextBox198.TabIndex = 621
        Me.TextBox198.Text = "1.1"
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label162.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label162.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label162.Location = New System.Drawing.Point(797, 253)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(140, 15)
        Me.Label162.TabIndex = 623
        Me.Label162.Text = "※通常1～2.5の値をとる．"
        '
        'Label455
        '
        Me.Label455.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label455.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label455.ForeColor = System.Drawing.Color.Maroon
        Me.Label455.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label455.Location = New System.Drawing.Point(595, 251)
        Me.Label455.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(109, 17)
        Me.Label455.TabIndex = 622
        Me.Label455.Text = "安全係数　Ｓ"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox101
        '
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox101.Location = New System.Drawing.Point(501, 315)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(62, 19)
        Me.TextBox101.TabIndex = 601
        Me.TextBox101.Text = "505"
        '
        'Label364
        '
        Me.Label364.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label364.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Maroon
        Me.Label364.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label364.Location = New System.Drawing.Point(173, 282)
        Me.Label364.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(115, 19)
        Me.Label364.TabIndex = 619
        Me.Label364.Text = "K値の許容値  Klim"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox69
        '
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox69.Location = New System.Drawing.Point(501, 282)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(62, 19)
        Me.TextBox69.TabIndex = 618
        Me.TextBox69.Text = "0.85"
        '
        'Label348
        '
        Me.Label348.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label348.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Olive
        Me.Label348.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label348.Location = New System.Drawing.Point(417, 248)
        Me.Label348.Margin = New System.Windows.Forms.Padding(0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(10, 13)
        Me.Label348.TabIndex = 616
        Me.Label348.Text = "2"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label350
        '
        Me.Label350.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label350.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label350.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label350.Location = New System.Drawing.Point(366, 248)
        Me.Label350.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(77, 20)
        Me.Label350.TabIndex = 615
        Me.Label350.Text = "(kgf/mm    )"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox177
        '
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox177.Location = New System.Drawing.Point(502, 443)
        Me.TextBox177.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(62, 19)
        Me.TextBox177.TabIndex = 611
        Me.TextBox177.Text = "5"
        '
        'TextBox178
        '
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox178.Location = New System.Drawing.Point(440, 443)
        Me.TextBox178.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(62, 19)
        Me.TextBox178.TabIndex = 610
        Me.TextBox178.Text = "5"
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label331.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label331.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label331.ForeColor = System.Drawing.Color.Olive
        Me.Label331.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label331.Location = New System.Drawing.Point(375, 440)
        Me.Label331.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(11, 20)
        Me.Label331.TabIndex = 612
        Me.Label331.Text = "2"
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label333.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label333.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label333.Location = New System.Drawing.Point(330, 442)
        Me.Label333.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(144, 20)
        Me.Label333.TabIndex = 613
        Me.Label333.Text = "(kgf/mm　　)・(m/s)"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label339.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.Maroon
        Me.Label339.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label339.Location = New System.Drawing.Point(171, 443)
        Me.Label339.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(102, 19)
        Me.Label339.TabIndex = 614
        Me.Label339.Text = "PVの限界値"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox173
        '
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox173.Location = New System.Drawing.Point(501, 249)
        Me.TextBox173.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(62, 19)
        Me.TextBox173.TabIndex = 609
        Me.TextBox173.Text = "37.5"
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label328.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.Maroon
        Me.Label328.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label328.Location = New System.Drawing.Point(173, 249)
        Me.Label328.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(205, 19)
        Me.Label328.TabIndex = 607
        Me.Label328.Text = "ヘルツ応力の疲労限度値　σH0"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label320.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label320.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.Olive
        Me.Label320.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label320.Location = New System.Drawing.Point(34, 285)
        Me.Label320.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(135, 19)
        Me.Label320.TabIndex = 606
        Me.Label320.Text = "【JGMA簡易】"
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label323.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label323.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Olive
        Me.Label323.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label323.Location = New System.Drawing.Point(34, 317)
        Me.Label323.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(135, 19)
        Me.Label323.TabIndex = 605
        Me.Label323.Text = "【JGMA】"
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label318.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label318.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.Olive
        Me.Label318.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label318.Location = New System.Drawing.Point(34, 252)
        Me.Label318.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(135, 19)
        Me.Label318.TabIndex = 603
        Me.Label318.Text = "【JSME】"
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label316.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label316.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label316.Location = New System.Drawing.Point(14, 364)
        Me.Label316.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(124, 19)
        Me.Label316.TabIndex = 602
        Me.Label316.Text = "スコーリング強さ"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label310.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label310.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.Olive
        Me.Label310.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label310.Location = New System.Drawing.Point(34, 68)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(135, 19)
        Me.Label310.TabIndex = 600
        Me.Label310.Text = "【ルイスの式等】"
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label130.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Olive
        Me.Label130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label130.Location = New System.Drawing.Point(417, 197)
        Me.Label130.Margin = New System.Windows.Forms.Padding(0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(10, 13)
        Me.Label130.TabIndex = 599
        Me.Label130.Text = "2"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label161.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Maroon
        Me.Label161.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label161.Location = New System.Drawing.Point(174, 196)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(114, 19)
        Me.Label161.TabIndex = 595
        Me.Label161.Text = "比応力係数  Khω"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label159.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label159.Location = New System.Drawing.Point(369, 195)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(77, 20)
        Me.Label159.TabIndex = 597
        Me.Label159.Text = "(kgf/mm    )"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox27
        '
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.Location = New System.Drawing.Point(504, 195)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(62, 19)
        Me.TextBox27.TabIndex = 598
        Me.TextBox27.Text = "0.039"
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(14, 13)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(124, 19)
        Me.Label108.TabIndex = 594
        Me.Label108.Text = "歯面強さ"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel95.Controls.Add(Me.Panel94)
        Me.Panel95.Location = New System.Drawing.Point(-2, -2)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(1017, 622)
        Me.Panel95.TabIndex = 573
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel94.Controls.Add(Me.Label413)
        Me.Panel94.Controls.Add(Me.Label420)
        Me.Panel94.Controls.Add(Me.Label421)
        Me.Panel94.ForeColor = System.Drawing.Color.Yellow
        Me.Panel94.Location = New System.Drawing.Point(3, 3)
        Me.Panel94.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(1005, 42)
        Me.Panel94.TabIndex = 595
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label413.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label413.ForeColor = System.Drawing.Color.Yellow
        Me.Label413.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label413.Location = New System.Drawing.Point(30, 10)
        Me.Label413.Margin = New System.Windows.Forms.Padding(0)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(102, 19)
        Me.Label413.TabIndex = 533
        Me.Label413.Text = "【許容値②】"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label420.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label420.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label420.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label420.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label420.Location = New System.Drawing.Point(172, 21)
        Me.Label420.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(567, 17)
        Me.Label420.TabIndex = 575
        Me.Label420.Text = "※数値は関連する便覧，規格，解説書，インターネット上の解説，メーカーカタログ等を参照して決定ください．"
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label421.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label421.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label421.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label421.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label421.Location = New System.Drawing.Point(172, 5)
        Me.Label421.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(300, 16)
        Me.Label421.TabIndex = 574
        Me.Label421.Text = "※用語・記号等は主として各解法に従います．"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Panel125)
        Me.TabPage15.Controls.Add(Me.Panel97)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "（係数）"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Panel125
        '
        Me.Panel125.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel125.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel125.Controls.Add(Me.Label56)
        Me.Panel125.Controls.Add(Me.Panel127)
        Me.Panel125.Location = New System.Drawing.Point(3, 48)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(1005, 567)
        Me.Panel125.TabIndex = 19
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(17, 13)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(142, 19)
        Me.Label56.TabIndex = 367
        Me.Label56.Text = "■係数"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel127
        '
        Me.Panel127.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel127.Controls.Add(Me.Label381)
        Me.Panel127.Controls.Add(Me.Label382)
        Me.Panel127.Controls.Add(Me.Label383)
        Me.Panel127.Controls.Add(Me.Label384)
        Me.Panel127.Controls.Add(Me.TextBox163)
        Me.Panel127.Controls.Add(Me.TextBox164)
        Me.Panel127.Controls.Add(Me.Label379)
        Me.Panel127.Controls.Add(Me.Label380)
        Me.Panel127.Controls.Add(Me.Label783)
        Me.Panel127.Controls.Add(Me.Label871)
        Me.Panel127.Controls.Add(Me.Label3)
        Me.Panel127.Controls.Add(Me.Label848)
        Me.Panel127.Controls.Add(Me.TextBox60)
        Me.Panel127.Controls.Add(Me.Label11)
        Me.Panel127.Controls.Add(Me.TextBox3)
        Me.Panel127.Controls.Add(Me.TextBox62)
        Me.Panel127.Controls.Add(Me.TextBox5)
        Me.Panel127.Controls.Add(Me.Label99)
        Me.Panel127.Controls.Add(Me.TextBox93)
        Me.Panel127.Controls.Add(Me.TextBox46)
        Me.Panel127.Controls.Add(Me.TextBox94)
        Me.Panel127.Controls.Add(Me.Label24)
        Me.Panel127.Controls.Add(Me.Label208)
        Me.Panel127.Controls.Add(Me.Label98)
        Me.Panel127.Controls.Add(Me.TextBox8)
        Me.Panel127.Controls.Add(Me.Label97)
        Me.Panel127.Controls.Add(Me.Label209)
        Me.Panel127.Controls.Add(Me.TextBox74)
        Me.Panel127.Controls.Add(Me.TextBox95)
        Me.Panel127.Controls.Add(Me.TextBox71)
        Me.Panel127.Controls.Add(Me.Label279)
        Me.Panel127.Controls.Add(Me.Label167)
        Me.Panel127.Controls.Add(Me.TextBox96)
        Me.Panel127.Controls.Add(Me.TextBox75)
        Me.Panel127.Controls.Add(Me.TextBox89)
        Me.Panel127.Controls.Add(Me.TextBox72)
        Me.Panel127.Controls.Add(Me.TextBox7)
        Me.Panel127.Controls.Add(Me.Label170)
        Me.Panel127.Controls.Add(Me.TextBox80)
        Me.Panel127.Controls.Add(Me.TextBox33)
        Me.Panel127.Controls.Add(Me.TextBox9)
        Me.Panel127.Controls.Add(Me.TextBox54)
        Me.Panel127.Controls.Add(Me.Label280)
        Me.Panel127.Controls.Add(Me.TextBox13)
        Me.Panel127.Controls.Add(Me.Label491)
        Me.Panel127.Controls.Add(Me.TextBox81)
        Me.Panel127.Controls.Add(Me.Label490)
        Me.Panel127.Controls.Add(Me.TextBox88)
        Me.Panel127.Controls.Add(Me.Label488)
        Me.Panel127.Controls.Add(Me.Label311)
        Me.Panel127.Controls.Add(Me.Label486)
        Me.Panel127.Controls.Add(Me.TextBox83)
        Me.Panel127.Controls.Add(Me.TextBox59)
        Me.Panel127.Controls.Add(Me.Label481)
        Me.Panel127.Controls.Add(Me.TextBox84)
        Me.Panel127.Controls.Add(Me.Label128)
        Me.Panel127.Controls.Add(Me.Label410)
        Me.Panel127.Controls.Add(Me.Label549)
        Me.Panel127.Controls.Add(Me.Label547)
        Me.Panel127.Controls.Add(Me.Label543)
        Me.Panel127.Controls.Add(Me.Label542)
        Me.Panel127.Controls.Add(Me.Label393)
        Me.Panel127.Controls.Add(Me.TextBox63)
        Me.Panel127.Controls.Add(Me.TextBox65)
        Me.Panel127.Controls.Add(Me.TextBox66)
        Me.Panel127.Controls.Add(Me.TextBox132)
        Me.Panel127.Controls.Add(Me.TextBox216)
        Me.Panel127.Controls.Add(Me.TextBox162)
        Me.Panel127.Controls.Add(Me.TextBox215)
        Me.Panel127.Controls.Add(Me.TextBox203)
        Me.Panel127.Controls.Add(Me.TextBox210)
        Me.Panel127.Controls.Add(Me.TextBox204)
        Me.Panel127.Controls.Add(Me.TextBox208)
        Me.Panel127.Controls.Add(Me.TextBox205)
        Me.Panel127.Controls.Add(Me.Label849)
        Me.Panel127.Controls.Add(Me.Label875)
        Me.Panel127.Location = New System.Drawing.Point(20, 32)
        Me.Panel127.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(980, 520)
        Me.Panel127.TabIndex = 365
        '
        'Label381
        '
        Me.Label381.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label381.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label381.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label381.Location = New System.Drawing.Point(659, 476)
        Me.Label381.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(38, 10)
        Me.Label381.TabIndex = 638
        Me.Label381.Text = "KFβ"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label382.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label382.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label382.Location = New System.Drawing.Point(656, 328)
        Me.Label382.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(27, 10)
        Me.Label382.TabIndex = 637
        Me.Label382.Text = "Yε"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label383
        '
        Me.Label383.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label383.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label383.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label383.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label383.Location = New System.Drawing.Point(656, 358)
        Me.Label383.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(30, 10)
        Me.Label383.TabIndex = 636
        Me.Label383.Text = "Yβ"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label384.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label384.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label384.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label384.Location = New System.Drawing.Point(659, 445)
        Me.Label384.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(24, 12)
        Me.Label384.TabIndex = 635
        Me.Label384.Text = "K'V"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox163
        '
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox163.Location = New System.Drawing.Point(862, 393)
        Me.TextBox163.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(62, 19)
        Me.TextBox163.TabIndex = 633
        Me.TextBox163.Text = "1"
        '
        'TextBox164
        '
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox164.Location = New System.Drawing.Point(800, 393)
        Me.TextBox164.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(62, 19)
        Me.TextBox164.TabIndex = 632
        Me.TextBox164.Text = "1"
        '
        'Label379
        '
        Me.Label379.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label379.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label379.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label379.Location = New System.Drawing.Point(659, 410)
        Me.Label379.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(28, 17)
        Me.Label379.TabIndex = 631
        Me.Label379.Text = "KV"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label380.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label380.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label380.Location = New System.Drawing.Point(549, 393)
        Me.Label380.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(228, 19)
        Me.Label380.TabIndex = 630
        Me.Label380.Text = "動荷重係数(歯元応力を求める場合)"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label783
        '
        Me.Label783.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label783.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label783.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label783.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label783.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label783.Location = New System.Drawing.Point(14, 9)
        Me.Label783.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(142, 19)
        Me.Label783.TabIndex = 366
        Me.Label783.Text = "曲げ強さ"
        Me.Label783.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label871
        '
        Me.Label871.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label871.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label871.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label871.ForeColor = System.Drawing.Color.Olive
        Me.Label871.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label871.Location = New System.Drawing.Point(21, 48)
        Me.Label871.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(135, 19)
        Me.Label871.TabIndex = 496
        Me.Label871.Text = "【ルイスの式等】"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Olive
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(870, 58)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 19)
        Me.Label3.TabIndex = 629
        Me.Label3.Text = "歯車２"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label848
        '
        Me.Label848.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label848.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label848.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label848.ForeColor = System.Drawing.Color.Olive
        Me.Label848.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label848.Location = New System.Drawing.Point(515, 48)
        Me.Label848.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(135, 19)
        Me.Label848.TabIndex = 503
        Me.Label848.Text = "【JGMA簡易】"
        '
        'TextBox60
        '
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox60.Location = New System.Drawing.Point(800, 254)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(62, 19)
        Me.TextBox60.TabIndex = 615
        Me.TextBox60.Text = "1"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Olive
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(798, 58)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 19)
        Me.Label11.TabIndex = 628
        Me.Label11.Text = "歯車１"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(800, 292)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(62, 19)
        Me.TextBox3.TabIndex = 599
        Me.TextBox3.Text = "3.97"
        '
        'TextBox62
        '
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox62.Location = New System.Drawing.Point(367, 87)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(62, 19)
        Me.TextBox62.TabIndex = 565
        Me.TextBox62.Text = "0.421"
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Location = New System.Drawing.Point(800, 311)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(62, 19)
        Me.TextBox5.TabIndex = 601
        Me.TextBox5.Text = "0.83"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label99.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(71, 121)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(313, 24)
        Me.Label99.TabIndex = 566
        Me.Label99.Text = "※はすば歯車のときのＹnは，相当平歯車歯数Zvを歯数，歯直角圧力角αnを圧力角とする場合の平歯車のＹです．"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox93
        '
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox93.Location = New System.Drawing.Point(862, 457)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(62, 19)
        Me.TextBox93.TabIndex = 627
        Me.TextBox93.Text = "1.1"
        '
        'TextBox46
        '
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Location = New System.Drawing.Point(306, 87)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(62, 19)
        Me.TextBox46.TabIndex = 564
        Me.TextBox46.Text = "0.333"
        '
        'TextBox94
        '
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox94.Location = New System.Drawing.Point(862, 427)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(62, 19)
        Me.TextBox94.TabIndex = 626
        Me.TextBox94.Text = "1"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(55, 86)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(134, 19)
        Me.Label24.TabIndex = 567
        Me.Label24.Text = "歯形係数　 Ｙn"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label208.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label208.Location = New System.Drawing.Point(549, 288)
        Me.Label208.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(199, 19)
        Me.Label208.TabIndex = 598
        Me.Label208.Text = "複合歯形係数　YFS"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Olive
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(304, 68)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(53, 19)
        Me.Label98.TabIndex = 589
        Me.Label98.Text = "歯車１"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Location = New System.Drawing.Point(800, 340)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(62, 19)
        Me.TextBox8.TabIndex = 603
        Me.TextBox8.Text = "1"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Olive
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(376, 68)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(54, 19)
        Me.Label97.TabIndex = 590
        Me.Label97.Text = "歯車２"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label209.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label209.Location = New System.Drawing.Point(549, 311)
        Me.Label209.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(181, 27)
        Me.Label209.TabIndex = 600
        Me.Label209.Text = "曲げ強さに対するかみあい率係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　　　　　"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox74
        '
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox74.Location = New System.Drawing.Point(862, 96)
    End Sub
End Class
