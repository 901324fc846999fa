' Fills the help window's explanation panes for four screens, two analysis figures and two
' characteristic charts, whenever a table-of-contents button is clicked. Every handler first
' resets one text box to a single line break and appends the help text one line at a time. It then
' loads a matching PNG from a folder under the executable's directory and passes it to
' SetPictureImage for the paired picture box. Each region writes only its own pair:
' TextBox11/PictureBox11, TextBox12/PictureBox12, TextBox9/PictureBox9 and TextBox6/PictureBox6.
' The handlers keep no state of their own beyond these controls, which they reach through
' Instance, so clicks can come in any order and the last click decides what is shown.
Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

#Region "解析図C"
    ''' <summary>
    ''' Shows the detail-settings help for analysis figure C. The Handles clause binds it to
    ''' Button16, so a button renamed in the designer needs this clause updated to match.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click '詳細設定
        ' Assigning instead of appending discards whichever help topic was shown before. The lone
        ' line break leaves an empty first line above the dashed banner.
        Instance.TextBox11.Text = vbCrLf '詳細設定
        Instance.TextBox11.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox11.Text += vbCrLf & "　　　　◆　詳細設定　"
        Instance.TextBox11.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　－図センター－"
        Instance.TextBox11.Text += vbCrLf
        ' Long sentences are split by hand across several appends, and full-width spaces indent
        ' the continuation pieces under the bullet text. Changing the wording means rebalancing
        ' these pieces so the continuation stays aligned.
        Instance.TextBox11.Text += vbCrLf & "　　　【□】画面センターに位置する点を，歯車１の歯車中心すなわち静止座"
        Instance.TextBox11.Text += vbCrLf & "　　　　　　　標（Ｘ，Ｙ，Ｚ）の原点Ｏ1にするか，設計基準点Ｐにするか選択し"
        Instance.TextBox11.Text += vbCrLf & "　　　　　　　ます．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　－倍率－"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox11.Text += vbCrLf
        ' This 0.1 to 100 range is only help text and limits nothing by itself, so it has to be
        ' edited by hand to stay in step with the zoom setting it describes.
        Instance.TextBox11.Text += vbCrLf & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox11.Text += vbCrLf
        ' The path is plain string concatenation onto GetExeAppPath(), and the relative part
        ' supplies its own leading backslash. For example, a result of C:\App gives
        ' C:\App\System\画像\解析図C\詳細設定.png.
        Dim strpath As String = GetExeAppPath() + "\System\画像\解析図C\詳細設定.png"
        ' Image.FromFile throws when the file is absent or is not a readable image, and nothing in
        ' this handler catches the exception. In that case the text box has already been filled,
        ' but the picture box keeps its old image. A successfully loaded image keeps its file open
        ' until it is disposed.
        Dim image11 As Image = Image.FromFile(strpath)
        ' This handler keeps no reference to image11 and never disposes it, so whatever happens to
        ' the previous picture is up to SetPictureImage.
        SetPictureImage(Instance.PictureBox11, image11)
    End Sub
    ''' <summary>
    ''' Shows the screen-layout help for analysis figure C: the button area, the four perspective
    ''' views, the coordinate conventions and the copy, print and preview commands.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click '解析図C

        Instance.TextBox11.Text = vbCrLf '解析図C
        Instance.TextBox11.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox11.Text += vbCrLf & "　　　　◆　解析図C　"
        Instance.TextBox11.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　－ボタン類（左上部）－"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　－図表示（右主要部）－"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【★】斜視図①　　：斜視図を表示します．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【★】斜視図②　　：斜視図を表示します．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【★】斜視図③　　：斜視図を表示します．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【★】斜視図④　　：斜視図を表示します．"
        Instance.TextBox11.Text += vbCrLf
        ' The coordinate description spans two appends. The second one starts with a longer run of
        ' full-width spaces so that it lines up after the label and colon.
        Instance.TextBox11.Text += vbCrLf & "　　　【□】座標　　：図中の座標は歯車１の歯車中心Ｏ1を原点とする静"
        Instance.TextBox11.Text += vbCrLf & "　　　　　　　　　　　　　止座標（Ｘ，Ｙ，Ｚ）です．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】静止座標のＸは歯車中心線方向，Ｚは歯車１軸方向，ＹはＸと"
        Instance.TextBox11.Text += vbCrLf & "　　　　　　　Ｚに垂直な方向にとります．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】Ｓ１は歯車１軸を示します．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox11.Text += vbCrLf
        Instance.TextBox11.Text += vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox11.Text += vbCrLf
        ' The file name contains a half-width space, so the PNG on disk must carry exactly the
        ' same name, space included, or FromFile throws as described above.
        Dim strpath As String = GetExeAppPath() + "\System\画像\解析図C\解析図 C.png"
        Dim image11 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox11, image11)
    End Sub
