' Partial Windows Forms form that computes gear design figures from values held on other singleton
' forms and shows them in its own text boxes, rounded to six decimals or as whole-number counts.
' The button handlers copy or negate values between this form and 設計基本諸元設計, then bring that form
' to the front. 各種設計コントロール drives a full recalculation: it saves four radio-button states on
' 設定表示設定, runs the calculation routines in a fixed order with particular options checked, then
' re-checks the saved ones. 各種設計１ and 各種設計２ pull arrays from calculation methods and write
' selected entries into text boxes. All shared state goes through the forms' Instance properties,
' and text is converted to Double implicitly, so non-numeric text makes a conversion throw.
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox31 and TextBox21 receive rounded results in 各種設計１, TextBox17 is read by
    ''' Button12_Click, and TextBox1 and TextBox5 are written by 各種設計２.
    ''' </summary>
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Reads through the shared Instance rather than Me, so whichever instance handles the
        ' click, the value comes from the singleton form.
        Dim shift1 As Double = 設計各種.Instance.TextBox7.Text
        ' The value is copied only when it lies within -1 to 1 inclusive: 0.25 is copied, while
        ' 1.5 or -1.2 leaves the target form untouched and not shown.
        If shift1 < -1 Or 1 < shift1 Then
        Else
            設計基本諸元設計.Instance.TextBox15.Text = shift1
            設計基本諸元設計.Instance.Show()
            設計基本諸元設計.Instance.BringToFront()
        End If
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Writes the negation of the target form's own TextBox16 into its TextBox15, so 0.3
        ' becomes -0.3. Button9_Click does the reverse copy.
        Dim shift1 As Double = 設計基本諸元設計.Instance.TextBox16.Text
        Dim shift2 As Double = -shift1
        設計基本諸元設計.Instance.TextBox15.Text = shift2
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim shift1 As Double
        ' Mirror of Button17_Click: TextBox15 is negated into TextBox16, so -0.3 becomes 0.3.
        Dim shift2 As Double = 設計基本諸元設計.Instance.TextBox15.Text
        shift1 = -shift2
        設計基本諸元設計.Instance.TextBox16.Text = shift1
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Buttons 10, 11 and 12 each send one pair of this form's boxes, (14,16), (13,15) or
        ' (12,17), into the same two target boxes, TextBox11 and TextBox10, overwriting the
        ' previous pair.
        Dim value1 As Double = 設計各種.Instance.TextBox14.Text
        Dim value2 As Double = 設計各種.Instance.TextBox16.Text
        設計基本諸元設計.Instance.TextBox11.Text = value1
        設計基本諸元設計.Instance.TextBox10.Text = value2
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim value1 As Double = 設計各種.Instance.TextBox13.Text
        Dim value2 As Double = 設計各種.Instance.TextBox15.Text
        設計基本諸元設計.Instance.TextBox11.Text = value1
        設計基本諸元設計.Instance.TextBox10.Text = value2
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim value1 As Double = 設計各種.Instance.TextBox12.Text
        Dim value2 As Double = 設計各種.Instance.TextBox17.Text
        設計基本諸元設計.Instance.TextBox11.Text = value1
        設計基本諸元設計.Instance.TextBox10.Text = value2
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub
    ''' <summary>
    ''' Recalculates everything in a fixed order. 主要諸元コントロール runs first. 各種設計１ and 各種設計２ then run
    ''' while RadioButton41 is checked, and CalculateDesignValues, またぎ歯厚 and オーバーピン寸法 run after
    ''' RadioButton40 is checked. Refresh after each step repaints the form between the long
    ''' calculations.
    ''' </summary>
    Sub 各種設計コントロール()
        Dim x As Double, y As Double, j As Double, z As Double
        ' Each flag starts at 0 and is set to 1 only if its radio button is checked now, so the
        ' original selection survives the forced changes below.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            j = 1
        End If
        If 設定表示設定.Instance.RadioButton42.Checked Then
            x = 1
        End If
        If 設定表示設定.Instance.RadioButton34.Checked Then
            y = 1
        End If
        If 設定表示設定.Instance.RadioButton40.Checked Then
            z = 1
        End If
        設計諸元設計.Instance.主要諸元コントロール()
        設計各種.Instance.Show()
        設計各種.Instance.BringToFront()
        設定表示設定.Instance.RadioButton41.Checked = True
        設計各種.Instance.各種設計１()
        設計各種.Instance.Refresh()
        設計各種.Instance.各種設計２()
        設計各種.Instance.Refresh()
        設定表示設定.Instance.RadioButton40.Checked = True
        設計各種.Instance.CalculateDesignValues()
        設計各種.Instance.Refresh()
        設計各種.Instance.またぎ歯厚()
        設計各種.Instance.Refresh()
        設計各種.Instance.オーバーピン寸法()
        設計各種.Instance.Refresh()
        ' Restores the saved selection by re-checking, in the order 41, 42, 34, 40, each button
        ' that was checked on entry; buttons that were not checked on entry get no action here.
        If j = 1 Then
            設定表示設定.Instance.RadioButton41.Checked = True
        End If
        If x = 1 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If
        If y = 1 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If z = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Fills the result boxes. It rounds several computed values to six decimals, then finds
    ''' whole-number counts in two ways: from closed formulas using a ceiling, and from an iterative
    ''' search. Each result is computed once with the shift value from TextBox16 and once with the
    ''' shift forced to zero.
    ''' </summary>
    Sub 各種設計１()
        ' Scale for rounding to six decimals. Multiply by 1e6, floor with Int, add 1 when the
        ' fraction exceeds 0.5, then divide back. For 0.1234567: 123456.7 floors to 123456, the
        ' fraction 0.7 gives 123457, result 0.123457. A fraction of exactly 0.5 rounds down.
        Dim yuko As Double = 1000000
        Dim w42y() As Double
        ReDim w42y(45)
        ' The array assigned here replaces the one just ReDim'd, so its length is whatever 変数範囲
        ' returns.
        w42y = 設計各種.Instance.変数範囲()
        Dim ha As Double = w42y(29)
        Dim hb As Double = w42y(33)
        Dim hc As Double = w42y(34)
        ha = ha * yuko
        Dim xa As Double = Int(ha)
        ' Int floors toward negative infinity. For -1.2345675, Int gives -1234568 and the fraction
        ' is exactly 0.5, so the result is -1.234568.
        If ha - Int(ha) > 0.5 Then
            xa = xa + 1
        End If
        ha = xa / yuko
        hb = hb * yuko
        Dim xb As Double = Int(hb)
        If hb - Int(hb) > 0.5 Then
            xb = xb + 1
        End If
        hb = xb / yuko
        hc = hc * yuko
        Dim xcc As Double = Int(hc)
        If hc - Int(hc) > 0.5 Then
            xcc = xcc + 1
        End If
        hc = xcc / yuko
        設計各種.Instance.TextBox31.Text = ha
        設計各種.Instance.TextBox21.Text = hb
        設計各種.Instance.TextBox132.Text = hc
        Dim z() As Double
        ReDim z(45)
        ' Only z(2) and z(8) are used below. z(2) becomes the angle khos1, and z(8) is rounded
        ' into TextBox32 and TextBox19.
        z = 設計各種.Instance.歯面諸元()
        Dim khoa As Double = z(1)
        Dim khos1 As Double = z(2)
        Dim khoas As Double = z(3)
        Dim khosi As Double = z(4)
        Dim khoai As Double = z(5)
        Dim khosio As Double = z(6)
        Dim khoso As Double = z(7)
        Dim khos As Double = z(8)
        khos = khos * yuko
        Dim xc2 As Double = Int(khos)
        If khos - Int(khos) > 0.5 Then
            xc2 = xc2 + 1
        End If
        khos = xc2 / yuko
        設計各種.Instance.TextBox32.Text = khos
        設計各種.Instance.TextBox19.Text = khos
        Dim z1() As Double
        ReDim z1(45)
        ' Same treatment for the second surface array: entry 8 is rounded to six decimals and
        ' shown in TextBox34 and TextBox33, reusing ha and hb as scratch.
        z1 = 設計各種.Instance.ToothSurfaceSpecificationB()
        Dim khob As Double = z1(1)
        Dim kho1 As Double = z1(2)
        Dim khob1 As Double = z1(3)
        Dim khobi As Double = z1(4)
        Dim khobo As Double = z1(5)
        Dim khobio As Double = z1(6)
        Dim khosb As Double = z1(7)
        Dim khsb As Double = z1(8)
        ha = khsb
        ha = ha * yuko
        hb = Int(ha)
        If ha - Int(ha) > 0.5 Then
            hb = hb + 1
        End If
        ha = hb / yuko
        khsb = ha
        設計各種.Instance.TextBox34.Text = khsb
        設計各種.Instance.TextBox33.Text = khsb
        Dim pai = 3.14159265358979
        Dim z2() As Double
        ReDim z2(300)
        ' Entry 14 of the spec array is treated as radians and later shown in degrees, unrounded.
        z2 = 設計諸元設計.Instance.諸元設計()
        Dim khohi1 As Double = z2(14)
        Dim komen1 As Double = 設計基本諸元設計.Instance.TextBox16.Text
        設計各種.Instance.TextBox57.Text = komen1
        ' kokudo is the complement of khos1 in radians. khos1 = 70° gives kokudo = 20°.
        Dim kokudo As Double = pai / 2 - khos1
        Dim Zs As Double
        ' Count formula (2.5 − 2·shift) / sin²(kokudo). With kokudo = 20° (sin² ≈ 0.116978) and
        ' shift 0.3, 1.9 / 0.116978 ≈ 16.24.
        Zs = (2.5 - komen1 * 2) / (Math.Sin(kokudo) * Math.Sin(kokudo))
        Zs = Math.Abs(Zs)
        ' Ceiling on the absolute value: an integral result is kept, anything else goes up, so
        ' 16.24 becomes 17.
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        Dim khit As Double = kokudo * 180 / pai
        ha = khit
        ha = ha * yuko
        hb = Int(ha)
        If ha - Int(ha) > 0.5 Then
            hb = hb + 1
        End If
        ha = hb / yuko
        khit = ha
        設計各種.Instance.TextBox139.Text = Zs
        ' After the ceiling, Zs is 0 only when the numerator is exactly 0, here when the shift is
        ' 1.25; the box is then left blank instead of showing 0.
        If Zs = 0 Then
            設計各種.Instance.TextBox139.Text = ""
        End If
        設計各種.Instance.TextBox54.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox54.Text = ""
        End If
        設計各種.Instance.TextBox58.Text = khit
        設計各種.Instance.TextBox59.Text = khit
        設計各種.Instance.TextBox47.Text = khohi1 * 180 / pai
        設計各種.Instance.TextBox49.Text = khohi1 * 180 / pai
        ' Same count formula using the angle typed in degrees on the basis form, converted to
        ' radians, instead of kokudo.
        Dim npai As Double = 設計基本諸元設計.Instance.TextBox2.Text
        Dim xn As Double = npai * pai / 180
        Zs = (2.5 - komen1 * 2) / (Math.Sin(xn) * Math.Sin(xn))
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox55.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox55.Text = ""
        End If
        kokudo = pai / 2 - khos1
        ' Variant with numerator constant 2 instead of 2.5. Shift 0.3 at 20° gives 1.4 / 0.116978
        ' ≈ 11.97, which becomes 12.
        Zs = (2 - komen1 * 2) / (Math.Sin(kokudo) * Math.Sin(kokudo))
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox50.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox50.Text = ""
        End If
        Zs = (2 - komen1 * 2) / (Math.Sin(xn) * Math.Sin(xn))
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox56.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox56.Text = ""
        End If
        Dim modole As Double = 設計基本諸元設計.Instance.TextBox4.Text

        ' smenset comes from another form and feeds the iterative search below. It is also echoed
        ' into TextBox53.
        Dim smenset As Double = HomeDetailSettingsForm.Instance.TextBox45.Text
        設計各種.Instance.TextBox53.Text = smenset
        kokudo = pai / 2 - khos1
        Dim zmin1 As Double = 1
        Dim zmax1 As Double = 5
        Dim dzm1 As Double = 1
        Dim sa2 As Double

        Dim baa2 As Double
        Dim za As Double
        Dim zb As Double
        Dim A As Double
        Dim y, m As Double
        ' A For loop evaluates its step once at entry, so changing dzm1 inside does not alter it:
        ' m runs 1 to 5, five refinement passes.
        For m = zmin1 To zmax1 Step dzm1
            ' First pass scans zt over 1..30 with step 29/200 = 0.145, about 201 candidates.
            If m = 1 Then
                za = 1
                zb = 30
                dzm1 = 10
                sa2 = dzm1 * 20
            End If
            ' Later passes centre on the previous best baa2 and span ±A, the previous step, then
            ' divide that span into 200 steps. Each step is 1/100 of the last: 0.145, then
            ' 0.00145, then 0.0000145.
            If m <> 1 Then
                za = baa2 - 1 * A
                zb = baa2 + 1 * A
                dzm1 = 10
                sa2 = dzm1 * 20
            End If
            A = (zb - za) / sa2
            Dim k As Double = modole
            Dim zt As Double
            For zt = za To zb Step A
                y = smenset / zt
                Dim q As Double
                ' q = cos·sin / (y + sin²), since 1 − cos² = sin². m1 = 1/√(1+q²) lies in (0,1]
                ' and equals 1 when q is 0.
                q = Math.Cos(kokudo) * Math.Sin(kokudo) / (1 + y - Math.Cos(kokudo) * Math.Cos(kokudo))
                Dim m1 As Double
                m1 = Math.Sqrt(1 / (1 + q * q))
                Dim zc As Double
                ' Predicted count for candidate zt. The search keeps the zt whose prediction zc is
                ' closest to zt itself, converging on a fixed point zt ≈ zc(zt).
                zc = ((smenset * (m1 - 1)) + ((2.5 - komen1 * 2) * m1)) / (1 - Math.Cos(kokudo) * Math.Cos(kokudo))
                Dim sa1 As Double = Math.Abs(zc - zt)
                ' k restarts at modole each pass, so a candidate counts only if |zc − zt| is under
                ' the module. If none qualifies, Zs keeps the value it had before the pass.
                If sa1 < k Then
                    k = sa1
                    Zs = zc
                End If
            Next zt
            ' The best zc becomes the centre of the next, narrower pass.
            baa2 = Zs
            A = (zb - za) / sa2
        Next m
        ' The search result gets the same absolute-value ceiling and zero blanking as the closed
        ' formulas.
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox52.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox52.Text = ""
        End If
        設計各種.Instance.TextBox63.Text = smenset
        kokudo = pai / 2 - khos1
        zmin1 = 1
        zmax1 = 5
        dzm1 = 1

        ' Repeats the search with numerator constant 2. The m = 1 branch resets the range to
        ' 1..30, so baa2 and A from the previous search have no effect on its first pass.
        For m = zmin1 To zmax1 Step dzm1
            If m = 1 Then
                za = 1
                zb = 30
                dzm1 = 10
                sa2 = dzm1 * 20
            End If
            If m <> 1 Then
                za = baa2 - 1 * A
                zb = baa2 + 1 * A
                dzm1 = 10
                sa2 = dzm1 * 20
            End If
            A = (zb - za) / sa2
            Dim k As Double = modole
            Dim zt As Double
            For zt = za To zb Step A
                y = smenset / zt
                Dim q As Double
                q = Math.Cos(kokudo) * Math.Sin(kokudo) / (1 + y - Math.Cos(kokudo) * Math.Cos(kokudo))
                Dim m1 As Double
                m1 = Math.Sqrt(1 / (1 + q * q))
                Dim zc As Double
                zc = ((smenset * (m1 - 1)) + ((2 - komen1 * 2) * m1)) / (1 - Math.Cos(kokudo) * Math.Cos(kokudo))
                Dim sa1 As Double = Math.Abs(zc - zt)
                If sa1 < k Then
                    k = sa1
                    Zs = zc
                End If
            Next zt
            baa2 = Zs
            A = (zb - za) / sa2
        Next m
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox64.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox64.Text = ""
        End If
        komen1 = 設計基本諸元設計.Instance.TextBox16.Text
        ' The value just read is discarded. The formulas below run with zero shift, e.g. 2.5 /
        ' 0.116978 ≈ 21.37, which becomes 22 at 20°.
        komen1 = 0
        kokudo = pai / 2 - khos1
        Zs = (2.5 - komen1 * 2) / (Math.Sin(kokudo) * Math.Sin(kokudo))
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox18.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox18.Text = ""
        End If
        npai = 設計基本諸元設計.Instance.TextBox2.Text
        xn = npai * pai / 180
        Zs = (2.5 + komen1 * 2) / (Math.Sin(xn) * Math.Sin(xn))
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox134.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox134.Text = ""
        End If
        設計各種.Instance.TextBox36.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox36.Text = ""
        End If
        kokudo = pai / 2 - khos1
        Zs = (2 - komen1 * 2) / (Math.Sin(kokudo) * Math.Sin(kokudo))
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox46.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox46.Text = ""
        End If
        Zs = (2 - komen1 * 2) / (Math.Sin(xn) * Math.Sin(xn))
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox135.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox135.Text = ""
        End If
        設計各種.Instance.TextBox51.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox51.Text = ""
        End If
        ' Module and smenset are read again, and both searches are rerun with zero shift, filling
        ' TextBox60 and TextBox61.
        modole = 設計基本諸元設計.Instance.TextBox4.Text
        smenset = HomeDetailSettingsForm.Instance.TextBox45.Text
        設計各種.Instance.TextBox48.Text = smenset
        kokudo = pai / 2 - khos1
        zmin1 = 1
        zmax1 = 5
        dzm1 = 1

        For m = zmin1 To zmax1 Step dzm1
            If m = 1 Then
                za = 1
                zb = 30
                dzm1 = 10
                sa2 = dzm1 * 20
            End If
            If m <> 1 Then
                za = baa2 - 1 * A
                zb = baa2 + 1 * A
                dzm1 = 10
                sa2 = dzm1 * 20
            End If
            A = (zb - za) / sa2
            Dim k As Double = modole
            Dim zt As Double
            For zt = za To zb Step A
                y = smenset / zt
                Dim q As Double
                q = Math.Cos(kokudo) * Math.Sin(kokudo) / (1 + y - Math.Cos(kokudo) * Math.Cos(kokudo))
                Dim m1 As Double
                m1 = Math.Sqrt(1 / (1 + q * q))
                Dim zc As Double
                zc = ((smenset * (m1 - 1)) + ((2.5 - komen1 * 2) * m1)) / (1 - Math.Cos(kokudo) * Math.Cos(kokudo))
                Dim sa1 As Double = Math.Abs(zc - zt)
                If sa1 < k Then
                    k = sa1
                    Zs = zc
                End If
            Next zt
            baa2 = Zs
            A = (zb - za) / sa2
        Next m
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox60.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox60.Text = ""
        End If
        設計各種.Instance.TextBox62.Text = smenset
        kokudo = pai / 2 - khos1
        zmin1 = 1
        zmax1 = 5
        dzm1 = 1

        For m = zmin1 To zmax1 Step dzm1
            If m = 1 Then
                za = 1
                zb = 30
                dzm1 = 10
                sa2 = dzm1 * 20
            End If
            If m <> 1 Then
                za = baa2 - 1 * A
                zb = baa2 + 1 * A
                dzm1 = 10
                sa2 = dzm1 * 20
            End If
            A = (zb - za) / sa2
            Dim k As Double = modole
            Dim zt As Double
            For zt = za To zb Step A
                y = smenset / zt
                Dim q As Double
                q = Math.Cos(kokudo) * Math.Sin(kokudo) / (1 + y - Math.Cos(kokudo) * Math.Cos(kokudo))
                Dim m1 As Double
                m1 = Math.Sqrt(1 / (1 + q * q))
                Dim zc As Double
                zc = ((smenset * (m1 - 1)) + ((2 - komen1 * 2) * m1)) / (1 - Math.Cos(kokudo) * Math.Cos(kokudo))
                Dim sa1 As Double = Math.Abs(zc - zt)
                If sa1 < k Then
                    k = sa1
                    Zs = zc
                End If
            Next zt
            baa2 = Zs
            A = (zb - za) / sa2
        Next m
        Zs = Math.Abs(Zs)
        If Zs - Int(Zs) = 0 Then
            Zs = Int(Zs)
        Else
            Zs = Int(Zs) + 1
        End If
        設計各種.Instance.TextBox61.Text = Zs
        If Zs = 0 Then
            設計各種.Instance.TextBox61.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Rounds entries 30 and 31 from two range-calculation methods to six decimals and shows them.
    ''' 変数範囲 fills TextBox4 and TextBox1, and CalculateVariableRange fills TextBox2 and TextBox5.
    ''' </summary>
    Sub 各種設計２()
        Dim z2() As Double
        ReDim z2(300)
        z2 = 設計諸元設計.Instance.諸元設計()
        Dim kb1 As Double = z2(11)
        Dim kb3 As Double = z2(17)
        Dim k2 As Double = z2(18)
        Dim kb4 As Double = z2(19)
        Dim ko As Double = z2(20)
        ' Doubled sums from spec entries 11, 17 and 20, rounded to six decimals the same way. With
        ' kb1 = 3, kb3 = 1 and ko = 0.5, kou = 5 and kous = 3.
        Dim kou As Double = (kb1 - kb3 + ko) * 2
        Dim kous As Double = (kb3 + ko) * 2
        Dim yuko As Double = 1000000
        kou = kou * yuko
        Dim xc As Double = Int(kou)
        If kou - Int(kou) > 0.5 Then
            xc = Int(kou) + 1
        End If
        kou = xc / yuko
        kous = kous * yuko
        Dim xc8 As Double = Int(kous)
        If kous - Int(kous) > 0.5 Then
            xc8 = Int(kous) + 1
        End If
        kous = xc8 / yuko
        Dim z1() As Double
        ReDim z1(45)
        ' Entry 29 is read into hb but not displayed here; only entries 30 and 31 reach the text
        ' boxes.
        z1 = 設計各種.Instance.変数範囲()
        Dim hb As Double = z1(29)
        Dim k2h As Double = z1(30)
        Dim k2s As Double = z1(31)
        k2h = k2h * yuko
        Dim cx5 As Double = Int(k2h)
        If k2h - Int(k2h) > 0.5 Then
            cx5 = cx5 + 1
        End If
        k2h = cx5 / yuko
        設計各種.Instance.TextBox4.Text = k2h
        k2s = k2s * yuko
        Dim c5 As Double = Int(k2s)
        If k2s - Int(k2s) > 0.5 Then
            c5 = c5 + 1
        End If
        k2s = c5 / yuko
        設計各種.Instance.TextBox1.Text = k2s
        Dim z11() As Double
        ReDim z11(45)
        ' Same rounding as above, applied to the second range array.
        z11 = 設計各種.Instance.CalculateVariableRange()
        Dim hba As Double = z11(29)
        Dim k2ha As Double = z11(30)
        Dim k2sa As Double = z11(31)
        k2ha = k2ha * yuko
        Dim cx As Double = Int(k2ha)
        If k2ha - Int(k2ha) > 0.5 Then
            cx = cx + 1
        End If
        k2ha = cx / yuko
        設計各種.Instance.TextBox2.Text = k2ha
        k2sa = k2sa * yuko
        Dim c4 As Double = Int(k2sa)
        If k2sa - Int(k2sa) > 0.5 Then
            c4 = c4 + 1
        End If
        k2sa = c4 / yuko
        設計各種.Instance.TextBox5.Text = k2sa
    End Sub
End Class
