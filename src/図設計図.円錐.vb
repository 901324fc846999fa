' Draws a cone's surface as short straight segments into up to four views, all on the image of
' 図設計図.Instance.PictureBox37. XENSUI gives the cone's placement, the value whose Tan sets the
' radius per unit of axial distance, the sweep range, a rotation angle, a colour selector and a
' bold flag. Scale, origin, offset and which views to draw come from text boxes and radio buttons
' on several form singletons. Each segment's two endpoints are placed on the cone, rotated by BH4
' and X基中z, and for the fourth view also by X基中X and X基中Y. They are then shifted and scaled into
' pixels. Graphics objects, the font and the bold pen are released in Finally.
Option Explicit On
Partial Public Class 図設計図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XENSUI must hold at least indices 0 to 10; indices 7 and 8 are not read. Each call adds
    ''' lines to the existing bitmap and never clears it.
    ''' </summary>
    Public Sub 円錐(ByVal XENSUI() As Double)
        Dim RX1R2, RY1R2, RX2R4, RY2R4 As Single

        Dim RX1, RY1, RZ1, RX2, RY2, RZ2 As Single
        Dim RX3, RY3, RZ3, RX6, RY6, RZ6 As Single
        Dim RX4, RY4 As Double

        Dim EX1, EY1, EX2, EY2, EY6, EY7 As Single
        Dim EX3, EY3, EX4, EY4, EY5, EY8 As Single
        Dim X1t, X2t, X3t, X4t, Xz As Double
        Dim Y1t, Y2t As Double
        Dim x1, y1, x2, y2, x3, y3, x4, y4 As Double
        Dim X5, Y5, Y6 As Double

        Dim 始X1, 始Y1, 終X1, 終Y1 As Integer
        Dim 始X2, 始Y2, 終X2, 終Y2 As Integer
        Dim 始X3, 始Y3, 終X3, 終Y3 As Integer
        Dim 始X4, 始Y4, 終X4, 終Y4 As Integer
        Dim syy1, eyy1 As Integer

        ' DELTA1..DELTA2 is the outer sweep range and DELTA3..DELTA4 the inner one; DELT1 and
        ' DELT2 are their step sizes.
        Dim DELT1, DELT2, DELTA1, DELTA2, DELTA3, DELTA4 As Single
        Dim FS1X, FS2X, FS2Y, FS4X, FS4Y, BH2, BH3, BH4 As Single
        Dim FS3X, FS3Y As Double
        Dim 計算対象選択 As Single
        Dim 傾き As Single
        Dim DIM0, 分割数 As Single
        Dim DIM1 As Single
        Dim DIM2 As Single
        Dim MAX1, MIN1 As Double
        Dim DQ, 拡大 As Double

        Dim 太ペン As System.Drawing.Pen

        Dim DrymENSU As Single = XENSUI(1)
        Dim XDRSENSU As Single = XENSUI(2)
        Dim XDcosENSU As Single = XENSUI(3)
        ' Only used as Tan(XDRSsinENSU), the radius gained per unit of axial distance. With π/4
        ' the Tan is 1, so a point 8 units past the apex has radius 8.
        Dim XDRSsinENSU As Single = XENSUI(0)

        FS4X = XENSUI(4)
        FS4Y = XENSUI(5)
        ' Replaced below when DrymENSU is exactly 0 or exactly 歯数.
        BH4 = XENSUI(6)
        計算対象選択 = XENSUI(9)
        ' A value of 1 makes every drawn segment get a second, 2-pixel black stroke.
        Dim OFFSET As Single = XENSUI(10)
        Dim 内転量X1 As Double
        Dim 内転量Y1 As Double
        Dim 内転量Y2 As Double

        傾き = 0

        ' gr1, gr2, gr4 and gr5 draw views 1 to 4. All of them target the same bitmap, so the
        ' views are told apart only by pixel offsets. PictureBox37 must already have an image
        ' assigned.
        Dim gr1 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim gr2 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim gr3 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim gr4 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim gr5 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim fony As New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        太ペン = New System.Drawing.Pen(Color.Black, 2)
        ' Finally runs on the early Exit Sub and on any exception, such as a failed text-to-number
        ' conversion.
        Try
        Dim PI As Double = 3.14159265358979

        Dim SCND(60) As Double
        SCND = ホーム.Instance.解析設定

        Dim D解析トルク As Double = SCND(5)

        Dim SGEAR(60) As Double
        SGEAR = 設定歯車設定.Instance.歯車設定

        Dim SGA2 As Double = SGEAR(11)
        Dim SGB2 As Double = SGEAR(21)

        Dim WDSHW(60) As Double
        WDSHW = 設定表示設定.Instance.表示設定

        ' 1 sweeps the angle in the outer loop, 2 sweeps the axial position in the outer loop. Any
        ' other value leaves both steps at zero, so the method exits before drawing.
        Dim 倍率 As Double = WDSHW(1)

        Dim COORD(60) As Double
        COORD = 図解析図.Instance.座標基準

        ' COO1 turns the TextBox22/TextBox48 values into pixel origins. COO2 is the base number of
        ' pixels per model unit.
        Dim COO1 As Double = COORD(25)
        Dim COO2 As Double = COORD(1)
        ' X基中X, X基中Y and X基中z are only used inside Cos and Sin, so they are angles in radians.
        Dim X基中X As Double = COORD(18)
        Dim X基中Y As Double = COORD(19)
        Dim X基中z As Double = COORD(21)
        ' These four values are overwritten from TextBox22/TextBox48 on every segment before they
        ' are used.
        Dim XBFY1 As Double = COORD(26)
        Dim XBFY2 As Double = COORD(27)
        Dim XBFX1 As Double = COORD(28)
        Dim XBFX2 As Double = COORD(29)

        Dim PARAMETER(300) As Double
        PARAMETER = 設計諸元設計.Instance.諸元設計

        Dim 歯数 As Double = PARAMETER(11)
        Dim XA As Double = PARAMETER(1)
        Dim ZDA As Double = PARAMETER(3)
        Dim ZDB As Double = PARAMETER(4)
        Dim DDK As Double = PARAMETER(12)
        Dim Z原バル角 As Double = PARAMETER(13)
        Dim DDA As Double = PARAMETER(14)
        Dim DDB As Double = PARAMETER(15)
        ' DP becomes the X offset of the view origin when the second offset option is chosen.
        Dim DD1 As Double = PARAMETER(16)
        Dim DP As Double = PARAMETER(17)
        Dim ZFK As Double = PARAMETER(18)
        Dim ZDT As Double = PARAMETER(19)
        Dim WT As Double = PARAMETER(20)
        Dim MN As Double = PARAMETER(2)

        Dim SXZ0 As Double = PARAMETER(31)
        Dim SYZ0 As Double = PARAMETER(32)
        Dim SXZ1 As Double = PARAMETER(33)
        Dim SYZ1 As Double = PARAMETER(34)
        Dim SXZ10 As Double = PARAMETER(35)
        Dim SYZ10 As Double = PARAMETER(36)
        Dim SXZ5 As Double = PARAMETER(37)
        Dim SYZ5 As Double = PARAMETER(38)

        Dim SX基 As Double = PARAMETER(41)
        Dim SY基 As Double = PARAMETER(42)
        Dim DSS As Double = PARAMETER(43)
        Dim DSE As Double = PARAMETER(44)
        Dim DSS1 As Double = PARAMETER(45)
        Dim DSE1 As Double = PARAMETER(46)

        Dim ZZ2 As Double = PARAMETER(39)
        Dim μ As Double = PARAMETER(40)
        Dim KBX1 As Double = PARAMETER(52)
        Dim KBY1 As Double = PARAMETER(53)
        Dim KBX2 As Double = PARAMETER(54)
        Dim KBY2 As Double = PARAMETER(55)
        Dim θ1 As Double = PARAMETER(58)
        Dim θ2 As Double = PARAMETER(59)
        Dim Q2 As Double = PARAMETER(60)
        Dim Q3 As Double = PARAMETER(61)
        Dim XX1 As Double = PARAMETER(62)
        Dim XY1 As Double = PARAMETER(63)
        Dim XX2 As Double = PARAMETER(64)
        Dim XY2 As Double = PARAMETER(65)
        Dim XX0 As Double = PARAMETER(66)
        Dim C As Double = PARAMETER(67)
        Dim XP0 As Double = PARAMETER(68)

        Dim XP1 As Double = PARAMETER(69)
        Dim 圧力角誤差 As Double = PARAMETER(73)
        Dim 装着基準 As Double = PARAMETER(71)
        Dim 装着角度 As Double = PARAMETER(72)

        Dim Z偶数 As Double = PARAMETER(56)
        Dim Z奇数 As Double = PARAMETER(57)

        Dim DIM1X As Double = PARAMETER(77)
        Dim DIM2X As Double = PARAMETER(78)
        Dim DIMYL1 As Double = PARAMETER(79)
        Dim DIM3X As Double = PARAMETER(80)
        Dim DIM4X As Double = PARAMETER(81)
        Dim DIM5X As Double = PARAMETER(82)

        Dim DIM1Y As Double = PARAMETER(83)
        Dim DIMYL2 As Double = PARAMETER(84)
        Dim DIM1ZU As Double = PARAMETER(85)
        Dim DIM4Y As Double = PARAMETER(86)

        Dim 歯車図表示2 As Double = PARAMETER(87)
        Dim DIMZU As Double = PARAMETER(88)

        Dim 歯車カウント1 As Double = PARAMETER(89)
        Dim DIMZ2 As Double = PARAMETER(90)

        Dim 歯車カウント2 As Double = PARAMETER(91)
        Dim 歯車カウント3 As Double = PARAMETER(92)

        ' Exact equality tests on floating values. DrymENSU = 0 removes the BH4 rotation, and
        ' DrymENSU = 歯数 uses XA as the rotation instead.
        If DrymENSU = 0 Then
            BH4 = 0
        End If

        If DrymENSU = 歯数 Then
            BH4 = XA
        End If

        ' The text is converted implicitly to Single. Text that is not numeric throws
        ' InvalidCastException here.
        DIM1 = 図設計図.Instance.TextBox91.Text
        DIM2 = 図設計図.Instance.TextBox90.Text

        ' In both cases the text boxes feed the angle range and FS4X..FS4Y feed the axial range.
        ' Only which of the two is the outer loop changes.
        Select Case 倍率
            Case 1
                DIM0 = 1
                分割数 = 50
                DELTA1 = DIM1
                DELTA2 = DIM2
                ' DIM0 is 1, so DELT1 is the whole span and the outer loop visits only the two
                ' ends. For example, 0 and 3.14 give FS3X = 0 and 3.14, because the limit is
                ' 3.14314.
                DELT1 = (DELTA2 - DELTA1) / DIM0
                DELTA3 = FS4X
                DELTA4 = FS4Y
                ' The inner range is split into 50 equal steps. With 0..5, DELT2 = 0.1 and FS3Y
                ' runs 0 to 4.9 (the limit is 4.9001). BH3 then reaches 5.0, giving exactly 50
                ' segments. The 0.999 margin stops rounding from dropping or adding a final step.
                DELT2 = (DELTA4 - DELTA3) / 分割数

            Case 2
                DIM0 = 1
                分割数 = 50
                DELTA1 = FS4X
                DELTA2 = FS4Y
                DELT1 = (DELTA2 - DELTA1) / DIM0
                DELTA3 = DIM1
                DELTA4 = DIM2
                DELT2 = (DELTA4 - DELTA3) / 分割数
        End Select

        ' A For loop with Step 0 would never end. This check also covers equal bounds and a 倍率
        ' other than 1 or 2.
        If DELT1 = 0 OrElse DELT2 = 0 Then
            Exit Sub
        End If

        '連続でX軸に沿って描く線の終了値
        For FS3X = DELTA1 To DELTA2 * 1.001 Step DELT1

            '連続でY軸に沿って描く線の終了値
            For FS3Y = DELTA3 To DELTA4 - DELT2 * 0.999 Step DELT2
                ' Each inner pass draws one segment, from FS3Y to BH3.
                BH3 = FS3Y + DELT2
                ' FS1X and FS2X are the angles at the two ends, and FS2Y and BH2 the axial
                ' positions. Case 1 keeps the angle fixed and moves along the axis, so it draws a
                ' straight line on the cone. Case 2 keeps the axial position fixed and steps the
                ' angle, so it draws a chord of a circle.
                Select Case 倍率
                    Case 1
                        FS1X = FS3X
                        FS2X = FS3X
                        FS2Y = FS3Y
                        BH2 = BH3
                    Case 2
                        FS2Y = FS3X
                        BH2 = FS3X
                        FS1X = FS3Y
                        FS2X = BH3
                End Select

                Xz = DrymENSU - DrymENSU
                ' Y1t is the point (XDRSENSU, XDcosENSU) rotated by BH4. The radius is zero where
                ' the axial position equals Y1t.
                Y2t = XDRSENSU * Math.Cos(BH4) - XDcosENSU * Math.Sin(BH4)
                Y1t = XDRSENSU * Math.Sin(BH4) + XDcosENSU * Math.Cos(BH4)
                ' Radius = (axial − Y1t)·Tan, split by Cos/Sin of the angle. With axial 10, Y1t 2,
                ' Tan 1 and angle 0, X1t is 8 and X2t is 0.
                X1t = (FS2Y - Y1t) * Math.Tan(XDRSsinENSU) * Math.Cos(FS1X)
                X2t = (FS2Y - Y1t) * Math.Tan(XDRSsinENSU) * Math.Sin(FS1X)
                x1 = FS2Y
                x2 = (BH2 - Y1t) * Math.Tan(XDRSsinENSU) * Math.Cos(FS2X)
                y2 = (BH2 - Y1t) * Math.Tan(XDRSsinENSU) * Math.Sin(FS2X)
                y1 = BH2

                ' DrymENSU shifts the point along X. The lateral and axial components are then
                ' rotated together by BH4.
                EX1 = DrymENSU + X1t
                EY1 = X2t * Math.Cos(BH4) + x1 * Math.Sin(BH4)
                EY2 = -X2t * Math.Sin(BH4) + x1 * Math.Cos(BH4)
                EX2 = DrymENSU + x2
                EY6 = y2 * Math.Cos(BH4) + y1 * Math.Sin(BH4)
                EY7 = -y2 * Math.Sin(BH4) + y1 * Math.Cos(BH4)

                RX1 = EX1
                ' A further rotation by X基中z mixes Y and Z, giving RX/RY/RZ for views 1 to 3.
                ' Points 1 and 2 are the segment's two ends.
                RY1 = EY1 * Math.Cos(X基中z) - EY2 * Math.Sin(X基中z)
                RZ1 = EY1 * Math.Sin(X基中z) + EY2 * Math.Cos(X基中z)
                RX2 = EX2
                RY2 = EY6 * Math.Cos(X基中z) - EY7 * Math.Sin(X基中z)
                RZ2 = EY6 * Math.Sin(X基中z) + EY7 * Math.Cos(X基中z)

                Xz = DrymENSU - DrymENSU
                Y2t = XDRSENSU * Math.Cos(BH4) - XDcosENSU * Math.Sin(BH4)
                Y1t = XDRSENSU * Math.Sin(BH4) + XDcosENSU * Math.Cos(BH4)
                ' Repeats the same construction with the angle reduced by X基中X, giving the two
                ' endpoints used only for view 4.
                X3t = (FS2Y - Y1t) * Math.Tan(XDRSsinENSU) * Math.Cos(FS1X - X基中X)
                X4t = (FS2Y - Y1t) * Math.Tan(XDRSsinENSU) * Math.Sin(FS1X - X基中X)
                x3 = FS2Y
                x4 = (BH2 - Y1t) * Math.Tan(XDRSsinENSU) * Math.Cos(FS2X - X基中X)
                y4 = (BH2 - Y1t) * Math.Tan(XDRSsinENSU) * Math.Sin(FS2X - X基中X)
                y3 = BH2

                EX3 = DrymENSU + X3t
                EY3 = X4t * Math.Cos(BH4) + x3 * Math.Sin(BH4)
                EY4 = -X4t * Math.Sin(BH4) + x3 * Math.Cos(BH4)
                EX4 = DrymENSU + x4
                EY5 = y4 * Math.Cos(BH4) + y3 * Math.Sin(BH4)
                EY8 = -y4 * Math.Sin(BH4) + y3 * Math.Cos(BH4)

                RX3 = EX3
                RY3 = EY3 * Math.Cos(X基中z) - EY4 * Math.Sin(X基中z)
                RZ3 = EY3 * Math.Sin(X基中z) + EY4 * Math.Cos(X基中z)
                RX6 = EX4
                RY6 = EY5 * Math.Cos(X基中z) - EY8 * Math.Sin(X基中z)
                RZ6 = EY5 * Math.Sin(X基中z) + EY8 * Math.Cos(X基中z)

                ' The X–Y components are rotated by X基中X. The remaining component is then mixed
                ' with Z by X基中Y to give view 4's screen axes.
                RX1R2 = RX3 * Math.Sin(X基中X) + RY3 * Math.Cos(X基中X)
                RY1R2 = (RX3 * Math.Cos(X基中X) - RY3 * Math.Sin(X基中X)) * Math.Sin(X基中Y) + RZ3 * Math.Cos(X基中Y)

                RX2R4 = RX6 * Math.Sin(X基中X) + RY6 * Math.Cos(X基中X)
                RY2R4 = (RX6 * Math.Cos(X基中X) - RY6 * Math.Sin(X基中X)) * Math.Sin(X基中Y) + RZ6 * Math.Cos(X基中Y)

                ' Selects the view-origin offset: zero or DP along X, with the switch on a form
                ' chosen by RadioButton17 or RadioButton18. If no option matches, the offset keeps
                ' its value from the previous segment, which is zero on the first pass.
                If HomeDetailSettingsForm.Instance.RadioButton17.Checked Then
                    If 図設計図.Instance.RadioButton1.Checked Then
                        内転量X1 = 0
                        内転量Y1 = 0
                        内転量Y2 = 0
                    End If
                    If 図設計図.Instance.RadioButton2.Checked Then
                        内転量X1 = DP
                        内転量Y1 = 0
                        内転量Y2 = 0
                    End If
                End If

                If HomeDetailSettingsForm.Instance.RadioButton18.Checked Then
                    ' These unqualified buttons belong to the instance the method is called on,
                    ' not to 図設計図.Instance.
                    If RadioButton6.Checked Then
                        内転量X1 = 0
                        内転量Y1 = 0
                        内転量Y2 = 0
                    End If
                    If RadioButton5.Checked Then
                        内転量X1 = DP
                        内転量Y1 = 0
                        内転量Y2 = 0
                    End If
                End If
                ' The offset goes through the same rotations as the cone points, so subtracting it
                ' moves the chosen point to each view's origin. With both Y parts zero, Y5 = Y6 =
                ' 0 and RX4 = DP·Sin(X基中X).
                X5 = 内転量X1
                Y5 = 内転量Y1 * Math.Cos(X基中z) - 内転量Y2 * Math.Sin(X基中z)
                Y6 = 内転量Y1 * Math.Sin(X基中z) + 内転量Y2 * Math.Cos(X基中z)
                RX4 = X5 * Math.Sin(X基中X) + Y5 * Math.Cos(X基中X)
                RY4 = (X5 * Math.Cos(X基中X) - Y5 * Math.Sin(X基中X)) * Math.Sin(X基中Y) + Y6 * Math.Cos(X基中Y)
                ' Pixel origin = text value × COO1. For example, MAX1 = 2 and COO1 = 100 give 200
                ' px. XBFY1 is the horizontal origin and XBFX1 the vertical one.
                MAX1 = 図設計図.Instance.TextBox22.Text
                MIN1 = 図設計図.Instance.TextBox48.Text
                XBFY1 = MAX1 * COO1
                XBFY2 = XBFY1
                XBFX1 = MIN1 * COO1
                XBFX2 = XBFX1
                ' 250 px shifts: view 2 sits below view 1, view 3 to the right and below, and view
                ' 4 to the right.
                syy1 = 250
                eyy1 = 250
                ' DQ keeps the unzoomed scale, so the zoom multiplies the base value rather than
                ' an already-zoomed one.
                DQ = COO2

                ' Three zoom sources are tested in turn, and a later match overrides an earlier
                ' one. A base of 4 with 拡大 2.5 draws at 10 px per unit.
                If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                    If 図設計図.Instance.RadioButton41.Checked = True Then
                        拡大 = 図設計図.Instance.TextBox102.Text
                        COO2 = 拡大 * DQ
                    End If
                    If 図設計図.Instance.RadioButton46.Checked = True AndAlso 図設計図.Instance.RadioButton21.Checked = True Then
                        拡大 = 図設計図.Instance.TextBox104.Text
                        COO2 = 拡大 * DQ
                    End If

                    If 図設計図.Instance.RadioButton45.Checked = True AndAlso 図設計図.Instance.RadioButton24.Checked = True Then
                        拡大 = 図設計図.Instance.TextBox99.Text
                        COO2 = 拡大 * DQ
                    End If

                End If

                ' When RadioButton50 is checked, view 1 is never drawn.
                If 設定表示設定.Instance.RadioButton50.Checked = True Then
                Else
                    ' A negative XDcosENSU skips view 1 only; the other views are still tested.
                    If XDcosENSU < 0 Then
                        GoTo GR1E
                    End If

                    ' RadioButton33 draws every view. Otherwise each view has its own set of
                    ' buttons that enable it.
                    If 図設計図.Instance.RadioButton33.Checked = True Then
                    Else
                        If 図設計図.Instance.RadioButton27.Checked = True Then
                            GoTo GR1
                        End If
                        If 図設計図.Instance.RadioButton28.Checked = True Then
                            GoTo GR1
                        End If
                        If 図設計図.Instance.RadioButton29.Checked = True Then
                            GoTo GR1
                        End If
                        If 図設計図.Instance.RadioButton23.Checked = True Then
                            GoTo GR1
                        End If
                        If 図設計図.Instance.RadioButton32.Checked = True Then
                            GoTo GR1
                        End If
                        If 図設計図.Instance.RadioButton31.Checked = True Then
                            GoTo GR1
                        End If
                        If 図設計図.Instance.RadioButton24.Checked = True Then
                            GoTo GR1
                        Else
                            GoTo GR1E
                        End If
                    End If
