Imports System.IO
Imports Spurgear332

Public Class StartTests

    <Fact>
    Public Sub WrongKeyDoesNothingAndTestKeyStartsTheProgram()
        ' With no key file present, the assertion after the wrong key shows that no file was
        ' written.
        If File.Exists(KeyFile) Then File.Delete(KeyFile)
        Dim parentWasOpen = MainWindow.Visible

        EnterKey("tester", "wrong")
        Assert.False(File.Exists(KeyFile))
        ' A wrong key must leave the main window as it was, whether it was open or not.
        Assert.Equal(parentWasOpen, MainWindow.Visible)

        EnterKey("tester", "a")
        ' The test key writes the user on the first line and the key on the second, each as the
        ' first comma-separated field.
        Dim lines = File.ReadAllLines(KeyFile, System.Text.Encoding.GetEncoding("Shift_JIS"))
        Assert.Equal("tester", lines(0).Split(","c)(0))
        Assert.Equal("a", lines(1).Split(","c)(0))
        Dim parent = MainWindow
        Assert.True(parent.Visible)
        ' The main window hosts the forms as an MDI container, with ホーム as a visible child.
        Assert.True(parent.IsMdiContainer)
        Assert.Same(parent, ホーム.Instance.MdiParent)
        Assert.True(ホーム.Instance.Visible)
    End Sub

    <Fact>
    Public Sub LicenceCheckKeepsGuardedInputsDisabledWithTheTestKey()
        StartProgram()
        Dim f = 設計基本諸元設計.Instance
        ' Under the test key these inputs stay disabled, while TextBox15 stays enabled.
        For Each c As Control In {f.CheckBox1, f.TextBox4, f.TextBox35, f.CheckBox2, f.TextBox5, f.TextBox19, f.TextBox3}
            Assert.False(c.Enabled, c.Name)
        Next
        Assert.True(f.TextBox15.Enabled)
    End Sub

    <Fact>
    Public Sub WindowMenuArrangesTheChildren()
        StartProgram()
        Dim parent = MainWindow
        parent.TileVerticalToolStripMenuItem.PerformClick()
        ' DoEvents lets the tiling layout apply before positions are read.
        Application.DoEvents()
        Dim shown = parent.MdiChildren.Where(Function(f) f.Visible AndAlso f.WindowState = FormWindowState.Normal).ToList()
        Assert.True(shown.Count >= 2)
        ' At least two visible children in the normal state must sit at different Left positions,
        ' which shows the tiling moved them apart.
        Assert.True(shown.Select(Function(f) f.Left).Distinct().Count() >= 2)
    End Sub

End Class
