' Six button handlers each show one explanation page on gear coordinate systems and tooth-profile
' theory. Each handler replaces the whole contents of TextBox77 with a fixed block of Japanese
' lines. It then loads a matching PNG from a folder under the executable's path and passes it to
' SetPageImage. SetPageImage swaps the image in PictureBox1 and disposes the one it replaces, so
' the previous bitmap is released on every page switch. All six handlers write the text first and
' the image second, and all reach the controls through Instance.
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the page on gear 1 and the stationary coordinate system, whose origin O1 is where the
    ''' design reference plane meets gear 1's axis. The other five handlers follow the same
    ''' text-then-image shape, so a new page can be added by copying this one and changing the
    ''' strings and the file name.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' This is a plain assignment, unlike the appends that follow, so it discards the previous
        ' page. The page opens with an empty line. Every later string is prefixed with vbCrLf, so
        ' each lands on its own line, and an append of vbCrLf alone leaves a blank spacer line.
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf & "　　　　◆　歯車１と静止座標系　"
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－歯車－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】本歯車はインボリュートヘリコイドを共に歯面とする一対の平歯車です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】通常は小歯車（ピニオン）を歯車１，大歯車（ギヤ）を歯車２とします．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－静止座標系－　　"
        Instance.TextBox77.Text &= vbCrLf
        ' A sentence too long for one line is broken by hand. Its remainder goes in the next
        ' append and starts with full-width spaces, so it lines up under the text after the 【□】
        ' marker. Rewording a line means breaking it again the same way, because the text box does
        ' not wrap it for you.
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に歯車対と静止座標系を示します．歯車は歯車１を中心に構成し"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　ています．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１，２は角速度ω１，ω２で回転し動力を伝達します．図中の角速"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　度はベクトルで表わしています．回転は矢印方向右回転です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】静止座標は本歯車の基本座標で，設計基準面と歯車１軸の交点Ｏ１"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　を原点とする（Ｘ，Ｙ，Ｚ）座標です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図はこの座標系で表現しています．"
        Instance.TextBox77.Text &= vbCrLf
        ' The file name repeats the page heading. The path is fixed relative to the folder that
        ' GetExeAppPath returns, so the picture must ship at exactly this location and name. There
        ' is no Try block, so a missing or unreadable file throws out of the click handler before
        ' PictureBox1 changes. The new text then shows beside the previous page's picture.
        Dim myPath As String = GetExeAppPath() & "\System\画像\解析\歯車と静止座標系.png"
        Dim myImage As Image
        myImage = Image.FromFile(myPath)
        ' SetPageImage keeps myImage in PictureBox1 until the next page replaces it and disposes
        ' it. Disposing it also releases the lock on the PNG file that Image.FromFile holds while
        ' the image is alive.
        SetPageImage(Instance.PictureBox1, myImage)
    End Sub

    ''' <summary>
    ''' Shows the page on the design reference plane, the design reference point and the reference
    ''' coordinate system centred on point P. It is built the same way as the gear 1 page.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf & "　　　　◆　設計基準と基準座標系　"
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－設計基準－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に設計基準と基準座標系を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準は設計基準面と設計基準点です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】両歯車軸に垂直な平面がねじれ角零の場合の設計基準面です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】この設計基準面と両歯車軸の交点が歯車中心，歯車中心を結ぶ線が"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　歯車中心線です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】一般形の設計基準面は，この設計基準面を歯車中心線を軸にねじれ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　角分傾けたものです．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準点は，相対速度が零の歯車中心線上の点です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準点は，ねじれ角に無関係に決まります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面は設計基準をベースに設計基準点を中心として構成されます．ま"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　た，かみ合いの領域は設計基準点を中心に広がります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－基準座標系－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】基準座標系は歯車中心線上の設計基準点Ｐを原点とする（ｘｓ，ｙｓ，ｚｓ）"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　座標です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｓはこの座標系で表現しています．"
        Instance.TextBox77.Text &= vbCrLf
        ' The last section is a single line that applies the same definitions to profile-shifted
        ' gears. It is followed by one spacer line before the image is loaded.
        Instance.TextBox77.Text &= vbCrLf & "　－転位歯車の場合－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位歯車の場合も同様です．"
        Instance.TextBox77.Text &= vbCrLf
        ' This picture is the one the text refers to as shown on the right, so the file name must
        ' match the page for the explanation to make sense.
        Dim myPath As String = GetExeAppPath() & "\System\画像\解析\設計基準と基準座標系.png"
        Dim myImage As Image
        myImage = Image.FromFile(myPath)
        SetPageImage(Instance.PictureBox1, myImage)
    End Sub

    ''' <summary>
    ''' Shows the mirror page for gear 2, centred on the axis of gear 2 with origin O2 and axes XⅡ,
    ''' YⅡ, ZⅡ. The text clears and the image loads exactly as in the gear 1 handler.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf & "　　　　◆　歯車２と静止座標系　"
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－歯車２と静止座標系Ⅱ－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に歯車対と静止座標系Ⅱを示します．歯車は歯車２を中心に"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　構成しています．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】静止座標系Ⅱは設計基準面と歯車２軸の交点Ｏ２を原点とする"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　（ＸⅡ，ＹⅡ，ＺⅡ）座標です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｂはこの座標系で表現しています．"
        Instance.TextBox77.Text &= vbCrLf
        ' The file name uses the Roman numeral Ⅱ character, not the letters II. The path must
        ' contain that exact character to find the file.
        Dim myPath As String = GetExeAppPath() & "\System\画像\解析\歯車２と静止座標系Ⅱ.png"
        Dim myImage As Image
        myImage = Image.FromFile(myPath)
        SetPageImage(Instance.PictureBox1, myImage)
    End Sub

    ''' <summary>
    ''' Shows the first of three tooth-profile overview pages. It is the longest block and
    ''' introduces the virtual rack, the line of action and pressure angle, and the contact-trace
    ''' terms.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf & "　　　　◆　歯形概論①　"
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－歯形概論－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に歯車１，２と設計基準面，設計基準点を示します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】はじめに歯車１，歯車２と両歯車軸に垂直な平面を考えます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】両歯車軸に垂直な平面と両歯車軸の交点を歯車中心，歯車中心を"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　結ぶ線を歯車中心線と呼びます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準面は，この設計基準面を歯車中心線を軸に一定角（ねじれ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　角）傾けたものです．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準点は，相対速度が零の歯車中心線上の点で，ねじれ角に"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　無関係に定まります．"
        Instance.TextBox77.Text &= vbCrLf
        ' The 【○】 and 【●】 markers are ordinary characters in the strings, like 【□】. TextBox77
        ' shows them as written and applies no formatting of its own.
        Instance.TextBox77.Text &= vbCrLf & "　　　【○】いま，設計基準点での歯車速度に等しい速度を有し，設計基準面に"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　垂直な平面を歯面とするラックを考えます．なお，この歯面は零に近"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　い厚みで無限大の強度を有する仮想の面です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】このラックにより両歯車を間接創成します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】これにより，等角速度比歯車が実現されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】歯面１，２はラック歯面の包絡面となりますが，この包絡面はインボ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　リュートヘリコイドになります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【○】次ベージの図に示すように，両歯面はラック歯面をはさんで反対側"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　にあり，歯面１，２とラックは同一直線で接触してかみあい条件を満"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　たします．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【○】従って，歯車１，２もまた線接触でかみあいます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【○】クラウニング等が施された場合には点接触になります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】接触点は歯車回転と共に空間上に接触点軌跡線（会線）を描きます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】設計基準面上の会線は設計基準点での歯面法線に一致し，設計基"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　準点を通る設計基準面上の直線となります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】これはかみあい条件より簡単に証明できます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】歯車中心線に垂直な設計基準点を通る直線をピッチ線（歯車中心"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　垂直線）と呼びます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】ピッチ線と歯面法線の角度が圧力角になります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】他方，接触点は歯車回転と共に歯面上に接触点軌跡線（触線）を描"
        Instance.TextBox77.Text &= vbCrLf & "　　　    　 きます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【●】会線，触線の用語は点接触食い違い軸歯車に関する横田氏の論文"
        Instance.TextBox77.Text &= vbCrLf & "　　　    　 （ソフト解説の参考文献参照）に従います．"
        Instance.TextBox77.Text &= vbCrLf
        ' The three overview pages use files whose names end in ①, ② and ③ to match their
        ' headings. Each handler loads only its own file.
        Dim myPath As String = GetExeAppPath() & "\System\画像\解析\歯形概論①.png"
        Dim myImage As Image
        myImage = Image.FromFile(myPath)
        SetPageImage(Instance.PictureBox1, myImage)
    End Sub

    ''' <summary>
    ''' Shows the second overview page, on the pitch cylinders, the pitch plane, the meshing
    ''' condition and the direction of force transmission.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf & "　　　　◆　歯形概論②　"
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf
        ' On this page each section heading is followed directly by its bullets. A lone vbCrLf
        ' append appears only between sections, unlike the earlier pages, which put a blank line
        ' after each heading.
        Instance.TextBox77.Text &= vbCrLf & "　－設計基準点とピッチ円筒－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準点が定まれば，この点で接するピッチ円筒が定まり両歯車"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　の外形バランスが決まります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－ピッチ平面ところがり接触－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準点で両ピッチ円筒に接し歯車中心線に垂直なピッチ平面が"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　定まり，設計基準面とピッチ線で交差します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ピッチ円筒とピッチ平面はピッチ線方向でころがり接触します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準面上成分の相対速度は設計基準点を中心とする円周方向"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　を向く相対速度場を形成します．従って，ラック歯形に立てた歯形法"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　線が設計基準点を通ることがかみ合い条件となります．また，かみ合"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　い条件を満たす点が接触点となります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－ピッチ平面と歯車速度－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準点での歯車速度はピッチ平面上に乗ります．ここで，歯車"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　１，２とラックの速度ベクトルの関係は，各種ピッチ，各種モジュール，"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　各種圧力角等と深い関係にあります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－歯形構成－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ラックの歯形はモジュールや圧力角をもとに，設計基準面上に設計"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　基準点を中心として構成されます．これにより，ラックの歯面や歯形，"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　諸元等が定まります．また，これに従って歯車１，２の諸元等も定ま"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　ります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－包絡面とインボリュートヘリコイド－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面１，２はラックの包絡面で，インボリュートヘリコイド歯面となりま"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－接触点－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に示すように，ラック歯面は平面でこの上には歯車１，２との接触"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　線が描かれます．他方，両歯車の歯面はラック歯面を挟んで反対側"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　にあります．従って，この接触線で，両歯車が線接触でかみ合うことに"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　なります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－会線と力の伝達方向－"
        ' The page closes on the line of action through the design reference point. Its picture,
        ' loaded next, is the one the contact-line section refers to.
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準面上の接触点軌跡線（会線）は設計基準点を通る共通歯面"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　法線に一致し，力の伝達方向となります．"
        Instance.TextBox77.Text &= vbCrLf
        Dim myPath As String = GetExeAppPath() & "\System\画像\解析\歯形概論②.png"
        Dim myImage As Image
        myImage = Image.FromFile(myPath)
        SetPageImage(Instance.PictureBox1, myImage)
    End Sub

    ''' <summary>
    ''' Shows the third overview page, covering contact traces, machining, sliding, relative
    ''' curvature, tooth bearing, undercut and crowning. Its sections are laid out the same way as
    ''' on the second page.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf & "　　　　◆　歯形概論③　"
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－触線と歯あたり－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】点接触の場合，歯あたり，摩耗等は歯面上の接触点軌跡線（触線）"
        Instance.TextBox77.Text &= vbCrLf & "　　　    　を中心に発生します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－歯形論と加工論－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】加工理論や評価理論は歯形論を基に展開されます．実際の加工では"
        Instance.TextBox77.Text &= vbCrLf & "　　　    　ラックやピニオン，ホブ等により加工されます．NC加工機による数値加"
        Instance.TextBox77.Text &= vbCrLf & "　　　    　工も可能です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－すべり－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】相対速度は瞬間軸のまわりの回転運動になります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】すべりは歯車速度１と２の相対速度により発生し，摩耗因子の１つにな"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　まります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】接触点でのこの相対速度の方向は歯面接線方向であり，すべり方向，"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　摩耗方向となります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－相対曲率－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】相対曲率は摩耗と関係します．大きいほど摩耗しやすいと言えます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－歯あたり－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯あたりはかみあい，摩耗等に関係します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】接触点での瞬間的な歯あたりは歯面１，２で同じですが，各歯車の"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　回転後の歯あたりは瞬間的歯あたりの軌跡で，歯面上の触線に沿"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　って現れます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－切り下げ－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯数が小さいと切り下げが発生します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】切り下げを防止するには歯数を多くとることが有効です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯数を多くとることができない場合は，転位させることが有効です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】また，圧力角，ねじれ角等を大きくとることにより切り下げを小さくで"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　きます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－クラウニング－　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】実際の歯車には軸角の誤差があり，これによる片あたり，そして片"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　あたりによる騒音が発生します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】これを防ぐため歯面にクラウニングが施されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計時にはクラウニングによる片あたり防止効果のシミレーション評"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　価が必要となります．"
        Instance.TextBox77.Text &= vbCrLf
        ' As in every handler, the image is loaded only after TextBox77 is fully rebuilt. If the
        ' load fails, the text is already on screen.
        Dim myPath As String = GetExeAppPath() & "\System\画像\解析\歯形概論③.png"
        Dim myImage As Image
        myImage = Image.FromFile(myPath)
        SetPageImage(Instance.PictureBox1, myImage)
    End Sub

    ''' <summary>
    ''' Swaps the image shown in a PictureBox and frees the one it replaces. Each handler calls it
    ''' once per page view with a freshly loaded image.
    ''' </summary>
    Private Sub SetPageImage(pb As PictureBox, img As Image)
        ' The current image is read before the assignment, because afterwards pb.Image already
        ' returns the new one and the old reference would be lost without being disposed.
        Dim old As Image = pb.Image
        ' Assigning first and disposing second means the box never holds a disposed image, which
        ' it would fail to paint. On the first page shown, old is Nothing, so nothing is disposed.
        pb.Image = img
        ' The caller must pass an image the box does not already hold, or it would dispose the
        ' picture it is showing. Every handler here loads a new Image, so old is never the same
        ' object as img.
        If old IsNot Nothing Then old.Dispose()
    End Sub
End Class
