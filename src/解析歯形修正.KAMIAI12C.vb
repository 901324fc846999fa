' Evaluates one point of a modified flank surface, with its partial derivatives, for the face
' coordinate SITA and roll angle SITA1 in XKAMIAI, and writes the results back into the same
' array. Besides XKAMIAI it reads text boxes and radio buttons on singleton forms, plus the arrays
' returned by the settings, gear, display and design objects. The base point is a roll about
' radius RB, optionally twisted along the face. Two optional corner passes then replace the point
' with a circular-arc or straight-line profile when it lies at or beyond a trim radius; the second
' pass tests the point the first one left. The point is then turned by the caller's angle and
' given a unit normal, oriented by the relative motion of two bodies turning about the z axis and
' about an axis tilted by SGM through (NA0, 0, 0), together with unit velocity directions.
Partial Public Class 解析歯形修正
    Inherits System.Windows.Forms.Form

    '-----------------------------歯面修正解析----------------------------------

    Public Sub KAMIAI12C(ByVal XKAMIAI() As Double)
        Dim W0, W1, W2, W3, AKAY1, AKAY2, A1X, A2X, NU, NV, NW, NX, NY, NZ As Double
        Dim XP0, XPH, YP0, YPH, NKY3, NOY3, RR, RB, PAI As Double
        Dim RP1B1, ZHB1, RP2B2, ZHB2, RP1T1, ZH, RP2T1, ZB2 As Double
        Dim ROTP, NO, NK, KHKA12, PHHY, PHXY, DEL1, DEL2, KH, KAMI21, KAMI22, KU As Double
        Dim PMJX, JX, PMJY, JY As Double
        Dim IS1, VS, VS1, B, DEL, DELH, BHYT, BHYS, BHXT, BHXS, BHZT, IT1, TH1, TH3, NQ As Double
        Dim ITE, IT, K1, K0, KM, M, IZ As Integer
        Dim A00, T, T1, W01, W21, KAMIE, ID, KAMITE, IP, ISS, ITP, ITH, ITK, IE, IDX As Double
        Dim KISA, KISX, KISB, KISC, KISD, KISE, KIS1, KIS2, KIS3, KIS4, KIS5, KIS6 As Double
        Dim KMX, KMY, KMZ, KMXY, KH1, KH2, KH3, KHXY, KSIX, KSIY, KSIZ, KSIXY, KSN, KST, KSP As Double
        Dim ISX, ITPX, ITHX, ITKX, IEX, IDXX, KISAX, KISXX As Double

        Dim NA0, SGM, KB, TOL1, NKB, DB, PB, PO, PK0, DP0, PE, DPE, PI0, PQ0, MODL, PHIP As Double
        Dim A1, A2, Q1, Q2, E1, E2, E, D, HX1, HY1, HX21, HY2, HP1, HP2, XP, YP As Double
        Dim A04, A42, Q4, Q5, XO4, YO4, ZV, ZV1, PZTN, PZTT, PT1, PT2, PR, PR1, PX1, PX2, PY1, PY2, PY3, XO, YO As Double
        Dim A05, A52, Q6, Q7, XH5, YH5, XO5, YO5, ZS1, ZS2, PZTT0, PZTT1, PZTT2, PR2, PX13, PY13 As Double
        Dim XH1, YH15, XO1, YO15, RP2, RPB1, YB2, YB33, YBB2, YBB3, XX01, XY01, YY0B As Double
        Dim YY1B1, YY1B2, YY1B3, XX1B1, XX1B2, XX1B3, XX2B1, XX2B2, XX2B3, YY2B1, YY2B2, YY2B3, YY3B1 As Double
        Dim RP2S, RP0S, RPO1S, RPO2S, RPO12S, HX23S, HX31S, HY1S, HY2S, HY3S, HY23S, ZHS, ZHB1S, YYB1S, YYB2S As Double
        Dim HXT1, HYT1, HZT1, RP2T, XXT1, YYT1, ZT1, YB1, XXT2, YB2T, YXY1, YXY2, XX1, YY1, ZZ1, ZB1 As Double
        Dim BMX, BMY, BMZ, BSX, BSY, BSZ, BHX, BHY, BHZ, PHYB0, PHZB0, PHXB0, A1T, RPB11, RPB0, ZB01 As Double
        Dim YYPB1, XXPB1, PHXY1, PHZY1, PHYZ1, PMZ, TP1MX, TPMXY, TP1MXY, BZ1, RPY1, PMJXY, BXY As Double
        Dim PPZ As Double

        Dim NW1, HBB, PHIB, ROA, RBA0, ALG, XH As Double
        Dim NW2, HB1, RB1, PHIB1, ROA1, RBA01, ALGB1, XHB1 As Double
        Dim SITAB As Double

        Dim U0, V0, U1, V1, U2, V2, U3, V3, U4, V4 As Double
        Dim SX0, SY0, SZ0, SX1, SY1, SZ1, SX2, SY2, SZ2, SX3, SY3, SZ3, SX4, SY4, SZ4 As Double
        Dim ROLL, ROLL0, ROLL1, ROLL2, ROLL3, ROLL4 As Double
        Dim QX0, QZ0, QX1, QZ1, QX2, QZ2, QX3, QZ3, QX4, QZ4, QXH As Double
        Dim TX0, TY0, TZ0, TX1, TY1, TZ1, TX2, TY2, TZ2, TX3, TY3, TZ3, TX4, TY4, TZ4, TX5, TY5, TZ5 As Double
        Dim RX0, RY0, RX1, RY1, RX2, RY2, RX3, RY3, RX4, RY4 As Double
        Dim TWIST, TWIST1, TWIST2, TWIST3, TWIST4 As Double
        Dim GAMMA, RCR, KHA, KXS, RTIP, RTIP0, KTR, RTRIM, RPOS As Double
        Dim ROTA, OFX, OFY, CRF1, CRF2, ARC, ARCANG, ARCD1, ARCD2, ARCD3, ARCD4 As Double
        Dim CX0, CY0, CX1, CY1, CX2, CY2, CX3, CY3, CX4, CY4 As Double
        Dim SVX0, SVY0, SVZ0, SVX1, SVY1, SVZ1, SVX2, SVY2, SVZ2, SVX3, SVY3, SVZ3, SVX4, SVY4, SVZ4 As Double
        Dim LX0, LY0, LD1, LE1, LD2, LE2, LD3, LE3, LD4, LE4 As Double
        Dim WX0, WY0, WZ0, WX1, WY1, WZ1, WX2, WY2, WZ2, WX3, WY3, WZ3, WX4, WY4, WZ4 As Double
        Dim GPX, GPY, GPZ, GPX1, GPY1, GPZ1, GPX3, GPY3, GPZ3 As Double
        Dim NSEL As Integer
        Dim NVX, NVY, NVZ, NVL, NNX, NNY, NNZ, DOTN As Double
        Dim DT, DPHI, VW1X, VW1Y, VW1Z, VW2X, VW2Y, VW2Z, VW3X, VW3Y, VW3Z As Double
        Dim RVX, RVY, RVZ, V1X, V1Y, V1Z, V2X, V2Y, V2Z, VRL, VRX, VRY, VRZ As Double
        Dim T1X, T1Y, T1Z, T1L, E1X, E1Y, E1Z, T2X, T2Y, T2Z, T2L, E2X, E2Y, E2Z As Double
        Dim T3X, T3Y, T3Z, T3L, E3X, E3Y, E3Z, E4X, E4Y, E4Z, VNN As Double
        Dim RES55, RES56, RES62, RES63, RES64, RES65, RES66, RES67, RES68, RES69, RES71, RES74, RES76, RES81 As Double

        ' SITA becomes the face coordinate V0 and SITA1 becomes the roll angle SITAB. ANG0 keeps
        ' the caller's angle because ANG is overwritten by a text box, then zeroed, and only ANG0
        ' is used for the final rotation.
        Dim SITA As Double = XKAMIAI(5)
        Dim SITA1 As Double = XKAMIAI(6)
        Dim ANG As Double = XKAMIAI(7)
        Dim ANG0 As Double = ANG
        ' All input slots are read here before any output is written. Slots 41, 42, 43, 61 and 62
        ' are overwritten with results at the end, so a second call on the same array reads those
        ' results as inputs.
        W0 = XKAMIAI(20)
        W1 = XKAMIAI(21)
        AKAY1 = XKAMIAI(61)
        AKAY2 = XKAMIAI(62)
        W2 = XKAMIAI(22)
        W3 = XKAMIAI(23)
        A1X = XKAMIAI(30)
        A2X = XKAMIAI(31)
        NU = XKAMIAI(32)
        NV = XKAMIAI(33)
        NW = XKAMIAI(34)
        NX = XKAMIAI(35)
        NY = XKAMIAI(36)
        NZ = XKAMIAI(37)
        XP0 = XKAMIAI(38)
        XPH = XKAMIAI(39)
        YP0 = XKAMIAI(40)
        YPH = XKAMIAI(41)
        NKY3 = XKAMIAI(42)
        NOY3 = XKAMIAI(43)
        ' RB set here is replaced by das(3) further down, so the roll radius used in the geometry
        ' comes from 歯面諸元.
        RR = XKAMIAI(8)
        RB = XKAMIAI(9)
        PAI = 3.14159265358979
        ' The degrees-to-radians value is set to 0 before any geometry uses ANG, and the final
        ' rotation uses ANG0.
        ANG = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text)
        ANG = ANG * PAI / 180
        RP1B1 = CDbl(HomeDetailSettings2Form.Instance.TextBox38.Text)
        ZHB1 = CDbl(HomeDetailSettings2Form.Instance.TextBox40.Text)
        RP2B2 = CDbl(HomeDetailSettings2Form.Instance.TextBox34.Text)
        ZHB2 = CDbl(HomeDetailSettings2Form.Instance.TextBox39.Text)

        RP1T1 = RP1B1
        ZH = ZHB1
        RP2T1 = RP2B2
        ZB2 = ZHB2

        ' The returned array replaces the one dimensioned here, so its length is whatever 解析設定
        ' returns; it must at least hold the indices read below.
        Dim FX(60) As Double
        FX = ホーム.Instance.解析設定()
        ROTP = FX(5)
        NO = FX(30)
        NK = FX(33)
        KHKA12 = FX(39)
        Dim PHH2 As Double = FX(36)
        PHHY = FX(40)
        PHXY = FX(41)
        DEL1 = FX(2)
        DEL2 = FX(10)
        KH = FX(15)
        KAMI21 = FX(11)
        KAMI22 = FX(12)
        KU = FX(25)
        PMJX = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        JX = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        PMJY = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        JY = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        Dim GX(60) As Double
        GX = 設定歯車設定.Instance.歯車設定()
        IS1 = GX(1)
        VS = GX(11)
        VS1 = GX(12)
        B = GX(13)
        DEL = GX(14)
        DELH = DEL
        BHYT = GX(21)
        BHYS = GX(22)
        BHXT = GX(23)
        BHXS = GX(24)
        BHZT = GX(25)
        IT1 = GX(31)
        TH1 = GX(32)
        TH3 = GX(35)
        NQ = GX(36)

        ' CInt rounds halves to even, so a stored 2.5 becomes 2 and 3.5 becomes 4.
        Dim FY(60) As Double
        FY = 設定表示設定.Instance.表示設定()
        ITE = CInt(FY(48))
        IT = CInt(FY(1))
        K1 = CInt(FY(2))
        K0 = CInt(FY(3))
        A00 = FY(4)
        KM = CInt(FY(5))
        T = FY(6)
        T1 = FY(7)
        Dim AK As Double = FY(8)
        W01 = FY(9)
        W21 = FY(10)
        M = CInt(FY(11))
        KAMIE = FY(12)
        ID = FY(13)
        KAMITE = FY(49)
        IZ = CInt(FY(14))
        IP = FY(15)
        ISS = FY(16)
        ITP = FY(17)
        ITH = FY(18)
        ITK = FY(19)
        IE = FY(20)
        IDX = FY(21)
        KISA = FY(22)
        KISX = FY(50)
        KISB = FY(23)
        KISC = FY(24)
        KISD = FY(25)
        KISE = FY(26)
        KIS1 = FY(27)
        KIS2 = FY(28)
        KIS3 = FY(29)
        KIS4 = FY(30)
        KIS5 = FY(31)
        KIS6 = FY(32)
        KMX = FY(33)
        KMY = FY(34)
        KMZ = FY(35)
        KMXY = FY(36)
        KH1 = FY(37)
        KH2 = FY(38)
        KH3 = FY(39)
        KHXY = FY(40)
        KSIX = FY(41)
        KSIY = FY(42)
        KSIZ = FY(43)
        KSIXY = FY(44)
        KSN = FY(45)
        KST = FY(46)
        KSP = FY(47)
        ISX = ISS
        ITPX = ITP
        ITHX = ITH
        ITKX = ITK
        IEX = IE
        IDXX = IDX
        KISAX = KISA
        KISXX = KISX

        ' Several variables are assigned more than once from different FZ slots and the last
        ' assignment wins; for example, RP0S ends as FZ(159) and PHYZ1 as FZ(267).
        Dim FZ(300) As Double
        FZ = 設計諸元設計.Instance.諸元設計()
        NA0 = FZ(11)
        SGM = FZ(1)
        KB = FZ(3)
        TOL1 = KB
        NKB = FZ(4)
        DB = NKB
        PB = FZ(12)
        PO = FZ(13)
        PK0 = FZ(14)
        DP0 = FZ(15)
        PE = FZ(16)
        DPE = FZ(17)
        PI0 = FZ(18)
        PQ0 = FZ(19)
        MODL = FZ(20)
        PHIP = FZ(2)
        A1 = FZ(31)
        A2 = FZ(32)
        Q1 = FZ(33)
        Q2 = FZ(34)
        E1 = FZ(35)
        E2 = FZ(36)
        E = FZ(37)
        D = FZ(38)
        HX1 = FZ(41)
        HY1 = FZ(42)
        HX21 = FZ(43)
        HY2 = FZ(44)
        HP1 = FZ(45)
        HP2 = FZ(46)
        XP = FZ(39)
        YP = FZ(40)

        A04 = FZ(52)
        A42 = FZ(53)
        Q4 = FZ(54)
        Q5 = FZ(55)
        XO4 = FZ(58)
        YO4 = FZ(59)
        ZV = FZ(60)
        ZV1 = FZ(61)
        PZTN = FZ(62)
        PZTT = FZ(63)
        PT1 = FZ(64)
        PT2 = FZ(65)
        PR = FZ(66)
        PR1 = FZ(67)
        PX1 = FZ(68)
        PX2 = FZ(69)
        PY3 = FZ(73)
        PY1 = FZ(71)
        PY2 = FZ(72)
        XO = FZ(56)
        YO = FZ(57)
        A05 = FZ(77)
        A52 = FZ(78)
        Q6 = FZ(79)
        Q7 = FZ(80)
        XH5 = FZ(81)
        YH5 = FZ(82)
        XO5 = FZ(83)
        YO5 = FZ(84)
        ZS1 = FZ(85)
        ZS2 = FZ(86)
        PZTT0 = FZ(87)
        PZTT1 = FZ(88)
        PZTT2 = FZ(89)
        PR2 = FZ(90)
        PX13 = FZ(91)
        PY13 = FZ(92)
        ZS1 = FZ(101)
        A52 = FZ(102)
        Q6 = FZ(103)
        Q7 = FZ(104)
        XH1 = FZ(105)
        YH15 = FZ(106)
        XO1 = FZ(107)
        YO15 = FZ(108)
        RP2 = FZ(109)
        RPB1 = FZ(110)
        Q1 = FZ(111)
        Q2 = FZ(112)
        YB2 = FZ(113)
        YB33 = FZ(115)
        YBB2 = FZ(116)
        YBB3 = FZ(117)
        XX01 = FZ(118)
        XY01 = FZ(119)
        YY0B = FZ(120)
        YY1B1 = FZ(121)
        YY1B2 = FZ(122)
        YY1B3 = FZ(123)
        XX1B1 = FZ(124)
        XX1B2 = FZ(125)
        XX1B3 = FZ(126)
        XX2B1 = FZ(127)
        XX2B2 = FZ(128)
        XX2B3 = FZ(129)
        YY2B1 = FZ(130)
        YY2B2 = FZ(131)
        YY2B3 = FZ(132)
        YY3B1 = FZ(123)
        RP2S = FZ(134)
        RP0S = FZ(135)
        RPO1S = FZ(136)
        RPO2S = FZ(137)
        RPO12S = FZ(138)
        HX23S = FZ(139)
        HX31S = FZ(140)
        HY1S = FZ(141)
        HY2S = FZ(142)
        HY3S = FZ(143)
        HY23S = FZ(144)
        YY3B1 = FZ(145)
        RP2S = FZ(146)
        RP0S = FZ(147)
        ZHS = FZ(148)
        ZHB1S = FZ(149)
        HY23S = FZ(150)
        YY2B2 = FZ(151)
        YY2B3 = FZ(152)
        HX31S = FZ(153)
        YYB1S = FZ(154)
        YYB2S = FZ(155)
        YYB2S = FZ(156)
        HX31S = FZ(157)
        RP0S = FZ(158)
        RP0S = FZ(159)
        ZHS = FZ(160)
        HX31S = FZ(161)
        YYB1S = FZ(162)

        HXT1 = FZ(204)
        HYT1 = FZ(205)
        HZT1 = FZ(206)
        PZTT2 = FZ(207)
        YH5 = FZ(208)
        XO5 = FZ(209)
        YO5 = FZ(210)
        RP2T = FZ(211)
        XXT1 = FZ(212)
        YYT1 = FZ(213)
        ZT1 = FZ(214)
        YB1 = FZ(215)
        XXT2 = FZ(216)
        E1 = FZ(217)
        E2 = FZ(218)
        YB2T = FZ(219)
        YXY1 = FZ(220)
        YXY2 = FZ(221)
        XX1 = FZ(222)
        YY1 = FZ(223)
        ZZ1 = FZ(224)
        ZB1 = FZ(225)
        BMX = FZ(226)
        BMY = FZ(227)
        BMZ = FZ(228)
        BSX = FZ(229)
        BSY = FZ(230)
        BSZ = FZ(231)
        BHX = FZ(232)
        BHY = FZ(233)
        BHZ = FZ(234)
        PHYB0 = FZ(235)
        PHZB0 = FZ(236)
        PHXB0 = FZ(237)
        A1T = FZ(238)
        RPB11 = FZ(239)
        RPB0 = FZ(240)
        ZB01 = FZ(241)
        YYPB1 = FZ(242)
        XXPB1 = FZ(243)
        PHXY1 = FZ(244)
        PHZY1 = FZ(245)
        PHYZ1 = FZ(246)
        PMZ = FZ(247)
        TP1MX = FZ(248)
        TPMXY = FZ(249)
        TP1MXY = FZ(250)
        RPB11 = FZ(251)
        RPB0 = FZ(252)
        ZB01 = FZ(253)
        BZ1 = FZ(254)
        RPY1 = FZ(255)
        TP1MXY = FZ(256)
        PHXB0 = FZ(257)
        A1T = FZ(258)
        PHYZ1 = FZ(259)
        PMJXY = FZ(260)
        BXY = FZ(261)
        BXY = FZ(262)
        PHYZ1 = FZ(263)
        ZB01 = FZ(264)
        ZB01 = FZ(265)
        BZ1 = FZ(266)
        PHYZ1 = FZ(267)
        PMJXY = FZ(268)

        PPZ = ID + VS1 * KAMITE
        Dim DELF As Double = DELH
        If DELF = 5 Then
            PPZ = ID + VS1 * KAMITE
        End If

        Dim das(45) As Double
        das = 設計各種.Instance.歯面諸元()
        ' Of these slots, only HBB, RB and PHIB reach the geometry, because ROA and RBA0 are
        ' recomputed below.
        NW1 = das(1)
        HBB = das(2)
        RB = das(3)
        PHIB = das(4)
        ROA = das(5)
        RBA0 = das(6)
        ALG = das(7)
        XH = das(8)

        Dim DB1(45) As Double
        DB1 = 設計各種.Instance.ToothSurfaceSpecificationB()
        NW2 = DB1(1)
        HB1 = DB1(2)
        RB1 = DB1(3)
        PHIB1 = DB1(4)
        ROA1 = DB1(5)
        RBA01 = DB1(6)
        ALGB1 = DB1(7)
        XHB1 = DB1(8)

        ' SITAB is the angle used in every roll and rotation below. ANG is zeroed so that the
        ' RadioButton27 roll term RB*(ANG + HBB - SITAB) reduces to RB*(HBB - SITAB).
        SITAB = SITA1
        ANG = 0
        ' Index 0 holds the surface parameters and index 1 seeds the derivative with respect to V
        ' (V1 = 1); the higher indices start at zero.
        U0 = 0
        V0 = SITA
        U1 = 0
        V1 = 1
        U2 = 0
        V2 = 0
        U3 = 0
        V3 = 0
        U4 = 0
        V4 = 0
        ' The x offset comes from DPE, RB and HBB. For example, DPE = 50, RB = 47, HBB = 0.35
        ' gives (50 - 16.12) / 0.939 ≈ 36.07. HBB at ±π/2 makes the cosine zero and the offset
        ' infinite.
        ROA = (DPE - RB * Math.Sin(HBB)) / Math.Cos(HBB)
        RBA0 = PQ0
        ' (U, V) is turned by PHIB in the x-z plane and shifted by (ROA, RBA0). With U0 = 0 this
        ' gives SX0 = ROA - SITA*sin(PHIB) and SZ0 = RBA0 + SITA*cos(PHIB).
        SX0 = -U0 * Math.Cos(PHIB) - V0 * Math.Sin(PHIB) + ROA
        SY0 = 0
        SZ0 = -U0 * Math.Sin(PHIB) + V0 * Math.Cos(PHIB) + RBA0
        ' ROLL is the length unwound at angle SITAB. It is zero when SITAB equals HBB; for
        ' example, RB = 47, HBB = 0.35, SITAB = 0.30 gives 2.35.
        ROLL = RB * (HBB - SITAB)
        QX0 = SX0 + ROLL
        QZ0 = SZ0
        ' The derivatives of S use the same rotation without the offset, so U1 = 0, V1 = 1 gives
        ' (-sin PHIB, 0, cos PHIB) and orders 2 to 4 are zero.
        SX1 = -U1 * Math.Cos(PHIB) - V1 * Math.Sin(PHIB)
        SY1 = 0
        SZ1 = -U1 * Math.Sin(PHIB) + V1 * Math.Cos(PHIB)
        SX2 = -U2 * Math.Cos(PHIB) - V2 * Math.Sin(PHIB)
        SY2 = 0
        SZ2 = -U2 * Math.Sin(PHIB) + V2 * Math.Cos(PHIB)
        QX1 = SX1
        QZ1 = SZ1
        QX2 = SX2
        QZ2 = SZ2
        SX3 = -U3 * Math.Cos(PHIB) - V3 * Math.Sin(PHIB)
        SY3 = 0
        SZ3 = -U3 * Math.Sin(PHIB) + V3 * Math.Cos(PHIB)
        SX4 = -U4 * Math.Cos(PHIB) - V4 * Math.Sin(PHIB)
        SY4 = 0
        SZ4 = -U4 * Math.Sin(PHIB) + V4 * Math.Cos(PHIB)
        QX3 = SX3
        QZ3 = SZ3
        QX4 = SX4
        QZ4 = SZ4
        ROLL = RB * (HBB - SITAB)
        ' The rolled point (SX0 + ROLL, RB) is turned by -SITAB about z, which gives the
        ' unmodified base point T0.
        TX0 = (SX0 + ROLL) * Math.Cos(SITAB) + RB * Math.Sin(SITAB)
        TY0 = -(SX0 + ROLL) * Math.Sin(SITAB) + RB * Math.Cos(SITAB)
        TZ0 = SZ0
        ROLL1 = 0
        ' For the derivative with respect to V, ROLL and RB do not depend on V, so only SX1 is
        ' rotated.
        TX1 = SX1 * Math.Cos(SITAB)
        TY1 = -SX1 * Math.Sin(SITAB)
        TZ1 = SZ1
        ROLL3 = -RB
        ' For the derivative with respect to SITAB, ROLL3 = -RB is dROLL/dSITAB and the remaining
        ' terms come from differentiating the rotation.
        TX3 = (SX3 + ROLL3) * Math.Cos(SITAB) - (SX0 + ROLL) * Math.Sin(SITAB) + RB * Math.Cos(SITAB)
        TY3 = -(SX3 + ROLL3) * Math.Sin(SITAB) - (SX0 + ROLL) * Math.Cos(SITAB) - RB * Math.Sin(SITAB)
        TZ3 = SZ3

        ' This alternative base point keeps the same roll, drops the V term from SX0, and instead
        ' twists the rolled point about z by an angle that grows with the face coordinate.
        If HomeDetailSettings2Form.Instance.RadioButton27.Checked Then
            SX0 = (DPE - RB * Math.Sin(HBB)) / Math.Cos(HBB)
            SY0 = 0
            SX1 = 0
            SY1 = 0
            SX2 = 0
            SY2 = 0
            SX3 = 0
            SY3 = 0
            SX4 = 0
            SY4 = 0
            ROLL0 = RB * (ANG + HBB - SITAB)
            ROLL1 = 0
            ROLL2 = 0
            ROLL3 = -RB
            ROLL4 = 0
            RX0 = (SX0 + ROLL0) * Math.Cos(SITAB) + RB * Math.Sin(SITAB)
            RY0 = -(SX0 + ROLL0) * Math.Sin(SITAB) + RB * Math.Cos(SITAB)
            RX1 = 0
            RY1 = 0
            RX2 = 0
            RY2 = 0
            RX3 = -(SX0 + ROLL0) * Math.Sin(SITAB)
            RY3 = -(SX0 + ROLL0) * Math.Cos(SITAB)
            RX4 = RB * Math.Sin(SITAB) - (SX0 + ROLL0) * Math.Cos(SITAB)
            RY4 = RB * Math.Cos(SITAB) + (SX0 + ROLL0) * Math.Sin(SITAB)
            QX0 = SX0 + ROLL0
            QXH = QX0
            QX1 = 0
            QX2 = 0
            QX3 = -RB
            QX4 = 0
            V0 = SITA
            SZ0 = V0 * Math.Cos(PHIB)
            ' TWIST = V*cos(PHIB)*tan(PHIB)/RB, which equals V*sin(PHIB)/RB. For example, V = 10,
            ' PHIB = 0.3, RB = 47 gives about 0.0629 rad.
            TWIST = SZ0 * Math.Tan(PHIB) / RB
            TX0 = RX0 * Math.Cos(TWIST) - RY0 * Math.Sin(TWIST)
            TY0 = RX0 * Math.Sin(TWIST) + RY0 * Math.Cos(TWIST)
            TZ0 = SZ0
            V1 = 1
            SZ1 = Math.Cos(PHIB)
            TWIST1 = SZ1 * Math.Tan(PHIB) / RB
            ' R0 does not depend on V here, so dT/dV is the derivative of the rotation multiplied
            ' by TWIST1, the constant dTWIST/dV.
            TX1 = -RX0 * Math.Sin(TWIST) * TWIST1 - RY0 * Math.Cos(TWIST) * TWIST1
            TY1 = RX0 * Math.Cos(TWIST) * TWIST1 - RY0 * Math.Sin(TWIST) * TWIST1
            TZ1 = SZ1
            V3 = 0
            SZ3 = 0
            TWIST3 = 0
            ' TWIST does not depend on SITAB, so dT/dSITAB is just R3 turned by TWIST.
            TX3 = RX3 * Math.Cos(TWIST) - RY3 * Math.Sin(TWIST)
            TY3 = RX3 * Math.Sin(TWIST) + RY3 * Math.Cos(TWIST)
            TZ3 = SZ3
        End If

        ' Only when SITAB is within 0.001 of AKAY2 (input slot 62) is SX0 rebuilt with the U0 and
        ' V0 terms. The T values already computed stay as they are.
        If Math.Abs(SITAB - AKAY2) < 0.001 Then
            SX0 = -U0 * Math.Cos(PHIB) - V0 * Math.Sin(PHIB) + (DPE - RB * Math.Sin(HBB)) / Math.Cos(HBB)
        End If

        TZ0 = SZ0
        ' GAMMA is read in degrees and converted to radians. RadioButton35 on the gear settings
        ' flips its sign; the same switch flips ARC in both corner passes.
        GAMMA = CDbl(HomeDetailSettings2Form.Instance.TextBox20.Text)
        GAMMA = PAI * GAMMA / 180
        If 設定歯車設定.Instance.RadioButton35.Checked Then
            GAMMA = -GAMMA
        End If
        RCR = CDbl(HomeDetailSettings2Form.Instance.TextBox21.Text)
        ' PHIB is kept off exactly zero. This only affects the later twist terms, because S and T
        ' above already used the original value.
        If PHIB = 0 Then
            PHIB = 0.00001
        End If
        MODL = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        KHA = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
        KXS = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
        ' With RadioButton41 the tip radius is DPE + MODL; otherwise (KHA + KXS)*MODL is added.
        ' For example, DPE = 50, MODL = 2, KHA = 1, KXS = 0.5 gives 55.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            RTIP = DPE + MODL
        Else
            RTIP = DPE + MODL + (KHA + KXS) * MODL
        End If
        RTIP0 = RTIP
        KTR = CDbl(HomeDetailSettings2Form.Instance.TextBox24.Text)
        ' The trim radius lies KTR*MODL inside the tip; for example, RTIP = 55, KTR = 0.5, MODL =
        ' 2 gives 54. RadioButton34 puts the trim radius at the tip itself.
        RTRIM = RTIP - KTR * MODL
        If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then
            RTRIM = RTIP
        End If
        ' RPOS is the distance of the current point from the z axis, and it decides whether the
        ' arc pass runs.
        RPOS = Math.Sqrt(TX0 ^ 2 + TY0 ^ 2)

        ' The arc pass needs RadioButton32, RPOS >= RTRIM, and either RadioButton26 or
        ' RadioButton38. And and AndAlso share precedence, so the tests group left to right.
        If ホーム.Instance.RadioButton32.Checked And RPOS >= RTRIM AndAlso (HomeDetailSettings2Form.Instance.RadioButton26.Checked Or HomeDetailSettings2Form.Instance.RadioButton38.Checked) Then
            ' ROTA and OFY are multiplied by VS1, so their signs follow VS1; OFX is used as
            ' entered.
            ROTA = VS1 * CDbl(HomeDetailSettings2Form.Instance.TextBox133.Text)
            OFX = CDbl(HomeDetailSettings2Form.Instance.TextBox125.Text)
            OFY = VS1 * CDbl(HomeDetailSettings2Form.Instance.TextBox127.Text)
            CRF1 = CDbl(HomeDetailSettings2Form.Instance.TextBox89.Text)
            ANG = 0
            ' SX0 is rebuilt without the V term, so QX0 depends only on SITAB.
            SX0 = DPE * Math.Cos(HBB)
            ROLL0 = RB * (HBB - SITAB)
            QX0 = SX0 + ROLL0
            ' ARC is the length |QX0|·|ROTA - SITAB|; for example, QX0 = 30 with ROTA - SITAB =
            ' 0.05 gives 1.5.
            ARC = Math.Abs(QX0 * (ROTA - SITAB))
            If 設定歯車設定.Instance.RadioButton35.Checked Then
                ARC = -ARC
            End If
            ' ARC is wrapped on a circle of radius RCR and scaled by CRF1; for example, ARC = 1,
            ' RCR = 10, CRF1 = 1 gives 0.1 rad. RCR = 0 gives an infinite or NaN angle.
            ARCANG = ARC / RCR
            ARCANG *= CRF1
            ' C0 lies on a circle of radius RCR centred at (-RCR, 0). ARCANG = 0 gives (0, 0), and
            ' 0.1 rad with RCR = 10 gives about (-0.050, 0.998).
            CX0 = RCR * Math.Cos(ARCANG) - RCR
            CY0 = RCR * Math.Sin(ARCANG)
            QX1 = 0
            ' QX1 and QX2 are zero, so ARCD1 and ARCD2 are zero, and therefore C1 and C2 are zero
            ' too.
            ARCD1 = CRF1 * Math.Abs(QX1 * (ROTA - SITAB)) / RCR
            CX1 = -RCR * Math.Sin(ARCANG) * ARCD1
            CY1 = RCR * Math.Cos(ARCANG) * ARCD1
            QX2 = 0
            ARCD2 = CRF1 * Math.Abs(QX2 * (ROTA - SITAB)) / RCR
            CX2 = -RCR * Math.Cos(ARCANG) * ARCD1 * ARCD1 - RCR * Math.Sin(ARCANG) * ARCD2
            CY2 = -RCR * Math.Sin(ARCANG) * ARCD1 * ARCD1 + RCR * Math.Cos(ARCANG) * ARCD2
            QX3 = -RB
            ' ARC is ±|QX0·(ROTA - SITAB)|, so its derivatives take the sign of ARC times that of
            ' QX0·(ROTA - SITAB).
            ARCD3 = CRF1 * Math.Sign(ARC * QX0 * (ROTA - SITAB)) * (QX3 * (ROTA - SITAB) - QX0) / RCR
            ' C3 and C4 are the first and second SITAB derivatives of C0, with ARCD3 and ARCD4 as
            ' the derivatives of ARCANG. ARCD4 uses dQX0/dSITAB = QX3 twice.
            CX3 = -RCR * Math.Sin(ARCANG) * ARCD3
            CY3 = RCR * Math.Cos(ARCANG) * ARCD3
            QX4 = 0
            ARCD4 = CRF1 * Math.Sign(ARC * QX0 * (ROTA - SITAB)) * (QX4 * (ROTA - SITAB) - QX3 - QX3) / RCR
            CX4 = -RCR * Math.Cos(ARCANG) * ARCD3 * ARCD3 - RCR * Math.Sin(ARCANG) * ARCD4
            CY4 = -RCR * Math.Sin(ARCANG) * ARCD3 * ARCD3 + RCR * Math.Cos(ARCANG) * ARCD4
            ' C0 is turned by -ROTA about z, going by the sign pattern, and then shifted by (OFX,
            ' OFY).
            RX0 = CX0 * Math.Cos(ROTA) + CY0 * Math.Sin(ROTA) + OFX
            RY0 = -CX0 * Math.Sin(ROTA) + CY0 * Math.Cos(ROTA) + OFY
            V0 = SITA
            SZ0 = V0 * Math.Cos(PHIB)
            TZ0 = SZ0
            ' The arc profile is twisted along the face by the same formula as the RadioButton27
            ' branch, using SITA as the face coordinate.
            TWIST = TZ0 * Math.Tan(PHIB) / RB
            TX0 = RX0 * Math.Cos(TWIST) - RY0 * Math.Sin(TWIST)
            TY0 = RX0 * Math.Sin(TWIST) + RY0 * Math.Cos(TWIST)
            RX1 = 0
            RY1 = 0
            V1 = 1
            SZ1 = Math.Cos(PHIB)
            TZ1 = SZ1
            TWIST1 = TZ1 * Math.Tan(PHIB) / RB
            TX1 = -RX0 * Math.Sin(TWIST) * TWIST1 - RY0 * Math.Cos(TWIST) * TWIST1
            TY1 = RX0 * Math.Cos(TWIST) * TWIST1 - RY0 * Math.Sin(TWIST) * TWIST1
            RX2 = CX2 * Math.Cos(ROTA) + CY2 * Math.Sin(ROTA)
            RY2 = -CX2 * Math.Sin(ROTA) + CY2 * Math.Cos(ROTA)
            V2 = 0
            SZ2 = 0
            TZ2 = SZ2
            TWIST2 = TZ2 * Math.Tan(PHIB) / RB
            ' This is the second derivative with respect to V. With R1 = 0 and TWIST2 = 0, its x
            ' and y parts reduce to -T0·TWIST1²; R2 is not used.
            TX2 = -RX1 * (Math.Sin(TWIST) * TWIST1) - RX0 * (Math.Cos(TWIST) * TWIST1 * TWIST1 + Math.Sin(TWIST) * TWIST2) - RY1 * (Math.Cos(TWIST) * TWIST1) - RY0 * (-Math.Sin(TWIST) * TWIST1 * TWIST1 + Math.Cos(TWIST) * TWIST2)
            TY2 = RX1 * (Math.Cos(TWIST) * TWIST1) + RX0 * (-Math.Sin(TWIST) * TWIST1 * TWIST1 + Math.Cos(TWIST) * TWIST2) - RY1 * (Math.Sin(TWIST) * TWIST1) - RY0 * (Math.Cos(TWIST) * TWIST1 * TWIST1 + Math.Sin(TWIST) * TWIST2)
            TZ2 = SZ2
            RX3 = CX3 * Math.Cos(ROTA) + CY3 * Math.Sin(ROTA)
            RY3 = -CX3 * Math.Sin(ROTA) + CY3 * Math.Cos(ROTA)
            V3 = 0
            SZ3 = 0
            TWIST3 = 0
            TX3 = RX3 * Math.Cos(TWIST) - RY3 * Math.Sin(TWIST)
            TY3 = RX3 * Math.Sin(TWIST) + RY3 * Math.Cos(TWIST)
            RX4 = CX4 * Math.Cos(ROTA) + CY4 * Math.Sin(ROTA)
            RY4 = -CX4 * Math.Sin(ROTA) + CY4 * Math.Cos(ROTA)
            V4 = 0
            SZ4 = 0
            TWIST4 = 0
            TX4 = RX4 * Math.Cos(TWIST) - RY4 * Math.Sin(TWIST)
            TY4 = RX4 * Math.Sin(TWIST) + RY4 * Math.Cos(TWIST)
            ' A point still at or beyond RTIP0 is moved to the origin, which also makes the next
            ' RPOS zero.
            If Math.Sqrt(TX0 ^ 2 + TY0 ^ 2) >= RTIP0 Then
                TX0 = 0
                TY0 = 0
                TZ0 = 0
            End If
            ' The arc result is saved so the RadioButton38 line pass can fall back to it. If the
            ' arc pass did not run, the saved values keep their default of zero.
            SVX0 = TX0
            SVY0 = TY0
            SVZ0 = TZ0
            SVX1 = TX1
            SVY1 = TY1
            SVZ1 = TZ1
            SVX2 = TX2
            SVY2 = TY2
            SVZ2 = TZ2
            SVX3 = TX3
            SVY3 = TY3
            SVZ3 = TZ3
            SVX4 = TX4
            SVY4 = TY4
            SVZ4 = TZ4
        End If

        ' The settings are read again for the line pass; this time the trim factor comes from
        ' TextBox42 instead of TextBox24.
        TZ0 = SZ0
        GAMMA = CDbl(HomeDetailSettings2Form.Instance.TextBox20.Text)
        GAMMA = PAI * GAMMA / 180
        If 設定歯車設定.Instance.RadioButton35.Checked Then
            GAMMA = -GAMMA
        End If
        RCR = CDbl(HomeDetailSettings2Form.Instance.TextBox21.Text)
        If PHIB = 0 Then
            PHIB = 0.00001
        End If
        MODL = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        KHA = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
        KXS = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
        If 設定表示設定.Instance.RadioButton41.Checked Then
            RTIP = DPE + MODL
        Else
            RTIP = DPE + MODL + (KHA + KXS) * MODL
        End If
        RTIP0 = RTIP
        KTR = CDbl(HomeDetailSettings2Form.Instance.TextBox42.Text)
        RTRIM = RTIP - KTR * MODL
        If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then
            RTRIM = RTIP
        End If
        ' RPOS is taken after the arc pass, so a point zeroed there has RPOS = 0 and skips the
        ' line pass whenever RTRIM is positive.
        RPOS = Math.Sqrt(TX0 ^ 2 + TY0 ^ 2)

        ' The line pass uses the same switches as the arc pass, with RadioButton23 in place of
        ' RadioButton26, and its own text boxes for ROTA, OFX, OFY and the scale.
        If ホーム.Instance.RadioButton32.Checked And RPOS >= RTRIM AndAlso (HomeDetailSettings2Form.Instance.RadioButton23.Checked Or HomeDetailSettings2Form.Instance.RadioButton38.Checked) Then
            ROTA = VS1 * CDbl(HomeDetailSettings2Form.Instance.TextBox123.Text)
            OFX = CDbl(HomeDetailSettings2Form.Instance.TextBox151.Text)
            OFY = VS1 * CDbl(HomeDetailSettings2Form.Instance.TextBox149.Text)
            CRF2 = CDbl(HomeDetailSettings2Form.Instance.TextBox90.Text)
            ANG = 0
            SX0 = DPE * Math.Cos(HBB)
            ROLL0 = RB * (HBB - SITAB)
            QX0 = SX0 + ROLL0
            ' ARC is built as in the arc pass and scaled by CRF2. It is then laid out as the
            ' straight segment L0 = (0, ARC) instead of being wrapped on a circle.
            ARC = Math.Abs(QX0 * (ROTA - SITAB))
            If 設定歯車設定.Instance.RadioButton35.Checked Then
                ARC = -ARC
            End If
            ARC *= CRF2
            ' In the line's own coordinates, only the SITAB derivatives LE3 and LE4 are non-zero.
            ' The V derivatives come from the twist alone.
            LX0 = 0
            LY0 = ARC
            LD1 = 0
            QX1 = 0
            LE1 = 0
            LD2 = 0
            QX2 = 0
            LE2 = 0
            LD3 = 0
            QX3 = -RB
            ' As in the arc block; ARC here already carries CRF2's sign.
            LE3 = Math.Sign(ARC * QX0 * (ROTA - SITAB)) * Math.Abs(CRF2) * (QX3 * (ROTA - SITAB) - QX0)
            LD4 = 0
            QX4 = 0
            LE4 = Math.Sign(ARC * QX0 * (ROTA - SITAB)) * Math.Abs(CRF2) * (QX4 * (ROTA - SITAB) - QX3 - QX3)
            ' Turns the line by ROTA - GAMMA, shifts it by (OFX, OFY) and twists it along the face
            ' as the arc block above does.
            RX0 = LX0 * Math.Cos(ROTA - GAMMA) + LY0 * Math.Sin(ROTA - GAMMA) + OFX
            RY0 = -LX0 * Math.Sin(ROTA - GAMMA) + LY0 * Math.Cos(ROTA - GAMMA) + OFY
            RX3 = LD3 * Math.Cos(ROTA - GAMMA) + LE3 * Math.Sin(ROTA - GAMMA)
            RY3 = -LD3 * Math.Sin(ROTA - GAMMA) + LE3 * Math.Cos(ROTA - GAMMA)
            RX4 = LD4 * Math.Cos(ROTA - GAMMA) + LE4 * Math.Sin(ROTA - GAMMA)
            RY4 = -LD4 * Math.Sin(ROTA - GAMMA) + LE4 * Math.Cos(ROTA - GAMMA)
            ' The twist uses SITA directly, the same face coordinate the other branches use as V0.
            SZ0 = SITA * Math.Cos(PHIB)
            SZ1 = Math.Cos(PHIB)
            TWIST = SZ0 * Math.Tan(PHIB) / RB
            TWIST1 = SZ1 * Math.Tan(PHIB) / RB
            WX0 = RX0 * Math.Cos(TWIST) - RY0 * Math.Sin(TWIST)
            WY0 = RX0 * Math.Sin(TWIST) + RY0 * Math.Cos(TWIST)
            WZ0 = SZ0
            ' R does not depend on V, so W1 is W0 turned 90 degrees about z and multiplied by
            ' TWIST1, and W2 is -W0 multiplied by TWIST1² in x and y.
            WX1 = -WY0 * TWIST1
            WY1 = WX0 * TWIST1
            WZ1 = SZ1
            WX2 = -WX0 * TWIST1 * TWIST1
            WY2 = -WY0 * TWIST1 * TWIST1
            WZ2 = 0
            WX3 = RX3 * Math.Cos(TWIST) - RY3 * Math.Sin(TWIST)
            WY3 = RX3 * Math.Sin(TWIST) + RY3 * Math.Cos(TWIST)
            WX4 = RX4 * Math.Cos(TWIST) - RY4 * Math.Sin(TWIST)
            WY4 = RX4 * Math.Sin(TWIST) + RY4 * Math.Cos(TWIST)
            ' RadioButton23 takes the line result unconditionally. The RadioButton38 test runs
            ' afterwards, so its choice stands when both are checked.
            If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                TX0 = WX0
                TY0 = WY0
                TZ0 = WZ0
                TX1 = WX1
                TY1 = WY1
                TZ1 = WZ1
                TX2 = WX2
                TY2 = WY2
                TZ2 = WZ2
                TX3 = WX3
                TY3 = WY3
                TZ3 = WZ3
                TX4 = WX4
                TY4 = WY4
                TZ4 = WZ4
            End If
            ' With RadioButton38, the line result is used only at or beyond a second trim radius
            ' taken from TextBox44; inside that radius, the arc result saved in SV is restored.
            If HomeDetailSettings2Form.Instance.RadioButton38.Checked Then
                KTR = CDbl(HomeDetailSettings2Form.Instance.TextBox44.Text)
                RTRIM = RTIP - KTR * MODL
                If Math.Sqrt(WX0 ^ 2 + WY0 ^ 2) >= RTRIM Then
                    TX0 = WX0
                    TY0 = WY0
                    TZ0 = WZ0
                    TX1 = WX1
                    TY1 = WY1
                    TZ1 = WZ1
                    TX2 = WX2
                    TY2 = WY2
                    TZ2 = WZ2
                    TX3 = WX3
                    TY3 = WY3
                    TZ3 = WZ3
                    TX4 = WX4
                    TY4 = WY4
                    TZ4 = WZ4
                Else
                    TX0 = SVX0
                    TY0 = SVY0
                    TZ0 = SVZ0
                    TX1 = SVX1
                    TY1 = SVY1
                    TZ1 = SVZ1
                    TX2 = SVX2
                    TY2 = SVY2
                    TZ2 = SVZ2
                    TX3 = SVX3
                    TY3 = SVY3
                    TZ3 = SVZ3
                    TX4 = SVX4
                    TY4 = SVY4
                    TZ4 = SVZ4
                End If
            End If
            ' As in the arc pass, a point at or beyond RTIP0 is moved to the origin.
            If Math.Sqrt(TX0 ^ 2 + TY0 ^ 2) >= RTIP0 Then
                TX0 = 0
                TY0 = 0
                TZ0 = 0
            End If
        End If

        ' The caller's angle ANG0 is restored, and the point and its V and SITAB derivatives are
        ' turned by -ANG0 about z. The second and fourth derivatives are written out unrotated.
        ANG = ANG0
        GPX = TX0 * Math.Cos(ANG) + TY0 * Math.Sin(ANG)
        GPY = -TX0 * Math.Sin(ANG) + TY0 * Math.Cos(ANG)
        GPZ = TZ0
        GPX1 = TX1 * Math.Cos(ANG) + TY1 * Math.Sin(ANG)
        GPY1 = -TX1 * Math.Sin(ANG) + TY1 * Math.Cos(ANG)
        GPZ1 = TZ1
        GPX3 = TX3 * Math.Cos(ANG) + TY3 * Math.Sin(ANG)
        GPY3 = -TX3 * Math.Sin(ANG) + TY3 * Math.Cos(ANG)
        GPZ3 = TZ3

        ' NSEL is fixed at 1, so the normal is GP1 × GP3, the cross product of the V and SITAB
        ' derivatives; Case 2 would give the opposite sign.
        NSEL = 1
        Select Case NSEL
            Case 1
                NVX = GPY1 * GPZ3 - GPZ1 * GPY3
                NVY = GPZ1 * GPX3 - GPX1 * GPZ3
                NVZ = GPX1 * GPY3 - GPY1 * GPX3
                ' If the two derivatives are parallel or one of them is zero, NVL is 0 and the
                ' Double division yields NaN instead of raising an error.
                NVL = Math.Sqrt(NVX * NVX + NVY * NVY + NVZ * NVZ)
                NNX = NVX / NVL
                NNY = NVY / NVL
                NNZ = NVZ / NVL
            Case 2
                NVX = -(GPY1 * GPZ3 - GPZ1 * GPY3)
                NVY = -(GPZ1 * GPX3 - GPX1 * GPZ3)
                NVZ = -(GPX1 * GPY3 - GPY1 * GPX3)
                NVL = Math.Sqrt(NVX * NVX + NVY * NVY + NVZ * NVZ)
                NNX = NVX / NVL
                NNY = NVY / NVL
                NNZ = NVZ / NVL
        End Select

        ' VW1 turns at rate DT about the z axis, and VW2 at rate DPHI = -DT/PB about an axis in
        ' the y-z plane tilted by SGM. For example, DT = 0.1 and PB = 2 gives DPHI = -0.05.
        DT = 0.1
        DPHI = -DT / PB
        VW1X = 0
        VW1Y = 0
        VW1Z = -DT
        VW2X = 0
        VW2Y = -DPHI * Math.Sin(SGM)
        VW2Z = -DPHI * Math.Cos(SGM)
        ' V1 and V2 are ω × r for each body, with r measured from the axis of each one (the second
        ' axis passes through (NA0, 0, 0)). VR is the normalized V2 × V1.
        RVX = GPX - NA0
        RVY = GPY
        RVZ = GPZ
        V1X = VW1Y * GPZ - VW1Z * GPY
        V1Y = VW1Z * GPX - VW1X * GPZ
        V1Z = VW1X * GPY - VW1Y * GPX
        V2X = VW2Y * RVZ - VW2Z * RVY
        V2Y = VW2Z * RVX - VW2X * RVZ
        V2Z = VW2X * RVY - VW2Y * RVX
        ' VRL is zero when V1 and V2 are parallel. VR then becomes NaN, DOTN is NaN, and neither
        ' sign test below flips the normal.
        VRL = Math.Sqrt((V2Y * V1Z - V2Z * V1Y) ^ 2 + (V2Z * V1X - V2X * V1Z) ^ 2 + (V2X * V1Y - V2Y * V1X) ^ 2)
        VRX = (V2Y * V1Z - V2Z * V1Y) / VRL
        VRY = (V2Z * V1X - V2X * V1Z) / VRL
        VRZ = (V2X * V1Y - V2Y * V1X) / VRL
        DOTN = NNX * VRX + NNY * VRY + NNZ * VRZ

        NSEL = 1
        Select Case NSEL
            Case 1
                ' The normal is flipped onto the side of VR, so a finite DOTN ends up
                ' non-negative.
                If DOTN < 0 Then
                    NNX = -NNX
                    NNY = -NNY
                    NNZ = -NNZ
                End If
            Case 2
                If DOTN > 0 Then
                    NNX = -NNX
                    NNY = -NNY
                    NNZ = -NNZ
                End If
        End Select

        ' VW3 is VW2 - VW1, the relative angular velocity of the two bodies.
        DT = 0.1
        DPHI = -DT / PB
        VW3X = 0
        VW3Y = -DPHI * Math.Sin(SGM)
        VW3Z = -DPHI * Math.Cos(SGM) + DT
        ' T1 equals V1. It is zero, and E1 is NaN, when the point lies on the z axis.
        T1X = GPY * DT
        T1Y = -GPX * DT
        T1Z = 0
        T1L = Math.Sqrt(T1X * T1X + T1Y * T1Y + T1Z * T1Z)
        E1X = T1X / T1L
        E1Y = T1Y / T1L
        E1Z = T1Z / T1L
        ' T2 equals V2, written out with RV = GP - (NA0, 0, 0).
        T2X = -GPZ * DPHI * Math.Sin(SGM) + GPY * DPHI * Math.Cos(SGM)
        T2Y = DPHI * NA0 * Math.Cos(SGM) - GPX * DPHI * Math.Cos(SGM)
        T2Z = -DPHI * NA0 * Math.Sin(SGM) + GPX * DPHI * Math.Sin(SGM)
        T2L = Math.Sqrt(T2X * T2X + T2Y * T2Y + T2Z * T2Z)
        E2X = T2X / T2L
        E2Y = T2Y / T2L
        E2Z = T2Z / T2L
        ' T3 = T2 - T1, i.e. VW3 × GP plus the term from the second axis passing through NA0: the
        ' relative velocity of the two bodies at the point.
        T3X = GPZ * VW3Y - GPY * VW3Z
        T3Y = DPHI * NA0 * Math.Cos(SGM) + GPX * VW3Z
        T3Z = -DPHI * NA0 * Math.Sin(SGM) - GPX * VW3Y
        T3L = Math.Sqrt(T3X * T3X + T3Y * T3Y + T3Z * T3Z)
        E3X = T3X / T3L
        E3Y = T3Y / T3L
        E3Z = T3Z / T3L
        ' E4 = E3 × N; it has unit length only when E3 is perpendicular to the normal.
        E4X = E3Y * NNZ - E3Z * NNY
        E4Y = E3Z * NNX - E3X * NNZ
        E4Z = E3X * NNY - E3Y * NNX
        ' VNN is the cosine of the angle between the normal and T2, i.e. the normal component of
        ' E2.
        VNN = (NNX * T2X + NNY * T2Y + NNZ * T2Z) / T2L

        ' Slots 58 and 77 both receive SITA, slot 54 receives ANG0, and slot 133 receives the ROTA
        ' of the last corner pass that ran, or 0 if neither pass ran.
        XKAMIAI(51) = GPX
        XKAMIAI(52) = GPY
        XKAMIAI(53) = GPZ
        XKAMIAI(131) = OFX
        XKAMIAI(132) = OFY
        XKAMIAI(133) = ROTA
        XKAMIAI(54) = ANG
        XKAMIAI(55) = RES55
        XKAMIAI(56) = RES56
        XKAMIAI(57) = SITAB
        XKAMIAI(58) = SITA
        XKAMIAI(59) = QX0
        XKAMIAI(60) = SX1
        XKAMIAI(61) = SZ1
        XKAMIAI(62) = RES62
        XKAMIAI(63) = RES63
        XKAMIAI(64) = RES64
        XKAMIAI(65) = RES65
        XKAMIAI(66) = RES66
        XKAMIAI(67) = RES67
        XKAMIAI(68) = RES68
        XKAMIAI(69) = RES69
        XKAMIAI(70) = QX1
        XKAMIAI(71) = RES71
        XKAMIAI(72) = QZ1
        XKAMIAI(73) = QX2
        XKAMIAI(74) = RES74
        XKAMIAI(75) = QZ2
        XKAMIAI(76) = RES76
        XKAMIAI(77) = SITA
        XKAMIAI(78) = GPX1
        XKAMIAI(79) = GPY1
        XKAMIAI(80) = GPZ1
        XKAMIAI(81) = RES81
        XKAMIAI(82) = GPX3
        XKAMIAI(83) = GPY3
        XKAMIAI(84) = GPZ3
        XKAMIAI(100) = TX1
        XKAMIAI(101) = TY1
        XKAMIAI(102) = TZ1
        XKAMIAI(103) = TX3
        XKAMIAI(104) = TY3
        XKAMIAI(105) = TZ3
        XKAMIAI(106) = TX2
        XKAMIAI(107) = TY2
        XKAMIAI(108) = TZ2
        XKAMIAI(109) = TX5
        XKAMIAI(110) = TY5
        XKAMIAI(111) = TZ5
        XKAMIAI(112) = TX4
        XKAMIAI(113) = TY4
        XKAMIAI(114) = TZ4
        XKAMIAI(115) = TX0
        XKAMIAI(116) = TY0
        XKAMIAI(117) = TZ0
        ' E1, E3 and E4 go to slots 41 to 49, while E2, the normal and VNN go to slots 120 to 128.
        XKAMIAI(41) = E1X
        XKAMIAI(42) = E1Y
        XKAMIAI(43) = E1Z
        XKAMIAI(120) = E2X
        XKAMIAI(121) = E2Y
        XKAMIAI(122) = E2Z
        XKAMIAI(44) = E3X
        XKAMIAI(45) = E3Y
        XKAMIAI(46) = E3Z
        XKAMIAI(47) = E4X
        XKAMIAI(48) = E4Y
        XKAMIAI(49) = E4Z
        XKAMIAI(125) = NNX
        XKAMIAI(126) = NNY
        XKAMIAI(127) = NNZ
        XKAMIAI(128) = VNN
    End Sub

End Class
