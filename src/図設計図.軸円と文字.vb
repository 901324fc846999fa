' Draws a circle and a text label onto the drawing's bitmaps, each placed in up to four
' side-by-side views. 軸円 samples a circle of radius r1 at height Zo as 50 chords. It tilts the
' circle about the x axis by phi1 and theta4, then turns each chord into pixel coordinates for
' every view the radio buttons select. 文字 sends one point through the same rotations, origin
' shift, zoom and layout, and writes MARK_NO1 there. Both methods re-read their constants on every
' call from 解析設定, 歯車設定, 座標基準 and 諸元設計, and from numeric text boxes on Instance.
Imports System.Drawing.Drawing2D

Partial Public Class 図設計図
    Inherits Form

    ''' <summary>
    ''' Bitmap host for the lower label copies in 文字, which draws on PictureBox39.Image. That image
    ''' must already be assigned before 文字 runs, because Graphics.FromImage cannot wrap a null
    ''' image.
    ''' </summary>
    Friend WithEvents PictureBox39 As PictureBox

    ''' <summary>
    ''' Draws the circle described by XjikuEN. Index 1 is the x offset 歯車DL, 2 the tilt phi1, 3 the
    ''' radius r1, 4 the height Zo and 10 the PH4 bold flag; index 0 is not read. Every segment goes
    ''' onto PictureBox37.Image, so the control shows the change only after it is repainted.
    ''' </summary>
    Public Sub 軸円(ByVal XjikuEN() As Double)

        '         ***   軸面計算用変数の定義   ***

        Dim gMainコマ用 As Graphics
        Dim gMain軸断面 As Graphics
        Dim gMain軸面 As Graphics
        Dim gMain軸円 As Graphics
        Dim gMain軸面用ペン As Graphics

        Dim font372 As Font 'TEXTのフォント
        Dim LM37pen As Pen

        Dim PI0 As Double

        Dim PP3 As Double
        Dim W5 As Double
        Dim GS As Double

        Dim TANS As Double
        Dim SCALE As Double
        Dim XC2 As Double
        Dim YC2 As Double
        Dim theta4 As Double
        Dim CTR3 As Double
        Dim CTR4 As Double
        Dim CTR5 As Double
        Dim CTR6 As Double

        Dim DB11 As Double
        Dim NGR As Double
        Dim N1 As Double
        Dim N2 As Double
        Dim DD11 As Double
        Dim Q1 As Double
        Dim P11 As Double
        Dim W11 As Double
        Dim Kei1 As Double
        Dim FC1 As Double
        Dim FR1 As Double
        Dim ate11 As Double
        Dim MAGS As Double
        Dim F3 As Double
        Dim DB31, DB32, DB33, DB34, DB35, DB36, DB37, DB38, DB39, DB40 As Double
        Dim DB41, DB42, DB43, DB44, DB45, DB46 As Double
        Dim DB52, DB53, DB54, DB55, DB56, DB57, DB58, DB59, DB60 As Double
        Dim DB61, DB62, DB63, DB64, DB67, DB68, DB69 As Double
        Dim DB71, DB72, DB73, DB77, DB78, DB79, DB80 As Double
        Dim DB81, DB82, DB83, DB84, DB85, DB86, DB87, DB88, DB89, DB90 As Double
        Dim DB91, DB92 As Double
        Dim NSa As Double
        Dim Module_m As Double

        Dim Xo As Single
        Dim ED As Single
        Dim NN1 As Single
        Dim XP8 As Single
        Dim XP9 As Single
        Dim d2 As Single
        Dim XCC As Double

        Dim X3 As Single
        Dim a2 As Single
        Dim A4 As Single
        Dim xt1 As Double
        Dim yt1 As Double
        Dim zt1 As Double
        Dim xt2 As Double
        Dim yt2 As Double
        Dim zt2 As Double
        Dim PX3 As Single
        Dim PY3 As Single
        Dim PZ3 As Single
        Dim PX4 As Single
        Dim PY4 As Single
        Dim PZ4 As Single

        Dim DY1 As Double
        Dim DY2 As Double
        Dim DY3 As Double
        Dim DPY1 As Double
        Dim DPY2 As Double
        Dim DPY3 As Double
        Dim DPX1 As Double
        Dim DPX2 As Double

        Dim YP1 As Double
        Dim YP2 As Double

        Dim X1 As Double
        Dim X4 As Double
        Dim DY11 As Double
        Dim DZ11 As Double
        Dim DY12 As Double
        Dim DZ12 As Double
        Dim DX1 As Double
        Dim DZ1 As Double
        Dim DX3 As Double
        Dim DZ3 As Double

        Dim k5 As Double
        Dim SC1 As Double

        Dim BMP_LM37_5 As Integer
        Dim BMP_LM37_6 As Integer

        Dim PX1 As Integer
        Dim PY1 As Integer
        Dim PX2 As Integer
        Dim PY2 As Integer
        Dim PX5 As Integer
        Dim PY5 As Integer
        Dim PX6 As Integer
        Dim PY6 As Integer
        Dim PX7 As Integer
        Dim PY7 As Integer
        Dim PX8 As Integer
        Dim PY8 As Integer
        Dim PX9 As Integer
        Dim PY9 As Integer
        Dim PX10 As Integer
        Dim PY10 As Integer

        'コマ表示位置
        Dim 歯車DL As Single = XjikuEN(1)
        Dim r1 As Single
        Dim Zo As Single
        ' phi1 is a radian angle passed straight to Math.Cos and Math.Sin. It may be replaced
        ' below when 歯車DL lies at 0 or at DB11.
        Dim phi1 As Single = XjikuEN(2)
        r1 = XjikuEN(3)
        Zo = XjikuEN(4)
        Zo = XjikuEN(4)

        'コマの傾き指定用
        Dim PH4 As Single = XjikuEN(10)
        Dim ANG As Single

        ' ANG stays 0, so every "* ANG" term in the pixel formulas below vanishes and each segment
        ' runs straight between its two projected ends.
        ANG = 0

        ' All five Graphics objects wrap the same PictureBox37 bitmap, one per view, so every view
        ' ends up on one image. The Finally block disposes each of them.
        gMainコマ用 = Graphics.FromImage(Instance.PictureBox37.Image)

        '------ 軸断面 ------
        gMain軸断面 = Graphics.FromImage(Instance.PictureBox37.Image)

        '------ 軸面 ------
        gMain軸面 = Graphics.FromImage(Instance.PictureBox37.Image)

        '------ 軸面上下2本割り ------
        gMain軸円 = Graphics.FromImage(Instance.PictureBox37.Image)

        '------ 軸面用ペン ------
        gMain軸面用ペン = Graphics.FromImage(Instance.PictureBox37.Image)

        font372 = New Font("ＭＳ Ｐゴシック", 8)
        ' The 2-pixel pen is used only for the overdraw that makes segments bold when PH4 = 1.
        LM37pen = New Pen(Color.Black, 2)
        ' Everything from here runs inside Try, so the Graphics objects, font and pen are disposed
        ' even if reading a text box throws.
        Try

        '  ***   定数の定義   ***
        PI0 = 3.14159265358979

        ' ***   解析設定()から引き渡し   ***
        Dim DwnBM(60) As Double
        ' The returned array replaces the DwnBM(60) allocation, and only its index 5 is copied.
        DwnBM = ホーム.Instance.解析設定()
        PP3 = DwnBM(5) 'EXCEL_B6

        ' ***   歯車設定()から引き渡し   ***
        Dim DB1BM(60) As Double
        DB1BM = 設定歯車設定.Instance.歯車設定()
        W5 = DB1BM(11) 'EXCEL_L6
        GS = DB1BM(21) 'EXCEL_U6

        '             ***   座標基準()から引き渡し   ***
        Dim DWN1(60) As Double
        ' 座標基準 supplies the projection. Index 1 is the multiplier from model units to pixels, 18
        ' and 19 are the view angles XC2 and YC2, 21 is theta4 and 25 is TANS. Indices 26 to 29
        ' are view centres, which the loop overwrites.
        DWN1 = 図解析図.Instance.座標基準()
        TANS = DWN1(25)
        SCALE = DWN1(1)
        XC2 = DWN1(18)
        YC2 = DWN1(19)
        theta4 = DWN1(21)
        CTR3 = DWN1(26)
        CTR4 = DWN1(27)
        CTR5 = DWN1(28)
        CTR6 = DWN1(29)

        '             ***   諸元設計()から引き渡し   ***
        Dim IN1BM(300) As Double
        ' Of these copies, the drawing relies on DB11 and NGR to choose phi1 and on FC1 as the
        ' origin shift.
        IN1BM = 設計諸元設計.Instance.諸元設計()
        DB11 = IN1BM(11)
        NGR = IN1BM(1)
        N1 = IN1BM(3)
        N2 = IN1BM(4)
        DD11 = IN1BM(12)
        Q1 = IN1BM(13)
        P11 = IN1BM(14)
        W11 = IN1BM(15)
        Kei1 = IN1BM(16)
        FC1 = IN1BM(17)
        FR1 = IN1BM(18)
        ate11 = IN1BM(19)
        MAGS = IN1BM(20)
        F3 = IN1BM(2)
        DB31 = IN1BM(31)
        DB32 = IN1BM(32)
        DB33 = IN1BM(33)
        DB34 = IN1BM(34)
        DB35 = IN1BM(35)
        DB36 = IN1BM(36)
        DB37 = IN1BM(37)
        DB38 = IN1BM(38)
        DB41 = IN1BM(41)
        DB42 = IN1BM(42)
        DB43 = IN1BM(43)
        DB44 = IN1BM(44)
        DB45 = IN1BM(45)
        DB46 = IN1BM(46)
        DB39 = IN1BM(39)
        DB40 = IN1BM(40)
        DB52 = IN1BM(52)
        DB53 = IN1BM(53)
        DB54 = IN1BM(54)
        DB55 = IN1BM(55)
        DB58 = IN1BM(58)
        DB59 = IN1BM(59)
        DB60 = IN1BM(60)
        DB61 = IN1BM(61)
        DB62 = IN1BM(62)
        DB63 = IN1BM(63)
        DB64 = IN1BM(64)
        NSa = IN1BM(65) 'EXCEL_B63
        Module_m = IN1BM(66) 'EXCEL_B64
        DB67 = IN1BM(67)
        DB68 = IN1BM(68)
        DB69 = IN1BM(69)
        DB73 = IN1BM(73)
        DB71 = IN1BM(71)
        DB72 = IN1BM(72)
        DB56 = IN1BM(56)
        DB57 = IN1BM(57)
        DB77 = IN1BM(77)
        DB78 = IN1BM(78)
        DB79 = IN1BM(79)
        DB80 = IN1BM(80)
        DB81 = IN1BM(81)
        DB82 = IN1BM(82)
        DB83 = IN1BM(83)
        DB84 = IN1BM(84)
        DB85 = IN1BM(85)
        DB86 = IN1BM(86)
        DB87 = IN1BM(87)
        DB88 = IN1BM(88)
        DB89 = IN1BM(89)
        DB90 = IN1BM(90)
        DB91 = IN1BM(91)
        DB92 = IN1BM(92)

        ' A circle at x = 0 is drawn with no tilt. A circle whose x equals DB11 takes NGR as its
        ' tilt. Any other position keeps the phi1 passed in index 2.
        If 歯車DL = 0 Then

            phi1 = 0

        End If

        ' CSng rounds DB11 to Single before the test. Without it, 歯車DL would be widened to Double
        ' and would seldom match a DB11 that has more digits.
        If 歯車DL = CSng(DB11) Then

            phi1 = NGR

        End If

        ' Text is converted implicitly. Non-numeric text throws InvalidCastException, which leaves
        ' the method after Finally has disposed the drawing objects.
        Xo = Instance.TextBox91.Text '軸断面の回転中心 X座標
        ED = Instance.TextBox90.Text '軸断面円直径(ED)
        NN1 = 50
        XP8 = Xo
        XP9 = ED * 2

        ' The range from Xo to 2*ED is split into NN1 = 50 equal steps. For example, Xo = 0 and ED
        ' = 3.1416 give XP9 = 6.2832 and d2 = 0.12566, so 50 chords close one full turn in
        ' radians.
        d2 = (XP9 - XP8) / NN1

        ' The end is pulled back by 0.999 of a step so that rounding in the accumulated XCC cannot
        ' start a 51st chord past XP9. If 2*ED is below Xo, d2 is negative and the loop counts
        ' down over the same 50 steps.
        For XCC = XP8 To XP9 - d2 * 0.999 Step d2

            X3 = XCC + d2
            a2 = XCC
            A4 = X3

            ' Both chord ends lie on the circle of radius r1 in the plane z = Zo, with a2 and A4
            ' taken as radians.
            xt1 = r1 * Math.Cos(a2)
            yt1 = r1 * Math.Sin(a2)
            zt1 = Zo
            xt2 = r1 * Math.Cos(A4)
            yt2 = r1 * Math.Sin(A4)
            zt2 = Zo

            ' Each end is shifted by 歯車DL along x, then its y-z pair is rotated by phi1 about the
            ' x axis. For phi1 = 0 this gives PY3 = yt1 and PZ3 = Zo unchanged.
            PX3 = 歯車DL + xt1
            PY3 = yt1 * Math.Cos(phi1) + zt1 * Math.Sin(phi1)
            PZ3 = -yt1 * Math.Sin(phi1) + zt1 * Math.Cos(phi1)
            PX4 = 歯車DL + xt2
            PY4 = yt2 * Math.Cos(phi1) + zt2 * Math.Sin(phi1)
            PZ4 = -yt2 * Math.Sin(phi1) + zt2 * Math.Cos(phi1)

            '         ***   コマの座標原点補正   ***

            If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                ' Origin correction: RadioButton2, or RadioButton5 under RadioButton18, moves the
                ' origin by FC1 along x. When no matching option is checked, DY1 to DY3 keep their
                ' previous pass's values, which start at 0.
                If Instance.RadioButton1.Checked = True Then
                    DY1 = 0
                    DY2 = 0
                    DY3 = 0
                End If
                If Instance.RadioButton2.Checked = True Then
                    DY1 = FC1
                    DY2 = 0
                    DY3 = 0
                End If
            End If
            If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then
                If RadioButton6.Checked = True Then
                    DY1 = 0
                    DY2 = 0
                    DY3 = 0
                End If
                If RadioButton5.Checked = True Then
                    DY1 = FC1
                    DY2 = 0
                    DY3 = 0
                End If
            End If

            ' The origin offset goes through the same theta4 rotation and XC2/YC2 projection as
            ' the points, so subtracting DPY and DPX below shifts every view consistently. With
            ' DY2 = DY3 = 0, DPY2 and DPY3 are 0 and only DPY1 = DY1 remains.
            DPY1 = DY1
            DPY3 = DY2 * Math.Cos(theta4) - DY3 * Math.Sin(theta4)
            DPY2 = DY2 * Math.Sin(theta4) + DY3 * Math.Cos(theta4)
            DPX1 = DPY1 * Math.Sin(XC2) + DPY3 * Math.Cos(XC2)
            DPX2 = (DPY1 * Math.Cos(XC2) - DPY3 * Math.Sin(XC2)) * Math.Sin(YC2) + DPY2 * Math.Cos(YC2)

            YP1 = Instance.TextBox22.Text
            YP2 = Instance.TextBox48.Text
            ' On every pass the view centres from 座標基準 are replaced by the text-box positions
            ' times TANS. CTR3 and CTR4 share one x, CTR5 and CTR6 share one y, and the 250-pixel
            ' offsets below separate the views.
            CTR3 = YP1 * TANS
            CTR4 = CTR3
            CTR5 = YP2 * TANS
            CTR6 = CTR5

            X1 = PX3
            ' Rotating by theta4 about x gives the view-space y (DY) and z (DZ). DX and DZ1/DZ3
            ' then turn x and DY by XC2 and tilt the result by YC2, producing the oblique fourth
            ' view.
            DY11 = PY3 * Math.Cos(theta4) - PZ3 * Math.Sin(theta4)
            DZ11 = PY3 * Math.Sin(theta4) + PZ3 * Math.Cos(theta4)
            X4 = PX4
            DY12 = PY4 * Math.Cos(theta4) - PZ4 * Math.Sin(theta4)
            DZ12 = PY4 * Math.Sin(theta4) + PZ4 * Math.Cos(theta4)
            DX1 = X1 * Math.Sin(XC2) + DY11 * Math.Cos(XC2)
            DZ1 = (X1 * Math.Cos(XC2) - DY11 * Math.Sin(XC2)) * Math.Sin(YC2) + DZ11 * Math.Cos(YC2)
            DX3 = X4 * Math.Sin(XC2) + DY12 * Math.Cos(XC2)
            DZ3 = (X4 * Math.Cos(XC2) - DY12 * Math.Sin(XC2)) * Math.Sin(YC2) + DZ12 * Math.Cos(YC2)

            ' k5 holds the unzoomed scale, so the zoom multiplies the base value. The division by
            ' SC1 at the end of each pass restores SCALE, which keeps the zoom from compounding
            ' over the 50 passes. For example, SCALE 2 with SC1 1.5 draws at 3, then returns to 2.
            k5 = SCALE

            If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                If Instance.RadioButton41.Checked = True Then
                    SC1 = Instance.TextBox102.Text
                    SCALE = SC1 * k5
                End If
                If Instance.RadioButton46.Checked = True Then
                    If Instance.RadioButton21.Checked = True Then
                        SC1 = Instance.TextBox103.Text
                        SCALE = SC1 * k5
                    End If
                End If
                If Instance.RadioButton45.Checked = True Then
                    If Instance.RadioButton24.Checked = True Then
                        SC1 = Instance.TextBox99.Text
                        SCALE = SC1 * k5
                    End If
                End If
            End If

            ' These pixel offsets place the second column of views to the right and the second row
            ' below.
            BMP_LM37_5 = 250
            BMP_LM37_6 = 250

            ' RadioButton33 draws every view. Otherwise a view is drawn only when one of its
            ' listed buttons is checked, and the GoTo to the next label skips its block.
            If Instance.RadioButton33.Checked = True Then

            Else
                If Instance.RadioButton27.Checked = True Then
                    GoTo 円50
                End If
                If Instance.RadioButton28.Checked = True Then
                    GoTo 円50
                End If
                If Instance.RadioButton29.Checked = True Then
                    GoTo 円50
                End If
                If Instance.RadioButton23.Checked = True Then
                    GoTo 円50
                End If
                If Instance.RadioButton32.Checked = True Then
                    GoTo 円50
                End If
                If Instance.RadioButton31.Checked = True Then
                    GoTo 円50
                End If
                If Instance.RadioButton24.Checked = True Then
                    GoTo 円50
                End If

                GoTo 円90

            End If

