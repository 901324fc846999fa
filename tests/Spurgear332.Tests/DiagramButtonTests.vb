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
        Dim pages = 0, ticks = 0
        Dim count As Printing.PrintPageEventHandler = Sub(s, e) pages += 1
        AddHandler f.PrintDocument2.PrintPage, count
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ticks += 1
                                   If Not f.PrintPreviewDialog2.Visible OrElse (pages = 0 AndAlso ticks < 100) Then Return
                                   t.Stop()
                                   f.PrintPreviewDialog2.Close()
                               End Sub
            t.Start()
            f.Button65.PerformClick()   ' 解析図Ｓ, プレビュー beside the upper right view
        End Using
        RemoveHandler f.PrintDocument2.PrintPage, count
        Assert.Equal(1, pages)
        Assert.Equal("PictureBox8", f.TextBox11.Text)

        f.Button2.PerformClick()
        Assert.Same(ホーム.Instance, MainWindow.ActiveMdiChild)
        f.TabControl1.SelectedTab = f.TabPage1
        f.Button1.PerformClick()
        Assert.Same(図特性図.Instance.TabPage3, 図特性図.Instance.TabControl1.SelectedTab)
        Assert.Same(図特性図.Instance, MainWindow.ActiveMdiChild)
    End Sub

End Class
