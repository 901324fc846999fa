' Projects three-dimensional model points onto the bitmaps of four picture boxes on the 図解析図 form,
' and draws an axis triad, a scale bar, labelled points, segments, circles, cones, cylinders and
' discs there. Every drawing method takes its view angles and base scale from 座標基準, which reads
' them from settings text boxes. It then rotates each point about X by chi and flattens it with
' Kida and f0 into one horizontal and one vertical screen value. The zoom comes from TextBox41 and
' the reference point from RadioButton11 or RadioButton12. Except in 座標Ｃ２, the target bitmap comes
' from the view number in TextBox40: 1, 2, 4 and 5 select PictureBox27, 28, 25 and 26. 座標コントロール
' draws the axes on all four bitmaps and then calls 基準点, which steps TextBox40 through 1 to 5 so
' its point reaches each view; drawing into a bitmap does not repaint the form, hence the Refresh
' calls.
Imports System.Math

Partial Public Class 図解析図Ｃ２

    Dim StrPrint As String
    Dim PageSetting As New Drawing.Printing.PageSettings
#Region "基準座標"
    ''' <summary>
    ''' Builds the 61-slot parameter array read by every projection in this class. Slot 1 holds the
    ''' base scale fn, 2 the factor e, 18 the angle from TextBox8 (read by callers as Kida), 19 f0,
    ''' 21 chi, 25 Z, and 26 to 29 the offsets L to L3; every other slot stays 0. Angles are entered
    ''' in degrees and returned in radians, and a new array is built on each call.
    ''' </summary>
    Public Function 座標基準() As Double()
        Dim Tkij, f0, chi, Bunpi, d0 As Double
        ' Z is fixed at 2, and callers reuse slot 25 both as a small pixel offset and in the
        ' screen anchor 80 * Z = 160.
        Dim Z As Double = 2
        'Ｚｒ（基準ピニオン歯数）
        Dim fn, B, Rr As Double
        Dim Scb As Double = 1
        '基準歯幅
        Dim e As Double
        ' e and Scb are both 1, so B comes out equal to Z, 2; slot 2 hands e on to 座標Ｃ２, where it
        ' divides the scale bar spacing.
        e = 1
        Scb = e * Scb
        B = Z * Scb
        '基準歯車・幅set
        Rr = 50
        '分度円半径初期値
        d0 = Bunpi
        ' The text is converted to Double implicitly, so text that is not a number fails here. The
        ' next assignments give fn = 2 * 50 / Bunpi = 100 / Bunpi: a value of 25 yields 4 screen
        ' units per model unit before zoom, and 0 yields an infinite fn because Double division
        ' does not throw.
        Bunpi = 設計基本諸元設計.Instance.TextBox4.Text
        '分度円半径(CADDRAWING用),設計値による

        fn = B * Rr / Bunpi
        '基準歯車・段Set
        Bunpi = d0

        Dim L, L1, L2, L3 As Double
        ' These three boxes hold degrees; each implicit conversion fails on text that is not a
        ' number.
        Dim Bs As Double = My.Forms.設定表示設定.TextBox8.Text
        Dim I0 As Double = My.Forms.設定表示設定.TextBox13.Text
        ' Multiplying by 1.57079 / 90 turns degrees into radians with π/2 cut to five decimals: 90
        ' gives 1.57079 and 45 gives 0.785395. f0 takes the opposite sign, so a setting of 30
        ' yields -0.523597.
        Tkij = 1.57079 * Bs / 90
        f0 = -1.57079 * I0 / 90
        ' chi, the rotation about X applied to every point before it is flattened, uses the same
        ' degree-to-radian factor.
        Dim pir4 As Double = My.Forms.設定表示設定.TextBox9.Text
        '方位（数字/180度=PI）   90度=pi/2   180度=PI
        chi = 1.57079 * pir4 / 90

        ' With B = 2 these are L = 160, L1 = 320, L2 = 160 and L3 = 320; the drawing methods in
        ' this class do not read slots 26 to 29 and recompute their own 80 * Z instead.
        L = 80 * B
        L1 = L + 80 * B
        L2 = 80 * B
        L3 = L2 + 80 * B

        ' Index 60 gives 61 slots, and every slot not set below stays 0.
        Dim kijyun(60) As Double

        kijyun(25) = Z
        kijyun(2) = e
        kijyun(1) = fn
        kijyun(18) = Tkij
        kijyun(19) = f0
        kijyun(21) = chi
        kijyun(26) = L
        kijyun(27) = L1
        kijyun(28) = L2
        kijyun(29) = L3

        座標基準 = kijyun

    End Function
