' Click handlers for the 会線 (contact line) and 触線 (contact trace) help pages, where each handler
' rewrites an explanation text box and shows a matching diagram. Every handler follows the same
' order: it resets the text box to a single line break, appends the page's lines one by one,
' builds a PNG path under the System\画像 folder below GetExeAppPath(), loads the file with FromFile
' and passes it to SetPageImage. The 会線 handlers write to Instance.TextBox1 and
' Instance.PictureBox2, while ButtonE1 writes to Instance.TextBox4 and Instance.PictureBox5, so
' pages that share a box replace each other's content. Controls are reached only through Instance,
' never through Me.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the worm-based contact-line example. The text is reset and rebuilt before the image is
    ''' loaded, so if the PNG is missing, FromFile throws after the text is already replaced,
    ''' SetPageImage is never reached, and PictureBox2 keeps whatever image it showed before.
    ''' </summary>
    Private Sub ButtonD9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonD9.Click

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        'テキストボックス表示
        Instance.TextBox1.Text += vbCrLf + "　－ねじれ方向と会線（ウォーム主体）－"
        ' Each appended piece begins with vbCrLf, so a bare vbCrLf adds one empty row. Trace:
        ' after the reset Text is CRLF, and after the title it is CRLF CRLF title, so the title
        ' shows on the third row below two empty ones.
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】右図に，ウォーム主体の会線例（解析図）を示します．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】この図により，ねじれ方向および左右歯面と会線の関係がわかり"
        ' Wrapping is done by hand: a long sentence is split, and its continuation is indented
        ' with full-width spaces so it sits under the text after the 【□】 marker. An edited
        ' sentence has to be re-split the same way.
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　ます．"
        Instance.TextBox1.Text += vbCrLf

        ' path1 and image1 are locals; the loaded Image is handed to SetPageImage and is not kept
        ' by this handler.
        Dim path1 As String
        Dim image1 As System.Drawing.Image

        'パスの設定
        path1 = GetExeAppPath() & "\System\画像\会線\会線例（ウォーム）.png"

        '画像ファイルの読み込み
        image1 = Image.FromFile(path1)


        '画像表示
        SetPageImage(Instance.PictureBox2, image1)

    End Sub

    ''' <summary>
    ''' Same sequence as ButtonD9, but for the wheel-based example; only the heading, the
    ''' description and the file name differ.
    ''' </summary>
    Private Sub ButtonD10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonD10.Click

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        'テキストボックス表示
        Instance.TextBox1.Text += vbCrLf + "　－ねじれ方向と会線（ホイール主体）－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】右図に，ホイール主体の歯面の会線例（解析図Ｂ）を示します．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】この図により，ねじれ方向および左右歯面と会線の関係がわかり"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　ます．"
        Instance.TextBox1.Text += vbCrLf

        Dim path1 As String
        Dim image1 As System.Drawing.Image

        'パスの設定
        path1 = GetExeAppPath() & "\System\画像\会線\会線例（ホイール）.png"

        '画像ファイルの読み込み
        image1 = Image.FromFile(path1)


        '画像表示
        SetPageImage(Instance.PictureBox2, image1)

    End Sub

    ''' <summary>
    ''' Profile-shift page ①, which explains moving the axes and base plane in parallel by the shift
    ''' amount. From here on the image is loaded through the qualified name
    ''' Spurgear332.Image.FromFile rather than the bare Image.FromFile used above, and the result is
    ''' stored in a System.Drawing.Image variable.
    ''' </summary>
    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        'テキストボックス表示
        Instance.TextBox1.Text += vbCrLf + "　－転位と会線①－　　"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】右図に加工時の状態から歯車軸や基礎平面等をそのまま転位分"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　だけ平行移動させた状態を示します．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】また，転位時の新しいかみあいの基礎平面と基礎平面上の接触"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　点軌跡線を示します．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】なお，この基礎平面は歯車１，２の共通接平面です．"
        Instance.TextBox1.Text += vbCrLf

        ' VB names ignore case, so this local image shares its name with the Image type. A bare
        ' Image on the load line would name this local, which is why the load line names the type
        ' through a qualifier.
        Dim path As String
        Dim image As System.Drawing.Image

        'パスの設定
        path = GetExeAppPath() & "\System\画像\会線\転位会線.png"

        '画像ファイルの読み込み
        image = Spurgear332.Image.FromFile(path)

        '画像表示
        SetPageImage(Instance.PictureBox2, image)

    End Sub
    ''' <summary>
    ''' Profile-shift page ②, about the rotated projected contact trace line. It uses the same
    ''' reset, append, load and show sequence with 転位会線２.png.
    ''' </summary>
    Private Sub Button60_Click(sender As System.Object, e As System.EventArgs) Handles Button60.Click

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        'テキストボックス表示
        Instance.TextBox1.Text += vbCrLf + "　－転位と会線②－　　"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】加工諸元の基礎平面を回転させて使用諸元の基礎平面に一致さ"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　せたときの，基礎平面の接触点軌跡線を回転投影接触点軌跡"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　線と呼びます．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】右図に各歯面の回転投影接触点軌跡線を示します．"
        ' A row holding only full-width spaces looks empty. Together with the next bare vbCrLf, it
        ' leaves two blank-looking rows before the ★ note.
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox1.Text += vbCrLf
        ' The 【★】 marker sets a key point apart from the ordinary 【□】 items; it is plain text, and
        ' no formatting is applied.
        Instance.TextBox1.Text += vbCrLf + "　　　【★】回転投影接触点軌跡線は使用時の基礎平面上の接触点軌跡線"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　に対して上下に移動します．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】従って，歯面のクラウニングを接触点軌跡線が加工諸元の基礎平"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　面になるように創成した歯面は，厳密には等角速度比ではかみ"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　あわないと言えます．"
        Instance.TextBox1.Text += vbCrLf

        Dim path As String
        Dim image As System.Drawing.Image

        'パスの設定
        path = GetExeAppPath() & "\System\画像\会線\転位会線２.png"

        '画像ファイルの読み込み
        image = Spurgear332.Image.FromFile(path)

        '画像表示
        SetPageImage(Instance.PictureBox2, image)

    End Sub
    ''' <summary>
    ''' Contact-line locus surface page. Here path and image are declared before the text is built,
    ''' unlike the earlier handlers, but they are still assigned only after the text is complete. A
    ''' load failure therefore again leaves the new text beside the previous image.
    ''' </summary>
    Private Sub ButtonD11_Click(sender As System.Object, e As System.EventArgs) Handles ButtonD11.Click

        '画像ファイルのパス、ファイル名
        Dim path As String
        Dim image As System.Drawing.Image

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        Instance.TextBox1.Text += vbCrLf + "　－接触線軌跡面－"
        ' Rows made of full-width spaces act as the spacers on this page, instead of the bare
        ' vbCrLf entries used elsewhere.
        Instance.TextBox1.Text += vbCrLf + "　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　【□】転位時の転位表示タイプは使用諸元系表示に従います．"
        Instance.TextBox1.Text += vbCrLf + "　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　【□】右図は標準歯形の場合と転位歯形の場合の接触線軌跡面の例"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　です．"
        Instance.TextBox1.Text += vbCrLf + "　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　【□】標準歯形の場合に比べ，転位歯形の場合の接触線軌跡面の領"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　域は小さくなっています．"
        Instance.TextBox1.Text += vbCrLf + "　　　"

        'パスの設定
        path = GetExeAppPath() & "\System\画像\会線\転位歯形.png"

        '画像ファイルの読み込み
        image = Spurgear332.Image.FromFile(path)

        '画像表示
        SetPageImage(Instance.PictureBox2, image)

    End Sub
    ''' <summary>
    ''' Contact-ratio page, the longest text in this file. Its paragraphs walk through the figure in
    ''' the order upper left, upper right, lower left, lower right, so any reordering of the text
    ''' should keep to that order in かみあい率.png.
    ''' </summary>
    Private Sub ButtonD12_Click(sender As System.Object, e As System.EventArgs) Handles ButtonD12.Click

        '画像ファイルのパス、ファイル名
        Dim path As String
        Dim image As System.Drawing.Image

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        Instance.TextBox1.Text += vbCrLf + "　－かみあい率－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】右図にかみ合い率の説明図を示します．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】図左上は歯幅がかみあい歯幅以上の場合の会線（解析図Ｓ，平"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　面図）を示します．会線の長さはかみあい長さを示します．かみ"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　あい歯幅はかみ合い長さ，かみ合い率を確保するために必要な"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　歯幅です．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】図右上は歯幅がピッチ歯幅の場合の会線（解析図Ｓ，平面図）を"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　示します．この場合の会線の長さは法線ピッチとなります．ピッ"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　チ歯幅はかみ合い率１となる歯幅で，かみ合いを確保するため"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　に必要な最低歯幅です．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"
        ' LQ and ｔｅ here are the same symbols as in the formula shown a few rows below, so
        ' renaming one means changing every row that uses it.
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】１つの歯面が実際にかみ合う長さLQと，法線ピッチｔｅの比がかみ"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　あい率εQとなります．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】すなわち，右図において，左側会線と右側会線の長さの比がか"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　みあい率となります．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】式で表せば，　　"
        ' The displayed formula is εQ = LQ / te. For example, a meshing length LQ of 1.5 times the
        ' normal pitch te gives εQ = 1.5, which meets the text's requirement of a ratio above 1,
        ' while LQ equal to te gives exactly 1, the pitch-width case described above.
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　　　εQ＝LQ/ｔｅ"
        Instance.TextBox1.Text += vbCrLf + "　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】かみあいを確保するにはかみ合い率を１より大きくすることが必"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　要です．"
        Instance.TextBox1.Text += vbCrLf + "　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】かみ合い率の計算値は設計の諸量設計や各種設計で示されます．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】図左下は歯幅がかみあい歯幅の場合の外形（解析図，斜視図）"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　を示します．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】図右下は歯幅がピッチ歯幅の場合の外形（解析図，斜視図）を"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　示します．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】左側外形と右側外形の歯幅の大きさの比がほぼかみあい率εQ"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　となりますので，図よりかみあい率と外形の関係の感覚的把握"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　が可能となります．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"

        'パスの設定
        path = GetExeAppPath() & "\System\画像\会線\かみあい率.png"

        '画像ファイルの読み込み
        image = Spurgear332.Image.FromFile(path)

        '画像表示
        SetPageImage(Instance.PictureBox2, image)

    End Sub
    ''' <summary>
    ''' Analysis-figure page: it lists the overlaid analyses, then explains how the contact line
    ''' relates to the reference planes, paired with 会線と基準.png.
    ''' </summary>
    Private Sub ButtonD13_Click(sender As System.Object, e As System.EventArgs) Handles ButtonD13.Click

        '画像ファイルのパス、ファイル名
        Dim path As String
        Dim image As System.Drawing.Image

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        Instance.TextBox1.Text += vbCrLf + "　－解析図－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】右図は以下の解析の合成図です．歯形は標準，歯面は左右歯面の場"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　合です．（左右歯面関連の区別はRLで区別します．）"
        Instance.TextBox1.Text += vbCrLf
        ' The ■ items are lined up under their ◎ group by counting full-width spaces. Changing a
        ' group name means re-padding the rows that follow it.
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　◎設計基準　　■設計基準面"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　　　　　　　　　　　■歯面法線"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　◎歯面基準　　■基礎平面１"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　　　　　　　　　　　■歯面法線"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　　　　　　　　　　　■基礎円筒１"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　　　　　　　　　　　■基礎平面２"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　　　　　　　　　　　■歯面法線"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　　　　　　　　　　　■基礎円筒２"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　◎会線　　　　 　■会線"
        Instance.TextBox1.Text += vbCrLf
        ' A second heading on the same page; it is appended to the same string, so both sections
        ' appear together after a single reset of TextBox1.
        Instance.TextBox1.Text += vbCrLf + "　－会線と基準各面の関係－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】右歯面の会線は設計基準面上にあります．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】また，右歯面の会線は右歯面の基礎平面１と基礎平面２上にあります．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】従って，右歯面の会線は設計基準面と右歯面の基礎平面１と基礎平面"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　２の交線になります．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】左歯面の会線も同様です．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】ここで，左右歯面の会線は基準面上にあります．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】なお，会線と上記のすべての面は設計基準点を通ります．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　 【□】以上の関係が右図より見て取れます．"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　"

        'パスの設定
        path = GetExeAppPath() & "\System\画像\会線\会線と基準.png"

        '画像ファイルの読み込み
        image = Spurgear332.Image.FromFile(path)

        '画像表示
        SetPageImage(Instance.PictureBox2, image)

    End Sub
    ''' <summary>
    ''' Contact line with the tooth-surface analysis overlaid, for a standard gear, shown with
    ''' 同時解析.png.
    ''' </summary>
    Private Sub ButtonD14_Click(sender As System.Object, e As System.EventArgs) Handles ButtonD14.Click

        '画像ファイルのパス、ファイル名
        Dim path As String
        Dim image As System.Drawing.Image

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        Instance.TextBox1.Text += vbCrLf + "　－会線と歯面－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】右図は，会線解析の後に歯面解析を重ね合わせた場合の例です．"
        ' A long run of full-width spaces that shows as a blank row between the two items.
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】右図より，会線と歯面の関係が把握できます．"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　"

        'パスの設定
        path = GetExeAppPath() & "\System\画像\会線\同時解析.png"

        '画像ファイルの読み込み
        image = Spurgear332.Image.FromFile(path)


        '画像表示
        SetPageImage(Instance.PictureBox2, image)

    End Sub
    ''' <summary>
    ''' Second overlay example, for a two-start, module 2 shifted gear, paired with 会線と歯面２.png. The
    ''' text explains the outward-moved, shorter contact line and the lower contact ratio seen in
    ''' the figure.
    ''' </summary>
    Private Sub ButtonD15_Click(sender As System.Object, e As System.EventArgs) Handles ButtonD15.Click

        '画像ファイルのパス、ファイル名
        Dim path As String
        Dim image As System.Drawing.Image

        'テキストボックスのクリア
        Instance.TextBox1.Text = vbCrLf

        Instance.TextBox1.Text += vbCrLf + "　－会線と歯面２－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf + "　　　【□】右図は，２条モジュール２の転位歯車の場合の例です．"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　【□】会線解析の後に歯面解析を重ね合わせた場合です．"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　【□】右側面図より，標準の場合に比べ会線が外側に移動しているのがわ"
        Instance.TextBox1.Text += vbCrLf + "　　　 　　　　かります．"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　"
        Instance.TextBox1.Text += vbCrLf + "　　　【□】その為，標準の場合に比べ会線が短くなり，かみあい率が下がります．"
        Instance.TextBox1.Text += vbCrLf + "　　　　　　"

        'パスの設定
        path = GetExeAppPath() & "\System\画像\会線\会線と歯面２.png"

        '画像ファイルの読み込み
        image = Spurgear332.Image.FromFile(path)

        '画像表示
        SetPageImage(Instance.PictureBox2, image)

    End Sub
    ''' <summary>
    ''' Overview page for 触線. Unlike every other handler here, it targets Instance.TextBox4 and
    ''' Instance.PictureBox5, so it never touches the 会線 pages in TextBox1 and PictureBox2. Its file
    ''' name, 触線  概要Ｗ.png, contains two spaces and a full-width Ｗ, and the string must match the
    ''' file on disk exactly.
    ''' </summary>
    Private Sub ButtonE1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonE1.Click

        '画像ファイルのパス、ファイル名
        Dim path As String
        Dim image As System.Drawing.Image

        'テキストボックスのクリア
        Instance.TextBox4.Text = vbCrLf

        'テキストボックス表示
        Instance.TextBox4.Text += vbCrLf + "　－概要－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】ここでは，設計基準点を通る触線（歯面上の接触点軌跡線）および触"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　線軌跡面を示します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】触線に平行な歯面上の接触点軌跡線上での性質は等価です．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】接触線は回転と共に歯面上に接触点軌跡面を描きます．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】また，接触点軌跡線に対応した接触点軌跡線が歯面上に描かれます．"
        Instance.TextBox4.Text += vbCrLf

        ' This paragraph redefines 触線 for line contact as well. The bare vbCrLf entries between
        ' groups are the only thing that produces a blank row between paragraphs.
        Instance.TextBox4.Text += vbCrLf + "　　　【□】点接触歯面では歯面上の接触点軌跡線は触線とよばれます．ここでも，"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　線接触ですが歯面上の接触点軌跡線を触線とよびます．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】ここでは代表的な触として，設計基準点を通る設計基準面上の接触点"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　軌跡線に対応する触線を考えます．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】なお，クラウニング等で点接触を考えるときは，設計基準面上の会線に"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　対応する歯面を考えます．"
        Instance.TextBox4.Text += vbCrLf

        Instance.TextBox4.Text += vbCrLf + "　　　【□】一対の触線は接触点軌跡線上で接触しながら回転を伝えます．"
        Instance.TextBox4.Text += vbCrLf

        Instance.TextBox4.Text += vbCrLf + "　　　【□】点接触の場合，歯面上の歯当たりはこの触線に沿ってなされます．"
        Instance.TextBox4.Text += vbCrLf

        Instance.TextBox4.Text += vbCrLf + "　　　【★】従って，触線は歯面の動力伝達，強度，磨耗等を考える上で重要です．"
        Instance.TextBox4.Text += vbCrLf

        ' The second section lists the two display types, 標準諸元 (zero shift, no error) and 使用諸元
        ' (with shift or error). The text only describes them; no selection state is read or
        ' changed here.
        Instance.TextBox4.Text += vbCrLf + "　－表示タイプ選択－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　【標準諸元】"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　【使用諸元】"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　計諸元です．"
        Instance.TextBox4.Text += vbCrLf

        'パスの設定
        path = GetExeAppPath() & "\System\画像\触線\触線  概要Ｗ.png"

        '画像ファイルの読み込み
        image = Spurgear332.Image.FromFile(path)

        '画像表示
        SetPageImage(Instance.PictureBox5, image)

    End Sub
End Class
