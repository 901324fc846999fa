Option Explicit On

Imports System.IO
Imports System.Text

Partial Public Class HomeDetailSettingsForm3
    Inherits Form

    ''保存
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        ' Writes the whole analysis as one comma-separated row per section, from a title row
        ' to a closing row, into the file picked below. Shift_JIS is needed for the Japanese
        ' labels and text-box contents, and whatever reads the file back must decode with the
        ' same encoding. A character Shift_JIS cannot represent is written as "?".
        Dim ENCODE18 As Encoding = Encoding.GetEncoding("Shift_JIS")
        ' fstr18 holds the joined text of the first row only. Each later row is joined into its
        ' own fstrNN variable, declared beside its array, and written before the next array is
        ' built.
        Dim fstr18 As String
        ' Row counter for the whole file, kept as text. It starts at "1" for the first row and
        ' gains one per row. Its value is written into field 0 of each row, so the column counts
        ' rows from 1 with no gaps.
        Dim DATA_NUMBER As String
        ' The dialog only picks a path. Writing starts later, and only when it returns OK with a
        ' non-empty file name.
        Dim sfd14 As New SaveFileDialog()
        ' Stays Nothing unless the dialog returns OK. The empty-name test below relies on that
        ' default, so no value should be given to it before the dialog.
        Dim SAVEFILE_NAME As String
        ' Used only as the folder the dialog opens in. The user can still browse to and save in
        ' any other folder.
        Dim FOLDER_NAME As String
        ' All value holders are Strings. Numbers and flags assigned to them are kept as text,
        ' so 1 becomes "1".
        Dim NAMBER01, NAMBER02, NAMBER03, NAMBER04, NAMBER05, NAMBER06, NAMBER07, NAMBER08, NAMBER09 As String
        ' The NAMBER variables hold text taken from the screens. Their names do not fix the column
        ' a value is written to; each row's array order does that.
        Dim NAMBER010, NAMBER011, NAMBER012, NAMBER013, NAMBER014, NAMBER015, NAMBER016, NAMBER017, NAMBER018, NAMBER019 As String
        Dim NAMBER020, NAMBER021, NAMBER022, NAMBER023, NAMBER024, NAMBER025, NAMBER026, NAMBER027, NAMBER028, NAMBER029 As String
        Dim NAMBER030, NAMBER031, NAMBER032, NAMBER033, NAMBER034, NAMBER035, NAMBER036, NAMBER037, NAMBER038, NAMBER039 As String
        Dim NAMBER040, NAMBER041, NAMBER042, NAMBER043, NAMBER044, NAMBER045 As String
        ' NAMBER049, NAMBER050, NAMBER055 and NAMBER056 are used only in the JSME display rows.
        ' NAMBER510 and NAMBER511 carry two of the analysis-item flags.
        Dim NAMBER049, NAMBER050, NAMBER055, NAMBER056, NAMBER059, NAMBER510, NAMBER511 As String
        ' NAMBER10 is a separate variable from NAMBER010, and NAMBER18 from NAMBER018. Each pair
        ' can hold different text at the same time.
        Dim NAMBER10, NAMBER18, NAMBER26, NAMBER27, NAMBER28, NAMBER29, NAMBER32, NAMBER33, NAMBER36, NAMBER37, NAMBER38, NAMBER39 As String
        Dim NAMBER52, NAMBER53, NAMBER54, NAMBER55, NAMBER56, NAMBER57, NAMBER58, NAMBER59 As String
        Dim NAMBER61, NAMBER62, NAMBER70, NAMBER71, NAMBER72, NAMBER73, NAMBER74, NAMBER75, NAMBER76, NAMBER77, NAMBER78, NAMBER83 As String
        Dim NAMBER101, NAMBER102, NAMBER103, NAMBER104, NAMBER105, NAMBER106, NAMBER107, NAMBER108 As String
        Dim NAMBER109, NAMBER110, NAMBER111, NAMBER112, NAMBER113, NAMBER114, NAMBER115, NAMBER116 As String
        Dim NAMBER121, NAMBER122, NAMBER123, NAMBER124, NAMBER125, NAMBER126, NAMBER127, NAMBER128 As String
        Dim NAMBER129, NAMBER130, NAMBER131, NAMBER132, NAMBER133, NAMBER134, NAMBER135, NAMBER136 As String
        Dim NAMBER137 As String
        Dim NAMBER141, NAMBER142 As String
        ' The seven BEND_JUDGE and seven FACE_JUDGE variables are refilled from the analysis
        ' screen for each strength method in turn: Lewis, JSME, JGMA simple and JGMA. Each refill
        ' happens after the previous method's judgement rows are written.
        Dim BEND_JUDGE1, BEND_JUDGE2, BEND_JUDGE3, BEND_JUDGE4, BEND_JUDGE5, BEND_JUDGE6, BEND_JUDGE7 As String
        Dim FACE_JUDGE1, FACE_JUDGE2, FACE_JUDGE3, FACE_JUDGE4, FACE_JUDGE5, FACE_JUDGE6, FACE_JUDGE7 As String
        ' BEND_VIEW_EX and FACE_VIEW_EX are first assigned in the JGMA simple group. Until then
        ' they hold Nothing, and no row before the JGMA simple display rows uses them.
        Dim BEND_VIEW1, BEND_VIEW2, BEND_VIEW3, BEND_VIEW4, BEND_VIEW5, BEND_VIEW6, BEND_VIEW7, BEND_VIEW_EX As String
        Dim FACE_VIEW1, FACE_VIEW2, FACE_VIEW3, FACE_VIEW4, FACE_VIEW5, FACE_VIEW6, FACE_VIEW7, FACE_VIEW_EX As String

        ' The start folder is the path returned by GetExeAppPath with two subfolders appended,
        ' joined by backslashes.
        FOLDER_NAME = GetExeAppPath() & "\User" & "\強度"
        ' Only the dialog's opening location changes here. Nothing is created or checked on disk
        ' at this step.
        sfd14.InitialDirectory = FOLDER_NAME
        ' Two description|pattern pairs separated by "|". The text-file entry comes first, so it
        ' is the one selected when the dialog opens with the default FilterIndex of 1.
        sfd14.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        ' Passing Me makes this form the dialog's owner, so the dialog stays above it while
        ' open.
        If sfd14.ShowDialog(Me) = DialogResult.OK Then
            ' FileName is the full path chosen in the dialog. By default the dialog asks for
            ' confirmation before an existing file is picked, and that file is then truncated when
            ' the writer below opens it.
            SAVEFILE_NAME = sfd14.FileName
        End If

        ' On cancel SAVEFILE_NAME is never assigned and stays Nothing. VB compares Nothing as
        ' equal to "", so this one test covers both cancel and an empty name, and returns
        ' before any file is opened.
        If SAVEFILE_NAME = "" Then
            ' Leaving here happens before any screen value is read and before any file is touched,
            ' so a cancelled save changes nothing.
            Exit Sub
        End If

        'ここでデータの保存
        NAMBER59 = Instance.TextBox196.Text  '''データ名
        ' The comment text shares NAMBER58 with a scoring value and a JGMA value read later. Each
        ' of them is written to its own row before the next read.
        NAMBER58 = Instance.TextBox188.Text  '''コメント


        ' Append is False, which creates the file or empties an existing one, so every save
        ' starts from a blank file.
        Dim sw14 As New System.IO.StreamWriter(SAVEFILE_NAME, False, ENCODE18)

        ' Assigning the Integer 1 to this String gives "1", and that text is field 0 of the first
        ' row.
        DATA_NUMBER = 1

        ' Every row keeps one layout: field 0 is the running row number, field 1 the "D="
        ' marker, field 2 the section code, field 3 the section label, fields 4 to 6 empty,
        ' and section values from field 7 on. This blank row has code 0. Its 3 leading fields
        ' plus 97 empty strings give 100 fields and 99 commas. The Integer 0 is stored as the
        ' text "0".
        Dim data_namber18() As String = New String() {DATA_NUMBER, "D=", 0,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        ' String.Join places the fields side by side without quoting. A value stays in its own
        ' column only if it holds no comma and no line break.
        fstr18 = String.Join(",", data_namber18)
        ' WriteLine ends the row with the writer's newline. Each row therefore takes exactly one
        ' text line, as long as no field contains a line break.
        sw14.WriteLine(fstr18)
        ' The first writer has to be closed here. The second writer opens the same path, and the
        ' file would still be held open if this writer were not released.
        sw14.Close()

        ' Reopens the same file with append set to True so row 1, written and closed just
        ' above, stays at the top. Opening with False here would truncate it.
        Dim sw15 As New System.IO.StreamWriter(SAVEFILE_NAME, True, ENCODE18)

        ' DATA_NUMBER is a String, so "+ 1" converts it to a number, adds, and stores the
        ' result back as text: "1" + 1 gives 2, kept as "2", never "11". Every row number in
        ' the file comes from this chain, one step per row.
        DATA_NUMBER = DATA_NUMBER + 1

        ' The title row puts its label in field 3 and the extra text 強度 in field 4. It is row 2,
        ' with code 0 like the blank rows.
        Dim data_namber19() As String = New String() {DATA_NUMBER, "D=", 0, "★平歯車解析ソフト", "強度",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        ' Joining turns the Integer 0 code into the text "0", because the array is typed as
        ' String.
        Dim fstr19 As String = String.Join(",", data_namber19)
        sw15.WriteLine(fstr19)


        ' Row 3 follows, another blank row with code 0.
        DATA_NUMBER = DATA_NUMBER + 1

        ' Blank rows carry only the row number, the "D=" marker and code 0. They separate the
        ' title part from the section rows.
        Dim data_namber20() As String = New String() {DATA_NUMBER, "D=", 0,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        Dim fstr20 As String = String.Join(",", data_namber20)
        sw15.WriteLine(fstr20)

        ' Row 4 is the first section row, with code 1b.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Data name and comment go to fields 7 and 8. They were read before the file was
        ' opened.
        Dim data_namber21() As String = New String() {DATA_NUMBER, "D=", "1b", "●データ名とコメント", "", "", "", NAMBER59, NAMBER58,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            ""}
        ' The data name and comment are joined exactly as typed. A comma inside either one would
        ' move every later field of this row one column to the right.
        Dim fstr21 As String = String.Join(",", data_namber21)
        sw15.WriteLine(fstr21)
        ' This increment comes right after the write instead of before the next array. The
        ' next row still gets its own number, 5.
        DATA_NUMBER = DATA_NUMBER + 1


        ' Row 5, a blank row with code 0, separating the name row from the material and
        ' analysis-item rows.
        Dim data_namber22() As String = New String() {DATA_NUMBER, "D=", 0,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        Dim fstr22 As String = String.Join(",", data_namber22)
        sw15.WriteLine(fstr22)

        ' Of the material reads, only NAMBER01, NAMBER02 and NAMBER05 to NAMBER012 are filled, and
        ' these ten are the values placed in the 1d row.
        NAMBER01 = Instance.TextBox180.Text
        NAMBER02 = Instance.TextBox181.Text
        NAMBER05 = Instance.TextBox139.Text
        NAMBER06 = Instance.TextBox138.Text
        NAMBER07 = Instance.TextBox184.Text
        NAMBER08 = Instance.TextBox183.Text
        NAMBER09 = Instance.TextBox182.Text
        NAMBER010 = Instance.TextBox179.Text
        NAMBER011 = Instance.TextBox142.Text
        NAMBER012 = Instance.TextBox147.Text

        ' Each check box is saved as "1" when checked and "0" when not. The analysis-item row
        ' keeps the order of these checks: CheckBox8, 5, 9, 1, 11, 6, 10, 2, 3, 4, 7.
        If Instance.CheckBox8.Checked Then
            ' Assigning the Integer 1 or 0 to this String stores "1" or "0". CheckBox8's state
            ' ends up in field 7 of the analysis-item row.
            NAMBER510 = 1
        Else
            NAMBER510 = 0
        End If

        ' CheckBox5 goes to field 8 of the analysis-item row.
        If Instance.CheckBox5.Checked Then
            NAMBER016 = 1
        Else
            NAMBER016 = 0
        End If

        ' CheckBox9 goes to field 9 of the analysis-item row.
        If Instance.CheckBox9.Checked Then
            NAMBER014 = 1
        Else
            NAMBER014 = 0
        End If

        ' CheckBox1 goes to field 10. NAMBER017 is reused later for a Lewis value, after this row
        ' is written.
        If Instance.CheckBox1.Checked Then
            NAMBER017 = 1
        Else
            NAMBER017 = 0
        End If

        ' CheckBox11 goes to field 11 of the analysis-item row.
        If Instance.CheckBox11.Checked Then
            NAMBER511 = 1
        Else
            NAMBER511 = 0
        End If

        ' CheckBox6 goes to field 12 of the analysis-item row.
        If Instance.CheckBox6.Checked Then
            NAMBER018 = 1
        Else
            NAMBER018 = 0
        End If

        ' CheckBox10 goes to field 13 of the analysis-item row.
        If Instance.CheckBox10.Checked Then
            NAMBER015 = 1
        Else
            NAMBER015 = 0
        End If

        ' CheckBox2 goes to field 14. NAMBER019 is later refilled with a Lewis value.
        If Instance.CheckBox2.Checked Then
            NAMBER019 = 1
        Else
            NAMBER019 = 0
        End If

        ' CheckBox3 goes to field 15, the last flag before the empty field 16.
        If Instance.CheckBox3.Checked Then
            NAMBER020 = 1
        Else
            NAMBER020 = 0
        End If

        ' CheckBox4 goes to field 17, just after the empty field 16.
        If Instance.CheckBox4.Checked Then
            NAMBER021 = 1
        Else
            NAMBER021 = 0
        End If

        ' CheckBox7 goes to field 18, the last value of the analysis-item row.
        If Instance.CheckBox7.Checked Then
            NAMBER022 = 1
        Else
            NAMBER022 = 0
        End If


        ' Row 6, the material row with code 1d.
        DATA_NUMBER = DATA_NUMBER + 1


        ' Ten material values fill fields 7 to 16 in this order. NAMBER03 and NAMBER04 are not
        ' part of this row.
        Dim data_namber23() As String = New String() {DATA_NUMBER, "D=", "1d", "●材料", "", "", "", NAMBER01, NAMBER02, NAMBER05, NAMBER06, NAMBER07, NAMBER08, NAMBER09, NAMBER010, NAMBER011, NAMBER012,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", ""}
        ' Values are joined as they appear on screen. No number formatting happens, so the saved
        ' text matches the displayed text character for character.
        Dim fstr23 As String = String.Join(",", data_namber23)
        sw15.WriteLine(fstr23)

        ' Row 7, the analysis-item row with code e1e.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Field indexes run from CheckBox8 at 7 to CheckBox3 at 15, field 16 stays empty, and
        ' CheckBox4 and CheckBox7 sit at 17 and 18. This row has to be written before
        ' NAMBER014 to NAMBER018 are overwritten with text below.
        Dim data_namber24() As String = New String() {DATA_NUMBER, "D=", "e1e", "●解析項目", "", "", "", NAMBER510, NAMBER016, NAMBER014, NAMBER017, NAMBER511, NAMBER018, NAMBER015, NAMBER019, NAMBER020, "", NAMBER021, NAMBER022,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            ""}
        ' Every flag field holds "1" or "0", and field 16 is always empty.
        Dim fstr24 As String = String.Join(",", data_namber24)
        sw15.WriteLine(fstr24)


        ' The NAMBER variables are reused section after section. Each group is read just
        ' before the rows that use it, and each row is joined and written before the next
        ' group overwrites them. A variable not reassigned in a group still holds the previous
        ' group's value.
        NAMBER01 = Instance.TextBox24.Text
        ' These sixteen reads, NAMBER01 to NAMBER016, feed only the 1f torque row. Its field order
        ' is given by the array, not by this reading order.
        NAMBER02 = Instance.TextBox23.Text
        NAMBER03 = Instance.TextBox149.Text
        NAMBER04 = Instance.TextBox148.Text
        NAMBER05 = Instance.TextBox29.Text
        NAMBER06 = Instance.TextBox55.Text
        NAMBER07 = Instance.TextBox152.Text
        NAMBER08 = Instance.TextBox151.Text
        NAMBER09 = Instance.TextBox50.Text
        NAMBER010 = Instance.TextBox82.Text
        NAMBER011 = Instance.TextBox48.Text
        NAMBER012 = Instance.TextBox157.Text
        NAMBER013 = Instance.TextBox41.Text
        NAMBER014 = Instance.TextBox30.Text
        NAMBER015 = Instance.TextBox158.Text
        NAMBER016 = Instance.TextBox159.Text

        ' NAMBER101 to NAMBER116 are read in the same order they are placed in the 1g row, so the
        ' first read box, TextBox57, lands in field 7.
        NAMBER101 = Instance.TextBox57.Text
        NAMBER102 = Instance.TextBox67.Text
        NAMBER103 = Instance.TextBox56.Text
        NAMBER104 = Instance.TextBox58.Text
        NAMBER105 = Instance.TextBox32.Text
        NAMBER106 = Instance.TextBox260.Text
        NAMBER107 = Instance.TextBox246.Text
        NAMBER108 = Instance.TextBox171.Text
        NAMBER109 = Instance.TextBox136.Text
        NAMBER110 = Instance.TextBox45.Text
        NAMBER111 = Instance.TextBox140.Text
        NAMBER112 = Instance.TextBox143.Text
        NAMBER113 = Instance.TextBox217.Text
        NAMBER114 = Instance.TextBox155.Text
        NAMBER115 = Instance.TextBox137.Text
        NAMBER116 = Instance.TextBox150.Text

        ' NAMBER121 to NAMBER136 fill fields 7 to 22 of the 1i row, in this reading order.
        NAMBER121 = Instance.TextBox86.Text
        NAMBER122 = Instance.TextBox100.Text
        NAMBER123 = Instance.TextBox42.Text
        NAMBER124 = Instance.TextBox43.Text
        NAMBER125 = Instance.TextBox92.Text
        NAMBER126 = Instance.TextBox98.Text
        NAMBER127 = Instance.TextBox31.Text
        NAMBER128 = Instance.TextBox34.Text
        NAMBER129 = Instance.TextBox109.Text
        NAMBER130 = Instance.TextBox129.Text
        NAMBER131 = Instance.TextBox35.Text
        NAMBER132 = Instance.TextBox70.Text
        NAMBER133 = Instance.TextBox47.Text
        NAMBER134 = Instance.TextBox44.Text
        NAMBER135 = Instance.TextBox131.Text
        ' TextBox82 is the same box already read into NAMBER010. Its text therefore appears twice
        ' in the file: field 19 of the torque row and field 22 of the 1i row.
        NAMBER136 = Instance.TextBox82.Text

        ' NAMBER137 becomes the last value of the 1i row, at field 23. NAMBER141 and NAMBER142 are
        ' the two values of the 1h row.
        NAMBER137 = Instance.TextBox169.Text
        NAMBER141 = Instance.TextBox28.Text
        NAMBER142 = Instance.TextBox10.Text

        ' Row 8, the torque row with code 1f.
        DATA_NUMBER = DATA_NUMBER + 1
        ' The torque row does not follow the reading order. NAMBER09, 011 and 013 take fields
        ' 7 to 9, NAMBER01 to 06 take 10 to 15, field 16 is empty, and NAMBER07, 08, 010, 012,
        ' 014, 015, 016 take 17 to 23. A value's column is set by its place in this list, not
        ' by its variable name.
        Dim data_namber25() As String = New String() {DATA_NUMBER, "D=", "1f", "●トルク", "", "", "", NAMBER09, NAMBER011, NAMBER013, NAMBER01, NAMBER02, NAMBER03, NAMBER04, NAMBER05, NAMBER06, "", NAMBER07, NAMBER08, NAMBER010, NAMBER012, NAMBER014, NAMBER015, NAMBER016,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        ' Because every value is already text, Join needs no conversion, and an empty text box
        ' gives an empty field in its column.
        Dim fstr25 As String = String.Join(",", data_namber25)
        sw15.WriteLine(fstr25)

        ' Row 9, the specification row with code 1g.
        DATA_NUMBER = DATA_NUMBER + 1
        ' NAMBER101 to NAMBER116 fill fields 7 to 22.
        Dim data_namber26() As String = New String() {DATA_NUMBER, "D=", "1g", "●諸元", "", "", "", NAMBER101, NAMBER102, NAMBER103, NAMBER104, NAMBER105, NAMBER106, NAMBER107, NAMBER108, NAMBER109, NAMBER110, NAMBER111, NAMBER112, NAMBER113, NAMBER114, NAMBER115, NAMBER116,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        Dim fstr26 As String = String.Join(",", data_namber26)
        sw15.WriteLine(fstr26)

        ' Row 10, the 1h row, written between the 1g and 1i rows. Its two values were read in the
        ' same group as NAMBER137.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Two values, at fields 7 and 8.
        Dim data_namber27() As String = New String() {DATA_NUMBER, "D=", "1h", "●相当平歯車", "", "", "", NAMBER141, NAMBER142,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            ""}
        Dim fstr27 As String = String.Join(",", data_namber27)
        sw15.WriteLine(fstr27)

        ' Row 11, the additional-specification row with code 1i.
        DATA_NUMBER = DATA_NUMBER + 1
        ' NAMBER121 to NAMBER137 fill fields 7 to 23.
        Dim data_namber28() As String = New String() {DATA_NUMBER, "D=", "1i", "●追加 諸元", "", "", "", NAMBER121, NAMBER122, NAMBER123, NAMBER124, NAMBER125, NAMBER126, NAMBER127, NAMBER128, NAMBER129, NAMBER130, NAMBER131, NAMBER132, NAMBER133, NAMBER134, NAMBER135, NAMBER136, NAMBER137,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr28 As String = String.Join(",", data_namber28)
        sw15.WriteLine(fstr28)

        ' Lewis group. NAMBER04, NAMBER08, NAMBER012 and NAMBER014 are not reassigned here, and
        ' none of the Lewis rows uses them. NAMBER017 and NAMBER019 now replace the check-box
        ' flags with text from TextBox153 and TextBox156.
        NAMBER01 = Instance.TextBox68.Text
        NAMBER02 = Instance.TextBox78.Text
        NAMBER03 = Instance.TextBox141.Text
        NAMBER05 = Instance.TextBox144.Text
        NAMBER06 = Instance.TextBox145.Text
        NAMBER07 = Instance.TextBox146.Text
        NAMBER09 = Instance.TextBox52.Text
        NAMBER010 = Instance.TextBox64.Text
        NAMBER011 = Instance.TextBox46.Text
        NAMBER013 = Instance.TextBox62.Text
        NAMBER015 = Instance.TextBox134.Text
        NAMBER016 = Instance.TextBox135.Text
        NAMBER017 = Instance.TextBox153.Text
        NAMBER019 = Instance.TextBox156.Text
        NAMBER26 = Instance.TextBox61.Text
        NAMBER29 = Instance.TextBox27.Text

        ' Judgement and display values from here on are read from the 解析強度 screen, and the
        ' other values from this settings screen. Both are saved as the text they show when
        ' the button is pressed. Nothing is recalculated here.
        BEND_JUDGE1 = 解析強度.Instance.TextBox40.Text
        BEND_JUDGE2 = 解析強度.Instance.TextBox38.Text
        BEND_JUDGE3 = 解析強度.Instance.TextBox42.Text
        BEND_JUDGE4 = 解析強度.Instance.TextBox41.Text
        BEND_JUDGE5 = 解析強度.Instance.TextBox39.Text
        BEND_JUDGE6 = 解析強度.Instance.TextBox95.Text
        BEND_JUDGE7 = 解析強度.Instance.TextBox97.Text

        ' Surface judgement texts for the e3e row. They use the same seven-field span as the
        ' bending judgements.
        FACE_JUDGE1 = 解析強度.Instance.TextBox35.Text
        FACE_JUDGE2 = 解析強度.Instance.TextBox33.Text
        FACE_JUDGE3 = 解析強度.Instance.TextBox37.Text
        FACE_JUDGE4 = 解析強度.Instance.TextBox36.Text
        FACE_JUDGE5 = 解析強度.Instance.TextBox34.Text
        FACE_JUDGE6 = 解析強度.Instance.TextBox96.Text
        FACE_JUDGE7 = 解析強度.Instance.TextBox98.Text

        ' Bending display texts for the 3f row, fields 7 to 13.
        BEND_VIEW1 = 解析強度.Instance.TextBox10.Text
        BEND_VIEW2 = 解析強度.Instance.TextBox16.Text
        BEND_VIEW3 = 解析強度.Instance.TextBox12.Text
        BEND_VIEW4 = 解析強度.Instance.TextBox11.Text
        BEND_VIEW5 = 解析強度.Instance.TextBox17.Text
        BEND_VIEW6 = 解析強度.Instance.TextBox120.Text
        BEND_VIEW7 = 解析強度.Instance.TextBox122.Text

        ' Surface display texts for the 3g row, fields 7 to 13.
        FACE_VIEW1 = 解析強度.Instance.TextBox13.Text
        FACE_VIEW2 = 解析強度.Instance.TextBox24.Text
        FACE_VIEW3 = 解析強度.Instance.TextBox15.Text
        FACE_VIEW4 = 解析強度.Instance.TextBox14.Text
        FACE_VIEW5 = 解析強度.Instance.TextBox25.Text
        FACE_VIEW6 = 解析強度.Instance.TextBox121.Text
        FACE_VIEW7 = 解析強度.Instance.TextBox123.Text

        ' Row 12, the first Lewis row, with code 3a.
        DATA_NUMBER = DATA_NUMBER + 1
        ' NAMBER09, 010, 01 and 02 take fields 7 to 10. Fields 11 and 12 stay empty, and
        ' NAMBER03, 05, 06 and 07 follow at 13 to 16.
        Dim data_namber29() As String = New String() {DATA_NUMBER, "D=", "3a", "■ルイスの式等  曲げ強さ  許容応力", "", "", "", NAMBER09, NAMBER010, NAMBER01, NAMBER02, "", "", NAMBER03, NAMBER05, NAMBER06, NAMBER07,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", ""}
        Dim fstr29 As String = String.Join(",", data_namber29)
        sw15.WriteLine(fstr29)


        ' Row 13, with code 3b, carrying NAMBER011 and NAMBER013 from the Lewis group.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Two values, at fields 7 and 8.
        Dim data_namber30() As String = New String() {DATA_NUMBER, "D=", "3b", "■ルイスの式等  曲げ強さ  係数", "", "", "", NAMBER011, NAMBER013,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            ""}
        Dim fstr30 As String = String.Join(",", data_namber30)
        sw15.WriteLine(fstr30)

        ' Row 14, with code 3c.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Six values at fields 7 to 12. NAMBER26 and NAMBER29 hold TextBox61 and TextBox27
        ' from the block above.
        Dim data_namber31() As String = New String() {DATA_NUMBER, "D=", "3c", "■ルイスの式等  歯面強さ  許容応力", "", "", "", NAMBER015, NAMBER016, NAMBER017, NAMBER019, NAMBER26, NAMBER29,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        Dim fstr31 As String = String.Join(",", data_namber31)
        sw15.WriteLine(fstr31)

        ' Row 15, with code 3d.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Seven judgement values at fields 7 to 13. The surface judgement row and both Lewis
        ' display rows below use the same span.
        Dim data_namber32() As String = New String() {DATA_NUMBER, "D=", "3d", "■ルイスの式等  曲げ強さ  表示  判定一覧", "", "", "", BEND_JUDGE1, BEND_JUDGE2, BEND_JUDGE3, BEND_JUDGE4, BEND_JUDGE5, BEND_JUDGE6, BEND_JUDGE7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr32 As String = String.Join(",", data_namber32)
        sw15.WriteLine(fstr32)

        ' Row 16. Its code is e3e, which differs from the plain-number codes of the neighbouring
        ' Lewis rows.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber33() As String = New String() {DATA_NUMBER, "D=", "e3e", "■ルイスの式等  歯面強さ  表示  判定一覧", "", "", "", FACE_JUDGE1, FACE_JUDGE2, FACE_JUDGE3, FACE_JUDGE4, FACE_JUDGE5, FACE_JUDGE6, FACE_JUDGE7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr33 As String = String.Join(",", data_namber33)
        sw15.WriteLine(fstr33)

        ' Row 17, with code 3f.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber34() As String = New String() {DATA_NUMBER, "D=", "3f", "■ルイスの式等  曲げ強さ  表示", "", "", "", BEND_VIEW1, BEND_VIEW2, BEND_VIEW3, BEND_VIEW4, BEND_VIEW5, BEND_VIEW6, BEND_VIEW7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr34 As String = String.Join(",", data_namber34)
        sw15.WriteLine(fstr34)

        ' Row 18, with code 3g, the last Lewis row.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber35() As String = New String() {DATA_NUMBER, "D=", "3g", "■ルイスの式等  表示  歯面強さ", "", "", "", FACE_VIEW1, FACE_VIEW2, FACE_VIEW3, FACE_VIEW4, FACE_VIEW5, FACE_VIEW6, FACE_VIEW7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr35 As String = String.Join(",", data_namber35)
        sw15.WriteLine(fstr35)


        ' JSME bending group. NAMBER01 to NAMBER03 go to the 5a row and NAMBER04 to NAMBER015 to
        ' the 5b row. This screen's TextBox154 is read into NAMBER03, while the analysis screen's
        ' own TextBox154 is read into NAMBER023 below.
        NAMBER01 = Instance.TextBox51.Text
        NAMBER02 = Instance.TextBox218.Text
        NAMBER03 = Instance.TextBox154.Text
        NAMBER04 = Instance.TextBox63.Text
        NAMBER05 = Instance.TextBox216.Text
        NAMBER06 = Instance.TextBox65.Text
        NAMBER07 = Instance.TextBox215.Text
        NAMBER08 = Instance.TextBox162.Text
        NAMBER09 = Instance.TextBox204.Text
        NAMBER010 = Instance.TextBox205.Text
        NAMBER011 = Instance.TextBox203.Text
        NAMBER012 = Instance.TextBox208.Text
        NAMBER013 = Instance.TextBox132.Text
        NAMBER014 = Instance.TextBox210.Text
        NAMBER015 = Instance.TextBox66.Text

        ' Only BEND_JUDGE1, 2, 6 and 7 are refilled. BEND_JUDGE3 to 5 keep their Lewis texts, but
        ' the 5c row does not use them.
        BEND_JUDGE1 = 解析強度.Instance.TextBox43.Text
        BEND_JUDGE2 = 解析強度.Instance.TextBox45.Text
        ' In the JSME rows the slots between BEND_JUDGE2 and BEND_JUDGE6 are filled from
        ' NAMBER variables instead of BEND_JUDGE3 to 5. Their place in the row, not their
        ' name, fixes the column.
        NAMBER54 = 解析強度.Instance.TextBox76.Text
        ' NAMBER54 to NAMBER38 here fill fields 9 to 12 of the 5c row, in the order NAMBER54,
        ' NAMBER52, NAMBER39, NAMBER38.
        NAMBER52 = 解析強度.Instance.TextBox132.Text
        NAMBER39 = 解析強度.Instance.TextBox69.Text
        NAMBER38 = 解析強度.Instance.TextBox71.Text
        BEND_JUDGE6 = 解析強度.Instance.TextBox101.Text
        BEND_JUDGE7 = 解析強度.Instance.TextBox103.Text
        BEND_VIEW1 = 解析強度.Instance.TextBox80.Text
        BEND_VIEW2 = 解析強度.Instance.TextBox79.Text
        ' NAMBER055, NAMBER050, NAMBER039, NAMBER049 and NAMBER023 fill fields 9 to 13 of the 5d
        ' row. BEND_VIEW3 to 5 keep their Lewis texts unused.
        NAMBER055 = 解析強度.Instance.TextBox81.Text
        NAMBER050 = 解析強度.Instance.TextBox131.Text
        NAMBER039 = 解析強度.Instance.TextBox82.Text
        NAMBER049 = 解析強度.Instance.TextBox78.Text
        ' This reads the analysis screen's TextBox154. NAMBER023 is overwritten for the JGMA
        ' bending rows only after the 5d row is written.
        NAMBER023 = 解析強度.Instance.TextBox154.Text
        BEND_VIEW6 = 解析強度.Instance.TextBox117.Text
        BEND_VIEW7 = 解析強度.Instance.TextBox124.Text


        ' Row 19, with code 5a.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber36() As String = New String() {DATA_NUMBER, "D=", "5a", "◆JSME  曲げ強さ  許容応力", "", "", "", NAMBER01, NAMBER02, NAMBER03,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", ""}
        Dim fstr36 As String = String.Join(",", data_namber36)
        sw15.WriteLine(fstr36)

        ' Row 20, with code 5b.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Twelve values, NAMBER04 to NAMBER015, at fields 7 to 18.
        Dim data_namber37() As String = New String() {DATA_NUMBER, "D=", "5b", "◆JSME  曲げ強さ  係数", "", "", "", NAMBER04, NAMBER05, NAMBER06, NAMBER07, NAMBER08, NAMBER09, NAMBER010, NAMBER011, NAMBER012, NAMBER013, NAMBER014, NAMBER015,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", ""}
        Dim fstr37 As String = String.Join(",", data_namber37)
        sw15.WriteLine(fstr37)


        ' Row 21, with code 5c.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Eight judgement values fill fields 7 to 14.
        Dim data_namber38() As String = New String() {DATA_NUMBER, "D=", "5c", "◆JSME  曲げ強さ  表示  判定一覧", "", "", "", BEND_JUDGE1, BEND_JUDGE2, NAMBER54, NAMBER52, NAMBER39, NAMBER38, BEND_JUDGE6, BEND_JUDGE7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        Dim fstr38 As String = String.Join(",", data_namber38)
        sw15.WriteLine(fstr38)

        ' Row 22, with code 5d.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Nine display values fill fields 7 to 15.
        Dim data_namber39() As String = New String() {DATA_NUMBER, "D=", "5d", "◆JSME  曲げ強さ  表示", "", "", "", BEND_VIEW1, BEND_VIEW2, NAMBER055, NAMBER050, NAMBER039, NAMBER049, NAMBER023, BEND_VIEW6, BEND_VIEW7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", ""}
        Dim fstr39 As String = String.Join(",", data_namber39)
        sw15.WriteLine(fstr39)

        ' JSME surface group. NAMBER01 to NAMBER03 go to the 7a row and NAMBER04 to NAMBER011 to
        ' the 7b row. NAMBER012 to NAMBER015 keep their JSME bending texts but are not placed in
        ' the 7 rows.
        NAMBER01 = Instance.TextBox172.Text
        NAMBER02 = Instance.TextBox173.Text
        NAMBER03 = Instance.TextBox198.Text
        NAMBER04 = Instance.TextBox245.Text
        NAMBER05 = Instance.TextBox231.Text
        NAMBER06 = Instance.TextBox243.Text
        NAMBER07 = Instance.TextBox232.Text
        NAMBER08 = Instance.TextBox262.Text
        NAMBER09 = Instance.TextBox244.Text
        NAMBER010 = Instance.TextBox230.Text
        NAMBER011 = Instance.TextBox258.Text

        ' FACE_JUDGE3 to 5 keep their Lewis texts unused. NAMBER55, NAMBER54 and NAMBER37 take
        ' fields 9 to 11 of the seven-value 7c row.
        FACE_JUDGE1 = 解析強度.Instance.TextBox44.Text
        FACE_JUDGE2 = 解析強度.Instance.TextBox46.Text
        NAMBER55 = 解析強度.Instance.TextBox75.Text
        NAMBER54 = 解析強度.Instance.TextBox70.Text
        NAMBER37 = 解析強度.Instance.TextBox72.Text
        FACE_JUDGE6 = 解析強度.Instance.TextBox102.Text
        FACE_JUDGE7 = 解析強度.Instance.TextBox104.Text

        FACE_VIEW1 = 解析強度.Instance.TextBox90.Text
        FACE_VIEW2 = 解析強度.Instance.TextBox89.Text
        ' The 7d row puts NAMBER73, NAMBER056, NAMBER74 and NAMBER83 between FACE_VIEW2 and
        ' FACE_VIEW6, giving eight display values at fields 7 to 14.
        NAMBER73 = 解析強度.Instance.TextBox91.Text
        NAMBER056 = 解析強度.Instance.TextBox92.Text
        NAMBER74 = 解析強度.Instance.TextBox88.Text
        ' This is the analysis screen's TextBox198, separate from the TextBox198 of this screen
        ' that was read into NAMBER03 above.
        NAMBER83 = 解析強度.Instance.TextBox198.Text
        FACE_VIEW6 = 解析強度.Instance.TextBox118.Text
        FACE_VIEW7 = 解析強度.Instance.TextBox126.Text

        ' Row 23, with code 7a.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber40() As String = New String() {DATA_NUMBER, "D=", "7a", "◆JSME  歯面強さ  許容応力", "", "", "", NAMBER01, NAMBER02, NAMBER03,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", ""}
        Dim fstr40 As String = String.Join(",", data_namber40)
        sw15.WriteLine(fstr40)

        ' Row 24, with code 7b.
        DATA_NUMBER = DATA_NUMBER + 1
        ' NAMBER06 comes before NAMBER05 in this row. TextBox245 lands in field 7, TextBox243
        ' in field 8 and TextBox231 in field 9.
        Dim data_namber41() As String = New String() {DATA_NUMBER, "D=", "7b", "◆JSME  歯面強さ  係数", "", "", "", NAMBER04, NAMBER06, NAMBER05, NAMBER07, NAMBER08, NAMBER09, NAMBER010, NAMBER011,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        Dim fstr41 As String = String.Join(",", data_namber41)
        sw15.WriteLine(fstr41)

        ' Row 25, with code 7c.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber42() As String = New String() {DATA_NUMBER, "D=", "7c", "◆JSME  歯面強さ  表示  判定一覧", "", "", "", FACE_JUDGE1, FACE_JUDGE2, NAMBER55, NAMBER54, NAMBER37, FACE_JUDGE6, FACE_JUDGE7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr42 As String = String.Join(",", data_namber42)
        sw15.WriteLine(fstr42)

        ' Row 26, with code 7d.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber43() As String = New String() {DATA_NUMBER, "D=", "7d", "◆JSME  歯面強さ  表示", "", "", "", FACE_VIEW1, FACE_VIEW2, NAMBER73, NAMBER056, NAMBER74, NAMBER83, FACE_VIEW6, FACE_VIEW7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        Dim fstr43 As String = String.Join(",", data_namber43)
        sw15.WriteLine(fstr43)


        ' NAMBER059 and NAMBER59 are separate variables. NAMBER58, which held the comment for
        ' the 1b row, is reused here for a scoring value.
        NAMBER059 = Instance.TextBox178.Text
        ' Scoring group. Only NAMBER059 and NAMBER58 come from this screen. Every other value in
        ' the group is read from the analysis screen.
        NAMBER58 = Instance.TextBox177.Text
        ' NAMBER01 to NAMBER018 here are placed in the 9c row in the order 01, 02, 07, 04, 06,
        ' 016, 018, not in numeric order.
        NAMBER01 = 解析強度.Instance.TextBox47.Text
        NAMBER02 = 解析強度.Instance.TextBox49.Text
        NAMBER07 = 解析強度.Instance.TextBox77.Text
        NAMBER04 = 解析強度.Instance.TextBox73.Text
        NAMBER06 = 解析強度.Instance.TextBox74.Text
        NAMBER016 = 解析強度.Instance.TextBox99.Text
        NAMBER018 = 解析強度.Instance.TextBox100.Text
        NAMBER03 = 解析強度.Instance.TextBox85.Text
        NAMBER05 = 解析強度.Instance.TextBox84.Text
        NAMBER08 = 解析強度.Instance.TextBox133.Text
        NAMBER09 = 解析強度.Instance.TextBox86.Text
        ' NAMBER10 is the only value in the 9d row that uses the short name form. NAMBER010 still
        ' holds a JSME surface text and is left out of this row.
        NAMBER10 = 解析強度.Instance.TextBox87.Text
        NAMBER011 = 解析強度.Instance.TextBox83.Text
        NAMBER012 = 解析強度.Instance.TextBox119.Text
        NAMBER017 = 解析強度.Instance.TextBox125.Text


        ' Row 27, with code 9a.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Two values, at fields 7 and 8.
        Dim data_namber45() As String = New String() {DATA_NUMBER, "D=", "9a", "◆JSME  スコーリング強さ  許容応力", "", "", "", NAMBER059, NAMBER58,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            ""}
        Dim fstr45 As String = String.Join(",", data_namber45)
        sw15.WriteLine(fstr45)

        ' Row 28, with code 9b.
        DATA_NUMBER = DATA_NUMBER + 1
        ' This row carries only its code and label. Every value field is empty.
        Dim data_namber46() As String = New String() {DATA_NUMBER, "D=", "9b", "◆JSME  スコーリング強さ  すべり速度",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr46 As String = String.Join(",", data_namber46)
        sw15.WriteLine(fstr46)


        ' Row 29, with code 9c, seven judgement values at fields 7 to 13.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber47() As String = New String() {DATA_NUMBER, "D=", "9c", "◆JSME  スコーリング強さ  表示  判定一覧", "", "", "", NAMBER01, NAMBER02, NAMBER07, NAMBER04, NAMBER06, NAMBER016, NAMBER018,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr47 As String = String.Join(",", data_namber47)
        sw15.WriteLine(fstr47)

        ' Row 30, with code 9d, eight display values at fields 7 to 14.
        DATA_NUMBER = DATA_NUMBER + 1
        ' NAMBER10, not NAMBER010, is the value at field 11. It holds TextBox87 from the
        ' analysis screen.
        Dim data_namber48() As String = New String() {DATA_NUMBER, "D=", "9d", "◆JSME  スコーリング強さ  表示", "", "", "", NAMBER03, NAMBER05, NAMBER08, NAMBER09, NAMBER10, NAMBER011, NAMBER012, NAMBER017,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        Dim fstr48 As String = String.Join(",", data_namber48)
        sw15.WriteLine(fstr48)

        ' NAMBER59 no longer holds the data name. That text was written into row 4 long before
        ' this assignment.
        NAMBER59 = Instance.TextBox73.Text     ''JGMA曲げ許容  S45c
        NAMBER58 = Instance.TextBox77.Text      ''JGMA曲げ許容  S45w
        ' NAMBER01, NAMBER26 and NAMBER27 complete the five values of the 13a row, after NAMBER59
        ' and NAMBER58.
        NAMBER01 = Instance.TextBox2.Text

        NAMBER26 = Instance.TextBox130.Text
        NAMBER27 = Instance.TextBox133.Text

        ' These four values fill fields 7 to 10 of the 13b row, in the order NAMBER57, NAMBER56,
        ' NAMBER37, NAMBER36.
        NAMBER57 = Instance.TextBox72.Text      ''JGMA曲げ応  S45c
        NAMBER56 = Instance.TextBox75.Text      ''JGMA曲げ応  S45w
        NAMBER37 = Instance.TextBox71.Text      ''JGMA曲げ応 45S
        NAMBER36 = Instance.TextBox74.Text      ''JGMA曲げ応 45W

        ' NAMBER33, NAMBER32 and NAMBER06 are the three values of the 13c row, at fields 7 to 9.
        NAMBER33 = Instance.TextBox49.Text
        NAMBER32 = Instance.TextBox69.Text
        NAMBER06 = Instance.TextBox6.Text

        ' JGMA simple group. All seven judgement slots are refilled here, so the 13d and e13e rows
        ' carry no Lewis or JSME text.
        BEND_JUDGE1 = 解析強度.Instance.TextBox51.Text
        BEND_JUDGE2 = 解析強度.Instance.TextBox53.Text
        BEND_JUDGE3 = 解析強度.Instance.TextBox50.Text
        BEND_JUDGE4 = 解析強度.Instance.TextBox61.Text
        BEND_JUDGE5 = 解析強度.Instance.TextBox63.Text
        BEND_JUDGE6 = 解析強度.Instance.TextBox109.Text
        BEND_JUDGE7 = 解析強度.Instance.TextBox111.Text
        FACE_JUDGE1 = 解析強度.Instance.TextBox52.Text
        FACE_JUDGE2 = 解析強度.Instance.TextBox54.Text
        FACE_JUDGE3 = 解析強度.Instance.TextBox48.Text
        FACE_JUDGE4 = 解析強度.Instance.TextBox62.Text
        FACE_JUDGE5 = 解析強度.Instance.TextBox64.Text
        FACE_JUDGE6 = 解析強度.Instance.TextBox110.Text
        FACE_JUDGE7 = 解析強度.Instance.TextBox112.Text
        BEND_VIEW1 = 解析強度.Instance.TextBox1.Text
        BEND_VIEW2 = 解析強度.Instance.TextBox18.Text
        BEND_VIEW3 = 解析強度.Instance.TextBox8.Text
        BEND_VIEW4 = 解析強度.Instance.TextBox9.Text
        BEND_VIEW5 = 解析強度.Instance.TextBox26.Text
        ' First assignment of BEND_VIEW_EX. It becomes field 12 of the 13f row.
        BEND_VIEW_EX = 解析強度.Instance.TextBox22.Text
        BEND_VIEW6 = 解析強度.Instance.TextBox113.Text
        BEND_VIEW7 = 解析強度.Instance.TextBox127.Text
        FACE_VIEW1 = 解析強度.Instance.TextBox19.Text
        FACE_VIEW2 = 解析強度.Instance.TextBox27.Text
        FACE_VIEW3 = 解析強度.Instance.TextBox20.Text
        FACE_VIEW4 = 解析強度.Instance.TextBox21.Text
        FACE_VIEW5 = 解析強度.Instance.TextBox28.Text
        FACE_VIEW_EX = 解析強度.Instance.TextBox23.Text
        FACE_VIEW6 = 解析強度.Instance.TextBox114.Text
        FACE_VIEW7 = 解析強度.Instance.TextBox128.Text


        ' Row 31, with code 13a.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Five values at fields 7 to 11.
        Dim data_namber49() As String = New String() {DATA_NUMBER, "D=", "13a", "○JGMA簡易規格  曲げ強さ  許容応力", "", "", "", NAMBER59, NAMBER58, NAMBER01, NAMBER26, NAMBER27,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", ""}
        Dim fstr49 As String = String.Join(",", data_namber49)
        sw15.WriteLine(fstr49)

        ' Row 32, with code 13b.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber50() As String = New String() {DATA_NUMBER, "D=", "13b", "○JGMA簡易規格  曲げ強さ  係数", "", "", "", NAMBER57, NAMBER56, NAMBER37, NAMBER36,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", ""}
        Dim fstr50 As String = String.Join(",", data_namber50)
        sw15.WriteLine(fstr50)

        ' Row 33, with code 13c.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber51() As String = New String() {DATA_NUMBER, "D=", "13c", "○JGMA簡易規格  歯面強さ  許容応力", "", "", "", NAMBER33, NAMBER32, NAMBER06,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", ""}
        Dim fstr51 As String = String.Join(",", data_namber51)
        sw15.WriteLine(fstr51)

        ' Row 34, with code 13d.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber52() As String = New String() {DATA_NUMBER, "D=", "13d", "○JGMA簡易規格  曲げ強さ  表示  判定一覧", "", "", "", BEND_JUDGE1, BEND_JUDGE2, BEND_JUDGE3, BEND_JUDGE4, BEND_JUDGE5, BEND_JUDGE6, BEND_JUDGE7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr52 As String = String.Join(",", data_namber52)
        sw15.WriteLine(fstr52)

        ' Row 35. Its code e13e follows the same e-prefix pattern as the e3e row.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber53() As String = New String() {DATA_NUMBER, "D=", "e13e", "○JGMA簡易規格  歯面強さ  表示  判定一覧", "", "", "", FACE_JUDGE1, FACE_JUDGE2, FACE_JUDGE3, FACE_JUDGE4, FACE_JUDGE5, FACE_JUDGE6, FACE_JUDGE7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        Dim fstr53 As String = String.Join(",", data_namber53)
        sw15.WriteLine(fstr53)

        ' Row 36, with code 13f.
        DATA_NUMBER = DATA_NUMBER + 1
        ' The JGMA display rows put BEND_VIEW_EX between BEND_VIEW5 and BEND_VIEW6, giving
        ' eight values at fields 7 to 14.
        Dim data_namber54() As String = New String() {DATA_NUMBER, "D=", "13f", "○JGMA簡易規格  曲げ強さ  表示", "", "", "", BEND_VIEW1, BEND_VIEW2, BEND_VIEW3, BEND_VIEW4, BEND_VIEW5, BEND_VIEW_EX, BEND_VIEW6, BEND_VIEW7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        Dim fstr54 As String = String.Join(",", data_namber54)
        sw15.WriteLine(fstr54)

        ' Row 37, with code 13g.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber55() As String = New String() {DATA_NUMBER, "D=", "13g", "○JGMA簡易規格  表示  歯面強さ", "", "", "", FACE_VIEW1, FACE_VIEW2, FACE_VIEW3, FACE_VIEW4, FACE_VIEW5, FACE_VIEW_EX, FACE_VIEW6, FACE_VIEW7,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        Dim fstr55 As String = String.Join(",", data_namber55)
        sw15.WriteLine(fstr55)


        ' JGMA bending group from this screen. NAMBER01, NAMBER02 and NAMBER05 feed the 15a row.
        ' NAMBER03, NAMBER04, NAMBER06 and NAMBER027 are not reassigned and are not used in the
        ' 15a or 15b rows.
        NAMBER01 = Instance.TextBox1.Text
        NAMBER02 = Instance.TextBox90.Text
        NAMBER05 = Instance.TextBox20.Text
        NAMBER07 = Instance.TextBox54.Text
        NAMBER08 = Instance.TextBox84.Text
        NAMBER09 = Instance.TextBox33.Text
        NAMBER010 = Instance.TextBox83.Text
        NAMBER011 = Instance.TextBox60.Text
        NAMBER012 = Instance.TextBox81.Text
        NAMBER013 = Instance.TextBox59.Text
        NAMBER014 = Instance.TextBox80.Text
        NAMBER015 = Instance.TextBox3.Text
        NAMBER016 = Instance.TextBox89.Text
        NAMBER017 = Instance.TextBox5.Text
        NAMBER018 = Instance.TextBox88.Text
        NAMBER019 = Instance.TextBox8.Text
        NAMBER020 = Instance.TextBox96.Text
        NAMBER021 = Instance.TextBox7.Text
        NAMBER022 = Instance.TextBox95.Text
        NAMBER023 = Instance.TextBox9.Text
        NAMBER024 = Instance.TextBox94.Text
        NAMBER025 = Instance.TextBox13.Text
        NAMBER026 = Instance.TextBox93.Text
        NAMBER028 = Instance.TextBox164.Text
        NAMBER029 = Instance.TextBox163.Text

        ' All seven bending judgement slots are refilled for the 15c row.
        BEND_JUDGE1 = 解析強度.Instance.TextBox55.Text
        BEND_JUDGE2 = 解析強度.Instance.TextBox57.Text
        BEND_JUDGE3 = 解析強度.Instance.TextBox60.Text
        BEND_JUDGE4 = 解析強度.Instance.TextBox65.Text
        BEND_JUDGE5 = 解析強度.Instance.TextBox67.Text
        BEND_JUDGE6 = 解析強度.Instance.TextBox105.Text
        BEND_JUDGE7 = 解析強度.Instance.TextBox107.Text
        ' These eight texts fill fields 15 to 22 of the 15c row. The surface group overwrites all
        ' eight before the 17c row is written.
        NAMBER54 = 解析強度.Instance.TextBox139.Text
        NAMBER53 = 解析強度.Instance.TextBox140.Text
        NAMBER26 = 解析強度.Instance.TextBox138.Text
        NAMBER52 = 解析強度.Instance.TextBox165.Text
        NAMBER27 = 解析強度.Instance.TextBox136.Text
        NAMBER28 = 解析強度.Instance.TextBox137.Text
        NAMBER78 = 解析強度.Instance.TextBox134.Text
        NAMBER37 = 解析強度.Instance.TextBox135.Text
        BEND_VIEW1 = 解析強度.Instance.TextBox5.Text
        BEND_VIEW2 = 解析強度.Instance.TextBox30.Text
        BEND_VIEW3 = 解析強度.Instance.TextBox7.Text
        BEND_VIEW4 = 解析強度.Instance.TextBox6.Text
        BEND_VIEW5 = 解析強度.Instance.TextBox29.Text
        BEND_VIEW_EX = 解析強度.Instance.TextBox93.Text
        BEND_VIEW6 = 解析強度.Instance.TextBox115.Text
        BEND_VIEW7 = 解析強度.Instance.TextBox129.Text
        ' These nine texts fill fields 16 to 24 of the 15d row, in the order NAMBER61, 62, 18, 70,
        ' 75, 71, 72, 76, 77.
        NAMBER61 = 解析強度.Instance.TextBox153.Text
        NAMBER62 = 解析強度.Instance.TextBox152.Text
        NAMBER18 = 解析強度.Instance.TextBox155.Text
        NAMBER70 = 解析強度.Instance.TextBox166.Text
        NAMBER75 = 解析強度.Instance.TextBox156.Text
        NAMBER71 = 解析強度.Instance.TextBox151.Text
        NAMBER72 = 解析強度.Instance.TextBox150.Text
        NAMBER76 = 解析強度.Instance.TextBox149.Text
        NAMBER77 = 解析強度.Instance.TextBox148.Text

        ' Row 38, with code 15a.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber56() As String = New String() {DATA_NUMBER, "D=", "15a", "○JGMA  曲げ強さ  許容応力", "", "", "", NAMBER01, NAMBER02, NAMBER05,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", ""}
        Dim fstr56 As String = String.Join(",", data_namber56)
        sw15.WriteLine(fstr56)

        ' Row 39, with code 15b.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Here each value sits at the field index equal to the number in its name: NAMBER07 at
        ' field 7 through NAMBER026 at field 26. Field 27 is empty, and NAMBER028 and
        ' NAMBER029 follow at 28 and 29.
        Dim data_namber57() As String = New String() {DATA_NUMBER, "D=", "15b", "○JGMA  曲げ強さ  係数", "", "", "", NAMBER07, NAMBER08, NAMBER09, NAMBER010, NAMBER011, NAMBER012, NAMBER013, NAMBER014, NAMBER015, NAMBER016, NAMBER017, NAMBER018, NAMBER019, NAMBER020, NAMBER021, NAMBER022, NAMBER023, NAMBER024, NAMBER025, NAMBER026, "", NAMBER028, NAMBER029,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", ""}
        Dim fstr57 As String = String.Join(",", data_namber57)
        sw15.WriteLine(fstr57)

        ' Row 40, with code 15c.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Judgements take fields 7 to 13, field 14 is empty, and eight more values follow at
        ' 15 to 22.
        Dim data_namber58() As String = New String() {DATA_NUMBER, "D=", "15c", "○JGMA  曲げ強さ  表示  判定一覧", "", "", "", BEND_JUDGE1, BEND_JUDGE2, BEND_JUDGE3, BEND_JUDGE4, BEND_JUDGE5, BEND_JUDGE6, BEND_JUDGE7, "", NAMBER54, NAMBER53, NAMBER26, NAMBER52, NAMBER27, NAMBER28, NAMBER78, NAMBER37,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        Dim fstr58 As String = String.Join(",", data_namber58)
        sw15.WriteLine(fstr58)

        ' Row 41, with code 15d.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Display values take fields 7 to 14, field 15 is empty, and nine more values follow
        ' at 16 to 24.
        Dim data_namber59() As String = New String() {DATA_NUMBER, "D=", "15d", "○JGMA  曲げ強さ  表示", "", "", "", BEND_VIEW1, BEND_VIEW2, BEND_VIEW3, BEND_VIEW4, BEND_VIEW5, BEND_VIEW_EX, BEND_VIEW6, BEND_VIEW7, "", NAMBER61, NAMBER62, NAMBER18, NAMBER70, NAMBER75, NAMBER71, NAMBER72, NAMBER76, NAMBER77,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        Dim fstr59 As String = String.Join(",", data_namber59)
        sw15.WriteLine(fstr59)


        ' JGMA surface group. NAMBER01 to NAMBER03 feed the 17a row, and NAMBER07 to NAMBER038
        ' plus NAMBER040 to NAMBER045 feed the 17b row. NAMBER039 still holds a JSME display text,
        ' so field 39 of the 17b row is left empty.
        NAMBER01 = Instance.TextBox39.Text
        NAMBER02 = Instance.TextBox101.Text
        NAMBER03 = Instance.TextBox22.Text
        NAMBER07 = Instance.TextBox12.Text
        NAMBER08 = Instance.TextBox97.Text
        NAMBER09 = Instance.TextBox15.Text
        NAMBER010 = Instance.TextBox107.Text
        NAMBER011 = Instance.TextBox11.Text
        NAMBER012 = Instance.TextBox105.Text
        NAMBER013 = Instance.TextBox14.Text
        NAMBER014 = Instance.TextBox106.Text
        NAMBER015 = Instance.TextBox4.Text
        NAMBER016 = Instance.TextBox104.Text
        NAMBER017 = Instance.TextBox26.Text
        NAMBER018 = Instance.TextBox91.Text
        NAMBER019 = Instance.TextBox40.Text
        NAMBER020 = Instance.TextBox102.Text
        NAMBER021 = Instance.TextBox21.Text
        NAMBER022 = Instance.TextBox118.Text
        NAMBER023 = Instance.TextBox25.Text
        NAMBER024 = Instance.TextBox110.Text
        NAMBER025 = Instance.TextBox19.Text
        NAMBER026 = Instance.TextBox117.Text
        NAMBER027 = Instance.TextBox18.Text
        NAMBER028 = Instance.TextBox116.Text
        NAMBER029 = Instance.TextBox17.Text
        NAMBER030 = Instance.TextBox115.Text
        NAMBER031 = Instance.TextBox16.Text
        NAMBER032 = Instance.TextBox114.Text
        NAMBER033 = Instance.TextBox36.Text
        NAMBER034 = Instance.TextBox112.Text
        NAMBER035 = Instance.TextBox37.Text
        NAMBER036 = Instance.TextBox111.Text
        NAMBER037 = Instance.TextBox38.Text
        NAMBER038 = Instance.TextBox113.Text
        NAMBER040 = Instance.TextBox161.Text
        NAMBER041 = Instance.TextBox160.Text
        NAMBER042 = Instance.TextBox166.Text
        NAMBER043 = Instance.TextBox165.Text
        NAMBER044 = Instance.TextBox168.Text
        NAMBER045 = Instance.TextBox167.Text
        ' All seven surface judgement slots are refilled for the 17c row.
        FACE_JUDGE1 = 解析強度.Instance.TextBox56.Text
        FACE_JUDGE2 = 解析強度.Instance.TextBox58.Text
        FACE_JUDGE3 = 解析強度.Instance.TextBox59.Text
        FACE_JUDGE4 = 解析強度.Instance.TextBox66.Text
        FACE_JUDGE5 = 解析強度.Instance.TextBox68.Text
        FACE_JUDGE6 = 解析強度.Instance.TextBox106.Text
        FACE_JUDGE7 = 解析強度.Instance.TextBox108.Text
        ' The judgement extras and display extras are read again from the surface-strength
        ' boxes, replacing the bending values already written to the 15c and 15d rows.
        NAMBER54 = 解析強度.Instance.TextBox146.Text
        NAMBER53 = 解析強度.Instance.TextBox147.Text
        NAMBER26 = 解析強度.Instance.TextBox167.Text
        NAMBER52 = 解析強度.Instance.TextBox145.Text
        NAMBER27 = 解析強度.Instance.TextBox143.Text
        NAMBER28 = 解析強度.Instance.TextBox144.Text
        NAMBER78 = 解析強度.Instance.TextBox141.Text
        NAMBER37 = 解析強度.Instance.TextBox142.Text
        FACE_VIEW1 = 解析強度.Instance.TextBox2.Text
        FACE_VIEW2 = 解析強度.Instance.TextBox32.Text
        FACE_VIEW3 = 解析強度.Instance.TextBox4.Text
        FACE_VIEW4 = 解析強度.Instance.TextBox3.Text
        FACE_VIEW5 = 解析強度.Instance.TextBox31.Text
        FACE_VIEW_EX = 解析強度.Instance.TextBox94.Text
        FACE_VIEW6 = 解析強度.Instance.TextBox116.Text
        FACE_VIEW7 = 解析強度.Instance.TextBox130.Text
        ' These nine extras replace the bending display extras and fill fields 16 to 24 of the 17d
        ' row.
        NAMBER61 = 解析強度.Instance.TextBox162.Text
        NAMBER62 = 解析強度.Instance.TextBox161.Text
        NAMBER18 = 解析強度.Instance.TextBox164.Text
        NAMBER70 = 解析強度.Instance.TextBox168.Text
        NAMBER75 = 解析強度.Instance.TextBox163.Text
        NAMBER71 = 解析強度.Instance.TextBox158.Text
        NAMBER72 = 解析強度.Instance.TextBox160.Text
        NAMBER76 = 解析強度.Instance.TextBox159.Text
        NAMBER77 = 解析強度.Instance.TextBox157.Text

        ' Row 42, with code 17a.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber60() As String = New String() {DATA_NUMBER, "D=", "17a", "○JGMA  歯面強さ  許容応力", "", "", "", NAMBER01, NAMBER02, NAMBER03,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", ""}
        Dim fstr60 As String = String.Join(",", data_namber60)
        sw15.WriteLine(fstr60)

        ' Row 43, with code 17b, the row with the most values.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Same index rule as the 15b row: NAMBER07 at field 7 through NAMBER038 at field 38,
        ' field 39 empty, then NAMBER040 to NAMBER045 at 40 to 45.
        Dim data_namber61() As String = New String() {DATA_NUMBER, "D=", "17b", "○JGMA  歯面強さ  係数", "", "", "",
            NAMBER07, NAMBER08, NAMBER09, NAMBER010, NAMBER011, NAMBER012, NAMBER013, NAMBER014, NAMBER015, NAMBER016,
            NAMBER017, NAMBER018, NAMBER019, NAMBER020, NAMBER021, NAMBER022, NAMBER023, NAMBER024, NAMBER025, NAMBER026,
            NAMBER027, NAMBER028, NAMBER029, NAMBER030, NAMBER031, NAMBER032, NAMBER033, NAMBER034, NAMBER035, NAMBER036,
            NAMBER037, NAMBER038, "", NAMBER040, NAMBER041, NAMBER042, NAMBER043, NAMBER044, NAMBER045,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", ""}
        Dim fstr61 As String = String.Join(",", data_namber61)
        sw15.WriteLine(fstr61)

        ' Row 44, with code 17c.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Same field layout as the 15c row, filled with the surface-strength values.
        Dim data_namber62() As String = New String() {DATA_NUMBER, "D=", "17c", "○JGMA  歯面強さ  表示  判定一覧", "", "", "", FACE_JUDGE1, FACE_JUDGE2, FACE_JUDGE3, FACE_JUDGE4, FACE_JUDGE5, FACE_JUDGE6, FACE_JUDGE7, "", NAMBER54, NAMBER53, NAMBER26, NAMBER52, NAMBER27, NAMBER28, NAMBER78, NAMBER37,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        Dim fstr62 As String = String.Join(",", data_namber62)
        sw15.WriteLine(fstr62)

        ' Row 45, with code 17d, the last section row.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Same field layout as the 15d row, filled with the surface-strength values.
        Dim data_namber63() As String = New String() {DATA_NUMBER, "D=", "17d", "○JGMA  歯面強さ  表示", "", "", "", FACE_VIEW1, FACE_VIEW2, FACE_VIEW3, FACE_VIEW4, FACE_VIEW5, FACE_VIEW_EX, FACE_VIEW6, FACE_VIEW7, "", NAMBER61, NAMBER62, NAMBER18, NAMBER70, NAMBER75, NAMBER71, NAMBER72, NAMBER76, NAMBER77,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", ""}
        Dim fstr63 As String = String.Join(",", data_namber63)
        sw15.WriteLine(fstr63)

        ' Row 46.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Blank row with code 0, like rows 1, 3 and 5.
        Dim data_namber64() As String = New String() {DATA_NUMBER, "D=", 0,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        Dim fstr64 As String = String.Join(",", data_namber64)
        sw15.WriteLine(fstr64)

        ' Row 47.
        DATA_NUMBER = DATA_NUMBER + 1
        ' Code 9 with the label ☆終了 closes the section list. In a full save it is row 47,
        ' followed by one blank row, 48.
        Dim data_namber65() As String = New String() {DATA_NUMBER, "D=", 9, "☆終了",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""}
        ' The Integer 9 is stored as the text "9", so the closing row's code field reads 9.
        Dim fstr65 As String = String.Join(",", data_namber65)
        sw15.WriteLine(fstr65)

        ' Row 48, the final blank row with code 0.
        DATA_NUMBER = DATA_NUMBER + 1
        Dim data_namber66() As String = New String() {DATA_NUMBER, "D=", 0,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""}
        Dim fstr66 As String = String.Join(",", data_namber66)
        sw15.WriteLine(fstr66)

        ' Close flushes the buffered rows to disk and releases the file, so it must come after
        ' the last WriteLine.
        sw15.Close()

        ' The settings screen is shown and raised only after the file is closed.
        Instance.Show()
        ' Show makes the settings form visible if it was hidden, and BringToFront places it above
        ' the application's other windows once saving is done.
        Instance.BringToFront()

    End Sub


End Class