円50:

            ' Upper-left view: model x against rotated y, both measured from the shifted origin.
            ' The minus sign makes larger y go up on screen. Assigning the Doubles to Integer
            ' rounds each end to a whole pixel.
            PX1 = CTR3 + SCALE * (X1 - DPY1)
            PY1 = CTR5 - SCALE * (DY11 - DPY3)

            PX2 = CTR3 + SCALE * (X4 - DPY1) - SCALE * (X4 - X1) * ANG
            PY2 = CTR5 - SCALE * (DY12 - DPY3) + SCALE * (DY12 - DY11) * ANG

            gMainコマ用.DrawLine(System.Drawing.Pens.Black, PX1, PY1, PX2, PY2)

            ' PH4 = 1 draws the same segment again with the 2-pixel pen, so the circle appears
            ' bold.
            If PH4 = 1 Then

                gMainコマ用.DrawLine(LM37pen, PX1, PY1, PX2, PY2)

            End If
円90:


            If Instance.RadioButton33.Checked = True Then

            Else
                If Instance.RadioButton26.Checked = True Then
                    GoTo 円100
                End If
                If Instance.RadioButton28.Checked = True Then
                    GoTo 円100
                End If
                If Instance.RadioButton29.Checked = True Then
                    GoTo 円100
                End If
                If Instance.RadioButton23.Checked = True Then
                    GoTo 円100
                End If
                If Instance.RadioButton30.Checked = True Then
                    GoTo 円100
                End If
                If Instance.RadioButton34.Checked = True Then
                    GoTo 円100
                End If
                If Instance.RadioButton25.Checked = True Then
                    GoTo 円100
                End If
                GoTo 円110

            End If
