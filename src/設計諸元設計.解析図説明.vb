' Builds the explanatory text shown beside the analysis figures. It pulls settings and computed
' gear data from several providers, derives gear quantities and rounds them to three decimals. It
' then writes one report into TextBox2, TextBox6, TextBox8, TextBox10 and TextBox4 of 図解析図. Index
' 5 of ホーム.解析設定() chooses which section is written (3, 4, 5 or 25), and the value 26 suppresses
' the analysis heading. Each box is cleared by its first assignment and then appended to, so a
' second call replaces the text. The TextBox2 pass rounds the mode-specific values in place, and
' the later boxes print those same variables, so that pass has to stay first.
Partial Public Class 設計諸元設計
    Inherits Form

    ''' <summary>
    ''' Works in three phases: collect arrays from the settings and design providers, derive and
    ''' round gear quantities, then write the five text boxes in the order TextBox2, TextBox6,
    ''' TextBox8, TextBox10, TextBox4. Both the rounding phase and the TextBox2 pass change locals
    ''' in place. A print moved ahead of its rounding step would therefore show the raw Double
    ''' instead of a three-decimal figure.
    ''' </summary>
    Public Sub 解析図説明()

        ' Gear 1 and gear 2 quantities derived below from the design arrays. The derived values
        ' that the mode-3 section prints are vvb1, vdb1, vbetab1 and vhx for gear 1, and vvb, vdb
        ' and vbetab for gear 2. Each is rounded to three decimals first, and all except vhx are
        ' also made non-negative.
        Dim Pzx11 As Double
        Dim tvPzx11 As Double
        Dim tvca1 As Double
        Dim tvrhox_deg As Double
        Dim tvalz_deg As Double
        Dim mn As Double
        Dim alpha_n As Double
        Dim alpha_n_deg As Double
        Dim tvpb11 As Double
        Dim mt As Double
        Dim beta_c As Double
        Dim mt_c As Double
        Dim z1x2 As Double
        Dim pitch1 As Double
        Dim pitch_n1 As Double
        Dim pitch_c1 As Double
        Dim alpha_t1 As Double
        Dim alpha_t1_deg As Double
        Dim alpha_c1 As Double
        Dim alpha_c1_deg As Double
        Dim ha1 As Double
        Dim da1 As Double
        Dim hf1 As Double
        Dim df1 As Double
        Dim lead1 As Double
        Dim beta_deg As Double
        Dim beta_c_deg As Double
        Dim clearance1 As Double
        Dim h1 As Double
        Dim thickness As Double
        Dim sn1 As Double
        Dim st1 As Double
        Dim sc1 As Double
        Dim vb1_rad As Double
        Dim vvb1 As Double
        Dim rb1 As Double
        Dim vdb1 As Double
        Dim betab1_rad As Double
        Dim vbetab1 As Double
        Dim gamma_b1_rad As Double
        Dim vhx As Double
        Dim bb1_r As Double
        Dim cc1_r As Double
        Dim beta_c2 As Double
        Dim mt_c2 As Double
        Dim z2x2 As Double
        Dim pitch2 As Double
        Dim alpha_c2 As Double
        Dim alpha_c2_deg As Double
        Dim ha2 As Double
        Dim da2 As Double
        Dim z2x2b As Double
        Dim hf2 As Double
        Dim df2 As Double
        Dim lead2 As Double
        Dim beta_c2_deg As Double
        Dim clearance2 As Double
        Dim h2 As Double
        Dim sn2 As Double
        Dim st2 As Double
        Dim vvb As Double
        Dim vdb As Double
        Dim betab2_rad As Double
        Dim vbetab As Double
        Dim ha0 As Double
        Dim hf0 As Double
        Dim clearance0 As Double
        Dim h0 As Double
        Dim s0 As Double
        Dim shift1 As Double
        Dim shift2 As Double

        ' Filled from the display-settings array after it is read; each takes the raw Double from
        ' d with no rounding or range check.
        Dim text_singlexp As Double
        Dim text_siganss As Double
        Dim text_singansa As Double
        Dim text_singans As Double
        Dim text_var_Zd As Double
        Dim text_var_hairetu As Double

        Dim varfont3 As New Font("ＭＳ Ｐゴシック", 8)
        ' Every radian-to-degree conversion in this method multiplies by 180 / pi using this
        ' literal, about 57.29578, so 0.349066 rad becomes 20.000° after rounding.
        Dim pi = 3.14159265358979

        ' The declared bound of 60 is discarded because the next line replaces the array with the
        ' one ホーム.解析設定() returns. That array must hold at least 31 elements, since index 30 is
        ' read, or the read throws an IndexOutOfRangeException.
        Dim kaiseki(60) As Double
        kaiseki = ホーム.解析設定()
        ' analysis_mode decides the report body: 3 prints the tooth-surface data of both gears, 4
        ' the reference point and plane normal, 5 the contact-ratio and face-width figures, and 25
        ' a fixed description of the evaluation display. 26 drops the 【解析】 heading. The
        ' comparisons are exact Double equality, so a stored 3.0 matches while 3.0001 would print
        ' only the heading.
        Dim analysis_mode As Double = kaiseki(5)
        Dim analysis_option As Double = kaiseki(30)

        ' Replaced wholesale by the array 設定歯車設定.歯車設定() returns; indices 1, 11 to 14 and 21 to 24
        ' are read, so that array needs at least 25 elements.
        Dim gear_setting(60) As Double
        gear_setting = 設定歯車設定.歯車設定()
        Dim tvgear1 As Double = gear_setting(1)
        Dim tvgear11 As Double = gear_setting(11)
        Dim tvgear12 As Double = gear_setting(12)
        Dim tvgear13 As Double = gear_setting(13)
        Dim tvgear14 As Double = gear_setting(14)
        Dim tvgear21 As Double = gear_setting(21)
        Dim tvgear22 As Double = gear_setting(22)
        Dim tvgear23 As Double = gear_setting(23)
        Dim tvgear24 As Double = gear_setting(24)

        ' The array from 設定表示設定.表示設定() replaces this one; indices up to 49 are read, so it needs
        ' at least 50 elements.
        Dim d(60) As Double
        d = 設定表示設定.表示設定()
        ' Assigning a Double element to an Integer local converts it with VB's round-half-to-even
        ' rule, so a stored 2.5 becomes 2 and 3.5 becomes 4; the other Integer settings below
        ' behave the same way.
        Dim tvd1 As Integer = d(48)
        Dim Dottype As Integer = d(1)
        Dim Dotsize As Integer = d(2)
        Dim text_dot_hosei As Integer = d(3)
        Dim maincolor As Double = d(4)
        Dim circlecolor As Integer = d(5)
        Dim sub_Txt As Double = d(6)
        Dim tvK0 As Double = d(7)

        Dim tvBK As Double = d(8)
        Dim tvXP2 As Double = d(9)
        Dim tvYP2 As Double = d(10)
        Dim tvZP2 As Integer = d(11)
        Dim tvT As Double = d(12)

        Dim tvS As Double = d(13)
        Dim CountM1 As Double = d(49)
        Dim sub_pen As Integer = d(14)
        Dim CountM As Integer = d(15)

        Dim pen_subcircle As Double = d(16)
        Dim circle_color As Double = d(17)

        Dim Pen_Circle5_3b As Double = d(18)
        Dim Circle5_3_S As Double = d(19)

        Dim Circle5_3_T As Double = d(20)
        Dim circle5_3_designcolor As Double = d(21)
        Dim circle5_3design As Double = d(22)

        Dim pen_circle5_2 As Double = d(23)
        Dim pen_circle5_3 As Double = d(24)

        Dim pen_circle5_1 As Double = d(25)
        Dim pen_circle5_4 As Double = d(26)
        Dim pen_circlevec11 As Double = d(27)
        Dim size_vec11 As Double = d(28)
        Dim color_vec11 As Double = d(29)
        Dim pen_circlevecs As Double = d(30)

        Dim size_vecs As Double = d(31)
        Dim color_vecs As Double = d(32)
        Dim pen_circlevec12 As Double = d(33)
        Dim size_vec12 As Double = d(34)
        Dim color_vec12 As Double = d(35)
        Dim pen_circlevec22 As Double = d(36)

        Dim size_vec22 As Double = d(37)
        Dim color_vec22 As Double = d(38)
        Dim pen_circlevec21 As Double = d(39)
        Dim size_vec21 As Double = d(40)
        Dim color_vec21 As Double = d(41)
        Dim pen_circle5_5 As Double = d(42)

        Dim color_circle5_5 As Double = d(43)
        Dim circle5_5_size As Double = d(44)
        Dim zyufuku3 As Double = d(45)
        Dim zyufuku4 As Double = d(46)
        Dim zyufuku5 As Double = d(47)

        ' Copies six display settings into the text_ locals by position; for example text_singans
        ' takes d(49) through CountM1, and text_var_hairetu takes d(26) through pen_circle5_4.
        text_var_Zd = tvS
        text_singans = CountM1
        text_singlexp = pen_circle5_2
        text_siganss = pen_circle5_3
        text_singansa = pen_circle5_1
        text_var_hairetu = pen_circle5_4


        ' Me.諸元設計() supplies the design results; the highest index read is 268, so the returned
        ' array must hold at least 269 elements. Several locals below are read once and then
        ' reassigned from a later index, and in each case only the last assignment reaches the
        ' calculations.
        Dim e(300) As Double
        e = Me.諸元設計()
        Dim tvKx As Double = e(11)
        Dim tvaa As Double = e(1)
        Dim tvhv As Double = e(3)
        Dim tvtvb1 As Double = e(4)
        Dim tvzx As Double = e(12)
        Dim tvqmd1 As Double = e(13)
        Dim tvrhox As Double = e(14)
        Dim tvalz As Double = e(15)
        Dim tvaa1 As Double = e(16)
        Dim tvalb As Double = e(17)
        Dim kmx1 As Double = e(18)
        Dim cb1 As Double = e(19)
        Dim deltaxp2 As Double = e(20)
        Dim tvdelta As Double = e(2)
        Dim tvca As Double = e(31)
        Dim tvpb1 As Double = e(32)
        Dim tvcb As Double = e(33)
        Dim tvXP As Double = e(34)
        Dim ymin As Double = e(35)
        Dim tvymin1 As Double = e(36)
        Dim tvYP1 As Double = e(37)
        Dim tvZP1 As Double = e(38)
        Dim tvdaa1 As Double = e(41)
        Dim tvdbb1 As Double = e(42)
        Dim tvPzx1 As Double = e(43)
        Dim tvpJ3 As Double = e(44)
        Dim tvpJ4 As Double = e(45)
        Dim tvpJ5 As Double = e(46)
        Dim tvsita As Double = e(39)
        Dim tvgamma As Double = e(40)

        Dim tvBX As Double = e(52)
        Dim tvBY As Double = e(53)
        Dim tvBZ As Double = e(54)
        Dim tvT2 As Double = e(55)

        Dim zx1 As Double = e(58)
        Dim zy1 As Double = e(59)
        Dim zz1 As Double = e(60)
        Dim tvaa1z1 As Double = e(61)
        Dim tvxt1 As Double = e(62)
        Dim tvyt1 As Double = e(63)
        Dim tvzt1 As Double = e(64)
        Dim tvat1 As Double = e(65)
        Dim tvbt As Double = e(66)
        Dim Linexx As Double = e(67)
        Dim phidx As Double = e(68)
        Dim phidxK0 As Double = e(69)
        Dim Maxphi2 As Double = e(73)
        Dim zxp2 As Double = e(71)
        Dim ws2 As Double = e(72)
        Dim YP1 As Double = e(56)
        Dim YP2 As Double = e(57)
        Dim Anglexh As Double = e(77)
        Dim CX1 As Double = e(78)
        Dim CY1 As Double = e(79)
        Dim CZ1 As Double = e(80)
        Dim Do1X As Double = e(81)
        Dim CX2 As Double = e(82)
        Dim CY2 As Double = e(83)
        Dim CZ2 As Double = e(84)
        Dim Do2X As Double = e(85)
        Dim Do1Y As Double = e(86)
        Dim CX11 As Double = e(87)
        Dim CY11 As Double = e(88)
        Dim CZ11 As Double = e(89)
        Dim Do2Y As Double = e(90)
        Dim CX22 As Double = e(91)
        Dim CY22 As Double = e(92)
        ' Do2X, CX1, CY1 and CZ1 were first read from e(85) and e(78) to e(80); these lines
        ' replace them with e(101) to e(104), so any later use sees the higher indices.
        Do2X = e(101)
        CX1 = e(102)
        CY1 = e(103)
        CZ1 = e(104)

        Dim NX1 As Double = e(105)
        Dim OX1 As Double = e(106)
        Dim Do1YX As Double = e(107)
        Dim EX1 As Double = e(108)
        Dim FX1 As Double = e(109)
        Dim HX1 As Double = e(110)
        ' tvcb and tvXP now take e(111) and e(112) instead of e(33) and e(34). These replacements
        ' are what ha1 and hf1 pick up when the gear-1 tip and root diameters are formed.
        tvcb = e(111)
        tvXP = e(112)
        Dim NY1 As Double = e(113)
        Dim TY1 As Double = e(115)
        Dim EY1 As Double = e(116)
        Dim FY1 As Double = e(117)
        Dim AZ1 As Double = e(118)
        Dim GZ1 As Double = e(119)
        Dim Dz1 As Double = e(120)
        Dim HY1 As Double = e(121)
        Dim JZ1 As Double = e(122)
        Dim KZ1 As Double = e(123)
        Dim JY1 As Double = e(124)
        Dim HZ1 As Double = e(125)
        Dim KY1 As Double = e(126)
        Dim IY1 As Double = e(127)
        Dim LZ1 As Double = e(128)
        Dim MZ1 As Double = e(129)
        Dim UZ1 As Double = e(130)
        Dim RZ1 As Double = e(131)
        Dim SZ1 As Double = e(132)
        ' MY1 first reads e(123), the same index as KZ1, and is replaced by e(145) a few lines
        ' down.
        Dim MY1 As Double = e(123)
        Dim pei1 As Double = e(134)
        Dim TZ1 As Double = e(135)
        Dim QZ1 As Double = e(136)
        Dim NZ1 As Double = e(137)
        Dim X1XY As Double = e(138)
        Dim TY11 As Double = e(139)
        Dim QZ11 As Double = e(140)
        Dim QX1 As Double = e(141)
        Dim TX1 As Double = e(142)
        Dim UY1 As Double = e(143)
        Dim eeuu As Double = e(144)
        ' In this run of reassignments the last write wins. MY1 ends as e(145), pei1 as e(146),
        ' eeuu as e(150), RZ1 as e(151), SZ1 as e(152), Ax11 as e(156), TZ1 as e(159), Ay1 as
        ' e(160), QZ11 as e(161) and Ax1 as e(162).
        MY1 = e(145)
        pei1 = e(146)
        TZ1 = e(147)
        Dim Ay1 As Double = e(148)
        Dim eeuu11 As Double = e(149)
        eeuu = e(150)
        RZ1 = e(151)
        SZ1 = e(152)
        QZ11 = e(153)
        Dim Ax1 As Double = e(154)
        Dim Ax11 As Double = e(155)
        Ax11 = e(156)
        QZ11 = e(157)
        TZ1 = e(158)
        TZ1 = e(159)
        Ay1 = e(160)
        QZ11 = e(161)
        Ax1 = e(162)

        Dim fl2 As Double = e(204)
        Dim fx2 As Double = e(205)
        Dim gs3 As Double = e(206)
        ' CZ11 and CX2 to CZ2, read earlier from e(89) and e(82) to e(84), are overwritten here
        ' with e(207) to e(210).
        CZ11 = e(207)
        CX2 = e(208)
        CY2 = e(209)
        CZ2 = e(210)
        Dim fn As Double = e(211)
        Dim fw As Double = e(212)
        Dim gf As Double = e(213)
        Dim bk1 As Double = e(214)
        Dim bl1 As Double = e(215)
        Dim bm1 As Double = e(216)
        ' ymin and tvymin1 switch from e(35) and e(36) to e(217) and e(218); these are the values
        ' later used as gear 2's ha2 and hf2.
        ymin = e(217)
        tvymin1 = e(218)
        Dim bn1 As Double = e(219)
        Dim gu3 As Double = e(220)
        Dim cb4 As Double = e(221)
        Dim gt3 As Double = e(222)
        Dim cg4 As Double = e(223)
        Dim if3 As Double = e(224)
        Dim ie4 As Double = e(225)
        Dim bp2 As Double = e(226)
        Dim bs2 As Double = e(227)
        Dim bq2 As Double = e(228)
        Dim bt2 As Double = e(229)
        Dim bu2 As Double = e(230)
        Dim cf1 As Double = e(231)
        Dim bv2 As Double = e(232)
        Dim bw2 As Double = e(233)
        Dim bz2 As Double = e(234)
        Dim bx3 As Double = e(235)
        Dim gk3 As Double = e(236)
        Dim gn3 As Double = e(237)
        Dim gl3 As Double = e(238)
        Dim bx4 As Double = e(239)
        Dim go4 As Double = e(240)
        Dim cb21 As Double = e(241)
        Dim gr21 As Double = e(242)
        Dim by3 As Double = e(243)
        Dim CA3 As Double = e(244)
        Dim gp4 As Double = e(245)
        Dim CA41 As Double = e(246)
        Dim gq41 As Double = e(247)
        Dim gg3 As Double = e(248)
        Dim gh3 As Double = e(249)
        Dim gj3 As Double = e(250)
        ' Another reassignment run where the last index read is kept. bx4 ends as e(251), go4 as
        ' e(252), gj3 as e(256), gn3 as e(257), gl3 as e(258), cc5 as e(262), cb21 as e(265),
        ' gr211 as e(266), CA41 as e(267) and gq411 as e(268).
        bx4 = e(251)
        go4 = e(252)
        cb21 = e(253)
        Dim gr211 As Double = e(254)
        Dim cd4 As Double = e(255)
        gj3 = e(256)
        gn3 = e(257)
        gl3 = e(258)
        CA41 = e(259)
        Dim gq411 As Double = e(260)
        Dim cc5 As Double = e(261)
        cc5 = e(262)
        CA41 = e(263)
        cb21 = e(264)
        cb21 = e(265)
        gr211 = e(266)
        CA41 = e(267)
        gq411 = e(268)

        ' Gear 1's tooth-surface data from 設計各種.歯面諸元(). Index 2 is an angle in radians converted
        ' at the vvb1 step, and index 3 is the radius that is doubled into vdb1 (printed as the
        ' base-cylinder diameter). Index 4 is the angle in radians behind vbetab1, and index 8 is
        ' the figure printed as kX1.
        Dim q(45) As Double
        q = 設計各種.歯面諸元()

        Dim dm1 As Double = q(1)
        Dim vb1q As Double = q(2)
        Dim kx1 As Double = q(3)
        Dim xx1 As Double = q(4)
        Dim bb1 As Double = q(5)
        Dim cc1 As Double = q(6)
        Dim tvtvaa1 As Double = q(7)
        Dim vkx1 As Double = q(8)


        ' Gear 2's counterpart from 設計各種.ToothSurfaceSpecificationB(), read with the same index
        ' layout as q. Index 2 feeds vvb, 3 is doubled into vdb, 4 feeds vbetab, and 8 lands in
        ' ckx1, which the report labels kX2.
        Dim z(45) As Double
        z = 設計各種.ToothSurfaceSpecificationB()

        Dim dm2 As Double = z(1)
        Dim vb2q As Double = z(2)
        Dim kx2 As Double = z(3)
        Dim xx2 As Double = z(4)
        Dim bb2 As Double = z(5)
        Dim cc2 As Double = z(6)
        Dim tvtvaa2 As Double = z(7)
        Dim ckx1 As Double = z(8)


        ' From 設計各種.変数範囲() only indices 29 to 32 are read. The report labels 29 as the contact
        ' ratio ε, 30 as gear 1's meshing face width b1Q and 31 as its pitch face width b1P.
        Dim bg(45) As Double
        bg = 設計各種.変数範囲()
        Dim range_Xa As Double = bg(29)
        Dim range_Xaa As Double = bg(30)
        Dim range_Xaaa As Double = bg(31)
        Dim range_Xaaaa As Double = bg(32)


        ' 設計各種.CalculateVariableRange() supplies gear 2's figures at the same indices; 30 and 31
        ' are printed as b2Q and b2P.
        Dim range(45) As Double
        range = 設計各種.CalculateVariableRange()
        Dim range_Xa2 As Double = range(29)
        Dim range_Xaa2 As Double = range(30)
        Dim range_Xaaa2 As Double = range(31)
        Dim range_Xaaaa2 As Double = range(32)


        ' digitsize sets the rounding grain. Multiplying by 1000 before taking the integer part
        ' keeps three decimal places, so a value of 100 would round every displayed figure to two.
        Dim digitsize As Double = 1000
        Dim digitization As Double
        Dim digitization_later As Double
        Dim digitization_rounding As Double


        ' Every rounding block follows this pattern: scale by digitsize, take Int (the floor),
        ' measure the fractional part, add one when it exceeds 0.5, and scale back. For tvKx =
        ' 2.7186 the scaled value is 2718.6, Int gives 2718, and the fraction 0.6 exceeds 0.5, so
        ' the result is 2719 / 1000 = 2.719.
        digitization = tvKx
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        ' The test is strictly greater than 0.5, so an exact half such as a scaled 1234.5 stays at
        ' 1234. Because Int floors rather than truncating toward zero, negative values still round
        ' to the nearest step. For example, -1.2346 scales to -1234.6, Int gives -1235 and the
        ' fraction 0.4 keeps it there, giving -1.235.
        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If  '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvKx = digitization

        ' tvaa arrives in radians and is converted to degrees before rounding; 0.5 rad gives
        ' 28.6479, which rounds to 28.648.
        Pzx11 = tvaa * (180 / pi)
        digitization = Pzx11
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        Pzx11 = digitization

        digitization = tvPzx11
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If  '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvPzx11 = digitization

        ' tvhv is rounded before it is used as the divisor of pitch1 and the multiplier of lead1,
        ' so both derive from the three-decimal value, not the raw e(3).
        digitization = tvhv
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvhv = digitization

        ' The rounding works on the copy tvca1, so tvca keeps the unrounded e(31) value.
        tvca1 = tvca
        digitization = tvca1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvca1 = digitization

        digitization = tvtvb1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvtvb1 = digitization

        digitization = tvzx
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvzx = digitization

        digitization = tvqmd1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvqmd1 = digitization

        ' Only the degree copy is rounded. tvrhox itself stays in unrounded radians and is the
        ' angle that every later Cos, Tan and complement uses through Maxphi2.
        tvrhox_deg = tvrhox * (180 / pi)
        digitization = tvrhox_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvrhox_deg = digitization

        tvalz_deg = tvalz * (180 / pi)
        digitization = tvalz_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvalz_deg = digitization

        ' tvalb is rounded in place before z1x2 = 2 * tvalb and z2x2 = 2 * (tvKx - tvalb) are
        ' formed, and it is the XP value printed in mode 4.
        digitization = tvalb
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvalb = digitization

        digitization = kmx1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        kmx1 = digitization

        digitization = cb1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        cb1 = digitization

        ' mn takes deltaxp2 (e(20)) and is rounded before it scales mt, mt_c, the clearance and
        ' depth figures and the tooth-thickness terms.
        mn = deltaxp2
        digitization = mn
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        mn = digitization

        ' alpha_n keeps the unrounded radians of tvdelta for the Tan calls below; only alpha_n_deg
        ' is rounded.
        alpha_n = tvdelta
        alpha_n_deg = alpha_n * (180 / pi)
        digitization = alpha_n_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        alpha_n_deg = digitization

        tvpb11 = tvpb1
        digitization = tvpb11
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvpb11 = digitization

        digitization = tvsita
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvsita = digitization

        digitization = tvgamma
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        tvgamma = digitization

        ' Maxphi2 was loaded from e(73) but is replaced here by tvrhox, so every Cos(Maxphi2)
        ' below uses tvrhox. With mn = 2 and tvrhox = 20° (0.349066 rad), mt = 2 / 0.939693 =
        ' 2.12836, which rounds to 2.128.
        Maxphi2 = tvrhox
        mt = mn / Math.Cos(Maxphi2)
        digitization = mt
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        mt = digitization

        ' beta_c is the complement of tvrhox, so Cos(beta_c) equals Sin(tvrhox). With the same mn
        ' = 2 and 20°, mt_c = 2 / 0.342020 = 5.84761, which rounds to 5.848. As tvrhox approaches
        ' zero the divisor approaches zero and mt_c grows without bound.
        beta_c = pi / 2 - Maxphi2
        mt_c = mn / Math.Cos(beta_c)
        digitization = mt_c
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        mt_c = digitization

        ' pitch1 is the circumference of a circle of diameter z1x2 divided by tvhv, and pitch_n1
        ' scales it by Cos(tvrhox). With tvalb = 20, tvhv = 20 and 20°: z1x2 = 40, pitch1 =
        ' 125.6637 / 20 = 6.28319, and pitch_n1 = 5.90426, which rounds to 5.904. A zero tvhv
        ' yields an infinite Double rather than an exception.
        z1x2 = 2 * tvalb
        pitch1 = pi * z1x2 / tvhv
        pitch_n1 = pitch1 * Math.Cos(Maxphi2)
        digitization = pitch_n1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        pitch_n1 = digitization

        ' pitch1 is recomputed and rounded only now. pitch_n1 above was taken from the unrounded
        ' value, so pitch_n1 carries a single rounding.
        pitch1 = pi * z1x2 / tvhv
        digitization = pitch1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        pitch1 = digitization

        ' pitch_c1 divides the rounded pitch_n1 by Cos(beta_c), that is by Sin(tvrhox); continuing
        ' the example, 5.904 / 0.342020 = 17.2622, which rounds to 17.262.
        pitch_c1 = pitch_n1 / Math.Cos(beta_c)
        digitization = pitch_c1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        pitch_c1 = digitization

        ' The angle comes from Atan(Tan(alpha_n) / Cos(tvrhox)). With alpha_n = 20° and tvrhox =
        ' 20°, Tan gives 0.363970; dividing by 0.939693 gives 0.387328, and Atan returns 21.1728°,
        ' which rounds to 21.173.
        alpha_t1 = Math.Atan(Math.Tan(alpha_n) / Math.Cos(Maxphi2))
        alpha_t1_deg = alpha_t1 * (180 / pi)
        digitization = alpha_t1_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        alpha_t1_deg = digitization

        ' Same conversion using beta_c, so the divisor is Sin(tvrhox). With both angles at 20°,
        ' this gives Atan(0.363970 / 0.342020) = Atan(1.06418), about 46.78°.
        alpha_c1 = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta_c))
        alpha_c1_deg = alpha_c1 * (180 / pi)
        digitization = alpha_c1_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        alpha_c1_deg = digitization

        ' Tip and root diameters of gear 1: da1 adds twice ha1 (tvcb, now e(111)) to z1x2, and df1
        ' subtracts twice hf1 (tvXP, now e(112)). With z1x2 = 40, ha1 = 2 and hf1 = 2.5 they are
        ' 44 and 35. z1x2 is reassigned the same 2 * tvalb between the two, so both share one
        ' base.
        ha1 = tvcb
        da1 = z1x2 + 2 * ha1
        z1x2 = 2 * tvalb
        hf1 = tvXP
        df1 = z1x2 - 2 * hf1
        ' lead1 multiplies the rounded tvhv by the rounded pitch_c1; in the running example 20 ×
        ' 17.262 = 345.24.
        lead1 = tvhv * pitch_c1
        digitization = lead1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        lead1 = digitization

        ' Maxphi2 is set to tvrhox again, and beta_deg is taken from the already rounded
        ' tvrhox_deg, so this second rounding leaves a three-decimal value unchanged apart from
        ' floating-point noise.
        Maxphi2 = tvrhox
        beta_deg = tvrhox_deg
        digitization = beta_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        beta_deg = digitization

        beta_c = pi / 2 - Maxphi2
        ' beta_c_deg is derived from the rounded beta_deg rather than from beta_c, so 20.000 gives
        ' 70.000 without a radian round trip.
        beta_c_deg = 90 - beta_deg
        digitization = beta_c_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        beta_c_deg = digitization

        ha1 = tvcb
        hf1 = tvXP
        ' Clearance and whole depth are fixed multiples of mn: with mn = 2 they are 0.5 and 4.5.
        clearance1 = 0.25 * mn
        h1 = 2.25 * mn
        ' Gear 1's thickness starts from half the normal pitch and adds 2·mn·(shift1 +
        ' tvPzx1)·Tan(alpha_n); sn1 then subtracts tvYP1. Take pitch_n1 = 5.904, mn = 2, shift1 +
        ' tvPzx1 = 0.1, alpha_n = 20° and tvYP1 = 0.05. Then thickness = 2.952 + 0.145588 =
        ' 3.097588, and sn1 rounds to 3.048.
        thickness = pitch_n1 / 2 + 2 * mn * (shift1 + tvPzx1) * Math.Tan(alpha_n)
        sn1 = thickness - tvYP1
        digitization = sn1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        sn1 = digitization

        ' st1 and sc1 divide the rounded sn1 by Cos(tvrhox) and by Sin(tvrhox) respectively; 3.048
        ' at 20° gives 3.244 and 8.912.
        st1 = sn1 / Math.Cos(Maxphi2)
        digitization = st1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        st1 = digitization

        sc1 = sn1 / Math.Cos(beta_c)
        digitization = sc1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        sc1 = digitization

        ' q(2) is in radians. vvb1 is its rounded degree form, made non-negative later and printed
        ' as Vb1.
        vb1_rad = vb1q
        vvb1 = vb1_rad * (180 / pi)
        digitization = vvb1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        vvb1 = digitization

        ' rb1 is rounded first and then doubled into vdb1, so the printed diameter is exactly
        ' twice the rounded radius. For example, 18.7946 rounds to 18.795 and doubles to 37.59,
        ' which CStr prints without trailing zeros.
        rb1 = kx1
        digitization = rb1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        rb1 = digitization

        vdb1 = 2 * rb1
        digitization = vdb1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        vdb1 = digitization

        ' betab1_rad keeps q(4) in radians; the rounded degree copy vbetab1 becomes βb1 in the
        ' mode-3 text.
        betab1_rad = xx1
        vbetab1 = betab1_rad * (180 / pi)
        digitization = vbetab1
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        vbetab1 = digitization

        ' vhx is formed from the rounded but still signed vbetab1, before the absolute values are
        ' taken further down. A vbetab1 of 25.5 gives vhx = 64.5, which is printed as γb1.
        gamma_b1_rad = pi / 2 - betab1_rad
        vhx = 90 - vbetab1
        ' The rounding runs on the copies bb1_r and cc1_r, leaving bb1 and cc1 as read from q.
        bb1_r = bb1
        digitization = bb1_r
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        bb1_r = digitization

        cc1_r = cc1
        digitization = cc1_r
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        cc1_r = digitization

        ' Gear 2 uses the same complement of tvrhox as gear 1, so beta_c2 equals beta_c and mt_c2
        ' repeats the mt_c result for the same mn.
        beta_c2 = pi / 2 - Maxphi2
        mt_c2 = mn / Math.Cos(beta_c2)
        digitization = mt_c2
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        mt_c2 = digitization

        ' z2x2 is twice the difference of the rounded tvKx and tvalb. With tvKx = 50 and tvalb =
        ' 20, z2x2 = 60, and with tvtvb1 = 30, pitch2 = 188.4956 / 30 = 6.283. If tvalb exceeds
        ' tvKx, or tvtvb1 is negative, pitch2 comes out negative until its absolute value is taken
        ' further down.
        z2x2 = 2 * (tvKx - tvalb)
        pitch2 = pi * z2x2 / tvtvb1
        digitization = pitch2
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        pitch2 = digitization

        ' Same Atan conversion as alpha_c1 but with beta_c2; since beta_c2 equals beta_c, the two
        ' angles agree.
        alpha_c2 = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta_c2))
        alpha_c2_deg = alpha_c2 * (180 / pi)
        digitization = alpha_c2_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        alpha_c2_deg = digitization

        ' Gear 2's tip and root diameters use ymin and tvymin1, which hold e(217) and e(218) after
        ' the reassignment above. z2x2b repeats the z2x2 expression, so df2 uses the same base.
        ha2 = ymin
        da2 = z2x2 + 2 * ha2
        z2x2b = 2 * (tvKx - tvalb)
        hf2 = tvymin1
        df2 = z2x2b - 2 * hf2
        ' Dividing by Tan(beta_c2) is the same as multiplying by Tan(tvrhox). With z2x2 = 60 at
        ' 20°, lead2 = 188.4956 / 2.747477 = 68.607. As tvrhox approaches zero, the tangent of the
        ' complement grows without bound and lead2 approaches zero.
        lead2 = pi * z2x2 / Math.Tan(beta_c2)
        digitization = lead2
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        lead2 = digitization

        beta_c2 = pi / 2 - Maxphi2
        ' Like beta_c_deg, beta_c2_deg is 90 minus the rounded beta_deg.
        beta_c2_deg = 90 - beta_deg
        digitization = beta_c2_deg
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        beta_c2_deg = digitization

        ha2 = ymin
        hf2 = tvymin1
        clearance2 = 0.25 * mn
        h2 = 2.25 * mn
        ' Gear 2's thickness uses gear 1's pitch_n1 as its base and shift2 + tvpJ3 as the factor,
        ' and sn2 subtracts tvZP1. st2 then divides sn2 by Cos(beta_c2), that is by Sin(tvrhox).
        thickness = pitch_n1 / 2 + 2 * mn * (shift2 + tvpJ3) * Math.Tan(alpha_n)
        sn2 = thickness - tvZP1
        digitization = sn2
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        sn2 = digitization

        st2 = sn2 / Math.Cos(beta_c2)
        digitization = st2
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        st2 = digitization

        ' vb2q is converted to degrees directly, with no separate radian copy; the rounded result
        ' is printed as Vb2.
        vvb = vb2q * (180 / pi)
        digitization = vvb
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        vvb = digitization

        ' kx2 is rounded in place and then doubled into vdb, the figure printed as db2.
        digitization = kx2
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        kx2 = digitization

        vdb = 2 * kx2
        digitization = vdb
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        vdb = digitization

        ' The rounded degree form vbetab is printed as βb2.
        betab2_rad = xx2
        vbetab = betab2_rad * (180 / pi)
        digitization = vbetab
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        vbetab = digitization

        ' bb2 and cc2 are rounded in place, overwriting the values read from z.
        digitization = bb2
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        bb2 = digitization

        digitization = cc2
        digitization *= digitsize '小数点調整
        digitization_later = Int(digitization) '小数点切捨て
        digitization_rounding = digitization - digitization_later   '小数点以下数字

        If digitization_rounding > 0.5 Then   '切り上げ分岐　
            digitization_later += 1
        End If   '切り上げ
        digitization = digitization_later / digitsize '小数点調整
        cc2 = digitization

        ' Basic-rack proportions come from mn alone. With mn = 2: ha0 = 2, hf0 = 2.5, clearance0 =
        ' 0.5 and h0 = 4.5, and s0 is half of pitch_n1.
        ha0 = mn
        hf0 = 1.25 * mn
        clearance0 = 0.25 * mn
        h0 = 2.25 * mn
        s0 = pitch_n1 / 2

        ' Magnitudes are taken after rounding, so a rounded -6.283 shows as 6.283 and the sign
        ' does not reach the report. tvtvb1 is made non-negative only after it has served as the
        ' pitch2 divisor. The range figures listed here are rounded later inside the mode-5 block.
        tvtvb1 = Math.Abs(tvtvb1)
        pitch2 = Math.Abs(pitch2)
        alpha_t1_deg = Math.Abs(alpha_t1_deg)
        alpha_c1_deg = Math.Abs(alpha_c1_deg)
        lead1 = Math.Abs(lead1)
        beta_deg = Math.Abs(beta_deg)
        sc1 = Math.Abs(sc1)
        mt_c2 = Math.Abs(mt_c2)
        alpha_c2_deg = Math.Abs(alpha_c2_deg)
        vvb1 = Math.Abs(vvb1)
        lead2 = Math.Abs(lead2)
        rb1 = Math.Abs(rb1)
        vdb1 = Math.Abs(vdb1)
        vbetab1 = Math.Abs(vbetab1)
        vvb = Math.Abs(vvb)
        kx2 = Math.Abs(kx2)
        vdb = Math.Abs(vdb)
        vbetab = Math.Abs(vbetab)
        range_Xa = Math.Abs(range_Xa)
        range_Xaa = Math.Abs(range_Xaa)
        range_Xaaa = Math.Abs(range_Xaaa)
        range_Xaa2 = Math.Abs(range_Xaa2)
        range_Xaaa2 = Math.Abs(range_Xaaa2)


        図解析図.TextBox2.Text = vbCrLf
        図解析図.TextBox2.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox2.Text += vbCrLf + "　【図説明】"
        図解析図.TextBox2.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox2.Text += vbCrLf
        解析項目()
        ' The 【解析】 heading and its unit note are written for every analysis_mode except 26,
        ' including values that select no section below.
        If analysis_mode = 26 Then
        Else
            図解析図.TextBox2.Text += vbCrLf + "　"
            図解析図.TextBox2.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox2.Text += vbCrLf + "　【解析】　"
            図解析図.TextBox2.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox2.Text += vbCrLf + "　　※単位：長さ（mm），角度（°）"
            図解析図.TextBox2.Text += vbCrLf + "　"
        End If

        ' Mode 4 rounds the reference point and plane normal here, once. The later mode-4 blocks
        ' for the other boxes print the same variables without rounding of their own, so this
        ' block has to run before them.
        If analysis_mode = 4 Then

            ' tvalb was already rounded above; repeating the step on a three-decimal value leaves
            ' it as it is.
            digitization = tvalb
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            tvalb = digitization

            ' By the label order, tvBY is printed as Xa, tvBZ as Ya and tvT2 as Za, so the
            ' components come from e(53), e(54) and e(55).
            digitization = tvBY
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            tvBY = digitization

            digitization = tvBZ
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            tvBZ = digitization

            digitization = tvT2
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            tvT2 = digitization

            図解析図.TextBox2.Text += vbCrLf + "【設計基準（歯車諸元）】"
            図解析図.TextBox2.Text += vbCrLf + "　基準点位置"
            図解析図.TextBox2.Text += vbCrLf + "　　　XP 　= 　" + CStr(tvalb)
            図解析図.TextBox2.Text += vbCrLf + "　基準面（垂直方向単位ベクトル）"
            図解析図.TextBox2.Text += vbCrLf + "　　　Xa 　= 　" + CStr(tvBY)
            図解析図.TextBox2.Text += vbCrLf + "　　　Ya 　= 　" + CStr(tvBZ)
            図解析図.TextBox2.Text += vbCrLf + "　　　Za 　=　 " + CStr(tvT2)

        End If
        ' Mode 3 rounds vkx1 and ckx1 only inside this block, and the later mode-3 blocks print
        ' rounded values only because this one has already run. The angles and diameters shown
        ' were rounded and made non-negative earlier; vhx is rounded through vbetab1 but keeps its
        ' sign.
        If analysis_mode = 3 Then

            digitization = vkx1
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            vkx1 = digitization


            図解析図.TextBox2.Text += vbCrLf + "　"
            図解析図.TextBox2.Text += vbCrLf + "【歯車１】"
            図解析図.TextBox2.Text += vbCrLf + "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox2.Text += vbCrLf + "　切り下げ指標　ｋX1　= " + CStr(vkx1)
            図解析図.TextBox2.Text += vbCrLf + "　基礎平面角　Vｂ1　=" + CStr(vvb1)
            図解析図.TextBox2.Text += vbCrLf + "　基礎円筒の直径　ｄｂ1　=" + CStr(vdb1)
            図解析図.TextBox2.Text += vbCrLf + "　同筒上のねじれ角　βｂ1　=" + CStr(vbetab1)
            図解析図.TextBox2.Text += vbCrLf + "　同筒上の進み角　γｂ1　=" + CStr(vhx)

            ' ckx1 comes from z(8), gear 2's array, and is printed under the kX2 label.
            digitization = ckx1
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            ckx1 = digitization

            図解析図.TextBox2.Text += vbCrLf + "　"
            図解析図.TextBox2.Text += vbCrLf + "【歯車２】"
            図解析図.TextBox2.Text += vbCrLf + "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox2.Text += vbCrLf + "　切り下げ指標　kX2 　= 　" + CStr(ckx1)
            図解析図.TextBox2.Text += vbCrLf + "　基礎平面角　Vｂ2　=" + CStr(vvb)
            図解析図.TextBox2.Text += vbCrLf + "　基礎円筒直径　ｄｂ2　=" + CStr(vdb)
            図解析図.TextBox2.Text += vbCrLf + "　同筒上のねじれ角　βｂ2　=" + CStr(vbetab)

        End If

        ' In mode 5, the range figures were made non-negative above and are rounded here, and the
        ' later mode-5 blocks print the same values. A contact ratio of 1.56789 shows as 1.568.
        If analysis_mode = 5 Then

            digitization = range_Xa
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            range_Xa = digitization

            digitization = range_Xaa
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            range_Xaa = digitization

            digitization = range_Xaaa
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            range_Xaaa = digitization

            図解析図.TextBox2.Text += vbCrLf + "　"
            図解析図.TextBox2.Text += vbCrLf + "【会線】"
            図解析図.TextBox2.Text += vbCrLf + "　かみ合い率　ε= 　" + CStr(range_Xa)
            図解析図.TextBox2.Text += vbCrLf + "　歯車１かみあい歯幅ｂ1Q=" + CStr(range_Xaa)
            図解析図.TextBox2.Text += vbCrLf + "　歯車１ピッチ歯幅　ｂ1P= 　" + CStr(range_Xaaa)

            ' Gear 2's face widths are rounded after gear 1's lines are written. These steps must
            ' stay ahead of the mode-5 blocks of the other text boxes.
            digitization = range_Xaa2
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            range_Xaa2 = digitization

            digitization = range_Xaaa2
            digitization *= digitsize '小数点調整
            digitization_later = Int(digitization) '小数点切捨て
            digitization_rounding = digitization - digitization_later   '小数点以下数字

            If digitization_rounding > 0.5 Then   '切り上げ分岐　
                digitization_later += 1
            End If   '切り上げ
            digitization = digitization_later / digitsize '小数点調整
            range_Xaaa2 = digitization

            図解析図.TextBox2.Text += vbCrLf + "　歯車２かみあい歯幅ｂ2Q=" + CStr(range_Xaa2)
            図解析図.TextBox2.Text += vbCrLf + "　歯車２ピッチ歯幅　ｂ2P= 　" + CStr(range_Xaaa2)

        End If


        ' Mode 25 writes fixed text only, with no computed value. The wording describes contact
        ' points at zero rotation angle drawn as red double circles, and contact lines drawn blue
        ' for gear 1 and green for gear 2.
        If analysis_mode = 25 Then

            図解析図.TextBox2.Text += vbCrLf + "【簡易評価】"
            図解析図.TextBox2.Text += vbCrLf + "　■回転角零の接触点により評価"
            図解析図.TextBox2.Text += vbCrLf + "　■接触点は赤二重丸で表示"
            図解析図.TextBox2.Text += vbCrLf + "　■歯面外接触点は不表示"
            図解析図.TextBox2.Text += vbCrLf + "　"
            図解析図.TextBox2.Text += vbCrLf + "【詳細評価】"
            図解析図.TextBox2.Text += vbCrLf + "　■触線により評価"
            図解析図.TextBox2.Text += vbCrLf + "　■触線は歯車１が青，歯車２が緑"
            図解析図.TextBox2.Text += vbCrLf + "　■歯面外触線は不表示"
            図解析図.TextBox2.Text += vbCrLf + "　"
            図解析図.TextBox2.Text += vbCrLf + "　※詳細は取説を参照ください．"
        End If


        図解析図.TextBox6.Text = vbCrLf
        図解析図.TextBox6.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox6.Text += vbCrLf + "　【図】"
        図解析図.TextBox6.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox6.Text += vbCrLf
        ' TextBox6 is rebuilt the same way: its first assignment clears it, WriteAnalysisItems2 is
        ' called between the 【図】 heading and the analysis section, and the sections below carry
        ' the same figures as TextBox2's.
        WriteAnalysisItems2()
        ' The heading rule matches TextBox2's: skipped only when analysis_mode is 26.
        If analysis_mode = 26 Then
        Else
            図解析図.TextBox6.Text += vbCrLf + "　"
            図解析図.TextBox6.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox6.Text += vbCrLf + "　【解析】　"
            図解析図.TextBox6.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox6.Text += vbCrLf + "　　※単位：長さ（mm），角度（°）"
            図解析図.TextBox6.Text += vbCrLf + "　"
        End If

        ' No rounding happens here; tvalb, tvBY, tvBZ and tvT2 already hold the values rounded in
        ' the TextBox2 mode-4 block.
        If analysis_mode = 4 Then
            図解析図.TextBox6.Text += vbCrLf + "【設計基準（歯車諸元）】"
            図解析図.TextBox6.Text += vbCrLf + "　基準点位置"
            図解析図.TextBox6.Text += vbCrLf + "　　　XP 　= 　" + CStr(tvalb)
            図解析図.TextBox6.Text += vbCrLf + "　基準面（垂直方向単位ベクトル）"
            図解析図.TextBox6.Text += vbCrLf + "　　　Xa 　= 　" + CStr(tvBY)
            図解析図.TextBox6.Text += vbCrLf + "　　　Ya 　= 　" + CStr(tvBZ)
            図解析図.TextBox6.Text += vbCrLf + "　　　Za 　=　 " + CStr(tvT2)
        End If

        ' Uses the 【歯車１歯面】 and 【歯車２歯面】 headings with a blank separator line, where TextBox2 uses
        ' 【歯車１】 and 【歯車２】. vkx1 and ckx1 carry the rounding done in the TextBox2 pass.
        If analysis_mode = 3 Then
            図解析図.TextBox6.Text += vbCrLf + "【歯車１歯面】"
            図解析図.TextBox6.Text += vbCrLf + "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox6.Text += vbCrLf + "　切り下げ指標　ｋX1　= " + CStr(vkx1)
            図解析図.TextBox6.Text += vbCrLf + "　基礎平面角　Vｂ1　=" + CStr(vvb1)
            図解析図.TextBox6.Text += vbCrLf + "　基礎円筒の直径　ｄｂ1　=" + CStr(vdb1)
            図解析図.TextBox6.Text += vbCrLf + "　同筒上のねじれ角　βｂ1　=" + CStr(vbetab1)
            図解析図.TextBox6.Text += vbCrLf + "　同筒上の進み角　γｂ1　=" + CStr(vhx)
            図解析図.TextBox6.Text += vbCrLf + ""
            図解析図.TextBox6.Text += vbCrLf + "【歯車２歯面】"
            図解析図.TextBox6.Text += vbCrLf + "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox6.Text += vbCrLf + "　切り下げ指標　kX2 　= 　" + CStr(ckx1)
            図解析図.TextBox6.Text += vbCrLf + "　基礎平面角　Vｂ2　=" + CStr(vvb)
            図解析図.TextBox6.Text += vbCrLf + "　基礎円筒直径　ｄｂ2　=" + CStr(vdb)
            図解析図.TextBox6.Text += vbCrLf + "　同筒上のねじれ角　βｂ2　=" + CStr(vbetab)
        End If
        ' Appends all five range figures in one run, relying on the rounding done in the TextBox2
        ' mode-5 block.
        If analysis_mode = 5 Then
            図解析図.TextBox6.Text += vbCrLf + ""
            図解析図.TextBox6.Text += vbCrLf + "【会線】"
            図解析図.TextBox6.Text += vbCrLf + "　かみ合い率　ε= 　" + CStr(range_Xa)
            図解析図.TextBox6.Text += vbCrLf + "　歯車１かみあい歯幅ｂ1Q=" + CStr(range_Xaa)
            図解析図.TextBox6.Text += vbCrLf + "　歯車１ピッチ歯幅　ｂ1P= 　" + CStr(range_Xaaa)
            図解析図.TextBox6.Text += vbCrLf + "　歯車２かみあい歯幅ｂ2Q=" + CStr(range_Xaa2)
            図解析図.TextBox6.Text += vbCrLf + "　歯車２ピッチ歯幅　ｂ2P= 　" + CStr(range_Xaaa2)
        End If
        ' The same fixed evaluation text as TextBox2's mode-25 section.
        If analysis_mode = 25 Then
            図解析図.TextBox6.Text += vbCrLf + "【簡易評価】"
            図解析図.TextBox6.Text += vbCrLf + "　■回転角零の接触点により評価"
            図解析図.TextBox6.Text += vbCrLf + "　■接触点は赤二重丸で表示"
            図解析図.TextBox6.Text += vbCrLf + "　■歯面外接触点は不表示"
            図解析図.TextBox6.Text += vbCrLf + "　"
            図解析図.TextBox6.Text += vbCrLf + "【詳細評価】"
            図解析図.TextBox6.Text += vbCrLf + "　■触線により評価"
            図解析図.TextBox6.Text += vbCrLf + "　■触線は歯車１が青，歯車２が緑"
            図解析図.TextBox6.Text += vbCrLf + "　■歯面外触線は不表示"
            図解析図.TextBox6.Text += vbCrLf + "　"
            図解析図.TextBox6.Text += vbCrLf + "　※詳細は取説を参照ください．"
        End If



        図解析図.TextBox8.Text = vbCrLf
        図解析図.TextBox8.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox8.Text += vbCrLf + "　【図】"
        図解析図.TextBox8.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox8.Text += vbCrLf
        ' TextBox8 follows the same sequence: the first assignment clears it, the 【図】 heading is
        ' written, WriteAnalysisItems is called, and the heading rule and mode sections follow.
        WriteAnalysisItems()
        If analysis_mode = 26 Then
        Else
            図解析図.TextBox8.Text += vbCrLf + "　"
            図解析図.TextBox8.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox8.Text += vbCrLf + "　【解析】　"
            図解析図.TextBox8.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox8.Text += vbCrLf + "　　※単位：長さ（mm），角度（°）"
            図解析図.TextBox8.Text += vbCrLf + "　"
        End If


        ' Mode-4 output for TextBox8, using the values already rounded for TextBox2.
        If analysis_mode = 4 Then

            図解析図.TextBox8.Text += vbCrLf + "【設計基準（歯車諸元）】"
            図解析図.TextBox8.Text += vbCrLf + "　基準点位置"
            図解析図.TextBox8.Text += vbCrLf + "　　　XP 　= 　" + CStr(tvalb)
            図解析図.TextBox8.Text += vbCrLf + "　基準面（垂直方向単位ベクトル）"
            図解析図.TextBox8.Text += vbCrLf + "　　　Xa 　= 　" + CStr(tvBY)
            図解析図.TextBox8.Text += vbCrLf + "　　　Ya 　= 　" + CStr(tvBZ)
            図解析図.TextBox8.Text += vbCrLf + "　　　Za 　=　 " + CStr(tvT2)

        End If

        ' This mode-3 text is the same as TextBox6's block. A wording change has to be made in
        ' every copy to keep the boxes consistent.
        If analysis_mode = 3 Then

            図解析図.TextBox8.Text += vbCrLf + "【歯車１歯面】"
            図解析図.TextBox8.Text += vbCrLf + "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox8.Text += vbCrLf + "　切り下げ指標　ｋX1　= " + CStr(vkx1)
            図解析図.TextBox8.Text += vbCrLf + "　基礎平面角　Vｂ1　=" + CStr(vvb1)
            図解析図.TextBox8.Text += vbCrLf + "　基礎円筒の直径　ｄｂ1　=" + CStr(vdb1)
            図解析図.TextBox8.Text += vbCrLf + "　同筒上のねじれ角　βｂ1　=" + CStr(vbetab1)
            図解析図.TextBox8.Text += vbCrLf + "　同筒上の進み角　γｂ1　=" + CStr(vhx)
            図解析図.TextBox8.Text += vbCrLf + ""
            図解析図.TextBox8.Text += vbCrLf + "【歯車２歯面】"
            図解析図.TextBox8.Text += vbCrLf + "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox8.Text += vbCrLf + "　切り下げ指標　kX2 　= 　" + CStr(ckx1)
            図解析図.TextBox8.Text += vbCrLf + "　基礎平面角　Vｂ2　=" + CStr(vvb)
            図解析図.TextBox8.Text += vbCrLf + "　基礎円筒直径　ｄｂ2　=" + CStr(vdb)
            図解析図.TextBox8.Text += vbCrLf + "　同筒上のねじれ角　βｂ2　=" + CStr(vbetab)

        End If
        ' Mode-5 output for TextBox8, printing the range figures rounded earlier.
        If analysis_mode = 5 Then
            図解析図.TextBox8.Text += vbCrLf + ""
            図解析図.TextBox8.Text += vbCrLf + "【会線】"
            図解析図.TextBox8.Text += vbCrLf + "　かみ合い率　ε= 　" + CStr(range_Xa)
            図解析図.TextBox8.Text += vbCrLf + "　歯車１かみあい歯幅ｂ1Q=" + CStr(range_Xaa)
            図解析図.TextBox8.Text += vbCrLf + "　歯車１ピッチ歯幅　ｂ1P= 　" + CStr(range_Xaaa)
            図解析図.TextBox8.Text += vbCrLf + "　歯車２かみあい歯幅ｂ2Q=" + CStr(range_Xaa2)
            図解析図.TextBox8.Text += vbCrLf + "　歯車２ピッチ歯幅　ｂ2P= 　" + CStr(range_Xaaa2)

        End If
        ' Fixed mode-25 text, identical to the other boxes.
        If analysis_mode = 25 Then
            図解析図.TextBox8.Text += vbCrLf + "【簡易評価】"
            図解析図.TextBox8.Text += vbCrLf + "　■回転角零の接触点により評価"
            図解析図.TextBox8.Text += vbCrLf + "　■接触点は赤二重丸で表示"
            図解析図.TextBox8.Text += vbCrLf + "　■歯面外接触点は不表示"
            図解析図.TextBox8.Text += vbCrLf + "　"
            図解析図.TextBox8.Text += vbCrLf + "【詳細評価】"
            図解析図.TextBox8.Text += vbCrLf + "　■触線により評価"
            図解析図.TextBox8.Text += vbCrLf + "　■触線は歯車１が青，歯車２が緑"
            図解析図.TextBox8.Text += vbCrLf + "　■歯面外触線は不表示"
            図解析図.TextBox8.Text += vbCrLf + "　"
            図解析図.TextBox8.Text += vbCrLf + "　※詳細は取説を参照ください．"
        End If

        図解析図.TextBox10.Text = vbCrLf
        図解析図.TextBox10.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox10.Text += vbCrLf + "　【図】"
        図解析図.TextBox10.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox10.Text += vbCrLf
        ' TextBox10 repeats the pattern, with AppendAnalysisItems called between the 【図】 heading
        ' and the analysis section.
        AppendAnalysisItems()
        If analysis_mode = 26 Then
        Else
            図解析図.TextBox10.Text += vbCrLf + "　"
            図解析図.TextBox10.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox10.Text += vbCrLf + "　【解析】　"
            図解析図.TextBox10.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox10.Text += vbCrLf + "　　※単位：長さ（mm），角度（°）"
            図解析図.TextBox10.Text += vbCrLf + "　"
        End If

        ' Mode-4 output for TextBox10, with no rounding of its own.
        If analysis_mode = 4 Then

            図解析図.TextBox10.Text += vbCrLf + "【設計基準（歯車諸元）】"
            図解析図.TextBox10.Text += vbCrLf + "　基準点位置"
            図解析図.TextBox10.Text += vbCrLf + "　　　XP 　= 　" + CStr(tvalb)
            図解析図.TextBox10.Text += vbCrLf + "　基準面（垂直方向単位ベクトル）"
            図解析図.TextBox10.Text += vbCrLf + "　　　Xa 　= 　" + CStr(tvBY)
            図解析図.TextBox10.Text += vbCrLf + "　　　Ya 　= 　" + CStr(tvBZ)
            図解析図.TextBox10.Text += vbCrLf + "　　　Za 　=　 " + CStr(tvT2)

        End If

        ' Mode-3 output for TextBox10, printing the gear values rounded and made non-negative
        ' earlier.
        If analysis_mode = 3 Then

            図解析図.TextBox10.Text += vbCrLf + "【歯車１歯面】"
            図解析図.TextBox10.Text += vbCrLf + "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox10.Text += vbCrLf + "　切り下げ指標　ｋX1　= " + CStr(vkx1)
            図解析図.TextBox10.Text += vbCrLf + "　基礎平面角　Vｂ1　=" + CStr(vvb1)
            図解析図.TextBox10.Text += vbCrLf + "　基礎円筒の直径　ｄｂ1　=" + CStr(vdb1)
            図解析図.TextBox10.Text += vbCrLf + "　同筒上のねじれ角　βｂ1　=" + CStr(vbetab1)
            図解析図.TextBox10.Text += vbCrLf + "　同筒上の進み角　γｂ1　=" + CStr(vhx)
            図解析図.TextBox10.Text += vbCrLf + ""
            図解析図.TextBox10.Text += vbCrLf + "【歯車２歯面】"
            図解析図.TextBox10.Text += vbCrLf + "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox10.Text += vbCrLf + "　切り下げ指標　kX2 　= 　" + CStr(ckx1)
            図解析図.TextBox10.Text += vbCrLf + "　基礎平面角　Vｂ2　=" + CStr(vvb)
            図解析図.TextBox10.Text += vbCrLf + "　基礎円筒直径　ｄｂ2　=" + CStr(vdb)
            図解析図.TextBox10.Text += vbCrLf + "　同筒上のねじれ角　βｂ2　=" + CStr(vbetab)

        End If
        ' Mode-5 output for TextBox10, using the range figures rounded in the TextBox2 pass.
        If analysis_mode = 5 Then
            図解析図.TextBox10.Text += vbCrLf + ""
            図解析図.TextBox10.Text += vbCrLf + "【会線】"
            図解析図.TextBox10.Text += vbCrLf + "　かみ合い率　ε= 　" + CStr(range_Xa)
            図解析図.TextBox10.Text += vbCrLf + "　歯車１かみあい歯幅ｂ1Q=" + CStr(range_Xaa)
            図解析図.TextBox10.Text += vbCrLf + "　歯車１ピッチ歯幅　ｂ1P= 　" + CStr(range_Xaaa)
            図解析図.TextBox10.Text += vbCrLf + "　歯車２かみあい歯幅ｂ2Q=" + CStr(range_Xaa2)
            図解析図.TextBox10.Text += vbCrLf + "　歯車２ピッチ歯幅　ｂ2P= 　" + CStr(range_Xaaa2)

        End If
        ' Fixed mode-25 text for TextBox10.
        If analysis_mode = 25 Then
            図解析図.TextBox10.Text += vbCrLf + "【簡易評価】"
            図解析図.TextBox10.Text += vbCrLf + "　■回転角零の接触点により評価"
            図解析図.TextBox10.Text += vbCrLf + "　■接触点は赤二重丸で表示"
            図解析図.TextBox10.Text += vbCrLf + "　■歯面外接触点は不表示"
            図解析図.TextBox10.Text += vbCrLf + "　"
            図解析図.TextBox10.Text += vbCrLf + "【詳細評価】"
            図解析図.TextBox10.Text += vbCrLf + "　■触線により評価"
            図解析図.TextBox10.Text += vbCrLf + "　■触線は歯車１が青，歯車２が緑"
            図解析図.TextBox10.Text += vbCrLf + "　■歯面外触線は不表示"
            図解析図.TextBox10.Text += vbCrLf + "　"
            図解析図.TextBox10.Text += vbCrLf + "　※詳細は取説を参照ください．"
        End If

        図解析図.TextBox4.Text = vbCrLf
        図解析図.TextBox4.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox4.Text += vbCrLf + "　【図】"
        図解析図.TextBox4.Text += vbCrLf + "━━━━━━━━━━━━━"
        図解析図.TextBox4.Text += vbCrLf
        解析項目Ｓ()
        ' TextBox4 is the last box written, with 解析項目Ｓ called after its 【図】 heading. From here on,
        ' its sections match those of TextBox6, TextBox8 and TextBox10.
        If analysis_mode = 26 Then
        Else
            図解析図.TextBox4.Text += vbCrLf + "　"
            図解析図.TextBox4.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox4.Text += vbCrLf + "　【解析】　"
            図解析図.TextBox4.Text += vbCrLf + "━━━━━━━━━━━━━"
            図解析図.TextBox4.Text += vbCrLf + "　　※単位：長さ（mm），角度（°）"
            図解析図.TextBox4.Text += vbCrLf + "　"
        End If

        ' Mode-4 output for TextBox4, printing the same rounded reference values.
        If analysis_mode = 4 Then

            図解析図.TextBox4.Text += vbCrLf + "【設計基準（歯車諸元）】"
            図解析図.TextBox4.Text += vbCrLf + "　基準点位置"
            図解析図.TextBox4.Text += vbCrLf + "　　　XP 　= 　" + CStr(tvalb)
            図解析図.TextBox4.Text += vbCrLf + "　基準面（垂直方向単位ベクトル）"
            図解析図.TextBox4.Text += vbCrLf + "　　　Xa 　= 　" + CStr(tvBY)
            図解析図.TextBox4.Text += vbCrLf + "　　　Ya 　= 　" + CStr(tvBZ)
            図解析図.TextBox4.Text += vbCrLf + "　　　Za 　=　 " + CStr(tvT2)

        End If

        ' Mode-3 output for TextBox4; the wording matches the other non-TextBox2 copies.
        If analysis_mode = 3 Then

            図解析図.TextBox4.Text += vbCrLf + "【歯車１歯面】"
            図解析図.TextBox4.Text += vbCrLf + "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox4.Text += vbCrLf + "　切り下げ指標　ｋX1　= " + CStr(vkx1)
            図解析図.TextBox4.Text += vbCrLf + "　基礎平面角　Vｂ1　=" + CStr(vvb1)
            図解析図.TextBox4.Text += vbCrLf + "　基礎円筒の直径　ｄｂ1　=" + CStr(vdb1)
            図解析図.TextBox4.Text += vbCrLf + "　同筒上のねじれ角　βｂ1　=" + CStr(vbetab1)
            図解析図.TextBox4.Text += vbCrLf + "　同筒上の進み角　γｂ1　=" + CStr(vhx)
            図解析図.TextBox4.Text += vbCrLf + ""
            図解析図.TextBox4.Text += vbCrLf + "【歯車２歯面】"
            図解析図.TextBox4.Text += vbCrLf + "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ"
            図解析図.TextBox4.Text += vbCrLf + "　切り下げ指標　kX2 　= 　" + CStr(ckx1)
            図解析図.TextBox4.Text += vbCrLf + "　基礎平面角　Vｂ2　=" + CStr(vvb)
            図解析図.TextBox4.Text += vbCrLf + "　基礎円筒直径　ｄｂ2　=" + CStr(vdb)
            図解析図.TextBox4.Text += vbCrLf + "　同筒上のねじれ角　βｂ2　=" + CStr(vbetab)

        End If
        ' Mode-5 output for TextBox4, the last place the range figures are printed.
        If analysis_mode = 5 Then
            図解析図.TextBox4.Text += vbCrLf + ""
            図解析図.TextBox4.Text += vbCrLf + "【会線】"
            図解析図.TextBox4.Text += vbCrLf + "　かみ合い率　ε= 　" + CStr(range_Xa)
            図解析図.TextBox4.Text += vbCrLf + "　歯車１かみあい歯幅ｂ1Q=" + CStr(range_Xaa)
            図解析図.TextBox4.Text += vbCrLf + "　歯車１ピッチ歯幅　ｂ1P= 　" + CStr(range_Xaaa)
            図解析図.TextBox4.Text += vbCrLf + "　歯車２かみあい歯幅ｂ2Q=" + CStr(range_Xaa2)
            図解析図.TextBox4.Text += vbCrLf + "　歯車２ピッチ歯幅　ｂ2P= 　" + CStr(range_Xaaa2)

        End If
        ' Fixed mode-25 text closing the TextBox4 report.
        If analysis_mode = 25 Then
            図解析図.TextBox4.Text += vbCrLf + "【簡易評価】"
            図解析図.TextBox4.Text += vbCrLf + "　■回転角零の接触点により評価"
            図解析図.TextBox4.Text += vbCrLf + "　■接触点は赤二重丸で表示"
            図解析図.TextBox4.Text += vbCrLf + "　■歯面外接触点は不表示"
            図解析図.TextBox4.Text += vbCrLf + "　"
            図解析図.TextBox4.Text += vbCrLf + "【詳細評価】"
            図解析図.TextBox4.Text += vbCrLf + "　■触線により評価"
            図解析図.TextBox4.Text += vbCrLf + "　■触線は歯車１が青，歯車２が緑"
            図解析図.TextBox4.Text += vbCrLf + "　■歯面外触線は不表示"
            図解析図.TextBox4.Text += vbCrLf + "　"
            図解析図.TextBox4.Text += vbCrLf + "　※詳細は取説を参照ください．"
        End If


    End Sub


End Class
