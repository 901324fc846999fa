' Builds a readable summary of the current analysis run and appends it to TextBox2 on the analysis
' figure form. The method reads the analysis number from the settings array returned by the home
' form and writes a title line for that number. It then writes either a fixed colour legend or the
' detail options taken from the radio buttons and text boxes of the detail settings forms. Nothing
' is cleared first, so each call extends the text already there, and every line is written with a
' leading line break. The output reflects whatever state those forms hold at the moment of the
' call.
Option Explicit On 
Option Strict On

Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The method is a chain of independent If blocks rather than ElseIf or Select Case. Each block
    ''' tests a different constant, so for a given number at most one title block and at most one
    ''' detail block run. Numeric text box values are parsed only inside the branch that needs them,
    ''' and the parsed values are used only to build display strings.
    ''' </summary>
    Public Sub 解析項目()

        ' Holds the count typed in TextBox1 of the second detail form. It is read in the velocity,
        ' curvature and tooth-contact branches and shown plus one.
        Dim 設計基準点すきま As Double
        ' Magnification parsed from TextBox2 of the second detail form. Only the curvature branch
        ' uses it.
        Dim 設計基準点倍率 As Double
        ' Coefficient parsed from TextBox3 of the second detail form. Only the velocity branch
        ' uses it, and it is read there whichever location button is checked.
        Dim 設計倍率 As Double

        ' Angle parsed from TextBox4 in both the curvature and tooth-contact branches, even when
        ' RadioButton11 is not checked and the value is not shown.
        Dim 角度刻み As Double
        ' Division coefficient parsed from TextBox5 in the same two branches, even when
        ' RadioButton12 is not checked.
        Dim 分割係数 As Double
        ' Value parsed from TextBox8. It is reported only in the tooth-contact branch.
        Dim すきま As Double
        ' TextBox7 is parsed into this only when RadioButton13 is checked in the undercut branch.
        Dim 切り下げ歯幅１ As Double
        ' TextBox6 is parsed into this only when RadioButton14 is checked in the undercut branch.
        Dim 切り下げ歯幅２ As Double
        ' The next line replaces this 61-element allocation with the returned array. Only index 5
        ' is read, so the returned array needs at least six elements or the read throws
        ' IndexOutOfRangeException.
        Dim C(60) As Double
        C = ホーム.Instance.解析設定()
        ' The number is a Double compared with integer literals, which Option Strict allows
        ' because Integer widens to Double. A value that is not whole, such as 4.5, matches no
        ' branch and leaves only the header and a blank line.
        Dim 解析番号 As Double = C(5)

        図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【解析項目】"
        ' Title lines. Numbers 32, 4, 6, 3, 5, 7, 10, 12, 21, 24, 22, 25, 26, 34 and 36 each have
        ' a title. Any other number gets the 【解析項目】 header with no title under it.
        If 解析番号 = 32 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　外形 "
        End If
        If 解析番号 = 4 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　設計基準 "
        End If
        If 解析番号 = 6 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　歯面基準 "
        End If
        If 解析番号 = 3 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　歯面 "
        End If
        If 解析番号 = 5 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　会線 "
        End If
        If 解析番号 = 7 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　触線 "
        End If
        If 解析番号 = 10 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　速度 "
        End If
        If 解析番号 = 12 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　すべり率 "
        End If
        If 解析番号 = 21 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　曲率 "
        End If
        If 解析番号 = 24 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　歯あたり "
        End If
        If 解析番号 = 22 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　切り下げ"
        End If
        If 解析番号 = 25 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　クラウニング"
        End If
        If 解析番号 = 26 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　歯形修正"
        End If
        If 解析番号 = 34 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　データ出力 "
        End If
        If 解析番号 = 36 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析項目　： 　データ入力 "
        End If

        図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf

        ' The detail section starts after the blank line written above. Numbers 32, 4, 6, 5, 7, 12
        ' and 25 write a fixed legend that reads nothing from other forms, so their output is
        ' identical on every call.
        If 解析番号 = 32 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１  ：　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２　：　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　基準ラック　：　黒"
        End If

        If 解析番号 = 4 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【設計基準と図の色】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　設計基準点　： 　黒 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　設計基準面　： 　マゼンタ"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車中心垂直線　： 　マゼンタ"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　ピッチ平面　： 　シアン"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　相対速度線　： 　青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　ピッチ円筒１　： 　青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　ピッチ円筒１母線　： 　青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　ピッチ円筒２　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　ピッチ円筒２母線　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　ピッチ円　： 　黒"
        End If
        ' This legend lists 歯面法線 twice, once under each base plane, and both entries are red.
        If 解析番号 = 6 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【歯面基準と図の色】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　基礎平面１　： 　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯形接線　： 　青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　基礎円筒１　： 　青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　基礎円筒１母線　： 　青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　基礎平面２　： 　緑 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯形接線　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　基礎円筒２　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　基礎円筒２母線　： 　緑"
        End If
        ' Number 3 combines a fixed legend with three groups read from the first detail form:
        ' tooth-face count, single-face width mode and display method.
        If 解析番号 = 3 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１　： 　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　（歯車１左歯面）　： 　シアン "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　（歯車１歯先面）　： 　赤 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　（歯車２上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１用基準ラック　： 　青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２用基準ラック　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【歯面数】"

            ' The width-mode checks on RadioButton4 and RadioButton5 are nested here. They appear
            ' only when RadioButton1 is checked, so with RadioButton2 or RadioButton3 the width
            ' mode is not reported.
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯面数　： 　単歯面 "
                If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
                    図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　単歯面歯幅　： 　自由"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
                    図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　単歯面歯幅　：　 ピッチ歯幅"
                End If
            End If
            ' Each button is tested separately and each checked one adds its own line. If none of
            ' the three is checked, the 【歯面数】 header has no entry under it.
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯面数　： 　複歯面"
            End If
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯面数　： 　全歯面"
            End If

            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【表示方法】"
            ' Display-method buttons follow the same rule. If RadioButton6, 7 and 8 are all
            ' unchecked, 【表示方法】 stands alone.
            If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　表示方法　： 　外形表示 "
            End If
            If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　表示方法　： 　面表示－方法１"
            End If
            If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　表示方法　：　 面表示－方法２"
            End If
        End If
        If 解析番号 = 5 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【項目と図の色】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　会線　： 　赤 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　接触線　：　 青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　（同上接触線/左歯面）　：　 シアン"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　接触線軌跡面：青"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　（同上軌跡面/左歯面）　：　 シアン"
        End If
        If 解析番号 = 7 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１　： 　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　基準ラック　： 　黒"
        End If
        ' Number 10 reports the velocity choice from RadioButton9, 10 and 3, then the location
        ' choice from RadioButton1 and 2. It ends with the coefficient from TextBox3, which is
        ' parsed whichever location is chosen.
        If 解析番号 = 10 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【詳細設定】"
            If HomeDetailSettings2Form.Instance.RadioButton9.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択速度　： 　速度１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton10.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択速度　： 　速度２"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択速度　：　 相対速度"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択場所　： 　会線"
                設計基準点すきま = CType(HomeDetailSettings2Form.Instance.TextBox1.Text, Double)
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　表示数　： 　表示数　= " & CStr(設計基準点すきま + 1)
            End If
            設計倍率 = CType(HomeDetailSettings2Form.Instance.TextBox3.Text, Double)
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　表示倍率係数　： 　係数　= " & CStr(設計倍率)
        End If

        ' Fixed legend for the sliding-ratio view, with a blank-looking line holding a full-width
        ' space between its two groups.
        If 解析番号 = 12 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【すべり率】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　すべり率１　： 　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　すべり率２　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【会線】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　会線　： 　赤 "
        End If
        ' Number 21 reads the curvature choice from RadioButton6, 5 and 4 and the location from
        ' RadioButton7 and 8. It then always parses the magnification from TextBox2.
        If 解析番号 = 21 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【詳細設定】"
            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択曲率　： 　曲率１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton5.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択曲率　： 　曲率２"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択曲率　：　 相対曲率"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            ' This uses the same count rule as the velocity branch, but under RadioButton8, and it
            ' reads the same TextBox1.
            If HomeDetailSettings2Form.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択場所　： 　会線"
                設計基準点すきま = CType(HomeDetailSettings2Form.Instance.TextBox1.Text, Double)
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　表示数　： 　表示数　= " & CStr(設計基準点すきま + 1)
            End If
            設計基準点倍率 = CType(HomeDetailSettings2Form.Instance.TextBox2.Text, Double)
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　表示倍率　： 　倍率　= " & CStr(設計基準点倍率)

            角度刻み = CType(HomeDetailSettings2Form.Instance.TextBox4.Text, Double)
            ' TextBox4 has already been parsed on the line above whether or not this button is
            ' checked. Text there that is not numeric therefore throws even when the angle would
            ' not be displayed.
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf &
                          "　方向選択/任意：角度＝" & CStr(角度刻み)
            End If

            分割係数 = CType(HomeDetailSettings2Form.Instance.TextBox5.Text, Double)
            ' TextBox5 is likewise parsed before this test. RadioButton11 and RadioButton12 are
            ' tested independently, so each checked one adds its own line.
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf &
                          "方向選択/0-360度：分割係数＝" & CStr(分割係数)
            End If
        End If

        ' Number 24 follows the curvature layout, but picks the face with RadioButton17 and 18 and
        ' the location with RadioButton15 and 16. It also adds the TextBox8 value before the angle
        ' and division entries.
        If 解析番号 = 24 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【詳細設定】"
            If HomeDetailSettings2Form.Instance.RadioButton17.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択歯面　： 　歯面１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton18.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択歯面　： 　歯面２"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton15.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton16.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択場所　： 　会線"
                設計基準点すきま = CType(HomeDetailSettings2Form.Instance.TextBox1.Text, Double)
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　表示数　： 　表示数　= " & CStr(設計基準点すきま + 1)
            End If
            すきま = CType(HomeDetailSettings2Form.Instance.TextBox8.Text, Double)
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　設定すきま　： 　すきま　= " & CStr(すきま)
            角度刻み = CType(HomeDetailSettings2Form.Instance.TextBox4.Text, Double)
            ' This reuses RadioButton11 and TextBox4, the same controls the curvature branch
            ' reads, so both branches report the same angle setting.
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf &
                          "　方向選択/任意：角度＝" & CStr(角度刻み)
            End If

            分割係数 = CType(HomeDetailSettings2Form.Instance.TextBox5.Text, Double)
            ' This reuses RadioButton12 and TextBox5 from the curvature branch in the same way.
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf &
                          "方向選択/0-360度：分割係数＝" & CStr(分割係数)
            End If
        End If

        ' Number 22 writes no header unless RadioButton13 or RadioButton14 is checked. Each
        ' checked button writes its own 【詳細設定】 header, so with both checked the header appears
        ' twice.
        If 解析番号 = 22 Then
            ' TextBox7 is parsed only under this button, so its text needs to be numeric only when
            ' the button is checked.
            If HomeDetailSettings2Form.Instance.RadioButton13.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【詳細設定】"
                切り下げ歯幅１ = CType(HomeDetailSettings2Form.Instance.TextBox7.Text, Double)
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１歯幅 　： 　" & CStr(切り下げ歯幅１)
            End If

            ' TextBox6 is parsed only under this button and follows the same rule.
            If HomeDetailSettings2Form.Instance.RadioButton14.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【詳細設定】"
                切り下げ歯幅２ = CType(HomeDetailSettings2Form.Instance.TextBox6.Text, Double)
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２歯幅 　： 　" & CStr(切り下げ歯幅２)
            End If
        End If

        ' Fixed legend with three groups: gear colours, contact lines and meeting line. The
        ' zero-rotation contact point is marked with a red double circle.
        If 解析番号 = 25 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１　： 　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　　（左歯面）　： 　シアン "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　　（歯先面）　： 　赤 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　　（上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【触線】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１触線　： 　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２触線　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【会線】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　会線　： 　赤 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　回転角零の接触点　： 　赤二重丸"
        End If

        ' Number 26 reports the mode buttons and then the profile-modification type. After a blank
        ' line it writes a fixed colour legend that does not depend on those choices.
        If 解析番号 = 26 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【詳細設定】"
            If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析　： 　データ表示 "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析　： 　データ作成"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　解析　： 　歯面表示 "
            End If
            ' The profile type from RadioButton23, 26 or 38 is reported only when RadioButton27 is
            ' checked. With RadioButton34 checked, 無 is reported by the separate test below.
            If HomeDetailSettings2Form.Instance.RadioButton27.Checked = True Then
                If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then
                    図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯形修正　： 　直線"
                End If
                If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then
                    図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯形修正　： 　円弧 "
                End If
                If HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then
                    図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯形修正　： 　直線+円弧 "
                End If
            End If
            If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯形修正　： 　無 "
            End If

            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf

            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１　： 　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　　（左歯面）　： 　シアン "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　　（歯先面）　： 　赤 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　　（上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車１触線　： 　青 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　歯車２触線　： 　緑"
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　会線　： 　赤 "
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　接触点　： 　黒丸"
        End If
        ' Numbers 34 and 36 read from HomeDetailSettingsForm2, a different form from the
        ' HomeDetailSettings2Form used in the branches above.
        If 解析番号 = 34 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【詳細設定】"

            ' RadioButton2 maps to 歯面１ and RadioButton1 maps to 歯面２. If neither is checked, only
            ' the header is written.
            If HomeDetailSettingsForm2.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択出力　： 　歯面１"
            End If
            If HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択出力　：　 歯面２"
            End If
        End If
        If 解析番号 = 36 Then
            図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "【詳細設定】"
            ' RadioButton4 maps to 歯面１ and RadioButton3 maps to 歯面２. If neither is checked, only
            ' the header is written.
            If HomeDetailSettingsForm2.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択入力　： 　歯面１"
            End If
            If HomeDetailSettingsForm2.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox2.Text = 図解析図.Instance.TextBox2.Text & vbCrLf & "　選択入力　：　 歯面２"
            End If
        End If

    End Sub
End Class
