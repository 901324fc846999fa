' Fills a help page with one of three spec-table explanations; each click handler overwrites the
' text box and picture box reached through Instance, so the last button clicked decides what the
' page shows. A handler rebuilds TextBox7.Text line by line through repeated appends, then loads a
' PNG from a fixed folder under GetExeAppPath() and passes it with PictureBox7 to SetPageImage.
' The handlers share one text layout and differ in the title, the second sentence, the sections
' and items listed, and the image file name. Text is written before the image is loaded, so a
' failed load keeps the new text and never reaches SetPageImage.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    'テキスト枠が[    標準諸元表   ]ボタンをクリックしたときは，右にその上図が表示され標準諸元が入っていることを説明し，左にその説明文を表示する．
    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click
        ' Plain assignment rather than &=, so text left by any of the other handlers is discarded;
        ' afterwards the box holds exactly one line break, which the next append turns into an
        ' empty first line.
        Instance.TextBox7.Text = vbCrLf    '画像に合わせて上に一行空ける．

        ' Every entry is appended as a line break followed by its text, so each one starts a new
        ' line; with the break left by the reset, the box now reads an empty line, then this
        ' title.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　－標準諸元表－　　"
        ' A bare break here, followed by the break that opens the next append, yields one empty
        ' line between the title and the first sentence; the same two-break pattern separates
        ' every heading, sentence and section below.
        Instance.TextBox7.Text &= vbCrLf
        ' This sentence refers to the picture on the right, which is loaded only at the end of the
        ' handler, after all the text has been written.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】右図に示すように，設計諸量の諸元欄には標準諸元が示されます．"
        Instance.TextBox7.Text &= vbCrLf
        ' Besides the title, this sentence is the only introduction line whose wording differs
        ' between the three handlers, so a layout change here has to be repeated in Button93_Click
        ' and Button96_Click.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】以下に標準諸元を示します．"
        Instance.TextBox7.Text &= vbCrLf
        ' This handler lists four sections: basic specs with 12 items, gear 1 with 18, gear 2 with
        ' 18 and the rack with 8. Headings are indented with two ASCII spaces, while the title and
        ' the items use full-width spaces.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －基本諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        ' Items carry no bare break between them, so consecutive item appends stack directly and
        ' the list has no empty lines until the bare break that closes the section.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】軸間距離"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】軸角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯数"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯数"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】回転比"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】基準面の傾き"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】基準点の位置"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】バックラッシュ（最終）"
        Instance.TextBox7.Text &= vbCrLf
        ' Gear 1 has 18 items, including 正面圧力角, an item that the gear 2 section leaves out in all
        ' three handlers.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －歯車１諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角ピッチ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面ピッチ（円ピッチ）"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯先円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ピッチ円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯底円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯幅"
        ' ねじれ角 appears in gear 1 here and in Button93_Click, but Button96_Click leaves it out of
        ' its gear 1 list.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ねじれ角(ピッチ円筒)"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯末のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯元のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】頂げき"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】全歯たけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１設計バックラッシュ量"
        Instance.TextBox7.Text &= vbCrLf
        ' Gear 2 opens with its tooth count, an item the gear 1 section does not repeat; gear 1's
        ' tooth count appears only in the basic section.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －歯車２諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        ' The 18 gear 2 entries follow the gear 1 order, except that the tooth count comes first
        ' and 正面圧力角 is absent.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯数(歯車２歯数)"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角ピッチ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面ピッチ（円ピッチ）"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯先円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ピッチ円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯底円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ねじれ角(ピッチ円筒)"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯末のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯元のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】頂げき"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】全歯たけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２設計バックラッシュ量"
        Instance.TextBox7.Text &= vbCrLf
        ' The rack section exists only in this handler; Button93_Click and Button96_Click end
        ' after the gear 2 section.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －基準ラック諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        ' Eight rack items follow. They give only normal-plane values, with no front module, front
        ' pitch or diameters.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角ピッチ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯末のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯元のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】頂げき"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】全歯たけ"
        ' The rack thickness is listed as 歯直角歯厚 alone, without the arc and front thickness
        ' variants that both gear sections use.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角歯厚"
        ' The text ends with a line break. The image path is then built by plain concatenation
        ' onto GetExeAppPath(), with a leading backslash, and nothing more is written to the box.
        Instance.TextBox7.Text &= vbCrLf

        '標準諸元表のファイルパスを設定
        Dim fname As String = GetExeAppPath() & "\System\画像\諸量設計\標準諸元表.png"
        '表示する画像を読み込む
        Dim img As System.Drawing.Image = _
            Image.FromFile(fname)
        '画像を表示する
        SetPageImage(Instance.PictureBox7, img)

    End Sub

    ''' <summary>
    ''' Shows the machining spec table (加工諸元表) using the same text pattern as Button94_Click. It has
    ''' three sections, basic with 12 items and gear 1 and gear 2 with 18 each, and no rack section.
    ''' It then loads 加工諸元表.png from the same folder and hands it to SetPageImage with PictureBox7.
    ''' If Image.FromFile cannot find or decode the file, it throws; the handler then exits with the
    ''' text already replaced, and SetPageImage is not reached.
    ''' </summary>
    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.Click
        ' Resets the shared box so that output from the standard or usage handler does not remain
        ' above this table.
        Instance.TextBox7.Text = vbCrLf    '画像に合わせて上に一行空ける．

        ' The title and the second sentence below are the only introduction lines that differ from
        ' Button94_Click; the first sentence is word for word the same in all three handlers.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　－加工諸元表－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】右図に示すように，設計諸量の諸元欄には標準諸元が示されます．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】以下に加工諸元を示します．"
        Instance.TextBox7.Text &= vbCrLf
        ' The basic section lists the same 12 items in the same order as in the other two
        ' handlers.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －基本諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】軸間距離"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】軸角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯数"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯数"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】回転比"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】基準面の傾き"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】基準点の位置"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】バックラッシュ（最終）"
        Instance.TextBox7.Text &= vbCrLf
        ' The gear 1 list here matches Button94_Click item for item: 18 entries, including ねじれ角.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －歯車１諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角ピッチ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面ピッチ（円ピッチ）"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯先円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ピッチ円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯底円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ねじれ角(ピッチ円筒)"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯末のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯元のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】頂げき"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】全歯たけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１設計バックラッシュ量"
        Instance.TextBox7.Text &= vbCrLf
        ' The gear 2 list likewise matches the standard handler's 18 entries, tooth count first.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －歯車２諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯数(歯車２歯数)"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角ピッチ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面ピッチ（円ピッチ）"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯先円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ピッチ円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯底円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ねじれ角(ピッチ円筒)"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯末のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯元のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】頂げき"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】全歯たけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２設計バックラッシュ量"
        ' This is the last text line; unlike Button94_Click, no rack section follows, so the text
        ' ends here before the image is loaded.
        Instance.TextBox7.Text &= vbCrLf

        '加工諸元表のファイルパスを設定
        Dim fname As String = GetExeAppPath() & "\System\画像\諸量設計\加工諸元表.png"
        '表示する画像を読み込む
        Dim img As System.Drawing.Image = _
            Image.FromFile(fname)
        '画像を表示する
        SetPageImage(Instance.PictureBox7, img)
    End Sub

    ''' <summary>
    ''' Shows the usage spec table (使用諸元表) with the same three-section layout as Button93_Click,
    ''' except that its gear 1 list has 17 items because ねじれ角 is omitted. The image is 使用諸元表.png
    ''' from the same folder, passed with PictureBox7 to SetPageImage after the text is complete.
    ''' </summary>
    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.Click
        ' This is the same reset as in the other handlers. Because all three write the same text
        ' box, clicking any button replaces the text the previous one showed.
        Instance.TextBox7.Text = vbCrLf    '画像に合わせて上に一行空ける．

        Instance.TextBox7.Text &= vbCrLf & _
                                  "　－使用諸元表－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】右図に示すように，設計諸量の諸元欄には標準諸元が示されます．"
        Instance.TextBox7.Text &= vbCrLf
        ' Apart from the title, the word 使用諸元 in this sentence is the only textual change in the
        ' introduction.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】以下に使用諸元を示します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －基本諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】軸間距離"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】軸角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯数"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯数"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】回転比"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】基準面の傾き"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】基準点の位置"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】バックラッシュ（最終）"
        Instance.TextBox7.Text &= vbCrLf
        ' Seventeen items follow; between 歯車１歯幅 and 歯末のたけ there is no ねじれ角 line, unlike the gear 1
        ' lists of the other handlers.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －歯車１諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角ピッチ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面ピッチ（円ピッチ）"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯先円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ピッチ円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯底円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯末のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯元のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】頂げき"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】全歯たけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車１設計バックラッシュ量"
        Instance.TextBox7.Text &= vbCrLf
        ' Gear 2 keeps ねじれ角, so in this handler that item appears only under gear 2.
        Instance.TextBox7.Text &= vbCrLf & _
                                  "  －歯車２諸元－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯数(歯車２歯数)"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面モジュール"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角ピッチ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面ピッチ（円ピッチ）"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角圧力角"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯先円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ピッチ円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯底円直径"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２歯幅"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】ねじれ角(ピッチ円筒)"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯末のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯元のたけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】頂げき"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】全歯たけ"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯直角円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】正面円弧歯厚"
        Instance.TextBox7.Text &= vbCrLf & _
                                  "　　　【□】歯車２設計バックラッシュ量"
        ' A trailing break ends the text, as in the other handlers; the image is loaded only after
        ' the full text has been written.
        Instance.TextBox7.Text &= vbCrLf

        '使用諸元表のファイルパスを設定
        Dim fname As String = GetExeAppPath() & "\System\画像\諸量設計\使用諸元表.png"
        '表示する画像を読み込む
        Dim img As System.Drawing.Image = _
            Image.FromFile(fname)
        '画像を表示する
        SetPageImage(Instance.PictureBox7, img)
    End Sub

End Class
