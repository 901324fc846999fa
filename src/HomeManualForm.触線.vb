' Each handler answers one of the buttons E2 to E10 by replacing the help text in
' Instance.TextBox4 and the picture in Instance.PictureBox5 with a single help page. Every handler
' works in the same order. It resets the text to one line break, appends its lines one by one,
' builds a PNG path under the executable's System\画像\触線 folder, loads that file with
' Image.FromFile and passes it to SetPageImage. The handlers keep no state of their own and only
' overwrite the two controls reached through Instance, so the last button pressed decides what is
' shown.
Partial Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text and picture are set independently here, so editing the wording never needs a new image,
    ''' and the reverse also holds.
    ''' </summary>
    Private Sub ButtonE2_Click(sender As Object, e As EventArgs) Handles ButtonE2.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image
        ' Every appended piece begins with vbCrLf, so after the reset to one vbCrLf the text reads
        ' CRLF, CRLF, heading. The heading therefore lands on the third line with two blank lines
        ' above it.
        Instance.TextBox4.Text &= vbCrLf & "　－歯車選択－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯車選択の項目から解析したい歯車を選択します．複数選択が可能"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　です．"
        ' A line of only full-width spaces serves as a blank spacer. It still counts as a line, so
        ' deleting it moves every following line up by one.
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　－各種選択－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】触線か触線軌跡面のいずれかを選択します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' The folder and file names are matched literally, full-width characters included, so
        ' renaming an image on disk requires the same change here.
        GazouTuika = GetExeAppPath() & "\System\画像\触線\詳細設定.png"
        ' Image.FromFile throws if the file is missing or is not a valid image. The text above has
        ' already been replaced by then, so the new text would show beside the previous picture.
        ' The file also stays open while this Image object lives.
        myImage = Image.FromFile(GazouTuika)
        ' Whether the previously shown image is released depends on SetPageImage, not on this
        ' handler.
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

    ''' <summary>
    ''' Bullets sit after three full-width spaces, and continuation lines use six. Because the 【□】
    ''' marker is three characters wide, wrapped sentences line up under the bullet text.
    ''' </summary>
    Private Sub ButtonE3_Click(sender As Object, e As EventArgs) Handles ButtonE3.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image
        Instance.TextBox4.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ここでは，歯車のかみあい，回転伝達の空間的要素である，触線，"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　触線軌跡面等を視覚的に示します．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】これらは，設計基準点を通る触線を扱っていますが，この触線と平"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　行な他の触線も同じです．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－触線－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図に触線の諸図を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面１と歯面２の歯面上の一対の曲線は，回転と共に，すべりながら"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　接触します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        GazouTuika = GetExeAppPath() & "\System\画像\触線\触線.png"
        myImage = Image.FromFile(GazouTuika)
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

    Private Sub ButtonE4_Click(sender As Object, e As EventArgs) Handles ButtonE4.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image

        Instance.TextBox4.Text &= vbCrLf & "　－触線の軌跡面－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図に触線の軌跡面の諸図を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】触線は回転と共に空間上に触線の軌跡面を描がきます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        GazouTuika = GetExeAppPath() & "\System\画像\触線\触線軌跡面.png"
        myImage = Image.FromFile(GazouTuika)
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

    Private Sub ButtonE5_Click(sender As Object, e As EventArgs) Handles ButtonE5.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image

        Instance.TextBox4.Text &= vbCrLf & "　－触線（詳細）－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図に歯面１と歯面２の歯面と歯面上の触線を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        ' This file name contains two ASCII spaces and a full-width Ｗ. The string must keep them
        ' exactly, or the load fails.
        GazouTuika = GetExeAppPath() & "\System\画像\触線\触線  触線Ｗ.png"
        myImage = Image.FromFile(GazouTuika)
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

    Private Sub ButtonE6_Click(sender As Object, e As EventArgs) Handles ButtonE6.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image

        Instance.TextBox4.Text &= vbCrLf & "　－触線の軌跡面（詳細）－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図に触線の軌跡面の詳細図を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】一対の触線が会線上の点で接し，回転と共に移動する様子がわか"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　ります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        ' This path follows the same naming pattern as the E5 page, with two ASCII spaces and a
        ' full-width Ｗ, and it must match the file on disk just as exactly.
        GazouTuika = GetExeAppPath() & "\System\画像\触線\触線  触線の軌跡面Ｗ.png"
        myImage = Image.FromFile(GazouTuika)
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

    ''' <summary>
    ''' The E7 and E8 pages differ only in the helix hand word (右 or 左) in the heading, the text and
    ''' the file name. A layout change to one normally has to be mirrored in the other.
    ''' </summary>
    Private Sub ButtonE7_Click(sender As Object, e As EventArgs) Handles ButtonE7.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image

        Instance.TextBox4.Text &= vbCrLf & "　－右ねじれと触線－"
        Instance.TextBox4.Text &= vbCrLf
        ' These bullets carry one extra ASCII space before 【□】, so they sit half a column further
        ' right than the bullets on the other pages.
        Instance.TextBox4.Text &= vbCrLf & "　　　 【□】右図に，右ねじれ歯面の触線を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　 【□】この図により，右ねじれの場合の左右歯面と触線等の関係がわか"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　ります．"
        Instance.TextBox4.Text &= vbCrLf
        GazouTuika = GetExeAppPath() & "\System\画像\触線\触線例（右ねじれ歯面）.png"
        myImage = Image.FromFile(GazouTuika)
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

    Private Sub ButtonE8_Click(sender As Object, e As EventArgs) Handles ButtonE8.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image

        Instance.TextBox4.Text &= vbCrLf & "　－左ねじれと触線－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　 【□】右図に，左ねじれ歯面の触線を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　 【□】この図により，左ねじれの場合の左右歯面と触線等の関係がわか"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　ります．"
        Instance.TextBox4.Text &= vbCrLf
        GazouTuika = GetExeAppPath() & "\System\画像\触線\触線例（左ねじれ歯面）.png"
        myImage = Image.FromFile(GazouTuika)
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

    Private Sub ButtonE9_Click(sender As Object, e As EventArgs) Handles ButtonE9.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image

        Instance.TextBox4.Text &= vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        ' The handler only displays this sentence about the display type. It reads no setting
        ' itself.
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】転位表示タイプは使用諸元系表示に従います．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の会線の例です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        GazouTuika = GetExeAppPath() & "\System\画像\触線\転位歯形.png"
        myImage = Image.FromFile(GazouTuika)
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

    Private Sub ButtonE10_Click(sender As Object, e As EventArgs) Handles ButtonE10.Click
        'テキストボックス内の内容を消去
        Instance.TextBox4.Text = vbCrLf
        Dim GazouTuika As String
        Dim myImage As Image

        Instance.TextBox4.Text &= vbCrLf & "　－触線と歯面－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図は，触線解析の後に歯面解析を重ね合わせた場合の例です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図より，触線と歯面の関係が把握できます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        ' If loading fails here, the overlay-page text stays visible next to whatever picture an
        ' earlier button left in PictureBox5.
        GazouTuika = GetExeAppPath() & "\System\画像\触線\同時解析.png"
        myImage = Image.FromFile(GazouTuika)
        SetPageImage(Instance.PictureBox5, myImage)
    End Sub

End Class
