' Holds click handlers on HomeManualForm that each show one help topic about gear tooth surfaces.
' Each topic is a block of Japanese text in Instance.TextBox3 and a matching picture in
' Instance.PictureBox4. Every handler runs the same sequence: reset the text box to one line
' break, append its lines one by one with vbCrLf separators, then load a PNG from a folder under
' the path GetExeAppPath returns and pass it to SetPageImage. The handlers share nothing but those
' two controls, so the button clicked last decides what both panes show. The text is written
' before the image loads, so a missing or unreadable file makes Image.FromFile throw after the
' text has already changed.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    Private Sub ButtonC3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC3.Click
        ' Assigning rather than appending throws away whatever topic was shown before. The appends
        ' that follow build on this single break, so the finished text begins with two line breaks
        ' (this one plus the one before the dashed line) ahead of the banner.
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        ' Each appended string carries its break in front rather than behind. Every piece
        ' therefore starts on a new line, and the text ends with the last piece appended, not with
        ' an extra break. The three lines here are the dashed banner with the topic title between
        ' them.
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　◆　歯面数　"
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf
        ' A sentence that does not fit goes on in the next appended string. That string is
        ' indented with full-width spaces so it lines up under the text after the 【□】 marker. The
        ' wrap points are fixed in the strings and do not follow the box width.
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ここでは歯車の基本要素であり最重要な歯面を視覚的に示し"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　ます．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】各種設定により，多彩な視点から歯面を総合的に表示します．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　－歯面数－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に歯面数の説明図を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つの歯面を単歯面，歯の両歯面を複歯面，すべての歯面を全歯"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　面と呼びます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】単歯面は設計基準点でのかみ合い状況を詳しく見るのに適します．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　複歯面，全歯面等は歯全体を把握するのに適します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】全歯面の場合，計算時間が長くなります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' The folder part starts with a backslash and is joined directly onto the GetExeAppPath
        ' result. The name must match the file on disk exactly, including its full-width
        ' characters and the full-width space.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\歯面　歯面数Ｗ.png"
        ' Image.FromFile throws FileNotFoundException when the file is absent and
        ' OutOfMemoryException when it is not a supported image. Nothing here catches either
        ' exception, so it propagates out of the handler.
        img = Image.FromFile(Filename1)
        ' Only this call touches PictureBox4; the text box and the picture are set independently
        ' of each other.
        SetPageImage(Instance.PictureBox4, img)

    End Sub

    ''' <summary>
    ''' Shows the display-method topic: outline display versus surface display, and the two
    ''' surface-display methods, each with its own pair of surface kinds.
    ''' </summary>
    Private Sub ButtonC4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC4.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　◆　歯面表示方法　"
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－歯面表示方法－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面表示方法は外形表示と面表示に分かれ，面表示は方法１と方法"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　２があります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面は線織面（直線の集合曲面），インボリュートの曲線織面（曲線の"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　集合曲面），つる巻き線の曲線織面（曲線の集合曲面）等で表示できま"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　す．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        ' "変数A" and "変数B" here are labels inside the help text only; the handler reads no variable
        ' to pick between them.
        Instance.TextBox3.Text += vbCrLf + "　　　【□】面表示（方法１）では，変数により面表示の種類は以下のようになります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　        変数A:         線織面"
        Instance.TextBox3.Text += vbCrLf + "　　　        変数B:         インボリュート集合面"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】面表示（方法２）では，変数により面表示の種類は以下のようになります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　        変数A:         線織面"
        Instance.TextBox3.Text += vbCrLf + "　　　        変数B:         つる巻き線の集合面"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' The file name ends in the same full-width Ｗ as the count topic's image. It must match
        ' the disk name exactly, or the load fails after the text has been replaced.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\歯面　歯面表示方法Ｗ.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)

    End Sub

    ''' <summary>
    ''' Shows the rack-envelope topic: how a rack generates the tooth profile from two envelopes and
    ''' one trajectory, followed by a section on undercut.
    ''' </summary>
    Private Sub Button47_Click(sender As System.Object, e As System.EventArgs) Handles Button47.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　◆　ラック歯形包絡軌跡　"
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－ラック歯形包絡－　　"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯車の歯形はラックにより創成されます．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図はラック歯形の移動を歯車１の固定座標系でとらえたものです．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ここで，ラックは歯形を包絡し，包絡線が歯形を形成します．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】これがラックによる創成です．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ラックによる歯形創成時，２つの包絡線と１つの軌跡線が形成され，歯形"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　はその合成曲線となります．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】従って，歯形（ラック包絡線）は右図に示す３つの部分から成ります．"
        Instance.TextBox3.Text += vbCrLf
        ' A second section inside the same text, opened by its own heading with no new banner.
        ' Both sections share the one image loaded at the end.
        Instance.TextBox3.Text += vbCrLf + "　－切りさげ－　　"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】切りさげが発生しない最小の歯数が最小歯数です．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】切りかけはかみあいの原理図や歯形図により把握できます．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】他方，創成ラックの包絡軌跡および包絡線により把握できます．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図は切り下げを示す創成ラックの包絡軌跡および包絡線です．"
        Instance.TextBox3.Text += vbCrLf

        ' This single picture must cover both the envelope and the undercut sections, because the
        ' handler sets only one image.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\ラック歯形包絡軌跡.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)

    End Sub

    ''' <summary>
    ''' Detail page for a single tooth surface. It has no dashed banner, so it reads as a sub-page
    ''' of the count topic shown by ButtonC3.
    ''' </summary>
    Private Sub ButtonC6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC6.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        ' The heading comes straight after the reset break, so this text starts with two breaks
        ' and then the heading. ButtonC7 and ButtonC8 use the same layout for double and all
        ' surfaces.
        Instance.TextBox3.Text += vbCrLf + "　－単歯面－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に単歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ウォームとホイールの歯面はインボリュートヘリコイドです．基準ラックは"
        Instance.TextBox3.Text += vbCrLf + "　　　      平面です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ラック歯形は設計基準面上の歯形です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' The image is chosen only by which button was clicked; no setting or state of the form
        ' changes which file is loaded.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\歯面.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)


    End Sub

    ''' <summary>
    ''' Detail page for the double surface. Its text points the reader to the guide figure on the
    ''' right side of the picture.
    ''' </summary>
    Private Sub ButtonC7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC7.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + "　－複歯面－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に複歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ウォームの線が交差し把握しにくいので，図の見方のガイド（補足図）を図"
        Instance.TextBox3.Text += vbCrLf + "　　　      右側に示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' The guide mentioned in the text has to be part of this one image file, since no second
        ' picture is set.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\ウォーム複歯面.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)


    End Sub

    ''' <summary>
    ''' Detail page for all surfaces, including the root circles and the concave fillet surfaces
    ''' that join neighbouring flanks.
    ''' </summary>
    Private Sub ButtonC8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC8.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + "　－全歯面－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に，全歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ホイールの２つの円は歯底円を表します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】省略しますが，歯底の隣り合う歯面は歯底円筒に接する凹曲面"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　（すみ肉曲面）で結ばれます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】この凹曲面は逃げでかみ合いには関与しません．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' Same load-then-set order as the other handlers. If this file is missing, the
        ' all-surfaces text stays on screen while the picture is not updated.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\歯面例.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)


    End Sub

    ''' <summary>
    ''' Shows the surface-composition topic. It is the longest text, with three sections:
    ''' composition, tooth profiles and tooth trace.
    ''' </summary>
    Private Sub ButtonC9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC9.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　◆　歯面構成　"
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－歯面構成－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図にインボリュートヘリコイド歯面と，歯面基準の基礎円筒と基"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　礎平面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】基礎円筒と基礎平面がころがり接触するとき，基礎平面上の直線"
        Instance.TextBox3.Text += vbCrLf + "　　　      は基礎平面上を移動します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】インボリュートヘリコイドは，この基礎平面上の直線が回転と共に歯"
        Instance.TextBox3.Text += vbCrLf + "　　　     　車の座標空間に対 して相対的に描く曲面です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        ' Each section heading comes after a spacer line and is followed by a bare vbCrLf, the
        ' same spacing used for headings throughout the file.
        Instance.TextBox3.Text += vbCrLf + "　－歯形－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面上には幾つかの歯形があります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つは基礎平面による断面歯形で，直線歯形です．これは歯面母"
        Instance.TextBox3.Text += vbCrLf + "　　　      線でもあります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つは軸直角平面による断面歯形で，インボリュート歯形です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つは歯直角平面による断面歯形で，曲線歯形です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つは軸平面による断面歯形で，曲線歯形です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面上の曲線は広い意味で歯形です．触線もその１つです．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        ' The tooth-trace section continues the same text block. Nothing is cleared between
        ' sections, so all three appear together above one picture.
        Instance.TextBox3.Text += vbCrLf + "　－歯すじ－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ピッチ円筒と歯面の交線が歯すじになります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯すじはピッチ円筒上にツルマキ線を描きます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】これは，ピッチ円筒による歯面の断面歯形で，歯形の一種でもあり"
        Instance.TextBox3.Text += vbCrLf + "　　　      ます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' One image serves all three sections of this topic.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\歯面　インボリュートヘリコイドＷ.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)


    End Sub

    ''' <summary>
    ''' Shows the generatrix topic: the line where the surface meets the base plane, and the surface
    ''' as the ruled surface of that line.
    ''' </summary>
    Private Sub ButtonC10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC10.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　◆　歯面母線　"
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－歯面母線－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に示すように，歯面と基礎平面の交線が歯面母線となります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】インボリュートヘリコイド歯面は歯面母線の線織面です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' Unlike several neighbouring topics, this file name has no full-width space or Ｗ suffix.
        ' Each handler hard-codes its own exact name.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\歯面母線.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)

    End Sub

    ''' <summary>
    ''' Shows the involute-profile topic: the section of the helicoid cut by a plane perpendicular
    ''' to the axis.
    ''' </summary>
    Private Sub ButtonC11_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC11.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　◆　インボリュート歯形　"
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－インボリュート歯形－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に示すように，インボリュートヘリコイドと軸直角平面の交線が"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　インボリュート歯形となります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' The picture matches the single definition in the text; changing either one means keeping
        ' the other in step by hand.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\歯面　インボリュート歯形Ｗ.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)


    End Sub

    ''' <summary>
    ''' Shows the helix topic, including how the helix angle is measured on the pitch cylinder and
    ''' on the base cylinder.
    ''' </summary>
    Private Sub ButtonC12_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC12.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　◆　つる巻き線　"
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－つる巻き線－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に示すように，インボリュートヘリコイドと歯車軸を軸とする円筒"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　の交線はつるまき線（歯すじ）を描きます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ピッチ円筒（ピッチ面）上のつるまき線（歯すじ）方向の接線と歯車軸"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　の角度がピッチ円筒上のねじれ角となります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】基礎円筒上のつるまき線方向の接線と歯車軸の角度が基礎円筒上"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　のねじれ角となります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' Same path pattern as the other topics: a fixed folder under the GetExeAppPath result
        ' plus a hard-coded file name.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\歯面　つる巻き線Ｗ.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)


    End Sub

    ''' <summary>
    ''' Shows the contact-line topic, described as the path of the contact point on the tooth
    ''' surface.
    ''' </summary>
    Private Sub ButtonC13_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC13.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　◆　触線　"
        Instance.TextBox3.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－触線－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に示すように，インボリュートヘリコイド上には触線が描かれま"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　す．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】触線は歯面上の接触点軌跡線です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' The handler ends after SetPageImage and returns nothing; the visible result is only the
        ' two controls it wrote to.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\触線.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)

    End Sub

    ''' <summary>
    ''' Worm case of the left/right hand topic. It has no banner and only one sentence, and
    ''' ButtonC15 repeats it for the wheel.
    ''' </summary>
    Private Sub ButtonC14_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC14.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        ' The wording here and in ButtonC15 differs only in the part name. The heading, sentence
        ' and file name must be changed together if the pair is kept parallel.
        Instance.TextBox3.Text += vbCrLf + "　－左右のねじれと歯面（ウォームの場合）－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に，ウォームの場合の左右ねじれ歯面と左右歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' The worm example image. ButtonC15 loads the matching wheel image from the same folder.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\ウォーム歯面例.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)

    End Sub

    ''' <summary>
    ''' Wheel case of the left/right hand topic, built the same way as the worm case in ButtonC14.
    ''' </summary>
    Private Sub ButtonC15_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC15.Click
        Instance.TextBox3.Text = vbCrLf
        Dim Filename1 As String
        Dim img As System.Drawing.Image

        Instance.TextBox3.Text += vbCrLf + "　－左右のねじれと歯面（ホイールの場合）－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に，ホイールの場合の左右ねじれ歯面と左右歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        ' The last handler in the file. Like every other one, it overwrites both panes, so
        ' clicking it after ButtonC14 fully replaces the worm page.
        Filename1 = GetExeAppPath() & "\System\画像\歯面\ホイール歯面例.png"
        img = Image.FromFile(Filename1)
        SetPageImage(Instance.PictureBox4, img)

    End Sub

End Class
