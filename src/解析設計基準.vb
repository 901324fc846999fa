''' <summary>
''' A form with no controls of its own, like 解析歯面基準: ホーム's mode 4 creates it and calls
''' 設計基準コントロール, which draws the design reference on 図解析図.
''' </summary>
Public Class 解析設計基準
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the design reference in the frame 歯面基準 uses for the tooth-surface reference, but
    ''' without the turn by the pressure angle: the design reference plane (a square of side
    ''' 諸元(11) through the design reference point P, tilted by the helix angle 諸元(14)), the
    ''' pitch line through P, the tooth normal through P at the pressure angle 諸元(99) to it, and
    ''' the pitch cylinder of radius 諸元(17), where 歯面基準 draws the base cylinder of radius
    ''' 諸元(17)·cos(pressure angle). To these it adds what 図解析図's legend lists for 設計基準: the
    ''' design reference point P, the gear centre line through P, the relative velocity line through
    ''' P (in the pitch plane, parallel to the gear axes), the pitch circles in Z = 0 and the pitch
    ''' cylinder of gear 2 about (centre distance, 0). Each goes in the legend's colour (図解析図.線画:
    ''' 0 black, 1 blue, 2 green, 3 cyan, 4 red, 5 magenta).
    ''' </summary>
    Sub 設計基準コントロール()
        Dim 諸元() As Double = 設計諸元設計.Instance.諸元設計()
        Dim 寸法 As Double = 諸元(11) / 2
        Dim ねじれ角 As Double = 諸元(14)
        Dim 圧力角 As Double = 諸元(99)
        ' Start and end of each line in the local frame (X, Y, Z): the four edges of the plane, the
        ' pitch line and the tooth normal.
        Dim 線(,) As Double = {{0, 寸法, 寸法, 0, -寸法, 寸法}, {0, -寸法, 寸法, 0, -寸法, -寸法},
                              {0, -寸法, -寸法, 0, 寸法, -寸法}, {0, 寸法, -寸法, 0, 寸法, 寸法},
                              {0, -寸法, 0, 0, 寸法, 0},
                              {寸法 * Math.Sin(圧力角), -寸法 * Math.Cos(圧力角), 0, -寸法 * Math.Sin(圧力角), 寸法 * Math.Cos(圧力角), 0}}
        ' 設計基準面 magenta, the pitch line on the pitch plane cyan, 歯面法線 red.
        Dim 色() As Double = {5, 5, 5, 5, 3, 4}
        For k = 0 To 5
            Dim 要素名(30) As Double
            For p = 0 To 1
                Dim X As Double = 線(k, 3 * p)
                Dim Y As Double = 線(k, 3 * p + 1) * Math.Cos(ねじれ角) - 線(k, 3 * p + 2) * Math.Sin(ねじれ角)
                Dim Z As Double = 線(k, 3 * p + 1) * Math.Sin(ねじれ角) + 線(k, 3 * p + 2) * Math.Cos(ねじれ角)
                ' The matrix is stored column by column in 58 to 66, and the origin in 93 to 95.
                要素名(3 * p) = 諸元(58) * X + 諸元(61) * Y + 諸元(64) * Z + 諸元(93)
                要素名(3 * p + 1) = 諸元(59) * X + 諸元(62) * Y + 諸元(65) * Z + 諸元(94)
                要素名(3 * p + 2) = 諸元(60) * X + 諸元(63) * Y + 諸元(66) * Z + 諸元(95)
            Next
            要素名(7) = 色(k)
            図解析図.Instance.線画(要素名)
        Next
        ' P (93 to 95) as a small black cross, the gear centre line (magenta) from the centre of gear 1
        ' to that of gear 2, and the relative velocity line (blue) through P along Z.
        Dim 中心距離 As Double = 諸元(11)
        Dim 点 As Double = 寸法 / 10
        Dim 直線(,) As Double = {{0, -点, 0, 0, 点, 0, 0}, {0, 0, -点, 0, 0, 点, 0},
                                {-諸元(93), 0, 0, 中心距離 - 諸元(93), 0, 0, 5},
                                {0, 0, -寸法, 0, 0, 寸法, 1}}
        For k = 0 To 3
            Dim 要素名(30) As Double
            For i = 0 To 5
                要素名(i) = 直線(k, i) + 諸元(93 + i Mod 3)
            Next
            要素名(7) = 直線(k, 6)
            図解析図.Instance.線画(要素名)
        Next
        ' The pitch circles of gear 1 (about the origin) and gear 2 (about (中心距離, 0)) in Z = 0, black,
        ' in 72 segments as 設計外形 draws its circles.
        Dim 円(,) As Double = {{0, 諸元(17)}, {中心距離, 中心距離 - 諸元(17)}}
        For k = 0 To 1
            For i = 1 To 72
                Dim 線分(30) As Double
                線分(0) = 円(k, 0) + 円(k, 1) * Math.Cos(Math.PI * i / 36)
                線分(1) = 円(k, 1) * Math.Sin(Math.PI * i / 36)
                線分(3) = 円(k, 0) + 円(k, 1) * Math.Cos(Math.PI * (i - 1) / 36)
                線分(4) = 円(k, 1) * Math.Sin(Math.PI * (i - 1) / 36)
                図解析図.Instance.線画(線分)
            Next
        Next
        ' The pitch cylinders with their generatrices: gear 1 blue, gear 2 green.
        For k = 0 To 1
            Dim 円筒(30) As Double
            円筒(1) = 円(k, 0)
            円筒(3) = 円(k, 1)
            円筒(4) = -諸元(31) / 2
            円筒(5) = 諸元(31) / 2
            円筒(9) = k + 1
            図解析図.Instance.円筒(円筒)
        Next
    End Sub

End Class
