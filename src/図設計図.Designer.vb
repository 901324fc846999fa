<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 図設計図
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(図設計図))
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel73.SuspendLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel77.SuspendLayout()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel71.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Icon = CType(resources.GetObject("PrintPreviewDialog2.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog2.Visible = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage9.Controls.Add(Me.Label171)
        Me.TabPage9.Controls.Add(Me.Panel5)
        Me.TabPage9.Controls.Add(Me.Panel2)
        Me.TabPage9.Controls.Add(Me.Label189)
        Me.TabPage9.Controls.Add(Me.Panel73)
        Me.TabPage9.Controls.Add(Me.Label169)
        Me.TabPage9.Controls.Add(Me.Label168)
        Me.TabPage9.Controls.Add(Me.PictureBox39)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1262, 797)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "設計図Ⅰ③"
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Blue
        Me.Label171.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.White
        Me.Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label171.Location = New System.Drawing.Point(58, 209)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(69, 17)
        Me.Label171.TabIndex = 89
        Me.Label171.Text = "(0.1～100)"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label173)
        Me.Panel5.Controls.Add(Me.TextBox103)
        Me.Panel5.Controls.Add(Me.Label170)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.TextBox2)
        Me.Panel5.Enabled = False
        Me.Panel5.ForeColor = System.Drawing.Color.White
        Me.Panel5.Location = New System.Drawing.Point(175, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(180, 383)
        Me.Panel5.TabIndex = 440
        Me.Panel5.Visible = False
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Silver
        Me.Label173.Enabled = False
        Me.Label173.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Lime
        Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label173.Location = New System.Drawing.Point(4, 137)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(164, 18)
        Me.Label173.TabIndex = 90
        Me.Label173.Text = "　クラウニング倍率"
        Me.Label173.Visible = False
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.Silver
        Me.TextBox103.Enabled = False
        Me.TextBox103.Location = New System.Drawing.Point(23, 158)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(44, 19)
        Me.TextBox103.TabIndex = 91
        Me.TextBox103.Text = "8"
        Me.TextBox103.Visible = False
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Silver
        Me.Label170.Enabled = False
        Me.Label170.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(74, 160)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(69, 17)
        Me.Label170.TabIndex = 92
        Me.Label170.Text = "(0.1～100)"
        Me.Label170.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Olive
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(21, 317)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 19)
        Me.Label7.TabIndex = 329
        Me.Label7.Text = "倍率 ="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(95, 317)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(56, 19)
        Me.TextBox2.TabIndex = 330
        Me.TextBox2.Text = "1"
        Me.TextBox2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(3, 243)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(127, 551)
        Me.Panel2.TabIndex = 439
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(5, 90)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 17)
        Me.Label5.TabIndex = 437
        Me.Label5.Text = "印刷"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(5, 24)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 17)
        Me.Label8.TabIndex = 436
        Me.Label8.Text = "コピー"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Blue
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(7, 133)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(101, 26)
        Me.Button10.TabIndex = 74
        Me.Button10.Text = "プレビュー"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Blue
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(7, 41)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(101, 25)
        Me.Button12.TabIndex = 63
        Me.Button12.Text = "コピー"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Blue
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(7, 107)
        Me.Button13.Margin = New System.Windows.Forms.Padding(0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(101, 26)
        Me.Button13.TabIndex = 71
        Me.Button13.Text = "印刷"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Yellow
        Me.Label189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label189.Location = New System.Drawing.Point(32, 90)
        Me.Label189.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(99, 22)
        Me.Label189.TabIndex = 438
        Me.Label189.Text = "歯形修正"
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.Blue
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel73.Controls.Add(Me.TextBox99)
        Me.Panel73.Controls.Add(Me.Label178)
        Me.Panel73.Controls.Add(Me.RadioButton38)
        Me.Panel73.Controls.Add(Me.RadioButton39)
        Me.Panel73.Controls.Add(Me.Label179)
        Me.Panel73.ForeColor = System.Drawing.Color.White
        Me.Panel73.Location = New System.Drawing.Point(3, 118)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(128, 125)
        Me.Panel73.TabIndex = 430
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(54, 63)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(44, 19)
        Me.TextBox99.TabIndex = 41
        Me.TextBox99.Text = "40"
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Blue
        Me.Label178.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Lime
        Me.Label178.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label178.Location = New System.Drawing.Point(-1, 46)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(164, 31)
        Me.Label178.TabIndex = 39
        Me.Label178.Text = "　修正歯形倍率"
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.BackColor = System.Drawing.Color.Blue
        Me.RadioButton38.Checked = True
        Me.RadioButton38.ForeColor = System.Drawing.Color.White
        Me.RadioButton38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton38.Location = New System.Drawing.Point(54, 23)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(68, 16)
        Me.RadioButton38.TabIndex = 14
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "基準点Ｐ"
        Me.RadioButton38.UseVisualStyleBackColor = False
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.BackColor = System.Drawing.Color.Blue
        Me.RadioButton39.ForeColor = System.Drawing.Color.White
        Me.RadioButton39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton39.Location = New System.Drawing.Point(54, 4)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton39.TabIndex = 13
        Me.RadioButton39.Text = "歯車中心"
        Me.RadioButton39.UseVisualStyleBackColor = False
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Blue
        Me.Label179.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Lime
        Me.Label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label179.Location = New System.Drawing.Point(-2, 6)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(166, 40)
        Me.Label179.TabIndex = 12
        Me.Label179.Text = "　センタ"
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Font = New System.Drawing.Font("ＤＦ行書体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Yellow
        Me.Label169.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label169.Location = New System.Drawing.Point(19, 20)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(112, 59)
        Me.Label169.TabIndex = 429
        Me.Label169.Text = "歯車１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  ③"
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label168.Font = New System.Drawing.Font("ＤＦ行書体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Yellow
        Me.Label168.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label168.Location = New System.Drawing.Point(4, 2)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(127, 115)
        Me.Label168.TabIndex = 428
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.White
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox39.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox39.ErrorImage = Nothing
        Me.PictureBox39.InitialImage = Nothing
        Me.PictureBox39.Location = New System.Drawing.Point(135, 0)
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(1123, 794)
        Me.PictureBox39.TabIndex = 427
        Me.PictureBox39.TabStop = False
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage11.Controls.Add(Me.Panel4)
        Me.TabPage11.Controls.Add(Me.Panel1)
        Me.TabPage11.Controls.Add(Me.Label191)
        Me.TabPage11.Controls.Add(Me.Panel77)
        Me.TabPage11.Controls.Add(Me.Label185)
        Me.TabPage11.Controls.Add(Me.Label186)
        Me.TabPage11.Controls.Add(Me.PictureBox41)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1262, 797)
        Me.TabPage11.TabIndex = 11
        Me.TabPage11.Text = "設計図Ⅰ②"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label183)
        Me.Panel4.Controls.Add(Me.Label182)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.TextBox105)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Enabled = False
        Me.Panel4.ForeColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(156, 26)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(182, 429)
        Me.Panel4.TabIndex = 439
        Me.Panel4.Visible = False
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Silver
        Me.Label183.Enabled = False
        Me.Label183.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label183.Location = New System.Drawing.Point(13, 164)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(164, 14)
        Me.Label183.TabIndex = 39
        Me.Label183.Text = "　修正歯形倍率"
        Me.Label183.Visible = False
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Silver
        Me.Label182.Enabled = False
        Me.Label182.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label182.Location = New System.Drawing.Point(66, 178)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(69, 17)
        Me.Label182.TabIndex = 89
        Me.Label182.Text = "(0.1～100)"
        Me.Label182.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(0, 365)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 19)
        Me.Label3.TabIndex = 329
        Me.Label3.Text = "倍率 ="
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Visible = False
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox105.Enabled = False
        Me.TextBox105.ForeColor = System.Drawing.Color.Black
        Me.TextBox105.Location = New System.Drawing.Point(15, 176)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(44, 19)
        Me.TextBox105.TabIndex = 41
        Me.TextBox105.Text = "30"
        Me.TextBox105.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(75, 365)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(54, 19)
        Me.TextBox1.TabIndex = 330
        Me.TextBox1.Text = "1"
        Me.TextBox1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(4, 277)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(128, 517)
        Me.Panel1.TabIndex = 438
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(5, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.TabIndex = 437
        Me.Label2.Text = "印刷"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(5, 20)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 17)
        Me.Label4.TabIndex = 436
        Me.Label4.Text = "コピー"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Blue
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(8, 143)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 26)
        Me.Button3.TabIndex = 74
        Me.Button3.Text = "プレビュー"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Blue
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(7, 37)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(102, 25)
        Me.Button5.TabIndex = 63
        Me.Button5.Text = "コピー"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Blue
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(7, 117)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(102, 26)
        Me.Button6.TabIndex = 71
        Me.Button6.Text = "印刷"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Yellow
        Me.Label191.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label191.Location = New System.Drawing.Point(30, 74)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(99, 26)
        Me.Label191.TabIndex = 437
        Me.Label191.Text = "クラウニング"
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.Blue
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel77.Controls.Add(Me.RadioButton6)
        Me.Panel77.Controls.Add(Me.Label180)
        Me.Panel77.Controls.Add(Me.TextBox104)
        Me.Panel77.Controls.Add(Me.Label181)
        Me.Panel77.Controls.Add(Me.RadioButton5)
        Me.Panel77.Controls.Add(Me.Label184)
        Me.Panel77.ForeColor = System.Drawing.Color.White
        Me.Panel77.Location = New System.Drawing.Point(4, 108)
        Me.Panel77.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(128, 167)
        Me.Panel77.TabIndex = 435
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.Color.Blue
        Me.RadioButton6.Checked = True
        Me.RadioButton6.ForeColor = System.Drawing.Color.White
        Me.RadioButton6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton6.Location = New System.Drawing.Point(27, 22)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton6.TabIndex = 13
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "歯車中心"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Blue
        Me.Label180.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label180.Location = New System.Drawing.Point(29, 113)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(69, 17)
        Me.Label180.TabIndex = 92
        Me.Label180.Text = "(0.1～100)"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(27, 91)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(44, 19)
        Me.TextBox104.TabIndex = 91
        Me.TextBox104.Text = "12"
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Blue
        Me.Label181.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Lime
        Me.Label181.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label181.Location = New System.Drawing.Point(-2, 70)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(164, 18)
        Me.Label181.TabIndex = 90
        Me.Label181.Text = "　クラウニング倍率"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.Color.Blue
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(27, 41)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(68, 16)
        Me.RadioButton5.TabIndex = 14
        Me.RadioButton5.Text = "基準点Ｐ"
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Blue
        Me.Label184.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Lime
        Me.Label184.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label184.Location = New System.Drawing.Point(-6, 3)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(67, 16)
        Me.Label184.TabIndex = 12
        Me.Label184.Text = "　センタ"
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Font = New System.Drawing.Font("ＤＦ行書体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Yellow
        Me.Label185.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label185.Location = New System.Drawing.Point(18, 16)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(111, 63)
        Me.Label185.TabIndex = 434
        Me.Label185.Text = "歯車１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  ②"
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Font = New System.Drawing.Font("ＤＦ行書体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Yellow
        Me.Label186.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label186.Location = New System.Drawing.Point(4, 2)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(128, 105)
        Me.Label186.TabIndex = 433
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.White
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox41.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox41.ErrorImage = Nothing
        Me.PictureBox41.InitialImage = Nothing
        Me.PictureBox41.Location = New System.Drawing.Point(136, 0)
        Me.PictureBox41.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(1123, 794)
        Me.PictureBox41.TabIndex = 432
        Me.PictureBox41.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.Panel3)
        Me.TabPage7.Controls.Add(Me.Panel76)
        Me.TabPage7.Controls.Add(Me.Panel71)
        Me.TabPage7.Controls.Add(Me.Label137)
        Me.TabPage7.Controls.Add(Me.PictureBox37)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1262, 797)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "設計図Ⅰ①"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.Panel69)
        Me.Panel3.Controls.Add(Me.Panel72)
        Me.Panel3.Controls.Add(Me.TextBox96)
        Me.Panel3.Controls.Add(Me.Panel65)
        Me.Panel3.Controls.Add(Me.Panel79)
        Me.Panel3.Controls.Add(Me.TextBox51)
        Me.Panel3.Controls.Add(Me.Button32)
        Me.Panel3.Controls.Add(Me.Label167)
        Me.Panel3.Controls.Add(Me.Panel70)
        Me.Panel3.Controls.Add(Me.Button31)
        Me.Panel3.Enabled = False
        Me.Panel3.ForeColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(153, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(271, 766)
        Me.Panel3.TabIndex = 436
        Me.Panel3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(186, 230)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(62, 19)
        Me.TextBox4.TabIndex = 437
        Me.TextBox4.Text = "100"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(186, 211)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(62, 19)
        Me.TextBox3.TabIndex = 436
        Me.TextBox3.Text = "100"
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.Silver
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel69.Controls.Add(Me.RadioButton35)
        Me.Panel69.Controls.Add(Me.RadioButton34)
        Me.Panel69.Controls.Add(Me.RadioButton30)
        Me.Panel69.Controls.Add(Me.RadioButton31)
        Me.Panel69.Controls.Add(Me.RadioButton32)
        Me.Panel69.Controls.Add(Me.RadioButton33)
        Me.Panel69.Controls.Add(Me.RadioButton29)
        Me.Panel69.Controls.Add(Me.RadioButton28)
        Me.Panel69.Controls.Add(Me.RadioButton27)
        Me.Panel69.Controls.Add(Me.RadioButton26)
        Me.Panel69.Controls.Add(Me.RadioButton24)
        Me.Panel69.Controls.Add(Me.RadioButton25)
        Me.Panel69.Controls.Add(Me.RadioButton21)
        Me.Panel69.Controls.Add(Me.RadioButton22)
        Me.Panel69.Controls.Add(Me.RadioButton23)
        Me.Panel69.Enabled = False
        Me.Panel69.ForeColor = System.Drawing.Color.White
        Me.Panel69.Location = New System.Drawing.Point(3, 384)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(98, 280)
        Me.Panel69.TabIndex = 429
        Me.Panel69.Visible = False
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.BackColor = System.Drawing.Color.Blue
        Me.RadioButton35.ForeColor = System.Drawing.Color.White
        Me.RadioButton35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton35.Location = New System.Drawing.Point(-1, 179)
        Me.RadioButton35.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton35.TabIndex = 441
        Me.RadioButton35.Text = "右斜視図"
        Me.RadioButton35.UseVisualStyleBackColor = False
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.BackColor = System.Drawing.Color.Blue
        Me.RadioButton34.ForeColor = System.Drawing.Color.White
        Me.RadioButton34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton34.Location = New System.Drawing.Point(0, 163)
        Me.RadioButton34.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton34.TabIndex = 440
        Me.RadioButton34.Text = "正斜視図"
        Me.RadioButton34.UseVisualStyleBackColor = False
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.BackColor = System.Drawing.Color.Blue
        Me.RadioButton30.ForeColor = System.Drawing.Color.White
        Me.RadioButton30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton30.Location = New System.Drawing.Point(0, 147)
        Me.RadioButton30.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton30.TabIndex = 439
        Me.RadioButton30.Text = "正右側図"
        Me.RadioButton30.UseVisualStyleBackColor = False
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.BackColor = System.Drawing.Color.Blue
        Me.RadioButton31.ForeColor = System.Drawing.Color.White
        Me.RadioButton31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton31.Location = New System.Drawing.Point(-1, 131)
        Me.RadioButton31.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton31.TabIndex = 438
        Me.RadioButton31.Text = "平斜視図"
        Me.RadioButton31.UseVisualStyleBackColor = False
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.BackColor = System.Drawing.Color.Blue
        Me.RadioButton32.ForeColor = System.Drawing.Color.White
        Me.RadioButton32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton32.Location = New System.Drawing.Point(-1, 115)
        Me.RadioButton32.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton32.TabIndex = 437
        Me.RadioButton32.Text = "平右側図"
        Me.RadioButton32.UseVisualStyleBackColor = False
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.BackColor = System.Drawing.Color.Blue
        Me.RadioButton33.ForeColor = System.Drawing.Color.White
        Me.RadioButton33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton33.Location = New System.Drawing.Point(0, 2)
        Me.RadioButton33.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton33.TabIndex = 436
        Me.RadioButton33.Text = "全図表示"
        Me.RadioButton33.UseVisualStyleBackColor = False
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.BackColor = System.Drawing.Color.Blue
        Me.RadioButton29.ForeColor = System.Drawing.Color.White
        Me.RadioButton29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton29.Location = New System.Drawing.Point(1, 76)
        Me.RadioButton29.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton29.TabIndex = 435
        Me.RadioButton29.Text = "斜視図以外"
        Me.RadioButton29.UseVisualStyleBackColor = False
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.BackColor = System.Drawing.Color.Blue
        Me.RadioButton28.ForeColor = System.Drawing.Color.White
        Me.RadioButton28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton28.Location = New System.Drawing.Point(0, 60)
        Me.RadioButton28.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton28.TabIndex = 434
        Me.RadioButton28.Text = "右側図以外"
        Me.RadioButton28.UseVisualStyleBackColor = False
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.BackColor = System.Drawing.Color.Blue
        Me.RadioButton27.ForeColor = System.Drawing.Color.White
        Me.RadioButton27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton27.Location = New System.Drawing.Point(0, 44)
        Me.RadioButton27.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton27.TabIndex = 433
        Me.RadioButton27.Text = "正面図以外"
        Me.RadioButton27.UseVisualStyleBackColor = False
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.BackColor = System.Drawing.Color.Blue
        Me.RadioButton26.ForeColor = System.Drawing.Color.White
        Me.RadioButton26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton26.Location = New System.Drawing.Point(0, 28)
        Me.RadioButton26.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton26.TabIndex = 432
        Me.RadioButton26.Text = "平面図以外"
        Me.RadioButton26.UseVisualStyleBackColor = False
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.BackColor = System.Drawing.Color.Blue
        Me.RadioButton24.ForeColor = System.Drawing.Color.White
        Me.RadioButton24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton24.Location = New System.Drawing.Point(-1, 209)
        Me.RadioButton24.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(75, 16)
        Me.RadioButton24.TabIndex = 431
        Me.RadioButton24.Text = "平面図　　"
        Me.RadioButton24.UseVisualStyleBackColor = False
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.BackColor = System.Drawing.Color.Blue
        Me.RadioButton25.ForeColor = System.Drawing.Color.White
        Me.RadioButton25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton25.Location = New System.Drawing.Point(-1, 225)
        Me.RadioButton25.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton25.TabIndex = 430
        Me.RadioButton25.Text = "正面図"
        Me.RadioButton25.UseVisualStyleBackColor = False
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.Blue
        Me.RadioButton21.ForeColor = System.Drawing.Color.White
        Me.RadioButton21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton21.Location = New System.Drawing.Point(-1, 241)
        Me.RadioButton21.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(75, 16)
        Me.RadioButton21.TabIndex = 82
        Me.RadioButton21.Text = "右側図　　"
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.BackColor = System.Drawing.Color.Blue
        Me.RadioButton22.ForeColor = System.Drawing.Color.White
        Me.RadioButton22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton22.Location = New System.Drawing.Point(-1, 257)
        Me.RadioButton22.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton22.TabIndex = 81
        Me.RadioButton22.Text = "斜視図"
        Me.RadioButton22.UseVisualStyleBackColor = False
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.BackColor = System.Drawing.Color.Blue
        Me.RadioButton23.Checked = True
        Me.RadioButton23.ForeColor = System.Drawing.Color.White
        Me.RadioButton23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton23.Location = New System.Drawing.Point(-1, 99)
        Me.RadioButton23.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton23.TabIndex = 80
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "平正面図"
        Me.RadioButton23.UseVisualStyleBackColor = False
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Silver
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel72.Controls.Add(Me.RadioButton46)
        Me.Panel72.Controls.Add(Me.RadioButton41)
        Me.Panel72.Controls.Add(Me.RadioButton45)
        Me.Panel72.Enabled = False
        Me.Panel72.ForeColor = System.Drawing.Color.White
        Me.Panel72.Location = New System.Drawing.Point(3, 3)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(245, 55)
        Me.Panel72.TabIndex = 434
        Me.Panel72.Visible = False
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.BackColor = System.Drawing.Color.Blue
        Me.RadioButton46.ForeColor = System.Drawing.Color.White
        Me.RadioButton46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton46.Location = New System.Drawing.Point(-1, 17)
        Me.RadioButton46.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(242, 16)
        Me.RadioButton46.TabIndex = 437
        Me.RadioButton46.Text = "設計図Ⅰ②  RadioButton46　PictureBox41"
        Me.RadioButton46.UseVisualStyleBackColor = False
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.BackColor = System.Drawing.Color.Blue
        Me.RadioButton41.Checked = True
        Me.RadioButton41.ForeColor = System.Drawing.Color.White
        Me.RadioButton41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton41.Location = New System.Drawing.Point(-2, 1)
        Me.RadioButton41.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(230, 16)
        Me.RadioButton41.TabIndex = 436
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "設計図Ⅰ　RadioButton41　PictureBox37"
        Me.RadioButton41.UseVisualStyleBackColor = False
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.BackColor = System.Drawing.Color.Blue
        Me.RadioButton45.ForeColor = System.Drawing.Color.White
        Me.RadioButton45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton45.Location = New System.Drawing.Point(-1, 35)
        Me.RadioButton45.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(242, 16)
        Me.RadioButton45.TabIndex = 432
        Me.RadioButton45.Text = "設計図Ⅰ③  RadioButton45　PictureBox39"
        Me.RadioButton45.UseVisualStyleBackColor = False
        '
        'TextBox96
        '
        Me.TextBox96.Enabled = False
        Me.TextBox96.Location = New System.Drawing.Point(178, 257)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(53, 19)
        Me.TextBox96.TabIndex = 330
        Me.TextBox96.Text = "1"
        Me.TextBox96.Visible = False
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel65.Controls.Add(Me.TextBox48)
        Me.Panel65.Controls.Add(Me.TextBox22)
        Me.Panel65.Controls.Add(Me.Label164)
        Me.Panel65.Controls.Add(Me.Label163)
        Me.Panel65.Controls.Add(Me.Label132)
        Me.Panel65.Enabled = False
        Me.Panel65.ForeColor = System.Drawing.Color.White
        Me.Panel65.Location = New System.Drawing.Point(4, 186)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(145, 63)
        Me.Panel65.TabIndex = 427
        Me.Panel65.Visible = False
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(75, 38)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(62, 19)
        Me.TextBox48.TabIndex = 429
        Me.TextBox48.Text = "150"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(75, 19)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(62, 19)
        Me.TextBox22.TabIndex = 328
        Me.TextBox22.Text = "150"
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label164.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Olive
        Me.Label164.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label164.Location = New System.Drawing.Point(18, 38)
        Me.Label164.Margin = New System.Windows.Forms.Padding(0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(75, 19)
        Me.Label164.TabIndex = 241
        Me.Label164.Text = "PY101 ="
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label163.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Olive
        Me.Label163.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label163.Location = New System.Drawing.Point(18, 19)
        Me.Label163.Margin = New System.Windows.Forms.Padding(0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(75, 19)
        Me.Label163.TabIndex = 240
        Me.Label163.Text = "PX101 ="
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label132.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Olive
        Me.Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label132.Location = New System.Drawing.Point(0, 0)
        Me.Label132.Margin = New System.Windows.Forms.Padding(0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(75, 19)
        Me.Label132.TabIndex = 239
        Me.Label132.Text = "センター位置"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.Silver
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel79.Controls.Add(Me.RadioButton47)
        Me.Panel79.Controls.Add(Me.RadioButton36)
        Me.Panel79.Controls.Add(Me.RadioButton37)
        Me.Panel79.Enabled = False
        Me.Panel79.ForeColor = System.Drawing.Color.White
        Me.Panel79.Location = New System.Drawing.Point(3, 64)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(245, 52)
        Me.Panel79.TabIndex = 435
        Me.Panel79.Visible = False
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.BackColor = System.Drawing.Color.Blue
        Me.RadioButton47.ForeColor = System.Drawing.Color.White
        Me.RadioButton47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton47.Location = New System.Drawing.Point(-1, 16)
        Me.RadioButton47.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(242, 16)
        Me.RadioButton47.TabIndex = 438
        Me.RadioButton47.Text = "設計図Ⅱ②  RadioButton47　PictureBox42"
        Me.RadioButton47.UseVisualStyleBackColor = False
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.BackColor = System.Drawing.Color.Blue
        Me.RadioButton36.ForeColor = System.Drawing.Color.White
        Me.RadioButton36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton36.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton36.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(230, 16)
        Me.RadioButton36.TabIndex = 438
        Me.RadioButton36.Text = "設計図Ⅱ　RadioButton36　PictureBox38"
        Me.RadioButton36.UseVisualStyleBackColor = False
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.BackColor = System.Drawing.Color.Blue
        Me.RadioButton37.ForeColor = System.Drawing.Color.White
        Me.RadioButton37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton37.Location = New System.Drawing.Point(-2, 32)
        Me.RadioButton37.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(242, 16)
        Me.RadioButton37.TabIndex = 437
        Me.RadioButton37.Text = "設計図Ⅱ③  RadioButton37　PictureBox40"
        Me.RadioButton37.UseVisualStyleBackColor = False
        '
        'TextBox51
        '
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox51.Enabled = False
        Me.TextBox51.Location = New System.Drawing.Point(5, 255)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(95, 19)
        Me.TextBox51.TabIndex = 428
        Me.TextBox51.Text = "印刷箇所"
        Me.TextBox51.Visible = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button32.Enabled = False
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button32.Location = New System.Drawing.Point(137, 158)
        Me.Button32.Margin = New System.Windows.Forms.Padding(0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(130, 25)
        Me.Button32.TabIndex = 432
        Me.Button32.Text = "画　拡大縮小　無"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button32.Visible = False
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label167.Enabled = False
        Me.Label167.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Olive
        Me.Label167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label167.Location = New System.Drawing.Point(103, 256)
        Me.Label167.Margin = New System.Windows.Forms.Padding(0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(75, 19)
        Me.Label167.TabIndex = 329
        Me.Label167.Text = "倍率 ="
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label167.Visible = False
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel70.Controls.Add(Me.TextBox90)
        Me.Panel70.Controls.Add(Me.TextBox91)
        Me.Panel70.Controls.Add(Me.Label162)
        Me.Panel70.Controls.Add(Me.Label165)
        Me.Panel70.Controls.Add(Me.Label166)
        Me.Panel70.Enabled = False
        Me.Panel70.ForeColor = System.Drawing.Color.White
        Me.Panel70.Location = New System.Drawing.Point(3, 279)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(145, 63)
        Me.Panel70.TabIndex = 430
        Me.Panel70.Visible = False
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(75, 38)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(62, 19)
        Me.TextBox90.TabIndex = 429
        Me.TextBox90.Text = " 3.14159"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(75, 19)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(62, 19)
        Me.TextBox91.TabIndex = 328
        Me.TextBox91.Text = "0"
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label162.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Olive
        Me.Label162.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label162.Location = New System.Drawing.Point(18, 38)
        Me.Label162.Margin = New System.Windows.Forms.Padding(0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(75, 19)
        Me.Label162.TabIndex = 241
        Me.Label162.Text = "終了 ="
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label165.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Olive
        Me.Label165.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label165.Location = New System.Drawing.Point(18, 19)
        Me.Label165.Margin = New System.Windows.Forms.Padding(0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(75, 19)
        Me.Label165.TabIndex = 240
        Me.Label165.Text = "開始 ="
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label166.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Olive
        Me.Label166.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label166.Location = New System.Drawing.Point(0, 0)
        Me.Label166.Margin = New System.Windows.Forms.Padding(0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(75, 19)
        Me.Label166.TabIndex = 239
        Me.Label166.Text = "円回転角"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button31.Enabled = False
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(5, 158)
        Me.Button31.Margin = New System.Windows.Forms.Padding(0)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(130, 25)
        Me.Button31.TabIndex = 431
        Me.Button31.Text = "画　拡大縮小"
        Me.Button31.UseVisualStyleBackColor = False
        Me.Button31.Visible = False
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.Blue
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel76.Controls.Add(Me.Label172)
        Me.Panel76.Controls.Add(Me.TextBox102)
        Me.Panel76.Controls.Add(Me.Label176)
        Me.Panel76.Controls.Add(Me.RadioButton2)
        Me.Panel76.Controls.Add(Me.RadioButton1)
        Me.Panel76.Controls.Add(Me.Label177)
        Me.Panel76.ForeColor = System.Drawing.Color.White
        Me.Panel76.Location = New System.Drawing.Point(3, 80)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(127, 164)
        Me.Panel76.TabIndex = 55
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Blue
        Me.Label172.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label172.Location = New System.Drawing.Point(35, 121)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(69, 17)
        Me.Label172.TabIndex = 89
        Me.Label172.Text = "(0.1～100)"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(33, 94)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(44, 19)
        Me.TextBox102.TabIndex = 41
        Me.TextBox102.Text = "5"
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Blue
        Me.Label176.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Lime
        Me.Label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label176.Location = New System.Drawing.Point(-4, 79)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(164, 31)
        Me.Label176.TabIndex = 39
        Me.Label176.Text = "　倍率"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Blue
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(33, 47)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(68, 16)
        Me.RadioButton2.TabIndex = 14
        Me.RadioButton2.Text = "基準点Ｐ"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Blue
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(33, 28)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton1.TabIndex = 13
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "歯車中心"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Blue
        Me.Label177.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Lime
        Me.Label177.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label177.Location = New System.Drawing.Point(-4, 4)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(69, 40)
        Me.Label177.TabIndex = 12
        Me.Label177.Text = "　センタ"
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel71.Controls.Add(Me.Label1)
        Me.Panel71.Controls.Add(Me.Label193)
        Me.Panel71.Controls.Add(Me.Button22)
        Me.Panel71.Controls.Add(Me.Button24)
        Me.Panel71.Controls.Add(Me.Button23)
        Me.Panel71.ForeColor = System.Drawing.Color.White
        Me.Panel71.Location = New System.Drawing.Point(3, 244)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(127, 550)
        Me.Panel71.TabIndex = 433
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(4, 96)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.TabIndex = 437
        Me.Label1.Text = "印刷"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label193.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label193.Location = New System.Drawing.Point(5, 17)
        Me.Label193.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(100, 17)
        Me.Label193.TabIndex = 436
        Me.Label193.Text = "コピー"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Blue
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button22.Location = New System.Drawing.Point(7, 142)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(102, 26)
        Me.Button22.TabIndex = 74
        Me.Button22.Text = "プレビュー"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Blue
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(8, 34)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(101, 25)
        Me.Button24.TabIndex = 63
        Me.Button24.Text = "コピー"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Blue
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button23.Location = New System.Drawing.Point(7, 116)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(102, 26)
        Me.Button23.TabIndex = 71
        Me.Button23.Text = "印刷"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Font = New System.Drawing.Font("ＤＦ行書体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Yellow
        Me.Label137.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label137.Location = New System.Drawing.Point(3, 2)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(126, 77)
        Me.Label137.TabIndex = 6
        Me.Label137.Text = "歯車１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　①"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.White
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox37.ErrorImage = Nothing
        Me.PictureBox37.InitialImage = Nothing
        Me.PictureBox37.Location = New System.Drawing.Point(133, 0)
        Me.PictureBox37.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(1123, 794)
        Me.PictureBox37.TabIndex = 426
        Me.PictureBox37.TabStop = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(429, 0)
        Me.Button38.Margin = New System.Windows.Forms.Padding(0)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(153, 29)
        Me.Button38.TabIndex = 437
        Me.Button38.Text = "図ファイル開く"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button37.Location = New System.Drawing.Point(275, 0)
        Me.Button37.Margin = New System.Windows.Forms.Padding(0)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(153, 29)
        Me.Button37.TabIndex = 63
        Me.Button37.Text = "図ファイル作成(Bmp)"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Navy
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Yellow
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(582, 0)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(153, 29)
        Me.Button21.TabIndex = 7
        Me.Button21.Text = "Back　ホームへ"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Red
        Me.Button20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Yellow
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(925, 0)
        Me.Button20.Margin = New System.Windows.Forms.Padding(0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(153, 29)
        Me.Button20.TabIndex = 418
        Me.Button20.Text = "Back　基本諸元設計へ"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Navy
        Me.Button18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Yellow
        Me.Button18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18.Location = New System.Drawing.Point(738, 0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(184, 29)
        Me.Button18.TabIndex = 424
        Me.Button18.Text = "Back　ホーム詳細設定Ⅰへ"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(2, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1270, 823)
        Me.TabControl1.TabIndex = 1
        '
        '図設計図
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 852)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "図設計図"
        Me.Text = "図設計図"
        Me.TabPage9.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
