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
    ''' 諸元(17)·cos(pressure angle).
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
            要素名(7) = 1
            図解析図.Instance.線画(要素名)
        Next
        Dim 円筒(30) As Double
        円筒(3) = 諸元(17)
        円筒(4) = -諸元(31) / 2
        円筒(5) = 諸元(31) / 2
        円筒(9) = 1
        図解析図.Instance.円筒(円筒)
    End Sub

End Class
