Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole load in one pass. It picks a file, chooses a reader from the header line and
    ''' collects every value into the locals declared below. It then writes them into the shared
    ''' form instances, rebuilds the file listing, runs the design recomputation and finally checks
    ''' that exactly three basic check boxes are ticked. Nothing is kept between calls, so every
    ''' value comes either from the chosen file or from the controls' current state.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' Counts the ticked boxes among CheckBox1 to CheckBox5 on the basic design form at the
        ' very end. Only a total of 3 avoids the forced reset that follows the count.
        Dim ソート最大 As Double
        ' Declared as String but used as a number. The positional reader increments it, and the
        ' record readers overwrite it with field 0 of each line. Comparisons such as = 3 convert
        ' the text to a number, so a record number written as "03" still matches 3, while
        ' non-numeric text in field 0 makes the comparison throw.
        Dim データカウント As String
        ' ファイル読込開発用 names the reader that was chosen, and later code tests it only for "平歯車全".
        ' 追加19 and 追加20 stay Nothing unless the header carries those exact markers in fields 1 and
        ' 2.
        Dim ファイル読込開発用, 追加19, 追加20 As String
        ' Filled from record 3 fields 1 and 2 by the two record readers. The positional reader
        ' sets them to 90 and 20 instead.
        Dim 軸角, 歯直角圧力角 As Double
        ' Locals start at 0 or Nothing on every call. A record missing from the file therefore
        ' shows up on screen as 0, or as an empty text box for the String fields.
        Dim 基本欄3, 基本欄4, 基本欄5, 基本欄6, 基本欄7, 基本欄8, 基本欄9, 基本欄10, 基本欄11, 基本欄12, 基本欄13, 基本欄14, 基本欄15, 基本欄16, 基本欄17, 基本欄18, 基本欄19, 基本欄20, 基本欄31, 基本欄32, 基本欄47 As Double
        ' Check flags for CheckBox1, CheckBox2, CheckBox4 and CheckBox5 of the basic design form,
        ' from record 4 fields 1 to 4. There is no flag for CheckBox3, so that box keeps its state
        ' through a load and still counts in the final tally.
        Dim 基本チェック1, 基本チェック2, 基本チェック4, 基本チェック5 As Double
        ' ホーム区分1 and ホーム区分2 come from record 5 fields 1 and 2. ホーム区分3 and ホーム区分4 come from record
        ' 11 fields 3 and 4, although all four end up on the home form.
        Dim ホーム区分1, ホーム区分2, ホーム区分3, ホーム区分4 As Integer
        ' Check flags for HomeDetailSettingsForm, read from record 5 with CDbl. Because they stay
        ' Double, only a value of exactly 1 ticks the box, so "0.9" or "1.1" clears it.
        Dim 詳細Ⅰチェック1, 詳細Ⅰチェック2, 詳細Ⅰチェック3, 詳細Ⅰチェック4, 詳細Ⅰチェック5, 詳細Ⅰチェック6, 詳細Ⅰチェック7, 詳細Ⅰチェック8, 詳細Ⅰチェック9, 詳細Ⅰチェック10, 詳細Ⅰチェック11, 詳細Ⅰチェック12, 詳細Ⅰチェック13, 詳細Ⅰチェック15, 詳細Ⅰチェック16, 詳細Ⅰチェック17, 詳細Ⅰチェック18, 詳細Ⅰチェック19, 詳細Ⅰチェック20, 詳細Ⅰチェック21, 詳細Ⅰチェック22, 詳細Ⅰチェック24, 詳細Ⅰチェック30, 詳細Ⅰチェック32, 詳細Ⅰチェック33, 詳細Ⅰチェック41, 詳細Ⅰチェック43, 詳細Ⅰチェック44, 詳細Ⅰチェック52, 詳細Ⅰチェック54, 詳細Ⅰチェック55 As Double
        ' These three flags come from record 13 through CInt, so they are rounded before the test.
        ' For example, "0.6" becomes 1 and ticks its box, unlike the Double flags on the line
        ' above.
        Dim 詳細Ⅰチェック25, 詳細Ⅰチェック26, 詳細Ⅰチェック27 As Integer
        ' Radio codes for HomeDetailSettingsForm. 区分1 to 区分3 come from record 5 fields 28 to 30,
        ' and 区分4 from field 35.
        Dim 詳細Ⅰ区分1, 詳細Ⅰ区分2, 詳細Ⅰ区分3, 詳細Ⅰ区分4 As Integer
        ' These are String because record 15 stores them as raw text.
        Dim 詳細Ⅰ区分5, 詳細Ⅰ区分6, 詳細Ⅰ欄79, 詳細Ⅰ欄81, 詳細Ⅰ欄82, 詳細Ⅰ欄89 As String
        ' Integer radio codes for HomeDetailSettings2Form. 区分1 to 区分9 come from record 6 and 区分12
        ' from record 14. All pass through CInt, so "1.5" rounds to 2 and "2.5" also rounds to 2,
        ' both selecting the code-2 button.
        Dim 詳細Ⅱ区分1, 詳細Ⅱ区分2, 詳細Ⅱ区分3, 詳細Ⅱ区分4, 詳細Ⅱ区分5, 詳細Ⅱ区分6, 詳細Ⅱ区分7, 詳細Ⅱ区分8, 詳細Ⅱ区分9, 詳細Ⅱ区分12 As Integer
        ' Double radio codes from record 14. Unlike the Integer codes they are compared unrounded,
        ' so a stored 1.5 matches no code and leaves its group as it was.
        Dim 詳細Ⅱ区分10, 詳細Ⅱ区分11, 詳細Ⅱ区分13, 詳細Ⅱ区分14, 詳細Ⅱ区分15 As Double
        ' Text radio codes from record 15 fields 7 and 8. They are compared with numbers only when
        ' the 追加20 marker is present.
        Dim 詳細Ⅱ区分16, 詳細Ⅱ区分17 As String
        ' Integer check flags from record 6 via CInt. A stored "0.6" therefore rounds to 1 and
        ' ticks the box.
        Dim 詳細Ⅱチェック2, 詳細Ⅱチェック3, 詳細Ⅱチェック4, 詳細Ⅱチェック5, 詳細Ⅱチェック6 As Integer
        ' Double check flags that need an exact 1. チェック1 comes from record 6 field 9, and チェック7
        ' and チェック8 come from record 14 fields 3 and 9.
        Dim 詳細Ⅱチェック1, 詳細Ⅱチェック7, 詳細Ⅱチェック8 As Double
        ' Double values for HomeDetailSettings2Form text boxes. 欄1 to 欄5 and 欄8 come from record
        ' 6, and the rest come from record 14.
        Dim 詳細Ⅱ欄1, 詳細Ⅱ欄2, 詳細Ⅱ欄3, 詳細Ⅱ欄4, 詳細Ⅱ欄5, 詳細Ⅱ欄8, 詳細Ⅱ欄17, 詳細Ⅱ欄19, 詳細Ⅱ欄20, 詳細Ⅱ欄21, 詳細Ⅱ欄22, 詳細Ⅱ欄23, 詳細Ⅱ欄24, 詳細Ⅱ欄25 As Double
        ' Integer values from record 6 fields 24 to 26. CInt removes any fraction before display,
        ' so "12.5" shows as 12 and "13.5" as 14.
        Dim 詳細Ⅱ欄9, 詳細Ⅱ欄10, 詳細Ⅱ欄12 As Integer
        ' Raw text from record 15 fields 9 to 27, copied into HomeDetailSettings2Form text boxes
        ' unchanged.
        Dim 詳細Ⅱ欄18, 詳細Ⅱ欄75, 詳細Ⅱ欄78, 詳細Ⅱ欄79, 詳細Ⅱ欄83, 詳細Ⅱ欄84, 詳細Ⅱ欄86, 詳細Ⅱ欄87, 詳細Ⅱ欄88, 詳細Ⅱ欄163, 詳細Ⅱ欄165, 詳細Ⅱ欄166, 詳細Ⅱ欄167, 詳細Ⅱ欄168, 詳細Ⅱ欄169, 詳細Ⅱ欄187, 詳細Ⅱ欄188, 詳細Ⅱ欄193, 詳細Ⅱ欄194 As String
        ' Codes and values for HomeDetailSettingsForm2 from record 8. 欄11 and 欄12 are whole
        ' numbers after CInt, so their text boxes never show a fraction.
        Dim 詳細Ⅲ区分1, 詳細Ⅲ区分2, 詳細Ⅲ区分3, 詳細Ⅲ区分4, 詳細Ⅲ区分5, 詳細Ⅲ区分6, 詳細Ⅲ区分7, 詳細Ⅲ欄11, 詳細Ⅲ欄12 As Integer
        ' Record 15 field 28, kept as text and compared as a number only under the 追加20 marker.
        Dim 詳細Ⅲ区分8 As String
        ' Radio codes for the 設定歯車設定 form, from record 9 fields 1 to 5.
        Dim 歯車区分1, 歯車区分2, 歯車区分3, 歯車区分4, 歯車区分5 As Integer
        ' Radio codes for 設定表示設定, from record 11 fields 1, 2, 5, 7, 13, 17 and 18.
        Dim 表示区分1, 表示区分2, 表示区分3, 表示区分4, 表示区分5, 表示区分6, 表示区分7 As Integer
        ' Double values for the 設定表示設定 text boxes. Most come from record 11. Record 12 supplies
        ' twelve of them: 15, 19 to 23, 25, 26, 29, 30, 32 and 33.
        Dim 表示欄1, 表示欄2, 表示欄3, 表示欄4, 表示欄5, 表示欄6, 表示欄7, 表示欄8, 表示欄9, 表示欄13, 表示欄14, 表示欄15, 表示欄16, 表示欄17, 表示欄18, 表示欄19, 表示欄20, 表示欄21, 表示欄22, 表示欄23, 表示欄24, 表示欄25, 表示欄26, 表示欄27, 表示欄28, 表示欄29, 表示欄30, 表示欄31, 表示欄32, 表示欄33, 表示欄34, 表示欄35, 表示欄36, 表示欄37, 表示欄38, 表示欄39, 表示欄40, 表示欄41, 表示欄42, 表示欄43, 表示欄44 As Double
        ' Angles from record 11 fields 15 and 16. They are shown in TextBox12 and TextBox11 only
        ' after conversion to degrees.
        Dim 表示角1, 表示角2 As Double
        ' Figure radio codes from record 13 fields 4, 7, 9 and 11.
        Dim 解析図区分1, 解析図区分2, 解析図区分3, 解析図区分4 As Integer
        ' Figure values from record 13 fields 5, 6, 8, 10 and 12. 解析図欄1 and 解析図欄3 both belong to
        ' the first figure group.
        Dim 解析図欄1, 解析図欄3, 解析図欄5, 解析図欄7, 解析図欄9 As Double
        ' Record 13 fields 13 to 16, which hold two characteristic-figure values and two animation
        ' values.
        Dim 特性図欄5, 特性図欄6, 動画欄3, 動画欄4 As Double

        ' When RadioButton9 is unchecked and TextBox3 holds "a", nothing is opened or changed. The
        ' jump also skips the checkbox reset at the end.
        If RadioButton9.Checked = False Then
            ' The early exit needs both conditions. With RadioButton9 checked, the text box is not
            ' consulted at all.
            If TextBox3.Text = "a" Then GoTo L7
        End If
        ' Used only to build the dialog's starting folder.
        Dim ファイル名 As String
        ' The design form is brought forward on TabPage2 before the dialog opens, so it stays on
        ' that tab even if the dialog is cancelled.
        Dim openFileDialog1 As New OpenFileDialog()
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
        設計基本諸元設計.Instance.TabControl1.SelectedTab = 設計基本諸元設計.Instance.TabPage2
        ファイル名 = GetExeAppPath() + "\User\基本諸元データ"
        ' The dialog opens in User\基本諸元データ below the folder that GetExeAppPath returns.
        openFileDialog1.InitialDirectory = ファイル名
        ' .txt is the first and default filter. The second filter allows any file, but the content
        ' must still match one of the three formats.
        openFileDialog1.Filter =
            "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
        ' Cancelling skips all reading and filling, but not the checkbox count that follows.
        If openFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim p() As Double
            ' Full path returned by the dialog, which the reader below opens.
            Dim ファイルパス As String
            ファイルパス = openFileDialog1.FileName
            Dim 定数文字 As Font     '文字列の書体と大きさのセット
            ' Holds up to 50 fields of the current line. The record readers copy all 50 on every
            ' line, which is why each line in those formats must reach index 49.
            Dim 項目0, 項目1, 項目2, 項目3, 項目4, 項目5, 項目6, 項目7, 項目8, 項目9, 項目10, 項目11, 項目12, 項目13, 項目14, 項目15, 項目16, 項目17, 項目18, 項目19, 項目20, 項目21, 項目22, 項目23, 項目24, 項目25, 項目26, 項目27, 項目28, 項目29, 項目30, 項目31, 項目32, 項目33, 項目34, 項目35, 項目36, 項目37, 項目38, 項目39, 項目40, 項目41, 項目42, 項目43, 項目44, 項目45, 項目46, 項目47, 項目48, 項目49, lineData As String
            Dim enc As System.Text.Encoding
            ' The file is decoded as Shift_JIS. A file in another encoding garbles the Japanese
            ' header names and the record 15 text, so none of the three formats is recognised by
            ' name and L1 is used.
            enc = System.Text.Encoding.GetEncoding("Shift_JIS")
            ' The reader is opened before the Try. A failure to open the file therefore leaves the
            ' method without reaching the Finally, but once inside the Try the Finally closes the
            ' reader on every path.
            Dim objReader As System.IO.StreamReader
            ' Field values are converted with CDbl and CInt, and written back with CStr. All of
            ' these follow the current culture's number format, so the decimal separator in the
            ' file must match it.
            objReader = New System.IO.StreamReader(ファイルパス, enc)
            ' The Try has no Catch, so a conversion or index error in any reader leaves the
            ' handler after the Finally closes the file. All three readers only fill locals and
            ' reach the form writes at L6 after the whole file is read. A read error therefore
            ' leaves the forms as they were, except that the design form is already shown on
            ' TabPage2.
            Try
            ' Header fields only. Each data loop splits its lines into its own array.
            Dim value() As String
            ' Read from record 3 field 11, but set to 0 at L6 before it is displayed.
            Dim 基本欄33 As Double
            ' Used only to convert the two display angles from radians to degrees.
            Dim 円周率 As Double = 3.14159265358979
            ' Receives record 3 field 10. The value is still converted, so the field must be
            ' numeric, but it is never shown.
            Dim 基本予備 As Double
            ' Spare slots for record 9 field 6 and record 6 fields 20 and 21. They go through
            ' CInt, so non-numeric text in these otherwise unused fields still throws.
            Dim 歯車予備, 詳細Ⅱ予備1, 詳細Ⅱ予備2 As Integer

            データカウント = データカウント + 1
            ' Reads the header. The increment just before it turns the empty counter into 1, so in
            ' the positional reader the counter equals the line number in the file. An empty file
            ' returns Nothing here, which splits into a single empty field and fails the
            ' three-field rule below.
            lineData = objReader.ReadLine()
            ' The header line must have at least three comma-separated fields, or value(1) or
            ' value(2) throws before any format is chosen.
            value = Split(lineData, ",")
            項目0 = value(0)
            項目1 = value(1)
            項目2 = value(2)
            ' The marker must fill the whole of field 1. Extra spaces around it count as no
            ' marker, and record 14 is then not applied.
            If 項目1 = "追加19" Then 追加19 = "追加19"
            ' The same exact-match rule applies to field 2, which controls whether record 15 is
            ' applied.
            If 項目2 = "追加20" Then 追加20 = "追加20"

            ' An empty field 0 marks the older one-value-per-line layout. The name set here is
            ' never 平歯車全, so only the basic design form is filled, and the 追加 markers, which are
            ' consulted only in the 平歯車全 branches, have no effect.
            If 項目0 = "" Then ファイル読込開発用 = "開発用 旧データ"
            If 項目0 = "" Then GoTo L1

            ' 歯車データ３ files are read by record number, as at L3.
            If 項目0 = "歯車データ３" Then ファイル読込開発用 = "歯車データ３"
            ' A 歯車データ３ header never reaches the full reader, whatever the radio buttons say.
            If 項目0 = "歯車データ３" Then GoTo L3

            ' A 平歯車全 file is read in full only while RadioButton2 is checked. With RadioButton2
            ' cleared, the file is read as 歯車データ３, so only records 3 and 4 are applied and the
            ' other screens are left as they were.
            If 項目0 = "平歯車全" Then
                If RadioButton2.Checked = False Then
                    ファイル読込開発用 = "歯車データ３"
                    ' The format name is changed as well, so every later 平歯車全 test fails for this
                    ' file. The file listing is not rebuilt either, because that also needs
                    ' RadioButton2 checked.
                    GoTo L3
                End If
                If 項目0 = "平歯車全" Then ファイル読込開発用 = "平歯車全"
                ' Reached only with RadioButton2 checked, which the listing at the end also
                ' requires. A file read by the full reader therefore always gets its full listing
                ' rebuilt.
                If 項目0 = "平歯車全" Then GoTo L5
            End If
            ' A header whose field 0 matches none of the three names falls through to the
            ' positional L1 reader, the same as an empty field 0.
            GoTo L1

