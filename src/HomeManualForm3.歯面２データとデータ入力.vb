' Click handlers that fill two help panels of the manual, one explaining the gear-2 output data
' and one explaining data input. Each handler rebuilds a help text in a multiline TextBox on the
' form referenced by Instance, then loads a PNG diagram from the System\画像 tree under the folder
' from GetExeAppPath and passes it, with a PictureBox, to SetPicture. The output-data handlers
' share TextBox6 and PictureBox7, and the input handlers share TextBox1 and PictureBox2, so the
' button clicked last in each group decides what that panel shows. The handlers keep no state
' beyond those controls and can run in any order.
Partial Public Class HomeManualForm3
	Inherits System.Windows.Forms.Form

	'***********************************************************************************
	'	出力データの説明
	'***********************************************************************************
	Private Sub ButtonA16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA16.Click
		' Assigning rather than appending discards whatever text the previous help button left, so
		' each handler starts from scratch. In this first statement and the next two, the text
		' becomes CRLF, then CRLF plus the heading, then a trailing CRLF. That leaves two empty
		' lines above the heading. The next append starts with its own CRLF, so one empty line
		' separates the heading from the first bullet.
		Instance.TextBox6.Text = vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－歯面母線２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		' This variant speaks only of the right-hand helix, right flank case, which matches the
		' single diagram loaded below; ButtonA17 covers both hands and both flanks.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】歯車２の歯面母線２群データを出力します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】母線群が図に示された方向で番号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		' The sentence is split by hand across two appends, and the continuation is indented with
		' six full-width spaces so it sits under the bullet text. The layout relies on these
		' explicit CRLFs, so rewording means re-splitting it the same way.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】各母線では母線上の各点のデータが図に示された方向で番号順に出力"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Dim filepath As String
		' The relative part begins with a backslash, so the combined path expects GetExeAppPath to
		' return the folder without a trailing separator. The file and folder names are Japanese
		' literals that must match the files on disk exactly.
		filepath = GetExeAppPath() & "\System\画像\データ出力\歯面２母線.png"
		Dim img As Image
		' Image.FromFile throws FileNotFoundException when the PNG is missing, and nothing here
		' catches it, so a missing diagram surfaces as an exception from the click. This comes
		' after the text is already set, so the new text stays even when the image fails. GDI+
		' also keeps the file locked while the image is alive.
		img = Image.FromFile(filepath)
		' The image goes to SetPicture with no local dispose, so whatever releases it happens
		' outside this handler; every handler here repeats this load-and-hand-off pattern.
		SetPicture(Instance.PictureBox7, img)
	End Sub

	''' <summary>
	''' Repeats ButtonA16's bullets without the right-hand, right-flank sentence. It then adds a
	''' section on both helix hands and both flanks, and that section is tied to one display
	''' setting.
	''' </summary>
	Private Sub ButtonA17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA17.Click
		Instance.TextBox6.Text = vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－歯面母線２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】歯車２の歯面母線２群データを出力します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】母線群が図に示された方向で番号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】各母線では母線上の各点のデータが図に示された方向で番号順に出力"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－ねじれと歯面母線２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の歯面母線２群"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　とその出力順を示します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		' This note ties the diagram to the 面表示１, 変数Ａ setting. The image loaded below has to show
		' that case, and Button5 pairs the 面表示２ note with a different file.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】設定が，面表示１，変数Ａの場合です．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Dim filepath As String
		' Differs from ButtonA16's file only by the ねじれと prefix, which marks the diagram covering
		' both hands and flanks.
		filepath = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面２母線.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox7, img)
	End Sub

	''' <summary>
	''' Same layout as ButtonA16, applied to the involute profile group instead of the tooth-surface
	''' generatrix group, with its own single-case diagram.
	''' </summary>
	Private Sub ButtonA18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA18.Click
		Instance.TextBox6.Text = vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－インボリュート歯形２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】歯車２のインボリュート歯形２群を出力します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		' Wording parallels the generatrix text; if one handler's phrasing changes, the sibling
		' handlers for the other curve groups carry the same sentence and may need the same edit.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】インボリュート歯形群が図に示された方向で番号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】各歯形では歯形上の各点のデータが図に示された方向で番号順に出力"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Dim filepath As String
		filepath = GetExeAppPath() & "\System\画像\データ出力\歯面２インボリュート.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox7, img)
	End Sub

	Private Sub ButtonA19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA19.Click
		' Shows the involute profile group for both helix hands and flanks. Unlike ButtonA17, it
		' adds no settings note.
		Instance.TextBox6.Text = vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－インボリュート歯形２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】歯車２のインボリュート歯形２群を出力します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】インボリュート歯形群が図に示された方向で番号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】各歯形では歯形上の各点のデータが図に示された方向で番号順に出力"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		' The second section mirrors ButtonA17's, but it ends here without a settings line, so the
		' diagram is not labelled with any display setting.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－ねじれとインボリュート歯形２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面のインボリュート歯"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　形２群とその出力順を示します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Dim filepath As String
		' The both-hands involute diagram; the file name follows the ねじれと plus group-name scheme
		' used by ButtonA17 and ButtonA21.
		filepath = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面２インボリュート.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox7, img)
	End Sub

	Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
		' The TextBox6 text is identical to ButtonA17. Only the settings note (面表示２) and the
		' image, whose file name ends in ②, differ.
		Instance.TextBox6.Text = vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－歯面母線２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】歯車２の歯面母線２群データを出力します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】母線群が図に示された方向で番号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】各母線では母線上の各点のデータが図に示された方向で番号順に出力"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－ねじれと歯面母線２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の歯面母線２群"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　とその出力順を示します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		' The only line of text that differs from ButtonA17.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】設定が，面表示２，変数Ａの場合です．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Dim filepath As String
		' The ② suffix is the only difference from ButtonA17's file name, so both files must exist
		' for the two setting notes to show matching diagrams.
		filepath = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面２母線②.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox7, img)
	End Sub

	''' <summary>
	''' Third curve group, the helix lines, in the single right-hand, right-flank form; the
	''' structure matches ButtonA16 and ButtonA18 line for line.
	''' </summary>
	Private Sub ButtonA20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA20.Click
		Instance.TextBox6.Text = vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－つるまき線２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】歯車２のつるまき線２群を出力します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】つるまき線群が図に示された方向で番号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		' The line break falls in the middle of the word 番号, so the split is purely by width, not
		' by phrase; keep that in mind when editing the wording.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】各つるまき線ではつるまき線上の各点のデータが図に示された方向で番"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Dim filepath As String
		filepath = GetExeAppPath() & "\System\画像\データ出力\歯面２つるまき線.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox7, img)
	End Sub

	''' <summary>
	''' The both-hands helix variant. Like ButtonA19 it has no settings note, so of the both-hands
	''' handlers only ButtonA17 and Button5 name a display setting.
	''' </summary>
	Private Sub ButtonA21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA21.Click
		Instance.TextBox6.Text = vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－つるまき線２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】歯車２のつるまき線２群を出力します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】つるまき線群が図に示された方向で番号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】各つるまき線ではつるまき線上の各点のデータが図に示された方向で番"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　号順に出力されます．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－ねじれとつるまき線２群－"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面のつるまき線２群"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　　　　とその出力順を示します．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf
		Dim filepath As String
		filepath = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面２つるまき線.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox7, img)
	End Sub

	''' <summary>
	''' The profile-shift note is shorter than the other output handlers and uses no blank-line
	''' pattern of bare CRLFs.
	''' </summary>
	Private Sub ButtonA22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA22.Click
		Instance.TextBox6.Text = vbCr & vbLf
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　－転位歯形の場合－"
		' Unlike the other handlers, these spacer lines hold three full-width spaces, so they look
		' blank but are not empty lines; a search for empty lines will not find them.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】転位表示タイプは加工諸元系表示に従います．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　"
		' The text refers to the diagram as showing both a standard and a shifted profile, so the
		' single image loaded below must contain both examples.
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の出力の例です．"
		Instance.TextBox6.Text = Instance.TextBox6.Text & vbCr & vbLf & "　　　"
		Dim filepath As String
		filepath = GetExeAppPath() & "\System\画像\データ出力\転位歯形.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox7, img)
	End Sub


	'***********************************************************************************
	'	データ入力の説明
	'***********************************************************************************
	Private Sub ButtonB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB1.Click
		' From here the handlers switch to the input panel, TextBox1 and PictureBox2, so they
		' never disturb the output-data text above.
		Instance.TextBox1.Text = vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－概要－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【★】出力に時間がかかったデータでも短時間に画像変換し表示します．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－注意－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【※】設計基準点，基準座標系は現在の設定値に従います．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【※】従って，入力した歯面の出力時の設計基準点，基準座標系とは必"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　ずしも一致しません．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【※】転位諸元の場合は加工諸元です．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－表示タイプ選択－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		' The text tells the user that display-type selection has no effect, but this handler only
		' shows that statement; it changes no setting.
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】表示タイプ選択は無効です．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Dim filepath As String
		filepath = GetExeAppPath() & "\System\画像\データ入力\概要.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		' PictureBox2 is the input panel's picture, paired with TextBox1, just as PictureBox7
		' pairs with TextBox6 in the output handlers.
		SetPicture(Instance.PictureBox2, img)
	End Sub

	''' <summary>
	''' Steps ① to ④ live here and Button11 continues with ⑤ to ⑦. One procedure is split across two
	''' buttons, so a new step means renumbering across both handlers.
	''' </summary>
	Private Sub ButtonB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB2.Click
		Instance.TextBox1.Text = vbCr & vbLf
		' The heading carries a long run of trailing full-width spaces inside the literal; the
		' other headings have none.
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】ここでは，歯面データを入力し，歯面を画面に表示します．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－操作手順①－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】ホームの解析選択で解析Ⅲのデータ入力を選択します．"
		' Spacer lines here are six full-width spaces, the same indent as continuation lines,
		' rather than the bare CRLF used for the blank lines between sections.
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－操作手順②－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－操作手順③－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】詳細設定画面に従って各種設定します．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－操作手順④－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Dim filepath As String
		filepath = GetExeAppPath() & "\System\画像\データ入力\詳細設定.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox2, img)
	End Sub

	''' <summary>
	''' Continues the numbering from ButtonB2 at ⑤ and has no overview heading of its own, so it
	''' reads as the second page of that procedure.
	''' </summary>
	Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
		Instance.TextBox1.Text = vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－操作手順⑤－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】解析ＧＯのボタンを押します．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】エクスプローラーの画面が表示されます．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－操作手順⑥－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】入力するファイルを選択し，開くをクリックします．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－操作手順⑦－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】歯面が画面に表示されます．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Dim filepath As String
		' The file name shares the 入力 stem with ButtonB3's データ入力.png; the two are separate files
		' in the same folder.
		filepath = GetExeAppPath() & "\System\画像\データ入力\入力.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox2, img)
	End Sub

	''' <summary>
	''' Describes the file preparation needed before input, in two numbered stages. Its numbering
	''' uses the データ入力 label, separate from the 操作手順 sequence of ButtonB2 and Button11.
	''' </summary>
	Private Sub ButtonB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB3.Click
		Instance.TextBox1.Text = vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－データ入力－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】ここでは，以下の手順で歯面１（ウォーム歯面），歯面２（ホイール歯面）"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　の数値データを入力します．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－データ入力①－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】入力ファイル名が下記の出力ファイル名と同じ場合は，ファイルをコピー"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　し，本ソフトの入力データフォルダーにいれて上書きします．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		' These two names are the ones the text tells users to give their input files. They are
		' indented further than the bullets to set them apart as names.
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　　　原歯面１データ"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　　　原歯面２データ"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】入力ファイル名が異なる場合は，ファイルをコピーし，名前を出力ファイル，"
		' The sentence runs over three appends, with the last holding only the final characters;
		' the comma at the end of the previous line is part of the literal text.
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　名に変更した上で，本ソフトの入力データフォルダーにいれて上書きしま"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　す．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　－データ入力②－"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】解析ボタンをクリックすると，歯面データが入力されます．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】同時に，歯面が画面に表示されます．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		' The text limits input to this software's own text output or files of the same format;
		' the handler itself reads no file and checks nothing.
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】入力可能ファイルは本ソフトにより出力されたテキストファイルか，同形"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　式のテキストファイルです．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】基本諸元はデータ作成時の基本諸元に設定してください．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　【□】歯面データは右図に示すように歯面を静止座標で表したものです．"
		Instance.TextBox1.Text = Instance.TextBox1.Text & vbCr & vbLf & "　　　　　　"
		Dim filepath As String
		' The last diagram of the input panel; like every handler here, it is resolved against
		' GetExeAppPath, so moving the executable without its System folder breaks all of them.
		filepath = GetExeAppPath() & "\System\画像\データ入力\データ入力.png"
		Dim img As Image
		img = Image.FromFile(filepath)
		SetPicture(Instance.PictureBox2, img)
	End Sub
End Class
