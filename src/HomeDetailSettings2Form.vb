''' <summary>
''' Converts a gear pair's tooth-profile modification and crowning values between analysis
''' parameters, design parameters and drawing values, writing each result into this form's text
''' boxes. Every conversion reads its inputs from text boxes, including basic-design fields on
''' 設計基本諸元設計 and one option on 設定表示設定. The button handlers chain conversions so that each later step
''' reads boxes an earlier step has just filled. Paired arrays hold gear 1's box at index 0 and gear
''' 2's at index 1, and the helpers take gear number 1 or 2. A single instance is kept through
''' Instance and shown inside MDIParent1.
''' </summary>
Public Class HomeDetailSettings2Form

    '「シングルトン」インスタンスプロパティ(インスタンスがない場合はインスタンス生成,ある場合は既存のインスタンスを利用)
    Private Shared _instance As HomeDetailSettings2Form

    Public Shared ReadOnly Property Instance() As HomeDetailSettings2Form
        Get
            ' A new form is taken whenever none exists yet or the held one has been disposed, for
            ' example after the window was closed.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.HomeDetailSettings2Form
                'インスタンスの所有者をmdi1にする(インスタンス生成時に所有者を指定)
                _instance.MdiParent = MDIParent1
            End If
            Return _instance
        End Get
    End Property

    ' 歯形修正の諸元は歯車１，２の組で持つ．解析諸元はモジュールを単位とする係数と修正角，
    ' 設計諸元は mm 単位の修正高さ（歯先円から半径方向）・歯先の修正量・円弧半径，
    ' 設計図は修正開始直径・修正量 [μm]・円弧半径で表す．
    ' 解析（歯形修正・接触）が読む円弧半径 [mm] は TextBox21，TextBox17（円弧半径係数 × 修正始点のインボリュート歯形曲率半径）．
    ' クラウニングは歯幅 b（TextBox12）上で，クラウニング量 c と曲率半径 R が c = b^2 / (8R) で結ばれる．
    ' 曲率半径 0 はクラウニングなし（曲率 0）を表す．

    Private Function 値(ByVal 欄 As TextBox) As Double
        ' Val reads only the leading number and always uses '.' as the decimal separator, so blank
        ' or non-numeric text gives 0 and "12abc" gives 12.
        Return Val(欄.Text)
    End Function

    ''' <summary>
    ''' Rounding to 9 decimals keeps μm-scale values through round trips while trimming
    ''' floating-point noise.
    ''' </summary>
    Private Sub 書込(ByVal 欄 As TextBox, ByVal 数値 As Double)
        欄.Text = CStr(Math.Round(数値, 9))
    End Sub

    ''' <summary>
    ''' Zero radius maps to zero curvature, and 曲率半径 maps zero back to zero, so "no crowning" passes
    ''' through sums and splits unchanged.
    ''' </summary>
    Private Function 曲率(ByVal 半径 As Double) As Double
        If 半径 = 0 Then Return 0
        Return 1 / 半径
    End Function

    Private Function 曲率半径(ByVal 曲率値 As Double) As Double
        If 曲率値 = 0 Then Return 0
        Return 1 / 曲率値
    End Function

    ' 正面圧力角 αt（ラジアン）．設計基本諸元設計の TextBox2 が歯直角圧力角，TextBox6 がねじれ角 βP [deg]．
    Private Function 正面圧力角() As Double
        Dim αn As Double = Val(設計基本諸元設計.Instance.TextBox2.Text) * Math.PI / 180
        Dim β As Double = Val(設計基本諸元設計.Instance.TextBox6.Text) * Math.PI / 180
        ' For example, αn = 20° and β = 0 give αt = 20°.
        Return Math.Atan(Math.Tan(αn) / Math.Cos(β))
    End Function

    ' ピッチ平面上の変位を基礎平面（作用平面）の歯面法線方向へ移す係数 cosαt・cosβb．
    ' 基礎平面上の曲率半径 = ピッチ平面上の曲率半径 / 係数．
    Private Function 基礎平面係数() As Double
        Dim αt As Double = 正面圧力角()
        Dim β As Double = Val(設計基本諸元設計.Instance.TextBox6.Text) * Math.PI / 180
        Dim βb As Double = Math.Atan(Math.Tan(β) * Math.Cos(αt))
        ' With β = 0, βb is 0 and the factor is just cos αt, so αn = 20° gives about 0.9397.
        Return Math.Cos(αt) * Math.Cos(βb)
    End Function

    Private Function モジュール() As Double
        Return Val(設計基本諸元設計.Instance.TextBox8.Text)
    End Function

    ' 歯車１のピッチ円半径は TextBox7，歯車２は軸間 TextBox4 − TextBox7．
    Private Function ピッチ円半径(ByVal 歯車 As Integer) As Double
        If 歯車 = 1 Then Return Val(設計基本諸元設計.Instance.TextBox7.Text)
        ' For example, a centre distance of 50 with r1 = 20 gives gear 2 a radius of 30.
        Return Val(設計基本諸元設計.Instance.TextBox4.Text) - Val(設計基本諸元設計.Instance.TextBox7.Text)
    End Function

    ' 歯先円半径は解析歯形修正と同じ式で求める（設定表示設定の RadioButton41 では係数の項を除く）．
    Private Function 歯先円半径(ByVal 歯車 As Integer) As Double
        Dim m As Double = モジュール()
        Dim 係数 As Double
        If 歯車 = 1 Then
            係数 = Val(設計基本諸元設計.Instance.TextBox16.Text) + Val(設計基本諸元設計.Instance.TextBox14.Text)
        Else
            係数 = Val(設計基本諸元設計.Instance.TextBox15.Text) + Val(設計基本諸元設計.Instance.TextBox13.Text)
        End If
        If 設定表示設定.Instance.RadioButton41.Checked Then
            Return ピッチ円半径(歯車) + m
        End If
        ' For example, r = 20, m = 2 and a coefficient sum of 0.5 give 23. With RadioButton41 on,
        ' the result is 22.
        Return ピッチ円半径(歯車) + m + 係数 * m
    End Function

    ' 修正始点（歯先から半径方向に 高さ）でのインボリュート歯形曲率半径（正面）．
    Private Function インボリュート曲率半径(ByVal 歯車 As Integer, ByVal 高さ As Double) As Double
        Dim rs As Double = 歯先円半径(歯車) - 高さ
        Dim rb As Double = ピッチ円半径(歯車) * Math.Cos(正面圧力角())
        ' The base radius is the pitch radius times cos αt. Math.Max returns 0 when the start
        ' circle lies inside the base circle. For example, rs = 23 and rb ≈ 18.79 give about
        ' 13.26.
        Return Math.Sqrt(Math.Max(0, rs * rs - rb * rb))
    End Function

    ' 修正開始点から歯先までのかみあい長さ（作用線上）．
    Private Function 修正かみあい長さ(ByVal 歯車 As Integer, ByVal 修正高さ As Double) As Double
        ' A height of 0 gives length 0, so the linear modification amount is also 0.
        Return インボリュート曲率半径(歯車, 0) - インボリュート曲率半径(歯車, 修正高さ)
    End Function

    '---------------------------------------------------------------- 歯形修正

    ' 修正開始直径 = 2 × (歯先円半径 − 修正高さ)．修正高さ 0（修正なし）は開始直径 0 で表す．
    Private Function 開始直径(ByVal ra As Double, ByVal 高さ As Double) As Double
        ' Because of this sentinel, a height of 0 becomes a drawing diameter of 0, and 修正高さ turns
        ' it back into 0.
        If 高さ = 0 Then Return 0
        Return 2 * (ra - 高さ)
    End Function

    Private Function 修正高さ(ByVal ra As Double, ByVal 直径 As Double) As Double
        If 直径 = 0 Then Return 0
        Return ra - 直径 / 2
    End Function

    Public Sub 修正歯形設計諸元()
        歯形修正解析諸元から設計諸元へ()
        歯形修正設計諸元から設計図へ()
    End Sub

    Public Sub 歯形修正解析諸元から設計諸元へ()
        Dim m As Double = モジュール()
        Dim 直線係数() As TextBox = {TextBox42, TextBox41}
        Dim 修正角() As TextBox = {TextBox20, TextBox22}
        Dim 円弧係数() As TextBox = {TextBox24, TextBox23}
        Dim 円弧半径係数() As TextBox = {TextBox76, TextBox77}
        Dim 直線高さ() As TextBox = {TextBox169, TextBox168}
        Dim 直線修正量() As TextBox = {TextBox167, TextBox166}
        Dim 円弧高さ() As TextBox = {TextBox165, TextBox163}
        Dim 円弧半径() As TextBox = {TextBox188, TextBox187}
        Dim 解析円弧半径() As TextBox = {TextBox21, TextBox17}
        For i As Integer = 0 To 1
            ' The height is coefficient × m, so 0.5 × 2 gives 1 mm. The amount is the contact
            ' length from the start point to the tip times tan of the modification angle.
            Dim h As Double = 値(直線係数(i)) * m
            書込(直線高さ(i), h)
            書込(直線修正量(i), 修正かみあい長さ(i + 1, h) * Math.Tan(値(修正角(i)) * Math.PI / 180))
            書込(円弧高さ(i), 値(円弧係数(i)) * m)
            書込(円弧半径(i), 値(円弧半径係数(i)) * インボリュート曲率半径(i + 1, 値(円弧係数(i)) * m))
            書込(解析円弧半径(i), 値(円弧半径(i)))
        Next
    End Sub

    Public Sub 歯形修正設計諸元から解析諸元へ()
        Dim m As Double = モジュール()
        Dim 直線係数() As TextBox = {TextBox42, TextBox41}
        Dim 修正角() As TextBox = {TextBox20, TextBox22}
        Dim 円弧係数() As TextBox = {TextBox24, TextBox23}
        Dim 円弧半径係数() As TextBox = {TextBox76, TextBox77}
        Dim 直線高さ() As TextBox = {TextBox169, TextBox168}
        Dim 直線修正量() As TextBox = {TextBox167, TextBox166}
        Dim 円弧高さ() As TextBox = {TextBox165, TextBox163}
        Dim 円弧半径() As TextBox = {TextBox188, TextBox187}
        Dim 解析円弧半径() As TextBox = {TextBox21, TextBox17}
        For i As Integer = 0 To 1
            ' This is the inverse of the forward conversion. The coefficient is h / m, and the
            ' angle is Atan2(amount, length) in degrees, so a zero amount over a zero length gives
            ' 0°.
            Dim h As Double = 値(直線高さ(i))
            書込(直線係数(i), h / m)
            書込(修正角(i), Math.Atan2(値(直線修正量(i)), 修正かみあい長さ(i + 1, h)) * 180 / Math.PI)
            書込(円弧係数(i), 値(円弧高さ(i)) / m)
            書込(円弧半径係数(i), 値(円弧半径(i)) / インボリュート曲率半径(i + 1, 値(円弧高さ(i))))
            書込(解析円弧半径(i), 値(円弧半径(i)))
        Next
    End Sub

    Public Sub 歯形修正設計諸元から設計図へ()
        Dim 直線高さ() As TextBox = {TextBox169, TextBox168}
        Dim 直線修正量() As TextBox = {TextBox167, TextBox166}
        Dim 円弧高さ() As TextBox = {TextBox165, TextBox163}
        Dim 円弧半径() As TextBox = {TextBox188, TextBox187}
        Dim 図直線開始直径() As TextBox = {TextBox164, TextBox162}
        Dim 図直線修正量() As TextBox = {TextBox186, TextBox184}
        Dim 図円弧開始直径() As TextBox = {TextBox185, TextBox183}
        Dim 図円弧半径() As TextBox = {TextBox179, TextBox181}
        For i As Integer = 0 To 1
            ' The tip radius is recomputed from the current basic design. The linear amount is
            ' multiplied by 1000 to express mm in μm on the drawing.
            Dim ra As Double = 歯先円半径(i + 1)
            書込(図直線開始直径(i), 開始直径(ra, 値(直線高さ(i))))
            書込(図直線修正量(i), 値(直線修正量(i)) * 1000)
            書込(図円弧開始直径(i), 開始直径(ra, 値(円弧高さ(i))))
            書込(図円弧半径(i), 値(円弧半径(i)))
        Next
    End Sub

    Public Sub 設計図より歯形修正諸元()
        Dim 直線高さ() As TextBox = {TextBox169, TextBox168}
        Dim 直線修正量() As TextBox = {TextBox167, TextBox166}
        Dim 円弧高さ() As TextBox = {TextBox165, TextBox163}
        Dim 円弧半径() As TextBox = {TextBox188, TextBox187}
        Dim 図直線開始直径() As TextBox = {TextBox164, TextBox162}
        Dim 図直線修正量() As TextBox = {TextBox186, TextBox184}
        Dim 図円弧開始直径() As TextBox = {TextBox185, TextBox183}
        Dim 図円弧半径() As TextBox = {TextBox179, TextBox181}
        For i As Integer = 0 To 1
            ' Heights come back as the tip radius minus half the drawing diameter, and the μm
            ' amount is divided by 1000 to return to mm.
            Dim ra As Double = 歯先円半径(i + 1)
            書込(直線高さ(i), 修正高さ(ra, 値(図直線開始直径(i))))
            書込(直線修正量(i), 値(図直線修正量(i)) / 1000)
            書込(円弧高さ(i), 修正高さ(ra, 値(図円弧開始直径(i))))
            書込(円弧半径(i), 値(図円弧半径(i)))
        Next
    End Sub

    '---------------------------------------------------------------- クラウニング

    ' 設計図の比率はクラウニング量 / 歯幅．
    Public Sub 設計図から設計クラウニング量へ()
        Dim b As Double = 値(TextBox12)
        書込(TextBox78, 値(TextBox193) * b)
        書込(TextBox79, 値(TextBox194) * b)
    End Sub

    Public Sub 設計クラウニング量から設計図へ()
        Dim b As Double = 値(TextBox12)
        ' With a face width of 0 the ratio boxes are left unchanged.
        If b = 0 Then Exit Sub
        書込(TextBox193, 値(TextBox78) / b)
        書込(TextBox194, 値(TextBox79) / b)
    End Sub

    ' R = b^2 / (8c)
    Public Sub クラウニング量からピッチ平面上歯形の曲率半径へ()
        ' For example, b = 20 and c = 0.01 give a curvature of 0.0002, so R = 5000. An amount of 0
        ' gives R = 0, meaning no crowning.
        Dim b As Double = 値(TextBox12)
        書込(TextBox88, 曲率半径(8 * 値(TextBox78) / (b * b)))
        書込(TextBox86, 曲率半径(8 * 値(TextBox79) / (b * b)))
    End Sub

    ' c = b^2 / (8R)
    Public Sub ピッチ平面上歯形の曲率半径からクラウニング量へ()
        Dim b As Double = 値(TextBox12)
        書込(TextBox78, b * b * 曲率(値(TextBox88)) / 8)
        書込(TextBox79, b * b * 曲率(値(TextBox86)) / 8)
    End Sub

    ' 1/R' = 1/R1 + 1/R2．相対クラウニング量 c' = b^2 / (8R') = c1 + c2．
    Public Sub ピッチ平面上曲率半径から相対曲率半径へ()
        Dim b As Double = 値(TextBox12)
        ' For example, R1 = R2 = 5000 give R' = 2500, and c' = 400 / 20000 = 0.02, which equals c1
        ' + c2.
        Dim 相対曲率 As Double = 曲率(値(TextBox88)) + 曲率(値(TextBox86))
        書込(TextBox84, 曲率半径(相対曲率))
        書込(TextBox18, b * b * 相対曲率 / 8)
    End Sub

    ' ピッチ平面上の相対曲率を，基礎平面上の曲率半径（解析諸元）が示す割合で歯車１，２に分ける．
    ' 相対クラウニング量 c' = b^2 / (8R') もここで求める．
    Public Sub 相対曲率半径から曲率半径ピッチ平面へ()
        Dim 相対曲率 As Double = 曲率(値(TextBox84))
        書込(TextBox18, 値(TextBox12) ^ 2 * 相対曲率 / 8)
        Dim 曲率1 As Double = 曲率(値(TextBox208))
        Dim 曲率2 As Double = 曲率(値(TextBox209))
        ' When both base radii are 0 there is no ratio to split by, so both pitch radii are
        ' written as 0. Otherwise, equal base radii give each gear half the relative curvature, so
        ' each radius is twice R'.
        If 曲率1 + 曲率2 = 0 Then
            書込(TextBox88, 0)
            書込(TextBox86, 0)
            Exit Sub
        End If
        書込(TextBox88, 曲率半径(相対曲率 * 曲率1 / (曲率1 + 曲率2)))
        書込(TextBox86, 曲率半径(相対曲率 * 曲率2 / (曲率1 + 曲率2)))
    End Sub

    ' 基礎平面上の曲率半径（TextBox208, TextBox209）から基礎平面上とピッチ平面上の相対曲率半径を求める．
    Public Sub 基礎平面上歯形の曲率半径()
        Dim 係数 As Double = 基礎平面係数()
        ' The pitch-plane relative radius is the base-plane relative radius times the factor.
        Dim 相対半径 As Double = 曲率半径(曲率(値(TextBox208)) + 曲率(値(TextBox209)))
        書込(TextBox83, 係数)
        書込(TextBox87, 相対半径)
        書込(TextBox84, 相対半径 * 係数)
    End Sub

    Public Sub ピッチ平面上歯形の曲率半径から基礎平面上半径へ()
        Dim 係数 As Double = 基礎平面係数()
        書込(TextBox83, 係数)
        書込(TextBox208, 値(TextBox88) / 係数)
        書込(TextBox209, 値(TextBox86) / 係数)
        書込(TextBox87, 値(TextBox84) / 係数)
    End Sub

    ''' <summary>
    ''' The order matters because each step reads what the previous one wrote. The radii come from
    ''' the amounts, then the relative radius is formed, then it is divided into base-plane values,
    ''' and the drawing ratios come last.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        クラウニング量からピッチ平面上歯形の曲率半径へ()
        ピッチ平面上曲率半径から相対曲率半径へ()
        ピッチ平面上歯形の曲率半径から基礎平面上半径へ()
        設計クラウニング量から設計図へ()
    End Sub

    ''' <summary>
    ''' 基礎平面上歯形の曲率半径 must fill TextBox84 before the split reads it. The split then fills TextBox88
    ''' and TextBox86, which the crowning-amount step reads.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        基礎平面上歯形の曲率半径()
        相対曲率半径から曲率半径ピッチ平面へ()
        ピッチ平面上歯形の曲率半径からクラウニング量へ()
        設計クラウニング量から設計図へ()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        修正歯形設計諸元()
    End Sub

    ''' <summary>
    ''' Drawing values go back to design values first, so the analysis parameters are derived from
    ''' the heights and amounts just recovered.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        設計図より歯形修正諸元()
        歯形修正設計諸元から解析諸元へ()
    End Sub

End Class
