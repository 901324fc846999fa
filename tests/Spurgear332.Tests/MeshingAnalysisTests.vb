Imports Spurgear332

''' <summary>
''' The meshing analyses of ホーム's 解析項目Ⅱ (速度, すべり率, 曲率, 歯あたり, クラウニング), run on the
''' standard gear with ホーム詳細設定Ⅱ as the program starts it: each draws along the path of contact,
''' not only at the pitch point P.
''' </summary>
Public Class MeshingAnalysisTests
    Implements IDisposable

    ' The choices a test made go with its ホーム詳細設定Ⅱ: the next one starts from the start values.
    Public Sub Dispose() Implements IDisposable.Dispose
        HomeDetailSettings2Form.Instance.Dispose()
    End Sub

    ' Runs the analysis item from ホーム after clearing the charts, with a new ホーム詳細設定Ⅱ (its
    ' start values) on which the given choice, if any, is made first.
    Private Shared Sub Run(item As String, Optional choice As Action(Of HomeDetailSettings2Form) = Nothing)
        UseStandardGear()
        HomeDetailSettings2Form.Instance.Dispose()
        choice?.Invoke(HomeDetailSettings2Form.Instance)
        ホーム.Instance.Button18.PerformClick()
        DirectCast(ホーム.Instance.Controls.Find(item, True)(0), RadioButton).Checked = True
        ホーム.Instance.Button2.PerformClick()
    End Sub

    ' Largest side, in mm of the model, of the box around the pixels of the colour in the view.
    Private Shared Function Spread(pb As PictureBox, c As Color) As Double
        Return Spread(DirectCast(pb.Image, Bitmap), c)
    End Function

    Private Shared Function Spread(bmp As Bitmap, c As Color) As Double
        Dim x0 = bmp.Width, y0 = bmp.Height, x1 = -1, y1 = -1
        For x = 0 To bmp.Width - 1
            For y = 0 To bmp.Height - 1
                If bmp.GetPixel(x, y).ToArgb() = c.ToArgb() Then
                    x0 = Math.Min(x0, x) : x1 = Math.Max(x1, x)
                    y0 = Math.Min(y0, y) : y1 = Math.Max(y1, y)
                End If
            Next
        Next
        Dim mm = 図解析図.Instance.座標基準()(1) * CDbl(図解析図.Instance.TextBox1.Text)
        Return Math.Max(x1 - x0, y1 - y0) / mm
    End Function

    ' 速度 (with its factor at the lower end, so that each vector is short), すべり率, 曲率 and
    ' 歯あたり draw their marks in blue at contact points along the path of contact. The plan view
    ' shows the path of contact of the standard gear over about 4 mm.
    <Theory>
    <InlineData("RadioButton11")>
    <InlineData("RadioButton34")>
    <InlineData("RadioButton10")>
    <InlineData("RadioButton9")>
    Public Sub DrawsOverThePathOfContact(item As String)
        If item = "RadioButton11" Then Run(item, Sub(f) f.TextBox3.Text = "0.01") Else Run(item)
        Assert.InRange(Spread(図解析図.Instance.PictureBox1, Color.Blue), 1.5, 10)
        ' 歯あたり's summary (諸量 on 図解析図's first tab, 解析図) names the one face and the one place chosen.
        If item = "RadioButton9" Then Assert.Equal({1, 1}, {"選択歯面", "選択場所"}.Select(Function(w) Split(図解析図.Instance.TextBox2.Text, w).Length - 1))
    End Sub

    ' クラウニング draws on the 解析図１ tab it selects: the flank of gear 1 and, in red, the path of
    ' contact across it, not only the mark of the contact point at rotation zero.
    <Fact>
    Public Sub CrowningDrawsThePathOfContactOnItsOwnTab()
        Run("RadioButton26")
        Dim f = 図解析図.Instance
        Assert.Same(f.TabPage4, f.TabControl1.SelectedTab)
        Assert.True(Spread(f.PictureBox13, Color.Blue) > 3)
        Assert.InRange(Spread(f.PictureBox13, Color.Red), 1.5, 20)
    End Sub

    ' Gear 2's flank and contact line come in green on the same tab, over gear 1's flank at P (at
    ' rotation zero the two flanks are shown interfering, as the manual says).
    <Fact>
    Public Sub CrowningDrawsGear2InGreenOverGear1()
        Run("RadioButton26")
        Assert.InRange(Spread(図解析図.Instance.PictureBox13, Color.Green), 3, 20)
    End Sub

    ' With すべり率２ (ホーム詳細設定Ⅱ's RadioButton25) すべり率 draws gear 2's marks in green on
    ' 図解析図, mapped back from gear 2's frame onto the path of contact, not on 図特性図's charts.
    <Fact>
    Public Sub SlidingRatioOfGear2DrawsInGreenAlongThePathOfContact()
        Try
            Run("RadioButton34", Sub(f) f.RadioButton25.Checked = True)
            Assert.InRange(Spread(図解析図.Instance.PictureBox1, Color.Green), 1.5, 10)
        Finally
            HomeDetailSettings2Form.Instance.RadioButton24.Checked = True
        End Try
    End Sub

    ' What the run draws reaches the screen: the last time the plan view was painted, its picture
    ' already held the red path of contact.
    <Fact>
    Public Sub CrowningRunShowsItsPathOfContact()
        Dim shown As Bitmap = Nothing
        Dim pb = 図解析図.Instance.PictureBox13
        Dim paint As PaintEventHandler = Sub(o, e) shown = CType(pb.Image.Clone(), Bitmap)
        AddHandler pb.Paint, paint
        Try
            Run("RadioButton26")
            Application.DoEvents()
        Finally
            RemoveHandler pb.Paint, paint
        End Try
        Assert.InRange(Spread(shown, Color.Red), 1.5, 20)
    End Sub

    ' 歯形修正 with 潤滑状態 sweeps 回転角範囲 (−10 to 10, 分割係数 1) and saves the contact point of
    ' each step to the file chosen in the save dialog: eleven D=1 rows, not all at the origin.
    <Fact>
    Public Sub LubricatedSweepWritesNonZeroContactRows()
        StartProgram()
        Dim putBack = Keep(ホーム.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Dim saved = IO.Path.Combine(IO.Path.GetTempPath(), "lub" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            AnswerFileDialog(saved, Sub() Run("RadioButton33", Sub(f) f.RadioButton30.Checked = True))
            Dim rows = IO.File.ReadAllLines(saved, Text.Encoding.GetEncoding("Shift_JIS")).Select(Function(l) l.Split(","c)).Where(Function(f) f(1) = "D=" AndAlso f(2) = "1").ToArray()
            Assert.Equal(11, rows.Length)
            Assert.Contains(rows, Function(f) {f(8), f(10), f(12)}.Any(Function(v) CDbl(v) <> 0))
        Finally
            Spurgear332.My.MyProject.Forms.各種コーション表示.Close()
            putBack()
            IO.File.Delete(saved)
        End Try
    End Sub

    ' 歯形修正 直線: after a run has set the relief up (TextBox42 = 1 puts the trim radius 1.25 mm
    ' below the tip), 解析歯形修正.KAMIAI12C puts the flank point at the tip end of the roll range
    ' on the straight relief, not at the origin: on the line from the start point the run stored
    ' (TextBox151, 149, on the trim radius) in the flank's direction at the start's roll angle
    ' (TextBox123) turned back by 修正角１ (TextBox20, degrees), and farther from the axis than that
    ' start. At face 0 (slot 5) the relief is not twisted, and the standard gear (RadioButton36)
    ' takes the boxes unsigned. The slots are filled as 円弧直線接点コントロール fills them.
    <Fact>
    Public Sub StraightReliefKeepsPointsBeyondTheTrimRadius()
        StartProgram()
        Dim putBack = Keep(ホーム.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Try
            Run("RadioButton33", Sub(f)
                                     f.RadioButton27.Checked = True
                                     f.RadioButton23.Checked = True
                                     f.TextBox42.Text = "1"
                                 End Sub)
            ' The run checks ホーム's RadioButton32, which KAMIAI12C reads, only while it calculates.
            ホーム.Instance.RadioButton32.Checked = True
            Dim k = 設計各種.Instance.変数範囲()
            Dim x(150) As Double
            Dim slots = {20, 21, 61, 62, 22, 23, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 8, 9}
            Dim keys = {2, 3, 35, 36, 4, 5, 10, 11, 1, 28, 12, 13, 14, 15, 16, 17, 18, 19, 29, 30, 31, 32}
            For i = 0 To slots.Length - 1
                x(slots(i)) = k(keys(i))
            Next
            x(6) = k(35)
            Call New 解析歯形修正().KAMIAI12C(x)
            Dim h = HomeDetailSettings2Form.Instance
            Dim a = CDbl(h.TextBox123.Text) - CDbl(h.TextBox20.Text) * Math.PI / 180
            Dim ox = CDbl(h.TextBox151.Text), oy = CDbl(h.TextBox149.Text)
            Assert.Equal(0, (x(51) - ox) * Math.Cos(a) - (x(52) - oy) * Math.Sin(a), 9)
            Assert.True(x(51) ^ 2 + x(52) ^ 2 > ox ^ 2 + oy ^ 2)
        Finally
            putBack()
        End Try
    End Sub

    ' The run switches 設定表示設定's 基準点 / 線 / 面 choice (RadioButton19, 18, 16) for its own use
    ' and puts the user's choice back afterwards.
    <Fact>
    Public Sub RunLeavesThePointLineSurfaceChoiceOfTheDisplaySettings()
        StartProgram()
        Dim putBack = Keep(設定表示設定.Instance)
        設定表示設定.Instance.RadioButton16.Checked = True
        Run("RadioButton11")
        Assert.True(設定表示設定.Instance.RadioButton16.Checked)
        putBack()
    End Sub

    ' 歯形修正 直線＋円弧 on the standard (helical) gear, 0.7 / 1.0 / 0.5 for both gears: the relief
    ' start points lie on the flank, so the run shows no 「ＮＧです」 caution and computes 修正角１ and
    ' 修正角２ (TextBox20, TextBox22; an NG run leaves 修正角１ at 50° or more).
    <Fact>
    Public Sub StraightAndArcReliefOnTheHelicalGearPassesItsChecks()
        StartProgram()
        Dim putBack = Keep(ホーム.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Dim caution = Function() Spurgear332.My.MyProject.Forms.各種コーション表示
        Try
            caution().Label1.Text = ""
            Run("RadioButton33", Sub(f)
                                     f.RadioButton27.Checked = True
                                     f.RadioButton38.Checked = True
                                     f.TextBox42.Text = "0.7" : f.TextBox41.Text = "0.7"
                                     f.TextBox24.Text = "1" : f.TextBox23.Text = "1"
                                     f.TextBox76.Text = "0.5" : f.TextBox77.Text = "0.5"
                                 End Sub)
            Dim f2 = HomeDetailSettings2Form.Instance
            Assert.DoesNotContain("ＮＧです", caution().Label1.Text)
            Assert.InRange(CDbl(f2.TextBox20.Text), 2, 30)
            Assert.InRange(CDbl(f2.TextBox22.Text), 2, 30)
        Finally
            caution().Close()
            putBack()
        End Try
    End Sub

    ' 歯あたり with ホーム詳細設定Ⅰ's 歯車１ (CheckBox55) unticked goes on through its wrap angles and
    ' ends; a run that never ends is stopped after two minutes and fails.
    <Fact>
    Public Sub ToothBearingWithoutTheGear1TraceEnds()
        StartProgram()
        Dim putBack = Keep(HomeDetailSettingsForm.Instance)
        Try
            HomeDetailSettingsForm.Instance.CheckBox55.Checked = False
            WithinTwoMinutes("歯あたり", Sub() Run("RadioButton9"))
        Finally
            putBack()
        End Try
    End Sub

    ' 歯形修正 円弧 and 直線 on gear 2 (解析歯形修正.KAMIAI12C2, after a run has set the relief up):
    ' the left flank (設定歯車設定's 左歯面) is relieved as the mirror of the right flank, so at face 0
    ' its point at the mirrored roll is the right flank's with y negated. Roll 1.1 lies in the
    ' relief of the standard gear when it starts one module below the tip.
    <Theory>
    <InlineData("RadioButton26")>
    <InlineData("RadioButton23")>
    Public Sub Gear2ReliefOfTheLeftFlankMirrorsTheRightFlank(kind As String)
        StartProgram()
        Dim putBack = Keep(ホーム.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Try
            Run("RadioButton33", Sub(f)
                                     f.RadioButton27.Checked = True
                                     DirectCast(f.Controls.Find(kind, True)(0), RadioButton).Checked = True
                                     f.TextBox24.Text = "1" : f.TextBox23.Text = "1"
                                     f.TextBox42.Text = "1" : f.TextBox41.Text = "1"
                                 End Sub)
            ホーム.Instance.RadioButton32.Checked = True
            Dim point = Function(flank As RadioButton, roll As Double)
                            flank.Checked = True
                            Dim x(150) As Double
                            x(6) = roll
                            Call New 解析歯形修正().KAMIAI12C2(x)
                            Return {x(115), x(116)}
                        End Function
            Dim right = point(設定歯車設定.Instance.RadioButton36, 1.1)
            Dim left = point(設定歯車設定.Instance.RadioButton35, -1.1)
            Assert.NotEqual(0, right(0))
            Assert.Equal(right(0), left(0), 9)
            Assert.Equal(-right(1), left(1), 9)
        Finally
            putBack()
        End Try
    End Sub

    ' 会線 with 接触面 (ホーム詳細設定's CheckBox41 alone) draws the contact surface of the standard
    ' gear column by column across the face width b = 10 mm: in the side view (PictureBox2) it is b
    ' tall, and every column reaches the lower face end, not only the first one.
    <Fact>
    Public Sub ContactSurfaceSpansTheFaceWidthInEveryColumn()
        StartProgram()
        Dim putBack = Keep(HomeDetailSettingsForm.Instance)
        Try
            With HomeDetailSettingsForm.Instance
                .CheckBox44.Checked = False : .CheckBox43.Checked = False : .CheckBox41.Checked = True
            End With
            Run("RadioButton6")
        Finally
            putBack()
        End Try
        Dim bmp = DirectCast(図解析図.Instance.PictureBox2.Image, Bitmap)
        Dim rows = Enumerable.Range(0, bmp.Height).Select(Function(y) Enumerable.Range(0, bmp.Width).Where(Function(x) bmp.GetPixel(x, y).ToArgb() = Color.Blue.ToArgb()).ToArray()).ToArray()
        Dim drawn = Enumerable.Range(0, bmp.Height).Where(Function(y) rows(y).Length > 0).ToArray()
        Dim top = rows(drawn.First()), bottom = rows(drawn.Last())
        Dim mm = 図解析図.Instance.座標基準()(1) * CDbl(図解析図.Instance.TextBox1.Text)
        Assert.InRange((drawn.Last() - drawn.First() + 1) / mm, 9.9, 10.1)
        Assert.InRange(bottom.Min(), top.Min() - 2, top.Min() + 2)
        Assert.InRange(bottom.Max(), top.Max() - 2, top.Max() + 2)
    End Sub

    ' 歯形修正 直線＋円弧 sets 設定表示設定's TextBox14 to 0 for each of its phases and puts the user's
    ' value back at the end, also after the arc and line phase.
    <Fact>
    Public Sub StraightAndArcReliefGivesBackTheDisplayTextBox14()
        StartProgram()
        Dim putBack = Keep(ホーム.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Try
            設定表示設定.Instance.TextBox14.Text = "10"
            Run("RadioButton33", Sub(f)
                                     f.RadioButton27.Checked = True
                                     f.RadioButton38.Checked = True
                                     f.TextBox42.Text = "0.7" : f.TextBox41.Text = "0.7"
                                     f.TextBox24.Text = "1" : f.TextBox23.Text = "1"
                                     f.TextBox76.Text = "0.5" : f.TextBox77.Text = "0.5"
                                 End Sub)
            Assert.Equal("10", 設定表示設定.Instance.TextBox14.Text)
        Finally
            Spurgear332.My.MyProject.Forms.各種コーション表示.Close()
            putBack()
        End Try
    End Sub

    ' 歯形修正 with 潤滑状態 over a 回転角範囲 that starts and ends at the same angle saves the contact
    ' point of that one angle and ends; a run that never ends is stopped after two minutes and fails.
    <Fact>
    Public Sub LubricatedSweepOverOneAngleWritesOneRow()
        StartProgram()
        Dim putBack = Keep(ホーム.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Dim saved = IO.Path.Combine(IO.Path.GetTempPath(), "lub" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            Dim oneAngle = Sub(f As HomeDetailSettings2Form)
                               f.RadioButton30.Checked = True
                               f.TextBox26.Text = "0" : f.TextBox27.Text = "0"
                           End Sub
            WithinTwoMinutes("歯形修正", Sub() AnswerFileDialog(saved, Sub() Run("RadioButton33", oneAngle)))
            Dim rows = IO.File.ReadAllLines(saved, Text.Encoding.GetEncoding("Shift_JIS")).Select(Function(l) l.Split(","c)).Where(Function(f) f(1) = "D=" AndAlso f(2) = "1").ToArray()
            Assert.Single(rows)
        Finally
            Spurgear332.My.MyProject.Forms.各種コーション表示.Close()
            putBack()
            IO.File.Delete(saved)
        End Try
    End Sub

    ' 歯形修正 with 潤滑状態 whose save dialog is cancelled saves nothing and gives back the settings it
    ' switched for its phases, as a finished run does: 設定表示設定's TextBox14 and ホーム詳細設定's
    ' CheckBox30 keep the user's values.
    <Fact>
    Public Sub LubricatedSweepCancelledGivesBackTheSettings()
        StartProgram()
        Dim putBack = Keep(ホーム.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Try
            設定表示設定.Instance.TextBox14.Text = "10"
            HomeDetailSettingsForm.Instance.CheckBox30.Checked = True
            AnswerFileDialog(Nothing, Sub() Run("RadioButton33", Sub(f) f.RadioButton30.Checked = True))
            Assert.Equal("10", 設定表示設定.Instance.TextBox14.Text)
            Assert.True(HomeDetailSettingsForm.Instance.CheckBox30.Checked)
        Finally
            putBack()
        End Try
    End Sub

End Class
