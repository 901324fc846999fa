Imports Spurgear332

''' <summary>
''' Where the windows open: the forms that ホーム's buttons reach through their default instance
''' open inside the main window, and a caution opens in front of the form that raised it.
''' </summary>
Public Class WindowTests

    ''' <summary>
    ''' True when nothing stands in front of the form: an MDI child on top of the main window's
    ''' children, or a separate window that stays on top of the main window.
    ''' </summary>
    Private Shared Function InFront(f As Form) As Boolean
        Dim children = MainWindow.Controls.OfType(Of MdiClient)().First().Controls
        Return f.Visible AndAlso If(f.IsMdiChild, children(0) Is f, f.TopMost)
    End Function

    <Fact>
    Public Sub StrengthListOpensInsideTheMainWindowAndBackReturnsHome()
        StartProgram()
        ホーム.Instance.Button15.PerformClick()
        Dim f = Spurgear332.My.MyProject.Forms.解析強度
        Assert.Same(MainWindow, f.MdiParent)
        Assert.True(InFront(f))
        f.Button4.PerformClick()
        Assert.True(InFront(ホーム.Instance))
    End Sub

    <Fact>
    Public Sub CautionOfACheckedMistakeComesToTheFront()
        StartProgram()
        Dim s = 設定表示設定.Instance
        s.BringToFront()
        Dim putBack = Keep(s)
        s.RadioButton35.Checked = True
        s.TextBox1.Text = "abc"
        s.ButtonA1.PerformClick()
        Dim c = Spurgear332.My.MyProject.Forms.各種コーション表示
        Assert.Equal("倍率を半角の数値で入力してください．", c.Label1.Text)
        Assert.True(InFront(c))
        c.Close()
        putBack()
    End Sub

End Class
