Imports System.IO
Imports System.Text
Imports Spurgear332

''' <summary>
''' 歯形修正 on the standard gear with ホーム詳細設定Ⅱ's 接触解析 choices: 潤滑状態 sweeps the rotation range
''' and saves the contact point of each step to the file chosen in the save dialog.
''' </summary>
Public Class ProfileModificationTests
    Implements IDisposable

    ' The choices a test made go with its ホーム詳細設定Ⅱ: the next one starts from the start values.
    Public Sub Dispose() Implements IDisposable.Dispose
        HomeDetailSettings2Form.Instance.Dispose()
    End Sub

    ' 回転角範囲 −10 to 10 (分割係数 1) gives eleven D=1 rows; the contact points along the path of
    ' contact are not all at the origin.
    <Fact>
    Public Sub LubricatedSweepWritesNonZeroContactRows()
        UseStandardGear()
        Dim putBack = Keep(ホーム.Instance, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance)
        Dim saved = Path.Combine(Path.GetTempPath(), "lub" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            HomeDetailSettings2Form.Instance.Dispose()
            Dim d = HomeDetailSettings2Form.Instance
            d.TextBox26.Text = "-10"
            d.TextBox27.Text = "10"
            d.RadioButton30.Checked = True
            ホーム.Instance.Button18.PerformClick()
            ホーム.Instance.RadioButton33.Checked = True
            AnswerFileDialog(saved, AddressOf ホーム.Instance.Button2.PerformClick)
            Dim rows = File.ReadAllLines(saved, Encoding.GetEncoding("Shift_JIS")).Select(Function(l) l.Split(","c)).Where(Function(f) f(1) = "D=" AndAlso f(2) = "1").ToArray()
            Assert.Equal(11, rows.Length)
            Assert.Contains(rows, Function(f) {f(8), f(10), f(12)}.Any(Function(v) CDbl(v) <> 0))
        Finally
            Spurgear332.My.MyProject.Forms.各種コーション表示.Close()
            putBack()
            File.Delete(saved)
        End Try
    End Sub

End Class
