<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HomeDetailSettingsForm2
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Size = New System.Drawing.Size(700, 400)
        Me.TabControl1.Name = "TabControl1"
        Me.Controls.Add(Me.TabControl1)
        '
        'TabPage1
        '
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "歯面１出力"
        Me.TabControl1.Controls.Add(Me.TabPage1)
        '
        'TabPage2
        '
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "価力点"
        Me.TabControl1.Controls.Add(Me.TabPage2)
        '
        'TabPage4
        '
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "解析図立体"
        Me.TabControl1.Controls.Add(Me.TabPage4)
        '
        'TabPage6
        '
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "動画"
        Me.TabControl1.Controls.Add(Me.TabPage6)
        '
        'TabPage7
        '
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "立体"
        Me.TabControl1.Controls.Add(Me.TabPage7)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Size = New System.Drawing.Size(200, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Panel1)
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "解析歯面１"
        Me.RadioButton2.Checked = True
        Me.Panel1.Controls.Add(Me.RadioButton2)
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "解析歯面１Ｂ"
        Me.Panel1.Controls.Add(Me.RadioButton1)
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(224, 12)
        Me.Panel2.Size = New System.Drawing.Size(200, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Panel2)
        '
        'RadioButton25
        '
        Me.RadioButton25.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Text = "単歯面"
        Me.RadioButton25.Checked = True
        Me.Panel2.Controls.Add(Me.RadioButton25)
        '
        'RadioButton26
        '
        Me.RadioButton26.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Text = "複歯面"
        Me.Panel2.Controls.Add(Me.RadioButton26)
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(436, 12)
        Me.Panel3.Size = New System.Drawing.Size(200, 84)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Panel3)
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Text = "外形表示"
        Me.RadioButton17.Checked = True
        Me.Panel3.Controls.Add(Me.RadioButton17)
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Text = "面表示１"
        Me.Panel3.Controls.Add(Me.RadioButton12)
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Text = "面表示２"
        Me.Panel3.Controls.Add(Me.RadioButton11)
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(12, 108)
        Me.Panel4.Size = New System.Drawing.Size(200, 60)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Panel4)
        '
        'RadioButton23
        '
        Me.RadioButton23.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Text = "ウォームギヤ１"
        Me.RadioButton23.Checked = True
        Me.Panel4.Controls.Add(Me.RadioButton23)
        '
        'RadioButton22
        '
        Me.RadioButton22.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Text = "ウォームギヤ２"
        Me.Panel4.Controls.Add(Me.RadioButton22)
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(224, 112)
        Me.Label68.AutoSize = True
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "データファイル"
        Me.TabPage1.Controls.Add(Me.Label68)
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(224, 132)
        Me.TextBox14.Size = New System.Drawing.Size(412, 19)
        Me.TextBox14.Name = "TextBox14"
        Me.TabPage1.Controls.Add(Me.TextBox14)
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(224, 160)
        Me.Label107.AutoSize = True
        Me.Label107.Name = "Label107"
        Me.Label107.Text = "行数"
        Me.TabPage1.Controls.Add(Me.Label107)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(224, 180)
        Me.TextBox13.Size = New System.Drawing.Size(100, 19)
        Me.TextBox13.Name = "TextBox13"
        Me.TabPage1.Controls.Add(Me.TextBox13)
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(12, 12)
        Me.Panel5.Size = New System.Drawing.Size(200, 60)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Panel5)
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Text = "解析歯面１"
        Me.RadioButton4.Checked = True
        Me.Panel5.Controls.Add(Me.RadioButton4)
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Text = "解析歯面１Ｂ"
        Me.Panel5.Controls.Add(Me.RadioButton3)
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(12, 12)
        Me.Panel6.Size = New System.Drawing.Size(200, 60)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Panel6)
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Text = "データ変換"
        Me.RadioButton21.Checked = True
        Me.Panel6.Controls.Add(Me.RadioButton21)
        '
        'RadioButton18
        '
        Me.RadioButton18.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Text = "データ変換Ｂ"
        Me.Panel6.Controls.Add(Me.RadioButton18)
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(12, 12)
        Me.Panel7.Size = New System.Drawing.Size(420, 132)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.Panel7)
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Text = "データ１"
        Me.RadioButton6.Checked = True
        Me.Panel7.Controls.Add(Me.RadioButton6)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(100, 8)
        Me.TextBox1.Size = New System.Drawing.Size(300, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.Panel7.Controls.Add(Me.TextBox1)
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Text = "データ２"
        Me.Panel7.Controls.Add(Me.RadioButton5)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(100, 32)
        Me.TextBox2.Size = New System.Drawing.Size(300, 19)
        Me.TextBox2.Name = "TextBox2"
        Me.Panel7.Controls.Add(Me.TextBox2)
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Text = "データ３"
        Me.Panel7.Controls.Add(Me.RadioButton13)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(100, 56)
        Me.TextBox3.Size = New System.Drawing.Size(300, 19)
        Me.TextBox3.Name = "TextBox3"
        Me.Panel7.Controls.Add(Me.TextBox3)
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(8, 80)
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Text = "データ４"
        Me.Panel7.Controls.Add(Me.RadioButton14)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(100, 80)
        Me.TextBox4.Size = New System.Drawing.Size(300, 19)
        Me.TextBox4.Name = "TextBox4"
        Me.Panel7.Controls.Add(Me.TextBox4)
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(8, 104)
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Text = "データ５"
        Me.Panel7.Controls.Add(Me.RadioButton15)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(100, 104)
        Me.TextBox5.Size = New System.Drawing.Size(300, 19)
        Me.TextBox5.Name = "TextBox5"
        Me.Panel7.Controls.Add(Me.TextBox5)
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(444, 12)
        Me.Button22.Size = New System.Drawing.Size(120, 28)
        Me.Button22.Name = "Button22"
        Me.Button22.Text = "タイトル保存"
        Me.TabPage6.Controls.Add(Me.Button22)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(444, 48)
        Me.Button1.Size = New System.Drawing.Size(120, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "タイトル読込"
        Me.TabPage6.Controls.Add(Me.Button1)
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(12, 160)
        Me.Label108.AutoSize = True
        Me.Label108.Name = "Label108"
        Me.Label108.Text = "動画倍率 (0.1～10)"
        Me.TabPage6.Controls.Add(Me.Label108)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(120, 156)
        Me.TextBox11.Size = New System.Drawing.Size(60, 19)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Text = "1"
        Me.TabPage6.Controls.Add(Me.TextBox11)
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(12, 12)
        Me.Panel8.Size = New System.Drawing.Size(420, 132)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.Panel8)
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Text = "データ１"
        Me.RadioButton16.Checked = True
        Me.Panel8.Controls.Add(Me.RadioButton16)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(100, 8)
        Me.TextBox10.Size = New System.Drawing.Size(300, 19)
        Me.TextBox10.Name = "TextBox10"
        Me.Panel8.Controls.Add(Me.TextBox10)
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Text = "データ２"
        Me.Panel8.Controls.Add(Me.RadioButton10)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(100, 32)
        Me.TextBox9.Size = New System.Drawing.Size(300, 19)
        Me.TextBox9.Name = "TextBox9"
        Me.Panel8.Controls.Add(Me.TextBox9)
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Text = "データ３"
        Me.Panel8.Controls.Add(Me.RadioButton9)
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(100, 56)
        Me.TextBox8.Size = New System.Drawing.Size(300, 19)
        Me.TextBox8.Name = "TextBox8"
        Me.Panel8.Controls.Add(Me.TextBox8)
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(8, 80)
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Text = "データ４"
        Me.Panel8.Controls.Add(Me.RadioButton8)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(100, 80)
        Me.TextBox7.Size = New System.Drawing.Size(300, 19)
        Me.TextBox7.Name = "TextBox7"
        Me.Panel8.Controls.Add(Me.TextBox7)
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(8, 104)
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Text = "データ５"
        Me.Panel8.Controls.Add(Me.RadioButton7)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(100, 104)
        Me.TextBox6.Size = New System.Drawing.Size(300, 19)
        Me.TextBox6.Name = "TextBox6"
        Me.Panel8.Controls.Add(Me.TextBox6)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(444, 12)
        Me.Button3.Size = New System.Drawing.Size(120, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "タイトル保存"
        Me.TabPage7.Controls.Add(Me.Button3)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(444, 48)
        Me.Button2.Size = New System.Drawing.Size(120, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "タイトル読込"
        Me.TabPage7.Controls.Add(Me.Button2)
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(12, 160)
        Me.Label109.AutoSize = True
        Me.Label109.Name = "Label109"
        Me.Label109.Text = "立体倍率 (0.1～10)"
        Me.TabPage7.Controls.Add(Me.Label109)
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(120, 156)
        Me.TextBox12.Size = New System.Drawing.Size(60, 19)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Text = "1"
        Me.TabPage7.Controls.Add(Me.TextBox12)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(12, 420)
        Me.Button6.Size = New System.Drawing.Size(120, 28)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "ホーム"
        Me.Controls.Add(Me.Button6)
        '
        'HomeDetailSettingsForm2
        '
        Me.ClientSize = New System.Drawing.Size(724, 460)
        Me.Name = "HomeDetailSettingsForm2"
        Me.Text = "ホーム詳細設定Ⅲ"
        Me.ResumeLayout(False)
    End Sub

End Class
