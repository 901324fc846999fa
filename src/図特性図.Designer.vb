<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 図特性図
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Name = "Panel4"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "特性図２"
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Location = New System.Drawing.Point(252, 8)
        Me.PictureBox9.Size = New System.Drawing.Size(364, 301)
        Me.Panel4.Controls.Add(Me.PictureBox9)
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Location = New System.Drawing.Point(613, 8)
        Me.PictureBox10.Size = New System.Drawing.Size(364, 301)
        Me.Panel4.Controls.Add(Me.PictureBox10)
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Location = New System.Drawing.Point(252, 309)
        Me.PictureBox11.Size = New System.Drawing.Size(364, 301)
        Me.Panel4.Controls.Add(Me.PictureBox11)
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Location = New System.Drawing.Point(613, 309)
        Me.PictureBox12.Size = New System.Drawing.Size(364, 301)
        Me.Panel4.Controls.Add(Me.PictureBox12)
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Size = New System.Drawing.Size(236, 19)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Label22.Location = New System.Drawing.Point(8, 32)
        Me.Label22.Size = New System.Drawing.Size(236, 19)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.TextBox12.Location = New System.Drawing.Point(8, 56)
        Me.TextBox12.Size = New System.Drawing.Size(64, 19)
        Me.TextBox12.Text = "1"
        Me.Panel4.Controls.Add(Me.TextBox12)
        Me.Label1.Location = New System.Drawing.Point(76, 56)
        Me.Label1.Size = New System.Drawing.Size(168, 19)
        Me.Label1.Text = "表示倍率"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel4.Controls.Add(Me.Label1)
        Me.TextBox14.Location = New System.Drawing.Point(8, 80)
        Me.TextBox14.Size = New System.Drawing.Size(64, 19)
        Me.TextBox14.Text = "50"
        Me.Panel4.Controls.Add(Me.TextBox14)
        Me.Label2.Location = New System.Drawing.Point(76, 80)
        Me.Label2.Size = New System.Drawing.Size(168, 19)
        Me.Label2.Text = "表示範囲"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel4.Controls.Add(Me.Label2)
        Me.TextBox4.Location = New System.Drawing.Point(8, 104)
        Me.TextBox4.Size = New System.Drawing.Size(64, 19)
        Me.TextBox4.Text = "50"
        Me.Panel4.Controls.Add(Me.TextBox4)
        Me.Label4.Location = New System.Drawing.Point(76, 104)
        Me.Label4.Size = New System.Drawing.Size(168, 19)
        Me.Label4.Text = "軸範囲"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel4.Controls.Add(Me.Label4)
        Me.TextBox2.Location = New System.Drawing.Point(8, 128)
        Me.TextBox2.Multiline = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(236, 472)
        Me.Panel4.Controls.Add(Me.TextBox2)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Name = "Panel6"
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "特性図１"
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Location = New System.Drawing.Point(252, 8)
        Me.PictureBox5.Size = New System.Drawing.Size(364, 301)
        Me.Panel6.Controls.Add(Me.PictureBox5)
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Location = New System.Drawing.Point(613, 8)
        Me.PictureBox6.Size = New System.Drawing.Size(364, 301)
        Me.Panel6.Controls.Add(Me.PictureBox6)
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(252, 309)
        Me.PictureBox7.Size = New System.Drawing.Size(364, 301)
        Me.Panel6.Controls.Add(Me.PictureBox7)
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Location = New System.Drawing.Point(613, 309)
        Me.PictureBox8.Size = New System.Drawing.Size(364, 301)
        Me.Panel6.Controls.Add(Me.PictureBox8)
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Size = New System.Drawing.Size(236, 19)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Label15.Location = New System.Drawing.Point(8, 32)
        Me.Label15.Size = New System.Drawing.Size(236, 19)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.TextBox6.Location = New System.Drawing.Point(8, 56)
        Me.TextBox6.Size = New System.Drawing.Size(64, 19)
        Me.TextBox6.Text = "1"
        Me.Panel6.Controls.Add(Me.TextBox6)
        Me.Label5.Location = New System.Drawing.Point(76, 56)
        Me.Label5.Size = New System.Drawing.Size(168, 19)
        Me.Label5.Text = "表示倍率"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label5)
        Me.TextBox8.Location = New System.Drawing.Point(8, 80)
        Me.TextBox8.Size = New System.Drawing.Size(64, 19)
        Me.TextBox8.Text = "1"
        Me.Panel6.Controls.Add(Me.TextBox8)
        Me.TextBox11.Location = New System.Drawing.Point(8, 104)
        Me.TextBox11.Multiline = True
        Me.TextBox11.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox11.Size = New System.Drawing.Size(236, 496)
        Me.Panel6.Controls.Add(Me.TextBox11)
        '
        'TabPage3
        '
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "特性図"
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(252, 8)
        Me.PictureBox1.Size = New System.Drawing.Size(364, 301)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(613, 8)
        Me.PictureBox2.Size = New System.Drawing.Size(364, 301)
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Location = New System.Drawing.Point(252, 309)
        Me.PictureBox3.Size = New System.Drawing.Size(364, 301)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(613, 309)
        Me.PictureBox4.Size = New System.Drawing.Size(364, 301)
        Me.TabPage3.Controls.Add(Me.PictureBox4)
        Me.Label30.Location = New System.Drawing.Point(8, 8)
        Me.Label30.Size = New System.Drawing.Size(236, 19)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TextBox5.Location = New System.Drawing.Point(8, 32)
        Me.TextBox5.Size = New System.Drawing.Size(64, 19)
        Me.TextBox5.Text = "1"
        Me.TabPage3.Controls.Add(Me.TextBox5)
        Me.Label6.Location = New System.Drawing.Point(76, 32)
        Me.Label6.Size = New System.Drawing.Size(168, 19)
        Me.Label6.Text = "特性図表示倍率（1～10）"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.Label30.Text = "特性図"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        '
        '図特性図
        '
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "図特性図"
        Me.Text = "図特性図"
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
End Class
