' Draws one 3D line segment, whole or as a long-and-short dash pattern, into the form's drawing
' images as up to three orthographic views and one rotated projection view. 線画 takes the segment's
' endpoints, colour code, line style and a second segment from the XSEN array. It reads scale,
' view angles and the analysis mode from the coordinate-base, home and design-data arrays. On
' every dash it also reads placement and magnification from the form's radio buttons and text
' boxes. Each dash is rotated by THETA2 about the X axis, projected, scaled about a chosen center
' and drawn on PictureBox37, PictureBox41 or PictureBox39, depending on the checked layout option.
' When the analysis setting at index 5 is 40, the orthographic views are skipped and the projected
' quad between the two segments is filled with a colour taken from the direction of the start
' point.
Partial Public Class 図設計図
    Inherits Form

    ''' <summary>
    ''' XSEN must hold at least 20 entries, because index 19 is read. Indices 0 to 5 are the segment
    ''' being drawn and 10 to 15 the second segment. Index 6 controls how far the drawn end is
    ''' pulled back toward the start, index 7 picks the colour, index 9 the line style and index 19
    ''' the thick overlay. Entries 8 and 16 to 18 are not read. The values are narrowed to Single
    ''' here, so later arithmetic on them runs at single precision.
    ''' </summary>
    Public Sub 線画(ByVal XSEN As Double())
        Dim X0 As Single = XSEN(0)
        Dim Y0 As Single = XSEN(1)
        Dim Z0 As Single = XSEN(2)
        Dim X3 As Single = XSEN(3)
        Dim Y3 As Single = XSEN(4)
        Dim Z3 As Single = XSEN(5)
        ' This second pair is rotated and projected like the main pair but is never split into
        ' dashes. It only supplies the far two corners of the filled quad in the projection view.
        Dim X1D As Single = XSEN(10)
        Dim Y1D As Single = XSEN(11)
        Dim Z1D As Single = XSEN(12)
        Dim X2D As Single = XSEN(13)
        Dim Y2D As Single = XSEN(14)
        Dim Z2D As Single = XSEN(15)
        ' REVonoff scales how far the drawn end point is pulled back toward the start point.
        ' colONO picks a pen colour by exact match. w selects solid (0) or dashed (1). G88w equal
        ' to 1 adds a thick black stroke over the coloured one.
        Dim REVonoff As Single = XSEN(6)
        Dim colONO As Single = XSEN(7)
        Dim w As Single = XSEN(9)
        Dim G88w As Single = XSEN(19)

        ' The 2-pixel black pen is used only for the G88w overlay and is disposed in the Finally
        ' block.
        Dim P1 As Pen = New Pen(Color.Black, 2)

        ' Each view gets its own Graphics, but several of them wrap the same image, so all views
        ' sent to one picture box land on one bitmap. Graphics.FromImage throws if a picture box
        ' has no image, so each of the three boxes must already hold one.
        Dim g As Graphics = Graphics.FromImage(Instance.PictureBox37.Image)
        Dim g2 As Graphics = Graphics.FromImage(Instance.PictureBox37.Image)
        Dim g3 As Graphics = Graphics.FromImage(Instance.PictureBox37.Image)
        Dim g8 As Graphics = Graphics.FromImage(Instance.PictureBox37.Image)
        Dim g11 As Graphics = Graphics.FromImage(Instance.PictureBox37.Image)

        Dim g4 As Graphics = Graphics.FromImage(Instance.PictureBox41.Image)
        Dim g5 As Graphics = Graphics.FromImage(Instance.PictureBox41.Image)
        Dim g6 As Graphics = Graphics.FromImage(Instance.PictureBox41.Image)
        Dim g9 As Graphics = Graphics.FromImage(Instance.PictureBox41.Image)
        Dim g12 As Graphics = Graphics.FromImage(Instance.PictureBox41.Image)

        Dim g7 As Graphics = Graphics.FromImage(Instance.PictureBox39.Image)
        Dim g10 As Graphics = Graphics.FromImage(Instance.PictureBox39.Image)
        Dim g14 As Graphics = Graphics.FromImage(Instance.PictureBox39.Image)
        Dim g15 As Graphics = Graphics.FromImage(Instance.PictureBox39.Image)
        Dim g16 As Graphics = Graphics.FromImage(Instance.PictureBox39.Image)
        ' The Try covers every step that can throw, such as CDbl on text box contents or CInt on
        ' an out-of-range pixel value. The Finally then still releases the Graphics objects and
        ' the pen while the exception propagates to the caller.
        Try

        Dim PAI As Double = 3.14159265358979

        '格納用解析設定(60)
        Dim 格納用解析設定(60) As Double
        格納用解析設定 = ホーム.Instance.解析設定()
        ' Only the value 40 changes behaviour here. It suppresses the three orthographic views and
        ' enables the filled quad in the projection view.
        Dim HANTEN As Double = 格納用解析設定(5)
        '格納用歯車設定(60)
        Dim 格納用歯車設定(60) As Double
        格納用歯車設定 = 設定歯車設定.Instance.歯車設定()
        Dim RadNiti As Double = 格納用歯車設定(21)
        '格納用座標基準(60)
        Dim 格納用座標基準(60) As Double
        格納用座標基準 = 座標基準()
        ' SK1 converts the BaseX and BaseY text box values into the pixel origin of the views.
        Dim SK1 As Double = 格納用座標基準(25)               'SK1 図座標の単位尺度

        ' YouseNo is the pixels-per-model-unit factor. Inside the loop it is temporarily
        ' multiplied by the chosen magnification and restored at the end of each pass.
        Dim YouseNo As Double = 格納用座標基準(1)

        ' PHINNUM and ThetaBUNKATU are the two angles of the projection view. PHINNUM turns the
        ' rotated point in the X-Y plane and ThetaBUNKATU tilts the result before Z is mixed in.
        Dim PHINNUM As Double = 格納用座標基準(18)           '角度計算基準位置T0 (単位:rad)
        Dim ThetaBUNKATU As Double = 格納用座標基準(19)

        ' THETA2 rotates the segment, its second pair and the center about the X axis before any
        ' view is computed.
        Dim THETA2 As Double = 格納用座標基準(21)            'X1,Y1,Z1軸回転角θ2 (単位:rad)

        ' These four origin values are replaced on every pass from BaseX and BaseY before any
        ' drawing uses them.
        Dim PHDX1 As Double = 格納用座標基準(26)             '視点位置    追加rev3.3.2_04
        Dim PHDY1 As Double = 格納用座標基準(27)             '視点位置    追加rev3.3.2_04
        Dim PHDX2 As Double = 格納用座標基準(28)             '視点位置    追加rev3.3.2_04
        Dim PHDY2 As Double = 格納用座標基準(29)             '視点位置    追加rev3.3.2_04

        '格納用設計諸元設計(300)
        Dim 格納用設計諸元設計(300) As Double
        格納用設計諸元設計 = 設計諸元設計.Instance.諸元設計()
        Dim b As Double = 格納用設計諸元設計(11)             'b 歯幅
        Dim mn As Double = 格納用設計諸元設計(1)           'mn モジュール
        Dim KAKUdo As Double = 格納用設計諸元設計(3)        'インボリュート圧力角α
        Dim SIN_KAKU As Double = 格納用設計諸元設計(4)

        Dim Z1 As Double = 格納用設計諸元設計(12)           'Z1  歯数
        Dim D1 As Double = 格納用設計諸元設計(13)           'D1 基準ピッチ円直径
        Dim DA1 As Double = 格納用設計諸元設計(14)          'DA1 歯先円直径
        Dim DF1 As Double = 格納用設計諸元設計(15)          'DF1 歯底円直径
        Dim SDB1 As Double = 格納用設計諸元設計(16)         'SDB1 歯底円弧巾　変数名変更 'DB1→SDB1
        ' KA1 becomes the X coordinate of the drawing center when the second center option of the
        ' active layout is checked.
        Dim KA1 As Double = 格納用設計諸元設計(17)          'KA1 基準ピッチ円上歯厚
        Dim KB1 As Double = 格納用設計諸元設計(18)          'KB1 基礎円上歯厚
        Dim HA1 As Double = 格納用設計諸元設計(19)          'HA1 歯末のたけ
        Dim HB1 As Double = 格納用設計諸元設計(20)          'HB1 歯元のたけ
        Dim D01 As Double = 格納用設計諸元設計(2)   '無負荷外径 追加rev3.3.1_02

        Dim X1_X2 As Double = 格納用設計諸元設計(31)       'X1,Y1,Z1軸上のX=0の点-X1,Y1,Z1軸交点間の距離
        Dim THETA1 As Double = 格納用設計諸元設計(32)      'X1,Y1,Z1軸基準姿勢時,X1,Y1,Z1軸とX2,Y2,Z2軸のなす角θ1
        Dim SCX1 As Double = 格納用設計諸元設計(33)        'SCX1
        Dim SCY1 As Double = 格納用設計諸元設計(34)        'SCY1
        Dim THETA0_1 As Double = 格納用設計諸元設計(35)     'φ0-0方向45°開始,θ1方向ベクトル角度θ0-1  ミス訂正rev3.3.1_02
        Dim THETA0_2 As Double = 格納用設計諸元設計(36)     'φ0-0方向45°開始,θ2方向ベクトル角度θ0-2  ミス訂正rev3.3.1_02
        Dim Z3DLOOP As Double = 格納用設計諸元設計(37)      'z3の描画分割数        追加一般rev3.3.2_09
        Dim TH5K As Double = 格納用設計諸元設計(38)         'THETA5の角度          追加一般rev3.3.2_09
        Dim KX1SENTAN As Double = 格納用設計諸元設計(41)    'KX1SENTAN  追加rev3.3.1_03
        Dim KY1SENTAN As Double = 格納用設計諸元設計(42)    'KY1SENTAN  追加rev3.3.1_03
        Dim DispPartRAD1 As Double = 格納用設計諸元設計(43)      'DispPartRAD1     追加rev3.3.1_01
        Dim DispPartTHITA2 As Double = 格納用設計諸元設計(44)    'DispPartTHITA2   追加rev3.3.1_01
        Dim DispPartRAD2 As Double = 格納用設計諸元設計(45)      'DispPartRAD2     追加rev3.3.1_01
        Dim DispPartTHITA1 As Double = 格納用設計諸元設計(46)    'DispPartTHITA1   追加rev3.3.1_01
        Dim DISPX1 As Double = 格納用設計諸元設計(39)       'DISPX1計算用
        Dim DISPY1 As Double = 格納用設計諸元設計(40)       'DISPY1計算用

        Dim DBIG As Double = 格納用設計諸元設計(52)          'DBIG 最大山径D1+SDA1
        Dim RTAN1 As Double = 格納用設計諸元設計(53)        'RTAN1 =DBIG/2*SIN(KAKUdo)
        Dim SQRADAHB2 As Double = 格納用設計諸元設計(54)    'SQRADAHB2 =DA1^2-SDB1^2
        Dim SQRADFHB1 As Double = 格納用設計諸元設計(55)    'SQRADFHB1 =DF1^2-SDB1^2

        Dim FAI0 As Double = 格納用設計諸元設計(58)        'FAI0 位相角φ0(歯数比-計算用内部無次元数),0≦φ0≦2π
        Dim FAI1 As Double = 格納用設計諸元設計(59)        'FAI1 仮φ1
        Dim FAI12 As Double = 格納用設計諸元設計(60)       'FAI12 φ1 (歯数比-計算用内部無次元数),0≦φ1≦2π
        Dim FAI2 As Double = 格納用設計諸元設計(61)        'FAI2 φ2 (歯数比-計算用内部無次元数),0≦φ2≦2π
        Dim FAI01 As Double = 格納用設計諸元設計(62)       'FAI01 φ0返還角度(°)
        Dim FAI11 As Double = 格納用設計諸元設計(63)       'FAI11 φ1返還角度(°)
        Dim FAI21 As Double = 格納用設計諸元設計(64)       'FAI21 φ2返還角度(°)
        Dim ANGLE As Double = 格納用設計諸元設計(65)       'ANGLE   寸法表(mm)用歯車1回転角度
        Dim KeisanKAKUdo As Double = 格納用設計諸元設計(66)      '計算上角度(°)
        Dim KX0SENTAN As Double = 格納用設計諸元設計(67)    '0番目の歯先丸め側面の長さ     追加rev3.3.2_02
        Dim LENGTH1 As Double = 格納用設計諸元設計(68)      '歯先丸め側面の長さ           追加rev3.3.2_02
        Dim J1 As Double = 格納用設計諸元設計(69)           'J1  歯形線数
        Dim Npin As Double = 格納用設計諸元設計(73)        '内ピン数
        Dim KdsA As Double = 格納用設計諸元設計(71)        'KdsA  ピン中心円直径
        Dim KdsK As Double = 格納用設計諸元設計(72)        'KdsK  ピン直径
        Dim THEnSEN As Double = 格納用設計諸元設計(56)     'THEnSEN 歯線角度
        Dim Npi As Double = 格納用設計諸元設計(57)         'Npi πN

        Dim RC As Double = 格納用設計諸元設計(77)          'RC     歯車式カム用ローラ直径
        Dim ROSC1 As Double = 格納用設計諸元設計(78)        'ROSC1 歯車式カムの山径	部分長歯長さがある時 追加rev3.3.2_01
        Dim RS1 As Double = 格納用設計諸元設計(79)         'RS1	歯車式カムの歯底円径	部分長歯長さがある時 追加rev3.3.2_01
        Dim ROSC As Double = 格納用設計諸元設計(80)        'ROSC  歯車式カムの山の径
        Dim RSC As Double = 格納用設計諸元設計(81)         'RSC  歯車式カムの谷径
        Dim RADcd As Double = 格納用設計諸元設計(82)       'RADcd 	 基本円ロール半径
        Dim RADcdMAX As Double = 格納用設計諸元設計(83)    'RADcdMAX	 外カムの谷径の頂点までの半径
        Dim RADcuMIN As Double = 格納用設計諸元設計(84)    'RADcuMIN	 内カムの山径の底点までの半径
        Dim KTHETAsen As Double = 格納用設計諸元設計(85)   'KTHETAsen,線数dpn決定用,θsen=0(°)間隔
        Dim ROHAN As Double = 格納用設計諸元設計(86)       'ROHAN  半ローラ山数
        Dim KROLA1X As Double = 格納用設計諸元設計(87)     'KROLA1X  1番目の半ローラ円弧中心X座標
        Dim RdkD1 As Double = 格納用設計諸元設計(88)       'RdkD1  ピッチ円直径
        Dim RdkR As Double = 格納用設計諸元設計(89)        'RdkR  ピッチ円とロール円との接点の半径
        Dim Kxy0 As Double = 格納用設計諸元設計(90)        'Kxy0  1番目の半ローラ円弧中心からロール円上の点(x,y)
        Dim KzXY As Double = 格納用設計諸元設計(91)        'KzXY z方向本物距離
        Dim KdsROL As Double = 格納用設計諸元設計(92)      'KdsROL  円筒状ローラ直径

        ' A1D is the segment length in model units, and dash positions along the segment are
        ' measured on the same scale. For example, (0,0,0) to (3,4,0) gives A1D = 5.
        Dim A1D As Single = Math.Sqrt((X3 - X0) ^ 2 + (Y3 - Y0) ^ 2 + (Z3 - Z0) ^ 2)   'A1D 2点間距離
        Dim WR As Single = 0          'WR 2点間距離上の始点
        Dim WL As Single = A1D        'WL 2点間距離上の終点

        Dim AX1D As Single
        Dim AY1D As Single
        Dim AZ1D As Single
        ' A zero-length segment gets a zero direction vector instead of dividing by zero, so every
        ' dash end collapses onto the start point.
        If A1D = 0 Then
            AX1D = 0
            AY1D = 0
            AZ1D = 0
        Else
            ' This is the unit direction of the segment. For the 3-4-0 example it is (0.6, 0.8,
            ' 0). Multiplying it by a distance along the segment gives the offset from the start
            ' point.
            AX1D = (X3 - X0) / A1D
            AY1D = (Y3 - Y0) / A1D
            AZ1D = (Z3 - Z0) / A1D
        End If
        ' The end point is rebuilt from start, direction and length at Single precision. For a
        ' zero-length segment this sets it equal to the start point.
        X3 = X0 + AX1D * A1D     ' X3再定義
        Y3 = Y0 + AY1D * A1D     ' Y3再定義
        Z3 = Z0 + AZ1D * A1D     ' Z3再定義

        ' The original start point is kept as the anchor for every dash. X0 to Z0 are overwritten
        ' with each dash's own start inside the loop.
        Dim X1D3 As Single = X0  '線の左端のX座標
        Dim Y1D3 As Single = Y0  '線の左端のY座標
        Dim Z1D3 As Single = Z0  '線の左端のZ座標

        ' These copies restore WR, WL and A1D at the end of each pass, so every dash is measured
        ' from the same baseline.
        Dim A1D9 As Single = A1D      'A1D9 2点間距離
        Dim WR9 As Single = WR        'WR9   2点間距離上の値
        Dim WL9 As Single = WL        'WL9   2点間距離上の値

        Dim R As Single               '長い線の長さ
        Dim ShortOffset As Single     '短い線の開始位置
        Dim ShortDash As Single       '短い線の長さ
        Dim DashPitch As Single       '線の繰り返し間隔
        Dim OuterStart As Single
        Dim OuterEnd As Single
        Dim OuterStep As Single
        Dim InnerStart As Single
        Dim InnerEnd As Single
        Dim InnerStep As Single
        Dim C1 As Single
        Dim B1 As Single

        ' Solid style makes both loops run exactly once. The whole segment from WR = 0 to WL = A1D
        ' is then drawn as one line.
        If w = 0 Then
            OuterStart = 0
            OuterEnd = OuterStart
            OuterStep = 1
            InnerStart = 1
            InnerEnd = InnerStart
            InnerStep = 1
        End If
        ' The dashed style repeats every 3.5 model units. It draws a long dash of 2 units, leaves
        ' a 0.5 gap, draws a short dash of 0.5 and then leaves a final 0.5 gap. Only w values of 0
        ' and 1 set up the loop bounds.
        If w = 1 Then
            R = 2
            ShortOffset = R + R / 4
            ShortDash = R / 4
            DashPitch = R + 3 * R / 4
            OuterStep = DashPitch
            OuterStart = 0
            OuterEnd = A1D
            InnerStart = 1
            InnerEnd = 2
            InnerStep = 1
        End If

        Dim Magnification As Double
        Dim BaseX As Double
        Dim BaseY As Double
        Dim OffsetX As Integer
        Dim OffsetY As Integer
        Dim CenterX0 As Double
        Dim CenterY0 As Double
        Dim CenterZ0 As Double

        ' The outer loop walks the pattern start along the segment, and the inner loop draws the
        ' long dash and then the short dash. With A1D = 5, DashPos takes 0 and 3.5. That gives
        ' dashes [0,2], [2.5,3], [3.5,5] (clamped from 5.5) and a near-zero piece starting at
        ' 4.9999.
        For DashPos As Single = OuterStart To OuterEnd Step OuterStep
            For DashNo As Single = InnerStart To InnerEnd Step InnerStep
                If w = 1 Then
                    ' C1 adds WR, which was reset to WR9 (0) at the end of the previous pass. The
                    ' long dash therefore starts exactly at DashPos.
                    If DashNo = 1 Then
                        C1 = WR + DashPos
                        B1 = C1 + R
                    End If
                    ' The short dash starts ShortOffset (2.5) past the pattern start. This relies
                    ' on WR having been restored to 0 after the long dash, not left at the long
                    ' dash's start.
                    If DashNo = 2 Then
                        C1 = WR + ShortOffset + DashPos
                        B1 = C1 + ShortDash
                    End If
                    WR = C1
                    WL = B1
                    ' A dash that would run past the segment end is clipped. The start is held
                    ' just below A1D, so a dash starting beyond the end shrinks to a sliver rather
                    ' than reversing direction.
                    If WR > A1D Then
                        WR = A1D - 0.0001
                    End If
                    If WL > A1D Then
                        WL = A1D
                    End If
                End If

                ' These are the 3D end points of the current dash, or of the whole segment when w
                ' is 0, measured along the unit direction from the saved start.
                X0 = X1D3 + AX1D * WR
                Y0 = Y1D3 + AY1D * WR
                Z0 = Z1D3 + AZ1D * WR
                X3 = X1D3 + AX1D * WL
                Y3 = Y1D3 + AY1D * WL
                Z3 = Z1D3 + AZ1D * WL

                ' The configured scale is saved so that the magnification applied below does not
                ' compound over passes. It is restored at the end of the pass.
                Dim BaseScale As Double = YouseNo
                ' The origin and magnification are re-read from the text boxes on every dash. CDbl
                ' throws if a box holds text that is not a number. When this option is unchecked,
                ' BaseX, BaseY and the offsets keep their defaults of 0, so the views are drawn
                ' from the image corner.
                If HomeDetailSettingsForm.Instance.RadioButton17.Checked Then
                    BaseX = CDbl(Instance.TextBox22.Text)
                    BaseY = CDbl(Instance.TextBox48.Text)
                    ' This layout uses the TextBox102 magnification at full base scale. It shifts
                    ' the Z-based views down by 250 pixels and the side and projection views right
                    ' by 250 pixels.
                    If Instance.RadioButton41.Checked Then
                        OffsetX = 250
                        OffsetY = 250
                        Magnification = CDbl(Instance.TextBox102.Text)
                        YouseNo = Magnification * BaseScale
                    End If
                    ' This layout keeps the views without a pixel offset and moves the origin by
                    ' 40 and 50 units, which are scaled by SK1 below. The magnification comes from
                    ' TextBox105 or TextBox104, depending on RadioButton24 or RadioButton21, and
                    ' is multiplied by an extra 1.5.
                    If Instance.RadioButton46.Checked Then
                        OffsetX = 0
                        OffsetY = 0
                        ' The += does not accumulate over passes, because BaseX and BaseY are
                        ' reloaded from their text boxes at the top of this block each time.
                        BaseX += 40
                        BaseY += 50
                        If Instance.RadioButton24.Checked Then
                            Magnification = CDbl(Instance.TextBox105.Text)
                            YouseNo = Magnification * BaseScale * 1.5
                        End If
                        If Instance.RadioButton21.Checked Then
                            Magnification = CDbl(Instance.TextBox104.Text)
                            YouseNo = Magnification * BaseScale * 1.5
                        End If
                    End If
                    ' This layout combines the 250-pixel view offsets with the 40 and 50 origin
                    ' shift. It takes its magnification from TextBox99 or TextBox103, again scaled
                    ' by 1.5.
                    If Instance.RadioButton45.Checked Then
                        OffsetX = 250
                        OffsetY = 250
                        BaseX += 40
                        BaseY += 50
                        If Instance.RadioButton24.Checked Then
                            Magnification = CDbl(Instance.TextBox99.Text)
                            YouseNo = Magnification * BaseScale * 1.5
                        End If
                        If Instance.RadioButton21.Checked Then
                            Magnification = CDbl(Instance.TextBox103.Text)
                            YouseNo = Magnification * BaseScale * 1.5
                        End If
                    End If
                End If

                ' The drawing center is the model point placed at the pixel origin: either the
                ' model origin or (KA1, 0, 0). If no center option of the active layout is
                ' checked, the previous values stay in place, which are 0 on the first pass.
                If Instance.RadioButton41.Checked Then
                    If Instance.RadioButton1.Checked Then
                        CenterX0 = 0
                        CenterY0 = 0
                        CenterZ0 = 0
                    End If
                    If Instance.RadioButton2.Checked Then
                        CenterX0 = KA1
                        CenterY0 = 0
                        CenterZ0 = 0
                    End If
                End If
                If Instance.RadioButton45.Checked Then
                    If Instance.RadioButton39.Checked Then
                        CenterX0 = 0
                        CenterY0 = 0
                        CenterZ0 = 0
                    End If
                    If Instance.RadioButton38.Checked Then
                        CenterX0 = KA1
                        CenterY0 = 0
                        CenterZ0 = 0
                    End If
                End If

                '基準点の回転
                Dim CenterX1 As Double = CenterX0
                ' The center is rotated about the X axis by THETA2 in the same way as the segment,
                ' so the subtraction below stays consistent. With THETA2 = π/2, (x, y, z) becomes
                ' (x, −z, y).
                Dim CenterY1 As Double = CenterY0 * Math.Cos(THETA2) - CenterZ0 * Math.Sin(THETA2)
                Dim CenterZ1 As Double = CenterY0 * Math.Sin(THETA2) + CenterZ0 * Math.Cos(THETA2)
                ' This projects the rotated center with the same formula used for the segment
                ' points, so the projection view is centered on the projected center. With PHINNUM
                ' = 0 and ThetaBUNKATU = 0 it reduces to XP = Y and YP = Z, matching the side
                ' view.
                Dim CenterXP As Double = CenterX1 * Math.Sin(PHINNUM) + CenterY1 * Math.Cos(PHINNUM)
                Dim CenterYP As Double = (CenterX1 * Math.Cos(PHINNUM) - CenterY1 * Math.Sin(PHINNUM)) * Math.Sin(ThetaBUNKATU) + CenterZ1 * Math.Cos(ThetaBUNKATU)

                ' Both X origins share BaseX × SK1 and both Y origins share BaseY × SK1. For
                ' example, BaseX = 100 and SK1 = 2 give 200 pixels, or 280 under a layout that
                ' adds 40 to BaseX.
                PHDX1 = BaseX * SK1
                PHDY1 = PHDX1
                PHDX2 = BaseY * SK1
                PHDY2 = PHDX2

                '線の両端の回転
                Dim XR As Double = X0
                ' This applies the same rotation about the X axis to both dash end points before
                ' they are mapped to the views.
                Dim YR As Double = Y0 * Math.Cos(THETA2) - Z0 * Math.Sin(THETA2)
                Dim ZR As Double = Y0 * Math.Sin(THETA2) + Z0 * Math.Cos(THETA2)
                Dim XL As Double = X3
                Dim YL As Double = Y3 * Math.Cos(THETA2) - Z3 * Math.Sin(THETA2)
                Dim ZL As Double = Y3 * Math.Sin(THETA2) + Z3 * Math.Cos(THETA2)
                ' The second segment is rotated the same way but at its full length. Its points
                ' are used only as the far corners of the filled quad.
                Dim nXR As Double = X1D
                Dim nYR As Double = Y1D * Math.Cos(THETA2) - Z1D * Math.Sin(THETA2)
                Dim nZR As Double = Y1D * Math.Sin(THETA2) + Z1D * Math.Cos(THETA2)
                Dim nXL As Double = X2D
                Dim nYL As Double = Y2D * Math.Cos(THETA2) - Z2D * Math.Sin(THETA2)
                Dim nZL As Double = Y2D * Math.Sin(THETA2) + Z2D * Math.Cos(THETA2)

                '投影図用座標
                Dim XRP As Double = XR * Math.Sin(PHINNUM) + YR * Math.Cos(PHINNUM)
                ' This is the projection of the dash end points and the second segment's end
                ' points. It uses the identical formula applied to the center above.
                Dim YRP As Double = (XR * Math.Cos(PHINNUM) - YR * Math.Sin(PHINNUM)) * Math.Sin(ThetaBUNKATU) + ZR * Math.Cos(ThetaBUNKATU)
                Dim XLP As Double = XL * Math.Sin(PHINNUM) + YL * Math.Cos(PHINNUM)
                Dim YLP As Double = (XL * Math.Cos(PHINNUM) - YL * Math.Sin(PHINNUM)) * Math.Sin(ThetaBUNKATU) + ZL * Math.Cos(ThetaBUNKATU)
                Dim nXRP As Double = nXR * Math.Sin(PHINNUM) + nYR * Math.Cos(PHINNUM)
                Dim nYRP As Double = (nXR * Math.Cos(PHINNUM) - nYR * Math.Sin(PHINNUM)) * Math.Sin(ThetaBUNKATU) + nZR * Math.Cos(ThetaBUNKATU)
                Dim nXLP As Double = nXL * Math.Sin(PHINNUM) + nYL * Math.Cos(PHINNUM)
                Dim nYLP As Double = (nXL * Math.Cos(PHINNUM) - nYL * Math.Sin(PHINNUM)) * Math.Sin(ThetaBUNKATU) + nZL * Math.Cos(ThetaBUNKATU)

                ' When the analysis setting is 40, the three orthographic views are skipped
                ' entirely and only the projection view below can be drawn.
                If HANTEN <> 40 Then
                    ' This view maps model X and Y to the image. Its line is drawn when any of
                    ' these eight options is checked. RadioButton33 appears in all four view
                    ' lists, so it turns on every view.
                    If Instance.RadioButton33.Checked OrElse Instance.RadioButton27.Checked OrElse Instance.RadioButton28.Checked OrElse Instance.RadioButton29.Checked OrElse Instance.RadioButton23.Checked OrElse Instance.RadioButton32.Checked OrElse Instance.RadioButton31.Checked OrElse Instance.RadioButton24.Checked Then
                        ' Model Y is subtracted because image Y grows downward. With REVonoff = 1
                        ' the second point equals the first, so a single pixel is drawn. At 0.5
                        ' the line reaches halfway. CInt rounds to the nearest integer and throws
                        ' on values beyond the Integer range.
                        Dim XA1 As Integer = CInt(PHDX1 + YouseNo * (XR - CenterX1))
                        Dim YA1 As Integer = CInt(PHDX2 - YouseNo * (YR - CenterY1))
                        Dim XA2 As Integer = CInt(PHDX1 + YouseNo * (XL - CenterX1) - YouseNo * (XL - XR) * REVonoff)
                        Dim YA2 As Integer = CInt(PHDX2 - YouseNo * (YL - CenterY1) + YouseNo * (YL - YR) * REVonoff)

                        ' PictureBox37 receives this view unless RadioButton46 or RadioButton45 is
                        ' checked. If none of RadioButton41, 45 or 46 is checked, all three
                        ' picture boxes receive it.
                        If Not Instance.RadioButton46.Checked AndAlso Not Instance.RadioButton45.Checked Then
                            ' The colour codes are 0 black, 1 blue, 2 green, 3 cyan, 4 red, 5
                            ' magenta and 10 white. Any other value, including a fraction, falls
                            ' back to black.
                            If colONO = 0 Then
                                g.DrawLine(Pens.Black, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 1 Then
                                g.DrawLine(Pens.Blue, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 2 Then
                                g.DrawLine(Pens.Green, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 3 Then
                                g.DrawLine(Pens.Cyan, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 4 Then
                                g.DrawLine(Pens.Red, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 5 Then
                                g.DrawLine(Pens.Magenta, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 10 Then
                                g.DrawLine(Pens.White, XA1, YA1, XA2, YA2)
                            Else
                                g.DrawLine(Pens.Black, XA1, YA1, XA2, YA2)
                            End If
                            ' The thick black pen is drawn after the coloured line, so with G88w =
                            ' 1 the stroke appears black and 2 pixels wide whatever colONO is.
                            If G88w = 1 Then
                                g.DrawLine(P1, XA1, YA1, XA2, YA2)
                            End If
                        End If

                        ' PictureBox41 receives the line unless RadioButton41 or RadioButton45 is
                        ' checked.
                        If Not Instance.RadioButton41.Checked AndAlso Not Instance.RadioButton45.Checked Then
                            If colONO = 0 Then
                                g4.DrawLine(Pens.Black, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 1 Then
                                g4.DrawLine(Pens.Blue, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 2 Then
                                g4.DrawLine(Pens.Green, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 3 Then
                                g4.DrawLine(Pens.Cyan, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 4 Then
                                g4.DrawLine(Pens.Red, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 5 Then
                                g4.DrawLine(Pens.Magenta, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 10 Then
                                g4.DrawLine(Pens.White, XA1, YA1, XA2, YA2)
                            Else
                                g4.DrawLine(Pens.Black, XA1, YA1, XA2, YA2)
                            End If
                            If G88w = 1 Then
                                g4.DrawLine(P1, XA1, YA1, XA2, YA2)
                            End If
                        End If

                        ' PictureBox39 receives the line unless RadioButton41 or RadioButton46 is
                        ' checked.
                        If Not Instance.RadioButton41.Checked AndAlso Not Instance.RadioButton46.Checked Then
                            If colONO = 0 Then
                                g7.DrawLine(Pens.Black, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 1 Then
                                g7.DrawLine(Pens.Blue, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 2 Then
                                g7.DrawLine(Pens.Green, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 3 Then
                                g7.DrawLine(Pens.Cyan, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 4 Then
                                g7.DrawLine(Pens.Red, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 5 Then
                                g7.DrawLine(Pens.Magenta, XA1, YA1, XA2, YA2)
                            ElseIf colONO = 10 Then
                                g7.DrawLine(Pens.White, XA1, YA1, XA2, YA2)
                            Else
                                g7.DrawLine(Pens.Black, XA1, YA1, XA2, YA2)
                            End If
                            If G88w = 1 Then
                                g7.DrawLine(P1, XA1, YA1, XA2, YA2)
                            End If
                        End If
                    End If

                    ' This view maps model X and Z to the image and uses its own set of eight
                    ' options.
                    If Instance.RadioButton33.Checked OrElse Instance.RadioButton26.Checked OrElse Instance.RadioButton28.Checked OrElse Instance.RadioButton29.Checked OrElse Instance.RadioButton23.Checked OrElse Instance.RadioButton30.Checked OrElse Instance.RadioButton34.Checked OrElse Instance.RadioButton25.Checked Then
                        Dim XB1 As Integer = CInt(PHDX1 + YouseNo * (XR - CenterX1))
                        ' Image Y comes from model Z, is measured from the PHDY2 origin and is
                        ' shifted down by OffsetY, which is 250 under the 41 and 45 layouts and 0
                        ' otherwise.
                        Dim YB1 As Integer = CInt(PHDY2 - YouseNo * (ZR - CenterZ1) + OffsetY)
                        Dim XB2 As Integer = CInt(PHDX1 + YouseNo * (XL - CenterX1) - YouseNo * (XL - XR) * REVonoff)
                        Dim YB2 As Integer = CInt(PHDY2 - YouseNo * (ZL - CenterZ1) + YouseNo * (ZL - ZR) * REVonoff + OffsetY)

                        If Not Instance.RadioButton46.Checked AndAlso Not Instance.RadioButton45.Checked Then
                            If colONO = 0 Then
                                g2.DrawLine(Pens.Black, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 1 Then
                                g2.DrawLine(Pens.Blue, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 2 Then
                                g2.DrawLine(Pens.Green, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 3 Then
                                g2.DrawLine(Pens.Cyan, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 4 Then
                                g2.DrawLine(Pens.Red, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 5 Then
                                g2.DrawLine(Pens.Magenta, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 10 Then
                                g2.DrawLine(Pens.White, XB1, YB1, XB2, YB2)
                            Else
                                g2.DrawLine(Pens.Black, XB1, YB1, XB2, YB2)
                            End If
                            If G88w = 1 Then
                                g2.DrawLine(P1, XB1, YB1, XB2, YB2)
                            End If
                        End If

                        If Not Instance.RadioButton41.Checked AndAlso Not Instance.RadioButton45.Checked Then
                            If colONO = 0 Then
                                g6.DrawLine(Pens.Black, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 1 Then
                                g6.DrawLine(Pens.Blue, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 2 Then
                                g6.DrawLine(Pens.Green, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 3 Then
                                g6.DrawLine(Pens.Cyan, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 4 Then
                                g6.DrawLine(Pens.Red, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 5 Then
                                g6.DrawLine(Pens.Magenta, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 10 Then
                                g6.DrawLine(Pens.White, XB1, YB1, XB2, YB2)
                            Else
                                g6.DrawLine(Pens.Black, XB1, YB1, XB2, YB2)
                            End If
                            If G88w = 1 Then
                                g6.DrawLine(P1, XB1, YB1, XB2, YB2)
                            End If
                        End If

                        If Not Instance.RadioButton41.Checked AndAlso Not Instance.RadioButton46.Checked Then
                            If colONO = 0 Then
                                g10.DrawLine(Pens.Black, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 1 Then
                                g10.DrawLine(Pens.Blue, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 2 Then
                                g10.DrawLine(Pens.Green, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 3 Then
                                g10.DrawLine(Pens.Cyan, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 4 Then
                                g10.DrawLine(Pens.Red, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 5 Then
                                g10.DrawLine(Pens.Magenta, XB1, YB1, XB2, YB2)
                            ElseIf colONO = 10 Then
                                g10.DrawLine(Pens.White, XB1, YB1, XB2, YB2)
                            Else
                                g10.DrawLine(Pens.Black, XB1, YB1, XB2, YB2)
                            End If
                            If G88w = 1 Then
                                g10.DrawLine(P1, XB1, YB1, XB2, YB2)
                            End If
                        End If
                    End If

                    ' This view maps model Y and Z to the image.
                    If Instance.RadioButton33.Checked OrElse Instance.RadioButton26.Checked OrElse Instance.RadioButton27.Checked OrElse Instance.RadioButton29.Checked OrElse Instance.RadioButton32.Checked OrElse Instance.RadioButton30.Checked OrElse Instance.RadioButton35.Checked OrElse Instance.RadioButton21.Checked Then
                        ' The horizontal position comes from model Y, measured from PHDY1 and
                        ' shifted by OffsetX. The vertical position uses the same Z mapping and
                        ' OffsetY as the X-Z view.
                        Dim XC1 As Integer = CInt(PHDY1 + YouseNo * (YR - CenterY1) + OffsetX)
                        Dim YC1 As Integer = CInt(PHDY2 - YouseNo * (ZR - CenterZ1) + OffsetY)
                        Dim XC2 As Integer = CInt(PHDY1 + YouseNo * (YL - CenterY1) - YouseNo * (YL - YR) * REVonoff + OffsetX)
                        Dim YC2 As Integer = CInt(PHDY2 - YouseNo * (ZL - CenterZ1) + YouseNo * (ZL - ZR) * REVonoff + OffsetY)

                        If Not Instance.RadioButton46.Checked AndAlso Not Instance.RadioButton45.Checked Then
                            If colONO = 0 Then
                                g8.DrawLine(Pens.Black, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 1 Then
                                g8.DrawLine(Pens.Blue, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 2 Then
                                g8.DrawLine(Pens.Green, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 3 Then
                                g8.DrawLine(Pens.Cyan, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 4 Then
                                g8.DrawLine(Pens.Red, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 5 Then
                                g8.DrawLine(Pens.Magenta, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 10 Then
                                g8.DrawLine(Pens.White, XC1, YC1, XC2, YC2)
                            Else
                                g8.DrawLine(Pens.Black, XC1, YC1, XC2, YC2)
                            End If
                            If G88w = 1 Then
                                g8.DrawLine(P1, XC1, YC1, XC2, YC2)
                            End If
                        End If

                        If Not Instance.RadioButton41.Checked AndAlso Not Instance.RadioButton45.Checked Then
                            If colONO = 0 Then
                                g9.DrawLine(Pens.Black, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 1 Then
                                g9.DrawLine(Pens.Blue, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 2 Then
                                g9.DrawLine(Pens.Green, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 3 Then
                                g9.DrawLine(Pens.Cyan, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 4 Then
                                g9.DrawLine(Pens.Red, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 5 Then
                                g9.DrawLine(Pens.Magenta, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 10 Then
                                g9.DrawLine(Pens.White, XC1, YC1, XC2, YC2)
                            Else
                                g9.DrawLine(Pens.Black, XC1, YC1, XC2, YC2)
                            End If
                            If G88w = 1 Then
                                g9.DrawLine(P1, XC1, YC1, XC2, YC2)
                            End If
                        End If

                        If Not Instance.RadioButton41.Checked AndAlso Not Instance.RadioButton46.Checked Then
                            If colONO = 0 Then
                                g15.DrawLine(Pens.Black, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 1 Then
                                g15.DrawLine(Pens.Blue, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 2 Then
                                g15.DrawLine(Pens.Green, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 3 Then
                                g15.DrawLine(Pens.Cyan, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 4 Then
                                g15.DrawLine(Pens.Red, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 5 Then
                                g15.DrawLine(Pens.Magenta, XC1, YC1, XC2, YC2)
                            ElseIf colONO = 10 Then
                                g15.DrawLine(Pens.White, XC1, YC1, XC2, YC2)
                            Else
                                g15.DrawLine(Pens.Black, XC1, YC1, XC2, YC2)
                            End If
                            If G88w = 1 Then
                                g15.DrawLine(P1, XC1, YC1, XC2, YC2)
                            End If
                        End If
                    End If
                End If

                ' The projection view is drawn whether or not the analysis setting is 40, whenever
                ' one of its eight options is checked.
                If Instance.RadioButton33.Checked OrElse Instance.RadioButton26.Checked OrElse Instance.RadioButton27.Checked OrElse Instance.RadioButton28.Checked OrElse Instance.RadioButton31.Checked OrElse Instance.RadioButton34.Checked OrElse Instance.RadioButton35.Checked OrElse Instance.RadioButton22.Checked Then
                    ' Only OffsetX applies here. Image Y uses the PHDX2 origin without OffsetY, so
                    ' under the 250-offset layouts this view sits to the right at the same height
                    ' as the X-Y view.
                    Dim XD1 As Integer = CInt(PHDY1 + YouseNo * (XRP - CenterXP) + OffsetX)
                    Dim YD1 As Integer = CInt(PHDX2 - YouseNo * (YRP - CenterYP))
                    Dim XD2 As Integer = CInt(PHDY1 + YouseNo * (XLP - CenterXP) - YouseNo * (XLP - XRP) * REVonoff + OffsetX)
                    Dim YD2 As Integer = CInt(PHDX2 - YouseNo * (YLP - CenterYP) + YouseNo * (YLP - YRP) * REVonoff)
                    ' These are the second segment's projected end points. They are scaled and
                    ' offset like the dash but pulled back by REVonoff using their own difference.
                    Dim XD3 As Integer = CInt(PHDY1 + YouseNo * (nXRP - CenterXP) + OffsetX)
                    Dim YD3 As Integer = CInt(PHDX2 - YouseNo * (nYRP - CenterYP))
                    Dim XD4 As Integer = CInt(PHDY1 + YouseNo * (nXLP - CenterXP) - YouseNo * (nXLP - nXRP) * REVonoff + OffsetX)
                    Dim YD4 As Integer = CInt(PHDX2 - YouseNo * (nYLP - CenterYP) + YouseNo * (nYLP - nYRP) * REVonoff)

                    If Not Instance.RadioButton46.Checked AndAlso Not Instance.RadioButton45.Checked Then
                        If colONO = 0 Then
                            g11.DrawLine(Pens.Black, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 1 Then
                            g11.DrawLine(Pens.Blue, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 2 Then
                            g11.DrawLine(Pens.Green, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 3 Then
                            g11.DrawLine(Pens.Cyan, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 4 Then
                            g11.DrawLine(Pens.Red, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 5 Then
                            g11.DrawLine(Pens.Magenta, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 10 Then
                            g11.DrawLine(Pens.White, XD1, YD1, XD2, YD2)
                        Else
                            g11.DrawLine(Pens.Black, XD1, YD1, XD2, YD2)
                        End If
                        If G88w = 1 Then
                            g11.DrawLine(P1, XD1, YD1, XD2, YD2)
                        End If
                    End If

                    If Not Instance.RadioButton41.Checked AndAlso Not Instance.RadioButton45.Checked Then
                        If colONO = 0 Then
                            g12.DrawLine(Pens.Black, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 1 Then
                            g12.DrawLine(Pens.Blue, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 2 Then
                            g12.DrawLine(Pens.Green, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 3 Then
                            g12.DrawLine(Pens.Cyan, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 4 Then
                            g12.DrawLine(Pens.Red, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 5 Then
                            g12.DrawLine(Pens.Magenta, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 10 Then
                            g12.DrawLine(Pens.White, XD1, YD1, XD2, YD2)
                        Else
                            g12.DrawLine(Pens.Black, XD1, YD1, XD2, YD2)
                        End If
                        If G88w = 1 Then
                            g12.DrawLine(P1, XD1, YD1, XD2, YD2)
                        End If
                    End If

                    If Not Instance.RadioButton41.Checked AndAlso Not Instance.RadioButton46.Checked Then
                        If colONO = 0 Then
                            g16.DrawLine(Pens.Black, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 1 Then
                            g16.DrawLine(Pens.Blue, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 2 Then
                            g16.DrawLine(Pens.Green, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 3 Then
                            g16.DrawLine(Pens.Cyan, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 4 Then
                            g16.DrawLine(Pens.Red, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 5 Then
                            g16.DrawLine(Pens.Magenta, XD1, YD1, XD2, YD2)
                        ElseIf colONO = 10 Then
                            g16.DrawLine(Pens.White, XD1, YD1, XD2, YD2)
                        Else
                            g16.DrawLine(Pens.Black, XD1, YD1, XD2, YD2)
                        End If
                        If G88w = 1 Then
                            g16.DrawLine(P1, XD1, YD1, XD2, YD2)
                        End If
                    End If

                    ' In mode 40, the quad between the dash and the second segment is filled on
                    ' top of the line just drawn.
                    Select Case HANTEN
                        Case 40
                            ' The corners are listed as dash start, dash end, second end and
                            ' second start, so the outline runs around the quad without crossing
                            ' itself. The Winding fill mode fills every enclosed region.
                            Dim PolyPoints As Point() = New Point() {New Point(XD1, YD1), New Point(XD2, YD2), New Point(XD4, YD4), New Point(XD3, YD3)}
                            ' Each colour channel is 255 times the absolute direction cosine of
                            ' the dash start point from the model origin. For example, a start at
                            ' (3, 4, 0) gives R = 153, G = 204 and B = 0.
                            Dim RCol As Double = 255 * Math.Abs(X0) / Math.Sqrt(X0 ^ 2 + Y0 ^ 2 + Z0 ^ 2)
                            Dim GCol As Double = 255 * Math.Abs(Y0) / Math.Sqrt(X0 ^ 2 + Y0 ^ 2 + Z0 ^ 2)
                            Dim BCol As Double = 255 * Math.Abs(Z0) / Math.Sqrt(X0 ^ 2 + Y0 ^ 2 + Z0 ^ 2)
                            Dim ColorBrush As SolidBrush = New SolidBrush(Color.FromArgb(255, CInt(RCol), CInt(GCol), CInt(BCol)))
                            ' The fill goes only to PictureBox37 and only when neither
                            ' RadioButton46 nor RadioButton45 is checked. It follows the same rule
                            ' as the other PictureBox37 drawing.
                            If Not Instance.RadioButton46.Checked AndAlso Not Instance.RadioButton45.Checked Then
                                g11.FillPolygon(ColorBrush, PolyPoints, Drawing2D.FillMode.Winding)
                            End If
                            ' A new brush is created on each pass that fills, so it is released
                            ' right after use.
                            ColorBrush.Dispose()
                    End Select
                End If

                ' Restoring the scale, the dash bounds, the start point and the length makes each
                ' pass independent. In particular, the short dash's start formula needs WR back at
                ' 0.
                YouseNo = BaseScale
                WR = WR9
                WL = WL9
                X0 = X1D3
                Y0 = Y1D3
                Z0 = Z1D3
                A1D = A1D9
            Next
        Next

        Finally
        ' Every Graphics created above, including those that never draw, is released along with
        ' the overlay pen. The picture box images themselves stay in place with the lines drawn on
        ' them.
        g.Dispose()
        g3.Dispose()
        g2.Dispose()
        g8.Dispose()
        g11.Dispose()
        g4.Dispose()
        g5.Dispose()
        g6.Dispose()
        g9.Dispose()
        g12.Dispose()
        g7.Dispose()
        g10.Dispose()
        g14.Dispose()
        g15.Dispose()
        g16.Dispose()
        P1.Dispose()
        End Try
    End Sub
End Class
