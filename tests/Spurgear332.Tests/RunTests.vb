Imports Spurgear332

''' <summary>
''' Items run from ホーム's 解析ＧＯ (Button2) on a gear confirmed on 設計基本諸元設計.
''' </summary>
Public Class RunTests

    ' 歯面 with the default display method 外形表示 draws the outline of the flank on the analysis figure.
    <Fact>
    Public Sub ToothSurfaceOutlineIsDrawn()
        UseStandardGear()
        With HomeDetailSettingsForm.Instance
            .RadioButton39.Checked = True : .CheckBox33.Checked = True : .RadioButton6.Checked = True
        End With
        ホーム.Instance.Button13.PerformClick()
        設計基本諸元設計.Instance.Button2.PerformClick()
        ホーム.Instance.Button18.PerformClick()
        ホーム.Instance.RadioButton5.Checked = True
        ホーム.Instance.Button2.PerformClick()
        Dim b As New Bitmap(図解析図.Instance.PictureBox2.Image)
        Dim ink = 0
        For x = 0 To b.Width - 1
            For y = 0 To b.Height - 1
                If b.GetPixel(x, y).B > b.GetPixel(x, y).R + 100 Then ink += 1
            Next
        Next
        Assert.True(ink > 50)
    End Sub

End Class
