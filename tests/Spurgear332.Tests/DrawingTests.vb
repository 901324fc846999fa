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

    ' The drawing zeroes 軸間加工誤差１/２ while it runs; a zoom it refuses must not leave them so.
    <Fact>
    Public Sub DesignSheetRefusedForItsZoomKeepsTheMachiningErrors()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        Dim back = Keep(f, 図設計図.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Try
            f.TextBox14.Text = "0.1"
            f.TextBox13.Text = "-0.2"
            図設計図.Instance.TextBox102.Text = "x"
            DrawDesignSheet()
            Assert.Equal("設計図表示倍率を半角の数値で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
            Assert.Equal("0.1", f.TextBox14.Text)
            Assert.Equal("-0.2", f.TextBox13.Text)
        Finally
            back()
        End Try
    End Sub

    ' A dashed circle (設定表示設定 Ｂ) drawn from a start angle of 1 rad keeps its dashes up to its end
    ' angle π: the arc near π is drawn as the solid arc there is.
    <Fact>
    Public Sub DashedCircleFromANonZeroStartAngleReachesItsEndAngle()
        UseStandardGear()
        DrawDesignSheet()
        Dim back = Keep(図設計図.Instance, 設定表示設定.Instance)
        Try
            設定表示設定.Instance.RadioButton44.Checked = True
            図設計図.Instance.RadioButton23.Checked = True
            Dim bmp = DirectCast(図設計図.Instance.PictureBox37.Image, Bitmap)
            Dim arc = Function(start As String, [end] As String, dashed As Double) As HashSet(Of Point)
                          Using g = Graphics.FromImage(bmp)
                              g.Clear(Color.White)
                          End Using
                          図設計図.Instance.TextBox91.Text = start
                          図設計図.Instance.TextBox90.Text = [end]
                          Dim cylinder(12) As Double
                          cylinder(3) = 40 : cylinder(4) = -5 : cylinder(5) = 5 : cylinder(8) = dashed : cylinder(9) = 4
                          図設計図.Instance.円筒(cylinder)
                          Dim red As New HashSet(Of Point)
                          For x = 0 To bmp.Width - 1
                              For y = 0 To bmp.Height - 1
                                  If bmp.GetPixel(x, y).ToArgb() = Color.Red.ToArgb() Then red.Add(New Point(x, y))
                              Next
                          Next
                          Return red
                      End Function
            Dim tail = arc("3", "3.1", 0)
            Dim dashes = arc("1", "3.14159", 1)
            Assert.NotEmpty(tail)
            Assert.True(tail.Where(Function(p) dashes.Contains(p)).Count() > tail.Count \ 2)
        Finally
            back()
        End Try
    End Sub

End Class
