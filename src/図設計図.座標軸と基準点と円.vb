' Draws reference geometry onto the picture-box images of 図設計図: axis lines in DrawAxes, the
' reference point P in 基準点, and circles in 円, which 基準点 calls. Each method reads a projection
' array (scale fc17, three angles and a screen origin) and the shared design array from 設計諸元設計. It
' then replaces the screen origin with the two MCS text boxes multiplied by m1. Model points are
' turned in the y–z plane by ﾀﾄｳｴﾝｼﾀ, projected with ＺＳＩＮθｘ and ＺＳＩＮθｙ, and scaled by fc17 from
' that origin. DrawAxes picks the view and zoom text box from radio buttons on this form and on
' the HomeDetailSettings forms, and it leaves several of those buttons changed when it returns.
Partial Public Class 図設計図
    Inherits System.Windows.Forms.Form

#Region "座標軸を描く"
    ''' <summary>
    ''' Lines are drawn through 線画 only while RadioButton17 on HomeDetailSettingsForm is checked. In
    ''' every other case the method computes the projected axis points and then releases its
    ''' resources without drawing.
    ''' </summary>
    Public Sub DrawAxes()

        ' Fifteen Graphics over three picture-box images and four fonts are created here; the
        ' loops at the end dispose all of them.
        Dim gr As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim gv As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim g47 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim g48 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim g49 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim gr1 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox41.Image)
        Dim gv1 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox41.Image)
        Dim g471 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox41.Image)
        Dim g481 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox41.Image)
        Dim g491 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox41.Image)
        Dim gr2 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox39.Image)
        Dim gv2 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox39.Image)
        Dim g472 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox39.Image)
        Dim g482 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox39.Image)
        Dim g492 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox39.Image)
        Dim f As New Font("ＭＳ Ｐゴシック", 8)
        Dim f2 As New Font("ＭＳ Ｐゴシック", 8)
        Dim f3 As New Font("ＭＳ Ｐゴシック", 8)
        Dim f4 As New Font("ＭＳ Ｐゴシック", 8)

        Dim DIRAZ As Double  '方向
        Dim DIRAyz As Double  '方向
        Dim YZSIN77 As Double
        Dim draaz, YZSINTA, THETATAN, X, Z As Double
        Dim 外径, 外径Y, 外径Z, draaz2, YZSINTA2, THETATAN2, X2, Z2 As Double
        Dim DIRAZ3, DIRAyz3, YZSIN773, draaz3, YZSINTA3, THETATAN3, X3, Z3 As Double
        Dim DIRAZ4, DIRAyz4, YZSIN774 As Double
        Dim DIRAZ5, DIRAyz5, YZSIN775, draaz5, YZSINTA5, THETATAN5, X5, Z5 As Double
        Dim 外径2, DIRAyz6, YZSIN776, draaz6, YZSINTA6, THETATAN6, X6, Z6 As Double
        Dim ORGX1, ORGY1, ORGZ1, ORGX2, ORGX3, ORGY3 As Double
        Dim AX0, AX1, AX2, AX3, AX4, AX5 As Single
        Dim AY0, AY1, AY2, AY3, AY4, AY5 As Single
        Dim BY0, BY1, BY2, BY3, BY4, BY5 As Single
        Dim CX0, CX1, CX2, CX3, CX4, CX5 As Single
        Dim AZ0, AZ1, AZ2, AZ3, AZ4, AZ5 As Single
        Dim CY0, CY1, CY2, CY3, CY4, CY5 As Single
        Dim XのMCS, YのMCS As Double
        Dim CH1 As Double
        Dim 拡大率 As Double
        Dim PI As Double = 3.14159265358979       '円周率

        Dim XD(60) As Double
        ' XD is replaced by the array that 座標基準 returns, so its declared size does not limit what
        ' is read. Indices 1, 18, 19, 21 and 25 to 29 are read below.
        XD = 座標基準()

        Dim m1, xd2, fc17, ＺＳＩＮθｘ, ＺＳＩＮθｙ, ﾀﾄｳｴﾝｼﾀ, E1, F1, G1, H1 As Double
        m1 = XD(25)    '倍率
        xd2 = XD(2)
        fc17 = XD(1)
        ＺＳＩＮθｘ = XD(18)
        ＺＳＩＮθｙ = XD(19)
        ﾀﾄｳｴﾝｼﾀ = XD(21)
        E1 = XD(26)          'Ｘ軸基準点のＭＣＳ
        F1 = XD(27)
        G1 = XD(28)          'Ｙ軸基準点のＭＣＳ
        H1 = XD(29)

        Dim GEN_11, m, alf, bta, yp34, pb, sa1, xd63 As Double
        Dim yp50xp46, lb1, ldd, yz, dd As Double
        Dim fc11, myu1, fc12, myu2, mma1, dira1, fc19, myu3 As Double
        Dim 印1S, 印1q, 印2S, 印2q, DIRA3, DIRA4, fc27, myu4 As Double
        Dim 印X, 印Y, 印Z, 印C As Double
        Dim FC40, Myu9, DIRA9, mma9, fc41, myu10, DIRA10, mma10, fc39, myu8, myz, xd47xp44 As Double
        Dim REAr1, G034A, G035A, G036, G037 As Double
        Dim LP, LR, lm, Ln, Lo, Lp2, LE, Lq, Lr2, Ls, LJ, Ly, Lz, J1, Lr1, Yp1 As Double
        Dim c(300) As Double
        ' Of these entries, c(1), c(11), c(17) and c(31) feed the geometry and line lengths
        ' computed further down.
        c = 設計諸元設計.Instance.諸元設計
        GEN_11 = c(11)          '全歯たけ
        m = c(1)                'モジュール
        alf = c(3)             '圧力角
        bta = c(4)             'ねじれ角
        yp34 = c(12)
        pb = c(13)
        sa1 = c(14)
        Dim Yz1 As Double = c(15)
        yp50xp46 = c(16)
        lb1 = c(17)
        ldd = c(18)
        yz = c(19)
        dd = c(20)
        xd63 = c(2)
        fc11 = c(31)
        myu1 = c(32)
        fc12 = c(33)
        myu2 = c(34)
        mma1 = c(35)
        dira1 = c(36)
        fc19 = c(37)
        myu3 = c(38)
        印1S = c(41)
        印1q = c(42)
        印2S = c(43)
        印2q = c(44)
        DIRA3 = c(45)
        DIRA4 = c(46)
        fc27 = c(39)
        myu4 = c(40)
        印X = c(52)
        印Y = c(53)
        印Z = c(54)
        印C = c(55)
        FC40 = c(58)
        Myu9 = c(59)
        DIRA9 = c(60)
        mma9 = c(61)
        fc41 = c(62)
        myu10 = c(63)
        DIRA10 = c(64)
        mma10 = c(65)
        fc39 = c(66)
        myu8 = c(67)
        myz = c(68)
        xd47xp44 = c(69)
        REAr1 = c(73)
        G034A = c(71)
        G035A = c(72)
        G036 = c(56)
        G037 = c(57)

        LP = c(77)
        LR = c(78)
        lm = c(79)
        Ln = c(80)
        Lo = c(81)
        Lp2 = c(82)
        LE = c(83)
        Lq = c(84)
        Lr2 = c(85)
        Ls = c(86)
        LJ = c(87)
        Ly = c(88)
        Lz = c(89)
        J1 = c(90)
        Lr1 = c(91)
        Yp1 = c(92)

        ' Assigning the text to a Double is an implicit conversion, so empty or non-numeric text
        ' raises InvalidCastException. The result times m1 replaces the XD(26) and XD(28) origin;
        ' for example, text 50 with m1 = 2 gives E1 = 100.
        XのMCS = Instance.TextBox22.Text
        YのMCS = Instance.TextBox48.Text
        E1 = XのMCS * m1
        G1 = YのMCS * m1
        ' DIRAZ sets where the axes start along x, either 0 or lb1. RadioButton1/2 choose it under
        ' RadioButton17 and RadioButton6/5 under RadioButton18. DIRAyz and YZSIN77 are 0 in every
        ' branch, and all three stay 0 when no button matches.
        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
            If RadioButton1.Checked = True Then
                DIRAZ = 0
                DIRAyz = 0
                YZSIN77 = 0
            End If
            If RadioButton2.Checked = True Then
                DIRAZ = lb1
                DIRAyz = 0
                YZSIN77 = 0
            End If
        End If
        If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then
            If RadioButton6.Checked = True Then
                DIRAZ = 0
                DIRAyz = 0
                YZSIN77 = 0
            End If
            If RadioButton5.Checked = True Then
                DIRAZ = lb1
                DIRAyz = 0
                YZSIN77 = 0
            End If
        End If
        draaz = DIRAZ
        ' Turn the (y, z) pair by ﾀﾄｳｴﾝｼﾀ, then project with ＺＳＩＮθｘ and ＺＳＩＮθｙ (radians) to screen
        ' X and Z. With ＺＳＩＮθｘ = π/2 and both other angles 0, X equals the input x and Z equals
        ' the input z.
        YZSINTA = DIRAyz * Math.Cos(ﾀﾄｳｴﾝｼﾀ) - YZSIN77 * Math.Sin(ﾀﾄｳｴﾝｼﾀ)
        THETATAN = DIRAyz * Math.Sin(ﾀﾄｳｴﾝｼﾀ) + YZSIN77 * Math.Cos(ﾀﾄｳｴﾝｼﾀ)
        X = draaz * Math.Sin(ＺＳＩＮθｘ) + YZSINTA * Math.Cos(ＺＳＩＮθｘ)
        Z = (draaz * Math.Cos(ＺＳＩＮθｘ) - YZSINTA * Math.Sin(ＺＳＩＮθｘ)) * Math.Sin(ＺＳＩＮθｙ) + THETATAN * Math.Cos(ＺＳＩＮθｙ)

        外径 = GEN_11
        外径Y = 0
        外径Z = 0
        ' The same turn and projection are applied to the X-axis end, which lies GEN_11 along x.
        draaz2 = 外径
        YZSINTA2 = 外径Y * Math.Cos(ﾀﾄｳｴﾝｼﾀ) - 外径Z * Math.Sin(ﾀﾄｳｴﾝｼﾀ)
        THETATAN2 = 外径Y * Math.Sin(ﾀﾄｳｴﾝｼﾀ) + 外径Z * Math.Cos(ﾀﾄｳｴﾝｼﾀ)
        X2 = draaz2 * Math.Sin(ＺＳＩＮθｘ) + YZSINTA2 * Math.Cos(ＺＳＩＮθｘ)
        Z2 = (draaz2 * Math.Cos(ＺＳＩＮθｘ) - YZSINTA2 * Math.Sin(ＺＳＩＮθｘ)) * Math.Sin(ＺＳＩＮθｙ) + THETATAN2 * Math.Cos(ＺＳＩＮθｙ)

        ' The Y-axis end uses length 0.6 · G1 / fc17. Once it is multiplied by fc17 below, it
        ' spans 0.6 of the origin G1 on screen; for example, G1 = 200 gives 120 image units.
        DIRAZ3 = 0
        DIRAyz3 = DIRAyz + 0.6 * G1 / fc17
        YZSIN773 = 0
        draaz3 = DIRAZ3
        YZSINTA3 = DIRAyz3 * Math.Cos(ﾀﾄｳｴﾝｼﾀ) - YZSIN773 * Math.Sin(ﾀﾄｳｴﾝｼﾀ)
        THETATAN3 = DIRAyz3 * Math.Sin(ﾀﾄｳｴﾝｼﾀ) + YZSIN773 * Math.Cos(ﾀﾄｳｴﾝｼﾀ)
        X3 = draaz3 * Math.Sin(ＺＳＩＮθｘ) + YZSINTA3 * Math.Cos(ＺＳＩＮθｘ)
        Z3 = (draaz3 * Math.Cos(ＺＳＩＮθｘ) - YZSINTA3 * Math.Sin(ＺＳＩＮθｘ)) * Math.Sin(ＺＳＩＮθｙ) + THETATAN3 * Math.Cos(ＺＳＩＮθｙ)

        DIRAZ4 = 0
        ' This length uses E1 instead of G1, and it only feeds BY2.
        DIRAyz4 = DIRAyz + 0.6 * E1 / fc17
        YZSIN774 = 0

        DIRAZ5 = 0
        DIRAyz5 = 0
        ' The Z-axis end is built like the Y end, but in the third component.
        YZSIN775 = YZSIN77 + 0.6 * G1 / fc17
        draaz5 = DIRAZ5
        YZSINTA5 = DIRAyz5 * Math.Cos(ﾀﾄｳｴﾝｼﾀ) - YZSIN775 * Math.Sin(ﾀﾄｳｴﾝｼﾀ)
        THETATAN5 = DIRAyz5 * Math.Sin(ﾀﾄｳｴﾝｼﾀ) + YZSIN775 * Math.Cos(ﾀﾄｳｴﾝｼﾀ)
        X5 = draaz5 * Math.Sin(ＺＳＩＮθｘ) + YZSINTA5 * Math.Cos(ＺＳＩＮθｘ)
        Z5 = (draaz5 * Math.Cos(ＺＳＩＮθｘ) - YZSINTA5 * Math.Sin(ＺＳＩＮθｘ)) * Math.Sin(ＺＳＩＮθｙ) + THETATAN5 * Math.Cos(ＺＳＩＮθｙ)

        外径2 = GEN_11
        ' Point 6 starts GEN_11 along x. It carries the Z length turned by angle c(1) in the y–z
        ' plane: the sine part goes to y and the cosine part to z.
        DIRAyz6 = YZSIN775 * Math.Sin(m)
        YZSIN776 = YZSIN775 * Math.Cos(m)
        draaz6 = 外径2
        YZSINTA6 = DIRAyz6 * Math.Cos(ﾀﾄｳｴﾝｼﾀ) - YZSIN776 * Math.Sin(ﾀﾄｳｴﾝｼﾀ)
        THETATAN6 = DIRAyz6 * Math.Sin(ﾀﾄｳｴﾝｼﾀ) + YZSIN776 * Math.Cos(ﾀﾄｳｴﾝｼﾀ)
        X6 = draaz6 * Math.Sin(ＺＳＩＮθｘ) + YZSINTA6 * Math.Cos(ＺＳＩＮθｘ)
        Z6 = (draaz6 * Math.Cos(ＺＳＩＮθｘ) - YZSINTA6 * Math.Sin(ＺＳＩＮθｘ)) * Math.Sin(ＺＳＩＮθｙ) + THETATAN6 * Math.Cos(ＺＳＩＮθｙ)

        ' Every view origin is the single screen origin (E1, G1).
        ORGX1 = E1
        ORGY1 = G1
        ORGX1 = E1
        ORGZ1 = G1
        ORGX2 = E1
        ORGZ1 = G1
        ORGX3 = E1
        ORGY3 = G1

        ' Each series holds Single screen points: 0 is the origin moved by fc17 times the start
        ' offset, 1 is the X end, 2 the Y end, 3 the Z end, 4 a copy of 1, and 5 is point 1 moved
        ' by the Z length turned by c(1). Adding an offset to a y value moves the point down on
        ' the image.
        AX0 = ORGX1 - fc17 * DIRAZ
        AY0 = ORGY1 + fc17 * DIRAyz
        AX0 = ORGX1 - fc17 * DIRAZ
        AZ0 = ORGZ1 + fc17 * YZSIN77
        BY0 = ORGX2 - fc17 * DIRAyz
        AZ0 = ORGZ1 + fc17 * YZSIN77
        CX0 = ORGX3 - fc17 * X
        CY0 = ORGY3 + fc17 * Z

        AX1 = AX0 + fc17 * 外径
        AY1 = AY0
        AX1 = AX0 + fc17 * 外径
        AZ1 = AZ0
        BY1 = BY0
        AZ1 = AZ0
        CX1 = CX0 + fc17 * X2
        CY1 = CY0 - fc17 * Z2

        AX2 = AX0
        AY2 = AY0 - fc17 * DIRAyz3
        AX2 = AX0
        AZ2 = AZ0
        BY2 = BY0 + fc17 * DIRAyz4
        AZ2 = AZ0
        CX2 = CX0 + fc17 * X3
        CY2 = CY0 - fc17 * Z3

        AX3 = AX0
        AY3 = AY0
        AX3 = AX0
        AZ3 = AZ0 - fc17 * YZSIN775
        BY3 = BY0
        AZ3 = AZ0 - fc17 * YZSIN775
        CX3 = CX0 + fc17 * X5
        CY3 = CY0 - fc17 * Z5

        AX4 = AX1
        AY4 = AY1
        AX4 = AX1
        AZ4 = AZ1
        BY4 = BY1
        AZ4 = AZ1
        CX4 = CX1
        CY4 = CY1

        AX5 = AX1 + (AX3 - AX0)
        AY5 = AY1 + (AZ3 - AZ0) * Math.Sin(m)
        AX5 = AX1 + (AX3 - AX0)
        AZ5 = AZ1 + (AZ3 - AZ0) * Math.Cos(m)
        BY5 = BY1 - (AZ3 - AZ0) * Math.Sin(m)
        AZ5 = AZ1 + (AZ3 - AZ0) * Math.Cos(m)
        CX5 = CX0 + fc17 * X6
        CY5 = CY0 - fc17 * Z6

        ' CH1 keeps the unzoomed scale. Each zoom recomputation below can therefore multiply from
        ' CH1 instead of from an fc17 that is already zoomed.
        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then

            CH1 = fc17
            ' Checking RadioButton41 makes the first branch below take 拡大率 from TextBox102. A
            ' later branch that also matches, such as RadioButton45 together with RadioButton24,
            ' overrides that value.
            Instance.RadioButton41.Checked = True

            Instance.RadioButton24.Checked = True


            If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                If Instance.RadioButton41.Checked = True Then
                    拡大率 = Instance.TextBox102.Text
                    fc17 = 拡大率 * CH1
                End If
                If Instance.RadioButton46.Checked = True Then
                    If Instance.RadioButton21.Checked = True Then
                        拡大率 = Instance.TextBox104.Text
                        fc17 = 拡大率 * CH1
                    End If
                End If
                If Instance.RadioButton45.Checked = True Then
                    If Instance.RadioButton24.Checked = True Then
                        拡大率 = Instance.TextBox99.Text
                        fc17 = 拡大率 * CH1
                    End If
                End If
            End If
            If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then
                拡大率 = Instance.TextBox104.Text
                fc17 = 拡大率 * fc17
            End If

            '左側歯底
            Dim xen1(30) As Double

            ' Entries 0 and 3 hold −L and +L with L = 拡大率 · lb1 · 2.5 / fc17. Because fc17 = 拡大率 ·
            ' CH1, the zoom cancels out. For example, 拡大率 2, lb1 10 and CH1 5 give fc17 = 10 and
            ' values −5 and 5, the same as lb1 · 2.5 / CH1.
            xen1(0) = (-(拡大率 / 1)) * lb1 * 2.5 / fc17
            xen1(1) = 0
            xen1(2) = 0
            xen1(3) = (拡大率 / 1) * lb1 * 2.5 / fc17
            xen1(4) = 0
            xen1(5) = 0


            xen1(7) = 0
            xen1(8) = 1
            xen1(9) = 1
            xen1(19) = 0
            Instance.線画(xen1)

            Dim xen2(30) As Double

            xen2(0) = 0
            xen2(1) = (拡大率 / 1) * lb1 * 2.5 / fc17
            xen2(2) = 0
            xen2(3) = 0
            ' Entry 1 gets +L and entry 4 gets −L/3, so this line is shorter on its negative side.
            xen2(4) = (-(拡大率 / 1)) * (1 / 3) * lb1 * 2.5 / fc17
            xen2(5) = 0
            xen2(7) = 0
            xen2(8) = 1
            xen2(9) = 1
            xen2(19) = 0

            Instance.線画(xen2)

            ' These buttons are set before the next recomputation so that a different zoom branch
            ' and view apply to the following group. Moving the assignments after the
            ' recomputation would size the next lines with the previous zoom.
            Instance.RadioButton23.Checked = True
            Instance.RadioButton45.Checked = True

            Instance.RadioButton24.Checked = True

            HomeDetailSettings2Form.Instance.RadioButton58.Checked = True

            If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                If Instance.RadioButton41.Checked = True Then
                    拡大率 = Instance.TextBox102.Text
                    fc17 = 拡大率 * CH1
                End If
                If Instance.RadioButton46.Checked = True Then
                    If Instance.RadioButton21.Checked = True Then
                        拡大率 = Instance.TextBox104.Text
                        fc17 = 拡大率 * CH1
                    End If
                End If
                If Instance.RadioButton45.Checked = True Then
                    If Instance.RadioButton24.Checked = True Then
                        拡大率 = Instance.TextBox99.Text
                        fc17 = 拡大率 * CH1
                    End If
                End If
            End If
            Dim xen4(30) As Double

            xen4(0) = 0 '左下歯底法線
            xen4(1) = 0
            xen4(2) = 0
            ' AY0 − AY2 is fc17 · DIRAyz3 at the unzoomed scale, which is 0.6 · G1. Dividing by
            ' the current fc17 turns it back into model length; for example, G1 = 200 and fc17 = 4
            ' give lb1 + 30.
            xen4(3) = lb1 + (AY0 - AY2) / fc17
            xen4(4) = 0
            xen4(5) = 0
            xen4(7) = 0
            xen4(8) = 1
            xen4(9) = 0
            xen4(19) = 0
            Instance.線画(xen4)

            Dim xen5(30) As Double

            xen5(0) = 0

            ' This is the same 0.6 · G1 length at the current scale, placed alone in entry 1.
            xen5(1) = (AY0 - AY2) / fc17
            xen5(2) = 0
            xen5(3) = 0
            xen5(4) = 0
            xen5(5) = 0
            xen5(7) = 0
            xen5(8) = 1
            xen5(9) = 0
            xen5(19) = 0
            Instance.線画(xen5)
            Instance.RadioButton23.Checked = True
            Instance.RadioButton41.Checked = True
            gr.Dispose()
            f.Dispose()

            ' RadioButton25 is checked ahead of the recomputation, so the right-side group is
            ' drawn with the zoom it selects.
            Instance.RadioButton25.Checked = True

            If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                If Instance.RadioButton41.Checked = True Then
                    拡大率 = Instance.TextBox102.Text
                    fc17 = 拡大率 * CH1
                End If
                If Instance.RadioButton46.Checked = True Then
                    If Instance.RadioButton21.Checked = True Then
                        拡大率 = Instance.TextBox104.Text
                        fc17 = 拡大率 * CH1
                    End If
                End If
                If Instance.RadioButton45.Checked = True Then
                    If Instance.RadioButton24.Checked = True Then
                        拡大率 = Instance.TextBox99.Text
                        fc17 = 拡大率 * CH1
                    End If
                End If
            End If
            If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then
                拡大率 = Instance.TextBox104.Text
                fc17 = 拡大率 * CH1
            End If

            '右側歯底
            Dim xen6(30) As Double

            ' The right-side root line has the same length rule as the left side, so its size also
            ' does not change with 拡大率.
            xen6(0) = (-(拡大率 / 1)) * lb1 * 2.5 / fc17
            xen6(1) = 0
            xen6(2) = 0
            xen6(3) = (拡大率 / 1) * lb1 * 2.5 / fc17
            xen6(4) = 0
            xen6(5) = 0
            xen6(7) = 0
            xen6(8) = 1
            xen6(9) = 1
            xen6(19) = 0
            Instance.線画(xen6)
            Dim xen3(30) As Double
            xen3(0) = 0 '右下歯底法線
            xen3(1) = 0
            ' The right normal is sized from fc11 (c(31)) instead of lb1. Entry 2 gets +K and
            ' entry 5 gets −K, with K = 拡大率 · fc11 · 2.5 / fc17.
            xen3(2) = (拡大率 / 1) * fc11 * 2.5 / fc17
            xen3(3) = 0
            xen3(4) = 0
            xen3(5) = (-(拡大率 / 1)) * fc11 * 2.5 / fc17
            xen3(7) = 0
            xen3(8) = 1
            xen3(9) = 1
            xen3(19) = 0
            Instance.線画(xen3)
            Instance.RadioButton23.Checked = True
            g47.Dispose()
            f2.Dispose()

            ' RadioButton46 and RadioButton21 are checked together so that the middle zoom branch
            ' below takes 拡大率 from TextBox104.
            Instance.RadioButton46.Checked = True

            Instance.RadioButton21.Checked = True
            HomeDetailSettings2Form.Instance.RadioButton57.Checked = True

            If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
                If Instance.RadioButton41.Checked = True Then
                    拡大率 = Instance.TextBox102.Text
                    fc17 = 拡大率 * CH1
                End If
                If Instance.RadioButton46.Checked = True Then
                    If Instance.RadioButton21.Checked = True Then
                        拡大率 = Instance.TextBox104.Text
                        fc17 = 拡大率 * CH1
                    End If
                End If
                If Instance.RadioButton45.Checked = True Then
                    If Instance.RadioButton24.Checked = True Then
                        拡大率 = Instance.TextBox99.Text
                        fc17 = 拡大率 * CH1
                    End If
                End If
            End If
            Dim xen7(30) As Double
            xen7(0) = 0
            xen7(1) = 0
            xen7(2) = 0
            xen7(3) = 0
            ' This is half the usual length, 拡大率 / 2 · lb1 · 2.5 / fc17, stored in entry 4 here
            ' and in entry 2 of xen8. Every other coordinate entry is 0.
            xen7(4) = 拡大率 / 2 * lb1 * 2.5 / fc17
            xen7(5) = 0
            xen7(7) = 0
            xen7(8) = 1
            xen7(9) = 0
            xen7(19) = 0
            Instance.線画(xen7)


            Dim xen8(30) As Double
            xen8(0) = 0
            xen8(1) = 0
            xen8(2) = 拡大率 / 2 * lb1 * 2.5 / fc17
            xen8(3) = 0
            xen8(4) = 0
            xen8(5) = 0
            xen8(7) = 0
            xen8(8) = 1
            xen8(9) = 0
            xen8(19) = 0
            Instance.線画(xen8)
            ' RadioButton23 and RadioButton41 stay checked after the method returns, which is the
            ' state later callers see.
            Instance.RadioButton23.Checked = True
            Instance.RadioButton41.Checked = True


        End If
        ' CH1 is 0 when the RadioButton17 block did not run, so fc17 ends at 0 in that case.
        fc17 = CH1
        ' Every Graphics and Font created at the top of the method is disposed here.
        For Each gx As Graphics In New Graphics() {gr, gv, g47, g48, g49, gr1, gv1, g471, g481, g491, gr2, gv2, g472, g482, g492}
            gx.Dispose()
        Next
        For Each fx As Font In New Font() {f, f2, f3, f4}
            fx.Dispose()
        Next
    End Sub
#End Region

#Region "基準点を描く"
    ''' <summary>
    ''' Places a circle of radius 1 at design entries 17 to 19 in colour code 0 (black). Flag 10 is
    ''' set to 1 so 円 scales the radius by m1 instead of the zoomed fc17. The label Ｐ is then placed
    ''' at the same coordinates.
    ''' </summary>
    Public Sub 基準点()

        '    ''基準点P
        Dim xen(12) As Double
        Dim s(300) As Double
        s = 設計諸元設計.Instance.諸元設計
        xen(0) = s(17)
        xen(1) = s(18)
        xen(2) = s(19)
        xen(3) = 1
        xen(8) = 1
        xen(10) = 1
        Instance.円(xen)
        Dim moji(12) As Object
        moji(0) = s(17)
        moji(1) = s(18)
        moji(2) = s(19)
        moji(3) = "Ｐ"
        moji(8) = 1
        Instance.文字(moji)
    End Sub
