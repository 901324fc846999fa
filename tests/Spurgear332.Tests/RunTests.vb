Imports Spurgear332

''' <summary>
''' Items run from ホーム's 解析ＧＯ (Button2) on a gear confirmed on 設計基本諸元設計.
''' </summary>
Public Class RunTests

    ' 歯面 with the default display method 外形表示 draws the outline of the flank on the analysis figure.
    <Fact>
    Public Sub ToothSurfaceOutlineIsDrawn()
        UseStandardGear()
        With HomeDetailSettingsForm.Instance
            .RadioButton39.Checked = True : .CheckBox33.Checked = True : .RadioButton6.Checked = True
        End With
        ホーム.Instance.Button13.PerformClick()
        設計基本諸元設計.Instance.Button2.PerformClick()
        ホーム.Instance.Button18.PerformClick()
        ホーム.Instance.RadioButton5.Checked = True
        ホーム.Instance.Button2.PerformClick()
        Dim b As New Bitmap(図解析図.Instance.PictureBox2.Image)
        Dim ink = 0
        For x = 0 To b.Width - 1
            For y = 0 To b.Height - 1
                If b.GetPixel(x, y).B > b.GetPixel(x, y).R + 100 Then ink += 1
            Next
        Next
        Assert.True(ink > 50)
    End Sub

    ' データ入力 (RadioButton14) draws the point file the user picks, as 解析歯面１ or 解析歯面１Ｂ
    ' (ホーム詳細設定), turned by the angle of 設定表示設定 (TextBox12, in degrees): 10 turns the chain
    ' near P, and 360 draws it where 0 does.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ToothSurfacePointFileIsTurnedByTheDisplayAngle(flankB As Boolean)
        UseStandardGear()
        Dim putBack = Keep(HomeDetailSettingsForm2.Instance)
        HomeDetailSettingsForm2.Instance.RadioButton3.Checked = flankB
        HomeDetailSettingsForm2.Instance.RadioButton4.Checked = Not flankB
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "points.txt")
        Dim rows = {"1,D=,11,,,,,,13,,0.5,,0", "2,D=,1,,,,,,14,,1,,0", "3,D=,1,,,,,,13.5,,2,,0"}
        IO.File.WriteAllLines(file, rows.Select(Function(r) r & New String(","c, 37)))
        Dim angle = 設定表示設定.Instance.TextBox12
        Dim kept = angle.Text
        Dim drawn = Function(degrees As String) As Bitmap
                        ホーム.Instance.Button18.PerformClick()
                        ホーム.Instance.RadioButton14.Checked = True
                        angle.Text = degrees
                        AnswerFileDialog(file, AddressOf ホーム.Instance.Button2.PerformClick)
                        Return New Bitmap(If(flankB, 図解析図.Instance.PictureBox3, 図解析図.Instance.PictureBox1).Image)
                    End Function
        Try
            Dim at0 = drawn("0")
            Dim ink = If(flankB, Color.Green, Color.Blue).ToArgb()
            Assert.True(Enumerable.Range(0, at0.Width * at0.Height).Count(Function(i) at0.GetPixel(i Mod at0.Width, i \ at0.Width).ToArgb() = ink) > 10, "nothing was drawn")
            Assert.False(Same(at0, drawn("10")), "10 degrees did not turn the drawing")
            Assert.True(Same(at0, drawn("360")), "360 degrees did not draw it where 0 does")
        Finally
            angle.Text = kept
            putBack()
            IO.File.Delete(file)
        End Try
    End Sub

End Class
