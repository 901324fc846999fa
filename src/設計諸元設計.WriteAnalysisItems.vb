' Builds a plain-text summary of the current analysis setting and appends it to TextBox8 on the
' 図解析図 instance. WriteAnalysisItems reads an analysis code from element 5 of ホーム.Instance.解析設定 and
' writes a 【解析項目】 heading that names that analysis. It then adds a block chosen by the same code:
' a fixed colour legend for the drawing, or the checked states and numeric entries of controls on
' HomeDetailSettingsForm, HomeDetailSettings2Form and HomeDetailSettingsForm2. All of these forms
' are reached through their shared Instance members, so they must exist and hold the user's
' choices before the call. Text is only appended here and never cleared.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

#Region "設計諸元"

    ''' <summary>
    ''' Every write has the form Text += vbNewLine &amp; "...", so each entry starts on a new line
    ''' after whatever the box already holds, and a second call stacks a second listing under the
    ''' first. A code outside the handled set, such as 8, writes only the 【解析項目】 heading and a blank
    ''' line.
    ''' </summary>
    Public Sub WriteAnalysisItems()

        ' The assignment on the next line replaces this 61-element array, so the length that
        ' matters is that of 解析設定, which must have at least six elements for index 5 to be read.
        Dim LモジュールA(60) As Double          'A
        LモジュールA = ホーム.Instance.解析設定

        '解析項目表示
        Dim LI As Double = LモジュールA(5)        'Ｉ解析項目設定
        '解析項目表示
        図解析図.Instance.TextBox8.Text += vbNewLine & "【解析項目】"

        ' The code is a Double compared with exact equality, so the stored value must be a whole
        ' number to match. Each If is tested separately, but LI holds one value, so at most one
        ' heading line is written. For example, LI = 32 writes 外形 here and later the colour legend
        ' for gear 1, gear 2 and the reference rack.
        If LI = 32 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　外形 "
        End If

        If LI = 4 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　設計基準 "
        End If

        If LI = 6 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　歯面基準 "
        End If

        If LI = 3 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　歯面 "
        End If

        If LI = 5 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　会線 "
        End If

        If LI = 7 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　触線 "
        End If

        If LI = 10 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　速度 "
        End If
        ' Code 12 (すべり率) has no detail controls, and later gets only a fixed legend for both slip
        ' ratios and the 会線 line.
        If LI = 12 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　すべり率 "
        End If
        If LI = 21 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　曲率 "
        End If
        If LI = 24 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　歯あたり "
        End If
        If LI = 22 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　切り下げ "
        End If
        If LI = 25 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　クラウニング"
        End If
        If LI = 26 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　歯形修正"
        End If
        If LI = 34 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　データ出力 "
        End If

        ' The bare vbNewLine after this block leaves a blank line between the heading and the
        ' detail block that follows.
        If LI = 36 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "　解析項目　： 　データ入力 "
        End If
        図解析図.Instance.TextBox8.Text += vbNewLine

        '歯車と図の色
        If LI = 32 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【歯車と図の色】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１  ：　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車２　：　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　基準ラック　：　黒"
        End If

        '設計基準と図の色
        If LI = 4 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【設計基準と図の色】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　設計基準点　： 　黒 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　設計基準面　： 　マゼンタ"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車中心垂直線　： 　マゼンタ"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　ピッチ平面　： 　シアン"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　相対速度線　： 　青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　ピッチ円筒１　： 　青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　ピッチ円筒１母線　： 　青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　ピッチ円筒２　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　ピッチ円筒２母線　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　ピッチ円　： 　黒"
        End If

        '歯面基準と図の色
        If LI = 6 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【歯面基準と図の色】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　基礎平面１　： 　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯形接線　： 　青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　基礎円筒１　： 　青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　基礎円筒１母線　： 　青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　基礎平面２　： 　緑 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯形接線　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　基礎円筒２　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　基礎円筒２母線　： 　緑"
        End If

        '歯車と図の色及び歯面数
        If LI = 3 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【歯車と図の色】"

            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１　： 　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　（歯車１左歯面）　： 　シアン "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　（歯車１歯先面）　： 　赤 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車２　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　（歯車２上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１用基準ラック　： 　青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車２用基準ラック　： 　緑"

            '歯面数
            図解析図.Instance.TextBox8.Text += vbNewLine & "【歯面数】"

            ' For code 3, the tooth-surface count comes from three radio buttons tested one by
            ' one. If none is checked, the 【歯面数】 heading is written with nothing under it.
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then '単歯面

                図解析図.Instance.TextBox8.Text += vbNewLine & "　歯面数　： 　単歯面 "
                ' The width option from RadioButton4 and RadioButton5 is reported only in the
                ' single-surface case, because it is nested inside the RadioButton1 test.
                If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
                    図解析図.Instance.TextBox8.Text += vbNewLine & "　単歯面歯幅　： 　自由"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
                    図解析図.Instance.TextBox8.Text += vbNewLine & "　単歯面歯幅　：　 ピッチ歯幅"
                End If
            End If

            ' RadioButton2 (複歯面) and RadioButton3 (全歯面) have no further options.
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then '複歯面

                図解析図.Instance.TextBox8.Text += vbNewLine & "　歯面数　： 　複歯面"
            End If

            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then '全歯面

                図解析図.Instance.TextBox8.Text += vbNewLine & "　歯面数　： 　全歯面"
            End If

            '表示方法
            図解析図.Instance.TextBox8.Text += vbNewLine & "【表示方法】"
            ' The display method is always given a 【表示方法】 heading in the code 3 block. The line
            ' under it depends on which of RadioButton6, 7 or 8 is checked.
            If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　表示方法　： 　外形表示 "
            End If
            If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　表示方法　： 　面表示－方法１"
            End If
            If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　表示方法　：　 面表示－方法２"
            End If
        End If

        '会線
        If LI = 5 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【項目と図の色】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　会線　： 　赤 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　接触線　：　 青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　（同上接触線/左歯面）　：　 シアン"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　接触線軌跡面：青"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　（同上軌跡面/左歯面）　：　 シアン"
        End If

        '触線
        If LI = 7 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【歯車と図の色】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１　： 　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車２　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　基準ラック　： 　黒"
        End If


        '速度
        If LI = 10 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【詳細設定】"
            ' For the speed analysis (code 10), RadioButton9, RadioButton10 and RadioButton3
            ' select speed 1, speed 2 or relative speed. Because the Ifs are separate, their order
            ' sets the output order if more than one were checked.
            If HomeDetailSettings2Form.Instance.RadioButton9.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択速度　： 　速度１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton10.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択速度　： 　速度２"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択速度　：　 相対速度"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択場所　： 　設計基準点 "
            End If
            ' Only the 会線 location adds a count line. The 設計基準点 location writes just its name.
            If HomeDetailSettings2Form.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択場所　： 　会線"
                Dim NSO As Double = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox8.Text += vbNewLine & "　表示数　： 　表示数　= " & NSO + 1

            End If
            ' The speed factor is read from TextBox3 and written unconditionally, so this
            ' conversion can also throw. The curvature block reads its magnification from TextBox2
            ' instead.
            Dim KS As Double = HomeDetailSettings2Form.Instance.TextBox3.Text
            図解析図.Instance.TextBox8.Text += vbNewLine & "　表示倍率係数　： 　係数　= " & KS
        End If

        If LI = 12 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【すべり率】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　すべり率１　： 　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　すべり率２　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　"
            図解析図.Instance.TextBox8.Text += vbNewLine & "【会線】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　会線　： 　赤 "
        End If

        '曲率
        If LI = 21 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【詳細設定】"
            ' For the curvature analysis (code 21), RadioButton6, 5 and 4 select curvature 1,
            ' curvature 2 or relative curvature. RadioButton7 and 8 select the location, and the
            ' count line uses the same TextBox1 rule as the speed block.
            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択曲率　： 　曲率１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton5.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択曲率　： 　曲率２"
            End If
            If HomeDetailSettings2Form.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択曲率　：　 相対曲率"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択場所　： 　設計基準点 "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択場所　： 　会線"
                Dim NSO As Double = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox8.Text += vbNewLine & "　表示数　： 　表示数　= " & NSO + 1
            End If

            Dim KS As Double = HomeDetailSettings2Form.Instance.TextBox2.Text
            図解析図.Instance.TextBox8.Text += vbNewLine & "　表示倍率　： 　倍率　= " & KS

            '方向分割数等のコントロール
            Dim KH As Double = HomeDetailSettings2Form.Instance.TextBox4.Text
            ' KH is converted from TextBox4 before RadioButton11 is tested. A non-numeric TextBox4
            ' therefore throws even when the arbitrary-angle line would not be written.
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　方向選択/任意：角度＝" & KH
            End If

            '方向選択/0-360度：分割係数
            Dim KOS As Double = HomeDetailSettings2Form.Instance.TextBox5.Text   '方向選択：分割係数
            ' KOS is likewise converted from TextBox5 unconditionally. The 0-360 division line
            ' appears only when RadioButton12 is checked.
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "方向選択/0-360度：分割係数＝" & KOS
            End If
        End If

        '歯あたり
        If LI = 24 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【詳細設定】"
            ' The tooth-contact block (code 24) reuses TextBox1, TextBox4, TextBox5, RadioButton11
            ' and RadioButton12 from the curvature block. Its surface choice comes from
            ' RadioButton17 and 18, and its location from RadioButton15 and 16.
            If HomeDetailSettings2Form.Instance.RadioButton17.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択歯面　： 　歯面１ "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton18.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択歯面　： 　歯面２"
            End If

            If HomeDetailSettings2Form.Instance.RadioButton15.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択場所　： 　設計基準点 "
            End If
            If HomeDetailSettings2Form.Instance.RadioButton16.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択場所　： 　会線"
                Dim NSO As Double = HomeDetailSettings2Form.Instance.TextBox1.Text
                図解析図.Instance.TextBox8.Text += vbNewLine & "　表示数　： 　表示数　= " & NSO + 1
            End If

            ' ASUKI is read from TextBox8 on HomeDetailSettings2Form. That is a separate control
            ' from the output TextBox8 on 図解析図.
            Dim ASUKI As Double = HomeDetailSettings2Form.Instance.TextBox8.Text
            図解析図.Instance.TextBox8.Text += vbNewLine & "　設定すきま　： 　すきま　= " & ASUKI

            '方向分割数等のコントロール
            Dim KH As Double = HomeDetailSettings2Form.Instance.TextBox4.Text
            If HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　方向選択/任意：角度＝" & KH
            End If

            '方向選択/0-360度：分割係数
            Dim KOS As Double = HomeDetailSettings2Form.Instance.TextBox5.Text
            If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "方向選択/0-360度：分割係数＝" & KOS
            End If
        End If

        'アンダーカット
        If LI = 22 Then
            ' For code 22, the 【詳細設定】 heading and the width line are written only when
            ' RadioButton13 is checked. Otherwise the listing ends after the blank line that
            ' follows the heading.
            If HomeDetailSettings2Form.Instance.RadioButton13.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "【詳細設定】"
                ' TextBox7 is converted only inside this branch, so its content has no effect when
                ' RadioButton13 is unchecked.
                Dim HBH1 As Double = HomeDetailSettings2Form.Instance.TextBox7.Text '歯幅1
                図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１歯幅 　： 　" & HBH1

            End If
        End If

        'クラウニング
        If LI = 25 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【歯車と図の色】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１　： 　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　　（左歯面）　： 　シアン "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　　（歯先面）　： 　赤 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車２　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　　（上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox8.Text += vbNewLine & "【触線】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１触線　： 　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車２触線　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "【会線】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　会線　： 　赤 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　回転角零の接触点　： 　赤二重丸"
        End If

        '歯形修正
        If LI = 26 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【詳細設定】"
            ' For code 26, the data-display, data-creation and surface-display modes are each
            ' tested separately, and every checked one adds its own 解析 line.
            If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then '歯面データ表示
                図解析図.Instance.TextBox8.Text += vbNewLine & "　解析　： 　データ表示 "
            End If

            If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then '歯面データ作成
                図解析図.Instance.TextBox8.Text += vbNewLine & "　解析　： 　データ作成"
            End If

            ' RadioButton6 is the same control that selects curvature 1 in the code 21 block, so
            ' its state shows up in both listings.
            If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　解析　： 　歯面表示 "
            End If

            ' The modification shape (RadioButton23 straight, 26 arc, 38 straight plus arc) is
            ' reported only when RadioButton27 is checked.
            If HomeDetailSettings2Form.Instance.RadioButton27.Checked = True Then '歯形修正機能追加
                If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then
                    図解析図.Instance.TextBox8.Text += vbNewLine & "　歯形修正　： 　直線"
                End If
                If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then
                    図解析図.Instance.TextBox8.Text += vbNewLine & "　歯形修正　： 　円弧 "
                End If
                If HomeDetailSettings2Form.Instance.RadioButton38.Checked = True Then
                    図解析図.Instance.TextBox8.Text += vbNewLine & "　歯形修正　： 　直線+円弧 "
                End If
            End If

            ' RadioButton34 is tested outside the RadioButton27 nesting, so 無 can be written
            ' whatever RadioButton27 holds.
            If HomeDetailSettings2Form.Instance.RadioButton34.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　歯形修正　： 　無 "
            End If

            図解析図.Instance.TextBox8.Text += vbNewLine
            図解析図.Instance.TextBox8.Text += vbNewLine & "【歯車と図の色】"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１　： 　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　　（歯先面）　： 　赤 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車２　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　　（上下歯形）　： 　マゼンタ"

            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車１触線　： 　青 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　歯車２触線　： 　緑"
            図解析図.Instance.TextBox8.Text += vbNewLine & "　会線　： 　赤 "
            図解析図.Instance.TextBox8.Text += vbNewLine & "　接触点　： 　黒丸"
        End If

        'データ出力
        If LI = 34 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【詳細設定】"
            ' HomeDetailSettingsForm2 is a different class from HomeDetailSettings2Form. Here
            ' RadioButton2 maps to surface 1 and RadioButton1 to surface 2.
            If HomeDetailSettingsForm2.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択出力　： 　歯面１"
            End If
            If HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択出力　：　 歯面２"
            End If
        End If

        'データ入力
        If LI = 36 Then
            図解析図.Instance.TextBox8.Text += vbNewLine & "【詳細設定】"
            ' On the input side, RadioButton4 maps to surface 1 and RadioButton3 to surface 2. If
            ' neither is checked, only the 【詳細設定】 heading appears.
            If HomeDetailSettingsForm2.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択入力　： 　歯面１"
            End If
            If HomeDetailSettingsForm2.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox8.Text += vbNewLine & "　選択入力　：　 歯面２"
            End If

        End If

    End Sub

#End Region

End Class
