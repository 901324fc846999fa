Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    '/////////////////////////////////////////////////////////////////
    '/////ボタンフォームの表示 //////////////////////////////////////
    '/////////////////////////////////////////////////////////////////

    'ボタン操作等については，ボタンフォームの参照をお願い申し上げます．



    '設計基準解析



    '１．システムの概要 Ⅰ -------------------------------------------------------------------------------
    Private Sub ButtonA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA5.Click

        ' Resetting to a single line break clears the previous topic. Every appended line then
        ' brings its own leading vbCrLf, so the title lands on the third line: vbCrLf, then vbCrLf
        ' & title, gives two empty lines above it.
        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        ' FileName is assigned only after the whole text has been written, so the path is built
        ' once the TextBox already shows the new topic.
        Dim FileName As String
        ' FileImage holds the loaded picture only long enough to pass it to SetPageImage. This
        ' handler never disposes it, so whatever happens to the image and its file lock afterwards
        ' depends on where that reference ends up.
        Dim FileImage As System.Drawing.Image

        ' Text and image go to the controls reached through HomeManualForm.Instance, not through
        ' Me. The handler therefore changes whichever form that member returns.
        With HomeManualForm.Instance.TextBox77 '180115
            ' The run of full-width spaces after the title is part of the string and is kept
            ' exactly as typed. No other heading in this file is padded this wide, so headings
            ' have no common length across topics.
            .Text = .Text + vbCrLf + "　－設計基準２－" + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            ' A bare vbCrLf ends the title line with nothing after it. The next paragraph brings
            ' its own leading vbCrLf, so one empty row separates the two. Traced: vbCrLf, then
            ' vbCrLf & title, then vbCrLf, then vbCrLf & paragraph gives rows empty, empty, title,
            ' empty, paragraph.
            .Text = .Text + vbCrLf
            ' Full-width spaces act as indentation. Continuation lines are padded so they line up
            ' under the text after 【□】, and lines holding only spaces serve as blank spacers.
            .Text = .Text + vbCrLf + "　　　【□】設計基準としては，主要設計基準の他にピッチ平面，ピッチ円筒等が"
            ' Each assignment reads the whole Text, concatenates, and writes it back. Because .NET
            ' strings are immutable, every step builds a new, longer string. The TextBox also
            ' registers a separate text change for each appended line.
            .Text = .Text + vbCrLf + "　　　　　　あります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】ピッチ平面，ピッチ円筒は諸元を決定する上で重要な要素です．"
            ' This spacer holds seven full-width spaces, while other spacers here hold three or
            ' six. All of them show as an empty-looking row, just like a bare vbCrLf does.
            .Text = .Text + vbCrLf + "　　　　　　　"
            ' 右図 means the diagram that this handler loads into PictureBox1 at its end. The
            ' wording assumes text and picture appear together, so swapping the image file means
            ' rereading this text.
            .Text = .Text + vbCrLf + "　　　【□】右図にピッチ平面，ピッチ円筒等を示します．"
            .Text = .Text + vbCrLf
            ' Sentences are wrapped by hand at a fixed width, even in the middle of a word,
            ' because each display line is a separate string. Rewording one line means re-wrapping
            ' the lines after it.
            .Text = .Text + vbCrLf + "　　　【□】ピッチ平面は歯車中心線に垂直な設計基準点を通る平面です．設計"
            ' The six full-width spaces match the six characters before the paragraph text on the
            ' previous line: three spaces, then 【, □ and 】.
            .Text = .Text + vbCrLf + "　　　　　　基準面とはピッチ線上で交わります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】ピッチ平面上には設計基準点を通るピッチ線，歯車軸投影線，歯車軸"
            .Text = .Text + vbCrLf + "　　　　　　投影線に垂直な線等が表示され，各種ピッチ，各種モジュール，歯筋"
            .Text = .Text + vbCrLf + "　　　　　　方向線等がピッチ平面上で論じられます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】ピッチ円筒１，２は歯車軸を軸とし設計基準点を通る円筒で，ピッチ平"
            .Text = .Text + vbCrLf + "　　　　　　面に接します．この接線がピッチ円筒母線１，２です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】ピッチ円１，２は歯車１，２軸を軸とする設計基準点を通る円です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】歯筋方向線は，設計基準点を通りつるまき線に接する直線で，設計"
            .Text = .Text + vbCrLf + "　　　　　　基準面に垂直な直線です．"
            .Text = .Text + vbCrLf
            ' The final paragraph is followed by a bare vbCrLf, which leaves an empty row at the
            ' bottom of the text.
            .Text = .Text + vbCrLf + "　　　【□】つるまき線は歯面とピッチ円筒の交線です．"
            .Text = .Text + vbCrLf
        End With

        ' The relative part begins with a backslash, so it is appended to the folder from
        ' GetExeAppPath() as it stands. The file name must match the file on disk exactly,
        ' full-width characters included.
        FileName = GetExeAppPath() + "\System\画像\設計基準\設計基準２.png"
        ' Image.FromFile throws FileNotFoundException when the file is missing and
        ' OutOfMemoryException when the file is not a readable image. Nothing in this handler
        ' catches either, so the exception leaves the click handler. The file also stays locked
        ' for as long as the returned Image lives.
        FileImage = Image.FromFile(FileName)
        ' The text above is replaced before this load runs. If loading fails, the new topic's text
        ' therefore sits beside the previous topic's diagram.
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '２．設計基準面と設計基準点 Ⅰ ------------------------------------------------------------------------
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Every handler in this file starts with this same reset, so clicking one button twice
        ' still shows its text only once. Without the reset, the second click would append a full
        ' second copy below the first.
        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        ' With evaluates HomeManualForm.Instance.TextBox77 once, so every append in the block goes
        ' to that same control. The reset above and the PictureBox1 lookup below each read
        ' Instance again on their own.
        With HomeManualForm.Instance.TextBox77 '180115
            ' Unlike the first topic's heading, this title has no trailing padding.
            .Text = .Text + vbCrLf + "　－設計基準面と設計基準点－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】右図に設計基準面と設計基準点を示します．"
            ' In this topic, lines of three full-width spaces separate the paragraphs instead of
            ' bare vbCrLf. Both forms render as a blank-looking row.
            .Text = .Text + vbCrLf + "　　　"
            .Text = .Text + vbCrLf + "　　　【□】設計基準面は歯車中心線を含む平面です．"
            .Text = .Text + vbCrLf + "　　　"
            .Text = .Text + vbCrLf + "　　　【□】設計基準面は歯車中心線を軸とする回転角(傾き)で特定されます．"
            .Text = .Text + vbCrLf + "　　　"
            .Text = .Text + vbCrLf + "　　　【□】設計基準点は歯車中心線上の点で，相対速度が零の点です．"
            .Text = .Text + vbCrLf + "　　　"
        End With

        ' This name contains a full-width space and a full-width Ｗ. Typing half-width versions
        ' here would name a different file.
        FileName = GetExeAppPath() + "\System\画像\設計基準\設計基準　設計基準面と設計基準点Ｗ.png"
        ' From here on the steps match the first topic: build the path, load the file, hand the
        ' image on. Only the file name differs between topics.
        FileImage = Image.FromFile(FileName)
        ' PictureBox1 is reached through Instance again here, separately from the TextBox reached
        ' in the With block.
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '３．設計基準面の構成 Ⅰ ------------------------------------------------------------------------------
    Private Sub ButtonA7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA7.Click

        ' Overwriting the whole Text also discards anything the TextBox held before, including any
        ' edits made in it.
        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            ' Two full-width spaces follow this heading. They do not show, but they are part of
            ' the stored text.
            .Text = .Text + vbCrLf + "　－設計基準面の構成－　　"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】ウォーム軸に垂直でウォーム軸とホイール軸の共通垂線およびホイ"
            .Text = .Text + vbCrLf + "　　　　　　ール軸を含む平面を考えます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】この平面をウォーム軸とホイール軸の共通垂線のまわりに回転させ設"
            .Text = .Text + vbCrLf + "　　　　　　計基準面とします．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】設計基準点は相対速度が設計基準面に垂直な点です．この点はウォ"
            .Text = .Text + vbCrLf + "　　　　　　ーム軸とホイール軸の共通垂線上の点になります．"
            .Text = .Text + vbCrLf
            ' This paragraph, opened with または, gives a second, alternative way to arrive at the
            ' same reference point. The order of the paragraphs before and after it carries that
            ' meaning and should be kept.
            .Text = .Text + vbCrLf + "　　　【□】または，ウォーム軸とホイール軸の共通垂線上の点を考えます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】この点を共通垂線上を移動させ設計基準点とします．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】設計基準面は設計基準点での相対速度に垂直な，ウォーム軸とホイ"
            .Text = .Text + vbCrLf + "　　　　　　ール軸の共通垂線を含む平面になります．"
            .Text = .Text + vbCrLf
        End With

        ' Every diagram comes from the same 設計基準 subfolder under System\画像; only the final file
        ' name changes from one handler to the next.
        FileName = GetExeAppPath() + "\System\画像\設計基準\設計基準面構成.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '４．ねじれ角 Ⅰ --------------------------------------------------------------------------------------
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Control names do not follow topic order: Button5 serves topic four, and ButtonA5 serves
        ' topic one. The section comment above each handler, not the button name, tells which
        ' topic it shows.
        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－ねじれ角－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】歯面とピッチ円筒の交線は設計基準点を通るつるまき線となります．"
            ' The parenthetical sends the reader to another help topic only as text. Nothing in
            ' this handler opens or links to it.
            .Text = .Text + vbCrLf + "　　　　　　（歯面のヘルプを参照ください）"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】歯車軸と設計基準点でのつるまき線の接線方向の角度がねじれ角，"
            .Text = .Text + vbCrLf + "　　　　　　その余角が進み角となります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】進み角はあまり使われません．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】設計基準点でのつるまき線の接線方向は設計基準面に垂直な方向で"
            .Text = .Text + vbCrLf + "　　　　　　す．"
            .Text = .Text + vbCrLf
        End With

        FileName = GetExeAppPath() + "\System\画像\設計基準\進み角とねじれ角.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '５．設計基準面と基準ラック Ⅰ ------------------------------------------------------------------------
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－設計基準面と基準ラック－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】設計，かみあい，加工等を論じる場合，基準ラックを考えます．"
            .Text = .Text + vbCrLf
            ' 解析図Ｓ is written with a full-width Ｓ, the same form used in the display-type topic's
            ' text.
            .Text = .Text + vbCrLf + "　　　【□】右図は設計基準面等とラック歯面の解析図Ｓの合成図です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】設計基準面上にはラックの歯形，歯面法線（会線），圧力角等を考える"
            .Text = .Text + vbCrLf + "　　　　　　ことができます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】圧力角は歯車中心線と歯形接線の角度，すなわちピッチ線と歯面法線"
            .Text = .Text + vbCrLf + "　　　　　　の角度です．"
            .Text = .Text + vbCrLf
        End With

        FileName = GetExeAppPath() + "\System\画像\設計基準\設計基準面と基準ラック.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '６．歯形寸法 Ⅰ --------------------------------------------------------------------------------------
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－歯形寸法－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】歯形寸法はモジュールや圧力角等により決まります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】まずモジュールや圧力角等により基準ラックの歯形寸法が決まります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】次に，基準ラックにより創成された歯車１，２の歯形寸法が定まります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】図の歯車１，２に対応する基準ラックは同一歯面で実質部を異にします．"
            .Text = .Text + vbCrLf
        End With

        FileName = GetExeAppPath() + "\System\画像\設計基準\歯形寸法.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '７．ピッチ平面とピッチ円筒 Ⅰ ------------------------------------------------------------------------
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－ピッチ平面とピッチ円筒－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】右図にピッチ円筒とピッチ平面を示します．"
            .Text = .Text + vbCrLf + "　　　"
            .Text = .Text + vbCrLf + "　　　【□】ピッチ円筒１，２とピッチ平面は設計基準点でころがり接触します．"
            .Text = .Text + vbCrLf + "　　　"
        End With

        ' Like the reference-plane diagram, this name holds a full-width space and a full-width Ｗ.
        FileName = GetExeAppPath() + "\System\画像\設計基準\設計基準　ピッチ円筒Ｗ.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '８．相対速度 Ⅰ --------------------------------------------------------------------------------------
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－相対速度－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】右図に基準ピッチ点における歯車速度を示します．"
            ' This spacer uses seven full-width spaces, like the other spacers in this topic.
            .Text = .Text + vbCrLf + "　　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】これらの速度はピッチ平面上にのります．"
            .Text = .Text + vbCrLf + "　　　"
            .Text = .Text + vbCrLf + "　　　【□】基準ラックの速度はピッチ線方向です．各歯車のこの方向の速度成分"
            ' This continuation starts with seven full-width spaces, one more than the six used
            ' elsewhere. Its text therefore begins one column to the right of its paragraph's
            ' text, not directly under it.
            .Text = .Text + vbCrLf + "　　　　　　　は基準ラックの速度に一致します．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】すなわち，歯車１，２間の相対速度は零です．"
            .Text = .Text + vbCrLf + "　　　　　　　"
        End With

        ' This topic loads the pitch-plane diagram. The name again holds a full-width space and a
        ' full-width Ｗ.
        FileName = GetExeAppPath() + "\System\画像\設計基準\設計基準　ピッチ平面Ｗ.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '９．ピッチ Ⅰ ----------------------------------------------------------------------------------------
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－ピッチ－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】右図に各種ピッチを示します．"
            .Text = .Text + vbCrLf + "　　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】これらのピッチはピッチ平面上にのります．"
            .Text = .Text + vbCrLf + "　　　"
            ' This paragraph compares the pitch diagram with the velocity diagram shown by
            ' Button2's topic. The two topics are written to be read together.
            .Text = .Text + vbCrLf + "　　　【□】ピッチのベクトル図は速度図に対応し相似形となります．"
            .Text = .Text + vbCrLf + "　　　"
            .Text = .Text + vbCrLf + "　　　【□】ピッチ平面上で，ピッチ線方向のピッチが歯直角ピッチです．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】ピッチ平面上で，歯車軸に垂直な方向のピッチが正面ピッチです．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】ピッチ平面上で，歯車軸方向のピッチが軸方向ピッチですが，これは"
            .Text = .Text + vbCrLf + "　　　　　　あまり使用されません．"
            .Text = .Text + vbCrLf
            ' The text ends on this equality, followed by a trailing empty row from the bare
            ' vbCrLf after it.
            .Text = .Text + vbCrLf + "　　　【□】歯車１と歯車２，ラックの歯直角ピッチは等しくなります．"
            .Text = .Text + vbCrLf
        End With

        FileName = GetExeAppPath() + "\System\画像\設計基準\ピッチ.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '１０．ねじれ方向と設計基準 Ⅰ
    Private Sub ButtonA14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA14.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            ' ButtonA14 and ButtonA15 differ only in the word inside the parentheses, in the
            ' heading and in the first paragraph, and in the image name. A change to one usually
            ' belongs in the other as well.
            .Text = .Text + vbCrLf + "　－ねじれ方向と設計基準（ウォーム主体）－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】右図に，各ねじれ方向の設計基準（ウォーム主体）を示します．"
            .Text = .Text + vbCrLf + "　　　"
        End With

        ' The parentheses in this name are full-width and must stay that way to match the file.
        FileName = GetExeAppPath() + "\System\画像\設計基準\設計基準例（ウォーム主体）.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '１１．ねじれ方向と設計基準 Ⅱ
    Private Sub ButtonA15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA15.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－ねじれ方向と設計基準（ホイール主体）－"
            .Text = .Text + vbCrLf
            ' This heading and paragraph mirror the worm-side topic, with ホイール in place of ウォーム.
            .Text = .Text + vbCrLf + "　　　【□】右図に，各ねじれ方向の設計基準（ホイール主体）を示します．"
            .Text = .Text + vbCrLf + "　　　"
        End With

        ' The parentheses in this name are full-width, as in the worm-side example above.
        FileName = GetExeAppPath() + "\System\画像\設計基準\設計基準例（ホイール主体）.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '１２．加工諸元と使用諸元 Ⅰ
    Private Sub ButtonA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA3.Click

        ' A single reset serves both sections that follow, so the whole two-part topic is rebuilt
        ' from this one line break.
        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        ' This topic puts two headed sections in one text. The second heading is appended after
        ' the first block, without another reset in between.
        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－加工諸元系表示－　　"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】表示は加工諸元に従います．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】加工諸元は使用諸元と異なり軸間距離が標準歯車と同じです．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】加工諸元の設計基準点はピッチ線上にあり，この点を中心に表示"
            ' Seven leading spaces put this continuation one column right of its paragraph text,
            ' the same offset used in the relative-speed topic.
            .Text = .Text + vbCrLf + "　　　　　　　されます．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
            .Text = .Text + vbCrLf + "　　　　　　"
            ' Here the pitch cylinders and the tooth surfaces both pass through the point. The
            ' matching paragraph in the second section names only the pitch cylinder, so the two
            ' blocks are not copies and must be edited separately.
            .Text = .Text + vbCrLf + "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
            .Text = .Text + vbCrLf + "　　　　　　"
            ' Second section heading. It is indented like the first title, not like the 【□】
            ' paragraphs.
            .Text = .Text + vbCrLf + "　－使用諸元系表示－　　"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】表示は使用諸元に従います．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】使用諸元の設計基準点はピッチ線上にあり，この点を中心に表示"
            .Text = .Text + vbCrLf + "　　　　　　　されます．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】ピッチ円筒はこの設計基準点を通ります．"
            .Text = .Text + vbCrLf + "　　　　　　"
        End With

        ' One image covers both sections, so both headings refer to the same diagram.
        FileName = GetExeAppPath() + "\System\画像\設計基準\表示タイプ.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '１３．左右歯面（設計基準） Ⅰ
    Private Sub ButtonA16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA16.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－左右歯面と設計基準－"
            .Text = .Text + vbCrLf
            ' The heading and first paragraph describe one diagram that combines every
            ' specification set and every hand of helix.
            .Text = .Text + vbCrLf + "　　　【□】右図に，左右歯面の設計基準を各諸元，各ねじれ方向毎に示します．"
            .Text = .Text + vbCrLf + "　　　"
            .Text = .Text + vbCrLf + "　　　【□】ここで，左右歯面の設計基準は共通垂線を軸に回転対称となります．"
            .Text = .Text + vbCrLf + "　　　"
        End With

        FileName = GetExeAppPath() + "\System\画像\設計基準\左右歯面.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '１４．左右ねじれ（設計基準） Ⅰ
    Private Sub ButtonA17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA17.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－左右ねじれと設計基準－"
            .Text = .Text + vbCrLf
            ' This paragraph holds two sentences. The second begins at the end of the first
            ' display line and wraps onto the continuation below.
            .Text = .Text + vbCrLf + "　　　【□】右図に，左右ねじれの設計基準を各諸元，各歯面毎に示します．左右の"
            .Text = .Text + vbCrLf + "　　　　　　歯面は左右ねじれで逆にとります．"
            .Text = .Text + vbCrLf + "　　　"
            ' This symmetry statement mirrors the one in the left-and-right flank topic. There the
            ' axis is the common perpendicular; here it is a plane containing the first gear's
            ' axis.
            .Text = .Text + vbCrLf + "　　　【□】ここで，左右ねじれの設計基準は歯車１軸と共通垂線を含む平面に対し"
            .Text = .Text + vbCrLf + "　　　　　　て左右対称になります．"
            .Text = .Text + vbCrLf + "　　　"
        End With

        FileName = GetExeAppPath() + "\System\画像\設計基準\左右ねじれ.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub

    '１５．設計基準と歯面 Ⅰ
    Private Sub ButtonA18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA18.Click

        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        Dim FileName As String
        Dim FileImage As System.Drawing.Image

        With HomeManualForm.Instance.TextBox77 '180115
            .Text = .Text + vbCrLf + "　－設計基準と歯面－"
            .Text = .Text + vbCrLf
            ' This topic only shows a combined diagram. Its text gives no values and makes no
            ' calculation.
            .Text = .Text + vbCrLf + "　　　【□】右図は，設計基準解析の後に歯面解析を重ね合わせた場合の例です．"
            .Text = .Text + vbCrLf + "　　　　　　"
            ' This paragraph states which kind of gear the combined diagram was drawn for. A
            ' replacement image showing a different gear would make the text wrong.
            .Text = .Text + vbCrLf + "　　　【□】歯車は標準歯車の場合です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】右図より，設計基準と歯面の関係が把握できます．"
            .Text = .Text + vbCrLf + "　　　　　　"
        End With

        ' 同時解析 is the last diagram. Its handler keeps the same reset, fill, load order as all
        ' fifteen handlers in this file.
        FileName = GetExeAppPath() + "\System\画像\設計基準\同時解析.png"
        FileImage = Image.FromFile(FileName)
        SetPageImage(HomeManualForm.Instance.PictureBox1, FileImage)

    End Sub
End Class