' Screen Y subtracts the model value, so larger RY appears higher. 傾き is 0, so the end points
' reduce to origin + COO2·(value − offset). Assigning to Integer rounds to the nearest whole
' number and throws on overflow.
GR1:

                    始X1 = XBFY1 + COO2 * (RX1 - X5)
                    始Y1 = XBFX1 - COO2 * (RY1 - Y5)
                    終X1 = XBFY1 + COO2 * (RX2 - X5) - COO2 * (RX2 - RX1) * 傾き
                    終Y1 = XBFX1 - COO2 * (RY2 - Y5) + COO2 * (RY2 - RY1) * 傾き
                    ' Colour by 計算対象選択: 0 black, 1 blue, 2 green, 3 cyan, 4 red, anything else
                    ' black.
                    Select Case 計算対象選択
                        Case 0
                            gr1.DrawLine(Pens.Black, 始X1, 始Y1, 終X1, 終Y1)
                        Case 1
                            gr1.DrawLine(Pens.Blue, 始X1, 始Y1, 終X1, 終Y1)
                        Case 2
                            gr1.DrawLine(Pens.Green, 始X1, 始Y1, 終X1, 終Y1)
                        Case 3
                            gr1.DrawLine(Pens.Cyan, 始X1, 始Y1, 終X1, 終Y1)
                        Case 4
                            gr1.DrawLine(Pens.Red, 始X1, 始Y1, 終X1, 終Y1)
                        Case Else
                            gr1.DrawLine(Pens.Black, 始X1, 始Y1, 終X1, 終Y1)
                    End Select
                    ' The bold black stroke is drawn over the coloured one at the same position.
                    If OFFSET = 1 Then
                        gr1.DrawLine(太ペン, 始X1, 始Y1, 終X1, 終Y1)
                    End If
                End If
