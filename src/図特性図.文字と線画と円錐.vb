' Draws labels, line segments and cone surfaces into four picture-box bitmaps that show the same
' 3D geometry as an X–Y view, an X–Z view, a Y–Z view and a turned, tilted 3D view. Each method
' pulls the current settings arrays from shared Instance objects and from 座標基準. It then rotates
' each input point about the X axis by DD, and for the 3D view also turns it by AA and tilts it by
' BB. Pixel positions are measured from the point (0, 0, Y2_1) after the same rotations, placed at
' 80 × ZSY pixels and scaled by ASX, with screen Y inverted. Each call opens its own Graphics
' objects, draws on top of what the bitmaps already hold and disposes them, and nothing here
' clears the bitmaps.
Partial Public Class 図特性図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places one string at a 3D point on the views MUKI selects. XMOJI must hold at least five
    ''' items: X, Y, Z, the text, and the target (0 = all four views, 1 = X–Y, 2 = X–Z, 3 = Y–Z).
    ''' Items are converted implicitly from Object, so a value that cannot become a Single or String
    ''' throws. Any other target value draws nothing.
    ''' </summary>
    Public Sub 文字(ByVal XMOJI As Object())

        Dim XX As Single                'X座標
        Dim YY As Single                'Y座標
        Dim CM As Single                'Z座標
        Dim MOJI As String              '展開する文字列
        Dim MUKI As Single              '描画先 (0:全図, 1-3:各投影図)
        Dim gra2 As Graphics            '座標基準用グラフィック変数

        '文字列ごとのデータ解析
        XX = XMOJI(0)                   '座標基準用データ（X座標）
        YY = XMOJI(1)                   '座標基準用データ（Y座標）
        CM = XMOJI(2)                   '座標基準用データ（Z座標）
        MOJI = XMOJI(3)                 '文字列
        MUKI = XMOJI(4)                 '描画先

        'グラフィック変数をビットマップへ設定
        gra2 = Graphics.FromImage(PictureBox5.Image)
        ' Each Graphics draws straight into a picture box's Image, so PictureBox5 to PictureBox8
        ' must each already hold an image, and the text is added to whatever is already there.
        Dim g1 As Graphics = Graphics.FromImage(PictureBox6.Image)
        Dim g2 As Graphics = Graphics.FromImage(PictureBox7.Image)
        Dim g3 As Graphics = Graphics.FromImage(PictureBox8.Image)

        Dim FNT As New Font("ＭＳ Ｐゴシック", 8)

        '座標・力学条件・歯車要素・歯車設定データ定義
        Dim PAI As Double
        Dim X(60) As Double                     '座標データ配列
        Dim KI(60) As Double                    '設計条件データ配列
        Dim FX(60) As Double                    '歯車設定データ配列
        Dim GENS(300) As Double                 '歯車・歯車設定諸元データ配列

        Dim CS As Double                        '旋回状態の係数
        Dim CX1, CY1, CZ1 As Double             'カーソルの座標
        Dim CX2, CZ2 As Double                  '旋回後のカーソルの座標

        '歯車諸元データ
        Dim G_P As Double                       'ピッチ直径
        Dim G_WIDE As Double
        Dim RS As Double
        Dim G_HASU As Double                    '歯数
        Dim X3, Y3, Z3, II, Y1_1, RW1, SR, JJ, X11, Y12, Y2_1, Z2_0, X2_1 As Double
        Dim CZ21, CY22, CZ12, CX22, CY21, CX12, HH, GG As Double
        Dim X4, Y4, SKX, SKY, EE, FF As Double
        Dim Y1_2, X12, Y2_2, Y3_1, X3_1, Z3_1, Y3_3, X3_2, Y3_2, Z3_2 As Double
        Dim X4_1, Y4_1, Z4_1, X4_2, Y4_2, Z4_3, Z2_1, Y2_3, Z2_2, Y2_4 As Double
        Dim XS1, YS1, ZS1, XS2, YS2, ZS2, T11, T12, T13, SK1, T21, T22, T23, SK2, T31, Z4_4 As Double

        '座標計算データ
        Dim M_TH As Double                      '俯角目盛りの傾斜角
        Dim YMEM As Double                      '目盛り表示数目盛り幅(Y方向)
        Dim ASX As Double                       'Ｘ軸座標
        Dim ZSY As Double                       'Ｚ軸座標
        Dim ZUKXC As Double                     '図形の表示位置X座標
        Dim ZUKYC As Double                     '図形の表示位置Y座標
        Dim AA, BB, DD, KK, LL As Double

        Dim RDO, YDO, ZDO, VDO, YDO2, ZDO2, XDO3, ZDO3 As Double
        Dim CR, SX, SXD, TA1 As Double

        PAI = 3.14159265358979

        'カーソルデータ取得
        ReDim KI(60)
        ' The returned array replaces the one just sized by ReDim, so every index read below must
        ' exist in what 解析設定 returns; the same holds for FX, X and GENS.
        KI = ホーム.Instance.解析設定()
        CS = KI(5)

        '歯車設定データ取得
        ReDim FX(60)
        FX = 設定歯車設定.Instance.歯車設定()
        M_TH = FX(11)                               '表示されている目盛り間隔（角度）
        YMEM = FX(21)                               '目盛り表示数目盛り幅(Y)

        '座標基準データ取得
        ReDim X(60)
        ' X supplies the view parameters. ASX is the pixel scale, AA and BB are the turn and tilt
        ' for the 3D view, DD is the rotation about the X axis applied to every point, and ZSY is
        ' the base for the pixel origin and the text offset.
        X = 座標基準()
        ZSY = X(25)                                 '座標基準用データ（Z軸座標）
        ASX = X(1)                                  '座標基準用データ（X軸座標）
        AA = X(18)
        BB = X(19)
        DD = X(21)
        ZUKXC = X(26)                               '図形の表示位置（オフセット距離）
        ZUKYC = X(27)                               '図形の表示位置（オフセット距離）
        KK = X(28)
        LL = X(29)

        '歯車要素データ取得
        ReDim GENS(300)
        GENS = 設計諸元設計.Instance.諸元設計()
        G_P = GENS(11)                              'ピッチ直径
        X3 = GENS(1)
        Y3 = GENS(3)
        Z3 = GENS(4)
        II = GENS(12)
        Y1_1 = GENS(13)
        RW1 = GENS(14)
        SR = GENS(15)
        JJ = GENS(16)
        X11 = GENS(17)
        Y12 = GENS(18)
        Y2_1 = GENS(19)
        Z2_0 = GENS(20)
        X2_1 = GENS(2)

        CZ21 = GENS(31)
        CY22 = GENS(32)
        CZ12 = GENS(33)
        CX22 = GENS(34)
        CY21 = GENS(35)
        CX12 = GENS(36)

        HH = GENS(37)
        GG = GENS(38)

        G_WIDE = GENS(41)
        RS = GENS(42)
        X4 = GENS(43)
        Y4 = GENS(44)
        SKX = GENS(45)
        SKY = GENS(46)
        EE = GENS(39)
        FF = GENS(40)
        G_HASU = GENS(52)                           '歯数
        Y1_2 = GENS(53)
        X12 = GENS(54)
        Y2_2 = GENS(55)
        Y3_1 = GENS(58)
        X3_1 = GENS(59)
        Z3_1 = GENS(60)
        Y3_3 = GENS(61)
        X3_2 = GENS(62)
        Y3_2 = GENS(63)
        Z3_2 = GENS(64)
        X4_1 = GENS(65)
        Y4_1 = GENS(66)
        Z4_1 = GENS(67)
        X4_2 = GENS(68)
        Y4_2 = GENS(69)
        Z4_3 = GENS(73)
        Z2_1 = GENS(71)
        Y2_3 = GENS(72)
        Z2_2 = GENS(56)
        Y2_4 = GENS(57)

        XS1 = GENS(77)
        YS1 = GENS(78)
        ZS1 = GENS(79)
        XS2 = GENS(80)
        YS2 = GENS(81)
        ZS2 = GENS(82)
        T11 = GENS(83)
        T12 = GENS(84)
        T13 = GENS(85)
        SK1 = GENS(86)
        T21 = GENS(87)
        T22 = GENS(88)
        T23 = GENS(89)
        SK2 = GENS(90)
        T31 = GENS(91)
        Z4_4 = GENS(92)

        '原点の回転
        RDO = 0
        YDO = 0
        ' The reference origin is the point (0, 0, Y2_1). It goes through the same rotations as
        ' the text point, so subtracting it below keeps that point fixed at the pixel origin
        ' whatever the angles are.
        ZDO = Y2_1
        VDO = RDO

        ' Rotation about the X axis by DD mixes Y and Z and leaves X as it is. With DD = π/2 the
        ' origin (0, 0, Y2_1) goes to Y = −Y2_1, Z = 0, up to rounding.
        YDO2 = YDO * Math.Cos(DD) - ZDO * Math.Sin(DD)
        ZDO2 = YDO * Math.Sin(DD) + ZDO * Math.Cos(DD)

        ' 3D projection: the screen X is the horizontal component after turning by AA. The screen
        ' vertical is the other horizontal component tilted by BB, plus Z times cos BB. With AA =
        ' π/2 and BB = 0, the screen X is the point's X and the vertical is its rotated Z.
        XDO3 = VDO * Math.Sin(AA) + YDO2 * Math.Cos(AA)
        ZDO3 = (VDO * Math.Cos(AA) - YDO2 * Math.Sin(AA)) * Math.Sin(BB) + ZDO2 * Math.Cos(BB)

        '基準座標算出用データ
        ZUKXC = 80 * ZSY
        ZUKYC = ZUKXC
        KK = 80 * ZSY
        LL = KK

        '文字位置の回転
        CX1 = XX
        CY1 = YY * Math.Cos(DD) - CM * Math.Sin(DD)
        CZ1 = YY * Math.Sin(DD) + CM * Math.Cos(DD)
        CX2 = CX1 * Math.Sin(AA) + CY1 * Math.Cos(AA)
        CZ2 = (CX1 * Math.Cos(AA) - CY1 * Math.Sin(AA)) * Math.Sin(BB) + CZ1 * Math.Cos(BB)

        ' With CR = 1, multiplying ASX here and dividing it at the end leave the scale unchanged.
        ' SX is ASX scaled by G_P / 50, so ASX = 4 and G_P = 100 give SX = 8.
        CR = 1      '倍率
        ASX = CR * ASX
        SX = ASX / CR
        SXD = 50
        SX = SX * G_P / SXD

        TA1 = 1 * SX

        ' Pixel = origin + ASX × (point − reference origin), and Y is subtracted because bitmap
        ' rows grow downward. With ZSY = 2, ASX = 10, CX1 = 3 and CY1 − YDO2 = 1, the pixel is
        ' (190, 150), and the text top goes 2 rows lower at 152. CInt rounds to the nearest
        ' integer and throws OverflowException past the Integer range.
        If MUKI = 0 Or MUKI = 1 Then
            Dim IX1 As Integer = CInt(ZUKXC + ASX * (CX1 - VDO))
            Dim IY1 As Integer = CInt(KK - ASX * (CY1 - YDO2))
            gra2.DrawString(MOJI, FNT, Brushes.Black, IX1, CSng(IY1 + ZSY))
        End If

        ' X–Z view: the same X as above, with the rotated Z taking the place of Y and measured
        ' against LL.
        If MUKI = 0 Or MUKI = 2 Then
            Dim IX2 As Integer = CInt(ZUKXC + ASX * (CX1 - VDO))
            Dim IY2 As Integer = CInt(LL - ASX * (CZ1 - ZDO2))
            g1.DrawString(MOJI, FNT, Brushes.Black, IX2, CSng(IY2 + ZSY))
        End If

        ' Y–Z view: the rotated Y becomes the horizontal axis, starting from ZUKYC.
        If MUKI = 0 Or MUKI = 3 Then
            Dim IX3 As Integer = CInt(ZUKYC + ASX * (CY1 - YDO2))
            Dim IY3 As Integer = CInt(LL - ASX * (CZ1 - ZDO2))
            g2.DrawString(MOJI, FNT, Brushes.Black, IX3, CSng(IY3 + ZSY))
        End If

        '立体図
        If MUKI = 0 Then
            ' The 3D view is drawn only when MUKI is 0, using the projected CX2, CZ2 measured from
            ' the projected origin.
            Dim IX4 As Integer = CInt(ZUKYC + ASX * (CX2 - XDO3))
            Dim IY4 As Integer = CInt(KK - ASX * (CZ2 - ZDO3))
            g3.DrawString(MOJI, FNT, Brushes.Black, IX4, CSng(IY4 + ZSY))
        End If

        ASX = ASX / CR

        ' Disposing releases only the Graphics objects; the bitmaps keep the drawn text.
        gra2.Dispose()
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        FNT.Dispose()

    End Sub

    ''' <summary>
    ''' Draws one segment from a first point to a second on all four views. XSEN needs at least 16
    ''' items: 0–2 and 3–5 are the two ends, 6 is the shortening fraction CCM, and 10–15 hold a
    ''' third and fourth point. Values are narrowed from Double to Single on assignment.
    ''' </summary>
    Public Sub 線画(ByVal XSEN As Double())

        Dim XX As Single                    '第1点（X座標）
        Dim YY As Single                    '第1点（Y座標）
        Dim CM As Single                    '第1点（Z座標）
        Dim ZZ As Single                    '第2点（X座標）
        Dim M11 As Single                   '第2点（Y座標）
        Dim M21 As Single                   '第2点（Z座標）
        Dim Y11 As Single                   '第3点（X座標）
        Dim Y21 As Single                   '第3点（Y座標）
        Dim Z11 As Single                   '第3点（Z座標）
        Dim Z21 As Single                   '第4点（X座標）
        Dim LNS As Single                   '第4点（Y座標）
        Dim ZZ4 As Single                   '第4点（Z座標）
        Dim CCM As Single                   '線の短縮率
        Dim CSM As Single
        Dim gra2 As Graphics                '座標基準用グラフィック変数

        '線画データ解析
        XX = XSEN(0)
        YY = XSEN(1)
        CM = XSEN(2)
        ZZ = XSEN(3)
        M11 = XSEN(4)
        M21 = XSEN(5)
        Y11 = XSEN(10)
        Y21 = XSEN(11)
        Z11 = XSEN(12)
        Z21 = XSEN(13)
        LNS = XSEN(14)
        ZZ4 = XSEN(15)
        ' CCM pulls the second end back toward the first by that fraction of the segment. 0 draws
        ' the whole segment, and 1 shrinks it to the first point.
        CCM = XSEN(6)
        CSM = XSEN(7)

        'グラフィック変数をビットマップへ設定
        gra2 = Graphics.FromImage(PictureBox5.Image)
        Dim g1 As Graphics = Graphics.FromImage(PictureBox6.Image)
        Dim g2 As Graphics = Graphics.FromImage(PictureBox7.Image)
        Dim g3 As Graphics = Graphics.FromImage(PictureBox8.Image)

        '座標・力学条件・歯車要素・歯車設定データ定義
        Dim PAI As Double
        Dim X(60) As Double                     '座標データ配列
        Dim KI(60) As Double                    '設計条件データ配列
        Dim FX(60) As Double                    '歯車設定データ配列
        Dim GENS(300) As Double                 '歯車・歯車設定諸元データ配列

        Dim CS As Double                        '旋回状態の係数

        '歯車諸元データ
        Dim G_P As Double                       'ピッチ直径
        Dim G_WIDE As Double
        Dim RS As Double
        Dim G_HASU As Double                    '歯数
        Dim X3, Y3, Z3, II, Y1_1, RW1, SR, JJ, X11, Y12, Y2_1, Z2_0, X2_1 As Double
        Dim CZ21, CY22, CZ12, CX22, CY21, CX12, HH, GG As Double
        Dim X4, Y4, SKX, SKY, EE, FF As Double
        Dim Y1_2, X12, Y2_2, Y3_1, X3_1, Z3_1, Y3_3, X3_2, Y3_2, Z3_2 As Double
        Dim X4_1, Y4_1, Z4_1, X4_2, Y4_2, Z4_3, Z2_1, Y2_3, Z2_2, Y2_4 As Double
        Dim XS1, YS1, ZS1, XS2, YS2, ZS2, T11, T12, T13, SK1, T21, T22, T23, SK2, T31, Z4_4 As Double

        '座標計算データ
        Dim YMEM As Double                      '目盛り表示数目盛り幅(Y方向)
        Dim ASX As Double                       'Ｘ軸座標
        Dim ZSY As Double                       'Ｚ軸座標
        Dim ZUKXC As Double                     '図形の表示位置X座標
        Dim ZUKYC As Double                     '図形の表示位置Y座標
        Dim AA, BB, DD, KK, LL As Double

        Dim RDO, YDO, ZDO, VDO, YDO2, ZDO2, XDO3, ZDO3 As Double
        Dim PX1, PY1, PZ1, PX2, PY2, PZ2, PX3, PY3, PZ3, PX4, PY4, PZ4 As Double
        Dim QX1, QZ1, QX2, QZ2, QX3, QZ3, QX4, QZ4 As Double
        Dim CR As Double

        Dim NX1, NX2, NY1, NY2 As Integer
        Dim LX1, LY1, LX2, LY2 As Integer
        Dim RX1, RX2, RX3, RX4, RY1, RY2, RY3, RY4 As Integer
        Dim MX1, MY1, MX2, MY2 As Integer

        PAI = 3.14159265358979

        'カーソル移動初期位置及び移動後のカ－ソル座標位置設定
        ReDim KI(60)
        KI = ホーム.Instance.解析設定()
        CS = KI(5)

        '歯車設定データ取得
        ReDim FX(60)
        FX = 設定歯車設定.Instance.歯車設定()
        YMEM = FX(21)                               '目盛り表示数目盛り幅(Y)

        '座標基準データ取得
        ReDim X(60)
        X = 座標基準()
        ZSY = X(25)                                 '座標基準用データ（Z軸座標）
        ASX = X(1)                                  '座標基準用データ（X軸座標）
        AA = X(18)
        BB = X(19)
        DD = X(21)
        ZUKXC = X(26)                               '図形の表示位置（オフセット距離）
        ZUKYC = X(27)                               '図形の表示位置（オフセット距離）
        KK = X(28)
        LL = X(29)

        '歯車要素データ取得
        ReDim GENS(300)
        GENS = 設計諸元設計.Instance.諸元設計()
        G_P = GENS(11)                              'ピッチ直径
        X3 = GENS(1)
        Y3 = GENS(3)
        Z3 = GENS(4)
        II = GENS(12)
        Y1_1 = GENS(13)
        RW1 = GENS(14)
        SR = GENS(15)
        JJ = GENS(16)
        X11 = GENS(17)
        Y12 = GENS(18)
        Y2_1 = GENS(19)
        Z2_0 = GENS(20)
        X2_1 = GENS(2)

        CZ21 = GENS(31)
        CY22 = GENS(32)
        CZ12 = GENS(33)
        CX22 = GENS(34)
        CY21 = GENS(35)
        CX12 = GENS(36)

        HH = GENS(37)
        GG = GENS(38)

        G_WIDE = GENS(41)
        RS = GENS(42)
        X4 = GENS(43)
        Y4 = GENS(44)
        SKX = GENS(45)
        SKY = GENS(46)
        EE = GENS(39)
        FF = GENS(40)
        G_HASU = GENS(52)                           '歯数
        Y1_2 = GENS(53)
        X12 = GENS(54)
        Y2_2 = GENS(55)
        Y3_1 = GENS(58)
        X3_1 = GENS(59)
        Z3_1 = GENS(60)
        Y3_3 = GENS(61)
        X3_2 = GENS(62)
        Y3_2 = GENS(63)
        Z3_2 = GENS(64)
        X4_1 = GENS(65)
        Y4_1 = GENS(66)
        Z4_1 = GENS(67)
        X4_2 = GENS(68)
        Y4_2 = GENS(69)
        Z4_3 = GENS(73)
        Z2_1 = GENS(71)
        Y2_3 = GENS(72)
        Z2_2 = GENS(56)
        Y2_4 = GENS(57)

        XS1 = GENS(77)
        YS1 = GENS(78)
        ZS1 = GENS(79)
        XS2 = GENS(80)
        YS2 = GENS(81)
        ZS2 = GENS(82)
        T11 = GENS(83)
        T12 = GENS(84)
        T13 = GENS(85)
        SK1 = GENS(86)
        T21 = GENS(87)
        T22 = GENS(88)
        T23 = GENS(89)
        SK2 = GENS(90)
        T31 = GENS(91)
        Z4_4 = GENS(92)

        '原点の回転
        RDO = 0
        YDO = 0
        ' The reference origin (0, 0, Y2_1) and its rotations match those in 文字, so segments and
        ' text given the same coordinates line up on every view.
        ZDO = Y2_1
        VDO = RDO

        YDO2 = YDO * Math.Cos(DD) - ZDO * Math.Sin(DD)
        ZDO2 = YDO * Math.Sin(DD) + ZDO * Math.Cos(DD)
        XDO3 = VDO * Math.Sin(AA) + YDO2 * Math.Cos(AA)
        ZDO3 = (VDO * Math.Cos(AA) - YDO2 * Math.Sin(AA)) * Math.Sin(BB) + ZDO2 * Math.Cos(BB)

        '基準座標算出用データ
        ZUKXC = 80 * ZSY
        ZUKYC = ZUKXC
        KK = 80 * ZSY
        LL = KK

        '各点の回転
        PX1 = XX
        PY1 = YY * Math.Cos(DD) - CM * Math.Sin(DD)
        PZ1 = YY * Math.Sin(DD) + CM * Math.Cos(DD)
        PX2 = ZZ
        PY2 = M11 * Math.Cos(DD) - M21 * Math.Sin(DD)
        PZ2 = M11 * Math.Sin(DD) + M21 * Math.Cos(DD)
        PX3 = Y11
        PY3 = Y21 * Math.Cos(DD) - Z11 * Math.Sin(DD)
        PZ3 = Y21 * Math.Sin(DD) + Z11 * Math.Cos(DD)
        PX4 = Z21
        PY4 = LNS * Math.Cos(DD) - ZZ4 * Math.Sin(DD)
        PZ4 = LNS * Math.Sin(DD) + ZZ4 * Math.Cos(DD)

        '立体図用の回転
        QX1 = PX1 * Math.Sin(AA) + PY1 * Math.Cos(AA)
        QZ1 = (PX1 * Math.Cos(AA) - PY1 * Math.Sin(AA)) * Math.Sin(BB) + PZ1 * Math.Cos(BB)
        QX2 = PX2 * Math.Sin(AA) + PY2 * Math.Cos(AA)
        QZ2 = (PX2 * Math.Cos(AA) - PY2 * Math.Sin(AA)) * Math.Sin(BB) + PZ2 * Math.Cos(BB)
        QX3 = PX3 * Math.Sin(AA) + PY3 * Math.Cos(AA)
        QZ3 = (PX3 * Math.Cos(AA) - PY3 * Math.Sin(AA)) * Math.Sin(BB) + PZ3 * Math.Cos(BB)
        QX4 = PX4 * Math.Sin(AA) + PY4 * Math.Cos(AA)
        QZ4 = (PX4 * Math.Cos(AA) - PY4 * Math.Sin(AA)) * Math.Sin(BB) + PZ4 * Math.Cos(BB)

        CR = 1      '倍率
        ASX = CR * ASX

        LX1 = CInt(ZUKXC + ASX * (PX1 - VDO))
        LY1 = CInt(KK - ASX * (PY1 - YDO2))
        ' The shortened end is the second end minus CCM × (second − first) in pixels. With ZSY =
        ' 2, ASX = 10, PX1 = 1, PX2 = 5 and CCM = 0.25, LX1 = 170 and LX2 = 160 + 50 − 10 = 200, a
        ' quarter short of 210.
        LX2 = CInt(ZUKXC + ASX * (PX2 - VDO) - ASX * (PX2 - PX1) * CCM)
        ' In Y the shortening term is added, because the pixel Y already carries a minus sign;
        ' this still moves the end toward the first point.
        LY2 = CInt(KK - ASX * (PY2 - YDO2) + ASX * (PY2 - PY1) * CCM)
        gra2.DrawLine(Pens.Black, LX1, LY1, LX2, LY2)

        ' X–Z view: the rotated Z is measured against LL.
        MX1 = CInt(ZUKXC + ASX * (PX1 - VDO))
        MY1 = CInt(LL - ASX * (PZ1 - ZDO2))
        MX2 = CInt(ZUKXC + ASX * (PX2 - VDO) - ASX * (PX2 - PX1) * CCM)
        MY2 = CInt(LL - ASX * (PZ2 - ZDO2) + ASX * (PZ2 - PZ1) * CCM)
        g1.DrawLine(Pens.Black, MX1, MY1, MX2, MY2)

        ' Y–Z view: the rotated Y is horizontal, starting from ZUKYC.
        NX1 = CInt(ZUKYC + ASX * (PY1 - YDO2))
        NY1 = CInt(LL - ASX * (PZ1 - ZDO2))
        NX2 = CInt(ZUKYC + ASX * (PY2 - YDO2) - ASX * (PY2 - PY1) * CCM)
        NY2 = CInt(LL - ASX * (PZ2 - ZDO2) + ASX * (PZ2 - PZ1) * CCM)
        g2.DrawLine(Pens.Black, NX1, NY1, NX2, NY2)

        '立体図
        RX1 = CInt(ZUKYC + ASX * (QX1 - XDO3))
        RY1 = CInt(KK - ASX * (QZ1 - ZDO3))
        RX2 = CInt(ZUKYC + ASX * (QX2 - XDO3) - ASX * (QX2 - QX1) * CCM)
        RY2 = CInt(KK - ASX * (QZ2 - ZDO3) + ASX * (QZ2 - QZ1) * CCM)
        ' These are the pixel positions of the third and fourth points on the 3D view; the fourth
        ' is pulled toward the first point by CCM.
        RX3 = CInt(ZUKYC + ASX * (QX3 - XDO3))
        RY3 = CInt(KK - ASX * (QZ3 - ZDO3))
        RX4 = CInt(ZUKYC + ASX * (QX4 - XDO3) - ASX * (QX4 - QX1) * CCM)
        RY4 = CInt(KK - ASX * (QZ4 - ZDO3) + ASX * (QZ4 - QZ1) * CCM)
        ' The 3D view gets the first-to-second segment, shortened the same way as on the flat
        ' views.
        g3.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)

        ASX = ASX / CR

        gra2.Dispose()
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
    End Sub

    ''' <summary>
    ''' Draws a cone surface as a mesh of short segments on all four views. XENSUI needs at least
    ''' ten items. Item 0 is the angle XX, whose tangent gives radius per unit of height, and item 1
    ''' is the X position YY. Items 2 and 3 are the pair (CM, ZZ) whose rotated Z sets the apex
    ''' height, 4 and 5 are the range M11 to M21, and 6 is the tilt SR. What the range covers
    ''' depends on the display type SG.
    ''' </summary>
    Public Sub 円錐(ByVal XENSUI As Double())
        Dim XX As Single                    '円錐の傾斜角
        Dim YY As Single                    '円錐の位置（X座標）
        Dim CM As Single                    '座標基準用データ（Y座標）
        Dim ZZ As Single                    '座標基準用データ（Z座標）
        Dim M11 As Single                   '範囲の始点
        Dim M21 As Single                   '範囲の終点
        Dim Y11 As Single
        Dim SR As Single                    '回転角
        Dim SRI As Single                   '線の短縮率

        '座標データ取得
        XX = XENSUI(0)
        YY = XENSUI(1)
        CM = XENSUI(2)
        ZZ = XENSUI(3)
        M11 = XENSUI(4)                     '範囲の始点
        M21 = XENSUI(5)                     '範囲の終点
        SR = XENSUI(6)                      '回転角
        Y11 = XENSUI(9)
        ' SRI is the shortening fraction used for every segment below; at 0 each segment is drawn
        ' whole.
        SRI = 0

        'グラフィック変数をビットマップへ設定
        Dim gra2 As Graphics = Graphics.FromImage(PictureBox5.Image)
        Dim g1 As Graphics = Graphics.FromImage(PictureBox6.Image)
        Dim g2 As Graphics = Graphics.FromImage(PictureBox7.Image)
        Dim g3 As Graphics = Graphics.FromImage(PictureBox8.Image)

        Dim FNT As New Font("ＭＳ Ｐゴシック", 8)

        '座標・力学条件・歯車要素・歯車設定データ定義
        Dim PAI As Double
        Dim X(60) As Double                     '座標データ配列
        Dim KI(60) As Double                    '設計条件データ配列
        Dim FX(60) As Double                    '歯車設定データ配列
        Dim DX(60) As Double                    '表示設定データ配列
        Dim GENS(300) As Double                 '歯車・歯車設定諸元データ配列

        Dim CS As Double                        '旋回状態の係数
        Dim SG As Double                        '表示の種類

        '歯車諸元データ
        Dim G_P As Double                       'ピッチ直径
        Dim G_WIDE As Double
        Dim RS As Double
        Dim G_HASU As Double                    '歯数
        Dim X3, Y3, Z3, II, Y1_1, RW1, SRV, JJ, X11, Y12, Y2_1, Z2_0, X2_1 As Double
        Dim CZ21, CY22, CZ12, CX22, CY21, CX12, HH, GG As Double
        Dim X4, Y4, SKX, SKY, EE, FF As Double
        Dim Y1_2, X12, Y2_2, Y3_1, X3_1, Z3_1, Y3_3, X3_2, Y3_2, Z3_2 As Double
        Dim X4_1, Y4_1, Z4_1, X4_2, Y4_2, Z4_3, Z2_1, Y2_3, Z2_2, Y2_4 As Double
        Dim XS1, YS1, ZS1, XS2, YS2, ZS2, T11, T12, T13, SK1, T21, T22, T23, SK2, T31, Z4_4 As Double

        '座標計算データ
        Dim M_TH As Double                      '俯角目盛りの傾斜角
        Dim YMEM As Double                      '目盛り表示数目盛り幅(Y方向)
        Dim ASX As Double                       'Ｘ軸座標
        Dim ZSY As Double                       'Ｚ軸座標
        Dim ZUKXC As Double                     '図形の表示位置X座標
        Dim ZUKYC As Double                     '図形の表示位置Y座標
        Dim AA, BB, DD, KK, LL As Double

        '円錐の分割データ
        Dim SR_END As Single                    '周方向の分割数
        Dim YX_END As Single                    '軸方向の分割数
        Dim SR1, SR2, SRS As Single             '周方向の始点・終点・刻み幅
        Dim YX1, YX2, GY As Single              '軸方向の始点・終点・刻み幅
        Dim YX3 As Single
        Dim RA1, RA2, RY1, RY2 As Single
        Dim SRA, YXA As Double

        Dim CR, YD0, CMR, ZZR As Double
        Dim RX1, RZ1, RH1, RX2, RZ2, RH2, RX3, RZ3, RH3, RX4, RZ4, RH4 As Double
        Dim AX1, AY1, AZ1, AX2, AY2, AZ2, AX3, AY3, AZ3, AX4, AY4, AZ4 As Single
        Dim BX1, BY1, BZ1, BX2, BY2, BZ2, BX3, BY3, BZ3, BX4, BY4, BZ4 As Single
        Dim CX3, CZ3, CX4, CZ4 As Single
        Dim RDO, YDO, ZDO, VDO, YDO2, ZDO2, XDO3, ZDO3 As Double
        Dim LX1, LY1, LX2, LY2, MX1, MY1, MX2, MY2 As Integer
        Dim NX1, NY1, NX2, NY2, KX1, KY1, KX2, KY2 As Integer

        PAI = 3.14159265358979

        'カーソル移動初期位置及び移動後のカーソル座標位置設定
        ReDim KI(60)
        KI = ホーム.Instance.解析設定()
        CS = KI(5)

        '歯車設定データ取得
        ReDim FX(60)
        FX = 設定歯車設定.Instance.歯車設定()
        M_TH = FX(11)                               '表示されている目盛り間隔（角度）
        YMEM = FX(21)                               '目盛り表示数目盛り幅(Y)

        '表示設定データ取得
        ReDim DX(60)
        DX = 設定表示設定.Instance.表示設定()
        ' SG chooses how the cone surface is sampled in the Select Case below.
        SG = DX(1)                                  '表示の種類

        '座標基準データ取得
        ReDim X(60)
        X = 座標基準()
        ZSY = X(25)                                 '座標基準用データ（Z軸座標）
        ASX = X(1)                                  '座標基準用データ（X軸座標）
        AA = X(18)
        BB = X(19)
        DD = X(21)
        ZUKXC = X(26)                               '図形の表示位置（オフセット距離）
        ZUKYC = X(27)                               '図形の表示位置（オフセット距離）
        KK = X(28)
        LL = X(29)

        '歯車要素データ取得
        ReDim GENS(300)
        GENS = 設計諸元設計.Instance.諸元設計()
        G_P = GENS(11)                              'ピッチ直径
        X3 = GENS(1)
        Y3 = GENS(3)
        Z3 = GENS(4)
        II = GENS(12)
        Y1_1 = GENS(13)
        RW1 = GENS(14)
        SRV = GENS(15)
        JJ = GENS(16)
        X11 = GENS(17)
        Y12 = GENS(18)
        Y2_1 = GENS(19)
        Z2_0 = GENS(20)
        X2_1 = GENS(2)

        CZ21 = GENS(31)
        CY22 = GENS(32)
        CZ12 = GENS(33)
        CX22 = GENS(34)
        CY21 = GENS(35)
        CX12 = GENS(36)

        HH = GENS(37)
        GG = GENS(38)

        G_WIDE = GENS(41)
        RS = GENS(42)
        X4 = GENS(43)
        Y4 = GENS(44)
        SKX = GENS(45)
        SKY = GENS(46)
        EE = GENS(39)
        FF = GENS(40)
        G_HASU = GENS(52)                           '歯数
        Y1_2 = GENS(53)
        X12 = GENS(54)
        Y2_2 = GENS(55)
        Y3_1 = GENS(58)
        X3_1 = GENS(59)
        Z3_1 = GENS(60)
        Y3_3 = GENS(61)
        X3_2 = GENS(62)
        Y3_2 = GENS(63)
        Z3_2 = GENS(64)
        X4_1 = GENS(65)
        Y4_1 = GENS(66)
        Z4_1 = GENS(67)
        X4_2 = GENS(68)
        Y4_2 = GENS(69)
        Z4_3 = GENS(73)
        Z2_1 = GENS(71)
        Y2_3 = GENS(72)
        Z2_2 = GENS(56)
        Y2_4 = GENS(57)

        XS1 = GENS(77)
        YS1 = GENS(78)
        ZS1 = GENS(79)
        XS2 = GENS(80)
        YS2 = GENS(81)
        ZS2 = GENS(82)
        T11 = GENS(83)
        T12 = GENS(84)
        T13 = GENS(85)
        SK1 = GENS(86)
        T21 = GENS(87)
        T22 = GENS(88)
        T23 = GENS(89)
        SK2 = GENS(90)
        T31 = GENS(91)
        Z4_4 = GENS(92)

        ' A cone at X position 0 is drawn untilted, and a cone at G_P takes GENS(1) as its tilt,
        ' replacing XENSUI(6). Both tests are exact Single comparisons, so YY must equal G_P after
        ' narrowing.
        If YY = 0 Then SR = 0
        If YY = CSng(G_P) Then SR = X3

        ' Type 1 fixes the angle for each outer pass and steps the height from M11 to M21 in 50
        ' segments, giving straight lines along the surface. Type 2 swaps the roles: the outer
        ' step M21 − M11 visits the heights M11 and M21, and the inner loop walks the full circle
        ' in 50 chords. With M11 = 2 and M21 = 6 it draws rings at heights 2 and 6.
        Select Case SG
            Case 1
                SR_END = 4
                YX_END = 50
                SR1 = 0
                SR2 = 6.28316
                SRS = (SR2 - SR1) / SR_END
                YX1 = M11
                YX2 = M21
                GY = (YX2 - YX1) / YX_END
            Case 2
                SR_END = 1
                YX_END = 50
                SR1 = M11
                SR2 = M21
                SRS = (SR2 - SR1) / SR_END
                YX1 = 0
                YX2 = 6.28316
                GY = (YX2 - YX1) / YX_END
        End Select

        ' The × 1.001 margin lets the loop reach SR2 despite Single rounding, but only when
        ' SR2 is positive. For type 1 this gives five angles from 0 to about 2π, so the first
        ' and last lines coincide. When M11 and M21 are equal, or SG is neither 1 nor 2, one of
        ' the steps is zero and nothing is drawn.
        If SRS <> 0 And GY <> 0 Then
        For SRA = SR1 To SR2 * 1.001 Step SRS
            ' The inner bound YX2 − 0.999 × GY stops the start value one step before YX2, and YX3
            ' = YXA + GY makes the last segment end at YX2. With YX1 = 0 and YX2 = 10, GY is 0.2
            ' and the starts run from 0 to about 9.8, giving 50 segments.
            For YXA = YX1 To YX2 - GY * 0.999 Step GY
                YX3 = YXA + GY

                ' RA is the angle around the cone's axis and RY the height along it; SG decides
                ' which of the two stays fixed and which steps.
                Select Case SG
                    Case 1
                        RA1 = SRA
                        RA2 = SRA
                        RY1 = YXA
                        RY2 = YX3
                    Case 2
                        RY1 = SRA
                        RY2 = SRA
                        RA1 = YXA
                        RA2 = YX3
                End Select

                '円錐面上の点（投影図用）
                YD0 = YY - YY
                CMR = CM * Math.Cos(SR) - ZZ * Math.Sin(SR)
                ' ZZR is the Z of (CM, ZZ) turned by SR. The radius at height RY is (RY − ZZR) ×
                ' tan XX, so the surface meets the axis where RY = ZZR. With XX = π/4, ZZR = 0 and
                ' RY = 3 the radius is 3.
                ZZR = CM * Math.Sin(SR) + ZZ * Math.Cos(SR)
                RX1 = (RY1 - ZZR) * Math.Tan(XX) * Math.Cos(RA1)
                RZ1 = (RY1 - ZZR) * Math.Tan(XX) * Math.Sin(RA1)
                RH1 = RY1
                RX2 = (RY2 - ZZR) * Math.Tan(XX) * Math.Cos(RA2)
                RZ2 = (RY2 - ZZR) * Math.Tan(XX) * Math.Sin(RA2)
                RH2 = RY2
                ' The local point is shifted by YY along X and turned about the X axis by SR,
                ' which tilts the cone's axis within the Y–Z plane. With SR = 0 the axis stays
                ' along Z.
                AX1 = YY + RX1
                AY1 = RZ1 * Math.Cos(SR) + RH1 * Math.Sin(SR)
                AZ1 = -RZ1 * Math.Sin(SR) + RH1 * Math.Cos(SR)
                AX2 = YY + RX2
                AY2 = RZ2 * Math.Cos(SR) + RH2 * Math.Sin(SR)
                AZ2 = -RZ2 * Math.Sin(SR) + RH2 * Math.Cos(SR)
                ' Then comes the same rotation by DD that every other point on these views
                ' receives.
                BX1 = AX1
                BY1 = AY1 * Math.Cos(DD) - AZ1 * Math.Sin(DD)
                BZ1 = AY1 * Math.Sin(DD) + AZ1 * Math.Cos(DD)
                BX2 = AX2
                BY2 = AY2 * Math.Cos(DD) - AZ2 * Math.Sin(DD)
                BZ2 = AY2 * Math.Sin(DD) + AZ2 * Math.Cos(DD)

                '円錐面上の点（立体図用）
                YD0 = YY - YY
                CMR = CM * Math.Cos(SR) - ZZ * Math.Sin(SR)
                ZZR = CM * Math.Sin(SR) + ZZ * Math.Cos(SR)
                ' For the 3D view the angles are offset by AA before the point is built, so the
                ' sample angles are measured from the view's turn. The point then gets the same SR
                ' tilt, the DD rotation and the AA/BB projection.
                RX3 = (RY1 - ZZR) * Math.Tan(XX) * Math.Cos(RA1 - AA)
                RZ3 = (RY1 - ZZR) * Math.Tan(XX) * Math.Sin(RA1 - AA)
                RH3 = RY1
                RX4 = (RY2 - ZZR) * Math.Tan(XX) * Math.Cos(RA2 - AA)
                RZ4 = (RY2 - ZZR) * Math.Tan(XX) * Math.Sin(RA2 - AA)
                RH4 = RY2
                AX3 = YY + RX3
                AY3 = RZ3 * Math.Cos(SR) + RH3 * Math.Sin(SR)
                AZ3 = -RZ3 * Math.Sin(SR) + RH3 * Math.Cos(SR)
                AX4 = YY + RX4
                AY4 = RZ4 * Math.Cos(SR) + RH4 * Math.Sin(SR)
                AZ4 = -RZ4 * Math.Sin(SR) + RH4 * Math.Cos(SR)
                BX3 = AX3
                BY3 = AY3 * Math.Cos(DD) - AZ3 * Math.Sin(DD)
                BZ3 = AY3 * Math.Sin(DD) + AZ3 * Math.Cos(DD)
                BX4 = AX4
                BY4 = AY4 * Math.Cos(DD) - AZ4 * Math.Sin(DD)
                BZ4 = AY4 * Math.Sin(DD) + AZ4 * Math.Cos(DD)
                CX3 = BX3 * Math.Sin(AA) + BY3 * Math.Cos(AA)
                CZ3 = (BX3 * Math.Cos(AA) - BY3 * Math.Sin(AA)) * Math.Sin(BB) + BZ3 * Math.Cos(BB)
                CX4 = BX4 * Math.Sin(AA) + BY4 * Math.Cos(AA)
                CZ4 = (BX4 * Math.Cos(AA) - BY4 * Math.Sin(AA)) * Math.Sin(BB) + BZ4 * Math.Cos(BB)

                '原点の回転
                RDO = 0
                YDO = 0
                ZDO = Y2_1
                VDO = RDO
                YDO2 = YDO * Math.Cos(DD) - ZDO * Math.Sin(DD)
                ZDO2 = YDO * Math.Sin(DD) + ZDO * Math.Cos(DD)
                XDO3 = VDO * Math.Sin(AA) + YDO2 * Math.Cos(AA)
                ZDO3 = (VDO * Math.Cos(AA) - YDO2 * Math.Sin(AA)) * Math.Sin(BB) + ZDO2 * Math.Cos(BB)

                '基準座標算出用データ
                ZUKXC = 80 * ZSY
                ZUKYC = ZUKXC
                KK = 80 * ZSY
                LL = KK

                ' CR is 1, so ASX is unchanged in each pass; the divide at the end of the pass
                ' undoes this multiply.
                CR = 1      '倍率
                ASX = CR * ASX

                LX1 = CInt(ZUKXC + ASX * (BX1 - VDO))
                LY1 = CInt(KK - ASX * (BY1 - YDO2))
                ' With SRI = 0 the shortening terms vanish, so each chord runs between two
                ' neighbouring surface samples.
                LX2 = CInt(ZUKXC + ASX * (BX2 - VDO) - ASX * (BX2 - BX1) * SRI)
                LY2 = CInt(KK - ASX * (BY2 - YDO2) + ASX * (BY2 - BY1) * SRI)
                gra2.DrawLine(Pens.Black, LX1, LY1, LX2, LY2)

                MX1 = CInt(ZUKXC + ASX * (BX1 - VDO))
                MY1 = CInt(LL - ASX * (BZ1 - ZDO2))
                MX2 = CInt(ZUKXC + ASX * (BX2 - VDO) - ASX * (BX2 - BX1) * SRI)
                MY2 = CInt(LL - ASX * (BZ2 - ZDO2) + ASX * (BZ2 - BZ1) * SRI)
                g1.DrawLine(Pens.Black, MX1, MY1, MX2, MY2)

                NX1 = CInt(ZUKYC + ASX * (BY1 - YDO2))
                NY1 = CInt(LL - ASX * (BZ1 - ZDO2))
                NX2 = CInt(ZUKYC + ASX * (BY2 - YDO2) - ASX * (BY2 - BY1) * SRI)
                NY2 = CInt(LL - ASX * (BZ2 - ZDO2) + ASX * (BZ2 - BZ1) * SRI)
                g2.DrawLine(Pens.Black, NX1, NY1, NX2, NY2)

                '立体図
                KX1 = CInt(ZUKYC + ASX * (CX3 - XDO3))
                KY1 = CInt(KK - ASX * (CZ3 - ZDO3))
                ' The 3D view draws the AA-offset samples CX3 to CZ4, not the points used on the
                ' flat views.
                KX2 = CInt(ZUKYC + ASX * (CX4 - XDO3) - ASX * (CX4 - CX3) * SRI)
                KY2 = CInt(KK - ASX * (CZ4 - ZDO3) + ASX * (CZ4 - CZ3) * SRI)
                g3.DrawLine(Pens.Black, KX1, KY1, KX2, KY2)

                ASX = ASX / CR
            Next
        Next
        End If

        ' The Graphics objects are released after every segment is drawn, and the cone stays in
        ' the bitmaps.
        gra2.Dispose()
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        FNT.Dispose()
    End Sub

End Class
