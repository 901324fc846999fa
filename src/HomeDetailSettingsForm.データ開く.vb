' Loads a saved gear drawing file that the user picks back into the settings screens. The click
' handler shows a file dialog, reads the chosen text file as Shift_JIS, splits each line on commas
' and dispatches on its first field (2 through 9). Each record type fills text boxes and radio
' buttons on Instance, and type 9 also fills a few boxes on HomeDetailSettings2Form. The type 3
' record reuses values kept from the type 2 record, so the order of records in the file matters.
' After the file is closed, the handler runs a fixed chain of HomeDetailSettings2Form routines and
' 設計設計図's control routine with two radio buttons forced on. It then re-applies the earlier radio
' choices and brings Instance to the front.
Imports System.IO
Imports System.Text

Partial Public Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    '１６　設計図・スタート

    Private Sub Button16_Click_1(sender As Object, e As EventArgs) Handles Button16.Click

        'Shift_JISを取得する
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")

        'OpenFileDialogクラスのインスタンスを作成
        Dim openFileDialog1 As New OpenFileDialog()

        ' FOLDER_PATH holds the full path of the chosen file, not a folder. It stays empty when
        ' the dialog is cancelled, which is what the early exit below tests.
        Dim FOLDER_PATH As String = ""

        Dim カレントフォルダ As String

        カレントフォルダ = GetExeAppPath() & "\User\設計図"

        ' The dialog opens in the User\設計図 folder under the executable's path, but the user can
        ' still browse elsewhere.
        openFileDialog1.InitialDirectory = カレントフォルダ
        ' Text files are listed first, so .txt is the default filter. "All files" lets other
        ' extensions be opened, and they are parsed the same way.
        openFileDialog1.Filter = _
    "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        ' Only OK goes on; Cancel or closing the dialog leaves FOLDER_PATH empty.
        If openFileDialog1.ShowDialog(Me) = _
           Windows.Forms.DialogResult.OK Then
            '選択されたファイル名を取得する
            Dim ファイル名 As String

            ファイル名 = openFileDialog1.FileName 'フルパス取得

            FOLDER_PATH = ファイル名

            Dim strFileNameNoExt As String
            ' For example, a file ...\設計図\A01.txt gives A01.
            strFileNameNoExt = System.IO.Path.GetFileNameWithoutExtension(FOLDER_PATH)

            ' The drawing name is written to Instance before the file is read, so it changes even
            ' if parsing later fails.
            Instance.TextBox103.Text = strFileNameNoExt

        End If

        ' When nothing was chosen, the handler returns without touching any other control.
        If FOLDER_PATH = "" Then
            Exit Sub
        End If

        'ファイルを開く
        Dim sr As StreamReader = New StreamReader(FOLDER_PATH, enc)
        ' Finally closes the reader on normal end, on Exit Do and when an exception escapes. The
        ' exception itself is not caught, so the handler stops and nothing after End Try runs.
        Try

        ' These locals are declared outside the loop, so values read from one record line survive
        ' into later iterations. The type 3 branch relies on this to repeat 転位量 and 歯数 from the
        ' type 2 line.
        Dim 歯車歯形1 As String
        Dim 歯車歯形2 As String
        Dim 歯形基準平面 As String
        Dim 基準ラック歯形 As String
        Dim モジュール As String
        Dim 圧力角 As String
        Dim 歯数1 As String
        Dim 歯数2 As String
        Dim ねじれ角 As String
        Dim ねじれ方向1 As String
        Dim ねじれ方向2 As String
        Dim 基準ピッチ円直径1 As String
        Dim 基準ピッチ円直径2 As String
        Dim 転位量1 As String
        Dim 転位量2 As String
        Dim 全歯たけ As String
        Dim またぎ歯厚1 As String
        Dim またぎ歯厚上公差1 As String
        Dim またぎ歯厚下公差1 As String
        Dim またぎ歯数1 As String

        Dim またぎ歯厚2 As String
        Dim またぎ歯厚上公差2 As String
        Dim またぎ歯厚下公差2 As String
        Dim またぎ歯数2 As String
        Dim 仕上方法1 As String
        Dim 仕上方法2 As String
        ' Declared as Double because the type 3 branch converts these with CDbl, so a non-numeric
        ' 精度 field throws InvalidCastException.
        Dim 精度1 As Double
        Dim 精度2 As Double
        Dim 中心距離 As String
        Dim 基礎円直径1 As String
        Dim 基礎円直径2 As String
        Dim バックラッシュ1 As String
        Dim バックラッシュ2 As String
        Dim 歯形修正有無1 As String
        Dim 歯形修正有無2 As String
        Dim クラウニング有無1 As String
        Dim クラウニング有無2 As String
        Dim 材料1 As String
        Dim 材料2 As String
        Dim 熱処理1 As String

        Dim 熱処理2 As String
        Dim 外径1 As String
        Dim 外径2 As String
        Dim 歯幅1 As String
        Dim 歯幅2 As String
        Dim コーナーRC1_歯車1 As String
        Dim コーナーRC2_歯車1 As String
        Dim コーナーRC1_歯車2 As String
        Dim コーナーRC2_歯車2 As String
        Dim 各種公差1_歯車1 As String
        Dim 各種公差2_歯車1 As String
        Dim 各種公差3_歯車1 As String
        Dim 各種公差1_歯車2 As String
        Dim 各種公差2_歯車2 As String
        Dim 各種公差3_歯車2 As String
        Dim 削り代1_歯車1 As String
        Dim 削り代2_歯車1 As String
        Dim 削り代3_歯車1 As String
        Dim 削り代4_歯車1 As String
        Dim 削り代5_歯車1 As String

        Dim 削り代1_歯車2 As String
        Dim 削り代2_歯車2 As String
        Dim 削り代3_歯車2 As String
        Dim 削り代4_歯車2 As String
        Dim 削り代5_歯車2 As String
        ' The type 5 branch converts these with CDbl and writes them back to text boxes through
        ' implicit Double-to-String conversion, so "0.50" in the file shows as "0.5", formatted by
        ' the current culture.
        Dim 直線修正量h1_歯車1 As Double
        Dim 直線修正量h2_歯車1 As Double
        Dim 直線修正量h1_歯車2 As Double
        Dim 直線修正量h2_歯車2 As Double
        Dim クラウニング量H1_歯車1 As Double
        Dim クラウニング量H2_歯車1 As Double
        Dim クラウニング量H1_歯車2 As Double
        Dim クラウニング量H2_歯車2 As Double
        Dim コーナー処理1 As String
        Dim コーナー処理2 As String
        Dim 表面性状1 As String
        Dim 表面性状2 As String

        ' Filled from the type 6 record and used only to pick radio buttons; they are never
        ' written to a text box.
        Dim 各種公差1有無_歯車1 As String
        Dim 各種公差2有無_歯車1 As String
        Dim 各種公差3有無_歯車1 As String
        Dim 各種公差1有無_歯車2 As String
        Dim 各種公差2有無_歯車2 As String
        Dim 各種公差3有無_歯車2 As String

        ' Filled only from the type 9 record.
        Dim 品名 As String
        Dim 品番 As String
        Dim 設計者 As String
        Dim 日付 As String
        Dim 注記1 As String
        Dim 注記2 As String
        Dim 注記3 As String
        Dim 外径上公差1 As String
        Dim 外径下公差1 As String
        Dim 外径上公差2 As String
        Dim 外径下公差2 As String

        Dim リストコア As String = 3.14159265358979

        ' Peek returns -1 at end of stream, so the loop reads every line until EOF unless the
        ' terminating check at the bottom ends it first.
        Do While sr.Peek() > -1
            Dim line As String

            line = sr.ReadLine()

            Dim sData() As String

            ' Split has no limit and no quoting rule, so a comma inside a value splits it into two
            ' fields and shifts every later column.
            sData = Split(line, ",")

            Dim 種類 As String
            ' Declared inside the loop but reassigned on every line, so no column value carries
            ' over from one record to the next.
            Dim 列1, 列2, 列3, 列4, 列5, 列6, 列7, 列8 As String
            Dim 列9, 列10, 列11, 列12, 列13, 列14, 列15, 列16, 列17, 列18 As String
            Dim 列19, 列20, 列21, 列22, 列23, 列24, 列25, 列26, 列27, 列28 As String
            Dim 列29, 列30, 列31, 列32, 列33, 列34, 列35, 列36, 列37, 列38 As String
            ' sData(0) through sData(49) are read unconditionally, so every line, blank ones
            ' included, must split into at least 50 fields. A shorter line raises
            ' IndexOutOfRangeException at the first missing index.
            Dim 列39, 列40, 列41, 列42, 列43, 列44, 列45, 列46, 列47, 列48, 列49 As String

            種類 = sData(0)
            列1 = sData(1)
            列2 = sData(2)
            列3 = sData(3)
            列4 = sData(4)
            列5 = sData(5)
            列6 = sData(6)
            列7 = sData(7)
            列8 = sData(8)
            列9 = sData(9)
            列10 = sData(10)
            列11 = sData(11)
            列12 = sData(12)
            列13 = sData(13)
            列14 = sData(14)
            列15 = sData(15)
            列16 = sData(16)
            列17 = sData(17)
            列18 = sData(18)
            列19 = sData(19)
            列20 = sData(20)
            列21 = sData(21)
            列22 = sData(22)
            列23 = sData(23)
            列24 = sData(24)
            列25 = sData(25)
            列26 = sData(26)
            列27 = sData(27)
            列28 = sData(28)
            列29 = sData(29)
            列30 = sData(30)
            列31 = sData(31)
            列32 = sData(32)
            列33 = sData(33)
            列34 = sData(34)
            列35 = sData(35)
            列36 = sData(36)
            列37 = sData(37)
            列38 = sData(38)
            列39 = sData(39)
            列40 = sData(40)
            列41 = sData(41)
            列42 = sData(42)
            列43 = sData(43)
            列44 = sData(44)
            列45 = sData(45)
            列46 = sData(46)
            列47 = sData(47)
            列48 = sData(48)
            列49 = sData(49)

            ' 種類 is a String compared with an Integer, so VB compares numerically, and a
            ' non-numeric first field throws InvalidCastException. Each record type reads only the
            ' even columns from 列8 onward; the odd columns between them are never used.
            If 種類 = 2 Then

                歯車歯形1 = 列8
                歯車歯形2 = 列10
                歯形基準平面 = 列12
                基準ラック歯形 = 列14
                モジュール = 列16
                圧力角 = 列18
                歯数1 = 列20
                歯数2 = 列22
                ねじれ角 = 列24
                ねじれ方向1 = 列26
                ねじれ方向2 = 列28
                基準ピッチ円直径1 = 列30
                基準ピッチ円直径2 = 列32
                転位量1 = 列34
                転位量2 = 列36
                全歯たけ = 列38
                またぎ歯厚1 = 列40
                またぎ歯厚上公差1 = 列42
                またぎ歯厚下公差1 = 列44
                またぎ歯数1 = 列46

                ' Columns 列8 to 列46 of the type 2 line go to these boxes. The last value is
                ' またぎ歯数1; the matching values for the second gear arrive in the type 3 record.
                Instance.TextBox12.Text = 歯車歯形1

                Instance.TextBox32.Text = 歯車歯形2
                Instance.TextBox12.Text = 歯車歯形1

                Instance.TextBox32.Text = 歯車歯形2

                Instance.TextBox15.Text = 歯形基準平面

                Instance.TextBox8.Text = 基準ラック歯形
                Instance.TextBox18.Text = モジュール

                Instance.TextBox20.Text = 圧力角

                Instance.TextBox58.Text = 歯数1

                Instance.TextBox1.Text = 歯数2

                Instance.TextBox4.Text = ねじれ角

                Instance.TextBox19.Text = ねじれ方向1

                Instance.TextBox39.Text = ねじれ方向2

                Instance.TextBox21.Text = 基準ピッチ円直径1

                Instance.TextBox34.Text = 基準ピッチ円直径2

                Instance.TextBox25.Text = 転位量1

                Instance.TextBox11.Text = 転位量2

                Instance.TextBox23.Text = 全歯たけ

                Instance.TextBox7.Text = またぎ歯厚1

                Instance.TextBox54.Text = またぎ歯厚上公差1

                Instance.TextBox10.Text = またぎ歯厚下公差1

                Instance.TextBox30.Text = またぎ歯数1

            End If

            ' Type 3 continues where type 2 stopped: its first four values are the second gear's
            ' またぎ values.
            If 種類 = 3 Then

                またぎ歯厚2 = 列8
                またぎ歯厚上公差2 = 列10
                またぎ歯厚下公差2 = 列12
                またぎ歯数2 = 列14
                仕上方法1 = 列16
                仕上方法2 = 列18
                精度1 = CDbl(列20)
                精度2 = CDbl(列22)
                中心距離 = 列24
                基礎円直径1 = 列26
                基礎円直径2 = 列28
                バックラッシュ1 = 列30
                バックラッシュ2 = 列32
                歯形修正有無1 = 列34
                歯形修正有無2 = 列36
                クラウニング有無1 = 列38
                クラウニング有無2 = 列40
                材料1 = 列42
                材料2 = 列44
                熱処理1 = 列46

                Instance.TextBox57.Text = またぎ歯厚2

                Instance.TextBox40.Text = またぎ歯厚上公差2

                Instance.TextBox41.Text = またぎ歯厚下公差2

                Instance.TextBox56.Text = またぎ歯数2

                Instance.TextBox27.Text = 仕上方法1

                Instance.TextBox53.Text = 仕上方法2

                ' CStr of the Double means a file value of "6.50" is displayed as "6.5".
                Instance.TextBox3.Text = CStr(精度1)

                Instance.TextBox55.Text = CStr(精度2)

                ' These four boxes receive 転位量 and 歯数 held over from the type 2 record, not
                ' columns of this line. If no type 2 line came earlier, the variables are still
                ' Nothing and the boxes become empty.
                Instance.TextBox9.Text = 転位量2

                Instance.TextBox49.Text = 転位量1

                Instance.TextBox33.Text = 歯数2

                Instance.TextBox52.Text = 歯数1

                Instance.TextBox24.Text = 中心距離

                Instance.TextBox14.Text = 基礎円直径1

                Instance.TextBox48.Text = 基礎円直径2

                Instance.TextBox26.Text = バックラッシュ1

                Instance.TextBox46.Text = バックラッシュ2

                ' A radio button is set only on an exact match of "無" or "有". Any other value,
                ' including one with extra spaces, leaves both buttons as they were.
                If 歯形修正有無1 = "無" Then
                    Instance.RadioButton51.Checked = True
                End If

                If 歯形修正有無1 = "有" Then
                    Instance.RadioButton54.Checked = True
                End If

                If 歯形修正有無2 = "無" Then
                    Instance.RadioButton56.Checked = True
                End If

                If 歯形修正有無2 = "有" Then
                    Instance.RadioButton55.Checked = True
                End If

                '耐摩耗性向上処理の選択
                If クラウニング有無1 = "無" Then
                    ' The crowning choice of each gear follows the same exact-match rule.
                    Instance.RadioButton60.Checked = True
                End If

                If クラウニング有無1 = "有" Then
                    Instance.RadioButton59.Checked = True
                End If

                If クラウニング有無2 = "無" Then
                    Instance.RadioButton58.Checked = True
                End If

                If クラウニング有無2 = "有" Then
                    Instance.RadioButton57.Checked = True
                End If

                '歯車、ラック
                Instance.TextBox17.Text = 材料1
                ' 熱処理1 ends this record; 熱処理2 arrives as the first value of the type 4 record.
                Instance.TextBox51.Text = 材料2

                Instance.TextBox16.Text = 熱処理1

            End If

            ' Type 4 carries the second gear's heat treatment, outer diameters, face widths,
            ' corner sizes, tolerances and the first gear's five 削り代 values.
            If 種類 = 4 Then

                熱処理2 = 列8
                外径1 = 列10
                外径2 = 列12
                歯幅1 = 列14
                歯幅2 = 列16
                コーナーRC1_歯車1 = 列18
                コーナーRC2_歯車1 = 列20
                コーナーRC1_歯車2 = 列22
                コーナーRC2_歯車2 = 列24
                各種公差1_歯車1 = 列26
                各種公差2_歯車1 = 列28
                各種公差3_歯車1 = 列30
                各種公差1_歯車2 = 列32
                各種公差2_歯車2 = 列34
                各種公差3_歯車2 = 列36
                削り代1_歯車1 = 列38
                削り代2_歯車1 = 列40
                削り代3_歯車1 = 列42
                削り代4_歯車1 = 列44
                削り代5_歯車1 = 列46

                ' Each value goes to a single box as text, with no conversion or check.
                Instance.TextBox50.Text = 熱処理2

                Instance.TextBox93.Text = 外径1
                Instance.TextBox92.Text = 外径2

                Instance.TextBox108.Text = 歯幅1

                Instance.TextBox109.Text = 歯幅2

                Instance.TextBox78.Text = コーナーRC1_歯車1

                Instance.TextBox76.Text = コーナーRC2_歯車1

                Instance.TextBox77.Text = コーナーRC1_歯車2

                Instance.TextBox75.Text = コーナーRC2_歯車2

                Instance.TextBox72.Text = 各種公差1_歯車1

                Instance.TextBox70.Text = 各種公差2_歯車1

                Instance.TextBox74.Text = 各種公差3_歯車1

                Instance.TextBox71.Text = 各種公差1_歯車2

                Instance.TextBox69.Text = 各種公差2_歯車2

                Instance.TextBox73.Text = 各種公差3_歯車2

                Instance.TextBox60.Text = 削り代1_歯車1

                Instance.TextBox61.Text = 削り代2_歯車1

                Instance.TextBox66.Text = 削り代3_歯車1

                Instance.TextBox63.Text = 削り代4_歯車1

                Instance.TextBox68.Text = 削り代5_歯車1

            End If

            ' Type 5 finishes the second gear's 削り代 values and carries the eight numeric 直線修正量 and
            ' クラウニング量 fields. Any of those eight that is not a number throws from CDbl before any
            ' box on this line is written.
            If 種類 = 5 Then

                削り代1_歯車2 = 列8
                削り代2_歯車2 = 列10
                削り代3_歯車2 = 列12
                削り代4_歯車2 = 列14
                削り代5_歯車2 = 列16

                直線修正量h1_歯車1 = CDbl(列18)
                直線修正量h2_歯車1 = CDbl(列20)
                直線修正量h1_歯車2 = CDbl(列22)
                直線修正量h2_歯車2 = CDbl(列24)

                クラウニング量H1_歯車1 = CDbl(列26)
                クラウニング量H2_歯車1 = CDbl(列28)

                クラウニング量H1_歯車2 = CDbl(列30)
                クラウニング量H2_歯車2 = CDbl(列32)

                コーナー処理1 = 列34
                コーナー処理2 = 列36
                表面性状1 = 列38
                表面性状2 = 列40

                Instance.TextBox64.Text = 削り代1_歯車2

                Instance.TextBox59.Text = 削り代2_歯車2

                Instance.TextBox65.Text = 削り代3_歯車2

                Instance.TextBox62.Text = 削り代4_歯車2

                Instance.TextBox67.Text = 削り代5_歯車2

                ' The Double is converted implicitly to text, so 0.010 in the file shows as 0.01.
                Instance.TextBox87.Text = 直線修正量h1_歯車1
                Instance.TextBox85.Text = 直線修正量h2_歯車1
                Instance.TextBox86.Text = 直線修正量h1_歯車2

                Instance.TextBox84.Text = 直線修正量h2_歯車2

                Instance.TextBox44.Text = クラウニング量H1_歯車1
                Instance.TextBox38.Text = クラウニング量H2_歯車1

                Instance.TextBox43.Text = クラウニング量H1_歯車2
                Instance.TextBox36.Text = クラウニング量H2_歯車2

                ' The three-way choice "無", "R" or "C" is matched exactly; anything else leaves
                ' the buttons unchanged.
                If コーナー処理1 = "無" Then
                    Instance.RadioButton11.Checked = True
                End If

                If コーナー処理1 = "R" Then
                    Instance.RadioButton72.Checked = True
                End If

                If コーナー処理1 = "C" Then
                    Instance.RadioButton71.Checked = True
                End If

                If コーナー処理2 = "無" Then
                    Instance.RadioButton15.Checked = True
                End If

                If コーナー処理2 = "R" Then
                    Instance.RadioButton22.Checked = True
                End If

                If コーナー処理2 = "C" Then
                    Instance.RadioButton19.Checked = True
                End If

                '歯車の長さ方向
                If 表面性状1 = "無" Then
                    ' The four values "無", "自由", "削り有り" and "削り無し" each select one button. An
                    ' unmatched value changes nothing, so an earlier selection stays.
                    Instance.RadioButton23.Checked = True
                End If

                If 表面性状1 = "自由" Then
                    Instance.RadioButton13.Checked = True
                End If

                If 表面性状1 = "削り有り" Then
                    Instance.RadioButton12.Checked = True

                End If

                If 表面性状1 = "削り無し" Then
                    Instance.RadioButton14.Checked = True

                End If

                '歯溝
                If 表面性状2 = "無" Then
                    ' The second surface choice uses the same four values with its own set of
                    ' buttons.
                    Instance.RadioButton24.Checked = True
                End If

                If 表面性状2 = "自由" Then
                    Instance.RadioButton20.Checked = True
                End If

                If 表面性状2 = "削り有り" Then
                    Instance.RadioButton21.Checked = True
                End If

                If 表面性状2 = "削り無し" Then
                    Instance.RadioButton16.Checked = True
                End If

            End If

            If 種類 = 6 Then

                各種公差1有無_歯車1 = 列8
                各種公差2有無_歯車1 = 列10
                各種公差3有無_歯車1 = 列12
                各種公差1有無_歯車2 = 列14
                各種公差2有無_歯車2 = 列16
                各種公差3有無_歯車2 = 列18

                ' The comparisons include a trailing space ("無 " and "有 "), so only fields stored
                ' with that space select a button; "無" alone matches nothing.
                If 各種公差1有無_歯車1 = "無 " Then

                    Instance.RadioButton25.Checked = True
                End If

                If 各種公差1有無_歯車1 = "有 " Then

                    Instance.RadioButton27.Checked = True
                End If

                If 各種公差2有無_歯車1 = "無 " Then

                    Instance.RadioButton26.Checked = True

                End If

                If 各種公差2有無_歯車1 = "有 " Then
                    Instance.RadioButton28.Checked = True

                End If

                If 各種公差3有無_歯車1 = "無 " Then
                    Instance.RadioButton29.Checked = True

                End If

                If 各種公差3有無_歯車1 = "有 " Then
                    Instance.RadioButton30.Checked = True

                End If

                If 各種公差1有無_歯車2 = "無 " Then
                    Instance.RadioButton35.Checked = True

                End If

                If 各種公差1有無_歯車2 = "有 " Then
                    Instance.RadioButton36.Checked = True

                End If

                If 各種公差2有無_歯車2 = "無 " Then
                    Instance.RadioButton33.Checked = True

                End If

                If 各種公差2有無_歯車2 = "有 " Then
                    Instance.RadioButton34.Checked = True

                End If

                If 各種公差3有無_歯車2 = "無 " Then
                    Instance.RadioButton31.Checked = True

                End If

                If 各種公差3有無_歯車2 = "有 " Then
                    Instance.RadioButton32.Checked = True

                End If
            End If

            ' Declared on each pass before the branches. Only the type 7, 8 and 9 branches fill
            ' them, and each value is used only inside its own branch.
            Dim 値7_1, 値7_2, 値7_3, 値7_4, 値7_5, 値7_6, 値7_7, 値7_8, 値7_9, 値7_10 As String
            Dim 値7_11, 値7_12, 値7_13, 値7_14, 値7_15, 値7_16, 値7_17, 値7_18, 値7_19, 値7_20 As String
            Dim 値8_1, 値8_2, 値8_3, 値8_4 As String
            Dim 歯形修正始点半径1, 基礎円半径1, 歯形修正始点半径2, 基礎円半径2 As String
            Dim 円弧歯形半径1, 円弧歯形半径2, 詳細設定値1, 詳細設定値2, 詳細設定値3 As Double

            If 種類 = 7 Then

                ' 軸形状 selects one of three radio buttons. The twenty values that follow are
                ' written whichever shape was chosen.
                Dim 軸形状 As String = 列8
                値7_1 = 列10
                値7_2 = 列12
                値7_3 = 列14
                値7_4 = 列16
                値7_5 = 列18
                値7_6 = 列20
                値7_7 = 列22
                値7_8 = 列24
                値7_9 = 列26
                値7_10 = 列28
                値7_11 = 列30
                値7_12 = 列32
                値7_13 = 列34
                値7_14 = 列36
                値7_15 = 列38
                値7_16 = 列40
                値7_17 = 列42
                値7_18 = 列44
                値7_19 = 列46
                値7_20 = 列48

                If 軸形状 = "無" Then
                    Instance.RadioButton90.Checked = True
                End If

                If 軸形状 = "円筒" Then
                    Instance.RadioButton91.Checked = True
                End If

                If 軸形状 = "キー溝付円筒" Then
                    Instance.RadioButton92.Checked = True
                End If

                ' The text box numbers are not sequential. 値7_n always comes from column 8+2n, for
                ' example 値7_1 from 列10 and 値7_20 from 列48.
                Instance.TextBox124.Text = 値7_1
                Instance.TextBox126.Text = 値7_2
                Instance.TextBox127.Text = 値7_3
                Instance.TextBox136.Text = 値7_4
                Instance.TextBox134.Text = 値7_5
                Instance.TextBox135.Text = 値7_6
                Instance.TextBox152.Text = 値7_7
                Instance.TextBox137.Text = 値7_8
                Instance.TextBox138.Text = 値7_9
                Instance.TextBox133.Text = 値7_10
                Instance.TextBox144.Text = 値7_11
                Instance.TextBox145.Text = 値7_12
                Instance.TextBox151.Text = 値7_13
                Instance.TextBox146.Text = 値7_14
                Instance.TextBox147.Text = 値7_15
                Instance.TextBox132.Text = 値7_16
                Instance.TextBox153.Text = 値7_17
                Instance.TextBox154.Text = 値7_18
                Instance.TextBox150.Text = 値7_19
                Instance.TextBox148.Text = 値7_20

            End If

            ' Type 8 carries four more values, from 列8 to 列14.
            If 種類 = 8 Then

                値8_1 = 列8
                値8_2 = 列10
                値8_3 = 列12
                値8_4 = 列14

                Instance.TextBox149.Text = 値8_1
                Instance.TextBox131.Text = 値8_2
                Instance.TextBox155.Text = 値8_3
                Instance.TextBox156.Text = 値8_4

            End If

            ' Type 9 starts at 列10; 列8 is not read for this record. Five columns pass through
            ' CDbl, and a non-number in any of them throws before any box is written.
            If 種類 = 9 Then

                歯形修正始点半径1 = 列10
                基礎円半径1 = 列12
                円弧歯形半径1 = CDbl(列14)
                歯形修正始点半径2 = 列16
                基礎円半径2 = 列18
                円弧歯形半径2 = CDbl(列20)
                詳細設定値1 = CDbl(列22)
                詳細設定値2 = CDbl(列24)
                詳細設定値3 = CDbl(列26)
                品名 = 列28
                品番 = 列30
                設計者 = 列32
                日付 = 列34
                注記1 = 列36
                注記2 = 列38
                注記3 = 列40
                外径上公差1 = 列42
                外径下公差1 = 列44
                外径上公差2 = 列46
                外径下公差2 = 列48

                Instance.TextBox88.Text = 品名

                Instance.TextBox90.Text = 品番

                Instance.TextBox94.Text = 設計者

                Instance.TextBox91.Text = 日付

                Instance.TextBox99.Text = 歯形修正始点半径1

                Instance.TextBox100.Text = 基礎円半径1

                Instance.TextBox97.Text = 円弧歯形半径1

                Instance.TextBox119.Text = 歯形修正始点半径2

                Instance.TextBox114.Text = 基礎円半径2

                Instance.TextBox117.Text = 円弧歯形半径2

                ' These three values go to HomeDetailSettings2Form rather than Instance, so the
                ' second screen is filled before its routines run after the loop.
                HomeDetailSettings2Form.Instance.TextBox193.Text = 詳細設定値1
                HomeDetailSettings2Form.Instance.TextBox194.Text = 詳細設定値2
                HomeDetailSettings2Form.Instance.TextBox12.Text = 詳細設定値3

                Instance.TextBox121.Text = 注記1
                Instance.TextBox122.Text = 注記2
                Instance.TextBox123.Text = 注記3
                Instance.TextBox2.Text = 外径上公差1
                Instance.TextBox5.Text = 外径下公差1

                Instance.TextBox28.Text = 外径上公差2

                Instance.TextBox6.Text = 外径下公差2

            End If

            ' 列2 is the third field of the line and is compared numerically, so a non-numeric
            ' value throws. A value of 9 ends reading after this line has been dispatched, and any
            ' later lines are ignored. The check applies to every record type, not only type 9.
            If 列2 = 9 Then

                Exit Do

            End If

        Loop

        Finally
        'ファイルを閉じる
        sr.Close()
        End Try

        ' These six routines run only after the whole file has been read and closed, in this fixed
        ' order. An exception during reading skips all of them.
        Call HomeDetailSettings2Form.Instance.設計図より歯形修正諸元()

        Call HomeDetailSettings2Form.Instance.歯形修正設計諸元から解析諸元へ()
        Call HomeDetailSettings2Form.Instance.設計図から設計クラウニング量へ()
        Call HomeDetailSettings2Form.Instance.クラウニング量からピッチ平面上歯形の曲率半径へ()

        Call HomeDetailSettings2Form.Instance.ピッチ平面上曲率半径から相対曲率半径へ()
        Call HomeDetailSettings2Form.Instance.ピッチ平面上歯形の曲率半径から基礎平面上半径へ()

        ' The five flags record which of RadioButton30, 36, 29, 55 and 56 on the second
        ' screen were checked before 29 and 56 are forced on and the control routine runs, so
        ' the user's choice can be put back afterwards. They are Doubles: assigning True
        ' stores -1, and "= True" compares against -1.
        Dim 潤滑状態歯形修正量 As Double
        Dim 潤滑状態歯形修正量C As Double
        Dim 無潤滑状態歯形修正量 As Double
        Dim 歯面描画 As Double
        Dim 修正データ作成 As Double

        '歯形修正量の勘合を保存
        If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then

            潤滑状態歯形修正量 = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then

            潤滑状態歯形修正量C = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton29.Checked = True Then

            無潤滑状態歯形修正量 = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton55.Checked = True Then

            歯面描画 = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton56.Checked = True Then

            修正データ作成 = True
        End If

        ' Forced on only after their previous state is captured above, so the earlier choice can
        ' be re-applied after the control routine.
        HomeDetailSettings2Form.Instance.RadioButton29.Checked = True
        HomeDetailSettings2Form.Instance.RadioButton56.Checked = True

        ' RadioButton49 is on only while TextBox115 receives the file path, and it is cleared
        ' again before the control routine runs.
        Instance.RadioButton49.Checked = True

        Instance.TextBox115.Text = FOLDER_PATH

        Instance.RadioButton49.Checked = False

        ' Runs with RadioButton29 and RadioButton56 on and RadioButton49 off, whatever the user
        ' had chosen.
        Call My.Forms.設計設計図.設計図コントロール()

        ' Only flags set earlier are re-applied. Nothing here unchecks RadioButton29 or
        ' RadioButton56, so if they were off before, they stay on afterwards.
        If 潤滑状態歯形修正量 = True Then
            HomeDetailSettings2Form.Instance.RadioButton30.Checked = True

        End If

        If 潤滑状態歯形修正量C = True Then
            HomeDetailSettings2Form.Instance.RadioButton36.Checked = True

        End If

        If 無潤滑状態歯形修正量 = True Then
            HomeDetailSettings2Form.Instance.RadioButton29.Checked = True

        End If

        If 歯面描画 = True Then
            HomeDetailSettings2Form.Instance.RadioButton55.Checked = True

        End If

        If 修正データ作成 = True Then
            HomeDetailSettings2Form.Instance.RadioButton56.Checked = True

        End If

        ' Shows and raises Instance, the same object that every write above targets, rather than
        ' Me.
        Instance.Show()
        Instance.BringToFront()

    End Sub

End Class
