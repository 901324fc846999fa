Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every topic handler follows one order: write the text, then load the matching picture from
    ''' System\画像\歯あたり under the application folder.
    ''' </summary>
    Private Sub ButtonC1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC1.Click

        ' Plain assignment discards the previous topic, and every later line appends with &=.
        ' Turning this line into an append would pile each new topic onto the last one. The
        ' leading vbCrLf leaves a blank first line above the heading.
        Instance.TextBox2.Text = vbCrLf
        ' Each &= reads the control's Text, builds a new string and writes it back, so the box is
        ' reset once for every line of the topic.
        Instance.TextBox2.Text &= vbCrLf & "　－概要－"
        ' A bare vbCrLf appended after a line that already ends without a break leaves one empty
        ' line, because the next statement starts its own text with another vbCrLf; this pattern
        ' spaces every heading from its first bullet.
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここでは，設計基準点および同点を通る触線上での歯あたりを"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　扱います．"
        Instance.TextBox2.Text &= vbCrLf
        ' The claim that contact patterns on contact-point traces parallel to the contact line are
        ' equivalent is why the topics below only show the pattern on the one contact line through
        ' the design reference point.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】触線に平行な歯面上の接触点軌跡線上の歯あたりは等価です．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯あたりはかみあい，摩耗等に関係します．"
        ' Lines made only of full-width spaces look just as empty as bare vbCrLf lines, so both
        ' forms separate paragraphs; they differ only in invisible trailing whitespace inside the
        ' box.
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】接触点での歯あたりの広がりは，大きいほど応力が小さくなると"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　考えられます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】線接触の歯あたり領域そのものは歯面全体となります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】クラウニングが施されている場合は線接触に近い点接触となりま"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】点接触の場合，歯あたり領域そのものは歯面上の触線に沿って"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　帯状に現れます．"

        Instance.TextBox2.Text &= vbCrLf
        ' The page moves from the overview to the display-type section without a new handler, so
        ' this one topic carries two dash-framed headings.
        Instance.TextBox2.Text &= vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】以下の表示タイプが選択可能です．"

        Instance.TextBox2.Text &= vbCrLf
        ' Two display types are listed, each as a bracketed name followed by one bullet; the
        ' ButtonC10 page later tells the user that the profile-shifted display follows the second
        ' type, 使用諸元.
        Instance.TextBox2.Text &= vbCrLf & "　　【標準諸元】"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"

        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　【使用諸元】"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　計諸元です．"

        Instance.TextBox2.Text &= vbCrLf


        ' The literal starts with a backslash, so it relies on GetExeAppPath returning the folder
        ' without a trailing separator. The folder and file names hold Japanese and full-width
        ' characters and must match the files on disk exactly.
        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\概要.png"
        ' Image.FromFile throws FileNotFoundException when the picture is missing and
        ' OutOfMemoryException when the file is not a readable image. Either one leaves the click
        ' handler after the text has already been replaced, so the box shows the new topic while
        ' the previous picture stays on screen.
        Dim bimg1 As Image = Image.FromFile(dpath)
        ' SetPageImage, in the other part of this class, puts the new picture into the box first
        ' and disposes the previous one only afterwards, so the box never shows a disposed image
        ' and the file lock taken by the earlier FromFile call is released on each topic change.
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub
    ''' <summary>
    ''' Shows the settings topic, walking through the four choices in screen order: tooth surface,
    ''' location, clearance and display count, then loads the settings diagram.
    ''' </summary>
    Private Sub ButtonC2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC2.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－歯面選択－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯あたりを表示したい歯面を１つ選択します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        ' The parenthesised subheading sits under the tooth-surface section and is indented one
        ' full-width space deeper than the dash-framed headings, which marks it as a sub-option
        ' rather than a new section.
        Instance.TextBox2.Text &= vbCrLf & "　　（同時解析）"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】表示したい項目にチェックを入れてください．"
        Instance.TextBox2.Text &= vbCrLf
        ' The simultaneous-analysis checkboxes are described as taking effect only when the
        ' contact line is chosen as the location, which ties this paragraph to the location
        ' section that follows.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】選択場所の触線を選択した場合に有効です．"

        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－場所選択－"
        Instance.TextBox2.Text &= vbCrLf
        ' The location choice is one of two: the design reference point gives the pattern at that
        ' single point, while the contact line gives the pattern at each point along the line.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】表示したい場所を１つ選択します．設計基準点の場合，設計基準点での"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　歯あたりを表示します．触線の場合は，触線上の歯あたりを表示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－すきま設定－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯あたりのすきまの値を設定します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－表示数設定－"
        Instance.TextBox2.Text &= vbCrLf
        ' The text tells the user that this count is shared with the sliding display, so changing
        ' it affects both views.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】すべりの場合と共通です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        ' The help states that the displayed count is one more than the entered value: entering 10
        ' gives 11 positions along the contact line.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】触線上に表示する数です．Ｎ入力の場合はＮ+1が表示数になります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        ' This bullet explains the trade-off behind the count above: more divisions bring the
        ' drawn pattern closer to the true swept region, but each extra position adds computing
        ' time.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】実際の歯あたりは分割数無限の場合の軌跡領域ですが，分割数が多す"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ぎると計算に時間がかかりすぎます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"


        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\詳細設定.png"
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)
    End Sub
    ''' <summary>
    ''' Shows the analysis topic, which defines the geometric contact pattern before the per-surface
    ''' topics draw it.
    ''' </summary>
    Private Sub ButtonC3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC3.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここでは，接触状況を示す値である幾何学的歯あたりを可視化して示し"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯あたりは，設計基準点および設計基準点を通る触線上の歯あたりを示"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　しますが，触線に平行な他の触線上でも同じです．"

        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－歯あたり－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に設計基準点での歯あたりの説明図を示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        ' The contact pattern is defined as the region around the design reference point where the
        ' gap between the relative tooth surface and the tangent plane stays below a set value;
        ' that value is the clearance the ButtonC2 topic lets the user enter.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】相対曲率を有する歯面を相対歯面とよびます．設計基準点を中心とする"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　領域で相対歯面と接平面のすきま（歯面１，２のすきま）が一定値以下の"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　領域が接触点での歯あたりとなります．"

        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】触線上の各点でもこれに準じます．"

        Instance.TextBox2.Text &= vbCrLf
        ' The instantaneous pattern sweeps a bar-shaped trace as the gears turn, which is the same
        ' band along the contact line that the overview topic describes.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】この瞬間的歯あたりは歯車回転と共に歯面上に棒状の軌跡を残します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　この軌跡が歯面の歯あたりです．"
        Instance.TextBox2.Text &= vbCrLf

        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\歯あたり.png"
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub
    ''' <summary>
    ''' Shows the contact-pattern topic for tooth surface 1 at the design reference point and along
    ''' its contact line, followed by how the drawing encodes each point's pattern.
    ''' </summary>
    Private Sub ButtonC4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC4.Click
        Instance.TextBox2.Text = vbCrLf
        ' From here the body matches ButtonC7 word for word apart from the surface number, so an
        ' edit to this topic usually belongs in both.
        Instance.TextBox2.Text &= vbCrLf & "　－歯面１歯あたり－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に設計基準点および歯面１の触線上での歯あたり１を示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        ' For line contact the pattern would be an unbounded band along the contact line, so the
        ' drawing cuts it at a fixed length in that direction; parts that fall outside the tooth
        ' surface are declared invalid.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】線接触の場合，接触点での歯あたりは接触線方向の帯となりますが，"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　接触線方向一定値でトリミングしています．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯面から飛び出した部分は無効です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－詳細－"
        Instance.TextBox2.Text &= vbCrLf
        ' The detail section explains the drawing: radial lines start at each point, their
        ' direction is the contact direction and their length the size, capped at a fixed value,
        ' and the curve joining their tips is the contact-pattern curve.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】各点での歯あたりは各点を始点とする放射状直線で表します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】直線方向は歯あたり方向を示します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】直線の長さは歯あたりの大きさを示します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】長さが一定以上の場合は一定値でトリミングします．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯あたり方向は全方向です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】また，放射状直線群の先端を結ぶ曲線で示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】この曲線は各点での歯あたり領域を示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここではこの曲線を歯あたり曲線と呼びます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】クラウニングが施されている場合は線接触に近い点接触となりま"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox2.Text &= vbCrLf
        ' The whole-surface pattern for point contact is the locus at an infinite number of
        ' divisions, so the display count set on the ButtonC2 page only ever gives a sampled
        ' approximation of it.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】点接触の場合，歯面全体の歯あたりは，触線上の分割数が無限の"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　場合で，接触点での歯あたりの触線上軌跡となります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】また，歯面全体の歯あたりの境界線は，歯あたり曲線の触線上軌"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　跡の包絡線で，触線に沿った帯状となります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】線接触の場合は，歯面全体が歯あたり領域となります．"
        Instance.TextBox2.Text &= vbCrLf

        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\歯面１歯あたり.png"
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub
    ''' <summary>
    ''' Shows the helix-hand topic for tooth surface 1 at the design reference point; the text is a
    ''' heading and a single bullet, and the figure carries the left- and right-hand cases.
    ''' </summary>
    Private Sub ButtonC5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC5.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－ねじれと歯面１歯あたり（設計基準点）－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　歯面１歯あたりを示します．"
        Instance.TextBox2.Text &= vbCrLf

        ' The (ｂ) and (ｃ) suffixes use full-width letters. ButtonC5 and ButtonC8 load the (ｂ)
        ' pictures for the design reference point, and ButtonC6 and ButtonC9 load the (ｃ) pictures
        ' for the contact line.
        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\ねじれと歯面１歯あたり（ｂ）.png"
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub
    ''' <summary>
    ''' Same layout as ButtonC5 but for the contact line, so the heading, the bullet wording and the
    ''' picture suffix are the only differences.
    ''' </summary>
    Private Sub ButtonC6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC6.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－ねじれと歯面１歯あたり（触線上）－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の触線上での歯面"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　１歯あたりを示します．"
        Instance.TextBox2.Text &= vbCrLf

        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\ねじれと歯面１歯あたり（ｃ）.png"
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub
    ''' <summary>
    ''' Shows the contact-pattern topic for tooth surface 2 with the same sections as ButtonC4, plus
    ''' one closing bullet that refers the reader back to pattern 1.
    ''' </summary>
    Private Sub ButtonC7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC7.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－歯面２歯あたり－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に設計基準点および歯面２の触線上での歯あたり２を示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】線接触の場合，接触点での歯あたりは接触線方向の帯となりますが，"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　接触線方向一定値でトリミングしています．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯面から飛び出した部分は無効です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－詳細－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】各点での歯あたりは各点を始点とする放射状直線で表します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】直線方向は歯あたり方向を示します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】直線の長さは歯あたりの大きさを示します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】長さが一定以上の場合は一定値でトリミングします．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯あたり方向は全方向です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】また，放射状直線群の先端を結ぶ曲線で示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】この曲線は各点での歯あたり領域を示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここではこの曲線を歯あたり曲線と呼びます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】クラウニングが施されている場合は線接触に近い点接触となりま"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】点接触の場合，歯面全体の歯あたりは，触線上の分割数が無限の"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　場合で，接触点での歯あたりの触線上軌跡となります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】また，歯面全体の歯あたりの境界線は，歯あたり曲線の触線上軌"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　跡の包絡線で，触線に沿った帯状となります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】線接触の場合は，歯面全体が歯あたり領域となります．"
        Instance.TextBox2.Text &= vbCrLf
        ' Only the tooth surface 2 topic carries this closing bullet, which refers the reader back
        ' to contact pattern 1.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】接触点，会線上での歯あたりは歯あたり１の場合と同じです．"
        Instance.TextBox2.Text &= vbCrLf

        ' Each surface topic loads its own picture, named after the surface number, so the surface
        ' 1 and surface 2 diagrams can differ while their text stays parallel.
        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\歯面２歯あたり.png"
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub
    ''' <summary>
    ''' Mirror of ButtonC5 for tooth surface 2; the two handlers differ only in the surface number
    ''' in the heading, the bullet and the picture name.
    ''' </summary>
    Private Sub ButtonC8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC8.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－ねじれと歯面２歯あたり（設計基準点）－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　歯面２歯あたりを示します．"
        Instance.TextBox2.Text &= vbCrLf

        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\ねじれと歯面２歯あたり（ｂ）.png"
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub
    ''' <summary>
    ''' Mirror of ButtonC6 for tooth surface 2, loading the contact-line picture with the full-width
    ''' (ｃ) suffix.
    ''' </summary>
    Private Sub ButtonC9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC9.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－ねじれと歯面２歯あたり（触線上）－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の触線上での歯面"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　２歯あたりを示します．"
        Instance.TextBox2.Text &= vbCrLf

        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\ねじれと歯面２歯あたり（ｃ）.png"
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub
    ''' <summary>
    ''' The Handles clause binds this method to CategoryButton10.Click, so it is that control, not
    ''' the ButtonC10 in the method name, that raises this topic.
    ''' </summary>
    Private Sub ButtonC10_Click(sender As System.Object, e As System.EventArgs) Handles CategoryButton10.Click

        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        ' Profile-shifted tooth display follows the 使用諸元 type described in the overview topic,
        ' since that type is the one defined to include profile shift.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】転位表示タイプは使用諸元系表示に従います．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の歯あたりの例です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        ' The standard and profile-shifted tooth examples share one picture, unlike the
        ' per-surface topics, which each load their own file.
        Dim dpath As String = GetExeAppPath() & "\System\画像\歯あたり\転位歯形.png"
        ' As in every topic here, the text has already been replaced before this load runs, so a
        ' load exception leaves the shifted-tooth text on screen under the previous topic's
        ' picture.
        Dim bimg1 As Image = Image.FromFile(dpath)
        SetPageImage(Instance.PictureBox3, bimg1)

    End Sub

End Class
