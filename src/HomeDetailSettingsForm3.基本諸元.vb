' Reads specification values from other forms through their Instance properties, derives a few
' from them, and copies them back. Button15 reads the input boxes on 設計基本諸元設計.Instance and pulls
' arrays from 設計各種.Instance and 設計諸元設計.Instance. It then converts radian values to degrees, rounds
' results to six decimals and shows them in text boxes on this form's Instance. Button2 runs
' 基本諸元へフィードバック, which writes those boxes back into the 設計基本諸元設計 inputs and undoes the d_1i and
' d_Ki derivations. Both paths record which of four radio buttons on 設定表示設定.Instance are checked
' and set those back to checked at the end.
Partial Public Class HomeDetailSettingsForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so a Handles clause can subscribe to its events.
    ''' </summary>
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A blank or non-numeric input box makes one of the implicit String-to-Double conversions
    ''' below throw before anything is shown.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' These Strings hold both raw box text and computed numbers. Assigning a Double to them,
        ' and doing arithmetic on them, relies on implicit conversion with Option Strict Off.
        Dim d_caa2, α_w2, InvαtL2, d_cx2, d_dox2, damp2, d_dix2 As String
        Dim β2, InvβtL2, HH1, d_1o, d_1i, d_Ki As String
        Dim d_ex2, d_ey2, d_c1_2, d_c2_2, d_c_2, d_f12, d_f22 As String
        Dim d_c_f12, d_c_f22, d_cx_fx12, d_cx_fx22, B2 As String
        Dim Dp_Sb2_Z2, Dp_S_Z_2, 変数範囲 As String
        Dim angleStr, D_f, X_2 As String
        Dim damp, d_c, D_c1, d_e As Double
        Dim リムの厚さX, X, Z, c_2な, Z_2 As Double
        Dim ＡB_t_C, ＢB_t_C, ＡP_t_C, ＢP_t_C, ＡL_t_C, ＢL_t_C, ＡW_t_C, ＢW_t_C As Double
        Dim ＡB_t_E, ＢB_t_E, ＡP_t_E, ＢP_t_E, ＡL_t_E, ＢL_t_E, ＡW_t_E, ＢW_t_E As Double
        Dim angleDeg, d_c_i, B_hani, varO2_, pi2, angle1 As Double
        Dim tmpVar, tmpInt As Double
        Dim pi As Double = 3.14159265358979

        ' The four flags record which radio buttons were checked on entry, because RadioButton40
        ' and RadioButton42 are forced on further down.
        damp = 0
        d_c = 0
        D_c1 = 0
        d_e = 0
        'もしユーザーフォームの「原則表示」のチェックが付いていればの処理です。
        If 設定表示設定.Instance.RadioButton41.Checked = True Then
            damp = 1
        End If
        If 設定表示設定.Instance.RadioButton42.Checked = True Then
            d_c = 1
        End If
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            D_c1 = 1
        End If
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            d_e = 1
        End If

        d_caa2 = 設計基本諸元設計.Instance.TextBox8.Text
        α_w2 = 設計基本諸元設計.Instance.TextBox2.Text
        ' Converts the degree value read from TextBox2 to radians. The text is converted to Double
        ' for the arithmetic.
        InvαtL2 = α_w2 * pi / 180
        d_cx2 = 設計基本諸元設計.Instance.TextBox3.Text
        d_dox2 = 設計基本諸元設計.Instance.TextBox19.Text
        ' Both strings become Doubles for the division. A value of 0 in TextBox3 gives Infinity
        ' rather than an exception.
        damp2 = d_dox2 / d_cx2
        d_dix2 = d_cx2 / d_dox2
        β2 = 設計基本諸元設計.Instance.TextBox6.Text
        InvβtL2 = β2 * pi / 180
        HH1 = InvβtL2
        d_1o = 設計基本諸元設計.Instance.TextBox4.Text
        ' The half value in TextBox7 is doubled. For example, 20 becomes 40, and with TextBox4 =
        ' 50 the next line gives d_Ki = 2*(50-20) = 60.
        d_1i = 設計基本諸元設計.Instance.TextBox7.Text * 2
        d_Ki = 2 * (d_1o - d_1i / 2)
        d_ex2 = 設計基本諸元設計.Instance.TextBox16.Text
        d_ey2 = 設計基本諸元設計.Instance.TextBox15.Text
        d_c1_2 = 設計基本諸元設計.Instance.TextBox11.Text
        d_c2_2 = 設計基本諸元設計.Instance.TextBox10.Text
        ' Val reads only the leading number and yields 0 for non-numeric text. The smaller entry's
        ' original text is kept, so "12.5" against "10" keeps "10".
        If Val(d_c1_2) < Val(d_c2_2) Then
            d_c_2 = d_c1_2
        Else
            d_c_2 = d_c2_2
        End If
        d_f12 = 設計基本諸元設計.Instance.TextBox9.Text
        d_f22 = 設計基本諸元設計.Instance.TextBox12.Text
        d_c_f12 = 設計基本諸元設計.Instance.TextBox14.Text
        d_c_f22 = 設計基本諸元設計.Instance.TextBox13.Text
        d_cx_fx12 = 設計基本諸元設計.Instance.TextBox18.Text
        d_cx_fx22 = 設計基本諸元設計.Instance.TextBox17.Text
        B2 = 設計基本諸元設計.Instance.TextBox58.Text

        Dim Bx As String = 設計基本諸元設計.Instance.TextBox55.Text
        Dim D_2f1_2, D_fx1_2 As String
        D_2f1_2 = 設計基本諸元設計.Instance.TextBox53.Text
        D_fx1_2 = 設計基本諸元設計.Instance.TextBox52.Text

        ' Divides by the cube of cos β. β = 0 leaves d_cx2 unchanged, and β = 60° (cos 0.5, cube
        ' 0.125) multiplies it by 8.
        Dp_Sb2_Z2 = d_cx2 / (Math.Cos(HH1) ^ 3)
        Dp_S_Z_2 = d_dox2 / (Math.Cos(HH1) ^ 3)

        設定表示設定.Instance.RadioButton40.Checked = True

        ' The declared bound is replaced by whatever array 変数範囲 returns. That array must reach at
        ' least index 37. RadioButton40 was set checked just before this call.
        Dim varX(45) As Double
        varX = 設計各種.Instance.変数範囲()
        リムの厚さX = varX(29)
        Z = varX(33)
        X = varX(34)
        ' c_2な is scaled down by 1000 into a String, so 2500 becomes "2.5".
        c_2な = varX(37)
        変数範囲 = c_2な / 1000

        設定表示設定.Instance.RadioButton42.Checked = True

        ' RadioButton42 is forced on immediately before this call. Only elements 1 to 8 of either
        ' returned array are used.
        Dim varT(45) As Double
        varT = 設計各種.Instance.歯面諸元()
        ＡB_t_C = varT(1)
        ＢB_t_C = varT(2)
        ＡP_t_C = varT(3)
        ＢP_t_C = varT(4)
        ＡL_t_C = varT(5)
        ＢL_t_C = varT(6)
        ＡW_t_C = varT(7)
        ＢW_t_C = varT(8)

        Dim varTB(45) As Double
        varTB = 設計各種.Instance.ToothSurfaceSpecificationB()
        ＡB_t_E = varTB(1)
        ＢB_t_E = varTB(2)
        ＡP_t_E = varTB(3)
        ＢP_t_E = varTB(4)
        ＡL_t_E = varTB(5)
        ＢL_t_E = varTB(6)
        ＡW_t_E = varTB(7)
        ＢW_t_E = varTB(8)

        angleStr = ＢP_t_C
        ' ＢP_t_C passes through a String and is then converted from radians to degrees.
        angleDeg = angleStr * 180 / pi

        設定表示設定.Instance.RadioButton40.Checked = True

        Dim vard0(300) As Double
        vard0 = 設計諸元設計.Instance.諸元設計()
        ' Element 99 is a radian value. It becomes angle1 in degrees after the next lines.
        d_c_i = vard0(99)

        B_hani = d_c_i * 180 / pi
        varO2_ = vard0(11)
        pi2 = vard0(17) * 2
        angle1 = B_hani
        ' Works out as 2*vard0(11) − 2*vard0(17). With 30 and 10, pi2 = 20 and D_f = 2*(30−10) =
        ' 40.
        D_f = 2 * (varO2_ - pi2 / 2)
        ' Copies are rounded below so that X and Z themselves keep full precision.
        X_2 = X
        Z_2 = Z

        ' Scale factor for rounding to six decimal places in each block below.
        Dim mm1 As Double = 1000000.0#

        ' Int floors, so the fractional part is always in [0,1). For example, 0.12345678 scales to
        ' 123456.78, floors to 123456, and is bumped to 123457 because .78 > 0.5, giving 0.123457.
        ' A fraction of exactly .5 is not bumped.
        tmpVar = pi2
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        pi2 = tmpVar

        ' For negatives, floor also lands on the nearest value. −1.2345678 scales to −1234567.8,
        ' floors to −1234568 (a fraction of 0.2), and so stays at −1.234568.
        tmpVar = D_f
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        D_f = tmpVar

        ' damp2 is a String, so it is parsed here and the rounded Double is turned back into text
        ' on assignment.
        tmpVar = damp2
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        damp2 = tmpVar

        tmpVar = d_dix2
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        d_dix2 = tmpVar

        tmpVar = angleDeg
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        angleDeg = tmpVar

        tmpVar = angle1
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        angle1 = tmpVar

        tmpVar = X_2
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        X_2 = tmpVar

        tmpVar = Z_2
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        Z_2 = tmpVar

        ' Same parse, round and store-as-text cycle as damp2, applied to the c_2な/1000 result.
        tmpVar = 変数範囲
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        変数範囲 = tmpVar

        tmpVar = Dp_Sb2_Z2
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        Dp_Sb2_Z2 = tmpVar

        tmpVar = Dp_S_Z_2
        tmpVar *= mm1
        tmpInt = Int(tmpVar)
        If tmpVar - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVar = tmpInt / mm1
        Dp_S_Z_2 = tmpVar

        '各出力コントロールへ結果を表示する。数値をテキストへ変換をする。
        Instance.TextBox57.Text = d_1i
        ' The number is shown in the form's current-culture text conversion.
        Instance.TextBox67.Text = d_Ki
        Instance.TextBox56.Text = d_c_2
        Instance.TextBox58.Text = d_cx2
        Instance.TextBox32.Text = d_dox2
        Instance.TextBox260.Text = damp2
        Instance.TextBox246.Text = d_dix2
        Instance.TextBox171.Text = β2
        Instance.TextBox136.Text = angleDeg
        Instance.TextBox45.Text = d_caa2
        Instance.TextBox140.Text = α_w2
        Instance.TextBox143.Text = angle1
        Instance.TextBox217.Text = d_ex2
        Instance.TextBox155.Text = d_ey2
        Instance.TextBox137.Text = X_2
        Instance.TextBox28.Text = Dp_Sb2_Z2
        Instance.TextBox10.Text = Dp_S_Z_2
        Instance.TextBox150.Text = 変数範囲
        Instance.TextBox86.Text = pi2
        Instance.TextBox100.Text = D_f
        Instance.TextBox131.Text = Z_2
        Instance.TextBox42.Text = d_c1_2
        Instance.TextBox43.Text = d_c2_2
        Instance.TextBox92.Text = d_f12
        Instance.TextBox98.Text = d_f22
        Instance.TextBox31.Text = d_c_f12
        Instance.TextBox34.Text = d_c_f22
        Instance.TextBox109.Text = d_cx_fx12
        Instance.TextBox129.Text = d_cx_fx22
        Instance.TextBox35.Text = B2
        Instance.TextBox70.Text = Bx
        Instance.TextBox47.Text = D_2f1_2
        Instance.TextBox44.Text = D_fx1_2

        ' Only buttons that were checked on entry are set back to checked. None is unchecked here.
        If damp = 1 Then
            設定表示設定.Instance.RadioButton41.Checked = True
        End If
        If d_c = 1 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If
        If D_c1 = 1 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If d_e = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If

        ' Shows the form only after every box is filled.
        Instance.Show()
        Instance.BringToFront()

    End Sub
    ''' <summary>
    ''' Acts on Instance rather than Me, so the boxes read are those that Button15 filled.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Instance.基本諸元へフィードバック()

    End Sub
    ''' <summary>
    ''' Reads this form's output boxes and writes them back into 設計基本諸元設計 input boxes. Only some
    ''' outputs are written, and several go back to the boxes they came from: TextBox45 to TextBox8,
    ''' TextBox140 to TextBox2 and TextBox171 to TextBox6.
    ''' </summary>
    Public Sub 基本諸元へフィードバック()
        Dim d_1i, d_Ki, d_c_2, 歯幅2, 歯幅1, βtｷ, βtﾘﾙ, d_c2 As String
        Dim InvβtL2, αw, α_w2, angle1, d_ex2, d_ey2, X_2 As String
        Dim Dp_Sb2_Z2, Dp_S_Z_2, pi2_s, D_f As String
        Dim d_c1_2, d_c2_2, d_f12, d_f22, d_c_f12, d_c_f22, d_cx_fx12, d_cx_fx22, B2 As String
        Dim ｼﾞｬｲﾛは, PCDC As String

        Dim pi As Double = 3.14159265358979
        Dim damp, d_c, D_c1, d_e As Double
        'もしユーザーフォームの「原則表示」のチェックが付いていればの処理です。
        If 設定表示設定.Instance.RadioButton41.Checked = True Then
            damp = 1
        End If
        If 設定表示設定.Instance.RadioButton42.Checked = True Then
            d_c = 1
        End If
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            D_c1 = 1
        End If
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            d_e = 1
        End If

        ' TextBox57 holds the doubled TextBox7 value from Button15.
        d_1i = Instance.TextBox57.Text
        d_Ki = Instance.TextBox67.Text
        d_c_2 = Instance.TextBox56.Text
        歯幅2 = Instance.TextBox58.Text
        歯幅1 = Instance.TextBox32.Text
        βtｷ = Instance.TextBox260.Text
        βtﾘﾙ = Instance.TextBox246.Text
        d_c2 = Instance.TextBox171.Text
        InvβtL2 = Instance.TextBox136.Text
        αw = Instance.TextBox45.Text
        α_w2 = Instance.TextBox140.Text
        angle1 = Instance.TextBox143.Text
        d_ex2 = Instance.TextBox217.Text
        d_ey2 = Instance.TextBox155.Text
        X_2 = Instance.TextBox137.Text
        Dp_Sb2_Z2 = Instance.TextBox28.Text
        Dp_S_Z_2 = Instance.TextBox10.Text
        Dim 変数範囲 As String = Instance.TextBox150.Text
        pi2_s = Instance.TextBox86.Text
        D_f = Instance.TextBox100.Text
        d_c1_2 = Instance.TextBox42.Text
        d_c2_2 = Instance.TextBox43.Text
        d_f12 = Instance.TextBox92.Text
        d_f22 = Instance.TextBox98.Text
        d_c_f12 = Instance.TextBox31.Text
        d_c_f22 = Instance.TextBox34.Text
        d_cx_fx12 = Instance.TextBox109.Text
        d_cx_fx22 = Instance.TextBox129.Text
        B2 = Instance.TextBox35.Text
        Dim isetL As Double
        Dim ｼﾞｬｲﾛｹｰｺｰﾄﾞ As String = Instance.TextBox70.Text
        ｼﾞｬｲﾛは = Instance.TextBox47.Text
        PCDC = Instance.TextBox44.Text

        設計基本諸元設計.Instance.TextBox8.Text = αw
        設計基本諸元設計.Instance.TextBox2.Text = α_w2
        設計基本諸元設計.Instance.TextBox3.Text = 歯幅2
        設計基本諸元設計.Instance.TextBox19.Text = 歯幅1
        設計基本諸元設計.Instance.TextBox5.Text = βtｷ
        Instance.TextBox246.Text = βtﾘﾙ
        設計基本諸元設計.Instance.TextBox6.Text = d_c2
        Dim isetm As String
        ' Each operand of / becomes a Double, so + adds numbers rather than joining text. With
        ' d_1i = 40 and d_Ki = 60 this gives 50, the original TextBox4 value.
        isetm = d_1i / 2 + d_Ki / 2
        設計基本諸元設計.Instance.TextBox4.Text = isetm
        ' Halving restores the original TextBox7 value, so 40 gives back 20.
        isetL = d_1i / 2
        設計基本諸元設計.Instance.TextBox7.Text = isetL
        設計基本諸元設計.Instance.TextBox16.Text = d_ex2
        設計基本諸元設計.Instance.TextBox15.Text = d_ey2
        設計基本諸元設計.Instance.TextBox11.Text = d_c1_2
        設計基本諸元設計.Instance.TextBox10.Text = d_c2_2
        設計基本諸元設計.Instance.TextBox9.Text = d_f12
        設計基本諸元設計.Instance.TextBox12.Text = d_f22
        設計基本諸元設計.Instance.TextBox14.Text = d_c_f12
        設計基本諸元設計.Instance.TextBox13.Text = d_c_f22
        設計基本諸元設計.Instance.TextBox18.Text = d_cx_fx12
        設計基本諸元設計.Instance.TextBox17.Text = d_cx_fx22
        設計基本諸元設計.Instance.TextBox58.Text = B2

        設計基本諸元設計.Instance.TextBox55.Text = ｼﾞｬｲﾛｹｰｺｰﾄﾞ
        設計基本諸元設計.Instance.TextBox53.Text = ｼﾞｬｲﾛは
        設計基本諸元設計.Instance.TextBox52.Text = PCDC

        ' Nothing between the capture and here changes these buttons, so checked ones stay
        ' checked.
        If damp = 1 Then
            設定表示設定.Instance.RadioButton41.Checked = True
        End If
        If d_c = 1 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If
        If D_c1 = 1 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If d_e = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If

        ' Brings this form forward again after the write-back.
        Instance.Show()
        Instance.BringToFront()

    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