' The positional reader takes one value per line from field 0 and chooses it by line position.
' Every line not named below is read and discarded.
L1:
            ' Each loop reads until Peek reports the end of the stream. An empty last line still
            ' gets split, so in L3 and L5 it must have 50 fields too.
            Do While objReader.Peek() > -1
                データカウント = データカウント + 1
                ' Lines without commas are fine here, since only field 0 is used.
                Dim lineData1 As String = objReader.ReadLine()
                ' An empty line splits into one empty field. CDbl of that field throws, but only
                ' when the empty line falls at one of the positions used below.
                Dim value1() As String = Split(lineData1, ",")
                項目0 = value1(0)

                軸角 = 90
                歯直角圧力角 = 20
                ' The 48th, 49th and 51st lines of the file fill TextBox4, TextBox5 and TextBox3.
                ' A file shorter than 48 lines leaves all three at 0.
                If データカウント = 48 Then 基本欄4 = CDbl(項目0)
                If データカウント = 49 Then 基本欄5 = CDbl(項目0)
                ' 基本欄19 is recomputed on every line, so its final value uses the last 基本欄3 and
                ' 基本欄5. For example, 30 on the 49th line and 2 on the 51st give 60 in TextBox19.
                ' With fewer than 51 lines, 基本欄3 stays 0 and so does the product.
                If データカウント = 51 Then 基本欄3 = CDbl(項目0)
                基本欄19 = 基本欄3 * 基本欄5
                ' The 53rd line goes to TextBox8, and the 52nd and 54th are skipped.
                If データカウント = 53 Then 基本欄8 = CDbl(項目0)
                基本欄47 = 0
                ' 基本欄20 on the next line is recomputed the same way from the latest 基本欄6. For
                ' example, 基本欄6 = 20 gives 70. 軸角 and 歯直角圧力角 are fixed at 90 and 20 for this
                ' format because the file does not store them.
                If データカウント = 55 Then 基本欄6 = CDbl(項目0)
                基本欄20 = 90 - 基本欄6
                基本欄33 = 0
                If データカウント = 202 Then 基本欄7 = CDbl(項目0)
                基本欄32 = 0
                基本欄31 = 0
                ' The 203rd and 204th lines feed TextBox11 and TextBox10.
                If データカウント = 203 Then 基本欄11 = CDbl(項目0)
                If データカウント = 204 Then 基本欄10 = CDbl(項目0)
                If データカウント = 208 Then 基本欄16 = CDbl(項目0)
                If データカウント = 209 Then 基本欄15 = CDbl(項目0)
                If データカウント = 210 Then 基本欄9 = CDbl(項目0)
                If データカウント = 211 Then 基本欄12 = CDbl(項目0)
                If データカウント = 212 Then 基本欄14 = CDbl(項目0)
                If データカウント = 213 Then 基本欄13 = CDbl(項目0)
                If データカウント = 214 Then 基本欄18 = CDbl(項目0)
                If データカウント = 215 Then 基本欄17 = CDbl(項目0)
            Loop
            ' Skips the other two readers, so L6 writes only what this loop collected.
            GoTo L6

' Records are matched by the number in field 0, not by position, so they may appear in any order.
' When two lines share a number, the later one overwrites the earlier values.
L3:
            ' The 歯車データ３ reader uses only records 3 and 4. Records 5 and above are parsed for
            ' their field count but otherwise ignored.
            Do While objReader.Peek() > -1
                データカウント = データカウント + 1
                ' Every line here, whatever its record number, needs at least 50 fields, because
                ' all 50 are copied before the number is checked.
                Dim lineData2 As String = objReader.ReadLine()
                Dim value2() As String = Split(lineData2, ",")
                項目0 = value2(0)
                項目1 = value2(1)
                項目2 = value2(2)
                項目3 = value2(3)
                項目4 = value2(4)
                項目5 = value2(5)
                項目6 = value2(6)
                項目7 = value2(7)
                項目8 = value2(8)
                項目9 = value2(9)
                項目10 = value2(10)
                項目11 = value2(11)
                項目12 = value2(12)
                項目13 = value2(13)
                項目14 = value2(14)
                項目15 = value2(15)
                項目16 = value2(16)
                項目17 = value2(17)
                項目18 = value2(18)
                項目19 = value2(19)
                項目20 = value2(20)
                項目21 = value2(21)
                項目22 = value2(22)
                項目23 = value2(23)
                項目24 = value2(24)
                項目25 = value2(25)
                項目26 = value2(26)
                項目27 = value2(27)
                項目28 = value2(28)
                項目29 = value2(29)
                項目30 = value2(30)
                項目31 = value2(31)
                項目32 = value2(32)
                項目33 = value2(33)
                項目34 = value2(34)
                項目35 = value2(35)
                項目36 = value2(36)
                項目37 = value2(37)
                項目38 = value2(38)
                項目39 = value2(39)
                項目40 = value2(40)
                項目41 = value2(41)
                項目42 = value2(42)
                項目43 = value2(43)
                項目44 = value2(44)
                項目45 = value2(45)
                項目46 = value2(46)
                項目47 = value2(47)
                項目48 = value2(48)
                項目49 = value2(49)

                データカウント = 項目0
                ' Record 3 holds the basic design values in fixed field order, fields 1 to 25.
                ' Field 10 goes into 基本予備 and is never shown. Reordering these fields would swap
                ' values between text boxes without any error.
                If データカウント = 3 Then
                    軸角 = CDbl(項目1)
                    歯直角圧力角 = CDbl(項目2)
                    基本欄3 = CDbl(項目3)
                    基本欄19 = CDbl(項目4)
                    基本欄4 = CDbl(項目5)
                    基本欄5 = CDbl(項目6)
                    基本欄47 = CDbl(項目7)
                    基本欄6 = CDbl(項目8)
                    基本欄20 = CDbl(項目9)
                    基本予備 = CDbl(項目10)
                    基本欄33 = CDbl(項目11)
                    基本欄7 = CDbl(項目12)
                    基本欄32 = CDbl(項目13)
                    基本欄31 = CDbl(項目14)
                    基本欄8 = CDbl(項目15)
                    基本欄11 = CDbl(項目16)
                    基本欄10 = CDbl(項目17)
                    基本欄9 = CDbl(項目18)
                    基本欄12 = CDbl(項目19)
                    基本欄16 = CDbl(項目20)
                    基本欄15 = CDbl(項目21)
                    基本欄14 = CDbl(項目22)
                    基本欄13 = CDbl(項目23)
                    基本欄18 = CDbl(項目24)
                    基本欄17 = CDbl(項目25)
                End If
                データカウント = 項目0
                ' Record 4 holds, in fields 1 to 4, the flags for CheckBox1, CheckBox2, CheckBox4
                ' and CheckBox5. The counter is reloaded from field 0 before each test, so one
                ' block cannot change which block matches next.
                If データカウント = 4 Then
                    基本チェック1 = CDbl(項目1)
                    基本チェック2 = CDbl(項目2)
                    基本チェック4 = CDbl(項目3)
                    基本チェック5 = CDbl(項目4)
                End If
            Loop
            ' Jumps past the full reader.
            GoTo L6

