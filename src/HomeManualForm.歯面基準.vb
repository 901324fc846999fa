' Each click handler in the 歯面基準 region builds one help page about tooth-surface references: it
' overwrites Instance.TextBox2 with Japanese explanatory text, then loads one PNG diagram and
' passes it, with Instance.PictureBox3, to SetPageImage. The handlers keep no state of their own.
' The only shared targets are those two controls on the form reached through Instance, so the last
' button clicked decides what both controls show. Within every handler the text is written before
' the image is loaded. Each image path is GetExeAppPath plus a fixed file name under
' System\画像\歯面基準.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

#Region "歯面基準"
    ''' <summary>
    ''' Overview page: it says the tooth surface is an involute helicoid whose references are the
    ''' base cylinder and the base plane, then explains the display types, standard (equal to
    ''' machining) specifications and operating specifications.
    ''' </summary>
    Private Sub ButtonB1_Click(sender As Object, e As EventArgs) Handles ButtonB1.Click

        ' Assigning instead of appending discards whatever text the previous page left in the box.
        ' Starting with a bare line break puts a blank line above the first heading, because the
        ' next line adds another break before its text.
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－概要－"

        ' A lone vbCrLf followed by vbCrLf plus text gives one empty line between paragraphs: the
        ' first break ends the previous line, and the second opens the new line that holds the
        ' text.
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】本歯車の歯面はインボリュートヘリコイドです．"

        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】この歯面の基準は基礎円筒と基礎平面です．"

        Instance.TextBox2.Text += vbCrLf
        ' Long sentences are wrapped by hand. The continuation on the next line starts with extra
        ' full-width spaces, so it lines up under the text after the 【★】 marker and not under the
        ' marker itself.
        Instance.TextBox2.Text += vbCrLf + "　　　【★】基礎円筒と基礎平面は歯面の設計，加工等を考える上で重要な要素"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　です．"
        ' A line holding only full-width spaces shows as an empty separator between the two 【★】
        ' points.
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【★】また，切り下げを考える上での重要な要素となります．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここでは，この基礎円筒と基礎平面を示します．"


        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　－表示タイプ選択－"


        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】以下の表示タイプが選択可能です．"

        Instance.TextBox2.Text += vbCrLf
        ' This heading joins the standard and machining specifications in one entry with an equals
        ' sign; the two bullets below describe each of them.
        Instance.TextBox2.Text += vbCrLf + "　　【標準諸元】＝【加工諸元】"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　計諸元です．"

        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　【使用諸元】"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　計諸元です．"


        Instance.TextBox2.Text += vbCrLf


        ' The relative part begins with a backslash and is concatenated directly onto the
        ' GetExeAppPath result, with no separator inserted between them.
        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\歯面基準　概要Ｗ.png"
        ' Image.FromFile throws if the file is missing or is not a readable image, and nothing
        ' here catches it. If that happens, the text above has already been replaced when the
        ' exception leaves the handler.
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        ' Every click loads a new Image object from disk and hands it to SetPageImage together
        ' with the target picture box.
        SetPageImage(Instance.PictureBox3, LLoadImage)

    End Sub


    ''' <summary>
    ''' Selection page: lists the check items for tooth surface 1 and tooth surface 2 (base plane,
    ''' base cylinder, same generatrix, surface normal, profile tangent). It notes that several
    ''' items can be chosen at once and that the display type is picked on the home screen.
    ''' </summary>
    Private Sub ButtonB2_Click(sender As Object, e As EventArgs) Handles ButtonB2.Click
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－歯面１基準選択－"
        Instance.TextBox2.Text += vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　　　【□】以下の項目から表示したい項目を選択します．複数選択が可能です．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□基礎平面１"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□基礎円筒１"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□同母線"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□歯面法線１"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□歯形接線１"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"


        ' The surface 2 section repeats the surface 1 list, with each item suffixed 2 instead of
        ' 1; 同母線 carries no suffix and appears in both lists.
        Instance.TextBox2.Text += vbCrLf + "　－歯面２基準選択－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】以下の項目から表示したい項目を選択します．複数選択が可能です．"

        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□基礎平面２"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□基礎円筒２"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□同母線"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□歯面法線２"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　□歯形接線２"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　－転位表示タイプ－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】表示タイプはホーム画面で選択します．"
        ' The closing line of spaces leaves a blank line at the bottom of the text, after the
        ' display-type note.
        Instance.TextBox2.Text += vbCrLf + "　　　"

        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\歯面基準選択.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)

    End Sub


    ''' <summary>
    ''' Analysis page: the base plane is the plane containing the surface normal through the design
    ''' reference point and a line parallel to gear 1's axis. The base cylinder is the cylinder
    ''' about the gear axis that touches that plane. The generatrix and profile are their
    ''' intersections, and the suffixes 1 and 2 tell the two gears apart.
    ''' </summary>
    Private Sub ButtonB4_Click(sender As Object, e As EventArgs) Handles ButtonB4.Click
        Instance.TextBox2.Text = vbCrLf
        ' The full-width spaces after the heading add blank width to the end of that line only.
        Instance.TextBox2.Text += vbCrLf + "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここでは歯面を構成する上で基準となる歯面基準を視覚的に示しま"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　す．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】歯面基準としては，｢基礎平面｣や｢基礎円筒｣があります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　－歯面基準－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，歯面基準の諸図を示します．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎円筒と基礎平面はインボリュートヘリコイド歯面構成の構成要素"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　となります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】設計基準点を通る歯面法線と歯車１軸に平行な直線の共面が基礎平"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　面です．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】歯車軸を軸とし基礎平面に接する円筒が基礎円筒です．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎円筒母線は基礎円筒と基礎平面の接線です．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎平面上歯形は歯面と基礎平面の交線です．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】以上は歯車１と歯車２の両歯車で言えます．それぞれは１，２を末尾"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　に付して区別します．"
        Instance.TextBox2.Text += vbCrLf


        ' Same loading sequence as the other handlers; only the file name under the 歯面基準 folder
        ' differs from page to page.
        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\歯面基準.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)

    End Sub

    ''' <summary>
    ''' Base-plane page: the base plane is given as an angle in degrees, measured from a plane that
    ''' touches the base cylinder and is parallel to the pitch line; this angle is called the base
    ''' plane angle. The page also explains how contact lines, profile tangents and the line of
    ''' action lie on that plane.
    ''' </summary>
    Private Sub ButtonB5_Click(sender As Object, e As EventArgs) Handles ButtonB5.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　－基礎平面－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎平面は基礎円筒に接しピッチ線に平行な平面からの角度で表し"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　度で表します．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここではこの角度を基礎平面角とよびます．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎平面上には，接触線軌跡面がのります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎平面上の歯形接線（歯面母線）は接触線に一致しその軌跡面は"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　接触線軌跡面に一致します．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】従って，歯形接線の軌跡面もまた基礎平面上にのります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎平面上の歯面法線は会線（接触点軌跡線）に一致します．"
        Instance.TextBox2.Text += vbCrLf

        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\歯面基準詳細.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)
    End Sub

    ''' <summary>
    ''' Surface and base plane page: it explains the rolling contact of the base cylinder and base
    ''' plane with a toilet-paper analogy. It then shows how a rack, whose flat face moves with the
    ''' generatrix, produces the tooth surface as the envelope of those planes.
    ''' </summary>
    Private Sub ButtonB6_Click(sender As Object, e As EventArgs) Handles ButtonB6.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　－歯面と基礎平面－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図は歯面１と基礎平面の合成図です．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎円筒と基礎平面は回転と共にころがり接触し，基礎平面上の任意"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　の直線は基礎平面上を平行移動します．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ころがり接触の状況は，直線が描かれたトイレットペーパーを回転させ"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　ながら一定方向に引き出す状況にたとえられます．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】このとき，直線は歯面母線となり，歯車の静止座標系で歯面を形成しま"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　す．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】これは，トイレットペーパーの回転を止めて直線が描かれたトイレット"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　ペーパーを展開する状況にもたとえられます．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】回転と共に，歯面と基礎平面の交線である歯面母線は基礎平面上を"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　移動します．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】歯面母線を通り基礎平面に垂直な平面は，歯面母線で歯面と接します．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】この平面を歯面とし歯面母線と共に基礎平面上を平行移動するラック"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　を考えます．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここで，歯車とラックは歯面母線でかみ合い条件を満たし，歯面母線は"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　歯車とラックの接触線となります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ラック歯面は歯車の静止座標系で平面群となり，その包絡面が歯面とな"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　ります．"
        Instance.TextBox2.Text += vbCrLf

        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\歯面と基礎平面.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)
    End Sub

    ''' <summary>
    ''' Line of action page: the contact lines of gears 1 and 2 with the basic rack coincide, so
    ''' they are also the contact lines between the two gears.
    ''' </summary>
    Private Sub ButtonB7_Click(sender As Object, e As EventArgs) Handles ButtonB7.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　－会線－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図は歯面基準と「歯面と基準ラックの接触線軌跡面」の合成図です．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】各基礎平面上には，歯車と基準ラックの接触線とその軌跡がのります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】歯車１，２のラックとの接触線は一致します．従って，この接触線は歯"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　車１，２の接触線でもあります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎平面上の歯面法線は会線（接触点軌跡線）に一致します．"
        Instance.TextBox2.Text += vbCrLf


        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\基礎平面上接触線軌跡.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)
    End Sub

    ''' <summary>
    ''' Worm example page: one heading and one sentence; the diagram shows the surface references
    ''' for each hand of helix of the worm.
    ''' </summary>
    Private Sub ButtonB8_Click(sender As Object, e As EventArgs) Handles ButtonB8.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　－ねじれ方向と歯面基準（ウォーム）－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，ウォームの各ねじれ方向の歯面基準を示します．"
        Instance.TextBox2.Text += vbCrLf


        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\歯面基準例（ウォーム）.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)
    End Sub

    ''' <summary>
    ''' Wheel counterpart of the worm page; the heading and image name name the wheel, and the
    ''' sentence says design reference in place of tooth-surface reference.
    ''' </summary>
    Private Sub ButtonB9_Click(sender As Object, e As EventArgs) Handles ButtonB9.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　－ねじれ方向と歯面基準（ホイール）－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，ホイールの各ねじれ方向の設計基準を示します．"
        Instance.TextBox2.Text += vbCrLf


        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\歯面基準例（ホイール）.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)

    End Sub


    ''' <summary>
    ''' This handler sits after B9 in the file but is wired to ButtonB3. Its position in the file
    ''' has no effect, because the Handles clause alone binds it to the button.
    ''' </summary>
    Private Sub ButtonB3_Click(sender As Object, e As EventArgs) Handles ButtonB3.Click
        Instance.TextBox2.Text = vbCrLf


        Instance.TextBox2.Text += vbCrLf + "　－各種表示タイプ－　　"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に各種表示タイプの例を示します．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"

        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\表示タイプ.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)
    End Sub

    ''' <summary>
    ''' Left and right surfaces page: the design references of the two surfaces are rotationally
    ''' symmetric about the common perpendicular. The profile tangent shown is one of a family that
    ''' moves parallel to itself as the gear turns.
    ''' </summary>
    Private Sub ButtonB10_Click(sender As Object, e As EventArgs) Handles ButtonB10.Click
        Instance.TextBox2.Text = vbCrLf


        Instance.TextBox2.Text += vbCrLf + "　－左右歯面と歯面基準－"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，左右歯面の歯面基準を各諸元，各ねじれ方向毎に示します．"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここで，歯面歯面の設計基準は共通垂線を軸に回転対称となります．"
        Instance.TextBox2.Text += vbCrLf + "　　　"


        Instance.TextBox2.Text += vbCrLf + "　－歯形接線 －"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基礎平面上の歯形接線は歯面と基礎平面の交線であり回転と共に平行"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　移動します．図示される歯形接線はその１つです．"
        Instance.TextBox2.Text += vbCrLf + "　　　"


        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\左右歯面.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)
    End Sub


    ''' <summary>
    ''' Left and right hand page: the left and right surfaces are taken in reverse between the two
    ''' hands. The references are mirror-symmetric about the plane containing gear 1's axis and the
    ''' common perpendicular.
    ''' </summary>
    Private Sub ButtonB11_Click(sender As Object, e As EventArgs) Handles ButtonB11.Click
        Instance.TextBox2.Text = vbCrLf


        Instance.TextBox2.Text += vbCrLf + "　－左右ねじれと歯面基準－"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，左右ねじれの歯面基準を各諸元，各歯面毎に示します．左右の"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　歯面は左右ねじれで逆にとります．"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここで，左右ねじれの歯面基準は歯車１軸と共通垂線を含む平面に対し"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　て左右対称になります．"
        Instance.TextBox2.Text += vbCrLf + "　　　"

        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\左右ねじれ.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)
    End Sub

    ''' <summary>
    ''' Combined analysis page: an example where a tooth-surface analysis is overlaid on the
    ''' reference analysis for a standard gear.
    ''' </summary>
    Private Sub ButtonB12_Click(sender As Object, e As EventArgs) Handles ButtonB12.Click
        Instance.TextBox2.Text = vbCrLf


        Instance.TextBox2.Text += vbCrLf + "　－歯面基準と歯面－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図は，歯面基準解析の後に歯面解析を重ね合わせた場合の例です．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図より，歯面基準と歯面の関係が把握できます．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"


        ' As in every handler, the image is loaded last, so if the load fails this page's text is
        ' shown while SetPageImage is never reached and PictureBox3 is left untouched.
        Dim LLoadImageName = GetExeAppPath() + "\System\画像\歯面基準\同時解析.png"
        Dim LLoadImage = Image.FromFile(LLoadImageName)
        SetPageImage(Instance.PictureBox3, LLoadImage)
    End Sub


#End Region


End Class
