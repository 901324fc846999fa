' Sweeps a grid of tooth-surface parameters through ComputeToothPoint and draws each pair of
' consecutive results as a 3D line segment on 図解析図. The grid runs beta across and a radius-like
' value down, and each beta value gives one column of segments. Both plot methods read their
' inputs fresh from the settings forms (ホーム, 設定歯車設定, 設定表示設定, 設計諸元設計, 設計各種) on every call. They
' pack those inputs into a 46-slot Double array and read the computed point back from slots 25 to
' 28 of that same array. PlotToothContactLines draws with 線画 and drops segments whose points leave
' two circular limits or the face width. PlotToothContactLinesAlt draws the other flank with 線画Ｂ
' and temporarily switches radio buttons on 設定歯車設定 around its sweep; the only state carried
' between samples is local, and the canvas is refreshed once per beta column.
Partial Public Class 解析接触面等
    Inherits Form

    ''' <summary>
    ''' Draws the main flank. Inputs are snapshotted once at the start, except that 諸元設計 is read
    ''' again for every sample after the first in a column. The beta range Range4..Range5 is widened
    ''' by half its width on both sides, and the radius range Range2..Range3 is walked in full for
    ''' each beta value.
    ''' </summary>
    Public Sub PlotToothContactLines()          ''z1からの横軸とした行座標系（添字Ｑ）での三次元歯面
        Dim calcMode, drawMode As Double
        Dim Gear1, Gear11, Gear12, Gear13, Gear14, Gear21, Gear22, Gear23, Gear24 As Double
        Dim viewMode, Disp48, Disp2, Disp3, Disp5, Disp11, Disp14, Disp15 As Integer
        Dim Disp4, Disp6, Disp7, Disp8, Disp9, Disp10, Disp12, Disp13, Disp49, Disp16, Disp17, Disp18, Disp19, Disp20 As Double
        Dim Disp21, Disp22, Disp23, Disp24, Disp25, Disp26, Disp27, Disp28, Disp29, Disp30, Disp31, Disp32, Disp33, Disp34 As Double
        Dim Disp35, Disp36, Disp37, Disp38, Disp39, Disp40, Disp41, Disp42, Disp43, Disp44, Disp45, Disp46, Disp47 As Double
        Dim DispCopy13, DispCopy49, PitchFactorX, PitchFactorY, DispCopy25, DispCopy26 As Double
        Dim Spec1, Spec2, Spec3, Spec4, Spec11, Spec12, Spec13, Spec14, Spec15, Spec16, Spec17, Spec18, Spec19, Spec20 As Double
        Dim Spec31, Spec32, Spec33, Spec34, Spec35, Spec36, Spec37, Spec38, Spec39, Spec40, Spec41, Spec42, Spec43, Spec44, Spec45, Spec46 As Double
        Dim Spec52, Spec53, Spec54, Spec55, Spec56, Spec57, Spec58, Spec59, Spec60, Spec61, Spec62, Spec63, Spec64, Spec65, Spec66 As Double
        Dim Spec67, Spec68, Spec69, Spec71, Spec72, Spec73, Spec77, Spec78, Spec79, Spec80, Spec81, Spec82, Spec83, Spec84 As Double
        Dim Spec85, Spec86, Spec87, Spec88, Spec89, Spec90, Spec91, Spec92 As Double
        Dim MainSurf1, MainSurf2, MainSurf3, MainSurf4, MainSurf5, MainSurf6, MainSurf7, MainSurf8 As Double
        Dim OtherSurf1, OtherSurf2, OtherSurf3, OtherSurf4, OtherSurf5, OtherSurf6, OtherSurf7, OtherSurf8 As Double
        Dim Range1, Range2, Range3, Range4, Range5, Range10, Range11, Range28, Range29, Range30, Range31 As Double
        Dim RAQj, XxRQ1, YxRQ1, XQ2, YQ2, ZQ2, XAQ0, LC, YAQ0, ZAQ0, AXQT, CQR, A12, A13, D, RotationAngle As Double
        Dim StepCountX, StepCountY, StartX, EndX, StepX, StartY, EndY, StepY, LineColor, NewStartX, NewEndX As Double
        Dim BetaLoop, RadiusLoop, BetaValue, RadiusValue As Double
        Dim DRAQ, DRAQJ, XQ, TETAQR As Double
        Dim PointX, PointY, PointZ, PrevX, PrevY, PrevZ As Double
        Dim ZoneFlag, PrevZoneFlag, WidthFlag, PrevWidthFlag, HalfWidthMin, HalfWidthMax, LimitRadius1, LimitRadius2 As Double

        Dim PI As Double = 3.14159265358979
        ' Each settings call returns a Double array that is read by fixed index. Of the values
        ' copied below, the sweep reads only Gear12, Gear13, Disp23, Disp24, Spec2, Spec11,
        ' Spec13, Spec17 to Spec19, Spec31, Spec58 to Spec66, Spec71, Spec77, MainSurf2 to
        ' MainSurf5, Range2 to Range5, rangeData(32), specData(132) and specData(238).
        Dim analysisData(60) As Double
        analysisData = ホーム.解析設定()
        calcMode = analysisData(5)
        drawMode = analysisData(30)
        Dim gearData(60) As Double
        gearData = 設定歯車設定.歯車設定()
        Gear1 = gearData(1)
        Gear11 = gearData(11)
        Gear12 = gearData(12)
        Gear13 = gearData(13)
        Gear14 = gearData(14)
        Gear21 = gearData(21)
        Gear22 = gearData(22)
        Gear23 = gearData(23)
        Gear24 = gearData(24)
        Dim displayData(60) As Double
        displayData = 設定表示設定.表示設定()
        Disp48 = CInt(displayData(48))
        viewMode = CInt(displayData(1))
        Disp2 = CInt(displayData(2))
        Disp3 = CInt(displayData(3))
        Disp4 = displayData(4)
        Disp5 = CInt(displayData(5))
        Disp6 = displayData(6)
        Disp7 = displayData(7)
        Disp8 = displayData(8)
        Disp9 = displayData(9)
        Disp10 = displayData(10)
        Disp11 = CInt(displayData(11))
        Disp12 = displayData(12)
        Disp13 = displayData(13)
        Disp49 = displayData(49)
        Disp14 = CInt(displayData(14))
        Disp15 = CInt(displayData(15))
        Disp16 = displayData(16)
        Disp17 = displayData(17)
        Disp18 = displayData(18)
        Disp19 = displayData(19)
        Disp20 = displayData(20)
        Disp21 = displayData(21)
        Disp22 = displayData(22)
        Disp23 = displayData(23)
        Disp24 = displayData(24)
        Disp25 = displayData(25)
        Disp26 = displayData(26)
        Disp27 = displayData(27)
        Disp28 = displayData(28)
        Disp29 = displayData(29)
        Disp30 = displayData(30)
        Disp31 = displayData(31)
        Disp32 = displayData(32)
        Disp33 = displayData(33)
        Disp34 = displayData(34)
        Disp35 = displayData(35)
        Disp36 = displayData(36)
        Disp37 = displayData(37)
        Disp38 = displayData(38)
        Disp39 = displayData(39)
        Disp40 = displayData(40)
        Disp41 = displayData(41)
        Disp42 = displayData(42)
        Disp43 = displayData(43)
        Disp44 = displayData(44)
        Disp45 = displayData(45)
        Disp46 = displayData(46)
        Disp47 = displayData(47)
        DispCopy13 = Disp13
        DispCopy49 = Disp49
        PitchFactorX = Disp23
        PitchFactorY = Disp24
        DispCopy25 = Disp25
        DispCopy26 = Disp26
        Dim specData(300) As Double
        specData = 設計諸元設計.諸元設計()
        Spec11 = specData(11)
        Spec1 = specData(1)
        Spec3 = specData(3)
        Spec4 = specData(4)
        Spec12 = specData(12)
        Spec13 = specData(13)
        Spec14 = specData(14)
        Spec15 = specData(15)
        Spec16 = specData(16)
        Spec17 = specData(17)
        Spec18 = specData(18)
        Spec19 = specData(19)
        Spec20 = specData(20)
        Spec2 = specData(2)
        Spec31 = specData(31)
        Spec32 = specData(32)
        Spec33 = specData(33)
        Spec34 = specData(34)
        Spec35 = specData(35)
        Spec36 = specData(36)
        Spec37 = specData(37)
        Spec38 = specData(38)
        Spec41 = specData(41)
        Spec42 = specData(42)
        Spec43 = specData(43)
        Spec44 = specData(44)
        Spec45 = specData(45)
        Spec46 = specData(46)
        Spec39 = specData(39)
        Spec40 = specData(40)
        Spec52 = specData(52)
        Spec53 = specData(53)
        Spec54 = specData(54)
        Spec55 = specData(55)
        Spec58 = specData(58)
        Spec59 = specData(59)
        Spec60 = specData(60)
        Spec61 = specData(61)
        Spec62 = specData(62)
        Spec63 = specData(63)
        Spec64 = specData(64)
        Spec65 = specData(65)
        Spec66 = specData(66)
        Spec67 = specData(67)
        Spec68 = specData(68)
        Spec69 = specData(69)
        Spec73 = specData(73)
        Spec71 = specData(71)
        Spec72 = specData(72)
        Spec56 = specData(56)
        Spec57 = specData(57)
        Spec77 = specData(77)
        Spec78 = specData(78)
        Spec79 = specData(79)
        Spec80 = specData(80)
        Spec81 = specData(81)
        Spec82 = specData(82)
        Spec83 = specData(83)
        Spec84 = specData(84)
        Spec85 = specData(85)
        Spec86 = specData(86)
        Spec87 = specData(87)
        Spec88 = specData(88)
        Spec89 = specData(89)
        Spec90 = specData(90)
        Spec91 = specData(91)
        Spec92 = specData(92)
        Dim mainSurf(45) As Double
        mainSurf = 設計各種.歯面諸元()
        MainSurf1 = mainSurf(1)
        MainSurf2 = mainSurf(2)
        MainSurf3 = mainSurf(3)
        MainSurf4 = mainSurf(4)
        MainSurf5 = mainSurf(5)
        MainSurf6 = mainSurf(6)
        MainSurf7 = mainSurf(7)
        MainSurf8 = mainSurf(8)
        Dim otherSurf(45) As Double
        otherSurf = 設計各種.ToothSurfaceSpecificationB()
        OtherSurf1 = otherSurf(1)
        OtherSurf2 = otherSurf(2)
        OtherSurf3 = otherSurf(3)
        OtherSurf4 = otherSurf(4)
        OtherSurf5 = otherSurf(5)
        OtherSurf6 = otherSurf(6)
        OtherSurf7 = otherSurf(7)
        OtherSurf8 = otherSurf(8)
        Dim rangeData(45) As Double
        rangeData = 設計各種.変数範囲()
        Range2 = rangeData(2)
        Range3 = rangeData(3)
        Range4 = rangeData(4)
        Range5 = rangeData(5)
        Range10 = rangeData(10)
        Range11 = rangeData(11)
        Range1 = rangeData(1)
        Range28 = rangeData(28)
        Range29 = rangeData(29)
        Range30 = rangeData(30)
        Range31 = rangeData(31)
        ' rangeData(32) replaces the surface-spec value in MainSurf3. It travels as toothInput(13)
        ' and becomes XIRQ in ComputeToothPoint, where it scales the beta term and offsets the
        ' rotated point.
        MainSurf3 = rangeData(32)
        ' drawMode is forced to 4 here and viewMode to 1 below, so the values from
        ' analysisData(30) and displayData(1) never pick a branch; only the Case 1 path runs.
        drawMode = 4.0#
        Select Case drawMode
            Case 1.0#, 4.0#
                viewMode = 1
                Select Case viewMode
                    Case 1
                        StepCountX = 50.0# * PitchFactorX
                        StepCountY = 100.0# * PitchFactorY
                        ' calcMode is forced to 5, so the 10/100 counts always replace the 50/100
                        ' ones. For example, PitchFactorX = 2 and PitchFactorY = 1 give the beta
                        ' range 20 steps and the radius range 100 steps.
                        calcMode = 5.0#
                        If calcMode = 5.0# Then
                            StepCountX = 10.0# * PitchFactorX
                            StepCountY = 100.0# * PitchFactorY
                        End If
                        StartX = Range4
                        EndX = Range5
                        ' PitchFactorX must be nonzero. Range5 equal to Range4 gives StepX = 0,
                        ' which is replaced by a step of 1 before the loop. StepY depends on
                        ' Range2, Range3 and PitchFactorY in the same way.
                        StepX = (EndX - StartX) / StepCountX
                        StartY = Range2
                        EndY = Range3
                        StepY = (EndY - StartY) / StepCountY
                End Select
                ' Gear12 = -1 selects colour 3 and any other value selects colour 1. The colour is
                ' passed in lineData(7).
                If Gear12 = -1.0# Then
                    LineColor = 3.0#
                Else
                    LineColor = 1.0#
                End If
                ' StepX was computed from the original range, so widening keeps the same step and
                ' doubles the number of columns. Example: Range4 = 0, Range5 = 10 and StepX = 1
                ' become -5 to 15, giving 21 beta values.
                NewStartX = StartX - (EndX - StartX) / 2.0#
                NewEndX = EndX + (EndX - StartX) / 2.0#
                StartX = NewStartX
                EndX = NewEndX
                ' A For loop with Step 0 never advances, so a zero-width range would never finish.
                ' A step of 1 makes such a range run once instead.
                If StepX = 0.0# Then StepX = 1.0#
                If StepY = 0.0# Then StepY = 1.0#
                ' The upper bound is padded so that rounding accumulated in BetaLoop does not drop
                ' the last column. EndX * 1.001 lies above EndX only when EndX is positive.
                For BetaLoop = StartX To EndX * 1.001 Step StepX
                    ' Adding half a step lets the loop reach the last radius value despite
                    ' rounding, without adding an extra sample. Example: StartY = 0, EndY = 1 and
                    ' StepY = 0.01 give a bound of 1.005 and 101 samples.
                    For RadiusLoop = StartY To EndY + StepY / 2.0# Step StepY
                        viewMode = 1
                        Select Case viewMode
                            Case 1
                                BetaValue = BetaLoop
                                RadiusValue = RadiusLoop
                        End Select
                        ' A fresh array is made for each sample because ComputeToothPoint writes
                        ' into it. RAQj, XxRQ1, YxRQ1, XQ2, YQ2, ZQ2, XAQ0, LC, YAQ0, ZAQ0, AXQT,
                        ' CQR, A12, A13 and D are never assigned in this method, so they pass as
                        ' 0. Slots 0, 15, 20 to 22, 24 and 25 also stay 0.
                        Dim toothInput(45) As Double
                        toothInput(1) = Spec2
                        toothInput(2) = RadiusValue
                        toothInput(3) = BetaValue
                        toothInput(4) = RAQj
                        toothInput(5) = Spec13
                        toothInput(6) = Spec71
                        toothInput(7) = Spec58
                        toothInput(8) = Spec59
                        toothInput(9) = Spec60
                        toothInput(10) = Spec17
                        toothInput(11) = Spec18
                        toothInput(12) = Spec19
                        toothInput(13) = MainSurf3
                        toothInput(14) = MainSurf2
                        toothInput(16) = MainSurf4
                        toothInput(17) = Spec77
                        toothInput(18) = XxRQ1
                        toothInput(19) = YxRQ1
                        toothInput(23) = Gear13
                        toothInput(30) = Spec61
                        toothInput(31) = Spec62
                        toothInput(32) = Spec63
                        toothInput(33) = Spec64
                        toothInput(34) = Spec65
                        toothInput(35) = Spec66
                        toothInput(36) = XQ2
                        toothInput(37) = YQ2
                        toothInput(38) = ZQ2
                        toothInput(39) = XAQ0
                        toothInput(26) = LC
                        toothInput(27) = YAQ0
                        toothInput(28) = ZAQ0
                        toothInput(29) = AXQT
                        toothInput(40) = CQR
                        toothInput(41) = A12
                        toothInput(42) = A13
                        toothInput(43) = D
                        toothInput(44) = drawMode
                        toothInput(45) = calcMode
                        ' The array reference is passed, so ComputeToothPoint's writes to slots 25
                        ' to 28 land in toothInput and are read back below; the returned array is
                        ' the same object and is discarded. Slots 26 to 28 hold LC, YAQ0 and ZAQ0
                        ' on input and results afterwards.
                        ComputeToothPoint(toothInput)
                        DRAQ = toothInput(25)
                        DRAQJ = toothInput(26)
                        XQ = toothInput(27)
                        TETAQR = toothInput(28)
                        ' The previous sample's point becomes the start of this sample's segment.
                        PrevX = PointX
                        PrevY = PointY
                        PrevZ = PointZ
                        ' RotationAngle is never assigned, so it stays 0 and this rotation about
                        ' the z axis leaves PointX = DRAQ and PointY = DRAQJ.
                        PointX = DRAQ * Math.Cos(RotationAngle) - DRAQJ * Math.Sin(RotationAngle)
                        PointY = DRAQ * Math.Sin(RotationAngle) + DRAQJ * Math.Cos(RotationAngle)
                        PointZ = XQ
                        ' The first sample of each beta column has no predecessor in that column.
                        ' PrevX to PrevZ still hold the last point of the previous column, or
                        ' zeros on the very first pass. This skip clears ZoneFlag and sets
                        ' WidthFlag from this sample alone, so at the second sample the Prev flags
                        ' describe only this column.
                        If RadiusLoop = StartY Then
                            ZoneFlag = 0.0#
                            WidthFlag = 0.0#
                            ' Only WidthFlag is seeded from this first sample. Spec31 here is the
                            ' initially loaded value on the first column and the last re-read
                            ' value on later columns.
                            If -Spec31 / 2.0# > XQ Then
                                WidthFlag = 1.0#
                            End If
                            If Spec31 / 2.0# < XQ Then
                                WidthFlag = 3.0#
                            End If
                            Continue For
                        End If
                        ' The flags from the previous sample are saved before being recomputed.
                        ' Through PrevZoneFlag the zone tests therefore reach back over three
                        ' consecutive samples: the current one, the previous one and the one
                        ' before that.
                        PrevZoneFlag = ZoneFlag
                        PrevWidthFlag = WidthFlag
                        ' 諸元設計 is called again for every sample past the first in a column. Spec17
                        ' is overwritten here, so from the next sample on toothInput(10), which is
                        ' RAi in ComputeToothPoint, carries the re-read value.
                        Dim specData2(300) As Double
                        specData2 = 設計諸元設計.諸元設計()
                        Spec17 = specData2(17)
                        Spec31 = specData2(31)
                        Spec33 = specData2(33)
                        Spec34 = specData2(34)
                        Spec35 = specData2(35)
                        Spec36 = specData2(36)
                        ' Both limits come from the specData array loaded at the start, not from
                        ' specData2.
                        LimitRadius1 = specData(132)
                        LimitRadius2 = specData(238)
                        LimitRadius1 = specData(132)
                        LimitRadius2 = specData(238)
                        HalfWidthMin = -Spec31 / 2.0#
                        HalfWidthMax = Spec31 / 2.0#
                        ZoneFlag = 0.0#
                        WidthFlag = 0.0#
                        ' The current point is tested by its distance from (Spec11, 0) against
                        ' LimitRadius2 and by its distance from the origin against LimitRadius1.
                        ' Later assignments win, so the origin test overrides the Spec11 test and
                        ' the combined value 2 is always replaced by 1.
                        If LimitRadius2 < Math.Sqrt((Spec11 - PointX) * (Spec11 - PointX) + PointY * PointY) Then
                            ZoneFlag = 3.0#
                        End If
                        If LimitRadius2 < Math.Sqrt((Spec11 - PointX) * (Spec11 - PointX) + PointY * PointY) And LimitRadius1 < Math.Sqrt(PointX * PointX + PointY * PointY) Then
                            ZoneFlag = 2.0#
                        End If
                        If LimitRadius1 < Math.Sqrt(PointX * PointX + PointY * PointY) Then
                            ZoneFlag = 1.0#
                        End If
                        ' The same tests on the previous point run afterwards and override the
                        ' current point's result. A previous point outside LimitRadius1 gives 12,
                        ' including the combined case 22, and one outside only LimitRadius2 gives
                        ' 32, whatever the current point does.
                        If LimitRadius2 < Math.Sqrt((Spec11 - PrevX) * (Spec11 - PrevX) + PrevY * PrevY) Then
                            ZoneFlag = 32.0#
                        End If
                        If LimitRadius2 < Math.Sqrt((Spec11 - PrevX) * (Spec11 - PrevX) + PrevY * PrevY) And LimitRadius1 < Math.Sqrt(PrevX * PrevX + PrevY * PrevY) Then
                            ZoneFlag = 22.0#
                        End If
                        If LimitRadius1 < Math.Sqrt(PrevX * PrevX + PrevY * PrevY) Then
                            ZoneFlag = 12.0#
                        End If
                        ' Width is judged on the current point's XQ only, against plus or minus
                        ' half of Spec31. Example: Spec31 = 20 gives a band of -10..10, so XQ = 12
                        ' sets 3 and XQ = -11 sets 1.
                        If HalfWidthMin > XQ Then
                            WidthFlag = 1.0#
                        End If
                        If HalfWidthMin > XQ And HalfWidthMax < XQ Then
                            WidthFlag = 2.0#
                        End If
                        If HalfWidthMax < XQ Then
                            WidthFlag = 3.0#
                        End If
                        ' Continue For advances the inner radius loop and drops only this segment.
                        ' A nonzero zone flag on this sample or the previous one drops the
                        ' segment, so one point outside a limit removes up to three segments.
                        ' Example: in samples A, B, C, D with only B outside LimitRadius1,
                        ' ZoneFlag is 1 at B and 12 at C, and PrevZoneFlag is 12 at D, so A-B, B-C
                        ' and C-D are all skipped.
                        If ZoneFlag = 1.0# Then
                            Continue For
                        End If
                        If PrevZoneFlag = 1.0# Then
                            Continue For
                        End If
                        If ZoneFlag = 3.0# Then
                            Continue For
                        End If
                        If PrevZoneFlag = 3.0# Then
                            Continue For
                        End If
                        If ZoneFlag = 12.0# Then
                            Continue For
                        End If
                        If PrevZoneFlag = 12.0# Then
                            Continue For
                        End If
                        If ZoneFlag = 32.0# Then
                            Continue For
                        End If
                        If PrevZoneFlag = 32.0# Then
                            Continue For
                        End If
                        ' The width rule mirrors the zone rule. A sample beyond either face edge
                        ' drops its own segment and the next one, because PrevWidthFlag carries
                        ' its flag one sample forward.
                        If WidthFlag = 1.0# Then
                            Continue For
                        End If
                        If PrevWidthFlag = 1.0# Then
                            Continue For
                        End If
                        If WidthFlag = 3.0# Then
                            Continue For
                        End If
                        If PrevWidthFlag = 3.0# Then
                            Continue For
                        End If
                        ' The sign of MainSurf5 chooses which sign of TETAQR is drawn: positive
                        ' keeps TETAQR > 0 and negative keeps TETAQR < 0. A TETAQR of exactly 0 is
                        ' dropped in every case, and with MainSurf5 = 0 only that zero test
                        ' applies.
                        If MainSurf5 > 0.0# And TETAQR < 0.0# Then
                            Continue For
                        End If
                        If MainSurf5 < 0.0# And TETAQR > 0.0# Then
                            Continue For
                        End If
                        If TETAQR = 0.0# Then
                            Continue For
                        End If
                        ' Slots 0 to 2 hold the segment end and slots 3 to 5 its start. Slot 7
                        ' holds the colour, slot 8 is set to 1, and the remaining slots stay 0.
                        Dim lineData(45) As Double
                        lineData(0) = PointX
                        lineData(1) = PointY
                        lineData(2) = PointZ
                        lineData(3) = PrevX
                        lineData(4) = PrevY
                        lineData(5) = PrevZ
                        lineData(7) = LineColor
                        lineData(8) = 1.0#
                        図解析図.線画(lineData)
                    Next
                    図解析図.Refresh()
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Builds one surface point from the packed input array, writes DRAQ, DRAQJ, XQ and TETAQR into
    ''' slots 25 to 28 of that same array and returns it. The inputs in slots 26 to 28 are read into
    ''' LC, YAQ0 and ZAQ0 before they are overwritten.
    ''' </summary>
    Public Function ComputeToothPoint(ByVal XHAMEN1() As Double) As Double()
        Dim X1, RQ0, BETAQ0, RIRQ, i, ALPHAN, RAi, RHOB, RBi, SFIP, SNIP, SXT As Double
        Dim x1B, y1B, z1B, XQ1, YQ1, ZQ1, XOAQ, YOAQ, XIRQ, PIRQ, ROBr, TB1, XxRQ1, YxRQ1 As Double
        Dim XQ2, YQ2, ZQ2, XAQ0, YAQ0, ZAQ0, AXQT, CQR, A12, A13, D, E, DXqP, l, PI, LC As Double
        Dim sa, RQ, RAQ, ZQ, YQ, DELTQR, DRAQ, DRAQJ, XQ, TETAQR, RAQR As Double
        ' Slot map: 2 is RQ0 (radius), 3 is BETAQ0 (beta), 10 is RAi, 12 is RBi, 13 is XIRQ, 14 is
        ' PIRQ and 16 is ROBr. The four outputs depend only on these seven slots; none of the
        ' other values read here reach the result.
        RQ0 = XHAMEN1(2)
        BETAQ0 = XHAMEN1(3)
        RIRQ = XHAMEN1(4)
        X1 = XHAMEN1(1)
        i = XHAMEN1(5)
        ALPHAN = XHAMEN1(6)
        RAi = XHAMEN1(10)
        RHOB = XHAMEN1(11)
        RBi = XHAMEN1(12)
        SFIP = XHAMEN1(7)
        SNIP = XHAMEN1(8)
        SXT = XHAMEN1(9)
        x1B = XHAMEN1(30)
        y1B = XHAMEN1(31)
        z1B = XHAMEN1(32)
        XQ1 = XHAMEN1(33)
        YQ1 = XHAMEN1(34)
        ZQ1 = XHAMEN1(35)
        XOAQ = XHAMEN1(22)
        YOAQ = XHAMEN1(23)
        XIRQ = XHAMEN1(13)
        PIRQ = XHAMEN1(14)
        ROBr = XHAMEN1(16)
        TB1 = XHAMEN1(17)
        XxRQ1 = XHAMEN1(18)
        YxRQ1 = XHAMEN1(19)
        XQ2 = XHAMEN1(36)
        YQ2 = XHAMEN1(37)
        ZQ2 = XHAMEN1(38)
        XAQ0 = XHAMEN1(39)
        YAQ0 = XHAMEN1(27)
        ZAQ0 = XHAMEN1(28)
        AXQT = XHAMEN1(29)
        CQR = XHAMEN1(40)
        A12 = XHAMEN1(41)
        A13 = XHAMEN1(42)
        D = XHAMEN1(43)
        E = XHAMEN1(24)
        DXqP = XHAMEN1(44)
        l = XHAMEN1(45)
        PI = 3.14159265358979
        LC = XHAMEN1(26)
        ' RIRQ and sa are forced to 0 and l to 5, so slots 4 and 45 have no effect and the branch
        ' below always runs.
        RIRQ = 0.0#
        sa = 0.0#
        RQ = RQ0
        l = 5.0#
        If l = 5.0# Then
            ' With sa = 0 this is RAQ = -RQ sin(ROBr) + (RAi - XIRQ sin(PIRQ)) / cos(PIRQ). A
            ' cos(PIRQ) near 0 makes RAQ very large or infinite; Double arithmetic gives no
            ' exception.
            RAQ = -sa * Math.Cos(ROBr) - RQ * Math.Sin(ROBr) + (RAi - XIRQ * Math.Sin(PIRQ)) _
    / Math.Cos(PIRQ)
            ZQ = 0.0#
            ' With sa = 0 this is YQ = RQ cos(ROBr) + RBi, which becomes the output XQ. ZQ is set
            ' but not written back.
            YQ = -sa * Math.Sin(ROBr) + RQ * Math.Cos(ROBr) + RBi

            ' DELTQR shifts RAQ in proportion to how far beta lies from PIRQ. With RIRQ = 0 it is
            ' XIRQ * (PIRQ - BETAQ0).
            DELTQR = XIRQ * (RIRQ + PIRQ - BETAQ0)
            ' The pair (RAQ + DELTQR, XIRQ) is rotated by -PIRQ to give DRAQ and DRAQJ. Worked
            ' example: PIRQ = 0, ROBr = 0, RQ = 2, RAi = 5, RBi = 1, XIRQ = 3 and BETAQ0 = 0.5
            ' give RAQ = 5, YQ = 3, DELTQR = -1.5, TETAQR = 3.5, DRAQ = 3.5, DRAQJ = 3 and XQ = 3.
            DRAQ = (RAQ + DELTQR) * Math.Cos(PIRQ) + XIRQ * Math.Sin(PIRQ)
            DRAQJ = -(RAQ + DELTQR) * Math.Sin(PIRQ) + XIRQ * Math.Cos(PIRQ)

            ' TETAQR is the unrotated coordinate RAQ + DELTQR. Both plot methods filter segments
            ' by its sign.
            XQ = YQ
            TETAQR = RAQ + DELTQR
            RAQR = TETAQR
        End If
        XHAMEN1(25) = DRAQ
        XHAMEN1(26) = DRAQJ
        XHAMEN1(27) = XQ
        XHAMEN1(28) = TETAQR
        Return XHAMEN1
    End Function

    ''' <summary>
    ''' Same sweep as PlotToothContactLines, for the other tooth side. The two surface
    ''' specifications are swapped and segments go to 図解析図's 線画Ｂ in colour 2. The beta
    ''' range is not widened, and only the TETAQR sign test filters points.
    ''' </summary>
    Public Sub PlotToothContactLinesAlt()    ''z1からの横軸とした行座標系（添字Ｑ）での三次元歯面
        ' Each flag stays 0 unless its radio button is checked.
        Dim RD_BF, RD_SB, RD_SBB As Double

        If 設定歯車設定.RadioButton55.Checked = True Then
            RD_BF = 1.0#
        End If
        If 設定歯車設定.RadioButton36.Checked = True Then
            RD_SB = 1.0#
        End If
        If 設定歯車設定.RadioButton35.Checked = True Then
            RD_SBB = 1.0#
        End If
        ' When RadioButton55 is on, the selection between RadioButton36 and RadioButton35 is
        ' switched before any settings are read. The matching checks after the sweep switch it
        ' back. When RadioButton55 is off, nothing is changed.
        If RD_BF = 1.0# And RD_SB = 1.0# Then
            設定歯車設定.RadioButton35.Checked = True
        End If
        If RD_BF = 1.0# And RD_SBB = 1.0# Then
            設定歯車設定.RadioButton36.Checked = True
        End If

        ' From here the set-up follows PlotToothContactLines, apart from the builder calls noted
        ' below.
        Dim calcMode, drawMode As Double
        Dim Gear1, Gear11, Gear12, Gear13, Gear14, Gear21, Gear22, Gear23, Gear24 As Double
        Dim viewMode, Disp48, Disp2, Disp3, Disp5, Disp11, Disp14, Disp15 As Integer
        Dim Disp4, Disp6, Disp7, Disp8, Disp9, Disp10, Disp12, Disp13, Disp49, Disp16, Disp17, Disp18, Disp19, Disp20 As Double
        Dim Disp21, Disp22, Disp23, Disp24, Disp25, Disp26, Disp27, Disp28, Disp29, Disp30, Disp31, Disp32, Disp33, Disp34 As Double
        Dim Disp35, Disp36, Disp37, Disp38, Disp39, Disp40, Disp41, Disp42, Disp43, Disp44, Disp45, Disp46, Disp47 As Double
        Dim DispCopy13, DispCopy49, PitchFactorX, PitchFactorY, DispCopy25, DispCopy26 As Double
        Dim Spec1, Spec2, Spec3, Spec4, Spec11, Spec12, Spec13, Spec14, Spec15, Spec16, Spec17, Spec18, Spec19, Spec20 As Double
        Dim Spec31, Spec32, Spec33, Spec34, Spec35, Spec36, Spec37, Spec38, Spec39, Spec40, Spec41, Spec42, Spec43, Spec44, Spec45, Spec46 As Double
        Dim Spec52, Spec53, Spec54, Spec55, Spec56, Spec57, Spec58, Spec59, Spec60, Spec61, Spec62, Spec63, Spec64, Spec65, Spec66 As Double
        Dim Spec67, Spec68, Spec69, Spec71, Spec72, Spec73, Spec77, Spec78, Spec79, Spec80, Spec81, Spec82, Spec83, Spec84 As Double
        Dim Spec85, Spec86, Spec87, Spec88, Spec89, Spec90, Spec91, Spec92 As Double
        Dim MainSurf1, MainSurf2, MainSurf3, MainSurf4, MainSurf5, MainSurf6, MainSurf7, MainSurf8 As Double
        Dim OtherSurf1, OtherSurf2, OtherSurf3, OtherSurf4, OtherSurf5, OtherSurf6, OtherSurf7, OtherSurf8 As Double
        Dim Range1, Range2, Range3, Range4, Range5, Range10, Range11, Range28, Range29, Range30, Range31 As Double
        Dim RAQj, XxRQ1, YxRQ1, XQ2, YQ2, ZQ2, XAQ0, LC, YAQ0, ZAQ0, AXQT, CQR, A12, A13, D, RotationAngle As Double
        Dim StepCountX, StepCountY, StartX, EndX, StepX, StartY, EndY, StepY, LineColor As Double
        Dim BetaLoop, RadiusLoop, BetaValue, RadiusValue As Double
        Dim DRAQ, DRAQJ, XQ, TETAQR As Double
        Dim PointX, PointY, PointZ, PrevX, PrevY, PrevZ As Double

        Dim PI As Double = 3.14159265358979
        Dim analysisData(60) As Double
        analysisData = ホーム.解析設定()
        calcMode = analysisData(5)
        drawMode = analysisData(30)
        Dim gearData(60) As Double
        gearData = 設定歯車設定.歯車設定()
        Gear1 = gearData(1)
        Gear11 = gearData(11)
        Gear12 = gearData(12)
        Gear13 = gearData(13)
        Gear14 = gearData(14)
        Gear21 = gearData(21)
        Gear22 = gearData(22)
        Gear23 = gearData(23)
        Gear24 = gearData(24)
        Dim displayData(60) As Double
        displayData = 設定表示設定.表示設定()
        Disp48 = CInt(displayData(48))
        viewMode = CInt(displayData(1))
        Disp2 = CInt(displayData(2))
        Disp3 = CInt(displayData(3))
        Disp4 = displayData(4)
        Disp5 = CInt(displayData(5))
        Disp6 = displayData(6)
        Disp7 = displayData(7)
        Disp8 = displayData(8)
        Disp9 = displayData(9)
        Disp10 = displayData(10)
        Disp11 = CInt(displayData(11))
        Disp12 = displayData(12)
        Disp13 = displayData(13)
        Disp49 = displayData(49)
        Disp14 = CInt(displayData(14))
        Disp15 = CInt(displayData(15))
        Disp16 = displayData(16)
        Disp17 = displayData(17)
        Disp18 = displayData(18)
        Disp19 = displayData(19)
        Disp20 = displayData(20)
        Disp21 = displayData(21)
        Disp22 = displayData(22)
        Disp23 = displayData(23)
        Disp24 = displayData(24)
        Disp25 = displayData(25)
        Disp26 = displayData(26)
        Disp27 = displayData(27)
        Disp28 = displayData(28)
        Disp29 = displayData(29)
        Disp30 = displayData(30)
        Disp31 = displayData(31)
        Disp32 = displayData(32)
        Disp33 = displayData(33)
        Disp34 = displayData(34)
        Disp35 = displayData(35)
        Disp36 = displayData(36)
        Disp37 = displayData(37)
        Disp38 = displayData(38)
        Disp39 = displayData(39)
        Disp40 = displayData(40)
        Disp41 = displayData(41)
        Disp42 = displayData(42)
        Disp43 = displayData(43)
        Disp44 = displayData(44)
        Disp45 = displayData(45)
        Disp46 = displayData(46)
        Disp47 = displayData(47)
        DispCopy13 = Disp13
        DispCopy49 = Disp49
        PitchFactorX = Disp23
        PitchFactorY = Disp24
        DispCopy25 = Disp25
        DispCopy26 = Disp26
        Dim specData(300) As Double
        ' BuildGearParameters and CalculateVariableRange are called in place of 諸元設計 and 変数範囲.
        ' 歯面諸元 and ToothSurfaceSpecificationB trade places, so MainSurf holds the B specification.
        specData = 設計諸元設計.BuildGearParameters()
        Spec11 = specData(11)
        Spec1 = specData(1)
        Spec3 = specData(3)
        Spec4 = specData(4)
        Spec12 = specData(12)
        Spec13 = specData(13)
        Spec14 = specData(14)
        Spec15 = specData(15)
        Spec16 = specData(16)
        Spec17 = specData(17)
        Spec18 = specData(18)
        Spec19 = specData(19)
        Spec20 = specData(20)
        Spec2 = specData(2)
        Spec31 = specData(31)
        Spec32 = specData(32)
        Spec33 = specData(33)
        Spec34 = specData(34)
        Spec35 = specData(35)
        Spec36 = specData(36)
        Spec37 = specData(37)
        Spec38 = specData(38)
        Spec41 = specData(41)
        Spec42 = specData(42)
        Spec43 = specData(43)
        Spec44 = specData(44)
        Spec45 = specData(45)
        Spec46 = specData(46)
        Spec39 = specData(39)
        Spec40 = specData(40)
        Spec52 = specData(52)
        Spec53 = specData(53)
        Spec54 = specData(54)
        Spec55 = specData(55)
        Spec58 = specData(58)
        Spec59 = specData(59)
        Spec60 = specData(60)
        Spec61 = specData(61)
        Spec62 = specData(62)
        Spec63 = specData(63)
        Spec64 = specData(64)
        Spec65 = specData(65)
        Spec66 = specData(66)
        Spec67 = specData(67)
        Spec68 = specData(68)
        Spec69 = specData(69)
        Spec73 = specData(73)
        Spec71 = specData(71)
        Spec72 = specData(72)
        Spec56 = specData(56)
        Spec57 = specData(57)
        Spec77 = specData(77)
        Spec78 = specData(78)
        Spec79 = specData(79)
        Spec80 = specData(80)
        Spec81 = specData(81)
        Spec82 = specData(82)
        Spec83 = specData(83)
        Spec84 = specData(84)
        Spec85 = specData(85)
        Spec86 = specData(86)
        Spec87 = specData(87)
        Spec88 = specData(88)
        Spec89 = specData(89)
        Spec90 = specData(90)
        Spec91 = specData(91)
        Spec92 = specData(92)
        Dim mainSurf(45) As Double
        mainSurf = 設計各種.ToothSurfaceSpecificationB()
        MainSurf1 = mainSurf(1)
        MainSurf2 = mainSurf(2)
        MainSurf3 = mainSurf(3)
        MainSurf4 = mainSurf(4)
        MainSurf5 = mainSurf(5)
        MainSurf6 = mainSurf(6)
        MainSurf7 = mainSurf(7)
        MainSurf8 = mainSurf(8)
        Dim otherSurf(45) As Double
        otherSurf = 設計各種.歯面諸元()
        OtherSurf1 = otherSurf(1)
        OtherSurf2 = otherSurf(2)
        OtherSurf3 = otherSurf(3)
        OtherSurf4 = otherSurf(4)
        OtherSurf5 = otherSurf(5)
        OtherSurf6 = otherSurf(6)
        OtherSurf7 = otherSurf(7)
        OtherSurf8 = otherSurf(8)
        Dim rangeData(45) As Double
        rangeData = 設計各種.CalculateVariableRange()
        Range2 = rangeData(2)
        Range3 = rangeData(3)
        Range4 = rangeData(4)
        Range5 = rangeData(5)
        Range10 = rangeData(10)
        Range11 = rangeData(11)
        Range1 = rangeData(1)
        Range28 = rangeData(28)
        Range29 = rangeData(29)
        Range30 = rangeData(30)
        Range31 = rangeData(31)
        ' As in the other sweep, rangeData(32) replaces MainSurf3 and reaches ComputeToothPoint as
        ' XIRQ.
        MainSurf3 = rangeData(32)
        ' drawMode is forced to 1, so the outer Case and the inner radius-range Select always run.
        ' toothInput(44) therefore carries 1 here instead of 4.
        drawMode = 1.0#
        Select Case drawMode
            Case 1.0#, 4.0#
                viewMode = 1
                Select Case viewMode
                    Case 1
                        StepCountX = 50.0# * PitchFactorX
                        StepCountY = 100.0# * PitchFactorY
                        ' calcMode is forced to 5 as in the other sweep, so the beta range gets 10
                        ' * PitchFactorX steps.
                        calcMode = 5.0#
                        If calcMode = 5.0# Then
                            StepCountX = 10.0# * PitchFactorX
                            StepCountY = 100.0# * PitchFactorY
                        End If
                        StartX = Range4
                        EndX = Range5
                        StepX = (EndX - StartX) / StepCountX
                        drawMode = 1.0#
                        Select Case drawMode
                            Case 1.0#
                                StartY = Range2
                                EndY = Range3
                        End Select
                        StepY = (EndY - StartY) / StepCountY
                End Select
                ' With CheckBox23 checked, the sweep is pinned to beta = MainSurf2. StepX works
                ' out to MainSurf2 (1 when MainSurf2 is 0). The second value, twice
                ' MainSurf2, always passes EndX * 1.001, so one column is drawn.
                If HomeDetailSettingsForm.CheckBox23.Checked Then
                    Disp11 = 2
                    Select Case Disp11
                        Case 2
                            Select Case viewMode
                                Case 1
                                    StartX = MainSurf2
                                    EndX = StartX
                                    StepX = StartX
                                Case 2
                                    StartX = 0.0#
                                    EndX = StartX
                                    StepX = StartX / StartX ^ 2 * 0.0001
                            End Select
                    End Select
                End If
                ' Colour 2 is fixed for this flank regardless of Gear12.
                LineColor = 2.0#
                ' This is the same zero-step guard as in the other sweep. With CheckBox23 checked
                ' and MainSurf2 = 0, it produces StepX = 1.
                If StepX = 0.0# Then StepX = 1.0#
                If StepY = 0.0# Then StepY = 1.0#
                ' Beta runs over Range4..Range5 as given, with no widening, or over the single
                ' pinned value. The radius loop uses the same half-step bound as the other sweep.
                For BetaLoop = StartX To EndX * 1.001 Step StepX
                    For RadiusLoop = StartY To EndY + StepY / 2.0# Step StepY
                        viewMode = 1
                        Select Case viewMode
                            Case 1
                                BetaValue = BetaLoop
                                RadiusValue = RadiusLoop
                        End Select
                        Dim toothInput(45) As Double
                        toothInput(1) = Spec2
                        toothInput(2) = RadiusValue
                        toothInput(3) = BetaValue
                        toothInput(4) = RAQj
                        toothInput(5) = Spec13
                        toothInput(6) = Spec71
                        toothInput(7) = Spec58
                        toothInput(8) = Spec59
                        toothInput(9) = Spec60
                        toothInput(10) = Spec17
                        toothInput(11) = Spec18
                        toothInput(12) = Spec19
                        toothInput(13) = MainSurf3
                        toothInput(14) = MainSurf2
                        toothInput(16) = MainSurf4
                        toothInput(17) = Spec77
                        toothInput(18) = XxRQ1
                        toothInput(19) = YxRQ1
                        toothInput(23) = Gear13
                        toothInput(30) = Spec61
                        toothInput(31) = Spec62
                        toothInput(32) = Spec63
                        toothInput(33) = Spec64
                        toothInput(34) = Spec65
                        toothInput(35) = Spec66
                        toothInput(36) = XQ2
                        toothInput(37) = YQ2
                        toothInput(38) = ZQ2
                        toothInput(39) = XAQ0
                        toothInput(26) = LC
                        toothInput(27) = YAQ0
                        toothInput(28) = ZAQ0
                        toothInput(29) = AXQT
                        toothInput(40) = CQR
                        toothInput(41) = A12
                        toothInput(42) = A13
                        toothInput(43) = D
                        toothInput(44) = drawMode
                        toothInput(45) = calcMode
                        ' As in the other sweep, ComputeToothPoint fills slots 25 to 28 of
                        ' toothInput in place.
                        ComputeToothPoint(toothInput)
                        DRAQ = toothInput(25)
                        DRAQJ = toothInput(26)
                        XQ = toothInput(27)
                        TETAQR = toothInput(28)
                        PrevX = PointX
                        PrevY = PointY
                        PrevZ = PointZ
                        ' RotationAngle is never assigned here either, so PointX and PointY equal
                        ' DRAQ and DRAQJ.
                        PointX = DRAQ * Math.Cos(RotationAngle) - DRAQJ * Math.Sin(RotationAngle)
                        PointY = DRAQ * Math.Sin(RotationAngle) + DRAQJ * Math.Cos(RotationAngle)
                        PointZ = XQ
                        ' The first radius sample only seeds the previous point. Without this
                        ' skip, the first segment of a column would join the last point of the
                        ' previous column, or (0, 0, 0) on the first column.
                        If RadiusLoop = StartY Then
                            Continue For
                        End If
                        ' This is the same sign rule as in the other flank, but it uses MainSurf5
                        ' from the B specification.
                        If MainSurf5 > 0.0# And TETAQR < 0.0# Then
                            Continue For
                        End If
                        If MainSurf5 < 0.0# And TETAQR > 0.0# Then
                            Continue For
                        End If
                        If TETAQR = 0.0# Then
                            Continue For
                        End If
                        ' Slot 8 is left at 0 here, whereas the other sweep sets it to 1. 線画Ｂ is
                        ' reached through 図解析図.Instance.
                        Dim lineData(45) As Double
                        lineData(0) = PointX
                        lineData(1) = PointY
                        lineData(2) = PointZ
                        lineData(3) = PrevX
                        lineData(4) = PrevY
                        lineData(5) = PrevZ
                        lineData(7) = LineColor
                        図解析図.Instance.線画Ｂ(lineData)
                    Next
                    図解析図.Refresh()
                Next
        End Select
        ' Restores the radio button that was checked on entry, undoing the switch made before the
        ' settings were read.
        If RD_BF = 1.0# And RD_SB = 1.0# Then
            設定歯車設定.RadioButton36.Checked = True
        End If
        If RD_BF = 1.0# And RD_SBB = 1.0# Then
            設定歯車設定.RadioButton35.Checked = True
        End If
    End Sub

End Class
