Partial Public Class 解析強度
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'TextBox165
        '
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox165.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox165.Enabled = False
        Me.TextBox165.Location = New System.Drawing.Point(420, 82)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(67, 19)
        Me.TextBox165.TabIndex = 492
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Blue
        Me.Label276.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.White
        Me.Label276.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label276.Location = New System.Drawing.Point(491, 82)
        Me.Label276.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(40, 20)
        Me.Label276.TabIndex = 490
        Me.Label276.Text = "(Mpa)"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox134.Enabled = False
        Me.TextBox134.Location = New System.Drawing.Point(832, 81)
        Me.TextBox134.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(67, 19)
        Me.TextBox134.TabIndex = 488
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox135.Enabled = False
        Me.TextBox135.Location = New System.Drawing.Point(899, 81)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(67, 19)
        Me.TextBox135.TabIndex = 489
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(20, 85)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 487
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox136.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox136.Enabled = False
        Me.TextBox136.Location = New System.Drawing.Point(621, 83)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(67, 19)
        Me.TextBox136.TabIndex = 485
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox137.Enabled = False
        Me.TextBox137.Location = New System.Drawing.Point(688, 83)
        Me.TextBox137.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(67, 19)
        Me.TextBox137.TabIndex = 486
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox138.Enabled = False
        Me.TextBox138.Location = New System.Drawing.Point(353, 82)
        Me.TextBox138.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(67, 19)
        Me.TextBox138.TabIndex = 484
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.Blue
        Me.Label277.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label277.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label277.ForeColor = System.Drawing.Color.White
        Me.Label277.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label277.Location = New System.Drawing.Point(556, 87)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(74, 16)
        Me.Label277.TabIndex = 483
        Me.Label277.Text = "σFP/ＳFB"
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.Blue
        Me.Label278.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label278.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label278.ForeColor = System.Drawing.Color.White
        Me.Label278.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label278.Location = New System.Drawing.Point(326, 85)
        Me.Label278.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(110, 16)
        Me.Label278.TabIndex = 482
        Me.Label278.Text = "σF"
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox139.Enabled = False
        Me.TextBox139.Location = New System.Drawing.Point(162, 82)
        Me.TextBox139.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(67, 19)
        Me.TextBox139.TabIndex = 480
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox140.Enabled = False
        Me.TextBox140.Location = New System.Drawing.Point(229, 82)
        Me.TextBox140.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(67, 19)
        Me.TextBox140.TabIndex = 481
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.Blue
        Me.Label279.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.White
        Me.Label279.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label279.Location = New System.Drawing.Point(42, 103)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(102, 19)
        Me.Label279.TabIndex = 479
        Me.Label279.Text = "JGMA規格②"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(759, 100)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.TabIndex = 478
        Me.Label2.Text = "(Ｎ)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Blue
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(491, 102)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 20)
        Me.Label10.TabIndex = 477
        Me.Label10.Text = "(Ｎ)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox69.Enabled = False
        Me.TextBox69.Location = New System.Drawing.Point(621, 45)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(67, 19)
        Me.TextBox69.TabIndex = 358
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox109.Enabled = False
        Me.TextBox109.Location = New System.Drawing.Point(832, 62)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(67, 19)
        Me.TextBox109.TabIndex = 389
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.Enabled = False
        Me.TextBox101.Location = New System.Drawing.Point(832, 43)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(67, 19)
        Me.TextBox101.TabIndex = 385
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Blue
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(807, 46)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(15, 20)
        Me.Label100.TabIndex = 476
        Me.Label100.Text = "2"
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Blue
        Me.Label198.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label198.Location = New System.Drawing.Point(759, 45)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(79, 20)
        Me.Label198.TabIndex = 475
        Me.Label198.Text = "(kgf/mm　　)"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Blue
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label139.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label139.Location = New System.Drawing.Point(558, 46)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(110, 16)
        Me.Label139.TabIndex = 355
        Me.Label139.Text = "σb0/Ｓb　"
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Blue
        Me.Label210.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label210.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label210.ForeColor = System.Drawing.Color.White
        Me.Label210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label210.Location = New System.Drawing.Point(539, 45)
        Me.Label210.Margin = New System.Windows.Forms.Padding(0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(15, 20)
        Me.Label210.TabIndex = 474
        Me.Label210.Text = "2"
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Blue
        Me.Label196.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.White
        Me.Label196.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label196.Location = New System.Drawing.Point(759, 61)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(40, 20)
        Me.Label196.TabIndex = 400
        Me.Label196.Text = "(Ｎ)"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Blue
        Me.Label197.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.White
        Me.Label197.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label197.Location = New System.Drawing.Point(759, 24)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(40, 20)
        Me.Label197.TabIndex = 398
        Me.Label197.Text = "(kgf)"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Blue
        Me.Label124.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(491, 44)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(79, 20)
        Me.Label124.TabIndex = 371
        Me.Label124.Text = "(kgf/mm　　)"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Blue
        Me.Label113.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(491, 62)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(40, 20)
        Me.Label113.TabIndex = 396
        Me.Label113.Text = "(Ｎ)"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Blue
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(491, 25)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 20)
        Me.Label80.TabIndex = 371
        Me.Label80.Text = "(kgf)"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox50.Enabled = False
        Me.TextBox50.Location = New System.Drawing.Point(353, 63)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(134, 19)
        Me.TextBox50.TabIndex = 366
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.Enabled = False
        Me.TextBox105.Location = New System.Drawing.Point(832, 100)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(67, 19)
        Me.TextBox105.TabIndex = 393
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox132.Enabled = False
        Me.TextBox132.Location = New System.Drawing.Point(420, 44)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(67, 19)
        Me.TextBox132.TabIndex = 391
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox95.Enabled = False
        Me.TextBox95.Location = New System.Drawing.Point(832, 24)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(67, 19)
        Me.TextBox95.TabIndex = 383
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox107.Enabled = False
        Me.TextBox107.Location = New System.Drawing.Point(899, 100)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(67, 19)
        Me.TextBox107.TabIndex = 395
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox97.Enabled = False
        Me.TextBox97.Location = New System.Drawing.Point(899, 24)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(67, 19)
        Me.TextBox97.TabIndex = 385
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox41.Enabled = False
        Me.TextBox41.Location = New System.Drawing.Point(621, 26)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(67, 19)
        Me.TextBox41.TabIndex = 91
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(20, 104)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 384
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox65.Enabled = False
        Me.TextBox65.Location = New System.Drawing.Point(621, 102)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(67, 19)
        Me.TextBox65.TabIndex = 373
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Blue
        Me.Label123.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label123.Location = New System.Drawing.Point(42, 28)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(102, 19)
        Me.Label123.TabIndex = 300
        Me.Label123.Text = "ルイスの式等"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox67.Enabled = False
        Me.TextBox67.Location = New System.Drawing.Point(688, 102)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(67, 19)
        Me.TextBox67.TabIndex = 375
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Blue
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(4, 7)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(77, 21)
        Me.Label119.TabIndex = 87
        Me.Label119.Text = "曲げ強さ"
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox103.Enabled = False
        Me.TextBox103.Location = New System.Drawing.Point(899, 43)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(67, 19)
        Me.TextBox103.TabIndex = 387
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Blue
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(557, 28)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(72, 11)
        Me.Label118.TabIndex = 89
        Me.Label118.Text = "Ftlim"
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox60.Enabled = False
        Me.TextBox60.Location = New System.Drawing.Point(353, 101)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(134, 19)
        Me.TextBox60.TabIndex = 368
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox111.Enabled = False
        Me.TextBox111.Location = New System.Drawing.Point(899, 62)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(67, 19)
        Me.TextBox111.TabIndex = 391
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(20, 27)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 377
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Blue
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label145.Location = New System.Drawing.Point(557, 104)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(110, 16)
        Me.Label145.TabIndex = 363
        Me.Label145.Text = "Ftlim/ＳFB"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox42.Enabled = False
        Me.TextBox42.Location = New System.Drawing.Point(353, 25)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(134, 19)
        Me.TextBox42.TabIndex = 73
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox40.Enabled = False
        Me.TextBox40.Location = New System.Drawing.Point(162, 25)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(67, 19)
        Me.TextBox40.TabIndex = 93
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.Blue
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label141.Location = New System.Drawing.Point(326, 104)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(110, 16)
        Me.Label141.TabIndex = 359
        Me.Label141.Text = "Ft"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox55.Enabled = False
        Me.TextBox55.Location = New System.Drawing.Point(162, 101)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(67, 19)
        Me.TextBox55.TabIndex = 353
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox76.Enabled = False
        Me.TextBox76.Location = New System.Drawing.Point(353, 44)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(67, 19)
        Me.TextBox76.TabIndex = 365
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Blue
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(325, 27)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(43, 15)
        Me.Label71.TabIndex = 263
        Me.Label71.Text = "Ft"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox57.Enabled = False
        Me.TextBox57.Location = New System.Drawing.Point(229, 101)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(67, 19)
        Me.TextBox57.TabIndex = 355
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox39.Enabled = False
        Me.TextBox39.Location = New System.Drawing.Point(688, 26)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(67, 19)
        Me.TextBox39.TabIndex = 287
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox38.Enabled = False
        Me.TextBox38.Location = New System.Drawing.Point(229, 25)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(67, 19)
        Me.TextBox38.TabIndex = 288
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Blue
        Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(42, 85)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(102, 19)
        Me.Label101.TabIndex = 342
        Me.Label101.Text = "JGMA規格"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Blue
        Me.Label74.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(41, 48)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(108, 19)
        Me.Label74.TabIndex = 338
        Me.Label74.Text = "JSME解説"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(20, 46)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 379
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(20, 65)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 381
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox45.Enabled = False
        Me.TextBox45.Location = New System.Drawing.Point(229, 44)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(67, 19)
        Me.TextBox45.TabIndex = 347
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox43.Enabled = False
        Me.TextBox43.Location = New System.Drawing.Point(162, 44)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(67, 19)
        Me.TextBox43.TabIndex = 345
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox61.Enabled = False
        Me.TextBox61.Location = New System.Drawing.Point(621, 64)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(67, 19)
        Me.TextBox61.TabIndex = 369
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox71.Enabled = False
        Me.TextBox71.Location = New System.Drawing.Point(688, 45)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(67, 19)
        Me.TextBox71.TabIndex = 360
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Blue
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(326, 48)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(110, 16)
        Me.Label110.TabIndex = 352
        Me.Label110.Text = "σb"
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox63.Enabled = False
        Me.TextBox63.Location = New System.Drawing.Point(688, 64)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(67, 19)
        Me.TextBox63.TabIndex = 371
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Blue
        Me.Label111.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(41, 68)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(110, 19)
        Me.Label111.TabIndex = 338
        Me.Label111.Text = "JGMA簡易規格"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox53.Enabled = False
        Me.TextBox53.Location = New System.Drawing.Point(229, 63)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(67, 19)
        Me.TextBox53.TabIndex = 351
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox51.Enabled = False
        Me.TextBox51.Location = New System.Drawing.Point(162, 63)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(67, 19)
        Me.TextBox51.TabIndex = 349
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Blue
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label143.Location = New System.Drawing.Point(326, 67)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(113, 14)
        Me.Label143.TabIndex = 357
        Me.Label143.Text = "Ft"
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Blue
        Me.Label147.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label147.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label147.Location = New System.Drawing.Point(558, 65)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(113, 14)
        Me.Label147.TabIndex = 361
        Me.Label147.Text = "Ftlim/ＳFB　"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.TextBox145)
        Me.Panel16.Controls.Add(Me.TextBox167)
        Me.Panel16.Controls.Add(Me.Label280)
        Me.Panel16.Controls.Add(Me.Label281)
        Me.Panel16.Controls.Add(Me.TextBox141)
        Me.Panel16.Controls.Add(Me.TextBox142)
        Me.Panel16.Controls.Add(Me.TextBox143)
        Me.Panel16.Controls.Add(Me.TextBox144)
        Me.Panel16.Controls.Add(Me.CheckBox7)
        Me.Panel16.Controls.Add(Me.Label282)
        Me.Panel16.Controls.Add(Me.Label283)
        Me.Panel16.Controls.Add(Me.TextBox146)
        Me.Panel16.Controls.Add(Me.TextBox147)
        Me.Panel16.Controls.Add(Me.Label284)
        Me.Panel16.Controls.Add(Me.Label114)
        Me.Panel16.Controls.Add(Me.Label18)
        Me.Panel16.Controls.Add(Me.TextBox48)
        Me.Panel16.Controls.Add(Me.Label68)
        Me.Panel16.Controls.Add(Me.TextBox106)
        Me.Panel16.Controls.Add(Me.TextBox96)
        Me.Panel16.Controls.Add(Me.TextBox108)
        Me.Panel16.Controls.Add(Me.TextBox98)
        Me.Panel16.Controls.Add(Me.TextBox102)
        Me.Panel16.Controls.Add(Me.TextBox104)
        Me.Panel16.Controls.Add(Me.TextBox110)
        Me.Panel16.Controls.Add(Me.TextBox112)
        Me.Panel16.Controls.Add(Me.Label202)
        Me.Panel16.Controls.Add(Me.TextBox66)
        Me.Panel16.Controls.Add(Me.Label203)
        Me.Panel16.Controls.Add(Me.TextBox68)
        Me.Panel16.Controls.Add(Me.Label104)
        Me.Panel16.Controls.Add(Me.TextBox70)
        Me.Panel16.Controls.Add(Me.Label205)
        Me.Panel16.Controls.Add(Me.TextBox72)
        Me.Panel16.Controls.Add(Me.Label206)
        Me.Panel16.Controls.Add(Me.TextBox62)
        Me.Panel16.Controls.Add(Me.TextBox64)
        Me.Panel16.Controls.Add(Me.TextBox34)
        Me.Panel16.Controls.Add(Me.TextBox36)
        Me.Panel16.Controls.Add(Me.Label138)
        Me.Panel16.Controls.Add(Me.Label201)
        Me.Panel16.Controls.Add(Me.Label70)
        Me.Panel16.Controls.Add(Me.Label199)
        Me.Panel16.Controls.Add(Me.Label137)
        Me.Panel16.Controls.Add(Me.Label200)
        Me.Panel16.Controls.Add(Me.CheckBox2)
        Me.Panel16.Controls.Add(Me.TextBox59)
        Me.Panel16.Controls.Add(Me.Label144)
        Me.Panel16.Controls.Add(Me.TextBox75)
        Me.Panel16.Controls.Add(Me.Label140)
        Me.Panel16.Controls.Add(Me.TextBox56)
        Me.Panel16.Controls.Add(Me.TextBox37)
        Me.Panel16.Controls.Add(Me.TextBox58)
        Me.Panel16.Controls.Add(Me.CheckBox6)
        Me.Panel16.Controls.Add(Me.Label136)
        Me.Panel16.Controls.Add(Me.CheckBox11)
        Me.Panel16.Controls.Add(Me.CheckBox10)
        Me.Panel16.Controls.Add(Me.Label109)
        Me.Panel16.Controls.Add(Me.Label88)
        Me.Panel16.Controls.Add(Me.TextBox44)
        Me.Panel16.Controls.Add(Me.TextBox46)
        Me.Panel16.Controls.Add(Me.Label117)
        Me.Panel16.Controls.Add(Me.Label146)
        Me.Panel16.Controls.Add(Me.TextBox35)
        Me.Panel16.Controls.Add(Me.TextBox33)
        Me.Panel16.Controls.Add(Me.Label142)
        Me.Panel16.Controls.Add(Me.Label122)
        Me.Panel16.Controls.Add(Me.TextBox54)
        Me.Panel16.Controls.Add(Me.TextBox52)
        Me.Panel16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel16.ForeColor = System.Drawing.Color.White
        Me.Panel16.Location = New System.Drawing.Point(8, 218)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(988, 138)
        Me.Panel16.TabIndex = 112
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox145.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox145.Enabled = False
        Me.TextBox145.Location = New System.Drawing.Point(419, 79)
        Me.TextBox145.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(67, 19)
        Me.TextBox145.TabIndex = 498
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox167.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox167.Enabled = False
        Me.TextBox167.Location = New System.Drawing.Point(352, 79)
        Me.TextBox167.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(67, 19)
        Me.TextBox167.TabIndex = 497
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label280.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.White
        Me.Label280.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label280.Location = New System.Drawing.Point(754, 83)
        Me.Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(40, 20)
        Me.Label280.TabIndex = 496
        Me.Label280.Text = "(Mpa)"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label281.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.White
        Me.Label281.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label281.Location = New System.Drawing.Point(490, 83)
        Me.Label281.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(40, 20)
        Me.Label281.TabIndex = 495
        Me.Label281.Text = "(Mpa)"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    End Sub
End Class
