' Computes the parameter ranges of a tooth-surface analysis and keeps them in this form's text
' boxes. 変数範囲 reads settings from ホーム, 設定歯車設定 and 設計諸元設計, plus this form's 歯面諸元 and
' ToothSurfaceSpecificationB data. It intersects one straight line with circles to find where
' contact starts and ends, then derives contact ratios, rotation limits and roll angles. It writes
' these into text boxes and returns them in a 101-slot array. 変数範囲簡易 reads the same text boxes
' back into the same slots, so it repeats the last full run (or any hand edits) only after 変数範囲
' has filled them.
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Through Instance, 変数範囲 writes psp1, psp2, psp31 and psp32 into TextBox67, TextBox69,
    ''' TextBox65 and TextBox66, and 変数範囲簡易 reads them back.
    ''' </summary>
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Builds the contact line from the design vectors and cuts it with four circles, two in this
    ''' frame and two in the rotated mating frame. It keeps the inner pair of points as contact
    ''' start and end and converts distances along the line into rotation angles. It also finds, or
    ''' takes from the form, the root-fillet parameters, then publishes every value to text boxes
    ''' and to the returned array.
    ''' </summary>
    Public Function 変数範囲() As Double()

        Dim pi As Double = 3.14159265358979
        Dim squareExp As Double
        Dim analysisType As Double
        Dim 歯溝の種類, 振動方向, 歯溝の種類B, setting13, setting14, gnd, 振動方向B, setting23, setting24 As Double
        Dim centerDistance, shaftAngle, toothCount, spec4, spec12, baseZ, pressureAngle As Double
        Dim spec16, pitchX, pitchY, pitchZ, moduleInput As Double
        Dim faceWidth1, faceWidth2, addendum, dedendum, clearance, spec36, spec37, spec38, spec39, spec40 As Double
        Dim spec41, spec42, spec43, spec44, spec45, spec46 As Double
        Dim spec52, spec53, spec54, spec55, spec56, spec57 As Double
        Dim vecAX, vecAY, vecAZ, vecBX, vecBY, vecBZ As Double
        Dim spec64, spec65, spec66, spec67, spec68, spec69, lineOffset, spec72, spec73 As Double
        Dim spec77, spec78, spec79, spec80, spec81, spec82, spec83, spec84, spec85, spec86 As Double
        Dim spec87, spec88, spec89, spec90, spec91, spec92 As Double
        Dim spec105, spec106, spec107, spec108, spec109, spec110, spec113, spec115, spec116, spec117 As Double
        Dim spec118, spec119, spec120, spec121, spec122, spec123, spec124, spec125, spec126, spec127 As Double
        Dim spec128, spec129, spec130, spec131, spec132, spec134, spec135, spec136, spec137, spec138 As Double
        Dim spec139, spec140, spec141, spec142, spec143, spec144, spec145, spec148, spec149, spec154, spec155 As Double
        Dim spec204, spec205, spec206, spec211, spec212, spec213, spec214, spec215, spec216 As Double
        Dim spec219, spec220, spec221, spec222, spec223, spec224, spec225, spec226, spec227, spec228 As Double
        Dim spec229, spec230, spec231, spec232, spec233, spec234, spec235, spec236, spec237, spec238 As Double
        Dim spec239, spec240, spec241, spec242, spec243, spec244, spec245, spec246, spec247, spec248 As Double
        Dim spec249, spec250, spec254, spec255, spec260, spec261 As Double
        Dim toothAngle, baseRadius, baseHelixAngle, toothData5, toothData6, toothData8 As Double
        Dim lineX0, lineY0, lineZ0, circleRadius, radiusB, baseRadiusB As Double
        Dim quadA, quadB, quadC, quadA2, quadB2, quadC2 As Double
        Dim dirX, dirY, dirZ As Double
        Dim param1, param2, param3, param4 As Double
        Dim p1X, p1Y, p1Z, p2X, p2Y, p2Z, p3X, p3Y, p3Z, p4X, p4Y, p4Z As Double
        Dim t1X, t1Y, t1Z, t2X, t2Y, t2Z, t3X, t3Y, t3Z, t4X, t4Y, t4Z As Double
        Dim startX, startY, startZ, startTX, startTY, startTZ As Double
        Dim endX, endY, endZ, endTX, endTY, endTZ As Double
        Dim value25, value37 As Double
        Dim circularPitch, transversePitch As Double
        Dim distStart, distEnd, contactLength, contactRatio, transverseLength, helixAngle, transverseRatio, totalRatio As Double
        Dim width, widthStart, widthEnd, zStart, zEnd, rangeZ1, rangeZ2, zScale, zLow, zHigh As Double
        Dim baseR, rootR, tipR, slope, searchStart, searchEnd, shift As Double
        Dim bestS, bestD, minDist As Double
        Dim sFrom, sTo, sDivs, sStep, sValue As Double
        Dim innerPass, dFrom, dTo, dDivs, dStep, dValue As Double
        Dim curveX, curveY, rotX, rotY, centerX, centerY, diffX, diffY, distance As Double
        Dim tipRoll, rootRoll, rootDist As Double
        Dim shiftStart, shiftEnd, tipEnd, rootEnd, tipStart, rootStart As Double
        Dim angleTip, angleRoot, angleTipEnd, angleRootEnd, angleTipStart, angleRootStart As Double
        Dim psp1, psp2, psp21, psp22, psp31, psp32, q1, q2, q3, q4 As Double
        Dim ch, F1, f2, f3, f4, f5, f6, f7 As Double

        squareExp = 2

        Dim data(60) As Double
        ' Only slot 5 of the analysis settings is used: a value of 5 later replaces psp31 and
        ' psp32 with angles taken from q1 and q2.
        data = ホーム.Instance.解析設定()
        analysisType = data(5)

        Dim data2(60) As Double
        ' 歯溝の種類B flips the sign of angleStart and angleEnd when it is -1. Together with 振動方向 it
        ' chooses which tip/root angles go into psp31 and psp32.
        data2 = 設定歯車設定.Instance.歯車設定()
        歯溝の種類 = data2(1)
        振動方向 = data2(11)
        歯溝の種類B = data2(12)
        setting13 = data2(13)
        setting14 = data2(14)
        gnd = data2(21)
        振動方向B = data2(22)
        setting23 = data2(23)
        setting24 = data2(24)

        Dim data3(300) As Double
        ' Several variables are read from more than one slot below; the later read is the one the
        ' calculation uses.
        data3 = 設計諸元設計.Instance.諸元設計()
        centerDistance = data3(11)
        shaftAngle = data3(1)
        toothCount = data3(3)
        spec4 = data3(4)
        spec12 = data3(12)
        baseZ = data3(13)
        pressureAngle = data3(14)
        Dim leadAngle, involuteAngle, halfAngle, angleStart, angleSpan, angleEnd, rotation As Double
        Dim spec15 As Double = data3(15)
        spec16 = data3(16)
        pitchX = data3(17)
        pitchY = data3(18)
        pitchZ = data3(19)
        moduleInput = data3(20)
        leadAngle = data3(2)
        faceWidth1 = data3(31)
        faceWidth2 = data3(32)
        addendum = data3(33)
        dedendum = data3(34)
        clearance = data3(35)
        spec36 = data3(36)
        spec37 = data3(37)
        spec38 = data3(38)
        spec41 = data3(41)
        spec42 = data3(42)
        spec43 = data3(43)
        spec44 = data3(44)
        spec45 = data3(45)
        spec46 = data3(46)
        spec39 = data3(39)
        spec40 = data3(40)
        spec52 = data3(52)
        spec53 = data3(53)
        spec54 = data3(54)
        spec55 = data3(55)
        vecAX = data3(58)
        vecAY = data3(59)
        vecAZ = data3(60)
        vecBX = data3(61)
        vecBY = data3(62)
        vecBZ = data3(63)
        spec64 = data3(64)
        spec65 = data3(65)
        spec66 = data3(66)
        spec67 = data3(67)
        spec68 = data3(68)
        spec69 = data3(69)
        spec73 = data3(73)
        lineOffset = data3(71)
        spec72 = data3(72)
        spec56 = data3(56)
        spec57 = data3(57)
        spec77 = data3(77)
        spec78 = data3(78)
        spec79 = data3(79)
        spec80 = data3(80)
        spec81 = data3(81)
        spec82 = data3(82)
        spec83 = data3(83)
        spec84 = data3(84)
        spec85 = data3(85)
        spec86 = data3(86)
        spec87 = data3(87)
        spec88 = data3(88)
        spec89 = data3(89)
        spec90 = data3(90)
        spec91 = data3(91)
        spec92 = data3(92)
        spec85 = data3(101)
        spec78 = data3(102)
        spec79 = data3(103)
        spec80 = data3(104)
        spec105 = data3(105)
        spec106 = data3(106)
        spec107 = data3(107)
        spec108 = data3(108)
        spec109 = data3(109)
        spec110 = data3(110)
        ' These reads replace the values taken from slots 33 and 34, so every addendum and
        ' dedendum use below comes from slots 111 and 112.
        addendum = data3(111)
        dedendum = data3(112)
        spec113 = data3(113)
        spec115 = data3(115)
        spec116 = data3(116)
        spec117 = data3(117)
        spec118 = data3(118)
        spec119 = data3(119)
        spec120 = data3(120)
        spec121 = data3(121)
        spec122 = data3(122)
        spec123 = data3(123)
        spec124 = data3(124)
        spec125 = data3(125)
        spec126 = data3(126)
        spec127 = data3(127)
        spec128 = data3(128)
        spec129 = data3(129)
        spec130 = data3(130)
        spec131 = data3(131)
        spec132 = data3(132)
        spec145 = data3(123)
        spec134 = data3(134)
        spec135 = data3(135)
        spec136 = data3(136)
        spec137 = data3(137)
        spec138 = data3(138)
        spec139 = data3(139)
        spec140 = data3(140)
        spec141 = data3(141)
        spec142 = data3(142)
        spec143 = data3(143)
        spec144 = data3(144)
        spec145 = data3(145)
        spec134 = data3(146)
        spec135 = data3(147)
        spec148 = data3(148)
        spec149 = data3(149)
        spec144 = data3(150)
        spec131 = data3(151)
        spec132 = data3(152)
        spec140 = data3(153)
        spec154 = data3(154)
        spec155 = data3(155)
        spec155 = data3(156)
        spec140 = data3(157)
        spec135 = data3(158)
        spec135 = data3(159)
        spec148 = data3(160)
        spec140 = data3(161)
        spec154 = data3(162)
        spec204 = data3(204)
        spec205 = data3(205)
        spec206 = data3(206)
        spec89 = data3(207)
        spec82 = data3(208)
        spec83 = data3(209)
        spec84 = data3(210)
        spec211 = data3(211)
        spec212 = data3(212)
        spec213 = data3(213)
        spec214 = data3(214)
        spec215 = data3(215)
        spec216 = data3(216)
        ' Clearance used for radiusB comes from slot 217, not slot 35.
        clearance = data3(217)
        spec36 = data3(218)
        spec219 = data3(219)
        spec220 = data3(220)
        spec221 = data3(221)
        spec222 = data3(222)
        spec223 = data3(223)
        spec224 = data3(224)
        spec225 = data3(225)
        spec226 = data3(226)
        spec227 = data3(227)
        spec228 = data3(228)
        spec229 = data3(229)
        spec230 = data3(230)
        spec231 = data3(231)
        spec232 = data3(232)
        spec233 = data3(233)
        spec234 = data3(234)
        spec235 = data3(235)
        spec236 = data3(236)
        spec237 = data3(237)
        spec238 = data3(238)
        spec239 = data3(239)
        spec240 = data3(240)
        spec241 = data3(241)
        spec242 = data3(242)
        spec243 = data3(243)
        spec244 = data3(244)
        spec245 = data3(245)
        spec246 = data3(246)
        spec247 = data3(247)
        spec248 = data3(248)
        spec249 = data3(249)
        spec250 = data3(250)
        spec239 = data3(251)
        spec240 = data3(252)
        spec241 = data3(253)
        spec254 = data3(254)
        spec255 = data3(255)
        spec250 = data3(256)
        spec237 = data3(257)
        spec238 = data3(258)
        spec246 = data3(259)
        spec260 = data3(260)
        spec261 = data3(261)
        spec261 = data3(262)
        spec246 = data3(263)
        spec241 = data3(264)
        spec241 = data3(265)
        spec254 = data3(266)
        spec246 = data3(267)
        spec260 = data3(268)

        Dim value4 As Double
        Dim data4(45) As Double
        ' Of the 歯面諸元 data, the code below uses only toothAngle (slot 2), baseRadius (slot 3) and
        ' baseHelixAngle (slot 4).
        data4 = Instance.歯面諸元()
        Dim toothData1 As Double = data4(1)
        toothAngle = data4(2)
        baseRadius = data4(3)
        baseHelixAngle = data4(4)
        toothData5 = data4(5)
        toothData6 = data4(6)
        Dim toothData7 As Double = data4(7)
        toothData8 = data4(8)

        ' The line's reference point lies lineOffset along vecA and is lifted by baseZ. Its
        ' direction, repeated below, is vecA − vecB/tan(leadAngle).
        lineX0 = vecAX * lineOffset
        lineY0 = vecAY * lineOffset
        lineZ0 = vecAZ * lineOffset + baseZ
        circleRadius = baseRadius
        ' Solves |XY of point|² = circleRadius² for the line parameter; param1 is the vertex
        ' −B/2A, where the line passes closest to the Z axis, so no square root is taken.
        quadA = (vecAX - vecBX / Math.Tan(leadAngle)) ^ 2 + (vecAY - vecBY / Math.Tan(leadAngle)) ^ 2
        quadB = 2 * (vecAX - vecBX / Math.Tan(leadAngle)) * lineX0 + 2 * (vecAY - vecBY / Math.Tan(leadAngle)) * lineY0
        quadC = lineX0 ^ 2 + lineY0 ^ 2 - circleRadius ^ 2
        param1 = -quadB / (2 * quadA)
        p1X = (vecAX - vecBX / Math.Tan(leadAngle)) * param1 + lineX0
        p1Y = (vecAY - vecBY / Math.Tan(leadAngle)) * param1 + lineY0
        p1Z = (vecAZ - vecBZ / Math.Tan(leadAngle)) * param1 + lineZ0
        ' Maps a point into the mating frame: X is mirrored about centerDistance and Y/Z are
        ' rotated by shaftAngle; the same map is applied to p2, p3 and p4.
        t1X = -p1X + centerDistance
        t1Y = -p1Y * Math.Cos(shaftAngle) + p1Z * Math.Sin(shaftAngle)
        t1Z = p1Y * Math.Sin(shaftAngle) + p1Z * Math.Cos(shaftAngle)
        ' Line direction in the mating frame, used as the quadratic coefficients for the circle
        ' about that frame's Z axis.
        dirX = -(vecAX - vecBX / Math.Tan(leadAngle))
        dirY = -(vecAY - vecBY / Math.Tan(leadAngle)) * Math.Cos(shaftAngle) + (vecAZ - vecBZ / Math.Tan(leadAngle)) * Math.Sin(shaftAngle)
        dirZ = (vecAY - vecBY / Math.Tan(leadAngle)) * Math.Sin(shaftAngle) + (vecAZ - vecBZ / Math.Tan(leadAngle)) * Math.Cos(shaftAngle)

        Dim value7 As Double
        ' Radius for the first mating-frame cut: either centerDistance − pitch radius + clearance
        ' (e.g. 100 − 40 + 0.5 = 60.5) or TextBox4 − TextBox7 + TextBox25 from 設計諸元設計; CDbl throws
        ' on text that is not a number.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            radiusB = centerDistance - Math.Sqrt(pitchX ^ 2 + pitchY ^ 2) + clearance
        Else
            value4 = CDbl(設計諸元設計.Instance.TextBox4.Text)
            value7 = CDbl(設計諸元設計.Instance.TextBox7.Text)
            value25 = CDbl(設計諸元設計.Instance.TextBox25.Text)
            radiusB = value4 - value7 + value25
        End If

        ' Same circle test in the mating frame. param2 takes the smaller root; a negative
        ' discriminant makes Math.Sqrt return NaN, which then flows through every later result.
        quadA2 = dirX ^ 2 + dirY ^ 2
        quadB2 = 2 * dirX * (centerDistance - lineX0) + 2 * dirY * (-lineY0 * Math.Cos(shaftAngle) + lineZ0 * Math.Sin(shaftAngle))
        quadC2 = (centerDistance - lineX0) ^ 2 + (-lineY0 * Math.Cos(shaftAngle) + lineZ0 * Math.Sin(shaftAngle)) ^ 2 - radiusB ^ 2
        param2 = (-quadB2 - Math.Sqrt(quadB2 ^ 2 - 4 * quadA2 * quadC2)) / (2 * quadA2)
        p2X = (vecAX - vecBX / Math.Tan(leadAngle)) * param2 + lineX0
        p2Y = (vecAY - vecBY / Math.Tan(leadAngle)) * param2 + lineY0
        p2Z = (vecAZ - vecBZ / Math.Tan(leadAngle)) * param2 + lineZ0
        t2X = -p2X + centerDistance
        t2Y = -p2Y * Math.Cos(shaftAngle) + p2Z * Math.Sin(shaftAngle)
        t2Z = p2Y * Math.Sin(shaftAngle) + p2Z * Math.Cos(shaftAngle)

        ' The start point is whichever of p1/p2 has the larger X. On a tie p2 wins because the
        ' first test uses <=, and the two tests never both match.
        If p1X <= p2X Then
            startX = p2X
            startY = p2Y
            startZ = p2Z
            startTX = t2X
            startTY = t2Y
            startTZ = t2Z
        End If
        If p2X < p1X Then
            startX = p1X
            startY = p1Y
            startZ = p1Z
            startTX = t1X
            startTY = t1Y
            startTZ = t1Z
        End If

        ' Outer circle radius: pitch radius + addendum, or TextBox7 + TextBox37 from 設計諸元設計.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            circleRadius = Math.Sqrt(pitchX ^ 2 + pitchY ^ 2) + addendum
        Else
            value7 = CDbl(設計諸元設計.Instance.TextBox7.Text)
            value37 = CDbl(設計諸元設計.Instance.TextBox37.Text)
            circleRadius = value7 + value37
        End If

        ' Cuts the line with the outer circle in this frame; param3 takes the larger root, the far
        ' crossing along the direction.
        quadA = (vecAX - vecBX / Math.Tan(leadAngle)) ^ 2 + (vecAY - vecBY / Math.Tan(leadAngle)) ^ 2
        quadB = 2 * (vecAX - vecBX / Math.Tan(leadAngle)) * lineX0 + 2 * (vecAY - vecBY / Math.Tan(leadAngle)) * lineY0
        quadC = lineX0 ^ 2 + lineY0 ^ 2 - circleRadius ^ 2
        param3 = (-quadB + Math.Sqrt(quadB ^ 2 - 4 * quadA * quadC)) / (2 * quadA)
        p3X = (vecAX - vecBX / Math.Tan(leadAngle)) * param3 + lineX0
        p3Y = (vecAY - vecBY / Math.Tan(leadAngle)) * param3 + lineY0
        p3Z = (vecAZ - vecBZ / Math.Tan(leadAngle)) * param3 + lineZ0
        t3X = -p3X + centerDistance
        t3Y = -p3Y * Math.Cos(shaftAngle) + p3Z * Math.Sin(shaftAngle)
        t3Z = p3Y * Math.Sin(shaftAngle) + p3Z * Math.Cos(shaftAngle)
        dirX = -(vecAX - vecBX / Math.Tan(leadAngle))
        dirY = -(vecAY - vecBY / Math.Tan(leadAngle)) * Math.Cos(shaftAngle) + (vecAZ - vecBZ / Math.Tan(leadAngle)) * Math.Sin(shaftAngle)
        dirZ = (vecAY - vecBY / Math.Tan(leadAngle)) * Math.Sin(shaftAngle) + (vecAZ - vecBZ / Math.Tan(leadAngle)) * Math.Cos(shaftAngle)

        Dim data5(45) As Double
        ' Slot 3 of ToothSurfaceSpecificationB is the mating-frame radius; param4 is again the
        ' vertex −B/2A rather than a root.
        data5 = Instance.ToothSurfaceSpecificationB()
        baseRadiusB = data5(3)
        radiusB = baseRadiusB
        quadA2 = dirX ^ 2 + dirY ^ 2
        quadB2 = 2 * dirX * (centerDistance - lineX0) + 2 * dirY * (-lineY0 * Math.Cos(shaftAngle) + lineZ0 * Math.Sin(shaftAngle))
        quadC2 = (centerDistance - lineX0) ^ 2 + (-lineY0 * Math.Cos(shaftAngle) + lineZ0 * Math.Sin(shaftAngle)) ^ 2 - radiusB ^ 2
        param4 = -quadB2 / (2 * quadA2)
        p4X = (vecAX - vecBX / Math.Tan(leadAngle)) * param4 + lineX0
        p4Y = (vecAY - vecBY / Math.Tan(leadAngle)) * param4 + lineY0
        p4Z = (vecAZ - vecBZ / Math.Tan(leadAngle)) * param4 + lineZ0
        t4X = -p4X + centerDistance
        t4Y = -p4Y * Math.Cos(shaftAngle) + p4Z * Math.Sin(shaftAngle)
        t4Z = p4Y * Math.Sin(shaftAngle) + p4Z * Math.Cos(shaftAngle)

        ' The end point is whichever of p3/p4 has the smaller X; on a tie p3 wins.
        If p4X < p3X Then
            endX = p4X
            endY = p4Y
            endZ = p4Z
            endTX = t4X
            endTY = t4Y
            endTZ = t4Z
        End If
        If p3X <= p4X Then
            endX = p3X
            endY = p3Y
            endZ = p3Z
            endTX = t3X
            endTY = t3Y
            endTZ = t3Z
        End If

        ' Transverse pitch = module·π·|cos(leadAngle)|, e.g. module 2, leadAngle 0.3 rad: 6.2832 ×
        ' 0.9553 ≈ 6.002.
        circularPitch = moduleInput * pi
        transversePitch = circularPitch * Math.Cos(leadAngle)
        transversePitch = Math.Abs(transversePitch)

        ' Distances from the pitch point to start and end later become rotation limits.
        ' contactRatio is the 3‑D contact length over one transverse pitch, e.g. 9.0 / 6.0 = 1.5.
        distStart = Math.Sqrt((pitchX - startX) ^ 2 + (pitchY - startY) ^ 2 + (pitchZ - startZ) ^ 2)
        distEnd = Math.Sqrt((endX - pitchX) ^ 2 + (endY - pitchY) ^ 2 + (endZ - pitchZ) ^ 2)
        contactLength = Math.Sqrt((endX - startX) ^ 2 + (endY - startY) ^ 2 + (endZ - startZ) ^ 2)
        contactRatio = contactLength / transversePitch
        ' transverseRatio uses only the XY extent of the contact segment, measured against the
        ' pitch divided by cos(baseHelixAngle).
        transverseLength = Math.Sqrt((endX - startX) ^ 2 + (endY - startY) ^ 2)
        helixAngle = baseHelixAngle
        transverseRatio = transverseLength / (transversePitch / Math.Cos(helixAngle))
        ' totalRatio adds the helix overlap of the narrower face width (faceWidth1 when equal) to
        ' the transverse length before dividing by the same pitch.
        If faceWidth2 > faceWidth1 Or faceWidth2 = faceWidth1 Then
            totalRatio = (transverseLength + faceWidth1 * Math.Tan(helixAngle)) / (transversePitch / Math.Cos(helixAngle))
        End If
        If faceWidth1 > faceWidth2 Then
            totalRatio = (transverseLength + faceWidth2 * Math.Tan(helixAngle)) / (transversePitch / Math.Cos(helixAngle))
        End If

        ' Face limits are ±faceWidth1/2; faceWidth2 is only used for totalRatio.
        width = faceWidth1
        widthStart = -width / 2
        widthEnd = width / 2
        zStart = startZ
        zEnd = endZ
        ' rangeZ1 is twice the larger absolute Z of the start and end points, a band symmetric
        ' about Z = 0.
        If Math.Abs(zEnd) > Math.Abs(zStart) Then
            rangeZ1 = 2 * Math.Abs(zEnd)
        Else
            rangeZ1 = 2 * Math.Abs(zStart)
        End If
        ' zScale·(offset)/(zEnd − zStart) simplifies to offset/contactRatio, so zLow and zHigh
        ' shrink the start and end offsets from pitchZ to one pitch of contact. Example: zStart
        ' −3, zEnd 6, pitchZ 0, ratio 1.5 gives −2 and 4, so rangeZ2 = 8. When start and end share
        ' Z, rangeZ2 stays 0.
        zScale = transversePitch * (zEnd - zStart) / contactLength
        If zScale = 0 Then
            zLow = pitchZ
            zHigh = pitchZ
        Else
            zLow = zScale * ((zStart - pitchZ) / (zEnd - zStart)) + pitchZ
            zHigh = zScale * ((zEnd - pitchZ) / (zEnd - zStart)) + pitchZ
            If Math.Abs(zHigh) > Math.Abs(zLow) Then
                rangeZ2 = 2 * Math.Abs(zHigh)
            Else
                rangeZ2 = 2 * Math.Abs(zLow)
            End If
            ' Below a ratio of 1 the scaling would widen the band, so rangeZ2 falls back to
            ' rangeZ1.
            If contactRatio < 1 Then
                rangeZ2 = rangeZ1
            End If
        End If

        ' One transverse pitch along the line equals 2π/toothCount of rotation. Example: 20 teeth,
        ' pitch 6, distStart 3 gives −2π·3/120 ≈ −0.157 rad. The start angle is negative unless
        ' 歯溝の種類B is −1.
        angleStart = -(2 * pi * distStart) / (toothCount * transversePitch)
        If 歯溝の種類B = -1 Then
            angleStart = -angleStart
        End If
        angleEnd = 2 * pi * distEnd / (toothCount * transversePitch)
        If 歯溝の種類B = -1 Then
            angleEnd = -angleEnd
        End If
        angleSpan = 2 * pi * contactLength / (toothCount * transversePitch)
        ' When the contact point lies beyond the half face width in Z, its angle is cut in the
        ' same proportion, e.g. widthStart −5, zStart −8 gives ×0.625. A zero Z never matches, so
        ' it avoids division by zero.
        If Math.Abs(widthStart) < Math.Abs(zStart) Then
            angleStart *= Math.Abs(widthStart / zStart)
        End If
        If Math.Abs(widthEnd) < Math.Abs(zEnd) Then
            angleEnd *= Math.Abs(widthEnd / zEnd)
        End If

        ' In automatic mode this searches for the fillet parameters sValue/dValue and shows them
        ' in TextBox124/125. If the root circle is not inside baseR·cos(halfAngle), no search runs
        ' and both stay 0, which is what gets shown.
        If Not Instance.RadioButton2.Checked Then
            baseR = baseRadius
            rootR = pitchX - dedendum * 1
            halfAngle = pi / 2 - toothAngle
            ' slope is also needed for rootDist further down, which is why the manual branch
            ' recomputes it.
            slope = Math.Abs(Math.Tan(leadAngle) / Math.Cos(pressureAngle))
            searchStart = Math.Sqrt(baseRadius ^ 2 - (pitchX - dedendum) ^ 2) + dedendum * slope
            searchEnd = dedendum / slope + dedendum * slope
            shift = dedendum * slope
            If Math.Abs(rootR) < Math.Abs(baseR * Math.Cos(halfAngle)) Then
                bestS = searchStart
                bestD = baseR
                minDist = pitchX + addendum
                ' Coarse-to-fine grid. Pass 1 spans searchStart..searchEnd in 1000 steps, and each
                ' later pass spans ±one previous step around bestS in 20 steps, so the step
                ' shrinks tenfold per pass. The first-pass lines that read sStep before it is set
                ' are overridden inside the If.
                For pass As Integer = 1 To 4
                    sFrom = bestS - sStep
                    sTo = bestS + sStep
                    sDivs = 20
                    sStep = (sTo - sFrom) / sDivs
                    If pass = 1 Then
                        sFrom = searchStart
                        sTo = searchEnd
                        sDivs = 1000
                        sStep = (sTo - sFrom) / sDivs
                    End If
                    For sValue = sFrom To sTo Step sStep
                        ' The d search repeats the pattern for every sValue. innerPass 1 always
                        ' restarts on the full −(pitchX − baseR)..addendum range in 1000 steps,
                        ' then refines three times around bestD, so pass 1 alone runs about a
                        ' million distance evaluations.
                        For innerPass = 1 To 4
                            dFrom = bestD - dStep
                            dTo = bestD + dStep
                            dDivs = 20
                            dStep = (dTo - dFrom) / dDivs
                            If innerPass = 1 Then
                                dFrom = -(pitchX - baseR)
                                dTo = addendum
                                dDivs = 1000
                                dStep = (dTo - dFrom) / dDivs
                            End If
                            For dValue = dFrom To dTo Step dStep
                                ' Point on the involute of circle baseR at radius pitchX + dValue,
                                ' phased so the pitch point sits at halfAngle. It is then turned
                                ' by sValue/pitchX, arc length over pitch radius, and measured
                                ' against the centre (pitchX − dedendum, sValue − shift).
                                involuteAngle = Math.Sqrt((pitchX + dValue) ^ 2 - baseR ^ 2) / baseR - Math.Sqrt(pitchX ^ 2 - baseR ^ 2) / baseR + halfAngle - Math.Acos(baseR / (pitchX + dValue))
                                curveX = (pitchX + dValue) * Math.Cos(involuteAngle)
                                curveY = (pitchX + dValue) * Math.Sin(involuteAngle)
                                rotation = sValue / pitchX
                                rotX = curveX * Math.Cos(rotation) - curveY * Math.Sin(rotation)
                                rotY = curveX * Math.Sin(rotation) + curveY * Math.Cos(rotation)
                                centerX = pitchX - dedendum
                                centerY = sValue - shift
                                diffX = rotX - centerX
                                diffY = rotY - centerY
                                distance = Math.Sqrt(diffX ^ 2 + diffY ^ 2)
                                ' minDist starts at pitchX + addendum, so the first closer point
                                ' always replaces it; bestS and bestD always mark the closest
                                ' point found so far.
                                If Math.Abs(distance) < Math.Abs(minDist) Then
                                    minDist = distance
                                    bestS = sValue
                                    bestD = dValue
                                End If
                            Next
                        Next
                    Next
                Next
                ' The best pair is accepted only if it nearly touches (distance under 0.0001).
                ' Otherwise sValue falls back to searchStart while dValue keeps the value the
                ' loops left.
                If Math.Abs(minDist) < 0.0001 Then
                    distance = minDist
                    sValue = bestS
                    dValue = bestD
                Else
                    sValue = searchStart
                End If
            End If
            Instance.TextBox124.Text = CStr(sValue)
            Instance.TextBox125.Text = CStr(dValue)
        End If
        ' Manual mode takes sValue/dValue from the text boxes; CDbl throws if they are empty or
        ' not numeric.
        If Instance.RadioButton2.Checked Then
            sValue = CDbl(Instance.TextBox124.Text)
            dValue = CDbl(Instance.TextBox125.Text)
            slope = Math.Abs(Math.Tan(leadAngle) / Math.Cos(pressureAngle))
        End If

        ' Face-end offsets from the pitch plane, divided by cos(baseHelixAngle) to give lengths
        ' along the base helix.
        psp1 = (widthStart - pitchZ) / Math.Cos(baseHelixAngle)
        psp2 = (widthEnd - pitchZ) / Math.Cos(baseHelixAngle)
        baseR = baseRadius
        tipR = pitchX + addendum * 1
        rootR = pitchX - dedendum * 1
        ' Roll from pitch to tip is the difference of tangent lengths √(r² − rb²). Example: rb
        ' 37.59, tip 42, pitch 40 gives 18.73 − 13.67 ≈ 5.06.
        tipRoll = Math.Sqrt(tipR ^ 2 - baseR ^ 2) - Math.Sqrt(pitchX ^ 2 - baseR ^ 2)
        halfAngle = pi / 2 - toothAngle
        rootDist = Math.Sqrt((sValue - dedendum * slope) ^ 2 + (pitchX - dedendum) ^ 2)
        ' A root circle outside baseR·cos(halfAngle) gives a straight-line root roll. Otherwise
        ' the value is the negated smaller root of x² − 2·pitchX·sin(halfAngle)·x + (pitchX² −
        ' rootDist²) = 0, apart from the small constant added under the square root.
        If Math.Abs(rootR) > Math.Abs(baseR * Math.Cos(halfAngle)) Then
            rootRoll = -(pitchX - rootR) / Math.Sin(halfAngle)
        Else
            rootRoll = -((2 * pitchX * Math.Sin(halfAngle) - Math.Sqrt((2 * pitchX * Math.Sin(halfAngle)) ^ 2 + 0.0001 - 4 * (pitchX ^ 2 - rootDist ^ 2))) / 2)
        End If
        ' With a spur base helix (angle 0) q3/q4 fall back to the face-end offsets; otherwise they
        ' are the axial lengths matching tipRoll and rootRoll.
        If baseHelixAngle = 0 Then
            q3 = widthStart - pitchZ
        Else
            q3 = -tipRoll / Math.Sin(baseHelixAngle)
        End If
        If baseHelixAngle = 0 Then
            q4 = widthEnd - pitchZ
        Else
            q4 = -rootRoll / Math.Sin(baseHelixAngle)
        End If

        ' Roll length over baseRadius turns into an angle measured back from toothAngle; the tip
        ' angle is psp21 and the root angle is psp22.
        angleTip = toothAngle - tipRoll / baseRadius
        angleRoot = toothAngle - rootRoll / baseRadius
        psp21 = angleTip
        psp22 = angleRoot
        ' Each face end shifts the roll by its axial offset times tan(baseHelixAngle), giving
        ' separate tip and root angles at start and end.
        shiftEnd = (widthEnd - pitchZ) * Math.Tan(baseHelixAngle)
        shiftStart = (widthStart - pitchZ) * Math.Tan(baseHelixAngle)
        tipEnd = shiftEnd + tipRoll
        rootEnd = shiftEnd + rootRoll
        tipStart = shiftStart + tipRoll
        rootStart = shiftStart + rootRoll
        angleTipEnd = toothAngle - tipEnd / baseRadius
        angleRootEnd = toothAngle - rootEnd / baseRadius
        angleTipStart = toothAngle - tipStart / baseRadius
        angleRootStart = toothAngle - rootStart / baseRadius
        ' By default psp31 is the end-face tip angle and psp32 the start-face root angle. The two
        ' pairings of 振動方向 and 歯溝の種類B below swap in root-at-end and tip-at-start.
        psp31 = angleTipEnd
        psp32 = angleRootStart
        If 振動方向 = 1 And 歯溝の種類B = -1 Then
            psp31 = angleRootEnd
            psp32 = angleTipStart
        End If
        If 振動方向 = 2 And 歯溝の種類B = 1 Then
            psp31 = angleRootEnd
            psp32 = angleTipStart
        End If
        tipStart = shiftStart + tipRoll
        rootStart = shiftStart + rootRoll
        angleTipStart = toothAngle - tipStart / baseRadius
        angleRootStart = toothAngle - rootStart / baseRadius
        ' ch, F1 and f2–f7 copy the four face-end tip/root angles in the order their result slots
        ' and text boxes expect; f4–f7 repeat the same four angles.
        ch = angleTipStart
        F1 = angleRootStart
        tipEnd = shiftEnd + tipRoll
        rootEnd = shiftEnd + rootRoll
        angleTipEnd = toothAngle - tipEnd / baseRadius
        angleRootEnd = toothAngle - rootEnd / baseRadius
        f2 = angleTipEnd
        f3 = angleRootEnd
        f4 = angleTipEnd
        f5 = angleTipStart
        f6 = angleRootEnd
        f7 = angleRootStart
        q1 = angleStart
        q2 = angleEnd
        ' Analysis type 5 overrides psp31/psp32 with toothAngle minus the rotation limits, where
        ' q2 gives psp31 and q1 gives psp32.
        If analysisType = 5 Then
            psp31 = toothAngle - q2
            psp32 = toothAngle - q1
        End If

        ' These text boxes are the only store 変数範囲簡易 reads, so each box must stay paired with the
        ' same value and result slot.
        Instance.TextBox67.Text = CStr(psp1)
        Instance.TextBox69.Text = CStr(psp2)
        Instance.TextBox109.Text = CStr(psp21)
        Instance.TextBox110.Text = CStr(psp22)
        Instance.TextBox65.Text = CStr(psp31)
        Instance.TextBox66.Text = CStr(psp32)
        Instance.TextBox68.Text = CStr(q1)
        Instance.TextBox70.Text = CStr(q2)
        Instance.TextBox71.Text = CStr(q3)
        Instance.TextBox72.Text = CStr(q4)
        Instance.TextBox79.Text = CStr(ch)
        Instance.TextBox80.Text = CStr(F1)
        Instance.TextBox77.Text = CStr(f2)
        Instance.TextBox78.Text = CStr(f3)
        Instance.TextBox75.Text = CStr(f4)
        Instance.TextBox76.Text = CStr(f5)
        Instance.TextBox73.Text = CStr(f6)
        Instance.TextBox74.Text = CStr(f7)
        Instance.TextBox87.Text = CStr(contactRatio)
        Instance.TextBox88.Text = CStr(totalRatio)
        Instance.TextBox133.Text = CStr(transverseRatio)
        Instance.TextBox83.Text = CStr(rangeZ1)
        Instance.TextBox81.Text = CStr(rangeZ2)
        Instance.TextBox82.Text = CStr(baseRadius)

        ' Slots not assigned here stay 0. Slot 37 (tipRoll) is filled only by this method, not by
        ' 変数範囲簡易.
        Dim result(100) As Double
        result(2) = psp1
        result(3) = psp2
        result(35) = psp21
        result(36) = psp22
        result(4) = psp31
        result(5) = psp32
        result(10) = q1
        result(11) = q2
        result(1) = q3
        result(28) = q4
        result(12) = ch
        result(13) = F1
        result(14) = f2
        result(15) = f3
        result(16) = f4
        result(17) = f5
        result(18) = f6
        result(19) = f7
        result(29) = contactRatio
        result(33) = totalRatio
        result(34) = transverseRatio
        result(37) = tipRoll
        result(30) = rangeZ1
        result(31) = rangeZ2
        result(32) = baseRadius
        Return result
    End Function


    ''' <summary>
    ''' Rebuilds the 変数範囲 result from the text boxes without recomputing. Each implicit
    ''' String-to-Double conversion throws if a box is empty or not numeric, so the boxes must have
    ''' been filled first.
    ''' </summary>
    Public Function 変数範囲簡易() As Double()

        Dim psp1 As Double = Instance.TextBox67.Text
        Dim psp2 As Double = Instance.TextBox69.Text
        Dim psp21 As Double = Instance.TextBox109.Text
        Dim psp22 As Double = Instance.TextBox110.Text
        Dim psp31 As Double = Instance.TextBox65.Text
        Dim psp32 As Double = Instance.TextBox66.Text
        Dim q1 As Double = Instance.TextBox68.Text
        Dim q2 As Double = Instance.TextBox70.Text
        Dim q3 As Double = Instance.TextBox71.Text
        Dim q4 As Double = Instance.TextBox72.Text
        Dim ch As Double = Instance.TextBox79.Text
        Dim F1 As Double = Instance.TextBox80.Text
        Dim f2 As Double = Instance.TextBox77.Text
        Dim f3 As Double = Instance.TextBox78.Text
        Dim f4 As Double = Instance.TextBox75.Text
        Dim f5 As Double = Instance.TextBox76.Text
        Dim f6 As Double = Instance.TextBox73.Text
        Dim f7 As Double = Instance.TextBox74.Text
        Dim f8 As Double = Instance.TextBox87.Text
        Dim f9 As Double = Instance.TextBox88.Text
        Dim f10 As Double = Instance.TextBox133.Text
        Dim y2 As Double = Instance.TextBox83.Text
        Dim y9 As Double = Instance.TextBox81.Text
        Dim Y14 As Double = Instance.TextBox82.Text

        ' Uses the same slot layout as 変数範囲, so callers can take either array. Slot 37 is left at
        ' 0 because tipRoll has no text box.
        Dim data(100) As Double
        data(2) = psp1
        data(3) = psp2
        data(35) = psp21
        data(36) = psp22
        data(4) = psp31
        data(5) = psp32
        data(10) = q1
        data(11) = q2
        data(1) = q3
        data(28) = q4
        data(12) = ch
        data(13) = F1
        data(14) = f2
        data(15) = f3
        data(16) = f4
        data(17) = f5
        data(18) = f6
        data(19) = f7
        data(29) = f8
        data(33) = f9
        data(34) = f10
        data(30) = y2
        data(31) = y9
        data(32) = Y14
        Return data

    End Function

End Class
