Partial Class HomeManualForm4
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'Panel52
        '
        Me.Panel52.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(979, 27)
        Me.Panel52.TabIndex = 574
        '
        'Label344
        '
        Label344.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label344.Cursor = System.Windows.Forms.Cursors.Default
        Label344.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label344.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label344.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label344.Location = New System.Drawing.Point(117, 23)
        Label344.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label344.Name = "Label344"
        Label344.Size = New System.Drawing.Size(113, 14)
        Label344.TabIndex = 368
        Label344.Text = "Ft ≦Ftlim/ＳHB"
        '
        'Label345
        '
        Label345.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label345.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Label345.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label345.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label345.Location = New System.Drawing.Point(40, 20)
        Label345.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label345.Name = "Label345"
        Label345.Size = New System.Drawing.Size(69, 19)
        Label345.TabIndex = 437
        Label345.Text = "許容条件"
        Label345.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label346
        '
        Label346.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label346.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Label346.ForeColor = System.Drawing.Color.Yellow
        Label346.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label346.Location = New System.Drawing.Point(20, 4)
        Label346.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label346.Name = "Label346"
        Label346.Size = New System.Drawing.Size(102, 19)
        Label346.TabIndex = 297
        Label346.Text = "歯面強さ（2）"
        Label346.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel84
        '
        Panel84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel84.Controls.Add(Me.Label427)
        Panel84.Controls.Add(Me.Label372)
        Panel84.ForeColor = System.Drawing.Color.Yellow
        Panel84.Location = New System.Drawing.Point(3, 3)
        Panel84.Margin = New System.Windows.Forms.Padding(0)
        Panel84.Name = "Panel84"
        Panel84.Size = New System.Drawing.Size(1006, 41)
        Panel84.TabIndex = 595
        '
        'Label427
        '
        Label427.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label427.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Label427.ForeColor = System.Drawing.Color.Black
        Label427.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label427.Location = New System.Drawing.Point(30, 10)
        Label427.Margin = New System.Windows.Forms.Padding(0)
        Label427.Name = "Label427"
        Label427.Size = New System.Drawing.Size(206, 19)
        Label427.TabIndex = 538
        Label427.Text = "【JGMAの解法】　（歯面強さ）"
        Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label372
        '
        Label372.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label372.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label372.ForeColor = System.Drawing.Color.Black
        Label372.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label372.Location = New System.Drawing.Point(292, 10)
        Label372.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label372.Name = "Label372"
        Label372.Size = New System.Drawing.Size(583, 19)
        Label372.TabIndex = 577
        Label372.Text = "※日本歯車工業会（JGMA）規格による強度の解法です．"
        '
        'Button1
        '
        Button1.BackColor = System.Drawing.Color.Navy
        Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button1.ForeColor = System.Drawing.Color.Yellow
        Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button1.Location = New System.Drawing.Point(871, 12)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(136, 27)
        Button1.TabIndex = 16
        Button1.Text = "Back　ホームへ"
        Button1.UseVisualStyleBackColor = False
        '
        'Label134
        '
        Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label134.Cursor = System.Windows.Forms.Cursors.Default
        Label134.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label134.ForeColor = System.Drawing.Color.Black
        Label134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label134.Location = New System.Drawing.Point(4, 38)
        Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(212, 19)
        Label134.TabIndex = 534
        Label134.Text = "※ms(mt)　：正面モジュール"
        '
        'Panel33
        '
        Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel33.Controls.Add(Me.Label89)
        Panel33.Controls.Add(Me.Label86)
        Panel33.Controls.Add(Me.Label85)
        Panel33.Location = New System.Drawing.Point(125, 155)
        Panel33.Margin = New System.Windows.Forms.Padding(0)
        Panel33.Name = "Panel33"
        Panel33.Size = New System.Drawing.Size(500, 43)
        Panel33.TabIndex = 508
        '
        'Label89
        '
        Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label89.Cursor = System.Windows.Forms.Cursors.Default
        Label89.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label89.ForeColor = System.Drawing.Color.Maroon
        Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label89.Location = New System.Drawing.Point(4, 0)
        Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(476, 19)
        Label89.TabIndex = 268
        Label89.Text = "Ftlim = σFP・(mn・b/(YFS・Yε・Yβ))・(1/(KA・K'V・KFβ))　　"
        '
        'Label86
        '
        Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label86.Cursor = System.Windows.Forms.Cursors.Default
        Label86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label86.ForeColor = System.Drawing.Color.Black
        Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label86.Location = New System.Drawing.Point(22, 19)
        Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(57, 16)
        Label86.TabIndex = 271
        Label86.Text = "ここで，"
        '
        'Label85
        '
        Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label85.Cursor = System.Windows.Forms.Cursors.Default
        Label85.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label85.ForeColor = System.Drawing.Color.Black
        Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label85.Location = New System.Drawing.Point(87, 19)
        Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(324, 16)
        Label85.TabIndex = 272
        Label85.Text = "σFP = 1.5・σFlim・YN・YX・BT/SFM"
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label1.Cursor = System.Windows.Forms.Cursors.Default
        Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(132, 10)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(200, 19)
        Label1.TabIndex = 385
        Label1.Text = "詳細設定"
        '
        'Label8
        '
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label8.Location = New System.Drawing.Point(88, 10)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(24, 19)
        Label8.TabIndex = 386
        Label8.Text = "⇒　"
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(Me.Label220)
        Panel1.Controls.Add(Me.Label219)
        Panel1.Controls.Add(Me.Label217)
        Panel1.Location = New System.Drawing.Point(134, 29)
        Panel1.Margin = New System.Windows.Forms.Padding(0)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(184, 66)
        Panel1.TabIndex = 469
        '
        'Label23
        '
        Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label23.Cursor = System.Windows.Forms.Cursors.Default
        Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label23.ForeColor = System.Drawing.Color.Black
        Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label23.Location = New System.Drawing.Point(340, 10)
        Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(24, 19)
        Label23.TabIndex = 470
        Label23.Text = "⇒　"
        '
        'Label24
        '
        Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label24.Cursor = System.Windows.Forms.Cursors.Default
        Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label24.ForeColor = System.Drawing.Color.Black
        Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label24.Location = New System.Drawing.Point(522, 10)
        Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(75, 19)
        Label24.TabIndex = 471
        Label24.Text = "解析ＧＯ"
        '
        'Label52
        '
        Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label52.Cursor = System.Windows.Forms.Cursors.Default
        Label52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label52.ForeColor = System.Drawing.Color.Black
        Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label52.Location = New System.Drawing.Point(477, 10)
        Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(24, 19)
        Label52.TabIndex = 472
        Label52.Text = "⇒　"
        '
        'Panel11
        '
        Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel11.Controls.Add(Me.Label212)
        Panel11.Location = New System.Drawing.Point(525, 29)
        Panel11.Margin = New System.Windows.Forms.Padding(0)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(99, 47)
        Panel11.TabIndex = 473
        '
        'Panel24
        '
        Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(Me.Label211)
        Panel24.Location = New System.Drawing.Point(709, 30)
        Panel24.Margin = New System.Windows.Forms.Padding(0)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(97, 46)
        Panel24.TabIndex = 474
        '
        'Label56
        '
        Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label56.Cursor = System.Windows.Forms.Cursors.Default
        Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label56.ForeColor = System.Drawing.Color.Black
        Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label56.Location = New System.Drawing.Point(666, 10)
        Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(24, 19)
        Label56.TabIndex = 476
        Label56.Text = "⇒　"
        '
        'Panel48
        '
        Panel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel48.Controls.Add(Me.Label27)
        Panel48.Location = New System.Drawing.Point(648, 131)
        Panel48.Margin = New System.Windows.Forms.Padding(0)
        Panel48.Name = "Panel48"
        Panel48.Size = New System.Drawing.Size(220, 24)
        Panel48.TabIndex = 527
        '
        'Panel18
        '
        Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel18.Controls.Add(Me.Label385)
        Panel18.Controls.Add(Me.Label195)
        Panel18.Location = New System.Drawing.Point(650, 137)
        Panel18.Margin = New System.Windows.Forms.Padding(0)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(220, 50)
        Panel18.TabIndex = 565
        '
        'Panel25
        '
        Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel25.Controls.Add(Me.Label11)
        Panel25.Controls.Add(Me.Label266)
        Panel25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel25.Location = New System.Drawing.Point(807, 91)
        Panel25.Margin = New System.Windows.Forms.Padding(0)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(152, 47)
        Panel25.TabIndex = 607
        '
        'Label25
        '
        Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label25.Cursor = System.Windows.Forms.Cursors.Default
        Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label25.ForeColor = System.Drawing.Color.Black
        Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label25.Location = New System.Drawing.Point(713, 115)
        Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(87, 14)
        Label25.TabIndex = 618
        Label25.Text = "オリジナル式"
        '
        'Label26
        '
        Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label26.Cursor = System.Windows.Forms.Cursors.Default
        Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label26.ForeColor = System.Drawing.Color.Black
        Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label26.Location = New System.Drawing.Point(666, 112)
        Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(39, 19)
        Label26.TabIndex = 617
        Label26.Text = "←←"
        '
        'Panel28
        '
        Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel28.Controls.Add(Me.Label310)
        Panel28.Controls.Add(Me.Label396)
        Panel28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel28.Location = New System.Drawing.Point(809, 115)
        Panel28.Margin = New System.Windows.Forms.Padding(0)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(152, 50)
        Panel28.TabIndex = 616
        '
        'HomeManualForm4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1123, 746)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ホーム取説Ⅳ"
        Me.Text = "ホーム取説Ⅳ"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel68.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel65.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel73.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel78.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel75.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel80.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel86.ResumeLayout(False)
        Me.Panel87.ResumeLayout(False)
        Me.Panel88.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.Panel72.ResumeLayout(False)
        Me.Panel69.ResumeLayout(False)
        Me.Panel79.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel92.ResumeLayout(False)
        Me.Panel93.ResumeLayout(False)
        Me.Panel90.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel82.ResumeLayout(False)
        Me.Panel124.ResumeLayout(False)
        Me.Panel131.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        Me.Panel132.ResumeLayout(False)
        Me.Panel137.ResumeLayout(False)
        Me.Panel138.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.Panel139.ResumeLayout(False)
        Me.Panel81.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        Me.Panel126.ResumeLayout(False)
        Me.Panel133.ResumeLayout(False)
        Me.Panel63.ResumeLayout(False)
        Me.Panel61.ResumeLayout(False)
        Me.Panel135.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel85.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Panel128.ResumeLayout(False)
        Me.Panel64.ResumeLayout(False)
        Me.Panel62.ResumeLayout(False)
        Me.Panel130.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel84.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
