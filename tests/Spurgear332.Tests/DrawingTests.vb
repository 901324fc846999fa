Imports Spurgear332

Public Class DrawingTests

    Private Shared Function Drawn(pb As PictureBox) As Boolean
        Dim bmp = DirectCast(pb.Image, Bitmap)
        For x = 0 To bmp.Width - 1 Step 2
            For y = 0 To bmp.Height - 1 Step 2
                Dim c = bmp.GetPixel(x, y)
                If c.A > 0 AndAlso c.ToArgb() <> Color.White.ToArgb() Then Return True
            Next
        Next
        Return False
    End Function

    ' Runs ホーム with the given analysis item after clearing the charts.
    Private Shared Sub Run(item As Func(Of ホーム, RadioButton))
        UseStandardGear()
        ホーム.Instance.Button18.PerformClick()
        item(ホーム.Instance).Checked = True
        ホーム.Instance.Button2.PerformClick()
    End Sub

    ' 歯面基準 draws gear 1's elements and, in green as its legend says, gear 2's on 図解析図.
    <Fact>
    Public Sub RunFromHomeDrawsTheAnalysisAndCharacteristicFigures()
        Run(Function(h) h.RadioButton4)
        Assert.True(Drawn(図解析図.Instance.PictureBox1))
        Assert.True(Drawn(図特性図.Instance.PictureBox9))
        Dim plan = DirectCast(図解析図.Instance.PictureBox1.Image, Bitmap)
        Assert.True(Enumerable.Range(0, plan.Width * plan.Height).Any(Function(i) plan.GetPixel(i Mod plan.Width, i \ plan.Width).ToArgb() = Color.Green.ToArgb()))
    End Sub

    <Fact>
    Public Sub CylinderBDrawsOnTheCharacteristicFigure()
        StartProgram()
        Dim f = 図特性図.Instance
        Dim boxes = {f.PictureBox9, f.PictureBox10, f.PictureBox11, f.PictureBox12}
        For Each pb In boxes
            pb.Image = New Bitmap(pb.Width, pb.Height)
        Next
        設定表示設定.Instance.RadioButton44.Checked = True   ' display type 2: the end circles
        HomeDetailSettings2Form.Instance.TextBox49.Text = "1"
        HomeDetailSettings2Form.Instance.TextBox50.Text = "1"
        Dim e(30) As Double
        e(3) = 10 : e(4) = -5 : e(5) = 5
        Spurgear332.My.MyProject.Forms.図特性図3.円筒Ｂ(e)
        Assert.True(boxes.Any(Function(pb) Drawn(pb)))
    End Sub

End Class
