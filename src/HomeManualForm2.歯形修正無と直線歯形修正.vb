' Six click handlers each turn the form into a help page on gear tooth contact, pairing a block of
' Japanese explanation in Instance.TextBox7 with a diagram in Instance.PictureBox8. Every handler
' takes the same two steps. First it rebuilds the text box's Text line by line. Then it loads a
' PNG from the System\画像\歯形修正 folder under GetExeAppPath() and hands it, with the picture box, to
' SetPageImage. Three pages cover unmodified profiles and three cover straight-line profile
' modification. The handlers share only those two controls, so the last button clicked decides
' what both show, and no call order is required.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles Button23: explains the contact path for zero, positive and negative pitch error,
    ''' then shows 歯形軌跡.png, the figure whose circled numbers ①–③ the text refers to.
    ''' </summary>
    Private Sub Button23_Click_1(sender As Object, e As EventArgs) Handles Button23.Click
        ' Plain assignment rather than &= discards whatever an earlier button left in the box.
        ' Every later statement prepends ControlChars.CrLf, so the result starts CrLf CrLf
        ' heading, which puts the heading on the third line below two blank lines. Each bare CrLf
        ' statement adds one empty line between paragraphs.
        Instance.TextBox7.Text = ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　【歯形修正無－歯形・接触点軌跡】"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－誤差無しの場合－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        ' Indentation uses full-width spaces, and a paragraph's wrapped second line is padded with
        ' extra full-width spaces so it sits under the text that follows 【□】.
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】インボリュート歯形のかみあい理論に基づき簡明に説明できます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】一対２組(m、n)の隣り合う歯形を回転させる．接触点はイニシャル時"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　はn組の歯形が接し、回転と共に、図①～③の順に移動します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】この場合の特徴は，m，n組が同時に接触点を持つ区間②が存在す"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　ることです．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        ' The positive-error and negative-error sections repeat the zero-error section's opening
        ' paragraph word for word. Changing that shared wording therefore means editing each copy
        ' separately.
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－誤差＋の場合－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】一対２組(m、n)の隣り合う歯形を回転させる．接触点はイニシャル時"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　はn組の歯形が接し、回転と共に、図①～③の順に移動します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】この場合の特徴は，接触点の軌跡領域が歯車１の歯先側に偏るこ"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　とです．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】また，接触点の軌跡線が途中で折曲がった形状を示すことです."
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】また，ピツチ誤差が無い場合と異なり，移行時の瞬間を除き、m、n組"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　に同時に接触点を持つことはありません．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】すなわち，実質的なかみあい率は１であるとも言えます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－誤差－の場合－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】一対２組(m、n)の隣り合う歯形を回転させる．接触点はイニシャル時"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　はn組の歯形が接し、回転と共に、図①～③の順に移動します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】誤差－の場合に比べると，接触点の軌跡領域の偏る方向が逆にな"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　ります．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】また，折曲る方向も逆となり，設計基準点を中心に回転対称に似た"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　形状を示します．"
        Instance.TextBox7.Text &= ControlChars.CrLf

        ' The image path is GetExeAppPath() followed by a fixed relative path with a leading
        ' backslash. Across the handlers, only the file name at the end changes.
        Dim p As String = GetExeAppPath() & "\System\画像\歯形修正\歯形軌跡.png"
        ' Image.FromFile throws if the file is missing or is not a valid image. Because the text
        ' was already replaced above, such a failure leaves the new explanation beside the
        ' previous figure. The file also stays locked while this Image object lives.
        Dim bmp As Image = Image.FromFile(p)
        ' The Image is neither disposed nor kept in a field here, so its lifetime depends on what
        ' SetPageImage does with it.
        SetPageImage(Instance.PictureBox8, bmp)


    End Sub

    ''' <summary>
    ''' Handles Button24: explains corner contact at the handover between tooth pairs and double
    ''' contact on the mating flank. The figure is 角あたり.png, which the text calls 右図, the right-hand
    ''' figure.
    ''' </summary>
    Private Sub Button24_Click_1(sender As Object, e As EventArgs) Handles Button24.Click
        ' Same reset-then-append pattern as the other pages, so the heading is again preceded by
        ' two line breaks and any earlier page's text is gone.
        Instance.TextBox7.Text = ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　【歯形修正無－角あたりと二度接触】"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－角あたり－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】ピッチ誤差有りの場合の大きな特徴は，接触点の移行時に角あたり"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　が発生し，これによりピッチ誤差が吸収されることです．（正確には"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　ピッチ誤差による隙間が吸収されることです．以下同様．）"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－２度接触－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】ピッチ誤差有りの場合は，右図に示すように，相手歯面の接触点で"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　２度接触します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Dim p As String = GetExeAppPath() & "\System\画像\歯形修正\角あたり.png"
        Dim bmp As Image = Image.FromFile(p)
        SetPageImage(Instance.PictureBox8, bmp)

    End Sub

    ''' <summary>
    ''' Handles Button22: the longest page. It walks through contact point, angular velocity ratio,
    ''' sliding ratio and relative curvature, then damage and noise, all for the positive-error case
    ''' of Button23's contact path page. The figure is 諸評価値.png.
    ''' </summary>
    Private Sub Button22_Click_1(sender As Object, e As EventArgs) Handles Button22.Click

        Instance.TextBox7.Text = ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　【歯形修正無－諸評価値】"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－諸評価値－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】接触点での評価値として角速度比，すべり率，相対曲率等を図示"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】以下では，「歯形・接触点軌跡」の図で正の誤差有りの場合に従"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　って説明します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－接触点－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】ここでは図示しないが，他の評価値の比較参考値として表示します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】内容的には，歯形・接触点軌跡で示した接触点軌跡と同じです．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－角速度比－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】誤差無の場合角速度比は一定ですが，誤差有の場合は接触点の"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　移行時の角速度比が変化します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】これによりトルク変動が発生します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－すべり率－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】接触点の移行時のすべり率は変化します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】移行時には，べり率１が無限大，他方が１となります．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】これは，歯形上の歯先の角が継続して接触するためです．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】すなわち，歯車１速度方向と接触点軌跡線方向が一致し，すべり率"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　１が無限大となるためです．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－相対曲率－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】接触点の移行時の相対曲率は無限大となります．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】これは、歯形１上の角点の曲率が無限大となるため，相対曲率も無"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　限大となるためです．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－損傷と騒音－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】角あたり領域では，角速度比は変化し，すべり率１は無限大となり，"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　相対曲率は無限大となります．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】相対曲率が無限大と言うことは接触点での応力が無限大となること"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　を意味します．実際には角部の変形を考慮した歯あたりによる応力"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　で考えるが，それでも大きな値となります．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】また，角あたりの相手歯面は逆方向のすべりで２回接触します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】これらは歯面に傷、摩耗、削り粉、グリース切れ等を発生させ大きな"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　損傷を与える要因となると共に騒音の大きな要因となることを示し"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　ます．なお、角あたり接触点のすべり方向により摩耗の程度に差が"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　あるように見えるが、すべり方向は回転方向により異なります．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        ' Loaded only after the full text is in place, so a missing 諸評価値.png still leaves this
        ' page's text showing.
        Dim p As String = GetExeAppPath() & "\System\画像\歯形修正\諸評価値.png"
        Dim bmp As Image = Image.FromFile(p)
        SetPageImage(Instance.PictureBox8, bmp)

    End Sub

    ''' <summary>
    ''' Handles Button19: defines the straight-line profile modification by its start position and
    ''' by the angle between the tooth tangent and the modification line, and shows 直線歯形修正.png.
    ''' </summary>
    Private Sub Button19_Click_1(sender As Object, e As EventArgs) Handles Button19.Click

        Instance.TextBox7.Text = ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　【直線歯形修正】"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－直線歯形修正－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】歯形および会線は設計基準点を通り歯車１軸に垂直な平面上の歯"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　形および会線を標準とします．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】直線歯形は，歯形修正始点位置および歯形接線と修正歯形直線"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　の角度により指定します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】歯形修正始点位置は歯形と修正始点を通る歯車軸を中心とする円"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　の交点で表現します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】位置係数は下記の式に従います．半径は修正始点を通る歯車軸を"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　中心とする円の半径です．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        ' Only displayed, never calculated: the start circle radius is the tip radius minus the
        ' position coefficient times the normal module. For example, tip radius 50, coefficient
        ' 0.5 and module 2 give 50 − 0.5×2 = 49. A larger coefficient therefore moves the start
        ' point further from the tip.
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　■半径 =　歯先円半径－位置係数＊歯直角モジュール"
        Instance.TextBox7.Text &= ControlChars.CrLf


        ' Same load-after-text order as the other handlers, with the same result if the file
        ' cannot be read.
        Dim p As String = GetExeAppPath() & "\System\画像\歯形修正\直線歯形修正.png"
        Dim bmp As Image = Image.FromFile(p)
        SetPageImage(Instance.PictureBox8, bmp)


    End Sub

    ''' <summary>
    ''' Handles Button27: covers the contact path with straight-line modification and positive pitch
    ''' error. It gives two examples, wide-angle contact and then corner contact when the
    ''' modification angle is small, and shows 直線歯形軌跡.png.
    ''' </summary>
    Private Sub Button27_Click_1(sender As Object, e As EventArgs) Handles Button27.Click

        Instance.TextBox7.Text = ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　【直線歯形修正－歯形・接触点軌跡】"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－歯形・接触点軌跡－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】ここではピッチ誤差＋の場合を考えます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－例１　広角あたり（頂角あたり）－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】n組の通常の接触①から広角あたり②，直線接触③の順を経てm組"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　の接触④への移行がおこなわれます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】接触線軌跡線は領域が偏り曲がりが生じます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】誤差符号が変化すると接触点の軌跡領域の偏る方向が逆になりま"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　す．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】また，折曲る方向も逆となりね設計基準点を中心に回転対称に似た"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　形状を示します．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】直線歯形修正の場合も歯形修正がない場合の角あたりのような現"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　象が見られます．歯形修正始点での両曲線の合わせ目でのあたり"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　であり，ここではこのあたりを広角あたり（頂角あたり）とよびます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】主としてこの広角あたりによりピッチ誤差は吸収され接触点の移行が"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　おこなわれます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】また，移行時の瞬間を除き，m、n組に同時に接触点を持つことはあり"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　ません．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】すなわち，実質的なかみあい率は１であるとも言えます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－例２　角あたり－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】広角あたりによりピッチ誤差の吸収が足りない場合は，通常の接触か"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　ら広角あたり，直線接触，角あたの順を経て接触点の移行がおこな"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　われます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        ' 右図 refers to the picture box, so this sentence only matches what the user sees once the
        ' image at the end of this handler has loaded.
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】右図は，修正角が小さい場合で，この現象が認められます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】ここでは，通常の接触①から広角あたり②，直線接触③，角あたり④"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　の順を経て接触点の移行がおこなわれます．"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】ここで、直線接触の区間は小さいといえます．"
        Instance.TextBox7.Text &= ControlChars.CrLf

        ' The circled steps ①–④ in both examples above refer to this figure. Replacing the PNG
        ' with one that numbers its stages differently would leave the text out of step with it.
        Dim p As String = GetExeAppPath() & "\System\画像\歯形修正\直線歯形軌跡.png"
        Dim bmp As Image = Image.FromFile(p)
        SetPageImage(Instance.PictureBox8, bmp)

    End Sub

    ''' <summary>
    ''' Handles Button26: the shortest page, one paragraph on wide-angle and corner contact
    ''' absorbing pitch error. It is paired with 頂角あたり.png, whose name uses the alternative term
    ''' 頂角あたり introduced in Button27's text.
    ''' </summary>
    Private Sub Button26_Click_1(sender As Object, e As EventArgs) Handles Button26.Click

        Instance.TextBox7.Text = ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　【直線歯形修正－広角あたり】"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　－広角あたり－"
        Instance.TextBox7.Text &= ControlChars.CrLf
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　【□】ピッチ誤差有りの場合の大きな特徴は，接触点の移行時に広角あ"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　たりや角あたりが発生し，これによりピッチ誤差が吸収されること"
        Instance.TextBox7.Text &= ControlChars.CrLf & "　　　　　　　です．"
        Instance.TextBox7.Text &= ControlChars.CrLf

        ' As in every handler, the text box was fully rewritten before this load, so both controls
        ' change together only when the file reads successfully.
        Dim p As String = GetExeAppPath() & "\System\画像\歯形修正\頂角あたり.png"
        Dim bmp As Image = Image.FromFile(p)
        SetPageImage(Instance.PictureBox8, bmp)

    End Sub
End Class
