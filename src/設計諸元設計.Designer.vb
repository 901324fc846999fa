<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is held in a Friend WithEvents field, so any code in this assembly can reach
    ''' it, and a method in this class can handle its events with a Handles clause. Assigning a
    ''' different control to one of these fields moves those handlers from the old control to the
    ''' new one, and setting a field to Nothing leaves its handlers attached to no control. Until a
    ''' field is assigned it holds Nothing, so reading a control's properties before the form
    ''' creates its controls throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The order of these declarations decides neither which panel or tab page a control sits on
    ''' nor the tab order. Both come from how each control is added to its container's Controls
    ''' collection and from its TabIndex.
    ''' </summary>
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Renaming one of these fields means updating every Handles clause and every reference that
    ''' uses the old name, because Visual Basic binds both to the field by name.
    ''' </summary>
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog4 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "諸元"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "印刷"
        Me.TabPage1.Controls.Add(Me.Panel6)
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(6, 36)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(214, 538)
        Me.Panel6.TabIndex = 64
        Me.Panel6.Controls.Add(Me.Label4)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(206, 19)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "軸角 Σ(ﾟ)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label78)
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(4, 78)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(206, 19)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "歯直角圧力角 αｎ(ﾟ)"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label62)
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(4, 102)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(206, 19)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "歯車１歯数 Z1"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label57)
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(4, 126)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(206, 19)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "歯車２歯数 Z2"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label5)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(206, 19)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "軸間距離 ａ(mm)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label70)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(4, 174)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(206, 19)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "回転比 ｉ"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label9)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(4, 198)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(206, 19)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "基準面の傾きbefore"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label66)
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(4, 222)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(206, 19)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "基準面の傾き βP(ﾟ)"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label27)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(4, 246)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(206, 19)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "影響係数初期値 βp0(ﾟ)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label26)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(4, 270)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(206, 19)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "基準点の位置 ＸP(mm)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label56)
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(4, 294)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(206, 19)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "歯車１基準点基準円回転角"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label25)
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(4, 318)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(206, 19)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "歯車２基準点基準円回転角"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label74)
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(4, 342)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(206, 19)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "歯直角モジュール ｍｎ(mm)"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label61)
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(4, 366)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(206, 19)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "歯車１歯末のたけ ｈａ1(mm)"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label58)
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(4, 390)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(206, 19)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "歯車１歯元のたけ ｈｆ1(mm)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label53)
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(4, 414)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(206, 19)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "歯車２歯末のたけ ｈａ2(mm)"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label24)
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(4, 438)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(206, 19)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "歯車２歯元のたけ ｈｆ2(mm)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label55)
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(4, 462)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(206, 19)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "歯車１バックラッシュ c01(mm)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label59)
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(4, 486)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(206, 19)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "歯車２バックラッシュ c02(mm)"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.Controls.Add(Me.Label30)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(4, 510)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(206, 19)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "バックラッシュ（最終） c(mm)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage1.Controls.Add(Me.Panel4)
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(224, 36)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(148, 538)
        Me.Panel4.TabIndex = 65
        Me.Panel4.Controls.Add(Me.Label29)
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(0, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(146, 18)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "標準諸元"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel4.Controls.Add(Me.Label34)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(3, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(68, 28)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "右ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右歯面"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel4.Controls.Add(Me.Label33)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(75, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(68, 28)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "左ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右歯面"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage1.Controls.Add(Me.Panel24)
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(376, 36)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(148, 538)
        Me.Panel24.TabIndex = 66
        Me.Panel24.Controls.Add(Me.Label2)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "加工諸元"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel24.Controls.Add(Me.Label63)
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(3, 22)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(68, 28)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "右ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右歯面"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel24.Controls.Add(Me.Label18)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(75, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 28)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "左ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右歯面"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage1.Controls.Add(Me.Panel8)
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(528, 36)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(148, 538)
        Me.Panel8.TabIndex = 67
        Me.Panel8.Controls.Add(Me.Label50)
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(0, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(146, 18)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "歯車諸元"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel8.Controls.Add(Me.Label51)
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(3, 22)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(68, 28)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "右ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右歯面"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel8.Controls.Add(Me.Label52)
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(75, 22)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(68, 28)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "左ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右歯面"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage1.Controls.Add(Me.Panel10)
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(680, 36)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(292, 538)
        Me.Panel10.TabIndex = 68
        Me.Panel10.Controls.Add(Me.Label54)
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(0, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(290, 18)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "使用諸元"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel10.Controls.Add(Me.Label40)
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(3, 22)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(68, 28)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "右ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右歯面"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel10.Controls.Add(Me.Label46)
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(75, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(68, 28)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "右ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左歯面"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel10.Controls.Add(Me.Label38)
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(147, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(68, 28)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "左ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右歯面"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel10.Controls.Add(Me.Label39)
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(219, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 28)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "左ねじれ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左歯面"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage1.Controls.Add(Me.Label44)
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(140, 8)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(400, 19)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "※長さの単位は（mm），角度の単位は（°）です．"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage1.Controls.Add(Me.Button6)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 23)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "Back　ホームへ"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Panel4.Controls.Add(Me.TextBox1)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(3, 54)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(68, 19)
        Me.TextBox1.TabIndex = 1
        Me.Panel4.Controls.Add(Me.TextBox2)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(3, 78)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(68, 19)
        Me.TextBox2.TabIndex = 2
        Me.Panel4.Controls.Add(Me.TextBox3)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(3, 102)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(68, 19)
        Me.TextBox3.TabIndex = 3
        Me.Panel4.Controls.Add(Me.TextBox4)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(3, 150)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(68, 19)
        Me.TextBox4.TabIndex = 4
        Me.Panel4.Controls.Add(Me.TextBox5)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(3, 174)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(68, 19)
        Me.TextBox5.TabIndex = 5
        Me.Panel4.Controls.Add(Me.TextBox6)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(3, 222)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(68, 19)
        Me.TextBox6.TabIndex = 6
        Me.Panel4.Controls.Add(Me.TextBox7)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(3, 270)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(68, 19)
        Me.TextBox7.TabIndex = 7
        Me.Panel4.Controls.Add(Me.TextBox8)
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(3, 342)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(68, 19)
        Me.TextBox8.TabIndex = 8
        Me.Panel4.Controls.Add(Me.TextBox9)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(3, 366)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(68, 19)
        Me.TextBox9.TabIndex = 9
        Me.Panel4.Controls.Add(Me.TextBox10)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(3, 438)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(68, 19)
        Me.TextBox10.TabIndex = 10
        Me.Panel4.Controls.Add(Me.TextBox11)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(3, 414)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(68, 19)
        Me.TextBox11.TabIndex = 11
        Me.Panel4.Controls.Add(Me.TextBox12)
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(3, 390)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(68, 19)
        Me.TextBox12.TabIndex = 12
        Me.Panel8.Controls.Add(Me.TextBox13)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(3, 150)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(68, 19)
        Me.TextBox13.TabIndex = 13
        Me.Panel8.Controls.Add(Me.TextBox14)
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(3, 270)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(68, 19)
        Me.TextBox14.TabIndex = 14
        Me.Panel4.Controls.Add(Me.TextBox15)
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(3, 486)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(68, 19)
        Me.TextBox15.TabIndex = 15
        Me.Panel4.Controls.Add(Me.TextBox16)
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(3, 462)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(68, 19)
        Me.TextBox16.TabIndex = 16
        Me.Panel10.Controls.Add(Me.TextBox17)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(3, 198)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(68, 19)
        Me.TextBox17.TabIndex = 17
        Me.Panel10.Controls.Add(Me.TextBox18)
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(75, 198)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(68, 19)
        Me.TextBox18.TabIndex = 18
        Me.Panel4.Controls.Add(Me.TextBox19)
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(3, 126)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(68, 19)
        Me.TextBox19.TabIndex = 19
        Me.Panel4.Controls.Add(Me.TextBox20)
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(3, 198)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(68, 19)
        Me.TextBox20.TabIndex = 20
        Me.Panel4.Controls.Add(Me.TextBox21)
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(3, 246)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(68, 19)
        Me.TextBox21.TabIndex = 21
        Me.Panel4.Controls.Add(Me.TextBox22)
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(3, 294)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(68, 19)
        Me.TextBox22.TabIndex = 22
        Me.Panel4.Controls.Add(Me.TextBox23)
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(3, 318)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(68, 19)
        Me.TextBox23.TabIndex = 23
        Me.Panel24.Controls.Add(Me.TextBox24)
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(3, 438)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(68, 19)
        Me.TextBox24.TabIndex = 24
        Me.Panel24.Controls.Add(Me.TextBox25)
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(3, 414)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(68, 19)
        Me.TextBox25.TabIndex = 25
        Me.Panel10.Controls.Add(Me.TextBox26)
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(75, 246)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(68, 19)
        Me.TextBox26.TabIndex = 26
        Me.Panel10.Controls.Add(Me.TextBox27)
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(3, 246)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(68, 19)
        Me.TextBox27.TabIndex = 27
        Me.Panel8.Controls.Add(Me.TextBox28)
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(75, 222)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(68, 19)
        Me.TextBox28.TabIndex = 28
        Me.Panel10.Controls.Add(Me.TextBox29)
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(3, 222)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(68, 19)
        Me.TextBox29.TabIndex = 29
        Me.Panel10.Controls.Add(Me.TextBox30)
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(75, 294)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(68, 19)
        Me.TextBox30.TabIndex = 30
        Me.Panel10.Controls.Add(Me.TextBox31)
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(3, 294)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(68, 19)
        Me.TextBox31.TabIndex = 31
        Me.Panel8.Controls.Add(Me.TextBox32)
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(3, 222)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(68, 19)
        Me.TextBox32.TabIndex = 32
        Me.Panel24.Controls.Add(Me.TextBox33)
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(75, 222)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(68, 19)
        Me.TextBox33.TabIndex = 33
        Me.Panel10.Controls.Add(Me.TextBox34)
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(75, 318)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(68, 19)
        Me.TextBox34.TabIndex = 34
        Me.Panel10.Controls.Add(Me.TextBox35)
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(3, 318)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(68, 19)
        Me.TextBox35.TabIndex = 35
        Me.Panel24.Controls.Add(Me.TextBox36)
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(3, 390)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(68, 19)
        Me.TextBox36.TabIndex = 36
        Me.Panel24.Controls.Add(Me.TextBox37)
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(3, 366)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(68, 19)
        Me.TextBox37.TabIndex = 37
        Me.Panel8.Controls.Add(Me.TextBox38)
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(3, 438)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(68, 19)
        Me.TextBox38.TabIndex = 38
        Me.Panel8.Controls.Add(Me.TextBox39)
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(3, 414)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(68, 19)
        Me.TextBox39.TabIndex = 39
        Me.Panel8.Controls.Add(Me.TextBox40)
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(3, 390)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(68, 19)
        Me.TextBox40.TabIndex = 40
        Me.Panel8.Controls.Add(Me.TextBox41)
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(3, 366)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(68, 19)
        Me.TextBox41.TabIndex = 41
        Me.Panel10.Controls.Add(Me.TextBox42)
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(3, 438)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(68, 19)
        Me.TextBox42.TabIndex = 42
        Me.Panel10.Controls.Add(Me.TextBox43)
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(3, 414)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(68, 19)
        Me.TextBox43.TabIndex = 43
        Me.Panel10.Controls.Add(Me.TextBox44)
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(3, 390)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(68, 19)
        Me.TextBox44.TabIndex = 44
        Me.Panel10.Controls.Add(Me.TextBox45)
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(3, 366)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(68, 19)
        Me.TextBox45.TabIndex = 45
        Me.Panel24.Controls.Add(Me.TextBox46)
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(3, 486)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(68, 19)
        Me.TextBox46.TabIndex = 46
        Me.Panel24.Controls.Add(Me.TextBox47)
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(3, 462)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(68, 19)
        Me.TextBox47.TabIndex = 47
        Me.Panel8.Controls.Add(Me.TextBox48)
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(3, 486)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(68, 19)
        Me.TextBox48.TabIndex = 48
        Me.Panel8.Controls.Add(Me.TextBox49)
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(3, 462)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(68, 19)
        Me.TextBox49.TabIndex = 49
        Me.Panel10.Controls.Add(Me.TextBox50)
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(3, 78)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(68, 19)
        Me.TextBox50.TabIndex = 50
        Me.Panel10.Controls.Add(Me.TextBox52)
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(3, 342)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(68, 19)
        Me.TextBox52.TabIndex = 51
        Me.Panel10.Controls.Add(Me.TextBox64)
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(219, 318)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(68, 19)
        Me.TextBox64.TabIndex = 52
        Me.Panel24.Controls.Add(Me.TextBox65)
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(3, 222)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(68, 19)
        Me.TextBox65.TabIndex = 53
        Me.Panel10.Controls.Add(Me.TextBox66)
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(219, 294)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(68, 19)
        Me.TextBox66.TabIndex = 54
        Me.Panel10.Controls.Add(Me.TextBox67)
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(147, 294)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(68, 19)
        Me.TextBox67.TabIndex = 55
        Me.Panel4.Controls.Add(Me.TextBox68)
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(75, 222)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(68, 19)
        Me.TextBox68.TabIndex = 56
        Me.Panel8.Controls.Add(Me.TextBox69)
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(3, 510)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(68, 19)
        Me.TextBox69.TabIndex = 57
        Me.Panel10.Controls.Add(Me.TextBox70)
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(219, 246)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(68, 19)
        Me.TextBox70.TabIndex = 58
        Me.Panel10.Controls.Add(Me.TextBox71)
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(147, 246)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(68, 19)
        Me.TextBox71.TabIndex = 59
        Me.Panel24.Controls.Add(Me.TextBox72)
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(3, 510)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(68, 19)
        Me.TextBox72.TabIndex = 60
        Me.Panel10.Controls.Add(Me.TextBox73)
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(147, 222)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(68, 19)
        Me.TextBox73.TabIndex = 61
        Me.Panel10.Controls.Add(Me.TextBox74)
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(219, 198)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(68, 19)
        Me.TextBox74.TabIndex = 62
        Me.Panel4.Controls.Add(Me.TextBox75)
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(3, 510)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(68, 19)
        Me.TextBox75.TabIndex = 63
        Me.TabPage2.Controls.Add(Me.Button4)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "印刷"
        Me.Button4.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Button74)
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(92, 6)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(80, 23)
        Me.Button74.TabIndex = 1
        Me.Button74.Text = "プレビュー"
        Me.Button74.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Button7)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(178, 6)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "コピー"
        Me.Button7.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.TextBox77)
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(6, 35)
        Me.TextBox77.Multiline = True
        Me.TextBox77.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(320, 560)
        Me.TextBox77.TabIndex = 3
        Me.TabPage2.Controls.Add(Me.Button2)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(332, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "印刷"
        Me.Button2.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Button5)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(418, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 23)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "プレビュー"
        Me.Button5.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Button3)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(504, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "コピー"
        Me.Button3.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.TextBox78)
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(332, 35)
        Me.TextBox78.Multiline = True
        Me.TextBox78.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(320, 560)
        Me.TextBox78.TabIndex = 7
        Me.TabPage2.Controls.Add(Me.Button9)
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(658, 6)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "印刷"
        Me.Button9.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Button11)
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(744, 6)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 23)
        Me.Button11.TabIndex = 9
        Me.Button11.Text = "プレビュー"
        Me.Button11.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Button8)
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(830, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 23)
        Me.Button8.TabIndex = 10
        Me.Button8.Text = "コピー"
        Me.Button8.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.TextBox76)
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(658, 35)
        Me.TextBox76.Multiline = True
        Me.TextBox76.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(320, 560)
        Me.TextBox76.TabIndex = 11
        Me.TabPage2.Controls.Add(Me.Button1)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 601)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Button10)
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(92, 601)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 23)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "Back　ホームへ"
        Me.Button10.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.TextBox51)
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(980, 6)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(20, 19)
        Me.TextBox51.TabIndex = 14
        Me.TextBox51.Visible = False
        '
        'PrintPreviewDialog4
        '
        Me.PrintPreviewDialog4.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog4.Enabled = True
        Me.PrintPreviewDialog4.Name = "PrintPreviewDialog4"
        Me.PrintPreviewDialog4.Visible = False
        '
        '設計諸元設計
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "設計諸元設計"
        Me.Text = "設計諸元設計"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