' Lines numbered 1, 2, 10 or above 15 are parsed for their fields and then dropped.
L5:
            ' The 平歯車全 reader uses records 3 to 15. The layouts of records 3 and 4 are the same as
            ' in the 歯車データ３ reader.
            Do While objReader.Peek() > -1
                データカウント = データカウント + 1
                ' Same 50-field requirement as in the 歯車データ３ reader.
                Dim lineData3 As String = objReader.ReadLine()
                Dim value3() As String = Split(lineData3, ",")
                項目0 = value3(0)
                項目1 = value3(1)
                項目2 = value3(2)
                項目3 = value3(3)
                項目4 = value3(4)
                項目5 = value3(5)
                項目6 = value3(6)
                項目7 = value3(7)
                項目8 = value3(8)
                項目9 = value3(9)
                項目10 = value3(10)
                項目11 = value3(11)
                項目12 = value3(12)
                項目13 = value3(13)
                項目14 = value3(14)
                項目15 = value3(15)
                項目16 = value3(16)
                項目17 = value3(17)
                項目18 = value3(18)
                項目19 = value3(19)
                項目20 = value3(20)
                項目21 = value3(21)
                項目22 = value3(22)
                項目23 = value3(23)
                項目24 = value3(24)
                項目25 = value3(25)
                項目26 = value3(26)
                項目27 = value3(27)
                項目28 = value3(28)
                項目29 = value3(29)
                項目30 = value3(30)
                項目31 = value3(31)
                項目32 = value3(32)
                項目33 = value3(33)
                項目34 = value3(34)
                項目35 = value3(35)
                項目36 = value3(36)
                項目37 = value3(37)
                項目38 = value3(38)
                項目39 = value3(39)
                項目40 = value3(40)
                項目41 = value3(41)
                項目42 = value3(42)
                項目43 = value3(43)
                項目44 = value3(44)
                項目45 = value3(45)
                項目46 = value3(46)
                項目47 = value3(47)
                項目48 = value3(48)
                項目49 = value3(49)

                データカウント = 項目0
                ' Record 3 has the same field order as in the 歯車データ３ reader.
                If データカウント = 3 Then
                    軸角 = CDbl(項目1)
                    歯直角圧力角 = CDbl(項目2)
                    基本欄3 = CDbl(項目3)
                    基本欄19 = CDbl(項目4)
                    基本欄4 = CDbl(項目5)
                    基本欄5 = CDbl(項目6)
                    基本欄47 = CDbl(項目7)
                    基本欄6 = CDbl(項目8)
                    基本欄20 = CDbl(項目9)
                    基本予備 = CDbl(項目10)
                    基本欄33 = CDbl(項目11)
                    基本欄7 = CDbl(項目12)
                    基本欄32 = CDbl(項目13)
                    基本欄31 = CDbl(項目14)
                    基本欄8 = CDbl(項目15)
                    基本欄11 = CDbl(項目16)
                    基本欄10 = CDbl(項目17)
                    基本欄9 = CDbl(項目18)
                    基本欄12 = CDbl(項目19)
                    基本欄16 = CDbl(項目20)
                    基本欄15 = CDbl(項目21)
                    基本欄14 = CDbl(項目22)
                    基本欄13 = CDbl(項目23)
                    基本欄18 = CDbl(項目24)
                    基本欄17 = CDbl(項目25)
                End If
                データカウント = 項目0
                ' Record 4 has the same four-flag layout as before.
                If データカウント = 4 Then
                    基本チェック1 = CDbl(項目1)
                    基本チェック2 = CDbl(項目2)
                    基本チェック4 = CDbl(項目3)
                    基本チェック5 = CDbl(項目4)
                End If
                データカウント = 項目0
                ' Record 5 feeds the home screen through fields 1 and 2 and HomeDetailSettingsForm
                ' through fields 3 to 35. The field order does not follow the check box numbers,
                ' so check the assignments below before editing a file by hand.
                If データカウント = 5 Then
                    ホーム区分1 = CInt(項目1)
                    ホーム区分2 = CInt(項目2)
                    詳細Ⅰチェック1 = CDbl(項目3)
                    詳細Ⅰチェック2 = CDbl(項目4)
                    詳細Ⅰチェック3 = CDbl(項目5)
                    詳細Ⅰチェック8 = CDbl(項目6)
                    詳細Ⅰチェック11 = CDbl(項目7)
                    詳細Ⅰチェック5 = CDbl(項目8)
                    詳細Ⅰチェック6 = CDbl(項目9)
                    詳細Ⅰチェック9 = CDbl(項目10)
                    詳細Ⅰチェック10 = CDbl(項目11)
                    詳細Ⅰチェック4 = CDbl(項目12)
                    詳細Ⅰチェック7 = CDbl(項目13)
                    詳細Ⅰチェック22 = CDbl(項目14)
                    詳細Ⅰチェック20 = CDbl(項目15)
                    詳細Ⅰチェック18 = CDbl(項目16)
                    詳細Ⅰチェック21 = CDbl(項目17)
                    詳細Ⅰチェック19 = CDbl(項目18)
                    詳細Ⅰチェック17 = CDbl(項目19)
                    詳細Ⅰチェック16 = CDbl(項目20)
                    詳細Ⅰチェック13 = CDbl(項目21)
                    詳細Ⅰチェック12 = CDbl(項目22)
                    詳細Ⅰチェック15 = CDbl(項目23)
                    詳細Ⅰチェック33 = CDbl(項目24)
                    詳細Ⅰチェック32 = CDbl(項目25)
                    詳細Ⅰチェック30 = CDbl(項目26)
                    詳細Ⅰチェック24 = CDbl(項目27)
                    詳細Ⅰ区分1 = CInt(項目28)
                    詳細Ⅰ区分2 = CInt(項目29)
                    詳細Ⅰ区分3 = CInt(項目30)
                    詳細Ⅰチェック44 = CDbl(項目31)
                    詳細Ⅰチェック43 = CDbl(項目32)
                    詳細Ⅰチェック41 = CDbl(項目33)
                    詳細Ⅰチェック55 = CDbl(項目32)
                    詳細Ⅰチェック54 = CDbl(項目33)
                    詳細Ⅰチェック52 = CDbl(項目34)
                    詳細Ⅰ区分4 = CInt(項目35)
                End If
                データカウント = 項目0
                ' CInt rounds halves to the nearest even number, so "2.5" in an integer field
                ' becomes 2 and "3.5" becomes 4. Fields 20 and 21 go into 詳細Ⅱ予備1 and 詳細Ⅱ予備2 and
                ' are not shown anywhere.
                If データカウント = 6 Then
                    詳細Ⅱ区分1 = CInt(項目1)
                    詳細Ⅱ区分2 = CInt(項目2)
                    詳細Ⅱチェック4 = CInt(項目3)
                    詳細Ⅱ欄3 = CDbl(項目4)
                    詳細Ⅱ欄1 = CDbl(項目5)
                    詳細Ⅱ区分3 = CInt(項目6)
                    詳細Ⅱ区分4 = CInt(項目7)
                    詳細Ⅱ区分5 = CInt(項目8)
                    詳細Ⅱチェック1 = CDbl(項目9)
                    詳細Ⅱ欄2 = CDbl(項目10)
                    詳細Ⅱ欄4 = CDbl(項目11)
                    詳細Ⅱ欄5 = CDbl(項目12)
                    詳細Ⅱ区分6 = CInt(項目13)
                    詳細Ⅱ区分7 = CInt(項目14)
                    詳細Ⅱチェック2 = CInt(項目15)
                    詳細Ⅱチェック3 = CInt(項目16)
                    詳細Ⅱチェック5 = CInt(項目17)
                    詳細Ⅱ欄8 = CDbl(項目18)
                    詳細Ⅱ区分8 = CInt(項目19)
                    詳細Ⅱ予備1 = CInt(項目20)
                    詳細Ⅱ予備2 = CInt(項目21)
                    詳細Ⅱ区分9 = CInt(項目22)
                    詳細Ⅱチェック6 = CInt(項目23)
                    詳細Ⅱ欄9 = CInt(項目24)
                    詳細Ⅱ欄10 = CInt(項目25)
                    詳細Ⅱ欄12 = CInt(項目26)
                End If
                データカウント = 項目0
                ' Record 7 carries no values that are used. It is still subject to the 50-field
                ' rule.
                If データカウント = 7 Then
                End If
                データカウント = 項目0
                ' Record 8 holds the detail III codes and the two numbers for TextBox11 and
                ' TextBox12 on HomeDetailSettingsForm2.
                If データカウント = 8 Then
                    詳細Ⅲ区分1 = CInt(項目1)
                    詳細Ⅲ区分2 = CInt(項目2)
                    詳細Ⅲ区分3 = CInt(項目3)
                    詳細Ⅲ区分4 = CInt(項目4)
                    詳細Ⅲ区分5 = CInt(項目5)
                    詳細Ⅲ区分6 = CInt(項目6)
                    詳細Ⅲ欄11 = CInt(項目7)
                    詳細Ⅲ区分7 = CInt(項目8)
                    詳細Ⅲ欄12 = CInt(項目9)
                End If
                データカウント = 項目0
                ' Record 9 holds the gear setting codes in fields 1 to 5. Field 6 goes into 歯車予備
                ' and is not shown.
                If データカウント = 9 Then
                    歯車区分1 = CInt(項目1)
                    歯車区分2 = CInt(項目2)
                    歯車区分3 = CInt(項目3)
                    歯車区分4 = CInt(項目4)
                    歯車区分5 = CInt(項目5)
                    歯車予備 = CInt(項目6)
                End If
                データカウント = 項目0
                ' Record 11 holds display settings in fields 1 to 40. Fields 3 and 4 belong to the
                ' home screen, not to the display screen.
                If データカウント = 11 Then
                    表示区分1 = CInt(項目1)
                    表示区分2 = CInt(項目2)
                    ホーム区分3 = CInt(項目3)
                    ホーム区分4 = CInt(項目4)
                    表示区分3 = CInt(項目5)
                    表示欄1 = CDbl(項目6)
                    表示区分4 = CInt(項目7)
                    表示欄7 = CDbl(項目8)
                    表示欄6 = CDbl(項目9)
                    表示欄9 = CDbl(項目10)
                    表示欄8 = CDbl(項目11)
                    表示欄13 = CDbl(項目12)
                    表示区分5 = CInt(項目13)
                    表示欄14 = CDbl(項目14)
                    表示角1 = CDbl(項目15)
                    表示角2 = CDbl(項目16)
                    表示区分6 = CInt(項目17)
                    表示区分7 = CInt(項目18)
                    表示欄36 = CDbl(項目19)
                    表示欄40 = CDbl(項目20)
                    表示欄39 = CDbl(項目21)
                    表示欄38 = CDbl(項目22)
                    表示欄37 = CDbl(項目23)
                    表示欄44 = CDbl(項目24)
                    表示欄41 = CDbl(項目25)
                    表示欄42 = CDbl(項目26)
                    表示欄43 = CDbl(項目27)
                    表示欄2 = CDbl(項目28)
                    表示欄3 = CDbl(項目29)
                    表示欄5 = CDbl(項目30)
                    表示欄4 = CDbl(項目31)
                    表示欄17 = CDbl(項目32)
                    表示欄24 = CDbl(項目33)
                    表示欄31 = CDbl(項目34)
                    表示欄18 = CDbl(項目35)
                    表示欄28 = CDbl(項目36)
                    表示欄35 = CDbl(項目37)
                    表示欄16 = CDbl(項目38)
                    表示欄27 = CDbl(項目39)
                    表示欄34 = CDbl(項目40)
                End If
                データカウント = 項目0
                ' Record 12 carries the remaining display text box values, fields 1 to 12.
                If データカウント = 12 Then
                    表示欄15 = CDbl(項目1)
                    表示欄26 = CDbl(項目2)
                    表示欄33 = CDbl(項目3)
                    表示欄19 = CDbl(項目4)
                    表示欄25 = CDbl(項目5)
                    表示欄32 = CDbl(項目6)
                    表示欄20 = CDbl(項目7)
                    表示欄23 = CDbl(項目8)
                    表示欄30 = CDbl(項目9)
                    表示欄21 = CDbl(項目10)
                    表示欄22 = CDbl(項目11)
                    表示欄29 = CDbl(項目12)
                End If
                データカウント = 項目0
                ' Record 13 splits as follows: fields 1 to 3 are HomeDetailSettingsForm flags for
                ' CheckBox27, CheckBox26 and CheckBox25, and fields 4 to 12 are the four figure
                ' groups. Fields 13 and 14 go to the characteristic figure and fields 15 and 16 to
                ' the animation.
                If データカウント = 13 Then
                    詳細Ⅰチェック27 = CInt(項目1)
                    詳細Ⅰチェック26 = CInt(項目2)
                    詳細Ⅰチェック25 = CInt(項目3)
                    解析図区分1 = CInt(項目4)
                    解析図欄1 = CDbl(項目5)
                    解析図欄3 = CDbl(項目6)
                    解析図区分2 = CInt(項目7)
                    解析図欄5 = CDbl(項目8)
                    解析図区分3 = CInt(項目9)
                    解析図欄7 = CDbl(項目10)
                    解析図区分4 = CInt(項目11)
                    解析図欄9 = CDbl(項目12)
                    特性図欄6 = CDbl(項目13)
                    特性図欄5 = CDbl(項目14)
                    動画欄3 = CDbl(項目15)
                    動画欄4 = CDbl(項目16)
                End If
                データカウント = 項目0
                ' Record 14 is parsed whenever it appears, but it is applied only under the 追加19
                ' marker.
                If データカウント = 14 Then
                    詳細Ⅱ区分10 = CDbl(項目1)
                    詳細Ⅱ区分11 = CDbl(項目2)
                    詳細Ⅱチェック7 = CDbl(項目3)
                    詳細Ⅱ欄19 = CDbl(項目4)
                    詳細Ⅱ区分12 = CInt(項目5)
                    詳細Ⅱ区分13 = CDbl(項目6)
                    詳細Ⅱ区分14 = CDbl(項目7)
                    詳細Ⅱ区分15 = CDbl(項目8)
                    詳細Ⅱチェック8 = CDbl(項目9)
                    詳細Ⅱ欄24 = CDbl(項目10)
                    詳細Ⅱ欄23 = CDbl(項目11)
                    詳細Ⅱ欄20 = CDbl(項目12)
                    詳細Ⅱ欄22 = CDbl(項目13)
                    詳細Ⅱ欄21 = CDbl(項目14)
                    詳細Ⅱ欄17 = CDbl(項目15)
                    詳細Ⅱ欄25 = CDbl(項目16)
                End If
                データカウント = 項目0
                ' Record 15 is kept as text without conversion, so the text boxes show exactly
                ' what the file holds. For example, "0.50" stays "0.50", where CStr(CDbl) would
                ' give "0.5". The 区分 values in this record are compared with numbers later, so
                ' they must hold digits.
                If データカウント = 15 Then
                    詳細Ⅰ区分5 = 項目1
                    詳細Ⅰ区分6 = 項目2
                    詳細Ⅰ欄81 = 項目3
                    詳細Ⅰ欄79 = 項目4
                    詳細Ⅰ欄82 = 項目5
                    詳細Ⅰ欄89 = 項目6
                    詳細Ⅱ区分16 = 項目7
                    詳細Ⅱ区分17 = 項目8
                    詳細Ⅱ欄78 = 項目9
                    詳細Ⅱ欄79 = 項目10
                    詳細Ⅱ欄18 = 項目11
                    詳細Ⅱ欄88 = 項目12
                    詳細Ⅱ欄86 = 項目13
                    詳細Ⅱ欄84 = 項目14
                    詳細Ⅱ欄87 = 項目15
                    詳細Ⅱ欄75 = 項目16
                    詳細Ⅱ欄83 = 項目17
                    詳細Ⅱ欄193 = 項目18
                    詳細Ⅱ欄194 = 項目19
                    詳細Ⅱ欄169 = 項目20
                    詳細Ⅱ欄167 = 項目21
                    詳細Ⅱ欄165 = 項目22
                    詳細Ⅱ欄168 = 項目23
                    詳細Ⅱ欄166 = 項目24
                    詳細Ⅱ欄163 = 項目25
                    詳細Ⅱ欄188 = 項目26
                    詳細Ⅱ欄187 = 項目27
                    詳細Ⅲ区分8 = 項目28
                End If
            Loop

