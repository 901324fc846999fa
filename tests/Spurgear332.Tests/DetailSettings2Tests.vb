Imports Spurgear332

Public Class DetailSettings2Tests
    Implements IDisposable

    ' ホーム詳細設定Ⅱ as the test found it: a later analysis reads its coefficients and radii.
    Private putBack As Action

    Private Function Open() As HomeDetailSettings2Form
        UseStandardGear()
        ホーム.Instance.Button34.PerformClick()
        putBack = Keep(HomeDetailSettings2Form.Instance)
        Return HomeDetailSettings2Form.Instance
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        putBack?.Invoke()
    End Sub

    <Fact>
    Public Sub CrowningGivesTheRadiiOfCurvatureAndBack()
        Dim f = Open()
        Assert.True(f.Visible)
        f.TabControl1.SelectedTab = f.TabPage5
        f.TextBox12.Text = "20"
        f.TextBox78.Text = "0.01"
        f.TextBox79.Text = "0.02"
        f.Button1.PerformClick()
        Assert.Equal(5000, Val(f.TextBox88.Text), 3)
        Assert.Equal(2500, Val(f.TextBox86.Text), 3)
        Assert.Equal(1666.667, Val(f.TextBox84.Text), 3)
        Assert.Equal(5675.61, Val(f.TextBox208.Text), 3)
        Assert.Equal(0.0005, Val(f.TextBox193.Text), 6)
        f.TextBox78.Text = "0"
        f.TextBox79.Text = "0"
        f.TextBox18.Text = "9"
        f.Button2.PerformClick()
        Assert.Equal(0.01, Val(f.TextBox78.Text), 6)
        Assert.Equal(0.02, Val(f.TextBox79.Text), 6)
        Assert.Equal(0.03, Val(f.TextBox18.Text), 6)
    End Sub

    <Fact>
    Public Sub ArcRadiusFromTheDrawingReachesTheAnalysis()
        Dim f = Open()
        f.TabControl1.SelectedTab = f.TabPage8
        f.TextBox179.Text = "7" : f.TextBox181.Text = "9"
        f.Button4.PerformClick()
        Assert.Equal(7, Val(f.TextBox21.Text), 6)
        Assert.Equal(9, Val(f.TextBox17.Text), 6)
    End Sub

    <Fact>
    Public Sub ProfileModificationGoesToTheDrawingAndBack()
        Dim f = Open()
        With 設計基本諸元設計.Instance
            .TextBox8.Text = "2" : .TextBox7.Text = "40" : .TextBox4.Text = "100"
            .TextBox16.Text = "0.5" : .TextBox14.Text = "0.25"
        End With
        f.TabControl1.SelectedTab = f.TabPage8
        Dim ra As Double = If(設定表示設定.Instance.RadioButton41.Checked, 42, 43.5)
        f.TextBox42.Text = "0.4" : f.TextBox20.Text = "1" : f.TextBox24.Text = "0.4" : f.TextBox76.Text = "5"
        f.Button3.PerformClick()
        Assert.Equal(2 * (ra - 0.8), Val(f.TextBox164.Text), 6)
        ' 円弧半径 = 円弧半径係数 × the involute's radius of curvature where the arc starts (設定３).
        Dim rb As Double = 40 * Math.Cos(Math.Atan(Math.Tan(20 * Math.PI / 180) / Math.Cos(20.364 * Math.PI / 180)))
        Assert.Equal(5 * Math.Sqrt((ra - 0.8) ^ 2 - rb ^ 2), Val(f.TextBox179.Text), 4)
        Assert.True(Val(f.TextBox186.Text) > 0)
        f.TextBox42.Text = "0" : f.TextBox20.Text = "0" : f.TextBox76.Text = "0"
        f.Button4.PerformClick()
        Assert.Equal(0.4, Val(f.TextBox42.Text), 6)
        Assert.Equal(1, Val(f.TextBox20.Text), 6)
        Assert.Equal(5, Val(f.TextBox76.Text), 6)
    End Sub

    <Fact>
    Public Sub FlatGearTakesNoShareOfTheRelativeCurvatureOnAHelicalPair()
        Dim f = Open()
        設計基本諸元設計.Instance.TextBox6.Text = "30"
        f.TabControl1.SelectedTab = f.TabPage5
        f.TextBox12.Text = "20"
        f.TextBox208.Text = "0"
        f.TextBox209.Text = "1000"
        f.Button2.PerformClick()
        Assert.Equal(0, Val(f.TextBox78.Text))
        Assert.Equal(813.797681, Val(f.TextBox86.Text), 5)
        Assert.Equal(0.06144, Val(f.TextBox79.Text), 5)
        設計基本諸元設計.Instance.TextBox6.Text = "20.364"
    End Sub

    <Fact>
    Public Sub ArcRadiusTheAnalysisDividesByComesFromItsCoefficientNotFromCrowning()
        Dim f = Open()
        f.TextBox77.Text = "0.5" : f.TextBox79.Text = "0"
        f.TabControl1.SelectedTab = f.TabPage8 : f.Button3.PerformClick()
        Dim radius As Double = Val(f.TextBox17.Text)
        f.TabControl1.SelectedTab = f.TabPage5 : f.Button1.PerformClick()
        Assert.True(radius > 0)
        Assert.Equal(radius, Val(f.TextBox17.Text), 6)
    End Sub

    <Fact>
    Public Sub EachChoiceClearsOnlyItsOwnGroup()
        Dim f = Open()
        f.RadioButton27.Checked = True
        f.RadioButton23.Checked = True
        f.RadioButton26.Checked = True
        Assert.False(f.RadioButton23.Checked)
        Assert.True(f.RadioButton27.Checked)
        f.RadioButton29.Checked = True
        f.RadioButton56.Checked = True
        Assert.True(f.RadioButton29.Checked)
        Assert.False(f.RadioButton55.Checked)
    End Sub

End Class
