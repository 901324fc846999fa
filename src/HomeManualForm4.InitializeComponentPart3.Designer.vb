Partial Public Class HomeManualForm4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label541.Size = New System.Drawing.Size(54, 19)
        Me.Label541.TabIndex = 431
        Me.Label541.Text = " cos(βg)"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(493, 139)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(39, 19)
        Me.Label46.TabIndex = 549
        Me.Label46.Text = "←←"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(564, 139)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(115, 19)
        Me.Label48.TabIndex = 564
        Me.Label48.Text = "オリジナル式"
        '
        'Label798
        '
        Me.Label798.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label798.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label798.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label798.ForeColor = System.Drawing.Color.Black
        Me.Label798.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label798.Location = New System.Drawing.Point(222, 190)
        Me.Label798.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(48, 18)
        Me.Label798.TabIndex = 513
        Me.Label798.Text = "_______________________"
        Me.Label798.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label385
        '
        Me.Label385.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label385.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label385.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label385.ForeColor = System.Drawing.Color.Black
        Me.Label385.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label385.Location = New System.Drawing.Point(6, 8)
        Me.Label385.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(115, 19)
        Me.Label385.TabIndex = 546
        Me.Label385.Text = "※Ft＝Ｐ0"
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label195.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label195.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label195.Location = New System.Drawing.Point(6, 27)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(198, 21)
        Me.Label195.TabIndex = 545
        Me.Label195.Text = "※d＝db  ：かみあい時の基準円直径　"
        '
        'Label443
        '
        Me.Label443.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label443.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label443.ForeColor = System.Drawing.Color.Green
        Me.Label443.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label443.Location = New System.Drawing.Point(70, 273)
        Me.Label443.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(225, 19)
        Me.Label443.TabIndex = 459
        Me.Label443.Text = "●ヘルツ応力の疲労限度値　σH0"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.Label456)
        Me.Panel87.Controls.Add(Me.Label469)
        Me.Panel87.Controls.Add(Me.Label475)
        Me.Panel87.Controls.Add(Me.Label480)
        Me.Panel87.Controls.Add(Me.Label492)
        Me.Panel87.Controls.Add(Me.Label493)
        Me.Panel87.Controls.Add(Me.Label494)
        Me.Panel87.Controls.Add(Me.Label495)
        Me.Panel87.Controls.Add(Me.Label496)
        Me.Panel87.Controls.Add(Me.Label514)
        Me.Panel87.Controls.Add(Me.Label515)
        Me.Panel87.Controls.Add(Me.Label516)
        Me.Panel87.Controls.Add(Me.Label517)
        Me.Panel87.Controls.Add(Me.Label518)
        Me.Panel87.Controls.Add(Me.Label519)
        Me.Panel87.Controls.Add(Me.Label520)
        Me.Panel87.Location = New System.Drawing.Point(117, 135)
        Me.Panel87.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(343, 24)
        Me.Panel87.TabIndex = 458
        '
        'Label456
        '
        Me.Label456.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label456.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label456.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label456.ForeColor = System.Drawing.Color.Maroon
        Me.Label456.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label456.Location = New System.Drawing.Point(180, 7)
        Me.Label456.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(23, 19)
        Me.Label456.TabIndex = 446
        Me.Label456.Text = "KA"
        '
        'Label469
        '
        Me.Label469.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label469.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label469.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label469.ForeColor = System.Drawing.Color.Maroon
        Me.Label469.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label469.Location = New System.Drawing.Point(225, 7)
        Me.Label469.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(24, 19)
        Me.Label469.TabIndex = 448
        Me.Label469.Text = "KD"
        '
        'Label475
        '
        Me.Label475.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label475.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label475.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label475.ForeColor = System.Drawing.Color.Maroon
        Me.Label475.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label475.Location = New System.Drawing.Point(264, 7)
        Me.Label475.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(25, 19)
        Me.Label475.TabIndex = 450
        Me.Label475.Text = "Kb"
        '
        'Label480
        '
        Me.Label480.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label480.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label480.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label480.ForeColor = System.Drawing.Color.Maroon
        Me.Label480.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label480.Location = New System.Drawing.Point(66, 7)
        Me.Label480.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(17, 19)
        Me.Label480.TabIndex = 438
        Me.Label480.Text = "K"
        '
        'Label492
        '
        Me.Label492.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label492.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label492.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label492.ForeColor = System.Drawing.Color.Maroon
        Me.Label492.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label492.Location = New System.Drawing.Point(91, 6)
        Me.Label492.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(37, 19)
        Me.Label492.TabIndex = 439
        Me.Label492.Text = "ZHH"
        '
        'Label493
        '
        Me.Label493.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label493.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label493.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label493.ForeColor = System.Drawing.Color.Maroon
        Me.Label493.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label493.Location = New System.Drawing.Point(129, 6)
        Me.Label493.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(25, 19)
        Me.Label493.TabIndex = 440
        Me.Label493.Text = "ZE"
        '
        'Label494
        '
        Me.Label494.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label494.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label494.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.Maroon
        Me.Label494.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label494.Location = New System.Drawing.Point(118, 7)
        Me.Label494.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(10, 19)
        Me.Label494.TabIndex = 441
        Me.Label494.Text = "・"
        '
        'Label495
        '
        Me.Label495.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label495.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label495.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label495.ForeColor = System.Drawing.Color.Maroon
        Me.Label495.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label495.Location = New System.Drawing.Point(152, 7)
        Me.Label495.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(10, 19)
        Me.Label495.TabIndex = 442
        Me.Label495.Text = "・"
        '
        'Label496
        '
        Me.Label496.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label496.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label496.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label496.ForeColor = System.Drawing.Color.Maroon
        Me.Label496.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label496.Location = New System.Drawing.Point(82, 7)
        Me.Label496.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(10, 19)
        Me.Label496.TabIndex = 443
        Me.Label496.Text = "・"
        '
        'Label514
        '
        Me.Label514.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label514.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label514.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label514.ForeColor = System.Drawing.Color.Maroon
        Me.Label514.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label514.Location = New System.Drawing.Point(211, 1)
        Me.Label514.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(26, 19)
        Me.Label514.TabIndex = 447
        Me.Label514.Text = "√　"
        '
        'Label515
        '
        Me.Label515.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label515.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label515.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label515.ForeColor = System.Drawing.Color.Maroon
        Me.Label515.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label515.Location = New System.Drawing.Point(53, 1)
        Me.Label515.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(26, 19)
        Me.Label515.TabIndex = 437
        Me.Label515.Text = "√　"
        '
        'Label516
        '
        Me.Label516.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label516.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label516.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label516.ForeColor = System.Drawing.Color.Maroon
        Me.Label516.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label516.Location = New System.Drawing.Point(251, 1)
        Me.Label516.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(26, 19)
        Me.Label516.TabIndex = 449
        Me.Label516.Text = "√　"
        '
        'Label517
        '
        Me.Label517.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label517.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label517.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label517.ForeColor = System.Drawing.Color.Maroon
        Me.Label517.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label517.Location = New System.Drawing.Point(10, 7)
        Me.Label517.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(41, 19)
        Me.Label517.TabIndex = 444
        Me.Label517.Text = "σH = "
        '
        'Label518
        '
        Me.Label518.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label518.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label518.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label518.ForeColor = System.Drawing.Color.Maroon
        Me.Label518.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label518.Location = New System.Drawing.Point(203, 7)
        Me.Label518.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(10, 19)
        Me.Label518.TabIndex = 452
        Me.Label518.Text = "・"
        '
        'Label519
        '
        Me.Label519.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label519.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label519.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label519.ForeColor = System.Drawing.Color.Maroon
        Me.Label519.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label519.Location = New System.Drawing.Point(245, 7)
        Me.Label519.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(10, 19)
        Me.Label519.TabIndex = 451
        Me.Label519.Text = "・"
        '
        'Label520
        '
        Me.Label520.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label520.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label520.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label520.ForeColor = System.Drawing.Color.Maroon
        Me.Label520.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label520.Location = New System.Drawing.Point(163, 1)
        Me.Label520.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(26, 19)
        Me.Label520.TabIndex = 445
        Me.Label520.Text = "√　"
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel88.Controls.Add(Me.Label565)
        Me.Panel88.Location = New System.Drawing.Point(0, 0)
        Me.Panel88.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(969, 36)
        Me.Panel88.TabIndex = 512
        '
        'Label562
        '
        Me.Label562.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label562.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label562.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label562.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label562.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label562.Location = New System.Drawing.Point(118, 57)
        Me.Label562.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(110, 16)
        Me.Label562.TabIndex = 296
        Me.Label562.Text = "σH ≦ σH0/Ｓ"
        '
        'Label563
        '
        Me.Label563.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label563.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label563.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label563.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label563.Location = New System.Drawing.Point(23, 54)
        Me.Label563.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(102, 19)
        Me.Label563.TabIndex = 437
        Me.Label563.Text = "許容条件"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label565
        '
        Me.Label565.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label565.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label565.ForeColor = System.Drawing.Color.Yellow
        Me.Label565.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label565.Location = New System.Drawing.Point(20, 3)
        Me.Label565.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(102, 19)
        Me.Label565.TabIndex = 297
        Me.Label565.Text = "歯面強さ"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label564
        '
        Me.Label564.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label564.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label564.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label564.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label564.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label564.Location = New System.Drawing.Point(247, 61)
        Me.Label564.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(467, 12)
        Me.Label564.TabIndex = 434
        Me.Label564.Text = "※許容条件は接触する歯面に生じる応力などによるピッチングなどの歯面の損傷を防ぐ条件"
        '
        'Label522
        '
        Me.Label522.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label522.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label522.ForeColor = System.Drawing.Color.Black
        Me.Label522.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label522.Location = New System.Drawing.Point(224, 95)
        Me.Label522.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(306, 19)
        Me.Label522.TabIndex = 456
        Me.Label522.Text = "※はすば歯車の場合をベースに考えます．"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label524
        '
        Me.Label524.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label524.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label524.ForeColor = System.Drawing.Color.Black
        Me.Label524.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label524.Location = New System.Drawing.Point(224, 112)
        Me.Label524.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(292, 17)
        Me.Label524.TabIndex = 455
        Me.Label524.Text = "※平歯車の場合はねじれ角零の場合として扱います．"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label528
        '
        Me.Label528.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label528.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label528.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label528.ForeColor = System.Drawing.Color.Black
        Me.Label528.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label528.Location = New System.Drawing.Point(194, 177)
        Me.Label528.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(132, 13)
        Me.Label528.TabIndex = 394
        Me.Label528.Text = " (Ft/(b・d)・ ((i+1)/i)"
        '
        'Label533
        '
        Me.Label533.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label533.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label533.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label533.ForeColor = System.Drawing.Color.Black
        Me.Label533.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label533.Location = New System.Drawing.Point(161, 177)
        Me.Label533.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(25, 19)
        Me.Label533.TabIndex = 393
        Me.Label533.Text = "K = "
        '
        'Label537
        '
        Me.Label537.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label537.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label537.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label537.ForeColor = System.Drawing.Color.Black
        Me.Label537.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label537.Location = New System.Drawing.Point(203, 239)
        Me.Label537.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(125, 19)
        Me.Label537.TabIndex = 403
        Me.Label537.Text = " (0.35E1・E2/(E1+E2))"
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label538.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label538.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label538.ForeColor = System.Drawing.Color.Black
        Me.Label538.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label538.Location = New System.Drawing.Point(191, 233)
        Me.Label538.Margin = New System.Windows.Forms.Padding(0)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(22, 19)
        Me.Label538.TabIndex = 401
        Me.Label538.Text = "√　"
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label540.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label540.ForeColor = System.Drawing.Color.Black
        Me.Label540.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label540.Location = New System.Drawing.Point(101, 114)
        Me.Label540.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(228, 17)
        Me.Label540.TabIndex = 434
        Me.Label540.Text = "(ヘルツ式ベース)"
        '
        'Label544
        '
        Me.Label544.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label544.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label544.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label544.ForeColor = System.Drawing.Color.Black
        Me.Label544.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label544.Location = New System.Drawing.Point(207, 200)
        Me.Label544.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(19, 19)
        Me.Label544.TabIndex = 429
        Me.Label544.Text = "√　"
        '
        'Label548
        '
        Me.Label548.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label548.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label548.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label548.ForeColor = System.Drawing.Color.Black
        Me.Label548.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label548.Location = New System.Drawing.Point(271, 203)
        Me.Label548.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(10, 19)
        Me.Label548.TabIndex = 428
        Me.Label548.Text = "/"
        '
        'Label552
        '
        Me.Label552.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label552.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label552.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.Black
        Me.Label552.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label552.Location = New System.Drawing.Point(290, 204)
        Me.Label552.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(105, 19)
        Me.Label552.TabIndex = 426
        Me.Label552.Text = " εs・sin(2αbs)"
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label553.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label553.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!)
        Me.Label553.ForeColor = System.Drawing.Color.Black
        Me.Label553.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label553.Location = New System.Drawing.Point(278, 200)
        Me.Label553.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(20, 19)
        Me.Label553.TabIndex = 424
        Me.Label553.Text = "√　"
        '
        'Label554
        '
        Me.Label554.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label554.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label554.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.Black
        Me.Label554.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label554.Location = New System.Drawing.Point(161, 206)
        Me.Label554.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(50, 19)
        Me.Label554.TabIndex = 427
        Me.Label554.Text = "ZHH = 2"
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label555.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label555.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.Black
        Me.Label555.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label555.Location = New System.Drawing.Point(281, 187)
        Me.Label555.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(101, 18)
        Me.Label555.TabIndex = 425
        Me.Label555.Text = "_______________________"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label557.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.Green
        Me.Label557.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label557.Location = New System.Drawing.Point(65, 95)
        Me.Label557.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(265, 19)
        Me.Label557.TabIndex = 335
        Me.Label557.Text = "●接触応力　σH"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label559.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label559.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label559.ForeColor = System.Drawing.Color.Black
        Me.Label559.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label559.Location = New System.Drawing.Point(205, 219)
        Me.Label559.Margin = New System.Windows.Forms.Padding(0)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(132, 20)
        Me.Label559.TabIndex = 404
        Me.Label559.Text = "_____________________________"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label560
        '
        Me.Label560.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label560.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label560.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.Black
        Me.Label560.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label560.Location = New System.Drawing.Point(161, 239)
        Me.Label560.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(33, 19)
        Me.Label560.TabIndex = 399
        Me.Label560.Text = "ZE = "
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel58.Controls.Add(Me.Label509)
        Me.Panel58.Controls.Add(Me.Label510)
        Me.Panel58.Controls.Add(Me.Panel48)
        Me.Panel58.Controls.Add(Me.Label400)
        Me.Panel58.Controls.Add(Me.Label511)
        Me.Panel58.Controls.Add(Me.Label351)
        Me.Panel58.Controls.Add(Me.Label787)
        Me.Panel58.Controls.Add(Me.Label506)
        Me.Panel58.Controls.Add(Me.Panel72)
        Me.Panel58.Controls.Add(Me.Panel69)
        Me.Panel58.Controls.Add(Me.Label505)
        Me.Panel58.Controls.Add(Me.Label507)
        Me.Panel58.Location = New System.Drawing.Point(17, 14)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(971, 217)
        Me.Panel58.TabIndex = 509
        '
        'Label400
        '
        Me.Label400.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label400.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label400.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label400.ForeColor = System.Drawing.Color.Black
        Me.Label400.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label400.Location = New System.Drawing.Point(562, 131)
        Me.Label400.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(115, 19)
        Me.Label400.TabIndex = 526
        Me.Label400.Text = "オリジナル式"
        '
        'Label351
        '
        Me.Label351.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label351.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label351.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.Black
        Me.Label351.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label351.Location = New System.Drawing.Point(510, 131)
        Me.Label351.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(39, 19)
        Me.Label351.TabIndex = 523
        Me.Label351.Text = "←←"
        '
        'Label787
        '
        Me.Label787.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label787.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label787.ForeColor = System.Drawing.Color.Green
        Me.Label787.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label787.Location = New System.Drawing.Point(65, 173)
        Me.Label787.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(265, 19)
        Me.Label787.TabIndex = 508
        Me.Label787.Text = "●歯の曲げ疲労強度　σb0"
        Me.Label787.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(4, 7)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(267, 19)
        Me.Label27.TabIndex = 518
        Me.Label27.Text = "※Ft＝Ｐ0　：基準円上の許容接線力"
        '
        'Label506
        '
        Me.Label506.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label506.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label506.ForeColor = System.Drawing.Color.Black
        Me.Label506.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label506.Location = New System.Drawing.Point(189, 103)
        Me.Label506.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(292, 17)
        Me.Label506.TabIndex = 368
        Me.Label506.Text = "※平歯車の場合はねじれ角零の場合として扱います．"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel72.Controls.Add(Me.Label513)
        Me.Panel72.Location = New System.Drawing.Point(0, 0)
        Me.Panel72.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(967, 34)
        Me.Panel72.TabIndex = 507
        '
        'Label510
        '
        Me.Label510.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label510.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label510.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label510.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label510.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label510.Location = New System.Drawing.Point(118, 53)
        Me.Label510.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(110, 16)
        Me.Label510.TabIndex = 296
        Me.Label510.Text = "σb ≦ σb0/Ｓb　"
        '
        'Label509
        '
        Me.Label509.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label509.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label509.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label509.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label509.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label509.Location = New System.Drawing.Point(238, 53)
        Me.Label509.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(325, 12)
        Me.Label509.TabIndex = 300
        Me.Label509.Text = "※許容条件は歯元に生じる応力による歯の折損を防ぐ条件"
        '
        'Label511
        '
        Me.Label511.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label511.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label511.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label511.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label511.Location = New System.Drawing.Point(23, 50)
        Me.Label511.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(102, 19)
        Me.Label511.TabIndex = 460
        Me.Label511.Text = "許容条件"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label513
        '
        Me.Label513.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label513.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label513.ForeColor = System.Drawing.Color.Yellow
        Me.Label513.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label513.Location = New System.Drawing.Point(15, 3)
        Me.Label513.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(158, 19)
        Me.Label513.TabIndex = 297
        Me.Label513.Text = "曲げ強さ"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.Label463)
        Me.Panel69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel69.Location = New System.Drawing.Point(104, 126)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(379, 24)
        Me.Panel69.TabIndex = 459
        '
        'Label463
        '
        Me.Label463.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label463.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label463.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label463.ForeColor = System.Drawing.Color.Maroon
        Me.Label463.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label463.Location = New System.Drawing.Point(4, 4)
        Me.Label463.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(359, 19)
        Me.Label463.TabIndex = 405
        Me.Label463.Text = "σb = Ft・  ((Y・Yε)・(KS・KA・KD・Kb)/(mn・b・cos(αbs)))"
        '
        'Label505
        '
        Me.Label505.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label505.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label505.ForeColor = System.Drawing.Color.Black
        Me.Label505.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label505.Location = New System.Drawing.Point(189, 84)
        Me.Label505.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(306, 19)
        Me.Label505.TabIndex = 380
        Me.Label505.Text = "※はすば歯車の場合をベースに考えます．"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label507
        '
        Me.Label507.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label507.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label507.ForeColor = System.Drawing.Color.Green
        Me.Label507.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label507.Location = New System.Drawing.Point(63, 84)
        Me.Label507.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(145, 19)
        Me.Label507.TabIndex = 333
        Me.Label507.Text = "●曲げ応力　σb"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel79.Controls.Add(Me.Label204)
        Me.Panel79.Controls.Add(Me.Label429)
        Me.Panel79.ForeColor = System.Drawing.Color.Yellow
        Me.Panel79.Location = New System.Drawing.Point(3, 3)
        Me.Panel79.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(1006, 41)
        Me.Panel79.TabIndex = 595
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label204.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label204.Location = New System.Drawing.Point(30, 10)
        Me.Label204.Margin = New System.Windows.Forms.Padding(0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(314, 19)
        Me.Label204.TabIndex = 536
        Me.Label204.Text = "【JSMEの解法】　（曲げ強さ）（歯面強さ）"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label429.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label429.ForeColor = System.Drawing.Color.Black
        Me.Label429.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label429.Location = New System.Drawing.Point(339, 10)
        Me.Label429.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(331, 19)
        Me.Label429.TabIndex = 510
        Me.Label429.Text = "※日本機械学会（JSME）ハンドブックによる強度の解法です．"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel13)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage7.TabIndex = 8
        Me.TabPage7.Text = "④"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.Panel17)
        Me.Panel13.Controls.Add(Me.Panel32)
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1017, 618)
        Me.Panel13.TabIndex = 599
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.Panel92)
        Me.Panel17.Location = New System.Drawing.Point(3, 47)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1007, 564)
        Me.Panel17.TabIndex = 596
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel92.Controls.Add(Me.Label592)
        Me.Panel92.Controls.Add(Me.Label593)
        Me.Panel92.Controls.Add(Me.Label248)
        Me.Panel92.Controls.Add(Me.Label436)
        Me.Panel92.Controls.Add(Me.Label591)
        Me.Panel92.Controls.Add(Me.Panel93)
        Me.Panel92.Controls.Add(Me.Panel90)
        Me.Panel92.Controls.Add(Me.Label530)
        Me.Panel92.Controls.Add(Me.Label534)
        Me.Panel92.Controls.Add(Me.Label588)
        Me.Panel92.Location = New System.Drawing.Point(14, 16)
        Me.Panel92.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(980, 261)
        Me.Panel92.TabIndex = 518
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label248.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label248.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label248.ForeColor = System.Drawing.Color.Black
        Me.Label248.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label248.Location = New System.Drawing.Point(141, 133)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(342, 14)
        Me.Label248.TabIndex = 515
        Me.Label248.Text = "※Pはヘルツ応力P（＝歯面強さのσH ）で動力Ｐと異なる．  "
        '
        'Label436
        '
        Me.Label436.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label436.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label436.ForeColor = System.Drawing.Color.Green
        Me.Label436.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label436.Location = New System.Drawing.Point(79, 209)
        Me.Label436.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(139, 19)
        Me.Label436.TabIndex = 514
        Me.Label436.Text = "●PVの限界値"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel93.Controls.Add(Me.Label594)
        Me.Panel93.Location = New System.Drawing.Point(0, 0)
        Me.Panel93.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(976, 37)
        Me.Panel93.TabIndex = 513
        '
        'Label593
        '
        Me.Label593.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label593.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label593.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label593.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label593.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label593.Location = New System.Drawing.Point(159, 62)
        Me.Label593.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(139, 16)
        Me.Label593.TabIndex = 296
        Me.Label593.Text = "PV ≦ (PVの限界値)"
        '
        'Label592
        '
        Me.Label592.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label592.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label592.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
    End Sub

End Class
