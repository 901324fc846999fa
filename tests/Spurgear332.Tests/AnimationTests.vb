Imports System.IO
Imports System.Text
Imports Spurgear332

''' <summary>
''' 動画制作, 動画再生, 立体制作 and 立体再生, run from ホーム's 解析ＧＯ (Button2) on a gear confirmed on
''' 設計基本諸元設計, with データ１ chosen on ホーム詳細設定Ⅲ.
''' </summary>
Public Class AnimationTests
    Implements IDisposable

    ' ホーム詳細設定Ⅲ's data choices and 解析動画's 回数 and スピード as the test found them.
    Private ReadOnly putBack As Action

    Public Sub New()
        StartProgram()
        putBack = Keep(HomeDetailSettingsForm2.Instance, 解析動画.Instance)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        putBack()
    End Sub

    Private Shared ReadOnly FrameFolder As String = Path.Combine(ExeFolder, "User", "歯面動画データ", "データ１")
    Private Shared ReadOnly PairFile As String = Path.Combine(ExeFolder, "User", "歯面立体データ", "データ１", "立体.txt")

    ' Confirms the standard gear with the given pressure angle and runs the named item of ホーム.
    Private Shared Sub Run(item As String, pressureAngle As String)
        UseStandardGear()
        With 設計基本諸元設計.Instance
            .TextBox2.Text = pressureAngle
            .Button1.PerformClick()
            .Button2.PerformClick()
        End With
        HomeDetailSettingsForm2.Instance.RadioButton6.Checked = True
        HomeDetailSettingsForm2.Instance.RadioButton16.Checked = True
        HomeDetailSettingsForm2.Instance.RadioButton22.Checked = False
        DirectCast(ホーム.Instance.Controls.Find(item, True)(0), RadioButton).Checked = True
        ホーム.Instance.Button2.PerformClick()
    End Sub

    ' 動画制作 after the old frames are removed; the text of the 60 frames.
    Private Shared Function Frames(pressureAngle As String) As String()
        For i = 1 To 60
            File.Delete(Path.Combine(FrameFolder, "コマ" & i & ".txt"))
        Next
        Run("RadioButton19", pressureAngle)
        Return Enumerable.Range(1, 60).Select(Function(i) File.ReadAllText(Path.Combine(FrameFolder, "コマ" & i & ".txt"), Encoding.GetEncoding("Shift_JIS"))).ToArray()
    End Function

    ' 立体制作 after the old file is removed; the text it writes.
    Private Shared Function Pair(pressureAngle As String) As String
        File.Delete(PairFile)
        Run("RadioButton1", pressureAngle)
        Return File.ReadAllText(PairFile, Encoding.GetEncoding("Shift_JIS"))
    End Function

    ' The pixels of a picture box that are not white (the boxes are drawn black on white).
    Private Shared Function Ink(pb As PictureBox) As Integer
        If pb.Image Is Nothing Then Return 0
        Dim b As New Bitmap(pb.Image)
        Dim n = 0
        For x = 0 To b.Width - 1
            For y = 0 To b.Height - 1
                If b.GetPixel(x, y).R < 128 Then n += 1
            Next
        Next
        Return n
    End Function

    Private Shared Function Fingerprint(pb As PictureBox) As String
        Using ms As New MemoryStream()
            pb.Image.Save(ms, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(Security.Cryptography.MD5.Create().ComputeHash(ms.ToArray()))
        End Using
    End Function

    ' Sixty frames, each with points, no two alike, drawn on the shown 動画図, and another gear makes others.
    <Fact>
    Public Sub MeshingFramesAreMadeFromTheGear()
        Dim a = Frames("20")
        Assert.True(解析動画.Instance.Visible)
        Assert.Equal("100", 解析動画.Instance.TextBox5.Text)
        Assert.True(Ink(解析動画.Instance.PictureBox4) > 100)
        Dim b = Frames("25")
        Assert.True(a.All(Function(f) f.Split(ChrW(10)).Count(Function(l) l.Split(","c).Length = 50) > 10))
        Assert.Equal(60, a.Distinct().Count())
        Assert.True(Enumerable.Range(0, 60).All(Function(i) a(i) <> b(i)))
    End Sub

    ' 動画再生 plays the frames of the data folder: the box, blank before, ends on the last frame as 動画制作 drew it.
    <Fact>
    Public Sub FramesArePlayed()
        Frames("20")
        Dim made = Fingerprint(解析動画.Instance.PictureBox4)
        解析動画.Instance.PictureBox4.Image = Nothing
        解析動画.Instance.TextBox3.Text = "1"
        解析動画.Instance.TextBox4.Text = "1000"
        Run("RadioButton13", "25")
        Assert.True(Ink(解析動画.Instance.PictureBox4) > 100)
        Assert.Equal(made, Fingerprint(解析動画.Instance.PictureBox4))
    End Sub

    ' 立体制作 writes the pair in mesh and draws it as two views apart; another gear writes another pair.
    <Fact>
    Public Sub StereoPairIsMadeFromTheGear()
        Dim a = Pair("20")
        Assert.True(Ink(解析立体.Instance.PictureBox3) > 100)
        Assert.NotEqual(Fingerprint(解析立体.Instance.PictureBox3), Fingerprint(解析立体.Instance.PictureBox4))
        Dim b = Pair("25")
        Assert.True(a.Split(ChrW(10)).Count(Function(l) l.Split(","c).Length = 50) > 10)
        Assert.NotEqual(a, b)
    End Sub

    ' 立体再生 draws the pair written by 立体制作 in both boxes, blank before.
    <Fact>
    Public Sub StereoPairIsShown()
        Pair("20")
        Dim left = Fingerprint(解析立体.Instance.PictureBox3)
        解析立体.Instance.PictureBox3.Image = Nothing
        解析立体.Instance.PictureBox4.Image = Nothing
        Run("RadioButton2", "25")
        Assert.True(Ink(解析立体.Instance.PictureBox4) > 100)
        Assert.Equal(left, Fingerprint(解析立体.Instance.PictureBox3))
    End Sub

End Class
