Option Explicit On
Imports System.IO
Imports System.Text

Partial Public Class ホーム
    Inherits Form

    ''' <summary>
    ''' Runs one analysis pass for the mode in v(5). It switches display options the mode needs,
    ''' validates every input that mode uses, can load profile data from a file, runs the
    ''' analysis or drawing and then puts the switched settings back. A failed check of the
    ''' 図解析図 or 設定表示設定 scales, and a cancelled profile file dialog, go to that
    ''' restoration (設定に戻す); every Exit Sub returns before it, so any option changed before
    ''' that failing check stays changed.
    ''' </summary>
    Sub メインソフト()

        ' The 61 elements declared here are replaced by whatever array 解析設定 returns. Only
        ' v(5), the mode number that every branch below dispatches on, is ever read, so that
        ' array must have at least six elements.
        Dim v(60) As Double
        ' Instance is the shared ホーム kept by the Instance property, which need not be Me. If that
        ' shared form has been disposed, this read creates a new one, makes it an MDI child of
        ' MDIParent1 and shows it before 解析設定 runs. Every later Instance reference in this method
        ' reaches that same shared form, while the final block reads RadioButton32 and
        ' RadioButton33 through Me, so the two sets of controls are the same only when Me is the
        ' shared form.
        v = Instance.解析設定()

        ' Filled only by the mode 3 conversion with RadioButton37 on, from the TextBox6 text of
        ' 設計基本諸元設計. The implicit conversion to Double throws InvalidCastException when that text
        ' is empty or not a number, and the restore section writes the number back, so "20.0"
        ' returns as "20".
        Dim 現在正面圧力角 As Double
        ' 右歯面１_1, 左歯面１_1 and 非歯面１_1 track HomeDetailSettingsForm RadioButton1, 2 and 3. They start
        ' at 0 in every call, so a button whose marker was never set is left alone at both restore
        ' points.
        Dim 右歯面１_1 As Double
        Dim 左歯面１_1 As Double
        Dim 非歯面１_1 As Double
        ' xp2, xbeta2, xa2 and xb2 hold, in order, TextBox46 of 設計基本諸元設計, TextBox10 of
        ' HomeDetailSettings2Form, and TextBox11 and TextBox10 of 設計基本諸元設計, captured just before
        ' the RadioButton26/28 path overwrites those boxes. Because they are Doubles, they restore
        ' numbers rather than the exact text the user typed.
        Dim xp2 As Double
        Dim xbeta2 As Double
        Dim xa2 As Double
        Dim xb2 As Double
        ' dr56, dr55, dr36 and dr35 stay 0 on every path except the RadioButton30/36 branch of
        ' mode 26, so for every other mode the recheck near the end changes nothing.
        Dim dr56 As Integer
        Dim dr55 As Integer
        Dim dr36 As Integer
        Dim dr35 As Integer
        Dim m_txt As String
        ' fpa05_31 is a Double, so the pressure angle comes back in number form: a TextBox6 of
        ' "20.00" is written back as "20".
        Dim fpa05_31 As Double
        ' -1 once fpa05_31 holds the user's TextBox6.
        Dim 正面圧力角変換_1 As Double

        '表示解析図数取得
        Dim 解析図数 As Double
        ' 表数 records which table-count button was on so it can be put back at the end. If none
        ' of the four is checked, 表数 stays 0 and nothing is restored.
        Dim 表数 As Integer
        ' The buttons are tested in the order 41, 42, 34, 40, and the first checked one decides
        ' 表数, so 表数 names a single button to restore. The value is taken here, before any switch
        ' below, so the final restore can undo every table-count change made during the run.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            表数 = 1
        ElseIf 設定表示設定.Instance.RadioButton42.Checked Then
            表数 = 2
        ElseIf 設定表示設定.Instance.RadioButton34.Checked Then
            表数 = 3
        ElseIf 設定表示設定.Instance.RadioButton40.Checked Then
            表数 = 4
        End If
        '動画用データ解析図１のときだけ計算
        Dim m As Double
        ' m is a copy of v(5) used only by the RadioButton40/34 swap here and its undo after
        ' 設定に戻す. Modes are Doubles compared with whole-number literals, so a value such as 6.5
        ' matches none of these tests and no mode Case below.
        m = v(5)
        ' For modes 6, 3, 26 and 40 to 43, RadioButton40 is swapped for RadioButton34 while
        ' the analysis runs. A mode added to this list must also be added to the matching list
        ' near the end.
        If m = 6 And 設定表示設定.Instance.RadioButton40.Checked Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        ' Each test reads RadioButton40 as it stands when the test runs. m can equal only one of
        ' the seven values, so at most one of these seven assignments fires in a call.
        If m = 3 And 設定表示設定.Instance.RadioButton40.Checked Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        ' Mode 26 is swapped here whether or not it later reaches its analysis. A failure in its
        ' profile checks leaves by Exit Sub with RadioButton34 still in place of RadioButton40,
        ' while a cancelled file dialog goes through 設定に戻す and undoes the swap.
        If m = 26 And 設定表示設定.Instance.RadioButton40.Checked Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        ' For modes 40 to 43 the swap stays in force through the HomeDetailSettingsForm2 scale
        ' checks and the animation or 3D call. Those modes skip the coordinate block, so this is
        ' their only table-count change.
        If m = 40 And 設定表示設定.Instance.RadioButton40.Checked Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If m = 41 And 設定表示設定.Instance.RadioButton40.Checked Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If m = 42 And 設定表示設定.Instance.RadioButton40.Checked Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If m = 43 And 設定表示設定.Instance.RadioButton40.Checked Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If

        Select Case v(5)
            Case 3
                ' RadioButton43 is on only while mode 3 runs and is cleared after 正面圧力角に戻す.
                Instance.RadioButton43.Checked = True
        End Select

        ' Mode 3 with RadioButton37 runs on converted input. TextBox8 is copied to TextBox57,
        ' the current TextBox6 value is saved, 正面圧力角代入 is applied, TextBox6 is set to 0 and
        ' RadioButton1 is forced, and then the design is recalculated. The block after
        ' 正面圧力角に戻す undoes each step.
        If v(5) = 3 AndAlso HomeDetailSettingsForm.Instance.RadioButton37.Checked Then '正面圧力角に変換
            設計基本諸元設計.Instance.TextBox57.Text = 設計基本諸元設計.Instance.TextBox8.Text
            現在正面圧力角 = 設計基本諸元設計.Instance.TextBox6.Text
            ' The -1 markers record which of RadioButton1, 2 or 3 was on before RadioButton1
            ' is forced below, so the restore block can recheck it. The Case 1, 34 arm uses
            ' the same variables with the value 1. The two uses cannot meet in one call,
            ' because they need different modes.
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                右歯面１_1 = -1
            End If
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                左歯面１_1 = -1
            End If
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                非歯面１_1 = -1
            End If
            HomeDetailSettingsForm.Instance.正面圧力角代入()

            設計基本諸元設計.Instance.TextBox6.Text = 0
            ' TextBox6 is 0 and RadioButton1 is checked before the two recalculations below, so
            ' 基本諸元設計コントロール and 基本諸元設計確定コントロール see the converted angle and side. The rest of this
            ' call keeps running with them until the restore section puts the user's values back.
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            Dim 設計基本(30) As Double
            設計基本諸元設計.Instance.基本諸元設計コントロール()
            設計基本諸元設計.Instance.基本諸元設計確定コントロール()
        End If

        Select Case v(5)
            Case 22
                ' Mode 22 saves the RadioButton50 or RadioButton44 choice as 1 or 2, then
                ' forces RadioButton42. If neither was on, 解析図数 stays 0 and nothing is put
                ' back at the end.
                If 設定表示設定.Instance.RadioButton50.Checked = True Then
                    解析図数 = 1
                ElseIf 設定表示設定.Instance.RadioButton44.Checked = True Then
                    解析図数 = 2
                End If
                設定表示設定.Instance.RadioButton42.Checked = True
        End Select

        ' With RadioButton26 or RadioButton28 on, only modes 1, 3 and 25 may run. Their
        ' axis-angle tolerance, tooth-trace radius and face width are validated, then written
        ' into the design form for the length of the run.
        If Instance.RadioButton26.Checked = True Or Instance.RadioButton28.Checked = True Then


            ' Only modes 1, 3 and 25 get the overwrite below. Mode 26 therefore never reaches its
            ' profile-file path while RadioButton26 or RadioButton28 is on, because the Else arm
            ' leaves first.
            If v(5) = 1 Or v(5) = 3 Or v(5) = 25 Then
                Dim pa As Double
                ' TextBox4 is converted without a TryParse guard, so empty or non-numeric text
                ' there throws InvalidCastException before any caution appears, although the boxes
                ' checked further down get a caution instead.
                pa = 設計基本諸元設計.Instance.TextBox4.Text
                Dim a As Double
                ' bb, the lower limit for the tooth-trace radius, takes its value from TextBox12
                ' here, before the TryParse check on the same box; text that is no number gives 0
                ' and is reported by that check.
                Double.TryParse(HomeDetailSettings2Form.Instance.TextBox12.Text, a)

                Dim mxb As Double
                Dim mib As Double
                ' Together the two bounds accept, for a face width of 30, a radius from 30 to 1000
                ' inclusive. A face width above 1000 leaves no radius that can pass both tests.
                Dim bb As Double
                Dim maxbeta As Double

                mxb = 0.1 * pa
                mib = 0.5 * pa
                ' The tooth-trace radius may not be smaller than the face width. With a face
                ' width of 20, a radius of 19.9 is rejected and 20 is accepted.
                bb = a
                ' Upper limit for the tooth-trace radius. 1000 itself passes and 1000.1 does
                ' not.
                maxbeta = 1000

                ' v1 is an Object, and passing it to Double.TryParse converts it back to String
                ' implicitly, so the parse sees the box text unchanged. A failed parse leaves
                ' allof at 0 just before the Exit Sub.
                Dim v1 As Object
                v1 = HomeDetailSettings2Form.Instance.TextBox9.Text
                Dim allof As Double
                Dim xallof As Double
                Dim iallof As Double

                xallof = 2
                iallof = -2
                ' Every failed input in this method follows the same pattern: show the owning
                ' form (here on TabPage5), clear the box, put a message naming the field in
                ' the caution dialog, and exit.
                If Double.TryParse(v1, allof) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    ' TabPage5 is selected before the box is cleared and the form brought to the
                    ' front, so the user lands on the page with TextBox9, TextBox10 and TextBox12,
                    ' the three fields this path validates.
                    HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage5
                    HomeDetailSettings2Form.Instance.TextBox9.Text = ""
                    HomeDetailSettings2Form.Instance.BringToFront()
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "軸角公差を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim v2 As Object
                v2 = HomeDetailSettings2Form.Instance.TextBox10.Text
                Dim xbeta As Double
                ' The radius is parsed before the face width, so when both are bad only the radius
                ' message appears: TextBox10 is cleared and TextBox12 keeps its text until the
                ' next run.
                If Double.TryParse(v2, xbeta) Then
                Else

                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage5
                    HomeDetailSettings2Form.Instance.TextBox10.Text = ""
                    HomeDetailSettings2Form.Instance.BringToFront()
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯筋半径を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim v3 As Object
                v3 = HomeDetailSettings2Form.Instance.TextBox12.Text
                ' TextBox12 is parsed a second time into a. bb was copied from the first parse
                ' before the checks began, so it already holds this face width for the range test
                ' below.
                If Double.TryParse(v3, a) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage5
                    HomeDetailSettings2Form.Instance.TextBox12.Text = ""
                    HomeDetailSettings2Form.Instance.BringToFront()
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯幅を半角の数値で入力してください．"
                    Exit Sub
                End If

                ' All range checks in this method use strict comparisons, so a value equal to
                ' either limit passes.
                If xbeta < bb Then
                    ' Example: with face width 20 and radius 15, this test fails because 15 < 20.
                    ' TextBox10 is cleared and the range caution is shown, while TextBox12 keeps
                    ' its 20. Nothing has been overwritten yet, so this Exit Sub needs no restore
                    ' of these boxes.
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage5

                    HomeDetailSettings2Form.Instance.TextBox10.Text = ""
                    HomeDetailSettings2Form.Instance.BringToFront()
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯筋半径を有効範囲内で入力してください．"
                    各種コーション表示.Label2.Text = ""
                    ' Both radius range failures also blank Label2 of the caution form. Every
                    ' other caution in this method sets only Label1, so text left in Label2 from
                    ' elsewhere stays visible next to those messages.
                    Exit Sub
                End If

                If maxbeta < xbeta Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage5

                    HomeDetailSettings2Form.Instance.TextBox10.Text = ""
                    HomeDetailSettings2Form.Instance.TextBox10.Text = ""
                    HomeDetailSettings2Form.Instance.BringToFront()
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯筋半径を有効範囲内で入力してください．"
                    各種コーション表示.Label2.Text = ""
                    Exit Sub
                End If


                ' These re-read the same boxes that passed TryParse above, so the values do
                ' not change. The implicit conversion and TryParse both follow the current
                ' culture.
                allof = HomeDetailSettings2Form.Instance.TextBox9.Text
                xbeta = HomeDetailSettings2Form.Instance.TextBox10.Text
                a = HomeDetailSettings2Form.Instance.TextBox12.Text

                Dim xa As Double
                xa = a

                '変換
                xp2 = 設計基本諸元設計.Instance.TextBox46.Text

                ' The four originals are read after every TryParse above has passed and before any
                ' box is written, so each earlier Exit Sub leaves all four boxes untouched.
                xbeta2 = HomeDetailSettings2Form.Instance.TextBox10.Text

                ' Because these saves are Doubles, an empty or non-numeric TextBox11 or TextBox10
                ' on 設計基本諸元設計 throws InvalidCastException here, even though the caution checks
                ' above have already passed.
                xa2 = 設計基本諸元設計.Instance.TextBox11.Text

                xb2 = 設計基本諸元設計.Instance.TextBox10.Text

                設計基本諸元設計.Instance.TextBox46.Text = allof
                ' Writing the parsed number back can reformat the text, for example "050"
                ' becomes "50". The face width goes into both TextBox11 and TextBox10. With a
                ' tolerance of 0.5 and a face width of 20, TextBox46 gets 0.5 and both boxes
                ' get 20 for the run.
                HomeDetailSettings2Form.Instance.TextBox10.Text = xbeta
                設計基本諸元設計.Instance.TextBox11.Text = a
                設計基本諸元設計.Instance.TextBox10.Text = xa
            Else
                ' Modes other than 1, 3 and 25 stop here without running anything. The display
                ' options switched above (RadioButton34 in place of RadioButton40,
                ' RadioButton42 for mode 22, RadioButton43 and the pressure-angle conversion
                ' for mode 3) are not restored on this path.
                Exit Sub
            End If

        End If
        '図解析図の動画時未表示
        図解析図.Instance.TextBox25.Visible = False
        図解析図.Instance.TextBox28.Visible = False
        図解析図.Instance.TextBox29.Visible = False
        図解析図.Instance.TextBox26.Visible = False
        図解析図.Instance.TextBox27.Visible = False
        図解析図.Instance.TextBox16.Visible = False
        図解析図.Instance.TextBox23.Visible = False
        図解析図.Instance.TextBox30.Visible = False
        図解析図.Instance.TextBox24.Visible = False
        図解析図.Instance.TextBox22.Visible = False
        図解析図.Instance.TextBox34.Visible = False
        図解析図.Instance.TextBox31.Visible = False
        図解析図.Instance.TextBox44.Visible = False
        図解析図.Instance.TextBox33.Visible = False
        図解析図.Instance.TextBox32.Visible = False
        図解析図.Instance.TextBox38.Visible = False
        図解析図.Instance.TextBox36.Visible = False
        図解析図.Instance.TextBox43.Visible = False
        図解析図.Instance.TextBox35.Visible = False
        図解析図.Instance.TextBox37.Visible = False
        '入力チェック
        Dim mixzumei As Double
        ' All fields are first checked for being numeric, and the ranges are checked only
        ' after every field parses. A parse message therefore always comes before any range
        ' message.
        Dim maxzumei As Double
        ' Each scale has its own lower and upper pair, even though all five pairs are 0.1 and 100:
        ' mixzumei/maxzumei for TextBox1, mixs/maxs for TextBox3, mixb/maxb for TextBox5,
        ' mix1/max1 for TextBox7 and mix2/max2 for TextBox9. Changing one pair moves the limit of
        ' just that scale.
        Dim mixs As Double
        Dim maxs As Double
        Dim mixb As Double
        Dim maxb As Double
        Dim mix1 As Double
        Dim max1 As Double
        Dim mix2 As Double
        Dim max2 As Double

        ' The five analysis-figure scales (TextBox1, 3, 5, 7 and 9) each accept 0.1 to 100
        ' inclusive. For example, 0.1 and 100 pass, while 0.09 and 100.01 are rejected.
        mixb = 0.1
        maxb = 100
        maxzumei = 100
        mixzumei = 0.1
        mixs = 0.1
        maxs = 100
        max1 = 100
        mix1 = 0.1
        max2 = 100
        mix2 = 0.1
        ' The Object holders such as str0 pass their text to TryParse through an implicit
        ' conversion. zumei stays 0 when the parse fails, but that branch jumps away before the
        ' value is read.
        Dim str0 As Object
        str0 = 図解析図.Instance.TextBox1.Text
        Dim zumei As Double
        ' Double.TryParse uses the current culture, which sets the decimal separator the user
        ' must type.
        If Double.TryParse(str0, zumei) Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を半角の数値で入力してください．"
            ' GoTo 設定に戻す, unlike Exit Sub, runs the restore section. The RadioButton34 swap, the
            ' mode 22 and mode 3 changes and any RadioButton26/28 overwrite are undone, and the
            ' analysis and 解析図説明コントロール are skipped. For example, mode 3 with RadioButton37 and a
            ' bad TextBox1 still gets 正面圧力角代入を戻す and its original TextBox6.
            GoTo 設定に戻す
        End If

        Dim str1 As Object
        str1 = 図解析図.Instance.TextBox3.Text
        Dim zumeis As Double
        ' The five scales are parsed in the order TextBox1, 3, 5, 7, 9. When several are bad, only
        ' the first one's box is cleared and reported. The others keep their text and are reported
        ' on a later run.
        If Double.TryParse(str1, zumeis) Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If

        Dim str2 As Object
        str2 = 図解析図.Instance.TextBox5.Text
        Dim zumeib As Double
        If Double.TryParse(str2, zumeib) Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If
        Dim str3 As Object
        str3 = 図解析図.Instance.TextBox7.Text
        Dim zumei1 As Double
        If Double.TryParse(str3, zumei1) Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If

        Dim str4 As Object
        str4 = 図解析図.Instance.TextBox9.Text
        Dim zumei2 As Double
        If Double.TryParse(str4, zumei2) Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If


        ' Example: TextBox1 = 0.05 parses and then fails here. TextBox1 is cleared and control
        ' jumps to 設定に戻す, so TextBox3 to TextBox9 are not range-checked in that run even if they
        ' are also out of range.
        If zumei < mixzumei Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If maxzumei < zumei Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If zumeis < mixs Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If maxs < zumeis Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If

        ' TextBox5 of 図解析図 is checked only after TextBox1 and TextBox3 have passed both their
        ' range tests.
        If zumeib < mixb Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If maxb < zumeib Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If

        If zumei1 < mix1 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If max1 < zumei1 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If zumei2 < mix2 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If max2 < zumei2 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        ' The characteristic-figure scale is checked only for mode 22 and has a narrower range
        ' of 1 to 10.
        If v(5) = 22 Then
            ' These checks read TextBox5 of 図特性図, a different box from TextBox5 of 図解析図. They run
            ' only for mode 22, after the five figure scales have passed and before the 設定表示設定
            ' scales are read.
            Dim mixtokuzumei As Double
            Dim maxtokuzumei As Double
            maxtokuzumei = 10
            mixtokuzumei = 1
            Dim str5 As Object
            str5 = 図特性図.Instance.TextBox5.Text
            Dim tokuzumei As Double
            If Double.TryParse(str5, tokuzumei) Then
            Else
                図特性図.Instance.Show()
                図特性図.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "特性図表示倍率を半角の数値で入力してください．"
                ' These three mode 22 failures leave by Exit Sub. RadioButton42, forced earlier
                ' for mode 22, therefore stays checked, and the saved RadioButton50 or
                ' RadioButton44 choice is not put back, unlike the GoTo failures just above.
                Exit Sub
            End If
            ' Example: 0.5 fails this test and TextBox5 is cleared; 1 passes both tests, and 10.5
            ' fails the next one.
            If tokuzumei < mixtokuzumei Then
                図特性図.Instance.Show()
                図特性図.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "特性図表示倍率を有効範囲内で入力してください．"
                Exit Sub
            End If
            If maxtokuzumei < tokuzumei Then
                図特性図.Instance.Show()
                図特性図.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "特性図表示倍率を有効範囲内で入力してください．"
                Exit Sub
            End If

        End If

        ' The batch scale and the worm and wheel first and second variable scales on 設定表示設定
        ' each accept 0.1 to 100.
        Dim mix1u As Double
        ' The batch scale (TextBox1) is bounded by mitu and matu below. mix1u/max1u bound the worm
        ' first variable (TextBox2), mix12/max12 the worm second (TextBox3), mix0/max0 the wheel
        ' first (TextBox5) and mixs0/maxs0 the wheel second (TextBox4).
        Dim max1u As Double
        max1u = 100
        mix1u = 0.1
        Dim mix12 As Double
        Dim max12 As Double
        max12 = 100
        mix12 = 0.1

        Dim mix0 As Double
        Dim max0 As Double
        max0 = 100
        mix0 = 0.1
        Dim mixs0 As Double
        Dim maxs0 As Double
        maxs0 = 100
        mixs0 = 0.1


        Dim mitu As Double
        Dim matu As Double
        matu = 100
        mitu = 0.1

        Dim str1u As Object
        str1u = 設定表示設定.Instance.TextBox1.Text
        Dim mainzumei As Double

        ' Failures in this section jump to 設定に戻す like the figure scales, so a bad display setting
        ' still undoes the switches made at the top for modes 3, 6, 22, 26 and 40 to 43.
        If Double.TryParse(str1u, mainzumei) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定一括倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If

        Dim str11u As Object
        str11u = 設定表示設定.Instance.TextBox2.Text
        Dim maiszumei1 As Double

        If Double.TryParse(str11u, maiszumei1) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox2.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第1変数倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If

        Dim str12u As Object
        str12u = 設定表示設定.Instance.TextBox3.Text
        Dim maiszumei12 As Double

        If Double.TryParse(str12u, maiszumei12) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第2変数倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If

        Dim str6u As Object
        str6u = 設定表示設定.Instance.TextBox5.Text
        Dim zumeiu As Double

        ' The wheel first variable is read from TextBox5 and the wheel second from TextBox4, so
        ' the box numbers here do not follow the field order.
        If Double.TryParse(str6u, zumeiu) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第1変数倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If
        Dim str7u As Object
        str7u = 設定表示設定.Instance.TextBox4.Text
        Dim maiszumei3u As Double

        If Double.TryParse(str7u, maiszumei3u) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox4.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第2変数倍率を半角の数値で入力してください．"
            GoTo 設定に戻す
        End If


        ' Example: a batch scale of 0.05 fails here and clears TextBox1. A value of 0.1 passes
        ' this test, and 100 then passes the upper one.
        If mainzumei < mitu Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定一括倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If matu < mainzumei Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定一括倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If

        If maiszumei1 < mix1u Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox2.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第1変数倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        ' Example: 150 in TextBox2 passes the lower test and fails here. TextBox2 is cleared and
        ' 設定に戻す runs.
        If max1u < maiszumei1 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox2.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第1変数倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If maiszumei12 < mix12 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第2変数倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If max12 < maiszumei12 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第2変数倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If zumeiu < mix0 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第1変数倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If max0 < zumeiu Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第1変数倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If maiszumei3u < mixs0 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第2変数倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If
        If maxs0 < maiszumei3u Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第2変数倍率を有効範囲内で入力してください．"
            GoTo 設定に戻す
        End If


        ' Limits for the ホーム詳細設定Ⅱ fields of modes 10, 12, 21, 22 and 24, and for the
        ' profile-modification fields of mode 26. Several fields share one pair of limits, so
        ' changing a pair here changes every field that uses it.
        Dim mixs03 As Double
        Dim max2s0 As Double
        Dim min03 As Double
        Dim max56 As Double
        Dim mixb0 As Double
        Dim maxb0 As Double
        Dim mixp0 As Double
        Dim maxp0 As Double
        Dim maxd0 As Double
        Dim mixb20 As Double
        Dim max1s0 As Double
        Dim mixe0 As Double
        Dim maxe0 As Double
        Dim mixm0 As Double
        Dim maxm0 As Double
        Dim mixn0 As Double
        Dim maxn0 As Double
        Dim mix22u As Double
        Dim max22u As Double
        Dim mix2u As Double
        Dim max2u As Double

        ' All ranges are inclusive. The speed scale factor (TextBox3) and the undercut face
        ' width (TextBox6) accept 0.01 to 100. The speed display count (TextBox1) accepts 0 to
        ' 100 and the slip-rate scale factor (TextBox19) 0.1 to 100. The curvature scale
        ' (TextBox2) accepts 1 to 10000, the curvature direction (TextBox4) 0 to 360, the
        ' curvature division scale (TextBox5) 0.1 to 10 and the tooth-contact gap (TextBox8)
        ' 0.0001 to 1.
        mixs03 = 0.01
        ' mixs03 and max2s0 are shared by the speed scale factor and the undercut face width, so
        ' changing either value moves both fields' limits at once.
        max2s0 = 100
        ' min03 is the lower limit for both the speed display count and the curvature
        ' direction, so raising it affects both.
        min03 = 0
        max56 = 100
        mixb0 = 0.1
        maxb0 = 100
        mixp0 = 1
        ' mixp0 and maxp0 give the curvature scale a range of 1 to 10000, the widest range in this
        ' method; 0.5 and 10001 are rejected.
        maxp0 = 10000
        maxd0 = 360
        mixb20 = 0.1
        max1s0 = 10
        ' mixe0 makes 0.0001 the smallest accepted tooth-contact gap, so 0.00009 is rejected;
        ' maxe0 caps the gap at 1.
        mixe0 = 0.0001
        maxe0 = 1
        ' mixm0/maxm0, mixn0/maxn0, mix22u/max22u and mix2u/max2u are read only inside the mode 26
        ' block. The first three pairs all end at 1 but are separate variables, so raising maxm0
        ' does not move the radius or straight-line limits.
        mixm0 = 0.1
        maxm0 = 1
        mixn0 = 0.2
        maxn0 = 1
        mix22u = 0.1
        max22u = 1
        ' mix2u and max2u give the modification angles a range of 1 to 20, the only mode 26 range
        ' that reaches above 1.
        mix2u = 1
        max2u = 20


        ' Mode 22 needs these fields in addition to the characteristic-figure scale checked
        ' above.
        If v(5) = 10 Or v(5) = 12 Or v(5) = 21 Or v(5) = 24 Or v(5) = 22 Then
            Dim str905 As Object
            ' All eight fields are parsed before any range test, so one non-numeric field ends the
            ' run before the ranges of the others are examined. For modes 10, 12, 21 and 24,
            ' nothing but the visibility of the 図解析図 boxes has changed by this point, so these
            ' Exit Sub paths lose no setting. For mode 22 the forced RadioButton42 again stays on.
            str905 = HomeDetailSettings2Form.Instance.TextBox3.Text
            Dim hs0 As Double
            If Double.TryParse(str905, hs0) Then
            Else
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox3.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ速度倍率係数を半角の数値で入力してください．"
                Exit Sub
            End If

            Dim str06 As Object
            str06 = HomeDetailSettings2Form.Instance.TextBox1.Text
            Dim h0 As Double
            ' TextBox1 holds the speed display count but is parsed as a Double, so a fractional
            ' count such as 2.5 passes both the parse and the 0 to 100 range.
            If Double.TryParse(str06, h0) Then
            Else
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox1.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ速度表示数を半角の数値で入力してください．"
                Exit Sub
            End If
            Dim str303 As Object
            str303 = HomeDetailSettings2Form.Instance.TextBox19.Text
            Dim mishithu As Double
            If Double.TryParse(str303, mishithu) Then
            Else
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox19.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり率倍率係数を半角の数値で入力してください．"
                Exit Sub
            End If
            Dim str304 As Object
            str304 = HomeDetailSettings2Form.Instance.TextBox2.Text
            Dim mis0 As Double
            ' The parse order is TextBox3, 1, 19, 2, 4, 5, 8, 6, and the range tests follow the
            ' same order, so the first bad field in that order is the one reported.
            If Double.TryParse(str304, mis0) Then
            Else
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox2.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率倍率を半角の数値で入力してください．"
                Exit Sub
            End If
            Dim str305 As Object
            str305 = HomeDetailSettings2Form.Instance.TextBox4.Text
            Dim mbd As Double
            If Double.TryParse(str305, mbd) Then
            Else
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox4.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率方向を半角の数値で入力してください．"
                Exit Sub
            End If
            Dim str306 As Object
            str306 = HomeDetailSettings2Form.Instance.TextBox5.Text
            Dim mk0 As Double
            If Double.TryParse(str306, mk0) Then
            Else
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率分割倍率を半角の数値で入力してください．"
                Exit Sub
            End If
            Dim str04 As Object
            str04 = HomeDetailSettings2Form.Instance.TextBox8.Text
            Dim ex05 As Double
            If Double.TryParse(str04, ex05) Then
            Else
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox8.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯あたり隙間を半角の数値で入力してください．"
                Exit Sub
            End If
            Dim str0u As Object
            str0u = HomeDetailSettings2Form.Instance.TextBox6.Text
            Dim b08 As Double
            ' This TextBox6 is the undercut face width on HomeDetailSettings2Form. It is not the
            ' pressure-angle TextBox6 of 設計基本諸元設計 that the mode 3 and RadioButton60 paths set to
            ' 0.
            If Double.TryParse(str0u, b08) Then
            Else
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox6.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ切り下げ歯幅を半角の数値で入力してください．"
                Exit Sub
            End If


            ' Example: a speed scale factor of 0.005 fails this test against 0.01 and TextBox3 is
            ' cleared; 0.01 itself passes.
            If hs0 < mixs03 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox3.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ速度倍率係数を有効範囲内で入力してください．"
                Exit Sub
            End If
            If max2s0 < hs0 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox3.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ速度倍率係数を有効範囲内で入力してください．"
                Exit Sub
            End If

            ' A count of 0 passes, because min03 is 0 and the test is strict; only a negative
            ' count is rejected here.
            If h0 < min03 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox1.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ速度表示数を有効範囲内で入力してください．"
                Exit Sub
            End If
            ' Example: a count of 100 passes, while 101 fails here and TextBox1 is cleared.
            If max56 < h0 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox1.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ速度表示数を有効範囲内で入力してください．"
                Exit Sub
            End If


            If mishithu < mixb0 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox19.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり率倍率係数を有効範囲内で入力してください．"
                Exit Sub
            End If
            If maxb0 < mishithu Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox19.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり率倍率係数を有効範囲内で入力してください．"
                Exit Sub
            End If

            ' The curvature scale must be at least 1: 0.5 fails here, although 0.5 passes the
            ' lower limit of every other field in this block.
            If mis0 < mixp0 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox2.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率倍率を有効範囲内で入力してください．"
                Exit Sub
            End If
            If maxp0 < mis0 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox2.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率倍率を有効範囲内で入力してください．"
                Exit Sub
            End If

            If mbd < min03 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox4.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率方向を有効範囲内で入力してください．"
                Exit Sub
            End If
            ' Example: a direction of 360 passes, while 361 fails here.
            If maxd0 < mbd Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox4.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率方向を有効範囲内で入力してください．"
                Exit Sub
            End If


            If mk0 < mixb20 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率分割倍率を有効範囲内で入力してください．"
                Exit Sub
            End If
            ' Example: a division scale of 10 passes and 10.5 fails here, a lower cap than the 100
            ' of the speed and slip-rate factors.
            If max1s0 < mk0 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率分割倍率を有効範囲内で入力してください．"
                Exit Sub
            End If

            If ex05 < mixe0 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox8.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯あたり隙間を有効範囲内で入力してください．"
                Exit Sub
            End If
            ' Example: a gap of 1 passes, while 1.5 fails here.
            If maxe0 < ex05 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox8.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯あたり隙間を有効範囲内で入力してください．"
                Exit Sub
            End If


            If b08 < mixs03 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox6.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ切り下げ歯幅を有効範囲内で入力してください．"
                Exit Sub
            End If
            ' Example: an undercut face width of 120 fails here and TextBox6 is cleared. The same
            ' 120 in TextBox3 fails the speed scale factor test in the same way.
            If max2s0 < b08 Then
                HomeDetailSettings2Form.Instance.Show()
                HomeDetailSettings2Form.Instance.TextBox6.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ切り下げ歯幅を有効範囲内で入力してください．"
                Exit Sub
            End If
        End If


        ' Modes 34, 36 and 40 to 43 check two scales on HomeDetailSettingsForm2, a different
        ' form from HomeDetailSettings2Form. Both scales accept 0.1 to 10.
        If v(5) = 34 Or v(5) = 36 Or v(5) = 40 Or v(5) = 41 Or v(5) = 42 Or v(5) = 43 Then
            Dim mixum As Double
            Dim maxum As Double
            maxum = 10
            mixum = 0.1
            Dim mixl As Double
            Dim maxl As Double
            maxl = 10
            mixl = 0.1

            Dim str011 As Object
            ' The messages name TextBox11 the 動画 (animation) scale and TextBox12 the 立体 (3D)
            ' scale. Both are parsed, TextBox11 first, before either range is tested.
            str011 = HomeDetailSettingsForm2.Instance.TextBox11.Text
            Dim zum As Double
            If Double.TryParse(str011, zum) Then
            Else
                ' These exits skip 設定に戻す. For modes 40 to 43, RadioButton34 therefore stays
                ' checked in place of RadioButton40 after a failed check here, and the 表数 restore
                ' does not run either.
                HomeDetailSettingsForm2.Instance.Show()
                HomeDetailSettingsForm2.Instance.TextBox11.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ動画倍率を半角の数値で入力してください．"
                Exit Sub
            End If

            Dim str012 As Object
            str012 = HomeDetailSettingsForm2.Instance.TextBox12.Text
            Dim zl As Double
            If Double.TryParse(str012, zl) Then
            Else
                HomeDetailSettingsForm2.Instance.Show()
                HomeDetailSettingsForm2.Instance.TextBox12.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ立体倍率を半角の数値で入力してください．"
                Exit Sub
            End If


            If zum < mixum Then
                HomeDetailSettingsForm2.Instance.Show()
                HomeDetailSettingsForm2.Instance.TextBox11.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ動画倍率を有効範囲内で入力してください．"
                Exit Sub
            End If
            ' Example: an animation scale of 12 passes the lower test above and fails here, which
            ' clears TextBox11; 10 passes.
            If maxum < zum Then
                HomeDetailSettingsForm2.Instance.Show()
                HomeDetailSettingsForm2.Instance.TextBox11.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ動画倍率を有効範囲内で入力してください．"
                Exit Sub
            End If
            If zl < mixl Then
                HomeDetailSettingsForm2.Instance.Show()
                HomeDetailSettingsForm2.Instance.TextBox12.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ立体倍率を有効範囲内で入力してください．"
                Exit Sub
            End If
            ' Example: a 3D scale of 10 passes, while 10.1 fails here.
            If maxl < zl Then
                HomeDetailSettingsForm2.Instance.Show()
                HomeDetailSettingsForm2.Instance.TextBox12.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ立体倍率を有効範囲内で入力してください．"
                Exit Sub
            End If
        End If


        ' Mode 26 validates its profile-modification fields only when MDIParent1 RadioButton2
        ' or RadioButton3 is on. With neither on, none of these fields is checked. The two
        ' blocks check the same boxes and differ only in the message prefix.
        If v(5) = 26 Then
            ' Unlike the scale sections above, each field in these blocks is parsed and
            ' range-checked before the next one is read. A range error in TextBox24 is therefore
            ' reported even when TextBox23 holds text that is not a number.
            If MDIParent1.RadioButton2.Checked Then
                Dim str030 As Object
                str030 = HomeDetailSettings2Form.Instance.TextBox30.Text
                Dim bds As Double
                If Double.TryParse(str030, bds) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    ' Refresh repaints HomeDetailSettings2Form before its box is cleared; of all
                    ' the cautions in this method, only this one calls it.
                    HomeDetailSettings2Form.Instance.Refresh()
                    HomeDetailSettings2Form.Instance.TextBox30.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正のピッチ誤差角を半角の数値で入力してください．"
                    Exit Sub
                End If
                Dim str24 As Object
                str24 = HomeDetailSettings2Form.Instance.TextBox24.Text
                Dim zensp As Double
                If Double.TryParse(str24, zensp) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox24.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧歯形修正始点位置係数１を半角の数値で入力してください．"
                    Exit Sub
                End If


                ' Arc start-position coefficients 1 and 2 (TextBox24, TextBox23) accept 0.1 to
                ' 1.
                If zensp < mixm0 Then
                    ' Example: TextBox24 = 0.05 fails here and is cleared. Values of 0.1 and 1
                    ' pass, and 1.2 fails the test that follows.
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox24.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧歯形修正始点位置係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If maxm0 < zensp Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox24.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧歯形修正始点位置係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If


                Dim str23 As Object
                str23 = HomeDetailSettings2Form.Instance.TextBox23.Text
                Dim zensm As Double
                If Double.TryParse(str23, zensm) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox23.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧歯形修正始点位置係数２を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zensm < mixm0 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox23.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧歯形修正始点位置係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If maxm0 < zensm Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox23.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧歯形修正始点位置係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If

                '円弧歯形修正係数1
                Dim str301 As Object
                str301 = HomeDetailSettings2Form.Instance.TextBox76.Text
                Dim zenha301 As Double
                If Double.TryParse(str301, zenha301) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox76.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧半径係数１を半角の数値で入力してください．"
                    Exit Sub
                End If


                ' Arc radius coefficients 1 and 2 (TextBox76, TextBox77) accept 0.2 to 1.
                If zenha301 < mixn0 Then
                    ' Example: a radius coefficient of 0.15 is rejected here, although it would
                    ' pass the 0.1 floor of the start-position coefficients.
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox76.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧半径係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If maxn0 < zenha301 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox76.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧半径係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If


                '円弧歯形修正係数2
                Dim str302 As Object
                str302 = HomeDetailSettings2Form.Instance.TextBox77.Text
                Dim zenha302 As Double
                If Double.TryParse(str302, zenha302) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox77.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧半径係数２を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zenha302 < mixn0 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox77.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧半径係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If maxn0 < zenha302 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox77.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の円弧半径係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If

                '直線歯形修正始点位置係数
                Dim str3021u As Object
                str3021u = HomeDetailSettings2Form.Instance.TextBox42.Text
                Dim zenha3021u As Double
                If Double.TryParse(str3021u, zenha3021u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox42.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の直線歯形修正始点位置係数１を半角の数値で入力してください．"
                    Exit Sub
                End If


                ' Straight-line start-position coefficients 1 and 2 (TextBox42, TextBox41)
                ' accept 0.1 to 1.
                If zenha3021u < mix22u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox42.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の直線歯形修正始点位置係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If
                ' Example: a straight-line start of 1.5 passes the lower test above and fails here
                ' against max22u.
                If max22u < zenha3021u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox42.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の直線歯形修正始点位置係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If


                Dim str3022u As Object
                str3022u = HomeDetailSettings2Form.Instance.TextBox41.Text
                Dim zenha3022u As Double
                If Double.TryParse(str3022u, zenha3022u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox41.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の直線歯形修正始点位置係数２を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zenha3022u < mix22u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox41.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の直線歯形修正始点位置係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If max22u < zenha3022u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox41.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の直線歯形修正始点位置係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If

                Dim str3023u As Object
                str3023u = HomeDetailSettings2Form.Instance.TextBox20.Text
                Dim zenha3023u As Double
                If Double.TryParse(str3023u, zenha3023u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox20.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の修正角１を半角の数値で入力してください．"
                    Exit Sub
                End If


                ' Modification angles 1 and 2 (TextBox20, TextBox22) accept 1 to 20.
                If zenha3023u < mix2u Then
                    ' Example: an angle of 0.5 fails here and TextBox20 is cleared. Angles of 1
                    ' and 20 pass, and 21 fails the next test.
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox20.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の修正角１を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If max2u < zenha3023u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox20.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の修正角１を有効範囲内で入力してください．"
                    Exit Sub
                End If

                Dim str3024 As Object
                str3024 = HomeDetailSettings2Form.Instance.TextBox22.Text
                Dim zenha3024 As Double
                If Double.TryParse(str3024, zenha3024) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox22.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の修正角２を半角の数値で入力してください．"
                    Exit Sub
                End If

                If zenha3024 < mix2u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox22.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の修正角２を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If max2u < zenha3024 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox22.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の修正角２を有効範囲内で入力してください．"
                    Exit Sub
                End If

                ' From here on the fields only have to be numeric, with no range check. This
                ' covers the rotation range start and end, the division factor, the profile
                ' number and the display scales. The pitch error angle in TextBox30 likewise
                ' has no range check.
                Dim str25 As Object
                ' TextBox26 and TextBox27, the rotation range start and end, are not compared with
                ' each other, so any pair of numbers passes, including a start above the end.
                str25 = HomeDetailSettings2Form.Instance.TextBox26.Text
                Dim zenha25s As Double
                If Double.TryParse(str25, zenha25s) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox26.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の回転角範囲始を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str26 As Object
                str26 = HomeDetailSettings2Form.Instance.TextBox27.Text
                Dim zenha26b As Double
                If Double.TryParse(str26, zenha26b) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox27.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の回転角範囲終を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str27 As Object
                str27 = HomeDetailSettings2Form.Instance.TextBox25.Text
                Dim zenha272 As Double
                ' TextBox25, the display division factor, only has to parse, so 0 and negative
                ' numbers are accepted here.
                If Double.TryParse(str27, zenha272) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox25.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の回転角範囲表示分割係数を半角の数値で入力してください．"
                    Exit Sub
                End If
                Dim str762 As Object
                str762 = HomeDetailSettings2Form.Instance.TextBox75.Text
                Dim zenha025s As Double
                ' TextBox75, the profile number, only has to parse, so a fraction such as 2.5 is
                ' accepted.
                If Double.TryParse(str762, zenha025s) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox75.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯形修正の歯形ＮＯを半角の数値で入力してください．"
                    Exit Sub
                End If
                Dim str72 As Object
                str72 = HomeDetailSettings2Form.Instance.TextBox49.Text
                Dim zenha072 As Double
                If Double.TryParse(str72, zenha072) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox49.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ各種の接触点Y位置表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str73 As Object
                str73 = HomeDetailSettings2Form.Instance.TextBox50.Text
                Dim zenha073 As Double
                If Double.TryParse(str73, zenha073) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox50.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ各種の接触点X位置表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If
                Dim str74 As Object
                str74 = HomeDetailSettings2Form.Instance.TextBox51.Text
                Dim zenha025u As Double
                If Double.TryParse(str74, zenha025u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox51.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ各種の角速度比表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str303zx As Object
                Dim mishithu2u As Double
                str303zx = HomeDetailSettings2Form.Instance.TextBox56.Text
                If Double.TryParse(str303zx, mishithu2u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox56.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ各種のすべり率表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str304zx As Object
                Dim mis2u As Double
                str304zx = HomeDetailSettings2Form.Instance.TextBox55.Text
                If Double.TryParse(str304zx, mis2u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox55.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ各種の相対曲率表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

            End If

            ' The second block repeats the first field by field, with the 歯形修正/設計 and 歯形修正/解析項目
            ' prefixes and without the Refresh call. It is a separate If, not an ElseIf, so it is
            ' tested whatever the RadioButton2 block found.
            If MDIParent1.RadioButton3.Checked Then
                Dim str030 As Object
                str030 = HomeDetailSettings2Form.Instance.TextBox30.Text
                Dim bds As Double
                If Double.TryParse(str030, bds) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()

                    HomeDetailSettings2Form.Instance.TextBox30.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計のピッチ誤差角を半角の数値で入力してください．"
                    Exit Sub
                End If
                Dim str24 As Object
                str24 = HomeDetailSettings2Form.Instance.TextBox24.Text
                Dim zensp As Double
                If Double.TryParse(str24, zensp) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox24.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧歯形修正始点位置係数１を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zensp < mixm0 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox24.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧歯形修正始点位置係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If maxm0 < zensp Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox24.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧歯形修正始点位置係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If


                Dim str23 As Object
                str23 = HomeDetailSettings2Form.Instance.TextBox23.Text
                Dim zensm As Double
                If Double.TryParse(str23, zensm) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox23.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧歯形修正始点位置係数２を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zensm < mixm0 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox23.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧歯形修正始点位置係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If maxm0 < zensm Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox23.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧歯形修正始点位置係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If

                '円弧歯形修正係数1
                Dim str301 As Object
                str301 = HomeDetailSettings2Form.Instance.TextBox76.Text
                Dim zenha301 As Double
                If Double.TryParse(str301, zenha301) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox76.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧半径係数１を半角の数値で入力してください．"
                    Exit Sub
                End If

                If zenha301 < mixn0 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox76.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧半径係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If maxn0 < zenha301 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox76.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧半径係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If


                '円弧歯形修正係数2
                Dim str302 As Object
                str302 = HomeDetailSettings2Form.Instance.TextBox77.Text
                Dim zenha302 As Double
                If Double.TryParse(str302, zenha302) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox77.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧半径係数２を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zenha302 < mixn0 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox77.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧半径係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If maxn0 < zenha302 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox77.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の円弧半径係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If

                '直線歯形修正始点位置係数
                Dim str3021u As Object
                str3021u = HomeDetailSettings2Form.Instance.TextBox42.Text
                Dim zenha3021u As Double
                If Double.TryParse(str3021u, zenha3021u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox42.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の直線歯形修正始点位置係数１を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zenha3021u < mix22u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox42.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の直線歯形修正始点位置係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If max22u < zenha3021u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox42.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の直線歯形修正始点位置係数１を有効範囲内で入力してください．"
                    Exit Sub
                End If

                Dim str3022u As Object
                str3022u = HomeDetailSettings2Form.Instance.TextBox41.Text
                Dim zenha3022u As Double
                If Double.TryParse(str3022u, zenha3022u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox41.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の直線歯形修正始点位置係数２を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zenha3022u < mix22u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox41.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の直線歯形修正始点位置係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If max22u < zenha3022u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox41.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の直線歯形修正始点位置係数２を有効範囲内で入力してください．"
                    Exit Sub
                End If

                Dim str3023u As Object
                str3023u = HomeDetailSettings2Form.Instance.TextBox20.Text
                Dim zenha3023u As Double
                If Double.TryParse(str3023u, zenha3023u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox20.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の修正角１を半角の数値で入力してください．"
                    Exit Sub
                End If


                If zenha3023u < mix2u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox20.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の修正角１を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If max2u < zenha3023u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox20.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の修正角１を有効範囲内で入力してください．"
                    Exit Sub
                End If

                Dim str3024 As Object
                str3024 = HomeDetailSettings2Form.Instance.TextBox22.Text
                Dim zenha3024 As Double
                If Double.TryParse(str3024, zenha3024) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox22.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の修正角２を半角の数値で入力してください．"
                    Exit Sub
                End If

                If zenha3024 < mix2u Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox22.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の修正角２を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If max2u < zenha3024 Then
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox22.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/設計の修正角２を有効範囲内で入力してください．"
                    Exit Sub
                End If

                Dim str25 As Object
                str25 = HomeDetailSettings2Form.Instance.TextBox26.Text
                Dim zenha25s As Double
                If Double.TryParse(str25, zenha25s) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox26.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/解析項目の回転角範囲始を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str26 As Object
                str26 = HomeDetailSettings2Form.Instance.TextBox27.Text
                Dim zenha26b As Double
                If Double.TryParse(str26, zenha26b) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox27.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/解析項目の回転角範囲終を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str27 As Object
                str27 = HomeDetailSettings2Form.Instance.TextBox25.Text
                Dim zenha272 As Double
                If Double.TryParse(str27, zenha272) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox25.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/解析項目の回転角範囲表示分割係数を半角の数値で入力してください．"
                    Exit Sub
                End If
                Dim str762 As Object
                str762 = HomeDetailSettings2Form.Instance.TextBox75.Text
                Dim zenha025s As Double
                If Double.TryParse(str762, zenha025s) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox75.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/解析項目の歯形ＮＯを半角の数値で入力してください．"
                    Exit Sub
                End If
                Dim str72 As Object
                str72 = HomeDetailSettings2Form.Instance.TextBox49.Text
                Dim zenha072 As Double
                If Double.TryParse(str72, zenha072) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox49.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/各種の接触点Y位置表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If


                Dim str73 As Object
                str73 = HomeDetailSettings2Form.Instance.TextBox50.Text
                Dim zenha073 As Double
                If Double.TryParse(str73, zenha073) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox50.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/各種の接触点X位置表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If
                Dim str74 As Object
                str74 = HomeDetailSettings2Form.Instance.TextBox51.Text
                Dim zenha025u As Double
                If Double.TryParse(str74, zenha025u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox51.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/各種の角速度比表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str303zx As Object
                Dim mishithu2u As Double
                str303zx = HomeDetailSettings2Form.Instance.TextBox56.Text
                If Double.TryParse(str303zx, mishithu2u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox56.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/各種のすべり率表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

                Dim str304zx As Object
                Dim mis2u As Double
                str304zx = HomeDetailSettings2Form.Instance.TextBox55.Text
                If Double.TryParse(str304zx, mis2u) Then
                Else
                    HomeDetailSettings2Form.Instance.Show()
                    HomeDetailSettings2Form.Instance.TextBox55.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯形修正/各種の相対曲率表示倍率を半角の数値で入力してください．"
                    Exit Sub
                End If
            End If


            ' Reached only when the profile checks passed, or were skipped because neither
            ' MDIParent1 button was on. Any failure there has already left by Exit Sub, before any
            ' 設定歯車設定 button is forced.
            If v(5) = 26 Then


                ' With RadioButton30 or RadioButton36 on, the current states of 設定歯車設定
                ' RadioButton56, 55, 36 and 35 are recorded as -1, and RadioButton56 and
                ' RadioButton36 are forced for the run. The dr flags are used near the end to
                ' recheck the original buttons.
                If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Or HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
                    If 設定歯車設定.Instance.RadioButton56.Checked = True Then
                        dr56 = -1
                    End If
                    If 設定歯車設定.Instance.RadioButton55.Checked = True Then
                        dr55 = -1
                    End If
                    If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                        dr36 = -1
                    End If
                    If 設定歯車設定.Instance.RadioButton35.Checked = True Then
                        dr35 = -1
                    End If

                    設定歯車設定.Instance.RadioButton56.Checked = True
                    設定歯車設定.Instance.RadioButton36.Checked = True
                End If
                ' RadioButton36 loads a modified tooth-profile contact file before the
                ' analysis.
                If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
                    ' The checks above ran on the box contents before this load, so values the
                    ' file writes into HomeDetailSettings2Form or 設計基本諸元設計 during this run are not
                    ' range-checked before the analysis uses them. Example: a 2 record with 1.5 in
                    ' values(18) puts 1.5 into TextBox24, outside the 0.1 to 1 range.
                    Dim sr As StreamReader

                    ' The file is decoded as Shift_JIS.
                    Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
                    Dim ofd As OpenFileDialog
                    Dim strIN As String

                    ofd = New OpenFileDialog()


                    ' The dialog opens in User\修正歯形接触点データ under the path from GetExeAppPath,
                    ' but the user may pick a file anywhere.
                    strIN = GetExeAppPath() & "\User\" & "修正歯形接触点データ"
                    ' When GetExeAppPath returns an empty string, strIN becomes
                    ' "\User\修正歯形接触点データ", a path rooted at the current drive rather than under the
                    ' program folder.
                    ofd.InitialDirectory = strIN
                    ' The *.txt entry comes first and FilterIndex defaults to 1, so the dialog
                    ' opens showing text files.
                    ofd.Filter = _
                    "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
                    ' The dialog is owned by Me, the form running this method, while the settings
                    ' read around it go through the shared Instance properties of the other forms.
                    If ofd.ShowDialog(Me) = DialogResult.OK Then
                        m_txt = ofd.FileName


                        ' The chosen path is shown in TextBox16.
                        HomeDetailSettings2Form.Instance.TextBox16.Text = m_txt

                        ' This StreamReader constructor still detects a byte-order mark at the
                        ' start of the file, so a UTF-8 or UTF-16 file with a BOM is decoded by
                        ' that mark instead of as Shift_JIS.
                        sr = New StreamReader(m_txt, enc)
                        Dim strline As String
                        ' Each line is one record. Split breaks on every comma and does not
                        ' handle quoting. values(0) to values(49) are read for every line
                        ' whatever its tag, so each line, a blank one included, needs at least
                        ' 50 fields. With fewer, indexing throws IndexOutOfRangeException.
                        Do While sr.Peek() > -1
                            ' Peek returns -1 only at the end of the stream, so the last line is
                            ' read even without a final line break.
                            strline = sr.ReadLine()


                            ' Split keeps empty fields, so ",," yields an empty string at that
                            ' position instead of shifting later fields left. The Case 2 and 2.2
                            ' arms test for those empty strings.
                            Dim values As String() = Split(strline, ",")
                            Dim 設計報告Ａ1_1 As String
                            Dim 設計報告Ａ1_2 As String
                            Dim 設計報告Ａ2_1 As String
                            Dim 解析用DataA2_2 As String
                            Dim 解析用DataA2t_3 As String
                            Dim 解析用DataA2B As String
                            Dim 解析用DataA2t_4 As String
                            Dim 解析用DataA2t_74 As String
                            Dim 解析用DataA2t_75 As String
                            Dim 解析用DataA2t_76 As String
                            Dim 解析用DataA2t_77 As String
                            Dim 解析用DataA2t_78 As String
                            Dim 解析用DataA2t_79 As String
                            Dim 解析用DataA2t_80 As String
                            Dim 解析用DataA2t_81 As String
                            Dim 解析用DataA2t_82 As String
                            Dim 解析用DataA2t_83 As String
                            Dim 解析用DataA2t_84 As String
                            Dim 解析用DataA2t_6 As String
                            Dim 解析用DataA2t_7 As String
                            Dim 解析用DataA2t_8 As String
                            Dim 解析用DataA2t_9 As String
                            Dim 解析用DataA2t_10 As String
                            Dim 解析用DataA2t_11 As String
                            Dim 解析用DataA2t_12 As String
                            Dim 解析用DataA2t_13 As String
                            Dim 解析用DataA2t_14 As String
                            Dim 解析用DataA2t_15 As String
                            Dim 解析用DataA2t_16 As String
                            Dim 解析用DataA2t_17 As String
                            Dim 解析用DataA2B_1 As String
                            Dim 解析用DataA2B_2 As String
                            Dim 解析用DataA2B_3 As String
                            Dim 解析用DataA2B_4 As String
                            Dim 解析用DataA2B_5 As String
                            Dim 設計EG1o1 As String
                            Dim 設計EG2o2 As String
                            Dim 解析用データA2E As String
                            Dim 解析用DataA2F_1 As String
                            Dim 解析用DataA2F_2 As String
                            Dim 解析用DataA2F_3 As String
                            Dim 解析用DataA2F_4 As String
                            Dim 解析用DataA2F_5 As String
                            Dim 解析用DataA2F_6 As String
                            Dim 解析用DataA2F_7 As String
                            Dim 解析用DataA2F_8 As String
                            Dim 解析用DataA2F_9 As String
                            Dim 解析用DataA2F_10 As String
                            Dim 解析用DataA2F_11 As String
                            Dim 解析用DataA2F_12 As String

                            ' Assigning a String field to one of these Doubles converts it with
                            ' the current culture and throws InvalidCastException when the text is
                            ' empty or not a number.
                            Dim ho01_1 As Double
                            Dim ho01_5 As Double
                            Dim ho01_9 As Double
                            Dim ho01_10 As Double
                            Dim ho01_14_1 As Double
                            Dim ho02_4 As Double
                            Dim ho02_8 As Double
                            Dim tm04_1 As Double
                            Dim tm04_2 As Double
                            Dim ho01_13_1 As Double
                            Dim ho02_3 As Double
                            Dim tm04_4 As Double
                            Dim tm04_5 As Double
                            Dim tm04_6 As Double
                            Dim tm04_7 As Double
                            Dim tm04_8 As Double
                            Dim tm05_1 As Double
                            Dim tm05_2 As Double
                            Dim tm05_3 As Double
                            Dim tm05_4 As Double
                            Dim tm05_5 As Double
                            Dim tm05_6 As Double
                            Dim tm06_1 As Double
                            Dim tm06_2 As Double
                            Dim db06_1 As Double
                            Dim np01_1 As Double
                            Dim np01_2 As Double
                            Dim np01_3 As Double
                            Dim np01_4 As Double
                            Dim chたき1 As Double
                            Dim chかります1 As Double
                            Dim chtouduki2u As Double
                            Dim chあたり2u As Double
                            Dim てんちゅうし14_2 As Double
                            Dim てんちゅうし15 As Double
                            Dim てんちゅうし15a As Double
                            Dim てんちゅうし17 As Double

                            '解析図用ファイル用データ
                            設計報告Ａ1_1 = values(0)
                            設計報告Ａ1_2 = values(1)
                            設計報告Ａ2_1 = values(2)
                            解析用DataA2_2 = values(3)
                            解析用DataA2t_3 = values(4)
                            解析用DataA2B = values(5)
                            解析用DataA2t_4 = values(6)
                            解析用DataA2t_74 = values(7)
                            解析用DataA2t_75 = values(8)
                            解析用DataA2t_76 = values(9)
                            解析用DataA2t_77 = values(10)
                            解析用DataA2t_78 = values(11)
                            解析用DataA2t_79 = values(12)
                            解析用DataA2t_80 = values(13)
                            解析用DataA2t_81 = values(14)
                            解析用DataA2t_82 = values(15)
                            解析用DataA2t_83 = values(16)
                            解析用DataA2t_84 = values(17)
                            解析用DataA2t_6 = values(18)
                            解析用DataA2t_7 = values(19)
                            解析用DataA2t_8 = values(20)
                            解析用DataA2t_9 = values(21)
                            解析用DataA2t_10 = values(22)
                            解析用DataA2t_11 = values(23)
                            解析用DataA2t_12 = values(24)
                            解析用DataA2t_13 = values(25)
                            解析用DataA2t_14 = values(26)
                            解析用DataA2t_15 = values(27)
                            解析用DataA2t_16 = values(28)
                            解析用DataA2t_17 = values(29)
                            解析用DataA2B_1 = values(30)
                            解析用DataA2B_2 = values(31)
                            解析用DataA2B_3 = values(32)
                            解析用DataA2B_4 = values(33)
                            解析用DataA2B_5 = values(34)
                            設計EG1o1 = values(35)
                            設計EG2o2 = values(36)
                            解析用データA2E = values(37)
                            解析用DataA2F_1 = values(38)
                            解析用DataA2F_2 = values(39)
                            解析用DataA2F_3 = values(40)
                            解析用DataA2F_4 = values(41)
                            解析用DataA2F_5 = values(42)
                            解析用DataA2F_6 = values(43)
                            解析用DataA2F_7 = values(44)
                            解析用DataA2F_8 = values(45)
                            解析用DataA2F_9 = values(46)
                            解析用DataA2F_10 = values(47)
                            解析用DataA2F_11 = values(48)
                            解析用DataA2F_12 = values(49)

                            ' values(0) is the record tag. Comparing this String with a Double
                            ' literal converts the tag to a number, so "1.2" and "1.20" both
                            ' match and a non-numeric tag throws InvalidCastException. Lines
                            ' with any other tag change nothing, but they still need 50 fields
                            ' and still trigger the recalculation at the end of the loop.
                            Select Case 設計報告Ａ1_1
                                Case 1.2
                                    ' A 1.2 record converts values(1) to values(25) into
                                    ' Doubles. Each of these fields must be numeric, even
                                    ' those that never reach a text box.
                                    ho01_1 = 設計報告Ａ1_2
                                    ' All 25 conversions finish before the next Select writes any
                                    ' box, so a bad field anywhere in values(1) to values(25)
                                    ' throws while the form still shows its previous values.
                                    ' Example: "abc" in values(7) throws on the ho02_8 line, and
                                    ' TextBox1 to TextBox47 keep their old text.
                                    ho01_5 = 設計報告Ａ2_1
                                    ho01_9 = 解析用DataA2_2
                                    ho01_10 = 解析用DataA2t_3
                                    ' values(5) lands in TextBox4, which the RadioButton26/28 path
                                    ' of a later mode 1, 3 or 25 run converts without TryParse.
                                    ho01_14_1 = 解析用DataA2B
                                    ho02_4 = 解析用DataA2t_4
                                    ho02_8 = 解析用DataA2t_74
                                    ' values(8) becomes the pressure angle in TextBox6, the box
                                    ' that the RadioButton60 block after this load saves and sets
                                    ' to 0.
                                    tm04_1 = 解析用DataA2t_75
                                    tm04_2 = 解析用DataA2t_76
                                    ho01_13_1 = 解析用DataA2t_77
                                    ' values(11) must be numeric to get past this conversion, even
                                    ' though 0 replaces it before TextBox33 is written.
                                    ho02_3 = 解析用DataA2t_78
                                    tm04_4 = 解析用DataA2t_79
                                    tm04_5 = 解析用DataA2t_80
                                    tm04_6 = 解析用DataA2t_81
                                    tm04_7 = 解析用DataA2t_82
                                    tm04_8 = 解析用DataA2t_83
                                    tm05_1 = 解析用DataA2t_84
                                    tm05_2 = 解析用DataA2t_6
                                    tm05_3 = 解析用DataA2t_7
                                    tm05_4 = 解析用DataA2t_8
                                    tm05_5 = 解析用DataA2t_9
                                    tm05_6 = 解析用DataA2t_10
                                    tm06_1 = 解析用DataA2t_11
                                    tm06_2 = 解析用DataA2t_12
                                    db06_1 = 解析用DataA2t_13

                            End Select
                            ' A 1.2 record fills the basic design form from the values
                            ' converted above, in this fixed order.
                            Select Case 設計報告Ａ1_1
                                ' Position map: values(1) to values(9) feed TextBox1, 2, 3, 19, 4,
                                ' 5, 47, 6 and 20, and values(11) is replaced by 0 for TextBox33.
                                ' values(12) to values(25) feed TextBox7, 32, 31, 8, 11, 10, 9,
                                ' 12, 16, 15, 14, 13, 18 and 17. Writing a Double reformats it, so
                                ' "045.50" appears as "45.5".
                                Case 1.2
                                    設計基本諸元設計.Instance.TextBox1.Text = ho01_1
                                    設計基本諸元設計.Instance.TextBox2.Text = ho01_5
                                    設計基本諸元設計.Instance.TextBox3.Text = ho01_9
                                    設計基本諸元設計.Instance.TextBox19.Text = ho01_10
                                    設計基本諸元設計.Instance.TextBox4.Text = ho01_14_1
                                    設計基本諸元設計.Instance.TextBox5.Text = ho02_4
                                    設計基本諸元設計.Instance.TextBox47.Text = ho02_8
                                    設計基本諸元設計.Instance.TextBox6.Text = tm04_1
                                    設計基本諸元設計.Instance.TextBox20.Text = tm04_2
                                    ' TextBox33 always gets 0 from a 1.2 record, whatever the
                                    ' file holds in values(11). values(10) is converted to
                                    ' Double but written nowhere.
                                    ho02_3 = 0
                                    設計基本諸元設計.Instance.TextBox33.Text = ho02_3
                                    設計基本諸元設計.Instance.TextBox7.Text = tm04_4
                                    設計基本諸元設計.Instance.TextBox32.Text = tm04_5
                                    設計基本諸元設計.Instance.TextBox31.Text = tm04_6
                                    設計基本諸元設計.Instance.TextBox8.Text = tm04_7
                                    設計基本諸元設計.Instance.TextBox11.Text = tm04_8
                                    設計基本諸元設計.Instance.TextBox10.Text = tm05_1
                                    設計基本諸元設計.Instance.TextBox9.Text = tm05_2
                                    設計基本諸元設計.Instance.TextBox12.Text = tm05_3
                                    設計基本諸元設計.Instance.TextBox16.Text = tm05_4
                                    設計基本諸元設計.Instance.TextBox15.Text = tm05_5
                                    設計基本諸元設計.Instance.TextBox14.Text = tm05_6
                                    設計基本諸元設計.Instance.TextBox13.Text = tm06_1
                                    設計基本諸元設計.Instance.TextBox18.Text = tm06_2
                                    設計基本諸元設計.Instance.TextBox17.Text = db06_1
                            End Select

                            Select Case 設計報告Ａ1_1
                                Case 1.3
                                    ' The four check-box fields are converted before any box
                                    ' changes, so a non-numeric value in values(1) to values(4)
                                    ' throws and no check box is touched. A field of "1.0" counts
                                    ' as 1 and checks its box.
                                    np01_1 = 設計報告Ａ1_2
                                    np01_2 = 設計報告Ａ2_1
                                    np01_3 = 解析用DataA2_2
                                    np01_4 = 解析用DataA2t_3
                            End Select
                            Select Case 設計報告Ａ1_1
                                Case 1.3
                                    ' A 1.3 record sets four check boxes: a field equal to 1
                                    ' checks its box and any other number clears it. For
                                    ' example, 1,0,1,0 in values(1) to values(4) checks
                                    ' CheckBox1 and CheckBox4 and clears CheckBox2 and
                                    ' CheckBox5.
                                    If np01_1 = 1 Then
                                        設計基本諸元設計.Instance.CheckBox1.Checked = True
                                    Else
                                        設計基本諸元設計.Instance.CheckBox1.Checked = False
                                    End If
                                    If np01_2 = 1 Then
                                        設計基本諸元設計.Instance.CheckBox2.Checked = True
                                    Else
                                        設計基本諸元設計.Instance.CheckBox2.Checked = False
                                    End If
                                    If np01_3 = 1 Then
                                        設計基本諸元設計.Instance.CheckBox4.Checked = True
                                    Else
                                        設計基本諸元設計.Instance.CheckBox4.Checked = False
                                    End If
                                    If np01_4 = 1 Then
                                        設計基本諸元設計.Instance.CheckBox5.Checked = True
                                    Else
                                        設計基本諸元設計.Instance.CheckBox5.Checked = False
                                    End If
                            End Select
                            '特性図用データ

                            Select Case 設計報告Ａ1_1
                                ' A 2 record reads only even positions, from values(8) to
                                ' values(46). values(8), (10), (12), (14) and (16) select a
                                ' radio button only when they equal 1; any other number leaves
                                ' that button as it was. values(20) and values(28) go through
                                ' Double variables, so they must be numeric, as must values(38)
                                ' when it is not empty. The other text boxes take the field text
                                ' unchanged.
                                Case 2
                                    ' chたき1 takes values(10), which decides RadioButton34. chかります1
                                    ' and chtouduki2u take values(20) and values(28) for TextBox23
                                    ' and TextBox41.
                                    chたき1 = 解析用DataA2t_77
                                    chかります1 = 解析用DataA2t_8
                                    chtouduki2u = 解析用DataA2t_16
                                    ' Comparing values(8), (12), (14) and (16) with 1, and storing
                                    ' values(10) in chたき1, also converts those fields to numbers,
                                    ' so each of them must be numeric too. An empty field among
                                    ' them throws InvalidCastException just as text does.
                                    If 解析用DataA2t_75 = 1 Then
                                        HomeDetailSettings2Form.Instance.RadioButton27.Checked = True
                                    End If
                                    If chたき1 = 1 Then
                                        HomeDetailSettings2Form.Instance.RadioButton34.Checked = True
                                    End If
                                    If 解析用DataA2t_79 = 1 Then
                                        HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
                                    End If
                                    If 解析用DataA2t_81 = 1 Then
                                        HomeDetailSettings2Form.Instance.RadioButton23.Checked = True
                                    End If
                                    If 解析用DataA2t_83 = 1 Then
                                        HomeDetailSettings2Form.Instance.RadioButton38.Checked = True
                                    End If
                                    HomeDetailSettings2Form.Instance.TextBox24.Text = 解析用DataA2t_6
                                    ' TextBox23 and TextBox41 receive Doubles, so "0.50" in the
                                    ' file shows as "0.5". The other boxes in this arm get the
                                    ' field text exactly as written, spaces included.
                                    HomeDetailSettings2Form.Instance.TextBox23.Text = chかります1
                                    HomeDetailSettings2Form.Instance.TextBox76.Text = 解析用DataA2t_10
                                    HomeDetailSettings2Form.Instance.TextBox77.Text = 解析用DataA2t_12
                                    HomeDetailSettings2Form.Instance.TextBox42.Text = 解析用DataA2t_14
                                    HomeDetailSettings2Form.Instance.TextBox41.Text = chtouduki2u
                                    ' values(30), (32) and (34) fill TextBox20, TextBox22 and
                                    ' TextBox44. TextBox20 and TextBox22 are the modification
                                    ' angles that the 1 to 20 check covers only on a later run,
                                    ' not on this one.
                                    HomeDetailSettings2Form.Instance.TextBox20.Text = 解析用DataA2B_1
                                    HomeDetailSettings2Form.Instance.TextBox22.Text = 解析用DataA2B_3
                                    HomeDetailSettings2Form.Instance.TextBox44.Text = 解析用DataA2B_5
                                    HomeDetailSettings2Form.Instance.TextBox43.Text = 設計EG2o2
                                    If (解析用DataA2F_1 = "") Then
                                    Else
                                        ' TextBox30 receives the sign-flipped value, so 0.5 in
                                        ' values(38) is written as -0.5. The F fields after it
                                        ' are copied only when non-empty, and an empty field
                                        ' keeps the box's current text.
                                        chあたり2u = 解析用DataA2F_1
                                        HomeDetailSettings2Form.Instance.TextBox30.Text = -chあたり2u
                                    End If

                                    If (解析用DataA2F_3 = "") Then
                                    Else
                                        ' values(40), (42), (44) and (46) reach TextBox38,
                                        ' TextBox40, TextBox34 and TextBox39 as raw text with no
                                        ' numeric conversion, so any non-empty text is accepted.
                                        HomeDetailSettings2Form.Instance.TextBox38.Text = 解析用DataA2F_3
                                    End If
                                    If (解析用DataA2F_5 = "") Then
                                    Else
                                        HomeDetailSettings2Form.Instance.TextBox40.Text = 解析用DataA2F_5
                                    End If
                                    If (解析用DataA2F_7 = "") Then
                                    Else
                                        HomeDetailSettings2Form.Instance.TextBox34.Text = 解析用DataA2F_7
                                    End If
                                    If (解析用DataA2F_9 = "") Then
                                    Else
                                        HomeDetailSettings2Form.Instance.TextBox39.Text = 解析用DataA2F_9
                                    End If

                            End Select

                            ' A 2.2 record sends values(8), (10), (12) and (14) to TextBox26,
                            ' TextBox27, TextBox25 and TextBox75. Only non-empty fields are
                            ' converted to Double and written, so a present field must be numeric
                            ' and an empty one keeps the box's current text.
                            Select Case 設計報告Ａ1_1
                                Case 2.2
                                    If 解析用DataA2t_75 = "" Then
                                    Else
                                        てんちゅうし14_2 = 解析用DataA2t_75
                                        ' Written from a Double, so a start of "05" appears as "5"
                                        ' in TextBox26.
                                        HomeDetailSettings2Form.Instance.TextBox26.Text = てんちゅうし14_2
                                    End If
                                    If 解析用DataA2t_77 = "" Then
                                    Else
                                        てんちゅうし15 = 解析用DataA2t_77
                                        HomeDetailSettings2Form.Instance.TextBox27.Text = てんちゅうし15
                                    End If
                                    If 解析用DataA2t_79 = "" Then
                                    Else
                                        てんちゅうし15a = 解析用DataA2t_79
                                        HomeDetailSettings2Form.Instance.TextBox25.Text = てんちゅうし15a
                                    End If
                                    If 解析用DataA2t_81 = "" Then
                                    Else
                                        てんちゅうし17 = 解析用DataA2t_81
                                        HomeDetailSettings2Form.Instance.TextBox75.Text = てんちゅうし17
                                    End If
                            End Select

                            ' This recalculation runs after every line, so records apply in
                            ' file order. A later line with the same tag overwrites the boxes
                            ' an earlier one filled.
                            HomeDetailSettings2Form.Instance.修正歯形設計諸元()
                        Loop
                        ' Basic design is recalculated once after the whole file has been
                        ' read.
                        sr.Close()
                        設計基本諸元設計.Instance.基本諸元設計コントロール()
                        設計基本諸元設計.Instance.基本諸元設計確定コントロール()
                    End If
                    ' A cancelled dialog leaves m_txt as Nothing, and VB string comparison
                    ' treats Nothing as equal to "". The jump then skips the analysis and goes
                    ' to the restoration steps at 設定に戻す, which recheck the 設定歯車設定 buttons
                    ' recorded as -1 above. m_txt is local, so every call starts as Nothing.
                    If m_txt = "" Then
                        GoTo 設定に戻す
                    End If

                End If


                ' Runs on every mode 26 pass that gets this far, whether or not a file was
                ' loaded.
                HomeDetailSettings2Form.Instance.修正歯形設計諸元()


                ' RadioButton60 runs the analysis with TextBox6 at 0. The old value is kept in
                ' fpa05_31 and written back near the end, and TextBox6 must be numeric for
                ' this conversion.
                If HomeDetailSettings2Form.Instance.RadioButton60.Checked = True Then '----歯形修正/設計の正面圧力角
                    ' When a file was loaded in this call, TextBox6 now holds the angle from the
                    ' file's 1.2 record. That is the value fpa05_31 keeps and the end restores,
                    ' not the angle the user had before the call. The design is then recalculated
                    ' a second time, after the recalculation at the end of the load.
                    fpa05_31 = 設計基本諸元設計.Instance.TextBox6.Text
                    正面圧力角変換_1 = -1
                    設計基本諸元設計.Instance.TextBox6.Text = 0
                    設計基本諸元設計.Instance.基本諸元設計コントロール()
                    設計基本諸元設計.Instance.基本諸元設計確定コントロール()
                End If
            End If
        End If

        ' Modes 40 to 43 skip this block, so for them the analysis figure is neither shown nor
        ' has its coordinates rebuilt here.
        If v(5) = 40 Or v(5) = 41 Or v(5) = 42 Or v(5) = 43 Then
        Else
            ' The x07 flags are read after the top swap and the mode 22 forcing, so they describe
            ' the table-count buttons as already switched, not as the user left them. For mode 6
            ' with RadioButton40 chosen, the top swap has already checked RadioButton34, so x07_2
            ' is 1 here.
            Dim x07_1 As Double '解析表数で起動
            Dim x07_2 As Double
            Dim x07_3 As Double
            If 設定表示設定.Instance.RadioButton42.Checked Then
                x07_1 = 1
            End If
            If 設定表示設定.Instance.RadioButton34.Checked Then
                x07_2 = 1
            End If
            If 設定表示設定.Instance.RadioButton40.Checked Then
                x07_3 = 1
            End If

            ' Modes 5, 7 and 25 switch to RadioButton40 when RadioButton42 or RadioButton34
            ' was on. Mode 6 switches from RadioButton40 to RadioButton34, and modes 34, 36
            ' and 44 switch to RadioButton42. The 表数 restore at the end undoes all of these.
            Select Case v(5)
                ' Example: mode 5 with RadioButton42 on runs the figure calls below with
                ' RadioButton40 checked, and 表数 = 2 then puts RadioButton42 back in the restore
                ' section.
                Case 5, 7, 25
                    If x07_1 = 1 Then
                        設定表示設定.Instance.RadioButton40.Checked = True
                    End If
                    If x07_2 = 1 Then
                        設定表示設定.Instance.RadioButton40.Checked = True
                    End If
            End Select
            Select Case v(5)
                Case 6
                    ' Mode 6 uses the opposite switch to modes 5, 7 and 25, from RadioButton40 to
                    ' RadioButton34, which is the same switch the top has already made for mode 6.
                    If x07_3 = 1 Then
                        設定表示設定.Instance.RadioButton34.Checked = True
                    End If
            End Select

            Select Case v(5)
                ' Modes 34 and 36 reach this point only after their HomeDetailSettingsForm2 scale
                ' checks passed. Mode 44 has no check of its own beyond the shared scale sections.
                Case 34, 36, 44
                    If x07_2 = 1 Then
                        設定表示設定.Instance.RadioButton42.Checked = True
                    End If
                    If x07_3 = 1 Then
                        設定表示設定.Instance.RadioButton42.Checked = True
                    End If
            End Select
            図解析図.Instance.Show()
            図解析図.Instance.BringToFront()
            図解析図.Instance.座標コントロール()
            図解析図.Instance.Refresh()
            ' The coordinate controls run in the order A, B, C, C2, and the figure form is
            ' repainted after each one.
            図特性図3.座標コントロールＢ() 'B
            図解析図.Instance.Refresh()
            ' CoordinateDiagramForm, like 図特性図3 and 図解析図Ｃ２, is called directly rather than through
            ' an Instance property.
            CoordinateDiagramForm.座標コントロール() 'C
            図解析図.Instance.Refresh()
            図解析図Ｃ２.座標コントロール() 'C2
            図解析図.Instance.Refresh()

        End If

        ' The Select Case blocks below all dispatch on the same v(5). Mode 1 is handled here
        ' and again in the Case 1, 34 arm further down.
        Select Case v(5)
            ' Mode 45 also went through the coordinate block above, so 図解析図 is already shown and
            ' refreshed when 図設計図 is brought in front of it.
            Case 45
                ' Mode 45 runs these six HomeDetailSettings2Form steps in this fixed order
                ' before the drawing.
                HomeDetailSettings2Form.Instance.歯形修正解析諸元から設計諸元へ()
                HomeDetailSettings2Form.Instance.歯形修正設計諸元から設計図へ()
                HomeDetailSettings2Form.Instance.基礎平面上歯形の曲率半径()
                HomeDetailSettings2Form.Instance.相対曲率半径から曲率半径ピッチ平面へ()
                HomeDetailSettings2Form.Instance.ピッチ平面上歯形の曲率半径からクラウニング量へ()
                HomeDetailSettings2Form.Instance.設計クラウニング量から設計図へ()
                ' RadioButton12 is on only while 設計図コントロール runs and is cleared straight after
                ' it.
                Instance.RadioButton12.Checked = True
                図設計図.Instance.Show()
                図設計図.Instance.BringToFront()
                ' A new 設計設計図 object is created on every mode 45 run, so nothing carries over
                ' between runs through this object.
                Dim Sekkei1 As 設計設計図
                Sekkei1 = New 設計設計図
                Sekkei1.設計図コントロール()
                図設計図.Instance.Refresh()
                Instance.RadioButton12.Checked = False
            ' Mode 32 shows and fronts 図解析図 again after the coordinate block, then draws with a
            ' new 設計外形 object before the repaint.
            Case 32
                図解析図.Instance.Show()
                図解析図.Instance.BringToFront()

                Dim 外形2 As 設計外形
                外形2 = New 設計外形
                外形2.外形コントロール()
                図解析図.Instance.Refresh()
            ' Mode 33 brings 設計諸元設計 in front of the figure shown by the coordinate block and runs
            ' 主要諸元コントロール before 諸元コントロール; no figure repaint follows.
            Case 33
                設計諸元設計.Instance.Show()
                設計諸元設計.Instance.BringToFront()
                設計諸元設計.Instance.主要諸元コントロール()
                設計諸元設計.Instance.諸元コントロール()
            ' Mode 31 fronts 設計各種 and runs its single control. Like mode 33, it ends without
            ' repainting 図解析図.
            Case 31
                設計各種.Instance.Show()
                設計各種.Instance.BringToFront()
                設計各種.Instance.各種設計コントロール()
            ' For modes 4 and 6 the figure form was already shown by the coordinate block
            ' above.
            Case 4
                ' Modes 4 and 6 each build a new object, run its control and then repaint 図解析図.
                Dim 基準4 As 解析設計基準
                基準4 = New 解析設計基準
                基準4.設計基準コントロール()
                図解析図.Instance.Refresh()

            Case 6
                Dim 面基準6 As 解析歯面基準
                面基準6 = New 解析歯面基準
                面基準6.歯面基準コントロール()
                図解析図.Instance.Refresh()
            ' Mode 3 also arrives here, so a mode 3 run draws with the pressure-angle
            ' conversion made at the top.
            Case 1, 3
                図解析図.Instance.Show()
                図解析図.Instance.Refresh()
                図解析図.Instance.BringToFront()


                ' RadioButton39 with check boxes 33 or 30 runs the surface export, and with 32
                ' or 24 the flank export. Both can run in one call.
                If HomeDetailSettingsForm.Instance.RadioButton39.Checked = True AndAlso (HomeDetailSettingsForm.Instance.CheckBox33.Checked = True Or HomeDetailSettingsForm.Instance.CheckBox30.Checked = True) Then
                    Dim 歯面１_ABC As ToothSurfaceAnalysisForm
                    歯面１_ABC = New ToothSurfaceAnalysisForm
                    歯面１_ABC.歯面１コントロール()
                End If

                If HomeDetailSettingsForm.Instance.RadioButton39.Checked = True AndAlso (HomeDetailSettingsForm.Instance.CheckBox32.Checked = True Or HomeDetailSettingsForm.Instance.CheckBox24.Checked = True) Then
                    Dim 歯面1B As ToothFlankAnalysisForm
                    歯面1B = New ToothFlankAnalysisForm
                    歯面1B.ExportToothSurfaceData()
                End If

                ' The table-count choice is saved locally and RadioButton42 is forced only for
                ' this 歯面１コントロール call. The saved choice is put back straight after, rather
                ' than at the end.
                If HomeDetailSettingsForm.Instance.RadioButton37.Checked = True Then
                    ' For mode 3, this export runs on the converted pressure angle from the top,
                    ' because both conditions test RadioButton37. Mode 1 runs it with TextBox6 as
                    ' the user left it.
                    Dim 表数保存 As Integer
                    If 設定表示設定.Instance.RadioButton41.Checked Then
                        表数保存 = 1
                    ElseIf 設定表示設定.Instance.RadioButton42.Checked Then
                        表数保存 = 2
                    ElseIf 設定表示設定.Instance.RadioButton34.Checked Then
                        表数保存 = 3
                    ElseIf 設定表示設定.Instance.RadioButton40.Checked Then
                        表数保存 = 4
                    End If

                    ' RadioButton42 is checked before the object is created, so the forced table
                    ' count is in place for the whole 歯面１コントロール call.
                    Dim 歯面1 As ToothSurfaceAnalysisForm
                    設定表示設定.Instance.RadioButton42.Checked = True
                    歯面1 = New ToothSurfaceAnalysisForm
                    歯面1.歯面１コントロール()
                    ' Example: with RadioButton34 on, 表数保存 = 3, RadioButton42 is forced for the
                    ' export and RadioButton34 is checked again at once; the 表数 restore at the end
                    ' then sets the same button again. With none of the four on, 表数保存 stays 0 and
                    ' RadioButton42 stays checked, because the final 表数 restore is 0 as well.
                    If 表数保存 = 1 Then
                        設定表示設定.Instance.RadioButton41.Checked = True
                    End If
                    If 表数保存 = 2 Then
                        設定表示設定.Instance.RadioButton42.Checked = True
                    End If
                    If 表数保存 = 3 Then
                        設定表示設定.Instance.RadioButton34.Checked = True
                    End If
                    If 表数保存 = 4 Then
                        設定表示設定.Instance.RadioButton40.Checked = True

                    End If


                End If

                図解析図.Instance.Refresh()


            ' Each contact-surface mode (5, 7, 10, 12, 21, 24) creates its own 解析接触面等
            ' instance.
            Case 5
                ' Modes 5 and 7 reach here with RadioButton40 checked by the coordinate block
                ' whenever RadioButton42 or RadioButton34 was on.
                Dim 接面5 As 解析接触面等
                接面5 = New 解析接触面等
                接面5.接触面等コントロール()
                図解析図.Instance.Refresh()

            Case 7
                Dim 接面7 As 解析接触面等
                接面7 = New 解析接触面等
                接面7.接触面等コントロール()
                図解析図.Instance.Refresh()


        End Select


        ' A second Select on the same v(5): modes 10, 12, 21, 22, 24, 25 and 26, which matched
        ' nothing in the first one, are dispatched here.
        Select Case v(5)

            Case 10
                Dim 接面10 As 解析接触面等
                接面10 = New 解析接触面等
                接面10.接触面等コントロール()
                図解析図.Instance.Refresh()
            Case 12
                Dim 接面12 As 解析接触面等
                接面12 = New 解析接触面等
                接面12.接触面等コントロール()
                図解析図.Instance.Refresh()


            Case 21
                Dim 接面21 As 解析接触面等
                接面21 = New 解析接触面等
                接面21.接触面等コントロール()
                図解析図.Instance.Refresh()
            Case 24
                Dim 接面24 As 解析接触面等
                接面24 = New 解析接触面等
                接面24.接触面等コントロール()
                図解析図.Instance.Refresh()
            ' Mode 22 runs with RadioButton42 forced since the top, and with its
            ' characteristic-figure scale and the ホーム詳細設定Ⅱ fields already validated.
            Case 22
                Dim 切り下げ22 As 解析切り下げ
                切り下げ22 = New 解析切り下げ
                ' RadioButton13 and RadioButton14 are checked separately. If both are on, both
                ' undercut views run on the same 切り下げ22 instance, TabPage2 first.
                ' RadioButton24 is on only during each call.
                If HomeDetailSettings2Form.Instance.RadioButton13.Checked = True Then
                    ' RadioButton24 is set before 図特性図 is shown and cleared after the call
                    ' returns; an exception from the call would leave it checked.
                    Instance.RadioButton24.Checked = True
                    図特性図.Instance.Show()
                    図特性図.Instance.TabControl1.SelectedTab = 図特性図.Instance.TabPage2
                    図特性図.Instance.Refresh()
                    図特性図.Instance.BringToFront()
                    切り下げ22.切り下げコントロール()
                    Instance.RadioButton24.Checked = False
                End If
                If HomeDetailSettings2Form.Instance.RadioButton14.Checked = True Then
                    Instance.RadioButton24.Checked = True
                    図特性図.Instance.Show()
                    図特性図.Instance.TabControl1.SelectedTab = 図特性図.Instance.TabPage1
                    図特性図.Instance.Refresh()
                    図特性図.Instance.BringToFront()
                    切り下げ22.ApplyUndercutControlB()
                    Instance.RadioButton24.Checked = False
                End If
            ' Mode 25 can run with the RadioButton26/28 overwrite in place, because 25 is one of
            ' the three modes that path allows. The originals are written back after 設定に戻す.
            Case 25
                Dim かた当たり25 As 解析片当たり
                かた当たり25 = New 解析片当たり
                図解析図.Instance.BringToFront()
                かた当たり25.片当たりコントロール()
                図解析図.Instance.Refresh()


            ' Mode 26 arrives here after the optional file load, the 修正歯形設計諸元 call and, with
            ' RadioButton60, the zero pressure angle. TabPage1 of 図解析図 is selected before the
            ' control runs.
            Case 26
                Dim 歯面修正26 As 解析歯形修正
                歯面修正26 = New 解析歯形修正
                図解析図.Instance.BringToFront()
                図解析図.Instance.TabControl1.SelectedTab = 図解析図.Instance.TabPage1
                歯面修正26.歯形修正コントロール()
                ' Unlike RadioButton12 and RadioButton24, RadioButton33 is left on after the
                ' mode 26 run.
                Instance.RadioButton33.Checked = True
                図解析図.Instance.Refresh()

        End Select


        ' Select Case takes only the first matching arm. Mode 1 is therefore handled by this
        ' Case 1, 34 arm, and the later Case 1, 44 arm runs only for mode 44.
        Select Case v(5)
            Case 1, 34
                ' The u05 flags record the table-count buttons after the coordinate block, which
                ' for mode 34 may already have switched them to RadioButton42.
                Dim u05_1 As Double
                Dim u05_2 As Double
                Dim u05_3 As Double
                Dim ho05_1 As Double
                Dim ho05_2 As Double
                Dim ho05_3 As Double
                If 設定表示設定.Instance.RadioButton42.Checked Then
                    u05_1 = 1

                End If
                If 設定表示設定.Instance.RadioButton34.Checked Then
                    u05_2 = 1

                End If
                If 設定表示設定.Instance.RadioButton40.Checked Then
                    u05_3 = 1

                End If

                ' The ho05 flags and the three side flags record the HomeDetailSettingsForm
                ' radio states before HomeDetailSettingsForm2 choices are copied onto them
                ' below. They are rechecked after the exports.
                If HomeDetailSettingsForm.Instance.RadioButton6.Checked Then
                    ho05_1 = 1
                End If
                If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then
                    ho05_2 = 1
                End If
                If HomeDetailSettingsForm.Instance.RadioButton8.Checked Then
                    ho05_3 = 1

                End If
                ' The 1 markers are taken before RadioButton25 and RadioButton26 of
                ' HomeDetailSettingsForm2 can force RadioButton1 or RadioButton2 below.
                If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                    右歯面１_1 = 1
                End If
                If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                    左歯面１_1 = 1
                End If
                If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                    非歯面１_1 = 1
                End If

                ' RadioButton42 is forced when RadioButton34 or RadioButton40 was on, and the
                ' 表数 restore at the end puts the original back.
                If u05_2 = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If
                If u05_3 = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If
                ' HomeDetailSettingsForm2 radios 17, 12, 11, 25 and 26 select the matching
                ' HomeDetailSettingsForm radios 6, 7, 8, 1 and 2 for the exports below.
                If HomeDetailSettingsForm2.Instance.RadioButton17.Checked = True Then
                    ' Copying only checks buttons and never clears them, so with RadioButton17
                    ' off, RadioButton6 keeps whatever state it had.
                    HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
                End If
                If HomeDetailSettingsForm2.Instance.RadioButton12.Checked = True Then
                    HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                End If
                If HomeDetailSettingsForm2.Instance.RadioButton11.Checked = True Then
                    HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                End If
                ' RadioButton25 and RadioButton26 set the side through RadioButton1 and
                ' RadioButton2. RadioButton3 is not set from HomeDetailSettingsForm2, but it is
                ' checked again below when it was on before.
                If HomeDetailSettingsForm2.Instance.RadioButton25.Checked = True Then
                    HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
                End If
                If HomeDetailSettingsForm2.Instance.RadioButton26.Checked = True Then
                    HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
                End If



                ' The surface and flank exports are chosen separately by RadioButton2 and
                ' RadioButton1.
                If HomeDetailSettingsForm2.Instance.RadioButton2.Checked = True Then
                    ' Each export gets a new object, and both can run in one call, the surface
                    ' export first.
                    Dim 歯面１_2 As ToothSurfaceAnalysisForm
                    歯面１_2 = New ToothSurfaceAnalysisForm
                    歯面１_2.歯面１コントロール()
                End If

                If HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True Then
                    Dim 歯面1_1B As ToothFlankAnalysisForm
                    歯面1_1B = New ToothFlankAnalysisForm
                    歯面1_1B.ExportToothSurfaceData()
                End If

                ' Only buttons recorded as on are rechecked, because the flags stay 0 for the
                ' rest.
                If ho05_1 = 1 Then
                    ' The rechecks run after both exports, so the copied choices hold for the
                    ' whole of each export, and the user's own buttons come back only afterwards.
                    HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
                End If
                If ho05_2 = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton7.Checked = True

                End If
                If ho05_3 = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton8.Checked = True

                End If
                If 右歯面１_1 = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
                End If
                If 左歯面１_1 = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
                End If
                If 非歯面１_1 = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
                End If

            ' Mode 36 forces RadioButton42 in the same way and chooses its exports with
            ' RadioButton4 and RadioButton3.
            Case 36 '価力点
                ' The v08 flags are read after the coordinate block, which has already switched to
                ' RadioButton42 for mode 36 when RadioButton34 or RadioButton40 was on.
                Dim v08_1 As Double
                Dim v08_2 As Double
                Dim v08_3 As Double

                If 設定表示設定.Instance.RadioButton42.Checked Then
                    v08_1 = 1
                End If
                If 設定表示設定.Instance.RadioButton34.Checked Then
                    v08_2 = 1
                End If
                If 設定表示設定.Instance.RadioButton40.Checked Then
                    v08_3 = 1
                End If

                If v08_2 = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If
                If v08_3 = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If


                ' RadioButton4 picks the surface export and RadioButton3 the flank export. Unlike
                ' the Case 1, 34 arm, this arm copies no direction or side choice onto
                ' HomeDetailSettingsForm.
                If HomeDetailSettingsForm2.Instance.RadioButton4.Checked = True Then
                    Dim 歯面１_3 As ToothSurfaceAnalysisForm
                    歯面１_3 = New ToothSurfaceAnalysisForm
                    歯面１_3.歯面１コントロール()
                End If
                If HomeDetailSettingsForm2.Instance.RadioButton3.Checked = True Then
                    Dim 歯面１_3B As ToothFlankAnalysisForm
                    歯面１_3B = New ToothFlankAnalysisForm
                    歯面１_3B.ExportToothSurfaceData()
                End If


            ' RadioButton21 and RadioButton18 choose the two data conversions separately.
            Case 1, 44 '解析図立体
                Dim w09_1 As Double
                Dim w09_2 As Double
                Dim w09_3 As Double

                If 設定表示設定.Instance.RadioButton42.Checked Then
                    w09_1 = 1
                End If
                If 設定表示設定.Instance.RadioButton34.Checked Then
                    w09_2 = 1
                End If
                If 設定表示設定.Instance.RadioButton40.Checked Then
                    w09_3 = 1
                End If

                If w09_2 = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If
                If w09_3 = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If

                ' If both RadioButton21 and RadioButton18 are on, データ変換コントロール runs before
                ' データ変換コントロールＢ, each on its own new 解析データ変換.
                If HomeDetailSettingsForm2.Instance.RadioButton21.Checked = True Then
                    Dim データ変換38 As 解析データ変換
                    データ変換38 = New 解析データ変換
                    データ変換38.データ変換コントロール()
                End If

                If HomeDetailSettingsForm2.Instance.RadioButton18.Checked = True Then
                    Dim データ変換39 As 解析データ変換
                    データ変換39 = New 解析データ変換
                    データ変換39.データ変換コントロールＢ()
                End If


            ' Modes 40 to 43 run the animation and 3D controls directly, without the
            ' analysis-figure setup above.
            Case 40
                解析動画.Instance.歯面１動画制作コントロール()
            ' Modes 40 to 43 call the shared 解析動画 or 解析立体 forms directly. The top swap of
            ' RadioButton40 for RadioButton34 is still in effect during these calls and is undone
            ' after 設定に戻す.
            Case 41
                解析動画.Instance.歯面１動画コントロール()
            Case 42
                解析立体.Instance.歯面１立体制作コントロール()
            Case 43
                解析立体.Instance.歯面１立体コントロール()


            Case 37 '解析図片当たり
            Case 38 '解析図歯先面歯筋
            Case 39 '解析図端面

        End Select
        ' Mode 55 is handled by this last Select alone. After it, 解析図説明コントロール runs for every mode
        ' that got this far, while every jump to 設定に戻す skips it.
        Select Case v(5)

            Case 55 '解析強度
                解析強度.Instance.Show()
                解析強度.Instance.BringToFront()
                解析強度.Instance.解析強度コントロール()
                解析強度.Instance.Refresh()
        End Select
        '解析図説明
        設計諸元設計.Instance.解析図説明コントロール()

設定に戻す:
        ' Puts back the RadioButton50 or RadioButton44 choice saved for mode 22. When 解析図数 is
        ' 0, nothing is set.
        Select Case v(5)
            Case 22
                If 解析図数 = 1 Then
                    設定表示設定.Instance.RadioButton50.Checked = True
                ElseIf 解析図数 = 2 Then
                    設定表示設定.Instance.RadioButton44.Checked = True
                End If
        End Select

        ' Undoes the RadioButton40 to RadioButton34 swap made at the top, for the same list of
        ' modes. Both lists must stay identical. The 表数 restore just after runs last and
        ' decides the final state whenever 表数 is not 0.
        If m = 6 And 設定表示設定.Instance.RadioButton34.Checked Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        ' Each undo tests RadioButton34 rather than a remembered flag, so for mode 3 a
        ' RadioButton34 chosen by the user is also turned into RadioButton40 here. With 表数 = 3,
        ' the restore below puts RadioButton34 back.
        If m = 3 And 設定表示設定.Instance.RadioButton34.Checked Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        If m = 26 And 設定表示設定.Instance.RadioButton34.Checked Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        If m = 40 And 設定表示設定.Instance.RadioButton34.Checked Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        If m = 41 And 設定表示設定.Instance.RadioButton34.Checked Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        If m = 42 And 設定表示設定.Instance.RadioButton34.Checked Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        If m = 43 And 設定表示設定.Instance.RadioButton34.Checked Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        ' This runs after every other display switch in the method, so whenever one of the
        ' four table-count buttons was on at the start, this line sets the final state.
        If 表数 = 1 Then
            設定表示設定.Instance.RadioButton41.Checked = True
        ElseIf 表数 = 2 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        ElseIf 表数 = 3 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        ElseIf 表数 = 4 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If

        '正面圧力角に戻す

        Select Case v(5)
            Case 3
                Instance.RadioButton43.Checked = False
        End Select
        ' Undoes the mode 3 pressure-angle conversion: 正面圧力角代入を戻す, the saved TextBox6 value,
        ' the original side button, and a recalculation so the design matches the restored
        ' inputs.
        If v(5) = 3 AndAlso HomeDetailSettingsForm.Instance.RadioButton37.Checked Then '正面圧力角に戻す
            ' 正面圧力角代入を戻す runs before TextBox6 gets its saved value. This reverses the order at the
            ' top, where 正面圧力角代入 ran before TextBox6 was set to 0.
            HomeDetailSettingsForm.Instance.正面圧力角代入を戻す()
            設計基本諸元設計.Instance.TextBox6.Text = 現在正面圧力角
            ' Only the -1 markers set in the conversion block at the top count here.
            If 右歯面１_1 = -1 Then
                ' Each marker only checks a button and never clears one, so a side the user chose
                ' before the call comes back even though RadioButton1 was forced.
                HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            End If
            If 左歯面１_1 = -1 Then
                HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
            End If
            If 非歯面１_1 = -1 Then
                HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
            End If
            Dim 設計基本(30) As Double
            設計基本諸元設計.Instance.基本諸元設計コントロール()
            設計基本諸元設計.Instance.基本諸元設計確定コントロール()
            図解析図.Instance.Refresh()
            図解析図.Instance.BringToFront()
        End If
        ' The radio state is read again here instead of being remembered. xp2, xbeta2, xa2 and
        ' xb2 hold the saved originals only if the save at the top ran for this call;
        ' otherwise they are still 0.
        If Instance.RadioButton26.Checked = True Or Instance.RadioButton28.Checked = True Then
            'Pa
            設計基本諸元設計.Instance.TextBox46.Text = xp2
            'axbita
            HomeDetailSettings2Form.Instance.TextBox10.Text = xbeta2
            'a
            設計基本諸元設計.Instance.TextBox11.Text = xa2
            'ｂ
            設計基本諸元設計.Instance.TextBox10.Text = xb2
        End If

        ' Mode 26, or RadioButton32 on this form, brings back the settings that the
        ' profile-modification run changed.
        If (v(5) = 26 Or Me.RadioButton32.Checked = True) Then
            ' Rechecks the 設定歯車設定 buttons recorded as -1 before RadioButton56 and
            ' RadioButton36 were forced.
            If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Or HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
                '----歯形修正/設計の正面圧力角
                xp2 = 設計基本諸元設計.Instance.TextBox46.Text
                'axbita
                xbeta2 = HomeDetailSettings2Form.Instance.TextBox10.Text
                'a
                xa2 = 設計基本諸元設計.Instance.TextBox11.Text
                'ｂ
                xb2 = 設計基本諸元設計.Instance.TextBox10.Text

                ' For RadioButton32 without mode 26, the dr flags are still 0, so even when
                ' RadioButton30 or RadioButton36 is on, this block checks no 設定歯車設定 button.
                If dr56 = -1 Then
                    設定歯車設定.Instance.RadioButton56.Checked = True
                End If
                If dr55 = -1 Then
                    設定歯車設定.Instance.RadioButton55.Checked = True
                End If
                If dr36 = -1 Then
                    設定歯車設定.Instance.RadioButton36.Checked = True
                End If
                If dr35 = -1 Then
                    設定歯車設定.Instance.RadioButton35.Checked = True
                End If

            End If

            ' Writes back the pressure angle saved in fpa05_31 and recalculates, only if the
            ' RadioButton60 block at the top ran in this call.
            If 正面圧力角変換_1 = -1 Then '----歯形修正/設計の正面圧力角
                設計基本諸元設計.Instance.TextBox6.Text = fpa05_31

                設計基本諸元設計.Instance.基本諸元設計コントロール()
                設計基本諸元設計.Instance.基本諸元設計確定コントロール()

            End If


            ' The text is compared with 1 by numeric conversion, so "1" and "1.0" both match
            ' and non-numeric text throws. On a match the flag is reset to 0 and RadioButton33
            ' is selected.
            If HomeDetailSettings2Form.Instance.TextBox93.Text = 1 Then
                HomeDetailSettings2Form.Instance.TextBox93.Text = 0
                Me.RadioButton33.Checked = True
            End If
        End If

    End Sub
End Class