#End Region
    ''' <summary>
    ''' Runs the whole axis overlay: 座標Ｃ２ paints the triad and scale bars on all four bitmaps first,
    ''' then 基準点 marks the reference point view by view. The closing BringToFront and Refresh make
    ''' the bitmap changes visible, and the Show calls between the steps keep the form displayed.
    ''' </summary>
    Public Sub 座標コントロール()
        図解析図.Instance.Show()
        座標Ｃ２()
        図解析図.Instance.Show()

        図解析図.Instance.Show()
        基準点()
        図解析図.Instance.Show()

        図解析図.Instance.BringToFront()
        図解析図.Instance.Refresh()

    End Sub

    ''' <summary>
    ''' Draws, on each of the four bitmaps, the X, Y and Z axes and the S2 line from one projected
    ''' origin, then an L-shaped scale with ticks at three equal steps labelled in model units.
    ''' Unlike the primitives below it ignores TextBox40 and paints all four images with the same
    ''' geometry.
    ''' </summary>
    Public Sub 座標Ｃ２()

        ' Graphics.FromImage needs each PictureBox to hold an image already; with none it throws.
        Dim g1 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox27.Image)
        Dim g11 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox28.Image)

        Dim g2 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox25.Image)
        Dim g22 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox26.Image)

        ' Each of the four drawing blocks below disposes its own font together with its own
        ' Graphics object.
        Dim f11 As Font = New Font("ＭＳ Ｐゴシック", 8)
        Dim f22 As Font = New Font("ＭＳ Ｐゴシック", 8)
        Dim f33 As Font = New Font("ＭＳ Ｐゴシック", 8)
        Dim f44 As Font = New Font("ＭＳ Ｐゴシック", 8)

        Dim kijyun(60) As Double

        ' Recomputed on every call, so a change in the settings text boxes shows the next time the
        ' axes are drawn.
        kijyun = 座標基準()
        '座標基準計算

        Dim Z As Double = kijyun(25)
        Dim e As Double = kijyun(2)
        Dim fn As Double = kijyun(1)
        Dim Kida As Double = kijyun(18)
        Dim f0 As Double = kijyun(19)
        Dim chi As Double = kijyun(21)
        Dim L, L2 As Double

        Dim sseikei2(300) As Double
        ' From the gear parameter array this method uses slot 11 (Brr, where the X axis ends),
        ' slot 1 (Zr, the angle in radians by which S2 is turned about X) and slot 17 (Br, the X
        ' coordinate of the alternative reference point).
        sseikei2 = 設計諸元設計.Instance.BuildGearParameters()
        Dim Brr As Double = sseikei2(11)
        Dim Zr As Double = sseikei2(1)
        Dim Br As Double = sseikei2(17)

        Dim BAC As Double
        ' CDbl throws on text that is not a number. Multiplying fn by the zoom makes every later
        ' screen distance scale with it: base fn 4 and zoom 2.5 give 10 pixels per model unit.
        BAC = CDbl(図解析図.Instance.TextBox41.Text)
        fn = BAC * fn

        ' L and L2, 160 pixels with Z = 2, are the screen position where the reference point
        ' lands.
        L = 80 * Z
        L2 = 80 * Z

        Dim Q10x, Q10y, Q10z, Zpr1, Zpr1Y, Zpr1Z, X_Z, X_YZ As Double
        ' Picks the model point that is pinned to (L, L2): RadioButton12 picks the origin and
        ' RadioButton11 picks (Br, 0, 0). If neither is checked the variables keep their starting
        ' zeros, so the origin is used; if both were checked the second test would decide.
        If 図解析図.Instance.RadioButton12.Checked = True Then
            Q10x = 0
            Q10y = 0
            Q10z = 0
        End If

        If 図解析図.Instance.RadioButton11.Checked = True Then
            Q10x = Br
            Q10y = 0
            Q10z = 0
        End If

        ' Every point in this class goes through the same two steps. First a turn about X by chi:
        ' (x, y, z) becomes (x, y cos chi − z sin chi, y sin chi + z cos chi). Then horizontal = x
        ' sin Kida + y cos Kida and vertical = (x cos Kida − y sin Kida) sin f0 + z cos f0.
        ' Example: Kida = π/2, f0 = 0 and chi = 0 send (x, y, z) to horizontal x and vertical z.
        Zpr1 = Q10x
        Zpr1Y = Q10y * Cos(chi) - Q10z * Sin(chi)
        Zpr1Z = Q10y * Sin(chi) + Q10z * Cos(chi)
        X_Z = Zpr1 * Sin(Kida) + Zpr1Y * Cos(Kida)
        X_YZ = (Zpr1 * Cos(Kida) - Zpr1Y * Sin(Kida)) * Sin(f0) + Zpr1Z * Cos(f0)

        'X軸
        Dim Q9x, Q9y, Q9z, Zpr11, Zpr11y, Zpr11z, X11_Z, X11_YZ As Double
        ' The X axis runs from the origin to (Brr, 0, 0), so its drawn length follows the gear
        ' data rather than a fixed pixel count.
        Q9x = Brr
        Q9y = 0
        Q9z = 0
        Zpr11 = Q9x
        Zpr11y = Q9y * Cos(chi) - Q9z * Sin(chi)
        Zpr11z = Q9y * Sin(chi) + Q9z * Cos(chi)
        X11_Z = Zpr11 * Sin(Kida) + Zpr11y * Cos(Kida)
        X11_YZ = (Zpr11 * Cos(Kida) - Zpr11y * Sin(Kida)) * Sin(f0) + Zpr11z * Cos(f0)

        'Y軸
        Dim Q8x, Q8y, Q8z, Zpr8, Zpr8y, Zpr8z, X8_Z, X8_YZ As Double
        Q8x = 0
        ' Dividing by fn here and multiplying by fn later makes the Y axis 0.6 * 160 = 96 pixels
        ' long before foreshortening, whatever the zoom or base scale. Q10y is 0 under both
        ' reference choices.
        Q8y = Q10y + 0.6 * L2 / fn
        Q8z = 0
        Zpr8 = Q8x
        Zpr8y = Q8y * Cos(chi) - Q8z * Sin(chi)
        Zpr8z = Q8y * Sin(chi) + Q8z * Cos(chi)
        X8_Z = Zpr8 * Sin(Kida) + Zpr8y * Cos(Kida)
        X8_YZ = (Zpr8 * Cos(Kida) - Zpr8y * Sin(Kida)) * Sin(f0) + Zpr8z * Cos(f0)

        'Z軸
        Dim Q6x, Q6y, Q6z, Zpr6, Zpr6y, Zpr6z, X6_Z, X6_YZ As Double
        Q6x = 0
        Q6y = 0
        ' The Z axis is built the same way, so it also spans 96 pixels before foreshortening.
        Q6z = Q10z + 0.6 * L2 / fn
        Zpr6 = Q6x
        Zpr6y = Q6y * Cos(chi) - Q6z * Sin(chi)
        Zpr6z = Q6y * Sin(chi) + Q6z * Cos(chi)
        X6_Z = Zpr6 * Sin(Kida) + Zpr6y * Cos(Kida)
        X6_YZ = (Zpr6 * Cos(Kida) - Zpr6y * Sin(Kida)) * Sin(f0) + Zpr6z * Cos(f0)

        'S2
        Dim Q5x, Q5y, Q5z, Zpr5, Zpr5y, Zpr5z, X5_Z, X5_YZ As Double
        Q5x = Brr
        ' S2 starts at the tip of the X axis and has the Z axis's model length, turned about X by
        ' Zr: Zr = 0 makes it parallel to Z, Zr = π/2 parallel to Y.
        Q5y = Q6z * Sin(Zr)
        Q5z = Q6z * Cos(Zr)
        Zpr5 = Q5x
        Zpr5y = Q5y * Cos(chi) - Q5z * Sin(chi)
        Zpr5z = Q5y * Sin(chi) + Q5z * Cos(chi)
        X5_Z = Zpr5 * Sin(Kida) + Zpr5y * Cos(Kida)
        X5_YZ = (Zpr5 * Cos(Kida) - Zpr5y * Sin(Kida)) * Sin(f0) + Zpr5z * Cos(f0)

        Dim Ox, Oz As Double
        ' Screen anchor from which the projected reference point is subtracted below.
        Ox = L
        Oz = L2

        Dim S0qp, S0qz, Xqp, Xqz, Yqp, Yqz, Zqp, Zqz, S1qp, S1qz, S2qp, S2qz As Single
        ' S0 is where the model origin lands. Subtracting the reference point's projection puts
        ' the reference point itself at (L, L2). Screen Y grows downward, so vertical terms change
        ' sign: a point one unit higher in the model is drawn fn pixels further up.
        S0qp = Ox - fn * X_Z
        S0qz = Oz + fn * X_YZ
        ' Each axis end is S0 plus fn times its projected offset from the origin.
        Xqp = S0qp + fn * X11_Z
        Xqz = S0qz - fn * X11_YZ
        Yqp = S0qp + fn * X8_Z
        Yqz = S0qz - fn * X8_YZ
        Zqp = S0qp + fn * X6_Z
        Zqz = S0qz - fn * X6_YZ
        ' S1 is the X tip, where the S2 line starts.
        S1qp = Xqp
        S1qz = Xqz
        S2qp = S0qp + fn * X5_Z
        S2qz = S0qz - fn * X5_YZ

        'X軸
        g1.DrawLine(Pens.Black, S0qp, S0qz, Xqp, Xqz)
        ' Each label's top-left corner is placed at its axis tip.
        g1.DrawString("X", f11, Brushes.Black, Xqp, Xqz)
        'Y軸
        g1.DrawLine(Pens.Black, S0qp, S0qz, Yqp, Yqz)
        g1.DrawString("Y", f11, Brushes.Black, Yqp, Yqz)

        'Z軸
        g1.DrawLine(Pens.Black, S0qp, S0qz, Zqp, Zqz)
        ' This label is shifted right by Z, 2 pixels, away from the Z tip.
        g1.DrawString("Z,S1", f11, Brushes.Black, Zqp + Z, Zqz)

        'S2

        g1.DrawLine(Pens.Black, S1qp, S1qz, S2qp, S2qz)
        g1.DrawString("S2", f11, Brushes.Black, S2qp, S2qz)

        ' Sizepix is fixed at 1 and does not change the scale values below.
        Dim Sizepix As Double
        Dim syaku, hxx, hx, gg, N As Single

        Sizepix = 1
        ' The scale bars start at (4, 4), 2 * Z from the corner, and their tick marks reach 8
        ' pixels, 2 * syaku.
        syaku = (2 * Z)
        ' hxx is the pixel spacing between ticks and hx the model distance it stands for. fn
        ' already carries the zoom, so hxx equals 50 * base fn / e and stays fixed while only the
        ' labels change: base fn 4, zoom 3 and e 1 give ticks 200 pixels apart labelled with
        ' multiples of 16.67.
        hxx = (50 * fn) / (BAC * Sizepix * e)
        hx = (50) / (BAC * Sizepix * e)

        ' Rounds hx to two decimals: multiply by 100, floor with Int, and add one when the dropped
        ' part exceeds 0.5. For zoom 3, 1666.67 becomes 1667 and hx 16.67; a value of exactly
        ' 1666.5 stays at 1666.
        gg = 100
        hx = hx * gg
        N = Int(hx)

        If hx - N > 0.5 Then
            N = N + 1
        End If
        hx = N / gg

        ' A horizontal bar three tick spacings long with an upright tick at each step; the block
        ' after the labels draws the same bar down the left edge.
        g1.DrawLine(Pens.Black, syaku, syaku, syaku + (3 * hxx), syaku) 'x軸
        g1.DrawLine(Pens.Black, (1 * hxx + syaku), syaku, (1 * hxx + syaku), 2 * syaku)
        g1.DrawLine(Pens.Black, (2 * hxx + syaku), syaku, (2 * hxx + syaku), 2 * syaku)
        g1.DrawLine(Pens.Black, (3 * hxx + syaku), syaku, (3 * hxx + syaku), 2 * syaku)

        ' The numeric label arguments are turned into text by implicit conversion.
        g1.DrawString(0, f11, Brushes.Black, syaku, syaku)
        g1.DrawString(1 * hx, f11, Brushes.Black, (1 * hxx + syaku), syaku)
        g1.DrawString(2 * hx, f11, Brushes.Black, (2 * hxx + syaku), syaku)
        g1.DrawString(3 * hx, f11, Brushes.Black, (3 * hxx + syaku), syaku)

        g1.DrawLine(Pens.Black, syaku, syaku, syaku, syaku + 3 * hxx)
        g1.DrawLine(Pens.Black, syaku, (1 * hxx + syaku), 2 * syaku, (1 * hxx + syaku))
        g1.DrawLine(Pens.Black, syaku, (2 * hxx + syaku), 2 * syaku, (2 * hxx + syaku))
        g1.DrawLine(Pens.Black, syaku, (3 * hxx + syaku), 2 * syaku, (3 * hxx + syaku))

        g1.DrawString(0, f11, Brushes.Black, syaku, syaku)
        g1.DrawString(1 * hx, f11, Brushes.Black, syaku, 1 * hxx + syaku)
        g1.DrawString(2 * hx, f11, Brushes.Black, syaku, 2 * hxx + syaku)
        g1.DrawString(3 * hx, f11, Brushes.Black, syaku, 3 * hxx + syaku)
        ' The first bitmap is finished; its Graphics and font are released before the next bitmap
        ' gets the same drawing.
        g1.Dispose()
        f11.Dispose()

        'x軸'y軸'z軸(上向き)
        g11.DrawLine(Pens.Black, S0qp, S0qz, Xqp, Xqz)
        ' PictureBox28 receives the same axes and labels at the same positions as PictureBox27.
        g11.DrawString("X", f22, Brushes.Black, Xqp, Xqz)
        'Y軸
        g11.DrawLine(Pens.Black, S0qp, S0qz, Yqp, Yqz)
        g11.DrawString("Y", f22, Brushes.Black, Yqp, Yqz)
        'Z軸
        g11.DrawLine(Pens.Black, S0qp, S0qz, Zqp, Zqz)
        g11.DrawString("Z,S1", f22, Brushes.Black, Zqp + Z, Zqz)

        g11.DrawLine(Pens.Black, S1qp, S1qz, S2qp, S2qz)
        g11.DrawString("S2", f22, Brushes.Black, S2qp, S2qz)

        ' Same inputs, so the scale values match the first bitmap's.
        syaku = (2 * Z)
        hxx = (50 * fn) / (BAC * Sizepix * e)
        hx = (50) / (BAC * Sizepix * e)

        gg = 100
        hx = hx * gg
        N = Int(hx)
        If hx - N > 0.5 Then
            N = N + 1
        End If
        hx = N / gg


        g11.DrawLine(Pens.Black, syaku, syaku, syaku + (3 * hxx), syaku) 'x軸
        g11.DrawLine(Pens.Black, (1 * hxx + syaku), syaku, (1 * hxx + syaku), 2 * syaku)
        g11.DrawLine(Pens.Black, (2 * hxx + syaku), syaku, (2 * hxx + syaku), 2 * syaku)
        g11.DrawLine(Pens.Black, (3 * hxx + syaku), syaku, (3 * hxx + syaku), 2 * syaku)

        g11.DrawString(0, f22, Brushes.Black, syaku, syaku)
        g11.DrawString(1 * hx, f22, Brushes.Black, (1 * hxx + syaku), syaku)
        g11.DrawString(2 * hx, f22, Brushes.Black, (2 * hxx + syaku), syaku)
        g11.DrawString(3 * hx, f22, Brushes.Black, (3 * hxx + syaku), syaku)

        g11.DrawLine(Pens.Black, syaku, syaku, syaku, syaku + 3 * hxx)
        g11.DrawLine(Pens.Black, syaku, (1 * hxx + syaku), 2 * syaku, (1 * hxx + syaku))
        g11.DrawLine(Pens.Black, syaku, (2 * hxx + syaku), 2 * syaku, (2 * hxx + syaku))
        g11.DrawLine(Pens.Black, syaku, (3 * hxx + syaku), 2 * syaku, (3 * hxx + syaku))

        g11.DrawString(0, f22, Brushes.Black, syaku, syaku)
        g11.DrawString(1 * hx, f22, Brushes.Black, syaku, 1 * hxx + syaku)
        g11.DrawString(2 * hx, f22, Brushes.Black, syaku, 2 * hxx + syaku)
        g11.DrawString(3 * hx, f22, Brushes.Black, syaku, 3 * hxx + syaku)

        ' Release the second bitmap's Graphics and font before the third copy.
        g11.Dispose()
        f22.Dispose()

        'x軸'y軸'z軸(上向き)
        g2.DrawLine(Pens.Black, S0qp, S0qz, Xqp, Xqz)
        ' PictureBox25 gets the third identical copy of the axes and scale.
        g2.DrawString("X", f33, Brushes.Black, Xqp, Xqz)
        'Y軸
        g2.DrawLine(Pens.Black, S0qp, S0qz, Yqp, Yqz)
        g2.DrawString("Y", f33, Brushes.Black, Yqp, Yqz)
        'Z軸
        g2.DrawLine(Pens.Black, S0qp, S0qz, Zqp, Zqz)
        g2.DrawString("Z,S1", f33, Brushes.Black, Zqp + Z, Zqz)

        g2.DrawLine(Pens.Black, S1qp, S1qz, S2qp, S2qz)
        g2.DrawString("S2", f33, Brushes.Black, S2qp, S2qz)

        ' Recomputed as before; the values cannot differ from the first copy.
        syaku = (2 * Z)
        hxx = (50 * fn) / (BAC * Sizepix * e)
        hx = (50) / (BAC * Sizepix * e)

        gg = 100
        hx = hx * gg
        N = Int(hx)
        If hx - N > 0.5 Then
            N = N + 1
        End If
        hx = N / gg


        g2.DrawLine(Pens.Black, syaku, syaku, syaku + (3 * hxx), syaku) 'x軸
        g2.DrawLine(Pens.Black, (1 * hxx + syaku), syaku, (1 * hxx + syaku), 2 * syaku)
        g2.DrawLine(Pens.Black, (2 * hxx + syaku), syaku, (2 * hxx + syaku), 2 * syaku)
        g2.DrawLine(Pens.Black, (3 * hxx + syaku), syaku, (3 * hxx + syaku), 2 * syaku)

        g2.DrawString(0, f33, Brushes.Black, syaku, syaku)
        g2.DrawString(1 * hx, f33, Brushes.Black, (1 * hxx + syaku), syaku)
        g2.DrawString(2 * hx, f33, Brushes.Black, (2 * hxx + syaku), syaku)
        g2.DrawString(3 * hx, f33, Brushes.Black, (3 * hxx + syaku), syaku)

        g2.DrawLine(Pens.Black, syaku, syaku, syaku, syaku + 3 * hxx)
        g2.DrawLine(Pens.Black, syaku, (1 * hxx + syaku), 2 * syaku, (1 * hxx + syaku))
        g2.DrawLine(Pens.Black, syaku, (2 * hxx + syaku), 2 * syaku, (2 * hxx + syaku))
        g2.DrawLine(Pens.Black, syaku, (3 * hxx + syaku), 2 * syaku, (3 * hxx + syaku))

        g2.DrawString(0, f33, Brushes.Black, syaku, syaku)
        g2.DrawString(1 * hx, f33, Brushes.Black, syaku, 1 * hxx + syaku)
        g2.DrawString(2 * hx, f33, Brushes.Black, syaku, 2 * hxx + syaku)
        g2.DrawString(3 * hx, f33, Brushes.Black, syaku, 3 * hxx + syaku)

        ' Third bitmap done; its objects are released.
        g2.Dispose()
        f33.Dispose()


        'x軸'y軸'z軸(上向き)
        g22.DrawLine(Pens.Black, S0qp, S0qz, Xqp, Xqz)
        ' PictureBox26 gets the fourth identical copy.
        g22.DrawString("X", f44, Brushes.Black, Xqp, Xqz)
        'Y軸
        g22.DrawLine(Pens.Black, S0qp, S0qz, Yqp, Yqz)
        g22.DrawString("Y", f44, Brushes.Black, Yqp, Yqz)
        'Z軸
        g22.DrawLine(Pens.Black, S0qp, S0qz, Zqp, Zqz)
        g22.DrawString("Z,S1", f44, Brushes.Black, Zqp + Z, Zqz)

        g22.DrawLine(Pens.Black, S1qp, S1qz, S2qp, S2qz)
        g22.DrawString("S2", f44, Brushes.Black, S2qp, S2qz)

        ' Same scale values once more.
        syaku = (2 * Z)
        hxx = (50 * fn) / (BAC * Sizepix * e)
        hx = (50) / (BAC * Sizepix * e)

        gg = 100
        hx = hx * gg
        N = Int(hx)
        If hx - N > 0.5 Then
            N = N + 1
        End If
        hx = N / gg


        g22.DrawLine(Pens.Black, syaku, syaku, syaku + (3 * hxx), syaku) 'x軸
        g22.DrawLine(Pens.Black, (1 * hxx + syaku), syaku, (1 * hxx + syaku), 2 * syaku)
        g22.DrawLine(Pens.Black, (2 * hxx + syaku), syaku, (2 * hxx + syaku), 2 * syaku)
        g22.DrawLine(Pens.Black, (3 * hxx + syaku), syaku, (3 * hxx + syaku), 2 * syaku)

        g22.DrawString(0, f44, Brushes.Black, syaku, syaku)
        g22.DrawString(1 * hx, f44, Brushes.Black, (1 * hxx + syaku), syaku)
        g22.DrawString(2 * hx, f44, Brushes.Black, (2 * hxx + syaku), syaku)
        g22.DrawString(3 * hx, f44, Brushes.Black, (3 * hxx + syaku), syaku)

        g22.DrawLine(Pens.Black, syaku, syaku, syaku, syaku + 3 * hxx)
        g22.DrawLine(Pens.Black, syaku, (1 * hxx + syaku), 2 * syaku, (1 * hxx + syaku))
        g22.DrawLine(Pens.Black, syaku, (2 * hxx + syaku), 2 * syaku, (2 * hxx + syaku))
        g22.DrawLine(Pens.Black, syaku, (3 * hxx + syaku), 2 * syaku, (3 * hxx + syaku))

        g22.DrawString(0, f44, Brushes.Black, syaku, syaku)
        g22.DrawString(1 * hx, f44, Brushes.Black, syaku, 1 * hxx + syaku)
        g22.DrawString(2 * hx, f44, Brushes.Black, syaku, 2 * hxx + syaku)
        g22.DrawString(3 * hx, f44, Brushes.Black, syaku, 3 * hxx + syaku)

        ' Last bitmap done; the form still needs a Refresh, done by the caller, before the drawing
        ' is seen.
        g22.Dispose()
        f44.Dispose()

        fn = fn / BAC

    End Sub

    ''' <summary>
    ''' Marks the point held in slots 17 to 19 of the gear parameter array with a small circle and
    ''' the label Ｐ in every view. It writes each loop count into TextBox40, because 円 and 文字 take
    ''' the view number from that box, not from a parameter.
    ''' </summary>
    Public Sub 基準点()

        Dim SEIKEI2(300) As Double
        SEIKEI2 = 設計諸元設計.Instance.BuildGearParameters()

        Dim roginvxs, roginvys, roginvzs As Double
        Dim kakudo1s, kakudo2s, kakudo3s As Double

        ' The model point to be marked.
        roginvxs = SEIKEI2(17)
        roginvys = SEIKEI2(18)
        roginvzs = SEIKEI2(19)

        ' Start, end and step of the view loop: values 1, 2, 3, 4 and 5, five passes.
        kakudo1s = 1
        kakudo2s = 5
        kakudo3s = 1


        Dim kkxs As Double = 0
        Dim kk As Double

        ' Pass 3 matches no view branch in 円 or 文字 and draws nothing. TextBox40 is left at 5 when
        ' the loop ends, and later calls to the primitives draw on that view until something
        ' changes it.
        For kk = kakudo1s To kakudo2s Step kakudo3s
            ' Set before drawing, because the primitives read the box on every call.
            kkxs = kkxs + 1
            図解析図.Instance.TextBox40.Text = kkxs

            ' Parameters for 円: slots 0 to 2 are the centre and slot 3 the radius 1, and slot 10 =
            ' 1 measures the radius in Z pixels, so the circle is 4 pixels across at any zoom.
            ' Slot 4, the colour, stays 0, which is black. 円 does not read slot 8.
            Dim kijyun1(12) As Double
            kijyun1(0) = roginvxs
            kijyun1(1) = roginvys
            kijyun1(2) = roginvzs
            kijyun1(3) = 1
            kijyun1(8) = 1
            kijyun1(10) = 1
            円(kijyun1)

            ' An Object array because slot 3 carries the label text; 文字 converts slots 0 to 2 with
            ' CSng and does not read slot 8.
            Dim kijyun2(12) As Object
            kijyun2(0) = roginvxs
            kijyun2(1) = roginvys
            kijyun2(2) = roginvzs
            ' The label drawn beside the circle.
            kijyun2(3) = "Ｐ"
            kijyun2(8) = 1

            文字(kijyun2)

            図解析図.Instance.Show()
            図解析図.Instance.BringToFront()
            図解析図.Instance.Refresh()
        Next

    End Sub
    ''' <summary>
    ''' Draws one segment from P1 (slots 0 to 2) to P2 (slots 3 to 5) on the bitmap picked by
    ''' TextBox40; slot 6 shortens it and slot 7 chooses the colour. P3 (slots 10 to 12) and P4
    ''' (slots 13 to 15) matter only when slot 5 of 解析設定 is 40, when the quadrilateral P1, P2, P4,
    ''' P3 is also filled on PictureBox26.
    ''' </summary>
    Public Sub 線画(ByVal XSEN() As Double)
        ' Coordinates are narrowed to Single on entry.
        Dim X1 As Single = XSEN(0)
        Dim Y1 As Single = XSEN(1)
        Dim Z1 As Single = XSEN(2)
        Dim X2, Y2, X3, Y3, X4, Y4 As Single
        X2 = XSEN(3)
        Y2 = XSEN(4)
        Dim Z2 As Single = XSEN(5)
        X3 = XSEN(10)
        Y3 = XSEN(11)
        Dim Z3 As Single = XSEN(12)
        X4 = XSEN(13)
        Y4 = XSEN(14)
        Dim Z4 As Single = XSEN(15)

        Dim hen3, 線色 As Single
        ' hen3 is the share of the segment removed at the P2 end: 0 draws it whole, 0.25 stops it
        ' three quarters of the way along, and 1 shrinks it onto P1.
        hen3 = XSEN(6)
        線色 = XSEN(7)

        Dim ViewNo As Double
        ' The view number picks the one bitmap that gets the segment: 1, 2, 4 and 5 map to
        ' PictureBox27, 28, 25 and 26, and any other value draws no line. CDbl throws if the box
        ' does not hold a number.
        ViewNo = CDbl(図解析図.Instance.TextBox40.Text)

        Dim g1, g11, g2, g22 As Graphics
        ' All four Graphics objects are opened on every call and all are disposed at the end.
        g1 = Graphics.FromImage(図解析図.Instance.PictureBox27.Image)
        g11 = Graphics.FromImage(図解析図.Instance.PictureBox28.Image)
        g2 = Graphics.FromImage(図解析図.Instance.PictureBox25.Image)
        g22 = Graphics.FromImage(図解析図.Instance.PictureBox26.Image)

        Dim BUIN(60) As Double
        ' Slot 5 of the analysis settings turns on the filled quadrilateral when it equals 40.
        BUIN = ホーム.Instance.解析設定()
        Dim Bage As Double
        Bage = BUIN(5)

        Dim SSEIKEI13(60) As Double
        SSEIKEI13 = 設定歯車設定.Instance.歯車設定()

        Dim kijyun(60) As Double
        ' Recomputed per call, so each segment uses the angles in the text boxes at the moment it
        ' is drawn.
        kijyun = 座標基準()
        Dim Z As Double = kijyun(25)
        Dim fn As Double = kijyun(1)
        Dim Kida As Double = kijyun(18)
        Dim f0 As Double = kijyun(19)
        Dim chi As Double = kijyun(21)

        Dim sseikei2(300) As Double
        sseikei2 = 設計諸元設計.Instance.BuildGearParameters()
        Dim Br As Double = sseikei2(17)

        Dim Q10x, Q10y, Q10z, Zpr1, Zpr1Y, Zpr1Z, X_Z, X_YZ As Double
        ' Same reference choice as in 座標Ｃ２; X_Z and X_YZ are its projection, subtracted below so
        ' that it lands at (L1, L2).
        If 図解析図.Instance.RadioButton12.Checked = True Then
            Q10x = 0
            Q10y = 0
            Q10z = 0
        End If

        If 図解析図.Instance.RadioButton11.Checked = True Then
            Q10x = Br
            Q10y = 0
            Q10z = 0
        End If

        Zpr1 = Q10x
        Zpr1Y = Q10y * Cos(chi) - Q10z * Sin(chi)
        Zpr1Z = Q10y * Sin(chi) + Q10z * Cos(chi)
        X_Z = Zpr1 * Sin(Kida) + Zpr1Y * Cos(Kida)
        X_YZ = (Zpr1 * Cos(Kida) - Zpr1Y * Sin(Kida)) * Sin(f0) + Zpr1Z * Cos(f0)

        Dim L, L1, L2 As Double
        ' L1 and L2 are 160 pixels with Z = 2.
        L = 80 * Z
        L1 = L
        L2 = 80 * Z

        Dim Xa1, Ya1, Za1, Xa2, Ya2, Za2, Xa3, Ya3, Za3, Xa4, Ya4, Za4 As Double
        ' First half of the projection: the turn about X by chi, done for all four corner points.
        Xa1 = X1
        Ya1 = Y1 * Cos(chi) - Z1 * Sin(chi)
        Za1 = Y1 * Sin(chi) + Z1 * Cos(chi)
        Xa2 = X2
        Ya2 = Y2 * Cos(chi) - Z2 * Sin(chi)
        Za2 = Y2 * Sin(chi) + Z2 * Cos(chi)
        Xa3 = X3
        Ya3 = Y3 * Cos(chi) - Z3 * Sin(chi)
        Za3 = Y3 * Sin(chi) + Z3 * Cos(chi)
        Xa4 = X4
        Ya4 = Y4 * Cos(chi) - Z4 * Sin(chi)
        Za4 = Y4 * Sin(chi) + Z4 * Cos(chi)

        Dim P1x, P1z, P2x, P2z, P3x, P3z, P4x, P4z As Double
        ' Second half: horizontal and vertical values before scaling.
        P1x = Xa1 * Sin(Kida) + Ya1 * Cos(Kida)
        P1z = (Xa1 * Cos(Kida) - Ya1 * Sin(Kida)) * Sin(f0) + Za1 * Cos(f0)
        P2x = Xa2 * Sin(Kida) + Ya2 * Cos(Kida)
        P2z = (Xa2 * Cos(Kida) - Ya2 * Sin(Kida)) * Sin(f0) + Za2 * Cos(f0)
        P3x = Xa3 * Sin(Kida) + Ya3 * Cos(Kida)
        P3z = (Xa3 * Cos(Kida) - Ya3 * Sin(Kida)) * Sin(f0) + Za3 * Cos(f0)
        P4x = Xa4 * Sin(Kida) + Ya4 * Cos(Kida)
        P4z = (Xa4 * Cos(Kida) - Ya4 * Sin(Kida)) * Sin(f0) + Za4 * Cos(f0)

        Dim BAC As Double
        BAC = CDbl(図解析図.Instance.TextBox41.Text)
        ' The zoom is applied after projection, so it enlarges about the reference point: a point
        ' whose projection lies 10 units right of the reference lands 10 * fn pixels right of L1.
        fn = BAC * fn

        Dim ix1, ix2, ix3, ix4, iz1, iz2, iz3, iz4 As Integer

        ' CInt rounds to the nearest integer and sends halves to the even neighbour, so 2.5
        ' becomes 2 and 3.5 becomes 4.
        If ViewNo = 1 Then
            ix1 = CInt(L1 + fn * (P1x - X_Z))
            iz1 = CInt(L2 - fn * (P1z - X_YZ))
            ' Subtracting hen3 times the screen distance from P1 to P2 pulls the end toward P1.
            ' The vertical term adds instead because the vertical screen difference has the
            ' opposite sign to P2z − P1z.
            ix2 = CInt(L1 + fn * (P2x - X_Z) - fn * (P2x - P1x) * hen3)
            iz2 = CInt(L2 - fn * (P2z - X_YZ) + fn * (P2z - P1z) * hen3)
            ix3 = CInt(L1 + fn * (P3x - X_Z))
            iz3 = CInt(L2 - fn * (P3z - X_YZ))
            ix4 = CInt(L1 + fn * (P4x - X_Z) - fn * (P4x - P1x) * hen3)
            iz4 = CInt(L2 - fn * (P4z - X_YZ) + fn * (P4z - P1z) * hen3)
            ' Colour codes: 0 black, 1 blue, 2 green, 3 cyan, 4 red, 5 magenta. Any other value, a
            ' fraction such as 1.5 included, draws black.
            If 線色 = 0 Then
                g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 1 Then
                g1.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 2 Then
                g1.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 3 Then
                g1.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 4 Then
                g1.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 5 Then
                g1.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
            Else
                g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            End If
        End If

        ' View 2: the same arithmetic, drawn on PictureBox28.
        If ViewNo = 2 Then
            ix1 = CInt(L1 + fn * (P1x - X_Z))
            iz1 = CInt(L2 - fn * (P1z - X_YZ))
            ix2 = CInt(L1 + fn * (P2x - X_Z) - fn * (P2x - P1x) * hen3)
            iz2 = CInt(L2 - fn * (P2z - X_YZ) + fn * (P2z - P1z) * hen3)
            ix3 = CInt(L1 + fn * (P3x - X_Z))
            iz3 = CInt(L2 - fn * (P3z - X_YZ))
            ix4 = CInt(L1 + fn * (P4x - X_Z) - fn * (P4x - P1x) * hen3)
            iz4 = CInt(L2 - fn * (P4z - X_YZ) + fn * (P4z - P1z) * hen3)
            If 線色 = 0 Then
                g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 1 Then
                g11.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 2 Then
                g11.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 3 Then
                g11.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 4 Then
                g11.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 5 Then
                g11.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
            Else
                g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            End If
        End If

        ' View 4: drawn on PictureBox25.
        If ViewNo = 4 Then
            ix1 = CInt(L1 + fn * (P1x - X_Z))
            iz1 = CInt(L2 - fn * (P1z - X_YZ))
            ix2 = CInt(L1 + fn * (P2x - X_Z) - fn * (P2x - P1x) * hen3)
            iz2 = CInt(L2 - fn * (P2z - X_YZ) + fn * (P2z - P1z) * hen3)
            ix3 = CInt(L1 + fn * (P3x - X_Z))
            iz3 = CInt(L2 - fn * (P3z - X_YZ))
            ix4 = CInt(L1 + fn * (P4x - X_Z) - fn * (P4x - P1x) * hen3)
            iz4 = CInt(L2 - fn * (P4z - X_YZ) + fn * (P4z - P1z) * hen3)
            If 線色 = 0 Then
                g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 1 Then
                g2.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 2 Then
                g2.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 3 Then
                g2.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 4 Then
                g2.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 5 Then
                g2.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
            Else
                g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            End If
        End If

        ' View 5: drawn on PictureBox26.
        If ViewNo = 5 Then
            ix1 = CInt(L1 + fn * (P1x - X_Z))
            iz1 = CInt(L2 - fn * (P1z - X_YZ))
            ix2 = CInt(L1 + fn * (P2x - X_Z) - fn * (P2x - P1x) * hen3)
            iz2 = CInt(L2 - fn * (P2z - X_YZ) + fn * (P2z - P1z) * hen3)
            ix3 = CInt(L1 + fn * (P3x - X_Z))
            iz3 = CInt(L2 - fn * (P3z - X_YZ))
            ix4 = CInt(L1 + fn * (P4x - X_Z) - fn * (P4x - P1x) * hen3)
            iz4 = CInt(L2 - fn * (P4z - X_YZ) + fn * (P4z - P1z) * hen3)
            If 線色 = 0 Then
                g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 1 Then
                g22.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 2 Then
                g22.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 3 Then
                g22.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 4 Then
                g22.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
            ElseIf 線色 = 5 Then
                g22.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
            Else
                g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            End If
        End If

        Dim Brush1 As SolidBrush
        Dim ColR, ColG, ColB As Double
        Dim pts As Point()
        ' The fill uses the corner positions set in whichever view branch ran; with a view number
        ' other than 1, 2, 4 or 5 they are all 0 and the polygon has no area.
        Select Case Bage
            Case 40
                ' The order P1, P2, P4, P3 puts P4 after P2, and P3 closes the shape back to P1.
                ' P4 is pulled toward P1 by hen3 like P2, while P3 is not shortened.
                pts = {New Point(ix1, iz1), New Point(ix2, iz2), New Point(ix4, iz4), New Point(ix3, iz3)}
                ' Each channel is that axis's share of P1's direction, scaled to 255. Example: P1
                ' = (3, 4, 0) gives 153, 204, 0. P1 at the origin gives 0, 0, 0, which is
                ' black.
                Dim Nrm As Double = Sqrt(X1 ^ 2 + Y1 ^ 2 + Z1 ^ 2)
                If Nrm = 0 Then Nrm = 1
                ColR = 255 * Abs(X1) / Nrm
                ColG = 255 * Abs(Y1) / Nrm
                ColB = 255 * Abs(Z1) / Nrm
                Brush1 = New SolidBrush(Color.FromArgb(255, CInt(ColR), CInt(ColG), CInt(ColB)))
                ' Winding mode also fills areas where the outline crosses itself. The fill always
                ' goes to PictureBox26, whatever the view number, and comes after the outline, so
                ' in view 5 it covers the line.
                g22.FillPolygon(Brush1, pts, System.Drawing.Drawing2D.FillMode.Winding)
                Brush1.Dispose()
        End Select

        fn = fn / BAC

        ' Release all four Graphics objects; the brush was already disposed after the fill.
        g1.Dispose()
        g11.Dispose()
        g2.Dispose()
        g22.Dispose()

    End Sub
    ''' <summary>
    ''' Draws a circle around one projected point on the bitmap picked by TextBox40. Slots 0 to 2
    ''' give the centre, slot 3 the radius, slot 4 the colour, using the same codes as 線画, and slot
    ''' 10 the unit of the radius. When slot 5 of 解析設定 is 40 nothing is drawn.
    ''' </summary>
    Public Sub 円(ByVal XEN() As Double)
        Dim X0 As Single = XEN(0)
        Dim Y0 As Single = XEN(1)
        Dim Z0 As Single = XEN(2)
        Dim Hankei, 線色, Flag As Single
        Hankei = XEN(3)
        線色 = XEN(4)
        ' Flag 1 counts the radius in multiples of Z, 2 pixels, whatever the zoom; any other value
        ' scales it by fn like a model length. Radius 3 with Flag 1 gives a circle 12 pixels
        ' across, and with fn 10 and Flag 0 one 60 pixels across.
        Flag = XEN(10)

        Dim ViewNo As Double
        ' Views 1, 2, 4 and 5 map to PictureBox27, 28, 25 and 26; other numbers draw nothing.
        ViewNo = CDbl(図解析図.Instance.TextBox40.Text)

        Dim g1, g11, g2, g22 As Graphics
        g1 = Graphics.FromImage(図解析図.Instance.PictureBox27.Image)
        g11 = Graphics.FromImage(図解析図.Instance.PictureBox28.Image)
        g2 = Graphics.FromImage(図解析図.Instance.PictureBox25.Image)
        g22 = Graphics.FromImage(図解析図.Instance.PictureBox26.Image)
        Dim f78 As Font = New Font("ＭＳ Ｐゴシック", 8)

        Dim BUIN(60) As Double
        BUIN = ホーム.Instance.解析設定()
        Dim Bage As Double
        Bage = BUIN(5)

        Dim SSEIKEI13(60) As Double
        SSEIKEI13 = 設定歯車設定.Instance.歯車設定()

        Dim kijyun(60) As Double
        kijyun = 図解析図.Instance.座標基準()
        Dim Z As Double = kijyun(25)
        Dim fn As Double = kijyun(1)
        Dim Kida As Double = kijyun(18)
        Dim f0 As Double = kijyun(19)
        Dim chi As Double = kijyun(21)

        Dim sseikei2(300) As Double
        sseikei2 = 設計諸元設計.Instance.BuildGearParameters()
        Dim Br As Double = sseikei2(17)

        Dim Q10x, Q10y, Q10z, Zpr1, Zpr1Y, Zpr1Z, X_Z, X_YZ As Double
        If 図解析図.Instance.RadioButton12.Checked = True Then
            Q10x = 0
            Q10y = 0
            Q10z = 0
        End If

        If 図解析図.Instance.RadioButton11.Checked = True Then
            Q10x = Br
            Q10y = 0
            Q10z = 0
        End If

        Zpr1 = Q10x
        Zpr1Y = Q10y * Cos(chi) - Q10z * Sin(chi)
        Zpr1Z = Q10y * Sin(chi) + Q10z * Cos(chi)
        X_Z = Zpr1 * Sin(Kida) + Zpr1Y * Cos(Kida)
        ' The projected reference point, subtracted below so that it lands at (L1, L2).
        X_YZ = (Zpr1 * Cos(Kida) - Zpr1Y * Sin(Kida)) * Sin(f0) + Zpr1Z * Cos(f0)

        Dim L, L1, L2 As Double
        L = 80 * Z
        L1 = L
        L2 = 80 * Z

        Dim Xa, Ya, Za, Px, Pz As Double
        Xa = X0
        Ya = Y0 * Cos(chi) - Z0 * Sin(chi)
        Za = Y0 * Sin(chi) + Z0 * Cos(chi)
        Px = Xa * Sin(Kida) + Ya * Cos(Kida)
        ' Projected centre, by the same chi turn and flattening as every other point.
        Pz = (Xa * Cos(Kida) - Ya * Sin(Kida)) * Sin(f0) + Za * Cos(f0)

        Dim BAC As Double
        BAC = CDbl(図解析図.Instance.TextBox41.Text)
        ' The zoom scales the centre's offset from the reference point, and, when Flag is not 1,
        ' the radius too.
        fn = BAC * fn

        Dim Rk As Double
        If Flag = 1 Then
            Rk = Z
        Else
            Rk = fn
        End If

        Dim id As Integer
        ' With Bage 40 the empty branch skips all drawing; the Graphics objects are still created
        ' and disposed.
        If Bage = 40 Then
        Else
            Dim ix, iz As Integer
            If ViewNo = 1 Then
                ' DrawEllipse takes a bounding box, so its top-left corner is the centre moved up
                ' and left by the radius: centre (200, 150) with a radius of 4 pixels gives a box
                ' at (196, 146), 8 pixels wide.
                ix = CInt(L1 + fn * (Px - X_Z) - Rk * Hankei)
                iz = CInt(L2 - fn * (Pz - X_YZ) - Rk * Hankei)
                id = CInt(Rk * 2 * Hankei)
                If 線色 = 0 Then
                    g1.DrawEllipse(Pens.Black, ix, iz, id, id)
                ElseIf 線色 = 1 Then
                    g1.DrawEllipse(Pens.Blue, ix, iz, id, id)
                ElseIf 線色 = 2 Then
                    g1.DrawEllipse(Pens.Green, ix, iz, id, id)
                ElseIf 線色 = 3 Then
                    g1.DrawEllipse(Pens.Cyan, ix, iz, id, id)
                ElseIf 線色 = 4 Then
                    g1.DrawEllipse(Pens.Red, ix, iz, id, id)
                ElseIf 線色 = 5 Then
                    g1.DrawEllipse(Pens.Magenta, ix, iz, id, id)
                Else
                    g1.DrawEllipse(Pens.Black, ix, iz, id, id)
                End If
            End If
            ' View 2: the same box, drawn on PictureBox28.
            If ViewNo = 2 Then
                ix = CInt(L1 + fn * (Px - X_Z) - Rk * Hankei)
                iz = CInt(L2 - fn * (Pz - X_YZ) - Rk * Hankei)
                id = CInt(Rk * 2 * Hankei)
                If 線色 = 0 Then
                    g11.DrawEllipse(Pens.Black, ix, iz, id, id)
                ElseIf 線色 = 1 Then
                    g11.DrawEllipse(Pens.Blue, ix, iz, id, id)
                ElseIf 線色 = 2 Then
                    g11.DrawEllipse(Pens.Green, ix, iz, id, id)
                ElseIf 線色 = 3 Then
                    g11.DrawEllipse(Pens.Cyan, ix, iz, id, id)
                ElseIf 線色 = 4 Then
                    g11.DrawEllipse(Pens.Red, ix, iz, id, id)
                ElseIf 線色 = 5 Then
                    g11.DrawEllipse(Pens.Magenta, ix, iz, id, id)
                Else
                    g11.DrawEllipse(Pens.Black, ix, iz, id, id)
                End If
            End If
            ' View 4: drawn on PictureBox25.
            If ViewNo = 4 Then
                ix = CInt(L1 + fn * (Px - X_Z) - Rk * Hankei)
                iz = CInt(L2 - fn * (Pz - X_YZ) - Rk * Hankei)
                id = CInt(Rk * 2 * Hankei)
                If 線色 = 0 Then
                    g2.DrawEllipse(Pens.Black, ix, iz, id, id)
                ElseIf 線色 = 1 Then
                    g2.DrawEllipse(Pens.Blue, ix, iz, id, id)
                ElseIf 線色 = 2 Then
                    g2.DrawEllipse(Pens.Green, ix, iz, id, id)
                ElseIf 線色 = 3 Then
                    g2.DrawEllipse(Pens.Cyan, ix, iz, id, id)
                ElseIf 線色 = 4 Then
                    g2.DrawEllipse(Pens.Red, ix, iz, id, id)
                ElseIf 線色 = 5 Then
                    g2.DrawEllipse(Pens.Magenta, ix, iz, id, id)
                Else
                    g2.DrawEllipse(Pens.Black, ix, iz, id, id)
                End If
            End If
            ' View 5: drawn on PictureBox26.
            If ViewNo = 5 Then
                ix = CInt(L1 + fn * (Px - X_Z) - Rk * Hankei)
                iz = CInt(L2 - fn * (Pz - X_YZ) - Rk * Hankei)
                id = CInt(Rk * 2 * Hankei)
                If 線色 = 0 Then
                    g22.DrawEllipse(Pens.Black, ix, iz, id, id)
                ElseIf 線色 = 1 Then
                    g22.DrawEllipse(Pens.Blue, ix, iz, id, id)
                ElseIf 線色 = 2 Then
                    g22.DrawEllipse(Pens.Green, ix, iz, id, id)
                ElseIf 線色 = 3 Then
                    g22.DrawEllipse(Pens.Cyan, ix, iz, id, id)
                ElseIf 線色 = 4 Then
                    g22.DrawEllipse(Pens.Red, ix, iz, id, id)
                ElseIf 線色 = 5 Then
                    g22.DrawEllipse(Pens.Magenta, ix, iz, id, id)
                Else
                    g22.DrawEllipse(Pens.Black, ix, iz, id, id)
                End If
            End If
        End If

        fn = fn / BAC

        ' All four Graphics objects and the font are released on every call.
        g1.Dispose()
        g11.Dispose()
        g2.Dispose()
        g22.Dispose()
        f78.Dispose()

    End Sub
    ''' <summary>
    ''' Draws a circle of radius Hankei from 50 straight segments. It is centred on (Xjiku, 0, Zoff)
    ''' and parallel to the X-Y plane, and then the whole circle is turned about X by Kaku. Slot 1
    ''' is Xjiku, 2 Kaku, 3 Hankei and 4 Zoff; slot 0 is not read, and lines are always black.
    ''' </summary>
    Public Sub 軸円(ByVal XjikuEN() As Double)
        Dim Xjiku As Single = XjikuEN(1)
        Dim Kaku As Single = XjikuEN(2)
        Dim Hankei, Zoff, hen3 As Single
        Hankei = XjikuEN(3)
        Zoff = XjikuEN(4)
        ' hen3 is fixed at 0, so every segment is drawn whole.
        hen3 = 0

        Dim ViewNo As Double
        ViewNo = CDbl(図解析図.Instance.TextBox40.Text)

        Dim g1, g11, g2, g22 As Graphics
        g1 = Graphics.FromImage(図解析図.Instance.PictureBox27.Image)
        g11 = Graphics.FromImage(図解析図.Instance.PictureBox28.Image)
        g2 = Graphics.FromImage(図解析図.Instance.PictureBox25.Image)
        g22 = Graphics.FromImage(図解析図.Instance.PictureBox26.Image)
        Dim f78 As Font = New Font("ＭＳ Ｐゴシック", 8)

        Dim BUIN(60) As Double
        BUIN = ホーム.Instance.解析設定()

        Dim SSEIKEI13(60) As Double
        SSEIKEI13 = 設定歯車設定.Instance.歯車設定()

        Dim kijyun(60) As Double
        kijyun = 図解析図.Instance.座標基準()
        Dim Z As Double = kijyun(25)
        Dim fn As Double = kijyun(1)
        Dim Kida As Double = kijyun(18)
        Dim f0 As Double = kijyun(19)
        Dim chi As Double = kijyun(21)

        Dim sseikei2(300) As Double
        sseikei2 = 設計諸元設計.Instance.BuildGearParameters()
        Dim Brr As Double = sseikei2(11)
        Dim Zr As Double = sseikei2(1)
        Dim Br As Double = sseikei2(17)

        ' The caller's Kaku is replaced for two axis positions: Xjiku 0 forces 0, and Xjiku equal
        ' to Brr forces the gear angle Zr, the same turn that gives S2 its direction in 座標Ｃ２. Any
        ' other Xjiku keeps slot 2.
        If Xjiku = 0 Then
            Kaku = 0
        End If
        If Xjiku = Brr Then
            Kaku = Zr
        End If

        Dim Bunkatu, Kaku1, Kaku2, dKaku As Single
        ' 50 segments over 6.28316 radians, about 2π, so each step is about 0.1256632 radians.
        Bunkatu = 50
        Kaku1 = 0
        Kaku2 = 6.28316
        dKaku = (Kaku2 - Kaku1) / Bunkatu

        Dim kk, BAC As Double
        Dim Kak1, Kak2, Kak3 As Single
        Dim Xr1, Yr1, Zr1, Xr2, Yr2, Zr2 As Double
        Dim Xs1, Ys1, Zs1, Xs2, Ys2, Zs2 As Single
        Dim Xa1, Ya1, Za1, Xa2, Ya2, Za2 As Double
        Dim P1x, P1z, P2x, P2z As Double
        Dim Q10x, Q10y, Q10z, Zpr1, Zpr1Y, Zpr1Z, X_Z, X_YZ As Double
        Dim L, L1, L2 As Double
        Dim ix1, iz1, ix2, iz2 As Integer

        ' The limit 6.28316 − 0.999 * dKaku, about 6.15762, lies just above the 50th start angle,
        ' 6.1575, and well below the next, so exactly 50 segments run even if summing the steps
        ' drifts slightly.
        For kk = Kaku1 To Kaku2 - dKaku * 0.999 Step dKaku
            Kak2 = kk + dKaku
            Kak1 = kk
            Kak3 = Kak2

            ' Segment end points in local coordinates; Kak3 equals Kak2, the end angle.
            Xr1 = Hankei * Cos(Kak1)
            Yr1 = Hankei * Sin(Kak1)
            Zr1 = Zoff
            Xr2 = Hankei * Cos(Kak3)
            Yr2 = Hankei * Sin(Kak3)
            Zr2 = Zoff

            ' Shift along X to the axis, then turn about X by Kaku. This turns the opposite way to
            ' chi: chi moves +Y toward +Z, while Kaku moves +Z toward +Y.
            Xs1 = Xjiku + Xr1
            Ys1 = Yr1 * Cos(Kaku) + Zr1 * Sin(Kaku)
            Zs1 = -Yr1 * Sin(Kaku) + Zr1 * Cos(Kaku)
            Xs2 = Xjiku + Xr2
            Ys2 = Yr2 * Cos(Kaku) + Zr2 * Sin(Kaku)
            Zs2 = -Yr2 * Sin(Kaku) + Zr2 * Cos(Kaku)

            ' The reference point is read again on every segment, so it follows the radio buttons
            ' as they stand then.
            If 図解析図.Instance.RadioButton12.Checked = True Then
                Q10x = 0
                Q10y = 0
                Q10z = 0
            End If

            If 図解析図.Instance.RadioButton11.Checked = True Then
                Q10x = Br
                Q10y = 0
                Q10z = 0
            End If

            Zpr1 = Q10x
            Zpr1Y = Q10y * Cos(chi) - Q10z * Sin(chi)
            Zpr1Z = Q10y * Sin(chi) + Q10z * Cos(chi)
            X_Z = Zpr1 * Sin(Kida) + Zpr1Y * Cos(Kida)
            X_YZ = (Zpr1 * Cos(Kida) - Zpr1Y * Sin(Kida)) * Sin(f0) + Zpr1Z * Cos(f0)

            L = 80 * Z
            L1 = L
            L2 = 80 * Z

            ' Turn about X by chi, as for every other point.
            Xa1 = Xs1
            Ya1 = Ys1 * Cos(chi) - Zs1 * Sin(chi)
            Za1 = Ys1 * Sin(chi) + Zs1 * Cos(chi)
            Xa2 = Xs2
            Ya2 = Ys2 * Cos(chi) - Zs2 * Sin(chi)
            Za2 = Ys2 * Sin(chi) + Zs2 * Cos(chi)

            ' Flatten both ends with Kida and f0.
            P1x = Xa1 * Sin(Kida) + Ya1 * Cos(Kida)
            P1z = (Xa1 * Cos(Kida) - Ya1 * Sin(Kida)) * Sin(f0) + Za1 * Cos(f0)
            P2x = Xa2 * Sin(Kida) + Ya2 * Cos(Kida)
            P2z = (Xa2 * Cos(Kida) - Ya2 * Sin(Kida)) * Sin(f0) + Za2 * Cos(f0)

            BAC = CDbl(図解析図.Instance.TextBox41.Text)
            ' fn is multiplied by the zoom here and divided back at the end of the loop body, so
            ' each segment starts from the unscaled value; losing either line would compound the
            ' zoom on every pass.
            fn = BAC * fn

            ' Only view 1 refreshes the form after each segment, so there the circle appears piece
            ' by piece; the other views show it at the next refresh.
            If ViewNo = 1 Then
                ix1 = CInt(L1 + fn * (P1x - X_Z))
                iz1 = CInt(L2 - fn * (P1z - X_YZ))
                ix2 = CInt(L1 + fn * (P2x - X_Z) - fn * (P2x - P1x) * hen3)
                iz2 = CInt(L2 - fn * (P2z - X_YZ) + fn * (P2z - P1z) * hen3)
                g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                図解析図.Instance.Show()
                図解析図.Instance.BringToFront()
                図解析図.Instance.Refresh()
            End If
            ' View 2: PictureBox28.
            If ViewNo = 2 Then
                ix1 = CInt(L1 + fn * (P1x - X_Z))
                iz1 = CInt(L2 - fn * (P1z - X_YZ))
                ix2 = CInt(L1 + fn * (P2x - X_Z) - fn * (P2x - P1x) * hen3)
                iz2 = CInt(L2 - fn * (P2z - X_YZ) + fn * (P2z - P1z) * hen3)
                g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            End If
            ' View 4: PictureBox25.
            If ViewNo = 4 Then
                ix1 = CInt(L1 + fn * (P1x - X_Z))
                iz1 = CInt(L2 - fn * (P1z - X_YZ))
                ix2 = CInt(L1 + fn * (P2x - X_Z) - fn * (P2x - P1x) * hen3)
                iz2 = CInt(L2 - fn * (P2z - X_YZ) + fn * (P2z - P1z) * hen3)
                g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            End If
            ' View 5: PictureBox26.
            If ViewNo = 5 Then
                ix1 = CInt(L1 + fn * (P1x - X_Z))
                iz1 = CInt(L2 - fn * (P1z - X_YZ))
                ix2 = CInt(L1 + fn * (P2x - X_Z) - fn * (P2x - P1x) * hen3)
                iz2 = CInt(L2 - fn * (P2z - X_YZ) + fn * (P2z - P1z) * hen3)
                g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
            End If
            ' Undoes the zoom multiplication made earlier in this pass.
            fn = fn / BAC
        Next

        g1.Dispose()
        g11.Dispose()
        g2.Dispose()
        g22.Dispose()
        f78.Dispose()

    End Sub

    ''' <summary>
    ''' Writes a text label at one projected point on the bitmap picked by TextBox40. The point
    ''' comes from slots 0 to 2 and the text from slot 3; both go through CSng or CStr, so the slots
    ''' may hold strings or numbers.
    ''' </summary>
    Public Sub 文字(ByVal XMOJI() As Object)
        Dim X0 As Single = CSng(XMOJI(0))
        Dim Y0 As Single = CSng(XMOJI(1))
        Dim Z0 As Single = CSng(XMOJI(2))
        Dim moji As String
        moji = CStr(XMOJI(3))

        Dim ViewNo As Double
        ' Views 1, 2, 4 and 5 map to PictureBox27, 28, 25 and 26; other numbers write nothing.
        ViewNo = CDbl(図解析図.Instance.TextBox40.Text)

        Dim g1, g11, g2, g22 As Graphics
        g1 = Graphics.FromImage(図解析図.Instance.PictureBox27.Image)
        g11 = Graphics.FromImage(図解析図.Instance.PictureBox28.Image)
        g2 = Graphics.FromImage(図解析図.Instance.PictureBox25.Image)
        g22 = Graphics.FromImage(図解析図.Instance.PictureBox26.Image)

        Dim f11 As Font = New Font("ＭＳ Ｐゴシック", 8)

        Dim BUIN(60) As Double
        BUIN = ホーム.Instance.解析設定()

        Dim SSEIKEI13(60) As Double
        SSEIKEI13 = 設定歯車設定.Instance.歯車設定()

        Dim kijyun(60) As Double
        kijyun = 図解析図.Instance.座標基準()      '座標基準計算
        Dim Z As Double = kijyun(25)
        Dim fn As Double = kijyun(1)
        Dim Kida As Double = kijyun(18)
        Dim f0 As Double = kijyun(19)
        Dim chi As Double = kijyun(21)

        Dim sseikei2(300) As Double
        sseikei2 = 設計諸元設計.Instance.BuildGearParameters()
        Dim Br As Double = sseikei2(17)

        Dim Q10x, Q10y, Q10z, Zpr1, Zpr1Y, Zpr1Z, X_Z, X_YZ As Double
        If 図解析図.Instance.RadioButton12.Checked = True Then
            Q10x = 0
            Q10y = 0
            Q10z = 0
        End If

        If 図解析図.Instance.RadioButton11.Checked = True Then
            Q10x = Br
            Q10y = 0
            Q10z = 0
        End If

        Zpr1 = Q10x
        Zpr1Y = Q10y * Cos(chi) - Q10z * Sin(chi)
        Zpr1Z = Q10y * Sin(chi) + Q10z * Cos(chi)
        X_Z = Zpr1 * Sin(Kida) + Zpr1Y * Cos(Kida)
        X_YZ = (Zpr1 * Cos(Kida) - Zpr1Y * Sin(Kida)) * Sin(f0) + Zpr1Z * Cos(f0)

        Dim L, L1, L2 As Double
        L = 80 * Z
        L1 = L
        L2 = 80 * Z

        Dim Xa, Ya, Za, Px, Pz As Double
        Xa = X0
        Ya = Y0 * Cos(chi) - Z0 * Sin(chi)
        Za = Y0 * Sin(chi) + Z0 * Cos(chi)
        Px = Xa * Sin(Kida) + Ya * Cos(Kida)
        ' The projected label point, by the same chi turn and flattening as all others.
        Pz = (Xa * Cos(Kida) - Ya * Sin(Kida)) * Sin(f0) + Za * Cos(f0)

        Dim BAC As Double
        BAC = CDbl(図解析図.Instance.TextBox41.Text)
        ' The zoom scales the label's offset from the reference point, not the font size.
        fn = BAC * fn

        Dim ix, iz As Integer
        If ViewNo = 1 Then
            ix = CInt(L1 + fn * (Px - X_Z))
            iz = CInt(L2 - fn * (Pz - X_YZ))
            ' The text's top-left corner sits Z, 2 pixels, below the point; with the 4-pixel
            ' circle from 基準点 it starts at the circle's lower edge. Only view 1 refreshes the form
            ' at once.
            g1.DrawString(moji, f11, Brushes.Black, ix, iz + Z)
            図解析図.Instance.Show()
            図解析図.Instance.BringToFront()
            図解析図.Instance.Refresh()
        End If
        ' Views 2, 4 and 5 place the text the same way, with no immediate refresh.
        If ViewNo = 2 Then
            ix = CInt(L1 + fn * (Px - X_Z))
            iz = CInt(L2 - fn * (Pz - X_YZ))
            g11.DrawString(moji, f11, Brushes.Black, ix, iz + Z)
        End If
        If ViewNo = 4 Then
            ix = CInt(L1 + fn * (Px - X_Z))
            iz = CInt(L2 - fn * (Pz - X_YZ))
            g2.DrawString(moji, f11, Brushes.Black, ix, iz + Z)
        End If
        If ViewNo = 5 Then
            ix = CInt(L1 + fn * (Px - X_Z))
            iz = CInt(L2 - fn * (Pz - X_YZ))
            g22.DrawString(moji, f11, Brushes.Black, ix, iz + Z)
        End If

        fn = fn / BAC

        g1.Dispose()
        g11.Dispose()
        g2.Dispose()
        g22.Dispose()
        f11.Dispose()

    End Sub
    ''' <summary>
    ''' Draws a cone from straight segments. Slot 0 is the half-angle in radians, slot 1 the axis
    ''' position Xjiku, slots 2 and 3 a point (Yc, Zc) that fixes the apex height, slots 4 and 5 the
    ''' height range, slot 6 Kaku and slot 9 the colour, with the same codes as 線画. Slot 1 of 表示設定
    ''' picks the pattern.
    ''' </summary>
    Public Sub 円錐(ByVal XENSUI() As Double)
        Dim Xjiku As Single = XENSUI(1)
        Dim Yc As Single = XENSUI(2)
        Dim Zc As Single = XENSUI(3)
        Dim Kaku As Single
        Dim Hankaku As Single = XENSUI(0)
        Dim Zen1, Zen2, 線色, hen3 As Single
        Zen1 = XENSUI(4)
        Zen2 = XENSUI(5)
        Kaku = XENSUI(6)
        線色 = XENSUI(9)
        ' hen3 is fixed at 0, so every segment is drawn whole.
        hen3 = 0

        Dim ViewNo As Double
        ViewNo = CDbl(図解析図.Instance.TextBox40.Text)

        Dim g1, g11, g2, g22 As Graphics
        g1 = Graphics.FromImage(図解析図.Instance.PictureBox27.Image)
        g11 = Graphics.FromImage(図解析図.Instance.PictureBox28.Image)
        g2 = Graphics.FromImage(図解析図.Instance.PictureBox25.Image)
        g22 = Graphics.FromImage(図解析図.Instance.PictureBox26.Image)
        Dim f78 As Font = New Font("ＭＳ Ｐゴシック", 8)

        Dim BUIN(60) As Double
        BUIN = ホーム.Instance.解析設定()

        Dim SSEIKEI13(60) As Double
        SSEIKEI13 = 設定歯車設定.Instance.歯車設定()

        Dim Hyouji(60) As Double
        Hyouji = 設定表示設定.Instance.表示設定()
        ' The display mode that decides between lines along the surface and rings.
        Dim Mode As Double = Hyouji(1)

        Dim kijyun(60) As Double
        kijyun = 図解析図.Instance.座標基準()
        Dim Z As Double = kijyun(25)
        Dim fn As Double = kijyun(1)
        Dim Kida As Double = kijyun(18)
        Dim f0 As Double = kijyun(19)
        Dim chi As Double = kijyun(21)

        Dim sseikei2(300) As Double
        sseikei2 = 設計諸元設計.Instance.BuildGearParameters()
        Dim Brr As Double = sseikei2(11)
        Dim Zr As Double = sseikei2(1)
        Dim Br As Double = sseikei2(17)

        ' Kaku is overridden as in 軸円: 0 at Xjiku 0 and Zr at Xjiku equal to Brr.
        If Xjiku = 0 Then
            Kaku = 0
        End If
        If Xjiku = Brr Then
            Kaku = Zr
        End If

        Dim BunA, BunB As Single
        Dim A1, A2, dA, B1, B2, dB As Single
        ' Mode must be 1 or 2. Any other value leaves every step at 0, and the For loops are then
        ' skipped; Zen1 equal to Zen2 gives a zero step the same way. Mode 1 draws lines at four
        ' angles plus the closing 6.28316, so 5 lines, each cut into 50 segments from Zen1 to
        ' Zen2. Mode 2 draws 50-segment rings at Zen1 and Zen2. If Zen2 is negative, the limit
        ' Zen2 * 1.001 lies below Zen2 and only the Zen1 ring is drawn: Zen1 -10, Zen2 -5 gives a
        ' limit of -5.005.
        Select Case Mode
            Case 1
                BunA = 4
                BunB = 50
                A1 = 0
                A2 = 6.28316
                dA = (A2 - A1) / BunA
                B1 = Zen1
                B2 = Zen2
                dB = (B2 - B1) / BunB
            Case 2
                BunA = 1
                BunB = 50
                A1 = Zen1
                A2 = Zen2
                dA = (A2 - A1) / BunA
                B1 = 0
                B2 = 6.28316
                dB = (B2 - B1) / BunB
        End Select

        Dim kk1, kk2, BAC, Zj As Double
        Dim Bk2, Th1, Th2, H1, H2 As Single
        Dim Xr1, Yr1, Zr1, Xr2, Yr2, Zr2 As Double
        Dim Xs1, Ys1, Zs1, Xs2, Ys2, Zs2 As Single
        Dim Xt1, Yt1, Zt1, Xt2, Yt2, Zt2 As Single
        Dim Qp1, Qz1, Qp2, Qz2 As Single
        Dim Q10x, Q10y, Q10z, Zpr1, Zpr1Y, Zpr1Z, X_Z, X_YZ As Double
        Dim L, L1, L2 As Double
        Dim ix1, iz1, ix2, iz2 As Integer

        If dA <> 0 AndAlso dB <> 0 Then
        For kk1 = A1 To A2 * 1.001 Step dA
            ' The inner limit B2 − 0.999 * dB admits the 50th start B2 − dB but not B2 itself,
            ' which also holds when dB is negative: Zen1 10 and Zen2 5 give starts 10, 9.9 and so
            ' on down to 5.1.
            For kk2 = B1 To B2 - dB * 0.999 Step dB
                Bk2 = kk2 + dB
                ' In mode 1 the angle stays fixed while the height steps, which traces a line
                ' along the surface; in mode 2 the height stays fixed while the angle steps, which
                ' traces a ring.
                Select Case Mode
                    Case 1
                        Th1 = kk1
                        Th2 = kk1
                        H1 = kk2
                        H2 = Bk2
                    Case 2
                        H1 = kk1
                        H2 = kk1
                        Th1 = kk2
                        Th2 = Bk2
                End Select

                ' Zj undoes the Kaku turn on (Yc, Zc), giving that point's height along the turned
                ' axis, and the radius is zero at that height. With Kaku 0, Zj is simply Zc.
                Zj = Yc * Sin(Kaku) + Zc * Cos(Kaku)
                ' The radius grows in step with the distance from Zj: (H − Zj) * tan(half-angle).
                ' A half-angle of 0.785398 (tan about 1), Zj 0 and H 10 give radius 10; heights
                ' below Zj give negative values, which put the point on the opposite side of the
                ' axis. Angles count from Kida.
                Xr1 = (H1 - Zj) * Tan(Hankaku) * Cos(Th1 - Kida)
                Yr1 = (H1 - Zj) * Tan(Hankaku) * Sin(Th1 - Kida)
                Zr1 = H1
                Xr2 = (H2 - Zj) * Tan(Hankaku) * Cos(Th2 - Kida)
                Yr2 = (H2 - Zj) * Tan(Hankaku) * Sin(Th2 - Kida)
                Zr2 = H2

                ' Shift along X and turn by Kaku, as in 軸円.
                Xs1 = Xjiku + Xr1
                Ys1 = Yr1 * Cos(Kaku) + Zr1 * Sin(Kaku)
                Zs1 = -Yr1 * Sin(Kaku) + Zr1 * Cos(Kaku)
                Xs2 = Xjiku + Xr2
                Ys2 = Yr2 * Cos(Kaku) + Zr2 * Sin(Kaku)
                Zs2 = -Yr2 * Sin(Kaku) + Zr2 * Cos(Kaku)

                ' Turn about X by chi.
                Xt1 = Xs1
                Yt1 = Ys1 * Cos(chi) - Zs1 * Sin(chi)
                Zt1 = Ys1 * Sin(chi) + Zs1 * Cos(chi)
                Xt2 = Xs2
                Yt2 = Ys2 * Cos(chi) - Zs2 * Sin(chi)
                Zt2 = Ys2 * Sin(chi) + Zs2 * Cos(chi)

                ' Flatten with Kida and f0 into unscaled screen values.
                Qp1 = Xt1 * Sin(Kida) + Yt1 * Cos(Kida)
                Qz1 = (Xt1 * Cos(Kida) - Yt1 * Sin(Kida)) * Sin(f0) + Zt1 * Cos(f0)
                Qp2 = Xt2 * Sin(Kida) + Yt2 * Cos(Kida)
                Qz2 = (Xt2 * Cos(Kida) - Yt2 * Sin(Kida)) * Sin(f0) + Zt2 * Cos(f0)

                ' The reference point is recomputed for every segment from the radio buttons.
                If 図解析図.Instance.RadioButton12.Checked = True Then
                    Q10x = 0
                    Q10y = 0
                    Q10z = 0
                End If

                If 図解析図.Instance.RadioButton11.Checked = True Then
                    Q10x = Br
                    Q10y = 0
                    Q10z = 0
                End If

                Zpr1 = Q10x
                Zpr1Y = Q10y * Cos(chi) - Q10z * Sin(chi)
                Zpr1Z = Q10y * Sin(chi) + Q10z * Cos(chi)
                X_Z = Zpr1 * Sin(Kida) + Zpr1Y * Cos(Kida)
                X_YZ = (Zpr1 * Cos(Kida) - Zpr1Y * Sin(Kida)) * Sin(f0) + Zpr1Z * Cos(f0)

                L = 80 * Z
                L1 = L
                L2 = 80 * Z

                ' The zoom is applied per segment and removed at the end of the loop body, so it
                ' never compounds.
                BAC = CDbl(図解析図.Instance.TextBox41.Text)
                fn = BAC * fn

                ' Views 1, 2, 4 and 5 draw on PictureBox27, 28, 25 and 26; other numbers draw
                ' nothing.
                If ViewNo = 1 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ' hen3 is 0, so ix2 and iz2 are just the second end's screen position.
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g1.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g1.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g1.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g1.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g1.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 2 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g11.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g11.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g11.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g11.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g11.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 4 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g2.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g2.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g2.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g2.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g2.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 5 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g22.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g22.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g22.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g22.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g22.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                ' Undoes the zoom multiplication so the next segment starts unscaled.
                fn = fn / BAC
            Next
        Next
        End If

        g1.Dispose()
        g11.Dispose()
        g2.Dispose()
        g22.Dispose()
        f78.Dispose()

    End Sub
    ''' <summary>
    ''' Draws a cylinder of radius Hankei (slot 3) around an axis at X = Xjiku (slot 1) turned by
    ''' Kaku (slot 2), between heights Zen1 and Zen2 (slots 4 and 5), in the colour from slot 9.
    ''' Slot 1 of 表示設定 picks the pattern: 1 draws lines along the surface and 2 draws rings at both
    ''' ends.
    ''' </summary>
    Public Sub 円筒(ByVal XENTOU() As Double)
        Dim Xjiku As Single = XENTOU(1)
        Dim Kaku As Single = XENTOU(2)
        Dim Hankei, Zen1, Zen2, 線色, hen3 As Single
        Hankei = XENTOU(3)
        Zen1 = XENTOU(4)
        Zen2 = XENTOU(5)
        線色 = XENTOU(9)
        ' hen3 is fixed at 0, so segments are drawn whole.
        hen3 = 0

        Dim ViewNo As Double
        ViewNo = CDbl(図解析図.Instance.TextBox40.Text)

        Dim g1, g11, g2, g22 As Graphics
        g1 = Graphics.FromImage(図解析図.Instance.PictureBox27.Image)
        g11 = Graphics.FromImage(図解析図.Instance.PictureBox28.Image)
        g2 = Graphics.FromImage(図解析図.Instance.PictureBox25.Image)
        g22 = Graphics.FromImage(図解析図.Instance.PictureBox26.Image)
        Dim f78 As Font = New Font("ＭＳ Ｐゴシック", 8)

        Dim BUIN(60) As Double
        BUIN = ホーム.Instance.解析設定()

        Dim SSEIKEI13(60) As Double
        SSEIKEI13 = 設定歯車設定.Instance.歯車設定()

        Dim Hyouji(60) As Double
        Hyouji = 設定表示設定.Instance.表示設定()
        Dim Mode As Double = Hyouji(1)

        Dim kijyun(60) As Double
        kijyun = 図解析図.Instance.座標基準()
        Dim Z As Double = kijyun(25)
        Dim fn As Double = kijyun(1)
        Dim Kida As Double = kijyun(18)
        Dim f0 As Double = kijyun(19)
        Dim chi As Double = kijyun(21)

        Dim sseikei2(300) As Double
        sseikei2 = 設計諸元設計.Instance.BuildGearParameters()
        Dim Brr As Double = sseikei2(11)
        Dim Zr As Double = sseikei2(1)
        Dim Br As Double = sseikei2(17)

        ' Kaku override as in 軸円; other Xjiku values keep the caller's slot 2.
        If Xjiku = 0 Then
            Kaku = 0
        End If
        If Xjiku = Brr Then
            Kaku = Zr
        End If

        Dim BunA, BunB As Single
        Dim A1, A2, dA, B1, B2, dB As Single
        ' Mode values other than 1 and 2 leave dA and dB at 0, and the guard below then skips
        ' drawing. In mode 2 with Zen1 above a positive Zen2, the step is negative and the outer
        ' limit Zen2 * 1.001 stops the loop after Zen1: Zen1 10 and Zen2 5 give a limit of 5.005
        ' and only the ring at 10.
        Select Case Mode
            Case 1
                BunA = 4
                BunB = 50
                A1 = 0
                A2 = 6.28316
                dA = (A2 - A1) / BunA
                B1 = Zen1
                B2 = Zen2
                dB = (B2 - B1) / BunB
            Case 2
                BunA = 1
                BunB = 50
                A1 = Zen1
                A2 = Zen2
                dA = (A2 - A1) / BunA
                B1 = 0
                B2 = 6.28316
                dB = (B2 - B1) / BunB
        End Select

        Dim kk1, kk2, BAC As Double
        Dim Bk2, Th1, Th2, H1, H2 As Single
        Dim Xr1, Yr1, Zr1, Xr2, Yr2, Zr2 As Double
        Dim Xs1, Ys1, Zs1, Xs2, Ys2, Zs2 As Single
        Dim Xt1, Yt1, Zt1, Xt2, Yt2, Zt2 As Single
        Dim Qp1, Qz1, Qp2, Qz2 As Single
        Dim Q10x, Q10y, Q10z, Zpr1, Zpr1Y, Zpr1Z, X_Z, X_YZ As Double
        Dim L, L1, L2 As Double
        Dim ix1, iz1, ix2, iz2 As Integer

        ' A step of 0 would never move a loop counter, so both steps must be non-zero before the
        ' loops start.
        If dA <> 0 AndAlso dB <> 0 Then
        ' In mode 1 the outer values are 0, 1.57079, 3.14158, 4.71237 and 6.28316; the 1.001
        ' margin admits the last, which lies on top of the first line.
        For kk1 = A1 To A2 * 1.001 Step dA
            ' 50 segments per line or ring, bounded as in 円錐.
            For kk2 = B1 To B2 - dB * 0.999 Step dB
                Bk2 = kk2 + dB
                Select Case Mode
                    Case 1
                        Th1 = kk1
                        Th2 = kk1
                        H1 = kk2
                        H2 = Bk2
                    Case 2
                        H1 = kk1
                        H2 = kk1
                        Th1 = kk2
                        Th2 = Bk2
                End Select

                ' The radius is constant, so each point lies Hankei from the axis, at angle Th −
                ' Kida and height H.
                Xr1 = Hankei * Cos(Th1 - Kida)
                Yr1 = Hankei * Sin(Th1 - Kida)
                Zr1 = H1
                Xr2 = Hankei * Cos(Th2 - Kida)
                Yr2 = Hankei * Sin(Th2 - Kida)
                Zr2 = H2

                ' Shift along X and turn by Kaku, then chi and the view projection.
                Xs1 = Xjiku + Xr1
                Ys1 = Yr1 * Cos(Kaku) + Zr1 * Sin(Kaku)
                Zs1 = -Yr1 * Sin(Kaku) + Zr1 * Cos(Kaku)
                Xs2 = Xjiku + Xr2
                Ys2 = Yr2 * Cos(Kaku) + Zr2 * Sin(Kaku)
                Zs2 = -Yr2 * Sin(Kaku) + Zr2 * Cos(Kaku)

                Xt1 = Xs1
                Yt1 = Ys1 * Cos(chi) - Zs1 * Sin(chi)
                Zt1 = Ys1 * Sin(chi) + Zs1 * Cos(chi)
                Xt2 = Xs2
                Yt2 = Ys2 * Cos(chi) - Zs2 * Sin(chi)
                Zt2 = Ys2 * Sin(chi) + Zs2 * Cos(chi)

                Qp1 = Xt1 * Sin(Kida) + Yt1 * Cos(Kida)
                Qz1 = (Xt1 * Cos(Kida) - Yt1 * Sin(Kida)) * Sin(f0) + Zt1 * Cos(f0)
                Qp2 = Xt2 * Sin(Kida) + Yt2 * Cos(Kida)
                Qz2 = (Xt2 * Cos(Kida) - Yt2 * Sin(Kida)) * Sin(f0) + Zt2 * Cos(f0)

                If 図解析図.Instance.RadioButton12.Checked = True Then
                    Q10x = 0
                    Q10y = 0
                    Q10z = 0
                End If

                If 図解析図.Instance.RadioButton11.Checked = True Then
                    Q10x = Br
                    Q10y = 0
                    Q10z = 0
                End If

                Zpr1 = Q10x
                Zpr1Y = Q10y * Cos(chi) - Q10z * Sin(chi)
                Zpr1Z = Q10y * Sin(chi) + Q10z * Cos(chi)
                X_Z = Zpr1 * Sin(Kida) + Zpr1Y * Cos(Kida)
                X_YZ = (Zpr1 * Cos(Kida) - Zpr1Y * Sin(Kida)) * Sin(f0) + Zpr1Z * Cos(f0)

                L = 80 * Z
                L1 = L
                L2 = 80 * Z

                ' Zoom applied for this segment and undone at the end of the loop body.
                BAC = CDbl(図解析図.Instance.TextBox41.Text)
                fn = BAC * fn

                If ViewNo = 1 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g1.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g1.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g1.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g1.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g1.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 2 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g11.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g11.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g11.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g11.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g11.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 4 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g2.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g2.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g2.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g2.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g2.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 5 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g22.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g22.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g22.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g22.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g22.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                ' Undoes the zoom multiplication. After each outer pass, one whole line or ring,
                ' the form is refreshed, so the shape appears step by step.
                fn = fn / BAC
            Next
            図解析図.Instance.Refresh()
        Next
        End If

        g1.Dispose()
        g11.Dispose()
        g2.Dispose()
        g22.Dispose()
        f78.Dispose()

    End Sub
    ''' <summary>
    ''' Draws a flat ring at height Zoff (slot 3) around an axis at X = Xjiku (slot 1), between
    ''' radii Zen1 and Zen2 (slots 4 and 5), in the colour from slot 9. Mode 1 draws spokes from
    ''' Zen1 out to Zen2, and mode 2 draws circles at the two radii.
    ''' </summary>
    Public Sub 円板(ByVal XENBAN() As Double)
        Dim Xjiku As Single = XENBAN(1)
        Dim Zoff, Zen1, Zen2, 線色, hen3 As Single
        Zoff = XENBAN(3)
        Zen1 = XENBAN(4)
        Zen2 = XENBAN(5)
        線色 = XENBAN(9)
        ' hen3 is fixed at 0, so segments are drawn whole.
        hen3 = 0

        Dim ViewNo As Double
        ViewNo = CDbl(図解析図.Instance.TextBox40.Text)

        Dim g1, g11, g2, g22 As Graphics
        g1 = Graphics.FromImage(図解析図.Instance.PictureBox27.Image)
        g11 = Graphics.FromImage(図解析図.Instance.PictureBox28.Image)
        g2 = Graphics.FromImage(図解析図.Instance.PictureBox25.Image)
        g22 = Graphics.FromImage(図解析図.Instance.PictureBox26.Image)
        Dim f78 As Font = New Font("ＭＳ Ｐゴシック", 8)

        ' Kaku has no input slot here: it stays 0 unless Xjiku equals Brr, when it takes Zr, so
        ' rings at any other axis position are not turned.
        Dim Kaku As Single

        Dim BUIN(60) As Double
        BUIN = ホーム.Instance.解析設定()

        Dim SSEIKEI13(60) As Double
        SSEIKEI13 = 設定歯車設定.Instance.歯車設定()

        Dim Hyouji(60) As Double
        Hyouji = 設定表示設定.Instance.表示設定()
        Dim Mode As Double = Hyouji(1)

        Dim kijyun(60) As Double
        kijyun = 図解析図.Instance.座標基準()
        Dim Z As Double = kijyun(25)
        Dim fn As Double = kijyun(1)
        Dim Kida As Double = kijyun(18)
        Dim f0 As Double = kijyun(19)
        Dim chi As Double = kijyun(21)

        Dim sseikei2(300) As Double
        sseikei2 = 設計諸元設計.Instance.BuildGearParameters()
        Dim Brr As Double = sseikei2(11)
        Dim Zr As Double = sseikei2(1)
        Dim Br As Double = sseikei2(17)

        If Xjiku = 0 Then
            Kaku = 0
        End If
        If Xjiku = Brr Then
            Kaku = Zr
        End If

        Dim BunA, BunB As Single
        Dim A1, A2, dA, B1, B2, dB As Single
        ' Same mode rules and loop bounds as 円筒, but the stepped value is a radius instead of a
        ' height.
        Select Case Mode
            Case 1
                BunA = 4
                BunB = 50
                A1 = 0
                A2 = 6.28316
                dA = (A2 - A1) / BunA
                B1 = Zen1
                B2 = Zen2
                dB = (B2 - B1) / BunB
            Case 2
                BunA = 1
                BunB = 50
                A1 = Zen1
                A2 = Zen2
                dA = (A2 - A1) / BunA
                B1 = 0
                B2 = 6.28316
                dB = (B2 - B1) / BunB
        End Select

        Dim kk1, kk2, BAC As Double
        Dim Bk2, Th1, Th2, H1, H2 As Single
        Dim Xr1, Yr1, Zr1, Xr2, Yr2, Zr2 As Double
        Dim Xs1, Ys1, Zs1, Xs2, Ys2, Zs2 As Single
        Dim Xt1, Yt1, Zt1, Xt2, Yt2, Zt2 As Single
        Dim Qp1, Qz1, Qp2, Qz2 As Single
        Dim Q10x, Q10y, Q10z, Zpr1, Zpr1Y, Zpr1Z, X_Z, X_YZ As Double
        Dim L, L1, L2 As Double
        Dim ix1, iz1, ix2, iz2 As Integer

        ' Both steps must be non-zero, as in 円筒.
        If dA <> 0 AndAlso dB <> 0 Then
        For kk1 = A1 To A2 * 1.001 Step dA
            For kk2 = B1 To B2 - dB * 0.999 Step dB
                Bk2 = kk2 + dB
                Select Case Mode
                    Case 1
                        Th1 = kk1
                        Th2 = kk1
                        H1 = kk2
                        H2 = Bk2
                    Case 2
                        H1 = kk1
                        H2 = kk1
                        Th1 = kk2
                        Th2 = Bk2
                End Select

                ' H is the radius here: each point lies H from the axis, at angle Th − Kida and
                ' fixed height Zoff. Zen1 5 and Zen2 20 in mode 1 give spoke segments 0.3 long.
                Xr1 = H1 * Cos(Th1 - Kida)
                Yr1 = H1 * Sin(Th1 - Kida)
                Zr1 = Zoff
                Xr2 = H2 * Cos(Th2 - Kida)
                Yr2 = H2 * Sin(Th2 - Kida)
                Zr2 = Zoff

                ' Shift along X and turn by Kaku, then chi and the view projection.
                Xs1 = Xjiku + Xr1
                Ys1 = Yr1 * Cos(Kaku) + Zr1 * Sin(Kaku)
                Zs1 = -Yr1 * Sin(Kaku) + Zr1 * Cos(Kaku)
                Xs2 = Xjiku + Xr2
                Ys2 = Yr2 * Cos(Kaku) + Zr2 * Sin(Kaku)
                Zs2 = -Yr2 * Sin(Kaku) + Zr2 * Cos(Kaku)

                Xt1 = Xs1
                Yt1 = Ys1 * Cos(chi) - Zs1 * Sin(chi)
                Zt1 = Ys1 * Sin(chi) + Zs1 * Cos(chi)
                Xt2 = Xs2
                Yt2 = Ys2 * Cos(chi) - Zs2 * Sin(chi)
                Zt2 = Ys2 * Sin(chi) + Zs2 * Cos(chi)

                Qp1 = Xt1 * Sin(Kida) + Yt1 * Cos(Kida)
                Qz1 = (Xt1 * Cos(Kida) - Yt1 * Sin(Kida)) * Sin(f0) + Zt1 * Cos(f0)
                Qp2 = Xt2 * Sin(Kida) + Yt2 * Cos(Kida)
                Qz2 = (Xt2 * Cos(Kida) - Yt2 * Sin(Kida)) * Sin(f0) + Zt2 * Cos(f0)

                If 図解析図.Instance.RadioButton12.Checked = True Then
                    Q10x = 0
                    Q10y = 0
                    Q10z = 0
                End If

                If 図解析図.Instance.RadioButton11.Checked = True Then
                    Q10x = Br
                    Q10y = 0
                    Q10z = 0
                End If

                Zpr1 = Q10x
                Zpr1Y = Q10y * Cos(chi) - Q10z * Sin(chi)
                Zpr1Z = Q10y * Sin(chi) + Q10z * Cos(chi)
                X_Z = Zpr1 * Sin(Kida) + Zpr1Y * Cos(Kida)
                X_YZ = (Zpr1 * Cos(Kida) - Zpr1Y * Sin(Kida)) * Sin(f0) + Zpr1Z * Cos(f0)

                L = 80 * Z
                L1 = L
                L2 = 80 * Z

                ' Zoom applied for this segment and undone at the end of the loop body.
                BAC = CDbl(図解析図.Instance.TextBox41.Text)
                fn = BAC * fn

                If ViewNo = 1 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g1.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g1.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g1.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g1.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g1.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g1.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 2 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g11.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g11.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g11.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g11.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g11.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g11.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 4 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g2.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g2.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g2.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g2.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g2.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g2.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                If ViewNo = 5 Then
                    ix1 = CInt(L1 + fn * (Qp1 - X_Z))
                    iz1 = CInt(L2 - fn * (Qz1 - X_YZ))
                    ix2 = CInt(L1 + fn * (Qp2 - X_Z) - fn * (Qp2 - Qp1) * hen3)
                    iz2 = CInt(L2 - fn * (Qz2 - X_YZ) + fn * (Qz2 - Qz1) * hen3)
                    If 線色 = 0 Then
                        g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 1 Then
                        g22.DrawLine(Pens.Blue, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 2 Then
                        g22.DrawLine(Pens.Green, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 3 Then
                        g22.DrawLine(Pens.Cyan, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 4 Then
                        g22.DrawLine(Pens.Red, ix1, iz1, ix2, iz2)
                    ElseIf 線色 = 5 Then
                        g22.DrawLine(Pens.Magenta, ix1, iz1, ix2, iz2)
                    Else
                        g22.DrawLine(Pens.Black, ix1, iz1, ix2, iz2)
                    End If
                End If
                ' Undoes the zoom multiplication so the next segment starts from the unscaled fn.
                fn = fn / BAC
            Next
        Next
        End If

        g1.Dispose()
        g11.Dispose()
        g2.Dispose()
        g22.Dispose()
        f78.Dispose()

    End Sub
End Class
