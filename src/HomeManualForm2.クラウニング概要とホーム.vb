' Shows help pages for the crowning and edge-contact analysis screens. Each click handler rebuilds
' the whole text of Instance.TextBox4 with one Japanese help page, then shows a matching PNG in
' Instance.PictureBox5. Every handler follows the same order: it resets the text with a plain
' assignment, appends lines with +=, loads the picture from a folder under GetExeAppPath() and
' passes it to SetPageImage. The handlers keep no state of their own and only write into the
' controls of Instance, so whichever button was pressed last decides what is shown. Button12 also
' reads MDIParent1.RadioButton8 to choose between two wordings of the overview page.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    'Button12 クラウニング
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' The plain assignment, not +=, discards whatever page was shown before. After the next
        ' append the text is CRLF CRLF followed by the dashed rule, so the rule sits on the third
        ' line below two blank lines.
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += vbCrLf + " -----------------------------------------"
        ' The heading sits between two dashed rules to form the page banner, and the other pages
        ' open with the same five-line pattern.
        Instance.TextBox4.Text += vbCrLf + "　　　　◆　概要　クラウニング　"
        Instance.TextBox4.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　"
        ' Each bullet is followed by an append of a bare vbCrLf, which leaves one blank line
        ' between bullets.
        Instance.TextBox4.Text += vbCrLf + "　　　【□】歯車は軸角誤差による片当たりがあり，騒音の要因となります．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】この片あたりを防ぐためにクラウニングが施されます．"
        Instance.TextBox4.Text += vbCrLf
        ' Long sentences are split by hand across two appends. The second piece starts with a run
        ' of full-width spaces so it sits indented under the bullet text rather than at the left
        ' edge.
        Instance.TextBox4.Text += vbCrLf + "　　　【□】クラウニングを設計するには片あたり防止効果の評価が必要とな"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　ります．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】ここでは，シュミレーションにより片あたり防止効果を評価します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】具体的には，歯面上に触線が表れるかどうかにより判断します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】軸角誤差とクラウニングがある場合，歯車は厳密には点接触で不"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　等角速度比の食違い軸歯車となります．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】従って，接触点の計算には５次元の評価が必要で膨大な時間を要"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】接触点の軌跡の計算の場合は６次元となります．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】本ソフトでは１次元の評価で可能な新解法を開発することにより劇的"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　に時間短縮を図ることに成功しています．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】接触点の軌跡の計算の場合は２次元となります．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　－補足－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】歯車回転角零，軸角誤差零では，歯面１が設計基準点で接します．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　"
        ' The ★ marker sets this note apart from the □ bullets. It warns that the figure shows the
        ' two tooth surfaces overlapping.
        Instance.TextBox4.Text += vbCrLf + "　　　【★ 】解析図の歯面は歯車回転零で軸角誤差がある場合を表示していま"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　す．従って，歯面１と２は干渉した状態で表示されています．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】実際には，歯車２が一定量回転した位置で接します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　－表示タイプ選択－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】表示タイプは使用諸元が自動的に選択されます．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　計諸元です．"
        Instance.TextBox4.Text += vbCrLf
        Dim IMG_Path_Name As String
        ' The relative part begins with a backslash and is joined directly onto GetExeAppPath().
        ' The image therefore has to sit in System\画像\片あたり under that folder.
        IMG_Path_Name = GetExeAppPath() + "\System\画像\片あたり\概要.png"

        'PictureBox5に画像を読み込む
        Dim img As Image = Image.FromFile(IMG_Path_Name)
        ' Image.FromFile throws if the file is missing or is not a valid image, and nothing here
        ' catches it. The exception would then leave the click handler after the text has already
        ' been replaced.
        SetPageImage(Instance.PictureBox5, img)

        ' When RadioButton8 on MDIParent1 is checked, the page built above is thrown away and
        ' rebuilt in a second wording with 背景, 本ソフト and 注意 sections. Otherwise the banner version
        ' above stays.
        If MDIParent1.RadioButton8.Checked = True Then
            ' Assignment again clears the text, so none of the lines appended earlier survive in
            ' this branch.
            Instance.TextBox4.Text = vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　【概要】"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Instance.TextBox4.Text += vbCrLf + "　－背景－"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Instance.TextBox4.Text += vbCrLf + "　　　【□】歯車は軸角誤差による片当たりがあり，騒音の要因となります．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】この片あたりを防ぐためにクラウニングが施されます．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】クラウニングを設計するには片あたり防止効果の評価が必要とな"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　ります．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　－本ソフト－"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Instance.TextBox4.Text += vbCrLf + "　　　【□】本ソフトでは，シュミレーションにより片あたり防止効果を評価します．"
            Instance.TextBox4.Text += vbCrLf
            ' This wording adds a parenthetical definition of 触線 as the locus of contact points,
            ' which the banner version leaves out.
            Instance.TextBox4.Text += vbCrLf + "　　　【□】具体的には，歯面上に触線（接触点の軌跡）が表れるかどうかによ"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　り判断します．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】軸角誤差とクラウニングがある場合，歯車は厳密には点接触で不"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　等角速度比の食違い軸歯車となります．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】従って，接触点の計算には５次元の数値計算による評価が必要で"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　膨大な時間を要します．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】接触点の軌跡の計算の場合は６次元となります．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】本ソフトでは１次元の評価で可能な新解法を開発することにより劇的"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　に時間短縮を図ることに成功しています．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】接触点の軌跡の計算の場合は２次元となります．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　－注意－"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】歯車回転角零，軸角誤差零では，歯面１が設計基準点で接します．"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　"
            Instance.TextBox4.Text += vbCrLf + "　　　【★ 】解析図の歯面は歯車回転零で軸角誤差がある場合を表示していま"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　す．従って，歯面１と２は干渉した状態で表示されています．"
            Instance.TextBox4.Text += vbCrLf
            Instance.TextBox4.Text += vbCrLf + "　　　【□】実際には，歯車２が一定量回転した位置で接します．"
            Instance.TextBox4.Text += vbCrLf
            ' The bullet on a contact line that waves about the principal curve appears only in
            ' this branch's wording.
            Instance.TextBox4.Text += vbCrLf + "　　　【□】触線は，曲率半径や軸角公差が大きい場合には主曲線に対して波打"
            Instance.TextBox4.Text += vbCrLf + "　　　　　　　つ場合があります．この場合は主曲線を触線とします．"
            Instance.TextBox4.Text += vbCrLf
            Dim IMG_Path_Name1 As String
            ' This is the same file as the path built above, so both branches end with the same
            ' picture and differ only in text.
            IMG_Path_Name1 = GetExeAppPath() + "\System\画像\片あたり\概要.png"
            Dim img1 As Image

            img1 = Image.FromFile(IMG_Path_Name1)
            SetPageImage(Instance.PictureBox5, img1)

        End If

    End Sub

    'Button44 ウィンドウ--------------------------------------------------------------------------
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ' Home page 1 gives the banner, then the title item and descriptions of the File, Window
        ' and Help menus.
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCrLf + "　　　　◆　ホーム１　"
        Instance.TextBox4.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　－①タイトル－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】ホーム　：本画面が本ソフトのホームであることを示します．　"
        Instance.TextBox4.Text += vbCrLf

        If MDIParent1.RadioButton2.Checked = True Then
        End If
        If MDIParent1.RadioButton21.Checked = True Then
            If MDIParent1.RadioButton3.Checked = True Then
            End If
        End If

        ' The menu descriptions are appended whatever the state of the radio buttons tested just
        ' above, so this page always has one fixed text.
        Instance.TextBox4.Text += vbCrLf + "　　　【ファイル】"
        Instance.TextBox4.Text += vbCrLf + "　　　　□新規作成　：基本諸元設計の入力画面に移動します．"
        Instance.TextBox4.Text += vbCrLf + "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox4.Text += vbCrLf + "　　　　□開く　：基本諸元設計の入力諸元が入力されます．"
        ' The warning is a two-line note. Its lines are indented further than the item text so
        ' they hang under the 開く entry.
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　※誤動作を起こしますので本データ保存ファイル以外は開かな"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　　　いようにしてください．"
        Instance.TextBox4.Text += vbCrLf + "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox4.Text += vbCrLf + "　　　　□名前を付けて保存　：基本諸元設計の入力諸元が保存されます．"
        Instance.TextBox4.Text += vbCrLf + "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox4.Text += vbCrLf + "　　　　□アプリケーションの終了　：ボタンを押すとアプリケーションが終了し"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　ます．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【ウィンドウ】"
        Instance.TextBox4.Text += vbCrLf + "　　　　□重ねて表示　：ウィンドが重ねて表示されます．"
        Instance.TextBox4.Text += vbCrLf + "　　　　□左右に並べて表示　：ウィンドが左右に並べて表示されます．"
        Instance.TextBox4.Text += vbCrLf + "　　　　□上下に並べて表示　：ウィンドが上下に並べて表示されます．"
        ' Unlike the □ items, this ★ entry describes a menu that lists window names rather than
        ' doing one fixed action.
        Instance.TextBox4.Text += vbCrLf + "　　　　★ウィンドウ　：ウィンドウの名前が表示されます．項目を押すと各ウィン"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　ドウへ移動します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【ヘルプ】"
        Instance.TextBox4.Text += vbCrLf + "　　　　□バージョン情報　：バージョンが表示されています．"
        Instance.TextBox4.Text += vbCrLf
        Dim IMG_Path_Name1 As String
        ' Every page uses the same folder and only the file name changes. Adding a page means
        ' adding both a PNG in that folder and a handler of this shape.
        IMG_Path_Name1 = GetExeAppPath() + "\System\画像\片あたり\ホーム１.png"
        Dim img1 As Image
        img1 = Image.FromFile(IMG_Path_Name1)
        SetPageImage(Instance.PictureBox5, img1)
    End Sub

    'Button45 画面クリア/終了/解析図へ/Help/--------------------------------------------------------
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        ' Home page 2 continues the numbered sections of home page 1 from ③ to ⑦. It covers the
        ' on-screen buttons, design, settings, analysis item selection and the analysis GO button.
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCrLf + "　　　　◆　ホーム２　"
        Instance.TextBox4.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　－③各種ボタン－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】画面クリア"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すと解析諸量，諸図の画面がクリアされます．"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】終了"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すと本ソフトが終了します．"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】解析図へ"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すと解析図画面に移動します．"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】Help 取説"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すとHELP（取説）の画面が表示されます．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　－④設計－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】基本諸元設計へ"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すと基本諸元設計画面に移動します．"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】設計"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すと歯形設計画面に移動します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　－⑤各種設定－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】歯車設定へ"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すと歯車設定画面に移動します．"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】表示設定へ"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すと表示設定画面に移動します．"
        Instance.TextBox4.Text += vbCrLf
        ' Two bare vbCrLf appends in a row leave two blank lines before the next section, a wider
        ' gap than the single one between bullets.
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　－⑥解析項目選択－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】解析項目"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　・ボタンを押すと解析項目設定画面に移動します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　－⑦解析ＧＯ－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】解析ＧＯのボタンを押すと解析が実行され結果が表示されます．"
        Instance.TextBox4.Text += vbCrLf
        Dim IMG_Path_Name1 As String
        IMG_Path_Name1 = GetExeAppPath() + "\System\画像\片あたり\ホーム２.png"
        Dim img1 As Image
        ' Image.FromFile keeps the PNG open until the returned Image is disposed. While the page
        ' is shown, the file on disk may not be replaceable.
        img1 = Image.FromFile(IMG_Path_Name1)
        SetPageImage(Instance.PictureBox5, img1)
    End Sub

    'Button47 解析項目設定---------------------------------------------------------------------------
    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        ' Settings page 1 covers the crowning on/off setting, the choice between simple and
        ' detailed evaluation, the simultaneous display option and the three precision levels.
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCrLf + "　　　　◆　設定１　"
        Instance.TextBox4.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　－クラウニングの有無設定－"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】クラウニングの有無を設定します．"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　－評価方法選択－"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】解析内容を選択します．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】解析内容は簡易評価と詳細評価があります．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　"
        ' The text says simple evaluation uses the contact point at rotation angle zero, while
        ' detailed evaluation uses the contact line.
        Instance.TextBox4.Text += vbCrLf + "　　　【□】簡易評価では回転角零の接触点により評価します．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】詳細評価では触線により評価します．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　　（同時解析）"
        Instance.TextBox4.Text += vbCrLf
        Instance.TextBox4.Text += vbCrLf + "　　　【□】クラウニング時の会線を同時に表示する場合はチェックを入れま"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　す．"
        Instance.TextBox4.Text += vbCrLf
        ' The page text only describes simultaneous display as valid for detailed evaluation.
        ' Nothing here reads or checks that setting.
        Instance.TextBox4.Text += vbCrLf + "　　　【□】詳細評価の場合のみ有効です．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　－精度選択－"
        Instance.TextBox4.Text += vbCrLf
        ' The three precision levels are listed from lowest to highest detection accuracy, and the
        ' next bullet notes that computation time grows with them.
        Instance.TextBox4.Text += vbCrLf + "　　　【□】標準，精度アップ＋１，精度アップ＋２，の順に接触点の検出精"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　　度が上がります．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　"
        Instance.TextBox4.Text += vbCrLf + "　　　【□】ただし，計算時間は長くなります．"
        Instance.TextBox4.Text += vbCrLf + "　　　　　　"

        Dim IMG_Path_Name1 As String
        ' The image name here matches the page title rather than a numbered home image. It still
        ' loads from the same folder and goes through SetPageImage like the other pages.
        IMG_Path_Name1 = GetExeAppPath() + "\System\画像\片あたり\解析項目設定.png"
        Dim img1 As Image
        img1 = Image.FromFile(IMG_Path_Name1)
        SetPageImage(Instance.PictureBox5, img1)

    End Sub

End Class
