' Takes five gear design quantities from the form referenced by Instance, derives the two that are
' not checked from the three that are, rounds the results to six decimal places and writes them
' back to the form. Each checkbox from CheckBox1 to CheckBox5 marks its textbox as a given value.
' The first matching branch of an ElseIf chain picks the closed-form solution for that
' combination. The combination of CheckBox1, CheckBox2 and CheckBox5 instead searches numerically
' for the angle. Every result that succeeds then runs through one shared rounding block at
' KAISHIKITEN before the form is shown.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Takes no parameters and returns nothing. All input and output goes through Instance's
    ''' controls. The method can end early at the failed search or at the CheckBox3/4/5 combination,
    ''' and in both cases no values are written back.
    ''' </summary>
    Public Sub 基本諸元設計()
        ' Locals start at zero, so any quantity whose checkbox is cleared stays 0 in the formulas
        ' below. For example, with CheckBox2 cleared, 軸角 is 0 and 仮基準円直径 = 第1基準円直径 / (1 + 0).
        Dim 縦軸中心距離 As Double
        Dim 仮基準円直径 As Double
        Dim かみ合い圧力角 As Double
        Dim ねじれ角 As Double
        Dim かみあいかた As Double
        Dim 第1基準円直径 As Double
        Dim 第2基準円直径 As Double
        Dim 軸角 As Double
        Dim 基準円直径近似 As Double
        Dim 第1かみあい率 As Double
        Dim 第2かみあい率 As Double
        Dim 複合かみあい率 As Double
        Dim かみ合い率ガマ As Double
        Dim 補正量 As Double
        Dim 余弦値 As Double

        Dim かみ合い率ガマ_mk As Double
        Dim かみ合い率ガマ_初期 As Double

        Dim 基準円直径近似0 As Double
        Dim 基準円直径最小 As Double
        Dim 基準円直径最大 As Double
        Dim 基準円直径分割数 As Double
        Dim pi As Double

        Dim 係数1 As Double
        Dim 係数2 As Double
        Dim 係数3 As Double
        Dim 分母 As Double
        Dim 第1基準円直径_plk As Double
        Dim 第2基準円直径_plk As Double
        Dim 第1基準円直径_dwk As Double
        Dim 縦軸中心距離_dwk As Double
        Dim かみあいかた_down As Double
        Dim かみあいかた_up As Double
        Dim かみあいかた_div As Double
        Dim かみあいかた_diw As Double
        Dim かみあいかた_dwk As Double
        Dim カウンタ As Integer

        Dim 単位 As Double
        Dim 第1基準円直径_seisu As Double
        Dim 第2基準円直径_seisu As Double
        Dim 縦軸中心距離_seisu As Double
        Dim 軸角_seisu As Double
        Dim かみ合い圧力角_deg As Double
        Dim かみ合い圧力角_deg_seisu As Double
        Dim ねじれ角_deg As Double
        Dim 仮基準円直径_seisu As Double
        Dim 複合かみあい率_mk As Double
        Dim 複合かみあい率_mk_seisu As Double
        Dim 相補角 As Double
        Dim 相補角_seisu As Double

        pi = 3.14159265358979

        Dim 第1軸伝達動力 As Double
        Dim 第1軸回転速度 As Double

        '条件別入力チェック
        If Instance.CheckBox1.Checked = True Then
            第1基準円直径 = Instance.TextBox4.Text
        End If

        基準円直径近似 = Instance.TextBox1.Text
        基準円直径近似0 = 基準円直径近似 - 0.0000001
        かみあいかた = pi / 180 * 基準円直径近似0

        If Instance.CheckBox2.Checked = True Then
            軸角 = Instance.TextBox5.Text
        End If

        第2基準円直径 = Instance.TextBox3.Text

        縦軸中心距離 = -軸角 * 第2基準円直径

        補正量 = 0
        ' TextBox6 is entered in degrees and converted to radians here, because every Math call
        ' below works in radians. It is shown in degrees again on output.
        If Instance.CheckBox3.Checked = True Then
            かみ合い圧力角 = pi / 180 * Instance.TextBox6.Text
        End If

        ねじれ角 = 0
        If Instance.CheckBox4.Checked = True Then
            仮基準円直径 = Instance.TextBox7.Text
        End If

        第1かみあい率 = 0
        第2かみあい率 = 0

        If Instance.CheckBox5.Checked = True Then
            複合かみあい率 = Instance.TextBox8.Text
        End If

        基準円直径最小 = 10
        基準円直径最大 = 40
        基準円直径分割数 = 1
        かみ合い率ガマ_初期 = 12
        第1軸伝達動力 = 0
        第1軸回転速度 = 50

        ' The combinations are tested in this fixed order and the first match wins, so checking
        ' all five boxes takes this branch. Example: 第1基準円直径 = 30 and 軸角 = 0.5 give 仮基準円直径 = 20.
        ' With a 20° angle (cos ≈ 0.9397) and 第2基準円直径 = 2, 複合かみあい率 = 2·20·0.9397/2 ≈ 18.79.
        If Instance.CheckBox1.Checked = True And Instance.CheckBox2.Checked = True And Instance.CheckBox3.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            縦軸中心距離 = -軸角 * 第2基準円直径
            仮基準円直径 = 第1基準円直径 / (1 + 軸角)
            複合かみあい率 = 2 * pi * 仮基準円直径 * Math.Cos(かみ合い圧力角) / (第2基準円直径 * pi)
        ElseIf Instance.CheckBox1.Checked = True And Instance.CheckBox2.Checked = True And Instance.CheckBox4.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            縦軸中心距離 = -軸角 * 第2基準円直径
            かみ合い圧力角 = Math.Atan(軸角 * 仮基準円直径 / (第1基準円直径 - 仮基準円直径))
            複合かみあい率 = 2 * pi * 仮基準円直径 * Math.Cos(かみ合い圧力角) / (第2基準円直径 * pi)
        ElseIf Instance.CheckBox1.Checked = True And Instance.CheckBox2.Checked = True And Instance.CheckBox5.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            縦軸中心距離 = -軸角 * 第2基準円直径


            ' Runs eight passes of a narrowing grid search. Each later pass spans the best angle
            ' so far ± the previous step in 20 divisions, so the step shrinks tenfold per pass. It
            ' goes from about 0.000873 rad in pass 1 to about 8.7e-11 rad in pass 8.
            For カウンタ = 1 To 8

                かみあいかた_down = かみあいかた_dwk - かみあいかた_diw
                かみあいかた_up = かみあいかた_dwk + かみあいかた_diw
                かみあいかた_div = 20
                かみあいかた_diw = (かみあいかた_up - かみあいかた_down) / かみあいかた_div

                ' The first pass replaces the window computed above with 0 to 50 degrees in 1000
                ' steps. It also seeds the best error with 第1基準円直径, so any relative error smaller
                ' than that can be accepted.
                If カウンタ = 1 Then
                    かみあいかた_down = pi * 第1軸伝達動力 / 180
                    かみあいかた_up = pi * 第1軸回転速度 / 180
                    かみあいかた_div = 1000
                    かみあいかた_diw = (かみあいかた_up - かみあいかた_down) / かみあいかた_div
                    かみ合い率ガマ_mk = 第1基準円直径
                End If

                ' Since ねじれ角 and 縦軸中心距離_dwk are both 0, 係数1 is 0, 係数2 is sinθ and 係数3 is cosθ.
                ' That reduces 仮基準円直径 to 第1基準円直径·cos(θ−a)/(sinθ·sin a + cosθ·(cos a + 軸角)). This
                ' value is compared with the diameter implied by the given 複合かみあい率 at the same θ.
                For かみ合い圧力角 = かみあいかた_down To かみあいかた_up Step かみあいかた_diw

                    縦軸中心距離_dwk = 0
                    係数1 = Math.Sin(縦軸中心距離_dwk) * Math.Sin(ねじれ角)
                    係数2 = -Math.Cos(かみ合い圧力角) * Math.Cos(縦軸中心距離_dwk) * Math.Sin(ねじれ角) + Math.Sin(かみ合い圧力角) * Math.Cos(ねじれ角)
                    係数3 = Math.Sin(かみ合い圧力角) * Math.Cos(縦軸中心距離_dwk) * Math.Sin(ねじれ角) + Math.Cos(かみ合い圧力角) * Math.Cos(ねじれ角)
                    分母 = 係数2 * Math.Sin(かみあいかた) + 係数3 * (Math.Cos(かみあいかた) + 軸角)
                    仮基準円直径 = 第1基準円直径 * (係数2 * Math.Sin(かみあいかた) + 係数3 * Math.Cos(かみあいかた)) / 分母
                    第1かみあい率 = (係数3 * 補正量 - 第1基準円直径 * 係数1) * Math.Sin(かみあいかた) / 分母
                    第2かみあい率 = (係数3 * 補正量 * (Math.Cos(かみあいかた) + 軸角) - 第1基準円直径 * 係数1 * Math.Cos(かみあいかた)) / 分母

                    第1基準円直径_plk = 仮基準円直径
                    第2基準円直径_plk = 複合かみあい率 * (第2基準円直径 * pi) / (2 * pi * Math.Cos(かみ合い圧力角))
                    かみ合い率ガマ = (第1基準円直径_plk - 第2基準円直径_plk) / 第1基準円直径

                    ' かみ合い率ガマ_mk is not reset between passes, so a later pass only replaces the
                    ' stored angle when it finds a strictly smaller error.
                    If Math.Abs(かみ合い率ガマ) < Math.Abs(かみ合い率ガマ_mk) Then

                        ' The empty branches reject a candidate. A candidate is kept only if both
                        ' diameters lie within 0.1 to 600 and also between 10% and 60% of 第1基準円直径.
                        If 第1基準円直径_plk < 0.1 Then
                        ElseIf 第2基準円直径_plk < 0.1 Then
                        ElseIf 600 < 第1基準円直径_plk Then
                        ElseIf 600 < 第2基準円直径_plk Then
                        ElseIf 第1基準円直径_plk < 第1基準円直径 * 0.1 Then
                        ElseIf 第2基準円直径_plk < 第1基準円直径 * 0.1 Then
                        ElseIf 第1基準円直径 * 0.6 < 第1基準円直径_plk Then
                        ElseIf 第1基準円直径 * 0.6 < 第2基準円直径_plk Then
                        Else
                            かみ合い率ガマ_mk = かみ合い率ガマ
                            かみあいかた_dwk = かみ合い圧力角
                            第1基準円直径_dwk = 第1基準円直径_plk
                        End If
                    End If

                Next かみ合い圧力角
            Next カウンタ

            ' A search counts as converged when the relative error is below 0.0001 × 第1基準円直径, for
            ' example below 0.003 when the diameter is 30. The degree value set here is recomputed
            ' after the label anyway.
            If Math.Abs(かみ合い率ガマ_mk) < 0.0001 * 第1基準円直径 Then
                仮基準円直径 = 第1基準円直径_dwk
                かみ合い圧力角 = かみあいかた_dwk
                かみ合い圧力角_deg = かみ合い圧力角 * 180 / pi
                GoTo KAISHIKITEN
            End If

            ' When the search does not converge, the angle and diameter boxes are cleared and
            ' nothing else is written.
            Instance.Show()
            Instance.TextBox6.Text = ""
            Instance.TextBox7.Text = ""
            Exit Sub

        ElseIf Instance.CheckBox1.Checked = True And Instance.CheckBox3.Checked = True And Instance.CheckBox4.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            軸角 = (第1基準円直径 - 仮基準円直径) / 仮基準円直径
            縦軸中心距離 = -軸角 * 第2基準円直径
            複合かみあい率 = 2 * pi * 仮基準円直径 * Math.Cos(かみ合い圧力角) / (第2基準円直径 * pi)
        ElseIf Instance.CheckBox1.Checked = True And Instance.CheckBox3.Checked = True And Instance.CheckBox5.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            仮基準円直径 = 複合かみあい率 * (第2基準円直径 * pi) / (2 * pi * Math.Cos(かみ合い圧力角))
            軸角 = (第1基準円直径 - 仮基準円直径) / 仮基準円直径
            縦軸中心距離 = -軸角 * 第2基準円直径
        ElseIf Instance.CheckBox1.Checked = True And Instance.CheckBox4.Checked = True And Instance.CheckBox5.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            余弦値 = 複合かみあい率 * 第2基準円直径 * pi / (2 * pi * 仮基準円直径)
            かみ合い圧力角 = Math.Atan(-余弦値 / Math.Sqrt(-余弦値 * 余弦値 + 1)) + 2 * Math.Atan(1)
            軸角 = (第1基準円直径 - 仮基準円直径) * Math.Tan(かみ合い圧力角) / 仮基準円直径
            縦軸中心距離 = -軸角 * 第2基準円直径
        ElseIf Instance.CheckBox2.Checked = True And Instance.CheckBox3.Checked = True And Instance.CheckBox4.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            縦軸中心距離 = -軸角 * 第2基準円直径
            第1基準円直径 = 仮基準円直径 * (1 + 軸角)
            複合かみあい率 = 2 * pi * 仮基準円直径 * Math.Cos(かみ合い圧力角) / (第2基準円直径 * pi)

        ElseIf Instance.CheckBox2.Checked = True And Instance.CheckBox3.Checked = True And Instance.CheckBox5.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            縦軸中心距離 = -軸角 * 第2基準円直径
            仮基準円直径 = 複合かみあい率 * (第2基準円直径 * pi) / (2 * pi * Math.Cos(かみ合い圧力角))
            第1基準円直径 = 仮基準円直径 * (1 + 軸角)

        ElseIf Instance.CheckBox2.Checked = True And Instance.CheckBox4.Checked = True And Instance.CheckBox5.Checked = True Then

            かみあいかた = pi / 180 * 基準円直径近似0
            縦軸中心距離 = -軸角 * 第2基準円直径
            余弦値 = 複合かみあい率 * 第2基準円直径 * pi / (2 * pi * 仮基準円直径)
            かみ合い圧力角 = Math.Atan(-余弦値 / Math.Sqrt(-余弦値 * 余弦値 + 1)) + 2 * Math.Atan(1)
            第1基準円直径 = 仮基準円直径 * (Math.Sin(かみ合い圧力角) + 軸角 * Math.Cos(かみ合い圧力角)) / Math.Sin(かみ合い圧力角)

        ElseIf Instance.CheckBox3.Checked = True And Instance.CheckBox4.Checked = True And Instance.CheckBox5.Checked = True Then
            ' This combination has no solution branch, so the form is shown unchanged.
            Instance.Show()
            Exit Sub
        Else

            かみあいかた = pi / 180 * 基準円直径近似0
            縦軸中心距離 = -軸角 * 第2基準円直径
            仮基準円直径 = 第1基準円直径 / (1 + 軸角)
            複合かみあい率 = 2 * pi * 仮基準円直径 * Math.Cos(かみ合い圧力角) / (第2基準円直径 * pi)
        End If

' Reached either by falling out of a closed-form branch or by the GoTo from a converged search.
KAISHIKITEN:

        単位 = 1000000
        第1基準円直径 = 第1基準円直径 * 単位
        第1基準円直径_seisu = Int(第1基準円直径)
        ' Rounds to six decimals by scaling by 1e6, flooring with Int, and adding one when the
        ' remainder exceeds 0.5. A scaled value of 1234567.7 becomes 1234568. A scaled value of
        ' -3.2 floors to -4, the remainder of 0.8 adds one, and the result is -3. A remainder of
        ' exactly 0.5 rounds down because the test is strict.
        If 第1基準円直径 - 第1基準円直径_seisu > 0.5 Then
            第1基準円直径_seisu = 第1基準円直径_seisu + 1
        End If
        第1基準円直径 = 第1基準円直径_seisu / 単位

        基準円直径近似0 = 基準円直径近似
        基準円直径近似 = 基準円直径近似0
        第2基準円直径 = 第2基準円直径 * 単位
        第2基準円直径_seisu = Int(第2基準円直径)
        If 第2基準円直径 - 第2基準円直径_seisu > 0.5 Then
            第2基準円直径_seisu = 第2基準円直径_seisu + 1
        End If
        第2基準円直径 = 第2基準円直径_seisu / 単位

        縦軸中心距離 = 縦軸中心距離 * 単位
        縦軸中心距離_seisu = Int(縦軸中心距離)
        If 縦軸中心距離 - 縦軸中心距離_seisu > 0.5 Then
            縦軸中心距離_seisu = 縦軸中心距離_seisu + 1
        End If
        縦軸中心距離 = 縦軸中心距離_seisu / 単位

        軸角 = -縦軸中心距離 / 第2基準円直径

        軸角 = -縦軸中心距離 / 第2基準円直径 * 単位
        軸角_seisu = Int(軸角)
        ' 軸角 is re-derived from the already rounded 縦軸中心距離 and 第2基準円直径, so the displayed ratio
        ' matches the displayed distance and diameter before its own rounding.
        If 軸角 - 軸角_seisu > 0.5 Then
            軸角_seisu = 軸角_seisu + 1
        End If
        軸角 = 軸角_seisu / 単位

        かみ合い圧力角_deg = かみ合い圧力角 * (180 / pi)
        かみ合い圧力角_deg = かみ合い圧力角_deg * 単位
        かみ合い圧力角_deg_seisu = Int(かみ合い圧力角_deg)
        ' The angle is rounded in degrees, not radians, so the six decimals apply to the value the
        ' user sees.
        If かみ合い圧力角_deg - かみ合い圧力角_deg_seisu > 0.5 Then
            かみ合い圧力角_deg_seisu = かみ合い圧力角_deg_seisu + 1
        End If
        かみ合い圧力角_deg = かみ合い圧力角_deg_seisu / 単位

        ねじれ角_deg = ねじれ角 * (180 / pi)

        仮基準円直径 = 仮基準円直径 * 単位
        仮基準円直径_seisu = Int(仮基準円直径)
        If 仮基準円直径 - 仮基準円直径_seisu > 0.5 Then
            仮基準円直径_seisu = 仮基準円直径_seisu + 1
        End If
        仮基準円直径 = 仮基準円直径_seisu / 単位

        複合かみあい率_mk = 複合かみあい率

        複合かみあい率_mk = 複合かみあい率_mk * 単位
        複合かみあい率_mk_seisu = Int(複合かみあい率_mk)
        If 複合かみあい率_mk - 複合かみあい率_mk_seisu > 0.5 Then
            複合かみあい率_mk_seisu = 複合かみあい率_mk_seisu + 1
        End If
        複合かみあい率_mk = 複合かみあい率_mk_seisu / 単位

        複合かみあい率 = 複合かみあい率_mk

        ' TextBox1 gets back the originally entered value, without the 1e-7 offset used in the
        ' calculations above.
        Instance.TextBox4.Text = 第1基準円直径
        Instance.TextBox1.Text = 基準円直径近似
        Instance.TextBox3.Text = 第2基準円直径
        ' The stored distance is −軸角 × 第2基準円直径, so its sign follows 軸角. Only its magnitude is
        ' displayed.
        Instance.TextBox19.Text = Math.Abs(縦軸中心距離)
        Instance.TextBox5.Text = 軸角
        Instance.TextBox6.Text = かみ合い圧力角_deg

        相補角 = 90 - かみ合い圧力角_deg
        相補角 = 相補角 * 単位
        相補角_seisu = Int(相補角)
        If 相補角 - 相補角_seisu > 0.5 Then
            相補角_seisu = 相補角_seisu + 1
        End If
        相補角 = 相補角_seisu / 単位
        ' The complement 90° minus the already rounded angle is rounded again, because the
        ' subtraction can bring back floating-point digits beyond the sixth decimal.
        Instance.TextBox20.Text = 相補角

        Instance.TextBox7.Text = 仮基準円直径
        Instance.TextBox8.Text = 複合かみあい率

        ' The form is shown only after every output box has been written.
        Instance.Show()

        Exit Sub

    End Sub
End Class
