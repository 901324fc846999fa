' Computes contact quantities for a tooth flank and traces flank lines for the analysis drawing,
' with both routines reading their inputs from shared singleton settings forms rather than only
' from arguments. 歯形修正諸量計算 takes a numeric array but replaces most of its entries with values from
' the analysis, gear, design and surface settings. It then derives a unit normal, a relative
' velocity and curvature terms, shows them in text boxes on HomeDetailSettings2Form and writes
' results back into slots 51 to 60 of the same array. CalculateToothFlankRqLines sweeps a
' two-dimensional parameter grid, evaluates each point through ComputeToothPoint and sends
' accepted segments between consecutive points to 図解析図.Instance.線画, refreshing the drawing after
' each column. Neither routine calls the other.
Option Strict Off
Option Explicit On
Partial Public Class 解析接触面等
    Inherits System.Windows.Forms.Form

    '歯形の創成創製　諸量計算
    Public Sub 歯形修正諸量計算(ByVal XSHORYO() As Double)
        Dim DEG, HEN, XRO, XTRM, YTRM, ZTRM, KTRM, ICT, JCT As Double
        Dim GTH1, TAN, ZTH1, HEN2, L, M, N, SX, SY, SZ, AX, AY, AZ, R As Double
        Dim KOSTYPE, KOSSURYOU, SHOSR, XS30, XS31, XS33, XS34, XS35 As Double
        Dim READX As Integer
        Dim TXTSX, TXTSY, TXTSZ, TXTZX, KIYO3, ZWAKU, XS40, XS41, ZH As Double
        Dim XS43, XS44, XS45, XS46, XS47, XS48, XS49, XS70, XS71, XS72, XS73, XS74 As Double
        Dim G, Pi, TB30, TB33, GCM, Rxxx, GCMR, ZTTH2, TTH2, TSSS, SFS, LKOS, CONTH2, LENGTH, PHAKI As Double
        Dim DEG2, ZDEPTH1, ZDEPTH2, ZRADS, GCM1, GCM2, GCM4 As Double
        Dim ZENGEN, ZENGEN2, ZTH2, TTH1, ZCMAX, ZCMIN, ZTNRAD, ZTFSAI, ZTBK, XT As Double
        Dim SNTRM, FSNTRM, VNO1, VNO2, FSNTRM2, SL, ZG2, G2 As Double
        Dim CHIPDO1, CHIPDO2, CHIPSA1, CHIPSA2, CHIPMO1, CHIPMO2, L0, M0, A, B, C, D As Double
        Dim ZTNDPM1, ZTNDPM2, ZTNDPM3, ZTNDPM4, ZTNDPM5, ZTNDPM6, ZTNDPM7, ZTNDPM8, ZTNDPM9, ZTNDPM11 As Double
        Dim TOOL, TOOLE1, TOOLE2, ZTDSP1, ZTDSP2, ZTDS1, ZTDS2 As Double
        Dim TSTM01, TSTM02, TSTM03, TSTM04, TSTM05, TSTM06, TSTM07, TSTM08 As Double
        Dim TSTM09, TSTM10, TSTM11, TSTM12, TSTM13, TSTM14, TSTM15, TSTM16 As Double
        Dim U, RBU, TMNO, RMN, RQX, RQH, HKO, RQZ As Double
        Dim UB, RBUB, TMNOB, RMNB, RQXB, RQHB, HKOB, RQZB As Double
        Dim CURV1, TOR1, RAD1, CURV2, TOR2, CURV3, TOR3, RAD2, CURV4 As Double
        Dim ZTH1S, CRX, CRY, CRZ, CRL, NX, NY, NZ, ANG, RATIO As Double
        Dim W1, W2, W3, WY, WZ, SLEN, SUX, SUY, SUZ As Double
        Dim V1X, V1Y, V1Z, V1L, V2X, V2Y, V2Z, V2L, V3X, V3Y, V3Z, V3L, T3X, T3Y, T3Z As Double
        Dim PX, PY, PZ, PL, QX, QY, QZ, FX, FY, FZ, FL, HX, HY, HZ As Double
        Dim DOT1, DOT2, DOT3, EX, EY, EZ, EL, DEN, RATE, RATE1, RATE2, KREL As Double
        Dim SMX, SMY, SMZ, SXG, CZ As Double
        '-------------------
        DEG = XSHORYO(0)
        HEN = XSHORYO(1)
        XRO = XSHORYO(80)
        XTRM = XSHORYO(2)
        YTRM = XSHORYO(3)
        ZTRM = XSHORYO(4)
        KTRM = XSHORYO(5)
        ICT = XSHORYO(6)
        JCT = XSHORYO(7)
        GTH1 = XSHORYO(8)
        TAN = XSHORYO(11)
        ZTH1 = XSHORYO(12)
        HEN2 = XSHORYO(13)
        L = XSHORYO(14)
        M = XSHORYO(15)
        N = XSHORYO(16)
        SX = XSHORYO(17)
        SY = XSHORYO(18)
        SZ = XSHORYO(21)
        AX = XSHORYO(22)
        AY = XSHORYO(23)
        AZ = XSHORYO(24)
        R = XSHORYO(25)
        KOSTYPE = XSHORYO(26)
        KOSSURYOU = XSHORYO(27)
        SHOSR = XSHORYO(28)
        XS30 = XSHORYO(30)
        XS31 = XSHORYO(31)
        READX = CInt(XSHORYO(32))
        XS33 = XSHORYO(33)
        XS34 = XSHORYO(34)
        XS35 = XSHORYO(35)
        TXTSY = XSHORYO(36)
        TXTSZ = XSHORYO(37)
        KIYO3 = XSHORYO(38)
        ZWAKU = XSHORYO(39)
        XS40 = XSHORYO(40)
        XS41 = XSHORYO(41)
        ZH = XSHORYO(42)
        XS43 = XSHORYO(43)
        XS44 = XSHORYO(44)
        XS45 = XSHORYO(45)
        XS46 = XSHORYO(46)
        XS47 = XSHORYO(47)
        XS48 = XSHORYO(48)
        XS49 = XSHORYO(49)
        XS70 = XSHORYO(70)
        XS71 = XSHORYO(71)
        XS72 = XSHORYO(72)
        XS73 = XSHORYO(73)
        XS74 = XSHORYO(74)
        ZDEPTH1 = XSHORYO(75)

        If G = 0 Then G = 0.0001
        Pi = 3.14159265358979

        Dim tBla(60) As Double

        tBla = ホーム.Instance.解析設定
        ' KOSTYPE and KOSSURYOU from the analysis settings replace the values just read from
        ' argument slots 26 and 27.
        KOSTYPE = tBla(5)
        TB30 = tBla(30)
        TB33 = tBla(33)
        GCM = tBla(39)
        Rxxx = tBla(36)
        GCMR = tBla(40)
        ZTTH2 = tBla(41)
        TTH2 = tBla(3)
        TSSS = tBla(2)
        SFS = tBla(10)
        KOSSURYOU = tBla(15)
        LKOS = tBla(11)
        CONTH2 = tBla(12)
        LENGTH = tBla(37)
        PHAKI = tBla(25)

        ' CDbl on text that is not a number raises an InvalidCastException, which this method does
        ' not catch.
        TXTSX = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        TXTSY = CDbl(HomeDetailSettings2Form.Instance.TextBox19.Text)
        TXTSZ = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        TXTZX = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        If KOSTYPE = 24 Then
            KOSSURYOU = 4
        End If

        Dim tBla2(60) As Double
        tBla2 = 設定歯車設定.Instance.歯車設定

        DEG2 = tBla2(1)
        ZDEPTH1 = tBla2(11)
        ZDEPTH2 = tBla2(12)
        ' GTH1 and DEG come from gear settings slots 13 and 14, overriding argument slots 8 and 0,
        ' and they choose the branches below.
        GTH1 = tBla2(13)
        DEG = tBla2(14)
        ZRADS = tBla2(21)
        GCM1 = tBla2(22)
        GCM2 = tBla2(23)
        GCM4 = tBla2(24)


        '        主要諸元
        Dim EN(300) As Double
        EN = 設計諸元設計.Instance.諸元設計
        ' R, HEN2 and ZTH1 from the design array replace argument slots 25, 13 and 12 and feed the
        ' kinematics below.
        R = EN(11)
        HEN2 = EN(1)
        ZENGEN = EN(3)
        ZENGEN2 = EN(4)
        ZTH1 = EN(12)
        ZTH2 = EN(13)
        G = EN(14)
        TTH1 = EN(15)

        ZCMAX = EN(16)
        ZCMIN = EN(17)
        ZTNRAD = EN(18)
        ZTFSAI = EN(19)
        ZTBK = EN(20)

        XT = EN(2)

        SNTRM = EN(31)

        FSNTRM = EN(32)

        VNO1 = EN(33)
        VNO2 = EN(34)

        FSNTRM2 = EN(35)

        SL = EN(36)

        ZG2 = EN(37)
        G2 = EN(38)
        '----ﾁﾌﾟﾄﾞﾚｯｼﾝｸ外径-----
        CHIPDO1 = EN(41)
        CHIPDO2 = EN(42)
        CHIPSA1 = EN(43)
        CHIPSA2 = EN(44)
        CHIPMO1 = EN(45)
        CHIPMO2 = EN(46)
        '----------------------
        L0 = EN(39)
        M0 = EN(40)
        A = EN(52)
        B = EN(53)
        C = EN(54)
        D = EN(55)

        ZTNDPM1 = EN(58)
        ZTNDPM2 = EN(59)
        ZTNDPM3 = EN(60)
        ZTNDPM4 = EN(61)
        ZTNDPM5 = EN(62)
        ZTNDPM6 = EN(63)
        ZTNDPM7 = EN(64)
        ZTNDPM8 = EN(65)
        ZTNDPM9 = EN(66)

        TOOL = EN(67)
        TOOLE1 = EN(68)
        TOOLE2 = EN(69)
        ZTNDPM11 = EN(73)
        ZTDSP1 = EN(71)
        ZTDSP2 = EN(72)
        ZTDS1 = EN(56)
        ZTDS2 = EN(57)

        TSTM01 = EN(77)
        TSTM02 = EN(78)
        TSTM03 = EN(79)
        TSTM04 = EN(80)
        TSTM05 = EN(81)
        TSTM06 = EN(82)
        TSTM07 = EN(83)
        TSTM08 = EN(84)
        TSTM09 = EN(85)
        TSTM10 = EN(86)
        TSTM11 = EN(87)
        TSTM12 = EN(88)
        TSTM13 = EN(89)
        TSTM14 = EN(90)
        TSTM15 = EN(91)
        TSTM16 = EN(92)

        '諸元設計Ｂ
        Dim SMPB(45) As Double
        SMPB = 設計各種.Instance.歯面諸元
        U = SMPB(1)
        RBU = SMPB(2)
        TMNO = SMPB(3)
        RMN = SMPB(4)
        RQX = SMPB(5)
        RQH = SMPB(6)
        HKO = SMPB(7)
        RQZ = SMPB(8)

        Dim SMPBB(45) As Double
        SMPBB = 設計各種.Instance.ToothSurfaceSpecificationB
        UB = SMPBB(1)
        RBUB = SMPBB(2)
        TMNOB = SMPBB(3)
        RMNB = SMPBB(4)
        RQXB = SMPBB(5)
        RQHB = SMPBB(6)
        HKOB = SMPBB(7)
        RQZB = SMPBB(8)

        ' A DEG outside 1, 2, 3, 4 and 6 skips all vector math and jumps to OUTPUT, so the text
        ' boxes and result slots get the default zeros of the unassigned locals.
        Select Case DEG
            Case 1, 2, 3, 4, 6
            Case Else
                GoTo OUTPUT
        End Select

        ' Only DEG 1 sets curvature terms; DEG 2, 3, 4 and 6 reach the vector math with CURV1,
        ' CURV2, TOR1 and TOR2 still zero, so E reduces to H.
        Select Case DEG
            Case 1
                ' Example: XTRM 3, ZTRM 4, JCT 1 and KTRM 0.5 give a numerator of 3 - 2 = 1 and a
                ' denominator of 25 * 5 = 125, so CURV1 = 0.008.
                CURV1 = (XTRM * JCT - KTRM * ZTRM) / ((XTRM * XTRM + ZTRM * ZTRM) * Math.Sqrt(XTRM * XTRM + ZTRM * ZTRM))
                TOR1 = 0
                ' Example: HEN 2, XTRM 3 and ZTRM 4 give Sqrt(9/16 + 1) = 1.25, so RAD1 = 2.5 and
                ' CURV2 = 0.4; a zero radius is lifted to 1e-7 so the reciprocal stays finite.
                RAD1 = HEN * Math.Sqrt(XTRM * XTRM / (ZTRM * ZTRM) + 1)
                If RAD1 = 0 Then
                    RAD1 = 0.0000001
                End If
                CURV2 = 1 / RAD1
                TOR2 = 0
                ' GTH1 = 1 discards CURV1 and lets the radio buttons override CURV2: RadioButton45
                ' takes the radius from TextBox21, and RadioButton47 zeroes it. Cases 2 and 3 keep
                ' the DEG 1 values.
                Select Case GTH1
                    Case 1
                        CURV1 = 0
                        TOR1 = 0
                        RAD1 = HEN * Math.Sqrt(XTRM * XTRM / (ZTRM * ZTRM) + 1)
                        If RAD1 = 0 Then
                            RAD1 = 0.0000001
                        End If
                        CURV2 = 1 / RAD1
                        TOR2 = 0
                        If HomeDetailSettings2Form.Instance.RadioButton45.Checked Then
                            RAD1 = CDbl(HomeDetailSettings2Form.Instance.TextBox21.Text)
                            CURV2 = 1 / RAD1
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton47.Checked Then
                            CURV2 = 0
                        End If
                        CURV3 = 0
                        TOR3 = 0
                        ' The second radius comes from argument slot 80 and is given a negative
                        ' reciprocal, so CURV4 has the opposite sign to a positive radius;
                        ' RadioButton48 reads the radius from TextBox17, and RadioButton49 zeroes
                        ' CURV4.
                        RAD2 = XRO
                        If RAD2 = 0 Then
                            RAD2 = 0.0000001
                        End If
                        CURV4 = -1 / RAD2
                        TOR2 = 0
                        If HomeDetailSettings2Form.Instance.RadioButton48.Checked Then
                            RAD2 = CDbl(HomeDetailSettings2Form.Instance.TextBox17.Text)
                            CURV4 = -1 / RAD2
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton49.Checked Then
                            CURV4 = 0
                        End If
                    Case 2
                    Case 3
                End Select
        End Select

        ' ZTH1 is saved here because it is replaced by RATIO below and restored at OUTPUT.
        ZTH1S = ZTH1
        ' CR is S cross (L, M, N); it has zero length when the two vectors are parallel or either
        ' is zero, and that case jumps to NOVEC before any division by CRL.
        CRX = -(M * SZ - N * SY)
        CRY = -(N * SX - L * SZ)
        CRZ = -(L * SY - M * SX)
        CRL = Math.Sqrt(CRX * CRX + CRY * CRY + CRZ * CRZ)
        If CRL = 0 Then GoTo NOVEC
        NX = CRX / CRL
        NY = CRY / CRL
        NZ = CRZ / CRL
        ' Because of Abs, ANG lies between 0 and pi/2: it is the angle between the Y axis and the
        ' normal's projection onto the XY plane.
        ANG = Math.Acos(Math.Abs(NY) / Math.Sqrt(NX ^ 2 + NY ^ 2))
        ' Example: R 100, AX 20, AY 10 and Tan(ANG) 1 give a base of 30, so RATIO = 70 / 30 ≈
        ' 2.333.
        RATIO = (R - (AX + AY * Math.Tan(ANG))) / (AX + AY * Math.Tan(ANG))
        ZTH1 = ZTH1
        ZTH1 = RATIO
        ' W1 is fixed at 0.1 and W2 = -W1 / RATIO, for example -0.1 / 2.333 ≈ -0.0429; WY and WZ
        ' form the relative angular velocity, W1 about Z minus W2 about the axis (0, sin HEN2, cos
        ' HEN2).
        W1 = 0.1
        W2 = -W1 / ZTH1
        W3 = 0
        WY = -W2 * Math.Sin(HEN2)
        WZ = -W2 * Math.Cos(HEN2) + W1
        CRX = -(M * SZ - N * SY)
        CRY = -(N * SX - L * SZ)
        CRZ = -(L * SY - M * SX)
        CRL = Math.Sqrt(CRX * CRX + CRY * CRY + CRZ * CRZ)
        If CRL = 0 Then GoTo NOVEC
        NX = CRX / CRL
        NY = CRY / CRL
        NZ = CRZ / CRL
        ' SLEN cannot be zero here, because a zero S would have made CRL zero and branched to
        ' NOVEC.
        SLEN = Math.Sqrt(SX * SX + SY * SY + SZ * SZ)
        SUX = SX / SLEN
        SUY = SY / SLEN
        SUZ = SZ / SLEN
        ' V1 is A cross (0, 0, W1), the velocity of point A from the first rotation alone.
        V1X = AY * W1
        V1Y = -AX * W1
        V1Z = 0
        V1L = Math.Sqrt(V1X * V1X + V1Y * V1Y + V1Z * V1Z)
        V2X = -AZ * W2 * Math.Sin(HEN2) + AY * W2 * Math.Cos(HEN2)
        V2Y = W2 * R * Math.Cos(HEN2) - AX * W2 * Math.Cos(HEN2)
        V2Z = -W2 * R * Math.Sin(HEN2) + AX * W2 * Math.Sin(HEN2)
        V2L = Math.Sqrt(V2X * V2X + V2Y * V2Y + V2Z * V2Z)
        ' V3 is the relative velocity at A: W cross A, with W = (0, WY, WZ), plus the offset term
        ' W2 * R * (0, cos HEN2, -sin HEN2).
        V3X = AZ * WY - AY * WZ
        V3Y = W2 * R * Math.Cos(HEN2) + AX * WZ
        V3Z = -W2 * R * Math.Sin(HEN2) - AX * WY
        V3L = Math.Sqrt(V3X * V3X + V3Y * V3Y + V3Z * V3Z)
        T3X = V3X / V3L
        T3Y = V3Y / V3L
        T3Z = V3Z / V3L
        ' P is N cross T3, a direction perpendicular to both the normal and the unit relative
        ' velocity; Q is its unit form.
        PX = NY * T3Z - NZ * T3Y
        PY = NZ * T3X - NX * T3Z
        PZ = NX * T3Y - NY * T3X
        PL = Math.Sqrt(PX ^ 2 + PY ^ 2 + PZ ^ 2)
        QX = PX / PL
        QY = PY / PL
        QZ = PZ / PL
        ' F collects the W1 * W2 products; only its component along N is used below, as DEN.
        FX = -W1 * W2 * R * Math.Cos(HEN2)
        FY = -W1 * W2 * AZ * Math.Sin(HEN2)
        FZ = W1 * W2 * AY * Math.Sin(HEN2)
        FL = Math.Sqrt(FX * FX + FY * FY + FZ * FZ)
        ' H is N cross W, with W = (0, WY, WZ), and it is added to E regardless of the curvature
        ' terms.
        HX = NY * WZ - NZ * WY
        HY = -NX * WZ
        HZ = NX * WY
        ' DOT1 and DOT2 split V3 along S and along (L, M, N); E weights the curvature and torsion
        ' of each direction by those components.
        DOT1 = SUX * V3X + SUY * V3Y + SUZ * V3Z
        DOT2 = L * V3X + M * V3Y + N * V3Z
        EX = DOT1 * (CURV1 * SUX + TOR1 * L) + DOT2 * (CURV2 * L - TOR2 * SUX) + HX
        EY = DOT1 * (CURV1 * SUY + TOR1 * M) + DOT2 * (CURV2 * M - TOR2 * SUY) + HY
        EZ = DOT1 * (CURV1 * SUZ + TOR1 * N) + DOT2 * (CURV2 * N - TOR2 * SUZ) + HZ
        EL = Math.Sqrt(EX * EX + EY * EY + EZ * EZ)
        ' The 0.0001 offset keeps DEN from being exactly zero when N is perpendicular to F.
        DEN = NX * FX + NY * FY + NZ * FZ + 0.0001
        DOT3 = V3X * EX + V3Y * EY + V3Z * EZ
        RATE = -DOT3 / DEN
        RATE1 = RATE
        ' RATE2 maps RATE to RATE / (RATE - 1): RATE 2 gives 2, RATE 0.5 gives -1, and RATE
        ' exactly 1 makes RATE2 infinite.
        RATE2 = RATE / (RATE - 1)
        ' If any of RadioButton45, 47, 48 or 49 is checked, KREL becomes CURV4 - CURV2. For
        ' example, CURV4 = -1/50 and CURV2 = 0.4 give -0.42. Outside the DEG 1, GTH1 1 branch,
        ' CURV4 is zero and KREL becomes -CURV2.
        KREL = -EL * EL / (DEN + DOT3)
        If HomeDetailSettings2Form.Instance.RadioButton45.Checked Then
            KREL = CURV4 - CURV2
        End If
        If HomeDetailSettings2Form.Instance.RadioButton47.Checked Then
            KREL = CURV4 - CURV2
        End If
        If HomeDetailSettings2Form.Instance.RadioButton48.Checked Then
            KREL = CURV4 - CURV2
        End If
        If HomeDetailSettings2Form.Instance.RadioButton49.Checked Then
            KREL = CURV4 - CURV2
        End If
