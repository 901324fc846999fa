' Draws wireframe shapes as short black line segments into the bitmaps held by PictureBox5 to
' PictureBox8, which receive the XY, XZ and YZ projections and an oblique view turned by A1d and
' tilted by A2d. 円筒 traces a cylinder of radius x3 around the local z axis, and 円板 traces an
' annulus lying in the plane z = x3; both take their extents from the passed array. Each method
' reads the display mode GS_C from 設定表示設定, the view angles, scale and CC from 座標基準, and CCC from
' 設計諸元設計. For every segment it moves the point by x1 along x, rotates it about the x axis by x2
' and then by CC, and maps it to pixels around a centre of 80*OROSHI. Nothing here repaints the
' picture boxes, so new lines show on screen only after they are redrawn.
Partial Class 図特性図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XENTOU(1) shifts the shape along x, XENTOU(2) is the tilt x2, XENTOU(3) the radius, and
    ''' XENTOU(4) to XENTOU(5) the axial span. XENTOU(9) is also read, so the array needs at least
    ''' ten elements, or an IndexOutOfRangeException is raised before anything is drawn.
    ''' </summary>
    Public Sub 円筒(ByVal XENTOU() As Double)
        Dim x1, x2, x3, x4 As Single
        x1 = XENTOU(1)
        x2 = XENTOU(2)
        x3 = XENTOU(3)
        x4 = XENTOU(4)
        Dim XR As Single = XENTOU(5)
        Dim cccp As Single = XENTOU(9)
        ' ZENTEN stays 0 in this method, which turns off the end-shortening terms in the pixel
        ' formulas below, so every segment is drawn to its full length.
        Dim ZENTEN As Single = 0

        ' Graphics.FromImage needs each PictureBox to already hold an image; a missing image or an
        ' indexed-pixel bitmap makes it throw. The four Graphics objects write straight into those
        ' bitmaps.
        Dim GR_XY As Graphics = Graphics.FromImage(PictureBox5.Image)
        Dim GR_XZ As Graphics = Graphics.FromImage(PictureBox6.Image)
        Dim GR_YZ As Graphics = Graphics.FromImage(PictureBox7.Image)
        Dim GR_3D As Graphics = Graphics.FromImage(PictureBox8.Image)
        Dim FNT As System.Drawing.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim C_PI As Double = 3.14159265358979

        Dim X2N() As Double
        X2N = New Double(60) {}
        X2N = ホーム.Instance.解析設定()
        Dim ZENTEN1 As Double = X2N(5)
        Dim GEAR_AJ() As Double
        GEAR_AJ = New Double(60) {}
        GEAR_AJ = 設定歯車設定.Instance.歯車設定()
        Dim IGN1 As Double = GEAR_AJ(11)
        Dim IGN2 As Double = GEAR_AJ(21)
        Dim AA() As Double
        AA = New Double(60) {}
        ' GS_C chooses the drawing pattern below; only the values 1 and 2 set up the loop ranges.
        AA = 設定表示設定.Instance.表示設定()
        Dim GS_C As Double = AA(1)

        Dim BB() As Double
        BB = New Double(60) {}
        ' From 座標基準 the drawing uses RATE (pixels per unit), the projection angles A1d and A2d,
        ' the roll CC and OROSHI; the centre values NX, NY, IX and IY read here are replaced
        ' inside the loop.
        BB = 座標基準()
        Dim OROSHI As Double = BB(25)
        Dim RATE As Double = BB(1)
        Dim A1d As Double = BB(18)
        Dim A2d As Double = BB(19)
        Dim CC As Double = BB(21)
        Dim NX As Double = BB(26)
        Dim NY As Double = BB(27)
        Dim IX As Double = BB(28)
        Dim IY As Double = BB(29)

        Dim DDD() As Double
        DDD = New Double(300) {}
        ' Of the design array, only CCC feeds the drawing, as the z of the point that becomes the
        ' view origin, while vv1 and vv2 feed the x2 override just below.
        DDD = 設計諸元設計.Instance.諸元設計()

        Dim vv1 As Double = DDD(11)
        Dim vv2 As Double = DDD(1)
        Dim RR As Double = DDD(3)
        Dim R As Double = DDD(4)
        Dim EPP As Double = DDD(12)
        Dim EPPG As Double = DDD(13)
        Dim DIVR2 As Double = DDD(14)
        Dim DIVG As Double = DDD(15)
        Dim KK As Double = DDD(16)
        Dim EC As Double = DDD(17)
        Dim HA0Z2 As Double = DDD(18)
        Dim CCC As Double = DDD(19)
        Dim THENGL As Double = DDD(20)
        Dim TOOTHN2 As Double = DDD(2)
        Dim XAVEL As Double = DDD(31)
        Dim XAVELMAX As Double = DDD(32)
        Dim YAVEL As Double = DDD(33)
        Dim ZAVEL As Double = DDD(34)
        Dim RADMIN As Double = DDD(35)
        Dim RADMAX As Double = DDD(36)
        Dim X11 As Double = DDD(37)
        Dim G11 As Double = DDD(38)
        Dim H11Z As Double = DDD(41)
        Dim H12Z As Double = DDD(42)
        Dim G11Z As Double = DDD(43)
        Dim G12Z As Double = DDD(44)
        Dim X21 As Double = DDD(45)
        Dim G21 As Double = DDD(46)
        Dim x5 As Double = DDD(39)
        Dim X6 As Double = DDD(40)
        Dim NX2 As Double = DDD(52)
        Dim NY2 As Double = DDD(53)
        Dim IX2 As Double = DDD(54)
        Dim IY2 As Double = DDD(55)
        Dim NI As Double = DDD(58)
        Dim NIX As Double = DDD(59)
        Dim NIY As Double = DDD(60)
        Dim NF As Double = DDD(61)
        Dim NFX As Double = DDD(62)
        Dim NFY As Double = DDD(63)
        Dim NIFX As Double = DDD(64)
        Dim NIFY As Double = DDD(65)
        Dim NZZ As Double = DDD(66)
        Dim SX As Double = DDD(67)
        Dim SXZ As Double = DDD(68)
        Dim SS As Double = DDD(69)

        Dim H11Y As Double = DDD(73)
        Dim H12X As Double = DDD(71)
        Dim H12Y As Double = DDD(72)
        Dim H11X As Double = DDD(56)
        Dim H11D As Double = DDD(57)

        Dim RXZ1 As Double = DDD(77)
        Dim RXX1 As Double = DDD(78)
        Dim HXX1 As Double = DDD(79)
        Dim HXZ2 As Double = DDD(80)
        Dim VZ1 As Double = DDD(81)
        Dim VX1 As Double = DDD(82)
        Dim VXX1 As Double = DDD(83)
        Dim VXZ2 As Double = DDD(84)
        Dim X31 As Double = DDD(85)
        Dim S31 As Double = DDD(86)
        Dim SX1 As Double = DDD(87)
        Dim XTW As Double = DDD(88)
        Dim SXZZ As Double = DDD(89)
        Dim SX3 As Double = DDD(90)
        Dim VX3 As Double = DDD(91)
        Dim SXZZZ As Double = DDD(92)

        ' The comparisons are exact, so the override fires only on an exact match. When vv1 is 0,
        ' both lines fire and the second wins, setting x2 to vv2.
        If (x1 = 0) Then x2 = 0 '丸め誤差対応 2020.5.6
        If (x1 = vv1) Then x2 = vv2 '丸め誤差対応 2020.5.6

        Dim n1, n2 As Single
        Dim theta1, theta2 As Double
        Dim thetao1, theta2o, deltatheta1 As Single
        Dim thetao2, theta2_p, deltatheta2 As Single
        Dim theta2p As Single
        Dim ZENGL, ZP, THETA, H11 As Single
        Dim XZ1, XZ2, YZ1, YZ2 As Integer

        ' Mode 1 walks four quarter turns of the angle and splits the axial span x4 to XR into 50
        ' steps; mode 2 takes the two axial ends x4 and XR as the outer values and splits a full
        ' turn into 50 steps.
        If (GS_C = 1) Then
            n1 = 4 : n2 = 50
            thetao1 = 0
            theta2o = 6.28316
            deltatheta1 = (theta2o - thetao1) / n1
            thetao2 = x4
            theta2_p = XR
            deltatheta2 = (theta2_p - thetao2) / n2
        ElseIf (GS_C = 2) Then
            n1 = 1 : n2 = 50
            thetao1 = x4
            theta2o = XR
            deltatheta1 = (theta2o - thetao1) / n1
            thetao2 = 0
            theta2_p = 6.28316
            deltatheta2 = (theta2_p - thetao2) / n2
        End If

        ' Worked example for mode 1: deltatheta1 is 6.28316/4 = 1.57079, and the bound is 6.28316
        ' plus 0.1%, about 6.2894, so theta1 takes 0, 1.571, 3.142, 4.712 and 6.283, five lines
        ' with the last lying on the first. In mode 2 the step is XR - x4, so x4 = 0 and XR = 10
        ' give theta1 = 0 and 10. The margin follows the sign of the step, so the end value is
        ' still reached when XR is below x4.
        For theta1 = thetao1 To theta2o + Math.Abs(theta2o) * 0.001 * Math.Sign(deltatheta1) Step deltatheta1
            ' The bound stops 0.999 of a step short of the end, so for x4 = 0 and XR = 10 (step
            ' 0.2) the starts run from 0 to 9.8. That gives exactly 50 segments whose last one
            ' ends at 10, and accumulated rounding cannot add a 51st.
            For theta2 = thetao2 To theta2_p - deltatheta2 * 0.999 Step deltatheta2
                ' theta2p is the far end of the current segment; each line runs from the point at
                ' theta2 to the point at theta2p.
                theta2p = theta2 + deltatheta2
                ' Mode 1 holds the angle and varies z, drawing lines along the axis; mode 2 holds
                ' z and varies the angle, drawing rings of 50 chords at z = x4 and z = XR.
                If (GS_C = 1) Then
                    ZENGL = theta1
                    ZP = theta1
                    THETA = theta2
                    H11 = theta2p
                ElseIf (GS_C = 2) Then
                    THETA = theta1
                    H11 = theta1
                    ZENGL = theta2
                    ZP = theta2p
                End If

                ' The start point lies on a circle of radius x3 at height THETA in the shape's own
                ' frame; the second point (RX12, RY12, RZ12) is the segment end at angle ZP and
                ' height H11.
                Dim RX1 As Double = x3 * Math.Cos(ZENGL)
                Dim RY1 As Double = x3 * Math.Sin(ZENGL)
                Dim RZ1 As Double = THETA

                Dim RX12 As Double = x3 * Math.Cos(ZP)
                Dim RY12 As Double = x3 * Math.Sin(ZP)
                Dim RZ12 As Double = H11

                ' Shifts the point by x1 along x and rotates it about the x axis by x2, in the
                ' sense that carries +z toward +y.
                Dim RX2 As Single = x1 + RX1
                Dim RY2 As Single = RY1 * Math.Cos(x2) + RZ1 * Math.Sin(x2)
                Dim RZ2 As Single = -RY1 * Math.Sin(x2) + RZ1 * Math.Cos(x2)

                Dim RX22 As Single = x1 + RX12
                Dim RY22 As Single = RY12 * Math.Cos(x2) + RZ12 * Math.Sin(x2)
                Dim RZ22 As Single = -RY12 * Math.Sin(x2) + RZ12 * Math.Cos(x2)

                ' CC rotates about the x axis the other way round from x2, so the net turn is CC
                ' minus x2; with x2 = CC the points come back to their local y and z.
                Dim PX1 As Single = RX2
                Dim PY1 As Single = RY2 * Math.Cos(CC) - RZ2 * Math.Sin(CC)
                Dim PZ1 As Single = RY2 * Math.Sin(CC) + RZ2 * Math.Cos(CC)

                Dim PX2 As Single = RX22
                Dim PY2 As Single = RY22 * Math.Cos(CC) - RZ22 * Math.Sin(CC)
                Dim PZ2 As Single = RY22 * Math.Sin(CC) + RZ22 * Math.Cos(CC)

                ' The oblique view uses a second copy of the points whose angle is reduced by A1d
                ' before the same shift and two rotations; with A1d = 0 this copy equals the P
                ' points.
                Dim SIG1 As Double = x3 * Math.Cos(ZENGL - A1d)
                Dim SIGA1 As Double = x3 * Math.Sin(ZENGL - A1d)
                Dim SIGZ1 As Double = THETA

                Dim SIG12 As Double = x3 * Math.Cos(ZP - A1d)
                Dim SIG12A As Double = x3 * Math.Sin(ZP - A1d)
                Dim SIG12Z As Double = H11

                Dim SIG2 As Single = x1 + SIG1
                Dim SIGA2 As Single = SIGA1 * Math.Cos(x2) + SIGZ1 * Math.Sin(x2)
                Dim SIGZ2 As Single = -SIGA1 * Math.Sin(x2) + SIGZ1 * Math.Cos(x2)

                Dim SIG22 As Single = x1 + SIG12
                Dim SIG12A2 As Single = SIG12A * Math.Cos(x2) + SIG12Z * Math.Sin(x2)
                Dim SIG12Z2 As Single = -SIG12A * Math.Sin(x2) + SIG12Z * Math.Cos(x2)

                Dim SIGX As Single = SIG2
                Dim SIGY As Single = SIGA2 * Math.Cos(CC) - SIGZ2 * Math.Sin(CC)
                Dim SIGZ As Single = SIGA2 * Math.Sin(CC) + SIGZ2 * Math.Cos(CC)

                Dim SIG12X As Single = SIG22
                Dim SIG12Y As Single = SIG12A2 * Math.Cos(CC) - SIG12Z2 * Math.Sin(CC)
                Dim SIG12ZZ As Single = SIG12A2 * Math.Sin(CC) + SIG12Z2 * Math.Cos(CC)

                ' The horizontal screen axis is x sin A1d + y cos A1d, and the vertical axis is
                ' the remaining horizontal part tilted by A2d plus z cos A2d. With A1d = 0 and A2d
                ' = 0 this reduces to (y, z), the YZ view; with A1d = 0 and A2d at a right angle
                ' it gives (y, x).
                Dim E_KAKU As Single = SIGX * Math.Sin(A1d) + SIGY * Math.Cos(A1d)
                Dim E_KAKUA As Single = (SIGX * Math.Cos(A1d) - SIGY * Math.Sin(A1d)) * Math.Sin(A2d) + SIGZ * Math.Cos(A2d)
                Dim E12 As Single = SIG12X * Math.Sin(A1d) + SIG12Y * Math.Cos(A1d)
                Dim E12A As Single = (SIG12X * Math.Cos(A1d) - SIG12Y * Math.Sin(A1d)) * Math.Sin(A2d) + SIG12ZZ * Math.Cos(A2d)

                ' The view origin is the point (0, 0, CCC) turned by CC only, without the x1 shift
                ' or the x2 turn, and projected the same way; subtracting it puts that point at
                ' the centre of each view.
                Dim OX0 As Double = 0
                Dim OY0 As Double = 0
                Dim OZ0 As Double = CCC
                Dim OX As Double = OX0
                Dim OY As Double = OY0 * Math.Cos(CC) - OZ0 * Math.Sin(CC)
                Dim OZ As Double = OY0 * Math.Sin(CC) + OZ0 * Math.Cos(CC)
                Dim OE As Double = OX * Math.Sin(A1d) + OY * Math.Cos(A1d)
                Dim OEA As Double = (OX * Math.Cos(A1d) - OY * Math.Sin(A1d)) * Math.Sin(A2d) + OZ * Math.Cos(A2d)

                ' All four views share one centre, 80*OROSHI pixels from the left and the top; for
                ' OROSHI = 2 that is 160.
                NX = 80 * OROSHI
                NY = NX
                IX = 80 * OROSHI
                IY = IX

                Dim CA1 As Double = 1 '設定画素　倍率が整数でないところで目盛りずれるため倍率可変可能にする
                RATE = CA1 * RATE 'ビューの初期倍率記録
                ' Screen y grows downward, so the model y or z is subtracted. Worked example: with
                ' centre 160, RATE 10, PX1 - OX = 3 and PY1 - OY = 2, XZ1 = 190 and YZ1 = 140. The
                ' Double result is rounded into Integer on assignment, and a value beyond the
                ' Integer range raises an OverflowException.
                XZ1 = NX + RATE * (PX1 - OX)
                YZ1 = IX - RATE * (PY1 - OY)
                ' A nonzero ZENTEN t would pull the end back toward the start by fraction t of the
                ' segment; at 0 the full segment is drawn.
                XZ2 = NX + RATE * (PX2 - OX) - RATE * (PX2 - PX1) * ZENTEN
                YZ2 = IX - RATE * (PY2 - OY) + RATE * (PY2 - PY1) * ZENTEN

                GR_XY.DrawLine(Pens.Black, XZ1, YZ1, XZ2, YZ2)

                ' The XZ view reuses the x pixel and measures z against IY for the height.
                XZ1 = NX + RATE * (PX1 - OX)
                YZ1 = IY - RATE * (PZ1 - OZ)
                XZ2 = NX + RATE * (PX2 - OX) - RATE * (PX2 - PX1) * ZENTEN
                YZ2 = IY - RATE * (PZ2 - OZ) + RATE * (PZ2 - PZ1) * ZENTEN

                GR_XZ.DrawLine(Pens.Black, XZ1, YZ1, XZ2, YZ2)

                ' The YZ view puts y on the horizontal axis around NY.
                XZ1 = NY + RATE * (PY1 - OY)
                YZ1 = IY - RATE * (PZ1 - OZ)
                XZ2 = NY + RATE * (PY2 - OY) - RATE * (PY2 - PY1) * ZENTEN
                YZ2 = IY - RATE * (PZ2 - OZ) + RATE * (PZ2 - PZ1) * ZENTEN

                GR_YZ.DrawLine(Pens.Black, XZ1, YZ1, XZ2, YZ2)

                ' The oblique view plots the E values, centred on NY horizontally and on IX
                ' vertically.
                XZ1 = NY + RATE * (E_KAKU - OE)
                YZ1 = IX - RATE * (E_KAKUA - OEA)
                XZ2 = NY + RATE * (E12 - OE) - RATE * (E12 - E_KAKU) * ZENTEN
                YZ2 = IX - RATE * (E12A - OEA) + RATE * (E12A - E_KAKUA) * ZENTEN

                GR_3D.DrawLine(Pens.Black, XZ1, YZ1, XZ2, YZ2)
                ' Dividing by CA1 undoes the multiplication above, so RATE does not compound
                ' across segments.
                RATE = RATE / CA1

            Next theta2
        Next theta1
        ' Releases the four Graphics objects and the font; the drawn lines stay in the bitmaps.
        GR_XY.Dispose()
        GR_XZ.Dispose()
        GR_YZ.Dispose()
        GR_3D.Dispose()
        FNT.Dispose()
    End Sub

    ''' <summary>
    ''' Follows the same steps as 円筒, but here the radius varies and the height is fixed. XENBAN(3)
    ''' is the height z, XENBAN(4) to XENBAN(5) the radial span, and XENBAN(1) the x shift.
    ''' XENBAN(2) is not read, so the array needs at least six elements.
    ''' </summary>
    Public Sub 円板(ByVal XENBAN() As Double)
        Dim x1 As Single
        ' x2 starts at 0 and changes only through the override below, when x1 equals vv1.
        Dim x2 As Single
        Dim x3, x4 As Single
        x1 = XENBAN(1)
        x3 = XENBAN(3)
        x4 = XENBAN(4)
        Dim XR As Single = XENBAN(5)
        Dim ZENTEN As Single = 0

        Dim GR_XY As Graphics = Graphics.FromImage(PictureBox5.Image)
        Dim GR_XZ As Graphics = Graphics.FromImage(PictureBox6.Image)
        Dim GR_YZ As Graphics = Graphics.FromImage(PictureBox7.Image)
        Dim GR_3D As Graphics = Graphics.FromImage(PictureBox8.Image)
        Dim FNT As System.Drawing.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim C_PI As Double = 3.14159265358979

        Dim X2N() As Double
        X2N = New Double(60) {}
        X2N = ホーム.Instance.解析設定()
        Dim ZENTEN1 As Double = X2N(5)
        Dim GEAR_AJ() As Double
        GEAR_AJ = New Double(60) {}
        GEAR_AJ = 設定歯車設定.Instance.歯車設定()
        Dim IGN1 As Double = GEAR_AJ(11)
        Dim IGN2 As Double = GEAR_AJ(21)
        Dim AA() As Double
        AA = New Double(60) {}
        AA = 設定表示設定.Instance.表示設定()
        Dim GS_C As Double = AA(1)

        Dim BB() As Double
        BB = New Double(60) {}
        BB = 座標基準()
        Dim OROSHI As Double = BB(25)
        Dim RATE As Double = BB(1)
        Dim A1d As Double = BB(18)
        Dim A2d As Double = BB(19)
        Dim CC As Double = BB(21)
        Dim NX As Double = BB(26)
        Dim NY As Double = BB(27)
        Dim IX As Double = BB(28)
        Dim IY As Double = BB(29)

        Dim DDD() As Double
        DDD = New Double(300) {}
        DDD = 設計諸元設計.Instance.諸元設計()

        Dim vv1 As Double = DDD(11)
        Dim vv2 As Double = DDD(1)
        Dim RR As Double = DDD(3)
        Dim R As Double = DDD(4)
        Dim EPP As Double = DDD(12)
        Dim EPPG As Double = DDD(13)
        Dim DIVR2 As Double = DDD(14)
        Dim DIVG As Double = DDD(15)
        Dim KK As Double = DDD(16)
        Dim EC As Double = DDD(17)
        Dim HA0Z2 As Double = DDD(18)
        Dim CCC As Double = DDD(19)
        Dim THENGL As Double = DDD(20)
        Dim TOOTHN2 As Double = DDD(2)
        Dim XAVEL As Double = DDD(31)
        Dim XAVELMAX As Double = DDD(32)
        Dim YAVEL As Double = DDD(33)
        Dim ZAVEL As Double = DDD(34)
        Dim RADMIN As Double = DDD(35)
        Dim RADMAX As Double = DDD(36)
        Dim X11 As Double = DDD(37)
        Dim G11 As Double = DDD(38)
        Dim H11Z As Double = DDD(41)
        Dim H12Z As Double = DDD(42)
        Dim G11Z As Double = DDD(43)
        Dim G12Z As Double = DDD(44)
        Dim X21 As Double = DDD(45)
        Dim G21 As Double = DDD(46)
        Dim x5 As Double = DDD(39)
        Dim X6 As Double = DDD(40)
        Dim NX2 As Double = DDD(52)
        Dim NY2 As Double = DDD(53)
        Dim IX2 As Double = DDD(54)
        Dim IY2 As Double = DDD(55)
        Dim NI As Double = DDD(58)
        Dim NIX As Double = DDD(59)
        Dim NIY As Double = DDD(60)
        Dim NF As Double = DDD(61)
        Dim NFX As Double = DDD(62)
        Dim NFY As Double = DDD(63)
        Dim NIFX As Double = DDD(64)
        Dim NIFY As Double = DDD(65)
        Dim NZZ As Double = DDD(66)
        Dim SX As Double = DDD(67)
        Dim SXZ As Double = DDD(68)
        Dim SS As Double = DDD(69)

        Dim H11Y As Double = DDD(73)
        Dim H12X As Double = DDD(71)
        Dim H12Y As Double = DDD(72)
        Dim H11X As Double = DDD(56)
        Dim H11D As Double = DDD(57)

        Dim RXZ1 As Double = DDD(77)
        Dim RXX1 As Double = DDD(78)
        Dim HXX1 As Double = DDD(79)
        Dim HXZ2 As Double = DDD(80)
        Dim VZ1 As Double = DDD(81)
        Dim VX1 As Double = DDD(82)
        Dim VXX1 As Double = DDD(83)
        Dim VXZ2 As Double = DDD(84)
        Dim X31 As Double = DDD(85)
        Dim S31 As Double = DDD(86)
        Dim SX1 As Double = DDD(87)
        Dim XTW As Double = DDD(88)
        Dim SXZZ As Double = DDD(89)
        Dim SX3 As Double = DDD(90)
        Dim VX3 As Double = DDD(91)
        Dim SXZZZ As Double = DDD(92)

        ' Here x2 gets a value only when x1 matches vv1 exactly; otherwise no tilt is applied
        ' before the CC turn.
        If (x1 = 0) Then x2 = 0 '丸め誤差対応 2020.5.6
        If (x1 = vv1) Then x2 = vv2 '丸め誤差対応 2020.5.6

        Dim n1, n2 As Single
        Dim theta1, theta2 As Double
        Dim thetao1, theta2o, deltatheta1 As Single
        Dim thetao2, theta2_p, deltatheta2 As Single
        Dim theta2p As Single
        Dim ZENGL, ZP, THETA, H11 As Single
        Dim XZ1, XZ2, YZ1, YZ2 As Integer

        ' As in 円筒, mode 1 splits the span x4 to XR into 50 steps at five angles, and mode 2 uses
        ' the span ends as outer values with a 50-step turn.
        If (GS_C = 1) Then
            n1 = 4 : n2 = 50
            thetao1 = 0
            theta2o = 6.28316
            deltatheta1 = (theta2o - thetao1) / n1
            thetao2 = x4
            theta2_p = XR
            deltatheta2 = (theta2_p - thetao2) / n2
        ElseIf (GS_C = 2) Then
            n1 = 1 : n2 = 50
            thetao1 = x4
            theta2o = XR
            deltatheta1 = (theta2o - thetao1) / n1
            thetao2 = 0
            theta2_p = 6.28316
            deltatheta2 = (theta2_p - thetao2) / n2
        End If

        ' The bound is the end value plus 0.1% of itself. In mode 1 it is about 6.2894, giving the
        ' five angles 0 to 6.283; in mode 2 with x4 = 2 and XR = 6 it is 6.006, giving radii 2 and
        ' 6.
        For theta1 = thetao1 To theta2o * 1.001 Step deltatheta1
            For theta2 = thetao2 To theta2_p - deltatheta2 * 0.999 Step deltatheta2
                theta2p = theta2 + deltatheta2

                ' Mode 1 holds the angle and varies the radius, giving radial spokes; mode 2 holds
                ' the radius and varies the angle, giving rings at radii x4 and XR.
                If (GS_C = 1) Then
                    ZENGL = theta1
                    ZP = theta1
                    THETA = theta2
                    H11 = theta2p
                ElseIf (GS_C = 2) Then
                    THETA = theta1
                    H11 = theta1
                    ZENGL = theta2
                    ZP = theta2p
                End If

                If (x1 = 0) Then vv2 = 0

                ' The start point lies on a circle of radius THETA at angle ZENGL, and the end on
                ' radius H11 at angle ZP, both at height x3, so the shape is a flat annulus before
                ' the x1 shift and the two turns.
                Dim RX1 As Double = THETA * Math.Cos(ZENGL)
                Dim RY1 As Double = THETA * Math.Sin(ZENGL)
                Dim RZ1 As Double = x3

                Dim RX12 As Double = H11 * Math.Cos(ZP)
                Dim RY12 As Double = H11 * Math.Sin(ZP)
                Dim RZ12 As Double = x3

                ' From here on the transforms match 円筒 step for step: shift by x1, turn by x2,
                ' turn by CC, then the A1d-shifted copy for the oblique view.
                Dim RX2 As Single = x1 + RX1
                Dim RY2 As Single = RY1 * Math.Cos(x2) + RZ1 * Math.Sin(x2)
                Dim RZ2 As Single = -RY1 * Math.Sin(x2) + RZ1 * Math.Cos(x2)

                Dim RX22 As Single = x1 + RX12
                Dim RY22 As Single = RY12 * Math.Cos(x2) + RZ12 * Math.Sin(x2)
                Dim RZ22 As Single = -RY12 * Math.Sin(x2) + RZ12 * Math.Cos(x2)

                Dim PX1 As Single = RX2
                Dim PY1 As Single = RY2 * Math.Cos(CC) - RZ2 * Math.Sin(CC)
                Dim PZ1 As Single = RY2 * Math.Sin(CC) + RZ2 * Math.Cos(CC)

                Dim PX2 As Single = RX22
                Dim PY2 As Single = RY22 * Math.Cos(CC) - RZ22 * Math.Sin(CC)
                Dim PZ2 As Single = RY22 * Math.Sin(CC) + RZ22 * Math.Cos(CC)

                Dim SIG1 As Double = THETA * Math.Cos(ZENGL - A1d)
                Dim SIGA1 As Double = THETA * Math.Sin(ZENGL - A1d)
                Dim SIGZ1 As Double = x3

                Dim SIG12 As Double = H11 * Math.Cos(ZP - A1d)
                Dim SIG12A As Double = H11 * Math.Sin(ZP - A1d)
                Dim SIG12Z As Double = x3

                Dim SIG2 As Single = x1 + SIG1
                Dim SIGA2 As Single = SIGA1 * Math.Cos(x2) + SIGZ1 * Math.Sin(x2)
                Dim SIGZ2 As Single = -SIGA1 * Math.Sin(x2) + SIGZ1 * Math.Cos(x2)

                Dim SIG22 As Single = x1 + SIG12
                Dim SIG12A2 As Single = SIG12A * Math.Cos(x2) + SIG12Z * Math.Sin(x2)
                Dim SIG12Z2 As Single = -SIG12A * Math.Sin(x2) + SIG12Z * Math.Cos(x2)

                Dim SIGX As Single = SIG2
                Dim SIGY As Single = SIGA2 * Math.Cos(CC) - SIGZ2 * Math.Sin(CC)
                Dim SIGZ As Single = SIGA2 * Math.Sin(CC) + SIGZ2 * Math.Cos(CC)

                Dim SIG12X As Single = SIG22
                Dim SIG12Y As Single = SIG12A2 * Math.Cos(CC) - SIG12Z2 * Math.Sin(CC)
                Dim SIG12ZZ As Single = SIG12A2 * Math.Sin(CC) + SIG12Z2 * Math.Cos(CC)

                Dim E_KAKU As Single = SIGX * Math.Sin(A1d) + SIGY * Math.Cos(A1d)
                Dim E_KAKUA As Single = (SIGX * Math.Cos(A1d) - SIGY * Math.Sin(A1d)) * Math.Sin(A2d) + SIGZ * Math.Cos(A2d)
                Dim E12 As Single = SIG12X * Math.Sin(A1d) + SIG12Y * Math.Cos(A1d)
                Dim E12A As Single = (SIG12X * Math.Cos(A1d) - SIG12Y * Math.Sin(A1d)) * Math.Sin(A2d) + SIG12ZZ * Math.Cos(A2d)

                Dim OX0 As Double = 0
                Dim OY0 As Double = 0
                Dim OZ0 As Double = CCC
                Dim OX As Double = OX0
                Dim OY As Double = OY0 * Math.Cos(CC) - OZ0 * Math.Sin(CC)
                Dim OZ As Double = OY0 * Math.Sin(CC) + OZ0 * Math.Cos(CC)
                Dim OE As Double = OX * Math.Sin(A1d) + OY * Math.Cos(A1d)
                Dim OEA As Double = (OX * Math.Cos(A1d) - OY * Math.Sin(A1d)) * Math.Sin(A2d) + OZ * Math.Cos(A2d)

                ' The centre, the origin and the pixel mapping below match 円筒; with ZENTEN at 0,
                ' every spoke or chord is drawn in full.
                NX = 80 * OROSHI
                NY = NX
                IX = 80 * OROSHI
                IY = IX

                Dim CA1 As Double = 1 '設定画素　倍率が整数でないところで目盛りずれるため倍率可変可能にする
                RATE = CA1 * RATE 'ビューの初期倍率記録
                XZ1 = NX + RATE * (PX1 - OX)
                YZ1 = IX - RATE * (PY1 - OY)
                XZ2 = NX + RATE * (PX2 - OX) - RATE * (PX2 - PX1) * ZENTEN
                YZ2 = IX - RATE * (PY2 - OY) + RATE * (PY2 - PY1) * ZENTEN

                GR_XY.DrawLine(Pens.Black, XZ1, YZ1, XZ2, YZ2)

                XZ1 = NX + RATE * (PX1 - OX)
                YZ1 = IY - RATE * (PZ1 - OZ)
                XZ2 = NX + RATE * (PX2 - OX) - RATE * (PX2 - PX1) * ZENTEN
                YZ2 = IY - RATE * (PZ2 - OZ) + RATE * (PZ2 - PZ1) * ZENTEN

                GR_XZ.DrawLine(Pens.Black, XZ1, YZ1, XZ2, YZ2)

                XZ1 = NY + RATE * (PY1 - OY)
                YZ1 = IY - RATE * (PZ1 - OZ)
                XZ2 = NY + RATE * (PY2 - OY) - RATE * (PY2 - PY1) * ZENTEN
                YZ2 = IY - RATE * (PZ2 - OZ) + RATE * (PZ2 - PZ1) * ZENTEN

                GR_YZ.DrawLine(Pens.Black, XZ1, YZ1, XZ2, YZ2)

                XZ1 = NY + RATE * (E_KAKU - OE)
                YZ1 = IX - RATE * (E_KAKUA - OEA)
                XZ2 = NY + RATE * (E12 - OE) - RATE * (E12 - E_KAKU) * ZENTEN
                YZ2 = IX - RATE * (E12A - OEA) + RATE * (E12A - E_KAKUA) * ZENTEN

                ' Each pass draws one segment in each of the four views; in mode 1 that makes five
                ' spokes of 50 segments, 250 per view.
                GR_3D.DrawLine(Pens.Black, XZ1, YZ1, XZ2, YZ2)
                RATE = RATE / CA1

            Next theta2
        Next theta1
        ' The Graphics objects are released before return, and the lines remain in the PictureBox
        ' bitmaps until something clears them.
        GR_XY.Dispose()
        GR_XZ.Dispose()
        GR_YZ.Dispose()
        GR_3D.Dispose()
        FNT.Dispose()
    End Sub

End Class
