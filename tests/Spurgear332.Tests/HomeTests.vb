Imports Spurgear332

Public Class HomeTests

    <Fact>
    Public Sub RunWithChosenItemReachesTheAnalysis()
        UseStandardGear()
        Dim h = ホーム.Instance
        Dim z = 図解析図.Instance
        For Each t In {z.TextBox1, z.TextBox3, z.TextBox5, z.TextBox7, z.TextBox9} : t.Text = "10" : Next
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
            For Each t In {z.TextBox1, z.TextBox3, z.TextBox5, z.TextBox7, z.TextBox9} : t.Text = "10" : Next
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
            For Each t In {z.TextBox1, z.TextBox3, z.TextBox5, z.TextBox7, z.TextBox9} : t.Text = "10" : Next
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
            For Each t In {z.TextBox1, z.TextBox3, z.TextBox5, z.TextBox7, z.TextBox9} : t.Text = "10" : Next
            ホーム.Instance.Button18.PerformClick()
            ホーム.Instance.RadioButton33.Checked = True
            AnswerFileDialog(Nothing, AddressOf ホーム.Instance.Button2.PerformClick)
            Assert.True(g.RadioButton55.Checked)
            Assert.True(g.RadioButton35.Checked)
        Finally
            putBack()
        End Try
    End Sub

End Class
