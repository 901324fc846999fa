Imports System.Math
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box holds one checked field: 18 and 17 are assembly errors 1 and 2, 14 and 13 are
    ''' machining errors 1 and 2, 16 and 15 are shift coefficients 1 and 2, 9 and 12 are backlash 1
    ''' and 2, and 11 and 10 are face widths 1 and 2. TextBox55 receives a result. The method
    ''' reaches every box through Instance, not Me.
    ''' </summary>
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox15 As TextBox

    ''' <summary>
    ''' Checks the basic design fields in a fixed order and stops at the first bad one. That field
    ''' is cleared, a caution naming it is shown, and no later field is checked. The dependent
    ''' screens and the four result boxes are updated only when every field passes.
    ''' </summary>
    Sub 基本諸元設計確定コントロール()
        ' 諸元入力値 holds the raw text and 諸元代入値 the parsed number. Every field reuses both in turn,
        ' so a value needed later must be copied out right after its parse, as 歯直角モジュール and the
        ' named gear variables are. 諸元最小値 and 諸元最大値 are also reassigned just before each field's
        ' checks. If a check were moved above its bound's assignment, it would compare against the
        ' previous field's bound.
        Dim 諸元入力値 As String, 諸元最小値, 諸元最大値, 諸元代入値 As Double
        ' 軸間距離, 角速度比 and 設計基準点 are filled only at the end, from the text boxes. 歯直角モジュール instead
        ' keeps the value parsed during the checks and is not read back from TextBox8.
        Dim 軸間距離, 角速度比, 設計基準点, 歯直角モジュール As Double

        '1-1   歯数は5.0から200
        諸元最小値 = 5.0#
        諸元最大値 = 200

        諸元入力値 = Instance.TextBox3.Text
        ' TryParse follows the current culture, so an empty box, full-width digits or a different
        ' decimal mark fail here and the entry is cleared.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            ' A parse failure does not call Instance.Show(), unlike the range failures below.
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を半角の数値で入力し再設計してください．"
            ' Exit Sub leaves every later field unchecked and skips the refresh calls. The four
            ' result boxes keep their previous text.
            Exit Sub
        End If
        ' Bounds are inclusive because only values strictly outside them are rejected, so exactly
        ' 5 or 200 passes.
        If 諸元代入値 < 諸元最小値 Then
            ' A range failure shows this form as well as the caution form. A parse failure shows
            ' only the caution form.
            Instance.Show()
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を有効範囲内で入力し再設計してください．"
            Exit Sub
        End If
        If 諸元最大値 < 諸元代入値 Then
            Instance.Show()
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を有効範囲内で入力し再設計してください．"
            Exit Sub
        End If

        ' c1 starts at 0 and counts how many of CheckBox1 to CheckBox5 are ticked.
        Dim c1 As Double
        ' With 1, 3 and 5 ticked, c1 ends at 3 and the choice stands. With 1, 2, 3 and 4 ticked it
        ' reaches 4, so the block below resets the boxes to 1, 2 and 3.
        If Instance.CheckBox1.Checked Then
            c1 = 1
        End If
        If Instance.CheckBox2.Checked Then
            c1 = c1 + 1
        End If
        If Instance.CheckBox3.Checked Then
            c1 = c1 + 1
        End If
        If Instance.CheckBox4.Checked Then
            c1 = c1 + 1
        End If
        If Instance.CheckBox5.Checked Then
            c1 = c1 + 1
        End If
        ' Exactly three ticked boxes keep the user's choice. Any other count, including zero,
        ' resets to 1, 2 and 3 ticked and 4 and 5 cleared, with no caution, and checking goes on.
        If c1 = 3 Then
        Else
            ' Assigning Checked raises CheckedChanged only on a box whose state actually changes.
            ' A reset from 1 and 4 ticked therefore fires it on CheckBox2, CheckBox3 and CheckBox4
            ' only.
            Instance.CheckBox1.Checked() = True
            Instance.CheckBox2.Checked() = True
            Instance.CheckBox3.Checked() = True
            Instance.CheckBox4.Checked() = False
            Instance.CheckBox5.Checked() = False
        End If

        '2-2   軸間距離は1.0から1000
        諸元入力値 = Instance.TextBox4.Text
        ' Like the tooth count, each field below runs parse, lower bound and upper bound in that
        ' order. The first failure exits, so at most one caution appears per call.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox4.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間距離を半角の数値で入力し再設計してください．"
            Exit Sub
        End If
        諸元最小値 = 1
        If 諸元代入値 < 諸元最小値 Then
            Instance.Show()
            Instance.TextBox4.Text = ""
            ' Only this field and the next four fill a candidate box. The face width, backlash,
            ' shift and error fields just clear the entry.
            Instance.TextBox25.Text = 諸元最小値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力し再設計してください．"
            Exit Sub
        End If
        諸元最大値 = 1000
        If 諸元最大値 < 諸元代入値 Then
            Instance.Show()
            Instance.TextBox4.Text = ""
            ' The violated bound is written as text, so an entry of 1500 leaves TextBox30 showing
            ' 1000. This method never clears the candidate boxes, so a candidate from an earlier
            ' call stays until other code replaces it.
            Instance.TextBox30.Text = 諸元最大値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力しし再設計てください．"
            Exit Sub
        End If

        '2-3   角速度比は0.05から20.0
        諸元入力値 = Instance.TextBox5.Text
        ' The ratio is later used twice as a divisor for TextBox55. Its lower bound of 0.05
        ' rejects zero and every negative ratio.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "角速度比を半角の数値で入力しし再設計てください．"
            Exit Sub
        End If
        諸元最小値 = 0.05
        If 諸元代入値 < 諸元最小値 Then
            Instance.Show()
            Instance.TextBox5.Text = ""
            ' The candidate pairs run lower then upper: centre distance 25 and 30, ratio 24 and
            ' 29, reference plane angle 23 and 28, x01 22 and 27, module 21 and 26. The bound
            ' becomes text in the current culture, so a comma-decimal culture shows 0,05 here.
            Instance.TextBox24.Text = 諸元最小値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に回転比を有効範囲内で入力し再設計してください．"
            Exit Sub
        End If
        諸元最大値 = 20.0
        ' A ratio of 20 passes, while 20.01 is cleared and 20 is offered in TextBox29.
        If 諸元最大値 < 諸元代入値 Then
            Instance.Show()
            Instance.TextBox5.Text = ""
            Instance.TextBox29.Text = 諸元最大値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に回転比を有効範囲内で入力し再設計してください．"
            Exit Sub
        End If

        '2-4   設計基準面の傾き角度φ0は0.0から50
        諸元入力値 = Instance.TextBox6.Text
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox6.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "設計基準面の角度を半角の数値で入力し再設計してください．"
            Exit Sub
        End If
        諸元最小値 = 0.0
        ' Zero is allowed because 0 is not below 0.0. An angle of -0.1 fails and 0 is written to
        ' TextBox23.
        If 諸元代入値 < 諸元最小値 Then
            Instance.Show()
            Instance.TextBox6.Text = ""
            Instance.TextBox23.Text = 諸元最小値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に基準面の傾きを有効範囲内で入力し再設計してください．"
            Exit Sub
        End If
        諸元最大値 = 50
        ' Angles up to 50 pass. An entry of 50.5 is cleared and 50 is written to TextBox28.
        If 諸元最大値 < 諸元代入値 Then
            Instance.Show()
            Instance.TextBox6.Text = ""
            Instance.TextBox28.Text = 諸元最大値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に基準面の傾きを有効範囲内で入力し再設計してください．"
            Exit Sub
        End If

        '2-5   設計基準点x01は0.1から600
        諸元入力値 = Instance.TextBox7.Text
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "基準点の位置を半角の数値で入力し再設計してください．"
            Exit Sub
        End If
        諸元最小値 = 0.1
        ' An x01 of 0.05 is below 0.1, so it is cleared and 0.1 is offered in TextBox22. An x01 of
        ' 601 would put 600 in TextBox27.
        If 諸元代入値 < 諸元最小値 Then
            Instance.Show()
            Instance.TextBox7.Text = ""
            Instance.TextBox22.Text = 諸元最小値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力し再設計してください．"
            Exit Sub
        End If
        諸元最大値 = 600
        If 諸元最大値 < 諸元代入値 Then
            Instance.Show()
            Instance.TextBox7.Text = ""
            Instance.TextBox27.Text = 諸元最大値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力し再設計してください．"
            Exit Sub
        End If

        '2-6   歯直角モジュールは0.001から300
        諸元入力値 = Instance.TextBox8.Text
        ' The module's parsed value is kept before its range checks. A failing check exits and
        ' discards it, so any value that reaches the formulas has passed both checks.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox8.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯直角モジュールを半角の数値で入力し再設計してください．"
            Exit Sub
        End If
        歯直角モジュール = 諸元代入値
        諸元最小値 = 0.001
        If 諸元代入値 < 諸元最小値 Then
            Instance.Show()
            Instance.TextBox8.Text = ""
            Instance.TextBox21.Text = 諸元最小値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力し再設計してください．"
            Exit Sub
        End If
        諸元最大値 = 300.0
        ' A module of 300 passes. An entry of 300.1 is cleared and 300 is offered in TextBox26.
        If 諸元最大値 < 諸元代入値 Then
            Instance.Show()
            Instance.TextBox8.Text = ""
            Instance.TextBox26.Text = 諸元最大値
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力し再設計してください．"
            Exit Sub
        End If

        '2-8   歯車１の歯幅は0.01から2000
        Dim 歯幅最小値 As Double
        歯幅最小値 = 0.01
        Dim 歯幅最大値 As Double
        歯幅最大値 = 2000.0
        Dim 歯車１の歯幅, 歯車２の歯幅 As Double

        '2-8   歯車１の歯幅は0.01から2000
        諸元入力値 = Instance.TextBox11.Text
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox11.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１歯幅を半角の数値で入力してください．"
            Exit Sub
        End If
        歯車１の歯幅 = 諸元代入値

        ' The width bounds are written as literals here, and 0.01 and 2000 themselves pass. A
        ' width of 0.009 is cleared with no candidate offered.
        If 歯車１の歯幅 < 0.01 Then
            Instance.Show()
            Instance.TextBox11.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１歯幅を有効範囲内で入力してください．"
            Exit Sub
        End If

        If 歯車１の歯幅 > 2000 Then
            Instance.Show()
            Instance.TextBox11.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１歯幅を有効範囲内で入力してください．"
            Exit Sub
        End If

        '2-9   歯車２の歯幅は0.01から2000
        諸元入力値 = Instance.TextBox10.Text
        ' Gear 2's width in TextBox10 is checked after gear 1's in TextBox11, so a bad gear 1
        ' width stops the call before gear 2's entry is looked at.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox10.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２歯幅を半角の数値で入力してください．"
            Exit Sub
        End If
        歯車２の歯幅 = 諸元代入値

        If 歯車２の歯幅 < 0.01 Then
            Instance.Show()
            Instance.TextBox10.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２歯幅を有効範囲内で入力してください．"
            Exit Sub
        End If

        If 歯車２の歯幅 > 2000 Then
            Instance.Show()
            Instance.TextBox10.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２歯幅を有効範囲内で入力してください．"
            Exit Sub
        End If

        '2-10   歯車１のバックラッシュ量１は-0.5から0.5
        Dim バックラッシュ1最小値 As Double
        バックラッシュ1最小値 = -0.5
        Dim バックラッシュ1最大値 As Double
        バックラッシュ1最大値 = 0.5
        Dim 歯車１バックラッシュ量１, 歯車２バックラッシュ量２ As Double

        '10-1   歯車１バックラッシュ量１は-0.5から0.5
        諸元入力値 = Instance.TextBox9.Text
        ' Backlash 1 comes from TextBox9 and backlash 2 from TextBox12. Both accept -0.5 to 0.5
        ' inclusive, so a negative amount such as -0.2 passes.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１バックラッシュ量１を半角の数値で入力し再設計してください．"
            Exit Sub
        End If
        歯車１バックラッシュ量１ = 諸元代入値
        If 歯車１バックラッシュ量１ < バックラッシュ1最小値 Then
            Instance.Show()
            Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１バックラッシュ量１を有効範囲内で入力してください．"
            Exit Sub
        End If
        If バックラッシュ1最大値 < 歯車１バックラッシュ量１ Then
            Instance.Show()
            Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１バックラッシュ量１を有効範囲内で入力してください．"
            Exit Sub
        End If

        '10-2   歯車２バックラッシュ量２は-0.5から0.5
        Dim バックラッシュ2最小値 As Double
        バックラッシュ2最小値 = -0.5
        Dim バックラッシュ2最大値 As Double
        バックラッシュ2最大値 = 0.5
        諸元入力値 = Instance.TextBox12.Text
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox12.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２バックラッシュ量２を半角の数値で入力してください．"
            Exit Sub
        End If
        歯車２バックラッシュ量２ = 諸元代入値
        If 歯車２バックラッシュ量２ < バックラッシュ2最小値 Then
            Instance.Show()
            Instance.TextBox12.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２バックラッシュ量２を有効範囲内で入力してください．"
            Exit Sub
        End If
        If バックラッシュ2最大値 < 歯車２バックラッシュ量２ Then
            Instance.Show()
            Instance.TextBox12.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２バックラッシュ量２を有効範囲内で入力してください．"
            Exit Sub
        End If

        '2-11   歯車１の転位係数は-1.0から1.0
        Dim 歯車１転位係数AA As Double
        歯車１転位係数AA = -1.0
        Dim 歯車１転位係数BB As Double
        歯車１転位係数BB = 1.0
        Dim 歯車１転位係数, 歯車２転位係数 As Double

        '2-10   歯車１転位係数は-1.0から1.0
        諸元入力値 = Instance.TextBox16.Text
        ' The values checked here are not the ones the formulas use. The formulas take TextBox16
        ' and TextBox15 again after the refresh calls.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox16.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１転位係数を半角の数値で入力してください．"
            Exit Sub
        End If
        歯車１転位係数 = 諸元代入値
        If 歯車１転位係数 < 歯車１転位係数AA Then
            Instance.Show()
            Instance.TextBox16.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１転位係数を有効範囲内で入力してください．"
            Exit Sub
        End If
        If 歯車１転位係数BB < 歯車１転位係数 Then
            Instance.Show()
            Instance.TextBox16.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車１転位係数を有効範囲内で入力してください．"
            Exit Sub
        End If

        '2-12   歯車２の転位係数は-1.0から1.0
        Dim 歯車２転位係数AA As Double
        歯車２転位係数AA = -1.0
        Dim 歯車２転位係数BB As Double
        歯車２転位係数BB = 1.0
        諸元入力値 = Instance.TextBox15.Text
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox15.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２転位係数を半角の数値で入力してください．"
            Exit Sub
        End If
        歯車２転位係数 = 諸元代入値
        If 歯車２転位係数 < 歯車２転位係数AA Then
            Instance.Show()
            Instance.TextBox15.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２転位係数を有効範囲内で入力してください．"
            Exit Sub
        End If
        If 歯車２転位係数BB < 歯車２転位係数 Then
            Instance.Show()
            Instance.TextBox15.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２転位係数を有効範囲内で入力してください．"
            Exit Sub
        End If

        '2-16   軸間加工誤差１は-0.3から0.3
        Dim 軸間加工誤差１AA As Double
        軸間加工誤差１AA = -0.3
        Dim 軸間加工誤差１BB As Double
        軸間加工誤差１BB = 0.3
        Dim 軸間加工誤差１, 軸間加工誤差２ As Double

        '2-16   軸間加工誤差１は-0.3から0.3
        諸元入力値 = Instance.TextBox14.Text
        ' Machining error 1 is in TextBox14 and error 2 in TextBox13, both limited to -0.3 to 0.3.
        ' In the formulas each is multiplied by the module.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox14.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間加工誤差１を半角の数値で入力してください．"
            Exit Sub
        End If

        軸間加工誤差１ = 諸元代入値

        If 軸間加工誤差１ < 軸間加工誤差１AA Then
            Instance.Show()
            Instance.TextBox14.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間加工誤差１を有効範囲内で入力してください．"
            Exit Sub
        End If

        If 軸間加工誤差１BB < 軸間加工誤差１ Then
            Instance.Show()
            Instance.TextBox14.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間加工誤差１を有効範囲内で入力してください．"
            Exit Sub
        End If

        '2-17   軸間加工誤差２は-0.3から0.3
        Dim 軸間加工誤差２AA As Double
        軸間加工誤差２AA = -0.3
        Dim 軸間加工誤差２BB As Double
        軸間加工誤差２BB = 0.3
        諸元入力値 = Instance.TextBox13.Text
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox13.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間加工誤差２を半角の数値で入力してください．"
            Exit Sub
        End If
        軸間加工誤差２ = 諸元代入値
        If 軸間加工誤差２ < 軸間加工誤差２AA Then
            Instance.Show()
            Instance.TextBox13.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間加工誤差２を有効範囲内で入力してください．"
            Exit Sub
        End If
        If 軸間加工誤差２BB < 軸間加工誤差２ Then
            Instance.Show()
            Instance.TextBox13.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間加工誤差２を有効範囲内で入力してください．"
            Exit Sub
        End If


        '2-20   軸間組立誤差１は-1.0から1.0
        Dim 軸間組立誤差１AA As Double
        軸間組立誤差１AA = -1.0
        Dim 軸間組立誤差１BB As Double
        軸間組立誤差１BB = 1.0
        Dim 軸間組立誤差１, 軸間組立誤差２ As Double

        '2-20   軸間組立誤差１は-1.0から1.0
        諸元入力値 = Instance.TextBox18.Text
        ' The assembly errors use the wider range of -1.0 to 1.0. They enter the first result as
        ' they are, with no module factor.
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox18.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間組立誤差１を半角の数値で入力してください．"
            Exit Sub
        End If

        軸間組立誤差１ = 諸元代入値

        If 軸間組立誤差１ < 軸間組立誤差１AA Then
            Instance.Show()
            Instance.TextBox18.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間組立誤差１を有効範囲内で入力してください．"
            Exit Sub
        End If

        If 軸間組立誤差１BB < 軸間組立誤差１ Then
            Instance.Show()
            Instance.TextBox18.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間組立誤差１を有効範囲内で入力してください．"
            Exit Sub
        End If

        '2-20   軸間組立誤差２は-1.0から1.0
        Dim 軸間組立誤差２AA As Double
        軸間組立誤差２AA = -1.0
        Dim 軸間組立誤差２BB As Double
        軸間組立誤差２BB = 1.0
        諸元入力値 = Instance.TextBox17.Text
        If Double.TryParse(諸元入力値, 諸元代入値) Then
        Else
            Instance.TextBox17.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間組立誤差２を半角の数値で入力してください．"
            Exit Sub
        End If
        軸間組立誤差２ = 諸元代入値
        If 軸間組立誤差２ < 軸間組立誤差２AA Then
            Instance.Show()
            Instance.TextBox17.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間組立誤差２を有効範囲内で入力してください．"
            Exit Sub
        End If
        If 軸間組立誤差２BB < 軸間組立誤差２ Then
            Instance.Show()
            Instance.TextBox17.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間組立誤差２を有効範囲内で入力してください．"
            Exit Sub
        End If


        ' Reached only after every field has passed. Along the way RadioButton2 is cleared for
        ' 変数範囲 and CalculateVariableRange, set for 諸元コントロール, and cleared again before 米印入力. Keep
        ' that sequence if these calls are moved.
        Call Instance.基本諸元表示()
        設計諸元設計.Instance.主要諸元コントロール()
        '範囲外Ａ算出
        設計各種.Instance.RadioButton2.Checked() = False
        Call 設計各種.Instance.変数範囲()
        Call 設計各種.Instance.CalculateVariableRange()
        設計各種.Instance.RadioButton2.Checked() = True
        設計諸元設計.Instance.諸元コントロール()

        設計各種.Instance.RadioButton2.Checked = False
        ' The fields are read back from their text boxes after this call, so the formulas below
        ' use the box contents as they stand once the refresh calls have run.
        Call HomeDetailSettingsForm.Instance.米印入力()


        '      *************　歯厚範囲と面圧範囲の円周ピッチ換算 **********
        Dim π, 基礎円周ピッチＰb0, バックラッシュ量ｂ0, バックラッシュ量ｃ0, 歯数２の合計 As Double

        π = PI


        軸間距離 = Instance.TextBox4.Text
        角速度比 = Instance.TextBox5.Text
        設計基準点 = Instance.TextBox7.Text
        歯車１転位係数 = Instance.TextBox16.Text
        歯車２転位係数 = Instance.TextBox15.Text
        軸間加工誤差１ = Instance.TextBox14.Text
        軸間加工誤差２ = Instance.TextBox13.Text
        軸間組立誤差１ = Instance.TextBox18.Text
        軸間組立誤差２ = Instance.TextBox17.Text

        基礎円周ピッチＰb0 = 軸間距離 + (歯車１転位係数 * 歯直角モジュール + 軸間加工誤差１ * 歯直角モジュール + 軸間組立誤差１) + (歯車２転位係数 * 歯直角モジュール + 軸間加工誤差２ * 歯直角モジュール + 軸間組立誤差２)

        バックラッシュ量ｂ0 = 基礎円周ピッチＰb0 / 角速度比 / (1 + 1 / 角速度比)
        バックラッシュ量ｃ0 = (設計基準点 + (1 + 歯車１転位係数 + 軸間加工誤差１) * 歯直角モジュール) * 2.0#
        歯数２の合計 = (軸間距離 - 設計基準点 + (1 + 歯車２転位係数 + 軸間加工誤差２) * 歯直角モジュール) * 2.0#



        '********  歯厚結果の小数点以下数字桁数の制御 **********
        Dim 桁, 整数部,
                  D As Double
        ' Scaling by 1e6 keeps six decimals. For example, 123.4567896 becomes 123456789.6, Int
        ' gives 123456789, the remainder 0.6 rounds it up to 123456790, and the result is
        ' 123.45679.
        D = 1000000.0#

        桁 = 基礎円周ピッチＰb0
        桁 = 桁 * D
        整数部 = Int(桁)
        ' The test is strictly greater, so a remainder of exactly 0.5 is dropped. Int rounds
        ' toward negative infinity, so -0.0000004 becomes -0.4, Int gives -1, the remainder is
        ' 0.6, and the result is 0.
        If (桁 - 整数部) > 0.5 Then
            整数部 = 整数部 + 1.0#
        End If
        桁 = 整数部 / D : 基礎円周ピッチＰb0 = 桁

        桁 = バックラッシュ量ｂ0
        桁 = 桁 * D
        整数部 = Int(桁)
        ' With Pb0 = 100 and ratio 2, b0 is 100 / 2 / 1.5 = 33.3333333…. Scaled, that is
        ' 33333333.33, and the remainder 0.33 is not over 0.5, so the stored value is 33.333333.
        If (桁 - 整数部) > 0.5 Then
            整数部 = 整数部 + 1.0#
        End If
        桁 = 整数部 / D : バックラッシュ量ｂ0 = 桁

        桁 = バックラッシュ量ｃ0
        桁 = 桁 * D
        整数部 = Int(桁)
        ' With x01 and module at whole or half values, c0 is often exact. For example, 84 scales
        ' to 84000000 with no remainder and stays 84.
        If (桁 - 整数部) > 0.5 Then
            整数部 = 整数部 + 1.0#
        End If
        桁 = 整数部 / D : バックラッシュ量ｃ0 = 桁

        桁 = 歯数２の合計
        桁 = 桁 * D
        整数部 = Int(桁)
        ' When x01 exceeds the centre distance this value can be negative. For example,
        ' -124.0000007 scales to about -124000000.7, Int gives -124000001, the remainder 0.3 is
        ' kept as it is, and the result is -124.000001.
        If (桁 - 整数部) > 0.5 Then
            整数部 = 整数部 + 1.0#
        End If
        桁 = 整数部 / D : 歯数２の合計 = 桁

        ' TextBox58 gets the centre distance plus both shifts and machining errors times the
        ' module plus both assembly errors. TextBox55 gets that value divided by the ratio and by
        ' (1 + 1/ratio), which equals it divided by (ratio + 1). TextBox53 gets 2 × (x01 + (1 +
        ' shift1 + error1) × module). TextBox52 gets 2 × (centre distance − x01 + (1 + shift2 +
        ' error2) × module), using the unadjusted centre distance. For example, with centre
        ' distance 100, ratio 3, module 2, x01 40 and all shifts and errors 0, the boxes show 100,
        ' 25, 84 and 124. Each Double is turned into text in the current culture.
        Instance.TextBox58.Text = 基礎円周ピッチＰb0
        ' Each box receives a Double through implicit conversion to text, so a whole result such
        ' as 25 shows with no decimal part.
        Instance.TextBox55.Text = バックラッシュ量ｂ0
        ' With x01 40, module 2, and shift and error both 0, this is 2 × (40 + 1 × 2) = 84.
        ' Raising shift1 to 0.5 gives 2 × (40 + 1.5 × 2) = 86.
        Instance.TextBox53.Text = バックラッシュ量ｃ0
        ' With the same setup this is 2 × (100 − 40 + 2) = 124. x01 is subtracted here, so raising
        ' it by 1 lowers this box by 2 and raises TextBox53 by 2.
        Instance.TextBox52.Text = 歯数２の合計
    End Sub
End Class
