' Computes one point of a gear tooth flank for a rotation TW and an axial position TLT, turning a
' point given in a moving tool frame into fixed rotating X, Y and Z coordinates. Inputs come from
' the XHAMEN1 array, from the 変数範囲簡易 and 歯車設定 results, and from controls on several form
' singletons; some array values are replaced by those sources before use. SORTNO picks the path.
' Case 1 builds a flank point with optional tool tip rounding and, under RadioButton32, a rounded
' or chamfered tooth top found by refining grid searches. Case 4 builds a helical point with an
' axial shift. Search results are written to HomeDetailSettings2Form text boxes and read back from
' them, so those boxes carry state within a call and between calls, and the point ends up in
' XHAMEN1(25) to XHAMEN1(28).
Partial Public Class ToothSurfaceAnalysisForm
    Inherits Form

    ''' <summary>
    ''' XHAMEN1 is read at indices up to 54, so it needs at least 55 elements or the reads throw
    ''' IndexOutOfRangeException. The array is changed in place: the caller's own array receives the
    ''' results, and the same array object is returned. Controls on form singletons are read and
    ''' written throughout, so the call belongs on the UI thread. Each CDbl on text that is not a
    ''' number throws InvalidCastException.
    ''' </summary>
    Public Function 歯面計算(ByVal XHAMEN1() As Double) As Double()

        '移動式工具座標系（基本歯形＝(0,Z軸)）　－＞　固定式回転座標系に変換（XおよびY・Z軸に平行）
        'XHAMEN1(1)=FACE
        'XHAMEN1(2)=TLT・・・・ｘｙ軸の傾斜角（タン；タンジェント）
        'XHAMEN1(3)=TW・・・・・・回転による仮想歯形の生成
        'XHAMEN1(10)=SH1G
        'XHAMEN1(11)=TC3G
        'XHAMEN1(12)=TC1G
        'XHAMEN1(7)=M1G
        'XHAMEN1(8)=N1G
        'XHAMEN1(9)=KOD1
        'XHAMEN1(30)=THAA01・・・・・・・・・理論直線歯形の角度１（αＨ）
        'XHAMEN1(31)=ANG021・・・・・・・・理論直線歯形の角度２（補助角度）
        'XHAMEN1(32)=PB011・・・・・・・・・歯先円までの歯形の長さ
        'XHAMEN1(33)=PBO22・・・・・・・・・歯先円上の歯形の長さ
        'XHAMEN1(34)=PAO1・・・・・・・・・・歯底円から転位しない歯先円の間の歯形の長さ
        'XHAMEN1(35)=PAO2・・・・・・・・・・歯底円上の歯形の長さ
        'XHAMEN1(22)=ｋ（転位後の頂隙）・・・クランク歯形の理論直線歯形（上）における
        'XHAMEN1(23)=C（Xの増加率）
        'XHAMEN1(13)=PCD1
        'XHAMEN1(14)=PHI1
        'XHAMEN1(16)=HGUN1
        'XHAMEN1(17)=A000
        'XHAMEN1(18)=TEMP
        'XHAMEN1(19)=GAMA1
        'XHAMEN1(36)=TGG01
        'XHAMEN1(37)=STHETA(1)
        'XHAMEN1(38)=CTHETA(1)
        'XHAMEN1(39)=Ddd(1)
        Dim TW, TLT, FF, SH1G, TC3G, TC1G, M1G, N1G, FACE, KOD1, CONANG, KOD2 As Double
        Dim THAA01, ANG021, PB011, PBO22, PAO1, PAO2, PQ1, CC As Double
        Dim PCD1, PHI1, HGUN1, A000, TEMP, GAMA1 As Double
        Dim TGG01, S1, C1, D1 As Double
        ' Procedure locals start at 0 on every call. Later steps depend on that: a point saved by
        ' a branch that did not run (XHD, YHD, ZHD) and a search centre with no hit (TWAN, TWBN,
        ' TWC) keep 0.
        Dim Z27, R28, V29, X40, Y41, Y42, TP2, TW24, MODE2, TP1, SP1, PP1, PC1, MODE1, XH26 As Double
        Dim PAI1 As Double
        Dim XKI11, YKI11, TP21, PP21, XKI22, YKI22, TP01, TP02, BETA1, YKI11H, RAD1, PP01, CP01, SP01, PP1AA, PP1AB, Rb1 As Double
        Dim SORTNO As Double
        Dim GS1, GS11, SIGN1, PQ2, GS21, GS22, GS23, GS24, GS25 As Double
        Dim RTIP, N32, N35, N36 As Integer
        Dim ANG38, ANG40, ANG34, ANG39, ANG38B, ANG40B, ANG34B, ANG39B, BW1 As Double
        Dim XK1, YK1, ZK1, XT0, ZT1, ARC1, ARC3, ARC4, DZB, XTL, RDE As Double
        Dim ANGT, DANG, OFS0, OFS3, OFS4 As Double
        Dim XHN, YHN, ZHN, XHO, YHO, XHC, YHC, ZHC, XHD, YHD, ZHD As Double
        Dim ROT1, ANGCR, RCV, MN0, HAK, XSH, RA0, RA1, KCOEF, RTR, RR1 As Double
        Dim TWSAVE, TWS, TWE, DTW, ERR1, ERR2, ERRMIN1, ERRMIN2 As Double
        Dim TWA, TWAN, TWB, TWBN, TWC, XHA, YHA, XHB, YHB, XHE, YHE As Double
        Dim ARCX, THC, DXC, DYC, DXL, DYL As Double
        Dim THB1, THC1, ARCB1, ARCC1, LB1, LC1, RATIO1 As Double
        Dim ARCB2, ARCC2, LB2, LC2, RATIO2 As Double
        Dim PITCHA, ANGE, MN, MZ, TWF, XHF, YHF As Double
        Dim ITER1, ITER2, ITER3, ITER4, ITER5, ITER6 As Integer

        TLT = XHAMEN1(2)
        TW = XHAMEN1(3)
        KOD2 = XHAMEN1(4)
        FACE = XHAMEN1(1)
        FF = XHAMEN1(5)
        CONANG = XHAMEN1(6)
        SH1G = XHAMEN1(10)
        TC3G = XHAMEN1(11)
        TC1G = XHAMEN1(12)
        M1G = XHAMEN1(7)
        N1G = XHAMEN1(8)
        KOD1 = XHAMEN1(9)
        THAA01 = XHAMEN1(30)
        ANG021 = XHAMEN1(31)
        PB011 = XHAMEN1(32)
        PBO22 = XHAMEN1(33)
        PAO1 = XHAMEN1(34)
        PAO2 = XHAMEN1(35)
        PQ1 = XHAMEN1(22)
        CC = XHAMEN1(23)
        PCD1 = XHAMEN1(13)
        PHI1 = XHAMEN1(14)
        HGUN1 = XHAMEN1(16)
        A000 = XHAMEN1(17)
        TEMP = XHAMEN1(18)
        GAMA1 = XHAMEN1(19)
        TGG01 = XHAMEN1(36)
        S1 = XHAMEN1(37)
        C1 = XHAMEN1(38)
        D1 = XHAMEN1(39)
        ' Indices 26, 27 and 28 are read here as inputs. The end of the method then overwrites
        ' them with YHN, ZHN and XTL.
        Z27 = XHAMEN1(27)
        R28 = XHAMEN1(28)
        V29 = XHAMEN1(29)
        X40 = XHAMEN1(40)
        Y41 = XHAMEN1(41)
        Y42 = XHAMEN1(42)
        TP2 = XHAMEN1(43)
        TW24 = XHAMEN1(24)
        MODE2 = XHAMEN1(45)
        ' TP1, SP1, PP1 and PC1 read here are replaced from K(16) to K(19) below, and PCD1 is
        ' replaced from K(32), so the array values at 50 to 53 and at 13 never reach the
        ' calculation. CC and PQ1 are likewise replaced from GEARSET.
        TP1 = XHAMEN1(50)
        SP1 = XHAMEN1(51)
        PP1 = XHAMEN1(52)
        PC1 = XHAMEN1(53)
        MODE1 = XHAMEN1(54)
        PAI1 = 3.14159265358979
        XH26 = XHAMEN1(26)

        Dim K(45) As Double
        ' The returned array replaces K whole, so the declared bound does not apply; the
        ' result must reach index 36. The same holds for GEARSET below.
        K = 設計各種.Instance.変数範囲簡易()
        ' K comes from 設計各種.Instance.変数範囲簡易. TP21 and PP21 set the window of the third search and
        ' the PP21 test in Case 1. TP1 and PP1 set the offsets for MODE1 3 and 4 in Case 4.
        XKI11 = K(2)
        YKI11 = K(3)
        TP21 = K(35)
        PP21 = K(36)
        XKI22 = K(4)
        YKI22 = K(5)
        TP01 = K(10)
        TP02 = K(11)
        BETA1 = K(1)
        YKI11H = K(28)
        RAD1 = K(12)
        PP01 = K(13)
        CP01 = K(14)
        SP01 = K(15)
        TP1 = K(16)
        SP1 = K(17)
        PP1 = K(18)
        PC1 = K(19)
        PP1AA = K(29)
        PP1AB = K(30)
        Rb1 = K(31)
        PCD1 = K(32)

        ' SORTNO is 1, 2 or 4, taken from the first checked button in this order, and stays 0 when
        ' none is checked. The Select below has only Case 1 and Case 4, so for 2 or 0 no point is
        ' built and indices 25 to 28 receive 0.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then
            SORTNO = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked Then
            SORTNO = 2
        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked Then
            SORTNO = 4
        End If

        Dim GEARSET(60) As Double
        GEARSET = 設定歯車設定.Instance.歯車設定()
        GS1 = GEARSET(1)
        GS11 = GEARSET(11)
        SIGN1 = GEARSET(12)
        ' CC and PQ1 from the array are replaced by GEARSET(13) and GEARSET(14). RTIP, N32, N35
        ' and N36 go through CInt, which rounds halves to the nearest even integer. RTIP is the
        ' radius of the tip rounding steps below.
        CC = GEARSET(13)
        PQ1 = GEARSET(14)
        PQ2 = PQ1
        GS21 = GEARSET(21)
        GS22 = GEARSET(22)
        GS23 = GEARSET(23)
        GS24 = GEARSET(24)
        GS25 = GEARSET(25)
        RTIP = CInt(GEARSET(31))
        N32 = CInt(GEARSET(32))
        N35 = CInt(GEARSET(35))
        N36 = CInt(GEARSET(36))
        ' The array value at index 4 is replaced by TextBox28, converted from degrees to radians
        ' (30 becomes about 0.5236). Case 1 and Case 4 both set KOD2 to 0 before any use, so on
        ' these paths it never shifts ARC1.
        KOD2 = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text)
        KOD2 = KOD2 * PAI1 / 180
        ' ANG38, ANG40, ANG34 and ANG39 take the text box values, and the B variables keep copies.
        ' ANG38 is later overwritten by the search angle TWB when the rounding or chamfer searches
        ' run.
        ANG38 = CDbl(HomeDetailSettings2Form.Instance.TextBox38.Text)
        ANG40 = CDbl(HomeDetailSettings2Form.Instance.TextBox40.Text)
        ANG34 = CDbl(HomeDetailSettings2Form.Instance.TextBox34.Text)
        ANG39 = CDbl(HomeDetailSettings2Form.Instance.TextBox39.Text)
        ANG38B = ANG38
        ANG40B = ANG40
        ANG34B = ANG34
        ANG39B = ANG39
        ' BW1, from TextBox11, enters only Case 4 with MODE1 3 or 4. There, half of it times
        ' tan(HGUN1) shifts the offset.
        BW1 = CDbl(設計基本諸元設計.Instance.TextBox11.Text)

        Select Case SORTNO
            Case 1
                ' Case 1 without tip rounding puts the tool point at XK1 0 and ZK1 TLT, so TLT is
                ' used directly as the position along the tool.
                KOD2 = 0
                XK1 = 0
                ZK1 = TLT
                ' Tip rounding moves the point onto a circle of radius RTIP. ANGT + DANG equals
                ' the Asin of (RTIP·sin HGUN1 + TLT·cos HGUN1) / RTIP minus HGUN1, so Asin gives
                ' NaN once that ratio leaves −1 to 1. Example with HGUN1 0, RTIP 10 and TLT 6: the
                ' ratio is 0.6, TLT becomes 7.5, ANGT becomes 0.6435, XK1 = 10 − 8 = 2 and ZK1 =
                ' 6. TLT keeps the new value for the rest of the call.
                If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                    KOD2 = 0
                    ANGT = Math.Atan(TLT / RTIP)
                    DANG = Math.Asin((RTIP * Math.Sin(HGUN1) + TLT * Math.Cos(HGUN1)) / RTIP) - (ANGT + HGUN1)
                    TLT = RTIP * Math.Tan(ANGT + DANG)
                    ANGT = Math.Atan(TLT / RTIP)
                    XK1 = RTIP - RTIP * Math.Cos(ANGT)
                    ZK1 = RTIP * Math.Sin(ANGT)
                End If
                ' XT0 is the tool offset (XK1, ZK1) turned by HGUN1, plus (SH1G − PCD1·sin PHI1) /
                ' cos PHI1. Example: XK1 0, ZK1 0, SH1G 22, PCD1 20 and PHI1 0 give XT0 = 2. ZT1
                ' adds TC1G to the turned offset.
                XT0 = -XK1 * Math.Cos(HGUN1) - ZK1 * Math.Sin(HGUN1) + (SH1G - PCD1 * Math.Sin(PHI1)) / Math.Cos(PHI1)
                YK1 = 0
                ZT1 = -XK1 * Math.Sin(HGUN1) + ZK1 * Math.Cos(HGUN1) + TC1G
                ' A TW24 of exactly 0 means the shift follows TW. Any other value fixes the
                ' shift, while TW still sets the turn in XHN and YHN below.
                If TW24 = 0 Then
                    ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                End If
                If TW24 <> 0 Then
                    ARC1 = PCD1 * (KOD2 + PHI1 - TW24)
                End If
                ' The point (XT0 + ARC1, PCD1) is turned clockwise by TW. With TW 0 it stays as it
                ' is, so XHN = XT0 + ARC1 and YHN = PCD1. With KOD2 0, ARC1 = PCD1·(PHI1 − TW):
                ' PCD1 20, PHI1 0.3 and TW 0.1 give ARC1 = 4.
                XHN = (XT0 + ARC1) * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                YHN = -(XT0 + ARC1) * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                ZHN = ZT1
                ' XTL, the shifted flank distance, goes out in XHAMEN1(28). RDE gets the same
                ' value.
                XTL = XT0 + ARC1
                RDE = XTL
                ' Here the flank is rebuilt from SH1G alone and the helix is applied as the
                ' turn ROT1 rather than the HGUN1 mix in XT0 and ZT1 above. ZT1 leaves out TC1G.
                If ホーム.Instance.RadioButton32.Checked Then
                    If HomeDetailSettings2Form.Instance.RadioButton27.Checked Then
                        ' This XT0 drops the tool offset terms of the earlier XT0. The point is
                        ' rebuilt with TW as the shift angle even when TW24 is set.
                        XT0 = (SH1G - PCD1 * Math.Sin(PHI1)) / Math.Cos(PHI1)
                        YK1 = 0
                        ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                        XHO = (XT0 + ARC1) * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                        YHO = -(XT0 + ARC1) * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                        XTL = XT0 + ARC1
                        RDE = XTL
                        ZK1 = TLT
                        ZT1 = ZK1 * Math.Cos(HGUN1)
                        ' Helix turn: axial position ZT1 moves the section by ZT1·tan(HGUN1)
                        ' on radius PCD1. Example: ZT1 10, HGUN1 0.2 rad, PCD1 20 give ROT1 ≈
                        ' 0.101 rad. The ROT1 turn below is counter-clockwise, opposite to the TW
                        ' turn.
                        ROT1 = ZT1 * Math.Tan(HGUN1) / PCD1
                        XHN = XHO * Math.Cos(ROT1) - YHO * Math.Sin(ROT1)
                        YHN = XHO * Math.Sin(ROT1) + YHO * Math.Cos(ROT1)
                        ZHN = ZT1
                        ' Only when TW is within 0.001 rad of PP21 (K(36)) is XT0 rebuilt with the
                        ' tool offset terms. XHN and YHN are already set and do not change here.
                        If Math.Abs(TW - PP21) < 0.001 Then
                            XT0 = -XK1 * Math.Cos(HGUN1) - ZK1 * Math.Sin(HGUN1) + (SH1G - PCD1 * Math.Sin(PHI1)) / Math.Cos(PHI1)
                        End If
                        If MODE1 = 5 Then
                            MODE1 = MODE1
                        End If
                        ZHN = ZT1
                        ' ANGCR comes from TextBox20 in degrees; it is converted to radians and
                        ' negated with RadioButton35. The chamfer block reads ANGCR and RCV again,
                        ' so both blocks see the same values.
                        ANGCR = CDbl(HomeDetailSettings2Form.Instance.TextBox20.Text)
                        ANGCR = PAI1 * ANGCR / 180
                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                            ANGCR = -ANGCR
                        End If
                        RCV = CDbl(HomeDetailSettings2Form.Instance.TextBox21.Text)
                        ' This runs after ROT1 above, so that turn uses the exact 0 while the
                        ' later turns in this branch use 1e-5. HGUN1 keeps the substitute for
                        ' the rest of the call.
                        If HGUN1 = 0 Then
                            HGUN1 = 0.00001
                        End If
                        ' RA0 is the tip radius the searches aim at: SH1G + MN0 with
                        ' RadioButton41, otherwise SH1G + MN0·(1 + HAK + XSH). Example: SH1G 20,
                        ' MN0 2, HAK 1 and XSH 0.5 give 25.
                        MN0 = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
                        HAK = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
                        XSH = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
                        If 設定表示設定.Instance.RadioButton41.Checked Then
                            RA0 = SH1G + MN0
                        Else
                            RA0 = SH1G + MN0 + (HAK + XSH) * MN0
                        End If
                        RA1 = RA0
                        ' RTR is the radius where the rounding starts: KCOEF times MN0 below RA0,
                        ' or RA0 itself with RadioButton34. Example: RA0 25, KCOEF 0.5 and MN0 2
                        ' give RTR 24.
                        KCOEF = CDbl(HomeDetailSettings2Form.Instance.TextBox24.Text)
                        RTR = RA0 - KCOEF * MN0
                        If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then
                            RTR = RA0
                        End If
                        ' RR1 is the radius of the helix-turned flank point. Rounding therefore
                        ' applies only to points at or outside RTR, and only when RadioButton26 or
                        ' RadioButton38 is checked.
                        RR1 = Math.Sqrt(XHN ^ 2 + YHN ^ 2)
                        If RR1 >= RTR AndAlso (HomeDetailSettings2Form.Instance.RadioButton26.Checked Or HomeDetailSettings2Form.Instance.RadioButton38.Checked) Then
                            ' The searches run only with RadioButton32 and RadioButton37.
                            ' Otherwise the point below is built from values an earlier call left
                            ' in the text boxes.
                            If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton37.Checked Then
                                TWSAVE = TW
                                ' ERRMIN1 starts at SH1G, so a candidate counts only if its radius
                                ' error is below SH1G. If the first pass has no hit, TWAN stays 0
                                ' and the later passes search around 0.
                                ERRMIN1 = SH1G
                                For ITER1 = 1 To 6
                                    If ITER1 = 1 Then
                                        TWS = 0
                                        TWE = PAI1 / 2
                                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                                            TWE = -TWE
                                        End If
                                        DTW = (TWE - TWS) / 20
                                    Else
                                        TWS = TWAN - DTW
                                        TWE = TWAN + DTW
                                        DTW = (TWE - TWS) / 20
                                    End If
                                    ' TW, the rotation passed in, is the loop counter here, so
                                    ' the search changes it. TWSAVE keeps the input value and
                                    ' TW is restored after each search; the code after the rounding and
                                    ' chamfer searches relies on that. Each pass takes 20 steps. Passes 2
                                    ' to 6 search ±DTW around the best angle found so far, so
                                    ' the step shrinks tenfold each pass: π/40 ≈ 0.0785 rad on
                                    ' the first pass, about 7.9e-7 rad on the sixth. DTW keeps
                                    ' the sign of the first range, so with RadioButton35 every
                                    ' pass runs downward.
                                    For TW = TWS To TWE Step DTW
                                        KOD2 = 0
                                        ' Inside the searches the flank uses XT0 = SH1G·cos PHI1,
                                        ' with no tool offset and no helix turn, so the angles
                                        ' found belong to the plain section.
                                        XT0 = SH1G * Math.Cos(PHI1)
                                        ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                                        XTL = XT0 + ARC1
                                        XHN = XTL * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                                        YHN = -XTL * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                                        ' ERR1 is the distance of the candidate's radius from RTR.
                                        ' The search keeps the TW with the smallest ERR1 as point
                                        ' A.
                                        ERR1 = Math.Abs(Math.Sqrt(XHN ^ 2 + YHN ^ 2) - RTR)
                                        If ERR1 < ERRMIN1 Then
                                            ERRMIN1 = ERR1
                                            TWAN = TW
                                            TWA = TW
                                            XHA = XHN
                                            YHA = YHN
                                        End If
                                    Next
                                Next
                                ' Only the angle and X are made positive before storing; YHA keeps
                                ' its sign. Readers multiply the stored angle and Y by SIGN1.
                                TWA = Math.Abs(TWA)
                                XHA = Math.Abs(XHA)
                                ' These text boxes both show the result and store it. The point
                                ' construction below and later calls read them back.
                                HomeDetailSettings2Form.Instance.TextBox133.Text = CStr(TWA)
                                HomeDetailSettings2Form.Instance.TextBox125.Text = CStr(XHA)
                                HomeDetailSettings2Form.Instance.TextBox127.Text = CStr(YHA)
                                ' Restores the input rotation that the loop counter overwrote.
                                ' TWSAVE is taken again before the next search.
                                TW = TWSAVE
                                TWSAVE = TW
                                ' The second search uses the same flank and the same pass scheme
                                ' but aims at RA1, the tip radius. It gives point B and its angle
                                ' TWB.
                                ERRMIN2 = SH1G
                                For ITER2 = 1 To 6
                                    If ITER2 = 1 Then
                                        TWS = 0
                                        TWE = PAI1 / 2
                                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                                            TWE = -TWE
                                        End If
                                        DTW = (TWE - TWS) / 20
                                    Else
                                        TWS = TWBN - DTW
                                        TWE = TWBN + DTW
                                        DTW = (TWE - TWS) / 20
                                    End If
                                    For TW = TWS To TWE Step DTW
                                        KOD2 = 0
                                        XT0 = SH1G * Math.Cos(PHI1)
                                        ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                                        XTL = XT0 + ARC1
                                        XHN = XTL * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                                        YHN = -XTL * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                                        ERR2 = Math.Abs(Math.Sqrt(XHN ^ 2 + YHN ^ 2) - RA1)
                                        If ERR2 < ERRMIN2 Then
                                            ERRMIN2 = ERR2
                                            TWBN = TW
                                            TWB = TW
                                            XHB = XHN
                                            YHB = YHN
                                        End If
                                    Next
                                Next
                                TWB = Math.Abs(TWB)
                                XHB = Math.Abs(XHB)
                                HomeDetailSettings2Form.Instance.TextBox131.Text = CStr(TWB)
                                HomeDetailSettings2Form.Instance.TextBox137.Text = CStr(XHB)
                                HomeDetailSettings2Form.Instance.TextBox135.Text = CStr(YHB)
                                TW = TWSAVE
                                TWSAVE = TW
                                ERRMIN2 = SH1G
                                For ITER3 = 1 To 6
                                    If ITER3 = 1 Then
                                        ' The third search scans TP21 ± 0.2 rad. With a negative
                                        ' SIGN1 the range starts high and DTW is negative, so the
                                        ' loop counts down.
                                        TWS = TP21 - SIGN1 * 0.2
                                        TWE = TP21 + SIGN1 * 0.2
                                        DTW = (TWE - TWS) / 20
                                    Else
                                        TWS = TWC - DTW
                                        TWE = TWC + DTW
                                        DTW = (TWE - TWS) / 20
                                    End If
                                    For TW = TWS To TWE Step DTW
                                        KOD2 = 0
                                        XT0 = SH1G * Math.Cos(PHI1)
                                        ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                                        XTL = XT0 + ARC1
                                        ' ARCX is the flank length rolled past A, |XTL·(TWA −
                                        ' TW)|, and THC is the matching angle on the rounding
                                        ' circle of radius RCV. Example: XTL 5, TWA 0.4, TW 0.3
                                        ' and RCV 2 give ARCX 0.5, THC 0.25, DXC ≈ −0.062 and DYC
                                        ' ≈ 0.495.
                                        ARCX = Math.Abs(XTL * (TWA - TW))
                                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                                            ARCX = -ARCX
                                        End If
                                        THC = ARCX / RCV
                                        DXC = RCV * Math.Cos(THC) - RCV
                                        DYC = RCV * Math.Sin(THC)
                                        ' The test reduces to |THC| > |TWA|, so candidates whose
                                        ' arc angle passes the angle of A are skipped.
                                        If PAI1 / 2 - Math.Abs(TWA) + Math.Abs(THC) > PAI1 / 2 Then
                                            Continue For
                                        End If
                                        ' The arc offset is turned clockwise by TWA and moved to
                                        ' A, so the rounding starts at A tangent to the turned Y
                                        ' direction. The closest fit to RA1 becomes point E (TWC,
                                        ' XHE, YHE).
                                        XHO = DXC * Math.Cos(TWA) + DYC * Math.Sin(TWA) + XHA
                                        YHO = -DXC * Math.Sin(TWA) + DYC * Math.Cos(TWA) + YHA
                                        XHN = XHO
                                        YHN = YHO
                                        ERR2 = Math.Abs(Math.Sqrt(XHN ^ 2 + YHN ^ 2) - RA1)
                                        If ERR2 < ERRMIN2 Then
                                            ERRMIN2 = ERR2
                                            TWC = TW
                                            XHE = XHN
                                            YHE = YHN
                                        End If
                                    Next
                                Next
                                TWC = Math.Abs(TWC)
                                XHE = Math.Abs(XHE)
                                ' Point E, the rounding end on RA1, is stored here. The MODE1 5 or
                                ' 6 block and Case 4 read it back.
                                HomeDetailSettings2Form.Instance.TextBox129.Text = CStr(TWC)
                                HomeDetailSettings2Form.Instance.TextBox139.Text = CStr(XHE)
                                HomeDetailSettings2Form.Instance.TextBox141.Text = CStr(YHE)
                                ' ANG38 takes TWB here, replacing the TextBox38 value.
                                TW = TWSAVE
                                ANG38 = TWB
                                ' LB1 and LC1 are the flank lengths XTL at TWB and at TWC, using
                                ' the search XT0 and no KOD2. THB1 and THC1 are the arc angles
                                ' those lengths give from A.
                                LB1 = XT0 + PCD1 * (PHI1 - ANG38)
                                ARCB1 = Math.Abs(LB1 * (TWA - ANG38))
                                THB1 = ARCB1 / RCV
                                LC1 = XT0 + PCD1 * (PHI1 - TWC)
                                ARCC1 = Math.Abs(LC1 * (TWA - TWC))
                                THC1 = ARCC1 / RCV
                                ' RATIO1 makes the scaled angle (THC *= RATIO1) equal THC1 exactly when
                                ' TW equals TWB. The rounding therefore ends on RA1 at the
                                ' same rotation where the unrounded flank reaches RA1.
                                ' Example: THB1 0.30 and THC1 0.25 give 0.833. A THB1 of 0
                                ' (TWA equal to TWB, or LB1 of 0) gives Infinity or NaN.
                                RATIO1 = THC1 / THB1
                                ' TextBox89 stores RATIO1 for the read-back below and for later
                                ' calls.
                                HomeDetailSettings2Form.Instance.TextBox89.Text = CStr(RATIO1)
                            End If
                            ' These reads run whether or not the searches ran in this call, so the
                            ' boxes must already hold numbers. TWA and YHA get their sign back
                            ' from SIGN1.
                            TWA = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox133.Text)
                            XHA = CDbl(HomeDetailSettings2Form.Instance.TextBox125.Text)
                            YHA = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox127.Text)
                            RATIO1 = CDbl(HomeDetailSettings2Form.Instance.TextBox89.Text)
                            KOD2 = 0
                            XT0 = SH1G * Math.Cos(PHI1)
                            ARC1 = PCD1 * (PHI1 - TW)
                            XTL = XT0 + ARC1
                            ARCX = Math.Abs(XTL * (TWA - TW))
                            If 設定歯車設定.Instance.RadioButton35.Checked Then
                                ARCX = -ARCX
                            End If
                            THC = ARCX / RCV
                            THC *= RATIO1
                            DXC = RCV * Math.Cos(THC) - RCV
                            DYC = RCV * Math.Sin(THC)
                            XHO = DXC * Math.Cos(TWA) + DYC * Math.Sin(TWA) + XHA
                            YHO = -DXC * Math.Sin(TWA) + DYC * Math.Cos(TWA) + YHA
                            ' ZHN is still ZT1 here, so the rounding point gets the same helix
                            ' turn as the flank point.
                            ROT1 = ZHN * Math.Tan(HGUN1) / PCD1
                            XHN = XHO * Math.Cos(ROT1) - YHO * Math.Sin(ROT1)
                            YHN = XHO * Math.Sin(ROT1) + YHO * Math.Cos(ROT1)
                            ' A rounding point outside the tip radius RA1 is returned as the
                            ' origin, with all three coordinates 0.
                            If Math.Sqrt(XHN ^ 2 + YHN ^ 2) > RA1 Then
                                XHN = 0
                                YHN = 0
                                ZHN = 0
                            End If
                            ' This is the rounding result, kept for the RadioButton38 choice
                            ' in the chamfer block below.
                            XHD = XHN
                            YHD = YHN
                            ZHD = ZHN
                        End If
                        ' ZHN is reset because the rounding step may have set it to 0, and the
                        ' chamfer turn below uses it.
                        ZHN = ZT1
                        ANGCR = CDbl(HomeDetailSettings2Form.Instance.TextBox20.Text)
                        ANGCR = PAI1 * ANGCR / 180
                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                            ANGCR = -ANGCR
                        End If
                        RCV = CDbl(HomeDetailSettings2Form.Instance.TextBox21.Text)
                        If HGUN1 = 0 Then
                            HGUN1 = 0.00001
                        End If
                        MN0 = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
                        HAK = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
                        XSH = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
                        If 設定表示設定.Instance.RadioButton41.Checked Then
                            RA0 = SH1G + MN0
                        Else
                            RA0 = SH1G + MN0 + (HAK + XSH) * MN0
                        End If
                        RA1 = RA0
                        ' The chamfer start uses its own coefficient from TextBox42, so rounding
                        ' and chamfer can start at different radii.
                        KCOEF = CDbl(HomeDetailSettings2Form.Instance.TextBox42.Text)
                        RTR = RA0 - KCOEF * MN0
                        If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then
                            RTR = RA0
                        End If
                        ' RR1 here is the radius of XHN and YHN as left by the code above, so
                        ' a point set to the origin by the RA1 test above (radius 0) never gets the chamfer.
                        RR1 = Math.Sqrt(XHN ^ 2 + YHN ^ 2)
                        ' The chamfer runs for RadioButton23, or for RadioButton38, which combines
                        ' it with the rounding result.
                        If RR1 >= RTR AndAlso (HomeDetailSettings2Form.Instance.RadioButton23.Checked Or HomeDetailSettings2Form.Instance.RadioButton38.Checked) Then
                            If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton37.Checked Then
                                ' Searches four and five repeat the first two exactly. They store
                                ' A and B in their own text boxes (123, 151, 149 and 121, 155,
                                ' 153).
                                TWSAVE = TW
                                ERRMIN1 = SH1G
                                For ITER4 = 1 To 6
                                    If ITER4 = 1 Then
                                        TWS = 0
                                        TWE = PAI1 / 2
                                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                                            TWE = -TWE
                                        End If
                                        DTW = (TWE - TWS) / 20
                                    Else
                                        TWS = TWAN - DTW
                                        TWE = TWAN + DTW
                                        DTW = (TWE - TWS) / 20
                                    End If
                                    For TW = TWS To TWE Step DTW
                                        KOD2 = 0
                                        XT0 = SH1G * Math.Cos(PHI1)
                                        ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                                        XTL = XT0 + ARC1
                                        XHN = XTL * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                                        YHN = -XTL * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                                        ERR1 = Math.Abs(Math.Sqrt(XHN ^ 2 + YHN ^ 2) - RTR)
                                        If ERR1 < ERRMIN1 Then
                                            ERRMIN1 = ERR1
                                            TWAN = TW
                                            TWA = TW
                                            XHA = XHN
                                            YHA = YHN
                                        End If
                                    Next
                                Next
                                TWA = Math.Abs(TWA)
                                XHA = Math.Abs(XHA)
                                HomeDetailSettings2Form.Instance.TextBox123.Text = CStr(TWA)
                                HomeDetailSettings2Form.Instance.TextBox151.Text = CStr(XHA)
                                HomeDetailSettings2Form.Instance.TextBox149.Text = CStr(YHA)
                                TW = TWSAVE
                                TWSAVE = TW
                                ERRMIN2 = SH1G
                                For ITER5 = 1 To 6
                                    If ITER5 = 1 Then
                                        TWS = 0
                                        TWE = PAI1 / 2
                                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                                            TWE = -TWE
                                        End If
                                        DTW = (TWE - TWS) / 20
                                    Else
                                        TWS = TWBN - DTW
                                        TWE = TWBN + DTW
                                        DTW = (TWE - TWS) / 20
                                    End If
                                    For TW = TWS To TWE Step DTW
                                        KOD2 = 0
                                        XT0 = SH1G * Math.Cos(PHI1)
                                        ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                                        XTL = XT0 + ARC1
                                        XHN = XTL * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                                        YHN = -XTL * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                                        ERR2 = Math.Abs(Math.Sqrt(XHN ^ 2 + YHN ^ 2) - RA1)
                                        If ERR2 < ERRMIN2 Then
                                            ERRMIN2 = ERR2
                                            TWBN = TW
                                            TWB = TW
                                            XHB = XHN
                                            YHB = YHN
                                        End If
                                    Next
                                Next
                                TWB = Math.Abs(TWB)
                                XHB = Math.Abs(XHB)
                                HomeDetailSettings2Form.Instance.TextBox121.Text = CStr(TWB)
                                HomeDetailSettings2Form.Instance.TextBox155.Text = CStr(XHB)
                                HomeDetailSettings2Form.Instance.TextBox153.Text = CStr(YHB)
                                TW = TWSAVE
                                TWSAVE = TW
                                ERRMIN2 = SH1G
                                ' The sixth search scans the full quarter turn again rather than a
                                ' TP21 window, and it skips no candidate.
                                For ITER6 = 1 To 6
                                    If ITER6 = 1 Then
                                        TWS = 0
                                        TWE = PAI1 / 2
                                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                                            TWE = -TWE
                                        End If
                                        DTW = (TWE - TWS) / 20
                                    Else
                                        TWS = TWC - DTW
                                        TWE = TWC + DTW
                                        DTW = (TWE - TWS) / 20
                                    End If
                                    For TW = TWS To TWE Step DTW
                                        KOD2 = 0
                                        XT0 = SH1G * Math.Cos(PHI1)
                                        ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                                        XTL = XT0 + ARC1
                                        ARCX = Math.Abs(XTL * (TWA - TW))
                                        If 設定歯車設定.Instance.RadioButton35.Checked Then
                                            ARCX = -ARCX
                                        End If
                                        ' The chamfer is a straight line from A whose direction is
                                        ' the Y axis turned clockwise by TWA − ANGCR. Example:
                                        ' ARCX 0.5 with TWA equal to ANGCR gives the point (XHA,
                                        ' YHA + 0.5).
                                        DXL = 0
                                        DYL = ARCX
                                        XHO = DXL * Math.Cos(TWA - ANGCR) + DYL * Math.Sin(TWA - ANGCR) + XHA
                                        YHO = -DXL * Math.Sin(TWA - ANGCR) + DYL * Math.Cos(TWA - ANGCR) + YHA
                                        XHN = XHO
                                        YHN = YHO
                                        ERR2 = Math.Abs(Math.Sqrt(XHN ^ 2 + YHN ^ 2) - RA1)
                                        If ERR2 < ERRMIN2 Then
                                            ERRMIN2 = ERR2
                                            TWC = TW
                                            XHE = XHN
                                            YHE = YHN
                                        End If
                                    Next
                                Next
                                TWC = Math.Abs(TWC)
                                XHE = Math.Abs(XHE)
                                ' Point F, the chamfer end on RA1, is stored here. The MODE1 5 or
                                ' 6 block and Case 4 read it back.
                                HomeDetailSettings2Form.Instance.TextBox112.Text = CStr(TWC)
                                HomeDetailSettings2Form.Instance.TextBox157.Text = CStr(XHE)
                                HomeDetailSettings2Form.Instance.TextBox159.Text = CStr(YHE)
                                TW = TWSAVE
                                ANG38 = TWB
                                LB2 = XT0 + PCD1 * (PHI1 - ANG38)
                                ARCB2 = Math.Abs(LB2 * (TWA - ANG38))
                                LC2 = XT0 + PCD1 * (PHI1 - TWC)
                                ARCC2 = Math.Abs(LC2 * (TWA - TWC))
                                ' RATIO2 compares lengths instead of angles: at TW = TWB the
                                ' scaled chamfer length equals ARCC2, the length that reached RA1.
                                ' An ARCB2 of 0 gives Infinity or NaN.
                                RATIO2 = ARCC2 / ARCB2
                                HomeDetailSettings2Form.Instance.TextBox90.Text = CStr(RATIO2)
                            End If
                            ' Read back as in the rounding block. With the searches off, these
                            ' values come from an earlier call.
                            TWA = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox123.Text)
                            XHA = CDbl(HomeDetailSettings2Form.Instance.TextBox151.Text)
                            YHA = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox149.Text)
                            RATIO2 = CDbl(HomeDetailSettings2Form.Instance.TextBox90.Text)
                            KOD2 = 0
                            XT0 = SH1G * Math.Cos(PHI1)
                            ARC1 = PCD1 * (PHI1 - TW)
                            XTL = XT0 + ARC1
                            ARCX = Math.Abs(XTL * (TWA - TW))
                            If MODE1 = 1 Or MODE1 = 2 Then
                                設定歯車設定.Instance.RadioButton35.Checked = 設定歯車設定.Instance.RadioButton35.Checked
                            End If
                            If 設定歯車設定.Instance.RadioButton35.Checked Then
                                ARCX = -ARCX
                            End If
                            ARCX *= RATIO2
                            DXL = 0
                            DYL = ARCX
                            XHO = DXL * Math.Cos(TWA - ANGCR) + DYL * Math.Sin(TWA - ANGCR) + XHA
                            YHO = -DXL * Math.Sin(TWA - ANGCR) + DYL * Math.Cos(TWA - ANGCR) + YHA
                            ' The chamfer point gets the same helix turn. It is held in XHC, YHC
                            ' and ZHC so that RadioButton38 can choose between it and the rounding
                            ' point.
                            ROT1 = ZHN * Math.Tan(HGUN1) / PCD1
                            XHC = XHO * Math.Cos(ROT1) - YHO * Math.Sin(ROT1)
                            YHC = XHO * Math.Sin(ROT1) + YHO * Math.Cos(ROT1)
                            ZHC = ZHN
                            ' RadioButton23 takes the chamfer point outright. If RadioButton38 is
                            ' also checked, its test below decides.
                            If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                                XHN = XHC
                                YHN = YHC
                                ZHN = ZHC
                            End If
                            ' With RadioButton38 the chamfer point is used only at or beyond
                            ' the radius set by TextBox44; inside it, the rounding point saved
                            ' by the rounding block is used. If the rounding block did not run in this call,
                            ' XHD, YHD and ZHD are still 0.
                            If HomeDetailSettings2Form.Instance.RadioButton38.Checked Then
                                KCOEF = CDbl(HomeDetailSettings2Form.Instance.TextBox44.Text)
                                RTR = RA0 - KCOEF * MN0
                                If Math.Sqrt(XHC ^ 2 + YHC ^ 2) >= RTR Then
                                    XHN = XHC
                                    YHN = YHC
                                    ZHN = ZHC
                                Else
                                    XHN = XHD
                                    YHN = YHD
                                    ZHN = ZHD
                                End If
                            End If
                            ' Same rule as in the rounding block: past RA1 the returned point is the origin.
                            If Math.Sqrt(XHN ^ 2 + YHN ^ 2) > RA1 Then
                                XHN = 0
                                YHN = 0
                                ZHN = 0
                            End If
                        End If
                        ' This runs whether or not the rounding or chamfer blocks ran. It
                        ' places the point on the circle through the stored end point E, at
                        ' polar angle TW + ROT1. When both sets of buttons are checked, the
                        ' chamfer values (TextBox112, 157, 159) win because they are read last. ZHN uses TLT,
                        ' which the tip rounding above may have changed.
                        If MODE1 = 5 Or MODE1 = 6 Then
                            If HomeDetailSettings2Form.Instance.RadioButton26.Checked Then
                                TWC = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox129.Text)
                                XHE = CDbl(HomeDetailSettings2Form.Instance.TextBox139.Text)
                                YHE = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox141.Text)
                            End If
                            If HomeDetailSettings2Form.Instance.RadioButton23.Checked Or HomeDetailSettings2Form.Instance.RadioButton38.Checked Then
                                TWC = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox112.Text)
                                XHE = CDbl(HomeDetailSettings2Form.Instance.TextBox157.Text)
                                YHE = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox159.Text)
                            End If
                            MN = CDbl(設計基本諸元設計.Instance.TextBox3.Text)
                            MZ = CDbl(設計基本諸元設計.Instance.TextBox19.Text)
                            ZHN = TLT * Math.Cos(HGUN1)
                            ROT1 = ZHN * Math.Tan(HGUN1) / PCD1
                            ANGE = Math.Atan(YHE / XHE)
                            RA1 = Math.Sqrt(XHE ^ 2 + YHE ^ 2)
                            PITCHA = 2 * PAI1 / Math.Abs(MN) / 4
                            ' Example: RA1 5, TW 0.3 and ROT1 0.1 give XHN ≈ 4.605 and YHN ≈
                            ' 1.947. This turn is counter-clockwise, the opposite sense to the TW
                            ' turn of the flank point.
                            XHN = RA1 * Math.Cos(TW + ROT1)
                            YHN = RA1 * Math.Sin(TW + ROT1)
                        End If
                    End If
                End If
            ' When HGUN1 is not 0, Case 4 builds a helical flank point: the shift along the pitch
            ' circle becomes an axial offset DZB instead of a shift in XT0. Tip rounding and the
            ' stored rounding or chamfer end points can replace that point afterwards.
            Case 4
                ' This split keeps the division by tan(HGUN1) in DZB below away from HGUN1 = 0.
                If HGUN1 = 0 Then
                    KOD2 = 0
                    XK1 = 0
                    ZK1 = TLT
                    XT0 = -XK1 * Math.Cos(HGUN1) - ZK1 * Math.Sin(HGUN1) + (SH1G - PCD1 * Math.Sin(PHI1)) / Math.Cos(PHI1)
                    YK1 = 0
                    ZT1 = -XK1 * Math.Sin(HGUN1) + ZK1 * Math.Cos(HGUN1) + TC1G
                    If TW24 = 0 Then
                        ' A TW24 of 0 is replaced by TW, so the shift follows the rotation.
                        ' Otherwise the fixed TW24 sets ARC1.
                        TW24 = TW
                    Else
                        TW24 = TW24
                    End If
                    ARC1 = PCD1 * (KOD2 + PHI1 - TW24)
                    XHN = (XT0 + ARC1) * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                    YHN = -(XT0 + ARC1) * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                    ZHN = ZT1
                    XTL = XT0 + ARC1
                    RDE = XTL
                Else
                    KOD2 = 0
                    XK1 = 0
                    ZK1 = TLT
                    XT0 = -XK1 * Math.Cos(HGUN1) - ZK1 * Math.Sin(HGUN1) + (SH1G - PCD1 * Math.Sin(PHI1)) / Math.Cos(PHI1)
                    YK1 = 0
                    ZT1 = -XK1 * Math.Sin(HGUN1) + ZK1 * Math.Cos(HGUN1) + TC1G
                    ' DZB is the pitch arc PCD1·(PHI1 − TW) divided by tan(HGUN1). Example: PCD1
                    ' 20, PHI1 0.3, TW 0.1 and HGUN1 0.2 give 4 / 0.2027 ≈ 19.73.
                    DZB = PCD1 * (KOD2 + PHI1 - TW) / Math.Tan(HGUN1)
                    ' XHN and YHN use XT0 alone, turned clockwise by TW. The shift sits in ZHN
                    ' through DZB, and XTL goes out as XT0.
                    XHN = XT0 * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                    YHN = -XT0 * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                    ZHN = ZT1 + DZB
                    If MODE1 = 3 Then
                        ' With MODE1 3, RA1 takes this point's radius. The end of the method sets
                        ' it again from the final point.
                        RA1 = Math.Sqrt(XHN ^ 2 + YHN ^ 2)
                    End If
                    If MODE1 = 4 Then
                        MODE1 = MODE1
                    End If
                    XTL = XT0
                    RDE = XTL
                End If
                ' Tip rounding in Case 4 rebuilds the point in the Case 1 form: ARC1 shifts XT0
                ' and ZHN is ZT1, so any DZB point from above is replaced.
                If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                    If HGUN1 = 0 Then
                        KOD2 = 0
                        ANGT = Math.Atan(TLT / RTIP)
                        DANG = Math.Asin((RTIP * Math.Sin(HGUN1) + TLT * Math.Cos(HGUN1)) / RTIP) - (ANGT + HGUN1)
                        TLT = RTIP * Math.Tan(ANGT + DANG)
                        ANGT = Math.Atan(TLT / RTIP)
                        XK1 = RTIP - RTIP * Math.Cos(ANGT)
                        ZK1 = RTIP * Math.Sin(ANGT)
                        XT0 = -XK1 * Math.Cos(HGUN1) - ZK1 * Math.Sin(HGUN1) + (SH1G - PCD1 * Math.Sin(PHI1)) / Math.Cos(PHI1)
                        YK1 = 0
                        ZT1 = -XK1 * Math.Sin(HGUN1) + ZK1 * Math.Cos(HGUN1) + TC1G
                        If TW24 = 0 Then
                            TW24 = TW
                        Else
                            TW24 = TW24
                        End If
                        ARC1 = PCD1 * (KOD2 + PHI1 - TW24)
                        XHN = (XT0 + ARC1) * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                        YHN = -(XT0 + ARC1) * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                        ZHN = ZT1
                        XTL = XT0 + ARC1
                        RDE = XTL
                    Else
                        ' Before the rounding, TLT can be derived from the shift. With
                        ' RadioButton44 it becomes (ARC1 − TLT) / sin HGUN1. MODE1 3 or 4 then
                        ' overrides it with an offset taken at TP1 or PP1, less BW1/2·tan HGUN1;
                        ' the later assignment wins.
                        If 設定表示設定.Instance.RadioButton44.Checked Then
                            OFS0 = TLT
                            ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                            TLT = (ARC1 - OFS0) / Math.Sin(HGUN1)
                        End If
                        If MODE1 = 3 Then
                            ARC3 = PCD1 * (KOD2 + PHI1 - TP1)
                            ' Example for MODE1 3: PCD1 20, PHI1 0.3, TP1 0.2, TW 0.25, BW1 10 and
                            ' HGUN1 0.2 give ARC3 2, OFS3 ≈ 0.986, ARC1 1 and TLT ≈ 0.068.
                            OFS3 = ARC3 - BW1 / 2 * Math.Tan(HGUN1)
                            ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                            TLT = (ARC1 - OFS3) / Math.Sin(HGUN1)
                        End If
                        If MODE1 = 4 Then
                            ARC4 = PCD1 * (KOD2 + PHI1 - PP1)
                            OFS4 = ARC4 - BW1 / 2 * Math.Tan(HGUN1)
                            ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                            TLT = (ARC1 - OFS4) / Math.Sin(HGUN1)
                        End If
                        ' The rounding uses the TLT just derived. XK1 and ZK1 follow from it as in
                        ' Case 1.
                        KOD2 = 0
                        ANGT = Math.Atan(TLT / RTIP)
                        DANG = Math.Asin((RTIP * Math.Sin(HGUN1) + TLT * Math.Cos(HGUN1)) / RTIP) - (ANGT + HGUN1)
                        TLT = RTIP * Math.Tan(ANGT + DANG)
                        ANGT = Math.Atan(TLT / RTIP)
                        XK1 = RTIP - RTIP * Math.Cos(ANGT)
                        ZK1 = RTIP * Math.Sin(ANGT)
                        XT0 = -XK1 * Math.Cos(HGUN1) - ZK1 * Math.Sin(HGUN1) + (SH1G - PCD1 * Math.Sin(PHI1)) / Math.Cos(PHI1)
                        YK1 = 0
                        ZT1 = -XK1 * Math.Sin(HGUN1) + ZK1 * Math.Cos(HGUN1) + TC1G
                        ARC1 = PCD1 * (KOD2 + PHI1 - TW)
                        XHN = (XT0 + ARC1) * Math.Cos(TW) + PCD1 * Math.Sin(TW)
                        YHN = -(XT0 + ARC1) * Math.Sin(TW) + PCD1 * Math.Cos(TW)
                        ZHN = ZT1
                        XTL = XT0 + ARC1
                        RDE = XTL
                    End If
                End If
                ' The stored rounding end point E (TextBox129, 139, 141) is turned by the
                ' helix at ZHN = TLT. The TextBox112 block below runs after this one, so with
                ' RadioButton38 the chamfer end point replaces it.
                If ホーム.Instance.RadioButton32.Checked AndAlso HomeDetailSettings2Form.Instance.RadioButton27.Checked AndAlso (HomeDetailSettings2Form.Instance.RadioButton26.Checked Or HomeDetailSettings2Form.Instance.RadioButton38.Checked) AndAlso MODE1 = 3 Then
                    If MODE1 = 3 Then
                        RA1 = Math.Sqrt(XHE ^ 2 + YHE ^ 2)
                    End If
                    TWC = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox129.Text)
                    XHE = CDbl(HomeDetailSettings2Form.Instance.TextBox139.Text)
                    YHE = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox141.Text)
                    ZHN = TLT
                    ROT1 = ZHN * Math.Tan(HGUN1) / PCD1
                    XHN = XHE * Math.Cos(ROT1) - YHE * Math.Sin(ROT1)
                    YHN = XHE * Math.Sin(ROT1) + YHE * Math.Cos(ROT1)
                End If
                ' RR1 and RTR are set only in Case 1, so in Case 4 both are still 0 and that test
                ' holds. Point F gets the same helix turn at ZHN = TLT as E does in the block
                ' above.
                If ホーム.Instance.RadioButton32.Checked And RR1 >= RTR AndAlso HomeDetailSettings2Form.Instance.RadioButton27.Checked AndAlso (HomeDetailSettings2Form.Instance.RadioButton23.Checked Or HomeDetailSettings2Form.Instance.RadioButton38.Checked) AndAlso MODE1 = 3 Then
                    TWF = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox112.Text)
                    XHF = CDbl(HomeDetailSettings2Form.Instance.TextBox157.Text)
                    YHF = SIGN1 * CDbl(HomeDetailSettings2Form.Instance.TextBox159.Text)
                    ZHN = TLT
                    ROT1 = ZHN * Math.Tan(HGUN1) / PCD1
                    XHN = XHF * Math.Cos(ROT1) - YHF * Math.Sin(ROT1)
                    YHN = XHF * Math.Sin(ROT1) + YHF * Math.Cos(ROT1)
                End If
                ' MODE2 is XHAMEN1(45). With 5, the point is rebuilt with the axial offset DZB but
                ' turned clockwise by PHI1 rather than TW. It uses XK1 and ZK1 from whichever
                ' branch ran above.
                If MODE2 = 5 Then
                    XT0 = -XK1 * Math.Cos(HGUN1) - ZK1 * Math.Sin(HGUN1) + (SH1G - PCD1 * Math.Sin(PHI1)) / Math.Cos(PHI1)
                    YK1 = 0
                    ZT1 = -XK1 * Math.Sin(HGUN1) + ZK1 * Math.Cos(HGUN1) + TC1G
                    DZB = PCD1 * (KOD2 + PHI1 - TW) / Math.Tan(HGUN1)
                    XHN = XT0 * Math.Cos(PHI1) + PCD1 * Math.Sin(PHI1)
                    YHN = -XT0 * Math.Sin(PHI1) + PCD1 * Math.Cos(PHI1)
                    ZHN = ZT1 + DZB
                    XTL = XT0
                    RDE = XTL
                End If
        End Select
        If MODE1 = 3 Then
            RA1 = Math.Sqrt(XHN ^ 2 + YHN ^ 2)
        End If
        ' Indices 25 to 28 are the only array entries written: the X, Y and Z of the point and the
        ' flank distance XTL. Arrays are reference types, so the caller's own array already holds
        ' these values before Return.
        XHAMEN1(25) = XHN
        XHAMEN1(26) = YHN
        XHAMEN1(27) = ZHN
        XHAMEN1(28) = XTL
        Return XHAMEN1
    End Function
End Class
