' Event handlers for help buttons that each fill one help text box and its matching picture box
' with a section of instructions. There are four text/picture pairs: TextBox6 with PictureBox6 for
' the ButtonF3 page, TextBox10 with PictureBox10 for characteristic chart 3, TextBox7 with
' PictureBox7 for the animation chart, and TextBox8 with PictureBox8 for the 3D chart. Every
' handler first replaces the box text, then appends fixed lines, then loads a PNG from a folder
' under the path returned by GetExeAppPath and passes it to SetPictureImage. The handlers share no
' state beyond those controls on Instance, so they can run in any order, and each click fully
' rewrites its pair's text. Only Button14 reads outside state, through MDIParent1.RadioButton7.
Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the button, settings, quantities and figure-area guide into TextBox6, then shows the
    ''' matching screenshot in PictureBox6.
    ''' </summary>
    Private Sub ButtonF3_Click(sender As Object, e As EventArgs) Handles ButtonF3.Click

        ' Plain assignment here discards whatever an earlier click left in the box, so pages never
        ' pile up; the lone vbCrLf makes the page open with an empty line.
        Instance.TextBox6.Text = vbCrLf
        ' Each appended piece starts with vbCrLf, so every literal lands on its own line, and a
        ' bare vbCrLf append adds a blank spacer line; after this statement the text is CRLF,
        ' CRLF, dashes.
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　特性図２　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－ボタン類（左上部）－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】Ｎｅｘｔ　解析図へ　　：次の解析結果を示す解析図へ移動します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ戻ります．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－諸量（左下部）－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】諸量を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－図表示（右主要部）－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        ' This entry is split over two appends; the second literal is padded with full-width
        ' spaces so that it lines up under the text after the colon.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】座標　　：切り下げの解析の場合，図中の座標は転位係数をＸ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　　　　　　軸，歯数をＹ軸，切り下げ指標をＺ軸とする座標です．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox6.Text &= vbCrLf

        ' The image path is the GetExeAppPath result joined with a fixed relative path under
        ' System\画像, so the images must ship beside the program in that folder layout.
        Dim y As String = GetExeAppPath() & "\System\画像\特性図\特性図.png"
        Dim g1 As Image
        ' Image.FromFile raises FileNotFoundException if the file is absent; nothing in this
        ' handler catches it, so in that case the text written above stays in place and no picture
        ' is set.
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox6, g1)

    End Sub


    ''' <summary>
    ''' Overview page for characteristic chart 3: a one-line description in TextBox10 plus the
    ''' overview screenshot in PictureBox10.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click


        ' Same reset-then-append pattern as the other handlers; TextBox10 and PictureBox10 are
        ' shared by Button13, Button12 and Button14, so whichever was clicked last decides what
        ' the pair shows.
        Instance.TextBox10.Text = vbCrLf

        Instance.TextBox10.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox10.Text &= vbCrLf & "　　　　◆　概要　特性図３　"
        Instance.TextBox10.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【★】この図は接触点での歯面性能を示す図です．"
        Instance.TextBox10.Text &= vbCrLf


        Dim y As String = GetExeAppPath() & "\System\画像\特性図３\概要.png"
        Dim g1 As Image
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox10, g1)


    End Sub

    ''' <summary>
    ''' Detailed-settings page for chart 3. It describes only the magnification setting and loads
    ''' 詳細設定.png from the 特性図３ folder.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click


        Instance.TextBox10.Text = vbCrLf

        Instance.TextBox10.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox10.Text &= vbCrLf & "　　　　◆　詳細設定　"
        Instance.TextBox10.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　－倍率－"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox10.Text &= vbCrLf
        ' The 1 to 10 range appears here only as help text; this handler reads and checks no
        ' magnification value.
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】（1～10）は指定可能な倍率の範囲を示します．"
        Instance.TextBox10.Text &= vbCrLf


        Dim y As String = GetExeAppPath() & "\System\画像\特性図３\詳細設定.png"
        Dim g1 As Image
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox10, g1)

    End Sub

    ''' <summary>
    ''' Main guide for chart 3. Its content depends on MDIParent1.RadioButton7: when that is
    ''' checked, the quantities section is left out and a different screenshot is shown.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click


        Instance.TextBox10.Text = vbCrLf

        Instance.TextBox10.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox10.Text &= vbCrLf & "　　　　◆　特性図３　"
        Instance.TextBox10.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　－ボタン類（左上部）－"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】解析図へ　　：解析図へ移動します．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ戻ります．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox10.Text &= vbCrLf
        ' The Then branch is empty on purpose, so the three quantities lines below are appended
        ' only when RadioButton7 is not checked.
        If MDIParent1.RadioButton7.Checked Then
        Else
            Instance.TextBox10.Text &= vbCrLf & "　－諸量（左下部）－"
            Instance.TextBox10.Text &= vbCrLf
            Instance.TextBox10.Text &= vbCrLf & "　　　【★】諸量を表示します．"
        End If
        ' This spacer is appended in both branches, so the figure-area heading keeps the same
        ' blank-line spacing whether or not the quantities section was written.
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　－図表示（右主要部）－"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【★】接触点図　　：接触点を表示します．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【★】角速度比図　　：角速度比を表示します．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【★】すべり率図　　：すべり率を表示します．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【★】相対曲率図　　：相対曲率を表示します．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】座標　　：図中の座標の横軸はＹ軸，縦軸は評価値を示します．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox10.Text &= vbCrLf
        Instance.TextBox10.Text &= vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox10.Text &= vbCrLf

        ' The general chart screenshot is always loaded and passed to PictureBox10 first, whatever
        ' the radio button state.
        Dim y As String = GetExeAppPath() & "\System\画像\特性図３\特性図.png"
        Dim g1 As Image
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox10, g1)

        ' When RadioButton7 is checked, the tooth-profile-modification screenshot is passed to the
        ' same picture box second, after the general one, so both image files must exist in that
        ' case.
        If MDIParent1.RadioButton7.Checked Then
            Dim z As String = GetExeAppPath() & "\System\画像\特性図３\特性図歯形修正.png"
            Dim g2 As Image
            g2 = Image.FromFile(z)
            SetPictureImage(Instance.PictureBox10, g2)
        End If

    End Sub

    ''' <summary>
    ''' Overview page for the animation chart, written to TextBox7 with the overview image from the
    ''' 動画立体図 folder in PictureBox7.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox7.Text &= vbCrLf & "　　　　◆　概要　動画図　"
        Instance.TextBox7.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】動画図には歯面のかみあい動画が再生されます．"
        Instance.TextBox7.Text &= vbCrLf


        Dim y As String = GetExeAppPath() & "\System\画像\動画立体図\概要.png"
        Dim g1 As Image
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox7, g1)


    End Sub

    ''' <summary>
    ''' Settings page for the animation chart, covering the repeat count and playback speed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox7.Text &= vbCrLf & "　　　　◆　詳細設定　"
        Instance.TextBox7.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－回数－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】再生時の繰り返し再生の回数を設定します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－スピード－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】再生時のスピードを設定します．"
        Instance.TextBox7.Text &= vbCrLf
        ' Per this text, speed 1 is normal, above 1 is faster and below 1 is slower; this handler
        ' itself applies no speed value.
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】数値の１が標準で，1より大きいと早く，小さいと遅くなります．"
        Instance.TextBox7.Text &= vbCrLf


        Dim y As String = GetExeAppPath() & "\System\画像\動画立体図\詳細設定.png"
        Dim g1 As Image
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox7, g1)


    End Sub

    ''' <summary>
    ''' Main guide for the animation chart, covering the top-right buttons, the creation area on the
    ''' left with its percentage progress, and the playback area on the right.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click


        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox7.Text &= vbCrLf & "　　　　◆　動画図　"
        Instance.TextBox7.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－ボタン類（上部右）－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－制作（左側）－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】動画作成には時間がかかります．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】制作進度は動画作成の進度状況をパーセンテージで示します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－再生（右側）－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】再生ボタンを押すことにより動画が再生されます．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】設定は左の目次「詳細設定」を参照ください．．"
        Instance.TextBox7.Text &= vbCrLf


        ' This loads 動画図.png from the 動画立体図 folder that the animation overview and settings pages
        ' also use.
        Dim y As String = GetExeAppPath() & "\System\画像\動画立体図\動画図.png"
        Dim g1 As Image
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox7, g1)

    End Sub

    ''' <summary>
    ''' Overview page for the 3D chart, written to TextBox8 and PictureBox8; the image comes from
    ''' the same 動画立体図 folder as the animation pages.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Instance.TextBox8.Text = vbCrLf

        Instance.TextBox8.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox8.Text &= vbCrLf & "　　　　◆　概要　立体図　"
        Instance.TextBox8.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox8.Text &= vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　　　【★】立体図には歯面の立体画が表示されます．"
        Instance.TextBox8.Text &= vbCrLf


        Dim y As String = GetExeAppPath() & "\System\画像\動画立体図\立体概要.png"
        Dim g1 As Image
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox8, g1)
    End Sub

    ''' <summary>
    ''' Main guide for the 3D chart. Unlike the other main guides it lists only the Back and HELP
    ''' buttons before showing the screenshot.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Instance.TextBox8.Text = vbCrLf

        Instance.TextBox8.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox8.Text &= vbCrLf & "　　　　◆　立体図　"
        Instance.TextBox8.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox8.Text &= vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　－ボタン類（上部右）－"
        Instance.TextBox8.Text &= vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox8.Text &= vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox8.Text &= vbCrLf

        ' 立体図.png sits beside 立体概要.png in the 動画立体図 folder and is loaded the same way, with the
        ' same missing-file behaviour as the other handlers.
        Dim y As String = GetExeAppPath() & "\System\画像\動画立体図\立体図.png"
        Dim g1 As Image
        g1 = Image.FromFile(y)
        SetPictureImage(Instance.PictureBox8, g1)

    End Sub
End Class
