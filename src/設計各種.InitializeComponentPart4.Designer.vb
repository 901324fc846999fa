Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計各種))
        Me.Label174.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label174.Location = New System.Drawing.Point(17, 82)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(672, 14)
        Me.Label174.TabIndex = 130
        Me.Label174.Text = "★最小歯数はねじれ角が大きいほど，創成工具が加工ラックから離れるほど，転位係数が正で大きいほど小さくなります．"
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label173.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label173.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label173.Location = New System.Drawing.Point(17, 52)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(506, 15)
        Me.Label173.TabIndex = 129
        Me.Label173.Text = "★最小歯数２２はねじれ角零，加工ラックによる創成，転位係数０の場合です．"
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label172.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label172.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label172.Location = New System.Drawing.Point(17, 67)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(422, 15)
        Me.Label172.TabIndex = 128
        Me.Label172.Text = "★最小歯数はねじれ角，創成工具，転位係数により異なります．"
        Me.Label171.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label171.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label171.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label171.Location = New System.Drawing.Point(17, 28)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(618, 24)
        Me.Label171.TabIndex = 127
        Me.Label171.Text = "★一般に最小歯数は１８とされてきたが，厳密には２２が最小歯数です．なお，実用的にはこれよりも多少小さくても許容されています．"
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(998, 628)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "③"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.Panel7.AllowDrop = True
        Me.Panel7.AutoScroll = True
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Panel36)
        Me.Panel7.Controls.Add(Me.Panel27)
        Me.Panel7.Controls.Add(Me.PictureBox3)
        Me.Panel7.Controls.Add(Me.PictureBox4)
        Me.Panel7.Controls.Add(Me.Label51)
        Me.Panel7.Controls.Add(Me.Label91)
        Me.Panel7.Controls.Add(Me.Panel62)
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel7.ForeColor = System.Drawing.Color.White
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(995, 630)
        Me.Panel7.TabIndex = 91
        Me.Panel7.TabStop = True
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Label305)
        Me.Panel36.Controls.Add(Me.Label369)
        Me.Panel36.Controls.Add(Me.Label176)
        Me.Panel36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel36.ForeColor = System.Drawing.Color.White
        Me.Panel36.Location = New System.Drawing.Point(19, 508)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(650, 109)
        Me.Panel36.TabIndex = 620
        Me.Label305.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label305.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label305.ForeColor = System.Drawing.Color.Olive
        Me.Label305.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label305.Location = New System.Drawing.Point(17, 59)
        Me.Label305.Margin = New System.Windows.Forms.Padding(0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(602, 19)
        Me.Label305.TabIndex = 610
        Me.Label305.Text = "★ 加工ラックにより創成される場合，最小歯数は２２となります．"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label369.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label369.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label369.ForeColor = System.Drawing.Color.Olive
        Me.Label369.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label369.Location = New System.Drawing.Point(17, 21)
        Me.Label369.Margin = New System.Windows.Forms.Padding(0)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(608, 19)
        Me.Label369.TabIndex = 534
        Me.Label369.Text = "★ 従来の最小歯数１８は，ねじれ角零で標準諸元の場合であり，かみあいラックにより創成さ" &
    "れる場合です．"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label176.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label176.ForeColor = System.Drawing.Color.Olive
        Me.Label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label176.Location = New System.Drawing.Point(17, 40)
        Me.Label176.Margin = New System.Windows.Forms.Padding(0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(602, 19)
        Me.Label176.TabIndex = 610
        Me.Label176.Text = "★ 一般には，歯車は加工ラックにより創成されます．"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Panel59)
        Me.Panel27.Controls.Add(Me.Label104)
        Me.Panel27.Controls.Add(Me.Label148)
        Me.Panel27.Controls.Add(Me.Panel25)
        Me.Panel27.Controls.Add(Me.Label127)
        Me.Panel27.Controls.Add(Me.TextBox58)
        Me.Panel27.Controls.Add(Me.Label167)
        Me.Panel27.Controls.Add(Me.TextBox47)
        Me.Panel27.Controls.Add(Me.Label147)
        Me.Panel27.Controls.Add(Me.Label101)
        Me.Panel27.Controls.Add(Me.Label146)
        Me.Panel27.Controls.Add(Me.Label138)
        Me.Panel27.Controls.Add(Me.Label135)
        Me.Panel27.Controls.Add(Me.Label133)
        Me.Panel27.Controls.Add(Me.Label124)
        Me.Panel27.Controls.Add(Me.Label125)
        Me.Panel27.Controls.Add(Me.Label139)
        Me.Panel27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel27.ForeColor = System.Drawing.Color.White
        Me.Panel27.Location = New System.Drawing.Point(19, 91)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(650, 417)
        Me.Panel27.TabIndex = 116
        Me.Panel59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.TextBox51)
        Me.Panel59.Controls.Add(Me.TextBox46)
        Me.Panel59.Controls.Add(Me.TextBox36)
        Me.Panel59.Controls.Add(Me.TextBox18)
        Me.Panel59.Controls.Add(Me.Label424)
        Me.Panel59.Controls.Add(Me.Label425)
        Me.Panel59.Controls.Add(Me.Label426)
        Me.Panel59.Controls.Add(Me.Label427)
        Me.Panel59.Controls.Add(Me.Label428)
        Me.Panel59.Controls.Add(Me.Label430)
        Me.Panel59.Controls.Add(Me.Label431)
        Me.Panel59.Controls.Add(Me.Label432)
        Me.Panel59.Controls.Add(Me.Label433)
        Me.Panel59.Controls.Add(Me.Label434)
        Me.Panel59.Controls.Add(Me.Label435)
        Me.Panel59.Controls.Add(Me.Label436)
        Me.Panel59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel59.ForeColor = System.Drawing.Color.White
        Me.Panel59.Location = New System.Drawing.Point(9, 13)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(616, 131)
        Me.Panel59.TabIndex = 613
        Me.TextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox51.Enabled = False
        Me.TextBox51.Location = New System.Drawing.Point(323, 96)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(63, 19)
        Me.TextBox51.TabIndex = 615
        Me.TextBox51.Text = "18"
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox46.Enabled = False
        Me.TextBox46.Location = New System.Drawing.Point(115, 96)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(62, 19)
        Me.TextBox46.TabIndex = 114
        Me.TextBox46.Text = "16"
        Me.TextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox36.Enabled = False
        Me.TextBox36.Location = New System.Drawing.Point(323, 30)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(63, 19)
        Me.TextBox36.TabIndex = 614
        Me.TextBox36.Text = "22"
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(115, 32)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(62, 19)
        Me.TextBox18.TabIndex = 104
        Me.TextBox18.Text = "20"
        Me.Label424.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label424.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label424.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label424.ForeColor = System.Drawing.Color.Black
        Me.Label424.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label424.Location = New System.Drawing.Point(453, 99)
        Me.Label424.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(97, 13)
        Me.Label424.TabIndex = 126
        Me.Label424.Text = "従来の最小歯数"
        Me.Label425.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label425.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label425.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label425.ForeColor = System.Drawing.Color.Black
        Me.Label425.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label425.Location = New System.Drawing.Point(221, 4)
        Me.Label425.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(251, 17)
        Me.Label425.TabIndex = 109
        Me.Label425.Text = "※加工ラックにより創成される場合"
        Me.Label426.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label426.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label426.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label426.Location = New System.Drawing.Point(4, 0)
        Me.Label426.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(206, 18)
        Me.Label426.TabIndex = 87
        Me.Label426.Text = "相手が加工ラックの場合"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label427.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label427.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label427.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label427.Location = New System.Drawing.Point(196, 99)
        Me.Label427.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(120, 15)
        Me.Label427.TabIndex = 137
        Me.Label427.Text = "★ねじれ角０の場合"
        Me.Label428.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label428.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label428.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label428.ForeColor = System.Drawing.Color.Black
        Me.Label428.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label428.Location = New System.Drawing.Point(453, 32)
        Me.Label428.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(108, 16)
        Me.Label428.TabIndex = 125
        Me.Label428.Text = "厳密な最小歯数"
        Me.Label430.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label430.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label430.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label430.ForeColor = System.Drawing.Color.Black
        Me.Label430.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label430.Location = New System.Drawing.Point(29, 34)
        Me.Label430.Margin = New System.Windows.Forms.Padding(0)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(96, 13)
        Me.Label430.TabIndex = 103
        Me.Label430.Text = "【最小歯数】"
        Me.Label431.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label431.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label431.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.Black
        Me.Label431.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label431.Location = New System.Drawing.Point(31, 99)
        Me.Label431.Margin = New System.Windows.Forms.Padding(0)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(90, 16)
        Me.Label431.TabIndex = 113
        Me.Label431.Text = "【最小歯数】"
        Me.Label432.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label432.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label432.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label432.ForeColor = System.Drawing.Color.Black
        Me.Label432.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label432.Location = New System.Drawing.Point(221, 76)
        Me.Label432.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(251, 10)
        Me.Label432.TabIndex = 130
        Me.Label432.Text = "※歯車とかみあうラックにより創成される場合"
        Me.Label433.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label433.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label433.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label433.ForeColor = System.Drawing.Color.Black
        Me.Label433.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label433.Location = New System.Drawing.Point(4, 70)
        Me.Label433.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(206, 19)
        Me.Label433.TabIndex = 87
        Me.Label433.Text = " （相手がかみあいラックの場合）"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label434.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label434.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label434.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.Black
        Me.Label434.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label434.Location = New System.Drawing.Point(196, 33)
        Me.Label434.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(120, 14)
        Me.Label434.TabIndex = 135
        Me.Label434.Text = "★ねじれ角０の場合"
        Me.Label435.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label435.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label435.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label435.ForeColor = System.Drawing.Color.Black
        Me.Label435.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label435.Location = New System.Drawing.Point(186, 25)
        Me.Label435.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(410, 26)
        Me.Label435.TabIndex = 136
        Me.Label436.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label436.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label436.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label436.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label436.ForeColor = System.Drawing.Color.Black
        Me.Label436.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label436.Location = New System.Drawing.Point(190, 93)
        Me.Label436.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(406, 25)
        Me.Label436.TabIndex = 138
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(288, 245)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(183, 13)
        Me.Label104.TabIndex = 612
        Me.Label104.Text = "端数がある場合は切り上げます．"
        Me.Label148.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label148.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label148.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label148.Location = New System.Drawing.Point(98, 165)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(37, 14)
        Me.Label148.TabIndex = 115
        Me.Label148.Text = "条件"
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label184)
        Me.Panel25.Controls.Add(Me.Label123)
        Me.Panel25.Controls.Add(Me.TextBox48)
        Me.Panel25.Controls.Add(Me.TextBox62)
        Me.Panel25.Controls.Add(Me.Label183)
        Me.Panel25.Controls.Add(Me.Label181)
        Me.Panel25.Controls.Add(Me.Label126)
        Me.Panel25.Controls.Add(Me.TextBox60)
        Me.Panel25.Controls.Add(Me.Label186)
        Me.Panel25.Controls.Add(Me.Label155)
        Me.Panel25.Controls.Add(Me.Label153)
        Me.Panel25.Controls.Add(Me.Label185)
        Me.Panel25.Controls.Add(Me.Label187)
        Me.Panel25.Controls.Add(Me.TextBox61)
        Me.Panel25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel25.ForeColor = System.Drawing.Color.White
        Me.Panel25.Location = New System.Drawing.Point(9, 272)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(616, 131)
        Me.Panel25.TabIndex = 611
        Me.Label184.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label184.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label184.Location = New System.Drawing.Point(221, 78)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(251, 20)
        Me.Label184.TabIndex = 138
        Me.Label184.Text = "※歯車とかみあうピニオンにより創成される場合"
        Me.Label123.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label123.Location = New System.Drawing.Point(4, 11)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(206, 18)
        Me.Label123.TabIndex = 87
        Me.Label123.Text = " （相手が加工ピニオンの場合）"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox48.Enabled = False
        Me.TextBox48.Location = New System.Drawing.Point(324, 38)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(64, 19)
        Me.TextBox48.TabIndex = 114
        Me.TextBox48.Text = "30"
        Me.TextBox62.BackColor = System.Drawing.Color.White
        Me.TextBox62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox62.Enabled = False
        Me.TextBox62.Location = New System.Drawing.Point(326, 102)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(62, 19)
        Me.TextBox62.TabIndex = 114
        Me.TextBox62.Text = "30"
        Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label183.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label183.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label183.Location = New System.Drawing.Point(394, 42)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(156, 13)
        Me.Label183.TabIndex = 137
        Me.Label183.Text = "※詳細設定で設定"
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label181.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label181.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label181.Location = New System.Drawing.Point(394, 106)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(156, 13)
        Me.Label181.TabIndex = 137
        Me.Label181.Text = "※詳細設定で設定"
        Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label126.Location = New System.Drawing.Point(234, 43)
        Me.Label126.Margin = New System.Windows.Forms.Padding(0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(90, 10)
        Me.Label126.TabIndex = 113
        Me.Label126.Text = "■ピニオン歯数"
        Me.TextBox60.BackColor = System.Drawing.Color.White
        Me.TextBox60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox60.Enabled = False
        Me.TextBox60.Location = New System.Drawing.Point(131, 40)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(62, 19)
        Me.TextBox60.TabIndex = 119
        Me.TextBox60.Text = "16"
        Me.Label186.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label186.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label186.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label186.Location = New System.Drawing.Point(4, 74)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(223, 18)
        Me.Label186.TabIndex = 87
        Me.Label186.Text = " （相手がかみあいピニオンの場合）"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label155.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label155.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label155.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label155.Location = New System.Drawing.Point(31, 43)
        Me.Label155.Margin = New System.Windows.Forms.Padding(0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(72, 14)
        Me.Label155.TabIndex = 118
        Me.Label155.Text = "【最小歯数】"
        Me.Label153.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label153.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label153.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label153.Location = New System.Drawing.Point(221, 16)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(251, 20)
        Me.Label153.TabIndex = 110
        Me.Label153.Text = "※加工ピニオンにより創成される場合"
        Me.Label185.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label185.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label185.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label185.Location = New System.Drawing.Point(31, 106)
        Me.Label185.Margin = New System.Windows.Forms.Padding(0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(89, 18)
        Me.Label185.TabIndex = 118
        Me.Label185.Text = "【最小歯数】"
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label187.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label187.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(236, 107)
        Me.Label187.Margin = New System.Windows.Forms.Padding(0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(165, 14)
        Me.Label187.TabIndex = 113
        Me.Label187.Text = "■ピニオン歯数"
        Me.TextBox61.BackColor = System.Drawing.Color.White
        Me.TextBox61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox61.Enabled = False
        Me.TextBox61.Location = New System.Drawing.Point(131, 103)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(62, 19)
        Me.TextBox61.TabIndex = 119
        Me.TextBox61.Text = "13"
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label127.Location = New System.Drawing.Point(288, 232)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(46, 10)
        Me.Label127.TabIndex = 124
        Me.Label127.Text = "0"
        Me.TextBox58.BackColor = System.Drawing.Color.White
        Me.TextBox58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox58.Enabled = False
        Me.TextBox58.Location = New System.Drawing.Point(290, 202)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(63, 19)
        Me.TextBox58.TabIndex = 136
        Me.TextBox58.Text = "21.22"
        Me.Label167.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label167.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label167.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label167.Location = New System.Drawing.Point(155, 245)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(92, 13)
        Me.Label167.TabIndex = 134
        Me.Label167.Text = "最小歯数計算値"
        Me.TextBox47.BackColor = System.Drawing.Color.White
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox47.Enabled = False
        Me.TextBox47.Location = New System.Drawing.Point(291, 161)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(62, 19)
        Me.TextBox47.TabIndex = 133
        Me.TextBox47.Text = "20.364"
        Me.Label147.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label147.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label147.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label147.Location = New System.Drawing.Point(155, 167)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(92, 13)
        Me.Label147.TabIndex = 132
        Me.Label147.Text = "ねじれ角"
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(288, 222)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(46, 15)
        Me.Label101.TabIndex = 122
        Me.Label101.Text = "0"
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label146.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label146.Location = New System.Drawing.Point(155, 206)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(92, 13)
        Me.Label146.TabIndex = 131
        Me.Label146.Text = "正面圧力角"
        Me.Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label138.Location = New System.Drawing.Point(155, 193)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(124, 13)
        Me.Label138.TabIndex = 129
        Me.Label138.Text = "歯たけ計算用モジュール "
        Me.Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label135.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label135.Location = New System.Drawing.Point(289, 193)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(92, 13)
        Me.Label135.TabIndex = 128
        Me.Label135.Text = "歯直角モジュール "
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label133.Location = New System.Drawing.Point(288, 180)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(92, 13)
        Me.Label133.TabIndex = 127
        Me.Label133.Text = "軸直角面"
        Me.Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(155, 180)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(92, 13)
        Me.Label124.TabIndex = 126
        Me.Label124.Text = "計算用の基準面"
        Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label125.Location = New System.Drawing.Point(155, 232)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(92, 13)
        Me.Label125.TabIndex = 123
        Me.Label125.Text = "誤差"
        Me.Label139.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label139.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label139.Location = New System.Drawing.Point(155, 219)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(92, 13)
        Me.Label139.TabIndex = 105
        Me.Label139.Text = "転位係数 "
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Image = CType(ComponentResourceManager.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(749, 386)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox3.TabIndex = 618
        Me.PictureBox3.TabStop = False
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = CType(ComponentResourceManager.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(747, 105)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox4.TabIndex = 616
        Me.PictureBox4.TabStop = False
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.ForeColor = System.Drawing.Color.Navy
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(744, 364)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(247, 19)
        Me.Label51.TabIndex = 619
        Me.Label51.Text = "☆ 相手がかみあいピニオンの場合"
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label91.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label91.ForeColor = System.Drawing.Color.Navy
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(744, 83)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(241, 19)
        Me.Label91.TabIndex = 617
        Me.Label91.Text = "☆  相手が加工ピニオンの場合"
        Me.Panel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.Label136)
        Me.Panel62.Controls.Add(Me.Label306)
        Me.Panel62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel62.Location = New System.Drawing.Point(1, 1)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(989, 44)
        Me.Panel62.TabIndex = 609
        Me.Label136.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label136.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label136.ForeColor = System.Drawing.Color.Yellow
        Me.Label136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label136.Location = New System.Drawing.Point(36, 13)
        Me.Label136.Margin = New System.Windows.Forms.Padding(0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(184, 19)
        Me.Label136.TabIndex = 612
        Me.Label136.Text = "● 詳細－標準諸元の場合"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label306.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label306.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label306.ForeColor = System.Drawing.Color.Yellow
        Me.Label306.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label306.Location = New System.Drawing.Point(295, 13)
        Me.Label306.Margin = New System.Windows.Forms.Padding(0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(407, 19)
        Me.Label306.TabIndex = 535
        Me.Label306.Text = "※ 従来の最小歯数は１８ですが，厳密には２２です．"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(998, 628)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "切り下げ指標"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.Panel5.AllowDrop = True
        Me.Panel5.AutoScroll = True
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Panel19)
        Me.Panel5.Controls.Add(Me.Panel72)
        Me.Panel5.Controls.Add(Me.Panel52)
        Me.Panel5.Controls.Add(Me.Label192)
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Controls.Add(Me.PictureBox8)
        Me.Panel5.Controls.Add(Me.Label278)
        Me.Panel5.Controls.Add(Me.Label283)
        Me.Panel5.Controls.Add(Me.Panel53)
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel5.ForeColor = System.Drawing.Color.White
        Me.Panel5.Location = New System.Drawing.Point(3, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1003, 630)
        Me.Panel5.TabIndex = 91
        Me.Panel5.TabStop = True
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label59)
        Me.Panel19.Controls.Add(Me.Label108)
        Me.Panel19.Controls.Add(Me.Label454)
        Me.Panel19.Controls.Add(Me.TextBox140)
        Me.Panel19.Controls.Add(Me.TextBox143)
        Me.Panel19.Controls.Add(Me.Label457)
        Me.Panel19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel19.ForeColor = System.Drawing.Color.White
        Me.Panel19.Location = New System.Drawing.Point(23, 81)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(697, 127)
        Me.Panel19.TabIndex = 628
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Navy
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(307, 63)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(147, 15)
        Me.Label59.TabIndex = 631
        Me.Label59.Text = "※使用諸元の場合"
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Navy
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(307, 37)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(147, 15)
    End Sub

End Class
