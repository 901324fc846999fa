' Saves the gear design-drawing parameters to a comma-separated Shift_JIS text file, then passes
' that file to the drawing step. The Button17 handler first runs six calculation methods on
' HomeDetailSettings2Form. It then reads the text boxes and radio buttons of both forms into
' locals, and stops with a caution window at the first failed check. After the user picks a file
' in a SaveFileDialog, it writes twelve numbered rows through three StreamWriters, opened one
' after another on the same path. Last, it stores the path in TextBox112, sets several radio
' buttons for the call to 設計設計図.設計図コントロール, and then turns back on the options that were on before.
Imports System.Text

Partial Public Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is written unless every checked field passes and the user confirms the save dialog.
    ''' Each early Exit Sub leaves the disk untouched, but the six calculation calls at the top have
    ''' already run by then.
    ''' </summary>
    Private Sub Button17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        ' These six calls run in this order before any text box is read. Whatever they place on
        ' either form is therefore what gets saved below. They also run when a later check aborts
        ' the save.
        HomeDetailSettings2Form.Instance.歯形修正解析諸元から設計諸元へ()
        HomeDetailSettings2Form.Instance.歯形修正設計諸元から設計図へ()
        HomeDetailSettings2Form.Instance.基礎平面上歯形の曲率半径()
        HomeDetailSettings2Form.Instance.相対曲率半径から曲率半径ピッチ平面へ()
        HomeDetailSettings2Form.Instance.ピッチ平面上歯形の曲率半径からクラウニング量へ()
        HomeDetailSettings2Form.Instance.設計クラウニング量から設計図へ()

        ' The title-block strings are read as typed and never checked. An empty 品名 or 日付 is simply
        ' written as an empty field in row 9.
        Dim 品名 As String = Instance.TextBox88.Text
        Dim 品番 As String = Instance.TextBox90.Text
        Dim 設計者 As String = Instance.TextBox94.Text
        Dim 日付 As String = Instance.TextBox91.Text
        ' Shape, reference-plane and rack strings are written unchanged into row 2, each after its
        ' label field.
        Dim 歯車歯形1 As String = Instance.TextBox12.Text
        Dim 歯車歯形2 As String = Instance.TextBox32.Text
        Dim 歯形基準平面 As String = Instance.TextBox15.Text
        Dim 基準ラック歯形 As String = Instance.TextBox8.Text

        ' mn is validated with Double.TryParse, which returns False for text such as "" or "2x".
        ' On failure TextBox18 is cleared and the ☆ caution appears, so no exception is thrown.
        Dim mn入力 As String = Instance.TextBox18.Text
        Dim mn As Double
        If Not Double.TryParse(mn入力, mn) Then
            ' Show brings this form back into view first; the caution window 各種コーション表示 then opens
            ' with its message in Label1.
            Instance.Show()
            Instance.TextBox18.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "☆印入力をクリックしてください．または，☆印入力空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' From here on, assigning a String to a Double uses Visual Basic's implicit conversion.
        ' "20" becomes 20.0, but empty or non-numeric text throws InvalidCastException. This
        ' method has no handler for it, so no file is written in that case.
        Dim αnDO As Double = Instance.TextBox20.Text
        Dim Z1 As Double = Instance.TextBox58.Text
        Dim Z2 As Double = Instance.TextBox1.Text
        Dim βP01 As Double = Instance.TextBox4.Text
        ' Dnx1 and Dnx2 stay strings, so they are written exactly as typed without any numeric
        ' check.
        Dim Dnx1 As String = Instance.TextBox19.Text
        Dim Dnx2 As String = Instance.TextBox39.Text
        Dim d1 As Double = Instance.TextBox21.Text
        Dim d2 As Double = Instance.TextBox34.Text
        Dim 転位1 As Double = Instance.TextBox25.Text
        Dim 転位2 As Double = Instance.TextBox11.Text
        ' 全歯たけ, Sn1, both またぎ歯厚 tolerances and n1 close row 2. Sn2 onward opens row 3.
        Dim 全歯たけ As Double = Instance.TextBox23.Text
        Dim Sn1 As Double = Instance.TextBox7.Text
        Dim またぎ歯厚上公差1 As Double = Instance.TextBox54.Text
        Dim またぎ歯厚下公差1 As Double = Instance.TextBox10.Text
        Dim n1 As Double = Instance.TextBox30.Text
        Dim Sn2 As Double = Instance.TextBox57.Text
        Dim またぎ歯厚上公差2 As Double = Instance.TextBox40.Text
        Dim またぎ歯厚下公差2 As Double = Instance.TextBox41.Text
        Dim n2 As Double = Instance.TextBox56.Text
        ' The finishing methods are plain strings, while 精度1 and 精度2 go through the Double
        ' conversion and must be numeric.
        Dim 仕上方法1 As String = Instance.TextBox27.Text
        Dim 仕上方法2 As String = Instance.TextBox53.Text
        Dim 精度1 As Double = Instance.TextBox3.Text
        Dim 精度2 As Double = Instance.TextBox55.Text
        ' D設, rG, rG2, C01 and C02 all land in row 3, written under their own labels.
        Dim D設 As Double = Instance.TextBox24.Text
        Dim rG As Double = Instance.TextBox14.Text
        Dim rG2 As Double = Instance.TextBox48.Text
        Dim C01 As Double = Instance.TextBox26.Text
        Dim C02 As Double = Instance.TextBox46.Text
        Dim 材料1 As String = Instance.TextBox17.Text
        Dim 材料2 As String = Instance.TextBox51.Text
        Dim 熱処理1 As String = Instance.TextBox16.Text
        Dim 熱処理2 As String = Instance.TextBox50.Text
        ' The three note strings are not checked and appear in row 9 under the 注記 labels.
        Dim 注記1 As String = Instance.TextBox121.Text '注記１
        Dim 注記2 As String = Instance.TextBox122.Text '注記２
        Dim 注記3 As String = Instance.TextBox123.Text '注記３
        Dim 軸形状 As String
        ' If none of the three options is on, 軸形状 stays Nothing. String.Join then
        ' writes an empty field in its place.
        If Instance.RadioButton90.Checked = True Then
            軸形状 = "無"
        End If
        ' Each option is tested on its own, so the value is decided by whichever of the three
        ' tested buttons is on.
        If Instance.RadioButton91.Checked = True Then
            軸形状 = "円筒"
        End If
        If Instance.RadioButton92.Checked = True Then
            軸形状 = "キー溝付円筒"
        End If

        ' The cylinder and keyed-cylinder fields from here to キ円筒公差下c2 are only tested against "".
        ' After the test, each value is read again from the same box and kept as a string, so
        ' "12.0" or "12h7" is saved exactly as typed. A box holding only a space is not "" and
        ' passes.
        Dim 円筒寸法a1入力 As String = Instance.TextBox124.Text
        If 円筒寸法a1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim 円筒寸法a1 As String = Instance.TextBox124.Text

        ' Tolerances go through the same empty check as dimensions, and a leading "+" or "-" typed
        ' by the user is kept as is.
        Dim 円筒公差上a1入力 As String = Instance.TextBox126.Text
        If 円筒公差上a1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim 円筒公差上a1 As String = Instance.TextBox126.Text

        Dim 円筒公差下a1入力 As String = Instance.TextBox127.Text
        If 円筒公差下a1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim 円筒公差下a1 As String = Instance.TextBox127.Text

        Dim 円筒寸法a2入力 As String = Instance.TextBox136.Text
        If 円筒寸法a2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim 円筒寸法a2 As String = Instance.TextBox136.Text

        Dim 円筒公差上a2入力 As String = Instance.TextBox134.Text
        If 円筒公差上a2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim 円筒公差上a2 As String = Instance.TextBox134.Text

        Dim 円筒公差下a2入力 As String = Instance.TextBox135.Text
        If 円筒公差下a2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim 円筒公差下a2 As String = Instance.TextBox135.Text

        ' The キ円筒 fields are required even when 軸形状 is 無 or 円筒, because none of these checks looks
        ' at the radio buttons.
        Dim キ円筒寸法a1入力 As String = Instance.TextBox152.Text
        If キ円筒寸法a1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒寸法a1 As String = Instance.TextBox152.Text

        Dim キ円筒公差上a1入力 As String = Instance.TextBox137.Text
        If キ円筒公差上a1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差上a1 As String = Instance.TextBox137.Text

        Dim キ円筒公差下a1入力 As String = Instance.TextBox138.Text
        If キ円筒公差下a1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差下a1 As String = Instance.TextBox138.Text

        Dim キ円筒寸法a2入力 As String = Instance.TextBox133.Text
        If キ円筒寸法a2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒寸法a2 As String = Instance.TextBox133.Text

        Dim キ円筒公差上a2入力 As String = Instance.TextBox144.Text
        If キ円筒公差上a2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差上a2 As String = Instance.TextBox144.Text

        Dim キ円筒公差下a2入力 As String = Instance.TextBox145.Text
        If キ円筒公差下a2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差下a2 As String = Instance.TextBox145.Text

        ' The b dimensions and tolerances follow the same empty-check-then-read pattern and end up
        ' in row 7.
        Dim キ円筒寸法b1入力 As String = Instance.TextBox151.Text
        If キ円筒寸法b1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒寸法b1 As String = Instance.TextBox151.Text

        Dim キ円筒公差上b1入力 As String = Instance.TextBox146.Text
        If キ円筒公差上b1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差上b1 As String = Instance.TextBox146.Text

        Dim キ円筒公差下b1入力 As String = Instance.TextBox147.Text
        If キ円筒公差下b1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差下b1 As String = Instance.TextBox147.Text

        Dim キ円筒寸法b2入力 As String = Instance.TextBox132.Text
        If キ円筒寸法b2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒寸法b2 As String = Instance.TextBox132.Text

        Dim キ円筒公差上b2入力 As String = Instance.TextBox153.Text
        If キ円筒公差上b2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差上b2 As String = Instance.TextBox153.Text

        Dim キ円筒公差下b2入力 As String = Instance.TextBox154.Text
        If キ円筒公差下b2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差下b2 As String = Instance.TextBox154.Text

        ' キ円筒寸法c1 and キ円筒公差上c1 fit at the end of row 7. The remaining c fields are written in row
        ' 8.
        Dim キ円筒寸法c1入力 As String = Instance.TextBox150.Text
        If キ円筒寸法c1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒寸法c1 As String = Instance.TextBox150.Text

        Dim キ円筒公差上c1入力 As String = Instance.TextBox148.Text
        If キ円筒公差上c1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差上c1 As String = Instance.TextBox148.Text

        Dim キ円筒公差下c1入力 As String = Instance.TextBox149.Text
        If キ円筒公差下c1入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差下c1 As String = Instance.TextBox149.Text

        Dim キ円筒寸法c2入力 As String = Instance.TextBox131.Text
        If キ円筒寸法c2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒寸法c2 As String = Instance.TextBox131.Text

        Dim キ円筒公差上c2入力 As String = Instance.TextBox155.Text
        If キ円筒公差上c2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差上c2 As String = Instance.TextBox155.Text

        Dim キ円筒公差下c2入力 As String = Instance.TextBox156.Text
        If キ円筒公差下c2入力 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim キ円筒公差下c2 As String = Instance.TextBox156.Text

        ' The outside diameters are converted to Double and written in row 4 under da1 and da2.
        ' Their tolerance boxes stay strings and are written in row 9.
        Dim 外径1 As Double = Instance.TextBox93.Text '歯先円直径1
        Dim 外径上公差1 As String = Instance.TextBox2.Text
        Dim 外径下公差1 As String = Instance.TextBox5.Text
        Dim 外径2 As Double = Instance.TextBox92.Text '歯先円直径2
        Dim 外径上公差2 As String = Instance.TextBox28.Text
        Dim 外径下公差2 As String = Instance.TextBox6.Text

        ' BL1 and BL2 are written in row 4 under the labels b1 and b2.
        Dim BL1 As Double = Instance.TextBox108.Text
        Dim BL2 As Double = Instance.TextBox109.Text

        ' If none of 無, R or C is on, コーナー処理1 stays Nothing, and String.Join writes an empty field
        ' for it in row 5.
        Dim コーナー処理1 As String
        If Instance.RadioButton11.Checked = True Then
            コーナー処理1 = "無"
        End If
        If Instance.RadioButton72.Checked = True Then
            コーナー処理1 = "R"
        End If
        If Instance.RadioButton71.Checked = True Then
            コーナー処理1 = "C"
        End If

        ' Gear 2 has its own button set, so it can differ from gear 1.
        Dim コーナー処理2 As String
        If Instance.RadioButton15.Checked = True Then
            コーナー処理2 = "無"
        End If
        If Instance.RadioButton22.Checked = True Then
            コーナー処理2 = "R"
        End If
        If Instance.RadioButton19.Checked = True Then
            コーナー処理2 = "C"
        End If

        ' Only RC11 gets a TryParse check here. On failure TextBox78 is cleared before the caution
        ' shows.
        Dim RC11 As String = Instance.TextBox78.Text
        Dim C11 As Double
        If Not Double.TryParse(RC11, C11) Then
            Instance.Show()
            Instance.TextBox78.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' RC21, RC12 and RC22 are only tested for being empty. A non-empty, non-numeric entry
        ' passes the test and then throws when it is converted on the following Double line.
        Dim RC21 As String = Instance.TextBox76.Text
        If RC21 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim C21 As Double = Instance.TextBox76.Text

        Dim RC12 As String = Instance.TextBox77.Text
        If RC12 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim C12 As Double = Instance.TextBox77.Text
        If RC12 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim RC22 As String = Instance.TextBox75.Text
        If RC22 = "" Then
            Instance.Show()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim C22 As Double = Instance.TextBox75.Text

        ' The value chosen here (無, 自由, 削り有り or 削り無し) is written into row 5 as 表面性状1. If no option
        ' is on, the field is empty.
        Dim 表面性状1 As String
        If Instance.RadioButton23.Checked = True Then
            表面性状1 = "無"
        End If
        If Instance.RadioButton13.Checked = True Then
            表面性状1 = "自由"
        End If
        If Instance.RadioButton12.Checked = True Then
            表面性状1 = "削り有り"
        End If
        If Instance.RadioButton14.Checked = True Then
            表面性状1 = "削り無し"
        End If

        ' Gear 2 uses a separate set of four buttons, with the same four possible strings.
        Dim 表面性状2 As String
        If Instance.RadioButton24.Checked = True Then
            表面性状2 = "無"
        End If
        If Instance.RadioButton20.Checked = True Then
            表面性状2 = "自由"
        End If
        If Instance.RadioButton21.Checked = True Then
            表面性状2 = "削り有り"
        End If
        If Instance.RadioButton16.Checked = True Then
            表面性状2 = "削り無し"
        End If

        ' Gear 1's five machining allowances go to row 4 (削り代11–51). Gear 2's five go to row 5
        ' (削り代12–52).
        Dim 削り代1_歯車1 As Double = Instance.TextBox60.Text
        Dim 削り代2_歯車1 As Double = Instance.TextBox61.Text
        Dim 削り代3_歯車1 As Double = Instance.TextBox66.Text
        Dim 削り代4_歯車1 As Double = Instance.TextBox63.Text
        Dim 削り代5_歯車1 As Double = Instance.TextBox68.Text
        Dim 削り代1_歯車2 As Double = Instance.TextBox64.Text
        Dim 削り代2_歯車2 As Double = Instance.TextBox59.Text
        Dim 削り代3_歯車2 As Double = Instance.TextBox65.Text
        Dim 削り代4_歯車2 As Double = Instance.TextBox62.Text
        Dim 削り代5_歯車2 As Double = Instance.TextBox67.Text

        ' These flags carry a trailing space. Row 6 therefore holds "無 " or "有 ", unlike the bare
        ' "無" and "有" of the profile and crowning flags.
        Dim 各種公差1有無_歯車1 As String
        If Instance.RadioButton25.Checked = True Then
            各種公差1有無_歯車1 = "無 "
        End If
        If Instance.RadioButton27.Checked = True Then
            各種公差1有無_歯車1 = "有 "
        End If
        ' There are three on/off pairs per gear, six flags in all, and all of them are written in
        ' row 6.
        Dim 各種公差2有無_歯車1 As String
        If Instance.RadioButton26.Checked = True Then
            各種公差2有無_歯車1 = "無 "
        End If
        If Instance.RadioButton28.Checked = True Then
            各種公差2有無_歯車1 = "有 "
        End If
        Dim 各種公差3有無_歯車1 As String
        If Instance.RadioButton29.Checked = True Then
            各種公差3有無_歯車1 = "無 "
        End If
        If Instance.RadioButton30.Checked = True Then
            各種公差3有無_歯車1 = "有 "
        End If
        Dim 各種公差1有無_歯車2 As String
        If Instance.RadioButton35.Checked = True Then
            各種公差1有無_歯車2 = "無 "
        End If
        If Instance.RadioButton36.Checked = True Then
            各種公差1有無_歯車2 = "有 "
        End If
        Dim 各種公差2有無_歯車2 As String
        If Instance.RadioButton33.Checked = True Then
            各種公差2有無_歯車2 = "無 "
        End If
        If Instance.RadioButton34.Checked = True Then
            各種公差2有無_歯車2 = "有 "
        End If
        Dim 各種公差3有無_歯車2 As String
        If Instance.RadioButton31.Checked = True Then
            各種公差3有無_歯車2 = "無 "
        End If
        If Instance.RadioButton32.Checked = True Then
            各種公差3有無_歯車2 = "有 "
        End If

        ' The numeric values of the three tolerance entries per gear are written in row 4 under
        ' 平行度等11 to 平行度等32. They are converted whether or not the matching flag is 有.
        Dim 各種公差1_歯車1 As Double = Instance.TextBox72.Text
        Dim 各種公差2_歯車1 As Double = Instance.TextBox70.Text
        Dim 各種公差3_歯車1 As Double = Instance.TextBox74.Text
        Dim 各種公差1_歯車2 As Double = Instance.TextBox71.Text
        Dim 各種公差2_歯車2 As Double = Instance.TextBox69.Text
        Dim 各種公差3_歯車2 As Double = Instance.TextBox73.Text

        ' Both profile-modification flags and both crowning flags are written in row 3. If neither
        ' button of a pair is on, the field is empty.
        Dim 歯形修正有無1 As String
        If Instance.RadioButton51.Checked = True Then
            歯形修正有無1 = "無"
        End If
        If Instance.RadioButton54.Checked = True Then
            歯形修正有無1 = "有"
        End If

        Dim 歯形修正有無2 As String
        If Instance.RadioButton56.Checked = True Then
            歯形修正有無2 = "無"
        End If
        If Instance.RadioButton55.Checked = True Then
            歯形修正有無2 = "有"
        End If

        Dim クラウニング有無1 As String
        If Instance.RadioButton60.Checked = True Then
            クラウニング有無1 = "無"
        End If
        If Instance.RadioButton59.Checked = True Then
            クラウニング有無1 = "有"
        End If

        Dim クラウニング有無2 As String
        If Instance.RadioButton58.Checked = True Then
            クラウニング有無2 = "無"
        End If
        If Instance.RadioButton57.Checked = True Then
            クラウニング有無2 = "有"
        End If

        ' 歯形修正始点半径1, 基礎円半径1, 歯形修正始点半径2 and 基礎円半径2 stay strings and are written
        ' as typed. 円弧歯形半径1 and 円弧歯形半径2 are converted to Double.
        Dim 直線修正量h1_歯車1 As Double = Instance.TextBox87.Text
        Dim 直線修正量h2_歯車1 As Double = Instance.TextBox85.Text
        Dim 直線修正量h1_歯車2 As Double = Instance.TextBox86.Text
        Dim 直線修正量h2_歯車2 As Double = Instance.TextBox84.Text
        ' These strings and the two arc radii are written in row 9, after the 【追加】 marker.
        Dim 歯形修正始点半径1 As String = Instance.TextBox99.Text
        Dim 基礎円半径1 As String = Instance.TextBox100.Text
        Dim 円弧歯形半径1 As Double = Instance.TextBox97.Text
        Dim 歯形修正始点半径2 As String = Instance.TextBox119.Text
        Dim 基礎円半径2 As String = Instance.TextBox114.Text
        Dim 円弧歯形半径2 As Double = Instance.TextBox117.Text

        ' The crowning amounts go to row 5. Like the other Double fields, they throw on empty or
        ' non-numeric text.
        Dim クラウニング量H1_歯車1 As Double = Instance.TextBox44.Text
        Dim クラウニング量H2_歯車1 As Double = Instance.TextBox38.Text
        Dim クラウニング量H1_歯車2 As Double = Instance.TextBox43.Text
        Dim クラウニング量H2_歯車2 As Double = Instance.TextBox36.Text

        ' These three values come from HomeDetailSettings2Form, not from this form, and are read
        ' after the six calculation calls at the top. TextBox12 here is that form's box, which is
        ' different from the Instance.TextBox12 read into 歯車歯形1.
        Dim 比率1 As Double = HomeDetailSettings2Form.Instance.TextBox193.Text
        Dim 比率2 As Double = HomeDetailSettings2Form.Instance.TextBox194.Text
        Dim 歯幅 As Double = HomeDetailSettings2Form.Instance.TextBox12.Text

        '--------------------------Uesr/設計図_
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        ' txt is assigned only when the dialog returns OK, so after a cancel it stays Nothing.
        Dim txt As String
        Dim sfd As New SaveFileDialog()
        Dim tec As String
        ' The dialog starts in User\設計図 below the path returned by GetExeAppPath. The filter
        ' offers .txt files first, then all files.
        tec = GetExeAppPath() + "\User\設計図"
        sfd.InitialDirectory = tec
        sfd.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        ' Passing Me makes this form the dialog's owner. On OK only the base name goes to
        ' TextBox103: choosing "A01.txt" puts "A01" there.
        If sfd.ShowDialog(Me) = DialogResult.OK Then
            txt = sfd.FileName
            Instance.TextBox103.Text = System.IO.Path.GetFileNameWithoutExtension(txt)
        End If

        ' Visual Basic's = treats Nothing as equal to "". A cancelled dialog therefore takes the
        ' empty branch, and nothing is written or called.
        If txt = "" Then
        Else

            ' Append False creates or truncates the file, so a repeat save replaces the old
            ' content. The header row is the only thing this writer writes.
            Dim sw1 As New System.IO.StreamWriter(txt, False, enc)
            '出力するデータを作成
            Dim line_no As String
            ' line_no is a String. "1" + 1 is evaluated as the Double 2 and stored back as "2", so
            ' the first fields of the rows read 1, 2, … 12.
            line_no = 1
            ' Every row starts with its number, the marker "D=" and a type. The header has type 0
            ' and the title text, padded to 100 fields, which Join turns into 99 commas.
            Dim s(99) As String
            s(0) = line_no : s(1) = "D=" : s(2) = 0 : s(3) = "★平歯車解析ソフト" : s(4) = "　　■■設計図諸元" : s(5) = "" : s(6) = "" : s(7) = "" : s(8) = "" : s(9) = ""
            s(10) = "" : s(11) = "" : s(12) = "" : s(13) = "" : s(14) = "" : s(15) = "" : s(16) = "" : s(17) = "" : s(18) = "" : s(19) = ""
            s(20) = "" : s(21) = "" : s(22) = "" : s(23) = "" : s(24) = "" : s(25) = "" : s(26) = "" : s(27) = "" : s(28) = "" : s(29) = ""
            s(30) = "" : s(31) = "" : s(32) = "" : s(33) = "" : s(34) = "" : s(35) = "" : s(36) = "" : s(37) = "" : s(38) = "" : s(39) = ""
            s(40) = "" : s(41) = "" : s(42) = "" : s(43) = "" : s(44) = "" : s(45) = "" : s(46) = "" : s(47) = "" : s(48) = "" : s(49) = ""
            s(50) = "" : s(51) = "" : s(52) = "" : s(53) = "" : s(54) = "" : s(55) = "" : s(56) = "" : s(57) = "" : s(58) = "" : s(59) = ""
            s(60) = "" : s(61) = "" : s(62) = "" : s(63) = "" : s(64) = "" : s(65) = "" : s(66) = "" : s(67) = "" : s(68) = "" : s(69) = ""
            s(70) = "" : s(71) = "" : s(72) = "" : s(73) = "" : s(74) = "" : s(75) = "" : s(76) = "" : s(77) = "" : s(78) = "" : s(79) = ""
            s(80) = "" : s(81) = "" : s(82) = "" : s(83) = "" : s(84) = "" : s(85) = "" : s(86) = "" : s(87) = "" : s(88) = "" : s(89) = ""
            s(90) = "" : s(91) = "" : s(92) = "" : s(93) = "" : s(94) = "" : s(95) = "" : s(96) = "" : s(97) = "" : s(98) = "" : s(99) = ""

            Dim yobi_data As String = ""
            ' Values are neither quoted nor escaped, so a comma typed into any text field splits
            ' that value into extra fields on its row.
            yobi_data = String.Join(",", s) '生成したデータをコンマで区切った文字列にする
            sw1.WriteLine(yobi_data)

            ' Each writer is closed before the next one opens the same path. An open StreamWriter
            ' keeps the file open for writing, so a second writer opened on it would fail.
            sw1.Close()

            ' Append True adds rows 2 to 9 after the header.
            Dim sw2 As New System.IO.StreamWriter(txt, True, enc)
            line_no = line_no + 1
            ' Rows 2 to 5 have 50 fields each: the number, "D=", type 1, four zeros, then labels
            ' and values as separate fields. For example, mn of 2.5 appears as …,mn = ,2.5,…,
            ' formatted with the current culture.
            Dim s1(49) As String
            s1(0) = line_no : s1(1) = "D=" : s1(2) = 1 : s1(3) = 0 : s1(4) = 0 : s1(5) = 0 : s1(6) = 0
            s1(7) = "歯車歯形1 = " : s1(8) = 歯車歯形1 : s1(9) = "歯車歯形2 = " : s1(10) = 歯車歯形2
            s1(11) = "歯形基準平面 = " : s1(12) = 歯形基準平面 : s1(13) = "基準ラック歯形 = " : s1(14) = 基準ラック歯形
            ' The label text is written literally, spaces included. Here "βPDO = " labels βP01,
            ' and "αｎDo = " labels αnDO.
            s1(15) = "mn = " : s1(16) = mn : s1(17) = "αｎDo = " : s1(18) = αnDO
            s1(19) = "Z1 = " : s1(20) = Z1 : s1(21) = "Z2 = " : s1(22) = Z2 : s1(23) = "βPDO = " : s1(24) = βP01
            s1(25) = "ねじれ方向１ = " : s1(26) = Dnx1 : s1(27) = "ねじれ方向２ = " : s1(28) = Dnx2
            s1(29) = "d1 = " : s1(30) = d1 : s1(31) = "d2 = " : s1(32) = d2
            s1(33) = "転位量1 = " : s1(34) = 転位1 : s1(35) = "転位量2 = " : s1(36) = 転位2
            s1(37) = "全歯たけ = " : s1(38) = 全歯たけ : s1(39) = "smn1 = " : s1(40) = Sn1
            s1(41) = "上公差1 = " : s1(42) = またぎ歯厚上公差1 : s1(43) = "下公差1 = " : s1(44) = またぎ歯厚下公差1
            s1(45) = "n1 = " : s1(46) = n1 : s1(47) = "" : s1(48) = "" : s1(49) = ""
            ' Row 2 is joined and written. line_no then moves to 3 for the next array.
            yobi_data = String.Join(",", s1)
            sw2.WriteLine(yobi_data)
            line_no = line_no + 1
            ' Row 3 continues where row 2 stopped, with gear 2's tooth-thickness data first. 熱処理2
            ' is placed at the start of row 4.
            Dim s2(49) As String
            s2(0) = line_no : s2(1) = "D=" : s2(2) = 1 : s2(3) = 0 : s2(4) = 0 : s2(5) = 0 : s2(6) = 0
            s2(7) = "smn2 = " : s2(8) = Sn2 : s2(9) = "上公差2 = " : s2(10) = またぎ歯厚上公差2
            s2(11) = "下公差2 = " : s2(12) = またぎ歯厚下公差2 : s2(13) = "n2 = " : s2(14) = n2
            s2(15) = "仕上げ方法1 = " : s2(16) = 仕上方法1 : s2(17) = "仕上げ方法2 = " : s2(18) = 仕上方法2
            s2(19) = "精度1 = " : s2(20) = 精度1 : s2(21) = "精度2 = " : s2(22) = 精度2
            s2(23) = "D設 = " : s2(24) = D設 : s2(25) = "rG = " : s2(26) = rG
            s2(27) = "rG2 = " : s2(28) = rG2 : s2(29) = "c01 = " : s2(30) = C01 : s2(31) = "c02 = " : s2(32) = C02
            s2(33) = "歯形修正有無1 = " : s2(34) = 歯形修正有無1 : s2(35) = "歯形修正有無2 = " : s2(36) = 歯形修正有無2
            s2(37) = "クラウニング有無1 = " : s2(38) = クラウニング有無1 : s2(39) = "クラウニング有無2 = " : s2(40) = クラウニング有無2
            s2(41) = "材料1 = " : s2(42) = 材料1 : s2(43) = "材料2 = " : s2(44) = 材料2
            s2(45) = "熱処理1 = " : s2(46) = 熱処理1 : s2(47) = "" : s2(48) = "" : s2(49) = ""
            yobi_data = String.Join(",", s2)
            sw2.WriteLine(yobi_data)
            line_no = line_no + 1
            ' Row 4. The labels "da1 =" and "da2 =" have no space before the equals sign, unlike
            ' most labels.
            Dim s3(49) As String
            s3(0) = line_no : s3(1) = "D=" : s3(2) = 1 : s3(3) = 0 : s3(4) = 0 : s3(5) = 0 : s3(6) = 0
            s3(7) = "熱処理2 = " : s3(8) = 熱処理2 : s3(9) = "da1 =" : s3(10) = 外径1 : s3(11) = "da2 =" : s3(12) = 外径2
            s3(13) = "b1 = " : s3(14) = BL1 : s3(15) = "b2 = " : s3(16) = BL2
            s3(17) = "RC11 = " : s3(18) = C11 : s3(19) = "RC21 = " : s3(20) = C21
            s3(21) = "RC12 = " : s3(22) = C12 : s3(23) = "RC22 = " : s3(24) = C22
            s3(25) = "平行度等11 = " : s3(26) = 各種公差1_歯車1 : s3(27) = "平行度等21 = " : s3(28) = 各種公差2_歯車1 : s3(29) = "平行度等31 = " : s3(30) = 各種公差3_歯車1
            s3(31) = "平行度等12 = " : s3(32) = 各種公差1_歯車2 : s3(33) = "平行度等22 = " : s3(34) = 各種公差2_歯車2 : s3(35) = "平行度等32 = " : s3(36) = 各種公差3_歯車2
            s3(37) = "削り代11 = " : s3(38) = 削り代1_歯車1 : s3(39) = "削り代21 = " : s3(40) = 削り代2_歯車1
            s3(41) = "削り代31 = " : s3(42) = 削り代3_歯車1 : s3(43) = "削り代41 = " : s3(44) = 削り代4_歯車1
            s3(45) = "削り代51 = " : s3(46) = 削り代5_歯車1 : s3(47) = "" : s3(48) = "" : s3(49) = ""
            yobi_data = String.Join(",", s3)
            ' Row 4 ends with 削り代51. Gear 2's allowances open row 5.
            sw2.WriteLine(yobi_data)
            line_no = line_no + 1
            ' Row 5: gear 2 allowances, profile and crowning amounts, then the corner and surface
            ' strings. Its last nine fields are empty.
            Dim s4(49) As String
            s4(0) = line_no : s4(1) = "D=" : s4(2) = 1 : s4(3) = 0 : s4(4) = 0 : s4(5) = 0 : s4(6) = 0
            s4(7) = "削り代12 = " : s4(8) = 削り代1_歯車2 : s4(9) = "削り代22 = " : s4(10) = 削り代2_歯車2
            s4(11) = "削り代32 = " : s4(12) = 削り代3_歯車2 : s4(13) = "削り代42 = " : s4(14) = 削り代4_歯車2
            s4(15) = "削り代52 = " : s4(16) = 削り代5_歯車2
            s4(17) = "歯形修正量11 = " : s4(18) = 直線修正量h1_歯車1 : s4(19) = "歯形修正量21 = " : s4(20) = 直線修正量h2_歯車1
            s4(21) = "歯形修正量12 = " : s4(22) = 直線修正量h1_歯車2 : s4(23) = "歯形修正量22 = " : s4(24) = 直線修正量h2_歯車2
            s4(25) = "クラウニング量11 = " : s4(26) = クラウニング量H1_歯車1 : s4(27) = "クラウニング量21 = " : s4(28) = クラウニング量H2_歯車1
            s4(29) = "クラウニング量12 = " : s4(30) = クラウニング量H1_歯車2 : s4(31) = "クラウニング量22 = " : s4(32) = クラウニング量H2_歯車2
            s4(33) = "コーナー処理1 = " : s4(34) = コーナー処理1 : s4(35) = "コーナー処理2 = " : s4(36) = コーナー処理2
            s4(37) = "表面性状1 = " : s4(38) = 表面性状1 : s4(39) = "表面性状2 = " : s4(40) = 表面性状2
            s4(41) = "" : s4(42) = "" : s4(43) = "" : s4(44) = "" : s4(45) = "" : s4(46) = "" : s4(47) = "" : s4(48) = "" : s4(49) = ""
            yobi_data = String.Join(",", s4)
            sw2.WriteLine(yobi_data)
            line_no = line_no + 1
            ' Row 6 widens to 100 fields but holds only the six tolerance on/off flags.
            Dim s5(99) As String
            s5(0) = line_no : s5(1) = "D=" : s5(2) = 1 : s5(3) = 0 : s5(4) = 0 : s5(5) = 0 : s5(6) = 0
            s5(7) = "各種公差11 = " : s5(8) = 各種公差1有無_歯車1 : s5(9) = "各種公差21 = " : s5(10) = 各種公差2有無_歯車1
            s5(11) = "各種公差31 = " : s5(12) = 各種公差3有無_歯車1 : s5(13) = "各種公差12 = " : s5(14) = 各種公差1有無_歯車2
            s5(15) = "各種公差22 = " : s5(16) = 各種公差2有無_歯車2 : s5(17) = "各種公差32 = " : s5(18) = 各種公差3有無_歯車2 : s5(19) = ""
            s5(20) = "" : s5(21) = "" : s5(22) = "" : s5(23) = "" : s5(24) = "" : s5(25) = "" : s5(26) = "" : s5(27) = "" : s5(28) = "" : s5(29) = ""
            s5(30) = "" : s5(31) = "" : s5(32) = "" : s5(33) = "" : s5(34) = "" : s5(35) = "" : s5(36) = "" : s5(37) = "" : s5(38) = "" : s5(39) = ""
            s5(40) = "" : s5(41) = "" : s5(42) = "" : s5(43) = "" : s5(44) = "" : s5(45) = "" : s5(46) = "" : s5(47) = "" : s5(48) = "" : s5(49) = ""
            s5(50) = "" : s5(51) = "" : s5(52) = "" : s5(53) = "" : s5(54) = "" : s5(55) = "" : s5(56) = "" : s5(57) = "" : s5(58) = "" : s5(59) = ""
            s5(60) = "" : s5(61) = "" : s5(62) = "" : s5(63) = "" : s5(64) = "" : s5(65) = "" : s5(66) = "" : s5(67) = "" : s5(68) = "" : s5(69) = ""
            s5(70) = "" : s5(71) = "" : s5(72) = "" : s5(73) = "" : s5(74) = "" : s5(75) = "" : s5(76) = "" : s5(77) = "" : s5(78) = "" : s5(79) = ""
            s5(80) = "" : s5(81) = "" : s5(82) = "" : s5(83) = "" : s5(84) = "" : s5(85) = "" : s5(86) = "" : s5(87) = "" : s5(88) = "" : s5(89) = ""
            s5(90) = "" : s5(91) = "" : s5(92) = "" : s5(93) = "" : s5(94) = "" : s5(95) = "" : s5(96) = "" : s5(97) = "" : s5(98) = "" : s5(99) = ""
            yobi_data = String.Join(",", s5)
            sw2.WriteLine(yobi_data)
            line_no = line_no + 1
            ' Row 7 has 99 fields (98 commas), one fewer than rows 6, 8 and 9. It carries the bore
            ' shape and the dimensions up to キ円筒公差上c1.
            Dim s6(98) As String
            s6(0) = line_no : s6(1) = "D=" : s6(2) = 1 : s6(3) = 0 : s6(4) = 0 : s6(5) = 0 : s6(6) = 0
            s6(7) = "軸穴形状 = " : s6(8) = 軸形状
            s6(9) = "円筒寸法a1 = " : s6(10) = 円筒寸法a1 : s6(11) = "円筒公差上a1 = " : s6(12) = 円筒公差上a1 : s6(13) = "円筒公差下a1 = " : s6(14) = 円筒公差下a1
            s6(15) = "円筒寸法a2 = " : s6(16) = 円筒寸法a2 : s6(17) = "円筒公差上a2 = " : s6(18) = 円筒公差上a2 : s6(19) = "円筒公差下a2 = " : s6(20) = 円筒公差下a2
            s6(21) = "キ円筒寸法a1 = " : s6(22) = キ円筒寸法a1 : s6(23) = "キ円筒公差上a1 = " : s6(24) = キ円筒公差上a1 : s6(25) = "キ円筒公差下a1 = " : s6(26) = キ円筒公差下a1
            s6(27) = "キ円筒寸法a2 = " : s6(28) = キ円筒寸法a2 : s6(29) = "キ円筒公差上a2 = " : s6(30) = キ円筒公差上a2 : s6(31) = "キ円筒公差下a2 = " : s6(32) = キ円筒公差下a2
            s6(33) = "キ円筒寸法b1 = " : s6(34) = キ円筒寸法b1 : s6(35) = "キ円筒公差上b1 = " : s6(36) = キ円筒公差上b1 : s6(37) = "キ円筒公差下b1 = " : s6(38) = キ円筒公差下b1
            s6(39) = "キ円筒寸法b2 = " : s6(40) = キ円筒寸法b2 : s6(41) = "キ円筒公差上b2 = " : s6(42) = キ円筒公差上b2 : s6(43) = "キ円筒公差下b2 = " : s6(44) = キ円筒公差下b2
            s6(45) = "キ円筒寸法c1 = " : s6(46) = キ円筒寸法c1 : s6(47) = "キ円筒公差上c1 = " : s6(48) = キ円筒公差上c1 : s6(49) = ""
            s6(50) = "" : s6(51) = "" : s6(52) = "" : s6(53) = "" : s6(54) = "" : s6(55) = "" : s6(56) = "" : s6(57) = "" : s6(58) = "" : s6(59) = ""
            s6(60) = "" : s6(61) = "" : s6(62) = "" : s6(63) = "" : s6(64) = "" : s6(65) = "" : s6(66) = "" : s6(67) = "" : s6(68) = "" : s6(69) = ""
            s6(70) = "" : s6(71) = "" : s6(72) = "" : s6(73) = "" : s6(74) = "" : s6(75) = "" : s6(76) = "" : s6(77) = "" : s6(78) = "" : s6(79) = ""
            s6(80) = "" : s6(81) = "" : s6(82) = "" : s6(83) = "" : s6(84) = "" : s6(85) = "" : s6(86) = "" : s6(87) = "" : s6(88) = "" : s6(89) = ""
            s6(90) = "" : s6(91) = "" : s6(92) = "" : s6(93) = "" : s6(94) = "" : s6(95) = "" : s6(96) = "" : s6(97) = "" : s6(98) = ""
            yobi_data = String.Join(",", s6)
            sw2.WriteLine(yobi_data)
            line_no = line_no + 1
            ' Row 8 holds the last four c fields. s7(17) is a single space, so that field is not
            ' empty.
            Dim s7(99) As String
            s7(0) = line_no : s7(1) = "D=" : s7(2) = 1 : s7(3) = 0 : s7(4) = 0 : s7(5) = 0 : s7(6) = 0
            s7(7) = "キ円筒公差下c1 = " : s7(8) = キ円筒公差下c1 : s7(9) = "キ円筒寸法c2 = " : s7(10) = キ円筒寸法c2
            s7(11) = "キ円筒公差上c2 = " : s7(12) = キ円筒公差上c2 : s7(13) = "キ円筒公差下c2 = " : s7(14) = キ円筒公差下c2
            s7(15) = "" : s7(16) = "" : s7(17) = " " : s7(18) = "" : s7(19) = ""
            s7(20) = "" : s7(21) = "" : s7(22) = "" : s7(23) = "" : s7(24) = "" : s7(25) = "" : s7(26) = "" : s7(27) = "" : s7(28) = "" : s7(29) = ""
            s7(30) = "" : s7(31) = "" : s7(32) = "" : s7(33) = "" : s7(34) = "" : s7(35) = "" : s7(36) = "" : s7(37) = "" : s7(38) = "" : s7(39) = ""
            s7(40) = "" : s7(41) = "" : s7(42) = "" : s7(43) = "" : s7(44) = "" : s7(45) = "" : s7(46) = "" : s7(47) = "" : s7(48) = "" : s7(49) = ""
            s7(50) = "" : s7(51) = "" : s7(52) = "" : s7(53) = "" : s7(54) = "" : s7(55) = "" : s7(56) = "" : s7(57) = "" : s7(58) = "" : s7(59) = ""
            s7(60) = "" : s7(61) = "" : s7(62) = "" : s7(63) = "" : s7(64) = "" : s7(65) = "" : s7(66) = "" : s7(67) = "" : s7(68) = "" : s7(69) = ""
            s7(70) = "" : s7(71) = "" : s7(72) = "" : s7(73) = "" : s7(74) = "" : s7(75) = "" : s7(76) = "" : s7(77) = "" : s7(78) = "" : s7(79) = ""
            s7(80) = "" : s7(81) = "" : s7(82) = "" : s7(83) = "" : s7(84) = "" : s7(85) = "" : s7(86) = "" : s7(87) = "" : s7(88) = "" : s7(89) = ""
            s7(90) = "" : s7(91) = "" : s7(92) = "" : s7(93) = "" : s7(94) = "" : s7(95) = "" : s7(96) = "" : s7(97) = "" : s7(98) = "" : s7(99) = ""
            yobi_data = String.Join(",", s7)
            sw2.WriteLine(yobi_data)
            line_no = line_no + 1
            ' Row 9 opens with "【追加】" and an empty field. Then come the profile radii, the ratios
            ' and face width from the other form, the title-block strings and the outside-diameter
            ' tolerances.
            Dim s8(99) As String
            s8(0) = line_no : s8(1) = "D=" : s8(2) = 1 : s8(3) = 0 : s8(4) = 0 : s8(5) = 0 : s8(6) = 0
            s8(7) = "【追加】" : s8(8) = ""
            s8(9) = "歯形修正始点半径1 = " : s8(10) = 歯形修正始点半径1 : s8(11) = "基礎円半径1 = " : s8(12) = 基礎円半径1 : s8(13) = "円弧歯形半径1 = " : s8(14) = 円弧歯形半径1
            s8(15) = "歯形修正始点半径2 = " : s8(16) = 歯形修正始点半径2 : s8(17) = "基礎円半径2 = " : s8(18) = 基礎円半径2 : s8(19) = "円弧歯形半径2 =  " : s8(20) = 円弧歯形半径2
            s8(21) = "比率１ = " : s8(22) = 比率1 : s8(23) = "比率２ = " : s8(24) = 比率2 : s8(25) = "歯幅 = " : s8(26) = 歯幅
            s8(27) = "品名 = " : s8(28) = 品名 : s8(29) = "品番  = " : s8(30) = 品番
            s8(31) = "設計者  = " : s8(32) = 設計者 : s8(33) = "日付  = " : s8(34) = 日付
            s8(35) = "注記１  = " : s8(36) = 注記1 : s8(37) = "注記２ = " : s8(38) = 注記2 : s8(39) = "注記３  = " : s8(40) = 注記3
            s8(41) = "歯先円直径公差上1  = " : s8(42) = 外径上公差1 : s8(43) = "歯先円直径公差下1 = " : s8(44) = 外径下公差1
            s8(45) = "歯先円直径公差上2 = " : s8(46) = 外径上公差2 : s8(47) = "歯先円直径公差下2 = " : s8(48) = 外径下公差2 : s8(49) = ""
            s8(50) = "" : s8(51) = "" : s8(52) = "" : s8(53) = "" : s8(54) = "" : s8(55) = "" : s8(56) = "" : s8(57) = "" : s8(58) = "" : s8(59) = ""
            s8(60) = "" : s8(61) = "" : s8(62) = "" : s8(63) = "" : s8(64) = "" : s8(65) = "" : s8(66) = "" : s8(67) = "" : s8(68) = "" : s8(69) = ""
            s8(70) = "" : s8(71) = "" : s8(72) = "" : s8(73) = "" : s8(74) = "" : s8(75) = "" : s8(76) = "" : s8(77) = "" : s8(78) = "" : s8(79) = ""
            s8(80) = "" : s8(81) = "" : s8(82) = "" : s8(83) = "" : s8(84) = "" : s8(85) = "" : s8(86) = "" : s8(87) = "" : s8(88) = "" : s8(89) = ""
            s8(90) = "" : s8(91) = "" : s8(92) = "" : s8(93) = "" : s8(94) = "" : s8(95) = "" : s8(96) = "" : s8(97) = "" : s8(98) = "" : s8(99) = ""
            yobi_data = String.Join(",", s8)
            sw2.WriteLine(yobi_data)

            ' Closing sw2 flushes rows 2 to 9 before sw3 reopens the file to append the closing
            ' rows.
            sw2.Close()

            Dim sw3 As New System.IO.StreamWriter(txt, True, enc)
            line_no = line_no + 1
            ' Rows 10 to 12 are a blank type-0 row, the type-9 row holding "■■終了", and another
            ' blank type-0 row, each 100 fields wide.
            Dim s9(99) As String
            s9(0) = line_no : s9(1) = "D=" : s9(2) = 0 : s9(3) = "" : s9(4) = "" : s9(5) = "" : s9(6) = "" : s9(7) = "" : s9(8) = "" : s9(9) = ""
            s9(10) = "" : s9(11) = "" : s9(12) = "" : s9(13) = "" : s9(14) = "" : s9(15) = "" : s9(16) = "" : s9(17) = "" : s9(18) = "" : s9(19) = ""
            s9(20) = "" : s9(21) = "" : s9(22) = "" : s9(23) = "" : s9(24) = "" : s9(25) = "" : s9(26) = "" : s9(27) = "" : s9(28) = "" : s9(29) = ""
            s9(30) = "" : s9(31) = "" : s9(32) = "" : s9(33) = "" : s9(34) = "" : s9(35) = "" : s9(36) = "" : s9(37) = "" : s9(38) = "" : s9(39) = ""
            s9(40) = "" : s9(41) = "" : s9(42) = "" : s9(43) = "" : s9(44) = "" : s9(45) = "" : s9(46) = "" : s9(47) = "" : s9(48) = "" : s9(49) = ""
            s9(50) = "" : s9(51) = "" : s9(52) = "" : s9(53) = "" : s9(54) = "" : s9(55) = "" : s9(56) = "" : s9(57) = "" : s9(58) = "" : s9(59) = ""
            s9(60) = "" : s9(61) = "" : s9(62) = "" : s9(63) = "" : s9(64) = "" : s9(65) = "" : s9(66) = "" : s9(67) = "" : s9(68) = "" : s9(69) = ""
            s9(70) = "" : s9(71) = "" : s9(72) = "" : s9(73) = "" : s9(74) = "" : s9(75) = "" : s9(76) = "" : s9(77) = "" : s9(78) = "" : s9(79) = ""
            s9(80) = "" : s9(81) = "" : s9(82) = "" : s9(83) = "" : s9(84) = "" : s9(85) = "" : s9(86) = "" : s9(87) = "" : s9(88) = "" : s9(89) = ""
            s9(90) = "" : s9(91) = "" : s9(92) = "" : s9(93) = "" : s9(94) = "" : s9(95) = "" : s9(96) = "" : s9(97) = "" : s9(98) = "" : s9(99) = ""
            yobi_data = String.Join(",", s9)
            sw3.WriteLine(yobi_data)
            line_no = line_no + 1
            Dim s10(99) As String
            ' Type 9 is used only in this row, after all the data rows.
            s10(0) = line_no : s10(1) = "D=" : s10(2) = 9 : s10(3) = "■■終了" : s10(4) = "" : s10(5) = "" : s10(6) = "" : s10(7) = "" : s10(8) = "" : s10(9) = ""
            s10(10) = "" : s10(11) = "" : s10(12) = "" : s10(13) = "" : s10(14) = "" : s10(15) = "" : s10(16) = "" : s10(17) = "" : s10(18) = "" : s10(19) = ""
            s10(20) = "" : s10(21) = "" : s10(22) = "" : s10(23) = "" : s10(24) = "" : s10(25) = "" : s10(26) = "" : s10(27) = "" : s10(28) = "" : s10(29) = ""
            s10(30) = "" : s10(31) = "" : s10(32) = "" : s10(33) = "" : s10(34) = "" : s10(35) = "" : s10(36) = "" : s10(37) = "" : s10(38) = "" : s10(39) = ""
            s10(40) = "" : s10(41) = "" : s10(42) = "" : s10(43) = "" : s10(44) = "" : s10(45) = "" : s10(46) = "" : s10(47) = "" : s10(48) = "" : s10(49) = ""
            s10(50) = "" : s10(51) = "" : s10(52) = "" : s10(53) = "" : s10(54) = "" : s10(55) = "" : s10(56) = "" : s10(57) = "" : s10(58) = "" : s10(59) = ""
            s10(60) = "" : s10(61) = "" : s10(62) = "" : s10(63) = "" : s10(64) = "" : s10(65) = "" : s10(66) = "" : s10(67) = "" : s10(68) = "" : s10(69) = ""
            s10(70) = "" : s10(71) = "" : s10(72) = "" : s10(73) = "" : s10(74) = "" : s10(75) = "" : s10(76) = "" : s10(77) = "" : s10(78) = "" : s10(79) = ""
            s10(80) = "" : s10(81) = "" : s10(82) = "" : s10(83) = "" : s10(84) = "" : s10(85) = "" : s10(86) = "" : s10(87) = "" : s10(88) = "" : s10(89) = ""
            s10(90) = "" : s10(91) = "" : s10(92) = "" : s10(93) = "" : s10(94) = "" : s10(95) = "" : s10(96) = "" : s10(97) = "" : s10(98) = "" : s10(99) = ""
            yobi_data = String.Join(",", s10)
            sw3.WriteLine(yobi_data)
            line_no = line_no + 1
            Dim s11(99) As String
            s11(0) = line_no : s11(1) = "D=" : s11(2) = 0 : s11(3) = "" : s11(4) = "" : s11(5) = "" : s11(6) = "" : s11(7) = "" : s11(8) = "" : s11(9) = ""
            s11(10) = "" : s11(11) = "" : s11(12) = "" : s11(13) = "" : s11(14) = "" : s11(15) = "" : s11(16) = "" : s11(17) = "" : s11(18) = "" : s11(19) = ""
            s11(20) = "" : s11(21) = "" : s11(22) = "" : s11(23) = "" : s11(24) = "" : s11(25) = "" : s11(26) = "" : s11(27) = "" : s11(28) = "" : s11(29) = ""
            s11(30) = "" : s11(31) = "" : s11(32) = "" : s11(33) = "" : s11(34) = "" : s11(35) = "" : s11(36) = "" : s11(37) = "" : s11(38) = "" : s11(39) = ""
            s11(40) = "" : s11(41) = "" : s11(42) = "" : s11(43) = "" : s11(44) = "" : s11(45) = "" : s11(46) = "" : s11(47) = "" : s11(48) = "" : s11(49) = ""
            s11(50) = "" : s11(51) = "" : s11(52) = "" : s11(53) = "" : s11(54) = "" : s11(55) = "" : s11(56) = "" : s11(57) = "" : s11(58) = "" : s11(59) = ""
            s11(60) = "" : s11(61) = "" : s11(62) = "" : s11(63) = "" : s11(64) = "" : s11(65) = "" : s11(66) = "" : s11(67) = "" : s11(68) = "" : s11(69) = ""
            s11(70) = "" : s11(71) = "" : s11(72) = "" : s11(73) = "" : s11(74) = "" : s11(75) = "" : s11(76) = "" : s11(77) = "" : s11(78) = "" : s11(79) = ""
            s11(80) = "" : s11(81) = "" : s11(82) = "" : s11(83) = "" : s11(84) = "" : s11(85) = "" : s11(86) = "" : s11(87) = "" : s11(88) = "" : s11(89) = ""
            s11(90) = "" : s11(91) = "" : s11(92) = "" : s11(93) = "" : s11(94) = "" : s11(95) = "" : s11(96) = "" : s11(97) = "" : s11(98) = "" : s11(99) = ""
            yobi_data = String.Join(",", s11)
            sw3.WriteLine(yobi_data)

            ' After this close the file is complete at 12 rows, and only then does the drawing
            ' step below run.
            sw3.Close()

            ' The five flags start at 0 and are set to -1 only for options on
            ' HomeDetailSettings2Form that are on now. The block after the drawing step uses
            ' them to turn those options back on.
            Dim Param_bh0, Param_bi0, Param_bj0, Param_bk0, Param_bl0 As Double
            ' The buttons map to flags as follows: RadioButton30 to Param_bi0, 36 to Param_bj0, 29
            ' to Param_bh0, 55 to Param_bk0 and 56 to Param_bl0.
            If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                Param_bi0 = -1
            End If

            If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
                Param_bj0 = -1
            End If

            If HomeDetailSettings2Form.Instance.RadioButton29.Checked = True Then
                Param_bh0 = -1
            End If

            If HomeDetailSettings2Form.Instance.RadioButton55.Checked = True Then
                Param_bk0 = -1
            End If

            If HomeDetailSettings2Form.Instance.RadioButton56.Checked = True Then
                Param_bl0 = -1
            End If

            ' RadioButton29 and RadioButton56 are switched on for the drawing step whatever the
            ' user had selected.
            HomeDetailSettings2Form.Instance.RadioButton29.Checked = True
            HomeDetailSettings2Form.Instance.RadioButton56.Checked = True

            ' RadioButton48 is on only while 設計図コントロール runs and is cleared afterwards. TextBox112
            ' gets the full chosen path, while TextBox103 holds only the base name.
            Instance.RadioButton48.Checked = True
            Instance.TextBox112.Text = txt '取得したファイル名-----------
            設計設計図.設計図コントロール() '画面遷移-----------

            ' Only options recorded as -1 are switched back on. For example, if RadioButton30 was
            ' on before, Param_bi0 is -1 and it is checked again. Options that were off are left
            ' as the drawing step left them.
            If Param_bi0 = -1 Then
                HomeDetailSettings2Form.Instance.RadioButton30.Checked = True
            End If

            If Param_bj0 = -1 Then
                HomeDetailSettings2Form.Instance.RadioButton36.Checked = True
            End If
            If Param_bh0 = -1 Then
                HomeDetailSettings2Form.Instance.RadioButton29.Checked = True
            End If

            If Param_bk0 = -1 Then
                HomeDetailSettings2Form.Instance.RadioButton55.Checked = True
            End If

            If Param_bl0 = -1 Then
                HomeDetailSettings2Form.Instance.RadioButton56.Checked = True
            End If

            ' Clearing RadioButton48 returns it to off after the drawing call.
            Instance.RadioButton48.Checked = False

            ' The form is shown and brought to the front so that it ends up in front after the
            ' drawing step.
            Instance.Show()
            Instance.BringToFront()

        End If
    End Sub

End Class
