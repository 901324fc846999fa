' Event handlers for a help form, each tied to one button, with topics on input data, DXF
' conversion and animation production. Every handler follows the same two steps. First it replaces
' the whole Text of one of Instance's text boxes and builds the help page line by line. Then it
' loads a matching PNG from a folder under the path returned by GetExeAppPath and hands it to
' SetPicture for the picture box paired with that text box. The pairs are TextBox1/PictureBox2,
' TextBox7/PictureBox8 and TextBox2/PictureBox3, and buttons on the same pair overwrite each
' other's page.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class HomeManualForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the input-data help page: the file format rules and the example image for TextBox1 and
    ''' PictureBox2.
    ''' </summary>
    Private Sub ButtonB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB4.Click
        ' Assigning rather than appending clears any page left by ButtonB5, which shares this text
        ' box. Every following line is prefixed with vbCrLf, so the page opens with blank lines:
        ' after the next statement Text is CRLF, CRLF, heading, which puts the heading on the
        ' third line.
        Instance.TextBox1.Text = vbCrLf

        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　－入力データ－"

        ' Appending a bare vbCrLf adds one empty line. The lines below that hold only full-width
        ' spaces act as blank spacer rows the same way.
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】出力データを参考としてください．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】右図に入力データの例を示します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        ' This text tells the user that each line has 50 comma-separated fields, that text values
        ' go inside double quotes and that an empty field is written as two quotes.
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】1行のデータは「，」により５０に区切ります．数値はそのまま，文字は２"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　つの引用符の内側にいれて入力します．空データは２つの引用符を入力"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' The third field of each line is a kind flag: 0 marks an explanation line, 1 and 11 mark
        ' data lines, and 9 marks the end line. The page states that data lines and the end line
        ' are required.
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】各行の３番目のデータに「0」等を付与します．「0」は説明行，「1」および"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　「11」はデータ行，「9」は終了行です．データ行，終了行は必須です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"

        ' The page states that the first line must carry the software name shown on the next line
        ' in its fourth field.
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】1行目は，４番目のスペースに下記のソフト名を記入します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　ＷＩウォームギヤ解析ソフト"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】データは，下記のように，曲線（説明行）毎に曲線上の各点の3次元座標"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　の位置データ（データ行）を順に入力します．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        ' These rows draw a small layout sketch. Each curve's explanation line is followed by its
        ' point data lines, and the file ends with one end line after all curves.
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　曲線（説明行）"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　位置データ（データ行）"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　位置データ（データ行）"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　曲線（説明行）"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　位置データ（データ行）"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　位置データ（データ行）"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　－－－－－－"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　終了行"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】説明行，終了行は３番目のデータ「0」，「9」が必須であとは自由です．"
        ' The page states that data lines hold D, X1, Y1 and Z1 as required values, and that D is
        ' 11 for the first point of each curve and 1 for later points. The listing below gives the
        ' label and value order within a line.
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】データ行ではつぎの順に入力します．Ｄの値，X1の値，Y1の値，Z1の値"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　は必須です．Ｄの値は「1」で，特に曲線毎の最初のデータは「11」です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　ラインNo."
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　Ｄ＝"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　Ｄの値"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　曲線No.="
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　曲線Noの値"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　曲線上の点No.="
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　曲線上の点No.の値"
        ' The page text also allows X2 and the following names in place of X1.
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　X1＝　　　　 ：またはX2，以下同様"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　X1の値"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　Y1＝"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　Y1の値"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　Z1＝"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　　Z1の値"

        ' The relative part begins with a backslash and is joined directly to whatever
        ' GetExeAppPath returns, so the PNG must sit under System\画像\データ入力 next to the executable.
        Dim path As String
        path = GetExeAppPath() & "\System\画像\データ入力\入力データ.png"
        ' Image.FromFile throws when the file is missing or not a valid image. By then the text
        ' box has already been rewritten, so the new text appears with the old picture still
        ' shown. The returned Image keeps the file open for as long as it lives.
        Dim img As Image = Image.FromFile(path)
        SetPicture(Instance.PictureBox2, img)
    End Sub

    ''' <summary>
    ''' Shows the help page for shifted (profile-shifted) tooth input and the
    ''' processing-specification display, on the same TextBox1 and PictureBox2 used by ButtonB4.
    ''' </summary>
    Private Sub ButtonB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB5.Click
        ' Replacing the text here drops the input-format page written by ButtonB4, so the two
        ' topics are never shown together.
        Instance.TextBox1.Text = vbCrLf

        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　－転位歯形の場合－"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】右図は転位歯形の場合の入力の例です．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】入力の仕方は標準の場合と比べて基本的に変わりません．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】転位表示タイプは加工諸元系表示に従います．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　"
        ' A second heading on the same page explains the display basis. It states that the design
        ' reference point lies on the common perpendicular of the gear axes and serves as the
        ' display centre and coordinate origin.
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　－加工諸元系表示－　　"

        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】表示は加工諸元に従います．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】加工諸元は歯車諸元と異なり軸間距離が標準歯車と同じです．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　　心に表示されます．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　　　　"

        ' Same loading pattern as ButtonB4, but with the shifted-profile image from the データ入力
        ' folder.
        Dim path As String
        path = GetExeAppPath() & "\System\画像\データ入力\転位歯形.png"
        Dim img As Image = Image.FromFile(path)
        SetPicture(Instance.PictureBox2, img)
    End Sub

    ''' <summary>
    ''' Shows the overview page for converting output data to DXF. It uses TextBox7 and PictureBox8,
    ''' which Button30 and Button29 also overwrite.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－概要－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【★】出力データをＤＸＦデータに変換します．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－注意－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        ' The page warns that conversion uses the current design reference point and coordinate
        ' system settings, which need not match those in effect when the tooth surface was output.
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【※】設計基準点，基準座標系は現在の設定値に従います．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【※】従って，入力した歯面の出力時の設計基準点，基準座標系とは必"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　ずしも一致しません．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【※】転位諸元の場合は加工諸元です．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－表示タイプ選択－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        ' The page tells the user that display type selection has no effect for this conversion.
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】表示タイプ選択は無効です．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf

        ' Loads the DXF overview image from the データ変換 folder under the executable path. A missing
        ' file raises an exception after the text is already replaced.
        Dim path As String
        path = GetExeAppPath() & "\System\画像\データ変換\概要.png"
        Dim img As Image = Image.FromFile(path)
        SetPicture(Instance.PictureBox8, img)
    End Sub

    ''' <summary>
    ''' Shows steps 1 to 4 of the DXF conversion procedure: choose the conversion under analysis
    ''' III, open its detailed settings, set them, and return home. Button29 continues the sequence
    ''' from step 5 in the same text box.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        '解析
        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】ここでは，歯面データをＤＸＦに変換します．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順①－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】ホームの解析選択で解析ⅢのＤＦＸ変換を選択します．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順②－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順③－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】詳細設定画面に従って各種設定します．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        ' The page notes that the settings screen is optional, but the display then follows the
        ' configured gear.
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】設定画面での設定は必ずしも必要ではありませんが，画面の表"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　示は設定歯車として表示されます．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順④－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"

        Dim path As String
        ' Loads the settings-screen image into PictureBox8, replacing whichever DXF image was
        ' shown before.
        path = GetExeAppPath() & "\System\画像\データ変換\詳細設定.png"
        Dim img As Image = Image.FromFile(path)
        SetPicture(Instance.PictureBox8, img)
    End Sub

    ''' <summary>
    ''' Shows steps 5 to 9 of the DXF conversion procedure, continuing Button30's numbering. It
    ''' covers pressing the analysis GO button, picking the input file, picking or naming the save
    ''' file, and the converted surface being drawn.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        '解析
        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順⑤－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】解析ＧＯのボタンを押します．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】エクスプローラーの画面が表示されます．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順⑥－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】入力するファイル（変換対象ファイル）を選択し，開くをクリックしま"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　す．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順⑦－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】再度エクスプローラーの画面が表示されます．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順⑧－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        ' Step 8 lets the user either pick an existing save file or type a new name.
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】保存するファイル（変換データの保存ファイル）を選択し，保存をク"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　リックします．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】または，保存するファイル名を記入し，保存をクリックします．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　－操作手順⑨－"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　【□】ファイルが変換され歯面が画面に表示されます．"
        Instance.TextBox7.Text = Instance.TextBox7.Text + vbCrLf + "　　　　　　"

        Dim path As String
        ' Loads the conversion-step image into PictureBox8 from the データ変換 folder.
        path = GetExeAppPath() & "\System\画像\データ変換\変換.png"
        Dim img As Image = Image.FromFile(path)
        SetPicture(Instance.PictureBox8, img)
    End Sub

    ''' <summary>
    ''' Shows the overview page for producing frames of the meshing animation, on TextBox2 and
    ''' PictureBox3, which Button16 and Button17 also use.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        '動画制作
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　－概要－"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【★】かみあい動画により接触状況を把握することができます．　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】ここでは，かみあい動画のコマを制作します．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【※】制作には時間がかかります． "
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        ' The page tells the user that production is slow and that setting the variable division
        ' multiplier in the display settings to 1 or less shortens it at the cost of accuracy.
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【※】時間を短縮する場合は，表示設定で変数分割数の倍率を１以下 "
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　　に設定してください．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【※】但し，精度は下がります． "
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　－表示タイプ選択－"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        ' Two selectable display types are described. Standard specifications mean zero shift and
        ' no error, and in-use specifications include shift and error.
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　【標準諸元】"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　【使用諸元】"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　計諸元です．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf

        Dim path As String
        ' Loads the animation overview image from the 動画制作 folder under the executable path into
        ' PictureBox3.
        path = GetExeAppPath() & "\System\画像\動画制作\概要.png"
        Dim img As Image = Image.FromFile(path)
        SetPicture(Instance.PictureBox3, img)
    End Sub

    ''' <summary>
    ''' Shows steps 1 to 4 of animation production: select it under analysis III, open detailed
    ''' settings, set image scale and the data folder, optionally save or show a title, and return
    ''' home.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        '動画制作
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　－操作手順①－"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】ホームの解析選択で解析Ⅲの動画制作を選択します．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　－操作手順②－"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　－操作手順③－"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】詳細設定画面に従って各種設定します．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】まず，画像の倍率を設定します．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        ' The page states that a data folder is chosen here, and that the user should overwrite
        ' the sample when producing.
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】次に，使用データ（データホルダー）を選択します．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【※】制作時はサンプルに上書きしてご使用ください．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】また，必要に応じタイトルを保存や表示してください．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】タイトルボタンでタイトルの入出力ができます．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　－操作手順④－"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"

        Dim path As String
        ' Loads the settings-screen image for animation production into PictureBox3.
        path = GetExeAppPath() & "\System\画像\動画制作\詳細設定.png"
        Dim img As Image = Image.FromFile(path)
        SetPicture(Instance.PictureBox3, img)
    End Sub

    ''' <summary>
    ''' Shows step 5 of animation production, continuing Button16's numbering in the same text box.
    ''' The page states that pressing GO opens the animation view, keeps drawing there and
    ''' overwrites files in the chosen data folder, with progress shown at the upper left.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        '動画制作
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　－操作手順⑤－"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】解析ＧＯのボタンを押します．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】動画図の画面が表示され，制作が開始されます．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】動画図の画面上で描画が継続されると共に結果が選択データフォ"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　　ルダー内のファイルに上書き保存されます．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】進度情報は左上に表示されます．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"

        Dim path As String
        ' Loads the production-step image into PictureBox3. As in the other handlers, a missing
        ' file throws only after the text has been replaced.
        path = GetExeAppPath() & "\System\画像\動画制作\制作.png"
        Dim img As Image = Image.FromFile(path)
        SetPicture(Instance.PictureBox3, img)
    End Sub

End Class