GR1E:

                ' View 2's gate has no RadioButton50 or XDcosENSU test.
                If 図設計図.Instance.RadioButton33.Checked = True Then
                Else
                    If 図設計図.Instance.RadioButton26.Checked = True Then
                        GoTo GR2
                    End If
                    If 図設計図.Instance.RadioButton28.Checked = True Then
                        GoTo GR2
                    End If
                    If 図設計図.Instance.RadioButton29.Checked = True Then
                        GoTo GR2
                    End If
                    If 図設計図.Instance.RadioButton23.Checked = True Then
                        GoTo GR2
                    End If
                    If 図設計図.Instance.RadioButton30.Checked = True Then
                        GoTo GR2
                    End If
                    If 図設計図.Instance.RadioButton34.Checked = True Then
                        GoTo GR2
                    End If
                    If 図設計図.Instance.RadioButton25.Checked = True Then
                        GoTo GR2
                    Else
                        GoTo GR2E
                    End If
                End If
' View 2 uses the same horizontal axis as view 1, takes its vertical axis from RZ, and is shifted
' down by eyy1.
GR2:

                始X2 = XBFY1 + COO2 * (RX1 - X5)
                始Y2 = XBFX2 - COO2 * (RZ1 - Y6) + eyy1
                終X2 = XBFY1 + COO2 * (RX2 - X5) - COO2 * (RX2 - RX1) * 傾き
                終Y2 = XBFX2 - COO2 * (RZ2 - Y6) + COO2 * (RZ2 - RZ1) * 傾き + eyy1
                Select Case 計算対象選択
                    Case 0
                        gr2.DrawLine(Pens.Black, 始X2, 始Y2, 終X2, 終Y2)
                    Case 1
                        gr2.DrawLine(Pens.Blue, 始X2, 始Y2, 終X2, 終Y2)
                    Case 2
                        gr2.DrawLine(Pens.Green, 始X2, 始Y2, 終X2, 終Y2)
                    Case 3
                        gr2.DrawLine(Pens.Cyan, 始X2, 始Y2, 終X2, 終Y2)
                    Case 4
                        gr2.DrawLine(Pens.Red, 始X2, 始Y2, 終X2, 終Y2)
                    Case Else
                        gr2.DrawLine(Pens.Black, 始X2, 始Y2, 終X2, 終Y2)
                End Select
                If OFFSET = 1 Then
                    gr2.DrawLine(太ペン, 始X2, 始Y2, 終X2, 終Y2)
                End If