円100:

            ' Lower-left view: model x against rotated z, pushed down by BMP_LM37_6.
            PX5 = CTR3 + SCALE * (X1 - DPY1)
            PY5 = CTR6 - SCALE * (DZ11 - DPY2) + BMP_LM37_6
            PX6 = CTR3 + SCALE * (X4 - DPY1) - SCALE * (X4 - X1) * ANG
            PY6 = CTR6 - SCALE * (DZ12 - DPY2) + SCALE * (DZ12 - DZ11) * ANG + BMP_LM37_6
            gMain軸断面.DrawLine(System.Drawing.Pens.Black, PX5, PY5, PX6, PY6)

            If PH4 = 1 Then

                gMain軸断面.DrawLine(LM37pen, PX5, PY5, PX6, PY6)
            End If
円110:

            If Instance.RadioButton33.Checked = True Then
            Else
                If Instance.RadioButton26.Checked = True Then
                    GoTo 円120
                End If
                If Instance.RadioButton27.Checked = True Then
                    GoTo 円120
                End If
                If Instance.RadioButton29.Checked = True Then
                    GoTo 円120
                End If
                If Instance.RadioButton32.Checked = True Then
                    GoTo 円120
                End If
                If Instance.RadioButton30.Checked = True Then
                    GoTo 円120
                End If
                If Instance.RadioButton35.Checked = True Then
                    GoTo 円120
                End If

                If Instance.RadioButton21.Checked = True Then
                    GoTo 円120
                End If

                GoTo 円130
            End If
