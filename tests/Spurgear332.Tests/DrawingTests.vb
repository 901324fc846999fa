Imports System.IO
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

    <Fact>
    Public Sub RunFromHomeDrawsTheAnalysisAndCharacteristicFigures()
        StartProgram()
        ホーム.Instance.RadioButton4.Checked = True
        ホーム.Instance.Button2.PerformClick()
        Assert.True(Drawn(図解析図.Instance.PictureBox5))
        Assert.True(Drawn(図特性図.Instance.PictureBox9))
    End Sub

    <Fact>
    Public Sub CylinderBDrawsOnTheCharacteristicFigure()
        StartProgram()
        Dim f = 図特性図.Instance
        Dim boxes = {f.PictureBox9, f.PictureBox10, f.PictureBox11, f.PictureBox12}
        For Each pb In boxes
            pb.Image = New Bitmap(pb.Width, pb.Height)
        Next
        設定表示設定.Instance.RadioButton41.Checked = True
        Dim e(30) As Double
        e(3) = 10 : e(4) = -5 : e(5) = 5
        Spurgear332.My.MyProject.Forms.図特性図3.円筒Ｂ(e)
        Assert.True(boxes.Any(Function(pb) Drawn(pb)))
    End Sub

    <Fact>
    Public Sub AnimationFramesAreMadeSavedAndPlayed()
        StartProgram()
        HomeDetailSettingsForm2.Instance.RadioButton6.Checked = True
        Dim folder = Path.Combine(ExeFolder, "User", "歯面動画データ", "データ１")
        If File.Exists(Path.Combine(folder, "コマ60.txt")) Then File.Delete(Path.Combine(folder, "コマ60.txt"))
        解析動画.Instance.歯面１動画制作コントロール()
        Assert.True(File.Exists(Path.Combine(folder, "コマ60.txt")))
        解析動画.Instance.PictureBox4.Image = Nothing
        解析動画.Instance.TextBox4.Text = "1000"
        解析動画.Instance.歯面１動画コントロール()
        Assert.True(Drawn(解析動画.Instance.PictureBox4))
    End Sub

    <Fact>
    Public Sub SolidPairIsSavedAndShownFromTwoViewpoints()
        StartProgram()
        HomeDetailSettingsForm2.Instance.RadioButton16.Checked = True
        解析立体.Instance.歯面１立体制作コントロール()
        Assert.True(File.Exists(Path.Combine(ExeFolder, "User", "歯面立体データ", "データ１", "立体.txt")))
        Dim left = DirectCast(解析立体.Instance.PictureBox3.Image, Bitmap)
        Dim right = DirectCast(解析立体.Instance.PictureBox4.Image, Bitmap)
        Assert.True(Drawn(解析立体.Instance.PictureBox3))
        Dim differs = False
        For x = 0 To left.Width - 1 Step 2
            For y = 0 To left.Height - 1 Step 2
                If left.GetPixel(x, y) <> right.GetPixel(x, y) Then differs = True
            Next
        Next
        Assert.True(differs)
    End Sub

End Class
