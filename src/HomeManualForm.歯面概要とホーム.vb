' Fills a shared help panel with manual pages for a gear tooth-surface program's overview, home
' and settings screens. Each button handler clears TextBox3 on the Instance form and rebuilds its
' Japanese text line by line. It then loads a matching PNG from an image folder under the path
' GetExeAppPath returns and hands it to SetPageImage together with Instance.PictureBox4. The
' handlers keep no state of their own: they read option buttons on MDIParent1 to choose content
' and write only to controls on Instance, so that form must be set before any button is pressed.
' Whichever handler ran last decides what the panel shows.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the tooth-surface overview page, choosing text and image by which option buttons on
    ''' MDIParent1 are checked. The two outer conditions are tested independently. If RadioButton2
    ''' is checked and RadioButton21 and RadioButton10 are also checked, the second block runs after
    ''' the first and its text and image replace the first's. If neither condition holds, the panel
    ''' keeps whatever page it showed before.
    ''' </summary>
    Private Sub ButtonC1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC1.Click
        ' Declared once for both branches; each branch sets it just before loading its image, and
        ' it stays unassigned when neither branch runs.
        Dim fileName As String

        ' RadioButton2 alone selects the variant with the boxed heading, the involute-helicoid
        ' explanation and the list of three display types (standard, machining and operating
        ' specifications).
        If MDIParent1.RadioButton2.Checked = True Then
            ' Plain assignment discards the previous page, and every later line appends with &=.
            ' Because each append begins with vbNewLine, the page opens with two blank lines above
            ' the dashed heading.
            Instance.TextBox3.Text = vbNewLine
            ' Each &= reads the whole current Text, concatenates one line and writes the result
            ' back to the control, so the control sees one Text change per statement.
            Instance.TextBox3.Text &= vbNewLine & " -----------------------------------------"
            Instance.TextBox3.Text &= vbNewLine & "　　　　◆　概要　歯面　"
            Instance.TextBox3.Text &= vbNewLine & " -----------------------------------------"
            Instance.TextBox3.Text &= vbNewLine & "　　　　　　　"
            Instance.TextBox3.Text &= vbNewLine & "　　　【□】本歯車の歯面は歯車１および歯車２共にインボリュートヘリコイドです．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【★】この歯面により，歯形論的に正確なかみあいが可能となります．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【□】正確なかみあいとは常に歯車１，２の角速度比が一定であるということ"
            ' A wrapped sentence continues in the next statement after a run of full-width spaces,
            ' which lines it up under the text following the bracket marker; keep that indentation
            ' when editing.
            Instance.TextBox3.Text &= vbNewLine & "　　　　　　です．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【□】角速度比が一定でないと荷重変動，騒音等が発生します．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【□】従って，正しい歯面を確保することは重要となります．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【★】ここでは，正確に計算されたインボリュートヘリコイド歯面を多面的に"
            Instance.TextBox3.Text &= vbNewLine & "　　　　　　示します．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【★】 これにより，試作することなく歯面のイメージを把握することが可能です．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　－表示タイプ選択－"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【□】以下の表示タイプが選択可能です．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　　　　【標準諸元】"
            Instance.TextBox3.Text &= vbNewLine & "　　　　　　【加工諸元】"
            Instance.TextBox3.Text &= vbNewLine & "　　　　　　【使用諸元】"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
            Instance.TextBox3.Text &= vbNewLine & "　　　　　　計諸元です．"
            Instance.TextBox3.Text &= vbNewLine
            Instance.TextBox3.Text &= vbNewLine & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
            Instance.TextBox3.Text &= vbNewLine & "　　　　　　計諸元です．"
            Instance.TextBox3.Text &= vbNewLine
            ' The relative part starts with a backslash and is joined directly onto the folder
            ' GetExeAppPath returns.
            fileName = GetExeAppPath() & "\System\画像\歯面\歯面　概要Ｗ.png"
            ' Image.FromFile throws if the file is missing or is not a readable image. That ends
            ' the handler after the text has already been replaced, leaving the new text beside
            ' the previous picture. The loaded image keeps the file open until it is disposed.
            Dim bmp2 As System.Drawing.Image = Image.FromFile(fileName)
            ' How the picture is sized, and what becomes of any image shown before, is decided
            ' inside SetPageImage.
            SetPageImage(Instance.PictureBox4, bmp2)    'PictureBox表示
        End If

        ' This variant needs RadioButton21 and RadioButton10 both checked; with RadioButton21
        ' checked but RadioButton10 clear, this block leaves the panel unchanged.
        If MDIParent1.RadioButton21.Checked = True Then
            If MDIParent1.RadioButton10.Checked = True Then
                ' This variant has no boxed heading. It states the program's scope (spur and
                ' helical gears, profile shift, undercut, rack envelope display), repeats the
                ' tooth-surface explanation and adds how a rack generates the profile from two
                ' envelopes and one trajectory.
                Instance.TextBox3.Text = vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　【概要】"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　－本ソフト－"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【★】本ソフトは，平歯車の歯面計算表示する評価ソフトです．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】本ソフトは，ヘリカルギヤ（はすば歯車）に対応しています．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】本ソフトは，転位に対応しています．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】本ソフトは，切り下げに対応しています．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】本ソフトは，ラック歯形包絡軌跡表示が可能です．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　－歯面形状－"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】本歯車の歯面は歯車１および歯車２共にインボリュートヘリコイドです．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【★】この歯面により，歯形論的に正確なかみあいが可能となります．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】正確なかみあいとは常に歯車１，２の角速度比が一定であるということ"
                Instance.TextBox3.Text &= vbNewLine & "　　　　　　です．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】角速度比が一定でないと荷重変動，騒音等が発生します．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】従って，正しい歯面を確保することは重要となります．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【★】ここでは，正確に計算されたインボリュートヘリコイド歯面を多面的に"
                Instance.TextBox3.Text &= vbNewLine & "　　　　　　示します．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　－ラック歯形包絡－　　"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】歯車の歯形はラックにより創成されます．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】ラックによる歯形創成時，２つの包絡線と１つの軌跡線が形成され，歯形"
                Instance.TextBox3.Text &= vbNewLine & "　　　　　　はその合成曲線となります．"
                Instance.TextBox3.Text &= vbNewLine
                Instance.TextBox3.Text &= vbNewLine & "　　　【□】切り下げは歯創成ラックの包絡軌跡および包絡線により把握できます．"
                Instance.TextBox3.Text &= vbNewLine
                ' A different image from the first branch, so each variant pairs its own text with
                ' its own picture.
                fileName = GetExeAppPath() & "\System\画像\歯面\概要.png"
                Dim bmp2 As System.Drawing.Image = Image.FromFile(fileName)
                SetPageImage(Instance.PictureBox4, bmp2)    'PictureBox表示
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows page one of the home-screen help: the title and the File, Window and Help menu
    ''' entries. The text and image do not depend on the option buttons, so every press replaces the
    ''' panel content.
    ''' </summary>
    Private Sub Button48_Click(sender As System.Object, e As System.EventArgs) Handles Button48.Click
        Instance.TextBox3.Text = vbNewLine
        Instance.TextBox3.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text &= vbNewLine & "　　　　◆　ホーム１　"
        Instance.TextBox3.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　"
        Instance.TextBox3.Text &= vbNewLine & "　－①タイトル－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】ホーム　：本画面が本ソフトのホームであることを示します．　"
        Instance.TextBox3.Text &= vbNewLine
        If MDIParent1.RadioButton2.Checked = True Then
        End If
        If MDIParent1.RadioButton21.Checked = True Then
            If MDIParent1.RadioButton3.Checked = True Then
            End If
        End If
        Instance.TextBox3.Text &= vbNewLine & "　　　【ファイル】"
        Instance.TextBox3.Text &= vbNewLine & "　　　　□新規作成　：基本諸元設計の入力画面に移動します．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox3.Text &= vbNewLine & "　　　　□開く　：基本諸元設計の入力諸元が入力されます．"
        ' The text warns that opening any file other than this program's own save file causes
        ' malfunction.
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　※誤動作を起こしますので本データ保存ファイル以外は開かな"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　　　いようにしてください．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox3.Text &= vbNewLine & "　　　　□名前を付けて保存　：基本諸元設計の入力諸元が保存されます．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox3.Text &= vbNewLine & "　　　　□アプリケーションの終了　：ボタンを押すとアプリケーションが終了し"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　ます．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【ウィンドウ】"
        Instance.TextBox3.Text &= vbNewLine & "　　　　□重ねて表示　：ウィンドが重ねて表示されます．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　□左右に並べて表示　：ウィンドが左右に並べて表示されます．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　□上下に並べて表示　：ウィンドが上下に並べて表示されます．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　★ウィンドウ　：ウィンドウの名前が表示されます．項目を押すと各ウィン"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　ドウへ移動します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【ヘルプ】"
        Instance.TextBox3.Text &= vbNewLine & "　　　　□バージョン情報　：バージョンが表示されています．"
        Instance.TextBox3.Text &= vbNewLine

        ' Loaded after the text is complete, so if the image cannot be opened the full text is
        ' still in place.
        Dim fileName As String = GetExeAppPath() & "\System\画像\歯面\ホーム１.png"
        Dim bmp2 As System.Drawing.Image = Image.FromFile(fileName)
        SetPageImage(Instance.PictureBox4, bmp2)    'PictureBox表示
    End Sub

    ''' <summary>
    ''' Shows page two of the home-screen help, covering the numbered groups ③ to ⑦: buttons,
    ''' design, settings, analysis item selection and the run button.
    ''' </summary>
    Private Sub Button49_Click(sender As System.Object, e As System.EventArgs) Handles Button49.Click
        ' Same reset-then-append pattern as the other pages; pressing this button discards page
        ' one's text.
        Instance.TextBox3.Text = vbNewLine
        Instance.TextBox3.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text &= vbNewLine & "　　　　◆　ホーム２　"
        Instance.TextBox3.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　"
        Instance.TextBox3.Text &= vbNewLine & "　－③各種ボタン－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】画面クリア"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと解析諸量，諸図の画面がクリアされます．"
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】終了"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと本ソフトが終了します．"
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】解析図へ"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと解析図画面に移動します．"
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】Help 取説"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すとHELP（取説）の画面が表示されます．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　　　"
        Instance.TextBox3.Text &= vbNewLine & "　－④設計－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】基本諸元設計へ"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと基本諸元設計画面に移動します．"
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】設計"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと歯形設計画面に移動します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－⑤各種設定－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】歯車設定へ"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと歯車設定画面に移動します．"
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】表示設定へ"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと表示設定画面に移動します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－⑥解析項目選択－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】解析項目"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと解析項目設定画面に移動します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－⑦解析ＧＯ－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】解析ＧＯのボタンを押すと解析が実行され結果が表示されます．"
        Instance.TextBox3.Text &= vbNewLine

        ' The image name matches the page number in the heading, so each home page shows its own
        ' picture.
        Dim fileName As String = GetExeAppPath() & "\System\画像\歯面\ホーム２.png"
        Dim bmp2 As System.Drawing.Image = Image.FromFile(fileName)
        SetPageImage(Instance.PictureBox4, bmp2)    'PictureBox表示
    End Sub

    ''' <summary>
    ''' Shows the detailed-settings page: analysis item choice, tooth-surface settings (gear, number
    ''' of flanks, display method) and rack envelope settings. Like the home pages, it does not read
    ''' the option buttons on MDIParent1.
    ''' </summary>
    Private Sub ButtonC2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC2.Click
        Instance.TextBox3.Text = vbNewLine
        Instance.TextBox3.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text &= vbNewLine & "　　　　◆　詳細設定　"
        Instance.TextBox3.Text &= vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　【解析項目選択】"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】はじめに，歯面か包絡線のいずれかを選択します．"
        Instance.TextBox3.Text &= vbNewLine
        ' The text states that choosing the envelope analysis item auto-selects the machining
        ' specification display; this handler only describes that and changes no setting.
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】解析項目包絡線を選定の場合は，表示設定の加工諸元が自動的に"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　選定されます．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　【歯面設定】"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－歯車選択－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】歯車選択の項目から解析したい歯車を選択します．複数選択が可能"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　です．"
        Instance.TextBox3.Text &= vbNewLine
        ' According to the text, rack selection requires single-flank mode and draws the gear 1
        ' rack in blue and the gear 2 rack in green.
        Instance.TextBox3.Text &= vbNewLine & "　－ラック選択の場合－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【※】歯面数は単歯面を選択してください．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】表示は独自の表示になります．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】ラックは歯車１用と歯車２用があります．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】歯車１用は青線で，歯車２用は緑線で表示します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－歯面数選択－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】歯面数の項目から表示したい項目を１つ選択します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】「単歯面」は単歯面表示，「複歯面」は歯の両歯面表示，「全歯面」は"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　全ての歯面の表示です．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【※】全歯面の場合，計算に時間がかかります．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－表示方法選択－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】３種類の表示方法から１つ選択します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　【ラック包絡設定】"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－条件－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】歯車１のラック包絡を扱います． "
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】ラック包絡は軸直角面上で考えます．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－ラック包絡の種類－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】ラック包絡の下記項目から解析したいものを選択します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　　　■加工ラック包絡　"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　：頂げき創成を考慮した通常の歯車創成用のラックによる包絡の解析"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　　　です．"
        ' Worked example of the stated addenda: with module m = 2, the machining rack's addendum
        ' is 1.25 × 2 = 2.5 and the meshing rack's is 2. The 0.5 difference matches the tip
        ' clearance that only the machining rack generates.
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　：ラックの歯末のたけが1.25*ｍ（モジュール）の場合です．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　　　■加工ラック歯先端軌跡"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　：加工ラック歯先端の軌跡です．歯先端は歯先の角（かど）の点です．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　　　■角Ｒ加工ラック包絡"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　：加工ラックに角Ｒを付けた場合です．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　　　■かみあいラック包絡"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　：歯車とかみあうラックを歯車創成用のラックとした場合の包絡の解析"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　　　です．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　：頂げきは創成されません．"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　：ラックの歯末のたけがｍ（モジュール）の場合です．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　　　■かみあいラック歯先端軌跡"
        Instance.TextBox3.Text &= vbNewLine & "　　　　　　　　：かみあいラック歯先端の軌跡です．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－ラック包絡軌跡範囲と密度－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】ラック包絡軌跡範囲と分割数を入力します．"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　－ラック包絡線位置係数－"
        Instance.TextBox3.Text &= vbNewLine
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】ラック包絡線位置係数を入力します．"
        Instance.TextBox3.Text &= vbNewLine
        ' Worked example of the stated rule: a coefficient of 2 shifts the rack envelope by 2 ×
        ' 1/4 = 1/2 pitch in Y, and a coefficient of 4 shifts it by one full pitch.
        Instance.TextBox3.Text &= vbNewLine & "　　　【□】係数1に対してラック包絡がＹ方向に　(1/4ピッチ)　移動します．"
        Instance.TextBox3.Text &= vbNewLine

        ' Loaded last; if this file cannot be opened, the exception leaves the settings text shown
        ' with the previous picture.
        Dim fileName As String = GetExeAppPath() & "\System\画像\歯面\設定.png"
        Dim bmp2 As System.Drawing.Image = Image.FromFile(fileName)
        SetPageImage(Instance.PictureBox4, bmp2)    'PictureBox表示
    End Sub

End Class
