' Shows help pages for the gear-design screens. Each button handler clears TextBox5 on the form
' reached through Instance and fills it with a titled block of Japanese explanatory text. It then
' loads a matching PNG from a folder under the path GetExeAppPath returns and passes it to
' SetPageImage for PictureBox6. The handlers share no state apart from those two controls, so the
' last button clicked decides what both show, and no handler needs another to have run first. The
' topics are contact ratio, undercut and minimum tooth count, the undercut index, backlash in
' summary and in detail, face width, span measurement, and the over-pin (ball) dimension.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the contact-ratio page, which explains it as length of contact divided by pitch, with
    ''' the direction chosen by point or line contact, alongside the helical-gear contact diagram.
    ''' </summary>
    Private Sub Button90_Click_1(sender As Object, e As EventArgs) Handles Button90.Click

        Dim path As String

        ' Assigning instead of appending throws away whatever page was shown before. Starting with
        ' vbCrLf leaves the first line blank, so the dashed header always begins on the second
        ' line.
        Instance.TextBox5.Text = vbCrLf

        ' Each line is added as a leading vbCrLf followed by its text, so the box never ends with
        ' a trailing break. Every += reads and rewrites the whole Text property, so the order of
        ' these statements is exactly the order of the lines on screen.
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf + "　　　　◆　かみあい率　"
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"

        ' Lines made only of full-width spaces act as blank spacers between paragraphs. Changing
        ' their length has no visible effect unless the box wraps.
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－かみあい率－"

        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        ' Continuation lines are separate appends indented with full-width spaces so they align
        ' under the text after the bracket marker. Rejoining or splitting a sentence means editing
        ' both appends together.
        Instance.TextBox5.Text += vbCrLf + "　　　【□】右図にヘリカルギヤの場合の接触線軌跡面を示します．" + " 以下図"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　を用いて説明します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】かみあい率はかみあい長さをピッチで割ったものです． "
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】かみあい長さとピッチは方向により異なります．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】かみあい長さは，考える方向での接触線軌跡面の始まりの垂直線"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　と終わりの垂直線の間の距離です．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】ピッチは，正面ピツチの始点を通る接触線と終点を通る接触線の"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　間の距離です．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】点接触の場合は，歯面法線方向のかみあい長さとピッチです．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】線接触で正面かみ合い率の場合は，正面方向のかみあい長さと"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　ピッチです．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】線接触で全かみ合い率の場合は，かみあい長さ最大方向のかみ"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　あい長さとピッチです．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】全かみ合い率は，正面かみ合い率のかみあい長さに図に示す補正"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　量を加えた場合の正面方向のかみ合い率と等しくなります．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】図よりねじれ角が大きいほど全かみあい長さが長くなります． "
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】従って，ヘリカルギヤは，かみあい率が大きいと言えます． "
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"

        ' The image path is the string from GetExeAppPath with a fixed relative path appended that
        ' starts with a backslash. The folder and file names must match the files installed under
        ' System exactly.
        path = GetExeAppPath() & "\System\画像\各種設計\かみあい率２.png"

        ' Image.FromFile throws FileNotFoundException when the file is absent. Nothing here
        ' catches it, so it leaves the click handler after the text has already been replaced. The
        ' picture box then keeps the previous image while the text describes the new topic.
        Dim bmp As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, bmp)


    End Sub


    ''' <summary>
    ''' Shows the undercut and minimum-tooth-count page, comparing a profile with and without
    ''' undercut and noting that the minimum count computed from the actual generating rack addendum
    ''' comes out slightly larger than the conventional value.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click

        Dim path As String

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf + "　　　　◆　切り下げと最小歯数　"
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"

        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－切り下げ－"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】右図上は切り下げがない場合の歯形例です．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】右図下は切り下げがある場合の歯形例です．歯元がえぐり取られ"
        Instance.TextBox5.Text += vbCrLf + "　　　 　　　　ているのがわかります．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－最小歯数－"
        ' An empty string after vbCrLf produces the same blank line as the full-width-space
        ' spacers. The two styles are mixed in this handler with no difference on screen.
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】切り下げは歯数が切り下げが発生しない最小歯数より少ないと発生"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　します．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】実用上は最小歯数より多少すくなくともよいとされています．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】本ソフトでは，ラックの歯末寸法として創成歯切時の実際の寸法を"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　用いて計算していますので，最小歯数は従来より少し大きな値とな"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　ります．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】あえて区別すれば，創成時とかみあい時の最小歯数は異なります．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】なお，創成時の最小歯数を採用すれば，逃げを有効とすることがで"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　きます．"
        Instance.TextBox5.Text += vbCrLf + ""

        ' Uses the undercut image folder rather than the general design folder used by most other
        ' handlers here.
        path = GetExeAppPath() & "\System\画像\切り下げ\切り下げ.png"

        Dim bmp As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, bmp)

    End Sub


    ''' <summary>
    ''' Shows the undercut-index page for standard proportions. The text says the index equals the
    ''' profile shift coefficient that would bring the index to zero, so a positive index is the
    ''' minimum shift that prevents undercut.
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click

        Dim path As String

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf + "　　　　◆　切り下げ指標　詳細－標準諸元の場合　"
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"

        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－転位係数　標準諸元の場合－　　"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】転位零が表示されます．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－切り下げ指標－　　"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】標準諸元の場合の切り下げ指標を示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－指標零とする転位係数－　　"
        Instance.TextBox5.Text += vbCrLf + ""
        ' This text treats an index at or below zero as the condition for no undercut, while also
        ' stating that the condition is not absolute.
        Instance.TextBox5.Text += vbCrLf + "　　　【□】切り下げを発生させない為には切り下げ指標を零以下とする必要"
        Instance.TextBox5.Text += vbCrLf + "　　        　　　があ ります．これは必ずしも絶対条件とは言えません．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【★】切り下げ指標は，切り下げ指標を零とする転位係数でもあります．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】切り下げがある場合（符号が正の場合）は，切下防止最小転位係"
        Instance.TextBox5.Text += vbCrLf + "　　      　 数となります．従って，切り下げ指標を転位係数として転位させれ"
        Instance.TextBox5.Text += vbCrLf + "　　      　 ば，切り下げ指標を零とすることができます．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】また，切り下げがある場合は，これを防止することができます．"
        Instance.TextBox5.Text += vbCrLf + "　　      　 "
        ' The text refers to a button that copies the index into the shift coefficient. This
        ' handler only displays that description and changes no design value.
        Instance.TextBox5.Text += vbCrLf + "　　　【□】ボタン「指標零」をクリックすれば切り下げ指標が転位係数に代入"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　されます．"
        Instance.TextBox5.Text += vbCrLf + ""

        path = GetExeAppPath() & "\System\画像\各種設計\転位係数2.png"

        Dim bmp As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, bmp)
    End Sub

    ''' <summary>
    ''' Shows the backlash overview. It covers total angular and pitch-line backlash, its dependence
    ''' on design backlash, centre-distance error and profile shift, and that shift-induced backlash
    ''' is positive for either sign of shift.
    ''' </summary>
    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        Dim path As String

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf + "　　　　◆　バックラッシュ　"
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"

        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－バックラッシュ－　　"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】合計の角度バックラッシュとピッチ線上バックラッシュを示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【★】歯車がスムーズに回転し，騒音を低減するには最適なバックラッ"
        Instance.TextBox5.Text += vbCrLf + "　　        　　　シが必要です．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【★】バックラッシは，設計バックラッシ，軸間誤差等によって異なります．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【★】転位によっても，バックラッシは発生します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【※】転位によるバックラッシュは転位の正負によらず正です．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        ' The same remark about centre-distance error appearing as span-measurement error is
        ' repeated on the span-measurement page, so edits to one usually belong in both.
        Instance.TextBox5.Text += vbCrLf + "　　　【★】軸間加工誤差による法線方向バックラッシュは，またぎ歯厚誤差と"
        Instance.TextBox5.Text += vbCrLf + "　　        　　　して現れます．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"

        path = GetExeAppPath() & "\System\画像\各種設計\バックラッシュ概.png"

        Dim bmp As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, bmp)

    End Sub

    ''' <summary>
    ''' Shows the detailed backlash page. It describes a four-factor breakdown given as pitch-line
    ''' and normal backlash, each converted to angular backlash with gear 2 referred to gear 1, then
    ''' summed and converted back into the other backlash forms.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Dim path As String

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf + "　　　　◆　バックラッシュ　詳細　"
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"

        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－個別バックラッシュ①－　　"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【★】４種類の要因別にバックラッシュ量を示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【★】このバックラッシュ量はピッチ線上バックラッシュと法線方向バック"
        Instance.TextBox5.Text += vbCrLf + "　　        　　　ラッシで示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－個別バックラッシュ－②　　"
        Instance.TextBox5.Text += vbCrLf + ""
        ' The bracket marker on this line and on the final-backlash lines below is opened but not
        ' closed, unlike the other bullets, so these lines render with a different prefix.
        Instance.TextBox5.Text += vbCrLf + "　　　【★個別バックラッシュ①を角度バックラッシュにそれぞれ変換します．"
        Instance.TextBox5.Text += vbCrLf + "　　        　　　歯車２は歯車１に換算して変換します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－最終バックラッシュ①－　　"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【★個別バックラッシュ②の角度バックラッシュの合計を表示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－最終バックラッシュ－②　　"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【★最終バックラッシュ①を各種バックラッシュに変換して表示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"

        path = GetExeAppPath() & "\System\画像\各種設計\バックラッシュ.png"

        Dim bmp As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, bmp)

    End Sub

    ''' <summary>
    ''' Shows the face-width page. It describes three reference widths, valid for non-zero helix
    ''' with point contact on the reference plane, and says they can be copied into the input field
    ''' with the assign button.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click

        Dim path As String
        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf + "　　　　◆　歯幅　"
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"

        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－標準諸元－　　"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】各種歯幅が対象です．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】基本諸元Ⅲ設計時の評価の役割も果たします．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】３種類の参考歯幅が表示されます．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】ねじれが零でなく，接触点軌跡線が基準面上にある点接触の場合"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　に有効です．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【■】かみあい歯幅はかみ合い率を確保するために必要な歯幅です．"
        ' The rule stated here takes the face width as twice the larger of the upper and lower
        ' half-widths. For example, half-widths of 6 and 8 give 16.
        Instance.TextBox5.Text += vbCrLf + "　　　　　　なお，歯幅は上下歯幅の大きい方の倍の値です．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【■】ピッチ歯幅はかみ合い率１のかみ合いを確保するために必要な最"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　低歯幅です．"
        Instance.TextBox5.Text += vbCrLf + ""
        Instance.TextBox5.Text += vbCrLf + "　　　【□】参考の歯幅は代入ボタンを押すことにより入力欄に入力することが"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　できます．"

        ' Loads from the general design image folder like most handlers. The file name, not the
        ' topic heading, decides which picture appears.
        path = GetExeAppPath() & "\System\画像\各種設計\最小歯数.png"

        Dim bmp As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, bmp)
    End Sub

    ''' <summary>
    ''' Shows the span-measurement page. It notes that span measurement varies with profile shift
    ''' and design backlash and that centre-distance machining error shows up as span-measurement
    ''' error.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim path As String
        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf + "　　　　◆　またぎ歯厚　"
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"

        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－またぎ歯厚－"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】またぎ歯厚を示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】またぎ歯厚は歯直角面上と歯直角面上の2種類のまたぎ歯厚"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　を示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【★】またぎ歯厚は転位，設計バックラッシによって異なります．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【★】軸間加工誤差による法線バックラッシュは，またぎ歯厚誤差と"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　して現れます．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"


        ' Built the same way as the other image paths, so a missing or renamed file fails at
        ' Image.FromFile below, not here.
        path = GetExeAppPath() & "\System\画像\各種設計\またぎ歯厚.png"

        Dim bmp As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, bmp)

    End Sub


    ''' <summary>
    ''' Shows the over-pin (ball) dimension page. It explains that the recommended pin touches the
    ''' profile on a circle offset from the pitch point by the shift amount, and that an arbitrary
    ''' pin diameter should be chosen close to the recommended one.
    ''' </summary>
    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        Dim path As String

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"
        Instance.TextBox5.Text += vbCrLf + "　　　　◆　オーバーピン(玉)寸法　"
        Instance.TextBox5.Text += vbCrLf + " -----------------------------------------"

        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　－オーバーピン(玉)寸法－"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】オーバーピン(玉)寸法を示します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"

        Instance.TextBox5.Text += vbCrLf + "　　　【□】推奨ピン(玉)は基準点(ピッチ点)から転移量内外の点を通る円"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　上で歯形に接するピン(玉)です．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5.Text += vbCrLf + "　　　【□】任意ピン(玉)径は推奨ピン(玉)径に近い値を選定してください．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"


        ' The text states that for helical gears the value is only an approximation. This handler
        ' performs no calculation itself.
        Instance.TextBox5.Text += vbCrLf + "　　　【★】はすば歯車の場合は近似的に計算します．"
        Instance.TextBox5.Text += vbCrLf + "　　　　　　　　"

        path = GetExeAppPath() & "\System\画像\各種設計\オーバーピン寸法.png"


        ' Unlike the file loads in the other handlers, this one follows two blank lines, but the
        ' load and display steps are identical.
        Dim bmp As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, bmp)
    End Sub

End Class