#End Region
#Region "解析図C２"
    ''' <summary>
    ''' Overview help for analysis figure C2. It writes to the pane pair TextBox12 and PictureBox12,
    ''' which is separate from figure C's pair, so the two topics do not overwrite each other.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click '解析図C２概要
        Instance.TextBox12.Text = vbCrLf '概要 解析図C２
        Instance.TextBox12.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox12.Text += vbCrLf & "　　　　◆　概要　解析図C２　"
        Instance.TextBox12.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】この図は歯車２単体を中心に描いたものです．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】４ケの斜視図を示します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【★】例えば転位量を変化させたときの歯面の変化状況が表現できます．"
        Instance.TextBox12.Text += vbCrLf
        ' This file name has a half-width space after 解析図 and a full-width space before 概要. Both
        ' must match the file on disk character for character.
        Dim strpath As String = GetExeAppPath() + "\System\画像\解析図C２\解析図 C２　概要.png"
        Dim image11 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox12, image11)
    End Sub
    ''' <summary>
    ''' Same settings text as figure C's Button16 handler, but aimed at TextBox12. A change to the
    ''' settings wording needs the same edit in both copies.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click '詳細設定
        Instance.TextBox12.Text = vbCrLf '詳細設定
        Instance.TextBox12.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox12.Text += vbCrLf & "　　　　◆　詳細設定　"
        Instance.TextBox12.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　－図センター－"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】画面センターに位置する点を，歯車１の歯車中心すなわち静止座"
        Instance.TextBox12.Text += vbCrLf & "　　　　　　　標（Ｘ，Ｙ，Ｚ）の原点Ｏ1にするか，設計基準点Ｐにするか選択し"
        Instance.TextBox12.Text += vbCrLf & "　　　　　　　ます．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　－倍率－"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox12.Text += vbCrLf
        ' The zoom limits quoted for C2 are the same as those quoted for figure C, 0.1 to 100.
        Instance.TextBox12.Text += vbCrLf & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox12.Text += vbCrLf
        ' C2 images come from their own folder, so the settings screenshot shown here can differ
        ' from the one under 解析図C even though the text is shared.
        Dim strpath As String = GetExeAppPath() + "\System\画像\解析図C２\詳細設定.png"
        Dim image11 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox12, image11)
    End Sub
    ''' <summary>
    ''' Layout help for C2. Apart from the target controls, the title and the image path, its lines
    ''' are identical to Button18's text for figure C.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click '解析図C２
        Instance.TextBox12.Text = vbCrLf '解析図C２
        Instance.TextBox12.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox12.Text += vbCrLf & "　　　　◆　解析図C２　"
        Instance.TextBox12.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　－ボタン類（左上部）－"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　－図表示（右主要部）－"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【★】斜視図①　　：斜視図を表示します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【★】斜視図②　　：斜視図を表示します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【★】斜視図③　　：斜視図を表示します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【★】斜視図④　　：斜視図を表示します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】座標　　：図中の座標は歯車１の歯車中心Ｏ1を原点とする静"
        Instance.TextBox12.Text += vbCrLf & "　　　　　　　　　　　　　止座標（Ｘ，Ｙ，Ｚ）です．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【※】歯車中心　　：歯車中心は設計基準面と歯車軸の交点です．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】静止座標のＸは歯車中心線方向，Ｚは歯車１軸方向，ＹはＸと"
        Instance.TextBox12.Text += vbCrLf & "　　　　　　　Ｚに垂直な方向にとります．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【※】歯車中心線　　：歯車中心線は２つの歯車中心を通る線です．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】Ｓ１は歯車１軸を示します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox12.Text += vbCrLf
        Instance.TextBox12.Text += vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox12.Text += vbCrLf
        ' Uses the same half-width space between 解析図 and the figure name as the figure C layout
        ' image.
        Dim strpath As String = GetExeAppPath() + "\System\画像\解析図C２\解析図 C２.png"
        Dim image11 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox12, image11)
    End Sub
#End Region
#Region "特性曲線１"
    ''' <summary>
    ''' Overview help for characteristic chart 1, shown in TextBox9 and PictureBox9. The PictureBox
    ''' argument passed to SetPictureImage, not the name of the image local, decides where the
    ''' picture appears.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click '概要
        Instance.TextBox9.Text = vbCrLf '概要 特性曲線１
        Instance.TextBox9.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox9.Text += vbCrLf & "　　　　◆　概要　特性図１　"
        Instance.TextBox9.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【★】この図は解析結果を示す特性図です．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】この図は切り下げ等の解析結果を示す最初の図です．"
        Instance.TextBox9.Text += vbCrLf
        ' Chart 1 images are read from the numbered 特性図１ folder, while chart 2 below reads the
        ' unnumbered 特性図 folder. Swapping the two folder names would show each chart the other's
        ' pictures.
        Dim strpath As String = GetExeAppPath() + "\System\画像\特性図１\概要.png"
        Dim image6 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox9, image6)
    End Sub
    ''' <summary>
    ''' Settings help for chart 1. It covers zoom and the feedback of tooth count and shift
    ''' coefficient to the basic design screen.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click '詳細設定
        Instance.TextBox9.Text = vbCrLf '詳細設定
        Instance.TextBox9.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox9.Text += vbCrLf & "　　　　◆　詳細設定　"
        Instance.TextBox9.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　－倍率－"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox9.Text += vbCrLf
        ' The chart help quotes a narrower zoom range, 1 to 10, than the 0.1 to 100 given for the
        ' analysis figures, so this string deliberately differs from the C and C2 settings text.
        Instance.TextBox9.Text += vbCrLf & "　　　【□】（1～10）は指定可能な倍率の範囲を示します．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　－フィードバック－"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】歯数や転位係数をフィードバックします．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】解析結果に基づき歯数や転位係数を変更する場合，記入欄"
        Instance.TextBox9.Text += vbCrLf & "　　　　　　　に変更値を記入の上，フィードバックボタンをクリックしてくだ"
        Instance.TextBox9.Text += vbCrLf & "　　　　　　　さい．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】基本諸元設計画面に移動し，歯数や転位係数の欄に数値を代"
        Instance.TextBox9.Text += vbCrLf & "　　　　　　　入しますますので，再設計を続行してください．"
        Instance.TextBox9.Text += vbCrLf
        Dim strpath As String = GetExeAppPath() + "\System\画像\特性図１\詳細設定.png"
        Dim image6 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox9, image6)
    End Sub
    ''' <summary>
    ''' Layout help for chart 1. Compared with the figure C and C2 layout text, it adds the Next and
    ''' HELP buttons and a quantities area, and its views are plan, front, right side and
    ''' perspective.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click '特性曲線１
        Instance.TextBox9.Text = vbCrLf '特性曲線１
        Instance.TextBox9.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox9.Text += vbCrLf & "　　　　◆　特性図１　"
        Instance.TextBox9.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　－ボタン類（左上部）－"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】Ｎｅｘｔ　解析図へ　　：次の解析結果を示す解析図へ移動します．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ戻ります．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　－諸量（左下部）－"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【★】諸量を表示します．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　－図表示（右主要部）－"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox9.Text += vbCrLf
        ' For undercut analysis, the axes described here are shift coefficient on X, tooth count
        ' on Y and undercut index on Z. These replace the gear-fixed coordinates given in the
        ' figure help.
        Instance.TextBox9.Text += vbCrLf & "　　　【□】座標　　：切り下げの解析の場合，図中の座標は転位係数をＸ"
        Instance.TextBox9.Text += vbCrLf & "　　　　　　　　　　　　　軸，歯数をＹ軸，切り下げ指標をＺ軸とする座標です．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox9.Text += vbCrLf
        Instance.TextBox9.Text += vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox9.Text += vbCrLf
        Dim strpath As String = GetExeAppPath() + "\System\画像\特性図１\特性図.png"
        Dim image6 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox9, image6)
    End Sub