円120:

            ' Lower-right view: rotated y against rotated z, shifted 250 pixels right and 250
            ' down.
            PX7 = CTR4 + SCALE * (DY11 - DPY3) + BMP_LM37_5
            PY7 = CTR6 - SCALE * (DZ11 - DPY2) + BMP_LM37_6
            PX8 = CTR4 + SCALE * (DY12 - DPY3) - SCALE * (DY12 - DY11) * ANG + BMP_LM37_5
            PY8 = CTR6 - SCALE * (DZ12 - DPY2) + SCALE * (DZ12 - DZ11) * ANG + BMP_LM37_6
            gMain軸円.DrawLine(System.Drawing.Pens.Black, PX7, PY7, PX8, PY8)

            If PH4 = 1 Then

                gMain軸円.DrawLine(LM37pen, PX7, PY7, PX8, PY8)
            End If

円130:


            If Instance.RadioButton33.Checked = True Then

            Else
                If Instance.RadioButton26.Checked = True Then
                    GoTo 円140
                End If
                If Instance.RadioButton27.Checked = True Then
                    GoTo 円140
                End If
                If Instance.RadioButton28.Checked = True Then
                    GoTo 円140
                End If
                If Instance.RadioButton31.Checked = True Then
                    GoTo 円140
                End If
                If Instance.RadioButton34.Checked = True Then
                    GoTo 円140
                End If
                If Instance.RadioButton35.Checked = True Then
                    GoTo 円140
                End If
                If Instance.RadioButton22.Checked = True Then
                    GoTo 円140
                End If
                GoTo 円150
            End If
