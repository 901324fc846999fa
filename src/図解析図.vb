Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    Private Shared _instance As 図解析図
    Public Shared ReadOnly Property Instance() As 図解析図
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.図解析図
                _instance.MdiParent = MDIParent1
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    Private Shared ReadOnly 色() As Pen = {Pens.Black, Pens.Blue, Pens.Green, Pens.Cyan, Pens.Red, Pens.Magenta}

    ''' <summary>
    ''' 解析図（PictureBox1 平面図、2 正面図、3 右側面図、4 斜視図）の座標基準。図解析図Ｃ・Ｃ２と同じ並びで、
    ''' 1 が尺度（2 × 50 / 軸間距離 の画素/mm）、18, 19, 21 が視点の角度 (rad)、25 が単位 2、26～29 が図の原点。
    ''' </summary>
    Public Function 座標基準() As Double()
        Dim X(60) As Double
        X(25) = 2.0
        X(2) = 1.0
        X(1) = X(25) * 50.0 / CDbl(設計基本諸元設計.Instance.TextBox4.Text)
        X(18) = 1.57079 * CDbl(設定表示設定.Instance.TextBox8.Text) / 90.0
        X(19) = -1.57079 * CDbl(設定表示設定.Instance.TextBox13.Text) / 90.0
        X(21) = 1.57079 * CDbl(設定表示設定.Instance.TextBox9.Text) / 90.0
        X(26) = 80.0 * X(25)
        X(27) = X(26) + 80.0 * X(25)
        X(28) = X(26)
        X(29) = X(27)
        Return X
    End Function

    ''' <summary>
    ''' 模型の点 p(i0), p(i0 + 1), p(i0 + 2) の、PictureBox1～4 での画素位置。尺度は座標基準に倍率 (TextBox1) を掛けたもの、
    ''' 原点はセンタが基準点Ｐ (RadioButton2) なら X = 諸元(17)、歯車中心なら 0。Y と Z は X 軸回りに 座標基準(21) 回す。
    ''' </summary>
    Private Function 図点(ByVal p() As Double, ByVal i0 As Integer) As PointF()
        Dim K() As Double = 座標基準()
        Dim s As Double = K(1) * CDbl(TextBox1.Text)
        Dim x As Double = p(i0)
        If RadioButton2.Checked Then x -= 設計諸元設計.Instance.諸元設計()(17)
        Dim y As Double = p(i0 + 1) * Math.Cos(K(21)) - p(i0 + 2) * Math.Sin(K(21))
        Dim z As Double = p(i0 + 1) * Math.Sin(K(21)) + p(i0 + 2) * Math.Cos(K(21))
        Dim xp As Double = x * Math.Sin(K(18)) + y * Math.Cos(K(18))
        Dim yp As Double = (x * Math.Cos(K(18)) - y * Math.Sin(K(18))) * Math.Sin(K(19)) + z * Math.Cos(K(19))
        Dim c As Single = K(26)
        Return {New PointF(c + s * x, c - s * y), New PointF(c + s * x, c - s * z), New PointF(c + s * y, c - s * z), New PointF(c + s * xp, c - s * yp)}
    End Function

    ''' <summary>
    ''' 四つの図の画像（ホームが用意したもの）に描く。片当たり（ホームのクラウニング RadioButton26、片当たり歯面 RadioButton28）は
    ''' 片当たりコントロールが選ぶ解析図１のタブの四つ (PictureBox13～16)、他は解析図の四つ。描いた図は再描画を待たせる
    ''' （呼び出し側の 図解析図.Refresh は Mono ではフォームと直下のコントロールしか描き直さない）。
    ''' </summary>
    Private Sub 描く(ByVal 描画 As Action(Of Graphics, Integer))
        Dim 図() As PictureBox = If(ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked, {PictureBox13, PictureBox14, PictureBox15, PictureBox16}, {PictureBox1, PictureBox2, PictureBox3, PictureBox4})
        For i As Integer = 0 To 3
            Using g As Graphics = Graphics.FromImage(図(i).Image)
                描画(g, i)
            End Using
            図(i).Invalidate()
        Next
    End Sub

    ''' <summary>
    ''' 図を表示して、原点から X, Y, Z の軸（画面上 96 画素）を四つの図に描く。
    ''' </summary>
    Public Sub 座標コントロール()
        Show()
        Dim L As Double = 0.6 * 座標基準()(26) / (座標基準()(1) * CDbl(TextBox1.Text))
        Dim 軸 As Double() = {0, 0, 0, L, 0, 0, 0, L, 0, 0, 0, L}
        Dim o() As PointF = 図点(軸, 0)
        For n As Integer = 1 To 3
            Dim e() As PointF = 図点(軸, 3 * n)
            Dim 名 As String = "XYZ".Substring(n - 1, 1)
            描く(Sub(g, i)
                   g.DrawLine(Pens.Black, o(i), e(i))
                   g.DrawString(名, Font, Brushes.Black, e(i))
               End Sub)
        Next
    End Sub

    ''' <summary>
    ''' 点 XSEN(0～2) から点 XSEN(3～5) への線分を四つの図に描く。色は XSEN(7)（0 黒、1 青、2 緑、3 水色、4 赤、5 紫）。
    ''' </summary>
    Public Sub 線画(ByVal XSEN As Double())
        Dim a() As PointF = 図点(XSEN, 0)
        Dim b() As PointF = 図点(XSEN, 3)
        Dim 線色 As Pen = If(XSEN(7) >= 0 And XSEN(7) <= 5, 色(CInt(XSEN(7))), Pens.Black)
        描く(Sub(g, i) g.DrawLine(線色, a(i), b(i)))
    End Sub

    ''' <summary>
    ''' 歯車２の座標（接触面等が相手歯車へ写す座標：X は軸間距離 諸元(11) から逆向き、Y は反転、X 軸回りに 諸元(1)）の点
    ''' p(k～k + 2)（k は 始め の各々）を、同じ写像（二度写すと元に戻る）で歯車１の座標に戻した p の写し。
    ''' </summary>
    Private Function 歯車１へ(ByVal p() As Double, ByVal ParamArray 始め() As Integer) As Double()
        Dim 諸元() As Double = 設計諸元設計.Instance.諸元設計()
        Dim q() As Double = CType(p.Clone(), Double())
        For Each k As Integer In 始め
            q(k) = -p(k) + 諸元(11)
            q(k + 1) = -p(k + 1) * Math.Cos(諸元(1)) + p(k + 2) * Math.Sin(諸元(1))
            q(k + 2) = p(k + 1) * Math.Sin(諸元(1)) + p(k + 2) * Math.Cos(諸元(1))
        Next
        Return q
    End Function

    ''' <summary>
    ''' 歯車２の座標の線分・円（並びと色は 線画・円 と同じ）を、歯車１へ 戻して描く。
    ''' </summary>
    Public Sub 線画Ｂ(ByVal XSEN As Double())
        線画(歯車１へ(XSEN, 0, 3))
    End Sub

    Public Sub 円Ｂ(ByVal XEN As Double())
        円(歯車１へ(XEN, 0))
    End Sub

    ''' <summary>
    ''' 中心 XEN(0～2)、半径 XEN(3) の円を四つの図に描く。XEN(10) が 1 なら半径は単位 2 画素の数、他は mm。色は XEN(4)。
    ''' </summary>
    Public Sub 円(ByVal XEN As Double())
        Dim c() As PointF = 図点(XEN, 0)
        Dim r As Single = If(XEN(10) = 1, XEN(3) * 座標基準()(25), XEN(3) * 座標基準()(1) * CDbl(TextBox1.Text))
        Dim 線色 As Pen = If(XEN(4) >= 0 And XEN(4) <= 5, 色(CInt(XEN(4))), Pens.Black)
        描く(Sub(g, i) g.DrawEllipse(線色, c(i).X - r, c(i).Y - r, 2 * r, 2 * r))
    End Sub

    ''' <summary>
    ''' 円錐面（半角 XENSUI(0)、X 位置 XENSUI(1)、頂点を決める点 XENSUI(2), (3)、軸範囲 XENSUI(4)～(5)、傾き XENSUI(6)）を線分で描く。
    ''' </summary>
    Public Sub 円錐(ByVal XENSUI As Double())
        Dim 頂点 As Double = XENSUI(2) * Math.Sin(XENSUI(6)) + XENSUI(3) * Math.Cos(XENSUI(6))
        図特性図3.回転面(Function(h) (h - 頂点) * Math.Tan(XENSUI(0)), XENSUI(1), XENSUI(6), XENSUI(4), XENSUI(5), 0, AddressOf 線画)
    End Sub

    ''' <summary>
    ''' 円筒面（半径 XENTOU(3)、X 方向のずれ XENTOU(1)、X 軸回りの回転 XENTOU(2)、軸範囲 XENTOU(4)～(5)、色 XENTOU(9)（図解析図Ｃ・Ｃ２ の 円筒 と同じ））を線分で描く。
    ''' </summary>
    Public Sub 円筒(ByVal XENTOU As Double())
        図特性図3.回転面(Function(h) XENTOU(3), XENTOU(1), XENTOU(2), XENTOU(4), XENTOU(5), XENTOU(9), AddressOf 線画)
    End Sub

    ''' <summary>
    ''' 歯車２の座標の円筒・円錐（並びは 円筒・円錐 と同じ）を、線画Ｂ で歯車１の座標に戻して描く。
    ''' </summary>
    Public Sub 円筒Ｂ(ByVal XENTOU As Double())
        図特性図3.回転面(Function(h) XENTOU(3), XENTOU(1), XENTOU(2), XENTOU(4), XENTOU(5), XENTOU(9), AddressOf 線画Ｂ)
    End Sub

    Public Sub 円錐Ｂ(ByVal XENSUI As Double())
        Dim 頂点 As Double = XENSUI(2) * Math.Sin(XENSUI(6)) + XENSUI(3) * Math.Cos(XENSUI(6))
        図特性図3.回転面(Function(h) (h - 頂点) * Math.Tan(XENSUI(0)), XENSUI(1), XENSUI(6), XENSUI(4), XENSUI(5), 0, AddressOf 線画Ｂ)
    End Sub

End Class
