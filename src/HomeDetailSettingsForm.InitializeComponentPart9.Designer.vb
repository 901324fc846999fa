Partial Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeDetailSettingsForm))
        '
        'Label310
        '
        Me.Label310.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label310.ForeColor = System.Drawing.Color.Navy
        Me.Label310.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label310.Location = New System.Drawing.Point(29, 269)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(46, 19)
        Me.Label310.TabIndex = 625
        Me.Label310.Text = "☆例"
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel129.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel129.Location = New System.Drawing.Point(-3, 261)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(1006, 5)
        Me.Panel129.TabIndex = 621
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Green
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.Label285)
        Me.Panel34.Controls.Add(Me.Label284)
        Me.Panel34.Controls.Add(Me.Label283)
        Me.Panel34.Controls.Add(Me.Label278)
        Me.Panel34.Controls.Add(Me.Label210)
        Me.Panel34.Controls.Add(Me.Label204)
        Me.Panel34.Controls.Add(Me.Label262)
        Me.Panel34.Controls.Add(Me.Label245)
        Me.Panel34.Location = New System.Drawing.Point(267, 32)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(388, 208)
        Me.Panel34.TabIndex = 619
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Green
        Me.Label285.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Yellow
        Me.Label285.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label285.Location = New System.Drawing.Point(12, 167)
        Me.Label285.Margin = New System.Windows.Forms.Padding(0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(403, 19)
        Me.Label285.TabIndex = 622
        Me.Label285.Text = "  ★ 実際には創成歯車は加工用ラックであり，最小歯数は２２となります．"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.Green
        Me.Label284.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Yellow
        Me.Label284.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label284.Location = New System.Drawing.Point(12, 50)
        Me.Label284.Margin = New System.Windows.Forms.Padding(0)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(375, 33)
        Me.Label284.TabIndex = 622
        Me.Label284.Text = "  ★ そして，創成歯車が加工用歯車かかみあい用歯車によっても異なり" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ます．"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.Green
        Me.Label283.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.Yellow
        Me.Label283.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label283.Location = New System.Drawing.Point(12, 102)
        Me.Label283.Margin = New System.Windows.Forms.Padding(0)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(403, 19)
        Me.Label283.TabIndex = 619
        Me.Label283.Text = "  ★ また，最小歯数はねじれ角によっても異なります．"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.Green
        Me.Label278.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.Yellow
        Me.Label278.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label278.Location = New System.Drawing.Point(12, 151)
        Me.Label278.Margin = New System.Windows.Forms.Padding(0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(403, 20)
        Me.Label278.TabIndex = 621
        Me.Label278.Text = "  ★ この場合の最小歯数は１８です．"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Green
        Me.Label210.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Yellow
        Me.Label210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label210.Location = New System.Drawing.Point(12, 122)
        Me.Label210.Margin = New System.Windows.Forms.Padding(0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(375, 26)
        Me.Label210.TabIndex = 620
        Me.Label210.Text = "  ★ 従来の最小歯数は，創成歯車がかみ合い用ラックで，標準諸元，ね" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　じれ角が零の場合です．"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Green
        Me.Label204.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Yellow
        Me.Label204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label204.Location = New System.Drawing.Point(12, 13)
        Me.Label204.Margin = New System.Windows.Forms.Padding(0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(403, 22)
        Me.Label204.TabIndex = 619
        Me.Label204.Text = "  ★ 最小歯数は切り下げが生じない最小歯数です．"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.Green
        Me.Label262.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.Yellow
        Me.Label262.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label262.Location = New System.Drawing.Point(12, 35)
        Me.Label262.Margin = New System.Windows.Forms.Padding(0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(403, 15)
        Me.Label262.TabIndex = 585
        Me.Label262.Text = "  ★ 切り下げが生じない最小歯数は相手の創成歯車により異なります．"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Green
        Me.Label245.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Yellow
        Me.Label245.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label245.Location = New System.Drawing.Point(12, 83)
        Me.Label245.Margin = New System.Windows.Forms.Padding(0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(403, 19)
        Me.Label245.TabIndex = 593
        Me.Label245.Text = "  ★ また，最小歯数は標準諸元と使用諸元で異なります．"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label259.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label259.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label259.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label259.Location = New System.Drawing.Point(29, 13)
        Me.Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(102, 19)
        Me.Label259.TabIndex = 585
        Me.Label259.Text = "■最小歯数"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.White
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(558, 291)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox24.TabIndex = 583
        Me.PictureBox24.TabStop = False
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label294.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label294.ForeColor = System.Drawing.Color.Navy
        Me.Label294.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label294.Location = New System.Drawing.Point(555, 269)
        Me.Label294.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(253, 19)
        Me.Label294.TabIndex = 584
        Me.Label294.Text = "☆図説　加工ラックとかみあいラック"
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Controls.Add(Me.Panel86)
        Me.Panel54.Controls.Add(Me.Label264)
        Me.Panel54.Controls.Add(Me.Label260)
        Me.Panel54.Controls.Add(Me.Label261)
        Me.Panel54.Controls.Add(Me.Label97)
        Me.Panel54.Controls.Add(Me.Label266)
        Me.Panel54.Location = New System.Drawing.Point(29, 32)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(247, 208)
        Me.Panel54.TabIndex = 401
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel86.Controls.Add(Me.Label267)
        Me.Panel86.Controls.Add(Me.Label265)
        Me.Panel86.Controls.Add(Me.TextBox45)
        Me.Panel86.Location = New System.Drawing.Point(14, 6)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(211, 96)
        Me.Panel86.TabIndex = 587
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label267.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label267.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label267.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label267.Location = New System.Drawing.Point(24, 42)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(201, 15)
        Me.Label267.TabIndex = 596
        Me.Label267.Text = "●相手の創成歯車がピニオンの場合"
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label265.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label265.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label265.Location = New System.Drawing.Point(8, 14)
        Me.Label265.Margin = New System.Windows.Forms.Padding(0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(77, 19)
        Me.Label265.TabIndex = 595
        Me.Label265.Text = "ピニオン歯数"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(87, 14)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(62, 19)
        Me.TextBox45.TabIndex = 386
        Me.TextBox45.Text = "30"
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label264.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label264.ForeColor = System.Drawing.Color.Olive
        Me.Label264.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label264.Location = New System.Drawing.Point(18, 117)
        Me.Label264.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(131, 19)
        Me.Label264.TabIndex = 594
        Me.Label264.Text = "相手歯車(創成歯車)の種類"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label260.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label260.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label260.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label260.Location = New System.Drawing.Point(24, 153)
        Me.Label260.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(251, 12)
        Me.Label260.TabIndex = 589
        Me.Label260.Text = "●かみあいラック　：歯車としてのラック"
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label261.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label261.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label261.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label261.Location = New System.Drawing.Point(24, 136)
        Me.Label261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(173, 17)
        Me.Label261.TabIndex = 587
        Me.Label261.Text = "●加工ラック　：工具としてのラック"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(24, 165)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(194, 19)
        Me.Label97.TabIndex = 389
        Me.Label97.Text = "●加工ピニオン　：工具としてのピニオン"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label266.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label266.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label266.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label266.Location = New System.Drawing.Point(24, 184)
        Me.Label266.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(251, 14)
        Me.Label266.TabIndex = 596
        Me.Label266.Text = "●かみあいピニオン　：歯車としてのピニオン"
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel107.Controls.Add(Me.Label215)
        Me.Panel107.ForeColor = System.Drawing.Color.Yellow
        Me.Panel107.Location = New System.Drawing.Point(3, 3)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(1005, 44)
        Me.Panel107.TabIndex = 595
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label215.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label215.ForeColor = System.Drawing.Color.Yellow
        Me.Label215.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label215.Location = New System.Drawing.Point(32, 10)
        Me.Label215.Margin = New System.Windows.Forms.Padding(0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(99, 20)
        Me.Label215.TabIndex = 568
        Me.Label215.Text = "【最小歯数】"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Panel108)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage18.TabIndex = 18
        Me.TabPage18.Text = "③"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Panel108
        '
        Me.Panel108.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel108.Controls.Add(Me.Panel91)
        Me.Panel108.Controls.Add(Me.Panel110)
        Me.Panel108.Location = New System.Drawing.Point(-2, 0)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(1017, 591)
        Me.Panel108.TabIndex = 324
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel91.Controls.Add(Me.Panel147)
        Me.Panel91.Controls.Add(Me.Panel146)
        Me.Panel91.Controls.Add(Me.Label323)
        Me.Panel91.Controls.Add(Me.Label324)
        Me.Panel91.Controls.Add(Me.PictureBox45)
        Me.Panel91.Controls.Add(Me.PictureBox46)
        Me.Panel91.Controls.Add(Me.Label325)
        Me.Panel91.Controls.Add(Me.Label326)
        Me.Panel91.Controls.Add(Me.Label314)
        Me.Panel91.Controls.Add(Me.Label313)
        Me.Panel91.Controls.Add(Me.PictureBox41)
        Me.Panel91.Controls.Add(Me.PictureBox42)
        Me.Panel91.Controls.Add(Me.Label311)
        Me.Panel91.Controls.Add(Me.Label312)
        Me.Panel91.Controls.Add(Me.Panel130)
        Me.Panel91.Controls.Add(Me.Panel127)
        Me.Panel91.Controls.Add(Me.Panel126)
        Me.Panel91.Controls.Add(Me.Label255)
        Me.Panel91.Controls.Add(Me.Label268)
        Me.Panel91.Location = New System.Drawing.Point(2, 48)
        Me.Panel91.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(1008, 531)
        Me.Panel91.TabIndex = 14
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.Green
        Me.Panel147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel147.Controls.Add(Me.Label416)
        Me.Panel147.Controls.Add(Me.Label414)
        Me.Panel147.Controls.Add(Me.Label355)
        Me.Panel147.Location = New System.Drawing.Point(509, 112)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(484, 88)
        Me.Panel147.TabIndex = 644
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.Green
        Me.Label416.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label416.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.ForeColor = System.Drawing.Color.Yellow
        Me.Label416.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label416.Location = New System.Drawing.Point(15, 13)
        Me.Label416.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(411, 12)
        Me.Label416.TabIndex = 645
        Me.Label416.Text = "★バックラッシュは，設計バックラッシュ，軸間誤差等によって異なります．"
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.Green
        Me.Label414.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label414.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label414.ForeColor = System.Drawing.Color.Yellow
        Me.Label414.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label414.Location = New System.Drawing.Point(15, 27)
        Me.Label414.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(411, 12)
        Me.Label414.TabIndex = 644
        Me.Label414.Text = "★転位によっても，バックラッシは発生します．"
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.Color.Green
        Me.Label355.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label355.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.Yellow
        Me.Label355.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label355.Location = New System.Drawing.Point(15, 40)
        Me.Label355.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(438, 15)
        Me.Label355.TabIndex = 643
        Me.Label355.Text = "★軸間加工誤差による法線方向バックラッシュは，またぎ歯厚誤差として現れます．"
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.Green
        Me.Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel146.Controls.Add(Me.Label333)
        Me.Panel146.Controls.Add(Me.Label412)
        Me.Panel146.Controls.Add(Me.Label413)
        Me.Panel146.Location = New System.Drawing.Point(17, 112)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(464, 88)
        Me.Panel146.TabIndex = 643
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.Green
        Me.Label333.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label333.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label333.ForeColor = System.Drawing.Color.Yellow
        Me.Label333.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label333.Location = New System.Drawing.Point(14, 13)
        Me.Label333.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(449, 13)
        Me.Label333.TabIndex = 642
        Me.Label333.Text = "★ ここでは，切り下げの新しい指標として切り下げ指標を導入します．"
        '
        'Label412
        '
        Me.Label412.BackColor = System.Drawing.Color.Green
        Me.Label412.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label412.ForeColor = System.Drawing.Color.Yellow
        Me.Label412.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label412.Location = New System.Drawing.Point(14, 40)
        Me.Label412.Margin = New System.Windows.Forms.Padding(0)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(437, 27)
        Me.Label412.TabIndex = 640
        Me.Label412.Text = "★ 切り下げがある場合，切り下げ指標以上の値を転位係数に追加することにより防止す" & _
    "ることができます．"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.Green
        Me.Label413.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label413.ForeColor = System.Drawing.Color.Yellow
        Me.Label413.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label413.Location = New System.Drawing.Point(14, 26)
        Me.Label413.Margin = New System.Windows.Forms.Padding(0)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(449, 14)
        Me.Label413.TabIndex = 641
        Me.Label413.Text = "★ 切り下げは，切り下げ指標が正の符号の時に発生します．"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label323.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label323.ForeColor = System.Drawing.Color.Navy
        Me.Label323.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label323.Location = New System.Drawing.Point(571, 275)
        Me.Label323.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(156, 16)
        Me.Label323.TabIndex = 639
        Me.Label323.Text = "（バックラッシュ）"
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label324.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label324.ForeColor = System.Drawing.Color.Navy
        Me.Label324.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label324.Location = New System.Drawing.Point(69, 275)
        Me.Label324.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(156, 16)
        Me.Label324.TabIndex = 638
        Me.Label324.Text = "（切り下げ指標）"
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.White
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), System.Drawing.Image)
        Me.PictureBox45.Location = New System.Drawing.Point(755, 293)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox45.TabIndex = 636
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.White
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        Me.PictureBox46.Location = New System.Drawing.Point(509, 294)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox46.TabIndex = 634
        Me.PictureBox46.TabStop = False
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label325.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label325.ForeColor = System.Drawing.Color.Navy
        Me.Label325.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label325.Location = New System.Drawing.Point(752, 273)
        Me.Label325.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(46, 19)
        Me.Label325.TabIndex = 637
        Me.Label325.Text = "☆例"
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label326.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label326.ForeColor = System.Drawing.Color.Navy
        Me.Label326.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label326.Location = New System.Drawing.Point(507, 272)
        Me.Label326.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(46, 19)
        Me.Label326.TabIndex = 635
        Me.Label326.Text = "☆例"
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label314.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label314.ForeColor = System.Drawing.Color.Navy
        Me.Label314.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label314.Location = New System.Drawing.Point(819, 276)
        Me.Label314.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(156, 16)
        Me.Label314.TabIndex = 633
        Me.Label314.Text = "（バックラッシュ）"
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label313.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label313.ForeColor = System.Drawing.Color.Navy
        Me.Label313.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label313.Location = New System.Drawing.Point(323, 275)
        Me.Label313.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(156, 16)
        Me.Label313.TabIndex = 632
        Me.Label313.Text = "（切り下げ指標）"
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.White
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(263, 294)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox41.TabIndex = 630
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.White
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.Location = New System.Drawing.Point(17, 295)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox42.TabIndex = 628
        Me.PictureBox42.TabStop = False
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label311.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label311.ForeColor = System.Drawing.Color.Navy
        Me.Label311.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label311.Location = New System.Drawing.Point(260, 272)
        Me.Label311.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(46, 19)
        Me.Label311.TabIndex = 631
        Me.Label311.Text = "☆例"
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label312.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label312.ForeColor = System.Drawing.Color.Navy
        Me.Label312.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label312.Location = New System.Drawing.Point(15, 273)
        Me.Label312.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(46, 19)
        Me.Label312.TabIndex = 629
        Me.Label312.Text = "☆例"
        '
        'Panel130
        '
        Me.Panel130.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel130.Location = New System.Drawing.Point(-1, 261)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(1006, 5)
        Me.Panel130.TabIndex = 627
        '
        'Panel127
        '
        Me.Panel127.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel127.Controls.Add(Me.Label329)
        Me.Panel127.Location = New System.Drawing.Point(509, 37)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(484, 77)
        Me.Panel127.TabIndex = 626
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label329.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.Olive
        Me.Label329.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label329.Location = New System.Drawing.Point(24, 17)
        Me.Label329.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(102, 16)
        Me.Label329.TabIndex = 640
        Me.Label329.Text = "設定なし"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel126
        '
        Me.Panel126.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel126.Controls.Add(Me.Label328)
        Me.Panel126.Location = New System.Drawing.Point(18, 37)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(463, 77)
        Me.Panel126.TabIndex = 625
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label328.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.Olive
        Me.Label328.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label328.Location = New System.Drawing.Point(24, 17)
        Me.Label328.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(102, 16)
        Me.Label328.TabIndex = 640
        Me.Label328.Text = "設定なし"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label255.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label255.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label255.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label255.Location = New System.Drawing.Point(16, 18)
        Me.Label255.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(148, 16)
        Me.Label255.TabIndex = 622
        Me.Label255.Text = "■切り下げ指標"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label268.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label268.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label268.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label268.Location = New System.Drawing.Point(508, 18)
        Me.Label268.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(141, 16)
        Me.Label268.TabIndex = 621
        Me.Label268.Text = "■バックラッシュ"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel110
        '
        Me.Panel110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel110.Controls.Add(Me.Label94)
        Me.Panel110.Controls.Add(Me.Label89)
        Me.Panel110.ForeColor = System.Drawing.Color.Yellow
        Me.Panel110.Location = New System.Drawing.Point(3, 3)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(1007, 42)
        Me.Panel110.TabIndex = 9
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label94.ForeColor = System.Drawing.Color.Yellow
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(144, 10)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(125, 20)
        Me.Label94.TabIndex = 536
        Me.Label94.Text = "【バックラッシュ】"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.Yellow
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(21, 10)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(123, 20)
        Me.Label89.TabIndex = 535
        Me.Label89.Text = "【切り下げ指標】"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.Panel142)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(1013, 590)
        Me.TabPage19.TabIndex = 20
        Me.TabPage19.Text = "④"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Panel142
        '
        Me.Panel142.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel142.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel142.Controls.Add(Me.Panel143)
        Me.Panel142.Controls.Add(Me.Panel150)
        Me.Panel142.Location = New System.Drawing.Point(-2, 0)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(1017, 591)
        Me.Panel142.TabIndex = 325
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel143.Controls.Add(Me.Label383)
        Me.Panel143.Controls.Add(Me.PictureBox52)
        Me.Panel143.Controls.Add(Me.Label384)
        Me.Panel143.Controls.Add(Me.Panel159)
        Me.Panel143.Controls.Add(Me.Panel160)
        Me.Panel143.Controls.Add(Me.Label382)
        Me.Panel143.Controls.Add(Me.Label315)
        Me.Panel143.Controls.Add(Me.PictureBox43)
        Me.Panel143.Controls.Add(Me.Label316)
        Me.Panel143.Controls.Add(Me.PictureBox25)
        Me.Panel143.Controls.Add(Me.Label250)
        Me.Panel143.Controls.Add(Me.Panel144)
        Me.Panel143.Controls.Add(Me.Label254)
        Me.Panel143.Controls.Add(Me.Panel40)
        Me.Panel143.Controls.Add(Me.Panel42)
        Me.Panel143.Location = New System.Drawing.Point(2, 48)
        Me.Panel143.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(1008, 533)
        Me.Panel143.TabIndex = 14
        '
        'Label383
        '
        Me.Label383.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label383.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label383.ForeColor = System.Drawing.Color.Navy
        Me.Label383.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label383.Location = New System.Drawing.Point(604, 272)
        Me.Label383.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(156, 16)
        Me.Label383.TabIndex = 652
        Me.Label383.Text = "（オーバピン(玉)寸法）"
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.Color.White
        Me.PictureBox52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.Location = New System.Drawing.Point(547, 290)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox52.TabIndex = 650
        Me.PictureBox52.TabStop = False
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label384.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label384.ForeColor = System.Drawing.Color.Navy
        Me.Label384.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label384.Location = New System.Drawing.Point(544, 269)
        Me.Label384.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(46, 19)
        Me.Label384.TabIndex = 651
        Me.Label384.Text = "☆例"
        '
        'Panel159
        '
        Me.Panel159.BackColor = System.Drawing.Color.Green
        Me.Panel159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel159.Controls.Add(Me.Label386)
        Me.Panel159.Location = New System.Drawing.Point(547, 119)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(441, 88)
        Me.Panel159.TabIndex = 647
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.Green
        Me.Label386.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label386.ForeColor = System.Drawing.Color.Yellow
        Me.Label386.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label386.Location = New System.Drawing.Point(24, 16)
        Me.Label386.Margin = New System.Windows.Forms.Padding(0)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(396, 29)
        Me.Label386.TabIndex = 587
        Me.Label386.Text = "★はすば歯車の場合は近似的に計算します．"
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel160.Controls.Add(Me.Label378)
        Me.Panel160.Location = New System.Drawing.Point(547, 36)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(441, 77)
        Me.Panel160.TabIndex = 646
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label378.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Olive
        Me.Label378.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label378.Location = New System.Drawing.Point(24, 17)
        Me.Label378.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(102, 16)
        Me.Label378.TabIndex = 640
        Me.Label378.Text = "設定なし"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label382.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label382.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label382.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label382.Location = New System.Drawing.Point(544, 17)
        Me.Label382.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(167, 16)
        Me.Label382.TabIndex = 645
        Me.Label382.Text = "■オーバピン(玉)寸法"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label315.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label315.ForeColor = System.Drawing.Color.Navy
        Me.Label315.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label315.Location = New System.Drawing.Point(88, 272)
        Me.Label315.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(156, 16)
        Me.Label315.TabIndex = 641
        Me.Label315.Text = "（またぎ歯厚）"
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.White
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.Location = New System.Drawing.Point(31, 290)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox43.TabIndex = 639
        Me.PictureBox43.TabStop = False
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label316.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label316.ForeColor = System.Drawing.Color.Navy
        Me.Label316.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label316.Location = New System.Drawing.Point(28, 269)
        Me.Label316.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(46, 19)
        Me.Label316.TabIndex = 640
        Me.Label316.Text = "☆例"
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.White
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(275, 291)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox25.TabIndex = 637
        Me.PictureBox25.TabStop = False
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label250.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label250.ForeColor = System.Drawing.Color.Navy
        Me.Label250.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label250.Location = New System.Drawing.Point(272, 269)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(169, 19)
        Me.Label250.TabIndex = 638
        Me.Label250.Text = "☆図説　またぎ歯厚"
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel144.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel144.Location = New System.Drawing.Point(-1, 261)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(1006, 5)
        Me.Panel144.TabIndex = 628
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label254.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label254.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label254.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label254.Location = New System.Drawing.Point(28, 14)
        Me.Label254.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(118, 19)
        Me.Label254.TabIndex = 623
        Me.Label254.Text = "■またぎ歯厚"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.Panel88)
    End Sub

End Class
