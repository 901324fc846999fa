Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(25, 43)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(165, 14)
        Me.Label76.TabIndex = 111
        Me.Label76.Text = "【指標零の転位係数】 歯車１"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label15)
        Me.Panel10.Controls.Add(Me.Panel76)
        Me.Panel10.Controls.Add(Me.Panel77)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.TextBox33)
        Me.Panel10.Controls.Add(Me.TextBox19)
        Me.Panel10.Controls.Add(Me.Label72)
        Me.Panel10.Controls.Add(Me.Label69)
        Me.Panel10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel10.ForeColor = System.Drawing.Color.White
        Me.Panel10.Location = New System.Drawing.Point(509, 302)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(479, 318)
        Me.Panel10.TabIndex = 141
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(173, 7)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(278, 28)
        Me.Label15.TabIndex = 633
        Me.Label15.Text = "※符号正で切り下げのある場合は，切り下げを防ぐ最小転位係数となります．"
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.Label151)
        Me.Panel76.Controls.Add(Me.Label19)
        Me.Panel76.Controls.Add(Me.Button13)
        Me.Panel76.Controls.Add(Me.Label4)
        Me.Panel76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel76.ForeColor = System.Drawing.Color.White
        Me.Panel76.Location = New System.Drawing.Point(44, 221)
        Me.Panel76.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(419, 89)
        Me.Panel76.TabIndex = 626
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label151.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label151.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label151.Location = New System.Drawing.Point(117, 42)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(276, 11)
        Me.Label151.TabIndex = 635
        Me.Label151.Text = "値が±1以内が有効です．"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(10, 5)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(94, 15)
        Me.Label19.TabIndex = 119
        Me.Label19.Text = " フィードバック"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(54, 33)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(50, 20)
        Me.Button13.TabIndex = 105
        Me.Button13.Text = "指標零"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(117, 28)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(284, 10)
        Me.Label4.TabIndex = 111
        Me.Label4.Text = "指標零の転位係数を転位係数にフィードバックします"
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Controls.Add(Me.Label121)
        Me.Panel77.Controls.Add(Me.Label109)
        Me.Panel77.Controls.Add(Me.Button16)
        Me.Panel77.Controls.Add(Me.Label66)
        Me.Panel77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel77.ForeColor = System.Drawing.Color.White
        Me.Panel77.Location = New System.Drawing.Point(44, 73)
        Me.Panel77.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(412, 79)
        Me.Panel77.TabIndex = 626
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(117, 44)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(276, 11)
        Me.Label121.TabIndex = 634
        Me.Label121.Text = "値が±1以内が有効です．"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label109.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(10, 3)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(94, 15)
        Me.Label109.TabIndex = 120
        Me.Label109.Text = " フィードバック"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(54, 29)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(50, 20)
        Me.Button16.TabIndex = 105
        Me.Button16.Text = "指標零"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(117, 29)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(289, 10)
        Me.Label66.TabIndex = 111
        Me.Label66.Text = "指標零の転位係数を転位係数にフィードバックします"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Navy
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(-2, 0)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(155, 23)
        Me.Label106.TabIndex = 117
        Me.Label106.Text = "　指標零とする転位係数"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(171, 183)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(62, 19)
        Me.TextBox33.TabIndex = 100
        Me.TextBox33.Text = "-2.592"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.White
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(171, 39)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(62, 19)
        Me.TextBox19.TabIndex = 100
        Me.TextBox19.Text = "-0.147"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(26, 187)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(152, 16)
        Me.Label72.TabIndex = 99
        Me.Label72.Text = "【指標零の転位係数】 歯車２"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(26, 44)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(165, 14)
        Me.Label69.TabIndex = 99
        Me.Label69.Text = "【指標零の転位係数】 歯車１"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.Label71)
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Controls.Add(Me.TextBox32)
        Me.Panel8.Controls.Add(Me.Label73)
        Me.Panel8.Controls.Add(Me.TextBox34)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel8.ForeColor = System.Drawing.Color.White
        Me.Panel8.Location = New System.Drawing.Point(510, 197)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(478, 102)
        Me.Panel8.TabIndex = 140
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(322, 50)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(165, 14)
        Me.Label14.TabIndex = 109
        Me.Label14.Text = "切り下げ防止の条件"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(322, 33)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(165, 14)
        Me.Label13.TabIndex = 108
        Me.Label13.Text = "切り下げ防止の条件"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(280, 33)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 15)
        Me.Label11.TabIndex = 106
        Me.Label11.Text = "　≦0"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(25, 34)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(165, 14)
        Me.Label71.TabIndex = 95
        Me.Label71.Text = "【切り下げ指標 】 歯車１"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(280, 51)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 15)
        Me.Label12.TabIndex = 107
        Me.Label12.Text = "　≦0"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.White
        Me.TextBox32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(197, 30)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(62, 19)
        Me.TextBox32.TabIndex = 96
        Me.TextBox32.Text = "-0.147"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(25, 52)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(165, 14)
        Me.Label73.TabIndex = 97
        Me.Label73.Text = "【切り下げ指標 】 歯車２"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox34.Enabled = False
        Me.TextBox34.Location = New System.Drawing.Point(197, 47)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(62, 19)
        Me.TextBox34.TabIndex = 98
        Me.TextBox34.Text = "-2.592"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Navy
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(-2, 0)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 23)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = "　切り下げ指標"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.Label142)
        Me.Panel79.Controls.Add(Me.Label117)
        Me.Panel79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel79.Location = New System.Drawing.Point(-1, 1)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(994, 40)
        Me.Panel79.TabIndex = 140
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label142.ForeColor = System.Drawing.Color.Yellow
        Me.Label142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label142.Location = New System.Drawing.Point(319, 15)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(312, 15)
        Me.Label142.TabIndex = 628
        Me.Label142.Text = "★ 最小歯数は使用諸元か標準諸元かで異なります．"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label117.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label117.ForeColor = System.Drawing.Color.Yellow
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(32, 11)
        Me.Label117.Margin = New System.Windows.Forms.Padding(0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(202, 19)
        Me.Label117.TabIndex = 622
        Me.Label117.Text = "● 詳細"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Label107)
        Me.Panel42.Controls.Add(Me.TextBox40)
        Me.Panel42.Controls.Add(Me.Label111)
        Me.Panel42.Controls.Add(Me.TextBox41)
        Me.Panel42.Controls.Add(Me.Label113)
        Me.Panel42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel42.ForeColor = System.Drawing.Color.White
        Me.Panel42.Location = New System.Drawing.Point(510, 98)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(478, 99)
        Me.Panel42.TabIndex = 137
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(25, 35)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(165, 14)
        Me.Label107.TabIndex = 95
        Me.Label107.Text = "【転位係数 】 歯車１"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.White
        Me.TextBox40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox40.Enabled = False
        Me.TextBox40.Location = New System.Drawing.Point(197, 31)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(62, 19)
        Me.TextBox40.TabIndex = 96
        Me.TextBox40.Text = "0"
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(25, 52)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(165, 14)
        Me.Label111.TabIndex = 97
        Me.Label111.Text = "【転位係数 】 歯車２"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox41.Enabled = False
        Me.TextBox41.Location = New System.Drawing.Point(197, 49)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(62, 19)
        Me.TextBox41.TabIndex = 98
        Me.TextBox41.Text = "0"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Navy
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(-2, 0)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(150, 23)
        Me.Label113.TabIndex = 87
        Me.Label113.Text = "  転位係数"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Panel1)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(998, 628)
        Me.TabPage14.TabIndex = 17
        Me.TabPage14.Text = "バックラッシュ"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label116)
        Me.Panel1.Controls.Add(Me.Label460)
        Me.Panel1.Controls.Add(Me.Label503)
        Me.Panel1.Controls.Add(Me.Label507)
        Me.Panel1.Controls.Add(Me.Label508)
        Me.Panel1.Controls.Add(Me.Label509)
        Me.Panel1.Controls.Add(Me.Label476)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.Label469)
        Me.Panel1.Controls.Add(Me.Label468)
        Me.Panel1.Controls.Add(Me.Label465)
        Me.Panel1.Controls.Add(Me.Label467)
        Me.Panel1.Controls.Add(Me.Label466)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label152)
        Me.Panel1.Controls.Add(Me.Panel81)
        Me.Panel1.Controls.Add(Me.Panel87)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.ForeColor = System.Drawing.Color.Navy
        Me.Panel1.Location = New System.Drawing.Point(-1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1001, 634)
        Me.Panel1.TabIndex = 107
        Me.Panel1.TabStop = True
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label116.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(297, 471)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(407, 18)
        Me.Label116.TabIndex = 644
        Me.Label116.Text = "※　＝ピッチ円上バックラッシュ（円周方向バックラッシ）＝歯形法線１上バックラッシュ/cos(αt)"
        '
        'Label460
        '
        Me.Label460.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label460.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label460.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.Black
        Me.Label460.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label460.Location = New System.Drawing.Point(297, 503)
        Me.Label460.Margin = New System.Windows.Forms.Padding(0)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(284, 24)
        Me.Label460.TabIndex = 645
        Me.Label460.Text = "※基礎線１はピツチ線に平行で基礎円1に接する線．"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label503
        '
        Me.Label503.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label503.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label503.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label503.ForeColor = System.Drawing.Color.Black
        Me.Label503.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label503.Location = New System.Drawing.Point(150, 471)
        Me.Label503.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(139, 13)
        Me.Label503.TabIndex = 643
        Me.Label503.Text = "ピッチ線上バックラッシュ"
        '
        'Label507
        '
        Me.Label507.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label507.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label507.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label507.ForeColor = System.Drawing.Color.Black
        Me.Label507.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label507.Location = New System.Drawing.Point(150, 484)
        Me.Label507.Margin = New System.Windows.Forms.Padding(0)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(165, 14)
        Me.Label507.TabIndex = 640
        Me.Label507.Text = "歯形法線上バックラッシュ"
        '
        'Label508
        '
        Me.Label508.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label508.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label508.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label508.ForeColor = System.Drawing.Color.Black
        Me.Label508.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label508.Location = New System.Drawing.Point(151, 498)
        Me.Label508.Margin = New System.Windows.Forms.Padding(0)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(165, 14)
        Me.Label508.TabIndex = 641
        Me.Label508.Text = "基礎円１上バックラッシュ"
        '
        'Label509
        '
        Me.Label509.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label509.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label509.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label509.ForeColor = System.Drawing.Color.Black
        Me.Label509.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label509.Location = New System.Drawing.Point(151, 512)
        Me.Label509.Margin = New System.Windows.Forms.Padding(0)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(208, 15)
        Me.Label509.TabIndex = 642
        Me.Label509.Text = "基礎線１上バックラッシュ"
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label476.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label476.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label476.ForeColor = System.Drawing.Color.Red
        Me.Label476.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label476.Location = New System.Drawing.Point(109, 546)
        Me.Label476.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(412, 18)
        Me.Label476.TabIndex = 639
        Me.Label476.Text = "★ バックラッシュはmmまたは角度で表します．"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label81.ForeColor = System.Drawing.Color.Red
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(109, 343)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(216, 13)
        Me.Label81.TabIndex = 638
        Me.Label81.Text = "★ バックラッシュは４種類あります．"
        '
        'Label469
        '
        Me.Label469.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label469.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label469.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label469.ForeColor = System.Drawing.Color.Black
        Me.Label469.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label469.Location = New System.Drawing.Point(150, 409)
        Me.Label469.Margin = New System.Windows.Forms.Padding(0)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(185, 10)
        Me.Label469.TabIndex = 621
        Me.Label469.Text = "軸間組立誤差によるバックラッシュA"
        '
        'Label468
        '
        Me.Label468.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label468.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label468.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label468.ForeColor = System.Drawing.Color.Black
        Me.Label468.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label468.Location = New System.Drawing.Point(150, 394)
        Me.Label468.Margin = New System.Windows.Forms.Padding(0)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(166, 15)
        Me.Label468.TabIndex = 620
        Me.Label468.Text = "軸間加工誤差によるバックラッシュ"
        '
        'Label465
        '
        Me.Label465.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label465.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label465.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label465.ForeColor = System.Drawing.Color.Black
        Me.Label465.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label465.Location = New System.Drawing.Point(292, 379)
        Me.Label465.Margin = New System.Windows.Forms.Padding(0)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(185, 15)
        Me.Label465.TabIndex = 622
        Me.Label465.Text = "+　軸間組立誤差によるバックラッシュB"
        '
        'Label467
        '
        Me.Label467.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label467.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label467.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label467.ForeColor = System.Drawing.Color.Black
        Me.Label467.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label467.Location = New System.Drawing.Point(150, 379)
        Me.Label467.Margin = New System.Windows.Forms.Padding(0)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(142, 12)
        Me.Label467.TabIndex = 619
        Me.Label467.Text = "転位によるバックラッシュ"
        '
        'Label466
        '
        Me.Label466.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label466.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label466.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label466.ForeColor = System.Drawing.Color.Black
        Me.Label466.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label466.Location = New System.Drawing.Point(150, 366)
        Me.Label466.Margin = New System.Windows.Forms.Padding(0)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(97, 10)
        Me.Label466.TabIndex = 618
        Me.Label466.Text = "設計バックラッシュ"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.Navy
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(64, 316)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(228, 14)
        Me.Label42.TabIndex = 630
        Me.Label42.Text = "●  補足"
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label152.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label152.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label152.ForeColor = System.Drawing.Color.Red
        Me.Label152.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label152.Location = New System.Drawing.Point(109, 441)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(376, 13)
        Me.Label152.TabIndex = 628
        Me.Label152.Text = "★ 軸直角面上の最終バックラッシュの表示方法は種類あります．"
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Controls.Add(Me.Label561)
        Me.Panel81.Controls.Add(Me.TextBox153)
        Me.Panel81.Controls.Add(Me.Label557)
        Me.Panel81.Controls.Add(Me.Label554)
        Me.Panel81.Controls.Add(Me.Label502)
        Me.Panel81.Controls.Add(Me.Label494)
        Me.Panel81.Controls.Add(Me.Label496)
        Me.Panel81.Controls.Add(Me.TextBox152)
        Me.Panel81.Controls.Add(Me.Label495)
        Me.Panel81.Controls.Add(Me.Label439)
        Me.Panel81.Controls.Add(Me.Label422)
        Me.Panel81.Controls.Add(Me.TextBox145)
        Me.Panel81.Controls.Add(Me.Label281)
        Me.Panel81.Controls.Add(Me.Label461)
        Me.Panel81.Controls.Add(Me.TextBox136)
        Me.Panel81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel81.ForeColor = System.Drawing.Color.White
        Me.Panel81.Location = New System.Drawing.Point(15, 81)
        Me.Panel81.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(968, 179)
        Me.Panel81.TabIndex = 117
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label557.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label557.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.Navy
        Me.Label557.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label557.Location = New System.Drawing.Point(477, 76)
        Me.Label557.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(150, 23)
        Me.Label557.TabIndex = 656
        Me.Label557.Text = "　※合計バックラッシュ量"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label554
        '
        Me.Label554.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label554.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label554.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.Navy
        Me.Label554.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label554.Location = New System.Drawing.Point(477, 28)
        Me.Label554.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(150, 23)
        Me.Label554.TabIndex = 646
        Me.Label554.Text = "　※合計バックラッシュ量"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label502
        '
        Me.Label502.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label502.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label502.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label502.ForeColor = System.Drawing.Color.Black
        Me.Label502.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label502.Location = New System.Drawing.Point(383, 135)
        Me.Label502.Margin = New System.Windows.Forms.Padding(0)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(24, 10)
        Me.Label502.TabIndex = 646
        Me.Label502.Text = "mm"
        '
        'Label494
        '
        Me.Label494.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label494.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.Navy
        Me.Label494.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label494.Location = New System.Drawing.Point(642, 30)
        Me.Label494.Margin = New System.Windows.Forms.Padding(0)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(186, 19)
        Me.Label494.TabIndex = 655
        Me.Label494.Text = "※歯車軸の周りの回転角表示"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label496
        '
        Me.Label496.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label496.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label496.ForeColor = System.Drawing.Color.Navy
        Me.Label496.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label496.Location = New System.Drawing.Point(80, 111)
        Me.Label496.Margin = New System.Windows.Forms.Padding(0)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(151, 19)
        Me.Label496.TabIndex = 641
        Me.Label496.Text = "◇軸直角面（正面）上表示"
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.White
        Me.TextBox152.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox152.Enabled = False
        Me.TextBox152.Location = New System.Drawing.Point(305, 130)
        Me.TextBox152.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(62, 19)
        Me.TextBox152.TabIndex = 644
        Me.TextBox152.Text = "0.106"
        '
        'Label495
        '
        Me.Label495.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label495.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label495.ForeColor = System.Drawing.Color.Navy
        Me.Label495.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label495.Location = New System.Drawing.Point(80, 130)
        Me.Label495.Margin = New System.Windows.Forms.Padding(0)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(215, 19)
        Me.Label495.TabIndex = 640
        Me.Label495.Text = "◇歯直角面（設計基準面）上表示"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label439
        '
        Me.Label439.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label439.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label439.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label439.ForeColor = System.Drawing.Color.Black
        Me.Label439.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label439.Location = New System.Drawing.Point(383, 116)
        Me.Label439.Margin = New System.Windows.Forms.Padding(0)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(24, 10)
        Me.Label439.TabIndex = 643
        Me.Label439.Text = "mm"
        '
        'Label422
        '
        Me.Label422.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label422.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label422.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label422.ForeColor = System.Drawing.Color.Black
        Me.Label422.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label422.Location = New System.Drawing.Point(386, 34)
        Me.Label422.Margin = New System.Windows.Forms.Padding(0)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(24, 10)
        Me.Label422.TabIndex = 644
        Me.Label422.Text = "rad"
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.White
        Me.TextBox145.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox145.Enabled = False
        Me.TextBox145.Location = New System.Drawing.Point(308, 30)
        Me.TextBox145.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(62, 19)
        Me.TextBox145.TabIndex = 91
        Me.TextBox145.Text = "0.008"
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label281.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label281.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label281.ForeColor = System.Drawing.Color.Navy
        Me.Label281.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label281.Location = New System.Drawing.Point(46, 32)
        Me.Label281.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(228, 19)
        Me.Label281.TabIndex = 595
        Me.Label281.Text = "角度バックラッシュ"
        '
        'Label461
        '
        Me.Label461.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label461.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label461.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label461.ForeColor = System.Drawing.Color.Navy
        Me.Label461.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label461.Location = New System.Drawing.Point(46, 80)
        Me.Label461.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(228, 19)
        Me.Label461.TabIndex = 595
        Me.Label461.Text = "ピッチ線（円）上バックラッシュ"
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.White
        Me.TextBox136.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox136.Enabled = False
        Me.TextBox136.Location = New System.Drawing.Point(305, 111)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(62, 19)
        Me.TextBox136.TabIndex = 615
        Me.TextBox136.Text = "0.113"
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.Label482)
        Me.Panel87.Controls.Add(Me.Label485)
        Me.Panel87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel87.Location = New System.Drawing.Point(1, 1)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(994, 48)
        Me.Panel87.TabIndex = 140
        '
        'Label482
        '
        Me.Label482.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label482.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label482.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label482.ForeColor = System.Drawing.Color.Yellow
        Me.Label482.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label482.Location = New System.Drawing.Point(263, 16)
        Me.Label482.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label482.Name = "Label482"
    End Sub

End Class
