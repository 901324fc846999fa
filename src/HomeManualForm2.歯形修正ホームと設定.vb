' Fills a help panel with explanation pages for the tooth profile modification screens. Each of
' four button handlers clears TextBox6 on the form reached through Instance, rebuilds its text
' line by line, and then shows a matching picture in PictureBox7 of that same form. The handlers
' keep no fields of their own and only overwrite the same two controls, so the page from the
' button clicked last is the one on screen. Text is always written before the picture is loaded,
' so if an image file is missing or unreadable the new text stays while PictureBox7 keeps its
' previous picture.
Partial Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the Home 2 page, which explains the general buttons (clear, exit, move to the analysis
    ''' or characteristic charts, help), the design buttons, the settings buttons, analysis item
    ''' selection and the run-analysis button.
    ''' </summary>
    Private Sub Button35_Click_1(sender As Object, e As EventArgs) Handles Button35.Click
        ' Assigning rather than appending discards the previous page. The text starts with one
        ' line break and every later line is prefixed with another, so two blank lines sit above
        ' the dashed rule: the text begins CR LF CR LF and then the rule.
        Instance.TextBox6.Text = vbCrLf

        ' Full path of the page image, built only after all the text has been written.
        Dim パス As String
        ' Holds the image loaded from パス. Image.FromFile keeps the file open for as long as this
        ' Image object lives.
        Dim 画像 As System.Drawing.Image

        ' Each append reads the current Text, concatenates, and assigns the whole string back, so
        ' the order of these statements is the order of the lines on screen.
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　ホーム２　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　－③各種ボタン－"
        ' An empty string after the line break gives a blank separator line. Lines made only of
        ' full-width spaces also look blank but are not empty.
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】画面クリア"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと解析諸量，諸図の画面がクリアされます．"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】終了"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと本ソフトが終了します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】解析図へ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと解析図画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□特性図へ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと特性図画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】Help 取説"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すとHELP（取説）の画面が表示されます．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　－④設計－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】基本諸元設計へ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと基本諸元設計画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】低騒音歯形設計"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと歯形設計画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ソフト解説"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すとソフト解説画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－⑤各種設定－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯車設定へ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと歯車設定画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】表示設定へ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと表示設定画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－⑥解析項目選択－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】解析項目"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　・ボタンを押すと解析項目設定画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－⑦解析ＧＯ－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】解析ＧＯのボタンを押すと解析が実行され結果が表示されます．"
        Instance.TextBox6.Text &= vbCrLf & ""

        '-----------
        '図
        '-----------
        パス = GetExeAppPath() & ("\System\画像\歯形修正\ホーム２.png")
        画像 = Image.FromFile(パス)
        ' Hands the loaded image to SetPageImage for PictureBox7. If the file under the
        ' executable's System folder is missing or is not a valid image, Image.FromFile throws
        ' before this call, and the exception leaves the click handler with the new text already
        ' shown.
        SetPageImage(Instance.PictureBox7, 画像)

    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        ' Same reset as on the other pages, so none of the previous page's text is left behind.
        Instance.TextBox6.Text = vbCrLf

        Dim パス As String
        Dim 画像 As System.Drawing.Image

        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        ' The title line names the page. All four pages frame it with the same dashed rules above
        ' and below.
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　設定１　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　【歯形修正の有無設定】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形修正有無を選択します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　【解析項目選択】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】データ作成するか，歯形軌跡と特性を表示（評価Ⅰ）するか，修正"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　歯面を表示（評価Ⅱ）するかを選択します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【■】会線の同時解析も可能です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－条件－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】設計および評価は設計基準点を通り歯車１軸に垂直な平面上の修"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　正歯形および会線を考えます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形軌跡と特性は右歯面で計算表示します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】左歯面の場合は，歯車中心線を軸として右歯面の場合と線対称と"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　なります．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】左ねじれの場合は，右ねじれの場合と同じです．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】修正歯面表示の場合は左右ねじれ，左右歯面の設定が有効です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】例えば，右歯面設定の場合，設計基準点を通る右歯面を中心に歯"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　面が表示されます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】基本諸元の圧力角は歯直角面上で与えられます．軸直角面上の"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　圧力角はこの圧力角から誘導された値です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】修正歯形は軸直角面上の歯形の修正歯形です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－解析項目選択－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】目的に応じ下記から項目を１つ選択します"
        ' These three options repeat the analysis items named near the top of this page, so any
        ' change to one list needs the other changed to match.
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　○データ作成　－　歯形軌跡と特性の計算とデータファイル作成"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　○評価Ⅰ　－歯形軌跡と特性のデータファイル表示"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　○評価Ⅱ　－　修正歯面表示"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－データ作成－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形１回転角(°)範囲，表示分割係数，解析図倍率等を推奨値を"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　参考に設定します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】推奨ボタンを押すと推奨値が表示されます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】代入ボタンを押すと推奨値が代入されます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】表示分割係数は大きいほど軌跡が密になります．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】解析途中で保存用のファイルを作成を要求されます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】要求されたらファイル名を記入の上，保存ボタンを押してください．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】データ保存時，基本諸元も同時に保存されます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－評価Ⅰ－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】先行して接触点データファイルを作成しておいてください．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】下記の歯形個別表示方法を設定します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　○無"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　○有　　：有り選択の場合は歯形ＮＯ．を指定してください．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】データ読み込み時，データ作成時の基本諸元も同時に読み込まれ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－評価Ⅱ－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】修正歯面を表示します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　【表示設定】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－（同時解析）－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形修正無しの会線を同時に表示する場合は会線チェックボタンを"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　押します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－性能表示倍率設定－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】性能表示倍率を設定します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        '-----------
        '図
        '-----------
        パス = GetExeAppPath() & ("\System\画像\歯形修正\解析・評価項目設定.png")
        画像 = Image.FromFile(パス)
        ' Loads 解析・評価項目設定.png from the same folder as the other pages. The literal must match the
        ' file name exactly, including the Japanese characters and the middle dot.
        SetPageImage(Instance.PictureBox7, 画像)
    End Sub

    ''' <summary>
    ''' Shows the Settings 2 page on pitch error: the total relative pitch error angle, its sign
    ''' convention, and the optional breakdown into design and load-deformation pitch errors for
    ''' each gear.
    ''' </summary>
    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        Instance.TextBox6.Text = vbCrLf

        Dim パス As String
        Dim 画像 As System.Drawing.Image

        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　設定２　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】 ピッチ誤差を設定します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－相対ピッチ誤差角設定－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】ピッチ誤差角を与えます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ピッチ誤差角は，各種ピッチ誤差角の合計です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】各種ピッチ誤差角は，歯形１の歯形対mでのピッチ誤差角に換算し"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　て合計します．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ピッチ誤差角は軸直角面上左回転が正となります．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【※注意】正負の符号は本ソフトバージョン3.1より従来とは逆にとります．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－※補助　ピッチ誤差詳細設定－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】ピッチ誤差は，細かく設定することもできます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ピッチ誤差は下記の詳細ピッチ誤差の合計です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　■歯車１の設計上のピッチ誤差"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　■歯車２の設計上のピッチ誤差"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　■歯車１の負荷変形によるピッチ誤差"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　■歯車２の負荷変形によるピッチ誤差"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ピッチ誤差は誤差角(°)表示と距離(mm)表示があります．誤差角表"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　示と距離表示の値は換算ボタンにより相互に換算できます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯車２のピッチ誤差角は歯車１側でのピッチ誤差角に換算したもの"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        ' As worded here, the total is a plain sum after each error is converted to gear 1, with
        ' the sign of gear 2's converted values reversed. For example, 0.010° for gear 1 plus a
        ' gear 2 value that converts to 0.004° gives 0.010 − 0.004 = 0.006°.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯車２のピッチ誤差角は歯車１側でのピッチ誤差角に換算するとき"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　符号を変えます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】合計換算ボタンを押すことにより，ピッチ誤差角の合計が左側のピッ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　チ誤差角に代入されます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        '-----------
        '図
        '-----------
        パス = GetExeAppPath() & ("\System\画像\歯形修正\設定0.png")
        画像 = Image.FromFile(パス)
        ' The image names do not follow the page numbers: Settings 2 loads 設定0.png and Settings 3
        ' loads 設定.png. Any renaming of the files has to follow these literals.
        SetPageImage(Instance.PictureBox7, 画像)
    End Sub

    ''' <summary>
    ''' Shows the Settings 3 page on the modified profile shape used for analysis. The shape is a
    ''' straight line or a circular arc, each fixed by two values, and the page also covers the
    ''' auxiliary conversion between analysis and drawing parameters.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Instance.TextBox6.Text = vbCrLf

        Dim パス As String
        Dim 画像 As System.Drawing.Image

        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　設定３　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　【解析用修正歯形諸元設定】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形修正有の場合，修正歯形形状を下記から選択します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　○直線"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　○円弧"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－直線歯形修正の場合－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】設定は簡単で２つの値を決定すれば完了です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】２つの値は修正始点位置係数と修正歯形直線の角度です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】位置係数は下記の式に従います．半径は修正始点を通る歯車軸を"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　中心とする円の半径です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        ' Reading of the formula shown here: with a tip circle radius of 52 mm, a position
        ' coefficient of 0.8 and a normal module of 2 mm, modification starts on the circle of
        ' radius 52 − 0.8 × 2 = 50.4 mm.
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　■半径 =　歯先円半径－位置係数＊歯直角モジュール"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　－円弧歯形修正の場合－"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】設定は簡単で２つの値を決定すれば完了です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】２つの値は修正始点位置係数と円弧半径係数です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】修正始点位置係数は直線歯形修正の場合と同様です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】円弧半径係数は修正円弧歯形の係数で下記の式に従います．"
        Instance.TextBox6.Text &= vbCrLf & ""
        ' Likewise for the arc: a coefficient of 3 with an involute curvature radius of 10 mm at
        ' the start point gives an arc radius of 30 mm, and the arc is tangent to the profile at
        ' that point.
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　■円弧半径 =円弧半径係数＊インボリュート歯形曲率半径"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】インボリュート歯形曲率半径は歯形修正始点位置での曲率半径で"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　す．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】この円弧は歯形修正始点位置で歯形に接する円弧です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　【※補助　設計図用修正歯形諸元】"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ここでは，設計図用の歯形の修正諸元を扱います．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】解析用と設計図用の修正歯形諸元の換算ができます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】解析結果を設計図用の修正歯形諸元の換算ができます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】「設計諸元へ」ボタンにより設計図へのフィードバックが可能です．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】「設計諸元より」ボタンにより設計図からの値を入手できます．"
        Instance.TextBox6.Text &= vbCrLf & ""
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】入手した設計図用の修正歯形諸元を解析用の修正歯形諸元に換"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　算して解析できます．"
        Instance.TextBox6.Text &= vbCrLf & ""

        '-----------
        '図
        '-----------
        パス = GetExeAppPath() & ("\System\画像\歯形修正\設定.png")
        画像 = Image.FromFile(パス)
        ' Displays 設定.png. As on every page, a new Image object is created from disk on each click
        ' and passed to SetPageImage.
        SetPageImage(Instance.PictureBox7, 画像)
    End Sub

End Class
