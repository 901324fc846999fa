Imports System.IO
Imports System.Reflection
Imports Spurgear332

Public Class SettingsTests

    ''' <summary>Answers the next file dialog with the given path (mono's dialog is a form of its own).</summary>
    Private Shared Function AnswerFileDialog(file As String) As Timer
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Dim dlg = If(owner Is Nothing, Nothing, TryCast(owner.GetValue(f), FileDialog))
                    If dlg Is Nothing Then Continue For
                    t.Stop()
                    Dim field = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)
                    CType(field("fileNameComboBox"), ComboBox).Text = file
                    CType(field("openSaveButton"), Button).PerformClick()
                    Return
                Next
            End Sub
        t.Start()
        Return t
    End Function

    <Fact>
    Public Sub SettingChangedOnAFormChangesWhatTheRunReads()
        TestSupport.StartProgram()
        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True
        Dim v = ホーム.Instance.解析設定()
        Assert.Equal(4.0, v(30))
        Assert.Equal(3.0, v(37))
        設定歯車設定.Instance.RadioButton93.Checked = True
        Assert.Equal(2.0, 設定歯車設定.Instance.歯車設定()(1))
    End Sub

    <Fact>
    Public Sub DataSetTitleSavedIsReadBack()
        TestSupport.StartProgram()
        Dim f = HomeDetailSettingsForm2.Instance
        f.TabControl1.SelectedTab = f.TabPage6
        f.RadioButton13.Checked = True
        f.TextBox3.Text = "動画タイトル３"
        f.Button22.PerformClick()
        f.TextBox3.Text = ""
        f.Button1.PerformClick()
        Assert.Equal("動画タイトル３", f.TextBox3.Text)
        f.TabControl1.SelectedTab = f.TabPage7
        f.RadioButton8.Checked = True
        f.TextBox7.Text = "立体タイトル４"
        f.Button3.PerformClick()
        f.TextBox7.Text = ""
        f.Button2.PerformClick()
        Assert.Equal("立体タイトル４", f.TextBox7.Text)
    End Sub

    <Fact>
    Public Sub SpecificationFileWrittenIsReadBack()
        TestSupport.StartProgram()
        Dim f = HomeDetailSettingsForm.Instance
        f.TabControl1.SelectedTab = f.TabPage9
        f.Button15.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage20
        f.TextBox88.Text = "品名Ａ"
        f.RadioButton27.Checked = True
        Dim boxes = {f.TextBox88, f.TextBox18, f.TextBox124, f.TextBox156}
        Dim before = boxes.Select(Function(b) b.Text).ToArray()
        Dim file = Path.Combine(Path.GetTempPath(), "設計図" & Guid.NewGuid().ToString("N") & ".txt")
        Using AnswerFileDialog(file)
            f.Button17.PerformClick()
        End Using
        Assert.True(IO.File.Exists(file))
        For Each b In boxes : b.Text = "" : Next
        f.RadioButton25.Checked = True
        Using AnswerFileDialog(file)
            f.Button16.PerformClick()
        End Using
        Assert.Equal(before, boxes.Select(Function(b) b.Text).ToArray())
        Assert.True(f.RadioButton27.Checked)
    End Sub

End Class