円140:

            ' Upper-right view: the XC2/YC2 projection (DX, DZ) shifted 250 pixels right. Its
            ' origin correction comes from the projected offsets DPX1 and DPX2.
            PX9 = CTR4 + SCALE * (DX1 - DPX1) + BMP_LM37_5
            PY9 = CTR5 - SCALE * (DZ1 - DPX2)
            PX10 = CTR4 + SCALE * (DX3 - DPX1) - SCALE * (DX3 - DX1) * ANG + BMP_LM37_5
            PY10 = CTR5 - SCALE * (DZ3 - DPX2) + SCALE * (DZ3 - DZ1) * ANG

            gMain軸面用ペン.DrawLine(System.Drawing.Pens.Black, PX9, PY9, PX10, PY10)

            If PH4 = 1 Then

                gMain軸面用ペン.DrawLine(LM37pen, PX9, PY9, PX10, PY10)
            End If
円150:

            ' This undoes the zoom applied above. It is skipped while SC1 is still 0 because no
            ' zoom option has set it.
            If SC1 <> 0 Then
                SCALE = SCALE / SC1
            End If

        Next

        Finally
        ' Each wrapper is released here, but the lines drawn remain in the bitmap.
        gMainコマ用.Dispose()
        gMain軸面.Dispose()
        gMain軸断面.Dispose()
        gMain軸円.Dispose()
        gMain軸面用ペン.Dispose()


        font372.Dispose()
        LM37pen.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes the label MARK_NO1 at one model point. XMOJI(0) is x, and XMOJI(1) and XMOJI(2) are
    ''' the y and z that get rotated by theta4 with no 歯車DL shift or phi1 tilt. The position goes
    ''' through the same origin correction, zoom and four-view layout as 軸円. Each copy of the label
    ''' is drawn in 8-point type, TANS pixels below the computed point, on up to three bitmaps.
    ''' </summary>
    Public Sub 文字(ByVal XMOJI() As Object)

        Dim gMainコマ用 As Graphics
        Dim gMainコマ用軸面上 As Graphics
        Dim gMainコマ用軸面下 As Graphics

        Dim gMain軸断面 As Graphics
        Dim gMain軸断面軸面上 As Graphics
        Dim gMain軸断面軸面下 As Graphics

        Dim gMain軸面 As Graphics
        Dim gMain軸面軸面上 As Graphics
        Dim gMain軸面軸面下 As Graphics

        Dim gMain軸中心 As Graphics
        Dim gMain軸中心軸面上 As Graphics
        Dim gMain軸中心軸面下 As Graphics

        Dim gMain軸円 As Graphics
        Dim gMain軸円軸面上 As Graphics
        Dim gMain軸円軸面下 As Graphics

        Dim font372 As Font 'TEXTのフォント

        Dim PP3 As Double
        Dim W5 As Double
        Dim GS As Double

        Dim TANS As Double
        Dim SCALE As Double
        Dim XC2 As Double
        Dim YC2 As Double
        Dim theta4 As Double
        Dim CTR3 As Double
        Dim CTR4 As Double
        Dim CTR5 As Double
        Dim CTR6 As Double

        Dim DB11 As Double
        Dim NGR As Double
        Dim N1 As Double
        Dim N2 As Double
        Dim DD11 As Double
        Dim Q1 As Double
        Dim P11 As Double
        Dim Kei1 As Double
        Dim FC1 As Double
        Dim FR1 As Double
        Dim ate11 As Double
        Dim MAGS As Double
        Dim F3 As Double
        Dim DB31 As Double
        Dim P13 As Double
        Dim DB43, DB44, DB45, DB46 As Double
        Dim DB52, DB53, DB54, DB55, DB56, DB57, DB58, DB59, DB60 As Double
        Dim DB61, DB62, DB63, DB64, DB65, DB66, DB67, DB68, DB69 As Double
        Dim DB71, DB72, DB73, DB77, DB78, DB79, DB80 As Double
        Dim DB81, DB82, DB83, DB84, DB85, DB86, DB87, DB88, DB89, DB90 As Double
        Dim DB91, DB92 As Double

        Dim DY1 As Double
        Dim DY2 As Double
        Dim DY3 As Double
        Dim DPY1 As Double
        Dim DPY2 As Double
        Dim DPY3 As Double
        Dim DPX1 As Double
        Dim DPX2 As Double

        Dim YP1 As Double
        Dim YP2 As Double

        Dim X1 As Double
        Dim DY11 As Double
        Dim DZ11 As Double
        Dim DX1 As Double
        Dim DZ1 As Double

        Dim SC1 As Double

        Dim BMP_LM37_5 As Integer
        Dim BMP_LM37_6 As Integer

        Dim PX1 As Integer
        Dim PY1 As Integer
        Dim PX3 As Integer
        Dim PY3 As Integer
        Dim PX5 As Integer
        Dim PY5 As Integer
        Dim PX7 As Integer
        Dim PY7 As Integer

