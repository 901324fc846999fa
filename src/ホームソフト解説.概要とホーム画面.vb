Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Show alone does not raise a home screen that is already open behind other windows;
    ''' BringToFront puts it on top. This help form is not closed or hidden here.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Overview topic. Every topic handler follows the same order: reset the text, append the lines
    ''' in display order, then load the matching screenshot.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both locals stay unassigned until every text line is in place; the path is built last
        ' from GetExeAppPath and a fixed folder under System\画像\解析, so each screenshot must sit in
        ' that folder relative to the returned location.
        Dim filename As String
        Dim picture As Image

        ' The topic goes to the controls of Instance rather than Me, so it appears on whatever
        ' form Instance refers to. Assigning with = here is the only step that discards the
        ' previous topic; every later line only appends. The text always starts with an empty
        ' first line.
        Instance.TextBox77.Text = vbNewLine
        ' Each += rebuilds and reassigns the whole Text string. A line of vbNewLine & "" adds one
        ' blank line.
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        ' Each topic opens with the same frame: a dashed rule, a title led by four full-width
        ' spaces and ◆, a second rule, then a line of full-width spaces. Keep the rules identical
        ' in length so the frames match from topic to topic.
        Instance.TextBox77.Text += vbNewLine & "　　　　◆　概要　"
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　"
        ' A section heading is wrapped in full-width dashes and followed by an empty line. Its
        ' entries sit three full-width spaces in, each with a bracketed marker.
        Instance.TextBox77.Text += vbNewLine & "　－対象歯車－　　"
        Instance.TextBox77.Text += vbNewLine & ""
        ' The markers 【□】 and 【★】 are plain text that nothing reads, so choosing one over the
        ' other changes only what the user sees.
        Instance.TextBox77.Text += vbNewLine & "　　　【□】対象歯車は，ヘリカルギヤを含む平歯車です．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】この歯車は極めて一般的な歯車です．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－解析ソフト－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】平歯車解析ソフトは，平歯車の設計 ・解析の為の基本ソフトです． "
        Instance.TextBox77.Text += vbNewLine & "　　　【★】本解析ソフトは平歯車の設計・解析を強力にサポートします．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】また，本解析ソフトは平歯車の教材として役立ちます．"
        Instance.TextBox77.Text += vbNewLine & ""
        ' The features listed under this heading are expanded one by one in the Button12 topic, so
        ' the two lists should be kept in step when a feature is added or reworded.
        Instance.TextBox77.Text += vbNewLine & "　－ソフトの特徴－　　"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【★】広い適用範囲をカバーします．"
        Instance.TextBox77.Text += vbNewLine & "　　　【★】多彩な設計を提供します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【★】豊富な解析を提供します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【★】多彩な表示により詳細な把握が可能です．"
        Instance.TextBox77.Text += vbNewLine & "　　　【★】高い拡張性を有します．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－内容－"
        Instance.TextBox77.Text += vbNewLine & ""
        ' Bracketed category names such as 【適用範囲】 open a second level. Its items are indented four
        ' full-width spaces and carry an unbracketed □, one step deeper than the entries above.
        Instance.TextBox77.Text += vbNewLine & "　　　【適用範囲】"
        Instance.TextBox77.Text += vbNewLine & "　　　　□転位設計対応"
        Instance.TextBox77.Text += vbNewLine & "　　　　□バックラッシュ，誤差等対応"
        Instance.TextBox77.Text += vbNewLine & "　　　【設計】"
        Instance.TextBox77.Text += vbNewLine & "　　　　□自由度の高い高速自動設計ができます．"
        Instance.TextBox77.Text += vbNewLine & "　　　　□外形，諸元等の設計が可能です．"
        Instance.TextBox77.Text += vbNewLine & "　　　　□各種設計により設計精度を高めます．"
        Instance.TextBox77.Text += vbNewLine & "　　　【解析】"
        Instance.TextBox77.Text += vbNewLine & "　　　　□多種類の解析が可能です．"
        Instance.TextBox77.Text += vbNewLine & "　　　　□多角的に，設計にフィードバックすることができます．"
        Instance.TextBox77.Text += vbNewLine & "　　　【表示】"
        Instance.TextBox77.Text += vbNewLine & "　　　　□各種設定が可能です．"
        Instance.TextBox77.Text += vbNewLine & "　　　　□多くの視点から表現し詳細な把握を可能とします．"
        ' The topic ends with an empty appended line, as every topic in this file does, so the
        ' final entry is followed by a line break.
        Instance.TextBox77.Text += vbNewLine & ""

        ' This file name has two half-width spaces between 解析 and 概要, while the other screenshots
        ' use one full-width space. The string has to match the file on disk character for
        ' character, or FromFile throws.
        filename = GetExeAppPath() & "\System\画像\解析\解析  概要.png"
        ' Bitmap.FromFile is the shared Image.FromFile, so it returns an Image, which is why
        ' picture is typed Image. It throws FileNotFoundException when the file is absent and
        ' OutOfMemoryException when the file is not a readable image. The file stays locked while
        ' the image is in use.
        picture = Bitmap.FromFile(filename)
        ' The image is set only after the text is filled. If loading fails, the box already shows
        ' the new topic while the previous screenshot stays in place.
        SetPageImage(Instance.PictureBox1, picture)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim filename As String
        Dim picture As Image

        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　◆　ホーム(解析) 画面Ⅰ　"
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　"
        Instance.TextBox77.Text += vbNewLine & "　－①タイトル－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】ホーム　：本画面が本ソフトのホームであることを示します．　"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－②メニューバー－"
        Instance.TextBox77.Text += vbNewLine & ""
        ' Menu names appear in 【】 brackets. Each item below carries □ or ★, then the item name, a
        ' full-width colon and its description.
        Instance.TextBox77.Text += vbNewLine & "　　　【ファイル】"
        Instance.TextBox77.Text += vbNewLine & "　　　　□新規作成　：基本諸元設計の入力画面に移動します．"
        ' Rows of full-width dashes separate the File menu items. They are text only, so a new
        ' item added to this description needs its own separator row to match.
        Instance.TextBox77.Text += vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox77.Text += vbNewLine & "　　　　□開く　：基本諸元設計の入力諸元や諸設定値が入力されます．"
        ' Entries too long for one line are split by hand, and the continuation is indented
        ' further with full-width spaces. Reworded text has to be rewrapped the same way to keep
        ' the layout.
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　※誤動作を起こしますので本ソフトによる保存ファイル以外は"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　　開かないようにしてください．"
        Instance.TextBox77.Text += vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox77.Text += vbNewLine & "　　　　□名前を付けて保存　：基本諸元設計の入力諸元や諸設定値が保存さ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　　れます．"
        ' ※ notes start eight full-width spaces in and wrap to ten, while menu descriptions such
        ' as アプリケーションの終了 wrap to eight. Keep the two depths apart when rewording.
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　※保存するデータを，基本諸元か基本諸元+諸設定のいずれに"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　　するかをホーム右側のボタンで選択します．"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　※平歯車解析ソフト以外のソフトの保存データ選択は基本諸元を"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　　選択してください．"
        Instance.TextBox77.Text += vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox77.Text += vbNewLine & "　　　　□アプリケーションの終了　：ボタンを押すとアプリケーションが終了し"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　ます．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【ウィンドウ】"
        Instance.TextBox77.Text += vbNewLine & "　　　　□重ねて表示　：ウィンドが重ねて表示されます．"
        Instance.TextBox77.Text += vbNewLine & "　　　　□左右に並べて表示　：ウィンドが左右に並べて表示されます．"
        Instance.TextBox77.Text += vbNewLine & "　　　　□上下に並べて表示　：ウィンドが上下に並べて表示されます．"
        Instance.TextBox77.Text += vbNewLine & "　　　　★ウィンドウ　：ウィンドウの名前が表示されます．項目を押すと各ウィン"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　ドウへ移動します．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【ヘルプ】"
        Instance.TextBox77.Text += vbNewLine & "　　　　□バージョン情報　：バージョンが表示されています．"
        Instance.TextBox77.Text += vbNewLine & ""

        filename = GetExeAppPath() & "\System\画像\解析\解析　フォーム.png"
        picture = Bitmap.FromFile(filename)
        SetPageImage(Instance.PictureBox1, picture)
    End Sub

    ''' <summary>
    ''' Home screen part II covers the buttons under ③, the design button under ④ and the settings
    ''' buttons under ⑤.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim filename As String
        Dim picture As Image

        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　◆　ホーム(解析) 画面Ⅱ　"
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　"
        Instance.TextBox77.Text += vbNewLine & "　－③各種ボタン－"
        Instance.TextBox77.Text += vbNewLine & ""
        ' Button entries use a different layout from the menu entries: the button name sits in
        ' 【□】, and each description line starts with ・ eight full-width spaces in and wraps to
        ' ten.
        Instance.TextBox77.Text += vbNewLine & "　　　【□】ソフト解説"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと本ソフトの解説（HELP，取説）の画面が表示"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　　されます．"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・同時に案内・注意事項･参考文献等の画面が表示されます．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】解析手順"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと本ソフトの基本的な手順を示す解析手順画"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　　面が表示されます．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】諸元取説"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すとファイルの諸元取説の画面が表示されます．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】Help 取説（ファイル補助）"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すとファイルのHELP（取説）の画面が表示されま"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　　す．"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・上記ソフト解説のファイルに関するHELP（取説）も合わせて参"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　　照ください．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】データ選択（ファイル補助）"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ファイル/保存で保存するデータを基本諸元か基本諸元"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　　+諸設定のいずれにするかを選択します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】解析図へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと解析図画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□特性図へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと特性図画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】画面クリア"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと解析諸量，諸図の画面がクリアされます．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】終了"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと本ソフトが終了します．"
        Instance.TextBox77.Text += vbNewLine & ""
        ' ④ and ⑤ list their navigation buttons in the same 【□】 plus ・ layout as ③. ⑤ closes by
        ' pointing to each settings screen's own help instead of describing the settings here.
        Instance.TextBox77.Text += vbNewLine & "　－④設計－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】基本諸元設計へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと基本諸元設計画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－⑤各種設定－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】歯車設定へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと歯車設定画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】表示設定へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと表示設定画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】詳細は各設定のHELP（取説）を参照ください．"
        Instance.TextBox77.Text += vbNewLine & ""

        filename = GetExeAppPath() & "\System\画像\解析\解析　フォーム②.png"
        ' FromFile runs again on every click, so each visit to a topic reads its screenshot from
        ' disk anew rather than reusing an earlier load.
        picture = Bitmap.FromFile(filename)
        SetPageImage(Instance.PictureBox1, picture)
    End Sub

    ''' <summary>
    ''' Home screen part III covers ⑥ analysis item selection through ⑩ references, continuing the
    ''' numbering from the previous two parts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim filename As String
        Dim picture As Image

        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　◆　ホーム(解析) 画面Ⅲ　"
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－⑥解析項目選択－"
        Instance.TextBox77.Text += vbNewLine & ""
        ' This sentence and the 解析ＧＯ sentence under ⑦ also appear word for word in the ホーム解析手順
        ' form's text, so any rewording here should be repeated there.
        Instance.TextBox77.Text += vbNewLine & "　　　【□】解析項目から解析したい項目を１つ選択します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】解析項目の詳細設定は詳細設定ボタンを押して行ってください．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】詳しくは対応HELP（取説）を参照ください．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－⑦解析ＧＯ－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】解析ＧＯのボタンを押すと解析が実行され結果が表示されます．"
        Instance.TextBox77.Text += vbNewLine & ""
        ' Each ⑧ entry is a 【□】 heading naming the button followed by one ・ line. A new button
        ' here follows the same two-line pair.
        Instance.TextBox77.Text += vbNewLine & "　－⑧移動ボタン－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】設計図へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと設計図画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】諸量へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと諸量画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】各種設計表示へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと各種設計表示画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】動画図へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと動画図画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】立体図へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと立体図画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】強度表示へ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　　・ボタンを押すと強度表示画面に移動します．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & ""
        ' ⑨ and ⑩ describe their buttons in plain 【□】 sentences, without the ・ sub-line used under
        ' ⑧.
        Instance.TextBox77.Text += vbNewLine & "　－⑨課題対応－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】課題対応のボタンを押すと課題と対応のページに移動します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】このページでは課題に対する対応について解説しています．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－⑩参考文献－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】参考文献のボタンを押すと参考文献のページに移動します．"
        Instance.TextBox77.Text += vbNewLine & ""

        filename = GetExeAppPath() & "\System\画像\解析\解析　フォーム③.png"
        picture = Bitmap.FromFile(filename)
        SetPageImage(Instance.PictureBox1, picture)
    End Sub

    ''' <summary>
    ''' Gears covered, plus the fixed basic specification range the user is told about.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim filename As String
        Dim picture As Image

        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　◆　対象歯車　"
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　　"
        Instance.TextBox77.Text += vbNewLine & "　－解析歯車－"
        Instance.TextBox77.Text += vbNewLine & ""
        ' Entries here mostly use 【○】, with 【□】 for the contact and specification notes. Wrapped
        ' lines are indented six full-width spaces.
        Instance.TextBox77.Text += vbNewLine & "　　　【○】本解析ソフトが扱う歯車は，極めて一般的な歯車である平歯車です．"
        Instance.TextBox77.Text += vbNewLine & "　　　【○】厳密には，ヘリカルギヤ（はすば歯車）を含む平行軸歯車です．"
        Instance.TextBox77.Text += vbNewLine & "　　　【○】歯面は，一対の歯車１，２共にインボリュートヘリコイドです．"
        Instance.TextBox77.Text += vbNewLine & "　　　【○】狭義の平歯車（ねじれ角零）の歯面は，一対の歯車１，２共にインボ"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　リュート歯面です．"
        Instance.TextBox77.Text += vbNewLine & "　　　【○】その為に，この歯車は歯形論的に正しい等角速度比の歯車として機"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　能します．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】接触は線接触です．ただし，クラウニング等が施された場合には点接"
        Instance.TextBox77.Text += vbNewLine & "　　　　　　触になります．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－基本的な仕様適用範囲－"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【□】本ソフトは一般的な仕様，適用範囲にしています．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】歯形基準平面は歯直角，基準ラックは並歯です．"
        ' The 0° and 20° figures are literal text. Nothing in this handler derives them from a
        ' setting, so they change only when this string is edited.
        Instance.TextBox77.Text += vbNewLine & "　　　【□】軸角は０°，歯直角圧力角は２０°です．"
        Instance.TextBox77.Text += vbNewLine & "　　　【□】入力はアンバランス防止，誤動作防止等の為，範囲を設定しています．"
        Instance.TextBox77.Text += vbNewLine & ""

        filename = GetExeAppPath() & "\System\画像\解析\解析　解析歯車.png"
        picture = Bitmap.FromFile(filename)
        SetPageImage(Instance.PictureBox1, picture)
    End Sub

    ''' <summary>
    ''' Software features topic. Wrapped lines here are indented with ASCII spaces followed by one
    ''' full-width space, unlike the full-width-only indents in the other topics. Keep the same
    ''' characters when rewrapping.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim filename As String
        Dim picture As Image

        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox77.Text += vbNewLine & "　　　　◆　ソフトの特徴　"
        Instance.TextBox77.Text += vbNewLine & " -----------------------------------------"
        ' An empty line follows the frame here, where the other topics append a line of full-width
        ' spaces. Both display as blank, but they are different strings.
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　－解析ソフトの特徴－"
        Instance.TextBox77.Text += vbNewLine & ""
        ' Every entry in this topic is followed by an empty line, giving double spacing that the
        ' other topics do not use.
        Instance.TextBox77.Text += vbNewLine & "　　　【★】自動設計，自動解析により高速，高レベルの設計をサポートします．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【○】ヘリカルギヤや転位等の広い範囲をカバーします．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【○】基本諸元，各種諸元，外形，各種評価値等の多彩な設計を提供しま"
        ' The continuation indent is made of ASCII spaces, then one full-width space before the
        ' wrapped text.
        Instance.TextBox77.Text += vbNewLine & "           　す．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【○】可視化された多彩な解析を提供します．"
        Instance.TextBox77.Text += vbNewLine & ""
        ' The crowning and profile-modification entries share one sentence pattern and differ only
        ' in the analysis name and the contact type, so keep them parallel when editing either.
        Instance.TextBox77.Text += vbNewLine & "　　　【○】クラウニング解析では，騒音の一要因である片あたりの防止の設計法"
        Instance.TextBox77.Text += vbNewLine & "           　を提供します．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【○】歯形修正解析では，騒音の一要因である角あたりの防止の設計法を"
        Instance.TextBox77.Text += vbNewLine & "           　提供します．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【○】多彩な視点からの自由度の多い選択表示により内容の詳細な把握が"
        Instance.TextBox77.Text += vbNewLine & "           　可能です．"
        Instance.TextBox77.Text += vbNewLine & ""
        Instance.TextBox77.Text += vbNewLine & "　　　【○】データの出入力等の高い拡張性を有します．"
        Instance.TextBox77.Text += vbNewLine & ""

        ' Unlike the other screenshots, this name has no space and ends in ①, so it cannot be
        ' inferred from the topic title.
        filename = GetExeAppPath() & "\System\画像\解析\解析ソフト①.png"
        picture = Bitmap.FromFile(filename)
        SetPageImage(Instance.PictureBox1, picture)
    End Sub

End Class
