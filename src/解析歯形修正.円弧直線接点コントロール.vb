' Runs a refining grid search that calls KAMIAI12C twice for each candidate, once with
' RadioButton26 and once with RadioButton23 forced on. Each pair of returned points is scored by
' how closely the XY chord between them lines up with the tangent from the first call. The best
' candidate sets BE, C2, KA and ID0. Differences against the values from the previous call then
' become the increments that the next call adds before it searches; in mode 5, near a zero angle,
' a least-squares corrective step is used instead. Rounded results go to HomeDetailSettings2Form,
' and a caution is shown on failure. On success the results and the carried state are written back
' into the caller's XKAMIAI, so successive calls form a sequence.
Partial Public Class 解析歯形修正
    Inherits Form

    ''' <summary>
    ''' XKAMIAI is passed ByVal, but an array is a reference type, so the element writes at the end
    ''' of the method are seen by the caller. Only reassigning the parameter itself would stay
    ''' local. The slots 127-146 written back on success are read again at the start of the next
    ''' call: the search centres, their previous values and their increments. This lets each call
    ''' continue from where the last one stopped.
    ''' </summary>
    Public Sub 円弧直線接点コントロール(ByVal XKAMIAI() As Double)

        Dim SHIYOU11() As Double
        Dim SETTING11() As Double
        Dim HYOJI11() As Double
        Dim KEISAN11() As Double
        Dim KEISYA11() As Double
        Dim KEISYA12() As Double
        Dim KANGEN11() As Double
        Dim KANGEN12() As Double
        Dim XKAMIAI1() As Double
        Dim XKAMIAI2() As Double

        Dim dM3, dM4, dM5, dYOUSO6, g_NAIGEN, iD1, iSU93 As Integer

        Dim Z1, m1, PHIA1, dF7m0, h0, dhE, dKamiai6, dP, dA2 As Double
        Dim dKeisan58, dKeisan59, dKeisan60, dKeisan61, dKeisan62, dKeisan63, dKeisan64, dKeisan65, dKeisan66 As Double
        Dim dr_HON, r2, h3, dS, dG_, dR4, dYH, dhs4, dKamiai36, dKamiai38, dKamiai39 As Double
        Dim Af1, dZANN2, dZANN3, dg_MIZOKYORI, DHa20, DSIGN0, DPD0, DPI0, DXAGO1, iSEN, FAI0, DMIGYOU, DNY, GA20, JIDOA2, GF As Double
        Dim dKENZAN1, dKENZAN2, dKENSAKI, dMAxKENZAN1, dMAxKENZAN2, dDELTA, dDhs24, d147, FAI1_, dRA1 As Double
        Dim BE, C2, KA, ID0, BEsa, C2sa, KAsa, ID0sa, d138 As Double
        Dim BEmae, C2mae, KAmae, ID0mae, BEsamae, C2samae, KAsamae, ID0samae As Double
        Dim dPAI As Double

        Dim dGTH2EBTEM5, dGTH3EBTEM, dhsEBTEM5, dShiyou36, dShiyou40, dShiyou41, dShiyou2, dShiyou10, dShiyou15, dShiyou11, dShiyou12, dShiyou25 As Double
        Dim dZ8, iTAKE, dTEERA, h1_ As Double

        Dim dA1, dZANN1, dZANN4, dZANN4H, dZANN5, dZANN6, dZANN7, dZANN8, dPMIMY, dpmimvr, dhk, dTS, dTV As Double

        Dim tbr_, kizami_, dYOUSO7, dYOUSO8, dYOUSO9, dYOUSO10, dYOUSO12, S1KAGEN, sig0 As Double
        Dim dPD, dPA, dDC_, dDC, dDC_HOSEI, dPI, dAb_HOSEI0, dAh_HOSEI10, dXAGO, dF7m, dse1, phic2 As Double
        Dim dAh_Hosei20, dAh_Hosei2, dAh_Hosei21 As Double
        Dim dAN_HOSEI0, dAN_HOSEI1, dAN_HOSEI2, dAN_HOSEI3, dAN_HOSEI4, dAN_HOSEI5 As Double
        Dim dBN_HOSEI0, dBN_HOSEI1, dBN_HOSEI2, dBN_HOSEI3, dBN_HOSEI4, dBN_HOSEI5 As Double
        Dim dCN_HOSEI0, dCN_HOSEI3, HOSEI51, HOSEI52, GETA, KTH1 As Double
        Dim dPD_, dPA_, dDC_2, dDC2, dDC_HOSEI2, dAb_HOSEI, dAh_HOSEI1 As Double

        Dim dG1, dGL1, Ge1, dGR1, dAXIS, T1, dD1 As Double
        Dim AL_HOS1, g_SHINKA0, AH_HOS0, AH_HOS1, g_SHINKA1, se1n, CX12, ETA1, ETA2, h4, h5, h6, BUN, FAI1, DP24 As Double
        Dim dKeisan40, dKeisan41, dKeisan53, dKeisan54, dKeisan55, dKeisan56, dKeisan57 As Double
        Dim dKeisan67, dKeisan68, dKeisan69, dKeisan71, dKeisan72, dKeisan73, dKeisan77 As Double
        Dim dKeisan78, dKeisan79, dKeisan80, dKeisan81, dKeisan82, dKeisan83, dKeisan84, dKeisan85, dKeisan86 As Double
        Dim dKeisan87, dKeisan88, dKeisan89, dKeisan90, dKeisan91, dKeisan92 As Double
        Dim dKeisan105, dKeisan106, dKeisan107, dKeisan108, dKeisan109, dKeisan110, dKeisan113 As Double
        Dim dKeisan115, dKeisan116, dKeisan117, dKeisan118, dKeisan119, dKeisan120, dKeisan121, dKeisan122 As Double
        Dim dKeisan123, dKeisan124, dKeisan125, dKeisan126, dKeisan127, dKeisan128, dKeisan129, dKeisan130 As Double
        Dim dKeisan131, dKeisan132, dKeisan134, dKeisan135, dKeisan136, dKeisan137, dKeisan138, dKeisan139 As Double
        Dim dKeisan140, dKeisan141, dKeisan142, dKeisan143, dKeisan144, dKeisan145, dKeisan148, dKeisan149 As Double
        Dim dKeisan154, dKeisan155, dKeisan204, dKeisan205, dKeisan206 As Double
        Dim dKeisan211, dKeisan212, dKeisan213, dKeisan214, dKeisan215, dKeisan216, dKeisan219 As Double
        Dim dKeisan220, dKeisan221, dKeisan222, dKeisan223, dKeisan224, dKeisan225, dKeisan226, dKeisan227 As Double
        Dim dKeisan228, dKeisan229, dKeisan230, dKeisan231, dKeisan232, dKeisan233, dKeisan234, dKeisan235 As Double
        Dim dKeisan236, dKeisan237, dKeisan238, dKeisan239, dKeisan240, dKeisan241, dKeisan242, dKeisan243 As Double
        Dim dKeisan244, dKeisan245, dKeisan246, dKeisan247, dKeisan248, dKeisan249, dKeisan250 As Double
        Dim dKeisan254, dKeisan255, dKeisan260, dKeisan261 As Double
        Dim S1KAGENH As Double

        Dim dXH, dtheta, iSEKEI, dXHE, dYHE, dR4E, dhs4E, dS5, dG_E, iSEKEIE, dthetaE As Double

        Dim dAf1_, BF1, dBf1_, dDC1, dDC1_, dh0A, dh0_, dH4, dH4_, dE0, dh0 As Double
        Dim dh1, dh1_, dh2, dh2_, dh3, dh3_, dhE0, dhE0_, dG_2, dg_K, d028 As Double
        Dim Af1B, dAf1_B, BF1B, dBf1_B, dDC1B, dDC1_B, dh0AB, dh0_B, dh4B, dH4_B, AcB, d040 As Double
        Dim h1B, dh1_B, h2B, dh2_B, h3B, dh3_B, CB, dC_B, dG_2B, dg_B, d_, dRA As Double

        Dim MX0TEMP, MY0TEMP, MX1TEMP, MY1TEMP, MX0, MY0, MX1, MY1, Ms, FAI4 As Double
        Dim dh33, dDhs24_, dStart1, deta0, XBEST1, YBEST1, ZBEST1, dCOSMAX1 As Double
        Dim i1, UH3, LH3, UH4, UH5, UH6, dGP1, dL1center, ML1mae, ML1, dL1 As Double
        Dim dStart2, dEnd2, deta1, i2, XBEST2, YBEST2, ZBEST2, dCOSMAX2, dGP2, dL2center, ML2mae, ML2, dL2 As Double
        Dim dKEISU1, dKEISU2, dRB26, dRB23, dRB38 As Double
        Dim XP1, YP1, ZP1, XN1, YN1, ZN1, XT1, YT1, ZT1 As Double
        Dim dVX, dVY, dVZ, dUX, dUY, dUZ, dWX, dWY, dWZ, dAX, dAY, dAZ, dBX, dBY, dBZ, dK128 As Double
        Dim XP2, YP2, ZP2, dCOSA, dATN, dKAKU As Double
        Dim XKOHO, YKOHO, ZKOHO, XKOHO2, YKOHO2, ZKOHO2, dKOHO, dKOHO2, dCOSBEST2 As Double
        Dim dPbest2, FAI4best2, Af1best2, dAf1_best2, dL1best2, dL2best2 As Double
        Dim XP1best2, XP2best2, YP1best2, ZP1best2, XN1best2, YN1best2, ZN1best2, XT1best2, YT1best2, ZT1best2, dKAKUbest2 As Double
        Dim dVXbest2, dVYbest2, dVZbest2, dUXbest2, dUYbest2, dUZbest2, dWXbest2, dWYbest2, dWZbest2 As Double
        Dim dAXbest2, dAYbest2, dAZbest2, dBXbest2, dBYbest2, dBZbest2, dK128best2 As Double
        Dim XQ1, YQ1, ZQ1, XQ2, YQ2, ZQ2, XQ3, YQ3, ZQ3, dGQ1, dGQ2, dGQ3 As Double
        Dim XQ1best2, YQ1best2, ZQ1best2, XQ2best2, YQ2best2, ZQ2best2, XQ3best2, YQ3best2, ZQ3best2 As Double
        Dim dGQ1best2, dGQ2best2, dGQ3best2 As Double
        Dim XKOHO1, YKOHO1, ZKOHO1, dKOHO1, dCOSBEST1, dPbest1 As Double
        Dim XP1best1, YP1best1, ZP1best1, XN1best1, YN1best1, ZN1best1, XT1best1, YT1best1, ZT1best1, dKAKUbest1 As Double
        Dim dVXbest1, dVYbest1, dVZbest1, dUXbest1, dUYbest1, dUZbest1, dWXbest1, dWYbest1, dWZbest1 As Double
        Dim dAXbest1, dAYbest1, dAZbest1, dBXbest1, dBYbest1, dBZbest1, dK128best1 As Double
        Dim dUSQ, dWSQ, dASQ, dBSQ As Double
        Dim XQ1best1, YQ1best1, ZQ1best1, XQ2best1, YQ2best1, ZQ2best1, XQ3best1, YQ3best1, ZQ3best1 As Double
        Dim dGQ1best1, dGQ2best1, dGQ3best1 As Double
        Dim BEcenter, C2center, ID0center, dWID1, dWID2, dWID1mae, dWID2mae, dGPA, dGPB, dHANTEI1, dHANTEI2 As Double
        Dim FAI4_0, BEsa1, C2sa1, KAsa1, ID0sa1, BEsa2, C2sa2, KAsa2, ID0sa2 As Double
        Dim dSTEP, dSTEPFAI, dRP, dDL, dDX1, dDY1, dDZ1, dXQ, dYQ, dRQ, dDL2, dDX2, dDY2, dDZ2 As Double
        Dim dNAISEKI, dPX, dPY, dPZ, dEX1, dEY1, dEZ1, dLEN1, dNX1, dNY1, dNZ1 As Double
        Dim dEX2, dEY2, dEZ2, dLEN2, dNX2, dNY2, dNZ2 As Double
        Dim dA11, dA22, dA12, dB12, dB11, dB21, dSOL1, dSOL2 As Double
        Dim dC11, dC22, dC12, dD12, dD11, dD21, dSOL3, dSOL4 As Double
        Dim BEsaS, KAsaS, C2saS, ID0saS, BEsa0, C2sa0, ID0last, dHANI, dNG As Double
        Dim dHAGA, dXS, dRC, dKEISU, dKETA, dWORK, dWORKINT As Double
        Dim dOut51, dOut52, dOut53, dOut59, dOut60, dOut61, dOut64, dOut65, dOut66, dOut67, dOut68, dOut69 As Double
        Dim dOut70, dOut71, dOut72, dOut73, dOut74, dOut75, dOut76, dOut78, dOut79, dOut80, dOut81 As Double
        Dim dOut100, dOut101, dOut102, dOut103, dOut104, dOut105, dOut106, dOut107, dOut108 As Double
        Dim dOut109, dOut110, dOut111, dOut112, dOut113, dOut114, dOut115, dOut116, dOut117 As Double

        ' Many names loaded here from XKAMIAI are assigned again further down from the settings
        ' arrays and text boxes, and the last assignment is the one the search uses. For example,
        ' Z1, m1, PHIA1, dA2, dr_HON and h3 are taken from KEISAN11, dZANN2 and dZANN3 from
        ' SETTING11, dR4 from KANGEN11(32) and dP from TextBox28. Slots 125 and 128 to 147 keep
        ' their values from the caller.
        Z1 = XKAMIAI(0)
        m1 = XKAMIAI(1)
        PHIA1 = XKAMIAI(2)
        dF7m0 = XKAMIAI(3)
        h0 = XKAMIAI(4)
        dhE = XKAMIAI(5)
        dKamiai6 = XKAMIAI(6)
        dP = XKAMIAI(7)
        dA2 = XKAMIAI(8)
        dKeisan71 = XKAMIAI(11)
        dKeisan58 = XKAMIAI(12)
        dKeisan59 = XKAMIAI(13)
        dKeisan60 = XKAMIAI(14)
        dKeisan61 = XKAMIAI(15)
        dKeisan62 = XKAMIAI(16)
        dKeisan63 = XKAMIAI(17)
        dKeisan64 = XKAMIAI(18)
        dKeisan65 = XKAMIAI(21)
        dKeisan66 = XKAMIAI(22)
        dr_HON = XKAMIAI(23)
        r2 = XKAMIAI(24)
        h3 = XKAMIAI(25)
        dS = XKAMIAI(26)
        dG_ = XKAMIAI(28)
        dR4 = XKAMIAI(30)
        dYH = XKAMIAI(31)
        dhs4 = XKAMIAI(33)
        dKeisan77 = XKAMIAI(34)
        dKamiai36 = XKAMIAI(36)
        dKamiai38 = XKAMIAI(38)
        dKamiai39 = XKAMIAI(39)
        Af1 = XKAMIAI(44)
        dZANN3 = XKAMIAI(47)
        dZANN2 = XKAMIAI(49)
        dg_MIZOKYORI = XKAMIAI(85)
        dM3 = CInt(XKAMIAI(86))
        DHa20 = XKAMIAI(87)
        DSIGN0 = XKAMIAI(89)
        DPD0 = XKAMIAI(90)
        DPI0 = XKAMIAI(91)
        DXAGO1 = XKAMIAI(92)
        iSEN = XKAMIAI(93)
        FAI0 = XKAMIAI(94)
        DMIGYOU = XKAMIAI(95)
        DNY = XKAMIAI(96)
        GA20 = XKAMIAI(97)
        JIDOA2 = XKAMIAI(98)
        JIDOA2 = XKAMIAI(98)
        GF = XKAMIAI(99)
        dKENZAN1 = XKAMIAI(120)
        dKENZAN2 = XKAMIAI(121)
        dKENSAKI = XKAMIAI(122)
        dMAxKENZAN1 = XKAMIAI(123)
        dMAxKENZAN2 = XKAMIAI(124)
        dDELTA = XKAMIAI(125)
        dDhs24 = XKAMIAI(127)
        ' Only the sign of d147 is used in the search: it sets the direction of the corrective
        ' step in the zero-angle branch. On success d147 is also copied into d138, which goes back
        ' to slot 138.
        d147 = XKAMIAI(147)
        FAI1_ = XKAMIAI(128)
        dRA1 = XKAMIAI(129)
        ' BE, C2, KA and ID0 with their sa and mae companions are the state written by the
        ' previous successful call. The sa values are the predicted increments and the mae values
        ' are the previous centres and first differences.
        BE = XKAMIAI(130)
        C2 = XKAMIAI(131)
        KA = XKAMIAI(132)
        ID0 = XKAMIAI(133)
        BEsa = XKAMIAI(134)
        C2sa = XKAMIAI(135)
        KAsa = XKAMIAI(136)
        ID0sa = XKAMIAI(137)
        d138 = XKAMIAI(138)
        BEmae = XKAMIAI(139)
        C2mae = XKAMIAI(140)
        KAmae = XKAMIAI(141)
        ID0mae = XKAMIAI(142)
        BEsamae = XKAMIAI(143)
        C2samae = XKAMIAI(144)
        KAsamae = XKAMIAI(145)
        ID0samae = XKAMIAI(146)
        dPAI = 3.14159265358979

        ' The ReDim is replaced at once by the array returned on the next line. Which indexes are
        ' valid therefore depends on the array the provider returns, not on the size given here.
        ' The same holds for every ReDim followed by a provider call below.
        ReDim SHIYOU11(60)
        SHIYOU11 = ホーム.Instance.解析設定()  '解析設定
        iSEN = SHIYOU11(5)
        dGTH2EBTEM5 = SHIYOU11(30)
        dGTH3EBTEM = SHIYOU11(33)
        dhsEBTEM5 = SHIYOU11(39)
        dShiyou36 = SHIYOU11(36)
        dShiyou40 = SHIYOU11(40)
        dShiyou41 = SHIYOU11(41)
        dShiyou2 = SHIYOU11(2)
        dShiyou10 = SHIYOU11(10)
        dShiyou15 = SHIYOU11(15)
        dShiyou11 = SHIYOU11(11)
        dShiyou12 = SHIYOU11(12)
        dShiyou25 = SHIYOU11(25)

        ' CDbl converts the text with the current culture and throws InvalidCastException on text
        ' that is not numeric. Every text box read in this method must therefore hold a number
        ' before the method is called.
        dZ8 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        iTAKE = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        dTEERA = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        h1_ = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        ReDim SETTING11(60)
        SETTING11 = 設定歯車設定.Instance.歯車設定()  '歯車設定
        dA1 = SETTING11(1)
        dZANN1 = SETTING11(11)
        dZANN2 = SETTING11(12)
        dZANN3 = SETTING11(13)
        dZANN4 = SETTING11(14)
        ' dZANN4H is the mode tested by each Select Case below. Value 5 enables the least-squares
        ' increments in the zero-angle branch and the range check that can set dNG, and value 7
        ' also enables that range check.
        dZANN4H = dZANN4
        dZANN5 = SETTING11(21)
        dZANN6 = SETTING11(22)
        dZANN7 = SETTING11(23)
        dZANN8 = SETTING11(24)
        dPMIMY = SETTING11(25)
        dpmimvr = SETTING11(31)
        dhk = SETTING11(32)
        dTS = SETTING11(35)
        dTV = SETTING11(36)

        ReDim HYOJI11(60)
        HYOJI11 = 設定表示設定.Instance.表示設定()  '表示設定
        iSU93 = CInt(HYOJI11(48))
        ' dM3 was already set from XKAMIAI(86); this assignment from the display settings replaces
        ' it.
        dM3 = CInt(HYOJI11(1))
        dM4 = CInt(HYOJI11(2))
        dM5 = CInt(HYOJI11(3))
        tbr_ = HYOJI11(4)
        dYOUSO6 = CInt(HYOJI11(5))
        kizami_ = HYOJI11(6)
        dYOUSO7 = HYOJI11(7)
        dYOUSO8 = HYOJI11(8)
        dYOUSO9 = HYOJI11(9)
        dYOUSO10 = HYOJI11(10)
        g_NAIGEN = CInt(HYOJI11(11))
        dYOUSO12 = HYOJI11(12)
        S1KAGEN = HYOJI11(13)
        sig0 = HYOJI11(49)
        iD1 = CInt(HYOJI11(14))
        dg_MIZOKYORI = HYOJI11(15)
        dPD = HYOJI11(16)
        dPA = HYOJI11(17)
        dDC_ = HYOJI11(18)
        dDC = HYOJI11(19)
        dDC_HOSEI = HYOJI11(20)
        dPI = HYOJI11(21)
        dAb_HOSEI0 = HYOJI11(22)
        dAh_HOSEI10 = HYOJI11(50)
        dXAGO = HYOJI11(23)
        dF7m = HYOJI11(24)
        dse1 = HYOJI11(25)
        phic2 = HYOJI11(26)
        dAh_Hosei20 = HYOJI11(27)
        dAh_Hosei2 = HYOJI11(28)
        dAh_Hosei21 = HYOJI11(29)
        dAN_HOSEI0 = HYOJI11(30)
        dAN_HOSEI1 = HYOJI11(31)
        dAN_HOSEI2 = HYOJI11(32)
        dAN_HOSEI3 = HYOJI11(33)
        dAN_HOSEI4 = HYOJI11(34)
        dAN_HOSEI5 = HYOJI11(35)
        dBN_HOSEI0 = HYOJI11(36)
        dBN_HOSEI1 = HYOJI11(37)
        dBN_HOSEI2 = HYOJI11(38)
        dBN_HOSEI3 = HYOJI11(39)
        dBN_HOSEI4 = HYOJI11(40)
        dBN_HOSEI5 = HYOJI11(41)
        dCN_HOSEI0 = HYOJI11(42)
        dCN_HOSEI3 = HYOJI11(43)
        HOSEI51 = HYOJI11(44)
        HOSEI52 = HYOJI11(45)
        GETA = HYOJI11(46)
        KTH1 = HYOJI11(47)
        ' These copies fix the settings that the search reads. dDC_HOSEI2 sets how many
        ' subdivisions the refinement passes use, dAb_HOSEI and dAh_HOSEI1 feed the early-exit
        ' test, and dAh_HOSEI1 is also the final acceptance threshold on the best cosine.
        dPD_ = dPD
        dPA_ = dPA
        dDC_2 = dDC_
        dDC2 = dDC
        dDC_HOSEI2 = dDC_HOSEI
        ' dDhs24 loses its XKAMIAI(127) value here and takes HYOJI11(21). It is the upper bound of
        ' both the refinement loop and the inner i2 loop. A value of 3 allows up to three
        ' refinement passes, each running three i2 passes for every dL1 tested.
        dDhs24 = dPI
        dAb_HOSEI = dAb_HOSEI0
        dAh_HOSEI1 = dAh_HOSEI10

        ReDim KEISAN11(300)
        KEISAN11 = 設計諸元設計.Instance.諸元設計()  '計算
        Z1 = KEISAN11(11)
        m1 = KEISAN11(1)
        dG1 = KEISAN11(3)
        dGL1 = dG1
        Ge1 = KEISAN11(4)
        dGR1 = Ge1
        PHIA1 = KEISAN11(12)
        dA2 = KEISAN11(13)
        dAXIS = KEISAN11(14)
        T1 = KEISAN11(15)
        dD1 = KEISAN11(16)
        dr_HON = KEISAN11(17)
        r2 = KEISAN11(18)
        h3 = KEISAN11(19)
        dF7m0 = KEISAN11(20)
        h0 = KEISAN11(2)
        AL_HOS1 = KEISAN11(31)
        g_SHINKA0 = KEISAN11(32)
        AH_HOS0 = KEISAN11(33)
        AH_HOS1 = KEISAN11(34)
        g_SHINKA1 = KEISAN11(35)
        se1n = KEISAN11(36)
        CX12 = KEISAN11(37)
        ETA1 = KEISAN11(38)
        dKeisan41 = KEISAN11(41)
        h4 = KEISAN11(42)
        h5 = KEISAN11(43)
        h6 = KEISAN11(44)
        BUN = KEISAN11(45)
        FAI1 = KEISAN11(46)
        ETA2 = KEISAN11(39)
        dKeisan40 = KEISAN11(40)
        DP24 = KEISAN11(52)
        dKeisan53 = KEISAN11(53)
        dKeisan54 = KEISAN11(54)
        dKeisan55 = KEISAN11(55)
        dKeisan58 = KEISAN11(58)
        dKeisan59 = KEISAN11(59)
        dKeisan60 = KEISAN11(60)
        dKeisan61 = KEISAN11(61)
        dKeisan62 = KEISAN11(62)
        dKeisan63 = KEISAN11(63)
        dKeisan64 = KEISAN11(64)
        dKeisan65 = KEISAN11(65)
        dKeisan66 = KEISAN11(66)
        dKeisan67 = KEISAN11(67)
        dKeisan68 = KEISAN11(68)
        dKeisan69 = KEISAN11(69)
        dKeisan73 = KEISAN11(73)
        dKeisan71 = KEISAN11(71)
        dKeisan72 = KEISAN11(72)
        dKeisan56 = KEISAN11(56)
        dKeisan57 = KEISAN11(57)
        dKeisan77 = KEISAN11(77)
        dKeisan78 = KEISAN11(78)
        dKeisan79 = KEISAN11(79)
        dKeisan80 = KEISAN11(80)
        dKeisan81 = KEISAN11(81)
        dKeisan82 = KEISAN11(82)
        dKeisan83 = KEISAN11(83)
        dKeisan84 = KEISAN11(84)
        dKeisan85 = KEISAN11(85)
        dKeisan86 = KEISAN11(86)
        dKeisan87 = KEISAN11(87)
        dKeisan88 = KEISAN11(88)
        dKeisan89 = KEISAN11(89)
        dKeisan90 = KEISAN11(90)
        dKeisan91 = KEISAN11(91)
        dKeisan92 = KEISAN11(92)
        ' Several dKeisan names are loaded twice from different indexes, and the later index wins.
        ' For example, dKeisan85 ends as KEISAN11(101) and dKeisan145 ends as KEISAN11(145).
        dKeisan85 = KEISAN11(101)
        dKeisan78 = KEISAN11(102)
        dKeisan79 = KEISAN11(103)
        dKeisan80 = KEISAN11(104)
        dKeisan105 = KEISAN11(105)
        dKeisan106 = KEISAN11(106)
        dKeisan107 = KEISAN11(107)
        dKeisan108 = KEISAN11(108)
        dKeisan109 = KEISAN11(109)
        dKeisan110 = KEISAN11(110)
        AH_HOS0 = KEISAN11(111)
        AH_HOS1 = KEISAN11(112)
        dKeisan113 = KEISAN11(113)
        dKeisan115 = KEISAN11(115)
        dKeisan116 = KEISAN11(116)
        dKeisan117 = KEISAN11(117)
        dKeisan118 = KEISAN11(118)
        dKeisan119 = KEISAN11(119)
        dKeisan120 = KEISAN11(120)
        dKeisan121 = KEISAN11(121)
        dKeisan122 = KEISAN11(122)
        dKeisan123 = KEISAN11(123)
        dKeisan124 = KEISAN11(124)
        dKeisan125 = KEISAN11(125)
        dKeisan126 = KEISAN11(126)
        dKeisan127 = KEISAN11(127)
        dKeisan128 = KEISAN11(128)
        dKeisan129 = KEISAN11(129)
        dKeisan130 = KEISAN11(130)
        dKeisan131 = KEISAN11(131)
        dKeisan132 = KEISAN11(132)
        dKeisan145 = KEISAN11(123)
        dKeisan134 = KEISAN11(134)
        dKeisan135 = KEISAN11(135)
        dKeisan136 = KEISAN11(136)
        dKeisan137 = KEISAN11(137)
        dKeisan138 = KEISAN11(138)
        dKeisan139 = KEISAN11(139)
        dKeisan140 = KEISAN11(140)
        dKeisan141 = KEISAN11(141)
        dKeisan142 = KEISAN11(142)
        dKeisan143 = KEISAN11(143)
        dKeisan144 = KEISAN11(144)
        dKeisan145 = KEISAN11(145)
        dKeisan134 = KEISAN11(146)
        dKeisan135 = KEISAN11(147)
        dKeisan148 = KEISAN11(148)
        dKeisan149 = KEISAN11(149)
        dKeisan144 = KEISAN11(150)
        dKeisan131 = KEISAN11(151)
        dKeisan132 = KEISAN11(152)
        dKeisan140 = KEISAN11(153)
        dKeisan154 = KEISAN11(154)
        dKeisan155 = KEISAN11(155)
        dKeisan155 = KEISAN11(156)
        dKeisan140 = KEISAN11(157)
        dKeisan135 = KEISAN11(158)
        dKeisan135 = KEISAN11(159)
        dKeisan148 = KEISAN11(160)
        dKeisan140 = KEISAN11(161)
        dKeisan154 = KEISAN11(162)
        dKeisan204 = KEISAN11(204)
        dKeisan205 = KEISAN11(205)
        dKeisan206 = KEISAN11(206)
        dKeisan89 = KEISAN11(207)
        dKeisan82 = KEISAN11(208)
        dKeisan83 = KEISAN11(209)
        dKeisan84 = KEISAN11(210)
        dKeisan211 = KEISAN11(211)
        dKeisan212 = KEISAN11(212)
        dKeisan213 = KEISAN11(213)
        dKeisan214 = KEISAN11(214)
        dKeisan215 = KEISAN11(215)
        dKeisan216 = KEISAN11(216)
        g_SHINKA1 = KEISAN11(217)
        se1n = KEISAN11(218)
        dKeisan219 = KEISAN11(219)
        dKeisan220 = KEISAN11(220)
        dKeisan221 = KEISAN11(221)
        dKeisan222 = KEISAN11(222)
        dKeisan223 = KEISAN11(223)
        dKeisan224 = KEISAN11(224)
        dKeisan225 = KEISAN11(225)
        dKeisan226 = KEISAN11(226)
        dKeisan227 = KEISAN11(227)
        dKeisan228 = KEISAN11(228)
        dKeisan229 = KEISAN11(229)
        dKeisan230 = KEISAN11(230)
        dKeisan231 = KEISAN11(231)
        dKeisan232 = KEISAN11(232)
        dKeisan233 = KEISAN11(233)
        dKeisan234 = KEISAN11(234)
        dKeisan235 = KEISAN11(235)
        dKeisan236 = KEISAN11(236)
        dKeisan237 = KEISAN11(237)
        dKeisan238 = KEISAN11(238)
        dKeisan239 = KEISAN11(239)
        dKeisan240 = KEISAN11(240)
        dKeisan241 = KEISAN11(241)
        dKeisan242 = KEISAN11(242)
        dKeisan243 = KEISAN11(243)
        dKeisan244 = KEISAN11(244)
        dKeisan245 = KEISAN11(245)
        dKeisan246 = KEISAN11(246)
        dKeisan247 = KEISAN11(247)
        dKeisan248 = KEISAN11(248)
        dKeisan249 = KEISAN11(249)
        dKeisan250 = KEISAN11(250)
        dKeisan239 = KEISAN11(251)
        dKeisan240 = KEISAN11(252)
        dKeisan241 = KEISAN11(253)
        dKeisan254 = KEISAN11(254)
        dKeisan255 = KEISAN11(255)
        dKeisan250 = KEISAN11(256)
        dKeisan237 = KEISAN11(257)
        dKeisan238 = KEISAN11(258)
        dKeisan246 = KEISAN11(259)
        dKeisan260 = KEISAN11(260)
        dKeisan261 = KEISAN11(261)
        dKeisan261 = KEISAN11(262)
        dKeisan246 = KEISAN11(263)
        dKeisan241 = KEISAN11(264)
        dKeisan241 = KEISAN11(265)
        dKeisan254 = KEISAN11(266)
        dKeisan246 = KEISAN11(267)
        dKeisan260 = KEISAN11(268)
        ' The Select Case assigns the same expression for mode 5, so S1KAGENH has the same value
        ' in every mode.
        S1KAGENH = S1KAGEN + dZANN2 * sig0
        Select Case dZANN4H
            Case 5
                S1KAGENH = S1KAGEN + dZANN2 * sig0
        End Select

        ' KEISYA11 and KEISYA12 come from two different 設計各種 calls with the same layout. The
        ' E-suffixed names hold the second set.
        ReDim KEISYA11(45)
        KEISYA11 = 設計各種.Instance.歯面諸元()  '設計各種
        dXH = KEISYA11(1)
        dYH = KEISYA11(2)
        dR4 = KEISYA11(3)
        dhs4 = KEISYA11(4)
        dS = KEISYA11(5)
        dG_ = KEISYA11(6)
        iSEKEI = KEISYA11(7)
        dtheta = KEISYA11(8)

        ReDim KEISYA12(45)
        KEISYA12 = 設計各種.Instance.ToothSurfaceSpecificationB()  '設計各種
        dXHE = KEISYA12(1)
        dYHE = KEISYA12(2)
        dR4E = KEISYA12(3)
        dhs4E = KEISYA12(4)
        dS5 = KEISYA12(5)
        dG_E = KEISYA12(6)
        iSEKEIE = KEISYA12(7)
        dthetaE = KEISYA12(8)

        ' dDC1 and dDC1_ from this array are the two ends of the first-pass dL1 range. The other
        ' KANGEN11 values are copied unchanged into slots of both KAMIAI12C input arrays. dR4 is
        ' assigned here for the second time, after KEISYA11(3).
        ReDim KANGEN11(45)
        KANGEN11 = 設計各種.Instance.変数範囲()  '変数範囲
        Af1 = KANGEN11(2)
        dAf1_ = KANGEN11(3)
        BF1 = Af1
        dBf1_ = dAf1_
        dDC1 = KANGEN11(35)
        dDC1_ = KANGEN11(36)
        dh0A = KANGEN11(4)
        dh0_ = KANGEN11(5)
        dH4 = KANGEN11(10)
        dH4_ = KANGEN11(11)
        dE0 = KANGEN11(1)
        dh0 = KANGEN11(28)
        dh1 = KANGEN11(12)
        dh1_ = KANGEN11(13)
        dh2 = KANGEN11(14)
        dh2_ = KANGEN11(15)
        dh3 = KANGEN11(16)
        dh3_ = KANGEN11(17)
        dhE0 = KANGEN11(18)
        dhE0_ = KANGEN11(19)
        dG_2 = KANGEN11(29)
        dg_K = KANGEN11(30)
        d028 = KANGEN11(31)
        dR4 = KANGEN11(32)

        ReDim KANGEN12(45)
        ' Of this second range set, only dDC1B is used by the search: it is the dL2 value tried in
        ' the first i2 pass.
        KANGEN12 = 設計各種.Instance.CalculateVariableRange()  '変数範囲
        Af1B = KANGEN12(2)
        dAf1_B = KANGEN12(3)
        BF1B = Af1B
        dBf1_B = dAf1_B
        dDC1B = KANGEN12(35)
        dDC1_B = KANGEN12(36)
        dh0AB = KANGEN12(4)
        dh0_B = KANGEN12(5)
        dh4B = KANGEN12(10)
        dH4_B = KANGEN12(11)
        AcB = KANGEN12(1)
        d040 = KANGEN12(28)
        h1B = KANGEN12(12)
        dh1_B = KANGEN12(13)
        h2B = KANGEN12(14)
        dh2_B = KANGEN12(15)
        h3B = KANGEN12(16)
        dh3_B = KANGEN12(17)
        CB = KANGEN12(18)
        dC_B = KANGEN12(19)
        dG_2B = KANGEN12(29)
        dg_B = KANGEN12(30)
        d_ = KANGEN12(31)
        dRA = KANGEN12(32)

        ' TextBox28 is read again and multiplied by π/180 on the next statement. For example, 1.5
        ' becomes about 0.02618, which is the value the FAI4 formula and the near-zero tests use.
        dP = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text)

        '*******************2016/10/19追加************************
        dP = dP * dPAI / 180.0#
        MX0TEMP = CDbl(HomeDetailSettings2Form.Instance.TextBox38.Text)
        MY0TEMP = CDbl(HomeDetailSettings2Form.Instance.TextBox40.Text)
        MX1TEMP = CDbl(HomeDetailSettings2Form.Instance.TextBox34.Text)
        MY1TEMP = CDbl(HomeDetailSettings2Form.Instance.TextBox39.Text)
        ' Each of the four offsets is scaled by dZANN2, so 0.5 with dZANN2 = 2 gives 1. The TEMP
        ' variables are reused as loop bounds inside the search, which is why the scaled values
        ' are kept in MX0 to MY1.
        MX0TEMP = dZANN2 * MX0TEMP
        MY0TEMP = dZANN2 * MY0TEMP
        MX1TEMP = dZANN2 * MX1TEMP
        MY1TEMP = dZANN2 * MY1TEMP
        MX0 = MX0TEMP
        MY0 = MY0TEMP
        MX1 = MX1TEMP
        MY1 = MY1TEMP
        '*******************2016/10/19追加************************

        Ms = CDbl(HomeDetailSettings2Form.Instance.TextBox20.Text)

        ' FAI4 combines the angle with the carried offset dRA1, which the previous call derived as
        ' FAI4 − (−dP/PHIA1). For example, dP = 0.02, PHIA1 = 0.5 and dRA1 = 0.01 give −0.04 +
        ' 0.01 = −0.03. When |dP| is below a hundredth of dDELTA (0.0002 for dDELTA = 0.02), the
        ' offset is dropped.
        FAI4 = -dP / PHIA1 + dRA1
        If (Math.Abs(dP) < dDELTA / 100.0#) Then
            FAI4 = -dP / PHIA1
        End If
        ' The predicted increments saved by the previous successful call move the starting centres
        ' forward. Near the zero angle the centres are cleared to 0 instead.
        BE += BEsa
        C2 += C2sa
        KA += KAsa
        ID0 += ID0sa
        If (Math.Abs(dP) < dDELTA / 100.0#) Then
            BE = 0
            C2 = 0
            KA = 0
            ID0 = 0
        End If

        ' dh33 is read from 設定表示設定, not HomeDetailSettings2Form, and times 20 it gives the number
        ' of steps in the first-pass dL1 range.
        dh33 = CDbl(設定表示設定.Instance.TextBox44.Text)
        ' The loop bound is saved here and restored after the search.
        dDhs24_ = dDhs24
        dStart1 = 1
        deta0 = 1
        XBEST1 = Z1
        YBEST1 = Z1
        ZBEST1 = Z1
        ' dCOSMAX1 starts at 0 and is not reset between refinement passes. A later pass can
        ' therefore only replace the best candidate with one whose cosine beats every earlier
        ' pass.
        dCOSMAX1 = 0

        ' Each pass rescans dL1 over a range centred on the best value so far. Pass 1 covers
        ' dDC1..dDC1_, and each later pass covers ±1 previous step around KA. The loop ends after
        ' dDhs24 passes or earlier at the exit test.
        For i1 = dStart1 To dDhs24 Step deta0
            UH3 = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text)
            LH3 = UH3 - CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)
            UH4 = UH3 + CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text)
            UH4 = -UH4 / PHIA1
            UH5 = UH3 + 360.0# / dG1
            UH6 = UH3 + CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text) + 360.0# / dG1
            UH6 = -UH6 / PHIA1
            ' First pass: for example, dDC1 = 0, dDC1_ = 10 and dh33 = 0.5 give dGP1 = 10, so the
            ' step is 1 and dL1 visits 0, 1, …, 10.
            If (i1 = 1) Then
                MX0TEMP = dDC1
                MY0TEMP = dDC1_
                dGP1 = dh33 * 20.0#
            End If
            ' Refinement pass: the range is the best dL1 ± the previous step. Continuing the
            ' example, a best of 4 gives 3..5, and with dDC_HOSEI2 = 1 there are 20 subdivisions
            ' of 0.1 each.
            If (i1 <> 1) Then
                MX0TEMP = dL1center - 1 * ML1mae
                MY0TEMP = dL1center + 1 * ML1mae
                dGP1 = dDC_HOSEI2 * 20.0#
            End If
            ' ML1 must be finite and nonzero, or the For loop cannot advance. The range ends must
            ' therefore differ and dGP1 must not be zero. A negative ML1, from dDC1_ < dDC1, makes
            ' the loop run downward.
            ML1 = (MY0TEMP - MX0TEMP) / dGP1

            For dL1 = MX0TEMP To MY0TEMP Step ML1
                dStart2 = 1
                dEnd2 = dDhs24
                deta1 = 1

                ' XBEST2, YBEST2, ZBEST2 and dCOSMAX2 are reset at the start of each i2 pass, but
                ' the other *best2 fields are not. If a pass accepts nothing, they keep the values
                ' last accepted, possibly for an earlier dL1, and the promotion test after the
                ' loop compares those.
                For i2 = dStart2 To dEnd2 Step deta1
                    XBEST2 = Z1
                    YBEST2 = Z1
                    ZBEST2 = Z1
                    dCOSMAX2 = 0
                    If (i2 = 1) Then
                        MX1TEMP = dDC1B
                        MY1TEMP = dDC1_B
                        dGP2 = dh33 * 20.0#
                    End If
                    If (i2 <> 1) Then
                        MX1TEMP = dL2center - 1 * ML2mae
                        MY1TEMP = dL2center + 1 * ML2mae
                        dGP2 = dDC_HOSEI2 * 20.0#
                    End If
                    ' The step computed here is overridden: MY1TEMP is set equal to MX1TEMP and
                    ' ML2 to 1, so the dL2 loop runs exactly once. The value tried is dDC1B in the
                    ' first pass and dL2best2 − 1 after that. For example, 4, 3, 2 results while
                    ' each candidate is accepted; a rejected candidate leaves dL2best2 unchanged,
                    ' so the same value is tried again.
                    ML2 = (MY1TEMP - MX1TEMP) / dGP2
                    MY1TEMP = MX1TEMP
                    ML2 = 1

                    For dL2 = MX1TEMP To MY1TEMP Step ML2
                        ' dAf1_ keeps the value computed here. Af1 and dP are then set to 0, and
                        ' these zeros are what both calls receive in slots 5 and 7.
                        Af1 = BE + dKEISU1 * (dL1 - KA)
                        dAf1_ = C2 + dKEISU2 * (dL2 - ID0)
                        dP = LH3 * dPAI / 180.0#
                        Af1 = 0
                        dP = 0

                        ' A fresh 151-element array (indexes 0 to 150) is built for each
                        ' candidate. Both arrays get identical inputs, so the only thing that
                        ' differs between the two KAMIAI12C calls is which radio button is forced
                        ' on.
                        ReDim XKAMIAI1(150)
                        XKAMIAI1(5) = Af1
                        XKAMIAI1(6) = dL1
                        XKAMIAI1(7) = dP
                        XKAMIAI1(20) = BF1
                        XKAMIAI1(21) = dBf1_
                        XKAMIAI1(61) = dDC1
                        XKAMIAI1(62) = dDC1_
                        XKAMIAI1(22) = dh0A
                        XKAMIAI1(23) = dh0_
                        XKAMIAI1(30) = dH4
                        XKAMIAI1(31) = dH4_
                        XKAMIAI1(32) = dE0
                        XKAMIAI1(33) = dh0
                        XKAMIAI1(34) = dh1
                        XKAMIAI1(35) = dh1_
                        XKAMIAI1(36) = dh2
                        XKAMIAI1(37) = dh2_
                        XKAMIAI1(38) = dh3
                        XKAMIAI1(39) = dh3_
                        XKAMIAI1(40) = dhE0
                        XKAMIAI1(41) = dhE0_
                        XKAMIAI1(42) = dG_2
                        XKAMIAI1(43) = dg_K
                        XKAMIAI1(8) = d028
                        XKAMIAI1(9) = dR4

                        ' The three radio states are saved as −1 or 0 before one button is forced
                        ' on. Checking one radio button can clear the others in its group, so all
                        ' three are put back after the call and the user's selection is unchanged.
                        If HomeDetailSettings2Form.Instance.RadioButton26.Checked Then
                            dRB26 = -1
                        Else
                            dRB26 = 0
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                            dRB23 = -1
                        Else
                            dRB23 = 0
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton38.Checked Then
                            dRB38 = -1
                        Else
                            dRB38 = 0
                        End If
                        HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
                        ' The results are read back from XKAMIAI1 after the call. The call must
                        ' therefore fill slots 41-53, 78-84 and 120-128 of the array it is given
                        ' in place.
                        KAMIAI12C(XKAMIAI1)
                        If dRB26 = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton26.Checked = False
                        End If
                        If dRB23 = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton23.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton23.Checked = False
                        End If
                        If dRB38 = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton38.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton38.Checked = False
                        End If

                        ' From the first call only P1 (slots 51-53), N1 (78-80) and T1 (82-84)
                        ' survive. The V, U, W, A, B and dK128 values read here are overwritten by
                        ' the second call before they are scored or stored.
                        XP1 = XKAMIAI1(51)
                        YP1 = XKAMIAI1(52)
                        ZP1 = XKAMIAI1(53)
                        XN1 = XKAMIAI1(78)
                        YN1 = XKAMIAI1(79)
                        ZN1 = XKAMIAI1(80)
                        XT1 = XKAMIAI1(82)
                        YT1 = XKAMIAI1(83)
                        ZT1 = XKAMIAI1(84)
                        dVX = XKAMIAI1(125)
                        dVY = XKAMIAI1(126)
                        dVZ = XKAMIAI1(127)
                        dUX = XKAMIAI1(41)
                        dUY = XKAMIAI1(42)
                        dUZ = XKAMIAI1(43)
                        dWX = XKAMIAI1(120)
                        dWY = XKAMIAI1(121)
                        dWZ = XKAMIAI1(122)
                        dAX = XKAMIAI1(44)
                        dAY = XKAMIAI1(45)
                        dAZ = XKAMIAI1(46)
                        dBX = XKAMIAI1(47)
                        dBY = XKAMIAI1(48)
                        dBZ = XKAMIAI1(49)
                        dK128 = XKAMIAI1(128)

                        ReDim XKAMIAI2(150)
                        XKAMIAI2(5) = Af1
                        XKAMIAI2(6) = dL1
                        XKAMIAI2(7) = dP
                        XKAMIAI2(20) = BF1
                        XKAMIAI2(21) = dBf1_
                        XKAMIAI2(61) = dDC1
                        XKAMIAI2(62) = dDC1_
                        XKAMIAI2(22) = dh0A
                        XKAMIAI2(23) = dh0_
                        XKAMIAI2(30) = dH4
                        XKAMIAI2(31) = dH4_
                        XKAMIAI2(32) = dE0
                        XKAMIAI2(33) = dh0
                        XKAMIAI2(34) = dh1
                        XKAMIAI2(35) = dh1_
                        XKAMIAI2(36) = dh2
                        XKAMIAI2(37) = dh2_
                        XKAMIAI2(38) = dh3
                        XKAMIAI2(39) = dh3_
                        XKAMIAI2(40) = dhE0
                        XKAMIAI2(41) = dhE0_
                        XKAMIAI2(42) = dG_2
                        XKAMIAI2(43) = dg_K
                        XKAMIAI2(8) = d028
                        XKAMIAI2(9) = dR4

                        If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                            dRB23 = -1
                        Else
                            dRB23 = 0
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton26.Checked Then
                            dRB26 = -1
                        Else
                            dRB26 = 0
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton38.Checked Then
                            dRB38 = -1
                        Else
                            dRB38 = 0
                        End If
                        ' The second evaluation forces RadioButton23 on, and its states were saved
                        ' in a different order before the call.
                        HomeDetailSettings2Form.Instance.RadioButton23.Checked = True
                        KAMIAI12C(XKAMIAI2)
                        If dRB26 = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton26.Checked = False
                        End If
                        If dRB23 = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton23.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton23.Checked = False
                        End If
                        If dRB38 = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton38.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton38.Checked = False
                        End If

                        ' The second call gives P2 from slots 131-133. A stored best record
                        ' therefore mixes P1, N1 and T1 from the first call with the V, U, W, A, B
                        ' and dK128 vectors from the second.
                        XP2 = XKAMIAI2(131)
                        YP2 = XKAMIAI2(132)
                        ZP2 = XKAMIAI2(133)
                        dVX = XKAMIAI2(125)
                        dVY = XKAMIAI2(126)
                        dVZ = XKAMIAI2(127)
                        dUX = XKAMIAI2(41)
                        dUY = XKAMIAI2(42)
                        dUZ = XKAMIAI2(43)
                        dWX = XKAMIAI2(120)
                        dWY = XKAMIAI2(121)
                        dWZ = XKAMIAI2(122)
                        dAX = XKAMIAI2(44)
                        dAY = XKAMIAI2(45)
                        dAZ = XKAMIAI2(46)
                        dBX = XKAMIAI2(47)
                        dBY = XKAMIAI2(48)
                        dBZ = XKAMIAI2(49)
                        dK128 = XKAMIAI2(128)

                        ' dCOSA is the absolute cosine of the angle between the XY part of T1 and
                        ' the XY chord P1−P2, and 1 means they are parallel. For example, T1 =
                        ' (1,0) and chord (3,4) give 3/(1·5) = 0.6. A zero-length tangent or chord
                        ' yields NaN, which fails the comparison below, so that candidate is
                        ' rejected.
                        dCOSA = Math.Abs((XT1 * (XP1 - XP2) + YT1 * (YP1 - YP2)) / (Math.Sqrt(XT1 ^ 2 + YT1 ^ 2) * Math.Sqrt((XP1 - XP2) ^ 2 + (YP1 - YP2) ^ 2)))
                        ' The chord angle is measured from the Y axis as atan(dx/dy), in the range
                        ' −π/2..π/2. When dy = 0 and dx ≠ 0, dividing gives ±Infinity and Atan
                        ' returns ±π/2. dKAKU is in radians here and is converted to degrees at
                        ' the end.
                        dATN = Math.Atan((XP1 - XP2) / (YP1 - YP2))
                        dKAKU = ZP2 - dATN

                        ' dCOSMAX2 is reset to 0 for each i2 pass, and each pass tests one
                        ' candidate. Any candidate with a positive cosine, XP2 left of XP1 and XP2
                        ' nonzero is therefore accepted, so *best2 holds the latest accepted
                        ' candidate. The real maximum is kept at the dL1 level below. VB's And
                        ' evaluates all three terms.
                        If dCOSMAX2 < dCOSA And XP2 < XP1 And Not (XP2 = 0) Then
                            XKOHO2 = XKOHO
                            YKOHO2 = YKOHO
                            ZKOHO2 = ZKOHO
                            dKOHO2 = dKOHO
                            dCOSBEST2 = dCOSA
                            XBEST2 = XKOHO
                            YBEST2 = YKOHO
                            ZBEST2 = ZKOHO
                            dCOSMAX2 = dCOSA
                            dPbest2 = dP
                            FAI4best2 = FAI4
                            Af1best2 = Af1
                            dAf1_best2 = dAf1_
                            dL1best2 = dL1
                            dL2best2 = dL2
                            XP1best2 = XP1
                            XP2best2 = XP2
                            YP1best2 = YP1
                            ZP1best2 = ZP1
                            XN1best2 = XN1
                            YN1best2 = YN1
                            ZN1best2 = ZN1
                            XT1best2 = XT1
                            YT1best2 = YT1
                            ZT1best2 = ZT1
                            dKAKUbest2 = dKAKU
                            dVXbest2 = dVX
                            dVYbest2 = dVY
                            dVZbest2 = dVZ
                            dUXbest2 = dUX
                            dUYbest2 = dUY
                            dUZbest2 = dUZ
                            dWXbest2 = dWX
                            dWYbest2 = dWY
                            dWZbest2 = dWZ
                            dAXbest2 = dAX
                            dAYbest2 = dAY
                            dAZbest2 = dAZ
                            dBXbest2 = dBX
                            dBYbest2 = dBY
                            dBZbest2 = dBZ
                            dK128best2 = dK128
                            XQ1best2 = XQ1
                            YQ1best2 = YQ1
                            ZQ1best2 = ZQ1
                            XQ2best2 = XQ2
                            YQ2best2 = YQ2
                            ZQ2best2 = ZQ2
                            XQ3best2 = XQ3
                            YQ3best2 = YQ3
                            ZQ3best2 = ZQ3
                            dGQ1best2 = dGQ1
                            dGQ2best2 = dGQ2
                            dGQ3best2 = dGQ3
                        End If
                    Next dL2
                    ' The next i2 pass starts one unit below the dL2 last accepted, because ML2mae
                    ' is always 1 here.
                    dL2center = dL2best2
                    ML2mae = ML2
                Next i2

                ' The candidate is promoted into the running best if its cosine beats every
                ' earlier one in all passes. Promotion moves the centres: BE gets Af1, C2 gets
                ' dAf1_, KA gets dL1 and ID0 gets dL2. FAI1_ takes the FAI4 in force, which the
                ' search never changes.
                If dCOSMAX1 < dCOSBEST2 And XP2best2 < XP1best2 And Not (XP2best2 = 0) Then
                    XKOHO1 = XKOHO2
                    YKOHO1 = YKOHO2
                    ZKOHO1 = ZKOHO2
                    dKOHO1 = dKOHO2
                    dCOSBEST1 = dCOSBEST2
                    XBEST1 = XKOHO2
                    YBEST1 = YKOHO2
                    ZBEST1 = ZKOHO2
                    dCOSMAX1 = dCOSBEST2
                    dPbest1 = dPbest2
                    FAI1_ = FAI4best2
                    BE = Af1best2
                    C2 = dAf1_best2
                    KA = dL1best2
                    ID0 = dL2best2
                    XP1best1 = XP1best2
                    YP1best1 = YP1best2
                    ZP1best1 = ZP1best2
                    XN1best1 = XN1best2
                    YN1best1 = YN1best2
                    ZN1best1 = ZN1best2
                    XT1best1 = XT1best2
                    YT1best1 = YT1best2
                    ZT1best1 = ZT1best2
                    dKAKUbest1 = dKAKUbest2
                    dVXbest1 = dVXbest2
                    dVYbest1 = dVYbest2
                    dVZbest1 = dVZbest2
                    dUXbest1 = dUXbest2
                    dUYbest1 = dUYbest2
                    dUZbest1 = dUZbest2
                    dWXbest1 = dWXbest2
                    dWYbest1 = dWYbest2
                    dWZbest1 = dWZbest2
                    dAXbest1 = dAXbest2
                    dAYbest1 = dAYbest2
                    dAZbest1 = dAZbest2
                    dBXbest1 = dBXbest2
                    dBYbest1 = dBYbest2
                    dBZbest1 = dBZbest2
                    dK128best1 = dK128best2
                    dUSQ = dUXbest1 ^ 2 + dUYbest1 ^ 2 + dUZbest1 ^ 2
                    dWSQ = dWXbest1 ^ 2 + dWYbest1 ^ 2 + dWZbest1 ^ 2
                    dASQ = dAXbest1 ^ 2 + dAYbest1 ^ 2 + dAZbest1 ^ 2
                    dBSQ = dBXbest1 ^ 2 + dBYbest1 ^ 2 + dBZbest1 ^ 2
                    XQ1best1 = XQ1best2
                    YQ1best1 = YQ1best2
                    ZQ1best1 = ZQ1best2
                    dGQ1best1 = dGQ1best2
                    dGQ2best1 = dGQ2best2
                    dGQ3best1 = dGQ3best2
                    XQ2best1 = XQ2best2
                    YQ2best1 = YQ2best2
                    ZQ2best1 = ZQ2best2
                    XQ3best1 = XQ3best2
                    YQ3best1 = YQ3best2
                    ZQ3best1 = ZQ3best2
                End If
            Next dL1

            ' The best values become the centres of the next pass. The previous step ML1mae lets
            ' the next range span exactly one old step on each side of KA. dGP1 and dGP2 are set
            ' here but recomputed at the top of the next pass.
            BEcenter = BE
            C2center = C2
            dL1center = KA
            ID0center = ID0
            dWID1mae = dWID1
            dWID2mae = dWID2
            ML1mae = ML1
            ML2mae = ML2
            dGPA = 10
            dGPB = 10
            dGP1 = 10
            dGP2 = 10
            ' The search stops early when the best cosine beats 1 − 0.1·(1 − dAh_HOSEI1) and
            ' XKOHO1 is below 0.1·dAb_HOSEI. For example, dAh_HOSEI1 = 0.99 gives a cosine
            ' threshold of 0.999.
            dHANTEI1 = 0.1 * dAb_HOSEI
            dHANTEI2 = 1 - 0.1 * (1 - dAh_HOSEI1)
            If dHANTEI1 > XKOHO1 And dHANTEI2 < dCOSBEST1 Then
                Exit For
            End If
        Next i1

        ' FAI4 takes the value of the best candidate, and the saved loop bound is put back.
        FAI4 = FAI1_
        dDhs24 = dDhs24_
        ' dRA1 is stored so that the next call's −dP/PHIA1 + dRA1 reproduces this FAI4. The dP
        ' used here is the value left by the search loop, which is zero once any candidate has
        ' been evaluated, not the converted text-box angle.
        FAI4_0 = -dP / PHIA1
        dRA1 = FAI4 - FAI4_0
        If (Math.Abs(dP) < dDELTA / 100.0#) Then
            dRA1 = 0
        End If
        ' sa1 is the change from the previous call's centre and sa2 is the change in that change.
        ' Their sum extrapolates the next increment. For example, BEmae = 1.0, BE = 1.2 and
        ' BEsamae = 0.1 give 0.2 + 0.1 = 0.3, so the next call starts BE at 1.5.
        BEsa1 = BE - BEmae
        C2sa1 = C2 - C2mae
        KAsa1 = KA - KAmae
        ID0sa1 = ID0 - ID0mae
        BEsa2 = BEsa1 - BEsamae
        C2sa2 = C2sa1 - C2samae
        KAsa2 = KAsa1 - KAsamae
        ID0sa2 = ID0sa1 - ID0samae
        BEsa = BEsa1 + BEsa2
        C2sa = C2sa1 + C2sa2
        KAsa = KAsa1 + KAsa2
        ID0sa = ID0sa1 + ID0sa2

        ' Near the zero angle, the increments come from a corrective step of size dDELTA instead,
        ' signed by d147. For example, d147 < 0 gives dSTEP = −dDELTA and dSTEPFAI = dDELTA/PHIA1.
        If (Math.Abs(dP) < dDELTA / 100.0#) Then
            If d147 < 0 Then
                dSTEP = -dDELTA
            Else
                dSTEP = dDELTA
            End If
            dSTEPFAI = -dSTEP / PHIA1
            ' The arc length for the first body is its XY radius at P1 times the step, applied
            ' along U. For example, r = 50 and step 0.001 give a displacement of 0.05.
            dRP = Math.Sqrt(XP1best1 ^ 2 + YP1best1 ^ 2)
            dDL = dRP * dSTEP
            dDX1 = dDL * dUXbest1
            dDY1 = dDL * dUYbest1
            dDZ1 = dDL * dUZbest1
            ' Q1 is shifted by Z1 in X, and its Y and Z are combined by Cos and Sin of m1. The
            ' radius of the result, times the scaled angle dSTEPFAI, gives the arc length moved
            ' along W.
            dXQ = -XQ1best1 + Z1
            dYQ = -YQ1best1 * Math.Cos(m1) + ZQ1best1 * Math.Sin(m1)
            dRQ = Math.Sqrt(dXQ ^ 2 + dYQ ^ 2)
            dDL2 = -dRQ * dSTEPFAI
            dDX2 = dDL2 * dWXbest1
            dDY2 = dDL2 * dWYbest1
            dDZ2 = dDL2 * dWZbest1
            ' Subtracting each displacement from the projection of the first displacement onto V,
            ' and dividing by the length, gives unit directions E1 and E2. A zero length yields
            ' NaN in every value derived from that direction.
            dNAISEKI = dDX1 * dVXbest1 + dDY1 * dVYbest1 + dDZ1 * dVZbest1
            dPX = dNAISEKI * dVXbest1
            dPY = dNAISEKI * dVYbest1
            dPZ = dNAISEKI * dVZbest1
            dEX1 = dPX - dDX1
            dEY1 = dPY - dDY1
            dEZ1 = dPZ - dDZ1
            dLEN1 = Math.Sqrt(dEX1 ^ 2 + dEY1 ^ 2 + dEZ1 ^ 2)
            dNX1 = dEX1 / dLEN1
            dNY1 = dEY1 / dLEN1
            dNZ1 = dEZ1 / dLEN1
            dEX2 = dPX - dDX2
            dEY2 = dPY - dDY2
            dEZ2 = dPZ - dDZ2
            dLEN2 = Math.Sqrt(dEX2 ^ 2 + dEY2 ^ 2 + dEZ2 ^ 2)
            dNX2 = dEX2 / dLEN2
            dNY2 = dEY2 / dLEN2
            dNZ2 = dEZ2 / dLEN2
            ' These are the normal equations, solved by Cramer's rule, for the least-squares split
            ' of E1 into T1 and N1 components. For example, T1 = (1,0,0), N1 = (0,1,0) and E1 =
            ' (3,4,0) give dSOL1 = 3 and dSOL2 = 4. The denominator is zero when T1 and N1 are
            ' parallel.
            dA11 = dNX1 * XT1best1 + dNY1 * YT1best1 + dNZ1 * ZT1best1
            dA22 = XN1best1 * XN1best1 + YN1best1 * YN1best1 + ZN1best1 * ZN1best1
            dA12 = dNX1 * XN1best1 + dNY1 * YN1best1 + dNZ1 * ZN1best1
            dB12 = XN1best1 * XT1best1 + YN1best1 * YT1best1 + ZN1best1 * ZT1best1
            dB11 = XT1best1 * XT1best1 + YT1best1 * YT1best1 + ZT1best1 * ZT1best1
            dB21 = dB12
            dSOL1 = (dLEN1 * dA11 * dA22 - dLEN1 * dA12 * dB12) / (dB11 * dA22 - dB21 * dB12)
            dSOL2 = (dLEN1 * dA12 - dSOL1 * dB21) / dA22
            ' The same least-squares split is applied to E2, along Q3 and Q2: dSOL3 is the Q3
            ' component and dSOL4 the Q2 component.
            dC11 = dNX2 * XQ3best1 + dNY2 * YQ3best1 + dNZ2 * ZQ3best1
            dC22 = XQ2best1 * XQ2best1 + YQ2best1 * YQ2best1 + ZQ2best1 * ZQ2best1
            dC12 = dNX2 * XQ2best1 + dNY2 * YQ2best1 + dNZ2 * ZQ2best1
            dD12 = XQ2best1 * XQ3best1 + YQ2best1 * YQ3best1 + ZQ2best1 * ZQ3best1
            dD11 = XQ3best1 * XQ3best1 + YQ3best1 * YQ3best1 + ZQ3best1 * ZQ3best1
            dD21 = dD12
            dSOL3 = (dLEN2 * dC11 * dC22 - dLEN2 * dC12 * dD12) / (dD11 * dC22 - dD21 * dD12)
            dSOL4 = (dLEN2 * dC12 - dSOL3 * dD21) / dC22
            BEsa = 0
            KAsa = 0
            C2sa = 0
            ID0sa = 0
            ' Only mode 5 uses the solutions, with the N1 part for BE, the T1 part for KA, the Q2
            ' part for C2 and the Q3 part for ID0. The other listed modes leave the increments at
            ' 0.
            Select Case dZANN4H
                Case 5
                    BEsa = dSOL2
                    KAsa = dSOL1
                    C2sa = dSOL4
                    ID0sa = dSOL3
                Case 7, 8, 9, 11
                Case 10
            End Select
        End If

        ' When dP equals +dDELTA or −dDELTA within a hundredth of dDELTA, the increment is the
        ' first difference alone, with no second-difference term.
        If (Math.Abs(dP - dDELTA) < dDELTA / 100.0#) Then
            BEsa = BEsa1
            KAsa = KAsa1
            C2sa = C2sa1
            ID0sa = ID0sa1
        End If
        If (Math.Abs(dP + dDELTA) < dDELTA / 100.0#) Then
            BEsa = BEsa1
            KAsa = KAsa1
            C2sa = C2sa1
            ID0sa = ID0sa1
        End If
        ' The current centres and first differences become the previous values used by the next
        ' call's differencing.
        BEmae = BE
        C2mae = C2
        KAmae = KA
        ID0mae = ID0
        BEsamae = BEsa1
        C2samae = C2sa1
        KAsamae = KAsa1
        ID0samae = ID0sa1
        If (Math.Abs(dP) < dDELTA / 100.0#) Then
            BEsaS = BEsa0
            KAsaS = KAsa
            C2saS = C2sa0
            ID0saS = ID0sa
        End If

        ' If the best cosine is below dAh_HOSEI1, the search result is not adopted and the NG
        ' branch below reports it. Otherwise the best candidate's values are adopted.
        If dAh_HOSEI1 > dCOSBEST1 Then
        Else
            dP = dPbest1
            Af1 = BE
            dAf1_ = C2
            dL1 = KA
            dL2 = ID0
            ID0last = ID0
            d138 = d147
            ' In modes 5 and 7, dNG is set to 1 when dL1 − dP falls outside KA ± dHANI. It goes
            ' back to the caller in slot 126.
            Select Case dZANN4H
                Case 5, 7
                    MX0TEMP = KA - dHANI
                    MY0TEMP = KA + dHANI
                    If dL1 - dP < MX0TEMP Or MY0TEMP < dL1 - dP Then
                        dNG = 1
                    End If
            End Select
        End If

        ' dRA is dr_HON + dF7m0 + (dHAGA + dXS)·dF7m0, and dKEISU is the gap between dRA and the
        ' radius of the best P1, measured in units of dF7m0. For example, 40, 2, 1 and 0.2 give
        ' dRA = 44.4, and a contact radius of 43.4 gives dKEISU = 0.5. A zero dF7m0 gives an
        ' infinite or NaN result.
        dF7m0 = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        dHAGA = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
        dXS = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
        dRA = dr_HON + dF7m0 + (dHAGA + dXS) * dF7m0
        XP1 = XP1best1
        YP1 = YP1best1
        ZP1 = ZP1best1
        dRC = Math.Sqrt(XP1 ^ 2 + YP1 ^ 2)
        dKEISU = (dRA - dRC) / dF7m0
        dKAKU = dKAKUbest1
        dKAKU = dKAKU * 180 / dPAI

        ' Each value is rounded to two decimals. It is scaled by 100, Int floors it (so negatives
        ' go down), and 1 is added when the remaining fraction exceeds 0.5. For example, 1.2351 →
        ' 123.51 → 124 → 1.24 and −1.236 → −124 → −1.24. A fraction of exactly 0.5 rounds down.
        dKETA = 100
        dWORK = dKEISU
        dWORK *= dKETA
        dWORKINT = Int(dWORK)
        If dWORK - dWORKINT > 0.5 Then
            dWORKINT += 1
        End If
        dWORK = dWORKINT / dKETA
        dKEISU = dWORK

        dWORK = dRC
        dWORK *= dKETA
        dWORKINT = Int(dWORK)
        If dWORK - dWORKINT > 0.5 Then
            dWORKINT += 1
        End If
        dWORK = dWORKINT / dKETA
        dRC = dWORK

        dWORK = dKAKU
        dWORK *= dKETA
        dWORKINT = Int(dWORK)
        If dWORK - dWORKINT > 0.5 Then
            dWORKINT += 1
        End If
        dWORK = dWORKINT / dKETA
        dKAKU = dWORK

        ' The three rounded results are written into the detail form for the user.
        HomeDetailSettings2Form.Instance.TextBox44.Text = CStr(dKEISU)
        HomeDetailSettings2Form.Instance.TextBox98.Text = CStr(dRC)
        HomeDetailSettings2Form.Instance.TextBox20.Text = CStr(dKAKU)
        ' With RadioButton34 checked, TextBox20 gets back the angle text read into Ms before the
        ' search, instead of the computed angle.
        If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then
            HomeDetailSettings2Form.Instance.TextBox20.Text = CStr(Ms)
        End If
        ' TextBox93 works as a flag: 0 means accepted and 1 means NG. It is reset to 0 here and
        ' set to 1 by either NG branch.
        HomeDetailSettings2Form.Instance.TextBox93.Text = CStr(0)

        ' First NG case: the best cosine is below dAh_HOSEI1. The caution text asks the user to
        ' enlarge the straight-line position coefficient of tooth profile 1, without passing the
        ' arc position coefficient, or to reduce its arc radius coefficient. In both NG branches
        ' nothing is written to XKAMIAI, so the next call starts from the old carried state.
        If dAh_HOSEI1 > dCOSBEST1 Then
            HomeDetailSettings2Form.Instance.Show()
            My.Forms.各種コーション表示.Show()
            My.Forms.各種コーション表示.Label1.Text = "ＮＧです．歯形１の直線位置係数を，円弧の位置係数を超えない範囲で大きくして再度試してください．または，歯形１の円弧半径係数を小さくして再度試してください．"
            HomeDetailSettings2Form.Instance.TextBox93.Text = CStr(1)
        Else
            HomeDetailSettings2Form.Instance.TextBox93.Text = CStr(0)
            ' Second NG case: dKEISU must lie strictly between 0 and the TextBox24 value. For
            ' example, a limit of 1.25 with dKEISU = 1.25 is rejected.
            If dKEISU <= 0 Or CDbl(HomeDetailSettings2Form.Instance.TextBox24.Text) <= dKEISU Then
                HomeDetailSettings2Form.Instance.Show()
                My.Forms.各種コーション表示.Show()
                My.Forms.各種コーション表示.Label1.Text = "ＮＧです．歯形１の直線位置係数を，円弧の位置係数を超えない範囲で大きくして再度試してください．または，歯形１の円弧半径係数を小さくして再度試してください．"
                HomeDetailSettings2Form.Instance.TextBox93.Text = CStr(1)
            Else
                ' Success: the results are written in place for the caller. Slot 54 gets the
                ' adopted dP, slot 126 gets dNG, and slots 127-146 get the centres, their previous
                ' values and their increments, which the next call loads as its starting state.
                XKAMIAI(51) = dOut51
                XKAMIAI(52) = dOut52
                XKAMIAI(53) = dOut53
                XKAMIAI(54) = dP
                XKAMIAI(57) = dKamiai6
                XKAMIAI(58) = dhE
                XKAMIAI(59) = dOut59
                XKAMIAI(60) = dOut60
                XKAMIAI(61) = dOut61
                XKAMIAI(62) = dKamiai38
                XKAMIAI(63) = dKamiai39
                XKAMIAI(64) = dOut64
                XKAMIAI(65) = dOut65
                XKAMIAI(66) = dOut66
                XKAMIAI(67) = dOut67
                XKAMIAI(68) = dOut68
                XKAMIAI(69) = dOut69
                XKAMIAI(70) = dOut70
                XKAMIAI(71) = dOut71
                XKAMIAI(72) = dOut72
                XKAMIAI(73) = dOut73
                XKAMIAI(74) = dOut74
                XKAMIAI(75) = dOut75
                XKAMIAI(76) = dOut76
                XKAMIAI(77) = dhE
                XKAMIAI(78) = dOut78
                XKAMIAI(79) = dOut79
                XKAMIAI(80) = dOut80
                XKAMIAI(81) = dOut81
                XKAMIAI(100) = dOut100
                XKAMIAI(101) = dOut101
                XKAMIAI(102) = dOut102
                XKAMIAI(103) = dOut103
                XKAMIAI(104) = dOut104
                XKAMIAI(105) = dOut105
                XKAMIAI(106) = dOut106
                XKAMIAI(107) = dOut107
                XKAMIAI(108) = dOut108
                XKAMIAI(109) = dOut109
                XKAMIAI(110) = dOut110
                XKAMIAI(111) = dOut111
                XKAMIAI(112) = dOut112
                XKAMIAI(113) = dOut113
                XKAMIAI(114) = dOut114
                XKAMIAI(115) = dOut115
                XKAMIAI(116) = dOut116
                XKAMIAI(117) = dOut117
                XKAMIAI(126) = dNG
                XKAMIAI(127) = dDhs24
                XKAMIAI(128) = FAI1_
                XKAMIAI(129) = dRA1
                XKAMIAI(130) = BE
                XKAMIAI(131) = C2
                XKAMIAI(132) = KA
                XKAMIAI(133) = ID0
                XKAMIAI(134) = BEsa
                XKAMIAI(135) = C2sa
                XKAMIAI(136) = KAsa
                XKAMIAI(137) = ID0sa
                XKAMIAI(138) = d138
                XKAMIAI(139) = BEmae
                XKAMIAI(140) = C2mae
                XKAMIAI(141) = KAmae
                XKAMIAI(142) = ID0mae
                XKAMIAI(143) = BEsamae
                XKAMIAI(144) = C2samae
                XKAMIAI(145) = KAsamae
                XKAMIAI(146) = ID0samae
            End If
        End If

    End Sub

End Class
