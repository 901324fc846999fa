' Click handlers that open other forms of the program from the ホーム form, raise them above other
' windows and, where a tab is set, switch them to a particular page. The forms are reached by
' their names, so each click reuses that same form rather than building a new one. Show is called
' first and then the tab is set, so every click moves the form to the chosen page even if the user
' had left it on another. Two handlers read this form's radio buttons to decide the page, and the
' others always jump to one fixed tab.
Partial Public Class ホーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The radio buttons are tested one after another, and each match overwrites SelectedTab. If
    ''' several are checked, the last match in this order wins. If none is checked, the manual stays
    ''' on whatever tab it last showed.
    ''' </summary>
    Private Sub Button20_Click_1(sender As Object, e As EventArgs) Handles Button20.Click
        HomeManualForm2.Show()
        HomeManualForm2.BringToFront()
        If Me.RadioButton11.Checked = True Then
            HomeManualForm2.TabControl1.SelectedTab = HomeManualForm2.TabPage1
        End If
        ' The order of the checks does not follow the tab numbers: RadioButton34 selects TabPage6,
        ' but it is tested before RadioButton10 selects TabPage2.
        If Me.RadioButton34.Checked = True Then
            HomeManualForm2.TabControl1.SelectedTab = HomeManualForm2.TabPage6
        End If
        If Me.RadioButton10.Checked = True Then
            HomeManualForm2.TabControl1.SelectedTab = HomeManualForm2.TabPage2
        End If
        If Me.RadioButton9.Checked = True Then
            HomeManualForm2.TabControl1.SelectedTab = HomeManualForm2.TabPage3
        End If
        If Me.RadioButton8.Checked = True Then
            HomeManualForm2.TabControl1.SelectedTab = HomeManualForm2.TabPage4
        End If
        If Me.RadioButton26.Checked = True Then
            HomeManualForm2.TabControl1.SelectedTab = HomeManualForm2.TabPage5
        End If
        If Me.RadioButton33.Checked = True Then
            HomeManualForm2.TabControl1.SelectedTab = HomeManualForm2.TabPage7
        End If

    End Sub

    ''' <summary>
    ''' This uses the same last-match pattern as Button20, but for HomeManualForm3 and with its own
    ''' radio buttons. For example, RadioButton29 checked leads to TabPage8, and RadioButton2
    ''' checked leads to TabPage6.
    ''' </summary>
    Private Sub Button35_Click_1(sender As Object, e As EventArgs) Handles Button35.Click
        HomeManualForm3.Show()
        HomeManualForm3.BringToFront()
        If Me.RadioButton15.Checked = True Then
            HomeManualForm3.TabControl1.SelectedTab = HomeManualForm3.TabPage1
        End If
        If Me.RadioButton14.Checked = True Then
            HomeManualForm3.TabControl1.SelectedTab = HomeManualForm3.TabPage2
        End If
        If Me.RadioButton29.Checked = True Then
            HomeManualForm3.TabControl1.SelectedTab = HomeManualForm3.TabPage8
        End If
        If Me.RadioButton19.Checked = True Then
            HomeManualForm3.TabControl1.SelectedTab = HomeManualForm3.TabPage3
        End If
        If Me.RadioButton13.Checked = True Then
            HomeManualForm3.TabControl1.SelectedTab = HomeManualForm3.TabPage4
        End If
        If Me.RadioButton1.Checked = True Then
            HomeManualForm3.TabControl1.SelectedTab = HomeManualForm3.TabPage5
        End If
        If Me.RadioButton2.Checked = True Then
            HomeManualForm3.TabControl1.SelectedTab = HomeManualForm3.TabPage6
        End If

    End Sub

    ''' <summary>
    ''' This ignores the radio buttons and always opens HomeManualForm4 on TabPage3.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        HomeManualForm4.Show()
        HomeManualForm4.BringToFront()
        HomeManualForm4.BringToFront()
        HomeManualForm4.TabControl1.SelectedTab = HomeManualForm4.TabPage3
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        図設計図.Show()
        図設計図.BringToFront()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        設計諸元設計.Show()
        設計諸元設計.BringToFront()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        設計各種.Show()
        設計各種.BringToFront()
    End Sub

    ''' <summary>
    ''' This always lands on TabPage2 of 解析強度.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        解析強度.Show()
        解析強度.BringToFront()
        解析強度.BringToFront()
        解析強度.TabControl1.SelectedTab = 解析強度.TabPage2
    End Sub

    ''' <summary>
    ''' Six handlers share 課題対応 and differ only in the page they pick: Button23→TabPage1,
    ''' Button24→TabPage2, Button25→TabPage3, Button21→TabPage4, Button26→TabPage5 and
    ''' Button27→TabPage6.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        課題対応.Show()
        課題対応.BringToFront()
        課題対応.TabControl1.SelectedTab = 課題対応.TabPage2
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        課題対応.Show()
        課題対応.BringToFront()
        課題対応.TabControl1.SelectedTab = 課題対応.TabPage6
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        課題対応.Show()
        課題対応.BringToFront()
        課題対応.TabControl1.SelectedTab = 課題対応.TabPage3
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        課題対応.Show()
        課題対応.BringToFront()
        課題対応.TabControl1.SelectedTab = 課題対応.TabPage4
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        課題対応.Show()
        課題対応.BringToFront()
        課題対応.TabControl1.SelectedTab = 課題対応.TabPage1
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        課題対応.Show()
        課題対応.BringToFront()
        課題対応.TabControl1.SelectedTab = 課題対応.TabPage5
    End Sub

    ''' <summary>
    ''' This opens ファイル on its first page every time.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        ファイル.Show()
        ファイル.BringToFront()
        ファイル.TabControl1.SelectedTab = ファイル.TabPage1
    End Sub

    ''' <summary>
    ''' This opens ホームソフト解説 on TabPage3, not on its first page.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        ホームソフト解説.Show()
        ホームソフト解説.BringToFront()
        ホームソフト解説.TabControl1.SelectedTab = ホームソフト解説.TabPage3
    End Sub

    ''' <summary>
    ''' This shows no form itself. All the work is handed to メインソフト.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        メインソフト()
    End Sub

End Class
