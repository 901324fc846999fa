Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills nine text panels, each paired with a picture box, with fixed overview text and with an
    ''' image from System\画像 under the application path. TextBox3 and PictureBox4 depend on radio
    ''' buttons in MDIParent1; the other eight pairs are always filled. The steps run top to bottom
    ''' with no error handling, so the first image that fails to load ends the method. Every control
    ''' is reached through Instance rather than Me, so the text and images go to the form that
    ''' Instance refers to when this runs.
    ''' </summary>
    Private Sub ホーム取説Ⅰ_Load(sender As Object, e As EventArgs)

        ' This is a plain assignment, not an append. It discards whatever the box held, so running
        ' Load again does not double the text. String.Concat with one argument returns vbCrLf
        ' itself, which gives a blank top line. Each later call puts vbCrLf before its string, so
        ' every piece starts on a new line, and a call with vbCrLf alone adds an empty line.
        Instance.TextBox8.Text = String.Concat(vbCrLf)
        ' Worked trace of the first two steps: after the assignment above the text is one CRLF,
        ' and this append adds a second CRLF before the heading. The box therefore shows two empty
        ' lines and then the heading on the third line. Every panel that opens this way starts
        ' with the same two-line gap above its first heading.
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf, "　－概要－")
        ' A bare break straight after a heading only ends the heading's line. The next append
        ' brings its own leading break, so exactly one empty line separates the heading from the
        ' first bullet. Dropping this call would put the bullet directly under the heading.
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf)
        ' Counted in full-width characters, three leading spaces plus the three-character marker
        ' 【★】 put the body text at the seventh column. That is why continuation lines in these
        ' panels start with about six full-width spaces, so they sit under the body text rather
        ' than under the marker.
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf, "　　　【★】設計図は製品を製作する上で基本となる図面です．")
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf)
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf, "　　　【★】ここでは，基本諸元等で設定した歯車の設計図を示します．")
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf)
        ' This literal ends partway through a sentence, and the following append completes it. The
        ' two calls have to stay together and in this order, or the sentence is cut apart or
        ' reversed.
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf, "　　　【※】設計図はJIS規格を参考にしています．詳細はJIS規格を参照して")
        ' The break inside this sentence is written into the strings themselves. Rewording the
        ' sentence means moving the split by hand and keeping the full-width indent that lines the
        ' second part up under the text after the marker.
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf, "　　　　　　　ください．")
        ' Like every panel in this method, the text ends with a bare break. The last line of each
        ' box is therefore empty, and any text appended after Load starts on a fresh line.
        Instance.TextBox8.Text = Instance.TextBox8.Text & String.Concat(vbCrLf)
        ' The file name has a full-width space between the two words. A file on disk named with an
        ' ordinary space will not match this path.
        Dim setdeizu As String = GetExeAppPath() + "\System\画像\設計図\設計図　概要.png"
        ' Image.FromFile throws FileNotFoundException when the file is absent and
        ' OutOfMemoryException when GDI+ cannot read the format. The file stays locked for as long
        ' as the image exists. Nothing here catches either exception, so a missing drawing image
        ' stops Load at this point and leaves all eight later panels unfilled.
        Dim Setdeizuimage As Image = Image.FromFile(setdeizu)
        ' TextBox8 is filled before its image is loaded. If the load above throws, the box shows
        ' its new text while PictureBox9 keeps whatever image it had before. The local variable is
        ' not used after this line, so the PictureBox is the only holder of the Image from here
        ' on.
        Instance.PictureBox9.Image = Setdeizuimage

        ' This panel is reached only if the drawing image loaded. It is built the same way as
        ' TextBox8: a plain assignment that clears the box, then appends that each begin with
        ' CRLF.
        Instance.TextBox6.Text = String.Concat(vbCrLf)
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　－概要－")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf)
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　【□】ここでは，外形を示します．")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf)
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　【★】外形のシミュレーションは，歯車の形を把握しバランスよく設計する")
        ' This continuation line carries six leading full-width spaces, so the second half of the
        ' sentence lines up under the body text of the 【★】 line above.
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　　　　上で有効です．")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf)
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　【★】また，外形は設計図面作成を支援します．")
        ' A line made only of full-width spaces shows as blank, the same as a bare vbCrLf.
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　")
        ' The display-type section lists three entries: 標準諸元, 加工諸元 and 使用諸元. Each entry is a
        ' sub-heading line followed by one description, with a bare break between entries.
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　－表示タイプ選択－")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf)
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf)
        ' Sub-headings are indented by two full-width spaces and bullets by three, so each
        ' sub-heading sits one column left of the bullets it introduces.
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　【標準諸元】")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf)
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　【加工諸元】")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設")
        ' The split between this literal and the one above falls inside the word 設計諸元. A text
        ' search of the source for that whole word finds the one-line use two appends earlier but
        ' misses this one.
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf)
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　【使用諸元】")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox6.Text = Instance.TextBox6.Text & String.Concat(vbCrLf)
        ' The file name has a full-width space between the words, like the drawing image above.
        Dim setgaikei As String = GetExeAppPath() + "\System\画像\外形\外形　概要.png"
        ' If this load throws, TextBox6 already has its new text, but PictureBox8 and every later
        ' panel, from TextBox7 on, keep their earlier content.
        Dim Setgaikeeimage As Image = Image.FromFile(setgaikei)
        Instance.PictureBox8.Image = Setgaikeeimage

        ' This is the longest panel. It runs through six sections in fixed order: 概要, 設計諸量, 標準諸量,
        ' 転位諸量, 表示タイプ選択 and 注意. Each section has a heading, a bare break, and then bullets
        ' separated by bare breaks.
        Instance.TextBox7.Text = String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　－概要－")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】次の設計項目を計算して表示します．")
        ' Item lines without a marker use six full-width spaces, so the two listed items line up
        ' under the text of the bullet above them.
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　主要諸元")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　設計諸量")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　－設計諸量－")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】設計諸量は基本諸元により定まります．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】設計諸量は諸元，諸元（設計図関連），その他の諸量です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【★】これらは設計，製作，評価する上で必要なあるいは有効な数値")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　であり重要です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】諸元は転位等を考慮した諸元です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】諸元は下記の種類があります．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　標準諸元")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　転位諸元")
        ' Nested list: these two items are indented ten full-width spaces against six for 転位諸元
        ' just above. That extra four-column offset is all that shows they belong under 転位諸元, so
        ' the relative widths must be kept together.
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　　　　　加工諸元")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　　　　　使用諸元")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【※】詳細は諸元取説を参照ください．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　－標準諸量－")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】標準諸量は転位零，誤差無の場合の設計諸量です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】標準諸元は標準諸量の１つです．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        ' The heading carries two trailing full-width spaces. They add no visible text, and a
        ' search for the heading without them still finds it.
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　－転位諸量－　　")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】転位諸量は転位や誤差がある場合の設計諸量です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】転位や誤差等がある場合，歯面加工と使用時では軸間距離が")
        ' This continuation uses seven leading full-width spaces, one more than the six used for
        ' the wrap of the 【★】 line further up, so it starts one column further right.
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　　異なり，かみあい状況も異なります．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【★】その為に，諸元を一元的に扱うのが難しくなり，数種類の諸元が")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　　必要となります．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【★】さらには，解析が相当複雑となります．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　　")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】ここでは，転位や誤差等があるときの諸元を転位諸量（転位等諸")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　　量）と呼びます．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】転位諸元は転位諸量の１つです．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】転位時の転位諸元としては加工諸元，使用諸元があります．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        ' These two literals match TextBox6's 加工諸元 description word for word, but they are
        ' separate strings. Changing the wording in one panel leaves the other panels unchanged,
        ' and the same holds for the 使用諸元 and 標準諸元 sentences repeated across most panels.
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】これらの諸元は複雑，多岐に亘りますので，必要に応じて取捨選")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　　　　　択してご使用ください．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　－表示タイプ選択－")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        ' In this panel the display-type section holds a single sentence saying the selection has
        ' no effect. Unlike the other panels, no list of 標準諸元, 加工諸元 or 使用諸元 follows.
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【□】表示タイプ選択は無効です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　－注意－")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        ' The units note is the panel's last bullet. Only the bare break after it follows before
        ' the image is loaded.
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf, "　　　【※】表記のない長さの単位はｍｍ，角度の単位は度（°）です．")
        Instance.TextBox7.Text = Instance.TextBox7.Text & String.Concat(vbCrLf)
        ' The folder is 諸量設計 but the file name starts with 諸元, and there is no Ｗ suffix. The
        ' folder and file words do not match here, so neither can be inferred from the other.
        Dim setsyoryo As String = GetExeAppPath() + "\System\画像\諸量設計\諸元　概要.png"
        Dim setsyoryoimage As Image = Image.FromFile(setsyoryo)
        ' If the load above throws, TextBox7 already shows its text and PictureBox7 keeps its
        ' earlier image. TextBox5 and all later panels stay unchanged.
        Instance.PictureBox7.Image = setsyoryoimage

        ' This panel, and the RadioButton2 version of TextBox3, use a dashed banner heading
        ' instead of the －概要－ heading that the other panels use.
        Instance.TextBox5.Text = String.Concat(vbCrLf)
        ' The banner rules are a half-width space followed by ASCII hyphens, while the title
        ' between them is padded with full-width spaces. Any visual match between their widths
        ' comes from counting two kinds of character, so editing one line means re-checking the
        ' others.
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, " -----------------------------------------")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　◆　概要　各種設計　")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, " -----------------------------------------")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　　　　")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　【★】各種設計で扱う設計は主要な設計の１つです．")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　【□】基本諸元設計時の評価の役割も果たします．")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        ' Under this heading come six items, each written by exactly three appends: the item name,
        ' a one-line 【□】 description, and a bare break. Adding an item means repeating that
        ' three-call pattern.
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　－各種設計－")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　【かみあい率】")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　　【□】かみあい率を算出します．")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　【最小歯数】")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　　【□】最小歯数を算出します．")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　【切り下げ指標】")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　　【□】切り下げ指標を算出します．")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　【バックラッシュ】")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　　【□】バックラッシュを算出します．")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　【またぎ歯厚】")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　　【□】またぎ歯厚を算出します．")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        ' The parentheses around 玉 are half-width ASCII characters inside otherwise full-width
        ' text. A search with full-width parentheses will not find this line.
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　【オーバーピン(玉)寸法】")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf, "　　　　　【□】オーバーピン(玉)寸法を算出します．")
        Instance.TextBox5.Text = Instance.TextBox5.Text & String.Concat(vbCrLf)
        ' This file is named 概要.png with no section word in front, unlike the other images. The 歯面
        ' folder has a file of the same name, so the folder part of the path is what tells the two
        ' apart.
        Dim setkakusyu As String = GetExeAppPath() + "\System\画像\各種設計\概要.png"
        Dim setkakusyuimage As Image = Image.FromFile(setkakusyu)
        ' If the load above throws, TextBox5 keeps its new text and PictureBox6 its old image. The
        ' remaining six panels, from TextBox77 on, are left as they were.
        Instance.PictureBox6.Image = setkakusyuimage

        Instance.TextBox77.Text = String.Concat(vbCrLf)
        ' The heading is followed by a long run of trailing full-width spaces. They add nothing
        ' visible, but they make this line far longer than the other headings.
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【□】基本の設計基準としては，設計基準面と設計基準点があります．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【□】歯面は設計基準点を中心に，設計基準点での歯面法線が設計基準")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　　　　面上にあるように構成され，かみあいもこの点を中心に広がります．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【□】設計基準としては，他にピッチ平面，ピッチ円筒等があります．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【□】歯面構成，諸元設計，かみ合い原理等の説明は，これらの設計基準")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　　　　　を介してなされます．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【★】従って，設計基準は歯車を理解し設計する上で重要であるといえます．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　－表示タイプ選択－")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        ' One sub-heading covers both 標準諸元 and 加工諸元. The two descriptions that follow sit under it
        ' with no break between them, whereas TextBox6 gives each type its own heading and gap.
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　【標準諸元】＝【加工諸元】")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　【使用諸元】")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox77.Text = Instance.TextBox77.Text & String.Concat(vbCrLf)
        ' The name ends in a full-width Ｗ before .png, and the two words are separated by a
        ' full-width space; both must match the file on disk.
        Dim setsekkeisetuzu As String = GetExeAppPath() + "\System\画像\設計基準\設計基準　概要Ｗ.png"
        Dim setsekkeisetuzuimage As Image = Image.FromFile(setsekkeisetuzu)
        ' If the load above throws, TextBox77 keeps its text and PictureBox1 its old image.
        ' TextBox2, TextBox3, TextBox1 and TextBox4, with their pictures, stay as before.
        Instance.PictureBox1.Image = setsekkeisetuzuimage

        ' TextBox2 follows the TextBox77 layout: an overview section, then a display-type section.
        ' Its 表示タイプ選択 part repeats TextBox77's combined heading and descriptions literally.
        Instance.TextBox2.Text = String.Concat(vbCrLf)
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　－概要－")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf)
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【□】本歯車の歯面はインボリュートヘリコイドです．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf)
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【□】この歯面の基準は基礎円筒と基礎平面です．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf)
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【★】基礎円筒と基礎平面は歯面の設計，加工等を考える上で重要な要素")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　　　　　です．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　　　　")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【★】また，切り下げを考える上での重要な要素となります．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　　　　")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【□】ここでは，この基礎円筒と基礎平面を示します．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf)
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　－表示タイプ選択－")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf)
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf)
        ' This is the same combined heading and the same following lines as in TextBox77. They are
        ' separate literals, so the two panels have to be edited together to stay identical.
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　【標準諸元】＝【加工諸元】")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf)
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　【使用諸元】")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox2.Text = Instance.TextBox2.Text & String.Concat(vbCrLf)
        ' Same naming rule as above: a full-width space and a full-width Ｗ.
        Dim seigen As String = GetExeAppPath() + "\System\画像\歯面基準\歯面基準　概要Ｗ.png"
        Dim seigenimage As Image = Image.FromFile(seigen)
        ' If the load above throws, PictureBox3 keeps its old image, and the radio-button blocks,
        ' TextBox1 and TextBox4 never run.
        Instance.PictureBox3.Image = seigenimage

        ' TextBox3 and PictureBox4 are filled only when a radio button on MDIParent1 is checked.
        ' These buttons are read once, when this method runs. If neither this condition nor the
        ' next one holds, both controls keep whatever they held before.
        If MDIParent1.RadioButton2.Checked = True Then

            ' Plain assignment, so any earlier content of TextBox3 is dropped before this text is
            ' built.
            Instance.TextBox3.Text = String.Concat(vbCrLf)
            ' These rules match the TextBox5 banner character for character. The panels that use
            ' this banner open with it instead of the －概要－ heading.
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, " -----------------------------------------")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　◆　概要　歯面　")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, " -----------------------------------------")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　　")
            ' The sentences from here through the 多面的に／示します pair are repeated, word for word, in
            ' the 歯面形状 section of the RadioButton21/RadioButton10 block. Editing one copy does not
            ' change the other.
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】本歯車の歯面は歯車１および歯車２共にインボリュートヘリコイドです．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【★】この歯面により，歯形論的に正確なかみあいが可能となります．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】正確なかみあいとは常に歯車１，２の角速度比が一定であるということ")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　です．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】角速度比が一定でないと荷重変動，騒音等が発生します．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】従って，正しい歯面を確保することは重要となります．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【★】ここでは，正確に計算されたインボリュートヘリコイド歯面を多面的に")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　示します．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【★】 これにより，試作することなく歯面のイメージを把握することが可能です．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)

            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　－表示タイプ選択－")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】以下の表示タイプが選択可能です．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            ' The three display types are listed here as bare names with six full-width spaces,
            ' and each gets its own 【□】 description further down. This differs from the panels
            ' that pair each sub-heading directly with its description.
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　【標準諸元】")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　【加工諸元】")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　【使用諸元】")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            ' The file name uses a full-width space and a full-width Ｗ; both must match the name
            ' on disk.
            Dim shimein As String = GetExeAppPath() + "\System\画像\歯面\歯面　概要Ｗ.png"
            ' shimeiimage is scoped to this If block, so the same name declared in the next block
            ' does not clash with it.
            Dim shimeiimage As Image = Image.FromFile(shimein)
            ' If the load above throws, the method stops inside this block: the second
            ' radio-button check is skipped, and TextBox1 and TextBox4 keep their earlier content.
            Instance.PictureBox4.Image = shimeiimage

        End If

        ' This check does not depend on the one above and runs after it. When both conditions
        ' hold, this block wins: its first assignment replaces the text written above, and its
        ' image replaces the one set above.
        If MDIParent1.RadioButton21.Checked = True AndAlso MDIParent1.RadioButton10.Checked = True Then

            ' Plain assignment again, so the text from the RadioButton2 block is replaced rather
            ' than appended to.
            Instance.TextBox3.Text = String.Concat(vbCrLf)
            ' This variant opens with a bracketed 【概要】 heading, neither the －概要－ style nor the
            ' dashed banner. It is followed by three sections: －本ソフト－, －歯面形状－ and －ラック歯形包絡－.
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　【概要】")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　－本ソフト－")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            ' The －本ソフト－ section holds five bullets, each followed by a bare break, before the
            ' 歯面形状 heading.
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【★】本ソフトは，平歯車の歯面計算表示する評価ソフトです．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】本ソフトは，ヘリカルギヤ（はすば歯車）に対応しています．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】本ソフトは，転位に対応しています．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】本ソフトは，切り下げに対応しています．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】本ソフトは，ラック歯形包絡軌跡表示が可能です．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            ' The bullets under this heading repeat the RadioButton2 block's text. When both
            ' conditions hold, this copy is the one left on screen.
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　－歯面形状－")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】本歯車の歯面は歯車１および歯車２共にインボリュートヘリコイドです．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【★】この歯面により，歯形論的に正確なかみあいが可能となります．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】正確なかみあいとは常に歯車１，２の角速度比が一定であるということ")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　です．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】角速度比が一定でないと荷重変動，騒音等が発生します．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】従って，正しい歯面を確保することは重要となります．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【★】ここでは，正確に計算されたインボリュートヘリコイド歯面を多面的に")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　示します．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            ' This heading also carries two trailing full-width spaces, like －転位諸量－ in TextBox7.
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　－ラック歯形包絡－　　")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】歯車の歯形はラックにより創成されます．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】ラックによる歯形創成時，２つの包絡線と１つの軌跡線が形成され，歯形")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　　　　はその合成曲線となります．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf, "　　　【□】切り下げは歯創成ラックの包絡軌跡および包絡線により把握できます．")
            Instance.TextBox3.Text = Instance.TextBox3.Text & String.Concat(vbCrLf)
            Dim shimei As String = GetExeAppPath() + "\System\画像\歯面\概要.png"
            Dim shimeiimage As Image = Image.FromFile(shimei)
            ' If the load above throws, TextBox3 has the text from this branch, PictureBox4 keeps
            ' whatever image it had, and TextBox1 and TextBox4 are not filled.
            Instance.PictureBox4.Image = shimeiimage

        End If

        ' This panel does not depend on the radio buttons and is filled whichever TextBox3 block
        ' ran above.
        Instance.TextBox1.Text = String.Concat(vbCrLf)
        ' TextBox1 and TextBox4 have the same structure: an overview section of bullets, several
        ' of which wrap onto a continuation line, then a display-type section.
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　－概要－")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】ここでは，設計基準点を通る会線（接触点軌跡線）および接触面（接")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　　　　触線軌跡面）を示します．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】会線に平行な接触点軌跡線上でのかみあいは等価です．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】歯車１と歯車２の一対の歯面は線接触します．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】接触線は回転と共に空間に接触点軌跡面を描きます．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】接触点軌跡面上には接触点軌跡線が描かれます．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        ' The sentence wraps onto the next literal with six leading full-width spaces. The text
        ' after the wrap starts with ですが, so the two calls must stay adjacent.
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】点接触歯面では接触点軌跡線は会線とよばれます．ここでも，線接触")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　　　　ですが接触点軌跡線を会線とよびます．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】ここでは代表的な会線として，設計基準点を通る設計基準面上の接")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　　　　触点軌跡線を考えます．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】また，クラウニング等で点接触を考えるときは，設計基準面上のこの会")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　　　　線を会線とする歯面を考えます．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】この会線は設計基準点を通る直線で各接触点での共通歯面法線に一")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　　　　致します．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【★】従って，会線は歯面の動力伝達，強度等を考える上でも重要です．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】本歯車はラックにより間接創成された歯車と見なせます．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】基準ラック上には歯車１との接触線および歯車２との接触線が描かれ，")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　　　　２つの接触線は一致し歯車１，２の接触線となります．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【★】基準ラックを介したかみあい原理は歯面加工上の重要な基礎理論とな")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　　　　り，接触線は歯面の形成母線となります．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　－表示タイプ選択－")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        ' This display-type section lists only 標準諸元 and 使用諸元. There is no 加工諸元 entry, unlike
        ' TextBox6 and TextBox3.
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　【標準諸元】")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　【使用諸元】")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox1.Text = Instance.TextBox1.Text & String.Concat(vbCrLf)
        ' This file name has two ordinary spaces between the words, not the full-width space most
        ' of the other images use. Renaming the file to match the common pattern would make this
        ' load fail unless the path here is changed as well.
        Dim kaisen As String = GetExeAppPath() + "\System\画像\会線\会線  概要Ｗ.png"
        Dim kaisenimage As Image = Image.FromFile(kaisen)
        ' If the load above throws, TextBox1 keeps its text and PictureBox2 its old image.
        ' TextBox4 and PictureBox5 are never reached.
        Instance.PictureBox2.Image = kaisenimage

        ' This is the last panel. It runs only if every unconditional image load before it, and
        ' whichever radio-button block ran, completed without an exception.
        Instance.TextBox4.Text = String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　－概要－")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】ここでは，設計基準点を通る触線（歯面上の接触点軌跡線）および触")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　　　　線軌跡面を示します．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】触線に平行な歯面上の接触点軌跡線上での性質は等価です．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】接触線は回転と共に歯面上に接触点軌跡面を描きます．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】また，接触点軌跡線に対応した接触点軌跡線が歯面上に描かれます．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】点接触歯面では歯面上の接触点軌跡線は触線とよばれます．ここでも，")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　　　　線接触ですが歯面上の接触点軌跡線を触線とよびます．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】ここでは代表的な触として，設計基準点を通る設計基準面上の接触点")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　　　　軌跡線に対応する触線を考えます．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】なお，クラウニング等で点接触を考えるときは，設計基準面上の会線に")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　　　　対応する歯面を考えます．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】一対の触線は接触点軌跡線上で接触しながら回転を伝えます．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】点接触の場合，歯面上の歯当たりはこの触線に沿ってなされます．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【★】従って，触線は歯面の動力伝達，強度，磨耗等を考える上で重要です．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　－表示タイプ選択－")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】以下の表示タイプが選択可能です．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        ' As in TextBox1, only the 標準諸元 and 使用諸元 entries appear, each as a sub-heading followed by
        ' its description.
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　【標準諸元】")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　【使用諸元】")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf, "　　　　　　計諸元です．")
        Instance.TextBox4.Text = Instance.TextBox4.Text & String.Concat(vbCrLf)
        ' As with the 会線 image, this name has two ordinary spaces rather than a full-width one.
        Dim shokusen As String = GetExeAppPath() + "\System\画像\触線\触線  概要Ｗ.png"
        Dim shokusenimage As Image = Image.FromFile(shokusen)
        ' This is the final step. If the load above throws, every text box is already filled and
        ' all earlier pictures are set; only PictureBox5 keeps its previous image.
        Instance.PictureBox5.Image = shokusenimage


    End Sub

End Class
