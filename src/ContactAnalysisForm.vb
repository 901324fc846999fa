Imports System.Math

''' <summary>
''' Finds where the tooth surfaces of two meshing gears touch at a given turn of the first gear, and
''' carries that search from one turn step to the next. かみあい計算２ reads settings from forms and
''' tables, then sweeps each gear's two surface parameters in turn, calling KAMIAI12C for a gear-1
''' point and KAMIAI12C2 for a gear-2 point mapped into gear 1's frame, and keeps the closest or
''' best-aligned sample. All three routines exchange data through slot-numbered Double arrays that
''' they fill in place. The driver leaves its search state in slots 126-146 for the next call.
''' GetExeAppPath is an independent helper.
''' </summary>
Public Class ContactAnalysisForm
    ''' <summary>
    ''' Returns the entry assembly's folder. It returns an empty string when there is no managed
    ''' entry assembly.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        ' GetEntryAssembly returns Nothing when the process was started from unmanaged code, which
        ' is the case the empty-string branch covers. Otherwise it returns the startup
        ' executable's assembly, which may differ from the one containing this class.
        Dim myAsm As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()

        If myAsm Is Nothing Then
            ' With an empty result, any relative path built from it resolves against the current
            ' directory rather than the executable's folder.
            Return ""
        Else
            ' Location is the full path of the loaded assembly file. GetDirectoryName strips the
            ' file name and returns the folder without a trailing separator, except at a drive
            ' root, so callers add one before appending a file name.
            Return IO.Path.GetDirectoryName(myAsm.Location)

        End If

    End Function

    '  かみあい計算２
    Public Sub かみあい計算２(ByVal XKAMIAI As Double())
        ' Searches the two tooth surfaces for the contact at gear-1 angle THETA. The ByVal array
        ' is a reference, so all writes reach the caller, and it must hold at least 148 elements
        ' (index 147 is read).
        Dim R0, XX1, DCC, A1, X0, ANGLE1, COSK, THETA, DCCC, RQSH As Double
        Dim SIGK, SIGY, SIGS, KFW, KFBW, KFBY, KFBS, SNK, SNY, X1, XP, XC As Double
        Dim KBH, KBL, PHIBH, A2, PHIBL, XMx2, VAL36, OUT62, OUT63, U1, SS, REV, XI1 As Double
        Dim V87, V89, V90, V91, V92, SS1, V94, V95, V96, V97, V98, V99 As Double
        Dim V120, V121, V122, V123, V124, PITCHANG, NITER, PREVDIR As Double
        Dim CORR, CORRBEST, CORRBASE, CORROFS, LASTDIR As Double
        Dim U1BEST, U2BEST, T1BEST, T2BEST, DU1, DU2, DT1, DT2 As Double
        Dim U1PREV, U2PREV, T1PREV, T2PREV, DU1PREV, DU2PREV, DT1PREV, DT2PREV As Double
        Dim DU1NEW, DU2NEW, DT1NEW, DT2NEW, DDU1, DDU2, DDT1, DDT2 As Double
        Dim PI, EE, ER, ED, ANA36, ANA40, ANA41, ANA2, ANA10, ANA15, ANA11, ANA12, ANA25 As Double
        Dim SET3, SET2, SET4, SET5 As Double
        Dim GG, PHI0, PHI, PHI_2, M5, RST, SST, PHIT, SS2, MZZ, MZY, MYZ, MYY As Double
        ' These are Integers, so each value assigned to them goes through CInt. CInt rounds to the
        ' nearest whole number with halves going to the even neighbour (2.5 gives 2, 3.5 gives 4),
        ' and it throws OverflowException outside the Integer range.
        Dim UH, ZZ1, ZZ0, ZZLL, KE1, UU1, SS1m As Integer
        Dim DZZZ, XI, YI, DELT, RK, R1, SI, DFB, R1m As Double
        Dim YI1, YI2, YI3, XI2, XI3, XI4, XI5, UU1m, MZD, MZF, MZE, MZG As Double
        Dim IUU, IUV, IUW, IUX, IVU, IVV, IVW, IVX, IWU, IWV, IWW, IWX As Double
        Dim IXU, IXV, IXW, IXX, IYU, IYV, IYW, IYX, IZU As Double
        Dim YI1C, YI2C, YI3C, XI2C, XI3C, TOLDIST, TOLCOS As Double
        Dim MN2, NN1, MN3, NN2, AA2, BB2, CC2, B0, C0, D0, DP, DC, DW, F2, E2 As Double
        Dim WM2, WM3, E3, E4, QJ, QJS, D2, A3, XF, YF, ZF, SC As Double
        Dim SNS, DRS2, ASM2, ER2, RQSI, RQSHD, RQSID As Double
        Dim DLt2, PHIS2, SGF2, DCCS2, DLH2, PHIH2, SGH2, BCx2, XAs2, PHIt2, SGI2 As Double
        Dim DCCS3, PHIS3, SGF3, DCCS4, XMx3, YMx2, SGFINT, XB2, XC2, XD2, DC2 As Double
        Dim SPEC115, SPEC116, DCC2, DCC3, XAB, XBC, XB1, XB3, XB4, XB5, XB6, XCN7, XB8, XBN9 As Double
        Dim ZZ401, ZZ001, ZZ402, ZZ002, XE3, XF3, YE3, YF3, XEG4, XFG4, YEG4, YFG4 As Double
        Dim XE7, XF7, XH8, ZZ7, XF10, XH11, XE13, XE14 As Double
        Dim LMA5, LMA6, LMA7, LMA, LR, LAK, LFA0, LFA, LMHA7, LMA3, PH, PI2, GF, TUF, S2I, S2F, ALP As Double
        Dim UALPW1, UALPW2, UALPW3, UALPW, UALPW5, UALPW6, UALPW7, UALPW8, UALPW9 As Double
        Dim UALPS, UALPS2, UALPS3, UALPS4, UALPS0, UALPS5, UALPS6, UALPS7, UALPS8, UALPS9 As Double
        Dim UALPR, UALPW10, UALPS10, UALPR2, UALPHI, UALPW12, UALPHI2, UALPW15, UALPS15 As Double
        Dim DF0 As Double
        Dim ALP1, ALPCE, ALPP, ALP2, B2, PHITH, PHITL, KTH, KTL, ALPP2, ALPM As Double
        Dim U2, U1MIN, U1MAX, T1MIN, T1MAX, U2MIN, U2MAX, T2MIN, T2MAX As Double
        Dim RA1, RA10, RA11, RA12, RA13, RA14, RA15, RA16, RA17, RA18, RA19, RA28, RA29, RA30, RA31 As Double
        Dim RB1, RB2, RB3, RB10, RB11, RB12, RB13, RB14, RB15, RB16, RB17, RB18, RB19 As Double
        Dim RB28, RB29, RB30, RB31, RB32 As Double
        Dim STEPDIV, NITER0, ITSTART, ITSTEP, ITER As Double
        Dim U1FROM, U1TO, U2FROM, U2TO, DIV1, DIV2, DIV3, DIV4 As Double
        Dim U1CEN, U1SPAN, U2CEN, U2SPAN, U1STEP, U2STEP As Double
        Dim T1FROM, T1TO, T2FROM, T2TO, T1CEN, T1SPAN, T2CEN, T2SPAN, T1STEP, T2STEP As Double
        Dim MINDISTU, MAXCOSU, MINDISTU2, MAXCOSU2, MINDISTT, MAXCOSNT, MINDISTT2, MAXCOSNT2 As Double
        Dim SLOPE1, SLOPE2, SLOPE3, SLOPE4, T1, T2 As Double
        Dim PX1, PY1, PZ1, TX1, TY1, TZ1, SX1, SY1, SZ1, NX1, NY1, NZ1 As Double
        Dim A1X, A1Y, A1Z, B1X, B1Y, B1Z, C1X, C1Y, C1Z, D1X, D1Y, D1Z, FAC1 As Double
        Dim PX2, PY2, PZ2, TX2, TY2, TZ2, SX2, SY2, SZ2, NX2, NY2, NZ2 As Double
        Dim DIST, COSN, GAP, DISTU, GAPU, COSNU, DISTT, GAPT, COSNT As Double
        Dim BPX1, BPY1, BPZ1, BTX1, BTY1, BTZ1, BSX1, BSY1, BSZ1, BNX1, BNY1, BNZ1 As Double
        Dim BA1X, BA1Y, BA1Z, BB1X, BB1Y, BB1Z, BC1X, BC1Y, BC1Z, BD1X, BD1Y, BD1Z, BFAC1 As Double
        Dim BPX2, BPY2, BPZ2, BNX2, BNY2, BNZ2, BTX2, BTY2, BTZ2, BSX2, BSY2, BSZ2 As Double
        Dim NA1, NB1, NC1, ND1, RX, RY, RAD2, DU12, DT12, TOLD, TOLC As Double
        Dim DANG, DANG2, RAD1, V1S, V1X, V1Y, V1Z, V2S, V2X, V2Y, V2Z, VN, VNX, VNY, VNZ As Double
        Dim W1X, W1Y, W1Z, W1, E1X, E1Y, E1Z, W2X, W2Y, W2Z, W2, E2X, E2Y, E2Z As Double
        Dim Q1, Q2, Q3, Q4, Q5, Q6, Q7, Q8, Q9, Q10, Q11, Q12, SOLT1, SOLU1, SOLT2, SOLU2 As Double
        Dim U1SAVE, U1RATE, T1SAVE, U2SAVE, U2RATE, T2SAVE, FAIL, T2FIN As Double
        Dim OUT51, OUT52, OUT53, OUT59, OUT60, OUT61, OUT64, OUT65, OUT66, OUT67, OUT68, OUT69 As Double
        Dim OUT70, OUT71, OUT72, OUT73, OUT74, OUT75, OUT76, OUT78, OUT79, OUT80, OUT81 As Double
        Dim OUT100, OUT101, OUT102, OUT103, OUT104, OUT105, OUT106, OUT107, OUT108 As Double
        Dim OUT109, OUT110, OUT111, OUT112, OUT113, OUT114, OUT115, OUT116, OUT117 As Double
        Dim G1V54, G1V55, G1V56, G1V57, G1V58, G1V125, G1V126, G1V127 As Double
        Dim G2V54, G2V55, G2V56, G2V57, G2V58, G2V59, G2V60, G2V61, G2V62, G2V63, G2V64, G2V65 As Double
        Dim G2V66, G2V67, G2V68, G2V69, G2V70, G2V71, G2V72, G2V73, G2V74, G2V75, G2V76 As Double
        Dim G2V78, G2V79, G2V80, G2V81 As Double
        Dim G2V100, G2V101, G2V102, G2V103, G2V104, G2V105, G2V106, G2V107, G2V108 As Double
        Dim G2V109, G2V110, G2V111, G2V112, G2V113, G2V114, G2V115, G2V116, G2V117 As Double
        Dim HCHK, RCHK, HCHK2, RCHK2, T1TOL As Double

        ' Most of these early reads are replaced by the settings and design tables below. THETA,
        ' COSK, PITCHANG, PREVDIR and slots 127-146 are the inputs that survive.
        R0 = XKAMIAI(0)
        XX1 = XKAMIAI(1)
        DCC = XKAMIAI(2)
        A1 = XKAMIAI(3)
        X0 = XKAMIAI(4)
        ANGLE1 = XKAMIAI(5)
        COSK = XKAMIAI(6)
        THETA = XKAMIAI(7)
        DCCC = XKAMIAI(8)
        RQSH = XKAMIAI(11)
        SIGK = XKAMIAI(12)
        SIGY = XKAMIAI(13)
        SIGS = XKAMIAI(14)
        KFW = XKAMIAI(15)
        KFBW = XKAMIAI(16)
        KFBY = XKAMIAI(17)
        KFBS = XKAMIAI(18)
        SNK = XKAMIAI(21)
        SNY = XKAMIAI(22)
        X1 = XKAMIAI(23)
        XP = XKAMIAI(24)
        XC = XKAMIAI(25)
        KBH = XKAMIAI(26)
        KBL = XKAMIAI(28)
        PHIBH = XKAMIAI(30)
        A2 = XKAMIAI(31)
        PHIBL = XKAMIAI(33)
        XMx2 = XKAMIAI(34)
        VAL36 = XKAMIAI(36)
        OUT62 = XKAMIAI(38)
        OUT63 = XKAMIAI(39)
        U1 = XKAMIAI(44)
        SS = XKAMIAI(47)
        REV = XKAMIAI(49)
        XI1 = XKAMIAI(85)
        ' The display settings below replace this read of slot 86. A slot value beyond the Integer
        ' range would still throw here, before any settings are read.
        ZZ1 = CInt(XKAMIAI(86))
        V87 = XKAMIAI(87)
        V89 = XKAMIAI(89)
        V90 = XKAMIAI(90)
        V91 = XKAMIAI(91)
        V92 = XKAMIAI(92)
        SS1 = XKAMIAI(93)
        V94 = XKAMIAI(94)
        V95 = XKAMIAI(95)
        V96 = XKAMIAI(96)
        V97 = XKAMIAI(97)
        V98 = XKAMIAI(98)
        V99 = XKAMIAI(99)
        V120 = XKAMIAI(120)
        V121 = XKAMIAI(121)
        V122 = XKAMIAI(122)
        V123 = XKAMIAI(123)
        V124 = XKAMIAI(124)
        PITCHANG = XKAMIAI(125)
        ' NITER read here is replaced below by the iteration setting.
        NITER = XKAMIAI(127)
        ' PREVDIR is the only input slot above 146. Its sign picks the direction of the
        ' cycle-start step, and on a successful contact its whole value is copied into LASTDIR for
        ' slot 138.
        PREVDIR = XKAMIAI(147)
        ' Slots 128-146 are exactly what the end of this method writes. On each call they hold the
        ' previous call's best rotation, rotation offset, best parameters, predicted steps and
        ' step history. An array of zeros therefore gives a first call that starts every search
        ' from zero.
        CORRBEST = XKAMIAI(128)
        CORROFS = XKAMIAI(129)
        U1BEST = XKAMIAI(130)
        U2BEST = XKAMIAI(131)
        T1BEST = XKAMIAI(132)
        T2BEST = XKAMIAI(133)
        DU1 = XKAMIAI(134)
        DU2 = XKAMIAI(135)
        DT1 = XKAMIAI(136)
        DT2 = XKAMIAI(137)
        LASTDIR = XKAMIAI(138)
        U1PREV = XKAMIAI(139)
        U2PREV = XKAMIAI(140)
        T1PREV = XKAMIAI(141)
        T2PREV = XKAMIAI(142)
        DU1PREV = XKAMIAI(143)
        DU2PREV = XKAMIAI(144)
        DT1PREV = XKAMIAI(145)
        DT2PREV = XKAMIAI(146)
        PI = 3.14159265358979

        ' The 61-element array from this Dim is discarded when the returned array is assigned, so
        ' only the returned array's length matters. Indices up to 41 are read.
        Dim 解析設定(60) As Double
        解析設定 = ホーム.Instance.解析設定()
        ' SS1 from element 5 replaces the value read from slot 93. KAMIAI12C and KAMIAI12C2 read
        ' the same element themselves to decide whether to build any geometry.
        SS1 = 解析設定(5)
        EE = 解析設定(30)
        ER = 解析設定(33)
        ED = 解析設定(39)
        ANA36 = 解析設定(36)
        ANA40 = 解析設定(40)
        ANA41 = 解析設定(41)
        ANA2 = 解析設定(2)
        ANA10 = 解析設定(10)
        ANA15 = 解析設定(15)
        ANA11 = 解析設定(11)
        ANA12 = 解析設定(12)
        ANA25 = 解析設定(25)
        ' CDbl throws on text that is not a number.
        SET3 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        SET2 = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        SET4 = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        SET5 = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        Dim 歯車設定(60) As Double
        歯車設定 = 設定歯車設定.Instance.歯車設定()
        GG = 歯車設定(1)
        PHI0 = 歯車設定(11)
        REV = 歯車設定(12)
        SS = 歯車設定(13)
        PHI = 歯車設定(14)
        ' PHI_2 is the mode value that steers the rest of this method. The value 1 is the only one
        ' that sets first-pass sweep ranges, 5 keeps the solved cycle-start steps, and 5 or 7 add
        ' the final T1 window check.
        PHI_2 = PHI
        M5 = 歯車設定(21)
        RST = 歯車設定(22)
        SST = 歯車設定(23)
        PHIT = 歯車設定(24)
        SS2 = 歯車設定(25)
        MZZ = 歯車設定(31)
        MZY = 歯車設定(32)
        MYZ = 歯車設定(35)
        MYY = 歯車設定(36)

        ' The returned display table must hold at least 51 elements, since index 50 is read for
        ' UU1m.
        Dim 表示設定(60) As Double
        表示設定 = 設定表示設定.Instance.表示設定()
        ' CInt rounds these stored Doubles to whole numbers, so a table value of 2.5 becomes 2 and
        ' 3.5 becomes 4.
        UH = CInt(表示設定(48))
        ZZ1 = CInt(表示設定(1))
        ZZ0 = CInt(表示設定(2))
        ZZLL = CInt(表示設定(3))
        DZZZ = 表示設定(4)
        KE1 = CInt(表示設定(5))
        XI = 表示設定(6)
        YI = 表示設定(7)
        DELT = 表示設定(8)
        RK = 表示設定(9)
        R1 = 表示設定(10)
        UU1 = CInt(表示設定(11))
        SI = 表示設定(12)
        DFB = 表示設定(13)
        R1m = 表示設定(49)
        SS1m = CInt(表示設定(14))
        XI1 = 表示設定(15)
        YI1 = 表示設定(16)
        YI2 = 表示設定(17)
        YI3 = 表示設定(18)
        XI2 = 表示設定(19)
        XI3 = 表示設定(20)
        XI4 = 表示設定(21)
        XI5 = 表示設定(22)
        UU1m = 表示設定(50)
        MZD = 表示設定(23)
        MZF = 表示設定(24)
        MZE = 表示設定(25)
        MZG = 表示設定(26)
        IUU = 表示設定(27)
        IUV = 表示設定(28)
        IUW = 表示設定(29)
        IUX = 表示設定(30)
        IVU = 表示設定(31)
        IVV = 表示設定(32)
        IVW = 表示設定(33)
        IVX = 表示設定(34)
        IWU = 表示設定(35)
        IWV = 表示設定(36)
        IWW = 表示設定(37)
        IWX = 表示設定(38)
        IXU = 表示設定(39)
        IXV = 表示設定(40)
        IXW = 表示設定(41)
        IXX = 表示設定(42)
        IYU = 表示設定(43)
        IYV = 表示設定(44)
        IYW = 表示設定(45)
        IYX = 表示設定(46)
        IZU = 表示設定(47)

        YI1C = YI1
        YI2C = YI2
        YI3C = YI3
        XI2C = XI2
        XI3C = XI3
        ' NITER stays a Double and bounds the For loop below, so a fractional count such as 3.5
        ' gives passes 1, 2 and 3. A value below 1 runs no pass at all and leaves DISTT and COSNT
        ' at zero. The final acceptance test then fails whenever TOLCOS is above zero.
        NITER = XI4
        TOLDIST = XI5
        TOLCOS = UU1m
        ' The chosen option decides which boxes supply NITER, TOLDIST and TOLCOS. With none
        ' checked, the display settings XI4, XI5 and UU1m stay in force.
        If HomeDetailSettings2Form.Instance.RadioButton51.Checked Then
            ' CDbl reads the text under the current culture, so the decimal separator typed in
            ' these boxes must match the system locale.
            NITER = CDbl(HomeDetailSettings2Form.Instance.TextBox174.Text)
        End If
        If HomeDetailSettings2Form.Instance.RadioButton51.Checked Then
            TOLDIST = CDbl(HomeDetailSettings2Form.Instance.TextBox171.Text)
        End If
        If HomeDetailSettings2Form.Instance.RadioButton51.Checked Then
            TOLCOS = CDbl(HomeDetailSettings2Form.Instance.TextBox172.Text)
        End If
        ' The three option blocks run in the order 51, 52, 53. If more than one reported Checked,
        ' the values of the last one would stand.
        If HomeDetailSettings2Form.Instance.RadioButton52.Checked Then
            NITER = CDbl(HomeDetailSettings2Form.Instance.TextBox175.Text)
        End If
        If HomeDetailSettings2Form.Instance.RadioButton52.Checked Then
            TOLDIST = CDbl(HomeDetailSettings2Form.Instance.TextBox173.Text)
        End If
        If HomeDetailSettings2Form.Instance.RadioButton52.Checked Then
            TOLCOS = CDbl(HomeDetailSettings2Form.Instance.TextBox170.Text)
        End If
        If HomeDetailSettings2Form.Instance.RadioButton53.Checked Then
            NITER = CDbl(HomeDetailSettings2Form.Instance.TextBox178.Text)
        End If
        If HomeDetailSettings2Form.Instance.RadioButton53.Checked Then
            TOLDIST = CDbl(HomeDetailSettings2Form.Instance.TextBox177.Text)
        End If
        If HomeDetailSettings2Form.Instance.RadioButton53.Checked Then
            TOLCOS = CDbl(HomeDetailSettings2Form.Instance.TextBox176.Text)
        End If

        ' The design table must have at least 269 elements, since index 268 is the highest read.
        ' The 301-element array from the Dim is replaced by the returned one.
        Dim 設計諸元(300) As Double
        設計諸元 = 設計諸元設計.Instance.諸元設計()
        ' The design table replaces R0, XX1, DCC and the other values read from XKAMIAI above.
        R0 = 設計諸元(11)
        ' R0 and XX1 fix where gear 2 sits: its axis passes through (R0, 0, 0) in gear 1's frame
        ' and is tilted by XX1. Both enter every frame mapping and the gear-2 radius recovered
        ' after each sweep. Example: XX1 = π/2 makes gear 2 spin about an axis parallel to y.
        XX1 = 設計諸元(1)
        MN2 = 設計諸元(3)
        NN1 = MN2
        MN3 = 設計諸元(4)
        NN2 = MN3
        ' DCC is the speed ratio of the pair. Gear 2's conjugate angle is -THETA/DCC and the tied
        ' parameter is -T1/DCC, so DCC = 0 turns those values into infinities or NaN. Example: DCC
        ' 2 with THETA 0.1 gives a starting gear-2 angle of -0.05.
        DCC = 設計諸元(12)
        DCCC = 設計諸元(13)
        AA2 = 設計諸元(14)
        BB2 = 設計諸元(15)
        CC2 = 設計諸元(16)
        X1 = 設計諸元(17)
        XP = 設計諸元(18)
        XC = 設計諸元(19)
        A1 = 設計諸元(20)
        X0 = 設計諸元(2)
        B0 = 設計諸元(31)
        C0 = 設計諸元(32)
        D0 = 設計諸元(33)
        DP = 設計諸元(34)
        DC = 設計諸元(35)
        DW = 設計諸元(36)
        F2 = 設計諸元(37)
        E2 = 設計諸元(38)
        WM2 = 設計諸元(41)
        WM3 = 設計諸元(42)
        E3 = 設計諸元(43)
        E4 = 設計諸元(44)
        QJ = 設計諸元(45)
        QJS = 設計諸元(46)
        D2 = 設計諸元(39)
        A3 = 設計諸元(40)
        XF = 設計諸元(52)
        YF = 設計諸元(53)
        ZF = 設計諸元(54)
        SC = 設計諸元(55)
        SIGK = 設計諸元(58)
        SIGY = 設計諸元(59)
        SIGS = 設計諸元(60)
        KFW = 設計諸元(61)
        KFBW = 設計諸元(62)
        KFBY = 設計諸元(63)
        KFBS = 設計諸元(64)
        SNK = 設計諸元(65)
        SNY = 設計諸元(66)
        SNS = 設計諸元(67)
        DRS2 = 設計諸元(68)
        ASM2 = 設計諸元(69)
        ER2 = 設計諸元(73)
        RQSH = 設計諸元(71)
        RQSI = 設計諸元(72)
        RQSHD = 設計諸元(56)
        RQSID = 設計諸元(57)
        XMx2 = 設計諸元(77)
        DLt2 = 設計諸元(78)
        PHIS2 = 設計諸元(79)
        SGF2 = 設計諸元(80)
        DCCS2 = 設計諸元(81)
        DLH2 = 設計諸元(82)
        PHIH2 = 設計諸元(83)
        SGH2 = 設計諸元(84)
        BCx2 = 設計諸元(85)
        XAs2 = 設計諸元(86)
        PHIt2 = 設計諸元(87)
        SGI2 = 設計諸元(88)
        DCCS3 = 設計諸元(89)
        PHIS3 = 設計諸元(90)
        SGF3 = 設計諸元(91)
        DCCS4 = 設計諸元(92)
        ' Later reads of the same variable replace earlier ones. BCx2, DLt2, PHIS2 and SGF2
        ' therefore end up holding elements 101-104, not the elements read for them a few lines
        ' above.
        BCx2 = 設計諸元(101)
        DLt2 = 設計諸元(102)
        PHIS2 = 設計諸元(103)
        SGF2 = 設計諸元(104)
        XMx3 = 設計諸元(105)
        YMx2 = 設計諸元(106)
        SGFINT = 設計諸元(107)
        XB2 = 設計諸元(108)
        XC2 = 設計諸元(109)
        XD2 = 設計諸元(110)
        ' D0 and DP are likewise replaced here, by elements 111 and 112. DC and DW are replaced
        ' further down by elements 217 and 218.
        D0 = 設計諸元(111)
        DP = 設計諸元(112)
        DC2 = 設計諸元(113)
        SPEC115 = 設計諸元(115)
        SPEC116 = 設計諸元(116)
        DCC2 = 設計諸元(117)
        DCC3 = 設計諸元(118)
        XAB = 設計諸元(119)
        XBC = 設計諸元(120)
        XB1 = 設計諸元(121)
        XB3 = 設計諸元(122)
        XB4 = 設計諸元(123)
        XB5 = 設計諸元(124)
        XB6 = 設計諸元(125)
        XCN7 = 設計諸元(126)
        XB8 = 設計諸元(127)
        XBN9 = 設計諸元(128)
        ZZ401 = 設計諸元(129)
        ZZ001 = 設計諸元(130)
        ZZ402 = 設計諸元(131)
        ZZ002 = 設計諸元(132)
        XE3 = 設計諸元(123)
        XF3 = 設計諸元(134)
        YE3 = 設計諸元(135)
        YF3 = 設計諸元(136)
        XEG4 = 設計諸元(137)
        XFG4 = 設計諸元(138)
        YEG4 = 設計諸元(139)
        YFG4 = 設計諸元(140)
        XE7 = 設計諸元(141)
        XF7 = 設計諸元(142)
        XH8 = 設計諸元(143)
        ZZ7 = 設計諸元(144)
        XE3 = 設計諸元(145)
        XF3 = 設計諸元(146)
        YE3 = 設計諸元(147)
        XF10 = 設計諸元(148)
        XH11 = 設計諸元(149)
        ZZ7 = 設計諸元(150)
        ZZ402 = 設計諸元(151)
        ZZ002 = 設計諸元(152)
        YFG4 = 設計諸元(153)
        XE13 = 設計諸元(154)
        XE14 = 設計諸元(155)
        XE14 = 設計諸元(156)
        YFG4 = 設計諸元(157)
        YE3 = 設計諸元(158)
        YE3 = 設計諸元(159)
        XF10 = 設計諸元(160)
        YFG4 = 設計諸元(161)
        XE13 = 設計諸元(162)
        LMA5 = 設計諸元(204)
        LMA6 = 設計諸元(205)
        LMA7 = 設計諸元(206)
        DCCS3 = 設計諸元(207)
        DLH2 = 設計諸元(208)
        PHIH2 = 設計諸元(209)
        SGH2 = 設計諸元(210)
        LMA = 設計諸元(211)
        LR = 設計諸元(212)
        LAK = 設計諸元(213)
        LFA0 = 設計諸元(214)
        LFA = 設計諸元(215)
        LMHA7 = 設計諸元(216)
        DC = 設計諸元(217)
        DW = 設計諸元(218)
        LMA3 = 設計諸元(219)
        PH = 設計諸元(220)
        PI2 = 設計諸元(221)
        GF = 設計諸元(222)
        TUF = 設計諸元(223)
        S2I = 設計諸元(224)
        S2F = 設計諸元(225)
        ALP = 設計諸元(226)
        UALPW1 = 設計諸元(227)
        UALPW2 = 設計諸元(228)
        UALPW3 = 設計諸元(229)
        UALPW = 設計諸元(230)
        UALPW5 = 設計諸元(231)
        UALPW6 = 設計諸元(232)
        UALPW7 = 設計諸元(233)
        UALPW8 = 設計諸元(234)
        UALPW9 = 設計諸元(235)
        UALPS = 設計諸元(236)
        UALPS2 = 設計諸元(237)
        UALPS3 = 設計諸元(238)
        UALPS4 = 設計諸元(239)
        UALPS0 = 設計諸元(240)
        UALPS5 = 設計諸元(241)
        UALPS6 = 設計諸元(242)
        UALPS7 = 設計諸元(243)
        UALPS8 = 設計諸元(244)
        UALPS9 = 設計諸元(245)
        UALPR = 設計諸元(246)
        UALPW10 = 設計諸元(247)
        UALPS10 = 設計諸元(248)
        UALPR2 = 設計諸元(249)
        UALPHI = 設計諸元(250)
        UALPS4 = 設計諸元(251)
        UALPS0 = 設計諸元(252)
        UALPS5 = 設計諸元(253)
        UALPW12 = 設計諸元(254)
        UALPHI2 = 設計諸元(255)
        UALPHI = 設計諸元(256)
        UALPS2 = 設計諸元(257)
        UALPS3 = 設計諸元(258)
        UALPR = 設計諸元(259)
        UALPW15 = 設計諸元(260)
        UALPS15 = 設計諸元(261)
        UALPS15 = 設計諸元(262)
        UALPR = 設計諸元(263)
        UALPS5 = 設計諸元(264)
        UALPS5 = 設計諸元(265)
        UALPW12 = 設計諸元(266)
        UALPR = 設計諸元(267)
        UALPW15 = 設計諸元(268)

        DF0 = DFB + REV * R1m
        If PHI_2 = 5 Then
            DF0 = DFB + REV * R1m
        End If

        Dim 歯面諸元A(45) As Double
        歯面諸元A = 設計各種.Instance.歯面諸元()
        ALP1 = 歯面諸元A(1)
        ' This A2 serves only to shift the T1 sweep range, and it replaces the value read from
        ' slot 31. KAMIAI12C reads the same table element on every call and adds it back, so both
        ' values must come from the same table to cancel.
        A2 = 歯面諸元A(2)
        PHIBH = 歯面諸元A(3)
        PHIBL = 歯面諸元A(4)
        KBH = 歯面諸元A(5)
        KBL = 歯面諸元A(6)
        ALPCE = 歯面諸元A(7)
        ALPP = 歯面諸元A(8)

        Dim 歯面諸元B(45) As Double
        歯面諸元B = 設計各種.Instance.ToothSurfaceSpecificationB()
        ALP2 = 歯面諸元B(1)
        ' B2 shifts the T2 sweep range in the same way. KAMIAI12C2 reads this same table,
        ' ToothSurfaceSpecificationB, as its A side, so its offset is this same element 2.
        B2 = 歯面諸元B(2)
        PHITH = 歯面諸元B(3)
        PHITL = 歯面諸元B(4)
        KTH = 歯面諸元B(5)
        KTL = 歯面諸元B(6)
        ALPP2 = 歯面諸元B(7)
        ALPM = 歯面諸元B(8)

        Dim 変数範囲A(45) As Double
        変数範囲A = 設計各種.Instance.変数範囲()
        ' Elements 2-5 of the gear-1 range table give the U and T limits that the first pass
        ' sweeps. Each step is computed as (to - from) / divisions, so a reversed pair gives a
        ' negative step and the sweep just runs downward. Equal limits give a zero step, and a VB
        ' For loop with Step 0 never ends.
        U1 = 変数範囲A(2)
        U2 = 変数範囲A(3)
        U1MIN = U1
        U1MAX = U2
        T1MIN = 変数範囲A(4)
        T1MAX = 変数範囲A(5)
        RA10 = 変数範囲A(10)
        RA11 = 変数範囲A(11)
        RA1 = 変数範囲A(1)
        RA28 = 変数範囲A(28)
        RA12 = 変数範囲A(12)
        RA13 = 変数範囲A(13)
        RA14 = 変数範囲A(14)
        RA15 = 変数範囲A(15)
        RA16 = 変数範囲A(16)
        RA17 = 変数範囲A(17)
        RA18 = 変数範囲A(18)
        RA19 = 変数範囲A(19)
        RA29 = 変数範囲A(29)
        RA30 = 変数範囲A(30)
        RA31 = 変数範囲A(31)
        ' PHIBH here takes element 32 of the range table, replacing the tooth-table value read
        ' above. This is the value placed in slot 9 of each gear-1 call.
        PHIBH = 変数範囲A(32)

        Dim 変数範囲B(45) As Double
        変数範囲B = 設計各種.Instance.CalculateVariableRange()
        ' Elements 2-5 of the gear-2 range table give gear 2's U and T limits, in the same layout
        ' as the gear-1 table.
        RB2 = 変数範囲B(2)
        RB3 = 変数範囲B(3)
        U2MIN = RB2
        U2MAX = RB3
        T2MIN = 変数範囲B(4)
        T2MAX = 変数範囲B(5)
        RB10 = 変数範囲B(10)
        RB11 = 変数範囲B(11)
        RB1 = 変数範囲B(1)
        RB28 = 変数範囲B(28)
        RB12 = 変数範囲B(12)
        RB13 = 変数範囲B(13)
        RB14 = 変数範囲B(14)
        RB15 = 変数範囲B(15)
        RB16 = 変数範囲B(16)
        RB17 = 変数範囲B(17)
        RB18 = 変数範囲B(18)
        RB19 = 変数範囲B(19)
        RB29 = 変数範囲B(29)
        RB30 = 変数範囲B(30)
        RB31 = 変数範囲B(31)
        RB32 = 変数範囲B(32)

        ' Starts gear 2 at the angle conjugate to THETA (ratio DCC), plus the offset the previous
        ' call left in slot 129. Near THETA = 0 the offset is dropped.
        CORR = -THETA / DCC + CORROFS
        ' "Near zero" means within 1% of a pitch. Example: PITCHANG 0.2 gives a 0.002 window.
        If Abs(THETA) < PITCHANG / 100 Then
            CORR = -THETA / DCC
        End If
        ' Moves the starting point by the step predicted on the previous call, so each search
        ' starts near the expected contact.
        U1BEST = U1BEST + DU1
        U2BEST = U2BEST + DU2
        T1BEST = T1BEST + DT1
        T2BEST = T2BEST + DT2
        ' At the start of a cycle the carried best parameters are discarded and the search starts
        ' from zero.
        If Abs(THETA) < PITCHANG / 100 Then
            U1BEST = 0
            U2BEST = 0
            T1BEST = 0
            T2BEST = 0
        End If

        ' STEPDIV sets the first pass's resolution as STEPDIV·20 divisions per sweep. In later
        ' passes it also sets the resolution of the last three T sweeps. Example: STEPDIV 5 over a
        ' U range of -10 to 10 gives 100 divisions of 0.2. Non-numeric text makes CDbl throw.
        STEPDIV = CDbl(設定表示設定.Instance.TextBox44.Text)
        NITER0 = NITER
        ITSTART = 1
        ITSTEP = 1
        ' Each pass makes six one-dimensional sweeps in a fixed order: U1 (maximum alignment), U2
        ' (minimum distance), T1 (alignment), T2 (distance), then T1 and T2 again. CORR is updated
        ' after each sweep, and the later sweeps depend on the bests the earlier ones leave.
        For ITER = ITSTART To NITER Step ITSTEP

            ' Only PHI_2 = 1 sets the first-pass ranges. With any other value they keep their zero
            ' defaults.
            If ITER = 1 Then
                Select Case PHI_2
                    Case 1
                        U1FROM = U1MIN
                        U1TO = U1MAX
                        U2FROM = U2MIN
                        U2TO = U2MAX
                        ' Example: U1MIN -10, U1MAX 10 and STEPDIV 5 give a step of 0.2. The first
                        ' sweep then evaluates about 101 samples, each with one call to both
                        ' surface routines.
                        DIV1 = STEPDIV * 20
                        DIV2 = STEPDIV * 20
                End Select
            End If
            ' Refined window: centre ± previous step, split into XI3C·20 divisions. Example: step
            ' 0.5, XI3C 1 gives a window of 1.0 and a new step of 0.05, ten times finer.
            If ITER <> 1 Then
                U1FROM = U1CEN - 1 * U1SPAN
                U1TO = U1CEN + 1 * U1SPAN
                U2FROM = U2CEN - 1 * U2SPAN
                U2TO = U2CEN + 1 * U2SPAN
                DIV1 = XI3C * 20
                DIV2 = XI3C * 20
            End If
            ' A zero division count gives an infinite or NaN step.
            U1STEP = (U1TO - U1FROM) / DIV1
            U2STEP = (U2TO - U2FROM) / DIV2
            ' R0 and 0 are the starting bests. Any sample with positive alignment, or closer than
            ' R0, replaces them.
            MINDISTU = R0
            MAXCOSU = 0
            ' VB evaluates Double For bounds and step once at entry. Accumulated rounding can skip
            ' the last endpoint.
            For U1 = U1FROM To U1TO Step U1STEP
                ' The first sweep moves both gears' U together.
                U2 = U1
                ' Nothing in this method assigns SLOPE1 to SLOPE4, so they stay zero. Every U
                ' sweep keeps T1 and T2 at their current bests, and every T sweep likewise keeps
                ' U1 and U2 at theirs.
                T1 = T1BEST + SLOPE1 * (U1 - U1BEST)
                T2 = T2BEST + SLOPE2 * (U2 - U2BEST)
                ' Input slots for KAMIAI12C: 5 = ANG1, 6 = ANG2, 7 = THETA. Slots 8, 9, 20-23 and
                ' 30-43 are read but do not shape its result, and PHIBH is replaced from the tooth
                ' table.
                Dim PRM1(130) As Double
                ' A new zero-filled 131-element array per sample means any slot not set here
                ' reaches KAMIAI12C as zero. Nothing from the previous sample leaks in.
                PRM1(5) = U1
                PRM1(6) = T1
                PRM1(7) = THETA
                PRM1(20) = U1MIN
                PRM1(21) = U1MAX
                PRM1(22) = T1MIN
                PRM1(23) = T1MAX
                PRM1(30) = RA10
                PRM1(31) = RA11
                PRM1(32) = RA1
                PRM1(33) = RA28
                PRM1(34) = RA12
                PRM1(35) = RA13
                PRM1(36) = RA14
                PRM1(37) = RA15
                PRM1(38) = RA16
                PRM1(39) = RA17
                PRM1(40) = RA18
                PRM1(41) = RA19
                PRM1(42) = RA29
                PRM1(43) = RA30
                PRM1(8) = RA31
                PRM1(9) = PHIBH
                ' Outputs used: 51-53 point, 78-80 and 82-84 rotated tangents, 125-127 unit
                ' normal, 41-43 and 120-122 gear-1 and gear-2 velocity directions, 128 SLIPCOS.
                ' The call overwrites input slots 41-43.
                KAMIAI12C(PRM1)
                ' These are the gear-1 point, tangents and normal after the turn through THETA, in
                ' the common frame whose z axis is gear 1's axis.
                PX1 = PRM1(51)
                PY1 = PRM1(52)
                PZ1 = PRM1(53)
                TX1 = PRM1(78)
                TY1 = PRM1(79)
                TZ1 = PRM1(80)
                SX1 = PRM1(82)
                SY1 = PRM1(83)
                SZ1 = PRM1(84)
                NX1 = PRM1(125)
                NY1 = PRM1(126)
                NZ1 = PRM1(127)
                A1X = PRM1(41)
                A1Y = PRM1(42)
                A1Z = PRM1(43)
                B1X = PRM1(120)
                B1Y = PRM1(121)
                B1Z = PRM1(122)
                ' C1 and D1 take slots 44-49: the unit sliding direction and the in-plane
                ' direction across it. The CORR updates and the cycle-start step draw only on A1,
                ' B1 and FAC1.
                C1X = PRM1(44)
                C1Y = PRM1(45)
                C1Z = PRM1(46)
                D1X = PRM1(47)
                D1Y = PRM1(48)
                D1Z = PRM1(49)
                FAC1 = PRM1(128)
                ' PRM2 is a fresh zero array, so for gear 2 only slots 5, 6 and 124 are set. These
                ' are its two surface parameters and the rotation CORR, which stays fixed through
                ' this sweep.
                Dim PRM2(130) As Double
                PRM2(5) = U2
                PRM2(6) = T2
                ' Slot 124 is gear 2's rotation, read by KAMIAI12C2 as its THETA. KAMIAI12C2 also
                ' reads slots 5 and 6, and no bound or RA slot shapes its result.
                PRM2(124) = CORR
                PRM1(20) = U2MIN
                PRM1(21) = U2MAX
                PRM1(22) = T2MIN
                PRM1(23) = T2MAX
                PRM1(30) = RB10
                PRM1(31) = RB11
                PRM1(32) = RB1
                PRM1(33) = RB28
                PRM1(34) = RB12
                PRM1(35) = RB13
                PRM1(36) = RB14
                PRM1(37) = RB15
                PRM1(38) = RB16
                PRM1(39) = RB17
                PRM1(40) = RB18
                PRM1(41) = RB19
                PRM1(42) = RB29
                PRM1(43) = RB30
                PRM1(8) = RB31
                PRM1(9) = RB32
                ' KAMIAI12C2 returns gear 2's point, tangents and oriented normal already mapped
                ' into gear 1's frame, so the comparisons below need no further transform.
                KAMIAI12C2(PRM2)
                PX2 = PRM2(51)
                PY2 = PRM2(52)
                PZ2 = PRM2(53)
                TX2 = PRM2(78)
                TY2 = PRM2(79)
                TZ2 = PRM2(80)
                SX2 = PRM2(82)
                SY2 = PRM2(83)
                SZ2 = PRM2(84)
                NX2 = PRM2(125)
                NY2 = PRM2(126)
                NZ2 = PRM2(127)
                ' DIST is the point-to-point gap. COSN is |n1·n2|: 1 means parallel normals,
                ' whichever way they face. GAP is the signed separation along gear 1's normal and
                ' drives the CORR update.
                DIST = Sqrt((PX2 - PX1) ^ 2 + (PY2 - PY1) ^ 2 + (PZ2 - PZ1) ^ 2)
                COSN = Abs(NX1 * NX2 + NY1 * NY2 + NZ1 * NZ2)
                GAP = (PX2 - PX1) * NX1 + (PY2 - PY1) * NY1 + (PZ2 - PZ1) * NZ1
                ' Alignment sweeps keep the sample whose normals are most nearly parallel. The
                ' distance recorded with it need not be the smallest.
                If MAXCOSU < COSN Then
                    DISTU = DIST
                    GAPU = GAP
                    COSNU = COSN
                    MINDISTU = DIST
                    MAXCOSU = COSN
                    ' Every sample of one sweep uses the same CORR, so CORRBEST is simply the
                    ' rotation this sweep ran with. It changes only between sweeps, through the
                    ' update after each loop.
                    CORRBEST = CORR
                    U1BEST = U1
                    U2BEST = U2
                    T1BEST = T1
                    T2BEST = T2
                    ' The B-prefixed copies freeze the whole winning sample. The CORR update and
                    ' the cycle-start step after the loops then work from one consistent set of
                    ' point, normal and velocity values, not from the last sample evaluated.
                    BPX1 = PX1
                    BPY1 = PY1
                    BPZ1 = PZ1
                    BTX1 = TX1
                    BTY1 = TY1
                    BTZ1 = TZ1
                    BSX1 = SX1
                    BSY1 = SY1
                    BSZ1 = SZ1
                    BNX1 = NX1
                    BNY1 = NY1
                    BNZ1 = NZ1
                    BA1X = A1X
                    BA1Y = A1Y
                    BA1Z = A1Z
                    BB1X = B1X
                    BB1Y = B1Y
                    BB1Z = B1Z
                    BC1X = C1X
                    BC1Y = C1Y
                    BC1Z = C1Z
                    BD1X = D1X
                    BD1Y = D1Y
                    BD1Z = D1Z
                    BFAC1 = FAC1
                    BPX2 = PX2
                    BPY2 = PY2
                    BPZ2 = PZ2
                    BNX2 = NX2
                    BNY2 = NY2
                    BNZ2 = NZ2
                    BTX2 = TX2
                    BTY2 = TY2
                    BTZ2 = TZ2
                    BSX2 = SX2
                    BSY2 = SY2
                    BSZ2 = SZ2
                End If
            Next U1
            ' Undoes the KAMIAI12C2 frame mapping, which is its own inverse, so RX and RY are the
            ' best gear-2 point in its own frame. RAD2 is that point's distance from gear 2's
            ' axis.
            RX = -BPX2 + R0
            RY = -BPY2 * Cos(XX1) + BPZ2 * Sin(XX1)
            RAD2 = Sqrt(RX * RX + RY * RY)
            ' Turns the signed gap into a rotation correction for gear 2: gap ÷ (radius from gear
            ' 2's axis × SLIPCOS). SLIPCOS is the cosine between the normal and gear 2's motion
            ' there. Example: gap 0.02, radius 40, FAC1 0.5 gives 0.02 / 20 = 0.001 added to
            ' CORRBEST. FAC1 near zero makes this step very large.
            CORR = CORRBEST + GAPU / (RAD2 * BFAC1)

            ' This set-up repeats the one before the U1 sweep and yields the same limits and
            ' divisions, because nothing it reads changes in between.
            If ITER = 1 Then
                Select Case PHI_2
                    Case 1
                        U1FROM = U1MIN
                        U1TO = U1MAX
                        U2FROM = U2MIN
                        U2TO = U2MAX
                        DIV1 = STEPDIV * 20
                        DIV2 = STEPDIV * 20
                End Select
            End If
            If ITER <> 1 Then
                U1FROM = U1CEN - 1 * U1SPAN
                U1TO = U1CEN + 1 * U1SPAN
                U2FROM = U2CEN - 1 * U2SPAN
                U2TO = U2CEN + 1 * U2SPAN
                DIV1 = XI3C * 20
                DIV2 = XI3C * 20
            End If
            U1STEP = (U1TO - U1FROM) / DIV1
            U2STEP = (U2TO - U2FROM) / DIV2
            MINDISTU = R0
            MAXCOSU = 0
            ' U1 is held at the best value from the U1 sweep while U2 alone is swept.
            U1 = U1BEST
            MINDISTU2 = R0
            MAXCOSU2 = 0
            ' U2 moves alone here while U1 stays at the best from the first sweep, so the U2 = U1
            ' tie of that sweep is released.
            For U2 = U2FROM To U2TO Step U2STEP
                T1 = T1BEST + SLOPE1 * (U1 - U1BEST)
                T2 = T2BEST + SLOPE2 * (U2 - U2BEST)
                Dim PRM3(130) As Double
                PRM3(5) = U1
                PRM3(6) = T1
                PRM3(7) = THETA
                PRM3(20) = U1MIN
                PRM3(21) = U1MAX
                PRM3(22) = T1MIN
                PRM3(23) = T1MAX
                PRM3(30) = RA10
                PRM3(31) = RA11
                PRM3(32) = RA1
                PRM3(33) = RA28
                PRM3(34) = RA12
                PRM3(35) = RA13
                PRM3(36) = RA14
                PRM3(37) = RA15
                PRM3(38) = RA16
                PRM3(39) = RA17
                PRM3(40) = RA18
                PRM3(41) = RA19
                PRM3(42) = RA29
                PRM3(43) = RA30
                PRM3(8) = RA31
                PRM3(9) = PHIBH
                KAMIAI12C(PRM3)
                PX1 = PRM3(51)
                PY1 = PRM3(52)
                PZ1 = PRM3(53)
                TX1 = PRM3(78)
                TY1 = PRM3(79)
                TZ1 = PRM3(80)
                SX1 = PRM3(82)
                SY1 = PRM3(83)
                SZ1 = PRM3(84)
                NX1 = PRM3(125)
                NY1 = PRM3(126)
                NZ1 = PRM3(127)
                A1X = PRM3(41)
                A1Y = PRM3(42)
                A1Z = PRM3(43)
                B1X = PRM3(120)
                B1Y = PRM3(121)
                B1Z = PRM3(122)
                C1X = PRM3(44)
                C1Y = PRM3(45)
                C1Z = PRM3(46)
                D1X = PRM3(47)
                D1Y = PRM3(48)
                D1Z = PRM3(49)
                FAC1 = PRM3(128)
                Dim PRM4(130) As Double
                PRM4(5) = U2
                PRM4(6) = T2
                PRM4(124) = CORR
                PRM3(20) = U2MIN
                PRM3(21) = U2MAX
                PRM3(22) = T2MIN
                PRM3(23) = T2MAX
                PRM3(30) = RB10
                PRM3(31) = RB11
                PRM3(32) = RB1
                PRM3(33) = RB28
                PRM3(34) = RB12
                PRM3(35) = RB13
                PRM3(36) = RB14
                PRM3(37) = RB15
                PRM3(38) = RB16
                PRM3(39) = RB17
                PRM3(40) = RB18
                PRM3(41) = RB19
                PRM3(42) = RB29
                PRM3(43) = RB30
                PRM3(8) = RB31
                PRM3(9) = RB32
                KAMIAI12C2(PRM4)
                PX2 = PRM4(51)
                PY2 = PRM4(52)
                PZ2 = PRM4(53)
                TX2 = PRM4(78)
                TY2 = PRM4(79)
                TZ2 = PRM4(80)
                SX2 = PRM4(82)
                SY2 = PRM4(83)
                SZ2 = PRM4(84)
                NX2 = PRM4(125)
                NY2 = PRM4(126)
                NZ2 = PRM4(127)
                DIST = Sqrt((PX2 - PX1) ^ 2 + (PY2 - PY1) ^ 2 + (PZ2 - PZ1) ^ 2)
                COSN = Abs(NX1 * NX2 + NY1 * NY2 + NZ1 * NZ2)
                GAP = (PX2 - PX1) * NX1 + (PY2 - PY1) * NY1 + (PZ2 - PZ1) * NZ1
                ' Distance sweeps keep the closest sample. If none is closer than R0, the previous
                ' best stays.
                If MINDISTU > DIST Then
                    ' A distance winner also overwrites MAXCOSU with its own alignment. The
                    ' alignment recorded here is therefore that of the closest sample, not the
                    ' best one seen.
                    DISTU = DIST
                    GAPU = GAP
                    COSNU = COSN
                    MINDISTU = DIST
                    MAXCOSU = COSN
                    CORRBEST = CORR
                    U1BEST = U1
                    U2BEST = U2
                    T1BEST = T1
                    T2BEST = T2
                    BPX1 = PX1
                    BPY1 = PY1
                    BPZ1 = PZ1
                    BTX1 = TX1
                    BTY1 = TY1
                    BTZ1 = TZ1
                    BSX1 = SX1
                    BSY1 = SY1
                    BSZ1 = SZ1
                    BNX1 = NX1
                    BNY1 = NY1
                    BNZ1 = NZ1
                    BA1X = A1X
                    BA1Y = A1Y
                    BA1Z = A1Z
                    BB1X = B1X
                    BB1Y = B1Y
                    BB1Z = B1Z
                    BC1X = C1X
                    BC1Y = C1Y
                    BC1Z = C1Z
                    BD1X = D1X
                    BD1Y = D1Y
                    BD1Z = D1Z
                    BFAC1 = FAC1
                    BPX2 = PX2
                    BPY2 = PY2
                    BPZ2 = PZ2
                    BTX2 = TX2
                    BTY2 = TY2
                    BTZ2 = TZ2
                    BSX2 = SX2
                    BSY2 = SY2
                    BSZ2 = SZ2
                    BNX2 = NX2
                    BNY2 = NY2
                    BNZ2 = NZ2
                End If
            Next U2
            RX = -BPX2 + R0
            RY = -BPY2 * Cos(XX1) + BPZ2 * Sin(XX1)
            RAD2 = Sqrt(RX * RX + RY * RY)
            ' If no U2 sample came closer than R0, CORRBEST, GAPU, BFAC1 and the recorded gear-2
            ' point still come from the U1 sweep. This line then reproduces the CORR computed
            ' after that sweep.
            CORR = CORRBEST + GAPU / (RAD2 * BFAC1)
            ' DU12 is zero while the U2 = U1 tie holds. After the free U2 sweep it measures how
            ' far the sweep moved U2.
            DU12 = U2BEST - U1BEST

            ' KAMIAI12C adds A2 to this parameter when PHI_2 is 1 or 2. Shifting the range by -A2
            ' makes COSK itself run from T1MIN to T1MAX. KAMIAI12C2 adds its own table's offset,
            ' B2 here, to T2 in the same way.
            If ITER = 1 Then
                Select Case PHI_2
                    Case 1
                        ' Example: T1MIN 0.1, T1MAX 0.5 and A2 0.2 give a sweep from -0.1 to 0.3.
                        ' KAMIAI12C's parameter COSK = T1 + A2 then runs from 0.1 to 0.5.
                        T1FROM = T1MIN - A2
                        T1TO = T1MAX - A2
                        T2FROM = T2MIN - B2
                        T2TO = T2MAX - B2
                        DIV3 = STEPDIV * 20
                        DIV4 = STEPDIV * 20
                End Select
            End If
            ' Later passes size this first T sweep with XI3C·20 divisions, while the three T
            ' sweeps after it use STEPDIV·20. The two settings therefore control different
            ' resolutions within one pass.
            If ITER <> 1 Then
                T1FROM = T1CEN - 1 * T1SPAN
                T1TO = T1CEN + 1 * T1SPAN
                T2FROM = T2CEN - 1 * T2SPAN
                T2TO = T2CEN + 1 * T2SPAN
                DIV3 = XI3C * 20
                DIV4 = XI3C * 20
            End If
            T1STEP = (T1TO - T1FROM) / DIV3
            T2STEP = (T2TO - T2FROM) / DIV4
            MINDISTT = R0
            MAXCOSNT = 0
            ' The T1 sweep moves both gears at once: T2 follows T1 through the ratio tie below, so
            ' the pair keeps the conjugate relation while the alignment is searched.
            For T1 = T1FROM To T1TO Step T1STEP
                MINDISTT2 = R0
                MAXCOSNT2 = 0
                ' Ties gear 2's parameter to gear 1's by the ratio DCC. Example: DCC 2, T1 0.4
                ' gives T2 -0.2.
                T2 = -T1 / DCC
                U1 = U1BEST + SLOPE3 * (T1 - T1BEST)
                U2 = U2BEST + SLOPE4 * (T2 - T2BEST)
                Dim PRM5(130) As Double
                PRM5(5) = U1
                PRM5(6) = T1
                PRM5(7) = THETA
                PRM5(20) = U1MIN
                PRM5(21) = U1MAX
                PRM5(22) = T1MIN
                PRM5(23) = T1MAX
                PRM5(30) = RA10
                PRM5(31) = RA11
                PRM5(32) = RA1
                PRM5(33) = RA28
                PRM5(34) = RA12
                PRM5(35) = RA13
                PRM5(36) = RA14
                PRM5(37) = RA15
                PRM5(38) = RA16
                PRM5(39) = RA17
                PRM5(40) = RA18
                PRM5(41) = RA19
                PRM5(42) = RA29
                PRM5(43) = RA30
                PRM5(8) = RA31
                PRM5(9) = PHIBH
                KAMIAI12C(PRM5)
                PX1 = PRM5(51)
                PY1 = PRM5(52)
                PZ1 = PRM5(53)
                TX1 = PRM5(78)
                TY1 = PRM5(79)
                TZ1 = PRM5(80)
                SX1 = PRM5(82)
                SY1 = PRM5(83)
                SZ1 = PRM5(84)
                NX1 = PRM5(125)
                NY1 = PRM5(126)
                NZ1 = PRM5(127)
                A1X = PRM5(41)
                A1Y = PRM5(42)
                A1Z = PRM5(43)
                B1X = PRM5(120)
                B1Y = PRM5(121)
                B1Z = PRM5(122)
                C1X = PRM5(44)
                C1Y = PRM5(45)
                C1Z = PRM5(46)
                D1X = PRM5(47)
                D1Y = PRM5(48)
                D1Z = PRM5(49)
                FAC1 = PRM5(128)
                Dim PRM6(130) As Double
                PRM6(5) = U2
                PRM6(6) = T2
                PRM6(124) = CORR
                PRM6(20) = U2MIN
                PRM6(21) = U2MAX
                PRM6(22) = T2MIN
                PRM6(23) = T2MAX
                PRM6(30) = RB10
                PRM6(31) = RB11
                PRM6(32) = RB1
                PRM6(33) = RB28
                PRM6(34) = RB12
                PRM6(35) = RB13
                PRM6(36) = RB14
                PRM6(37) = RB15
                PRM6(38) = RB16
                PRM6(39) = RB17
                PRM6(40) = RB18
                PRM6(41) = RB19
                PRM6(42) = RB29
                PRM6(43) = RB30
                PRM6(8) = RB31
                PRM6(9) = RB32
                KAMIAI12C2(PRM6)
                PX2 = PRM6(51)
                PY2 = PRM6(52)
                PZ2 = PRM6(53)
                TX2 = PRM6(78)
                TY2 = PRM6(79)
                TZ2 = PRM6(80)
                SX2 = PRM6(82)
                SY2 = PRM6(83)
                SZ2 = PRM6(84)
                NX2 = PRM6(125)
                NY2 = PRM6(126)
                NZ2 = PRM6(127)
                DIST = Sqrt((PX2 - PX1) ^ 2 + (PY2 - PY1) ^ 2 + (PZ2 - PZ1) ^ 2)
                COSN = Abs(NX1 * NX2 + NY1 * NY2 + NZ1 * NZ2)
                GAP = (PX2 - PX1) * NX1 + (PY2 - PY1) * NY1 + (PZ2 - PZ1) * NZ1
                ' MAXCOSNT starts at 0, so the first sample with any nonzero alignment is taken. A
                ' NaN COSN never compares greater, so samples where a normal came out NaN are
                ' passed over.
                If MAXCOSNT < COSN Then
                    DISTT = DIST
                    GAPT = GAP
                    COSNT = COSN
                    MINDISTT = DIST
                    MAXCOSNT = COSN
                    CORRBEST = CORR
                    U1BEST = U1
                    U2BEST = U2
                    T1BEST = T1
                    T2BEST = T2
                    BPX1 = PX1
                    BPY1 = PY1
                    BPZ1 = PZ1
                    BTX1 = TX1
                    BTY1 = TY1
                    BTZ1 = TZ1
                    BSX1 = SX1
                    BSY1 = SY1
                    BSZ1 = SZ1
                    BNX1 = NX1
                    BNY1 = NY1
                    BNZ1 = NZ1
                    BA1X = A1X
                    BA1Y = A1Y
                    BA1Z = A1Z
                    BB1X = B1X
                    BB1Y = B1Y
                    BB1Z = B1Z
                    BC1X = C1X
                    BC1Y = C1Y
                    BC1Z = C1Z
                    BD1X = D1X
                    BD1Y = D1Y
                    BD1Z = D1Z
                    BFAC1 = FAC1
                    ' NA1 to ND1 are squared lengths of the recorded direction vectors. NA1, NB1
                    ' and NC1 are 1 for the unit vectors KAMIAI12C returns, unless a zero velocity
                    ' made them NaN.
                    NA1 = BA1X ^ 2 + BA1Y ^ 2 + BA1Z ^ 2
                    NB1 = BB1X ^ 2 + BB1Y ^ 2 + BB1Z ^ 2
                    NC1 = BC1X ^ 2 + BC1Y ^ 2 + BC1Z ^ 2
                    ' D1 is the sliding direction crossed with the unit normal, so ND1 = 1 -
                    ' (U3·n)². Example: a sliding direction at 60 degrees to the normal gives 1 -
                    ' 0.25 = 0.75.
                    ND1 = BD1X ^ 2 + BD1Y ^ 2 + BD1Z ^ 2
                    BPX2 = PX2
                    BPY2 = PY2
                    BPZ2 = PZ2
                    BNX2 = NX2
                    BNY2 = NY2
                    BNZ2 = NZ2
                    BTX2 = TX2
                    BTY2 = TY2
                    BTZ2 = TZ2
                    BSX2 = SX2
                    BSY2 = SY2
                    BSZ2 = SZ2
                End If
            Next T1
            RX = -BPX2 + R0
            RY = -BPY2 * Cos(XX1) + BPZ2 * Sin(XX1)
            RAD2 = Sqrt(RX * RX + RY * RY)
            ' After this alignment sweep the correction uses the gap of the best-aligned sample,
            ' which need not be the closest. The free sweeps that follow use the closest sample's
            ' gap instead.
            CORR = CORRBEST + GAPT / (RAD2 * BFAC1)

            If ITER = 1 Then
                Select Case PHI_2
                    Case 1
                        T1FROM = T1MIN - A2
                        T1TO = T1MAX - A2
                        T2FROM = T2MIN - B2
                        T2TO = T2MAX - B2
                        DIV3 = STEPDIV * 20
                        DIV4 = STEPDIV * 20
                End Select
            End If
            If ITER <> 1 Then
                T1FROM = T1CEN - 1 * T1SPAN
                T1TO = T1CEN + 1 * T1SPAN
                T2FROM = T2CEN - 1 * T2SPAN
                T2TO = T2CEN + 1 * T2SPAN
                ' In the T sweeps after the first pair the refined window uses STEPDIV, not XI3C,
                ' for its divisions.
                DIV3 = STEPDIV * 20
                DIV4 = STEPDIV * 20
            End If
            T1STEP = (T1TO - T1FROM) / DIV3
            T2STEP = (T2TO - T2FROM) / DIV4
            MINDISTT = R0
            MAXCOSNT = 0
            T1 = T1BEST
            MINDISTT2 = R0
            MAXCOSNT2 = 0
            ' This free T2 sweep runs at the CORR set after the tied T1 sweep. Its closest sample
            ' supplies the gap for the next CORR update.
            For T2 = T2FROM To T2TO Step T2STEP
                U1 = U1BEST + SLOPE3 * (T1 - T1BEST)
                U2 = U2BEST + SLOPE4 * (T2 - T2BEST)
                Dim PRM7(130) As Double
                PRM7(5) = U1
                PRM7(6) = T1
                PRM7(7) = THETA
                PRM7(20) = U1MIN
                PRM7(21) = U1MAX
                PRM7(22) = T1MIN
                PRM7(23) = T1MAX
                PRM7(30) = RA10
                PRM7(31) = RA11
                PRM7(32) = RA1
                PRM7(33) = RA28
                PRM7(34) = RA12
                PRM7(35) = RA13
                PRM7(36) = RA14
                PRM7(37) = RA15
                PRM7(38) = RA16
                PRM7(39) = RA17
                PRM7(40) = RA18
                PRM7(41) = RA19
                PRM7(42) = RA29
                PRM7(43) = RA30
                PRM7(8) = RA31
                PRM7(9) = PHIBH
                KAMIAI12C(PRM7)
                PX1 = PRM7(51)
                PY1 = PRM7(52)
                PZ1 = PRM7(53)
                TX1 = PRM7(78)
                TY1 = PRM7(79)
                TZ1 = PRM7(80)
                SX1 = PRM7(82)
                SY1 = PRM7(83)
                SZ1 = PRM7(84)
                NX1 = PRM7(125)
                NY1 = PRM7(126)
                NZ1 = PRM7(127)
                A1X = PRM7(41)
                A1Y = PRM7(42)
                A1Z = PRM7(43)
                B1X = PRM7(120)
                B1Y = PRM7(121)
                B1Z = PRM7(122)
                C1X = PRM7(44)
                C1Y = PRM7(45)
                C1Z = PRM7(46)
                D1X = PRM7(47)
                D1Y = PRM7(48)
                D1Z = PRM7(49)
                FAC1 = PRM7(128)
                Dim PRM8(130) As Double
                PRM8(5) = U2
                PRM8(6) = T2
                PRM8(124) = CORR
                PRM8(20) = U2MIN
                PRM8(21) = U2MAX
                PRM8(22) = T2MIN
                PRM8(23) = T2MAX
                PRM8(30) = RB10
                PRM8(31) = RB11
                PRM8(32) = RB1
                PRM8(33) = RB28
                PRM8(34) = RB12
                PRM8(35) = RB13
                PRM8(36) = RB14
                PRM8(37) = RB15
                PRM8(38) = RB16
                PRM8(39) = RB17
                PRM8(40) = RB18
                PRM8(41) = RB19
                PRM8(42) = RB29
                PRM8(43) = RB30
                PRM8(8) = RB31
                PRM8(9) = RB32
                KAMIAI12C2(PRM8)
                PX2 = PRM8(51)
                PY2 = PRM8(52)
                PZ2 = PRM8(53)
                TX2 = PRM8(78)
                TY2 = PRM8(79)
                TZ2 = PRM8(80)
                SX2 = PRM8(82)
                SY2 = PRM8(83)
                SZ2 = PRM8(84)
                NX2 = PRM8(125)
                NY2 = PRM8(126)
                NZ2 = PRM8(127)
                DIST = Sqrt((PX2 - PX1) ^ 2 + (PY2 - PY1) ^ 2 + (PZ2 - PZ1) ^ 2)
                COSN = Abs(NX1 * NX2 + NY1 * NY2 + NZ1 * NZ2)
                GAP = (PX2 - PX1) * NX1 + (PY2 - PY1) * NY1 + (PZ2 - PZ1) * NZ1
                ' The test MINDISTT > DIST is false for a NaN distance, so a sample whose point
                ' came out NaN never becomes the closest. If every sample is NaN or farther than
                ' R0, the bests from the tied T1 sweep stand.
                If MINDISTT > DIST Then
                    DISTT = DIST
                    GAPT = GAP
                    COSNT = COSN
                    MINDISTT = DIST
                    MAXCOSNT = COSN
                    CORRBEST = CORR
                    U1BEST = U1
                    U2BEST = U2
                    T1BEST = T1
                    T2BEST = T2
                    BPX1 = PX1
                    BPY1 = PY1
                    BPZ1 = PZ1
                    BTX1 = TX1
                    BTY1 = TY1
                    BTZ1 = TZ1
                    BSX1 = SX1
                    BSY1 = SY1
                    BSZ1 = SZ1
                    BNX1 = NX1
                    BNY1 = NY1
                    BNZ1 = NZ1
                    BA1X = A1X
                    BA1Y = A1Y
                    BA1Z = A1Z
                    BB1X = B1X
                    BB1Y = B1Y
                    BB1Z = B1Z
                    BC1X = C1X
                    BC1Y = C1Y
                    BC1Z = C1Z
                    BD1X = D1X
                    BD1Y = D1Y
                    BD1Z = D1Z
                    BFAC1 = FAC1
                    BPX2 = PX2
                    BPY2 = PY2
                    BPZ2 = PZ2
                    BTX2 = TX2
                    BTY2 = TY2
                    BTZ2 = TZ2
                    BSX2 = SX2
                    BSY2 = SY2
                    BSZ2 = SZ2
                    BNX2 = NX2
                    BNY2 = NY2
                    BNZ2 = NZ2
                End If
            Next T2
            RX = -BPX2 + R0
            RY = -BPY2 * Cos(XX1) + BPZ2 * Sin(XX1)
            RAD2 = Sqrt(RX * RX + RY * RY)
            CORR = CORRBEST + GAPT / (RAD2 * BFAC1)
            ' DT12 is zero while T2BEST still satisfies the T2 = -T1/DCC tie. After the free T2
            ' sweep it measures the departure from it.
            DT12 = T2BEST + T1BEST / DCC

            If ITER = 1 Then
                Select Case PHI_2
                    Case 1
                        T1FROM = T1MIN - A2
                        T1TO = T1MAX - A2
                        T2FROM = T2MIN - B2
                        T2TO = T2MAX - B2
                        DIV3 = STEPDIV * 20
                        DIV4 = STEPDIV * 20
                End Select
            End If
            If ITER <> 1 Then
                T1FROM = T1CEN - 1 * T1SPAN
                T1TO = T1CEN + 1 * T1SPAN
                T2FROM = T2CEN - 1 * T2SPAN
                T2TO = T2CEN + 1 * T2SPAN
                DIV3 = STEPDIV * 20
                DIV4 = STEPDIV * 20
            End If
            T1STEP = (T1TO - T1FROM) / DIV3
            T2STEP = (T2TO - T2FROM) / DIV4
            MINDISTT = R0
            MAXCOSNT = 0
            ' The second tied T1 sweep and free T2 sweep repeat the pair around the new bests and
            ' the CORR just updated. Each pass therefore refines the gear-2 rotation twice through
            ' the T parameters.
            For T1 = T1FROM To T1TO Step T1STEP
                MINDISTT2 = R0
                MAXCOSNT2 = 0
                T2 = -T1 / DCC
                U1 = U1BEST + SLOPE3 * (T1 - T1BEST)
                U2 = U2BEST + SLOPE4 * (T2 - T2BEST)
                Dim PRM9(130) As Double
                PRM9(5) = U1
                PRM9(6) = T1
                PRM9(7) = THETA
                PRM9(20) = U1MIN
                PRM9(21) = U1MAX
                PRM9(22) = T1MIN
                PRM9(23) = T1MAX
                PRM9(30) = RA10
                PRM9(31) = RA11
                PRM9(32) = RA1
                PRM9(33) = RA28
                PRM9(34) = RA12
                PRM9(35) = RA13
                PRM9(36) = RA14
                PRM9(37) = RA15
                PRM9(38) = RA16
                PRM9(39) = RA17
                PRM9(40) = RA18
                PRM9(41) = RA19
                PRM9(42) = RA29
                PRM9(43) = RA30
                PRM9(8) = RA31
                PRM9(9) = PHIBH
                KAMIAI12C(PRM9)
                PX1 = PRM9(51)
                PY1 = PRM9(52)
                PZ1 = PRM9(53)
                TX1 = PRM9(78)
                TY1 = PRM9(79)
                TZ1 = PRM9(80)
                SX1 = PRM9(82)
                SY1 = PRM9(83)
                SZ1 = PRM9(84)
                NX1 = PRM9(125)
                NY1 = PRM9(126)
                NZ1 = PRM9(127)
                A1X = PRM9(41)
                A1Y = PRM9(42)
                A1Z = PRM9(43)
                B1X = PRM9(120)
                B1Y = PRM9(121)
                B1Z = PRM9(122)
                C1X = PRM9(44)
                C1Y = PRM9(45)
                C1Z = PRM9(46)
                D1X = PRM9(47)
                D1Y = PRM9(48)
                D1Z = PRM9(49)
                FAC1 = PRM9(128)
                Dim PRM10(130) As Double
                PRM10(5) = U2
                PRM10(6) = T2
                PRM10(124) = CORR
                PRM10(20) = U2MIN
                PRM10(21) = U2MAX
                PRM10(22) = T2MIN
                PRM10(23) = T2MAX
                PRM10(30) = RB10
                PRM10(31) = RB11
                PRM10(32) = RB1
                PRM10(33) = RB28
                PRM10(34) = RB12
                PRM10(35) = RB13
                PRM10(36) = RB14
                PRM10(37) = RB15
                PRM10(38) = RB16
                PRM10(39) = RB17
                PRM10(40) = RB18
                PRM10(41) = RB19
                PRM10(42) = RB29
                PRM10(43) = RB30
                PRM10(8) = RB31
                PRM10(9) = RB32
                KAMIAI12C2(PRM10)
                PX2 = PRM10(51)
                PY2 = PRM10(52)
                PZ2 = PRM10(53)
                TX2 = PRM10(78)
                TY2 = PRM10(79)
                TZ2 = PRM10(80)
                SX2 = PRM10(82)
                SY2 = PRM10(83)
                SZ2 = PRM10(84)
                NX2 = PRM10(125)
                NY2 = PRM10(126)
                NZ2 = PRM10(127)
                DIST = Sqrt((PX2 - PX1) ^ 2 + (PY2 - PY1) ^ 2 + (PZ2 - PZ1) ^ 2)
                COSN = Abs(NX1 * NX2 + NY1 * NY2 + NZ1 * NZ2)
                GAP = (PX2 - PX1) * NX1 + (PY2 - PY1) * NY1 + (PZ2 - PZ1) * NZ1
                If MAXCOSNT < COSN Then
                    DISTT = DIST
                    GAPT = GAP
                    COSNT = COSN
                    MINDISTT = DIST
                    MAXCOSNT = COSN
                    CORRBEST = CORR
                    U1BEST = U1
                    U2BEST = U2
                    T1BEST = T1
                    T2BEST = T2
                    BPX1 = PX1
                    BPY1 = PY1
                    BPZ1 = PZ1
                    BTX1 = TX1
                    BTY1 = TY1
                    BTZ1 = TZ1
                    BSX1 = SX1
                    BSY1 = SY1
                    BSZ1 = SZ1
                    BNX1 = NX1
                    BNY1 = NY1
                    BNZ1 = NZ1
                    BA1X = A1X
                    BA1Y = A1Y
                    BA1Z = A1Z
                    BB1X = B1X
                    BB1Y = B1Y
                    BB1Z = B1Z
                    BC1X = C1X
                    BC1Y = C1Y
                    BC1Z = C1Z
                    BD1X = D1X
                    BD1Y = D1Y
                    BD1Z = D1Z
                    BFAC1 = FAC1
                    NA1 = BA1X ^ 2 + BA1Y ^ 2 + BA1Z ^ 2
                    NB1 = BB1X ^ 2 + BB1Y ^ 2 + BB1Z ^ 2
                    NC1 = BC1X ^ 2 + BC1Y ^ 2 + BC1Z ^ 2
                    ND1 = BD1X ^ 2 + BD1Y ^ 2 + BD1Z ^ 2
                    BPX2 = PX2
                    BPY2 = PY2
                    BPZ2 = PZ2
                    BNX2 = NX2
                    BNY2 = NY2
                    BNZ2 = NZ2
                    BTX2 = TX2
                    BTY2 = TY2
                    BTZ2 = TZ2
                    BSX2 = SX2
                    BSY2 = SY2
                    BSZ2 = SZ2
                End If
            Next T1
            RX = -BPX2 + R0
            RY = -BPY2 * Cos(XX1) + BPZ2 * Sin(XX1)
            RAD2 = Sqrt(RX * RX + RY * RY)
            CORR = CORRBEST + GAPT / (RAD2 * BFAC1)

            If ITER = 1 Then
                Select Case PHI_2
                    Case 1
                        T1FROM = T1MIN - A2
                        T1TO = T1MAX - A2
                        T2FROM = T2MIN - B2
                        T2TO = T2MAX - B2
                        DIV3 = STEPDIV * 20
                        DIV4 = STEPDIV * 20
                End Select
            End If
            If ITER <> 1 Then
                T1FROM = T1CEN - 1 * T1SPAN
                T1TO = T1CEN + 1 * T1SPAN
                T2FROM = T2CEN - 1 * T2SPAN
                T2TO = T2CEN + 1 * T2SPAN
                DIV3 = STEPDIV * 20
                DIV4 = STEPDIV * 20
            End If
            T1STEP = (T1TO - T1FROM) / DIV3
            T2STEP = (T2TO - T2FROM) / DIV4
            MINDISTT = R0
            MAXCOSNT = 0
            T1 = T1BEST
            MINDISTT2 = R0
            MAXCOSNT2 = 0
            ' The final acceptance test after the loop also reads DISTT and COSNT. So the closest
            ' sample of this sweep, in the last pass run, decides pass or fail, even when the loop
            ' ends without meeting the tighter early-exit limits.
            For T2 = T2FROM To T2TO Step T2STEP
                U1 = U1BEST + SLOPE3 * (T1 - T1BEST)
                U2 = U2BEST + SLOPE4 * (T2 - T2BEST)
                Dim PRM11(130) As Double
                PRM11(5) = U1
                PRM11(6) = T1
                PRM11(7) = THETA
                PRM11(20) = U1MIN
                PRM11(21) = U1MAX
                PRM11(22) = T1MIN
                PRM11(23) = T1MAX
                PRM11(30) = RA10
                PRM11(31) = RA11
                PRM11(32) = RA1
                PRM11(33) = RA28
                PRM11(34) = RA12
                PRM11(35) = RA13
                PRM11(36) = RA14
                PRM11(37) = RA15
                PRM11(38) = RA16
                PRM11(39) = RA17
                PRM11(40) = RA18
                PRM11(41) = RA19
                PRM11(42) = RA29
                PRM11(43) = RA30
                PRM11(8) = RA31
                PRM11(9) = PHIBH
                KAMIAI12C(PRM11)
                PX1 = PRM11(51)
                PY1 = PRM11(52)
                PZ1 = PRM11(53)
                TX1 = PRM11(78)
                TY1 = PRM11(79)
                TZ1 = PRM11(80)
                SX1 = PRM11(82)
                SY1 = PRM11(83)
                SZ1 = PRM11(84)
                NX1 = PRM11(125)
                NY1 = PRM11(126)
                NZ1 = PRM11(127)
                A1X = PRM11(41)
                A1Y = PRM11(42)
                A1Z = PRM11(43)
                B1X = PRM11(120)
                B1Y = PRM11(121)
                B1Z = PRM11(122)
                C1X = PRM11(44)
                C1Y = PRM11(45)
                C1Z = PRM11(46)
                D1X = PRM11(47)
                D1Y = PRM11(48)
                D1Z = PRM11(49)
                FAC1 = PRM11(128)
                Dim PRM12(130) As Double
                PRM12(5) = U2
                PRM12(6) = T2
                PRM12(124) = CORR
                PRM12(20) = U2MIN
                PRM12(21) = U2MAX
                PRM12(22) = T2MIN
                PRM12(23) = T2MAX
                PRM12(30) = RB10
                PRM12(31) = RB11
                PRM12(32) = RB1
                PRM12(33) = RB28
                PRM12(34) = RB12
                PRM12(35) = RB13
                PRM12(36) = RB14
                PRM12(37) = RB15
                PRM12(38) = RB16
                PRM12(39) = RB17
                PRM12(40) = RB18
                PRM12(41) = RB19
                PRM12(42) = RB29
                PRM12(43) = RB30
                PRM12(8) = RB31
                PRM12(9) = RB32
                KAMIAI12C2(PRM12)
                PX2 = PRM12(51)
                PY2 = PRM12(52)
                PZ2 = PRM12(53)
                TX2 = PRM12(78)
                TY2 = PRM12(79)
                TZ2 = PRM12(80)
                SX2 = PRM12(82)
                SY2 = PRM12(83)
                SZ2 = PRM12(84)
                NX2 = PRM12(125)
                NY2 = PRM12(126)
                NZ2 = PRM12(127)
                DIST = Sqrt((PX2 - PX1) ^ 2 + (PY2 - PY1) ^ 2 + (PZ2 - PZ1) ^ 2)
                COSN = Abs(NX1 * NX2 + NY1 * NY2 + NZ1 * NZ2)
                GAP = (PX2 - PX1) * NX1 + (PY2 - PY1) * NY1 + (PZ2 - PZ1) * NZ1
                If MINDISTT > DIST Then
                    DISTT = DIST
                    GAPT = GAP
                    COSNT = COSN
                    MINDISTT = DIST
                    MAXCOSNT = COSN
                    CORRBEST = CORR
                    U1BEST = U1
                    U2BEST = U2
                    T1BEST = T1
                    T2BEST = T2
                    BPX1 = PX1
                    BPY1 = PY1
                    BPZ1 = PZ1
                    BTX1 = TX1
                    BTY1 = TY1
                    BTZ1 = TZ1
                    BSX1 = SX1
                    BSY1 = SY1
                    BSZ1 = SZ1
                    BNX1 = NX1
                    BNY1 = NY1
                    BNZ1 = NZ1
                    BA1X = A1X
                    BA1Y = A1Y
                    BA1Z = A1Z
                    BB1X = B1X
                    BB1Y = B1Y
                    BB1Z = B1Z
                    BC1X = C1X
                    BC1Y = C1Y
                    BC1Z = C1Z
                    BD1X = D1X
                    BD1Y = D1Y
                    BD1Z = D1Z
                    BFAC1 = FAC1
                    BPX2 = PX2
                    BPY2 = PY2
                    BPZ2 = PZ2
                    BTX2 = TX2
                    BTY2 = TY2
                    BTZ2 = TZ2
                    BSX2 = SX2
                    BSY2 = SY2
                    BSZ2 = SZ2
                    BNX2 = NX2
                    BNY2 = NY2
                    BNZ2 = NZ2
                End If
            Next T2
            RX = -BPX2 + R0
            RY = -BPY2 * Cos(XX1) + BPZ2 * Sin(XX1)
            RAD2 = Sqrt(RX * RX + RY * RY)
            CORR = CORRBEST + GAPT / (RAD2 * BFAC1)
            DT12 = T2BEST + T1BEST / DCC

            ' The next pass searches ±one current step around the best point, so each pass narrows
            ' the window.
            U1CEN = U1BEST
            U2CEN = U2BEST
            T1CEN = T1BEST
            T2CEN = T2BEST
            ' T spans come from the last T sweeps, which used STEPDIV·20 divisions. Example: a T
            ' range of 0.4 with STEPDIV 5 gives a step of 0.004, so the next T windows are centre
            ' ± 0.004.
            U1SPAN = U1STEP
            U2SPAN = U2STEP
            T1SPAN = T1STEP
            T2SPAN = T2STEP
            DIV1 = 10
            DIV2 = 10
            DIV3 = 10
            DIV4 = 10
            ' The loop stops early only under tolerances ten times tighter than the final test.
            ' Example: TOLDIST 0.01 gives 0.001. TOLCOS 0.99 gives 1 - 0.1·0.01 = 0.999.
            TOLD = 0.1 * TOLDIST
            TOLC = 1 - 0.1 * (1 - TOLCOS)
            ' Both the distance and the alignment must pass. DISTT and COSNT come from the last T2
            ' sweep.
            If TOLD > DISTT And TOLC < COSNT Then
                Exit For
            End If
        Next ITER

        ' Records the found rotation as an offset from the conjugate angle -THETA/DCC, for the
        ' next call's starting CORR.
        CORR = CORRBEST
        NITER = NITER0
        ' Example: THETA 0.1 and DCC 2 give a base of -0.05. A found CORR of -0.048 stores an
        ' offset of 0.002, and a next call at THETA 0.12 then starts from -0.06 + 0.002 = -0.058.
        CORRBASE = -THETA / DCC
        CORROFS = CORR - CORRBASE
        ' At the start of a cycle no offset is stored, so the next call begins at the plain
        ' conjugate angle.
        If Abs(THETA) < PITCHANG / 100 Then
            CORROFS = 0
        End If
        ' DU1NEW is the whole move of the best U1 since the previous call, including the predicted
        ' shift added at entry. This is because U1BEST was shifted before the search, and U1PREV
        ' is the previous call's final best.
        DU1NEW = U1BEST - U1PREV
        DU2NEW = U2BEST - U2PREV
        DT1NEW = T1BEST - T1PREV
        DT2NEW = T2BEST - T2PREV
        DDU1 = DU1NEW - DU1PREV
        DDU2 = DU2NEW - DU2PREV
        DDT1 = DT1NEW - DT1PREV
        DDT2 = DT2NEW - DT2PREV
        ' Second-order prediction: next step = last step + (last step - step before). Example:
        ' steps 0.10 then 0.12 give DDU1 = 0.02 and DU1 = 0.14.
        DU1 = DU1NEW + DDU1
        DU2 = DU2NEW + DDU2
        DT1 = DT1NEW + DDT1
        DT2 = DT2NEW + DDT2
        ' At the start of a mesh cycle (THETA within 1% of a pitch of zero) the step is built from
        ' one pitch of rotation in the PREVDIR direction, not from history. DANG2 = -DANG/DCC is
        ' the matching turn of gear 2.
        If Abs(THETA) < PITCHANG / 100 Then
            ' A PREVDIR of exactly zero counts as positive and gives a forward pitch step.
            If PREVDIR < 0 Then
                DANG = -PITCHANG
            Else
                DANG = PITCHANG
            End If
            ' Example: PITCHANG 0.2 and DCC 2 give DANG 0.2 and DANG2 -0.1, a turn of gear 2 in
            ' the opposite sense.
            DANG2 = -DANG / DCC
            ' Distance of the gear-1 contact point from the z axis, gear 1's axis of rotation.
            RAD1 = Sqrt(BPX1 ^ 2 + BPY1 ^ 2)
            ' V1 is the arc that gear 1's contact point travels in DANG, along its unit velocity
            ' direction BA1. Example: RAD1 30 and DANG 0.2 give V1S = 6.
            V1S = RAD1 * DANG
            V1X = V1S * BA1X
            V1Y = V1S * BA1Y
            V1Z = V1S * BA1Z
            RX = -BPX2 + R0
            RY = -BPY2 * Cos(XX1) + BPZ2 * Sin(XX1)
            RAD2 = Sqrt(RX ^ 2 + RY ^ 2)
            ' With DANG2 = -DANG/DCC, V2S equals RAD2·DANG/DCC, gear 2's arc along its own
            ' velocity direction BB1. Example: RAD2 60, DANG 0.2 and DCC 2 give V2S = 6, the same
            ' length as V1S in the example above.
            V2S = -RAD2 * DANG2
            V2X = V2S * BB1X
            V2Y = V2S * BB1Y
            V2Z = V2S * BB1Z
            ' VN is V1's component along the gear-1 normal.
            VN = V1X * BNX1 + V1Y * BNY1 + V1Z * BNZ1
            VNX = VN * BNX1
            VNY = VN * BNY1
            VNZ = VN * BNZ1
            ' W1 = (V1·n)n - V1, the negated in-plane part of V1. If V1 lies along the normal, W1
            ' is zero and E1 becomes NaN.
            W1X = VNX - V1X
            W1Y = VNY - V1Y
            W1Z = VNZ - V1Z
            ' W1's length equals |V1| times the sine of V1's angle to the normal. Example: V1 =
            ' (3, 0, 0) and n = (0.6, 0.8, 0) give VN 1.8, W1 = (-1.92, 1.44, 0) and a length of
            ' 2.4.
            W1 = Sqrt(W1X ^ 2 + W1Y ^ 2 + W1Z ^ 2)
            E1X = W1X / W1
            E1Y = W1Y / W1
            E1Z = W1Z / W1
            ' Removes V1's normal component, not V2's, from V2.
            W2X = VNX - V2X
            W2Y = VNY - V2Y
            W2Z = VNZ - V2Z
            ' A zero W2 gives 0/0 in E2 and NaN steps for gear 2, just as for gear 1.
            W2 = Sqrt(W2X ^ 2 + W2Y ^ 2 + W2Z ^ 2)
            E2X = W2X / W2
            E2Y = W2Y / W2
            E2Z = W2Z / W2
            ' Solves for surface steps (SOLU1 along T, SOLT1 along S) whose combination best
            ' matches W1·E1 in the tangent plane. These are the 2×2 normal equations: [T·T, T·S;
            ' T·S, S·S]·[u; t] = W1·[E·T; E·S].
            Q1 = E1X * BSX1 + E1Y * BSY1 + E1Z * BSZ1
            Q2 = BTX1 * BTX1 + BTY1 * BTY1 + BTZ1 * BTZ1
            Q3 = E1X * BTX1 + E1Y * BTY1 + E1Z * BTZ1
            Q4 = BTX1 * BSX1 + BTY1 * BSY1 + BTZ1 * BSZ1
            Q5 = BSX1 * BSX1 + BSY1 * BSY1 + BSZ1 * BSZ1
            Q6 = Q4
            ' Cramer's rule. The denominator is the Gram determinant T·T·S·S - (T·S)². It is zero
            ' when the tangents are parallel.
            SOLT1 = (W1 * Q1 * Q2 - W1 * Q3 * Q4) / (Q5 * Q2 - Q6 * Q4)
            ' This back-substitutes into the first equation. Example: orthonormal tangents (Q2 =
            ' Q5 = 1, Q4 = 0) give SOLT1 = W1·(E1·S) and SOLU1 = W1·(E1·T), plain projections of
            ' the target onto each tangent.
            SOLU1 = (W1 * Q3 - SOLT1 * Q6) / Q2
            ' Gear 2's system is built the same way from W2, E2 and the tangents recorded from
            ' KAMIAI12C2. Those tangents are already in gear 1's frame, so all four steps come
            ' from vectors in one frame.
            Q7 = E2X * BSX2 + E2Y * BSY2 + E2Z * BSZ2
            Q8 = BTX2 * BTX2 + BTY2 * BTY2 + BTZ2 * BTZ2
            Q9 = E2X * BTX2 + E2Y * BTY2 + E2Z * BTZ2
            Q10 = BTX2 * BSX2 + BTY2 * BSY2 + BTZ2 * BSZ2
            Q11 = BSX2 * BSX2 + BSY2 * BSY2 + BSZ2 * BSZ2
            Q12 = Q10
            SOLT2 = (W2 * Q7 * Q8 - W2 * Q9 * Q10) / (Q11 * Q8 - Q12 * Q10)
            SOLU2 = (W2 * Q9 - SOLT2 * Q12) / Q8
            DU1 = 0
            DT1 = 0
            DU2 = 0
            DT2 = 0
            ' Only PHI_2 = 5 keeps the solved steps. Any other value leaves all four steps at
            ' zero.
            Select Case PHI_2
                Case 5
                    DU1 = SOLU1
                    DT1 = SOLT1
                    DU2 = SOLU2
                    DT2 = SOLT2
            End Select
        End If
        ' Within 1% of ±PITCHANG the plain last step is used, without the change-of-step term.
        If Abs(THETA - PITCHANG) < PITCHANG / 100 Then
            ' Example: PITCHANG 0.2 gives the windows |THETA - 0.2| < 0.002 and |THETA + 0.2| <
            ' 0.002, at one pitch either side of zero.
            DU1 = DU1NEW
            DT1 = DT1NEW
            DU2 = DU2NEW
            DT2 = DT2NEW
        End If
        If Abs(THETA + PITCHANG) < PITCHANG / 100 Then
            DU1 = DU1NEW
            DT1 = DT1NEW
            DU2 = DU2NEW
            DT2 = DT2NEW
        End If
        ' History advances whether or not the contact passed, so the next prediction uses this
        ' call's result.
        U1PREV = U1BEST
        U2PREV = U2BEST
        T1PREV = T1BEST
        T2PREV = T2BEST
        ' The PREV slots keep the raw moves, not the predicted steps, so the next DDU1 compares
        ' two actual moves.
        DU1PREV = DU1NEW
        DU2PREV = DU2NEW
        DT1PREV = DT1NEW
        DT2PREV = DT2NEW
        If Abs(THETA) < PITCHANG / 100 Then
            U1SAVE = U1RATE
            T1SAVE = DT1
            U2SAVE = U2RATE
            T2SAVE = DT2
        End If

        ' The final acceptance test reads its limits from TextBox174, 171 and 172, whichever
        ' option was chosen above. CDbl throws on text that is not a number.
        NITER = CDbl(My.Forms.HomeDetailSettings2Form.TextBox174.Text)
        TOLDIST = CDbl(My.Forms.HomeDetailSettings2Form.TextBox171.Text)
        TOLCOS = CDbl(My.Forms.HomeDetailSettings2Form.TextBox172.Text)
        ' FAIL starts at 0 on every call. Any miss of either limit marks the contact as failed.
        If TOLDIST < DISTT Or TOLCOS > COSNT Then
            FAIL = 1
        End If
        ' Output geometry is recomputed only when both limits are met.
        If TOLDIST < DISTT Or TOLCOS > COSNT Then
        Else
            ' The final geometry uses the bests from the last sweeps as they stand. T1 is still
            ' the raw search value, so for PHI_2 1 KAMIAI12C adds A2 to it as during the search.
            U1 = U1BEST
            U2 = U2BEST
            T1 = T1BEST
            T2 = T2BEST
            T2FIN = T2BEST
            ' KAMIAI12C needs only slots 5, 6 and 7 to give its result.
            Dim RES1(130) As Double
            RES1(5) = U1
            RES1(6) = T1
            RES1(7) = THETA
            KAMIAI12C(RES1)
            ' On success, slots 51-53 receive the gear-1 contact point after the THETA turn, in
            ' the same frame as the search.
            OUT51 = RES1(51)
            OUT52 = RES1(52)
            OUT53 = RES1(53)
            G1V54 = RES1(54)
            G1V55 = RES1(55)
            G1V56 = RES1(56)
            G1V57 = RES1(57)
            G1V58 = RES1(58)
            OUT59 = RES1(59)
            OUT60 = RES1(60)
            OUT61 = RES1(61)
            OUT62 = RES1(62)
            OUT63 = RES1(63)
            OUT64 = RES1(64)
            OUT65 = RES1(65)
            OUT66 = RES1(66)
            OUT67 = RES1(67)
            OUT68 = RES1(68)
            OUT69 = RES1(69)
            OUT70 = RES1(70)
            OUT71 = RES1(71)
            OUT72 = RES1(72)
            OUT73 = RES1(73)
            OUT74 = RES1(74)
            OUT75 = RES1(75)
            OUT76 = RES1(76)
            ' Slot 77 is ANG1 after any arc conversion, not the value passed in.
            ANGLE1 = RES1(77)
            OUT78 = RES1(78)
            OUT79 = RES1(79)
            OUT80 = RES1(80)
            OUT81 = RES1(81)
            OUT100 = RES1(100)
            OUT101 = RES1(101)
            OUT102 = RES1(102)
            OUT103 = RES1(103)
            OUT104 = RES1(104)
            OUT105 = RES1(105)
            OUT106 = RES1(106)
            OUT107 = RES1(107)
            OUT108 = RES1(108)
            OUT109 = RES1(109)
            OUT110 = RES1(110)
            OUT111 = RES1(111)
            OUT112 = RES1(112)
            OUT113 = RES1(113)
            OUT114 = RES1(114)
            OUT115 = RES1(115)
            OUT116 = RES1(116)
            OUT117 = RES1(117)
            G1V125 = RES1(125)
            G1V126 = RES1(126)
            G1V127 = RES1(127)
            ' Only slots 5, 6 and 124 shape KAMIAI12C2's result.
            Dim RES2(130) As Double
            RES2(5) = U2
            RES2(6) = T2
            ' CORR was set to CORRBEST after the loop, so gear 2 is rebuilt at the rotation
            ' recorded with the best sample, not the last corrected one.
            RES2(124) = CORR
            KAMIAI12C2(RES2)
            PX2 = RES2(51)
            PY2 = RES2(52)
            PZ2 = RES2(53)
            G2V54 = RES2(54)
            G2V55 = RES2(55)
            G2V56 = RES2(56)
            G2V57 = RES2(57)
            G2V58 = RES2(58)
            G2V59 = RES2(59)
            G2V60 = RES2(60)
            G2V61 = RES2(61)
            G2V62 = RES2(62)
            G2V63 = RES2(63)
            G2V64 = RES2(64)
            G2V65 = RES2(65)
            G2V66 = RES2(66)
            G2V67 = RES2(67)
            G2V68 = RES2(68)
            G2V69 = RES2(69)
            G2V70 = RES2(70)
            G2V71 = RES2(71)
            G2V72 = RES2(72)
            G2V73 = RES2(73)
            G2V74 = RES2(74)
            G2V75 = RES2(75)
            G2V76 = RES2(76)
            U2 = RES2(77)
            G2V78 = RES2(78)
            G2V79 = RES2(79)
            G2V80 = RES2(80)
            G2V81 = RES2(81)
            G2V100 = RES2(100)
            G2V101 = RES2(101)
            G2V102 = RES2(102)
            G2V103 = RES2(103)
            G2V104 = RES2(104)
            G2V105 = RES2(105)
            G2V106 = RES2(106)
            G2V107 = RES2(107)
            G2V108 = RES2(108)
            G2V109 = RES2(109)
            G2V110 = RES2(110)
            G2V111 = RES2(111)
            G2V112 = RES2(112)
            G2V113 = RES2(113)
            G2V114 = RES2(114)
            G2V115 = RES2(115)
            G2V116 = RES2(116)
            G2V117 = RES2(117)
            NX2 = RES2(125)
            NY2 = RES2(126)
            NZ2 = RES2(127)
            ' FAIL is always 0 inside this branch, because its only earlier assignment needs a
            ' missed limit. The range checks therefore run whenever both tolerances pass.
            If FAIL <> 1 Then
                ' The design table is read again because the load above replaced ZZ002 with
                ' element 152, XE3 with element 145 and ZZ402 with element 151. The checks need
                ' elements 132, 123 and 131.
                Dim 設計諸元2(300) As Double
                設計諸元2 = 設計諸元設計.Instance.諸元設計()
                ZZ002 = 設計諸元2(132)
                XEG4 = 設計諸元2(137)
                ZZ402 = 設計諸元2(131)
                XE3 = 設計諸元2(123)
                ' The radius of the unrotated gear-1 point (P1X, P1Y) must lie between about XEG4
                ' and ZZ002, with a 1% margin.
                HCHK = 0
                RCHK = 0
                ' The radius √(OUT115² + OUT116²) equals √(G8² + PHIBH²) from KAMIAI12C. Example:
                ' XEG4 40 and ZZ002 60 set thresholds of 40.4 and 59.4. A radius of 39 gives 1 and
                ' fails, 50 gives 0 and passes, and 60 gives 3 and fails.
                If XEG4 * 1.01 > Sqrt(OUT115 * OUT115 + OUT116 * OUT116) Then
                    HCHK = 1
                End If
                If XEG4 * 1.01 > Sqrt(OUT115 * OUT115 + OUT116 * OUT116) And ZZ002 * 0.99 < Sqrt(OUT115 * OUT115 + OUT116 * OUT116) Then
                    HCHK = 2
                End If
                ' Later assignments win, so 3 overrides 2 and 1.
                If ZZ002 * 0.99 < Sqrt(OUT115 * OUT115 + OUT116 * OUT116) Then
                    HCHK = 3
                End If
                ' The axial position P1Z must stay within 99% of half of C0. Example: C0 20 allows
                ' |z| ≤ 9.9.
                If -(C0 / 2) * 0.99 > OUT117 Then
                    ' Example: C0 20 gives limits of ±9.9. So z = -10 gives RCHK 1, z = 10 gives
                    ' 3, and z = 0 leaves 0 and passes.
                    RCHK = 1
                End If
                If -(C0 / 2) * 0.99 > OUT117 And C0 / 2 * 0.99 < OUT117 Then
                    RCHK = 2
                End If
                If C0 / 2 * 0.99 < OUT117 Then
                    RCHK = 3
                End If
                ' Only codes 1 and 3 fail the contact. Code 2 passes.
                If HCHK = 1 OrElse HCHK2 = 1 OrElse HCHK = 3 OrElse HCHK2 = 3 OrElse RCHK = 1 OrElse RCHK2 = 1 OrElse RCHK = 3 OrElse RCHK2 = 3 Then
                    ' A failure found here comes after the output geometry was computed. Unlike a
                    ' tolerance miss, the OUT values are written out even though slot 126 reads 1.
                    FAIL = 1
                Else
                    ' LASTDIR takes PREVDIR only on success. Otherwise the value read from slot
                    ' 138 is written back.
                    LASTDIR = PREVDIR
                    ' For PHI_2 5 or 7 the contact also fails when T1 - THETA falls outside T1BEST
                    ' ± T1TOL.
                    Select Case PHI_2
                        Case 5, 7
                            T1FROM = T1BEST - T1TOL
                            T1TO = T1BEST + T1TOL
                            If T1 - THETA < T1FROM Or T1TO < T1 - THETA Then
                                FAIL = 1
                            End If
                    End Select
                End If
            End If
        End If

        ' On failure the OUT values are never assigned and are written as zero. Slot 126 = 1 marks
        ' them.
        XKAMIAI(51) = OUT51
        XKAMIAI(52) = OUT52
        XKAMIAI(53) = OUT53
        ' Slot 54 always echoes THETA, and slot 57 echoes the COSK read from slot 6 at entry,
        ' whether or not the contact passed.
        XKAMIAI(54) = THETA
        XKAMIAI(57) = COSK
        ' ANGLE1 is the slot-5 input after a tolerance failure, or KAMIAI12C's converted ANG1 on
        ' success. It goes to both slot 58 and slot 77.
        XKAMIAI(58) = ANGLE1
        XKAMIAI(59) = OUT59
        XKAMIAI(60) = OUT60
        XKAMIAI(61) = OUT61
        ' OUT62 and OUT63 were loaded from slots 38 and 39 at entry. After a tolerance failure
        ' these two slots therefore carry those inputs rather than zero.
        XKAMIAI(62) = OUT62
        XKAMIAI(63) = OUT63
        XKAMIAI(64) = OUT64
        XKAMIAI(65) = OUT65
        XKAMIAI(66) = OUT66
        XKAMIAI(67) = OUT67
        XKAMIAI(68) = OUT68
        XKAMIAI(69) = OUT69
        XKAMIAI(70) = OUT70
        XKAMIAI(71) = OUT71
        XKAMIAI(72) = OUT72
        XKAMIAI(73) = OUT73
        XKAMIAI(74) = OUT74
        XKAMIAI(75) = OUT75
        XKAMIAI(76) = OUT76
        XKAMIAI(77) = ANGLE1
        XKAMIAI(78) = OUT78
        XKAMIAI(79) = OUT79
        XKAMIAI(80) = OUT80
        XKAMIAI(81) = OUT81
        XKAMIAI(100) = OUT100
        XKAMIAI(101) = OUT101
        XKAMIAI(102) = OUT102
        XKAMIAI(103) = OUT103
        XKAMIAI(104) = OUT104
        XKAMIAI(105) = OUT105
        XKAMIAI(106) = OUT106
        XKAMIAI(107) = OUT107
        XKAMIAI(108) = OUT108
        XKAMIAI(109) = OUT109
        XKAMIAI(110) = OUT110
        XKAMIAI(111) = OUT111
        XKAMIAI(112) = OUT112
        XKAMIAI(113) = OUT113
        XKAMIAI(114) = OUT114
        XKAMIAI(115) = OUT115
        XKAMIAI(116) = OUT116
        XKAMIAI(117) = OUT117
        ' Slots 126-146 carry the search state to the next call. Callers must pass the array back
        ' unchanged between successive THETA steps.
        XKAMIAI(126) = FAIL
        ' Slot 127 gets the TextBox174 value read for the acceptance test, whichever option set
        ' the pass count.
        XKAMIAI(127) = NITER
        XKAMIAI(128) = CORRBEST
        XKAMIAI(129) = CORROFS
        XKAMIAI(130) = U1BEST
        XKAMIAI(131) = U2BEST
        XKAMIAI(132) = T1BEST
        XKAMIAI(133) = T2BEST
        ' The next call adds these predicted steps to the bests at entry, so they move only the
        ' point that call starts from.
        XKAMIAI(134) = DU1
        XKAMIAI(135) = DU2
        XKAMIAI(136) = DT1
        XKAMIAI(137) = DT2
        XKAMIAI(138) = LASTDIR
        XKAMIAI(139) = U1PREV
        XKAMIAI(140) = U2PREV
        XKAMIAI(141) = T1PREV
        XKAMIAI(142) = T2PREV
        XKAMIAI(143) = DU1PREV
        XKAMIAI(144) = DU2PREV
        XKAMIAI(145) = DT1PREV
        XKAMIAI(146) = DT2PREV
    End Sub

    ''' <summary>
    ''' Builds one point of the first gear's tooth surface, its tangents, oriented normal and
    ''' velocity directions at gear angle THETA (slot 7). Results are written into the same array.
    ''' </summary>
    Public Overridable Sub KAMIAI12C(ByVal XKAMIAI As Double())
        ' Every local starts at zero on each call. Any output whose branch does not run for the
        ' current PHI_2, SS or SS1 is written out as zero, or as NaN where a zero vector was
        ' normalised.
        Dim ANG1, ANG2, THETA, U1MIN, U1MAX, T1MIN, T1MAX As Double
        Dim RA1, RA10, RA11, RA12, RA13, RA14, RA15, RA16, RA17, RA18, RA19, RA28, RA29, RA30, RA31 As Double
        Dim PHIBH, PI, SS1, EE, ER, ED, ANA36, ANA40, ANA41, ANA2, ANA10, ANA15, ANA11, ANA12, ANA25 As Double
        Dim SET3, SET2, SET4, SET5 As Double
        Dim GG, PHI0, REV, SS, PHI, PHI_2, M5, RST, SST, PHIT, SS2, MZZ, MZY, MYZ, MYY As Double
        Dim UH, ZZ1, ZZ0, ZZLL, KE1, UU1, SS1m As Integer
        Dim DZZZ, XI, YI, DELT, RK, R1, SI, DFB, R1m As Double
        Dim XI1, YI1, YI2, YI3, XI2, XI3, XI4, XI5, UU1m, MZD, MZF, MZE, MZG As Double
        Dim IUU, IUV, IUW, IUX, IVU, IVV, IVW, IVX, IWU, IWV, IWW, IWX As Double
        Dim IXU, IXV, IXW, IXX, IYU, IYV, IYW, IYX, IZU As Double
        Dim YI1C, YI2C, YI3C, XI2C, XI3C, XI4C, XI5C, UU1MC As Double
        Dim R0, XX1, MN2, NN1, MN3, NN2, DCC, DCCC, AA2, BB2, CC2, X1, XP, XC, A1, X0 As Double
        Dim B0, C0, D0, DP, DC, DW, F2, E2 As Double
        Dim WM2, WM3, E3, E4, QJ, QJS, D2, A3, XF, YF, ZF, SC As Double
        Dim SIGK, SIGY, SIGS, KFW, KFBW, KFBY, KFBS, SNK, SNY As Double
        Dim SNS, DRS2, ASM2, ER2, RQSH, RQSI, RQSHD, RQSID As Double
        Dim XMx2, DLt2, PHIS2, SGF2, DCCS2, DLH2, PHIH2, SGH2, BCx2, XAs2, PHIt2, SGI2 As Double
        Dim DCCS3, PHIS3, SGF3, DCCS4, XMx3, YMx2, SGFINT, XB2, XC2, XD2, DC2 As Double
        Dim SPEC115, SPEC116, DCC2, DCC3, XAB, XBC, XB1, XB3, XB4, XB5, XB6, XCN7, XB8, XBN9 As Double
        Dim ZZ401, ZZ001, ZZ402, ZZ002, XE3, XF3, YE3, YF3, XEG4, XFG4, YEG4, YFG4 As Double
        Dim XE7, XF7, XH8, ZZ7, XF10, XH11, XE13, XE14 As Double
        Dim LMA5, LMA6, LMA7, LMA, LR, LAK, LFA0, LFA, LMHA7, LMA3, PH, PI2, GF, TUF, S2I, S2F, ALP As Double
        Dim UALPW1, UALPW2, UALPW3, UALPW, UALPW5, UALPW6, UALPW7, UALPW8, UALPW9 As Double
        Dim UALPS, UALPS2, UALPS3, UALPS4, UALPS0, UALPS5, UALPS6, UALPS7, UALPS8, UALPS9 As Double
        Dim UALPR, UALPW10, UALPS10, UALPR2, UALPHI, UALPW12, UALPHI2, UALPW15, UALPS15 As Double
        Dim DF0 As Double
        Dim ALP1, A2, PHIBL, KBH, KBL, ALPCE, ALPP, ALP2, B2, PHITH, PHITL, KTH, KTL, ALPP2, ALPM As Double
        Dim COSK, C2, B4, B5, C4, C5, D4, D5 As Double
        Dim PHI0R, PHITR, L5, ZZ1R, S, MM As Double
        Dim G4, K0, V4, G5, U0, V5, G6, G7, G9, X121, E4M, X122, H4M, DELTA1 As Double
        Dim P1X, P1Y, P1Z, T1X, T1Y, T1Z, S1X, S1Y, S1Z, G8, DA1, DB1, DC1 As Double
        Dim RST2, Y55, Z2M, C7, C9, X10, XX7, Y2M, Y5 As Double
        Dim R1X, R1Y, R1Z, RT1X, RT1Y, RT1Z, RS1X, RS1Y, RS1Z As Double
        Dim MM1 As Integer
        Dim NRX, NRY, NRZ, NRW, ALPN, BTAN, GAMN As Double
        Dim ALF1, BTA1, I1, I11, A1M, B1M, C1M, D1M, OX, OY, OZ As Double
        Dim EQ1, F4M, G5M, EQ1M, F5M, G6M, WH, DIRX, DIRY, DIRZ, DM1 As Double
        Dim VR1X, VR1Y, VR1Z, W1X, W1Y, W1Z, W1N, U1X, U1Y, U1Z As Double
        Dim W2X, W2Y, W2Z, W2N, U2X, U2Y, U2Z, W3X, W3Y, W3Z, W3N, U3X, U3Y, U3Z As Double
        Dim U4X, U4Y, U4Z, SLIPCOS As Double
        Dim V55, V56, V62, V63, V71, V74, V76, V81 As Double
        Dim V106, V107, V108, V109, V110, V111, V112, V113, V114 As Double

        ANG1 = XKAMIAI(5)
        ANG2 = XKAMIAI(6)
        THETA = XKAMIAI(7)
        U1MIN = XKAMIAI(20)
        U1MAX = XKAMIAI(21)
        T1MIN = XKAMIAI(22)
        T1MAX = XKAMIAI(23)
        RA10 = XKAMIAI(30)
        RA11 = XKAMIAI(31)
        RA1 = XKAMIAI(32)
        RA28 = XKAMIAI(33)
        RA12 = XKAMIAI(34)
        RA13 = XKAMIAI(35)
        RA14 = XKAMIAI(36)
        RA15 = XKAMIAI(37)
        RA16 = XKAMIAI(38)
        RA17 = XKAMIAI(39)
        RA18 = XKAMIAI(40)
        RA19 = XKAMIAI(41)
        RA29 = XKAMIAI(42)
        RA30 = XKAMIAI(43)
        RA31 = XKAMIAI(8)
        PHIBH = XKAMIAI(9)
        PI = 3.14159265358979

        Dim 解析設定(60) As Double
        解析設定 = ホーム.Instance.解析設定()
        SS1 = 解析設定(5)
        EE = 解析設定(30)
        ER = 解析設定(33)
        ED = 解析設定(39)
        ANA36 = 解析設定(36)
        ANA40 = 解析設定(40)
        ANA41 = 解析設定(41)
        ANA2 = 解析設定(2)
        ANA10 = 解析設定(10)
        ANA15 = 解析設定(15)
        ANA11 = 解析設定(11)
        ANA12 = 解析設定(12)
        ANA25 = 解析設定(25)
        ' This routine runs once per sample of every sweep, and each run re-reads all settings
        ' tables and these text boxes. A box holding non-numeric text makes CDbl throw inside the
        ' search.
        SET3 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        SET2 = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        SET4 = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        SET5 = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        Dim 歯車設定(60) As Double
        歯車設定 = 設定歯車設定.Instance.歯車設定()
        GG = 歯車設定(1)
        PHI0 = 歯車設定(11)
        REV = 歯車設定(12)
        SS = 歯車設定(13)
        PHI = 歯車設定(14)
        ' PHI_2 is read from the same gear-settings element that かみあい計算２ uses for its mode.
        PHI_2 = PHI
        M5 = 歯車設定(21)
        RST = 歯車設定(22)
        SST = 歯車設定(23)
        PHIT = 歯車設定(24)
        SS2 = 歯車設定(25)
        MZZ = 歯車設定(31)
        MZY = 歯車設定(32)
        MYZ = 歯車設定(35)
        MYY = 歯車設定(36)

        Dim 表示設定(60) As Double
        表示設定 = 設定表示設定.Instance.表示設定()
        UH = CInt(表示設定(48))
        ZZ1 = CInt(表示設定(1))
        ZZ0 = CInt(表示設定(2))
        ZZLL = CInt(表示設定(3))
        DZZZ = 表示設定(4)
        KE1 = CInt(表示設定(5))
        XI = 表示設定(6)
        YI = 表示設定(7)
        DELT = 表示設定(8)
        RK = 表示設定(9)
        R1 = 表示設定(10)
        UU1 = CInt(表示設定(11))
        SI = 表示設定(12)
        DFB = 表示設定(13)
        R1m = 表示設定(49)
        SS1m = CInt(表示設定(14))
        XI1 = 表示設定(15)
        YI1 = 表示設定(16)
        YI2 = 表示設定(17)
        YI3 = 表示設定(18)
        XI2 = 表示設定(19)
        XI3 = 表示設定(20)
        XI4 = 表示設定(21)
        XI5 = 表示設定(22)
        UU1m = 表示設定(50)
        MZD = 表示設定(23)
        MZF = 表示設定(24)
        MZE = 表示設定(25)
        MZG = 表示設定(26)
        IUU = 表示設定(27)
        IUV = 表示設定(28)
        IUW = 表示設定(29)
        IUX = 表示設定(30)
        IVU = 表示設定(31)
        IVV = 表示設定(32)
        IVW = 表示設定(33)
        IVX = 表示設定(34)
        IWU = 表示設定(35)
        IWV = 表示設定(36)
        IWW = 表示設定(37)
        IWX = 表示設定(38)
        IXU = 表示設定(39)
        IXV = 表示設定(40)
        IXW = 表示設定(41)
        IXX = 表示設定(42)
        IYU = 表示設定(43)
        IYV = 表示設定(44)
        IYW = 表示設定(45)
        IYX = 表示設定(46)
        IZU = 表示設定(47)
        YI1C = YI1
        YI2C = YI2
        YI3C = YI3
        XI2C = XI2
        XI3C = XI3
        XI4C = XI4
        XI5C = XI5
        UU1MC = UU1m

        Dim 設計諸元(300) As Double
        設計諸元 = 設計諸元設計.Instance.諸元設計()
        ' These values come from the same design table as the driver's, so R0, XX1 and DCC match
        ' the ones the driver uses to recover gear-2 radii.
        R0 = 設計諸元(11)
        XX1 = 設計諸元(1)
        MN2 = 設計諸元(3)
        NN1 = MN2
        MN3 = 設計諸元(4)
        NN2 = MN3
        ' DCC sets BTA1 = -ALF1/DCC and enters Z2M. DCC = 0 makes the gear-2 angular velocity
        ' infinite and every gear-2 direction NaN.
        DCC = 設計諸元(12)
        DCCC = 設計諸元(13)
        AA2 = 設計諸元(14)
        BB2 = 設計諸元(15)
        CC2 = 設計諸元(16)
        X1 = 設計諸元(17)
        XP = 設計諸元(18)
        XC = 設計諸元(19)
        A1 = 設計諸元(20)
        X0 = 設計諸元(2)
        B0 = 設計諸元(31)
        C0 = 設計諸元(32)
        D0 = 設計諸元(33)
        DP = 設計諸元(34)
        DC = 設計諸元(35)
        DW = 設計諸元(36)
        F2 = 設計諸元(37)
        E2 = 設計諸元(38)
        WM2 = 設計諸元(41)
        WM3 = 設計諸元(42)
        E3 = 設計諸元(43)
        E4 = 設計諸元(44)
        QJ = 設計諸元(45)
        QJS = 設計諸元(46)
        D2 = 設計諸元(39)
        A3 = 設計諸元(40)
        XF = 設計諸元(52)
        YF = 設計諸元(53)
        ZF = 設計諸元(54)
        SC = 設計諸元(55)
        SIGK = 設計諸元(58)
        SIGY = 設計諸元(59)
        SIGS = 設計諸元(60)
        KFW = 設計諸元(61)
        KFBW = 設計諸元(62)
        KFBY = 設計諸元(63)
        KFBS = 設計諸元(64)
        SNK = 設計諸元(65)
        SNY = 設計諸元(66)
        SNS = 設計諸元(67)
        DRS2 = 設計諸元(68)
        ASM2 = 設計諸元(69)
        ER2 = 設計諸元(73)
        RQSH = 設計諸元(71)
        RQSI = 設計諸元(72)
        RQSHD = 設計諸元(56)
        RQSID = 設計諸元(57)
        XMx2 = 設計諸元(77)
        DLt2 = 設計諸元(78)
        PHIS2 = 設計諸元(79)
        SGF2 = 設計諸元(80)
        DCCS2 = 設計諸元(81)
        DLH2 = 設計諸元(82)
        PHIH2 = 設計諸元(83)
        SGH2 = 設計諸元(84)
        BCx2 = 設計諸元(85)
        XAs2 = 設計諸元(86)
        PHIt2 = 設計諸元(87)
        SGI2 = 設計諸元(88)
        DCCS3 = 設計諸元(89)
        PHIS3 = 設計諸元(90)
        SGF3 = 設計諸元(91)
        DCCS4 = 設計諸元(92)
        BCx2 = 設計諸元(101)
        DLt2 = 設計諸元(102)
        PHIS2 = 設計諸元(103)
        SGF2 = 設計諸元(104)
        XMx3 = 設計諸元(105)
        YMx2 = 設計諸元(106)
        SGFINT = 設計諸元(107)
        XB2 = 設計諸元(108)
        XC2 = 設計諸元(109)
        XD2 = 設計諸元(110)
        D0 = 設計諸元(111)
        DP = 設計諸元(112)
        DC2 = 設計諸元(113)
        SPEC115 = 設計諸元(115)
        SPEC116 = 設計諸元(116)
        DCC2 = 設計諸元(117)
        DCC3 = 設計諸元(118)
        XAB = 設計諸元(119)
        XBC = 設計諸元(120)
        XB1 = 設計諸元(121)
        XB3 = 設計諸元(122)
        XB4 = 設計諸元(123)
        XB5 = 設計諸元(124)
        XB6 = 設計諸元(125)
        XCN7 = 設計諸元(126)
        XB8 = 設計諸元(127)
        XBN9 = 設計諸元(128)
        ZZ401 = 設計諸元(129)
        ZZ001 = 設計諸元(130)
        ZZ402 = 設計諸元(131)
        ZZ002 = 設計諸元(132)
        XE3 = 設計諸元(123)
        XF3 = 設計諸元(134)
        YE3 = 設計諸元(135)
        YF3 = 設計諸元(136)
        XEG4 = 設計諸元(137)
        XFG4 = 設計諸元(138)
        YEG4 = 設計諸元(139)
        YFG4 = 設計諸元(140)
        XE7 = 設計諸元(141)
        XF7 = 設計諸元(142)
        XH8 = 設計諸元(143)
        ZZ7 = 設計諸元(144)
        XE3 = 設計諸元(145)
        XF3 = 設計諸元(146)
        YE3 = 設計諸元(147)
        XF10 = 設計諸元(148)
        XH11 = 設計諸元(149)
        ZZ7 = 設計諸元(150)
        ZZ402 = 設計諸元(151)
        ZZ002 = 設計諸元(152)
        YFG4 = 設計諸元(153)
        XE13 = 設計諸元(154)
        XE14 = 設計諸元(155)
        XE14 = 設計諸元(156)
        YFG4 = 設計諸元(157)
        YE3 = 設計諸元(158)
        YE3 = 設計諸元(159)
        XF10 = 設計諸元(160)
        YFG4 = 設計諸元(161)
        XE13 = 設計諸元(162)
        LMA5 = 設計諸元(204)
        LMA6 = 設計諸元(205)
        LMA7 = 設計諸元(206)
        DCCS3 = 設計諸元(207)
        DLH2 = 設計諸元(208)
        PHIH2 = 設計諸元(209)
        SGH2 = 設計諸元(210)
        LMA = 設計諸元(211)
        LR = 設計諸元(212)
        LAK = 設計諸元(213)
        LFA0 = 設計諸元(214)
        LFA = 設計諸元(215)
        LMHA7 = 設計諸元(216)
        DC = 設計諸元(217)
        DW = 設計諸元(218)
        LMA3 = 設計諸元(219)
        PH = 設計諸元(220)
        PI2 = 設計諸元(221)
        GF = 設計諸元(222)
        TUF = 設計諸元(223)
        S2I = 設計諸元(224)
        S2F = 設計諸元(225)
        ALP = 設計諸元(226)
        UALPW1 = 設計諸元(227)
        UALPW2 = 設計諸元(228)
        UALPW3 = 設計諸元(229)
        UALPW = 設計諸元(230)
        UALPW5 = 設計諸元(231)
        UALPW6 = 設計諸元(232)
        UALPW7 = 設計諸元(233)
        UALPW8 = 設計諸元(234)
        UALPW9 = 設計諸元(235)
        UALPS = 設計諸元(236)
        UALPS2 = 設計諸元(237)
        UALPS3 = 設計諸元(238)
        UALPS4 = 設計諸元(239)
        UALPS0 = 設計諸元(240)
        UALPS5 = 設計諸元(241)
        UALPS6 = 設計諸元(242)
        UALPS7 = 設計諸元(243)
        UALPS8 = 設計諸元(244)
        UALPS9 = 設計諸元(245)
        UALPR = 設計諸元(246)
        UALPW10 = 設計諸元(247)
        UALPS10 = 設計諸元(248)
        UALPR2 = 設計諸元(249)
        UALPHI = 設計諸元(250)
        UALPS4 = 設計諸元(251)
        UALPS0 = 設計諸元(252)
        UALPS5 = 設計諸元(253)
        UALPW12 = 設計諸元(254)
        UALPHI2 = 設計諸元(255)
        UALPHI = 設計諸元(256)
        UALPS2 = 設計諸元(257)
        UALPS3 = 設計諸元(258)
        UALPR = 設計諸元(259)
        UALPW15 = 設計諸元(260)
        UALPS15 = 設計諸元(261)
        UALPS15 = 設計諸元(262)
        UALPR = 設計諸元(263)
        UALPS5 = 設計諸元(264)
        UALPS5 = 設計諸元(265)
        UALPW12 = 設計諸元(266)
        UALPR = 設計諸元(267)
        UALPW15 = 設計諸元(268)

        DF0 = DFB + REV * R1m
        If PHI_2 = 5 Then
            DF0 = DFB + REV * R1m
        End If

        Dim 歯面諸元A(45) As Double
        歯面諸元A = 設計各種.Instance.歯面諸元()
        ' A2, PHIBH and PHIBL from this table drive the surface build below. A2 offsets the
        ' parameter, PHIBH is the radius of the circle the involute unwinds from, and PHIBL turns
        ' the generating profile.
        ALP1 = 歯面諸元A(1)
        A2 = 歯面諸元A(2)
        PHIBH = 歯面諸元A(3)
        PHIBL = 歯面諸元A(4)
        KBH = 歯面諸元A(5)
        KBL = 歯面諸元A(6)
        ALPCE = 歯面諸元A(7)
        ALPP = 歯面諸元A(8)

        Dim 歯面諸元B(45) As Double
        歯面諸元B = 設計各種.Instance.ToothSurfaceSpecificationB()
        ALP2 = 歯面諸元B(1)
        B2 = 歯面諸元B(2)
        PHITH = 歯面諸元B(3)
        PHITL = 歯面諸元B(4)
        KTH = 歯面諸元B(5)
        KTL = 歯面諸元B(6)
        ALPP2 = 歯面諸元B(7)
        ALPM = 歯面諸元B(8)

        ' For PHI_2 1 and 2 the surface parameter is offset by A2, which callers undo by shifting
        ' their range.
        COSK = ANG2
        Select Case PHI_2
            Case 1
                COSK = ANG2 + A2
            Case 2
                COSK = ANG2 + A2
            Case 5
                ' C2 is never given a value here, so case 5 leaves COSK equal to ANG2.
                COSK = ANG2 + C2
        End Select

        ' With these options gear 1 uses the arc construction (SS = 2) while KAMIAI12C2 uses the
        ' line (SS = 1).
        If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
            SS = 2
        End If
        ' An SS other than 1 or 2 leaves B, C and D at zero, so the generating profile collapses
        ' to the fixed point (KBH, KBL). Its zero tangent then gives a zero normal and NaN
        ' directions.
        Select Case SS
            Case 1
                ' Straight generating line: point (0, ANG1), direction (0, 1), no curvature.
                B4 = 0
                B5 = ANG1
                C4 = 0
                C5 = 1
                D4 = 0
                D5 = 0
            Case 2
                ' MZZ here is the arc radius typed in TextBox10, replacing the gear-settings
                ' value. CDbl throws on non-numeric text.
                MZZ = CDbl(HomeDetailSettings2Form.Instance.TextBox10.Text)
                ' Converts ANG1 to an angle on the arc: ZZ1R = asin(sin PHIBL + (ANG1/MZZ)·cos
                ' PHIBL) - PHIBL. Example: PHIBL 0, ANG1 5, MZZ 10 gives asin(0.5) = 0.5236. An
                ' asin argument beyond ±1 yields NaN.
                PHI0R = Atan(ANG1 / MZZ)
                ' PHITR is the angle step from the line angle PHI0R to the arc angle. The next two
                ' lines rebuild their sum through Tan and Atan.
                PHITR = Asin((MZZ * Sin(PHIBL) + ANG1 * Cos(PHIBL)) / MZZ) - (PHI0R + PHIBL)
                ' Atan(Tan(x)) gives x back only for x between -π/2 and π/2, so in that range ZZ1R
                ' equals PHI0R + PHITR. Example: with PHIBL 0, ANG1 5 and MZZ 10, PHI0R 0.4636 and
                ' PHITR 0.0600 give L5 5.774 and ZZ1R 0.5236.
                L5 = MZZ * Tan(PHI0R + PHITR)
                ZZ1R = Atan(L5 / MZZ)

                S = MZZ
                ANG1 = ZZ1R
                ' MM is the sign of MZZ (+1 or -1). MZZ = 0 gives 0/0 = NaN here and spreads
                ' through B, C and D.
                MM = S / Sqrt(S * S)
                S = Abs(S)
                ' B is a point on an arc of radius |MZZ| at angle ANG1, C its first derivative and
                ' D its second derivative with respect to that angle. Case 1 is the straight-line
                ' form of the same set: B = (0, ANG1), C = (0, 1), D = 0.
                B4 = MM * (-S * Cos(ANG1) + S)
                ' Example: S 10, MM 1 and ANG1 0.5236 give B = (1.340, 5.000), C = (5.000, 8.660)
                ' and D = (8.660, -5.000).
                B5 = S * Sin(ANG1)
                C4 = MM * S * Sin(ANG1)
                C5 = S * Cos(ANG1)
                D4 = MM * S * Cos(ANG1)
                D5 = -S * Sin(ANG1)
            Case 3

        End Select

        ' Only PHI_2 = 1 builds the surface. For other values P1, T1 and S1 stay zero and the
        ' normal below divides 0 by 0.
        Select Case PHI_2
            Case 1
                ' KBH follows from X1, PHIBH and A2. Cos(A2) = 0 gives an infinite value.
                KBH = (X1 - PHIBH * Sin(A2)) / Cos(A2)
                ' KBL is replaced by XC from the design table. It shifts every point's axial
                ' coordinate, since P1Z = V4 includes it.
                KBL = XC
                ' G4 and V4 map the profile point (B4, B5) through a fixed 2×2 transform of PHIBL,
                ' with determinant -1, and then add (KBH, KBL). G5/V5 and G6/G9 apply the same
                ' transform, without the shift, to the first and second derivatives.
                G4 = -B4 * Cos(PHIBL) - B5 * Sin(PHIBL) + KBH
                K0 = 0
                V4 = -B4 * Sin(PHIBL) + B5 * Cos(PHIBL) + KBL
                G5 = -C4 * Cos(PHIBL) - C5 * Sin(PHIBL)
                U0 = 0
                V5 = -C4 * Sin(PHIBL) + C5 * Cos(PHIBL)
                G6 = -D4 * Cos(PHIBL) - D5 * Sin(PHIBL)
                G7 = 0
                G9 = -D4 * Sin(PHIBL) + D5 * Cos(PHIBL)
                X121 = G5
                E4M = V5
                X122 = G6
                H4M = G9
                ' P1 is (G8, PHIBH) turned by -COSK. It lies on the line tangent to a circle of
                ' radius PHIBH, G8 from the tangent point. G8 grows by PHIBH for each radian COSK
                ' falls, which is the involute relation, so sweeping COSK traces an involute of
                ' that circle.
                DELTA1 = PHIBH * (A2 - COSK)
                ' P1's distance from the z axis is √(G8² + PHIBH²). Example: PHIBH 20, A2 0.3,
                ' COSK 0.1 and G4 5 give DELTA1 4, G8 9 and P1 ≈ (10.95, 19.00), at a radius of
                ' about 21.93.
                P1X = (G4 + DELTA1) * Cos(COSK) + PHIBH * Sin(COSK)
                P1Y = -(G4 + DELTA1) * Sin(COSK) + PHIBH * Cos(COSK)
                ' R1Z will equal P1Z, since the THETA turn leaves the axial coordinate alone.
                P1Z = V4
                ' Example: the straight profile (SS 1) with PHIBL 0 gives G5 = 0 and V5 = 1. T1 is
                ' then (0, 0, 1), so the generating line runs parallel to the gear axis.
                T1X = G5 * Cos(COSK)
                T1Y = -G5 * Sin(COSK)
                T1Z = V5
                ' S1 is dP1/dCOSK, including the change of DELTA1. It reduces to (-G8·sin COSK,
                ' -G8·cos COSK, 0). T1 is dP1/dANG1. Their cross product is the surface normal.
                S1X = -PHIBH * Cos(COSK) - (G4 + DELTA1) * Sin(COSK) + PHIBH * Cos(COSK)
                S1Y = PHIBH * Sin(COSK) - (G4 + DELTA1) * Cos(COSK) - PHIBH * Sin(COSK)
                S1Z = 0
                DELTA1 = PHIBH * (A2 - COSK)

                ' G8 repeats the distance along the tangent line used in P1 and is kept for slot
                ' 59; the example above gives 9. Since DELTA1 grows as COSK falls, G8 is zero
                ' where the point touches the circle of radius PHIBH.
                G8 = G4 + DELTA1

                ' DA1 and DB1 form the unit direction at angle COSK + THETA.
                DA1 = -Sin(COSK + THETA)
                DB1 = -Cos(COSK + THETA)
                DC1 = 0

                RST2 = R0

                ' DB1 = -cos(COSK + THETA) is zero when that sum is an odd multiple of π/2. Y55
                ' then becomes infinite or NaN, without an exception.
                Y55 = -(PHIBH + R0 * DA1) / DB1
                ' XX1 of 0 or π divides by zero and yields an infinite or NaN value, not an
                ' exception.
                Z2M = -(PHIBH * (Cos(XX1) + DCC) + R0 * DA1 * Cos(XX1)) / (DB1 * Sin(XX1))
                C7 = X121 * Cos(COSK)
                C9 = -X121 * Sin(COSK)
                X10 = E4M
                XX7 = C7 * Cos(THETA) + C9 * Sin(THETA)
                Y2M = -C7 * Sin(THETA) + C9 * Cos(THETA)
                Y5 = X10
        End Select

        ' With SS1 = 3 nothing below runs and every output slot is written as zero.
        Select Case SS1
            Case 3

            Case Else
                ' Turns the surface through THETA about the z axis, gear 1's axis of rotation.
                R1X = P1X * Cos(THETA) + P1Y * Sin(THETA)
                ' The turn is clockwise seen from +z: THETA = π/2 sends (x, y) to (y, -x). Tangent
                ' vectors get the same turn, and their z parts stay unchanged.
                R1Y = -P1X * Sin(THETA) + P1Y * Cos(THETA)
                R1Z = P1Z
                RT1X = T1X * Cos(THETA) + T1Y * Sin(THETA)
                RT1Y = -T1X * Sin(THETA) + T1Y * Cos(THETA)
                RT1Z = T1Z
                RS1X = S1X * Cos(THETA) + S1Y * Sin(THETA)
                RS1Y = -S1X * Sin(THETA) + S1Y * Cos(THETA)
                RS1Z = S1Z

                MM1 = 1
                Select Case MM1
                    Case 1
                        ' Normal = RT1 × RS1, normalised. NRW is zero when the tangents are
                        ' parallel.
                        NRX = RT1Y * RS1Z - RT1Z * RS1Y
                        NRY = RT1Z * RS1X - RT1X * RS1Z
                        NRZ = RT1X * RS1Y - RT1Y * RS1X
                        ' Example: with T1 = (0, 0, 1), the normal before orientation is (G8·cos
                        ' COSK, -G8·sin COSK, 0) turned by THETA, and NRW = |G8|. A point on the
                        ' circle of radius PHIBH (G8 = 0) therefore gives 0/0.
                        NRW = Sqrt(NRX * NRX + NRY * NRY + NRZ * NRZ)
                        ALPN = NRX / NRW
                        BTAN = NRY / NRW
                        GAMN = NRZ / NRW
                    Case 2
                        NRX = -(RT1Y * RS1Z - RT1Z * RS1Y)
                        NRY = -(RT1Z * RS1X - RT1X * RS1Z)
                        NRZ = -(RT1X * RS1Y - RT1Y * RS1X)
                        NRW = Sqrt(NRX * NRX + NRY * NRY + NRZ * NRZ)
                        ALPN = NRX / NRW
                        BTAN = NRY / NRW
                        GAMN = NRZ / NRW
                End Select

                ' ALF1 only sets a scale. Every velocity used below is normalised, so its size
                ' cancels. BTA1 = -ALF1/DCC makes gear 2 turn 1/DCC as fast in the opposite sense.
                ALF1 = 0.1
                BTA1 = -ALF1 / DCC
                I1 = 0
                I11 = 0
                A1M = -ALF1
                B1M = 0
                C1M = -BTA1 * Sin(XX1)
                D1M = -BTA1 * Cos(XX1)
                OX = R1X - R0
                OY = R1Y
                OZ = R1Z
                ' Velocity of the point as part of gear 1: ω1 × r, with ω1 = (0, 0, -ALF1) about
                ' the z axis through the origin.
                EQ1 = I11 * R1Z - A1M * R1Y
                F4M = A1M * R1X - I1 * R1Z
                G5M = I1 * R1Y - I11 * R1X
                ' Velocity of the same point as part of gear 2: ω2 × (r - O2), with ω2 = (0,
                ' -BTA1·sin XX1, -BTA1·cos XX1) about an axis through (R0, 0, 0).
                EQ1M = C1M * OZ - D1M * OY
                F5M = D1M * OX - B1M * OZ
                G6M = B1M * OY - C1M * OX
                ' DIR is the unit vector along v2 × v1. WH is zero when the two velocities are
                ' parallel, and then DIR and the orientation test become NaN.
                WH = Sqrt((F5M * G5M - G6M * F4M) ^ 2 + (G6M * EQ1 - EQ1M * G5M) ^ 2 + (EQ1M * F4M - F5M * EQ1) ^ 2)
                DIRX = (F5M * G5M - G6M * F4M) / WH
                DIRY = (G6M * EQ1 - EQ1M * G5M) / WH
                DIRZ = (EQ1M * F4M - F5M * EQ1) / WH
                ' DM1 is the cosine between the unit normal and DIR. Only its sign is used, to
                ' choose whether to flip the normal.
                DM1 = ALPN * DIRX + BTAN * DIRY + GAMN * DIRZ

                MM1 = 1
                Select Case MM1
                    Case 1
                        ' Flips the normal so it never points against v2 × v1. Both gear surfaces
                        ' use this convention, so COSN and GAP compare normals with a common
                        ' orientation.
                        If DM1 < 0 Then
                            ALPN = -ALPN
                            BTAN = -BTAN
                            GAMN = -GAMN
                        End If
                    Case 2
                        If DM1 > 0 Then
                            ALPN = -ALPN
                            BTAN = -BTAN
                            GAMN = -GAMN
                        End If
                End Select

                ALF1 = 0.1
                BTA1 = -ALF1 / DCC
                ' VR1 is ω2 - ω1, the relative angular velocity.
                VR1X = 0
                VR1Y = -BTA1 * Sin(XX1)
                VR1Z = -BTA1 * Cos(XX1) + ALF1
                ' W1 is the gear-1 velocity. It is zero on the z axis, where W1N = 0 makes U1 NaN.
                W1X = R1Y * ALF1
                ' Example: R1 = (10, 0, 0) with ALF1 0.1 gives W1 = (0, -1, 0). Gear 1 thus moves
                ' its points clockwise seen from +z, the same sense as the THETA turn above.
                W1Y = -R1X * ALF1
                W1Z = 0
                W1N = Sqrt(W1X * W1X + W1Y * W1Y + W1Z * W1Z)
                U1X = W1X / W1N
                U1Y = W1Y / W1N
                U1Z = W1Z / W1N
                ' W2 is the gear-2 velocity ω2 × (r - O2). Its unit vector goes out in slots
                ' 120-122.
                W2X = -R1Z * BTA1 * Sin(XX1) + R1Y * BTA1 * Cos(XX1)
                ' Example: XX1 = π/2, DCC 2 (BTA1 -0.05), R0 100 and R1 = (30, 5, 2) give W2 =
                ' (0.1, 0, 3.5).
                W2Y = BTA1 * R0 * Cos(XX1) - R1X * BTA1 * Cos(XX1)
                W2Z = -BTA1 * R0 * Sin(XX1) + R1X * BTA1 * Sin(XX1)
                W2N = Sqrt(W2X * W2X + W2Y * W2Y + W2Z * W2Z)
                U2X = W2X / W2N
                U2Y = W2Y / W2N
                U2Z = W2Z / W2N
                ' W3 equals W2 - W1, the sliding velocity of gear 2 over gear 1 at the point. U3
                ' is its direction.
                W3X = R1Z * VR1Y - R1Y * VR1Z
                W3Y = BTA1 * R0 * Cos(XX1) + R1X * VR1Z
                W3Z = -BTA1 * R0 * Sin(XX1) - R1X * VR1Y
                ' W3N is zero where both gears move the point identically, and U3 and U4 then
                ' become NaN.
                W3N = Sqrt(W3X * W3X + W3Y * W3Y + W3Z * W3Z)
                U3X = W3X / W3N
                U3Y = W3Y / W3N
                U3Z = W3Z / W3N
                ' U4 = U3 × n lies in the tangent plane, across the sliding direction.
                U4X = U3Y * GAMN - U3Z * BTAN
                U4Y = U3Z * ALPN - U3X * GAMN
                U4Z = U3X * BTAN - U3Y * ALPN
                ' SLIPCOS is the cosine between the normal and gear 2's velocity there. The search
                ' divides by it to turn a normal gap into a rotation.
                SLIPCOS = (ALPN * W2X + BTAN * W2Y + GAMN * W2Z) / W2N
        End Select

        ' Slots 41-49, 120-122 and 128 come only from this routine, so the search takes FAC1 and
        ' the velocity directions from the gear-1 call.
        XKAMIAI(51) = R1X
        XKAMIAI(52) = R1Y
        XKAMIAI(53) = R1Z
        XKAMIAI(54) = THETA
        XKAMIAI(55) = V55
        XKAMIAI(56) = V56
        XKAMIAI(57) = COSK
        XKAMIAI(58) = ANG1
        XKAMIAI(59) = G8
        XKAMIAI(60) = G5
        XKAMIAI(61) = V5
        XKAMIAI(62) = V62
        XKAMIAI(63) = V63
        XKAMIAI(64) = DA1
        XKAMIAI(65) = DB1
        XKAMIAI(66) = DC1
        XKAMIAI(67) = RST2
        XKAMIAI(68) = Y55
        XKAMIAI(69) = Z2M
        XKAMIAI(70) = X121
        XKAMIAI(71) = V71
        XKAMIAI(72) = E4M
        XKAMIAI(73) = X122
        XKAMIAI(74) = V74
        XKAMIAI(75) = H4M
        XKAMIAI(76) = V76
        XKAMIAI(77) = ANG1
        XKAMIAI(78) = RT1X
        XKAMIAI(79) = RT1Y
        XKAMIAI(80) = RT1Z
        XKAMIAI(81) = V81
        XKAMIAI(82) = RS1X
        XKAMIAI(83) = RS1Y
        XKAMIAI(84) = RS1Z
        ' Slots 100-105 hold the tangents before the THETA turn, and slots 78-84 hold the turned
        ' ones. The search compares only the turned set.
        XKAMIAI(100) = T1X
        XKAMIAI(101) = T1Y
        XKAMIAI(102) = T1Z
        XKAMIAI(103) = S1X
        XKAMIAI(104) = S1Y
        XKAMIAI(105) = S1Z
        XKAMIAI(106) = V106
        XKAMIAI(107) = V107
        XKAMIAI(108) = V108
        XKAMIAI(109) = V109
        XKAMIAI(110) = V110
        XKAMIAI(111) = V111
        XKAMIAI(112) = V112
        XKAMIAI(113) = V113
        XKAMIAI(114) = V114
        ' Slots 115-117 hold the point before the THETA turn. The driver's radius and axial range
        ' checks therefore judge the tooth position independently of the gear angle.
        XKAMIAI(115) = P1X
        XKAMIAI(116) = P1Y
        XKAMIAI(117) = P1Z
        XKAMIAI(41) = U1X
        XKAMIAI(42) = U1Y
        XKAMIAI(43) = U1Z
        XKAMIAI(120) = U2X
        XKAMIAI(121) = U2Y
        XKAMIAI(122) = U2Z
        XKAMIAI(44) = U3X
        XKAMIAI(45) = U3Y
        XKAMIAI(46) = U3Z
        XKAMIAI(47) = U4X
        XKAMIAI(48) = U4Y
        XKAMIAI(49) = U4Z
        ' The normal in slots 125-127 has unit length and is oriented by the v2 × v1 rule above,
        ' unless a zero cross product made it NaN.
        XKAMIAI(125) = ALPN
        XKAMIAI(126) = BTAN
        XKAMIAI(127) = GAMN
        ' Slot 128 carries SLIPCOS, which is signed. A negative value flips the sign of the
        ' driver's rotation correction.
        XKAMIAI(128) = SLIPCOS
    End Sub

    ''' <summary>
    ''' Builds the second gear's surface point like KAMIAI12C, using gear-2 rotation from slot 124
    ''' and the tooth tables in swapped roles. The results are mapped into gear 1's frame.
    ''' </summary>
    Public Overridable Sub KAMIAI12C2(ByVal XKAMIAI As Double())
        ' As in KAMIAI12C, every local starts at zero on each call. Unless SS1 is 3, outputs left
        ' at zero also pass through the frame mapping, so a zero point comes out as (R0, 0, 0).
        Dim ANG1, ANG2, THETA, U1MIN, U1MAX, T1MIN, T1MAX As Double
        Dim RA1, RA10, RA11, RA12, RA13, RA14, RA15, RA16, RA17, RA18, RA19, RA28, RA29, RA30, RA31 As Double
        Dim PHIBH, PI, SS1, EE, ER, ED, ANA36, ANA40, ANA41, ANA2, ANA10, ANA15, ANA11, ANA12, ANA25 As Double
        Dim SET3, SET2, SET4, SET5 As Double
        Dim GG, PHI0, REV, SS, PHI, PHI_2, M5, RST, SST, PHIT, SS2, MZZ, MZY, MYZ, MYY As Double
        Dim UH, ZZ1, ZZ0, ZZLL, KE1, UU1, SS1m As Integer
        Dim DZZZ, XI, YI, DELT, RK, R1, SI, DFB, R1m As Double
        Dim XI1, YI1, YI2, YI3, XI2, XI3, XI4, XI5, UU1m, MZD, MZF, MZE, MZG As Double
        Dim IUU, IUV, IUW, IUX, IVU, IVV, IVW, IVX, IWU, IWV, IWW, IWX As Double
        Dim IXU, IXV, IXW, IXX, IYU, IYV, IYW, IYX, IZU As Double
        Dim YI1C, YI2C, YI3C, XI2C, XI3C, XI4C, XI5C, UU1MC As Double
        Dim R0, XX1, MN2, NN1, MN3, NN2, DCC, DCCC, AA2, BB2, CC2, X1, XP, XC, A1, X0 As Double
        Dim B0, C0, D0, DP, DC, DW, F2, E2 As Double
        Dim WM2, WM3, E3, E4, QJ, QJS, D2, A3, XF, YF, ZF, SC As Double
        Dim SIGK, SIGY, SIGS, KFW, KFBW, KFBY, KFBS, SNK, SNY As Double
        Dim SNS, DRS2, ASM2, ER2, RQSH, RQSI, RQSHD, RQSID As Double
        Dim XMx2, DLt2, PHIS2, SGF2, DCCS2, DLH2, PHIH2, SGH2, BCx2, XAs2, PHIt2, SGI2 As Double
        Dim DCCS3, PHIS3, SGF3, DCCS4, XMx3, YMx2, SGFINT, XB2, XC2, XD2, DC2 As Double
        Dim SPEC115, SPEC116, DCC2, DCC3, XAB, XBC, XB1, XB3, XB4, XB5, XB6, XCN7, XB8, XBN9 As Double
        Dim ZZ401, ZZ001, ZZ402, ZZ002, XE3, XF3, YE3, YF3, XEG4, XFG4, YEG4, YFG4 As Double
        Dim XE7, XF7, XH8, ZZ7, XF10, XH11, XE13, XE14 As Double
        Dim LMA5, LMA6, LMA7, LMA, LR, LAK, LFA0, LFA, LMHA7, LMA3, PH, PI2, GF, TUF, S2I, S2F, ALP As Double
        Dim UALPW1, UALPW2, UALPW3, UALPW, UALPW5, UALPW6, UALPW7, UALPW8, UALPW9 As Double
        Dim UALPS, UALPS2, UALPS3, UALPS4, UALPS0, UALPS5, UALPS6, UALPS7, UALPS8, UALPS9 As Double
        Dim UALPR, UALPW10, UALPS10, UALPR2, UALPHI, UALPW12, UALPHI2, UALPW15, UALPS15 As Double
        Dim DF0 As Double
        Dim ALP1, A2, PHIBL, KBH, KBL, ALPCE, ALPP, ALP2, B2, PHITH, PHITL, KTH, KTL, ALPP2, ALPM As Double
        Dim COSK, C2, B4, B5, C4, C5, D4, D5 As Double
        ' PHI0R, L5 and ZZ1R are Strings in this routine. The arc case therefore formats each
        ' value with CStr and parses it back with CDbl, both under the current culture. Apart from
        ' that round trip, it matches KAMIAI12C's arc case.
        Dim PHI0R, L5, ZZ1R As String
        Dim PHITR, S, MM As Double
        Dim G4, K0, V4, G5, U0, V5, G6, G7, G9, X121, E4M, X122, H4M, DELTA1 As Double
        Dim P1X, P1Y, P1Z, T1X, T1Y, T1Z, S1X, S1Y, S1Z, G8, DA1, DB1, DC1 As Double
        Dim RST2, Y55, Z2M, C7, C9, X10, XX7, Y2M, Y5 As Double
        Dim R1X, R1Y, R1Z, RT1X, RT1Y, RT1Z, RS1X, RS1Y, RS1Z As Double
        Dim MM1 As Integer
        Dim NRX, NRY, NRZ, NRW, ALPN, BTAN, GAMN As Double
        Dim ALF1, BTA1, I1, I11, A1M, B1M, C1M, D1M, OX, OY, OZ As Double
        Dim EQ1, F4M, G5M, EQ1M, F5M, G6M, WH, DIRX, DIRY, DIRZ, DM1 As Double
        Dim V55, V56, V62, V63, V71, V74, V76, V81 As Double
        Dim V106, V107, V108, V109, V110, V111, V112, V113, V114 As Double
        Dim R1X_M, R1Y_M, R1Z_M, THETA_M, V55_M, V56_M, COSK_M, ANG1_M, G8_M, G5_M, V5_M As Double
        Dim V62_M, V63_M, DA1_M, DB1_M, DC1_M, RST2_M, Y55_M, Z2M_M As Double
        Dim X121_M, V71_M, E4M_M, X122_M, V74_M, H4M_M, V76_M As Double
        Dim RT1X_M, RT1Y_M, RT1Z_M, V81_M, RS1X_M, RS1Y_M, RS1Z_M As Double
        Dim T1X_M, T1Y_M, T1Z_M, S1X_M, S1Y_M, S1Z_M As Double
        Dim V106_M, V107_M, V108_M, V109_M, V110_M, V111_M, V112_M, V113_M, V114_M As Double
        Dim P1X_M, P1Y_M, P1Z_M, ALPN_M, BTAN_M, GAMN_M As Double

        ' ANG1 and ANG2 here are the driver's U2 and T2 for gear 2.
        ANG1 = XKAMIAI(5)
        ANG2 = XKAMIAI(6)
        ' THETA here is the gear-2 rotation CORR, not the gear-1 angle.
        THETA = XKAMIAI(124)
        U1MIN = XKAMIAI(20)
        U1MAX = XKAMIAI(21)
        T1MIN = XKAMIAI(22)
        T1MAX = XKAMIAI(23)
        RA10 = XKAMIAI(30)
        RA11 = XKAMIAI(31)
        RA1 = XKAMIAI(32)
        RA28 = XKAMIAI(33)
        RA12 = XKAMIAI(34)
        RA13 = XKAMIAI(35)
        RA14 = XKAMIAI(36)
        RA15 = XKAMIAI(37)
        RA16 = XKAMIAI(38)
        RA17 = XKAMIAI(39)
        RA18 = XKAMIAI(40)
        RA19 = XKAMIAI(41)
        RA29 = XKAMIAI(42)
        RA30 = XKAMIAI(43)
        RA31 = XKAMIAI(8)
        PHIBH = XKAMIAI(9)
        PI = 3.14159265358979

        Dim 解析設定(60) As Double
        解析設定 = ホーム.Instance.解析設定()
        SS1 = 解析設定(5)
        EE = 解析設定(30)
        ER = 解析設定(33)
        ED = 解析設定(39)
        ANA36 = 解析設定(36)
        ANA40 = 解析設定(40)
        ANA41 = 解析設定(41)
        ANA2 = 解析設定(2)
        ANA10 = 解析設定(10)
        ANA15 = 解析設定(15)
        ANA11 = 解析設定(11)
        ANA12 = 解析設定(12)
        ANA25 = 解析設定(25)
        SET3 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        SET2 = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        SET4 = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        SET5 = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        Dim 歯車設定(60) As Double
        歯車設定 = 設定歯車設定.Instance.歯車設定()
        GG = 歯車設定(1)
        PHI0 = 歯車設定(11)
        REV = 歯車設定(12)
        SS = 歯車設定(13)
        PHI = 歯車設定(14)
        PHI_2 = PHI
        M5 = 歯車設定(21)
        RST = 歯車設定(22)
        SST = 歯車設定(23)
        PHIT = 歯車設定(24)
        SS2 = 歯車設定(25)
        MZZ = 歯車設定(31)
        MZY = 歯車設定(32)
        MYZ = 歯車設定(35)
        MYY = 歯車設定(36)

        Dim 表示設定(60) As Double
        表示設定 = 設定表示設定.Instance.表示設定()
        UH = CInt(表示設定(48))
        ZZ1 = CInt(表示設定(1))
        ZZ0 = CInt(表示設定(2))
        ZZLL = CInt(表示設定(3))
        DZZZ = 表示設定(4)
        KE1 = CInt(表示設定(5))
        XI = 表示設定(6)
        YI = 表示設定(7)
        DELT = 表示設定(8)
        RK = 表示設定(9)
        R1 = 表示設定(10)
        UU1 = CInt(表示設定(11))
        SI = 表示設定(12)
        DFB = 表示設定(13)
        R1m = 表示設定(49)
        SS1m = CInt(表示設定(14))
        XI1 = 表示設定(15)
        YI1 = 表示設定(16)
        YI2 = 表示設定(17)
        YI3 = 表示設定(18)
        XI2 = 表示設定(19)
        XI3 = 表示設定(20)
        XI4 = 表示設定(21)
        XI5 = 表示設定(22)
        UU1m = 表示設定(50)
        MZD = 表示設定(23)
        MZF = 表示設定(24)
        MZE = 表示設定(25)
        MZG = 表示設定(26)
        IUU = 表示設定(27)
        IUV = 表示設定(28)
        IUW = 表示設定(29)
        IUX = 表示設定(30)
        IVU = 表示設定(31)
        IVV = 表示設定(32)
        IVW = 表示設定(33)
        IVX = 表示設定(34)
        IWU = 表示設定(35)
        IWV = 表示設定(36)
        IWW = 表示設定(37)
        IWX = 表示設定(38)
        IXU = 表示設定(39)
        IXV = 表示設定(40)
        IXW = 表示設定(41)
        IXX = 表示設定(42)
        IYU = 表示設定(43)
        IYV = 表示設定(44)
        IYW = 表示設定(45)
        IYX = 表示設定(46)
        IZU = 表示設定(47)
        YI1C = YI1
        YI2C = YI2
        YI3C = YI3
        XI2C = XI2
        XI3C = XI3
        XI4C = XI4
        XI5C = XI5
        UU1MC = UU1m

        ' This routine takes its design table from BuildGearParameters rather than 諸元設計, but it
        ' reads the same element numbers. R0, XX1 and DCC here must agree with the driver's values
        ' for the mapping to line up.
        Dim 設計諸元(300) As Double
        設計諸元 = 設計諸元設計.Instance.BuildGearParameters()
        R0 = 設計諸元(11)
        XX1 = 設計諸元(1)
        MN2 = 設計諸元(3)
        NN1 = MN2
        MN3 = 設計諸元(4)
        NN2 = MN3
        DCC = 設計諸元(12)
        DCCC = 設計諸元(13)
        AA2 = 設計諸元(14)
        BB2 = 設計諸元(15)
        CC2 = 設計諸元(16)
        X1 = 設計諸元(17)
        XP = 設計諸元(18)
        XC = 設計諸元(19)
        A1 = 設計諸元(20)
        X0 = 設計諸元(2)
        B0 = 設計諸元(31)
        C0 = 設計諸元(32)
        D0 = 設計諸元(33)
        DP = 設計諸元(34)
        DC = 設計諸元(35)
        DW = 設計諸元(36)
        F2 = 設計諸元(37)
        E2 = 設計諸元(38)
        WM2 = 設計諸元(41)
        WM3 = 設計諸元(42)
        E3 = 設計諸元(43)
        E4 = 設計諸元(44)
        QJ = 設計諸元(45)
        QJS = 設計諸元(46)
        D2 = 設計諸元(39)
        A3 = 設計諸元(40)
        XF = 設計諸元(52)
        YF = 設計諸元(53)
        ZF = 設計諸元(54)
        SC = 設計諸元(55)
        SIGK = 設計諸元(58)
        SIGY = 設計諸元(59)
        SIGS = 設計諸元(60)
        KFW = 設計諸元(61)
        KFBW = 設計諸元(62)
        KFBY = 設計諸元(63)
        KFBS = 設計諸元(64)
        SNK = 設計諸元(65)
        SNY = 設計諸元(66)
        SNS = 設計諸元(67)
        DRS2 = 設計諸元(68)
        ASM2 = 設計諸元(69)
        ER2 = 設計諸元(73)
        RQSH = 設計諸元(71)
        RQSI = 設計諸元(72)
        RQSHD = 設計諸元(56)
        RQSID = 設計諸元(57)
        XMx2 = 設計諸元(77)
        DLt2 = 設計諸元(78)
        PHIS2 = 設計諸元(79)
        SGF2 = 設計諸元(80)
        DCCS2 = 設計諸元(81)
        DLH2 = 設計諸元(82)
        PHIH2 = 設計諸元(83)
        SGH2 = 設計諸元(84)
        BCx2 = 設計諸元(85)
        XAs2 = 設計諸元(86)
        PHIt2 = 設計諸元(87)
        SGI2 = 設計諸元(88)
        DCCS3 = 設計諸元(89)
        PHIS3 = 設計諸元(90)
        SGF3 = 設計諸元(91)
        DCCS4 = 設計諸元(92)
        BCx2 = 設計諸元(101)
        DLt2 = 設計諸元(102)
        PHIS2 = 設計諸元(103)
        SGF2 = 設計諸元(104)
        XMx3 = 設計諸元(105)
        YMx2 = 設計諸元(106)
        SGFINT = 設計諸元(107)
        XB2 = 設計諸元(108)
        XC2 = 設計諸元(109)
        XD2 = 設計諸元(110)
        D0 = 設計諸元(111)
        DP = 設計諸元(112)
        DC2 = 設計諸元(113)
        SPEC115 = 設計諸元(115)
        SPEC116 = 設計諸元(116)
        DCC2 = 設計諸元(117)
        DCC3 = 設計諸元(118)
        XAB = 設計諸元(119)
        XBC = 設計諸元(120)
        XB1 = 設計諸元(121)
        XB3 = 設計諸元(122)
        XB4 = 設計諸元(123)
        XB5 = 設計諸元(124)
        XB6 = 設計諸元(125)
        XCN7 = 設計諸元(126)
        XB8 = 設計諸元(127)
        XBN9 = 設計諸元(128)
        ZZ401 = 設計諸元(129)
        ZZ001 = 設計諸元(130)
        ZZ402 = 設計諸元(131)
        ZZ002 = 設計諸元(132)
        XE3 = 設計諸元(123)
        XF3 = 設計諸元(134)
        YE3 = 設計諸元(135)
        YF3 = 設計諸元(136)
        XEG4 = 設計諸元(137)
        XFG4 = 設計諸元(138)
        YEG4 = 設計諸元(139)
        YFG4 = 設計諸元(140)
        XE7 = 設計諸元(141)
        XF7 = 設計諸元(142)
        XH8 = 設計諸元(143)
        ZZ7 = 設計諸元(144)
        XE3 = 設計諸元(145)
        XF3 = 設計諸元(146)
        YE3 = 設計諸元(147)
        XF10 = 設計諸元(148)
        XH11 = 設計諸元(149)
        ZZ7 = 設計諸元(150)
        ZZ402 = 設計諸元(151)
        ZZ002 = 設計諸元(152)
        YFG4 = 設計諸元(153)
        XE13 = 設計諸元(154)
        XE14 = 設計諸元(155)
        XE14 = 設計諸元(156)
        YFG4 = 設計諸元(157)
        YE3 = 設計諸元(158)
        YE3 = 設計諸元(159)
        XF10 = 設計諸元(160)
        YFG4 = 設計諸元(161)
        XE13 = 設計諸元(162)
        LMA5 = 設計諸元(204)
        LMA6 = 設計諸元(205)
        LMA7 = 設計諸元(206)
        DCCS3 = 設計諸元(207)
        DLH2 = 設計諸元(208)
        PHIH2 = 設計諸元(209)
        SGH2 = 設計諸元(210)
        LMA = 設計諸元(211)
        LR = 設計諸元(212)
        LAK = 設計諸元(213)
        LFA0 = 設計諸元(214)
        LFA = 設計諸元(215)
        LMHA7 = 設計諸元(216)
        DC = 設計諸元(217)
        DW = 設計諸元(218)
        LMA3 = 設計諸元(219)
        PH = 設計諸元(220)
        PI2 = 設計諸元(221)
        GF = 設計諸元(222)
        TUF = 設計諸元(223)
        S2I = 設計諸元(224)
        S2F = 設計諸元(225)
        ALP = 設計諸元(226)
        UALPW1 = 設計諸元(227)
        UALPW2 = 設計諸元(228)
        UALPW3 = 設計諸元(229)
        UALPW = 設計諸元(230)
        UALPW5 = 設計諸元(231)
        UALPW6 = 設計諸元(232)
        UALPW7 = 設計諸元(233)
        UALPW8 = 設計諸元(234)
        UALPW9 = 設計諸元(235)
        UALPS = 設計諸元(236)
        UALPS2 = 設計諸元(237)
        UALPS3 = 設計諸元(238)
        UALPS4 = 設計諸元(239)
        UALPS0 = 設計諸元(240)
        UALPS5 = 設計諸元(241)
        UALPS6 = 設計諸元(242)
        UALPS7 = 設計諸元(243)
        UALPS8 = 設計諸元(244)
        UALPS9 = 設計諸元(245)
        UALPR = 設計諸元(246)
        UALPW10 = 設計諸元(247)
        UALPS10 = 設計諸元(248)
        UALPR2 = 設計諸元(249)
        UALPHI = 設計諸元(250)
        UALPS4 = 設計諸元(251)
        UALPS0 = 設計諸元(252)
        UALPS5 = 設計諸元(253)
        UALPW12 = 設計諸元(254)
        UALPHI2 = 設計諸元(255)
        UALPHI = 設計諸元(256)
        UALPS2 = 設計諸元(257)
        UALPS3 = 設計諸元(258)
        UALPR = 設計諸元(259)
        UALPW15 = 設計諸元(260)
        UALPS15 = 設計諸元(261)
        UALPS15 = 設計諸元(262)
        UALPR = 設計諸元(263)
        UALPS5 = 設計諸元(264)
        UALPS5 = 設計諸元(265)
        UALPW12 = 設計諸元(266)
        UALPR = 設計諸元(267)
        UALPW15 = 設計諸元(268)

        DF0 = DFB + REV * R1m
        If PHI_2 = 5 Then
            DF0 = DFB + REV * R1m
        End If

        ' The A-side names here are filled from ToothSurfaceSpecificationB. So A2, PHIBH and PHIBL
        ' for this surface come from the table whose element 2 the driver uses as B2 for the T2
        ' range shift.
        Dim 歯面諸元A(45) As Double
        歯面諸元A = 設計各種.Instance.ToothSurfaceSpecificationB()
        ALP1 = 歯面諸元A(1)
        A2 = 歯面諸元A(2)
        PHIBH = 歯面諸元A(3)
        PHIBL = 歯面諸元A(4)
        KBH = 歯面諸元A(5)
        KBL = 歯面諸元A(6)
        ALPCE = 歯面諸元A(7)
        ALPP = 歯面諸元A(8)

        Dim 歯面諸元B(45) As Double
        歯面諸元B = 設計各種.Instance.歯面諸元()
        ALP2 = 歯面諸元B(1)
        B2 = 歯面諸元B(2)
        PHITH = 歯面諸元B(3)
        PHITL = 歯面諸元B(4)
        KTH = 歯面諸元B(5)
        KTL = 歯面諸元B(6)
        ALPP2 = 歯面諸元B(7)
        ALPM = 歯面諸元B(8)

        COSK = ANG2
        Select Case PHI_2
            Case 1
                COSK = ANG2 + A2
            Case 2
                COSK = ANG2 + A2
            Case 5
                COSK = ANG2 + C2
        End Select

        ' These options force the straight-line construction here, paired with the arc
        ' construction in KAMIAI12C.
        If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
            SS = 1
        End If
        ' Without those options, SS comes from the gear settings, so both gears use the same
        ' construction. With them, only this routine's SS is forced to 1.
        Select Case SS
            Case 1
                B4 = 0
                B5 = ANG1
                C4 = 0
                C5 = 1
                D4 = 0
                D5 = 0
            Case 2
                MZZ = CDbl(HomeDetailSettings2Form.Instance.TextBox10.Text)
                PHI0R = CStr(Atan(ANG1 / MZZ))
                PHITR = Asin((MZZ * Sin(PHIBL) + ANG1 * Cos(PHIBL)) / MZZ) - (CDbl(PHI0R) + PHIBL)
                L5 = CStr(MZZ * Tan(CDbl(PHI0R) + PHITR))
                ZZ1R = CStr(Atan(CDbl(L5) / MZZ))

                S = MZZ
                ' ANG1 becomes the arc angle parsed back from ZZ1R. This is the value later
                ' written to slots 58 and 77, which the driver reads as the final U2.
                ANG1 = CDbl(ZZ1R)
                MM = S / Sqrt(S * S)
                S = Abs(S)
                B4 = MM * (-S * Cos(ANG1) + S)
                B5 = S * Sin(ANG1)
                C4 = MM * S * Sin(ANG1)
                C5 = S * Cos(ANG1)
                D4 = MM * S * Cos(ANG1)
                D5 = -S * Sin(ANG1)
            Case 3

        End Select

        Select Case PHI_2
            Case 1
                ' KBH and KBL use the same X1 and XC as KAMIAI12C. Only A2, PHIBH and PHIBL
                ' differ, taken from the other tooth table.
                KBH = (X1 - PHIBH * Sin(A2)) / Cos(A2)
                KBL = XC
                G4 = -B4 * Cos(PHIBL) - B5 * Sin(PHIBL) + KBH
                K0 = 0
                V4 = -B4 * Sin(PHIBL) + B5 * Cos(PHIBL) + KBL
                G5 = -C4 * Cos(PHIBL) - C5 * Sin(PHIBL)
                U0 = 0
                V5 = -C4 * Sin(PHIBL) + C5 * Cos(PHIBL)
                G6 = -D4 * Cos(PHIBL) - D5 * Sin(PHIBL)
                G7 = 0
                G9 = -D4 * Sin(PHIBL) + D5 * Cos(PHIBL)
                X121 = G5
                E4M = V5
                X122 = G6
                H4M = G9
                DELTA1 = PHIBH * (A2 - COSK)
                P1X = (G4 + DELTA1) * Cos(COSK) + PHIBH * Sin(COSK)
                P1Y = -(G4 + DELTA1) * Sin(COSK) + PHIBH * Cos(COSK)
                P1Z = V4
                T1X = G5 * Cos(COSK)
                T1Y = -G5 * Sin(COSK)
                T1Z = V5
                S1X = -PHIBH * Cos(COSK) - (G4 + DELTA1) * Sin(COSK) + PHIBH * Cos(COSK)
                S1Y = PHIBH * Sin(COSK) - (G4 + DELTA1) * Cos(COSK) - PHIBH * Sin(COSK)
                S1Z = 0
                DELTA1 = PHIBH * (A2 - COSK)

                G8 = G4 + DELTA1

                ' THETA here is CORR, so DA1 and DB1 give the direction at COSK + CORR, before the
                ' mapping turns them into gear 1's frame.
                DA1 = -Sin(COSK + THETA)
                DB1 = -Cos(COSK + THETA)
                DC1 = 0

                RST2 = R0

                Y55 = -(PHIBH + R0 * DA1) / DB1
                Z2M = -(PHIBH * (Cos(XX1) + DCC) + R0 * DA1 * Cos(XX1)) / (DB1 * Sin(XX1))
                C7 = X121 * Cos(COSK)
                C9 = -X121 * Sin(COSK)
                X10 = E4M
                XX7 = C7 * Cos(THETA) + C9 * Sin(THETA)
                Y2M = -C7 * Sin(THETA) + C9 * Cos(THETA)
                Y5 = X10
        End Select

        Select Case SS1
            Case 3

            Case Else
                ' The point is first turned through CORR about this routine's own z axis, and only
                ' then mapped into gear 1's frame.
                R1X = P1X * Cos(THETA) + P1Y * Sin(THETA)
                R1Y = -P1X * Sin(THETA) + P1Y * Cos(THETA)
                R1Z = P1Z
                RT1X = T1X * Cos(THETA) + T1Y * Sin(THETA)
                RT1Y = -T1X * Sin(THETA) + T1Y * Cos(THETA)
                RT1Z = T1Z
                RS1X = S1X * Cos(THETA) + S1Y * Sin(THETA)
                RS1Y = -S1X * Sin(THETA) + S1Y * Cos(THETA)
                RS1Z = S1Z

                MM1 = 1
                Select Case MM1
                    Case 1
                        NRX = RT1Y * RS1Z - RT1Z * RS1Y
                        NRY = RT1Z * RS1X - RT1X * RS1Z
                        NRZ = RT1X * RS1Y - RT1Y * RS1X
                        NRW = Sqrt(NRX * NRX + NRY * NRY + NRZ * NRZ)
                        ALPN = NRX / NRW
                        BTAN = NRY / NRW
                        GAMN = NRZ / NRW
                    Case 2
                        NRX = -(RT1Y * RS1Z - RT1Z * RS1Y)
                        NRY = -(RT1Z * RS1X - RT1X * RS1Z)
                        NRZ = -(RT1X * RS1Y - RT1Y * RS1X)
                        NRW = Sqrt(NRX * NRX + NRY * NRY + NRZ * NRZ)
                        ALPN = NRX / NRW
                        BTAN = NRY / NRW
                        GAMN = NRZ / NRW
                End Select

                ' The normal orientation below runs in this routine's own frame, before the
                ' mapping, using the same velocity formulas as KAMIAI12C.
                ALF1 = 0.1
                BTA1 = -ALF1 / DCC
                I1 = 0
                I11 = 0
                A1M = -ALF1
                B1M = 0
                C1M = -BTA1 * Sin(XX1)
                D1M = -BTA1 * Cos(XX1)
                OX = R1X - R0
                OY = R1Y
                OZ = R1Z
                EQ1 = I11 * R1Z - A1M * R1Y
                F4M = A1M * R1X - I1 * R1Z
                G5M = I1 * R1Y - I11 * R1X
                EQ1M = C1M * OZ - D1M * OY
                F5M = D1M * OX - B1M * OZ
                G6M = B1M * OY - C1M * OX
                WH = Sqrt((F5M * G5M - G6M * F4M) ^ 2 + (G6M * EQ1 - EQ1M * G5M) ^ 2 + (EQ1M * F4M - F5M * EQ1) ^ 2)
                DIRX = (F5M * G5M - G6M * F4M) / WH
                DIRY = (G6M * EQ1 - EQ1M * G5M) / WH
                DIRZ = (EQ1M * F4M - F5M * EQ1) / WH
                DM1 = ALPN * DIRX + BTAN * DIRY + GAMN * DIRZ

                MM1 = 1
                Select Case MM1
                    Case 1
                        If DM1 < 0 Then
                            ALPN = -ALPN
                            BTAN = -BTAN
                            GAMN = -GAMN
                        End If
                    Case 2
                        If DM1 > 0 Then
                            ALPN = -ALPN
                            BTAN = -BTAN
                            GAMN = -GAMN
                        End If
                End Select

                ' Maps the surface from the second gear's own frame into the first gear's frame: x
                ' becomes R0 - x, and y and z turn through XX1 with y reversed. Applied twice it
                ' gives back the input, which is why the search recovers gear-2 radii with the
                ' same formula. Its determinant is (-1)·(-cos²XX1 - sin²XX1) = +1, so it is a
                ' rotation and keeps cross products and normal orientation consistent.
                R1X_M = -R1X + R0
                ' Example: XX1 = π/2 and R0 100 send (30, 5, 2) to (70, 2, 5). The x coordinate is
                ' reflected about R0/2, and y and z swap.
                R1Y_M = -R1Y * Cos(XX1) + R1Z * Sin(XX1)
                R1Z_M = R1Y * Sin(XX1) + R1Z * Cos(XX1)
                ' Scalars such as angles, profile coordinates and G8 pass through unchanged. Only
                ' points and vectors are mapped.
                THETA_M = THETA
                V55_M = V55
                V56_M = V56
                COSK_M = COSK
                ANG1_M = ANG1
                G8_M = G8
                G5_M = G5
                V5_M = V5
                V62_M = V62
                V63_M = V63
                ' Direction vectors (DA1..DC1, tangents, derivative vectors, the normal) get the
                ' same rotation without the R0 shift. Only points (R1, P1, RST2, Y55/Z2M) are
                ' shifted.
                DA1_M = -DA1
                DB1_M = -DB1 * Cos(XX1) + DC1 * Sin(XX1)
                DC1_M = DB1 * Sin(XX1) + DC1 * Cos(XX1)
                ' RST2 was set to R0, so the mapped value is always 0.
                RST2_M = -RST2 + R0
                Y55_M = -Y55 * Cos(XX1) + Z2M * Sin(XX1)
                Z2M_M = Y55 * Sin(XX1) + Z2M * Cos(XX1)
                X121_M = X121
                V71_M = V71
                E4M_M = E4M
                X122_M = X122
                V74_M = V74
                H4M_M = H4M
                V76_M = V76
                ANG1_M = ANG1
                RT1X_M = -RT1X
                RT1Y_M = -RT1Y * Cos(XX1) + RT1Z * Sin(XX1)
                RT1Z_M = RT1Y * Sin(XX1) + RT1Z * Cos(XX1)
                V81_M = V81
                RS1X_M = -RS1X
                RS1Y_M = -RS1Y * Cos(XX1) + RS1Z * Sin(XX1)
                RS1Z_M = RS1Y * Sin(XX1) + RS1Z * Cos(XX1)
                T1X_M = -T1X
                T1Y_M = -T1Y * Cos(XX1) + T1Z * Sin(XX1)
                T1Z_M = T1Y * Sin(XX1) + T1Z * Cos(XX1)
                S1X_M = -S1X
                S1Y_M = -S1Y * Cos(XX1) + S1Z * Sin(XX1)
                S1Z_M = S1Y * Sin(XX1) + S1Z * Cos(XX1)
                V106_M = -V106
                V107_M = -V107 * Cos(XX1) + V108 * Sin(XX1)
                V108_M = V107 * Sin(XX1) + V108 * Cos(XX1)
                V109_M = -V109
                V110_M = -V110 * Cos(XX1) + V111 * Sin(XX1)
                V111_M = V110 * Sin(XX1) + V111 * Cos(XX1)
                V112_M = -V112
                V113_M = -V113 * Cos(XX1) + V114 * Sin(XX1)
                V114_M = V113 * Sin(XX1) + V114 * Cos(XX1)
                ' P1 is the point before the CORR turn, mapped as a point, so slots 115-117 place
                ' gear 2's tooth as if CORR were zero.
                P1X_M = -P1X + R0
                P1Y_M = -P1Y * Cos(XX1) + P1Z * Sin(XX1)
                P1Z_M = P1Y * Sin(XX1) + P1Z * Cos(XX1)
                ALPN_M = -ALPN
                BTAN_M = -BTAN * Cos(XX1) + GAMN * Sin(XX1)
                GAMN_M = BTAN * Sin(XX1) + GAMN * Cos(XX1)

                ' The mapped values go into separate _M variables and are copied back only
                ' afterwards. This is needed because each mapped y and z reads both unmapped
                ' components of the same vector.
                R1X = R1X_M
                R1Y = R1Y_M
                R1Z = R1Z_M
                THETA = THETA_M
                V55 = V55_M
                V56 = V56_M
                COSK = COSK_M
                ANG1 = ANG1_M
                G8 = G8_M
                G5 = G5_M
                V5 = V5_M
                V62 = V62_M
                V63 = V63_M
                DA1 = DA1_M
                DB1 = DB1_M
                DC1 = DC1_M
                RST2 = RST2_M
                Y55 = Y55_M
                Z2M = Z2M_M
                X121 = X121_M
                V71 = V71_M
                E4M = E4M_M
                X122 = X122_M
                V74 = V74_M
                H4M = H4M_M
                V76 = V76_M
                ANG1 = ANG1_M
                RT1X = RT1X_M
                RT1Y = RT1Y_M
                RT1Z = RT1Z_M
                RS1X = RS1X_M
                RS1Y = RS1Y_M
                RS1Z = RS1Z_M
                T1X = T1X_M
                T1Y = T1Y_M
                T1Z = T1Z_M
                S1X = S1X_M
                S1Y = S1Y_M
                S1Z = S1Z_M
                V106 = V106_M
                V107 = V107_M
                V108 = V108_M
                V109 = V109_M
                V110 = V110_M
                V111 = V111_M
                V112 = V112_M
                V113 = V113_M
                V114 = V114_M
                P1X = P1X_M
                P1Y = P1Y_M
                P1Z = P1Z_M
                ALPN = ALPN_M
                BTAN = BTAN_M
                GAMN = GAMN_M
        End Select

        ' Slots 41-49, 120-122 and 128 are not written, so those values come from the KAMIAI12C
        ' call only.
        XKAMIAI(51) = R1X
        XKAMIAI(52) = R1Y
        XKAMIAI(53) = R1Z
        ' Slot 54 here is CORR, gear 2's rotation, not the gear-1 THETA that KAMIAI12C writes to
        ' the same slot.
        XKAMIAI(54) = THETA
        XKAMIAI(55) = V55
        XKAMIAI(56) = V56
        XKAMIAI(57) = COSK
        XKAMIAI(58) = ANG1
        XKAMIAI(59) = G8
        XKAMIAI(60) = G5
        XKAMIAI(61) = V5
        XKAMIAI(62) = V62
        XKAMIAI(63) = V63
        XKAMIAI(64) = DA1
        XKAMIAI(65) = DB1
        XKAMIAI(66) = DC1
        XKAMIAI(67) = RST2
        XKAMIAI(68) = Y55
        XKAMIAI(69) = Z2M
        XKAMIAI(70) = X121
        XKAMIAI(71) = V71
        XKAMIAI(72) = E4M
        XKAMIAI(73) = X122
        XKAMIAI(74) = V74
        XKAMIAI(75) = H4M
        XKAMIAI(76) = V76
        XKAMIAI(77) = ANG1
        XKAMIAI(78) = RT1X
        XKAMIAI(79) = RT1Y
        XKAMIAI(80) = RT1Z
        XKAMIAI(81) = V81
        XKAMIAI(82) = RS1X
        XKAMIAI(83) = RS1Y
        XKAMIAI(84) = RS1Z
        XKAMIAI(100) = T1X
        XKAMIAI(101) = T1Y
        XKAMIAI(102) = T1Z
        XKAMIAI(103) = S1X
        XKAMIAI(104) = S1Y
        XKAMIAI(105) = S1Z
        XKAMIAI(106) = V106
        XKAMIAI(107) = V107
        XKAMIAI(108) = V108
        XKAMIAI(109) = V109
        XKAMIAI(110) = V110
        XKAMIAI(111) = V111
        XKAMIAI(112) = V112
        XKAMIAI(113) = V113
        XKAMIAI(114) = V114
        XKAMIAI(115) = P1X
        XKAMIAI(116) = P1Y
        XKAMIAI(117) = P1Z
        ' The normal is written after the mapping, so it is in gear 1's frame, like the tangents
        ' and points written above.
        XKAMIAI(125) = ALPN
        XKAMIAI(126) = BTAN
        XKAMIAI(127) = GAMN
    End Sub
End Class
