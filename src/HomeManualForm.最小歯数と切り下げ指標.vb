' Six button handlers show fixed Japanese help pages about gear design: contact ratio, minimum
' number of teeth, and an undercut index with its related shift coefficient. Each handler works on
' the form held by Instance, not on Me. It rebuilds TextBox5 line by line, then loads a PNG
' diagram from the application's System image folder and passes it to SetPageImage for
' PictureBox6. No handler calculates anything. TextBox5 and PictureBox6 are the only shared state,
' so the last button clicked decides which page and which picture are shown.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the contact ratio help page. It covers contact ratio for the operating and standard
    ''' specifications, point versus line contact, and the drop in contact ratio when undercut
    ''' shortens the length of action.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        With Instance
            ' The first line is assigned with = rather than appended with &=. This throws away
            ' whatever page was shown before. Without it, every click would stack another page
            ' under the old one.
            .TextBox5.Text = vbCrLf
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　◆　かみあい率　詳細　"
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－使用諸元のかみあい率－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】使用諸元の場合のかみあい率を算出します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】点接触と線接触の場合のかみあい率を算出します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】点接触の場合は接触点軌跡線が設計基準面上にある場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】線接触の場合は全かみ合い率と正面かみ合い率を算出します．"
            .TextBox5.Text &= vbCrLf
            ' The & _ continuation only splits one literal across two source lines. The text box
            ' still gets a single line, so the full-width wording reads without a break.
            .TextBox5.Text &= vbCrLf & "　　　【★】切り下げによりかみ合い長さが短くなる場合，かみ合い率が下が" & _
                                          "ります．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－標準諸元のかみあい率－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】同様に，標準諸元の場合のかみあい率を算出します．"
            .TextBox5.Text &= vbCrLf
        End With
        ' The path is GetExeAppPath() with a fixed relative path added. The subfolder and file
        ' names must match the files shipped beside the executable exactly.
        Dim PATH As String = GetExeAppPath() & "\System\画像\各種設計\かみあい率.png"
        ' Bitmap.FromFile is the inherited Image.FromFile, so it returns an Image. If the file is
        ' missing it throws FileNotFoundException before SetPageImage runs. The new text would
        ' then sit beside the previous picture. GDI+ also keeps the file open while the returned
        ' image is alive.
        Dim IMAGE = Bitmap.FromFile(PATH)
        ' Only the loaded image and the target picture box are handed over. How the picture is
        ' shown is left to SetPageImage.
        SetPageImage(Instance.PictureBox6, IMAGE)
    End Sub

    ''' <summary>
    ''' Shows the overview page on minimum tooth count. It contrasts the traditional figure of 18
    ''' with the stricter 22, and lists helix angle, generating tool and shift coefficient as the
    ''' factors that move the minimum.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        With Instance
            .TextBox5.Text = vbCrLf
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　◆　最小歯数　"
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－従来最小歯数と新最小歯数－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数は切り下げが無い最小の歯数です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】一般に最小歯数は１８とされてきたが，厳密には２２が最小歯数" & _
                                          "です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ここでの最小歯数は転位係数０の標準諸元でねじれ角零の場合です．"
            .TextBox5.Text &= vbCrLf
            ' When one sentence runs over two text lines, the second line starts with full-width
            ' spaces. This lines it up under the text after the bullet mark, a layout every page
            ' here follows.
            .TextBox5.Text &= vbCrLf & "　　　【□】厳密な最小歯数２２は加工ラックによる創成の場合であり，従来の最"
            .TextBox5.Text &= vbCrLf & "　　　　　　小歯数１８はかみあいラックによる創成の場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－実用的な最小歯数－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数はねじれ角，創成工具，転位係数により異なります．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数は創成工具が加工ラックに近いほど，大きくなます．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数はねじれ角が大きいほど，転位係数が正で大きいほど小さ" & _
                                          "く"
            .TextBox5.Text &= vbCrLf & "　　　　　　なります．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】従って，実用的な最小歯数は使用諸元で相手が加工ラックの場合の"
            .TextBox5.Text &= vbCrLf & "　　　　　　最小歯数となります．"
            .TextBox5.Text &= vbCrLf
        End With
        ' Each page points at its own image file. This name belongs to the minimum tooth overview,
        ' while the detail pages use different files.
        Dim PATH As String = GetExeAppPath() & "\System\画像\各種設計\最小歯数概.png"
        Dim IMAGE = Bitmap.FromFile(PATH)
        SetPageImage(Instance.PictureBox6, IMAGE)
    End Sub

    ''' <summary>
    ''' Shows the detail page for minimum tooth count with the operating specification. It explains
    ''' each displayed input and each result row: processing rack, meshing rack, pinion cutter and
    ''' meshing pinion. It also notes that a fractional minimum is rounded up. The rounding is only
    ''' described here, not done.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        With Instance
            .TextBox5.Text = vbCrLf
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　◆　最小歯数　詳細－使用諸元の場合　"
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－使用諸元　条件－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ねじれ角を示します．ねじれ角により計算結果が異なってきます" & _
                                          "．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】計算用の基準面は軸直角面です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】歯たけ計算用のモジュールとしては歯直角モジュールを用います．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】圧力角を示します．圧力角は正面圧力角を用います．圧力角により" & _
                                          "計算"
            .TextBox5.Text &= vbCrLf & "　　　　　　結果が異なってきます．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】転位係数を示します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】誤差は零です．"
            .TextBox5.Text &= vbCrLf
            ' For example, a computed minimum of 16.2 would be reported as 17 under the rounding
            ' rule this line describes.
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数の計算値に端数がある場合は切り上げます．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－使用諸元　 加工ラックの場合－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】加工ラックにより加工される場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－使用諸元　  （かみあいラックの場合）－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】歯車とかみあうラックにより創成される場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－使用諸元　  ピニオンカッターの場合－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ピニオンカッターにより加工される場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ピニオンカッターの歯数と最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－使用諸元　   （かみあいピニオンの場合）－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】歯車とかみあうピニオンにより創成される場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ピニオンの歯数と最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
        End With
        ' This diagram is for the operating specification detail. The standard specification page
        ' loads its own numbered variant.
        Dim PATH As String = GetExeAppPath() & "\System\画像\各種設計\最小歯数.png"
        Dim IMAGE = Bitmap.FromFile(PATH)
        SetPageImage(Instance.PictureBox6, IMAGE)
    End Sub

    ''' <summary>
    ''' Shows the detail page for minimum tooth count with the standard specification. It follows
    ''' the same outline as the operating page. It differs in stating that the shift coefficient and
    ''' error are zero, and in adding starred notes on the zero helix angle value for both rack
    ''' cases.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        With Instance
            .TextBox5.Text = vbCrLf
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　◆　最小歯数　詳細－標準諸元の場合　"
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－標準諸元　条件－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ねじれ角を示します．ねじれ角により計算結果が異なってきます" & _
                                          "．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】計算用の基準面は軸直角面です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】歯たけ計算用のモジュールとしては歯直角モジュールを用います．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】圧力角を示します．圧力角は正面圧力角を用います．圧力角により" & _
                                          "計算"
            .TextBox5.Text &= vbCrLf & "　　　　　　結果が異なってきます．"
            .TextBox5.Text &= vbCrLf
            ' This line stands in for the separate shift coefficient and error lines on the
            ' operating page, because both are fixed at zero for standard specifications.
            .TextBox5.Text &= vbCrLf & "　　　【□】標準諸元の転位係数や誤差は零です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数の計算値に端数がある場合は切り上げます．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－標準諸元　 加工ラックの場合－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】加工ラックにより加工される場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【★】また，ねじれ角零の場合の最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
            ' The starred notes mark the zero helix angle rack results as the reference minimum
            ' tooth counts. The processing rack value is called the strict one, and the meshing
            ' rack value the traditional one.
            .TextBox5.Text &= vbCrLf & "　　　【★】これは代表的な最小歯数の実際的かつ厳密な値となります．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－標準諸元　  （かみあいラックの場合）－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】歯車とかみあうラックにより創成される場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【★】また，ねじれ角零の場合の最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【★】これは従来の代表的な最小歯数の値となります．なお，実用的にはこれ"
            .TextBox5.Text &= vbCrLf & "　　　　　　よりも多少小さくても許容されています．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－標準諸元　   ピニオンカッターの場合－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ピニオンカッターにより加工される場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ピニオンカッターの歯数と最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　－標準諸元　   （かみあいピニオンの場合）－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】歯車とかみあうピニオンにより創成される場合です．"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】ピニオンの歯数と最小歯数の計算値を示します．"
            .TextBox5.Text &= vbCrLf
        End With
        Dim PATH As String = GetExeAppPath() & "\System\画像\各種設計\最小歯数2.png"
        Dim IMAGE = Bitmap.FromFile(PATH)
        SetPageImage(Instance.PictureBox6, IMAGE)
    End Sub

    ''' <summary>
    ''' Shows the overview page for the undercut index. It gives the sign rule, the remedy of
    ''' raising the shift coefficient, and the defining formula with its terms.
    ''' </summary>
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        With Instance
            .TextBox5.Text = vbCrLf
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　◆　切り下げ指標　"
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　　　【□】使用諸元の場合の切り下げ指標を示します．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－切り下げ指標－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【★】ここでは，切り下げの新しい指標として切り下げ指標を導入しま" & _
                                          "す．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　　　【★】切り下げ指標は，正の場合に切り下げ有り，負の場合に切り下げ"
            .TextBox5.Text &= vbCrLf & "　　　　　　無しを示します．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　　　【★】切り下げがある場合，切り下げ指標以上の値を転位係数に追加す"
            .TextBox5.Text &= vbCrLf & "　　　　　　ることにより防止することができます．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　　　【★】切り下げがある場合，切り下げ指標以上の値を転位係数に追加す"
            .TextBox5.Text &= vbCrLf & "　　　　　　ることにより防止することができます．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－定義式－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】切り下げ指標の式"
            ' As a worked case, take an undercut root radius of 10.3, a root radius of 10.0 and a
            ' module of 1. The index is (10.3 - 10.0) / 1 = 0.3. That is positive, so there is
            ' undercut, and by the text adding at least 0.3 to the shift coefficient prevents it.
            .TextBox5.Text &= vbCrLf & "　　　　　切り下げ指標＝(切り下げ歯底円半径－歯底円半径)/モジュール"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　　　【□】切り下げ歯底円半径　：切り下げポイントを通るラック歯先線と接"
            .TextBox5.Text &= vbCrLf & "　　　　　　する歯底円の半径"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            ' When the mating gear is a pinion, the reference changes from the rack tip line to
            ' the mating tip circle through the undercut point. The formula itself stays the same.
            .TextBox5.Text &= vbCrLf & "　　　【□】相手歯車がピニオンの場合は切り下げポイントを通る相手歯先"
            .TextBox5.Text &= vbCrLf & "　　　　　　円と接する歯底円の半径"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　　　【□】切り下げポイント：基礎円と歯形法線の接点"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"

        End With
        ' The overview image for the undercut index is taken from the shift coefficient image set,
        ' which matches the page's advice to correct undercut by shifting.
        Dim PATH As String = GetExeAppPath() & "\System\画像\各種設計\転位係数概.png"
        Dim IMAGE = Bitmap.FromFile(PATH)
        SetPageImage(Instance.PictureBox6, IMAGE)
    End Sub

    ''' <summary>
    ''' Shows the undercut index detail page for the operating specification. It explains the
    ''' displayed shift coefficient, the index after shifting, and the shift coefficient that brings
    ''' the index to zero.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        With Instance
            .TextBox5.Text = vbCrLf
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　◆　切り下げ指標　詳細－使用諸元の場合　"
            .TextBox5.Text &= vbCrLf & " -----------------------------------------"
            .TextBox5.Text &= vbCrLf & "　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－転位係数－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【□】基本諸元設計で設定した転位係数を示します．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－切り下げ指標－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【★】転位等後の切り下げ指標を示します．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　－指標零とする転位係数－　　"
            .TextBox5.Text &= vbCrLf
            .TextBox5.Text &= vbCrLf & "　　　【★】切り下げ指標を零とする転位係数を示します．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            ' The zero-index shift coefficient is the current shift coefficient plus the final
            ' undercut index. For example, a coefficient of 0.1 with an index of 0.25 gives 0.35.
            .TextBox5.Text &= vbCrLf & "　　　【□】｢指標零とする転位係数｣は，転位係数に最終切り下げ指標を加え"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　たもので，切り下げ指標を零にすることができます．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            ' The buttons labelled in this text are only described here. This handler changes no
            ' coefficient and only fills the text box and the picture.
            .TextBox5.Text &= vbCrLf & "　　　【★】ボタン｢指標零｣をクリックすれば，この数値が転位係数に代入され，"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　ます．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
            .TextBox5.Text &= vbCrLf & "　　　【□】また，ボタン｢軸間距離一定｣をクリックすれば，転位係数の値が相手"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　歯車の転位係数の逆符号の値により置換され，誤差零の場合に"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　軸間距離が一定に保たれます．"
            .TextBox5.Text &= vbCrLf & "　　　　　　　　"
        End With
        ' The detail page uses the plain shift coefficient image, while the overview page uses the
        ' file with the extra character in its name.
        Dim PATH As String = GetExeAppPath() & "\System\画像\各種設計\転位係数.png"
        Dim IMAGE = Bitmap.FromFile(PATH)
        SetPageImage(Instance.PictureBox6, IMAGE)
    End Sub
End Class
