' Fills this form's output text boxes with gear design values through three routines, each
' runnable by itself. CalculateDesignValues takes value arrays from this form's range and
' tooth-surface routines and from 設計諸元設計.諸元設計, rounds each figure, and copies it to one or more
' boxes. またぎ歯厚 and オーバーピン寸法 read their inputs as text from the 設計基本諸元設計 form, and one from
' HomeDetailSettingsForm. The first computes a thickness spanning several pitches and the second
' an over-pin figure found by iterative search. Every routine parses text with CDbl, so a blank or
' non-numeric input box raises an exception and stops it part way.
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    '****************************************************************
    '　各種設計３
    Public Sub CalculateDesignValues()
        ' Several of these are reused for values from different sources: zFa, β0, Pcb20, dmd0,
        ' kmin and the arrays are overwritten in later sections. A variable's meaning therefore
        ' depends on the section that reads it.
        Dim β0, Pcb20, Pit, Pcb2, Pb, Dm0, dmd0, P, βv0, Pibst As Double
        Dim Pstb0, Pstb20, Rstb0, Rstb20, αst0, αbst0, Pst, Dmst, roBst, roaks As Double
        Dim α, αatan, Rst, Rstmax, Rtst, Rtstrei, hss As Double
        Dim z1, kmax, kmin, kmin1, ks As Double
        Dim zFa, m0, Ra, Zkon, Ridoumax As Double
        Dim zkb, mcb, αbt, αb, kukan As Double
        Dim β0B, zkbB, dmd0B, mcbB, αbtB, αbB, Pcb20b, kukanB As Double
        Dim Rpkb0, Rpk, αt, Rpkb, between, Rpaz As Double
        Dim kmaxB, kminB, kminB1 As Double
        Dim Pi As Double = 3.14159265358979
        Dim x As Double

        ' x sets the rounding precision: scaling by 1,000,000, rounding and dividing back keeps
        ' six decimals. x switches to 1000 for the later sections.
        x = 1000000.0#

        Dim arz(45) As Double
        ' The returned array replaces the declared one, so its length comes from 変数範囲. Only
        ' indices 29, 33 and 34 are read here.
        arz = Me.変数範囲()
        z1 = arz(29)
        kmax = arz(33)
        kmin = arz(34)

        ' Rounding to six decimals: Int floors, and the leftover fraction decides. For z1 =
        ' 1.23456789, scaling gives 1234567.89 and Int gives 1234567. The leftover 0.89 is over
        ' 0.5, so ks becomes 1234568 and z1 becomes 1.234568. A leftover of exactly 0.5 stays
        ' down, and Int floors negatives toward minus infinity. Every later block of this shape
        ' works the same way.
        z1 *= x
        ks = Int(z1)
        If z1 - ks > 0.5 Then
            ks = ks + 1
        End If
        z1 = ks / x

        kmax *= x
        ks = Int(kmax)
        If kmax - ks > 0.5 Then
            ks = ks + 1
        End If
        kmax = ks / x

        kmin *= x
        ks = Int(kmin)
        If kmin - ks > 0.5 Then
            ks = ks + 1
        End If
        kmin = ks / x

        ' kmax and kmin each fill two boxes, so both copies show the same rounded figure.
        Me.TextBox11.Text = CStr(z1)
        Me.TextBox138.Text = CStr(kmax)
        Me.TextBox22.Text = CStr(kmax)
        Me.TextBox137.Text = CStr(kmin)
        Me.TextBox131.Text = CStr(kmin)

        ' zFa only echoes two inputs here. It is overwritten right away and again before the
        ' spacing calculation.
        zFa = CDbl(設計基本諸元設計.TextBox16.Text)
        Me.TextBox42.Text = CStr(zFa)
        zFa = CDbl(設計基本諸元設計.TextBox15.Text)
        Me.TextBox43.Text = CStr(zFa)
        '========================================================================================================================
        arz = Me.歯面諸元()

        β0 = arz(1)
        ' Of this array only index 8 (kukan) affects the output. β0, dmd0 and Pcb20 are replaced
        ' by the 諸元設計 values below.
        zkb = arz(2)
        dmd0 = arz(3)
        mcb = arz(4)
        αbt = arz(5)
        αb = arz(6)
        Pcb20 = arz(7)
        kukan = arz(8)
        kukan *= x
        ks = Int(kukan)
        If kukan - ks > 0.5 Then
            ks = ks + 1
        End If
        kukan = ks / x

        Me.TextBox140.Text = CStr(kukan) '　間座追跡のため
        Me.TextBox10.Text = CStr(kukan)

        ' Ra adds the already rounded kukan to the TextBox16 value, so 2 and 0.35 give 2.35. It
        ' matches the six-decimal spacing shown beside it.
        m0 = CDbl(設計基本諸元設計.TextBox16.Text)
        Ra = m0 + kukan
        Me.TextBox20.Text = CStr(Ra)
        '========================================================================================================================
        Dim arzBi(45) As Double
        ' The B array is handled like the one above, and again only index 8 feeds a box.
        arzBi = Me.ToothSurfaceSpecificationB()
        β0B = arzBi(1)
        zkbB = arzBi(2)
        dmd0B = arzBi(3)
        mcbB = arzBi(4)
        αbtB = arzBi(5)
        αbB = arzBi(6)
        Pcb20b = arzBi(7)
        kukanB = arzBi(8)
        kukanB *= x
        ks = Int(kukanB)
        If kukanB - ks > 0.5 Then
            ks = ks + 1
        End If
        kukanB = ks / x
        Me.TextBox143.Text = CStr(kukanB) '　間座追跡のため
        Me.TextBox9.Text = CStr(kukanB)

        ' Ridoumax is built like Ra, but from TextBox15 and the B spacing.
        Zkon = CDbl(設計基本諸元設計.TextBox15.Text)
        Ridoumax = Zkon + kukanB
        Me.TextBox7.Text = CStr(Ridoumax)
        '========================================================================================================================
        Dim ardim(300) As Double
        ' 諸元設計 is called again further down, and each call's array fully replaces ardim. The
        ' indices read here (39, 40, 52 and 170 to 193) must match that routine's layout.
        ardim = 設計諸元設計.諸元設計()
        β0 = ardim(170)
        Pcb20 = ardim(171)
        Pit = ardim(172)
        Pcb2 = ardim(173)
        Pb = ardim(174)
        Dm0 = ardim(176)
        dmd0 = ardim(177)
        P = ardim(39)
        βv0 = ardim(40)
        Pibst = ardim(192)
        Pstb0 = ardim(178)
        Pstb20 = ardim(179)
        Rstb0 = ardim(180)
        Rstb20 = ardim(181)
        αst0 = ardim(182)
        αbst0 = ardim(183)
        Pst = ardim(184)
        Dmst = ardim(185)
        roBst = ardim(186)
        roaks = ardim(187)
        α = ardim(52)
        αatan = α * (180 / Pi)
        Rst = ardim(188)
        Rstmax = ardim(189)
        Rtst = ardim(190)
        Rtstrei = ardim(191)
        hss = ardim(193)

        β0 *= x
        ks = Int(β0)
        If β0 - ks > 0.5 Then
            ks = ks + 1
        End If
        β0 = ks / x

        Pit *= x
        ks = Int(Pit)
        If Pit - ks > 0.5 Then
            ks = ks + 1
        End If
        Pit = ks / x

        Pcb2 *= x
        ks = Int(Pcb2)
        If Pcb2 - ks > 0.5 Then
            ks = ks + 1
        End If
        Pcb2 = ks / x

        P *= x
        ks = Int(P)
        If P - ks > 0.5 Then
            ks = ks + 1
        End If
        P = ks / x

        Pb *= x
        ks = Int(Pb)
        If Pb - ks > 0.5 Then
            ks = ks + 1
        End If
        Pb = ks / x

        Dm0 *= x
        ks = Int(Dm0)
        If Dm0 - ks > 0.5 Then
            ks = ks + 1
        End If
        Dm0 = ks / x

        dmd0 *= x
        ks = Int(dmd0)
        If dmd0 - ks > 0.5 Then
            ks = ks + 1
        End If
        dmd0 = ks / x

        βv0 *= x
        ks = Int(βv0)
        If βv0 - ks > 0.5 Then
            ks = ks + 1
        End If
        βv0 = ks / x

        Pcb20 *= x
        ks = Int(Pcb20)
        If Pcb20 - ks > 0.5 Then
            ks = ks + 1
        End If
        Pcb20 = ks / x

        Pibst *= x
        ks = Int(Pibst)
        If Pibst - ks > 0.5 Then
            ks = ks + 1
        End If
        Pibst = ks / x

        Pstb0 *= x
        ks = Int(Pstb0)
        If Pstb0 - ks > 0.5 Then
            ks = ks + 1
        End If
        Pstb0 = ks / x

        Pstb20 *= x
        ks = Int(Pstb20)
        If Pstb20 - ks > 0.5 Then
            ks = ks + 1
        End If
        Pstb20 = ks / x

        Rstb0 *= x
        ks = Int(Rstb0)
        If Rstb0 - ks > 0.5 Then
            ks = ks + 1
        End If
        Rstb0 = ks / x

        Rstb20 *= x
        ks = Int(Rstb20)
        If Rstb20 - ks > 0.5 Then
            ks = ks + 1
        End If
        Rstb20 = ks / x

        Pst *= x
        ks = Int(Pst)
        If Pst - ks > 0.5 Then
            ks = ks + 1
        End If
        Pst = ks / x

        Dmst *= x
        ks = Int(Dmst)
        If Dmst - ks > 0.5 Then
            ks = ks + 1
        End If
        Dmst = ks / x

        roBst *= x
        ks = Int(roBst)
        If roBst - ks > 0.5 Then
            ks = ks + 1
        End If
        roBst = ks / x

        roaks *= x
        ks = Int(roaks)
        If roaks - ks > 0.5 Then
            ks = ks + 1
        End If
        roaks = ks / x

        αst0 *= x
        ks = Int(αst0)
        If αst0 - ks > 0.5 Then
            ks = ks + 1
        End If
        αst0 = ks / x

        αbst0 *= x
        ks = Int(αbst0)
        If αbst0 - ks > 0.5 Then
            ks = ks + 1
        End If
        αbst0 = ks / x

        α *= x
        ks = Int(α)
        If α - ks > 0.5 Then
            ks = ks + 1
        End If
        α = ks / x

        αatan *= x
        ' αatan was converted to degrees from α before α was rounded. It carries no rounding from
        ' α and is rounded separately here.
        ks = Int(αatan)
        If αatan - ks > 0.5 Then
            ks = ks + 1
        End If
        αatan = ks / x

        Rst *= x
        ks = Int(Rst)
        If Rst - ks > 0.5 Then
            ks = ks + 1
        End If
        Rst = ks / x

        Rstmax *= x
        ks = Int(Rstmax)
        If Rstmax - ks > 0.5 Then
            ks = ks + 1
        End If
        Rstmax = ks / x

        Rtst *= x
        ks = Int(Rtst)
        If Rtst - ks > 0.5 Then
            ks = ks + 1
        End If
        Rtst = ks / x

        Rtstrei *= x
        ks = Int(Rtstrei)
        If Rtstrei - ks > 0.5 Then
            ks = ks + 1
        End If
        Rtstrei = ks / x

        hss *= x
        ks = Int(hss)
        If hss - ks > 0.5 Then
            ks = ks + 1
        End If
        hss = ks / x

        Me.TextBox23.Text = CStr(β0)
        Me.TextBox24.Text = CStr(Pcb20)
        Me.TextBox25.Text = CStr(Pit)
        Me.TextBox26.Text = CStr(Pcb2)
        Me.TextBox37.Text = CStr(Pb)

        Me.TextBox30.Text = CStr(Dm0)
        Me.TextBox29.Text = CStr(dmd0)
        Me.TextBox27.Text = CStr(P)
        Me.TextBox28.Text = CStr(βv0)

        Me.TextBox8.Text = CStr(Pibst)
        Me.TextBox120.Text = CStr(Pstb0)
        Me.TextBox119.Text = CStr(αst0)
        Me.TextBox121.Text = CStr(Pstb20)
        Me.TextBox126.Text = CStr(Rstb0)
        Me.TextBox130.Text = CStr(Pst)
        Me.TextBox127.Text = CStr(Dmst)
        Me.TextBox123.Text = CStr(roBst)
        Me.TextBox113.Text = CStr(Rstb20)
        Me.TextBox118.Text = CStr(roaks)
        Me.TextBox122.Text = CStr(αbst0)
        ' α, taken as radians by the degree conversion, fills two boxes. Rst and hss below are
        ' likewise shown twice.
        Me.TextBox145.Text = CStr(α)
        Me.TextBox114.Text = CStr(α)

        Me.TextBox153.Text = CStr(αatan)

        Me.TextBox136.Text = CStr(Rst)
        Me.TextBox35.Text = CStr(Rst)

        Me.TextBox115.Text = CStr(Rstmax)
        Me.TextBox116.Text = CStr(Rtst)
        Me.TextBox117.Text = CStr(Rtstrei)

        Me.TextBox151.Text = CStr(hss)
        Me.TextBox152.Text = CStr(hss)

        ' The second call to 諸元設計 supplies the spacing inputs at indices 11, 17 and 20.
        ardim = 設計諸元設計.諸元設計()
        zFa = ardim(11)
        Rpkb0 = ardim(17)
        Rpk = ardim(18)
        αt = ardim(19)
        Rpkb = ardim(20)
        ' between is twice (zFa − Rpkb0 + Rpkb), and Rpaz is twice (Rpkb0 + Rpkb). For example,
        ' zFa 10, Rpkb0 3 and Rpkb 1 give 16 and 8.
        between = (zFa - Rpkb0 + Rpkb) * 2
        Rpaz = (Rpkb0 + Rpkb) * 2

        ' Precision drops to three decimals from here: 7.12345 scales to 7123.45, keeps 7123, and
        ' ends as 7.123.
        x = 1000

        between *= x
        ks = Int(between)
        If between - ks > 0.5 Then
            ks = ks + 1
        End If
        between = ks / x

        Rpaz *= x
        ks = Int(Rpaz)
        If Rpaz - ks > 0.5 Then
            ks = ks + 1
        End If
        Rpaz = ks / x

        '**************************************************************
        '最大段数計算
        '**************************************************************
        arz = Me.変数範囲()

        ' The range routine runs again. This time indices 30 and 31 are rounded to three decimals,
        ' whereas the first pass used 33 and 34 at six.
        z1 = arz(29)
        kmin = arz(30)
        kmin1 = arz(31)
        kmin *= x
        ks = Int(kmin)
        If kmin - ks > 0.5 Then
            ks = ks + 1
        End If
        kmin = ks / x
        Me.TextBox13.Text = CStr(kmin)

        kmin1 *= x
        ks = Int(kmin1)
        If kmin1 - ks > 0.5 Then
            ks = ks + 1
        End If
        kmin1 = ks / x
        Me.TextBox12.Text = CStr(kmin1)

        '**************************************************************
        '最大段数計算　Ｂ
        '**************************************************************
        arzBi = Me.CalculateVariableRange()

        ' Side B takes the same indices 30 and 31 from CalculateVariableRange instead of 変数範囲.
        kmaxB = arzBi(29)
        kminB = arzBi(30)
        kminB1 = arzBi(31)

        kminB *= x
        ks = Int(kminB)
        If kminB - ks > 0.5 Then
            ks = ks + 1
        End If
        kminB = ks / x
        Me.TextBox15.Text = CStr(kminB)

        kminB1 *= x
        ks = Int(kminB1)
        If kminB1 - ks > 0.5 Then
            ks = ks + 1
        End If
        kminB1 = ks / x
        Me.TextBox17.Text = CStr(kminB1)

    End Sub
    '--------------------------------------------------------------------------------------------------
    Public Sub またぎ歯厚()
        ' Computes two spans. Each starts from a single-tooth value t1 or tr1 and adds (count − 1)
        ' pitch steps, then is projected by cos betast.
        Dim R, α, α0, Pstb0, Dm0, β0, beta, zs, Rst0, rs, m0, kmin, w, ma As Double
        Dim hsshk, ksR, Rsb, Rsas, hss, alf, αsea, rassb, bebst, rasb, bebsb, betast As Double
        Dim カペ1, カペ2, inv1, inv2, piz, ピッチ歯厚 As Double
        Dim pi01, pi01aw, SmstZ0, pi02, pi02aw, SmstR0 As Double
        Dim t1, tr1, t2, tr2, SmstZ, SmstR, ks As Double
        Dim Pi As Double = 3.14159265358979
        Dim x As Double

        ' R here is TextBox8, which オーバーピン寸法 calls m0. m0 here is TextBox16, which that routine
        ' calls m02.
        R = CDbl(設計基本諸元設計.TextBox8.Text)
        α = CDbl(設計基本諸元設計.TextBox2.Text)

        α0 = α * Pi / 180
        Pstb0 = CDbl(設計基本諸元設計.TextBox3.Text)
        Dm0 = CDbl(設計基本諸元設計.TextBox19.Text)
        β0 = CDbl(設計基本諸元設計.TextBox6.Text)

        beta = β0 * Pi / 180

        ' zs doubles TextBox7, and rs is 2·(Rst0 − zs/2). With TextBox7 = 20 and Rst0 = 50, zs is
        ' 40 and rs is 60.
        zs = CDbl(設計基本諸元設計.TextBox7.Text) * 2
        Rst0 = CDbl(設計基本諸元設計.TextBox4.Text)
        rs = 2 * (Rst0 - zs / 2)
        m0 = CDbl(設計基本諸元設計.TextBox16.Text)
        kmin = CDbl(設計基本諸元設計.TextBox14.Text)
        w = CDbl(設計基本諸元設計.TextBox15.Text)
        ma = CDbl(設計基本諸元設計.TextBox13.Text)

        hsshk = CDbl(HomeDetailSettingsForm.TextBox31.Text)
        ksR = CDbl(HomeDetailSettingsForm.TextBox80.Text)

        Rsb = CDbl(設計基本諸元設計.TextBox9.Text)
        Rsas = CDbl(設計基本諸元設計.TextBox12.Text)

        hss = Rst0 + m0 * R + w * R

        '----------------------------------------------------------------------

        alf = Math.Atan(Math.Tan(α0) / Math.Cos(beta))
        ' alf is atan(tan α0 / cos β). With β = 0 it equals α0, so 20° gives 0.349066.
        alf = Math.Abs(alf)
        '　αマイナスを除外する
        αsea = alf

        Dim piscd(45), piscdB(45) As Double

        ' Only indices 3 and 4 of the surface arrays are read. Index 3 is subtracted in squares
        ' below, and both outputs use side A's index 4 through betast.
        piscd = Me.歯面諸元()
        rassb = piscd(3)
        bebst = piscd(4)
        piscdB = Me.ToothSurfaceSpecificationB()
        rasb = piscdB(3)
        bebsb = piscdB(4)

        betast = bebst

        'ａ1 = ＳＱＲＴ (Ｒ2 　－　Ｒasb^2)
        カペ1 = Math.Sqrt(Math.Pow(zs / 2, 2) - Math.Pow(rassb, 2))
        'ｂ1 = ＳＱＲＴ (Ｒstb　－　Ｒasb ^2)
        カペ2 = Math.Sqrt(Math.Pow(rs / 2, 2) - Math.Pow(rasb, 2))

        ' The square roots need zs/2 ≥ rassb and rs/2 ≥ rasb, otherwise NaN spreads to every
        ' output. rassb and rasb must be non-zero for the divisions. inv1 works out to カペ1 −
        ' rassb·αsea.
        inv1 = rassb * (カペ1 / rassb - αsea)
        inv2 = rasb * (カペ2 / rasb - αsea)

        ' piz is π·zs/Pstb0, and ピッチ歯厚 is the same pitch at radius rassb. A Pstb0 of zero makes
        ' both infinite.
        piz = zs / 2 * (2 * Pi / Pstb0)
        ピッチ歯厚 = rassb * (2 * Pi / Pstb0)

        ' Each side's term is a quarter of piz, less half its width (Rsb or Rsas) widened by 1/cos
        ' β, plus a tangent term. Side A scales that term by (m0 + kmin)·R and side R by (w +
        ' ma)·R, then takes the whole along cos αsea.
        pi01 = Rsb / Math.Cos(beta)
        pi01aw = piz / 4 - pi01 / 2 + (m0 + kmin) * R * Math.Tan(αsea)
        SmstZ0 = pi01aw * Math.Cos(αsea)       'Smst

        pi02 = Rsas / Math.Cos(beta)
        pi02aw = piz / 4 - pi02 / 2 + (w + ma) * R * Math.Tan(αsea)
        SmstR0 = pi02aw * Math.Cos(αsea)       'Smst

        ' Doubling covers both flanks of one tooth. t2 then adds (hsshk − 1) pitches: hsshk = 1
        ' leaves t2 equal to t1, and hsshk = 3 adds two pitches.
        t1 = 2 * inv1 + 2 * SmstZ0       '0行目t1
        tr1 = 2 * inv2 + 2 * SmstR0

        t2 = (hsshk - 1) * ピッチ歯厚 + t1
        tr2 = (ksR - 1) * ピッチ歯厚 + tr1

        ' betast is used as radians by Math.Cos.
        SmstZ = t2 * Math.Cos(betast)       'Smst
        SmstR = tr2 * Math.Cos(betast)      'Smst

        ' Rounded to six decimals by the same floor-then-fraction rule as above.
        x = 1000000.0#

        SmstZ *= x
        ks = Int(SmstZ)
        If SmstZ - ks > 0.5 Then
            ks = ks + 1
        End If
        SmstZ = ks / x

        t2 *= x
        ks = Int(t2)
        If t2 - ks > 0.5 Then
            ks = ks + 1
        End If
        t2 = ks / x

        SmstR *= x
        ks = Int(SmstR)
        If SmstR - ks > 0.5 Then
            ks = ks + 1
        End If
        SmstR = ks / x

        tr2 *= x
        ks = Int(tr2)
        If tr2 - ks > 0.5 Then
            ks = ks + 1
        End If
        tr2 = ks / x

        ' The counts hsshk and ksR are shown unrounded next to the rounded results.
        Me.TextBox45.Text = CStr(SmstZ)
        Me.TextBox128.Text = CStr(t2)
        Me.TextBox44.Text = CStr(hsshk)
        Me.TextBox38.Text = CStr(SmstR)
        Me.TextBox129.Text = CStr(tr2)
        Me.TextBox39.Text = CStr(ksR)

    End Sub

    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub オーバーピン寸法()
        ' Runs a coarse-to-fine search over an angle offset j for each side. The search keeps the
        ' j whose dcal is closest to the target Fz and accepts the result only if the error is
        ' under 0.0001·z2.
        Dim m0, α, α0, Pstb0, Dm0, β0, beta0, z2, Rst0, R2, m02, kmin, w, ma, Rsb, Rsas As Double
        Dim betastr, betastrR, alfastr, mtstr As String
        Dim dimasumagaθ, dimasumagaz, alphaアルファ, Rad, dimz, dimR, Mb, Mz As Double
        Dim start1, end1, nDiv, stepW, jBest, z0, zdiff, dcal, Fz, dcalBest As Double
        Dim Zfァ, thetaZ, DmzRaw, dZ, Dmz As Double
        Dim Zfァz, thetaR, DmzRRaw, dZ2, DmzR As Double
        Dim j, j2, ks As Double
        Dim ok1, ok2 As Boolean
        Dim k As Integer
        Dim x As Double
        Dim Pi As Double = 3.14159265358979

        ' m0 here is TextBox8, which またぎ歯厚 calls R, and m02 is TextBox16.
        m0 = CDbl(設計基本諸元設計.TextBox8.Text)
        α = CDbl(設計基本諸元設計.TextBox2.Text)
        α0 = α * Pi / 180
        Pstb0 = CDbl(設計基本諸元設計.TextBox3.Text)
        Dm0 = CDbl(設計基本諸元設計.TextBox19.Text)
        β0 = CDbl(設計基本諸元設計.TextBox6.Text)
        beta0 = β0 * Pi / 180

        z2 = CDbl(設計基本諸元設計.TextBox7.Text) * 2
        Rst0 = CDbl(設計基本諸元設計.TextBox4.Text)
        R2 = 2 * (Rst0 - z2 / 2)
        m02 = CDbl(設計基本諸元設計.TextBox16.Text)
        kmin = CDbl(設計基本諸元設計.TextBox14.Text)
        w = CDbl(設計基本諸元設計.TextBox15.Text)
        ma = CDbl(設計基本諸元設計.TextBox13.Text)
        Rsb = CDbl(設計基本諸元設計.TextBox9.Text)
        Rsas = CDbl(設計基本諸元設計.TextBox12.Text)

        ' The corrected counts, transverse angle and module are stored as strings and rebuilt with
        ' CDbl at every use.
        betastr = CStr(Pstb0 / Math.Cos(beta0) ^ 3)
        betastrR = CStr(Dm0 / Math.Cos(beta0) ^ 3)

        alfastr = CStr(Math.Atan(Math.Tan(α0) / Math.Cos(beta0)))

        mtstr = CStr(m0 / Math.Cos(beta0))

        ' This is a quarter of the angular pitch for the corrected count: betastr = 30 gives 3°,
        ' or 0.0523599 rad. Rad repeats the calculation for betastrR.
        dimasumagaθ = 360 / CDbl(betastr) / 4 'アスマガ'奇数時オーバーピン位置補正
        dimasumagaz = dimasumagaθ * (Pi / 180)
        alphaアルファ = 360 / CDbl(betastrR) / 4
        Rad = alphaアルファ * (Pi / 180)

        ' dimz and dimR scale each diameter by cos of the transverse angle.
        dimz = z2 * Math.Cos(CDbl(alfastr))
        dimR = R2 * Math.Cos(CDbl(alfastr))

        ' Mb and Mz project a tangent term less Rsb or Rsas by cos, then divide it by half of dimz
        ' or dimR. Each shifts the angle inside dcal for its side.
        Mb = (m0 * (m02 + kmin) * Math.Tan(CDbl(alfastr)) - Rsb) * Math.Cos(CDbl(alfastr)) / (dimz / 2)
        Mz = (m0 * (w + ma) * Math.Tan(CDbl(alfastr)) - Rsas) * Math.Cos(CDbl(alfastr)) / (dimR / 2)

        ' Pass 1 scans ±m0/(dimz·tan α0) in 20 steps, with z0 = z2 as the starting error. Each
        ' later pass scans jBest ± the previous step in 20 new steps, so the step shrinks tenfold
        ' per pass, e.g. 0.01, then 0.001. start1 and end1 must be set before stepW is
        ' overwritten.
        For k = 1 To 8
            start1 = jBest - stepW
            end1 = jBest + stepW
            nDiv = 20
            stepW = (end1 - start1) / nDiv
            If k = 1 Then
                start1 = -m0 / (dimz * Math.Tan(α0))
                end1 = m0 / (dimz * Math.Tan(α0))
                nDiv = 20
                stepW = (end1 - start1) / nDiv
                z0 = z2
            End If
            For j = start1 To end1 Step stepW
                dcal = 2 * Math.Sqrt(Math.Pow(dimz / 2, 2) + Math.Pow(dimz / 2 * Math.Tan(CDbl(alfastr)) + dimz / 2 * j + dimz / 2 * Mb, 2))
                Fz = 2 * (z2 / 2 + m0 * (m02 + kmin))
                zdiff = Math.Abs(dcal - Fz)

                ' Strict less-than keeps the first j that reaches a given error, so ties favour
                ' the lower j.
                If zdiff < z0 Then
                    z0 = zdiff
                    jBest = j
                    dcalBest = dcal
                End If
            Next j
        Next k

        ' For z2 = 40 the tolerance is 0.004. On failure the boxes are cleared and ok1 stays
        ' False, so the later write is skipped.
        If z0 < 0.0001 * z2 Then
            Zfァ = z0
            thetaZ = jBest
            DmzRaw = dcalBest

            dZ = dimz * Math.Tan(CDbl(alfastr) + thetaZ + dimasumagaz) - dimz * Math.Tan(CDbl(alfastr)) - dimz * thetaZ - dimz * Mb
            ok1 = True
        Else
            Me.TextBox148.Text = ""
            Me.TextBox147.Text = ""
        End If

        ' The parity of Pstb0 chooses the formula. Pstb0 = 24 is even and uses the plain form.
        ' Pstb0 = 25 gives 12.5 − 12 = 0.5 and takes the branch multiplied by cos dimasumagaz.
        If Pstb0 / 2 - Int(Pstb0 / 2) = 0 Then
            Dmz = dimz / Math.Cos(CDbl(alfastr) + thetaZ + dimasumagaz) + dZ
        Else
            Dmz = dimz / Math.Cos(CDbl(alfastr) + thetaZ + dimasumagaz) * Math.Cos(dimasumagaz) + dZ
        End If

        ' The same search runs for the second gear using dimR, Mz and R2. The k = 1 pass resets the range,
        ' from the smaller base diameter (the wider one), so the first search's result is not the starting point.
        For k = 1 To 8
            start1 = jBest - stepW
            end1 = jBest + stepW
            nDiv = 20
            stepW = (end1 - start1) / nDiv
            If k = 1 Then
                start1 = -m0 / (Math.Min(dimz, dimR) * Math.Tan(α0))
                end1 = m0 / (Math.Min(dimz, dimR) * Math.Tan(α0))
                nDiv = 20
                stepW = (end1 - start1) / nDiv
                z0 = z2
            End If
            For j2 = start1 To end1 Step stepW
                dcal = 2 * Math.Sqrt(Math.Pow(dimR / 2, 2) + Math.Pow(dimR / 2 * Math.Tan(CDbl(alfastr)) + dimR / 2 * j2 + dimR / 2 * Mz, 2))
                Fz = 2 * (R2 / 2 + m0 * (w + ma))
                zdiff = Math.Abs(dcal - Fz)
                If zdiff < z0 Then
                    z0 = zdiff
                    jBest = j2
                    dcalBest = dcal
                End If
            Next j2
        Next k

        ' The tolerance is still based on z2 here, not on R2.
        If z0 < 0.0001 * z2 Then
            Zfァz = z0
            thetaR = jBest
            DmzRRaw = dcalBest

            dZ2 = dimR * Math.Tan(CDbl(alfastr) + thetaR + Rad) - dimR * Math.Tan(CDbl(alfastr)) - dimR * thetaR - dimR * Mz
            ok2 = True
        Else
            Me.TextBox142.Text = ""
            Me.TextBox144.Text = ""
        End If

        ' Here parity comes from Dm0, and Rad takes the place of dimasumagaz.
        If Dm0 / 2 - Int(Dm0 / 2) = 0 Then
            DmzR = dimR / Math.Cos(CDbl(alfastr) + thetaR + Rad) + dZ2
        Else
            DmzR = dimR / Math.Cos(CDbl(alfastr) + thetaR + Rad) * Math.Cos(Rad) + dZ2
        End If

        ' Results are rounded to six decimals with the same rule.
        x = 1000000.0#

        dZ *= x
        ks = Int(dZ)
        If dZ - ks > 0.5 Then
            ks = ks + 1
        End If
        dZ = ks / x

        Dmz *= x
        ks = Int(Dmz)
        If Dmz - ks > 0.5 Then
            ks = ks + 1
        End If
        Dmz = ks / x

        dZ2 *= x
        ks = Int(dZ2)
        If dZ2 - ks > 0.5 Then
            ks = ks + 1
        End If
        dZ2 = ks / x

        DmzR *= x
        ks = Int(DmzR)
        If DmzR - ks > 0.5 Then
            ks = ks + 1
        End If
        DmzR = ks / x

        ' Each side writes only when its search converged. A failed side keeps the boxes it
        ' cleared earlier.
        If ok1 Then Me.TextBox148.Text = CStr(dZ)
        If ok1 Then Me.TextBox147.Text = CStr(Dmz)
        If ok2 Then Me.TextBox142.Text = CStr(dZ2)
        If ok2 Then Me.TextBox144.Text = CStr(DmzR)

    End Sub
End Class
