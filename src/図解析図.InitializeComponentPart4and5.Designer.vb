Partial Class 図解析図
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Label57
        '
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(99, 19)
        Me.Label57.TabIndex = 92
        Me.Label57.Text = "解析図Ｃ使用"
        Me.Label57.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Silver
        Me.Label55.Enabled = False
        Me.Label55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(507, 41)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(99, 19)
        Me.Label55.TabIndex = 91
        Me.Label55.Text = "斜視図ナンバー"
        Me.Label55.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(405, 22)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(95, 19)
        Me.TextBox21.TabIndex = 84
        Me.TextBox21.Text = "0"
        Me.TextBox21.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(405, 41)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(95, 19)
        Me.TextBox20.TabIndex = 83
        Me.TextBox20.Text = "0"
        Me.TextBox20.Visible = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Navy
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Yellow
        Me.Button42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button42.Location = New System.Drawing.Point(4, 55)
        Me.Button42.Margin = New System.Windows.Forms.Padding(0)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(216, 36)
        Me.Button42.TabIndex = 82
        Me.Button42.Text = "Back　ホームへ"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Blue
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label47)
        Me.Panel21.Controls.Add(Me.TextBox18)
        Me.Panel21.Controls.Add(Me.Label53)
        Me.Panel21.Controls.Add(Me.RadioButton9)
        Me.Panel21.Controls.Add(Me.RadioButton10)
        Me.Panel21.Controls.Add(Me.Label54)
        Me.Panel21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel21.ForeColor = System.Drawing.Color.White
        Me.Panel21.Location = New System.Drawing.Point(4, 101)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(216, 53)
        Me.Panel21.TabIndex = 81
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Blue
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(127, 27)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(69, 17)
        Me.Label47.TabIndex = 90
        Me.Label47.Text = "(0.1～100)"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(76, 25)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(44, 19)
        Me.TextBox18.TabIndex = 41
        Me.TextBox18.Text = "10"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Blue
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Lime
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(10, 28)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(59, 19)
        Me.Label53.TabIndex = 39
        Me.Label53.Text = "倍率"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.BackColor = System.Drawing.Color.Blue
        Me.RadioButton9.Checked = True
        Me.RadioButton9.ForeColor = System.Drawing.Color.White
        Me.RadioButton9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton9.Location = New System.Drawing.Point(139, 3)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(68, 16)
        Me.RadioButton9.TabIndex = 14
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "基準点Ｐ"
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.Color.Blue
        Me.RadioButton10.ForeColor = System.Drawing.Color.White
        Me.RadioButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton10.Location = New System.Drawing.Point(62, 3)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton10.TabIndex = 13
        Me.RadioButton10.Text = "歯車中心"
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Blue
        Me.Label54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Lime
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(10, 3)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(70, 19)
        Me.Label54.TabIndex = 12
        Me.Label54.Text = "センタ"
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox19.Location = New System.Drawing.Point(4, 192)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox19.Size = New System.Drawing.Size(216, 416)
        Me.TextBox19.TabIndex = 79
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Blue
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(4, 168)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(216, 24)
        Me.Label56.TabIndex = 78
        Me.Label56.Text = "　諸量"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Blue
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button22.Location = New System.Drawing.Point(981, 151)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(22, 72)
        Me.Button22.TabIndex = 77
        Me.Button22.Text = "プレビュー"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Blue
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button23.Location = New System.Drawing.Point(981, 451)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(22, 72)
        Me.Button23.TabIndex = 76
        Me.Button23.Text = "プレビュー"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Blue
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button36.Location = New System.Drawing.Point(231, 451)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(22, 72)
        Me.Button36.TabIndex = 75
        Me.Button36.Text = "プレビュー"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Blue
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button37.Location = New System.Drawing.Point(231, 151)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(22, 72)
        Me.Button37.TabIndex = 74
        Me.Button37.Text = "プレビュー"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Blue
        Me.Button81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.ForeColor = System.Drawing.Color.White
        Me.Button81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button81.Location = New System.Drawing.Point(231, 102)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(22, 50)
        Me.Button81.TabIndex = 71
        Me.Button81.Text = "印刷"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Green
        Me.Button82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.ForeColor = System.Drawing.Color.White
        Me.Button82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button82.Location = New System.Drawing.Point(981, 248)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(22, 50)
        Me.Button82.TabIndex = 65
        Me.Button82.Text = "コピー"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.White
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox21.Location = New System.Drawing.Point(613, 309)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(364, 299)
        Me.PictureBox21.TabIndex = 58
        Me.PictureBox21.TabStop = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Blue
        Me.Button83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button83.ForeColor = System.Drawing.Color.White
        Me.Button83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button83.Location = New System.Drawing.Point(981, 102)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(22, 50)
        Me.Button83.TabIndex = 64
        Me.Button83.Text = "印刷"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Blue
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.ForeColor = System.Drawing.Color.White
        Me.Button84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button84.Location = New System.Drawing.Point(981, 401)
        Me.Button84.Margin = New System.Windows.Forms.Padding(0)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(22, 50)
        Me.Button84.TabIndex = 68
        Me.Button84.Text = "印刷"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Green
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button85.ForeColor = System.Drawing.Color.White
        Me.Button85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button85.Location = New System.Drawing.Point(231, 248)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(22, 50)
        Me.Button85.TabIndex = 63
        Me.Button85.Text = "コピー"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Green
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button86.ForeColor = System.Drawing.Color.White
        Me.Button86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button86.Location = New System.Drawing.Point(981, 548)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(22, 50)
        Me.Button86.TabIndex = 69
        Me.Button86.Text = "コピー"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.White
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox22.Location = New System.Drawing.Point(613, 8)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(364, 301)
        Me.PictureBox22.TabIndex = 36
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.WaitOnLoad = True
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Green
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button87.ForeColor = System.Drawing.Color.White
        Me.Button87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button87.Location = New System.Drawing.Point(231, 548)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(22, 50)
        Me.Button87.TabIndex = 67
        Me.Button87.Text = "コピー"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.White
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox23.ErrorImage = Nothing
        Me.PictureBox23.Location = New System.Drawing.Point(252, 8)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(364, 301)
        Me.PictureBox23.TabIndex = 35
        Me.PictureBox23.TabStop = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Blue
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button88.ForeColor = System.Drawing.Color.White
        Me.Button88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button88.Location = New System.Drawing.Point(231, 401)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(22, 50)
        Me.Button88.TabIndex = 66
        Me.Button88.Text = "印刷"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Blue
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(224, 8)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 301)
        Me.Label60.TabIndex = 37
        Me.Label60.Text = "  斜視図①"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Blue
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(975, 8)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 301)
        Me.Label61.TabIndex = 38
        Me.Label61.Text = " 斜視図④"
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.White
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox24.Location = New System.Drawing.Point(252, 309)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(364, 299)
        Me.PictureBox24.TabIndex = 61
        Me.PictureBox24.TabStop = False
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Blue
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(224, 309)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 299)
        Me.Label63.TabIndex = 59
        Me.Label63.Text = "　斜視図②"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Blue
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(975, 309)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 299)
        Me.Label64.TabIndex = 60
        Me.Label64.Text = "　斜視図③"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel23)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1015, 619)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "解析図Ｃ２"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.Label68)
        Me.Panel23.Controls.Add(Me.TextBox31)
        Me.Panel23.Controls.Add(Me.TextBox32)
        Me.Panel23.Controls.Add(Me.TextBox33)
        Me.Panel23.Controls.Add(Me.TextBox34)
        Me.Panel23.Controls.Add(Me.TextBox35)
        Me.Panel23.Controls.Add(Me.TextBox36)
        Me.Panel23.Controls.Add(Me.TextBox37)
        Me.Panel23.Controls.Add(Me.TextBox38)
        Me.Panel23.Controls.Add(Me.Label58)
        Me.Panel23.Controls.Add(Me.Label62)
        Me.Panel23.Controls.Add(Me.TextBox39)
        Me.Panel23.Controls.Add(Me.TextBox40)
        Me.Panel23.Controls.Add(Me.Button43)
        Me.Panel23.Controls.Add(Me.Panel24)
        Me.Panel23.Controls.Add(Me.TextBox42)
        Me.Panel23.Controls.Add(Me.Label69)
        Me.Panel23.Controls.Add(Me.Button78)
        Me.Panel23.Controls.Add(Me.Button79)
        Me.Panel23.Controls.Add(Me.Button80)
        Me.Panel23.Controls.Add(Me.Button89)
        Me.Panel23.Controls.Add(Me.Button90)
        Me.Panel23.Controls.Add(Me.Button91)
        Me.Panel23.Controls.Add(Me.PictureBox25)
        Me.Panel23.Controls.Add(Me.Button92)
        Me.Panel23.Controls.Add(Me.Button93)
        Me.Panel23.Controls.Add(Me.Button94)
        Me.Panel23.Controls.Add(Me.Button95)
        Me.Panel23.Controls.Add(Me.PictureBox26)
        Me.Panel23.Controls.Add(Me.Button96)
        Me.Panel23.Controls.Add(Me.PictureBox27)
        Me.Panel23.Controls.Add(Me.Button97)
        Me.Panel23.Controls.Add(Me.Label70)
        Me.Panel23.Controls.Add(Me.Label71)
        Me.Panel23.Controls.Add(Me.PictureBox28)
        Me.Panel23.Controls.Add(Me.Label72)
        Me.Panel23.Controls.Add(Me.Label73)
        Me.Panel23.Location = New System.Drawing.Point(1, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1013, 619)
        Me.Panel23.TabIndex = 72
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label68.Font = New System.Drawing.Font("ＤＦ行書体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(13, 10)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(196, 34)
        Me.Label68.TabIndex = 6
        Me.Label68.Text = "解析図Ｃ２"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox31.Enabled = False
        Me.TextBox31.Location = New System.Drawing.Point(272, 324)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(64, 19)
        Me.TextBox31.TabIndex = 104
        Me.TextBox31.Text = "転位係数２"
        Me.TextBox31.Visible = False
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.White
        Me.TextBox32.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(632, 22)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(63, 19)
        Me.TextBox32.TabIndex = 103
        Me.TextBox32.Text = "転位係数２"
        Me.TextBox32.Visible = False
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(632, 324)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(63, 19)
        Me.TextBox33.TabIndex = 102
        Me.TextBox33.Text = "転位係数２"
        Me.TextBox33.Visible = False
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox34.Enabled = False
        Me.TextBox34.Location = New System.Drawing.Point(272, 22)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(64, 19)
        Me.TextBox34.TabIndex = 101
        Me.TextBox34.Text = "転位係数２"
        Me.TextBox34.Visible = False
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox35.Enabled = False
        Me.TextBox35.Location = New System.Drawing.Point(698, 324)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(50, 19)
        Me.TextBox35.TabIndex = 99
        Me.TextBox35.Text = "0"
        Me.TextBox35.Visible = False
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.White
        Me.TextBox36.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox36.Enabled = False
        Me.TextBox36.Location = New System.Drawing.Point(339, 324)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(46, 19)
        Me.TextBox36.TabIndex = 97
        Me.TextBox36.Text = "0"
        Me.TextBox36.Visible = False
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox37.Enabled = False
        Me.TextBox37.Location = New System.Drawing.Point(698, 22)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(49, 19)
        Me.TextBox37.TabIndex = 95
        Me.TextBox37.Text = "0"
        Me.TextBox37.Visible = False
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox38.Enabled = False
        Me.TextBox38.Location = New System.Drawing.Point(339, 22)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(46, 19)
        Me.TextBox38.TabIndex = 93
        Me.TextBox38.Text = "0"
        Me.TextBox38.Visible = False
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Silver
        Me.Label58.Enabled = False
        Me.Label58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(507, 22)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(99, 19)
        Me.Label58.TabIndex = 92
        Me.Label58.Text = "解析図Ｃ使用"
        Me.Label58.Visible = False
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Silver
        Me.Label62.Enabled = False
        Me.Label62.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(507, 41)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(99, 19)
        Me.Label62.TabIndex = 91
        Me.Label62.Text = "斜視図ナンバー"
        Me.Label62.Visible = False
        '
        'TextBox39
        '
        Me.TextBox39.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox39.Enabled = False
        Me.TextBox39.Location = New System.Drawing.Point(405, 22)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(95, 19)
        Me.TextBox39.TabIndex = 84
        Me.TextBox39.Text = "0"
        Me.TextBox39.Visible = False
        '
        'TextBox40
        '
        Me.TextBox40.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox40.Enabled = False
        Me.TextBox40.Location = New System.Drawing.Point(405, 41)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(95, 19)
        Me.TextBox40.TabIndex = 83
        Me.TextBox40.Text = "0"
        Me.TextBox40.Visible = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Navy
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Yellow
        Me.Button43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button43.Location = New System.Drawing.Point(4, 55)
        Me.Button43.Margin = New System.Windows.Forms.Padding(0)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(216, 36)
        Me.Button43.TabIndex = 82
        Me.Button43.Text = "Back　ホームへ"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Blue
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label65)
        Me.Panel24.Controls.Add(Me.TextBox41)
        Me.Panel24.Controls.Add(Me.Label66)
        Me.Panel24.Controls.Add(Me.RadioButton11)
        Me.Panel24.Controls.Add(Me.RadioButton12)
        Me.Panel24.Controls.Add(Me.Label67)
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel24.ForeColor = System.Drawing.Color.White
        Me.Panel24.Location = New System.Drawing.Point(4, 102)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(216, 51)
        Me.Panel24.TabIndex = 81
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Blue
        Me.Label65.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(127, 27)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(69, 17)
        Me.Label65.TabIndex = 90
        Me.Label65.Text = "(0.1～100)"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(76, 25)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(44, 19)
        Me.TextBox41.TabIndex = 41
        Me.TextBox41.Text = "10"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Blue
        Me.Label66.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Lime
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(10, 28)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(59, 19)
        Me.Label66.TabIndex = 39
        Me.Label66.Text = "倍率"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.Color.Blue
        Me.RadioButton11.Checked = True
        Me.RadioButton11.ForeColor = System.Drawing.Color.White
        Me.RadioButton11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton11.Location = New System.Drawing.Point(139, 3)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(68, 16)
        Me.RadioButton11.TabIndex = 14
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "基準点Ｐ"
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.Color.Blue
        Me.RadioButton12.ForeColor = System.Drawing.Color.White
        Me.RadioButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton12.Location = New System.Drawing.Point(62, 3)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton12.TabIndex = 13
        Me.RadioButton12.Text = "歯車中心"
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Blue
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Lime
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(10, 3)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(70, 19)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "センタ"
        '
        'TextBox42
        '
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox42.Location = New System.Drawing.Point(4, 191)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox42.Multiline = True
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox42.Size = New System.Drawing.Size(216, 417)
        Me.TextBox42.TabIndex = 79
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Blue
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(4, 167)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(216, 24)
        Me.Label69.TabIndex = 78
        Me.Label69.Text = "　諸量"
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Blue
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.ForeColor = System.Drawing.Color.White
        Me.Button78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button78.Location = New System.Drawing.Point(981, 151)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(22, 72)
        Me.Button78.TabIndex = 77
        Me.Button78.Text = "プレビュー"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Blue
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.ForeColor = System.Drawing.Color.White
        Me.Button79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button79.Location = New System.Drawing.Point(981, 451)
        Me.Button79.Margin = New System.Windows.Forms.Padding(0)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(22, 72)
        Me.Button79.TabIndex = 76
        Me.Button79.Text = "プレビュー"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Blue
        Me.Button80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button80.ForeColor = System.Drawing.Color.White
        Me.Button80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button80.Location = New System.Drawing.Point(231, 451)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(22, 72)
        Me.Button80.TabIndex = 75
        Me.Button80.Text = "プレビュー"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Blue
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.ForeColor = System.Drawing.Color.White
        Me.Button89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button89.Location = New System.Drawing.Point(231, 150)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(22, 72)
        Me.Button89.TabIndex = 74
        Me.Button89.Text = "プレビュー"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Blue
        Me.Button90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button90.ForeColor = System.Drawing.Color.White
        Me.Button90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button90.Location = New System.Drawing.Point(231, 102)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(22, 50)
        Me.Button90.TabIndex = 71
        Me.Button90.Text = "印刷"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.Green
        Me.Button91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button91.ForeColor = System.Drawing.Color.White
        Me.Button91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button91.Location = New System.Drawing.Point(981, 248)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(22, 50)
        Me.Button91.TabIndex = 65
        Me.Button91.Text = "コピー"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.White
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox25.Location = New System.Drawing.Point(613, 309)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(364, 299)
        Me.PictureBox25.TabIndex = 58
        Me.PictureBox25.TabStop = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Blue
        Me.Button92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button92.ForeColor = System.Drawing.Color.White
        Me.Button92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button92.Location = New System.Drawing.Point(981, 102)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(22, 50)
        Me.Button92.TabIndex = 64
        Me.Button92.Text = "印刷"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Blue
        Me.Button93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button93.ForeColor = System.Drawing.Color.White
        Me.Button93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button93.Location = New System.Drawing.Point(981, 401)
        Me.Button93.Margin = New System.Windows.Forms.Padding(0)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(22, 50)
        Me.Button93.TabIndex = 68
        Me.Button93.Text = "印刷"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Green
        Me.Button94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button94.ForeColor = System.Drawing.Color.White
        Me.Button94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button94.Location = New System.Drawing.Point(231, 248)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(22, 50)
        Me.Button94.TabIndex = 63
        Me.Button94.Text = "コピー"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Green
        Me.Button95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button95.ForeColor = System.Drawing.Color.White
        Me.Button95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button95.Location = New System.Drawing.Point(981, 548)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(22, 50)
        Me.Button95.TabIndex = 69
        Me.Button95.Text = "コピー"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.White
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox26.Location = New System.Drawing.Point(613, 8)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(364, 301)
        Me.PictureBox26.TabIndex = 36
        Me.PictureBox26.TabStop = False
        Me.PictureBox26.WaitOnLoad = True
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Green
        Me.Button96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button96.ForeColor = System.Drawing.Color.White
        Me.Button96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button96.Location = New System.Drawing.Point(231, 548)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(22, 50)
        Me.Button96.TabIndex = 67
        Me.Button96.Text = "コピー"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.White
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox27.ErrorImage = Nothing
        Me.PictureBox27.Location = New System.Drawing.Point(252, 8)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(364, 301)
        Me.PictureBox27.TabIndex = 35
        Me.PictureBox27.TabStop = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.Blue
        Me.Button97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button97.ForeColor = System.Drawing.Color.White
        Me.Button97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button97.Location = New System.Drawing.Point(231, 401)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(22, 50)
        Me.Button97.TabIndex = 66
        Me.Button97.Text = "印刷"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Blue
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(224, 8)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(29, 301)
        Me.Label70.TabIndex = 37
        Me.Label70.Text = "  斜視図①"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Blue
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(975, 8)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(30, 301)
        Me.Label71.TabIndex = 38
    End Sub
    Private Sub InitializeComponentPart5()
        Me.Label71.Text = " 斜視図④"
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.White
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox28.Location = New System.Drawing.Point(252, 309)
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(364, 299)
        Me.PictureBox28.TabIndex = 61
        Me.PictureBox28.TabStop = False
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Blue
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label72.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(224, 309)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 299)
        Me.Label72.TabIndex = 59
        Me.Label72.Text = "　斜視図②"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Blue
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label73.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(975, 309)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 299)
        Me.Label73.TabIndex = 60
        Me.Label73.Text = "　斜視図③"
        '
        'TextBox29
        '
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(295, 22)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(46, 19)
        Me.TextBox29.TabIndex = 103
        Me.TextBox29.Text = "0"
        Me.TextBox29.Visible = False
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel89)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1015, 619)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel89.Controls.Add(Me.Label251)
        Me.Panel89.Controls.Add(Me.Button98)
        Me.Panel89.Controls.Add(Me.Panel92)
        Me.Panel89.Controls.Add(Me.Panel90)
        Me.Panel89.Location = New System.Drawing.Point(1, 0)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(1013, 619)
        Me.Panel89.TabIndex = 0
        '
        'Panel92
        '
        Me.Panel92.Controls.Add(Me.PictureBox30)
        Me.Panel92.Controls.Add(Me.Label269)
        Me.Panel92.Location = New System.Drawing.Point(252, 8)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(364, 600)
        Me.Panel92.TabIndex = 1
        Me.Label269.Location = New System.Drawing.Point(0, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(364, 19)
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.White
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox30.Location = New System.Drawing.Point(0, 19)
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(364, 581)
        Me.PictureBox30.TabIndex = 1
        Me.PictureBox30.TabStop = False
        '
        'Panel90
        '
        Me.Panel90.Controls.Add(Me.PictureBox29)
        Me.Panel90.Controls.Add(Me.Label270)
        Me.Panel90.Location = New System.Drawing.Point(613, 8)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(364, 600)
        Me.Panel90.TabIndex = 2
        Me.Label270.Location = New System.Drawing.Point(0, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(364, 19)
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.White
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox29.Location = New System.Drawing.Point(0, 19)
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(364, 581)
        Me.PictureBox29.TabIndex = 2
        Me.PictureBox29.TabStop = False
        Me.Label251.ForeColor = System.Drawing.Color.White
        Me.Label251.Location = New System.Drawing.Point(13, 10)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(200, 19)
        Me.Label74.Name = "Label74"
        Me.Button98.Location = New System.Drawing.Point(13, 40)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(75, 23)
        Me.Button98.UseVisualStyleBackColor = True
        '
        '図解析図
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "図解析図"
        Me.Text = "図解析図"
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel89.ResumeLayout(False)
        Me.Panel92.ResumeLayout(False)
        Me.Panel90.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