GR2E:

                If 図設計図.Instance.RadioButton33.Checked = True Then
                Else
                    If 図設計図.Instance.RadioButton26.Checked = True Then
                        GoTo GR3
                    End If
                    If 図設計図.Instance.RadioButton27.Checked = True Then
                        GoTo GR3
                    End If
                    If 図設計図.Instance.RadioButton29.Checked = True Then
                        GoTo GR3
                    End If
                    If 図設計図.Instance.RadioButton32.Checked = True Then
                        GoTo GR3
                    End If
                    If 図設計図.Instance.RadioButton30.Checked = True Then
                        GoTo GR3
                    End If
                    If 図設計図.Instance.RadioButton35.Checked = True Then
                        GoTo GR3
                    End If
                    If 図設計図.Instance.RadioButton21.Checked = True Then
                        GoTo GR3
                    Else
                        GoTo GR3E
                    End If
                End If
' View 3 uses RY horizontally (shifted by syy1) and RZ vertically (shifted by eyy1). It is drawn
' through gr4.
GR3:

                始X3 = XBFY2 + COO2 * (RY1 - Y5) + syy1
                始Y3 = XBFX2 - COO2 * (RZ1 - Y6) + eyy1
                終X3 = XBFY2 + COO2 * (RY2 - Y5) - COO2 * (RY2 - RY1) * 傾き + syy1
                終Y3 = XBFX2 - COO2 * (RZ2 - Y6) + COO2 * (RZ2 - RZ1) * 傾き + eyy1
                Select Case 計算対象選択
                    Case 0
                        gr4.DrawLine(Pens.Black, 始X3, 始Y3, 終X3, 終Y3)
                    Case 1
                        gr4.DrawLine(Pens.Blue, 始X3, 始Y3, 終X3, 終Y3)
                    Case 2
                        gr4.DrawLine(Pens.Green, 始X3, 始Y3, 終X3, 終Y3)
                    Case 3
                        gr4.DrawLine(Pens.Cyan, 始X3, 始Y3, 終X3, 終Y3)
                    Case 4
                        gr4.DrawLine(Pens.Red, 始X3, 始Y3, 終X3, 終Y3)
                    Case Else
                        gr4.DrawLine(Pens.Black, 始X3, 始Y3, 終X3, 終Y3)
                End Select
                If OFFSET = 1 Then
                    gr4.DrawLine(太ペン, 始X3, 始Y3, 終X3, 終Y3)
                End If
