' Appends an analysis-item section to the report text in 図解析図's TextBox10, after whatever the box
' already holds. It reads a numeric item code from element 5 of the array returned by
' ホーム.Instance.解析設定. It then writes a 【解析項目】 header, the label for that code and a blank line,
' followed by a block of item-specific lines. That block is either a fixed colour legend or the
' current choices on the shared HomeDetailSettingsForm, HomeDetailSettings2Form and
' HomeDetailSettingsForm2 instances. Those choices are read from live controls, so the text
' reflects the UI at call time. Option Strict Off lets TextBox strings be assigned directly to
' Double variables.
Option Strict Off
Option Explicit On

Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only appends and never clears TextBox10, so calling it twice writes the section twice. Each
    ''' line is added by reassigning Text to the old Text plus vbCrLf plus the new line, so
    ''' statement order is line order in the box. A code matched by none of the tests below produces
    ''' just the header and a blank line.
    ''' </summary>
    Public Sub AppendAnalysisItems()
        ' The 60-element allocation is replaced on the next line by the array 解析設定 returns, so the
        ' usable length is whatever that array has; index 5 must exist in it or the read below
        ' raises IndexOutOfRangeException.
        Dim dblData(60) As Double
        dblData = ホーム.Instance.解析設定()
        ' Kept as Double and compared with integer literals by exact equality, so a stored 4.0
        ' selects code 4 while a value such as 4.5 matches no branch and only the header is
        ' written.
        Dim KAISEKI_KOUMOKU As Double
        KAISEKI_KOUMOKU = dblData(5) : ' ラック－歯車噛合　解析項目

        ' These Doubles receive TextBox text converted implicitly just before each value is
        ' printed; text that does not parse as a number raises InvalidCastException at the
        ' assignment itself.
        Dim dblHanni As Double
        Dim dblHyouji As Double
        Dim dblBairitsu As Double
        Dim dblKakudo As Double
        Dim dblKeisuu As Double

        Dim dblSukima As Double

        Dim dblHabaCount As Double

        図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【解析項目】"      ' 解析項目

        ' Each code test is a separate If rather than ElseIf, but all compare the same single
        ' value, so at most one label line is written. A new code needs a label test in this chain
        ' and, if it has details, a block in the second chain after the blank line.
        If KAISEKI_KOUMOKU = 32 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　外形 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 4 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　設計基準 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 6 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　歯面基準 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 3 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　歯面 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 5 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　会線 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 7 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　触線 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 10 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　速度 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 12 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　すべり率 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 21 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　曲率 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 24 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　歯あたり "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 22 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　切り下げ "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 25 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　クラウニング"      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 26 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　歯形修正"      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 34 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　データ出力 "      ' 解析項目
        End If

        If KAISEKI_KOUMOKU = 36 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析項目　： 　データ入力 "      ' 解析項目
        End If

        図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf     ' 解析項目

        ' The detail blocks form a second chain of independent tests on the same code. Code 32
        ' writes only a fixed gear and rack colour legend and reads no settings.
        If KAISEKI_KOUMOKU = 32 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【歯車と図の色】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車１  ：　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２　：　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　基準ラック　：　黒"      ' 解析項目
        End If
        ' Fixed legend of the design-reference figure; nothing in this block depends on any form
        ' control.
        If KAISEKI_KOUMOKU = 4 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【設計基準と図の色】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　設計基準点　： 　黒 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　設計基準面　： 　マゼンタ"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車中心垂直線　： 　マゼンタ"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯面法線　： 　赤"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　ピッチ平面　： 　シアン"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　相対速度線　： 　青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　ピッチ円筒１　： 　青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　ピッチ円筒１母線　： 　青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　ピッチ円筒２　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　ピッチ円筒２母線　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　ピッチ円　： 　黒"      ' 解析項目
        End If
        ' Fixed legend in two groups, one per gear. The 歯面法線 line appears in each group, so the
        ' order pairs each normal with its own base plane, tangent and base cylinder.
        If KAISEKI_KOUMOKU = 6 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【歯面基準と図の色】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　基礎平面１　： 　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯面法線　： 　赤"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯形接線　： 　青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　基礎円筒１　： 　青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　基礎円筒１母線　： 　青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　基礎平面２　： 　緑 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯面法線　： 　赤"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯形接線　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　基礎円筒２　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　基礎円筒２母線　： 　緑"      ' 解析項目
        End If
        ' Code 3 is the only code that reads HomeDetailSettingsForm. After the fixed legend it
        ' reports the tooth-face count and the display method from that form.
        If KAISEKI_KOUMOKU = 3 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【歯車と図の色】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車１　： 　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　（歯車１左歯面）　： 　シアン "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　（歯車１歯先面）　： 　赤 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　（歯車２上下歯形）　： 　マゼンタ"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車１用基準ラック　： 　青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２用基準ラック　： 　緑"      ' 解析項目

            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【歯面数】"      ' 解析項目
            ' Single-face mode adds a second line for the face-width choice, so RadioButton4 and
            ' RadioButton5 are reported only when RadioButton1 is checked; in multi- or all-face
            ' mode their state is ignored.
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯面数　： 　単歯面 "      ' 解析項目
                If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
                    図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　単歯面歯幅　： 　自由"      ' 解析項目
                End If
                If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
                    図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　単歯面歯幅　：　 ピッチ歯幅"      ' 解析項目
                End If
            End If
            ' If none of RadioButton1 to RadioButton3 is checked, the 【歯面数】 header is still
            ' written with no count line under it. The same holds for 【表示方法】 with RadioButton6 to
            ' RadioButton8.
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯面数　： 　複歯面"      ' 解析項目
            End If
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯面数　： 　全歯面"      ' 解析項目
            End If

            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【表示方法】"     ' 解析項目
            If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　表示方法　： 　外形表示 "      ' 解析項目
            End If
            If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　表示方法　： 　面表示－方法１"      ' 解析項目
            End If
            If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　表示方法　：　 面表示－方法２"      ' 解析項目
            End If
        End If
        ' Fixed legend of the line-of-action and contact-line colours; the cyan entries mark the
        ' left tooth face.
        If KAISEKI_KOUMOKU = 5 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【項目と図の色】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　会線　： 　赤 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　接触線　：　 青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　（同上接触線/左歯面）　：　 シアン"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　接触線軌跡面：青"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　（同上軌跡面/左歯面）　：　 シアン"      ' 解析項目
        End If
        ' Code 7 writes the same gear and rack legend as code 32 and reads no settings.
        If KAISEKI_KOUMOKU = 7 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【歯車と図の色】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車１　： 　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　基準ラック　： 　黒"      ' 解析項目
        End If

        ' Code 10 reads HomeDetailSettings2Form: RadioButton9, RadioButton10 and RadioButton3 pick
        ' the velocity, and RadioButton1 and RadioButton2 pick the location.
        If KAISEKI_KOUMOKU = 10 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【詳細設定】"      ' 解析項目
            ' If none of the three velocity buttons is checked, the 【詳細設定】 header still appears
            ' with no velocity line under it.
            If HomeDetailSettings2Form.Instance.RadioButton9.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択速度　： 　速度１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton10.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択速度　： 　速度２"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択速度　：　 相対速度"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択場所　： 　会線"
                dblHanni = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　表示数　： 　表示数　= " & dblHanni + 1
            End If

            ' TextBox3 is converted whatever the location choice, so every code-10 call needs
            ' numeric text there, not only calls where the coefficient matters.
            dblHyouji = HomeDetailSettings2Form.Instance.TextBox3.Text
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　表示倍率係数　： 　係数　= " & dblHyouji
        End If

        ' Fixed legend. The line holding just a full-width space separates the 【すべり率】 and 【会線】
        ' groups.
        If KAISEKI_KOUMOKU = 12 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【すべり率】"      ' 解析項目

            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　すべり率１　： 　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　すべり率２　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【会線】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　会線　： 　赤 "      ' 解析項目
        End If
        ' Code 21 reads different HomeDetailSettings2Form buttons than code 10: RadioButton6,
        ' RadioButton5 and RadioButton4 for the curvature, and RadioButton7 and RadioButton8 for
        ' the location. TextBox1 is shared with codes 10 and 24.
        If KAISEKI_KOUMOKU = 21 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【詳細設定】"      ' 解析項目
            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択曲率　： 　曲率１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton5.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択曲率　： 　曲率２"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択曲率　：　 相対曲率"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択場所　： 　会線"
                ' Same display-count rule as code 10: an entry of 4 prints 5.
                dblHanni = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　表示数　： 　表示数　= " & dblHanni + 1
            End If

            ' The magnification from TextBox2 is converted and printed on every code-21 call.
            dblBairitsu = HomeDetailSettings2Form.Instance.TextBox2.Text
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　表示倍率　： 　倍率　= " & dblBairitsu

            ' TextBox4 and TextBox5 are converted before their radio buttons are tested, so both
            ' must hold numeric text even when only one direction option, or neither, is selected.
            dblKakudo = HomeDetailSettings2Form.Instance.TextBox4.Text
            ' RadioButton11 prints the fixed angle and RadioButton12 the 0-360 division
            ' coefficient. The two tests are independent, so each checked button adds its own
            ' line.
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　方向選択/任意：" & "角度＝" & dblKakudo
            End If

            dblKeisuu = HomeDetailSettings2Form.Instance.TextBox5.Text
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "方向選択/0-360度：" & "分割係数＝" & dblKeisuu
            End If

        End If
        ' Code 24 picks the tooth face with RadioButton17 and RadioButton18 and the location with
        ' RadioButton15 and RadioButton16. It then always prints the clearance and reuses the
        ' direction controls of code 21.
        If KAISEKI_KOUMOKU = 24 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【詳細設定】"      ' 解析項目
            If HomeDetailSettings2Form.Instance.RadioButton17.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択歯面　： 　歯面１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton18.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択歯面　： 　歯面２"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton15.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton16.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択場所　： 　会線"
                ' Display count is the TextBox1 value plus one, as for codes 10 and 21.
                dblHanni = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　表示数　： 　表示数　= " & dblHanni + 1
            End If
            ' TextBox8 is converted and printed on every code-24 call, independent of the location
            ' choice.
            dblSukima = HomeDetailSettings2Form.Instance.TextBox8.Text
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　設定すきま　： 　すきま　= " & dblSukima
            ' As for code 21, both direction values are converted up front, so TextBox4 and
            ' TextBox5 must parse even when their options are off.
            dblKakudo = HomeDetailSettings2Form.Instance.TextBox4.Text
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　方向選択/任意：" & "角度＝" & dblKakudo
            End If
            dblKeisuu = HomeDetailSettings2Form.Instance.TextBox5.Text
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "方向選択/0-360度：" & "分割係数＝" & dblKeisuu
            End If
        End If

        ' Code 22 writes nothing beyond its label unless RadioButton14 is checked. Only then do
        ' the 【詳細設定】 header and the gear-2 face width appear, and only then is TextBox6 converted.
        If KAISEKI_KOUMOKU = 22 Then
            If HomeDetailSettings2Form.Instance.RadioButton14.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【詳細設定】"      ' 解析項目
                dblHabaCount = HomeDetailSettings2Form.Instance.TextBox6.Text
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２歯幅　： 　" & dblHabaCount
            End If
        End If
        ' Fixed legend in three groups: gear surfaces, contact traces, and the line of action with
        ' the marker for the zero-rotation contact point.
        If KAISEKI_KOUMOKU = 25 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【歯車と図の色】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車１　： 　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　　（左歯面）　： 　シアン "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　　（歯先面）　： 　赤 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　　（上下歯形）　： 　マゼンタ"      ' 解析項目

            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【触線】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車１触線　： 　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２触線　： 　緑"      ' 解析項目

            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【会線】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　会線　： 　赤 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　回転角零の接触点　： 　赤二重丸"      ' 解析項目
        End If

        ' Code 26 prints the analysis mode and the modification shape, then a blank line, then a
        ' fixed colour legend.
        If KAISEKI_KOUMOKU = 26 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【詳細設定】"      ' 解析項目

            ' RadioButton36 and RadioButton30 report the data mode. RadioButton6 is tested
            ' separately below and is the same control that code 21 reads as its first curvature
            ' choice.
            If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析　： 　データ表示 "      ' 解析項目
            End If
            If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析　： 　データ作成"      ' 解析項目
            End If

            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　解析　： 　歯面表示 "      ' 解析項目
            End If

            ' The modification shape is reported only under RadioButton27: RadioButton23 gives
            ' straight, RadioButton26 arc and RadioButton38 straight plus arc. With RadioButton27
            ' unchecked, these three are ignored.
            If HomeDetailSettings2Form.Instance.RadioButton27.Checked = True Then
                If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then            ' ＊＊＊歯先修正方法＊＊＊
                    図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯形修正　： 　直線"      ' 解析項目
                End If
                If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then            ' ＊＊＊歯先修正方法＊＊＊
                    図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯形修正　： 　円弧 "      ' 解析項目
                End If
                If HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then            ' ＊＊＊歯先修正方法＊＊＊
                    図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯形修正　： 　直線+円弧 "      ' 解析項目
                End If
            End If
            ' RadioButton34 is tested outside the RadioButton27 block, so the 無 line depends only
            ' on this button.
            If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯形修正　： 　無 "      ' 解析項目
            End If

            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf      ' 解析項目

            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【歯車と図の色】"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車１　： 　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　　（歯先面）　： 　赤 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　　（上下歯形）　： 　マゼンタ"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車１触線　： 　青 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　歯車２触線　： 　緑"      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　会線　： 　赤 "      ' 解析項目
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　接触点　： 　黒丸"      ' 解析項目
        End If
        ' Codes 34 and 36 read HomeDetailSettingsForm2, a form separate from
        ' HomeDetailSettings2Form. Here RadioButton2 maps to face 1 and RadioButton1 to face 2,
        ' the reverse of their numbering.
        If KAISEKI_KOUMOKU = 34 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【詳細設定】"      ' 解析項目
            If HomeDetailSettingsForm2.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択出力　： 　歯面１"
            End If
            If HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択出力　：　 歯面２"
            End If
        End If

        ' For input, RadioButton4 maps to face 1 and RadioButton3 to face 2; if neither is
        ' checked, only the header is written.
        If KAISEKI_KOUMOKU = 36 Then
            図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "【詳細設定】"      ' 解析項目
            If HomeDetailSettingsForm2.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択入力　： 　歯面１"
            End If
            If HomeDetailSettingsForm2.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox10.Text = 図解析図.Instance.TextBox10.Text & vbCrLf & "　選択入力　：　 歯面２"
            End If
        End If

    End Sub
End Class
