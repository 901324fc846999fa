' Holds the Click handlers of the HomeManualForm2 help screen for tooth-profile modification, each
' of which shows one help page on the form reached through Instance. Every handler follows the
' same pattern: it rebuilds the text of TextBox6 line by line and then loads a matching PNG from
' the application's System folder into PictureBox7 through SetPageImage. The handlers share only
' those two controls, so the page from the most recent click replaces the previous one, and they
' can run in any order. The page topics are the general explanation, failure examples, the
' analysis software, profile design parameters, display magnification, the contact-point
' trajectory diagram, the characteristic diagram and the tooth-surface diagram.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the main explanation page, the longest page here, and the only one that lists the
    ''' design-and-evaluation procedure.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click

        ' This is an assignment, not an append, so it discards whatever page another handler left
        ' in TextBox6. Every handler begins this way.
        Instance.TextBox6.Text = vbCrLf
        ' Each append rereads the Text property, adds a line break and then the new line. After
        ' this statement the text is CR LF, CR LF, dashes, so the banner appears on the third
        ' visible line, below two blank lines.
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　解説　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        ' This line holds only full-width spaces, so it shows as blank while keeping the same
        ' spacing as the other banners.
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　【解説】"
        ' Appending an empty string after vbCrLf produces a blank line, and the pages use this to
        ' separate paragraphs.
        Instance.TextBox6.Text &= vbCrLf & ""
        ' Sentences are broken by hand across two appends. The second part starts with full-width
        ' spaces so that it lines up under the text after the bracket marker. Rewording a sentence
        ' means moving the split and keeping that indent.
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】低騒音化を図る方法としては歯形精度を上げる方法がありますが限"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　度があります．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】 本ソフトはさらなる低騒音化を追求する歯形修正の最適化ソフトです．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　【歯形修正と最適化】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－歯形修正と最適化－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ピッチ誤差や負荷変形により歯先の角あたりが発生し騒音が発生し"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ピッチ誤差による角あたりは歯形精度により角あたり時間を短縮する"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　ことができます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】しかしながら歯形精度向上により完全に回避することは難しいと言え"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】また，歯形精度の大幅な向上は加工機の開発が必要となってきます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】さらなる低騒音化を図る方法としては歯形修正がありますが，必ずし"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　も最適化が図られていません．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】本ソフトにより歯形修正の最適化を図ることができます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－条件－"
        Instance.TextBox6.Text &= vbCrLf & ""
        ' The conditions section states that calculation is shown for the right flank, and that
        ' the left flank and left-hand helix are covered by symmetry. Keep this text in step with
        ' the screens it describes.
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】設計および評価は設計基準点を通り歯車１軸に垂直な平面上の修正"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　歯形および会線（接触点軌跡線）を考えます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】歯形軌跡と特性は右歯面で計算表示します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【※】左歯面の場合は，歯車中心線を軸として右歯面の場合と線対称となり"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【※】左ねじれの場合は，右ねじれの場合と同じです．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【■】修正歯面表示の場合は左右ねじれ，左右歯面の設定が有効です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－解析時間－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】　歯形と接触点の軌跡を求めるのは簡単でなく時間もかかります．"
        Instance.TextBox6.Text &= vbCrLf & ""
        ' The numbered steps, from basic design to redesign, are plain text. Nothing here enforces
        ' that order in the program.
        Instance.TextBox6.Text &= vbCrLf & "　【解析手順】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】　①基本諸元設計"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】　②歯車設定および表示設定"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】　③歯形設計"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】　④解析データファイル作成　　※数値計算に時間かかります"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】　⑤評価"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】　⑥再設計　　・①～⑤を繰り返しOKであれば終了です．　"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　【評価】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】　歯形接触点軌跡図と特性図表示（データファイル表示）"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　　　　(評価１)　　歯形と接触点の軌跡図を評価します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　　　　(評価２)　　特性図を評価します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】　修正歯面表示"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　　　　(評価３)　　修正歯面を評価します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' The image path is the result of GetExeAppPath followed by a fixed relative folder with
        ' backslash separators. Each page's image file name matches its topic, so renaming a file
        ' on disk means changing the string here.
        Dim path As String = GetExeAppPath() + "\System\画像\歯形修正\解説.png"
        ' Image.FromFile throws if the file is missing or is not a readable image. There is no Try
        ' block, so the exception leaves the Click handler. Because the text was already replaced
        ' above, a failed load leaves the new text beside the previous picture.
        Dim f As System.Drawing.Image = Image.FromFile(path)
        ' All handlers target the same picture box, so the image shown is always the one for the
        ' last page clicked.
        SetPageImage(Instance.PictureBox7, f)

    End Sub
    ''' <summary>
    ''' Shows a second explanation page on failure cases: too little modification leaves edge
    ''' contact, and too much causes tapering or shortening of the tooth.
    ''' </summary>
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click

        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　解説２　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　【解説２】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】 歯形修正のＮＧ例を示します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－ＮＧ例　歯形修正が小さい場合－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形修正が小さい場合のＮＧ例を示します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】歯形修正の量が不足すると角あたりが残り充分な効果が得られ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　ません．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－ＮＧ例　歯形修正が大きい場合－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形修正が大きい場合のＮＧ例を示します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】歯形修正の量が大きすぎると先細りやショートが発生します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' This uses the same folder as the first explanation page, with a different file name for
        ' the failure-case figure.
        Dim path As String = GetExeAppPath() + "\System\画像\歯形修正\解説２.png"
        Dim f As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox7, f)

    End Sub
    ''' <summary>
    ''' Shows the page on the analysis software. It describes the two-pair model of adjacent tooth
    ''' profiles and the numerical method, and it points the reader to the figure on the right.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　解析と解析ソフト　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　－ソフト開発－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】接触点の移行メカニズムを解明するために解析ソフトを開発しま"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　した．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－解析内容－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】第1に隣り合う歯形対に対する歯形と接触点の軌跡の計算です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】第２に接触点軌跡上の諸評価値の計算です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】これらは，ピッチ誤差、歯形修正等の有無にかかわらず可能です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－隣り合う歯形の構成－"
        Instance.TextBox6.Text &= vbCrLf & ""
        ' This line refers to the figure that the statements at the end of this handler load into
        ' PictureBox7, so text and image must stay paired.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】右図参照ください．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】まず，一対２組(m、n)の隣り合う歯形を考え、m組の歯形１にピツ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　チ誤差を与えます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】次に，歯形２の組を回転させ歯形１に接触させます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】この場合，m，n組のいずれかで歯面が接触します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】回転と共に描く歯形と接触点の軌跡を求めれば，接触点の移行メ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　カニズムが解明できます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－計算方法－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】数式より求めることは容易でなくここでは数値解析を用いました．"
        Instance.TextBox6.Text &= vbCrLf & ""
        ' The wording here describes the analysis as converging with a second-order calculation
        ' instead of a third-order one. This is descriptive text only and has no effect on any
        ' computation in this class.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】この計算には３次の計算が必要ですが，ここでは２次の計算で"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　収束させ時間短縮を計っています．"
        Instance.TextBox6.Text &= vbCrLf & ""


        ' Two blank source lines separate the text from the image load. The load itself follows
        ' the same pattern as in the other handlers.
        Dim path As String = GetExeAppPath() + "\System\画像\歯形修正\解析ソフト.png"
        Dim f As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox7, f)


    End Sub
    ''' <summary>
    ''' Shows the page on profile design parameters. It explains that the values appear after an
    ''' analysis run or a calculation button press, and that the composite profile appears only
    ''' after analysis.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　歯形設計　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　【歯形設計諸元】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【※】修正歯形の諸元です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－歯形設計諸元－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形設計諸元を示します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】解析が実行されると表示されます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】また，計算ボタンを押すと計算表示されます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ただし，複合歯形の表示は解析実行の後に表示されます．"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' The file name used here differs from this page's heading, so match the file by this
        ' string, not by the topic name.
        Dim path As String = GetExeAppPath() + "\System\画像\歯形修正\設定２.png"
        Dim f As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox7, f)


    End Sub

    ''' <summary>
    ''' Shows the short display-magnification page. Unlike the other handlers, it omits the dashed
    ''' banner, so its text starts directly with the section heading after one blank line.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        ' Only this page skips the banner. Adding one means inserting the same four appends used
        ' by the other handlers right after this assignment.
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　【各種】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－表示倍率－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】各項目の倍率を指定してください．"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' The image load follows the same pattern and has the same failure behaviour as in the
        ' other handlers.
        Dim path As String = GetExeAppPath() + "\System\画像\歯形修正\各種.png"
        Dim f As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox7, f)
    End Sub
    ''' <summary>
    ''' Shows the page on the contact-point trajectory diagram, presented as the main tool for
    ''' judging a profile modification.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click

        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　歯形接触点軌跡図　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　－歯形接触点軌跡図－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形接触点軌跡図は歯形修正を評価する最大のツールです．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形接触点軌跡図により角あたりや広角あたりの有無が直感的"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　に判断できます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】角あたりや広角あたりでは，すべり率や相対曲率が無限となる為"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　騒音が発生します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' The image file name equals the page heading, and the next two handlers follow the same
        ' pattern.
        Dim path As String = GetExeAppPath() + "\System\画像\歯形修正\歯形接触点軌跡図.png"
        Dim f As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox7, f)
    End Sub
    ''' <summary>
    ''' Shows the characteristic-diagram page, which relates sliding ratio, relative curvature and
    ''' angular-velocity ratio to noise.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click

        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　特性図　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　－特性図－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】特性図により歯形修正を評価することができます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】すべり率や相対曲率が大きい場合，より大きい騒音が発生しま"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】すべり率や相対曲率が無限の場合，特に大きな騒音が発生し"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】角速度比も変化が大きいと騒音に影響します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' This handler loads the characteristic-diagram image, which is a different file from the
        ' one used by the evaluation steps listed on the main explanation page.
        Dim path As String = GetExeAppPath() + "\System\画像\歯形修正\特性図.png"
        Dim f As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox7, f)
    End Sub
    ''' <summary>
    ''' Shows the tooth-surface diagram page, which warns that over-modification causes tip
    ''' shortening and tapering.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click

        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　歯面図　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　－歯面図－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯面図により歯形修正を評価することができます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形修正が過修正の場合，歯先ショートや歯形の先細りが発"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　生します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' This is the last page handler. Like the others, it replaces PictureBox7's image only
        ' after the text is written.
        Dim path As String = GetExeAppPath() + "\System\画像\歯形修正\歯面図.png"
        Dim f As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox7, f)

    End Sub

End Class
