Imports Spurgear332

Public Class HomeTests

    ' 図解析図's five zooms at 10, inside the ranges ホーム checks before a run.
    Private Shared Sub SetAnalysisZooms()
        Dim z = 図解析図.Instance
        For Each t In {z.TextBox1, z.TextBox3, z.TextBox5, z.TextBox7, z.TextBox9} : t.Text = "10" : Next
    End Sub

    <Fact>
    Public Sub RunWithChosenItemReachesTheAnalysis()
        UseStandardGear()
        Dim h = ホーム.Instance
        Dim z = 図解析図.Instance
        SetAnalysisZooms()
        h.Button18.PerformClick()
        h.RadioButton4.Checked = True
        h.Button2.PerformClick()
        Dim bm = DirectCast(z.PictureBox1.Image, Bitmap)
        Assert.True(Enumerable.Range(0, bm.Width * bm.Height).Any(Function(i) bm.GetPixel(i Mod bm.Width, i \ bm.Width).ToArgb() <> Color.White.ToArgb()))
    End Sub

    ' With 無 chosen for gear 1's chamfer (詳細設定) its amounts are not used, so a run goes through with their boxes empty.
    <Fact>
    Public Sub RunWithoutChamferNeedsNoChamferAmount()
        UseStandardGear()
        Dim d = HomeDetailSettingsForm.Instance
        Dim z = 図解析図.Instance
        Dim putBack = Keep(d, z)
        Try
            d.RadioButton11.Checked = True
            d.TextBox78.Text = ""
            d.TextBox76.Text = ""
            SetAnalysisZooms()
            ホーム.Instance.Button18.PerformClick()
            ホーム.Instance.RadioButton4.Checked = True
            ホーム.Instance.Button2.PerformClick()
            Dim bm = DirectCast(z.PictureBox1.Image, Bitmap)
            Assert.True(Enumerable.Range(0, bm.Width * bm.Height).Any(Function(i) bm.GetPixel(i Mod bm.Width, i \ bm.Width).ToArgb() <> Color.White.ToArgb()))
        Finally
            putBack()
        End Try
    End Sub

    <Fact>
    Public Sub ClearChartsBlanksTheFigures()
        StartProgram()
        Dim pb = 図解析図.Instance.PictureBox1
        pb.Image = Nothing
        ホーム.Instance.Button18.PerformClick()
        Assert.Equal(Color.White.ToArgb(), DirectCast(pb.Image, Bitmap).GetPixel(0, 0).ToArgb())
    End Sub

    <Fact>
    Public Sub DetailSettingsButtonOpensTheTabOfTheChosenItem()
        StartProgram()
        ホーム.Instance.RadioButton4.Checked = True
        ホーム.Instance.Button22.PerformClick()
        Dim f = HomeDetailSettingsForm.Instance
        Assert.True(f.Visible)
        Assert.Same(f.TabPage2, f.TabControl1.SelectedTab)
    End Sub

    <Fact>
    Public Sub FullWidthDigitButtonOpensTheAnimation()
        StartProgram()
        解析動画.Instance.Hide()
        ホーム.Instance.Button８.PerformClick()
        Assert.True(解析動画.Instance.Visible)
    End Sub

    ' クラウニング with the face width box of ホーム詳細設定Ⅱ empty stops at that box's own message.
    <Fact>
    Public Sub CrowningRunWithEmptyFaceWidthAsksForIt()
        UseStandardGear()
        Dim h = ホーム.Instance
        Dim d2 = HomeDetailSettings2Form.Instance
        Dim putBack = Keep(h, d2)
        Try
            d2.TextBox9.Text = "0.5" : d2.TextBox10.Text = "100" : d2.TextBox12.Text = ""
            h.Button18.PerformClick()
            h.RadioButton26.Checked = True
            h.Button2.PerformClick()
            Assert.Equal("歯幅を半角の数値で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
        Finally
            putBack()
        End Try
    End Sub

    ' 歯面 with 包絡線 (詳細設定) runs on the transverse pressure angle; a run stopped by a later check
    ' puts back the user's angles and side choice, as a finished run does.
    <Fact>
    Public Sub StoppedToothFlankRunPutsBackThePressureAngles()
        UseStandardGear()
        Dim b = 設計基本諸元設計.Instance
        Dim d = HomeDetailSettingsForm.Instance
        Dim z = 図解析図.Instance
        Dim putBack = Keep(d, z)
        Try
            d.RadioButton37.Checked = True
            d.RadioButton2.Checked = True
            Dim before = {b.TextBox2.Text, b.TextBox6.Text}
            z.TextBox1.Text = "x"
            ホーム.Instance.Button18.PerformClick()
            ホーム.Instance.RadioButton5.Checked = True
            ホーム.Instance.Button2.PerformClick()
            Assert.Equal("解析図表示倍率を半角の数値で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
            Assert.Equal(before, {b.TextBox2.Text, b.TextBox6.Text})
            Assert.True(d.RadioButton2.Checked)
        Finally
            putBack()
        End Try
    End Sub

    ' クラウニング writes ホーム詳細設定Ⅱ's tolerance and face width into the design for the run; a run
    ' stopped by a later check puts the design's own values back.
    <Fact>
    Public Sub StoppedCrowningRunPutsBackTheDesignValues()
        UseStandardGear()
        Dim h = ホーム.Instance
        Dim b = 設計基本諸元設計.Instance
        Dim d2 = HomeDetailSettings2Form.Instance
        Dim z = 図解析図.Instance
        Dim putBack = Keep(h, d2, z)
        Try
            d2.TextBox9.Text = "0.5" : d2.TextBox10.Text = "100" : d2.TextBox12.Text = "20"
            Dim before = {b.TextBox46.Text, b.TextBox11.Text, b.TextBox10.Text, d2.TextBox10.Text}
            z.TextBox1.Text = "x"
            h.Button18.PerformClick()
            h.RadioButton26.Checked = True
            h.Button2.PerformClick()
            Assert.Equal("解析図表示倍率を半角の数値で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
            Assert.Equal(before, {b.TextBox46.Text, b.TextBox11.Text, b.TextBox10.Text, d2.TextBox10.Text})
        Finally
            putBack()
        End Try
    End Sub

    ' 正面圧力角０ (ホーム詳細設定Ⅱ) belongs to the 歯形修正 run: while 歯形修正中 is on, another item leaves
    ' the design's angle as it is.
    <Fact>
    Public Sub RunOtherThanProfileModificationKeepsTheAngle()
        UseStandardGear()
        Dim h = ホーム.Instance
        Dim b = 設計基本諸元設計.Instance
        Dim d2 = HomeDetailSettings2Form.Instance
        Dim z = 図解析図.Instance
        Dim putBack = Keep(d2, z)
        Try
            h.RadioButton32.Checked = True
            d2.RadioButton60.Checked = True
            Dim before = b.TextBox6.Text
            SetAnalysisZooms()
            h.Button18.PerformClick()
            h.RadioButton3.Checked = True
            h.Button2.PerformClick()
            Assert.Equal(before, b.TextBox6.Text)
        Finally
            h.RadioButton32.Checked = False
            putBack()
        End Try
    End Sub

    ' 歯形修正 with 修正歯形接触点データ (ホーム詳細設定Ⅱ) forces 右ねじれ and 右歯面 (歯車設定) for the run; a
    ' cancelled file dialog puts the user's choices back, as a finished run does.
    <Fact>
    Public Sub CancelledProfileModificationFilePutsBackTheGearSettings()
        UseStandardGear()
        Dim d2 = HomeDetailSettings2Form.Instance
        Dim g = 設定歯車設定.Instance
        Dim z = 図解析図.Instance
        Dim putBack = Keep(d2, g, z)
        Try
            d2.RadioButton36.Checked = True
            g.RadioButton55.Checked = True
            g.RadioButton35.Checked = True
            SetAnalysisZooms()
            ホーム.Instance.Button18.PerformClick()
            ホーム.Instance.RadioButton33.Checked = True
            AnswerFileDialog(Nothing, AddressOf ホーム.Instance.Button2.PerformClick)
            Assert.True(g.RadioButton55.Checked)
            Assert.True(g.RadioButton35.Checked)
        Finally
            putBack()
        End Try
    End Sub

    ' A 修正歯形接触点データ file laid out as 解析歯形修正 saves it, with the ずれ角 of its 2 row and the
    ' 歯形ＮＯ of its 2.2 row left empty: the load fills the boxes from the other fields and leaves
    ' those two boxes as they were.
    <Fact>
    Public Sub ProfileModificationFileWithEmptyFieldsLoads()
        UseStandardGear()
        Dim d2 = HomeDetailSettings2Form.Instance
        Dim z = 図解析図.Instance
        Dim putBack = Keep(d2, 設定歯車設定.Instance, z)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "load" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            Dim row = Function(f As String()) String.Join(",", f.Concat(Enumerable.Repeat("", 50 - f.Length)))
            IO.File.WriteAllLines(file, {
                row({"2", "D=", "2", "0", "0", "0", "0", "RB27C＝", "0", "RB34C＝", "1", "RB26C＝", "0", "RB23C = ", "1", "RB38C = ", "0",
                    "円弧位置係数1 = ", "0.1", "円弧位置係数2 = ", "0.1", "円弧半径係数1 = ", "0.2", "円弧半径係数2 = ", "0.2",
                    "直線位置係数1 = ", "0.1", "直線位置係数2 = ", "0.1", "直線修正角1 = ", "1", "直線修正角2＝", "1",
                    "円弧直線位置係数1 (仮)＝", "0", "円弧直線位置係数2 (仮)＝", "0", " (-)歯形１ずれ角 =  ", "", "ｖ11 =  ", "0", "ｖ12 =  ", "0", "ｖ21 = ", "0", "ｖ22 =  ", "0"}),
                row({"2.2", "D=", "2", "0", "0", "0", "0", "回転角範囲始 = ", "-5", "回転角範囲終 = ", "5", "回転角範囲表示分割係数 = ", "1", "歯形ＮＯ = ", ""})},
                Text.Encoding.GetEncoding("Shift_JIS"))
            d2.RadioButton36.Checked = True
            d2.TextBox30.Text = "0.01" : d2.TextBox75.Text = "0"
            SetAnalysisZooms()
            ホーム.Instance.Button18.PerformClick()
            ホーム.Instance.RadioButton33.Checked = True
            AnswerFileDialog(file, AddressOf ホーム.Instance.Button2.PerformClick)
            Assert.Equal({"-5", "5", "1", "0", "0.01"}, {d2.TextBox26.Text, d2.TextBox27.Text, d2.TextBox25.Text, d2.TextBox75.Text, d2.TextBox30.Text})
        Finally
            putBack()
            IO.File.Delete(file)
        End Try
    End Sub

End Class
