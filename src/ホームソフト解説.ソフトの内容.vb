' Fills a help page of a Windows Forms window with fixed Japanese explanations of a gear design
' and analysis program, one topic per button. Each Click handler follows the same path. It
' replaces the text of TextBox77, reached through Instance, with a single line break and appends
' its topic lines one at a time. It then loads a PNG from a folder under the executable's path and
' passes it to SetPageImage together with PictureBox1. The handlers share only these two controls,
' so the page shows whichever topic was clicked last, and they can be called in any order.
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Display target shared by every handler. Each click overwrites its whole Text, so nothing
    ''' from an earlier topic remains after another button is pressed.
    ''' </summary>
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Picture area that receives each topic's diagram through SetPageImage, always after that
    ''' topic's text has been written.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Builds the general-contents page and then shows its diagram. The page covers the basic and
    ''' applied analysis range, the fixed parameters, the design content, the four analysis groups
    ''' with their items, and the display notes.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click

        ' Assigning rather than appending discards the previous topic. Every later line also
        ' begins with vbNewLine, so the visible text starts with two empty lines before the
        ' banner.
        Instance.TextBox77.Text = vbNewLine

        ' Each &= builds a new string and reassigns Text. Lines therefore appear in exactly this
        ' order, and each line's leading vbNewLine is what separates it from the line before.
        Instance.TextBox77.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text &= vbNewLine & "　　　　◆　ソフトの内容　"
        Instance.TextBox77.Text &= vbNewLine & " -----------------------------------------"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－解析範囲（基本）－"
        Instance.TextBox77.Text &= vbNewLine
        ' Numbered items are indented with full-width spaces. Changing that spacing shifts them
        ' against the sub-items such as ① and ② that are aligned beneath them.
        Instance.TextBox77.Text &= vbNewLine & "　　　【1】歯形は並歯です．歯形基準面は歯直角面で設計基準面に一致します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【2】次の諸元は固定です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　     　　①軸角　　　　　　　　　　　　０°"
        Instance.TextBox77.Text &= vbNewLine & "　　　     　　②歯直角圧力角　　　　　 　２０°"
        Instance.TextBox77.Text &= vbNewLine & "　　　【3】基本諸元は入力範囲が設定されています．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－解析範囲（応用）－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【1】ヘリカルギヤに対応しています．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【2】転位の設計・解析に対応しています．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【3】バックラッシュ，軸間距離誤差の設計・解析に対応しています．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－基本設計内容－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【1】自由度の高い基本諸元の高速設計ができます．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－設計・解析内容－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【1】解析項目は下記のテーマです．"
        ' The group label 解析Ⅰ appears only on a group's first item. The following items start with
        ' full-width spaces so their ■ marks line up under the first one, and groups Ⅱ to Ⅳ repeat
        ' the same pattern.
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　解析Ⅰ   ■設計図"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■外形"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■諸量"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■各種設計"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■設計基準"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■歯面基準"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■歯面"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■会線"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■触線"

        ' A new group starts directly after the previous one with no blank line between them. Only
        ' the label text marks the boundary.
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　解析Ⅱ   ■速度"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■すべり率"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■曲率"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■歯あたり"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■切り下げ"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■クラウニング"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■歯形修正"

        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　解析Ⅲ   ■データ出力"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■データ入力"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■DXF 変換"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■動画制作"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■動画再生"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■立体制作"
        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　　　　　　　■立体再生"

        Instance.TextBox77.Text &= vbNewLine & "　　　  　  　解析Ⅳ   ■強度"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【2】解析は多角的に，設計にフィードバックすることができます．"
        ' Long sentences are split by hand across several appended lines, and each continuation
        ' carries its own indentation. The layout therefore depends on these manual breaks rather
        ' than on the text box wrapping lines itself.
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 ■解析の内容は設計，加工，評価そして歯車性能等々と密接な関係にあ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 　　ります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 ■解析により，設計したウォームギヤの全体および詳細な実像を総合的"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 　　に評価し，設計にフィードバックすることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 ■歯面データ出力により外部との連携範囲，応用範囲を飛躍的に広げ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 　　ます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 ■歯面データは，外形および歯形，はすじ，母線等の歯面上曲線等の"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 　　各種データです．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 ■ＣＡＤにおける歯面の作図，モデリング，諸解析等への応用が期待さ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 　　す．また，各種解析ソフトのデータや歯面のNC加工の数値データ，"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　 　　歯面形状評価時の基準歯面データとしての応用が期待されます．"

        Instance.TextBox77.Text &= vbNewLine & "　　　【3】解析項目の詳細は各項目のHELP（取説）を参照ください．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－表示－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【1】表示設定，歯車設定，解析詳細設定等により細かな解析が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【2】多くの視点から表現し詳細な把握を可能とします．"
        Instance.TextBox77.Text &= vbNewLine

        '　解析図
        Dim AA77 = GetExeAppPath() + "\System\画像\解析\解析ソフト②.png"
        ' The path joins the folder returned by GetExeAppPath with a fixed relative path, so
        ' System\画像\解析 has to sit under that folder. Image.FromFile keeps the file open while the
        ' image exists and throws if the file is absent or not a valid image. Because loading runs
        ' after the text is written, a failure leaves the new text beside the previous picture.
        Dim tt77 As Image = Image.FromFile(AA77)
        ' The picture box and the freshly loaded image are handed to SetPageImage. That method
        ' decides how the image is placed and what happens to the one shown before.
        SetPageImage(Instance.PictureBox1, tt77)

    End Sub

    ''' <summary>
    ''' Builds the page on design goals: size reduction, strength, wear resistance, lubrication,
    ''' manufacture and evaluation. Each goal is paired with the analyses that guide it. Unlike the
    ''' other topic pages, this one has no dashed title banner.
    ''' </summary>
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click

        ' Clears the previous topic and leaves one leading line break, as on the other pages.
        Instance.TextBox77.Text = vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－小型化－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】小型化を計る場合，最低限のかみあいを確保する必要があります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ここでは，外形，歯面，会線，かみあい率等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－強度－"
        Instance.TextBox77.Text &= vbNewLine
        ' The first line of this item is indented with full-width spaces, but its continuation
        ' line uses half-width spaces. How well they align depends on the character widths of the
        ' text box's font.
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】転位により，切り下げを防止したり歯形形状を変形させることにより，"
        Instance.TextBox77.Text &= vbNewLine & "           　強度ＵＰを計ることができます． "
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ここでは，歯面，切り下げ，切り下げ指標等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－耐摩耗性－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】相対曲率を小さくすることにより耐摩耗性の向上を計ることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ここでは，曲率，歯あたり等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－潤滑性－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】相対曲率最小方向とすべり方向を垂直に近づけることにより潤滑性を"
        Instance.TextBox77.Text &= vbNewLine & "           　向上させることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ここでは，すべり，曲率等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－製作－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯面データにより歯面を製作することができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】データ出力により正確な歯面データが得られます．"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－評価－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】測定データと歯面データにより歯面を評価することができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】データ出力により正確な歯面データが得られます．"
        Instance.TextBox77.Text &= vbNewLine

        '　解析図
        Dim AA77 = GetExeAppPath() + "\System\画像\解析\解析ソフト.png"
        ' Loads 解析ソフト.png, a different file from the 解析ソフト②.png used by Button14's page. Each
        ' handler's path must name a file that exists in the same folder.
        Dim tt77 As Image = Image.FromFile(AA77)
        SetPageImage(Instance.PictureBox1, tt77)


    End Sub

    ''' <summary>
    ''' Builds the helical-gear page. It covers support for helical gears, their advantage and
    ''' drawback, their effect on the contact ratio, and the note that a constant angular velocity
    ''' ratio is still transmitted.
    ''' </summary>
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click

        Instance.TextBox77.Text = vbNewLine

        Instance.TextBox77.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text &= vbNewLine & "　　　　◆　ヘリカルギヤ対応　"
        Instance.TextBox77.Text &= vbNewLine & " -----------------------------------------"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－ヘリカルギヤ対応－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】本ソフトはヘリカルギヤに対応しています．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ヘリカルギヤのメリットは，音が静かなことです．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】デメリットは，スラスト荷重対応が必要なことです．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ソフトの構成，扱いは複雑となり，解析結果，特性等が異なってきま"
        Instance.TextBox77.Text &= vbNewLine & "            す．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】かみあい率は大きく変化します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ただし，歯形論的に等角速度比の伝達は確保されます．"
        Instance.TextBox77.Text &= vbNewLine

        '　解析図
        Dim AA77 = GetExeAppPath() + "\System\画像\解析\ヘリカルギヤ対応.png"
        ' Same loading step as the other pages. If ヘリカルギヤ対応.png is missing, the exception is
        ' raised after the text has already been replaced.
        Dim tt77 As Image = Image.FromFile(AA77)
        SetPageImage(Instance.PictureBox1, tt77)

    End Sub

    ''' <summary>
    ''' Builds the longest page, on profile shift. It covers the advantages and drawbacks, how the
    ''' parameters split into standard, shifted, machining and operating sets, and the display types
    ''' that follow from that split.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        Instance.TextBox77.Text = vbNewLine

        Instance.TextBox77.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text &= vbNewLine & "　　　　◆　転位対応　"
        Instance.TextBox77.Text &= vbNewLine & " -----------------------------------------"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－転位対応－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】本ソフトは転位に対応しています．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】転位のメリットとして，アンダーカット防止，軸間距離変更，形状変更"
        Instance.TextBox77.Text &= vbNewLine & "            等が可能となります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】デメリットは，加工時の基本諸元と使用時の基本諸元が異なること"
        Instance.TextBox77.Text &= vbNewLine & "             です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】かみあい率も変化します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ただし，本歯車の特徴から，歯形論的に等角速度比の伝達は確保"
        Instance.TextBox77.Text &= vbNewLine & "            されます．"


        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－歯車状態と各種諸元－　　"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　　　【□】標準歯車に対して転位歯車や誤差等がある場合，諸元が異なり"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　ます．転位歯車や誤差等がある場合，以下のようにさらに細か"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　く諸元が分かれます．"



        Instance.TextBox77.Text &= vbNewLine
        ' This indented tree relies on leading full-width spaces and runs of ･ to show the
        ' machining and operating sets as children of the shifted set.
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　標準歯車･･････標準諸元"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　転位歯車等･･････転位諸元"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　　　　加工時･･････加工諸元"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　　　　使用時･･････使用諸元"

        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－転位表示タイプ－　　"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　　　【□】標準歯車の場合の解析の表示タイプは１つで標準諸元に従います．"


        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　　　【□】転位歯車や誤差等がある場合の解析の表示タイプとしては以下が"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　あります．"


        Instance.TextBox77.Text &= vbNewLine
        ' The two display types listed here each have their own page. Button19 explains the
        ' machining-based type and Button18 the operating-based type.
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　加工諸元系表示･･････加工諸元ベースの表示"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　使用諸元系表示･･････使用諸元ベースの表示　"



        Instance.TextBox77.Text &= vbNewLine

        '　解析図

        Dim AA77 = GetExeAppPath() + "\System\画像\解析\転位対応.png"
        ' Loads 転位対応.png in the same way as the other pages, so the same file-lookup and exception
        ' behaviour applies.
        Dim tt77 As Image = Image.FromFile(AA77)
        SetPageImage(Instance.PictureBox1, tt77)

    End Sub


    ''' <summary>
    ''' Explains the display based on machining parameters. Here the centre distance equals that of
    ''' the standard gear, and the display is centred on the pitch point, which lies on the line
    ''' joining the two gear centres.
    ''' </summary>
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click

        Instance.TextBox77.Text = vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－加工諸元系表示－　　"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図は加工諸元系表示の例です．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】表示は加工諸元に従います．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】加工諸元は使用諸元と異なり軸間距離が標準歯車と同じです．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】加工諸元の設計基準点（ピッチ点）は両歯車の歯車中心線上に"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　あり，この点を中心に表示されます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox77.Text &= vbNewLine


        '　解析図
        Dim AA77 = GetExeAppPath() + "\System\画像\解析\解析表示３.png"
        ' Loads 解析表示３.png, the example figure that the first text line of this page refers to as
        ' the diagram on the right.
        Dim tt77 As Image = Image.FromFile(AA77)
        SetPageImage(Instance.PictureBox1, tt77)
    End Sub

    ''' <summary>
    ''' Explains the display based on gear parameters. Its design reference point lies on the common
    ''' perpendicular of the two gear axes and serves as the origin of the reference coordinates for
    ''' the analysis figures.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click

        Instance.TextBox77.Text = vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－歯車諸元系表示－　　"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図は歯車諸元系表示の例です．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】表示は歯車諸元に従います．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯車諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　心に表示されます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ円筒はこの設計基準点を通ります．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ラック歯面はこの設計基準点を通り，ラック歯面に接する歯面は近く"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　を通ります．"
        Instance.TextBox77.Text &= vbNewLine


        ' 　解析図
        Dim AA77 = GetExeAppPath() + "\System\画像\解析\解析表示.png"
        ' Loads 解析表示.png, the example figure described on this page.
        Dim tt77 As Image = Image.FromFile(AA77)
        SetPageImage(Instance.PictureBox1, tt77)
    End Sub

    ''' <summary>
    ''' Explains the display based on operating parameters. The layout matches Button19's page line
    ''' for line, except that here the centre distance differs from that of the standard gear.
    ''' </summary>
    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        ' Clears the previous topic. Unlike the other handlers, there is no blank line between the
        ' Sub header and this reset, but the behaviour is identical.
        Instance.TextBox77.Text = vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－使用諸元系表示－　　"
        Instance.TextBox77.Text &= vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図は使用諸元系表示の例です．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】表示は使用諸元に従います．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】使用諸元は加工諸元と異なり軸間距離が標準歯車と異なります．"

        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】使用諸元の設計基準点（ピッチ点）は両歯車の歯車中心線上に"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　あり，この点を中心に表示されます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox77.Text &= vbNewLine


        ' 　解析図

        Dim AA77 = GetExeAppPath() + "\System\画像\解析\解析表示２.png"
        ' Loads 解析表示２.png, the example figure for this page, through the same GetExeAppPath-based
        ' path used by every other handler.
        Dim tt77 As Image = Image.FromFile(AA77)
        SetPageImage(Instance.PictureBox1, tt77)

    End Sub
End Class
