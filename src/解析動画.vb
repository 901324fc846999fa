Partial Public Class 解析動画
    Inherits System.Windows.Forms.Form

    Private Shared _instance As 解析動画
    Public Shared ReadOnly Property Instance() As 解析動画
        Get
            ' A form closed by the user is disposed, so the next read builds and shows a fresh
            ' one. While the form stays open, later reads return it without showing it again or
            ' bringing it to the front.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.解析動画
                _instance.MdiParent = MDIParent1
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' ホーム詳細設定Ⅲで選ばれた歯面動画データのフォルダ（RadioButton6, 5, 13, 14, 15 → データ１～５）。
    ''' </summary>
    Private Function データフォルダ() As String
        ' RadioButton6 is never read. データ１ is the fallback when none of the other four is checked,
        ' and if several are checked the last test wins.
        Dim 番号 As Integer = 1
        If HomeDetailSettingsForm2.Instance.RadioButton5.Checked Then 番号 = 2
        If HomeDetailSettingsForm2.Instance.RadioButton13.Checked Then 番号 = 3
        If HomeDetailSettingsForm2.Instance.RadioButton14.Checked Then 番号 = 4
        If HomeDetailSettingsForm2.Instance.RadioButton15.Checked Then 番号 = 5
        ' The number picks one full-width digit, so 番号 3 takes "３" and the path ends in データ３.
        Return HomeDetailSettingsForm2.GetExeAppPath() & "\User\歯面動画データ\データ" & "１２３４５".Substring(番号 - 1, 1)
    End Function

    ''' <summary>
    ''' かみあいのコマ：歯車１（解析歯面１の 歯面計算）と歯車２（解析歯面１Ｂの CalculateToothFlank）の単歯面を、
    ''' 解析歯面１・１Ｂと同じ 歯面線 で今の歯車から外形表示で計算する。各歯面はピッチ円（歯車１は 諸元(17)、
    ''' 歯車２は中心距離 諸元(11) からそれを引いた半径）を横切る点が軸の真上に来るように回し、歯車２は中心距離
    ''' だけ離れた軸の回りに半回転させて歯車１に向ける（両歯面がピッチ点で接する）。角(k) ごとに歯車１を角(k)
    ''' (rad) 右に、歯車２をピッチ円半径の比で左に回した一コマを、ピッチ点を原点とする歯面線の行（項目2 が 11
    ''' で線の始まり、1 で続き、項目 8, 10, 12 が X, Y, Z）で返す。
    ''' </summary>
    Friend Shared Function かみあいコマ(ByVal 角() As Double) As List(Of List(Of String))
        Dim 諸元() As Double = 設計諸元設計.Instance.諸元設計()
        Dim R1 As Double = 諸元(17)
        ' Example: a center distance of 100 with 諸元(17) of 40 gives R2 = 60.
        Dim R2 As Double = 諸元(11) - 諸元(17)
        Dim 表示 As HomeDetailSettingsForm = HomeDetailSettingsForm.Instance
        ' The display option in force is remembered here so it can be re-checked once both flanks
        ' are computed. RadioButton6 is forced on in between.
        Dim 元表示 As RadioButton = If(表示.RadioButton7.Checked, 表示.RadioButton7, If(表示.RadioButton8.Checked, 表示.RadioButton8, 表示.RadioButton6))
        表示.RadioButton6.Checked = True
        ' This is handed to 歯面線 as its per-line callback, and it ignores its argument.
        Dim 線なし As Action(Of Double()) = Sub(d)
                                         End Sub
        ' These forms are created only to supply the flank calculation methods and are disposed
        ' once the points are taken.
        Dim 歯面１ As New ToothSurfaceAnalysisForm
        Dim 歯面２ As New ToothFlankAnalysisForm
        Dim 点１ As List(Of Double()) = ピッチ点合わせ(ToothSurfaceAnalysisForm.歯面線(AddressOf 歯面１.歯面計算, 設計各種.Instance.歯面諸元(), 設計各種.Instance.変数範囲簡易(), 1, 線なし), R1)
        Dim 点２ As List(Of Double()) = ピッチ点合わせ(ToothSurfaceAnalysisForm.歯面線(AddressOf 歯面２.CalculateToothFlank, 設計各種.Instance.ToothSurfaceSpecificationB(), 設計各種.Instance.CalculateSimpleVariableRange(), 1, 線なし, True), R2)
        歯面１.Dispose()
        歯面２.Dispose()
        元表示.Checked = True
        Dim コマ As New List(Of List(Of String))
        For Each θ As Double In 角
            Dim 行 As New List(Of String)
            For Each p As Double() In 点１
                ' Gear 1 turns by θ and is then shifted down by R1, so its pitch point (0, R1)
                ' lands on the origin. At θ = 0 it gives (0, 0).
                Dim q() As Double = 回転(p, θ)
                行.Add(歯面行(行.Count + 1, p(0), q(0), q(1) - R1, p(3)))
            Next
            For Each p As Double() In 点２
                ' Gear 2 turns the other way by the radius ratio: with R1 40, R2 60 and θ 0.06, it
                ' turns by -0.04. Negating X and taking R2 - Y puts its pitch point on the origin
                ' facing gear 1. Its row numbers continue after gear 1's rows.
                Dim q() As Double = 回転(p, -θ * R1 / R2)
                行.Add(歯面行(行.Count + 1, p(0), -q(0), R2 - q(1), p(3)))
            Next
            コマ.Add(行)
        Next
        Return コマ
    End Function

    ''' <summary>
    ''' 歯面線の行のうち点の行（項目2 が 11 か 1）を {項目2, X, Y, Z} にし、線がピッチ円半径 R を最初に横切る点
    ''' （前の点との間で補間）が Y 軸上に来るように Z 軸回りに回す。
    ''' </summary>
    Private Shared Function ピッチ点合わせ(ByVal 行 As List(Of String), ByVal R As Double) As List(Of Double())
        Dim 点 As New List(Of Double())
        For Each l As String In 行
            ' Only rows whose 項目2 is exactly the text "1" or "11" are kept, and every other row is
            ' dropped.
            Dim f() As String = l.Split(","c)
            If f(2) = "1" OrElse f(2) = "11" Then 点.Add(New Double() {CDbl(f(2)), CDbl(f(8)), CDbl(f(10)), CDbl(f(12))})
        Next
        ' If no segment crosses R, ψ stays 0 and the points are returned unrotated.
        Dim ψ As Double = 0
        For i = 1 To 点.Count - 1
            Dim a As Double = Math.Sqrt(点(i - 1)(1) ^ 2 + 点(i - 1)(2) ^ 2) - R
            Dim b As Double = Math.Sqrt(点(i)(1) ^ 2 + 点(i)(2) ^ 2) - R
            ' Only a segment ending on a continuation point counts, so no crossing is taken
            ' between two separate lines. a <> b rules out both ends lying on the circle, which
            ' would divide by zero.
            If 点(i)(0) = 1 AndAlso a * b <= 0 AndAlso a <> b Then
                ' Example: a = -0.5 and b = 1.5 give t = 0.25, a quarter of the way along the
                ' segment.
                Dim t As Double = a / (a - b)
                ψ = Math.Atan2(点(i - 1)(1) + t * (点(i)(1) - 点(i - 1)(1)), 点(i - 1)(2) + t * (点(i)(2) - 点(i - 1)(2)))
                Exit For
            End If
        Next
        Dim 合わせ As New List(Of Double())
        For Each p As Double() In 点
            ' Atan2(X, Y) measures from +Y toward +X, so turning by -ψ brings the crossing onto
            ' +Y. A crossing at (R, 0) gives ψ = π/2 and ends at (0, R).
            Dim q() As Double = 回転(p, -ψ)
            合わせ.Add(New Double() {p(0), q(0), q(1), p(3)})
        Next
        Return 合わせ
    End Function

    ''' <summary>
    ''' 点 {項目2, X, Y, Z} の X, Y を Z 軸回りに 角 (rad) 右回り（+Y から +X へ）に回した {X, Y}。
    ''' </summary>
    Private Shared Function 回転(ByVal p() As Double, ByVal 角 As Double) As Double()
        ' Example: (0, 1) turned by π/2 gives (1, 0).
        Return New Double() {p(1) * Math.Cos(角) + p(2) * Math.Sin(角), -p(1) * Math.Sin(角) + p(2) * Math.Cos(角)}
    End Function

    ''' <summary>
    ''' 歯面線と同じ 50 項目の点の行（項目0 が行番号、2 が 11 か 1、8, 10, 12 が X, Y, Z）。
    ''' </summary>
    Private Shared Function 歯面行(ByVal n As Integer, ByVal 種類 As Double, ByVal x As Double, ByVal y As Double, ByVal z As Double) As String
        ' The array has 50 slots. Unset slots stay empty, so the row has empty fields between
        ' commas.
        Dim ss(49) As String
        ss(0) = n
        ss(1) = "D="
        ss(2) = 種類
        ss(8) = x
        ss(10) = y
        ss(12) = z
        Return String.Join(",", ss)
    End Function

    ''' <summary>
    ''' 動画制作：歯車１を一ピッチ手前から一ピッチ先まで（２π / 歯数 の ±1 倍）回すかみあいの６０コマを
    ''' かみあいコマで作り、選択フォルダへ コマ1.txt～コマ60.txt として上書き保存しながら PictureBox4 に描き、
    ''' 進度（％）を TextBox5 に示す。全コマ同じ尺度で描く。
    ''' </summary>
    Public Sub 歯面１動画制作コントロール()
        Show()
        BringToFront()
        TextBox5.Text = 0
        Refresh()
        ' Example: 20 teeth give a pitch of 0.314159 rad. Abs keeps a negative tooth count from
        ' reversing the sweep.
        Dim ピッチ As Double = 2 * Math.PI / Math.Abs(設計諸元設計.Instance.諸元設計()(3))
        Dim 角(59) As Double
        For コマ As Integer = 1 To 60
            角(コマ - 1) = ピッチ * (コマ - 30.5) / 29.5
        Next
        Dim コマ行 As List(Of List(Of String)) = かみあいコマ(角)
        ' One scale for every frame keeps the teeth from appearing to grow or shrink between
        ' frames.
        Dim 最大 As Double = コマ行.Max(Function(c) 最大距離(c))
        Dim フォルダ As String = データフォルダ()
        System.IO.Directory.CreateDirectory(フォルダ)
        ' Playback reads the files with the same encoding.
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        For コマ As Integer = 1 To 60
            System.IO.File.WriteAllLines(フォルダ & "\コマ" & コマ & ".txt", コマ行(コマ - 1), enc)
            歯面描画(PictureBox4, コマ行(コマ - 1), 0, HomeDetailSettingsForm2.Instance.TextBox11.Text, 最大)
            ' Example: frame 15 of 60 shows 25.
            TextBox5.Text = Math.Round(100 * コマ / 60)
            TextBox5.Refresh()
        Next
    End Sub

    ''' <summary>
    ''' 動画再生：選択フォルダのコマを読み、全コマ同じ尺度で順に PictureBox4 に描く。TextBox3 が回数、TextBox4 が
    ''' スピード（大きいほど速く、１コマ 1000 / スピード ミリ秒）。
    ''' </summary>
    Public Sub 歯面１動画コントロール()
        Show()
        BringToFront()
        My.Application.DoEvents()
        Dim フォルダ As String = データフォルダ()
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' Example: a speed of 4 gives 250 ms per frame.
        Dim 間隔 As Integer = CInt(1000 / CDbl(TextBox4.Text))
        Dim コマ行 As New List(Of String())
        For コマ As Integer = 1 To 60
            Dim ファイル As String = フォルダ & "\コマ" & コマ & ".txt"
            ' Loading stops at the first missing file. With no files, nothing is drawn.
            If Not System.IO.File.Exists(ファイル) Then Exit For
            コマ行.Add(System.IO.File.ReadAllLines(ファイル, enc))
        Next
        ' The scale spans every line of every frame, as in 動画制作. With no frames it is 0, and each
        ' frame then scales itself.
        Dim 最大 As Double = 最大距離(コマ行.SelectMany(Function(c) c))
        For 回 As Integer = 1 To CInt(TextBox3.Text)
            For Each c As String() In コマ行
                歯面描画(PictureBox4, c, 0, HomeDetailSettingsForm2.Instance.TextBox11.Text, 最大)
                ' Sleep blocks the calling thread, so the form handles no input until playback
                ' ends.
                System.Threading.Thread.Sleep(間隔)
            Next
        Next
    End Sub

    ''' <summary>
    ''' 歯面線の行の点（項目 8, 10, 12）の原点からの最大距離。
    ''' </summary>
    Friend Shared Function 最大距離(ByVal 行 As IEnumerable(Of String)) As Double
        ' An empty input returns 0.
        Dim 最大 As Double = 0
        For Each r As String In 行
            Dim f() As String = r.Split(","c)
            最大 = Math.Max(最大, Math.Sqrt(CDbl(f(8)) ^ 2 + CDbl(f(10)) ^ 2 + CDbl(f(12)) ^ 2))
        Next
        Return 最大
    End Function

    ''' <summary>
    ''' 歯面線の行（項目2 が 11 で線の始まり、1 で続き、項目 8, 10, 12 が X, Y, Z）を、X 軸回りに 30°
    ''' 傾け縦軸回りに 視点 (rad) 回した投影で、図の中心を原点として白地の新しい画像に描く。大きさは
    ''' 原点から 最大（0 なら最も遠い点まで）の距離が枠の 0.4 倍に来る尺度に 倍率 を掛けたもの。
    ''' </summary>
    Friend Shared Sub 歯面描画(ByVal 図 As PictureBox, ByVal 行 As IEnumerable(Of String), ByVal 視点 As Double, ByVal 倍率 As Double, Optional ByVal 最大 As Double = 0)
        Dim 点 As New List(Of Double())
        For Each r As String In 行
            Dim f() As String = r.Split(","c)
            点.Add(New Double() {CDbl(f(2)), CDbl(f(8)), CDbl(f(10)), CDbl(f(12))})
        Next
        If 最大 = 0 Then 最大 = 最大距離(行)
        Dim bmp As New Bitmap(図.Width, 図.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.Clear(Color.White)
        ' The 0.000001 floor keeps an all-origin drawing from dividing by zero. Example: a 400×300
        ' box, 最大 50 and 倍率 1 give 0.4 · 300 / 50 = 2.4 pixels per unit.
        Dim 尺度 As Double = 倍率 * 0.4 * Math.Min(図.Width, 図.Height) / Math.Max(最大, 0.000001)
        Dim t As Double = Math.PI / 6
        Dim 前 As PointF
        For Each p As Double() In 点
            Dim y1 As Double = p(2) * Math.Cos(t) - p(3) * Math.Sin(t)
            Dim z1 As Double = p(2) * Math.Sin(t) + p(3) * Math.Cos(t)
            ' Only x2 and y1 reach the screen, so depth after the second turn is dropped. Screen Y
            ' is flipped, so +Y is drawn upward.
            Dim x2 As Double = p(1) * Math.Cos(視点) + z1 * Math.Sin(視点)
            Dim 今 As New PointF(CSng(図.Width / 2 + 尺度 * x2), CSng(図.Height / 2 - 尺度 * y1))
            ' A point marked 11 starts a new line, so no segment joins it to the previous line.
            ' The first point needs to be 11, or a segment is drawn from the top-left corner.
            If p(0) <> 11 Then g.DrawLine(Pens.Black, 前, 今)
            前 = 今
        Next
        g.Dispose()
        図.Image = bmp
        図.Refresh()
    End Sub

End Class
