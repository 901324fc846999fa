' Computes one point of a gear tooth surface, its derivative vectors and its unit normal for a
' pair of surface parameters, and returns them through the XKAMIAI array. Inputs come from
' XKAMIAI, from parameter arrays returned by several form singletons, and straight from text boxes
' and radio buttons on those forms, so every text box read here must hold a number CDbl can parse.
' An involute-style point is built first. Radio buttons then decide whether it is kept, replaced
' by a circular-arc modification, replaced by a straight-line modification, or replaced by one of
' the two chosen by radius. The chosen point and its derivatives are rotated by XKAMIAI(124), a
' cross product gives the normal, and a reference direction fixes the normal's sign before the
' results are written back.
Imports System.Windows

Partial Public Class 解析歯形修正
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XKAMIAI is both input and output. It is read at indices 5, 6, 8, 9, 20–23, 30–43, 61, 62 and
    ''' 124, and results go to 51–84, 100–117, 125–127 and 131–133. Passing an array ByVal still
    ''' passes its reference, so the caller sees these writes. In the formulas below, index 1 of
    ''' each vector family is the derivative with respect to RSDM and index 2 its second derivative.
    ''' Index 3 is the derivative with respect to the roll parameter XKL and index 4 its second
    ''' derivative.
    ''' </summary>
    Sub KAMIAI12C2(ByVal XKAMIAI() As Double)
        '--------------------------------------------------------------------------
        Dim RSDM, XKL, ROTA, ROTA0, PAI, XR, RSDMLE, XKL61, XKL62, TITANKOK, RSDMTE As Double
        Dim r1, r2, XRLE, XRTE, xa, xb, FI1, FI2, x11, x22, y11, y22, RA, XM, FP, RBASE As Double
        Dim VAL34, VAL34S, VAL39, VAL39S, VAL38, VAL38S, VAL40, VAL40S As Double
        Dim VAL3, VAL2, VAL4, VAL5, VAL15, VAL13 As Double
        Dim ANA5, ANA30, ANA33, ANA39, ANA36, ANA40, ANA41, ANA2, ANA10, ANA15, ANA11, ANA12, ANA25 As Double
        Dim GEAR1, GEAR11, GEAR12, GEAR13, GEAR14, GEAR14S, GEAR21, GEAR22, GEAR23, GEAR24, GEAR25, GEAR31, GEAR32, GEAR35, GEAR36 As Double
        Dim DISP48, DISP1, DISP2, DISP3, DISP5, DISP11, DISP14 As Integer
        Dim DISP4, DISP6, DISP7, DISP8, DISP9, DISP10, DISP12, DISP13, DISP49, DISP15 As Double
        Dim DISP16, DISP17, DISP18, DISP19, DISP20, DISP21, DISP22, DISP50 As Double
        Dim DISP23, DISP24, DISP25, DISP26, DISP27, DISP28, DISP29, DISP30, DISP31, DISP32 As Double
        Dim DISP33, DISP34, DISP35, DISP36, DISP37, DISP38, DISP39, DISP40, DISP41, DISP42 As Double
        Dim DISP43, DISP44, DISP45, DISP46, DISP47 As Double
        Dim DISP16S, DISP17S, DISP18S, DISP19S, DISP20S, DISP21S, DISP22S, DISP50S As Double
        Dim SPEC1, SPEC2, SPEC3, SPEC3S, SPEC4, SPEC4S, SPEC11, SPEC12, SPEC13, SPEC14, SPEC15, SPEC16, SPEC17, SPEC18, SPEC19 As Double
        Dim SPEC31, SPEC32, SPEC33, SPEC34, SPEC35, SPEC36, SPEC37, SPEC38, SPEC39, SPEC40 As Double
        Dim SPEC41, SPEC42, SPEC43, SPEC44, SPEC45, SPEC46, SPEC52, SPEC53, SPEC54, SPEC55, SPEC56, SPEC57 As Double
        Dim SPEC58, SPEC59, SPEC60, SPEC61, SPEC62, SPEC63, SPEC64, SPEC65, SPEC66, SPEC67, SPEC68, SPEC69 As Double
        Dim SPEC71, SPEC72, SPEC73, SPEC77, SPEC78, SPEC79, SPEC80, SPEC81, SPEC82, SPEC83, SPEC84, SPEC85 As Double
        Dim SPEC86, SPEC87, SPEC88, SPEC89, SPEC90, SPEC91, SPEC92 As Double
        Dim SPEC105, SPEC106, SPEC107, SPEC108, SPEC109, SPEC110, SPEC113, SPEC115, SPEC116, SPEC117, SPEC118, SPEC119 As Double
        Dim SPEC120, SPEC121, SPEC122, SPEC123, SPEC123A, SPEC124, SPEC125, SPEC126, SPEC127, SPEC128, SPEC129, SPEC130 As Double
        Dim SPEC131, SPEC132, SPEC134, SPEC135, SPEC136, SPEC137, SPEC138, SPEC139, SPEC140, SPEC141, SPEC142, SPEC143 As Double
        Dim SPEC144, SPEC148, SPEC149, SPEC154, SPEC155 As Double
        Dim SPEC204, SPEC205, SPEC206, SPEC211, SPEC212, SPEC213, SPEC214, SPEC215, SPEC216, SPEC219 As Double
        Dim SPEC220, SPEC221, SPEC222, SPEC223, SPEC224, SPEC225, SPEC226, SPEC227, SPEC228, SPEC229 As Double
        Dim SPEC230, SPEC231, SPEC232, SPEC233, SPEC234, SPEC235, SPEC236, SPEC237, SPEC238, SPEC239 As Double
        Dim SPEC240, SPEC241, SPEC242, SPEC243, SPEC244, SPEC245, SPEC246, SPEC247, SPEC248, SPEC249 As Double
        Dim SPEC250, SPEC254, SPEC255, SPEC260, SPEC261 As Double
        Dim DISPSUM As Double
        Dim TSB1, ALPRAK, BETAB, YS, YSH, TSB7, TSB8 As Double
        Dim TS1, TS2, TS3, TS4, TS5, TS6, TS7, TS8 As Double
        Dim XKLA As Double
        Dim KX0, KX1, KX2, KX3, KX4, KY0, KY1, KY2, KY3, KY4 As Double
        Dim PX0, PX1, PX2, PX3, PX4, PZ0, PZ1, PZ2, PZ3, PZ4, PY0, PY1, PY2, PY3, PY4 As Double
        Dim PXR, PYR, PXRS As Double
        Dim QX1, QX2, QX3, QX4, QY1, QY2, QY3, QY4 As Double
        Dim ROLLC, ROLLB, ROLL1, ROLL2, ROLL3, ROLL4 As Double
        Dim GX0, GX1, GX2, GX3, GX4, GX5, GY0, GY1, GY2, GY3, GY4, GY5, GZ0, GZ1, GZ2, GZ3, GZ4, GZ5 As Double
        Dim VX0, VX1, VX2, VX3, VX4, VY0, VY1, VY2, VY3, VY4 As Double
        Dim TH0, TH1, TH2, TH3, TH4 As Double
        Dim ANGMP, RCV, XMOD, RMAX, RMAXS, RMIN, RCUR, DDK As Double
        Dim ANGG, OFSG1, OFSG2, CYG, CZL, XCL, XCLE As Double
        Dim DX1, DX2, DX3, DX4, DX5, DY1, DY2, DY3, DY4, DY5, DA1, DA2, DA3, DA4 As Double
        Dim SX0, SX1, SX2, SX3, SX4, SY0, SY1, SY2, SY3, SY4, SZ0, SZ1, SZ2, SZ3, SZ4 As Double
        Dim LX0, LX1, LX2, LX3, LX4, LY0, LY1, LY2, LY3, LY4 As Double
        Dim TX0, TX1, TX2, TX3, TX4, TY0, TY1, TY2, TY3, TY4, TZ0, TZ1, TZ2, TZ3, TZ4 As Double
        Dim RX0, RY0, RZ0, RX1, RY1, RZ1, RX3, RY3, RZ3 As Double
        Dim ISW As Integer
        Dim NX, NY, NZ, NLEN, UNX, UNY, UNZ As Double
        Dim DLT, DLTB, AX, AY, AZ, WX, WY, WZ, CX, CY, CZ As Double
        Dim AMX, AMY, AMZ, WMX, WMY, WMZ, CLEN, EX, EY, EZ, DOTN As Double
        Dim XK55, XK56, XK62, XK63, XK64, XK65, XK66, XK67, XK68, XK69, XK71, XK74, XK76, XK81 As Double

        ' RSDM is the first surface parameter. It becomes KY0, and in the helical branches the
        ' height of the point is PY0 = RSDM·cos BETAB.
        RSDM = XKAMIAI(5)
        XKL = XKAMIAI(6)
        ROTA = XKAMIAI(124)
        ' ROTA0 keeps the incoming XKAMIAI(124). ROTA itself is overwritten and then zeroed below,
        ' and ROTA0 is restored for the final rotation and stored back in XKAMIAI(54).
        ROTA0 = ROTA
        PAI = 3.14159265358979
        XR = XKAMIAI(20)
        RSDMLE = XKAMIAI(21)
        XKL61 = XKAMIAI(61)
        XKL62 = XKAMIAI(62)
        TITANKOK = XKAMIAI(22)
        RSDMTE = XKAMIAI(23)

        r1 = XKAMIAI(30)
        r2 = XKAMIAI(31)
        XRLE = XKAMIAI(32)
        XRTE = XKAMIAI(33)
        xa = XKAMIAI(34)
        xb = XKAMIAI(35)
        FI1 = XKAMIAI(36)
        FI2 = XKAMIAI(37)
        x11 = XKAMIAI(38)
        x22 = XKAMIAI(39)
        y11 = XKAMIAI(40)
        y22 = XKAMIAI(41)

        RA = XKAMIAI(42)
        XM = XKAMIAI(43)

        FP = XKAMIAI(8)
        RBASE = XKAMIAI(9)

        ' Degrees to radians, so 30 becomes 0.5236. CDbl throws InvalidCastException when the box
        ' text is not a number, which ends the whole calculation.
        ROTA = CDbl(HomeDetailSettings2Form.Instance.TextBox62.Text)
        ROTA = ROTA * PAI / 180
        VAL34 = CDbl(HomeDetailSettings2Form.Instance.TextBox34.Text)
        VAL39 = CDbl(HomeDetailSettings2Form.Instance.TextBox39.Text)
        VAL38 = CDbl(HomeDetailSettings2Form.Instance.TextBox38.Text)
        VAL40 = CDbl(HomeDetailSettings2Form.Instance.TextBox40.Text)
        VAL34S = VAL34
        VAL39S = VAL39
        VAL38S = VAL38
        VAL40S = VAL40

        Dim ANA(60) As Double
        ' Assigning the returned array replaces the reference, so the declared bound of 60 does
        ' not limit the result. Only the indices listed are read.
        ANA = ホーム.Instance.解析設定()
        ANA5 = ANA(5)
        ANA30 = ANA(30)
        ANA33 = ANA(33)
        ANA39 = ANA(39)
        ANA36 = ANA(36)
        ANA40 = ANA(40)
        ANA41 = ANA(41)
        ANA2 = ANA(2)
        ANA10 = ANA(10)
        ANA15 = ANA(15)
        ANA11 = ANA(11)
        ANA12 = ANA(12)
        ANA25 = ANA(25)
        VAL3 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        VAL2 = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        VAL4 = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        VAL5 = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        Dim GEAR(60) As Double
        GEAR = 設定歯車設定.Instance.歯車設定()
        GEAR1 = GEAR(1)
        GEAR11 = GEAR(11)
        GEAR12 = GEAR(12)
        GEAR13 = GEAR(13)
        GEAR14 = GEAR(14)
        GEAR14S = GEAR14
        GEAR21 = GEAR(21)
        GEAR22 = GEAR(22)
        GEAR23 = GEAR(23)
        GEAR24 = GEAR(24)
        GEAR25 = GEAR(25)
        GEAR31 = GEAR(31)
        GEAR32 = GEAR(32)
        GEAR35 = GEAR(35)
        GEAR36 = GEAR(36)

        Dim DISP(60) As Double
        DISP = 設定表示設定.Instance.表示設定()
        ' CInt rounds halves to even, so a stored 2.5 becomes 2 and 3.5 becomes 4.
        DISP48 = CInt(DISP(48))
        DISP1 = CInt(DISP(1))
        DISP2 = CInt(DISP(2))
        DISP3 = CInt(DISP(3))
        DISP4 = DISP(4)
        DISP5 = CInt(DISP(5))
        DISP6 = DISP(6)
        DISP7 = DISP(7)
        DISP8 = DISP(8)
        DISP9 = DISP(9)
        DISP10 = DISP(10)
        DISP11 = CInt(DISP(11))
        DISP12 = DISP(12)
        DISP13 = DISP(13)
        DISP49 = DISP(49)
        DISP14 = CInt(DISP(14))
        DISP15 = DISP(15)
        DISP16 = DISP(16)
        DISP17 = DISP(17)
        DISP18 = DISP(18)
        DISP19 = DISP(19)
        DISP20 = DISP(20)
        DISP21 = DISP(21)
        DISP22 = DISP(22)
        DISP50 = DISP(50)
        DISP23 = DISP(23)
        DISP24 = DISP(24)
        DISP25 = DISP(25)
        DISP26 = DISP(26)
        DISP27 = DISP(27)
        DISP28 = DISP(28)
        DISP29 = DISP(29)
        DISP30 = DISP(30)
        DISP31 = DISP(31)
        DISP32 = DISP(32)
        DISP33 = DISP(33)
        DISP34 = DISP(34)
        DISP35 = DISP(35)
        DISP36 = DISP(36)
        DISP37 = DISP(37)
        DISP38 = DISP(38)
        DISP39 = DISP(39)
        DISP40 = DISP(40)
        DISP41 = DISP(41)
        DISP42 = DISP(42)
        DISP43 = DISP(43)
        DISP44 = DISP(44)
        DISP45 = DISP(45)
        DISP46 = DISP(46)
        DISP47 = DISP(47)
        DISP16S = DISP16
        DISP17S = DISP17
        DISP18S = DISP18
        DISP19S = DISP19
        DISP20S = DISP20
        DISP21S = DISP21
        DISP22S = DISP22
        DISP50S = DISP50

        Dim SPEC(300) As Double
        ' As with ANA, the declared size is replaced by whatever array BuildGearParameters
        ' returns. It must have at least 269 elements, because index 268 is read.
        SPEC = 設計諸元設計.Instance.BuildGearParameters()
        SPEC11 = SPEC(11)
        SPEC1 = SPEC(1)
        SPEC3 = SPEC(3)
        SPEC3S = SPEC3
        SPEC4 = SPEC(4)
        SPEC4S = SPEC4
        SPEC12 = SPEC(12)
        SPEC13 = SPEC(13)
        SPEC14 = SPEC(14)
        SPEC15 = SPEC(15)
        SPEC16 = SPEC(16)
        SPEC17 = SPEC(17)
        SPEC18 = SPEC(18)
        SPEC19 = SPEC(19)
        XMOD = SPEC(20)
        SPEC2 = SPEC(2)
        SPEC31 = SPEC(31)
        SPEC32 = SPEC(32)
        SPEC33 = SPEC(33)
        SPEC34 = SPEC(34)
        SPEC35 = SPEC(35)
        SPEC36 = SPEC(36)
        SPEC37 = SPEC(37)
        SPEC38 = SPEC(38)
        SPEC41 = SPEC(41)
        SPEC42 = SPEC(42)
        SPEC43 = SPEC(43)
        SPEC44 = SPEC(44)
        SPEC45 = SPEC(45)
        SPEC46 = SPEC(46)
        SPEC39 = SPEC(39)
        SPEC40 = SPEC(40)
        SPEC52 = SPEC(52)
        SPEC53 = SPEC(53)
        SPEC54 = SPEC(54)
        SPEC55 = SPEC(55)
        SPEC58 = SPEC(58)
        SPEC59 = SPEC(59)
        SPEC60 = SPEC(60)
        SPEC61 = SPEC(61)
        SPEC62 = SPEC(62)
        SPEC63 = SPEC(63)
        SPEC64 = SPEC(64)
        SPEC65 = SPEC(65)
        SPEC66 = SPEC(66)
        SPEC67 = SPEC(67)
        SPEC68 = SPEC(68)
        SPEC69 = SPEC(69)
        SPEC73 = SPEC(73)
        SPEC71 = SPEC(71)
        SPEC72 = SPEC(72)
        SPEC56 = SPEC(56)
        SPEC57 = SPEC(57)
        SPEC77 = SPEC(77)
        SPEC78 = SPEC(78)
        SPEC79 = SPEC(79)
        SPEC80 = SPEC(80)
        SPEC81 = SPEC(81)
        SPEC82 = SPEC(82)
        SPEC83 = SPEC(83)
        SPEC84 = SPEC(84)
        SPEC85 = SPEC(85)
        SPEC86 = SPEC(86)
        SPEC87 = SPEC(87)
        SPEC88 = SPEC(88)
        SPEC89 = SPEC(89)
        SPEC90 = SPEC(90)
        SPEC91 = SPEC(91)
        SPEC92 = SPEC(92)
        ' When a variable is read twice, the later read is the one that remains. For example,
        ' SPEC85 ends up holding SPEC(101) and SPEC33 ends up holding SPEC(111). Of all these
        ' values, only SPEC1, SPEC11, SPEC12, SPEC17 and SPEC19 feed the geometry below.
        SPEC85 = SPEC(101)
        SPEC78 = SPEC(102)
        SPEC79 = SPEC(103)
        SPEC80 = SPEC(104)
        SPEC105 = SPEC(105)
        SPEC106 = SPEC(106)
        SPEC107 = SPEC(107)
        SPEC108 = SPEC(108)
        SPEC109 = SPEC(109)
        SPEC110 = SPEC(110)
        SPEC33 = SPEC(111)
        SPEC34 = SPEC(112)
        SPEC113 = SPEC(113)
        SPEC115 = SPEC(115)
        SPEC116 = SPEC(116)
        SPEC117 = SPEC(117)
        SPEC118 = SPEC(118)
        SPEC119 = SPEC(119)
        SPEC120 = SPEC(120)
        SPEC121 = SPEC(121)
        SPEC122 = SPEC(122)
        SPEC123 = SPEC(123)
        SPEC124 = SPEC(124)
        SPEC125 = SPEC(125)
        SPEC126 = SPEC(126)
        SPEC127 = SPEC(127)
        SPEC128 = SPEC(128)
        SPEC129 = SPEC(129)
        SPEC130 = SPEC(130)
        SPEC131 = SPEC(131)
        SPEC132 = SPEC(132)
        SPEC123A = SPEC(123)
        SPEC134 = SPEC(134)
        SPEC135 = SPEC(135)
        SPEC136 = SPEC(136)
        SPEC137 = SPEC(137)
        SPEC138 = SPEC(138)
        SPEC139 = SPEC(139)
        SPEC140 = SPEC(140)
        SPEC141 = SPEC(141)
        SPEC142 = SPEC(142)
        SPEC143 = SPEC(143)
        SPEC144 = SPEC(144)
        SPEC123A = SPEC(145)
        SPEC134 = SPEC(146)
        SPEC135 = SPEC(147)
        SPEC148 = SPEC(148)
        SPEC149 = SPEC(149)
        SPEC144 = SPEC(150)
        SPEC131 = SPEC(151)
        SPEC132 = SPEC(152)
        SPEC140 = SPEC(153)
        SPEC154 = SPEC(154)
        SPEC155 = SPEC(155)
        SPEC155 = SPEC(156)
        SPEC140 = SPEC(157)
        SPEC135 = SPEC(158)
        SPEC135 = SPEC(159)
        SPEC148 = SPEC(160)
        SPEC140 = SPEC(161)
        SPEC154 = SPEC(162)
        SPEC204 = SPEC(204)
        SPEC205 = SPEC(205)
        SPEC206 = SPEC(206)
        SPEC89 = SPEC(207)
        SPEC82 = SPEC(208)
        SPEC83 = SPEC(209)
        SPEC84 = SPEC(210)
        SPEC211 = SPEC(211)
        SPEC212 = SPEC(212)
        SPEC213 = SPEC(213)
        SPEC214 = SPEC(214)
        SPEC215 = SPEC(215)
        SPEC216 = SPEC(216)
        SPEC35 = SPEC(217)
        SPEC36 = SPEC(218)
        SPEC219 = SPEC(219)
        SPEC220 = SPEC(220)
        SPEC221 = SPEC(221)
        SPEC222 = SPEC(222)
        SPEC223 = SPEC(223)
        SPEC224 = SPEC(224)
        SPEC225 = SPEC(225)
        SPEC226 = SPEC(226)
        SPEC227 = SPEC(227)
        SPEC228 = SPEC(228)
        SPEC229 = SPEC(229)
        SPEC230 = SPEC(230)
        SPEC231 = SPEC(231)
        SPEC232 = SPEC(232)
        SPEC233 = SPEC(233)
        SPEC234 = SPEC(234)
        SPEC235 = SPEC(235)
        SPEC236 = SPEC(236)
        SPEC237 = SPEC(237)
        SPEC238 = SPEC(238)
        SPEC239 = SPEC(239)
        SPEC240 = SPEC(240)
        SPEC241 = SPEC(241)
        SPEC242 = SPEC(242)
        SPEC243 = SPEC(243)
        SPEC244 = SPEC(244)
        SPEC245 = SPEC(245)
        SPEC246 = SPEC(246)
        SPEC247 = SPEC(247)
        SPEC248 = SPEC(248)
        SPEC249 = SPEC(249)
        SPEC250 = SPEC(250)
        SPEC239 = SPEC(251)
        SPEC240 = SPEC(252)
        SPEC241 = SPEC(253)
        SPEC254 = SPEC(254)
        SPEC255 = SPEC(255)
        SPEC250 = SPEC(256)
        SPEC237 = SPEC(257)
        SPEC238 = SPEC(258)
        SPEC246 = SPEC(259)
        SPEC260 = SPEC(260)
        SPEC261 = SPEC(261)
        SPEC261 = SPEC(262)
        SPEC246 = SPEC(263)
        SPEC241 = SPEC(264)
        SPEC241 = SPEC(265)
        SPEC254 = SPEC(266)
        SPEC246 = SPEC(267)
        SPEC260 = SPEC(268)

        ' Example: DISP13 = 1, GEAR12 = −1 and DISP49 = 0.5 give DISPSUM = 0.5.
        DISPSUM = DISP13 + GEAR12 * DISP49
        Select Case GEAR14S
            Case 5
                DISPSUM = DISP13 + GEAR12 * DISP49
        End Select

        Dim TSB(45) As Double
        ' TSB(3) replaces the base radius read from XKAMIAI(9). ALPRAK and BETAB from this array
        ' are the angles used in every formula below, while YS and YSH are recomputed from SPEC17
        ' and SPEC19 before they are used.
        TSB = 設計各種.Instance.ToothSurfaceSpecificationB()
        TSB1 = TSB(1)
        ALPRAK = TSB(2)
        RBASE = TSB(3)
        BETAB = TSB(4)
        YS = TSB(5)
        YSH = TSB(6)
        TSB7 = TSB(7)
        TSB8 = TSB(8)

        Dim TS(45) As Double
        TS = 設計各種.Instance.歯面諸元()
        TS1 = TS(1)
        TS2 = TS(2)
        TS3 = TS(3)
        TS4 = TS(4)
        TS5 = TS(5)
        TS6 = TS(6)
        TS7 = TS(7)
        TS8 = TS(8)

        ' The K vectors describe the start point in parameter space. K0 = (0, RSDM), K1 = (0, 1)
        ' is its derivative with respect to RSDM, and K2 to K4 are zero. XKLA is the roll
        ' parameter used in every rotation below.
        XKLA = XKL
        ROTA = 0
        KX0 = 0
        KY0 = RSDM
        KX1 = 0
        KY1 = 1
        KX2 = 0
        KY2 = 0
        KX3 = 0
        KY3 = 0
        KX4 = 0
        KY4 = 0

        ' Example: SPEC17 = 50, RBASE = 46.985 and ALPRAK = 0.3491 give (50 − 16.070) / 0.9397 =
        ' 36.108.
        YS = (SPEC17 - RBASE * Math.Sin(ALPRAK)) / Math.Cos(ALPRAK)
        YSH = SPEC19
        ' K is rotated by BETAB with its x component negated, then shifted by (YS, YSH). Example:
        ' KY0 = 10 and BETAB = 0.2 give PX0 = YS − 1.987 and PY0 = YSH + 9.801.
        PX0 = -KX0 * Math.Cos(BETAB) - KY0 * Math.Sin(BETAB) + YS
        PZ0 = 0
        PY0 = -KX0 * Math.Sin(BETAB) + KY0 * Math.Cos(BETAB) + YSH
        ' ROLLC is the length rolled along the base circle between ALPRAK and XKLA. Example:
        ' 46.985 × (0.3491 − 0.2) = 7.005.
        ROLLC = RBASE * (ALPRAK - XKLA)
        PXR = PX0 + ROLLC
        PYR = PY0
        ' The derivative vectors use the same rotation but drop the YS/YSH shift, because a
        ' constant shift has zero derivative.
        PX1 = -KX1 * Math.Cos(BETAB) - KY1 * Math.Sin(BETAB)
        PZ1 = 0
        PY1 = -KX1 * Math.Sin(BETAB) + KY1 * Math.Cos(BETAB)
        PX2 = -KX2 * Math.Cos(BETAB) - KY2 * Math.Sin(BETAB)
        PZ2 = 0
        PY2 = -KX2 * Math.Sin(BETAB) + KY2 * Math.Cos(BETAB)
        ' The Q copies hold the first and second derivatives before the circle mapping and are
        ' written to XKAMIAI(70)–(75). Each later branch overwrites QX1–QX4 with its own values.
        QX1 = PX1
        QY1 = PY1
        QX2 = PX2
        QY2 = PY2
        PX3 = -KX3 * Math.Cos(BETAB) - KY3 * Math.Sin(BETAB)
        PZ3 = 0
        PY3 = -KX3 * Math.Sin(BETAB) + KY3 * Math.Cos(BETAB)
        PX4 = -KX4 * Math.Cos(BETAB) - KY4 * Math.Sin(BETAB)
        PZ4 = 0
        PY4 = -KX4 * Math.Sin(BETAB) + KY4 * Math.Cos(BETAB)
        QX3 = PX3
        QY3 = PY3
        QX4 = PX4
        QY4 = PY4

        ROLLC = RBASE * (ALPRAK - XKLA)
        ' G0 is the point u = PX0 + ROLLC along the tangent, with RBASE as the radial part,
        ' rotated by −XKLA. Its radius is √(u² + RBASE²), which depends only on u. Example: u =
        ' 7.005 and RBASE = 46.985 give a radius of 47.505.
        GX0 = (PX0 + ROLLC) * Math.Cos(XKLA) + RBASE * Math.Sin(XKLA)
        GY0 = -(PX0 + ROLLC) * Math.Sin(XKLA) + RBASE * Math.Cos(XKLA)
        GZ0 = PY0
        ROLL1 = 0
        GX1 = PX1 * Math.Cos(XKLA)
        GY1 = -PX1 * Math.Sin(XKLA)
        GZ1 = PY1
        ROLL3 = -RBASE
        ' G3 is the derivative of G0 with respect to XKLA. Here u changes by ROLL3 = −RBASE, so
        ' the RBASE·cos XKLA terms cancel, leaving GX3 = −u·sin XKLA and GY3 = −u·cos XKLA.
        GX3 = (PX3 + ROLL3) * Math.Cos(XKLA) - (PX0 + ROLLC) * Math.Sin(XKLA) + RBASE * Math.Cos(XKLA)
        GY3 = -(PX3 + ROLL3) * Math.Sin(XKLA) - (PX0 + ROLLC) * Math.Cos(XKLA) - RBASE * Math.Sin(XKLA)
        GZ3 = PY3

        ' This branch builds the same involute point V0, then also rotates it about Z by TH0 =
        ' PY0·tan BETAB / RBASE, so the point twists with height. ROTA is 0 at this point, so
        ' ROLLB equals ROLLC.
        If HomeDetailSettings2Form.Instance.RadioButton27.Checked = True Then
            PX0 = (SPEC17 - RBASE * Math.Sin(ALPRAK)) / Math.Cos(ALPRAK)
            PZ0 = 0
            PX1 = 0
            PZ1 = 0
            PX2 = 0
            PZ2 = 0
            PX3 = 0
            PZ3 = 0
            PX4 = 0
            PZ4 = 0
            ROLLB = RBASE * (ROTA + ALPRAK - XKLA)
            ROLL1 = 0
            ROLL2 = 0
            ROLL3 = -RBASE
            ROLL4 = 0
            VX0 = (PX0 + ROLLB) * Math.Cos(XKLA) + RBASE * Math.Sin(XKLA)
            VY0 = -(PX0 + ROLLB) * Math.Sin(XKLA) + RBASE * Math.Cos(XKLA)
            VX1 = 0
            VY1 = 0
            VX2 = 0
            VY2 = 0
            ' V3 is the first and V4 the second derivative of V0 with respect to XKLA. For
            ' example, VX4 = RBASE·sin XKLA − u·cos XKLA comes from differentiating VX3 with
            ' du/dXKLA = −RBASE.
            VX3 = -(PX0 + ROLLB) * Math.Sin(XKLA)
            VY3 = -(PX0 + ROLLB) * Math.Cos(XKLA)
            VX4 = RBASE * Math.Sin(XKLA) - (PX0 + ROLLB) * Math.Cos(XKLA)
            VY4 = RBASE * Math.Cos(XKLA) + (PX0 + ROLLB) * Math.Sin(XKLA)
            PXR = PX0 + ROLLB
            PXRS = PXR
            QX1 = 0
            QX2 = 0
            QX3 = -RBASE
            QX4 = 0
            KY0 = RSDM
            PY0 = KY0 * Math.Cos(BETAB)
            ' RBASE must be nonzero here and in every later TH expression. Example: PY0 = 9.801
            ' and BETAB = 0.2 give TH0 = 9.801 × 0.2027 / 46.985 = 0.0423 rad.
            TH0 = PY0 * Math.Tan(BETAB) / RBASE
            GX0 = VX0 * Math.Cos(TH0) - VY0 * Math.Sin(TH0)
            GY0 = VX0 * Math.Sin(TH0) + VY0 * Math.Cos(TH0)
            GZ0 = PY0
            KY1 = 1
            PY1 = Math.Cos(BETAB)
            TH1 = PY1 * Math.Tan(BETAB) / RBASE
            ' TH0 grows with RSDM at rate TH1. The RSDM derivative is therefore V0 rotated by TH0
            ' plus a quarter turn, then scaled by TH1.
            GX1 = -VX0 * Math.Sin(TH0) * TH1 - VY0 * Math.Cos(TH0) * TH1
            GY1 = VX0 * Math.Cos(TH0) * TH1 - VY0 * Math.Sin(TH0) * TH1
            GZ1 = PY1
            KY3 = 0
            PY3 = 0
            TH3 = 0
            ' TH0 does not depend on XKLA, so the XKLA derivative is just V3 rotated by TH0.
            GX3 = VX3 * Math.Cos(TH0) - VY3 * Math.Sin(TH0)
            GY3 = VX3 * Math.Sin(TH0) + VY3 * Math.Cos(TH0)
            GZ3 = PY3
        End If

        ' Near the roll angle stored in XKAMIAI(62) (within 0.001 rad), PX0 is recomputed from the
        ' K values and the profile offset (SPEC17 − RBASE·sin ALPRAK) / cos ALPRAK, without the YS value that may have been set above.
        If Math.Abs(XKLA - XKL62) < 0.001 Then
            PX0 = -KX0 * Math.Cos(BETAB) - KY0 * Math.Sin(BETAB) + (SPEC17 - RBASE * Math.Sin(ALPRAK)) / Math.Cos(ALPRAK)
        End If

        GZ0 = PY0
        ' ANGMP is converted to radians, and each of the two checked radio buttons negates it, so
        ' with both checked the sign returns to positive. It is used only by the straight-line
        ' branch, as ANGG − ANGMP.
        ANGMP = CDbl(HomeDetailSettings2Form.Instance.TextBox22.Text)
        ANGMP = PAI * ANGMP / 180
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then ANGMP = -ANGMP
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then ANGMP = -ANGMP
        RCV = CDbl(HomeDetailSettings2Form.Instance.TextBox17.Text)

        ' A zero helix angle becomes 0.00001 for every later step, including the twist angles in
        ' both modification branches.
        If BETAB = 0 Then BETAB = 0.00001
        ' The module from this text box replaces the value read from SPEC(20).
        XMOD = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        VAL15 = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
        VAL13 = CDbl(設計基本諸元設計.Instance.TextBox13.Text)

        ' Example: SPEC17 = 50 and XMOD = 2 give RMAX = 52. With the other option, VAL15 = 0.1 and
        ' VAL13 = 0.05 give 52 + 0.3 = 52.3.
        If 設定表示設定.Instance.RadioButton41.Checked = True Then
            RMAX = SPEC17 + XMOD
        Else
            RMAX = SPEC17 + XMOD + (VAL15 + VAL13) * XMOD
        End If
        RMAXS = RMAX

        ' Example: RMAX = 52.3, DDK = 0.5 and XMOD = 2 give RMIN = 51.3. RadioButton34 collapses
        ' the band, so only points at RMAX or beyond pass the gate.
        DDK = CDbl(HomeDetailSettings2Form.Instance.TextBox23.Text)
        RMIN = RMAX - DDK * XMOD
        If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then RMIN = RMAX

        ' RCUR is the radius of whichever G0 was built above, either the plain involute point or
        ' the twisted one.
        RCUR = Math.Sqrt(GX0 ^ 2 + GY0 ^ 2)

        '　B　RIGHT
        'RIGHT     TOOTH
        If ホーム.Instance.RadioButton32.Checked = True And RCUR >= RMIN Then
            If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Or HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then

                ' GEAR12 multiplies ANGG and OFSG2 but not OFSG1, so GEAR12 = −1 mirrors the angle
                ' and the second offset.
                ANGG = GEAR12 * CDbl(HomeDetailSettings2Form.Instance.TextBox132.Text)
                OFSG1 = CDbl(HomeDetailSettings2Form.Instance.TextBox124.Text)
                OFSG2 = GEAR12 * CDbl(HomeDetailSettings2Form.Instance.TextBox126.Text)
                CYG = CDbl(HomeDetailSettings2Form.Instance.TextBox91.Text)

                ROTA = 0
                ' Example: PX0 = 50 × 0.9397 = 46.985, and ROLLB = 7.005 gives PXR = 53.99. With
                ' ANGG = 0.3 and XKLA = 0.2, XCL = 5.399.
                PX0 = SPEC17 * Math.Cos(ALPRAK)
                ROLLB = RBASE * (ALPRAK - XKLA)
                PXR = PX0 + ROLLB
                XCL = Math.Abs(PXR * (ANGG - XKLA))

                ' Negating XCL moves the arc offset to the other side.
                If 設定歯車設定.Instance.RadioButton35.Checked = True Then XCL = -XCL

                ' XCL is turned into an angle on a circle of radius RCV, and D1 is the point on
                ' that circle measured from its tangent at the origin. Example: RCV = 100, CYG = 1
                ' and XCL = 5.399 give XCLE = 0.05399, DX1 = −0.1457 and DY1 = 5.396.
                XCLE = XCL / RCV
                XCLE = XCLE * CYG
                DX1 = RCV * Math.Cos(XCLE) - RCV
                DY1 = RCV * Math.Sin(XCLE)
                ' QX1 and QX2 are zero, so DA1 and DA2 are zero and D2 and D3 vanish. They keep
                ' the chain-rule form of the first and second RSDM derivatives.
                QX1 = 0
                DA1 = CYG * Math.Abs(QX1 * (ANGG - XKLA)) / RCV
                DX2 = -RCV * Math.Sin(XCLE) * DA1
                DY2 = RCV * Math.Cos(XCLE) * DA1
                QX2 = 0
                DA2 = CYG * Math.Abs(QX2 * (ANGG - XKLA)) / RCV
                DX3 = -RCV * Math.Cos(XCLE) * DA1 * DA1 - RCV * Math.Sin(XCLE) * DA2
                DY3 = -RCV * Math.Sin(XCLE) * DA1 * DA1 + RCV * Math.Cos(XCLE) * DA2
                QX3 = -RBASE
                ' XCL is ±|PXR·(ANGG - XKLA)|, so its derivatives take the sign of XCL times that of
                ' PXR·(ANGG - XKLA).
                DA3 = CYG * Math.Sign(XCL * PXR * (ANGG - XKLA)) * (QX3 * (ANGG - XKLA) - PXR) / RCV
                ' D4 is the derivative of D1 along the circle scaled by DA3. D5 adds the curvature
                ' term in DA3² and the term in DA4, giving the second XKLA derivative.
                DX4 = -RCV * Math.Sin(XCLE) * DA3
                DY4 = RCV * Math.Cos(XCLE) * DA3
                QX4 = 0
                ' With QX4 = 0 and QX3 = -RBASE, this is ±CYG * 2 * RBASE / RCV. Example: RBASE =
                ' 46.985, RCV = 100, CYG = 1 gives ±0.9397.
                DA4 = CYG * Math.Sign(XCL * PXR * (ANGG - XKLA)) * (QX4 * (ANGG - XKLA) - QX3 - QX3) / RCV
                DX5 = -RCV * Math.Cos(XCLE) * DA3 * DA3 - RCV * Math.Sin(XCLE) * DA4
                DY5 = -RCV * Math.Sin(XCLE) * DA3 * DA3 + RCV * Math.Cos(XCLE) * DA4

                ' V0 is built only from the arc offset and the two offsets. The involute point
                ' computed above affects this branch only through the RCUR gate.
                VX0 = DX1 * Math.Cos(ANGG) + DY1 * Math.Sin(ANGG) + OFSG1
                VY0 = -DX1 * Math.Sin(ANGG) + DY1 * Math.Cos(ANGG) + OFSG2
                KY0 = RSDM
                PY0 = KY0 * Math.Cos(BETAB)
                GZ0 = PY0
                ' The twist TH0 is the same as in the RadioButton27 branch, so G0 and G1 follow
                ' the same chain rule.
                TH0 = GZ0 * Math.Tan(BETAB) / RBASE
                GX0 = VX0 * Math.Cos(TH0) - VY0 * Math.Sin(TH0)
                GY0 = VX0 * Math.Sin(TH0) + VY0 * Math.Cos(TH0)

                VX1 = 0
                VY1 = 0
                KY1 = 1
                PY1 = Math.Cos(BETAB)
                GZ1 = PY1
                TH1 = GZ1 * Math.Tan(BETAB) / RBASE
                GX1 = -VX0 * Math.Sin(TH0) * TH1 - VY0 * Math.Cos(TH0) * TH1
                GY1 = VX0 * Math.Cos(TH0) * TH1 - VY0 * Math.Sin(TH0) * TH1

                ' V2 comes from D3, which is zero here. G2 is the full second RSDM derivative of
                ' the twisted point, with TH2 = 0 because PY2 = 0.
                VX2 = DX3 * Math.Cos(ANGG) + DY3 * Math.Sin(ANGG)
                VY2 = -DX3 * Math.Sin(ANGG) + DY3 * Math.Cos(ANGG)
                KY2 = 0
                PY2 = 0
                GZ2 = PY2
                TH2 = GZ2 * Math.Tan(BETAB) / RBASE
                GX2 = -VX1 * (Math.Sin(TH0) * TH1) - VX0 * (Math.Cos(TH0) * TH1 * TH1 + Math.Sin(TH0) * TH2) - VY1 * (Math.Cos(TH0) * TH1) - VY0 * (-Math.Sin(TH0) * TH1 * TH1 + Math.Cos(TH0) * TH2)
                GY2 = VX1 * (Math.Cos(TH0) * TH1) + VX0 * (-Math.Sin(TH0) * TH1 * TH1 + Math.Cos(TH0) * TH2) - VY1 * (Math.Sin(TH0) * TH1) - VY0 * (Math.Cos(TH0) * TH1 * TH1 + Math.Sin(TH0) * TH2)
                GZ2 = PY2

                ' TH0 does not depend on XKLA, so both XKLA derivatives are only rotated by TH0.
                VX3 = DX4 * Math.Cos(ANGG) + DY4 * Math.Sin(ANGG)
                VY3 = -DX4 * Math.Sin(ANGG) + DY4 * Math.Cos(ANGG)
                KY3 = 0
                PY3 = 0
                TH3 = 0
                GX3 = VX3 * Math.Cos(TH0) - VY3 * Math.Sin(TH0)
                GY3 = VX3 * Math.Sin(TH0) + VY3 * Math.Cos(TH0)

                VX4 = DX5 * Math.Cos(ANGG) + DY5 * Math.Sin(ANGG)
                VY4 = -DX5 * Math.Sin(ANGG) + DY5 * Math.Cos(ANGG)
                KY4 = 0
                PY4 = 0
                TH4 = 0
                GX4 = VX4 * Math.Cos(TH0) - VY4 * Math.Sin(TH0)
                GY4 = VX4 * Math.Sin(TH0) + VY4 * Math.Cos(TH0)

                ' Points beyond the outer radius are set to the origin. Example: with RMAXS =
                ' 52.3, a radius of 52.31 is zeroed but 52.30 is kept.
                If Math.Sqrt(GX0 ^ 2 + GY0 ^ 2) > RMAXS + 0.002 Then
                    GX0 = 0
                    GY0 = 0
                    GZ0 = 0
                End If

                ' The S snapshot holds the arc result for the radius fallback in the straight-line
                ' branch. If this branch did not run, the S values keep the default 0 of VB
                ' locals.
                SX0 = GX0
                SY0 = GY0
                SZ0 = GZ0
                SX1 = GX1
                SY1 = GY1
                SZ1 = GZ1
                SX2 = GX2
                SY2 = GY2
                SZ2 = GZ2
                SX3 = GX3
                SY3 = GY3
                SZ3 = GZ3
                SX4 = GX4
                SY4 = GY4
                SZ4 = GZ4

            End If
        End If

        '-----

        GZ0 = PY0
        ANGMP = CDbl(HomeDetailSettings2Form.Instance.TextBox22.Text)
        ANGMP = PAI * ANGMP / 180
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then ANGMP = -ANGMP
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then ANGMP = -ANGMP
        RCV = CDbl(HomeDetailSettings2Form.Instance.TextBox17.Text)

        If BETAB = 0 Then BETAB = 0.00001
        XMOD = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        VAL15 = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
        VAL13 = CDbl(設計基本諸元設計.Instance.TextBox13.Text)

        If 設定表示設定.Instance.RadioButton41.Checked = True Then
            RMAX = SPEC17 + XMOD
        Else
            RMAX = SPEC17 + XMOD + (VAL15 + VAL13) * XMOD
        End If
        RMAXS = RMAX

        ' ANGMP, RCV and RMAX are derived as above, but this RMIN uses TextBox41 instead of
        ' TextBox23.
        DDK = CDbl(HomeDetailSettings2Form.Instance.TextBox41.Text)
        RMIN = RMAX - DDK * XMOD
        If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then RMIN = RMAX

        ' RCUR is now the radius of the arc-modified point if that branch ran. If that point was
        ' zeroed, RCUR is 0 and the gate fails unless RMIN ≤ 0.
        RCUR = Math.Sqrt(GX0 ^ 2 + GY0 ^ 2)

        If ホーム.Instance.RadioButton32.Checked = True And RCUR >= RMIN Then
            ' The straight-line branch runs for RadioButton23 or RadioButton38. With RadioButton38
            ' both branches run, and the arc result in S serves as the fallback.
            If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Or HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then

                ' These values overwrite the ones from the arc branch, and they are the ones
                ' written to XKAMIAI(131)–(133).
                ANGG = GEAR12 * CDbl(HomeDetailSettings2Form.Instance.TextBox122.Text)
                OFSG1 = CDbl(HomeDetailSettings2Form.Instance.TextBox150.Text)
                OFSG2 = GEAR12 * CDbl(HomeDetailSettings2Form.Instance.TextBox148.Text)
                CZL = CDbl(HomeDetailSettings2Form.Instance.TextBox92.Text)

                ROTA = 0
                PX0 = SPEC17 * Math.Cos(ALPRAK)
                ROLLB = RBASE * (ALPRAK - XKLA)
                PXR = PX0 + ROLLB
                XCL = Math.Abs(PXR * (ANGG - XKLA))

                If 設定歯車設定.Instance.RadioButton35.Checked = True Then XCL = -XCL

                ' The offset is a straight line along local y with slope CZL applied to the same
                ' arc length as before. Example: XCL = 5.399 and CZL = 0.01 give LY0 = 0.054.
                XCL = XCL * CZL
                LX0 = 0
                LY0 = XCL
                LX1 = 0
                QX1 = 0
                LY1 = 0
                LX2 = 0
                QX2 = 0
                LY2 = 0
                LX3 = 0
                QX3 = -RBASE
                ' As in the arc block; XCL here already carries CZL's sign.
                LY3 = Math.Sign(XCL * PXR * (ANGG - XKLA)) * Math.Abs(CZL) * (QX3 * (ANGG - XKLA) - PXR)
                LX4 = 0
                QX4 = 0
                ' Example: CZL = 0.01, RBASE = 46.985 gives ±0.9397.
                LY4 = Math.Sign(XCL * PXR * (ANGG - XKLA)) * Math.Abs(CZL) * (QX4 * (ANGG - XKLA) - QX3 - QX3)

                ' The line is rotated by ANGG − ANGMP instead of ANGG. Example: ANGG = 0.3 and
                ' ANGMP = 0.0349 give 0.2651 rad.
                VX0 = LX0 * Math.Cos(ANGG - ANGMP) + LY0 * Math.Sin(ANGG - ANGMP) + OFSG1
                VY0 = -LX0 * Math.Sin(ANGG - ANGMP) + LY0 * Math.Cos(ANGG - ANGMP) + OFSG2
                KY0 = RSDM
                PY0 = KY0 * Math.Cos(BETAB)
                GZ0 = PY0
                TH0 = GZ0 * Math.Tan(BETAB) / RBASE
                ' The results go into T first and are copied into G only according to the radio
                ' buttons below.
                TX0 = VX0 * Math.Cos(TH0) - VY0 * Math.Sin(TH0)
                TY0 = VX0 * Math.Sin(TH0) + VY0 * Math.Cos(TH0)
                TZ0 = GZ0

                VX1 = 0
                VY1 = 0
                KY1 = 1
                PY1 = Math.Cos(BETAB)
                GZ1 = PY1
                TH1 = GZ1 * Math.Tan(BETAB) / RBASE
                TX1 = -VX0 * Math.Sin(TH0) * TH1 - VY0 * Math.Cos(TH0) * TH1
                TY1 = VX0 * Math.Cos(TH0) * TH1 - VY0 * Math.Sin(TH0) * TH1
                TZ1 = GZ1

                VX2 = 0
                VY2 = 0
                KY2 = 0
                PY2 = 0
                GZ2 = 0
                TH2 = 0
                ' With V1 = V2 = 0 and TH2 = 0, only the TH1² terms of the second RSDM derivative
                ' remain.
                TX2 = -VX0 * (Math.Cos(TH0) * TH1 * TH1) - VY0 * (-Math.Sin(TH0) * TH1 * TH1)
                TY2 = VX0 * (-Math.Sin(TH0) * TH1 * TH1) - VY0 * (Math.Cos(TH0) * TH1 * TH1)
                TZ2 = GZ2

                VX3 = LX3 * Math.Cos(ANGG - ANGMP) + LY3 * Math.Sin(ANGG - ANGMP)
                VY3 = -LX3 * Math.Sin(ANGG - ANGMP) + LY3 * Math.Cos(ANGG - ANGMP)
                KY3 = 0
                PY3 = 0
                GZ3 = 0
                TH3 = 0
                TX3 = VX3 * Math.Cos(TH0) - VY3 * Math.Sin(TH0)
                TY3 = VX3 * Math.Sin(TH0) + VY3 * Math.Cos(TH0)
                TZ3 = GZ3

                VX4 = LX4 * Math.Cos(ANGG - ANGMP) + LY4 * Math.Sin(ANGG - ANGMP)
                VY4 = -LX4 * Math.Sin(ANGG - ANGMP) + LY4 * Math.Cos(ANGG - ANGMP)
                KY4 = 0
                PY4 = 0
                GZ4 = 0
                TH4 = 0
                TX4 = VX4 * Math.Cos(TH0) - VY4 * Math.Sin(TH0)
                TY4 = VX4 * Math.Sin(TH0) + VY4 * Math.Cos(TH0)
                TZ4 = GZ4

                ' With RadioButton23, the straight-line result replaces G with no radius check.
                If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then
                    GX0 = TX0
                    GY0 = TY0
                    GZ0 = TZ0
                    GX1 = TX1
                    GY1 = TY1
                    GZ1 = TZ1
                    GX2 = TX2
                    GY2 = TY2
                    GZ2 = TZ2
                    GX3 = TX3
                    GY3 = TY3
                    GZ3 = TZ3
                    GX4 = TX4
                    GY4 = TY4
                    GZ4 = TZ4
                End If

                If HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then
                    ' With RadioButton38, the T point is kept if its radius reaches RMAX −
                    ' TextBox43·XMOD, and otherwise the arc snapshot is used. Example: RMAX =
                    ' 52.3, a value of 1 and XMOD = 2 give 50.3.
                    DDK = CDbl(HomeDetailSettings2Form.Instance.TextBox43.Text)
                    RMIN = RMAX - DDK * XMOD
                    If Math.Sqrt(TX0 ^ 2 + TY0 ^ 2) >= RMIN Then
                        GX0 = TX0
                        GY0 = TY0
                        GZ0 = TZ0
                        GX1 = TX1
                        GY1 = TY1
                        GZ1 = TZ1
                        GX2 = TX2
                        GY2 = TY2
                        GZ2 = TZ2
                        GX3 = TX3
                        GY3 = TY3
                        GZ3 = TZ3
                        GX4 = TX4
                        GY4 = TY4
                        GZ4 = TZ4
                    Else
                        GX0 = SX0
                        GY0 = SY0
                        GZ0 = SZ0
                        GX1 = SX1
                        GY1 = SY1
                        GZ1 = SZ1
                        GX2 = SX2
                        GY2 = SY2
                        GZ2 = SZ2
                        GX3 = SX3
                        GY3 = SY3
                        GZ3 = SZ3
                        GX4 = SX4
                        GY4 = SY4
                        GZ4 = SZ4
                    End If
                End If

                ' The same outer-radius clip as in the arc branch, using the RMAXS of this branch.
                If Math.Sqrt(GX0 ^ 2 + GY0 ^ 2) > RMAXS + 0.002 Then
                    GX0 = 0
                    GY0 = 0
                    GZ0 = 0
                End If

            End If
        End If

        ' The point and its RSDM and XKLA derivatives are rotated about Z by −ROTA0. G2 and G4 are
        ' not rotated, and G1 and G3 are also stored unrotated at 100–105.
        ROTA = ROTA0
        RX0 = GX0 * Math.Cos(ROTA) + GY0 * Math.Sin(ROTA)
        RY0 = -GX0 * Math.Sin(ROTA) + GY0 * Math.Cos(ROTA)
        RZ0 = GZ0
        RX1 = GX1 * Math.Cos(ROTA) + GY1 * Math.Sin(ROTA)
        RY1 = -GX1 * Math.Sin(ROTA) + GY1 * Math.Cos(ROTA)
        RZ1 = GZ1
        RX3 = GX3 * Math.Cos(ROTA) + GY3 * Math.Sin(ROTA)
        RY3 = -GX3 * Math.Sin(ROTA) + GY3 * Math.Cos(ROTA)
        RZ3 = GZ3

        ISW = 1
        Select Case ISW
            Case 1
                ' N = R1 × R3. Example: R1 = (0, 0, 1) and R3 = (1, 0, 0) give N = (0, 1, 0). If
                ' R1 and R3 are parallel or zero, NLEN is 0 and the components become NaN.
                NX = RY1 * RZ3 - RZ1 * RY3
                NY = RZ1 * RX3 - RX1 * RZ3
                NZ = RX1 * RY3 - RY1 * RX3
                NLEN = Math.Sqrt(NX * NX + NY * NY + NZ * NZ)
                UNX = NX / NLEN
                UNY = NY / NLEN
                UNZ = NZ / NLEN
            Case 2
                NX = -(RY1 * RZ3 - RZ1 * RY3)
                NY = -(RZ1 * RX3 - RX1 * RZ3)
                NZ = -(RX1 * RY3 - RY1 * RX3)
                NLEN = Math.Sqrt(NX * NX + NY * NY + NZ * NZ)
                UNX = NX / NLEN
                UNY = NY / NLEN
                UNZ = NZ / NLEN
        End Select

        ' These lines build a reference direction from R0. DLTB = −DLT / SPEC12, so SPEC12 = 2
        ' gives DLTB = −0.05 and WY = 0.05·sin SPEC1.
        DLT = 0.1
        DLTB = -DLT / SPEC12
        AX = 0
        AY = 0
        AZ = -DLT
        WX = 0
        WY = -DLTB * Math.Sin(SPEC1)
        WZ = -DLTB * Math.Cos(SPEC1)
        CX = RX0 - SPEC11
        CY = RY0
        CZ = RZ0
        ' Because A points along −Z, AM = A × R0 reduces to (DLT·RY0, −DLT·RX0, 0).
        AMX = AY * RZ0 - AZ * RY0
        AMY = AZ * RX0 - AX * RZ0
        AMZ = AX * RY0 - AY * RX0
        ' WM = W × C, where C is R0 shifted by −SPEC11 in X.
        WMX = WY * CZ - WZ * CY
        WMY = WZ * CX - WX * CZ
        WMZ = WX * CY - WY * CX
        ' E is the normalized WM × AM. If CLEN is 0, E and DOTN become NaN, and every comparison
        ' with NaN is false, so the normal is left unflipped.
        CLEN = Math.Sqrt((WMY * AMZ - WMZ * AMY) ^ 2 + (WMZ * AMX - WMX * AMZ) ^ 2 + (WMX * AMY - WMY * AMX) ^ 2)
        EX = (WMY * AMZ - WMZ * AMY) / CLEN
        EY = (WMZ * AMX - WMX * AMZ) / CLEN
        EZ = (WMX * AMY - WMY * AMX) / CLEN
        DOTN = UNX * EX + UNY * EY + UNZ * EZ

        ISW = 1
        Select Case ISW
            Case 1
                ' The normal is flipped so that it has a non-negative component along E. DOTN = 0
                ' leaves it as it is.
                If DOTN < 0 Then
                    UNX = -UNX
                    UNY = -UNY
                    UNZ = -UNZ
                End If
            Case 2
                If DOTN > 0 Then
                    UNX = -UNX
                    UNY = -UNY
                    UNZ = -UNZ
                End If
        End Select

        ' OFSG1, OFSG2 and ANGG come from the last modification branch that ran, or are 0 if none
        ' ran. ROTA equals ROTA0 here, and RSDM is written to both 58 and 77.
        XKAMIAI(51) = RX0
        XKAMIAI(52) = RY0
        XKAMIAI(53) = RZ0
        XKAMIAI(131) = OFSG1
        XKAMIAI(132) = OFSG2
        XKAMIAI(133) = ANGG
        XKAMIAI(54) = ROTA
        XKAMIAI(55) = XK55
        XKAMIAI(56) = XK56
        XKAMIAI(57) = XKLA
        XKAMIAI(58) = RSDM
        XKAMIAI(59) = PXR
        XKAMIAI(60) = PX1
        XKAMIAI(61) = PY1
        XKAMIAI(62) = XK62
        XKAMIAI(63) = XK63
        XKAMIAI(64) = XK64
        XKAMIAI(65) = XK65
        XKAMIAI(66) = XK66
        XKAMIAI(67) = XK67
        XKAMIAI(68) = XK68
        XKAMIAI(69) = XK69
        XKAMIAI(70) = QX1
        XKAMIAI(71) = XK71
        XKAMIAI(72) = QY1
        XKAMIAI(73) = QX2
        XKAMIAI(74) = XK74
        XKAMIAI(75) = QY2
        XKAMIAI(76) = XK76
        XKAMIAI(77) = RSDM
        XKAMIAI(78) = RX1
        XKAMIAI(79) = RY1
        XKAMIAI(80) = RZ1
        XKAMIAI(81) = XK81
        XKAMIAI(82) = RX3
        XKAMIAI(83) = RY3
        XKAMIAI(84) = RZ3
        ' These are the G vectors before the final rotation, with indices 1 and 2 for RSDM and 3
        ' and 4 for XKLA.
        XKAMIAI(100) = GX1
        XKAMIAI(101) = GY1
        XKAMIAI(102) = GZ1
        XKAMIAI(103) = GX3
        XKAMIAI(104) = GY3
        XKAMIAI(105) = GZ3
        XKAMIAI(106) = GX2
        XKAMIAI(107) = GY2
        XKAMIAI(108) = GZ2
        XKAMIAI(109) = GX5
        XKAMIAI(110) = GY5
        XKAMIAI(111) = GZ5
        XKAMIAI(112) = GX4
        XKAMIAI(113) = GY4
        XKAMIAI(114) = GZ4
        XKAMIAI(115) = GX0
        XKAMIAI(116) = GY0
        XKAMIAI(117) = GZ0
        XKAMIAI(125) = UNX
        XKAMIAI(126) = UNY
        XKAMIAI(127) = UNZ

    End Sub


End Class
