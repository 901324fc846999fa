Imports System.IO
Imports Spurgear332

''' <summary>
''' File > 名前を付けて保存 writes the files that File > Open reads: 歯車データ３ (basic specifications)
''' or 平歯車全 (basic specifications and settings), as ホーム's data choice says.
''' </summary>
Public Class SaveTests

    ''' <summary>
    ''' Every test in this class saves to and opens this one path under the program's folder, and
    ''' SaveAndOpen deletes it first.
    ''' </summary>
    Private Shared ReadOnly Property ファイル名 As String
        Get
            Return Path.Combine(ExeFolder, "User", "基本諸元データ", "SaveTests.txt")
        End Get
    End Property

    ''' <summary>A gear of its own: other face widths and backlashes, inputs 1, 2 and 5 chosen.</summary>
    Private Shared Sub EnterOwnGear()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        ' Face widths 12 and 14 and backlashes 0.04 and 0.06 differ from the 10, 10, 0.05 and 0.05
        ' that UseStandardGear enters. After SaveAndOpen empties these boxes, only the opened file
        ' can bring them back.
        f.TextBox11.Text = "12" : f.TextBox10.Text = "14" : f.TextBox9.Text = "0.04" : f.TextBox12.Text = "0.06"
        ' UseStandardGear leaves checks 1 to 3 on, so this ends with 1, 2 and 5 on and 3 and 4
        ' off.
        f.CheckBox3.Checked = False : f.CheckBox5.Checked = True
        ' 計算 runs with TabPage2 shown. TabPage1 is brought forward before 確定, as in
        ' UseStandardGear.
        f.TabControl1.SelectedTab = f.TabPage2
        f.Button1.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage1
        f.Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Fifteen box texts and five check states, as strings in a fixed order. Assert.Equal compares
    ''' two snapshots element by element, so the order must stay the same in both calls.
    ''' </summary>
    Private Shared Function BasicValues() As String()
        Dim f = 設計基本諸元設計.Instance
        Return {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox19.Text, f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text, f.TextBox7.Text, f.TextBox8.Text,
                f.TextBox11.Text, f.TextBox10.Text, f.TextBox9.Text, f.TextBox12.Text, f.TextBox16.Text, f.TextBox15.Text,
                f.CheckBox1.Checked.ToString(), f.CheckBox2.Checked.ToString(), f.CheckBox3.Checked.ToString(), f.CheckBox4.Checked.ToString(), f.CheckBox5.Checked.ToString()}
    End Function

    ''' <summary>
    ''' Saves through the menu, empties the basic boxes, checks 4 for 5, makes the other changes
    ''' and opens the file again.
    ''' </summary>
    Private Shared Sub SaveAndOpen(Optional change As Action = Nothing)
        ' Removing an earlier file means the header and values checked afterwards come only from
        ' this save.
        If File.Exists(ファイル名) Then File.Delete(ファイル名)
        AnswerFileDialog(ファイル名, AddressOf MainWindow.SaveAsToolStripMenuItem.PerformClick)
        Dim f = 設計基本諸元設計.Instance
        ' TextBox1, TextBox2, TextBox16 and TextBox15 are left alone, so their values match after
        ' opening whether or not the file restores them.
        For Each b In {f.TextBox3, f.TextBox19, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox8, f.TextBox11, f.TextBox10, f.TextBox9, f.TextBox12}
            b.Text = ""
        Next
        ' This is the reverse of EnterOwnGear's 4 off and 5 on, so both checks must be read back
        ' from the file.
        f.CheckBox4.Checked = True : f.CheckBox5.Checked = False
        ' The change runs after the boxes are emptied and before the file is opened, so anything
        ' it sets survives only if the file lacks that value.
        change?.Invoke()
        AnswerFileDialog(ファイル名, AddressOf MainWindow.OpenToolStripMenuItem.PerformClick)
    End Sub

    ''' <summary>
    ''' ホーム's RadioButton30 picks the basic-specifications-only format before the snapshot is taken.
    ''' </summary>
    <Fact>
    Public Sub SavesBasicSpecificationsAsGearData3AndOpensThemBack()
        EnterOwnGear()
        ホーム.Instance.RadioButton30.Checked = True
        Dim saved = BasicValues()
        SaveAndOpen()
        ' The first comma-separated field of the first line, read as Shift_JIS, names the format
        ' that was written.
        Assert.Equal("歯車データ３", File.ReadLines(ファイル名, System.Text.Encoding.GetEncoding("Shift_JIS")).First().Split(","c)(0))
        Assert.Equal(saved, BasicValues())
    End Sub

    <Fact>
    Public Sub SavesSettingsAsSpurFullAndOpensThemBack()
        EnterOwnGear()
        Dim h = ホーム.Instance, d1 = HomeDetailSettingsForm.Instance, d2 = HomeDetailSettings2Form.Instance, d3 = HomeDetailSettingsForm2.Instance
        Dim g = 設定歯車設定.Instance, v = 設定表示設定.Instance
        ' Nine forms are recorded so that the Finally block can undo every setting this test
        ' changes.
        Dim putBack = Keep(h, d1, d2, d3, g, v, 図解析図.Instance, 図特性図.Instance, 解析動画.Instance)
        ' Choices from records 5 to 15, several with codes that do not follow the button numbers,
        ' each with another button of its group that is checked before the file is opened.
        Dim radios = {{h.RadioButton31, h.RadioButton30}, {h.RadioButton9, h.RadioButton5}, {d1.RadioButton2, d1.RadioButton1}, {d1.RadioButton9, d1.RadioButton10}, {d2.RadioButton11, d2.RadioButton12},
                      {d3.RadioButton14, d3.RadioButton6}, {g.RadioButton35, g.RadioButton36}, {g.RadioButton104, g.RadioButton94}, {h.RadioButton48, h.RadioButton49}, {v.RadioButton16, v.RadioButton19},
                      {図解析図.Instance.RadioButton7, 図解析図.Instance.RadioButton8}, {d2.RadioButton31, d2.RadioButton33}, {d3.RadioButton22, d3.RadioButton23}}
        ' v.TextBox12 is the angle that the file holds in radians with the sign flipped.
        Dim boxes = {d2.TextBox12, d3.TextBox12, v.TextBox12, v.TextBox34, v.TextBox29, 図特性図.Instance.TextBox5, 解析動画.Instance.TextBox4, d2.TextBox25, d1.TextBox89, d2.TextBox187}
        ' The values pair with the boxes by index, for example v.TextBox12 gets "30" and
        ' d3.TextBox12 gets "3". None of them is "1", the text that the change writes, so each
        ' must come back from the file.
        Dim values = "30 3 30 2 0.5 3 12 0.7 0.25 0.3".Split(" "c)
        Dim checks = {d1.CheckBox52, d1.CheckBox25, d2.CheckBox8}
        Try
            For i = 0 To radios.GetLength(0) - 1
                radios(i, 0).Checked = True
            Next
            For i = 0 To boxes.Length - 1
                boxes(i).Text = values(i)
            Next
            ' Each check is set to the opposite of its starting state, and that state is kept in
            ' saved. The change flips each check again. For example, a check that starts off is
            ' turned on and saved as True, then turned off by the change, and only the file can
            ' turn it on again.
            Dim saved = checks.Select(Function(c) Not c.Checked).ToArray()
            For i = 0 To checks.Length - 1
                checks(i).Checked = saved(i)
            Next
            Dim basic = BasicValues()

            ' Checking the second button of each pair unchecks the first within its group, so the
            ' assertions below can only pass if opening checks the first ones again.
            SaveAndOpen(Sub()
                            For i = 0 To radios.GetLength(0) - 1
                                radios(i, 1).Checked = True
                            Next
                            For Each b In boxes
                                b.Text = "1"
                            Next
                            For Each c In checks
                                c.Checked = Not c.Checked
                            Next
                        End Sub)
            ' The first pair checks h.RadioButton31 rather than the RadioButton30 used by the
            ' other test, and the header must then read 平歯車全.
            Assert.Equal("平歯車全", File.ReadLines(ファイル名, System.Text.Encoding.GetEncoding("Shift_JIS")).First().Split(","c)(0))
            Assert.Equal(basic, BasicValues())
            For i = 0 To radios.GetLength(0) - 1
                ' The failure message names the button and its form, since the pairs span nine
                ' forms.
                Assert.True(radios(i, 0).Checked, radios(i, 0).Name & " of " & radios(i, 0).FindForm().Name)
            Next
            ' Texts are compared exactly, so a value reformatted on the way back fails, such as
            ' the v.TextBox12 angle that the file holds in radians.
            Assert.Equal(values, boxes.Select(Function(b) b.Text))
            Assert.Equal(saved, checks.Select(Function(c) c.Checked))
        Finally
            putBack()
        End Try
    End Sub

End Class