' The normal goes to TextBox37, 35 and 36, RATIO to TextBox53, the two rates to TextBox54 and 52,
' and KREL to TextBox57.
OUTPUT:
        ZTH1 = ZTH1S
        HomeDetailSettings2Form.Instance.TextBox37.Text = CStr(NX)
        HomeDetailSettings2Form.Instance.TextBox35.Text = CStr(NY)
        HomeDetailSettings2Form.Instance.TextBox36.Text = CStr(NZ)
        HomeDetailSettings2Form.Instance.TextBox53.Text = CStr(RATIO)
        HomeDetailSettings2Form.Instance.TextBox54.Text = CStr(RATE1)
        HomeDetailSettings2Form.Instance.TextBox52.Text = CStr(RATE2)
        HomeDetailSettings2Form.Instance.TextBox57.Text = CStr(KREL)
        GoTo STORE
' NOVEC bypasses the text box updates, so those boxes keep their earlier contents, and it sets CZ
' to 7900; on the other paths CZ stays 0, so slot 55 tells the caller which path ran.
NOVEC:
        CZ = 7900
STORE:
        ' Results go back into the caller's own array, so slots 51 to 60 are overwritten in place;
        ' the caller reads them after the call returns.
        XSHORYO(51) = SMX
        XSHORYO(52) = SMY
        XSHORYO(53) = SMZ
        XSHORYO(54) = SXG
        XSHORYO(55) = CZ
        XSHORYO(56) = DEN
        XSHORYO(57) = KREL
        XSHORYO(58) = CURV1
        XSHORYO(59) = CURV2
        XSHORYO(60) = EL
    End Sub


    ''' <summary>
    ''' Builds the flank line drawing: each grid point becomes a 3-D point, and each point is paired
    ''' with the one before it in the same column so that a segment can be drawn.
    ''' </summary>
    Public Sub CalculateToothFlankRqLines()

        Dim Pi, KOSTYPE, KTRM, DEG2, ZDEPTH1, ZDEPTH2, GTH1, GTH2, ZRADS, GCM1, GCM2, GCM4 As Double
        Dim KIYO, KIYOPT, DSP48, DSP02, DSP03, DSP05, DSP14, DSP15 As Integer
        Dim DSP04, DSP06, DSP07, DSP08, DSP09, DSP10, DSP12, DSP13, DSP49 As Double
        Dim DSP16, DSP17, DSP18, DSP19, DSP20, DSP21, DSP22, DSP23, DSP24, DSP25, DSP26 As Double
        Dim DSP27, DSP28, DSP29, DSP30, DSP31, DSP32, DSP33, DSP34, DSP35, DSP36, DSP37 As Double
        Dim DSP38, DSP39, DSP40, DSP41, DSP42, DSP43, DSP44, DSP45, DSP46, DSP47 As Double
        Dim XRO, YRO, XTRM, YTRM, ZTRM, WTRM As Double
        Dim R, HEN, ZENGEN, ZENGEN2, ZTH1, ZTH2, ZTB, TTH1, ZCMAX, ZCMIN, ZTNRAD, ZTFSAI, ZTBK, XT As Double
        Dim SNTRM, FSNTRM, VNO1, VNO2, FSNTRM2, SL, ZG2, G2 As Double
        Dim CHIPDO1, CHIPDO2, CHIPSA1, CHIPSA2, CHIPMO1, CHIPMO2, L0, M0, A, B, C, D As Double
        Dim ZTNDPM1, ZTNDPM2, ZTNDPM3, ZTNDPM4, ZTNDPM5, ZTNDPM6, ZTNDPM7, ZTNDPM8, ZTNDPM9, ZTNDPM11 As Double
        Dim TOOL, TOOLE1, TOOLE2, ZTDSP1, ZTDSP2, ZTDS1, ZTDS2 As Double
        Dim TSTM01, TSTM02, TSTM03, TSTM04, TSTM05, TSTM06, TSTM07, TSTM08 As Double
        Dim TSTM09, TSTM10, TSTM11, TSTM12, TSTM13, TSTM14, TSTM15, TSTM16 As Double
        Dim U, RBU, TMNO, RMN, RQX, RQH, HKO, RQZ As Double
        Dim UB, RBUB, TMNOB, RMNB, RQXB, RQHB, HKOB, RQZB As Double
        Dim DSXMIN, XYD, KX, KY, DSHMIN, DSHMAX, DSRMIN, TAN, SS, ALPHA, KAKU As Double
        Dim ZKTRM, i, G1, XH, YH, DX, DY, XMIN, XMAX, DDX, YMIN, YMAX, DDY As Double
        Dim ZRQ, YK1, YK2, YK3, DX1, DY1, DZ1, DX2, DY2, DZ2 As Double
        Dim CPM, CPM1, BPM, BPM1, CPM11, CPM12, FZ, FS As Double
        Dim RADV, PP, PHAKI, TM36, TM37, TM38, TM39, TTH2, TDIA2, TCPF, TXPS, TAI, BDIA, BHAKI, GCM, ROTA As Double

        Pi = 3.14159265358979

        Dim tBla(60) As Double

        tBla = ホーム.Instance.解析設定
        KOSTYPE = tBla(5)
        ' The KTRM from settings slot 30 is replaced by 4 before the branch, so the Case 1, 4 path
        ' is the one that runs.
        KTRM = tBla(30)

        Dim tBla2(60) As Double
        tBla2 = 設定歯車設定.Instance.歯車設定

        DEG2 = tBla2(1)
        ZDEPTH1 = tBla2(11)
        ZDEPTH2 = tBla2(12)
        GTH1 = tBla2(13)
        GTH2 = tBla2(14)
        ZRADS = tBla2(21)
        GCM1 = tBla2(22)
        GCM2 = tBla2(23)
        GCM4 = tBla2(24)

        Dim DISP(60) As Double
        ' Display settings slots 23 and 24 become XTRM and YTRM, which set the grid density along
        ' X and Y.
        DISP = 設定表示設定.Instance.表示設定
        DSP48 = CInt(DISP(48))
        KIYO = CInt(DISP(1))
        DSP02 = CInt(DISP(2))
        DSP03 = CInt(DISP(3))
        DSP04 = DISP(4)
        DSP05 = CInt(DISP(5))
        DSP06 = DISP(6)
        DSP07 = DISP(7)
        DSP08 = DISP(8)
        DSP09 = DISP(9)
        DSP10 = DISP(10)
        KIYOPT = CInt(DISP(11))
        DSP12 = DISP(12)
        DSP13 = DISP(13)
        DSP49 = DISP(49)
        DSP14 = CInt(DISP(14))
        DSP15 = CInt(DISP(15))
        DSP16 = DISP(16)
        DSP17 = DISP(17)
        DSP18 = DISP(18)
        DSP19 = DISP(19)
        DSP20 = DISP(20)
        DSP21 = DISP(21)
        DSP22 = DISP(22)
        DSP23 = DISP(23)
        DSP24 = DISP(24)
        DSP25 = DISP(25)
        DSP26 = DISP(26)
        DSP27 = DISP(27)
        DSP28 = DISP(28)
        DSP29 = DISP(29)
        DSP30 = DISP(30)
        DSP31 = DISP(31)
        DSP32 = DISP(32)
        DSP33 = DISP(33)
        DSP34 = DISP(34)
        DSP35 = DISP(35)
        DSP36 = DISP(36)
        DSP37 = DISP(37)
        DSP38 = DISP(38)
        DSP39 = DISP(39)
        DSP40 = DISP(40)
        DSP41 = DISP(41)
        DSP42 = DISP(42)
        DSP43 = DISP(43)
        DSP44 = DISP(44)
        DSP45 = DISP(45)
        DSP46 = DISP(46)
        DSP47 = DISP(47)
        XRO = DSP13
        YRO = DSP49
        XTRM = DSP23
        YTRM = DSP24
        ZTRM = DSP25
        WTRM = DSP26

        '        主要諸元
        Dim EN(300) As Double
        EN = 設計諸元設計.Instance.諸元設計
        ' Design values are copied into the per-point input array inside the loop; EN is read once
        ' here, and CPM11 and CPM12 are later taken from this copy.
        R = EN(11)
        HEN = EN(1)
        ZENGEN = EN(3)
        ZENGEN2 = EN(4)
        ZTH1 = EN(12)
        ZTH2 = EN(13)
        ZTB = EN(14)
        TTH1 = EN(15)

        ZCMAX = EN(16)
        ZCMIN = EN(17)
        ZTNRAD = EN(18)
        ZTFSAI = EN(19)
        ZTBK = EN(20)

        XT = EN(2)

        SNTRM = EN(31)

        FSNTRM = EN(32)

        VNO1 = EN(33)
        VNO2 = EN(34)

        FSNTRM2 = EN(35)

        SL = EN(36)

        ZG2 = EN(37)
        G2 = EN(38)
        '----ﾁﾌﾟﾄﾞﾚｯｼﾝｸ外径-----
        CHIPDO1 = EN(41)
        CHIPDO2 = EN(42)
        CHIPSA1 = EN(43)
        CHIPSA2 = EN(44)
        CHIPMO1 = EN(45)
        CHIPMO2 = EN(46)
        '----------------------
        L0 = EN(39)
        M0 = EN(40)
        A = EN(52)
        B = EN(53)
        C = EN(54)
        D = EN(55)

        ZTNDPM1 = EN(58)
        ZTNDPM2 = EN(59)
        ZTNDPM3 = EN(60)
        ZTNDPM4 = EN(61)
        ZTNDPM5 = EN(62)
        ZTNDPM6 = EN(63)
        ZTNDPM7 = EN(64)
        ZTNDPM8 = EN(65)
        ZTNDPM9 = EN(66)

        TOOL = EN(67)
        TOOLE1 = EN(68)
        TOOLE2 = EN(69)
        ZTNDPM11 = EN(73)
        ZTDSP1 = EN(71)
        ZTDSP2 = EN(72)
        ZTDS1 = EN(56)
        ZTDS2 = EN(57)

        TSTM01 = EN(77)
        TSTM02 = EN(78)
        TSTM03 = EN(79)
        TSTM04 = EN(80)
        TSTM05 = EN(81)
        TSTM06 = EN(82)
        TSTM07 = EN(83)
        TSTM08 = EN(84)
        TSTM09 = EN(85)
        TSTM10 = EN(86)
        TSTM11 = EN(87)
        TSTM12 = EN(88)
        TSTM13 = EN(89)
        TSTM14 = EN(90)
        TSTM15 = EN(91)
        TSTM16 = EN(92)


        '諸元設計Ｂ
        Dim SMPB(45) As Double
        ' RBU and RMN feed each point; the sign of RQX decides which YK3 results are drawn.
        SMPB = 設計各種.Instance.歯面諸元
        U = SMPB(1)
        RBU = SMPB(2)
        TMNO = SMPB(3)
        RMN = SMPB(4)
        RQX = SMPB(5)
        RQH = SMPB(6)
        HKO = SMPB(7)
        RQZ = SMPB(8)

        Dim SMPBB(45) As Double
        SMPBB = 設計各種.Instance.ToothSurfaceSpecificationB
        UB = SMPBB(1)
        RBUB = SMPBB(2)
        TMNOB = SMPBB(3)
        RMNB = SMPBB(4)
        RQXB = SMPBB(5)
        RQHB = SMPBB(6)
        HKOB = SMPBB(7)
        RQZB = SMPBB(8)


        ' 変数範囲
        Dim HANI(45) As Double
        HANI = 設計各種.Instance.変数範囲
        ' KX and KY bound the X sweep, DSXMIN and XYD bound the Y sweep, and TMNO from range slot
        ' 32 replaces the value from the surface specification.
        DSXMIN = HANI(2)
        XYD = HANI(3)
        KX = HANI(4)
        KY = HANI(5)

        DSHMIN = HANI(10)
        DSHMAX = HANI(11)

        DSRMIN = HANI(1)
        TAN = HANI(28)
        SS = HANI(29)


        ALPHA = HANI(30)
        KAKU = HANI(31)

        TMNO = HANI(32)

        KTRM = 4
        '計算フローの分岐
        Select Case KTRM
            Case 1, 4
                ' KIYO and KOSTYPE are forced to 1 and 5 here, so DX is always 10 * XTRM and the
                ' earlier 50 * XTRM is overwritten.
                KIYO = 1
                Select Case KIYO
                    Case 1
                        DX = 50 * XTRM
                        DY = 100 * YTRM
                        KOSTYPE = 5
                        If KOSTYPE = 5 Then
                            DX = 10 * XTRM
                            DY = 100 * YTRM
                        End If
                        XMIN = KX
                        XMAX = KY
                        ' For example, KX=0, KY=10 and XTRM=2 give DX = 20 and DDX = 0.5,
                        ' which is 21 columns. KX equal to KY gives DDX = 0, which is replaced
                        ' by a step of 1 before the loop.
                        DDX = (XMAX - XMIN) / DX
                        YMIN = DSXMIN
                        YMAX = XYD
                        ' Example: DSXMIN 0, XYD 5 and YTRM 1 give DY = 100 and DDY = 0.05, which
                        ' is 101 rows.
                        DDY = (YMAX - YMIN) / DY
                End Select
                ' When CheckBox43 is checked, the X sweep collapses to a single column at RBU.
                If HomeDetailSettingsForm.Instance.CheckBox43.Checked = True Then
                    KIYOPT = 2
                    Select Case KIYOPT
                        Case 2
                            Select Case KIYO
                                Case 1
                                    XMIN = RBU
                                    XMAX = XMIN

                                    ' A step of XMIN passes XMAX * 1.001 after the first
                                    ' column. For example, the standard gear's RBU of 1.1641
                                    ' gives DDX = 1.1641 against a bound of 1.1653.
                                    DDX = XMIN

                                Case 2
                                    XMIN = 0
                                    XMAX = XMIN

                                    DDX = XMIN / XMIN ^ 2 * 0.0001

                            End Select

                    End Select

                End If


                ' ZDEPTH2 equal to -1 selects 3 instead of 1; the value reaches the drawing call
                ' as barr00(7).
                If ZDEPTH2 = -1 Then
                    ZKTRM = 3

                Else

                    ZKTRM = 1

                End If

                If DDX = 0 Then DDX = 1
                If DDY = 0 Then DDY = 1

                ' The 1.001 factor lets a column that lands slightly past XMAX through accumulated
                ' step error still be drawn.
                For i = XMIN To XMAX * 1.001 Step DDX

                    ' Half a step of margin keeps rounding from missing the last row at YMAX.
                    For G1 = YMIN To YMAX + DDY / 2 Step DDY

                        KIYO = 1
                        Select Case KIYO
                            Case 1
                                XH = i
                                YH = G1

                        End Select
                        ' A fresh input array is built for each point: the column value goes into
                        ' slot 3 and the row value into slot 2.
                        Dim barrr(45) As Double
                        barrr(1) = XT
                        barrr(2) = YH
                        barrr(3) = XH
                        barrr(4) = RADV
                        barrr(5) = ZTH2
                        barrr(6) = ZTDSP1
                        barrr(7) = ZTNDPM1
                        barrr(8) = ZTNDPM2
                        barrr(9) = ZTNDPM3
                        barrr(10) = ZCMIN
                        barrr(11) = ZTNRAD
                        barrr(12) = ZTFSAI
                        barrr(13) = TMNO
                        barrr(14) = RBU
                        barrr(16) = RMN
                        barrr(17) = TSTM01
                        barrr(18) = PP
                        barrr(19) = PHAKI
                        barrr(23) = GTH1

                        barrr(30) = ZTNDPM4
                        barrr(31) = ZTNDPM5
                        barrr(32) = ZTNDPM6
                        barrr(33) = ZTNDPM7
                        barrr(34) = ZTNDPM8
                        barrr(35) = ZTNDPM9
                        barrr(36) = TM36
                        barrr(37) = TM37
                        barrr(38) = TM38
                        barrr(39) = TM39

                        barrr(26) = TTH2
                        barrr(27) = TDIA2
                        barrr(28) = TCPF
                        barrr(29) = TXPS
                        barrr(40) = TAI
                        barrr(41) = BDIA
                        barrr(42) = BHAKI

                        barrr(43) = GCM
                        barrr(44) = KTRM

                        barrr(45) = KOSTYPE

                        ComputeToothPoint(barrr)

                        ' The results are read from slots 25 to 28 after ComputeToothPoint
                        ' returns.
                        ZRQ = barrr(25)

                        YK1 = barrr(26)
                        YK2 = barrr(27)
                        YK3 = barrr(28)


                        ' The previous point is shifted out before the new one is computed, so
                        ' DX1..DZ1 and DX2..DZ2 always hold two consecutive rows.
                        DX1 = DX2
                        DY1 = DY2
                        DZ1 = DZ2


                        ' The new point rotates (ZRQ, YK1) by ROTA about Z, and YK2 becomes its Z
                        ' coordinate.
                        DX2 = ZRQ * Math.Cos(ROTA) - YK1 * Math.Sin(ROTA)
                        DY2 = ZRQ * Math.Sin(ROTA) + YK1 * Math.Cos(ROTA)
                        DZ2 = YK2

                        ' On the first row, DX1 still holds the last point of the previous column,
                        ' so skipping it keeps columns from being joined; the shift above has
                        ' already run, so this point becomes the start of the next segment.
                        If G1 = YMIN Then Continue For

                        ' CPM1 and BPM1 keep the codes of the last point that passed the first-row
                        ' check, which can be the last row of the previous column.
                        CPM1 = CPM
                        BPM1 = BPM

                        Dim EN2(300) As Double
                        EN2 = 設計諸元設計.Instance.諸元設計
                        ZCMIN = EN2(17)
                        SNTRM = EN2(31)
                        VNO1 = EN2(33)
                        VNO2 = EN2(34)
                        FSNTRM2 = EN2(35)
                        SL = EN2(36)

                        CPM11 = EN(132)
                        CPM12 = EN(238)

                        FZ = -SNTRM / 2
                        FS = SNTRM / 2

                        CPM = 0

                        BPM = 0


                        ' Later tests overwrite earlier ones, and the 2 and 22 conditions contain
                        ' the 1 and 12 conditions, so those codes never survive. A segment is kept
                        ' only if both ends are within CPM11 of the origin and within CPM12 of (R,
                        ' 0); for example, CPM11 60 and a point (40, 50), at distance 64.03, give
                        ' code 1 and the segment is skipped.
                        If CPM12 < Math.Sqrt((R - DX2) * (R - DX2) + DY2 * DY2) Then

                            CPM = 3
                        End If


                        If CPM12 < Math.Sqrt((R - DX2) * (R - DX2) + DY2 * DY2) And CPM11 < Math.Sqrt(DX2 * DX2 + DY2 * DY2) Then
                            CPM = 2

                        End If


                        If CPM11 < Math.Sqrt(DX2 * DX2 + DY2 * DY2) Then
                            CPM = 1
                        End If


                        If CPM12 < Math.Sqrt((R - DX1) * (R - DX1) + DY1 * DY1) Then
                            CPM = 32
                        End If

                        If CPM12 < Math.Sqrt((R - DX1) * (R - DX1) + DY1 * DY1) And CPM11 < Math.Sqrt(DX1 * DX1 + DY1 * DY1) Then
                            CPM = 22
                        End If

                        If CPM11 < Math.Sqrt(DX1 * DX1 + DY1 * DY1) Then
                            CPM = 12
                        End If


                        ' With a positive SNTRM, the band is -SNTRM/2 to SNTRM/2: BPM is 1 below
                        ' it, 3 above it and 0 inside, so SNTRM 20 and YK2 12 give BPM 3 and a
                        ' skip. BPM 2 needs YK2 below -SNTRM/2 and above SNTRM/2 at once, which a
                        ' positive SNTRM rules out.
                        If FZ > YK2 Then BPM = 1

                        If FZ > YK2 And FS < YK2 Then BPM = 2

                        If FS < YK2 Then BPM = 3


                        ' Any nonzero code, for the current point or carried over in CPM1 and
                        ' BPM1, drops the segment.
                        If CPM = 1 Then Continue For
                        If CPM1 = 1 Then Continue For
                        If CPM = 3 Then Continue For
                        If CPM1 = 3 Then Continue For
                        If CPM = 12 Then Continue For
                        If CPM1 = 12 Then Continue For
                        If CPM = 32 Then Continue For
                        If CPM1 = 32 Then Continue For
                        If BPM = 1 Then Continue For
                        If BPM1 = 1 Then Continue For
                        If BPM = 3 Then Continue For
                        If BPM1 = 3 Then Continue For

                        ' A segment is drawn only when YK3 is nonzero and has the sign of RQX; an
                        ' RQX of zero rejects only a zero YK3.
                        If RQX > 0 And YK3 < 0 Then Continue For
                        If RQX < 0 And YK3 > 0 Then Continue For

                        If YK3 = 0 Then Continue For


                        Dim barr00(45) As Double
                        ' Slots 0 to 2 hold the new end and slots 3 to 5 the previous end of the
                        ' segment; slot 8 is always 1.
                        barr00(0) = DX2
                        barr00(1) = DY2
                        barr00(2) = DZ2
                        barr00(3) = DX1
                        barr00(4) = DY1
                        barr00(5) = DZ1

                        barr00(7) = ZKTRM
                        barr00(8) = 1


                        図解析図.Instance.線画(barr00)

                    Next G1

                    図解析図.Instance.Refresh()

                Next i

        End Select

    End Sub

End Class
