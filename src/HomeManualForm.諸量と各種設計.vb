' Help pages for the gear-design manual, one per button. Each Click handler first replaces the
' text of a text box reached through Instance with a single line break. It then appends fixed
' Japanese lines about gear specification sets, the analyses that use them, or the design
' calculations. Last, it loads a matching PNG from under the executable's folder and hands it to
' SetPageImage for a picture box. Button14, 15, 16 and 17 fill TextBox7 and PictureBox7. Button26,
' 44 and 55 fill TextBox5 and PictureBox6. The handlers share no state, so they can run in any
' order, and each click shows only its own page.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows which values stay the same across the standard, machining and operating specification
    ''' sets, and how center distance and the design reference plane and point differ between them.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Assigning rather than appending discards the previous page, so pages never pile up when
        ' buttons are clicked in turn.
        Instance.TextBox7.Text = vbCrLf
        ' Every appended piece starts with vbCrLf, so after the reset the text begins CRLF CRLF
        ' followed by the heading. The first visible line is therefore empty. Each += reads Text
        ' back, concatenates and assigns, so the control is rewritten once per line.
        Instance.TextBox7.Text += vbCrLf & "　－同一種類の諸元－　　"
        ' The lines made only of full-width spaces act as blank spacer rows between headings and
        ' their entries.
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】全種類で同一の諸元　　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　歯数，回転比，モジュール"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】標準諸元と加工諸元が同じ諸元　　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　圧力角，設計基準面"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　軸間距離，設計基準点"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】各諸元固有の諸元　　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　歯末や歯元のたけ"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－軸間距離（中心距離）－　　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' Long entries are split by hand over several appends. Continuation lines start with
        ' full-width spaces so they line up under the text after the bullet; changing the wording
        ' means reflowing these lines by hand.
        Instance.TextBox7.Text += vbCrLf & "　　　【□】加工諸元　：　加工諸元では，加工時ラックをピッチ線から転位量平"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　行移動させますが，軸間距離は標準諸元と同じです．なお，軸間"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　加工誤差は転位誤差と見なせます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】使用諸元　：　軸間距離は，加工諸元に対し転位量分大きくなります．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　なお，軸間距離は軸間加工誤差と無関係ですが，軸間組立誤差分"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　増減します．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－設計基準面と設計基準点－"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】加工諸元　：　標準諸元と同じです．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】使用諸元　：　設計基準面は標準諸元と同じです．設計基準点は，標"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　準諸元や加工諸元に対し軸間距離が変化する為変化します．"
        ' Ends the last entry with a line break so the text closes on an empty line.
        Instance.TextBox7.Text += vbCrLf

        Dim fname As String
        ' The relative part starts with a backslash, so this relies on GetExeAppPath returning the
        ' folder without a trailing separator.
        fname = GetExeAppPath() & "\System\画像\諸量設計\各諸元１.png"

        ' Image.FromFile throws if the file is missing or is not a valid image. Nothing here
        ' catches that, so the exception leaves the click handler after the text has already been
        ' replaced.
        Dim newImage7 As Image = Image.FromFile(fname)
        ' The image goes to PictureBox7, the picture box paired with TextBox7 that Button14 to
        ' Button17 all share.
        SetPageImage(Instance.PictureBox7, newImage7)

    End Sub


    ''' <summary>
    ''' Second page of the same topic: pressure angle, addendum and dedendum, backlash and tooth
    ''' profile, each compared between machining and operating specifications.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text += vbCrLf & "　－圧力角－"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】加工諸元　：　ラックの歯形形状，設計基準点での圧力角等は標準"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　諸元と同じです．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】使用諸元　：　設計基準点での圧力角は，加工諸元と異なります．"
        ' Appending vbCrLf & "" adds a truly empty line. This differs from the full-width-space
        ' spacer lines only in content, not in layout.
        Instance.TextBox7.Text += vbCrLf & ""
        Instance.TextBox7.Text += vbCrLf & "　－歯末と歯元のたけ－"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】加工諸元　：　歯末や歯元のたけは，標準諸元に対して設計基準点を"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　通るラック中心線が移動するので，標準諸元と異なります．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】使用諸元　：　歯末や歯元のたけは，標準諸元や加工諸元に対して軸"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　間距離が変化しピッチ線が移動するので，異なります．"
        Instance.TextBox7.Text += vbCrLf & ""
        Instance.TextBox7.Text += vbCrLf & "　－バックラッシュ－"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】加工諸元　：　バックラッシュは，バックラッシュ零の標準諸元に対して設"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　計上のバックラッシュとなります．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】使用諸元　：　転位によりバックラッシュが増減します．軸間誤差（加工"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　および組立誤差）によるバックラッシュも加わります．"
        Instance.TextBox7.Text += vbCrLf & ""
        Instance.TextBox7.Text += vbCrLf & "　－歯形形状－"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】加工諸元　：　歯形形状は，標準諸元に対して，転位量，軸間加工誤"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　差（転位誤差）により変わります．ラックの歯形形状，圧力角等は"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　変わりません．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】使用諸元　：　加工諸元と同じです．"
        Instance.TextBox7.Text += vbCrLf


        Dim fname As String
        ' Same folder as Button16 but the second image, so the two pages each show their own
        ' figure.
        fname = GetExeAppPath() & "\System\画像\諸量設計\各諸元２.png"

        Dim newImage7 As Image = Image.FromFile(fname)
        SetPageImage(Instance.PictureBox7, newImage7)

    End Sub


    ''' <summary>
    ''' Lists which analyses are computed from machining specifications and which from operating
    ''' specifications, as two indented lists under their headings.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text += vbCrLf & "　－加工諸元－　　"
        ' A bare vbCrLf ends the heading line and leaves an empty line before the bullet.
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】以下の解析が加工諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　設計基準"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　歯面基準　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　歯面"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　切り下げ"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　歯面出力　"
        Instance.TextBox7.Text += vbCrLf


        Instance.TextBox7.Text += vbCrLf & "　－使用諸元－　　"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】以下の解析が使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　設計基準　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　歯面基準"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　歯面　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　会線　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　触線"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　速度　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　曲率"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　歯あたり　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　動画制作"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　立体制作"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　　　　　外形"
        Instance.TextBox7.Text += vbCrLf


        Dim fname As String
        ' Picture for the specification-to-analysis mapping. Button15 shows the reverse mapping
        ' with its own image.
        fname = GetExeAppPath() & "\System\画像\諸量設計\諸元と解析.png"

        Dim newImage7 As Image = Image.FromFile(fname)
        SetPageImage(Instance.PictureBox7, newImage7)

    End Sub


    ''' <summary>
    ''' The reverse of Button14: for each analysis group it states which specification set the
    ''' results come from.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text += vbCrLf & "　－解析Ⅰ－　　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】設計基準　：　表示タイプの選択に従った諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】歯面基準　：　表示タイプの選択に従った諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】歯面　：　表示タイプの選択に従った諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】会線　：　標準諸元または使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】触線　：　標準諸元または使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－解析Ⅱ－　　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】会線上の速度　：　標準諸元または使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】会線上の曲率　：　標準諸元または使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】会線上の歯あたり　：　標準諸元または使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】切り下げ　：　標準諸元または加工諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　－解析Ⅲ－　　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】歯面出力　：　標準諸元または加工諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】動画制作　：　標準諸元または使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】立体制作　：　標準諸元または使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　－他－　　"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】外形　：　標準諸元または使用諸元により計算表示されます．"
        Instance.TextBox7.Text += vbCrLf


        Dim fname As String
        ' Loaded into the same PictureBox7, replacing whatever image the previous page set.
        fname = GetExeAppPath() & "\System\画像\諸量設計\解析と諸元.png"

        Dim newImage7 As Image = Image.FromFile(fname)
        SetPageImage(Instance.PictureBox7, newImage7)

    End Sub


    ''' <summary>
    ''' Starts the design-calculation pages. From here on the text goes to TextBox5 and the image to
    ''' PictureBox6, not the specification page controls.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Instance.TextBox5.Text = vbCrLf
        ' The dashed lines around the title form a banner. Only these design pages use it; the
        ' specification pages do not.
        Instance.TextBox5.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf & "　　　　◆　概要　各種設計　"
        Instance.TextBox5.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf & "　　　【★】各種設計で扱う設計は主要な設計の１つです．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】基本諸元設計時の評価の役割も果たします．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　－各種設計－"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　　【かみあい率】"
        Instance.TextBox5.Text += vbCrLf & "　　　　　【□】かみあい率を算出します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　　【最小歯数】"
        Instance.TextBox5.Text += vbCrLf & "　　　　　【□】最小歯数を算出します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　　【切り下げ指標】"
        Instance.TextBox5.Text += vbCrLf & "　　　　　【□】切り下げ指標を算出します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　　【バックラッシュ】"
        Instance.TextBox5.Text += vbCrLf & "　　　　　【□】バックラッシュを算出します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　　【またぎ歯厚】"
        Instance.TextBox5.Text += vbCrLf & "　　　　　【□】またぎ歯厚を算出します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　　【オーバーピン(玉)寸法】"
        Instance.TextBox5.Text += vbCrLf & "　　　　　【□】オーバーピン(玉)寸法を算出します．"
        Instance.TextBox5.Text += vbCrLf

        Dim fname As String
        ' Images for these pages come from a separate folder from the specification pages.
        fname = GetExeAppPath() & "\System\画像\各種設計\概要.png"

        Dim newImage As Image = Image.FromFile(fname)
        SetPageImage(Instance.PictureBox6, newImage)

    End Sub


    ''' <summary>
    ''' Explains the inputs under detailed settings: the tooth count of the mating generating pinion
    ''' used for the minimum tooth count, and the number of teeth spanned for gears 1 and 2.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf & "　　　　◆　詳細設定　"
        Instance.TextBox5.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　　"

        Instance.TextBox5.Text += vbCrLf & "　－最小歯数－"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】切り下げが生じない最小歯数は相手の創成歯車により異なります．"
        Instance.TextBox5.Text += vbCrLf & "　　　"
        Instance.TextBox5.Text += vbCrLf & "　　　【★】相手の創成歯車がピニオンの場合のピニオンの歯数を設定します．"
        Instance.TextBox5.Text += vbCrLf & "　　　"
        Instance.TextBox5.Text += vbCrLf & "　　　【□】 最小歯数は標準諸元と使用諸元で異なります．"
        Instance.TextBox5.Text += vbCrLf & "　　　"
        Instance.TextBox5.Text += vbCrLf & "　－またぎ歯厚－"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【★】歯車１および歯車２のまたぎ歯数を設定します．"
        Instance.TextBox5.Text += vbCrLf & "　　　"
        Instance.TextBox5.Text += vbCrLf & "　　　【□】またぎ歯厚はバックラッシュにより異なります．"
        Instance.TextBox5.Text += vbCrLf & "　　　"
        ' The declaration follows the text directly, but the flow matches the other handlers:
        ' build the path, load the image, hand it to the picture box.
        Dim fname As String
        fname = GetExeAppPath() & "\System\画像\各種設計\詳細設定.png"

        Dim newImage As Image = Image.FromFile(fname)
        SetPageImage(Instance.PictureBox6, newImage)

    End Sub


    ''' <summary>
    ''' Explains the contact ratio page: it must exceed 1. The total ratio is the maximum contact
    ''' length divided by the pitch along that direction, and the transverse ratio is the transverse
    ''' contact length divided by the transverse normal pitch.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf & "　　　　◆　かみあい率　"
        Instance.TextBox5.Text += vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf & "　－かみあい率－　　"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【★】かみあいを確保するにはかみ合い率を１より大きくすることが必要です．"
        Instance.TextBox5.Text += vbCrLf & "　　        　 これは歯車として絶対条件です．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】使用諸元で線接触の場合のかみあい率を算出します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】かみあい率は全かみあい率と正面かみ合い率です．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】全かみ合い率は，最大かみ合い長さを 最大かみ合い長さ方向のピッ"
        Instance.TextBox5.Text += vbCrLf & "　　        　 チで除した値です．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】正面かみ合い率は，正面上のかみ合い長さ を 正面上の歯形法線ピッ"
        Instance.TextBox5.Text += vbCrLf & "　　        　 チで除した値です．"
        Instance.TextBox5.Text += vbCrLf


        Dim fname As String
        ' Each design topic has its own image. A missing file here raises from FromFile, as in the
        ' other handlers.
        fname = GetExeAppPath() & "\System\画像\各種設計\かみあい率概.png"

        Dim newImage As Image = Image.FromFile(fname)
        ' Replaces the image in PictureBox6, which the three design-page handlers share.
        SetPageImage(Instance.PictureBox6, newImage)


    End Sub

End Class
