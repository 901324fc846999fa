' Shows help pages on a form: each button click replaces the text in one text box with a fixed
' help page and shows a matching picture in the picture box beside it. The C buttons write to
' TextBox3 and PictureBox4, and the D buttons write to TextBox1 and PictureBox2, so each group has
' its own pane and the last button clicked in a group decides what that pane shows. Every handler
' follows the same order: reset the text, append the lines, build a file path from GetExeAppPath,
' load the image with Image.FromFile, then pass it to SetPageImage. SetPageImage puts the new
' image in the picture box and disposes the image it replaced, so only one loaded image per
' picture box is kept alive.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the page on display types in the C pane. The text is built line by line into
    ''' Instance.TextBox3, and the controls are reached through Instance rather than Me, so the text
    ''' box and picture box that change belong to whatever object Instance refers to.
    ''' </summary>
    Private Sub ButtonC5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC5.Click
        ' The plain "=" throws away the text of the previous page, and every later line appends to
        ' it. The text therefore starts with one line break, and because each appended piece also
        ' begins with vbCrLf, the first visible line is preceded by two line breaks.
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　各種表示タイプ　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－各種表示タイプ－　　"
        ' Appending an empty string still adds the leading vbCrLf, so this gives a blank line
        ' between the subtitle and the first bullet. The lines made of only full-width spaces work
        ' the same way and look blank too.
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図に各種表示タイプの例を示します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－標準諸元系表示－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】表示は標準諸元に従います．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        ' A sentence too long for one line is split over two appends. The second piece is indented
        ' with extra full-width spaces so that it lines up under the text after the bullet mark.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】標準諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－加工諸元系表示－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】表示は加工諸元に従います．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】加工諸元は使用諸元と異なり軸間距離が標準歯車と同じです．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－使用諸元系表示－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】表示は使用諸元に従います．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】使用諸元の軸間距離は標準歯車と異なります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】使用諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        Dim strPath As String
        Dim _Image As Image

        ' The image path is the folder returned by GetExeAppPath with a fixed relative path under
        ' System added to it. The file name must match a file on disk exactly, or the load on the
        ' next line fails.
        strPath = GetExeAppPath() & "\System\画像\歯面\表示タイプ.png"
        ' Image.FromFile throws FileNotFoundException if the file is missing and
        ' OutOfMemoryException if the file is not a valid image. By this point the text box
        ' already holds the new page, so a failed load leaves new text next to the old picture.
        ' The loaded image keeps the file open until the image is disposed.
        _Image = Image.FromFile(strPath)
        ' Ownership of the new image passes to SetPageImage, which disposes whichever image this
        ' picture box showed before, for example the one left by the C16 or C17 handler.
        SetPageImage(Instance.PictureBox4, _Image)
    End Sub
    ''' <summary>
    ''' Shows the page on shifted tooth profiles, using the same TextBox3 and PictureBox4 as the C5
    ''' handler, so clicking this button replaces that page entirely.
    ''' </summary>
    Private Sub ButtonC16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC16.Click
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　転位歯形の場合　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox3.Text &= vbCrLf & "　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の歯面の例です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図では，標準歯形の場合と転位歯形の場合で形状が異なりま"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　す．また，標準歯形の場合は切り下げがありますが，転位歯形"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　の場合は切り下げがありません．"
        Instance.TextBox3.Text &= vbCrLf & "　　　"

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\歯面\転位歯形.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox4, _Image)
    End Sub
    ''' <summary>
    ''' Shows the page on multi-start worms. Unlike the C5 and C16 pages, this one has no dashed
    ''' banner: after the two leading line breaks it goes straight to the subtitle line.
    ''' </summary>
    Private Sub ButtonC17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC17.Click
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－多条ウォームの場合－"
        Instance.TextBox3.Text &= vbCrLf & "　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図は２条ウォームの場合の解析図Ｓの平面図の例です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】上図は複歯面，下図は全歯面を表します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図より，多条ねじの場合の歯面や接触状況がわかります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　"

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\歯面\多条ウォーム.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox4, _Image)
    End Sub

    ''' <summary>
    ''' Shows the overview page in the D pane. This handler and the other D handlers work only on
    ''' TextBox1 and PictureBox2, so clicking one leaves the C pane unchanged.
    ''' </summary>
    Private Sub ButtonD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD1.Click
        ' As in the C handlers, "=" resets the page. For example, after the next line runs, the
        ' text is vbCrLf, then vbCrLf again, then the subtitle, which places one blank line above
        ' the heading.
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－概要－"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】ここでは，設計基準点を通る会線（接触点軌跡線）および接触面（接"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　触線軌跡面）を示します．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】会線に平行な接触点軌跡線上でのかみあいは等価です．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】歯車１と歯車２の一対の歯面は線接触します．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】接触線は回転と共に空間に接触点軌跡面を描きます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】接触点軌跡面上には接触点軌跡線が描かれます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】点接触歯面では接触点軌跡線は会線とよばれます．ここでも，線接触"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　ですが接触点軌跡線を会線とよびます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】ここでは代表的な会線として，設計基準点を通る設計基準面上の接"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　触点軌跡線を考えます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】また，クラウニング等で点接触を考えるときは，設計基準面上のこの会"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　線を会線とする歯面を考えます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】この会線は設計基準点を通る直線で各接触点での共通歯面法線に一"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　致します．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【★】従って，会線は歯面の動力伝達，強度等を考える上でも重要です．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】本歯車はラックにより間接創成された歯車と見なせます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】基準ラック上には歯車１との接触線および歯車２との接触線が描かれ，"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　２つの接触線は一致し歯車１，２の接触線となります．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【★】基準ラックを介したかみあい原理は歯面加工上の重要な基礎理論とな"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　り，接触線は歯面の形成母線となります．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox1.Text &= vbCrLf & ""
        ' Lines in bracket heads such as this one use a shallower indent than the bullet lines.
        ' The different number of leading full-width spaces is the only thing that sets headings
        ' apart from items in the text box.
        Instance.TextBox1.Text &= vbCrLf & "　　【標準諸元】"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　【使用諸元】"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox1.Text &= vbCrLf & ""

        Dim strPath As String
        Dim _Image As Image

        ' The file name in this path contains two spaces in a row, and the file on disk must be
        ' named with the same two spaces for the load to succeed.
        strPath = GetExeAppPath() & "\System\画像\会線\会線  概要Ｗ.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox2, _Image)
    End Sub
    ''' <summary>
    ''' Shows a short page on the selection settings. Its text is only a title and one bullet split
    ''' over two lines, but the image it loads replaces the overview picture in PictureBox2 in the
    ''' same way.
    ''' </summary>
    Private Sub ButtonD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD2.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－各種選択－"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】各種選択の項目から表示したい項目を選択します．複数選択が可能"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　です．"
        Instance.TextBox1.Text &= vbCrLf & ""

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\会線\詳細設定.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox2, _Image)
    End Sub
    Private Sub ButtonD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD3.Click
        Instance.TextBox1.Text = vbCrLf
        ' The trailing full-width spaces after the title are part of the string, so they become
        ' part of that displayed line.
        Instance.TextBox1.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】ここでは，歯車のかみあい，回転伝達の空間的要素である，会線，"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　接触線，接触線軌跡面等を視覚的に示します．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　－会線－"
        Instance.TextBox1.Text &= vbCrLf & ""
        ' The bullets on this page begin with an extra half-width space before the mark, so they
        ' sit one column further right than the bullets on the overview page.
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】詳細設定の会線を選択すると，右図に示す会線の諸図が得られま"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　す．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】これにより会線が可視化され，会線を視覚的に把握できます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】会線は設計基準面上の設計基準点を通る直線です．"
        Instance.TextBox1.Text &= vbCrLf & ""

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\会線\会線.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox2, _Image)
    End Sub
    ''' <summary>
    ''' Shows the page on contact lines. It follows the same reset, append, load and swap order as
    ''' the other D handlers and loads its image from the same folder as the contact-path page.
    ''' </summary>
    Private Sub ButtonD4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD4.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－接触線－"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】詳細設定の接触線を選択すると，右図に示す接触線の諸図が得ら"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　れます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】これにより接触線が可視化され，接触線を視覚的に把握できます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】接触線は設計基準面上の設計基準点を通る直線です．"
        Instance.TextBox1.Text &= vbCrLf & ""

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\会線\接触線.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox2, _Image)
    End Sub
    ''' <summary>
    ''' Shows the page on the surface traced by the contact line. It has one more text block than
    ''' the other D pages, and the two bullets beginning at the "接触面" line have no blank line
    ''' between them because no empty string is appended there.
    ''' </summary>
    Private Sub ButtonD5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD5.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－接触線軌跡面－"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】詳細設定の接触線軌跡面を選択すると，右図に示す接触線軌跡"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　面の諸図が得られます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】これにより接触線軌跡面が可視化され，接触線軌跡面を視覚的に"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　把握できます．"
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】接触面（接触線軌跡面）は，歯車対の接触面であると共にラックと"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　歯車の接触面です．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】接触線軌跡面の大きさは，会線の端を通る歯車軸に平行な直線間"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　を歯幅とし歯幅を高さとする長方形領域です．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】図示の接触線軌跡面は，角が切れて表示される場合がありますが，"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　上記の長方形領域が実際の接触線軌跡面の領域です．"
        Instance.TextBox1.Text &= vbCrLf & ""

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\会線\接触線軌跡面.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox2, _Image)
    End Sub
    ''' <summary>
    ''' Shows the page on the reference rack. The two empty appends at the end leave two blank lines
    ''' after the last bullet before the image is loaded.
    ''' </summary>
    Private Sub ButtonD6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD6.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－基準ラック－"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】右図に仮想ラック（媒介ラック）を示します．歯面は平面です．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】かみあい原理や加工原理は，歯車１や歯車２と共にかみあう仮想ラッ"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　クを介して説明されます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】かみあい原理を説明する場合のラック歯面は，単なる幾何学的な平面"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　で実質部を有しません．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & ""

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\会線\基準ラック.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox2, _Image)
    End Sub
    ''' <summary>
    ''' Shows the page on the meshing principle, the longest of the D pages. Every bullet is
    ''' followed by an empty append, so the bullets are separated by single blank lines.
    ''' </summary>
    Private Sub ButtonD7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD7.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－かみあい原理－"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】右図にかみあい原理の説明図を示します．"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】歯車１の歯面１と歯車２の歯面２は設計基準点Ｐで接します．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】ここで，歯車１，２の歯面と同時に接する平面を歯面とする仮想ラッ"
        Instance.TextBox1.Text &= vbCrLf & "　　　 　　　クを考えます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】歯車１の歯面１と仮想ラックの平面歯面は直線で接します．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】同様に，歯車２の歯面２と仮想ラックの平面歯面は直線で接します．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】歯車１，２と基準ラックの２つの接触線は一致し，この線上で歯車１，"
        Instance.TextBox1.Text &= vbCrLf & "　　　 　　　２の歯面は接しかみあいます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】歯車１，２の接触点以外の歯面はお互いにラックを挟んで反対側に"
        Instance.TextBox1.Text &= vbCrLf & "　　　 　　　存在しますので干渉することはありません．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】歯車１と基準ラックの接触線は，歯車の回転と共に移動し，空間に接"
        Instance.TextBox1.Text &= vbCrLf & "　　　 　　　触線軌跡面を描きます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】同様に，歯車２と基準ラックの接触線は，歯車の回転と共に移動し，"
        ' This continuation line mixes half-width spaces into its indent, so it may not line up
        ' exactly with the other continuation lines on this page.
        Instance.TextBox1.Text &= vbCrLf & "　　　 　    空間に接触線軌跡面を描きます．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】当然，２つの接触線軌跡面は一致します．"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】なお，設計基準点を通る会線は歯面法線に一致します．"
        Instance.TextBox1.Text &= vbCrLf & ""

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\会線\かみあい原理.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox2, _Image)
    End Sub
    ''' <summary>
    ''' Shows the detailed page on the surface traced by the contact line. It loads a different
    ''' image file from the ButtonD5 page, so the two pages show different pictures.
    ''' </summary>
    Private Sub ButtonD8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD8.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－接触線軌跡面(詳細)－"
        Instance.TextBox1.Text &= vbCrLf & ""
        Instance.TextBox1.Text &= vbCrLf & "　　　 【□】右図にラックとウォームおよびラックとホイールの詳細な接触線"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　　の軌跡面を示します．"
        Instance.TextBox1.Text &= vbCrLf & ""

        Dim strPath As String
        Dim _Image As Image

        strPath = GetExeAppPath() & "\System\画像\会線\接触線軌跡面詳細.png"
        _Image = Image.FromFile(strPath)
        SetPageImage(Instance.PictureBox2, _Image)
    End Sub

    ''' <summary>
    ''' Replaces the image in a picture box and releases the image it replaced. The new image must
    ''' not be the one already displayed, because it would then be disposed while still on screen;
    ''' each handler loads a new Image from file, so this does not happen with the calls shown.
    ''' </summary>
    Private Sub SetPageImage(pb As PictureBox, img As Image)
        ' The old image is captured before the assignment. On the first call for a picture box
        ' this is Nothing, and the dispose step is skipped.
        Dim old As Image = pb.Image
        ' The new image is assigned before the old one is disposed, so the picture box never
        ' refers to a disposed image when it repaints.
        pb.Image = img
        ' Disposing releases the GDI+ resources of the replaced image and closes the file that
        ' Image.FromFile kept open. Without this, every click would keep another image and its
        ' file open until garbage collection.
        If old IsNot Nothing Then old.Dispose()
    End Sub
End Class