4110:   Dim 長さ As Single = XMOJI(0)
4120:   Dim EX1 As Single = XMOJI(1)
4130:   Dim PY3M As Single = XMOJI(2)
4140:   Dim MARK_NO1 As String = XMOJI(3)
4150:   Dim MARK_NO3 As String = XMOJI(4)

        ' Five Graphics objects are created on each of PictureBox37, PictureBox41 and
        ' PictureBox39. All fifteen, plus the font, are disposed at the end of the method.
        gMainコマ用 = Graphics.FromImage(Instance.PictureBox37.Image)
        gMain軸断面 = Graphics.FromImage(Instance.PictureBox37.Image)
        gMain軸面 = Graphics.FromImage(Instance.PictureBox37.Image)
        gMain軸中心 = Graphics.FromImage(Instance.PictureBox37.Image)
        gMain軸円 = Graphics.FromImage(Instance.PictureBox37.Image)
        gMainコマ用軸面上 = Graphics.FromImage(Instance.PictureBox41.Image)
        gMain軸断面軸面上 = Graphics.FromImage(Instance.PictureBox41.Image)
        gMain軸面軸面上 = Graphics.FromImage(Instance.PictureBox41.Image)
        gMain軸中心軸面上 = Graphics.FromImage(Instance.PictureBox41.Image)
        gMain軸円軸面上 = Graphics.FromImage(Instance.PictureBox41.Image)
        gMainコマ用軸面下 = Graphics.FromImage(Instance.PictureBox39.Image)
        gMain軸断面軸面下 = Graphics.FromImage(Instance.PictureBox39.Image)
        gMain軸面軸面下 = Graphics.FromImage(Instance.PictureBox39.Image)
        gMain軸中心軸面下 = Graphics.FromImage(Instance.PictureBox39.Image)
        gMain軸円軸面下 = Graphics.FromImage(Instance.PictureBox39.Image)
        font372 = New Font("ＭＳ Ｐゴシック", 8)

        Dim PI0 As Double = 3.14159265358979

        Dim DWN(60) As Double
        ' These are the same source arrays and indices that 軸円 reads, so both methods place their
        ' output in one coordinate frame.
        DWN = ホーム.Instance.解析設定()
        PP3 = DWN(5)

        Dim DB2(60) As Double
        DB2 = 設定歯車設定.Instance.歯車設定()
        W5 = DB2(11)
        GS = DB2(21)

        Dim DWN1(60) As Double
        DWN1 = 図解析図.Instance.座標基準()
        TANS = DWN1(25)
        SCALE = DWN1(1)
        XC2 = DWN1(18)
        YC2 = DWN1(19)
        theta4 = DWN1(21)
        CTR3 = DWN1(26)
        CTR4 = DWN1(27)
        CTR5 = DWN1(28)
        CTR6 = DWN1(29)

        Dim DB1(300) As Double
        DB1 = 設計諸元設計.Instance.諸元設計()
        DB11 = DB1(11)
        NGR = DB1(1)
        N1 = DB1(3)
        N2 = DB1(4)
        DD11 = DB1(12)
        Q1 = DB1(13)
        P11 = DB1(14)
        Dim W11 As Double = DB1(15)
        Kei1 = DB1(16)
        FC1 = DB1(17)
        FR1 = DB1(18)
        ate11 = DB1(19)
        MAGS = DB1(20)
        F3 = DB1(2)
        DB31 = DB1(31)
        P13 = DB1(32)
        Dim BB1 As Double = DB1(33)
        Dim BB2 As Double = DB1(34)
        Dim BB3 As Double = DB1(35)
        Dim BB4 As Double = DB1(36)
        Dim BB5 As Double = DB1(37)
        Dim BB6 As Double = DB1(38)
        Dim BB10 As Double = DB1(41)
        Dim BB9 As Double = DB1(42)
        DB43 = DB1(43)
        DB44 = DB1(44)
        DB45 = DB1(45)
        DB46 = DB1(46)
        Dim BB7 As Double = DB1(39)
        Dim BB8 As Double = DB1(40)
        DB52 = DB1(52)
        DB53 = DB1(53)
        DB54 = DB1(54)
        DB55 = DB1(55)
        DB58 = DB1(58)
        DB59 = DB1(59)
        DB60 = DB1(60)
        DB61 = DB1(61)
        DB62 = DB1(62)
        DB63 = DB1(63)
        DB64 = DB1(64)
        DB65 = DB1(65)
        DB66 = DB1(66)
        DB67 = DB1(67)
        DB68 = DB1(68)
        DB69 = DB1(69)
        DB73 = DB1(73)
        DB71 = DB1(71)
        DB72 = DB1(72)
        DB56 = DB1(56)
        DB57 = DB1(57)
        DB77 = DB1(77)
        DB78 = DB1(78)
        DB79 = DB1(79)
        DB80 = DB1(80)
        DB81 = DB1(81)
        DB82 = DB1(82)
        DB83 = DB1(83)
        DB84 = DB1(84)
        DB85 = DB1(85)
        DB86 = DB1(86)
        DB87 = DB1(87)
        DB88 = DB1(88)
        DB89 = DB1(89)
        DB90 = DB1(90)
        DB91 = DB1(91)
        DB92 = DB1(92)

        '         ***   コマの座標原点補正   ***

        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then

            ' The origin correction is worked out once here, since only one point is placed.
            If Instance.RadioButton1.Checked = True Then

                DY1 = 0
                DY2 = 0
                DY3 = 0

            End If

            If Instance.RadioButton2.Checked = True Then

                DY1 = FC1
                DY2 = 0
                DY3 = 0

            End If
        End If

        If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then

            If RadioButton6.Checked = True Then

                DY1 = 0
                DY2 = 0
                DY3 = 0

            End If

            If RadioButton5.Checked = True Then

                DY1 = FC1
                DY2 = 0
                DY3 = 0

            End If
        End If


        ' The offset is rotated and projected exactly as in 軸円, so a label lines up with circles
        ' drawn under the same options.
        DPY1 = DY1
        DPY3 = DY2 * Math.Cos(theta4) - DY3 * Math.Sin(theta4)
        DPY2 = DY2 * Math.Sin(theta4) + DY3 * Math.Cos(theta4)
        DPX1 = DPY1 * Math.Sin(XC2) + DPY3 * Math.Cos(XC2)
        DPX2 = (DPY1 * Math.Cos(XC2) - DPY3 * Math.Sin(XC2)) * Math.Sin(YC2) + DPY2 * Math.Cos(YC2)

        ' The view centres come from TextBox22 and TextBox48 times TANS, replacing the values from
        ' 座標基準, the same as in 軸円.
        YP1 = Instance.TextBox22.Text
        YP2 = Instance.TextBox48.Text

        CTR3 = YP1 * TANS
        CTR4 = CTR3
        CTR5 = YP2 * TANS
        CTR6 = CTR5

        ' 長さ is used directly as x, and the pair (EX1, PY3M) is only rotated by theta4.
        X1 = 長さ
        DY11 = EX1 * Math.Cos(theta4) - PY3M * Math.Sin(theta4)
        DZ11 = EX1 * Math.Sin(theta4) + PY3M * Math.Cos(theta4)
        DX1 = X1 * Math.Sin(XC2) + DY11 * Math.Cos(XC2)
        DZ1 = (X1 * Math.Cos(XC2) - DY11 * Math.Sin(XC2)) * Math.Sin(YC2) + DZ11 * Math.Cos(YC2)

        BMP_LM37_5 = 250
        BMP_LM37_6 = 250

        ' SY1 keeps the base scale. Under RadioButton41 the factor comes from TextBox102. Under
        ' RadioButton46 it comes from TextBox105 or TextBox104, and under RadioButton45 from
        ' TextBox99 or TextBox103, chosen by RadioButton24 or RadioButton21.
        Dim SY1 As Double = SCALE


        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
            If Instance.RadioButton41.Checked = True Then

                SC1 = Instance.TextBox102.Text
                SCALE = SC1 * SY1

            End If
            If Instance.RadioButton46.Checked = True Then
                If Instance.RadioButton24.Checked = True Then

                    SC1 = Instance.TextBox105.Text
                    SCALE = SC1 * SY1

                End If
                If Instance.RadioButton21.Checked = True Then

                    SC1 = Instance.TextBox104.Text
                    SCALE = SC1 * SY1

                End If
            End If
            If Instance.RadioButton45.Checked = True Then
                If Instance.RadioButton24.Checked = True Then

                    SC1 = Instance.TextBox99.Text

                    SCALE = SC1 * SY1

                End If
                If Instance.RadioButton21.Checked = True Then

                    SC1 = Instance.TextBox103.Text

                    SCALE = SC1 * SY1

                End If
            End If
        End If


        ' View selection works as in 軸円: RadioButton33 labels all four views, and otherwise each
        ' view needs one of its listed buttons.
        If Instance.RadioButton33.Checked = True Then
        Else

            If Instance.RadioButton27.Checked = True Then
                GoTo 軸50
            End If
            If Instance.RadioButton28.Checked = True Then
                GoTo 軸50
            End If
            If Instance.RadioButton29.Checked = True Then
                GoTo 軸50
            End If
            If Instance.RadioButton23.Checked = True Then
                GoTo 軸50
            End If
            If Instance.RadioButton32.Checked = True Then
                GoTo 軸50
            End If
            If Instance.RadioButton31.Checked = True Then
                GoTo 軸50
            End If
            If Instance.RadioButton24.Checked = True Then
                GoTo 軸50
            End If

            GoTo 軸60
        End If

