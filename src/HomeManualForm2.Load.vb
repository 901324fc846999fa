' Fills the help pages of HomeManualForm2 from ホーム取説Ⅱ_Load, which has an EventHandler signature
' but never reads sender or e. It first blanks tab captions and hides or shows panels according to
' radio buttons read directly from MDIParent1. It then fills multiline text boxes with Japanese
' help text on gear analyses (velocity, slip ratio, curvature, tooth contact, undercut, edge
' contact with crowning, profile modification) and loads an overview picture for each from folders
' beneath GetExeAppPath(). Every control is reached through Instance rather than Me, so the
' changes land on whatever form object Instance returns. Under some radio-button combinations
' TextBox4 or TextBox6 is written twice, and the later assignment wins, so the order of the blocks
' decides what the user sees.
Partial Public Class HomeManualForm2
    Inherits Form

    ''' <summary>
    ''' The steps run in a fixed order. The RadioButton8 and RadioButton7 blocks reshape the tabs
    ''' and panels first. Six text boxes and six picture boxes are then filled unconditionally.
    ''' Finally RadioButton8, RadioButton2 and the RadioButton21/RadioButton3 pair may write
    ''' TextBox4 and TextBox6. There is no Try block, so if any image load throws, every step after
    ''' it is skipped and later boxes keep their previous text.
    ''' </summary>
    Private Sub ホーム取説Ⅱ_Load(sender As Object, e As EventArgs)

        ' When RadioButton8 on MDIParent1 is checked, most tab captions are emptied and their
        ' content panels are switched off, and Panel51 is the one panel this block turns on.
        ' MDIParent1's radio buttons must already be set before this runs, because their state is
        ' read only once, here.
        If MDIParent1.RadioButton8.Checked = True Then
            ' Setting Text to an empty string only clears the tab header caption; it does not
            ' remove the TabPage from its TabControl.
            Instance.TabPage1.Text = ""
            Instance.TabPage6.Text = ""
            Instance.TabPage2.Text = ""
            Instance.TabPage3.Text = ""
            Instance.TabPage4.Text = ""
            Instance.TabPage7.Text = ""

            ' This block clears TabPage7 and TabPage8 but not TabPage5, while the RadioButton7
            ' block below clears TabPage5 but not TabPage7 or TabPage8, so the two modes blank
            ' different sets of tabs.
            Instance.TabPage8.Text = ""
            ' Both Enabled and Visible are turned off, so a panel that other code later makes
            ' visible again still ignores input until it is re-enabled too.
            Instance.Panel5.Enabled = False
            Instance.Panel32.Enabled = False
            Instance.Panel1.Enabled = False
            Instance.Panel8.Enabled = False
            Instance.Panel11.Enabled = False
            Instance.Panel42.Enabled = False
            Instance.Panel58.Enabled = False

            ' Visibility is set separately from Enabled; hiding a panel also hides all of its
            ' child controls.
            Instance.Panel5.Visible = False
            Instance.Panel32.Visible = False
            Instance.Panel1.Visible = False
            Instance.Panel8.Visible = False
            Instance.Panel11.Visible = False
            Instance.Panel42.Visible = False
            Instance.Panel58.Visible = False

            ' Panel51 is switched on in both properties, mirroring the panels hidden above;
            ' nothing in this method turns it off again.
            Instance.Panel51.Enabled = True
            Instance.Panel51.Visible = True
        End If

        ' This is an independent If, not an ElseIf. If RadioButton8 and RadioButton7 were both
        ' checked, both blocks would run, their effects would add up, and Panel51 and Panel61
        ' would both be shown.
        If MDIParent1.RadioButton7.Checked = True Then
            Instance.TabPage1.Text = ""
            Instance.TabPage6.Text = ""
            Instance.TabPage2.Text = ""
            Instance.TabPage3.Text = ""
            Instance.TabPage4.Text = ""
            Instance.TabPage5.Text = ""
            ' The pattern matches the RadioButton8 block, but the panel set is Panel5, Panel32,
            ' Panel1, Panel8, Panel11 and Panel22; this block does not touch Panel42 or Panel58.
            Instance.Panel5.Enabled = False
            Instance.Panel32.Enabled = False
            Instance.Panel1.Enabled = False
            Instance.Panel8.Enabled = False
            Instance.Panel11.Enabled = False
            Instance.Panel22.Enabled = False
            Instance.Panel5.Visible = False
            Instance.Panel32.Visible = False
            Instance.Panel1.Visible = False
            Instance.Panel8.Visible = False
            Instance.Panel11.Visible = False
            Instance.Panel22.Visible = False
            ' Panel61 is the one panel this mode switches on.
            Instance.Panel61.Enabled = True
            Instance.Panel61.Visible = True
        End If

        ' TextBox77 gets the velocity page, covering speeds on the line through the design
        ' reference point, sliding, and relative velocity. The first assignment resets Text to a
        ' single CRLF, which discards any earlier content. Every later line is appended with a
        ' leading CRLF, so the box starts with a blank line and each standalone += vbCr + vbLf
        ' inserts an empty line between items.
        Instance.TextBox77.Text = vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　－概要－"
        Instance.TextBox77.Text += vbCr + vbLf
        ' Each item starts with full-width spaces and a 【□】 marker. Keep new items in the same
        ' form so that they line up with their neighbours.
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】ここでは，設計基準点を通る会線上の速度を扱います．"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】会線に平行な接触点軌跡線上の速度は等価です．"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】すべりは摩耗因子の１つになります．"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】すべりは歯車速度１と２の相対速度により発生します．"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】歯車速度１，２は歯車軸のまわりの回転速度です．"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】相対速度は歯車１と２の相対速度で瞬間軸のまわりの回転運動になり"
        ' A sentence too long for one line is broken by hand: the continuation line is indented
        ' with full-width spaces so that it sits under the text after the 【□】 marker.
        Instance.TextBox77.Text += vbCr + vbLf + "　　　　　　ます．"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】接触点でのこの相対速度の方向は歯面接線方向であり，すべり方向，"
        Instance.TextBox77.Text += vbCr + vbLf + "　　　　　　摩耗方向となります．"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　－表示タイプ選択－"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox77.Text += vbCr + vbLf
        ' The 標準諸元 and 使用諸元 entries describe the two display types offered on this page. The same
        ' two-entry block is repeated in TextBox5, TextBox1 and TextBox2, so a wording change must
        ' be made in every copy.
        Instance.TextBox77.Text += vbCr + vbLf + "　　【標準諸元】"
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox77.Text += vbCr + vbLf
        Instance.TextBox77.Text += vbCr + vbLf + "　　【使用諸元】"
        Instance.TextBox77.Text += vbCr + vbLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox77.Text += vbCr + vbLf + "　　　　　　計諸元です．"
        Instance.TextBox77.Text += vbCr + vbLf

        Dim s As String
        ' The relative part begins with a backslash and is concatenated directly, so the picture
        ' is read from the System\画像\速度 folder beneath whatever GetExeAppPath returns.
        s = GetExeAppPath() + "\System\画像\速度\概要.png"
        Dim tempImage As System.Drawing.Image
        ' Image.FromFile throws FileNotFoundException when the file is missing and
        ' OutOfMemoryException when the file is not a valid image. GDI+ also keeps the file open
        ' for as long as the returned Image is alive.
        tempImage = Image.FromFile(s)
        Instance.PictureBox1.Image = tempImage

        ' TextBox5 gets the slip-ratio page in the same format: a leading blank line, the 概要
        ' section, then the display-type choice.
        Instance.TextBox5.Text = vbCr + vbLf
        Instance.TextBox5.Text += vbCr + vbLf + "　－概要－"
        Instance.TextBox5.Text += vbCr + vbLf
        Instance.TextBox5.Text += vbCr + vbLf + "　　　【□】ここでは，設計基準点を通る会線上のすべり率を扱います．"
        Instance.TextBox5.Text += vbCr + vbLf
        Instance.TextBox5.Text += vbCr + vbLf + "　　　【□】すべり率は摩耗因子の１つになります．"
        Instance.TextBox5.Text += vbCr + vbLf
        Instance.TextBox5.Text += vbCr + vbLf + "　－表示タイプ選択－"
        Instance.TextBox5.Text += vbCr + vbLf
        Instance.TextBox5.Text += vbCr + vbLf + "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox5.Text += vbCr + vbLf
        Instance.TextBox5.Text += vbCr + vbLf + "　　【標準諸元】"
        Instance.TextBox5.Text += vbCr + vbLf + "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox5.Text += vbCr + vbLf
        Instance.TextBox5.Text += vbCr + vbLf + "　　【使用諸元】"
        Instance.TextBox5.Text += vbCr + vbLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox5.Text += vbCr + vbLf + "　　　　　　計諸元です．"
        Instance.TextBox5.Text += vbCr + vbLf

        Dim w As String
        ' Each page has its own folder under System\画像 containing a file named 概要.png. Only the
        ' folder name differs among the six unconditional loads.
        w = GetExeAppPath() + "\System\画像\すべり率\概要.png"
        Dim tempImagew As System.Drawing.Image
        tempImagew = Image.FromFile(w)
        Instance.PictureBox6.Image = tempImagew

        ' TextBox1 holds the curvature page. Its extra items note that the all-direction display
        ' is rotationally symmetric and that two directions 180 degrees apart give the same
        ' curvature.
        Instance.TextBox1.Text = vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　－概要－"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　　　【□】ここでは，設計基準点を通る会線上での曲率を扱います．"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　　　【□】会線に平行な接触点軌跡線上での曲率は等価です．"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　　　【□】相対曲率は摩耗と関係します．大きいほど摩耗しやすいと言えます．"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　　　【□】なお，180度差の２つの方向の曲率は実質的には同じです．"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　－表示タイプ選択－"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　　【標準諸元】"
        Instance.TextBox1.Text += vbCr + vbLf + "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox1.Text += vbCr + vbLf
        Instance.TextBox1.Text += vbCr + vbLf + "　　【使用諸元】"
        Instance.TextBox1.Text += vbCr + vbLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox1.Text += vbCr + vbLf + "　　　　　　計諸元です．"
        Instance.TextBox1.Text += vbCr + vbLf

        Dim x As String
        x = GetExeAppPath() + "\System\画像\曲率\概要.png"
        Dim tempImagex As System.Drawing.Image
        tempImagex = Image.FromFile(x)
        Instance.PictureBox2.Image = tempImagex


        ' TextBox2 holds the tooth-contact page, which covers line contact, near-line point
        ' contact under crowning, and the band-shaped contact area along the contact line.
        Instance.TextBox2.Text = vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　－概要－"
        Instance.TextBox2.Text += vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】ここでは，設計基準点および同点を通る触線上での歯あたりを"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　　　　扱います．"
        Instance.TextBox2.Text += vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】触線に平行な歯面上の接触点軌跡線上の歯あたりは等価です．"
        Instance.TextBox2.Text += vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】歯あたりはかみあい，摩耗等に関係します．"
        ' On this and several later lines the spacer is a CRLF followed by full-width spaces
        ' rather than a bare CRLF, so the line looks empty but is not zero-length.
        Instance.TextBox2.Text += vbCr + vbLf + "　　　　　　"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】接触点での歯あたりの広がりは，大きいほど応力が小さくなると"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　　　　考えられます．"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　　　　"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】線接触の歯あたり領域そのものは歯面全体となります．"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　　　　"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】クラウニングが施されている場合は線接触に近い点接触となりま"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　　　　す．"
        Instance.TextBox2.Text += vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】点接触の場合，歯あたり領域そのものは歯面上の触線に沿って"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　　　　帯状に現れます．"
        Instance.TextBox2.Text += vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　－表示タイプ選択－"
        Instance.TextBox2.Text += vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox2.Text += vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　　【標準諸元】"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox2.Text += vbCr + vbLf
        Instance.TextBox2.Text += vbCr + vbLf + "　　【使用諸元】"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox2.Text += vbCr + vbLf + "　　　　　　計諸元です．"
        Instance.TextBox2.Text += vbCr + vbLf

        Dim y As String
        y = GetExeAppPath() + "\System\画像\歯あたり\概要.png"
        Dim tempImagey As System.Drawing.Image
        tempImagey = Image.FromFile(y)
        Instance.PictureBox3.Image = tempImagey


        ' TextBox3 holds the undercut page. Unlike the others, it separates items with long runs
        ' of full-width spaces and adds a 注意 section warning that the analysis is slow and that
        ' out-of-range variables are not calculated. It also names 加工諸元 as the only display type
        ' and says that type is chosen automatically.
        Instance.TextBox3.Text = vbCr + vbLf
        Instance.TextBox3.Text += vbCr + vbLf + "　－概要－　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【□】歯数が小さいと切り下げが発生します．"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【□】切り下げは歯元がえぐり取られる現象です．"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【□】切り下げが発生する最小歯数は転位，圧力角等の影響を受けます．"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【□】切り下げを防止するには歯数を多くとることが有効です．"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【□】歯数を多くとることができない場合は，転位させることが有効です．"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【□】また，圧力角，ねじれ角等を大きくとることにより切り下げを小さくで"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　きます．"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　－注意－　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' Items in the 注意 section use the 【※】 marker instead of 【□】.
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【※】切り下げ解析は時間がかかります．"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【※】解析の変数が範囲外の部分は計算されません．"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCr + vbLf + "　－表示タイプ選択－"
        Instance.TextBox3.Text += vbCr + vbLf
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【□】表示タイプは加工諸元が自動的に選択されます．"
        Instance.TextBox3.Text += vbCr + vbLf
        Instance.TextBox3.Text += vbCr + vbLf + "　　【加工諸元】"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
        Instance.TextBox3.Text += vbCr + vbLf + "　　　　　　計諸元です．"
        Instance.TextBox3.Text += vbCr + vbLf

        Dim h As String
        h = GetExeAppPath() + "\System\画像\切り下げ\概要.png"
        Dim tempImageh As System.Drawing.Image
        tempImageh = Image.FromFile(h)
        Instance.PictureBox4.Image = tempImageh

        ' TextBox4 first receives the generic edge-contact and crowning page under a dashed banner
        ' heading. The user sees this text only when RadioButton8 is unchecked, because the
        ' RadioButton8 block further down replaces it in that mode.
        Instance.TextBox4.Text = vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　◆　概要　クラウニング　"
        Instance.TextBox4.Text += vbCr + vbLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】歯車は軸角誤差による片当たりがあり，騒音の要因となります．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】この片あたりを防ぐためにクラウニングが施されます．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】クラウニングを設計するには片あたり防止効果の評価が必要とな"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　ります．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】ここでは，シュミレーションにより片あたり防止効果を評価します．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】具体的には，歯面上に触線が表れるかどうかにより判断します．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】軸角誤差とクラウニングがある場合，歯車は厳密には点接触で不"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　等角速度比の食違い軸歯車となります．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】従って，接触点の計算には５次元の評価が必要で膨大な時間を要"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　します．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】接触点の軌跡の計算の場合は６次元となります．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】本ソフトでは１次元の評価で可能な新解法を開発することにより劇的"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　に時間短縮を図ることに成功しています．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】接触点の軌跡の計算の場合は２次元となります．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　－補足－"
        Instance.TextBox4.Text += vbCr + vbLf
        ' The 補足 section here is repeated word for word in the RadioButton8 replacement below, so
        ' edits to it must be made in both places.
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】歯車回転角零，軸角誤差零では，歯面１が設計基準点で接します．"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【★ 】解析図の歯面は歯車回転零で軸角誤差がある場合を表示していま"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　す．従って，歯面１と２は干渉した状態で表示されています．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】実際には，歯車２が一定量回転した位置で接します．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　－表示タイプ選択－"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】表示タイプは使用諸元が自動的に選択されます．"
        Instance.TextBox4.Text += vbCr + vbLf
        Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　計諸元です．"
        Instance.TextBox4.Text += vbCr + vbLf

        Dim z As String
        ' PictureBox5 gets the edge-contact overview picture from the 片あたり folder.
        z = GetExeAppPath() + "\System\画像\片あたり\概要.png"
        Dim tempImagez As System.Drawing.Image
        tempImagez = Image.FromFile(z)
        Instance.PictureBox5.Image = tempImagez


        ' This second RadioButton8 check must stay after the unconditional TextBox4 fill, because
        ' it overwrites TextBox4 entirely by starting again from a single CRLF. If it were moved
        ' above that fill, the generic text would replace the mode-specific text.
        If MDIParent1.RadioButton8.Checked = True Then
            ' The replacement uses a 【概要】 heading with 背景 and 本ソフト subsections instead of the
            ' dashed banner. It repeats most items with small wording changes and leaves out the
            ' closing display-type section.
            Instance.TextBox4.Text = vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　【概要】"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Instance.TextBox4.Text += vbCr + vbLf + "　－背景－"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】歯車は軸角誤差による片当たりがあり，騒音の要因となります．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】この片あたりを防ぐためにクラウニングが施されます．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】クラウニングを設計するには片あたり防止効果の評価が必要とな"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　ります．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　－本ソフト－"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

            ' This item adds 本ソフトでは to the generic sentence, and the next item adds a
            ' parenthetical gloss of 触線; otherwise the wording follows the earlier TextBox4 text.
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】本ソフトでは，シュミレーションにより片あたり防止効果を評価します．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】具体的には，歯面上に触線（接触点の軌跡）が表れるかどうかによ"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　り判断します．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】軸角誤差とクラウニングがある場合，歯車は厳密には点接触で不"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　等角速度比の食違い軸歯車となります．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】従って，接触点の計算には５次元の数値計算による評価が必要で"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　膨大な時間を要します．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】接触点の軌跡の計算の場合は６次元となります．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】本ソフトでは１次元の評価で可能な新解法を開発することにより劇的"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　に時間短縮を図ることに成功しています．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】接触点の軌跡の計算の場合は２次元となります．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　－補足－"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】歯車回転角零，軸角誤差零では，歯面１が設計基準点で接します．"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【★ 】解析図の歯面は歯車回転零で軸角誤差がある場合を表示していま"
            Instance.TextBox4.Text += vbCr + vbLf + "　　　　　　　す．従って，歯面１と２は干渉した状態で表示されています．"
            Instance.TextBox4.Text += vbCr + vbLf
            Instance.TextBox4.Text += vbCr + vbLf + "　　　【□】実際には，歯車２が一定量回転した位置で接します．"
            Instance.TextBox4.Text += vbCr + vbLf

            Dim a As String
            ' The path is identical to the one loaded into PictureBox5 earlier, so the picture
            ' content stays the same. The Image object from this second Image.FromFile call takes
            ' the place of the earlier one in the PictureBox.
            a = GetExeAppPath() + "\System\画像\片あたり\概要.png"
            Dim tempImagea As System.Drawing.Image
            tempImagea = Image.FromFile(a)
            Instance.PictureBox5.Image = tempImagea

        End If

        ' TextBox6 and PictureBox7 are written only inside conditional blocks. If neither
        ' RadioButton2 nor the RadioButton21/RadioButton3 pair is checked, both keep whatever they
        ' held before this method ran.
        If MDIParent1.RadioButton2.Checked = True Then
            ' The profile-modification page uses the same dashed banner heading as the generic
            ' crowning page and ends with a 使用諸元 display-type section.
            Instance.TextBox6.Text = vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + " -----------------------------------------"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　◆　概要　歯形修正　"
            Instance.TextBox6.Text += vbCr + vbLf + " -----------------------------------------"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　　　"
            Instance.TextBox6.Text += vbCr + vbLf + "　－本解析－"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】低騒音歯形の設計と効果確認，副作用確認が可能です．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　－騒音発生メカニズムと歯形修正－"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】筆者は，前後の歯形のピッチ誤差の吸収時に角あたりが発生し，これ"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　により騒音が発生することを発見しました．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】従来より，ピッチ誤差が騒音に影響していることは知られていましたが，"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　発生メカニズムは不明でした．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】筆者はまた，この騒音は特殊な歯形修正により低減できるとの結論を"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　得ました．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】従来より，荷重により歯形が変形して干渉しその衝撃により騒音が発"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　生するとされてきました．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】また，この干渉を逃げ騒音を低減するために歯形修正が加えられる"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　とされてきました．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】なおこの考え方は，剛体の場合や軽荷重の場合のように歯形が変形"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　しないと見なせる場合には適用できません．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】従って，従来の考え方は，筆者の騒音発生メカニズム，特殊歯形修正"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　とは異なります．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　－解析内容－"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】具体的には，歯形や接触点の軌跡を示します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】これは，ピッチ誤差や歯形修正歯形がある場合も有効です．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】また各接触点での，角速度比，すべり率，相対曲率等も示します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】本解析により，騒音発生メカニズム，低騒音化メカニズム等の視覚"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　的把握が可能となります．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　－表示タイプ選択－"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】表示タイプは使用諸元が自動的に選択されます．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　【使用諸元】"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　　計諸元です．"
            Instance.TextBox6.Text += vbCr + vbLf

            Dim b As String
            ' PictureBox7 takes the image from the 歯形修正 folder; the block below loads the same
            ' file.
            b = GetExeAppPath() + "\System\画像\歯形修正\概要.png"
            Dim tempImageb As System.Drawing.Image
            tempImageb = Image.FromFile(b)
            Instance.PictureBox7.Image = tempImageb


        End If

        ' Both RadioButton21 and RadioButton3 must be checked, and AndAlso skips reading
        ' RadioButton3 when RadioButton21 is not. This block comes after the RadioButton2 block,
        ' so when both conditions hold its text overwrites TextBox6 and the RadioButton2 text is
        ' never seen.
        If MDIParent1.RadioButton21.Checked = True AndAlso MDIParent1.RadioButton3.Checked = True Then
            ' This variant presents the software as a low-noise profile design and evaluation tool
            ' for spur gears. It adds a 直線歯形修正 section on conventional straight-line modification
            ' and ends with items on the modified tooth surface and over-correction side effects,
            ' with no display-type section.
            Instance.TextBox6.Text = vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　【概要】"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　－本ソフト－"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】本ソフトは，平歯車のピッチ誤差により発生する騒音を低減する，業界"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　初の低騒音歯形の設計評価ソフトです．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】低騒音歯形は基本的にインボリュートに特殊円弧歯形修正を加えたも"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　のです．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】設計には，設計・評価の繰り返しによる設計の最適化が必要です．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】歯形修正が補正不足の場合は騒音低減効果が低化し，過補正の場合"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　は副作用が発生します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】また，バランスが良くない場合も，騒音低減効果が低化します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】本ソフトは，多方面から評価できる独自の機能により，低騒音歯形を総"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　合的に評価し，設計の最適化を実現します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　－騒音発生メカニズムと特殊円弧歯形修正－"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】筆者は，前後の歯形のピッチ誤差の吸収時に角あたりが発生し，これ"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　により騒音が発生することを発見しました．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】従来より，ピッチ誤差が騒音に影響していることは知られていましたが，"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　発生メカニズムは不明でした．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【★】筆者はまた，この騒音は特殊な歯形修正により低減できるとの結論を"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　得ました．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　－直線歯形修正－"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】従来より，荷重により歯形が変形して干渉しその衝撃により騒音が発"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　生するとされてきました．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】また，この干渉を逃げ騒音を低減するために直線歯形修正が加えら"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　れる．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】なお，この騒音低減は，剛体の場合や軽荷重の場合のように歯形が"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　変形しない場合には効果がありません．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【■】この直線修正歯形は，ピッチ誤差による騒音の観点から見た場合，"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　歯形修正が無い場合と同様にピッチ誤差による騒音が発生します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　－解析内容－"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】具体的には，前後の歯の歯形や接触点の軌跡を示します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】これは，ピッチ誤差や歯形修正歯形がある場合に対応しています．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】また各接触点での，角速度比，すべり率，相対曲率等を示します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】これらにより，騒音発生メカニズム，低騒音化メカニズム等の視覚"
            Instance.TextBox6.Text += vbCr + vbLf + "　　　　　的把握が可能となります．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】また修正歯面を示します．"
            Instance.TextBox6.Text += vbCr + vbLf
            Instance.TextBox6.Text += vbCr + vbLf + "　　　【□】これにより，過補正による歯面に対する副作用を確認できます．"
            Instance.TextBox6.Text += vbCr + vbLf

            Dim c As String
            ' This is the same 歯形修正 image as in the RadioButton2 block, so only the text tells the
            ' two variants apart.
            c = GetExeAppPath() + "\System\画像\歯形修正\概要.png"
            Dim tempImagec As System.Drawing.Image
            tempImagec = Image.FromFile(c)
            Instance.PictureBox7.Image = tempImagec

        End If

    End Sub


End Class
