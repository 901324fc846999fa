' Builds the pages of a help manual about gear speed and slip rate, and returns the user to the
' home form. The home-button handlers show the shared ホーム.Instance form and bring it to the front.
' Each content handler first replaces the text of a text box on Instance with a single line break,
' then appends the page's lines one by one. It then loads a PNG from a folder under the path
' returned by GetExeAppPath and passes it to SetPageImage with a picture box. Speed pages write to
' TextBox77 and PictureBox1, and slip-rate pages write to TextBox5 and PictureBox6, so a handler
' added to either section has to use that section's pair.
Option Strict On

Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    '***********************************************************************
    ' 取説Ⅱボタン
    '***********************************************************************
    ' 速度関連。

    Private Sub ButtonAH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAH.Click
        ホーム.Instance.Show()    ' ホーム再表示。
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Does the same as ButtonAH_Click. It shows the home form and raises it above other windows.
    ''' This form is not hidden or closed, so both forms stay open and the user can come back to
    ''' this one.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ホーム.Instance.Show()    ' ホーム再表示。
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonBH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBH.Click
        ホーム.Instance.Show()    ' ホーム再表示。
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCH.Click
        ホーム.Instance.Show()    ' ホーム再表示。
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonDH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDH.Click
        ホーム.Instance.Show()    ' ホーム再表示。
        ホーム.Instance.BringToFront()
    End Sub

    ' すべり関連。

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ホーム.Instance.Show()    ' ホーム再表示。
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Slip-related home button with the same body as the speed-related ones. Show is called on
    ''' each click, and BringToFront is still needed when the home form is already visible but
    ''' behind this one.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ホーム.Instance.Show()    ' ホーム再表示。
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Last home button in the slip group. Like the others, it works only on ホーム.Instance and
    ''' leaves this form's text boxes and pictures as they are.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ホーム.Instance.Show()    ' ホーム再表示。
        ホーム.Instance.BringToFront()
    End Sub

    '---------------------------------------------------------------------------

    '***********************************************************************
    ' 速度関連。
    '***********************************************************************
    ' 速度概要。

    Private Sub ButtonA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA1.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' 概要。

        Instance.TextBox77.Text += vbCrLf & "　－概要－"

        ' Each append adds a line break before its piece, so appending only vbCrLf makes an empty
        ' line. The text starts as one line break, and the heading adds a second, so the text box
        ' shows one blank line and then the heading line.
        Instance.TextBox77.Text += vbCrLf

        ' Bullet lines start with three full-width spaces and the 【□】 marker. Keep this prefix so
        ' the bullets line up with the other pages.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ここでは，設計基準点を通る会線上の速度を扱います．"

        Instance.TextBox77.Text += vbCrLf

        Instance.TextBox77.Text += vbCrLf & "　　　【□】会線に平行な接触点軌跡線上の速度は等価です．"

        Instance.TextBox77.Text += vbCrLf

        Instance.TextBox77.Text += vbCrLf & "　　　【□】すべりは摩耗因子の１つになります．"

        Instance.TextBox77.Text += vbCrLf

        Instance.TextBox77.Text += vbCrLf & "　　　【□】すべりは歯車速度１と２の相対速度により発生します．"

        Instance.TextBox77.Text += vbCrLf

        Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車速度１，２は歯車軸のまわりの回転速度です．"

        Instance.TextBox77.Text += vbCrLf

        ' A bullet too long for one line is split here. The next piece carries on the same
        ' sentence rather than starting a new bullet.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】相対速度は歯車１と２の相対速度で瞬間軸のまわりの回転運動になり"

        ' The continuation line is indented by six full-width spaces: three for the bullet indent
        ' plus three for the width of 【□】. This puts the wrapped text directly under the first
        ' character after the marker.
        Instance.TextBox77.Text += vbCrLf & "　　　　　　ます．"

        Instance.TextBox77.Text += vbCrLf

        Instance.TextBox77.Text += vbCrLf & "　　　【□】接触点でのこの相対速度の方向は歯面接線方向であり，すべり方向，"

        Instance.TextBox77.Text += vbCrLf & "　　　　　　摩耗方向となります．"

        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 表示タイプ選択。

        Instance.TextBox77.Text += vbCrLf & "　－表示タイプ選択－"

        Instance.TextBox77.Text += vbCrLf

        ' The text box ends up holding the pieces joined in the order they are appended. Inserting
        ' a line means adding one more append at the place where it should appear.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】以下の表示タイプが選択可能です．"

        Instance.TextBox77.Text += vbCrLf

        Instance.TextBox77.Text += vbCrLf & "　　【標準諸元】"

        Instance.TextBox77.Text += vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"

        Instance.TextBox77.Text += vbCrLf

        Instance.TextBox77.Text += vbCrLf & "　　【使用諸元】"

        ' This bullet wraps onto the next piece in mid-word, so both pieces have to be edited
        ' together.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"

        Instance.TextBox77.Text += vbCrLf & "　　　　　　計諸元です．"

        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。
        ' 例：(プログラムのあるフォルダ)\System\画像\速度\概要.png

        Dim s As String
        ' Declared per handler and not kept after the handler returns. The image is passed on to
        ' SetPageImage.
        Dim img As Image

        ' The image path is the result of GetExeAppPath followed by a relative part that starts
        ' with a backslash. If GetExeAppPath returns folder X, this page loads
        ' X\System\画像\速度\概要.png.
        s = GetExeAppPath() & "\System\画像\速度\概要.png"
        ' Image.FromFile throws if the file is missing or is not a valid image. By that point the
        ' text box has already been replaced, so the user sees the new text next to the previous
        ' picture.
        img = Image.FromFile(s)

        ' The image is loaded only after the text is complete. Text and picture reach the speed
        ' pair, TextBox77 and PictureBox1, one after the other in this order.
        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA2.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' 速度選択。

        Instance.TextBox77.Text += vbCrLf & "　－速度選択－"
        ' Same build pattern as ButtonA1. The leading line break set above, plus the break before
        ' the heading, puts one blank line at the top.
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】表示したい速度を１つ選択します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　（同時解析）"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】会線を表示したい場合はチェックを入れてください．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】選択場所の会線を選択した場合に有効です．"

        ' ---------------------------
        ' 場所選択。

        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－場所選択－"
        Instance.TextBox77.Text += vbCrLf
        ' The location bullet wraps across two pieces, with the continuation indented by six
        ' full-width spaces.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】表示したい場所を１つ選択します．設計基準点の場合，設計基準点での"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　速度を表示します．会線の場合は，会線上の速度を表示します．"

        ' ---------------------------
        ' 表示倍率係数設定。

        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－表示倍率係数設定－"
        ' This piece has only full-width spaces after the line break. The line looks blank, but
        ' unlike a bare vbCrLf it is not empty.
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】表示倍率係数により速度表示の拡大，縮小が可能です．図の倍率で"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　はありません．"

        ' ---------------------------
        ' 表示数設定。

        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　－表示数設定－"
        Instance.TextBox77.Text += vbCrLf
        ' Wording about how many items are shown. It is help text only; nothing here reads or
        ' changes a display count.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】会線上に表示する数です．Ｎ入力の場合はＮ+1が表示数になります．"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　"

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        ' Same folder as the overview page; only the file name differs. Renaming an image file on
        ' disk means changing this string.
        s = GetExeAppPath() & "\System\画像\速度\各種選択.png"
        img = Image.FromFile(s)

        ' Replaces whatever picture the previous speed page put in PictureBox1.
        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA3.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' 解析。

        Instance.TextBox77.Text += vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ここでは，かみあいやすべり等に関係する歯車の速度について可視"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　化して示します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】速度は，設計基準点および設計基準点を通る会線上の速度を示しま"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　すが，会線に平行な他の会線上でも同じです．"

        ' ---------------------------
        ' 速度。

        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－速度－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に設計基準点での速度の説明図を示します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車１速度は歯車１の回転速度，歯車２速度は歯車２の回転速度です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】相対速度は歯車１に対する歯車２の相対的な速度です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】会線上の各点でもこれに準じます．"
        Instance.TextBox77.Text += vbCrLf & "　　　"

        ' ---------------------------
        ' かみあい。

        Instance.TextBox77.Text += vbCrLf & "　－かみあい－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】相対速度はかみあいに関係し，歯面は相対速度に接するように設定され"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　ます．"

        ' ---------------------------
        ' すべり。

        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－すべり－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】相対速度は摩耗に関係し，相対速度方向はすべり方向となります．"
        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        ' The explanatory image for the speed section's analysis page.
        s = GetExeAppPath() & "\System\画像\速度\速度.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA4.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' 速度１。

        Instance.TextBox77.Text += vbCrLf & "　－速度１－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に会線上での速度１を示します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】速度１は歯車１の速度で歯車１軸のまわりの回転速度です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】直線の方向は速度方向，長さは速度の大きさを示します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】速度１の大きさは角速度の与え方で変化しますので相対的なものです．"
        Instance.TextBox77.Text += vbCrLf
        ' This wrapped bullet is the last text line. The bare line break after it ends the page
        ' with an empty line.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】但し，速度１，２，相対速度の比および方向は角速度の与え方に関係な"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　く一定です．"
        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        s = GetExeAppPath() & "\System\画像\速度\速度１.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA5.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' ねじれと速度１。

        Instance.TextBox77.Text += vbCrLf & "　－ねじれと速度１－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での速度"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　１を示します．"
        Instance.TextBox77.Text += vbCrLf
        ' Second bullet of the helix page. Its continuation follows on the next piece using the
        ' same six-space indent.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】図は左右のねじれで歯車１を同方向，歯車２を反対方向に回転させた"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　場合です．"
        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        s = GetExeAppPath() & "\System\画像\速度\ねじれと速度１.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA6.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' 速度２。

        Instance.TextBox77.Text += vbCrLf & "　－速度２－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に会線上での速度２を示します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】速度２は歯車２の速度で歯車２軸のまわりの回転速度です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】直線の方向は速度方向，長さは速度の大きさを示します．"
        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        s = GetExeAppPath() & "\System\画像\速度\速度２.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA7.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' ねじれと速度２。

        Instance.TextBox77.Text += vbCrLf & "　－ねじれと速度２－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での速度"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　２を示します．"
        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        ' Each helix page has its own image name under the speed folder. This one is for speed 2.
        s = GetExeAppPath() & "\System\画像\速度\ねじれと速度２.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA8.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' 相対速度。

        Instance.TextBox77.Text += vbCrLf & "　－相対速度－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に会線上の相対速度を示します．"
        Instance.TextBox77.Text += vbCrLf
        ' Wrapped bullet about relative speed. The continuation piece finishes the sentence.
        Instance.TextBox77.Text += vbCrLf & "　　　【□】相対速度は歯車１に対する歯車２の相対速度で瞬間軸のまわり"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　の回転運動になります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】直線の方向は相対速度方向，長さは相対速度の大きさを示します．"
        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        s = GetExeAppPath() & "\System\画像\速度\相対速度.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA9.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' ねじれと相対速度。

        Instance.TextBox77.Text += vbCrLf & "　－ねじれと相対速度－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での相対"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　速度を示します．"
        Instance.TextBox77.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        s = GetExeAppPath() & "\System\画像\速度\ねじれと相対速度.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub ButtonA10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA10.Click

        ' 文章初期化。
        Instance.TextBox77.Text = vbCrLf

        ' ---------------------------
        ' 転位歯形の場合。

        Instance.TextBox77.Text += vbCrLf & "　－転位歯形の場合－"
        ' This page separates bullets with lines of three full-width spaces instead of bare line
        ' breaks. The gaps look the same, but the lines are not empty.
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】転位表示タイプは使用諸元系表示に従います．"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の相対速度の例です．"
        Instance.TextBox77.Text += vbCrLf & "　　　"

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        ' Image for the shifted-profile page, in the speed folder like the other ButtonA pages.
        s = GetExeAppPath() & "\System\画像\速度\転位歯形.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox1, img)

    End Sub

    '***********************************************************************
    ' すべり関連。
    '***********************************************************************
    ' すべり率概要。

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' 文章初期化。
        Instance.TextBox5.Text = vbCrLf

        ' ---------------------------
        ' 概要。

        Instance.TextBox5.Text += vbCrLf & "　－概要－"
        ' Slip-rate section. Its text goes to TextBox5, which the assignment above has already
        ' reset, and never to the speed section's TextBox77.
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】ここでは，設計基準点を通る会線上のすべり率を扱います．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】すべり率は摩耗因子の１つになります．"

        ' ---------------------------
        ' 表示タイプ選択。

        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　【標準諸元】"
        Instance.TextBox5.Text += vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　【使用諸元】"
        Instance.TextBox5.Text += vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox5.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。
        ' 例：(プログラムのあるフォルダ)\System\画像\すべり率\概要.png

        Dim s As String
        Dim img As Image

        ' Slip-rate images are taken from the すべり率 folder under System\画像 instead of the speed
        ' folder, using the same join onto GetExeAppPath.
        s = GetExeAppPath() & "\System\画像\すべり率\概要.png"
        img = Image.FromFile(s)

        ' Slip-rate pages show their image in PictureBox6. Sending it to PictureBox1 would place
        ' it in the speed section.
        SetPageImage(Instance.PictureBox6, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' 文章初期化。
        Instance.TextBox5.Text = vbCrLf

        ' ---------------------------
        ' すべり率選択。

        Instance.TextBox5.Text += vbCrLf & "　－すべり率選択－"
        ' Same layout as the speed-section selection page, with 速度 replaced by すべり率 in the
        ' bullets.
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】表示したいすべり率を１つ選択します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　（同時解析）"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】会線を表示したい場合はチェックを入れてください．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】選択場所の会線を選択した場合に有効です．"

        ' ---------------------------
        ' 場所選択。

        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　－場所選択－"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】表示したい場所を１つ選択します．設計基準点の場合，設計基準点での"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　すべり率を表示します．会線の場合は，会線上のすべり率を表示します．"

        ' ---------------------------
        ' 表示倍率係数設定。

        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　－表示倍率係数設定－"
        Instance.TextBox5.Text += vbCrLf & "　　　"
        Instance.TextBox5.Text += vbCrLf & "　　　【□】表示倍率係数によりすべり率表示の拡大，縮小が可能です．図の倍"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　率ではありません．"

        ' ---------------------------
        ' 表示数設定。

        Instance.TextBox5.Text += vbCrLf & "　　　"
        Instance.TextBox5.Text += vbCrLf & "　－表示数設定－"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】すべりの場合と共通です．"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　"
        ' The display-count bullet repeats the speed page's wording. The line of spaces after it
        ' keeps the trailing spacing the same.
        Instance.TextBox5.Text += vbCrLf & "　　　【□】会線上に表示する数です．Ｎ入力の場合はＮ+1が表示数になります．"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　"

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        ' Selection-page image for the slip-rate section. A missing file throws here, after
        ' TextBox5 has already been filled.
        s = GetExeAppPath() & "\System\画像\すべり率\各種選択.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox6, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' 文章初期化。
        Instance.TextBox5.Text = vbCrLf

        ' ---------------------------
        ' 解析。

        Instance.TextBox5.Text += vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' Analysis page for slip rate. It keeps the speed analysis page's padded heading and
        ' blank-line spacing.
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】ここでは，歯車のすべり率について可視化して示します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】すべり率は，設計基準点および設計基準点を通る会線上のすべり率"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　を示します．"

        ' ---------------------------
        ' すべり率。

        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　－すべり率－"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】右図にすべり率の説明図を示します．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】すべり率１は歯車１のすべり率，すべり率２は歯車２のすべり率です．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】会線上の各点でもこれに準じます．"
        Instance.TextBox5.Text += vbCrLf & "　　　"

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        ' Explanatory image for slip rate, loaded only after all of TextBox5's text has been
        ' appended.
        s = GetExeAppPath() & "\System\画像\すべり率\すべり率.png"
        img = Image.FromFile(s)

        SetPageImage(Instance.PictureBox6, img)

    End Sub

    '---------------------------------------------------------------------------

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' 文章初期化。
        Instance.TextBox5.Text = vbCrLf

        ' ---------------------------
        ' すべり率１。

        Instance.TextBox5.Text += vbCrLf & "　－すべり率１－"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】右図に会線上でのすべり率１を示します．"
        Instance.TextBox5.Text += vbCrLf
        ' Wrapped bullet explaining how the slip rate is drawn. The continuation piece finishes
        ' the sentence.
        Instance.TextBox5.Text += vbCrLf & "　　　【□】すべり率は便宜上接触線に垂直な接線方向の直線で表示していま"
        Instance.TextBox5.Text += vbCrLf & "　　　　　　すが，すべり率はスカラー量で方向は持っていません．"
        Instance.TextBox5.Text += vbCrLf
        Instance.TextBox5.Text += vbCrLf & "　　　【□】直線の長さはすべり率の大きさを示します．"
        Instance.TextBox5.Text += vbCrLf

        ' ---------------------------
        ' 画像の配置。

        Dim s As String
        Dim img As Image

        ' The file name ends with a full-width digit 1, matching the page heading, so the name on
        ' disk has to use that same character.
        s = GetExeAppPath() & "\System\画像\すべり率\すべり率１.png"
        img = Image.FromFile(s)

        ' Last slip-rate page. Like every content handler, it finishes by handing the image and
        ' the section's picture box to SetPageImage.
        SetPageImage(Instance.PictureBox6, img)

    End Sub

End Class
