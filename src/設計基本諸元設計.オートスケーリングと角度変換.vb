' Scales a set of gear design values so that the center distance matches a new target. It also
' converts angles between decimal degrees and degree-minute-second form, working through text
' boxes reached via Instance. The scaling handler multiplies every length by the ratio of the new
' center distance to the old one and range-checks each result. Only when every check passes does
' it write the results back and call 基本諸元設計コントロール. The two angle handlers are inverses: one splits
' TextBox36 into TextBox48, 50 and 51, and the other joins those back into TextBox36, rounded to
' three decimals. Any parse or range failure clears the offending box, shows 各種コーション表示 with a
' message and returns before any result is written.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox48, TextBox50 and TextBox51 carry the degrees, minutes and seconds for the two angle
    ''' conversion handlers.
    ''' </summary>
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox36 holds the decimal-degree value that one angle handler reads and the other writes.
    ''' </summary>
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox35 holds the new center distance that drives the rescaling in Button26_Click.
    ''' </summary>
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Rescales the design to the center distance typed in TextBox35, which must lie between 1 and
    ''' 1000 inclusive.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim s() As Double
        Dim B2 As Double
        Dim a As Double

        ' Non-numeric input is cleared, and the caution message asks for half-width digits.
        If Double.TryParse(Instance.TextBox35.Text, a) = False Then
            Instance.TextBox35.Text = ""
            Call 各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸間距離を半角の数値で入力してください．"
            Exit Sub
        Else
            If a < 1 Then
                Instance.Show()
                Instance.TextBox35.Text = ""
                Call 各種コーション表示.Show()
                各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力し再設計してください．"
                Exit Sub
            ElseIf 1000 < a Then
                Instance.Show()
                Instance.TextBox35.Text = ""
                Call 各種コーション表示.Show()
                各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力しし再設計てください．"
                Exit Sub
            Else
                Dim b1 As Double

                Dim bb2 As Double
                Dim c As Double
                Dim d1 As Double
                Dim h1 As Double
                Dim h2 As Double
                Dim da As Double
                Dim bb2d1 As Double
                Dim bb2d2 As Double
                ' All five current design values must parse before any scaling happens, so a
                ' single failure aborts with every box unchanged.
                If Not (Double.TryParse(Instance.TextBox4.Text, B2) AndAlso Double.TryParse(Instance.TextBox7.Text, c) AndAlso Double.TryParse(Instance.TextBox8.Text, bb2) AndAlso Double.TryParse(Instance.TextBox11.Text, bb2d1) AndAlso Double.TryParse(Instance.TextBox10.Text, bb2d2)) Then
                    Instance.Show()
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "設計諸元を半角の数値で入力してください．"
                    Exit Sub
                End If

                ' da is the ratio of the new center distance to the old one, and applying it to
                ' every length keeps the design's proportions. Example: a=200 and B2=100 give
                ' da=2, so c=30 becomes 60, bb2=2 becomes 4, and widths 20 and 25 become 40 and
                ' 50.
                da = a / B2
                B2 = da * B2
                c = da * c
                bb2 = da * bb2
                bb2d1 = da * bb2d1
                bb2d2 = da * bb2d2
                b1 = B2
                d1 = c
                h1 = bb2d1
                h2 = bb2d2
                ' Checks run in this order and stop at the first failure. For the first three
                ' quantities, the violated bound is also written to a companion box (TextBox25,
                ' 30, 22, 27, 21 or 26), while the width checks fill none. Because da times B2
                ' equals a, b1 repeats the earlier 1 to 1000 test on a.
                If b1 < 1 Then
                    Instance.Show()
                    Instance.TextBox4.Text = ""
                    Instance.TextBox25.Text = 1
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力し再設計してください．"
                    Exit Sub
                ElseIf 1000 < b1 Then
                    Instance.Show()
                    Instance.TextBox4.Text = ""
                    Instance.TextBox30.Text = 1000
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力しし再設計てください．"
                    Exit Sub
                ElseIf d1 < 0.1 Then
                    Instance.Show()
                    Instance.TextBox7.Text = ""
                    Instance.TextBox22.Text = 0.1
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力し再設計してください．"
                    Exit Sub
                ElseIf 600 < d1 Then
                    Instance.Show()
                    Instance.TextBox7.Text = ""
                    Instance.TextBox27.Text = 600
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力し再設計してください．"
                    Exit Sub
                ElseIf bb2 < 0.001 Then
                    Instance.Show()
                    Instance.TextBox8.Text = ""
                    Instance.TextBox21.Text = 0.001
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力し再設計してください．"
                    Exit Sub
                ElseIf 300 < bb2 Then
                    Instance.Show()
                    Instance.TextBox8.Text = ""
                    Instance.TextBox26.Text = 300
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力し再設計してください．"
                    Exit Sub
                ElseIf h1 < 0.001 Then
                    Instance.Show()
                    Instance.TextBox11.Text = ""
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯車１歯幅を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 2000 < h1 Then
                    Instance.Show()
                    Instance.TextBox11.Text = ""
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯車１歯幅を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf h2 < 0.01 Then
                    Instance.Show()
                    Instance.TextBox10.Text = ""
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯車２歯幅を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 2000 < h2 Then
                    Instance.Show()
                    Instance.TextBox10.Text = ""
                    Call 各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯車２歯幅を有効範囲内で入力してください．"
                    Exit Sub
                Else
                    ' Scaled values reach the boxes only after every check passes, so a failed
                    ' check leaves the old entries in place apart from the one it cleared.
                    Instance.TextBox4.Text = b1
                    Instance.TextBox7.Text = d1
                    Instance.TextBox8.Text = bb2
                    Instance.TextBox11.Text = h1
                    Instance.TextBox10.Text = h2
                    Instance.BringToFront()

                    ReDim s(30) : Call Instance.基本諸元設計コントロール()

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Splits the decimal degrees in TextBox36 into whole degrees, minutes and seconds by flooring
    ''' with Int and carrying each fractional part as 60ths. Example: d=12.345 gives angle 12,
    ''' f=20.7, m=20 and s about 42. Seconds are truncated rather than rounded, so floating-point
    ''' error can show 41. Int rounds down for negatives, so -1.5 gives -2 degrees and 30 minutes.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim angle As Double
        Dim dd As Double
        Dim m As Double
        Dim f As Double
        Dim s As Double
        Dim d As Double

        If Double.TryParse(Instance.TextBox36.Text, d) = False Then
            Instance.TextBox36.Text = ""
            Call 各種コーション表示.Show()
            各種コーション表示.Label1.Text = "度を半角の数値で入力してください．"
            Exit Sub
        Else

            angle = Int(d)
            f = 60 * (d - angle)
            m = Int(f)
            s = 60 * (f - m)
            dd = Int(s)

            Instance.TextBox48.Text = angle
            Instance.TextBox50.Text = m
            Instance.TextBox51.Text = dd

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Joins degrees, minutes and seconds into decimal degrees. Each box is parsed separately, so
    ''' the message names the field that failed.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim angle As Double
        If Double.TryParse(Instance.TextBox48.Text, angle) = False Then
            Instance.TextBox48.Text = ""
            Call 各種コーション表示.Show()
            各種コーション表示.Label1.Text = "度を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim m As Double
        If Double.TryParse(Instance.TextBox50.Text, m) = False Then
            Instance.TextBox50.Text = ""
            Call 各種コーション表示.Show()
            各種コーション表示.Label1.Text = "分を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim s As Double
        If Double.TryParse(Instance.TextBox51.Text, s) = False Then
            Instance.TextBox51.Text = ""
            Call 各種コーション表示.Show()
            各種コーション表示.Label1.Text = "秒を半角の数値で入力してください．"
            Exit Sub
        End If

        ' Example: 12, 20 and 42 give 12 + 0.3333 + 0.011667 = 12.345.
        Dim d As Double = angle + m / 60 + s / 3600
        Dim mana As Double = 1000
        Dim intPart As Double

        ' Rounds to three decimals by scaling by 1000, flooring, and adding one when the remainder
        ' exceeds 0.5. A remainder of exactly 0.5 stays down. For instance, 12.3456 becomes
        ' 12345.6, then 12346, then 12.346.
        d *= mana
        intPart = Int(d)
        If d - intPart > 0.5 Then
            intPart += 1
        End If
        d = intPart / mana


        Instance.TextBox36.Text = d

    End Sub

End Class
