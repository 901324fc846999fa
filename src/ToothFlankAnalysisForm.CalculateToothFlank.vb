' Computes one point of a tooth-flank profile from a parameter array and writes it back into that
' array. CalculateToothFlank reads geometry from XHAMEN1, from the singletons 設定歯車設定 and 設計各種, and
' from text boxes and radio buttons on several other forms. It then picks a formula set by the
' axis setting 軸角度 and by further radio buttons. In the axis-1 path it may run nested
' coarse-to-fine angle searches, write their results into text boxes on HomeDetailSettings2Form
' and read them back later, so those text boxes carry state between calls and between the two axis
' cases. The resulting coordinates land in XHAMEN1(25) to XHAMEN1(28), and the same array is
' returned.
Partial Public Class ToothFlankAnalysisForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the caller's own array object, so the caller sees slots 25 to 28 changed even if it
    ''' ignores the return value. Indices up to 54 are read, so a shorter array throws
    ''' IndexOutOfRangeException. Every text box read below is converted implicitly to Double, so
    ''' blank or non-numeric text raises InvalidCastException.
    ''' </summary>
    Public Function CalculateToothFlank(ByVal XHAMEN1() As Double) As Double()
        Dim 解析モード As Double
        Dim hm1, hm5, hm6, hm7, hm8, hm9, hm11 As Double
        Dim hm17, hm18, hm19, hm26, hm27, hm28, hm29 As Double
        Dim hm30, hm31, hm32, hm33, hm34, hm35 As Double
        Dim hm36, hm37, hm38, hm39, hm40, hm41, hm42, hm43 As Double
        Dim Rg0 As Double
        Dim r4In As Double
        Dim Z2 As Double
        Dim Z As Double
        Dim X As Double
        Dim psic As Double
        Dim ROU2ION As Double
        Dim psit As Double
        Dim 補正モード As Double
        Dim range16, range17, range18, range19 As Double
        Dim pi As Double

        Dim 歯車設定初期値 As Double()
        Dim m As Double
        Dim 歯車方向 As Double
        Dim 方向 As Double
        Dim Z2Copy As Double
        Dim バックラッシュ As Double
        Dim a As Double
        Dim Amin0 As Double
        Dim Bmin0 As Double
        Dim Cmin0 As Double

        Dim 変数範囲 As Double()
        Dim range2, range3, range4, range12, range13, range14, range15, range28, range29, range31 As Double
        Dim aD As Double
        Dim ha1 As Double
        Dim B1 As Double
        Dim ピッチ円直径1 As Double
        Dim b0あり As Double
        Dim EDG2 As Double
        Dim hao As Double

        Dim X1On As Double
        Dim hfa2min As Double
        Dim halmax As Double
        Dim hflmax As Double
        Dim hfmin2 As Double
        Dim hfa2 As Double
        Dim halmax2 As Double
        Dim hflmax2 As Double
        Dim 軸角度 As Double
        Dim H2 As Double

        Dim Y As Double
        Dim Z01 As Double
        Dim r1 As Double
        Dim X01 As Double
        Dim r2 As Double
        Dim d1 As Double
        Dim d2 As Double
        Dim ap2 As Double
        Dim r3 As Double
        Dim r4 As Double
        Dim d0 As Double
        Dim r0 As Double
        Dim ap2m As Double
        Dim r3m As Double
        Dim hElip As Double
        Dim χ2 As Double
        Dim Ro1 As Double
        Dim X1 As Double
        Dim X2 As Double
        Dim DPCH1 As Double
        Dim DPCH2 As Double
        Dim r5 As Double
        Dim INTSCT As Double
        Dim r6 As Double
        Dim r7 As Double
        Dim θ1 As Double
        Dim r71 As Double
        Dim r72 As Double
        Dim Bmin As Double
        Dim Cmin As Double
        Dim Amin As Double
        Dim r7a As Double
        Dim r7b As Double
        Dim Bb2 As Double
        Dim Cc As Double
        Dim dθ軸 As Double
        Dim ap3 As Double
        Dim ap4 As Double
        Dim ap1 As Double
        Dim ap3b As Double
        Dim ap4b As Double
        Dim ae As Double
        Dim r0m5 As Double
        Dim r0m4 As Double
        Dim X02 As Double
        Dim X03 As Double
        Dim r3b As Double
        Dim r3d As Double
        Dim ap2ma As Double
        Dim r3a As Double
        Dim r5a, r5b, r5c, r5d, r5e As Double
        Dim r4a, r4b, r4c, r4d, r4e As Double
        Dim std As Double
        Dim std2 As Double
        Dim ap2mSave As Double
        Dim r3Save As Double
        Dim r4Save As Double
        Dim ap2m1 As Double
        Dim r3c As Double
        Dim r4New As Double
        Dim 歯数E As Double
        Dim gear_backlash As Double
        Dim θfaL As Double
        Dim Iny As Double
        Dim ap1w As Double
        Dim ap3w As Double
        Dim ap4w As Double
        ' Each Double local starts at 0 on every call; several values below (ap2mSave, r3Save,
        ' r4Save, r6, r7, ae) keep that 0 when the branch that assigns them does not run.
        Dim iter1, iter2, iter3, iter4, iter5, iter6 As Integer

        ' THETA1 is the flank angle of this point, and it is also the loop variable of every
        ' search below, so each search saves it in θ1 and restores it afterwards.
        Dim Zin As Double = XHAMEN1(2)
        Dim THETA1 As Double = XHAMEN1(3)
        Dim THETAA As Double = XHAMEN1(4)

        解析モード = XHAMEN1(54)
        If 解析モード = 5 Then
            If THETA1 > 1.2368 Then
                THETA1 = THETA1
            End If
            If THETA1 < 1.0145 Then
                THETA1 = THETA1
            End If
        End If

        hm1 = XHAMEN1(1)
        hm5 = XHAMEN1(5)
        hm6 = XHAMEN1(6)
        Rg0 = XHAMEN1(10)
        hm11 = XHAMEN1(11)
        r4In = XHAMEN1(12)
        hm7 = XHAMEN1(7)
        hm8 = XHAMEN1(8)
        hm9 = XHAMEN1(9)
        hm30 = XHAMEN1(30)
        hm31 = XHAMEN1(31)
        hm32 = XHAMEN1(32)
        hm33 = XHAMEN1(33)
        hm34 = XHAMEN1(34)
        hm35 = XHAMEN1(35)
        Z2 = XHAMEN1(22)
        Z = XHAMEN1(23)
        X = XHAMEN1(13)
        psic = XHAMEN1(14)
        ROU2ION = XHAMEN1(16)
        hm17 = XHAMEN1(17)
        hm18 = XHAMEN1(18)
        hm19 = XHAMEN1(19)
        hm36 = XHAMEN1(36)
        hm37 = XHAMEN1(37)
        hm38 = XHAMEN1(38)
        hm39 = XHAMEN1(39)
        hm27 = XHAMEN1(27)
        hm28 = XHAMEN1(28)
        hm29 = XHAMEN1(29)
        hm40 = XHAMEN1(40)
        hm41 = XHAMEN1(41)
        hm42 = XHAMEN1(42)
        hm43 = XHAMEN1(43)
        psit = XHAMEN1(24)
        補正モード = XHAMEN1(45)
        range16 = XHAMEN1(50)
        range17 = XHAMEN1(51)
        range18 = XHAMEN1(52)
        range19 = XHAMEN1(53)
        pi = 3.14159265358979
        hm26 = XHAMEN1(26)

        歯車設定初期値 = New Double(60) {}
        歯車設定初期値 = 設定歯車設定.Instance.歯車設定()

        ' Only indices 1, 11 to 14 and 21 to 25 of the settings array are read; 方向 (index 12) acts
        ' as a sign multiplier below, and indices 13 and 14 replace the Z and Z2 taken from
        ' XHAMEN1.
        m = 歯車設定初期値(1)
        歯車方向 = 歯車設定初期値(11)
        方向 = 歯車設定初期値(12)
        Z = 歯車設定初期値(13)
        Z2 = 歯車設定初期値(14)
        Z2Copy = Z2
        バックラッシュ = 歯車設定初期値(21)
        a = 歯車設定初期値(22)
        Amin0 = 歯車設定初期値(23)
        Bmin0 = 歯車設定初期値(24)
        Cmin0 = 歯車設定初期値(25)

        変数範囲 = New Double(45) {}
        変数範囲 = 設計各種.Instance.CalculateSimpleVariableRange()
        ' aD seeds the third search window of the first block, and EDG2, B1 and the other ranges
        ' are read here from 変数範囲.
        range2 = 変数範囲(2)
        range3 = 変数範囲(3)
        aD = 変数範囲(35)
        ha1 = 変数範囲(36)
        range4 = 変数範囲(4)
        B1 = 変数範囲(5)
        ピッチ円直径1 = 変数範囲(10)
        b0あり = 変数範囲(11)
        EDG2 = 変数範囲(1)
        range28 = 変数範囲(28)
        range12 = 変数範囲(12)
        range13 = 変数範囲(13)
        range14 = 変数範囲(14)
        range15 = 変数範囲(15)
        range16 = 変数範囲(16)
        range17 = 変数範囲(17)
        range18 = 変数範囲(18)
        range19 = 変数範囲(19)
        range29 = 変数範囲(29)
        hao = 変数範囲(30)
        range31 = 変数範囲(31)
        ' The X used in every formula below comes from 変数範囲(32), replacing the value read from
        ' XHAMEN1(13).
        X = 変数範囲(32)

        ' THETAA is entered in degrees and converted to radians, for example 90 becomes 1.5708;
        ' both axis cases set it back to 0 before use, so this value does not reach the output.
        THETAA = HomeDetailSettings2Form.Instance.TextBox62.Text
        THETAA = (THETAA * pi) / 180
        ' X1On is replaced by the second search's angle ap1 before it is used in a formula.
        X1On = HomeDetailSettings2Form.Instance.TextBox34.Text
        hfa2min = HomeDetailSettings2Form.Instance.TextBox39.Text
        halmax = HomeDetailSettings2Form.Instance.TextBox38.Text
        hflmax = HomeDetailSettings2Form.Instance.TextBox40.Text
        hfmin2 = X1On
        hfa2 = hfa2min
        halmax2 = halmax
        hflmax2 = hflmax

        ' RadioButton7 gives 1, RadioButton6 gives 2 and RadioButton8 gives 4. Only cases 1 and 4
        ' are handled below; for 2, or when none is checked and 軸角度 stays 0, ap2, r3, r4 and d0
        ' keep their initial 0 and those zeros are written out.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            軸角度 = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            軸角度 = 2
        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            軸角度 = 4
        End If

        H2 = 設計基本諸元設計.Instance.TextBox10.Text

        Select Case 軸角度

            ' Axis case 1 builds a base point by rotation, then, depending on radio buttons,
            ' replaces it with points derived from the angle searches and the values they stored.
            Case 1

                THETAA = 0
                Y = 0
                Z01 = Zin
                ' With Y fixed at 0, r1 is (Rg0 − X·sin psic)/cos psic minus Z01·sin ROU2ION, and
                ' r2 is Z01·cos ROU2ION plus r4In. For example Rg0 = 20, psic = 0 and ROU2ION = 0
                ' give r1 = 20 and r2 = Zin + r4In.
                r1 = -Y * Math.Cos(ROU2ION) - Z01 * Math.Sin(ROU2ION) + (Rg0 - X * Math.Sin(psic)) / Math.Cos(psic)
                X01 = 0
                r2 = -Y * Math.Sin(ROU2ION) + Z01 * Math.Cos(ROU2ION) + r4In

                ' A psit of 0 falls back to the current THETA1, which makes d1 = X·(psic − THETA1)
                ' because THETAA is 0.
                If psit = 0 Then
                    psit = THETA1
                Else
                    psit = psit
                End If

                d1 = X * (THETAA + psic - psit)
                ' Rotates the point (r1 + d1, X) clockwise by THETA1, so its distance from the
                ' origin does not depend on THETA1: with r1 + d1 = 3 and X = 4 the radius is 5 for
                ' any angle.
                ap2 = (r1 + d1) * Math.Cos(THETA1) + X * Math.Sin(THETA1)
                r3 = -(r1 + d1) * Math.Sin(THETA1) + X * Math.Cos(THETA1)
                r4 = r2
                d0 = r1 + d1
                r0 = d0
                ' Correction mode 5 recomputes the point rotating by psic instead of THETA1, while
                ' d1 uses THETA1, so any psit from XHAMEN1(24) is ignored in this mode.
                If 補正モード = 5 Then
                    r1 = -Y * Math.Cos(ROU2ION) - Z01 * Math.Sin(ROU2ION) + (Rg0 - X * Math.Sin(psic)) / Math.Cos(psic)
                    X01 = 0
                    r2 = -Y * Math.Sin(ROU2ION) + Z01 * Math.Cos(ROU2ION) + r4In
                    d1 = X * (THETAA + psic - THETA1)
                    ap2 = (r1 + d1) * Math.Cos(psic) + X * Math.Sin(psic)
                    r3 = -(r1 + d1) * Math.Sin(psic) + X * Math.Cos(psic)
                    r4 = r2
                    d0 = r1 + d1

                    r0 = d0
                End If
                If 解析モード = 5 Then
                    解析モード = 解析モード
                End If

                ' RadioButton32 and RadioButton27 must both be checked for anything beyond the
                ' base point to be computed in this case.
                If ホーム.Instance.RadioButton32.Checked = True Then

                    If HomeDetailSettings2Form.Instance.RadioButton27.Checked = True Then
                        ' Unlike the base point, this r1 omits the Y and Z01 terms, and r2 below
                        ' omits r4In.
                        r1 = (Rg0 - X * Math.Sin(psic)) / Math.Cos(psic)
                        X01 = 0
                        d1 = X * (THETAA + psic - THETA1)
                        ap2m = (r1 + d1) * Math.Cos(THETA1) + X * Math.Sin(THETA1)
                        r3m = -(r1 + d1) * Math.Sin(THETA1) + X * Math.Cos(THETA1)
                        d0 = r1 + d1
                        r0 = d0
                        Z01 = Zin
                        r2 = Z01 * Math.Cos(ROU2ION)
                        ' hElip is an extra rotation angle proportional to r2: r2·tan ROU2ION / X.
                        ' The next two lines rotate (ap2m, r3m) counter-clockwise by it, so hElip
                        ' = 0 leaves the point unchanged.
                        hElip = r2 * Math.Tan(ROU2ION) / X
                        ap2 = ap2m * Math.Cos(hElip) - r3m * Math.Sin(hElip)
                        r3 = ap2m * Math.Sin(hElip) + r3m * Math.Cos(hElip)
                        r4 = r2

                        If Math.Abs(THETA1 - ha1) < 0.001 Then

                            r1 = -Y * Math.Cos(ROU2ION) - Z01 * Math.Sin(ROU2ION) + (Rg0 - X * Math.Sin(psic)) / Math.Cos(psic)

                        End If
                        If 解析モード = 5 Then
                            解析モード = 解析モード
                        End If

                        r4 = r2

                        χ2 = HomeDetailSettings2Form.Instance.TextBox22.Text
                        χ2 = (pi * χ2) / 180
                        ' χ2 is entered in degrees (30 becomes 0.5236 rad) and is negated when 方向
                        ' is −1; it sets the direction of the straight segment used in the second
                        ' block.
                        If 方向 = -1 Then
                            χ2 = -χ2
                        End If
                        ' Ro1 is the arc radius of the first block and a divisor below; a 0 gives
                        ' infinite or NaN angles rather than an exception, because Double division
                        ' does not throw.
                        Ro1 = HomeDetailSettings2Form.Instance.TextBox17.Text

                        ' A zero ROU2ION becomes 0.00001, so later hElip values in this case are
                        ' tiny but not exactly zero; the change lasts for the rest of the call.
                        If ROU2ION = 0 Then
                            ROU2ION = 0.00001
                        End If

                        X1 = 設計基本諸元設計.Instance.TextBox8.Text
                        X2 = 設計基本諸元設計.Instance.TextBox15.Text
                        DPCH1 = 設計基本諸元設計.Instance.TextBox13.Text

                        ' DPCH2 becomes the outer radius r5. With RadioButton41 it is Rg0 + X1;
                        ' otherwise X1 times (X2 + DPCH1) is added too, e.g. Rg0 = 20, X1 = 2, X2
                        ' = 0.5, DPCH1 = 0.1 gives 20 + 2 + 0.6·2 = 23.2.
                        If 設定表示設定.Instance.RadioButton41.Checked = True Then
                            DPCH2 = Rg0 + X1
                        Else
                            DPCH2 = Rg0 + X1 + (X2 + DPCH1) * X1
                        End If

                        r5 = DPCH2
                        INTSCT = HomeDetailSettings2Form.Instance.TextBox23.Text
                        ' r6 lies INTSCT·X1 inside r5: with DPCH2 = 23.2, INTSCT = 1.25 and X1 = 2
                        ' it is 20.7. RadioButton34 makes it equal to r5.
                        r6 = DPCH2 - INTSCT * X1
                        If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then
                            r6 = DPCH2
                        End If
                        ' The first block is entered only when the current point already lies at
                        ' or beyond r6.
                        r7 = Math.Sqrt(ap2 ^ 2 + r3 ^ 2)
                        If r7 >= r6 Then

                            ' The searches run only when RadioButton37 is also checked; otherwise
                            ' the block reuses the angles and points stored in the text boxes by
                            ' an earlier run.
                            If (HomeDetailSettings2Form.Instance.RadioButton26.Checked = True) Or (HomeDetailSettings2Form.Instance.RadioButton38.Checked = True) Then
                                If (ホーム.Instance.RadioButton32.Checked = True) And (HomeDetailSettings2Form.Instance.RadioButton37.Checked = True) Then

                                    θ1 = THETA1
                                    ' r71 holds the smallest radius error so far and starts at
                                    ' Rg0, so a sample is accepted only if its error is below Rg0;
                                    ' if none is, Bb2, dθ軸, ap3 and ap4 keep their earlier values.
                                    r71 = Rg0
                                    ' Six coarse-to-fine passes. The first samples THETA1 from 0
                                    ' to π/2 in 20 steps of about 0.0785. Each later pass samples
                                    ' one old step either side of the best angle Bb2 with a step
                                    ' ten times smaller, so the sixth pass steps by about 7.85e−7
                                    ' rad.
                                    For iter1 = 1 To 6

                                        If iter1 = 1 Then
                                            Bmin = 0
                                            Cmin = pi / 2
                                            Amin = (Cmin - Bmin) / 20
                                        Else
                                            ' Bmin and Cmin use the previous pass's Amin before it
                                            ' is shrunk; Amin is then (2·old Amin)/20, a tenth of
                                            ' the old step.
                                            Bmin = Bb2 - Amin
                                            Cmin = Bb2 + Amin

                                            Amin = (Cmin - Bmin) / 20
                                        End If
                                        For THETA1 = Bmin To Cmin Step Amin

                                            THETAA = 0
                                            ' Inside the searches r1 is Rg0·cos psic and THETAA is
                                            ' 0, a simpler base than the r1 of the current point.
                                            r1 = Rg0 * Math.Cos(psic)
                                            d1 = X * (THETAA + psic - THETA1)
                                            d0 = r1 + d1

                                            ap2 = d0 * Math.Cos(THETA1) + X * Math.Sin(THETA1)
                                            r3 = -d0 * Math.Sin(THETA1) + X * Math.Cos(THETA1)
                                            ' The error is the gap between the rotated point's
                                            ' radius and r6, so the search finds the angle where
                                            ' the flank crosses r6.
                                            r7a = Math.Abs(Math.Sqrt(ap2 ^ 2 + r3 ^ 2) - r6)
                                            If r7a < r71 Then
                                                r71 = r7a
                                                Bb2 = THETA1
                                                dθ軸 = THETA1
                                                ap3 = ap2
                                                ap4 = r3
                                            End If

                                        Next

                                    Next
                                    ' The angle and first coordinate are stored as absolute values
                                    ' and the second coordinate keeps its sign; the readback below
                                    ' applies 方向 to the angle and to the second coordinate.
                                    dθ軸 = Math.Abs(dθ軸)
                                    ap3 = Math.Abs(ap3)
                                    ' These text boxes are where the search results persist; later
                                    ' code in this and later calls reads them back.
                                    HomeDetailSettings2Form.Instance.TextBox132.Text = dθ軸
                                    HomeDetailSettings2Form.Instance.TextBox124.Text = ap3
                                    HomeDetailSettings2Form.Instance.TextBox126.Text = ap4
                                    ' Restores THETA1, which the For loop above used as its
                                    ' counter.
                                    THETA1 = θ1

                                    θ1 = THETA1
                                    r72 = Rg0
                                    ' Same six-pass search, now for the angle where the flank
                                    ' reaches the outer radius r5; Cc carries the best angle
                                    ' between passes, so this search does not depend on Bb2.
                                    For iter2 = 1 To 6

                                        If iter2 = 1 Then
                                            Bmin = 0
                                            Cmin = pi / 2
                                            Amin = (Cmin - Bmin) / 20

                                        Else

                                            Bmin = Cc - Amin
                                            Cmin = Cc + Amin

                                            Amin = (Cmin - Bmin) / 20

                                        End If

                                        For THETA1 = Bmin To Cmin Step Amin

                                            THETAA = 0
                                            r1 = Rg0 * Math.Cos(psic)
                                            d1 = X * (THETAA + psic - THETA1)
                                            d0 = r1 + d1

                                            ap2 = d0 * Math.Cos(THETA1) + X * Math.Sin(THETA1)
                                            r3 = -d0 * Math.Sin(THETA1) + X * Math.Cos(THETA1)
                                            r7b = Math.Abs(Math.Sqrt(ap2 ^ 2 + r3 ^ 2) - r5)
                                            If r7b < r72 Then

                                                r72 = r7b
                                                Cc = THETA1
                                                ap1 = THETA1
                                                ap3b = ap2
                                                ap4b = r3
                                            End If
                                        Next

                                    Next
                                    ap1 = Math.Abs(ap1)
                                    ap3b = Math.Abs(ap3b)
                                    HomeDetailSettings2Form.Instance.TextBox130.Text = ap1
                                    HomeDetailSettings2Form.Instance.TextBox136.Text = ap3b
                                    HomeDetailSettings2Form.Instance.TextBox134.Text = ap4b
                                    THETA1 = θ1

                                    θ1 = THETA1
                                    ' r72 is reset to Rg0 so the third search does not inherit the
                                    ' second search's smallest error.
                                    r72 = Rg0
                                    For iter3 = 1 To 6

                                        If iter3 = 1 Then

                                            ' The third search starts at aD ± 0.2 rad. When 方向 is
                                            ' −1 the window is reversed and Amin is negative, so
                                            ' the For loop counts downward; later passes then have
                                            ' Bmin = ae − Amin above Cmin and keep counting down.
                                            Bmin = aD - 方向 * 0.2
                                            Cmin = aD + 方向 * 0.2
                                            Amin = (Cmin - Bmin) / 20

                                        Else
                                            Bmin = ae - Amin
                                            Cmin = ae + Amin

                                            Amin = (Cmin - Bmin) / 20
                                        End If

                                        For THETA1 = Bmin To Cmin Step Amin

                                            THETAA = 0
                                            r1 = Rg0 * Math.Cos(psic)
                                            d1 = X * (THETAA + psic - THETA1)
                                            d0 = r1 + d1
                                            ' r0m5 is the length |d0·(dθ軸 − THETA1)| and r0m4
                                            ' turns it into an angle on a circle of radius Ro1.
                                            ' (X02, r3b) is the point at that angle on a circle
                                            ' through the origin, so r0m4 = 0 gives (0, 0).
                                            r0m5 = Math.Abs(d0 * (dθ軸 - THETA1))
                                            r0m4 = r0m5 / Ro1
                                            X02 = Ro1 * Math.Cos(r0m4) - Ro1
                                            r3b = Ro1 * Math.Sin(r0m4)
                                            ' The condition reduces to |r0m4| > |dθ軸|, so
                                            ' candidates whose arc angle exceeds the crossing
                                            ' angle are skipped and can never become the best.
                                            If pi / 2 - Math.Abs(dθ軸) + Math.Abs(r0m4) > pi / 2 Then
                                                Continue For
                                            End If

                                            ' The arc point is rotated by dθ軸 and moved to the r6
                                            ' crossing (ap3, ap4); hElip is 0, so the next
                                            ' rotation leaves it unchanged.
                                            ap2m = X02 * Math.Cos(dθ軸) + r3b * Math.Sin(dθ軸) + ap3
                                            r3m = -X02 * Math.Sin(dθ軸) + r3b * Math.Cos(dθ軸) + ap4
                                            hElip = 0

                                            ap2 = ap2m * Math.Cos(hElip) - r3m * Math.Sin(hElip)
                                            r3 = ap2m * Math.Sin(hElip) + r3m * Math.Cos(hElip)

                                            ' The best THETA1 of this search, ae, is where the arc
                                            ' reaches r5.
                                            r7b = Math.Abs(Math.Sqrt(ap2 ^ 2 + r3 ^ 2) - r5)
                                            If r7b < r72 Then
                                                r72 = r7b
                                                ae = THETA1
                                                ap2ma = ap2
                                                r3a = r3
                                            End If
                                        Next
                                    Next
                                    ae = Math.Abs(ae)
                                    ap2ma = Math.Abs(ap2ma)
                                    HomeDetailSettings2Form.Instance.TextBox128.Text = ae
                                    HomeDetailSettings2Form.Instance.TextBox138.Text = ap2ma
                                    HomeDetailSettings2Form.Instance.TextBox140.Text = r3a
                                    THETA1 = θ1

                                    ' X1On takes the r5 crossing angle found by the second search.
                                    X1On = ap1

                                    ' std is the ratio of the arc angles at ae and at X1On; both
                                    ' are divided by Ro1, so it equals r4b/r5b. Scaling by it
                                    ' makes the arc angle at THETA1 = X1On match, in magnitude,
                                    ' the unscaled angle at ae, where the arc reached r5. If X1On
                                    ' equals dθ軸, r5c is 0 and std is infinite or NaN.
                                    r5a = r1 + X * (psic - X1On)
                                    r5b = Math.Abs(r5a * (dθ軸 - X1On))
                                    r5c = r5b / Ro1
                                    r4a = r1 + X * (psic - ae)
                                    r4b = Math.Abs(r4a * (dθ軸 - ae))
                                    r4c = r4b / Ro1

                                    std = r4c / r5c
                                    HomeDetailSettings2Form.Instance.TextBox91.Text = std 'กำหนดค่า text 150214

                                End If

                                ' Runs whether or not the searches ran: the crossing angle and
                                ' point come back from the text boxes with 方向 applied, so an empty
                                ' box here raises InvalidCastException.
                                dθ軸 = 方向 * HomeDetailSettings2Form.Instance.TextBox132.Text
                                ap3 = HomeDetailSettings2Form.Instance.TextBox124.Text
                                ap4 = 方向 * HomeDetailSettings2Form.Instance.TextBox126.Text

                                If 設定歯車設定.Instance.RadioButton55.Checked = True Then

                                End If

                                ' The current point is the arc point for the actual THETA1, with
                                ' its arc angle scaled by std and the result rotated by hElip
                                ' taken from r4, which still equals r2 here.
                                std = HomeDetailSettings2Form.Instance.TextBox91.Text
                                THETAA = 0
                                r1 = Rg0 * Math.Cos(psic)
                                d1 = X * (psic - THETA1)
                                d0 = r1 + d1
                                r0m5 = d0 * (dθ軸 - THETA1)
                                r0m4 = r0m5 / Ro1
                                r0m4 = r0m4 * std
                                X02 = Ro1 * Math.Cos(r0m4) - Ro1
                                r3b = Ro1 * Math.Sin(r0m4)
                                ap2m = X02 * Math.Cos(dθ軸) + r3b * Math.Sin(dθ軸) + ap3
                                r3m = -X02 * Math.Sin(dθ軸) + r3b * Math.Cos(dθ軸) + ap4
                                hElip = r4 * Math.Tan(ROU2ION) / X
                                ap2 = ap2m * Math.Cos(hElip) - r3m * Math.Sin(hElip)
                                r3 = ap2m * Math.Sin(hElip) + r3m * Math.Cos(hElip)

                                ' Points more than 0.002 beyond r5 are replaced by zeros,
                                ' including r4.
                                If Math.Sqrt(ap2 ^ 2 + r3 ^ 2) > r5 + 0.002 Then

                                    ap2 = 0
                                    r3 = 0
                                    r4 = 0
                                End If

                                ' Saved for the RadioButton38 fallback in the second block; when
                                ' this block did not run they stay 0.
                                ap2mSave = ap2
                                r3Save = r3
                                r4Save = r4

                            End If

                        End If

                        ' r4 is reset to r2 because the first block may have zeroed it; the setup
                        ' repeats, but INTSCT comes from TextBox41 instead of TextBox23.
                        r4 = r2

                        χ2 = HomeDetailSettings2Form.Instance.TextBox22.Text
                        χ2 = (pi * χ2) / 180
                        If 方向 = -1 Then
                            χ2 = -χ2
                        End If
                        Ro1 = HomeDetailSettings2Form.Instance.TextBox17.Text

                        If ROU2ION = 0 Then
                            ROU2ION = 0.00001

                        End If

                        X1 = 設計基本諸元設計.Instance.TextBox8.Text
                        X2 = 設計基本諸元設計.Instance.TextBox15.Text
                        DPCH1 = 設計基本諸元設計.Instance.TextBox13.Text
                        If 設定表示設定.Instance.RadioButton41.Checked = True Then
                            DPCH2 = Rg0 + X1
                        Else
                            DPCH2 = Rg0 + X1 + (X2 + DPCH1) * X1
                        End If

                        r5 = DPCH2
                        INTSCT = HomeDetailSettings2Form.Instance.TextBox41.Text
                        r6 = DPCH2 - INTSCT * X1
                        If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then
                            r6 = DPCH2
                        End If
                        ' r7 uses the current point, which the first block may have replaced or
                        ' zeroed; a zeroed point gives r7 = 0, so this block then runs only if r6
                        ' is not positive.
                        r7 = Math.Sqrt(ap2 ^ 2 + r3 ^ 2)
                        If r7 >= r6 Then

                            ' Second block, taken for RadioButton23 or RadioButton38; its first
                            ' two searches repeat the first block's but store to another set of
                            ' text boxes.
                            If (HomeDetailSettings2Form.Instance.RadioButton23.Checked = True) Or (HomeDetailSettings2Form.Instance.RadioButton38.Checked = True) Then
                                If (ホーム.Instance.RadioButton32.Checked = True) And (HomeDetailSettings2Form.Instance.RadioButton37.Checked = True) Then

                                    θ1 = THETA1
                                    r71 = Rg0
                                    ' Same six-pass r6 search as in the first block; the results
                                    ' go to TextBox122, TextBox150 and TextBox148.
                                    For iter4 = 1 To 6

                                        If iter4 = 1 Then
                                            Bmin = 0
                                            Cmin = pi / 2
                                            Amin = (Cmin - Bmin) / 20
                                        Else
                                            Bmin = Bb2 - Amin
                                            Cmin = Bb2 + Amin

                                            Amin = (Cmin - Bmin) / 20
                                        End If
                                        For THETA1 = Bmin To Cmin Step Amin

                                            THETAA = 0
                                            r1 = Rg0 * Math.Cos(psic)
                                            d1 = X * (THETAA + psic - THETA1)
                                            d0 = r1 + d1

                                            ap2 = d0 * Math.Cos(THETA1) + X * Math.Sin(THETA1)
                                            r3 = -d0 * Math.Sin(THETA1) + X * Math.Cos(THETA1)
                                            r7a = Math.Abs(Math.Sqrt(ap2 ^ 2 + r3 ^ 2) - r6)
                                            If r7a < r71 Then
                                                r71 = r7a
                                                Bb2 = THETA1
                                                dθ軸 = THETA1
                                                ap3 = ap2
                                                ap4 = r3
                                            End If

                                        Next

                                    Next
                                    dθ軸 = Math.Abs(dθ軸)
                                    ap3 = Math.Abs(ap3)
                                    HomeDetailSettings2Form.Instance.TextBox122.Text = dθ軸
                                    HomeDetailSettings2Form.Instance.TextBox150.Text = ap3
                                    HomeDetailSettings2Form.Instance.TextBox148.Text = ap4
                                    THETA1 = θ1

                                    θ1 = THETA1
                                    r72 = Rg0
                                    For iter5 = 1 To 6

                                        If iter5 = 1 Then
                                            Bmin = 0
                                            Cmin = pi / 2
                                            Amin = (Cmin - Bmin) / 20

                                        Else

                                            Bmin = Cc - Amin
                                            Cmin = Cc + Amin

                                            Amin = (Cmin - Bmin) / 20

                                        End If

                                        For THETA1 = Bmin To Cmin Step Amin

                                            THETAA = 0
                                            r1 = Rg0 * Math.Cos(psic)
                                            d1 = X * (THETAA + psic - THETA1)
                                            d0 = r1 + d1

                                            ap2 = d0 * Math.Cos(THETA1) + X * Math.Sin(THETA1)
                                            r3 = -d0 * Math.Sin(THETA1) + X * Math.Cos(THETA1)
                                            r7b = Math.Abs(Math.Sqrt(ap2 ^ 2 + r3 ^ 2) - r5)
                                            If r7b < r72 Then

                                                r72 = r7b
                                                Cc = THETA1
                                                ap1 = THETA1
                                                ap3b = ap2
                                                ap4b = r3
                                            End If
                                        Next

                                    Next
                                    ap1 = Math.Abs(ap1)
                                    ap3b = Math.Abs(ap3b)
                                    HomeDetailSettings2Form.Instance.TextBox120.Text = ap1
                                    HomeDetailSettings2Form.Instance.TextBox154.Text = ap3b
                                    HomeDetailSettings2Form.Instance.TextBox152.Text = ap4b
                                    THETA1 = θ1

                                    θ1 = THETA1
                                    r72 = Rg0
                                    ' This third search starts from the full 0 to π/2 window
                                    ' rather than around aD.
                                    For iter6 = 1 To 6

                                        If iter6 = 1 Then
                                            Bmin = 0
                                            Cmin = pi / 2
                                            Amin = (Cmin - Bmin) / 20

                                        Else
                                            Bmin = ae - Amin
                                            Cmin = ae + Amin

                                            Amin = (Cmin - Bmin) / 20
                                        End If

                                        For THETA1 = Bmin To Cmin Step Amin

                                            THETAA = 0
                                            r1 = Rg0 * Math.Cos(psic)
                                            d1 = X * (THETAA + psic - THETA1)
                                            d0 = r1 + d1

                                            ' Instead of an arc, the candidate moves a signed
                                            ' distance r0m5 = d0·(dθ軸 − THETA1) along a straight
                                            ' line at angle dθ軸 − χ2 from (ap3, ap4); X03 is 0, so
                                            ' only the r3d terms remain.
                                            r0m5 = d0 * (dθ軸 - THETA1)
                                            X03 = 0
                                            r3d = r0m5

                                            ap2m = X03 * Math.Cos(dθ軸 - χ2) + r3d * Math.Sin(dθ軸 - χ2) + ap3
                                            r3m = -X03 * Math.Sin(dθ軸 - χ2) + r3d * Math.Cos(dθ軸 - χ2) + ap4

                                            ap2 = ap2m
                                            r3 = r3m

                                            ' The best THETA1 becomes ae and replaces any ae the
                                            ' first block found in this call; if pass 1 accepts no
                                            ' sample, later passes centre on that earlier ae.
                                            r7b = Math.Abs(Math.Sqrt(ap2 ^ 2 + r3 ^ 2) - r5)

                                            If r7b < r72 Then
                                                r72 = r7b
                                                ae = THETA1
                                                ap2ma = ap2
                                                r3a = r3
                                            End If
                                        Next
                                    Next
                                    ae = Math.Abs(ae)
                                    ap2ma = Math.Abs(ap2ma)
                                    HomeDetailSettings2Form.Instance.TextBox111.Text = ae
                                    HomeDetailSettings2Form.Instance.TextBox156.Text = ap2ma
                                    HomeDetailSettings2Form.Instance.TextBox158.Text = r3a
                                    THETA1 = θ1

                                    X1On = ap1
                                    ' std2 is the ratio of the line lengths at ae and at X1On, so
                                    ' scaling by it makes the line reach r5 at X1On in magnitude;
                                    ' Ro1 plays no part here.
                                    r5d = r1 + X * (psic - X1On)
                                    r5e = Math.Abs(r5d * (dθ軸 - X1On))
                                    r4d = r1 + X * (psic - ae)
                                    r4e = Math.Abs(r4d * (dθ軸 - ae))
                                    std2 = r4e / r5e
                                    HomeDetailSettings2Form.Instance.TextBox92.Text = std2

                                End If

                                ' Reads back the crossing stored in TextBox122, TextBox150 and
                                ' TextBox148, again with 方向 applied to the angle and the second
                                ' coordinate.
                                dθ軸 = 方向 * HomeDetailSettings2Form.Instance.TextBox122.Text
                                ap3 = HomeDetailSettings2Form.Instance.TextBox150.Text
                                ap4 = 方向 * HomeDetailSettings2Form.Instance.TextBox148.Text

                                If 設定歯車設定.Instance.RadioButton55.Checked = True Then

                                End If

                                std2 = HomeDetailSettings2Form.Instance.TextBox92.Text
                                THETAA = 0
                                r1 = Rg0 * Math.Cos(psic)
                                d1 = X * (psic - THETA1)
                                d0 = r1 + d1
                                r0m5 = d0 * (dθ軸 - THETA1)
                                ' The line length for the actual THETA1 is scaled by std2, and the
                                ' endpoint is rotated by hElip into (ap2m1, r3c).
                                r0m5 = r0m5 * std2
                                X03 = 0
                                r3d = r0m5

                                ap2m = X03 * Math.Cos(dθ軸 - χ2) + r3d * Math.Sin(dθ軸 - χ2) + ap3
                                r3m = -X03 * Math.Sin(dθ軸 - χ2) + r3d * Math.Cos(dθ軸 - χ2) + ap4
                                hElip = r4 * Math.Tan(ROU2ION) / X
                                ap2m1 = ap2m * Math.Cos(hElip) - r3m * Math.Sin(hElip)
                                r3c = ap2m * Math.Sin(hElip) + r3m * Math.Cos(hElip)

                                r4New = r4

                                ' RadioButton23 always takes the line point. RadioButton38 takes
                                ' it only if it lies at or beyond a radius set from TextBox43, and
                                ' otherwise the arc point saved by the first block; when both are
                                ' checked, the RadioButton38 rule decides.
                                If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then

                                    ap2 = ap2m1
                                    r3 = r3c
                                    r4 = r4New
                                End If

                                If HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then
                                    INTSCT = HomeDetailSettings2Form.Instance.TextBox43.Text
                                    r6 = DPCH2 - INTSCT * X1
                                    If Math.Sqrt(ap2m1 ^ 2 + r3c ^ 2) >= r6 Then
                                        ap2 = ap2m1
                                        r3 = r3c
                                        r4 = r4New
                                    Else
                                        ap2 = ap2mSave
                                        r3 = r3Save
                                        r4 = r4Save

                                    End If
                                End If

                                ' Same 0.002 tolerance check against r5 as in the first block.
                                If Math.Sqrt(ap2 ^ 2 + r3 ^ 2) > r5 + 0.002 Then

                                    ap2 = 0
                                    r3 = 0
                                    r4 = 0
                                End If

                            End If

                        End If

                        ' Modes 5 and 6 replace the point with one on a circle. The stored r5
                        ' crossing (ae, ap2ma, r3a) is read back, with the TextBox111 set winning
                        ' over the TextBox128 set when both radio tests hold, and RadioButton55
                        ' flips the signs of ae and r3a.
                        If (解析モード = 5 Or 解析モード = 6) Then

                            If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then

                                ae = 方向 * HomeDetailSettings2Form.Instance.TextBox128.Text
                                ap2ma = HomeDetailSettings2Form.Instance.TextBox138.Text

                                r3a = 方向 * HomeDetailSettings2Form.Instance.TextBox140.Text

                                If (設定歯車設定.Instance.RadioButton55.Checked = True) Then

                                    ae = -ae
                                    r3a = -r3a

                                End If
                            End If

                            If (HomeDetailSettings2Form.Instance.RadioButton23.Checked = True) Or (HomeDetailSettings2Form.Instance.RadioButton38.Checked = True) Then
                                ae = 方向 * HomeDetailSettings2Form.Instance.TextBox111.Text
                                ap2ma = HomeDetailSettings2Form.Instance.TextBox156.Text

                                r3a = 方向 * HomeDetailSettings2Form.Instance.TextBox158.Text

                                If (設定歯車設定.Instance.RadioButton55.Checked = True) Then

                                    ae = -ae
                                    r3a = -r3a

                                End If
                            End If

                            歯数E = 設計基本諸元設計.Instance.TextBox19.Text
                            gear_backlash = 設計基本諸元設計.Instance.TextBox3.Text

                            ' r4 becomes Zin·cos ROU2ION without r4In and sets hElip. The point is
                            ' placed at radius √(ap2ma² + r3a²) and angle THETA1 + hElip, so r5 =
                            ' 5 with a total angle of 0 gives ap2 = 5 and r3 = 0.
                            r4 = Zin * Math.Cos(ROU2ION)
                            hElip = r4 * Math.Tan(ROU2ION) / X
                            θfaL = Math.Atan(r3a / ap2ma)
                            r5 = Math.Sqrt(ap2ma ^ 2 + r3a ^ 2)

                            Iny = 2 * pi / Math.Abs(歯数E) / 4

                            ap2 = r5 * Math.Cos(THETA1 + hElip)
                            r3 = r5 * Math.Sin(THETA1 + hElip)
                        End If

                    End If

                End If

            ' Axis case 4: with ROU2ION = 0 the base point matches case 1; otherwise the angle
            ' term shifts r4 through d2 instead of changing the radial offset.
            Case 4

                If ROU2ION = 0 Then

                    THETAA = 0
                    Y = 0
                    Z01 = Zin
                    r1 = -Y * Math.Cos(ROU2ION) - Z01 * Math.Sin(ROU2ION) + (Rg0 - X * Math.Sin(psic)) / Math.Cos(psic)
                    X01 = 0
                    r2 = -Y * Math.Sin(ROU2ION) + Z01 * Math.Cos(ROU2ION) + r4In

                    If psit = 0 Then
                        psit = THETA1
                    Else
                        psit = psit
                    End If

                    d1 = X * (THETAA + psic - psit)
                    ap2 = (r1 + d1) * Math.Cos(THETA1) + X * Math.Sin(THETA1)
                    r3 = -(r1 + d1) * Math.Sin(THETA1) + X * Math.Cos(THETA1)
                    r4 = r2
                    d0 = r1 + d1
                    r0 = d0
                Else

                    THETAA = 0
                    Y = 0
                    Z01 = Zin
                    r1 = -Y * Math.Cos(ROU2ION) - Z01 * Math.Sin(ROU2ION) + (Rg0 - X * Math.Sin(psic)) / Math.Cos(psic)
                    X01 = 0
                    r2 = -Y * Math.Sin(ROU2ION) + Z01 * Math.Cos(ROU2ION) + r4In
                    ' d2 = X·(psic − THETA1)/tan ROU2ION, e.g. X = 4, psic − THETA1 = 0.1 and tan
                    ' ROU2ION = 0.2 give d2 = 2 added to r4. The rotated point uses r1 alone, so
                    ' its radius is √(r1² + X²) for every THETA1. ROU2ION = 0 goes to the other
                    ' branch, so the divisor is never tan 0.
                    d2 = X * (THETAA + psic - THETA1) / Math.Tan(ROU2ION)
                    ap2 = r1 * Math.Cos(THETA1) + X * Math.Sin(THETA1)
                    r3 = -r1 * Math.Sin(THETA1) + X * Math.Cos(THETA1)
                    r4 = r2 + d2
                    If 解析モード = 3 Then
                        r5 = Math.Sqrt(ap2 ^ 2 + r3 ^ 2)
                    End If
                    If 解析モード = 4 Then
                        解析モード = 解析モード

                    End If

                    ' d0 is r1 alone here, so XHAMEN1(28) carries no angle term in this branch.
                    d0 = r1
                    r0 = d0
                End If

                ' Mode 3 with these radio buttons reuses the r5 crossing that case 1 stored in
                ' TextBox128, TextBox138 and TextBox140, so case 1 must have run in an earlier
                ' call; the point is rotated by hElip.
                If (ホーム.Instance.RadioButton32.Checked = True) AndAlso (HomeDetailSettings2Form.Instance.RadioButton27.Checked = True) AndAlso ((HomeDetailSettings2Form.Instance.RadioButton26.Checked = True) Or (HomeDetailSettings2Form.Instance.RadioButton38.Checked = True)) AndAlso 解析モード = 3 Then

                    If 解析モード = 3 Then
                        r5 = Math.Sqrt(ap2ma ^ 2 + r3a ^ 2)
                    End If

                    ae = 方向 * HomeDetailSettings2Form.Instance.TextBox128.Text
                    ap2ma = HomeDetailSettings2Form.Instance.TextBox138.Text
                    r3a = 方向 * HomeDetailSettings2Form.Instance.TextBox140.Text

                    If (設定歯車設定.Instance.RadioButton55.Checked = True) Then

                    End If

                    ' r4 here is Zin itself, without the cos ROU2ION factor used in case 1, and
                    ' hElip follows from it.
                    r4 = Zin
                    hElip = r4 * Math.Tan(ROU2ION) / X
                    ap2 = ap2ma * Math.Cos(hElip) - r3a * Math.Sin(hElip)
                    r3 = ap2ma * Math.Sin(hElip) + r3a * Math.Cos(hElip)

                End If

                ' In this case r7 and r6 are never assigned, so both are 0 and that test holds.
                ' This block reads the second block's stored line crossing from TextBox111,
                ' TextBox156 and TextBox158, and when both blocks apply it sets the final point.
                If ((ホーム.Instance.RadioButton32.Checked = True) And (r7 >= r6)) AndAlso (HomeDetailSettings2Form.Instance.RadioButton27.Checked = True) AndAlso ((HomeDetailSettings2Form.Instance.RadioButton23.Checked = True) Or (HomeDetailSettings2Form.Instance.RadioButton38.Checked = True)) AndAlso 解析モード = 3 Then

                    ap1w = 方向 * HomeDetailSettings2Form.Instance.TextBox111.Text
                    ap3w = HomeDetailSettings2Form.Instance.TextBox156.Text
                    ap4w = 方向 * HomeDetailSettings2Form.Instance.TextBox158.Text

                    If (設定歯車設定.Instance.RadioButton55.Checked = True) Then

                    End If

                    r4 = Zin
                    hElip = r4 * Math.Tan(ROU2ION) / X
                    ap2 = ap3w * Math.Cos(hElip) - ap4w * Math.Sin(hElip)
                    r3 = ap3w * Math.Sin(hElip) + ap4w * Math.Cos(hElip)

                End If

        End Select
        If 解析モード = 5 Then
            r5 = Math.Sqrt(ap2 ^ 2 + r3 ^ 2)
            If THETA1 > 1.2368 Then
                r5 = r5
            End If
            If THETA1 < 1.0145 Then
                r5 = r5
            End If
        End If

        ' Only these four slots change: ap2 and r3 are the point's two rotated coordinates, r4 the
        ' third value and d0 the base offset.
        XHAMEN1(25) = ap2
        XHAMEN1(26) = r3
        XHAMEN1(27) = r4
        XHAMEN1(28) = d0
        Return XHAMEN1

    End Function

End Class
