' Fills two help panes of a gear-analysis manual form when buttons are clicked. Three handlers
' explain slip rate in Instance.TextBox5 with a picture in Instance.PictureBox6, and the ButtonB
' handlers explain curvature in Instance.TextBox1 with a picture in Instance.PictureBox2. Every
' handler takes the same path: it resets its text box to a single line break, appends a heading
' and bullet lines one assignment at a time, then loads a PNG from a fixed folder under
' GetExeAppPath() and hands it to SetPageImage. The handlers share no state other than these
' controls, so no call order is needed, and the button clicked last decides both the text and the
' picture of its pane.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

#Region "すべり率"

    '■すべり率２
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'テキストボックス呼び出し

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　－速度２－"
        ' Appending an empty string after vbCrLf yields a blank line. These empty appends are what
        ' separate one bullet paragraph from the next in the text box.
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & ""
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　【□】右図に会線上でのすべり率２を示します．"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & ""
        ' A bullet that wraps is split across two appends. The next line starts with six
        ' full-width spaces, the same width as the three spaces plus 【□】 on this line, so the
        ' wrapped text lines up under the bullet text rather than under the marker.
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　【□】すべり率は便宜上接触線に垂直な接線方向の直線で表示していま"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　　　　すが，すべり率はスカラー量で方向は持っていません．"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & ""
        ' Each assignment replaces the whole Text with the old value plus one new line, so the
        ' order of these statements is exactly the order of lines on screen.
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　【□】直線の長さはすべり率の大きさを示します．"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & ""

        '画像（すべり率２）
        Dim str11 As String = GetExeAppPath() & "\System\画像\すべり率\すべり率２.png"
        ' Image.FromFile throws FileNotFoundException when the PNG is absent and
        ' OutOfMemoryException when the file is not a valid image. Either one leaves this handler
        ' after TextBox5 has already been rewritten, so the new text can sit beside the previous
        ' picture.
        Dim img8 As Image = Image.FromFile(str11)
        ' Slip-rate pictures go to PictureBox6, paired with TextBox5. The curvature handlers
        ' further down use PictureBox2 with TextBox1 instead, so the two sections never overwrite
        ' each other's pane.
        SetPageImage(Instance.PictureBox6, img8)

    End Sub

    '■ねじれと左右歯面
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'テキストボックス呼び出し

        Instance.TextBox5.Text = vbCrLf

        ' Same layout as the slip rate 2 handler: reset to one CRLF, heading on the third line,
        ' then a single bullet with blank lines around it.
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　－ねじれと左右歯面－"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & ""
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　【□】右図にねじれや左右歯面とすべり率の関係を示します．"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & ""

        '画像（ねじれと左右歯面）
        Dim str11 As String = GetExeAppPath() & "\System\画像\すべり率\ねじれと左右歯面.png"
        ' Only the file name differs between the three slip-rate handlers; all of them read from
        ' the \System\画像\すべり率 folder below the path returned by GetExeAppPath().
        Dim img8 As Image = Image.FromFile(str11)
        ' The newly loaded image is handed to SetPageImage for PictureBox6, replacing the picture
        ' set by whichever slip-rate button was clicked before.
        SetPageImage(Instance.PictureBox6, img8)

    End Sub

    '■転位歯形の場合
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'テキストボックス呼び出し

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　－転位歯形の場合－"
        ' Here the spacer lines hold three full-width spaces instead of an empty string. They
        ' still look blank in the text box, but the line is not empty, unlike the spacers in
        ' Button3 and Button2.
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　"
        ' The help text states that the profile-shift display follows the operating-specification
        ' display setting; this handler only shows that sentence and reads no setting.
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　【□】転位表示タイプは使用諸元系表示に従います．"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合のすべり率の例です．"
        Instance.TextBox5.Text = Instance.TextBox5.Text & vbCrLf & "　　　"

        '画像（転位歯形）
        Dim str11 As String = GetExeAppPath() & "\System\画像\すべり率\転位歯形.png"
        ' A file with this same name also exists under the 曲率 folder used by ButtonB14. Only the
        ' folder part of the path keeps the two pictures apart.
        Dim img8 As Image = Image.FromFile(str11)
        ' After this call the slip-rate section is complete; nothing else in this file touches
        ' TextBox5 or PictureBox6.
        SetPageImage(Instance.PictureBox6, img8)

    End Sub

#End Region


