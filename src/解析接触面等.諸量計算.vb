' Computes a 3D point, a coefficient and several scalars for one analysis step from the scalars in
' the caller's XSHORYO array and from settings taken from other forms' singleton instances and
' text boxes. It builds unit vectors and scalar coefficients from cross products, dot products and
' normalisation, then writes ten results into XSHORYO(51) to XSHORYO(60), so the array is both
' input and output. Control passes through a chain of Select Case blocks. ｳｫｰﾑA_IANP picks how the
' coefficients CK11, CT11, CK12 and CT12 (or CK31 and CT31 in case 5) are formed. II, helped by
' IKOSA, KM_IANP, II1, PLS and KEKKA, then picks a length B12 and a direction (UX1, UY1, UZ1);
' TYPE1 and FF pick MY, and KYOKUSEN may replace the direction. The other forms must already hold
' numeric text and valid setting arrays when this runs.
Imports System.Math

Partial Public Class 解析接触面等
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XSHORYO must hold at least 76 elements because index 75 is read, and slots 51 to 60 are
    ''' overwritten on every call, including the error path.
    ''' </summary>
    Sub 諸量計算(ByVal XSHORYO() As Double)

        Dim SSS As Double = XSHORYO(0)
        Dim ETA As Double = XSHORYO(1)
        Dim BETA1 As Double = XSHORYO(2)
        Dim C As Double = XSHORYO(3)
        Dim E As Double = XSHORYO(4)
        Dim COS1 As Double = XSHORYO(5)
        Dim SIN1 As Double = XSHORYO(6)
        Dim mm As Double = XSHORYO(7)
        Dim MX As Double = XSHORYO(8)
        Dim MY As Double
        Dim COST As Double = XSHORYO(11)
        Dim BETA As Double = XSHORYO(12)
        Dim H As Double = XSHORYO(13)
        Dim RT As Double = XSHORYO(14)
        Dim ALPHA0 As Double = XSHORYO(15)
        Dim CUKNC1 As Double = XSHORYO(16)
        Dim EPSRON2 As Double = XSHORYO(17)
        Dim CUKNC2 As Double = XSHORYO(18)
        Dim EPSRON1 As Double = XSHORYO(21)
        Dim WX1 As Double = XSHORYO(22)
        Dim CUKNN1 As Double = XSHORYO(23)
        Dim EPSRNN2 As Double = XSHORYO(24)
        Dim CUKNN2 As Double = XSHORYO(25)
        Dim ALPHA As Double = XSHORYO(26)
        Dim FREON As Double = XSHORYO(27)
        Dim BETA0 As Double = XSHORYO(28)
        Dim ALPHAD As Double = XSHORYO(30)
        Dim HENKAN As Double = XSHORYO(31)
        ' Assigning a Double to an Integer rounds to the nearest even integer when implicit
        ' conversion is on, so 1.5 becomes 2 and 2.5 also becomes 2.
        Dim TYPE1 As Integer = XSHORYO(32)
        Dim FF As Double = XSHORYO(33)
        Dim KYOKUSEN As Double = XSHORYO(34)
        Dim SUNPO1 As Double = XSHORYO(35)
        Dim WX As Double = XSHORYO(36)
        Dim WY As Double = XSHORYO(37)
        Dim WZ As Double = XSHORYO(38)
        Dim E1 As Double = XSHORYO(39)
        Dim E2 As Double = XSHORYO(40)
        Dim E3 As Double = XSHORYO(41)
        Dim E4 As Double = XSHORYO(42)
        Dim E5 As Double = XSHORYO(43)
        Dim E6 As Double = XSHORYO(44)
        Dim E7 As Double = XSHORYO(45)
        Dim E8 As Double = XSHORYO(46)
        Dim E9 As Double = XSHORYO(47)
        Dim E10 As Double = XSHORYO(48)
        Dim E11 As Double = XSHORYO(49)
        Dim WKM As Double = XSHORYO(70)
        Dim HK0 As Double = XSHORYO(71)
        Dim CUKNOS As Double = XSHORYO(72)
        Dim EPSROS As Double = XSHORYO(73)
        Dim THETA As Double = XSHORYO(74)
        Dim TENKAI As Double = XSHORYO(75)

        Dim alp As Double
        If alp = 0 Then alp = 0.0001
        Dim PI As Double = 3.14159265358979

        Dim DPT(60) As Double
        ' DPT is replaced by the array the ホーム instance returns, so the declared size does not
        ' bound it; every index read below (up to 41) must exist in the returned array.
        DPT = ホーム.Instance.解析設定()
        ' The mode values are Doubles compared exactly in the Select Case blocks below, so a
        ' fractional value such as 21.5 matches no Case and that block is skipped.
        Dim II As Double = DPT(5)
        Dim DP30 As Double = DPT(30)
        Dim DP33 As Double = DPT(33)
        Dim DP39 As Double = DPT(39)
        Dim DP36 As Double = DPT(36)
        Dim II1 As Double = DPT(40)
        Dim DP41 As Double = DPT(41)
        Dim PLS As Double = DPT(3)
        Dim KEKKA As Double = DPT(2)
        Dim SFTW As Double = DPT(10)
        Dim IKOSA As Double = DPT(15)
        Dim ISFTA As Double = DPT(11)
        Dim SFTA As Double = DPT(12)
        Dim DP37 As Double = DPT(37)
        Dim DP25 As Double = DPT(25)
        Dim E1J As Double
        Dim E2J As Double
        Dim E3J As Double
        ' Text is converted to Double implicitly, so non-numeric text throws InvalidCastException.
        ' E1J, E2J and E3J later scale B12 for II = 10, 12 and 21/24 respectively.
        E1J = HomeDetailSettings2Form.Instance.TextBox3.Text
        E2J = HomeDetailSettings2Form.Instance.TextBox19.Text
        E3J = HomeDetailSettings2Form.Instance.TextBox2.Text
        Dim YOKUTEST As Double = HomeDetailSettings2Form.Instance.TextBox5.Text
        ' Forcing IKOSA to 4 for II = 24 means BETA0 is taken as already being in radians in the
        ' frame-rotation block.
        If II = 24 Then IKOSA = 4

        Dim DT(60) As Double
        DT = 設定歯車設定.Instance.歯車設定()
        Dim ｳｵｰﾑ如何 As Double = DT(1)
        Dim KM_IANP As Double = DT(11)
        Dim ﾊﾟﾗﾒｰﾀ如何 As Double = DT(12)
        Dim ｳｫｰﾑ_IANP As Double = DT(13)
        Dim ｳｫｰﾑA_IANP As Double = DT(14)
        Dim ﾊﾟﾗﾒｰﾀ2如何 As Double = DT(21)
        Dim ｳｫｰﾑB_IANP As Double = DT(22)
        Dim ｳｫｰﾑ_IANP2 As Double = DT(23)
        Dim ｳｫｰﾑB_IANP2 As Double = DT(24)

        Dim IT(300) As Double
        IT = 設計諸元設計.Instance.諸元設計()
        Dim AX As Double = IT(11)
        Dim LAMDO1 As Double = IT(1)
        Dim RA1 As Double = IT(3)
        Dim RA2 As Double = IT(4)
        Dim TGH As Double = IT(12)
        Dim RKM As Double = IT(13)
        alp = IT(14)
        Dim ha1 As Double = IT(15)
        Dim ｳｫｰﾑTen As Double = IT(16)
        Dim ｳｫｰﾑRD As Double = IT(17)
        Dim gbは歯面 As Double = IT(18)
        Dim ha0 As Double = IT(19)
        Dim bw As Double = IT(20)
        Dim KC_rw As Double = IT(2)
        Dim alpw As Double = IT(31)
        Dim alpn As Double = IT(32)
        Dim bet As Double = IT(33)
        Dim be As Double = IT(34)
        Dim phi1 As Double = IT(35)
        Dim phi2 As Double = IT(36)
        Dim gba As Double = IT(37)
        Dim thetaw As Double = IT(38)
        Dim lam1 As Double = IT(41)
        Dim lam2 As Double = IT(42)
        Dim dp1 As Double = IT(43)
        Dim dp2 As Double = IT(44)
        Dim NKM As Double = IT(45)
        Dim NJ As Double = IT(46)
        Dim gb As Double = IT(39)
        Dim gba1 As Double = IT(40)
        Dim THETAO As Double = IT(52)
        Dim BETAJ1 As Double = IT(53)
        Dim BETAJ2 As Double = IT(54)
        Dim KAJ1 As Double = IT(55)
        Dim GD11 As Double = IT(58)
        Dim GD12 As Double = IT(59)
        Dim GD13 As Double = IT(60)
        Dim GD21 As Double = IT(61)
        Dim GD22 As Double = IT(62)
        Dim GD23 As Double = IT(63)
        Dim GD31 As Double = IT(64)
        Dim GD32 As Double = IT(65)
        Dim GD33 As Double = IT(66)
        Dim TG11 As Double = IT(67)
        Dim EV As Double = IT(68)
        Dim ENEW As Double = IT(69)
        Dim DZS As Double = IT(73)
        Dim VD1 As Double = IT(71)
        Dim VD2 As Double = IT(72)
        Dim RJ1X As Double = IT(56)
        Dim RJ1Y As Double = IT(57)
        Dim AN11 As Double = IT(77)
        Dim CX11 As Double = IT(78)
        Dim DX11 As Double = IT(79)
        Dim EX11 As Double = IT(80)
        Dim FX11 As Double = IT(81)
        Dim CY11 As Double = IT(82)
        Dim DY11 As Double = IT(83)
        Dim EY11 As Double = IT(84)
        Dim FY11 As Double = IT(85)
        Dim CZ11 As Double = IT(86)
        Dim DZ11 As Double = IT(87)
        Dim EZ11 As Double = IT(88)
        Dim FZ11 As Double = IT(89)
        Dim AN21 As Double = IT(90)
        Dim CX21 As Double = IT(91)
        Dim DX21 As Double = IT(92)

        Dim SHOGEN(45) As Double
        SHOGEN = 設計各種.Instance.歯面諸元()
        Dim SD1 As Double = SHOGEN(1)
        Dim SD2 As Double = SHOGEN(2)
        Dim SD3 As Double = SHOGEN(3)
        Dim SD4 As Double = SHOGEN(4)
        Dim SD5 As Double = SHOGEN(5)
        Dim SD6 As Double = SHOGEN(6)
        Dim SD7 As Double = SHOGEN(7)
        Dim SD8 As Double = SHOGEN(8)
        Dim SHOGENB(45) As Double
        SHOGENB = 設計各種.Instance.ToothSurfaceSpecificationB()
        Dim SDB1 As Double = SHOGENB(1)
        Dim SDB2 As Double = SHOGENB(2)
        Dim SDB3 As Double = SHOGENB(3)
        Dim SDB4 As Double = SHOGENB(4)
        Dim SDB5 As Double = SHOGENB(5)
        Dim SDB6 As Double = SHOGENB(6)
        Dim SDB7 As Double = SHOGENB(7)
        Dim SDB8 As Double = SHOGENB(8)

        Dim CK11, CT11, CK12, CT12, CK21, CT21, CK22, CT22, CK31, CT31 As Double
        Dim KT, KT1, KT2, KTS, BB1, HK1 As Double
        Dim VF1, VL1, VL2, VL3, VL4 As Double
        Dim NX, NY, NZ, NL, UX0, UY0, UZ0, SL2, A1, B1, C1 As Double
        Dim EFI_A, EFI_B, EFI_C, EFI_N, EFI1_A, EFI1_B, EFI1_C, EFI1_N As Double
        Dim VB1, VB2, VB3, VB_N, VBU1, VBU2, VBU3 As Double
        Dim TG1, TG2, TG3, TG, UN1, US1, WH1 As Double
        Dim RL1X, RL2X, RL3X, RLX, SP1, SP2, SP3, S11, AL1 As Double
        Dim VS1, VS2, VS3, VST, SN, F1, DR, DR0, GNEW, B12 As Double
        Dim HL1, HL2, HL3, HL4, HL5, HM1, HM2, HM3, HM4, HM5, HN1, HN2, HN3, HN4, HN5 As Double
        Dim HS1, HS2, A2, B2, C2, SN1, SN2 As Double
        Dim SS1, SS2, SS3, SS0, SSN1, FFE, FFF, FFG, SFL, SFM, SFN As Double
        Dim AX2, AY2, AZ2, AXL, QX, QY, QZ, QL, QU1, QU2, QU3, QN As Double
        Dim CA1, CA2, CA3, CA4, CB1, CC1, CC2, CC3, CC4 As Double
        Dim CD13, CD23, UX1, UY1, UZ1, AX1, AY1, AZ1, BETA90, X1, CX1, DX1, CD14, CD24 As Double
        Dim RE13, RE23, RE33, RF13, RF23, RF33, AX3, AY3, AZ3 As Double
        Dim ST1, ST2, ST3, ST4, ST5, ST6, ST7, ST8, ST9, ST10, ST11, ST12, ST13, ST14 As Double
        Dim YAX01, YAX02, YAX1, YAX2, EFI2 As Double
        Dim DEFI, DFST, DEFII, SZH As Double
        Dim PP111, PP121, PP131, ERRCODE As Double

        ' Any value outside 1 to 6 skips both branches and leaves every vector and coefficient at
        ' zero. Double division does not throw, so the later divisions then yield NaN or infinity
        ' instead.
        Select Case ｳｫｰﾑA_IANP
            Case 1, 2, 3, 4, 6
                Select Case ｳｫｰﾑA_IANP
                    Case 1
                        ' For example, BETA1 = 0, E = 1 and COS1 = 1 give CK11 = (0 - 1) / (1 * 1)
                        ' = -1, whatever mm is.
                        CK11 = (BETA1 * mm - COS1 * E) / ((BETA1 * BETA1 + E * E) * Sqrt(BETA1 * BETA1 + E * E))
                        CT11 = 0.0
                        ' With ETA = 2 and BETA1 = 0, KT = 2 and CK12 = 0.5. The zero guard turns
                        ' an exact zero into 1e-7, so CK12 becomes 1e7 instead of infinity.
                        KT = ETA * Sqrt(BETA1 * BETA1 / (E * E) + 1)
                        If KT = 0 Then KT = 0.0000001
                        CK12 = 1.0 / KT
                        CT12 = 0.0

                        Select Case ｳｫｰﾑ_IANP
                            Case 1
                                ' This inner case overrides what the outer case just set: CK11
                                ' becomes zero and CK22 and CT22 are cleared. CK21 is built from
                                ' KT1 + KT2 - KT, and it is read only by the II 21/24 block when
                                ' ｳｫｰﾑ_IANP is also 1.
                                CK11 = 0.0
                                CT11 = 0.0
                                KT = ETA * Sqrt(BETA1 * BETA1 / (E * E) + 1)
                                If KT = 0 Then KT = 0.0000001
                                CK12 = 1.0 / KT
                                CT12 = 0.0
                                CK22 = 0.0
                                CT22 = 0.0
                                BB1 = 設計基本諸元設計.Instance.TextBox4.Text
                                HK1 = 設計基本諸元設計.Instance.TextBox7.Text
                                ' KT1 combines two lengths using the SD2 and SD4 values of 歯面諸元,
                                ' and KT2 does the same with the B specification and the rest of
                                ' AX. For example, SD2 = SD4 = 0 gives KT1 = HK1 + ｳｫｰﾑRD - HK1 =
                                ' ｳｫｰﾑRD.
                                KT1 = HK1 * Cos(SD2) / Cos(SD4) + (ｳｫｰﾑRD - HK1) / (Cos(SD2) * Cos(SD4))
                                KT2 = (BB1 - HK1) * Cos(SDB2) / Cos(SDB4) + (AX - ｳｫｰﾑRD - (BB1 - HK1)) / (Cos(SDB2) * Cos(SDB4))
                                KTS = KT1 + KT2 - KT
                                If KTS = 0 Then KTS = 0.0000001
                                CK21 = 1.0 / KTS
                                CT12 = 0.0
                            Case 2
                            Case 3
                        End Select

                    Case 2
                        CK11 = (BETA1 * SIN1 - COS1 * C) / ((BETA1 * BETA1 + C * C) * Sqrt(BETA1 * BETA1 + C * C))
                        CT11 = 0.0
                        KT = ETA * Sqrt(BETA1 * BETA1 / (C * C) + 1)
                        CK12 = 1.0 / KT
                        CT12 = 0.0
                    Case 3
                        CK11 = (BETA1 * SIN1 - COS1 * C) / ((BETA1 * BETA1 + C * C) * Sqrt(BETA1 * BETA1 + C * C))
                        CT11 = 0.0
                        CK12 = 0.0
                        CT12 = 0.0
                    Case 4
                        CK11 = (BETA1 * SIN1 - COS1 * C) / ((BETA1 * BETA1 + C * C) * Sqrt(BETA1 * BETA1 + C * C))
                        CT11 = 0.0
                        ' Unlike cases 1 and 2, this case uses WZ with the inverted ratio C/BETA1
                        ' and negates the reciprocal.
                        KT = WZ * Sqrt(C * C / (BETA1 * BETA1) + 1)
                        CK12 = -1 / KT
                        CT12 = 0.0
                    ' With all four coefficients zero, VS reduces to the SP term alone.
                    Case 6
                        CK11 = 0.0
                        CT11 = 0.0
                        CK12 = 0.0
                        CT12 = 0.0
                End Select

                ' VF1 is fixed at 0.1. For example, TGH = 2 and LAMDO1 = 0 give VL1 = -0.05, VL3 =
                ' 0 and VL4 = 0.05 + 0.1 = 0.15.
                VF1 = 0.1
                VL1 = -VF1 / TGH
                VL2 = 0.0
                VL3 = -VL1 * Sin(LAMDO1)
                VL4 = -VL1 * Cos(LAMDO1) + VF1
                ' N is the cross product S × R, where S = (EPSRON2, CUKNC2, EPSRON1) and R = (RT,
                ' ALPHA0, CUKNC1). A zero length means the two vectors are parallel and no unit
                ' normal U0 exists.
                NX = -(ALPHA0 * EPSRON1 - CUKNC1 * CUKNC2)
                NY = -(CUKNC1 * EPSRON2 - RT * EPSRON1)
                NZ = -(RT * CUKNC2 - ALPHA0 * EPSRON2)
                NL = Sqrt(NX * NX + NY * NY + NZ * NZ)
                ' The jump bypasses every later block. The outputs are then zero except CK11 and
                ' CK12, which were already set, and ERRCODE.
                If NL = 0 Then GoTo sh1
                UX0 = NX / NL
                UY0 = NY / NL
                UZ0 = NZ / NL
                ' (A1, B1, C1) is S normalised. Together with R it forms the in-plane pair that
                ' the coefficients act on when VS is built.
                SL2 = Sqrt(EPSRON2 * EPSRON2 + CUKNC2 * CUKNC2 + EPSRON1 * EPSRON1)
                A1 = EPSRON2 / SL2
                B1 = CUKNC2 / SL2
                C1 = EPSRON1 / SL2
                ' The EFI and EFI1 vectors feed only the II = 10 block, where II1 = 1 or 2 selects
                ' one of them as length and direction.
                EFI_A = CUKNN1 * VF1
                EFI_B = -WX1 * VF1
                EFI_C = 0.0
                EFI_N = Sqrt(EFI_A * EFI_A + EFI_B * EFI_B + EFI_C * EFI_C)
                EFI1_A = -EPSRNN2 * VL1 * Sin(LAMDO1) + CUKNN1 * VL1 * Cos(LAMDO1)
                EFI1_B = VL1 * AX * Cos(LAMDO1) - WX1 * VL1 * Cos(LAMDO1)
                EFI1_C = -VL1 * AX * Sin(LAMDO1) + WX1 * VL1 * Sin(LAMDO1)
                EFI1_N = Sqrt(EFI1_A * EFI1_A + EFI1_B * EFI1_B + EFI1_C * EFI1_C)
                ' If VB has zero length, VBU and everything derived from it become NaN without
                ' raising an error.
                VB1 = EPSRNN2 * VL3 - CUKNN1 * VL4
                VB2 = VL1 * AX * Cos(LAMDO1) + WX1 * VL4
                VB3 = -VL1 * AX * Sin(LAMDO1) - WX1 * VL3
                VB_N = Sqrt(VB1 * VB1 + VB2 * VB2 + VB3 * VB3)
                VBU1 = VB1 / VB_N
                VBU2 = VB2 / VB_N
                VBU3 = VB3 / VB_N
                ' TG is the cross product U0 × VBU, normalised, so (UN1, US1, WH1) is
                ' perpendicular to both the normal and VB.
                TG1 = UY0 * VBU3 - UZ0 * VBU2
                TG2 = UZ0 * VBU1 - UX0 * VBU3
                TG3 = UX0 * VBU2 - UY0 * VBU1
                TG = Sqrt(TG1 ^ 2 + TG2 ^ 2 + TG3 ^ 2)
                UN1 = TG1 / TG
                US1 = TG2 / TG
                WH1 = TG3 / TG
                ' SN projects RL onto U0 and adds 0.0001, so a projection of exactly zero does not
                ' make DR = -F1/SN divide by zero. The sum can still be zero if the projection is
                ' exactly -0.0001.
                RL1X = -VF1 * VL1 * AX * Cos(LAMDO1)
                RL2X = -VF1 * VL1 * EPSRNN2 * Sin(LAMDO1)
                RL3X = VF1 * VL1 * CUKNN1 * Sin(LAMDO1)
                RLX = Sqrt(RL1X * RL1X + RL2X * RL2X + RL3X * RL3X)
                ' SP equals U0 × (0, VL3, VL4), written out component by component.
                SP1 = UY0 * VL4 - UZ0 * VL3
                SP2 = -UX0 * VL4
                SP3 = UX0 * VL3
                ' S11 and AL1 are the components of VB along A and R. For example, with CT11 =
                ' CT12 = 0, VS = CK11*S11*A + CK12*AL1*R + SP.
                S11 = A1 * VB1 + B1 * VB2 + C1 * VB3
                AL1 = RT * VB1 + ALPHA0 * VB2 + CUKNC1 * VB3
                VS1 = S11 * (CK11 * A1 + CT11 * RT) + AL1 * (CK12 * RT - CT12 * A1) + SP1
                VS2 = S11 * (CK11 * B1 + CT11 * ALPHA0) + AL1 * (CK12 * ALPHA0 - CT12 * B1) + SP2
                VS3 = S11 * (CK11 * C1 + CT11 * CUKNC1) + AL1 * (CK12 * CUKNC1 - CT12 * C1) + SP3
                VST = Sqrt(VS1 * VS1 + VS2 * VS2 + VS3 * VS3)
                SN = UX0 * RL1X + UY0 * RL2X + UZ0 * RL3X + 0.0001
                F1 = VB1 * VS1 + VB2 * VS2 + VB3 * VS3
                ' GNEW = DR/(DR-1): DR = 3 gives 1.5, DR = 0.5 gives -1, and DR = 1 gives
                ' infinity. B12 here is a default length that the II blocks below may replace.
                DR = -F1 / SN
                DR0 = DR
                GNEW = DR / (DR - 1)
                B12 = -VST * VST / (SN + F1)

            Case 5
                ' Each of the five vector triples has its L and M components rotated by THETA
                ' about the N axis while N stays unchanged. THETA = 0 leaves them as read.
                HL1 = E1 * Cos(THETA) + E2 * Sin(THETA)
                HM1 = -E1 * Sin(THETA) + E2 * Cos(THETA)
                HN1 = E3
                HL2 = E4 * Cos(THETA) + E5 * Sin(THETA)
                HM2 = -E4 * Sin(THETA) + E5 * Cos(THETA)
                HN2 = E6
                HL3 = E7 * Cos(THETA) + E8 * Sin(THETA)
                HM3 = -E7 * Sin(THETA) + E8 * Cos(THETA)
                HN3 = E9
                HL4 = E10 * Cos(THETA) + E11 * Sin(THETA)
                HM4 = -E10 * Sin(THETA) + E11 * Cos(THETA)
                HN4 = WKM
                HL5 = HK0 * Cos(THETA) + CUKNOS * Sin(THETA)
                HM5 = -HK0 * Sin(THETA) + CUKNOS * Cos(THETA)
                HN5 = EPSROS
                ' A and A2 are the unit vectors of H1 and H2. Because their normalised cross
                ' product is negated below, U0 ends up as the unit vector of A2 × A.
                HS1 = HL1 ^ 2 + HM1 ^ 2 + HN1 ^ 2
                HS2 = HL2 ^ 2 + HM2 ^ 2 + HN2 ^ 2
                A1 = HL1 / Sqrt(HS1)
                B1 = HM1 / Sqrt(HS1)
                C1 = HN1 / Sqrt(HS1)
                A2 = HL2 / Sqrt(HS2)
                B2 = HM2 / Sqrt(HS2)
                C2 = HN2 / Sqrt(HS2)
                SN1 = A1 ^ 2 + B1 ^ 2 + C1 ^ 2
                SN2 = A2 ^ 2 + B2 ^ 2 + C2 ^ 2
                SS1 = B1 * C2 - C1 * B2
                SS2 = C1 * A2 - A1 * C2
                SS3 = A1 * B2 - B1 * A2
                SS0 = Sqrt(SS1 ^ 2 + SS2 ^ 2 + SS3 ^ 2)
                UX0 = SS1 / SS0
                UY0 = SS2 / SS0
                UZ0 = SS3 / SS0
                SSN1 = UX0 ^ 2 + UY0 ^ 2 + UZ0 ^ 2
                UX0 = -UX0
                UY0 = -UY0
                UZ0 = -UZ0
                ' FFE = |H1|², FFF = H1·H2 and FFG = |H2|². SFL, SFM and SFN project H3, H4 and H5
                ' onto U0. For H1 = (1,0,0) and H2 = (0,1,0), CK11 = SFL, CT11 = SFM, CK31 = SFN
                ' and CT31 = -SFM before the two CK signs flip. If H1 and H2 are parallel, FFE*FFG
                ' - FFF² is zero and the CT values become infinite or NaN.
                FFE = HS1
                FFF = HL1 * HL2 + HM1 * HM2 + HN1 * HN2
                FFG = HS2
                SFL = HL3 * UX0 + HM3 * UY0 + HN3 * UZ0
                SFM = HL4 * UX0 + HM4 * UY0 + HN4 * UZ0
                SFN = HL5 * UX0 + HM5 * UY0 + HN5 * UZ0
                CK11 = SFL / FFE
                CT11 = (FFE * SFM - FFF * SFL) / (FFE * Sqrt(FFE * FFG - FFF ^ 2))
                CK31 = SFN / FFG
                CT31 = (FFF * SFN - SFM * FFG) / (FFG * Sqrt(FFE * FFG - FFF ^ 2))
                CK11 = -CK11
                CK31 = -CK31
                ' This repeats the VL, EFI, VB and TG sequence of the other branch, so a change to
                ' one copy needs the same change in the other.
                VF1 = 0.1
                VL1 = -VF1 / TGH
                VL2 = 0.0
                VL3 = -VL1 * Sin(LAMDO1)
                VL4 = -VL1 * Cos(LAMDO1) + VF1
                EFI_A = CUKNN1 * VF1
                EFI_B = -WX1 * VF1
                EFI_C = 0.0
                EFI_N = Sqrt(EFI_A * EFI_A + EFI_B * EFI_B + EFI_C * EFI_C)
                EFI1_A = -EPSRNN2 * VL1 * Sin(LAMDO1) + CUKNN1 * VL1 * Cos(LAMDO1)
                EFI1_B = VL1 * AX * Cos(LAMDO1) - WX1 * VL1 * Cos(LAMDO1)
                EFI1_C = -VL1 * AX * Sin(LAMDO1) + WX1 * VL1 * Sin(LAMDO1)
                EFI1_N = Sqrt(EFI1_A * EFI1_A + EFI1_B * EFI1_B + EFI1_C * EFI1_C)
                VB1 = EPSRNN2 * VL3 - CUKNN1 * VL4
                VB2 = VL1 * AX * Cos(LAMDO1) + WX1 * VL4
                VB3 = -VL1 * AX * Sin(LAMDO1) - WX1 * VL3
                VB_N = Sqrt(VB1 * VB1 + VB2 * VB2 + VB3 * VB3)
                VBU1 = VB1 / VB_N
                VBU2 = VB2 / VB_N
                VBU3 = VB3 / VB_N
                TG1 = UY0 * VBU3 - UZ0 * VBU2
                TG2 = UZ0 * VBU1 - UX0 * VBU3
                TG3 = UX0 * VBU2 - UY0 * VBU1
                TG = Sqrt(TG1 ^ 2 + TG2 ^ 2 + TG3 ^ 2)
                UN1 = TG1 / TG
                US1 = TG2 / TG
                WH1 = TG3 / TG
                ' RT, ALPHA0 and CUKNC1 are overwritten with the unit vector of U0 × A. Every
                ' later block that reads them (frame rotation, ST2, KYOKUSEN) therefore uses this
                ' derived vector instead of XSHORYO(14) to XSHORYO(16).
                AX2 = UY0 * C1 - UZ0 * B1
                AY2 = UZ0 * A1 - UX0 * C1
                AZ2 = UX0 * B1 - UY0 * A1
                AXL = Sqrt(AX2 ^ 2 + AY2 ^ 2 + AZ2 ^ 2)
                RT = AX2 / AXL
                ALPHA0 = AY2 / AXL
                CUKNC1 = AZ2 / AXL
                ' Q is the unit vector of U0 × A2 and pairs with A2 in the same way that R pairs
                ' with A.
                QX = UY0 * C2 - UZ0 * B2
                QY = UZ0 * A2 - UX0 * C2
                QZ = UX0 * B2 - UY0 * A2
                QL = Sqrt(QX ^ 2 + QY ^ 2 + QZ ^ 2)
                QU1 = QX / QL
                QU2 = QY / QL
                QU3 = QZ / QL
                QN = QU1 ^ 2 + QU2 ^ 2 + QU3 ^ 2
                CA1 = A1 * VBU1 + B1 * VBU2 + C1 * VBU3
                S11 = A1 * VB1 + B1 * VB2 + C1 * VB3
                CA2 = RT * VBU1 + ALPHA0 * VBU2 + CUKNC1 * VBU3
                CA3 = A2 * VBU1 + B2 * VBU2 + C2 * VBU3
                CA4 = QU1 * VBU1 + QU2 * VBU2 + QU3 * VBU3
                CB1 = RT * A2 + ALPHA0 * B2 + CUKNC1 * C2
                CC1 = A1 * UN1 + B1 * US1 + C1 * WH1
                CC2 = RT * UN1 + ALPHA0 * US1 + CUKNC1 * WH1
                AL1 = RT * VB1 + ALPHA0 * VB2 + CUKNC1 * VB3
                CC3 = A2 * UN1 + B2 * US1 + C2 * WH1
                CC4 = QU1 * UN1 + QU2 * US1 + QU3 * WH1
                SP1 = UY0 * VL4 - UZ0 * VL3
                SP2 = -UX0 * VL4
                SP3 = UX0 * VL3
                ' In this case VS projects VB onto Q and R, scales by VB_N and divides by CB1 =
                ' R·A2. A CB1 of zero makes VS infinite or NaN.
                VS1 = -VB_N * CA4 * (CK11 * A1 + CT11 * RT) / CB1 + VB_N * CA2 * (CK31 * A2 + CT31 * QU1) / CB1 + SP1
                VS2 = -VB_N * CA4 * (CK11 * B1 + CT11 * ALPHA0) / CB1 + VB_N * CA2 * (CK31 * B2 + CT31 * QU2) / CB1 + SP2
                VS3 = -VB_N * CA4 * (CK11 * C1 + CT11 * CUKNC1) / CB1 + VB_N * CA2 * (CK31 * C2 + CT31 * QU3) / CB1 + SP3
                VST = Sqrt(VS1 * VS1 + VS2 * VS2 + VS3 * VS3)
                RL1X = -VF1 * VL1 * AX * Cos(LAMDO1)
                RL2X = -VF1 * VL1 * EPSRNN2 * Sin(LAMDO1)
                RL3X = VF1 * VL1 * CUKNN1 * Sin(LAMDO1)
                SN = UX0 * RL1X + UY0 * RL2X + UZ0 * RL3X + 0.0001
                F1 = VB1 * VS1 + VB2 * VS2 + VB3 * VS3
                DR = -F1 / SN
                DR0 = DR
                GNEW = DR / (DR - 1)
                B12 = -VST * VST / (SN + F1)
        End Select

        Select Case II
            Case 21, 24
                Select Case IKOSA
                    Case 5, 6
                        ' IKOSA 5 and 6 treat BETA0 as degrees and convert it in place, so 30
                        ' becomes 0.5236. This converted value is also what the KYOKUSEN block
                        ' sees later. Any IKOSA other than 4, 5 or 6 leaves CD13 and CD23 at zero,
                        ' so U1 and AX1 become zero vectors.
                        BETA0 = BETA0 * (PI / 180.0)
                        CD13 = Cos(BETA0)
                        CD23 = Sin(BETA0)
                    Case 4
                        CD13 = Cos(BETA0)
                        CD23 = Sin(BETA0)
                End Select
                ' U1 is A rotated toward R by BETA0 within the A–R plane, and AX1 is the
                ' perpendicular to it in that same plane.
                UX1 = A1 * CD13 + RT * CD23
                UY1 = B1 * CD13 + ALPHA0 * CD23
                UZ1 = C1 * CD13 + CUKNC1 * CD23
                AX1 = -A1 * CD23 + RT * CD13
                AY1 = -B1 * CD23 + ALPHA0 * CD13
                AZ1 = -C1 * CD23 + CUKNC1 * CD13
                BETA90 = PI / 2.0
                ' X1 is BETA0 minus 90 degrees for KM_IANP 1 and plus 90 degrees for KM_IANP 2.
                ' Any other KM_IANP leaves CX1 and DX1 at zero, which collapses RF and AX3 to zero
                ' vectors.
                Select Case IKOSA
                    Case 5, 6
                        Select Case KM_IANP
                            Case 1
                                X1 = BETA0 - BETA90
                                CX1 = Cos(X1)
                                DX1 = Sin(X1)
                            Case 2
                                X1 = BETA0 + BETA90
                                CX1 = Cos(X1)
                                DX1 = Sin(X1)
                        End Select

                    Case 4
                        Select Case KM_IANP
                            Case 1
                                X1 = BETA0 - BETA90
                                CX1 = Cos(X1)
                                DX1 = Sin(X1)
                            Case 2
                                X1 = BETA0 + BETA90
                                CX1 = Cos(X1)
                                DX1 = Sin(X1)
                        End Select
                End Select

                ' Cos(PI/2) evaluates to about 6e-17 rather than exactly zero, so RE is
                ' essentially R and AX2 essentially -A. AX2 reuses the scratch variable from case
                ' 5.
                CD14 = Cos(BETA90)
                CD24 = Sin(BETA90)

                RE13 = A1 * CD14 + RT * CD24
                RE23 = B1 * CD14 + ALPHA0 * CD24
                RE33 = C1 * CD14 + CUKNC1 * CD24
                AX2 = -A1 * CD24 + RT * CD14
                AY2 = -B1 * CD24 + ALPHA0 * CD14
                AZ2 = -C1 * CD24 + CUKNC1 * CD14

                ' RF and AX3 are the RE/AX2 pair rotated by X1.
                RF13 = RE13 * CX1 + AX2 * DX1
                RF23 = RE23 * CX1 + AY2 * DX1
                RF33 = RE33 * CX1 + AZ2 * DX1
                AX3 = -RE13 * DX1 + AX2 * CX1
                AY3 = -RE23 * DX1 + AY2 * CX1
                AZ3 = -RE33 * DX1 + AZ2 * CX1

        End Select

        Select Case II
            Case 21, 24
                Select Case ｳｫｰﾑA_IANP
                    Case 1, 2, 3, 4, 6
                        ' ST1 to ST4 are the components of U1 and AX1 along A and R, and ST5 and
                        ' ST6 are their dot products with VS. YAX01 evaluates U1 against itself
                        ' through the coefficient matrix and YAX02 evaluates AX1 against U1. Each
                        ' then has a VS term divided by SN+F1 subtracted.
                        ST1 = A1 * UX1 + B1 * UY1 + C1 * UZ1
                        ST2 = RT * UX1 + ALPHA0 * UY1 + CUKNC1 * UZ1
                        ST3 = A1 * AX1 + B1 * AY1 + C1 * AZ1
                        ST4 = RT * AX1 + ALPHA0 * AY1 + CUKNC1 * AZ1
                        ST5 = UX1 * VS1 + UY1 * VS2 + UZ1 * VS3
                        ST6 = AX1 * VS1 + AY1 * VS2 + AZ1 * VS3
                        YAX01 = ST1 * (CK11 * ST1 + CT11 * ST2) + ST2 * (CK12 * ST2 - CT12 * ST1)
                        YAX02 = ST3 * (CK11 * ST1 + CT11 * ST2) + ST4 * (CK12 * ST2 - CT12 * ST1)
                        YAX1 = YAX01 - ST5 * ST5 / (SN + F1)
                        YAX2 = YAX02 - ST5 * ST6 / (SN + F1)
                        B12 = -ST5 * ST5 / (SN + F1)
                        EFI2 = -ST5 * ST6 / (SN + F1)
                        ' For ｳｫｰﾑ_IANP 1, the YAX values are recomputed through CK21 and CK22 in
                        ' the RE/RF frame and negated. B12 and EFI2 then become their differences
                        ' from YAX01 and YAX02. CK21 is nonzero only if the ｳｫｰﾑA_IANP 1,
                        ' ｳｫｰﾑ_IANP 1 branch ran above.
                        Select Case ｳｫｰﾑ_IANP
                            Case 1
                                ST1 = A1 * UX1 + B1 * UY1 + C1 * UZ1
                                ST2 = RT * UX1 + ALPHA0 * UY1 + CUKNC1 * UZ1
                                ST3 = A1 * AX1 + B1 * AY1 + C1 * AZ1
                                ST4 = RT * AX1 + ALPHA0 * AY1 + CUKNC1 * AZ1
                                ST7 = RE13 * RF13 + RE23 * RF23 + RE33 * RF33
                                ST8 = AX2 * RF13 + AY2 * RF23 + AZ2 * RF33
                                ST9 = RE13 * AX3 + RE23 * AY3 + RE33 * AZ3
                                ST10 = AX2 * AX3 + AY2 * AY3 + AZ2 * AZ3
                                YAX1 = ST7 * (CK21 * ST7 + CT21 * ST8) + ST8 * (CK22 * ST8 - CT22 * ST7)
                                YAX2 = ST9 * (CK21 * ST7 + CT21 * ST8) + ST10 * (CK22 * ST8 - CT22 * ST7)
                                YAX1 = -YAX1
                                YAX2 = -YAX2
                                B12 = YAX1 - YAX01
                                EFI2 = YAX2 - YAX02
                            Case 2
                            Case 3
                        End Select
                    Case 5
                        ' This is the case-5 counterpart of the block above. It takes the
                        ' components along A2 and Q in place of the plain coefficient pair and
                        ' divides both forms by CB1.
                        ST11 = QU1 * UX1 + QU2 * UY1 + QU3 * UZ1
                        ST1 = A1 * UX1 + B1 * UY1 + C1 * UZ1
                        ST2 = RT * UX1 + ALPHA0 * UY1 + CUKNC1 * UZ1
                        CB1 = RT * A2 + ALPHA0 * B2 + CUKNC1 * C2
                        ST12 = A2 * UX1 + B2 * UY1 + C2 * UZ1
                        ST11 = QU1 * UX1 + QU2 * UY1 + QU3 * UZ1
                        ST3 = A1 * AX1 + B1 * AY1 + C1 * AZ1
                        ST4 = RT * AX1 + ALPHA0 * AY1 + CUKNC1 * AZ1
                        ST13 = A2 * AX1 + B2 * AY1 + C2 * AZ1
                        ST14 = QU1 * AX1 + QU2 * AY1 + QU3 * AZ1
                        ST5 = UX1 * VS1 + UY1 * VS2 + UZ1 * VS3
                        ST6 = AX1 * VS1 + AY1 * VS2 + AZ1 * VS3
                        YAX01 = -ST11 * (CK11 * ST1 + CT11 * ST2) / CB1 + ST2 * (CK31 * ST12 + CT31 * ST11) / CB1
                        YAX02 = -ST11 * (CK11 * ST3 + CT11 * ST4) / CB1 + ST2 * (CK31 * ST13 + CT31 * ST14) / CB1
                        YAX1 = YAX01 - ST5 * ST5 / (SN + F1)
                        YAX2 = YAX02 - ST5 * ST6 / (SN + F1)
                        B12 = -ST5 * ST5 / (SN + F1)
                        EFI2 = -ST5 * ST6 / (SN + F1)
                End Select
                ' DEFI keeps B12 before the KEKKA scaling below, for the II = 24 block to use.
                If II = 24 Then
                    DEFI = B12
                End If
        End Select

        Select Case II
            Case 10
                ' For example, E1J = 2 and EFI_N = 0.3 give B12 = 6, with the direction being the
                ' unit of the chosen vector. Any other II1 leaves B12 and the direction as they
                ' were.
                Select Case II1
                    Case 1
                        B12 = 10 * E1J * EFI_N
                        UX1 = EFI_A / EFI_N
                        UY1 = EFI_B / EFI_N
                        UZ1 = EFI_C / EFI_N
                    Case 2
                        B12 = 10 * E1J * EFI1_N
                        UX1 = EFI1_A / EFI1_N
                        UY1 = EFI1_B / EFI1_N
                        UZ1 = EFI1_C / EFI1_N
                    Case 3
                        B12 = 10 * E1J * VB_N
                        UX1 = VB1 / VB_N
                        UY1 = VB2 / VB_N
                        UZ1 = VB3 / VB_N
                End Select
        End Select

        Select Case II
            Case 12
                ' PLS selects DR0 or GNEW, scaled by E2J. The direction is set to VS/VST even when
                ' PLS matches neither case.
                Select Case PLS
                    Case 1
                        B12 = E2J * DR0
                    Case 2
                        B12 = E2J * GNEW
                End Select
                UX1 = VS1 / VST
                UY1 = VS2 / VST
                UZ1 = VS3 / VST
        End Select

        Select Case II
            Case 21, 24
                ' KEKKA chooses which quantity becomes B12 after scaling by E3J. Case 3 rescales
                ' the B12 produced by the block above, and any other value leaves B12 unscaled.
                Select Case KEKKA
                    Case 1
                        B12 = E3J * YAX01
                    Case 2
                        B12 = E3J * YAX1
                    Case 3
                        B12 = E3J * B12
                    Case 4
                        B12 = E3J * YAX02
                    Case 5
                        B12 = E3J * YAX2
                    Case 6
                        B12 = E3J * EFI2
                End Select
        End Select

        Select Case II
            Case 24
                ' This replaces B12 with SZH, which discards the KEKKA result. SZH =
                ' Sqrt(2*DEFII*DFST - DFST²): DEFII = 100 and DFST = 1 give Sqrt(199) ≈ 14.11.
                ' DEFI = 0 gives infinity, which is capped to 10000. DFST larger than 2*DEFII
                ' produces NaN.
                DFST = 1.0 * CDbl(HomeDetailSettings2Form.Instance.TextBox8.Text)
                DEFII = Abs(1.0 / DEFI)
                If DEFII > 10000.0 Then DEFII = 10000.0
                SZH = Sqrt(DEFII ^ 2 - (DEFII - DFST) ^ 2)
                B12 = SZH
        End Select

        ' Only TYPE1 1 with FF from 1 to 5 can make MY nonzero. The sign test on SN includes the
        ' 0.0001 offset, and the FF 5 test uses B12 after all the II blocks.
        Select Case TYPE1
            Case 1 '中点法
                Select Case FF
                    Case 1
                        If SN > 0.0 Then
                            MY = 0.5
                        Else
                            MY = 0.0
                        End If
                    Case 2
                        If F1 > 0.0 Then
                            MY = 0.5
                        Else
                            MY = 0.0
                        End If
                    Case 3
                        If DR0 > 0.0 Then
                            MY = 0.5
                        Else
                            MY = 0.0
                        End If
                    Case 4
                        If GNEW > 0.0 Then
                            MY = 0.5
                        Else
                            MY = 0.0
                        End If
                    Case 5
                        If B12 > 0.0 Then
                            MY = 0.7
                        Else
                            MY = 0.0
                        End If
                End Select
            Case 2 '中点低速定速法
                MY = 0.0
        End Select

        '◆各接触条件における接触点での方向余弦の計算
        Select Case KYOKUSEN
            ' Case 1 keeps the direction chosen by the II blocks. Cases 2 and 3 both rotate A
            ' toward R by BETA0 + SUNPO1, with SUNPO1 converted from degrees by 1.57079/90, so 45
            ' becomes 0.785395.
            Case 1
            Case 2
                SUNPO1 = 1.57079 * SUNPO1 / 90.0
                UX1 = A1 * Cos(BETA0 + SUNPO1) + RT * Sin(BETA0 + SUNPO1)
                UY1 = B1 * Cos(BETA0 + SUNPO1) + ALPHA0 * Sin(BETA0 + SUNPO1)
                UZ1 = C1 * Cos(BETA0 + SUNPO1) + CUKNC1 * Sin(BETA0 + SUNPO1)
            Case 3
                SUNPO1 = 1.57079 * SUNPO1 / 90.0
                UX1 = A1 * Cos(BETA0 + SUNPO1) + RT * Sin(BETA0 + SUNPO1)
                UY1 = B1 * Cos(BETA0 + SUNPO1) + ALPHA0 * Sin(BETA0 + SUNPO1)
                UZ1 = C1 * Cos(BETA0 + SUNPO1) + CUKNC1 * Sin(BETA0 + SUNPO1)
        End Select
        ' The result is the base point (WX1, CUKNN1, EPSRNN2) moved B12 along the direction. If no
        ' block set a direction, the point equals the base point.
        PP111 = WX1 + B12 * UX1
        PP121 = CUKNN1 + B12 * UY1
        PP131 = EPSRNN2 + B12 * UZ1
        ' Jumping over the error assignment leaves ERRCODE at 0 on the normal path.
        GoTo sh11
sh1:

        ' This is reached only from the zero-length normal check, and it leaves the point and MY
        ' at zero.
        ERRCODE = 7900.0

sh11:

        XSHORYO(51) = PP111 '力の発生場所3次元座標
        XSHORYO(52) = PP121 '力の発生場所3次元座標
        XSHORYO(53) = PP131 '力の発生場所3次元座標
        ' Slot 54 receives MY, slot 55 the error code (0 on success), and slots 56 to 60 receive
        ' SN, B12, CK11, CK12 and VST.
        XSHORYO(54) = MY
        XSHORYO(55) = ERRCODE
        XSHORYO(56) = SN
        XSHORYO(57) = B12
        XSHORYO(58) = CK11
        XSHORYO(59) = CK12
        XSHORYO(60) = VST
    End Sub
End Class
