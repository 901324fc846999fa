Imports System.Threading
Imports Spurgear332

''' <summary>
''' Results of ホーム詳細設定Ⅱ's conversions and of the 設計図 run, for a helical gear.
''' </summary>
Public Class ResultTests
    Implements IDisposable

    ' ホーム詳細設定Ⅱ as the test found it: a later analysis reads its coefficients and radii.
    Private putBack As Action

    Private Function DetailSettings2() As HomeDetailSettings2Form
        UseStandardGear()
        ホーム.Instance.Button34.PerformClick()
        putBack = Keep(HomeDetailSettings2Form.Instance)
        Return HomeDetailSettings2Form.Instance
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        putBack?.Invoke()
    End Sub

    <Fact>
    Public Sub BasePlaneRadiusOfAHelicalGearTakesItsHelixAngle()
        Dim f = DetailSettings2()
        f.TabControl1.SelectedTab = f.TabPage5
        f.TextBox12.Text = "20" : f.TextBox78.Text = "0.01" : f.TextBox79.Text = "0.02"
        f.Button1.PerformClick()
        ' The standard gear: αn 20°, βP 20.364°.
        Dim αn = 20 * Math.PI / 180, β = 20.364 * Math.PI / 180
        Dim αt = Math.Atan(Math.Tan(αn) / Math.Cos(β))
        Dim βb = Math.Atan(Math.Tan(β) * Math.Cos(αt))
        Assert.Equal(5000 / (Math.Cos(αt) * Math.Cos(βb)), Val(f.TextBox208.Text), 3)
    End Sub

    <Fact>
    Public Sub RadiusToCrowningGivesTheRelativeCrowningToo()
        Dim f = DetailSettings2()
        f.TabControl1.SelectedTab = f.TabPage5
        f.TextBox12.Text = "20" : f.TextBox208.Text = "5000" : f.TextBox209.Text = "2500" : f.TextBox18.Text = "9"
        f.Button2.PerformClick()
        Assert.True(Val(f.TextBox78.Text) > 0)
        Assert.Equal(Val(f.TextBox78.Text) + Val(f.TextBox79.Text), Val(f.TextBox18.Text), 6)
    End Sub

    <Fact>
    Public Sub ArcRadiusFromTheDrawingReachesTheAnalysis()
        Dim f = DetailSettings2()
        f.TabControl1.SelectedTab = f.TabPage8
        f.TextBox179.Text = "7" : f.TextBox181.Text = "9"
        f.Button4.PerformClick()
        Assert.Equal(7, Val(f.TextBox21.Text), 6)
        Assert.Equal(9, Val(f.TextBox17.Text), 6)
    End Sub

    ' The row 基礎円直径 of the drawing's table: its value cell, inside the frame lines.
    Private Shared Function BaseCircleCell() As Bitmap
        Dim pb = 図設計図.Instance.PictureBox37
        Dim cell As New Rectangle(pb.Width - 109, pb.Height - 629, 78, 18)
        Return DirectCast(pb.Image, Bitmap).Clone(cell, pb.Image.PixelFormat)
    End Function

    ' The text as 図設計図.枠文字 writes it, 4 pixels inside the cell's corner.
    Private Shared Function Written(text As String, background As Color, format As Imaging.PixelFormat) As Bitmap
        Dim bmp As New Bitmap(78, 18, format)
        Using g = Graphics.FromImage(bmp), fnt As New Font("ＭＳ Ｐゴシック", 8)
            g.Clear(background)
            g.DrawString(text, fnt, Brushes.Black, 3, 3)
        End Using
        Return bmp
    End Function

    Private Shared Function Same(a As Bitmap, b As Bitmap) As Boolean
        For x = 0 To a.Width - 1
            For y = 0 To a.Height - 1
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub DrawingOfAWideHelicalGearIsFinishedAndPrintsTheBaseCircleDiameter()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        f.TextBox11.Text = "20" : f.TextBox6.Text = "15"
        f.Button1.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage1
        f.Button2.PerformClick()
        ' 設計図 draws over what the sheet holds: the charts are cleared first, as a user does.
        ホーム.Instance.Button18.PerformClick()
        ホーム.Instance.RadioButton42.Checked = True
        ' A run that never ends is stopped after two minutes.
        Dim ui = Thread.CurrentThread
        Using watchdog As New Timer(Sub() ui.Abort(), Nothing, 120000, Timeout.Infinite)
            Try
                ホーム.Instance.Button2.PerformClick()
            Catch ex As ThreadAbortException
                Thread.ResetAbort()
                Assert.Fail("設計図 did not finish")
            End Try
        End Using
        ' Base circle diameter: pitch diameter 2·XP times cos αt.
        Dim αt = Math.Atan(Math.Tan(20 * Math.PI / 180) / Math.Cos(15 * Math.PI / 180))
        Dim db = CDbl(HomeDetailSettingsForm.Instance.TextBox14.Text)
        Assert.Equal(2 * Val(f.TextBox7.Text) * Math.Cos(αt), db, 4)
        Dim cell = BaseCircleCell()
        Dim background = cell.GetPixel(cell.Width - 1, cell.Height - 1)
        Assert.True(Same(cell, Written(CStr(db), background, cell.PixelFormat)), "the cell does not show " & CStr(db))
    End Sub

End Class
