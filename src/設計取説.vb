''' <summary>
''' Design manual. 設計基本諸元設計's Help button opens it on TabPage3.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 設計取説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three tab pages each hold one of these text boxes, docked to fill the page, multiline
    ''' and read-only, so the Load handler below is the only place their text is set.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

    'このフォームを表示するプロパティを実装する(シングルトン)
    Private Shared _instance As 設計取説
    ''' <summary>
    ''' Creates and shows the form only when none exists or the last one was disposed; otherwise it
    ''' returns the open form without calling Show or Activate and without changing the selected
    ''' tab.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 設計取説
        Get
            ' Closing a non-modal form disposes it, so IsDisposed catches a form the user already
            ' closed, and a new one is made.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' My.Forms gives its default instance and creates a new one when the previous
                ' default was disposed, so _instance and My.Forms.設計取説 refer to the same object.
                _instance = My.Forms.設計取説
                ' Setting the parent before Show makes the form open from the start as a child
                ' inside MDIParent1's window.
                _instance.MdiParent = MDIParent1
                ' This replaces the designer title on every newly created instance, trailing space
                ' included.
                _instance.Text = "設計取説 "
                ' The first Show raises Load, which fills all three text boxes.
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Load runs once per instance, so the help text is built once and rebuilt only after the form
    ''' was disposed and recreated through Instance.
    ''' </summary>
    Private Sub 設計取説_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each block starts with "=" to replace any earlier text, then appends lines that each
        ' begin with vbCrLf; a bare vbCrLf append therefore gives an empty line, and the text
        ' opens with one blank line.
        TextBox1.Text = vbCrLf
        TextBox1.Text &= vbCrLf & " -----------------------------------------"
        TextBox1.Text &= vbCrLf & "　　　　◆　設計諸元設計（設計諸量）　"
        TextBox1.Text &= vbCrLf & " -----------------------------------------"
        TextBox1.Text &= vbCrLf
        TextBox1.Text &= vbCrLf & "　－概要－"
        TextBox1.Text &= vbCrLf & "　　　【□】設計諸量は基本諸元により定まります．"
        TextBox1.Text &= vbCrLf & "　　　【□】設計諸量は諸元，諸元（設計図関連），その他の諸量です．"
        TextBox1.Text &= vbCrLf & "　　　【★】これらは設計，製作，評価する上で必要なあるいは有効な数値"
        ' Continuation lines are indented with full-width spaces to line up under the text after
        ' the bracketed marker; the line breaks are fixed in the strings, not produced by the
        ' control.
        TextBox1.Text &= vbCrLf & "　　　　　　であり重要です．"
        TextBox1.Text &= vbCrLf & "　　　【□】ホームの「諸量へ」ボタンでこの画面に移動します．"
        TextBox1.Text &= vbCrLf
        TextBox1.Text &= vbCrLf & "　－諸元－"
        TextBox1.Text &= vbCrLf & "　　　【□】諸元は転位等を考慮した諸元です．"
        TextBox1.Text &= vbCrLf & "　　　【□】諸元は下記の種類があります．"
        TextBox1.Text &= vbCrLf & "　　　　　　標準諸元"
        TextBox1.Text &= vbCrLf & "　　　　　　転位諸元"
        TextBox1.Text &= vbCrLf & "　　　　　　　　　　加工諸元"
        TextBox1.Text &= vbCrLf & "　　　　　　　　　　使用諸元"
        TextBox1.Text &= vbCrLf & "　　　【□】標準諸量は転位零，誤差無の場合の設計諸量です．"
        TextBox1.Text &= vbCrLf & "　　　【□】標準諸元は標準諸量の１つです．"
        TextBox1.Text &= vbCrLf & "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
        TextBox1.Text &= vbCrLf & "　　　　　　計諸元です．"
        TextBox1.Text &= vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        TextBox1.Text &= vbCrLf & "　　　　　　計諸元です．"
        TextBox1.Text &= vbCrLf & "　　　【□】諸元タブには，表示設定の諸元（標準諸元，加工諸元，使用諸元）"
        TextBox1.Text &= vbCrLf & "　　　　　　と歯車設定（右ねじれ，左ねじれ，右歯面，左歯面）"
        TextBox1.Text &= vbCrLf & "　　　　　　に応じた値が表示されます．"
        TextBox1.Text &= vbCrLf
        TextBox1.Text &= vbCrLf & "　－印刷－"
        TextBox1.Text &= vbCrLf & "　　　【□】印刷タブに諸元，諸量の一覧が表示されます．"
        TextBox1.Text &= vbCrLf & "　　　【□】印刷，プレビュー，コピー，保存のボタンがあります．"
        TextBox1.Text &= vbCrLf
        TextBox1.Text &= vbCrLf & "　－Back　ホームへ－"
        TextBox1.Text &= vbCrLf & "　　　【□】ボタンを押すとホームへ移動します．"
        TextBox1.Text &= vbCrLf
        TextBox1.Text &= vbCrLf & "　－注意－"
        TextBox1.Text &= vbCrLf & "　　　【※】長さの単位は（mm），角度の単位は（°）です．"
        TextBox1.Text &= vbCrLf & "　　　【※】詳細は諸元取説を参照ください．"
        TextBox1.Text &= vbCrLf

        ' Same pattern as TextBox1, for the second tab page.
        TextBox2.Text = vbCrLf
        TextBox2.Text &= vbCrLf & " -----------------------------------------"
        TextBox2.Text &= vbCrLf & "　　　　◆　概要　各種設計　"
        TextBox2.Text &= vbCrLf & " -----------------------------------------"
        TextBox2.Text &= vbCrLf
        TextBox2.Text &= vbCrLf & "　　　【★】各種設計で扱う設計は主要な設計の１つです．"
        TextBox2.Text &= vbCrLf & "　　　【□】基本諸元設計時の評価の役割も果たします．"
        TextBox2.Text &= vbCrLf & "　　　【□】基本諸元設計の「評価（各種設計へ）」ボタンでこの画面に移動"
        TextBox2.Text &= vbCrLf & "　　　　　　します．"
        TextBox2.Text &= vbCrLf
        TextBox2.Text &= vbCrLf & "　－各種設計－"
        TextBox2.Text &= vbCrLf & "　　　　【かみあい率】"
        TextBox2.Text &= vbCrLf & "　　　　　【□】かみあい率を算出します．"
        TextBox2.Text &= vbCrLf & "　　　　【最小歯数】"
        TextBox2.Text &= vbCrLf & "　　　　　【□】最小歯数を算出します．"
        TextBox2.Text &= vbCrLf & "　　　　　【□】最小歯数は切り下げが生じない最小歯数です．"
        TextBox2.Text &= vbCrLf & "　　　　　【□】従来の最小歯数は１８ですが，厳密には２２です．（標準諸元の場合）"
        TextBox2.Text &= vbCrLf & "　　　　【切り下げ指標】"
        TextBox2.Text &= vbCrLf & "　　　　　【□】切り下げ指標を算出します．"
        TextBox2.Text &= vbCrLf & "　　　　　【□】切り下げ指標＝(切り下げ歯底円半径－歯底円半径)/モジュール"
        TextBox2.Text &= vbCrLf & "　　　　　【□】切り下げ防止の条件は切り下げ指標がマイナスであること．"
        TextBox2.Text &= vbCrLf & "　　　　　【□】「指標零」ボタンで転位係数に指標零の転位係数を代入します．"
        TextBox2.Text &= vbCrLf & "　　　　　【□】「軸間距離一定」ボタンで x1=－x2 とし，誤差零の場合の軸間距"
        TextBox2.Text &= vbCrLf & "　　　　　　　　離を一定とします．"
        TextBox2.Text &= vbCrLf & "　　　　【バックラッシュ】"
        TextBox2.Text &= vbCrLf & "　　　　　【□】バックラッシュを算出します．"
        TextBox2.Text &= vbCrLf & "　　　　【またぎ歯厚】"
        TextBox2.Text &= vbCrLf & "　　　　　【□】またぎ歯厚を算出します．"
        TextBox2.Text &= vbCrLf & "　　　　【オーバーピン(玉)寸法】"
        TextBox2.Text &= vbCrLf & "　　　　　【□】オーバーピン(玉)寸法を算出します．"
        TextBox2.Text &= vbCrLf
        TextBox2.Text &= vbCrLf & "　－Back　ホームへ－"
        TextBox2.Text &= vbCrLf & "　　　【□】ボタンを押すとホームへ移動します．"
        TextBox2.Text &= vbCrLf

        ' Same pattern again, for the third tab page.
        TextBox3.Text = vbCrLf
        TextBox3.Text &= vbCrLf & " -----------------------------------------"
        TextBox3.Text &= vbCrLf & "　　　　◆　基本諸元設計　"
        TextBox3.Text &= vbCrLf & " -----------------------------------------"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　－概要－"
        TextBox3.Text &= vbCrLf & "　　　【□】設計は歯車１を基本に設計します．"
        TextBox3.Text &= vbCrLf & "　　　【□】歯車２の詳細設計は歯車１，２の基本諸元を入れ替えておこなって"
        TextBox3.Text &= vbCrLf & "　　　　　　ください．（「基本諸元１２入れ替え」ボタン）"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　－設計プロセス－"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　　　【□】１．諸元Ⅰの設計"
        TextBox3.Text &= vbCrLf & "　　　　　　　・はすじのねじれ角（設計基準面の傾き）βｐと歯数１を設定します．"
        TextBox3.Text &= vbCrLf & "　　　　　　　・設計基準面は歯直角面です．"
        TextBox3.Text &= vbCrLf & "　　　　　　　・軸角 Σ(ﾟ)，歯直角圧力角 αｎ(ﾟ)"
        ' The ranges in parentheses are display text only; nothing in this form checks input
        ' against them, so they must be edited here by hand if the limits change elsewhere.
        TextBox3.Text &= vbCrLf & "　　　　　　　・はすじのねじれ角 βP(ﾟ)　(0～50)"
        TextBox3.Text &= vbCrLf & "　　　　　　　・歯数１ Z1　(5～200)"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　　　【□】２．諸元Ⅱの設計"
        TextBox3.Text &= vbCrLf & "　　　　　　　・主要４諸元の内２諸元を与え他の諸元を計算します．"
        TextBox3.Text &= vbCrLf & "　　　　　　　・転位零，誤差零の場合です．"
        TextBox3.Text &= vbCrLf & "　　　　　　　①　２諸元の選定と入力"
        TextBox3.Text &= vbCrLf & "　　　　　　　　　軸間距離 ａ(mm)　(1～1000)"
        TextBox3.Text &= vbCrLf & "　　　　　　　　　回転比 ｉ（Ｚ２/Ｚ１）　(0.05～20)"
        TextBox3.Text &= vbCrLf & "　　　　　　　　　設計基準点 ＸP(mm)　(0.1～600) (a×0.1～a×0.6)"
        TextBox3.Text &= vbCrLf & "　　　　　　　　　歯直角モジュール ｍｎ(mm)　(0.001～300)"
        TextBox3.Text &= vbCrLf & "　　　　　　　　　　(a×0.001～a×0.3)(ＸP×0.01～ＸＰ×0.5)"
        ' This restriction is likewise only stated in the text and not enforced by this form.
        TextBox3.Text &= vbCrLf & "　　　　　　　　　※ＸPとｍｎの組合せは不可"
        TextBox3.Text &= vbCrLf & "　　　　　　　②　計算ボタンを押します．"
        TextBox3.Text &= vbCrLf & "　　　　　　　③　必要に応じて微調します．"
        TextBox3.Text &= vbCrLf & "　　　　　　　　　●モジュールの標準化"
        TextBox3.Text &= vbCrLf & "　　　　　　　　　●歯数の整数化　【歯数２ Z2】(5～200)"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　　　【□】3．諸元Ⅲの設計"
        TextBox3.Text &= vbCrLf & "　　　　　　　・歯幅とバックラッシュを設定します．"
        TextBox3.Text &= vbCrLf & "　　　　　　　・歯幅 b1，b2(mm)　(0.01～2000)"
        TextBox3.Text &= vbCrLf & "　　　　　　　・バックラッシュ c01，c02(mm)　(-0.5～0.5)"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　　　【□】４．諸元Ⅳ（転位）の設計"
        TextBox3.Text &= vbCrLf & "　　　　　　　・転位係数を設定します．"
        TextBox3.Text &= vbCrLf & "　　　　　　　・転位係数 x1，x2　(-1～1)"
        TextBox3.Text &= vbCrLf & "　　　　　　　※補助－転位０，※補助－転位係数控と入替"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　　　【□】５．諸元Ⅴ（誤差）の設計"
        TextBox3.Text &= vbCrLf & "　　　　　　　・軸間加工誤差と軸間組立誤差を設定します．"
        TextBox3.Text &= vbCrLf & "　　　　　　　・軸間加工誤差係数 Δx1，Δx2　(-0.3～0.3)"
        TextBox3.Text &= vbCrLf & "　　　　　　　・軸間組立誤差 Δａ1，Δａ2(mm)　(-1～1)"
        TextBox3.Text &= vbCrLf & "　　　　　　　※補助－誤差０，※補助－誤差控と入替"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　　　【□】６．確定"
        TextBox3.Text &= vbCrLf & "　　　　　　　・ＯＫであれば，確定ボタンを押して完了です．（確定(必須)）"
        TextBox3.Text &= vbCrLf & "　　　　　　　・設計が終了したら各種設計で設計評価をします．"
        TextBox3.Text &= vbCrLf & "　　　　　　　　（評価（各種設計へ））"
        TextBox3.Text &= vbCrLf
        TextBox3.Text &= vbCrLf & "　－基本諸元表－"
        TextBox3.Text &= vbCrLf & "　　　【□】基本諸元設計の確定ボタンが押され基本諸元が確定すると表示され"
        TextBox3.Text &= vbCrLf & "　　　　　　ます．"
        TextBox3.Text &= vbCrLf & "　　　【□】プレビュー，印刷，保存，コピーのボタンがあります．"
        TextBox3.Text &= vbCrLf
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "設計諸元設計"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "設計各種"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "設計基本諸元設計"
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.TabIndex = 0
        '
        'TextBox3
        '
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.TabIndex = 0
        '
        '設計取説
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "設計取説"
        Me.Text = "設計取説"
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
