' Validates the design inputs on this form and, when they all pass, starts the basic-specification
' calculation. 基本諸元設計コントロール first checks the number of teeth in TextBox3. It then requires exactly
' three of CheckBox1–5 to be ticked, and range-checks only the inputs whose boxes are ticked. On a
' failure it clears the offending box, may write a bound into a candidate box, shows a message on
' 各種コーション表示 and stops. On success it calls 基本諸元設計, then may call 基本諸元設計Ⅱ while the caution form
' shows a please-wait text. Button2 hands off to 基本諸元設計確定コントロール.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox26–30 receive the upper-bound candidate for an input that was too large. For example,
    ''' TextBox30 receives 1000 for the shaft distance.
    ''' </summary>
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox30 As TextBox
    ''' <summary>
    ''' TextBox21–25 receive the lower-bound candidate for an input that was too small. For example,
    ''' TextBox25 receives 1 for the shaft distance.
    ''' </summary>
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox25 As TextBox
    ''' <summary>
    ''' TextBox4, 6, 7 and 8 are the inputs switched on by CheckBox1, 3, 4 and 5, and TextBox3 holds
    ''' the tooth count. CheckBox2 switches on TextBox5.
    ''' </summary>
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Label1 As Label

    ''' <summary>
    ''' Every failure path leaves the user a message and stops, so 基本諸元設計 only runs once every
    ''' ticked input has parsed and sits inside its range.
    ''' </summary>
    Public Sub 基本諸元設計コントロール()

        ' The tooth count is accepted from 5 to 200 inclusive. For example, 3 or 250 is rejected,
        ' while 5 and 200 pass.
        Dim 歯数範囲範囲A_下限 As Double = 5
        Dim 歯数範囲範囲A As Double = 200

        Dim 歯数 As Double
        Dim 軸間 As Double
        Dim 角速度比A As Double
        Dim 傾斜度 As Double
        Dim 計算基準位置 As Double
        Dim 歯直角モジュール As Double

        '----------------------------------
        '読み込み部分

        Dim 歯数_文字列 As String = Instance.TextBox3.Text

        ' Double.TryParse uses the current culture, so an empty box or full-width digits fail here
        ' and never reach the range test.
        If Double.TryParse(歯数_文字列, 歯数) Then
        Else
            Instance.TextBox3.Text = ""

            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を半角の数値で入力してください．"
            ' Stops before any checkbox or range work, so the candidate boxes keep whatever they
            ' showed earlier.
            Exit Sub

        End If


        '------------------------------------------------
        '（３）設計基準の選定 歯数の設定時のコーション
        '①歯数の設定が有効範囲を超える場合

        If 歯数 < 歯数範囲範囲A_下限 Then
            ' No Exit Sub is needed in the two out-of-range branches, because the whole remaining
            ' check sits in the final Else.
            Instance.Show()
            Instance.TextBox3.Text = ""

            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を有効範囲内で入力してください．"

        ElseIf 歯数 > 歯数範囲範囲A Then
            Instance.Show()
            Instance.TextBox3.Text = ""

            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を有効範囲内で入力してください．"

        Else
            '-----------------------------------------------------------
            '設計諸元の３に対する確定の処理の記載”2諸元のところで２カ所が
            'チェックされていない場合，「２諸元選定で２カ所チェックしてください」の表示

            Dim チェックボックス数 As Double
            ' Counts the ticked specification checkboxes. The count starts at 0 because the local
            ' is freshly declared on each call.
            If Instance.CheckBox1.Checked = True Then チェックボックス数 = チェックボックス数 + 1
            If Instance.CheckBox2.Checked = True Then チェックボックス数 = チェックボックス数 + 1
            If Instance.CheckBox3.Checked = True Then チェックボックス数 = チェックボックス数 + 1
            If Instance.CheckBox4.Checked = True Then チェックボックス数 = チェックボックス数 + 1
            If Instance.CheckBox5.Checked = True Then チェックボックス数 = チェックボックス数 + 1

            ' Exactly three ticks are required. Two or four ticks both show the caution and stop
            ' before anything is cleared or computed.
            If チェックボックス数 = 3 Then
            Else
                Instance.Show()

                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "２諸元選定で２カ所チェックしてください．"
                Exit Sub
            End If

            '---======================================================================================================
            Instance.TextBox25.Text = ""
            ' All ten candidate boxes are emptied first, so after a failure only the bound for the
            ' input that just failed is visible.
            Instance.TextBox30.Text = ""

            Instance.TextBox24.Text = ""
            Instance.TextBox29.Text = ""

            Instance.TextBox23.Text = ""
            Instance.TextBox28.Text = ""

            Instance.TextBox22.Text = ""
            Instance.TextBox27.Text = ""

            Instance.TextBox21.Text = ""
            Instance.TextBox26.Text = ""

            '---軸間-------------------------------------------------------------------
            If Instance.CheckBox1.Checked = True Then

                ' The distance is read only when CheckBox1 is ticked. Otherwise 軸間 stays 0 and is
                ' never tested.
                Dim 軸間_文字列 = Instance.TextBox4.Text

                If Double.TryParse(軸間_文字列, 軸間) Then
                Else
                    Instance.TextBox4.Text = ""

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "軸間距離を半角の数値で入力してください．"
                    Exit Sub

                End If

                '②軸間距離設定が有効範囲を超える場合
                If 軸間 < 1 Then
                    Instance.Show()
                    Instance.TextBox4.Text = ""

                    ' The Double is converted to text implicitly. For example, an input of 0.5
                    ' shows "1" here as the lowest accepted distance, and 1500 puts "1000" in
                    ' TextBox30.
                    Instance.TextBox25.Text = 1

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 軸間 > 1000 Then
                    Instance.Show()
                    Instance.TextBox4.Text = ""
                    Instance.TextBox30.Text = 1000

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力してください．"
                    Exit Sub
                End If

            End If
            '-角速度比------------------------------------------------------------------
            If Instance.CheckBox2.Checked = True Then

                ' Despite its name, 角速度比 is the lower bound of 0.05 for the ratio, and 角速度比_上限 is
                ' the upper bound of 20.
                Dim 角速度比 As Double = 0.05
                Dim 角速度比_上限 As Double = 20

                ' The ratio comes from TextBox5, which is checked only when CheckBox2 is ticked.
                Dim 角速度比A_文字列 = Instance.TextBox5.Text

                If Double.TryParse(角速度比A_文字列, 角速度比A) Then
                Else
                    Instance.TextBox5.Text = ""

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "角速度比を半角の数値で入力してください．"
                    Exit Sub

                End If

                '②角速度比設定が有効範囲を超える場合

                If 角速度比A < 角速度比 Then
                    Instance.Show()
                    Instance.TextBox5.Text = ""

                    ' Writes the lower bound 0.05 as a candidate. The upper-bound branch below
                    ' writes 20 into TextBox29 instead.
                    Instance.TextBox24.Text = 角速度比

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に回転比を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 角速度比A > 角速度比_上限 Then
                    Instance.Show()
                    Instance.TextBox5.Text = ""
                    Instance.TextBox29.Text = 角速度比_上限

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に回転比を有効範囲内で入力してください．"
                    Exit Sub
                End If

            End If
            '--設計基準基準面-----------------------------------------------------------------------
            If Instance.CheckBox3.Checked = True Then
                ' The reference-plane angle is accepted from 0 to 50. 設計基準基準面角度 is the upper
                ' limit, not the value being tested.
                Dim 設計基準基準面角度_下限 As Double = 0
                Dim 設計基準基準面角度 As Double = 50

                Dim 傾斜度_文字列 = Instance.TextBox6.Text

                If Double.TryParse(傾斜度_文字列, 傾斜度) Then
                Else
                    Instance.TextBox6.Text = ""

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "設計基準面の角度を半角の数値で入力してください．"

                    Exit Sub

                End If

                '②設計基準面の角度設定が有効範囲を超える場合

                If 傾斜度 < 設計基準基準面角度_下限 Then
                    Instance.Show()
                    Instance.TextBox6.Text = ""

                    ' A negative angle puts "0" in TextBox23, and an angle above 50 puts "50" in
                    ' TextBox28.
                    Instance.TextBox23.Text = 設計基準基準面角度_下限

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に基準面の傾きを有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 傾斜度 > 設計基準基準面角度 Then
                    Instance.Show()
                    Instance.TextBox6.Text = ""
                    Instance.TextBox28.Text = 設計基準基準面角度

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に基準面の傾きを有効範囲内で入力してください．"
                    Exit Sub
                End If

            End If
            '--設計基準点-----------------------------------------------------------------
            If Instance.CheckBox4.Checked = True Then
                ' The reference-point position is accepted from 0.1 to 600.
                Dim 計算基準位置_文字列 = Instance.TextBox7.Text

                If Double.TryParse(計算基準位置_文字列, 計算基準位置) Then
                Else
                    Instance.TextBox7.Text = ""

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "基準点の位置を半角の数値で入力してください．"
                    Exit Sub

                End If
                '②設計基準点の位置設定が有効範囲を超える場合
                If 計算基準位置 < 0.1 Then
                    Instance.Show()
                    Instance.TextBox7.Text = ""
                    ' For example, 0.05 clears TextBox7 and shows "0.1" in TextBox22, while 700
                    ' shows "600" in TextBox27.
                    Instance.TextBox22.Text = 0.1

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 計算基準位置 > 600 Then
                    Instance.Show()
                    Instance.TextBox7.Text = ""
                    Instance.TextBox27.Text = 600

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力してください．"
                    Exit Sub
                End If

            End If

            '--歯直角モジュール-----------------------------------------------------------------
            If Instance.CheckBox5.Checked = True Then
                ' The module is accepted from 0.001 to 300, with candidates going to TextBox21 and
                ' TextBox26.
                Dim 歯直角モジュール_文字列 = Instance.TextBox8.Text

                If Double.TryParse(歯直角モジュール_文字列, 歯直角モジュール) Then
                Else
                    Instance.TextBox8.Text = ""

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯直角モジュールを半角の数値で入力してください．"
                    Exit Sub

                End If

                '②歯直角モジュール設定が有効範囲を超える場合
                If 歯直角モジュール < 0.001 Then
                    Instance.Show()
                    Instance.TextBox8.Text = ""
                    ' The lower-bound candidate is written here. Both bounds are inclusive, so
                    ' 0.001 and 300 themselves pass.
                    Instance.TextBox21.Text = 0.001

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 歯直角モジュール > 300 Then
                    Instance.Show()
                    Instance.TextBox8.Text = ""
                    Instance.TextBox26.Text = 300

                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力してください．"
                    Exit Sub
                End If

            End If
            '--------------------------------------------------------------------------------
            Call Instance.基本諸元設計()

            '------------------------------------------FALSE-----------------------------------

            If ホーム.Instance.RadioButton24.Checked Then

                ' When RadioButton24 on ホーム is checked, any empty input among TextBox4–8 returns
                ' here. The next block needs at least one empty box to run, so with that radio
                ' button checked 基本諸元設計Ⅱ is never reached.
                If Instance.TextBox4.Text = "" Then
                    Return
                ElseIf Instance.TextBox5.Text = "" Then
                    Return
                ElseIf Instance.TextBox6.Text = "" Then
                    Return
                ElseIf Instance.TextBox7.Text = "" Then
                    Return
                ElseIf Instance.TextBox8.Text = "" Then
                    Return
                End If
            End If
            '------------------------------------------FALSE-----------------------------------
            If Instance.TextBox4.Text = "" OrElse
               Instance.TextBox5.Text = "" OrElse
               Instance.TextBox6.Text = "" OrElse
               Instance.TextBox7.Text = "" OrElse
               Instance.TextBox8.Text = "" Then

                ' Repaints the form before the longer calculation, so values written by 基本諸元設計
                ' appear while the wait message is up.
                Call Instance.Refresh()

                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "計算中です．お待ちください． "

                ' Runs only when at least one of TextBox4–8 is still empty after 基本諸元設計. The
                ' caution form is closed once it returns.
                Call Instance.基本諸元設計Ⅱ() '3つのチェックがあるので

                各種コーション表示.Close()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Passes the click straight to the confirmation routine on the shared instance, without
    ''' running the validation above.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Instance.基本諸元設計確定コントロール()
    End Sub


End Class