#Region "曲率１＿概要"

    '■概要
    Private Sub ButtonB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB1.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' The curvature overview starts the ButtonB group, all of which write to TextBox1. Each of
        ' them rebuilds the text from scratch, so only the topic clicked last is shown.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－概要－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】ここでは，設計基準点を通る会線上での曲率を扱います．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】会線に平行な接触点軌跡線上での曲率は等価です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】相対曲率は摩耗と関係します．大きいほど摩耗しやすいと言えます．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        ' The rotational-symmetry sentence is repeated word for word in ButtonB5, ButtonB8 and
        ' ButtonB11. Editing it here does not change those copies.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】なお，180度差の２つの方向の曲率は実質的には同じです．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        ' A second section heading follows within the same text box, introducing the two display
        ' types whose sub-headings come next.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        ' Sub-headings use two full-width spaces and corner brackets, one level less indented than
        ' the bullet lines that follow them.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　【標準諸元】"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　【使用諸元】"
        ' Another wrapped bullet: the second half on the next line carries six full-width spaces
        ' so it aligns with the text after 【□】.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（概要）
        Dim str1 As String = GetExeAppPath() & "\System\画像\曲率\概要.png"
        ' Curvature pictures are read from \System\画像\曲率. As with the slip-rate handlers, a
        ' missing or invalid file throws here after TextBox1 has already been filled.
        Dim img1 As Image = Image.FromFile(str1)
        ' The image goes to PictureBox2, the picture pane shared by every ButtonB handler.
        SetPageImage(Instance.PictureBox2, img1)

    End Sub

    '各種選択
    Private Sub ButtonB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB2.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' ButtonB2 documents the selection controls of the curvature view in this order:
        ' curvature, location, display magnification, display count and direction, each under its
        ' own heading.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－曲率選択－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】表示したい曲率を１つ選択します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　（同時解析）"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】会線を表示したい場合はチェックを入れてください．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】選択場所の会線を選択した場合に有効です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－場所選択－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        ' The location bullet wraps onto the next line; the two halves describe the design
        ' reference point choice and the 会線 choice respectively.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】表示したい場所を１つ選択します．設計基準点の場合，設計基準点で"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　の曲率を表示します．会線の場合は，会線上の曲率を表示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－表示倍率設定－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】表示倍率により曲率表示の拡大，縮小が可能です．図の倍率ではあ"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　りません．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－表示数設定－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        ' The help text says the display count setting is shared with the slip display; the
        ' handler itself only shows the sentence and changes no setting.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】すべりの場合と共通です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　"
        ' Per the help text, an entered N gives N+1 displayed items, for example an input of 10
        ' shows 11. No such count is computed in this handler.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】会線上に表示する数です．Ｎ入力の場合はＮ+1が表示数になります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－方向選択－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】方向選択によりその方向または全方向の曲率表示が可能です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"
        ' The spacer lines in this block hold full-width spaces, not empty strings, so they appear
        ' blank without being empty lines.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】分割係数は大きいほど分割が多くなります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"

        '画像（各種選択）
        Dim str2 As String = GetExeAppPath() & "\System\画像\曲率\各種選択.png"
        ' Only the file name differs from the other curvature handlers; the folder is the same for
        ' all of them.
        Dim img2 As Image = Image.FromFile(str2)
        SetPageImage(Instance.PictureBox2, img2)

    End Sub

    '曲率方向
    Private Sub ButtonB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB4.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' ButtonB4 explains how a curvature direction is measured, as a rotation angle from the
        ' tooth-surface generator line, which the later curvature texts refer to as the curvature
        ' direction.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－曲率方向－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　曲率方向を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率方向は，歯面母線方向を基準とし，基準線から回転矢印方向を正"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　とする回転角で表します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】会線上の各点でもこれに準じます．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"

        '画像（曲率方向）
        Dim str3 As String = GetExeAppPath() & "\System\画像\曲率\曲率方向.png"
        ' The picture for this topic is loaded the same way as the others, so a missing 曲率方向.png
        ' throws after the text has been replaced.
        Dim img3 As Image = Image.FromFile(str3)
        SetPageImage(Instance.PictureBox2, img3)

    End Sub

#End Region

