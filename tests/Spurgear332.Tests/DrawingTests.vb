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

    ' Runs ホーム with the given analysis item.
    Private Shared Sub Run(item As Func(Of ホーム, RadioButton))
        UseStandardGear()
        item(ホーム.Instance).Checked = True
        ホーム.Instance.Button2.PerformClick()
    End Sub

    ' 解析歯面１ writes the flank of gear 1 to System\各種データ\歯面１.txt from ホーム's run.
    Private Shared Sub ToothSurface()
        StartProgram()
        With HomeDetailSettingsForm.Instance
            .RadioButton39.Checked = True
            .CheckBox33.Checked = True : .CheckBox30.Checked = False
            .CheckBox32.Checked = False : .CheckBox24.Checked = False
            .RadioButton3.Checked = True
            .RadioButton7.Checked = True
        End With
        Run(Function(h) h.RadioButton5)
    End Sub

    <Fact>
    Public Sub RunFromHomeDrawsTheAnalysisAndCharacteristicFigures()
        Run(Function(h) h.RadioButton4)
        Assert.True(Drawn(図解析図.Instance.PictureBox1))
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
        設定表示設定.Instance.RadioButton44.Checked = True   ' display type 2: the end circles
        HomeDetailSettings2Form.Instance.TextBox49.Text = "1"
        HomeDetailSettings2Form.Instance.TextBox50.Text = "1"
        Dim e(30) As Double
        e(3) = 10 : e(4) = -5 : e(5) = 5
        Spurgear332.My.MyProject.Forms.図特性図3.円筒Ｂ(e)
        Assert.True(boxes.Any(Function(pb) Drawn(pb)))
    End Sub

    <Fact>
    Public Sub AnimationFramesAreMadeFromTheToothSurfaceAndPlayed()
        ToothSurface()
        HomeDetailSettingsForm2.Instance.RadioButton6.Checked = True
        Dim frame = Path.Combine(ExeFolder, "User", "歯面動画データ", "データ１", "コマ60.txt")
        If File.Exists(frame) Then File.Delete(frame)
        Run(Function(h) h.RadioButton19)
        Assert.NotEmpty(File.ReadAllLines(frame))
        解析動画.Instance.PictureBox4.Image = Nothing
        解析動画.Instance.TextBox4.Text = "1000"
        Run(Function(h) h.RadioButton13)
        Assert.True(Drawn(解析動画.Instance.PictureBox4))
    End Sub

    <Fact>
    Public Sub SolidPairIsMadeFromTheToothSurfaceAndShownFromTwoViewpoints()
        ToothSurface()
        HomeDetailSettingsForm2.Instance.RadioButton16.Checked = True
        HomeDetailSettingsForm2.Instance.RadioButton23.Checked = True
        Run(Function(h) h.RadioButton1)
        Assert.NotEmpty(File.ReadAllLines(Path.Combine(ExeFolder, "User", "歯面立体データ", "データ１", "立体.txt")))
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
