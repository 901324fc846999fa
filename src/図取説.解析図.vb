' Fills the help pane with a Japanese user guide for the analysis-figure screen and puts a
' matching screenshot beside it. ButtonA3_Click first writes a general guide and image, then
' checks three radio buttons on MDIParent1. Each checked button replaces both the text and the
' image with a variant (crowning panel, tooth profile modification or tooth surface). The checks
' run in a fixed order of 8, 7 and 9, so if more than one were checked the last one checked would
' be the one shown. All output goes to TextBox3 and PictureBox3 reached through Instance, not
' through Me.
Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the guide text one line at a time, then shows an image loaded from the application
    ''' folder; the radio-button checks below may discard both and rebuild them.
    ''' </summary>
    Private Sub ButtonA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA3.Click

        ' Plain assignment rather than &= clears whatever guide text a previous click left, and
        ' the text starts with an empty line.
        Instance.TextBox3.Text = vbCrLf
        '===================================
        '解析図
        '----------------------------------
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        ' The title line sits between two dashed rules; each line, rules included, is prefixed
        ' with vbCrLf, so the three appends give three separate lines.
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析図　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"

        ' A bare vbCrLf adds an empty line; every entry below is followed by one, which leaves a
        ' blank line between entries.
        Instance.TextBox3.Text &= vbCrLf
        ' Section headings are wrapped in dashes and name where the controls sit on screen, here
        ' the buttons at the upper left: home, basic design, characteristic charts 1 and 3, and
        ' help.
        Instance.TextBox3.Text &= vbCrLf & "　－ボタン類（左上部）－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　基本諸元設計へ　　：基本諸元設計へ移動します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】特性図１へ　　：特性図１へ移動します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】特性図３へ　　：特性図３へ移動します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox3.Text &= vbCrLf
        ' The general guide lists both progress readouts, one for each gear's full-tooth-surface
        ' calculation; the radio button 9 variant repeats them.
        Instance.TextBox3.Text &= vbCrLf & "　－進度表示（左中部）－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯車１の全歯面進度　　：歯車１の全歯面計算時の進度を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯車２の全歯面進度　　：歯車２の全歯面計算時の進度を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' Covers the progress of building tooth profile modification data; the radio button 7
        ' variant moves this into its own button list.
        Instance.TextBox3.Text &= vbCrLf & "　－歯形修正データ作成進度(%)－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯形修正データ作成時の進度を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' Does not explain the detailed settings here and sends the reader to the detailed
        ' settings entry in the guide's left-hand contents.
        Instance.TextBox3.Text &= vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－諸量（左下部）－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】諸量を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－図表示（右主要部）－"
        Instance.TextBox3.Text &= vbCrLf
        ' The four figure views (plan, front, right side, perspective) are marked with a star,
        ' unlike the square-marked notes that follow.
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' One sentence is split over two appends; the second line is padded with full-width spaces
        ' so its text lines up under the first.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】座標　　：図中の座標は歯車１の歯車中心Ｏ1を原点とする静"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　止座標（Ｘ，Ｙ，Ｚ）です．"
        Instance.TextBox3.Text &= vbCrLf
        ' The ※ mark sets apart definitions (gear center, gear center line) from the plain-square
        ' notes around them.
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
        Instance.TextBox3.Text &= vbCrLf
        ' Defines the fixed axes: X along the gear center line, Z along the gear 1 axis, Y
        ' perpendicular to both, with the origin at gear 1's center O1.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】静止座標のＸは歯車中心線方向，Ｚは歯車１軸方向，ＹはＸと"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　Ｚに垂直な方向にとります．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｓ１は歯車１軸，Ｓ２は歯車２軸を示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' Scales are drawn along the top and left edges of the figure, in millimetres.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox3.Text &= vbCrLf
        ' The last three entries cover copy to the clipboard, printing and print preview, and they
        ' close every variant of the guide.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox3.Text &= vbCrLf
        '----------------------
        Dim FilePass3 As String = GetExeAppPath() & "\System\画像\解析図\解析図　解析図Ｗ.png"
        ' Image.FromFile throws when the file is missing or is not a readable image, and the
        ' handler does not catch it, so the text already written stays while the image is not
        ' updated.
        Dim Image3 As Image = Image.FromFile(FilePass3)
        ' The general screenshot is set even when a radio button below is checked; it is then
        ' replaced at once by that variant's image.
        SetPictureImage(Instance.PictureBox3, Image3)
        '----------------------------
        If MDIParent1.RadioButton8.Checked = True Then
            ' With radio button 8 checked, the general guide is thrown away and replaced by the
            ' crowning-panel variant, which starts with a note that most entries are shared across
            ' the figures.
            Instance.TextBox3.Text = vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　【解析図】"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】一部を除き各図共通です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－解析図専用　ボタン類（左上部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　基本諸元設計へ　　：基本諸元設計へ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            ' Only this variant describes the crowning panel of analysis figure 1: a quick check
            ' of whether the contact point is inside or outside the tooth surface, and the
            ' progress of the detailed evaluation in percent.
            Instance.TextBox3.Text &= vbCrLf & "　－解析図１専用　クラウニングパネル－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】簡易評価　　：接触点が歯面内か外かを示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】詳細進度　　：詳細評価の進度状況を（%）で表示します．"
            Instance.TextBox3.Text &= vbCrLf
            ' The home button is listed apart from the figure-specific buttons, under the general
            ' upper-left heading; the later variants follow the same split.
            Instance.TextBox3.Text &= vbCrLf & "　－ボタン類（左上部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－諸量（左下部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】諸量を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－図表示（右主要部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】平面図　　：平面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】正面図　　：正面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】右側面図　　：右側面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】斜視図　　：斜視図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】座標　　：図中の座標は歯車１の歯車中心Ｏ1を原点とする静"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　止座標（Ｘ，Ｙ，Ｚ）です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】静止座標のＸは歯車中心線方向，Ｚは歯車１軸方向，ＹはＸと"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　Ｚに垂直な方向にとります．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｐは設計基準点を示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｓ１は歯車１軸，Ｓ２は歯車２軸を示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】印刷　　：図を印刷します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
            Instance.TextBox3.Text &= vbCrLf
            '----------------------
            Dim FilePass8 As String = GetExeAppPath() & "\System\画像\解析図\解析図　クラウニング.png"
            Dim Image8 As Image = Image.FromFile(FilePass8)
            SetPictureImage(Instance.PictureBox3, Image8)
        End If
        '-----------------------
        If MDIParent1.RadioButton7.Checked = True Then
            ' Radio button 7 selects the tooth profile modification variant; the assignment resets
            ' the text, so any crowning text written above is lost if both buttons were checked.
            Instance.TextBox3.Text = vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　【解析図】"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】一部を除き各図共通です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－解析図専用　ボタン類（左上部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　基本諸元設計へ　　：基本諸元設計へ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            ' Unlike the general guide, which names characteristic charts 1 and 3, this variant
            ' lists a single link to the characteristic chart.
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】特性図へ　　：特性図へ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            ' The profile-modification progress entry wraps onto a second, padded line, as in the
            ' coordinate entries.
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯形修正データ作成進度(%)　　：歯形修正データ作成時の進"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　度を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－ボタン類（左上部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－諸量（左下部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】諸量を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－図表示（右主要部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】平面図　　：平面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】正面図　　：正面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】右側面図　　：右側面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】斜視図　　：斜視図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】座標　　：図中の座標は歯車１の歯車中心Ｏ1を原点とする静"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　止座標（Ｘ，Ｙ，Ｚ）です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】静止座標のＸは歯車中心線方向，Ｚは歯車１軸方向，ＹはＸと"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　Ｚに垂直な方向にとります．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｐは設計基準点を示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｓ１は歯車１軸，Ｓ２は歯車２軸を示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】印刷　　：図を印刷します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
            Instance.TextBox3.Text &= vbCrLf
            '----------------------
            Dim FilePass11 As String = GetExeAppPath() & "\System\画像\解析図\解析図　歯形修正.png"
            Dim Image11 As Image = Image.FromFile(FilePass11)
            SetPictureImage(Instance.PictureBox3, Image11)

        End If
        '-------------------------------
        If MDIParent1.RadioButton9.Checked = True Then
            ' Radio button 9 is checked last, so its tooth-surface text and image win over both
            ' earlier variants when more than one is checked.
            Instance.TextBox3.Text = vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　【解析図】"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】一部を除き各図共通です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－解析図専用　ボタン類（左上部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　基本諸元設計へ　　：基本諸元設計へ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－ボタン類（左上部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
            Instance.TextBox3.Text &= vbCrLf
            ' Only this variant keeps the per-gear full-tooth-surface progress readouts from the
            ' general guide, and it lists no profile-modification progress.
            Instance.TextBox3.Text &= vbCrLf & "　－進度表示（左中部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯車１の全歯面進度　　：歯車１の全歯面計算時の進度を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯車２の全歯面進度　　：歯車２の全歯面計算時の進度を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－諸量（左下部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】諸量を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－図表示（右主要部）－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】平面図　　：平面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】正面図　　：正面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】右側面図　　：右側面図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】斜視図　　：斜視図を表示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】座標　　：図中の座標は歯車１の歯車中心Ｏ1を原点とする静"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　止座標（Ｘ，Ｙ，Ｚ）です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】静止座標のＸは歯車中心線方向，Ｚは歯車１軸方向，ＹはＸと"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　Ｚに垂直な方向にとります．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｐは設計基準点を示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｓ１は歯車１軸，Ｓ２は歯車２軸を示します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】印刷　　：図を印刷します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
            Instance.TextBox3.Text &= vbCrLf
            '----------------------
            Dim FilePass12 As String = GetExeAppPath() & "\System\画像\解析図\解析図　歯面.png"
            Dim Image12 As Image = Image.FromFile(FilePass12)
            SetPictureImage(Instance.PictureBox3, Image12)
        End If
        '--------------------------

    End Sub


End Class