GR3E:

                If 図設計図.Instance.RadioButton33.Checked = True Then
                Else
                    If 図設計図.Instance.RadioButton26.Checked = True Then
                        GoTo GR4
                    End If
                    If 図設計図.Instance.RadioButton27.Checked = True Then
                        GoTo GR4
                    End If
                    If 図設計図.Instance.RadioButton28.Checked = True Then
                        GoTo GR4
                    End If
                    If 図設計図.Instance.RadioButton31.Checked = True Then
                        GoTo GR4
                    End If
                    If 図設計図.Instance.RadioButton34.Checked = True Then
                        GoTo GR4
                    End If
                    If 図設計図.Instance.RadioButton35.Checked = True Then
                        GoTo GR4
                    End If
                    If 図設計図.Instance.RadioButton22.Checked = True Then
                        GoTo GR4
                    Else
                        GoTo GR4E
                    End If
                End If
' View 4 uses the X基中X/X基中Y projection relative to the projected offset RX4/RY4. It shares view
' 1's vertical origin and is shifted right by syy1.
GR4:

                始X4 = XBFY2 + COO2 * (RX1R2 - RX4) + syy1
                始Y4 = XBFX1 - COO2 * (RY1R2 - RY4)
                終X4 = XBFY2 + COO2 * (RX2R4 - RX4) - COO2 * (RX2R4 - RX1R2) * 傾き + syy1
                終Y4 = XBFX1 - COO2 * (RY2R4 - RY4) + COO2 * (RY2R4 - RY1R2) * 傾き
                Select Case 計算対象選択
                    Case 0
                        gr5.DrawLine(Pens.Black, 始X4, 始Y4, 終X4, 終Y4)
                    Case 1
                        gr5.DrawLine(Pens.Blue, 始X4, 始Y4, 終X4, 終Y4)
                    Case 2
                        gr5.DrawLine(Pens.Green, 始X4, 始Y4, 終X4, 終Y4)
                    Case 3
                        gr5.DrawLine(Pens.Cyan, 始X4, 始Y4, 終X4, 終Y4)
                    Case 4
                        gr5.DrawLine(Pens.Red, 始X4, 始Y4, 終X4, 終Y4)
                    Case Else
                        gr5.DrawLine(Pens.Black, 始X4, 始Y4, 終X4, 終Y4)
                End Select
                If OFFSET = 1 Then
                    gr5.DrawLine(太ペン, 始X4, 始Y4, 終X4, 終Y4)
                End If
GR4E:

                ' Undoes this segment's zoom so that the next segment starts from the base scale.
                ' 拡大 stays 0 when no zoom option applied, and then no division happens.
                If 拡大 <> 0 Then
                    COO2 = COO2 / 拡大
                End If

            Next FS3Y


        Next FS3X


        Finally
        ' Releases every Graphics object, whether the loops finished, exited early or threw.
        gr1.Dispose()
        gr3.Dispose()
        gr2.Dispose()
        gr4.Dispose()
        gr5.Dispose()

        fony.Dispose()
        太ペン.Dispose()
        End Try

    End Sub
End Class
