Imports System.Text.Encoding  'SHIFT-JIS使用のため
Partial Public Class HomeDetailSettingsForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a saved comma-separated settings file into this form and the 解析強度 form. Each line is
    ''' split, and its section code in column 2 decides which boxes receive columns 7 onward. After
    ''' the load, the basic specifications are updated only when the key 1g and 1i values are
    ''' present. Text is copied as it stands; apart from the e1e flags, no value is converted or
    ''' checked.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' One variable per column. They are declared outside the loop, so each holds the value
        ' from the line most recently read.
        Dim field00, field01, sectionCode, field03, skippedField As String
        ' Each fieldNN holds column NN of the current line, counted from zero, so a section block
        ' that copies field12 always takes column 12 of its own line, whatever the section.
        Dim field07, field08, field09, field10, field11, field12, field13, field14, field15, field16 As String
        Dim field17, field18, field19, field20, field21, field22, field23, field24, field25, field26 As String
        Dim field27, field28, field29, field30, field31, field32, field33, field34, field35, field36 As String
        Dim field37, field38, field39, field40, field41, field42, field43, field44, field45, field46 As String
        Dim field47, field48, field49, field50, field51, field52, field53, field54, field55, field56 As String
        Dim field57, field58, field59, field60, field61, field62 As String

        ' Per-section holders. Several sections reuse another section's holders: 5b uses sec3b, 5c
        ' and 13d use sec3d, 7c and 17c use secE3e, 15a uses sec13a, 17b uses sec1h, and so on.
        ' Each block assigns them just before copying them to the screen, so the text shown always
        ' comes from the current line and not from the section a name suggests. Only the sec1g and
        ' sec1i holders are read after the loop.
        Dim sec1bCol07, sec1bCol08 As String
        ' The sec1b holders are written only by a 1b line and are copied to the screen straight
        ' away. No later step reads them, so the screen never depends on their value after the 1b
        ' block ends.
        Dim sec1dCol07, sec1dCol08, sec1dCol09, sec1dCol10, sec1dCol11, sec1dCol12, sec1dCol13, sec1dCol14, sec1dCol15, sec1dCol16 As String
        ' Eleven flag strings for the e1e section: columns 7 to 15, then 17 and 18. No holder
        ' exists for column 16, which matches the e1e block leaving that column unread.
        Dim secE1eCol07, secE1eCol08, secE1eCol09, secE1eCol10, secE1eCol11, secE1eCol12, secE1eCol13, secE1eCol14, secE1eCol15, secE1eCol17, secE1eCol18 As String
        Dim sec1fCol07, sec1fCol08, sec1fCol09, sec1fCol10, sec1fCol11, sec1fCol12, sec1fCol13, sec1fCol14, sec1fCol15, sec1fCol17, sec1fCol18, sec1fCol19, sec1fCol20, sec1fCol21, sec1fCol22, sec1fCol23 As String
        ' Sixteen values of the 1g line, columns 7 to 22. Eight of them (07, 08, 10, 11, 12, 14,
        ' 16 and 17) are tested again after the loop, so these holders must still carry the 1g
        ' line's text at that point. No other section writes into them.
        Dim sec1gCol07, sec1gCol08, sec1gCol09, sec1gCol10, sec1gCol11, sec1gCol12, sec1gCol13, sec1gCol14, sec1gCol15, sec1gCol16, sec1gCol17, sec1gCol18, sec1gCol19, sec1gCol20, sec1gCol21, sec1gCol22 As String
        ' These are written by a 1h line from its columns 7 and 8. A 17b line also writes them,
        ' from its columns 11 and 12, and sends them to different boxes.
        Dim sec1hCol07, sec1hCol08 As String
        ' Seventeen values of the 1i line, columns 7 to 23. Columns 9 and 10 join the eight 1g
        ' values in the test after the loop, so the 1g and 1i lines together decide whether the
        ' basic specifications are updated.
        Dim sec1iCol07, sec1iCol08, sec1iCol09, sec1iCol10, sec1iCol11, sec1iCol12, sec1iCol13, sec1iCol14, sec1iCol15, sec1iCol16, sec1iCol17, sec1iCol18, sec1iCol19, sec1iCol20, sec1iCol21, sec1iCol22, sec1iCol23 As String
        ' There are no 3a holders for columns 11 and 12, because the 3a block copies only columns
        ' 7 to 10 and 13 to 16.
        Dim sec3aCol07, sec3aCol08, sec3aCol09, sec3aCol10, sec3aCol13, sec3aCol14, sec3aCol15, sec3aCol16 As String
        Dim sec3bCol07, sec3bCol08 As String
        Dim sec3cCol07, sec3cCol08, sec3cCol09, sec3cCol10, sec3cCol11, sec3cCol12 As String
        ' These are written by 3d, 5c, 13d and 15c lines. A 5c line stores its columns 13 and 14
        ' in the Col12 and Col13 slots, so a slot number does not always match the column it came
        ' from.
        Dim sec3dCol07, sec3dCol08, sec3dCol09, sec3dCol10, sec3dCol11, sec3dCol12, sec3dCol13 As String
        ' These are written by e3e, 7c, e13e and 17c lines. A 7c line fills only slots 07, 08, 12
        ' and 13; its block reads only those four, so the other slots keep the previous writer's
        ' text unseen.
        Dim secE3eCol07, secE3eCol08, secE3eCol09, secE3eCol10, secE3eCol11, secE3eCol12, secE3eCol13 As String
        ' These are written by 3f, 5d, 13f and 15d lines. The Col12 and Col13 slots take columns
        ' 14 and 15 for 5d, and columns 13 and 14 for 13f and 15d; only 3f stores columns 12 and
        ' 13 there.
        Dim sec3fCol07, sec3fCol08, sec3fCol09, sec3fCol10, sec3fCol11, sec3fCol12, sec3fCol13 As String
        ' These are written by 3g, 7d, 13g and 17d lines. Each of 7d, 13g and 17d places its
        ' columns 13 and 14 in the Col12 and Col13 slots, one column to the right of 3g.
        Dim sec3gCol07, sec3gCol08, sec3gCol09, sec3gCol10, sec3gCol11, sec3gCol12, sec3gCol13 As String
        Dim sec5aCol07, sec5aCol08, sec5aCol09 As String
        ' These are written by 5b and reused by three other sections. 7b uses slots 13 to 18 for
        ' its columns 8 and 10 to 14, 15b uses slots 09, 10, 13 and 14 for columns 17, 18, 21 and
        ' 22, and 17b uses slots 13 and 14 for columns 31 and 32.
        Dim sec5bCol09, sec5bCol10, sec5bCol11, sec5bCol12, sec5bCol13, sec5bCol14, sec5bCol15, sec5bCol16, sec5bCol17, sec5bCol18 As String
        Dim sec5cCol09, sec5cCol10, sec5cCol11, sec5cCol12 As String
        Dim sec5dCol09, sec5dCol10, sec5dCol11, sec5dCol12, sec5dCol13 As String
        Dim sec7aCol07, sec7aCol08, sec7aCol09 As String
        Dim sec7bCol07, sec7bCol09 As String
        Dim sec7cCol09, sec7cCol10, sec7cCol11 As String
        Dim sec7dCol09, sec7dCol10, sec7dCol11, sec7dCol12 As String
        Dim sec9aCol07, sec9aCol08 As String
        Dim sec9cCol07, sec9cCol08, sec9cCol09, sec9cCol10, sec9cCol11, sec9cCol12, sec9cCol13 As String
        Dim sec9dCol07, sec9dCol08, sec9dCol09, sec9dCol10, sec9dCol11, sec9dCol12, sec9dCol13, sec9dCol14 As String
        ' These are written by 13a. Slots 10 and 11 also take columns 7 and 8 of a 15a line.
        Dim sec13aCol07, sec13aCol08, sec13aCol09, sec13aCol10, sec13aCol11 As String
        ' These are written by 13b. Slots 07 and 08 also take columns 9 and 10 of a 15b line.
        Dim sec13bCol07, sec13bCol08, sec13bCol09, sec13bCol10 As String
        Dim sec13cCol07, sec13cCol08, sec13cCol09 As String
        ' sec13fCol12 is also written by a 15d line, and sec13gCol12 by a 17d line. Both take
        ' column 12 in each case.
        Dim sec13fCol12, sec13gCol12 As String
        Dim sec15aCol09 As String
        ' These are written by 15b. Slots 23, 24, 28 and 29 also take columns 33, 34, 40 and 41 of
        ' a 17b line.
        Dim sec15bCol07, sec15bCol08, sec15bCol11, sec15bCol12, sec15bCol13, sec15bCol14, sec15bCol15, sec15bCol16, sec15bCol19, sec15bCol20, sec15bCol23, sec15bCol24, sec15bCol25, sec15bCol26, sec15bCol28, sec15bCol29 As String
        Dim sec15cCol15, sec15cCol16, sec15cCol17, sec15cCol18, sec15cCol19, sec15cCol20, sec15cCol21, sec15cCol22 As String
        Dim sec15dCol16, sec15dCol17, sec15dCol18, sec15dCol19, sec15dCol20, sec15dCol21, sec15dCol22, sec15dCol23, sec15dCol24 As String
        Dim sec17aCol07, sec17aCol08, sec17aCol09 As String
        Dim sec17bCol07, sec17bCol08, sec17bCol09, sec17bCol10, sec17bCol13, sec17bCol14, sec17bCol15, sec17bCol16, sec17bCol17, sec17bCol18 As String
        Dim sec17bCol19, sec17bCol20, sec17bCol21, sec17bCol22, sec17bCol23, sec17bCol24, sec17bCol25, sec17bCol26, sec17bCol27, sec17bCol28 As String
        Dim sec17bCol29, sec17bCol30, sec17bCol35, sec17bCol36, sec17bCol37, sec17bCol38, sec17bCol42, sec17bCol43, sec17bCol44, sec17bCol45 As String
        Dim sec17cCol15, sec17cCol16, sec17cCol17, sec17cCol18, sec17cCol19, sec17cCol20, sec17cCol21, sec17cCol22 As String
        Dim sec17dCol16, sec17dCol17, sec17dCol18, sec17dCol19, sec17dCol20, sec17dCol21, sec17dCol22, sec17dCol23, sec17dCol24 As String
        Dim 解析強度データ保存先パス As String

        ' Declared here and assigned on the next statement. This single Encoding object is the one
        ' the StreamReader below decodes every line with.
        Dim Encode As System.Text.Encoding
        ' The file must be read in the code page it was saved in; any non-ASCII text decoded with
        ' another encoding would come out as different characters.
        Encode = System.Text.Encoding.GetEncoding("Shift_JIS")

        'File Open
        Dim fld As OpenFileDialog = New OpenFileDialog()

        'FileDialogデフォルトのフォルダパスを指定するプロパティ
        解析強度データ保存先パス = GetExeAppPath() + "\User\強度"

        ' This sets only the starting folder; any file can be picked. The All files filter entry
        ' lets any extension through, and whatever is chosen is parsed the same way.
        fld.InitialDirectory = 解析強度データ保存先パス

        'ファイルの種類を指定するプロパティ
        fld.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        'ダイアログを表示する
        If fld.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            ' FileName is the full path of the file that was picked. readPath is a second name for
            ' the same string and is what the reader opens.
            Dim File_ As String = fld.FileName
            Dim readPath As String = File_
            ' No header line is expected; the first line of the file is already parsed as data.
            Dim objReader As New System.IO.StreamReader(readPath, Encode)
            ' The reader is opened before the Try. A file that cannot be opened therefore throws
            ' before any box has changed, and there is nothing to close. There is no Catch: an
            ' exception raised inside still leaves this handler once Finally has run. That skips
            ' the 1g/1i check, Show and BringToFront, while boxes filled by lines already read
            ' keep their new text.
            Try
            ' Reading stops at end of file, where Peek returns -1, or at the first line whose
            ' section code is exactly 9. Lines after that are never read. Sections are matched one
            ' line at a time, so a section repeated in the file is applied again and its last
            ' occurrence decides what the screen shows.
            Do While objReader.Peek() > -1
                ' ReadLine returns the text without its line break. Peek looks one character
                ' ahead, so a file that ends in a line break stops cleanly after its last line
                ' instead of yielding an extra empty line.
                Dim strLine As String = objReader.ReadLine()
                ' Split does not honour quotes, so no value may itself contain a comma; an
                ' embedded comma shifts every later column by one. A blank line yields a single
                ' element, so strData(1) fails on it.
                Dim strData() As String = Split(strLine, ",")
                ' Indices 0 to 62 are read on every line before the section code is tested. Each
                ' line therefore needs at least 63 comma-separated values, or an
                ' IndexOutOfRangeException ends the load. This includes the closing 9 line and any
                ' line with a code matched below by no section. Columns 0, 1 and 3 are kept but
                ' not used afterwards.
                field00 = strData(0)
                field01 = strData(1)
                ' Every section test compares this whole string with a code. Padding such as a
                ' space before 1b, or a code that no block lists, matches nothing, and that line
                ' changes nothing on screen.
                sectionCode = strData(2)
                field03 = strData(3)
                ' Columns 4 to 6 are not used by this screen; each is read into the same throwaway
                ' variable, overwriting the last.
                skippedField = strData(4)
                skippedField = strData(5)
                skippedField = strData(6)
                ' From column 7 on, each column is copied to the field of the same number. The
                ' section blocks then pick the columns they need by that number.
                field07 = strData(7)
                field08 = strData(8)
                field09 = strData(9)
                field10 = strData(10)
                field11 = strData(11)
                field12 = strData(12)
                field13 = strData(13)
                field14 = strData(14)
                field15 = strData(15)
                field16 = strData(16)
                field17 = strData(17)
                field18 = strData(18)
                field19 = strData(19)
                field20 = strData(20)
                field21 = strData(21)
                field22 = strData(22)
                field23 = strData(23)
                field24 = strData(24)
                field25 = strData(25)
                field26 = strData(26)
                field27 = strData(27)
                field28 = strData(28)
                field29 = strData(29)
                field30 = strData(30)
                field31 = strData(31)
                field32 = strData(32)
                field33 = strData(33)
                field34 = strData(34)
                field35 = strData(35)
                field36 = strData(36)
                field37 = strData(37)
                field38 = strData(38)
                field39 = strData(39)
                field40 = strData(40)
                field41 = strData(41)
                field42 = strData(42)
                field43 = strData(43)
                field44 = strData(44)
                field45 = strData(45)
                field46 = strData(46)
                field47 = strData(47)
                field48 = strData(48)
                field49 = strData(49)
                field50 = strData(50)
                field51 = strData(51)
                field52 = strData(52)
                field53 = strData(53)
                field54 = strData(54)
                field55 = strData(55)
                field56 = strData(56)
                field57 = strData(57)
                field58 = strData(58)
                field59 = strData(59)
                field60 = strData(60)
                field61 = strData(61)
                ' As a worked count, a line with 62 commas splits into 63 elements, indices 0 to
                ' 62, and passes. A line with 61 commas splits into 62 elements, so this read of
                ' index 62 is the first one out of range.
                field62 = strData(62)

                ' The section tests are separate If statements, not ElseIf, so each line is
                ' compared with every code in turn. Because all the codes differ, at most one
                ' block runs for a given line. The blocks for this form write through Instance
                ' rather than Me.
                If sectionCode = "1b" Then
                    ' For example, a 1b line whose columns 7 and 8 are 250 and 30 puts the text
                    ' 250 in TextBox196 and 30 in TextBox188. An empty column empties its box.
                    sec1bCol07 = field07
                    sec1bCol08 = field08
                    ' Assigning Text replaces a box's contents; nothing is appended or cleared
                    ' first. After loading a second file, the boxes its lines reach show its
                    ' values, and the boxes it does not reach keep whatever they held before.
                    Instance.TextBox196.Text = sec1bCol07
                    Instance.TextBox188.Text = sec1bCol08
                End If

                ' 1d sends columns 7 to 16 to ten boxes on this form, one column per box, in
                ' column order.
                If sectionCode = "1d" Then
                    sec1dCol07 = field07
                    sec1dCol08 = field08
                    sec1dCol09 = field09
                    sec1dCol10 = field10
                    sec1dCol11 = field11
                    sec1dCol12 = field12
                    sec1dCol13 = field13
                    sec1dCol14 = field14
                    sec1dCol15 = field15
                    sec1dCol16 = field16
                    ' The box numbers do not follow the column order (180, 181, 139, 138 and so
                    ' on), so any change to this section's layout has to be checked box by box
                    ' against the list below.
                    Instance.TextBox180.Text = sec1dCol07
                    Instance.TextBox181.Text = sec1dCol08
                    Instance.TextBox139.Text = sec1dCol09
                    Instance.TextBox138.Text = sec1dCol10
                    Instance.TextBox184.Text = sec1dCol11
                    Instance.TextBox183.Text = sec1dCol12
                    Instance.TextBox182.Text = sec1dCol13
                    Instance.TextBox179.Text = sec1dCol14
                    Instance.TextBox142.Text = sec1dCol15
                    Instance.TextBox147.Text = sec1dCol16
                End If

                ' e1e is the only section that fills check boxes, and the only one written to both
                ' forms.
                If sectionCode = "e1e" Then
                    ' The flags stay strings in these holders until each If converts them.
                    ' Conversion, and any failure, therefore happens at the test and not at this
                    ' copy.
                    secE1eCol07 = field07
                    secE1eCol08 = field08
                    secE1eCol09 = field09
                    secE1eCol10 = field10
                    secE1eCol11 = field11
                    secE1eCol12 = field12
                    secE1eCol13 = field13
                    secE1eCol14 = field14
                    secE1eCol15 = field15
                    secE1eCol17 = field17
                    secE1eCol18 = field18
                    ' Each flag column is converted with CDbl, so it must hold a number; an empty
                    ' or non-numeric value throws InvalidCastException and ends the load. Exactly
                    ' 1 checks the box and any other number clears it, so 1.0 checks it while 0 or
                    ' 2 clear it. Column 16 is not read in this section.
                    If CDbl(secE1eCol07) = 1 Then
                        Instance.CheckBox8.Checked = True
                    Else
                        Instance.CheckBox8.Checked = False
                    End If
                    If CDbl(secE1eCol08) = 1 Then
                        Instance.CheckBox5.Checked = True
                    Else
                        Instance.CheckBox5.Checked = False
                    End If
                    If CDbl(secE1eCol09) = 1 Then
                        Instance.CheckBox9.Checked = True
                    Else
                        Instance.CheckBox9.Checked = False
                    End If
                    ' Columns 17 and 18 drive CheckBox4 and CheckBox7, and they are set among the
                    ' others, so the order of check boxes here does not follow the order of
                    ' columns.
                    If CDbl(secE1eCol17) = 1 Then
                        Instance.CheckBox4.Checked = True
                    Else
                        Instance.CheckBox4.Checked = False
                    End If
                    ' Flag mapping on this form: column 7 to CheckBox8, 8 to 5, 9 to 9, 17 to 4,
                    ' 10 to 1, 11 to 11, 12 to 6, 13 to 10, 18 to 7, 14 to 2 and 15 to 3.
                    If CDbl(secE1eCol10) = 1 Then
                        Instance.CheckBox1.Checked = True
                    Else
                        Instance.CheckBox1.Checked = False
                    End If
                    ' If column 11 is empty, CDbl fails here. By then CheckBox8, 5, 9, 4 and 1 on
                    ' this form have already changed, the rest keep their old state, and no 解析強度
                    ' check box has been touched, because the mirror block comes later.
                    If CDbl(secE1eCol11) = 1 Then
                        Instance.CheckBox11.Checked = True
                    Else
                        Instance.CheckBox11.Checked = False
                    End If
                    If CDbl(secE1eCol12) = 1 Then
                        Instance.CheckBox6.Checked = True
                    Else
                        Instance.CheckBox6.Checked = False
                    End If
                    If CDbl(secE1eCol13) = 1 Then
                        Instance.CheckBox10.Checked = True
                    Else
                        Instance.CheckBox10.Checked = False
                    End If
                    If CDbl(secE1eCol18) = 1 Then
                        Instance.CheckBox7.Checked = True
                    Else
                        Instance.CheckBox7.Checked = False
                    End If
                    If CDbl(secE1eCol14) = 1 Then
                        Instance.CheckBox2.Checked = True
                    Else
                        Instance.CheckBox2.Checked = False
                    End If
                    If CDbl(secE1eCol15) = 1 Then
                        Instance.CheckBox3.Checked = True
                    Else
                        Instance.CheckBox3.Checked = False
                    End If
                    ' The same eleven flags are mirrored onto the check boxes of the same numbers
                    ' on 解析強度, so both screens start from the same state. The two lists must stay
                    ' in step; a flag added to one and not the other leaves the screens
                    ' disagreeing after a load.
                    If CDbl(secE1eCol07) = 1 Then
                        解析強度.Instance.CheckBox8.Checked = True
                    Else
                        解析強度.Instance.CheckBox8.Checked = False
                    End If
                    ' Each flag is converted a second time here, from the same unchanged text.
                    ' Every value that passed the first pass passes again and gives the same
                    ' result on 解析強度.
                    If CDbl(secE1eCol08) = 1 Then
                        解析強度.Instance.CheckBox5.Checked = True
                    Else
                        解析強度.Instance.CheckBox5.Checked = False
                    End If
                    If CDbl(secE1eCol09) = 1 Then
                        解析強度.Instance.CheckBox9.Checked = True
                    Else
                        解析強度.Instance.CheckBox9.Checked = False
                    End If
                    If CDbl(secE1eCol10) = 1 Then
                        解析強度.Instance.CheckBox1.Checked = True
                    Else
                        解析強度.Instance.CheckBox1.Checked = False
                    End If
                    If CDbl(secE1eCol11) = 1 Then
                        解析強度.Instance.CheckBox11.Checked = True
                    Else
                        解析強度.Instance.CheckBox11.Checked = False
                    End If
                    If CDbl(secE1eCol12) = 1 Then
                        解析強度.Instance.CheckBox6.Checked = True
                    Else
                        解析強度.Instance.CheckBox6.Checked = False
                    End If
                    If CDbl(secE1eCol13) = 1 Then
                        解析強度.Instance.CheckBox10.Checked = True
                    Else
                        解析強度.Instance.CheckBox10.Checked = False
                    End If
                    If CDbl(secE1eCol14) = 1 Then
                        解析強度.Instance.CheckBox2.Checked = True
                    Else
                        解析強度.Instance.CheckBox2.Checked = False
                    End If
                    If CDbl(secE1eCol15) = 1 Then
                        解析強度.Instance.CheckBox3.Checked = True
                    Else
                        解析強度.Instance.CheckBox3.Checked = False
                    End If
                    ' On 解析強度 the flags from columns 17 and 18 are set last, after columns 7 to
                    ' 15, unlike on this form. All eleven were already converted without error
                    ' above, so this order does not change the outcome.
                    If CDbl(secE1eCol17) = 1 Then
                        解析強度.Instance.CheckBox4.Checked = True
                    Else
                        解析強度.Instance.CheckBox4.Checked = False
                    End If
                    If CDbl(secE1eCol18) = 1 Then
                        解析強度.Instance.CheckBox7.Checked = True
                    Else
                        解析強度.Instance.CheckBox7.Checked = False
                    End If
                End If

                ' 1f fills sixteen boxes on this form from columns 7 to 15 and 17 to 23.
                If sectionCode = "1f" Then
                    sec1fCol07 = field07
                    sec1fCol08 = field08
                    sec1fCol09 = field09
                    sec1fCol10 = field10
                    sec1fCol11 = field11
                    sec1fCol12 = field12
                    sec1fCol13 = field13
                    sec1fCol14 = field14
                    sec1fCol15 = field15
                    sec1fCol17 = field17
                    sec1fCol18 = field18
                    sec1fCol19 = field19
                    sec1fCol20 = field20
                    sec1fCol21 = field21
                    sec1fCol22 = field22
                    sec1fCol23 = field23
                    ' Columns 17 to 23 are interleaved with 7 to 15 box by box rather than set in
                    ' column order, and column 16 is not read.
                    Instance.TextBox152.Text = sec1fCol17
                    Instance.TextBox151.Text = sec1fCol18
                    Instance.TextBox50.Text = sec1fCol07
                    ' Instance.TextBox82 also receives column 22 of a 1i line, so whichever of the
                    ' 1f and 1i lines comes later in the file decides its text.
                    Instance.TextBox82.Text = sec1fCol19
                    Instance.TextBox48.Text = sec1fCol08
                    Instance.TextBox157.Text = sec1fCol20
                    Instance.TextBox41.Text = sec1fCol09
                    Instance.TextBox30.Text = sec1fCol21
                    Instance.TextBox158.Text = sec1fCol22
                    Instance.TextBox159.Text = sec1fCol23
                    ' From here, columns 10 to 15 go to six boxes in column order.
                    Instance.TextBox24.Text = sec1fCol10
                    Instance.TextBox23.Text = sec1fCol11
                    Instance.TextBox149.Text = sec1fCol12
                    Instance.TextBox148.Text = sec1fCol13
                    Instance.TextBox29.Text = sec1fCol14
                    Instance.TextBox55.Text = sec1fCol15
                End If

                ' Besides the 1i holders, these are the only ones read after the loop. A second 1g
                ' line overwrites all sixteen, so the last 1g line in the file drives both these
                ' boxes and the test after the loop.
                If sectionCode = "1g" Then
                    sec1gCol07 = field07
                    sec1gCol08 = field08
                    sec1gCol09 = field09
                    sec1gCol10 = field10
                    sec1gCol11 = field11
                    sec1gCol12 = field12
                    sec1gCol13 = field13
                    sec1gCol14 = field14
                    sec1gCol15 = field15
                    sec1gCol16 = field16
                    sec1gCol17 = field17
                    sec1gCol18 = field18
                    sec1gCol19 = field19
                    sec1gCol20 = field20
                    sec1gCol21 = field21
                    sec1gCol22 = field22
                    ' Columns 7 to 22 fill sixteen boxes on this form in column order.
                    Instance.TextBox57.Text = sec1gCol07
                    Instance.TextBox67.Text = sec1gCol08
                    Instance.TextBox56.Text = sec1gCol09
                    Instance.TextBox58.Text = sec1gCol10
                    Instance.TextBox32.Text = sec1gCol11
                    Instance.TextBox260.Text = sec1gCol12
                    Instance.TextBox246.Text = sec1gCol13
                    Instance.TextBox171.Text = sec1gCol14
                    Instance.TextBox136.Text = sec1gCol15
                    Instance.TextBox45.Text = sec1gCol16
                    Instance.TextBox140.Text = sec1gCol17
                    Instance.TextBox143.Text = sec1gCol18
                    Instance.TextBox217.Text = sec1gCol19
                    Instance.TextBox155.Text = sec1gCol20
                    Instance.TextBox137.Text = sec1gCol21
                    Instance.TextBox150.Text = sec1gCol22
                End If

                ' 1h fills two boxes on this form. A 17b line later reuses its holders but sends
                ' them to TextBox11 and TextBox105, so these two boxes keep the 1h text.
                If sectionCode = "1h" Then
                    sec1hCol07 = field07
                    sec1hCol08 = field08
                    Instance.TextBox28.Text = sec1hCol07
                    Instance.TextBox10.Text = sec1hCol08
                End If

                ' Columns 7 to 23 go to seventeen boxes on this form in column order.
                If sectionCode = "1i" Then
                    sec1iCol07 = field07
                    sec1iCol08 = field08
                    sec1iCol09 = field09
                    sec1iCol10 = field10
                    sec1iCol11 = field11
                    sec1iCol12 = field12
                    sec1iCol13 = field13
                    sec1iCol14 = field14
                    sec1iCol15 = field15
                    sec1iCol16 = field16
                    sec1iCol17 = field17
                    sec1iCol18 = field18
                    sec1iCol19 = field19
                    sec1iCol20 = field20
                    sec1iCol21 = field21
                    sec1iCol22 = field22
                    sec1iCol23 = field23
                    ' Columns 9 and 10, the two 1i values the test after the loop reads, are shown
                    ' in TextBox42 and TextBox43.
                    Instance.TextBox86.Text = sec1iCol07
                    Instance.TextBox100.Text = sec1iCol08
                    Instance.TextBox42.Text = sec1iCol09
                    Instance.TextBox43.Text = sec1iCol10
                    Instance.TextBox92.Text = sec1iCol11
                    Instance.TextBox98.Text = sec1iCol12
                    Instance.TextBox31.Text = sec1iCol13
                    Instance.TextBox34.Text = sec1iCol14
                    Instance.TextBox109.Text = sec1iCol15
                    Instance.TextBox129.Text = sec1iCol16
                    Instance.TextBox35.Text = sec1iCol17
                    Instance.TextBox70.Text = sec1iCol18
                    Instance.TextBox47.Text = sec1iCol19
                    Instance.TextBox44.Text = sec1iCol20
                    Instance.TextBox131.Text = sec1iCol21
                    ' Same box as column 19 of the 1f line; the later of the two lines in the file
                    ' wins.
                    Instance.TextBox82.Text = sec1iCol22
                    Instance.TextBox169.Text = sec1iCol23
                End If

                ' 3a copies eight columns, 7 to 10 and 13 to 16, to boxes on this form.
                If sectionCode = "3a" Then
                    sec3aCol07 = field07
                    sec3aCol08 = field08
                    sec3aCol09 = field09
                    sec3aCol10 = field10
                    sec3aCol13 = field13
                    sec3aCol14 = field14
                    sec3aCol15 = field15
                    sec3aCol16 = field16
                    ' Columns 11 and 12 are not read for 3a.
                    Instance.TextBox68.Text = sec3aCol09
                    Instance.TextBox78.Text = sec3aCol10
                    Instance.TextBox52.Text = sec3aCol07
                    Instance.TextBox64.Text = sec3aCol08
                    Instance.TextBox141.Text = sec3aCol13
                    Instance.TextBox144.Text = sec3aCol14
                    Instance.TextBox145.Text = sec3aCol15
                    Instance.TextBox146.Text = sec3aCol16
                End If

                ' 3b fills two boxes on this form. A 5b line later reuses these holders for other
                ' boxes.
                If sectionCode = "3b" Then
                    sec3bCol07 = field07
                    sec3bCol08 = field08
                    Instance.TextBox46.Text = sec3bCol07
                    Instance.TextBox62.Text = sec3bCol08
                End If

                ' 3c sends columns 7 to 12 to six boxes on this form in column order.
                If sectionCode = "3c" Then
                    sec3cCol07 = field07
                    sec3cCol08 = field08
                    sec3cCol09 = field09
                    sec3cCol10 = field10
                    sec3cCol11 = field11
                    sec3cCol12 = field12
                    Instance.TextBox134.Text = sec3cCol07
                    Instance.TextBox135.Text = sec3cCol08
                    Instance.TextBox153.Text = sec3cCol09
                    Instance.TextBox156.Text = sec3cCol10
                    Instance.TextBox61.Text = sec3cCol11
                    Instance.TextBox27.Text = sec3cCol12
                End If

                ' This and e3e to 3g, 5c, 5d, 7c, 7d, 9c, 9d, 13d to 13g, 15c, 15d, 17c and 17d
                ' fill 解析強度 only; the other sections fill this form.
                If sectionCode = "3d" Then
                    ' The 3d, e3e, 3f, 3g, 9c, 13d and e13e blocks share one shape: seven columns,
                    ' 7 to 13, each going to one box on 解析強度.
                    sec3dCol07 = field07
                    sec3dCol08 = field08
                    sec3dCol09 = field09
                    sec3dCol10 = field10
                    sec3dCol11 = field11
                    sec3dCol12 = field12
                    sec3dCol13 = field13
                    解析強度.Instance.TextBox40.Text = sec3dCol07
                    解析強度.Instance.TextBox38.Text = sec3dCol08
                    解析強度.Instance.TextBox42.Text = sec3dCol09
                    解析強度.Instance.TextBox41.Text = sec3dCol10
                    解析強度.Instance.TextBox39.Text = sec3dCol11
                    解析強度.Instance.TextBox95.Text = sec3dCol12
                    解析強度.Instance.TextBox97.Text = sec3dCol13
                End If

                ' The e prefix is part of the code, so a line coded 3e without it matches no block
                ' and changes nothing. The same holds for e1e and e13e.
                If sectionCode = "e3e" Then
                    secE3eCol07 = field07
                    secE3eCol08 = field08
                    secE3eCol09 = field09
                    secE3eCol10 = field10
                    secE3eCol11 = field11
                    secE3eCol12 = field12
                    secE3eCol13 = field13
                    解析強度.Instance.TextBox35.Text = secE3eCol07
                    解析強度.Instance.TextBox33.Text = secE3eCol08
                    解析強度.Instance.TextBox37.Text = secE3eCol09
                    解析強度.Instance.TextBox36.Text = secE3eCol10
                    解析強度.Instance.TextBox34.Text = secE3eCol11
                    解析強度.Instance.TextBox96.Text = secE3eCol12
                    解析強度.Instance.TextBox98.Text = secE3eCol13
                End If

                ' 3f sends its seven columns to 解析強度. A 5d, 13f or 15d line reuses these holders
                ' afterwards.
                If sectionCode = "3f" Then
                    sec3fCol07 = field07
                    sec3fCol08 = field08
                    sec3fCol09 = field09
                    sec3fCol10 = field10
                    sec3fCol11 = field11
                    sec3fCol12 = field12
                    sec3fCol13 = field13
                    解析強度.Instance.TextBox10.Text = sec3fCol07
                    解析強度.Instance.TextBox16.Text = sec3fCol08
                    解析強度.Instance.TextBox12.Text = sec3fCol09
                    解析強度.Instance.TextBox11.Text = sec3fCol10
                    解析強度.Instance.TextBox17.Text = sec3fCol11
                    解析強度.Instance.TextBox120.Text = sec3fCol12
                    解析強度.Instance.TextBox122.Text = sec3fCol13
                End If

                ' 3g sends its seven columns to 解析強度. A 7d, 13g or 17d line reuses these holders
                ' afterwards.
                If sectionCode = "3g" Then
                    sec3gCol07 = field07
                    sec3gCol08 = field08
                    sec3gCol09 = field09
                    sec3gCol10 = field10
                    sec3gCol11 = field11
                    sec3gCol12 = field12
                    sec3gCol13 = field13
                    解析強度.Instance.TextBox13.Text = sec3gCol07
                    解析強度.Instance.TextBox24.Text = sec3gCol08
                    解析強度.Instance.TextBox15.Text = sec3gCol09
                    解析強度.Instance.TextBox14.Text = sec3gCol10
                    解析強度.Instance.TextBox25.Text = sec3gCol11
                    解析強度.Instance.TextBox121.Text = sec3gCol12
                    解析強度.Instance.TextBox123.Text = sec3gCol13
                End If

                ' 5a sends columns 7 to 9 to three boxes on this form.
                If sectionCode = "5a" Then
                    sec5aCol07 = field07
                    sec5aCol08 = field08
                    sec5aCol09 = field09
                    Instance.TextBox51.Text = sec5aCol07
                    Instance.TextBox218.Text = sec5aCol08
                    Instance.TextBox154.Text = sec5aCol09
                End If

                If sectionCode = "5b" Then
                    ' Columns 7 and 8 pass through the 3b holders and land in TextBox63 and
                    ' TextBox216, not in the boxes a 3b line fills.
                    sec3bCol07 = field07
                    sec3bCol08 = field08
                    ' Columns 9 to 18 go through 5b's own holders to ten boxes on this form, in
                    ' column order.
                    sec5bCol09 = field09
                    sec5bCol10 = field10
                    sec5bCol11 = field11
                    sec5bCol12 = field12
                    sec5bCol13 = field13
                    sec5bCol14 = field14
                    sec5bCol15 = field15
                    sec5bCol16 = field16
                    sec5bCol17 = field17
                    sec5bCol18 = field18
                    Instance.TextBox63.Text = sec3bCol07
                    Instance.TextBox216.Text = sec3bCol08
                    Instance.TextBox65.Text = sec5bCol09
                    Instance.TextBox215.Text = sec5bCol10
                    Instance.TextBox162.Text = sec5bCol11
                    Instance.TextBox204.Text = sec5bCol12
                    Instance.TextBox205.Text = sec5bCol13
                    Instance.TextBox203.Text = sec5bCol14
                    Instance.TextBox208.Text = sec5bCol15
                    Instance.TextBox132.Text = sec5bCol16
                    Instance.TextBox210.Text = sec5bCol17
                    Instance.TextBox66.Text = sec5bCol18
                End If

                If sectionCode = "5c" Then
                    ' Columns 13 and 14, not 12 and 13, fill TextBox101 and TextBox103 here;
                    ' column 12 goes to TextBox71.
                    sec3dCol07 = field07
                    sec3dCol08 = field08
                    ' Columns 9 to 12 take 5c's own holders, in column order, and fill four 解析強度
                    ' boxes.
                    sec5cCol09 = field09
                    sec5cCol10 = field10
                    sec5cCol11 = field11
                    sec5cCol12 = field12
                    sec3dCol12 = field13
                    sec3dCol13 = field14
                    解析強度.Instance.TextBox43.Text = sec3dCol07
                    解析強度.Instance.TextBox45.Text = sec3dCol08
                    解析強度.Instance.TextBox76.Text = sec5cCol09
                    解析強度.Instance.TextBox132.Text = sec5cCol10
                    解析強度.Instance.TextBox69.Text = sec5cCol11
                    解析強度.Instance.TextBox71.Text = sec5cCol12
                    解析強度.Instance.TextBox101.Text = sec3dCol12
                    解析強度.Instance.TextBox103.Text = sec3dCol13
                End If

                If sectionCode = "5d" Then
                    ' Columns 14 and 15 fill TextBox117 and TextBox124; columns 9 to 13 fill the
                    ' five boxes listed before them.
                    sec3fCol07 = field07
                    sec3fCol08 = field08
                    sec5dCol09 = field09
                    sec5dCol10 = field10
                    sec5dCol11 = field11
                    sec5dCol12 = field12
                    sec5dCol13 = field13
                    sec3fCol12 = field14
                    sec3fCol13 = field15
                    解析強度.Instance.TextBox80.Text = sec3fCol07
                    解析強度.Instance.TextBox79.Text = sec3fCol08
                    解析強度.Instance.TextBox81.Text = sec5dCol09
                    解析強度.Instance.TextBox131.Text = sec5dCol10
                    解析強度.Instance.TextBox82.Text = sec5dCol11
                    解析強度.Instance.TextBox78.Text = sec5dCol12
                    解析強度.Instance.TextBox154.Text = sec5dCol13
                    解析強度.Instance.TextBox117.Text = sec3fCol12
                    解析強度.Instance.TextBox124.Text = sec3fCol13
                End If

                ' 7a sends columns 7 to 9 to three boxes on this form.
                If sectionCode = "7a" Then
                    sec7aCol07 = field07
                    sec7aCol08 = field08
                    sec7aCol09 = field09
                    Instance.TextBox172.Text = sec7aCol07
                    Instance.TextBox173.Text = sec7aCol08
                    Instance.TextBox198.Text = sec7aCol09
                End If

                ' 7b copies eight columns, 7 to 14, to boxes on this form.
                If sectionCode = "7b" Then
                    sec7bCol07 = field07
                    ' Column 8 goes to TextBox243 and column 9 to TextBox231, so box order and
                    ' column order differ; columns 10 to 14 then follow in turn.
                    sec5bCol13 = field08
                    sec7bCol09 = field09
                    sec5bCol14 = field10
                    sec5bCol15 = field11
                    sec5bCol16 = field12
                    sec5bCol17 = field13
                    sec5bCol18 = field14
                    ' The 5b holders reused here were already copied to the screen when the 5b
                    ' line was read. Overwriting them changes no box that 5b filled.
                    Instance.TextBox245.Text = sec7bCol07
                    Instance.TextBox231.Text = sec7bCol09
                    Instance.TextBox243.Text = sec5bCol13
                    Instance.TextBox232.Text = sec5bCol14
                    Instance.TextBox262.Text = sec5bCol15
                    Instance.TextBox244.Text = sec5bCol16
                    Instance.TextBox230.Text = sec5bCol17
                    Instance.TextBox258.Text = sec5bCol18
                End If

                If sectionCode = "7c" Then
                    ' Columns 12 and 13 fill TextBox102 and TextBox104, the same positions as in
                    ' e3e.
                    secE3eCol07 = field07
                    secE3eCol08 = field08
                    ' Columns 9 to 11 fill three 解析強度 boxes through 7c's own holders.
                    sec7cCol09 = field09
                    sec7cCol10 = field10
                    sec7cCol11 = field11
                    secE3eCol12 = field12
                    secE3eCol13 = field13
                    解析強度.Instance.TextBox44.Text = secE3eCol07
                    解析強度.Instance.TextBox46.Text = secE3eCol08
                    解析強度.Instance.TextBox75.Text = sec7cCol09
                    解析強度.Instance.TextBox70.Text = sec7cCol10
                    解析強度.Instance.TextBox72.Text = sec7cCol11
                    解析強度.Instance.TextBox102.Text = secE3eCol12
                    解析強度.Instance.TextBox104.Text = secE3eCol13
                End If

                If sectionCode = "7d" Then
                    ' Column 12 fills TextBox198, and columns 13 and 14 fill TextBox118 and
                    ' TextBox126.
                    sec3gCol07 = field07
                    sec3gCol08 = field08
                    ' Columns 9 to 12 use 7d's own holders before the 3g slots take columns 13 and
                    ' 14.
                    sec7dCol09 = field09
                    sec7dCol10 = field10
                    sec7dCol11 = field11
                    sec7dCol12 = field12
                    sec3gCol12 = field13
                    sec3gCol13 = field14
                    解析強度.Instance.TextBox90.Text = sec3gCol07
                    解析強度.Instance.TextBox89.Text = sec3gCol08
                    解析強度.Instance.TextBox91.Text = sec7dCol09
                    解析強度.Instance.TextBox92.Text = sec7dCol10
                    解析強度.Instance.TextBox88.Text = sec7dCol11
                    解析強度.Instance.TextBox198.Text = sec7dCol12
                    解析強度.Instance.TextBox118.Text = sec3gCol12
                    解析強度.Instance.TextBox126.Text = sec3gCol13
                End If

                ' 9a sends columns 7 and 8 to two boxes on this form.
                If sectionCode = "9a" Then
                    sec9aCol07 = field07
                    sec9aCol08 = field08
                    Instance.TextBox178.Text = sec9aCol07
                    Instance.TextBox177.Text = sec9aCol08
                End If

                ' 9c has the seven-column shape of 3d, but uses its own holders and its own 解析強度
                ' boxes.
                If sectionCode = "9c" Then
                    sec9cCol07 = field07
                    sec9cCol08 = field08
                    sec9cCol09 = field09
                    sec9cCol10 = field10
                    sec9cCol11 = field11
                    sec9cCol12 = field12
                    sec9cCol13 = field13
                    解析強度.Instance.TextBox47.Text = sec9cCol07
                    解析強度.Instance.TextBox49.Text = sec9cCol08
                    解析強度.Instance.TextBox77.Text = sec9cCol09
                    解析強度.Instance.TextBox73.Text = sec9cCol10
                    解析強度.Instance.TextBox74.Text = sec9cCol11
                    解析強度.Instance.TextBox99.Text = sec9cCol12
                    解析強度.Instance.TextBox100.Text = sec9cCol13
                End If

                ' 9d sends eight columns, 7 to 14, to 解析強度 in column order.
                If sectionCode = "9d" Then
                    sec9dCol07 = field07
                    sec9dCol08 = field08
                    sec9dCol09 = field09
                    sec9dCol10 = field10
                    sec9dCol11 = field11
                    sec9dCol12 = field12
                    sec9dCol13 = field13
                    sec9dCol14 = field14
                    解析強度.Instance.TextBox85.Text = sec9dCol07
                    解析強度.Instance.TextBox84.Text = sec9dCol08
                    解析強度.Instance.TextBox133.Text = sec9dCol09
                    解析強度.Instance.TextBox86.Text = sec9dCol10
                    解析強度.Instance.TextBox87.Text = sec9dCol11
                    解析強度.Instance.TextBox83.Text = sec9dCol12
                    解析強度.Instance.TextBox119.Text = sec9dCol13
                    解析強度.Instance.TextBox125.Text = sec9dCol14
                End If

                ' 13a sends columns 7 to 11 to five boxes on this form. A 15a line later reuses
                ' slots 10 and 11.
                If sectionCode = "13a" Then
                    sec13aCol07 = field07
                    sec13aCol08 = field08
                    sec13aCol09 = field09
                    sec13aCol10 = field10
                    sec13aCol11 = field11
                    Instance.TextBox73.Text = sec13aCol07
                    Instance.TextBox77.Text = sec13aCol08
                    Instance.TextBox2.Text = sec13aCol09
                    Instance.TextBox130.Text = sec13aCol10
                    Instance.TextBox133.Text = sec13aCol11
                End If

                ' 13b sends columns 7 to 10 to four boxes on this form. A 15b line later reuses
                ' slots 07 and 08.
                If sectionCode = "13b" Then
                    sec13bCol07 = field07
                    sec13bCol08 = field08
                    sec13bCol09 = field09
                    sec13bCol10 = field10
                    Instance.TextBox72.Text = sec13bCol07
                    Instance.TextBox75.Text = sec13bCol08
                    Instance.TextBox71.Text = sec13bCol09
                    Instance.TextBox74.Text = sec13bCol10
                End If

                ' 13c sends columns 7 to 9 to three boxes on this form.
                If sectionCode = "13c" Then
                    sec13cCol07 = field07
                    sec13cCol08 = field08
                    sec13cCol09 = field09
                    Instance.TextBox49.Text = sec13cCol07
                    Instance.TextBox69.Text = sec13cCol08
                    Instance.TextBox6.Text = sec13cCol09
                End If

                ' 13d reads the same columns into the same holders as 3d but writes different 解析強度
                ' boxes, so a 3d line and a 13d line never overwrite each other on screen.
                If sectionCode = "13d" Then
                    sec3dCol07 = field07
                    sec3dCol08 = field08
                    sec3dCol09 = field09
                    sec3dCol10 = field10
                    sec3dCol11 = field11
                    sec3dCol12 = field12
                    sec3dCol13 = field13
                    解析強度.Instance.TextBox51.Text = sec3dCol07
                    解析強度.Instance.TextBox53.Text = sec3dCol08
                    解析強度.Instance.TextBox50.Text = sec3dCol09
                    解析強度.Instance.TextBox61.Text = sec3dCol10
                    解析強度.Instance.TextBox63.Text = sec3dCol11
                    解析強度.Instance.TextBox109.Text = sec3dCol12
                    解析強度.Instance.TextBox111.Text = sec3dCol13
                End If

                ' e13e reads the same columns into the same holders as e3e but writes different
                ' 解析強度 boxes.
                If sectionCode = "e13e" Then
                    secE3eCol07 = field07
                    secE3eCol08 = field08
                    secE3eCol09 = field09
                    secE3eCol10 = field10
                    secE3eCol11 = field11
                    secE3eCol12 = field12
                    secE3eCol13 = field13
                    解析強度.Instance.TextBox52.Text = secE3eCol07
                    解析強度.Instance.TextBox54.Text = secE3eCol08
                    解析強度.Instance.TextBox48.Text = secE3eCol09
                    解析強度.Instance.TextBox62.Text = secE3eCol10
                    解析強度.Instance.TextBox64.Text = secE3eCol11
                    解析強度.Instance.TextBox110.Text = secE3eCol12
                    解析強度.Instance.TextBox112.Text = secE3eCol13
                End If

                ' Columns 7 to 11 follow the 3f pattern into the 3f holders.
                If sectionCode = "13f" Then
                    sec3fCol07 = field07
                    sec3fCol08 = field08
                    sec3fCol09 = field09
                    sec3fCol10 = field10
                    sec3fCol11 = field11
                    ' Compared with 3f, the last two values sit one column further right. Column
                    ' 12 has its own box, TextBox22, and columns 13 and 14 fill TextBox113 and
                    ' TextBox127.
                    sec13fCol12 = field12
                    sec3fCol12 = field13
                    sec3fCol13 = field14
                    解析強度.Instance.TextBox1.Text = sec3fCol07
                    解析強度.Instance.TextBox18.Text = sec3fCol08
                    解析強度.Instance.TextBox8.Text = sec3fCol09
                    解析強度.Instance.TextBox9.Text = sec3fCol10
                    解析強度.Instance.TextBox26.Text = sec3fCol11
                    解析強度.Instance.TextBox22.Text = sec13fCol12
                    解析強度.Instance.TextBox113.Text = sec3fCol12
                    解析強度.Instance.TextBox127.Text = sec3fCol13
                End If

                ' Columns 7 to 11 follow the 3g pattern into the 3g holders.
                If sectionCode = "13g" Then
                    sec3gCol07 = field07
                    sec3gCol08 = field08
                    sec3gCol09 = field09
                    sec3gCol10 = field10
                    sec3gCol11 = field11
                    ' Same layout as 13f: column 12 fills TextBox23, and columns 13 and 14 fill
                    ' TextBox114 and TextBox128.
                    sec13gCol12 = field12
                    sec3gCol12 = field13
                    sec3gCol13 = field14
                    解析強度.Instance.TextBox19.Text = sec3gCol07
                    解析強度.Instance.TextBox27.Text = sec3gCol08
                    解析強度.Instance.TextBox20.Text = sec3gCol09
                    解析強度.Instance.TextBox21.Text = sec3gCol10
                    解析強度.Instance.TextBox28.Text = sec3gCol11
                    解析強度.Instance.TextBox23.Text = sec13gCol12
                    解析強度.Instance.TextBox114.Text = sec3gCol12
                    解析強度.Instance.TextBox128.Text = sec3gCol13
                End If

                If sectionCode = "15a" Then
                    ' Columns 7 and 8 pass through the holders that 13a uses for its columns 10
                    ' and 11. The 13a block has already copied those holders to the screen when
                    ' its own line was read, so only the scratch value changes.
                    sec13aCol10 = field07
                    sec13aCol11 = field08
                    ' Column 9 has its own holder and fills TextBox20.
                    sec15aCol09 = field09
                    ' These three boxes on this form are the only ones a 15a line fills.
                    Instance.TextBox1.Text = sec13aCol10
                    Instance.TextBox90.Text = sec13aCol11
                    Instance.TextBox20.Text = sec15aCol09
                End If

                If sectionCode = "15b" Then
                    ' Columns run in pairs, each pair filling a pair of boxes; column 27 is not
                    ' read.
                    sec15bCol07 = field07
                    sec15bCol08 = field08
                    ' Columns 9 and 10 pass through the 13b holders. The boxes they fill,
                    ' TextBox33 and TextBox83, are not the ones a 13b line fills.
                    sec13bCol07 = field09
                    sec13bCol08 = field10
                    sec15bCol11 = field11
                    sec15bCol12 = field12
                    sec15bCol13 = field13
                    sec15bCol14 = field14
                    sec15bCol15 = field15
                    sec15bCol16 = field16
                    ' Columns 17, 18, 21 and 22 pass through 5b holders only as scratch storage.
                    ' The boxes they reach are the ones assigned below, not 5b's.
                    sec5bCol09 = field17
                    sec5bCol10 = field18
                    sec15bCol19 = field19
                    sec15bCol20 = field20
                    sec5bCol13 = field21
                    sec5bCol14 = field22
                    sec15bCol23 = field23
                    sec15bCol24 = field24
                    sec15bCol25 = field25
                    sec15bCol26 = field26
                    sec15bCol28 = field28
                    sec15bCol29 = field29
                    ' Each pair of columns, from 7 and 8 through 25 and 26 and then 28 and 29,
                    ' lands in a pair of boxes in column order, twenty-two boxes in all.
                    Instance.TextBox54.Text = sec15bCol07
                    Instance.TextBox84.Text = sec15bCol08
                    Instance.TextBox33.Text = sec13bCol07
                    Instance.TextBox83.Text = sec13bCol08
                    Instance.TextBox60.Text = sec15bCol11
                    Instance.TextBox81.Text = sec15bCol12
                    Instance.TextBox59.Text = sec15bCol13
                    Instance.TextBox80.Text = sec15bCol14
                    Instance.TextBox3.Text = sec15bCol15
                    Instance.TextBox89.Text = sec15bCol16
                    Instance.TextBox5.Text = sec5bCol09
                    Instance.TextBox88.Text = sec5bCol10
                    Instance.TextBox8.Text = sec15bCol19
                    Instance.TextBox96.Text = sec15bCol20
                    Instance.TextBox7.Text = sec5bCol13
                    Instance.TextBox95.Text = sec5bCol14
                    Instance.TextBox9.Text = sec15bCol23
                    Instance.TextBox94.Text = sec15bCol24
                    Instance.TextBox13.Text = sec15bCol25
                    Instance.TextBox93.Text = sec15bCol26
                    Instance.TextBox164.Text = sec15bCol28
                    Instance.TextBox163.Text = sec15bCol29
                End If

                ' Columns 7 to 13 follow the 3d shape into the 3d holders but go to boxes of their
                ' own on 解析強度.
                If sectionCode = "15c" Then
                    sec3dCol07 = field07
                    sec3dCol08 = field08
                    sec3dCol09 = field09
                    sec3dCol10 = field10
                    sec3dCol11 = field11
                    sec3dCol12 = field12
                    sec3dCol13 = field13
                    ' Column 14 is not read; columns 15 to 22 fill the eight extra boxes.
                    sec15cCol15 = field15
                    sec15cCol16 = field16
                    sec15cCol17 = field17
                    sec15cCol18 = field18
                    sec15cCol19 = field19
                    sec15cCol20 = field20
                    sec15cCol21 = field21
                    sec15cCol22 = field22
                    解析強度.Instance.TextBox55.Text = sec3dCol07
                    解析強度.Instance.TextBox57.Text = sec3dCol08
                    解析強度.Instance.TextBox60.Text = sec3dCol09
                    解析強度.Instance.TextBox65.Text = sec3dCol10
                    解析強度.Instance.TextBox67.Text = sec3dCol11
                    解析強度.Instance.TextBox105.Text = sec3dCol12
                    解析強度.Instance.TextBox107.Text = sec3dCol13
                    解析強度.Instance.TextBox139.Text = sec15cCol15
                    解析強度.Instance.TextBox140.Text = sec15cCol16
                    解析強度.Instance.TextBox138.Text = sec15cCol17
                    解析強度.Instance.TextBox165.Text = sec15cCol18
                    解析強度.Instance.TextBox136.Text = sec15cCol19
                    解析強度.Instance.TextBox137.Text = sec15cCol20
                    解析強度.Instance.TextBox134.Text = sec15cCol21
                    解析強度.Instance.TextBox135.Text = sec15cCol22
                End If

                ' Columns 7 to 11 follow 3f, and columns 12 to 14 follow 13f, into the shared
                ' holders.
                If sectionCode = "15d" Then
                    sec3fCol07 = field07
                    sec3fCol08 = field08
                    sec3fCol09 = field09
                    sec3fCol10 = field10
                    sec3fCol11 = field11
                    sec13fCol12 = field12
                    sec3fCol12 = field13
                    sec3fCol13 = field14
                    ' Column 15 is not read; columns 16 to 24 fill the nine extra boxes. Columns
                    ' 12 to 14 follow the 13f layout.
                    sec15dCol16 = field16
                    sec15dCol17 = field17
                    sec15dCol18 = field18
                    sec15dCol19 = field19
                    sec15dCol20 = field20
                    sec15dCol21 = field21
                    sec15dCol22 = field22
                    sec15dCol23 = field23
                    sec15dCol24 = field24
                    解析強度.Instance.TextBox5.Text = sec3fCol07
                    解析強度.Instance.TextBox30.Text = sec3fCol08
                    解析強度.Instance.TextBox7.Text = sec3fCol09
                    解析強度.Instance.TextBox6.Text = sec3fCol10
                    解析強度.Instance.TextBox29.Text = sec3fCol11
                    解析強度.Instance.TextBox93.Text = sec13fCol12
                    解析強度.Instance.TextBox115.Text = sec3fCol12
                    解析強度.Instance.TextBox129.Text = sec3fCol13
                    解析強度.Instance.TextBox153.Text = sec15dCol16
                    解析強度.Instance.TextBox152.Text = sec15dCol17
                    解析強度.Instance.TextBox155.Text = sec15dCol18
                    解析強度.Instance.TextBox166.Text = sec15dCol19
                    解析強度.Instance.TextBox156.Text = sec15dCol20
                    解析強度.Instance.TextBox151.Text = sec15dCol21
                    解析強度.Instance.TextBox150.Text = sec15dCol22
                    解析強度.Instance.TextBox149.Text = sec15dCol23
                    解析強度.Instance.TextBox148.Text = sec15dCol24
                End If

                ' 17a sends columns 7 to 9 to three boxes on this form.
                If sectionCode = "17a" Then
                    sec17aCol07 = field07
                    sec17aCol08 = field08
                    sec17aCol09 = field09
                    Instance.TextBox39.Text = sec17aCol07
                    Instance.TextBox101.Text = sec17aCol08
                    Instance.TextBox22.Text = sec17aCol09
                End If

                If sectionCode = "17b" Then
                    ' Columns 7 to 45 fill boxes in pairs, except column 39, which is not read.
                    ' Columns 11 and 12 pass through the 1h holders and land in TextBox11 and
                    ' TextBox105, not in the boxes a 1h line fills.
                    sec17bCol07 = field07
                    sec17bCol08 = field08
                    sec17bCol09 = field09
                    sec17bCol10 = field10
                    sec1hCol07 = field11
                    sec1hCol08 = field12
                    sec17bCol13 = field13
                    sec17bCol14 = field14
                    sec17bCol15 = field15
                    sec17bCol16 = field16
                    sec17bCol17 = field17
                    sec17bCol18 = field18
                    sec17bCol19 = field19
                    sec17bCol20 = field20
                    sec17bCol21 = field21
                    sec17bCol22 = field22
                    sec17bCol23 = field23
                    sec17bCol24 = field24
                    sec17bCol25 = field25
                    sec17bCol26 = field26
                    sec17bCol27 = field27
                    sec17bCol28 = field28
                    sec17bCol29 = field29
                    sec17bCol30 = field30
                    ' Columns 31 to 34, and later 40 and 41, pass through 5b and 15b holders. This
                    ' only reuses storage; the boxes filled are the ones assigned below.
                    sec5bCol13 = field31
                    sec5bCol14 = field32
                    sec15bCol23 = field33
                    sec15bCol24 = field34
                    sec17bCol35 = field35
                    sec17bCol36 = field36
                    sec17bCol37 = field37
                    sec17bCol38 = field38
                    ' Columns 38 and 40 are both copied, but nothing takes field39, so column 39
                    ' never reaches the screen.
                    sec15bCol28 = field40
                    sec15bCol29 = field41
                    sec17bCol42 = field42
                    sec17bCol43 = field43
                    sec17bCol44 = field44
                    sec17bCol45 = field45
                    ' Thirty-eight boxes on this form are filled here in column order, covering
                    ' columns 7 to 45 except 39.
                    Instance.TextBox12.Text = sec17bCol07
                    Instance.TextBox97.Text = sec17bCol08
                    Instance.TextBox15.Text = sec17bCol09
                    Instance.TextBox107.Text = sec17bCol10
                    Instance.TextBox11.Text = sec1hCol07
                    Instance.TextBox105.Text = sec1hCol08
                    Instance.TextBox14.Text = sec17bCol13
                    Instance.TextBox106.Text = sec17bCol14
                    Instance.TextBox4.Text = sec17bCol15
                    Instance.TextBox104.Text = sec17bCol16
                    Instance.TextBox26.Text = sec17bCol17
                    Instance.TextBox91.Text = sec17bCol18
                    Instance.TextBox40.Text = sec17bCol19
                    Instance.TextBox102.Text = sec17bCol20
                    Instance.TextBox21.Text = sec17bCol21
                    Instance.TextBox118.Text = sec17bCol22
                    Instance.TextBox25.Text = sec17bCol23
                    Instance.TextBox110.Text = sec17bCol24
                    Instance.TextBox19.Text = sec17bCol25
                    Instance.TextBox117.Text = sec17bCol26
                    Instance.TextBox18.Text = sec17bCol27
                    Instance.TextBox116.Text = sec17bCol28
                    Instance.TextBox17.Text = sec17bCol29
                    Instance.TextBox115.Text = sec17bCol30
                    Instance.TextBox16.Text = sec5bCol13
                    Instance.TextBox114.Text = sec5bCol14
                    Instance.TextBox36.Text = sec15bCol23
                    Instance.TextBox112.Text = sec15bCol24
                    Instance.TextBox37.Text = sec17bCol35
                    Instance.TextBox111.Text = sec17bCol36
                    Instance.TextBox38.Text = sec17bCol37
                    Instance.TextBox113.Text = sec17bCol38
                    Instance.TextBox161.Text = sec15bCol28
                    Instance.TextBox160.Text = sec15bCol29
                    ' Columns 42 to 45 fill the last four boxes, in column order.
                    Instance.TextBox166.Text = sec17bCol42
                    Instance.TextBox165.Text = sec17bCol43
                    Instance.TextBox168.Text = sec17bCol44
                    Instance.TextBox167.Text = sec17bCol45
                End If

                ' Columns 7 to 13 follow the e3e shape into the e3e holders, before columns 15 to
                ' 22 take holders of their own.
                If sectionCode = "17c" Then
                    secE3eCol07 = field07
                    secE3eCol08 = field08
                    secE3eCol09 = field09
                    secE3eCol10 = field10
                    secE3eCol11 = field11
                    secE3eCol12 = field12
                    secE3eCol13 = field13
                    ' Column 14 is not read; columns 15 to 22 fill the eight extra boxes.
                    sec17cCol15 = field15
                    sec17cCol16 = field16
                    sec17cCol17 = field17
                    sec17cCol18 = field18
                    sec17cCol19 = field19
                    sec17cCol20 = field20
                    sec17cCol21 = field21
                    sec17cCol22 = field22
                    解析強度.Instance.TextBox56.Text = secE3eCol07
                    解析強度.Instance.TextBox58.Text = secE3eCol08
                    解析強度.Instance.TextBox59.Text = secE3eCol09
                    解析強度.Instance.TextBox66.Text = secE3eCol10
                    解析強度.Instance.TextBox68.Text = secE3eCol11
                    解析強度.Instance.TextBox106.Text = secE3eCol12
                    解析強度.Instance.TextBox108.Text = secE3eCol13
                    解析強度.Instance.TextBox146.Text = sec17cCol15
                    解析強度.Instance.TextBox147.Text = sec17cCol16
                    解析強度.Instance.TextBox167.Text = sec17cCol17
                    解析強度.Instance.TextBox145.Text = sec17cCol18
                    解析強度.Instance.TextBox143.Text = sec17cCol19
                    解析強度.Instance.TextBox144.Text = sec17cCol20
                    解析強度.Instance.TextBox141.Text = sec17cCol21
                    解析強度.Instance.TextBox142.Text = sec17cCol22
                End If

                ' Columns 7 to 11 follow 3g, and columns 12 to 14 follow 13g, into the shared
                ' holders.
                If sectionCode = "17d" Then
                    sec3gCol07 = field07
                    sec3gCol08 = field08
                    sec3gCol09 = field09
                    sec3gCol10 = field10
                    sec3gCol11 = field11
                    sec13gCol12 = field12
                    sec3gCol12 = field13
                    sec3gCol13 = field14
                    ' Column 15 is not read; columns 12 to 14 follow the 13g layout.
                    sec17dCol16 = field16
                    sec17dCol17 = field17
                    sec17dCol18 = field18
                    sec17dCol19 = field19
                    sec17dCol20 = field20
                    sec17dCol21 = field21
                    sec17dCol22 = field22
                    sec17dCol23 = field23
                    sec17dCol24 = field24
                    解析強度.Instance.TextBox2.Text = sec3gCol07
                    解析強度.Instance.TextBox32.Text = sec3gCol08
                    解析強度.Instance.TextBox4.Text = sec3gCol09
                    解析強度.Instance.TextBox3.Text = sec3gCol10
                    解析強度.Instance.TextBox31.Text = sec3gCol11
                    解析強度.Instance.TextBox94.Text = sec13gCol12
                    解析強度.Instance.TextBox116.Text = sec3gCol12
                    解析強度.Instance.TextBox130.Text = sec3gCol13
                    解析強度.Instance.TextBox162.Text = sec17dCol16
                    解析強度.Instance.TextBox161.Text = sec17dCol17
                    解析強度.Instance.TextBox164.Text = sec17dCol18
                    解析強度.Instance.TextBox168.Text = sec17dCol19
                    解析強度.Instance.TextBox163.Text = sec17dCol20
                    解析強度.Instance.TextBox158.Text = sec17dCol21
                    解析強度.Instance.TextBox160.Text = sec17dCol22
                    解析強度.Instance.TextBox159.Text = sec17dCol23
                    解析強度.Instance.TextBox157.Text = sec17dCol24
                End If

                ' Only the whole code 9 ends the loop; 9a, 9c and 9d are ordinary sections. The 9
                ' line is split and indexed like every other line before this test, so it also
                ' needs 63 columns.
                If sectionCode = "9" Then
                    ' Exit Do leaves the loop at once. The Finally below still closes the reader,
                    ' and the rest of the file is never read.
                    Exit Do
                End If
            Loop
            Finally
                ' Close runs on every way out of the Try: end of file, the 9 line, or an exception
                ' from indexing or from CDbl.
                objReader.Close()
            End Try
        End If

        'NULL対策
        If sec1gCol16 <> "" _
            AndAlso sec1gCol17 <> "" _
                AndAlso sec1gCol10 <> "" _
                    AndAlso sec1gCol11 <> "" _
                        AndAlso sec1gCol12 <> "" _
                            AndAlso sec1gCol14 <> "" _
                                AndAlso sec1gCol07 <> "" _
                                    AndAlso sec1gCol08 <> "" _
                                        AndAlso sec1iCol09 <> "" _
                                            AndAlso sec1iCol10 <> "" _
                                                Then
            ' Reached only when all ten values are non-empty. These holders are set nowhere else,
            ' so both a 1g line and a 1i line must appear before the 9 line. A String that was
            ' never assigned is Nothing, and in Visual Basic Nothing compares equal to "" with <>,
            ' so a missing section fails this test just as an empty column does. A cancelled
            ' dialog therefore never triggers this call. The values are not checked to be numeric
            ' here.
            Instance.基本諸元へフィードバック()
        End If

        'dimコマンドにてインスタンスを生成しなくても良くなる
        Instance.Show()
        ' This runs whether or not a file was chosen; after a cancelled dialog the form is shown
        ' with its current contents.
        Instance.BringToFront()

    End Sub
End Class
