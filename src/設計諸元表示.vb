''' <summary>
''' Builds two text reports of gear design values on the 設計諸元設計 form, one of specification values
''' and one of derived base-cylinder and settings quantities. Both methods first refresh settings
''' through the shared Instance objects of other forms, then pull Double arrays from 設計諸元設計 and 設計各種
''' and convert the angles from radians to degrees. Most derived values are rounded to three
''' decimals with the same inline floor-and-compare step. The lines are then appended to TextBox78
''' or TextBox76, with radio buttons on 設定表示設定 and 設定歯車設定 deciding which blocks are written. The
''' class has no fields, so all state passes through those form instances and the local arrays they
''' return.
''' </summary>
Public Class 設計諸元表示

    ''' <summary>
    ''' Computes standard, machining and in-use specifications for two meshing gears and a basic
    ''' rack, then writes them to TextBox78. Each block is written only when its RadioButton41,
    ''' RadioButton42 or RadioButton40 on 設定表示設定 is checked, and only when RadioButton56 and
    ''' RadioButton36 on 設定歯車設定 are both checked. Values are gathered first, rounded, and combined
    ''' into pitches, diameters and tooth thicknesses before any text is produced.
    ''' </summary>
    Public Sub 諸元表示()
        ' Used for radian-to-degree factors (180 / π), for circular pitch (π·d/z, π·m) and for the
        ' flank-side adjustment in the in-use block.
        Dim π As Double = 3.14159265358979
        ' The declared bound does not matter: the assignment from 諸元設計 replaces the whole array
        ' reference, so the indices read below must exist in the array that method returns.
        Dim specs(300) As Double
        Dim centerDistance, shaftAngleRad, shaftAngle, teeth1, teeth2, ratio As Double
        Dim betaPRad, betaP, referenceX, moduleInput, normalModule As Double
        Dim alphaNRad, alphaN, alphaNDeg As Double
        Dim width1Input, width1, width2Input, width2 As Double
        Dim addendumValue1, dedendumValue1, addendumValue2, dedendumValue2 As Double
        Dim thinning1, thinning2, shiftCoef1, shiftCoef2, shiftDelta1, shiftDelta2 As Double
        Dim basicModule, backlash1, backlash2, backlash As Double
        Dim workAlphaTRad, workBetaRad, workAlphaRad, workModule As Double
        Dim factor, work, whole As Double
        Dim betaRad, transverseModule1, pitchDiameter1, transversePitch1, normalPitch As Double
        Dim alphaT1Rad, alphaT1, addendum1, dedendum1, tipDiameter1, rootDiameter1, beta1 As Double
        Dim clearance1, wholeDepth1, thicknessBase, normalThickness1, transverseThickness1 As Double
        Dim beta2Rad, transverseModule2, pitchDiameter2, transversePitch2, alphaT2Rad, alphaT2 As Double
        Dim addendum2, dedendum2, tipDiameter2, rootBase2, rootDiameter2, beta2 As Double
        Dim clearance2, wholeDepth2, normalThickness2, transverseThickness2 As Double
        Dim rackAddendum, rackDedendum, rackClearance, rackWholeDepth, rackThickness As Double
        Dim shiftText1, shiftText2, backlashText1, backlashText2 As Double
        Dim shiftErrorText1, shiftErrorText2, centerErrorText1, centerErrorText2 As Double
        Dim workBeta, workAlpha, workTransverseModule1, workTransversePitch1, workNormalPitch As Double
        Dim circularPitch, alphaTRad, workNormalThickness1, workTransverseThickness1 As Double
        Dim workAlphaT1, workBeta1, workTransverseModule2, workTransversePitch2 As Double
        Dim workNormalThickness2, workTransverseThickness2, workAlphaT2, workBeta2 As Double

        ホーム.Instance.解析設定()
        設定歯車設定.Instance.歯車設定()
        設定表示設定.Instance.表示設定()

        ' The three settings calls just above run before this, so 諸元設計 sees current form settings.
        ' The meaning of each index is fixed only by the reads that follow.
        specs = 設計諸元設計.Instance.諸元設計()
        centerDistance = specs(11)
        shaftAngleRad = specs(1)
        teeth1 = specs(3)
        teeth2 = specs(4)
        ratio = specs(12)
        betaPRad = specs(14)
        referenceX = specs(17)
        moduleInput = specs(20)
        alphaNRad = specs(2)
        width1Input = specs(31)
        width2Input = specs(32)
        addendumValue1 = specs(33)
        dedendumValue1 = specs(34)
        addendumValue2 = specs(35)
        dedendumValue2 = specs(36)
        thinning1 = specs(37)
        thinning2 = specs(38)
        shiftCoef1 = specs(41)
        shiftCoef2 = specs(42)
        shiftDelta1 = specs(43)
        shiftDelta2 = specs(44)
        ' Read straight from the text box with CDbl, so non-numeric text raises
        ' InvalidCastException. This module is not rounded. It drives clearance, whole depth and
        ' the shift term of both gears' tooth thickness, while the rack block uses normalModule
        ' instead.
        basicModule = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        ' These four values (indices 5 to 8) are used only in the in-use (RadioButton40) block
        ' further down.
        workAlphaTRad = specs(5)
        workBetaRad = specs(6)
        workAlphaRad = specs(7)
        workModule = specs(8)
        backlash1 = specs(39)
        backlash2 = specs(40)
        backlash = specs(52)
        ' Replaces the addendum and dedendum values taken a few lines above with entries 111, 112,
        ' 217 and 218. These later values are the ones that reach the tip and root diameters and
        ' the printed text.
        addendumValue1 = specs(111)
        dedendumValue1 = specs(112)
        addendumValue2 = specs(217)
        dedendumValue2 = specs(218)

        設計各種.Instance.歯面諸元()
        設計各種.Instance.ToothSurfaceSpecificationB()
        設計各種.Instance.変数範囲()
        設計各種.Instance.CalculateVariableRange()

        ' A factor of 1000 gives three decimal places in every rounding step of this method.
        factor = 1000

        ' Rounding idiom: scale by 1000, take Int (floor), add one when the dropped fraction
        ' exceeds 0.5, then scale back. Example 12.3456 → 12345.6 → 12345 + 1 → 12.346. A negative
        ' value works because Int floors: −1.2346 → −1234.6 → −1235, fraction 0.4, result −1.235.
        ' A fraction of exactly 0.5 is not rounded up.
        work = centerDistance
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        centerDistance = work

        ' Radians are converted to degrees before rounding, so three decimals means thousandths of
        ' a degree. For example 1.5708 rad → 90.0002° → 90.
        shaftAngle = shaftAngleRad * (180 / π)
        work = shaftAngle
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        shaftAngle = work

        ' Tooth counts go through the same rounding. The rounded count is the divisor in the
        ' transverse pitch below, so teeth1 must be nonzero.
        work = teeth1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        teeth1 = work

        width1 = width1Input
        work = width1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        width1 = work

        work = teeth2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        teeth2 = work

        ' The ratio is shown as read from index 12. It is not recomputed from the two tooth
        ' counts.
        work = ratio
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        ratio = work

        ' The sign of the reference-plane angle is kept here. It is dropped only when printed, or
        ' earlier through beta1 and its absolute value.
        betaP = betaPRad * (180 / π)
        work = betaP
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        betaP = work

        work = referenceX
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        referenceX = work

        ' The rounded normal module is the base for the transverse modules, the rack values and
        ' the circular pitch of the in-use thickness. Changing the rounding here shifts all of
        ' them.
        normalModule = moduleInput
        work = normalModule
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        normalModule = work

        ' alphaN stays in unrounded radians because it is later passed to Math.Tan. Only the
        ' degree copy is folded and rounded. Angles beyond π/2 are folded to their supplement:
        ' 2.7925 rad → 160° → 180 − 160 = 20.
        alphaN = alphaNRad
        alphaNDeg = alphaN * (180 / π)
        If π / 2 < Math.Abs(alphaN) Then
            alphaNDeg = 180 - Math.Abs(alphaNDeg)
        End If
        work = alphaNDeg
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        alphaNDeg = work

        width2 = width2Input
        work = width2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        width2 = work

        ' These rounded addendum and dedendum values set the tip and root diameters of both gears.
        ' Those diameters are not rounded again afterwards.
        work = addendumValue1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        addendumValue1 = work

        work = dedendumValue1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        dedendumValue1 = work

        work = addendumValue2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        addendumValue2 = work

        work = dedendumValue2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        dedendumValue2 = work

        ' The three backlash values from the specs array are rounded here. The design backlash
        ' shown in the shift section is read separately from text boxes and printed unrounded.
        work = backlash1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        backlash1 = work

        work = backlash2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        backlash2 = work

        work = backlash
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        backlash = work

        ' Transverse module = normal module / cos β. Example mn = 4, β = 20°: 4 / 0.93969 = 4.2567
        ' → 4.257. As β approaches 90° the cosine tends to zero and the result grows without
        ' limit.
        betaRad = betaPRad
        transverseModule1 = normalModule / Math.Cos(betaRad)
        work = transverseModule1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        transverseModule1 = work

        ' The pitch diameters split twice the center distance at the reference point: d1 = 2·XP
        ' here and d2 = 2·(a − XP) further down. For example a = 100 and XP = 40 give d1 = 80 and
        ' d2 = 120. Both use the already rounded a and XP.
        pitchDiameter1 = 2 * referenceX
        transversePitch1 = π * pitchDiameter1 / teeth1
        ' The normal pitch comes from the unrounded transverse pitch, before that pitch is
        ' recomputed and rounded below. For example d1 = 80, z1 = 20, β = 0 give pt = 12.566 and
        ' pn = 12.566.
        normalPitch = transversePitch1 * Math.Cos(betaRad)
        work = normalPitch
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        normalPitch = work

        ' The same transverse pitch is computed again so that the rounding applies to pt1 itself,
        ' leaving the normal pitch above unaffected.
        transversePitch1 = π * pitchDiameter1 / teeth1
        work = transversePitch1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        transversePitch1 = work

        ' tan αt = tan αn / cos β. Math.Atan returns an angle within ±90°, so an αn beyond π/2
        ' gives a negative result that the check below folds. Example αn = 160°, β = 0: tan =
        ' −0.364, atan → −20°, 180 − 20 = 160.
        alphaT1Rad = Math.Atan(Math.Tan(alphaN) / Math.Cos(betaRad))
        alphaT1 = alphaT1Rad * (180 / π)
        If π / 2 < Math.Abs(alphaN) Then
            alphaT1 = 180 - Math.Abs(alphaT1)
        End If
        work = alphaT1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        alphaT1 = work

        ' The tip diameter is d + 2·ha and the root diameter is d − 2·hf, with no further
        ' rounding. For example d1 = 80 and ha = hf = 4.5 give 89 and 71.
        addendum1 = addendumValue1
        tipDiameter1 = pitchDiameter1 + 2 * addendum1
        dedendum1 = dedendumValue1
        rootDiameter1 = pitchDiameter1 - 2 * dedendum1

        ' beta1 starts from the already rounded degree value of βP, while betaRad keeps the
        ' unrounded radians for the cosine divisions.
        betaRad = betaPRad
        beta1 = betaP
        work = beta1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        beta1 = work

        ' Clearance and whole depth scale the module read from TextBox8: 0.25·m and 2.25·m. For m
        ' = 4 this gives 1 and 9. Neither is rounded.
        clearance1 = 0.25 * basicModule
        wholeDepth1 = 2.25 * basicModule
        ' Normal arc thickness = pn/2 + 2·m·(x + Δx)·tan αn − thinning. Example pn = 12.566, m =
        ' 4, x = 0.5, Δx = 0, αn = 20°, thinning 0.1: 6.283 + 1.456 − 0.1 = 7.639.
        thicknessBase = normalPitch / 2 + 2 * basicModule * (shiftCoef1 + shiftDelta1) * Math.Tan(alphaN)
        normalThickness1 = thicknessBase - thinning1
        work = normalThickness1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        normalThickness1 = work

        ' The transverse thickness divides the already rounded normal thickness by cos β, so it
        ' carries that rounding.
        transverseThickness1 = normalThickness1 / Math.Cos(betaRad)
        work = transverseThickness1
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        transverseThickness1 = work

        ' Gear 2 uses the opposite helix angle. Cosine is even, so mt2 and αt2 come out equal to
        ' the gear 1 values, and only the printed β2 shows the sign.
        beta2Rad = -betaRad
        transverseModule2 = normalModule / Math.Cos(beta2Rad)
        work = transverseModule2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        transverseModule2 = work

        ' The center distance minus the reference point gives gear 2's pitch radius. XP > a makes
        ' d2 negative, and the absolute values taken before display then affect only pt2, not d2.
        pitchDiameter2 = 2 * (centerDistance - referenceX)
        transversePitch2 = π * pitchDiameter2 / teeth2
        work = transversePitch2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        transversePitch2 = work

        alphaT2Rad = Math.Atan(Math.Tan(alphaN) / Math.Cos(beta2Rad))
        alphaT2 = alphaT2Rad * (180 / π)
        If π / 2 < Math.Abs(alphaN) Then
            alphaT2 = 180 - Math.Abs(alphaT2)
        End If
        work = alphaT2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        alphaT2 = work

        ' rootBase2 repeats the d2 expression, so the gear 2 root diameter is d2 − 2·hf2 and the
        ' tip diameter is d2 + 2·ha2.
        addendum2 = addendumValue2
        tipDiameter2 = pitchDiameter2 + 2 * addendum2
        rootBase2 = 2 * (centerDistance - referenceX)
        dedendum2 = dedendumValue2
        rootDiameter2 = rootBase2 - 2 * dedendum2

        beta2Rad = -betaRad
        ' beta2 is the negated, already rounded beta1, not a fresh conversion of −betaRad.
        beta2 = -beta1
        work = beta2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        beta2 = work

        addendum2 = addendumValue2
        dedendum2 = dedendumValue2
        clearance2 = 0.25 * basicModule
        wholeDepth2 = 2.25 * basicModule
        ' Gear 2 thickness uses the same normal pitch as gear 1 but its own shift coefficient,
        ' shift delta and thinning.
        thicknessBase = normalPitch / 2 + 2 * basicModule * (shiftCoef2 + shiftDelta2) * Math.Tan(alphaN)
        normalThickness2 = thicknessBase - thinning2
        work = normalThickness2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        normalThickness2 = work

        transverseThickness2 = normalThickness2 / Math.Cos(beta2Rad)
        work = transverseThickness2
        work *= factor
        whole = Int(work)
        If work - whole > 0.5 Then
            whole += 1
        End If
        work = whole / factor
        transverseThickness2 = work

        ' Rack values follow the normal module: ha = m, hf = 1.25·m, c = 0.25·m, h = 2.25·m, and
        ' thickness on the center line = pn/2. For m = 4 that gives 4, 5, 1, 9, and 6.283 when pn
        ' = 12.566.
        rackAddendum = normalModule
        rackDedendum = 1.25 * normalModule
        rackClearance = 0.25 * normalModule
        rackWholeDepth = 2.25 * normalModule
        rackThickness = normalPitch / 2

        ' Magnitudes are taken before any text is built, so a negative tooth count, pitch, module
        ' or transverse angle prints without its sign.
        teeth2 = Math.Abs(teeth2)
        transversePitch2 = Math.Abs(transversePitch2)
        alphaT1 = Math.Abs(alphaT1)
        beta1 = Math.Abs(beta1)
        transverseModule2 = Math.Abs(transverseModule2)
        alphaT2 = Math.Abs(alphaT2)

        ' This is the only statement in the method that assigns TextBox78 rather than appending to
        ' it. When the three radio buttons are not all checked, the later sections are added after
        ' whatever text the box already holds.
        If 設定表示設定.Instance.RadioButton41.Checked And 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
            設計諸元設計.Instance.TextBox78.Text = "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　【設計諸量】　諸元"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　【転位等】"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－転位－"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            ' The shift coefficients for this section come from text boxes on 設計基本諸元設計, not from
            ' the specs array. They are printed exactly as CDbl parses them.
            shiftText1 = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
            shiftText2 = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車１転位係数    x1  =  " & shiftText1
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車２転位係数    x2  =  " & shiftText2
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－バックラッシュ（設計）－"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            ' Design backlash is also read from text boxes, unrounded. Non-numeric text here
            ' raises InvalidCastException and stops the report partway.
            backlashText1 = CDbl(設計基本諸元設計.Instance.TextBox9.Text)
            backlashText2 = CDbl(設計基本諸元設計.Instance.TextBox12.Text)
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車１バックラッシュ量    c01  =  " & backlashText1
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車２バックラッシュ量    c02  =  " & backlashText2
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－軸間誤差－"
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            ' Four more text-box values are printed as entered. Only the labels distinguish
            ' shift-coefficient error from center-distance error.
            shiftErrorText1 = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
            shiftErrorText2 = CDbl(設計基本諸元設計.Instance.TextBox13.Text)
            centerErrorText1 = CDbl(設計基本諸元設計.Instance.TextBox18.Text)
            centerErrorText2 = CDbl(設計基本諸元設計.Instance.TextBox17.Text)
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　転位係数誤差1    Δx1  =  " & shiftErrorText1
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　転位係数誤差2    Δx2  = " & shiftErrorText2
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　軸間距離誤差量1    Δａ1  =  " & centerErrorText1
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　軸間距離誤差量2    Δａ2  =  " & centerErrorText2
            設計諸元設計.Instance.TextBox78.Text &= vbCrLf
        End If

        '【標準諸元】
        If 設定表示設定.Instance.RadioButton41.Checked Then
            ' The standard-spec block is gated by RadioButton41. Its header and its body each
            ' repeat the same gear-setting condition.
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　【標準諸元】"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            End If
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－基本諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & centerDistance
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & shaftAngle
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数１    　 　　　　　　Z1  =  " & teeth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数２    　　　　 　　  Z2  =  " & teeth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & ratio
                ' The absolute value is written back into betaP, so the machining block later
                ' prints the same magnitude. Repeating Math.Abs there leaves it unchanged.
                betaP = Math.Abs(betaP)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & betaP
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & referenceX
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　　ｍｎ   =  " & normalModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & alphaNDeg
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車１歯幅    　　　b1  =  " & width1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車２歯幅    　　　b2  =  " & width2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ（最終）   c  =  " & backlash
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－歯車１諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数１                  　 Z1  =  " & teeth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & normalModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面モジュール　　　 ｍｔ１   =  " & transverseModule1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　   ｐｎ  =  " & normalPitch
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ　   　 　  　ｐｔ１  =  " & transversePitch1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　   αｎ  =  " & alphaNDeg
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　  αｔ1  =  " & alphaT1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ１  =  " & tipDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径     　　  ｄ１  =  " & pitchDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ１  =  " & rootDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯幅    　　　　　 　　　 b1  =  " & width1
                ' beta1 is overwritten with its magnitude, which is what the "absolute value" note
                ' printed beneath it refers to.
                beta1 = Math.Abs(beta1)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角     β1  =  " & beta1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ   　　　　  ｈａ1  =  " & addendum1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ    　　　　 ｈｆ1  =  " & dedendum1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　頂げき   　　　　　　 　 ｃ１  =  " & clearance1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　全歯たけ   　　　　　   ｈ1  =  " & wholeDepth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚  　　ｓｎ1  =  " & normalThickness1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚　   　　ｓｔ1  =  " & transverseThickness1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c01  =  " & backlash1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－歯車２諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数                  　 Ｚ2  =  " & teeth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & normalModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面モジュール　　　 ｍｔ2   =  " & transverseModule2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ     　　 ｐｎ  =  " & normalPitch
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ    　　　　 ｐｔ2  =  " & transversePitch2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　  αｎ  =  " & alphaNDeg
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　 αｔ2  =  " & alphaT2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ2  =  " & tipDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径   　　　 ｄ2  =  " & pitchDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ2  =  " & rootDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯幅   　　　　　　　　  b2  =  " & width2
                ' Same as for gear 1: β2 was stored negated above, and this makes the printed
                ' helix angle positive.
                beta2 = Math.Abs(beta2)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角    β2  =  " & beta2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ  　　　　  ｈａ2  =  " & addendum2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ  　　　　  ｈｆ2  =  " & dedendum2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　    ｃ2  =  " & clearance2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　全歯たけ    　　　　　 ｈ2  =  " & wholeDepth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚 　　ｓｎ2  =  " & normalThickness2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚 　　　 ｓｔ2  =  " & transverseThickness2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c02  =  " & backlash2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－基準ラック諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール    ｍｎ   =  " & normalModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　　ｐｎ 　= 　" & normalPitch
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角   　　  αｎ  =  " & alphaNDeg
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ　　　　　  ｈａR 　= 　" & rackAddendum
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ 　　 　　  ｈｆR  = 　" & rackDedendum
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　　  ｃR 　= 　" & rackClearance
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　全歯たけ  　　　　　　 ｈR 　= 　" & rackWholeDepth
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角歯厚(ラック中心線上)  ｓｎR 　= 　" & rackThickness
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            End If
        End If

        '【加工諸元】
        If 設定表示設定.Instance.RadioButton42.Checked Then
            ' The machining block (RadioButton42) prints the same computed variables as the
            ' standard block. Only the header and the compact gear 2 tooth-count line differ.
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　【加工諸元】　"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            End If
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－基本諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & centerDistance
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & shaftAngle
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数１    　 　　　　　　Z1  =  " & teeth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数２    　　　　 　　  Z2  =  " & teeth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & ratio
                ' betaP may already be non-negative from the standard block, and taking the
                ' absolute value again changes nothing.
                betaP = Math.Abs(betaP)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & betaP
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & referenceX
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　　ｍｎ   =  " & normalModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & alphaNDeg
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車１歯幅    　　　b1  =  " & width1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車２歯幅    　　　b2  =  " & width2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ（最終）   c  =  " & backlash
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－歯車１諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数１                  　 Z1  =  " & teeth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & normalModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面モジュール　　　 ｍｔ１   =  " & transverseModule1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　   ｐｎ  =  " & normalPitch
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ　   　 　  　ｐｔ１  =  " & transversePitch1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　   αｎ  =  " & alphaNDeg
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　  αｔ1  =  " & alphaT1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ１  =  " & tipDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径     　　  ｄ１  =  " & pitchDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ１  =  " & rootDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯幅    　　　　　 　　　 b1  =  " & width1
                beta1 = Math.Abs(beta1)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角     β1  =  " & beta1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ   　　　　  ｈａ1  =  " & addendum1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ    　　　　 ｈｆ1  =  " & dedendum1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　頂げき   　　　　　　 　 ｃ１  =  " & clearance1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　全歯たけ   　　　　　   ｈ1  =  " & wholeDepth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚  　　ｓｎ1  =  " & normalThickness1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚　   　　ｓｔ1  =  " & transverseThickness1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c01  =  " & backlash1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－歯車２諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数    Ｚ2  =  " & teeth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & normalModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面モジュール　　　 ｍｔ2   =  " & transverseModule2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ     　　 ｐｎ  =  " & normalPitch
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ    　　　　 ｐｔ2  =  " & transversePitch2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　  αｎ  =  " & alphaNDeg
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　 αｔ2  =  " & alphaT2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ2  =  " & tipDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径   　　　 ｄ2  =  " & pitchDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ2  =  " & rootDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯幅   　　　　　　　　  b2  =  " & width2
                beta2 = Math.Abs(beta2)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角    β2  =  " & beta2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ  　　　　  ｈａ2  =  " & addendum2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ  　　　　  ｈｆ2  =  " & dedendum2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　    ｃ2  =  " & clearance2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　全歯たけ    　　　　　 ｈ2  =  " & wholeDepth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚 　　ｓｎ2  =  " & normalThickness2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚 　　　 ｓｔ2  =  " & transverseThickness2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c02  =  " & backlash2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            End If
        End If

        '【使用諸元】
        If 設定表示設定.Instance.RadioButton40.Checked Then
            ' The in-use angles come from indices 5 to 7 of the specs array, kept in radians until
            ' converted here. Only this block computes them.
            workBeta = workBetaRad * (180 / π)
            work = workBeta
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workBeta = work

            ' workAlpha is converted to degrees here but is rounded only after workModule has been
            ' rounded.
            workAlpha = workAlphaRad * (180 / π)
            work = workModule
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workModule = work

            work = workAlpha
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workAlpha = work

            ' The in-use transverse module is workModule / cos(workBeta), using the unrounded
            ' angle in radians. Example workModule = 4 at 20°: 4.2567 → 4.257.
            workTransverseModule1 = workModule / Math.Cos(workBetaRad)
            work = workModule
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workModule = work

            work = workTransverseModule1
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workTransverseModule1 = work

            ' Transverse pitch = π·mt. The normal pitch is taken from it before rounding: 4.2567·π
            ' = 13.373, × cos 20° = 12.566.
            workTransversePitch1 = π * workTransverseModule1
            workNormalPitch = workTransversePitch1 * Math.Cos(workBetaRad)
            work = workTransversePitch1
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workTransversePitch1 = work

            work = workNormalPitch
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workNormalPitch = work

            ' In-use thickness uses the circular pitch of the standard normal module and a
            ' transverse pressure angle built from the unrounded αn and βP: sn = π·m/2 − thinning
            ' + 2·m·(x + Δx)·tan αt·cos βP.
            circularPitch = π * normalModule
            alphaTRad = Math.Atan(Math.Tan(alphaNRad) / Math.Cos(betaPRad))
            workNormalThickness1 = circularPitch / 2 - thinning1 + 2 * normalModule * (shiftCoef1 + shiftDelta1) * Math.Tan(alphaTRad) * Math.Cos(betaPRad)
            ' The transverse thickness is divided out from the unrounded normal thickness, which
            ' is rounded only afterwards. The two printed values are therefore each rounded
            ' independently.
            workTransverseThickness1 = workNormalThickness1 / Math.Cos(betaPRad)
            work = workTransverseThickness1
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workTransverseThickness1 = work

            work = workNormalThickness1
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workNormalThickness1 = work

            ' The in-use transverse pressure angle comes directly from index 5, converted to
            ' degrees. It is not derived from workAlpha.
            workAlphaT1 = workAlphaTRad * (180 / π)
            work = workAlphaT1
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workAlphaT1 = work

            ' workBeta1 and workBeta2 both copy the rounded workBeta. Their sign is set later from
            ' the twist-direction radio buttons.
            workBeta1 = workBeta
            work = workBeta1
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workBeta1 = work

            ' Same formula as for gear 1, so the in-use transverse module and pitch of gear 2
            ' match gear 1's.
            workTransverseModule2 = workModule / Math.Cos(workBetaRad)
            work = workTransverseModule2
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workTransverseModule2 = work

            workTransversePitch2 = π * workTransverseModule2
            workNormalPitch = workTransversePitch2 * Math.Cos(workBetaRad)
            work = workTransversePitch2
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workTransversePitch2 = work

            work = workNormalPitch
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workNormalPitch = work

            ' Gear 2's in-use thickness differs from gear 1's only through its thinning, shift
            ' coefficient and shift delta.
            workNormalThickness2 = circularPitch / 2 - thinning2 + 2 * normalModule * (shiftCoef2 + shiftDelta2) * Math.Tan(alphaTRad) * Math.Cos(betaPRad)
            workTransverseThickness2 = workNormalThickness2 / Math.Cos(betaPRad)
            work = workTransverseThickness2
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workTransverseThickness2 = work

            work = workNormalThickness2
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workNormalThickness2 = work

            workAlphaT2 = workAlphaTRad * (180 / π)
            work = workAlphaT2
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workAlphaT2 = work

            workBeta2 = workBeta
            work = workBeta2
            work *= factor
            whole = Int(work)
            If work - whole > 0.5 Then
                whole += 1
            End If
            work = whole / factor
            workBeta2 = work

            ' When RadioButton35 is checked, the magnitude of each in-use pressure angle is
            ' replaced by π minus that magnitude. Otherwise the magnitude is kept.
            workAlphaT1 = Math.Abs(workAlphaT1)
            If 設定歯車設定.Instance.RadioButton35.Checked Then
                workAlphaT1 = π - workAlphaT1
            End If
            ' workBeta1 is negated when RadioButton55 is checked and kept positive otherwise. The
            ' display block later takes its magnitude again.
            workBeta1 = Math.Abs(workBeta1)
            If 設定歯車設定.Instance.RadioButton55.Checked Then
                workBeta1 = -workBeta1
            End If
            workAlpha = Math.Abs(workAlpha)
            If 設定歯車設定.Instance.RadioButton35.Checked Then
                workAlpha = π - workAlpha
            End If
            workAlphaT2 = Math.Abs(workAlphaT2)
            If 設定歯車設定.Instance.RadioButton35.Checked Then
                workAlphaT2 = π - workAlphaT2
            End If
            ' For gear 2 the negation follows RadioButton56, the opposite button to the one used
            ' for gear 1.
            workBeta2 = Math.Abs(workBeta2)
            If 設定歯車設定.Instance.RadioButton56.Checked Then
                workBeta2 = -workBeta2
            End If
            workAlphaT2 = Math.Abs(workAlphaT2)
            If 設定歯車設定.Instance.RadioButton35.Checked Then
                workAlphaT2 = π - workAlphaT2
            End If
        End If

        ' The in-use block prints the in-use module, pitches, pressure angles and thicknesses. The
        ' diameters, addendum, dedendum, clearance and whole depth still come from the standard
        ' calculation.
        If 設定表示設定.Instance.RadioButton40.Checked Then
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　【使用諸元】　"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            End If
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－基本諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & centerDistance
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & shaftAngle
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数１    　 　　　　　　Z1  =  " & teeth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数２    　　　　 　　  Z2  =  " & teeth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & ratio
                ' The in-use reference-plane angle is printed as a magnitude under the βP label.
                workBeta = Math.Abs(workBeta)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & workBeta
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & referenceX
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角仮想モジュール　　ｍｎ   =  " & workModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & workAlpha
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車１歯幅    　　　b1  =  " & width1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯車２歯幅    　　　b2  =  " & width2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ（最終）   c  =  " & backlash
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－歯車１諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数１                  　 Z1  =  " & teeth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角仮想モジュール　  ｍｎ   =  " & workModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面仮想モジュール　　　 ｍｔ１   =  " & workTransverseModule1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　   ｐｎ  =  " & workNormalPitch
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ　   　 　  　ｐｔ１  =  " & workTransversePitch1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　   αｎ  =  " & workAlpha
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　  αｔ1  =  " & workAlphaT1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ１  =  " & tipDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径     　　  ｄ１  =  " & pitchDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ１  =  " & rootDiameter1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯幅    　　　　　 　　　 b1  =  " & width1
                ' Any negation applied from RadioButton55 above is removed here before printing.
                workBeta1 = Math.Abs(workBeta1)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角     β1  =  " & workBeta1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ   　　　　  ｈａ1  =  " & addendum1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ    　　　　 ｈｆ1  =  " & dedendum1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　頂げき   　　　　　　 　 ｃ１  =  " & clearance1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　全歯たけ   　　　　　   ｈ1  =  " & wholeDepth1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚  　　ｓｎ1  =  " & workNormalThickness1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚   　　　ｓｔ1  =  " & workTransverseThickness1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c01  =  " & backlash1
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "－歯車２諸元－"
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯数                  　 Ｚ2  =  " & teeth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角仮想モジュール　  ｍｎ   =  " & workModule
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面仮想モジュール　　　 ｍｔ2   =  " & workTransverseModule2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ     　　 ｐｎ  =  " & workNormalPitch
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ    　　　　 ｐｔ2  =  " & workTransversePitch2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　  αｎ  =  " & workAlpha
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　 αｔ2  =  " & workAlphaT2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ2  =  " & tipDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径   　　　 ｄ2  =  " & pitchDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ2  =  " & rootDiameter2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯幅   　　　　　　　　  b2  =  " & width2
                ' The sign set from RadioButton56 is likewise dropped for the printed β2.
                workBeta2 = Math.Abs(workBeta2)
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角    β2  =  " & workBeta2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　　　　　※絶対値 "
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ  　　　　  ｈａ2  =  " & addendum2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ  　　　　  ｈｆ2  =  " & dedendum2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　    ｃ2  =  " & clearance2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　全歯たけ    　　　　　 ｈ2  =  " & wholeDepth2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚 　　ｓｎ2  =  " & workNormalThickness2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚 　　　 ｓｔ2  =  " & workTransverseThickness2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c02  =  " & backlash2
                設計諸元設計.Instance.TextBox78.Text &= vbCrLf
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes a fresh TextBox76 report. It lists the selected analysis item, display and gear
    ''' settings, then gear 1 and gear 2 flank quantities: cut index, base-plane angle,
    ''' base-cylinder diameter and base helix angle. The tooth-surface values come from 設計各種 after
    ''' the design specs are refreshed. Angles are converted to degrees, most values are rounded to
    ''' three decimals, and magnitudes are shown.
    ''' </summary>
    Public Sub 諸量表示()
        Dim π As Double = 3.14159265358979
        ' All four arrays are replaced by the references the called methods return, so their
        ' declared sizes do not limit the indices read.
        Dim displaySettings(60) As Double
        Dim specKind As Integer
        Dim gear1Var1Ratio, gear1Var2Ratio, gear2Var1Ratio, gear2Var2Ratio As Double
        Dim surface1(45) As Double
        Dim surface2(45) As Double
        Dim variableRange1(45) As Double
        Dim cutIndex1, cutIndexInt1, cutIndex2, cutIndexInt2 As Double
        Dim baseAngleValue1, baseAngleRad1, baseAngle1 As Double
        Dim baseRadius1, baseRadiusRounded1, baseDiameter1 As Double
        Dim baseHelixValue1, baseHelixRad1, baseHelix1 As Double
        Dim baseAngleRad2, baseAngle2, baseRadius2, baseDiameter2 As Double
        Dim baseHelixValue2, baseHelixRad2, baseHelix2 As Double
        Dim factor, value, intPart As Double

        ホーム.Instance.解析設定()
        設定歯車設定.Instance.歯車設定()

        ' The display-settings array supplies the spec kind at index 48 and the four
        ' division-count multipliers at indices 23 to 26. The multipliers are printed unrounded.
        displaySettings = 設定表示設定.Instance.表示設定()
        ' CInt rounds to the nearest integer, with ties going to the even number, so 2.5 becomes
        ' 2. Only results 1 to 4 produce a line in the report.
        specKind = CInt(displaySettings(48))
        gear1Var1Ratio = displaySettings(23)
        gear1Var2Ratio = displaySettings(24)
        gear2Var1Ratio = displaySettings(25)
        gear2Var2Ratio = displaySettings(26)

        設計諸元設計.Instance.諸元設計()

        ' Gear 1 and gear 2 surfaces are read at the same indices (2, 3, 4 and 8) from two methods
        ' of 設計各種.
        surface1 = 設計各種.Instance.歯面諸元()
        baseAngleValue1 = surface1(2)
        baseRadius1 = surface1(3)
        baseHelixValue1 = surface1(4)
        cutIndex1 = surface1(8)

        surface2 = 設計各種.Instance.ToothSurfaceSpecificationB()
        baseAngleRad2 = surface2(2)
        baseRadius2 = surface2(3)
        baseHelixValue2 = surface2(4)
        cutIndex2 = surface2(8)

        variableRange1 = 設計各種.Instance.変数範囲()
        ' The gear 1 base radius from the surface array is replaced by index 32 of the
        ' variable-range array. Only this value reaches the printed diameter.
        baseRadius1 = variableRange1(32)

        設計各種.Instance.CalculateVariableRange()

        ' A factor of 1000 rounds every value in this report to three decimals, using the same
        ' floor-and-compare step as 諸元表示.
        factor = 1000

        ' The base-plane angle in radians is converted to degrees, then rounded. For example
        ' 1.2185 rad → 69.815°.
        baseAngleRad1 = baseAngleValue1
        baseAngle1 = baseAngleRad1 * (180 / π)
        value = baseAngle1
        value *= factor
        intPart = Int(value)
        If value - intPart > 0.5 Then
            intPart += 1
        End If
        value = intPart / factor
        baseAngle1 = value

        ' The radius is rounded first, then doubled and rounded again. For example 37.5876 →
        ' 37.588 → 75.176, and the second rounding has nothing left to change.
        baseRadiusRounded1 = baseRadius1
        value = baseRadiusRounded1
        value *= factor
        intPart = Int(value)
        If value - intPart > 0.5 Then
            intPart += 1
        End If
        value = intPart / factor
        baseRadiusRounded1 = value

        baseDiameter1 = 2 * baseRadiusRounded1
        value = baseDiameter1
        value *= factor
        intPart = Int(value)
        If value - intPart > 0.5 Then
            intPart += 1
        End If
        value = intPart / factor
        baseDiameter1 = value

        baseHelixRad1 = baseHelixValue1
        baseHelix1 = baseHelixRad1 * (180 / π)
        value = baseHelix1
        value *= factor
        intPart = Int(value)
        If value - intPart > 0.5 Then
            intPart += 1
        End If
        value = intPart / factor
        baseHelix1 = value

        ' Gear 2 follows the same sequence as gear 1, but its radius stays the one taken from the
        ' ToothSurfaceSpecificationB array.
        baseAngle2 = baseAngleRad2 * (180 / π)
        value = baseAngle2
        value *= factor
        intPart = Int(value)
        If value - intPart > 0.5 Then
            intPart += 1
        End If
        value = intPart / factor
        baseAngle2 = value

        value = baseRadius2
        value *= factor
        intPart = Int(value)
        If value - intPart > 0.5 Then
            intPart += 1
        End If
        value = intPart / factor
        baseRadius2 = value

        baseDiameter2 = 2 * baseRadius2
        value = baseDiameter2
        value *= factor
        intPart = Int(value)
        If value - intPart > 0.5 Then
            intPart += 1
        End If
        value = intPart / factor
        baseDiameter2 = value

        baseHelixRad2 = baseHelixValue2
        baseHelix2 = baseHelixRad2 * (180 / π)
        value = baseHelix2
        value *= factor
        intPart = Int(value)
        If value - intPart > 0.5 Then
            intPart += 1
        End If
        value = intPart / factor
        baseHelix2 = value

        ' All six printed angles and diameters are shown as magnitudes, so a negative base helix
        ' angle from either surface loses its sign.
        baseAngle1 = Math.Abs(baseAngle1)
        baseDiameter1 = Math.Abs(baseDiameter1)
        baseHelix1 = Math.Abs(baseHelix1)
        baseAngle2 = Math.Abs(baseAngle2)
        baseDiameter2 = Math.Abs(baseDiameter2)
        baseHelix2 = Math.Abs(baseHelix2)

        設計諸元設計.Instance.TextBox76.Text = "━━━━━━━━━━━━━━━━━━"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　【設計諸量】　諸量"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "－設定－"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　【解析項目】"
        ' In the ElseIf chain the first checked button wins. If none of these buttons is checked,
        ' no analysis-item line is written.
        If ホーム.Instance.RadioButton3.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　：　 設計基準"
        ElseIf ホーム.Instance.RadioButton4.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　歯面基準"
        ElseIf ホーム.Instance.RadioButton5.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　歯面"
        ElseIf ホーム.Instance.RadioButton6.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　会線"
        ElseIf ホーム.Instance.RadioButton7.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　触線"
        ElseIf ホーム.Instance.RadioButton11.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　すべり "
        ElseIf ホーム.Instance.RadioButton10.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　曲率 "
        ElseIf ホーム.Instance.RadioButton9.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　歯あたり "
        ElseIf ホーム.Instance.RadioButton8.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　切り下げ "
        ElseIf ホーム.Instance.RadioButton15.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　:データ出力 "
        ElseIf ホーム.Instance.RadioButton14.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　データ入力 "
        ElseIf ホーム.Instance.RadioButton19.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　:動画制作 "
        ElseIf ホーム.Instance.RadioButton13.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　動画再生 "
        End If
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　【表示設定】"
        ' Values of specKind outside 1 to 4 leave the spec-kind line out entirely.
        If specKind = 1 Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　諸元種類選択　　　　：　 標準諸元"
        ElseIf specKind = 2 Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　諸元種類選択　　　　：　 加工諸元"
        ElseIf specKind = 3 Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　諸元種類選択　　　　：　 歯車諸元"
        ElseIf specKind = 4 Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　諸元種類選択　　　　：　 かみあい諸元"
        End If
        ' Variable selection A or B is printed from RadioButton50 or RadioButton44. If neither is
        ' checked, nothing is printed.
        If 設定表示設定.Instance.RadioButton50.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　変数選択　　　　　　　：　 A"
        ElseIf 設定表示設定.Instance.RadioButton44.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　変数選択　　　　　　　： 　B"
        End If
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　●歯車１"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　 　変数１分割数倍率： 　" & gear1Var1Ratio
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　 　変数２分割数倍率： 　" & gear1Var2Ratio
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　●歯車２"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　 　変数１分割数倍率： 　" & gear2Var1Ratio
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　 　変数２分割数倍率： 　" & gear2Var2Ratio
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　【歯車設定】"
        ' The twist direction comes from RadioButton56 (right) or RadioButton55 (left), the same
        ' buttons that gate the TextBox78 sections.
        If 設定歯車設定.Instance.RadioButton56.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　ねじれ方向　　　　　　： 　右ねじれ"
        ElseIf 設定歯車設定.Instance.RadioButton55.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　ねじれ方向　　　　　　： 　左ねじれ"
        End If
        ' The flank side comes from RadioButton36 or RadioButton35. RadioButton35 is also the
        ' button that triggers the π-minus adjustment in 諸元表示.
        If 設定歯車設定.Instance.RadioButton36.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　歯面の左右　　　　　 ： 　右歯面"
        ElseIf 設定歯車設定.Instance.RadioButton35.Checked Then
            設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　歯面の左右　　　　　 ： 　左歯面"
        End If
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "－解析－"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf

        ' The cut index is rounded in place with the same rule: 0.12346 → 123.46 → 123 → 0.123.
        cutIndex1 *= factor
        cutIndexInt1 = Int(cutIndex1)
        If cutIndex1 - cutIndexInt1 > 0.5 Then
            cutIndexInt1 += 1
        End If
        cutIndex1 = cutIndexInt1 / factor
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　【歯車１歯面】   ※使用時"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　歯面の種類 　　　　　： 　インボリュートヘリコイド"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　切り下げ指標　　　　　　ｋX1 　= 　" & cutIndex1
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　基礎平面角　　　　 　Vｂ1　=" & baseAngle1
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　    ※正面圧力角の余角に等しい"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　基礎円筒直径　　　　ｄｂ1　=" & baseDiameter1
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　基礎円筒上のねじれ角　βｂ1　=" & baseHelix1
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf

        ' Gear 2's cut index gets the same three-decimal rounding before it is appended.
        cutIndex2 *= factor
        cutIndexInt2 = Int(cutIndex2)
        If cutIndex2 - cutIndexInt2 > 0.5 Then
            cutIndexInt2 += 1
        End If
        cutIndex2 = cutIndexInt2 / factor
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　【歯車２歯面】   ※使用時"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　歯面の種類 　　　　　： 　インボリュートヘリコイド"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　切り下げ指標　　　　　　kX2 　= 　" & cutIndex2
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　基礎平面角　　　　 　Vｂ2　=" & baseAngle2
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　    ※正面圧力角の余角に等しい"
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　基礎円筒直径　　　　ｄｂ2　=" & baseDiameter2
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf & "　　　　基礎円筒上のねじれ角　βｂ2　=" & baseHelix2
        設計諸元設計.Instance.TextBox76.Text &= vbCrLf
    End Sub
End Class