#End Region

#Region "円を描く"
    ''' <summary>
    ''' Draws one circle on PictureBox37's image. XEN(0..2) is the centre in model units, XEN(3) the
    ''' radius, XEN(4) a colour code, and XEN(10) = 1 makes the radius ignore the zoom. The centre
    ''' is placed at E1 + fc17 · x and G1 − fc17 · y, measured from the axis start that the radio
    ''' buttons choose.
    ''' </summary>
    Public Sub 円(ByVal XEN() As Double)

        Dim APX As Integer  '作業用座標（X座標）
        Dim APY As Integer  '作業用座標（Y座標）
        Dim SINR1 As Single  '円の半径
        Dim SINR2 As Single  '線の色
        Dim TANIを0とする As Single

        '原点オフセット
        Dim OFFX As Single = XEN(0)     '原点オフセット量（X座標）
        Dim OFFY As Single = XEN(1)     '原点オフセット量（Y座標）
        Dim OFFZ As Single = XEN(2)     '原点オフセット量（Z座標）
        SINR1 = XEN(3)
        SINR2 = XEN(4)
        TANIを0とする = XEN(10)
        Dim gr As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim gv As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim g47 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim g48 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim g49 As Graphics = Graphics.FromImage(図設計図.Instance.PictureBox37.Image)
        Dim f As New Font("ＭＳ Ｐゴシック", 8)

        Dim DIRAZ As Double  '方向
        Dim DIRAyz As Double  '方向
        Dim YZSIN77 As Double
        Dim draaz, YZSINTA, THETATAN, X, Z As Double
        Dim XのMCS, YのMCS As Double
        Dim px As Double  'Ｘ軸仮想中間点オフセット
        Dim py As Double  'Ｙ軸仮想中間点オフセット
        Dim pz As Double  'z軸仮想中間点オフセット
        Dim smx As Double  '３Ｄ表示　X軸座標
        Dim smy As Double  '３Ｄ表示　Y軸座標
        Dim 拡大率 As Double
        Dim PI2 As Double
        Dim ずらしX As Integer
        Dim ずらしY As Integer
        Dim 直径 As Integer
        Dim applx As Integer  'ＡＰＴＬⅡ座標
        Dim apply As Integer  'ＡＰＴＬⅡ座標
        Dim APX2 As Integer
        Dim APY2 As Integer
        Dim PI As Double = 3.14159265358979       '円周率

        Dim LD(60) As Double
        LD = ホーム.Instance.解析設定
        Dim CHK値 As Double
        CHK値 = LD(5)                  '寸法値
        Dim イ(60) As Double
        イ = 設定歯車設定.Instance.歯車設定
        Dim DIRAS As Double
        Dim DIRA2 As Double
        DIRAS = イ(11)         '標準側
        DIRA2 = イ(21)            '左右1面
        Dim XD(60) As Double
        ' Here the projection array comes from 図解析図's 座標基準, not from the one DrawAxes reads.
        XD = 図解析図.Instance.座標基準

        Dim m1, fc17, ＺＳＩＮθｘ, ＺＳＩＮθｙ, ﾀﾄｳｴﾝｼﾀ, E1, F1, G1, H1 As Double
        m1 = XD(25)    '倍率
        fc17 = XD(1)
        ＺＳＩＮθｘ = XD(18)
        ＺＳＩＮθｙ = XD(19)
        ﾀﾄｳｴﾝｼﾀ = XD(21)
        E1 = XD(26)          'Ｘ軸基準点のＭＣＳ
        F1 = XD(27)
        G1 = XD(28)          'Ｙ軸基準点のＭＣＳ
        H1 = XD(29)

        Dim GEN_11, m, alf, bta, yp34, pb, sa1, xd63 As Double
        Dim yp50xp46, lb1, ldd, yz, dd As Double
        Dim fc11, myu1, fc12, myu2, mma1, dira1, fc19, myu3 As Double
        Dim 印1S, 印1q, 印2S, 印2q, DIRA3, DIRA4, fc27, myu4 As Double
        Dim 印X, 印Y, 印Z, 印C As Double
        Dim FC40, Myu9, DIRA9, mma9, fc41, myu10, DIRA10, mma10, fc39, myu8, myz, xd47xp44 As Double
        Dim REAr1, G034A, G035A, G036, G037 As Double
        Dim LP, LR, lm, Ln, Lo, Lp2, LE, Lq, Lr2, Ls, LJ, Ly, Lz, J1, Lr1, Yp1 As Double
        Dim c(300) As Double     '変速基準設計

        c = 設計諸元設計.Instance.諸元設計
        GEN_11 = c(11)          '全歯たけ
        m = c(1)                'モジュール
        alf = c(3)             '圧力角
        bta = c(4)             'ねじれ角

        yp34 = c(12)
        pb = c(13)           'ピッチ円直径
        sa1 = c(14)          '山高さ係数１
        Dim Yz1 As Double = c(15)
        yp50xp46 = c(16)
        lb1 = c(17)
        ldd = c(18)
        yz = c(19)
        dd = c(20)
        xd63 = c(2)
        fc11 = c(31)
        myu1 = c(32)
        fc12 = c(33)
        myu2 = c(34)
        mma1 = c(35)
        dira1 = c(36)
        fc19 = c(37)
        myu3 = c(38)
        印1S = c(41)
        印1q = c(42)
        印2S = c(43)
        印2q = c(44)
        DIRA3 = c(45)
        DIRA4 = c(46)
        fc27 = c(39)
        myu4 = c(40)
        印X = c(52)
        印Y = c(53)
        印Z = c(54)
        印C = c(55)
        FC40 = c(58)
        Myu9 = c(59)
        DIRA9 = c(60)
        mma9 = c(61)
        fc41 = c(62)
        myu10 = c(63)
        DIRA10 = c(64)
        mma10 = c(65)
        fc39 = c(66)
        myu8 = c(67)
        myz = c(68)
        xd47xp44 = c(69)
        REAr1 = c(73)
        G034A = c(71)
        G035A = c(72)
        G036 = c(56)
        G037 = c(57)

        LP = c(77)
        LR = c(78)
        lm = c(79)
        Ln = c(80)
        Lo = c(81)
        Lp2 = c(82)
        LE = c(83)
        Lq = c(84)
        Lr2 = c(85)
        Ls = c(86)
        LJ = c(87)
        Ly = c(88)
        Lz = c(89)
        J1 = c(90)
        Lr1 = c(91)
        Yp1 = c(92)

        ' The RadioButton1/2 test runs once unconditionally and again under RadioButton17. The
        ' RadioButton18 pair is tested last, so it wins whenever it matches.
        If Instance.RadioButton1.Checked = True Then
            DIRAZ = 0
            DIRAyz = 0
            YZSIN77 = 0
        End If
        If Instance.RadioButton2.Checked = True Then
            DIRAZ = lb1
            DIRAyz = 0
            YZSIN77 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
            If Instance.RadioButton1.Checked = True Then
                DIRAZ = 0
                DIRAyz = 0
                YZSIN77 = 0
            End If
            If Instance.RadioButton2.Checked = True Then
                DIRAZ = lb1
                DIRAyz = 0
                YZSIN77 = 0
            End If
        End If
        If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then
            If Instance.RadioButton6.Checked = True Then
                DIRAZ = 0
                DIRAyz = 0
                YZSIN77 = 0
            End If
            If Instance.RadioButton5.Checked = True Then
                DIRAZ = lb1
                DIRAyz = 0
                YZSIN77 = 0
            End If
        End If
        draaz = DIRAZ
        YZSINTA = DIRAyz * Math.Cos(ﾀﾄｳｴﾝｼﾀ) - YZSIN77 * Math.Sin(ﾀﾄｳｴﾝｼﾀ)
        THETATAN = DIRAyz * Math.Sin(ﾀﾄｳｴﾝｼﾀ) + YZSIN77 * Math.Cos(ﾀﾄｳｴﾝｼﾀ)

        X = draaz * Math.Sin(ＺＳＩＮθｘ) + YZSINTA * Math.Cos(ＺＳＩＮθｘ)
        Z = (draaz * Math.Cos(ＺＳＩＮθｘ) - YZSINTA * Math.Sin(ＺＳＩＮθｘ)) * Math.Sin(ＺＳＩＮθｙ) + THETATAN * Math.Cos(ＺＳＩＮθｙ)

        ' These text boxes use the same implicit conversion as DrawAxes. F1 and H1 copy E1 and G1,
        ' so both origin pairs share one point.
        XのMCS = Instance.TextBox22.Text
        YのMCS = Instance.TextBox48.Text
        E1 = XのMCS * m1
        F1 = E1
        G1 = YのMCS * m1
        H1 = G1
        px = OFFX
        ' The centre offset goes through the same ﾀﾄｳｴﾝｼﾀ turn and projection as the axis points;
        ' smx and smy hold its projected position.
        py = OFFY * Math.Cos(ﾀﾄｳｴﾝｼﾀ) - OFFZ * Math.Sin(ﾀﾄｳｴﾝｼﾀ)
        pz = OFFY * Math.Sin(ﾀﾄｳｴﾝｼﾀ) + OFFZ * Math.Cos(ﾀﾄｳｴﾝｼﾀ)
        smx = px * Math.Sin(ＺＳＩＮθｘ) + py * Math.Cos(ＺＳＩＮθｘ)
        smy = (px * Math.Cos(ＺＳＩＮθｘ) - py * Math.Sin(ＺＳＩＮθｘ)) * Math.Sin(ＺＳＩＮθｙ) + pz * Math.Cos(ＺＳＩＮθｙ)
        ' 拡大率 comes from TextBox102 or TextBox104 depending on the option. If neither option is
        ' checked, it stays 0 and fc17 becomes 0, so the circle is centred on (E1, G1) whatever
        ' its offset.
        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
            拡大率 = Instance.TextBox102.Text
        End If
        If HomeDetailSettingsForm.Instance.RadioButton18.Checked = True Then
            拡大率 = Instance.TextBox104.Text
        End If
        fc17 = 拡大率 * fc17
        ' With flag 1 the radius is m1 per model unit and does not follow the zoom. With any other
        ' value it scales with fc17, like the centre.
        If TANIを0とする = 1 Then
            PI2 = m1
        Else
            PI2 = fc17
        End If
        ずらしX = 250
        ずらしY = 250
        ' DrawEllipse takes a bounding box, so the centre minus the radius gives its top-left
        ' corner, and CInt rounds halves to even. For example, E1 300, fc17 10, px 2, draaz 0, PI2
        ' 10 and radius 1 give APX = 310 and 直径 = 20, so the centre is at 320.
        APX = CInt(E1 + fc17 * (px - draaz) - PI2 * SINR1)
        APY = CInt(G1 - fc17 * (py - YZSINTA) - PI2 * SINR1)
        直径 = CInt(PI2 * 2 * SINR1)
        ' Colour codes are 0 black, 1 blue, 2 green, 3 cyan, 4 red and 5 magenta; any other value
        ' is black. SINR2 is a Single, so a code such as 1.5 also falls to black.
        If SINR2 = 0 Then
            gr.DrawEllipse(Pens.Black, APX, APY, 直径, 直径)
        ElseIf SINR2 = 1 Then
            gr.DrawEllipse(Pens.Blue, APX, APY, 直径, 直径)
        ElseIf SINR2 = 2 Then
            gr.DrawEllipse(Pens.Green, APX, APY, 直径, 直径)
        ElseIf SINR2 = 3 Then
            gr.DrawEllipse(Pens.Cyan, APX, APY, 直径, 直径)
        ElseIf SINR2 = 4 Then
            gr.DrawEllipse(Pens.Red, APX, APY, 直径, 直径)
        ElseIf SINR2 = 5 Then
            gr.DrawEllipse(Pens.Magenta, APX, APY, 直径, 直径)
        Else
            gr.DrawEllipse(Pens.Black, APX, APY, 直径, 直径)
        End If
        ' These positions use the z parts (pz, THETATAN) and the fixed 250-unit shifts ずらしX and
        ' ずらしY.
        applx = CInt(E1 + fc17 * (px - draaz) - PI2 * SINR1)
        apply = CInt(H1 - fc17 * (pz - THETATAN) - PI2 * SINR1 + ずらしY)
        APX2 = CInt(F1 + fc17 * (py - YZSINTA) - PI2 * SINR1 + ずらしX)
        APY2 = CInt(H1 - fc17 * (pz - THETATAN) - PI2 * SINR1 + ずらしY)
        APX2 = CInt(F1 + fc17 * (py - YZSINTA) - PI2 * SINR1 + ずらしX)
        APY2 = CInt(H1 - fc17 * (pz - THETATAN) - PI2 * SINR1)
        fc17 = fc17 / 拡大率
        ' All five Graphics and the font created here are released before the method returns.
        gr.Dispose()
        g47.Dispose()
        gv.Dispose()
        g48.Dispose()
        g49.Dispose()
        f.Dispose()
    End Sub
#End Region
End Class
