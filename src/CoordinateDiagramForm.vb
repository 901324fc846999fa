' Draws a 3D diagram into four picture-box images on the 図解析図 form; the view numbers 1, 2, 4 and 5
' in its TextBox20 select PictureBox23, 24, 21 and 22. 座標基準 builds a shared array of scale, view
' angles and limits from text boxes on other forms. Each drawing routine reads that array, picks
' an origin from RadioButton10 or RadioButton9, rotates model points about X and projects them to
' pixels around (80·Dsp, 80·Dsp). The primitives take parameter arrays and draw only into the view
' TextBox20 names, so callers set it first. 座標コントロール draws axes and rulers via 座標Ｃ, then 基準点 marks
' the reference point on each view.
Imports System.Math

''' <summary>
''' Each public routine re-reads scale, view angles, zoom and origin choice from the live form
''' controls on every call, so a change to any of those controls takes effect on the next draw
''' without a reset. The drawing routines pass no values to each other through this class's fields.
''' Each one opens its own Graphics objects on the 図解析図 images and disposes them at its end.
''' </summary>
Public Class CoordinateDiagramForm


    Private StrPrint As String
    Private PageSetting As New System.Drawing.Printing.PageSettings

    ''' <summary>
    ''' Returns a 61-slot array (indices 0 to 60) in which ten slots are set and the rest stay 0.
    ''' Slot 1 is pixels per model unit before zoom, slot 2 is Jjuly, slots 18, 19 and 21 are the
    ''' three view angles in radians, slot 25 is Jmax (which callers use as Dsp), and slots 26 to 29
    ''' are the screen limits. The array is rebuilt from the text boxes on every call.
    ''' </summary>
    Public Function 座標基準() As Double()

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim Jmod As Double
        Dim Jmod0 As Double
        Dim Jdist As Double
        Dim Jmax As Double = 2.0
        Dim Ji As Double
        Dim J1 As Double
        Dim Jjuly As Double
        Dim Jes As Double = 1.0

        Jjuly = 1.0
        Jes = Jjuly * Jes
        ' Jjuly and Jes are both fixed at 1.0, so J1 always equals Jmax = 2.0. The limits and slot
        ' 25 therefore depend on Jmax alone.
        J1 = Jmax * Jes
        Jdist = 50
        Jmod0 = Jmod
        Jmod = CDbl(設計基本諸元設計.Instance.TextBox4.Text)
        ' Base pixels per model unit: Ji = J1·Jdist/Jmod = 2·50/Jmod = 100/Jmod, with Jmod read
        ' from TextBox4 on 設計基本諸元設計. An entry of 4 gives 25 and an entry of 100 gives 1. CDbl
        ' throws InvalidCastException on non-numeric text. An entry of 0 yields positive infinity,
        ' because this is Double division.
        Ji = J1 * Jdist / Jmod
        Jmod = Jmod0

        Dim Limx0 As Double
        Dim Limx1 As Double
        Dim Limy0 As Double
        Dim Limy1 As Double
        Dim Jx0 As Double = CDbl(My.Forms.設定表示設定.TextBox8.Text)
        Dim Jy0 As Double = CDbl(My.Forms.設定表示設定.TextBox13.Text)
        ' View angles arrive in degrees from TextBox8, TextBox13 and TextBox9 on 設定表示設定 and are
        ' converted by multiplying by 1.57079/90, which is about π/180. An entry of 30 gives about
        ' 0.52360 rad, and an entry of 90 gives 1.57079.
        Jangle1 = 1.57079 * Jx0 / 90.0
        ' Only the angle taken from TextBox13 is negated, so equal positive entries in TextBox8
        ' and TextBox13 turn the view in opposite senses. In the shown code this angle is used
        ' only through Sin and Cos in the projection.
        Jangle2 = -1.57079 * Jy0 / 90.0
        Dim Jz0 As Double = CDbl(My.Forms.設定表示設定.TextBox9.Text)
        Jangle3 = 1.57079 * Jz0 / 90.0

        ' The limits scale with J1 alone: 80·2 = 160 for the start and 320 for the end on both
        ' axes. The drawing routines overwrite their start values with 80·Dsp, which is the same
        ' 160, because Dsp is slot 25 (Jmax) and J1 equals Jmax.
        Limx0 = 80.0 * J1
        Limx1 = Limx0 + 80.0 * J1
        Limy0 = 80.0 * J1
        Limy1 = Limy0 + 80.0 * J1

        ' Values travel by fixed slot number, and every caller indexes slots 1, 2, 18, 19, 21 and
        ' 25 to 29 directly. Moving a value to another slot would therefore change what each
        ' caller reads, with no compile error.
        Dim JX(60) As Double
        JX(25) = Jmax
        JX(2) = Jjuly
        JX(1) = Ji
        JX(18) = Jangle1
        JX(19) = Jangle2
        JX(21) = Jangle3
        JX(26) = Limx0
        JX(27) = Limx1
        JX(28) = Limy0
        JX(29) = Limy1

        Return JX

    End Function

    ''' <summary>
    ''' Runs the setup in a fixed order. The form is shown, 座標Ｃ paints axes and rulers into all four
    ''' view images, and 基準点 marks the reference point view by view. Finally the form is raised and
    ''' refreshed so the changed bitmaps are repainted. Drawing needs the four PictureBox images to
    ''' be assigned beforehand, since Graphics.FromImage throws on Nothing.
    ''' </summary>
    Public Sub 座標コントロール()
        Call 図解析図.Instance.Show()
        '---------------------------座標系-------------------------------------
        Call 座標Ｃ()
        Call 図解析図.Instance.Show()
        Call 図解析図.Instance.Show()
        Call 基準点()
        Call 図解析図.Instance.Show()
        Call 図解析図.Instance.BringToFront()
        Call 図解析図.Instance.Refresh()
    End Sub

    ''' <summary>
    ''' Draws the axis triad (X, Y, Z/S1 and S2) and two scale rulers into all four view images,
    ''' whatever TextBox20 holds. Axis ends are model points put through the same
    ''' rotate-then-project formulas as the primitives. The triad therefore lines up with later
    ''' drawings made under the same angles, zoom and origin choice.
    ''' </summary>
    Public Sub 座標Ｃ()

        '-------------------------------座標系-------------------------------------------

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim Dsp As Double
        Dim Jbr As Double
        Dim Jes As Double
        Dim set_index As Double
        Dim Jx0s As Double
        Dim Jx0e As Double
        Dim Jy0s As Double
        Dim Jy0e As Double
        Dim Jbri As Double
        Dim MP As Single
        Dim JXBF As Single
        Dim JYBF As Single
        Dim JYBI As Single
        Dim miya As Single

        Dim Jxo As Double, Jyo As Double, Jzo As Double
        Dim Jxor As Double, Jyor As Double, Jzor As Double
        Dim Jxop As Double, Jyop As Double
        Dim Jx1 As Double, Jy1 As Double, Jz1 As Double
        Dim Jx1r As Double, Jy1r As Double, Jz1r As Double
        Dim Jx1p As Double, Jy1p As Double
        Dim Jx2 As Double, Jy2 As Double, Jz2 As Double
        Dim Jx2r As Double, Jy2r As Double, Jz2r As Double
        Dim Jx2p As Double, Jy2p As Double
        Dim Jx3 As Double, Jy3 As Double, Jz3 As Double
        Dim Jx4 As Double, Jy4 As Double, Jz4 As Double
        Dim Jx4r As Double, Jy4r As Double, Jz4r As Double
        Dim Jx4p As Double, Jy4p As Double
        Dim Jx5 As Double, Jy5 As Double, Jz5 As Double
        Dim Jx5r As Double, Jy5r As Double, Jz5r As Double
        Dim Jx5p As Double, Jy5p As Double
        Dim Jbx1 As Double, Jby1 As Double, Jbz1 As Double
        Dim Jby2 As Double, Jbx3 As Double, Jby3 As Double

        Dim Xa0, Ya0, Za0, Yb0, Xc0, Yc0 As Single
        Dim Xa1, Ya1, Za1, Yb1, Xc1, Yc1 As Single
        Dim Xa2, Ya2, Za2, Yb2, Xc2, Yc2 As Single
        Dim Xa4, Ya4, Za4, Yb4, Xc4, Yc4 As Single
        Dim Xa5s, Ya5s, Za5s, Yb5s, Xc5s, Yc5s As Single
        Dim Xa5, Ya5, Za5, Yb5, Xc5, Yc5 As Single

        Dim Sg1, Sg2, Sg3, Sg4, Sg11, Sg12, Sg13, Sg14, Sg15, Sg16, Sg17, Sg18, Sg19, Sg20 As Double
        Dim Sg31, Sg32, Sg33, Sg34, Sg35, Sg36, Sg37, Sg38, Sg39, Sg40, Sg41, Sg42, Sg43, Sg44, Sg45, Sg46 As Double
        Dim Sg52, Sg53, Sg54, Sg55, Sg56, Sg57, Sg58, Sg59, Sg60, Sg61, Sg62, Sg63, Sg64, Sg65, Sg66, Sg67, Sg68, Sg69 As Double
        Dim Sg71, Sg72, Sg73, Sg77, Sg78, Sg79, Sg80, Sg81, Sg82, Sg83, Sg84, Sg85, Sg86, Sg87, Sg88, Sg89, Sg90, Sg91, Sg92 As Double

        Dim pfont As System.Drawing.Font
        Dim pfont1 As System.Drawing.Font
        Dim pfont2 As System.Drawing.Font
        Dim pfont3 As System.Drawing.Font
        ' Opens one Graphics per view image: G1 on PictureBox23, G2 on PictureBox24, G3 on
        ' PictureBox21 and G4 on PictureBox22. This is the same pairing the primitives use for
        ' views 1, 2, 4 and 5.
        Dim G1 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox23.Image)
        Dim G2 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox24.Image)
        Dim G3 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox21.Image)
        Dim G4 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox22.Image)

        ' Each image gets its own 8-point font object, which is disposed once that image's axes
        ' and rulers are finished.
        pfont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        pfont1 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        pfont2 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        pfont3 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        ' The Try covers everything from reading the settings onward, so a failed text conversion
        ' or drawing call still reaches the Finally block that releases the Graphics and fonts.
        Try

        Dim pi As Double = 3.14159265358979

        Dim JXSET(60) As Double
        ' Slot 25 becomes Dsp, slot 1 the unzoomed scale, and slots 18, 19 and 21 the view angles.
        ' Jx0s and Jy0s read here are replaced a few steps later by 80·Dsp.
        JXSET = 座標基準()
        Dsp = JXSET(25)
        Jes = JXSET(2)
        Jbr = JXSET(1)
        Jangle1 = JXSET(18)
        Jangle2 = JXSET(19)
        Jangle3 = JXSET(21)
        Jx0s = JXSET(26)
        Jx0e = JXSET(27)
        Jy0s = JXSET(28)
        Jy0e = JXSET(29)

        Dim SYOGEN(300) As Double
        ' Design values come from 設計諸元設計's 諸元設計. Of those copied here, the drawing uses Sg11 as
        ' the X-axis length, Sg1 as the S2 tilt angle in radians, and Sg17 as the shifted origin.
        SYOGEN = 設計諸元設計.Instance.諸元設計()
        Sg11 = SYOGEN(11)
        Sg1 = SYOGEN(1)
        Sg3 = SYOGEN(3)
        Sg4 = SYOGEN(4)
        Sg12 = SYOGEN(12)
        Sg13 = SYOGEN(13)
        Sg14 = SYOGEN(14)
        Sg15 = SYOGEN(15)
        Sg16 = SYOGEN(16)
        Sg17 = SYOGEN(17)
        Sg18 = SYOGEN(18)
        Sg19 = SYOGEN(19)
        Sg20 = SYOGEN(20)
        Sg2 = SYOGEN(2)
        Sg31 = SYOGEN(31)
        Sg32 = SYOGEN(32)
        Sg33 = SYOGEN(33)
        Sg34 = SYOGEN(34)
        Sg35 = SYOGEN(35)
        Sg36 = SYOGEN(36)
        Sg37 = SYOGEN(37)
        Sg38 = SYOGEN(38)
        Sg41 = SYOGEN(41)
        Sg42 = SYOGEN(42)
        Sg43 = SYOGEN(43)
        Sg44 = SYOGEN(44)
        Sg45 = SYOGEN(45)
        Sg46 = SYOGEN(46)
        Sg39 = SYOGEN(39)
        Sg40 = SYOGEN(40)
        Sg52 = SYOGEN(52)
        Sg53 = SYOGEN(53)
        Sg54 = SYOGEN(54)
        Sg55 = SYOGEN(55)
        Sg58 = SYOGEN(58)
        Sg59 = SYOGEN(59)
        Sg60 = SYOGEN(60)
        Sg61 = SYOGEN(61)
        Sg62 = SYOGEN(62)
        Sg63 = SYOGEN(63)
        Sg64 = SYOGEN(64)
        Sg65 = SYOGEN(65)
        Sg66 = SYOGEN(66)
        Sg67 = SYOGEN(67)
        Sg68 = SYOGEN(68)
        Sg69 = SYOGEN(69)
        Sg73 = SYOGEN(73)
        Sg71 = SYOGEN(71)
        Sg72 = SYOGEN(72)
        Sg56 = SYOGEN(56)
        Sg57 = SYOGEN(57)
        Sg77 = SYOGEN(77)
        Sg78 = SYOGEN(78)
        Sg79 = SYOGEN(79)
        Sg80 = SYOGEN(80)
        Sg81 = SYOGEN(81)
        Sg82 = SYOGEN(82)
        Sg83 = SYOGEN(83)
        Sg84 = SYOGEN(84)
        Sg85 = SYOGEN(85)
        Sg86 = SYOGEN(86)
        Sg87 = SYOGEN(87)
        Sg88 = SYOGEN(88)
        Sg89 = SYOGEN(89)
        Sg90 = SYOGEN(90)
        Sg91 = SYOGEN(91)
        Sg92 = SYOGEN(92)

        Jbri = CDbl(図解析図.Instance.TextBox18.Text)
        ' TextBox18 is a zoom multiplier: pixels per model unit become Jbri·Ji. For example, zoom
        ' 3 with Ji = 25 gives 75. A non-numeric entry makes CDbl throw before anything is drawn.
        ' A zero entry makes Jbr zero, so the axis lengths below divide by zero.
        Jbr = Jbri * Jbr

        ' The screen base point is (80·Dsp, 80·Dsp) pixels, which is (160, 160) with Dsp = 2. The
        ' chosen origin is mapped there.
        Jx0s = 80.0 * Dsp
        Jy0s = 80.0 * Dsp

        ' Origin choice: RadioButton10 keeps the model origin, and RadioButton9 moves it to x =
        ' Sg17. The two checks run in turn, so if both were checked the second would win. If
        ' neither is checked, the locals keep their default value of 0.
        If 図解析図.Instance.RadioButton10.Checked = True Then
            Jxo = 0.0
            Jyo = 0.0
            Jzo = 0.0
        End If

        If 図解析図.Instance.RadioButton9.Checked = True Then
            Jxo = Sg17
            Jyo = 0.0
            Jzo = 0.0
        End If

        ' Projection shared by every routine here. First rotate about X by Jangle3: y' = y·cos −
        ' z·sin and z' = y·sin + z·cos. Then screen x = x·sin(Jangle1) + y'·cos(Jangle1), and
        ' screen up = (x·cos(Jangle1) − y'·sin(Jangle1))·sin(Jangle2) + z'·cos(Jangle2). Both
        ' output rows are unit length and at right angles, so no segment is drawn longer than its
        ' model length times the scale. With all angles 0, screen x equals y, screen up equals z,
        ' and the X axis collapses to a dot.
        Jxor = Jxo
        Jyor = Jyo * Cos(Jangle3) - Jzo * Sin(Jangle3)
        Jzor = Jyo * Sin(Jangle3) + Jzo * Cos(Jangle3)
        Jxop = Jxor * Sin(Jangle1) + Jyor * Cos(Jangle1)
        ' Jxop and Jyop are the projected chosen origin. Every point is placed relative to them,
        ' so the chosen origin stays on the screen base point whichever radio button is set.
        Jyop = (Jxor * Cos(Jangle1) - Jyor * Sin(Jangle1)) * Sin(Jangle2) + Jzor * Cos(Jangle2)

        ' The X axis runs from the model origin to (Sg11, 0, 0), so its drawn length is the design
        ' value Sg11 times the zoomed scale.
        Jx1 = Sg11
        Jy1 = 0.0
        Jz1 = 0.0
        Jx1r = Jx1
        Jy1r = Jy1 * Cos(Jangle3) - Jz1 * Sin(Jangle3)
        Jz1r = Jy1 * Sin(Jangle3) + Jz1 * Cos(Jangle3)
        Jx1p = Jx1r * Sin(Jangle1) + Jy1r * Cos(Jangle1)
        Jy1p = (Jx1r * Cos(Jangle1) - Jy1r * Sin(Jangle1)) * Sin(Jangle2) + Jz1r * Cos(Jangle2)

        Jx2 = 0.0
        ' The Y-axis length is fixed in pixels rather than model units. 0.6·Jy0s/Jbr model units
        ' becomes 0.6·160 = 96 pixels once multiplied back by Jbr, at any zoom. The view can only
        ' shorten it from there.
        Jy2 = Jyo + 0.6 * Jy0s / Jbr
        Jz2 = 0.0
        Jx2r = Jx2
        Jy2r = Jy2 * Cos(Jangle3) - Jz2 * Sin(Jangle3)
        Jz2r = Jy2 * Sin(Jangle3) + Jz2 * Cos(Jangle3)
        Jx2p = Jx2r * Sin(Jangle1) + Jy2r * Cos(Jangle1)
        Jy2p = (Jx2r * Cos(Jangle1) - Jy2r * Sin(Jangle1)) * Sin(Jangle2) + Jz2r * Cos(Jangle2)

        Jx3 = 0.0
        Jy3 = Jyo + 0.6 * Jx0s / Jbr
        Jz3 = 0.0

        Jx4 = 0.0
        Jy4 = 0.0
        ' The Z axis gets the same 96-pixel model length as Y. It is measured from Jzo, which both
        ' origin choices leave at 0.
        Jz4 = Jzo + 0.6 * Jy0s / Jbr
        Jx4r = Jx4
        Jy4r = Jy4 * Cos(Jangle3) - Jz4 * Sin(Jangle3)
        Jz4r = Jy4 * Sin(Jangle3) + Jz4 * Cos(Jangle3)
        Jx4p = Jx4r * Sin(Jangle1) + Jy4r * Cos(Jangle1)
        Jy4p = (Jx4r * Cos(Jangle1) - Jy4r * Sin(Jangle1)) * Sin(Jangle2) + Jz4r * Cos(Jangle2)

        Jx5 = Sg11
        ' S2 starts at the X-axis tip and has the Z-axis length, tilted from Z toward Y by Sg1
        ' radians about X. Sg1 = 0 makes it parallel to Z, and Sg1 = π/2 makes it parallel to Y.
        ' 軸円, 円錐, 円筒 and 円板 use the same Sg1 tilt for shapes placed at x = Sg11.
        Jy5 = Jz4 * Sin(Sg1)
        Jz5 = Jz4 * Cos(Sg1)
        Jx5r = Jx5
        Jy5r = Jy5 * Cos(Jangle3) - Jz5 * Sin(Jangle3)
        Jz5r = Jy5 * Sin(Jangle3) + Jz5 * Cos(Jangle3)
        Jx5p = Jx5r * Sin(Jangle1) + Jy5r * Cos(Jangle1)
        Jy5p = (Jx5r * Cos(Jangle1) - Jy5r * Sin(Jangle1)) * Sin(Jangle2) + Jz5r * Cos(Jangle2)

        Jbx1 = Jx0s
        Jby1 = Jy0s
        Jbx1 = Jx0s
        Jbz1 = Jy0s
        Jby2 = Jx0s
        Jbz1 = Jy0s
        Jbx3 = Jx0s
        Jby3 = Jy0s

        Xa0 = Jbx1 - Jbr * Jxo
        Ya0 = Jby1 + Jbr * Jyo
        Xa0 = Jbx1 - Jbr * Jxo
        Za0 = Jbz1 + Jbr * Jzo
        Yb0 = Jby2 - Jbr * Jyo
        Za0 = Jbz1 + Jbr * Jzo
        ' Xc0, Yc0 is where the model origin lands: 160 − Jbr·Jxop across and 160 + Jbr·Jyop down.
        ' Any tip Xc0 + Jbr·p therefore equals 160 + Jbr·(p − Jxop), the mapping the primitives
        ' use. With RadioButton9 the axes start Sg17 model units away from the screen base point.
        Xc0 = Jbx3 - Jbr * Jxop
        Yc0 = Jby3 + Jbr * Jyop

        Xa1 = Xa0 + Jbr * Jx1
        Ya1 = Ya0
        Xa1 = Xa0 + Jbr * Jx1
        Za1 = Za0
        Yb1 = Yb0
        Za1 = Za0
        ' Each axis tip is the model-origin pixel plus Jbr times its projected offset. The
        ' vertical part is subtracted because pixel rows grow downward, so larger projected values
        ' move up the image.
        Xc1 = Xc0 + Jbr * Jx1p
        Yc1 = Yc0 - Jbr * Jy1p

        Xa2 = Xa0
        Ya2 = Ya0 - Jbr * Jy2
        Xa2 = Xa0
        Za2 = Za0
        Yb2 = Yb0 + Jbr * Jy3
        Za2 = Za0
        Xc2 = Xc0 + Jbr * Jx2p
        Yc2 = Yc0 - Jbr * Jy2p

        Xa4 = Xa0
        Ya4 = Ya0
        Xa4 = Xa0
        Za4 = Za0 - Jbr * Jz4
        Yb4 = Yb0
        Za4 = Za0 - Jbr * Jz4
        Xc4 = Xc0 + Jbr * Jx4p
        Yc4 = Yc0 - Jbr * Jy4p

        ' S2 is drawn from the projected X-axis tip, so its base moves with Sg11 and the view
        ' angles.
        Xa5s = Xa1
        Ya5s = Ya1
        Xa5s = Xa1
        Za5s = Za1
        Yb5s = Yb1
        Za5s = Za1
        Xc5s = Xc1
        Yc5s = Yc1

        Xa5 = Xa1 + (Xa4 - Xa0)
        Ya5 = Ya1 + (Za4 - Za0) * Sin(Sg1)
        Xa5 = Xa1 + (Xa4 - Xa0)
        Za5 = Za1 + (Za4 - Za0) * Cos(Sg1)
        Yb5 = Yb1 - (Za4 - Za0) * Sin(Sg1)
        Za5 = Za1 + (Za4 - Za0) * Cos(Sg1)
        ' The S2 end is the projection of its full model end point, which already includes the
        ' X-axis length. The line therefore runs from the X tip outward in the tilted direction.
        Xc5 = Xc0 + Jbr * Jx5p
        Yc5 = Yc0 - Jbr * Jy5p

        ' The axis lines all start at the model-origin pixel, and each label is drawn with its
        ' top-left corner at the axis tip.
        G1.DrawLine(Pens.Black, Xc0, Yc0, Xc1, Yc1)
        G1.DrawString("X", pfont, Brushes.Black, Xc1, Yc1)

        G1.DrawLine(Pens.Black, Xc0, Yc0, Xc2, Yc2)
        G1.DrawString("Y", pfont, Brushes.Black, Xc2, Yc2)

        G1.DrawLine(Pens.Black, Xc0, Yc0, Xc4, Yc4)
        ' The Z label carries both names, Z and S1, and is nudged Dsp pixels to the right of the
        ' tip.
        G1.DrawString("Z,S1", pfont, Brushes.Black, CSng(Xc4 + Dsp), Yc4)

        G1.DrawLine(Pens.Black, Xc5s, Yc5s, Xc5, Yc5)
        G1.DrawString("S2", pfont, Brushes.Black, Xc5, Yc5)
        ' set_index and Jes are both 1 here, so they leave the ruler formulas unchanged.
        set_index = 1.0
        ' The rulers start JXBF = 2·Dsp = 4 pixels in from the top-left corner. Ticks are JYBF =
        ' 50·Jbr/Jbri = 50·Ji pixels apart, which is exactly JYBI model units at the current zoom,
        ' because JYBI·Jbr = (50/Jbri)·(Jbri·Ji). With Ji = 1 and zoom 3, the ticks are 50 pixels
        ' apart.
        JXBF = 2.0 * Dsp
        JYBF = 50.0 * Jbr / (Jbri * set_index * Jes)

        JYBI = 50.0 / (Jbri * set_index * Jes)
        MP = 100.0
        JYBI = JYBI * MP
        ' JYBI = 50/Jbri is rounded to two decimals by hand: multiply by 100, truncate with Int,
        ' and add 1 when the remainder exceeds 0.5. Zoom 3 gives 1666.67, then 1666, then 1667,
        ' then 16.67. A remainder of exactly 0.5 rounds down because the test is strictly greater.
        miya = Int(JYBI)
        If JYBI - miya > 0.5 Then miya = miya + 1
        JYBI = miya / MP

        ' The horizontal ruler runs along the top edge, three tick spacings long, with ticks
        ' dropping from y = JXBF to y = 2·JXBF at one, two and three spacings.
        G1.DrawLine(Pens.Black, JXBF, JXBF, JXBF + 3.0F * JYBF, JXBF)
        G1.DrawLine(Pens.Black, 1.0F * JYBF + JXBF, JXBF, 1.0F * JYBF + JXBF, 2.0F * JXBF)
        G1.DrawLine(Pens.Black, 2.0F * JYBF + JXBF, JXBF, 2.0F * JYBF + JXBF, 2.0F * JXBF)
        G1.DrawLine(Pens.Black, 3.0F * JYBF + JXBF, JXBF, 3.0F * JYBF + JXBF, 2.0F * JXBF)
        G1.DrawString(CStr(0), pfont, Brushes.Black, JXBF, JXBF)
        ' The labels are multiples of the already rounded JYBI, so at zoom 3 they are computed as
        ' 16.67, 33.34 and 50.01 rather than exact thirds of 50.
        G1.DrawString(CStr(1.0F * JYBI), pfont, Brushes.Black, 1.0F * JYBF + JXBF, JXBF)
        G1.DrawString(CStr(2.0F * JYBI), pfont, Brushes.Black, 2.0F * JYBF + JXBF, JXBF)
        G1.DrawString(CStr(3.0F * JYBI), pfont, Brushes.Black, 3.0F * JYBF + JXBF, JXBF)
        ' The vertical ruler runs down the left edge with the same spacing and labels, and its
        ' ticks reach across to x = 2·JXBF.
        G1.DrawLine(Pens.Black, JXBF, JXBF, JXBF, JXBF + 3.0F * JYBF)
        G1.DrawLine(Pens.Black, JXBF, 1.0F * JYBF + JXBF, 2.0F * JXBF, 1.0F * JYBF + JXBF)
        G1.DrawLine(Pens.Black, JXBF, 2.0F * JYBF + JXBF, 2.0F * JXBF, 2.0F * JYBF + JXBF)
        G1.DrawLine(Pens.Black, JXBF, 3.0F * JYBF + JXBF, 2.0F * JXBF, 3.0F * JYBF + JXBF)
        G1.DrawString(CStr(0), pfont, Brushes.Black, JXBF, JXBF)
        G1.DrawString(CStr(1.0F * JYBI), pfont, Brushes.Black, JXBF, 1.0F * JYBF + JXBF)
        G1.DrawString(CStr(2.0F * JYBI), pfont, Brushes.Black, JXBF, 2.0F * JYBF + JXBF)
        G1.DrawString(CStr(3.0F * JYBI), pfont, Brushes.Black, JXBF, 3.0F * JYBF + JXBF)

        G1.Dispose()
        pfont.Dispose()

        ' The same triad and rulers are repeated on PictureBox24, so all four views carry
        ' identical axes regardless of TextBox20.
        G2.DrawLine(Pens.Black, Xc0, Yc0, Xc1, Yc1)
        G2.DrawString("X", pfont1, Brushes.Black, Xc1, Yc1)

        G2.DrawLine(Pens.Black, Xc0, Yc0, Xc2, Yc2)
        G2.DrawString("Y", pfont1, Brushes.Black, Xc2, Yc2)

        G2.DrawLine(Pens.Black, Xc0, Yc0, Xc4, Yc4)
        G2.DrawString("Z,S1", pfont1, Brushes.Black, CSng(Xc4 + Dsp), Yc4)

        G2.DrawLine(Pens.Black, Xc5s, Yc5s, Xc5, Yc5)
        G2.DrawString("S2", pfont1, Brushes.Black, Xc5, Yc5)
        ' The ruler values are recomputed from unchanged inputs and come out identical to those
        ' for the first image.
        JXBF = 2.0 * Dsp
        JYBF = 50.0 * Jbr / (Jbri * set_index * Jes)

        JYBI = 50.0 / (Jbri * set_index * Jes)
        MP = 100.0
        JYBI = JYBI * MP
        miya = Int(JYBI)
        If JYBI - miya > 0.5 Then miya = miya + 1
        JYBI = miya / MP

        G2.DrawLine(Pens.Black, JXBF, JXBF, JXBF + 3.0F * JYBF, JXBF)
        G2.DrawLine(Pens.Black, 1.0F * JYBF + JXBF, JXBF, 1.0F * JYBF + JXBF, 2.0F * JXBF)
        G2.DrawLine(Pens.Black, 2.0F * JYBF + JXBF, JXBF, 2.0F * JYBF + JXBF, 2.0F * JXBF)
        G2.DrawLine(Pens.Black, 3.0F * JYBF + JXBF, JXBF, 3.0F * JYBF + JXBF, 2.0F * JXBF)
        G2.DrawString(CStr(0), pfont1, Brushes.Black, JXBF, JXBF)
        G2.DrawString(CStr(1.0F * JYBI), pfont1, Brushes.Black, 1.0F * JYBF + JXBF, JXBF)
        G2.DrawString(CStr(2.0F * JYBI), pfont1, Brushes.Black, 2.0F * JYBF + JXBF, JXBF)
        G2.DrawString(CStr(3.0F * JYBI), pfont1, Brushes.Black, 3.0F * JYBF + JXBF, JXBF)
        G2.DrawLine(Pens.Black, JXBF, JXBF, JXBF, JXBF + 3.0F * JYBF)
        G2.DrawLine(Pens.Black, JXBF, 1.0F * JYBF + JXBF, 2.0F * JXBF, 1.0F * JYBF + JXBF)
        G2.DrawLine(Pens.Black, JXBF, 2.0F * JYBF + JXBF, 2.0F * JXBF, 2.0F * JYBF + JXBF)
        G2.DrawLine(Pens.Black, JXBF, 3.0F * JYBF + JXBF, 2.0F * JXBF, 3.0F * JYBF + JXBF)
        G2.DrawString(CStr(0), pfont1, Brushes.Black, JXBF, JXBF)
        G2.DrawString(CStr(1.0F * JYBI), pfont1, Brushes.Black, JXBF, 1.0F * JYBF + JXBF)
        G2.DrawString(CStr(2.0F * JYBI), pfont1, Brushes.Black, JXBF, 2.0F * JYBF + JXBF)
        G2.DrawString(CStr(3.0F * JYBI), pfont1, Brushes.Black, JXBF, 3.0F * JYBF + JXBF)

        G2.Dispose()
        pfont1.Dispose()

        ' Third copy, on PictureBox21 (view 4).
        G3.DrawLine(Pens.Black, Xc0, Yc0, Xc1, Yc1)
        G3.DrawString("X", pfont2, Brushes.Black, Xc1, Yc1)

        G3.DrawLine(Pens.Black, Xc0, Yc0, Xc2, Yc2)
        G3.DrawString("Y", pfont2, Brushes.Black, Xc2, Yc2)

        G3.DrawLine(Pens.Black, Xc0, Yc0, Xc4, Yc4)
        G3.DrawString("Z,S1", pfont2, Brushes.Black, CSng(Xc4 + Dsp), Yc4)

        G3.DrawLine(Pens.Black, Xc5s, Yc5s, Xc5, Yc5)
        G3.DrawString("S2", pfont2, Brushes.Black, Xc5, Yc5)
        JXBF = 2.0 * Dsp
        JYBF = 50.0 * Jbr / (Jbri * set_index * Jes)

        JYBI = 50.0 / (Jbri * set_index * Jes)
        MP = 100.0
        JYBI = JYBI * MP
        miya = Int(JYBI)
        If JYBI - miya > 0.5 Then miya = miya + 1
        JYBI = miya / MP

        G3.DrawLine(Pens.Black, JXBF, JXBF, JXBF + 3.0F * JYBF, JXBF)
        G3.DrawLine(Pens.Black, 1.0F * JYBF + JXBF, JXBF, 1.0F * JYBF + JXBF, 2.0F * JXBF)
        G3.DrawLine(Pens.Black, 2.0F * JYBF + JXBF, JXBF, 2.0F * JYBF + JXBF, 2.0F * JXBF)
        G3.DrawLine(Pens.Black, 3.0F * JYBF + JXBF, JXBF, 3.0F * JYBF + JXBF, 2.0F * JXBF)
        G3.DrawString(CStr(0), pfont2, Brushes.Black, JXBF, JXBF)
        G3.DrawString(CStr(1.0F * JYBI), pfont2, Brushes.Black, 1.0F * JYBF + JXBF, JXBF)
        G3.DrawString(CStr(2.0F * JYBI), pfont2, Brushes.Black, 2.0F * JYBF + JXBF, JXBF)
        G3.DrawString(CStr(3.0F * JYBI), pfont2, Brushes.Black, 3.0F * JYBF + JXBF, JXBF)
        G3.DrawLine(Pens.Black, JXBF, JXBF, JXBF, JXBF + 3.0F * JYBF)
        G3.DrawLine(Pens.Black, JXBF, 1.0F * JYBF + JXBF, 2.0F * JXBF, 1.0F * JYBF + JXBF)
        G3.DrawLine(Pens.Black, JXBF, 2.0F * JYBF + JXBF, 2.0F * JXBF, 2.0F * JYBF + JXBF)
        G3.DrawLine(Pens.Black, JXBF, 3.0F * JYBF + JXBF, 2.0F * JXBF, 3.0F * JYBF + JXBF)
        G3.DrawString(CStr(0), pfont2, Brushes.Black, JXBF, JXBF)
        G3.DrawString(CStr(1.0F * JYBI), pfont2, Brushes.Black, JXBF, 1.0F * JYBF + JXBF)
        G3.DrawString(CStr(2.0F * JYBI), pfont2, Brushes.Black, JXBF, 2.0F * JYBF + JXBF)
        G3.DrawString(CStr(3.0F * JYBI), pfont2, Brushes.Black, JXBF, 3.0F * JYBF + JXBF)

        G3.Dispose()
        pfont2.Dispose()

        ' Fourth copy, on PictureBox22 (view 5). This is also the image that 線画 fills when the
        ' contour mode is 40.
        G4.DrawLine(Pens.Black, Xc0, Yc0, Xc1, Yc1)
        G4.DrawString("X", pfont3, Brushes.Black, Xc1, Yc1)

        G4.DrawLine(Pens.Black, Xc0, Yc0, Xc2, Yc2)
        G4.DrawString("Y", pfont3, Brushes.Black, Xc2, Yc2)

        G4.DrawLine(Pens.Black, Xc0, Yc0, Xc4, Yc4)
        G4.DrawString("Z,S1", pfont3, Brushes.Black, CSng(Xc4 + Dsp), Yc4)

        G4.DrawLine(Pens.Black, Xc5s, Yc5s, Xc5, Yc5)
        G4.DrawString("S2", pfont3, Brushes.Black, Xc5, Yc5)
        JXBF = 2.0 * Dsp
        JYBF = 50.0 * Jbr / (Jbri * set_index * Jes)

        JYBI = 50.0 / (Jbri * set_index * Jes)
        MP = 100.0
        JYBI = JYBI * MP
        miya = Int(JYBI)
        If JYBI - miya > 0.5 Then miya = miya + 1
        JYBI = miya / MP

        G4.DrawLine(Pens.Black, JXBF, JXBF, JXBF + 3.0F * JYBF, JXBF)
        G4.DrawLine(Pens.Black, 1.0F * JYBF + JXBF, JXBF, 1.0F * JYBF + JXBF, 2.0F * JXBF)
        G4.DrawLine(Pens.Black, 2.0F * JYBF + JXBF, JXBF, 2.0F * JYBF + JXBF, 2.0F * JXBF)
        G4.DrawLine(Pens.Black, 3.0F * JYBF + JXBF, JXBF, 3.0F * JYBF + JXBF, 2.0F * JXBF)
        G4.DrawString(CStr(0), pfont3, Brushes.Black, JXBF, JXBF)
        G4.DrawString(CStr(1.0F * JYBI), pfont3, Brushes.Black, 1.0F * JYBF + JXBF, JXBF)
        G4.DrawString(CStr(2.0F * JYBI), pfont3, Brushes.Black, 2.0F * JYBF + JXBF, JXBF)
        G4.DrawString(CStr(3.0F * JYBI), pfont3, Brushes.Black, 3.0F * JYBF + JXBF, JXBF)
        G4.DrawLine(Pens.Black, JXBF, JXBF, JXBF, JXBF + 3.0F * JYBF)
        G4.DrawLine(Pens.Black, JXBF, 1.0F * JYBF + JXBF, 2.0F * JXBF, 1.0F * JYBF + JXBF)
        G4.DrawLine(Pens.Black, JXBF, 2.0F * JYBF + JXBF, 2.0F * JXBF, 2.0F * JYBF + JXBF)
        G4.DrawLine(Pens.Black, JXBF, 3.0F * JYBF + JXBF, 2.0F * JXBF, 3.0F * JYBF + JXBF)
        G4.DrawString(CStr(0), pfont3, Brushes.Black, JXBF, JXBF)
        G4.DrawString(CStr(1.0F * JYBI), pfont3, Brushes.Black, JXBF, 1.0F * JYBF + JXBF)
        G4.DrawString(CStr(2.0F * JYBI), pfont3, Brushes.Black, JXBF, 2.0F * JYBF + JXBF)
        G4.DrawString(CStr(3.0F * JYBI), pfont3, Brushes.Black, JXBF, 3.0F * JYBF + JXBF)

        G4.Dispose()
        pfont3.Dispose()

        Jbr = Jbr / Jbri

        Finally
            ' The Finally block releases all four Graphics and fonts even when a conversion or
            ' drawing call throws part way through.
            G1.Dispose()
            G2.Dispose()
            G3.Dispose()
            G4.Dispose()
            pfont.Dispose()
            pfont1.Dispose()
            pfont2.Dispose()
            pfont3.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Marks the reference point with a small circle and the label Ｐ on each view. Before each 円
    ''' and 文字 call it writes the loop count into TextBox20, since those routines read their target
    ''' view from that box. The counts run from 1 to 5. Count 3 matches no view branch in 円 or 文字,
    ''' so that pass draws nothing. TextBox20 is left at 5 afterwards, and later drawing calls will
    ''' use that value.
    ''' </summary>
    Public Sub 基準点()

        Dim Jx1 As Double
        Dim Jx2 As Double
        Dim Jx3 As Double
        Dim Jx4 As Double
        Dim Jloop As Double

        Dim SYOGEN(300) As Double
        SYOGEN = 設計諸元設計.Instance.諸元設計()

        ' The point uses the design values at indices 17, 18 and 19. Index 17 is also the x origin
        ' under RadioButton9, so with that option the marker lands on the screen base point
        ' whenever indices 18 and 19 are zero.
        Dim Jx0s As Double = SYOGEN(17)
        Dim Jy0s As Double = SYOGEN(18)
        Dim Jz0s As Double = SYOGEN(19)

        ' The loop runs Jloop = 1, 2, 3, 4, 5, and Jx4 counts alongside it to give the view
        ' numbers written into TextBox20.
        Jx1 = 1.0
        Jx2 = 5.0
        Jx3 = 1.0
        Jx4 = 0
        '---------------------------起点--- --- --------------------

        For Jloop = Jx1 To Jx2 Step Jx3
            Jx4 = Jx4 + 1
            図解析図.Instance.TextBox20.Text = CStr(Jx4)
            ' XEN(3) = 1 is the radius, and XEN(10) = 1 selects pixel sizing in 円. The marker is
            ' therefore a circle of diameter 2·Dsp·1 = 4 pixels. XEN(4) is left at 0, which 円
            ' draws in black.
            Dim XEN(12) As Double
            XEN(0) = Jx0s
            XEN(1) = Jy0s
            XEN(2) = Jz0s
            XEN(3) = 1.0
            XEN(8) = 1.0
            XEN(10) = 1.0
            円(XEN)
            ' The label goes to the same model point. 文字 projects it the same way and lowers it by
            ' Dsp pixels, so it sits just under the circle.
            Dim MOJI(12) As Object
            MOJI(0) = Jx0s
            MOJI(1) = Jy0s
            MOJI(2) = Jz0s
            MOJI(3) = "Ｐ"
            MOJI(8) = 1
            文字(MOJI)
            図解析図.Instance.Show()
            図解析図.Instance.BringToFront()
            図解析図.Instance.Refresh()
        Next Jloop

    End Sub

    ''' <summary>
    ''' Draws one line segment, XSEN indices 0 to 5, on the view chosen by TextBox20. The end is
    ''' pulled back toward the start by the fraction XSEN(6), and the colour code is XSEN(7). A
    ''' second segment, indices 10 to 15, is projected too. It only supplies the far side of the
    ''' filled quadrilateral drawn when slot 5 of ホーム.Instance.解析設定() is 40.
    ''' </summary>
    Public Sub 線画(ByVal XSEN As Double())

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Jx1s, Jy1s, Jz1s As Single
        Dim Jx1e, Jy1e, Jz1e As Single
        Dim Jx2s, Jy2s, Jz2s As Single
        Dim Jx2e, Jy2e, Jz2e As Single
        Dim Jpers As Single
        Dim Jcolor As Single
        Dim Jview As Double
        Dim Dsp As Double
        Dim Jbr As Double
        Dim Jbri As Double
        Dim Jx0s, Jx0e, Jy0s, Jy0e As Double
        Dim JCONTOUR As Double
        Dim JCONTOURP As Double
        Dim Jxo, Jyo, Jzo As Double
        Dim Jxor, Jyor, Jzor As Double
        Dim Jxop, Jyop As Double
        Dim Jx1sr, Jy1sr, Jz1sr As Double
        Dim Jx1er, Jy1er, Jz1er As Double
        Dim Jx2sr, Jy2sr, Jz2sr As Double
        Dim Jx2er, Jy2er, Jz2er As Double
        Dim Jx1sp, Jy1sp, Jx1ep, Jy1ep As Double
        Dim Jx2sp, Jy2sp, Jx2ep, Jy2ep As Double

        Dim Sg1, Sg2, Sg3, Sg4, Sg11, Sg12, Sg13, Sg14, Sg15, Sg16, Sg17, Sg18, Sg19, Sg20 As Double
        Dim Sg31, Sg32, Sg33, Sg34, Sg35, Sg36, Sg37, Sg38, Sg39, Sg40, Sg41, Sg42, Sg43, Sg44, Sg45, Sg46 As Double
        Dim Sg52, Sg53, Sg54, Sg55, Sg56, Sg57, Sg58, Sg59, Sg60, Sg61, Sg62, Sg63, Sg64, Sg65, Sg66, Sg67, Sg68, Sg69 As Double
        Dim Sg71, Sg72, Sg73, Sg77, Sg78, Sg79, Sg80, Sg81, Sg82, Sg83, Sg84, Sg85, Sg86, Sg87, Sg88, Sg89, Sg90, Sg91, Sg92 As Double

        ' Coordinates are narrowed to Single as they are read, so very large or very precise
        ' values lose digits before projection.
        Jx1s = XSEN(0)
        Jy1s = XSEN(1)
        Jz1s = XSEN(2)
        Jx1e = XSEN(3)
        Jy1e = XSEN(4)
        Jz1e = XSEN(5)
        Jx2s = XSEN(10)
        Jy2s = XSEN(11)
        Jz2s = XSEN(12)
        Jx2e = XSEN(13)
        Jy2e = XSEN(14)
        Jz2e = XSEN(15)
        ' Jpers is the fraction of the segment removed from its end: 0 draws it whole, 0.5 draws
        ' the first half, and 1 collapses it to its start point.
        Jpers = XSEN(6)
        Jcolor = XSEN(7)

        ' View 1, 2, 4 or 5 in TextBox20 draws into PictureBox23, 24, 21 or 22. Any other value
        ' draws no line. A non-numeric entry makes CDbl throw before the Try is entered.
        Jview = CDbl(図解析図.Instance.TextBox20.Text)

        G1 = Graphics.FromImage(図解析図.Instance.PictureBox23.Image)
        G2 = Graphics.FromImage(図解析図.Instance.PictureBox24.Image)
        G3 = Graphics.FromImage(図解析図.Instance.PictureBox21.Image)
        G4 = Graphics.FromImage(図解析図.Instance.PictureBox22.Image)

        Try
        Dim pi As Double = 3.14159265358979

        Dim JXYX(60) As Double
        ' Slot 5 of ホーム's 解析設定 array is the contour mode. Only the value 40 changes behaviour
        ' here, by adding the filled quadrilateral after the line.
        JXYX = ホーム.Instance.解析設定()
        JCONTOUR = JXYX(5)
        Dim HAGURUMA(60) As Double
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        JCONTOURP = HAGURUMA(21)
        Dim JXSET(60) As Double
        ' This routine calls 座標基準 on this class directly, while 円, 軸円, 文字 and the solid primitives
        ' call it through 図解析図.Instance.
        JXSET = 座標基準()
        Dsp = JXSET(25)
        Jbr = JXSET(1)
        Jangle1 = JXSET(18)
        Jangle2 = JXSET(19)
        Jangle3 = JXSET(21)
        Jx0s = JXSET(26)
        Jx0e = JXSET(27)
        Jy0s = JXSET(28)
        Jy0e = JXSET(29)

        Dim SYOGEN(300) As Double
        SYOGEN = 設計諸元設計.Instance.諸元設計()
        Sg11 = SYOGEN(11)
        Sg1 = SYOGEN(1)
        Sg3 = SYOGEN(3)
        Sg4 = SYOGEN(4)
        Sg12 = SYOGEN(12)
        Sg13 = SYOGEN(13)
        Sg14 = SYOGEN(14)
        Sg15 = SYOGEN(15)
        Sg16 = SYOGEN(16)
        Sg17 = SYOGEN(17)
        Sg18 = SYOGEN(18)
        Sg19 = SYOGEN(19)
        Sg20 = SYOGEN(20)
        Sg2 = SYOGEN(2)
        Sg31 = SYOGEN(31)
        Sg32 = SYOGEN(32)
        Sg33 = SYOGEN(33)
        Sg34 = SYOGEN(34)
        Sg35 = SYOGEN(35)
        Sg36 = SYOGEN(36)
        Sg37 = SYOGEN(37)
        Sg38 = SYOGEN(38)
        Sg41 = SYOGEN(41)
        Sg42 = SYOGEN(42)
        Sg43 = SYOGEN(43)
        Sg44 = SYOGEN(44)
        Sg45 = SYOGEN(45)
        Sg46 = SYOGEN(46)
        Sg39 = SYOGEN(39)
        Sg40 = SYOGEN(40)
        Sg52 = SYOGEN(52)
        Sg53 = SYOGEN(53)
        Sg54 = SYOGEN(54)
        Sg55 = SYOGEN(55)
        Sg58 = SYOGEN(58)
        Sg59 = SYOGEN(59)
        Sg60 = SYOGEN(60)
        Sg61 = SYOGEN(61)
        Sg62 = SYOGEN(62)
        Sg63 = SYOGEN(63)
        Sg64 = SYOGEN(64)
        Sg65 = SYOGEN(65)
        Sg66 = SYOGEN(66)
        Sg67 = SYOGEN(67)
        Sg68 = SYOGEN(68)
        Sg69 = SYOGEN(69)
        Sg73 = SYOGEN(73)
        Sg71 = SYOGEN(71)
        Sg72 = SYOGEN(72)
        Sg56 = SYOGEN(56)
        Sg57 = SYOGEN(57)
        Sg77 = SYOGEN(77)
        Sg78 = SYOGEN(78)
        Sg79 = SYOGEN(79)
        Sg80 = SYOGEN(80)
        Sg81 = SYOGEN(81)
        Sg82 = SYOGEN(82)
        Sg83 = SYOGEN(83)
        Sg84 = SYOGEN(84)
        Sg85 = SYOGEN(85)
        Sg86 = SYOGEN(86)
        Sg87 = SYOGEN(87)
        Sg88 = SYOGEN(88)
        Sg89 = SYOGEN(89)
        Sg90 = SYOGEN(90)
        Sg91 = SYOGEN(91)
        Sg92 = SYOGEN(92)

        ' The same origin rule as in 座標Ｃ applies: RadioButton9 shifts the origin to x = Sg17, and
        ' otherwise it stays at the model origin.
        If 図解析図.Instance.RadioButton10.Checked = True Then
            Jxo = 0.0
            Jyo = 0.0
            Jzo = 0.0
        End If

        If 図解析図.Instance.RadioButton9.Checked = True Then
            Jxo = Sg17
            Jyo = 0.0
            Jzo = 0.0
        End If

        Jxor = Jxo
        Jyor = Jyo * Cos(Jangle3) - Jzo * Sin(Jangle3)
        Jzor = Jyo * Sin(Jangle3) + Jzo * Cos(Jangle3)
        Jxop = Jxor * Sin(Jangle1) + Jyor * Cos(Jangle1)
        Jyop = (Jxor * Cos(Jangle1) - Jyor * Sin(Jangle1)) * Sin(Jangle2) + Jzor * Cos(Jangle2)

        ' The X base used in every pixel formula below (Jx0e) is set equal to Jx0s = 80·Dsp, the
        ' same 160 as the vertical base.
        Jx0s = 80.0 * Dsp
        Jx0e = Jx0s
        Jy0s = 80.0 * Dsp
        Jy0e = Jy0s

        ' The four endpoints are rotated about X by Jangle3 exactly as the axis tips in 座標Ｃ are,
        ' so segments meet the drawn triad consistently.
        Jx1sr = Jx1s
        Jy1sr = Jy1s * Cos(Jangle3) - Jz1s * Sin(Jangle3)
        Jz1sr = Jy1s * Sin(Jangle3) + Jz1s * Cos(Jangle3)
        Jx1er = Jx1e
        Jy1er = Jy1e * Cos(Jangle3) - Jz1e * Sin(Jangle3)
        Jz1er = Jy1e * Sin(Jangle3) + Jz1e * Cos(Jangle3)
        Jx2sr = Jx2s
        Jy2sr = Jy2s * Cos(Jangle3) - Jz2s * Sin(Jangle3)
        Jz2sr = Jy2s * Sin(Jangle3) + Jz2s * Cos(Jangle3)
        Jx2er = Jx2e
        Jy2er = Jy2e * Cos(Jangle3) - Jz2e * Sin(Jangle3)
        Jz2er = Jy2e * Sin(Jangle3) + Jz2e * Cos(Jangle3)

        ' The second projection step is applied to each endpoint. Each gives a horizontal value
        ' and an upward value in model units, before scaling.
        Jx1sp = Jx1sr * Sin(Jangle1) + Jy1sr * Cos(Jangle1)
        Jy1sp = (Jx1sr * Cos(Jangle1) - Jy1sr * Sin(Jangle1)) * Sin(Jangle2) + Jz1sr * Cos(Jangle2)
        Jx1ep = Jx1er * Sin(Jangle1) + Jy1er * Cos(Jangle1)
        Jy1ep = (Jx1er * Cos(Jangle1) - Jy1er * Sin(Jangle1)) * Sin(Jangle2) + Jz1er * Cos(Jangle2)
        Jx2sp = Jx2sr * Sin(Jangle1) + Jy2sr * Cos(Jangle1)
        Jy2sp = (Jx2sr * Cos(Jangle1) - Jy2sr * Sin(Jangle1)) * Sin(Jangle2) + Jz2sr * Cos(Jangle2)
        Jx2ep = Jx2er * Sin(Jangle1) + Jy2er * Cos(Jangle1)
        Jy2ep = (Jx2er * Cos(Jangle1) - Jy2er * Sin(Jangle1)) * Sin(Jangle2) + Jz2er * Cos(Jangle2)

        ' The zoom is re-read here, so a TextBox18 change between calls alters the segment scale
        ' immediately.
        Jbri = CDbl(図解析図.Instance.TextBox18.Text)
        Jbr = Jbri * Jbr

        Dim Ix1s, Ix1e, Ix2s, Ix2e, Iy1s, Iy1e, Iy2s, Iy2e As Integer

        ' Pixel mapping: x = 160 + Jbr·(projected x − projected origin x), and y = 160 −
        ' Jbr·(projected up − projected origin up). For example, Jbr = 10 and a point projecting
        ' to (2, 1) with the origin at (0, 0) lands at pixel (180, 150). CInt rounds to the
        ' nearest integer, with halves going to the even neighbour.
        If Jview = 1 Then
            Ix1s = CInt(Jx0e + Jbr * (Jx1sp - Jxop))
            Iy1s = CInt(Jy0s - Jbr * (Jy1sp - Jyop))
            ' The end is pulled back toward the start by Jpers. With start 0 and end 10 in
            ' projected x, Jbr = 2, Jpers = 0.5 and the origin at 0, the end pixel is 160 + 20 −
            ' 10 = 170 instead of 180.
            Ix1e = CInt(Jx0e + Jbr * (Jx1ep - Jxop) - Jbr * (Jx1ep - Jx1sp) * Jpers)
            Iy1e = CInt(Jy0s - Jbr * (Jy1ep - Jyop) + Jbr * (Jy1ep - Jy1sp) * Jpers)
            Ix2s = CInt(Jx0e + Jbr * (Jx2sp - Jxop))
            Iy2s = CInt(Jy0s - Jbr * (Jy2sp - Jyop))
            ' The second segment's end is pulled toward its own start point (Jx2sp, Jy2sp).
            Ix2e = CInt(Jx0e + Jbr * (Jx2ep - Jxop) - Jbr * (Jx2ep - Jx2sp) * Jpers)
            Iy2e = CInt(Jy0s - Jbr * (Jy2ep - Jyop) + Jbr * (Jy2ep - Jy2sp) * Jpers)
            ' Colour codes: 0 black, 1 blue, 2 green, 3 cyan, 4 red, 5 magenta. Any other value
            ' falls back to black.
            If Jcolor = 0 Then
                G1.DrawLine(Pens.Black, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 1 Then
                G1.DrawLine(Pens.Blue, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 2 Then
                G1.DrawLine(Pens.Green, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 3 Then
                G1.DrawLine(Pens.Cyan, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 4 Then
                G1.DrawLine(Pens.Red, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 5 Then
                G1.DrawLine(Pens.Magenta, Ix1s, Iy1s, Ix1e, Iy1e)
            Else
                G1.DrawLine(Pens.Black, Ix1s, Iy1s, Ix1e, Iy1e)
            End If
        End If

        ' View 2 uses the same mapping and colour codes on PictureBox24.
        If Jview = 2 Then
            Ix1s = CInt(Jx0e + Jbr * (Jx1sp - Jxop))
            Iy1s = CInt(Jy0s - Jbr * (Jy1sp - Jyop))
            Ix1e = CInt(Jx0e + Jbr * (Jx1ep - Jxop) - Jbr * (Jx1ep - Jx1sp) * Jpers)
            Iy1e = CInt(Jy0s - Jbr * (Jy1ep - Jyop) + Jbr * (Jy1ep - Jy1sp) * Jpers)
            Ix2s = CInt(Jx0e + Jbr * (Jx2sp - Jxop))
            Iy2s = CInt(Jy0s - Jbr * (Jy2sp - Jyop))
            Ix2e = CInt(Jx0e + Jbr * (Jx2ep - Jxop) - Jbr * (Jx2ep - Jx2sp) * Jpers)
            Iy2e = CInt(Jy0s - Jbr * (Jy2ep - Jyop) + Jbr * (Jy2ep - Jy2sp) * Jpers)
            If Jcolor = 0 Then
                G2.DrawLine(Pens.Black, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 1 Then
                G2.DrawLine(Pens.Blue, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 2 Then
                G2.DrawLine(Pens.Green, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 3 Then
                G2.DrawLine(Pens.Cyan, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 4 Then
                G2.DrawLine(Pens.Red, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 5 Then
                G2.DrawLine(Pens.Magenta, Ix1s, Iy1s, Ix1e, Iy1e)
            Else
                G2.DrawLine(Pens.Black, Ix1s, Iy1s, Ix1e, Iy1e)
            End If
        End If

        ' View 4 uses the same mapping and colour codes on PictureBox21.
        If Jview = 4 Then
            Ix1s = CInt(Jx0e + Jbr * (Jx1sp - Jxop))
            Iy1s = CInt(Jy0s - Jbr * (Jy1sp - Jyop))
            Ix1e = CInt(Jx0e + Jbr * (Jx1ep - Jxop) - Jbr * (Jx1ep - Jx1sp) * Jpers)
            Iy1e = CInt(Jy0s - Jbr * (Jy1ep - Jyop) + Jbr * (Jy1ep - Jy1sp) * Jpers)
            Ix2s = CInt(Jx0e + Jbr * (Jx2sp - Jxop))
            Iy2s = CInt(Jy0s - Jbr * (Jy2sp - Jyop))
            Ix2e = CInt(Jx0e + Jbr * (Jx2ep - Jxop) - Jbr * (Jx2ep - Jx2sp) * Jpers)
            Iy2e = CInt(Jy0s - Jbr * (Jy2ep - Jyop) + Jbr * (Jy2ep - Jy2sp) * Jpers)
            If Jcolor = 0 Then
                G3.DrawLine(Pens.Black, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 1 Then
                G3.DrawLine(Pens.Blue, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 2 Then
                G3.DrawLine(Pens.Green, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 3 Then
                G3.DrawLine(Pens.Cyan, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 4 Then
                G3.DrawLine(Pens.Red, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 5 Then
                G3.DrawLine(Pens.Magenta, Ix1s, Iy1s, Ix1e, Iy1e)
            Else
                G3.DrawLine(Pens.Black, Ix1s, Iy1s, Ix1e, Iy1e)
            End If
        End If

        ' View 5 uses the same mapping and colour codes on PictureBox22.
        If Jview = 5 Then
            Ix1s = CInt(Jx0e + Jbr * (Jx1sp - Jxop))
            Iy1s = CInt(Jy0s - Jbr * (Jy1sp - Jyop))
            Ix1e = CInt(Jx0e + Jbr * (Jx1ep - Jxop) - Jbr * (Jx1ep - Jx1sp) * Jpers)
            Iy1e = CInt(Jy0s - Jbr * (Jy1ep - Jyop) + Jbr * (Jy1ep - Jy1sp) * Jpers)
            Ix2s = CInt(Jx0e + Jbr * (Jx2sp - Jxop))
            Iy2s = CInt(Jy0s - Jbr * (Jy2sp - Jyop))
            Ix2e = CInt(Jx0e + Jbr * (Jx2ep - Jxop) - Jbr * (Jx2ep - Jx2sp) * Jpers)
            Iy2e = CInt(Jy0s - Jbr * (Jy2ep - Jyop) + Jbr * (Jy2ep - Jy2sp) * Jpers)
            If Jcolor = 0 Then
                G4.DrawLine(Pens.Black, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 1 Then
                G4.DrawLine(Pens.Blue, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 2 Then
                G4.DrawLine(Pens.Green, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 3 Then
                G4.DrawLine(Pens.Cyan, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 4 Then
                G4.DrawLine(Pens.Red, Ix1s, Iy1s, Ix1e, Iy1e)
            ElseIf Jcolor = 5 Then
                G4.DrawLine(Pens.Magenta, Ix1s, Iy1s, Ix1e, Iy1e)
            Else
                G4.DrawLine(Pens.Black, Ix1s, Iy1s, Ix1e, Iy1e)
            End If
        End If

        Dim JBrush As SolidBrush
        Dim Jred As Double
        Dim Jgreen As Double
        Dim Jblue As Double
        Dim Jpoly As Point()

        ' The contour fill always goes to PictureBox22, whatever TextBox20 says. It uses the
        ' corner pixels computed in the view branch that ran above. If no branch ran, those
        ' Integer corners are still 0.
        Select Case JCONTOUR
            Case 40
                ' The corners are listed as start1, end1, end2, start2, walking round the
                ' quadrilateral, so the two segments form opposite sides. Both ends are already
                ' shortened by Jpers.
                Dim JPOINTS As Point() = {New Point(Ix1s, Iy1s), New Point(Ix1e, Iy1e), New Point(Ix2e, Iy2e), New Point(Ix2s, Iy2s)}
                Jpoly = JPOINTS
                ' The fill colour follows the direction of the first start point from the model
                ' origin: each channel is 255 times |component|/length. For example, (3, 4, 0)
                ' gives red 153, green 204 and blue 0.
                Jred = 255.0F * Abs(Jx1s) / Sqrt(Pow(Jx1s, 2) + Pow(Jy1s, 2) + Pow(Jz1s, 2))
                Jgreen = 255.0F * Abs(Jy1s) / Sqrt(Pow(Jx1s, 2) + Pow(Jy1s, 2) + Pow(Jz1s, 2))
                Jblue = 255.0F * Abs(Jz1s) / Sqrt(Pow(Jx1s, 2) + Pow(Jy1s, 2) + Pow(Jz1s, 2))
                ' Each ratio is at most 1, so the channels stay within 0 to 255. A start point at
                ' the model origin makes all three ratios 0/0, which is NaN.
                JBrush = New SolidBrush(Color.FromArgb(255, CInt(Jred), CInt(Jgreen), CInt(Jblue)))
                G4.FillPolygon(JBrush, Jpoly, System.Drawing.Drawing2D.FillMode.Winding)
                JBrush.Dispose()
        End Select

        Jbr = Jbr / Jbri

        Finally
            ' The Finally block releases the four Graphics even when a conversion or drawing call
            ' throws.
            G1.Dispose()
            G2.Dispose()
            G3.Dispose()
            G4.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Draws an outline circle centred on a projected point, on the view chosen by TextBox20.
    ''' Drawing is skipped entirely when the contour mode is 40. XEN holds the point (indices 0 to
    ''' 2), the radius (3), the colour code (4) and the size mode (10). The circle stays round in
    ''' every view, because only its centre is projected.
    ''' </summary>
    Public Sub 円(ByVal XEN As Double())

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim pfont As System.Drawing.Font
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Jrad As Single
        Dim Jsize As Single
        Dim Jcolor As Single
        Dim Idia As Integer
        Dim Jbri As Double
        Dim JCONTOUR, JCONTOURM, JCONTOURP As Double
        Dim Jview As Double
        Dim Dsp As Double
        Dim Jbr As Double
        Dim Jrs As Double
        Dim Jx0s, Jx0e, Jy0s, Jy0e As Double
        Dim Jxo, Jyo, Jzo As Double
        Dim Jxor, Jyor, Jzor As Double
        Dim Jxop, Jyop As Double
        Dim Jxpr, Jypr, Jzpr As Double
        Dim Jxpp, Jypp As Double

        Dim Sg1, Sg2, Sg3, Sg4, Sg11, Sg12, Sg13, Sg14, Sg15, Sg16, Sg17, Sg18, Sg19, Sg20 As Double
        Dim Sg31, Sg32, Sg33, Sg34, Sg35, Sg36, Sg37, Sg38, Sg39, Sg40, Sg41, Sg42, Sg43, Sg44, Sg45, Sg46 As Double
        Dim Sg52, Sg53, Sg54, Sg55, Sg56, Sg57, Sg58, Sg59, Sg60, Sg61, Sg62, Sg63, Sg64, Sg65, Sg66, Sg67, Sg68, Sg69 As Double
        Dim Sg71, Sg72, Sg73, Sg77, Sg78, Sg79, Sg80, Sg81, Sg82, Sg83, Sg84, Sg85, Sg86, Sg87, Sg88, Sg89, Sg90, Sg91, Sg92 As Double

        ' The centre coordinates are narrowed to Single as they are read. The radius, colour and
        ' size mode are narrowed to Single too.
        Dim Jxp As Single = XEN(0)
        Dim Jyp As Single = XEN(1)
        Dim Jzp As Single = XEN(2)
        Jrad = XEN(3)
        Jcolor = XEN(4)
        Jsize = XEN(10)

        ' The view number comes from TextBox20. 基準点 writes 1 to 5 into it before each call.
        Jview = CDbl(図解析図.Instance.TextBox20.Text)

        G1 = Graphics.FromImage(図解析図.Instance.PictureBox23.Image)
        G2 = Graphics.FromImage(図解析図.Instance.PictureBox24.Image)
        G3 = Graphics.FromImage(図解析図.Instance.PictureBox21.Image)
        G4 = Graphics.FromImage(図解析図.Instance.PictureBox22.Image)
        pfont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Try

        Dim pi As Double = 3.14159265358979
        '--------------------------------------------角度-----------------------------------------------
        Dim JXYX(60) As Double
        JXYX = ホーム.Instance.解析設定()
        JCONTOUR = JXYX(5)
        Dim HAGURUMA(60) As Double
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        JCONTOURM = HAGURUMA(11)
        JCONTOURP = HAGURUMA(21)
        Dim JXSET(60) As Double
        ' Takes the reference array from 図解析図.Instance.座標基準() rather than from this class's own
        ' 座標基準. The slot meanings are the same.
        JXSET = 図解析図.Instance.座標基準()
        Dsp = JXSET(25)
        Jbr = JXSET(1)
        Jangle1 = JXSET(18)
        Jangle2 = JXSET(19)
        Jangle3 = JXSET(21)
        Jx0s = JXSET(26)
        Jx0e = JXSET(27)
        Jy0s = JXSET(28)
        Jy0e = JXSET(29)

        Dim SYOGEN(300) As Double
        SYOGEN = 設計諸元設計.Instance.諸元設計()
        Sg11 = SYOGEN(11)
        Sg1 = SYOGEN(1)
        Sg3 = SYOGEN(3)
        Sg4 = SYOGEN(4)
        Sg12 = SYOGEN(12)
        Sg13 = SYOGEN(13)
        Sg14 = SYOGEN(14)
        Sg15 = SYOGEN(15)
        Sg16 = SYOGEN(16)
        Sg17 = SYOGEN(17)
        Sg18 = SYOGEN(18)
        Sg19 = SYOGEN(19)
        Sg20 = SYOGEN(20)
        Sg2 = SYOGEN(2)
        Sg31 = SYOGEN(31)
        Sg32 = SYOGEN(32)
        Sg33 = SYOGEN(33)
        Sg34 = SYOGEN(34)
        Sg35 = SYOGEN(35)
        Sg36 = SYOGEN(36)
        Sg37 = SYOGEN(37)
        Sg38 = SYOGEN(38)
        Sg41 = SYOGEN(41)
        Sg42 = SYOGEN(42)
        Sg43 = SYOGEN(43)
        Sg44 = SYOGEN(44)
        Sg45 = SYOGEN(45)
        Sg46 = SYOGEN(46)
        Sg39 = SYOGEN(39)
        Sg40 = SYOGEN(40)
        Sg52 = SYOGEN(52)
        Sg53 = SYOGEN(53)
        Sg54 = SYOGEN(54)
        Sg55 = SYOGEN(55)
        Sg58 = SYOGEN(58)
        Sg59 = SYOGEN(59)
        Sg60 = SYOGEN(60)
        Sg61 = SYOGEN(61)
        Sg62 = SYOGEN(62)
        Sg63 = SYOGEN(63)
        Sg64 = SYOGEN(64)
        Sg65 = SYOGEN(65)
        Sg66 = SYOGEN(66)
        Sg67 = SYOGEN(67)
        Sg68 = SYOGEN(68)
        Sg69 = SYOGEN(69)
        Sg73 = SYOGEN(73)
        Sg71 = SYOGEN(71)
        Sg72 = SYOGEN(72)
        Sg56 = SYOGEN(56)
        Sg57 = SYOGEN(57)
        Sg77 = SYOGEN(77)
        Sg78 = SYOGEN(78)
        Sg79 = SYOGEN(79)
        Sg80 = SYOGEN(80)
        Sg81 = SYOGEN(81)
        Sg82 = SYOGEN(82)
        Sg83 = SYOGEN(83)
        Sg84 = SYOGEN(84)
        Sg85 = SYOGEN(85)
        Sg86 = SYOGEN(86)
        Sg87 = SYOGEN(87)
        Sg88 = SYOGEN(88)
        Sg89 = SYOGEN(89)
        Sg90 = SYOGEN(90)
        Sg91 = SYOGEN(91)
        Sg92 = SYOGEN(92)

        If 図解析図.Instance.RadioButton10.Checked = True Then
            Jxo = 0.0
            Jyo = 0.0
            Jzo = 0.0
        End If

        If 図解析図.Instance.RadioButton9.Checked = True Then
            Jxo = Sg17
            Jyo = 0.0
            Jzo = 0.0
        End If

        Jxor = Jxo
        Jyor = Jyo * Cos(Jangle3) - Jzo * Sin(Jangle3)
        Jzor = Jyo * Sin(Jangle3) + Jzo * Cos(Jangle3)
        Jxop = Jxor * Sin(Jangle1) + Jyor * Cos(Jangle1)
        Jyop = (Jxor * Cos(Jangle1) - Jyor * Sin(Jangle1)) * Sin(Jangle2) + Jzor * Cos(Jangle2)

        Jx0s = 80.0 * Dsp
        Jx0e = Jx0s
        Jy0s = 80.0 * Dsp
        Jy0e = Jy0s

        Jxpr = Jxp
        Jypr = Jyp * Cos(Jangle3) - Jzp * Sin(Jangle3)
        Jzpr = Jyp * Sin(Jangle3) + Jzp * Cos(Jangle3)
        Jxpp = Jxpr * Sin(Jangle1) + Jypr * Cos(Jangle1)
        Jypp = (Jxpr * Cos(Jangle1) - Jypr * Sin(Jangle1)) * Sin(Jangle2) + Jzpr * Cos(Jangle2)

        ' The zoom multiplies the base scale, as in 線画, before any pixel is computed.
        Jbri = CDbl(図解析図.Instance.TextBox18.Text)
        Jbr = Jbri * Jbr

        ' Size mode 1 measures the radius in Dsp pixels, so Jrad = 1 gives a 2-pixel radius at any
        ' zoom. Any other mode measures it in model units at the zoomed scale: zoom 3, Ji = 25 and
        ' Jrad = 0.5 give a 37.5-pixel radius.
        If Jsize = 1 Then
            Jrs = Dsp
        Else
            Jrs = Jbr
        End If

        ' Contour mode 40 suppresses circles completely. All view branches sit in the Else part.
        If JCONTOUR = 40 Then
        Else
            Dim Ixc As Integer
            Dim Iyc As Integer

            If Jview = 1 Then
                ' DrawEllipse takes the top-left corner of the bounding square, so the centre
                ' pixel is shifted up and left by the radius Jrs·Jrad, and the side is twice that.
                ' A centre at (160, 160) with Jrs = 2 and Jrad = 1 gives corner (158, 158) and
                ' side 4.
                Ixc = CInt(Jx0e + Jbr * (Jxpp - Jxop) - Jrs * Jrad)
                Iyc = CInt(Jy0s - Jbr * (Jypp - Jyop) - Jrs * Jrad)
                Idia = CInt(Jrs * 2.0 * Jrad)
                If Jcolor = 0 Then
                    G1.DrawEllipse(Pens.Black, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 1 Then
                    G1.DrawEllipse(Pens.Blue, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 2 Then
                    G1.DrawEllipse(Pens.Green, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 3 Then
                    G1.DrawEllipse(Pens.Cyan, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 4 Then
                    G1.DrawEllipse(Pens.Red, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 5 Then
                    G1.DrawEllipse(Pens.Magenta, Ixc, Iyc, Idia, Idia)
                Else
                    G1.DrawEllipse(Pens.Black, Ixc, Iyc, Idia, Idia)
                End If
            End If

            ' View 2 uses the same bounding square and colour codes on PictureBox24.
            If Jview = 2 Then
                Ixc = CInt(Jx0e + Jbr * (Jxpp - Jxop) - Jrs * Jrad)
                Iyc = CInt(Jy0s - Jbr * (Jypp - Jyop) - Jrs * Jrad)
                Idia = CInt(Jrs * 2.0 * Jrad)
                If Jcolor = 0 Then
                    G2.DrawEllipse(Pens.Black, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 1 Then
                    G2.DrawEllipse(Pens.Blue, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 2 Then
                    G2.DrawEllipse(Pens.Green, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 3 Then
                    G2.DrawEllipse(Pens.Cyan, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 4 Then
                    G2.DrawEllipse(Pens.Red, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 5 Then
                    G2.DrawEllipse(Pens.Magenta, Ixc, Iyc, Idia, Idia)
                Else
                    G2.DrawEllipse(Pens.Black, Ixc, Iyc, Idia, Idia)
                End If
            End If

            ' View 4 uses the same bounding square and colour codes on PictureBox21.
            If Jview = 4 Then
                Ixc = CInt(Jx0e + Jbr * (Jxpp - Jxop) - Jrs * Jrad)
                Iyc = CInt(Jy0s - Jbr * (Jypp - Jyop) - Jrs * Jrad)
                Idia = CInt(Jrs * 2.0 * Jrad)
                If Jcolor = 0 Then
                    G3.DrawEllipse(Pens.Black, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 1 Then
                    G3.DrawEllipse(Pens.Blue, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 2 Then
                    G3.DrawEllipse(Pens.Green, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 3 Then
                    G3.DrawEllipse(Pens.Cyan, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 4 Then
                    G3.DrawEllipse(Pens.Red, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 5 Then
                    G3.DrawEllipse(Pens.Magenta, Ixc, Iyc, Idia, Idia)
                Else
                    G3.DrawEllipse(Pens.Black, Ixc, Iyc, Idia, Idia)
                End If
            End If

            ' View 5 uses the same bounding square and colour codes on PictureBox22.
            If Jview = 5 Then
                Ixc = CInt(Jx0e + Jbr * (Jxpp - Jxop) - Jrs * Jrad)
                Iyc = CInt(Jy0s - Jbr * (Jypp - Jyop) - Jrs * Jrad)
                Idia = CInt(Jrs * 2.0 * Jrad)
                If Jcolor = 0 Then
                    G4.DrawEllipse(Pens.Black, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 1 Then
                    G4.DrawEllipse(Pens.Blue, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 2 Then
                    G4.DrawEllipse(Pens.Green, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 3 Then
                    G4.DrawEllipse(Pens.Cyan, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 4 Then
                    G4.DrawEllipse(Pens.Red, Ixc, Iyc, Idia, Idia)
                ElseIf Jcolor = 5 Then
                    G4.DrawEllipse(Pens.Magenta, Ixc, Iyc, Idia, Idia)
                Else
                    G4.DrawEllipse(Pens.Black, Ixc, Iyc, Idia, Idia)
                End If
            End If
        End If

        Jbr = Jbr / Jbri

        Finally
            ' The Finally block releases the Graphics and font on every exit path from the Try.
            G1.Dispose()
            G2.Dispose()
            G3.Dispose()
            G4.Dispose()
            pfont.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Draws a circle of radius XjikuEN(3) as 50 straight black chords. The circle lies in a plane
    ''' offset by XjikuEN(4) along local Z, has its axis through (XjikuEN(1), 0, 0), and is then
    ''' rotated about X by XjikuEN(2). The chords are drawn full length, and on view 1 the form
    ''' repaints after every chord.
    ''' </summary>
    Public Sub 軸円(ByVal XjikuEN As Double())

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim pfont As System.Drawing.Font
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Jpers As Single
        Dim JCONTOURM, JCONTOURP As Double
        Dim Jn As Single
        Dim Jview As Double
        Dim Dsp As Double
        Dim Jbr As Double
        Dim Jx0s, Jx0e, Jy0s, Jy0e As Double
        Dim Jdth As Single
        Dim JCONTOUR As Double
        Dim Jrad, Jzp, Jthst, Jthed, Jthe, Jts, Jte As Single

        Dim Sg1, Sg2, Sg3, Sg4, Sg11, Sg12, Sg13, Sg14, Sg15, Sg16, Sg17, Sg18, Sg19, Sg20 As Double
        Dim Sg31, Sg32, Sg33, Sg34, Sg35, Sg36, Sg37, Sg38, Sg39, Sg40, Sg41, Sg42, Sg43, Sg44, Sg45, Sg46 As Double
        Dim Sg52, Sg53, Sg54, Sg55, Sg56, Sg57, Sg58, Sg59, Sg60, Sg61, Sg62, Sg63, Sg64, Sg65, Sg66, Sg67, Sg68, Sg69 As Double
        Dim Sg71, Sg72, Sg73, Sg77, Sg78, Sg79, Sg80, Sg81, Sg82, Sg83, Sg84, Sg85, Sg86, Sg87, Sg88, Sg89, Sg90, Sg91, Sg92 As Double

        ' Index 0 of the array is not read. Index 1 is the x position, index 2 the tilt, index 3
        ' the radius and index 4 the plane offset.
        Dim Jxp As Single = XjikuEN(1)
        Dim Jrot As Single = XjikuEN(2)
        Jrad = XjikuEN(3)
        Jzp = XjikuEN(4)
        ' Jpers is fixed at 0, so the shortening term in the pixel formulas vanishes and every
        ' chord is drawn whole.
        Jpers = 0

        Jview = CDbl(図解析図.Instance.TextBox20.Text)

        G1 = Graphics.FromImage(図解析図.Instance.PictureBox23.Image)
        G2 = Graphics.FromImage(図解析図.Instance.PictureBox24.Image)
        G3 = Graphics.FromImage(図解析図.Instance.PictureBox21.Image)
        G4 = Graphics.FromImage(図解析図.Instance.PictureBox22.Image)
        pfont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979
        '--------------------------------------------角度-----------------------------------------------
        Dim JXYX(60) As Double
        JXYX = ホーム.Instance.解析設定()
        JCONTOUR = JXYX(5)
        Dim HAGURUMA(60) As Double
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        JCONTOURM = HAGURUMA(11)
        JCONTOURP = HAGURUMA(21)
        Dim JXSET(60) As Double
        JXSET = 図解析図.Instance.座標基準()
        Dsp = JXSET(25)
        Jbr = JXSET(1)
        Jangle1 = JXSET(18)
        Jangle2 = JXSET(19)
        Jangle3 = JXSET(21)
        Jx0s = JXSET(26)
        Jx0e = JXSET(27)
        Jy0s = JXSET(28)
        Jy0e = JXSET(29)

        Dim SYOGEN(300) As Double
        SYOGEN = 設計諸元設計.Instance.諸元設計()
        Sg11 = SYOGEN(11)
        Sg1 = SYOGEN(1)
        Sg3 = SYOGEN(3)
        Sg4 = SYOGEN(4)
        Sg12 = SYOGEN(12)
        Sg13 = SYOGEN(13)
        Sg14 = SYOGEN(14)
        Sg15 = SYOGEN(15)
        Sg16 = SYOGEN(16)
        Sg17 = SYOGEN(17)
        Sg18 = SYOGEN(18)
        Sg19 = SYOGEN(19)
        Sg20 = SYOGEN(20)
        Sg2 = SYOGEN(2)
        Sg31 = SYOGEN(31)
        Sg32 = SYOGEN(32)
        Sg33 = SYOGEN(33)
        Sg34 = SYOGEN(34)
        Sg35 = SYOGEN(35)
        Sg36 = SYOGEN(36)
        Sg37 = SYOGEN(37)
        Sg38 = SYOGEN(38)
        Sg41 = SYOGEN(41)
        Sg42 = SYOGEN(42)
        Sg43 = SYOGEN(43)
        Sg44 = SYOGEN(44)
        Sg45 = SYOGEN(45)
        Sg46 = SYOGEN(46)
        Sg39 = SYOGEN(39)
        Sg40 = SYOGEN(40)
        Sg52 = SYOGEN(52)
        Sg53 = SYOGEN(53)
        Sg54 = SYOGEN(54)
        Sg55 = SYOGEN(55)
        Sg58 = SYOGEN(58)
        Sg59 = SYOGEN(59)
        Sg60 = SYOGEN(60)
        Sg61 = SYOGEN(61)
        Sg62 = SYOGEN(62)
        Sg63 = SYOGEN(63)
        Sg64 = SYOGEN(64)
        Sg65 = SYOGEN(65)
        Sg66 = SYOGEN(66)
        Sg67 = SYOGEN(67)
        Sg68 = SYOGEN(68)
        Sg69 = SYOGEN(69)
        Sg73 = SYOGEN(73)
        Sg71 = SYOGEN(71)
        Sg72 = SYOGEN(72)
        Sg56 = SYOGEN(56)
        Sg57 = SYOGEN(57)
        Sg77 = SYOGEN(77)
        Sg78 = SYOGEN(78)
        Sg79 = SYOGEN(79)
        Sg80 = SYOGEN(80)
        Sg81 = SYOGEN(81)
        Sg82 = SYOGEN(82)
        Sg83 = SYOGEN(83)
        Sg84 = SYOGEN(84)
        Sg85 = SYOGEN(85)
        Sg86 = SYOGEN(86)
        Sg87 = SYOGEN(87)
        Sg88 = SYOGEN(88)
        Sg89 = SYOGEN(89)
        Sg90 = SYOGEN(90)
        Sg91 = SYOGEN(91)
        Sg92 = SYOGEN(92)

        ' The position overrides the tilt: a circle at x = 0 is kept untilted, and one at x = Sg11
        ' (the X-axis tip) takes Sg1, the tilt of the S2 axis. When Sg11 is 0 both tests match,
        ' and the second one sets Sg1.
        If Jxp = 0 Then Jrot = 0
        If Jxp = Sg11 Then Jrot = Sg1

        ' Fifty steps of (6.28316 − 0)/50 ≈ 0.12566 rad each cover one full turn, since 6.28316 is
        ' about 2π.
        Jn = 50
        Jthst = 0
        Jthed = 6.28316
        Jdth = (Jthed - Jthst) / Jn

        Dim Jbri As Double
        Dim Jth As Double
        Dim Jxsr As Double
        Dim Jxer As Double
        Dim Jxs1 As Single
        Dim Jxe1 As Single
        Dim Jxe As Double
        Dim Jxs As Double
        Dim Jxo As Double
        Dim Jxor As Double
        Dim Jysr As Double
        Dim Jyer As Double
        Dim Jys1 As Single
        Dim Jye1 As Single
        Dim Jye As Double
        Dim Jys As Double
        Dim Jxsp As Double
        Dim Jxep As Double
        Dim Jxop As Double
        Dim Jyo As Double
        Dim Jyor As Double
        Dim Jzsr As Double
        Dim Jzer As Double
        Dim Jzs1 As Single
        Dim Jze1 As Single
        Dim Jze As Double
        Dim Jzs As Double
        Dim Jysp As Double
        Dim Jyep As Double
        Dim Jyop As Double
        Dim Jzo As Double
        Dim Jzor As Double
        Dim Ixs, Ixe, Iys, Iye As Integer

        ' The bound 2π − 0.999·step ≈ 6.15762 admits the 50th chord start, at about 6.15750,
        ' despite Single rounding. It excludes a 51st chord at about 6.2832, so the loop draws
        ' exactly 50 chords and the last one ends back at the first start.
        For Jth = Jthst To Jthed - Jdth * 0.999 Step Jdth
            Jthe = Jth + Jdth
            Jts = Jth
            Jte = Jthe

            ' The chord end points lie on the circle in the local frame: (r·cos t, r·sin t) at
            ' height Jzp. The end angle is one step ahead of the start.
            Jxs = Jrad * Cos(Jts)
            Jys = Jrad * Sin(Jts)
            Jzs = Jzp
            Jxe = Jrad * Cos(Jte)
            Jye = Jrad * Sin(Jte)
            Jze = Jzp

            Jxs1 = Jxp + Jxs
            ' The tilt rotates about X using y·cos + z·sin and −y·sin + z·cos, the opposite sense
            ' to the Jangle3 view rotation applied afterwards. Adding Jxp only shifts x, so the
            ' tilt keeps the axis through (Jxp, 0, 0).
            Jys1 = Jys * Cos(Jrot) + Jzs * Sin(Jrot)
            Jzs1 = -Jys * Sin(Jrot) + Jzs * Cos(Jrot)
            Jxe1 = Jxp + Jxe
            Jye1 = Jye * Cos(Jrot) + Jze * Sin(Jrot)
            Jze1 = -Jye * Sin(Jrot) + Jze * Cos(Jrot)

            ' The origin and screen base are recomputed on each chord from the same controls, so
            ' they come out the same for every chord of one call.
            If 図解析図.Instance.RadioButton10.Checked = True Then
                Jxo = 0.0
                Jyo = 0.0
                Jzo = 0.0
            End If

            If 図解析図.Instance.RadioButton9.Checked = True Then
                Jxo = Sg17
                Jyo = 0.0
                Jzo = 0.0
            End If

            Jxor = Jxo
            Jyor = Jyo * Cos(Jangle3) - Jzo * Sin(Jangle3)
            Jzor = Jyo * Sin(Jangle3) + Jzo * Cos(Jangle3)
            Jxop = Jxor * Sin(Jangle1) + Jyor * Cos(Jangle1)
            Jyop = (Jxor * Cos(Jangle1) - Jyor * Sin(Jangle1)) * Sin(Jangle2) + Jzor * Cos(Jangle2)

            Jx0s = 80.0 * Dsp
            Jx0e = Jx0s
            Jy0s = 80.0 * Dsp
            Jy0e = Jy0s

            ' After the tilt, both chord ends go through the shared view rotation about X and the
            ' projection, as in 線画.
            Jxsr = Jxs1
            Jysr = Jys1 * Cos(Jangle3) - Jzs1 * Sin(Jangle3)
            Jzsr = Jys1 * Sin(Jangle3) + Jzs1 * Cos(Jangle3)
            Jxer = Jxe1
            Jyer = Jye1 * Cos(Jangle3) - Jze1 * Sin(Jangle3)
            Jzer = Jye1 * Sin(Jangle3) + Jze1 * Cos(Jangle3)

            Jxsp = Jxsr * Sin(Jangle1) + Jysr * Cos(Jangle1)
            Jysp = (Jxsr * Cos(Jangle1) - Jysr * Sin(Jangle1)) * Sin(Jangle2) + Jzsr * Cos(Jangle2)
            Jxep = Jxer * Sin(Jangle1) + Jyer * Cos(Jangle1)
            Jyep = (Jxer * Cos(Jangle1) - Jyer * Sin(Jangle1)) * Sin(Jangle2) + Jzer * Cos(Jangle2)

            Jbri = CDbl(図解析図.Instance.TextBox18.Text)
            ' Jbr is multiplied by the zoom at the top of each pass and divided back at the
            ' bottom, so it holds the unzoomed scale between passes. Without the division the zoom
            ' would compound: zoom 3 would give 3, 9, 27 and so on times the scale on successive
            ' chords.
            Jbr = Jbri * Jbr

            If Jview = 1 Then
                ' The pixel mapping is the same as in 線画: a base of 160 plus Jbr times the offset
                ' from the projected origin, with the vertical direction flipped.
                Ixs = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                Iys = CInt(Jy0s - Jbr * (Jysp - Jyop))
                Ixe = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                Iye = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                ' Only view 1 repaints during the loop. Show, BringToFront and Refresh run once
                ' per chord there, 50 times per circle, while views 2, 4 and 5 rely on a later
                ' refresh.
                G1.DrawLine(Pens.Black, Ixs, Iys, Ixe, Iye)
                図解析図.Instance.Show()
                図解析図.Instance.BringToFront()
                図解析図.Instance.Refresh()
            End If

            If Jview = 2 Then
                Ixs = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                Iys = CInt(Jy0s - Jbr * (Jysp - Jyop))
                Ixe = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                Iye = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                ' View 2 draws the same chord in black on PictureBox24 without repainting.
                G2.DrawLine(Pens.Black, Ixs, Iys, Ixe, Iye)
            End If

            If Jview = 4 Then
                Ixs = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                Iys = CInt(Jy0s - Jbr * (Jysp - Jyop))
                Ixe = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                Iye = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                ' View 4 draws the same chord on PictureBox21.
                G3.DrawLine(Pens.Black, Ixs, Iys, Ixe, Iye)
            End If

            If Jview = 5 Then
                Ixs = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                Iys = CInt(Jy0s - Jbr * (Jysp - Jyop))
                Ixe = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                Iye = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                ' View 5 draws the same chord on PictureBox22.
                G4.DrawLine(Pens.Black, Ixs, Iys, Ixe, Iye)
            End If

            Jbr = Jbr / Jbri
        Next

        ' The Graphics are released only after all 50 chords have been drawn.
        G1.Dispose()
        G2.Dispose()
        G3.Dispose()
        G4.Dispose()
        pfont.Dispose()

    End Sub

    ''' <summary>
    ''' Writes XMOJI(3) as black 8-point text at the projected point XMOJI(0 to 2) on the view
    ''' chosen by TextBox20. The text's top-left corner is placed Dsp pixels below the point. The
    ''' array is Object so text and numbers can travel together. Each coordinate goes through CSng,
    ''' so a non-numeric string there throws, while Nothing converts to 0.
    ''' </summary>
    Public Sub 文字(ByVal XMOJI As Object())

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim Jbase As Double
        Dim pfont As System.Drawing.Font
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Jbri As Double
        Dim Jmoji As String
        Dim JCONTOURM, JCONTOURP As Double
        Dim Jview As Double
        Dim Dsp As Double
        Dim Jbr As Double
        Dim JPSEN As Double
        Dim JXenAl As String
        Dim Jx0s, Jx0e, Jy0s, Jy0e As Double
        Dim JCONTOUR As Double
        Dim Jxo, Jyo, Jzo As Double
        Dim Jxor, Jyor, Jzor As Double
        Dim Jxop, Jyop As Double
        Dim Jxpr, Jypr, Jzpr As Double
        Dim Jxpp, Jypp As Double

        Dim Sg1, Sg2, Sg3, Sg4, Sg11, Sg12, Sg13, Sg14, Sg15, Sg16, Sg17, Sg18, Sg19, Sg20 As Double
        Dim Sg31, Sg32, Sg33, Sg34, Sg35, Sg36, Sg37, Sg38, Sg39, Sg40, Sg41, Sg42, Sg43, Sg44, Sg45, Sg46 As Double
        Dim Sg52, Sg53, Sg54, Sg55, Sg56, Sg57, Sg58, Sg59, Sg60, Sg61, Sg62, Sg63, Sg64, Sg65, Sg66, Sg67, Sg68, Sg69 As Double
        Dim Sg71, Sg72, Sg73, Sg77, Sg78, Sg79, Sg80, Sg81, Sg82, Sg83, Sg84, Sg85, Sg86, Sg87, Sg88, Sg89, Sg90, Sg91, Sg92 As Double

        ' The coordinates are converted to Single and the text with CStr; the caller's array is
        ' only read.
        Dim Jxp As Single = CSng(XMOJI(0))
        Dim Jyp As Single = CSng(XMOJI(1))
        Dim Jzp As Single = CSng(XMOJI(2))
        Jmoji = CStr(XMOJI(3))
        JXenAl = CStr(XMOJI(4))

        ' The view number is read once per call, so the text lands on exactly one view, or on none
        ' for values other than 1, 2, 4 and 5.
        Jview = CDbl(図解析図.Instance.TextBox20.Text)

        G1 = Graphics.FromImage(図解析図.Instance.PictureBox23.Image)
        G2 = Graphics.FromImage(図解析図.Instance.PictureBox24.Image)
        G3 = Graphics.FromImage(図解析図.Instance.PictureBox21.Image)
        G4 = Graphics.FromImage(図解析図.Instance.PictureBox22.Image)
        pfont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979
        '--------------------------------------------角度-----------------------------------------------
        Dim JXYX(60) As Double
        JXYX = ホーム.Instance.解析設定()
        JCONTOUR = JXYX(5)
        Dim HAGURUMA(60) As Double
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        JCONTOURM = HAGURUMA(11)
        JCONTOURP = HAGURUMA(21)
        Dim JXSET(60) As Double
        ' The reference array comes from 図解析図.Instance, as in 円, and the slot meanings match.
        JXSET = 図解析図.Instance.座標基準()
        Dsp = JXSET(25)
        Jbr = JXSET(1)
        Jangle1 = JXSET(18)
        Jangle2 = JXSET(19)
        Jangle3 = JXSET(21)
        Jx0s = JXSET(26)
        Jx0e = JXSET(27)
        Jy0s = JXSET(28)
        Jy0e = JXSET(29)

        Dim SYOGEN(300) As Double
        SYOGEN = 設計諸元設計.Instance.諸元設計()
        Sg11 = SYOGEN(11)
        Sg1 = SYOGEN(1)
        Sg3 = SYOGEN(3)
        Sg4 = SYOGEN(4)
        Sg12 = SYOGEN(12)
        Sg13 = SYOGEN(13)
        Sg14 = SYOGEN(14)
        Sg15 = SYOGEN(15)
        Sg16 = SYOGEN(16)
        Sg17 = SYOGEN(17)
        Sg18 = SYOGEN(18)
        Sg19 = SYOGEN(19)
        Sg20 = SYOGEN(20)
        Sg2 = SYOGEN(2)
        Sg31 = SYOGEN(31)
        Sg32 = SYOGEN(32)
        Sg33 = SYOGEN(33)
        Sg34 = SYOGEN(34)
        Sg35 = SYOGEN(35)
        Sg36 = SYOGEN(36)
        Sg37 = SYOGEN(37)
        Sg38 = SYOGEN(38)
        Sg41 = SYOGEN(41)
        Sg42 = SYOGEN(42)
        Sg43 = SYOGEN(43)
        Sg44 = SYOGEN(44)
        Sg45 = SYOGEN(45)
        Sg46 = SYOGEN(46)
        Sg39 = SYOGEN(39)
        Sg40 = SYOGEN(40)
        Sg52 = SYOGEN(52)
        Sg53 = SYOGEN(53)
        Sg54 = SYOGEN(54)
        Sg55 = SYOGEN(55)
        Sg58 = SYOGEN(58)
        Sg59 = SYOGEN(59)
        Sg60 = SYOGEN(60)
        Sg61 = SYOGEN(61)
        Sg62 = SYOGEN(62)
        Sg63 = SYOGEN(63)
        Sg64 = SYOGEN(64)
        Sg65 = SYOGEN(65)
        Sg66 = SYOGEN(66)
        Sg67 = SYOGEN(67)
        Sg68 = SYOGEN(68)
        Sg69 = SYOGEN(69)
        Sg73 = SYOGEN(73)
        Sg71 = SYOGEN(71)
        Sg72 = SYOGEN(72)
        Sg56 = SYOGEN(56)
        Sg57 = SYOGEN(57)
        Sg77 = SYOGEN(77)
        Sg78 = SYOGEN(78)
        Sg79 = SYOGEN(79)
        Sg80 = SYOGEN(80)
        Sg81 = SYOGEN(81)
        Sg82 = SYOGEN(82)
        Sg83 = SYOGEN(83)
        Sg84 = SYOGEN(84)
        Sg85 = SYOGEN(85)
        Sg86 = SYOGEN(86)
        Sg87 = SYOGEN(87)
        Sg88 = SYOGEN(88)
        Sg89 = SYOGEN(89)
        Sg90 = SYOGEN(90)
        Sg91 = SYOGEN(91)
        Sg92 = SYOGEN(92)

        If 図解析図.Instance.RadioButton10.Checked = True Then
            Jxo = 0.0
            Jyo = 0.0
            Jzo = 0.0
        End If

        If 図解析図.Instance.RadioButton9.Checked = True Then
            Jxo = Sg17
            Jyo = 0.0
            Jzo = 0.0
        End If

        Jxor = Jxo
        Jyor = Jyo * Cos(Jangle3) - Jzo * Sin(Jangle3)
        Jzor = Jyo * Sin(Jangle3) + Jzo * Cos(Jangle3)
        Jxop = Jxor * Sin(Jangle1) + Jyor * Cos(Jangle1)
        Jyop = (Jxor * Cos(Jangle1) - Jyor * Sin(Jangle1)) * Sin(Jangle2) + Jzor * Cos(Jangle2)

        Jx0s = 80.0 * Dsp
        Jx0e = Jx0s
        Jy0s = 80.0 * Dsp
        Jy0e = Jy0s

        Jxpr = Jxp
        Jypr = Jyp * Cos(Jangle3) - Jzp * Sin(Jangle3)
        Jzpr = Jyp * Sin(Jangle3) + Jzp * Cos(Jangle3)
        Jxpp = Jxpr * Sin(Jangle1) + Jypr * Cos(Jangle1)
        Jypp = (Jxpr * Cos(Jangle1) - Jypr * Sin(Jangle1)) * Sin(Jangle2) + Jzpr * Cos(Jangle2)

        Jbri = CDbl(図解析図.Instance.TextBox18.Text)
        Jbr = Jbri * Jbr

        JPSEN = Jbr / Jbri
        Jbase = 50.0
        JPSEN = JPSEN * Sg11 / Jbase

        Dim Ixm As Integer
        Dim Iym As Integer

        ' The anchor pixel uses the same mapping as the other primitives, so text lines up with
        ' circles and lines drawn at the same model point.
        If Jview = 1 Then
            Ixm = CInt(Jx0e + Jbr * (Jxpp - Jxop))
            Iym = CInt(Jy0s - Jbr * (Jypp - Jyop))
            ' DrawString anchors the text's top-left corner. Adding Dsp = 2 pixels to y drops the
            ' label just below a marker centred on the same point.
            G1.DrawString(Jmoji, pfont, Brushes.Black, Ixm, CSng(Iym + Dsp))
            図解析図.Instance.Show()
            図解析図.Instance.BringToFront()
            図解析図.Instance.Refresh()
        End If

        ' View 2 draws the text on PictureBox24 without repainting the form.
        If Jview = 2 Then
            Ixm = CInt(Jx0e + Jbr * (Jxpp - Jxop))
            Iym = CInt(Jy0s - Jbr * (Jypp - Jyop))
            G2.DrawString(Jmoji, pfont, Brushes.Black, Ixm, CSng(Iym + Dsp))
        End If

        ' View 4 draws the text on PictureBox21.
        If Jview = 4 Then
            Ixm = CInt(Jx0e + Jbr * (Jxpp - Jxop))
            Iym = CInt(Jy0s - Jbr * (Jypp - Jyop))
            G3.DrawString(Jmoji, pfont, Brushes.Black, Ixm, CSng(Iym + Dsp))
        End If

        ' View 5 draws the text on PictureBox22.
        If Jview = 5 Then
            Ixm = CInt(Jx0e + Jbr * (Jxpp - Jxop))
            Iym = CInt(Jy0s - Jbr * (Jypp - Jyop))
            G4.DrawString(Jmoji, pfont, Brushes.Black, Ixm, CSng(Iym + Dsp))
        End If

        Jbr = Jbr / Jbri

        G1.Dispose()
        G2.Dispose()
        G3.Dispose()
        G4.Dispose()
        pfont.Dispose()

    End Sub

    ''' <summary>
    ''' Draws a cone surface as a wire frame. Its axis runs along local Z through (XENSUI(1), 0, 0),
    ''' its half-angle is XENSUI(0) in radians, it spans axial positions XENSUI(4) to XENSUI(5), and
    ''' its colour is XENSUI(9). The radius at axial position z is (z − Jzv)·tan(half-angle), so the
    ''' apex sits at z = Jzv. Slot 1 of 設定表示設定's 表示設定 array chooses generator lines (1) or rings
    ''' (2).
    ''' </summary>
    Public Sub 円錐(ByVal XENSUI As Double())

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim pfont As System.Drawing.Font
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Jdisp As Double
        Dim Jcolor As Single
        Dim Jpers As Single
        Dim JCONTOURM, JCONTOURP As Double
        Dim Jdiv1, Jdiv2 As Single
        Dim Jview, Dsp, Jbr, Jx0s, Jx0e, Jy0s, Jy0e As Double
        Dim Jdth1, Jdth2 As Single
        Dim JCONTOUR As Double
        Dim Jzs, Jst, Jed, Jze, Jth1s, Jth1e, Jth2s, Jth2e, Jb2, Jths, Jthe As Single

        Dim Sg1, Sg2, Sg3, Sg4, Sg11, Sg12, Sg13, Sg14, Sg15, Sg16, Sg17, Sg18, Sg19, Sg20 As Double
        Dim Sg31, Sg32, Sg33, Sg34, Sg35, Sg36, Sg37, Sg38, Sg39, Sg40, Sg41, Sg42, Sg43, Sg44, Sg45, Sg46 As Double
        Dim Sg52, Sg53, Sg54, Sg55, Sg56, Sg57, Sg58, Sg59, Sg60, Sg61, Sg62, Sg63, Sg64, Sg65, Sg66, Sg67, Sg68, Sg69 As Double
        Dim Sg71, Sg72, Sg73, Sg77, Sg78, Sg79, Sg80, Sg81, Sg82, Sg83, Sg84, Sg85, Sg86, Sg87, Sg88, Sg89, Sg90, Sg91, Sg92 As Double

        ' Index 0 is the half-angle, indices 1 to 3 the position, indices 4 and 5 the axial range,
        ' index 6 the tilt and index 9 the colour. All are narrowed to Single.
        Dim Jxp As Single = XENSUI(1)
        Dim Jyp As Single = XENSUI(2)
        Dim Jzp As Single = XENSUI(3)
        Dim Jrot As Single
        Dim Jalpha As Single = XENSUI(0)
        Jst = XENSUI(4)
        Jed = XENSUI(5)
        Jrot = XENSUI(6)
        Jcolor = XENSUI(9)
        ' Jpers is fixed at 0, so each piece is drawn full length.
        Jpers = 0

        Jview = CDbl(図解析図.Instance.TextBox20.Text)

        G1 = Graphics.FromImage(図解析図.Instance.PictureBox23.Image)
        G2 = Graphics.FromImage(図解析図.Instance.PictureBox24.Image)
        G3 = Graphics.FromImage(図解析図.Instance.PictureBox21.Image)
        G4 = Graphics.FromImage(図解析図.Instance.PictureBox22.Image)
        pfont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979
        '--------------------------------------------角度-----------------------------------------------
        Dim JXYX(60) As Double
        JXYX = ホーム.Instance.解析設定()
        JCONTOUR = JXYX(5)
        Dim HAGURUMA(60) As Double
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        JCONTOURM = HAGURUMA(11)
        JCONTOURP = HAGURUMA(21)
        Dim HYOJI(60) As Double
        ' The display mode decides which loop walks the axis and which walks round the cone.
        HYOJI = 設定表示設定.Instance.表示設定()
        Jdisp = HYOJI(1)
        Dim JXSET(60) As Double
        JXSET = 図解析図.Instance.座標基準()
        Dsp = JXSET(25)
        Jbr = JXSET(1)
        Jangle1 = JXSET(18)
        Jangle2 = JXSET(19)
        Jangle3 = JXSET(21)
        Jx0s = JXSET(26)
        Jx0e = JXSET(27)
        Jy0s = JXSET(28)
        Jy0e = JXSET(29)

        Dim SYOGEN(300) As Double
        SYOGEN = 設計諸元設計.Instance.諸元設計()
        Sg11 = SYOGEN(11)
        Sg1 = SYOGEN(1)
        Sg3 = SYOGEN(3)
        Sg4 = SYOGEN(4)
        Sg12 = SYOGEN(12)
        Sg13 = SYOGEN(13)
        Sg14 = SYOGEN(14)
        Sg15 = SYOGEN(15)
        Sg16 = SYOGEN(16)
        Sg17 = SYOGEN(17)
        Sg18 = SYOGEN(18)
        Sg19 = SYOGEN(19)
        Sg20 = SYOGEN(20)
        Sg2 = SYOGEN(2)
        Sg31 = SYOGEN(31)
        Sg32 = SYOGEN(32)
        Sg33 = SYOGEN(33)
        Sg34 = SYOGEN(34)
        Sg35 = SYOGEN(35)
        Sg36 = SYOGEN(36)
        Sg37 = SYOGEN(37)
        Sg38 = SYOGEN(38)
        Sg41 = SYOGEN(41)
        Sg42 = SYOGEN(42)
        Sg43 = SYOGEN(43)
        Sg44 = SYOGEN(44)
        Sg45 = SYOGEN(45)
        Sg46 = SYOGEN(46)
        Sg39 = SYOGEN(39)
        Sg40 = SYOGEN(40)
        Sg52 = SYOGEN(52)
        Sg53 = SYOGEN(53)
        Sg54 = SYOGEN(54)
        Sg55 = SYOGEN(55)
        Sg58 = SYOGEN(58)
        Sg59 = SYOGEN(59)
        Sg60 = SYOGEN(60)
        Sg61 = SYOGEN(61)
        Sg62 = SYOGEN(62)
        Sg63 = SYOGEN(63)
        Sg64 = SYOGEN(64)
        Sg65 = SYOGEN(65)
        Sg66 = SYOGEN(66)
        Sg67 = SYOGEN(67)
        Sg68 = SYOGEN(68)
        Sg69 = SYOGEN(69)
        Sg73 = SYOGEN(73)
        Sg71 = SYOGEN(71)
        Sg72 = SYOGEN(72)
        Sg56 = SYOGEN(56)
        Sg57 = SYOGEN(57)
        Sg77 = SYOGEN(77)
        Sg78 = SYOGEN(78)
        Sg79 = SYOGEN(79)
        Sg80 = SYOGEN(80)
        Sg81 = SYOGEN(81)
        Sg82 = SYOGEN(82)
        Sg83 = SYOGEN(83)
        Sg84 = SYOGEN(84)
        Sg85 = SYOGEN(85)
        Sg86 = SYOGEN(86)
        Sg87 = SYOGEN(87)
        Sg88 = SYOGEN(88)
        Sg89 = SYOGEN(89)
        Sg90 = SYOGEN(90)
        Sg91 = SYOGEN(91)
        Sg92 = SYOGEN(92)

        ' The same position rule as in 軸円 applies: x = 0 forces no tilt, and x = Sg11 forces the
        ' S2 tilt Sg1, overriding XENSUI(6).
        If Jxp = 0 Then Jrot = 0
        If Jxp = Sg11 Then Jrot = Sg1

        Dim Ja, Jbri, Jb As Double
        Dim Jxs2, Jxe2, Jxe5, Jxs5, Jxs1, Jxe1 As Single
        Dim Jxe, Jxe3 As Double
        Dim Jxe4 As Single
        Dim Jdx, Jxs, Jxs3 As Double
        Dim Jxs4 As Single
        Dim Jxo, Jxor As Double
        Dim Jys2, Jye2, Jye5, Jys5, Jys1, Jye1 As Single
        Dim Jye, Jye3 As Double
        Dim Jye4 As Single
        Dim Jyv, Jys, Jys3 As Double
        Dim Jys4, Jxsp, Jxep As Single
        Dim Jxq1, Jxq2, Jxop, Jyo, Jyor As Double
        Dim Jzs2, Jze2, Jze5, Jzs5, Jzs1, Jze1 As Single
        Dim Jze0, Jze3 As Double
        Dim Jze4 As Single
        Dim Jzv, Jzs0, Jzs3 As Double
        Dim Jzs4, Jysp, Jyep As Single
        Dim Jyq1, Jyq2, Jyop, Jzo, Jzor As Double
        Dim Ix1, Ix2, Ix3, Ix4, Iy1, Iy2, Iy3, Iy4 As Integer

        ' Mode 1 draws four generator lines: the outer loop takes quarter turns from 0 to 2π, and
        ' the inner loop walks the axial range in 50 pieces. Mode 2 draws rings at the two ends:
        ' the outer loop takes z = Jst, then Jed in one full-range step, and the inner loop goes
        ' round in 50 chords. Only these two modes set the loop bounds and steps.
        Select Case Jdisp
            Case 1
                Jdiv1 = 4
                Jdiv2 = 50
                Jth1s = 0
                Jth1e = 6.28316
                Jdth1 = (Jth1e - Jth1s) / Jdiv1
                Jth2s = Jst
                Jth2e = Jed
                Jdth2 = (Jth2e - Jth2s) / Jdiv2
            Case 2
                Jdiv1 = 1
                Jdiv2 = 50
                Jth1s = Jst
                Jth1e = Jed
                Jdth1 = (Jth1e - Jth1s) / Jdiv1
                Jth2s = 0
                Jth2e = 6.28316
                Jdth2 = (Jth2e - Jth2s) / Jdiv2
        End Select

        ' The 1.001 factor keeps the final value despite Single rounding. In mode 1 the angles run
        ' 0, 1.57079, 3.14158, 4.71237 and 6.28316, so the first generator line is drawn twice. In
        ' mode 2, with Jed not negative, both the Jst and Jed rings are drawn.
        For Ja = Jth1s To Jth1e * 1.001 Step Jdth1
            ' The inner loop makes 50 pieces; the 0.999 margin works as in 軸円, so the last piece
            ' ends at the range end without a 51st.
            For Jb = Jth2s To Jth2e - Jdth2 * 0.999 Step Jdth2
                Jb2 = Jb + Jdth2
                ' The loop variables are mapped onto the geometry. Mode 1 fixes the angle and
                ' steps z, giving pieces of one generator line. Mode 2 fixes z and steps the
                ' angle, giving chords of one ring.
                Select Case Jdisp
                    Case 1
                        Jths = Ja
                        Jthe = Ja
                        Jzs = Jb
                        Jze = Jb2
                    Case 2
                        Jzs = Ja
                        Jze = Ja
                        Jths = Jb
                        Jthe = Jb2
                End Select

                Jdx = Jxp - Jxp
                ' Jzv is the z component of (Jyp, Jzp) after rotation by Jrot. It sets the apex
                ' position along the axis, and that is the only use of Jyp and Jzp.
                Jyv = Jyp * Cos(Jrot) - Jzp * Sin(Jrot)
                Jzv = Jyp * Sin(Jrot) + Jzp * Cos(Jrot)
                Jxs = (Jzs - Jzv) * Tan(Jalpha) * Cos(Jths)
                Jys = (Jzs - Jzv) * Tan(Jalpha) * Sin(Jths)
                Jzs0 = Jzs
                Jxe = (Jze - Jzv) * Tan(Jalpha) * Cos(Jthe)
                Jye = (Jze - Jzv) * Tan(Jalpha) * Sin(Jthe)
                Jze0 = Jze

                Jxs1 = Jxp + Jxs
                Jys1 = Jys * Cos(Jrot) + Jzs0 * Sin(Jrot)
                Jzs1 = -Jys * Sin(Jrot) + Jzs0 * Cos(Jrot)
                Jxe1 = Jxp + Jxe
                Jye1 = Jye * Cos(Jrot) + Jze0 * Sin(Jrot)
                Jze1 = -Jye * Sin(Jrot) + Jze0 * Cos(Jrot)

                Jxs2 = Jxs1
                Jys2 = Jys1 * Cos(Jangle3) - Jzs1 * Sin(Jangle3)
                Jzs2 = Jys1 * Sin(Jangle3) + Jzs1 * Cos(Jangle3)
                Jxe2 = Jxe1
                Jye2 = Jye1 * Cos(Jangle3) - Jze1 * Sin(Jangle3)
                Jze2 = Jye1 * Sin(Jangle3) + Jze1 * Cos(Jangle3)

                Jdx = Jxp - Jxp
                Jyv = Jyp * Cos(Jrot) - Jzp * Sin(Jrot)
                Jzv = Jyp * Sin(Jrot) + Jzp * Cos(Jrot)
                ' The ring angle is measured from Jangle1, so in mode 1 the four generator lines
                ' keep fixed positions relative to the view azimuth rather than to the model. A
                ' radius of (z − Jzv)·tan α means z = Jzv + 10 with α ≈ 0.7854 gives a radius of
                ' about 10.
                Jxs3 = (Jzs - Jzv) * Tan(Jalpha) * Cos(Jths - Jangle1)
                Jys3 = (Jzs - Jzv) * Tan(Jalpha) * Sin(Jths - Jangle1)
                ' z stays the absolute axial position; only the radius is measured from the apex.
                Jzs3 = Jzs
                Jxe3 = (Jze - Jzv) * Tan(Jalpha) * Cos(Jthe - Jangle1)
                Jye3 = (Jze - Jzv) * Tan(Jalpha) * Sin(Jthe - Jangle1)
                Jze3 = Jze

                ' The offset points are tilted about X by Jrot in the same sense as in 軸円, and
                ' shifted to x = Jxp.
                Jxs4 = Jxp + Jxs3
                Jys4 = Jys3 * Cos(Jrot) + Jzs3 * Sin(Jrot)
                Jzs4 = -Jys3 * Sin(Jrot) + Jzs3 * Cos(Jrot)
                Jxe4 = Jxp + Jxe3
                Jye4 = Jye3 * Cos(Jrot) + Jze3 * Sin(Jrot)
                Jze4 = -Jye3 * Sin(Jrot) + Jze3 * Cos(Jrot)

                ' The shared view rotation about X by Jangle3 is applied to both ends of the
                ' piece.
                Jxs5 = Jxs4
                Jys5 = Jys4 * Cos(Jangle3) - Jzs4 * Sin(Jangle3)
                Jzs5 = Jys4 * Sin(Jangle3) + Jzs4 * Cos(Jangle3)
                Jxe5 = Jxe4
                Jye5 = Jye4 * Cos(Jangle3) - Jze4 * Sin(Jangle3)
                Jze5 = Jye4 * Sin(Jangle3) + Jze4 * Cos(Jangle3)

                ' The final projection step gives screen-plane values, which feed the pixel
                ' mapping below.
                Jxsp = Jxs5 * Sin(Jangle1) + Jys5 * Cos(Jangle1)
                Jysp = (Jxs5 * Cos(Jangle1) - Jys5 * Sin(Jangle1)) * Sin(Jangle2) + Jzs5 * Cos(Jangle2)
                Jxep = Jxe5 * Sin(Jangle1) + Jye5 * Cos(Jangle1)
                Jyep = (Jxe5 * Cos(Jangle1) - Jye5 * Sin(Jangle1)) * Sin(Jangle2) + Jze5 * Cos(Jangle2)

                ' The origin is re-evaluated for every piece from the radio buttons, giving the
                ' same value throughout one call.
                If 図解析図.Instance.RadioButton10.Checked = True Then
                    Jxo = 0.0
                    Jyo = 0.0
                    Jzo = 0.0
                End If

                If 図解析図.Instance.RadioButton9.Checked = True Then
                    Jxo = Sg17
                    Jyo = 0.0
                    Jzo = 0.0
                End If

                Jxor = Jxo
                Jyor = Jyo * Cos(Jangle3) - Jzo * Sin(Jangle3)
                Jzor = Jyo * Sin(Jangle3) + Jzo * Cos(Jangle3)
                Jxop = Jxor * Sin(Jangle1) + Jyor * Cos(Jangle1)
                Jyop = (Jxor * Cos(Jangle1) - Jyor * Sin(Jangle1)) * Sin(Jangle2) + Jzor * Cos(Jangle2)

                Jx0s = 80.0 * Dsp
                Jx0e = Jx0s
                Jy0s = 80.0 * Dsp
                Jy0e = Jy0s

                ' The zoom is applied per piece and undone at the bottom of the inner loop. The
                ' division there keeps Jbr from compounding across the 50 to 250 pieces drawn.
                Jbri = CDbl(図解析図.Instance.TextBox18.Text)
                Jbr = Jbri * Jbr

                If Jview = 1 Then
                    ' The first two corners give the drawn piece. The mapping matches 線画, and the
                    ' Jpers terms are zero here.
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    ' Colour codes 0 to 5 map to black, blue, green, cyan, red and magenta, and
                    ' any other code is drawn black.
                    If Jcolor = 0 Then
                        G1.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G1.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G1.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G1.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G1.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G1.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G1.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 2 draws the same piece on PictureBox24.
                If Jview = 2 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G2.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G2.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G2.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G2.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G2.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G2.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G2.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 4 draws the same piece on PictureBox21.
                If Jview = 4 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G3.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G3.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G3.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G3.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G3.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G3.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G3.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 5 draws the same piece on PictureBox22.
                If Jview = 5 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G4.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G4.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G4.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G4.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G4.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G4.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G4.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' Restores the unzoomed scale before the next piece. Removing this would multiply
                ' the zoom once per piece.
                Jbr = Jbr / Jbri
            Next
        Next

        G1.Dispose()
        G2.Dispose()
        G3.Dispose()
        G4.Dispose()
        pfont.Dispose()

    End Sub

    ''' <summary>
    ''' Draws a cylinder wire frame of radius XENTOU(3) around the local Z axis through (XENTOU(1),
    ''' 0, 0), from z = XENTOU(4) to XENTOU(5), in colour XENTOU(9). It is tilted about X by
    ''' XENTOU(2) unless the position rule overrides that. Mode 1 draws axial lines at quarter
    ''' turns, and mode 2 draws end rings of 50 chords. The form is refreshed after each outer step.
    ''' </summary>
    Public Sub 円筒(ByVal XENTOU As Double())

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim pfont As System.Drawing.Font
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Jdisp As Double
        Dim Jcolor As Single
        Dim Jpers As Single
        Dim JCONTOURM, JCONTOURP As Double
        Dim Jdiv1, Jdiv2 As Single
        Dim Jview, Dsp, Jbr, Jx0s, Jx0e, Jy0s, Jy0e As Double
        Dim Jdth1, Jdth2 As Single
        Dim JCONTOUR As Double
        Dim Jzs, Jrad, Jst, Jed, Jze, Jth1s, Jth1e, Jth2s, Jth2e, Jb2, Jths, Jthe As Single

        Dim Sg1, Sg2, Sg3, Sg4, Sg11, Sg12, Sg13, Sg14, Sg15, Sg16, Sg17, Sg18, Sg19, Sg20 As Double
        Dim Sg31, Sg32, Sg33, Sg34, Sg35, Sg36, Sg37, Sg38, Sg39, Sg40, Sg41, Sg42, Sg43, Sg44, Sg45, Sg46 As Double
        Dim Sg52, Sg53, Sg54, Sg55, Sg56, Sg57, Sg58, Sg59, Sg60, Sg61, Sg62, Sg63, Sg64, Sg65, Sg66, Sg67, Sg68, Sg69 As Double
        Dim Sg71, Sg72, Sg73, Sg77, Sg78, Sg79, Sg80, Sg81, Sg82, Sg83, Sg84, Sg85, Sg86, Sg87, Sg88, Sg89, Sg90, Sg91, Sg92 As Double

        ' Index 1 is the x position, index 2 the tilt, index 3 the radius, indices 4 and 5 the
        ' axial range, and index 9 the colour code.
        Dim Jxp As Single = XENTOU(1)
        Dim Jrot As Single = XENTOU(2)
        Jrad = XENTOU(3)
        Jst = XENTOU(4)
        Jed = XENTOU(5)
        Jcolor = XENTOU(9)
        Jpers = 0

        Jview = CDbl(図解析図.Instance.TextBox20.Text)

        G1 = Graphics.FromImage(図解析図.Instance.PictureBox23.Image)
        G2 = Graphics.FromImage(図解析図.Instance.PictureBox24.Image)
        G3 = Graphics.FromImage(図解析図.Instance.PictureBox21.Image)
        G4 = Graphics.FromImage(図解析図.Instance.PictureBox22.Image)
        pfont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979
        '--------------------------------------------角度-----------------------------------------------
        Dim JXYX(60) As Double
        JXYX = ホーム.Instance.解析設定()
        JCONTOUR = JXYX(5)
        Dim HAGURUMA(60) As Double
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        JCONTOURM = HAGURUMA(11)
        JCONTOURP = HAGURUMA(21)
        Dim HYOJI(60) As Double
        HYOJI = 設定表示設定.Instance.表示設定()
        ' Slot 1 of the 表示設定 array selects mode 1 (lines along the axis) or mode 2 (rings at each
        ' end).
        Jdisp = HYOJI(1)
        Dim JXSET(60) As Double
        JXSET = 図解析図.Instance.座標基準()
        Dsp = JXSET(25)
        Jbr = JXSET(1)
        Jangle1 = JXSET(18)
        Jangle2 = JXSET(19)
        Jangle3 = JXSET(21)
        Jx0s = JXSET(26)
        Jx0e = JXSET(27)
        Jy0s = JXSET(28)
        Jy0e = JXSET(29)

        Dim SYOGEN(300) As Double
        SYOGEN = 設計諸元設計.Instance.諸元設計()
        Sg11 = SYOGEN(11)
        Sg1 = SYOGEN(1)
        Sg3 = SYOGEN(3)
        Sg4 = SYOGEN(4)
        Sg12 = SYOGEN(12)
        Sg13 = SYOGEN(13)
        Sg14 = SYOGEN(14)
        Sg15 = SYOGEN(15)
        Sg16 = SYOGEN(16)
        Sg17 = SYOGEN(17)
        Sg18 = SYOGEN(18)
        Sg19 = SYOGEN(19)
        Sg20 = SYOGEN(20)
        Sg2 = SYOGEN(2)
        Sg31 = SYOGEN(31)
        Sg32 = SYOGEN(32)
        Sg33 = SYOGEN(33)
        Sg34 = SYOGEN(34)
        Sg35 = SYOGEN(35)
        Sg36 = SYOGEN(36)
        Sg37 = SYOGEN(37)
        Sg38 = SYOGEN(38)
        Sg41 = SYOGEN(41)
        Sg42 = SYOGEN(42)
        Sg43 = SYOGEN(43)
        Sg44 = SYOGEN(44)
        Sg45 = SYOGEN(45)
        Sg46 = SYOGEN(46)
        Sg39 = SYOGEN(39)
        Sg40 = SYOGEN(40)
        Sg52 = SYOGEN(52)
        Sg53 = SYOGEN(53)
        Sg54 = SYOGEN(54)
        Sg55 = SYOGEN(55)
        Sg58 = SYOGEN(58)
        Sg59 = SYOGEN(59)
        Sg60 = SYOGEN(60)
        Sg61 = SYOGEN(61)
        Sg62 = SYOGEN(62)
        Sg63 = SYOGEN(63)
        Sg64 = SYOGEN(64)
        Sg65 = SYOGEN(65)
        Sg66 = SYOGEN(66)
        Sg67 = SYOGEN(67)
        Sg68 = SYOGEN(68)
        Sg69 = SYOGEN(69)
        Sg73 = SYOGEN(73)
        Sg71 = SYOGEN(71)
        Sg72 = SYOGEN(72)
        Sg56 = SYOGEN(56)
        Sg57 = SYOGEN(57)
        Sg77 = SYOGEN(77)
        Sg78 = SYOGEN(78)
        Sg79 = SYOGEN(79)
        Sg80 = SYOGEN(80)
        Sg81 = SYOGEN(81)
        Sg82 = SYOGEN(82)
        Sg83 = SYOGEN(83)
        Sg84 = SYOGEN(84)
        Sg85 = SYOGEN(85)
        Sg86 = SYOGEN(86)
        Sg87 = SYOGEN(87)
        Sg88 = SYOGEN(88)
        Sg89 = SYOGEN(89)
        Sg90 = SYOGEN(90)
        Sg91 = SYOGEN(91)
        Sg92 = SYOGEN(92)

        ' The position rule matches 軸円 and 円錐: a cylinder at x = 0 is untilted, and one at x =
        ' Sg11 takes Sg1.
        If Jxp = 0 Then Jrot = 0
        If Jxp = Sg11 Then Jrot = Sg1

        Dim Ja, Jbri, Jb As Double
        Dim Jxs2, Jxe2, Jxe5, Jxs5, Jxs1, Jxe1 As Single
        Dim Jxe, Jxe3 As Double
        Dim Jxe4 As Single
        Dim Jxs, Jxs3 As Double
        Dim Jxs4 As Single
        Dim Jxo, Jxor As Double
        Dim Jys2, Jye2, Jye5, Jys5, Jys1, Jye1 As Single
        Dim Jye, Jye3 As Double
        Dim Jye4 As Single
        Dim Jys, Jys3 As Double
        Dim Jys4, Jxsp, Jxep As Single
        Dim Jxq1, Jxq2, Jxop, Jyo, Jyor As Double
        Dim Jzs2, Jze2, Jze5, Jzs5, Jzs1, Jze1 As Single
        Dim Jze0, Jze3 As Double
        Dim Jze4 As Single
        Dim Jzs0, Jzs3 As Double
        Dim Jzs4, Jysp, Jyep As Single
        Dim Jyq1, Jyq2, Jyop, Jzo, Jzor As Double
        Dim Ix1, Ix2, Ix3, Ix4, Iy1, Iy2, Iy3, Iy4 As Integer

        ' The loop bounds follow the same pattern as in 円錐. Mode 1 takes four quarter turns of
        ' angle over 50 axial pieces, and mode 2 takes two axial positions over 50 angular chords.
        Select Case Jdisp
            Case 1
                Jdiv1 = 4
                Jdiv2 = 50
                Jth1s = 0
                Jth1e = 6.28316
                Jdth1 = (Jth1e - Jth1s) / Jdiv1
                Jth2s = Jst
                Jth2e = Jed
                Jdth2 = (Jth2e - Jth2s) / Jdiv2
            Case 2
                Jdiv1 = 1
                Jdiv2 = 50
                Jth1s = Jst
                Jth1e = Jed
                Jdth1 = (Jth1e - Jth1s) / Jdiv1
                Jth2s = 0
                Jth2e = 6.28316
                Jdth2 = (Jth2e - Jth2s) / Jdiv2
        End Select

        ' The outer loop's 1.001 margin keeps its final value. In mode 1 that repeats the line at
        ' angle 0; in mode 2 it includes the Jed ring when Jed is not negative.
        For Ja = Jth1s To Jth1e * 1.001 Step Jdth1
            For Jb = Jth2s To Jth2e - Jdth2 * 0.999 Step Jdth2
                Jb2 = Jb + Jdth2
                ' Mode 1 fixes the angle and steps z, and mode 2 fixes z and steps the angle,
                ' exactly as for the cone.
                Select Case Jdisp
                    Case 1
                        Jths = Ja
                        Jthe = Ja
                        Jzs = Jb
                        Jze = Jb2
                    Case 2
                        Jzs = Ja
                        Jze = Ja
                        Jths = Jb
                        Jthe = Jb2
                End Select

                Jxs = Jrad * Cos(Jths)
                Jys = Jrad * Sin(Jths)
                Jzs0 = Jzs
                Jxe = Jrad * Cos(Jthe)
                Jye = Jrad * Sin(Jthe)
                Jze0 = Jze

                Jxs1 = Jxp + Jxs
                Jys1 = Jys * Cos(Jrot) + Jzs0 * Sin(Jrot)
                Jzs1 = -Jys * Sin(Jrot) + Jzs0 * Cos(Jrot)
                Jxe1 = Jxp + Jxe
                Jye1 = Jye * Cos(Jrot) + Jze0 * Sin(Jrot)
                Jze1 = -Jye * Sin(Jrot) + Jze0 * Cos(Jrot)

                Jxs2 = Jxs1
                Jys2 = Jys1 * Cos(Jangle3) - Jzs1 * Sin(Jangle3)
                Jzs2 = Jys1 * Sin(Jangle3) + Jzs1 * Cos(Jangle3)
                Jxe2 = Jxe1
                Jye2 = Jye1 * Cos(Jangle3) - Jze1 * Sin(Jangle3)
                Jze2 = Jye1 * Sin(Jangle3) + Jze1 * Cos(Jangle3)

                ' With a constant radius, the drawn points are (Jxp + r·cos(θ − Jangle1), r·sin(θ
                ' − Jangle1), z). Measuring from Jangle1 keeps the four mode-1 lines fixed
                ' relative to the view azimuth.
                Jxs3 = Jrad * Cos(Jths - Jangle1)
                Jys3 = Jrad * Sin(Jths - Jangle1)
                Jzs3 = Jzs
                Jxe3 = Jrad * Cos(Jthe - Jangle1)
                Jye3 = Jrad * Sin(Jthe - Jangle1)
                Jze3 = Jze

                ' The points are tilted about X by Jrot and shifted along X by Jxp before the view
                ' rotation.
                Jxs4 = Jxp + Jxs3
                Jys4 = Jys3 * Cos(Jrot) + Jzs3 * Sin(Jrot)
                Jzs4 = -Jys3 * Sin(Jrot) + Jzs3 * Cos(Jrot)
                Jxe4 = Jxp + Jxe3
                Jye4 = Jye3 * Cos(Jrot) + Jze3 * Sin(Jrot)
                Jze4 = -Jye3 * Sin(Jrot) + Jze3 * Cos(Jrot)

                Jxs5 = Jxs4
                Jys5 = Jys4 * Cos(Jangle3) - Jzs4 * Sin(Jangle3)
                Jzs5 = Jys4 * Sin(Jangle3) + Jzs4 * Cos(Jangle3)
                Jxe5 = Jxe4
                Jye5 = Jye4 * Cos(Jangle3) - Jze4 * Sin(Jangle3)
                Jze5 = Jye4 * Sin(Jangle3) + Jze4 * Cos(Jangle3)

                ' The shared projection puts the pieces in the same frame as the axes drawn by
                ' 座標Ｃ.
                Jxsp = Jxs5 * Sin(Jangle1) + Jys5 * Cos(Jangle1)
                Jysp = (Jxs5 * Cos(Jangle1) - Jys5 * Sin(Jangle1)) * Sin(Jangle2) + Jzs5 * Cos(Jangle2)
                Jxep = Jxe5 * Sin(Jangle1) + Jye5 * Cos(Jangle1)
                Jyep = (Jxe5 * Cos(Jangle1) - Jye5 * Sin(Jangle1)) * Sin(Jangle2) + Jze5 * Cos(Jangle2)

                If 図解析図.Instance.RadioButton10.Checked = True Then
                    Jxo = 0.0
                    Jyo = 0.0
                    Jzo = 0.0
                End If

                If 図解析図.Instance.RadioButton9.Checked = True Then
                    Jxo = Sg17
                    Jyo = 0.0
                    Jzo = 0.0
                End If

                Jxor = Jxo
                Jyor = Jyo * Cos(Jangle3) - Jzo * Sin(Jangle3)
                Jzor = Jyo * Sin(Jangle3) + Jzo * Cos(Jangle3)
                Jxop = Jxor * Sin(Jangle1) + Jyor * Cos(Jangle1)
                Jyop = (Jxor * Cos(Jangle1) - Jyor * Sin(Jangle1)) * Sin(Jangle2) + Jzor * Cos(Jangle2)

                Jx0s = 80.0 * Dsp
                Jx0e = Jx0s
                Jy0s = 80.0 * Dsp
                Jy0e = Jy0s

                ' The zoom is applied per piece and divided out at the bottom of the inner loop,
                ' so the scale stays fixed for the whole cylinder.
                Jbri = CDbl(図解析図.Instance.TextBox18.Text)
                Jbr = Jbri * Jbr

                ' The pixel mapping and colour choice match 円錐. The Jpers terms are zero, so each
                ' piece is drawn whole.
                If Jview = 1 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G1.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G1.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G1.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G1.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G1.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G1.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G1.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 2 draws the piece on PictureBox24.
                If Jview = 2 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G2.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G2.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G2.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G2.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G2.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G2.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G2.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 4 draws the piece on PictureBox21.
                If Jview = 4 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G3.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G3.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G3.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G3.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G3.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G3.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G3.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 5 draws the piece on PictureBox22.
                If Jview = 5 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G4.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G4.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G4.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G4.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G4.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G4.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G4.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' Restores the unzoomed scale before the next piece, so repeated passes do not
                ' multiply the zoom.
                Jbr = Jbr / Jbri
            Next
            図解析図.Instance.Refresh()
        Next

        G1.Dispose()
        G2.Dispose()
        G3.Dispose()
        G4.Dispose()
        pfont.Dispose()

    End Sub

    ''' <summary>
    ''' Draws a flat annulus wire frame in the plane z = XENBAN(3), centred at x = XENBAN(1), with
    ''' radii from XENBAN(4) to XENBAN(5), in colour XENBAN(9). Mode 1 draws radial spokes at
    ''' quarter turns, and mode 2 draws circles at the inner and outer radius. No tilt is read from
    ''' the array: Jrot starts at 0 and becomes Sg1 only when the disc sits at x = Sg11.
    ''' </summary>
    Public Sub 円板(ByVal XENBAN As Double())

        Dim Jangle1 As Double
        Dim Jangle2 As Double
        Dim Jangle3 As Double
        Dim pfont As System.Drawing.Font
        Dim G1 As Graphics
        Dim G2 As Graphics
        Dim G3 As Graphics
        Dim G4 As Graphics
        Dim Jdisp As Double
        Dim Jcolor As Single
        Dim Jpers As Single
        Dim JCONTOURM, JCONTOURP As Double
        Dim Jdiv1, Jdiv2 As Single
        Dim Jview, Dsp, Jbr, Jx0s, Jx0e, Jy0s, Jy0e As Double
        Dim Jdth1, Jdth2 As Single
        Dim JCONTOUR As Double
        Dim Jrs, Jthick, Jst, Jed, Jre, Jth1s, Jth1e, Jth2s, Jth2e, Jb2, Jths, Jthe As Single
        Dim Jrot As Single

        Dim Sg1, Sg2, Sg3, Sg4, Sg11, Sg12, Sg13, Sg14, Sg15, Sg16, Sg17, Sg18, Sg19, Sg20 As Double
        Dim Sg31, Sg32, Sg33, Sg34, Sg35, Sg36, Sg37, Sg38, Sg39, Sg40, Sg41, Sg42, Sg43, Sg44, Sg45, Sg46 As Double
        Dim Sg52, Sg53, Sg54, Sg55, Sg56, Sg57, Sg58, Sg59, Sg60, Sg61, Sg62, Sg63, Sg64, Sg65, Sg66, Sg67, Sg68, Sg69 As Double
        Dim Sg71, Sg72, Sg73, Sg77, Sg78, Sg79, Sg80, Sg81, Sg82, Sg83, Sg84, Sg85, Sg86, Sg87, Sg88, Sg89, Sg90, Sg91, Sg92 As Double

        ' Index 1 is the x position, index 3 the plane height, indices 4 and 5 the radius range,
        ' and index 9 the colour. Index 2 is not read.
        Dim Jxp As Single = XENBAN(1)
        Jthick = XENBAN(3)
        Jst = XENBAN(4)
        Jed = XENBAN(5)
        Jcolor = XENBAN(9)
        Jpers = 0

        Jview = CDbl(図解析図.Instance.TextBox20.Text)

        G1 = Graphics.FromImage(図解析図.Instance.PictureBox23.Image)
        G2 = Graphics.FromImage(図解析図.Instance.PictureBox24.Image)
        G3 = Graphics.FromImage(図解析図.Instance.PictureBox21.Image)
        G4 = Graphics.FromImage(図解析図.Instance.PictureBox22.Image)
        pfont = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979
        '--------------------------------------------角度-----------------------------------------------
        Dim JXYX(60) As Double
        JXYX = ホーム.Instance.解析設定()
        JCONTOUR = JXYX(5)
        Dim HAGURUMA(60) As Double
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        JCONTOURM = HAGURUMA(11)
        JCONTOURP = HAGURUMA(21)
        Dim HYOJI(60) As Double
        HYOJI = 設定表示設定.Instance.表示設定()
        ' Slot 1 of the 表示設定 array chooses spokes (1) or rings (2).
        Jdisp = HYOJI(1)
        Dim JXSET(60) As Double
        JXSET = 図解析図.Instance.座標基準()
        Dsp = JXSET(25)
        Jbr = JXSET(1)
        Jangle1 = JXSET(18)
        Jangle2 = JXSET(19)
        Jangle3 = JXSET(21)
        Jx0s = JXSET(26)
        Jx0e = JXSET(27)
        Jy0s = JXSET(28)
        Jy0e = JXSET(29)

        Dim SYOGEN(300) As Double
        SYOGEN = 設計諸元設計.Instance.諸元設計()
        Sg11 = SYOGEN(11)
        Sg1 = SYOGEN(1)
        Sg3 = SYOGEN(3)
        Sg4 = SYOGEN(4)
        Sg12 = SYOGEN(12)
        Sg13 = SYOGEN(13)
        Sg14 = SYOGEN(14)
        Sg15 = SYOGEN(15)
        Sg16 = SYOGEN(16)
        Sg17 = SYOGEN(17)
        Sg18 = SYOGEN(18)
        Sg19 = SYOGEN(19)
        Sg20 = SYOGEN(20)
        Sg2 = SYOGEN(2)
        Sg31 = SYOGEN(31)
        Sg32 = SYOGEN(32)
        Sg33 = SYOGEN(33)
        Sg34 = SYOGEN(34)
        Sg35 = SYOGEN(35)
        Sg36 = SYOGEN(36)
        Sg37 = SYOGEN(37)
        Sg38 = SYOGEN(38)
        Sg41 = SYOGEN(41)
        Sg42 = SYOGEN(42)
        Sg43 = SYOGEN(43)
        Sg44 = SYOGEN(44)
        Sg45 = SYOGEN(45)
        Sg46 = SYOGEN(46)
        Sg39 = SYOGEN(39)
        Sg40 = SYOGEN(40)
        Sg52 = SYOGEN(52)
        Sg53 = SYOGEN(53)
        Sg54 = SYOGEN(54)
        Sg55 = SYOGEN(55)
        Sg58 = SYOGEN(58)
        Sg59 = SYOGEN(59)
        Sg60 = SYOGEN(60)
        Sg61 = SYOGEN(61)
        Sg62 = SYOGEN(62)
        Sg63 = SYOGEN(63)
        Sg64 = SYOGEN(64)
        Sg65 = SYOGEN(65)
        Sg66 = SYOGEN(66)
        Sg67 = SYOGEN(67)
        Sg68 = SYOGEN(68)
        Sg69 = SYOGEN(69)
        Sg73 = SYOGEN(73)
        Sg71 = SYOGEN(71)
        Sg72 = SYOGEN(72)
        Sg56 = SYOGEN(56)
        Sg57 = SYOGEN(57)
        Sg77 = SYOGEN(77)
        Sg78 = SYOGEN(78)
        Sg79 = SYOGEN(79)
        Sg80 = SYOGEN(80)
        Sg81 = SYOGEN(81)
        Sg82 = SYOGEN(82)
        Sg83 = SYOGEN(83)
        Sg84 = SYOGEN(84)
        Sg85 = SYOGEN(85)
        Sg86 = SYOGEN(86)
        Sg87 = SYOGEN(87)
        Sg88 = SYOGEN(88)
        Sg89 = SYOGEN(89)
        Sg90 = SYOGEN(90)
        Sg91 = SYOGEN(91)
        Sg92 = SYOGEN(92)

        ' With Jrot defaulting to 0, only the x = Sg11 test can tilt the disc, giving it the same
        ' Sg1 tilt as the S2 axis.
        If Jxp = 0 Then Jrot = 0
        If Jxp = Sg11 Then Jrot = Sg1

        Dim Ja, Jbri, Jb As Double
        Dim Jxs2, Jxe2, Jxe5, Jxs5, Jxs1, Jxe1 As Single
        Dim Jxe, Jxe3 As Double
        Dim Jxe4 As Single
        Dim Jxs, Jxs3 As Double
        Dim Jxs4 As Single
        Dim Jxo, Jxor As Double
        Dim Jys2, Jye2, Jye5, Jys5, Jys1, Jye1 As Single
        Dim Jye, Jye3 As Double
        Dim Jye4 As Single
        Dim Jys, Jys3 As Double
        Dim Jys4, Jxsp, Jxep As Single
        Dim Jxq1, Jxq2, Jxop, Jyo, Jyor As Double
        Dim Jzs2, Jze2, Jze5, Jzs5, Jzs1, Jze1 As Single
        Dim Jze0, Jze3 As Double
        Dim Jze4 As Single
        Dim Jzs0, Jzs3 As Double
        Dim Jzs4, Jysp, Jyep As Single
        Dim Jyq1, Jyq2, Jyop, Jzo, Jzor As Double
        Dim Ix1, Ix2, Ix3, Ix4, Iy1, Iy2, Iy3, Iy4 As Integer

        ' Here the range Jst to Jed is a radius range. Mode 1 steps the radius in 50 pieces at
        ' four fixed angles, and mode 2 steps the angle in 50 chords at the two radii.
        Select Case Jdisp
            Case 1
                Jdiv1 = 4
                Jdiv2 = 50
                Jth1s = 0
                Jth1e = 6.28316
                Jdth1 = (Jth1e - Jth1s) / Jdiv1
                Jth2s = Jst
                Jth2e = Jed
                Jdth2 = (Jth2e - Jth2s) / Jdiv2
            Case 2
                Jdiv1 = 1
                Jdiv2 = 50
                Jth1s = Jst
                Jth1e = Jed
                Jdth1 = (Jth1e - Jth1s) / Jdiv1
                Jth2s = 0
                Jth2e = 6.28316
                Jdth2 = (Jth2e - Jth2s) / Jdiv2
        End Select

        ' The 1.001 margin keeps the final outer value. In mode 1 that redraws the spoke at angle
        ' 0; in mode 2 it includes the outer ring when Jed is not negative.
        For Ja = Jth1s To Jth1e * 1.001 Step Jdth1
            For Jb = Jth2s To Jth2e - Jdth2 * 0.999 Step Jdth2
                Jb2 = Jb + Jdth2
                ' Mode 1 fixes the angle and steps the radius from Jb to Jb2, giving spoke pieces.
                ' Mode 2 fixes the radius and steps the angle, giving ring chords.
                Select Case Jdisp
                    Case 1
                        Jths = Ja
                        Jthe = Ja
                        Jrs = Jb
                        Jre = Jb2
                    Case 2
                        Jrs = Ja
                        Jre = Ja
                        Jths = Jb
                        Jthe = Jb2
                End Select

                If Jxp = 0 Then Sg1 = 0.0

                Jxs = Jrs * Cos(Jths)
                Jys = Jrs * Sin(Jths)
                Jzs0 = Jthick
                Jxe = Jre * Cos(Jthe)
                Jye = Jre * Sin(Jthe)
                Jze0 = Jthick

                Jxs1 = Jxp + Jxs
                Jys1 = Jys * Cos(Jrot) + Jzs0 * Sin(Jrot)
                Jzs1 = -Jys * Sin(Jrot) + Jzs0 * Cos(Jrot)
                Jxe1 = Jxp + Jxe
                Jye1 = Jye * Cos(Jrot) + Jze0 * Sin(Jrot)
                Jze1 = -Jye * Sin(Jrot) + Jze0 * Cos(Jrot)

                Jxs2 = Jxs1
                Jys2 = Jys1 * Cos(Jangle3) - Jzs1 * Sin(Jangle3)
                Jzs2 = Jys1 * Sin(Jangle3) + Jzs1 * Cos(Jangle3)
                Jxe2 = Jxe1
                Jye2 = Jye1 * Cos(Jangle3) - Jze1 * Sin(Jangle3)
                Jze2 = Jye1 * Sin(Jangle3) + Jze1 * Cos(Jangle3)

                ' The disc points are measured from Jangle1, so mode-1 spokes keep fixed positions
                ' relative to the view azimuth. For example, radius 5 at θ = Jangle1 gives local
                ' point (Jxp + 5, 0, Jthick).
                Jxs3 = Jrs * Cos(Jths - Jangle1)
                Jys3 = Jrs * Sin(Jths - Jangle1)
                ' Every point shares the plane height Jthick before the tilt, so an untilted disc
                ' lies flat at z = Jthick.
                Jzs3 = Jthick
                Jxe3 = Jre * Cos(Jthe - Jangle1)
                Jye3 = Jre * Sin(Jthe - Jangle1)
                Jze3 = Jthick

                ' The tilt about X by Jrot and the shift to x = Jxp are applied as for the
                ' cylinder.
                Jxs4 = Jxp + Jxs3
                Jys4 = Jys3 * Cos(Jrot) + Jzs3 * Sin(Jrot)
                Jzs4 = -Jys3 * Sin(Jrot) + Jzs3 * Cos(Jrot)
                Jxe4 = Jxp + Jxe3
                Jye4 = Jye3 * Cos(Jrot) + Jze3 * Sin(Jrot)
                Jze4 = -Jye3 * Sin(Jrot) + Jze3 * Cos(Jrot)

                Jxs5 = Jxs4
                Jys5 = Jys4 * Cos(Jangle3) - Jzs4 * Sin(Jangle3)
                Jzs5 = Jys4 * Sin(Jangle3) + Jzs4 * Cos(Jangle3)
                Jxe5 = Jxe4
                Jye5 = Jye4 * Cos(Jangle3) - Jze4 * Sin(Jangle3)
                Jze5 = Jye4 * Sin(Jangle3) + Jze4 * Cos(Jangle3)

                ' The shared projection to the screen plane is applied to both ends of the piece.
                Jxsp = Jxs5 * Sin(Jangle1) + Jys5 * Cos(Jangle1)
                Jysp = (Jxs5 * Cos(Jangle1) - Jys5 * Sin(Jangle1)) * Sin(Jangle2) + Jzs5 * Cos(Jangle2)
                Jxep = Jxe5 * Sin(Jangle1) + Jye5 * Cos(Jangle1)
                Jyep = (Jxe5 * Cos(Jangle1) - Jye5 * Sin(Jangle1)) * Sin(Jangle2) + Jze5 * Cos(Jangle2)

                If 図解析図.Instance.RadioButton10.Checked = True Then
                    Jxo = 0.0
                    Jyo = 0.0
                    Jzo = 0.0
                End If

                If 図解析図.Instance.RadioButton9.Checked = True Then
                    Jxo = Sg17
                    Jyo = 0.0
                    Jzo = 0.0
                End If

                Jxor = Jxo
                Jyor = Jyo * Cos(Jangle3) - Jzo * Sin(Jangle3)
                Jzor = Jyo * Sin(Jangle3) + Jzo * Cos(Jangle3)
                Jxop = Jxor * Sin(Jangle1) + Jyor * Cos(Jangle1)
                Jyop = (Jxor * Cos(Jangle1) - Jyor * Sin(Jangle1)) * Sin(Jangle2) + Jzor * Cos(Jangle2)

                Jx0s = 80.0 * Dsp
                Jx0e = Jx0s
                Jy0s = 80.0 * Dsp
                Jy0e = Jy0s

                ' The zoom is applied per piece and undone at the bottom of the inner loop,
                ' keeping one scale for the whole disc.
                Jbri = CDbl(図解析図.Instance.TextBox18.Text)
                Jbr = Jbri * Jbr

                ' The pixel mapping and colour codes match the other solid primitives. The Jpers
                ' terms are zero.
                If Jview = 1 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G1.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G1.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G1.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G1.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G1.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G1.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G1.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 2 draws the piece on PictureBox24.
                If Jview = 2 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G2.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G2.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G2.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G2.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G2.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G2.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G2.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 4 draws the piece on PictureBox21.
                If Jview = 4 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G3.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G3.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G3.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G3.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G3.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G3.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G3.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' View 5 draws the piece on PictureBox22.
                If Jview = 5 Then
                    Ix1 = CInt(Jx0e + Jbr * (Jxsp - Jxop))
                    Iy1 = CInt(Jy0s - Jbr * (Jysp - Jyop))
                    Ix2 = CInt(Jx0e + Jbr * (Jxep - Jxop) - Jbr * (Jxep - Jxsp) * Jpers)
                    Iy2 = CInt(Jy0s - Jbr * (Jyep - Jyop) + Jbr * (Jyep - Jysp) * Jpers)
                    Ix3 = CInt(Jx0e + Jbr * (Jxq1 - Jxop))
                    Iy3 = CInt(Jy0s - Jbr * (Jyq1 - Jyop))
                    Ix4 = CInt(Jx0e + Jbr * (Jxq2 - Jxop) - Jbr * (Jxq2 - Jxsp) * Jpers)
                    Iy4 = CInt(Jy0s - Jbr * (Jyq2 - Jyop) + Jbr * (Jyq2 - Jysp) * Jpers)
                    If Jcolor = 0 Then
                        G4.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 1 Then
                        G4.DrawLine(Pens.Blue, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 2 Then
                        G4.DrawLine(Pens.Green, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 3 Then
                        G4.DrawLine(Pens.Cyan, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 4 Then
                        G4.DrawLine(Pens.Red, Ix1, Iy1, Ix2, Iy2)
                    ElseIf Jcolor = 5 Then
                        G4.DrawLine(Pens.Magenta, Ix1, Iy1, Ix2, Iy2)
                    Else
                        G4.DrawLine(Pens.Black, Ix1, Iy1, Ix2, Iy2)
                    End If
                End If

                ' Restores the unzoomed scale so the next piece starts from the value 座標基準
                ' supplied.
                Jbr = Jbr / Jbri
            Next
        Next

        G1.Dispose()
        G2.Dispose()
        G3.Dispose()
        G4.Dispose()
        pfont.Dispose()

    End Sub

End Class
