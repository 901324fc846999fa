Imports System.IO
Imports System.Text
Imports Spurgear332

''' <summary>
''' The analyses started from ホーム's run (Button2) with a gear entered on 設計基本諸元設計.
''' </summary>
Public Class AnalysisTests

    ' Enters the gear pair (shaft angle 0, the given pressure angle) and runs ホーム with the given
    ' analysis item after clearing the charts.
    Private Shared Sub Run(item As Func(Of ホーム, RadioButton), pressureAngle As String)
        StartProgram()
        設計基本諸元設計.Instance.TextBox1.Text = "0"
        設計基本諸元設計.Instance.TextBox2.Text = pressureAngle
        ホーム.Instance.Button18.PerformClick()
        item(ホーム.Instance).Checked = True
        ホーム.Instance.Button2.PerformClick()
    End Sub

    ' A fingerprint of every picture on a form, to tell drawings apart.
    Private Shared Function Pictures(f As Form) As String
        Dim s As New StringBuilder()
        Dim todo As New Stack(Of Control)({f})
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

    ' The data rows (code 1) of a tooth-surface file: x, y and z in fields 8, 10 and 12.
    Private Shared Function Rows(file As String) As Double()()
        Return IO.File.ReadAllLines(Path.Combine(ExeFolder, "System", "各種データ", file), Encoding.GetEncoding("Shift_JIS")) _
            .Select(Function(l) l.Split(","c)).Where(Function(f) f(2) = "1") _
            .Select(Function(f) New Double() {CDbl(f(8)), CDbl(f(10)), CDbl(f(12))}).ToArray()
    End Function

    Private Shared Sub ChooseFlank(surface As Boolean)
        With HomeDetailSettingsForm.Instance
            .RadioButton39.Checked = True
            .CheckBox33.Checked = surface : .CheckBox30.Checked = False
            .CheckBox32.Checked = Not surface : .CheckBox24.Checked = False
            .RadioButton3.Checked = True    ' every tooth: the flank goes to System\各種データ
            .RadioButton7.Checked = True
        End With
    End Sub

    <Fact>
    Public Sub ToothSurfaceIsComputedFromTheGear()
        ChooseFlank(True)
        Run(Function(h) h.RadioButton5, "20")
        Dim a = Rows("歯面１.txt")
        Run(Function(h) h.RadioButton5, "25")
        Dim b = Rows("歯面１.txt")
        Assert.NotEmpty(a)
        Assert.NotEqual(a.Select(Function(p) p(0)).Sum(), b.Select(Function(p) p(0)).Sum())
    End Sub

    <Fact>
    Public Sub ToothFlankOfTheOtherGearIsComputedFromTheGear()
        ChooseFlank(False)
        Run(Function(h) h.RadioButton5, "20")
        Dim a = Rows("歯面２.txt")
        Run(Function(h) h.RadioButton5, "25")
        Dim b = Rows("歯面２.txt")
        Assert.NotEmpty(a)
        Assert.NotEqual(a.Select(Function(p) p(0)).Sum(), b.Select(Function(p) p(0)).Sum())
    End Sub

    <Fact>
    Public Sub OutlineAndDesignReferenceAreDrawnFromTheGear()
        For Each item As Func(Of ホーム, RadioButton) In {Function(h As ホーム) h.RadioButton25, Function(h As ホーム) h.RadioButton3}
            Run(item, "20")
            Dim a = Pictures(図解析図.Instance)
            Run(item, "25")
            Dim b = Pictures(図解析図.Instance)
            ホーム.Instance.Button18.PerformClick()
            Assert.NotEqual(Pictures(図解析図.Instance), a)
            Assert.NotEqual(a, b)
        Next
    End Sub

    <Fact>
    Public Sub ContactAnalysisDrawsFromTheGear()
        Run(Function(h) h.RadioButton6, "20")
        Dim a = Pictures(図解析図.Instance)
        Run(Function(h) h.RadioButton6, "25")
        Assert.NotEqual(a, Pictures(図解析図.Instance))
    End Sub

    <Fact>
    Public Sub StrengthScalesWithFaceWidthAndMarksTheSafeSide()
        StartProgram()
        Dim s = HomeDetailSettingsForm3.Instance
        Dim f = 解析強度.Instance
        s.CheckBox8.Checked = True
        s.TextBox56.Text = "10"
        Run(Function(h) h.RadioButton16, "20")
        Dim allowed = Val(f.TextBox41.Text)
        s.TextBox56.Text = "20"
        Run(Function(h) h.RadioButton16, "20")
        Assert.True(allowed > 0)
        Assert.Equal(2 * allowed, Val(f.TextBox41.Text), 4)
        ' The mark is ○ while the design torque stays within the allowable torque, X past it.
        s.TextBox48.Text = CStr(allowed)
        Run(Function(h) h.RadioButton16, "20")
        Assert.Equal("○", f.TextBox40.Text)
        s.TextBox48.Text = CStr(3 * allowed)
        Run(Function(h) h.RadioButton16, "20")
        Assert.Equal("X", f.TextBox40.Text)
    End Sub

End Class