#Region "曲率（設計基準点）"

    '解析
    Private Sub ButtonB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB3.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' The heading literal carries a long run of trailing full-width spaces. They widen this
        ' line only and leave the layout of the following lines unchanged.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】ここでは，歯面の形状や幾何学的接触状況を示す値である曲率を可視"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　化して示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率は，設計基準点および設計基準点を通る会線上での曲率を示し"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　ますが，会線に平行な他の会線上でも同じです．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－曲率－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に，設計基準点での曲率の説明図を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"
        ' The explanation is built step by step: first the normal plane, then the profile and
        ' radius on it, then curvature as the reciprocal of that radius.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】歯面接線と歯面法線を含む法平面を考えます．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】次に，法平面上の歯形，曲率半径，曲率を考えます．曲率は曲率半径"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　の逆数です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】相対曲率は歯車１に対する歯車２の相対的な曲率です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　"
        ' The sign rule stated here, with a surface convex outward from the solid side of surface
        ' 1 counted as positive, is the convention the later texts use when they call a line
        ' pointing along the curvature direction positive.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率の符号は，ここでは歯面１の実質側から外側に向かって凸の曲面"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　を正とします．図では，歯面１の曲率が正，歯面２の曲率，相対曲率が"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　負となります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　"
        ' This bullet introduces the term curvature direction, which ButtonB4 and the curvature 1,
        ' curvature 2 and relative-curvature texts all rely on.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】ここで，曲率は歯面接線の方向により異なります．ここでは，この歯面接"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　線の方向を曲率方向と呼びます．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】会線上の各点でもこれに準じます．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"

        '画像（曲率）
        Dim str4 As String = GetExeAppPath() & "\System\画像\曲率\曲率.png"
        ' The image path follows the same pattern as the other ButtonB handlers, with only the
        ' file name changed.
        Dim img4 As Image = Image.FromFile(str4)
        SetPageImage(Instance.PictureBox2, img4)

    End Sub

    '曲率１
    Private Sub ButtonB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB5.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' ButtonB5, ButtonB8 and ButtonB11 produce nearly the same text. They differ in the
        ' heading, in the first bullet and, for ButtonB11, in a closing wear note.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－曲率１－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に設計基準点および会線上での歯面１の曲率１を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        ' The next three bullets explain how the drawn line encodes curvature: it starts at the
        ' contact point, its direction gives the sign and its length gives the magnitude.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率は接触点を始点とし曲率方向または逆方向を向く直線で表します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率は直線が曲率方向を向くとき正，逆方向を向くとき負を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】直線の長さは曲率の大きさを示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（曲率１）
        Dim str5 As String = GetExeAppPath() & "\System\画像\曲率\曲率１.png"
        ' Loads the curvature 1 picture into PictureBox2, replacing whatever topic image was
        ' there.
        Dim img5 As Image = Image.FromFile(str5)
        SetPageImage(Instance.PictureBox2, img5)

    End Sub

    'ねじれと曲率１（ａ）
    Private Sub ButtonB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB6.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' The helix-hand topics come in pairs. Version (ａ) describes the design reference point
        ' and version (ｂ) the 会線, and the paired handlers differ only in that bullet, the heading
        ' and the image file name.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－ねじれと曲率１（ａ）－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　曲率１を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（ねじれと曲率１（ａ））
        Dim str6 As String = GetExeAppPath() & "\System\画像\曲率\ねじれと曲率１（ａ）.png"
        ' File names use full-width letters and brackets, so the literal must match the PNG name
        ' exactly, including ｂ rather than b.
        Dim img6 As Image = Image.FromFile(str6)
        SetPageImage(Instance.PictureBox2, img6)

    End Sub

    'ねじれと曲率１（ｂ）
    Private Sub ButtonB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB7.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' Counterpart of ButtonB6 for the 会線; the wrap point of the bullet moves because the
        ' wording before it is shorter.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－ねじれと曲率１（ｂ）－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での曲率"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　１を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（ねじれと曲率１（ｂ））
        Dim str7 As String = GetExeAppPath() & "\System\画像\曲率\ねじれと曲率１（ｂ）.png"
        ' Same full-width naming as the (ａ) file; only the letter differs.
        Dim img7 As Image = Image.FromFile(str7)
        SetPageImage(Instance.PictureBox2, img7)

    End Sub

    '曲率２
    Private Sub ButtonB8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB8.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' Identical to the ButtonB5 text apart from the heading and the surface and curvature
        ' numbers in the first bullet.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－曲率２－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に設計基準点および会線上での歯面２の曲率２を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率は接触点を始点とし曲率方向または逆方向を向く直線で表します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率は直線が曲率方向を向くとき正，逆方向を向くとき負を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】直線の長さは曲率の大きさを示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（曲率２）
        Dim str8 As String = GetExeAppPath() & "\System\画像\曲率\曲率２.png"
        ' Loads the curvature 2 picture into PictureBox2.
        Dim img8 As Image = Image.FromFile(str8)
        SetPageImage(Instance.PictureBox2, img8)

    End Sub

    'ねじれと曲率２（ａ）
    Private Sub ButtonB9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB9.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' Paired with ButtonB10 in the same (ａ)/(ｂ) way as ButtonB6 and ButtonB7, this time for
        ' curvature 2.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－ねじれと曲率２（ａ）－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　曲率２を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（ねじれと曲率２（ａ））
        Dim str9 As String = GetExeAppPath() & "\System\画像\曲率\ねじれと曲率２（ａ）.png"
        ' The full-width (ａ) in the file name must match the PNG on disk exactly.
        Dim img9 As Image = Image.FromFile(str9)
        SetPageImage(Instance.PictureBox2, img9)

    End Sub

    'ねじれと曲率２（ｂ）
    Private Sub ButtonB10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB10.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' The 会線 counterpart of ButtonB9.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－ねじれと曲率２（ｂ）－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での曲率"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　２を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（ねじれと曲率２（ｂ））
        Dim str10 As String = GetExeAppPath() & "\System\画像\曲率\ねじれと曲率２（ｂ）.png"
        ' Loads the (ｂ) picture for curvature 2.
        Dim img10 As Image = Image.FromFile(str10)
        SetPageImage(Instance.PictureBox2, img10)

    End Sub

    '相対曲率
    Private Sub ButtonB11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB11.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' Same drawn-line explanation as ButtonB5 and ButtonB8, here for the relative curvature of
        ' the two surfaces.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－相対曲率－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に設計基準点および会線上での相対曲率を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率は接触点を始点とし曲率方向または逆方向を向く直線で表します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】曲率は直線が曲率方向を向くとき正，逆方向を向くとき負を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】直線の長さは曲率の大きさを示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        ' This wear note also appears in the ButtonB1 overview text, so a wording change needs to
        ' be made in both places.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】相対曲率は摩耗と関係します．大きいほど摩耗しやすいと言えます．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（相対曲率）
        Dim str11 As String = GetExeAppPath() & "\System\画像\曲率\相対曲率.png"
        ' Loads the relative-curvature picture into PictureBox2.
        Dim img11 As Image = Image.FromFile(str11)
        SetPageImage(Instance.PictureBox2, img11)

    End Sub

    'ねじれと相対曲率（ａ）
    Private Sub ButtonB12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB12.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' Paired with ButtonB13 in the same (ａ)/(ｂ) scheme, for relative curvature.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－ねじれと相対曲率（ａ）－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　相対曲率を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（ねじれと相対曲率（ａ））
        Dim str12 As String = GetExeAppPath() & "\System\画像\曲率\ねじれと相対曲率（ａ）.png"
        ' The file name uses the same full-width (ａ) as the other paired topics.
        Dim img12 As Image = Image.FromFile(str12)
        SetPageImage(Instance.PictureBox2, img12)

    End Sub

    'ねじれと相対曲率（ｂ）
    Private Sub ButtonB13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB13.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' The 会線 counterpart of ButtonB12.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－ねじれと相対曲率（ｂ）－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での相対"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　　　　曲率を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & ""

        '画像（ねじれと相対曲率（ｂ））
        Dim str13 As String = GetExeAppPath() & "\System\画像\曲率\ねじれと相対曲率（ｂ）.png"
        ' Loads the (ｂ) picture for relative curvature.
        Dim img13 As Image = Image.FromFile(str13)
        SetPageImage(Instance.PictureBox2, img13)

    End Sub

    '転位歯形の場合
    Private Sub ButtonB14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB14.Click
        'テキストボックス呼び出し
        Instance.TextBox1.Text = vbCrLf
        ' ButtonB14 mirrors the slip-rate Button4 text, with curvature in place of slip rate, and
        ' writes to TextBox1 instead of TextBox5.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"
        ' As in Button4, the help text ties the profile-shift display to the
        ' operating-specification display setting; nothing here reads that setting.
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】転位表示タイプは使用諸元系表示に従います．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の曲率の例です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text & vbCrLf & "　　　"

        '画像（転位歯形）
        Dim str14 As String = GetExeAppPath() & "\System\画像\曲率\転位歯形.png"
        ' Same file name as the slip-rate Button4 picture, but read from the 曲率 folder, so the two
        ' handlers show different images.
        Dim img14 As Image = Image.FromFile(str14)
        ' Like every other handler in this file, it finishes by passing the freshly loaded image
        ' to SetPageImage, here for PictureBox2.
        SetPageImage(Instance.PictureBox2, img14)

    End Sub

#End Region


End Class
