' Fills the help panels of the form reached through Instance with fixed Japanese explanations of
' analysis figure 1, analysis figure 2 and analysis figure C, each paired with a screenshot. Every
' click handler follows the same sequence: it resets a TextBox with one plain assignment, appends
' heading and item lines by repeated concatenation, then builds a PNG path from GetExeAppPath and
' hands the loaded image to SetPictureImage. Figure 1 text goes to TextBox1 and PictureBox2,
' figure 2 text to TextBox5 and PictureBox5, and figure C text to TextBox11 and PictureBox11. The
' two detailed-figure handlers also read MDIParent1.RadioButton9 and, when it is checked, replace
' both text and picture with a reduced variant. Within these handlers, images reach the boxes only
' through SetPictureImage, which disposes whatever the box held before.
Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the analysis figure 1 screen guide into TextBox1, grouped by screen region (top-left
    ''' buttons, top-left contact display, mid-left settings, bottom-left quantities, right-hand
    ''' drawing area). It then shows the matching screenshot in PictureBox2, after which the
    ''' RadioButton9 branch may redo both text and picture.
    ''' </summary>
    Private Sub ButtonD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD3.Click
        ' Plain assignment discards whatever an earlier help button left in TextBox1; every
        ' following line uses &= so the text accumulates. The panel starts with a blank line
        ' because the first value is a lone NewLine.
        Instance.TextBox1.Text = ControlChars.NewLine '改行
        ' Each &= reads the whole Text back and writes a longer string into the property; after
        ' this line the text is CR LF, CR LF, then the dashed rule.
        Instance.TextBox1.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　　◆　解析図１　"
        Instance.TextBox1.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox1.Text &= ControlChars.NewLine

        ' Section headings carry a shallow full-width indent and items a deeper one with a bracket
        ' marker; the bare NewLine appended after each entry leaves a blank line between entries.
        Instance.TextBox1.Text &= ControlChars.NewLine & "　－ボタン類（左上部）－"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        ' This entry and the contact display section below appear only in the full text; the
        ' RadioButton9 variant leaves them out.
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】特性図１へ　　：特性図１へ移動します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　－片あたり表示（左上部）－"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】簡易評価　　：接触点が歯面内か外かを示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】詳細進度　　：詳細評価の進度状況を（%）で表示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　－諸量（左下部）－"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】諸量を表示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　－図表示（右主要部）－"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        ' The coordinate description is split over two appended lines, the second padded so the
        ' wrapped part sits under the explanation; the axis-direction entry below uses the same
        ' wrap.
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】座標　　：図中の座標は歯車１の歯車中心Ｏ1を原点とする静"
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　　　　　　　　　　　止座標（Ｘ，Ｙ，Ｚ）です．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】静止座標のＸは歯車中心線方向，Ｚは歯車１軸方向，ＹはＸと"
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　　　　　Ｚに垂直な方向にとります．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】Ｓ１は歯車１軸を示します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox1.Text &= ControlChars.NewLine
        Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox1.Text &= ControlChars.NewLine

        ' The path is the value of GetExeAppPath joined to a relative path under System\画像\歯車１図,
        ' so the image is found only when that folder sits where GetExeAppPath points.
        Dim FilePath1 As String = GetExeAppPath() & "\System\画像\歯車１図\歯車１図　歯車１図Ｗ.png"
        ' Image.FromFile throws if the file is missing or is not a readable image, which ends the
        ' handler here with the text already written; the loaded image also keeps its file open
        ' until it is disposed.
        Dim Image1 As Image = Image.FromFile(FilePath1)
        ' Swapping through SetPictureImage disposes the screenshot previously shown in PictureBox2
        ' instead of leaving it alive.
        SetPictureImage(Instance.PictureBox2, Image1)

        ' When RadioButton9 on MDIParent1 is checked, the text and picture just produced are
        ' replaced wholesale, so the first file is still loaded and must exist even though the
        ' checked case never leaves it on screen.
        If MDIParent1.RadioButton9.Checked Then
            ' Restarting with plain assignment drops everything written above, including the title
            ' block, so the reduced text has no heading.
            Instance.TextBox1.Text = ControlChars.NewLine '改行

            ' The reduced list keeps every section of the full one except the
            ' move-to-characteristic-figure button and the contact display section with its simple
            ' evaluation and progress entries.
            Instance.TextBox1.Text &= ControlChars.NewLine & "　－ボタン類（左上部）－"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　－諸量（左下部）－"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】諸量を表示します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　－図表示（右主要部）－"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】平面図　　：平面図を表示します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】正面図　　：正面図を表示します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】右側面図　　：右側面図を表示します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【★】斜視図　　：斜視図を表示します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】座標　　：図中の座標は歯車１の歯車中心Ｏ1を原点とする静"
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　　　　　　　　　　　止座標（Ｘ，Ｙ，Ｚ）です．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】静止座標のＸは歯車中心線方向，Ｚは歯車１軸方向，ＹはＸと"
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　　　　　Ｚに垂直な方向にとります．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】Ｐは設計基準点を示します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】Ｓ１は歯車１軸を示します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】コピー　　：クリップボードにコピーされます．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】印刷　　：図を印刷します．"
            Instance.TextBox1.Text &= ControlChars.NewLine
            Instance.TextBox1.Text &= ControlChars.NewLine & "　　　【□】プレビュー　　：図印刷のプレビューです．"
            Instance.TextBox1.Text &= ControlChars.NewLine

            Dim FilePath1wm As String = GetExeAppPath() & "\System\画像\歯車１図\歯車１図　歯面.png"
            Dim Image1wm As Image = Image.FromFile(FilePath1wm)
            ' This second call disposes the image loaded moments earlier, leaving only the
            ' alternative screenshot in PictureBox2.
            SetPictureImage(Instance.PictureBox2, Image1wm)
        End If

    End Sub

    ''' <summary>
    ''' Writes a short overview of analysis figure 2 into TextBox5 and its screenshot into
    ''' PictureBox5; there is no RadioButton9 branch, so the result is the same whatever that
    ''' button's state.
    ''' </summary>
    Private Sub ButtonE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE1.Click
        ' Resets TextBox5, the panel shared by the three figure 2 help buttons, so only the most
        ' recently clicked topic remains.
        Instance.TextBox5.Text = ControlChars.NewLine '改行
        Instance.TextBox5.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　◆　概要　解析図２　"
        Instance.TextBox5.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】この図は歯車２単体を中心に描いたものです．"
        Instance.TextBox5.Text &= ControlChars.NewLine

        ' Figure 2 images come from the 歯車２図 folder, a sibling of the figure 1 folder under
        ' System\画像.
        Dim FilePath1 As String = GetExeAppPath() & "\System\画像\歯車２図\歯車２図　概要Ｗ.png"
        Dim Image1 As Image = Image.FromFile(FilePath1)
        ' Disposes whichever figure 2 screenshot the previous button left in PictureBox5.
        SetPictureImage(Instance.PictureBox5, Image1)

    End Sub

    ''' <summary>
    ''' Explains the detailed settings panel of analysis figure 2: the choice of drawing centre and
    ''' the magnification field with its stated range.
    ''' </summary>
    Private Sub ButtonE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE2.Click
        Instance.TextBox5.Text = ControlChars.NewLine '改行
        Instance.TextBox5.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　◆　詳細設定　"
        Instance.TextBox5.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　－図センター－"
        Instance.TextBox5.Text &= ControlChars.NewLine
        ' The two centre options named here are the gear 2 centre O2, origin of the stationary
        ' coordinates, and the design reference point P.
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】画面センターに位置する点を，歯車２の歯車中心すなわち静止座"
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　　　　標（ＸⅡ，ＹⅡ，ＺⅡ）の原点Ｏ2にするか，設計基準点Ｐにするか"
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　　　　選択します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　－倍率－"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】図の倍率を指定します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        ' The range 0.1 to 100 is display text only; nothing in this handler checks a
        ' magnification value.
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox5.Text &= ControlChars.NewLine

        ' This file name carries no figure prefix, only 詳細設定, inside the 歯車２図 folder.
        Dim FilePath1 As String = GetExeAppPath() & "\System\画像\歯車２図\詳細設定.png"
        Dim Image1 As Image = Image.FromFile(FilePath1)
        SetPictureImage(Instance.PictureBox5, Image1)

    End Sub

    ''' <summary>
    ''' Mirrors the figure 1 guide for analysis figure 2, writing to TextBox5 and PictureBox5 and
    ''' using gear 2 terms: origin O2, axes XⅡ, YⅡ, ZⅡ and shaft S2.
    ''' </summary>
    Private Sub ButtonE3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE3.Click
        Instance.TextBox5.Text = ControlChars.NewLine '改行
        Instance.TextBox5.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　◆　解析図２　"
        Instance.TextBox5.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox5.Text &= ControlChars.NewLine

        Instance.TextBox5.Text &= ControlChars.NewLine & "　－ボタン類（左上部）－"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        ' Appears only in the full text; the RadioButton9 variant omits it, and unlike the figure
        ' 1 guide there is no contact display section to drop.
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】特性図２へ　　：特性図２へ移動します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　－諸量（左下部）－"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】諸量を表示します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　－図表示（右主要部）－"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        ' The Roman numeral Ⅱ suffix on each axis keeps these coordinates distinct from the gear 1
        ' axes X, Y, Z.
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】座標　　：図中の座標は歯車２の歯車中心Ｏ2を原点とする静"
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　　　　　　　　　　止座標（ＸⅡ，ＹⅡ，ＺⅡ）です．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】静止座標のＸⅡは歯車中心線方向，ＺⅡは歯車２軸方向，ＹⅡ"
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　　　　はＸⅡとＺⅡに垂直な方向にとります．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】Ｓ２は歯車２軸を示します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox5.Text &= ControlChars.NewLine
        Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox5.Text &= ControlChars.NewLine

        ' Loaded unconditionally, as in the figure 1 handler, so this file must exist even when
        ' the checked branch below replaces it.
        Dim FilePath1 As String = GetExeAppPath() & "\System\画像\歯車２図\歯車２図　歯車２図Ｗ.png"
        Dim Image1 As Image = Image.FromFile(FilePath1)
        SetPictureImage(Instance.PictureBox5, Image1)

        ' Same MDIParent1.RadioButton9 test as the figure 1 handler, so both guides switch to
        ' their reduced form together.
        If MDIParent1.RadioButton9.Checked Then
            ' Starts the reduced text from a single NewLine, dropping the title block written
            ' above.
            Instance.TextBox5.Text = ControlChars.NewLine '改行

            Instance.TextBox5.Text &= ControlChars.NewLine & "　－ボタン類（左上部）－"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　－諸量（左下部）－"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】諸量を表示します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　－図表示（右主要部）－"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】平面図　　：平面図を表示します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】正面図　　：正面図を表示します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】右側面図　　：右側面図を表示します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【★】斜視図　　：斜視図を表示します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】座標　　：図中の座標は歯車２の歯車中心Ｏ2を原点とする静"
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　　　　　　　　　　止座標（ＸⅡ，ＹⅡ，ＺⅡ）です．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】静止座標のＸⅡは歯車中心線方向，ＺⅡは歯車２軸方向，ＹⅡ"
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　　　　　はＸⅡとＺⅡに垂直な方向にとります．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】Ｐは設計基準点を示します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】Ｓ２は歯車２軸を示します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】コピー　　：クリップボードにコピーされます．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】印刷　　：図を印刷します．"
            Instance.TextBox5.Text &= ControlChars.NewLine
            Instance.TextBox5.Text &= ControlChars.NewLine & "　　　【□】プレビュー　　：図印刷のプレビューです．"
            Instance.TextBox5.Text &= ControlChars.NewLine

            ' The following call disposes the full screenshot loaded above and leaves this one in
            ' PictureBox5.
            Dim FilePath1wm As String = GetExeAppPath() & "\System\画像\歯車２図\歯車２図　歯面.png"
            Dim Image1wm As Image = Image.FromFile(FilePath1wm)
            SetPictureImage(Instance.PictureBox5, Image1wm)
        End If

    End Sub

    ''' <summary>
    ''' Writes the analysis figure C overview into TextBox11 and its screenshot into PictureBox11;
    ''' the text describes four perspective views centred on gear 1 alone. No RadioButton9 check is
    ''' made here.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Instance.TextBox11.Text = ControlChars.NewLine '改行
        Instance.TextBox11.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox11.Text &= ControlChars.NewLine & "　　　　◆　概要　解析図C　"
        Instance.TextBox11.Text &= ControlChars.NewLine & " -----------------------------------------"
        Instance.TextBox11.Text &= ControlChars.NewLine
        Instance.TextBox11.Text &= ControlChars.NewLine & "　　　【□】この図は歯車１単体を中心に描いたものです．"
        Instance.TextBox11.Text &= ControlChars.NewLine
        Instance.TextBox11.Text &= ControlChars.NewLine & "　　　【□】４ケの斜視図を示します．"
        Instance.TextBox11.Text &= ControlChars.NewLine
        Instance.TextBox11.Text &= ControlChars.NewLine & "　　　【★】例えば転位量を変化させたときの歯面の変化状況が表現できます．"
        Instance.TextBox11.Text &= ControlChars.NewLine

        ' The folder 解析図C and the file name, which contains two spaces, one of them full-width,
        ' must match the file on disk exactly.
        Dim FilePath1 As String = GetExeAppPath() & "\System\画像\解析図C\解析図 C　概要.png"
        Dim Image1 As Image = Image.FromFile(FilePath1)
        SetPictureImage(Instance.PictureBox11, Image1)
    End Sub

    ''' <summary>
    ''' Replaces the picture in a PictureBox and disposes the image it held, so repeated help clicks
    ''' do not pile up undisposed images or keep their files open. It is Shared because it touches
    ''' only its arguments.
    ''' </summary>
    Private Shared Sub SetPictureImage(ByVal box As System.Windows.Forms.PictureBox, ByVal img As Image)
        ' The old reference is captured first because the assignment below overwrites the
        ' property.
        Dim old As Image = box.Image
        ' The new image is installed before the old one is disposed, so the box never points at a
        ' disposed image that a repaint could try to draw.
        box.Image = img
        ' When the box held no image there is nothing to dispose.
        If old IsNot Nothing Then old.Dispose()
    End Sub
End Class
