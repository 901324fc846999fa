Partial Class HomeManualForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        ButtonC6.Size = New System.Drawing.Size(116, 21)
        ButtonC6.TabIndex = 16
        ButtonC6.Text = "単歯面"
        ButtonC6.UseVisualStyleBackColor = False
        ButtonC6.Visible = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Navy
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.ButtonCH)
        Me.Panel18.Controls.Add(Me.Label7)
        Me.Panel18.Location = New System.Drawing.Point(3, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(999, 47)
        Me.Panel18.TabIndex = 57
        '
        'ButtonCH
        '
        Me.ButtonCH.BackColor = System.Drawing.Color.Navy
        Me.ButtonCH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonCH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonCH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonCH.Name = "ButtonCH"
        Me.ButtonCH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonCH.TabIndex = 16
        Me.ButtonCH.Text = "Back　ホームへ"
        Me.ButtonCH.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Navy
        Me.Label7.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(4, 2)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(276, 43)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "歯面"
        '
        'ButtonC15
        '
        Me.ButtonC15.BackColor = System.Drawing.Color.Gray
        Me.ButtonC15.Enabled = False
        Me.ButtonC15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC15.ForeColor = System.Drawing.Color.Black
        Me.ButtonC15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC15.Location = New System.Drawing.Point(166, 415)
        Me.ButtonC15.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC15.Name = "ButtonC15"
        Me.ButtonC15.Size = New System.Drawing.Size(114, 31)
        Me.ButtonC15.TabIndex = 15
        Me.ButtonC15.Text = "左右のねじれと歯面    （ホイール）"
        Me.ButtonC15.UseVisualStyleBackColor = False
        Me.ButtonC15.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox4.TabIndex = 55
        Me.PictureBox4.TabStop = False
        '
        'ButtonC14
        '
        Me.ButtonC14.BackColor = System.Drawing.Color.Gray
        Me.ButtonC14.Enabled = False
        Me.ButtonC14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC14.ForeColor = System.Drawing.Color.Black
        Me.ButtonC14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC14.Location = New System.Drawing.Point(166, 384)
        Me.ButtonC14.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC14.Name = "ButtonC14"
        Me.ButtonC14.Size = New System.Drawing.Size(115, 31)
        Me.ButtonC14.TabIndex = 16
        Me.ButtonC14.Text = "左右のねじれと歯面    （ウォーム）"
        Me.ButtonC14.UseVisualStyleBackColor = False
        Me.ButtonC14.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.AllowDrop = True
        Me.TextBox3.Location = New System.Drawing.Point(156, 55)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.Size = New System.Drawing.Size(422, 557)
        Me.TextBox3.TabIndex = 54
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "会線"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ButtonD8)
        Me.Panel1.Controls.Add(Me.Panel27)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.ButtonD9)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.ButtonD10)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 648)
        Me.Panel1.TabIndex = 59
        '
        'ButtonD8
        '
        Me.ButtonD8.BackColor = System.Drawing.Color.Gray
        Me.ButtonD8.Enabled = False
        Me.ButtonD8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD8.ForeColor = System.Drawing.Color.Black
        Me.ButtonD8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD8.Location = New System.Drawing.Point(188, 272)
        Me.ButtonD8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD8.Name = "ButtonD8"
        Me.ButtonD8.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD8.TabIndex = 44
        Me.ButtonD8.Text = "接触線軌跡面(詳細)"
        Me.ButtonD8.UseVisualStyleBackColor = False
        Me.ButtonD8.Visible = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Gray
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Controls.Add(Me.ButtonD14)
        Me.Panel27.Controls.Add(Me.Label12)
        Me.Panel27.Controls.Add(Me.ButtonD13)
        Me.Panel27.Controls.Add(Me.ButtonD12)
        Me.Panel27.Controls.Add(Me.ButtonD15)
        Me.Panel27.Enabled = False
        Me.Panel27.Location = New System.Drawing.Point(188, 429)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(129, 112)
        Me.Panel27.TabIndex = 36
        Me.Panel27.Visible = False
        '
        'ButtonD14
        '
        Me.ButtonD14.BackColor = System.Drawing.Color.Gray
        Me.ButtonD14.Enabled = False
        Me.ButtonD14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD14.ForeColor = System.Drawing.Color.Black
        Me.ButtonD14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD14.Location = New System.Drawing.Point(7, 61)
        Me.ButtonD14.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD14.Name = "ButtonD14"
        Me.ButtonD14.Size = New System.Drawing.Size(115, 22)
        Me.ButtonD14.TabIndex = 43
        Me.ButtonD14.Text = "会線と歯面"
        Me.ButtonD14.UseVisualStyleBackColor = False
        Me.ButtonD14.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Gray
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(4, 2)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 17)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "応用"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Visible = False
        '
        'ButtonD13
        '
        Me.ButtonD13.BackColor = System.Drawing.Color.Gray
        Me.ButtonD13.Enabled = False
        Me.ButtonD13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD13.ForeColor = System.Drawing.Color.Black
        Me.ButtonD13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD13.Location = New System.Drawing.Point(7, 40)
        Me.ButtonD13.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD13.Name = "ButtonD13"
        Me.ButtonD13.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD13.TabIndex = 15
        Me.ButtonD13.Text = "会線と基準"
        Me.ButtonD13.UseVisualStyleBackColor = False
        Me.ButtonD13.Visible = False
        '
        'ButtonD12
        '
        Me.ButtonD12.BackColor = System.Drawing.Color.Gray
        Me.ButtonD12.Enabled = False
        Me.ButtonD12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD12.ForeColor = System.Drawing.Color.Black
        Me.ButtonD12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD12.Location = New System.Drawing.Point(7, 19)
        Me.ButtonD12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD12.Name = "ButtonD12"
        Me.ButtonD12.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD12.TabIndex = 16
        Me.ButtonD12.Text = "かみあい率"
        Me.ButtonD12.UseVisualStyleBackColor = False
        Me.ButtonD12.Visible = False
        '
        'ButtonD15
        '
        Me.ButtonD15.BackColor = System.Drawing.Color.Gray
        Me.ButtonD15.Enabled = False
        Me.ButtonD15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD15.ForeColor = System.Drawing.Color.Black
        Me.ButtonD15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD15.Location = New System.Drawing.Point(7, 82)
        Me.ButtonD15.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD15.Name = "ButtonD15"
        Me.ButtonD15.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD15.TabIndex = 31
        Me.ButtonD15.Text = "会線と歯面２"
        Me.ButtonD15.UseVisualStyleBackColor = False
        Me.ButtonD15.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Panel29)
        Me.Panel20.Controls.Add(Me.Panel32)
        Me.Panel20.Controls.Add(Me.Panel33)
        Me.Panel20.Controls.Add(Me.ButtonD1)
        Me.Panel20.Controls.Add(Me.Panel34)
        Me.Panel20.Location = New System.Drawing.Point(3, 55)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(147, 554)
        Me.Panel20.TabIndex = 62
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.Button60)
        Me.Panel29.Controls.Add(Me.Label19)
        Me.Panel29.Controls.Add(Me.ButtonD11)
        Me.Panel29.Controls.Add(Me.Button24)
        Me.Panel29.Location = New System.Drawing.Point(8, 245)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(129, 95)
        Me.Panel29.TabIndex = 35
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button60.ForeColor = System.Drawing.Color.Black
        Me.Button60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button60.Location = New System.Drawing.Point(7, 42)
        Me.Button60.Margin = New System.Windows.Forms.Padding(0)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(116, 23)
        Me.Button60.TabIndex = 70
        Me.Button60.Text = "会線②"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(4, 2)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 17)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "転位歯形の場合"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD11
        '
        Me.ButtonD11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD11.ForeColor = System.Drawing.Color.Black
        Me.ButtonD11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD11.Location = New System.Drawing.Point(7, 65)
        Me.ButtonD11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD11.Name = "ButtonD11"
        Me.ButtonD11.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD11.TabIndex = 16
        Me.ButtonD11.Text = "接触線軌跡面"
        Me.ButtonD11.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button24.ForeColor = System.Drawing.Color.Black
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(7, 19)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(116, 23)
        Me.Button24.TabIndex = 69
        Me.Button24.Text = "会線①"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.Label21)
        Me.Panel32.Controls.Add(Me.ButtonD7)
        Me.Panel32.Controls.Add(Me.ButtonD6)
        Me.Panel32.Location = New System.Drawing.Point(8, 174)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(129, 71)
        Me.Panel32.TabIndex = 33
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(4, 2)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 17)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "詳細"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD7
        '
        Me.ButtonD7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD7.ForeColor = System.Drawing.Color.Black
        Me.ButtonD7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD7.Location = New System.Drawing.Point(7, 39)
        Me.ButtonD7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD7.Name = "ButtonD7"
        Me.ButtonD7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD7.TabIndex = 15
        Me.ButtonD7.Text = "かみあい原理"
        Me.ButtonD7.UseVisualStyleBackColor = False
        '
        'ButtonD6
        '
        Me.ButtonD6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD6.ForeColor = System.Drawing.Color.Black
        Me.ButtonD6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD6.Location = New System.Drawing.Point(7, 18)
        Me.ButtonD6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD6.Name = "ButtonD6"
        Me.ButtonD6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD6.TabIndex = 16
        Me.ButtonD6.Text = "基準ラック"
        Me.ButtonD6.UseVisualStyleBackColor = False
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Controls.Add(Me.Label24)
        Me.Panel33.Controls.Add(Me.ButtonD5)
        Me.Panel33.Controls.Add(Me.ButtonD4)
        Me.Panel33.Controls.Add(Me.ButtonD3)
        Me.Panel33.Location = New System.Drawing.Point(8, 84)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(129, 89)
        Me.Panel33.TabIndex = 31
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(4, 2)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 17)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "解析"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD5
        '
        Me.ButtonD5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD5.ForeColor = System.Drawing.Color.White
        Me.ButtonD5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD5.Location = New System.Drawing.Point(7, 60)
        Me.ButtonD5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD5.Name = "ButtonD5"
        Me.ButtonD5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD5.TabIndex = 16
        Me.ButtonD5.Text = "接触線軌跡面"
        Me.ButtonD5.UseVisualStyleBackColor = False
        '
        'ButtonD4
        '
        Me.ButtonD4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD4.ForeColor = System.Drawing.Color.White
        Me.ButtonD4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD4.Location = New System.Drawing.Point(7, 39)
        Me.ButtonD4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD4.Name = "ButtonD4"
        Me.ButtonD4.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD4.TabIndex = 15
        Me.ButtonD4.Text = "接触線"
        Me.ButtonD4.UseVisualStyleBackColor = False
        '
        'ButtonD3
        '
        Me.ButtonD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD3.ForeColor = System.Drawing.Color.White
        Me.ButtonD3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD3.Location = New System.Drawing.Point(7, 19)
        Me.ButtonD3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD3.Name = "ButtonD3"
        Me.ButtonD3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD3.TabIndex = 16
        Me.ButtonD3.Text = "会線"
        Me.ButtonD3.UseVisualStyleBackColor = False
        '
        'ButtonD1
        '
        Me.ButtonD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonD1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonD1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonD1.Name = "ButtonD1"
        Me.ButtonD1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonD1.TabIndex = 26
        Me.ButtonD1.Text = "概要"
        Me.ButtonD1.UseVisualStyleBackColor = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.Label25)
        Me.Panel34.Controls.Add(Me.ButtonD2)
        Me.Panel34.Location = New System.Drawing.Point(8, 33)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(129, 52)
        Me.Panel34.TabIndex = 30
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(4, 2)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 17)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "設定"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD2
        '
        Me.ButtonD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD2.ForeColor = System.Drawing.Color.White
        Me.ButtonD2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD2.Location = New System.Drawing.Point(7, 22)
        Me.ButtonD2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD2.Name = "ButtonD2"
        Me.ButtonD2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD2.TabIndex = 16
        Me.ButtonD2.Text = "詳細設定"
        Me.ButtonD2.UseVisualStyleBackColor = False
        '
        'ButtonD9
        '
        Me.ButtonD9.BackColor = System.Drawing.Color.Gray
        Me.ButtonD9.Enabled = False
        Me.ButtonD9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD9.ForeColor = System.Drawing.Color.Black
        Me.ButtonD9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD9.Location = New System.Drawing.Point(188, 312)
        Me.ButtonD9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD9.Name = "ButtonD9"
        Me.ButtonD9.Size = New System.Drawing.Size(115, 31)
        Me.ButtonD9.TabIndex = 43
        Me.ButtonD9.Text = "  ねじれ方向と会線    　（ウォーム主体）"
        Me.ButtonD9.UseVisualStyleBackColor = False
        Me.ButtonD9.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Navy
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.ButtonDH)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Location = New System.Drawing.Point(3, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(999, 47)
        Me.Panel8.TabIndex = 57
        '
        'ButtonDH
        '
        Me.ButtonDH.BackColor = System.Drawing.Color.Navy
        Me.ButtonDH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonDH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonDH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonDH.Name = "ButtonDH"
        Me.ButtonDH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonDH.TabIndex = 16
        Me.ButtonDH.Text = "Back　ホームへ"
        Me.ButtonDH.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Navy
        Me.Label3.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(4, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(276, 43)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "会線"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox2.TabIndex = 55
        Me.PictureBox2.TabStop = False
        '
        'ButtonD10
        '
        Me.ButtonD10.BackColor = System.Drawing.Color.Gray
        Me.ButtonD10.Enabled = False
        Me.ButtonD10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD10.ForeColor = System.Drawing.Color.Black
        Me.ButtonD10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD10.Location = New System.Drawing.Point(188, 343)
        Me.ButtonD10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD10.Name = "ButtonD10"
        Me.ButtonD10.Size = New System.Drawing.Size(115, 33)
        Me.ButtonD10.TabIndex = 31
        Me.ButtonD10.Text = "   ねじれ方向と会線　        （ホイール主体）    "
        Me.ButtonD10.UseVisualStyleBackColor = False
        Me.ButtonD10.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.Location = New System.Drawing.Point(156, 55)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(422, 557)
        Me.TextBox1.TabIndex = 54
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "触線"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Controls.Add(Me.Panel36)
        Me.Panel14.Controls.Add(Me.ButtonE7)
        Me.Panel14.Controls.Add(Me.Panel35)
        Me.Panel14.Controls.Add(Me.Panel19)
        Me.Panel14.Controls.Add(Me.ButtonE8)
        Me.Panel14.Controls.Add(Me.PictureBox5)
        Me.Panel14.Controls.Add(Me.TextBox4)
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1015, 648)
        Me.Panel14.TabIndex = 59
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel36.Controls.Add(Me.Label26)
        Me.Panel36.Controls.Add(Me.ButtonE10)
        Me.Panel36.Enabled = False
        Me.Panel36.Location = New System.Drawing.Point(222, 368)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(129, 51)
        Me.Panel36.TabIndex = 36
        Me.Panel36.Visible = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Gray
        Me.Label26.Enabled = False
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(4, 2)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 17)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "応用"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Visible = False
        '
        'ButtonE10
        '
        Me.ButtonE10.BackColor = System.Drawing.Color.Gray
        Me.ButtonE10.Enabled = False
        Me.ButtonE10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE10.ForeColor = System.Drawing.Color.Black
        Me.ButtonE10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE10.Location = New System.Drawing.Point(7, 19)
        Me.ButtonE10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE10.Name = "ButtonE10"
        Me.ButtonE10.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE10.TabIndex = 16
        Me.ButtonE10.Text = "触線と歯面"
        Me.ButtonE10.UseVisualStyleBackColor = False
        Me.ButtonE10.Visible = False
        '
        'ButtonE7
        '
        Me.ButtonE7.BackColor = System.Drawing.Color.Gray
        Me.ButtonE7.Enabled = False
        Me.ButtonE7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE7.ForeColor = System.Drawing.Color.Black
        Me.ButtonE7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE7.Location = New System.Drawing.Point(236, 277)
        Me.ButtonE7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE7.Name = "ButtonE7"
        Me.ButtonE7.Size = New System.Drawing.Size(115, 22)
        Me.ButtonE7.TabIndex = 43
        Me.ButtonE7.Text = "右ねじれと触線"
        Me.ButtonE7.UseVisualStyleBackColor = False
        Me.ButtonE7.Visible = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.Panel37)
        Me.Panel35.Controls.Add(Me.Panel38)
        Me.Panel35.Controls.Add(Me.Panel39)
        Me.Panel35.Controls.Add(Me.ButtonE1)
        Me.Panel35.Controls.Add(Me.Panel40)
        Me.Panel35.Location = New System.Drawing.Point(5, 55)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(147, 554)
        Me.Panel35.TabIndex = 63
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Label27)
        Me.Panel37.Controls.Add(Me.ButtonE9)
        Me.Panel37.Location = New System.Drawing.Point(8, 221)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(129, 51)
        Me.Panel37.TabIndex = 35
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(4, 2)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 17)
        Me.Label27.TabIndex = 42
        Me.Label27.Text = "転位歯形の場合"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE9
        '
        Me.ButtonE9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE9.ForeColor = System.Drawing.Color.Black
        Me.ButtonE9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE9.Location = New System.Drawing.Point(7, 19)
        Me.ButtonE9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE9.Name = "ButtonE9"
        Me.ButtonE9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE9.TabIndex = 16
        Me.ButtonE9.Text = "転位歯形の場合"
        Me.ButtonE9.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel38.Controls.Add(Me.Label28)
        Me.Panel38.Controls.Add(Me.ButtonE6)
        Me.Panel38.Controls.Add(Me.ButtonE5)
        Me.Panel38.Location = New System.Drawing.Point(8, 152)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(129, 69)
        Me.Panel38.TabIndex = 33
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(4, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 17)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "詳細"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE6
        '
        Me.ButtonE6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE6.ForeColor = System.Drawing.Color.Black
        Me.ButtonE6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE6.Location = New System.Drawing.Point(7, 39)
        Me.ButtonE6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE6.Name = "ButtonE6"
        Me.ButtonE6.Size = New System.Drawing.Size(115, 21)
        Me.ButtonE6.TabIndex = 15
        Me.ButtonE6.Text = "触線軌跡面(詳細)"
        Me.ButtonE6.UseVisualStyleBackColor = False
        '
        'ButtonE5
        '
        Me.ButtonE5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE5.ForeColor = System.Drawing.Color.Black
        Me.ButtonE5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE5.Location = New System.Drawing.Point(7, 19)
        Me.ButtonE5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE5.Name = "ButtonE5"
        Me.ButtonE5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE5.TabIndex = 16
        Me.ButtonE5.Text = "触線(詳細)"
        Me.ButtonE5.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.Label29)
        Me.Panel39.Controls.Add(Me.ButtonE4)
        Me.Panel39.Controls.Add(Me.ButtonE3)
        Me.Panel39.Location = New System.Drawing.Point(8, 84)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(129, 68)
        Me.Panel39.TabIndex = 31
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(4, 2)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 17)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "解析"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE4
        '
        Me.ButtonE4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE4.ForeColor = System.Drawing.Color.White
        Me.ButtonE4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE4.Location = New System.Drawing.Point(7, 39)
        Me.ButtonE4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE4.Name = "ButtonE4"
        Me.ButtonE4.Size = New System.Drawing.Size(115, 21)
        Me.ButtonE4.TabIndex = 15
        Me.ButtonE4.Text = "触線軌跡面"
        Me.ButtonE4.UseVisualStyleBackColor = False
        '
        'ButtonE3
        '
        Me.ButtonE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE3.ForeColor = System.Drawing.Color.White
        Me.ButtonE3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE3.Location = New System.Drawing.Point(7, 19)
        Me.ButtonE3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE3.Name = "ButtonE3"
        Me.ButtonE3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE3.TabIndex = 16
        Me.ButtonE3.Text = "触線"
        Me.ButtonE3.UseVisualStyleBackColor = False
        '
        'ButtonE1
        '
        Me.ButtonE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonE1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonE1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonE1.Name = "ButtonE1"
        Me.ButtonE1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonE1.TabIndex = 26
        Me.ButtonE1.Text = "概要"
        Me.ButtonE1.UseVisualStyleBackColor = False
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Label30)
        Me.Panel40.Controls.Add(Me.ButtonE2)
        Me.Panel40.Location = New System.Drawing.Point(8, 33)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(129, 52)
        Me.Panel40.TabIndex = 30
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(4, 2)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 17)
        Me.Label30.TabIndex = 42
        Me.Label30.Text = "設定"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE2
        '
        Me.ButtonE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE2.ForeColor = System.Drawing.Color.White
        Me.ButtonE2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE2.Location = New System.Drawing.Point(7, 22)
        Me.ButtonE2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE2.Name = "ButtonE2"
        Me.ButtonE2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE2.TabIndex = 16
        Me.ButtonE2.Text = "詳細設定"
        Me.ButtonE2.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Navy
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Controls.Add(Me.ButtonEH)
        Me.Panel19.Controls.Add(Me.Label8)
        Me.Panel19.Location = New System.Drawing.Point(3, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(999, 47)
        Me.Panel19.TabIndex = 57
        '
        'ButtonEH
        '
        Me.ButtonEH.BackColor = System.Drawing.Color.Navy
        Me.ButtonEH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonEH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonEH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonEH.Name = "ButtonEH"
        Me.ButtonEH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonEH.TabIndex = 16
        Me.ButtonEH.Text = "Back　ホームへ"
        Me.ButtonEH.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Navy
        Me.Label8.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(4, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(276, 43)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "触線"
        '
        'ButtonE8
        '
        Me.ButtonE8.BackColor = System.Drawing.Color.Gray
        Me.ButtonE8.Enabled = False
        Me.ButtonE8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE8.ForeColor = System.Drawing.Color.Black
        Me.ButtonE8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE8.Location = New System.Drawing.Point(236, 299)
        Me.ButtonE8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE8.Name = "ButtonE8"
        Me.ButtonE8.Size = New System.Drawing.Size(115, 20)
        Me.ButtonE8.TabIndex = 31
        Me.ButtonE8.Text = "左ねじれと触線"
        Me.ButtonE8.UseVisualStyleBackColor = False
        Me.ButtonE8.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox5.TabIndex = 55
        Me.PictureBox5.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.AllowDrop = True
        Me.TextBox4.Location = New System.Drawing.Point(156, 55)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox4.Size = New System.Drawing.Size(422, 557)
        Me.TextBox4.TabIndex = 54
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button59.ForeColor = System.Drawing.Color.White
        Me.Button59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button59.Location = New System.Drawing.Point(6, 246)
        Me.Button59.Margin = New System.Windows.Forms.Padding(0)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(116, 21)
        Me.Button59.TabIndex = 71
        Me.Button59.Text = "オーバーピン(玉)寸法"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'HomeManualForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "HomeManualForm"
        Me.Text = "解析Ⅰ取説"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel66.ResumeLayout(False)
        Me.Panel68.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        Me.Panel61.ResumeLayout(False)
        Me.Panel62.ResumeLayout(False)
        Me.Panel63.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel67.ResumeLayout(False)
        Me.Panel65.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