軸50:
        ' The upper-left label position uses the same formula as the first chord end in 軸円.
        PX1 = CTR3 + SCALE * (X1 - DPY1)
        PY1 = CTR5 - SCALE * (DY11 - DPY3)

        ' Target choice for this view: RadioButton46 sends the label to PictureBox41 only,
        ' RadioButton45 to PictureBox39 only, and RadioButton41 to PictureBox37 only. With none of
        ' the three checked, all three bitmaps get it.
        If Instance.RadioButton46.Checked = True Then
        Else
            If Instance.RadioButton45.Checked = True Then
            Else
                ' The y is moved down by TANS pixels and narrowed to Single for the DrawString
                ' overload that takes float coordinates.
                gMainコマ用.DrawString(MARK_NO1, font372, Brushes.Black, PX1, CSng(PY1 + TANS))
            End If
        End If
        If Instance.RadioButton41.Checked = True Then
        Else
            If Instance.RadioButton45.Checked = True Then
            Else
                gMainコマ用軸面上.DrawString(MARK_NO1, font372, Brushes.Black, PX1, CSng(PY1 + TANS))
            End If
        End If

        If Instance.RadioButton41.Checked = True Then
        Else
            If Instance.RadioButton46.Checked = True Then
            Else
                gMainコマ用軸面下.DrawString(MARK_NO1, font372, Brushes.Black, PX1, CSng(PY1 + TANS))
            End If
        End If

