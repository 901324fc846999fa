Partial Public Class 図特性図3


    Dim StrPrint As String

    ''' <summary>
    ''' Created along with each instance; a PageSettings built with no arguments takes its values
    ''' from the default printer.
    ''' </summary>
    Dim PageSetting As New System.Drawing.Printing.PageSettings

End Class

Partial Public Class 図特性図
    ''' <summary>
    ''' Backing field for Instance: Nothing until first use, and replaced once the form it holds has
    ''' been disposed, as happens when a shown form is closed.
    ''' </summary>
    Private Shared _instance As 図特性図
    ''' <summary>
    ''' Every drawing method reaches the form and its picture boxes through this property, so
    ''' reading it also guarantees that the form is shown and that the four canvas bitmaps exist.
    ''' </summary>
    Public Shared ReadOnly Property Instance As 図特性図
        Get
            ' A disposed form cannot be shown again, so a closed window leads to a fresh form with
            ' fresh, empty bitmaps, and anything drawn earlier is gone.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' The getter re-enters itself through 図特性図.Instance below, and each re-entry
                ' returns at once because _instance is already set here, so this assignment must
                ' stay first. The form then becomes an MDI child of MDIParent1, is titled "図特性図
                ' 15" from ver, and is shown before the four bitmaps are made at each picture
                ' box's current size. Those bitmaps are the canvases that DrawCoordinateGraphs,
                ' 円Ｂ, 文字Ｂ and 線画Ｂ open with Graphics.FromImage; if Image were Nothing, FromImage
                ' would throw.
                _instance = My.Forms.図特性図
                'MDIとして設定
                図特性図.Instance.MdiParent = MDIParent1
                'フォームを表示
                Dim ver As Single = 15.0
                図特性図.Instance.Text = "図特性図 " & ver
                図特性図.Instance.Show()
                'ビットマップ11の大きさを、PictureBox11の大きさに合わせる
                Dim bmp11 As New Bitmap(図特性図.Instance.PictureBox11.Width, 図特性図.Instance.PictureBox11.Height)
                '初期のイメージを設定する
                図特性図.Instance.PictureBox11.Image = bmp11
                'ビットマップ12の大きさを、PictureBox12の大きさに合わせる
                Dim bmp12 As New Bitmap(図特性図.Instance.PictureBox12.Width, 図特性図.Instance.PictureBox12.Height)
                '初期のイメージを設定する
                図特性図.Instance.PictureBox12.Image = bmp12
                'ビットマップ9の大きさを、PictureBox9の大きさに合わせる
                Dim bmp9 As New Bitmap(図特性図.Instance.PictureBox9.Width, 図特性図.Instance.PictureBox9.Height)
                '初期のイメージを設定する
                図特性図.Instance.PictureBox9.Image = bmp9
                'ビットマップ10の大きさを、PictureBox10の大きさに合わせる
                Dim bmp10 As New Bitmap(図特性図.Instance.PictureBox10.Width, 図特性図.Instance.PictureBox10.Height)
                '初期のイメージを設定する
                図特性図.Instance.PictureBox10.Image = bmp10
            End If

            ' A live cached form is returned untouched, so later calls neither recreate the
            ' bitmaps nor clear what was drawn on them.
            Return _instance
        End Get
    End Property
End Class

