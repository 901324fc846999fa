' Draws axes labelled for profile-shift coefficient X1, tooth count Z1 and undercut index ks, plus
' point markers and sampled circles, into the bitmaps of four picture boxes: three flat views and
' one oblique view built from two rotation angles and a tilt. 座標基準 turns form inputs into a scale,
' view angles and a pixel unit. DrawCoordinateA, 円 and 軸円 each call it afresh and also fetch the
' design array from 設計諸元設計.Instance.諸元設計, so all three share one coordinate frame. Each drawing
' call opens and disposes its own Graphics and Font objects, so no drawing state survives between
' calls.
Partial Public Class 図特性図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its number is both the divisor of the scale in 座標基準 and the X1 axis length in
    ''' DrawCoordinateA; "0" makes the scale infinite, and non-numeric text makes CDbl throw.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PictureBox5 takes the x–y view, 6 the x–z view, 7 the y–z view and 8 the oblique view; each
    ''' must already hold an Image, because Graphics.FromImage paints into that bitmap rather than
    ''' onto the screen.
    ''' </summary>
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Returns a 61-slot array read by fixed index: 25 pixel unit, 1 scale (pixels per data unit),
    ''' 18/19/21 view angles in radians, 26–29 origin offsets; every other slot stays 0.
    ''' </summary>
    Public Function 座標基準() As Double()
        Dim XKM As Double
        Dim Rm As Double
        Dim alp As Double
        Dim O1 As Double
        Dim o2 As Double
        Dim o3 As Double
        Dim o4 As Double
        Dim o5 As Double
        Dim M As Double
        Dim R_1 As Double
        Dim R_2 As Double

        M = 2.0
        ' Rm reads TextBox6 of the shared Instance form, not of Me, while the divisor below reads
        ' Me.TextBox4.
        Rm = M * CDbl(Instance.TextBox6.Text)
        XKM = 50.0
        ' Example: TextBox6 = 3 gives Rm = 6; with TextBox4 = 100, O1 = 6 × 50 / 100 = 3 pixels
        ' per unit.
        O1 = Rm * XKM / CDbl(Me.TextBox4.Text)
        ' Degrees become radians through a truncated π/2: 30 gives 1.57079 × 30 / 90 ≈ 0.523597.
        ' R_1 is negated, so the tilt turns opposite to the entered sign.
        alp = 1.57079 * CDbl(Spurgear332.設定表示設定.TextBox8.Text) / 90.0
        R_1 = -1.57079 * CDbl(Spurgear332.設定表示設定.TextBox13.Text) / 90.0
        R_2 = 1.57079 * CDbl(Spurgear332.設定表示設定.TextBox9.Text) / 90.0
        o2 = 80.0 * Rm
        o3 = o2 + 80.0 * Rm
        o4 = 80.0 * Rm
        o5 = o4 + 80.0 * Rm
        ' New Double(60) allocates indices 0 to 60, so the index-60 slot exists but is never set.
        Dim result As Double() = New Double(60) {}
        result(25) = M
        result(1) = O1
        result(18) = alp
        result(19) = R_1
        result(21) = R_2
        result(26) = o2
        result(27) = o3
        result(28) = o4
        result(29) = o5
        Return result
    End Function

    ''' <summary>
    ''' Works on the shared Instance form, whichever object it is called on: shows it, then draws
    ''' its axes.
    ''' </summary>
    Public Sub 座標コントロール()
        Instance.Show()
        Instance.DrawCoordinateA()
    End Sub

    ''' <summary>
    ''' Draws the three axes and labels into all four views. Points are built in data space from the
    ''' origin A = (0, 0, CY2), rotated about x by Sx, projected for the oblique view, then scaled
    ''' by zL and offset from a pixel origin at (80·a, 80·a).
    ''' </summary>
    Public Sub DrawCoordinateA()
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Font1 As Font
        Dim Font2 As Font
        Dim Font3 As Font
        Dim Font4 As Font
        Dim rev As Double
        Dim a, zL, A1, SL, Sx, SX0, SY0, FX0, FY0 As Double
        Dim s1o, MO1, x2d, y2d, p1, b2, AX2, AY2, Bx2, BY2, Cx2, CY2, BX, SB0 As Double
        Dim EA0, EA1, EF0, EF1, ER1, ER3, SY2, SY3, FA0, FF0, FR1, FR3, DK0, DK1, MYDK0, MYK1 As Double
        Dim m, aa, e, f, Y0c0, Y0c1, Y0c2, Y0c3, FZ0, FZ1, Feb0, Feb1, Feb2, md, b1, SA0 As Double
        Dim xd1, FZc0, FZc1, gF0, gF1, FX1, FY1, FR0, FR2, FR4, FY3, FZ2, FB0, FB1, S4 As Double
        Dim ER0, ER2, ER4, EY3, EZ2, EB0 As Double
        Dim xA0, yA0, zA0, xAt, yAt, zAt, xAM, yAM As Double
        Dim xB0, yB0, zB0, xBt, yBt, zBt, xBM, yBM As Double
        Dim xC0, yC0, zC0, xCt, yCt, zCt, xCM, yCM As Double
        Dim xD0, yD0, zD0, xDt, yDt, zDt, xDM, yDM As Double
        Dim xE0, yE0, zE0 As Double
        Dim x1t, y1t, x2t, y2t, x3t, y3t As Double
        Dim SX1, SY1, SP1, SX2, PX0, PY0 As Single
        Dim XX1, XX2, XX3, XX4, XX5 As Single
        Dim XY1, XY2, XY3, XY4, XY5 As Single
        Dim XQ1, XQ2, XQ3, XQ4, XQ5 As Single
        Dim XZ1, XZ2, XZ3, XZ4, XZ5 As Single
        Dim PX1, PX2, PX3, PX4, PX5 As Single
        Dim PY1, PY2, PY3, PY4, PY5 As Single
        Dim s1oS As Single

        Dim Pi As Double = 3.14159265358979

        Dim XJ(60) As Double
        ' The array declared above is discarded; XJ becomes the array 座標基準 returns.
        XJ = Me.座標基準()
        a = XJ(25)
        zL = XJ(1)
        A1 = XJ(18)
        SL = XJ(19)
        Sx = XJ(21)
        SX0 = XJ(26)
        SY0 = XJ(27)
        FX0 = XJ(28)
        FY0 = XJ(29)

        Dim XEN(300) As Double
        ' Of these design values only CY2, the z height of A, shapes the geometry below; s1o is
        ' replaced from TextBox4 a few lines on.
        XEN = 設計諸元設計.Instance.諸元設計()
        s1o = XEN(11)
        MO1 = XEN(1)
        x2d = XEN(3)
        y2d = XEN(4)
        p1 = XEN(12)
        b2 = XEN(13)
        AX2 = XEN(14)
        AY2 = XEN(15)
        Bx2 = XEN(16)
        BY2 = XEN(17)
        Cx2 = XEN(18)
        CY2 = XEN(19)
        BX = XEN(20)
        SB0 = XEN(2)
        EA0 = XEN(31)
        EA1 = XEN(32)
        EF0 = XEN(33)
        EF1 = XEN(34)
        ER1 = XEN(35)
        ER3 = XEN(36)
        SY2 = XEN(37)
        SY3 = XEN(38)
        FA0 = XEN(41)
        FF0 = XEN(42)
        FR1 = XEN(43)
        FR3 = XEN(44)
        DK0 = XEN(45)
        DK1 = XEN(46)
        MYDK0 = XEN(39)
        MYK1 = XEN(40)
        m = XEN(52)
        aa = XEN(53)
        e = XEN(54)
        f = XEN(55)
        Y0c0 = XEN(58)
        Y0c1 = XEN(59)
        Y0c2 = XEN(60)
        Y0c3 = XEN(61)
        FZ0 = XEN(62)
        FZ1 = XEN(63)
        Feb0 = XEN(64)
        Feb1 = XEN(65)
        Feb2 = XEN(66)
        md = XEN(67)
        b1 = XEN(68)
        SA0 = XEN(69)
        xd1 = XEN(73)
        FZc0 = XEN(71)
        FZc1 = XEN(72)
        gF0 = XEN(56)
        gF1 = XEN(57)
        FX1 = XEN(77)
        FY1 = XEN(78)
        FR0 = XEN(79)
        FR2 = XEN(80)
        FR4 = XEN(81)
        FY3 = XEN(82)
        FZ2 = XEN(83)
        FB0 = XEN(84)
        FB1 = XEN(85)
        S4 = XEN(86)
        ER0 = XEN(87)
        ER2 = XEN(88)
        ER4 = XEN(89)
        EY3 = XEN(90)
        EZ2 = XEN(91)
        EB0 = XEN(92)

        rev = 1.0
        zL = rev * zL
        ' Because zL = Rm·50/TextBox4 and s1o is that same TextBox4 value, the X1 axis spans
        ' zL·s1o = 50·Rm pixels whatever TextBox4 holds; TextBox6 = 3 gives 300 px.
        s1o = CDbl(Instance.TextBox4.Text)
        ' These override the XJ(26)/XJ(28) values; with a = 2 the origin sits at pixel (160, 160).
        SX0 = 80.0 * a
        FX0 = 80.0 * a
        xA0 = 0.0
        yA0 = 0.0
        zA0 = CY2
        xAt = xA0
        ' Turns the (y, z) pair about the x axis by Sx; x is unchanged.
        yAt = yA0 * Math.Cos(Sx) - zA0 * Math.Sin(Sx)
        zAt = yA0 * Math.Sin(Sx) + zA0 * Math.Cos(Sx)
        ' Oblique projection: screen x mixes x and y through A1, and screen y mixes the in-plane
        ' part through SL with z through cos SL.
        xAM = xAt * Math.Sin(A1) + yAt * Math.Cos(A1)
        yAM = (xAt * Math.Cos(A1) - yAt * Math.Sin(A1)) * Math.Sin(SL) + zAt * Math.Cos(SL)
        xB0 = s1o
        yB0 = 0.0
        zB0 = 0.0
        xBt = xB0
        yBt = yB0 * Math.Cos(Sx) - zB0 * Math.Sin(Sx)
        zBt = yB0 * Math.Sin(Sx) + zB0 * Math.Cos(Sx)
        xBM = xBt * Math.Sin(A1) + yBt * Math.Cos(A1)
        yBM = (xBt * Math.Cos(A1) - yBt * Math.Sin(A1)) * Math.Sin(SL) + zBt * Math.Cos(SL)
        xC0 = 0.0
        ' Dividing by zL cancels the later multiply by zL, so the Y axis is always 0.6 × 160 = 96
        ' px long when a = 2, independent of scale.
        yC0 = yA0 + 0.6 * FX0 / zL
        zC0 = 0.0
        xCt = xC0
        yCt = yC0 * Math.Cos(Sx) - zC0 * Math.Sin(Sx)
        zCt = yC0 * Math.Sin(Sx) + zC0 * Math.Cos(Sx)
        xCM = xCt * Math.Sin(A1) + yCt * Math.Cos(A1)
        yCM = (xCt * Math.Cos(A1) - yCt * Math.Sin(A1)) * Math.Sin(SL) + zCt * Math.Cos(SL)
        xE0 = 0.0
        yE0 = yA0 + 0.6 * SX0 / zL
        zE0 = 0.0
        xD0 = 0.0
        yD0 = 0.0
        ' Likewise the vertical ks axis reaches 0.7 × 160 = 112 px above A, measured from the
        ' z-shifted baseline.
        zD0 = zA0 + 0.7 * FX0 / zL
        xDt = xD0
        yDt = yD0 * Math.Cos(Sx) - zD0 * Math.Sin(Sx)
        zDt = yD0 * Math.Sin(Sx) + zD0 * Math.Cos(Sx)
        xDM = xDt * Math.Sin(A1) + yDt * Math.Cos(A1)
        yDM = (xDt * Math.Cos(A1) - yDt * Math.Sin(A1)) * Math.Sin(SL) + zDt * Math.Cos(SL)
        x1t = SX0
        y1t = FX0
        x1t = SX0
        y2t = FX0
        x2t = SX0
        y2t = FX0
        x3t = SX0
        y3t = FX0
        ' With xA0 = yA0 = 0 the flat-view origins stay at (SX0, FX0); only SP1, the baseline of
        ' the z views, moves down by zL·CY2.
        SX1 = x1t - zL * xA0
        SY1 = y1t + zL * yA0
        SX1 = x1t - zL * xA0
        SP1 = y2t + zL * zA0
        SX2 = x2t - zL * yA0
        SP1 = y2t + zL * zA0
        PX0 = x3t - zL * xAM
        PY0 = y3t + zL * yAM
        XX1 = SX1 + zL * xB0
        XY1 = SY1
        XX1 = SX1 + zL * xB0
        XQ1 = SP1
        XZ1 = SX2
        XQ1 = SP1
        PX1 = PX0 + zL * xBM
        PY1 = PY0 - zL * yBM
        XX2 = SX1
        ' Screen y grows downward, so subtracting moves the axis end upward.
        XY2 = SY1 - zL * yC0
        XX2 = SX1
        XQ2 = SP1
        XZ2 = SX2 + zL * yE0
        XQ2 = SP1
        PX2 = PX0 + zL * xCM
        PY2 = PY0 - zL * yCM
        XX3 = SX1
        XY3 = SY1
        XX3 = SX1
        XQ3 = SP1 - zL * zD0
        XZ3 = SX2
        XQ3 = SP1 - zL * zD0
        PX3 = PX0 + zL * xDM
        PY3 = PY0 - zL * yDM
        XX4 = SX1 + zL * s1o
        XY4 = SY1
        XX4 = SX1 + zL * s1o
        XQ4 = SP1
        XZ4 = SY1
        XQ4 = SP1
        PX4 = PX1
        PY4 = PY1
        XX5 = SX1 + zL * s1o
        XY5 = XY2
        XX5 = SX1 + zL * s1o
        XQ5 = SP1
        XZ5 = XZ2
        XQ5 = SP1
        PX5 = PX1 + (PX2 - PX0)
        PY5 = PY1 + (PY2 - PY0)

        ' Each Graphics wraps one picture-box bitmap; every one is disposed after its view is
        ' drawn.
        G1 = Graphics.FromImage(Me.PictureBox5.Image)
        G2 = Graphics.FromImage(Me.PictureBox6.Image)
        G3 = Graphics.FromImage(Me.PictureBox7.Image)
        G4 = Graphics.FromImage(Me.PictureBox8.Image)
        Font1 = New Font("ＭＳ Ｐゴシック", 8)
        Font2 = New Font("ＭＳ Ｐゴシック", 8)
        Font3 = New Font("ＭＳ Ｐゴシック", 8)
        Font4 = New Font("ＭＳ Ｐゴシック", 8)
        ' Labels sit a pixels (2 with M = 2) off the axis ends.
        G1.DrawLine(Pens.Black, SX1, SY1, XX1, SY1)
        G1.DrawString("X1：転位係数", Font1, Brushes.Black, XX1, SY1 + a)
        G1.DrawLine(Pens.Black, SX1, SY1, SX1, XY2)
        G1.DrawString("Z1：歯数１", Font1, Brushes.Black, SX1 + a, XY2 - a)
        s1oS = s1o
        s1o = s1oS
        G1.Dispose()
        Font1.Dispose()
        G2.DrawLine(Pens.Black, SX1, SP1, XX1, SP1)
        G2.DrawString("X1：転位係数", Font2, Brushes.Black, XX1, SP1 + a)
        ' Starting at the mirror image of XQ3 about SP1 makes the ks axis extend equally below and
        ' above the baseline.
        G2.DrawLine(Pens.Black, SX1, SP1 + (SP1 - XQ3), SX1, XQ3)
        G2.DrawString("ks：切り下げ指標", Font2, Brushes.Black, SX1 + a, XQ3 - a)
        s1oS = s1o
        s1o = s1oS
        G2.Dispose()
        Font2.Dispose()
        G3.DrawLine(Pens.Black, SX2, SP1, XZ2, SP1)
        ' Offsets of 4·a (8 px) keep these labels clear of the crossing axes.
        G3.DrawString("Z1：歯数１", Font3, Brushes.Black, XZ2 + 4 * a, SP1)
        G3.DrawLine(Pens.Black, SX2, SP1 + (SP1 - XQ3), SX2, XQ3)
        G3.DrawString("ks：切り下げ指標", Font3, Brushes.Black, SX2 + a, XQ3 - 4 * a)
        s1oS = s1o
        s1o = s1oS
        G3.Dispose()
        Font3.Dispose()
        G4.DrawLine(Pens.Black, PX0, PY0, PX1, PY1)
        G4.DrawString("X1：転位係数", Font4, Brushes.Black, PX1, PY1)
        G4.DrawLine(Pens.Black, PX0, PY0, PX2, PY2)
        G4.DrawString("Z1：歯数１", Font4, Brushes.Black, PX2, PY2)
        ' In the oblique view, too, the ks axis runs through PY0 to an equal length on the
        ' opposite side.
        G4.DrawLine(Pens.Black, PX0, PY0 + (PY0 - PY3), PX3, PY3)
        G4.DrawString("ks：切り下げ指標", Font4, Brushes.Black, PX3 + a, PY3)
        s1oS = s1o
        s1o = s1oS
        G4.Dispose()
        Font4.Dispose()
        zL = zL / rev
    End Sub

    ''' <summary>
    ''' Draws one round marker at a data point, centred in each view with the same transform as
    ''' DrawCoordinateA.
    ''' </summary>
    Public Sub 円(ByVal XEN As Double())
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Font1 As Font
        Dim N As Integer
        Dim rev As Double
        Dim RS As Double
        Dim DZ As Double
        Dim s1oG, p1G As Double
        Dim a, zL, A1, SL, Sx, SX0, SY0, FX0, FY0 As Double
        Dim s1o, MO1, x2d, y2d, p1, b2, AX2, AY2, Bx2, BY2, Cx2, CY2, BX, SB0 As Double
        Dim EA0, EA1, EF0, EF1, ER1, ER3, SY2, SY3, FA0, FF0, FR1, FR3, DK0, DK1, MYDK0, MYK1 As Double
        Dim m, aa, e, f, Y0c0, Y0c1, Y0c2, Y0c3, FZ0, FZ1, Feb0, Feb1, Feb2, md, b1, SA0 As Double
        Dim xd1, FZc0, FZc1, gF0, gF1, FX1, FY1, FR0, FR2, FR4, FY3, FZ2, FB0, FB1, S4 As Double
        Dim ER0, ER2, ER4, EY3, EZ2, EB0 As Double
        Dim xA0, yA0, zA0, xAt, yAt, zAt, xAM, yAM As Double
        Dim xBt, yBt, zBt, xBM, yBM As Double
        Dim C1X, C1Y, C2X, C2Y, C3X, C3Y, C4X, C4Y As Integer

        ' XEN layout: 0/1/2 are the point's x, y, z, 3 is the radius factor and 10 is the
        ' size-mode flag.
        Dim XR1 As Single = XEN(0)
        Dim XAL1 As Single = XEN(1)
        Dim XB1 As Single = XEN(2)
        Dim XB2 As Single = XEN(3)
        Dim XB3 As Single = XEN(4)
        Dim XWX2 As Single = XEN(10)

        G1 = Graphics.FromImage(Me.PictureBox5.Image)
        G2 = Graphics.FromImage(Me.PictureBox6.Image)
        G3 = Graphics.FromImage(Me.PictureBox7.Image)
        G4 = Graphics.FromImage(Me.PictureBox8.Image)
        Font1 = New Font("ＭＳ Ｐゴシック", 8)
        Dim Pi As Double = 3.14159265358979

        Dim XZG(60) As Double
        XZG = ホーム.Instance.解析設定()
        ' Slot 5 of the analysis settings picks the views: 40 keeps only the oblique one.
        DZ = XZG(5)

        Dim XSB(60) As Double
        XSB = Spurgear332.設定歯車設定.Instance.歯車設定()
        s1oG = XSB(11)
        p1G = XSB(21)

        Dim XJ(60) As Double
        XJ = Me.座標基準()
        a = XJ(25)
        zL = XJ(1)
        A1 = XJ(18)
        SL = XJ(19)
        Sx = XJ(21)
        SX0 = XJ(26)
        SY0 = XJ(27)
        FX0 = XJ(28)
        FY0 = XJ(29)

        Dim XDES(300) As Double
        XDES = 設計諸元設計.Instance.諸元設計()
        s1o = XDES(11)
        MO1 = XDES(1)
        x2d = XDES(3)
        y2d = XDES(4)
        p1 = XDES(12)
        b2 = XDES(13)
        AX2 = XDES(14)
        AY2 = XDES(15)
        Bx2 = XDES(16)
        BY2 = XDES(17)
        Cx2 = XDES(18)
        CY2 = XDES(19)
        BX = XDES(20)
        SB0 = XDES(2)
        EA0 = XDES(31)
        EA1 = XDES(32)
        EF0 = XDES(33)
        EF1 = XDES(34)
        ER1 = XDES(35)
        ER3 = XDES(36)
        SY2 = XDES(37)
        SY3 = XDES(38)
        FA0 = XDES(41)
        FF0 = XDES(42)
        FR1 = XDES(43)
        FR3 = XDES(44)
        DK0 = XDES(45)
        DK1 = XDES(46)
        MYDK0 = XDES(39)
        MYK1 = XDES(40)
        m = XDES(52)
        aa = XDES(53)
        e = XDES(54)
        f = XDES(55)
        Y0c0 = XDES(58)
        Y0c1 = XDES(59)
        Y0c2 = XDES(60)
        Y0c3 = XDES(61)
        FZ0 = XDES(62)
        FZ1 = XDES(63)
        Feb0 = XDES(64)
        Feb1 = XDES(65)
        Feb2 = XDES(66)
        md = XDES(67)
        b1 = XDES(68)
        SA0 = XDES(69)
        xd1 = XDES(73)
        FZc0 = XDES(71)
        FZc1 = XDES(72)
        gF0 = XDES(56)
        gF1 = XDES(57)
        FX1 = XDES(77)
        FY1 = XDES(78)
        FR0 = XDES(79)
        FR2 = XDES(80)
        FR4 = XDES(81)
        FY3 = XDES(82)
        FZ2 = XDES(83)
        FB0 = XDES(84)
        FB1 = XDES(85)
        S4 = XDES(86)
        ER0 = XDES(87)
        ER2 = XDES(88)
        ER4 = XDES(89)
        EY3 = XDES(90)
        EZ2 = XDES(91)
        EB0 = XDES(92)

        xA0 = 0.0
        yA0 = 0.0
        zA0 = CY2
        xAt = xA0
        yAt = yA0 * Math.Cos(Sx) - zA0 * Math.Sin(Sx)
        zAt = yA0 * Math.Sin(Sx) + zA0 * Math.Cos(Sx)
        xAM = xAt * Math.Sin(A1) + yAt * Math.Cos(A1)
        yAM = (xAt * Math.Cos(A1) - yAt * Math.Sin(A1)) * Math.Sin(SL) + zAt * Math.Cos(SL)
        ' Same pixel origin as the axes: (80·a, 80·a).
        SX0 = 80.0 * a : SY0 = SX0
        FX0 = 80.0 * a : FY0 = FX0
        ' x is left unrotated; only (y, z) turn by Sx, matching how A was transformed, so
        ' differences to A stay consistent.
        xBt = XR1
        yBt = XAL1 * Math.Cos(Sx) - XB1 * Math.Sin(Sx)
        zBt = XAL1 * Math.Sin(Sx) + XB1 * Math.Cos(Sx)
        xBM = xBt * Math.Sin(A1) + yBt * Math.Cos(A1)
        yBM = (xBt * Math.Cos(A1) - yBt * Math.Sin(A1)) * Math.Sin(SL) + zBt * Math.Cos(SL)
        rev = 1.0
        zL = rev * zL
        ' A flag of 1 sizes the marker in fixed pixels (RS = a); otherwise it scales with the
        ' drawing (RS = zL). Example: a = 2, XB2 = 3 gives a 12 px diameter.
        If XWX2 = 1.0 Then : RS = a
        Else : RS = zL
        End If
        N = CInt(RS * 2.0 * XB2)
        ' When DZ is 40 the three flat views are skipped and only the oblique marker below is
        ' drawn.
        If DZ = 40.0 Then
        Else
            ' Subtracting RS·XB2 moves from centre to the bounding box's top-left, which
            ' DrawEllipse expects; CInt rounds to the nearest pixel.
            C1X = CInt(SX0 + zL * (xBt - xAt) - RS * XB2)
            C1Y = CInt(FX0 - zL * (yBt - yAt) - RS * XB2)
            N = CInt(RS * 2.0 * XB2)
            G1.DrawEllipse(Pens.Black, C1X, C1Y, N, N)


            C2X = CInt(SX0 + zL * (xBt - xAt) - RS * XB2)
            C2Y = CInt(FY0 - zL * (zBt - zAt) - RS * XB2)
            G2.DrawEllipse(Pens.Black, C2X, C2Y, N, N)
            C3X = CInt(SY0 + zL * (yBt - yAt) - RS * XB2)
            C3Y = CInt(FY0 - zL * (zBt - zAt) - RS * XB2)
            G3.DrawEllipse(Pens.Black, C3X, C3Y, N, N)
        End If
        ' The oblique marker is drawn for every DZ value.
        C4X = CInt(SY0 + zL * (xBM - xAM) - RS * XB2)
        C4Y = CInt(FX0 - zL * (yBM - yAM) - RS * XB2)
        G4.DrawEllipse(Pens.Black, C4X, C4Y, N, N)

        zL = zL / rev
        G1.Dispose()
        G2.Dispose()
        G3.Dispose()
        G4.Dispose()
        Font1.Dispose()

    End Sub
    ''' <summary>
    ''' Approximates a ring with 50 straight segments in all four views. The ring has radius QR0 at
    ''' height QZ0 around x = QX0 and is tilted about x by QKA before the common view transform.
    ''' </summary>
    Public Sub 軸円(ByVal XjikuEN As Double())
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Font1 As Font
        Dim rev As Double
        Dim DZ As Double
        Dim s1oG, p1G As Double
        Dim a, zL, A1, SL, Sx, SX0, SY0, FX0, FY0 As Double
        Dim s1o, MO1, x2d, y2d, p1, b2, AX2, AY2, Bx2, BY2, Cx2, CY2, BX, SB0 As Double
        Dim EA0, EA1, EF0, EF1, ER1, ER3, SY2, SY3, FA0, FF0, FR1, FR3, DK0, DK1, MYDK0, MYK1 As Double
        Dim m, aa, e, f, Y0c0, Y0c1, Y0c2, Y0c3, FZ0, FZ1, Feb0, Feb1, Feb2, md, b1, SA0 As Double
        Dim xd1, FZc0, FZc1, gF0, gF1, FX1, FY1, FR0, FR2, FR4, FY3, FZ2, FB0, FB1, S4 As Double
        Dim ER0, ER2, ER4, EY3, EZ2, EB0 As Double

        ' Slot 1 is the ring's x position, 2 its tilt angle, 3 its radius and 4 its z offset; slot
        ' 0 is not read.
        Dim QX0 As Single = XjikuEN(1)
        Dim QKA As Single = XjikuEN(2)
        Dim QR0 As Single = XjikuEN(3)
        Dim QZ0 As Single = XjikuEN(4)
        Dim Xrr1 As Single = 0.0

        G1 = Graphics.FromImage(Me.PictureBox5.Image)
        G2 = Graphics.FromImage(Me.PictureBox6.Image)
        G3 = Graphics.FromImage(Me.PictureBox7.Image)
        G4 = Graphics.FromImage(Me.PictureBox8.Image)
        Font1 = New Font("ＭＳ Ｐゴシック", 8)
        Dim Pi As Double = 3.14159265358979

        Dim XZG(60) As Double
        XZG = ホーム.Instance.解析設定()
        DZ = XZG(5)

        Dim XSB(60) As Double
        XSB = Spurgear332.設定歯車設定.Instance.歯車設定()
        s1oG = XSB(11)
        p1G = XSB(21)

        Dim XJ(60) As Double
        XJ = Me.座標基準()
        a = XJ(25)
        zL = XJ(1)
        A1 = XJ(18)
        SL = XJ(19)
        Sx = XJ(21)
        SX0 = XJ(26)
        SY0 = XJ(27)
        FX0 = XJ(28)
        FY0 = XJ(29)

        Dim XEN(300) As Double
        XEN = 設計諸元設計.Instance.諸元設計()
        s1o = XEN(11)
        MO1 = XEN(1)
        x2d = XEN(3)
        y2d = XEN(4)
        p1 = XEN(12)
        b2 = XEN(13)
        AX2 = XEN(14)
        AY2 = XEN(15)
        Bx2 = XEN(16)
        BY2 = XEN(17)
        Cx2 = XEN(18)
        CY2 = XEN(19)
        BX = XEN(20)
        SB0 = XEN(2)
        EA0 = XEN(31)
        EA1 = XEN(32)
        EF0 = XEN(33)
        EF1 = XEN(34)
        ER1 = XEN(35)
        ER3 = XEN(36)
        SY2 = XEN(37)
        SY3 = XEN(38)
        FA0 = XEN(41)
        FF0 = XEN(42)
        FR1 = XEN(43)
        FR3 = XEN(44)
        DK0 = XEN(45)
        DK1 = XEN(46)
        MYDK0 = XEN(39)
        MYK1 = XEN(40)
        m = XEN(52)
        aa = XEN(53)
        e = XEN(54)
        f = XEN(55)
        Y0c0 = XEN(58)
        Y0c1 = XEN(59)
        Y0c2 = XEN(60)
        Y0c3 = XEN(61)
        FZ0 = XEN(62)
        FZ1 = XEN(63)
        Feb0 = XEN(64)
        Feb1 = XEN(65)
        Feb2 = XEN(66)
        md = XEN(67)
        b1 = XEN(68)
        SA0 = XEN(69)
        xd1 = XEN(73)
        FZc0 = XEN(71)
        FZc1 = XEN(72)
        gF0 = XEN(56)
        gF1 = XEN(57)
        FX1 = XEN(77)
        FY1 = XEN(78)
        FR0 = XEN(79)
        FR2 = XEN(80)
        FR4 = XEN(81)
        FY3 = XEN(82)
        FZ2 = XEN(83)
        FB0 = XEN(84)
        FB1 = XEN(85)
        S4 = XEN(86)
        ER0 = XEN(87)
        ER2 = XEN(88)
        ER4 = XEN(89)
        EY3 = XEN(90)
        EZ2 = XEN(91)
        EB0 = XEN(92)


        ' Tilt is forced to 0 at x = 0 and to MO1 at x = s1o; if s1o is also 0, the second test
        ' wins.
        If QX0 = 0.0 Then QKA = 0.0
        If QX0 = s1o Then QKA = MO1
        ' QJ2 ≈ 2π, so QR ≈ 0.125663. The bound 2π − 0.999·QR lets qD stop at 49·QR ≈ 6.1567,
        ' giving exactly 50 segments even with rounding during the Step addition.
        Dim dg As Single = 50.0
        Dim QJ1 As Single = 0
        Dim QJ2 As Single = 6.28316
        Dim QR As Single = (QJ2 - QJ1) / dg
        Dim qD As Double
        For qD = QJ1 To QJ2 - QR * 0.999 Step QR
            Dim qA As Single = CType(qD + QR, Single)
            Dim qb As Single = CType(qD, Single)
            Dim qp As Single = qA
            ' Start and end of this segment on the untilted ring, at angles qD and qD + QR.
            Dim Px1 As Double = QR0 * Math.Cos(qb) : Dim Py1 As Double = QR0 * Math.Sin(qb) : Dim Pz1 As Double = QZ0
            Dim Px3 As Double = QR0 * Math.Cos(qp) : Dim Py3 As Double = QR0 * Math.Sin(qp) : Dim Pz3 As Double = QZ0
            ' Tilts each point about x by QKA, in the opposite sense to the Sx view rotation; the
            ' Single results drop precision.
            Dim SR1 As Single = QX0 + Px1 : Dim SR2 As Single = Py1 * Math.Cos(QKA) + Pz1 * Math.Sin(QKA) : Dim SR3 As Single = -Py1 * Math.Sin(QKA) + Pz1 * Math.Cos(QKA)
            Dim SR4 As Single = QX0 + Px3 : Dim SR5 As Single = Py3 * Math.Cos(QKA) + Pz3 * Math.Sin(QKA) : Dim SR6 As Single = -Py3 * Math.Sin(QKA) + Pz3 * Math.Cos(QKA)
            Dim xA0 As Double = 0.0
            Dim yA0 As Double = 0.0
            Dim zA0 As Double = CY2
            Dim xAt As Double = xA0
            Dim yAt As Double = yA0 * Math.Cos(Sx) - zA0 * Math.Sin(Sx)
            Dim zAt As Double = yA0 * Math.Sin(Sx) + zA0 * Math.Cos(Sx)
            Dim xAM As Double = xAt * Math.Sin(A1) + yAt * Math.Cos(A1)
            Dim yAM As Double = (xAt * Math.Cos(A1) - yAt * Math.Sin(A1)) * Math.Sin(SL) + zAt * Math.Cos(SL)
            SX0 = 80.0 * a : SY0 = SX0
            FX0 = 80.0 * a : FY0 = FX0
            Dim SR7 As Double = SR1
            ' Then the same Sx view rotation used for the axes and markers.
            Dim SR8 As Double = SR2 * Math.Cos(Sx) - SR3 * Math.Sin(Sx)
            Dim SR9 As Double = SR2 * Math.Sin(Sx) + SR3 * Math.Cos(Sx)
            Dim SR10 As Double = SR4
            Dim SR11 As Double = SR5 * Math.Cos(Sx) - SR6 * Math.Sin(Sx)
            Dim SR12 As Double = SR5 * Math.Sin(Sx) + SR6 * Math.Cos(Sx)
            ' Oblique projection of both ends, matching DrawCoordinateA.
            Dim XM1 As Double = SR7 * Math.Sin(A1) + SR8 * Math.Cos(A1)
            Dim YM1 As Double = (SR7 * Math.Cos(A1) - SR8 * Math.Sin(A1)) * Math.Sin(SL) + SR9 * Math.Cos(SL)
            Dim XM2 As Double = SR10 * Math.Sin(A1) + SR11 * Math.Cos(A1)
            Dim YM2 As Double = (SR10 * Math.Cos(A1) - SR11 * Math.Sin(A1)) * Math.Sin(SL) + SR12 * Math.Cos(SL)
            rev = 1.0
            zL = rev * zL
            ' DZ = 40 again suppresses the three flat views.
            If DZ = 40.0 Then
            Else
                Dim L1X1 As Integer = CInt(SX0 + zL * (SR7 - xAt))
                Dim L1Y1 As Integer = CInt(FX0 - zL * (SR8 - yAt))
                ' With Xrr1 = 0 the trailing terms vanish and each segment spans the full chord; a
                ' value t would pull the end back toward the start by the fraction t.
                Dim L1X2 As Integer = CInt(SX0 + zL * (SR10 - xAt) - zL * (SR10 - SR7) * Xrr1)
                Dim L1Y2 As Integer = CInt(FX0 - zL * (SR11 - yAt) + zL * (SR11 - SR8) * Xrr1)
                G1.DrawLine(Pens.Black, L1X1, L1Y1, L1X2, L1Y2)
                Dim L2X1 As Integer = CInt(SX0 + zL * (SR7 - xAt))
                Dim L2Y1 As Integer = CInt(FY0 - zL * (SR9 - zAt))
                Dim L2X2 As Integer = CInt(SX0 + zL * (SR10 - xAt) - zL * (SR10 - SR7) * Xrr1)
                Dim L2Y2 As Integer = CInt(FY0 - zL * (SR12 - zAt) + zL * (SR12 - SR9) * Xrr1)
                G2.DrawLine(Pens.Black, L2X1, L2Y1, L2X2, L2Y2)
                Dim L3X1 As Integer = CInt(SY0 + zL * (SR8 - yAt))
                Dim L3Y1 As Integer = CInt(FY0 - zL * (SR9 - zAt))
                Dim L3X2 As Integer = CInt(SY0 + zL * (SR11 - yAt) - zL * (SR11 - SR8) * Xrr1)
                Dim L3Y2 As Integer = CInt(FY0 - zL * (SR12 - zAt) + zL * (SR12 - SR9) * Xrr1)
                G3.DrawLine(Pens.Black, L3X1, L3Y1, L3X2, L3Y2)
            End If
            ' The oblique segment is drawn in every case.
            Dim L4X1 As Integer = CInt(SY0 + zL * (XM1 - xAM))
            Dim L4Y1 As Integer = CInt(FX0 - zL * (YM1 - yAM))
            Dim L4X2 As Integer = CInt(SY0 + zL * (XM2 - xAM) - zL * (XM2 - XM1) * Xrr1)
            Dim L4Y2 As Integer = CInt(FX0 - zL * (YM2 - yAM) + zL * (YM2 - YM1) * Xrr1)
            G4.DrawLine(Pens.Black, L4X1, L4Y1, L4X2, L4Y2)
            zL = zL / rev
        Next
        ' Graphics and font are released once, after all 50 segments.
        G1.Dispose() : G2.Dispose() : G3.Dispose() : G4.Dispose()
        Font1.Dispose()

    End Sub
End Class
