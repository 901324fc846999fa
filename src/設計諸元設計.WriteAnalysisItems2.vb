Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends to 図解析図.Instance.TextBox6 and never clears it. Calling this again adds a second copy
    ''' of every section below whatever is already there. Each append reassigns the whole Text.
    ''' </summary>
    Sub WriteAnalysisItems2()
        ' These are Doubles, so every value read from a text box is shown as it formats back from
        ' a number rather than as typed. For example, "1.50" appears as "1.5".
        Dim i, j, k, m, n, p, q As Double
        ' mak(5) is read from whatever array 解析設定 supplies, so that array needs at least six
        ' elements (indexes 0 to 5) or the read throws.
        Dim mak(60) As Double
        ' Only element 5 of the analysis settings array is read here. It selects which sections
        ' appear.
        mak = ホーム.Instance.解析設定
        '解析項目
        p = mak(5)

        図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【解析項目】"

        ' p is compared for exact equality with whole numbers. A value with a fraction, or any
        ' code not listed, adds only the heading and the blank line below, with no item name and
        ' no colour section.
        If p = 32 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　外形 "
        End If
        ' Each code has its own If with no ElseIf, so every test runs. Because p holds one value,
        ' at most one item-name line is added. Code 4 pairs with a later block of eleven fixed
        ' colour entries.
        If p = 4 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　設計基準 "
        End If
        ' Code 6's later section lists ten fixed colour entries split between two base planes.
        If p = 6 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　歯面基準 "
        End If
        ' Code 3 is the only code whose later section reads HomeDetailSettingsForm, for face count
        ' and display method.
        If p = 3 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　歯面 "
        End If

        ' Code 5's later section is fixed colour text for the intersection and contact lines, and
        ' it reads no form.
        If p = 5 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　会線 "
        End If

        ' Code 7's later section writes the same three gear and rack colours, under the same
        ' heading, as code 32.
        If p = 7 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　触線 "
        End If

        ' Code 10's later section reads speed and location buttons and up to two text boxes on
        ' HomeDetailSettings2Form.
        If p = 10 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　速度 "
        End If

        ' Code 12 later writes a slip-ratio section and a separate intersection-line section, both
        ' fixed text.
        If p = 12 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　すべり率 "
        End If

        ' Code 21 has the longest detail section. It converts up to four text boxes, three of them
        ' whatever buttons are checked.
        If p = 21 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　曲率 "
        End If

        ' Code 24 shares TextBox1, TextBox4, TextBox5, RadioButton11 and RadioButton12 with code
        ' 21, so both summaries show the same values for those fields.
        If p = 24 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　歯あたり "
        End If

        ' Code 22's detail lines depend only on two width buttons and their matching text boxes.
        If p = 22 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　切り下げ "
        End If

        ' This string and code 26's below have no trailing space, unlike most item-name strings.
        ' The visible text is otherwise laid out the same way.
        If p = 25 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　クラウニング"
        End If
        ' Code 26's later section mixes form choices with a fixed colour list, separated by an
        ' extra blank line.
        If p = 26 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　歯形修正"

        End If

        ' Codes 34 and 36 are the only ones whose later sections read HomeDetailSettingsForm2.
        If p = 34 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　データ出力 "
        End If

        ' Code 36 is the last code tested, and its section is also the last one written, so its
        ' lines end the box.
        If p = 36 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析項目　： 　データ入力 "
        End If

        '歯車と図の色

        図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine

        ' The colour and detail sections repeat the same code tests in a second pass. Adding a new
        ' analysis code means adding it to both lists.
        If p = 32 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【歯車と図の色】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１  ：　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２　：　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　基準ラック　：　黒"
        End If

        ' Eleven fixed colour entries follow this heading. Nothing is read from any form, so this
        ' block cannot throw on user input.
        If p = 4 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【設計基準と図の色】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　設計基準点　： 　黒 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　設計基準面　： 　マゼンタ"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車中心垂直線　： 　マゼンタ"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　ピッチ平面　： 　シアン"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　相対速度線　： 　青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　ピッチ円筒１　： 　青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　ピッチ円筒１母線　： 　青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　ピッチ円筒２　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　ピッチ円筒２母線　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　ピッチ円　： 　黒"

        End If

        ' The normal-line entry is written twice, once under each base plane, so both copies
        ' appear in the box.
        If p = 6 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【歯面基準と図の色】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　基礎平面１　： 　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯形接線　： 　青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　基礎円筒１　： 　青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　基礎円筒１母線　： 　青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　基礎平面２　： 　緑 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯形接線　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　基礎円筒２　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　基礎円筒２母線　： 　緑"
        End If

        ' The order is fixed: seven colour lines, then the face-count group, then the
        ' display-method group.
        If p = 3 Then

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【歯車と図の色】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１　： 　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　（歯車１左歯面）　： 　シアン "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　（歯車１歯先面）　： 　赤 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　（歯車２上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１用基準ラック　： 　青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２用基準ラック　： 　緑"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【歯面数】"

            ' These buttons are on HomeDetailSettingsForm. The ones from the p = 10 block below onward are on
            ' HomeDetailSettings2Form and the ones from the p = 34 block onward are on HomeDetailSettingsForm2.
            ' Same-numbered buttons on different forms are unrelated. If no button in a group is
            ' checked, its heading is written with nothing under it.
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯面数　： 　単歯面 "
                ' The tooth-width choice is reported only under the single-face option.
                If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
                    図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　単歯面歯幅　： 　自由"
                End If
                ' The width tests are separate Ifs. With RadioButton4 and RadioButton5 both
                ' checked, both width lines would appear; with neither checked, no width line
                ' appears.
                If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
                    図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　単歯面歯幅　：　 ピッチ歯幅"
                End If
            End If

            ' RadioButton2 sits outside the RadioButton1 block, so it is tested whatever
            ' RadioButton1's state is. With both checked, the box would show two face-count lines.
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯面数　： 　複歯面"
            End If
            ' Like RadioButton2, this all-faces choice adds no width line.
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯面数　： 　全歯面"
            End If

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【表示方法】"

            ' Each display-method line is an independent If, so the group adds one line per
            ' checked button.
            If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　表示方法　： 　外形表示 "
            End If
            ' The two surface-display methods differ only in the label text written.
            If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　表示方法　： 　面表示－方法１"
            End If
            ' The buttons are only read here and never changed, so calling this method leaves the
            ' settings form as it was.
            If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　表示方法　：　 面表示－方法２"
            End If

        End If

        ' Five fixed lines follow. The two bracketed entries give the left-face colour for the
        ' contact line and for its locus surface.
        If p = 5 Then

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【項目と図の色】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　会線　： 　赤 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　接触線　：　 青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　（同上接触線/左歯面）　：　 シアン"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　接触線軌跡面：青"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　（同上軌跡面/左歯面）　：　 シアン"
        End If

        ' Same three entries and heading as code 32, so these two codes produce matching colour
        ' sections.
        If p = 7 Then

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【歯車と図の色】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１　： 　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　基準ラック　： 　黒"

        End If

        ' The heading is written before any conversion. If a text box below holds text that cannot
        ' convert, the exception leaves the heading and any earlier lines already in the box.
        If p = 10 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【詳細設定】"

            ' The speed choice is written before the location choice, in that fixed order.
            If HomeDetailSettings2Form.Instance.RadioButton9.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択速度　： 　速度１ "
            End If
            ' Each speed button adds its own line, so the number of speed lines equals the number
            ' of checked speed buttons.
            If HomeDetailSettings2Form.Instance.RadioButton10.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択速度　： 　速度２"
            End If
            ' This is the relative-speed choice on HomeDetailSettings2Form, read only for code 10.
            If HomeDetailSettings2Form.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択速度　：　 相対速度"
            End If

            ' The base-point location writes no count. Only the intersection-line location reads
            ' TextBox1.
            If HomeDetailSettings2Form.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択場所　： 　設計基準点 "
            End If
            ' The count line below appears only when this location is chosen.
            If HomeDetailSettings2Form.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択場所　： 　会線"
                ' Because + binds tighter than &, m + 1 is added as a number before the text is
                ' joined. TextBox1 holding "2.5" shows 3.5. Empty or non-numeric text fails
                ' conversion and throws here.
                m = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　表示数　： 　表示数　= " & m + 1
            End If
            ' The display factor is read and written for every code-10 summary, whichever location
            ' is chosen.
            n = HomeDetailSettings2Form.Instance.TextBox3.Text
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　表示倍率係数　： 　係数　= " & n
        End If

        ' Four fixed lines are followed by a line holding only a full-width space, which separates
        ' the slip-ratio section from the intersection-line one.
        If p = 12 Then

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【すべり率】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　すべり率１　： 　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　すべり率２　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【会線】"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　会線　： 　赤 "

        End If

        ' For code 21, q, k and j are converted from text boxes. k and j come from TextBox4 and
        ' TextBox5, the same boxes code 24 reads.
        If p = 21 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【詳細設定】"

            ' RadioButton6 on this form is also tested by code 26 as its face-display choice, so
            ' one checked state drives both summaries.
            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択曲率　： 　曲率１ "
            End If
            ' Each curvature button is tested separately and adds its own line.
            If HomeDetailSettings2Form.Instance.RadioButton5.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択曲率　： 　曲率２"
            End If
            ' The relative-curvature choice is written after the two single curvatures.
            If HomeDetailSettings2Form.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択曲率　：　 相対曲率"
            End If

            ' The base-point location adds no count line.
            If HomeDetailSettings2Form.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択場所　： 　設計基準点 "
            End If
            ' TextBox1 is converted only inside this branch, so with the base-point location
            ' chosen, bad count text does not throw.
            If HomeDetailSettings2Form.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択場所　： 　会線"
                ' Shares TextBox1 with codes 10 and 24. The same count shown plus one applies
                ' here, so an entry of "4" shows 5.
                m = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　表示数　： 　表示数　= " & m + 1
            End If
            ' Always read for code 21. Text that does not convert throws before the direction
            ' lines are reached.
            q = HomeDetailSettings2Form.Instance.TextBox2.Text
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　表示倍率　： 　倍率　= " & q
            ' TextBox4 is read whether or not RadioButton11 is checked. Bad text in it therefore
            ' throws even when the angle line would not be written.
            k = HomeDetailSettings2Form.Instance.TextBox4.Text
            ' With RadioButton11 off, k is still assigned but never appears in the box.
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　方向選択/任意：角度＝" & k
            End If

            ' TextBox5 is read before the RadioButton12 check, so its text must convert to a
            ' number even when the division line is not shown.
            j = HomeDetailSettings2Form.Instance.TextBox5.Text
            ' This line starts with no leading full-width space, unlike the surrounding entries,
            ' so it sits flush left in the box.
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "方向選択/0-360度：分割係数＝" & j
            End If

        End If

        ' Code 24 writes face, location, clearance and then the two direction choices, in that
        ' order.
        If p = 24 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【詳細設定】"

            ' The face choice lines come first and read no text box.
            If HomeDetailSettings2Form.Instance.RadioButton17.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択歯面　： 　歯面１ "
            End If
            ' RadioButton17 and RadioButton18 are tested independently, like every other button
            ' group here.
            If HomeDetailSettings2Form.Instance.RadioButton18.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択歯面　： 　歯面２"
            End If
            ' The base-point location, as for codes 10 and 21, adds no count line.
            If HomeDetailSettings2Form.Instance.RadioButton15.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択場所　： 　設計基準点 "
            End If
            ' Only this location reads TextBox1 for code 24.
            If HomeDetailSettings2Form.Instance.RadioButton16.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択場所　： 　会線"
                ' This uses the same conversion and plus-one display as code 10's count, so "0"
                ' shows 1.
                m = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　表示数　： 　表示数　= " & m + 1
            End If
            ' j carries the clearance only until the next line writes it out. It is reused for
            ' TextBox5 further down.
            j = HomeDetailSettings2Form.Instance.TextBox8.Text
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　設定すきま　： 　すきま　= " & j
            ' Same TextBox4 read as code 21. Unconvertible text throws even when RadioButton11 is
            ' off.
            k = HomeDetailSettings2Form.Instance.TextBox4.Text
            ' RadioButton11 is the same control code 21 tests, so both codes report its state the
            ' same way.
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　方向選択/任意：角度＝" & k
            End If

            ' Reassigning j only after the clearance is written keeps the clearance line correct.
            ' Moving this read above that write would print the TextBox5 value as the clearance.
            j = HomeDetailSettings2Form.Instance.TextBox5.Text
            ' The division-factor line reuses code 21's text, including its flush-left start.
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "方向選択/0-360度：分割係数＝" & j
            End If
        End If

        ' Code 22 gets no heading of its own. Each checked width button writes its own "【詳細設定】"
        ' line, so with no button checked nothing follows the blank line.
        If p = 22 Then
            ' TextBox7 is converted only when RadioButton13 is checked, so bad gear-1 width text
            ' throws only in that case.
            If HomeDetailSettings2Form.Instance.RadioButton13.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【詳細設定】"
                ' i holds the gear-1 width and is used nowhere else in the method.
                i = HomeDetailSettings2Form.Instance.TextBox7.Text
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１歯幅 　： 　" & i
            End If
            ' With both width buttons checked, two headings appear, one above each width line.
            If HomeDetailSettings2Form.Instance.RadioButton14.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【詳細設定】"
                ' This is TextBox6 on HomeDetailSettings2Form, the gear-2 width entry, not the
                ' summary box being written to.
                k = HomeDetailSettings2Form.Instance.TextBox6.Text
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２歯幅　： 　" & k
            End If
        End If

        ' Code 25's section is fixed text with no settings read, so it cannot fail on bad input.
        If p = 25 Then

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【歯車と図の色】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１　： 　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　　（左歯面）　： 　シアン "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　　（歯先面）　： 　赤 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　　（上下歯形）　： 　マゼンタ"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【触線】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１触線　： 　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２触線　： 　緑"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【会線】"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　会線　： 　赤 "

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　回転角零の接触点　： 　赤二重丸"

        End If

        ' Unlike code 22, the heading is written once up front, so it appears even if none of the
        ' buttons below is checked.
        If p = 26 Then

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【詳細設定】"

            ' The three analysis-mode buttons are tested separately, and each checked one adds a
            ' line.
            If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析　： 　データ表示 "
            End If
            ' RadioButton30 is read only for code 26.
            If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析　： 　データ作成"
            End If
            ' This is the same RadioButton6 code 21 reports as its first curvature choice.
            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　解析　： 　歯面表示 "
            End If
            ' The modification shape lines appear only while RadioButton27 is checked.
            If HomeDetailSettings2Form.Instance.RadioButton27.Checked = True Then
                ' Inside the RadioButton27 block, each shape button is tested independently, and
                ' each checked one adds a modification line.
                If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then
                    図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯形修正　： 　直線"
                End If
                ' The arc shape line follows the straight-line one in the output.
                If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then
                    図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯形修正　： 　円弧 "
                End If
                ' The combined shape is the third and last shape test.
                If HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then
                    図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯形修正　： 　直線+円弧 "
                End If
            End If

            ' The "none" line is tested outside the RadioButton27 block, so it is written whenever
            ' RadioButton34 is checked.
            If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯形修正　： 　無 "
            End If
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【歯車と図の色】"

            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１　： 　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　　（歯先面）　： 　赤 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　　（上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車１触線　： 　青 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　歯車２触線　： 　緑"
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　会線　： 　赤 "
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　接触点　： 　黒丸"
        End If

        ' Reads HomeDetailSettingsForm2, a different form from HomeDetailSettings2Form used by the
        ' codes above.
        If p = 34 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【詳細設定】"

            ' RadioButton2 reports face 1 and RadioButton1 reports face 2, so the button numbers
            ' run opposite to the face numbers.
            If HomeDetailSettingsForm2.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択出力　： 　歯面１"
            End If

            ' If neither output button is checked, only the heading is written.
            If HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択出力　：　 歯面２"
            End If
        End If

        ' Code 36 is the last section. Nothing is written after it, so the box ends with its
        ' heading or last checked line.
        If p = 36 Then
            図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "【詳細設定】"

            ' As with code 34, the higher-numbered button, RadioButton4, reports face 1.
            If HomeDetailSettingsForm2.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択入力　： 　歯面１"
            End If

            ' RadioButton3 reports face 2. Both input lines appear if both buttons are checked.
            If HomeDetailSettingsForm2.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox6.Text = 図解析図.Instance.TextBox6.Text & vbNewLine & "　選択入力　：　 歯面２"
            End If
        End If

    End Sub

End Class
