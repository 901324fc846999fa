Partial Public Class HomeManualForm4
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.Label592.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label592.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label592.Location = New System.Drawing.Point(327, 62)
        Me.Label592.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(225, 16)
        Me.Label592.TabIndex = 434
        Me.Label592.Text = "※許容条件はスコーリングを防ぐ条件"
        Me.Label591.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label591.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label591.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label591.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label591.Location = New System.Drawing.Point(35, 59)
        Me.Label591.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(138, 19)
        Me.Label591.TabIndex = 438
        Me.Label591.Text = "許容条件"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label594.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label594.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label594.ForeColor = System.Drawing.Color.Yellow
        Me.Label594.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label594.Location = New System.Drawing.Point(15, 5)
        Me.Label594.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(156, 19)
        Me.Label594.TabIndex = 297
        Me.Label594.Text = "スコーリング強さ"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.Label525)
        Me.Panel90.Location = New System.Drawing.Point(107, 163)
        Me.Panel90.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(127, 20)
        Me.Panel90.TabIndex = 502
        Me.Label525.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label525.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label525.ForeColor = System.Drawing.Color.Maroon
        Me.Label525.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label525.Location = New System.Drawing.Point(6, -1)
        Me.Label525.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(102, 19)
        Me.Label525.TabIndex = 456
        Me.Label525.Text = "PV値　＝　PV"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label530.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label530.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label530.ForeColor = System.Drawing.Color.Black
        Me.Label530.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label530.Location = New System.Drawing.Point(142, 95)
        Me.Label530.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(395, 19)
        Me.Label530.TabIndex = 500
        Me.Label530.Text = "※相対速度Ｖはピッチ点で零，ピッチ点からからの距離が最大となる点で最大となる．"
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label534.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label534.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label534.ForeColor = System.Drawing.Color.Black
        Me.Label534.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label534.Location = New System.Drawing.Point(142, 114)
        Me.Label534.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(351, 19)
        Me.Label534.TabIndex = 499
        Me.Label534.Text = "※従って，ＰＶ値はピッチ点から最大距離の接触点で考える．"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label588.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label588.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label588.ForeColor = System.Drawing.Color.Green
        Me.Label588.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label588.Location = New System.Drawing.Point(76, 95)
        Me.Label588.Margin = New System.Windows.Forms.Padding(0)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(72, 19)
        Me.Label588.TabIndex = 335
        Me.Label588.Text = "●PV値"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.Label111)
        Me.Panel32.ForeColor = System.Drawing.Color.Yellow
        Me.Panel32.Location = New System.Drawing.Point(3, 3)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(1006, 41)
        Me.Panel32.TabIndex = 595
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label111.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(30, 10)
        Me.Label111.Margin = New System.Windows.Forms.Padding(0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(282, 19)
        Me.Label111.TabIndex = 536
        Me.Label111.Text = "【JSMEの解法】　（スコーリング強さ）"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel82)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "⑤"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel82.Controls.Add(Me.Panel124)
        Me.Panel82.Controls.Add(Me.Panel81)
        Me.Panel82.Location = New System.Drawing.Point(-2, 0)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(1017, 618)
        Me.Panel82.TabIndex = 575
        '
        'Panel124
        '
        Me.Panel124.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel124.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel124.Controls.Add(Me.Panel131)
        Me.Panel124.Controls.Add(Me.Panel137)
        Me.Panel124.Controls.Add(Me.Panel138)
        Me.Panel124.Location = New System.Drawing.Point(3, 47)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(1007, 564)
        Me.Panel124.TabIndex = 524
        '
        'Panel131
        '
        Me.Panel131.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel131.Controls.Add(Me.Label831)
        Me.Panel131.Controls.Add(Me.Panel22)
        Me.Panel131.Controls.Add(Me.Label388)
        Me.Panel131.Controls.Add(Me.Label830)
        Me.Panel131.Controls.Add(Me.Panel60)
        Me.Panel131.Controls.Add(Me.Panel132)
        Me.Panel131.Controls.Add(Me.Label832)
        Me.Panel131.Controls.Add(Me.Label833)
        Me.Panel131.Controls.Add(Me.Label835)
        Me.Panel131.Controls.Add(Me.Label49)
        Me.Panel131.Location = New System.Drawing.Point(15, 310)
        Me.Panel131.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(982, 237)
        Me.Panel131.TabIndex = 508
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label12)
        Me.Panel22.Controls.Add(Me.Label267)
        Me.Panel22.Location = New System.Drawing.Point(539, 146)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(155, 54)
        Me.Panel22.TabIndex = 610
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label388.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label388.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label388.ForeColor = System.Drawing.Color.Black
        Me.Label388.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label388.Location = New System.Drawing.Point(345, 143)
        Me.Label388.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(39, 19)
        Me.Label388.TabIndex = 612
        Me.Label388.Text = "←←"
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label267.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label267.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label267.Location = New System.Drawing.Point(4, 25)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(186, 15)
        Me.Label267.TabIndex = 513
        Me.Label267.Text = "※ i＝u　：歯数比（Z2/Z1）"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(4, 7)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(173, 18)
        Me.Label12.TabIndex = 609
        Me.Label12.Text = "※b＝bH　：有効歯幅"
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.Label834)
        Me.Panel60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel60.Location = New System.Drawing.Point(107, 138)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(192, 24)
        Me.Panel60.TabIndex = 511
        '
        'Label834
        '
        Me.Label834.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label834.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label834.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label834.ForeColor = System.Drawing.Color.Maroon
        Me.Label834.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label834.Location = New System.Drawing.Point(7, 4)
        Me.Label834.Margin = New System.Windows.Forms.Padding(0)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(212, 18)
        Me.Label834.TabIndex = 276
        Me.Label834.Text = "Ftlim＝Klim・（d・b・i/（i+1））"
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel132.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel132.Controls.Add(Me.Label829)
        Me.Panel132.Location = New System.Drawing.Point(0, 0)
        Me.Panel132.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(980, 29)
        Me.Panel132.TabIndex = 508
        '
        'Label831
        '
        Me.Label831.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label831.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label831.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label831.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label831.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label831.Location = New System.Drawing.Point(122, 50)
        Me.Label831.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(113, 14)
        Me.Label831.TabIndex = 299
        Me.Label831.Text = "Ft ≦Ftlim/ＳHB"
        '
        'Label829
        '
        Me.Label829.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label829.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label829.ForeColor = System.Drawing.Color.Yellow
        Me.Label829.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label829.Location = New System.Drawing.Point(18, 4)
        Me.Label829.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(102, 19)
        Me.Label829.TabIndex = 469
        Me.Label829.Text = "歯面強さ"
        Me.Label829.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label830
        '
        Me.Label830.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label830.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label830.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label830.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label830.Location = New System.Drawing.Point(34, 47)
        Me.Label830.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(78, 19)
        Me.Label830.TabIndex = 300
        Me.Label830.Text = "許容条件"
        Me.Label830.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label832
        '
        Me.Label832.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label832.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label832.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label832.ForeColor = System.Drawing.Color.Black
        Me.Label832.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label832.Location = New System.Drawing.Point(187, 85)
        Me.Label832.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(280, 16)
        Me.Label832.TabIndex = 473
        Me.Label832.Text = "※基準円（基準ピッチ円）上の呼び接線力"
        '
        'Label833
        '
        Me.Label833.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label833.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label833.ForeColor = System.Drawing.Color.Green
        Me.Label833.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label833.Location = New System.Drawing.Point(72, 83)
        Me.Label833.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(144, 16)
        Me.Label833.TabIndex = 470
        Me.Label833.Text = "●接線力　Ft"
        Me.Label833.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label835
        '
        Me.Label835.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label835.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label835.ForeColor = System.Drawing.Color.Green
        Me.Label835.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label835.Location = New System.Drawing.Point(71, 116)
        Me.Label835.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(144, 16)
        Me.Label835.TabIndex = 468
        Me.Label835.Text = "●許容接線力　Ftlim"
        Me.Label835.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(426, 146)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(115, 19)
        Me.Label49.TabIndex = 614
        Me.Label49.Text = "オリジナル式"
        '
        'Panel137
        '
        Me.Panel137.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel137.Controls.Add(Me.Label851)
        Me.Panel137.Controls.Add(Me.Label852)
        Me.Panel137.Controls.Add(Me.Label853)
        Me.Panel137.Controls.Add(Me.Label854)
        Me.Panel137.Controls.Add(Me.Label855)
        Me.Panel137.Controls.Add(Me.Label856)
        Me.Panel137.Controls.Add(Me.Label857)
        Me.Panel137.Controls.Add(Me.Label858)
        Me.Panel137.Location = New System.Drawing.Point(19, 18)
        Me.Panel137.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(980, 44)
        Me.Panel137.TabIndex = 518
        '
        'Label851
        '
        Me.Label851.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label851.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label851.ForeColor = System.Drawing.Color.Olive
        Me.Label851.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label851.Location = New System.Drawing.Point(692, 0)
        Me.Label851.Margin = New System.Windows.Forms.Padding(0)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(140, 19)
        Me.Label851.TabIndex = 227
        Me.Label851.Text = "精度等級　：N4～N10"
        Me.Label851.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label852
        '
        Me.Label852.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label852.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label852.ForeColor = System.Drawing.Color.Olive
        Me.Label852.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label852.Location = New System.Drawing.Point(98, 19)
        Me.Label852.Margin = New System.Windows.Forms.Padding(0)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(123, 19)
        Me.Label852.TabIndex = 226
        Me.Label852.Text = "周速度 v ：10m/s以下 "
        Me.Label852.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label853
        '
        Me.Label853.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label853.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label853.ForeColor = System.Drawing.Color.Olive
        Me.Label853.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label853.Location = New System.Drawing.Point(496, 0)
        Me.Label853.Margin = New System.Windows.Forms.Padding(0)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(197, 19)
        Me.Label853.TabIndex = 225
        Me.Label853.Text = "基準円直径 d  ： 5～10000mm "
        Me.Label853.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label854
        '
        Me.Label854.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label854.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label854.ForeColor = System.Drawing.Color.Olive
        Me.Label854.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label854.Location = New System.Drawing.Point(300, 0)
        Me.Label854.Margin = New System.Windows.Forms.Padding(0)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(196, 19)
        Me.Label854.TabIndex = 224
        Me.Label854.Text = "歯直角モジュール mn  ： 0.1～50mm "
        Me.Label854.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label855
        '
        Me.Label855.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label855.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label855.ForeColor = System.Drawing.Color.Olive
        Me.Label855.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label855.Location = New System.Drawing.Point(496, 19)
        Me.Label855.Margin = New System.Windows.Forms.Padding(0)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(140, 19)
        Me.Label855.TabIndex = 188
        Me.Label855.Text = "材料　：鋼，鋳鋼，鋳鉄 "
        Me.Label855.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label856
        '
        Me.Label856.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label856.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label856.ForeColor = System.Drawing.Color.Olive
        Me.Label856.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label856.Location = New System.Drawing.Point(300, 19)
        Me.Label856.Margin = New System.Windows.Forms.Padding(0)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(208, 19)
        Me.Label856.TabIndex = 186
        Me.Label856.Text = "歯あたり ：なじみ運転後片あたりなし"
        Me.Label856.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label857
        '
        Me.Label857.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label857.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label857.ForeColor = System.Drawing.Color.Olive
        Me.Label857.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label857.Location = New System.Drawing.Point(98, 0)
        Me.Label857.Margin = New System.Windows.Forms.Padding(0)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(184, 19)
        Me.Label857.TabIndex = 185
        Me.Label857.Text = "歯直角歯形 ： 標準基準ラック歯形"
        Me.Label857.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label858
        '
        Me.Label858.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label858.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label858.ForeColor = System.Drawing.Color.Olive
        Me.Label858.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label858.Location = New System.Drawing.Point(20, 0)
        Me.Label858.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(102, 19)
        Me.Label858.TabIndex = 184
        Me.Label858.Text = "適用範囲"
        Me.Label858.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel138.Controls.Add(Me.Label862)
        Me.Panel138.Controls.Add(Me.Label402)
        Me.Panel138.Controls.Add(Me.Label863)
        Me.Panel138.Controls.Add(Me.Panel19)
        Me.Panel138.Controls.Add(Me.Label386)
        Me.Panel138.Controls.Add(Me.Panel59)
        Me.Panel138.Controls.Add(Me.Label860)
        Me.Panel138.Controls.Add(Me.Panel139)
        Me.Panel138.Controls.Add(Me.Label865)
        Me.Panel138.Controls.Add(Me.Label866)
        Me.Panel138.Controls.Add(Me.Label867)
        Me.Panel138.Location = New System.Drawing.Point(17, 78)
        Me.Panel138.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(982, 217)
        Me.Panel138.TabIndex = 506
        '
        'Label402
        '
        Me.Label402.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label402.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label402.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label402.ForeColor = System.Drawing.Color.Black
        Me.Label402.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label402.Location = New System.Drawing.Point(424, 155)
        Me.Label402.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(82, 19)
        Me.Label402.TabIndex = 614
        Me.Label402.Text = "オリジナル式"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label19)
        Me.Panel19.Location = New System.Drawing.Point(537, 152)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(155, 24)
        Me.Panel19.TabIndex = 611
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label386.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label386.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label386.ForeColor = System.Drawing.Color.Black
        Me.Label386.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label386.Location = New System.Drawing.Point(343, 157)
        Me.Label386.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(39, 19)
        Me.Label386.TabIndex = 613
        Me.Label386.Text = "←←"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(14, 3)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(173, 18)
        Me.Label19.TabIndex = 610
        Me.Label19.Text = "※b＝bH　：有効歯幅"
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.Label864)
        Me.Panel59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel59.Location = New System.Drawing.Point(115, 151)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(183, 24)
        Me.Panel59.TabIndex = 510
        '
        'Label864
        '
        Me.Label864.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label864.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label864.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label864.ForeColor = System.Drawing.Color.Maroon
        Me.Label864.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label864.Location = New System.Drawing.Point(4, 5)
        Me.Label864.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label864.Name = "Label864"
        Me.Label864.Size = New System.Drawing.Size(185, 18)
        Me.Label864.TabIndex = 277
        Me.Label864.Text = "Ftlim＝Ulim・(mn・b・Yx/Yu)"
        '
        'Label860
        '
        Me.Label860.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label860.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label860.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label860.ForeColor = System.Drawing.Color.Black
        Me.Label860.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label860.Location = New System.Drawing.Point(168, 87)
        Me.Label860.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label860.Name = "Label860"
        Me.Label860.Size = New System.Drawing.Size(280, 16)
        Me.Label860.TabIndex = 471
        Me.Label860.Text = "※基準円（基準ピッチ円）上の呼び接線力"
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel139.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel139.Controls.Add(Me.Label861)
        Me.Panel139.Location = New System.Drawing.Point(0, 0)
        Me.Panel139.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(978, 29)
        Me.Panel139.TabIndex = 508
        '
        'Label862
        '
        Me.Label862.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label862.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label862.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label862.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label862.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label862.Location = New System.Drawing.Point(130, 53)
        Me.Label862.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label862.Name = "Label862"
        Me.Label862.Size = New System.Drawing.Size(113, 14)
        Me.Label862.TabIndex = 296
        Me.Label862.Text = "Ft ≦Ftlim/ＳFB　"
        '
        'Label863
        '
        Me.Label863.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label863.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label863.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label863.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label863.Location = New System.Drawing.Point(32, 50)
        Me.Label863.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label863.Name = "Label863"
        Me.Label863.Size = New System.Drawing.Size(102, 19)
        Me.Label863.TabIndex = 357
        Me.Label863.Text = "許容条件"
        Me.Label863.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label861
        '
        Me.Label861.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label861.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label861.ForeColor = System.Drawing.Color.Yellow
        Me.Label861.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label861.Location = New System.Drawing.Point(16, 4)
        Me.Label861.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label861.Name = "Label861"
        Me.Label861.Size = New System.Drawing.Size(102, 19)
        Me.Label861.TabIndex = 469
        Me.Label861.Text = "曲げ強さ"
        Me.Label861.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label865
        '
        Me.Label865.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label865.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label865.ForeColor = System.Drawing.Color.Green
        Me.Label865.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label865.Location = New System.Drawing.Point(70, 85)
        Me.Label865.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label865.Name = "Label865"
        Me.Label865.Size = New System.Drawing.Size(144, 16)
        Me.Label865.TabIndex = 470
        Me.Label865.Text = "●接線力　Ft"
        Me.Label865.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label866
        '
        Me.Label866.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label866.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label866.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label866.ForeColor = System.Drawing.Color.Black
        Me.Label866.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label866.Location = New System.Drawing.Point(220, 125)
        Me.Label866.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label866.Name = "Label866"
        Me.Label866.Size = New System.Drawing.Size(298, 16)
        Me.Label866.TabIndex = 275
        Me.Label866.Text = "※基準円（基準ピッチ円）上の許容接線力"
        '
        'Label867
        '
        Me.Label867.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label867.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label867.ForeColor = System.Drawing.Color.Green
        Me.Label867.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label867.Location = New System.Drawing.Point(70, 123)
        Me.Label867.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label867.Name = "Label867"
        Me.Label867.Size = New System.Drawing.Size(144, 16)
        Me.Label867.TabIndex = 326
        Me.Label867.Text = "●許容接線力　Ftlim"
        Me.Label867.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel81.Controls.Add(Me.Label426)
        Me.Panel81.Controls.Add(Me.Label869)
        Me.Panel81.ForeColor = System.Drawing.Color.Yellow
        Me.Panel81.Location = New System.Drawing.Point(3, 3)
        Me.Panel81.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(1007, 41)
        Me.Panel81.TabIndex = 595
        '
        'Label426
        '
        Me.Label426.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label426.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label426.Location = New System.Drawing.Point(30, 10)
        Me.Label426.Margin = New System.Windows.Forms.Padding(0)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(166, 19)
        Me.Label426.TabIndex = 538
        Me.Label426.Text = "【JGMAの簡易解法】"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label869
        '
        Me.Label869.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label869.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label869.ForeColor = System.Drawing.Color.Black
        Me.Label869.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label869.Location = New System.Drawing.Point(240, 15)
        Me.Label869.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label869.Name = "Label869"
        Me.Label869.Size = New System.Drawing.Size(520, 19)
        Me.Label869.TabIndex = 509
        Me.Label869.Text = "※日本歯車工業会（JGMA）規格による強度の解法です．"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel7)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage8.TabIndex = 9
        Me.TabPage8.Text = "⑥"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Panel12)
        Me.Panel7.Controls.Add(Me.Panel39)
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1017, 618)
        Me.Panel7.TabIndex = 576
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Panel55)
        Me.Panel12.Controls.Add(Me.Panel126)
        Me.Panel12.Controls.Add(Me.Panel133)
        Me.Panel12.Location = New System.Drawing.Point(3, 47)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1007, 564)
        Me.Panel12.TabIndex = 524
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel55.Controls.Add(Me.Label355)
        Me.Panel55.Controls.Add(Me.Panel33)
        Me.Panel55.Controls.Add(Me.Label356)
        Me.Panel55.Controls.Add(Me.Label347)
        Me.Panel55.Controls.Add(Me.Label349)
        Me.Panel55.Controls.Add(Me.Panel57)
        Me.Panel55.Controls.Add(Me.Label358)
        Me.Panel55.Controls.Add(Me.Label359)
        Me.Panel55.Location = New System.Drawing.Point(10, 315)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(982, 235)
        Me.Panel55.TabIndex = 587
        '
        'Label347
        '
        Me.Label347.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label347.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label347.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.Black
        Me.Label347.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label347.Location = New System.Drawing.Point(183, 86)
        Me.Label347.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(280, 16)
        Me.Label347.TabIndex = 471
        Me.Label347.Text = "※基準円（基準ピッチ円）上の呼び接線力"
        '
        'Label349
        '
        Me.Label349.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label349.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label349.ForeColor = System.Drawing.Color.Green
        Me.Label349.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label349.Location = New System.Drawing.Point(82, 84)
        Me.Label349.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(144, 16)
        Me.Label349.TabIndex = 470
        Me.Label349.Text = "●接線力　Ft"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel57.Controls.Add(Me.Label357)
        Me.Panel57.Location = New System.Drawing.Point(0, 0)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(978, 27)
        Me.Panel57.TabIndex = 507
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label355.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label355.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label355.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label355.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label355.Location = New System.Drawing.Point(133, 52)
        Me.Label355.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(113, 14)
        Me.Label355.TabIndex = 353
        Me.Label355.Text = "Ft ≦Ftlim/ＳFB　"
        '
        'Label356
        '
        Me.Label356.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label356.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label356.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label356.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label356.Location = New System.Drawing.Point(38, 49)
        Me.Label356.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(102, 19)
        Me.Label356.TabIndex = 460
        Me.Label356.Text = "許容条件"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label357.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label357.ForeColor = System.Drawing.Color.Yellow
        Me.Label357.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label357.Location = New System.Drawing.Point(13, 5)
        Me.Label357.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(158, 19)
        Me.Label357.TabIndex = 297
        Me.Label357.Text = "曲げ強さ（2）"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label358
        '
        Me.Label358.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label358.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label358.ForeColor = System.Drawing.Color.Green
        Me.Label358.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label358.Location = New System.Drawing.Point(83, 126)
        Me.Label358.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(144, 16)
        Me.Label358.TabIndex = 326
        Me.Label358.Text = "●許容接線力　Ftlim"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label359
        '
        Me.Label359.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label359.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label359.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.Olive
        Me.Label359.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label359.Location = New System.Drawing.Point(226, 126)
        Me.Label359.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(298, 16)
        Me.Label359.TabIndex = 275
        Me.Label359.Text = "※基準円（基準ピッチ円）上の許容接線力"
        '
        'Panel126
        '
        Me.Panel126.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel126.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel126.Controls.Add(Me.Label774)
        Me.Panel126.Controls.Add(Me.Label775)
        Me.Panel126.Controls.Add(Me.Label776)
        Me.Panel126.Controls.Add(Me.Label777)
        Me.Panel126.Controls.Add(Me.Label778)
        Me.Panel126.Controls.Add(Me.Label779)
        Me.Panel126.Controls.Add(Me.Label780)
        Me.Panel126.Controls.Add(Me.Label781)
        Me.Panel126.Controls.Add(Me.Label782)
        Me.Panel126.Controls.Add(Me.Label802)
        Me.Panel126.Controls.Add(Me.Label784)
        Me.Panel126.Location = New System.Drawing.Point(10, 14)
        Me.Panel126.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(982, 49)
        Me.Panel126.TabIndex = 585
        '
        'Label774
        '
        Me.Label774.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label774.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label774.ForeColor = System.Drawing.Color.Olive
        Me.Label774.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label774.Location = New System.Drawing.Point(748, 2)
        Me.Label774.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(143, 19)
        Me.Label774.TabIndex = 288
        Me.Label774.Text = "ねじれ角 β 30度以下"
        Me.Label774.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label775
        '
        Me.Label775.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label775.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label775.ForeColor = System.Drawing.Color.Olive
        Me.Label775.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label775.Location = New System.Drawing.Point(477, 19)
        Me.Label775.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(110, 19)
        Me.Label775.TabIndex = 291
        Me.Label775.Text = "標準基準ラック歯形"
        Me.Label775.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label776
        '
        Me.Label776.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label776.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label776.ForeColor = System.Drawing.Color.Olive
        Me.Label776.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label776.Location = New System.Drawing.Point(343, 21)
        Me.Label776.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(140, 15)
        Me.Label776.TabIndex = 301
        Me.Label776.Text = "インボリュート歯車歯形"
        Me.Label776.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label777
        '
        Me.Label777.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label777.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label777.ForeColor = System.Drawing.Color.Olive
        Me.Label777.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label777.Location = New System.Drawing.Point(114, 0)
        Me.Label777.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    End Sub
End Class
