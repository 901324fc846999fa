Partial Public Class 解析動画
    Inherits System.Windows.Forms.Form

    Private Shared _instance As 解析動画
    Public Shared ReadOnly Property Instance() As 解析動画
        Get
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
        Dim 番号 As Integer = 1
        If HomeDetailSettingsForm2.Instance.RadioButton5.Checked Then 番号 = 2
        If HomeDetailSettingsForm2.Instance.RadioButton13.Checked Then 番号 = 3
        If HomeDetailSettingsForm2.Instance.RadioButton14.Checked Then 番号 = 4
        If HomeDetailSettingsForm2.Instance.RadioButton15.Checked Then 番号 = 5
        Return HomeDetailSettingsForm2.GetExeAppPath() & "\User\歯面動画データ\データ" & "１２３４５".Substring(番号 - 1, 1)
    End Function

    ''' <summary>
    ''' 解析歯面１が System\各種データ\歯面１.txt に書いた歯面の点の行（項目2 が 11 か 1）。ファイルが無ければ空。
    ''' </summary>
    Friend Shared Function 歯面１データ() As List(Of String)
        Dim ファイル As String = HomeDetailSettingsForm2.GetExeAppPath() & "\System\各種データ\歯面１.txt"
        Dim 行 As New List(Of String)
        If Not System.IO.File.Exists(ファイル) Then Return 行
        For Each r As String In System.IO.File.ReadAllLines(ファイル, System.Text.Encoding.GetEncoding("Shift_JIS"))
            Dim f() As String = r.Split(","c)
            If f.Length > 12 AndAlso (f(2) = "1" OrElse f(2) = "11") Then 行.Add(r)
        Next
        Return 行
    End Function

    ''' <summary>
    ''' 動画制作：解析歯面１の歯面（歯面１データ）を歯車軸（Z）回りに一回転させる６０コマを作り、各コマを
    ''' PictureBox4 に描いて選択フォルダへ コマ1.txt～コマ60.txt として上書き保存する。
    ''' </summary>
    Public Sub 歯面１動画制作コントロール()
        Dim 行 As List(Of String) = 歯面１データ()
        Dim フォルダ As String = データフォルダ()
        System.IO.Directory.CreateDirectory(フォルダ)
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        For コマ As Integer = 1 To 60
            Dim 角 As Double = 2 * Math.PI * (コマ - 1) / 60
            Dim コマ行 As New List(Of String)
            For Each 元 As String In 行
                Dim f() As String = 元.Split(","c)
                Dim x As Double = f(8)
                Dim y As Double = f(10)
                f(8) = x * Math.Cos(角) - y * Math.Sin(角)
                f(10) = x * Math.Sin(角) + y * Math.Cos(角)
                コマ行.Add(String.Join(",", f))
            Next
            System.IO.File.WriteAllLines(フォルダ & "\コマ" & コマ & ".txt", コマ行, enc)
            歯面描画(PictureBox4, コマ行, 0, HomeDetailSettingsForm2.Instance.TextBox11.Text)
        Next
    End Sub

    ''' <summary>
    ''' 動画再生：選択フォルダのコマを順に PictureBox4 に描く。TextBox3 が回数、TextBox4 がスピード
    ''' （大きいほど速く、１コマ 1000 / スピード ミリ秒）。
    ''' </summary>
    Public Sub 歯面１動画コントロール()
        Dim フォルダ As String = データフォルダ()
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim 間隔 As Integer = CInt(1000 / CDbl(TextBox4.Text))
        For 回 As Integer = 1 To CInt(TextBox3.Text)
            For コマ As Integer = 1 To 60
                Dim ファイル As String = フォルダ & "\コマ" & コマ & ".txt"
                If Not System.IO.File.Exists(ファイル) Then Exit Sub
                歯面描画(PictureBox4, System.IO.File.ReadAllLines(ファイル, enc), 0, HomeDetailSettingsForm2.Instance.TextBox11.Text)
                System.Threading.Thread.Sleep(間隔)
            Next
        Next
    End Sub

    ''' <summary>
    ''' 歯面線の行（項目2 が 11 で線の始まり、1 で続き、項目 8, 10, 12 が X, Y, Z）を、X 軸回りに 30°
    ''' 傾け縦軸回りに 視点 (rad) 回した投影で、図の中心を原点として白地の新しい画像に描く。大きさは
    ''' 原点から最も遠い点が枠の 0.4 倍に来る尺度に 倍率 を掛けたもの。
    ''' </summary>
    Friend Shared Sub 歯面描画(ByVal 図 As PictureBox, ByVal 行 As IEnumerable(Of String), ByVal 視点 As Double, ByVal 倍率 As Double)
        Dim 点 As New List(Of Double())
        Dim 最大 As Double = 0
        For Each r As String In 行
            Dim f() As String = r.Split(","c)
            Dim p() As Double = {CDbl(f(2)), CDbl(f(8)), CDbl(f(10)), CDbl(f(12))}
            点.Add(p)
            最大 = Math.Max(最大, Math.Sqrt(p(1) * p(1) + p(2) * p(2) + p(3) * p(3)))
        Next
        Dim bmp As New Bitmap(図.Width, 図.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.Clear(Color.White)
        Dim 尺度 As Double = 倍率 * 0.4 * Math.Min(図.Width, 図.Height) / Math.Max(最大, 0.000001)
        Dim t As Double = Math.PI / 6
        Dim 前 As PointF
        For Each p As Double() In 点
            Dim y1 As Double = p(2) * Math.Cos(t) - p(3) * Math.Sin(t)
            Dim z1 As Double = p(2) * Math.Sin(t) + p(3) * Math.Cos(t)
            Dim x2 As Double = p(1) * Math.Cos(視点) + z1 * Math.Sin(視点)
            Dim 今 As New PointF(CSng(図.Width / 2 + 尺度 * x2), CSng(図.Height / 2 - 尺度 * y1))
            If p(0) <> 11 Then g.DrawLine(Pens.Black, 前, 今)
            前 = 今
        Next
        g.Dispose()
        図.Image = bmp
        図.Refresh()
    End Sub

End Class
