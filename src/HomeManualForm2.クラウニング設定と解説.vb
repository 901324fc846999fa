' Shows help pages for a gear crowning tool in two controls reached through Instance: a text box
' (TextBox4) for the explanation and a picture box (PictureBox5) for a matching diagram. Each of
' the four click handlers overwrites both controls, so the last button clicked decides what is
' shown and no other state carries over between clicks. The handlers can run in any order. Each
' one builds its page by appending lines to TextBox4.Text, then loads a PNG from a folder under
' the executable's path and passes it to SetPageImage.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the page for the second setup step: shaft angle error, face width (gear 2 takes gear
    ''' 1's width), and the relative curvature radius of the crowning, which is applied only to
    ''' tooth flank 1.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        ' Assigning rather than appending discards the previous page. Each later append also
        ' starts with vbCrLf, so the text opens with two empty lines before the first dashed rule.
        Instance.TextBox4.Text = vbCrLf
        With Instance.TextBox4
            ' Each statement rebuilds the whole string from the current Text plus one new line, so
            ' the statement order is the display order. A bare vbCrLf append produces one empty
            ' line.
            .Text = .Text + vbCrLf + " -----------------------------------------"
            .Text = .Text + vbCrLf + "　　　　◆　設定２　"
            .Text = .Text + vbCrLf + " -----------------------------------------"
            .Text = .Text + vbCrLf + "　　　　　　　"
            .Text = .Text + vbCrLf + "　【解析用諸元設定】"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【★】 軸角誤差を設定し，クラウニングの相対曲率半径を設定します．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　－軸角誤差－　　"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】軸角誤差では歯車１，２軸の組立上の角度誤差を設定します．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　－歯幅設定－　　"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】歯車１の歯幅の設定します．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】歯車２の歯幅は歯車１の歯幅と同一にとります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　－補助　設計歯幅－　　"
            .Text = .Text + vbCrLf
            ' This pair of lines and the next pair only describe the feedback to and from the
            ' basic design step; this handler changes no values.
            .Text = .Text + vbCrLf + "　　　【□】「基本諸元設計へ」ボタンにより基本諸元設計へのフィードバックが"
            .Text = .Text + vbCrLf + "　　　　　　　可能です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】「基本諸元設計より」ボタンにより基本諸元設計からの値を入手で"
            .Text = .Text + vbCrLf + "　　　　　　　きます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　－クラウニング半径－　　"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】クラウニング半径　(相対曲率半径)を設定します．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】クラウニングの形状は基礎平面上の円弧です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】この円弧の半径（曲率半径）を設定します"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】クラウニングは歯面１のみ施されます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　－補助　クラウニング半径１，２－　　"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】解析では，歯面１と歯面２に施こされたクラウニングを等価的に歯面"
            .Text = .Text + vbCrLf + "　　　　　　　１のみ施された場合に換算しておこないます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】「両者は換算ボタンにより相互に換算できます．"
            .Text = .Text + vbCrLf
            ' Only the text describes this one-way conversion; nothing in this handler computes
            ' Rb10 or Rb20.
            .Text = .Text + vbCrLf + "　　　【※】ただし，矢印→のボタンの場合Rb10固定でRb20を計算します．"
            .Text = .Text + vbCrLf


        End With
        ' The path is the string returned by GetExeAppPath followed by a relative path that begins
        ' with a backslash. If the file is absent, Image.FromFile throws FileNotFoundException.
        ' Nothing here catches it, so the exception leaves the click event after TextBox4 has
        ' already been replaced.
        Dim filePath As String = GetExeAppPath() & "\System\画像\片あたり\設計.png"
        ' Image.FromFile keeps the source file locked until the Image is disposed. The handler
        ' keeps no reference of its own after passing the image to SetPageImage.
        Dim bmp As Image = Image.FromFile(filePath)
        ' The text is written before the image is loaded, so a failed load leaves the new text
        ' with whatever picture was shown before.
        SetPageImage(Instance.PictureBox5, bmp)


    End Sub

    ''' <summary>
    ''' Shows the auxiliary conversion page: converting between analysis and machining crowning data
    ''' with the arrow buttons, the four reference planes, and the design-side crowning amount. It
    ''' then shows the diagram in the second design image.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click


        ' Same reset as the other handlers: one line break, then every append adds another, giving
        ' two leading empty lines.
        Instance.TextBox4.Text = vbCrLf
        With Instance.TextBox4
            .Text = .Text + vbCrLf + " -----------------------------------------"
            .Text = .Text + vbCrLf + "　　　　◆　補助　"
            .Text = .Text + vbCrLf + " -----------------------------------------"
            .Text = .Text + vbCrLf + "　　　　　　　"
            .Text = .Text + vbCrLf + "　【各種クラウニング諸元換算】"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】左側の換算ボタン↓↑により各種クラウニングの諸元を換算"
            .Text = .Text + vbCrLf + "　　　　　　　します．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】左上の↓ボタンを押すと，解析用諸元から加工用諸元が計算"
            .Text = .Text + vbCrLf + "　　　　　　　され，表示されます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】左の↑ボタンを押すと，加工用諸元から解析用諸元が計算され，"
            .Text = .Text + vbCrLf + "　　　　　　　表示されます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　【加工用各種クラウニング諸元】"
            .Text = .Text + vbCrLf
            ' These indented continuation lines list the four planes through the design reference
            ' point. Their wrapping is done by hand with full-width spaces, so editing a line can
            ' break the alignment of the next one.
            .Text = .Text + vbCrLf + "　　　【□】次の設計基準点を通る４種類の平面とその上の歯形を考えます．"
            .Text = .Text + vbCrLf + "　　　　　　　【基礎平面】　基礎円筒に接する平面"
            .Text = .Text + vbCrLf + "　　　　　　　【歯筋平面】　歯車軸の共通垂線と設計基準点での歯筋方向を"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　　　　　　含む面"
            .Text = .Text + vbCrLf + "　　　　　　　【軸平面】　歯車軸１，２を含む平面"
            .Text = .Text + vbCrLf + "　　　　　　　【ピッチ平面】　設計基準点を通り歯車軸の共通垂線に垂直な平"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　　　　　　面"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】また，設計基準点での各面上の歯形の曲率半径と歯形のねじれ"
            .Text = .Text + vbCrLf + "　　　　　　　角を考えます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】曲率半径はクラウニング歯面と元歯面（インボリュートヘリコイド）"
            .Text = .Text + vbCrLf + "　　　　　　　の曲率半径の2種類です．"
            .Text = .Text + vbCrLf
            ' This heading starts the design-side part of the page; the earlier heading covered
            ' the machining-side data.
            .Text = .Text + vbCrLf + "　【設計用クラウニング諸元】"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】歯形のクラウニング量は設計上のクラウニングの量です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】相対クラウニング半径とクラウニング半径およびクラウニング量"
            .Text = .Text + vbCrLf + "　　　　　　　の換算ができます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】解析結果をクラウニング量に換算できます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】「設計諸元へ」ボタンにより設計図へのフィードバックが可能です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】「設計諸元より」ボタンにより設計図からの値を入手できます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】クラウニング量を相対クラウニング半径に換算して解析できます．"
            .Text = .Text + vbCrLf

        End With

        ' The image differs from the setup-page handler only in file name; the same missing-file
        ' and file-lock behaviour applies.
        Dim filePath As String = GetExeAppPath() & "\System\画像\片あたり\設計2.png"
        Dim bmp As Image = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox5, bmp)
    End Sub

    ''' <summary>
    ''' Shows the longest page: why crowning is needed (edge contact caused by shaft angle error,
    ''' which produces noise), how it is judged (the contact point must lie on the tooth flank), how
    ''' other crowning forms are approximated, and the six-step procedure. It ends with the
    ''' solution-method diagram.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click

        Instance.TextBox4.Text = vbCrLf
        With Instance.TextBox4
            .Text = .Text + vbCrLf + " -----------------------------------------"
            .Text = .Text + vbCrLf + "　　　　◆　解説　"
            .Text = .Text + vbCrLf + " -----------------------------------------"
            .Text = .Text + vbCrLf + "　　　　　　　"
            .Text = .Text + vbCrLf + "　【解説】"
            ' This line is a run of full-width spaces only, so it shows as a blank line but is not
            ' empty text. The same holds for the other padding lines in this page.
            .Text = .Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .Text = .Text + vbCrLf + "　　　【★】 騒音の原因となる片当たりを防止するクラウリングの設計・評価"
            .Text = .Text + vbCrLf + "　　　　　　　が可能です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【★】クラウニングの評価は，軸角誤差がある場合の接触点が歯面上"
            .Text = .Text + vbCrLf + "　　　　　　　にあればＯＫとします．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【■】但し，できるだけ接触点は設計基準点に近い方が理想的です．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【★】この接触点を求めるのは簡単でなく時間もかかります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　【騒音とクラウニング】"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .Text = .Text + vbCrLf + "　－騒音とクラウニング－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】歯車は軸角誤差があり，これによる片当たりが発生します．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【■】片あたりにより騒音が発生します．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】片あたりはクラウニングにより防止できます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　－クラウニング設計と片あたり防止効果の評価－"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【★】クラウニングを設計するには片あたり防止効果の評価が必要とな"
            .Text = .Text + vbCrLf + "　　　　　　　ります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】クラウニング量は少ないと片あたり防止効果がなくなり，多すぎる"
            .Text = .Text + vbCrLf + "　　　　　　　と歯面形状がインボリュートヘリコイドから離れ角速度比の変化"
            .Text = .Text + vbCrLf + "　　　　　　　が大きくなります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】片あたりを防ぐクラウニング量は軸角誤差，歯幅等により異なりま"
            .Text = .Text + vbCrLf + "　　　　　　　す．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】従って，クラウニング量と軸角誤差，歯幅等の最適化が必要となり"
            .Text = .Text + vbCrLf + "　　　　　　　ます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】なお，クラウニングを扱う場合かみあい率，バックラッシュ量等々の"
            .Text = .Text + vbCrLf + "　　　　　　　影響を考慮する必要がありますが，ここでは扱いません．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　－クラウニングの評価と接触点の解法－"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】クラウニングの解析評価は接触点を求めることにより可能となります．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】ただし，軸角誤差がありかつクラウニング歯面の場合，接触点軌跡"
            .Text = .Text + vbCrLf + "　　　　　　　線を求めるには６次元の数値計算を必要とし膨大な時間がかかり"
            .Text = .Text + vbCrLf + "　　　　　　　ます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【★】本解析では，２次元の計算で解を求める新解法を開発し，劇的に時"
            .Text = .Text + vbCrLf + "　　　　　　　間短縮を図ることに成功しています．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　－クラウニングの基本形－"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】本ソフトのクラウニングの基本形は，基礎平面上の歯形を修正する"
            .Text = .Text + vbCrLf + "　　　　　　　クラウニングです．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　【各種クラウニング評価】"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】基本形以外のクラウニングの評価は，基本形の評価法を用い近似"
            .Text = .Text + vbCrLf + "　　　　　　　的におこないます．"
            .Text = .Text + vbCrLf
            ' Both approximations described here rely on converting a radius taken on another
            ' plane into a radius on the base plane before evaluation; the text states the rule
            ' and nothing is computed here.
            .Text = .Text + vbCrLf + "　　　【□】ホブ回動の場合　：ホブ回動によるクラウニング形成の場合"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　　　　　・設計基準点でのホブ回動半径を上記の歯筋平面上半径または軸"
            .Text = .Text + vbCrLf + "　　　　　　　　平面上半径とみなして代入し，基礎平面上半径に換算してクラウニ"
            .Text = .Text + vbCrLf + "　　　　　　　　ング評価を近似的におこないます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】設計図表示の場合　：歯先面歯形にクラウニングを与えた場合"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　　　　　・歯先面歯形の半径を上記のピッチ平面上半径とみなして代入し，基"
            .Text = .Text + vbCrLf + "　　　　　　　　礎平面上半径に換算してクラウニング評価を近似的におこないます．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　【解析手順】"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            ' Steps ① to ⑤ are listed in order, and step ⑥ refers back to them as a loop.
            ' Inserting or renumbering a step means also editing the line that says ①～⑤.
            .Text = .Text + vbCrLf + "　　　【□】①基本諸元設計"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】②歯車設定および表示設定"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【★】③クラウニング設計"
            .Text = .Text + vbCrLf + "　　　　　　　■軸角公差と歯幅の設定"
            .Text = .Text + vbCrLf + "　　　　　　　■曲率半径の設定"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】④解析項目設定"
            ' The two evaluation modes are paired with their purpose: the simple mode is for
            ' convergence, the detailed mode is for the final check and is marked as slow.
            .Text = .Text + vbCrLf + "　　　　　　　■簡易評価－歯面上の接触点評価　　　収束用"
            .Text = .Text + vbCrLf + "　　　　　　　■詳細評価－歯面上の接触点軌跡線の評価　　　最終確認用"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　数値計算　　※数値計算に時間かかります"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【★】⑤評価　　　解析実行"
            .Text = .Text + vbCrLf + "　　　　　　　■修正歯面表示　　形状に関する問題が無いか確認する．"
            .Text = .Text + vbCrLf + "　　　　　　　■簡易評価－接触点の評価"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　接触点が歯面上に出現すればＯＫである．"
            .Text = .Text + vbCrLf + "　　　　　　　■詳細評価－触線の評価"
            .Text = .Text + vbCrLf + "　　　　　　　　　　　接触点軌跡線が歯面上に出現すればＯＫである．"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　【□】⑥繰り返し再設計　"
            .Text = .Text + vbCrLf
            .Text = .Text + vbCrLf + "　　　　　　　・①～⑤を繰り返し設計評価を繰り返して目標に収束させる．"
            .Text = .Text + vbCrLf + "　　　　　　　・OKであれば終了です．"
            .Text = .Text + vbCrLf

        End With

        ' The same path-building and loading steps as the other handlers; only the file name
        ' selects the diagram for this page.
        Dim filePath As String = GetExeAppPath() & "\System\画像\片あたり\解法.png"
        Dim bmp As Image = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox5, bmp)

    End Sub

    ''' <summary>
    ''' Shows the short page for the tooth profile display. Its text places the base plane profile
    ''' in the upper right figure and the pitch plane profile in the lower right figure.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click

        Instance.TextBox4.Text = vbCrLf
        With Instance.TextBox4
            .Text = .Text + vbCrLf + " -----------------------------------------"
            .Text = .Text + vbCrLf + "　　　　◆　各種歯形１　"
            .Text = .Text + vbCrLf + " -----------------------------------------"
            .Text = .Text + vbCrLf + "　　　　　　　"
            ' The page has no heading line after the dashed block, unlike the other three pages;
            ' its bullets follow the padding line directly.
            .Text = .Text + vbCrLf + "　　　【□】各種歯形を表示します．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】右図上は基礎平面上歯形です．"
            .Text = .Text + vbCrLf + "　　　　　　"
            .Text = .Text + vbCrLf + "　　　【□】右図下はピッチ平面上歯形です．"
            .Text = .Text + vbCrLf + "　　　　　　"


        End With
        ' This diagram is what the text's references to the upper and lower right figures point
        ' at, so changing the image may also require changing those two lines.
        Dim filePath As String = GetExeAppPath() & "\System\画像\片あたり\歯形表示.png"
        Dim bmp As Image = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox5, bmp)

    End Sub

End Class