軸60:


        If Instance.RadioButton33.Checked = True Then
        Else
            If Instance.RadioButton26.Checked = True Then
                GoTo 軸70
            End If
            If Instance.RadioButton28.Checked = True Then
                GoTo 軸70
            End If
            If Instance.RadioButton29.Checked = True Then
                GoTo 軸70
            End If
            If Instance.RadioButton23.Checked = True Then
                GoTo 軸70
            End If
            If Instance.RadioButton30.Checked = True Then
                GoTo 軸70
            End If
            If Instance.RadioButton34.Checked = True Then
                GoTo 軸70
            End If
            If Instance.RadioButton25.Checked = True Then
                GoTo 軸70
            End If

            GoTo 軸80
        End If

軸70:
        ' Lower-left view label. Only PictureBox37 and PictureBox41 are written here, using the
        ' same 46/45/41 skips as above.
        PX3 = CTR3 + SCALE * (X1 - DPY1)
        PY3 = CTR6 - SCALE * (DZ11 - DPY2) + BMP_LM37_6

        If Instance.RadioButton46.Checked = True Then
        Else
            If Instance.RadioButton45.Checked = True Then
            Else
                gMain軸面.DrawString(MARK_NO1, font372, Brushes.Black, PX3, CSng(PY3 + TANS))
            End If
        End If
        If Instance.RadioButton41.Checked = True Then
        Else
            If Instance.RadioButton45.Checked = True Then
            Else
                gMain軸面軸面上.DrawString(MARK_NO1, font372, Brushes.Black, PX3, CSng(PY3 + TANS))
            End If
        End If

軸80:
        If Instance.RadioButton33.Checked = True Then
        Else
            If Instance.RadioButton26.Checked = True Then
                GoTo 軸90
            End If
            If Instance.RadioButton27.Checked = True Then
                GoTo 軸90
            End If
            If Instance.RadioButton29.Checked = True Then
                GoTo 軸90
            End If
            If Instance.RadioButton32.Checked = True Then
                GoTo 軸90
            End If
            If Instance.RadioButton30.Checked = True Then
                GoTo 軸90
            End If
            If Instance.RadioButton35.Checked = True Then
                GoTo 軸90
            End If
            If Instance.RadioButton21.Checked = True Then
                GoTo 軸90
            End If

            GoTo 軸100
        End If

軸90:
        ' Lower-right view label. Its PictureBox37 copy is skipped under RadioButton41 or 46, and
        ' its PictureBox41 copy only under RadioButton41.
        PX5 = CTR4 + SCALE * (DY11 - DPY3) + BMP_LM37_5
        PY5 = CTR6 - SCALE * (DZ11 - DPY2) + BMP_LM37_6

        If Instance.RadioButton41.Checked = True Then
        Else
            If Instance.RadioButton46.Checked = True Then
            Else
                gMain軸中心.DrawString(MARK_NO1, font372, Brushes.Black, PX5, CSng(PY5 + TANS))
            End If
        End If
        If Instance.RadioButton41.Checked = True Then
        Else
            gMain軸中心軸面上.DrawString(MARK_NO1, font372, Brushes.Black, PX5, CSng(PY5 + TANS))
        End If
軸100:

        If Instance.RadioButton33.Checked = True Then
        Else
            If Instance.RadioButton26.Checked = True Then
                GoTo 軸110
            End If
            If Instance.RadioButton27.Checked = True Then
                GoTo 軸110
            End If
            If Instance.RadioButton28.Checked = True Then
                GoTo 軸110
            End If
            If Instance.RadioButton31.Checked = True Then
                GoTo 軸110
            End If
            If Instance.RadioButton34.Checked = True Then
                GoTo 軸110
            End If
            If Instance.RadioButton35.Checked = True Then
                GoTo 軸110
            End If
            If Instance.RadioButton22.Checked = True Then
                GoTo 軸110
            End If

            GoTo 軸118
        End If

軸110:
        ' Upper-right projected view label. It is written to PictureBox37 unless 46 or 45 is
        ' checked, to PictureBox39 unless 41 or 46, and to PictureBox41 unless 41 or 45.
        PX7 = CTR4 + SCALE * (DX1 - DPX1) + BMP_LM37_5
        PY7 = CTR5 - SCALE * (DZ1 - DPX2)

        If Instance.RadioButton46.Checked = True Then
        Else
            If Instance.RadioButton45.Checked = True Then
            Else
                gMain軸円.DrawString(MARK_NO1, font372, Brushes.Black, PX7, CSng(PY7 + TANS))
            End If
        End If
        If Instance.RadioButton41.Checked = True Then
        Else
            If Instance.RadioButton46.Checked = True Then
            Else
                gMain軸円軸面下.DrawString(MARK_NO1, font372, Brushes.Black, PX7, CSng(PY7 + TANS))
            End If
        End If
        If Instance.RadioButton41.Checked = True Then
        Else
            If Instance.RadioButton45.Checked = True Then
            Else
                gMain軸円軸面上.DrawString(MARK_NO1, font372, Brushes.Black, PX7, CSng(PY7 + TANS))
            End If
        End If
軸118:

        SCALE = SCALE / SC1

        ' The Graphics objects and the font are released here, while the text stays in the three
        ' bitmaps.
        gMainコマ用.Dispose()
        gMain軸断面.Dispose()
        gMain軸面.Dispose()
        gMain軸中心.Dispose()
        gMain軸円.Dispose()
        gMainコマ用軸面上.Dispose()
        gMain軸断面軸面上.Dispose()
        gMain軸面軸面上.Dispose()
        gMain軸中心軸面上.Dispose()
        gMain軸円軸面上.Dispose()
        gMainコマ用軸面下.Dispose()
        gMain軸断面軸面下.Dispose()
        gMain軸面軸面下.Dispose()
        gMain軸中心軸面下.Dispose()
        gMain軸円軸面下.Dispose()

        font372.Dispose()

    End Sub

End Class
