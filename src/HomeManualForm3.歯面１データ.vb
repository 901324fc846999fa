' Fills the manual window's two help panels with Japanese text about the gear tooth-surface output
' data, and shows a matching illustration next to the text. Each Click handler takes the same
' path: it resets a text box, appends a fixed block of lines, then loads a PNG from the
' application's System folder and passes it to SetPicture. The handlers for ButtonA4 to ButtonA13
' and Button7 share TextBox77 and PictureBox1, while ButtonA14 and ButtonA15 share TextBox6 and
' PictureBox7, so the button clicked last decides what each panel shows. Every control is reached
' through HomeManualForm3.Instance rather than Me, so the text and pictures land on whatever form
' that property returns. SetPicture is the only place that releases a replaced image.
Partial Public Class HomeManualForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the general layout of an output record: the order of the header sections, the
    ''' line-number prefix, the D= markers that tell description, data and end lines apart, and the
    ''' field order of a data line (curve number, point number, then X, Y and Z). As its last
    ''' sentence says, this layout applies to both tooth surface 1 and tooth surface 2.
    ''' </summary>
    Private Sub ButtonA4_Click(sender As Object, e As EventArgs) Handles ButtonA4.Click
        ' Assigning with = rather than &= throws away what the previous topic left in the box.
        ' Every later line appends, so this reset must stay first, or the new text would follow
        ' the old. Because the box starts with a line break, the heading appears on the third
        ' line.
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        ' Each append puts its own vbCrLf in front. A statement that adds only vbCrLf therefore
        ' produces one empty line, so this heading is followed by a single blank line before the
        ' first bullet.
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－出力データ－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        ' Each 【□】 starts a bullet, and its wrapped lines are indented with full-width spaces so
        ' they sit under the bullet text rather than under the marker.
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に歯面の出力データ例を示します．データは大きくは次の順に出"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　ソフト名"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　題名"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　ねじれ方向と左右歯面の別"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　歯面表示の種類"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　　　　関連基本諸元"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　データ"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　終了"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】各行の頭にはラインNo.が付与されています．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        ' The D= codes quoted here (0 for description, 1 and 11 for data, 9 for end) are only help
        ' text; nothing in this form reads, produces or checks them.
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】ラインNo.の次には「Ｄ＝，0」等が付与されています．「Ｄ＝，0」は説明"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　行，「Ｄ＝，1」および「Ｄ＝，11」はデータ行，「Ｄ＝，9」は終了行です．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　「Ｄ＝，11」はデータ行で曲線上の最初のデータであることを示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】データは，各曲線毎に曲線上の各点の3次元座標の位置が順に出力さ"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　れます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】データ行ではつぎの順にデータが出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　ラインNo."
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　Ｄ＝"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　Ｄの値"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　曲線No.="
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　曲線Noの値"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　曲線上の点No.="
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　曲線上の点No.の値"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　X1＝　　　　 ：またはX2，以下同様"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　X1の値"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　Y1＝"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　Y1の値"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　Z1＝"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　Z1の値"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面１データと歯面２データのデータ形式は同じです．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　"

        ' The image name is joined to GetExeAppPath() with a leading backslash. Every handler in
        ' this file looks in the same System image subfolder, so the PNGs must be deployed there.
        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\出力データ.png"
        Dim img As Image
        ' Image.FromFile keeps the file open for as long as the Image exists, and the lock is
        ' freed only when SetPicture later disposes it as the old image. A missing file raises
        ' FileNotFoundException, and a file that is not a valid image raises OutOfMemoryException.
        ' Neither is caught, so on failure the new text is already shown beside the previous
        ' picture.
        img = Image.FromFile(fname)
        ' Going through SetPicture instead of assigning box.Image directly ensures the replaced
        ' image is disposed. A direct assignment would keep every earlier picture and its file
        ' handle alive.
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Explains gear 1's outline data: four curves written in a fixed order, with the points of
    ''' each curve numbered in the direction the figure shows. The figure covers only the right-hand
    ''' helix, right flank.
    ''' </summary>
    Private Sub ButtonA6_Click(sender As Object, e As EventArgs) Handles ButtonA6.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－外形１－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１の歯面外形１データを出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】外形は下記の４曲線から成り，下記の順で，各曲線ごとに曲線上の各点"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　のデータが図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　インボリュート歯形下"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　インボリュート歯形上"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　歯先ツルマキ線"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　歯底ツルマキ線"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\歯面１外形.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Repeats the outline text of ButtonA6_Click without the sentence about the right-hand-helix
    ''' figure, and adds a section on how left and right helices and flanks set the output order,
    ''' with its own image. Wording changes to the shared outline text must be made here, in
    ''' ButtonA6_Click, and in the gear 2 pair ButtonA14/ButtonA15.
    ''' </summary>
    Private Sub ButtonA7_Click(sender As Object, e As EventArgs) Handles ButtonA7.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－外形１－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１の歯面外形１データを出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】外形は下記の４曲線から成り，下記の順で，各曲線ごとに曲線上の各点"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　のデータが図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　インボリュート歯形下"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　インボリュート歯形上"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　歯先ツルマキ線"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　歯底ツルマキ線"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－ねじれと外形１－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の外形１とその出力"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　順を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面１外形.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Describes the generatrix group of surface 1: lines are output in numbered order, and on each
    ''' line the points are output in numbered order. The figure shows one helix hand and flank.
    ''' </summary>
    Private Sub ButtonA8_Click(sender As Object, e As EventArgs) Handles ButtonA8.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－歯面母線１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１の歯面母線１群データを出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】母線群が図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】各母線では母線上の各点のデータが図に示された方向で番号順に出力"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\歯面１母線.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Extends the ButtonA8_Click text to cover both helix hands and both flanks.
    ''' </summary>
    Private Sub ButtonA9_Click(sender As Object, e As EventArgs) Handles ButtonA9.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－歯面母線１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１の歯面母線１群データを出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】母線群が図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】各母線では母線上の各点のデータが図に示された方向で番号順に出力"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－ねじれと歯面母線１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の歯面母線１群とそ"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　の出力順を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        ' This sentence naming display setting 1 with variable A, together with the image file, is
        ' the only difference from Button7_Click, which covers setting 2. Keep the two handlers in
        ' step when either changes.
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】設定が，面表示１，変数Ａの場合です．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面１母線.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Covers the involute profile group of surface 1: profiles in numbered order, then the points
    ''' along each profile in numbered order, shown for one helix hand and flank.
    ''' </summary>
    Private Sub ButtonA10_Click(sender As Object, e As EventArgs) Handles ButtonA10.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－インボリュート歯形１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１のインボリュート歯形１群を出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】インボリュート歯形群が図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】各歯形では歯形上の各点のデータが図に示された方向で番号順に出力"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\歯面１インボリュート.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Same opening as ButtonA10_Click without the single-flank figure sentence, followed by a
    ''' section on left and right helices and flanks, matched by the twist image.
    ''' </summary>
    Private Sub ButtonA11_Click(sender As Object, e As EventArgs) Handles ButtonA11.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－インボリュート歯形１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１のインボリュート歯形１群を出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】インボリュート歯形群が図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】各歯形では歯形上の各点のデータが図に示された方向で番号順に出力"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－ねじれとインボリュート歯形１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面のインボリュート歯"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　形１群とその出力順を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面１インボリュート.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Matches ButtonA9_Click except for the setting sentence and the image whose name ends in ②.
    ''' Despite its name, it writes to the same TextBox77 and PictureBox1 pair as the ButtonA
    ''' handlers, so it replaces whatever they showed.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－歯面母線１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１の歯面母線１群データを出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】母線群が図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】各母線では母線上の各点のデータが図に示された方向で番号順に出力"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－ねじれと歯面母線１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の歯面母線１群とそ"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　の出力順を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        ' Names display setting 2 with variable A, which is the figure loaded below;
        ' ButtonA9_Click states setting 1 for its own figure.
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】設定が，面表示２，変数Ａの場合です．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面１母線②.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Covers the helix-line group of surface 1: lines in numbered order, then the points on each
    ''' line in numbered order, with a figure for one helix hand and flank.
    ''' </summary>
    Private Sub ButtonA12_Click(sender As Object, e As EventArgs) Handles ButtonA12.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－つるまき線１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１のつるまき線１群を出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】つるまき線群が図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】各つるまき線ではつるまき線上の各点のデータが図に示された方向で番"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\歯面１つるまき線.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Extends the ButtonA12_Click text with a section on both helix hands and flanks, paired with
    ''' the twist image.
    ''' </summary>
    Private Sub ButtonA13_Click(sender As Object, e As EventArgs) Handles ButtonA13.Click
        HomeManualForm3.Instance.TextBox77.Text = vbCrLf

        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－つるまき線１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１のつるまき線１群を出力します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】つるまき線群が図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】各つるまき線ではつるまき線上の各点のデータが図に示された方向で番"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　号順に出力されます．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　－ねじれとつるまき線１群－"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面のつるまき線１群"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf & "　　　　　　とその出力順を示します．"
        HomeManualForm3.Instance.TextBox77.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面１つるまき線.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox1, img)
    End Sub

    ''' <summary>
    ''' Starts the gear 2 panel. It writes to TextBox6 and PictureBox7 rather than TextBox77 and
    ''' PictureBox1, so the surface 1 panel is left untouched. The text is the ButtonA6_Click
    ''' outline text with the gear and outline numbers changed to 2.
    ''' </summary>
    Private Sub ButtonA14_Click(sender As Object, e As EventArgs) Handles ButtonA14.Click
        ' The reset must come first here too; otherwise the gear 2 text would pile up after the
        ' earlier topic in TextBox6.
        HomeManualForm3.Instance.TextBox6.Text = vbCrLf

        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　－歯面２外形－"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯車２の歯面外形２データを出力します．"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　【□】外形は下記の４曲線から成り，下記の順で，各曲線ごとに曲線上の各点"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　のデータが図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　インボリュート歯形下"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　インボリュート歯形上"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　歯先ツルマキ線"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　歯底ツルマキ線"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\歯面２外形.png"
        Dim img As Image
        img = Image.FromFile(fname)
        ' Passing PictureBox7 makes SetPicture dispose only the image this panel held, never the
        ' one shown in PictureBox1, because each box keeps track of its own current image.
        SetPicture(HomeManualForm3.Instance.PictureBox7, img)
    End Sub

    ''' <summary>
    ''' Gear 2 counterpart of ButtonA7_Click: the outline text plus a section on how helix hand and
    ''' flank change the output order, paired with the gear 2 twist image.
    ''' </summary>
    Private Sub ButtonA15_Click(sender As Object, e As EventArgs) Handles ButtonA15.Click
        HomeManualForm3.Instance.TextBox6.Text = vbCrLf

        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　－歯面２外形－"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯車２の歯面外形２データを出力します．"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　【□】外形は下記の４曲線から成り，下記の順で，各曲線ごとに曲線上の各点"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　のデータが図に示された方向で番号順に出力されます．"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　インボリュート歯形下"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　インボリュート歯形上"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　歯先ツルマキ線"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　歯底ツルマキ線"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　－ねじれと外形２－"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の外形２とその出"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf & "　　　　　　力順を示します．"
        HomeManualForm3.Instance.TextBox6.Text &= vbCrLf

        Dim fname As String = GetExeAppPath() & "\System\画像\データ出力\ねじれと歯面２外形.png"
        Dim img As Image
        img = Image.FromFile(fname)
        SetPicture(HomeManualForm3.Instance.PictureBox7, img)
    End Sub

    ''' <summary>
    ''' Replaces the picture in a box and disposes the one it displaced, so each box keeps at most
    ''' one image loaded by this file. For example, clicking ButtonA4 and then ButtonA6 works like
    ''' this: the first call finds old as Nothing and disposes nothing; the second shows the outline
    ''' image and then disposes the output-data image, which also releases that PNG's file lock.
    ''' </summary>
    Private Sub SetPicture(box As PictureBox, img As Image)
        ' The current image is captured before the assignment, because afterwards box.Image refers
        ' to the new image and the old one could no longer be reached.
        Dim old As Image = box.Image
        ' The new image is assigned before the old one is disposed, so the box never paints a
        ' disposed image. Reversing the order could make a repaint between the two steps fail.
        box.Image = img
        ' The Nothing check covers the first call on a box that has no picture yet. If img and old
        ' were the same object, it would be disposed while still displayed; every caller here
        ' passes a freshly loaded image, so that case does not arise.
        If old IsNot Nothing Then old.Dispose()
    End Sub

End Class