Partial Public Class 図特性図3
    ''' <summary>
    ''' Builds a 61-slot array (indices 0 to 60) of drawing constants from text boxes. Only slots 1,
    ''' 18, 19, 21 and 25 to 29 are written, and the rest stay 0. Slot 25 is always 2. Slot 1 is the
    ''' scale AA = 2·TextBox12·50/TextBox14. Slots 18, 19 and 21 hold angles in radians, and slots
    ''' 26 to 29 hold pixel offsets of 80 or 160 times 2·TextBox12. Callers read these by index, so
    ''' the slot numbers must not move.
    ''' </summary>
    Function ComputeBaseCoordinates() As Double()
        Dim A2 As Double = 2
        ' The text converts to Double implicitly; text that is not a number throws
        ' InvalidCastException, and no method in this class catches it.
        Dim B2 As Double = 図特性図.Instance.TextBox12.Text
        Dim E5 = A2 * B2
        Dim center As Double = 50
        Dim D5 As Double
        D5 = 図特性図.Instance.TextBox14.Text
        ' Example: TextBox12 = 1 and TextBox14 = 50 give E5 = 2 and C5 = 2·50/50 = 2. A TextBox14
        ' of 0 does not throw, because Double division by zero yields infinity, or NaN when E5 is
        ' also 0.
        Dim C5 = E5 * center / D5
        Dim pressure_angle As Double = 設定表示設定.TextBox8.Text
        Dim helical_angle As Double = 設定表示設定.TextBox13.Text
        ' 1.57079/90 is about π/180, so these lines convert degrees to radians: 20° becomes 0.349.
        ' The helical angle's sign is flipped on the next line, and the drawing code passes X4 to
        ' Sin and Cos as given.
        Dim X3 = 1.57079 * pressure_angle / 90
        Dim X4 = -1.57079 * helical_angle / 90
        Dim Z3 As Double = 設定表示設定.TextBox9.Text
        ' Z4 is the tilt about the X axis that every point is rotated by before it is mapped to
        ' pixels.
        Dim Z4 = 1.57079 * Z3 / 90
        ' With E5 = 2, gearL2 and gearL3 are 160 and gearL4 and gearL5 are 320. The drawing
        ' methods overwrite gearL2 and gearL3 with 80·A2, so these slots agree with the origin
        ' they use only when TextBox12 holds 1.
        Dim gearL2 = 80 * E5
        Dim gearL4 = gearL2 + 80 * E5
        Dim gearL3 = 80 * E5
        Dim gearL5 = gearL3 + 80 * E5

        ' Elements not set below stay 0. The array is returned by assigning it to the function
        ' name, which serves as the return variable.
        Dim XKIHON(60) As Double
        XKIHON(25) = A2
        XKIHON(1) = C5
        XKIHON(18) = X3
        XKIHON(19) = X4
        XKIHON(21) = Z4
        XKIHON(26) = gearL2
        XKIHON(27) = gearL4
        XKIHON(28) = gearL3
        XKIHON(29) = gearL5
        ComputeBaseCoordinates = XKIHON

    End Function
    ''' <summary>
    ''' Shows the form, re-showing an existing instance if it was hidden, then draws the axes. The
    ''' bitmaps are not cleared first, so earlier circles, labels and segments stay underneath the
    ''' new axes.
    ''' </summary>
    Sub 座標コントロールＢ()

        図特性図.Instance.Show()
        DrawCoordinateGraphs()

    End Sub
    ''' <summary>
    ''' Draws the same frame on all four panels: a horizontal axis with three ticks on each side of
    ''' (160, 160), a vertical axis with three ticks up and three down, a value label at every tick,
    ''' and a caption. Tick spacing is dgx = AA·AXL pixels, with AXL taken from TextBox4. Horizontal
    ''' labels step by AXL/TextBox49 and vertical ones by AXL divided by the panel's scale, both
    ''' rounded to two decimals. Each label therefore equals the model value that 円Ｂ, 文字Ｂ and 線画Ｂ
    ''' would place at that tick.
    ''' </summary>
    Sub DrawCoordinateGraphs()

        ' Each Graphics writes into the bitmap the Instance getter assigned. A picture box whose
        ' Image had become Nothing would make FromImage throw here, before the Try starts.
        Dim g101 As System.Drawing.Graphics = _
            System.Drawing.Graphics.FromImage( _
                図特性図.Instance.PictureBox11.Image)
        Dim g200 As System.Drawing.Graphics = _
            System.Drawing.Graphics.FromImage( _
                図特性図.Instance.PictureBox12.Image)
        Dim g60 As System.Drawing.Graphics = _
            System.Drawing.Graphics.FromImage( _
                図特性図.Instance.PictureBox9.Image)
        Dim g300 As System.Drawing.Graphics = _
            System.Drawing.Graphics.FromImage( _
                図特性図.Instance.PictureBox10.Image)

        ' One font per panel, because each is disposed as soon as its panel is done; the Finally
        ' block disposes them again on both normal and failing paths.
        Dim Kogosa, Kogosa2, Kogosa3, Kogosa4 As System.Drawing.Font

        Kogosa = New System.Drawing.Font("ＭＳ Ｐゴシック", 8) 'フォントクラス
        Kogosa2 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Kogosa3 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Kogosa4 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Try

        Dim PAI = 3.14159265358979

        ''''''''''''''''''''''''''''''''''''''''''''基準線''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim XKIHON(60) As Double
        ' Slots 25, 1, 18, 19 and 21 drive the frame geometry. Slots 26 and 28 are read, but
        ' gearL2 and gearL3 are replaced further down.
        XKIHON = ComputeBaseCoordinates() '基本座標集合

        Dim A2 As Single = XKIHON(25)
        Dim AA As Single = XKIHON(1)           '基準線
        Dim faceAngle As Single = XKIHON(18)
        Dim X4 As Single = XKIHON(19)          'ねじれ角
        Dim Z4 As Single = XKIHON(21)
        Dim gearL2 As Single = XKIHON(26)
        Dim gearL4 As Single = XKIHON(27)
        Dim gearL3 As Single = XKIHON(28)
        Dim gearL5 As Single = XKIHON(29)

        Dim XEN(300) As Double
        ' The design-value array from 設計諸元設計 is indexed directly, so it must hold at least 93
        ' elements, or the reads up to XEN(92) throw IndexOutOfRangeException.
        XEN = 設計諸元設計.Instance.諸元設計()
        Dim AXL As Double = XEN(11)     'AXL=AL
        Dim B2 As Double = XEN(1)       'B2 = A1
        Dim RADH As Double = XEN(3)     'RADH
        Dim RADP As Double = XEN(4)     'RADP
        Dim XLA As Double = XEN(12)     'XLA
        Dim XL1 As Double = XEN(13)     'XL1
        Dim XLB As Double = XEN(14)     'XLB
        Dim X2 As Double                '基準円直径
        Dim RR As Double = XEN(15)      'RR
        Dim ZT As Double = XEN(16)      '歯数
        Dim XDA As Double = XEN(17)     'XDA
        Dim XH As Double = XEN(18)      'XH
        Dim D2 As Double = XEN(19)      'D2
        Dim X3 As Double = XEN(20)      'X3
        X2 = XEN(2)
        Dim RKYO2 As Double = XEN(31)   '中心距離
        Dim XX1 As Double = XEN(32)
        Dim XY1 As Double = XEN(33)
        Dim XX2 As Double = XEN(34)
        Dim XY2 As Double = XEN(35)
        Dim XX3 As Double = XEN(36)
        Dim XY3 As Double = XEN(37)
        Dim XX13 As Double = XEN(38)
        Dim XY23 As Double = XEN(41)
        Dim XX33 As Double = XEN(42)
        Dim XY33 As Double = XEN(43)
        Dim XZ1 As Double = XEN(44)
        Dim XZ2 As Double = XEN(45)
        Dim XZ3 As Double = XEN(46)
        Dim XY13 As Double = XEN(39)
        Dim XX23 As Double = XEN(40)
        Dim XX15 As Double = XEN(52)
        Dim XY15 As Double = XEN(53)
        Dim XX25 As Double = XEN(54)
        Dim XY25 As Double = XEN(55)
        Dim Z3 As Double = XEN(58)
        Dim Z5 As Double = XEN(59)
        Dim ZZ3 As Double = XEN(60)
        Dim ZZ5 As Double = XEN(61)
        Dim ZZ6 As Double = XEN(62)
        Dim ZZ7 As Double = XEN(63)
        Dim ZZ8 As Double = XEN(64)
        Dim ZZ9 As Double = XEN(65)
        Dim ZZ10 As Double = XEN(66)
        Dim ZQ1 As Double = XEN(67)
        Dim ZQ2 As Double = XEN(68)
        Dim ZQ3 As Double = XEN(69)
        Dim DB As Double = XEN(73)     'DB
        Dim RAD1 As Double = XEN(71)
        Dim RAD2 As Double = XEN(72)
        Dim RAD11 As Double = XEN(56)
        Dim RAD22 As Double = XEN(57)
        Dim SA1 As Double = XEN(77)
        Dim SB2 As Double = XEN(78)
        Dim SB1 As Double = XEN(79)
        Dim Y1 As Double = XEN(80)
        Dim Y2 As Double = XEN(81)
        Dim Y3 As Double = XEN(82)
        Dim Y4 As Double = XEN(83)
        Dim Y5 As Double = XEN(84)
        Dim Y6 As Double = XEN(85)
        Dim Y7 As Double = XEN(86)
        Dim Y8 As Double = XEN(87)
        Dim Y9 As Double = XEN(88)
        Dim Y10 As Double = XEN(89)
        Dim Y11 As Double = XEN(90)
        Dim Y12 As Double = XEN(91)
        Dim Y13 As Double = XEN(92)

        ' n is a zoom factor fixed at 1, so it has no effect. If it were changed, n would cancel
        ' out of dgx below because AA already carries it, but it would still divide X7, so the
        ' labels would change while the tick spacing stayed put.
        Dim n As Double = 1.0
        AA = n * AA

        ' The axis range comes from TextBox4 of 図特性図, replacing XEN(11). 文字Ｂ keeps XEN(11)
        ' as its AXL.
        AXL = 図特性図.Instance.TextBox4.Text
        ' gearL2 and gearL3 are recomputed from A2 instead of taken from XKIHON(26) and (28), so
        ' the origin here is always (160, 160). 円Ｂ, 文字Ｂ and 線画Ｂ
        ' compute the same origin; all four must agree or the markers drift off the axes.
        gearL2 = 80 * A2
        gearL3 = 80 * A2

        '点の回転と投影
        Dim XP0 As Double = 0
        Dim YP0 As Double = 0
        Dim ZP0 As Double = D2
        Dim XR0 As Double = XP0
        ' Rotates the point about the X axis by Z4, turns it in the XY plane by faceAngle, and
        ' tilts it by X4 to get the 2-D projection XS/YS. Example: Z4 = faceAngle = X4 = 0 gives
        ' YR0 = 0 and ZR0 = D2, so XS0 = 0 and YS0 = D2.
        Dim YR0 As Double = YP0 * Math.Cos(Z4) - ZP0 * Math.Sin(Z4)
        Dim ZR0 As Double = YP0 * Math.Sin(Z4) + ZP0 * Math.Cos(Z4)
        Dim XS0 As Double = XR0 * Math.Sin(faceAngle) + YR0 * Math.Cos(faceAngle)
        Dim YS0 As Double = (XR0 * Math.Cos(faceAngle) - YR0 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR0 * Math.Cos(X4)

        Dim XP1 As Double = AXL
        Dim YP1 As Double = 0
        Dim ZP1 As Double = 0
        Dim XR1 As Double = XP1
        Dim YR1 As Double = YP1 * Math.Cos(Z4) - ZP1 * Math.Sin(Z4)
        Dim ZR1 As Double = YP1 * Math.Sin(Z4) + ZP1 * Math.Cos(Z4)
        Dim XS1 As Double = XR1 * Math.Sin(faceAngle) + YR1 * Math.Cos(faceAngle)
        Dim YS1 As Double = (XR1 * Math.Cos(faceAngle) - YR1 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR1 * Math.Cos(X4)

        Dim XP2 As Double = 0
        ' The screen length is fixed regardless of AA: with gearL3 = 160, AA·YP2 is 0.6·160 = 96
        ' pixels, so ya2 lands 96 pixels above ya0.
        Dim YP2 As Double = YP0 + 0.6 * gearL3 / AA
        Dim ZP2 As Double = 0
        Dim XR2 As Double = XP2
        Dim YR2 As Double = YP2 * Math.Cos(Z4) - ZP2 * Math.Sin(Z4)
        Dim ZR2 As Double = YP2 * Math.Sin(Z4) + ZP2 * Math.Cos(Z4)
        Dim XS2 As Double = XR2 * Math.Sin(faceAngle) + YR2 * Math.Cos(faceAngle)
        Dim YS2 As Double = (XR2 * Math.Cos(faceAngle) - YR2 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR2 * Math.Cos(X4)

        Dim XP3 As Double = 0
        Dim YP3 As Double = YP0 + 0.6 * gearL2 / AA
        Dim ZP3 As Double = 0

        Dim XP4 As Double = 0
        Dim YP4 As Double = 0
        ' ZP4 is D2 plus 0.7·160/AA, so AA·ZP4 is AA·D2 + 112, and zb3 below ends at zb0 − AA·D2 −
        ' 112 = 48.
        Dim ZP4 As Double = ZP0 + 0.7 * gearL3 / AA
        Dim XR4 As Double = XP4
        Dim YR4 As Double = YP4 * Math.Cos(Z4) - ZP4 * Math.Sin(Z4)
        Dim ZR4 As Double = YP4 * Math.Sin(Z4) + ZP4 * Math.Cos(Z4)
        Dim XS4 As Double = XR4 * Math.Sin(faceAngle) + YR4 * Math.Cos(faceAngle)
        Dim YS4 As Double = (XR4 * Math.Cos(faceAngle) - YR4 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR4 * Math.Cos(X4)

        Dim OX1 As Double = gearL2
        Dim OY1 As Double = gearL3
        OX1 = gearL2
        Dim OZ1 As Double = gearL3
        Dim OX2 As Double = gearL2
        OZ1 = gearL3
        Dim OX3 As Double = gearL2
        Dim OY3 As Double = gearL3

        ' Screen points for the frame, built around (160, 160). With XP0 = YP0 = 0, xa0, ya0 and
        ' yc0 are all 160, and zb0 is 160 + AA·D2.
        Dim xa0 As Single = OX1 - AA * XP0
        Dim ya0 As Single = OY1 + AA * YP0
        xa0 = OX1 - AA * XP0
        Dim zb0 As Single = OZ1 + AA * ZP0
        Dim yc0 As Single = OX2 - AA * YP0
        zb0 = OZ1 + AA * ZP0
        ' xd0/yd0 place the projected base point: xd0 = 160 − AA·XS0 and yd0 = 160 + AA·YS0.
        Dim xd0 As Single = OX3 - AA * XS0
        Dim yd0 As Single = OY3 + AA * YS0

        Dim xa1 As Single = xa0 + AA * XP1
        Dim ya1 As Single = ya0
        xa1 = xa0 + AA * XP1
        Dim zb1 As Single = zb0
        Dim yc1 As Single = yc0
        zb1 = zb0
        Dim xd1 As Single = xd0 + AA * XS1
        Dim yd1 As Single = yd0 - AA * YS1

        Dim xa2 As Single = xa0
        Dim ya2 As Single = ya0 - AA * YP2
        xa2 = xa0
        Dim zb2 As Single = zb0
        Dim yc2 As Single = yc0 + AA * YP3
        zb2 = zb0
        Dim xd2 As Single = xd0 + AA * XS2
        Dim yd2 As Single = yd0 - AA * YS2

        Dim xa3 As Single = xa0
        Dim ya3 As Single = ya0
        xa3 = xa0
        Dim zb3 As Single = zb0 - AA * ZP4
        Dim yc3 As Single = yc0
        zb3 = zb0 - AA * ZP4
        Dim xd3 As Single = xd0 + AA * XS4
        Dim yd3 As Single = yd0 - AA * YS4

        ' XP1 equals AXL, so xa4 comes out the same as xa1.
        Dim xa4 As Single = xa0 + AA * AXL
        Dim ya4 As Single = ya0
        xa4 = xa0 + AA * AXL
        Dim zb4 As Single = zb0
        Dim yc4 As Single = ya0
        zb4 = zb0
        Dim xd4 As Single = xd1
        Dim yd4 As Single = yd1

        Dim xa5 As Single = xa0 + AA * AXL
        Dim ya5 As Single = ya2
        xa5 = xa0 + AA * AXL
        Dim zb5 As Single = zb0
        Dim yc5 As Single = yc2
        zb5 = zb0
        ' xd5/yd5 complete the parallelogram spanned from (xd0, yd0) by the edges to points 1 and
        ' 2.
        Dim xd5 As Single = xd1 + (xd2 - xd0)
        Dim yd5 As Single = yd1 + (yd2 - yd0)

        ''''''''''''''''''''''''''''''''''''''''''''''目盛り記入''''''''''''''''''''''''''''''''''''''

        Dim sc49, sc50, sc51, sc56, sc55 As Single
        ' TextBox49 sets the horizontal scale of every panel, and each of the other four sets one
        ' panel's vertical scale. Text that is not a number throws here, after the Graphics
        ' objects exist, and the Finally block then releases them.
        sc49 = HomeDetailSettings2Form.Instance.TextBox49.Text
        sc50 = HomeDetailSettings2Form.Instance.TextBox50.Text
        sc51 = HomeDetailSettings2Form.Instance.TextBox51.Text
        sc56 = HomeDetailSettings2Form.Instance.TextBox56.Text
        sc55 = HomeDetailSettings2Form.Instance.TextBox55.Text

        Dim ycf1, ycf12, ycf11, ycf13, ycf14 As String

        ''''''''''''PictureBox11''''''''''''''

        Dim AXLS As Single = AXL
        ' hTick is 4 pixels because A2 is always 2. Horizontal-axis ticks rise 2·hTick = 8 pixels,
        ' and labels sit 2.5·hTick = 10 pixels above their tick.
        Dim hTick As Single = 2 * A2
        ' dgx simplifies to AA·AXL pixels per tick. Example: AA = 2 and AXL = 10 give 20-pixel
        ' ticks, so each half-axis spans 60 pixels. AXL = 0 makes 50/AXL infinite, so dgx and X7
        ' become 0 and every tick collapses onto the origin.
        Dim dgx As Single = 50 * AA / (n * (50 / AXL))
        Dim X6 As Single = 100
        Dim X7 As Single = 50 / (n * (50 / AXL))

        ' ycf1 is a String, so the quotient is turned into text and back, then rounded to two
        ' decimals. Example: AXL = 10 and TextBox49 = 3 give 3.3333 → 333.33 → 333 → 3.33.
        ycf1 = X7 / sc49
        Dim rv As Double = ycf1
        rv *= X6
        Dim ri As Double = Int(rv)
        ' Only a fraction strictly above 0.5 rounds up, so 2.125 → 212.5 stays 212 and gives 2.12.
        ' Int floors, so for negatives −333.6 floors to −334, leaves a fraction of 0.4, and gives
        ' −3.34.
        If rv - ri > 0.5 Then
            ri += 1
        End If
        rv = ri / X6
        ycf1 = rv

        ' ycf12 is rounded the same way from TextBox50 and labels the vertical axis of
        ' PictureBox11.
        ycf12 = X7 / sc50
        rv = ycf12
        rv *= X6
        ri = Int(rv)
        If rv - ri > 0.5 Then
            ri += 1
        End If
        rv = ri / X6
        ycf12 = rv

        ' Right half of the horizontal axis: three dgx steps from the origin, with each tick
        ' rising 2·hTick above the axis.
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2 + 3 * dgx, gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, 1 * dgx + gearL2, gearL3, 1 * dgx + gearL2, -2 * hTick + gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, 2 * dgx + gearL2, gearL3, 2 * dgx + gearL2, -2 * hTick + gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, 3 * dgx + gearL2, gearL3, 3 * dgx + gearL2, -2 * hTick + gearL3)
        ' "P" marks the origin and is drawn just below it.
        g101.DrawString("P", Kogosa, System.Drawing.Brushes.Black, gearL2, gearL3 + 0.5 * hTick)

        ' Numbers are passed where DrawString takes a String, so they are converted to text
        ' implicitly; 0 labels the origin.
        g101.DrawString(0, Kogosa, System.Drawing.Brushes.Black, gearL2, gearL3 - 2.5 * hTick)
        ' Ticks right of the origin carry negative values, because 円Ｂ and 線画Ｂ move a point left by
        ' AA·sc49 times its rotated Y. Check: Y = −ycf1 = −AXL/sc49 gives dx = AA·sc49·AXL/sc49 =
        ' AA·AXL = dgx, which is the first tick, up to the two-decimal rounding.
        g101.DrawString(-1 * ycf1, Kogosa, System.Drawing.Brushes.Black, 1 * dgx + gearL2, -2.5 * hTick + gearL3)
        g101.DrawString(-2 * ycf1, Kogosa, System.Drawing.Brushes.Black, 2 * dgx + gearL2, -2.5 * hTick + gearL3)
        g101.DrawString(-3 * ycf1, Kogosa, System.Drawing.Brushes.Black, 3 * dgx + gearL2, -2.5 * hTick + gearL3)

        ' The left half mirrors the right half, with positive labels.
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2 - 3 * dgx, gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, -1 * dgx + gearL2, gearL3, -1 * dgx + gearL2, -2 * hTick + gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, -2 * dgx + gearL2, gearL3, -2 * dgx + gearL2, -2 * hTick + gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, -3 * dgx + gearL2, gearL3, -3 * dgx + gearL2, -2 * hTick + gearL3)

        g101.DrawString(1 * ycf1, Kogosa, System.Drawing.Brushes.Black, -1 * dgx + gearL2, -2.5 * hTick + gearL3)
        g101.DrawString(2 * ycf1, Kogosa, System.Drawing.Brushes.Black, -2 * dgx + gearL2, -2.5 * hTick + gearL3)
        g101.DrawString(3 * ycf1, Kogosa, System.Drawing.Brushes.Black, -3 * dgx + gearL2, -2.5 * hTick + gearL3)

        ' "Y" names the horizontal axis at its left end, on the side where positive Y values plot.
        g101.DrawString("Y", Kogosa, System.Drawing.Brushes.Black, -3 * dgx + gearL2, 0.5 * hTick + gearL3)

        ' Lower half of the vertical axis, with ticks pointing right by hTick (4 pixels). Screen y
        ' grows downward, so a point with X = −ycf12 gets dy = AA·sc50·ycf12 ≈ dgx, and these
        ' ticks carry negative labels.
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2, gearL3 + 3 * dgx)
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, 1 * dgx + gearL3, gearL2 + hTick, 1 * dgx + gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, 2 * dgx + gearL3, gearL2 + hTick, 2 * dgx + gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, 3 * dgx + gearL3, gearL2 + hTick, 3 * dgx + gearL3)

        ' Vertical labels use the panel's own scale: sc50 here, sc51 for PictureBox12, sc56 for
        ' PictureBox9 and sc55 for PictureBox10. The same pairing sets dy in 円Ｂ,
        ' 文字Ｂ and 線画Ｂ, so changing one side alone mislabels the plots.
        g101.DrawString(-1 * ycf12, Kogosa, System.Drawing.Brushes.Black, gearL2, 1 * dgx + gearL3 - 2.5 * hTick)
        g101.DrawString(-2 * ycf12, Kogosa, System.Drawing.Brushes.Black, gearL2, 2 * dgx + gearL3 - 2.5 * hTick)
        g101.DrawString(-3 * ycf12, Kogosa, System.Drawing.Brushes.Black, gearL2, 3 * dgx + gearL3 - 2.5 * hTick)

        ' Upper half of the vertical axis, labelled with positive multiples of ycf12.
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2, gearL3 - 3 * dgx)
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, -1 * dgx + gearL3, gearL2 + hTick, -1 * dgx + gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, -2 * dgx + gearL3, gearL2 + hTick, -2 * dgx + gearL3)
        g101.DrawLine(System.Drawing.Pens.Black, gearL2, -3 * dgx + gearL3, gearL2 + hTick, -3 * dgx + gearL3)

        g101.DrawString(1 * ycf12, Kogosa, System.Drawing.Brushes.Black, gearL2, -1 * dgx + gearL3 - 2.5 * hTick)
        g101.DrawString(2 * ycf12, Kogosa, System.Drawing.Brushes.Black, gearL2, -2 * dgx + gearL3 - 2.5 * hTick)
        g101.DrawString(3 * ycf12, Kogosa, System.Drawing.Brushes.Black, gearL2, -3 * dgx + gearL3 - 2.5 * hTick)

        ' The panel caption sits one hTick below the top tick of the vertical axis.
        g101.DrawString("接触点X", Kogosa, System.Drawing.Brushes.Black, gearL2, -3 * dgx + gearL3 + 1 * hTick)

        ' AXL is restored from AXLS, and each later panel recomputes dgx and X7 from it, so all
        ' panels share one tick spacing.
        AXL = AXLS
        ' This panel's Graphics and font are released as soon as the panel is finished; the
        ' Finally block disposes them once more.
        g101.Dispose()
        Kogosa.Dispose()

        ''''''''''''PictureBox12''''''''''''''

        AXLS = AXL
        hTick = 2 * A2
        dgx = 50 * AA / (n * (50 / AXL))
        X7 = 50 / (n * (50 / AXL))
        X6 = 100
        ' Unlike PictureBox11, X7 is first rounded to two decimals, then divided by the panel
        ' scale and rounded again. For example, AXL = 10.004 becomes 10.00 before the division.
        X7 *= X6
        Dim X7R As Single = Int(X7)
        If X7 - X7R > 0.5 Then
            X7R += 1
        End If
        X7 = X7R / X6

        ' ycf11 is the vertical step for the ω panel, taken from TextBox51.
        ycf11 = X7 / sc51
        rv = ycf11
        rv *= X6
        ri = Int(rv)
        If rv - ri > 0.5 Then
            ri += 1
        End If
        rv = ri / X6
        ycf11 = rv

        g200.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2 + 3 * dgx, gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, 1 * dgx + gearL2, gearL3, 1 * dgx + gearL2, -2 * hTick + gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, 2 * dgx + gearL2, gearL3, 2 * dgx + gearL2, -2 * hTick + gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, 3 * dgx + gearL2, gearL3, 3 * dgx + gearL2, -2 * hTick + gearL3)
        g200.DrawString("P", Kogosa2, System.Drawing.Brushes.Black, gearL2, gearL3 + 0.5 * hTick)

        g200.DrawString(0, Kogosa2, System.Drawing.Brushes.Black, gearL2, gearL3 - 2.5 * hTick)
        ' The horizontal labels reuse ycf1 from PictureBox11, since every panel's horizontal scale
        ' is TextBox49.
        g200.DrawString(-1 * ycf1, Kogosa2, System.Drawing.Brushes.Black, 1 * dgx + gearL2, -2.5 * hTick + gearL3)
        g200.DrawString(-2 * ycf1, Kogosa2, System.Drawing.Brushes.Black, 2 * dgx + gearL2, -2.5 * hTick + gearL3)
        g200.DrawString(-3 * ycf1, Kogosa2, System.Drawing.Brushes.Black, 3 * dgx + gearL2, -2.5 * hTick + gearL3)

        g200.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2 - 3 * dgx, gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, -1 * dgx + gearL2, gearL3, -1 * dgx + gearL2, -2 * hTick + gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, -2 * dgx + gearL2, gearL3, -2 * dgx + gearL2, -2 * hTick + gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, -3 * dgx + gearL2, gearL3, -3 * dgx + gearL2, -2 * hTick + gearL3)

        g200.DrawString(1 * ycf1, Kogosa2, System.Drawing.Brushes.Black, -1 * dgx + gearL2, -2.5 * hTick + gearL3)
        g200.DrawString(2 * ycf1, Kogosa2, System.Drawing.Brushes.Black, -2 * dgx + gearL2, -2.5 * hTick + gearL3)
        g200.DrawString(3 * ycf1, Kogosa2, System.Drawing.Brushes.Black, -3 * dgx + gearL2, -2.5 * hTick + gearL3)

        g200.DrawString("Y", Kogosa2, System.Drawing.Brushes.Black, -3 * dgx + gearL2, 0.5 * hTick + gearL3)

        g200.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2, gearL3 + 3 * dgx)
        g200.DrawLine(System.Drawing.Pens.Black, gearL2, 1 * dgx + gearL3, gearL2 + hTick, 1 * dgx + gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, gearL2, 2 * dgx + gearL3, gearL2 + hTick, 2 * dgx + gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, gearL2, 3 * dgx + gearL3, gearL2 + hTick, 3 * dgx + gearL3)

        g200.DrawString(-1 * ycf11, Kogosa2, System.Drawing.Brushes.Black, gearL2, 1 * dgx + gearL3 - 2.5 * hTick)
        g200.DrawString(-2 * ycf11, Kogosa2, System.Drawing.Brushes.Black, gearL2, 2 * dgx + gearL3 - 2.5 * hTick)
        g200.DrawString(-3 * ycf11, Kogosa2, System.Drawing.Brushes.Black, gearL2, 3 * dgx + gearL3 - 2.5 * hTick)

        g200.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2, gearL3 - 3 * dgx)
        g200.DrawLine(System.Drawing.Pens.Black, gearL2, -1 * dgx + gearL3, gearL2 + hTick, -1 * dgx + gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, gearL2, -2 * dgx + gearL3, gearL2 + hTick, -2 * dgx + gearL3)
        g200.DrawLine(System.Drawing.Pens.Black, gearL2, -3 * dgx + gearL3, gearL2 + hTick, -3 * dgx + gearL3)

        g200.DrawString(1 * ycf11, Kogosa2, System.Drawing.Brushes.Black, gearL2, -1 * dgx + gearL3 - 2.5 * hTick)
        g200.DrawString(2 * ycf11, Kogosa2, System.Drawing.Brushes.Black, gearL2, -2 * dgx + gearL3 - 2.5 * hTick)
        g200.DrawString(3 * ycf11, Kogosa2, System.Drawing.Brushes.Black, gearL2, -3 * dgx + gearL3 - 2.5 * hTick)

        g200.DrawString("角速度比ω", Kogosa2, System.Drawing.Brushes.Black, gearL2, -3 * dgx + gearL3 + 1 * hTick)

        AXL = AXLS
        g200.Dispose()
        Kogosa2.Dispose()

        ''''''''''''PictureBox9''''''''''''''

        AXLS = AXL
        hTick = 2 * A2
        dgx = 50 * AA / (n * (50 / AXL))
        X7 = 50 / (n * (50 / AXL))
        X6 = 100
        X7 *= X6
        X7R = Int(X7)
        If X7 - X7R > 0.5 Then
            X7R += 1
        End If
        X7 = X7R / X6

        ' ycf13 is the vertical step of the σ panel, taken from TextBox56; σ1 and σ2 share this
        ' panel and this scale.
        ycf13 = X7 / sc56
        rv = ycf13
        rv *= X6
        ri = Int(rv)
        If rv - ri > 0.5 Then
            ri += 1
        End If
        rv = ri / X6
        ycf13 = rv

        g60.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2 + 3 * dgx, gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, 1 * dgx + gearL2, gearL3, 1 * dgx + gearL2, -2 * hTick + gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, 2 * dgx + gearL2, gearL3, 2 * dgx + gearL2, -2 * hTick + gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, 3 * dgx + gearL2, gearL3, 3 * dgx + gearL2, -2 * hTick + gearL3)
        g60.DrawString("P", Kogosa3, System.Drawing.Brushes.Black, gearL2, gearL3 + 0.5 * hTick)

        g60.DrawString(0, Kogosa3, System.Drawing.Brushes.Black, gearL2, gearL3 - 2.5 * hTick)
        g60.DrawString(-1 * ycf1, Kogosa3, System.Drawing.Brushes.Black, 1 * dgx + gearL2, -2.5 * hTick + gearL3)
        g60.DrawString(-2 * ycf1, Kogosa3, System.Drawing.Brushes.Black, 2 * dgx + gearL2, -2.5 * hTick + gearL3)
        g60.DrawString(-3 * ycf1, Kogosa3, System.Drawing.Brushes.Black, 3 * dgx + gearL2, -2.5 * hTick + gearL3)

        g60.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2 - 3 * dgx, gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, -1 * dgx + gearL2, gearL3, -1 * dgx + gearL2, -2 * hTick + gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, -2 * dgx + gearL2, gearL3, -2 * dgx + gearL2, -2 * hTick + gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, -3 * dgx + gearL2, gearL3, -3 * dgx + gearL2, -2 * hTick + gearL3)

        g60.DrawString(1 * ycf1, Kogosa3, System.Drawing.Brushes.Black, -1 * dgx + gearL2, -2.5 * hTick + gearL3)
        g60.DrawString(2 * ycf1, Kogosa3, System.Drawing.Brushes.Black, -2 * dgx + gearL2, -2.5 * hTick + gearL3)
        g60.DrawString(3 * ycf1, Kogosa3, System.Drawing.Brushes.Black, -3 * dgx + gearL2, -2.5 * hTick + gearL3)

        g60.DrawString("Y", Kogosa3, System.Drawing.Brushes.Black, -3 * dgx + gearL2, 0.5 * hTick + gearL3)

        g60.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2, gearL3 + 3 * dgx)
        g60.DrawLine(System.Drawing.Pens.Black, gearL2, 1 * dgx + gearL3, gearL2 + hTick, 1 * dgx + gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, gearL2, 2 * dgx + gearL3, gearL2 + hTick, 2 * dgx + gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, gearL2, 3 * dgx + gearL3, gearL2 + hTick, 3 * dgx + gearL3)

        g60.DrawString(-1 * ycf13, Kogosa3, System.Drawing.Brushes.Black, gearL2, 1 * dgx + gearL3 - 2.5 * hTick)
        g60.DrawString(-2 * ycf13, Kogosa3, System.Drawing.Brushes.Black, gearL2, 2 * dgx + gearL3 - 2.5 * hTick)
        g60.DrawString(-3 * ycf13, Kogosa3, System.Drawing.Brushes.Black, gearL2, 3 * dgx + gearL3 - 2.5 * hTick)

        g60.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2, gearL3 - 3 * dgx)
        g60.DrawLine(System.Drawing.Pens.Black, gearL2, -1 * dgx + gearL3, gearL2 + hTick, -1 * dgx + gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, gearL2, -2 * dgx + gearL3, gearL2 + hTick, -2 * dgx + gearL3)
        g60.DrawLine(System.Drawing.Pens.Black, gearL2, -3 * dgx + gearL3, gearL2 + hTick, -3 * dgx + gearL3)

        g60.DrawString(1 * ycf13, Kogosa3, System.Drawing.Brushes.Black, gearL2, -1 * dgx + gearL3 - 2.5 * hTick)
        g60.DrawString(2 * ycf13, Kogosa3, System.Drawing.Brushes.Black, gearL2, -2 * dgx + gearL3 - 2.5 * hTick)
        g60.DrawString(3 * ycf13, Kogosa3, System.Drawing.Brushes.Black, gearL2, -3 * dgx + gearL3 - 2.5 * hTick)

        g60.DrawString("すべり率σ", Kogosa3, System.Drawing.Brushes.Black, gearL2, -3 * dgx + gearL3 + 1 * hTick)

        ' Legend: ○ for σ1 and ◎ for σ2, written right of the vertical axis near the second upper
        ' tick.
        g60.DrawString("○　：すべり率σ1", Kogosa3, System.Drawing.Brushes.Black, gearL2 + 5 * hTick, -2 * dgx + gearL3 - 5 * hTick)

        g60.DrawString("◎　：すべり率σ2", Kogosa3, System.Drawing.Brushes.Black, gearL2 + 5 * hTick, -2 * dgx + gearL3 - 2.5 * hTick)

        AXL = AXLS
        g60.Dispose()
        Kogosa3.Dispose()

        ''''''''''''PictureBox10''''''''''''''

        AXLS = AXL
        AXLS = AXL
        hTick = 2 * A2
        dgx = 50 * AA / (n * (50 / AXL))
        X7 = 50 / (n * (50 / AXL))
        X6 = 100
        X7 *= X6
        X7R = Int(X7)
        If X7 - X7R > 0.5 Then
            X7R += 1
        End If
        X7 = X7R / X6

        ' ycf14 is the vertical step of the κ panel, taken from TextBox55.
        ycf14 = X7 / sc55
        rv = ycf14
        rv *= X6
        ri = Int(rv)
        If rv - ri > 0.5 Then
            ri += 1
        End If
        rv = ri / X6
        ycf14 = rv

        g300.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2 + 3 * dgx, gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, 1 * dgx + gearL2, gearL3, 1 * dgx + gearL2, -2 * hTick + gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, 2 * dgx + gearL2, gearL3, 2 * dgx + gearL2, -2 * hTick + gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, 3 * dgx + gearL2, gearL3, 3 * dgx + gearL2, -2 * hTick + gearL3)
        g300.DrawString("P", Kogosa4, System.Drawing.Brushes.Black, gearL2, gearL3 + 0.5 * hTick)

        g300.DrawString(0, Kogosa4, System.Drawing.Brushes.Black, gearL2, gearL3 - 2.5 * hTick)
        g300.DrawString(-1 * ycf1, Kogosa4, System.Drawing.Brushes.Black, 1 * dgx + gearL2, -2.5 * hTick + gearL3)
        g300.DrawString(-2 * ycf1, Kogosa4, System.Drawing.Brushes.Black, 2 * dgx + gearL2, -2.5 * hTick + gearL3)
        g300.DrawString(-3 * ycf1, Kogosa4, System.Drawing.Brushes.Black, 3 * dgx + gearL2, -2.5 * hTick + gearL3)

        g300.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2 - 3 * dgx, gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, -1 * dgx + gearL2, gearL3, -1 * dgx + gearL2, -2 * hTick + gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, -2 * dgx + gearL2, gearL3, -2 * dgx + gearL2, -2 * hTick + gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, -3 * dgx + gearL2, gearL3, -3 * dgx + gearL2, -2 * hTick + gearL3)

        g300.DrawString(1 * ycf1, Kogosa4, System.Drawing.Brushes.Black, -1 * dgx + gearL2, -2.5 * hTick + gearL3)
        g300.DrawString(2 * ycf1, Kogosa4, System.Drawing.Brushes.Black, -2 * dgx + gearL2, -2.5 * hTick + gearL3)
        g300.DrawString(3 * ycf1, Kogosa4, System.Drawing.Brushes.Black, -3 * dgx + gearL2, -2.5 * hTick + gearL3)

        g300.DrawString("Y", Kogosa4, System.Drawing.Brushes.Black, -3 * dgx + gearL2, 0.5 * hTick + gearL3)

        g300.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2, gearL3 + 3 * dgx)
        g300.DrawLine(System.Drawing.Pens.Black, gearL2, 1 * dgx + gearL3, gearL2 + hTick, 1 * dgx + gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, gearL2, 2 * dgx + gearL3, gearL2 + hTick, 2 * dgx + gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, gearL2, 3 * dgx + gearL3, gearL2 + hTick, 3 * dgx + gearL3)

        g300.DrawString(-1 * ycf14, Kogosa4, System.Drawing.Brushes.Black, gearL2, 1 * dgx + gearL3 - 2.5 * hTick)
        g300.DrawString(-2 * ycf14, Kogosa4, System.Drawing.Brushes.Black, gearL2, 2 * dgx + gearL3 - 2.5 * hTick)
        g300.DrawString(-3 * ycf14, Kogosa4, System.Drawing.Brushes.Black, gearL2, 3 * dgx + gearL3 - 2.5 * hTick)

        g300.DrawLine(System.Drawing.Pens.Black, gearL2, gearL3, gearL2, gearL3 - 3 * dgx)
        g300.DrawLine(System.Drawing.Pens.Black, gearL2, -1 * dgx + gearL3, gearL2 + hTick, -1 * dgx + gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, gearL2, -2 * dgx + gearL3, gearL2 + hTick, -2 * dgx + gearL3)
        g300.DrawLine(System.Drawing.Pens.Black, gearL2, -3 * dgx + gearL3, gearL2 + hTick, -3 * dgx + gearL3)

        g300.DrawString(1 * ycf14, Kogosa4, System.Drawing.Brushes.Black, gearL2, -1 * dgx + gearL3 - 2.5 * hTick)
        g300.DrawString(2 * ycf14, Kogosa4, System.Drawing.Brushes.Black, gearL2, -2 * dgx + gearL3 - 2.5 * hTick)
        g300.DrawString(3 * ycf14, Kogosa4, System.Drawing.Brushes.Black, gearL2, -3 * dgx + gearL3 - 2.5 * hTick)

        g300.DrawString("相対曲率κ", Kogosa4, System.Drawing.Brushes.Black, gearL2, -3 * dgx + gearL3 + 1 * hTick)

        AXL = AXLS
        g300.Dispose()
        Kogosa4.Dispose()

        AA = AA / n

        Finally
            ' Runs whether or not drawing failed; after an exception it frees whatever the panel
            ' code had not yet released.
            g101.Dispose()
            g200.Dispose()
            g60.Dispose()
            g300.Dispose()
            Kogosa.Dispose()
            Kogosa2.Dispose()
            Kogosa3.Dispose()
            Kogosa4.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Draws one circle, given in model coordinates, on each panel whose button on
    ''' HomeDetailSettings2Form is checked. The XEN parameter holds the centre in elements 0 to 2, a
    ''' radius factor in element 3 and a size mode in element 10. The centre is rotated by Z4 and
    ''' mapped to pixels just as 文字Ｂ and 線画Ｂ map their points, so a circle, its label and its
    ''' segments line up.
    ''' </summary>
    Sub 円Ｂ(ByVal XEN() As Double)
        '円描画中心x, y, z

        Dim CX As Single = XEN(0)
        Dim CY As Single = XEN(1)
        Dim CZ As Single = XEN(2)
        Dim CR As Single = XEN(3)
        Dim CK As Single = XEN(4)
        ' A CMODE of 1 sizes the circle by A2, giving a fixed pixel size; any other value sizes it
        ' by AA, so the circle grows with the chart scale.
        Dim CMODE As Single = XEN(10)

        Dim g1 As System.Drawing.Graphics = _
      System.Drawing.Graphics.FromImage( _
          図特性図.Instance.PictureBox11.Image)

        Dim g2 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox12.Image)

        Dim g3 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox9.Image)

        Dim g4 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox10.Image)

        Dim Kogosa As System.Drawing.Font

        Kogosa = New System.Drawing.Font("ＭＳ Ｐゴシック", 8) 'フォントクラス

        Dim PAI = 3.14159265358979

        Dim nenryou() As Double
        nenryou = New Double(60) {}
        nenryou = ホーム.Instance.解析設定()

        ' Element 5 of the analysis settings; a value of 40 suppresses the circles on
        ' PictureBox11, 12 and 9 below.
        Dim nm As Double = nenryou(5)

        Dim Gear() As Double
        Gear = New Double(60) {}
        Gear = 設定歯車設定.Instance.歯車設定()

        Dim kosa1225B As Double = Gear(11)
        Dim fileA As Double = Gear(21)

        Dim XKIHON(60) As Double
        XKIHON = ComputeBaseCoordinates()

        Dim A2 As Double = XKIHON(25)
        Dim AA As Double = XKIHON(1)
        Dim faceAngle As Double = XKIHON(18)
        Dim X4 As Double = XKIHON(19)
        Dim Z4 As Double = XKIHON(21)
        Dim gearL2 As Double = XKIHON(26)
        Dim gearL4 As Double = XKIHON(27)
        Dim gearL3 As Double = XKIHON(28)
        Dim gearL5 As Double = XKIHON(29)

        Dim XDES(300) As Double
        ' The design array is named XDES so that it does not hide the XEN parameter holding the
        ' circle.
        XDES = 設計諸元設計.Instance.諸元設計()
        Dim AXL As Double = XDES(11)     'AXL=AL
        Dim B2 As Double = XDES(1)       'B2 = A1
        Dim RADH As Double = XDES(3)     'RADH
        Dim RADP As Double = XDES(4)     'RADP
        Dim XLA As Double = XDES(12)     'XLA
        Dim XL1 As Double = XDES(13)     'XL1
        Dim XLB As Double = XDES(14)     'XLB
        Dim X2 As Double                 '基準円直径
        Dim RR As Double = XDES(15)      'RR
        Dim ZT As Double = XDES(16)      '歯数
        Dim XDA As Double = XDES(17)     'XDA
        Dim XH As Double = XDES(18)      'XH
        Dim D2 As Double = XDES(19)      'D2
        Dim X3 As Double = XDES(20)      'X3
        X2 = XDES(2)
        Dim RKYO2 As Double = XDES(31)   '中心距離
        Dim XX1 As Double = XDES(32)
        Dim XY1 As Double = XDES(33)
        Dim XX2 As Double = XDES(34)
        Dim XY2 As Double = XDES(35)
        Dim XX3 As Double = XDES(36)
        Dim XY3 As Double = XDES(37)
        Dim XX13 As Double = XDES(38)
        Dim XY23 As Double = XDES(41)
        Dim XX33 As Double = XDES(42)
        Dim XY33 As Double = XDES(43)
        Dim XZ1 As Double = XDES(44)
        Dim XZ2 As Double = XDES(45)
        Dim XZ3 As Double = XDES(46)
        Dim XY13 As Double = XDES(39)
        Dim XX23 As Double = XDES(40)
        Dim XX15 As Double = XDES(52)
        Dim XY15 As Double = XDES(53)
        Dim XX25 As Double = XDES(54)
        Dim XY25 As Double = XDES(55)
        Dim Z3 As Double = XDES(58)
        Dim Z5 As Double = XDES(59)
        Dim ZZ3 As Double = XDES(60)
        Dim ZZ5 As Double = XDES(61)
        Dim ZZ6 As Double = XDES(62)
        Dim ZZ7 As Double = XDES(63)
        Dim ZZ8 As Double = XDES(64)
        Dim ZZ9 As Double = XDES(65)
        Dim ZZ10 As Double = XDES(66)
        Dim ZQ1 As Double = XDES(67)
        Dim ZQ2 As Double = XDES(68)
        Dim ZQ3 As Double = XDES(69)
        Dim DB As Double = XDES(73)     'DB
        Dim RAD1 As Double = XDES(71)
        Dim RAD2 As Double = XDES(72)
        Dim RAD11 As Double = XDES(56)
        Dim RAD22 As Double = XDES(57)
        Dim SA1 As Double = XDES(77)
        Dim SB2 As Double = XDES(78)
        Dim SB1 As Double = XDES(79)
        Dim Y1 As Double = XDES(80)
        Dim Y2 As Double = XDES(81)
        Dim Y3 As Double = XDES(82)
        Dim Y4 As Double = XDES(83)
        Dim Y5 As Double = XDES(84)
        Dim Y6 As Double = XDES(85)
        Dim Y7 As Double = XDES(86)
        Dim Y8 As Double = XDES(87)
        Dim Y9 As Double = XDES(88)
        Dim Y10 As Double = XDES(89)
        Dim Y11 As Double = XDES(90)
        Dim Y12 As Double = XDES(91)
        Dim Y13 As Double = XDES(92)

        '点の回転と投影
        Dim XP0 As Double = 0
        Dim YP0 As Double = 0
        Dim ZP0 As Double = D2
        Dim XR0 As Double = XP0
        Dim YR0 As Double = YP0 * Math.Cos(Z4) - ZP0 * Math.Sin(Z4)
        Dim ZR0 As Double = YP0 * Math.Sin(Z4) + ZP0 * Math.Cos(Z4)
        Dim XS0 As Double = XR0 * Math.Sin(faceAngle) + YR0 * Math.Cos(faceAngle)
        Dim YS0 As Double = (XR0 * Math.Cos(faceAngle) - YR0 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR0 * Math.Cos(X4)

        ' These replace the 80·2·TextBox12 values that ComputeBaseCoordinates stored.
        gearL2 = 80 * A2
        gearL4 = gearL2
        gearL3 = 80 * A2
        gearL5 = gearL3

        ' Rotates the centre about the X axis by Z4. Example: Z4 = 0.5236 (30°), CY = 2 and CZ = 0
        ' give YR1 = 2·0.866 = 1.732 and ZR1 = 1.
        Dim XR1 As Double = CX
        Dim YR1 As Double = CY * Math.Cos(Z4) - CZ * Math.Sin(Z4)
        Dim ZR1 As Double = CY * Math.Sin(Z4) + CZ * Math.Cos(Z4)
        Dim XS1 As Double = XR1 * Math.Sin(faceAngle) + YR1 * Math.Cos(faceAngle)
        Dim YS1 As Double = (XR1 * Math.Cos(faceAngle) - YR1 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR1 * Math.Cos(X4)

        Dim n As Double = 1.0
        AA = n * AA

        Dim RD As Double
        If CMODE = 1 Then
            RD = A2
        Else
            RD = AA
        End If

        Dim dia As Single
        Dim sc49, sc50, sc51, sc56, sc55 As Single

        ' When nm is 40 this branch is empty, so PictureBox11, 12 and 9 get no circle.
        If nm = 40 Then
        Else
            ' dia is the diameter in pixels. For example, CMODE 1 with CR = 1.5 gives 2·2·1.5 = 6.
            dia = RD * 2 * CR
            sc49 = HomeDetailSettings2Form.Instance.TextBox49.Text
            sc50 = HomeDetailSettings2Form.Instance.TextBox50.Text
            sc51 = HomeDetailSettings2Form.Instance.TextBox51.Text
            sc56 = HomeDetailSettings2Form.Instance.TextBox56.Text
            sc55 = HomeDetailSettings2Form.Instance.TextBox55.Text

            If HomeDetailSettings2Form.Instance.RadioButton28.Checked Then
                Dim xe As Integer
                ' dx uses the rotated Y and dy uses the unrotated X, both negated, so a positive Y
                ' moves the point left and a positive X moves it up. Example: AA = 2, TextBox49 =
                ' 1 and YR1 = −5 give dx = 10. CInt rounds halves to even and throws
                ' OverflowException beyond the Integer range.
                Dim dx As Integer = CInt(-AA * sc49 * YR1)
                Dim ye As Integer
                Dim dy As Integer = CInt(-AA * sc50 * XR1)
                ' DrawEllipse takes the top-left corner of the bounding box, hence the
                ' half-diameter subtraction. With dx = 10, dy = 0 and dia = 6, the box starts at
                ' (167, 157).
                xe = CInt(gearL2 + dx - dia / 2)
                ye = CInt(gearL3 + dy - dia / 2)
                g1.DrawEllipse(System.Drawing.Pens.Black, xe, ye, dia, dia)
            End If

            ' Same mapping, with TextBox51 as the vertical scale of the ω panel.
            If HomeDetailSettings2Form.Instance.RadioButton39.Checked Then
                Dim xe As Integer
                Dim dx As Integer = CInt(-AA * sc49 * YR1)
                Dim ye As Integer
                Dim dy As Integer = CInt(-AA * sc51 * XR1)
                xe = CInt(gearL2 + dx - dia / 2)
                ye = CInt(gearL3 + dy - dia / 2)
                g2.DrawEllipse(System.Drawing.Pens.Black, xe, ye, dia, dia)
            End If

            ' RadioButton40 and RadioButton42 both draw on PictureBox9 with TextBox56, so the σ1
            ' and σ2 circles share one panel.
            If HomeDetailSettings2Form.Instance.RadioButton40.Checked Then
                Dim xe As Integer
                Dim dx As Integer = CInt(-AA * sc49 * YR1)
                Dim ye As Integer
                Dim dy As Integer = CInt(-AA * sc56 * XR1)
                xe = CInt(gearL2 + dx - dia / 2)
                ye = CInt(gearL3 + dy - dia / 2)
                g3.DrawEllipse(System.Drawing.Pens.Black, xe, ye, dia, dia)
            End If

            If HomeDetailSettings2Form.Instance.RadioButton42.Checked Then
                Dim xe As Integer
                Dim dx As Integer = CInt(-AA * sc49 * YR1)
                Dim ye As Integer
                Dim dy As Integer = CInt(-AA * sc56 * XR1)
                xe = CInt(gearL2 + dx - dia / 2)
                ye = CInt(gearL3 + dy - dia / 2)
                g3.DrawEllipse(System.Drawing.Pens.Black, xe, ye, dia, dia)
            End If
        End If

        ' This test sits outside the nm check and runs for every value of nm; TextBox55 gives its
        ' vertical scale.
        If HomeDetailSettings2Form.Instance.RadioButton41.Checked Then
            Dim xe As Integer
            Dim dx As Integer = CInt(-AA * sc49 * YR1)
            Dim ye As Integer
            Dim dy As Integer = CInt(-AA * sc55 * XR1)
            xe = CInt(gearL2 + dx - dia / 2)
            ye = CInt(gearL3 + dy - dia / 2)
            g4.DrawEllipse(System.Drawing.Pens.Black, xe, ye, dia, dia)
        End If

        AA = AA / n

        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()
        Kogosa.Dispose()

    End Sub
    ''' <summary>
    ''' Writes one fixed label on each panel that mKind selects and whose button is checked, at the
    ''' model point XMOJI(0..2), mapped as in 円Ｂ. An mKind of 0 selects every panel, 1 selects
    ''' PictureBox11, 2 selects PictureBox12 and 3 selects PictureBox9 for both σ1 and σ2.
    ''' PictureBox10 is reached only with 0.
    ''' </summary>
    Sub 文字Ｂ(ByVal XMOJI() As Object)

        ' Elements are Objects and convert to Single implicitly: a number stored as text converts,
        ' while other text throws InvalidCastException.
        Dim LX As Single = XMOJI(0)
        Dim LY As Single = XMOJI(1)
        Dim LZ As Single = XMOJI(2)
        Dim mText As String
        ' Whatever XMOJI(3) holds, each branch below overwrites mText with its panel's symbol
        ' before drawing.
        mText = XMOJI(3)
        Dim mKind As Single
        mKind = XMOJI(4)

        Dim g10 As System.Drawing.Graphics = _
      System.Drawing.Graphics.FromImage( _
          図特性図.Instance.PictureBox11.Image)

        Dim g11 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox12.Image)

        Dim g12 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox9.Image)

        Dim g13 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox10.Image)

        Dim Kogosa As System.Drawing.Font

        Kogosa = New System.Drawing.Font("ＭＳ Ｐゴシック", 8) 'フォントクラス

        Dim PAI = 3.14159265358979

        Dim nenryou() As Double
        nenryou = New Double(60) {}
        nenryou = ホーム.Instance.解析設定()

        Dim nm As Double = nenryou(5)

        Dim Gear() As Double
        Gear = New Double(60) {}
        Gear = 設定歯車設定.Instance.歯車設定()

        Dim kosa1225B As Double = Gear(11)
        Dim fileA As Double = Gear(21)

        Dim XKIHON(60) As Double
        XKIHON = ComputeBaseCoordinates()

        Dim A2 As Double = XKIHON(25)
        Dim AA As Double = XKIHON(1)
        Dim faceAngle As Double = XKIHON(18)
        Dim X4 As Double = XKIHON(19)
        Dim Z4 As Double = XKIHON(21)
        Dim gearL2 As Double = XKIHON(26)
        Dim gearL4 As Double = XKIHON(27)
        Dim gearL3 As Double = XKIHON(28)
        Dim gearL5 As Double = XKIHON(29)

        Dim XEN(300) As Double
        XEN = 設計諸元設計.Instance.諸元設計()
        Dim AXL As Double = XEN(11)     'AXL=AL
        Dim B2 As Double = XEN(1)       'B2 = A1
        Dim RADH As Double = XEN(3)     'RADH
        Dim RADP As Double = XEN(4)     'RADP
        Dim XLA As Double = XEN(12)     'XLA
        Dim XL1 As Double = XEN(13)     'XL1
        Dim XLB As Double = XEN(14)     'XLB
        Dim X2 As Double                '基準円直径
        Dim RR As Double = XEN(15)      'RR
        Dim ZT As Double = XEN(16)      '歯数
        Dim XDA As Double = XEN(17)     'XDA
        Dim XH As Double = XEN(18)      'XH
        Dim D2 As Double = XEN(19)      'D2
        Dim X3 As Double = XEN(20)      'X3
        X2 = XEN(2)
        Dim RKYO2 As Double = XEN(31)   '中心距離
        Dim XX1 As Double = XEN(32)
        Dim XY1 As Double = XEN(33)
        Dim XX2 As Double = XEN(34)
        Dim XY2 As Double = XEN(35)
        Dim XX3 As Double = XEN(36)
        Dim XY3 As Double = XEN(37)
        Dim XX13 As Double = XEN(38)
        Dim XY23 As Double = XEN(41)
        Dim XX33 As Double = XEN(42)
        Dim XY33 As Double = XEN(43)
        Dim XZ1 As Double = XEN(44)
        Dim XZ2 As Double = XEN(45)
        Dim XZ3 As Double = XEN(46)
        Dim XY13 As Double = XEN(39)
        Dim XX23 As Double = XEN(40)
        Dim XX15 As Double = XEN(52)
        Dim XY15 As Double = XEN(53)
        Dim XX25 As Double = XEN(54)
        Dim XY25 As Double = XEN(55)
        Dim Z3 As Double = XEN(58)
        Dim Z5 As Double = XEN(59)
        Dim ZZ3 As Double = XEN(60)
        Dim ZZ5 As Double = XEN(61)
        Dim ZZ6 As Double = XEN(62)
        Dim ZZ7 As Double = XEN(63)
        Dim ZZ8 As Double = XEN(64)
        Dim ZZ9 As Double = XEN(65)
        Dim ZZ10 As Double = XEN(66)
        Dim ZQ1 As Double = XEN(67)
        Dim ZQ2 As Double = XEN(68)
        Dim ZQ3 As Double = XEN(69)
        Dim DB As Double = XEN(73)     'DB
        Dim RAD1 As Double = XEN(71)
        Dim RAD2 As Double = XEN(72)
        Dim RAD11 As Double = XEN(56)
        Dim RAD22 As Double = XEN(57)
        Dim SA1 As Double = XEN(77)
        Dim SB2 As Double = XEN(78)
        Dim SB1 As Double = XEN(79)
        Dim Y1 As Double = XEN(80)
        Dim Y2 As Double = XEN(81)
        Dim Y3 As Double = XEN(82)
        Dim Y4 As Double = XEN(83)
        Dim Y5 As Double = XEN(84)
        Dim Y6 As Double = XEN(85)
        Dim Y7 As Double = XEN(86)
        Dim Y8 As Double = XEN(87)
        Dim Y9 As Double = XEN(88)
        Dim Y10 As Double = XEN(89)
        Dim Y11 As Double = XEN(90)
        Dim Y12 As Double = XEN(91)
        Dim Y13 As Double = XEN(92)

        '点の回転と投影
        Dim XP0 As Double = 0
        Dim YP0 As Double = 0
        Dim ZP0 As Double = D2
        Dim XR0 As Double = XP0
        Dim YR0 As Double = YP0 * Math.Cos(Z4) - ZP0 * Math.Sin(Z4)
        Dim ZR0 As Double = YP0 * Math.Sin(Z4) + ZP0 * Math.Cos(Z4)
        Dim XS0 As Double = XR0 * Math.Sin(faceAngle) + YR0 * Math.Cos(faceAngle)
        Dim YS0 As Double = (XR0 * Math.Cos(faceAngle) - YR0 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR0 * Math.Cos(X4)

        gearL2 = 80 * A2
        gearL4 = gearL2
        gearL3 = 80 * A2
        gearL5 = gearL3

        ' Same rotation about the X axis by Z4 as in 円Ｂ.
        Dim XR1 As Double = LX
        Dim YR1 As Double = LY * Math.Cos(Z4) - LZ * Math.Sin(Z4)
        Dim ZR1 As Double = LY * Math.Sin(Z4) + LZ * Math.Cos(Z4)
        Dim XS1 As Double = XR1 * Math.Sin(faceAngle) + YR1 * Math.Cos(faceAngle)
        Dim YS1 As Double = (XR1 * Math.Cos(faceAngle) - YR1 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR1 * Math.Cos(X4)

        Dim n As Double = 1.0
        AA = n * AA

        ' v works out to AA·AXL/50; for example, AA = 2 and AXL = 10 give 0.4. VB names ignore
        ' case, so y7 below is the local Y7, and its XEN(86) value is overwritten.
        Dim v As Double
        v = AA / n
        Dim p2 As Double
        p2 = 50.0
        v = v * AXL / p2
        y7 = 1 * v

        Dim sc49, sc50, sc51, sc56, sc55 As Single
        ' Scales as in DrawCoordinateGraphs; text that is not a number throws here, before any
        ' label is drawn.
        sc49 = HomeDetailSettings2Form.Instance.TextBox49.Text
        sc50 = HomeDetailSettings2Form.Instance.TextBox50.Text
        sc51 = HomeDetailSettings2Form.Instance.TextBox51.Text
        sc56 = HomeDetailSettings2Form.Instance.TextBox56.Text
        sc55 = HomeDetailSettings2Form.Instance.TextBox55.Text

        '''''''''''''''' 文字位置 ''''''''''''''''''

        If (mKind = 0 Or mKind = 1) AndAlso HomeDetailSettings2Form.Instance.RadioButton28.Checked Then
            ' The label text is fixed per panel and replaces XMOJI(3). The offsets match
            ' 円Ｂ, so the text's top-left corner sits at the marker centre, moved down by
            ' A2 (2 pixels).
            mText = "Q"
            Dim xe As Integer
            Dim dx As Integer = CInt(-AA * sc49 * YR1)
            Dim ye As Integer
            Dim dy As Integer = CInt(-AA * sc50 * XR1)
            xe = CInt(gearL2 + dx)
            ye = CInt(gearL3 + dy)
            g10.DrawString(mText, Kogosa, System.Drawing.Brushes.Black, xe, ye + A2)
        End If

        ' An mKind of 2 or 0 writes "ω" on PictureBox12, scaled vertically by TextBox51.
        If (mKind = 0 Or mKind = 2) AndAlso HomeDetailSettings2Form.Instance.RadioButton39.Checked Then
            mText = "ω"
            Dim xe As Integer
            Dim dx As Integer = CInt(-AA * sc49 * YR1)
            Dim ye As Integer
            Dim dy As Integer = CInt(-AA * sc51 * XR1)
            xe = CInt(gearL2 + dx)
            ye = CInt(gearL3 + dy)
            g11.DrawString(mText, Kogosa, System.Drawing.Brushes.Black, xe, ye + A2)
        End If

        ' An mKind of 3 or 0 reaches both σ branches, so with both buttons checked "σ1" and "σ2"
        ' land on top of each other at the same point of PictureBox9.
        If (mKind = 0 Or mKind = 3) AndAlso HomeDetailSettings2Form.Instance.RadioButton40.Checked Then
            mText = "σ1"
            Dim xe As Integer
            Dim dx As Integer = CInt(-AA * sc49 * YR1)
            Dim ye As Integer
            Dim dy As Integer = CInt(-AA * sc56 * XR1)
            xe = CInt(gearL2 + dx)
            ye = CInt(gearL3 + dy)
            g12.DrawString(mText, Kogosa, System.Drawing.Brushes.Black, xe, ye + A2)
        End If

        If (mKind = 0 Or mKind = 3) AndAlso HomeDetailSettings2Form.Instance.RadioButton42.Checked Then
            mText = "σ2"
            Dim xe As Integer
            Dim dx As Integer = CInt(-AA * sc49 * YR1)
            Dim ye As Integer
            Dim dy As Integer = CInt(-AA * sc56 * XR1)
            xe = CInt(gearL2 + dx)
            ye = CInt(gearL3 + dy)
            g12.DrawString(mText, Kogosa, System.Drawing.Brushes.Black, xe, ye + A2)
        End If

        ' "κ" is written only when mKind is 0; no other kind reaches PictureBox10.
        If mKind = 0 AndAlso HomeDetailSettings2Form.Instance.RadioButton41.Checked Then
            mText = "κ"
            Dim xe As Integer
            Dim dx As Integer = CInt(-AA * sc49 * YR1)
            Dim ye As Integer
            Dim dy As Integer = CInt(-AA * sc55 * XR1)
            xe = CInt(gearL2 + dx)
            ye = CInt(gearL3 + dy)
            g13.DrawString(mText, Kogosa, System.Drawing.Brushes.Black, xe, ye + A2)
        End If

        AA = AA / n

        g10.Dispose()
        g11.Dispose()
        g12.Dispose()
        g13.Dispose()
        Kogosa.Dispose()

    End Sub
    ''' <summary>
    ''' Draws one segment from XSEN(0..2) to XSEN(3..5) on each panel whose button is checked,
    ''' mapping both ends the way 円Ｂ maps a centre, so segments meet the axes and circles. Setting
    ''' XSEN(7) to 4 adds a red stroke over the black one on the σ1 panel. The four Graphics are
    ''' released in Finally, so bad scale text still frees them.
    ''' </summary>
    Sub 線画Ｂ(ByVal XSEN() As Double)
        '線分の両端座標

        Dim PX1 As Single = XSEN(0)
        Dim PY1 As Single = XSEN(1)
        Dim PZ1 As Single = XSEN(2)
        Dim PX2 As Single = XSEN(3)
        Dim PY2 As Single = XSEN(4)
        Dim PZ2 As Single = XSEN(5)
        Dim PX3 As Single = XSEN(10)
        Dim PY3 As Single = XSEN(11)
        Dim PZ3 As Single = XSEN(12)
        Dim PX4 As Single = XSEN(13)
        Dim PY4 As Single = XSEN(14)
        Dim PZ4 As Single = XSEN(15)
        Dim opt6 As Single = XSEN(6)
        Dim lineKind As Single = XSEN(7)

        Dim g30 As System.Drawing.Graphics = _
      System.Drawing.Graphics.FromImage( _
          図特性図.Instance.PictureBox11.Image)

        Dim g101 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox12.Image)

        Dim g202 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox9.Image)

        Dim g40 As System.Drawing.Graphics = _
        System.Drawing.Graphics.FromImage( _
            図特性図.Instance.PictureBox10.Image)
        Try

        Dim PAI = 3.14159265358979

        Dim nenryou() As Double
        nenryou = New Double(60) {}
        nenryou = ホーム.Instance.解析設定()

        Dim nm As Double = nenryou(5)

        Dim Gear() As Double
        Gear = New Double(60) {}
        Gear = 設定歯車設定.Instance.歯車設定()

        Dim fileA As Double = Gear(21)

        Dim XKIHON(60) As Double
        XKIHON = ComputeBaseCoordinates()

        Dim A2 As Double = XKIHON(25)
        Dim AA As Double = XKIHON(1)
        Dim faceAngle As Double = XKIHON(18)
        Dim X4 As Double = XKIHON(19)
        Dim Z4 As Double = XKIHON(21)
        Dim gearL2 As Double = XKIHON(26)
        Dim gearL4 As Double = XKIHON(27)
        Dim gearL3 As Double = XKIHON(28)
        Dim gearL5 As Double = XKIHON(29)

        Dim XEN(300) As Double
        XEN = 設計諸元設計.Instance.諸元設計()
        Dim AXL As Double = XEN(11)     'AXL=AL
        Dim B2 As Double = XEN(1)       'B2 = A1
        Dim RADH As Double = XEN(3)     'RADH
        Dim RADP As Double = XEN(4)     'RADP
        Dim XLA As Double = XEN(12)     'XLA
        Dim XL1 As Double = XEN(13)     'XL1
        Dim XLB As Double = XEN(14)     'XLB
        Dim X2 As Double                '基準円直径
        Dim RR As Double = XEN(15)      'RR
        Dim ZT As Double = XEN(16)      '歯数
        Dim XDA As Double = XEN(17)     'XDA
        Dim XH As Double = XEN(18)      'XH
        Dim D2 As Double = XEN(19)      'D2
        Dim X3 As Double = XEN(20)      'X3
        X2 = XEN(2)
        Dim RKYO2 As Double = XEN(31)   '中心距離
        Dim XX1 As Double = XEN(32)
        Dim XY1 As Double = XEN(33)
        Dim XX2 As Double = XEN(34)
        Dim XY2 As Double = XEN(35)
        Dim XX3 As Double = XEN(36)
        Dim XY3 As Double = XEN(37)
        Dim XX13 As Double = XEN(38)
        Dim XY23 As Double = XEN(41)
        Dim XX33 As Double = XEN(42)
        Dim XY33 As Double = XEN(43)
        Dim XZ1 As Double = XEN(44)
        Dim XZ2 As Double = XEN(45)
        Dim XZ3 As Double = XEN(46)
        Dim XY13 As Double = XEN(39)
        Dim XX23 As Double = XEN(40)
        Dim XX15 As Double = XEN(52)
        Dim XY15 As Double = XEN(53)
        Dim XX25 As Double = XEN(54)
        Dim XY25 As Double = XEN(55)
        Dim Z3 As Double = XEN(58)
        Dim Z5 As Double = XEN(59)
        Dim ZZ3 As Double = XEN(60)
        Dim ZZ5 As Double = XEN(61)
        Dim ZZ6 As Double = XEN(62)
        Dim ZZ7 As Double = XEN(63)
        Dim ZZ8 As Double = XEN(64)
        Dim ZZ9 As Double = XEN(65)
        Dim ZZ10 As Double = XEN(66)
        Dim ZQ1 As Double = XEN(67)
        Dim ZQ2 As Double = XEN(68)
        Dim ZQ3 As Double = XEN(69)
        Dim DB As Double = XEN(73)     'DB
        Dim RAD1 As Double = XEN(71)
        Dim RAD2 As Double = XEN(72)
        Dim RAD11 As Double = XEN(56)
        Dim RAD22 As Double = XEN(57)
        Dim SA1 As Double = XEN(77)
        Dim SB2 As Double = XEN(78)
        Dim SB1 As Double = XEN(79)
        Dim Y1 As Double = XEN(80)
        Dim Y2 As Double = XEN(81)
        Dim Y3 As Double = XEN(82)
        Dim Y4 As Double = XEN(83)
        Dim Y5 As Double = XEN(84)
        Dim Y6 As Double = XEN(85)
        Dim Y7 As Double = XEN(86)
        Dim Y8 As Double = XEN(87)
        Dim Y9 As Double = XEN(88)
        Dim Y10 As Double = XEN(89)
        Dim Y11 As Double = XEN(90)
        Dim Y12 As Double = XEN(91)
        Dim Y13 As Double = XEN(92)

        '点の回転と投影
        Dim XP0 As Double = 0
        Dim YP0 As Double = 0
        Dim ZP0 As Double = D2
        Dim XR0 As Double = XP0
        Dim YR0 As Double = YP0 * Math.Cos(Z4) - ZP0 * Math.Sin(Z4)
        Dim ZR0 As Double = YP0 * Math.Sin(Z4) + ZP0 * Math.Cos(Z4)
        Dim XS0 As Double = XR0 * Math.Sin(faceAngle) + YR0 * Math.Cos(faceAngle)
        Dim YS0 As Double = (XR0 * Math.Cos(faceAngle) - YR0 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR0 * Math.Cos(X4)

        gearL2 = 80 * A2
        gearL4 = gearL2
        gearL3 = 80 * A2
        gearL5 = gearL3

        ' Both ends are rotated about the X axis by Z4; the panels map rotated Y to horizontal and
        ' X to vertical.
        Dim XR1 As Double = PX1
        Dim YR1 As Double = PY1 * Math.Cos(Z4) - PZ1 * Math.Sin(Z4)
        Dim ZR1 As Double = PY1 * Math.Sin(Z4) + PZ1 * Math.Cos(Z4)
        Dim XR2 As Double = PX2
        Dim YR2 As Double = PY2 * Math.Cos(Z4) - PZ2 * Math.Sin(Z4)
        Dim ZR2 As Double = PY2 * Math.Sin(Z4) + PZ2 * Math.Cos(Z4)
        Dim XR3 As Double = PX3
        Dim YR3 As Double = PY3 * Math.Cos(Z4) - PZ3 * Math.Sin(Z4)
        Dim ZR3 As Double = PY3 * Math.Sin(Z4) + PZ3 * Math.Cos(Z4)
        Dim XR4 As Double = PX4
        Dim YR4 As Double = PY4 * Math.Cos(Z4) - PZ4 * Math.Sin(Z4)
        Dim ZR4 As Double = PY4 * Math.Sin(Z4) + PZ4 * Math.Cos(Z4)

        Dim XS1 As Double = XR1 * Math.Sin(faceAngle) + YR1 * Math.Cos(faceAngle)
        Dim YS1 As Double = (XR1 * Math.Cos(faceAngle) - YR1 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR1 * Math.Cos(X4)
        Dim XS2 As Double = XR2 * Math.Sin(faceAngle) + YR2 * Math.Cos(faceAngle)
        Dim YS2 As Double = (XR2 * Math.Cos(faceAngle) - YR2 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR2 * Math.Cos(X4)
        Dim XS3 As Double = XR3 * Math.Sin(faceAngle) + YR3 * Math.Cos(faceAngle)
        Dim YS3 As Double = (XR3 * Math.Cos(faceAngle) - YR3 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR3 * Math.Cos(X4)
        Dim XS4 As Double = XR4 * Math.Sin(faceAngle) + YR4 * Math.Cos(faceAngle)
        Dim YS4 As Double = (XR4 * Math.Cos(faceAngle) - YR4 * Math.Sin(faceAngle)) * Math.Sin(X4) + ZR4 * Math.Cos(X4)

        Dim n As Double = 1.0
        AA = n * AA

        Dim sc49, sc50, sc51, sc56, sc55 As Single
        sc49 = HomeDetailSettings2Form.Instance.TextBox49.Text
        sc50 = HomeDetailSettings2Form.Instance.TextBox50.Text
        sc51 = HomeDetailSettings2Form.Instance.TextBox51.Text
        sc56 = HomeDetailSettings2Form.Instance.TextBox56.Text
        sc55 = HomeDetailSettings2Form.Instance.TextBox55.Text

        ' Example for PictureBox11: AA = 2, TextBox49 = TextBox50 = 1, and rotated ends (X, Y) of
        ' (0, 0) and (5, −5) give a line from (160, 160) to (170, 150).
        If HomeDetailSettings2Form.Instance.RadioButton28.Checked Then
            Dim sx1 As Integer
            Dim sdx1 As Integer = CInt(-AA * sc49 * YR1)
            Dim sx2, sdx2, sy1 As Integer
            Dim sdy1 As Integer = CInt(-AA * sc50 * XR1)
            sx1 = CInt(gearL2 + sdx1)
            sy1 = CInt(gearL3 + sdy1)
            sdx2 = CInt(-AA * sc49 * YR2)
            Dim sy2 As Integer
            Dim sdy2 As Integer = CInt(-AA * sc50 * XR2)
            sx2 = CInt(gearL2 + sdx2)
            sy2 = CInt(gearL3 + sdy2)
            g30.DrawLine(System.Drawing.Pens.Black, sx1, sy1, sx2, sy2)
        End If

        If HomeDetailSettings2Form.Instance.RadioButton39.Checked Then
            Dim sx1 As Integer
            Dim sdx1 As Integer = CInt(-AA * sc49 * YR1)
            Dim sx2, sdx2, sy1 As Integer
            Dim sdy1 As Integer = CInt(-AA * sc51 * XR1)
            sx1 = CInt(gearL2 + sdx1)
            sy1 = CInt(gearL3 + sdy1)
            sdx2 = CInt(-AA * sc49 * YR2)
            Dim sy2 As Integer
            Dim sdy2 As Integer = CInt(-AA * sc51 * XR2)
            sx2 = CInt(gearL2 + sdx2)
            sy2 = CInt(gearL3 + sdy2)
            g101.DrawLine(System.Drawing.Pens.Black, sx1, sy1, sx2, sy2)
        End If

        If HomeDetailSettings2Form.Instance.RadioButton40.Checked Then
            Dim sx1 As Integer
            Dim sdx1 As Integer = CInt(-AA * sc49 * YR1)
            Dim sx2, sdx2, sy1 As Integer
            Dim sdy1 As Integer = CInt(-AA * sc56 * XR1)
            sx1 = CInt(gearL2 + sdx1)
            sy1 = CInt(gearL3 + sdy1)
            sdx2 = CInt(-AA * sc49 * YR2)
            Dim sy2 As Integer
            Dim sdy2 As Integer = CInt(-AA * sc56 * XR2)
            sx2 = CInt(gearL2 + sdx2)
            sy2 = CInt(gearL3 + sdy2)
            g202.DrawLine(System.Drawing.Pens.Black, sx1, sy1, sx2, sy2)

            ' A lineKind of 4 redraws the same σ1 segment in red, covering the black stroke.
            If lineKind = 4 Then
                g202.DrawLine(System.Drawing.Pens.Red, sx1, sy1, sx2, sy2)
            End If
        End If

        ' σ2 shares PictureBox9 and TextBox56 with σ1 but is always drawn black.
        If HomeDetailSettings2Form.Instance.RadioButton42.Checked Then
            Dim sx1 As Integer
            Dim sdx1 As Integer = CInt(-AA * sc49 * YR1)
            Dim sx2, sdx2, sy1 As Integer
            Dim sdy1 As Integer = CInt(-AA * sc56 * XR1)
            sx1 = CInt(gearL2 + sdx1)
            sy1 = CInt(gearL3 + sdy1)
            sdx2 = CInt(-AA * sc49 * YR2)
            Dim sy2 As Integer
            Dim sdy2 As Integer = CInt(-AA * sc56 * XR2)
            sx2 = CInt(gearL2 + sdx2)
            sy2 = CInt(gearL3 + sdy2)
            g202.DrawLine(System.Drawing.Pens.Black, sx1, sy1, sx2, sy2)
        End If

        If HomeDetailSettings2Form.Instance.RadioButton41.Checked Then

            ' TextBox57 is converted to Integer; text that is not a number throws here, so no κ
            ' segment is drawn, while Finally still releases the Graphics.
            Dim KH As Integer = HomeDetailSettings2Form.Instance.TextBox57.Text

            Dim sx1 As Integer
            Dim sdx1 As Integer = CInt(-AA * sc49 * YR1)
            Dim sx2, sdx2, sy1 As Integer
            Dim sdy1 As Integer = CInt(-AA * sc55 * XR1)
            sx1 = CInt(gearL2 + sdx1)
            sy1 = CInt(gearL3 + sdy1)
            sdx2 = CInt(-AA * sc49 * YR2)
            Dim sy2 As Integer
            Dim sdy2 As Integer = CInt(-AA * sc55 * XR2)
            sx2 = CInt(gearL2 + sdx2)
            sy2 = CInt(gearL3 + sdy2)
            g40.DrawLine(System.Drawing.Pens.Black, sx1, sy1, sx2, sy2)

        End If
        AA = AA / n

        Finally
        g30.Dispose()
        g101.Dispose()
        g202.Dispose()
        g40.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' 軸が Z 方向の回転面（半径は軸方向位置の関数 半径）を、X 方向へ ずれ、X 軸回りに 傾き 回し、軸範囲 下限～上限 を
    ''' 表示の種類（設定表示設定）1 では四方向の母線、2 では両端の円として、各 50 分割の線分で 線 に渡す（線分(7) は 色）。
    ''' </summary>
    Friend Shared Sub 回転面(ByVal 半径 As Func(Of Double, Double), ByVal ずれ As Double, ByVal 傾き As Double, ByVal 下限 As Double, ByVal 上限 As Double, ByVal 色 As Double, ByVal 線 As Action(Of Double()))
        ' The display mode is element 1 of the display settings and is read afresh on every call.
        Dim 表示() As Double = 設定表示設定.Instance.表示設定()
        ' Any mode other than 1 or 2 returns without calling 線 at all.
        If 表示(1) <> 1 And 表示(1) <> 2 Then Exit Sub
        ' Mode 2 runs i = 0 and 1, drawing the circles at 下限 and 上限. Mode 1 runs i = 0 to 4 at
        ' angles 0, π/2, π, 3π/2 and 6.28316 ≈ 2π, so the fifth generatrix falls on the first.
        Dim 本数 As Integer = If(表示(1) = 2, 1, 4)
        ' Each i yields 50 calls to 線, so mode 2 makes 100 calls and mode 1 makes 250.
        For i As Integer = 0 To 本数
            For j As Integer = 0 To 49
                ' A new 16-slot array is made for every segment, so 線 may keep it. Slots 0–5 hold
                ' the two ends, slot 7 the colour, and the rest stay 0. This is the layout 線画Ｂ
                ' reads, where a colour of 4 draws the σ1 segment in red.
                Dim 線分(15) As Double
                For k As Integer = 0 To 1
                    Dim 角, 軸 As Double
                    ' k = 0 and 1 give the two ends of step j. In circle mode 軸 is fixed and the
                    ' angle advances 2π/50 per step. In generatrix mode the angle is fixed and 軸
                    ' advances (上限 − 下限)/50 per step. Example: 下限 = 0, 上限 = 10 and j = 3 give ends
                    ' at 軸 = 0.6 and 0.8.
                    If 表示(1) = 2 Then
                        軸 = 下限 + (上限 - 下限) * i / 本数
                        角 = 6.28316 * (j + k) / 50
                    Else
                        角 = 6.28316 * i / 本数
                        軸 = 下限 + (上限 - 下限) * (j + k) / 50
                    End If
                    ' 半径 is evaluated only at each end, so a curved profile comes out as straight
                    ' chords. The point (r cos 角, r sin 角, 軸) is turned about the X axis by 傾き as
                    ' y·cos + z·sin and z·cos − y·sin. This is the opposite sense to the Z4
                    ' rotation in the drawing methods. The point is then shifted by ずれ in X.
                    ' Example: 傾き = 0 leaves (ずれ + r cos 角, r sin 角, 軸).
                    Dim r As Double = 半径(軸)
                    線分(3 * k) = ずれ + r * Math.Cos(角)
                    線分(3 * k + 1) = r * Math.Sin(角) * Math.Cos(傾き) + 軸 * Math.Sin(傾き)
                    線分(3 * k + 2) = -r * Math.Sin(角) * Math.Sin(傾き) + 軸 * Math.Cos(傾き)
                Next
                線分(7) = 色
                線(線分)
            Next
        Next
    End Sub

End Class