#End Region
#Region "特性曲線２"
    ''' <summary>
    ''' Overview help for chart 2, written to TextBox6 and PictureBox6. Apart from the title, its
    ''' body text is the same as chart 1's overview.
    ''' </summary>
    Private Sub ButtonF1_Click(sender As Object, e As EventArgs) Handles ButtonF1.Click '概要
        Instance.TextBox6.Text = vbCrLf '概要 特性曲線２
        Instance.TextBox6.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text += vbCrLf & "　　　　◆　概要　特性図２　"
        Instance.TextBox6.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　　　【★】この図は解析結果を示す特性図です．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　　　【□】この図は切り下げ等の解析結果を示す最初の図です．"
        Instance.TextBox6.Text += vbCrLf
        ' Reads from the unnumbered 特性図 folder. A missing or renamed 概要.png there makes FromFile
        ' throw after TextBox6 has already been filled.
        Dim strpath As String = GetExeAppPath() + "\System\画像\特性図\概要.png"
        Dim image6 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox6, image6)
    End Sub
    ''' <summary>
    ''' Settings help for chart 2. The text matches Button5's chart-1 text line for line but goes to
    ''' TextBox6, so both copies need the same wording changes.
    ''' </summary>
    Private Sub ButtonF2_Click(sender As Object, e As EventArgs) Handles ButtonF2.Click '詳細設定
        Instance.TextBox6.Text = vbCrLf '詳細設定
        Instance.TextBox6.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text += vbCrLf & "　　　　◆　詳細設定　"
        Instance.TextBox6.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　－倍率－"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　　　【□】（1～10）は指定可能な倍率の範囲を示します．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　－フィードバック－"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　　　【□】歯数や転位係数をフィードバックします．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　　　【□】解析結果に基づき歯数や転位係数を変更する場合，記入欄"
        Instance.TextBox6.Text += vbCrLf & "　　　　　　　に変更値を記入の上，フィードバックボタンをクリックしてくだ"
        Instance.TextBox6.Text += vbCrLf & "　　　　　　　さい．"
        Instance.TextBox6.Text += vbCrLf
        Instance.TextBox6.Text += vbCrLf & "　　　【□】基本諸元設計画面に移動し，歯数や転位係数の欄に数値を代"
        Instance.TextBox6.Text += vbCrLf & "　　　　　　　入しますますので，再設計を続行してください．"
        Instance.TextBox6.Text += vbCrLf
        ' As in every handler here, the image is loaded only after the text is written, so the
        ' text pane updates even when loading the picture fails.
        Dim strpath As String = GetExeAppPath() + "\System\画像\特性図\詳細設定.png"
        Dim image6 As Image = Image.FromFile(strpath)
        SetPictureImage(Instance.PictureBox6, image6)
    End Sub
#End Region
End Class
