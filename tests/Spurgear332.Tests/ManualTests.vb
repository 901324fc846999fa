Imports Spurgear332

Public Class ManualTests

    ' Clicks a page button and checks that the page's text and picture were put in place.
    Private Shared Sub ShowsPage(page As Button, text As TextBox, picture As PictureBox)
        ' The text and picture are cleared first, so the checks below pass only if the click
        ' itself fills them, not because an earlier page left content behind.
        text.Text = ""
        picture.Image = Nothing
        page.PerformClick()
        ' Trim makes a page whose text is only whitespace fail as empty.
        Assert.NotEqual("", text.Text.Trim())
        Assert.NotNull(picture.Image)
    End Sub

    <Fact>
    Public Sub HomeManualIOpensOnTheChosenTabAndShowsAPage()
        StartProgram()
        ホーム.Instance.RadioButton3.Checked = True
        ホーム.Instance.Button10.PerformClick()
        Dim f = HomeManualForm.Instance
        ' After Button10 is clicked with RadioButton3 chosen on ホーム, the form must be showing
        ' TabPage1.
        Assert.Same(f.TabPage1, f.TabControl1.SelectedTab)
        ShowsPage(f.Button6, f.TextBox77, f.PictureBox1)
    End Sub

    <Fact>
    Public Sub HomeManualIIShowsTheShiftedToothContactPage()
        StartProgram()
        ホーム.Instance.RadioButton9.Checked = True
        ホーム.Instance.Button20.PerformClick()
        Dim f = HomeManualForm2.Instance
        Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
        ShowsPage(f.CategoryButton10, f.TextBox2, f.PictureBox3)
        ' The page must be the shifted-tooth variant, not just any page.
        Assert.Contains("転位歯形の場合", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub HomeManualIIShowsTheShiftedToothCurvaturePage()
        StartProgram()
        Dim f = HomeManualForm2.Instance
        ' No ホーム button opens this form here; the tab is selected directly before its page button
        ' is clicked.
        f.TabControl1.SelectedTab = f.TabPage2
        ShowsPage(f.ButtonB14, f.TextBox1, f.PictureBox2)
        Assert.Contains("転位歯形の場合", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub HomeManualIIIOpensAndShowsAPage()
        StartProgram()
        ホーム.Instance.RadioButton15.Checked = True
        ホーム.Instance.Button35.PerformClick()
        Dim f = HomeManualForm3.Instance
        Assert.Same(f.TabPage1, f.TabControl1.SelectedTab)
        ShowsPage(f.ButtonA4, f.TextBox77, f.PictureBox1)
    End Sub

    <Fact>
    Public Sub HomeManualIVOpensAndShowsAPage()
        StartProgram()
        ホーム.Instance.Button7.PerformClick()
        Dim f = HomeManualForm4.Instance
        Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
        ShowsPage(f.Button5, f.TextBox3, f.PictureBox3)
    End Sub

    <Fact>
    Public Sub SoftwareGuideOpensAndShowsAPage()
        StartProgram()
        ホーム.Instance.Button5.PerformClick()
        Dim f = ホームソフト解説.Instance
        ' The guide opens on TabPage4, so the test moves to TabPage1 before clicking Button23.
        Assert.Same(f.TabPage4, f.TabControl1.SelectedTab)
        f.TabControl1.SelectedTab = f.TabPage1
        ShowsPage(f.Button23, f.TextBox77, f.PictureBox1)
    End Sub

    <Fact>
    Public Sub AnalysisProcedureOpensWithItsPage()
        StartProgram()
        ホーム解析手順.Instance.Close()
        ホーム.Instance.Button6.PerformClick()
        ' Instance is read after Button6 is clicked, so f is the form that the click showed, not
        ' the one closed above.
        Dim f = ホーム解析手順.Instance
        Assert.True(f.Visible)
        Assert.Contains("解析手順", f.TextBox77.Text)
        ' The expected phrase is built from Button2's current caption, so renaming that button
        ' still needs the page text to match it.
        Assert.Contains(ホーム.Instance.Button2.Text & "のボタンを押す", f.TextBox77.Text)
        Assert.NotNull(f.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub DiagramManualShowsAPage()
        StartProgram()
        Dim f = 図取説.Instance
        f.TabControl1.SelectedTab = f.TabPage10
        ShowsPage(f.Button13, f.TextBox10, f.PictureBox10)
    End Sub

    <Fact>
    Public Sub SettingsManualOpensFromGearSettingsAndShowsAPage()
        StartProgram()
        設定歯車設定.Instance.Button14.PerformClick()
        Dim f = 設定取説.Instance
        f.TabControl1.SelectedTab = f.TabPage1
        ShowsPage(f.ButtonA1, f.TextBox77, f.PictureBox1)
    End Sub

    <Fact>
    Public Sub CautionOpensAndItsButtonClosesIt()
        StartProgram()
        Dim f = 各種コーション表示.Instance
        ' The caution is already visible after start-up, with no click.
        Assert.True(f.Visible)
        f.Button1.PerformClick()
        ' IsDisposed, not Visible, is checked, so a button that only hid the form would fail.
        Assert.True(f.IsDisposed)
    End Sub

End Class
