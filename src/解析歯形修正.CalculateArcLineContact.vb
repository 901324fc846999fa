' Finds the best contact point between two tooth profiles. For each trial value it calls
' KAMIAI12C2 twice, once with RadioButton26 forced on and once with RadioButton23 forced on. Each
' returned pair of points is scored by how closely the chord between them lines up with a
' direction vector from the first call, and the best trial is kept over a coarse-then-refined
' scan. Inputs come from XKAMIAI and from several singleton settings forms. Slots 125 to 147 of
' XKAMIAI carry coefficients, increments and previous deltas from one call to the next. After the
' search it predicts the next increments and writes a height ratio, contact radius and angle to
' text boxes. It writes results back into XKAMIAI only when the cosine and height checks pass;
' otherwise it shows a caution form.
Imports System.Math

Partial Public Class 解析歯形修正
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XKAMIAI is an array, so passing it ByVal still shares its elements with the caller, and the
    ''' writes at the end reach the caller's array. Slots 128 to 146 act as state between calls: the
    ''' caller must pass back the same array each time so the coefficient prediction and the
    ''' rotation correction continue from the last accepted result.
    ''' </summary>
    Public Sub CalculateArcLineContact(ByVal XKAMIAI() As Double)

        ' VB initialises these locals to zero, so any variable below that is never assigned enters
        ' the calculations as 0.
        Dim baseRadius, shaftAngle, gearRatio, moduleSize, radiusOffset, pi As Double
        Dim toothCount, toothCountCopy, scaleFactor, calcMode, scaledDisplay As Double
        Dim kamiai5, kamiai6, kamiai36, kamiai38, kamiai39, kamiai87, kamiai89, kamiai90, kamiai91, kamiai92 As Double
        Dim kamiai94, kamiai95, kamiai96, kamiai97, kamiai98, kamiai99 As Double
        Dim kamiai120, kamiai121, kamiai122, kamiai123, kamiai124 As Double

        Dim rotationAngle, rotationOffset, rotationCorrection, baseRotationOffset, rotationUnit As Double
        Dim directionSign, lastDirectionSign, candRotation, candRotationOffset, bestRotation, bestRotationOffset As Double

        Dim coefA, coefB, coefC, coefD As Double
        Dim incrementA, incrementB, incrementC, incrementD As Double
        Dim prevCoefA, prevCoefB, prevCoefC, prevCoefD As Double
        Dim prevDeltaA, prevDeltaB, prevDeltaC, prevDeltaD As Double
        Dim deltaA, deltaB, deltaC, deltaD As Double
        Dim deltaChangeA, deltaChangeB, deltaChangeC, deltaChangeD As Double
        Dim trialCoefA, trialCoefB, trialC, trialD As Double
        Dim candCoefA, candCoefB, candCoefC, candCoefD As Double
        Dim lastCoefA, lastCoefB, lastCoefD, finalCoefD As Double
        Dim slopeA, slopeB As Double

        Dim rangeCStart, rangeCEnd, rangeDStart, rangeDEnd As Double
        Dim rangeCStartCopy, rangeCEndCopy, rangeDStartCopy, rangeDEndCopy As Double
        Dim initialStartC, initialEndC, initialStartD, initialEndD As Double
        Dim scanStepC, scanStepD, prevScanStepC, prevScanStepD, centerC, centerD As Double
        Dim countA, countB, countC, countD As Double
        Dim coarseFactor, refineFactor, toleranceA, toleranceB, thresholdA, thresholdB As Double

        Dim passCount, savedPassCount, passStart, passStep, pass As Double
        Dim innerStart, innerEnd, innerStep, innerPass As Double
        Dim baseAngleDeg, lowerAngleDeg, upperAngle, nextToothAngleDeg, nextToothUpperAngle As Double
        Dim radio26State, radio23State, radio38State As Double

        Dim measureA, measureB, measureC, measureD As Double
        Dim candMeasureA, candMeasureB, candMeasureC, candMeasureD As Double
        Dim loopMeasureA, loopMeasureB, loopMeasureC As Double
        Dim bestMeasureA, bestMeasureB, bestMeasureC, bestMeasureD As Double
        Dim runMeasureA, runMeasureB, runMeasureC As Double
        Dim cosineValue, loopBestCosine, candCosine, runBestCosine, bestCosine As Double

        Dim pointX, pointY, pointZ, pointBX, pointBY, pointBAngle, candPointBX As Double
        Dim chordAngle, angleDifference, candAngleDifference, bestAngleDifference As Double
        Dim vectorAX, vectorAY, vectorAZ, vectorBX, vectorBY, vectorBZ, vectorCX, vectorCY, vectorCZ As Double
        Dim candPointX, candPointY, candPointZ, bestPointX, bestPointY, bestPointZ As Double
        Dim candVectorAX, candVectorAY, candVectorAZ, candVectorBX, candVectorBY, candVectorBZ, candVectorCX, candVectorCY, candVectorCZ As Double
        Dim bestVectorAX, bestVectorAY, bestVectorAZ, bestVectorBX, bestVectorBY, bestVectorBZ, bestVectorCX, bestVectorCY, bestVectorCZ As Double

        Dim sourceAX, sourceAY, sourceAZ, sourceBX, sourceBY, sourceBZ, sourceCX, sourceCY, sourceCZ, sourceG As Double
        Dim candSourceAX, candSourceAY, candSourceAZ, candSourceBX, candSourceBY, candSourceBZ, candSourceCX, candSourceCY, candSourceCZ, candSourceG As Double
        Dim bestSourceAX, bestSourceAY, bestSourceAZ, bestSourceBX, bestSourceBY, bestSourceBZ, bestSourceCX, bestSourceCY, bestSourceCZ, bestSourceG As Double

        Dim unitAX, unitAY, unitAZ, unitBX, unitBY, unitBZ, unitCX, unitCY, unitCZ, unitDX, unitDY, unitDZ, unitEX, unitEY, unitEZ As Double
        Dim candUnitAX, candUnitAY, candUnitAZ, candUnitBX, candUnitBY, candUnitBZ, candUnitCX, candUnitCY, candUnitCZ As Double
        Dim candUnitDX, candUnitDY, candUnitDZ, candUnitEX, candUnitEY, candUnitEZ As Double
        Dim bestUnitAX, bestUnitAY, bestUnitAZ, bestUnitBX, bestUnitBY, bestUnitBZ, bestUnitCX, bestUnitCY, bestUnitCZ As Double
        Dim bestUnitDX, bestUnitDY, bestUnitDZ, bestUnitEX, bestUnitEY, bestUnitEZ As Double
        Dim squaredLengthB, squaredLengthC, squaredLengthD, squaredLengthE As Double

        Dim widthA, widthB, lastWidthA, lastWidthB, coefCTolerance As Double
        Dim holdA, holdB, holdACopy, holdBCopy, incrementCCopy, incrementDCopy As Double

        Dim signedUnit, rotationStep, radiusA, radiusB, travelA, travelB, offsetX, offsetY, projection As Double
        Dim travelAX, travelAY, travelAZ, travelBX, travelBY, travelBZ As Double
        Dim projectedX, projectedY, projectedZ As Double
        Dim diffAX, diffAY, diffAZ, diffALength, diffBX, diffBY, diffBZ, diffBLength As Double
        Dim dirAX, dirAY, dirAZ, dirBX, dirBY, dirBZ As Double
        Dim dotA1, dotA2, dotA3, dotA4, dotA5, dotA6 As Double
        Dim dotB1, dotB2, dotB3, dotB4, dotB5, dotB6 As Double
        Dim solutionA, solutionB, solutionC, solutionD As Double

        Dim addendumCoefficient, shiftCoefficient, tipRadius, contactRadius, contactRadiusOut, heightRatio As Double
        Dim roundingScale, roundValue, roundInteger, outOfRangeFlag, enteredAngle As Double

        Dim result51, result52, result53, result59, result60, result61 As Double
        Dim result64, result65, result66, result67, result68, result69, result70, result71, result72 As Double
        Dim result73, result74, result75, result76, result78, result79, result80, result81 As Double
        Dim result100, result101, result102, result103, result104, result105, result106, result107, result108 As Double
        Dim result109, result110, result111, result112, result113, result114, result115, result116, result117 As Double

        Dim analysis2, analysis5, analysis10, analysis11, analysis12, analysis15, analysis25 As Double
        Dim analysis30, analysis33, analysis36, analysis39, analysis40, analysis41 As Double
        Dim detailText2, detailText3, detailText4, detailText5 As Double
        Dim gearSetting1, gearSetting11, gearSetting13, gearSetting14, gearSetting21, gearSetting22, gearSetting23 As Double
        Dim gearSetting24, gearSetting25, gearSetting31, gearSetting32, gearSetting35, gearSetting36 As Double

        Dim display1, display2, display3, display5, display11, display14, display48 As Integer
        Dim display4, display6, display7, display8, display9, display10, display12, display13, display15 As Double
        Dim display16, display17, display18, display19, display20, display21, display22, display23, display24 As Double
        Dim display25, display26, display27, display28, display29, display30, display31, display32, display33 As Double
        Dim display34, display35, display36, display37, display38, display39, display40, display41, display42 As Double
        Dim display43, display44, display45, display46, display47, display49, display50 As Double
        Dim display16Copy, display17Copy, display18Copy, display19Copy As Double

        Dim spec2, spec4, spec4Copy, spec13, spec14, spec15, spec16, spec18, spec19 As Double
        Dim spec31, spec32, spec33, spec34, spec35, spec36, spec37, spec38, spec39, spec40 As Double
        Dim spec41, spec42, spec43, spec44, spec45, spec46, spec52, spec53, spec54, spec55, spec56, spec57 As Double
        Dim spec58, spec59, spec60, spec61, spec62, spec63, spec64, spec65, spec66 As Double
        Dim spec67, spec68, spec69, spec71, spec72, spec73, spec77, spec78, spec79, spec80 As Double
        Dim spec81, spec82, spec83, spec84, spec85, spec86, spec87, spec88, spec89, spec90, spec91, spec92 As Double
        Dim spec105, spec106, spec107, spec108, spec109, spec110, spec113, spec115, spec116, spec117 As Double
        Dim spec118, spec119, spec120, spec121, spec122, spec123, spec124, spec125, spec126, spec127 As Double
        Dim spec128, spec129, spec130, spec131, spec132, spec134, spec135, spec136, spec137, spec138 As Double
        Dim spec139, spec140, spec141, spec142, spec143, spec144, spec145, spec148, spec149, spec154, spec155 As Double
        Dim spec204, spec205, spec206, spec211, spec212, spec213, spec214, spec215, spec216 As Double
        Dim spec219, spec220, spec221, spec222, spec223, spec224, spec225, spec226, spec227, spec228 As Double
        Dim spec229, spec230, spec231, spec232, spec233, spec234, spec235, spec236, spec237, spec238 As Double
        Dim spec239, spec240, spec241, spec242, spec243, spec244, spec245, spec246, spec247, spec248 As Double
        Dim spec249, spec250, spec254, spec255, spec260, spec261 As Double

        Dim surface1, surface2, surface4, surface5, surface6, surface7, surface8 As Double
        Dim surfaceB1, surfaceB2, surfaceB3, surfaceB4, surfaceB5, surfaceB6, surfaceB7, surfaceB8 As Double
        Dim range1, range4, range5, range10, range11, range12, range13, range14, range15, range16 As Double
        Dim range17, range18, range19, range28, range29, range30, range31, range32, rangeCopy2, rangeCopy3 As Double
        Dim rangeB1, rangeB2, rangeB3, rangeB4, rangeB5, rangeB10, rangeB11, rangeB12, rangeB13, rangeB14 As Double
        Dim rangeB15, rangeB16, rangeB17, rangeB18, rangeB19, rangeB28, rangeB29, rangeB30, rangeB31, rangeB32 As Double
        Dim rangeB2Copy, rangeB3Copy As Double

        ' Several of these values, including baseRadius, shaftAngle, gearRatio, moduleSize,
        ' scaleFactor, passCount and the spec and surface values, are assigned again further down
        ' from the settings forms. For those variables the later settings value is the one
        ' actually used.
        baseRadius = XKAMIAI(0)
        shaftAngle = XKAMIAI(1)
        gearRatio = XKAMIAI(2)
        moduleSize = XKAMIAI(3)
        spec2 = XKAMIAI(4)
        kamiai5 = XKAMIAI(5)
        kamiai6 = XKAMIAI(6)
        rotationAngle = XKAMIAI(7)
        spec13 = XKAMIAI(8)
        spec71 = XKAMIAI(11)
        spec58 = XKAMIAI(12)
        spec59 = XKAMIAI(13)
        spec60 = XKAMIAI(14)
        spec61 = XKAMIAI(15)
        spec62 = XKAMIAI(16)
        spec63 = XKAMIAI(17)
        spec64 = XKAMIAI(18)
        spec65 = XKAMIAI(21)
        spec66 = XKAMIAI(22)
        radiusOffset = XKAMIAI(23)
        spec18 = XKAMIAI(24)
        spec19 = XKAMIAI(25)
        surface5 = XKAMIAI(26)
        surface6 = XKAMIAI(28)
        range32 = XKAMIAI(30)
        surface2 = XKAMIAI(31)
        surface4 = XKAMIAI(33)
        spec77 = XKAMIAI(34)
        kamiai36 = XKAMIAI(36)
        kamiai38 = XKAMIAI(38)
        kamiai39 = XKAMIAI(39)
        trialCoefA = XKAMIAI(44)
        gearSetting13 = XKAMIAI(47)
        scaleFactor = XKAMIAI(49)
        display15 = XKAMIAI(85)
        display1 = CInt(XKAMIAI(86))
        kamiai87 = XKAMIAI(87)
        kamiai89 = XKAMIAI(89)
        kamiai90 = XKAMIAI(90)
        kamiai91 = XKAMIAI(91)
        kamiai92 = XKAMIAI(92)
        analysis5 = XKAMIAI(93)
        kamiai94 = XKAMIAI(94)
        kamiai95 = XKAMIAI(95)
        kamiai96 = XKAMIAI(96)
        kamiai97 = XKAMIAI(97)
        kamiai98 = XKAMIAI(98)
        kamiai98 = XKAMIAI(98)
        kamiai99 = XKAMIAI(99)
        kamiai120 = XKAMIAI(120)
        kamiai121 = XKAMIAI(121)
        kamiai122 = XKAMIAI(122)
        kamiai123 = XKAMIAI(123)
        kamiai124 = XKAMIAI(124)
        rotationUnit = XKAMIAI(125)
        passCount = XKAMIAI(127)
        ' directionSign comes from slot 147, which this method never writes back. It only chooses
        ' the sign of the rotation step at the starting position.
        directionSign = XKAMIAI(147)
        bestRotationOffset = XKAMIAI(128)
        rotationCorrection = XKAMIAI(129)
        coefA = XKAMIAI(130)
        coefB = XKAMIAI(131)
        coefC = XKAMIAI(132)
        coefD = XKAMIAI(133)
        incrementA = XKAMIAI(134)
        incrementB = XKAMIAI(135)
        incrementC = XKAMIAI(136)
        incrementD = XKAMIAI(137)
        lastDirectionSign = XKAMIAI(138)
        prevCoefA = XKAMIAI(139)
        prevCoefB = XKAMIAI(140)
        prevCoefC = XKAMIAI(141)
        prevCoefD = XKAMIAI(142)
        prevDeltaA = XKAMIAI(143)
        prevDeltaB = XKAMIAI(144)
        prevDeltaC = XKAMIAI(145)
        prevDeltaD = XKAMIAI(146)
        ' Used only to convert between degrees and radians.
        pi = 3.14159265358979

        ' Assigning the returned array replaces this one, so the declared size of 60 has no
        ' effect. Only the indexes read below must exist in what 解析設定 returns.
        Dim analysisSettings(60) As Double
        analysisSettings = ホーム.Instance.解析設定()
        analysis5 = analysisSettings(5)
        analysis30 = analysisSettings(30)
        analysis33 = analysisSettings(33)
        analysis39 = analysisSettings(39)
        analysis36 = analysisSettings(36)
        analysis40 = analysisSettings(40)
        analysis41 = analysisSettings(41)
        analysis2 = analysisSettings(2)
        analysis10 = analysisSettings(10)
        analysis15 = analysisSettings(15)
        analysis11 = analysisSettings(11)
        analysis12 = analysisSettings(12)
        analysis25 = analysisSettings(25)
        ' CDbl on text box contents throws if a box does not hold a number the current culture can
        ' parse, so every text box read in this method must contain a valid number.
        detailText3 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        detailText2 = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        detailText4 = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        detailText5 = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        Dim gearSettings(60) As Double
        ' Index 12 replaces the scaleFactor read from XKAMIAI(49). Index 14 becomes calcMode, and
        ' the Select Case blocks below act only on the values 5 and 7.
        gearSettings = 設定歯車設定.Instance.歯車設定()
        gearSetting1 = gearSettings(1)
        gearSetting11 = gearSettings(11)
        scaleFactor = gearSettings(12)
        gearSetting13 = gearSettings(13)
        gearSetting14 = gearSettings(14)
        calcMode = gearSetting14
        gearSetting21 = gearSettings(21)
        gearSetting22 = gearSettings(22)
        gearSetting23 = gearSettings(23)
        gearSetting24 = gearSettings(24)
        gearSetting25 = gearSettings(25)
        gearSetting31 = gearSettings(31)
        gearSetting32 = gearSettings(32)
        gearSetting35 = gearSettings(35)
        gearSetting36 = gearSettings(36)

        Dim displaySettings(60) As Double
        ' Display settings drive the search. Index 20 gives the refinement step factor, 21 the
        ' number of passes, 22 and 50 the two early-exit tolerances. Index 50 also sets the
        ' minimum cosine a result must reach to be accepted.
        displaySettings = 設定表示設定.Instance.表示設定()
        display48 = CInt(displaySettings(48))
        display1 = CInt(displaySettings(1))
        display2 = CInt(displaySettings(2))
        display3 = CInt(displaySettings(3))
        display4 = displaySettings(4)
        display5 = CInt(displaySettings(5))
        display6 = displaySettings(6)
        display7 = displaySettings(7)
        display8 = displaySettings(8)
        display9 = displaySettings(9)
        display10 = displaySettings(10)
        display11 = CInt(displaySettings(11))
        display12 = displaySettings(12)
        display13 = displaySettings(13)
        display49 = displaySettings(49)
        display14 = CInt(displaySettings(14))
        display15 = displaySettings(15)
        display16 = displaySettings(16)
        display17 = displaySettings(17)
        display18 = displaySettings(18)
        display19 = displaySettings(19)
        display20 = displaySettings(20)
        display21 = displaySettings(21)
        display22 = displaySettings(22)
        display50 = displaySettings(50)
        display23 = displaySettings(23)
        display24 = displaySettings(24)
        display25 = displaySettings(25)
        display26 = displaySettings(26)
        display27 = displaySettings(27)
        display28 = displaySettings(28)
        display29 = displaySettings(29)
        display30 = displaySettings(30)
        display31 = displaySettings(31)
        display32 = displaySettings(32)
        display33 = displaySettings(33)
        display34 = displaySettings(34)
        display35 = displaySettings(35)
        display36 = displaySettings(36)
        display37 = displaySettings(37)
        display38 = displaySettings(38)
        display39 = displaySettings(39)
        display40 = displaySettings(40)
        display41 = displaySettings(41)
        display42 = displaySettings(42)
        display43 = displaySettings(43)
        display44 = displaySettings(44)
        display45 = displaySettings(45)
        display46 = displaySettings(46)
        display47 = displaySettings(47)
        display16Copy = display16
        display17Copy = display17
        display18Copy = display18
        display19Copy = display19
        ' refineFactor sets the step count of every pass after the first (refineFactor × 20).
        ' passCount limits both the outer C passes and the inner D passes.
        refineFactor = display20
        passCount = display21
        toleranceA = display22
        toleranceB = display50

        Dim specs(300) As Double
        ' Where a variable below is assigned from two different indexes, the later assignment is
        ' the value that stays.
        specs = 設計諸元設計.Instance.諸元設計()
        ' baseRadius replaces XKAMIAI(0). It sets the starting values of the measure trackers,
        ' shifts the x coordinate in the rotation-step geometry, and is the base of the tip
        ' radius.
        baseRadius = specs(11)
        shaftAngle = specs(1)
        ' toothCount sets the angular pitch, 360 / toothCount degrees; for example 20 teeth give
        ' 18 degrees. A zero tooth count would make the pitch infinite.
        toothCount = specs(3)
        toothCountCopy = toothCount
        spec4 = specs(4)
        spec4Copy = spec4
        gearRatio = specs(12)
        spec13 = specs(13)
        spec14 = specs(14)
        spec15 = specs(15)
        spec16 = specs(16)
        radiusOffset = specs(17)
        spec18 = specs(18)
        spec19 = specs(19)
        moduleSize = specs(20)
        spec2 = specs(2)
        spec31 = specs(31)
        spec32 = specs(32)
        spec33 = specs(33)
        spec34 = specs(34)
        spec35 = specs(35)
        spec36 = specs(36)
        spec37 = specs(37)
        spec38 = specs(38)
        spec41 = specs(41)
        spec42 = specs(42)
        spec43 = specs(43)
        spec44 = specs(44)
        spec45 = specs(45)
        spec46 = specs(46)
        spec39 = specs(39)
        spec40 = specs(40)
        spec52 = specs(52)
        spec53 = specs(53)
        spec54 = specs(54)
        spec55 = specs(55)
        spec58 = specs(58)
        spec59 = specs(59)
        spec60 = specs(60)
        spec61 = specs(61)
        spec62 = specs(62)
        spec63 = specs(63)
        spec64 = specs(64)
        spec65 = specs(65)
        spec66 = specs(66)
        spec67 = specs(67)
        spec68 = specs(68)
        spec69 = specs(69)
        spec73 = specs(73)
        spec71 = specs(71)
        spec72 = specs(72)
        spec56 = specs(56)
        spec57 = specs(57)
        spec77 = specs(77)
        spec78 = specs(78)
        spec79 = specs(79)
        spec80 = specs(80)
        spec81 = specs(81)
        spec82 = specs(82)
        spec83 = specs(83)
        spec84 = specs(84)
        spec85 = specs(85)
        spec86 = specs(86)
        spec87 = specs(87)
        spec88 = specs(88)
        spec89 = specs(89)
        spec90 = specs(90)
        spec91 = specs(91)
        spec92 = specs(92)
        spec85 = specs(101)
        spec78 = specs(102)
        spec79 = specs(103)
        spec80 = specs(104)
        spec105 = specs(105)
        spec106 = specs(106)
        spec107 = specs(107)
        spec108 = specs(108)
        spec109 = specs(109)
        spec110 = specs(110)
        spec33 = specs(111)
        spec34 = specs(112)
        spec113 = specs(113)
        spec115 = specs(115)
        spec116 = specs(116)
        spec117 = specs(117)
        spec118 = specs(118)
        spec119 = specs(119)
        spec120 = specs(120)
        spec121 = specs(121)
        spec122 = specs(122)
        spec123 = specs(123)
        spec124 = specs(124)
        spec125 = specs(125)
        spec126 = specs(126)
        spec127 = specs(127)
        spec128 = specs(128)
        spec129 = specs(129)
        spec130 = specs(130)
        spec131 = specs(131)
        spec132 = specs(132)
        spec145 = specs(123)
        spec134 = specs(134)
        spec135 = specs(135)
        spec136 = specs(136)
        spec137 = specs(137)
        spec138 = specs(138)
        spec139 = specs(139)
        spec140 = specs(140)
        spec141 = specs(141)
        spec142 = specs(142)
        spec143 = specs(143)
        spec144 = specs(144)
        spec145 = specs(145)
        spec134 = specs(146)
        spec135 = specs(147)
        spec148 = specs(148)
        spec149 = specs(149)
        spec144 = specs(150)
        spec131 = specs(151)
        spec132 = specs(152)
        spec140 = specs(153)
        spec154 = specs(154)
        spec155 = specs(155)
        spec155 = specs(156)
        spec140 = specs(157)
        spec135 = specs(158)
        spec135 = specs(159)
        spec148 = specs(160)
        spec140 = specs(161)
        spec154 = specs(162)
        spec204 = specs(204)
        spec205 = specs(205)
        spec206 = specs(206)
        spec89 = specs(207)
        spec82 = specs(208)
        spec83 = specs(209)
        spec84 = specs(210)
        spec211 = specs(211)
        spec212 = specs(212)
        spec213 = specs(213)
        spec214 = specs(214)
        spec215 = specs(215)
        spec216 = specs(216)
        spec35 = specs(217)
        spec36 = specs(218)
        spec219 = specs(219)
        spec220 = specs(220)
        spec221 = specs(221)
        spec222 = specs(222)
        spec223 = specs(223)
        spec224 = specs(224)
        spec225 = specs(225)
        spec226 = specs(226)
        spec227 = specs(227)
        spec228 = specs(228)
        spec229 = specs(229)
        spec230 = specs(230)
        spec231 = specs(231)
        spec232 = specs(232)
        spec233 = specs(233)
        spec234 = specs(234)
        spec235 = specs(235)
        spec236 = specs(236)
        spec237 = specs(237)
        spec238 = specs(238)
        spec239 = specs(239)
        spec240 = specs(240)
        spec241 = specs(241)
        spec242 = specs(242)
        spec243 = specs(243)
        spec244 = specs(244)
        spec245 = specs(245)
        spec246 = specs(246)
        spec247 = specs(247)
        spec248 = specs(248)
        spec249 = specs(249)
        spec250 = specs(250)
        spec239 = specs(251)
        spec240 = specs(252)
        spec241 = specs(253)
        spec254 = specs(254)
        spec255 = specs(255)
        spec250 = specs(256)
        spec237 = specs(257)
        spec238 = specs(258)
        spec246 = specs(259)
        spec260 = specs(260)
        spec261 = specs(261)
        spec261 = specs(262)
        spec246 = specs(263)
        spec241 = specs(264)
        spec241 = specs(265)
        spec254 = specs(266)
        spec246 = specs(267)
        spec260 = specs(268)
        scaledDisplay = display13 + scaleFactor * display49
        Select Case calcMode
            Case 5
                scaledDisplay = display13 + scaleFactor * display49
        End Select

        Dim surfaceSpecs(45) As Double
        ' range32 is read here and then replaced by variableRange(32) below, so the surface value
        ' is not the one kept.
        surfaceSpecs = 設計各種.Instance.歯面諸元()
        surface1 = surfaceSpecs(1)
        surface2 = surfaceSpecs(2)
        range32 = surfaceSpecs(3)
        surface4 = surfaceSpecs(4)
        surface5 = surfaceSpecs(5)
        surface6 = surfaceSpecs(6)
        surface7 = surfaceSpecs(7)
        surface8 = surfaceSpecs(8)

        Dim surfaceSpecsB(45) As Double
        surfaceSpecsB = 設計各種.Instance.ToothSurfaceSpecificationB()
        surfaceB1 = surfaceSpecsB(1)
        surfaceB2 = surfaceSpecsB(2)
        surfaceB3 = surfaceSpecsB(3)
        surfaceB4 = surfaceSpecsB(4)
        surfaceB5 = surfaceSpecsB(5)
        surfaceB6 = surfaceSpecsB(6)
        surfaceB7 = surfaceSpecsB(7)
        surfaceB8 = surfaceSpecsB(8)

        Dim variableRange(45) As Double
        ' Indexes 35 and 36 bound the first, coarse pass of the C scan. Indexes 2 and 3 are held
        ' in rangeCopy2 and rangeCopy3.
        variableRange = 設計各種.Instance.変数範囲()
        trialCoefA = variableRange(2)
        trialCoefB = variableRange(3)
        rangeCopy2 = trialCoefA
        rangeCopy3 = trialCoefB
        initialStartC = variableRange(35)
        initialEndC = variableRange(36)
        range4 = variableRange(4)
        range5 = variableRange(5)
        range10 = variableRange(10)
        range11 = variableRange(11)
        range1 = variableRange(1)
        range28 = variableRange(28)
        range12 = variableRange(12)
        range13 = variableRange(13)
        range14 = variableRange(14)
        range15 = variableRange(15)
        range16 = variableRange(16)
        range17 = variableRange(17)
        range18 = variableRange(18)
        range19 = variableRange(19)
        range29 = variableRange(29)
        range30 = variableRange(30)
        range31 = variableRange(31)
        range32 = variableRange(32)

        Dim variableRangeB(45) As Double
        ' These values are copied unchanged into fixed slots of both contact arrays on every call
        ' to KAMIAI12C2. Indexes 35 and 36 bound the first pass of the D scan.
        variableRangeB = 設計各種.Instance.CalculateVariableRange()
        rangeB2 = variableRangeB(2)
        rangeB3 = variableRangeB(3)
        rangeB2Copy = rangeB2
        rangeB3Copy = rangeB3
        initialStartD = variableRangeB(35)
        initialEndD = variableRangeB(36)
        rangeB4 = variableRangeB(4)
        rangeB5 = variableRangeB(5)
        rangeB10 = variableRangeB(10)
        rangeB11 = variableRangeB(11)
        rangeB1 = variableRangeB(1)
        rangeB28 = variableRangeB(28)
        rangeB12 = variableRangeB(12)
        rangeB13 = variableRangeB(13)
        rangeB14 = variableRangeB(14)
        rangeB15 = variableRangeB(15)
        rangeB16 = variableRangeB(16)
        rangeB17 = variableRangeB(17)
        rangeB18 = variableRangeB(18)
        rangeB19 = variableRangeB(19)
        rangeB29 = variableRangeB(29)
        rangeB30 = variableRangeB(30)
        rangeB31 = variableRangeB(31)
        rangeB32 = variableRangeB(32)

        ' TextBox28 holds degrees, and this line converts them to radians. rotationUnit from
        ' XKAMIAI(125) is compared against this value below, so it must be in radians too.
        rotationAngle = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text)
        rotationAngle = rotationAngle * pi / 180
        ' The entered C and D ranges are scaled by scaleFactor. The pass loop overwrites rangeC
        ' and rangeD, so the entered ranges survive only in the *Copy variables.
        rangeCStart = CDbl(HomeDetailSettings2Form.Instance.TextBox34.Text)
        rangeCEnd = CDbl(HomeDetailSettings2Form.Instance.TextBox39.Text)
        rangeDStart = CDbl(HomeDetailSettings2Form.Instance.TextBox38.Text)
        rangeDEnd = CDbl(HomeDetailSettings2Form.Instance.TextBox40.Text)
        rangeCStart = scaleFactor * rangeCStart
        rangeCEnd = scaleFactor * rangeCEnd
        rangeDStart = scaleFactor * rangeDStart
        rangeDEnd = scaleFactor * rangeDEnd
        rangeCStartCopy = rangeCStart
        rangeCEndCopy = rangeCEnd
        rangeDStartCopy = rangeDStart
        rangeDEndCopy = rangeDEnd
        ' Kept so that when RadioButton34 is checked, the angle the user typed is written back
        ' into TextBox22 instead of the computed one.
        enteredAngle = CDbl(HomeDetailSettings2Form.Instance.TextBox22.Text)
        ' The starting offset maps the rotation angle through the gear ratio and adds the
        ' correction stored by the previous accepted call. Near the start position the correction
        ' is dropped. The test |angle| < rotationUnit / 100 defines that position; with
        ' rotationUnit = 0.01 rad it means |angle| < 0.0001 rad.
        rotationOffset = -rotationAngle / gearRatio + rotationCorrection
        If Abs(rotationAngle) < rotationUnit / 100 Then
            rotationOffset = -rotationAngle / gearRatio
        End If
        ' The coefficients are predicted by adding the increments stored by the previous call. At
        ' the start position all four are reset to zero, so each sequence of calls starts from a
        ' clean state.
        coefA = coefA + incrementA
        coefB = coefB + incrementB
        coefC = coefC + incrementC
        coefD = coefD + incrementD
        If Abs(rotationAngle) < rotationUnit / 100 Then
            coefA = 0
            coefB = 0
            coefC = 0
            coefD = 0
        End If
        ' The first pass of each scan uses coarseFactor × 20 steps; for example, 5 gives 100
        ' steps. A value of 0 gives a zero step count and therefore a division by zero in the step
        ' calculation.
        coarseFactor = CDbl(設定表示設定.Instance.TextBox44.Text)
        ' Restored after the loop, so the value written to XKAMIAI(127) is the display setting and
        ' not anything changed during the search.
        savedPassCount = passCount
        passStart = 1
        passStep = 1
        ' The run trackers start at baseRadius and at a cosine of 0, so the first candidate with a
        ' positive cosine that meets the point conditions is promoted.
        runMeasureA = baseRadius
        runMeasureB = baseRadius
        runMeasureC = baseRadius
        runBestCosine = 0

        ' Outer refinement loop. Pass 1 scans the full C range, and later passes narrow it around
        ' the best C found so far. The loop ends early once both exit thresholds below are met.
        For pass = passStart To passCount Step passStep
            ' Angles are read from the text boxes again on every pass. upperAngle is mapped
            ' through -x / gearRatio. The next-tooth values add one pitch of 360 / toothCount
            ' degrees.
            baseAngleDeg = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text)
            lowerAngleDeg = baseAngleDeg - CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)
            upperAngle = baseAngleDeg + CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text)
            upperAngle = -upperAngle / gearRatio
            nextToothAngleDeg = baseAngleDeg + 360 / toothCount
            nextToothUpperAngle = baseAngleDeg + CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text) + 360 / toothCount
            nextToothUpperAngle = -nextToothUpperAngle / gearRatio
            ' Pass 1 covers initialStartC to initialEndC with coarse steps. Each later pass covers
            ' centre ± one previous step with refineFactor × 20 steps. Example: a range of 0 to 10
            ' with 100 steps gives a step of 0.1; if the best C is then 4.3, the next pass covers
            ' 4.2 to 4.4.
            If pass = 1 Then
                rangeCStart = initialStartC
                rangeCEnd = initialEndC
                countC = coarseFactor * 20
            End If
            If pass <> 1 Then
                rangeCStart = centerC - 1 * prevScanStepC
                rangeCEnd = centerC + 1 * prevScanStepC
                countC = refineFactor * 20
            End If
            ' After the step is computed, the end is set equal to the start and the step to 1. The
            ' trialC loop therefore makes exactly one iteration, at rangeCStart.
            scanStepC = (rangeCEnd - rangeCStart) / countC
            rangeCEnd = rangeCStart
            scanStepC = 1
            For trialC = rangeCStart To rangeCEnd Step scanStepC
                innerStart = 1
                ' Each C value gets its own refinement of D, which uses the same number of passes
                ' as the outer loop.
                innerEnd = passCount
                innerStep = 1
                For innerPass = innerStart To innerEnd Step innerStep
                    ' loopBestCosine resets to 0 on each inner pass. As a result, the cand* values
                    ' end up holding the best point of the latest inner pass that found any
                    ' accepted point, not the best across all inner passes.
                    loopMeasureA = baseRadius
                    loopMeasureB = baseRadius
                    loopMeasureC = baseRadius
                    loopBestCosine = 0
                    ' The D range follows the same coarse-then-refine rule as C: the full initial
                    ' range first, then centerD ± the previous D step.
                    If innerPass = 1 Then
                        rangeDStart = initialStartD
                        rangeDEnd = initialEndD
                        countD = coarseFactor * 20
                    End If
                    If innerPass <> 1 Then
                        rangeDStart = centerD - 1 * prevScanStepD
                        rangeDEnd = centerD + 1 * prevScanStepD
                        countD = refineFactor * 20
                    End If
                    ' If countD is zero, Double division gives an infinite or NaN step rather than
                    ' an exception.
                    scanStepD = (rangeDEnd - rangeDStart) / countD
                    ' With a Double step, rounding can leave the final value just above rangeDEnd,
                    ' so the exact end point may not be visited.
                    For trialD = rangeDStart To rangeDEnd Step scanStepD
                        ' Whatever the lines above compute, the values passed on to KAMIAI12C2 are
                        ' trialCoefB = 0 and rotationOffset = 0; only trialD varies between
                        ' iterations.
                        trialCoefA = coefA + slopeA * (trialC - coefC)
                        trialCoefB = coefB + slopeB * (trialD - coefD)
                        rotationOffset = upperAngle * pi / 180
                        trialCoefB = 0
                        rotationOffset = 0

                        ' A new array is built for every call. Slots 5, 6 and 124 carry the trial
                        ' values, and the other filled slots carry the variableRangeB values.
                        ' After the call, outputs are read from slots 51–53, 78–84 and 125–127.
                        Dim contactData(150) As Double
                        contactData(5) = trialCoefB
                        contactData(6) = trialD
                        contactData(124) = rotationOffset
                        contactData(20) = rangeB2Copy
                        contactData(21) = rangeB3Copy
                        contactData(61) = initialStartD
                        contactData(62) = initialEndD
                        contactData(22) = rangeB4
                        contactData(23) = rangeB5
                        contactData(30) = rangeB10
                        contactData(31) = rangeB11
                        contactData(32) = rangeB1
                        contactData(33) = rangeB28
                        contactData(34) = rangeB12
                        contactData(35) = rangeB13
                        contactData(36) = rangeB14
                        contactData(37) = rangeB15
                        contactData(38) = rangeB16
                        contactData(39) = rangeB17
                        contactData(40) = rangeB18
                        contactData(41) = rangeB19
                        contactData(42) = rangeB29
                        contactData(43) = rangeB30
                        contactData(8) = rangeB31
                        contactData(9) = rangeB32
                        ' The three radio button states are saved as -1 or 0 before RadioButton26
                        ' is forced on, so that KAMIAI12C2 sees that selection. Checking one radio
                        ' button can clear others in the same container, so all three are saved
                        ' and each is restored afterwards, leaving the user's selection unchanged.
                        If HomeDetailSettings2Form.Instance.RadioButton26.Checked Then
                            radio26State = -1
                        Else
                            radio26State = 0
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                            radio23State = -1
                        Else
                            radio23State = 0
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton38.Checked Then
                            radio38State = -1
                        Else
                            radio38State = 0
                        End If
                        HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
                        KAMIAI12C2(contactData)
                        If radio26State = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton26.Checked = False
                        End If
                        If radio23State = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton23.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton23.Checked = False
                        End If
                        If radio38State = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton38.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton38.Checked = False
                        End If
                        ' Outputs of the first call: a point (slots 51–53) and three direction
                        ' vectors.
                        pointX = contactData(51)
                        pointY = contactData(52)
                        pointZ = contactData(53)
                        vectorAX = contactData(78)
                        vectorAY = contactData(79)
                        vectorAZ = contactData(80)
                        vectorBX = contactData(82)
                        vectorBY = contactData(83)
                        vectorBZ = contactData(84)
                        vectorCX = contactData(125)
                        vectorCY = contactData(126)
                        vectorCZ = contactData(127)

                        ' The second call receives the same inputs as the first; only the forced
                        ' radio button differs (RadioButton23 here).
                        Dim contactDataB(150) As Double
                        contactDataB(5) = trialCoefB
                        contactDataB(6) = trialD
                        contactDataB(124) = rotationOffset
                        contactDataB(20) = rangeB2Copy
                        contactDataB(21) = rangeB3Copy
                        contactDataB(61) = initialStartD
                        contactDataB(62) = initialEndD
                        contactDataB(22) = rangeB4
                        contactDataB(23) = rangeB5
                        contactDataB(30) = rangeB10
                        contactDataB(31) = rangeB11
                        contactDataB(32) = rangeB1
                        contactDataB(33) = rangeB28
                        contactDataB(34) = rangeB12
                        contactDataB(35) = rangeB13
                        contactDataB(36) = rangeB14
                        contactDataB(37) = rangeB15
                        contactDataB(38) = rangeB16
                        contactDataB(39) = rangeB17
                        contactDataB(40) = rangeB18
                        contactDataB(41) = rangeB19
                        contactDataB(42) = rangeB29
                        contactDataB(43) = rangeB30
                        contactDataB(8) = rangeB31
                        contactDataB(9) = rangeB32
                        If HomeDetailSettings2Form.Instance.RadioButton26.Checked Then
                            radio26State = -1
                        Else
                            radio26State = 0
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                            radio23State = -1
                        Else
                            radio23State = 0
                        End If
                        If HomeDetailSettings2Form.Instance.RadioButton38.Checked Then
                            radio38State = -1
                        Else
                            radio38State = 0
                        End If
                        HomeDetailSettings2Form.Instance.RadioButton23.Checked = True
                        KAMIAI12C2(contactDataB)
                        If radio26State = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton26.Checked = False
                        End If
                        If radio23State = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton23.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton23.Checked = False
                        End If
                        If radio38State = -1 Then
                            HomeDetailSettings2Form.Instance.RadioButton38.Checked = True
                        Else
                            HomeDetailSettings2Form.Instance.RadioButton38.Checked = False
                        End If
                        ' The second call supplies point B and its angle from slots 131–133. It
                        ' also overwrites vectorC, so vectorC always comes from the second call.
                        pointBX = contactDataB(131)
                        pointBY = contactDataB(132)
                        pointBAngle = contactDataB(133)
                        vectorCX = contactDataB(125)
                        vectorCY = contactDataB(126)
                        vectorCZ = contactDataB(127)

                        ' This is the absolute cosine of the angle, in the xy plane, between
                        ' vectorB and the chord from point B to the point; 1 means they are
                        ' parallel. Examples: vectorB (0,1) with chord (0,2) gives 1, and with
                        ' chord (1,1) gives 0.707. A zero-length vector or coincident points give
                        ' NaN, which fails every comparison, so such a trial is never kept.
                        cosineValue = Abs((vectorBX * (pointX - pointBX) + vectorBY * (pointY - pointBY)) / (Sqrt(vectorBX ^ 2 + vectorBY ^ 2) * Sqrt((pointX - pointBX) ^ 2 + (pointY - pointBY) ^ 2)))
                        ' Atan of dx / dy lies within ±π/2. When dy is 0 the ratio is ±Infinity
                        ' and the angle is ±π/2. Example: dx = dy = 1 gives π/4. angleDifference
                        ' is later converted to degrees and shown to the user.
                        chordAngle = Atan((pointX - pointBX) / (pointY - pointBY))
                        angleDifference = pointBAngle - chordAngle
                        ' A trial replaces the current candidate only if its cosine is strictly
                        ' larger, point B lies at a smaller x than the first point, and point B's
                        ' x is not zero. On equal cosines the earlier trial is kept.
                        If loopBestCosine < cosineValue And pointBX < pointX And pointBX <> 0 Then
                            ' Snapshot of everything needed later (trial coefficients, rotation,
                            ' both points, vectors and the geometry terms), so that the winning
                            ' trial can be promoted after the D scan ends.
                            candMeasureA = measureA
                            candMeasureB = measureB
                            candMeasureC = measureC
                            candMeasureD = measureD
                            candCosine = cosineValue
                            loopMeasureA = measureA
                            loopMeasureB = measureB
                            loopMeasureC = measureC
                            loopBestCosine = cosineValue
                            candRotation = rotationAngle
                            candRotationOffset = rotationOffset
                            candCoefA = trialCoefA
                            candCoefB = trialCoefB
                            candCoefC = trialC
                            candCoefD = trialD
                            candSourceAX = sourceAX
                            candSourceAY = sourceAY
                            candSourceAZ = sourceAZ
                            candSourceBX = sourceBX
                            candSourceBY = sourceBY
                            candSourceBZ = sourceBZ
                            candSourceCX = sourceCX
                            candSourceCY = sourceCY
                            candSourceCZ = sourceCZ
                            candAngleDifference = angleDifference
                            candPointBX = pointBX
                            candUnitAX = unitAX
                            candUnitAY = unitAY
                            candUnitAZ = unitAZ
                            candUnitBX = unitBX
                            candUnitBY = unitBY
                            candUnitBZ = unitBZ
                            candUnitCX = unitCX
                            candUnitCY = unitCY
                            candUnitCZ = unitCZ
                            candUnitDX = unitDX
                            candUnitDY = unitDY
                            candUnitDZ = unitDZ
                            candUnitEX = unitEX
                            candUnitEY = unitEY
                            candUnitEZ = unitEZ
                            candSourceG = sourceG
                            candPointX = pointX
                            candPointY = pointY
                            candPointZ = pointZ
                            candVectorAX = vectorAX
                            candVectorAY = vectorAY
                            candVectorAZ = vectorAZ
                            candVectorBX = vectorBX
                            candVectorBY = vectorBY
                            candVectorBZ = vectorBZ
                            candVectorCX = vectorCX
                            candVectorCY = vectorCY
                            candVectorCZ = vectorCZ
                        End If
                    Next
                    ' The next D refinement is centred on the best D found and spans ± this pass's
                    ' step.
                    centerD = candCoefD
                    prevScanStepD = scanStepD
                Next
                ' The candidate is promoted to the run's best under the same conditions as at the
                ' trial level. Promotion updates coefA to coefD, which set the next C centre, the
                ' carried state and the values written to XKAMIAI.
                If runBestCosine < candCosine And candPointBX < candPointX And candPointBX <> 0 Then
                    bestMeasureA = candMeasureA
                    bestMeasureB = candMeasureB
                    bestMeasureC = candMeasureC
                    bestMeasureD = candMeasureD
                    bestCosine = candCosine
                    runMeasureA = candMeasureA
                    runMeasureB = candMeasureB
                    runMeasureC = candMeasureC
                    runBestCosine = candCosine
                    bestRotation = candRotation
                    bestRotationOffset = candRotationOffset
                    coefA = candCoefA
                    coefB = candCoefB
                    coefC = candCoefC
                    coefD = candCoefD
                    bestSourceAX = candSourceAX
                    bestSourceAY = candSourceAY
                    bestSourceAZ = candSourceAZ
                    bestSourceBX = candSourceBX
                    bestSourceBY = candSourceBY
                    bestSourceBZ = candSourceBZ
                    bestSourceCX = candSourceCX
                    bestSourceCY = candSourceCY
                    bestSourceCZ = candSourceCZ
                    bestAngleDifference = candAngleDifference
                    bestUnitAX = candUnitAX
                    bestUnitAY = candUnitAY
                    bestUnitAZ = candUnitAZ
                    bestUnitBX = candUnitBX
                    bestUnitBY = candUnitBY
                    bestUnitBZ = candUnitBZ
                    bestUnitCX = candUnitCX
                    bestUnitCY = candUnitCY
                    bestUnitCZ = candUnitCZ
                    bestUnitDX = candUnitDX
                    bestUnitDY = candUnitDY
                    bestUnitDZ = candUnitDZ
                    bestUnitEX = candUnitEX
                    bestUnitEY = candUnitEY
                    bestUnitEZ = candUnitEZ
                    bestSourceG = candSourceG
                    squaredLengthB = bestUnitBX ^ 2 + bestUnitBY ^ 2 + bestUnitBZ ^ 2
                    squaredLengthC = bestUnitCX ^ 2 + bestUnitCY ^ 2 + bestUnitCZ ^ 2
                    squaredLengthD = bestUnitDX ^ 2 + bestUnitDY ^ 2 + bestUnitDZ ^ 2
                    squaredLengthE = bestUnitEX ^ 2 + bestUnitEY ^ 2 + bestUnitEZ ^ 2
                    bestPointX = candPointX
                    bestPointY = candPointY
                    bestPointZ = candPointZ
                    bestVectorCX = candVectorCX
                    bestVectorCY = candVectorCY
                    bestVectorCZ = candVectorCZ
                    bestVectorAX = candVectorAX
                    bestVectorAY = candVectorAY
                    bestVectorAZ = candVectorAZ
                    bestVectorBX = candVectorBX
                    bestVectorBY = candVectorBY
                    bestVectorBZ = candVectorBZ
                End If
            Next
            ' The current best C becomes the centre of the next pass, and the current steps set
            ' the half-width of the next range.
            lastCoefA = coefA
            lastCoefB = coefB
            centerC = coefC
            lastCoefD = coefD
            lastWidthA = widthA
            lastWidthB = widthB
            prevScanStepC = scanStepC
            prevScanStepD = scanStepD
            countA = 10
            countB = 10
            countC = 10
            countD = 10
            ' Early-exit thresholds. With toleranceA = 0.01 and toleranceB = 0.99, they are 0.001
            ' and 0.999. The loop stops only when bestMeasureA is below the first threshold and
            ' bestCosine is above the second.
            thresholdA = 0.1 * toleranceA
            thresholdB = 1 - 0.1 * (1 - toleranceB)
            If thresholdA > bestMeasureA And thresholdB < bestCosine Then
                Exit For
            End If
        Next

        ' The stored correction is how far the best offset lies from the plain gear-ratio mapping.
        ' It is written to slot 129 and added to the next call's starting offset. At the start
        ' position it is forced to 0.
        rotationOffset = bestRotationOffset
        passCount = savedPassCount
        baseRotationOffset = -rotationAngle / gearRatio
        rotationCorrection = rotationOffset - baseRotationOffset
        If Abs(rotationAngle) < rotationUnit / 100 Then
            rotationCorrection = 0
        End If
        ' Second-order prediction: increment = delta + (delta − previous delta). Example: previous
        ' coefficient 1.0, current 1.3, previous delta 0.2. Then delta = 0.3, change = 0.1 and
        ' increment = 0.4, so the next call starts from 1.7.
        deltaA = coefA - prevCoefA
        deltaB = coefB - prevCoefB
        deltaC = coefC - prevCoefC
        deltaD = coefD - prevCoefD
        deltaChangeA = deltaA - prevDeltaA
        deltaChangeB = deltaB - prevDeltaB
        deltaChangeC = deltaC - prevDeltaC
        deltaChangeD = deltaD - prevDeltaD
        incrementA = deltaA + deltaChangeA
        incrementB = deltaB + deltaChangeB
        incrementC = deltaC + deltaChangeC
        incrementD = deltaD + deltaChangeD
        ' At the start position there is no step history, so the increments are solved from the
        ' geometry instead. The direction of the rotation step follows the sign of slot 147, and
        ' the step is mapped through the gear ratio.
        If Abs(rotationAngle) < rotationUnit / 100 Then
            If directionSign < 0 Then
                signedUnit = -rotationUnit
            Else
                signedUnit = rotationUnit
            End If
            rotationStep = -signedUnit / gearRatio
            ' travelA is the xy radius of source A times the angle step, laid along unit B.
            ' travelB uses the distance of the best point from an axis shifted by baseRadius and
            ' rotated by shaftAngle, laid along unit C.
            radiusA = Sqrt(bestSourceAX ^ 2 + bestSourceAY ^ 2)
            travelA = radiusA * signedUnit
            travelAX = travelA * bestUnitBX
            travelAY = travelA * bestUnitBY
            travelAZ = travelA * bestUnitBZ
            offsetX = -bestPointX + baseRadius
            offsetY = -bestPointY * Cos(shaftAngle) + bestPointZ * Sin(shaftAngle)
            radiusB = Sqrt(offsetX ^ 2 + offsetY ^ 2)
            travelB = -radiusB * rotationStep
            travelBX = travelB * bestUnitCX
            travelBY = travelB * bestUnitCY
            travelBZ = travelB * bestUnitCZ
            ' This projects travelA onto unit A. Subtracting the projection leaves the part of
            ' travelA orthogonal to unit A when unit A has length 1. A zero difference makes the
            ' normalising division NaN.
            projection = travelAX * bestUnitAX + travelAY * bestUnitAY + travelAZ * bestUnitAZ
            projectedX = projection * bestUnitAX
            projectedY = projection * bestUnitAY
            projectedZ = projection * bestUnitAZ
            diffAX = projectedX - travelAX
            diffAY = projectedY - travelAY
            diffAZ = projectedZ - travelAZ
            diffALength = Sqrt(diffAX ^ 2 + diffAY ^ 2 + diffAZ ^ 2)
            dirAX = diffAX / diffALength
            dirAY = diffAY / diffALength
            dirAZ = diffAZ / diffALength
            diffBX = projectedX - travelBX
            diffBY = projectedY - travelBY
            diffBZ = projectedZ - travelBZ
            diffBLength = Sqrt(diffBX ^ 2 + diffBY ^ 2 + diffBZ ^ 2)
            dirBX = diffBX / diffBLength
            dirBY = diffBY / diffBLength
            dirBZ = diffBZ / diffBLength
            ' This solves the 2×2 normal equations for diffALength·dirA ≈ solutionA·sourceB +
            ' solutionC·sourceC by Cramer's rule. Example: B = (1,0,0), C = (0,1,0) and target
            ' (2,3,0) give A = 2 and C = 3. Parallel source vectors make the denominator zero.
            dotA1 = dirAX * bestSourceCX + dirAY * bestSourceCY + dirAZ * bestSourceCZ
            dotA2 = bestSourceBX * bestSourceBX + bestSourceBY * bestSourceBY + bestSourceBZ * bestSourceBZ
            dotA3 = dirAX * bestSourceBX + dirAY * bestSourceBY + dirAZ * bestSourceBZ
            dotA4 = bestSourceBX * bestSourceCX + bestSourceBY * bestSourceCY + bestSourceBZ * bestSourceCZ
            dotA5 = bestSourceCX * bestSourceCX + bestSourceCY * bestSourceCY + bestSourceCZ * bestSourceCZ
            dotA6 = dotA4
            solutionC = (diffALength * dotA1 * dotA2 - diffALength * dotA3 * dotA4) / (dotA5 * dotA2 - dotA6 * dotA4)
            solutionA = (diffALength * dotA3 - solutionC * dotA6) / dotA2
            ' Same least-squares solve for the second side: diffBLength·dirB ≈ solutionB·vectorA +
            ' solutionD·vectorB.
            dotB1 = dirBX * bestVectorBX + dirBY * bestVectorBY + dirBZ * bestVectorBZ
            dotB2 = bestVectorAX * bestVectorAX + bestVectorAY * bestVectorAY + bestVectorAZ * bestVectorAZ
            dotB3 = dirBX * bestVectorAX + dirBY * bestVectorAY + dirBZ * bestVectorAZ
            dotB4 = bestVectorAX * bestVectorBX + bestVectorAY * bestVectorBY + bestVectorAZ * bestVectorBZ
            dotB5 = bestVectorBX * bestVectorBX + bestVectorBY * bestVectorBY + bestVectorBZ * bestVectorBZ
            dotB6 = dotB4
            solutionD = (diffBLength * dotB1 * dotB2 - diffBLength * dotB3 * dotB4) / (dotB5 * dotB2 - dotB6 * dotB4)
            solutionB = (diffBLength * dotB3 - solutionD * dotB6) / dotB2
            ' The solved increments are used only when calcMode is 5; in every other mode the
            ' first step after the start position adds nothing.
            incrementA = 0
            incrementC = 0
            incrementB = 0
            incrementD = 0
            Select Case calcMode
                Case 5
                    incrementA = solutionA
                    incrementC = solutionC
                    incrementB = solutionB
                    incrementD = solutionD
            End Select
        End If
        ' One rotation unit away from the start, on either side, the plain first-order delta
        ' replaces the second-order prediction. Both checks use the same tolerance of rotationUnit
        ' / 100.
        If Abs(rotationAngle - rotationUnit) < rotationUnit / 100 Then
            incrementA = deltaA
            incrementC = deltaC
            incrementB = deltaB
            incrementD = deltaD
        End If
        If Abs(rotationAngle + rotationUnit) < rotationUnit / 100 Then
            incrementA = deltaA
            incrementC = deltaC
            incrementB = deltaB
            incrementD = deltaD
        End If
        ' The current coefficients and deltas become the history for the next call through slots
        ' 139–146.
        prevCoefA = coefA
        prevCoefB = coefB
        prevCoefC = coefC
        prevCoefD = coefD
        prevDeltaA = deltaA
        prevDeltaB = deltaB
        prevDeltaC = deltaC
        prevDeltaD = deltaD
        If Abs(rotationAngle) < rotationUnit / 100 Then
            holdACopy = holdA
            incrementCCopy = incrementC
            holdBCopy = holdB
            incrementDCopy = incrementD
        End If
        ' The empty branch means nothing here runs when the best cosine is below toleranceB. When
        ' it passes, rotationAngle takes the best trial's rotation, which is later written to slot
        ' 54, and lastDirectionSign records the current direction.
        If toleranceB > bestCosine Then
        Else
            rotationAngle = bestRotation
            trialCoefA = coefA
            trialCoefB = coefB
            trialC = coefC
            trialD = coefD
            finalCoefD = coefD
            lastDirectionSign = directionSign
            Select Case calcMode
                Case 5, 7
                    ' In modes 5 and 7, the flag written to slot 126 becomes 1 when trialC minus
                    ' the rotation angle falls outside coefC ± coefCTolerance; otherwise it stays
                    ' 0.
                    rangeCStart = coefC - coefCTolerance
                    rangeCEnd = coefC + coefCTolerance
                    If trialC - rotationAngle < rangeCStart Or rangeCEnd < trialC - rotationAngle Then
                        outOfRangeFlag = 1
                    End If
            End Select
        End If

        ' Tip radius = baseRadius − radiusOffset + m + (addendum + shift) × m. Example: 50 − 0 + 2
        ' + (1 + 0.2) × 2 = 54.4. A contact point at radius 52 then gives a height ratio of (54.4
        ' − 52) / 2 = 1.2 modules.
        moduleSize = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        addendumCoefficient = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
        shiftCoefficient = CDbl(設計基本諸元設計.Instance.TextBox13.Text)
        tipRadius = baseRadius - radiusOffset + moduleSize + (addendumCoefficient + shiftCoefficient) * moduleSize
        pointX = bestPointX
        pointY = bestPointY
        pointZ = bestPointZ
        contactRadius = Sqrt(pointX ^ 2 + pointY ^ 2)
        heightRatio = (tipRadius - contactRadius) / moduleSize
        rangeB32 = tipRadius
        contactRadiusOut = contactRadius
        angleDifference = bestAngleDifference
        ' The stored angle difference is in radians and is converted to degrees for display.
        angleDifference = angleDifference * 180 / pi
        ' All three displayed values are rounded to two decimals. Int rounds down toward negative
        ' infinity, and a value rounds up only when its fraction exceeds 0.5, so an exact .5
        ' rounds down. Examples: 1.236 → 123.6 → 124 → 1.24; −1.236 → −123.6 → −124 (fraction 0.4)
        ' → −1.24.
        roundingScale = 100

        roundValue = heightRatio
        roundValue = roundValue * roundingScale
        roundInteger = Int(roundValue)
        If roundValue - roundInteger > 0.5 Then
            roundInteger = roundInteger + 1
        End If
        roundValue = roundInteger / roundingScale
        heightRatio = roundValue

        roundValue = contactRadiusOut
        roundValue = roundValue * roundingScale
        roundInteger = Int(roundValue)
        If roundValue - roundInteger > 0.5 Then
            roundInteger = roundInteger + 1
        End If
        roundValue = roundInteger / roundingScale
        contactRadiusOut = roundValue

        roundValue = angleDifference
        roundValue = roundValue * roundingScale
        roundInteger = Int(roundValue)
        If roundValue - roundInteger > 0.5 Then
            roundInteger = roundInteger + 1
        End If
        roundValue = roundInteger / roundingScale
        angleDifference = roundValue

        ' TextBox22 shows the computed angle unless RadioButton34 is checked, in which case the
        ' angle entered before the search is restored.
        HomeDetailSettings2Form.Instance.TextBox43.Text = CStr(heightRatio)
        HomeDetailSettings2Form.Instance.TextBox97.Text = CStr(contactRadiusOut)
        HomeDetailSettings2Form.Instance.TextBox22.Text = CStr(angleDifference)
        If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then
            HomeDetailSettings2Form.Instance.TextBox22.Text = CStr(enteredAngle)
        End If
        ' TextBox93 is the result flag: 0 for success and 1 when the caution form is shown.
        HomeDetailSettings2Form.Instance.TextBox93.Text = CStr(0)
        ' A result fails if its cosine is below toleranceB, or if its height ratio is not positive
        ' or reaches the limit in TextBox23. On failure XKAMIAI is left unchanged, so the next
        ' call starts again from the state of the last accepted result.
        If toleranceB > bestCosine Then
            HomeDetailSettings2Form.Instance.Show()
            My.Forms.各種コーション表示.Show()
            My.Forms.各種コーション表示.Label1.Text = "ＮＧです．歯形２の直線位置係数を，円弧の位置係数を超えない範囲で大きくして再度試してください．または，歯形２の円弧半径係数を小さくして再度試してください．"
            HomeDetailSettings2Form.Instance.TextBox93.Text = CStr(1)
        Else
            HomeDetailSettings2Form.Instance.TextBox93.Text = CStr(0)
            If heightRatio <= 0 Or CDbl(HomeDetailSettings2Form.Instance.TextBox23.Text) <= heightRatio Then
                HomeDetailSettings2Form.Instance.Show()
                My.Forms.各種コーション表示.Show()
                My.Forms.各種コーション表示.Label1.Text = "ＮＧです．歯形２の直線位置係数を，円弧の位置係数を超えない範囲で大きくして再度試してください．または，歯形２の円弧半径係数を小さくして再度試してください．"
                HomeDetailSettings2Form.Instance.TextBox93.Text = CStr(1)
            Else
                ' On success the results and the carried state are written back. Slots 128–146 are
                ' read at the top of the next call. Slot 147 is not written.
                XKAMIAI(51) = result51
                XKAMIAI(52) = result52
                XKAMIAI(53) = result53
                XKAMIAI(54) = rotationAngle
                XKAMIAI(57) = kamiai6
                XKAMIAI(58) = kamiai5
                XKAMIAI(59) = result59
                XKAMIAI(60) = result60
                XKAMIAI(61) = result61
                XKAMIAI(62) = kamiai38
                XKAMIAI(63) = kamiai39
                XKAMIAI(64) = result64
                XKAMIAI(65) = result65
                XKAMIAI(66) = result66
                XKAMIAI(67) = result67
                XKAMIAI(68) = result68
                XKAMIAI(69) = result69
                XKAMIAI(70) = result70
                XKAMIAI(71) = result71
                XKAMIAI(72) = result72
                XKAMIAI(73) = result73
                XKAMIAI(74) = result74
                XKAMIAI(75) = result75
                XKAMIAI(76) = result76
                XKAMIAI(77) = kamiai5
                XKAMIAI(78) = result78
                XKAMIAI(79) = result79
                XKAMIAI(80) = result80
                XKAMIAI(81) = result81
                XKAMIAI(100) = result100
                XKAMIAI(101) = result101
                XKAMIAI(102) = result102
                XKAMIAI(103) = result103
                XKAMIAI(104) = result104
                XKAMIAI(105) = result105
                XKAMIAI(106) = result106
                XKAMIAI(107) = result107
                XKAMIAI(108) = result108
                XKAMIAI(109) = result109
                XKAMIAI(110) = result110
                XKAMIAI(111) = result111
                XKAMIAI(112) = result112
                XKAMIAI(113) = result113
                XKAMIAI(114) = result114
                XKAMIAI(115) = result115
                XKAMIAI(116) = result116
                XKAMIAI(117) = result117
                XKAMIAI(126) = outOfRangeFlag
                ' This is the pass count from the display settings, restored after the search. The
                ' top of the method overwrites the slot 127 read with that setting.
                XKAMIAI(127) = passCount
                ' If no candidate was ever promoted, this still holds the value read from slot
                ' 128.
                XKAMIAI(128) = bestRotationOffset
                XKAMIAI(129) = rotationCorrection
                XKAMIAI(130) = coefA
                XKAMIAI(131) = coefB
                XKAMIAI(132) = coefC
                XKAMIAI(133) = coefD
                XKAMIAI(134) = incrementA
                XKAMIAI(135) = incrementB
                XKAMIAI(136) = incrementC
                XKAMIAI(137) = incrementD
                XKAMIAI(138) = lastDirectionSign
                XKAMIAI(139) = prevCoefA
                XKAMIAI(140) = prevCoefB
                XKAMIAI(141) = prevCoefC
                XKAMIAI(142) = prevCoefD
                XKAMIAI(143) = prevDeltaA
                XKAMIAI(144) = prevDeltaB
                XKAMIAI(145) = prevDeltaC
                XKAMIAI(146) = prevDeltaD
            End If
        End If

    End Sub

End Class
