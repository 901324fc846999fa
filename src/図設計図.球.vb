' Draws a sphere-like surface as short line segments onto the image held by PictureBox37, in up to
' four views laid out as a two-by-two grid on that one bitmap. The method 球 takes the shape and
' placement from the passed array. It reads the other settings from the shared Instance objects of
' other forms and from this form's text boxes and radio buttons, then walks a grid of angle and
' height values in two nested loops. Each grid step gives two 3D points, which are turned,
' projected, scaled and offset into pixels for each selected view. The drawing objects it creates
' are released in the Finally block, whether the loops end normally, exit early or throw.
Imports System.Drawing.Drawing2D
Imports System.Runtime
Imports Microsoft.Win32.SafeHandles
Partial Public Class 図設計図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads eleven slots of the array. Index 0 is the tilt angle and 1 a base offset along the
    ''' first axis. Indexes 2 and 3 are the center's Y and Z, 4 and 5 the lower and upper heights, 6
    ''' the rotation angle, 9 a color code and 10 a feed flag. Angles go to Math.Sin, Math.Cos and
    ''' Math.Tan, so they are radians. A shorter array throws IndexOutOfRangeException before
    ''' anything is drawn.
    ''' </summary>
    Public Sub 球(ByVal 球 As Double())
        '-----------------------------------------------------------------------------------------------------------
        Dim 球基点 As Single = 球(1)
        Dim 球中心Y As Single = 球(2)
        Dim 球中心Z As Single = 球(3)
        Dim 球傾斜角 As Single = 球(0)
        Dim 球下端 As Single = 球(4)
        Dim 球上端 As Single = 球(5)
        Dim 球回転角 As Single = 球(6)
        Dim 色設定歯先 As Single = 球(9)
        Dim 送り加工状態 As Single = 球(10)
        ' 角度座標常数 stays 0 throughout, so every term multiplied by it in the pixel formulas below
        ' adds nothing, and each segment's end point is its plain projection.
        Dim 角度座標常数 As Single = 0
        '-----------------------------------------------------------------------------------------------------------
        Dim GR As Graphics = Graphics.FromImage(Instance.PictureBox37.Image) '描画先とするImageオブジェクトを作成する
        Dim GG As Graphics = Graphics.FromImage(Instance.PictureBox37.Image) '描画先とするImageオブジェクトを作成する
        Dim GH As Graphics = Graphics.FromImage(Instance.PictureBox37.Image) '描画先とするImageオブジェクトを作成する
        Dim GI As Graphics = Graphics.FromImage(Instance.PictureBox37.Image) '描画先とするImageオブジェクトを作成する
        Dim GJ As Graphics = Graphics.FromImage(Instance.PictureBox37.Image) '描画先とするImageオブジェクトを作成する
        '-----------------------------------------------------------------------------------------------------------
        Dim FONT As New Font("ＭＳ Ｐゴシック", 8) '使用するフォントの指定
        '-----------------------------------------------------------------------------------------------------------
        Dim myPen5 As New Pen(Color.Black, 2) 'ペンオブジェクトを作成
        ' PictureBox37 must already hold an image, because the five Graphics objects above come
        ' from Graphics.FromImage. All five draw onto that same bitmap, so a later view paints
        ' over an earlier one where the two overlap.
        Try
        '-----------------------------------------------------------------------------------------------------------
        Dim JI As Double = 3.14159265358979
        '-----------------------------------------------------------------------------------------------------------
        Dim 解析設定(60) As Double
        Dim 解析時間座標 As Double
        解析設定 = ホーム.Instance.解析設定()
        解析時間座標 = 解析設定(5)
        '-----------------------------------------------------------------------------------------------------------
        Dim 歯車設定(60) As Double
        Dim 歯直角モジュールタレット As Double
        Dim 歯直角圧力角タレット As Double
        歯車設定 = 設定歯車設定.Instance.歯車設定()
        歯直角モジュールタレット = 歯車設定(11)
        歯直角圧力角タレット = 歯車設定(21)
        '-----------------------------------------------------------------------------------------------------------
        Dim 表示設定(60) As Double
        Dim 表示設定モード As Double
        表示設定 = 設定表示設定.Instance.表示設定()
        表示設定モード = 表示設定(1)
        '-----------------------------------------------------------------------------------------------------------
        Dim 座標基準(60) As Double
        ' 座標基準(1) is the scale that turns model coordinates into pixel offsets, and (25) is the
        ' factor applied to the origin text boxes. (18), (19) and (21) are the left-right, up-down
        ' and cut angles of the projection.
        Dim 移動座標設定X As Double
        Dim 座標常数Ⅰ As Double
        座標基準 = 図解析図.Instance.座標基準()
        移動座標設定X = 座標基準(25)
        座標常数Ⅰ = 座標基準(1)
        Dim 角度左右計算設定 As Double
        Dim 角度上下計算設定 As Double
        Dim 角度切断計算設定 As Double
        Dim 角度原点戻し上下左右計算設定 As Double
        角度左右計算設定 = 座標基準(18)
        角度上下計算設定 = 座標基準(19)
        角度切断計算設定 = 座標基準(21)
        角度原点戻し上下左右計算設定 = 座標基準(26)
        Dim 傾き左右計算設定 As Double
        Dim 傾き上下計算設定 As Double
        Dim 傾き切断計算設定 As Double
        傾き左右計算設定 = 座標基準(27)
        傾き上下計算設定 = 座標基準(28)
        傾き切断計算設定 = 座標基準(29)
        '-----------------------------------------------------------------------------------------------------------
        Dim 諸元設計(300) As Double
        Dim 歯数 As Double
        Dim 歯直角モジュール As Double
        Dim 歯直角圧力角 As Double
        Dim 歯先円直径 As Double
        Dim ねじれている方向 As Double
        Dim 歯底円直径 As Double
        Dim 歯元丸み As Double
        Dim 寄りモジュール As Double
        Dim 寄り歯直角モジュール As Double
        Dim 寄り直径 As Double
        Dim ねじれ角度 As Double
        Dim 相手歯直角モジュール As Double
        Dim 相手ねじれ角 As Double
        Dim 歯面幅 As Double
        Dim 端面モジュール As Double
        Dim 端面圧力角 As Double
        Dim 基礎円直径 As Double
        Dim ベース移動量 As Double
        Dim ラック胴切幅倍率 As Double
        Dim ピッチ円直径 As Double
        Dim 基準ピッチ円直径 As Double
        Dim 軸角度改良量 As Double
        Dim 歯底円弧長 As Double
        Dim RC長 As Double
        Dim 挿入隙間 As Double
        Dim 公差 As Double
        Dim 歯車タイプ量 As Double
        Dim 歯車タイプ指定歯先 As Double
        Dim 歯車タイプ指定歯底 As Double
        Dim 歯数変更率 As Double
        Dim 歯数上下率 As Double
        Dim 歯直角モジュール計算設定 As Double
        Dim 歯直角圧力角計算設定 As Double
        Dim 端面モジュール計算設定 As Double
        Dim 端面圧力角計算設定 As Double
        Dim オフセット量 As Double
        Dim 内部角度 As Double
        Dim 内部傾き度 As Double
        Dim 寄り内部角度 As Double
        Dim 寄り内部傾き度 As Double
        諸元設計 = 設計諸元設計.Instance.諸元設計()
        歯数 = 諸元設計(11)
        端面圧力角 = 諸元設計(1)
        歯直角モジュール = 諸元設計(3)
        歯直角圧力角 = 諸元設計(4)
        歯先円直径 = 諸元設計(12)
        ねじれている方向 = 諸元設計(13)
        歯底円直径 = 諸元設計(14)
        歯元丸み = 諸元設計(15)
        寄りモジュール = 諸元設計(16)
        寄り歯直角モジュール = 諸元設計(17)
        寄り直径 = 諸元設計(18)
        相手歯直角モジュール = 諸元設計(19)
        相手ねじれ角 = 諸元設計(20)
        ねじれ角度 = 諸元設計(2)
        歯面幅 = 諸元設計(31)
        端面モジュール = 諸元設計(32)
        基礎円直径 = 諸元設計(33)
        ベース移動量 = 諸元設計(34)
        ラック胴切幅倍率 = 諸元設計(35)
        ピッチ円直径 = 諸元設計(36)
        基準ピッチ円直径 = 諸元設計(37)
        軸角度改良量 = 諸元設計(38)
        歯底円弧長 = 諸元設計(41)
        RC長 = 諸元設計(42)
        挿入隙間 = 諸元設計(43)
        公差 = 諸元設計(44)
        歯車タイプ量 = 諸元設計(45)
        歯車タイプ指定歯先 = 諸元設計(46)
        歯車タイプ指定歯底 = 諸元設計(39)
        歯数変更率 = 諸元設計(40)
        歯数上下率 = 諸元設計(52)
        歯直角モジュール計算設定 = 諸元設計(53)
        歯直角圧力角計算設定 = 諸元設計(54)
        端面モジュール計算設定 = 諸元設計(55)
        端面圧力角計算設定 = 諸元設計(58)
        オフセット量 = 諸元設計(59)
        内部角度 = 諸元設計(60)
        内部傾き度 = 諸元設計(61)
        寄り内部角度 = 諸元設計(62)
        寄り内部傾き度 = 諸元設計(63)
        '-----------------------------------------------------------------------------------------------------------
        Dim 自動歯数Ⅰ As Double
        Dim 歯みぞ幅 As Double
        Dim 歯顔並 As Double
        自動歯数Ⅰ = 諸元設計(64)
        歯みぞ幅 = 諸元設計(65)
        歯顔並 = 諸元設計(66)
        '-----------------------------------------------------------------------------------------------------------
        Dim 球中心 As Double
        Dim 球歯幅 As Double
        Dim 球中心寄り量 As Double
        Dim 球面幅 As Double
        Dim ピニオン球配置 As Double
        Dim 歯外径ピニオン球径 As Double
        Dim 歯底径ピニオン球径 As Double
        Dim 歯車面出量 As Double
        Dim 歯車先端面角度 As Double
        Dim 歯外径歯面切断量 As Double
        Dim 歯車先端面配置 As Double
        Dim 歯車先端面歯厚張出 As Double
        Dim 歯車先端面切断長 As Double
        Dim 歯底径歯面切断量 As Double
        Dim 歯車歯底面角度Ⅰ As Double
        Dim 歯車配置Ⅰ As Double
        Dim 中央ラック作動角 As Double
        Dim 歯車幅Ⅰ As Double
        Dim 歯車厚み As Double
        Dim 歯車配置Ⅱ As Double
        Dim かさ底角度 As Double
        Dim 歯車歯面底 As Double
        Dim 歯車幅Ⅱ As Double
        Dim 歯車配置Ⅲ As Double
        球中心 = 諸元設計(67)
        球歯幅 = 諸元設計(68)
        球中心寄り量 = 諸元設計(69)
        球面幅 = 諸元設計(73)
        ピニオン球配置 = 諸元設計(71)
        歯外径ピニオン球径 = 諸元設計(72)
        歯底径ピニオン球径 = 諸元設計(56)
        歯車面出量 = 諸元設計(57)
        歯車先端面角度 = 諸元設計(77)
        歯外径歯面切断量 = 諸元設計(78)
        歯車先端面配置 = 諸元設計(79)
        歯車先端面歯厚張出 = 諸元設計(80)
        歯車先端面切断長 = 諸元設計(81)
        歯車歯底面角度Ⅰ = 諸元設計(82)
        歯底径歯面切断量 = 諸元設計(83)
        歯車配置Ⅰ = 諸元設計(84)
        中央ラック作動角 = 諸元設計(85)
        歯車幅Ⅰ = 諸元設計(86)
        歯車厚み = 諸元設計(87)
        歯車配置Ⅱ = 諸元設計(88)
        かさ底角度 = 諸元設計(89)
        歯車歯面底 = 諸元設計(90)
        歯車幅Ⅱ = 諸元設計(91)
        歯車配置Ⅲ = 諸元設計(92)
        '-----------------------------------------------------------------------------------------------------------
        If 球基点 = 0 Then 球回転角 = 0
        If 球基点 = 歯数 Then 球回転角 = 端面圧力角
        '-----------------------------------------------------------------------------------------------------------
        Dim 幅 As Single = Instance.TextBox91.Text
        Dim 始点 As Single = Instance.TextBox90.Text
        Dim X1JD As Single
        Dim X2JD As Single
        Dim 始点X As Single
        Dim 終点X As Single
        Dim 刻みX As Single
        Dim 始点Y As Single
        Dim 終点Y As Single
        Dim 刻みY As Single
        Dim 移動量X As Single
        Dim 移動量Y As Single
        Dim X11JD As Single
        Dim Y11JD As Single
        ' Mode 1 puts the angle in the outer loop and uses only its two ends, since X1JD is 1. It
        ' splits the height range into 50 parts, so it draws lines at the start and end angles
        ' running from 下端 to 上端. Mode 2 swaps the roles: two heights, 下端 and 上端, each drawn as an
        ' arc of 50 segments between the two angles.
        If 表示設定モード = 1 Then
            X1JD = 1
            X2JD = 50
            始点X = 幅
            終点X = 始点
            刻みX = (終点X - 始点X) / X1JD
            始点Y = 球下端
            終点Y = 球上端
            刻みY = (終点Y - 始点Y) / X2JD
        ElseIf 表示設定モード = 2 Then
            X1JD = 1
            X2JD = 50
            始点X = 球下端
            終点X = 球上端
            刻みX = (終点X - 始点X) / X1JD
            始点Y = 幅
            終点Y = 始点
            刻みY = (終点Y - 始点Y) / X2JD
        End If
        ' Any 表示設定モード other than 1 or 2 leaves both steps at 0 and ends here. A For loop with a
        ' zero Step would otherwise never finish. Exit Sub still runs the Finally block.
        If 刻みX = 0 OrElse 刻みY = 0 Then Exit Sub
        ' With X1JD = 1 the step is the whole span, so this loop runs twice, once at the start
        ' value and once at the end. Adding a thousandth of the step keeps the end value from
        ' being lost to Single rounding; for example, 0 to 6.2832 runs against a bound of 6.2895.
        ' Equal start and end give a zero step, and the drawing ends at the test above.
        For X1J As Double = 始点X To 終点X + 刻みX * 0.001 Step 刻みX
            ' The bound sits just inside the end, so the last start value is one step before 終点Y
            ' and the segment drawn from it reaches 終点Y. Example: 0 to 10 in 50 parts gives a step
            ' of 0.2 and a bound of 9.8002, so X2J runs 0, 0.2 … 9.8 and draws 50 segments. A
            ' negative span counts down the same way.
            For X2J As Double = 始点Y To 終点Y - 刻みY * 0.999 Step 刻みY
                ' X11J is the far end of the current segment, so each pass draws a line from X2J
                ' to X11J rather than a single point.
                Dim X11J As Single = X2J + 刻みY
                ' In mode 1 the outer value is the angle shared by both ends, and the inner pair
                ' gives the height at each end.
                If 表示設定モード = 1 Then
                    移動量X = X1J
                    X11JD = X1J
                    移動量Y = X2J
                    Y11JD = X11J
                End If
                ' In mode 2 the outer value is the height shared by both ends, and the inner pair
                ' gives the angle at each end.
                If 表示設定モード = 2 Then
                    移動量Y = X1J
                    Y11JD = X1J
                    移動量X = X2J
                    X11JD = X11J
                End If
                Dim A As Double
                Dim B As Double
                Dim C As Double
                Dim X As Double
                Dim Y As Double
                Dim S As Single
                Dim U As Single
                Dim B1 As Single
                Dim C1 As Single
                Dim D1 As Single
                Dim B2 As Single
                Dim C2 As Single
                Dim D2 As Single
                Dim X111 As Single
                Dim Y111 As Single
                Dim X112 As Single
                Dim Y112 As Single
                A = 球基点 - 球基点
                ' H1 is the center's Z after the (Y, Z) center is turned by 球回転角 about the first
                ' axis. The tilt term below measures from it.
                Dim F1 As Double = 球中心Y * Math.Cos(球回転角) - 球中心Z * Math.Sin(球回転角)
                Dim H1 As Double = 球中心Y * Math.Sin(球回転角) + 球中心Z * Math.Cos(球回転角)
                ' TK1 is the height from H1 up to 上端 times the tangent of the tilt. Its absolute
                ' value is added to every radius, so the top keeps radius |TK1| instead of closing
                ' to a point. A tilt of 0 gives a hemisphere ending in a point at 上端.
                Dim TK1 As Single = (球上端 - H1) * Math.Tan(球傾斜角) * Math.Cos(0)
                Dim TK3 As Single = (球上端 - H1) * Math.Tan(球傾斜角) * Math.Sin(0)
                Dim T11 As Single = 球下端
                ' M1, the height span, is also the radius at 下端. The radius at height h is |TK1| +
                ' Sqrt(M1² − (h − 下端)²). Example with 下端 0, 上端 10 and TK1 0: h = 0 gives 10, h = 6
                ' gives 8 and h = 10 gives 0. A height outside 下端 to 上端 makes the argument
                ' negative, and Math.Sqrt returns NaN.
                Dim M1 As Single = 球上端 - 球下端
                ' X is the cosine part of the radius, laid along the first axis, and B is its sine
                ' part. Both use the start point's angle and height.
                X = (Math.Abs(TK1) + Math.Sqrt(M1 ^ 2 - (移動量Y - 球下端) ^ 2)) * Math.Cos(移動量X)
                B = (Math.Abs(TK1) + Math.Sqrt(M1 ^ 2 - (移動量Y - 球下端) ^ 2)) * Math.Sin(移動量X)
                Dim K11 As Double = 移動量Y
                ' Y and C are the same pair for the segment's far end. K11 and K12 hold the
                ' heights of the two ends.
                Y = (Math.Abs(TK1) + Math.Sqrt(M1 ^ 2 - (Y11JD - 球下端) ^ 2)) * Math.Cos(X11JD)
                C = (Math.Abs(TK1) + Math.Sqrt(M1 ^ 2 - (Y11JD - 球下端) ^ 2)) * Math.Sin(X11JD)
                Dim K12 As Double = Y11JD
                ' For each end, the first-axis part is shifted by 球基点. The sine part and the
                ' height are then turned together by 球回転角 about that axis.
                X111 = 球基点 + X
                Y111 = B * Math.Cos(球回転角) + K11 * Math.Sin(球回転角)
                X112 = -B * Math.Sin(球回転角) + K11 * Math.Cos(球回転角)
                Y112 = 球基点 + Y
                S = C * Math.Cos(球回転角) + K12 * Math.Sin(球回転角)
                U = -C * Math.Sin(球回転角) + K12 * Math.Cos(球回転角)
                B1 = X111
                ' B, C and D are each end after a second turn by 角度切断計算設定 about the same axis.
                ' View 1 uses B and C, view 2 uses B and D, and view 3 uses C and D.
                C1 = Y111 * Math.Cos(角度切断計算設定) - X112 * Math.Sin(角度切断計算設定)
                D1 = Y111 * Math.Sin(角度切断計算設定) + X112 * Math.Cos(角度切断計算設定)
                B2 = Y112
                C2 = S * Math.Cos(角度切断計算設定) - U * Math.Sin(角度切断計算設定)
                D2 = S * Math.Sin(角度切断計算設定) + U * Math.Cos(角度切断計算設定)
                A = 球基点 - 球基点
                F1 = 球中心Y * Math.Cos(球回転角) - 球中心Z * Math.Sin(球回転角)
                H1 = 球中心Y * Math.Sin(球回転角) + 球中心Z * Math.Cos(球回転角)
                ' The same sphere rings as above, with the angle reduced by 角度左右計算設定. These points
                ' feed only the fourth view, through 係数X1 to 係数Z11. Views 1 to 3 use B1 to D2.
                Dim TK11 As Double = (Math.Abs(TK1) + Math.Sqrt(M1 ^ 2 - (移動量Y - 球下端) ^ 2)) * Math.Cos(移動量X - 角度左右計算設定)
                Dim TK31 As Double = (Math.Abs(TK1) + Math.Sqrt(M1 ^ 2 - (移動量Y - 球下端) ^ 2)) * Math.Sin(移動量X - 角度左右計算設定)
                Dim X101 As Double = 移動量Y
                Dim Y101 As Double = (Math.Abs(TK1) + Math.Sqrt(M1 ^ 2 - (Y11JD - 球下端) ^ 2)) * Math.Cos(X11JD - 角度左右計算設定)
                Dim Z101 As Double = (Math.Abs(TK1) + Math.Sqrt(M1 ^ 2 - (Y11JD - 球下端) ^ 2)) * Math.Sin(X11JD - 角度左右計算設定)
                Dim K101 As Double = Y11JD
                Dim X111D As Single = 球基点 + TK11
                Dim Y111D As Single = TK31 * Math.Cos(球回転角) + X101 * Math.Sin(球回転角)
                Dim X112D As Single = -TK31 * Math.Sin(球回転角) + X101 * Math.Cos(球回転角)
                Dim Y112D As Single = 球基点 + Y101
                Dim S1 As Single = Z101 * Math.Cos(球回転角) + K101 * Math.Sin(球回転角)
                Dim U1 As Single = -Z101 * Math.Sin(球回転角) + K101 * Math.Cos(球回転角)
                Dim B11 As Single
                Dim C11 As Single
                Dim D11 As Single
                Dim B21 As Single
                Dim C21 As Single
                Dim D21 As Single
                Dim 係数X1 As Single
                Dim 係数Y1 As Single
                Dim 係数Z1 As Single
                ' B11 to D21 repeat the two turns for the points that 角度左右計算設定 has shifted in
                ' angle. 係数X1 and 係数Y1 are the start's horizontal and vertical position in view 4,
                ' and 係数Z1 and 係数Z11 are the end's. Example: with both view angles 0, 係数X1 equals
                ' C11 and 係数Y1 equals D11, so view 4 shows the same C-D plane as view 3.
                B11 = X111D
                C11 = Y111D * Math.Cos(角度切断計算設定) - X112D * Math.Sin(角度切断計算設定)
                D11 = Y111D * Math.Sin(角度切断計算設定) + X112D * Math.Cos(角度切断計算設定)
                B21 = Y112D
                C21 = S1 * Math.Cos(角度切断計算設定) - U1 * Math.Sin(角度切断計算設定)
                D21 = S1 * Math.Sin(角度切断計算設定) + U1 * Math.Cos(角度切断計算設定)
                係数X1 = B11 * Math.Sin(角度左右計算設定) + C11 * Math.Cos(角度左右計算設定)
                係数Y1 = (B11 * Math.Cos(角度左右計算設定) - C11 * Math.Sin(角度左右計算設定)) * Math.Sin(角度上下計算設定) + D11 * Math.Cos(角度上下計算設定)
                係数Z1 = B21 * Math.Sin(角度左右計算設定) + C21 * Math.Cos(角度左右計算設定)
                Dim 係数Z11 As Single = (B21 * Math.Cos(角度左右計算設定) - C21 * Math.Sin(角度左右計算設定)) * Math.Sin(角度上下計算設定) + D21 * Math.Cos(角度上下計算設定)
                Dim 左1 As Double
                Dim 上1 As Double
                Dim 切断計算設定1 As Double
                Dim 左2 As Double
                Dim 上2 As Double
                Dim 切断計算設定2 As Double
                ' 左1 is the horizontal shift taken from every point. It becomes 寄り歯直角モジュール
                ' (諸元設計(17)) when RadioButton2 or RadioButton5 is chosen under the matching
                ' HomeDetailSettingsForm option, and 0 for the other two buttons. 上1 and 切断計算設定1
                ' are 0 in every branch, so 上2 and 切断計算設定2 end up 0. The RadioButton18 block is
                ' tested last and wins if both options are checked.
                If HomeDetailSettingsForm.Instance.RadioButton17.Checked Then
                    If Instance.RadioButton1.Checked Then
                        左1 = 0
                        上1 = 0
                        切断計算設定1 = 0
                    End If
                    If Instance.RadioButton2.Checked = True Then
                        左1 = 寄り歯直角モジュール
                        上1 = 0
                        切断計算設定1 = 0
                    End If
                End If
                If HomeDetailSettingsForm.Instance.RadioButton18.Checked Then
                    If RadioButton6.Checked = True Then
                        左1 = 0
                        上1 = 0
                        切断計算設定1 = 0
                    End If
                    If RadioButton5.Checked = True Then
                        左1 = 寄り歯直角モジュール
                        上1 = 0
                        切断計算設定1 = 0
                    End If
                End If
                左2 = 左1
                上2 = 上1 * Math.Cos(角度切断計算設定) - 切断計算設定1 * Math.Sin(角度切断計算設定)
                切断計算設定2 = 上1 * Math.Sin(角度切断計算設定) + 切断計算設定1 * Math.Cos(角度切断計算設定)
                ' 左DX1 and 左DY1 put that shift through view 4's projection, so view 4 subtracts
                ' the same offset in its own screen axes. Example: 左2 = 2 with both angles 0 gives
                ' 左DX1 = 0 and 左DY1 = 0.
                Dim 左DX1 As Double = 左2 * Math.Sin(角度左右計算設定) + 上2 * Math.Cos(角度左右計算設定)
                Dim 左DY1 As Double = (左2 * Math.Cos(角度左右計算設定) - 上2 * Math.Sin(角度左右計算設定)) * Math.Sin(角度上下計算設定) + 切断計算設定2 * Math.Cos(角度上下計算設定)
                ' The screen origin comes from TextBox22 and TextBox48 times 座標基準(25). It
                ' overwrites the four values read from 座標基準 before the loop, and the horizontal
                ' and the vertical each feed two names. Example: 横座標 100 with 移動座標設定X 2 puts the
                ' left column's origin at x = 200.
                Dim 横座標 As Double = Instance.TextBox22.Text
                Dim 縦座標 As Double = Instance.TextBox48.Text
                角度原点戻し上下左右計算設定 = 横座標 * 移動座標設定X
                傾き左右計算設定 = 角度原点戻し上下左右計算設定
                傾き上下計算設定 = 縦座標 * 移動座標設定X
                傾き切断計算設定 = 傾き上下計算設定
                ' The four views share one bitmap as a grid. DX1J moves views 3 and 4 250 pixels
                ' right and You moves views 2 and 3 250 pixels down. View 1 is top left, view 4
                ' top right, view 2 bottom left and view 3 bottom right.
                Dim DX1J As Integer = 250
                Dim You As Integer = 250
                Dim D11J As Double
                ' D11J keeps this pass's base scale. The radio choices below may multiply 座標常数Ⅰ by
                ' a factor typed in TextBox102, TextBox104 or TextBox99, and the division after
                ' the last view undoes it, so the factor does not compound across passes. Example:
                ' base 4 and factor 2.5 draw at 10, then return to 4.
                D11J = 座標常数Ⅰ
                Dim 座標常数Ⅰ2 As Double
                '---------------------------------------------------------------------------------------
                If HomeDetailSettingsForm.Instance.RadioButton17.Checked Then
                    If Instance.RadioButton41.Checked Then
                        座標常数Ⅰ2 = Instance.TextBox102.Text
                        座標常数Ⅰ = 座標常数Ⅰ2 * D11J
                    End If
                    If Instance.RadioButton46.Checked = True Then
                        If Instance.RadioButton21.Checked Then
                            座標常数Ⅰ2 = Instance.TextBox104.Text
                            座標常数Ⅰ = 座標常数Ⅰ2 * D11J
                        End If
                    End If
                    If Instance.RadioButton45.Checked Then
                        If Instance.RadioButton24.Checked Then
                            座標常数Ⅰ2 = Instance.TextBox99.Text
                            座標常数Ⅰ = 座標常数Ⅰ2 * D11J
                        End If
                    End If
                End If
                '---------------------------------------------------------------------------------------
                If 設定表示設定.Instance.RadioButton50.Checked Then GoTo OY15
                ' This test and the one above it skip only view 1: the RadioButton50 option on
                ' 設定表示設定 being checked, or a negative center Z. The other views still go through
                ' their own tests.
                If 球中心Z < 0 Then GoTo OY15
                ' The radio buttons pick which views to draw. 24, 25, 21 and 22 draw view 1, 2, 3
                ' or 4 alone. 23 draws views 1 and 2, 32 views 1 and 3, 31 views 1 and 4, 30 views
                ' 2 and 3, 34 views 2 and 4, and 35 views 3 and 4. 29 draws views 1 to 3, 28 views
                ' 1, 2 and 4, 27 views 1, 3 and 4, 26 views 2 to 4, and 33 all four. Each block
                ' lists the buttons that include its view.
                If Instance.RadioButton33.Checked = True Then GoTo OY1
                If Instance.RadioButton27.Checked = True Then GoTo OY1
                If Instance.RadioButton28.Checked = True Then GoTo OY1
                If Instance.RadioButton29.Checked = True Then GoTo OY1
                If Instance.RadioButton23.Checked = True Then GoTo OY1
                If Instance.RadioButton32.Checked = True Then GoTo OY1
                If Instance.RadioButton31.Checked = True Then GoTo OY1
                If Instance.RadioButton24.Checked = True Then GoTo OY1
                GoTo OY15
OY1:
                ' View 1 plots B across and C up as origin + scale × (value − shift). The vertical
                ' sign is flipped because screen y grows downward. CInt rounds to the nearest
                ' integer with halves to even, so 12.5 becomes 12, and it throws OverflowException
                ' beyond the Integer range.
                Dim 線1X1 As Integer = CInt(角度原点戻し上下左右計算設定 + 座標常数Ⅰ * (B1 - 左2))
                Dim 線1Y1 As Integer = CInt(傾き上下計算設定 - 座標常数Ⅰ * (C1 - 上2))
                Dim 線1X2 As Integer = CInt(角度原点戻し上下左右計算設定 + 座標常数Ⅰ * (B2 - 左2) - 座標常数Ⅰ * (B2 - B1) * 角度座標常数)
                Dim 線1Y2 As Integer = CInt(傾き上下計算設定 - 座標常数Ⅰ * (C2 - 上2) + 座標常数Ⅰ * (C2 - C1) * 角度座標常数)
                ' Color codes 0 to 4 map to black, blue, green, cyan and red, and any other code
                ' draws black.
                If 色設定歯先 = 0 Then
                    GR.DrawLine(Pens.Black, 線1X1, 線1Y1, 線1X2, 線1Y2)
                ElseIf 色設定歯先 = 1 Then
                    GR.DrawLine(Pens.Blue, 線1X1, 線1Y1, 線1X2, 線1Y2)
                ElseIf 色設定歯先 = 2 Then
                    GR.DrawLine(Pens.Green, 線1X1, 線1Y1, 線1X2, 線1Y2)
                ElseIf 色設定歯先 = 3 Then
                    GR.DrawLine(Pens.Cyan, 線1X1, 線1Y1, 線1X2, 線1Y2)
                ElseIf 色設定歯先 = 4 Then
                    GR.DrawLine(Pens.Red, 線1X1, 線1Y1, 線1X2, 線1Y2)
                Else
                    GR.DrawLine(Pens.Black, 線1X1, 線1Y1, 線1X2, 線1Y2)
                End If
                ' A feed flag of 1 draws the same segment again with the 2-pixel black pen, on top
                ' of the colored line.
                If 送り加工状態 = 1 Then
                    GR.DrawLine(myPen5, 線1X1, 線1Y1, 線1X2, 線1Y2)
                End If
OY15:
                If Instance.RadioButton33.Checked = True Then GoTo OY2
                If Instance.RadioButton26.Checked = True Then GoTo OY2
                If Instance.RadioButton28.Checked = True Then GoTo OY2
                If Instance.RadioButton29.Checked = True Then GoTo OY2
                If Instance.RadioButton23.Checked = True Then GoTo OY2
                If Instance.RadioButton30.Checked = True Then GoTo OY2
                If Instance.RadioButton34.Checked = True Then GoTo OY2
                If Instance.RadioButton25.Checked = True Then GoTo OY2
                GoTo OY3
OY2:
                Dim 線2X1 As Integer = CInt(角度原点戻し上下左右計算設定 + 座標常数Ⅰ * (B1 - 左2))
                ' View 2 plots B across and D up, 250 pixels lower. It measures from 傾き切断計算設定,
                ' which holds the same vertical origin.
                Dim 線2Y1 As Integer = CInt(傾き切断計算設定 - 座標常数Ⅰ * (D1 - 切断計算設定2) + You)
                Dim 線2X2 As Integer = CInt(角度原点戻し上下左右計算設定 + 座標常数Ⅰ * (B2 - 左2) - 座標常数Ⅰ * (B2 - B1) * 角度座標常数)
                Dim 線2Y2 As Integer = CInt(傾き切断計算設定 - 座標常数Ⅰ * (D2 - 切断計算設定2) + 座標常数Ⅰ * (D2 - D1) * 角度座標常数 + You)
                If 色設定歯先 = 0 Then
                    GG.DrawLine(Pens.Black, 線2X1, 線2Y1, 線2X2, 線2Y2)
                ElseIf 色設定歯先 = 1 Then
                    GG.DrawLine(Pens.Blue, 線2X1, 線2Y1, 線2X2, 線2Y2)
                ElseIf 色設定歯先 = 2 Then
                    GG.DrawLine(Pens.Green, 線2X1, 線2Y1, 線2X2, 線2Y2)
                ElseIf 色設定歯先 = 3 Then
                    GG.DrawLine(Pens.Cyan, 線2X1, 線2Y1, 線2X2, 線2Y2)
                ElseIf 色設定歯先 = 4 Then
                    GG.DrawLine(Pens.Red, 線2X1, 線2Y1, 線2X2, 線2Y2)
                Else
                    GG.DrawLine(Pens.Black, 線2X1, 線2Y1, 線2X2, 線2Y2)
                End If
                If 送り加工状態 = 1 Then
                    GG.DrawLine(myPen5, 線2X1, 線2Y1, 線2X2, 線2Y2)
                End If
OY3:
                If Instance.RadioButton33.Checked = True Then GoTo OY4
                If Instance.RadioButton26.Checked = True Then GoTo OY4
                If Instance.RadioButton27.Checked = True Then GoTo OY4
                If Instance.RadioButton29.Checked = True Then GoTo OY4
                If Instance.RadioButton32.Checked = True Then GoTo OY4
                If Instance.RadioButton30.Checked = True Then GoTo OY4
                If Instance.RadioButton35.Checked = True Then GoTo OY4
                If Instance.RadioButton21.Checked = True Then GoTo OY4
                GoTo OY5
OY4:
                ' View 3 plots C across and D up in the lower right cell. C is measured from the
                ' column origin 傾き左右計算設定 rather than from the vertical one.
                Dim 線3X1 As Integer = CInt(傾き左右計算設定 + 座標常数Ⅰ * (C1 - 上2) + DX1J)
                Dim 線3Y1 As Integer = CInt(傾き切断計算設定 - 座標常数Ⅰ * (D1 - 切断計算設定2) + You)
                Dim 線3X2 As Integer = CInt(傾き左右計算設定 + 座標常数Ⅰ * (C2 - 上2) - 座標常数Ⅰ * (C2 - C1) * 角度座標常数 + DX1J)
                Dim 線3Y2 As Integer = CInt(傾き切断計算設定 - 座標常数Ⅰ * (D2 - 切断計算設定2) + 座標常数Ⅰ * (D2 - D1) * 角度座標常数 + You)
                If 色設定歯先 = 0 Then
                    GI.DrawLine(Pens.Black, 線3X1, 線3Y1, 線3X2, 線3Y2)
                ElseIf 色設定歯先 = 1 Then
                    GI.DrawLine(Pens.Blue, 線3X1, 線3Y1, 線3X2, 線3Y2)
                ElseIf 色設定歯先 = 2 Then
                    GI.DrawLine(Pens.Green, 線3X1, 線3Y1, 線3X2, 線3Y2)
                ElseIf 色設定歯先 = 3 Then
                    GI.DrawLine(Pens.Cyan, 線3X1, 線3Y1, 線3X2, 線3Y2)
                ElseIf 色設定歯先 = 4 Then
                    GI.DrawLine(Pens.Red, 線3X1, 線3Y1, 線3X2, 線3Y2)
                Else
                    GI.DrawLine(Pens.Black, 線3X1, 線3Y1, 線3X2, 線3Y2)
                End If
                If 送り加工状態 = 1 Then
                    GI.DrawLine(myPen5, 線3X1, 線3Y1, 線3X2, 線3Y2)
                End If
OY5:
                If Instance.RadioButton33.Checked = True Then GoTo OY6
                If Instance.RadioButton26.Checked = True Then GoTo OY6
                If Instance.RadioButton27.Checked = True Then GoTo OY6
                If Instance.RadioButton28.Checked = True Then GoTo OY6
                If Instance.RadioButton31.Checked = True Then GoTo OY6
                If Instance.RadioButton34.Checked = True Then GoTo OY6
                If Instance.RadioButton35.Checked = True Then GoTo OY6
                If Instance.RadioButton22.Checked = True Then GoTo OY6
                GoTo OY7
OY6:
                ' View 4 plots the projected 係数 values in the upper right cell, each minus the
                ' shift as projected into 左DX1 and 左DY1.
                Dim 線4X1 As Integer = CInt(傾き左右計算設定 + 座標常数Ⅰ * (係数X1 - 左DX1) + DX1J)
                Dim 線4Y1 As Integer = CInt(傾き上下計算設定 - 座標常数Ⅰ * (係数Y1 - 左DY1))
                Dim 線4X2 As Integer = CInt(傾き左右計算設定 + 座標常数Ⅰ * (係数Z1 - 左DX1) - 座標常数Ⅰ * (係数Z1 - 係数X1) * 角度座標常数 + DX1J)
                Dim 線4Y2 As Integer = CInt(傾き上下計算設定 - 座標常数Ⅰ * (係数Z11 - 左DY1) + 座標常数Ⅰ * (係数Z11 - 係数Y1) * 角度座標常数)
                If 色設定歯先 = 0 Then
                    GJ.DrawLine(Pens.Black, 線4X1, 線4Y1, 線4X2, 線4Y2)
                ElseIf 色設定歯先 = 1 Then
                    GJ.DrawLine(Pens.Blue, 線4X1, 線4Y1, 線4X2, 線4Y2)
                ElseIf 色設定歯先 = 2 Then
                    GJ.DrawLine(Pens.Green, 線4X1, 線4Y1, 線4X2, 線4Y2)
                ElseIf 色設定歯先 = 3 Then
                    GJ.DrawLine(Pens.Cyan, 線4X1, 線4Y1, 線4X2, 線4Y2)
                ElseIf 色設定歯先 = 4 Then
                    GJ.DrawLine(Pens.Red, 線4X1, 線4Y1, 線4X2, 線4Y2)
                Else
                    GJ.DrawLine(Pens.Black, 線4X1, 線4Y1, 線4X2, 線4Y2)
                End If
                If 送り加工状態 = 1 Then
                    GJ.DrawLine(myPen5, 線4X1, 線4Y1, 線4X2, 線4Y2)
                End If
OY7:
                ' Divides the typed factor back out so that the next pass's D11J starts from the
                ' base scale again.
                If 座標常数Ⅰ2 <> 0 Then 座標常数Ⅰ = 座標常数Ⅰ / 座標常数Ⅰ2
            Next X2J

        Next X1J
        '-----------------------------------------------------------------------------------------------------------
        Finally
        ' Releases each Graphics object, the font and the pen created before the Try, on a normal
        ' end, an early exit or an exception. The lines already drawn remain on PictureBox37's
        ' image.
        GR.Dispose()
        GH.Dispose()
        GG.Dispose()
        GI.Dispose()
        GJ.Dispose()
        FONT.Dispose()
        myPen5.Dispose()
        End Try
    End Sub

End Class