' All three formats meet here. Any value that the chosen format does not supply is still at its
' default of 0 and is written to its text box as "0". 基本欄33 is set to 0 just below, so TextBox33
' shows 0 whatever the file held.
L6:
            設計基本諸元設計.Instance.TextBox1.Text = CStr(軸角)
            設計基本諸元設計.Instance.TextBox2.Text = CStr(歯直角圧力角)
            設計基本諸元設計.Instance.TextBox3.Text = CStr(基本欄3)
            設計基本諸元設計.Instance.TextBox19.Text = CStr(基本欄19)
            設計基本諸元設計.Instance.TextBox4.Text = CStr(基本欄4)
            設計基本諸元設計.Instance.TextBox5.Text = CStr(基本欄5)
            設計基本諸元設計.Instance.TextBox47.Text = CStr(基本欄47)
            設計基本諸元設計.Instance.TextBox6.Text = CStr(基本欄6)
            設計基本諸元設計.Instance.TextBox20.Text = CStr(基本欄20)
            基本欄33 = 0
            設計基本諸元設計.Instance.TextBox33.Text = CStr(基本欄33)
            設計基本諸元設計.Instance.TextBox7.Text = CStr(基本欄7)
            設計基本諸元設計.Instance.TextBox32.Text = CStr(基本欄32)
            設計基本諸元設計.Instance.TextBox31.Text = CStr(基本欄31)
            設計基本諸元設計.Instance.TextBox8.Text = CStr(基本欄8)
            ' A flag of exactly 1 checks the box. Any other value, including a 0 left by a missing
            ' record, clears it.
            If 基本チェック1 = 1 Then
                設計基本諸元設計.Instance.CheckBox1.Checked = True
            Else
                設計基本諸元設計.Instance.CheckBox1.Checked = False
            End If
            ' CheckBox2 follows record 4 field 2.
            If 基本チェック2 = 1 Then
                設計基本諸元設計.Instance.CheckBox2.Checked = True
            Else
                設計基本諸元設計.Instance.CheckBox2.Checked = False
            End If
            ' CheckBox3 has no stored flag and is skipped here, so it keeps the state it had
            ' before the load. That state still counts toward the three-box check at the end.
            If 基本チェック4 = 1 Then
                設計基本諸元設計.Instance.CheckBox4.Checked = True
            Else
                設計基本諸元設計.Instance.CheckBox4.Checked = False
            End If
            ' CheckBox5 follows record 4 field 4. For the positional format all four flags stay 0,
            ' so CheckBox1, CheckBox2, CheckBox4 and CheckBox5 are cleared.
            If 基本チェック5 = 1 Then
                設計基本諸元設計.Instance.CheckBox5.Checked = True
            Else
                設計基本諸元設計.Instance.CheckBox5.Checked = False
            End If
            設計基本諸元設計.Instance.TextBox11.Text = CStr(基本欄11)
            設計基本諸元設計.Instance.TextBox10.Text = CStr(基本欄10)
            設計基本諸元設計.Instance.TextBox9.Text = CStr(基本欄9)
            設計基本諸元設計.Instance.TextBox12.Text = CStr(基本欄12)
            設計基本諸元設計.Instance.TextBox16.Text = CStr(基本欄16)
            設計基本諸元設計.Instance.TextBox15.Text = CStr(基本欄15)
            設計基本諸元設計.Instance.TextBox14.Text = CStr(基本欄14)
            設計基本諸元設計.Instance.TextBox13.Text = CStr(基本欄13)
            設計基本諸元設計.Instance.TextBox18.Text = CStr(基本欄18)
            設計基本諸元設計.Instance.TextBox17.Text = CStr(基本欄17)

            ' Only the 平歯車全 format fills the home, detail, gear, display, figure and animation
            ' screens. The other two formats leave those screens holding what they showed before
            ' the load.
            If ファイル読込開発用 = "平歯車全" Then
                ' Every radio group follows the same rule. A code that is not listed selects
                ' nothing and leaves the group's current choice unchanged. Setting Checked on one
                ' button clears the other buttons in the same container.
                If ホーム区分1 = 1 Then
                    ホーム.Instance.RadioButton30.Checked = True
                ElseIf ホーム区分1 = 2 Then
                    ホーム.Instance.RadioButton31.Checked = True
                End If
                ' The codes are not sequential and do not follow the button numbers. This table is
                ' the only place here that maps them, so changing a code or a button breaks files
                ' saved with the old mapping.
                If ホーム区分2 = 33 Then
                    ホーム.Instance.RadioButton35.Checked = True
                ElseIf ホーム区分2 = 31 Then
                    ホーム.Instance.RadioButton36.Checked = True
                ElseIf ホーム区分2 = 32 Then
                    ホーム.Instance.RadioButton25.Checked = True
                ElseIf ホーム区分2 = 4 Then
                    ホーム.Instance.RadioButton3.Checked = True
                ElseIf ホーム区分2 = 6 Then
                    ホーム.Instance.RadioButton4.Checked = True
                ElseIf ホーム区分2 = 3 Then
                    ホーム.Instance.RadioButton5.Checked = True
                ElseIf ホーム区分2 = 5 Then
                    ホーム.Instance.RadioButton6.Checked = True
                ElseIf ホーム区分2 = 7 Then
                    ホーム.Instance.RadioButton7.Checked = True
                ElseIf ホーム区分2 = 10 Then
                    ホーム.Instance.RadioButton11.Checked = True
                ElseIf ホーム区分2 = 12 Then
                    ホーム.Instance.RadioButton34.Checked = True
                ElseIf ホーム区分2 = 21 Then
                    ホーム.Instance.RadioButton10.Checked = True
                ElseIf ホーム区分2 = 24 Then
                    ホーム.Instance.RadioButton9.Checked = True
                ElseIf ホーム区分2 = 22 Then
                    ホーム.Instance.RadioButton8.Checked = True
                ElseIf ホーム区分2 = 25 Then
                    ホーム.Instance.RadioButton26.Checked = True
                ElseIf ホーム区分2 = 26 Then
                    ホーム.Instance.RadioButton33.Checked = True
                ElseIf ホーム区分2 = 34 Then
                    ホーム.Instance.RadioButton15.Checked = True
                ElseIf ホーム区分2 = 36 Then
                    ホーム.Instance.RadioButton14.Checked = True
                ElseIf ホーム区分2 = 44 Then
                    ホーム.Instance.RadioButton29.Checked = True
                ElseIf ホーム区分2 = 40 Then
                    ホーム.Instance.RadioButton19.Checked = True
                ElseIf ホーム区分2 = 41 Then
                    ホーム.Instance.RadioButton13.Checked = True
                ElseIf ホーム区分2 = 42 Then
                    ホーム.Instance.RadioButton1.Checked = True
                ElseIf ホーム区分2 = 43 Then
                    ホーム.Instance.RadioButton2.Checked = True
                ElseIf ホーム区分2 = 54 Then
                    ホーム.Instance.RadioButton16.Checked = True
                ElseIf ホーム区分2 = 52 Then
                    ホーム.Instance.RadioButton39.Checked = True
                ElseIf ホーム区分2 = 50 Then
                    ホーム.Instance.RadioButton37.Checked = True
                ElseIf ホーム区分2 = 51 Then
                    ホーム.Instance.RadioButton38.Checked = True
                ElseIf ホーム区分2 = 53 Then
                    ホーム.Instance.RadioButton40.Checked = True
                End If
                ' CheckBox1, CheckBox2 and CheckBox3 follow record 5 fields 3, 4 and 5. After
                ' these, field order and box numbers part ways.
                If 詳細Ⅰチェック1 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox1.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox1.Checked = False
                End If
                If 詳細Ⅰチェック2 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox2.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox2.Checked = False
                End If
                If 詳細Ⅰチェック3 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox3.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox3.Checked = False
                End If
                ' CheckBox8 takes field 6 and CheckBox11 takes field 7. Both come ahead of
                ' CheckBox5 and CheckBox6, which take fields 8 and 9.
                If 詳細Ⅰチェック8 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox8.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox8.Checked = False
                End If
                If 詳細Ⅰチェック11 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox11.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox11.Checked = False
                End If
                If 詳細Ⅰチェック5 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox5.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox5.Checked = False
                End If
                If 詳細Ⅰチェック6 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox6.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox6.Checked = False
                End If
                ' CheckBox9 and CheckBox10 take fields 10 and 11, and CheckBox4 and CheckBox7 then
                ' take fields 12 and 13.
                If 詳細Ⅰチェック9 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox9.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox9.Checked = False
                End If
                If 詳細Ⅰチェック10 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox10.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox10.Checked = False
                End If
                If 詳細Ⅰチェック4 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox4.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox4.Checked = False
                End If
                If 詳細Ⅰチェック7 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox7.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox7.Checked = False
                End If
                ' Fields 14 to 18 feed CheckBox22, CheckBox20, CheckBox18, CheckBox21 and
                ' CheckBox19, in that order.
                If 詳細Ⅰチェック22 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox22.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox22.Checked = False
                End If
                If 詳細Ⅰチェック20 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox20.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox20.Checked = False
                End If
                If 詳細Ⅰチェック18 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox18.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox18.Checked = False
                End If
                If 詳細Ⅰチェック21 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox21.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox21.Checked = False
                End If
                If 詳細Ⅰチェック19 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox19.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox19.Checked = False
                End If
                ' Fields 19 to 23 feed CheckBox17, CheckBox16, CheckBox13, CheckBox12 and
                ' CheckBox15.
                If 詳細Ⅰチェック17 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox17.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox17.Checked = False
                End If
                If 詳細Ⅰチェック16 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox16.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox16.Checked = False
                End If
                If 詳細Ⅰチェック13 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox13.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox13.Checked = False
                End If
                If 詳細Ⅰチェック12 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox12.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox12.Checked = False
                End If
                If 詳細Ⅰチェック15 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox15.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox15.Checked = False
                End If
                ' Fields 24 to 27 feed CheckBox33, CheckBox32, CheckBox30 and CheckBox24.
                If 詳細Ⅰチェック33 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox33.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox33.Checked = False
                End If
                If 詳細Ⅰチェック32 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox32.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox32.Checked = False
                End If
                If 詳細Ⅰチェック30 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox30.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox30.Checked = False
                End If
                If 詳細Ⅰチェック24 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox24.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox24.Checked = False
                End If
                ' The codes here are 1, 2 and 4. A stored 3 selects nothing.
                If 詳細Ⅰ区分1 = 1 Then
                    ' This group reads field 28. Code 1 selects RadioButton7 and code 2 selects
                    ' RadioButton6, so the buttons run against the codes.
                    HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                ElseIf 詳細Ⅰ区分1 = 2 Then
                    HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
                ElseIf 詳細Ⅰ区分1 = 4 Then
                    HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                End If
                ' Code 3 selects RadioButton2 and code 2 selects RadioButton3. The order does not
                ' follow the button numbers.
                If 詳細Ⅰ区分2 = 1 Then
                    ' This group reads field 29.
                    HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
                ElseIf 詳細Ⅰ区分2 = 3 Then
                    HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
                ElseIf 詳細Ⅰ区分2 = 2 Then
                    HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
                End If
                ' Field 30: code 1 selects RadioButton4 and code 2 selects RadioButton5.
                If 詳細Ⅰ区分3 = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton4.Checked = True
                ElseIf 詳細Ⅰ区分3 = 2 Then
                    HomeDetailSettingsForm.Instance.RadioButton5.Checked = True
                End If
                ' CheckBox44, CheckBox43 and CheckBox41 follow record 5 fields 31, 32 and 33.
                If 詳細Ⅰチェック44 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox44.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox44.Checked = False
                End If
                If 詳細Ⅰチェック43 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox43.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox43.Checked = False
                End If
                If 詳細Ⅰチェック41 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox41.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox41.Checked = False
                End If
                If 詳細Ⅰチェック55 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox55.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox55.Checked = False
                End If
                If 詳細Ⅰチェック54 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox54.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox54.Checked = False
                End If
                ' CheckBox52 follows record 5 field 34.
                If 詳細Ⅰチェック52 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox52.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox52.Checked = False
                End If
                ' Field 35 chooses RadioButton10 for code 1 and RadioButton9 for code 2.
                If 詳細Ⅰ区分4 = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton10.Checked = True
                ElseIf 詳細Ⅰ区分4 = 2 Then
                    HomeDetailSettingsForm.Instance.RadioButton9.Checked = True
                End If
                ' HomeDetailSettings2Form is filled from record 6 starting here. Field 1 codes 1,
                ' 2 and 3 select RadioButton9, RadioButton10 and RadioButton3.
                If 詳細Ⅱ区分1 = 1 Then
                    HomeDetailSettings2Form.Instance.RadioButton9.Checked = True
                ElseIf 詳細Ⅱ区分1 = 2 Then
                    HomeDetailSettings2Form.Instance.RadioButton10.Checked = True
                ElseIf 詳細Ⅱ区分1 = 3 Then
                    HomeDetailSettings2Form.Instance.RadioButton3.Checked = True
                End If
                ' Field 2: code 1 selects RadioButton1 and code 2 selects RadioButton2.
                If 詳細Ⅱ区分2 = 1 Then
                    HomeDetailSettings2Form.Instance.RadioButton1.Checked = True
                ElseIf 詳細Ⅱ区分2 = 2 Then
                    HomeDetailSettings2Form.Instance.RadioButton2.Checked = True
                End If
                ' Field 3 passed through CInt, so "0.6" was rounded to 1 and ticks CheckBox4.
                ' CheckBox1 further down needs exactly 1.
                If 詳細Ⅱチェック4 = 1 Then
                    HomeDetailSettings2Form.Instance.CheckBox4.Checked = True
                Else
                    HomeDetailSettings2Form.Instance.CheckBox4.Checked = False
                End If
                ' Numeric text boxes receive CStr of a Double. A value of 2 therefore shows as
                ' "2", not "2.0".
                HomeDetailSettings2Form.Instance.TextBox3.Text = CStr(詳細Ⅱ欄3)
                ' TextBox1 shows field 5, one place after TextBox3's field 4.
                HomeDetailSettings2Form.Instance.TextBox1.Text = CStr(詳細Ⅱ欄1)
                ' Field 6 codes 1, 2 and 3 select RadioButton6, RadioButton5 and RadioButton4,
                ' counting down.
                If 詳細Ⅱ区分3 = 1 Then
                    HomeDetailSettings2Form.Instance.RadioButton6.Checked = True
                ElseIf 詳細Ⅱ区分3 = 2 Then
                    HomeDetailSettings2Form.Instance.RadioButton5.Checked = True
                ElseIf 詳細Ⅱ区分3 = 3 Then
                    HomeDetailSettings2Form.Instance.RadioButton4.Checked = True
                End If
                ' Field 7 chooses RadioButton7 for code 1 and RadioButton8 for code 2.
                If 詳細Ⅱ区分4 = 1 Then
                    HomeDetailSettings2Form.Instance.RadioButton7.Checked = True
                ElseIf 詳細Ⅱ区分4 = 2 Then
                    HomeDetailSettings2Form.Instance.RadioButton8.Checked = True
                End If
                ' This group uses codes 4 and 5, not 1 and 2.
                If 詳細Ⅱ区分5 = 4 Then
                    HomeDetailSettings2Form.Instance.RadioButton12.Checked = True
                ElseIf 詳細Ⅱ区分5 = 5 Then
                    HomeDetailSettings2Form.Instance.RadioButton11.Checked = True
                End If
                ' Field 9 was read with CDbl, so only exactly 1 ticks CheckBox1.
                If 詳細Ⅱチェック1 = 1 Then
                    HomeDetailSettings2Form.Instance.CheckBox1.Checked = True
                Else
                    HomeDetailSettings2Form.Instance.CheckBox1.Checked = False
                End If
                ' TextBox2, TextBox4 and TextBox5 show fields 10, 11 and 12.
                HomeDetailSettings2Form.Instance.TextBox2.Text = CStr(詳細Ⅱ欄2)
                HomeDetailSettings2Form.Instance.TextBox4.Text = CStr(詳細Ⅱ欄4)
                HomeDetailSettings2Form.Instance.TextBox5.Text = CStr(詳細Ⅱ欄5)
                ' Fields 13 and 14 drive this group and the next one, each with codes 1 and 2.
                If 詳細Ⅱ区分6 = 1 Then
                    HomeDetailSettings2Form.Instance.RadioButton17.Checked = True
                ElseIf 詳細Ⅱ区分6 = 2 Then
                    HomeDetailSettings2Form.Instance.RadioButton18.Checked = True
                End If
                If 詳細Ⅱ区分7 = 1 Then
                    HomeDetailSettings2Form.Instance.RadioButton15.Checked = True
                ElseIf 詳細Ⅱ区分7 = 2 Then
                    HomeDetailSettings2Form.Instance.RadioButton16.Checked = True
                End If
                ' CheckBox2, CheckBox3 and CheckBox5 take fields 15, 16 and 17 through CInt, so a
                ' fractional value is rounded before the test.
                If 詳細Ⅱチェック2 = 1 Then
                    HomeDetailSettings2Form.Instance.CheckBox2.Checked = True
                Else
                    HomeDetailSettings2Form.Instance.CheckBox2.Checked = False
                End If
                If 詳細Ⅱチェック3 = 1 Then
                    HomeDetailSettings2Form.Instance.CheckBox3.Checked = True
                Else
                    HomeDetailSettings2Form.Instance.CheckBox3.Checked = False
                End If
                If 詳細Ⅱチェック5 = 1 Then
                    HomeDetailSettings2Form.Instance.CheckBox5.Checked = True
                Else
                    HomeDetailSettings2Form.Instance.CheckBox5.Checked = False
                End If
                ' TextBox8 shows field 18, and the group below reads field 19.
                HomeDetailSettings2Form.Instance.TextBox8.Text = CStr(詳細Ⅱ欄8)
                If 詳細Ⅱ区分8 = 1 Then
                    HomeDetailSettings2Form.Instance.RadioButton13.Checked = True
                ElseIf 詳細Ⅱ区分8 = 2 Then
                    HomeDetailSettings2Form.Instance.RadioButton14.Checked = True
                End If
                HomeDetailSettings2Form.Instance.TextBox7.Text = CStr(詳細Ⅱ欄4)
                HomeDetailSettings2Form.Instance.TextBox6.Text = CStr(詳細Ⅱ欄5)
                ' Field 22 is the next value used, because fields 20 and 21 went into spare slots.
                If 詳細Ⅱ区分9 = 1 Then
                    HomeDetailSettings2Form.Instance.RadioButton19.Checked = True
                ElseIf 詳細Ⅱ区分9 = 2 Then
                    HomeDetailSettings2Form.Instance.RadioButton20.Checked = True
                End If
                ' Field 23, rounded by CInt like the other Integer flags.
                If 詳細Ⅱチェック6 = 1 Then
                    HomeDetailSettings2Form.Instance.CheckBox6.Checked = True
                Else
                    HomeDetailSettings2Form.Instance.CheckBox6.Checked = False
                End If
                ' Fields 24, 25 and 26 are already whole numbers after CInt, so these boxes show
                ' no fraction.
                HomeDetailSettings2Form.Instance.TextBox9.Text = CStr(詳細Ⅱ欄9)
                HomeDetailSettings2Form.Instance.TextBox10.Text = CStr(詳細Ⅱ欄10)
                HomeDetailSettings2Form.Instance.TextBox12.Text = CStr(詳細Ⅱ欄12)
                ' This group starts at code 2. A 1 leaves the current choice unchanged.
                If 詳細Ⅲ区分1 = 2 Then
                    ' HomeDetailSettingsForm2 is filled from record 8. Field 1 maps code 2 to
                    ' RadioButton2 and code 3 to RadioButton1.
                    HomeDetailSettingsForm2.Instance.RadioButton2.Checked = True
                ElseIf 詳細Ⅲ区分1 = 3 Then
                    HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True
                End If
                ' Field 2 uses codes 1 and 3, so a 2 selects nothing.
                If 詳細Ⅲ区分2 = 1 Then
                    HomeDetailSettingsForm2.Instance.RadioButton25.Checked = True
                ElseIf 詳細Ⅲ区分2 = 3 Then
                    HomeDetailSettingsForm2.Instance.RadioButton26.Checked = True
                End If
                ' Field 3 has three codes, 1 to 3.
                If 詳細Ⅲ区分3 = 1 Then
                    HomeDetailSettingsForm2.Instance.RadioButton17.Checked = True
                ElseIf 詳細Ⅲ区分3 = 2 Then
                    HomeDetailSettingsForm2.Instance.RadioButton12.Checked = True
                ElseIf 詳細Ⅲ区分3 = 3 Then
                    HomeDetailSettingsForm2.Instance.RadioButton11.Checked = True
                End If
                ' Fields 4 and 5 both use only codes 2 and 3.
                If 詳細Ⅲ区分4 = 2 Then
                    HomeDetailSettingsForm2.Instance.RadioButton4.Checked = True
                ElseIf 詳細Ⅲ区分4 = 3 Then
                    HomeDetailSettingsForm2.Instance.RadioButton3.Checked = True
                End If
                If 詳細Ⅲ区分5 = 2 Then
                    HomeDetailSettingsForm2.Instance.RadioButton21.Checked = True
                ElseIf 詳細Ⅲ区分5 = 3 Then
                    HomeDetailSettingsForm2.Instance.RadioButton18.Checked = True
                End If
                ' Field 6 is the widest group on this form, with five codes. RadioButton6 and
                ' RadioButton5 come first, then RadioButton13 to RadioButton15.
                If 詳細Ⅲ区分6 = 1 Then
                    HomeDetailSettingsForm2.Instance.RadioButton6.Checked = True
                ElseIf 詳細Ⅲ区分6 = 2 Then
                    HomeDetailSettingsForm2.Instance.RadioButton5.Checked = True
                ElseIf 詳細Ⅲ区分6 = 3 Then
                    HomeDetailSettingsForm2.Instance.RadioButton13.Checked = True
                ElseIf 詳細Ⅲ区分6 = 4 Then
                    HomeDetailSettingsForm2.Instance.RadioButton14.Checked = True
                ElseIf 詳細Ⅲ区分6 = 5 Then
                    HomeDetailSettingsForm2.Instance.RadioButton15.Checked = True
                End If
                ' Field 7 went through CInt, so TextBox11 shows a whole number.
                HomeDetailSettingsForm2.Instance.TextBox11.Text = CStr(詳細Ⅲ欄11)
                ' Field 8 has five codes, running from RadioButton16 and then from RadioButton10
                ' down to RadioButton7.
                If 詳細Ⅲ区分7 = 1 Then
                    HomeDetailSettingsForm2.Instance.RadioButton16.Checked = True
                ElseIf 詳細Ⅲ区分7 = 2 Then
                    HomeDetailSettingsForm2.Instance.RadioButton10.Checked = True
                ElseIf 詳細Ⅲ区分7 = 3 Then
                    HomeDetailSettingsForm2.Instance.RadioButton9.Checked = True
                ElseIf 詳細Ⅲ区分7 = 4 Then
                    HomeDetailSettingsForm2.Instance.RadioButton8.Checked = True
                ElseIf 詳細Ⅲ区分7 = 5 Then
                    HomeDetailSettingsForm2.Instance.RadioButton7.Checked = True
                End If
                ' Field 9 also went through CInt before it reaches TextBox12.
                HomeDetailSettingsForm2.Instance.TextBox12.Text = CStr(詳細Ⅲ欄12)
                ' The gear settings form is filled from record 9. Field 1 has eight codes: 1 to 6
                ' select RadioButton94 down to RadioButton89, and 7 and 8 select RadioButton105
                ' and RadioButton104.
                If 歯車区分1 = 1 Then
                    設定歯車設定.Instance.RadioButton94.Checked = True
                ElseIf 歯車区分1 = 2 Then
                    設定歯車設定.Instance.RadioButton93.Checked = True
                ElseIf 歯車区分1 = 3 Then
                    設定歯車設定.Instance.RadioButton92.Checked = True
                ElseIf 歯車区分1 = 4 Then
                    設定歯車設定.Instance.RadioButton91.Checked = True
                ElseIf 歯車区分1 = 5 Then
                    設定歯車設定.Instance.RadioButton90.Checked = True
                ElseIf 歯車区分1 = 6 Then
                    設定歯車設定.Instance.RadioButton89.Checked = True
                ElseIf 歯車区分1 = 7 Then
                    設定歯車設定.Instance.RadioButton105.Checked = True
                ElseIf 歯車区分1 = 8 Then
                    設定歯車設定.Instance.RadioButton104.Checked = True
                End If
                ' Field 2: code 1 selects RadioButton56 and code 2 selects RadioButton55.
                If 歯車区分2 = 1 Then
                    設定歯車設定.Instance.RadioButton56.Checked = True
                ElseIf 歯車区分2 = 2 Then
                    設定歯車設定.Instance.RadioButton55.Checked = True
                End If
                ' The two directions are stored as 1 and -1.
                If 歯車区分3 = 1 Then
                    設定歯車設定.Instance.RadioButton36.Checked = True
                ElseIf 歯車区分3 = -1 Then
                    設定歯車設定.Instance.RadioButton35.Checked = True
                End If
                ' Field 4 has three codes.
                If 歯車区分4 = 1 Then
                    設定歯車設定.Instance.RadioButton52.Checked = True
                ElseIf 歯車区分4 = 2 Then
                    設定歯車設定.Instance.RadioButton51.Checked = True
                ElseIf 歯車区分4 = 3 Then
                    設定歯車設定.Instance.RadioButton45.Checked = True
                End If
                ' Field 5: codes 1 to 3 select RadioButton43 to RadioButton41, and codes 4 to 6
                ' select RadioButton39 to RadioButton37. RadioButton40 is not in this table.
                If 歯車区分5 = 1 Then
                    設定歯車設定.Instance.RadioButton43.Checked = True
                ElseIf 歯車区分5 = 2 Then
                    設定歯車設定.Instance.RadioButton42.Checked = True
                ElseIf 歯車区分5 = 3 Then
                    設定歯車設定.Instance.RadioButton41.Checked = True
                ElseIf 歯車区分5 = 4 Then
                    設定歯車設定.Instance.RadioButton39.Checked = True
                ElseIf 歯車区分5 = 5 Then
                    設定歯車設定.Instance.RadioButton38.Checked = True
                ElseIf 歯車区分5 = 6 Then
                    設定歯車設定.Instance.RadioButton37.Checked = True
                End If
                ' The display settings form is filled from record 11. Field 1 has four codes, and
                ' code 3 selects RadioButton34, which sits between RadioButton42 and RadioButton40
                ' in the code order.
                If 表示区分1 = 1 Then
                    設定表示設定.Instance.RadioButton41.Checked = True
                ElseIf 表示区分1 = 2 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                ElseIf 表示区分1 = 3 Then
                    設定表示設定.Instance.RadioButton34.Checked = True
                ElseIf 表示区分1 = 4 Then
                    設定表示設定.Instance.RadioButton40.Checked = True
                End If
                ' Field 2: code 1 selects RadioButton50 and code 2 selects RadioButton44.
                If 表示区分2 = 1 Then
                    設定表示設定.Instance.RadioButton50.Checked = True
                ElseIf 表示区分2 = 2 Then
                    設定表示設定.Instance.RadioButton44.Checked = True
                End If
                ' These two home groups are filled from record 11, not from record 5.
                If ホーム区分3 = 1 Then
                    ホーム.Instance.RadioButton18.Checked = True
                ElseIf ホーム区分3 = 2 Then
                    ホーム.Instance.RadioButton17.Checked = True
                End If
                ' Record 11 field 4 drives this home group.
                If ホーム区分4 = 1 Then
                    ホーム.Instance.RadioButton49.Checked = True
                ElseIf ホーム区分4 = 2 Then
                    ホーム.Instance.RadioButton48.Checked = True
                End If
                ' Field 5: code 2 selects RadioButton37 and code 3 selects RadioButton36, so the
                ' code order is not the button order.
                If 表示区分3 = 1 Then
                    設定表示設定.Instance.RadioButton35.Checked = True
                ElseIf 表示区分3 = 2 Then
                    設定表示設定.Instance.RadioButton37.Checked = True
                ElseIf 表示区分3 = 3 Then
                    設定表示設定.Instance.RadioButton36.Checked = True
                ElseIf 表示区分3 = 4 Then
                    設定表示設定.Instance.RadioButton38.Checked = True
                ElseIf 表示区分3 = 5 Then
                    設定表示設定.Instance.RadioButton39.Checked = True
                End If
                設定表示設定.Instance.TextBox1.Text = CStr(表示欄1)
                ' Field 7. TextBox1 above shows field 6.
                If 表示区分4 = 1 Then
                    設定表示設定.Instance.RadioButton48.Checked = True
                ElseIf 表示区分4 = 2 Then
                    設定表示設定.Instance.RadioButton47.Checked = True
                End If
                設定表示設定.Instance.TextBox7.Text = CStr(表示欄7)
                設定表示設定.Instance.TextBox6.Text = CStr(表示欄6)
                設定表示設定.Instance.TextBox9.Text = CStr(表示欄9)
                設定表示設定.Instance.TextBox8.Text = CStr(表示欄8)
                設定表示設定.Instance.TextBox13.Text = CStr(表示欄13)
                ' The two angles filled after this block, TextBox12 and TextBox11, are multiplied
                ' by -180 / 円周率. The stored value is taken as radians, and the shown value is
                ' degrees with the sign flipped. For example, 0.5236 becomes about -30.0.
                If 表示区分5 = 1 Then
                    設定表示設定.Instance.RadioButton19.Checked = True
                ElseIf 表示区分5 = 2 Then
                    設定表示設定.Instance.RadioButton18.Checked = True
                ElseIf 表示区分5 = 4 Then
                    設定表示設定.Instance.RadioButton16.Checked = True
                End If
                設定表示設定.Instance.TextBox14.Text = CStr(表示欄14)
                設定表示設定.Instance.TextBox12.Text = CStr(-180 * 表示角1 / 円周率)
                設定表示設定.Instance.TextBox11.Text = CStr(-180 * 表示角2 / 円周率)
                ' Field 17 has four codes.
                If 表示区分6 = 1 Then
                    設定表示設定.Instance.RadioButton14.Checked = True
                ElseIf 表示区分6 = 2 Then
                    設定表示設定.Instance.RadioButton12.Checked = True
                ElseIf 表示区分6 = 3 Then
                    設定表示設定.Instance.RadioButton10.Checked = True
                ElseIf 表示区分6 = 4 Then
                    設定表示設定.Instance.RadioButton22.Checked = True
                End If
                ' Field 18 has seven codes. Fields 19 to 40 then fill the text boxes below in the
                ' order they were read.
                If 表示区分7 = 1 Then
                    設定表示設定.Instance.RadioButton26.Checked = True
                ElseIf 表示区分7 = 2 Then
                    設定表示設定.Instance.RadioButton25.Checked = True
                ElseIf 表示区分7 = 3 Then
                    設定表示設定.Instance.RadioButton27.Checked = True
                ElseIf 表示区分7 = 4 Then
                    設定表示設定.Instance.RadioButton24.Checked = True
                ElseIf 表示区分7 = 5 Then
                    設定表示設定.Instance.RadioButton30.Checked = True
                ElseIf 表示区分7 = 6 Then
                    設定表示設定.Instance.RadioButton29.Checked = True
                ElseIf 表示区分7 = 7 Then
                    設定表示設定.Instance.RadioButton31.Checked = True
                End If
                設定表示設定.Instance.TextBox36.Text = CStr(表示欄36)
                設定表示設定.Instance.TextBox40.Text = CStr(表示欄40)
                設定表示設定.Instance.TextBox39.Text = CStr(表示欄39)
                設定表示設定.Instance.TextBox38.Text = CStr(表示欄38)
                設定表示設定.Instance.TextBox37.Text = CStr(表示欄37)
                設定表示設定.Instance.TextBox44.Text = CStr(表示欄44)
                設定表示設定.Instance.TextBox41.Text = CStr(表示欄41)
                設定表示設定.Instance.TextBox42.Text = CStr(表示欄42)
                設定表示設定.Instance.TextBox43.Text = CStr(表示欄43)
                設定表示設定.Instance.TextBox2.Text = CStr(表示欄2)
                設定表示設定.Instance.TextBox3.Text = CStr(表示欄3)
                設定表示設定.Instance.TextBox5.Text = CStr(表示欄5)
                設定表示設定.Instance.TextBox4.Text = CStr(表示欄4)
                設定表示設定.Instance.TextBox17.Text = CStr(表示欄17)
                設定表示設定.Instance.TextBox24.Text = CStr(表示欄24)
                設定表示設定.Instance.TextBox31.Text = CStr(表示欄31)
                設定表示設定.Instance.TextBox18.Text = CStr(表示欄18)
                設定表示設定.Instance.TextBox28.Text = CStr(表示欄28)
                設定表示設定.Instance.TextBox35.Text = CStr(表示欄35)
                設定表示設定.Instance.TextBox16.Text = CStr(表示欄16)
                設定表示設定.Instance.TextBox27.Text = CStr(表示欄27)
                設定表示設定.Instance.TextBox34.Text = CStr(表示欄34)
                設定表示設定.Instance.TextBox15.Text = CStr(表示欄15)
                設定表示設定.Instance.TextBox26.Text = CStr(表示欄26)
                設定表示設定.Instance.TextBox33.Text = CStr(表示欄33)
                設定表示設定.Instance.TextBox19.Text = CStr(表示欄19)
                設定表示設定.Instance.TextBox25.Text = CStr(表示欄25)
                設定表示設定.Instance.TextBox32.Text = CStr(表示欄32)
                設定表示設定.Instance.TextBox20.Text = CStr(表示欄20)
                設定表示設定.Instance.TextBox23.Text = CStr(表示欄23)
                設定表示設定.Instance.TextBox30.Text = CStr(表示欄30)
                設定表示設定.Instance.TextBox21.Text = CStr(表示欄21)
                設定表示設定.Instance.TextBox22.Text = CStr(表示欄22)
                設定表示設定.Instance.TextBox29.Text = CStr(表示欄29)
                ' Record 13 fields 1 to 3 went through CInt. Any value above 0.5 and below 1.5
                ' becomes 1 and ticks the box, while 0.5 itself rounds to 0 and clears it.
                If 詳細Ⅰチェック27 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox27.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox27.Checked = False
                End If
                If 詳細Ⅰチェック26 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox26.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox26.Checked = False
                End If
                If 詳細Ⅰチェック25 = 1 Then
                    HomeDetailSettingsForm.Instance.CheckBox25.Checked = True
                Else
                    HomeDetailSettingsForm.Instance.CheckBox25.Checked = False
                End If
                ' Each figure pair is a radio code, 1 or 2, followed by the figure's number for
                ' the text box with the same suffix.
                If 解析図区分1 = 1 Then
                    図解析図.Instance.RadioButton1.Checked = True
                ElseIf 解析図区分1 = 2 Then
                    図解析図.Instance.RadioButton2.Checked = True
                End If
                図解析図.Instance.TextBox1.Text = CStr(解析図欄1)
                図解析図.Instance.TextBox3.Text = CStr(解析図欄3)
                If 解析図区分2 = 1 Then
                    図解析図.Instance.RadioButton6.Checked = True
                ElseIf 解析図区分2 = 2 Then
                    図解析図.Instance.RadioButton5.Checked = True
                End If
                図解析図.Instance.TextBox5.Text = CStr(解析図欄5)
                If 解析図区分3 = 1 Then
                    図解析図.Instance.RadioButton4.Checked = True
                ElseIf 解析図区分3 = 2 Then
                    図解析図.Instance.RadioButton3.Checked = True
                End If
                図解析図.Instance.TextBox7.Text = CStr(解析図欄7)
                If 解析図区分4 = 1 Then
                    図解析図.Instance.RadioButton8.Checked = True
                ElseIf 解析図区分4 = 2 Then
                    図解析図.Instance.RadioButton7.Checked = True
                End If
                図解析図.Instance.TextBox9.Text = CStr(解析図欄9)
                図特性図.Instance.TextBox6.Text = CStr(特性図欄6)
                図特性図.Instance.TextBox5.Text = CStr(特性図欄5)
                解析動画.Instance.TextBox3.Text = CStr(動画欄3)
                解析動画.Instance.TextBox4.Text = CStr(動画欄4)
                ' Record 14 is applied only when header field 1 says 追加19. Without the marker, any
                ' parsed record 14 values are discarded.
                If 追加19 = "追加19" Then
                    ' Record 14 field 1. These codes are Double and compared unrounded, so only
                    ' exactly 1 or 2 selects a button.
                    If 詳細Ⅱ区分10 = 1 Then
                        HomeDetailSettings2Form.Instance.RadioButton24.Checked = True
                    ElseIf 詳細Ⅱ区分10 = 2 Then
                        HomeDetailSettings2Form.Instance.RadioButton25.Checked = True
                    End If
                    ' Field 2, with codes 1 and 2.
                    If 詳細Ⅱ区分11 = 1 Then
                        HomeDetailSettings2Form.Instance.RadioButton22.Checked = True
                    ElseIf 詳細Ⅱ区分11 = 2 Then
                        HomeDetailSettings2Form.Instance.RadioButton21.Checked = True
                    End If
                    ' Field 3 ticks CheckBox7 only when it is exactly 1.
                    If 詳細Ⅱチェック7 = 1 Then
                        HomeDetailSettings2Form.Instance.CheckBox7.Checked = True
                    Else
                        HomeDetailSettings2Form.Instance.CheckBox7.Checked = False
                    End If
                    ' TextBox19 shows field 4.
                    HomeDetailSettings2Form.Instance.TextBox19.Text = CStr(詳細Ⅱ欄19)
                    ' Field 5 is the only Integer code in this record, so it is rounded. For
                    ' example, "1.4" selects RadioButton27.
                    If 詳細Ⅱ区分12 = 1 Then
                        HomeDetailSettings2Form.Instance.RadioButton27.Checked = True
                    ElseIf 詳細Ⅱ区分12 = 2 Then
                        HomeDetailSettings2Form.Instance.RadioButton34.Checked = True
                    End If
                    ' Fields 6 and 7 drive this group and the next, each with codes 1 and 2.
                    If 詳細Ⅱ区分13 = 1 Then
                        HomeDetailSettings2Form.Instance.RadioButton23.Checked = True
                    ElseIf 詳細Ⅱ区分13 = 2 Then
                        HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
                    End If
                    If 詳細Ⅱ区分14 = 1 Then
                        HomeDetailSettings2Form.Instance.RadioButton29.Checked = True
                    ElseIf 詳細Ⅱ区分14 = 2 Then
                        HomeDetailSettings2Form.Instance.RadioButton30.Checked = True
                    End If
                    ' Field 8 has three codes, counting down from RadioButton33 to RadioButton31.
                    If 詳細Ⅱ区分15 = 1 Then
                        HomeDetailSettings2Form.Instance.RadioButton33.Checked = True
                    ElseIf 詳細Ⅱ区分15 = 2 Then
                        HomeDetailSettings2Form.Instance.RadioButton32.Checked = True
                    ElseIf 詳細Ⅱ区分15 = 3 Then
                        HomeDetailSettings2Form.Instance.RadioButton31.Checked = True
                    End If
                    ' Field 9 ticks CheckBox8 only when it is exactly 1.
                    If 詳細Ⅱチェック8 = 1 Then
                        HomeDetailSettings2Form.Instance.CheckBox8.Checked = True
                    Else
                        HomeDetailSettings2Form.Instance.CheckBox8.Checked = False
                    End If
                    ' Fields 10 to 16 fill the text boxes in the order 24, 23, 20, 22, 21, 17, 25.
                    HomeDetailSettings2Form.Instance.TextBox24.Text = CStr(詳細Ⅱ欄24)
                    HomeDetailSettings2Form.Instance.TextBox23.Text = CStr(詳細Ⅱ欄23)
                    HomeDetailSettings2Form.Instance.TextBox20.Text = CStr(詳細Ⅱ欄20)
                    HomeDetailSettings2Form.Instance.TextBox22.Text = CStr(詳細Ⅱ欄22)
                    HomeDetailSettings2Form.Instance.TextBox21.Text = CStr(詳細Ⅱ欄21)
                    HomeDetailSettings2Form.Instance.TextBox17.Text = CStr(詳細Ⅱ欄17)
                    HomeDetailSettings2Form.Instance.TextBox25.Text = CStr(詳細Ⅱ欄25)
                End If
                ' Record 15 is applied only when header field 2 says 追加20.
                If 追加20 = "追加20" Then
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【追加20】　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ' Record 15 field 1 is text. The comparison converts it to a number, so "1",
                    ' "1.0" and "01" all select RadioButton39.
                    If 詳細Ⅰ区分5 = 1 Then
                        HomeDetailSettingsForm.Instance.RadioButton39.Checked = True
                    ElseIf 詳細Ⅰ区分5 = 2 Then
                        HomeDetailSettingsForm.Instance.RadioButton37.Checked = True
                    End If
                    ' Field 2 has five codes, and their order is not the button order.
                    If 詳細Ⅰ区分6 = 1 Then
                        HomeDetailSettingsForm.Instance.RadioButton40.Checked = True
                    ElseIf 詳細Ⅰ区分6 = 2 Then
                        HomeDetailSettingsForm.Instance.RadioButton42.Checked = True
                    ElseIf 詳細Ⅰ区分6 = 3 Then
                        HomeDetailSettingsForm.Instance.RadioButton41.Checked = True
                    ElseIf 詳細Ⅰ区分6 = 4 Then
                        HomeDetailSettingsForm.Instance.RadioButton38.Checked = True
                    ElseIf 詳細Ⅰ区分6 = 5 Then
                        HomeDetailSettingsForm.Instance.RadioButton43.Checked = True
                    End If
                    ' Fields 3 to 6 are shown exactly as written in the file, including any spaces
                    ' around the value.
                    HomeDetailSettingsForm.Instance.TextBox81.Text = 詳細Ⅰ欄81
                    HomeDetailSettingsForm.Instance.TextBox79.Text = 詳細Ⅰ欄79
                    HomeDetailSettingsForm.Instance.TextBox82.Text = 詳細Ⅰ欄82
                    HomeDetailSettingsForm.Instance.TextBox89.Text = 詳細Ⅰ欄89
                    ' Field 7: code 1 selects RadioButton66 and code 2 selects RadioButton65.
                    If 詳細Ⅱ区分16 = 1 Then
                        HomeDetailSettings2Form.Instance.RadioButton66.Checked = True
                    ElseIf 詳細Ⅱ区分16 = 2 Then
                        HomeDetailSettings2Form.Instance.RadioButton65.Checked = True
                    End If
                    ' Field 8 has three codes.
                    If 詳細Ⅱ区分17 = 1 Then
                        HomeDetailSettings2Form.Instance.RadioButton51.Checked = True
                    ElseIf 詳細Ⅱ区分17 = 2 Then
                        HomeDetailSettings2Form.Instance.RadioButton52.Checked = True
                    ElseIf 詳細Ⅱ区分17 = 3 Then
                        HomeDetailSettings2Form.Instance.RadioButton53.Checked = True
                    End If
                    ' Fields 9 to 27 are copied as text without conversion, so a non-numeric value
                    ' reaches its text box unchanged.
                    HomeDetailSettings2Form.Instance.TextBox78.Text = 詳細Ⅱ欄78
                    HomeDetailSettings2Form.Instance.TextBox79.Text = 詳細Ⅱ欄79
                    HomeDetailSettings2Form.Instance.TextBox18.Text = 詳細Ⅱ欄18
                    HomeDetailSettings2Form.Instance.TextBox88.Text = 詳細Ⅱ欄88
                    HomeDetailSettings2Form.Instance.TextBox86.Text = 詳細Ⅱ欄86
                    HomeDetailSettings2Form.Instance.TextBox84.Text = 詳細Ⅱ欄84
                    HomeDetailSettings2Form.Instance.TextBox87.Text = 詳細Ⅱ欄87
                    HomeDetailSettings2Form.Instance.TextBox75.Text = 詳細Ⅱ欄75
                    HomeDetailSettings2Form.Instance.TextBox83.Text = 詳細Ⅱ欄83
                    HomeDetailSettings2Form.Instance.TextBox193.Text = 詳細Ⅱ欄193
                    HomeDetailSettings2Form.Instance.TextBox194.Text = 詳細Ⅱ欄194
                    HomeDetailSettings2Form.Instance.TextBox169.Text = 詳細Ⅱ欄169
                    HomeDetailSettings2Form.Instance.TextBox167.Text = 詳細Ⅱ欄167
                    HomeDetailSettings2Form.Instance.TextBox165.Text = 詳細Ⅱ欄165
                    HomeDetailSettings2Form.Instance.TextBox168.Text = 詳細Ⅱ欄168
                    HomeDetailSettings2Form.Instance.TextBox166.Text = 詳細Ⅱ欄166
                    HomeDetailSettings2Form.Instance.TextBox163.Text = 詳細Ⅱ欄163
                    HomeDetailSettings2Form.Instance.TextBox188.Text = 詳細Ⅱ欄188
                    HomeDetailSettings2Form.Instance.TextBox187.Text = 詳細Ⅱ欄187
                    ' 詳細Ⅲ区分8 is text from record 15 and is compared as a number here.
                    If 詳細Ⅲ区分8 = 1 Then
                        HomeDetailSettingsForm2.Instance.RadioButton23.Checked = True
                    ElseIf 詳細Ⅲ区分8 = 2 Then
                        HomeDetailSettingsForm2.Instance.RadioButton22.Checked = True
                    End If
                End If
            End If

            ' The file view is rebuilt only when RadioButton2 is checked. TextBox78 is emptied
            ' first, so opening several files does not pile up their listings.
            If RadioButton2.Checked = False Then
            Else
                定数文字 = New Font("ＭＳ Ｐゴシック", 8)

                ファイル.Instance.TextBox78.Text = ""
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【基本諸元】"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－諸元Ⅰ－"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　軸角"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯直角圧力角"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車１歯数"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　設計基準面 "
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－諸元Ⅱ－"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　軸間距離"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　回転比"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車２歯数"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　設計基準点"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯直角モジュール"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　補助　－再設定範囲の候補"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　補助　－微調方法"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－諸元Ⅲ－"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車１歯幅"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車２歯幅"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車１バックラッシュ量"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車２バックラッシュ量"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－諸元Ⅳ－"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車１転位係数"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車２転位係数"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－諸元Ⅴ－"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　軸間加工誤差１"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　軸間加工誤差２"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　軸間組立誤差１"
                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　軸間組立誤差２"

                ' The basic section list above is written for every format. Everything from here
                ' on is listed only for 平歯車全, in the same order as the screens filled above.
                If ファイル読込開発用 = "平歯車全" Then
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【ファイル補助】"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　保存　データ選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【解析 】"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析項目選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【歯車設定 】　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　ねじれ方向"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面の左右"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【表示設定 】　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図一括変更　図倍率選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図一括変更　図センター"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車１の表示精度"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車２の表示精度"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　変数選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　表示タイプ選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【解析Ⅰ　詳細設定 】"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－設計図－　☒入出力無　個別に入出力"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－外形－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車選択　歯車1"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－諸量－　☒入出力無"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－各種設計－　☒一部入出力無"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　ピニオン歯数"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車１またぎ歯数"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車２またぎ歯数　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－設計基準　選択－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　設計基準面等選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　ピッチ円筒等選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　同時解析選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－歯面基準－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面１基準選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面２基準選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　同時解析選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－歯面－　"
                    ' This entry and the other marker-dependent entries below appear only when the
                    ' header carries the matching marker. This keeps the listing in step with the
                    ' records that such a file contains.
                    If 追加20 = "追加20" Then
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析項目選択　"
                    End If
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面数選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　表示方法選択"
                    ' Three more entries in the surface section appear only for files with the
                    ' 追加20 marker.
                    If 追加20 = "追加20" Then
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　包絡と軌跡の選択　"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　ラック軌跡範囲設定"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　包絡線位置係数設定　"
                    End If
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－会線－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　各種選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－触線－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯車選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　各種選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【解析Ⅱ　詳細設定 】"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－速度－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　速度選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　同時解析選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　場所選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　表示倍率係数設定"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　表示数設定"
                    ' The slip-ratio section is listed only for files marked 追加19, the same marker
                    ' that enables the record 14 values applied above.
                    If 追加19 = "追加19" Then
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－すべり率－"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　すべり率選択"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　すべり率同時会線"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　すべり率場所選択"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　すべり率表示倍率係数設定"
                    End If
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－曲率－"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　曲率選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　同時解析選択　会線"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　場所選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　表示倍率設定"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　方向選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－歯あたり－"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　（同時解析選択）"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　場所選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　すきま設定"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－切り下げ－"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面表示　歯幅"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－クラウニング－"
                    ' In the crowning section, entries that depend on the marker alternate with
                    ' fixed ones, so the listing order changes with the marker.
                    If 追加20 = "追加20" Then
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　クラウニングの有無設定 "
                    End If
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　評価方法選択"
                    ' The accuracy entry also depends on 追加20.
                    If 追加20 = "追加20" Then
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　精度選択"
                    End If
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析諸元設定"
                    ' The machining crowning entry is the last 追加20-dependent line in this
                    ' section.
                    If 追加20 = "追加20" Then
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　加工用各種クラウニング諸元 "
                    End If
                    ' Both profile correction sections depend on 追加19.
                    If 追加19 = "追加19" Then
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－歯形修正－　"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　データ作成と表示"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　修正歯面表示"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　歯形１回転角(°)範囲　始"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　歯形１回転角(°)範囲　終"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯形軌跡表示分割係数"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　歯形対mの歯形１ずれ角(°)"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　歯形個別表示"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯形修正同時会線"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－歯形修正(2)－　"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯形修正有無"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　修正歯形形状"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　直線歯形修正始点位置係数 歯形１"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　直線歯形修正始点位置係数 歯形２"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　直線修正角 歯形１"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　直線修正角 歯形２"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　円弧修正始点位置係数 歯形１"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　円弧歯形始点位置係数 歯形２"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　円弧半径係数 歯形１"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　円弧半径係数 歯形２"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　円弧半径 歯形１"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　円弧半径 歯形２"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　位置係数(境界点) 歯形１"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　☒入出力無　位置係数(境界点) 歯形２"
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－歯形修正(3)－　　"
                    End If
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【解析Ⅲ　詳細設定 】"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－データ出力－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面数"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　表示方法"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－データ入力－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－ＤＸＦ変換－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－歯面動画－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　表示設定"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面動画データ選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－歯面立体－　"
                    ' One more 追加20 entry appears in the solid view section.
                    If 追加20 = "追加20" Then
                        ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　新規-追加の選択"
                    End If
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　表示設定"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　歯面立体データ選択"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【解析Ⅳ　詳細設定 】　☒入出力無－個別入出力　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【解析図 】　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－解析図－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図センタ"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図入力表示倍率"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－解析図Ｓ－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図Ｓ入力表示倍率"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－解析図Ｂ－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図Ｂセンタ"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図Ｂ入力表示倍率"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－解析図１－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図１センタ"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図１入力表示倍率"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－解析図２－　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図２センタ"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　解析図２入力表示倍率"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－解析図Ｃ－　☒入出力無　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－解析図Ｃ２－　☒入出力無　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【図特性図 】　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－図特性図－　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　特性図１表示倍率"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－特性図２－　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　特性図２表示倍率"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　－特性図３－　☒入出力無　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【動画図 】　　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　動画回数"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　　　　動画スピード"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "【立体図 】　☒入出力無　"
                    ファイル.Instance.TextBox78.Text += ControlChars.NewLine
                End If

                ファイル.Instance.TextBox78.Text += ControlChars.NewLine + "　"
            End If

            ' The file is not read after this point.
            Finally
                ' Runs on every exit from the Try. When a conversion error is thrown, it then
                ' continues out of the handler, skipping the wait window, the recomputation and
                ' the check box count.
                objReader.Close()
            End Try

            各種コーション表示.Show()
            各種コーション表示.Label1.Visible = False
            各種コーション表示.Label2.Visible = False
            各種コーション表示.Button1.Visible = False
            各種コーション表示.Size = New System.Drawing.Size(500, 50)
            各種コーション表示.Text = "少しお待ちください．"

            ' From here the screens are recomputed from the values just placed in them. The basic
            ' design routines run first, then the main and detailed ones, then the display. The
            ' wait window opened above is closed once they finish.
            ReDim p(30)

            設計基本諸元設計.Instance.基本諸元設計コントロール()
            設計基本諸元設計.Instance.基本諸元設計確定コントロール()
            設計諸元設計.Instance.主要諸元コントロール()
            設計諸元設計.Instance.諸元コントロール()

            設計基本諸元設計.Instance.基本諸元表示()

            各種コーション表示.Close()
        End If

        ' ソート最大 is local and starts at 0 on every call, so setting it to 1 here is the same as
        ' adding 1. These checks run after the If block, so they also run when the dialog is
        ' cancelled.
        If 設計基本諸元設計.Instance.CheckBox1.Checked = True Then ソート最大 = 1
        ' Each further ticked box adds 1. For a positional file, L6 has just cleared CheckBox1,
        ' CheckBox2, CheckBox4 and CheckBox5, because their flags stayed 0.
        If 設計基本諸元設計.Instance.CheckBox2.Checked = True Then ソート最大 = ソート最大 + 1
        If 設計基本諸元設計.Instance.CheckBox3.Checked = True Then ソート最大 = ソート最大 + 1
        ' CheckBox4 and CheckBox5 are counted the same way. For example, a record 4 storing 1, 1,
        ' 0, 0 with CheckBox3 still ticked gives exactly 3 and keeps the loaded state.
        If 設計基本諸元設計.Instance.CheckBox4.Checked = True Then ソート最大 = ソート最大 + 1
        If 設計基本諸元設計.Instance.CheckBox5.Checked = True Then ソート最大 = ソート最大 + 1
        ' The load counts as a valid selection only when exactly three of CheckBox1 to CheckBox5
        ' on the basic design form are checked. Any other count resets them to 1, 2 and 3 checked
        ' and 4 and 5 cleared. For example, a file that checks 1, 2 and 4 while CheckBox3 is still
        ' checked from before gives a count of 4, which triggers the reset.
        If ソート最大 = 3 Then GoTo L7

        設計基本諸元設計.Instance.CheckBox1.Checked = True
        設計基本諸元設計.Instance.CheckBox2.Checked = True
        設計基本諸元設計.Instance.CheckBox3.Checked = True
        設計基本諸元設計.Instance.CheckBox4.Checked = False
        設計基本諸元設計.Instance.CheckBox5.Checked = False
' Both the early exit and the exact-three case end here and leave the check boxes as they are.
L7:
    End Sub

    End Class
