Imports System.IO
Imports System.Text
Imports Spurgear332

''' <summary>
''' The analyses started from ホーム's run (Button2) with a gear entered on 設計基本諸元設計.
''' </summary>
Public Class AnalysisTests

    ' Enters the gear pair (shaft angle 0, the given pressure angle) and runs ホーム with the named
    ' analysis item after clearing the charts. The run checks the factors on ホーム詳細設定Ⅱ for
    ' some items, so valid ones are entered first.
    Private Shared Sub Run(item As String, pressureAngle As String)
        UseStandardGear()
        With HomeDetailSettings2Form.Instance
            .TextBox1.Text = "10" : .TextBox2.Text = "100" : .TextBox3.Text = "1" : .TextBox4.Text = "0"
            .TextBox5.Text = "1" : .TextBox6.Text = "10" : .TextBox8.Text = "0.01" : .TextBox19.Text = "1"
        End With
        設計基本諸元設計.Instance.TextBox2.Text = pressureAngle
        ホーム.Instance.Button18.PerformClick()
        DirectCast(ホーム.Instance.Controls.Find(item, True)(0), RadioButton).Checked = True
        ホーム.Instance.Button2.PerformClick()
    End Sub

    ' A fingerprint of every picture on the analysis and characteristic figures.
    Private Shared Function Pictures() As String
        Dim s As New StringBuilder()
        Dim todo As New Stack(Of Control)({図解析図.Instance, 図特性図.Instance})
        While todo.Count > 0
            Dim c = todo.Pop()
            For Each k As Control In c.Controls
                todo.Push(k)
            Next
            Dim pb = TryCast(c, PictureBox)
            If pb IsNot Nothing AndAlso pb.Image IsNot Nothing Then
                Using ms As New MemoryStream()
                    pb.Image.Save(ms, Imaging.ImageFormat.Png)
                    s.Append(Convert.ToBase64String(Security.Cryptography.MD5.Create().ComputeHash(ms.ToArray())))
                End Using
            End If
        End While
        Return s.ToString()
    End Function

    ' Runs the flank analysis (item 3) of gear 1 or 2 for every tooth and returns the lines of the
    ' file it writes beside the program, split into fields.
    Private Shared Function Flank(surface As Boolean, pressureAngle As String, file As String) As String()()
        StartProgram()
        With HomeDetailSettingsForm.Instance
            .RadioButton39.Checked = True
            .CheckBox33.Checked = surface : .CheckBox30.Checked = False
            .CheckBox32.Checked = Not surface : .CheckBox24.Checked = False
            .RadioButton3.Checked = True
            .RadioButton7.Checked = True
        End With
        Run("RadioButton5", pressureAngle)
        Return IO.File.ReadAllLines(Path.Combine(ExeFolder, "System", "各種データ", file), Encoding.GetEncoding("Shift_JIS")) _
            .Select(Function(l) l.Split(","c)).ToArray()
    End Function

    ' Sum of the x values (field 8) of the data rows (code 1).
    Private Shared Function SumX(rows As String()()) As Double
        Return rows.Where(Function(f) f(2) = "1").Sum(Function(f) CDbl(f(8)))
    End Function

    <Fact>
    Public Sub ToothSurfaceIsComputedFromTheGear()
        Dim a = Flank(True, "20", "歯面１.txt")
        Dim b = Flank(True, "25", "歯面１.txt")
        ' Header, a line start (11) followed by data rows, and the end marker (9) its readers stop at.
        Assert.Equal("0", a(0)(2))
        Assert.Equal("11", a(1)(2))
        Assert.Equal("9", a(a.Length - 2)(2))
        Assert.True(a.All(Function(f) f.Length = 50))
        Assert.NotEqual(SumX(a), SumX(b))
    End Sub

    <Fact>
    Public Sub ToothFlankOfTheOtherGearIsComputedFromTheGear()
        Dim a = Flank(False, "20", "歯面２.txt")
        Dim b = Flank(False, "25", "歯面２.txt")
        Assert.NotEqual(0, SumX(a))
        Assert.NotEqual(SumX(a), SumX(b))
    End Sub

    ' Outline (設計外形), design reference (解析設計基準), tooth-surface reference, contact and
    ' undercut: each draws something, and another gear draws otherwise. The outline's 基準ラック
    ' draws its pitch line black down the plan view's column through P (the centre at the start).
    <Theory>
    <InlineData("RadioButton25")>
    <InlineData("RadioButton3")>
    <InlineData("RadioButton4")>
    <InlineData("RadioButton6")>
    <InlineData("RadioButton8")>
    Public Sub DrawingFollowsTheGear(item As String)
        Run(item, "20")
        Dim a = Pictures()
        Run(item, "25")
        Dim b = Pictures()
        If item = "RadioButton25" Then
            Dim plan = DirectCast(図解析図.Instance.PictureBox1.Image, Bitmap), p = CInt(図解析図.Instance.座標基準()(26))
            Assert.True(Enumerable.Range(0, plan.Height).Count(Function(y) plan.GetPixel(p, y).ToArgb() = Color.Black.ToArgb()) > plan.Height \ 2)
        End If
        ホーム.Instance.Button18.PerformClick()
        Assert.NotEqual(Pictures(), a)
        Assert.NotEqual(a, b)
    End Sub

    <Fact>
    Public Sub StrengthScalesWithFaceWidthAndMarksTheSafeSide()
        StartProgram()
        Dim s = HomeDetailSettingsForm3.Instance
        Dim f = 解析強度.Instance
        Dim width = s.TextBox56.Text, torque = s.TextBox48.Text
        s.CheckBox8.Checked = True
        s.TextBox56.Text = "10"
        Run("RadioButton16", "20")
        Dim allowed = Val(f.TextBox41.Text)
        s.TextBox56.Text = "20"
        Run("RadioButton16", "20")
        Assert.True(allowed > 0)
        Assert.Equal(2 * allowed, Val(f.TextBox41.Text), 4)
        ' The mark is ○ while the design torque stays within the allowable torque, X past it.
        s.TextBox48.Text = CStr(allowed)
        Run("RadioButton16", "20")
        Assert.Equal("○", f.TextBox40.Text)
        s.TextBox48.Text = CStr(3 * allowed)
        Run("RadioButton16", "20")
        Assert.Equal("X", f.TextBox40.Text)
        s.TextBox56.Text = width : s.TextBox48.Text = torque
    End Sub

    ' 触線 with 設定歯車設定's 左ねじれ (RadioButton55) swaps 右歯面 / 左歯面 (RadioButton36, 35) for the
    ' mate side of each point and swaps them back, also at a trace's first point: 右歯面 stays chosen.
    <Fact>
    Public Sub ContactLineRunOnTheLeftHandGearKeepsTheFlankChoice()
        StartProgram()
        Dim putBack = Keep(設定歯車設定.Instance)
        Try
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            Run("RadioButton7", "20")
            Assert.True(設定歯車設定.Instance.RadioButton36.Checked)
        Finally
            putBack()
        End Try
    End Sub

    ' 歯面基準 under コマンド表示 (設定表示設定's RadioButton34) moves its tooth-direction lines (歯面法線１,
    ' ホーム詳細設定's CheckBox21) by 設計諸元設計's TextBox17, which is empty unless a display mode has
    ' filled it: the run draws with no move and leaves the 50 / 44 choice as the user made it.
    <Fact>
    Public Sub ToothSurfaceReferenceUnderCommandDisplayWithAnEmptyShift()
        StartProgram()
        Dim putBack = Keep(設定表示設定.Instance, 設計諸元設計.Instance, HomeDetailSettingsForm.Instance)
        Try
            HomeDetailSettingsForm.Instance.CheckBox21.Checked = True
            設定表示設定.Instance.RadioButton34.Checked = True
            設定表示設定.Instance.RadioButton44.Checked = True
            設計諸元設計.Instance.TextBox17.Text = ""
            Run("RadioButton4", "20")
            Assert.True(設定表示設定.Instance.RadioButton44.Checked)
        Finally
            putBack()
        End Try
    End Sub

End Class
