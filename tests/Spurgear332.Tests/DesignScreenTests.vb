Imports Spurgear332

''' <summary>
''' Screens that show their labels: the captions of 設計諸元設計's 諸元 grid and 図特性図's scale boxes.
''' </summary>
Public Class DesignScreenTests

    ''' <summary>The row caption of a box on 設計諸元設計's 諸元 tab: the label level with it in the panel left of its column.</summary>
    Private Function RowCaption(box As TextBox) As String
        For Each p As Control In 設計諸元設計.Instance.TabPage1.Controls
            If Not TypeOf p Is Panel OrElse p.Left >= box.Parent.Left Then Continue For
            For Each c As Control In p.Controls
                If TypeOf c Is Label AndAlso c.Top = box.Top Then Return c.Text
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>The display type heading of the panel a box sits in (the label at its top).</summary>
    Private Function ColumnCaption(box As TextBox) As String
        Return box.Parent.Controls.OfType(Of Label)().OrderBy(Function(c) c.Top).First().Text
    End Function

    <Fact>
    Public Sub ConfirmedGearShowsUnderItsCaptions()
        UseStandardGear()
        ホーム.Instance.Button16.PerformClick()
        Dim s = 設計諸元設計.Instance
        Assert.Equal("50", s.TextBox4.Text)
        Assert.Equal("軸間距離 ａ(mm)", RowCaption(s.TextBox4))
        Assert.Equal("標準諸元", ColumnCaption(s.TextBox4))
        Assert.Equal("55", s.TextBox19.Text)
        Assert.Equal("歯車２歯数 Z2", RowCaption(s.TextBox19))
        ' The box the tooth-surface analysis reads as the centre distance.
        Assert.Equal("軸間距離 ａ(mm)", RowCaption(s.TextBox13))
        Assert.Equal("歯車諸元", ColumnCaption(s.TextBox13))
    End Sub

    ' 切り下げ checks 図特性図's scale box before it runs: the caution names the box as its label does.
    <Fact>
    Public Sub ChartScaleOutOfRangeIsCautionedUnderItsLabel()
        UseStandardGear()
        Dim box = 図特性図.Instance.TextBox5
        ' The run stops at the caution after it has switched 設定表示設定 to 加工諸元 (RadioButton42).
        Dim putBack = Keep(設定表示設定.Instance)
        Try
            box.Text = "0"
            ホーム.Instance.RadioButton8.Checked = True
            ホーム.Instance.Button2.PerformClick()
            Assert.Equal("", box.Text)
            Dim caption = box.Parent.Controls.OfType(Of Label)().First(Function(c) c.Top = box.Top).Text
            Assert.StartsWith(caption.Split("（"c)(0) & "を有効範囲内で", Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text)
        Finally
            box.Text = "1"
            putBack()
        End Try
    End Sub

End Class
