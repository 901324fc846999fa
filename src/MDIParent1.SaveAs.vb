Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' File > 名前を付けて保存 writes what OpenFile reads: the header line and records numbered in
    ''' field 0, each field in the reader's order, radio groups as the reader's codes. ホーム's
    ''' RadioButton31 (基本諸元+諸設定) saves 平歯車全, records 3 to 15, with the header markers 追加19
    ''' and 追加20 under which the reader applies records 14 and 15; otherwise 歯車データ３, records 3
    ''' and 4. Records 7 and 10, which the reader leaves unread, are not written.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' ファイル名 holds only the starting folder, the User\基本諸元データ folder under the path
        ' GetExeAppPath returns; the chosen file name comes from the dialog.
        Dim ファイル名 As String
        Dim saveFileDialog1 As New SaveFileDialog()
        ファイル名 = GetExeAppPath() + "\User\基本諸元データ"
        saveFileDialog1.InitialDirectory = ファイル名
        ' The filter has two entries, text files first and all files second, so text files are the
        ' filter shown when the dialog opens.
        saveFileDialog1.Filter =
            "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
        ' Cancelling or closing the dialog returns here, before the StreamWriter is created, so no
        ' file is created or overwritten.
        If saveFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        ' Used only for the two degree-to-radian conversions in record 11. For example, TextBox12
        ' = 90 is written as about -1.5708.
        Dim 円周率 As Double = 3.14159265358979
        ' Every value below is read from the current controls of these form instances at the
        ' moment of saving, including forms that are not on screen.
        Dim 基本 = 設計基本諸元設計.Instance
        Dim ホーム画面 = ホーム.Instance
        Dim 詳細Ⅰ = HomeDetailSettingsForm.Instance
        Dim 詳細Ⅱ = HomeDetailSettings2Form.Instance
        Dim 詳細Ⅲ = HomeDetailSettingsForm2.Instance
        Dim 歯車 = 設定歯車設定.Instance
        Dim 表示 = 設定表示設定.Instance
        Dim 解析図 = 図解析図.Instance
        Dim enc As System.Text.Encoding
        ' Text is encoded as Shift_JIS. A character with no Shift_JIS form is written with the
        ' encoding's replacement character rather than raising an error.
        enc = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' The second argument False makes the writer replace any existing file instead of
        ' appending to it.
        Dim objWriter As New System.IO.StreamWriter(saveFileDialog1.FileName, False, enc)

        ' The header decides how much follows. This branch writes three fields whose last two are
        ' empty, and then only records 3 and 4.
        If ホーム画面.RadioButton31.Checked = False Then
            objWriter.WriteLine("歯車データ３,,")
        Else
            ' With RadioButton31 checked, the header carries both markers, and records 5 to 15
            ' follow records 3 and 4.
            objWriter.WriteLine("平歯車全,追加19,追加20")
        End If
        ' Field 10 is the reader's 基本予備, read as a number and never shown.
        レコード書込(objWriter, 3, 基本.TextBox1.Text, 基本.TextBox2.Text, 基本.TextBox3.Text, 基本.TextBox19.Text, 基本.TextBox4.Text, 基本.TextBox5.Text, 基本.TextBox47.Text, 基本.TextBox6.Text, 基本.TextBox20.Text, "0",
                    基本.TextBox33.Text, 基本.TextBox7.Text, 基本.TextBox32.Text, 基本.TextBox31.Text, 基本.TextBox8.Text, 基本.TextBox11.Text, 基本.TextBox10.Text, 基本.TextBox9.Text, 基本.TextBox12.Text, 基本.TextBox16.Text,
                    基本.TextBox15.Text, 基本.TextBox14.Text, 基本.TextBox13.Text, 基本.TextBox18.Text, 基本.TextBox17.Text)
        レコード書込(objWriter, 4, チェック(基本.CheckBox1), チェック(基本.CheckBox2), チェック(基本.CheckBox4), チェック(基本.CheckBox5))

        ' The condition is the same test as the header choice above, so the header and the set of
        ' records written always agree. Records go out in the order 5, 6, 8, 9, 11, 12, 13, 14,
        ' 15.
        If ホーム画面.RadioButton31.Checked = True Then
            ' The reader fills CheckBox55 and CheckBox54 from fields 32 and 33 too, the fields of
            ' CheckBox43 and CheckBox41.
            レコード書込(objWriter, 5, 区分({ホーム画面.RadioButton30, ホーム画面.RadioButton31}, {1, 2}),
                        区分({ホーム画面.RadioButton35, ホーム画面.RadioButton36, ホーム画面.RadioButton25, ホーム画面.RadioButton3, ホーム画面.RadioButton4, ホーム画面.RadioButton5, ホーム画面.RadioButton6, ホーム画面.RadioButton7, ホーム画面.RadioButton11,
                              ホーム画面.RadioButton34, ホーム画面.RadioButton10, ホーム画面.RadioButton9, ホーム画面.RadioButton8, ホーム画面.RadioButton26, ホーム画面.RadioButton33, ホーム画面.RadioButton15, ホーム画面.RadioButton14, ホーム画面.RadioButton29,
                              ホーム画面.RadioButton19, ホーム画面.RadioButton13, ホーム画面.RadioButton1, ホーム画面.RadioButton2, ホーム画面.RadioButton16, ホーム画面.RadioButton39, ホーム画面.RadioButton37, ホーム画面.RadioButton38, ホーム画面.RadioButton40},
                            {33, 31, 32, 4, 6, 3, 5, 7, 10, 12, 21, 24, 22, 25, 26, 34, 36, 44, 40, 41, 42, 43, 54, 52, 50, 51, 53}),
                        チェック(詳細Ⅰ.CheckBox1), チェック(詳細Ⅰ.CheckBox2), チェック(詳細Ⅰ.CheckBox3), チェック(詳細Ⅰ.CheckBox8), チェック(詳細Ⅰ.CheckBox11), チェック(詳細Ⅰ.CheckBox5), チェック(詳細Ⅰ.CheckBox6), チェック(詳細Ⅰ.CheckBox9),
                        チェック(詳細Ⅰ.CheckBox10), チェック(詳細Ⅰ.CheckBox4), チェック(詳細Ⅰ.CheckBox7), チェック(詳細Ⅰ.CheckBox22), チェック(詳細Ⅰ.CheckBox20), チェック(詳細Ⅰ.CheckBox18), チェック(詳細Ⅰ.CheckBox21), チェック(詳細Ⅰ.CheckBox19),
                        チェック(詳細Ⅰ.CheckBox17), チェック(詳細Ⅰ.CheckBox16), チェック(詳細Ⅰ.CheckBox13), チェック(詳細Ⅰ.CheckBox12), チェック(詳細Ⅰ.CheckBox15), チェック(詳細Ⅰ.CheckBox33), チェック(詳細Ⅰ.CheckBox32), チェック(詳細Ⅰ.CheckBox30),
                        チェック(詳細Ⅰ.CheckBox24), 区分({詳細Ⅰ.RadioButton7, 詳細Ⅰ.RadioButton6, 詳細Ⅰ.RadioButton8}, {1, 2, 4}), 区分({詳細Ⅰ.RadioButton1, 詳細Ⅰ.RadioButton2, 詳細Ⅰ.RadioButton3}, {1, 3, 2}),
                        区分({詳細Ⅰ.RadioButton4, 詳細Ⅰ.RadioButton5}, {1, 2}), チェック(詳細Ⅰ.CheckBox44), チェック(詳細Ⅰ.CheckBox43), チェック(詳細Ⅰ.CheckBox41), チェック(詳細Ⅰ.CheckBox52),
                        区分({詳細Ⅰ.RadioButton10, 詳細Ⅰ.RadioButton9}, {1, 2}))
            ' Fields 20 and 21 are the reader's 詳細Ⅱ予備1 and 詳細Ⅱ予備2. TextBox7 and TextBox6 are
            ' filled from the fields of TextBox4 and TextBox5.
            レコード書込(objWriter, 6, 区分({詳細Ⅱ.RadioButton9, 詳細Ⅱ.RadioButton10, 詳細Ⅱ.RadioButton3}, {1, 2, 3}), 区分({詳細Ⅱ.RadioButton1, 詳細Ⅱ.RadioButton2}, {1, 2}), チェック(詳細Ⅱ.CheckBox4),
                        詳細Ⅱ.TextBox3.Text, 詳細Ⅱ.TextBox1.Text, 区分({詳細Ⅱ.RadioButton6, 詳細Ⅱ.RadioButton5, 詳細Ⅱ.RadioButton4}, {1, 2, 3}), 区分({詳細Ⅱ.RadioButton7, 詳細Ⅱ.RadioButton8}, {1, 2}),
                        区分({詳細Ⅱ.RadioButton12, 詳細Ⅱ.RadioButton11}, {4, 5}), チェック(詳細Ⅱ.CheckBox1), 詳細Ⅱ.TextBox2.Text, 詳細Ⅱ.TextBox4.Text, 詳細Ⅱ.TextBox5.Text,
                        区分({詳細Ⅱ.RadioButton17, 詳細Ⅱ.RadioButton18}, {1, 2}), 区分({詳細Ⅱ.RadioButton15, 詳細Ⅱ.RadioButton16}, {1, 2}), チェック(詳細Ⅱ.CheckBox2), チェック(詳細Ⅱ.CheckBox3),
                        チェック(詳細Ⅱ.CheckBox5), 詳細Ⅱ.TextBox8.Text, 区分({詳細Ⅱ.RadioButton13, 詳細Ⅱ.RadioButton14}, {1, 2}), "0", "0", 区分({詳細Ⅱ.RadioButton19, 詳細Ⅱ.RadioButton20}, {1, 2}),
                        チェック(詳細Ⅱ.CheckBox6), 詳細Ⅱ.TextBox9.Text, 詳細Ⅱ.TextBox10.Text, 詳細Ⅱ.TextBox12.Text)
            レコード書込(objWriter, 8, 区分({詳細Ⅲ.RadioButton2, 詳細Ⅲ.RadioButton1}, {2, 3}), 区分({詳細Ⅲ.RadioButton25, 詳細Ⅲ.RadioButton26}, {1, 3}),
                        区分({詳細Ⅲ.RadioButton17, 詳細Ⅲ.RadioButton12, 詳細Ⅲ.RadioButton11}, {1, 2, 3}), 区分({詳細Ⅲ.RadioButton4, 詳細Ⅲ.RadioButton3}, {2, 3}), 区分({詳細Ⅲ.RadioButton21, 詳細Ⅲ.RadioButton18}, {2, 3}),
                        区分({詳細Ⅲ.RadioButton6, 詳細Ⅲ.RadioButton5, 詳細Ⅲ.RadioButton13, 詳細Ⅲ.RadioButton14, 詳細Ⅲ.RadioButton15}, {1, 2, 3, 4, 5}), 詳細Ⅲ.TextBox11.Text,
                        区分({詳細Ⅲ.RadioButton16, 詳細Ⅲ.RadioButton10, 詳細Ⅲ.RadioButton9, 詳細Ⅲ.RadioButton8, 詳細Ⅲ.RadioButton7}, {1, 2, 3, 4, 5}), 詳細Ⅲ.TextBox12.Text)
            ' Field 6 is the reader's 歯車予備.
            レコード書込(objWriter, 9, 区分({歯車.RadioButton94, 歯車.RadioButton93, 歯車.RadioButton92, 歯車.RadioButton91, 歯車.RadioButton90, 歯車.RadioButton89, 歯車.RadioButton105, 歯車.RadioButton104}, {1, 2, 3, 4, 5, 6, 7, 8}),
                        区分({歯車.RadioButton56, 歯車.RadioButton55}, {1, 2}), 区分({歯車.RadioButton36, 歯車.RadioButton35}, {1, -1}), 区分({歯車.RadioButton52, 歯車.RadioButton51, 歯車.RadioButton45}, {1, 2, 3}),
                        区分({歯車.RadioButton43, 歯車.RadioButton42, 歯車.RadioButton41, 歯車.RadioButton39, 歯車.RadioButton38, 歯車.RadioButton37}, {1, 2, 3, 4, 5, 6}), "0")
            ' Fields 15 and 16 hold TextBox12 and TextBox11 as the reader takes them: radians with
            ' the sign flipped.
            レコード書込(objWriter, 11, 区分({表示.RadioButton41, 表示.RadioButton42, 表示.RadioButton34, 表示.RadioButton40}, {1, 2, 3, 4}), 区分({表示.RadioButton50, 表示.RadioButton44}, {1, 2}),
                        区分({ホーム画面.RadioButton18, ホーム画面.RadioButton17}, {1, 2}), 区分({ホーム画面.RadioButton49, ホーム画面.RadioButton48}, {1, 2}),
                        区分({表示.RadioButton35, 表示.RadioButton37, 表示.RadioButton36, 表示.RadioButton38, 表示.RadioButton39}, {1, 2, 3, 4, 5}), 表示.TextBox1.Text, 区分({表示.RadioButton48, 表示.RadioButton47}, {1, 2}),
                        表示.TextBox7.Text, 表示.TextBox6.Text, 表示.TextBox9.Text, 表示.TextBox8.Text, 表示.TextBox13.Text, 区分({表示.RadioButton19, 表示.RadioButton18, 表示.RadioButton16}, {1, 2, 4}), 表示.TextBox14.Text,
                        CStr(-円周率 * CDbl(表示.TextBox12.Text) / 180), CStr(-円周率 * CDbl(表示.TextBox11.Text) / 180),
                        区分({表示.RadioButton14, 表示.RadioButton12, 表示.RadioButton10, 表示.RadioButton22}, {1, 2, 3, 4}),
                        区分({表示.RadioButton26, 表示.RadioButton25, 表示.RadioButton27, 表示.RadioButton24, 表示.RadioButton30, 表示.RadioButton29, 表示.RadioButton31}, {1, 2, 3, 4, 5, 6, 7}),
                        表示.TextBox36.Text, 表示.TextBox40.Text, 表示.TextBox39.Text, 表示.TextBox38.Text, 表示.TextBox37.Text, 表示.TextBox44.Text, 表示.TextBox41.Text, 表示.TextBox42.Text, 表示.TextBox43.Text,
                        表示.TextBox2.Text, 表示.TextBox3.Text, 表示.TextBox5.Text, 表示.TextBox4.Text, 表示.TextBox17.Text, 表示.TextBox24.Text, 表示.TextBox31.Text, 表示.TextBox18.Text, 表示.TextBox28.Text,
                        表示.TextBox35.Text, 表示.TextBox16.Text, 表示.TextBox27.Text, 表示.TextBox34.Text)
            レコード書込(objWriter, 12, 表示.TextBox15.Text, 表示.TextBox26.Text, 表示.TextBox33.Text, 表示.TextBox19.Text, 表示.TextBox25.Text, 表示.TextBox32.Text, 表示.TextBox20.Text, 表示.TextBox23.Text,
                        表示.TextBox30.Text, 表示.TextBox21.Text, 表示.TextBox22.Text, 表示.TextBox29.Text)
            レコード書込(objWriter, 13, チェック(詳細Ⅰ.CheckBox27), チェック(詳細Ⅰ.CheckBox26), チェック(詳細Ⅰ.CheckBox25), 区分({解析図.RadioButton1, 解析図.RadioButton2}, {1, 2}), 解析図.TextBox1.Text,
                        解析図.TextBox3.Text, 区分({解析図.RadioButton6, 解析図.RadioButton5}, {1, 2}), 解析図.TextBox5.Text, 区分({解析図.RadioButton4, 解析図.RadioButton3}, {1, 2}), 解析図.TextBox7.Text,
                        区分({解析図.RadioButton8, 解析図.RadioButton7}, {1, 2}), 解析図.TextBox9.Text, 図特性図.Instance.TextBox6.Text, 図特性図.Instance.TextBox5.Text, 解析動画.Instance.TextBox3.Text,
                        解析動画.Instance.TextBox4.Text)
            レコード書込(objWriter, 14, 区分({詳細Ⅱ.RadioButton24, 詳細Ⅱ.RadioButton25}, {1, 2}), 区分({詳細Ⅱ.RadioButton22, 詳細Ⅱ.RadioButton21}, {1, 2}), チェック(詳細Ⅱ.CheckBox7), 詳細Ⅱ.TextBox19.Text,
                        区分({詳細Ⅱ.RadioButton27, 詳細Ⅱ.RadioButton34}, {1, 2}), 区分({詳細Ⅱ.RadioButton23, 詳細Ⅱ.RadioButton26}, {1, 2}), 区分({詳細Ⅱ.RadioButton29, 詳細Ⅱ.RadioButton30}, {1, 2}),
                        区分({詳細Ⅱ.RadioButton33, 詳細Ⅱ.RadioButton32, 詳細Ⅱ.RadioButton31}, {1, 2, 3}), チェック(詳細Ⅱ.CheckBox8), 詳細Ⅱ.TextBox24.Text, 詳細Ⅱ.TextBox23.Text, 詳細Ⅱ.TextBox20.Text,
                        詳細Ⅱ.TextBox22.Text, 詳細Ⅱ.TextBox21.Text, 詳細Ⅱ.TextBox17.Text, 詳細Ⅱ.TextBox25.Text)
            レコード書込(objWriter, 15, 区分({詳細Ⅰ.RadioButton39, 詳細Ⅰ.RadioButton37}, {1, 2}), 区分({詳細Ⅰ.RadioButton40, 詳細Ⅰ.RadioButton42, 詳細Ⅰ.RadioButton41, 詳細Ⅰ.RadioButton38, 詳細Ⅰ.RadioButton43}, {1, 2, 3, 4, 5}),
                        詳細Ⅰ.TextBox81.Text, 詳細Ⅰ.TextBox79.Text, 詳細Ⅰ.TextBox82.Text, 詳細Ⅰ.TextBox89.Text, 区分({詳細Ⅱ.RadioButton66, 詳細Ⅱ.RadioButton65}, {1, 2}),
                        区分({詳細Ⅱ.RadioButton51, 詳細Ⅱ.RadioButton52, 詳細Ⅱ.RadioButton53}, {1, 2, 3}), 詳細Ⅱ.TextBox78.Text, 詳細Ⅱ.TextBox79.Text, 詳細Ⅱ.TextBox18.Text, 詳細Ⅱ.TextBox88.Text, 詳細Ⅱ.TextBox86.Text,
                        詳細Ⅱ.TextBox84.Text, 詳細Ⅱ.TextBox87.Text, 詳細Ⅱ.TextBox75.Text, 詳細Ⅱ.TextBox83.Text, 詳細Ⅱ.TextBox193.Text, 詳細Ⅱ.TextBox194.Text, 詳細Ⅱ.TextBox169.Text, 詳細Ⅱ.TextBox167.Text,
                        詳細Ⅱ.TextBox165.Text, 詳細Ⅱ.TextBox168.Text, 詳細Ⅱ.TextBox166.Text, 詳細Ⅱ.TextBox163.Text, 詳細Ⅱ.TextBox188.Text, 詳細Ⅱ.TextBox187.Text,
                        区分({詳細Ⅲ.RadioButton23, 詳細Ⅲ.RadioButton22}, {1, 2}))
        End If
        ' Close flushes the writer's buffer to the file. If CDbl in record 11 throws on text that
        ' is not a number, the method leaves before this line.
        objWriter.Close()
    End Sub

    ''' <summary>
    ''' One record: its number in field 0, then the fields, padded to the 50 fields that the reader
    ''' splits on every line.
    ''' </summary>
    Private Shared Sub レコード書込(ByVal objWriter As System.IO.StreamWriter, ByVal 番号 As Integer, ByVal ParamArray 項目() As String)
        ' The array has 50 slots: index 0 for the record number and 1 to 49 for fields. A call may
        ' pass at most 49 fields, or Array.Copy throws ArgumentException; record 11, the longest,
        ' passes 40.
        Dim value(49) As String
        ' Field 0 is the record number as text, for example "11".
        value(0) = CStr(番号)
        ' Fields land at index 1 onward in the order passed. Slots past the last field stay
        ' Nothing.
        Array.Copy(項目, 0, value, 1, 項目.Length)
        ' Join writes each Nothing slot as an empty string, so every line has exactly 49 commas.
        ' For example, record 4 with boxes checked, cleared, checked, checked becomes "4,1,0,1,1"
        ' followed by 45 more commas. Text is written unquoted, so a comma inside a text box
        ' becomes an extra field and moves every later field by one.
        objWriter.WriteLine(Join(value, ","))
    End Sub

    ''' <summary>The reader's check flag: 1 checks the box, 0 clears it.</summary>
    Private Shared Function チェック(ByVal c As CheckBox) As String
        ' Only "1" or "0" is ever written, with no third state.
        If c.Checked = True Then Return "1"
        Return "0"
    End Function

    ''' <summary>
    ''' The reader's code of the checked button of a group, or 0 (a code the reader selects nothing
    ''' for) when none of them is checked.
    ''' </summary>
    Private Shared Function 区分(ByVal ボタン() As RadioButton, ByVal 番号() As Integer) As String
        ' ボタン and 番号 are paired by index, so 番号 needs at least as many entries as ボタン. The first
        ' checked button in array order decides the code. For example, with {RadioButton36,
        ' RadioButton35} and {1, -1}, a checked RadioButton35 writes "-1".
        For i As Integer = 0 To ボタン.Length - 1
            If ボタン(i).Checked = True Then Return CStr(番号(i))
        Next
        ' An empty array also ends here, because the loop does not run.
        Return "0"
    End Function

End Class
