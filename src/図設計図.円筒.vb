' Draws the outline of a circular surface as short straight segments onto PictureBox37's image, in
' up to four projected views chosen by radio buttons. Each segment joins two 3-D points built from
' an angle and an axial position on a circle of radius XENTOU(3). The points are shifted by
' XENTOU(1) along X and rotated about X by a tilt and then by AL13_1. They are then scaled by EX
' and placed at a pixel origin read from TextBox22 and TextBox48. Settings are read by array index
' from the shared Instance of several other forms, so those forms must already hold their data.
' For dashes and zoom the method overwrites its range variables and EX, then restores them after
' each pass so the next pass starts from the originals.
Imports System.Math

Partial Public Class 図設計図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XENTOU is read only at indexes 1–5 and 8–10, so it needs at least 11 elements. Index 3 is
    ''' the radius and 4 and 5 bound the axial range. Index 8 = 1 turns on the dash pattern, 9 picks
    ''' the pen colour, and 10 = 1 adds a black overdraw.
    ''' </summary>
    Public Sub 円筒(XENTOU() As Double)
        ' Most working values are Single while the loop counters TR3 and TR6 are Double, so range
        ' ends and steps carry Single rounding; the 1.001 and 0.999 factors in the segment loops
        ' absorb it.
        Dim X1, JIKU, AL_GEOME2, KAKBH1, KAWBH1, PO, SEN_ATU, KOTAI, HIRITU, clr, ROW As Single
        Dim 幅, データグリッド巾, MOD_M, kazu As Single
        Dim LOOP_S, LOOP_E, LOOP_STEP, HA_S, HA_E, HA_STEP, KAKU, HA As Single
        Dim AN, PITCH, SAYU, RR, URA, LIMIT, KAISHI1, SHURYO1, KAISHI2, SHURYO2 As Single
        Dim TG, DY, TR, TR2, TRITO, TR4, TR5, TRITO0, RATU1, 回転1, 回転2, NN, NG As Single
        Dim RX1S_ZIKU, RY1S_ZIKU, RZ1S_ZIKU, RX2S_ZIKU, RY2S_ZIKU, RZ2S_ZIKU As Single
        Dim RX1_KLSP, RY1_KLSP, RZ1_KLSP, RX2_KLSP, RY2_KLSP, RZ2_KLSP As Single
        Dim RX1T_ZIKU, RY1T_ZIKU, RZ1T_ZIKU, RX2T_ZIKU, RY2T_ZIKU, RZ2T_ZIKU As Single
        Dim RX1T_KLSP, RY1T_KLSP, RZ1T_KLSP, RX2T_KLSP, RY2T_KLSP, RZ2T_KLSP As Single
        Dim RX1_OSB, RY1_OSB, RX2_OSB, RY2_OSB As Single
        Dim TR3, TR6, RX1S, RY1S, RZ1S, RX2S, RY2S, RZ2S, RX1T, RY1T, RZ1T, RX2T, RY2T, RZ2T As Double
        Dim TAG_XBH, TAG_YBH, TAG_ZBH, RX2S_TAG, RY2S_TAG, RZ2S_TAG, RX2_TAG, RY2_TAG As Double
        Dim XO2, YO2, AL_GEOME1, DIN1 As Double
        ' Pixel coordinates are Integer, so each computed position is rounded on assignment, and a
        ' value beyond the Int32 range raises an overflow exception.
        Dim RZD, RZD2 As Integer
        Dim ZZQ0, Q0, ZZQ2, Q2, ZZQ0_2BM, Q0_3BM, ZZQ2_2BM, Q2_3BM As Integer
        Dim ZZQ0_1, Q0_3, ZZQ2_1, Q2_3, ZZQ0_2, Q0_4, ZZQ2_2, Q2_4 As Integer
        Dim PI, MEN, SXX2, SYY2, MEN1, PIT1, EX, AL11_1, AL12_1, AL13_1, X22_1, Y22_1, X33_1, Y33_1 As Double
        Dim SVH, BH, KAKBH, KAWBH, XB42BH, DUM3BH, D2BH, XB41BH, XB43BH, BGASHAHBH, BKSHAHBH, XBRKAXHBH, XHBH, XS13BH,
            IXBH, IYBH, IZBH, UXBH, UYBH, UZBH, XG13BH, ZG13BH, SWBH, SWYBH, XBH, ZBH, HIRYBH, HIRZBH, YG13BH, ZG41BH,
            AL_GEOMEBH, DITABH, FIAIRBH, GAMMABH, XE13BH, YE13BH, XC13BH, YC13BH, PPBH, YAXBH, Y77BH, RYBH, RXBH,
            XE41BH, XC41BH, BE41BH, BC41BH, EETAOSB1H, XOSBXH, XOSBYH, YOSBH, XP13BH, YP13BH, XIN13BH, YIN13BH,
            XIT13BH, YIT13BH, XO13BH, YO13BH, XKL13BH, YKL13BH, E11_13H, E12_13H, E21_13H, E22_13H, E31_13H, E32_13H As Double
        Dim d9() As Double

        X1 = XENTOU(1)
        JIKU = XENTOU(2)
        AL_GEOME2 = XENTOU(3)
        KAKBH1 = XENTOU(4)
        KAWBH1 = XENTOU(5)
        PO = XENTOU(8)
        SEN_ATU = XENTOU(9)
        KOTAI = XENTOU(10)
        ' With HIRITU at 0 every shortening term in the pixel formulas vanishes and each segment
        ' reaches its second point; a value h would pull the end back toward the first point by
        ' the fraction h.
        HIRITU = 0
        ' Four Graphics objects are opened on the same bitmap, one per view, and all are disposed
        ' at the end; the picture box must already hold an image for FromImage to succeed.
        Dim p_bmp As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim mygraphics As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim mygraphics2 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim myGR As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim font As New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Dim ClrPen As New System.Drawing.Pen(System.Drawing.Color.Black, 2)
        PI = 3.14159265358979
        d9 = New Double(60) {}
        d9 = ホーム.Instance.解析設定()
        MEN = d9(5)

        Dim i0() As Double
        i0 = New Double(60) {}
        i0 = 設定歯車設定.Instance.歯車設定()
        SXX2 = i0(11)
        SYY2 = i0(21)

        Dim s0() As Double
        s0 = New Double(60) {}
        s0 = 設定表示設定.Instance.表示設定()
        ' MEN1 picks the layout: 1 draws lines along the axis at the two angles from the text
        ' boxes, 2 draws arcs around the axis at the two axial positions from XENTOU(4) and
        ' XENTOU(5).
        MEN1 = s0(1)

        Dim p0() As Double
        p0 = New Double(60) {}
        ' From this array come PIT1 (origin unit), the scale EX, the oblique angles AL11_1 and
        ' AL12_1 and the rotation AL13_1; the X22_1 to Y33_1 values read here are replaced inside
        ' the loop before they are used.
        p0 = 図解析図.Instance.座標基準()
        PIT1 = p0(25)
        EX = p0(1)
        AL11_1 = p0(18)
        AL12_1 = p0(19)
        AL13_1 = p0(21)
        X22_1 = p0(26)
        Y22_1 = p0(27)
        X33_1 = p0(28)
        Y33_1 = p0(29)

        '=================================================
        Dim dc0() As Double

        dc0 = New Double(300) {}
        ' Of these design values, only SVH, BH and BGASHAHBH affect the drawing below.
        dc0 = 設計諸元設計.Instance.諸元設計()
        SVH = dc0(11)
        BH = dc0(1)
        KAKBH = dc0(3)
        KAWBH = dc0(4)
        XB42BH = dc0(12)
        DUM3BH = dc0(13)
        D2BH = dc0(14)
        XB41BH = dc0(15)
        XB43BH = dc0(16)
        BGASHAHBH = dc0(17)
        BKSHAHBH = dc0(18)
        XBRKAXHBH = dc0(19)
        XHBH = dc0(20)
        XS13BH = dc0(2)
        IXBH = dc0(31)
        IYBH = dc0(32)
        IZBH = dc0(33)
        UXBH = dc0(34)
        UYBH = dc0(35)
        UZBH = dc0(36)
        XG13BH = dc0(37)
        ZG13BH = dc0(38)
        SWBH = dc0(41)
        SWYBH = dc0(42)
        XBH = dc0(43)
        ZBH = dc0(44)
        HIRYBH = dc0(45)
        HIRZBH = dc0(46)
        YG13BH = dc0(39)
        ZG41BH = dc0(40)
        AL_GEOMEBH = dc0(52)
        DITABH = dc0(53)
        FIAIRBH = dc0(54)
        GAMMABH = dc0(55)
        XE13BH = dc0(58)
        YE13BH = dc0(59)
        XC13BH = dc0(60)
        YC13BH = dc0(61)
        PPBH = dc0(62)
        YAXBH = dc0(63)
        Y77BH = dc0(64)
        RYBH = dc0(65)
        RXBH = dc0(66)
        XE41BH = dc0(67)
        XC41BH = dc0(68)
        BE41BH = dc0(69)
        BC41BH = dc0(73)
        EETAOSB1H = dc0(71)
        XOSBXH = dc0(72)
        XOSBYH = dc0(56)
        YOSBH = dc0(57)
        XP13BH = dc0(77)
        YP13BH = dc0(78)
        XIN13BH = dc0(79)
        YIN13BH = dc0(80)
        XIT13BH = dc0(81)
        YIT13BH = dc0(82)
        XO13BH = dc0(83)
        YO13BH = dc0(84)
        XKL13BH = dc0(85)
        YKL13BH = dc0(86)
        E11_13H = dc0(87)
        E12_13H = dc0(88)
        E21_13H = dc0(89)
        E22_13H = dc0(90)
        E31_13H = dc0(91)
        E32_13H = dc0(92)
        ' An axis offset of 0 forces the tilt to 0, and an offset equal to SVH forces it to BH,
        ' overriding XENTOU(2); if SVH is also 0, the second test runs last and JIKU becomes BH.
        If X1 = 0 Then
            JIKU = 0
        End If

        If X1 = SVH Then
            JIKU = BH
        End If
        ' clr and ROW keep the caller's axial range, and MOD_M and kazu keep the angular range,
        ' because the dash code overwrites the working copies and they are put back after every
        ' dash pass.
        clr = KAKBH1
        ROW = KAWBH1
        幅 = 図設計図.Instance.TextBox91.Text
        データグリッド巾 = 図設計図.Instance.TextBox90.Text
        ' 幅 and データグリッド巾 were just converted implicitly from TextBox91 and TextBox90, which throws
        ' on non-numeric text; they go straight into Cos and Sin, so they are radians.
        MOD_M = 幅
        kazu = データグリッド巾
        ' Without dashes there is a single pass, KAKU = 0 and HA = 1, and the ranges are left
        ' untouched so the whole span is drawn solid.
        If PO = 0 Then
            LOOP_S = 0
            LOOP_E = LOOP_S
            LOOP_STEP = 1
            HA_S = 1
            HA_E = HA_S
            HA_STEP = 1
        End If
        If PO = 1 Then
            Select Case MEN1
                Case 1
                    ' Axial pattern: a long dash AN = 2, a 0.5 gap, a short dash SAYU = 0.5
                    ' starting at PITCH = 2.5, and another 0.5 gap, so the period RR is 3.5. For
                    ' KAKBH1 = 0 and KAWBH1 = 7, KAKU takes 0, 3.5 and 7. That gives dashes 0–2
                    ' and 3.5–5.5 and short dashes 2.5–3 and 6–6.5, and at KAKU = 7 both pieces
                    ' clamp to 6.9999–7.
                    AN = 2
                    PITCH = AN + AN / 4
                    SAYU = AN / 4
                    RR = AN + 3 * AN / 4
                    URA = KAWBH1 - KAKBH1
                    LIMIT = KAWBH1
                    LOOP_STEP = RR
                    LOOP_S = 0
                    LOOP_E = URA
                    HA_S = 1
                    HA_E = 2
                    HA_STEP = 1
                Case 2
                    ' AN = 32·π/360 ≈ 0.2793 rad (16°), so the angular pattern is a 0.2793 dash, a
                    ' 0.0698 gap, a 0.0698 short dash and a 0.0698 gap, with period ≈ 0.4887 rad,
                    ' repeated across データグリッド巾 − 幅.
                    AN = 32 * (PI / 360)
                    PITCH = AN + AN / 4
                    SAYU = AN / 4
                    RR = AN + 3 * AN / 4
                    URA = データグリッド巾 - 幅
                    LOOP_STEP = RR
                    LOOP_S = 0
                    LOOP_E = URA
                    HA_S = 1
                    HA_E = 2
                    HA_STEP = 1
            End Select
        End If

        ' KAKU steps through the pattern period from 0 to the span; HA = 1 draws the long dash and
        ' HA = 2 the short one, each as a full run of the segment loops below.
        For KAKU = LOOP_S To LOOP_E Step LOOP_STEP
            For HA = HA_S To HA_E Step HA_STEP
                If PO = 1 Then
                    Select Case MEN1
                        Case 1
                            If HA = 1 Then
                                ' Dash bounds are measured from the caller's start, which holds
                                ' only because KAKBH1 is restored from clr at the end of every HA
                                ' pass.
                                KAISHI1 = KAKBH1 + KAKU
                                SHURYO1 = KAISHI1 + AN
                            End If
                            If HA = 2 Then
                                KAISHI1 = KAKBH1 + PITCH + KAKU
                                SHURYO1 = KAISHI1 + SAYU
                            End If
                            ' Writing the dash bounds into the range variables makes the segment
                            ' setup below draw just this dash instead of the full range.
                            KAKBH1 = KAISHI1
                            KAWBH1 = SHURYO1
                            ' Clamping a start at or past LIMIT to just below LIMIT, rather than to
                            ' LIMIT itself, keeps TR5 - TR4 above zero, so TRITO0 never becomes a
                            ' zero step (a dot starting exactly at LIMIT, as for face width 20).
                            If KAKBH1 >= LIMIT Then
                                KAKBH1 = LIMIT - 0.0001
                            End If
                            If KAWBH1 > LIMIT Then
                                KAWBH1 = LIMIT
                            End If
                        Case 2
                            If HA = 1 Then
                                KAISHI2 = 幅 + KAKU
                                SHURYO2 = KAISHI2 + AN
                            End If
                            If HA = 2 Then
                                KAISHI2 = 幅 + PITCH + KAKU
                                SHURYO2 = KAISHI2 + SAYU
                            End If
                            幅 = KAISHI2
                            データグリッド巾 = SHURYO2
                            ' A start past kazu is pulled just below it and an end past kazu is
                            ' cut to kazu, so dashes in the last period stop at the end of the
                            ' angular range.
                            If 幅 > kazu Then
                                幅 = kazu - 0.0001
                            End If
                            If データグリッド巾 > kazu Then
                                データグリッド巾 = kazu
                            End If
                    End Select
                End If
                ' With TG = 1 the outer step equals the whole span, so TR3 takes only the two ends
                ' of its range; DY is the number of segments on the inner range, 50 along the axis
                ' in mode 1 and 500 around the circle in mode 2.
                Select Case MEN1
                    Case 1
                        TG = 1
                        DY = 50
                        TR = 幅
                        TR2 = データグリッド巾
                        TRITO = (TR2 - TR) / TG
                        TR4 = KAKBH1
                        TR5 = KAWBH1
                        TRITO0 = (TR5 - TR4) / DY
                    Case 2
                        TG = 1
                        TR = KAKBH1
                        TR2 = KAWBH1
                        TRITO = (TR2 - TR) / TG
                        TR4 = 幅
                        TR5 = データグリッド巾
                        DY = 500
                        ' Example: KAKBH1 = 0, KAWBH1 = 20 and an angle range 0 to 6.2832 give
                        ' circles at axial positions 0 and 20, each made of 500 chords of 0.012566
                        ' rad.
                        TRITO0 = (TR5 - TR4) / DY
                End Select

                ' Stretching the bound by 0.1% keeps rounding from dropping TR2 itself when TR2 is
                ' positive. With 幅 = 0 and データグリッド巾 = 3.14159, TR3 takes 0 and 3.14159, and the
                ' next value 6.28 passes 3.1447 and ends the loop.
                For TR3 = TR To TR2 * 1.001 Step TRITO
                    ' Stopping one step short, less 0.1% slack, makes the last segment start at
                    ' TR5 − TRITO0 so that RATU1 ends on TR5. With TR4 = 0, TR5 = 10 and DY = 50:
                    ' TRITO0 = 0.2, the bound is 9.8002, and TR6 runs 0 to 9.8, giving fifty
                    ' segments with the last ending at 10.
                    For TR6 = TR4 To TR5 - TRITO0 * 0.999 Step TRITO0
                        RATU1 = TR6 + TRITO0
                        ' In mode 1 both points share the angle and differ in axial position; in
                        ' mode 2 they share the axial position and differ in angle.
                        Select Case MEN1
                            Case 1
                                回転1 = TR3
                                回転2 = TR3 'ラジアン
                                NN = TR6
                                NG = RATU1
                            Case 2
                                NN = TR3
                                NG = TR3
                                回転1 = TR6
                                回転2 = RATU1
                        End Select

                        ' First point on the circle before any transform, with the axial position
                        ' as Z.
                        RX1S = AL_GEOME2 * Cos(回転1)
                        RY1S = AL_GEOME2 * Sin(回転1)
                        RZ1S = NN

                        RX2S = AL_GEOME2 * Cos(回転2)
                        RY2S = AL_GEOME2 * Sin(回転2)
                        RZ2S = NG

                        ' Shift along X by X1, then turn the Y–Z plane about X by the tilt; both
                        ' points get the same transform.
                        RX1S_ZIKU = X1 + RX1S
                        RY1S_ZIKU = RY1S * Cos(JIKU) + RZ1S * Sin(JIKU)
                        RZ1S_ZIKU = -RY1S * Sin(JIKU) + RZ1S * Cos(JIKU)

                        RX2S_ZIKU = X1 + RX2S
                        RY2S_ZIKU = RY2S * Cos(JIKU) + RZ2S * Sin(JIKU)
                        RZ2S_ZIKU = -RY2S * Sin(JIKU) + RZ2S * Cos(JIKU)

                        ' This second turn about X uses the opposite sign convention to the JIKU
                        ' step, so the two combine into one rotation by AL13_1 − JIKU; the result
                        ' feeds the first three views.
                        RX1_KLSP = RX1S_ZIKU
                        RY1_KLSP = RY1S_ZIKU * Cos(AL13_1) - RZ1S_ZIKU * Sin(AL13_1)
                        RZ1_KLSP = RY1S_ZIKU * Sin(AL13_1) + RZ1S_ZIKU * Cos(AL13_1)

                        RX2_KLSP = RX2S_ZIKU
                        RY2_KLSP = RY2S_ZIKU * Cos(AL13_1) - RZ2S_ZIKU * Sin(AL13_1)
                        RZ2_KLSP = RY2S_ZIKU * Sin(AL13_1) + RZ2S_ZIKU * Cos(AL13_1)

                        ' A second copy of both points starts from the angle less AL11_1, goes
                        ' through the same shift and rotations, and feeds only the oblique view.
                        RX1T = AL_GEOME2 * Cos(回転1 - AL11_1)
                        RY1T = AL_GEOME2 * Sin(回転1 - AL11_1)
                        RZ1T = NN

                        RX2T = AL_GEOME2 * Cos(回転2 - AL11_1)
                        RY2T = AL_GEOME2 * Sin(回転2 - AL11_1)
                        RZ2T = NG

                        RX1T_ZIKU = X1 + RX1T
                        RY1T_ZIKU = RY1T * Cos(JIKU) + RZ1T * Sin(JIKU)
                        RZ1T_ZIKU = -RY1T * Sin(JIKU) + RZ1T * Cos(JIKU)

                        RX2T_ZIKU = X1 + RX2T
                        RY2T_ZIKU = RY2T * Cos(JIKU) + RZ2T * Sin(JIKU)
                        RZ2T_ZIKU = -RY2T * Sin(JIKU) + RZ2T * Cos(JIKU)

                        RX1T_KLSP = RX1T_ZIKU
                        RY1T_KLSP = RY1T_ZIKU * Cos(AL13_1) - RZ1T_ZIKU * Sin(AL13_1)
                        RZ1T_KLSP = RY1T_ZIKU * Sin(AL13_1) + RZ1T_ZIKU * Cos(AL13_1)

                        RX2T_KLSP = RX2T_ZIKU
                        RY2T_KLSP = RY2T_ZIKU * Cos(AL13_1) - RZ2T_ZIKU * Sin(AL13_1)
                        RZ2T_KLSP = RY2T_ZIKU * Sin(AL13_1) + RZ2T_ZIKU * Cos(AL13_1)

                        ' Oblique projection: horizontal is X·sin(AL11_1) + Y·cos(AL11_1), and
                        ' vertical is the other in-plane component times sin(AL12_1) plus
                        ' Z·cos(AL12_1).
                        RX1_OSB = RX1T_KLSP * Sin(AL11_1) + RY1T_KLSP * Cos(AL11_1)
                        RY1_OSB = (RX1T_KLSP * Cos(AL11_1) - RY1T_KLSP * Sin(AL11_1)) * Sin(AL12_1) + RZ1T_KLSP * Cos(AL12_1)

                        RX2_OSB = RX2T_KLSP * Sin(AL11_1) + RY2T_KLSP * Cos(AL11_1)
                        RY2_OSB = (RX2T_KLSP * Cos(AL11_1) - RY2T_KLSP * Sin(AL11_1)) * Sin(AL12_1) + RZ2T_KLSP * Cos(AL12_1)

                        ' The reference offset is 0 or BGASHAHBH along X. It is chosen by buttons
                        ' on 図設計図.Instance when RadioButton17 is checked, and on this form when
                        ' RadioButton18 is. If no listed button matches, the offset keeps the
                        ' value from the previous segment, starting at 0.
                        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                            If 図設計図.Instance.RadioButton1.Checked = True Then
                                TAG_XBH = 0
                                TAG_YBH = 0
                                TAG_ZBH = 0
                            End If
                            If 図設計図.Instance.RadioButton2.Checked = True Then
                                TAG_XBH = BGASHAHBH
                                TAG_YBH = 0
                                TAG_ZBH = 0
                            End If
                        End If
                        If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then
                            If RadioButton6.Checked = True Then
                                TAG_XBH = 0
                                TAG_YBH = 0
                                TAG_ZBH = 0
                            End If
                            If RadioButton5.Checked = True Then
                                TAG_XBH = BGASHAHBH
                                TAG_YBH = 0
                                TAG_ZBH = 0
                            End If
                        End If
                        ' The offset goes through the AL13_1 rotation, and for the oblique view
                        ' through the same projection, and is subtracted from every point so the
                        ' chosen reference sits at the view origin.
                        RX2S_TAG = TAG_XBH
                        RY2S_TAG = TAG_YBH * Cos(AL13_1) - TAG_ZBH * Sin(AL13_1)
                        RZ2S_TAG = TAG_YBH * Sin(AL13_1) + TAG_ZBH * Cos(AL13_1)

                        RX2_TAG = RX2S_TAG * Sin(AL11_1) + RY2S_TAG * Cos(AL11_1)
                        RY2_TAG = (RX2S_TAG * Cos(AL11_1) - RY2S_TAG * Sin(AL11_1)) * Sin(AL12_1) + RZ2S_TAG * Cos(AL12_1)
                        ' The origin is read for every segment in units of PIT1; Y22_1 copies
                        ' X22_1, so the views shifted right by RZD share the same horizontal
                        ' origin value.
                        XO2 = CDbl(図設計図.Instance.TextBox22.Text)
                        YO2 = CDbl(図設計図.Instance.TextBox48.Text)

                        X22_1 = XO2 * PIT1
                        Y22_1 = X22_1
                        X33_1 = YO2 * PIT1
                        Y33_1 = X33_1
                        ' These 250-pixel offsets place the side views to the right of and below
                        ' the first view.
                        RZD = 250
                        RZD2 = 250
                        ' AL_GEOME1 saves the scale before a checked zoom option multiplies EX by
                        ' DIN1. The division at the end of the iteration undoes it: with EX = 2
                        ' and DIN1 = 3 the segment is drawn at 6 and EX returns to 2. Without that
                        ' division the scale would grow threefold on every segment.
                        AL_GEOME1 = EX
                        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                            If 図設計図.Instance.RadioButton41.Checked = True Then
                                DIN1 = CDbl(図設計図.Instance.TextBox102.Text)
                                EX = DIN1 * AL_GEOME1
                            End If
                            If 図設計図.Instance.RadioButton46.Checked = True Then
                                If 図設計図.Instance.RadioButton21.Checked = True Then
                                    DIN1 = CDbl(図設計図.Instance.TextBox104.Text)
                                    EX = DIN1 * AL_GEOME1
                                End If
                            End If
                            If 図設計図.Instance.RadioButton45.Checked = True Then
                                If 図設計図.Instance.RadioButton24.Checked = True Then
                                    DIN1 = CDbl(図設計図.Instance.TextBox99.Text)
                                    EX = DIN1 * AL_GEOME1
                                End If
                            End If
                        End If

                        ' View 1, X across and Y down, is drawn when any of these eight buttons is
                        ' checked, otherwise GoTo skips to the next view; RadioButton33 is in all
                        ' four lists, so it shows every view.
                        If 図設計図.Instance.RadioButton33.Checked = True Then
                        Else
                            If 図設計図.Instance.RadioButton27.Checked = True Then
                            Else
                                If 図設計図.Instance.RadioButton28.Checked = True Then
                                Else
                                    If 図設計図.Instance.RadioButton29.Checked = True Then
                                    Else
                                        If 図設計図.Instance.RadioButton23.Checked = True Then
                                        Else
                                            If 図設計図.Instance.RadioButton32.Checked = True Then
                                            Else
                                                If 図設計図.Instance.RadioButton31.Checked = True Then
                                                Else
                                                    If 図設計図.Instance.RadioButton24.Checked = True Then
                                                    Else
                                                        GoTo FFF1
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' Pixel rows grow downward, so the vertical position is the origin minus
                        ' the scaled coordinate.
                        ZZQ0 = X22_1 + EX * (RX1_KLSP - RX2S_TAG)
                        Q0 = X33_1 - EX * (RY1_KLSP - RY2S_TAG)
                        ZZQ2 = X22_1 + EX * (RX2_KLSP - RX2S_TAG) - EX * (RX2_KLSP - RX1_KLSP) * HIRITU
                        Q2 = X33_1 - EX * (RY2_KLSP - RY2S_TAG) + EX * (RY2_KLSP - RY1_KLSP) * HIRITU

                        ' SEN_ATU 0–4 selects black, blue, green, cyan or red, and any other value
                        ' falls back to black.
                        Select Case SEN_ATU
                            Case 0 : p_bmp.DrawLine(Pens.Black, ZZQ0, Q0, ZZQ2, Q2)
                            Case 1 : p_bmp.DrawLine(Pens.Blue, ZZQ0, Q0, ZZQ2, Q2)
                            Case 2 : p_bmp.DrawLine(Pens.Green, ZZQ0, Q0, ZZQ2, Q2)
                            Case 3 : p_bmp.DrawLine(Pens.Cyan, ZZQ0, Q0, ZZQ2, Q2)
                            Case 4 : p_bmp.DrawLine(Pens.Red, ZZQ0, Q0, ZZQ2, Q2)
                            Case Else : p_bmp.DrawLine(Pens.Black, ZZQ0, Q0, ZZQ2, Q2)
                        End Select
                        ' When KOTAI is 1 the same segment is redrawn with the 2-pixel black pen,
                        ' covering the colour.
                        If KOTAI = 1 Then
                            p_bmp.DrawLine(ClrPen, ZZQ0, Q0, ZZQ2, Q2)
                        End If
FFF1:
                        ' View 2 puts X across and Z down, shifted below view 1 by RZD2.
                        If 図設計図.Instance.RadioButton33.Checked = True Then
                        Else
                            If 図設計図.Instance.RadioButton26.Checked = True Then
                            Else
                                If 図設計図.Instance.RadioButton28.Checked = True Then
                                Else
                                    If 図設計図.Instance.RadioButton29.Checked = True Then
                                    Else
                                        If 図設計図.Instance.RadioButton23.Checked = True Then
                                        Else
                                            If 図設計図.Instance.RadioButton30.Checked = True Then
                                            Else
                                                If 図設計図.Instance.RadioButton34.Checked = True Then
                                                Else
                                                    If 図設計図.Instance.RadioButton25.Checked = True Then
                                                    Else
                                                        GoTo FFF2
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ZZQ0_2BM = X22_1 + EX * (RX1_KLSP - RX2S_TAG)
                        Q0_3BM = Y33_1 - EX * (RZ1_KLSP - RZ2S_TAG) + RZD2
                        ZZQ2_2BM = X22_1 + EX * (RX2_KLSP - RX2S_TAG) - EX * (RX2_KLSP - RX1_KLSP) * HIRITU
                        Q2_3BM = Y33_1 - EX * (RZ2_KLSP - RZ2S_TAG) + EX * (RZ2_KLSP - RZ1_KLSP) * HIRITU + RZD2

                        Select Case SEN_ATU
                            Case 0 : mygraphics.DrawLine(Pens.Black, ZZQ0_2BM, Q0_3BM, ZZQ2_2BM, Q2_3BM)
                            Case 1 : mygraphics.DrawLine(Pens.Blue, ZZQ0_2BM, Q0_3BM, ZZQ2_2BM, Q2_3BM)
                            Case 2 : mygraphics.DrawLine(Pens.Green, ZZQ0_2BM, Q0_3BM, ZZQ2_2BM, Q2_3BM)
                            Case 3 : mygraphics.DrawLine(Pens.Cyan, ZZQ0_2BM, Q0_3BM, ZZQ2_2BM, Q2_3BM)
                            Case 4 : mygraphics.DrawLine(Pens.Red, ZZQ0_2BM, Q0_3BM, ZZQ2_2BM, Q2_3BM)
                            Case Else : mygraphics.DrawLine(Pens.Black, ZZQ0_2BM, Q0_3BM, ZZQ2_2BM, Q2_3BM)
                        End Select
                        If KOTAI = 1 Then
                            mygraphics.DrawLine(ClrPen, ZZQ0_2BM, Q0_3BM, ZZQ2_2BM, Q2_3BM)
                        End If

FFF2:
                        ' View 3 puts Y across, shifted right by RZD, and Z down, shifted by RZD2.
                        If 図設計図.Instance.RadioButton33.Checked = True Then
                        Else
                            If 図設計図.Instance.RadioButton26.Checked = True Then
                            Else
                                If 図設計図.Instance.RadioButton27.Checked = True Then
                                Else
                                    If 図設計図.Instance.RadioButton29.Checked = True Then
                                    Else
                                        If 図設計図.Instance.RadioButton32.Checked = True Then
                                        Else
                                            If 図設計図.Instance.RadioButton30.Checked = True Then
                                            Else
                                                If 図設計図.Instance.RadioButton35.Checked = True Then
                                                Else
                                                    If 図設計図.Instance.RadioButton21.Checked = True Then
                                                    Else
                                                        GoTo FFF3
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ZZQ0_1 = Y22_1 + EX * (RY1_KLSP - RY2S_TAG) + RZD
                        Q0_3 = Y33_1 - EX * (RZ1_KLSP - RZ2S_TAG) + RZD2
                        ZZQ2_1 = Y22_1 + EX * (RY2_KLSP - RY2S_TAG) - EX * (RY2_KLSP - RY1_KLSP) * HIRITU + RZD
                        Q2_3 = Y33_1 - EX * (RZ2_KLSP - RZ2S_TAG) + EX * (RZ2_KLSP - RZ1_KLSP) * HIRITU + RZD2
                        Select Case SEN_ATU
                            Case 0 : mygraphics2.DrawLine(Pens.Black, ZZQ0_1, Q0_3, ZZQ2_1, Q2_3)
                            Case 1 : mygraphics2.DrawLine(Pens.Blue, ZZQ0_1, Q0_3, ZZQ2_1, Q2_3)
                            Case 2 : mygraphics2.DrawLine(Pens.Green, ZZQ0_1, Q0_3, ZZQ2_1, Q2_3)
                            Case 3 : mygraphics2.DrawLine(Pens.Cyan, ZZQ0_1, Q0_3, ZZQ2_1, Q2_3)
                            Case 4 : mygraphics2.DrawLine(Pens.Red, ZZQ0_1, Q0_3, ZZQ2_1, Q2_3)
                            Case Else : mygraphics2.DrawLine(Pens.Black, ZZQ0_1, Q0_3, ZZQ2_1, Q2_3)
                        End Select
                        If KOTAI = 1 Then
                            mygraphics2.DrawLine(ClrPen, ZZQ0_1, Q0_3, ZZQ2_1, Q2_3)
                        End If
FFF3:
                        ' View 4 uses the oblique coordinates, shifted right by RZD, on the same
                        ' vertical origin as view 1.
                        If 図設計図.Instance.RadioButton33.Checked = True Then
                        Else
                            If 図設計図.Instance.RadioButton26.Checked = True Then
                            Else
                                If 図設計図.Instance.RadioButton27.Checked = True Then
                                Else
                                    If 図設計図.Instance.RadioButton28.Checked = True Then
                                    Else
                                        If 図設計図.Instance.RadioButton31.Checked = True Then
                                        Else
                                            If 図設計図.Instance.RadioButton34.Checked = True Then
                                            Else
                                                If 図設計図.Instance.RadioButton35.Checked = True Then
                                                Else
                                                    If 図設計図.Instance.RadioButton22.Checked = True Then
                                                    Else
                                                        GoTo FFF4
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ZZQ0_2 = Y22_1 + EX * (RX1_OSB - RX2_TAG) + RZD
                        Q0_4 = X33_1 - EX * (RY1_OSB - RY2_TAG)
                        ZZQ2_2 = Y22_1 + EX * (RX2_OSB - RX2_TAG) - EX * (RX2_OSB - RX1_OSB) * HIRITU + RZD
                        Q2_4 = X33_1 - EX * (RY2_OSB - RY2_TAG) + EX * (RY2_OSB - RY1_OSB) * HIRITU

                        Select Case SEN_ATU
                            Case 0 : myGR.DrawLine(Pens.Black, ZZQ0_2, Q0_4, ZZQ2_2, Q2_4)
                            Case 1 : myGR.DrawLine(Pens.Blue, ZZQ0_2, Q0_4, ZZQ2_2, Q2_4)
                            Case 2 : myGR.DrawLine(Pens.Green, ZZQ0_2, Q0_4, ZZQ2_2, Q2_4)
                            Case 3 : myGR.DrawLine(Pens.Cyan, ZZQ0_2, Q0_4, ZZQ2_2, Q2_4)
                            Case 4 : myGR.DrawLine(Pens.Red, ZZQ0_2, Q0_4, ZZQ2_2, Q2_4)
                            Case Else : myGR.DrawLine(Pens.Black, ZZQ0_2, Q0_4, ZZQ2_2, Q2_4)
                        End Select
                        If KOTAI = 1 Then
                            myGR.DrawLine(ClrPen, ZZQ0_2, Q0_4, ZZQ2_2, Q2_4)
                        End If
FFF4:
                        ' Undoes the zoom multiplication so the next segment starts from the saved
                        ' scale.
                        If DIN1 <> 0 Then
                            EX = EX / DIN1
                        End If
                    Next
                    図解析図.Instance.Refresh()

                Next

                ' Putting the caller's ranges back after each HA pass is what lets the next dash
                ' be measured from the original start.
                Select Case MEN1
                    Case 1
                        KAKBH1 = clr
                        KAWBH1 = ROW
                    Case 2
                        幅 = MOD_M
                        データグリッド巾 = kazu
                End Select
            Next
        Next

        ' All four Graphics objects draw into the same image, so it holds the finished views only
        ' once the loops end.
        p_bmp.Dispose()
        mygraphics.Dispose()
        mygraphics2.Dispose()
        myGR.Dispose()
        font.Dispose()
        ClrPen.Dispose()

    End Sub
End Class
