Partial Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeDetailSettingsForm))
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.White
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Controls.Add(Me.RadioButton35)
        Me.Panel53.Controls.Add(Me.RadioButton36)
        Me.Panel53.Location = New System.Drawing.Point(195, 22)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(77, 19)
        Me.Panel53.TabIndex = 451
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.BackColor = System.Drawing.Color.White
        Me.RadioButton35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton35.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton35.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton35.TabIndex = 441
        Me.RadioButton35.Text = "無"
        Me.RadioButton35.UseVisualStyleBackColor = False
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.BackColor = System.Drawing.Color.White
        Me.RadioButton36.Checked = True
        Me.RadioButton36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton36.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton36.Location = New System.Drawing.Point(40, 0)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton36.TabIndex = 333
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "有"
        Me.RadioButton36.UseVisualStyleBackColor = False
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.White
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.RadioButton29)
        Me.Panel50.Controls.Add(Me.RadioButton30)
        Me.Panel50.Location = New System.Drawing.Point(32, 62)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(77, 19)
        Me.Panel50.TabIndex = 450
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.BackColor = System.Drawing.Color.White
        Me.RadioButton29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton29.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton29.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton29.TabIndex = 441
        Me.RadioButton29.Text = "無"
        Me.RadioButton29.UseVisualStyleBackColor = False
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.BackColor = System.Drawing.Color.White
        Me.RadioButton30.Checked = True
        Me.RadioButton30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton30.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton30.Location = New System.Drawing.Point(40, 0)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton30.TabIndex = 333
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "有"
        Me.RadioButton30.UseVisualStyleBackColor = False
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.White
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.RadioButton26)
        Me.Panel49.Controls.Add(Me.RadioButton28)
        Me.Panel49.Location = New System.Drawing.Point(32, 43)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(77, 19)
        Me.Panel49.TabIndex = 449
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.BackColor = System.Drawing.Color.White
        Me.RadioButton26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton26.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton26.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton26.TabIndex = 441
        Me.RadioButton26.Text = "無"
        Me.RadioButton26.UseVisualStyleBackColor = False
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.BackColor = System.Drawing.Color.White
        Me.RadioButton28.Checked = True
        Me.RadioButton28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton28.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton28.Location = New System.Drawing.Point(40, 0)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton28.TabIndex = 333
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "有"
        Me.RadioButton28.UseVisualStyleBackColor = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.White
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.RadioButton25)
        Me.Panel48.Controls.Add(Me.RadioButton27)
        Me.Panel48.Location = New System.Drawing.Point(32, 24)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(77, 19)
        Me.Panel48.TabIndex = 448
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.BackColor = System.Drawing.Color.White
        Me.RadioButton25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton25.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton25.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton25.TabIndex = 441
        Me.RadioButton25.Text = "無"
        Me.RadioButton25.UseVisualStyleBackColor = False
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.BackColor = System.Drawing.Color.White
        Me.RadioButton27.Checked = True
        Me.RadioButton27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton27.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton27.Location = New System.Drawing.Point(40, 0)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton27.TabIndex = 333
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "有"
        Me.RadioButton27.UseVisualStyleBackColor = False
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(307, 62)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(51, 19)
        Me.TextBox73.TabIndex = 440
        Me.TextBox73.Text = "0.1"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(307, 43)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(51, 19)
        Me.TextBox69.TabIndex = 402
        Me.TextBox69.Text = "0.1"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(307, 24)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(51, 19)
        Me.TextBox71.TabIndex = 392
        Me.TextBox71.Text = "0.1"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(139, 62)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(51, 19)
        Me.TextBox74.TabIndex = 436
        Me.TextBox74.Text = "0.1"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(139, 43)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(51, 19)
        Me.TextBox70.TabIndex = 398
        Me.TextBox70.Text = "0.1"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(139, 24)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(51, 19)
        Me.TextBox72.TabIndex = 380
        Me.TextBox72.Text = "0.1"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label77.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Blue
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(275, 59)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(49, 19)
        Me.Label77.TabIndex = 443
        Me.Label77.Text = "□③"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Blue
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(275, 40)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(49, 19)
        Me.Label84.TabIndex = 442
        Me.Label84.Text = "□②"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label85.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(275, 24)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(49, 19)
        Me.Label85.TabIndex = 441
        Me.Label85.Text = "□①"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(108, 59)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(49, 19)
        Me.Label81.TabIndex = 432
        Me.Label81.Text = "□③"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(108, 40)
        Me.Label60.Margin = New System.Windows.Forms.Padding(0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(49, 19)
        Me.Label60.TabIndex = 384
        Me.Label60.Text = "□②"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(13, 7)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(129, 14)
        Me.Label78.TabIndex = 380
        Me.Label78.Text = "各種公差"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label79.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(108, 24)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(49, 19)
        Me.Label79.TabIndex = 376
        Me.Label79.Text = "□①"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.TextBox75)
        Me.Panel33.Controls.Add(Me.TextBox77)
        Me.Panel33.Controls.Add(Me.Label86)
        Me.Panel33.Controls.Add(Me.Label91)
        Me.Panel33.Controls.Add(Me.TextBox76)
        Me.Panel33.Controls.Add(Me.TextBox78)
        Me.Panel33.Controls.Add(Me.Panel46)
        Me.Panel33.Controls.Add(Me.Panel47)
        Me.Panel33.Controls.Add(Me.Label53)
        Me.Panel33.Controls.Add(Me.Label59)
        Me.Panel33.Controls.Add(Me.Label67)
        Me.Panel33.ForeColor = System.Drawing.Color.Green
        Me.Panel33.Location = New System.Drawing.Point(46, 190)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(367, 80)
        Me.Panel33.TabIndex = 383
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(308, 47)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(51, 19)
        Me.TextBox75.TabIndex = 402
        Me.TextBox75.Text = "0.5"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(308, 28)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(51, 19)
        Me.TextBox77.TabIndex = 392
        Me.TextBox77.Text = "0.5"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Green
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(276, 47)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(49, 19)
        Me.Label86.TabIndex = 450
        Me.Label86.Text = "RC②"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label91.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Green
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(276, 29)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(49, 16)
        Me.Label91.TabIndex = 449
        Me.Label91.Text = "RC①"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(141, 45)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(51, 19)
        Me.TextBox76.TabIndex = 398
        Me.TextBox76.Text = "0.5"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(141, 26)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(51, 19)
        Me.TextBox78.TabIndex = 380
        Me.TextBox78.Text = "0.5"
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.White
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.RadioButton11)
        Me.Panel46.Controls.Add(Me.RadioButton71)
        Me.Panel46.Controls.Add(Me.RadioButton72)
        Me.Panel46.Location = New System.Drawing.Point(75, 4)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(116, 21)
        Me.Panel46.TabIndex = 447
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.Color.White
        Me.RadioButton11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton11.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton11.Location = New System.Drawing.Point(8, 1)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton11.TabIndex = 441
        Me.RadioButton11.Text = "無"
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.BackColor = System.Drawing.Color.White
        Me.RadioButton71.Checked = True
        Me.RadioButton71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton71.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton71.Location = New System.Drawing.Point(79, 1)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(32, 16)
        Me.RadioButton71.TabIndex = 334
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.Text = "C"
        Me.RadioButton71.UseVisualStyleBackColor = False
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.BackColor = System.Drawing.Color.White
        Me.RadioButton72.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton72.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton72.Location = New System.Drawing.Point(45, 1)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(32, 16)
        Me.RadioButton72.TabIndex = 333
        Me.RadioButton72.Text = "R"
        Me.RadioButton72.UseVisualStyleBackColor = False
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.White
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.RadioButton15)
        Me.Panel47.Controls.Add(Me.RadioButton22)
        Me.Panel47.Controls.Add(Me.RadioButton19)
        Me.Panel47.Location = New System.Drawing.Point(241, 4)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(118, 21)
        Me.Panel47.TabIndex = 448
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.BackColor = System.Drawing.Color.White
        Me.RadioButton15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton15.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton15.Location = New System.Drawing.Point(3, 1)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton15.TabIndex = 447
        Me.RadioButton15.Text = "無"
        Me.RadioButton15.UseVisualStyleBackColor = False
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.BackColor = System.Drawing.Color.White
        Me.RadioButton22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton22.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton22.Location = New System.Drawing.Point(45, 0)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(32, 16)
        Me.RadioButton22.TabIndex = 445
        Me.RadioButton22.Text = "R"
        Me.RadioButton22.UseVisualStyleBackColor = False
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.BackColor = System.Drawing.Color.White
        Me.RadioButton19.Checked = True
        Me.RadioButton19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton19.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton19.Location = New System.Drawing.Point(83, 0)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(32, 16)
        Me.RadioButton19.TabIndex = 446
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "C"
        Me.RadioButton19.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(13, 6)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(50, 25)
        Me.Label53.TabIndex = 444
        Me.Label53.Text = "コーナー処理"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Green
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(110, 45)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(49, 19)
        Me.Label59.TabIndex = 384
        Me.Label59.Text = "RC②"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Green
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(110, 27)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(49, 16)
        Me.Label67.TabIndex = 376
        Me.Label67.Text = "RC①"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Olive
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(352, 76)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(75, 19)
        Me.Label52.TabIndex = 382
        Me.Label52.Text = "歯車２"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Olive
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(184, 76)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(75, 19)
        Me.Label46.TabIndex = 332
        Me.Label46.Text = "歯車１"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = My.Resources.Resources.図２
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(494, 95)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(397, 268)
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Silver
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label71)
        Me.Panel30.Controls.Add(Me.Label73)
        Me.Panel30.Controls.Add(Me.Label74)
        Me.Panel30.Controls.Add(Me.Label75)
        Me.Panel30.Controls.Add(Me.Label76)
        Me.Panel30.Controls.Add(Me.Panel45)
        Me.Panel30.Controls.Add(Me.Panel44)
        Me.Panel30.Controls.Add(Me.Label33)
        Me.Panel30.Controls.Add(Me.TextBox67)
        Me.Panel30.Controls.Add(Me.Label58)
        Me.Panel30.Controls.Add(Me.TextBox68)
        Me.Panel30.Controls.Add(Me.TextBox62)
        Me.Panel30.Controls.Add(Me.Label54)
        Me.Panel30.Controls.Add(Me.TextBox63)
        Me.Panel30.Controls.Add(Me.TextBox65)
        Me.Panel30.Controls.Add(Me.Label57)
        Me.Panel30.Controls.Add(Me.TextBox66)
        Me.Panel30.Controls.Add(Me.TextBox59)
        Me.Panel30.Controls.Add(Me.Label48)
        Me.Panel30.Controls.Add(Me.TextBox61)
        Me.Panel30.Controls.Add(Me.Label50)
        Me.Panel30.Controls.Add(Me.TextBox64)
        Me.Panel30.Controls.Add(Me.Label49)
        Me.Panel30.Controls.Add(Me.TextBox60)
        Me.Panel30.Enabled = False
        Me.Panel30.Location = New System.Drawing.Point(46, 370)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(367, 183)
        Me.Panel30.TabIndex = 14
        Me.Panel30.Visible = False
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label71.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Red
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(275, 135)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 19)
        Me.Label71.TabIndex = 451
        Me.Label71.Text = "▽⑤"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label73.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Red
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(275, 116)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(32, 19)
        Me.Label73.TabIndex = 450
        Me.Label73.Text = "▽④"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Red
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(275, 97)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 19)
        Me.Label74.TabIndex = 449
        Me.Label74.Text = "▽③"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label75.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Red
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(275, 78)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(32, 19)
        Me.Label75.TabIndex = 448
        Me.Label75.Text = "▽②"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label76.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Red
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(275, 59)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(32, 19)
        Me.Label76.TabIndex = 447
        Me.Label76.Text = "▽①"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label69)
        Me.Panel45.Controls.Add(Me.RadioButton24)
        Me.Panel45.Controls.Add(Me.PictureBox10)
        Me.Panel45.Controls.Add(Me.RadioButton16)
        Me.Panel45.Controls.Add(Me.RadioButton21)
        Me.Panel45.Controls.Add(Me.RadioButton20)
        Me.Panel45.Controls.Add(Me.PictureBox6)
        Me.Panel45.Controls.Add(Me.PictureBox5)
        Me.Panel45.Controls.Add(Me.PictureBox8)
        Me.Panel45.Location = New System.Drawing.Point(233, 12)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(122, 38)
        Me.Panel45.TabIndex = 446
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Olive
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(1, 19)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(26, 16)
        Me.Label69.TabIndex = 448
        Me.Label69.Text = "無"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.BackColor = System.Drawing.Color.White
        Me.RadioButton24.Checked = True
        Me.RadioButton24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton24.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton24.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton24.TabIndex = 448
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.Location = New System.Drawing.Point(-1, -2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 39)
        Me.PictureBox10.TabIndex = 449
        Me.PictureBox10.TabStop = False
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.BackColor = System.Drawing.Color.White
        Me.RadioButton16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton16.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton16.Location = New System.Drawing.Point(93, 3)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton16.TabIndex = 444
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.White
        Me.RadioButton21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton21.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton21.Location = New System.Drawing.Point(63, 3)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton21.TabIndex = 387
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.BackColor = System.Drawing.Color.White
        Me.RadioButton20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton20.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton20.Location = New System.Drawing.Point(33, 3)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton20.TabIndex = 388
        Me.RadioButton20.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.ErrorImage = Nothing
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(60, -1)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 38)
        Me.PictureBox6.TabIndex = 390
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.ErrorImage = Nothing
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(30, -1)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 38)
        Me.PictureBox5.TabIndex = 393
        Me.PictureBox5.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(90, -2)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(30, 38)
        Me.PictureBox8.TabIndex = 448
        Me.PictureBox8.TabStop = False
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.Label65)
        Me.Panel44.Controls.Add(Me.RadioButton23)
        Me.Panel44.Controls.Add(Me.PictureBox9)
        Me.Panel44.Controls.Add(Me.RadioButton13)
        Me.Panel44.Controls.Add(Me.RadioButton12)
        Me.Panel44.Controls.Add(Me.PictureBox3)
        Me.Panel44.Controls.Add(Me.RadioButton14)
        Me.Panel44.Controls.Add(Me.PictureBox7)
        Me.Panel44.Controls.Add(Me.PictureBox4)
        Me.Panel44.Location = New System.Drawing.Point(68, 12)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(123, 38)
        Me.Panel44.TabIndex = 445
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Olive
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(1, 20)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(26, 16)
        Me.Label65.TabIndex = 447
        Me.Label65.Text = "無"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.BackColor = System.Drawing.Color.White
        Me.RadioButton23.Checked = True
        Me.RadioButton23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton23.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton23.Location = New System.Drawing.Point(3, 4)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton23.TabIndex = 447
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 39)
        Me.PictureBox9.TabIndex = 448
        Me.PictureBox9.TabStop = False
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.White
        Me.RadioButton13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton13.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton13.Location = New System.Drawing.Point(37, 4)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton13.TabIndex = 334
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.Color.White
        Me.RadioButton12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton12.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton12.Location = New System.Drawing.Point(66, 4)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton12.TabIndex = 333
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(61, 0)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 38)
        Me.PictureBox3.TabIndex = 380
        Me.PictureBox3.TabStop = False
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.Color.White
        Me.RadioButton14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton14.ForeColor = System.Drawing.Color.Olive
        Me.RadioButton14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton14.Location = New System.Drawing.Point(96, 4)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton14.TabIndex = 380
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox7.ErrorImage = Nothing
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(91, 0)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 38)
        Me.PictureBox7.TabIndex = 447
        Me.PictureBox7.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(31, -1)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 38)
        Me.PictureBox4.TabIndex = 381
        Me.PictureBox4.TabStop = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(12, 9)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(66, 16)
        Me.Label33.TabIndex = 443
        Me.Label33.Text = "表面性状"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(307, 135)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(48, 19)
        Me.TextBox67.TabIndex = 429
        Me.TextBox67.Text = "1"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Red
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(108, 135)
        Me.Label58.Margin = New System.Windows.Forms.Padding(0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 19)
        Me.Label58.TabIndex = 423
        Me.Label58.Text = "▽⑤"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(140, 135)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(51, 19)
        Me.TextBox68.TabIndex = 425
        Me.TextBox68.Text = "1"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(307, 116)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(48, 19)
        Me.TextBox62.TabIndex = 420
        Me.TextBox62.Text = "1"
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub
End Class
