Imports Spurgear332

''' <summary>
''' The design forms: 設計基本諸元設計 (計算, 確定, preview), 設計各種 (span, over-pin), 設計諸元設計 (sheet,
''' preview, analysis summary), 課題対応 and 設計取説. With the test key the teeth, centre distance and
''' ratio are locked (z1 = 20, a = 50, i = 2.75), so the two gears differ by the plane angle φ.
''' </summary>
Public Class DesignTests

    ''' <summary>Enters the trial gear with φ, boxes 1-3 ticked, and presses 計算.</summary>
    Private Function Compute(phi As String) As 設計基本諸元設計
        StartProgram()
        Dim f = 設計基本諸元設計.Instance
        f.TabControl1.SelectedTab = f.TabPage2
        For Each c In {f.CheckBox1, f.CheckBox2, f.CheckBox3}
            c.Checked = True
        Next
        f.CheckBox4.Checked = False
        f.CheckBox5.Checked = False
        Dim boxes = {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox9, f.TextBox12, f.TextBox16, f.TextBox15, f.TextBox14, f.TextBox13, f.TextBox18, f.TextBox17}
        Dim values = {"0", "20", "20", "50", "2.75", "0.05", "0", "0.3", "0.3", "0", "0", "0", "0"}
        For i = 0 To boxes.Length - 1
            boxes(i).Text = values(i)
        Next
        f.TextBox6.Text = phi
        f.Button1.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub ComputeGivesPitchDiameterModuleTimesTeeth()
        Dim f = Compute("0")
        ' Spur: x01 = a / (1 + i) = 13.333333, and m = 2·x01·cos φ / z1.
        Assert.Equal(13.333333, CDbl(f.TextBox7.Text), 6)
        Assert.Equal(1.333333, CDbl(f.TextBox8.Text), 6)
        Assert.Equal(55.0, CDbl(f.TextBox19.Text))
        Assert.Equal(CDbl(f.TextBox8.Text) * 20, 2 * CDbl(f.TextBox7.Text), 4)

        f = Compute("20.364")
        Assert.Equal(1.25, CDbl(f.TextBox8.Text), 4)
        ' Helical: d = mn·z / cos β.
        Assert.Equal(1.25 * 20 / Math.Cos(20.364 * Math.PI / 180), 2 * CDbl(f.TextBox7.Text), 3)
    End Sub

    <Fact>
    Public Sub NonNumericInputIsClearedWithACaution()
        Dim f = Compute("abc")
        Assert.Equal("", f.TextBox6.Text)
        Assert.Equal("設計基準面の角度を半角の数値で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
        f.TextBox6.Text = "20.364"
    End Sub

    <Fact>
    Public Sub FaceWidthUnderItsMinimumIsClearedOnConfirm()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        Try
            ' 0.01 is the least face width of either gear.
            f.TextBox11.Text = "0.005"
            f.TabControl1.SelectedTab = f.TabPage2
            f.Button2.PerformClick()
            Assert.Equal("", f.TextBox11.Text)
            Assert.Equal("歯車１歯幅を有効範囲内で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
        Finally
            f.TextBox11.Text = "10"
        End Try
    End Sub

    <Fact>
    Public Sub SpanAndOverPinFollowTheSpecifications()
        Dim f = Compute("0")
        f.Button2.PerformClick()
        f.Button5.PerformClick()
        Dim k = 設計各種.Instance
        Dim m = CDbl(f.TextBox8.Text), x = 0.3
        Dim a = 20 * Math.PI / 180, inv = Math.Tan(a) - a
        ' Gear 1 (z = 20), span over n teeth: m·cos α·(π(n − 0.5) + z·inv α) + 2·x·m·sin α, less
        ' the thinning 0.05 for backlash times cos α.
        Dim n = CDbl(k.TextBox44.Text)
        Dim w = m * Math.Cos(a) * (Math.PI * (n - 0.5) + 20 * inv) + 2 * x * m * Math.Sin(a) - 0.05 * Math.Cos(a)
        Assert.Equal(w, CDbl(k.TextBox45.Text), 3)
        ' Gear 2 (z = 55, odd), over pins of the diameter d the form chose:
        ' M = z·m·cos α / cos φ · cos(90° / z) + d, inv φ = inv α + d / (z·m·cos α) − π / (2z) + 2·x·tan α / z.
        Dim z = 55.0, d = CDbl(k.TextBox142.Text)
        Dim invPhi = inv + d / (z * m * Math.Cos(a)) - Math.PI / (2 * z) + 2 * x * Math.Tan(a) / z
        Dim phi = 0.5
        For i = 1 To 50
            phi -= (Math.Tan(phi) - phi - invPhi) / Math.Tan(phi) ^ 2
        Next
        Assert.Equal(z * m * Math.Cos(a) / Math.Cos(phi) * Math.Cos(Math.PI / (2 * z)) + d, CDbl(k.TextBox144.Text), 3)
    End Sub

    ' With x1 = 0.8 the recommended pin's centre lies beyond the first range of gear 1's search, which
    ' so finds no pin: its two boxes stay empty instead of showing a measurement over a 0 mm pin.
    <Fact>
    Public Sub RecommendedOverPinIsNotShownWhereTheSearchFindsNoPin()
        Dim f = Compute("0")
        Dim k = 設計各種.Instance
        Dim putBack = Keep(f, k)
        Try
            f.TextBox16.Text = "0.8"
            f.Button1.PerformClick()
            f.Button2.PerformClick()
            f.Button5.PerformClick()
            Assert.Equal("", k.TextBox148.Text)
            Assert.Equal("", k.TextBox147.Text)
        Finally
            putBack()
            f.Button1.PerformClick()
            f.Button2.PerformClick()
        End Try
    End Sub

    ' ↓ under 任意ピン（玉）径 on 設計各種: a 3 mm pin rests on gear 2's flanks and measures as the formula
    ' above gives; a 1 mm pin is too thin to rest on gear 1's flanks and a 5 mm one rests on gear 2's
    ' tips, so neither has a measurement and its box stays empty.
    <Fact>
    Public Sub OverPinOfAGivenPinIsShownOnlyWhereThePinRestsOnTheFlanks()
        Dim f = Compute("0")
        f.Button2.PerformClick()
        Dim k = 設計各種.Instance
        Dim putBack = Keep(k)
        Try
            k.TabControl1.SelectedTab = k.TabPage15
            k.TextBox150.Text = "1"
            k.TextBox141.Text = "3"
            k.Button3.PerformClick()
            Assert.Equal("", k.TextBox149.Text)
            Dim m = CDbl(f.TextBox8.Text), a = 20 * Math.PI / 180, z = 55.0, d = 3.0
            Dim invPhi = Math.Tan(a) - a + d / (z * m * Math.Cos(a)) - Math.PI / (2 * z) + 2 * 0.3 * Math.Tan(a) / z
            Dim phi = 0.5
            For i = 1 To 50
                phi -= (Math.Tan(phi) - phi - invPhi) / Math.Tan(phi) ^ 2
            Next
            Assert.Equal(z * m * Math.Cos(a) / Math.Cos(phi) * Math.Cos(Math.PI / (2 * z)) + d, CDbl(k.TextBox146.Text), 4)
            k.TextBox141.Text = "5"
            k.Button3.PerformClick()
            Assert.Equal("", k.TextBox146.Text)
        Finally
            putBack()
        End Try
    End Sub

    ' 確定 searches where each gear's involute meets its root fillet, then redraws the sheets from the
    ' stored result (設計各種's 基本諸元確定 checked). With both roots below the base circles (α = 14.5°,
    ' x2 = −0.5) the root end of 変数V基礎の範囲 (V1H2基礎) must come out as the search gave it.
    <Fact>
    Public Sub ConfirmShowsTheRootEndOfTheFlankRangeAsSearched()
        Dim f = Compute("0")
        Dim putBack = Keep(f)
        Try
            f.TextBox2.Text = "14.5"
            f.TextBox16.Text = "0"
            f.TextBox15.Text = "-0.5"
            f.Button1.PerformClick()
            f.Button2.PerformClick()
            Dim k = 設計各種.Instance
            Dim shown1 = CDbl(k.TextBox110.Text), shown2 = CDbl(k.TextBox112.Text)
            ' 確定 leaves 基本諸元確定 unchecked: these search afresh, as a run does.
            Assert.Equal(k.変数範囲()(36), shown1, 9)
            Assert.Equal(k.CalculateVariableRange()(36), shown2, 9)
        Finally
            putBack()
            f.Button1.PerformClick()
            f.Button2.PerformClick()
        End Try
    End Sub

    <Fact>
    Public Sub SpecificationSheetShowsAndPreviews()
        Dim f = Compute("0")
        f.Button2.PerformClick()
        Dim s = 設計諸元設計.Instance
        Assert.Contains("ｄ１  =  26.666", s.TextBox78.Text)
        s.TabControl1.SelectedTab = s.TabPage2
        Assert.True(PreviewPages(s.PrintDocument4, s.PrintPreviewDialog4, s.Button5) > 0)
        Assert.Equal("元", s.TextBox51.Text)
    End Sub

    <Fact>
    Public Sub BasicSpecificationsPreview()
        Dim f = Compute("0")
        f.Button2.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage1
        Assert.Contains("【基本諸元】", f.TextBox77.Text)
        Assert.True(PreviewPages(f.PrintDocument1, f.PrintPreviewDialog1, f.Button74) > 0)
    End Sub

    <Fact>
    Public Sub AnalysisSummaryIsWritten()
        StartProgram()
        設計諸元設計.Instance.解析図説明コントロール()
        Assert.Contains("【解析項目】", 図解析図.Instance.TextBox2.Text)
        Assert.Contains("【解析項目】", 図解析図.Instance.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub HomeOpensTaskPagesAndDesignManual()
        StartProgram()
        ホーム.Instance.Button24.PerformClick()
        Assert.Same(課題対応.Instance.TabPage2, 課題対応.Instance.TabControl1.SelectedTab)
        Dim f = 設計基本諸元設計.Instance
        f.TabControl1.SelectedTab = f.TabPage2
        f.Button15.PerformClick()
        Dim m = 設計取説.Instance
        Assert.Same(m.TabPage3, m.TabControl1.SelectedTab)
        Assert.Contains("１．諸元Ⅰの設計", m.TextBox3.Text)
        Assert.Contains("６．確定", m.TextBox3.Text)
        Assert.Contains("またぎ歯厚", m.TextBox2.Text)
        Assert.Contains("設計諸量", m.TextBox1.Text)
    End Sub

    ' βP, the reference point and the module ticked (boxes 3, 4 and 5) fix no centre distance or
    ' ratio: 計算 leaves the entered values as they are instead of writing zeros over them.
    <Fact>
    Public Sub ComputeWithPlaneAngleReferencePointAndModuleTickedKeepsTheValues()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        Dim putBack = Keep(f)
        Try
            f.TabControl1.SelectedTab = f.TabPage2
            f.CheckBox1.Checked = False
            f.CheckBox2.Checked = False
            For Each c In {f.CheckBox3, f.CheckBox4, f.CheckBox5}
                c.Checked = True
            Next
            f.Button1.PerformClick()
            Assert.Equal("50", f.TextBox4.Text)
            Assert.Equal("2.75", f.TextBox5.Text)
        Finally
            putBack()
            f.Button1.PerformClick()
            f.Button2.PerformClick()
        End Try
    End Sub

    ' ① 目標モジュール設定範囲計算 with 歯数１ left empty (as a range check leaves it) shows the caution.
    <Fact>
    Public Sub ModuleRangeWithToothCountEmptyShowsACaution()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        Dim putBack = Keep(f)
        Try
            f.TabControl1.SelectedTab = f.TabPage2
            f.TextBox3.Text = ""
            f.Button22.PerformClick()
            Assert.Equal("歯数１を半角の数値で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
        Finally
            putBack()
        End Try
    End Sub

    ' 再設計 to a new centre distance with 設計基準点 left empty (as its range check leaves it) shows
    ' the caution.
    <Fact>
    Public Sub RescaleWithReferencePointEmptyShowsACaution()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        Dim putBack = Keep(f)
        Try
            f.TabControl1.SelectedTab = f.TabPage4
            f.TextBox7.Text = ""
            f.TextBox35.Text = "60"
            f.Button26.PerformClick()
            Assert.Equal("設計諸元を半角の数値で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
        Finally
            putBack()
        End Try
    End Sub

    ' 設計図 with キー溝付円筒 on and its keyway position ｂ left empty stops at the caution, and the
    ' choices the drawing switches while it runs (表示設定's 変数 Ｂ and 使用諸元, 歯車設定's 左歯面,
    ' 軸間加工誤差１) are as the user left them.
    <Fact>
    Public Sub DesignSheetWithKeywayPositionEmptyShowsACautionAndKeepsTheSettings()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        Dim s = 設定表示設定.Instance
        Dim d = HomeDetailSettingsForm.Instance
        Dim back = Keep(f, 図設計図.Instance, s, 設定歯車設定.Instance, d)
        Try
            s.RadioButton44.Checked = True
            s.RadioButton40.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            f.TextBox14.Text = "0.1"
            d.RadioButton92.Checked = True
            d.TextBox151.Text = ""
            DrawDesignSheet()
            Assert.Equal("詳細設定のキー溝付円筒寸法を半角の数値で入力してください．", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
            Assert.True(s.RadioButton44.Checked)
            Assert.True(s.RadioButton40.Checked)
            Assert.True(設定歯車設定.Instance.RadioButton35.Checked)
            Assert.Equal("0.1", f.TextBox14.Text)
        Finally
            back()
        End Try
    End Sub

End Class
