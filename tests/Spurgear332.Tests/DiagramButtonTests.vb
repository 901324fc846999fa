Imports Spurgear332

''' <summary>
''' 図解析図's buttons: プレビュー beside a view previews that view (TextBox11, 印刷箇所, names the box the
''' page is drawn from), 特性図３へ opens 図特性図 on its tab and Back ホームへ brings ホーム to the front.
''' </summary>
Public Class DiagramButtonTests

    <Fact>
    Public Sub ViewButtonsPreviewTheirOwnViewAndBackButtonsOpenTheirWindows()
        StartProgram()
        Dim f = 図解析図.Instance
        f.BringToFront()
        f.TabControl1.SelectedTab = f.TabPage2
        Assert.Equal(1, PreviewPages(f.PrintDocument2, f.PrintPreviewDialog2, f.Button65))   ' 解析図Ｓ, プレビュー beside the upper right view
        Assert.Equal("PictureBox8", f.TextBox11.Text)

        f.Button2.PerformClick()
        Assert.Same(ホーム.Instance, MainWindow.ActiveMdiChild)
        f.TabControl1.SelectedTab = f.TabPage1
        f.Button1.PerformClick()
        Assert.Same(図特性図.Instance.TabPage3, 図特性図.Instance.TabControl1.SelectedTab)
        Assert.Same(図特性図.Instance, MainWindow.ActiveMdiChild)
    End Sub

End Class
