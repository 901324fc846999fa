Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These text boxes belong to this form and are declared WithEvents so handlers can attach to
    ''' them with Handles clauses. TextBox4 here is a different control from 図解析図.Instance.TextBox4,
    ''' which 解析項目Ｓ writes its summary into.
    ''' </summary>
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Writes a summary of the selected analysis into 図解析図.Instance.TextBox4. It gives the analysis
    ''' name, then the colour legend or detail settings for that code, read from the settings forms.
    ''' </summary>
    Public Sub 解析項目Ｓ()

        '歯車データの取得
        Dim Gd(60) As Double
        ' Only element 5 of the returned array is read. The assignment replaces the 61-slot array
        ' declared above with whatever array comes back, so its size does not matter here.
        Gd = ホーム.Instance.解析設定()

        ' The code is a Double but is compared with whole numbers using =. Each branch matches
        ' only when the stored value is exactly that integer. A code that matches none of them
        ' still gets the heading and the blank line, and nothing else.
        Dim 解析項目 As Double '解析項目

        解析項目 = Gd(5)

        '解析項目の表示
        Dim T As System.Windows.Forms.TextBox
        ' T is only a local reference to the target box. Each block below reloads it from
        ' 図解析図.Instance.TextBox4 before appending, so every write goes to whatever control that
        ' property returns at the time of the write.
        T = 図解析図.Instance.TextBox4
        ' Every step appends to the existing text and puts vbCrLf first. Nothing here clears
        ' TextBox4, so the caller must empty it if a fresh summary is wanted. Calling this twice
        ' shows the summary twice.
        T.Text = T.Text + vbCrLf + "【解析項目】"
        '解析項目ごとの処理
        '外形
        If 解析項目 = 32 Then
            ' The codes are not sequential (3–7, 10, 12, 21–26, 32, 34, 36). A new code needs both
            ' a name line here and a detail block below, or it prints only the heading.
            T = 図解析図.Instance.TextBox4
            ' Each name line is built from vbCrLf, a full-width indent, the label, a colon and the
            ' name. Some names end with a half-width space and some do not, and those spaces are
            ' part of the shown text.
            T.Text = T.Text + vbCrLf + "　解析項目　： 　外形 "
        End If

        ' Code 4 shows 設計基準. Its detail block further down is a fixed colour legend and reads no
        ' settings form.
        If 解析項目 = 4 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　設計基準 "
        End If

        If 解析項目 = 6 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　歯面基準 "
        End If

        ' Code 3 is the only code whose details read HomeDetailSettingsForm, for the face count
        ' and the display method.
        If 解析項目 = 3 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　歯面 "
        End If

        If 解析項目 = 5 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　会線 "
        End If

        If 解析項目 = 7 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　触線 "
        End If

        ' Codes 10, 21, 22 and 24 have detail blocks that convert text from
        ' HomeDetailSettings2Form into numbers, so bad input there can stop the summary partway
        ' through.
        If 解析項目 = 10 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　速度 "
        End If

        If 解析項目 = 12 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　すべり率 "
        End If

        If 解析項目 = 21 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　曲率 "
        End If

        If 解析項目 = 24 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　歯あたり "
        End If

        If 解析項目 = 22 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　切り下げ "
        End If

        If 解析項目 = 25 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　クラウニング"
        End If

        If 解析項目 = 26 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　歯形修正"
        End If


        ' Codes 34 and 36 both read HomeDetailSettingsForm2 and have the same layout: one heading
        ' plus a single tooth-face choice.
        If 解析項目 = 34 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　データ出力 "
        End If

        If 解析項目 = 36 Then
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　解析項目　： 　データ入力 "
        End If

        ' This blank line separates the name from the detail section. It is written for every
        ' code, including unmatched ones.
        T = 図解析図.Instance.TextBox4
        ' Appending a bare vbCrLf ends the name line. The next block opens with its own vbCrLf, so
        ' together they leave one empty line. For code 32 the text runs 【解析項目】, the name line, an
        ' empty line, then 【歯車と図の色】.
        T.Text = T.Text + vbCrLf

        ' These are separate If blocks, not ElseIf. Only one runs because the code can equal just
        ' one of the values.
        If 解析項目 = 32 Then

            T = 図解析図.Instance.TextBox4
            ' Codes 32, 3 and 7 open with the same 【歯車と図の色】 heading. Code 3 lists more entries and
            ' adds two settings sections after it.
            T.Text = T.Text + vbCrLf + "【歯車と図の色】"


            T = 図解析図.Instance.TextBox4
            ' The colour names are fixed text. Nothing here reads colours from the drawing, so a
            ' colour change elsewhere must be copied into these lines by hand.
            T.Text = T.Text + vbCrLf + "　歯車１  ：　青 "
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車２　：　緑"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　基準ラック　：　黒"

        End If

        If 解析項目 = 4 Then

            T = 図解析図.Instance.TextBox4
            ' Code 4 lists eleven fixed entries. Each colour name is written as plain text and
            ' none is read from a drawing.
            T.Text = T.Text + vbCrLf + "【設計基準と図の色】"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　設計基準点　： 　黒 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　設計基準面　： 　マゼンタ"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車中心垂直線　： 　マゼンタ"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯面法線　： 　赤"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　ピッチ平面　： 　シアン"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　相対速度線　： 　青"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　ピッチ円筒１　： 　青"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　ピッチ円筒１母線　： 　青"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　ピッチ円筒２　： 　緑"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　ピッチ円筒２母線　： 　緑"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　ピッチ円　： 　黒"

        End If

        If 解析項目 = 6 Then

            T = 図解析図.Instance.TextBox4
            ' The legend has two groups of five, one per gear, so 歯面法線 appears twice, both times
            ' in red. Apart from that line, gear 1 entries are blue and gear 2 entries are green.
            T.Text = T.Text + vbCrLf + "【歯面基準と図の色】"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　基礎平面１　： 　青 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯面法線　： 　赤"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯形接線　： 　青"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　基礎円筒１　： 　青"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　基礎円筒１母線　： 　青"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　基礎平面２　： 　緑 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯面法線　： 　赤"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯形接線　： 　緑"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　基礎円筒２　： 　緑"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　基礎円筒２母線　： 　緑"

        End If

        If 解析項目 = 3 Then

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "【歯車と図の色】"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車１　： 　青 "
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　（歯車１左歯面）　： 　シアン "
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　（歯車１歯先面）　： 　赤 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車２　： 　緑"
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　（歯車２上下歯形）　： 　マゼンタ"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車１用基準ラック　： 　青"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車２用基準ラック　： 　緑"

            T = 図解析図.Instance.TextBox4
            ' 【歯面数】 is always written for code 3. If none of RadioButton1, 2 or 3 is checked, the
            ' heading stands with no line under it.
            T.Text = T.Text + vbCrLf + "【歯面数】"

            '単歯面'
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                ' The three face-count buttons are tested in separate If blocks. If they share a
                ' container, WinForms keeps at most one of them checked, so only one of these
                ' lines prints.
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　歯面数　： 　単歯面 "

                '自由歯幅'
                If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
                    ' The width choice is reported only inside the single-face branch. With 複歯面 or
                    ' 全歯面 selected, RadioButton4 and RadioButton5 are not looked at, whatever
                    ' their state.
                    T = 図解析図.Instance.TextBox4
                    T.Text = T.Text + vbCrLf + "　単歯面歯幅　： 　自由"
                End If

                'ピッチ歯幅'
                If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
                    T = 図解析図.Instance.TextBox4
                    T.Text = T.Text + vbCrLf + "　単歯面歯幅　：　 ピッチ歯幅"
                End If
            End If

            '複歯面'
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　歯面数　： 　複歯面"
            End If

            '全歯面'
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　歯面数　： 　全歯面"
            End If

            T = 図解析図.Instance.TextBox4
            ' Like 【歯面数】, this heading is written in every code 3 summary, even when none of
            ' RadioButton6, 7 or 8 is checked.
            T.Text = T.Text + vbCrLf + "【表示方法】"
            '外形表示
            If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　表示方法　： 　外形表示 "
            End If
            '面表示－方法１
            If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　表示方法　： 　面表示－方法１"
            End If
            '面表示－方法２
            If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　表示方法　：　 面表示－方法２"
            End If

        End If


        If 解析項目 = 5 Then
            T = 図解析図.Instance.TextBox4
            ' Code 5 reads no settings and writes five fixed lines. Each entry in parentheses
            ' gives the left-face colour for the entry above it.
            T.Text = T.Text + vbCrLf + "【項目と図の色】"
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　会線　： 　赤 "
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　接触線　：　 青"
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　（同上接触線/左歯面）　：　 シアン"
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　接触線軌跡面：青"
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　（同上軌跡面/左歯面）　：　 シアン"

        End If

        If 解析項目 = 7 Then

            T = 図解析図.Instance.TextBox4
            ' Code 7 repeats the code 32 legend, with different spacing around the colon.
            T.Text = T.Text + vbCrLf + "【歯車と図の色】"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車１　： 　青 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車２　： 　緑"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　基準ラック　： 　黒"


        End If

        If 解析項目 = 10 Then

            Dim 表示数 As Double
            Dim 表示倍率 As Double

            T = 図解析図.Instance.TextBox4
            ' 【詳細設定】 is written before any control is read. Example: with RadioButton3 and
            ' RadioButton2 checked, TextBox1 = "9" and TextBox3 = "1.5", the lines are 選択速度 相対速度,
            ' 選択場所 会線, 表示数 = 10 and 表示倍率係数 = 1.5 (with a period as the decimal separator).
            T.Text = T.Text + vbCrLf + "【詳細設定】"

            ' The same HomeDetailSettings2Form controls are read under several codes with
            ' different labels. RadioButton6, for example, appears under codes 21, 24 and 26.
            ' Moving or regrouping a control changes every summary that reads it.
            If HomeDetailSettings2Form.Instance.RadioButton9.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択速度　： 　速度１ "
            End If

            If HomeDetailSettings2Form.Instance.RadioButton10.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択速度　： 　速度２"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton3.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択速度　：　 相対速度"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton1.Checked = True Then
                T = 図解析図.Instance.TextBox4
                ' For the place choice, RadioButton1 is the design reference point and
                ' RadioButton2 is the 会線. Only the 会線 choice reads and prints the count from
                ' TextBox1.
                T.Text = T.Text + vbCrLf + "　選択場所　： 　設計基準点 "
            End If

            If HomeDetailSettings2Form.Instance.RadioButton2.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択場所　： 　会線"

                表示数 = CDbl(HomeDetailSettings2Form.Instance.TextBox1.Text)
                ' CDbl throws InvalidCastException on empty or non-numeric text. The lines already
                ' appended stay in TextBox4 and the rest of the summary is not written.
                T = 図解析図.Instance.TextBox4
                ' The count shown is one more than the entered value: entering 9 prints "表示数 =
                ' 10".
                T.Text = T.Text + vbCrLf + "　表示数　： 　表示数　= " + CStr(表示数 + 1)

            End If

            表示倍率 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
            T = 図解析図.Instance.TextBox4
            ' The factor is read from TextBox3 and printed for either place choice. CStr formats
            ' with the current culture, so the decimal separator follows the system settings.
            T.Text = T.Text + vbCrLf + "　表示倍率係数　： 　係数　= " + CStr(表示倍率)

        End If

        If 解析項目 = 12 Then

            T = 図解析図.Instance.TextBox4
            ' Code 12 reads no settings. Its lines are fixed text: two slip-ratio colours, a
            ' separator, then the 会線 colour.
            T.Text = T.Text + vbCrLf + "【すべり率】"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　すべり率１　： 　青 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　すべり率２　： 　緑"

            ' The line holds only a full-width space, so it shows as a blank separator between the
            ' two sections.
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "【会線】"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　会線　： 　赤 "

        End If

        If 解析項目 = 21 Then

            Dim 角度 As Double
            Dim 分割係数 As Double
            Dim 表示倍率 As Double
            Dim 表示数 As Double

            T = 図解析図.Instance.TextBox4
            ' Code 21 uses RadioButton6, 5 and 4 for the curvature, in that output order, and
            ' RadioButton7 and 8 for the place. As in code 10, the count from TextBox1 is printed
            ' only for the 会線 place.
            T.Text = T.Text + vbCrLf + "【詳細設定】"

            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択曲率　： 　曲率１ "
            End If

            If HomeDetailSettings2Form.Instance.RadioButton5.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択曲率　： 　曲率２"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton4.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択曲率　：　 相対曲率"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton7.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択場所　： 　設計基準点 "
            End If

            If HomeDetailSettings2Form.Instance.RadioButton8.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択場所　： 　会線"

                表示数 = CDbl(HomeDetailSettings2Form.Instance.TextBox1.Text)
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　表示数　： 　表示数　= " + CStr(表示数 + 1)


            End If

            表示倍率 = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
            T = 図解析図.Instance.TextBox4
            ' Code 21 takes its magnification from TextBox2 and labels it 倍率, while code 10 reads
            ' TextBox3 and labels it 係数.
            T.Text = T.Text + vbCrLf + "　表示倍率　： 　倍率　= " + CStr(表示倍率)

            角度 = HomeDetailSettings2Form.Instance.TextBox4.Text
            ' 角度 is filled from TextBox4.Text by implicit conversion to Double before
            ' RadioButton11 is tested. An empty or non-numeric box therefore throws even when the
            ' angle line would not be printed.
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　方向選択/任意：角度＝" + CStr(角度)
            End If

            分割係数 = HomeDetailSettings2Form.Instance.TextBox5.Text
            ' 分割係数 from TextBox5 works the same way: it is converted first and printed only when
            ' RadioButton12 is checked.
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "方向選択/0-360度：分割係数＝" + CStr(分割係数)
            End If
        End If

        If 解析項目 = 24 Then

            Dim 角度 As Double
            Dim 分割係数 As Double
            Dim 表示数 As Double
            Dim 設定すきま As Double

            T = 図解析図.Instance.TextBox4
            ' Code 24 uses RadioButton17 and 18 for the tooth face and RadioButton15 and 16 for
            ' the place. It shares TextBox1 for the count with codes 10 and 21.
            T.Text = T.Text + vbCrLf + "【詳細設定】"

            If HomeDetailSettings2Form.Instance.RadioButton17.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択歯面　： 　歯面１ "
            End If

            If HomeDetailSettings2Form.Instance.RadioButton18.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択歯面　： 　歯面２"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton15.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択場所　： 　設計基準点 "
            End If

            If HomeDetailSettings2Form.Instance.RadioButton16.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択場所　： 　会線"

                表示数 = CDbl(HomeDetailSettings2Form.Instance.TextBox1.Text)
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　表示数　： 　表示数　= " + CStr(表示数 + 1)

            End If

            設定すきま = HomeDetailSettings2Form.Instance.TextBox8.Text
            ' The clearance from TextBox8 is converted implicitly and always printed for code 24,
            ' whatever the radio buttons show.
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　設定すきま　： 　すきま　= " + CStr(設定すきま)

            角度 = HomeDetailSettings2Form.Instance.TextBox4.Text
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                ' The direction options use the same controls as code 21: RadioButton11 with the
                ' angle in TextBox4, and RadioButton12 with the division factor in TextBox5.
                ' Changing them changes both summaries.
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　方向選択/任意：角度＝" + CStr(角度)
            End If

            分割係数 = HomeDetailSettings2Form.Instance.TextBox5.Text
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "方向選択/0-360度：分割係数＝" + CStr(分割係数)

            End If
        End If

        If 解析項目 = 22 Then

            ' In VB.NET both names in this list are Double.
            Dim 歯幅１, 歯幅２ As Double

            ' The 【詳細設定】 heading is written inside each option. If neither RadioButton13 nor
            ' RadioButton14 is checked, code 22 prints no detail heading at all.
            If HomeDetailSettings2Form.Instance.RadioButton13.Checked = True Then
                ' If both RadioButton13 and RadioButton14 end up checked, the heading is written
                ' twice, once before each width.
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "【詳細設定】"

                歯幅１ = CDbl(HomeDetailSettings2Form.Instance.TextBox7.Text)
                ' Gear 1's width comes from TextBox7 and gear 2's from TextBox6, the reverse of
                ' their numbering.
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　歯車１歯幅 　： 　" + CStr(歯幅１)

            End If

            If HomeDetailSettings2Form.Instance.RadioButton14.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "【詳細設定】"

                歯幅２ = CDbl(HomeDetailSettings2Form.Instance.TextBox6.Text)
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　歯車２歯幅　： 　" + CStr(歯幅２)

            End If
        End If

        If 解析項目 = 25 Then

            T = 図解析図.Instance.TextBox4
            ' Code 25 reads no settings. Its three fixed sections cover the gear colours, the
            ' contact lines, and the 会線 with the zero-rotation marker.
            T.Text = T.Text + vbCrLf + "【歯車と図の色】"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車１　： 　青 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　　（左歯面）　： 　シアン "
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　　（歯先面）　： 　赤 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車２　： 　緑"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　　（上下歯形）　： 　マゼンタ"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "【触線】"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車１触線　： 　青 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車２触線　： 　緑"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "【会線】"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　会線　： 　赤 "

            T = 図解析図.Instance.TextBox4
            ' Unlike the other legend entries, this one names a marker shape (赤二重丸), not a line
            ' colour.
            T.Text = T.Text + vbCrLf + "　回転角零の接触点　： 　赤二重丸"

        End If


        If 解析項目 = 26 Then

            T = 図解析図.Instance.TextBox4
            ' Code 26 writes its settings first, then a blank line, then a fixed legend. The
            ' analysis mode comes from RadioButton36, 30 or 6.
            T.Text = T.Text + vbCrLf + "【詳細設定】"

            If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　解析　： 　データ表示 "
            End If

            If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　解析　： 　データ作成"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　解析　： 　歯面表示 "
            End If

            ' The correction shape is printed only when RadioButton27 is checked. The "none" line
            ' below depends on RadioButton34 alone.
            If HomeDetailSettings2Form.Instance.RadioButton27.Checked = True Then
                ' These shapes are checked only when RadioButton27 is checked. If RadioButton27 is
                ' checked but none of RadioButton23, 26 or 38 is, no 歯形修正 line is written unless
                ' RadioButton34 is also checked.
                If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then
                    T = 図解析図.Instance.TextBox4
                    T.Text = T.Text + vbCrLf + "　歯形修正　： 　直線"
                End If

                If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then
                    T = 図解析図.Instance.TextBox4
                    T.Text = T.Text + vbCrLf + "　歯形修正　： 　円弧 "
                End If

                If HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then
                    T = 図解析図.Instance.TextBox4
                    T.Text = T.Text + vbCrLf + "　歯形修正　： 　直線+円弧 "
                End If

            End If

            If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　歯形修正　： 　無 "
            End If

            ' This blank line separates the settings from the colour legend below.
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf

            T = 図解析図.Instance.TextBox4
            ' This legend is fixed text like code 25's, but it has no left-face line and shows 接触点
            ' as 黒丸 instead of the 赤二重丸 marker.
            T.Text = T.Text + vbCrLf + "【歯車と図の色】"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車１　： 　青 "

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　　（歯先面）　： 　赤 "


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車２　： 　緑"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　　（上下歯形）　： 　マゼンタ"


            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車１触線　： 　青 "
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　歯車２触線　： 　緑"

            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　会線　： 　赤 "
            T = 図解析図.Instance.TextBox4
            T.Text = T.Text + vbCrLf + "　接触点　： 　黒丸"

        End If

        If 解析項目 = 34 Then

            T = 図解析図.Instance.TextBox4
            ' The heading is written even when neither RadioButton1 nor RadioButton2 on
            ' HomeDetailSettingsForm2 is checked.
            T.Text = T.Text + vbCrLf + "【詳細設定】"

            ' This reads HomeDetailSettingsForm2, a different form from HomeDetailSettings2Form.
            ' Here RadioButton2 gives 歯面１ and RadioButton1 gives 歯面２, so keep that pairing when
            ' editing.
            If HomeDetailSettingsForm2.Instance.RadioButton2.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択出力　： 　歯面１"
            End If

            If HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択出力　：　 歯面２"
            End If

        End If

        If 解析項目 = 36 Then

            T = 図解析図.Instance.TextBox4
            ' As with code 34, the heading is written even when neither RadioButton3 nor
            ' RadioButton4 is checked.
            T.Text = T.Text + vbCrLf + "【詳細設定】"

            ' For input, RadioButton4 gives 歯面１ and RadioButton3 gives 歯面２, on the same form as
            ' the output choice.
            If HomeDetailSettingsForm2.Instance.RadioButton4.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択入力　： 　歯面１"
            End If

            If HomeDetailSettingsForm2.Instance.RadioButton3.Checked = True Then
                T = 図解析図.Instance.TextBox4
                T.Text = T.Text + vbCrLf + "　選択入力　：　 歯面２"
            End If

        End If


        ' Control would reach End Sub anyway here, so no statement added after this line will run.
        Exit Sub

    End Sub

End Class
