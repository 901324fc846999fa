''' <summary>
''' A form with no controls of its own, like 解析歯面基準: ホーム's mode 32 creates it and calls
''' 外形コントロール, which draws the outline of the gear pair on 図解析図.
''' </summary>
Public Class 設計外形
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the tip, pitch, base and root circles of gear 1 about the origin and of gear 2 about
    ''' (centre distance, 0) in the plane Z = 0, each as 72 segments through 図解析図.線画. The radii
    ''' come from 諸元設計: centre distance 11, pitch radius of gear 1 17, transverse pressure angle
    ''' 99, tip and root radii 132 and 137 (gear 1) and 238 and 243 (gear 2). Gear 1 is drawn blue and
    ''' gear 2 green, the colours of 図解析図's legend for 外形; the 基準ラック black along the common
    ''' tangent through P (X = pitch radius of gear 1).
    ''' </summary>
    Sub 外形コントロール()
        Dim 諸元() As Double = 設計諸元設計.Instance.諸元設計()
        Dim 中心距離 As Double = 諸元(11)
        Dim ピッチ円半径1 As Double = 諸元(17)
        Dim ピッチ円半径2 As Double = 中心距離 - ピッチ円半径1
        Dim 圧力角 As Double = 諸元(99)
        Dim 円(,) As Double = {{0, 諸元(132)}, {0, ピッチ円半径1}, {0, ピッチ円半径1 * Math.Cos(圧力角)}, {0, 諸元(137)},
                              {中心距離, 諸元(238)}, {中心距離, ピッチ円半径2}, {中心距離, ピッチ円半径2 * Math.Cos(圧力角)}, {中心距離, 諸元(243)}}
        Dim pai As Double = 3.14159265358979
        For k = 0 To 7
            For i = 1 To 72
                Dim 線(45) As Double
                線(0) = 円(k, 0) + 円(k, 1) * Math.Cos(pai * i / 36)
                線(1) = 円(k, 1) * Math.Sin(pai * i / 36)
                線(3) = 円(k, 0) + 円(k, 1) * Math.Cos(pai * (i - 1) / 36)
                線(4) = 円(k, 1) * Math.Sin(pai * (i - 1) / 36)
                線(7) = If(k < 4, 1, 2)
                線(8) = 1
                図解析図.Instance.線画(線)
            Next
        Next
        ' 基準ラック in black (colour 0): straight-sided teeth of the transverse pitch π m / cos βP
        ' (module 20, βP 14) and pressure angle 99, tips 基本諸元(33) toward gear 1 and roots (34)
        ' toward gear 2, and the pitch line on the common tangent through P, three pitches either side.
        Dim 基本() As Double = 設計基本諸元設計.Instance.基本諸元()
        Dim ピッチ As Double = pai * 諸元(20) / Math.Cos(諸元(14))
        Dim 歯先 As Double = 基本(33) * Math.Abs(Math.Tan(圧力角))
        Dim 歯元 As Double = 基本(34) * Math.Abs(Math.Tan(圧力角))
        Dim ラック(,) As Double = {{ピッチ円半径1 + 基本(34), -ピッチ / 4 - 歯元}, {ピッチ円半径1 - 基本(33), -ピッチ / 4 + 歯先},
                                  {ピッチ円半径1 - 基本(33), ピッチ / 4 - 歯先}, {ピッチ円半径1 + 基本(34), ピッチ / 4 + 歯元},
                                  {ピッチ円半径1 + 基本(34), 3 * ピッチ / 4 - 歯元}, {ピッチ円半径1, -ピッチ / 2}, {ピッチ円半径1, ピッチ / 2}}
        For n = -3 To 3
            For Each j In {0, 1, 2, 3, 5}
                Dim 線(45) As Double
                線(0) = ラック(j, 0)
                線(1) = n * ピッチ + ラック(j, 1)
                線(3) = ラック(j + 1, 0)
                線(4) = n * ピッチ + ラック(j + 1, 1)
                図解析図.Instance.線画(線)
            Next
        Next
    End Sub

End Class
