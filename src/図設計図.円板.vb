' Draws a flat disc or ring, described by XENBAN, as short line segments into the image held by
' PictureBox37, in up to four views. 円板 reads the scale, view angles and offsets from the shared
' setting forms and from text boxes and radio buttons, then walks a grid over angle and radius. At
' each grid step it turns two polar points into 3-D points and tilts them by RTSW and the view
' angle RTX. It then maps them into an X–Y view, an X–Z view, a Y–Z view and a view projected with
' RTY and RTZ, each shifted by 250 on screen. Radio buttons choose which views are drawn, and the
' Finally block releases the drawing objects.
Partial Public Class 図設計図
    Inherits System.Windows.Forms.Form

    ''' <summary> 円板を画面に表示する </summary>
    ''' <param name="XENBAN"> 描画パラメータ </param>
    Public Sub 円板(ByVal XENBAN() As Double)

        Dim HG3 As Single
        Dim HG4 As Single
        Dim HG5 As Single
        Dim HT As Single
        Dim HG9 As Single '色
        Dim BL As Single '太線(1:あり)
        Dim Q As Single
        Dim NR As Single
        Dim SS As Single
        Dim EE As Single
        Dim B1 As Single
        Dim B2 As Single
        Dim B As Single
        Dim C1 As Single
        Dim C2 As Single
        Dim C As Single
        Dim RD1 As Single
        Dim RD2 As Single
        Dim TMPY1 As Single
        Dim TMPY4 As Single
        Dim RTSW As Single

        Dim ECrad As Double
        Dim OX As Double

        Dim XS As Double

        Dim S2(300) As Double
        Dim S5(60) As Double
        Dim S(300) As Double

        Dim H As Double

        '回転角
        Dim RTX As Double
        Dim RTY As Double
        Dim RTZ As Double

        ' XENBAN(1) is the disc centre on X, XENBAN(3) its height on Y, XENBAN(4) and XENBAN(5)
        ' the start and end radius, and XENBAN(9) the colour code.
        HG3 = XENBAN(1)
        HG4 = XENBAN(3)
        HG5 = XENBAN(4)
        HT = XENBAN(5)
        HG9 = XENBAN(9)
        ' Q stays 0, so the Q terms in the endpoint formulas add nothing and each segment is drawn
        ' at full length.
        Q = 0

        'グラフィックス宣言
        Dim GRP As System.Drawing.Graphics
        ' All four Graphics objects draw on the same bitmap in PictureBox37.Image, not on the
        ' control surface. One object is used per view.
        GRP = System.Drawing.Graphics.FromImage(Instance.PictureBox37.Image)

        Dim GRP2 As System.Drawing.Graphics
        GRP2 = System.Drawing.Graphics.FromImage(Instance.PictureBox37.Image)

        Dim GRP4 As System.Drawing.Graphics
        GRP4 = System.Drawing.Graphics.FromImage(Instance.PictureBox37.Image)

        Dim GRP5 As System.Drawing.Graphics
        GRP5 = System.Drawing.Graphics.FromImage(Instance.PictureBox37.Image)

        Dim fnt2 As Font = New Font("ＭＳ Ｐゴシック", 8)

        Dim pn As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Black, 2)

        Dim ss4(60) As Double
        Dim TO4 As Double

        ss4 = ホーム.Instance.解析設定()

        TO4 = ss4(5)

        Dim ss2(60) As Double
        Dim SH2 As Double
        Dim SH9 As Double

        ss2 = 設定歯車設定.Instance.歯車設定()

        SH2 = ss2(11)
        SH9 = ss2(21)

        '表示設定
        Dim ssd(60) As Double
        Dim ZS2 As Double

        ssd = 設定表示設定.Instance.表示設定()

        ZS2 = ssd(1)

        '座標基準
        Dim ss3(60) As Double
        Dim XC3 As Double
        Dim BX As Double

        Dim DX1 As Double
        Dim DY1 As Double
        Dim DZ1 As Double
        Dim DX2 As Double

        ' BX is the drawing scale and RTX, RTY and RTZ are the view rotations in radians. DX1 to
        ' DX2 are overwritten inside the loop from text boxes before they are used.
        ss3 = 図解析図.Instance.座標基準()

        XC3 = ss3(25)
        BX = ss3(1)

        RTY = ss3(18)
        RTZ = ss3(19)
        RTX = ss3(21)

        DX1 = ss3(26)
        DY1 = ss3(27)
        DZ1 = ss3(28)
        DX2 = ss3(29)

        Dim ss1(300) As Double
        Dim FB As Double
        Dim CP As Double

        '設計諸元設計
        ss1 = 設計諸元設計.Instance.諸元設計()

        ' XS and H decide the disc tilt RTSW below, and OX becomes the origin shift when the
        ' second origin option is chosen.
        XS = ss1(11)
        H = ss1(1)
        FB = ss1(3)
        CP = ss1(4)

        S5(0) = ss1(12)
        S5(1) = ss1(13)
        S5(2) = ss1(14)
        S5(3) = ss1(15)
        S5(4) = ss1(16)
        OX = ss1(17)
        S5(6) = ss1(18)
        S5(8) = ss1(19)
        ECrad = ss1(20)
        S(2) = ss1(2)

        S(31) = ss1(31)
        S(32) = ss1(32)
        S(33) = ss1(33)
        S(34) = ss1(34)
        S(35) = ss1(35)
        S(36) = ss1(36)
        S(37) = ss1(37)
        S(38) = ss1(38)
        S(41) = ss1(41)
        S(42) = ss1(42)
        S(43) = ss1(43)
        S(44) = ss1(44)
        S(45) = ss1(45)
        S(46) = ss1(46)

        S(39) = ss1(39)
        S(40) = ss1(40)

        S2(52) = ss1(52)
        S2(53) = ss1(53)
        S2(54) = ss1(54)
        S2(55) = ss1(55)

        S5(8) = ss1(58)
        S2(59) = ss1(59)
        S2(60) = ss1(60)
        S5(11) = ss1(61)
        S5(12) = ss1(62)
        S5(14) = ss1(63)
        S5(15) = ss1(64)
        S5(16) = ss1(65)
        S5(17) = ss1(66)
        S5(18) = ss1(67)
        S2(68) = ss1(68)
        S2(69) = ss1(69)
        S5(23) = ss1(73)
        S5(21) = ss1(71)
        S5(22) = ss1(72)

        S2(56) = ss1(56)
        S2(57) = ss1(57)

        S2(77) = ss1(77)
        S2(78) = ss1(78)
        S2(79) = ss1(79)
        S2(80) = ss1(80)
        S2(81) = ss1(81)
        S2(82) = ss1(82)
        S2(83) = ss1(83)
        S2(84) = ss1(84)
        S2(85) = ss1(85)
        S2(86) = ss1(86)
        S2(87) = ss1(87)
        S2(88) = ss1(88)
        S2(89) = ss1(89)
        S2(90) = ss1(90)
        S2(91) = ss1(91)
        S2(92) = ss1(92)

        ' RTSW is 0 for a disc at X = 0 and H for a disc at X = XS. Any other position keeps the
        ' default of 0. If XS is also 0, the second test wins and RTSW becomes H.
        If HG3 = 0 Then
            RTSW = 0
        End If
        If HG3 = XS Then
            RTSW = H
        End If

        Dim JX1 As Double
        Dim JY1 As Double
        Dim JZ1 As Double
        Dim JX2 As Double
        Dim JY2 As Double
        Dim JZ2 As Double

        Dim X1 As Single
        Dim X2 As Single
        Dim X11 As Single
        Dim X22 As Single

        Dim RX1 As Single
        Dim RY1 As Single
        Dim RX2 As Single
        Dim RY2 As Single

        Dim KRX11 As Single
        Dim KRY11 As Single
        Dim KRX22 As Single
        Dim KRY22 As Single

        Dim Zx2 As Single
        Dim Zy2 As Single
        Dim Zz2 As Single
        Dim Zx3 As Single
        Dim Zy3 As Single
        Dim Zz3 As Single

        Dim Zx33 As Single
        Dim Zy33 As Single
        Dim Zz33 As Single
        Dim Zx44 As Single
        Dim Zy44 As Single
        Dim Zz44 As Single

        Dim SX1 As Single
        Dim SY1 As Single
        Dim SX2 As Single
        Dim SY2 As Single

        Dim Ug As Double
        Dim Vg As Double
        Dim Wg As Double

        Dim RX3 As Double
        Dim RY3 As Double
        Dim RZ3 As Double

        Dim PX0 As Double
        Dim PY0 As Double

        Dim YZ1 As Double
        Dim YZ2 As Double

        Dim DCX As Integer
        Dim DCY As Integer

        Dim ZSU As Double
        Dim DCr As Double

        Dim X01 As Integer
        Dim Y01 As Integer
        Dim X02 As Integer
        Dim Y02 As Integer
        Dim X03 As Integer
        Dim Y03 As Integer
        Dim X04 As Integer
        Dim Y04 As Integer
        Dim X05 As Integer
        Dim Y05 As Integer
        Dim X06 As Integer
        Dim Y06 As Integer
        Dim X07 As Integer
        Dim Y07 As Integer
        Dim X08 As Integer
        Dim Y08 As Integer

        ' 表示設定 chooses the pattern. Mode 1 draws four spokes, each split into 50 radial pieces.
        ' Mode 2 draws the inner and outer circles, each as 50 chords. Any other value leaves B
        ' and C at 0.
        Select Case ZS2
            Case 1
                SS = 4
                EE = 50
                B1 = 0
                B2 = 6.28316
                ' In mode 1, B = 6.28316 / 4 ≈ 1.5708, so spokes fall every quarter turn. In mode
                ' 2, B = HT − HG5; for example, HG5 = 10 and HT = 30 give B = 20, so K takes 10
                ' and 30.
                B = (B2 - B1) / SS
                C1 = HG5
                C2 = HT
                C = (C2 - C1) / EE
            Case 2
                SS = 1
                EE = 50
                B1 = HG5
                B2 = HT
                B = (B2 - B1) / SS
                C1 = 0
                C2 = 6.28316
                C = (C2 - C1) / EE
        End Select

        Try
        ' A zero step means an unknown mode or equal radii. A For loop with Step 0 never advances,
        ' so the method leaves here. The Finally block still runs.
        If B = 0 OrElse C = 0 Then
            Exit Sub
        End If

        ' The 1.001 factor keeps the last value B2 in the range despite rounding in the repeated
        ' additions. In mode 1, K therefore also takes 2π, which redraws the spoke at angle 0.
        For K As Double = B1 To B2 * 1.001 Step B

            ' Ending at C2 − 0.999·C makes the last start value C2 − C, so exactly 50 segments are
            ' drawn. For example, with C = 6.28316 / 50 ≈ 0.12566, the last N is 49·C ≈ 6.1575,
            ' below the bound 6.1576. The next value, 6.2832, is past the bound.
            For N As Double = C1 To C2 - C * 0.999 Step C

                ' Each segment runs from N to NR, one step further along the inner loop.
                NR = N + C

                ' The two modes swap roles. In mode 1, K is a fixed angle and N, NR are two radii.
                ' In mode 2, K is a fixed radius and N, NR are two angles.
                Select Case ZS2

                    Case 1

                        TMPY1 = K
                        TMPY4 = K
                        RD1 = N
                        RD2 = NR

                    Case 2
                        RD1 = K
                        RD2 = K
                        TMPY1 = N
                        TMPY4 = NR
                End Select

                If HG3 = 0 Then
                    H = 0
                End If

                ' The polar point lies in the X–Z plane at height HG4, centred at X = HG3. For
                ' example, RD1 = 10 and angle 0 give JX1 = 10 and JZ1 = 0.
                JX1 = RD1 * Math.Cos(TMPY1)
                JZ1 = RD1 * Math.Sin(TMPY1)
                JY1 = HG4

                JX2 = RD2 * Math.Cos(TMPY4)
                JZ2 = RD2 * Math.Sin(TMPY4)
                JY2 = HG4

                X1 = HG3 + JX1
                ' This tilts the disc about the X axis by RTSW, mixing its Z and Y parts. When
                ' RTSW is 0, RX1 = JZ1 and RY1 = HG4.
                RX1 = JZ1 * Math.Cos(RTSW) + JY1 * Math.Sin(RTSW)
                RY1 = -JZ1 * Math.Sin(RTSW) + JY1 * Math.Cos(RTSW)

                X2 = HG3 + JX2
                RX2 = JZ2 * Math.Cos(RTSW) + JY2 * Math.Sin(RTSW)
                RY2 = -JZ2 * Math.Sin(RTSW) + JY2 * Math.Cos(RTSW)

                'X(描写角度)軸回転
                Zx2 = X1
                ' The view rotation RTX about X gives the 3-D points used by the first three
                ' views.
                Zy2 = RX1 * Math.Cos(RTX) - RY1 * Math.Sin(RTX)
                Zz2 = RX1 * Math.Sin(RTX) + RY1 * Math.Cos(RTX)

                Zx3 = X2
                Zy3 = RX2 * Math.Cos(RTX) - RY2 * Math.Sin(RTX)
                Zz3 = RX2 * Math.Sin(RTX) + RY2 * Math.Cos(RTX)

                ' The same points are rebuilt with the polar angle reduced by RTY. They go through
                ' the same tilt and RTX rotation and feed only the fourth view.
                JX1 = RD1 * Math.Cos(TMPY1 - RTY)
                JZ1 = RD1 * Math.Sin(TMPY1 - RTY)
                JY1 = HG4

                JX2 = RD2 * Math.Cos(TMPY4 - RTY)
                JZ2 = RD2 * Math.Sin(TMPY4 - RTY)
                JY2 = HG4

                X11 = HG3 + JX1
                KRX11 = JZ1 * Math.Cos(RTSW) + JY1 * Math.Sin(RTSW)
                KRY11 = -JZ1 * Math.Sin(RTSW) + JY1 * Math.Cos(RTSW)

                X22 = HG3 + JX2
                KRX22 = JZ2 * Math.Cos(RTSW) + JY2 * Math.Sin(RTSW)
                KRY22 = -JZ2 * Math.Sin(RTSW) + JY2 * Math.Cos(RTSW)

                'X(描写角度)軸回転
                Zx33 = X11
                Zy33 = KRX11 * Math.Cos(RTX) - KRY11 * Math.Sin(RTX)
                Zz33 = KRX11 * Math.Sin(RTX) + KRY11 * Math.Cos(RTX)

                Zx44 = X22
                Zy44 = KRX22 * Math.Cos(RTX) - KRY22 * Math.Sin(RTX)
                Zz44 = KRX22 * Math.Sin(RTX) + KRY22 * Math.Cos(RTX)

                ' This projects onto the screen with RTY and RTZ. The results SX and SY are the
                ' horizontal and vertical screen coordinates of the fourth view.
                SX1 = Zx33 * Math.Sin(RTY) + Zy33 * Math.Cos(RTY)
                SY1 = (Zx33 * Math.Cos(RTY) - Zy33 * Math.Sin(RTY)) * Math.Sin(RTZ) + Zz33 * Math.Cos(RTZ)
                SX2 = Zx44 * Math.Sin(RTY) + Zy44 * Math.Cos(RTY)
                SY2 = (Zx44 * Math.Cos(RTY) - Zy44 * Math.Sin(RTY)) * Math.Sin(RTZ) + Zz44 * Math.Cos(RTZ)

                ' The origin offset (Ug, Vg, Wg) is 0 or OX along X, depending on the option pair
                ' that is active. If no button matches, it keeps its earlier value, which is 0 on
                ' the first pass.
                If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                    If Instance.RadioButton1.Checked = True Then
                        Ug = 0
                        Vg = 0
                        Wg = 0
                    End If
                    If Instance.RadioButton2.Checked = True Then
                        Ug = OX
                        Vg = 0
                        Wg = 0
                    End If
                End If

                If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then
                    If RadioButton6.Checked = True Then

                        Ug = 0
                        Vg = 0
                        Wg = 0

                    End If
                    If RadioButton5.Checked = True Then

                        Ug = OX
                        Vg = 0
                        Wg = 0

                    End If
                End If

                ' The origin goes through the same RTX rotation and projection as the disc points.
                ' Subtracting it then shifts every view consistently.
                RX3 = Ug
                RY3 = Vg * Math.Cos(RTX) - Wg * Math.Sin(RTX)
                RZ3 = Vg * Math.Sin(RTX) + Wg * Math.Cos(RTX)

                PX0 = RX3 * Math.Sin(RTY) + RY3 * Math.Cos(RTY)
                PY0 = (RX3 * Math.Cos(RTY) - RY3 * Math.Sin(RTY)) * Math.Sin(RTZ) + RZ3 * Math.Cos(RTZ)

                ' CDbl throws on text that is not numeric. There is no Catch, so the exception
                ' leaves the method after the Finally block.
                YZ1 = CDbl(Instance.TextBox22.Text)
                YZ2 = CDbl(Instance.TextBox48.Text)

                ' The text-box values times XC3 give the screen offsets. DY1 reuses DX1 and DX2
                ' reuses DZ1.
                DX1 = YZ1 * XC3
                DY1 = DX1
                DZ1 = YZ2 * XC3
                DX2 = DZ1

                ' Views after the first are moved 250 to the right and/or down, so the four views
                ' sit side by side.
                DCX = 250
                DCY = 250
                ' ZSU keeps the base scale, so each magnification below starts from it. If several
                ' conditions match, the last one wins.
                ZSU = BX

                If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                    If Instance.RadioButton41.Checked = True Then
                        DCr = CDbl(Instance.TextBox102.Text)
                        BX = DCr * ZSU
                    End If
                    If Instance.RadioButton46.Checked = True AndAlso Instance.RadioButton21.Checked = True Then
                        DCr = CDbl(Instance.TextBox104.Text)
                        BX = DCr * ZSU
                    End If
                    If Instance.RadioButton45.Checked = True AndAlso Instance.RadioButton24.Checked = True Then
                        DCr = CDbl(Instance.TextBox99.Text)
                        BX = DCr * ZSU
                    End If
                End If

                ' View 1 plots X against Y with no panel offset. RadioButton33 is in all four
                ' lists, so it turns every view on.
                If Instance.RadioButton33.Checked OrElse
                    Instance.RadioButton27.Checked OrElse
                    Instance.RadioButton28.Checked OrElse
                    Instance.RadioButton29.Checked OrElse
                    Instance.RadioButton23.Checked OrElse
                    Instance.RadioButton32.Checked OrElse
                    Instance.RadioButton31.Checked OrElse
                    Instance.RadioButton24.Checked Then

                    ' Screen Y grows downward, so the model value is subtracted to make positive Y
                    ' point up.
                    X01 = CInt(DX1 + BX * (Zx2 - RX3))
                    Y01 = CInt(DZ1 - BX * (Zy2 - RY3))
                    X02 = CInt(DX1 + BX * (Zx3 - RX3) - BX * (Zx3 - Zx2) * Q)
                    Y02 = CInt(DZ1 - BX * (Zy3 - RY3) + BX * (Zy3 - Zy2) * Q)

                    ' The colour codes are 0 black, 1 blue, 2 green, 3 cyan and 4 red. Any other
                    ' value, including a fraction, falls to black.
                    Select Case HG9
                        Case 0
                            GRP.DrawLine(System.Drawing.Pens.Black, X01, Y01, X02, Y02)
                        Case 1
                            GRP.DrawLine(System.Drawing.Pens.Blue, X01, Y01, X02, Y02)
                        Case 2
                            GRP.DrawLine(System.Drawing.Pens.Green, X01, Y01, X02, Y02)
                        Case 3
                            GRP.DrawLine(System.Drawing.Pens.Cyan, X01, Y01, X02, Y02)
                        Case 4
                            GRP.DrawLine(System.Drawing.Pens.Red, X01, Y01, X02, Y02)
                        Case Else
                            GRP.DrawLine(System.Drawing.Pens.Black, X01, Y01, X02, Y02)
                    End Select

                    If BL = 1 Then
                        GRP.DrawLine(pn, X01, Y01, X02, Y02)
                    End If
                End If

                ' View 2 plots X against Z, shifted down by DCY.
                If Instance.RadioButton33.Checked OrElse
                    Instance.RadioButton26.Checked OrElse
                    Instance.RadioButton28.Checked OrElse
                    Instance.RadioButton29.Checked OrElse
                    Instance.RadioButton23.Checked OrElse
                    Instance.RadioButton30.Checked OrElse
                    Instance.RadioButton34.Checked OrElse
                    Instance.RadioButton25.Checked Then

                    X03 = CInt(DX1 + BX * (Zx2 - RX3))
                    Y03 = CInt(DX2 - BX * (Zz2 - RZ3) + DCY)
                    X04 = CInt(DX1 + BX * (Zx3 - RX3) - BX * (Zx3 - Zx2) * Q)
                    Y04 = CInt(DX2 - BX * (Zz3 - RZ3) + BX * (Zz3 - Zz2) * Q + DCY)

                    Select Case HG9
                        Case 0
                            GRP2.DrawLine(System.Drawing.Pens.Black, X03, Y03, X04, Y04)
                        Case 1
                            GRP2.DrawLine(System.Drawing.Pens.Blue, X03, Y03, X04, Y04)
                        Case 2
                            GRP2.DrawLine(System.Drawing.Pens.Green, X03, Y03, X04, Y04)
                        Case 3
                            GRP2.DrawLine(System.Drawing.Pens.Cyan, X03, Y03, X04, Y04)
                        Case 4
                            GRP2.DrawLine(System.Drawing.Pens.Red, X03, Y03, X04, Y04)
                        Case Else
                            GRP2.DrawLine(System.Drawing.Pens.Black, X03, Y03, X04, Y04)
                    End Select

                    If BL = 1 Then
                        GRP2.DrawLine(pn, X03, Y03, X04, Y04)
                    End If
                End If

                ' View 3 plots Y against Z, shifted right by DCX and down by DCY.
                If Instance.RadioButton33.Checked OrElse
                    Instance.RadioButton26.Checked OrElse
                    Instance.RadioButton27.Checked OrElse
                    Instance.RadioButton29.Checked OrElse
                    Instance.RadioButton32.Checked OrElse
                    Instance.RadioButton30.Checked OrElse
                    Instance.RadioButton35.Checked OrElse
                    Instance.RadioButton21.Checked Then

                    ' CInt rounds to the nearest whole number, with halves going to even, and
                    ' throws if a coordinate falls outside the Integer range.
                    X05 = CInt(DY1 + BX * (Zy2 - RY3) + DCX)
                    Y05 = CInt(DX2 - BX * (Zz2 - RZ3) + DCY)
                    X06 = CInt(DY1 + BX * (Zy3 - RY3) - BX * (Zy3 - Zy2) * Q + DCX)
                    Y06 = CInt(DX2 - BX * (Zz3 - RZ3) + BX * (Zz3 - Zz2) * Q + DCY)

                    Select Case HG9
                        Case 0
                            GRP4.DrawLine(System.Drawing.Pens.Black, X05, Y05, X06, Y06)
                        Case 1
                            GRP4.DrawLine(System.Drawing.Pens.Blue, X05, Y05, X06, Y06)
                        Case 2
                            GRP4.DrawLine(System.Drawing.Pens.Green, X05, Y05, X06, Y06)
                        Case 3
                            GRP4.DrawLine(System.Drawing.Pens.Cyan, X05, Y05, X06, Y06)
                        Case 4
                            GRP4.DrawLine(System.Drawing.Pens.Red, X05, Y05, X06, Y06)
                        Case Else
                            GRP4.DrawLine(System.Drawing.Pens.Black, X05, Y05, X06, Y06)
                    End Select

                    If BL = 1 Then
                        GRP4.DrawLine(pn, X05, Y05, X06, Y06)
                    End If
                End If

                ' View 4 plots the projected SX and SY relative to the projected origin, shifted
                ' right by DCX.
                If Instance.RadioButton33.Checked OrElse
                    Instance.RadioButton26.Checked OrElse
                    Instance.RadioButton27.Checked OrElse
                    Instance.RadioButton28.Checked OrElse
                    Instance.RadioButton31.Checked OrElse
                    Instance.RadioButton34.Checked OrElse
                    Instance.RadioButton35.Checked OrElse
                    Instance.RadioButton22.Checked Then

                    X07 = CInt(DY1 + BX * (SX1 - PX0) + DCX)
                    Y07 = CInt(DZ1 - BX * (SY1 - PY0))
                    X08 = CInt(DY1 + BX * (SX2 - PX0) - BX * (SX2 - SX1) * Q + DCX)
                    Y08 = CInt(DZ1 - BX * (SY2 - PY0) + BX * (SY2 - SY1) * Q)

                    Select Case HG9
                        Case 0
                            GRP5.DrawLine(System.Drawing.Pens.Black, X07, Y07, X08, Y08)
                        Case 1
                            GRP5.DrawLine(System.Drawing.Pens.Blue, X07, Y07, X08, Y08)
                        Case 2
                            GRP5.DrawLine(System.Drawing.Pens.Green, X07, Y07, X08, Y08)
                        Case 3
                            GRP5.DrawLine(System.Drawing.Pens.Cyan, X07, Y07, X08, Y08)
                        Case 4
                            GRP5.DrawLine(System.Drawing.Pens.Red, X07, Y07, X08, Y08)
                        Case Else
                            GRP5.DrawLine(System.Drawing.Pens.Black, X07, Y07, X08, Y08)
                    End Select

                    If BL = 1 Then
                        GRP5.DrawLine(pn, X07, Y07, X08, Y08)
                    End If
                End If

                ' This undoes the magnification before the next segment, because ZSU is taken from
                ' BX again each pass. Without it, BX would multiply by DCr on every segment. For
                ' example, BX = 2 and DCr = 3 draw at 6, then BX returns to 2.
                If DCr <> 0 Then
                    BX = BX / DCr
                End If

            Next
        Next

        Finally
        ' The Graphics objects, font and pen are released here, so they are freed even if the
        ' loops end with an exception.
        GRP.Dispose()
        GRP2.Dispose()
        GRP4.Dispose()
        GRP5.Dispose()
        fnt2.Dispose()
        pn.Dispose()
        End Try

    End Sub

End Class
