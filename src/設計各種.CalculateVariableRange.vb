' Computes a set of positions, angles and ratios from gear parameters held by other forms, stores
' each one in a text box on this form's Instance and returns them in a fixed-index array.
' CalculateVariableRange reads three parameter arrays and the data from ToothSurfaceSpecificationB
' and 歯面諸元. It intersects one parameterised line with circles in two frames to find the two ends
' of a segment, then derives ε, εα, axial limits and rotation angles from that segment. It can
' also run a nested grid search for l10 and l20, and it turns tip and root distances into angles.
' CalculateSimpleVariableRange rebuilds the same array by parsing those text boxes, so its output
' is whatever the last run or a later edit left there.
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Results depend on form state as well as on the parameter arrays: radio buttons on 設定表示設定,
    ''' ホーム and Instance choose between geometric and typed-in radii and between a searched and a
    ''' stored l10/l20 pair. Every output goes both to a text box and into the returned array.
    ''' </summary>
    Function CalculateVariableRange() As Double()

        Dim pi = 3.14159265358979
        Dim γ, δ, φ1, φ As Double
        Dim 歯数比 As Double = 2
        Dim XX(60) As Double
        XX = ホーム.Instance.解析設定
        Dim 歯数 As Double
        歯数 = XX(5)

        Dim ZZ(60) As Double
        ZZ = 設定歯車設定.Instance.歯車設定
        Dim 精度 As Double
        精度 = ZZ(1)
        Dim 歯幅 As Double
        歯幅 = ZZ(11)
        ' 歯幅 and 仕様 pick the signs of the rotation angles a90/a01 and which tip/root corner pair
        ' angB takes; the code tests 歯幅 against 1 and 2 and 仕様 against 1 and −1.
        Dim 仕様 As Double
        仕様 = ZZ(12)
        Dim 歯幅2 As Double
        歯幅2 = ZZ(13)
        Dim 仕様2 As Double
        仕様2 = ZZ(14)
        Dim 歯幅3 As Double
        歯幅3 = ZZ(21)
        Dim 仕様3 As Double
        仕様3 = ZZ(22)
        Dim 歯幅4 As Double
        歯幅4 = ZZ(23)
        Dim 仕様4 As Double
        仕様4 = ZZ(24)

        Dim WWW(300) As Double
        WWW = 設計諸元設計.Instance.BuildGearParameters
        Dim 歯直角モジュール As Double
        歯直角モジュール = WWW(11)
        Dim 軸角 As Double
        軸角 = WWW(1)
        Dim 歯数1 As Double
        歯数1 = WWW(3)
        Dim 交差角 As Double
        交差角 = WWW(4)
        Dim 径節 As Double
        径節 = WWW(12)
        Dim btet As Double
        btet = WWW(13)
        Dim 模節 As Double
        模節 = WWW(14)
        Dim ht As Double
        ht = WWW(15)
        Dim h0 As Double
        h0 = WWW(16)
        Dim c0 As Double
        c0 = WWW(17)
        Dim f0 As Double
        f0 = WWW(18)
        Dim x0 As Double
        x0 = WWW(19)
        Dim b0 As Double
        b0 = WWW(20)
        Dim beta As Double
        beta = WWW(2)
        Dim c1a As Double
        c1a = WWW(31)
        Dim h01 As Double
        h01 = WWW(32)
        Dim ha01 As Double
        ha01 = WWW(33)
        Dim hf01 As Double
        hf01 = WWW(34)
        Dim r0a1 As Double
        r0a1 = WWW(35)
        Dim r0f1 As Double
        r0f1 = WWW(36)
        Dim c11a As Double
        c11a = WWW(37)
        Dim c11f As Double
        c11f = WWW(38)
        Dim ra01 As Double
        ra01 = WWW(41)
        Dim rb01 As Double
        rb01 = WWW(42)
        Dim r02 As Double
        r02 = WWW(43)
        Dim r0a2 As Double
        r0a2 = WWW(44)
        Dim r0f2 As Double
        r0f2 = WWW(45)
        Dim c21 As Double
        c21 = WWW(46)
        Dim c11a2 As Double
        c11a2 = WWW(39)
        Dim c11f2 As Double
        c11f2 = WWW(40)
        Dim f01 As Double
        f01 = WWW(52)
        Dim fw1 As Double
        fw1 = WWW(53)
        Dim x12 As Double
        x12 = WWW(54)
        Dim c12 As Double
        c12 = WWW(55)
        Dim f02 As Double
        f02 = WWW(58)
        Dim fw2 As Double
        fw2 = WWW(59)
        Dim x22 As Double
        x22 = WWW(60)
        Dim c22 As Double
        c22 = WWW(61)
        Dim f03 As Double
        f03 = WWW(62)
        Dim fw3 As Double
        fw3 = WWW(63)
        Dim x32 As Double
        x32 = WWW(64)
        Dim c32 As Double
        c32 = WWW(65)
        Dim f04 As Double
        f04 = WWW(66)
        Dim fw4 As Double
        fw4 = WWW(67)
        Dim x42 As Double
        x42 = WWW(68)
        Dim c42 As Double
        c42 = WWW(69)
        Dim hs2 As Double
        hs2 = WWW(73)
        Dim b0x As Double
        b0x = WWW(71)
        Dim b0y As Double
        b0y = WWW(72)
        Dim gb1 As Double
        gb1 = WWW(56)
        Dim l12 As Double
        l12 = WWW(57)
        Dim r03 As Double
        r03 = WWW(77)
        Dim gb3 As Double
        gb3 = WWW(78)
        Dim l13 As Double
        l13 = WWW(79)
        Dim l1b3 As Double
        l1b3 = WWW(80)
        Dim l1d3 As Double
        l1d3 = WWW(81)
        Dim r04 As Double
        r04 = WWW(82)
        Dim gb4 As Double
        gb4 = WWW(83)
        Dim l14 As Double
        l14 = WWW(84)
        Dim l1b4 As Double
        l1b4 = WWW(85)
        Dim l1d4 As Double
        l1d4 = WWW(86)
        Dim r05 As Double
        r05 = WWW(87)
        Dim gb5 As Double
        gb5 = WWW(88)
        Dim l15 As Double
        l15 = WWW(89)
        Dim l1b5 As Double
        l1b5 = WWW(90)
        Dim l1d5 As Double
        l1d5 = WWW(91)
        Dim l1e5 As Double
        l1e5 = WWW(92)
        ' Several names are loaded again from later indices, and the later assignment is the one
        ' in effect: ha01 and hf01 used below come from indices 111 and 112, and r0a1 from 217.
        l1b4 = WWW(101)
        gb3 = WWW(102)
        l13 = WWW(103)
        l1b3 = WWW(104)
        Dim l1dd As Double
        l1dd = WWW(105)
        Dim rbd As Double
        rbd = WWW(106)
        Dim gbbd As Double
        gbbd = WWW(107)
        Dim lbd As Double
        lbd = WWW(108)
        Dim wbd As Double
        wbd = WWW(109)
        Dim sbd As Double
        sbd = WWW(110)
        ha01 = WWW(111)
        hf01 = WWW(112)
        Dim rt1 As Double
        rt1 = WWW(113)
        Dim r1 As Double
        r1 = WWW(115)
        Dim ra As Double
        ra = WWW(116)
        Dim beta01 As Double
        beta01 = WWW(117)
        Dim alfa019 As Double
        alfa019 = WWW(118)
        Dim alfa0w19 As Double
        alfa0w19 = WWW(119)
        Dim al1 As Double
        al1 = WWW(120)
        Dim al2 As Double
        al2 = WWW(121)
        Dim al3 As Double
        al3 = WWW(122)
        Dim php1 As Double
        php1 = WWW(123)
        Dim phn1 As Double
        phn1 = WWW(124)
        Dim phn2 As Double
        phn2 = WWW(125)
        Dim bet01 As Double
        bet01 = WWW(126)
        Dim phn11 As Double
        phn11 = WWW(127)
        Dim phn12 As Double
        phn12 = WWW(128)
        Dim php11 As Double
        php11 = WWW(129)
        Dim php12 As Double
        php12 = WWW(130)
        Dim vLA As Double
        vLA = WWW(131)
        Dim vLB As Double
        vLB = WWW(132)
        Dim php21 As Double
        php21 = WWW(123)
        Dim bet02 As Double
        bet02 = WWW(134)
        Dim php22 As Double
        php22 = WWW(135)
        Dim php23 As Double
        php23 = WWW(136)
        Dim vLC As Double
        vLC = WWW(137)
        Dim vLD As Double
        vLD = WWW(138)
        Dim φ1d As Double
        φ1d = WWW(139)
        Dim vLE As Double
        vLE = WWW(140)
        Dim vRA As Double
        vRA = WWW(141)
        Dim vRB As Double
        vRB = WWW(142)
        Dim vRC As Double
        vRC = WWW(143)
        Dim vRE As Double
        vRE = WWW(144)
        php21 = WWW(145)
        bet02 = WWW(146)
        php22 = WWW(147)
        Dim W21 As Double
        W21 = WWW(148)
        Dim vRD As Double
        vRD = WWW(149)
        vRE = WWW(150)
        vLA = WWW(151)
        vLB = WWW(152)
        vLE = WWW(153)
        Dim W22 As Double
        W22 = WWW(154)
        Dim W23 As Double
        W23 = WWW(155)
        W23 = WWW(156)
        vLE = WWW(157)
        php22 = WWW(158)
        php22 = WWW(159)
        W21 = WWW(160)
        vLE = WWW(161)
        W22 = WWW(162)
        Dim rak4 As Double
        rak4 = WWW(204)
        Dim gbk4 As Double
        gbk4 = WWW(205)
        Dim l1k4 As Double
        l1k4 = WWW(206)
        l15 = WWW(207)
        r04 = WWW(208)
        gb4 = WWW(209)
        l14 = WWW(210)
        Dim l1k5 As Double
        l1k5 = WWW(211)
        Dim l1bk5 As Double
        l1bk5 = WWW(212)
        Dim l1dk5 As Double
        l1dk5 = WWW(213)
        Dim vR11 As Double
        vR11 = WWW(214)
        Dim vL11 As Double
        vL11 = WWW(215)
        Dim vR21 As Double
        vR21 = WWW(216)
        r0a1 = WWW(217)
        r0f1 = WWW(218)
        Dim re11 As Double
        re11 = WWW(219)
        Dim vL12 As Double
        vL12 = WWW(220)
        Dim vL13 As Double
        vL13 = WWW(221)
        Dim vL14 As Double
        vL14 = WWW(222)
        Dim vL15 As Double
        vL15 = WWW(223)
        Dim phn3 As Double
        phn3 = WWW(224)
        Dim phn4 As Double
        phn4 = WWW(225)
        Dim php3 As Double
        php3 = WWW(226)
        Dim php4 As Double
        php4 = WWW(227)
        Dim php5 As Double
        php5 = WWW(228)
        Dim bet04 As Double
        bet04 = WWW(229)
        Dim bet05 As Double
        bet05 = WWW(230)
        Dim bet06 As Double
        bet06 = WWW(231)
        Dim bet07 As Double
        bet07 = WWW(232)
        Dim vR31 As Double
        vR31 = WWW(233)
        Dim vR41 As Double
        vR41 = WWW(234)
        Dim vL16 As Double
        vL16 = WWW(235)
        Dim vL17 As Double
        vL17 = WWW(236)
        Dim vL18 As Double
        vL18 = WWW(237)
        Dim vL19 As Double
        vL19 = WWW(238)
        Dim vLJ As Double
        vLJ = WWW(239)
        Dim vLK1 As Double
        vLK1 = WWW(240)
        Dim vR32 As Double
        vR32 = WWW(241)
        Dim vR42 As Double
        vR42 = WWW(242)
        Dim vL21 As Double
        vL21 = WWW(243)
        Dim vL22 As Double
        vL22 = WWW(244)
        Dim vLM As Double
        vLM = WWW(245)
        Dim vLN1 As Double
        vLN1 = WWW(246)
        Dim vL110 As Double
        vL110 = WWW(247)
        Dim vL111 As Double
        vL111 = WWW(248)
        Dim vL112 As Double
        vL112 = WWW(249)
        Dim vL113 As Double
        vL113 = WWW(250)
        vLJ = WWW(251)
        vLK1 = WWW(252)
        vR32 = WWW(253)
        Dim vRQ As Double
        vRQ = WWW(254)
        Dim vLN2 As Double
        vLN2 = WWW(255)
        vL113 = WWW(256)
        vL18 = WWW(257)
        vL19 = WWW(258)
        vLN1 = WWW(259)
        Dim vLN As Double
        vLN = WWW(260)
        Dim vLL As Double
        vLL = WWW(261)
        vLL = WWW(262)
        vLN1 = WWW(263)
        vR32 = WWW(264)
        vR32 = WWW(265)
        vRQ = WWW(266)
        vLN1 = WWW(267)
        vLN = WWW(268)

        ' ToothSurfaceSpecificationB supplies φ, the base radius rb2 and γ, which drive the
        ' involute and angle calculations below.
        Dim 歯面諸元ＡＡ(45) As Double
        Dim l2 As Double

        歯面諸元ＡＡ = Instance.ToothSurfaceSpecificationB()
        φ1 = 歯面諸元ＡＡ(1)
        φ = 歯面諸元ＡＡ(2)
        Dim rb2 As Double
        rb2 = 歯面諸元ＡＡ(3)
        γ = 歯面諸元ＡＡ(4)
        δ = 歯面諸元ＡＡ(5)
        Dim rp2 As Double
        rp2 = 歯面諸元ＡＡ(6)
        Dim r0 As Double
        r0 = 歯面諸元ＡＡ(7)
        Dim r0a2m As Double
        r0a2m = 歯面諸元ＡＡ(8)

        ' (x11, x21, x31) is the base point of a line with direction (f02 − c22/tanβ, fw2 −
        ' f03/tanβ, x22 − fw3/tanβ); every r1xx, r2xx, r3xx triple below is base + t·direction for
        ' one chosen t. With tanβ = 0 the direction is infinite and the results are not finite.
        Dim x11 As Double
        x11 = f02 * b0x
        Dim x21 As Double
        x21 = fw2 * b0x
        Dim x31 As Double
        x31 = x22 * b0x + btet
        Dim F2 As Double
        F2 = rb2

        ' A1·t² + B1·t + C1 = 0 holds where the first two coordinates of the line point lie at
        ' distance F2 (here rb2) from the origin.
        Dim A1 As Double
        A1 = (f02 - c22 / Math.Tan(beta)) ^ 2 + (fw2 - f03 / Math.Tan(beta)) ^ 2
        Dim B1 As Double
        B1 = 2 * (f02 - c22 / Math.Tan(beta)) * x11 + 2 * (fw2 - f03 / Math.Tan(beta)) * x21
        Dim C1 As Double
        C1 = x11 ^ 2 + x21 ^ 2 - F2 ^ 2
        ' tA is the vertex of that quadratic, not a root: it is the t where the point comes
        ' closest to the origin in its first two coordinates, so F2 plays no part in it. A1 = 0
        ' divides by zero.
        Dim tA As Double
        tA = -B1 / (2 * A1)

        Dim r141 As Double
        r141 = (f02 - c22 / Math.Tan(beta)) * tA + x11
        Dim r241 As Double
        r241 = (fw2 - f03 / Math.Tan(beta)) * tA + x21
        Dim r341 As Double
        r341 = (x22 - fw3 / Math.Tan(beta)) * tA + x31

        ' xn is the same point in a second frame: the first axis is mirrored and shifted by
        ' 歯直角モジュール, and the other two are mixed through cos and sin of 軸角.
        Dim xn11 As Double
        xn11 = -r141 + 歯直角モジュール
        Dim xn21 As Double
        xn21 = -r241 * Math.Cos(軸角) + r341 * Math.Sin(軸角)
        Dim xn31 As Double
        xn31 = r241 * Math.Sin(軸角) + r341 * Math.Cos(軸角)

        ' D1 and E1 give the line's direction in the second frame's first two axes, so the point
        ' there is (歯直角モジュール − x11 + D1·t, −x21·cos軸角 + x31·sin軸角 + E1·t).
        Dim D1 As Double
        D1 = -(f02 - c22 / Math.Tan(beta))

        Dim E1 As Double
        E1 = -(fw2 - f03 / Math.Tan(beta)) * Math.Cos(軸角) + (x22 - fw3 / Math.Tan(beta)) * Math.Sin(軸角)

        Dim D1p As Double
        D1p = (fw2 - f03 / Math.Tan(beta)) * Math.Sin(軸角) + (x22 - fw3 / Math.Tan(beta)) * Math.Cos(軸角)

        Dim F1 As Double

        ' RadioButton41 picks the radius F1 for the second-frame circle: either derived from c0,
        ' f0 and r0a1, or the sum of TextBox7 and TextBox37 as typed. The implicit text conversion
        ' raises InvalidCastException on non-numeric entries.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            F1 = 歯直角モジュール - Math.Sqrt(c0 ^ 2 + f0 ^ 2) + r0a1
        Else
            Dim l01 As Double
            l01 = 設計諸元設計.Instance.TextBox7.Text
            Dim l1 As Double
            l1 = 設計諸元設計.Instance.TextBox37.Text
            F1 = l01 + l1
        End If

        ' C3·t² + B3·t + D3 = 0 holds where the point lies at distance F1 from the second frame's
        ' origin in its first two axes.
        Dim C3 As Double
        C3 = D1 ^ 2 + E1 ^ 2
        Dim B3 As Double
        B3 = 2 * D1 * (歯直角モジュール - x11) + 2 * E1 * (-x21 * Math.Cos(軸角) + x31 * Math.Sin(軸角))
        Dim D3 As Double
        D3 = (歯直角モジュール - x11) ^ 2 + (-x21 * Math.Cos(軸角) + x31 * Math.Sin(軸角)) ^ 2 - F1 ^ 2
        ' tB takes the smaller root. If the line never reaches radius F1, the discriminant is
        ' negative, Math.Sqrt returns NaN, and tB and every coordinate derived from it become NaN.
        Dim tB As Double
        tB = (-B3 - Math.Sqrt(B3 ^ 2 - 4 * C3 * D3)) / (2 * C3)

        Dim r143 As Double
        r143 = (f02 - c22 / Math.Tan(beta)) * tB + x11
        Dim r243 As Double
        r243 = (fw2 - f03 / Math.Tan(beta)) * tB + x21
        Dim r343 As Double
        r343 = (x22 - fw3 / Math.Tan(beta)) * tB + x31
        Dim xn13 As Double
        xn13 = -r143 + 歯直角モジュール
        Dim xn23 As Double
        xn23 = -r243 * Math.Cos(軸角) + r343 * Math.Sin(軸角)
        Dim xn33 As Double
        xn33 = r243 * Math.Sin(軸角) + r343 * Math.Cos(軸角)

        Dim r14 As Double
        Dim r24 As Double
        Dim r34 As Double
        Dim xn1 As Double
        Dim xn2 As Double
        Dim xn3 As Double

        ' The first end is whichever of the closest-approach point (tA) and the F1-circle point
        ' (tB) has the larger first coordinate; for r141 = 3 and r143 = 5 the tB point is kept. If
        ' either value is NaN, both tests fail and r14 through xn3 stay 0.
        If r141 <= r143 Then
            r14 = r143
            r24 = r243
            r34 = r343
            xn1 = xn13
            xn2 = xn23
            xn3 = xn33
        End If
        If r143 < r141 Then
            r14 = r141
            r24 = r241
            r34 = r341
            xn1 = xn11
            xn2 = xn21
            xn3 = xn31
        End If

        ' F2 is reused here as a second radius for the first-frame quadratic: either the
        ' c0/f0-based value plus ha01, or hh11 − l01 + l1t from the text boxes. From this point F2
        ' no longer holds rb2.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            F2 = Math.Sqrt(c0 ^ 2 + f0 ^ 2) + ha01
        Else
            Dim hh11 As Double
            hh11 = 設計諸元設計.Instance.TextBox4.Text
            Dim l01 As Double
            l01 = 設計諸元設計.Instance.TextBox7.Text
            Dim l1t As Double
            l1t = 設計諸元設計.Instance.TextBox25.Text
            F2 = hh11 - l01 + l1t
        End If

        A1 = (f02 - c22 / Math.Tan(beta)) ^ 2 + (fw2 - f03 / Math.Tan(beta)) ^ 2
        B1 = 2 * (f02 - c22 / Math.Tan(beta)) * x11 + 2 * (fw2 - f03 / Math.Tan(beta)) * x21
        C1 = x11 ^ 2 + x21 ^ 2 - F2 ^ 2
        ' tC takes the larger root, the far crossing of radius F2; a negative discriminant gives
        ' NaN, as with tB.
        Dim tC As Double
        tC = (-B1 + Math.Sqrt(B1 ^ 2 - 4 * A1 * C1)) / (2 * A1)

        Dim r142 As Double
        r142 = (f02 - c22 / Math.Tan(beta)) * tC + x11
        Dim r242 As Double
        r242 = (fw2 - f03 / Math.Tan(beta)) * tC + x21
        Dim r342 As Double
        r342 = (x22 - fw3 / Math.Tan(beta)) * tC + x31
        Dim xn12 As Double
        xn12 = -r142 + 歯直角モジュール
        Dim xn22 As Double
        xn22 = -r242 * Math.Cos(軸角) + r342 * Math.Sin(軸角)
        Dim xn32 As Double
        xn32 = r242 * Math.Sin(軸角) + r342 * Math.Cos(軸角)

        D1 = -(f02 - c22 / Math.Tan(beta))

        E1 = -(fw2 - f03 / Math.Tan(beta)) * Math.Cos(軸角) + (x22 - fw3 / Math.Tan(beta)) * Math.Sin(軸角)

        D1p = (fw2 - f03 / Math.Tan(beta)) * Math.Sin(軸角) + (x22 - fw3 / Math.Tan(beta)) * Math.Cos(軸角)

        Dim 歯面諸元AB(45) As Double

        歯面諸元AB = Instance.歯面諸元()

        ' Element 3 of 歯面諸元 becomes the new second-frame radius F1 in place of the earlier choice.
        l2 = 歯面諸元AB(3)

        F1 = l2

        C3 = D1 ^ 2 + E1 ^ 2
        B3 = 2 * D1 * (歯直角モジュール - x11) + 2 * E1 * (-x21 * Math.Cos(軸角) + x31 * Math.Sin(軸角))
        D3 = (歯直角モジュール - x11) ^ 2 + (-x21 * Math.Cos(軸角) + x31 * Math.Sin(軸角)) ^ 2 - F1 ^ 2
        ' tD is the vertex of the second-frame quadratic, the t where the point comes closest to
        ' that frame's origin in its first two axes.
        Dim tD As Double
        tD = -B3 / (2 * C3)

        Dim r145 As Double
        r145 = (f02 - c22 / Math.Tan(beta)) * tD + x11
        Dim r245 As Double
        r245 = (fw2 - f03 / Math.Tan(beta)) * tD + x21
        Dim r345 As Double
        r345 = (x22 - fw3 / Math.Tan(beta)) * tD + x31
        Dim xn15 As Double
        xn15 = -r145 + 歯直角モジュール
        Dim xn25 As Double
        xn25 = -r245 * Math.Cos(軸角) + r345 * Math.Sin(軸角)
        Dim xn35 As Double
        xn35 = r245 * Math.Sin(軸角) + r345 * Math.Cos(軸角)

        Dim r15 As Double
        Dim r25 As Double
        Dim r35 As Double
        Dim xn14 As Double
        Dim xn24 As Double
        Dim xn34 As Double

        ' The second end is whichever of the tD point and the tC point has the smaller first
        ' coordinate, with the tC point kept on a tie. NaN in either leaves r15 through xn34 at 0.
        If r145 < r142 Then
            r15 = r145
            r25 = r245
            r35 = r345
            xn14 = xn15
            xn24 = xn25
            xn34 = xn35
        End If
        If r142 <= r145 Then
            r15 = r142
            r25 = r242
            r35 = r342
            xn14 = xn12
            xn24 = xn22
            xn34 = xn32
        End If

        ' ldash = |π·b0·cosβ|. For b0 = 2 and β = 0 it is 6.283, and a segment length m12 of 9.425
        ' then gives ε = 1.5. A zero ldash makes ε and everything divided by it infinite or NaN.
        Dim 重なり歯幅 As Double
        重なり歯幅 = b0 * pi
        Dim ldash As Double
        ldash = 重なり歯幅 * Math.Cos(beta)
        ldash = Math.Abs(ldash)
        ' m1A and m11 measure from the point (c0, f0, x0) to the first and second ends; m12 is the
        ' length of the segment between the two ends.
        Dim m1A As Double
        m1A = Math.Sqrt((c0 - r14) ^ 2 + (f0 - r24) ^ 2 + (x0 - r34) ^ 2)
        Dim m11 As Double
        m11 = Math.Sqrt((r15 - c0) ^ 2 + (r25 - f0) ^ 2 + (r35 - x0) ^ 2)
        Dim m12 As Double
        m12 = Math.Sqrt((r15 - r14) ^ 2 + (r25 - r24) ^ 2 + (r35 - r34) ^ 2)

        Dim ε As Double
        ε = m12 / ldash

        ' εα adds (min(h01, c1a)·sinγ − m12·sin²γ)/ldash to ε. The two tests are complementary, so
        ' for finite inputs exactly one runs; a NaN in h01 or c1a fails both and εα stays 0.
        Dim εα As Double
        If h01 > c1a Or h01 = c1a Then
            εα = ε + (c1a * Math.Sin(γ) - m12 * Math.Sin(γ) * Math.Sin(γ)) / ldash
        End If
        If c1a > h01 Then
            εα = ε + (h01 * Math.Sin(γ) - m12 * Math.Sin(γ) * Math.Sin(γ)) / ldash
        End If

        Dim yTop As Double
        Dim yMin As Double
        Dim yMax As Double
        Dim r2y As Double
        Dim r2y2 As Double
        Dim r2ytop As Double
        Dim R1ymax As Double
        Dim R2ymax As Double
        Dim R22ymax As Double

        ' The axial limits sit symmetrically about zero at half of c1a: c1a = 10 gives yMin = −5
        ' and yMax = 5.
        yTop = c1a
        yMin = -yTop / 2
        yMax = yTop / 2

        ' r2y and r2y2 are the third coordinates of the two ends; r2ytop is twice the larger
        ' magnitude, so −3 and 2 give 6.
        r2y = r34
        r2y2 = r35

        If Math.Abs(r2y2) > Math.Abs(r2y) Then
            r2ytop = 2 * Math.Abs(r2y2)
        Else
            r2ytop = 2 * Math.Abs(r2y)
        End If

        Dim H12 As Double
        ' H12/(r2y2 − r2y) equals ldash/m12, which is 1/ε, so each end maps to x0 + (end − x0)/ε;
        ' x0 = 0, r2y = 3 and ε = 1.5 give R2ymax = 2. When both ends share a third coordinate,
        ' H12 is 0, both values fall back to x0 and R1ymax stays 0.
        H12 = ldash * (r2y2 - r2y) / m12

        If H12 = 0 Then
            R2ymax = x0
            R22ymax = x0
        Else
            R2ymax = H12 * ((r2y - x0) / (r2y2 - r2y)) + x0
            R22ymax = H12 * ((r2y2 - x0) / (r2y2 - r2y)) + x0

            If Math.Abs(R22ymax) > Math.Abs(R2ymax) Then
                R1ymax = 2 * Math.Abs(R22ymax)
            Else
                R1ymax = 2 * Math.Abs(R2ymax)
            End If

            ' Below ε = 1 the scaled value is discarded and R1ymax takes r2ytop instead.
            If ε < 1 Then
                R1ymax = r2ytop
            End If
        End If

        Dim a90 As Double
        ' Each distance becomes an angle as 2π·distance/(歯数1·ldash), with a90 negative by default.
        ' 仕様 = −1 flips each sign and 歯幅 = 2 flips both again, so 仕様 = −1 together with 歯幅 = 2
        ' restores the default signs. 歯数1 = 0 divides by zero.
        a90 = -(2 * pi * m1A) / (歯数1 * ldash)
        If 仕様 = -1 Then
            a90 = -a90
        End If
        Dim a01 As Double
        a01 = 2 * pi * m11 / (歯数1 * ldash)
        If 仕様 = -1 Then
            a01 = -a01
        End If
        Dim a90A As Double
        a90A = 2 * pi * m12 / (歯数1 * ldash)
        If 歯幅 = 2 Then
            a90 = -a90
            a01 = -a01
        End If
        ' When an end's third coordinate lies beyond its axial limit, that angle is scaled by the
        ' ratio of the two: yMin = −1 and r2y = 4 multiply a90 by 0.25. Ends inside the limit
        ' leave the angle unchanged.
        If Math.Abs(yMin) < Math.Abs(r2y) Then
            a90 *= Math.Abs(yMin / r2y)
        End If
        If Math.Abs(yMax) < Math.Abs(r2y2) Then
            a01 *= Math.Abs(yMax / r2y2)
        End If

        Dim rb As Double
        Dim rfRoot As Double
        Dim lmb1 As Double
        Dim l1c1 As Double
        Dim l10 As Double
        Dim l20 As Double

        ' With RadioButton2 clear, l10 and l20 are computed and written to TextBox107/108. Both
        ' start at 0, so 0 is written for each when the search condition below fails.
        If Instance.RadioButton2.Checked = False Then

            rb = rb2
            rfRoot = c0 - hf01 * 1
            lmb1 = pi / 2 - φ
            ' l1c1 = |tanβ/cos模節| scales hf01 into the offset ra3temp; ramax and ra3max bound the
            ' first pass over l10.
            l1c1 = Math.Abs(Math.Tan(beta) / Math.Cos(模節))

            Dim ramax As Double
            ramax = Math.Sqrt(rb2 ^ 2 - (c0 - hf01) ^ 2) + hf01 * l1c1

            Dim ra3max As Double
            ra3max = hf01 / l1c1 + hf01 * l1c1

            Dim ra3temp As Double
            ra3temp = hf01 * l1c1

            ' rb·cos(lmb1) equals rb2·sinφ, which is at most |rb2|, so passing this test also
            ' keeps the square root in ramax real. The search then looks for the l10, l20 pair
            ' that brings an involute point onto the point (c0 − hf01, l10 − ra3temp).
            If Math.Abs(rfRoot) < Math.Abs(rb * Math.Cos(lmb1)) Then

                Dim sBest As Double
                sBest = ramax

                Dim dBest As Double
                dBest = rb

                Dim minDist As Double
                minDist = c0 + ha01

                Dim L45 As Double
                Dim l1m As Double
                Dim l2m As Double

                ' Pass 1 scans ramax to ra3max in 1000 steps. Each later pass scans sBest ± the
                ' previous step at one tenth of that step, because l1m still holds the previous
                ' step when the window is built. For a first range of 0 to 10 the step is 0.01,
                ' then the window is sBest ± 0.01 at a step of 0.001. If ra3max < ramax the step
                ' is negative and the loop runs downward.
                For pass1 As Integer = 1 To 4

                    Dim l10min As Double
                    l10min = sBest - l1m
                    Dim l10max As Double
                    l10max = sBest + l1m
                    Dim dl1 As Double
                    dl1 = 20
                    l1m = (l10max - l10min) / dl1

                    If pass1 = 1 Then
                        l10min = ramax
                        l10max = ra3max
                        dl1 = 1000
                        l1m = (l10max - l10min) / dl1
                    End If

                    For l10 = l10min To l10max Step l1m

                        ' l20 is refined the same way for each l10: pass 1 scans −(c0 − rb) to
                        ' ha01 in 1000 steps, and later passes centre on dBest, the best l20 over
                        ' every l10 tried so far.
                        For pass2 As Double = 1 To 4

                            Dim l20min As Double
                            l20min = dBest - l2m
                            Dim l20max As Double
                            l20max = dBest + l2m
                            Dim dl2 As Double
                            dl2 = 20
                            l2m = (l20max - l20min) / dl2
                            If pass2 = 1 Then
                                l20min = -(c0 - rb)
                                l20max = ha01
                                dl2 = 1000
                                l2m = (l20max - l20min) / dl2
                            End If

                            For l20 = l20min To l20max Step l2m

                                Dim theta1 As Double
                                ' sqrt(r² − rb²)/rb − acos(rb/r) is tanα − α, the involute
                                ' function at radius r = c0 + l20, offset so that radius c0 sits
                                ' at lmb1. Radii below rb give NaN, so that L45 fails the
                                ' comparison and is never chosen.
                                theta1 = Math.Sqrt((c0 + l20) ^ 2 - rb ^ 2) / rb - Math.Sqrt(c0 ^ 2 - rb ^ 2) / rb + lmb1 - Math.Acos(rb / (c0 + l20))

                                Dim r13 As Double
                                r13 = (c0 + l20) * Math.Cos(theta1)
                                Dim r23 As Double
                                r23 = (c0 + l20) * Math.Sin(theta1)

                                Dim gi0 As Double
                                ' The involute point is rotated by l10/c0, the angle that subtends
                                ' an arc of length l10 on radius c0.
                                gi0 = l10 / c0
                                Dim r21 As Double
                                r21 = r13 * Math.Cos(gi0) - r23 * Math.Sin(gi0)
                                Dim r22 As Double
                                r22 = r13 * Math.Sin(gi0) + r23 * Math.Cos(gi0)
                                gi0 = l10 / c0

                                Dim r115 As Double
                                ' The target point moves with l10. minDist starts at c0 + ha01, so
                                ' a pair is recorded only if it comes closer than that.
                                r115 = c0 - hf01
                                Dim r215 As Double
                                r215 = l10 - ra3temp

                                Dim xf5 As Double
                                xf5 = r21 - r115
                                Dim yf5 As Double
                                yf5 = r22 - r215

                                L45 = Math.Sqrt(xf5 ^ 2 + yf5 ^ 2)

                                If Math.Abs(L45) < Math.Abs(minDist) Then
                                    minDist = L45
                                    sBest = l10
                                    dBest = l20
                                End If
                            Next

                        Next

                    Next

                Next

                ' minDist holds the smallest distance the scan found.
                ' The best point is adopted only when that distance is below 0.0001.
                ' Otherwise l10 falls back to ramax, and l20 keeps whatever value the scan
                ' left in it.
                If Math.Abs(minDist) < 0.0001 Then
                    L45 = minDist
                    l10 = sBest
                    l20 = dBest
                Else
                    l10 = ramax
                End If
            End If

            ' These boxes feed the RadioButton2 branch below on later calls.
            Instance.TextBox107.Text = l10
            Instance.TextBox108.Text = l20

        End If

        If Instance.RadioButton2.Checked = True Then
            l1c1 = Math.Abs(Math.Tan(beta) / Math.Cos(模節))
            ' With RadioButton2 set, the stored text is parsed instead of searched, and a
            ' non-numeric entry raises InvalidCastException.
            l10 = Instance.TextBox107.Text
            l20 = Instance.TextBox108.Text
        End If

        Dim pos1 As Double
        ' The axial limits, taken relative to x0, are projected onto the inclined direction by
        ' dividing by cosγ.
        pos1 = (yMin - x0) / Math.Cos(γ)
        Dim pos2 As Double
        pos2 = (yMax - x0) / Math.Cos(γ)
        rb = rb2
        Dim raTip As Double
        raTip = c0 + ha01 * 1
        rfRoot = c0 - hf01 * 1
        Dim dTip As Double
        ' dTip is the difference in roll length on the base-circle tangent between the tip radius
        ' and c0. With rb = 3, c0 = 5 and ha01 = 1 it is sqrt(27) − sqrt(16) = 1.196; an rb above
        ' c0 gives NaN.
        dTip = Math.Sqrt(raTip ^ 2 - rb ^ 2) - Math.Sqrt(c0 ^ 2 - rb ^ 2)
        lmb1 = pi / 2 - φ
        Dim rContact As Double
        ' rContact depends on the l10 chosen or read above, so it changes with the search result.
        rContact = Math.Sqrt((l10 - hf01 * l1c1) ^ 2 + (c0 - hf01) ^ 2)
        Dim dRoot As Double
        ' When the root radius lies outside rb·sinφ, dRoot is −hf01/sin(lmb1). Otherwise it is
        ' minus the smaller root s of s² − 2·c0·sin(lmb1)·s + c0² − rContact² = 0, and a negative
        ' discriminant makes it NaN.
        If Math.Abs(rfRoot) > Math.Abs(rb * Math.Cos(lmb1)) Then
            dRoot = -(c0 - rfRoot) / Math.Sin(lmb1)
        Else
            dRoot = -((2 * c0 * Math.Sin(lmb1) - Math.Sqrt((2 * c0 * Math.Sin(lmb1)) ^ 2 - 4 * (c0 ^ 2 - rContact ^ 2))) / 2)
        End If

        Dim start1 As Double
        ' With γ = 0 the start positions fall back to the axial limits relative to x0, which
        ' avoids dividing by sin 0; otherwise they are the tip and root distances divided by sinγ
        ' with their signs reversed.
        If γ = 0 Then
            start1 = yMin - x0
        Else
            start1 = -dTip / Math.Sin(γ)
        End If
        Dim start2 As Double
        If γ = 0 Then
            start2 = yMax - x0
        Else
            start2 = -dRoot / Math.Sin(γ)
        End If

        Dim φTip As Double
        φTip = φ - dTip / rb2
        Dim φRoot As Double
        φRoot = φ - dRoot / rb2
        Dim angA1 As Double
        angA1 = φTip
        Dim angA2 As Double
        angA2 = φRoot

        Dim offsetTop As Double
        ' Each axial limit leans the tip and root distances by (y − x0)·tanγ, giving four corner
        ' angles: top or bottom, tip or root.
        offsetTop = (yMax - x0) * Math.Tan(γ)
        Dim offsetBottom As Double
        offsetBottom = (yMin - x0) * Math.Tan(γ)
        Dim dTopTip As Double
        dTopTip = offsetTop + dTip
        Dim dTopRoot As Double
        dTopRoot = offsetTop + dRoot
        Dim dBottomTip As Double
        dBottomTip = offsetBottom + dTip
        Dim dBottomRoot As Double
        dBottomRoot = offsetBottom + dRoot
        Dim φTopTip As Double
        φTopTip = φ - dTopTip / rb2
        Dim φTopRoot As Double
        φTopRoot = φ - dTopRoot / rb2
        Dim φBottomTip As Double
        φBottomTip = φ - dBottomTip / rb2
        Dim φBottomRoot As Double
        φBottomRoot = φ - dBottomRoot / rb2

        ' angB defaults to top-tip and bottom-root. It swaps to top-root and bottom-tip for 歯幅 = 1
        ' with 仕様 = 1, for 歯幅 = 2 with 仕様 = −1 when RadioButton28 and RadioButton27 are both
        ' checked, and for 歯幅 = 2 with 仕様 = 1 when they are not both checked. The ElseIf hangs on
        ' the outer test, so with both buttons checked 歯幅 = 2 and 仕様 = 1 keep the default.
        Dim angB1 As Double
        angB1 = φTopTip
        Dim angB2 As Double
        angB2 = φBottomRoot
        If 歯幅 = 1 And 仕様 = 1 Then
            angB1 = φTopRoot
            angB2 = φBottomTip
        End If
        If ホーム.Instance.RadioButton28.Checked And ホーム.Instance.RadioButton27.Checked Then
            If 歯幅 = 2 And 仕様 = -1 Then
                angB1 = φTopRoot
                angB2 = φBottomTip
            End If
        ElseIf 歯幅 = 2 And 仕様 = 1 Then
            angB1 = φTopRoot
            angB2 = φBottomTip
        End If

        ' The inputs have not changed since the first computation, so these corner angles come out
        ' the same; angC to angF are fixed pairings of the corners that do not depend on 歯幅 or 仕様.
        dBottomTip = offsetBottom + dTip
        dBottomRoot = offsetBottom + dRoot
        φBottomTip = φ - dBottomTip / rb2
        φBottomRoot = φ - dBottomRoot / rb2
        Dim angC1 As Double
        angC1 = φBottomTip
        Dim angC2 As Double
        angC2 = φBottomRoot
        dTopTip = offsetTop + dTip
        dTopRoot = offsetTop + dRoot
        φTopTip = φ - dTopTip / rb2
        φTopRoot = φ - dTopRoot / rb2
        Dim angD1 As Double
        angD1 = φTopTip
        Dim angD2 As Double
        angD2 = φTopRoot
        Dim angE1 As Double
        angE1 = φTopTip
        Dim angE2 As Double
        angE2 = φBottomTip
        Dim angF1 As Double
        angF1 = φTopRoot
        Dim angF2 As Double
        angF2 = φBottomRoot

        Dim rot1 As Double
        rot1 = a90
        Dim rot2 As Double
        rot2 = a01

        ' When 歯数 is 5, angB follows the rotation angles instead of the corners: φ − a01 and φ −
        ' a90.
        If 歯数 = 5 Then
            angB1 = φ - rot2
            angB2 = φ - rot1
        End If

        ' Each value goes to its own box, and CalculateSimpleVariableRange reads the same boxes
        ' with the same pairing, so a box's meaning must change in both methods together.
        Instance.TextBox105.Text = pos1
        Instance.TextBox106.Text = pos2
        Instance.TextBox111.Text = angA1
        Instance.TextBox112.Text = angA2
        Instance.TextBox103.Text = angB1
        Instance.TextBox104.Text = angB2
        Instance.TextBox101.Text = rot1
        Instance.TextBox102.Text = rot2
        Instance.TextBox99.Text = start1
        Instance.TextBox100.Text = start2
        Instance.TextBox97.Text = angC1
        Instance.TextBox98.Text = angC2
        Instance.TextBox95.Text = angD1
        Instance.TextBox96.Text = angD2
        Instance.TextBox93.Text = angE1
        Instance.TextBox94.Text = angE2
        Instance.TextBox91.Text = angF1
        Instance.TextBox92.Text = angF2
        Instance.TextBox89.Text = ε
        Instance.TextBox90.Text = εα
        Instance.TextBox86.Text = r2ytop
        Instance.TextBox84.Text = R1ymax
        Instance.TextBox85.Text = rb2

        ' Slots used: 1 start1, 2–3 pos, 4–5 angB, 10–11 rot, 12–19 angC–angF, 28 start2, 29 ε, 30
        ' r2ytop, 31 R1ymax, 32 rb2, 33 εα, 35–36 angA. Every other slot of the 101 is 0.
        Dim result(100) As Double
        result(2) = pos1
        result(3) = pos2
        result(35) = angA1
        result(36) = angA2
        result(4) = angB1
        result(5) = angB2
        result(10) = rot1
        result(11) = rot2
        result(1) = start1
        result(28) = start2
        result(12) = angC1
        result(13) = angC2
        result(14) = angD1
        result(15) = angD2
        result(16) = angE1
        result(17) = angE2
        result(18) = angF1
        result(19) = angF2
        result(29) = ε
        result(33) = εα
        result(30) = r2ytop
        result(31) = R1ymax
        result(32) = rb2
        Return result
    End Function

    ''' <summary>
    ''' Returns the CalculateVariableRange layout without recomputing anything: each value is parsed
    ''' from the box that method wrote it to, so an edited box changes the result, and text that is
    ''' not a number raises InvalidCastException.
    ''' </summary>
    Function CalculateSimpleVariableRange() As Double()

        Dim pos1 As Double
        pos1 = Instance.TextBox105.Text
        Dim pos2 As Double
        pos2 = Instance.TextBox106.Text
        Dim angA1 As Double
        angA1 = Instance.TextBox111.Text
        Dim angA2 As Double
        angA2 = Instance.TextBox112.Text
        Dim angB1 As Double
        angB1 = Instance.TextBox103.Text
        Dim angB2 As Double
        angB2 = Instance.TextBox104.Text
        Dim rot1 As Double
        rot1 = Instance.TextBox101.Text
        Dim rot2 As Double
        rot2 = Instance.TextBox102.Text
        Dim start1 As Double
        start1 = Instance.TextBox99.Text
        Dim start2 As Double
        start2 = Instance.TextBox100.Text
        Dim angC1 As Double
        angC1 = Instance.TextBox97.Text
        Dim angC2 As Double
        angC2 = Instance.TextBox98.Text
        Dim angD1 As Double
        angD1 = Instance.TextBox95.Text
        Dim angD2 As Double
        angD2 = Instance.TextBox96.Text
        Dim angE1 As Double
        angE1 = Instance.TextBox93.Text
        Dim angE2 As Double
        angE2 = Instance.TextBox94.Text
        Dim angF1 As Double
        angF1 = Instance.TextBox91.Text
        Dim angF2 As Double
        angF2 = Instance.TextBox92.Text
        Dim ε As Double
        ε = Instance.TextBox89.Text
        Dim εα As Double
        εα = Instance.TextBox90.Text
        Dim r2ytop As Double
        r2ytop = Instance.TextBox86.Text
        Dim R1ymax As Double
        R1ymax = Instance.TextBox84.Text
        Dim rb2 As Double
        rb2 = Instance.TextBox85.Text

        ' The slot-to-value mapping must stay identical to CalculateVariableRange's result so that
        ' callers get the same meaning from either method.
        Dim result(100) As Double
        result(2) = pos1
        result(3) = pos2
        result(35) = angA1
        result(36) = angA2
        result(4) = angB1
        result(5) = angB2
        result(10) = rot1
        result(11) = rot2
        result(1) = start1
        result(28) = start2
        result(12) = angC1
        result(13) = angC2
        result(14) = angD1
        result(15) = angD2
        result(16) = angE1
        result(17) = angE2
        result(18) = angF1
        result(19) = angF2
        result(29) = ε
        result(33) = εα
        result(30) = r2ytop
        result(31) = R1ymax
        result(32) = rb2
        Return result
    End Function

End Class
