Partial Public Class 解析接触面等
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the tooth-contact analysis for the current settings. It sweeps an outer and an
    ''' inner parameter and gets the contact point from one of three mesh calculators at each
    ''' step. It rejects steps whose point, or the previous one, lies off either tooth face, and
    ''' draws segments between consecutive points on 図解析図, the mate's through 線画Ｂ. GoTo 26
    ''' ends only the current step; GoTo 27 returns at once.
    ''' </summary>
    Public Sub ComputeToothContact()
        ' Local π differs from Math.PI by about 3e-15, far below the 0.00001 and 0.01 margins
        ' used with it.
        Dim PI As Double = 3.14159265358979

        ' Integer on purpose: sweepMode and rangeMode drive Select Case blocks that only know 1
        ' and 2. Any other sweepMode leaves all six loop bounds at their zero defaults. The
        ' zero-step guards before the loops then make both steps 1, so the method runs one outer
        ' and one inner pass at 0 unless rangeMode or a radio button sets the bounds.
        Dim sweepMode, rangeMode, contactMode, markMode As Integer
        Dim displaySetting2, displaySetting3, displaySetting5, displaySetting14, displaySetting48 As Integer

        ' analysisMode stays a Double and is only compared with whole-number literals, through =
        ' and Select Case. A settings value that is not exactly one of those numbers, such as
        ' 10.0000001, matches no mode branch, so nothing specific to a mode is drawn for it.
        Dim analysisMode, analysisSetting10, analysisSetting12, analysisSetting25, analysisSetting30, analysisSetting33, analysisSetting36, analysisSetting37, analysisSetting39, analysisSetting41 As Double
        Dim mode10LineType, mode12LineType, mode21LineType, mode24LineType, plotStyle, detailValue2, detailValue3, wrapAngle, wrapDivisions As Double
        Dim gearSetting1, gearSetting11, gearSetting12, gearSetting13, gearSetting14, gearSetting21, gearSetting22, gearSetting23, gearSetting24 As Double
        Dim displaySetting4, displaySetting6, displaySetting7, displaySetting8, displaySetting9, displaySetting10, displaySetting12, displaySetting13, displaySetting15, displaySetting49 As Double
        Dim displaySetting16, displaySetting17, displaySetting18, displaySetting19, displaySetting20, displaySetting21, displaySetting22, displaySetting23, displaySetting24, displaySetting25, displaySetting26 As Double
        Dim displaySetting27, displaySetting28, displaySetting29, displaySetting30, displaySetting31, displaySetting32, displaySetting33, displaySetting34, displaySetting35, displaySetting36, displaySetting37 As Double
        Dim displaySetting38, displaySetting39, displaySetting40, displaySetting41, displaySetting42, displaySetting43, displaySetting44, displaySetting45, displaySetting46, displaySetting47 As Double
        Dim spec1, spec2, spec3, spec4, spec11, spec12, spec13, spec14, spec15, spec16, spec17, spec18, spec19, spec20 As Double
        Dim spec31, spec32, spec33, spec34, spec35, spec36, spec37, spec38, spec39, spec40, spec41, spec42, spec43, spec44, spec45, spec46 As Double
        Dim spec52, spec53, spec54, spec55, spec56, spec57, spec58, spec59, spec60, spec61, spec62, spec63, spec64, spec65, spec66, spec67 As Double
        Dim spec68, spec69, spec71, spec72, spec73, spec77, spec78, spec79, spec80, spec81, spec82, spec83, spec84, spec85, spec86, spec87, spec88, spec89, spec90, spec91, spec92 As Double
        Dim spec105, spec106, spec107, spec108, spec109, spec110, spec113, spec115, spec116, spec117, spec118, spec119, spec120, spec121, spec122, spec123, spec124, spec125 As Double
        Dim spec126, spec127, spec128, spec129, spec130, spec131, spec132, spec134, spec135, spec136, spec137, spec138, spec139, spec140, spec141, spec142, spec143, spec144, spec145 As Double
        Dim spec148, spec149, spec154, spec155, spec204, spec205, spec206, spec211, spec212, spec213, spec214, spec215, spec216 As Double
        Dim spec219, spec220, spec221, spec222, spec223, spec224, spec225, spec226, spec227, spec228, spec229, spec230, spec231, spec232, spec233, spec234 As Double
        Dim spec235, spec236, spec237, spec238, spec239, spec240, spec241, spec242, spec243, spec244, spec245, spec246, spec247, spec248, spec249, spec250 As Double
        Dim spec254, spec255, spec260, spec261 As Double
        Dim surfaceSpec1, surfaceSpec2, surfaceSpec3, surfaceSpec4, surfaceSpec5, surfaceSpec6, surfaceSpec7, surfaceSpec8 As Double
        Dim surfaceSpecB1, surfaceSpecB2, surfaceSpecB3, surfaceSpecB4, surfaceSpecB5, surfaceSpecB6, surfaceSpecB7, surfaceSpecB8 As Double
        Dim range2, range3, range4, range5, range10, range11, range21, range22, range29, range30, range31 As Double
        ' Bounds, steps and counters of the two nested For loops. As Doubles, the counters are
        ' built by repeated addition and pick up rounding drift. That is why the loop limits are
        ' widened, and why the continuity tests compare innerValue with previousInner + innerStep
        ' instead of with a recomputed multiple of the step.
        Dim phaseAngle, outerDivisions, innerDivisions, outerStart, outerEnd, outerStep, innerStart, innerEnd, innerStep, rangeOffset As Double
        ' previousInner is the inner counter of the step before and the reference for every
        ' continuity and zero-crossing test. It starts at 0 like any numeric local, so on the very
        ' first step both crossing conditions are false: neither 0 > 0 nor 0 < 0 holds.
        ' savedInnerStart, savedInnerEnd and savedInnerStep are assigned only in the
        ' RadioButton26/28 branch before the loops.
        Dim savedInnerStart, savedInnerEnd, savedInnerStep, outerValue, innerValue, rotationAngle, sweepParameter, rawRotation, previousInner As Double
        Dim input33, input34, input36, input87, input89, input90, input91, input92, input94, input95, input96, input97, input98, input99, input120, input121, input122 As Double
        ' contactX/Y/Z receive slots 51–53 of whichever calculator ran last in the step.
        ' nextRotation holds slot 54 and becomes rotationAngle only once all calls of the step are
        ' done, so no calculator call in the same step sees it.
        Dim contactX, contactY, contactZ, nextRotation, mesh55, mesh56, mesh57, mesh58, mesh59, mesh60, mesh61, mesh62, mesh63 As Double
        ' axisA (slots 64–66) and axisB (slots 78–80) go to the quantity calculators and form the
        ' cross product after each quantity call. pathX/Y/Z (slots 67–69) are drawn only in mode
        ' 2, joined to prevPathX/Y/Z.
        Dim axisAX, axisAY, axisAZ, axisBX, axisBY, axisBZ, pathX, pathY, pathZ, prevPathX, prevPathY, prevPathZ As Double
        Dim mesh70, mesh71, mesh72, mesh73, mesh74, mesh75, mesh76, mesh77, mesh81, mesh160 As Double
        Dim mesh100, mesh101, mesh102, mesh103, mesh104, mesh105, mesh106, mesh107, mesh108 As Double
        Dim mesh109, mesh110, mesh111, mesh112, mesh113, mesh114, mesh115, mesh116, mesh117 As Double
        ' outsideFlag takes slot 126 from the sweep-path and single-point calls. At label 26 it
        ' picks the status text of the RadioButton19 report.
        Dim outsideFlag, outsideFlagA As Double
        ' carry127–carry146 hold the state that かみあい計算２ returns in slots 127–146 on the
        ' RadioButton26/28 sweep path. carryB127 and carryB129–carryB146 do the same for かみあい計算３,
        ' while slot 128 of that call shares carry128.
        Dim carry127, carry128, carry129, carry130, carry131, carry132, carry133, carry134, carry135, carry136 As Double
        Dim carry137, carry138, carry139, carry140, carry141, carry142, carry143, carry144, carry145, carry146 As Double
        Dim carryB127, carryB129, carryB130, carryB131, carryB132, carryB133, carryB134, carryB135, carryB136, carryB137 As Double
        Dim carryB138, carryB139, carryB140, carryB141, carryB142, carryB143, carryB144, carryB145, carryB146 As Double
        ' Zone codes for the face tests: 0 means inside the bounds, 1 below the lower bound and 3
        ' above the upper one. These locals are declared outside both loops, so their values
        ' survive from one step to the next and from one outer pass into the next.
        Dim radialZone, prevRadialZone, axialZone, prevAxialZone, radialZoneB, prevRadialZoneB, axialZoneB, prevAxialZoneB As Double
        Dim mateX, mateY, mateZ, checkX, checkY, checkZ As Double
        Dim lineStyle, quantity54, quantity55, quantity56, quantity57, quantity58, quantity59, quantity60 As Double
        ' Previous points of the contact and mate traces. An all-zero previous point means no
        ' trace has started yet, and the next real point only seeds it. They are not cleared
        ' between outer passes, so a new pass begins with the last point of the pass before still
        ' stored here.
        Dim prevContactX, prevContactY, prevContactZ, pairX, pairY, pairZ, prevPairX, prevPairY, prevPairZ As Double
        ' Latch flags for the radio-button swap, one group per drawing site: A around the mate
        ' segment at label 4, B around the CheckBox54 trace, and C around the CheckBox52 back
        ' trace.
        Dim flag55A, flag36A, flag35A, flag55B, flag36B, flag35B, flag55C, flag36C, flag35C As Double
        Dim offsetX, offsetY, offsetZ, transformedX, transformedY, transformedZ, keptX, keptY, keptZ As Double
        Dim rotatedX, rotatedY, rotatedZ, prevRotatedX, prevRotatedY, prevRotatedZ As Double
        ' gearAngle and the rot coefficients hold the mate mapping at a given angle. The
        ' CheckBox54 trace and mode 24 line type 2 each fill all of them before use, so no value
        ' carries over from one site to the other.
        Dim gearAngle, rot11, rot12, rot21, rot22, rot31, rot32 As Double
        Dim turnedX, turnedY, turnedZ, turnedCopyX, turnedCopyY, turnedCopyZ, prevTurnedX, prevTurnedY, prevTurnedZ As Double
        Dim baseX, baseY, baseZ, shiftA, shiftB, shiftedX, shiftedY, shiftedZ As Double
        Dim backOffsetX, backOffsetY, backOffsetZ, backX, backY, backZ, prevBackX, prevBackY, prevBackZ As Double
        Dim backPairX, backPairY, backPairZ, prevBackPairX, prevBackPairY, prevBackPairZ As Double
        Dim endX, endY, endZ, pairEndX, pairEndY, pairEndZ, prevEndX, prevEndY, prevEndZ, prevPairEndX, prevPairEndY, prevPairEndZ As Double
        Dim crossX, crossY, crossZ, crossLength, normalX, normalY, normalZ, axisBLength, unitAxisBX, unitAxisBY, unitAxisBZ As Double
        Dim rotatedEndX, rotatedEndY, rotatedEndZ, phasedEndX, phasedEndY, phasedEndZ, savedContactX, savedContactY, savedContactZ, unclippedEndZ As Double
        Dim mateEndX, mateEndY, mateEndZ, turnedEndX, turnedEndY, turnedEndZ, flippedEndX, flippedEndY, flippedEndZ As Double
        ' Progress state for the RadioButton26/28 sweep. progressCount starts at 0 and grows by
        ' one for each step that reaches the progress update at label 26, rejected steps included.
        Dim roundScale, progressCount, progressPercent, progressScaled, progressRounded As Double

        Dim analysisSettings(), gearSettings(), displaySettings(), designSpecs(), surfaceSpecs(), surfaceSpecsB(), variableRanges() As Double
        Dim meshData(), meshData2(), meshData3() As Double
        Dim contactLine(), pairLine(), rotatedLine(), turnedLine(), backLine(), backPairLine() As Double
        Dim quantities(), quantities10(), quantities12(), quantities21(), quantitiesWrap() As Double
        Dim contactLine10(), pairLine10(), contactLine12(), pairLine12(), contactLine21(), endLine21(), pairLine21(), pairEndLine21() As Double
        Dim contactLineWrap(), endLineWrap(), pairLineWrap(), pairEndLineWrap(), pathLine() As Double
        Dim contactMark(), innerMark(), outerMark(), pairInnerMark(), pairOuterMark() As Double

        ' Indices up to 41 are read from the array that 解析設定 returns, so it must have at least 42
        ' elements. A shorter array throws IndexOutOfRangeException before anything is drawn.
        analysisSettings = New Double(60) {}
        ' Slot 5 becomes analysisMode, which selects nearly every branch below. Slots 40, 3, 2
        ' and 11 choose the line types for modes 10, 12, 21 and 24.
        analysisSettings = ホーム.Instance.解析設定()
        analysisMode = analysisSettings(5)
        analysisSetting30 = analysisSettings(30)
        analysisSetting33 = analysisSettings(33)
        analysisSetting39 = analysisSettings(39)
        analysisSetting36 = analysisSettings(36)
        mode10LineType = analysisSettings(40)
        analysisSetting41 = analysisSettings(41)
        mode12LineType = analysisSettings(3)
        mode21LineType = analysisSettings(2)
        analysisSetting10 = analysisSettings(10)
        plotStyle = analysisSettings(15)
        mode24LineType = analysisSettings(11)
        analysisSetting12 = analysisSettings(12)
        analysisSetting37 = analysisSettings(37)
        analysisSetting25 = analysisSettings(25)
        ' These boxes must hold numbers in the current culture's format. CDbl throws on empty
        ' or non-numeric text, ending the run before anything is drawn.
        detailValue3 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        detailValue2 = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        ' wrapAngle reaches the quantity calculators in slot 28 of every quantities array.
        wrapAngle = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        ' wrapDivisions only sets the step of the wrap loop. Example: 2 gives a step of 2π/216,
        ' about 0.0291 rad or 1.67°, so the loop visits 217 angles from 0 to 2π.
        wrapDivisions = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        ' Mode 24 always runs with plotStyle 4, which turns on the wrap-angle loop.
        If analysisMode = 24 Then
            plotStyle = 4
        End If

        gearSettings = New Double(60) {}
        ' Indices up to 24 are read from this array. gearSetting14 is tested in three ways: 5
        ' skips the axis normal after the quantity calls outside the wrap loop, and 11 skips it
        ' inside that loop. The value also goes to the calculators in slot 46 and to quantities
        ' slot 0.
        gearSettings = 設定歯車設定.Instance.歯車設定()
        gearSetting1 = gearSettings(1)
        gearSetting11 = gearSettings(11)
        gearSetting12 = gearSettings(12)
        gearSetting13 = gearSettings(13)
        gearSetting14 = gearSettings(14)
        gearSetting21 = gearSettings(21)
        gearSetting22 = gearSettings(22)
        gearSetting23 = gearSettings(23)
        gearSetting24 = gearSettings(24)

        displaySettings = New Double(60) {}
        ' Indices up to 49 are read from this array, so it must have at least 50 elements.
        displaySettings = 設定表示設定.Instance.表示設定()
        ' CInt rounds halves to even, so 2.5 selects 2 and 3.5 selects 4.
        displaySetting48 = CInt(displaySettings(48))
        ' sweepMode decides which loop carries the rotation, and is also sent in slot 86 of each
        ' mesh array.
        sweepMode = CInt(displaySettings(1))
        displaySetting2 = CInt(displaySettings(2))
        displaySetting3 = CInt(displaySettings(3))
        displaySetting4 = displaySettings(4)
        displaySetting5 = CInt(displaySettings(5))
        displaySetting6 = displaySettings(6)
        displaySetting7 = displaySettings(7)
        displaySetting8 = displaySettings(8)
        displaySetting9 = displaySettings(9)
        displaySetting10 = displaySettings(10)
        ' rangeMode can pin the outer loop to a single value in the Select below, and is sent in
        ' slot 50.
        rangeMode = CInt(displaySettings(11))
        displaySetting12 = displaySettings(12)
        displaySetting13 = displaySettings(13)
        ' displaySetting49 is multiplied by gearSetting12 and added to displaySetting13 to give
        ' phaseAngle.
        displaySetting49 = displaySettings(49)
        displaySetting14 = CInt(displaySettings(14))
        ' In rangeMode 2 with sweep mode 2, displaySetting15 decides whether TextBox14 supplies
        ' the fixed outer angle. It is also sent in slot 85.
        displaySetting15 = displaySettings(15)
        displaySetting16 = displaySettings(16)
        displaySetting17 = displaySettings(17)
        displaySetting18 = displaySettings(18)
        displaySetting19 = displaySettings(19)
        displaySetting20 = displaySettings(20)
        displaySetting21 = displaySettings(21)
        displaySetting22 = displaySettings(22)
        displaySetting23 = displaySettings(23)
        displaySetting24 = displaySettings(24)
        displaySetting25 = displaySettings(25)
        displaySetting26 = displaySettings(26)
        displaySetting27 = displaySettings(27)
        displaySetting28 = displaySettings(28)
        displaySetting29 = displaySettings(29)
        displaySetting30 = displaySettings(30)
        displaySetting31 = displaySettings(31)
        displaySetting32 = displaySettings(32)
        displaySetting33 = displaySettings(33)
        displaySetting34 = displaySettings(34)
        displaySetting35 = displaySettings(35)
        displaySetting36 = displaySettings(36)
        displaySetting37 = displaySettings(37)
        displaySetting38 = displaySettings(38)
        displaySetting39 = displaySettings(39)
        displaySetting40 = displaySettings(40)
        displaySetting41 = displaySettings(41)
        displaySetting42 = displaySettings(42)
        displaySetting43 = displaySettings(43)
        displaySetting44 = displaySettings(44)
        displaySetting45 = displaySettings(45)
        displaySetting46 = displaySettings(46)
        displaySetting47 = displaySettings(47)

        ' Indices up to 268 are read from the array that 諸元設計 returns, so it must have at least
        ' 269 elements.
        designSpecs = New Double(300) {}
        designSpecs = 設計諸元設計.Instance.諸元設計()
        ' spec11 and spec1 define the pair mapping used for every mate-view point: spec11 is the x
        ' offset and spec1 the angle of the turn about x. They also go to the calculators in slots
        ' 0 and 1.
        spec11 = designSpecs(11)
        spec1 = designSpecs(1)
        spec3 = designSpecs(3)
        spec4 = designSpecs(4)
        ' spec12 divides the returned rotation and phaseAngle to give the mate-side angles. It
        ' also goes to slot 2 and to quantities slot 12.
        spec12 = designSpecs(12)
        ' spec13 is the z offset subtracted before the forward transform and added back by the
        ' back transform. It also goes to slot 8.
        spec13 = designSpecs(13)
        spec14 = designSpecs(14)
        spec15 = designSpecs(15)
        spec16 = designSpecs(16)
        ' spec17, spec18 and spec19 feed the distance written into spec71 and the radius written
        ' into spec56. They also go to slots 23–25.
        spec17 = designSpecs(17)
        spec18 = designSpecs(18)
        spec19 = designSpecs(19)
        spec20 = designSpecs(20)
        spec2 = designSpecs(2)
        ' spec31 is the contact face width. Contact z and every contact-view end point must lie
        ' within ±spec31/2, and mode 24 type 1 pulls end points back inside it. spec32 bounds the
        ' mate-side z in the same way.
        spec31 = designSpecs(31)
        spec32 = designSpecs(32)
        spec33 = designSpecs(33)
        spec34 = designSpecs(34)
        spec35 = designSpecs(35)
        spec36 = designSpecs(36)
        spec37 = designSpecs(37)
        spec38 = designSpecs(38)
        spec41 = designSpecs(41)
        spec42 = designSpecs(42)
        spec43 = designSpecs(43)
        spec44 = designSpecs(44)
        spec45 = designSpecs(45)
        spec46 = designSpecs(46)
        spec39 = designSpecs(39)
        spec40 = designSpecs(40)
        spec52 = designSpecs(52)
        spec53 = designSpecs(53)
        spec54 = designSpecs(54)
        spec55 = designSpecs(55)
        ' spec58–spec66 form the 3×3 matrix of the forward transform, read row by row with
        ' spec58–spec60 as the first row. The back transform uses its transpose. They also go to
        ' mesh slots 12–18, 21 and 22.
        spec58 = designSpecs(58)
        spec59 = designSpecs(59)
        spec60 = designSpecs(60)
        spec61 = designSpecs(61)
        spec62 = designSpecs(62)
        spec63 = designSpecs(63)
        spec64 = designSpecs(64)
        spec65 = designSpecs(65)
        spec66 = designSpecs(66)
        spec67 = designSpecs(67)
        spec68 = designSpecs(68)
        spec69 = designSpecs(69)
        ' spec73 is used only as the angle whose cosine scales both y shifts of the CheckBox52
        ' trace.
        spec73 = designSpecs(73)
        spec71 = designSpecs(71)
        spec72 = designSpecs(72)
        spec56 = designSpecs(56)
        spec57 = designSpecs(57)
        spec77 = designSpecs(77)
        spec78 = designSpecs(78)
        spec79 = designSpecs(79)
        spec80 = designSpecs(80)
        spec81 = designSpecs(81)
        spec82 = designSpecs(82)
        spec83 = designSpecs(83)
        spec84 = designSpecs(84)
        spec85 = designSpecs(85)
        spec86 = designSpecs(86)
        spec87 = designSpecs(87)
        spec88 = designSpecs(88)
        spec89 = designSpecs(89)
        spec90 = designSpecs(90)
        spec91 = designSpecs(91)
        spec92 = designSpecs(92)
        ' Several names are loaded again from other indices, and the last load wins. spec85
        ' ends with designSpecs(101), spec132 with 152, spec135 with 159 and spec238 with 258,
        ' and the face tests use these final values.
        spec85 = designSpecs(101)
        spec78 = designSpecs(102)
        spec79 = designSpecs(103)
        spec80 = designSpecs(104)
        spec105 = designSpecs(105)
        spec106 = designSpecs(106)
        spec107 = designSpecs(107)
        spec108 = designSpecs(108)
        spec109 = designSpecs(109)
        spec110 = designSpecs(110)
        spec33 = designSpecs(111)
        spec34 = designSpecs(112)
        spec113 = designSpecs(113)
        spec115 = designSpecs(115)
        spec116 = designSpecs(116)
        spec117 = designSpecs(117)
        spec118 = designSpecs(118)
        spec119 = designSpecs(119)
        spec120 = designSpecs(120)
        spec121 = designSpecs(121)
        spec122 = designSpecs(122)
        spec123 = designSpecs(123)
        spec124 = designSpecs(124)
        spec125 = designSpecs(125)
        spec126 = designSpecs(126)
        spec127 = designSpecs(127)
        spec128 = designSpecs(128)
        spec129 = designSpecs(129)
        spec130 = designSpecs(130)
        spec131 = designSpecs(131)
        spec132 = designSpecs(132)
        spec145 = designSpecs(123)
        spec134 = designSpecs(134)
        spec135 = designSpecs(135)
        spec136 = designSpecs(136)
        ' spec137 is read once, from designSpecs(137), and is the lower radial bound of the
        ' contact-side face test.
        spec137 = designSpecs(137)
        spec138 = designSpecs(138)
        spec139 = designSpecs(139)
        spec140 = designSpecs(140)
        spec141 = designSpecs(141)
        spec142 = designSpecs(142)
        spec143 = designSpecs(143)
        spec144 = designSpecs(144)
        spec145 = designSpecs(145)
        spec134 = designSpecs(146)
        spec135 = designSpecs(147)
        spec148 = designSpecs(148)
        spec149 = designSpecs(149)
        spec144 = designSpecs(150)
        spec131 = designSpecs(151)
        spec132 = designSpecs(152)
        spec140 = designSpecs(153)
        spec154 = designSpecs(154)
        spec155 = designSpecs(155)
        spec155 = designSpecs(156)
        spec140 = designSpecs(157)
        spec135 = designSpecs(158)
        spec135 = designSpecs(159)
        spec148 = designSpecs(160)
        spec140 = designSpecs(161)
        spec154 = designSpecs(162)
        spec204 = designSpecs(204)
        spec205 = designSpecs(205)
        spec206 = designSpecs(206)
        spec89 = designSpecs(207)
        spec82 = designSpecs(208)
        spec83 = designSpecs(209)
        spec84 = designSpecs(210)
        spec211 = designSpecs(211)
        spec212 = designSpecs(212)
        spec213 = designSpecs(213)
        spec214 = designSpecs(214)
        spec215 = designSpecs(215)
        spec216 = designSpecs(216)
        spec35 = designSpecs(217)
        spec36 = designSpecs(218)
        spec219 = designSpecs(219)
        spec220 = designSpecs(220)
        spec221 = designSpecs(221)
        spec222 = designSpecs(222)
        spec223 = designSpecs(223)
        spec224 = designSpecs(224)
        spec225 = designSpecs(225)
        spec226 = designSpecs(226)
        spec227 = designSpecs(227)
        spec228 = designSpecs(228)
        spec229 = designSpecs(229)
        spec230 = designSpecs(230)
        spec231 = designSpecs(231)
        spec232 = designSpecs(232)
        spec233 = designSpecs(233)
        spec234 = designSpecs(234)
        spec235 = designSpecs(235)
        spec236 = designSpecs(236)
        spec237 = designSpecs(237)
        spec238 = designSpecs(238)
        spec239 = designSpecs(239)
        spec240 = designSpecs(240)
        spec241 = designSpecs(241)
        spec242 = designSpecs(242)
        ' spec243 comes only from designSpecs(243) and is the lower radial bound of the mate-side
        ' face test.
        spec243 = designSpecs(243)
        spec244 = designSpecs(244)
        spec245 = designSpecs(245)
        spec246 = designSpecs(246)
        spec247 = designSpecs(247)
        spec248 = designSpecs(248)
        spec249 = designSpecs(249)
        spec250 = designSpecs(250)
        spec239 = designSpecs(251)
        spec240 = designSpecs(252)
        spec241 = designSpecs(253)
        spec254 = designSpecs(254)
        spec255 = designSpecs(255)
        spec250 = designSpecs(256)
        spec237 = designSpecs(257)
        spec238 = designSpecs(258)
        spec246 = designSpecs(259)
        spec260 = designSpecs(260)
        spec261 = designSpecs(261)
        spec261 = designSpecs(262)
        spec246 = designSpecs(263)
        spec241 = designSpecs(264)
        spec241 = designSpecs(265)
        spec254 = designSpecs(266)
        spec246 = designSpecs(267)
        spec260 = designSpecs(268)

        ' Example: displaySetting13 = 0.1, gearSetting12 = 2 and displaySetting49 = 0.05 give
        ' 0.2 rad.
        phaseAngle = displaySetting13 + gearSetting12 * displaySetting49

        If gearSetting14 = 5.0 Then
            phaseAngle = displaySetting13 + gearSetting12 * displaySetting49
        End If

        surfaceSpecs = New Double(45) {}
        ' surfaceSpec2 has two uses. It is the calculators' slot 31, and it is the fixed outer
        ' value in rangeMode 1 and in rangeMode 2 with sweep mode 1. surfaceSpec4, 5 and 6 go to
        ' slots 33, 26 and 28.
        surfaceSpecs = 設計各種.Instance.歯面諸元()
        surfaceSpec1 = surfaceSpecs(1)
        surfaceSpec2 = surfaceSpecs(2)
        surfaceSpec3 = surfaceSpecs(3)
        surfaceSpec4 = surfaceSpecs(4)
        surfaceSpec5 = surfaceSpecs(5)
        surfaceSpec6 = surfaceSpecs(6)
        surfaceSpec7 = surfaceSpecs(7)
        surfaceSpec8 = surfaceSpecs(8)

        surfaceSpecsB = New Double(45) {}
        surfaceSpecsB = 設計各種.Instance.ToothSurfaceSpecificationB()
        surfaceSpecB1 = surfaceSpecsB(1)
        surfaceSpecB2 = surfaceSpecsB(2)
        surfaceSpecB3 = surfaceSpecsB(3)
        surfaceSpecB4 = surfaceSpecsB(4)
        surfaceSpecB5 = surfaceSpecsB(5)
        surfaceSpecB6 = surfaceSpecsB(6)
        surfaceSpecB7 = surfaceSpecsB(7)
        surfaceSpecB8 = surfaceSpecsB(8)

        variableRanges = New Double(45) {}
        variableRanges = 設計各種.Instance.変数範囲()
        ' range2 reaches the calculators in slot 44. range10/11 bound the rotation and range21/22
        ' the surface parameter when the loops are set up below.
        range2 = variableRanges(2)
        range3 = variableRanges(3)
        range4 = variableRanges(4)
        range5 = variableRanges(5)
        range21 = variableRanges(21)
        range22 = variableRanges(22)
        range10 = variableRanges(10)
        range11 = variableRanges(11)
        range29 = variableRanges(29)
        range30 = variableRanges(30)
        range31 = variableRanges(31)
        ' Slot 30 of every mesh array carries variableRanges(32), not the surface value read
        ' above.
        surfaceSpec3 = variableRanges(32)
        ' Example: displaySetting23 = 2 gives 10 outer divisions, and displaySetting24 = 1
        ' gives 100 inner ones. A zero setting divides by zero below; with Double this gives
        ' an infinite or NaN step, not an exception.
        outerDivisions = 5.0 * displaySetting23
        innerDivisions = 100.0 * displaySetting24
        ' Modes 10, 12, 21 and 24 take the inner division count from TextBox1 on the detail form
        ' instead of 100 × displaySetting24. TextBox1 must hold a number, or CDbl throws here.
        If analysisMode = 10.0 Or analysisMode = 12.0 Or analysisMode = 21.0 Or analysisMode = 24.0 Then
            ' Adding 0.001 to the division count shortens the step slightly, keeping the last
            ' computed value just inside the loop limit. Example: TextBox1 = 50 gives 50.001
            ' divisions and a step of range/50.001.
            innerDivisions = 1.0 * CDbl(HomeDetailSettings2Form.Instance.TextBox1.Text) + 0.001
        End If

        ' Sweep mode 1 puts the surface parameter (range21 to range22) outside and the
        ' rotation (range10 to range11) inside. Mode 2 swaps them, and the loop body maps them
        ' back the same way.
        Select Case sweepMode
            Case 1
                outerStart = range21
                outerEnd = range22
                ' Example: range21 = 0, range22 = 10 and 10 outer divisions give a step of 1. With
                ' the widened limit of 10.01 the loop visits 0, 1, …, 10, eleven passes in all.
                outerStep = (outerEnd - outerStart) / outerDivisions
                innerStart = range10 + rangeOffset
                innerEnd = range11 + rangeOffset
                ' Example: range10 = −0.5, range11 = 0.5 and 100 inner divisions give a step of
                ' 0.01. With the limit at 0.5005, the counter visits 101 values from −0.5 to 0.5.
                innerStep = (innerEnd - innerStart) / innerDivisions
            Case 2
                ' In sweep mode 2 each outer pass is one rotation, and the inner loop reruns the
                ' whole surface range for it.
                outerStart = range10 + rangeOffset
                outerEnd = range11 + rangeOffset
                outerStep = (outerEnd - outerStart) / outerDivisions
                innerStart = range21
                innerEnd = range22
                innerStep = (innerEnd - innerStart) / innerDivisions
        End Select

        ' rangeMode overrides the bounds just set. Mode 1 pins the outer loop to surfaceSpec2 and
        ' the inner loop to one pass at 0. Mode 2 pins only the outer loop, to a value chosen by
        ' sweepMode. Any other value keeps the ranges above.
        Select Case rangeMode
            Case 1
                outerStart = surfaceSpec2
                outerEnd = outerStart
                outerStep = outerStart
                ' Start and end are equal here, and the loop limit is start·1.001. A step of
                ' start itself carries the counter past that limit after one pass, for either
                ' sign: start 1.164 gives 2.328 against 1.165. A start of 0 gets a step of 1
                ' before the loop.
                ' A start and end of 0 give a limit of 0, so the inner loop runs once, at 0.
                innerStart = 0
                innerEnd = innerStart
                innerStep = 0.001
            Case 2
                ' These defaults give one outer pass at 0. They stand when sweepMode is neither 1
                ' nor 2, or in sweep mode 2 when displaySetting15 is neither 2 nor 3.
                outerStart = 0
                outerEnd = outerStart
                outerStep = 1.0

                Select Case sweepMode
                    Case 1
                        outerStart = surfaceSpec2
                        outerEnd = outerStart
                        ' The outer value is fixed; the step only needs to carry the counter
                        ' past the limit after one pass.
                        outerStep = gearSetting12 * 1.0
                    Case 2
                        Select Case displaySetting15
                            Case 2, 3
                                ' TextBox14 is in degrees; 20 becomes 0.349 rad.
                                outerStart = CDbl(設定表示設定.Instance.TextBox14.Text) * PI / 180.0
                                outerEnd = outerStart
                                outerStep = 1.0
                        End Select
                End Select
        End Select

        ' One outer pass and an inner rotation sweep with TextBox39 × displaySetting24
        ' divisions, for example 4 × 2 = 8. Start and end are saved for the remapping and for
        ' slots 123–124.
        If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
            outerDivisions = 1.0
            innerDivisions = CDbl(設定表示設定.Instance.TextBox39.Text) * displaySetting24
            ' Mode 12 is missing from this list. In this sweep, mode 12 therefore keeps the count
            ' from TextBox39 × displaySetting24, while modes 10, 21 and 24 use TextBox1.
            If analysisMode = 10.0 Or analysisMode = 21.0 Or analysisMode = 24.0 Then
                innerDivisions = 1.0 * CDbl(HomeDetailSettings2Form.Instance.TextBox1.Text) + 0.001
            End If
            ' The single outer pass runs at 1. Here the rotation comes from innerValue, and the
            ' outer value reaches the calculators only through slot 40.
            outerStart = 1.0
            outerEnd = 1.0
            outerStep = 1.0
            innerStart = range10 + rangeOffset
            innerEnd = range11 + rangeOffset
            innerStep = (innerEnd - innerStart) / innerDivisions
            savedInnerStart = innerStart
            savedInnerEnd = innerEnd
            ' savedInnerStep sets the 1% snapping threshold of the remapping inside the loop. A
            ' step of 0.02 snaps any counter whose magnitude is below 0.0002.
            savedInnerStep = innerStep
        End If

        ' Both loops run once at 1.0 for a single point.
        If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
            outerStart = 1.0
            outerEnd = 1.0
            outerStep = 1.0
            innerStart = 1.0
            innerEnd = 1.0
            innerStep = 1.0
        End If

        ' These guards come after every override above, so they also cover the sweep and
        ' single-point branches. A reversed range, with the end below the start, gives a negative
        ' step instead, and the For loop then counts down from the start to the widened limit.
        If outerStep = 0 Then outerStep = 1.0
        If innerStep = 0 Then innerStep = 1.0

        ' Outputs 62, 63 and 77 of one calculator call come back as inputs 38, 39 and 5 of the
        ' next, through mesh62, mesh63 and mesh77. mesh62 restarts at 0 for each outer pass,
        ' except in sweep mode 1, where it carries across passes.
        mesh62 = 0.0
        ' The limit is widened by 0.1% of outerEnd so rounding drift in the repeated additions
        ' does not drop the last step; outerEnd = 1 gives a limit of 1.001. VB evaluates the
        ' limit and step once before the first pass. A zero step, as equal limits give, was
        ' replaced by 1 above, since it would never move the counter.
        For outerValue = outerStart To outerEnd * 1.001 Step outerStep
            If sweepMode <> 1 Then
                mesh62 = 0
            End If
            ' The inner limit is widened the same way as the outer one, and a zero innerStep
            ' was replaced likewise.
            For innerValue = innerStart To innerEnd * 1.001 Step innerStep
                ' In the RadioButton26/28 sweep the inner counter is always the rotation, and
                ' sweepParameter is not assigned on this path. Otherwise sweepMode decides which
                ' counter is which.
                If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                    rotationAngle = innerValue
                Else
                    Select Case sweepMode
                        Case 1
                            sweepParameter = outerValue
                            rotationAngle = innerValue
                        Case 2
                            rotationAngle = outerValue
                            sweepParameter = innerValue
                    End Select
                End If

                ' In the RadioButton26/28 sweep, the rotation handed to the calculator is
                ' remapped when RadioButton36 or RadioButton35 on the gear settings form is
                ' checked. innerValue itself is left unchanged for the continuity tests.
                If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                    ' rawRotation keeps the counter's value for the sign tests and for slot 147.
                    ' If neither RadioButton36 nor RadioButton35 is checked, rotationAngle stays
                    ' equal to the counter.
                    rawRotation = rotationAngle
                    If 設定歯車設定.Instance.RadioButton36.Checked Then
                        ' After many additions the counter only approximates zero, for example
                        ' 1e-17. Anything within 1% of a step is treated as zero so the sign
                        ' tests below take the zero branch. Example: a step of 0.01 snaps any
                        ' |r| < 0.0001.
                        If Math.Abs(rawRotation) < savedInnerStep / 100.0 Then
                            rawRotation = 0
                        End If
                        ' With RadioButton36 the negative half is reversed: r < 0 becomes
                        ' savedInnerStart − r. Example: with start −0.5, r = −0.5 maps to 0
                        ' and r = −0.2 maps to −0.3. That half therefore runs from 0 down
                        ' toward the start.
                        If rawRotation < 0 Then
                            rotationAngle = savedInnerStart - rawRotation
                        End If
                        If rawRotation >= 0 Then
                            rotationAngle = rawRotation
                        End If
                        ' On the step where innerValue goes from negative to zero or above,
                        ' the rotation is pinned to exactly 0, regardless of the counter's
                        ' rounding.
                        If 0 > previousInner And innerValue >= 0 Then
                            rotationAngle = 0
                        End If
                    End If
                    ' RadioButton35 applies the rule to the other sign: r > 0 becomes
                    ' savedInnerStart − r, so start −0.5 and r = 0.2 give −0.7. An r ≤ 0
                    ' passes through unchanged. A step going from above zero to zero or below
                    ' is pinned to 0.
                    If 設定歯車設定.Instance.RadioButton35.Checked Then
                        ' This is the same 1% snap as under RadioButton36, so a counter such as
                        ' 1e-17 takes the zero branch below.
                        If Math.Abs(rawRotation) < savedInnerStep / 100.0 Then
                            rawRotation = 0
                        End If
                        If rawRotation > 0 Then
                            rotationAngle = savedInnerStart - rawRotation
                        End If
                        If rawRotation <= 0 Then
                            rotationAngle = rawRotation
                        End If
                        If 0 < previousInner And innerValue <= 0 Then
                            rotationAngle = 0
                        End If
                    End If
                End If

                ' Single-point mode skips both other calculators and continues at label 2 with
                ' かみあい計算３.
                If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                    GoTo 2
                End If
                ' On this path each call receives the carry state that the previous call returned.
                ' Each step therefore depends on the steps before it, and the carry state of one
                ' outer pass flows into the next.
                If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                    ' meshData2 layout: inputs in 0–50, 85–99, 120–125 and 127–147; outputs in
                    ' 51–81, 100–117 and 126. Slots 127–146 are both input and output.
                    meshData2 = New Double(200) {}
                    meshData2(0) = spec11
                    meshData2(1) = spec1
                    meshData2(2) = spec12
                    meshData2(3) = spec20
                    meshData2(4) = spec2
                    ' mesh77 is 0 on the first call of the run, as is every numeric local that has
                    ' not been assigned.
                    meshData2(5) = mesh77
                    ' Slot 6 is the surface parameter and slot 7 the rotation after any remapping.
                    ' Slots 40 and 41 carry the raw loop counters.
                    meshData2(6) = sweepParameter
                    meshData2(7) = rotationAngle
                    meshData2(8) = spec13
                    meshData2(11) = spec71
                    meshData2(12) = spec58
                    meshData2(13) = spec59
                    meshData2(14) = spec60
                    meshData2(15) = spec61
                    meshData2(16) = spec62
                    meshData2(17) = spec63
                    meshData2(18) = spec64
                    meshData2(21) = spec65
                    meshData2(22) = spec66
                    meshData2(23) = spec17
                    meshData2(24) = spec18
                    meshData2(25) = spec19
                    meshData2(26) = surfaceSpec5
                    meshData2(28) = surfaceSpec6
                    meshData2(30) = surfaceSpec3
                    meshData2(31) = surfaceSpec2
                    meshData2(33) = surfaceSpec4
                    meshData2(34) = spec77
                    meshData2(36) = input36
                    meshData2(38) = mesh62
                    meshData2(39) = mesh63
                    meshData2(40) = outerValue
                    meshData2(41) = innerValue
                    meshData2(44) = range2
                    meshData2(45) = gearSetting1
                    meshData2(46) = gearSetting14
                    meshData2(47) = gearSetting13
                    meshData2(49) = gearSetting12
                    meshData2(50) = rangeMode
                    meshData2(85) = displaySetting15
                    meshData2(86) = sweepMode
                    meshData2(87) = input87
                    meshData2(89) = input89
                    meshData2(90) = input90
                    meshData2(89) = input89
                    meshData2(90) = input90
                    meshData2(91) = input91
                    meshData2(92) = input92
                    meshData2(93) = analysisMode
                    meshData2(94) = input94
                    meshData2(95) = input95
                    meshData2(96) = input96
                    meshData2(97) = input97
                    meshData2(98) = input98
                    meshData2(99) = input99
                    meshData2(120) = input120
                    meshData2(121) = input121
                    meshData2(122) = input122
                    meshData2(123) = savedInnerStart
                    meshData2(124) = savedInnerEnd
                    meshData2(125) = innerStep

                    ' On the zero-crossing step, rawRotation and carry slots 128–146 are
                    ' cleared, so the calculator continues from zeroed state; only slot 127
                    ' passes across. The same two crossing conditions appear in the rotation
                    ' pinning above and the drawing skips below, and they must stay identical.
                    If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                        If 0 > previousInner And innerValue >= 0 Then
                            rawRotation = 0
                            carry128 = 0
                            carry129 = 0
                            carry130 = 0
                            carry131 = 0
                            carry132 = 0
                            carry133 = 0
                            carry134 = 0
                            carry135 = 0
                            carry136 = 0
                            carry137 = 0
                            carry138 = 0
                            carry139 = 0
                            carry140 = 0
                            carry141 = 0
                            carry142 = 0
                            carry143 = 0
                            carry144 = 0
                            carry145 = 0
                            carry146 = 0
                        End If
                        If 0 < previousInner And innerValue <= 0 Then
                            rawRotation = 0
                            carry128 = 0
                            carry129 = 0
                            carry130 = 0
                            carry131 = 0
                            carry132 = 0
                            carry133 = 0
                            carry134 = 0
                            carry135 = 0
                            carry136 = 0
                            carry137 = 0
                            carry138 = 0
                            carry139 = 0
                            carry140 = 0
                            carry141 = 0
                            carry142 = 0
                            carry143 = 0
                            carry144 = 0
                            carry145 = 0
                            carry146 = 0
                        End If
                    End If
                    ' Slots 127–146 go in and come back after the call, so the calculator's
                    ' state travels from step to step through these variables. Slot 147
                    ' carries rawRotation, which is 0 on the crossing step.
                    meshData2(127) = carry127
                    meshData2(147) = rawRotation
                    meshData2(128) = carry128
                    meshData2(129) = carry129
                    meshData2(130) = carry130
                    meshData2(131) = carry131
                    meshData2(132) = carry132
                    meshData2(133) = carry133
                    meshData2(134) = carry134
                    meshData2(135) = carry135
                    meshData2(136) = carry136
                    meshData2(137) = carry137
                    meshData2(138) = carry138
                    meshData2(139) = carry139
                    meshData2(140) = carry140
                    meshData2(141) = carry141
                    meshData2(142) = carry142
                    meshData2(143) = carry143
                    meshData2(144) = carry144
                    meshData2(145) = carry145
                    meshData2(146) = carry146
                    ' Results come back in this same array: slots 51–81, 100–117 and 126–146
                    ' are read after the call.
                    My.Forms.ContactAnalysisForm.かみあい計算２(meshData2)

                    ' The outputs are copied out at once because meshData2 is replaced by a new
                    ' array on the next step, and the later code reads only these variables.
                    contactX = meshData2(51)
                    contactY = meshData2(52)
                    contactZ = meshData2(53)
                    ' nextRotation replaces rotationAngle only after the single-point block at
                    ' label 2. Until then, rotationAngle still holds the value this call received.
                    nextRotation = meshData2(54)
                    mesh55 = meshData2(55)
                    mesh56 = meshData2(56)
                    mesh57 = meshData2(57)
                    mesh58 = meshData2(58)
                    mesh59 = meshData2(59)
                    mesh60 = meshData2(60)
                    mesh61 = meshData2(61)
                    mesh62 = meshData2(62)
                    mesh63 = meshData2(63)
                    axisAX = meshData2(64)
                    axisAY = meshData2(65)
                    axisAZ = meshData2(66)
                    pathX = meshData2(67)
                    pathY = meshData2(68)
                    pathZ = meshData2(69)
                    mesh70 = meshData2(70)
                    mesh71 = meshData2(71)
                    mesh72 = meshData2(72)
                    mesh73 = meshData2(73)
                    mesh74 = meshData2(74)
                    mesh75 = meshData2(75)
                    mesh76 = meshData2(76)
                    mesh77 = meshData2(77)
                    axisBX = meshData2(78)
                    axisBY = meshData2(79)
                    axisBZ = meshData2(80)
                    mesh81 = meshData2(81)
                    mesh100 = meshData2(100)
                    mesh101 = meshData2(101)
                    mesh102 = meshData2(102)
                    mesh103 = meshData2(103)
                    mesh104 = meshData2(104)
                    mesh105 = meshData2(105)
                    mesh106 = meshData2(106)
                    mesh107 = meshData2(107)
                    mesh108 = meshData2(108)
                    mesh109 = meshData2(109)
                    mesh110 = meshData2(110)
                    mesh111 = meshData2(111)
                    mesh112 = meshData2(112)
                    mesh113 = meshData2(113)
                    mesh114 = meshData2(114)
                    mesh115 = meshData2(115)
                    mesh116 = meshData2(116)
                    mesh117 = meshData2(117)
                    outsideFlag = meshData2(126)
                    ' Reading back every carry slot, including those cleared on a crossing step,
                    ' makes the state the calculator returns the input of the next step.
                    carry127 = meshData2(127)
                    carry128 = meshData2(128)
                    carry129 = meshData2(129)
                    carry130 = meshData2(130)
                    carry131 = meshData2(131)
                    carry132 = meshData2(132)
                    carry133 = meshData2(133)
                    carry134 = meshData2(134)
                    carry135 = meshData2(135)
                    carry136 = meshData2(136)
                    carry137 = meshData2(137)
                    carry138 = meshData2(138)
                    carry139 = meshData2(139)
                    carry140 = meshData2(140)
                    carry141 = meshData2(141)
                    carry142 = meshData2(142)
                    carry143 = meshData2(143)
                    carry144 = meshData2(144)
                    carry145 = meshData2(145)
                    carry146 = meshData2(146)
                    ' A 1 in slot 126 ends the step, and at label 26 it also selects the
                    ' status text. Otherwise the jump to label 2 bypasses the call below, so its
                    ' result cannot replace this one.
                    If outsideFlag = 1.0 Then GoTo 26
                    GoTo 2
                End If

                ' かみあい計算２ without carry slots is used when neither the RadioButton26/28 sweep nor single-point mode
                ' is active. Its carry slots start at 0, so only slots 5, 38 and 39 link one step
                ' to the next.
                meshData = New Double(200) {}
                ' The slot layout up to 122 matches meshData2 and meshData3. A change to one input
                ' slot has to be made in all three arrays to keep the paths consistent.
                meshData(0) = spec11
                meshData(1) = spec1
                meshData(2) = spec12
                meshData(3) = spec20
                meshData(4) = spec2
                meshData(5) = mesh77
                meshData(6) = sweepParameter
                meshData(7) = rotationAngle
                meshData(8) = spec13
                meshData(11) = spec71
                meshData(12) = spec58
                meshData(13) = spec59
                meshData(14) = spec60
                meshData(15) = spec61
                meshData(16) = spec62
                meshData(17) = spec63
                meshData(18) = spec64
                meshData(21) = spec65
                meshData(22) = spec66
                meshData(23) = spec17
                meshData(24) = spec18
                meshData(25) = spec19
                meshData(26) = surfaceSpec5
                meshData(28) = surfaceSpec6
                meshData(30) = surfaceSpec3
                meshData(31) = surfaceSpec2
                meshData(33) = surfaceSpec4
                meshData(34) = spec77
                meshData(36) = input36
                meshData(38) = mesh62
                meshData(39) = mesh63
                meshData(40) = outerValue
                meshData(41) = innerValue
                meshData(44) = range2
                meshData(45) = gearSetting1
                meshData(46) = gearSetting14
                meshData(47) = gearSetting13
                meshData(49) = gearSetting12
                meshData(50) = rangeMode
                meshData(85) = displaySetting15
                meshData(86) = sweepMode
                meshData(87) = input87
                meshData(89) = input89
                meshData(90) = input90
                meshData(89) = input89
                meshData(90) = input90
                meshData(91) = input91
                meshData(92) = input92
                meshData(93) = analysisMode
                meshData(94) = input94
                meshData(95) = input95
                meshData(96) = input96
                meshData(97) = input97
                meshData(98) = input98
                meshData(99) = input99
                meshData(120) = input120
                meshData(121) = input121
                meshData(122) = input122

                My.Forms.ContactAnalysisForm.かみあい計算２(meshData)
                contactX = meshData(51)
                contactY = meshData(52)
                contactZ = meshData(53)
                nextRotation = meshData(54)
                mesh55 = meshData(55)
                mesh56 = meshData(56)
                mesh57 = meshData(57)
                mesh58 = meshData(58)
                mesh59 = meshData(59)
                mesh60 = meshData(60)
                mesh61 = meshData(61)
                mesh62 = meshData(62)
                mesh63 = meshData(63)
                axisAX = meshData(64)
                axisAY = meshData(65)
                axisAZ = meshData(66)
                pathX = meshData(67)
                pathY = meshData(68)
                pathZ = meshData(69)
                mesh70 = meshData(70)
                mesh71 = meshData(71)
                mesh72 = meshData(72)
                mesh73 = meshData(73)
                mesh74 = meshData(74)
                mesh75 = meshData(75)
                mesh76 = meshData(76)
                mesh77 = meshData(77)
                axisBX = meshData(78)
                axisBY = meshData(79)
                axisBZ = meshData(80)
                mesh81 = meshData(81)
                mesh100 = meshData(100)
                mesh101 = meshData(101)
                mesh102 = meshData(102)
                mesh103 = meshData(103)
                mesh104 = meshData(104)
                mesh105 = meshData(105)
                mesh106 = meshData(106)
                mesh107 = meshData(107)
                mesh108 = meshData(108)
                mesh109 = meshData(109)
                mesh110 = meshData(110)
                mesh111 = meshData(111)
                mesh112 = meshData(112)
                mesh113 = meshData(113)
                mesh114 = meshData(114)
                mesh115 = meshData(115)
                mesh116 = meshData(116)
                mesh117 = meshData(117)

                If outsideFlagA = 1.0 Then GoTo 26
2:
                ' Single-point evaluation sends the same input layout as meshData2, with its
                ' own carryB variables for most carry slots.
                If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                    ' A new array is built on every step, so nothing survives from one call to the
                    ' next except through the variables copied in below.
                    meshData3 = New Double(200) {}
                    meshData3(0) = spec11
                    meshData3(1) = spec1
                    meshData3(2) = spec12
                    meshData3(3) = spec20
                    meshData3(4) = spec2
                    meshData3(5) = mesh77
                    meshData3(6) = sweepParameter
                    meshData3(7) = rotationAngle
                    meshData3(8) = spec13
                    meshData3(11) = spec71
                    meshData3(12) = spec58
                    meshData3(13) = spec59
                    meshData3(14) = spec60
                    meshData3(15) = spec61
                    meshData3(16) = spec62
                    meshData3(17) = spec63
                    meshData3(18) = spec64
                    meshData3(21) = spec65
                    meshData3(22) = spec66
                    meshData3(23) = spec17
                    meshData3(24) = spec18
                    meshData3(25) = spec19
                    meshData3(26) = surfaceSpec5
                    meshData3(28) = surfaceSpec6
                    meshData3(30) = surfaceSpec3
                    meshData3(31) = surfaceSpec2
                    meshData3(33) = surfaceSpec4
                    meshData3(34) = spec77
                    meshData3(36) = input36
                    meshData3(38) = mesh62
                    meshData3(39) = mesh63
                    meshData3(40) = outerValue
                    meshData3(41) = innerValue
                    meshData3(44) = range2
                    meshData3(45) = gearSetting1
                    meshData3(46) = gearSetting14
                    meshData3(47) = gearSetting13
                    meshData3(49) = gearSetting12
                    meshData3(50) = rangeMode
                    meshData3(85) = displaySetting15
                    meshData3(86) = sweepMode
                    meshData3(87) = input87
                    meshData3(89) = input89
                    meshData3(90) = input90
                    meshData3(89) = input89
                    meshData3(90) = input90
                    meshData3(91) = input91
                    meshData3(92) = input92
                    meshData3(93) = analysisMode
                    meshData3(94) = input94
                    meshData3(95) = input95
                    meshData3(96) = input96
                    meshData3(97) = input97
                    meshData3(98) = input98
                    meshData3(99) = input99
                    meshData3(120) = input120
                    meshData3(121) = input121
                    meshData3(122) = input122
                    meshData3(123) = savedInnerStart
                    meshData3(124) = savedInnerEnd
                    meshData3(125) = innerStep
                    ' This test sits inside the single-point branch, so its crossing resets apply
                    ' only when RadioButton32/30 and RadioButton26/28 are checked together.
                    If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                        If 0 > previousInner And innerValue >= 0 Then
                            rawRotation = 0
                            carry128 = 0
                            carryB129 = 0
                            carryB130 = 0
                            carryB131 = 0
                            carryB132 = 0
                            carryB133 = 0
                            carryB134 = 0
                            carryB135 = 0
                            carryB136 = 0
                            carryB137 = 0
                            carryB138 = 0
                            carryB139 = 0
                            carryB140 = 0
                            carryB141 = 0
                            carryB142 = 0
                            carryB143 = 0
                            carryB144 = 0
                            carryB145 = 0
                            carryB146 = 0
                        End If
                        If 0 < previousInner And innerValue <= 0 Then
                            rawRotation = 0
                            carry128 = 0
                            carryB129 = 0
                            carryB130 = 0
                            carryB131 = 0
                            carryB132 = 0
                            carryB133 = 0
                            carryB134 = 0
                            carryB135 = 0
                            carryB136 = 0
                            carryB137 = 0
                            carryB138 = 0
                            carryB139 = 0
                            carryB140 = 0
                            carryB141 = 0
                            carryB142 = 0
                            carryB143 = 0
                            carryB144 = 0
                            carryB145 = 0
                            carryB146 = 0
                        End If
                    End If
                    meshData3(127) = carryB127
                    meshData3(147) = rawRotation
                    ' carry128 is the one carry variable shared with かみあい計算２, so whichever
                    ' calculator ran last supplies the value that the CheckBox54 trace reads.
                    meshData3(128) = carry128
                    meshData3(129) = carryB129
                    meshData3(130) = carryB130
                    meshData3(131) = carryB131
                    meshData3(132) = carryB132
                    meshData3(133) = carryB133
                    meshData3(134) = carryB134
                    meshData3(135) = carryB135
                    meshData3(136) = carryB136
                    meshData3(137) = carryB137
                    meshData3(138) = carryB138
                    meshData3(139) = carryB139
                    meshData3(140) = carryB140
                    meshData3(141) = carryB141
                    meshData3(142) = carryB142
                    meshData3(143) = carryB143
                    meshData3(144) = carryB144
                    meshData3(145) = carryB145
                    meshData3(146) = carryB146
                    ' In single-point mode this is the only calculator call of the step, because
                    ' the jump to label 2 bypasses both かみあい計算２ calls.
                    My.Forms.解析接触面等３.かみあい計算３(meshData3)

                    contactX = meshData3(51)
                    contactY = meshData3(52)
                    contactZ = meshData3(53)
                    nextRotation = meshData3(54)
                    mesh55 = meshData3(55)
                    mesh56 = meshData3(56)
                    mesh57 = meshData3(57)
                    mesh58 = meshData3(58)
                    mesh60 = meshData3(60)
                    mesh61 = meshData3(61)
                    mesh62 = meshData3(62)
                    mesh63 = meshData3(63)
                    pathX = meshData3(67)
                    pathY = meshData3(68)
                    pathZ = meshData3(69)
                    mesh59 = meshData3(59)
                    ' Output 160 is read only here and is passed on as slot 80 of the
                    ' quantities array.
                    mesh160 = meshData3(160)
                    mesh70 = meshData3(70)
                    mesh71 = meshData3(71)
                    mesh72 = meshData3(72)
                    mesh73 = meshData3(73)
                    mesh74 = meshData3(74)
                    mesh75 = meshData3(75)
                    mesh76 = meshData3(76)
                    mesh77 = meshData3(77)
                    axisAX = meshData3(64)
                    axisAY = meshData3(65)
                    axisAZ = meshData3(66)
                    axisBX = meshData3(78)
                    axisBY = meshData3(79)
                    axisBZ = meshData3(80)
                    mesh81 = meshData3(81)
                    mesh100 = meshData3(100)
                    mesh101 = meshData3(101)
                    mesh102 = meshData3(102)
                    mesh103 = meshData3(103)
                    mesh104 = meshData3(104)
                    mesh105 = meshData3(105)
                    mesh106 = meshData3(106)
                    mesh107 = meshData3(107)
                    mesh108 = meshData3(108)
                    mesh109 = meshData3(109)
                    mesh110 = meshData3(110)
                    mesh111 = meshData3(111)
                    mesh112 = meshData3(112)
                    mesh113 = meshData3(113)
                    mesh114 = meshData3(114)
                    mesh115 = meshData3(115)
                    mesh116 = meshData3(116)
                    mesh117 = meshData3(117)
                    outsideFlag = meshData3(126)
                    carryB127 = meshData3(127)
                    carry128 = meshData3(128)
                    carryB129 = meshData3(129)
                    carryB130 = meshData3(130)
                    carryB131 = meshData3(131)
                    carryB132 = meshData3(132)
                    carryB133 = meshData3(133)
                    carryB134 = meshData3(134)
                    carryB135 = meshData3(135)
                    carryB136 = meshData3(136)
                    carryB137 = meshData3(137)
                    carryB138 = meshData3(138)
                    carryB139 = meshData3(139)
                    carryB140 = meshData3(140)
                    carryB141 = meshData3(141)
                    carryB142 = meshData3(142)
                    carryB143 = meshData3(143)
                    carryB144 = meshData3(144)
                    carryB145 = meshData3(145)
                    carryB146 = meshData3(146)
                    ' A 1 in slot 126 ends the step here, so the point is neither tested against
                    ' the faces nor drawn nor reported in the text boxes.
                    If outsideFlag = 1.0 Then GoTo 26
                End If

                ' From here on rotationAngle is the angle returned in slot 54, not the loop
                ' value, and every rotation below uses it.
                rotationAngle = nextRotation
                ' The previous zones are kept before recomputing so the tests below can reject
                ' a segment on either of its ends.
                prevRadialZone = radialZone
                prevAxialZone = axialZone
                ' Both zones restart at 0, so only the comparisons below can set them. A NaN
                ' coordinate fails every comparison and leaves its zone at 0.
                radialZone = 0
                axialZone = 0
                ' r is the distance from the z axis. The last matching line decides the zone:
                ' r above spec132 (loaded from designSpecs(152)) gives zone 3. Otherwise r
                ' below spec137 gives zone 1, and anything else leaves zone 0.
                If spec137 > Math.Sqrt(contactX * contactX + contactY * contactY) Then radialZone = 1
                If spec137 > Math.Sqrt(contactX * contactX + contactY * contactY) And spec132 < Math.Sqrt(contactX * contactX + contactY * contactY) Then radialZone = 2
                If spec132 < Math.Sqrt(contactX * contactX + contactY * contactY) Then radialZone = 3
                ' The axial zones follow the same pattern against half of spec31. Example:
                ' spec31 = 20 gives zone 1 for z below −10 and zone 3 for z above 10.
                If -spec31 / 2.0 > contactZ Then axialZone = 1
                If -spec31 / 2.0 > contactZ And spec31 / 2.0 < contactZ Then axialZone = 2
                If spec31 / 2.0 < contactZ Then axialZone = 3

                ' In single-point mode the zones are cleared so the face tests never reject
                ' the point.
                If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                    radialZone = 0
                    prevRadialZone = 0
                    radialZone = 0
                    prevRadialZone = 0
                    axialZone = 0
                    prevAxialZone = 0
                    axialZone = 0
                    prevAxialZone = 0
                End If
                ' A step survives only when spec137 ≤ r ≤ spec132 and −spec31/2 ≤ z ≤
                ' spec31/2, for both this point and the last one that reached the test. So one
                ' point outside the face drops two steps: its own and the next.
                If radialZone = 1.0 Then GoTo 26
                If prevRadialZone = 1.0 Then GoTo 26
                If radialZone = 3.0 Then GoTo 26
                If prevRadialZone = 3.0 Then GoTo 26
                If axialZone = 1.0 Then GoTo 26
                If prevAxialZone = 1.0 Then GoTo 26
                If axialZone = 3.0 Then GoTo 26
                If prevAxialZone = 3.0 Then GoTo 26

                prevRadialZoneB = radialZoneB
                prevAxialZoneB = axialZoneB
                mateX = mesh115 - spec11
                mateY = mesh116 * Math.Cos(spec1) - mesh117 * Math.Sin(spec1)
                mateZ = mesh116 * Math.Sin(spec1) + mesh117 * Math.Cos(spec1)
                ' The mate zones also restart at 0 before the comparisons, with the same NaN
                ' behaviour as on the contact side.
                radialZoneB = 0
                axialZoneB = 0
                ' The mate-side test shifts the point by −spec11 in x and turns it by spec1
                ' about x, then measures r' = √(checkX² + checkY²). Example: spec1 = 0, spec11
                ' = 100 and contact (60, 8, 0) give (−40, 8) and r' ≈ 40.8.
                checkX = contactX - spec11
                checkY = contactY * Math.Cos(spec1) - contactZ * Math.Sin(spec1)
                checkZ = contactY * Math.Sin(spec1) + contactZ * Math.Cos(spec1)
                ' The mate face passes radially when spec243 ≤ r' ≤ spec238; spec238 holds
                ' designSpecs(258) after the reloads above. As on the contact side, the last
                ' matching line decides the zone.
                If spec243 > Math.Sqrt(checkX * checkX + checkY * checkY) Then radialZoneB = 1
                If spec243 > Math.Sqrt(checkX * checkX + checkY * checkY) And spec238 < Math.Sqrt(checkX * checkX + checkY * checkY) Then radialZoneB = 2
                If spec238 < Math.Sqrt(checkX * checkX + checkY * checkY) Then radialZoneB = 3
                ' Half of spec32 bounds the mate-side z: spec32 = 16 gives zone 1 below −8 and
                ' zone 3 above 8.
                If -spec32 / 2.0 > checkZ Then axialZoneB = 1
                If -spec32 / 2.0 > checkZ And spec32 / 2.0 < checkZ Then axialZoneB = 2
                If spec32 / 2.0 < checkZ Then axialZoneB = 3

                ' Single-point mode clears the mate zones too, so its point is never rejected on
                ' either face.
                If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                    radialZoneB = 0
                    prevRadialZoneB = 0
                    radialZoneB = 0
                    prevRadialZoneB = 0
                    prevAxialZoneB = 0
                    axialZoneB = 0
                    prevAxialZoneB = 0
                End If
                ' As on the contact side, the zones saved from the previous step can also
                ' reject this one.
                If radialZoneB = 1.0 Then GoTo 26
                If prevRadialZoneB = 1.0 Then GoTo 26
                If radialZoneB = 3.0 Then GoTo 26
                If prevRadialZoneB = 3.0 Then GoTo 26
                If axialZoneB = 1.0 Then GoTo 26
                If prevAxialZoneB = 1.0 Then GoTo 26
                If axialZoneB = 3.0 Then GoTo 26
                If prevAxialZoneB = 3.0 Then GoTo 26

                ' These modes draw the contact trace. Modes 10, 12, 21 and 24 draw it only
                ' when their own detail check box is ticked; otherwise they continue at label
                ' 7.
                Select Case analysisMode
                    Case 1, 5, 7, 10, 12, 21, 24
                        ' Each of modes 10, 12, 21 and 24 has its own check box. An unticked box
                        ' skips the whole trace block, including the updates of the previous
                        ' points at label 6.
                        If analysisMode = 10.0 And HomeDetailSettings2Form.Instance.CheckBox4.Checked = False Then GoTo 7
                        If analysisMode = 12.0 And HomeDetailSettings2Form.Instance.CheckBox7.Checked = False Then GoTo 7
                        If analysisMode = 21.0 And HomeDetailSettings2Form.Instance.CheckBox1.Checked = False Then GoTo 7
                        If analysisMode = 24.0 And HomeDetailSettings2Form.Instance.CheckBox2.Checked = False Then GoTo 7
                        If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                            ' Single-point mode forces the continuity test to pass and makes
                            ' the previous point equal to the current one.
                            previousInner = innerValue - innerStep
                            prevContactX = contactX
                            prevContactY = contactY
                            prevContactZ = contactZ
                        End If
                        ' The For loop makes innerValue by adding innerStep to its previous
                        ' value. When previousInner holds that value, this sum reproduces
                        ' innerValue bit for bit, so exact equality is sound. The first inner
                        ' value of a new outer pass fails the test, because previousInner
                        ' still holds the last value of the pass before. Each pass therefore
                        ' starts a new trace instead of joining the old one.
                        If innerValue <> previousInner + innerStep Then GoTo 6
                        ' quantity54 still holds the result of the last quantity computation.
                        ' A zero, including before any computation has run, selects style 4;
                        ' anything else selects style 3.
                        If quantity54 = 0.0 Then
                            lineStyle = 4.0
                        Else
                            lineStyle = 3.0
                        End If
                        ' In the RadioButton26/28 sweep the trace is drawn only with CheckBox6
                        ' ticked. It is never drawn across the zero crossing, where the
                        ' rotation was pinned to 0 and the two points belong to different
                        ' halves.
                        If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                            If HomeDetailSettings2Form.Instance.CheckBox6.Checked = False Then GoTo 6
                            If 0 > previousInner And innerValue >= 0 Then GoTo 6
                            If 0 < previousInner And innerValue <= 0 Then GoTo 6
                        End If
                        ' A point exactly at the origin counts as no result and leaves the
                        ' previous point untouched. A zero previous point marks the first
                        ' result, which only seeds it. So the origin can never be drawn as a
                        ' contact point.
                        If contactX = 0.0 And contactY = 0.0 And contactZ = 0.0 Then GoTo 12
                        If prevContactX = 0.0 And prevContactY = 0.0 And prevContactZ = 0.0 Then
                            prevContactX = contactX
                            prevContactY = contactY
                            prevContactZ = contactZ
                            GoTo 12
                        End If
                        ' Mode 7 draws no contact-view segment unless the RadioButton26/28
                        ' sweep runs with CheckBox6, but it still goes on to the mate handling
                        ' at label 4.
                        If Not ((ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked) AndAlso HomeDetailSettings2Form.Instance.CheckBox6.Checked) AndAlso analysisMode = 7 Then GoTo 4
                        ' Outside single-point mode the contact segment is drawn here.
                        ' Single-point mode skips to label 4, which only reports the coordinates.
                        If Not (ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True) Then
                            ' RadioButton35 on the detail form flattens the segment into the z
                            ' = 0 plane. The zeroed contactZ stays in effect for the rest of
                            ' this step, including the mate point at label 4.
                            If HomeDetailSettings2Form.Instance.RadioButton35.Checked = True Then contactZ = 0.0
                            If HomeDetailSettings2Form.Instance.RadioButton35.Checked = True Then prevContactZ = 0.0
                            If HomeDetailSettings2Form.Instance.RadioButton35.Checked = True Then prevPairZ = 0.0

                            ' Segment layout for 線画: slots 0–2 are the new end and 3–5 the
                            ' previous end; slot 6 is quantity54, slot 7 the line style, and
                            ' slot 8 is set to 1.
                            contactLine = New Double(45) {}
                            contactLine(0) = contactX
                            contactLine(1) = contactY
                            contactLine(2) = contactZ
                            contactLine(3) = prevContactX
                            contactLine(4) = prevContactY
                            contactLine(5) = prevContactZ
                            contactLine(6) = quantity54
                            contactLine(7) = lineStyle
                            contactLine(8) = 1
                            図解析図.Instance.線画(contactLine)

                            If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                                ' DoEvents processes pending window messages, user input
                                ' included, so event handlers may run in the middle of the
                                ' sweep.
                                My.Application.DoEvents()
                                図解析図.Instance.Refresh()
                            End If
                        End If
4:
                        ' Single-point mode only reports the coordinates here, formatted by
                        ' CStr in the current culture.
                        If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                            HomeDetailSettings2Form.Instance.TextBox32.Text = CStr(contactX)
                            HomeDetailSettings2Form.Instance.TextBox33.Text = CStr(contactY)
                            HomeDetailSettings2Form.Instance.TextBox29.Text = CStr(contactZ)
                        Else
                            ' This maps a contact-frame point into the mate frame. It turns
                            ' the point about x by spec1, then takes x to spec11 − x and y to
                            ' −y. Applying it twice returns the original point, because the y
                            ' and z terms collapse through cos² + sin² = 1. Example with spec1
                            ' = 0 and spec11 = 100: (40, 5, 3) becomes (60, −5, 3), and that
                            ' maps back to (40, 5, 3).
                            pairX = -contactX + spec11
                            pairY = -contactY * Math.Cos(spec1) + contactZ * Math.Sin(spec1)
                            pairZ = contactY * Math.Sin(spec1) + contactZ * Math.Cos(spec1)
                            ' The mate point follows the same origin and first-point rules as the
                            ' contact point, with its own previous point.
                            If pairX = 0.0 And pairY = 0.0 And pairZ = 0.0 Then GoTo 12
                            If prevPairX = 0.0 And prevPairY = 0.0 And prevPairZ = 0.0 Then
                                prevPairX = pairX
                                prevPairY = pairY
                                prevPairZ = pairZ
                                GoTo 12
                            End If
                            If Not (analysisMode = 10.0 Or analysisMode = 21.0 Or analysisMode = 24.0) Then
                                ' When RadioButton55 is checked, the RadioButton36/35 choice
                                ' on the gear settings form is swapped for the mate drawing
                                ' and swapped back at label 5. Setting Checked unchecks the
                                ' other radio buttons in the group and raises CheckedChanged.
                                ' These flags are set once and never cleared in this method.
                                If 設定歯車設定.Instance.RadioButton55.Checked = True Then flag55A = 1.0
                                If 設定歯車設定.Instance.RadioButton36.Checked = True Then flag36A = 1.0
                                If 設定歯車設定.Instance.RadioButton35.Checked = True Then flag35A = 1.0
                                If flag55A = 1.0 And flag36A = 1.0 Then 設定歯車設定.Instance.RadioButton35.Checked = True
                                If flag55A = 1.0 And flag35A = 1.0 Then 設定歯車設定.Instance.RadioButton36.Checked = True
                            End If
                            ' Mode 7 skips the mate segment but still reaches label 5, which
                            ' restores the radio choice.
                            If analysisMode = 7 Then GoTo 5

                            ' Mate-frame segment with the same slot layout, drawn on
                            ' 図解析図 (線画Ｂ maps it back into this frame).
                            pairLine = New Double(45) {}
                            pairLine(0) = pairX
                            pairLine(1) = pairY
                            pairLine(2) = pairZ
                            pairLine(3) = prevPairX
                            pairLine(4) = prevPairY
                            pairLine(5) = prevPairZ
                            pairLine(6) = quantity54
                            pairLine(7) = lineStyle
                            pairLine(8) = 1
                            図解析図.Instance.線画Ｂ(pairLine)
                            If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                                My.Application.DoEvents()
                                図解析図.Instance.Refresh()
                            End If
                        End If
5:
                        ' Modes 10, 21 and 24 skip the restore because they never made the
                        ' swap at label 4.
                        If analysisMode = 10.0 Or analysisMode = 21.0 Or analysisMode = 24.0 Then GoTo 6

                        ' This restore must stay paired with the swap at label 4, or the
                        ' user's choice is left reversed.
                        If flag55A = 1.0 And flag36A = 1.0 Then 設定歯車設定.Instance.RadioButton36.Checked = True
                        If flag55A = 1.0 And flag35A = 1.0 Then 設定歯車設定.Instance.RadioButton35.Checked = True
6:
                        ' Mode 1 jumps from here to label 12, past the CheckBox55, CheckBox54 and
                        ' CheckBox52 blocks as well. It leaves the previous contact and mate
                        ' points at the first points seeded, so every later segment of a mode 1
                        ' run starts from those points rather than from the step before.
                        If analysisMode = 1.0 Then GoTo 12
                        prevContactX = contactX
                        prevContactY = contactY
                        prevContactZ = contactZ
                        ' spec71 is overwritten here with √(spec17² + spec18² + (spec19 −
                        ' spec13)²). Every later step then sends this distance, not
                        ' designSpecs(71), in slot 11 of the mesh arrays. Example: 3, 4 and a
                        ' zero z difference give 5.
                        spec71 = Math.Sqrt(spec17 ^ 2 + spec18 ^ 2 + (spec19 - spec13) ^ 2)
                        offsetX = -(spec60 * spec13 + spec71)
                        offsetY = -spec63 * spec13
                        offsetZ = -spec66 * spec13
                        ' The forward transform equals R·(p − (0, 0, spec13)) − (spec71, 0,
                        ' 0), where R holds spec58–spec66 row by row. Example: with R the
                        ' identity, spec13 = 2 and spec71 = 5, the point (1, 1, 3) becomes
                        ' (−4, 1, 1).
                        transformedX = spec58 * contactX + spec59 * contactY + spec60 * contactZ + offsetX
                        transformedY = spec61 * contactX + spec62 * contactY + spec63 * contactZ + offsetY
                        transformedZ = spec64 * contactX + spec65 * contactY + spec66 * contactZ + offsetZ
                        keptX = transformedX
                        keptY = transformedY
                        keptZ = transformedZ
                        ' The previous mate point is set from this step's contact point, so the
                        ' next mate segment starts here even when label 4 drew nothing. A contactZ
                        ' zeroed under RadioButton35 is used as it stands.
                        pairX = -contactX + spec11
                        pairY = -contactY * Math.Cos(spec1) + contactZ * Math.Sin(spec1)
                        pairZ = contactY * Math.Sin(spec1) + contactZ * Math.Cos(spec1)
                        prevPairX = pairX
                        prevPairY = pairY
                        prevPairZ = pairZ
                End Select
7:
                ' CheckBox55 draws the contact point turned about z by rotationAngle and then
                ' by phaseAngle, which equals one turn by their sum. For example, 0.1 and 0.2
                ' give 0.3 rad.
                If HomeDetailSettingsForm.Instance.CheckBox55.Checked Then
                    Select Case analysisMode
                        Case 1, 7
                            ' The turn by rotationAngle about z comes first, and the phase turn
                            ' follows. Example: contact (10, 0, 5) with rotationAngle π/2 becomes
                            ' (0, 10, 5) before the phase turn.
                            mesh115 = contactX * Math.Cos(rotationAngle) - contactY * Math.Sin(rotationAngle)
                            mesh116 = contactX * Math.Sin(rotationAngle) + contactY * Math.Cos(rotationAngle)
                            mesh117 = contactZ
                            If analysisMode = 3.0 Or analysisMode = 4.0 Then phaseAngle = 0
                            rotatedX = mesh115 * Math.Cos(phaseAngle) - mesh116 * Math.Sin(phaseAngle)
                            rotatedY = mesh115 * Math.Sin(phaseAngle) + mesh116 * Math.Cos(phaseAngle)
                            rotatedZ = mesh117
                            ' The same continuity rule applies as for the contact trace, and
                            ' the RadioButton26/28 zero crossing also breaks this trace.
                            If innerValue <> previousInner + innerStep Then GoTo 8
                            If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                                If 0 > previousInner And innerValue >= 0 Then GoTo 8
                                If 0 < previousInner And innerValue <= 0 Then GoTo 8
                            End If
                            ' A turned point with x = y = 0 counts as no result. The first
                            ' real point only seeds the previous one.
                            If rotatedX = 0.0 And rotatedY = 0.0 And contactZ = 0.0 Then GoTo 12
                            If prevRotatedX = 0.0 And prevRotatedY = 0.0 Then
                                prevRotatedX = rotatedX
                                prevRotatedY = rotatedY
                                prevRotatedZ = rotatedZ
                                GoTo 12
                            End If

                            ' Slots 7 and 8 are both 1 for this trace. Slot 6 carries quantity54
                            ' from the last quantity computation.
                            rotatedLine = New Double(45) {}
                            rotatedLine(0) = rotatedX
                            rotatedLine(1) = rotatedY
                            rotatedLine(2) = rotatedZ
                            rotatedLine(3) = prevRotatedX
                            rotatedLine(4) = prevRotatedY
                            rotatedLine(5) = prevRotatedZ
                            rotatedLine(6) = quantity54
                            rotatedLine(7) = 1
                            rotatedLine(8) = 1
                            図解析図.Instance.線画(rotatedLine)
                            If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                                My.Application.DoEvents()
                                図解析図.Instance.Refresh()
                            End If
8:
                            If analysisMode = 1.0 Then GoTo 9
                            prevRotatedX = rotatedX
                            prevRotatedY = rotatedY
                            prevRotatedZ = rotatedZ
                    End Select
                End If
9:
                If HomeDetailSettingsForm.Instance.CheckBox54.Checked Then
                    Select Case analysisMode
                        Case 1, 7
                            ' The mate angle is the returned rotation divided by spec12;
                            ' rotationAngle 0.6 and spec12 = 2 give 0.3 rad. A spec12 of 0
                            ' makes it infinite.
                            gearAngle = rotationAngle / spec12
                            ' In the RadioButton26/28 sweep the angle comes from carry slot
                            ' 128 of かみあい計算２ instead, with its sign reversed.
                            If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then gearAngle = -carry128
                            ' At gearAngle = 0 these terms reduce exactly to the mate mapping
                            ' used at label 4. For other angles the result equals that mapping
                            ' followed by a turn of −gearAngle about z, with the spec11 term
                            ' turning along.
                            rot11 = -Math.Cos(gearAngle)
                            rot12 = -Math.Sin(gearAngle) * Math.Cos(spec1)
                            rot21 = Math.Sin(gearAngle)
                            rot22 = -Math.Cos(gearAngle) * Math.Cos(spec1)
                            rot31 = 0
                            rot32 = Math.Sin(spec1)
                            ' rot11–rot32 hold the x and y columns of the linear part. The z
                            ' column and the spec11 terms are written inline in these three lines.
                            mateX = rot11 * contactX + rot12 * contactY + Math.Sin(gearAngle) * Math.Sin(spec1) * contactZ + spec11 * Math.Cos(gearAngle)
                            mateY = rot21 * contactX + rot22 * contactY + Math.Cos(gearAngle) * Math.Sin(spec1) * contactZ - spec11 * Math.Sin(gearAngle)
                            mateZ = rot31 * contactX + rot32 * contactY + Math.Cos(spec1) * contactZ
                            ' Turns the mate point by −phaseAngle/spec12 about z; x·cos +
                            ' y·sin is the clockwise form. Example: phaseAngle 0.2 rad and
                            ' spec12 = 2 give a 0.1 rad clockwise turn.
                            turnedX = mateX * Math.Cos(phaseAngle / spec12) + mateY * Math.Sin(phaseAngle / spec12)
                            turnedY = -mateX * Math.Sin(phaseAngle / spec12) + mateY * Math.Cos(phaseAngle / spec12)
                            turnedZ = mateZ
                            turnedCopyX = turnedX
                            turnedCopyY = turnedY
                            turnedCopyZ = turnedZ
                            ' The continuity and crossing tests mirror the contact trace, but
                            ' label 10 updates the previous turned point unconditionally.
                            If innerValue <> previousInner + innerStep Then GoTo 10
                            If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                                If 0 < previousInner And innerValue <= 0 Then GoTo 10
                                If 0 > previousInner And innerValue >= 0 Then GoTo 10
                            End If
                            ' Only x and y are tested for the origin here; z is not looked at.
                            If turnedCopyX = 0.0 And turnedCopyY = 0.0 Then GoTo 12
                            If prevTurnedX = 0.0 And prevTurnedY = 0.0 Then
                                prevTurnedX = turnedCopyX
                                prevTurnedY = turnedCopyY
                                prevTurnedZ = turnedCopyZ
                                GoTo 12
                            End If

                            ' The radio choice is swapped as at label 4 and restored right
                            ' after the drawing below.
                            If 設定歯車設定.Instance.RadioButton55.Checked = True Then flag55B = 1.0
                            If 設定歯車設定.Instance.RadioButton36.Checked = True Then flag36B = 1.0
                            If 設定歯車設定.Instance.RadioButton35.Checked = True Then flag35B = 1.0
                            If flag55B = 1.0 And flag36B = 1.0 Then 設定歯車設定.Instance.RadioButton35.Checked = True
                            If flag55B = 1.0 And flag35B = 1.0 Then 設定歯車設定.Instance.RadioButton36.Checked = True
                            ' Mate-frame trace on 図解析図 (線画Ｂ maps it back into
                            ' this frame), with slots 7 and 8 set to 2.
                            turnedLine = New Double(45) {}
                            turnedLine(0) = turnedCopyX
                            turnedLine(1) = turnedCopyY
                            turnedLine(2) = turnedCopyZ
                            turnedLine(3) = prevTurnedX
                            turnedLine(4) = prevTurnedY
                            turnedLine(5) = prevTurnedZ
                            turnedLine(6) = quantity54
                            turnedLine(7) = 2
                            turnedLine(8) = 2
                            図解析図.Instance.線画Ｂ(turnedLine)
                            If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                                My.Application.DoEvents()
                                図解析図.Instance.Refresh()
                            End If
                            ' The restore follows the drawing at once, so the swapped choice is in
                            ' effect only during 線画Ｂ and the DoEvents above, when event handlers
                            ' can see it.
                            If flag55B = 1.0 And flag36B = 1.0 Then 設定歯車設定.Instance.RadioButton36.Checked = True
                            If flag55B = 1.0 And flag35B = 1.0 Then 設定歯車設定.Instance.RadioButton35.Checked = True
10:
                            prevTurnedX = turnedCopyX
                            prevTurnedY = turnedCopyY
                            prevTurnedZ = turnedCopyZ
                    End Select
                End If

                ' CheckBox52 moves the point into the frame of the forward transform, shifts
                ' it along y, transforms it back, and draws it on both views.
                If HomeDetailSettingsForm.Instance.CheckBox52.Checked Then
                    Select Case analysisMode
                        Case 1, 7
                            ' spec71 is recomputed as at label 6, so its value here does not
                            ' depend on whether label 6 ran in this step.
                            spec71 = Math.Sqrt(spec17 ^ 2 + spec18 ^ 2 + (spec19 - spec13) ^ 2)
                            offsetX = -(spec60 * spec13 + spec71)
                            offsetY = -spec63 * spec13
                            offsetZ = -spec66 * spec13
                            ' This is the same forward transform as at label 6; the y shifts below
                            ' are applied in its frame.
                            baseX = spec58 * contactX + spec59 * contactY + spec60 * contactZ + offsetX
                            baseY = spec61 * contactX + spec62 * contactY + spec63 * contactZ + offsetY
                            baseZ = spec64 * contactX + spec65 * contactY + spec66 * contactZ + offsetZ
                            ' spec56 is overwritten with the radius √(spec17² + spec18²). The
                            ' y shift is radius × angle × cos(spec73): spec17 = 3, spec18 = 4,
                            ' rotationAngle 0.2 and spec73 = 0 give 5 × 0.2 = 1.0. The phase
                            ' shift is added the same way.
                            spec56 = Math.Sqrt(spec17 ^ 2 + spec18 ^ 2)
                            shiftA = spec56 * rotationAngle * Math.Cos(spec73)
                            shiftedX = baseX
                            shiftedY = baseY + shiftA
                            shiftedZ = baseZ
                            If analysisMode = 3.0 Or analysisMode = 4.0 Then phaseAngle = 0
                            ' Example: spec56 = 5, phaseAngle 0.2 and spec73 = 0 add another 1.0
                            ' to y.
                            shiftB = spec56 * phaseAngle * Math.Cos(spec73)
                            baseX = shiftedX
                            baseY = shiftedY + shiftB
                            baseZ = shiftedZ
                            ' Only continuous steps are transformed back and drawn.
                            If innerValue <> previousInner + innerStep Then GoTo 11
                            spec71 = Math.Sqrt(spec17 ^ 2 + spec18 ^ 2 + (spec19 - spec13) ^ 2)
                            ' These offsets are spec71 times the first row of the matrix, plus
                            ' spec13 on z, which undoes the forward offsets.
                            backOffsetX = spec58 * spec71
                            backOffsetY = spec59 * spec71
                            backOffsetZ = spec60 * spec71 + spec13
                            ' The back transform multiplies by the transpose of the
                            ' spec58–spec66 matrix and then adds spec71 times that matrix's
                            ' first row plus spec13 on z. This exactly inverts the forward
                            ' transform only when the matrix is orthonormal. Otherwise the
                            ' shifted point does not return to the frame contactX/Y/Z were in.
                            backX = spec58 * baseX + spec61 * baseY + spec64 * baseZ + backOffsetX
                            backY = spec59 * baseX + spec62 * baseY + spec65 * baseZ + backOffsetY
                            backZ = spec60 * baseX + spec63 * baseY + spec66 * baseZ + backOffsetZ
                            ' Each zero component of the previous back point is replaced
                            ' separately, so a trace's first segment has zero length instead
                            ' of starting at the origin.
                            If prevBackX = 0 Then prevBackX = backX
                            If prevBackY = 0 Then prevBackY = backY
                            If prevBackZ = 0 Then prevBackZ = backZ

                            backLine = New Double(45) {}
                            backLine(0) = backX
                            backLine(1) = backY
                            backLine(2) = backZ
                            backLine(3) = prevBackX
                            backLine(4) = prevBackY
                            backLine(5) = prevBackZ
                            backLine(6) = quantity54
                            ' Slot 7 is 0 and slot 8 is left at 0 for this trace, where the other
                            ' traces set slot 8 to 1 or 2.
                            backLine(7) = 0
                            図解析図.Instance.線画(backLine)
                            ' The swap and restore around this mate drawing follow the label 4
                            ' rule, with their own latch flags C.
                            If Not (analysisMode = 10.0 Or analysisMode = 21.0 Or analysisMode = 24.0) Then
                                If 設定歯車設定.Instance.RadioButton55.Checked = True Then flag55C = 1.0
                                If 設定歯車設定.Instance.RadioButton36.Checked = True Then flag36C = 1.0
                                If 設定歯車設定.Instance.RadioButton35.Checked = True Then flag35C = 1.0
                                If flag55C = 1.0 And flag36C = 1.0 Then 設定歯車設定.Instance.RadioButton35.Checked = True
                                If flag55C = 1.0 And flag35C = 1.0 Then 設定歯車設定.Instance.RadioButton36.Checked = True
                            End If
                            ' The back point is passed through the pair mapping for the mate
                            ' view.
                            backPairX = -backX + spec11
                            backPairY = -backY * Math.Cos(spec1) + backZ * Math.Sin(spec1)
                            backPairZ = backY * Math.Sin(spec1) + backZ * Math.Cos(spec1)
                            If prevBackPairX = 0 Then prevBackPairX = backPairX
                            If prevBackPairY = 0 Then prevBackPairY = backPairY
                            If prevBackPairZ = 0 Then prevBackPairZ = backPairZ

                            ' Only slots 0–7 are filled; the rest of this 13-slot array stays 0.
                            backPairLine = New Double(12) {}
                            backPairLine(0) = backPairX
                            backPairLine(1) = backPairY
                            backPairLine(2) = backPairZ
                            backPairLine(3) = prevBackPairX
                            backPairLine(4) = prevBackPairY
                            backPairLine(5) = prevBackPairZ
                            backPairLine(6) = quantity54
                            backPairLine(7) = 0
                            図解析図.Instance.線画Ｂ(backPairLine)
                            If analysisMode = 10.0 Or analysisMode = 21.0 Or analysisMode = 24.0 Then GoTo 11
                            If flag55C = 1.0 And flag36C = 1.0 Then 設定歯車設定.Instance.RadioButton36.Checked = True
                            If flag55C = 1.0 And flag35C = 1.0 Then 設定歯車設定.Instance.RadioButton35.Checked = True
11:
                            previousInner = innerValue
                            prevBackX = backX
                            prevBackY = backY
                            prevBackZ = backZ
                            prevBackPairX = backPairX
                            prevBackPairY = backPairY
                            prevBackPairZ = backPairZ
                    End Select
                End If

                ' This update happens for every step that gets here, whether a segment was
                ' drawn or not.
                previousInner = innerValue
                ' Single-point mode computes the profile-modification quantities. The slot
                ' layout matches the arrays used by modes 10, 12, 21 and 24, plus slot 80 for
                ' output 160.
                If ホーム.Instance.RadioButton32.Checked And HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                    quantities = New Double(100) {}
                    quantities(0) = gearSetting14
                    quantities(1) = mesh59
                    quantities(80) = mesh160
                    quantities(2) = mesh70
                    quantities(3) = mesh71
                    quantities(4) = mesh72
                    quantities(5) = mesh73
                    quantities(6) = mesh74
                    quantities(7) = mesh75
                    quantities(8) = gearSetting13
                    quantities(11) = input90
                    quantities(12) = spec12
                    quantities(13) = spec1
                    quantities(14) = axisAX
                    quantities(15) = axisAY
                    quantities(16) = axisAZ
                    quantities(17) = axisBX
                    quantities(18) = axisBY
                    quantities(21) = axisBZ
                    quantities(22) = contactX
                    quantities(23) = contactY
                    quantities(24) = contactZ
                    quantities(25) = spec11
                    quantities(26) = analysisMode
                    quantities(27) = plotStyle
                    quantities(28) = wrapAngle
                    quantities(31) = input99
                    quantities(32) = contactMode
                    quantities(33) = input33
                    quantities(34) = input34
                    quantities(38) = mesh76
                    quantities(39) = mesh100
                    quantities(40) = mesh101
                    quantities(41) = mesh102
                    quantities(42) = mesh103
                    quantities(43) = mesh104
                    quantities(44) = mesh105
                    quantities(45) = mesh106
                    quantities(46) = mesh107
                    quantities(47) = mesh108
                    quantities(48) = mesh109
                    quantities(49) = mesh110
                    quantities(70) = mesh111
                    quantities(71) = mesh112
                    quantities(72) = mesh113
                    quantities(73) = mesh114
                    quantities(74) = rotationAngle
                    quantities(75) = gearSetting11
                    歯形修正諸量計算(quantities)
                    ' Normal to both axes: −(A × B)/|A × B|. Example: A = (0, 0, 1) and B =
                    ' (1, 0, 0) give (0, −1, 0). This is skipped when gearSetting14 is 5.
                    If gearSetting14 <> 5.0 Then
                        crossX = -(axisAY * axisBZ - axisAZ * axisBY)
                        crossY = -(axisAZ * axisBX - axisAX * axisBZ)
                        crossZ = -(axisAX * axisBY - axisAY * axisBX)
                        crossLength = Math.Sqrt(crossX * crossX + crossY * crossY + crossZ * crossZ)
                        ' Parallel or zero axes give a zero cross product and no normal, so
                        ' the step is dropped before any division.
                        If crossLength = 0 Then GoTo 26
                        normalX = crossX / crossLength
                        normalY = crossY / crossLength
                        normalZ = crossZ / crossLength
                        ' axisB must be non-zero. A zero length gives infinite or NaN
                        ' components, not an exception.
                        axisBLength = Math.Sqrt(axisBX * axisBX + axisBY * axisBY + axisBZ * axisBZ)
                        unitAxisBX = axisBX / axisBLength
                        unitAxisBY = axisBY / axisBLength
                        unitAxisBZ = axisBZ / axisBLength
                    End If
                    ' Slots 51–53 return the end point and 54–60 the quantities. quantity54 then
                    ' feeds slot 6 of the trace segments and picks style 4 or 3 on later steps.
                    endX = quantities(51)
                    endY = quantities(52)
                    endZ = quantities(53)
                    quantity54 = quantities(54)
                    quantity55 = quantities(55)
                    quantity56 = quantities(56)
                    quantity57 = quantities(57)
                    quantity58 = quantities(58)
                    quantity59 = quantities(59)
                    quantity60 = quantities(60)

                    ' A value of 7900 in slot 55 ends the step with nothing drawn.
                    If quantity55 = 7900.0 Then GoTo 26
                    ' Each end coordinate is clamped separately to ±10000. This keeps segments
                    ' finite but can change their direction: (25000, 3, 0) becomes (10000, 3,
                    ' 0).
                    If endX > 10000.0 Then endX = 10000.0
                    If endX < -10000.0 Then endX = -10000.0
                    If endY > 10000.0 Then endY = 10000.0
                    If endY < -10000.0 Then endY = -10000.0
                    If endZ > 10000.0 Then endZ = 10000.0
                    If endZ < -10000.0 Then endZ = -10000.0
                End If
12:
                ' Mode 10 computes the quantities on every step that reaches label 12 and
                ' draws from the contact point to the returned end point.
                Select Case analysisMode
                    Case 10.0
                        ' In mode 10, every step that passes the face tests reaches this block.
                        ' That includes steps that left the trace code early through GoTo 12 and
                        ' steps that skipped it through label 7.
                        quantities10 = New Double(100) {}
                        quantities10(0) = gearSetting14
                        quantities10(1) = mesh59
                        quantities10(2) = mesh70
                        quantities10(3) = mesh71
                        quantities10(4) = mesh72
                        quantities10(5) = mesh73
                        quantities10(6) = mesh74
                        quantities10(7) = mesh75
                        quantities10(8) = gearSetting13
                        quantities10(11) = input90
                        quantities10(12) = spec12
                        quantities10(13) = spec1
                        quantities10(14) = axisAX
                        quantities10(15) = axisAY
                        quantities10(16) = axisAZ
                        quantities10(17) = axisBX
                        quantities10(18) = axisBY
                        quantities10(21) = axisBZ
                        quantities10(22) = contactX
                        quantities10(23) = contactY
                        quantities10(24) = contactZ
                        quantities10(25) = spec11
                        quantities10(26) = analysisMode
                        quantities10(27) = plotStyle
                        quantities10(28) = wrapAngle
                        quantities10(31) = input99
                        quantities10(32) = contactMode
                        quantities10(33) = input33
                        quantities10(34) = input34
                        quantities10(38) = mesh76
                        quantities10(39) = mesh100
                        quantities10(40) = mesh101
                        quantities10(41) = mesh102
                        quantities10(42) = mesh103
                        quantities10(43) = mesh104
                        quantities10(44) = mesh105
                        quantities10(45) = mesh106
                        quantities10(46) = mesh107
                        quantities10(47) = mesh108
                        quantities10(48) = mesh109
                        quantities10(49) = mesh110
                        quantities10(70) = mesh111
                        quantities10(71) = mesh112
                        quantities10(72) = mesh113
                        quantities10(73) = mesh114
                        quantities10(74) = rotationAngle
                        quantities10(75) = gearSetting11
                        諸量計算(quantities10)
                        If gearSetting14 <> 5.0 Then
                            crossX = -(axisAY * axisBZ - axisAZ * axisBY)
                            crossY = -(axisAZ * axisBX - axisAX * axisBZ)
                            crossZ = -(axisAX * axisBY - axisAY * axisBX)
                            crossLength = Math.Sqrt(crossX * crossX + crossY * crossY + crossZ * crossZ)
                            If crossLength = 0 Then GoTo 26
                            normalX = crossX / crossLength
                            normalY = crossY / crossLength
                            normalZ = crossZ / crossLength
                            axisBLength = Math.Sqrt(axisBX * axisBX + axisBY * axisBY + axisBZ * axisBZ)
                            unitAxisBX = axisBX / axisBLength
                            unitAxisBY = axisBY / axisBLength
                            unitAxisBZ = axisBZ / axisBLength
                        End If
                        endX = quantities10(51)
                        endY = quantities10(52)
                        endZ = quantities10(53)
                        quantity54 = quantities10(54)
                        quantity55 = quantities10(55)
                        quantity56 = quantities10(56)
                        quantity57 = quantities10(57)
                        quantity58 = quantities10(58)
                        quantity59 = quantities10(59)
                        quantity60 = quantities10(60)

                        ' The 7900 marker ends the step before any end-point segment is drawn. The
                        ' code after label 26 still runs, so progress and previousInner are
                        ' updated.
                        If quantity55 = 7900.0 Then GoTo 26
                        If endX > 10000.0 Then endX = 10000.0
                        If endX < -10000.0 Then endX = -10000.0
                        If endY > 10000.0 Then endY = 10000.0
                        If endY < -10000.0 Then endY = -10000.0
                        If endZ > 10000.0 Then endZ = 10000.0
                        If endZ < -10000.0 Then endZ = -10000.0
                        ' Line type 1 draws only the contact view in style 1, type 2 only the
                        ' mate view in style 2, and type 3 both views in style 4.
                        If analysisMode = 10.0 And mode10LineType = 1.0 Then lineStyle = 1.0
                        If analysisMode = 10.0 And mode10LineType = 2.0 Then lineStyle = 2.0
                        If analysisMode = 10.0 And mode10LineType = 3.0 Then lineStyle = 4.0
                        ' Type 2 skips the contact view and every other value draws it. A type
                        ' outside 1–3 keeps the lineStyle left by the trace code above.
                        If Not (analysisMode = 10.0 And mode10LineType = 2.0) Then
                            contactLine10 = New Double(45) {}
                            contactLine10(0) = contactX
                            contactLine10(1) = contactY
                            contactLine10(2) = contactZ
                            contactLine10(3) = endX
                            contactLine10(4) = endY
                            contactLine10(5) = endZ
                            ' Slot 6 is 0 for end-point segments, where the traces send
                            ' quantity54.
                            contactLine10(6) = 0
                            contactLine10(7) = lineStyle
                            contactLine10(8) = 1
                            図解析図.Instance.線画(contactLine10)
                        End If

                        ' Both ends of the mate segment go through the pair mapping.
                        If analysisMode = 10.0 And mode10LineType = 1.0 Then GoTo 13
                        pairX = -contactX + spec11
                        pairY = -contactY * Math.Cos(spec1) + contactZ * Math.Sin(spec1)
                        pairZ = contactY * Math.Sin(spec1) + contactZ * Math.Cos(spec1)
                        ' Both ends go through the pair mapping, so the mate segment is the image
                        ' of the contact segment under it. Example with spec1 = 0 and spec11 =
                        ' 100: the end point (30, 4, 2) becomes (70, −4, 2).
                        pairEndX = -endX + spec11
                        pairEndY = -endY * Math.Cos(spec1) + endZ * Math.Sin(spec1)
                        pairEndZ = endY * Math.Sin(spec1) + endZ * Math.Cos(spec1)

                        pairLine10 = New Double(45) {}
                        pairLine10(0) = pairX
                        pairLine10(1) = pairY
                        pairLine10(2) = pairZ
                        pairLine10(3) = pairEndX
                        pairLine10(4) = pairEndY
                        pairLine10(5) = pairEndZ
                        pairLine10(6) = 0
                        pairLine10(7) = lineStyle
                        pairLine10(8) = 1
                        図解析図.Instance.線画Ｂ(pairLine10)
                End Select
13:
                ' Mode 12 repeats the mode 10 sequence with mode12LineType.
                Select Case analysisMode
                    Case 12.0
                        ' Mode 12 fills the same slot layout as mode 10, from the same mesh
                        ' outputs of this step.
                        quantities12 = New Double(100) {}
                        quantities12(0) = gearSetting14
                        quantities12(1) = mesh59
                        quantities12(2) = mesh70
                        quantities12(3) = mesh71
                        quantities12(4) = mesh72
                        quantities12(5) = mesh73
                        quantities12(6) = mesh74
                        quantities12(7) = mesh75
                        quantities12(8) = gearSetting13
                        quantities12(11) = input90
                        quantities12(12) = spec12
                        quantities12(13) = spec1
                        quantities12(14) = axisAX
                        quantities12(15) = axisAY
                        quantities12(16) = axisAZ
                        quantities12(17) = axisBX
                        quantities12(18) = axisBY
                        quantities12(21) = axisBZ
                        quantities12(22) = contactX
                        quantities12(23) = contactY
                        quantities12(24) = contactZ
                        quantities12(25) = spec11
                        quantities12(26) = analysisMode
                        quantities12(27) = plotStyle
                        quantities12(28) = wrapAngle
                        quantities12(31) = input99
                        quantities12(32) = contactMode
                        quantities12(33) = input33
                        quantities12(34) = input34
                        quantities12(38) = mesh76
                        quantities12(39) = mesh100
                        quantities12(40) = mesh101
                        quantities12(41) = mesh102
                        quantities12(42) = mesh103
                        quantities12(43) = mesh104
                        quantities12(44) = mesh105
                        quantities12(45) = mesh106
                        quantities12(46) = mesh107
                        quantities12(47) = mesh108
                        quantities12(48) = mesh109
                        quantities12(49) = mesh110
                        quantities12(70) = mesh111
                        quantities12(71) = mesh112
                        quantities12(72) = mesh113
                        quantities12(73) = mesh114
                        quantities12(74) = rotationAngle
                        quantities12(75) = gearSetting11
                        諸量計算(quantities12)
                        If gearSetting14 <> 5.0 Then
                            crossX = -(axisAY * axisBZ - axisAZ * axisBY)
                            crossY = -(axisAZ * axisBX - axisAX * axisBZ)
                            crossZ = -(axisAX * axisBY - axisAY * axisBX)
                            crossLength = Math.Sqrt(crossX * crossX + crossY * crossY + crossZ * crossZ)
                            If crossLength = 0 Then GoTo 26
                            normalX = crossX / crossLength
                            normalY = crossY / crossLength
                            normalZ = crossZ / crossLength
                            axisBLength = Math.Sqrt(axisBX * axisBX + axisBY * axisBY + axisBZ * axisBZ)
                            unitAxisBX = axisBX / axisBLength
                            unitAxisBY = axisBY / axisBLength
                            unitAxisBZ = axisBZ / axisBLength
                        End If
                        endX = quantities12(51)
                        endY = quantities12(52)
                        endZ = quantities12(53)
                        quantity54 = quantities12(54)
                        quantity55 = quantities12(55)
                        quantity56 = quantities12(56)
                        quantity57 = quantities12(57)
                        quantity58 = quantities12(58)
                        quantity59 = quantities12(59)
                        quantity60 = quantities12(60)

                        If quantity55 = 7900.0 Then GoTo 26
                        If endX > 10000.0 Then endX = 10000.0
                        If endX < -10000.0 Then endX = -10000.0
                        If endY > 10000.0 Then endY = 10000.0
                        If endY < -10000.0 Then endY = -10000.0
                        If endZ > 10000.0 Then endZ = 10000.0
                        If endZ < -10000.0 Then endZ = -10000.0
                        ' The line types map to styles exactly as in mode 10.
                        If analysisMode = 12.0 And mode12LineType = 1.0 Then lineStyle = 1.0
                        If analysisMode = 12.0 And mode12LineType = 2.0 Then lineStyle = 2.0
                        If analysisMode = 12.0 And mode12LineType = 3.0 Then lineStyle = 4.0
                        If Not (analysisMode = 12.0 And mode12LineType = 2.0) Then
                            contactLine12 = New Double(45) {}
                            contactLine12(0) = contactX
                            contactLine12(1) = contactY
                            contactLine12(2) = contactZ
                            contactLine12(3) = endX
                            contactLine12(4) = endY
                            contactLine12(5) = endZ
                            contactLine12(6) = 0
                            contactLine12(7) = lineStyle
                            contactLine12(8) = 1
                            図解析図.Instance.線画(contactLine12)
                        End If

                        ' Type 1 jumps to label 14. There, mode 12 matches neither of the
                        ' following Selects and goes on to the mark section.
                        If analysisMode = 12.0 And mode12LineType = 1.0 Then GoTo 14
                        pairX = -contactX + spec11
                        pairY = -contactY * Math.Cos(spec1) + contactZ * Math.Sin(spec1)
                        pairZ = contactY * Math.Sin(spec1) + contactZ * Math.Cos(spec1)
                        pairEndX = -endX + spec11
                        pairEndY = -endY * Math.Cos(spec1) + endZ * Math.Sin(spec1)
                        pairEndZ = endY * Math.Sin(spec1) + endZ * Math.Cos(spec1)

                        pairLine12 = New Double(45) {}
                        pairLine12(0) = pairX
                        pairLine12(1) = pairY
                        pairLine12(2) = pairZ
                        pairLine12(3) = pairEndX
                        pairLine12(4) = pairEndY
                        pairLine12(5) = pairEndZ
                        pairLine12(6) = 0
                        pairLine12(7) = lineStyle
                        pairLine12(8) = 1
                        図解析図.Instance.線画Ｂ(pairLine12)
                End Select
14:
                ' Modes 21 and 24 draw here only for plotStyle 5; plotStyle 4 is handled by
                ' the wrap loop below.
                Select Case analysisMode
                    ' The quantity call here runs for every plotStyle, so a 7900 marker ends the
                    ' step even when plotStyle 4 would have gone on to the wrap loop below.
                    Case 21.0, 24.0
                        quantities21 = New Double(100) {}
                        quantities21(0) = gearSetting14
                        quantities21(1) = mesh59
                        quantities21(2) = mesh70
                        quantities21(3) = mesh71
                        quantities21(4) = mesh72
                        quantities21(5) = mesh73
                        quantities21(6) = mesh74
                        quantities21(7) = mesh75
                        quantities21(8) = gearSetting13
                        quantities21(11) = input90
                        quantities21(12) = spec12
                        quantities21(13) = spec1
                        quantities21(14) = axisAX
                        quantities21(15) = axisAY
                        quantities21(16) = axisAZ
                        quantities21(17) = axisBX
                        quantities21(18) = axisBY
                        quantities21(21) = axisBZ
                        quantities21(22) = contactX
                        quantities21(23) = contactY
                        quantities21(24) = contactZ
                        quantities21(25) = spec11
                        quantities21(26) = analysisMode
                        ' plotStyle goes in slot 27 and wrapAngle in slot 28. Outside the wrap
                        ' loop, wrapAngle holds the TextBox4 value or whatever the last wrap loop
                        ' left in it.
                        quantities21(27) = plotStyle
                        quantities21(28) = wrapAngle
                        quantities21(31) = input99
                        quantities21(32) = contactMode
                        quantities21(33) = input33
                        quantities21(34) = input34
                        quantities21(38) = mesh76
                        quantities21(39) = mesh100
                        quantities21(40) = mesh101
                        quantities21(41) = mesh102
                        quantities21(42) = mesh103
                        quantities21(43) = mesh104
                        quantities21(44) = mesh105
                        quantities21(45) = mesh106
                        quantities21(46) = mesh107
                        quantities21(47) = mesh108
                        quantities21(48) = mesh109
                        quantities21(49) = mesh110
                        quantities21(70) = mesh111
                        quantities21(71) = mesh112
                        quantities21(72) = mesh113
                        quantities21(73) = mesh114
                        quantities21(74) = rotationAngle
                        quantities21(75) = gearSetting11
                        諸量計算(quantities21)
                        If gearSetting14 <> 5.0 Then
                            crossX = -(axisAY * axisBZ - axisAZ * axisBY)
                            crossY = -(axisAZ * axisBX - axisAX * axisBZ)
                            crossZ = -(axisAX * axisBY - axisAY * axisBX)
                            crossLength = Math.Sqrt(crossX * crossX + crossY * crossY + crossZ * crossZ)
                            If crossLength = 0 Then GoTo 26
                            normalX = crossX / crossLength
                            normalY = crossY / crossLength
                            normalZ = crossZ / crossLength
                            axisBLength = Math.Sqrt(axisBX * axisBX + axisBY * axisBY + axisBZ * axisBZ)
                            unitAxisBX = axisBX / axisBLength
                            unitAxisBY = axisBY / axisBLength
                            unitAxisBZ = axisBZ / axisBLength
                        End If
                        endX = quantities21(51)
                        endY = quantities21(52)
                        endZ = quantities21(53)
                        quantity54 = quantities21(54)
                        quantity55 = quantities21(55)
                        quantity56 = quantities21(56)
                        quantity57 = quantities21(57)
                        quantity58 = quantities21(58)
                        quantity59 = quantities21(59)
                        quantity60 = quantities21(60)

                        If quantity55 = 7900.0 Then GoTo 26
                        Select Case plotStyle
                            Case 5.0
                                If endX > 10000.0 Then endX = 10000.0
                                If endX < -10000.0 Then endX = -10000.0
                                If endY > 10000.0 Then endY = 10000.0
                                If endY < -10000.0 Then endY = -10000.0
                                If endZ > 10000.0 Then endZ = 10000.0
                                If endZ < -10000.0 Then endZ = -10000.0

                                ' Type 1 turns both contact and end point by rotationAngle and
                                ' then phaseAngle, as the CheckBox55 trace does. It keeps the
                                ' unturned contact point for the restore at label 16.
                                If analysisMode = 24.0 And mode24LineType = 1.0 Then
                                    mesh115 = contactX * Math.Cos(rotationAngle) - contactY * Math.Sin(rotationAngle)
                                    mesh116 = contactX * Math.Sin(rotationAngle) + contactY * Math.Cos(rotationAngle)
                                    mesh117 = contactZ
                                    ' The end point gets the same two turns as the contact point,
                                    ' so the segment between them turns as a whole.
                                    rotatedEndX = endX * Math.Cos(rotationAngle) - endY * Math.Sin(rotationAngle)
                                    rotatedEndY = endX * Math.Sin(rotationAngle) + endY * Math.Cos(rotationAngle)
                                    rotatedEndZ = endZ
                                    If analysisMode = 3.0 Or analysisMode = 4.0 Then phaseAngle = 0
                                    rotatedX = mesh115 * Math.Cos(phaseAngle) - mesh116 * Math.Sin(phaseAngle)
                                    rotatedY = mesh115 * Math.Sin(phaseAngle) + mesh116 * Math.Cos(phaseAngle)
                                    rotatedZ = mesh117
                                    phasedEndX = rotatedEndX * Math.Cos(phaseAngle) - rotatedEndY * Math.Sin(phaseAngle)
                                    phasedEndY = rotatedEndX * Math.Sin(phaseAngle) + rotatedEndY * Math.Cos(phaseAngle)
                                    phasedEndZ = rotatedEndZ
                                    savedContactX = contactX
                                    savedContactY = contactY
                                    savedContactZ = contactZ
                                    ' contactX/Y/Z hold the turned point from here until label 16
                                    ' restores the saved one.
                                    contactX = rotatedX
                                    contactY = rotatedY
                                    contactZ = rotatedZ
                                    endX = phasedEndX
                                    endY = phasedEndY
                                    endZ = phasedEndZ
                                    ' The end point is pulled toward the origin until z is
                                    ' within ±spec31/2. Example: spec31 = 20 and end (30, 6,
                                    ' 15) give (20, 4, 10). unclippedEndZ is kept because endZ
                                    ' is replaced before the ratio is taken.
                                    unclippedEndZ = endZ
                                    If unclippedEndZ > spec31 / 2.0 Then endZ = spec31 / 2.0
                                    If unclippedEndZ > spec31 / 2.0 Then endX *= endZ / unclippedEndZ
                                    If unclippedEndZ > spec31 / 2.0 Then endY *= endZ / unclippedEndZ
                                    If unclippedEndZ < -spec31 / 2.0 Then endZ = -spec31 / 2.0
                                    If unclippedEndZ < -spec31 / 2.0 Then endX *= endZ / unclippedEndZ
                                    If unclippedEndZ < -spec31 / 2.0 Then endY *= endZ / unclippedEndZ
                                End If
                                ' Line type 2 takes the contact and end points into the mate
                                ' frame at the current angles, then passes them through the
                                ' pair mapping again. The net effect is pair(Rz(−θ)·pair(p))
                                ' with θ = gearAngle + phaseAngle/spec12, expressed in
                                ' contact-frame coordinates.
                                If analysisMode = 24.0 And mode24LineType = 2.0 Then
                                    gearAngle = rotationAngle / spec12
                                    rot11 = -Math.Cos(gearAngle)
                                    rot12 = -Math.Sin(gearAngle) * Math.Cos(spec1)
                                    rot21 = Math.Sin(gearAngle)
                                    rot22 = -Math.Cos(gearAngle) * Math.Cos(spec1)
                                    rot31 = 0
                                    rot32 = Math.Sin(spec1)
                                    mateX = rot11 * contactX + rot12 * contactY + Math.Sin(gearAngle) * Math.Sin(spec1) * contactZ + spec11 * Math.Cos(gearAngle)
                                    mateY = rot21 * contactX + rot22 * contactY + Math.Cos(gearAngle) * Math.Sin(spec1) * contactZ - spec11 * Math.Sin(gearAngle)
                                    mateZ = rot31 * contactX + rot32 * contactY + Math.Cos(spec1) * contactZ
                                    ' The end point goes through the same mate mapping as the
                                    ' contact point, with the same gearAngle and phaseAngle.
                                    mateEndX = rot11 * endX + rot12 * endY + Math.Sin(gearAngle) * Math.Sin(spec1) * endZ + spec11 * Math.Cos(gearAngle)
                                    mateEndY = rot21 * endX + rot22 * endY + Math.Cos(gearAngle) * Math.Sin(spec1) * endZ - spec11 * Math.Sin(gearAngle)
                                    mateEndZ = rot31 * endX + rot32 * endY + Math.Cos(spec1) * endZ
                                    turnedX = mateX * Math.Cos(phaseAngle / spec12) + mateY * Math.Sin(phaseAngle / spec12)
                                    turnedY = -mateX * Math.Sin(phaseAngle / spec12) + mateY * Math.Cos(phaseAngle / spec12)
                                    turnedZ = mateZ
                                    ' This is the pair mapping again, applied to the turned
                                    ' mate point.
                                    turnedCopyX = spec11 - turnedX
                                    turnedCopyY = -(turnedY * Math.Cos(spec1) - turnedZ * Math.Sin(spec1))
                                    turnedCopyZ = turnedY * Math.Sin(spec1) + turnedZ * Math.Cos(spec1)
                                    turnedEndX = mateEndX * Math.Cos(phaseAngle / spec12) + mateEndY * Math.Sin(phaseAngle / spec12)
                                    turnedEndY = -mateEndX * Math.Sin(phaseAngle / spec12) + mateEndY * Math.Cos(phaseAngle / spec12)
                                    turnedEndZ = mateEndZ
                                    flippedEndX = spec11 - turnedEndX
                                    flippedEndY = -(turnedEndY * Math.Cos(spec1) - turnedEndZ * Math.Sin(spec1))
                                    flippedEndZ = turnedEndY * Math.Sin(spec1) + turnedEndZ * Math.Cos(spec1)
                                    savedContactX = contactX
                                    savedContactY = contactY
                                    savedContactZ = contactZ
                                    contactX = turnedCopyX
                                    contactY = turnedCopyY
                                    contactZ = turnedCopyZ
                                    endX = flippedEndX
                                    endY = flippedEndY
                                    endZ = flippedEndZ
                                End If
                                ' Mode 24 has no style for type 3, so that type keeps the
                                ' style set earlier.
                                If analysisMode = 21.0 And mode21LineType = 1.0 Then lineStyle = 1.0
                                If analysisMode = 21.0 And mode21LineType = 2.0 Then lineStyle = 2.0
                                If analysisMode = 21.0 And mode21LineType = 3.0 Then lineStyle = 4.0
                                If analysisMode = 24.0 And mode24LineType = 1.0 Then lineStyle = 1.0
                                If analysisMode = 24.0 And mode24LineType = 2.0 Then lineStyle = 2.0
                                ' The contact-view segment requires its end point to lie
                                ' within ±spec31/2 in z.
                                If Not (analysisMode = 21.0 And mode21LineType = 2.0) Then
                                    ' Mode 24 type 2 draws no contact-view segment and goes
                                    ' straight to the mate view.
                                    If analysisMode = 24.0 And mode24LineType = 2.0 Then GoTo 15
                                    ' Example: spec31 = 20 rejects an end point with z = 12 or z =
                                    ' −12.
                                    If endZ > spec31 / 2.0 Then GoTo 15
                                    If -spec31 / 2.0 > endZ Then GoTo 15

                                    contactLine21 = New Double(45) {}
                                    contactLine21(0) = contactX
                                    contactLine21(1) = contactY
                                    contactLine21(2) = contactZ
                                    contactLine21(3) = endX
                                    contactLine21(4) = endY
                                    contactLine21(5) = endZ
                                    contactLine21(6) = 0
                                    contactLine21(7) = lineStyle
                                    contactLine21(8) = 1
                                    図解析図.Instance.線画(contactLine21)
                                    If analysisMode = 24.0 And plotStyle = 4.0 Then
                                        If wrapAngle <> 0.0 Then
                                            endLine21 = New Double(45) {}
                                            endLine21(0) = prevEndX
                                            endLine21(1) = prevEndY
                                            endLine21(2) = prevEndZ
                                            endLine21(3) = endX
                                            endLine21(4) = endY
                                            endLine21(5) = endZ
                                            endLine21(6) = 0
                                            endLine21(7) = lineStyle
                                            endLine21(8) = 1
                                            図解析図.Instance.線画(endLine21)
                                        End If
                                        prevEndX = endX
                                        prevEndY = endY
                                        prevEndZ = endZ
                                    End If
                                End If
15:
                                ' The mate-view segment is bounded by the mate face width
                                ' spec32.
                                If Not (analysisMode = 21.0 And mode21LineType = 1.0) Then
                                    ' Mode 24 type 1 draws no mate-view segment and goes straight
                                    ' to label 16.
                                    If analysisMode = 24.0 And mode24LineType = 1.0 Then GoTo 16
                                    pairX = -contactX + spec11
                                    pairY = -contactY * Math.Cos(spec1) + contactZ * Math.Sin(spec1)
                                    pairZ = contactY * Math.Sin(spec1) + contactZ * Math.Cos(spec1)
                                    pairEndX = -endX + spec11
                                    pairEndY = -endY * Math.Cos(spec1) + endZ * Math.Sin(spec1)
                                    pairEndZ = endY * Math.Sin(spec1) + endZ * Math.Cos(spec1)
                                    ' Example: spec32 = 16 rejects a mate end point with z = 9 or
                                    ' z = −9.
                                    If pairEndZ > spec32 / 2.0 Then GoTo 16
                                    If -spec32 / 2.0 > pairEndZ Then GoTo 16

                                    pairLine21 = New Double(45) {}
                                    pairLine21(0) = pairX
                                    pairLine21(1) = pairY
                                    pairLine21(2) = pairZ
                                    pairLine21(3) = pairEndX
                                    pairLine21(4) = pairEndY
                                    pairLine21(5) = pairEndZ
                                    pairLine21(6) = 0
                                    pairLine21(7) = lineStyle
                                    pairLine21(8) = 1
                                    図解析図.Instance.線画Ｂ(pairLine21)
                                    If analysisMode = 24.0 And plotStyle = 4.0 Then
                                        If wrapAngle <> 0.0 Then
                                            pairEndLine21 = New Double(45) {}
                                            pairEndLine21(0) = prevPairEndX
                                            pairEndLine21(1) = prevPairEndY
                                            pairEndLine21(2) = prevPairEndZ
                                            pairEndLine21(3) = pairEndX
                                            pairEndLine21(4) = pairEndY
                                            pairEndLine21(5) = pairEndZ
                                            pairEndLine21(6) = 0
                                            pairEndLine21(7) = lineStyle
                                            pairEndLine21(8) = 1
                                            図解析図.Instance.線画(pairEndLine21)
                                        End If
                                        prevPairEndX = pairEndX
                                        prevPairEndY = pairEndY
                                        prevPairEndZ = pairEndZ
                                    End If
                                End If
16:
                                ' Mode 24 puts back the contact point replaced for line types
                                ' 1 and 2, so later code sees unturned coordinates.
                                previousInner = innerValue
                                If analysisMode = 24.0 Then
                                    contactX = savedContactX
                                    contactY = savedContactY
                                    contactZ = savedContactZ
                                End If
                        End Select
                End Select

                ' Modes 21 and 24 with plotStyle 4 step the wrap angle for the current contact
                ' point. Each angle gets its own quantity call and its own segments.
                Select Case analysisMode
                    Case 21.0, 24.0
                        Select Case plotStyle
                            Case 4.0
                                ' wrapAngle runs from 0 to 2π in steps of
                                ' 2π/(108·wrapDivisions); wrapDivisions 1 gives 109 angles
                                ' 3.33° apart. The extra 0.00001 keeps 2π despite rounding.
                                ' The loop reuses wrapAngle, so the TextBox4 value is lost for
                                ' the rest of the run, and wrapDivisions must be positive.
                                For wrapAngle = 0 To PI * 2.0 + 0.00001 Step PI * 2.0 / (108.0 * wrapDivisions)
                                    ' A new array is built for each angle, so no slot carries over
                                    ' from one angle to the next. Only the end points kept in
                                    ' prevEnd and prevPairEnd link the angles.
                                    quantitiesWrap = New Double(100) {}
                                    quantitiesWrap(0) = gearSetting14
                                    quantitiesWrap(1) = mesh59
                                    quantitiesWrap(2) = mesh70
                                    quantitiesWrap(3) = mesh71
                                    quantitiesWrap(4) = mesh72
                                    quantitiesWrap(5) = mesh73
                                    quantitiesWrap(6) = mesh74
                                    quantitiesWrap(7) = mesh75
                                    quantitiesWrap(8) = gearSetting13
                                    quantitiesWrap(11) = input90
                                    quantitiesWrap(12) = spec12
                                    quantitiesWrap(13) = spec1
                                    quantitiesWrap(14) = axisAX
                                    quantitiesWrap(15) = axisAY
                                    quantitiesWrap(16) = axisAZ
                                    quantitiesWrap(17) = axisBX
                                    quantitiesWrap(18) = axisBY
                                    quantitiesWrap(21) = axisBZ
                                    quantitiesWrap(22) = contactX
                                    quantitiesWrap(23) = contactY
                                    quantitiesWrap(24) = contactZ
                                    quantitiesWrap(25) = spec11
                                    quantitiesWrap(26) = analysisMode
                                    quantitiesWrap(27) = plotStyle
                                    quantitiesWrap(28) = wrapAngle
                                    quantitiesWrap(31) = input99
                                    quantitiesWrap(32) = contactMode
                                    quantitiesWrap(33) = input33
                                    quantitiesWrap(34) = input34
                                    quantitiesWrap(38) = mesh76
                                    quantitiesWrap(39) = mesh100
                                    quantitiesWrap(40) = mesh101
                                    quantitiesWrap(41) = mesh102
                                    quantitiesWrap(42) = mesh103
                                    quantitiesWrap(43) = mesh104
                                    quantitiesWrap(44) = mesh105
                                    quantitiesWrap(45) = mesh106
                                    quantitiesWrap(46) = mesh107
                                    quantitiesWrap(47) = mesh108
                                    quantitiesWrap(48) = mesh109
                                    quantitiesWrap(49) = mesh110
                                    quantitiesWrap(70) = mesh111
                                    quantitiesWrap(71) = mesh112
                                    quantitiesWrap(72) = mesh113
                                    quantitiesWrap(73) = mesh114
                                    quantitiesWrap(74) = rotationAngle
                                    quantitiesWrap(75) = gearSetting11
                                    諸量計算(quantitiesWrap)
                                    ' Inside this loop the normal is skipped for gearSetting14 =
                                    ' 11, whereas the quantity calls outside the loop skip it for
                                    ' 5.
                                    If gearSetting14 <> 11.0 Then
                                        crossX = -(axisAY * axisBZ - axisAZ * axisBY)
                                        crossY = -(axisAZ * axisBX - axisAX * axisBZ)
                                        crossZ = -(axisAX * axisBY - axisAY * axisBX)
                                        crossLength = Math.Sqrt(crossX * crossX + crossY * crossY + crossZ * crossZ)
                                        ' A zero cross product leaves the wrap loop through label
                                        ' 26, so the remaining angles of this step draw nothing.
                                        If crossLength = 0 Then GoTo 26
                                        normalX = crossX / crossLength
                                        normalY = crossY / crossLength
                                        normalZ = crossZ / crossLength
                                        axisBLength = Math.Sqrt(axisBX * axisBX + axisBY * axisBY + axisBZ * axisBZ)
                                        unitAxisBX = axisBX / axisBLength
                                        unitAxisBY = axisBY / axisBLength
                                        unitAxisBZ = axisBZ / axisBLength
                                    End If
                                    endX = quantitiesWrap(51)
                                    endY = quantitiesWrap(52)
                                    endZ = quantitiesWrap(53)
                                    quantity54 = quantitiesWrap(54)
                                    quantity55 = quantitiesWrap(55)
                                    quantity56 = quantitiesWrap(56)
                                    quantity57 = quantitiesWrap(57)
                                    quantity58 = quantitiesWrap(58)
                                    quantity59 = quantitiesWrap(59)
                                    quantity60 = quantitiesWrap(60)

                                    ' The 7900 marker likewise abandons the remaining angles of
                                    ' this step.
                                    If quantity55 = 7900.0 Then GoTo 26
                                    If endX > 10000.0 Then endX = 10000.0
                                    If endX < -10000.0 Then endX = -10000.0
                                    If endY > 10000.0 Then endY = 10000.0
                                    If endY < -10000.0 Then endY = -10000.0
                                    If endZ > 10000.0 Then endZ = 10000.0
                                    If endZ < -10000.0 Then endZ = -10000.0

                                    ' Same turning as in the plotStyle 5 branch, applied at
                                    ' each wrap angle.
                                    If analysisMode = 24.0 And mode24LineType = 1.0 Then
                                        mesh115 = contactX * Math.Cos(rotationAngle) - contactY * Math.Sin(rotationAngle)
                                        mesh116 = contactX * Math.Sin(rotationAngle) + contactY * Math.Cos(rotationAngle)
                                        mesh117 = contactZ
                                        rotatedEndX = endX * Math.Cos(rotationAngle) - endY * Math.Sin(rotationAngle)
                                        rotatedEndY = endX * Math.Sin(rotationAngle) + endY * Math.Cos(rotationAngle)
                                        rotatedEndZ = endZ
                                        If analysisMode = 3.0 Or analysisMode = 4.0 Then phaseAngle = 0
                                        rotatedX = mesh115 * Math.Cos(phaseAngle) - mesh116 * Math.Sin(phaseAngle)
                                        rotatedY = mesh115 * Math.Sin(phaseAngle) + mesh116 * Math.Cos(phaseAngle)
                                        rotatedZ = mesh117
                                        phasedEndX = rotatedEndX * Math.Cos(phaseAngle) - rotatedEndY * Math.Sin(phaseAngle)
                                        phasedEndY = rotatedEndX * Math.Sin(phaseAngle) + rotatedEndY * Math.Cos(phaseAngle)
                                        phasedEndZ = rotatedEndZ
                                        ' For line types 1 and 2, the save here and the restore at
                                        ' label 20 bracket each angle, so every angle starts from
                                        ' the unturned contact point.
                                        savedContactX = contactX
                                        savedContactY = contactY
                                        savedContactZ = contactZ
                                        contactX = rotatedX
                                        contactY = rotatedY
                                        contactZ = rotatedZ
                                        endX = phasedEndX
                                        endY = phasedEndY
                                        endZ = phasedEndZ
                                    End If
                                    If analysisMode = 24.0 And mode24LineType = 2.0 Then
                                        gearAngle = rotationAngle / spec12
                                        rot11 = -Math.Cos(gearAngle)
                                        rot12 = -Math.Sin(gearAngle) * Math.Cos(spec1)
                                        rot21 = Math.Sin(gearAngle)
                                        rot22 = -Math.Cos(gearAngle) * Math.Cos(spec1)
                                        rot31 = 0
                                        rot32 = Math.Sin(spec1)
                                        mateX = rot11 * contactX + rot12 * contactY + Math.Sin(gearAngle) * Math.Sin(spec1) * contactZ + spec11 * Math.Cos(gearAngle)
                                        mateY = rot21 * contactX + rot22 * contactY + Math.Cos(gearAngle) * Math.Sin(spec1) * contactZ - spec11 * Math.Sin(gearAngle)
                                        mateZ = rot31 * contactX + rot32 * contactY + Math.Cos(spec1) * contactZ
                                        mateEndX = rot11 * endX + rot12 * endY + Math.Sin(gearAngle) * Math.Sin(spec1) * endZ + spec11 * Math.Cos(gearAngle)
                                        mateEndY = rot21 * endX + rot22 * endY + Math.Cos(gearAngle) * Math.Sin(spec1) * endZ - spec11 * Math.Sin(gearAngle)
                                        mateEndZ = rot31 * endX + rot32 * endY + Math.Cos(spec1) * endZ
                                        turnedX = mateX * Math.Cos(phaseAngle / spec12) + mateY * Math.Sin(phaseAngle / spec12)
                                        turnedY = -mateX * Math.Sin(phaseAngle / spec12) + mateY * Math.Cos(phaseAngle / spec12)
                                        turnedZ = mateZ
                                        turnedCopyX = spec11 - turnedX
                                        turnedCopyY = -(turnedY * Math.Cos(spec1) - turnedZ * Math.Sin(spec1))
                                        turnedCopyZ = turnedY * Math.Sin(spec1) + turnedZ * Math.Cos(spec1)
                                        turnedEndX = mateEndX * Math.Cos(phaseAngle / spec12) + mateEndY * Math.Sin(phaseAngle / spec12)
                                        turnedEndY = -mateEndX * Math.Sin(phaseAngle / spec12) + mateEndY * Math.Cos(phaseAngle / spec12)
                                        turnedEndZ = mateEndZ
                                        flippedEndX = spec11 - turnedEndX
                                        flippedEndY = -(turnedEndY * Math.Cos(spec1) - turnedEndZ * Math.Sin(spec1))
                                        flippedEndZ = turnedEndY * Math.Sin(spec1) + turnedEndZ * Math.Cos(spec1)
                                        savedContactX = contactX
                                        savedContactY = contactY
                                        savedContactZ = contactZ
                                        contactX = turnedCopyX
                                        contactY = turnedCopyY
                                        contactZ = turnedCopyZ
                                        endX = flippedEndX
                                        endY = flippedEndY
                                        endZ = flippedEndZ
                                    End If
                                    If analysisMode = 21.0 And mode21LineType = 1.0 Then lineStyle = 1.0
                                    If analysisMode = 21.0 And mode21LineType = 2.0 Then lineStyle = 2.0
                                    If analysisMode = 21.0 And mode21LineType = 3.0 Then lineStyle = 4.0
                                    If analysisMode = 24.0 And mode24LineType = 1.0 Then lineStyle = 1.0
                                    If analysisMode = 24.0 And mode24LineType = 2.0 Then lineStyle = 2.0
                                    If Not (analysisMode = 21.0 And mode21LineType = 2.0) Then
                                        If analysisMode = 24.0 And mode24LineType = 2.0 Then GoTo 18
                                        ' No contact-view segment is drawn within 0.01 rad
                                        ' (0.57°) of 0, π or 2π.
                                        If Math.Abs(wrapAngle) < 0.01 Or Math.Abs(wrapAngle - PI) < 0.01 Or Math.Abs(wrapAngle - 2.0 * PI) < 0.01 Then GoTo 18
                                        ' The end point must also lie within ±spec31/2 in z. A
                                        ' rejected angle draws nothing in the contact view and
                                        ' leaves prevEnd unchanged.
                                        If endZ > spec31 / 2.0 Then GoTo 18
                                        If -spec31 / 2.0 > endZ Then GoTo 18

                                        contactLineWrap = New Double(45) {}
                                        contactLineWrap(0) = contactX
                                        contactLineWrap(1) = contactY
                                        contactLineWrap(2) = contactZ
                                        contactLineWrap(3) = endX
                                        contactLineWrap(4) = endY
                                        contactLineWrap(5) = endZ
                                        contactLineWrap(6) = 0
                                        contactLineWrap(7) = lineStyle
                                        contactLineWrap(8) = 1
                                        図解析図.Instance.線画(contactLineWrap)
                                        ' Consecutive end points are joined by a segment from the
                                        ' previous end to this one.
                                        If analysisMode = 24.0 And plotStyle = 4.0 Then
                                            ' An x of exactly 0 counts as no previous end, so
                                            ' the first drawn angle only records its end point.
                                            If prevEndX <> 0.0 Then
                                                If wrapAngle = 0.0 Then GoTo 17
                                                endLineWrap = New Double(45) {}
                                                endLineWrap(0) = prevEndX
                                                endLineWrap(1) = prevEndY
                                                endLineWrap(2) = prevEndZ
                                                endLineWrap(3) = endX
                                                endLineWrap(4) = endY
                                                endLineWrap(5) = endZ
                                                endLineWrap(6) = 0
                                                endLineWrap(7) = lineStyle
                                                endLineWrap(8) = 1
                                                図解析図.Instance.線画(endLineWrap)
                                            End If
17:
                                            ' prevEnd is not cleared in this method, so it
                                            ' survives between steps. The first drawn angle of a
                                            ' later step therefore joins to the last end point of
                                            ' the step before.
                                            prevEndX = endX
                                            prevEndY = endY
                                            prevEndZ = endZ
                                        End If
                                    End If
18:
                                    ' The mate view runs for every line type except mode 21 type 1
                                    ' and mode 24 type 1.
                                    If Not (analysisMode = 21.0 And mode21LineType = 1.0) Then
                                        If analysisMode = 24.0 And mode24LineType = 1.0 Then GoTo 20
                                        pairX = -contactX + spec11
                                        pairY = -contactY * Math.Cos(spec1) + contactZ * Math.Sin(spec1)
                                        pairZ = contactY * Math.Sin(spec1) + contactZ * Math.Cos(spec1)
                                        pairEndX = -endX + spec11
                                        pairEndY = -endY * Math.Cos(spec1) + endZ * Math.Sin(spec1)
                                        pairEndZ = endY * Math.Sin(spec1) + endZ * Math.Cos(spec1)
                                        ' The same angle and face-width skips apply to the
                                        ' mate view, using spec32.
                                        If Not (Math.Abs(wrapAngle) < 0.01 Or Math.Abs(wrapAngle - PI) < 0.01 Or Math.Abs(wrapAngle - 2.0 * PI) < 0.01) Then
                                            If pairEndZ > spec32 / 2.0 Then GoTo 19
                                            If -spec32 / 2.0 > pairEndZ Then GoTo 19

                                            pairLineWrap = New Double(45) {}
                                            pairLineWrap(0) = pairX
                                            pairLineWrap(1) = pairY
                                            pairLineWrap(2) = pairZ
                                            pairLineWrap(3) = pairEndX
                                            pairLineWrap(4) = pairEndY
                                            pairLineWrap(5) = pairEndZ
                                            pairLineWrap(6) = 0
                                            pairLineWrap(7) = lineStyle
                                            pairLineWrap(8) = 1
                                            図解析図.Instance.線画Ｂ(pairLineWrap)
                                            If analysisMode = 24.0 And plotStyle = 4.0 Then
                                                ' As on the contact side, a previous x of exactly 0
                                                ' means there is no previous end yet, and the first
                                                ' angle only records its end.
                                                If prevPairEndX <> 0.0 Then
                                                    If wrapAngle = 0.0 Then GoTo 19
                                                    pairEndLineWrap = New Double(45) {}
                                                    pairEndLineWrap(0) = prevPairEndX
                                                    pairEndLineWrap(1) = prevPairEndY
                                                    pairEndLineWrap(2) = prevPairEndZ
                                                    pairEndLineWrap(3) = pairEndX
                                                    pairEndLineWrap(4) = pairEndY
                                                    pairEndLineWrap(5) = pairEndZ
                                                    pairEndLineWrap(6) = 0
                                                    pairEndLineWrap(7) = lineStyle
                                                    pairEndLineWrap(8) = 1
                                                    図解析図.Instance.線画Ｂ(pairEndLineWrap)
                                                End If
                                                prevPairEndX = pairEndX
                                                prevPairEndY = pairEndY
                                                prevPairEndZ = pairEndZ
                                            End If
                                        End If
19:
                                        ' previousInner is updated per angle but with the same
                                        ' innerValue, so the next step's continuity tests are
                                        ' unaffected.
                                        previousInner = innerValue
                                    End If
20:
                                    If analysisMode = 24.0 Then
                                        contactX = savedContactX
                                        contactY = savedContactY
                                        contactZ = savedContactZ
                                    End If
                                    ' Without CheckBox55 the loop goes straight to the next angle
                                    ' and skips the repaints below.
                                    If HomeDetailSettingsForm.Instance.CheckBox55.Checked = False Then Continue For
                                    Select Case plotStyle
                                        Case 1.0, 2.0, 3.0, 5.0, 6.0
                                            GoTo 26
                                    End Select
                                    ' Mode 21 with RadioButton7, or mode 24 with
                                    ' RadioButton15, repaints after every wrap angle.
                                    If analysisMode = 21.0 And HomeDetailSettings2Form.Instance.RadioButton7.Checked Then
                                        図解析図.Instance.Refresh()
                                    End If
                                    If analysisMode = 24.0 And HomeDetailSettings2Form.Instance.RadioButton15.Checked Then
                                        図解析図.Instance.Refresh()
                                    End If
                                Next
                                ' One more message pump and repaint follow after all angles for
                                ' this contact point.
                                My.Application.DoEvents()
                                図解析図.Instance.Refresh()
                        End Select
                End Select

                ' Marks for modes 1, 5, 7 and 9: markMode 2 marks points where |quantity56| <
                ' 0.01, and markMode 3 marks points where |quantity57| > 10. Other steps of
                ' these modes end here.
                If contactMode <> 2 Then
                    Select Case analysisMode
                        Case 1.0, 5.0, 7.0, 9.0
                            Select Case markMode
                                Case 2
                                    ' When the test passes, markMode 2 goes straight to the mark
                                    ' at label 25 and skips the mode 2 path block.
                                    If Not (Math.Abs(quantity56) < 0.01) Then GoTo 26
                                    GoTo 25
                                Case 3
                                    ' A zero quantity57 becomes 0.0001, so the reciprocal is
                                    ' 10000 and the test fails instead of dividing by zero.
                                    ' Example: 20 gives 0.05 and is marked.
                                    If quantity57 = 0.0 Then quantity57 = 0.0001
                                    If Not (Math.Abs(1.0 / quantity57) < 0.1) Then GoTo 26
                                    GoTo 25
                            End Select
                    End Select

                    Select Case analysisMode
                        Case 2.0
                            ' A discontinuous step still updates the previous path point at label
                            ' 23, so the next continuous step joins to this step's point.
                            If innerValue <> previousInner + innerStep Then GoTo 23
                            ' Mode 2 draws the path only inside x ∈ [−50, 100] and y, z ∈
                            ' [−50, 50], and only on continuous steps.
                            If pathX < -50.0 Or pathX > 100.0 Then GoTo 23
                            If pathY < -50.0 Or pathY > 50.0 Then GoTo 23
                            If pathZ < -50.0 Or pathZ > 50.0 Then GoTo 23

                            ' Only slots 0–7 are filled, and slots 6 and 7 are 0.
                            pathLine = New Double(12) {}
                            pathLine(0) = pathX
                            pathLine(1) = pathY
                            pathLine(2) = pathZ
                            pathLine(3) = prevPathX
                            pathLine(4) = prevPathY
                            pathLine(5) = prevPathZ
                            pathLine(6) = 0
                            pathLine(7) = 0
                            図解析図.Instance.線画(pathLine)
23:
                            previousInner = innerValue
                            prevPathX = pathX
                            prevPathY = pathY
                            prevPathZ = pathZ
                    End Select

                    ' Past the path block, a step reaches the mark at label 25 only as mode 1, 5,
                    ' 7 or 9 with markMode 2 or 3 and a passing test. Everything else ends at
                    ' label 26.
                    If contactMode = 2 Then GoTo 26
                    Select Case analysisMode
                        Case 1.0, 5.0, 7.0, 9.0
                            Select Case markMode
                                Case 2
                                    If Not (Math.Abs(quantity56) < 0.01) Then GoTo 26
                                Case 3
                                    If quantity57 = 0.0 Then quantity57 = 0.0001
                                    If Not (Math.Abs(1.0 / quantity57) < 0.1) Then GoTo 26
                                Case Else
                                    GoTo 26
                            End Select
                        Case Else
                            GoTo 26
                    End Select
25:
                    ' The mark is placed at the contact point, with 1 in slot 3 and 5 in slot 8.
                    contactMark = New Double(12) {}
                    contactMark(0) = contactX
                    contactMark(1) = contactY
                    contactMark(2) = contactZ
                    contactMark(3) = 1
                    contactMark(8) = 5.0
                    図解析図.Instance.円(contactMark)
                End If
26:
                ' Status text and progress apply only to the RadioButton26/28 sweep; other runs go
                ' straight to the end-of-step update.
                If ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked Then
                    ' With RadioButton19, the first step arriving here writes the status text,
                    ' draws marks if the point is on the face, and returns through label 27.
                    ' The rest of the sweep is not evaluated.
                    If HomeDetailSettings2Form.Instance.RadioButton19.Checked = True Then
                        If outsideFlag = 1.0 Then
                            図解析図.Instance.TextBox13.Text = "歯面外"
                            GoTo 27
                        End If
                        図解析図.Instance.TextBox13.Text = "歯面内"

                        ' Two marks, with 0.8 and 1.5 in slot 3, are placed at the contact
                        ' point and at its pair-mapped point (円Ｂ maps it back) on 図解析図.
                        innerMark = New Double(12) {}
                        innerMark(0) = contactX
                        innerMark(1) = contactY
                        innerMark(2) = contactZ
                        innerMark(3) = 0.8
                        innerMark(4) = 4.0
                        innerMark(10) = 1.0
                        図解析図.Instance.円(innerMark)

                        outerMark = New Double(12) {}
                        outerMark(0) = contactX
                        outerMark(1) = contactY
                        outerMark(2) = contactZ
                        outerMark(3) = 1.5
                        outerMark(4) = 4.0
                        outerMark(10) = 1.0
                        図解析図.Instance.円(outerMark)
                        ' The mate marks use the same pair mapping as the mate traces.
                        pairX = -contactX + spec11
                        pairY = -contactY * Math.Cos(spec1) + contactZ * Math.Sin(spec1)
                        pairZ = contactY * Math.Sin(spec1) + contactZ * Math.Cos(spec1)

                        pairInnerMark = New Double(12) {}
                        pairInnerMark(0) = pairX
                        pairInnerMark(1) = pairY
                        pairInnerMark(2) = pairZ
                        pairInnerMark(3) = 0.8
                        pairInnerMark(4) = 4.0
                        pairInnerMark(10) = 1.0
                        図解析図.Instance.円Ｂ(pairInnerMark)

                        pairOuterMark = New Double(12) {}
                        pairOuterMark(0) = pairX
                        pairOuterMark(1) = pairY
                        pairOuterMark(2) = pairZ
                        pairOuterMark(3) = 1.5
                        pairOuterMark(4) = 4.0
                        pairOuterMark(10) = 1.0
                        図解析図.Instance.円Ｂ(pairOuterMark)
                        GoTo 27
                    End If

                    ' Progress is shown as a whole percentage of innerDivisions + 1 steps; a
                    ' roundScale of 10 would give tenths. Example: 37 steps of 100 divisions
                    ' give 36.63, shown as 37.
                    roundScale = 1.0
                    ' progressCount is not reset between outer passes. This sweep has a single
                    ' outer pass, so the count follows the inner steps.
                    progressCount += 1
                    progressPercent = 100.0 * progressCount / (innerDivisions + 1.0)
                    progressScaled = progressPercent
                    progressScaled *= roundScale
                    progressRounded = Int(progressScaled)
                    ' Rounds up only above .5, so 36.5 shows as 36.
                    If progressScaled - progressRounded > 0.5 Then progressRounded += 1.0
                    progressScaled = progressRounded / roundScale
                    progressPercent = progressScaled
                    図解析図.Instance.TextBox12.Text = CStr(progressPercent)
                    図解析図.Instance.Refresh()
                    My.Application.DoEvents()
                    図解析図.Instance.Refresh()
                End If
                ' The continuity test at the next step compares against this value, set even
                ' for rejected steps.
                previousInner = innerValue
                図解析図.Instance.Refresh()
            Next
        Next
        ' Final repaint after both loops; it is skipped when the method leaves through label
        ' 27.
        My.Application.DoEvents()
        図解析図.Instance.Refresh()
27:
    End Sub

End Class
