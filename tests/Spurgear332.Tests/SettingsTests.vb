Imports System.IO
Imports Spurgear332

Public Class SettingsTests

    <Fact>
    Public Sub SettingChangedOnAFormChangesWhatTheRunReads()
        ' StartProgram returns at once if the main window is already shown.
        TestSupport.StartProgram()
        Dim putBack = Keep(HomeDetailSettingsForm.Instance, HomeDetailSettingsForm2.Instance, 設定歯車設定.Instance)
        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True
        ' 解析設定 is read straight after the radio buttons change, with no button pressed. Index 30
        ' reflects HomeDetailSettingsForm's RadioButton8 and index 37 reflects
        ' HomeDetailSettingsForm2's RadioButton1.
        Dim v = ホーム.Instance.解析設定()
        Assert.Equal(4.0, v(30))
        Assert.Equal(3.0, v(37))
        設定歯車設定.Instance.RadioButton93.Checked = True
        ' 歯車設定 likewise reads the form's current choice: RadioButton93 yields 2 at index 1.
        Assert.Equal(2.0, 設定歯車設定.Instance.歯車設定()(1))
        putBack()
    End Sub

    <Fact>
    Public Sub DataSetTitleSavedIsReadBack()
        TestSupport.StartProgram()
        Dim f = HomeDetailSettingsForm2.Instance
        f.TabControl1.SelectedTab = f.TabPage6
        f.RadioButton13.Checked = True
        f.TextBox3.Text = "動画タイトル３"
        ' Button22 stores the title for the slot chosen by RadioButton13. The box is then emptied
        ' so that Button1's read alone can fill it again.
        f.Button22.PerformClick()
        f.TextBox3.Text = ""
        f.Button1.PerformClick()
        Assert.Equal("動画タイトル３", f.TextBox3.Text)
        f.TabControl1.SelectedTab = f.TabPage7
        f.RadioButton8.Checked = True
        f.TextBox7.Text = "立体タイトル４"
        ' The same round trip on TabPage7: Button3 stores the title for RadioButton8's slot, and
        ' Button2 reads it back.
        f.Button3.PerformClick()
        f.TextBox7.Text = ""
        f.Button2.PerformClick()
        Assert.Equal("立体タイトル４", f.TextBox7.Text)
    End Sub

    <Fact>
    Public Sub SpecificationFileWrittenIsReadBack()
        UseStandardGear()
        Dim f = HomeDetailSettingsForm.Instance
        Dim d2 = HomeDetailSettings2Form.Instance
        Dim putBack = Keep(f, d2)
        f.TabControl1.SelectedTab = f.TabPage9
        f.Button15.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage20
        f.TextBox88.Text = "品名Ａ"
        f.RadioButton27.Checked = True
        ' Save and load force 無潤滑状態 and 修正データ作成 on ホーム詳細設定Ⅱ for the drawing, and put back
        ' the user's choices afterwards.
        d2.RadioButton30.Checked = True
        d2.RadioButton56.Checked = True
        Dim boxes = {f.TextBox88, f.TextBox18, f.TextBox124, f.TextBox156}
        Dim before = boxes.Select(Function(b) b.Text).ToArray()
        ' A fresh Guid in the name keeps this file apart from the files of other runs.
        Dim file = Path.Combine(Path.GetTempPath(), "設計図" & Guid.NewGuid().ToString("N") & ".txt")
        HomeDetailSettings2Form.Instance.RadioButton27.Checked = True
        ' Button17 writes the file through the save dialog.
        AnswerFileDialog(file, AddressOf f.Button17.PerformClick)
        HomeDetailSettings2Form.Instance.RadioButton34.Checked = True
        Assert.True(IO.File.Exists(file))
        For Each b In boxes : b.Text = "" : Next
        ' Moving off RadioButton27 before loading lets the later assertion prove that the load
        ' restores it.
        f.RadioButton25.Checked = True
        AnswerFileDialog(file, AddressOf f.Button16.PerformClick)
        Assert.Equal(before, boxes.Select(Function(b) b.Text).ToArray())
        Assert.True(f.RadioButton27.Checked)
        ' These two assertions check that loading hands back the ホーム詳細設定Ⅱ choices made before the
        ' save.
        Assert.True(d2.RadioButton30.Checked)
        Assert.True(d2.RadioButton56.Checked)
        putBack()
    End Sub

    ' 詳細設定３'s save keeps an empty 分 box (TextBox169) as it keeps its other boxes, and writes the
    ' whole file.
    <Fact>
    Public Sub StrengthSettingsSavedWithEmptyMinutesWritesTheWholeFile()
        TestSupport.StartProgram()
        Dim f = HomeDetailSettingsForm3.Instance
        Dim putBack = Keep(f)
        Try
            f.TextBox169.Text = ""
            Dim file = Path.Combine(Path.GetTempPath(), "強度" & Guid.NewGuid().ToString("N") & ".txt")
            AnswerFileDialog(file, AddressOf f.Button17.PerformClick)
            ' Each row is split on commas. The row whose third field is "1i" carries the empty
            ' minutes value at index 23.
            Dim rows = IO.File.ReadAllLines(file, System.Text.Encoding.GetEncoding("Shift_JIS")).Select(Function(r) r.Split(","c)).ToArray()
            Assert.Equal("", rows.Single(Function(r) r(2) = "1i")(23))
            ' A row with ☆終了 in its fourth field shows that the save ran through to the end of the
            ' file.
            Assert.Contains(rows, Function(r) r(3) = "☆終了")
        Finally
            putBack()
        End Try
    End Sub

End Class
