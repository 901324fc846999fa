' Within this partial form class, the handlers run a help viewer: each page button replaces the
' explanation text in a multi-line text box and swaps the illustration in a picture box. The text
' comes from fixed strings and the picture from a PNG file under the application's System\画像
' folder. There are two separate panes: TextBox8 with PictureBox9 holds the design-drawing pages,
' and TextBox6 with PictureBox8 holds the outline pages. Another group of handlers only shows and
' raises the form held by ホーム.Instance, and they leave this form open. The handlers share no state
' other than the controls they overwrite, so pages can be opened in any order, and every page
' handler writes its text first and its image second.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    'タイプ選択設計⇒ホームへ
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    'バランス設計⇒ホームへ
    Private Sub ButtonDS2_Click(sender As Object, e As EventArgs) Handles ButtonDS2.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    'フローシート⇒ホームへ
    Private Sub ButtonFS_Click(sender As Object, e As EventArgs) Handles ButtonFS.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    'Ｅ歯車強度解析⇒ホームへ
    Private Sub ButtonES_Click(sender As Object, e As EventArgs) Handles ButtonES.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    '基本情報設計⇒ホームへ
    Private Sub ButtonAH_Click(sender As Object, e As EventArgs) Handles ButtonAH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    '標準転位設計⇒ホームへ
    Private Sub ButtonBH_Click(sender As Object, e As EventArgs) Handles ButtonBH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    '高精度設計⇒ホームへ
    Private Sub ButtonCH_Click(sender As Object, e As EventArgs) Handles ButtonCH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    '機械設計⇒ホームへ
    Private Sub ButtonDH_Click(sender As Object, e As EventArgs) Handles ButtonDH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    'Ｅ歯車諸元⇒ホームへ
    Private Sub ButtonEH_Click(sender As Object, e As EventArgs) Handles ButtonEH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    '概要1(2100)-----------------------------------------------------------------------
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Instance.TextBox8.Text = vbCrLf

        ' Each += reads the whole Text property, joins the new piece and writes the result back,
        ' so the box is re-set once per line and the page is built in this fixed top-to-bottom
        ' order.
        Instance.TextBox8.Text += vbCrLf + "　－概要－"
        Instance.TextBox8.Text += vbCrLf
        ' A line that starts with a bracketed marker is one bullet item; the marker glyphs differ
        ' between items and pages and are only text.
        Instance.TextBox8.Text += vbCrLf + "　　　【★】設計図は製品を製作する上で基本となる図面です．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【★】ここでは，基本諸元等で設定した歯車の設計図を示します．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【※】設計図はJIS規格を参考にしています．詳細はJIS規格を参照して"
        ' A wrapped sentence carries on in a line indented with extra full-width spaces so it
        ' aligns past the marker; the breaks are placed by hand, so editing a sentence means
        ' re-wrapping it by hand.
        Instance.TextBox8.Text += vbCrLf + "　　　　　　　ください．"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\設計図　概要.png")
        ' Image.FromFile throws if the file is missing or is not a readable image, and nothing
        ' here catches it. The exception then leaves the click handler after the text above has
        ' already changed, so the picture still shows the previous page's image; the file name,
        ' including its full-width space, must match the shipped PNG exactly.
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        ' An image loaded with Image.FromFile keeps its file open until that image is disposed.
        ' SetPageImage disposes the earlier image when the new one replaces it.
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub
    '概要2(2200)----------------------------------------------------------------------------
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click '設定
        ' This assignment and the two appends that follow give three leading breaks, which push
        ' the heading down to the fourth line, one lower than on the summary page.
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf
        ' Headings are set off with full-width dashes, and this page stacks several headed
        ' sections (drawing, settings, span thickness, save, open) in one pass.
        Instance.TextBox8.Text += vbCrLf + "　－設計図 －"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】設計図は歯車１の設計図です．"
        Instance.TextBox8.Text += vbCrLf
        ' The text says only gear 1 gets a drawing and gear 2 is made by swapping the two gears'
        ' parameters with a separate button; this handler does not do the swap.
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯車２の設計図は，歯車１，２の諸元を入れ替えて作成してください．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯車諸元１２入れ替えボタンにより歯車諸元１と２の諸元が入れ替わりま"
        Instance.TextBox8.Text += vbCrLf + "　　　　　す．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－設定 －"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】基本情報，諸元を入力してください．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－またぎ歯厚 －"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】またぎ歯数を入力し，↑ボタンを押すとまたぎ歯厚が計算されます．"
        ' Two breaks in a row give two blank lines before the next section, where most sections
        ' have one.
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－保存 －"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】保存ボタンにより入力値が保存されます．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－開く －"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】開くボタンにより保存データが再入力されます．"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\設定.png")
        ' The relative path starts with its own backslash and is joined to whatever GetExeAppPath
        ' returns by plain string concatenation.
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        ' Every drawing-section page sends its image through SetPageImage into PictureBox9, so
        ' that helper is the one place where this picture is replaced.
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub


    '設定毛槍(3100)----------------------------------------------------------------------------
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click '設定
        ' This short page keeps the same layout as the longer ones: the pane is cleared, blank
        ' lines follow, then one heading and one bullet.
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－設定② －"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】軸穴形状に関する諸量，諸元を入力してください．"
        Instance.TextBox8.Text += vbCrLf


        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\設定3.png")
        ' The file number in the name (設定3) does not follow the heading number, so find a page's
        ' picture by its path literal and not by its heading.
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub
    '設定３(3200)----------------------------------------------------------------------------
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click '設定③
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－設定③ －"
        Instance.TextBox8.Text += vbCrLf
        ' The single bullet names the input groups for this page (outer diameter, tolerance,
        ' surface treatment); no input is read or checked here.
        Instance.TextBox8.Text += vbCrLf + "　　　【□】外径，公差，表面処理設定等に関する諸量，諸元を入力してください．"
        Instance.TextBox8.Text += vbCrLf


        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\設定4.png")
        ' Same loading step as the other pages, with the same result if the file is absent: the
        ' new text is shown next to the old picture.
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub
    '設定D1（同期間）(3311) -----------------------------------------------------------
    Private Sub Button20_Click_1(sender As Object, e As EventArgs) Handles Button20.Click
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－設定④１ －"
        Instance.TextBox8.Text += vbCrLf
        ' The text below says crowning values come from the crowning analysis and are filled in
        ' after the drawing analysis; this handler only shows that explanation.
        Instance.TextBox8.Text += vbCrLf + "　　　【□】クラウニングの有無，諸元の設定です．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】クラウニングの有無および諸元は，解析Ⅱのクラウニング解析の諸元等"
        Instance.TextBox8.Text += vbCrLf + "　　　　　が適用され，設計図解析後代入されます．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】クラウニング量の設定・評価はクラウニング解析で実施してください．"
        Instance.TextBox8.Text += vbCrLf
        ' The quoted button caption is plain text inside the string, so renaming that button
        ' elsewhere does not change this help line.
        Instance.TextBox8.Text += vbCrLf + "　　　【□】「→クラウニング解析諸元へ」ボタンを押すとクラウニング解析の諸元へ"
        Instance.TextBox8.Text += vbCrLf + "　　　　　移動します．"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\設定51.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub
    '設定D2（同期間）(3312) -----------------------------------------------------------
    Private Sub Button13_Click_1(sender As Object, e As EventArgs) Handles Button13.Click
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－設定④２ －"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯形修正の有無，諸元の設定です．"
        Instance.TextBox8.Text += vbCrLf
        ' Mirrors the crowning page line for line with tooth-profile correction in its place;
        ' keeping the two pages parallel makes them easy to compare.
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯形修正の有無および諸元は，解析Ⅱの歯形修正解析の諸元等が適"
        Instance.TextBox8.Text += vbCrLf + "　　　　　用され，設計図解析後代入されます．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯形修正の設定・評価は歯形修正解析で実施してください．"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】「→歯形修正解析諸元へ」ボタンを押すと歯形修正解析の諸元へ移動"
        Instance.TextBox8.Text += vbCrLf + "　　　　　します．"
        ' The extra break leaves one more trailing blank line than on the crowning page, which
        ' changes only the scroll length.
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\設定52.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub

    'Ｄ　歯車１図（1計算）(5100)----------------------------------------------
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' From here on each page has one heading and one bullet after a single leading break, so
        ' the heading sits on the second line.
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－歯車１設計図（図①１）－"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯車１設計図（図①１）はメインの図です．"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\歯車１設計図（図11）.png")
        ' The file name uses ASCII digits (11) while the heading uses circled numerals (①１); edit
        ' the two separately when adding a figure.
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub

    'Ｄ　歯車２図（1計算）(5200)----------------------------------------------
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－歯車１設計図（図①２）－"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯車１設計図（図①２）は歯車諸量，諸元を示します．"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\歯車１設計図（図12）.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub

    'Ｄ　歯車１図（2計算）  (5300)----------------------------------------------
    Private Sub Button41_Click_1(sender As Object, e As EventArgs) Handles Button41.Click
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－歯車１設計図（図②１）－"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯車１設計図（図②１）はクラウニングの図です．"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\歯車１設計図（図21）.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub
    'Ｄ　歯車１図（3計算）(5400)----------------------------------------------
    Private Sub Button39_Click_1(sender As Object, e As EventArgs) Handles Button39.Click
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－歯車１設計図（図②２）－"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯車１設計図（図②２）はクラウニングに関する諸元です．"
        ' This line adds only full-width spaces, so it shows as a blank line even though it is not
        ' a bare vbCrLf.
        Instance.TextBox8.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\歯車１設計図（図22）.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub
    'Ｄ　歯車１図（4計算）(5500)----------------------------------------------
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－歯車１設計図（図③１）－"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯車１設計図（図③１）は歯形修正の図です．"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\歯車１設計図（図31）.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub
    'Ｄ　歯車１図（5計算）(5600)----------------------------------------------
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　－歯車１設計図（図③２）－"
        Instance.TextBox8.Text += vbCrLf
        Instance.TextBox8.Text += vbCrLf + "　　　【□】歯車１設計図（図③２）は歯形修正に関する諸元です．"
        Instance.TextBox8.Text += vbCrLf

        '入力ケース
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\設計図\歯車１設計図（図32）.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox9, bmp_p9)

    End Sub

    '概要0100-----------------------------------------------------------------------
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        ' The outline section writes to TextBox6 instead of TextBox8, so pages here never touch
        ' the drawing pane, and the drawing pages never touch this one.
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　－概要－"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　　　【□】ここでは，外形を示します．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　　　【★】外形のシミュレーションは，歯車の形を把握しバランスよく設計する"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　上で有効です．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　　　【★】また，外形は設計図面作成を支援します．"
        ' Lines made only of spaces serve as blank separators in this section, alongside bare
        ' vbCrLf lines.
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Instance.TextBox6.Text += vbCrLf + "　－表示タイプ選択－"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox6.Text += vbCrLf
        ' Each of the three display types is written as a bracketed subheading followed by one
        ' bullet, in the order standard, machining, usage.
        Instance.TextBox6.Text += vbCrLf + "　　【標準諸元】"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　　【加工諸元】"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　計諸元です．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　　【使用諸元】"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　計諸元です．"
        Instance.TextBox6.Text += vbCrLf
        ' Outline images come from the 外形 folder and go to PictureBox8, which follows the same
        ' text-then-image order and the same failure behaviour as the drawing pages.
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\外形\外形　概要.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox8, bmp_p9)
    End Sub

    '設定0200----------------------------------------------------------------------------
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　－歯車選択 －"
        Instance.TextBox6.Text += vbCrLf
        ' The text tells the user that several gears can be chosen at once; the choice itself is
        ' made on other controls, not in this handler.
        Instance.TextBox6.Text += vbCrLf + "　　　【□】外形を表示したい歯車を歯車１，歯車２，ラックの中から選択しま"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　す．複数選択が可能です．"
        ' The page ends with a line of spaces, and the image code follows right after it with no
        ' blank line in between.
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\外形\設定.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox8, bmp_p9)
    End Sub
    '外形諸図A(0310)-------------------------------------------------------------
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　－外形諸図Ａ－"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　　　【□】右図に，外形諸図Ａを示します．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】図は下記３種類の歯面の外形です．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        ' The list entries are indented with more full-width spaces and carry no marker, so they
        ' read as sub-items of the bullet above.
        Instance.TextBox6.Text += vbCrLf + "　　　　　　　　歯車１"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　　　歯車２"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　　　基準ラック"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\外形\外形諸図Ａ.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox8, bmp_p9)
    End Sub
    '外形諸図B(0320)-------------------------------------------------------------
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　－外形諸図Ｂ－"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　　　【□】右図に，外形諸図Ｂを示します．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】図は下記５種類の図の外形です．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　　　解析図"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　　　解析図Ｂ"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　　　解析図Ｓ"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　　　歯車１図"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　　　歯車２図"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        ' The sentences "上記の３種類" and "２種類" depend on the order of the five-entry list above: the
        ' first three entries (解析図, 解析図Ｂ, 解析図Ｓ) are the assembly views and the last two are the
        ' single-gear outlines, so reordering or adding entries means rewording these lines too.
        Instance.TextBox6.Text += vbCrLf + "　　　【□】上記の３種類はアセンブリタイプで表示します．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】２種類は，歯車１と歯車２の単独の外形を示します．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】これらの図により歯車の外形，外観が把握できます．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        ' The rack-thickness factor appears only as text here; nothing in this handler computes
        ' it.
        Instance.TextBox6.Text += vbCrLf + "　　　【□】ラックの厚さはモジュールの（2.5）倍，縦横の大きさは仮想の大"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　きさです．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\外形\外形例.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox8, bmp_p9)
    End Sub

    '寸法0430-------------------------------------------------------------
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　－寸法－"
        Instance.TextBox6.Text += vbCrLf
        ' This page explains the dimensional relation between gear 1 and gear 2 in one bullet and
        ' then loads its figure.
        Instance.TextBox6.Text += vbCrLf + "　　　【□】右図に，歯車１と歯車２の外形の関係寸法を示します．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\外形\外形　ウォーム外形.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox8, bmp_p9)

    End Sub

    'バランス設計0440-----------------------------------------------------------------------
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text += vbCrLf + "　－バランス設計－"
        Instance.TextBox6.Text += vbCrLf
        ' This page stacks three bullets separated by space-only lines before the image is loaded.
        Instance.TextBox6.Text += vbCrLf + "　　　【□】右図に，各種外形例を示します．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】基本諸元に応じて種々の外形が得られます．"
        Instance.TextBox6.Text += vbCrLf + "　　　"
        Instance.TextBox6.Text += vbCrLf + "　　　【□】設計に当たっては，目的，使用条件に応じた外形のバランス設計"
        Instance.TextBox6.Text += vbCrLf + "　　　　　　が重要となります．"
        Instance.TextBox6.Text += vbCrLf + "　　　"

        ' As on the other outline pages, the picture is replaced only after all the text is
        ' written, so a load failure leaves the new text next to the old image.
        Dim path_p9 As String = GetExeAppPath() + ("\System\画像\外形\各種外形例.png")
        Dim bmp_p9 As Image = Image.FromFile(path_p9)
        SetPageImage(Instance.PictureBox8, bmp_p9)

    End Sub


End Class
