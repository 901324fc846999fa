Option Strict On
Partial Public Class HomeManualForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every page at once when the form loads. The writes go through Instance, not Me, so
    ''' they reach whichever form Instance refers to. Pages are filled in a fixed order.
    ''' Image.FromFile throws if a picture file is missing, and every page after the failing one is
    ''' then left blank.
    ''' </summary>
    Private Sub ホーム取説Ⅲ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Assigning rather than appending clears any earlier text, and the leading vbCrLf gives a
        ' blank first line. Every later += starts with vbCrLf, so each call adds exactly one line.
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += (vbCrLf & "　－概要－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【★】データ出力により解析の応用範囲が広がります．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】歯面出力データはＣＡＤでの作図，モデリング，解析への応用が期待され")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　ます．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】歯面の外形は外形出力データを，歯面の形状は面出力データを使用くだ")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　さい．")
        Instance.TextBox77.Text += (vbCrLf)
        ' Notes under 注意 use the 【※】 marker. Ordinary items use 【□】 and the page's headline item
        ' uses 【★】, and the other pages use the markers the same way.
        Instance.TextBox77.Text += (vbCrLf & "　－注意－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【※】転位諸元の場合は加工諸元です．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【※】歯面数は単歯面です． ")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【※】歯面の切り下げ，歯底等は適用されません．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【※】表記のない長さの単位はｍｍ，角度の単位は度（°）です．")
        ' A line holding only full-width spaces looks blank, the same as a bare vbCrLf.
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　－表示タイプ選択－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox77.Text += (vbCrLf)
        ' Sub-headings such as 【標準諸元】 are indented by two full-width spaces, one fewer than the
        ' items, so they stand out from the item lines beneath them.
        Instance.TextBox77.Text += (vbCrLf & "　　【標準諸元】")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　【使用諸元】")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　計諸元です．")
        Instance.TextBox77.Text += (vbCrLf)
        ' The path is built by appending to GetExeAppPath(). The literal starts with a backslash,
        ' so the System\画像 folder tree must sit directly under the returned folder. Image.FromFile
        ' keeps the file open while the Image is in use, so the png cannot be replaced while a
        ' page shows it.
        Dim Path1 = GetExeAppPath() + "\System\画像\データ出力\概要.png"
        ' Load assigns the Image property directly. The page buttons in this form instead pass
        ' their image to SetPicture, so anything SetPicture does beyond setting the picture does
        ' not happen for the pictures loaded here.
        Dim bmp1 As Image = Image.FromFile(Path1)
        Instance.PictureBox1.Image = bmp1
        ' TextBox1 holds the image-conversion page and pairs with PictureBox2, not PictureBox1.
        ' Text and picture numbers are offset on several pages: 77 with 1, 1 with 2, 7 with 8, 2
        ' with 3, 3 with 4, 4 with 5 and 5 with 6. Check the pairing when adding or moving a page.
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += (vbCrLf & "　－概要－")
        Instance.TextBox1.Text += (vbCrLf)
        Instance.TextBox1.Text += (vbCrLf & "　　　【★】出力に時間がかかったデータでも短時間に画像変換し表示します．")
        Instance.TextBox1.Text += (vbCrLf)
        Instance.TextBox1.Text += (vbCrLf & "　－注意－")
        Instance.TextBox1.Text += (vbCrLf)
        Instance.TextBox1.Text += (vbCrLf & "　　　【※】設計基準点，基準座標系は現在の設定値に従います．")
        Instance.TextBox1.Text += (vbCrLf)
        Instance.TextBox1.Text += (vbCrLf & "　　　【※】従って，入力した歯面の出力時の設計基準点，基準座標系とは必")
        Instance.TextBox1.Text += (vbCrLf & "　　　　　　ずしも一致しません．")
        Instance.TextBox1.Text += (vbCrLf)
        Instance.TextBox1.Text += (vbCrLf & "　　　【※】転位諸元の場合は加工諸元です．")
        Instance.TextBox1.Text += (vbCrLf)
        Instance.TextBox1.Text += (vbCrLf & "　－表示タイプ選択－")
        Instance.TextBox1.Text += (vbCrLf)
        ' This page says the display type choice has no effect. The TextBox77 overview, by
        ' contrast, lists 標準諸元 and 使用諸元 as selectable types.
        Instance.TextBox1.Text += (vbCrLf & "　　　【□】表示タイプ選択は無効です．")
        Instance.TextBox1.Text += (vbCrLf)
        ' The image conversion page takes its picture from the データ入力 folder, not from a folder
        ' named after conversion.
        Dim Path2 = GetExeAppPath() + "\System\画像\データ入力\概要.png"
        Dim bmp2 As Image = Image.FromFile(Path2)
        Instance.PictureBox2.Image = bmp2
        ' TextBox7 holds the DXF conversion overview. Its three 注意 lines are the same as
        ' TextBox1's, so a change to one of those notes usually belongs in both blocks.
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text += (vbCrLf & "　－概要－")
        Instance.TextBox7.Text += (vbCrLf)
        Instance.TextBox7.Text += (vbCrLf & "　　　【★】出力データをＤＸＦデータに変換します．")
        Instance.TextBox7.Text += (vbCrLf)
        Instance.TextBox7.Text += (vbCrLf & "　－注意－")
        Instance.TextBox7.Text += (vbCrLf)
        Instance.TextBox7.Text += (vbCrLf & "　　　【※】設計基準点，基準座標系は現在の設定値に従います．")
        Instance.TextBox7.Text += (vbCrLf)
        Instance.TextBox7.Text += (vbCrLf & "　　　【※】従って，入力した歯面の出力時の設計基準点，基準座標系とは必")
        Instance.TextBox7.Text += (vbCrLf & "　　　　　　ずしも一致しません．")
        Instance.TextBox7.Text += (vbCrLf)
        Instance.TextBox7.Text += (vbCrLf & "　　　【※】転位諸元の場合は加工諸元です．")
        Instance.TextBox7.Text += (vbCrLf)
        Instance.TextBox7.Text += (vbCrLf & "　－表示タイプ選択－")
        Instance.TextBox7.Text += (vbCrLf)
        Instance.TextBox7.Text += (vbCrLf & "　　　【□】表示タイプ選択は無効です．")
        Instance.TextBox7.Text += (vbCrLf)
        ' Path8 feeds PictureBox8, matching TextBox7 above. The DXF conversion images are under
        ' データ変換.
        Dim Path8 = GetExeAppPath() + "\System\画像\データ変換\概要.png"
        Dim bmp8 As Image = Image.FromFile(Path8)
        Instance.PictureBox8.Image = bmp8
        ' TextBox2 and PictureBox3 form the animation-creation page. Button21, Button12 and
        ' Button10 each start by assigning TextBox2, so this overview text is gone once any of
        ' them has been clicked.
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text += (vbCrLf & "　－概要－")
        Instance.TextBox2.Text += (vbCrLf)
        Instance.TextBox2.Text += (vbCrLf & "　　　【★】かみあい動画により接触状況を把握することができます．　　　　")
        Instance.TextBox2.Text += (vbCrLf)
        Instance.TextBox2.Text += (vbCrLf & "　　　【□】ここでは，かみあい動画のコマを制作します．")
        Instance.TextBox2.Text += (vbCrLf)
        Instance.TextBox2.Text += (vbCrLf & "　　　【※】制作には時間がかかります． ")
        Instance.TextBox2.Text += (vbCrLf)
        ' The advice to set the division-count magnification to 1 or less is fixed text. It is not
        ' tied to any value read or checked in this form.
        Instance.TextBox2.Text += (vbCrLf & "　　　【※】時間を短縮する場合は，表示設定で変数分割数の倍率を１以下 ")
        Instance.TextBox2.Text += (vbCrLf & "　　　　　　　に設定してください．")
        Instance.TextBox2.Text += (vbCrLf)
        Instance.TextBox2.Text += (vbCrLf & "　　　【※】但し，精度は下がります． ")
        Instance.TextBox2.Text += (vbCrLf)
        Instance.TextBox2.Text += (vbCrLf & "　－表示タイプ選択－")
        Instance.TextBox2.Text += (vbCrLf)
        Instance.TextBox2.Text += (vbCrLf & "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox2.Text += (vbCrLf)
        Instance.TextBox2.Text += (vbCrLf & "　　【標準諸元】")
        Instance.TextBox2.Text += (vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox2.Text += (vbCrLf)
        Instance.TextBox2.Text += (vbCrLf & "　　【使用諸元】")
        Instance.TextBox2.Text += (vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox2.Text += (vbCrLf & "　　　　　　計諸元です．")
        Instance.TextBox2.Text += (vbCrLf)
        ' The animation-creation pictures all come from the 動画制作 folder, the same folder that the
        ' Button21, Button12 and Button10 pages load from.
        Dim Path3 = GetExeAppPath() + "\System\画像\動画制作\概要.png"
        Dim bmp3 As Image = Image.FromFile(Path3)
        Instance.PictureBox3.Image = bmp3
        ' This TextBox3 block and its 動画再生\概要.png picture repeat Button4_Click line for line. The
        ' playback overview seen on opening therefore matches the one Button4 brings back, and the
        ' two must be edited together.
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text += (vbCrLf & "　－概要－")
        Instance.TextBox3.Text += (vbCrLf)
        Instance.TextBox3.Text += (vbCrLf & "　　　【★】かみあい動画により接触状況を把握することができます．")
        Instance.TextBox3.Text += (vbCrLf)
        Instance.TextBox3.Text += (vbCrLf & "　　　【□】ここでは，かみあい動画を示します．")
        Instance.TextBox3.Text += (vbCrLf)
        Instance.TextBox3.Text += (vbCrLf & "　　　【□】歯面動画データ選択は動画制作の場合と同じです．")
        Instance.TextBox3.Text += (vbCrLf)
        Instance.TextBox3.Text += (vbCrLf & "　－表示タイプ選択－")
        Instance.TextBox3.Text += (vbCrLf)
        Instance.TextBox3.Text += (vbCrLf & "　　　【□】表示タイプ選択は無効です．")
        Instance.TextBox3.Text += (vbCrLf)
        Dim Path4 = GetExeAppPath() + "\System\画像\動画再生\概要.png"
        Dim bmp4 As Image = Image.FromFile(Path4)
        Instance.PictureBox4.Image = bmp4
        ' This TextBox4 block and its 立体制作\概要.png picture repeat Button9_Click line for line,
        ' including the full-width spacer line after the second item. Keep both in step.
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += (vbCrLf & "　－概要－")
        Instance.TextBox4.Text += (vbCrLf)
        Instance.TextBox4.Text += (vbCrLf & "　　　【★】立体画により接触状況を把握することができます．")
        Instance.TextBox4.Text += (vbCrLf)
        Instance.TextBox4.Text += (vbCrLf & "　　　【□】ここでは，立体画を制作します．")
        Instance.TextBox4.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox4.Text += (vbCrLf & "　－表示タイプ選択－")
        Instance.TextBox4.Text += (vbCrLf)
        Instance.TextBox4.Text += (vbCrLf & "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox4.Text += (vbCrLf)
        Instance.TextBox4.Text += (vbCrLf & "　　【標準諸元】")
        Instance.TextBox4.Text += (vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox4.Text += (vbCrLf)
        Instance.TextBox4.Text += (vbCrLf & "　　【使用諸元】")
        Instance.TextBox4.Text += (vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox4.Text += (vbCrLf & "　　　　　　計諸元です．")
        Instance.TextBox4.Text += (vbCrLf)
        Dim Path5 = GetExeAppPath() + "\System\画像\立体制作\概要.png"
        Dim bmp5 As Image = Image.FromFile(Path5)
        Instance.PictureBox5.Image = bmp5
        ' TextBox5 and PictureBox6 form the 3D playback page. Its picture comes from the 立体再生
        ' folder, which none of the handlers in the other partial file use; those handlers serve
        ' 動画制作, 動画再生 and 立体制作.
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text += (vbCrLf & "　－概要－")
        Instance.TextBox5.Text += (vbCrLf)
        Instance.TextBox5.Text += (vbCrLf & "　　　【★】立体画により解析の接触状況を把握することができます．")
        Instance.TextBox5.Text += (vbCrLf)
        Instance.TextBox5.Text += (vbCrLf & "　　　【□】ここでは，立体画を示します．")
        Instance.TextBox5.Text += (vbCrLf)
        Instance.TextBox5.Text += (vbCrLf & "　　　【□】再生には若干のコツが必要です．")
        Instance.TextBox5.Text += (vbCrLf)
        Instance.TextBox5.Text += (vbCrLf & "　　　【□】歯面立体データ選択は立体制作の場合と同じです．")
        Instance.TextBox5.Text += (vbCrLf)
        Instance.TextBox5.Text += (vbCrLf & "　－表示タイプ選択－")
        Instance.TextBox5.Text += (vbCrLf)
        Instance.TextBox5.Text += (vbCrLf & "　　　【□】表示タイプ選択は無効です．")
        Instance.TextBox5.Text += (vbCrLf)
        Dim Path6 = GetExeAppPath() + "\System\画像\立体再生\概要.png"
        Dim bmp6 As Image = Image.FromFile(Path6)
        Instance.PictureBox6.Image = bmp6
    End Sub

    ''' <summary>
    ''' All eight home buttons share this body: Show, then BringToFront on ホーム.Instance. This help
    ''' form is not closed or hidden, so it stays open behind. Keep the eight handlers identical, or
    ''' going home will behave differently depending on the page.
    ''' </summary>
    Private Sub ButtonAH_Click(sender As Object, e As EventArgs) Handles ButtonAH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same two calls as ButtonAH. Show on a form that is already visible leaves it visible, and
    ''' BringToFront then raises it in the z-order.
    ''' </summary>
    Private Sub ButtonAH2_Click(sender As Object, e As EventArgs) Handles ButtonAH2.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonBH_Click(sender As Object, e As EventArgs) Handles ButtonBH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Button32 follows the home-button pattern despite its numeric name. It belongs with the eight
    ''' home handlers, not with the page buttons.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonCH_Click(sender As Object, e As EventArgs) Handles ButtonCH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonDH_Click(sender As Object, e As EventArgs) Handles ButtonDH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonEH_Click(sender As Object, e As EventArgs) Handles ButtonEH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' The last of the eight home handlers. Any extra step added to one of them, such as hiding
    ''' this form, has to be added to all eight.
    ''' </summary>
    Private Sub ButtonFH_Click(sender As Object, e As EventArgs) Handles ButtonFH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Restores the overview page. Its text and image repeat the TextBox77 block in the Load
    ''' handler line for line. Change both together, or the overview seen on opening will differ
    ''' from the one this button brings back.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click
        ' Assigning rather than appending discards whatever TextBox77 showed before, whether that
        ' was the operating steps or the analysis page. The overview then starts again from two
        ' empty lines.
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += (vbCrLf & "　－概要－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【★】データ出力により解析の応用範囲が広がります．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】歯面出力データはＣＡＤでの作図，モデリング，解析への応用が期待され")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　ます．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】歯面の外形は外形出力データを，歯面の形状は面出力データを使用くだ")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　さい．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　－注意－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【※】転位諸元の場合は加工諸元です．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【※】歯面数は単歯面です． ")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【※】歯面の切り下げ，歯底等は適用されません．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【※】表記のない長さの単位はｍｍ，角度の単位は度（°）です．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　－表示タイプ選択－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　【標準諸元】")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　【使用諸元】")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　計諸元です．")
        Instance.TextBox77.Text += (vbCrLf)
        Dim Path1 = GetExeAppPath() + "\System\画像\データ出力\概要.png"
        Dim bmp1 As Image = Image.FromFile(Path1)
        ' Unlike Load, which assigns PictureBox1.Image directly, this handler passes the image to
        ' SetPicture, as every page button in this form does.
        SetPicture(Instance.PictureBox1, bmp1)
    End Sub

    ''' <summary>
    ''' Shows steps ① to ④ with the detailed settings image. Each page button replaces both
    ''' TextBox77 and PictureBox1, so the text and the picture always change as a pair.
    ''' </summary>
    Private Sub ButtonA2_Click(sender As Object, e As EventArgs) Handles ButtonA2.Click
        ' Steps ① to ④ are on this page and ⑤ to ⑦ are on Button8's page. Inserting or renumbering
        ' a step means editing both handlers.
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += (vbCrLf & "　－操作手順①－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲのデータ出力を選択します．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　－操作手順②－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　－操作手順③－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】詳細設定画面に従って各種設定します．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　－操作手順④－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        ' The file name 詳細設定.png is also used by the 動画再生 and 立体制作 pages, each in its own folder.
        ' Only the folder part of the path keeps these pictures apart.
        Dim Path1 = GetExeAppPath() + "\System\画像\データ出力\詳細設定.png"
        Dim bmp1 As Image = Image.FromFile(Path1)
        SetPicture(Instance.PictureBox1, bmp1)
    End Sub

    ''' <summary>
    ''' Continues with steps ⑤ to ⑦ after ButtonA2, despite the button's number. This page uses the
    ''' 出力 image.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' As on every page, the first assignment wipes the previous page, so steps ⑤ to ⑦ never
        ' appear on screen together with ① to ④.
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += (vbCrLf & "　－操作手順⑤－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】解析ＧＯのボタンを押します．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】エクスプローラーの画面が表示されます．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　－操作手順⑥－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】出力するファイルを記入または選択し，保存をクリックします．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        ' 右図下 points to the lower part of the 出力.png picture loaded at the end of this handler. If
        ' that image is redrawn, this sentence must still match it.
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】選択の場合は右図下の画面が表れます．はいを押してください．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　－操作手順⑦－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】歯面のデータがファイルに上書きされます．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】同時に，歯面が画面に表示されます．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        ' The page says the tip clearance part is drawn but not written to the file. This is fixed
        ' text describing the output feature and is not checked against it here.
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】歯面には，歯面の頂げき部も表示されますがデータとして出力は")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　　されません．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Dim Path1 = GetExeAppPath() + "\System\画像\データ出力\出力.png"
        Dim bmp1 As Image = Image.FromFile(Path1)
        SetPicture(Instance.PictureBox1, bmp1)
    End Sub

    ''' <summary>
    ''' Analysis page for data output. Like the other pages, it replaces both TextBox77 and
    ''' PictureBox1, and it loads the データ出力.png picture.
    ''' </summary>
    Private Sub ButtonA3_Click(sender As Object, e As EventArgs) Handles ButtonA3.Click
        Instance.TextBox77.Text = vbCrLf
        ' The four runs of ten full-width spaces add 40 spaces after the heading, on this line
        ' only.
        Instance.TextBox77.Text += (vbCrLf & "　－解析－" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】ここでは，歯面データを出力します．")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　－データ出力－")
        Instance.TextBox77.Text += (vbCrLf)
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】解析ボタンをクリックすると，歯面が画面に表示されます．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】同時に，この表示された内容のデータが出力されます．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】すなわち，歯面１，歯面２の数値データを出力します．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        ' 右図 refers to データ出力.png, the picture that is set on PictureBox1 at the end of this
        ' handler, so this text and that image go together.
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】歯面データは右図に示すように歯面を静止座標で表したものです．")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　")
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】データはテキストファイルに出力されます．")
        Instance.TextBox77.Text += (vbCrLf)
        ' This text tells users that each output line holds 50 comma-separated values. It must
        ' stay in step with what the output feature actually writes.
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】テキストファイルのデータは1行が「，」により５０に区切られて保存され")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　ます．")
        Instance.TextBox77.Text += (vbCrLf)
        ' The statement that the data count can be changed, and that too many points make output
        ' impossible, is only text. No count is computed or limited in this form.
        Instance.TextBox77.Text += (vbCrLf & "　　　【□】歯面のデータ数は表示設定で増減可能です． 但し，多いと計算時間が")
        Instance.TextBox77.Text += (vbCrLf & "　　　　　　かかり，多すぎると出力不可となります．")
        Instance.TextBox77.Text += (vbCrLf)
        Dim Path1 = GetExeAppPath() + "\System\画像\データ出力\データ出力.png"
        Dim bmp1 As Image = Image.FromFile(Path1)
        SetPicture(Instance.PictureBox1, bmp1)
    End Sub

End Class
