' Checks a pair of gears against several strength criteria using numbers typed into
' HomeDetailSettingsForm3. It then writes "○" or "X" marks, computed values and safety factors
' into 解析強度.Instance. Shared inputs are read first. Each later section reads its own coefficient
' boxes and runs only when its checkboxes on the settings form are ticked, and those ticks are
' copied onto the result form. Some locals are reloaded from different boxes between sections, so
' a section's inputs depend on where it sits in the sequence. The 設定表示設定 radio choice is recorded
' on entry, held at RadioButton41 during the work and re-applied at the end.
Partial Public Class 解析強度
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Input comes from HomeDetailSettingsForm3.Instance and output goes to 解析強度.Instance rather
    ''' than Me, so calling this on any instance fills the shared result form. Each CDbl on a box's
    ''' Text throws InvalidCastException for empty or non-numeric text. The reads are spread through
    ''' the method and happen whether or not a section is ticked, so a bad box in a later group
    ''' stops the method after earlier sections have already written their results.
    ''' </summary>
    Public Sub 解析強度Public()

        ' These four flags start at 0 and become 1 only for radio buttons checked on entry. The
        ' block at the end re-checks exactly those after the repeated forcing of RadioButton41
        ' that precedes each section. When none was checked on entry, RadioButton41 is left
        ' checked.
        Dim 標準諸元選択 As Double
        Dim 加工諸元選択 As Double
        Dim 歯車諸元選択 As Double
        Dim 使用諸元選択 As Double

        Dim 歯幅 As Double
        Dim 歯幅_WA As Double
        Dim 係数N1 As Double
        Dim 係数N2 As Double
        Dim 遷移曲線先端半径m1 As Double
        Dim 遷移曲線先端半径m2 As Double
        Dim 歯元曲線先端半径m1 As Double
        Dim 歯元曲線先端半径m2 As Double
        Dim 縦弾性係数1 As Double
        Dim 縦弾性係数2 As Double
        Dim 設計トルク As Double
        Dim 許容トルクF1 As Double
        Dim 許容トルクF2 As Double
        Dim 許容トルクF3 As Double
        Dim 設計トルクF3 As Double
        Dim 許容トルクF4 As Double
        Dim 設計トルクF4 As Double
        Dim 許容トルクH1 As Double
        Dim 設計トルクH1 As Double
        Dim 許容トルクH2 As Double
        Dim 設計トルクH2 As Double
        Dim σ1 As Double
        Dim Sg2 As Double
        Dim 圧力角α0 As Double
        Dim 面圧負荷1 As Double
        Dim 面圧負荷2 As Double
        Dim 係数A1 As Double
        Dim 係数S1 As Double
        Dim 係数A2 As Double
        Dim 係数C1 As Double
        Dim 係数C2 As Double
        Dim 係数B1 As Double
        Dim 係数B2 As Double
        Dim 係数V1 As Double
        Dim 係数V2 As Double
        Dim 面圧係数1 As Double
        Dim 面圧係数2 As Double
        Dim 荷重係数1a As Double
        Dim 荷重係数1b As Double
        Dim 荷重係数1c As Double
        Dim 荷重係数1d As Double
        Dim 荷重係数2a As Double
        Dim 荷重係数2b As Double
        Dim 荷重係数2c As Double
        Dim 荷重係数2d As Double
        Dim 係数G1 As Double
        Dim 係数G2 As Double
        Dim 係数M1 As Double
        Dim 係数M2 As Double
        Dim 係数T1 As Double
        Dim 係数T2 As Double
        Dim 係数U1 As Double
        Dim 係数U2 As Double
        Dim 歯直角モジュール As Double
        Dim 軸直角モジュール As Double
        Dim 回転数 As Double
        Dim 回転数m2 As Double
        Dim 接触応力基準 As Double
        Dim 設計トルクm1 As Double
        Dim EHPm As Double
        Dim 許容EHP1 As Double
        Dim 許容EHP2 As Double

        ' The radio state must be captured before the first forced assignment to RadioButton41
        ' further down. Moving these tests below that assignment would record RadioButton41 as
        ' chosen whatever the user had set.
        If 設定表示設定.Instance.RadioButton41.Checked = True Then

            標準諸元選択 = 1
        End If

        If 設定表示設定.Instance.RadioButton42.Checked = True Then

            加工諸元選択 = 1
        End If

        If 設定表示設定.Instance.RadioButton34.Checked = True Then

            歯車諸元選択 = 1

        End If

        If 設定表示設定.Instance.RadioButton40.Checked = True Then

            使用諸元選択 = 1

        End If

        Dim 係数O1 As Double
        Dim 係数O2 As Double
        Dim 必要安全率P As Double
        Dim 面圧安全率1 As Double
        Dim 面圧安全率2 As Double
        Dim 危険断面歯厚m1D As Double
        Dim 鋼材質入力1_WA As Double
        Dim Sg2_WA As Double
        Dim 圧力角α0_WA As Double
        Dim 係数F1 As Double
        Dim 係数F2 As Double
        Dim 設計トルクm2 As Double
        Dim 中心間距離A As Double
        Dim 中心間距離B As Double
        Dim 曲げ補正1 As Double
        Dim 曲げ補正2 As Double
        Dim 係数K1 As Double
        Dim 係数K2 As Double
        Dim 係数P1 As Double
        Dim 係数P2 As Double
        Dim 係数J1 As Double
        Dim 係数J2 As Double
        Dim 係数E1 As Double
        Dim 係数E2 As Double
        Dim 係数D1 As Double
        Dim 係数D2 As Double
        Dim 係数R1 As Double
        Dim 係数R2 As Double
        Dim 係数L1 As Double
        Dim 係数L2 As Double
        Dim 係数Q1 As Double
        Dim 計算基市2歯底幅m As Double
        Dim 鋼材質入力2 As Double
        Dim Sg1 As Double
        Dim 鋼材質入力3 As Double
        Dim 面圧係数1a As Double
        Dim 面圧係数1b As Double
        Dim 面圧係数1c As Double
        Dim 面圧係数1d As Double
        Dim 面圧係数1e As Double
        Dim 面圧係数2a As Double
        Dim 面圧係数2b As Double
        Dim 面圧係数2d As Double
        Dim 面圧係数2e As Double
        Dim 材料定数ZE1 As Double
        Dim 材料定数ZE2 As Double
        Dim 領域係数ZH As Double
        Dim 寿命係数1a As Double
        Dim 寿命係数1b As Double
        Dim 寿命係数1c As Double
        Dim 寿命係数1d As Double
        Dim 寿命係数1e As Double
        Dim 寿命係数1f As Double
        Dim 寿命係数2a As Double
        Dim 寿命係数2b As Double
        Dim 寿命係数2c As Double
        Dim 寿命係数2d As Double
        Dim 寿命係数2e As Double
        Dim 寿命係数2f As Double
        Dim 圧力角αn As Double
        Dim 圧力角αnD As Double
        Dim 圧力角αt_WA As Double
        Dim 圧力角αt As Double
        Dim 圧力角αtD As Double
        Dim 圧力角β0 As Double
        Dim 圧力角β0D As Double
        Dim rd2 As Double
        Dim rd2D As Double
        Dim 圧力角β01 As Double
        Dim 圧力角β0_WA As Double
        Dim 接触率Cσ As Double

        ' Degree inputs are turned into radians with this literal rather than Math.PI. For
        ' example, 20° becomes 20 · 3.14159265358979 / 180 ≈ 0.349066. The same constant supplies
        ' the 2π in the angular speeds of the EHP section.
        Dim π As Double = 3.14159265358979 '角度のラジアン変換用の定数

        遷移曲線先端半径m1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox86.Text)
        歯元曲線先端半径m1 = 遷移曲線先端半径m1
        遷移曲線先端半径m2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox100.Text)
        歯元曲線先端半径m2 = 遷移曲線先端半径m2
        歯幅 = CDbl(HomeDetailSettingsForm3.Instance.TextBox56.Text)
        歯幅_WA = 歯幅
        計算基市2歯底幅m = CDbl(HomeDetailSettingsForm3.Instance.TextBox58.Text)
        ' In the CheckBox8/11 surface torques, Sg1 and 計算基市2歯底幅m appear only inside b · 2·Sg1 / (b
        ' + Sg1). Double division does not throw, so a zero sum there gives an infinite or NaN
        ' torque instead of an exception.
        Sg1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox32.Text)
        ' Sg2 is a divisor in the contact-load ratio (Sg2 + 1) / Sg2 and in the second angular
        ' speed, so zero produces infinity in both. Example: Sg2 = 2 gives (2 + 1) / 2 = 1.5.
        Sg2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox260.Text)
        ' Sg2_WA, 圧力角α0_WA and 歯幅_WA are copies taken here and are not reassigned later, so they
        ' equal their originals. The later torque and surface sections use these copies. Likewise,
        ' 歯元曲線先端半径m1/m2 equal 遷移曲線先端半径m1/m2, so the contact section and the later surface sections
        ' use the same radii.
        Sg2_WA = Sg2
        圧力角α0 = CDbl(HomeDetailSettingsForm3.Instance.TextBox246.Text)
        圧力角α0_WA = 圧力角α0
        圧力角β0D = CDbl(HomeDetailSettingsForm3.Instance.TextBox171.Text)
        圧力角β0 = 圧力角β0D * π / 180
        圧力角β0_WA = 圧力角β0D
        圧力角β01 = 圧力角β0
        ' Read in degrees and used only inside ZH as cos(rd2). At 0° the cosine is 1, and ZH
        ' reduces to 2 / √(接触率Cσ · sin 2αt).
        rd2D = CDbl(HomeDetailSettingsForm3.Instance.TextBox136.Text)
        rd2 = rd2D * π / 180
        歯直角モジュール = CDbl(HomeDetailSettingsForm3.Instance.TextBox45.Text)
        ' This divides by cos β, so it equals 歯直角モジュール when β is 0 and grows as β
        ' grows. Example: 2 / cos 15° = 2 / 0.965926 ≈ 2.070552. Near 90° the cosine
        ' approaches 0 and the result becomes huge.
        軸直角モジュール = 歯直角モジュール / Math.Cos(圧力角β01)
        圧力角αnD = CDbl(HomeDetailSettingsForm3.Instance.TextBox140.Text)
        圧力角αn = 圧力角αnD * π / 180
        圧力角αtD = CDbl(HomeDetailSettingsForm3.Instance.TextBox143.Text)
        圧力角αt = 圧力角αtD * π / 180
        圧力角αt_WA = 圧力角αt
        中心間距離A = CDbl(HomeDetailSettingsForm3.Instance.TextBox217.Text)
        中心間距離B = CDbl(HomeDetailSettingsForm3.Instance.TextBox155.Text)
        接触率Cσ = CDbl(HomeDetailSettingsForm3.Instance.TextBox137.Text)
        鋼材質入力2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox28.Text)
        鋼材質入力3 = CDbl(HomeDetailSettingsForm3.Instance.TextBox10.Text)
        危険断面歯厚m1D = CDbl(HomeDetailSettingsForm3.Instance.TextBox50.Text)
        設計トルク = CDbl(HomeDetailSettingsForm3.Instance.TextBox48.Text)
        設計トルクm1 = 設計トルク
        設計トルクm2 = 設計トルク
        σ1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox82.Text)
        鋼材質入力1_WA = CDbl(HomeDetailSettingsForm3.Instance.TextBox41.Text)

        解析強度.Instance.CheckBox8.Checked = False
        解析強度.Instance.CheckBox11.Checked = False

        ' The result form's boxes were cleared just above and are ticked again only when the
        ' matching settings-form box is ticked, so they end as copies of the settings form. The
        ' same clear-then-copy step precedes each later section.
        If HomeDetailSettingsForm3.Instance.CheckBox8.Checked Then
            解析強度.Instance.CheckBox8.Checked = True

        End If

        If HomeDetailSettingsForm3.Instance.CheckBox11.Checked Then
            解析強度.Instance.CheckBox11.Checked = True

        End If

        設定表示設定.Instance.RadioButton41.Checked = True

        Dim 予備値1 As Double
        Dim 許容値1 As Double
        Dim 許容値2 As Double
        Dim 許容計算値2 As Double
        Dim 許容計算値1 As Double
        Dim 予備値2 As Double
        Dim 計算値2 As Double
        Dim 計算値1 As Double
        Dim 曲げ応力1 As Double
        Dim 曲げ応力2 As Double
        Dim 係数H1 As Double
        Dim 係数H2 As Double
        Dim 許容曲げ応力1 As Double
        Dim 設計曲げ応力1 As Double
        Dim 許容曲げ応力2 As Double
        Dim 設計曲げ応力2 As Double
        Dim 予備値3 As Double
        Dim πm1 As Double
        Dim πm2 As Double
        Dim 許容接触応力2 As Double
        Dim 許容接触応力1 As Double
        Dim 面圧応力1 As Double
        Dim 面圧応力2 As Double
        Dim 接触応力2 As Double
        Dim 面圧限度1 As Double
        Dim 面圧限度2 As Double
        Dim 許容面圧応力1 As Double
        Dim 設計面圧応力1 As Double
        Dim 許容面圧応力2 As Double
        Dim 設計面圧応力2 As Double
        Dim 接触応力1 As Double

        ' These two coefficients, like every read in this method, are parsed even when CheckBox8
        ' and CheckBox11 are both clear, so their boxes must still hold numbers.
        Dim 曲げ係数1 As Double = CDbl(HomeDetailSettingsForm3.Instance.TextBox52.Text)
        Dim 曲げ係数2 As Double = CDbl(HomeDetailSettingsForm3.Instance.TextBox64.Text)
        曲げ補正1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox46.Text)
        曲げ補正2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox62.Text)
        面圧係数1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox61.Text)
        面圧係数2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox27.Text)

        Dim 角速度m1 As Double
        Dim 角速度m2 As Double
        Dim 安全率P1 As Double
        Dim 安全率P2 As Double
        Dim 安全率F1 As Double
        Dim 安全率F2 As Double
        Dim 安全率H1 As Double
        Dim 安全率H2 As Double
        Dim 係数寿命 As Double
        Dim 必要安全率H As Double
        Dim 必要安全率K As Double
        Dim 必要安全率F As Double

        ' Either checkbox runs the whole block, which fills both the F (曲げ) and H (面圧) torque
        ' results for both gears. Allowable torque is a coefficient times module, width and a
        ' correction, and safety = allowable / 設計トルク. Example: 曲げ係数1 10, module 2, width 20 and
        ' 曲げ補正1 1 give 400. With 設計トルク 300 the rounded safety is 1.333333 and the mark is "○". A
        ' 設計トルク of 0 makes these safety factors infinite.
        If HomeDetailSettingsForm3.Instance.CheckBox8.Checked Or HomeDetailSettingsForm3.Instance.CheckBox11.Checked Then
            許容トルクF1 = 曲げ係数1 * 歯直角モジュール * 歯幅 * 曲げ補正1
            許容トルクF2 = 曲げ係数2 * 歯直角モジュール * 歯幅 * 曲げ補正2
            安全率F1 = 許容トルクF1 / 設計トルク
            安全率F2 = 許容トルクF2 / 設計トルク
            ' With a nonzero angle the torque gets the factor 0.8 / cos²β, because ^ binds tighter
            ' than /. At β = 0 the other branch runs and no 0.8 is applied, so moving β from 0 to
            ' a tiny value changes the torque by about that factor. Example: β = 15° gives 0.8 /
            ' 0.933013 ≈ 0.857437.
            If 圧力角β01 <> 0 Then
                許容トルクH1 = 面圧係数1 * 計算基市2歯底幅m * 軸直角モジュール * 歯幅 * (2 * Sg1 / (計算基市2歯底幅m + Sg1)) * (0.8 / Math.Cos(圧力角β01) ^ 2)
            End If
            If 圧力角β01 = 0 Then
                許容トルクH1 = 面圧係数1 * 計算基市2歯底幅m * 軸直角モジュール * 歯幅 * (2 * Sg1 / (計算基市2歯底幅m + Sg1))
            End If
            ' The H2 product Sg1 · 2·b / (Sg1 + b) equals the H1 product b · 2·Sg1 / (b + Sg1).
            ' The two gears therefore differ here only through 面圧係数1 and 面圧係数2. Example: b = 20
            ' and Sg1 = 40 give 20 · 80 / 60 = 40 · 40 / 60 ≈ 26.666667.
            If 圧力角β01 <> 0 Then
                許容トルクH2 = 面圧係数2 * Sg1 * 軸直角モジュール * 歯幅 * (2 * 計算基市2歯底幅m / (Sg1 + 計算基市2歯底幅m)) * (0.8 / Math.Cos(圧力角β01) ^ 2)
            End If
            If 圧力角β01 = 0 Then
                許容トルクH2 = 面圧係数2 * Sg1 * 軸直角モジュール * 歯幅 * (2 * 計算基市2歯底幅m / (Sg1 + 計算基市2歯底幅m))
            End If
            安全率H1 = 許容トルクH1 / 設計トルク
            安全率H2 = 許容トルクH2 / 設計トルク

            ' Rounds to six decimals in three steps: scale by 丸め桁, take Int (the floor, toward
            ' negative infinity), then add one only when the dropped part exceeds 0.5. Example:
            ' 2.34567849 → 2345678.49 → 2345678 → 2.345678, and 0.66666667 → 666666.67 → 666667 →
            ' 0.666667. The rounded numbers are the ones displayed and, for the torques, the ones
            ' compared below.
            Dim 丸め桁 As Double = 1000000.0
            Dim 丸め値 As Double = 許容トルクF1
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            ' A dropped part of exactly 0.5 is not rounded up, so exact halves go down. Because
            ' Int floors, negatives still land on the nearest value. Example: -1.2345678 →
            ' -1234567.8 → Int -1234568, dropped part 0.2 → -1.234568.
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクF1 = 丸め値
            丸め値 = 許容トルクF2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクF2 = 丸め値
            丸め値 = 安全率F1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F1 = 丸め値
            丸め値 = 安全率F2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F2 = 丸め値
            丸め値 = 許容トルクH1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクH1 = 丸め値
            丸め値 = 許容トルクH2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクH2 = 丸め値
            丸め値 = 安全率H1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H1 = 丸め値
            丸め値 = 安全率H2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H2 = 丸め値
            丸め値 = 安全率F1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F1 = 丸め値
            丸め値 = 安全率F2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F2 = 丸め値
            丸め値 = 安全率H1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H1 = 丸め値
            丸め値 = 安全率H2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H2 = 丸め値

            ' The unrounded 設計トルク is compared with the rounded allowable torque, and equality
            ' counts as a pass ("○"). If either value is NaN, both tests are false and the box
            ' keeps whatever text it already had.
            If 設計トルク <= 許容トルクF1 Then
                解析強度.Instance.TextBox40.Text = "○"
            End If
            If 設計トルク > 許容トルクF1 Then
                解析強度.Instance.TextBox40.Text = "X"
            End If
            If 設計トルク <= 許容トルクF2 Then
                解析強度.Instance.TextBox38.Text = "○"
            End If
            If 設計トルク > 許容トルクF2 Then
                解析強度.Instance.TextBox38.Text = "X"
            End If
            解析強度.Instance.TextBox42.Text = CStr(設計トルク)
            解析強度.Instance.TextBox41.Text = CStr(許容トルクF1)
            解析強度.Instance.TextBox39.Text = CStr(許容トルクF2)
            解析強度.Instance.TextBox95.Text = CStr(安全率F1)
            解析強度.Instance.TextBox97.Text = CStr(安全率F2)
            ' The surface marks follow the same rule, using whichever β branch set 許容トルクH1 and
            ' 許容トルクH2 above.
            If 設計トルク <= 許容トルクH1 Then
                解析強度.Instance.TextBox35.Text = "○"
            End If
            If 設計トルク > 許容トルクH1 Then
                解析強度.Instance.TextBox35.Text = "X"
            End If
            If 設計トルク <= 許容トルクH2 Then
                解析強度.Instance.TextBox33.Text = "○"
            End If
            If 設計トルク > 許容トルクH2 Then
                解析強度.Instance.TextBox33.Text = "X"
            End If
            解析強度.Instance.TextBox37.Text = CStr(設計トルク)
            解析強度.Instance.TextBox36.Text = CStr(許容トルクH1)
            解析強度.Instance.TextBox34.Text = CStr(許容トルクH2)
            解析強度.Instance.TextBox96.Text = CStr(安全率H1)
            解析強度.Instance.TextBox98.Text = CStr(安全率H2)
            ' The same marks and values are written a second time into another group of result
            ' boxes. A change to one group's output needs the same change here to keep the two
            ' groups consistent.
            If 設計トルク <= 許容トルクF1 Then
                解析強度.Instance.TextBox10.Text = "○"
            End If
            If 設計トルク > 許容トルクF1 Then
                解析強度.Instance.TextBox10.Text = "X"
            End If
            If 設計トルク <= 許容トルクF2 Then
                解析強度.Instance.TextBox16.Text = "○"
            End If
            If 設計トルク > 許容トルクF2 Then
                解析強度.Instance.TextBox16.Text = "X"
            End If
            解析強度.Instance.TextBox12.Text = CStr(設計トルク)
            解析強度.Instance.TextBox11.Text = CStr(許容トルクF1)
            解析強度.Instance.TextBox17.Text = CStr(許容トルクF2)
            解析強度.Instance.TextBox120.Text = CStr(安全率F1)
            解析強度.Instance.TextBox122.Text = CStr(安全率F2)
            ' Second copy of the surface results: TextBox13 and TextBox24 carry the same marks as
            ' TextBox35 and TextBox33.
            If 設計トルク <= 許容トルクH1 Then
                解析強度.Instance.TextBox13.Text = "○"
            End If
            If 設計トルク > 許容トルクH1 Then
                解析強度.Instance.TextBox13.Text = "X"
            End If
            If 設計トルク <= 許容トルクH2 Then
                解析強度.Instance.TextBox24.Text = "○"
            End If
            If 設計トルク > 許容トルクH2 Then
                解析強度.Instance.TextBox24.Text = "X"
            End If
            解析強度.Instance.TextBox15.Text = CStr(設計トルク)
            解析強度.Instance.TextBox14.Text = CStr(許容トルクH1)
            解析強度.Instance.TextBox25.Text = CStr(許容トルクH2)
            解析強度.Instance.TextBox121.Text = CStr(安全率H1)
            解析強度.Instance.TextBox123.Text = CStr(安全率H2)
        End If

        解析強度.Instance.CheckBox5.Checked = False
        ' CheckBox5 alone controls the stress block below; its tick is mirrored before that
        ' block's coefficients are read.
        If HomeDetailSettingsForm3.Instance.CheckBox5.Checked Then
            解析強度.Instance.CheckBox5.Checked = True
        End If
        設定表示設定.Instance.RadioButton41.Checked = True

        係数K1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox63.Text)
        係数K2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox216.Text)
        係数L1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox65.Text)
        係数L2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox215.Text)
        係数M1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox162.Text)
        係数M2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox204.Text)
        係数A1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox205.Text)
        係数A2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox203.Text)
        係数B1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox208.Text)
        係数B2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox132.Text)
        係数C1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox210.Text)
        係数C2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox66.Text)
        許容値1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox51.Text)
        許容値2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox218.Text)
        必要安全率K = CDbl(HomeDetailSettingsForm3.Instance.TextBox154.Text)

        ' Both gears use 設計トルクm1. It and 設計トルクm2 both hold 設計トルク. Stress = T · K · L · (M · A
        ' · B · C) / (歯直角モジュール · 歯幅 · cos αt), so αt near 90° makes the stress very
        ' large.
        If HomeDetailSettingsForm3.Instance.CheckBox5.Checked Then
            計算値1 = 設計トルクm1 * (係数K1 * 係数L1 * (係数M1 * 係数A1 * 係数B1 * 係数C1) / (歯直角モジュール * 歯幅 * Math.Cos(圧力角αt)))
            計算値2 = 設計トルクm1 * (係数K2 * 係数L2 * (係数M2 * 係数A2 * 係数B2 * 係数C2) / (歯直角モジュール * 歯幅 * Math.Cos(圧力角αt)))
            許容計算値1 = 許容値1 / 必要安全率K
            許容計算値2 = 許容値2 / 必要安全率K
            安全率F1 = 許容値1 / 必要安全率K / 計算値1
            安全率F2 = 許容値2 / 必要安全率K / 計算値2

            ' Six-decimal rounding of the stresses, their limits 許容値 / 必要安全率K and the safety
            ' factors. The safety factors were computed from unrounded stresses. Example with
            ' 係数K1, L1, M1, A1, B1 and C1 all 1, 設計トルク 1000, module 2, width 20 and αt 20°: 1000 /
            ' (40 · 0.939693) ≈ 26.604444. Then 許容値1 200 over 必要安全率K 1.5 gives 133.333333, and the
            ' safety factor is about 5.0117.
            Dim 丸め桁 As Double = 1000000.0
            Dim 丸め値 As Double = 予備値1
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            予備値1 = 丸め値
            丸め値 = 予備値2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            予備値2 = 丸め値
            丸め値 = 計算値1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            計算値1 = 丸め値
            丸め値 = 計算値2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            計算値2 = 丸め値
            丸め値 = 許容計算値1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容計算値1 = 丸め値
            丸め値 = 許容計算値2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容計算値2 = 丸め値
            丸め値 = 安全率F1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F1 = 丸め値
            丸め値 = 安全率F2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F2 = 丸め値

            ' The pass test recomputes 許容値1 / 必要安全率K unrounded, while the neighbouring box shows
            ' the rounded 許容計算値1; 計算値1 itself is already rounded. A 必要安全率K of 0 makes a positive
            ' limit infinite, so the stress passes.
            If 計算値1 <= 許容値1 / 必要安全率K Then
                解析強度.Instance.TextBox43.Text = "○"
            End If
            If 計算値1 > 許容値1 / 必要安全率K Then
                解析強度.Instance.TextBox43.Text = "X"
            End If
            If 計算値2 <= 許容値2 / 必要安全率K Then
                解析強度.Instance.TextBox45.Text = "○"
            End If
            If 計算値2 > 許容値2 / 必要安全率K Then
                解析強度.Instance.TextBox45.Text = "X"
            End If
            解析強度.Instance.TextBox76.Text = CStr(計算値1)
            解析強度.Instance.TextBox132.Text = CStr(計算値2)
            解析強度.Instance.TextBox69.Text = CStr(許容計算値1)
            解析強度.Instance.TextBox71.Text = CStr(許容計算値2)
            解析強度.Instance.TextBox101.Text = CStr(安全率F1)
            解析強度.Instance.TextBox103.Text = CStr(安全率F2)
            ' The second display group repeats the marks and values and additionally shows 必要安全率K.
            If 計算値1 <= 許容値1 / 必要安全率K Then
                解析強度.Instance.TextBox80.Text = "○"
            End If
            If 計算値1 > 許容値1 / 必要安全率K Then
                解析強度.Instance.TextBox80.Text = "X"
            End If
            If 計算値2 <= 許容値2 / 必要安全率K Then
                解析強度.Instance.TextBox79.Text = "○"
            End If
            If 計算値2 > 許容値2 / 必要安全率K Then
                解析強度.Instance.TextBox79.Text = "X"
            End If
            解析強度.Instance.TextBox81.Text = CStr(計算値1)
            解析強度.Instance.TextBox131.Text = CStr(計算値2)
            解析強度.Instance.TextBox82.Text = CStr(許容計算値1)
            解析強度.Instance.TextBox78.Text = CStr(許容計算値2)
            解析強度.Instance.TextBox154.Text = CStr(必要安全率K)
            解析強度.Instance.TextBox117.Text = CStr(安全率F1)
            解析強度.Instance.TextBox124.Text = CStr(安全率F2)
        End If

        解析強度.Instance.CheckBox6.Checked = False
        ' CheckBox6 is mirrored here. The contact block below also runs for CheckBox3, because the
        ' EHP block that CheckBox3 gates reads 接触応力1.
        If HomeDetailSettingsForm3.Instance.CheckBox6.Checked Then
            解析強度.Instance.CheckBox6.Checked = True
        End If
        設定表示設定.Instance.RadioButton41.Checked = True

        縦弾性係数1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox245.Text)
        縦弾性係数2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox231.Text)
        係数A1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox205.Text)
        係数A2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox203.Text)
        係数B1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox208.Text)
        係数B2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox132.Text)
        係数C1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox210.Text)
        係数C2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox66.Text)
        ' The A, B and C coefficients are copied into other boxes of the settings form. Running
        ' this method therefore changes that form's contents even when no section is ticked.
        HomeDetailSettingsForm3.Instance.TextBox243.Text = CStr(係数A1)
        HomeDetailSettingsForm3.Instance.TextBox232.Text = CStr(係数A2)
        HomeDetailSettingsForm3.Instance.TextBox262.Text = CStr(係数B1)
        HomeDetailSettingsForm3.Instance.TextBox244.Text = CStr(係数B2)
        HomeDetailSettingsForm3.Instance.TextBox230.Text = CStr(係数C1)
        HomeDetailSettingsForm3.Instance.TextBox258.Text = CStr(係数C2)
        πm1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox172.Text)
        πm2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox173.Text)
        必要安全率H = CDbl(HomeDetailSettingsForm3.Instance.TextBox198.Text)

        ' With both boxes clear this is skipped and 接触応力1 stays 0 for the EHP step. Load = 設計トルク /
        ' (width · radius) · (ratio + 1) / ratio, with Sg2 as the ratio for gear 1 and 圧力角α0 for
        ' gear 2. Example: torque 100, width 10, radius 20 and Sg2 2 give 0.5 · 1.5 = 0.75. ZH
        ' example: rd2 0, αt 20° and 接触率Cσ 1 give 2 / √0.642788 ≈ 2.494577. A negative value under
        ' Math.Sqrt yields NaN.
        If HomeDetailSettingsForm3.Instance.CheckBox6.Checked Or HomeDetailSettingsForm3.Instance.CheckBox3.Checked Then
            面圧負荷1 = 設計トルクm1 / (歯幅 * 歯元曲線先端半径m1) * ((Sg2 + 1) / Sg2)
            領域係数ZH = 2 * Math.Sqrt(Math.Cos(rd2)) / Math.Sqrt(接触率Cσ * Math.Sin(2 * 圧力角αt))
            材料定数ZE1 = Math.Sqrt(0.35 * 縦弾性係数1 * 縦弾性係数2 / (縦弾性係数1 + 縦弾性係数2))
            接触応力1 = Math.Sqrt(面圧負荷1) * 領域係数ZH * 材料定数ZE1 * Math.Sqrt(係数A1) * Math.Sqrt(係数B1) * Math.Sqrt(係数C1)
            面圧負荷2 = 設計トルクm1 / (歯幅 * 歯元曲線先端半径m2) * ((圧力角α0 + 1) / 圧力角α0)
            材料定数ZE2 = Math.Sqrt(0.35 * 縦弾性係数1 * 縦弾性係数2 / (縦弾性係数1 + 縦弾性係数2))
            接触応力2 = Math.Sqrt(面圧負荷2) * 領域係数ZH * 材料定数ZE2 * Math.Sqrt(係数A2) * Math.Sqrt(係数B2) * Math.Sqrt(係数C2)
            許容接触応力1 = πm1 / 必要安全率H
            許容接触応力2 = πm2 / 必要安全率H
            安全率H1 = πm1 / 必要安全率H / 接触応力1
            安全率H2 = πm2 / 必要安全率H / 接触応力2

            ' This block rounds to four decimals (丸め桁 10000) rather than six. The rounded 接触応力1 is
            ' the value the EHP block receives. ZE1 and ZE2 come from the same formula and are
            ' equal. Example: 縦弾性係数1 = 縦弾性係数2 = 206000 gives √(0.35 · 103000) = √36050 ≈ 189.868.
            Dim 丸め桁 As Double = 10000
            Dim 丸め値 As Double = 予備値3
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            予備値3 = 丸め値
            丸め値 = 面圧応力2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            面圧応力2 = 丸め値
            丸め値 = 接触応力1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            接触応力1 = 丸め値
            丸め値 = 接触応力2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            接触応力2 = 丸め値
            丸め値 = 許容接触応力1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容接触応力1 = 丸め値
            丸め値 = 許容接触応力2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容接触応力2 = 丸め値
            丸め値 = 安全率H1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H1 = 丸め値
            丸め値 = 安全率H2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H2 = 丸め値

            ' πm1 and πm2 serve as the allowable values here. Each is divided by 必要安全率H afresh,
            ' unrounded, for the test, and the rounded 許容接触応力 is shown beside it. A NaN stress
            ' fails both tests and leaves the mark unchanged.
            If 接触応力1 <= πm1 / 必要安全率H Then
                解析強度.Instance.TextBox44.Text = "○"
            End If
            If 接触応力1 > πm1 / 必要安全率H Then
                解析強度.Instance.TextBox44.Text = "X"
            End If
            If 接触応力2 <= πm2 / 必要安全率H Then
                解析強度.Instance.TextBox46.Text = "○"
            End If
            If 接触応力2 > πm2 / 必要安全率H Then
                解析強度.Instance.TextBox46.Text = "X"
            End If
            解析強度.Instance.TextBox75.Text = CStr(接触応力1)
            解析強度.Instance.TextBox70.Text = CStr(許容接触応力1)
            解析強度.Instance.TextBox72.Text = CStr(許容接触応力2)
            解析強度.Instance.TextBox102.Text = CStr(安全率H1)
            解析強度.Instance.TextBox104.Text = CStr(安全率H2)
            ' The second display group repeats these marks and also shows 必要安全率H.
            If 接触応力1 <= πm1 / 必要安全率H Then
                解析強度.Instance.TextBox90.Text = "○"
            End If
            If 接触応力1 > πm1 / 必要安全率H Then
                解析強度.Instance.TextBox90.Text = "X"
            End If
            If 接触応力2 <= πm2 / 必要安全率H Then
                解析強度.Instance.TextBox89.Text = "○"
            End If
            If 接触応力2 > πm2 / 必要安全率H Then
                解析強度.Instance.TextBox89.Text = "X"
            End If
            解析強度.Instance.TextBox91.Text = CStr(接触応力1)
            解析強度.Instance.TextBox92.Text = CStr(許容接触応力1)
            解析強度.Instance.TextBox88.Text = CStr(許容接触応力2)
            解析強度.Instance.TextBox198.Text = CStr(必要安全率H)
            解析強度.Instance.TextBox118.Text = CStr(安全率H1)
            解析強度.Instance.TextBox126.Text = CStr(安全率H2)
        End If

        解析強度.Instance.CheckBox3.Checked = False
        ' CheckBox3 gates only the EHP block. 接触応力基準 and TextBox133 are set regardless, so
        ' TextBox133 shows 0 when neither CheckBox6 nor CheckBox3 was ticked. The angular speeds
        ' just below are ω1 = 回転数 · 2π and ω2 = ω1 / Sg2.
        If HomeDetailSettingsForm3.Instance.CheckBox3.Checked Then
            解析強度.Instance.CheckBox3.Checked = True
        End If
        設定表示設定.Instance.RadioButton41.Checked = True

        接触応力基準 = 接触応力1
        解析強度.Instance.TextBox133.Text = CStr(接触応力基準)
        回転数 = CDbl(HomeDetailSettingsForm3.Instance.TextBox24.Text)
        回転数m2 = 回転数 / Sg2
        角速度m1 = 回転数 * 2 * π
        角速度m2 = 角速度m1 / Sg2
        係数寿命 = CDbl(HomeDetailSettingsForm3.Instance.TextBox150.Text)
        許容EHP1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox178.Text)
        許容EHP2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox177.Text)

        If HomeDetailSettingsForm3.Instance.CheckBox3.Checked Then
            ' One EHPm serves both gears, and each gear's safety is its own allowable EHP divided
            ' by it. Example: 回転数 10 and Sg2 2 give ω1 ≈ 62.831853 and ω2 ≈ 31.415927. With 接触応力基準
            ' 1000 and 係数寿命 1, EHPm ≈ 94247.78. An EHPm of 0 gives infinite safety factors, or NaN
            ' when an allowable is also 0.
            EHPm = 接触応力基準 * (角速度m2 + 角速度m1) * 係数寿命
            安全率P1 = 許容EHP1 / EHPm
            安全率P2 = 許容EHP2 / EHPm

            ' The safety factors above were computed from the unrounded EHPm, but EHPm is rounded
            ' here first, and the tests below compare that rounded value.
            Dim 丸め桁 As Double = 1000000.0
            Dim 丸め値 As Double = EHPm
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            EHPm = 丸め値
            丸め値 = 安全率P1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率P1 = 丸め値
            丸め値 = 安全率P2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率P2 = 丸め値

            ' Here the computed value sits on the left: an EHPm at or below 許容EHP1 passes, and
            ' equality counts as "○".
            If EHPm <= 許容EHP1 Then
                解析強度.Instance.TextBox47.Text = "○"
            End If
            If EHPm > 許容EHP1 Then
                解析強度.Instance.TextBox47.Text = "X"
            End If
            If EHPm <= 許容EHP2 Then
                解析強度.Instance.TextBox49.Text = "○"
            End If
            If EHPm > 許容EHP2 Then
                解析強度.Instance.TextBox49.Text = "X"
            End If
            解析強度.Instance.TextBox77.Text = CStr(EHPm)
            解析強度.Instance.TextBox73.Text = CStr(許容EHP1)
            解析強度.Instance.TextBox74.Text = CStr(許容EHP2)
            解析強度.Instance.TextBox99.Text = CStr(安全率P1)
            解析強度.Instance.TextBox100.Text = CStr(安全率P2)
            ' The second display group receives the same EHP marks, values and safety factors.
            If EHPm <= 許容EHP1 Then
                解析強度.Instance.TextBox85.Text = "○"
            End If
            If EHPm > 許容EHP1 Then
                解析強度.Instance.TextBox85.Text = "X"
            End If
            If EHPm <= 許容EHP2 Then
                解析強度.Instance.TextBox84.Text = "○"
            End If
            If EHPm > 許容EHP2 Then
                解析強度.Instance.TextBox84.Text = "X"
            End If
            解析強度.Instance.TextBox86.Text = CStr(EHPm)
            解析強度.Instance.TextBox87.Text = CStr(許容EHP1)
            解析強度.Instance.TextBox83.Text = CStr(許容EHP2)
            解析強度.Instance.TextBox119.Text = CStr(安全率P1)
            解析強度.Instance.TextBox125.Text = CStr(安全率P2)
        End If

        解析強度.Instance.CheckBox9.Checked = False
        解析強度.Instance.CheckBox10.Checked = False

        ' CheckBox9 and CheckBox10 are mirrored separately, but either one runs the single block
        ' below for both gears.
        If HomeDetailSettingsForm3.Instance.CheckBox9.Checked Then
            解析強度.Instance.CheckBox9.Checked = True
        End If

        If HomeDetailSettingsForm3.Instance.CheckBox10.Checked Then
            解析強度.Instance.CheckBox10.Checked = True
        End If
        設定表示設定.Instance.RadioButton41.Checked = True

        係数D1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox72.Text)
        係数E1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox71.Text)
        係数F1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox73.Text)
        係数D2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox75.Text)
        係数E2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox74.Text)
        係数F2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox77.Text)
        必要安全率F = CDbl(HomeDetailSettingsForm3.Instance.TextBox2.Text)
        係数G1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox49.Text)
        係数G2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox69.Text)
        必要安全率P = CDbl(HomeDetailSettingsForm3.Instance.TextBox6.Text)

        ' F = 係数F · module · width · D / E. H1 = G1 · r1 · width · Sg2_WA / (Sg2_WA + 1), and H2
        ' uses 圧力角α0_WA. Safety = allowable / required factor / σ1, so σ1 is the applied value.
        ' Example: 係数F1 10, module 2, width 20, D1 1 and E1 2 give 200, then 必要安全率F 1.25 gives
        ' 160. σ1 100 gives safety 1.6 and "○". G1 5, r1 20, width 20 and Sg2_WA 3 give 5 · 400 ·
        ' 0.75 = 1500. A zero E gives an infinite torque.
        If HomeDetailSettingsForm3.Instance.CheckBox9.Checked Or HomeDetailSettingsForm3.Instance.CheckBox10.Checked Then
            許容トルクF3 = 係数F1 * 歯直角モジュール * 歯幅 * 係数D1 / 係数E1
            許容トルクF4 = 係数F2 * 歯直角モジュール * 歯幅 * 係数D2 / 係数E2
            設計トルクF3 = 許容トルクF3 / 必要安全率F
            設計トルクF4 = 許容トルクF4 / 必要安全率F
            安全率F1 = 許容トルクF3 / 必要安全率F / σ1
            安全率F2 = 許容トルクF4 / 必要安全率F / σ1
            許容トルクH1 = 係数G1 * 遷移曲線先端半径m1 * 歯幅 * Sg2_WA / (Sg2_WA + 1)
            許容トルクH2 = 係数G2 * 遷移曲線先端半径m2 * 歯幅 * 圧力角α0_WA / (圧力角α0_WA + 1)
            安全率H1 = 許容トルクH1 / 必要安全率P / σ1
            安全率H2 = 許容トルクH2 / 必要安全率P / σ1
            設計トルクF3 = 許容トルクF3 / 必要安全率F
            設計トルクF4 = 許容トルクF4 / 必要安全率F
            設計トルクH1 = 許容トルクH1 / 必要安全率P
            設計トルクH2 = 許容トルクH2 / 必要安全率P

            ' All ten results of this block are rounded to six decimals. The tests below divide
            ' the rounded allowable torques by the required factor afresh instead of reading the
            ' rounded 設計トルク values.
            Dim 丸め桁 As Double = 1000000.0
            Dim 丸め値 As Double = 許容トルクF3
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクF3 = 丸め値
            丸め値 = 許容トルクF4
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクF4 = 丸め値
            丸め値 = 設計トルクF3
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計トルクF3 = 丸め値
            丸め値 = 設計トルクF4
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計トルクF4 = 丸め値
            丸め値 = 安全率F1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F1 = 丸め値
            丸め値 = 安全率F2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F2 = 丸め値
            丸め値 = 許容トルクH1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクH1 = 丸め値
            丸め値 = 許容トルクH2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクH2 = 丸め値
            丸め値 = 設計トルクH1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計トルクH1 = 丸め値
            丸め値 = 設計トルクH2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計トルクH2 = 丸め値
            丸め値 = 安全率H1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H1 = 丸め値
            丸め値 = 安全率H2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H2 = 丸め値

            ' σ1 at or below 許容トルクF3 / 必要安全率F passes, and the rounded quotients 設計トルクF3 and
            ' 設計トルクF4 are displayed beside σ1.
            If σ1 <= 許容トルクF3 / 必要安全率F Then
                解析強度.Instance.TextBox51.Text = "○"
            End If
            If σ1 > 許容トルクF3 / 必要安全率F Then
                解析強度.Instance.TextBox51.Text = "X"
            End If
            If σ1 <= 許容トルクF4 / 必要安全率F Then
                解析強度.Instance.TextBox53.Text = "○"
            End If
            If σ1 > 許容トルクF4 / 必要安全率F Then
                解析強度.Instance.TextBox53.Text = "X"
            End If
            解析強度.Instance.TextBox50.Text = CStr(σ1)
            解析強度.Instance.TextBox61.Text = CStr(設計トルクF3)
            解析強度.Instance.TextBox63.Text = CStr(設計トルクF4)
            解析強度.Instance.TextBox109.Text = CStr(安全率F1)
            解析強度.Instance.TextBox111.Text = CStr(安全率F2)
            ' The surface tests use 必要安全率P as read from TextBox6 at this point. The CheckBox7 and
            ' CheckBox2 blocks later reload it from TextBox22.
            If σ1 <= 許容トルクH1 / 必要安全率P Then
                解析強度.Instance.TextBox52.Text = "○"
            End If
            If σ1 > 許容トルクH1 / 必要安全率P Then
                解析強度.Instance.TextBox52.Text = "X"
            End If
            If σ1 <= 許容トルクH2 / 必要安全率P Then
                解析強度.Instance.TextBox54.Text = "○"
            End If
            If σ1 > 許容トルクH2 / 必要安全率P Then
                解析強度.Instance.TextBox54.Text = "X"
            End If
            解析強度.Instance.TextBox48.Text = CStr(σ1)
            解析強度.Instance.TextBox62.Text = CStr(設計トルクH1)
            解析強度.Instance.TextBox64.Text = CStr(設計トルクH2)
            解析強度.Instance.TextBox110.Text = CStr(安全率H1)
            解析強度.Instance.TextBox112.Text = CStr(安全率H2)
            ' The second group repeats the F results and also shows 必要安全率F.
            If σ1 <= 許容トルクF3 / 必要安全率F Then
                解析強度.Instance.TextBox1.Text = "○"
            End If
            If σ1 > 許容トルクF3 / 必要安全率F Then
                解析強度.Instance.TextBox1.Text = "X"
            End If
            If σ1 <= 許容トルクF4 / 必要安全率F Then
                解析強度.Instance.TextBox18.Text = "○"
            End If
            If σ1 > 許容トルクF4 / 必要安全率F Then
                解析強度.Instance.TextBox18.Text = "X"
            End If
            解析強度.Instance.TextBox8.Text = CStr(σ1)
            解析強度.Instance.TextBox9.Text = CStr(設計トルクF3)
            解析強度.Instance.TextBox26.Text = CStr(設計トルクF4)
            解析強度.Instance.TextBox22.Text = CStr(必要安全率F)
            解析強度.Instance.TextBox113.Text = CStr(安全率F1)
            解析強度.Instance.TextBox127.Text = CStr(安全率F2)
            ' The second group repeats the H results and also shows 必要安全率P.
            If σ1 <= 許容トルクH1 / 必要安全率P Then
                解析強度.Instance.TextBox19.Text = "○"
            End If
            If σ1 > 許容トルクH1 / 必要安全率P Then
                解析強度.Instance.TextBox19.Text = "X"
            End If
            If σ1 <= 許容トルクH2 / 必要安全率P Then
                解析強度.Instance.TextBox27.Text = "○"
            End If
            If σ1 > 許容トルクH2 / 必要安全率P Then
                解析強度.Instance.TextBox27.Text = "X"
            End If
            解析強度.Instance.TextBox20.Text = CStr(σ1)
            解析強度.Instance.TextBox21.Text = CStr(設計トルクH1)
            解析強度.Instance.TextBox28.Text = CStr(設計トルクH2)
            解析強度.Instance.TextBox23.Text = CStr(必要安全率P)
            解析強度.Instance.TextBox114.Text = CStr(安全率H1)
            解析強度.Instance.TextBox128.Text = CStr(安全率H2)
        End If

        解析強度.Instance.CheckBox4.Checked = False
        解析強度.Instance.CheckBox1.Checked = False
        ' CheckBox4 and CheckBox1 each run their own block below. Both blocks share the
        ' coefficient reads that follow.
        If HomeDetailSettingsForm3.Instance.CheckBox4.Checked Then
            解析強度.Instance.CheckBox4.Checked = True
        End If
        If HomeDetailSettingsForm3.Instance.CheckBox1.Checked Then
            解析強度.Instance.CheckBox1.Checked = True
        End If
        設定表示設定.Instance.RadioButton41.Checked = True

        係数H1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox1.Text)
        必要安全率F = CDbl(HomeDetailSettingsForm3.Instance.TextBox20.Text)
        係数J1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox54.Text)
        係数D1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox33.Text)
        係数N1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox60.Text)
        係数O1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox59.Text)
        係数P1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox3.Text)
        係数Q1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox5.Text)
        係数R1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox8.Text)
        係数S1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox7.Text)
        係数T1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox164.Text)
        係数U1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox9.Text)
        係数V1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox13.Text)
        係数H2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox90.Text)
        係数J2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox84.Text)
        係数D2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox83.Text)
        係数N2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox81.Text)
        係数O2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox80.Text)
        係数P2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox89.Text)
        係数L2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox88.Text)
        係数R2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox96.Text)
        係数A2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox95.Text)
        係数T2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox163.Text)
        係数U2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox94.Text)
        係数V2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox93.Text)

        ' 必要安全率F, 係数D1, 係数L2, 係数A2 and the other 係数 values were just re-read from different
        ' boxes than the earlier sections used. Moving this section above those reads would
        ' change its inputs. Stress = σ1 / (歯直角モジュール · 歯幅) times six factors, and
        ' gear 2 uses 係数L2 and 係数A2 where gear 1 uses 係数Q1 and 係数S1. Example: 許容曲げ応力1 of 300
        ' with 必要安全率F of 1.5 gives a limit of 200, and a stress of 160 gives a safety factor
        ' of 1.25.
        If HomeDetailSettingsForm3.Instance.CheckBox4.Checked Then
            曲げ応力1 = σ1 / (歯直角モジュール * 歯幅) * (係数P1 * 係数Q1 * 係数R1 * 係数S1 * 係数T1 * 係数V1)
            曲げ応力2 = σ1 / (歯直角モジュール * 歯幅) * (係数P2 * 係数L2 * 係数R2 * 係数A2 * 係数T2 * 係数V2)
            許容曲げ応力1 = 1.5 * 係数H1 * 係数J1 * 係数D1 * 係数N1 / 係数O1
            設計曲げ応力1 = 許容曲げ応力1 / 必要安全率F
            許容曲げ応力2 = 1.5 * 係数H2 * 係数J2 * 係数D2 * 係数N2 / 係数O2
            設計曲げ応力2 = 許容曲げ応力2 / 必要安全率F
            安全率F1 = 許容曲げ応力1 / 必要安全率F / 曲げ応力1
            安全率F2 = 許容曲げ応力2 / 必要安全率F / 曲げ応力2

            ' This rounds the CheckBox4 results; 許容曲げ応力1 and 許容曲げ応力2 stay unrounded and enter the
            ' tests that way. Example: 係数H1 200, J1, D1 and N1 1 and O1 1.2 give 1.5 · 200 / 1.2 =
            ' 250. A 係数O1 of 0 makes the allowable infinite.
            Dim 丸め桁 As Double = 1000000.0
            Dim 丸め値 As Double = 曲げ応力1
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            曲げ応力1 = 丸め値
            丸め値 = 曲げ応力2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            曲げ応力2 = 丸め値
            丸め値 = 設計曲げ応力1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計曲げ応力1 = 丸め値
            丸め値 = 設計曲げ応力2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計曲げ応力2 = 丸め値
            丸め値 = 安全率F1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F1 = 丸め値
            丸め値 = 安全率F2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F2 = 丸め値

            ' A stress at or below 許容曲げ応力 / 必要安全率F passes. A zero stress, for example from σ1 = 0,
            ' shows "○" with an infinite safety factor.
            If 曲げ応力1 <= 許容曲げ応力1 / 必要安全率F Then
                解析強度.Instance.TextBox139.Text = "○"
            End If
            If 曲げ応力1 > 許容曲げ応力1 / 必要安全率F Then
                解析強度.Instance.TextBox139.Text = "X"
            End If
            If 曲げ応力2 <= 許容曲げ応力2 / 必要安全率F Then
                解析強度.Instance.TextBox140.Text = "○"
            End If
            If 曲げ応力2 > 許容曲げ応力2 / 必要安全率F Then
                解析強度.Instance.TextBox140.Text = "X"
            End If
            解析強度.Instance.TextBox138.Text = CStr(曲げ応力1)
            解析強度.Instance.TextBox165.Text = CStr(曲げ応力2)
            解析強度.Instance.TextBox136.Text = CStr(設計曲げ応力1)
            解析強度.Instance.TextBox137.Text = CStr(設計曲げ応力2)
            解析強度.Instance.TextBox134.Text = CStr(安全率F1)
            解析強度.Instance.TextBox135.Text = CStr(安全率F2)
            ' The second group repeats the stress results and shows the 必要安全率F read from
            ' TextBox20.
            If 曲げ応力1 <= 許容曲げ応力1 / 必要安全率F Then
                解析強度.Instance.TextBox153.Text = "○"
            End If
            If 曲げ応力1 > 許容曲げ応力1 / 必要安全率F Then
                解析強度.Instance.TextBox153.Text = "X"
            End If
            If 曲げ応力2 <= 許容曲げ応力2 / 必要安全率F Then
                解析強度.Instance.TextBox152.Text = "○"
            End If
            If 曲げ応力2 > 許容曲げ応力2 / 必要安全率F Then
                解析強度.Instance.TextBox152.Text = "X"
            End If
            解析強度.Instance.TextBox155.Text = CStr(曲げ応力1)
            解析強度.Instance.TextBox166.Text = CStr(曲げ応力2)
            解析強度.Instance.TextBox156.Text = CStr(設計曲げ応力1)
            解析強度.Instance.TextBox151.Text = CStr(設計曲げ応力2)
            解析強度.Instance.TextBox150.Text = CStr(必要安全率F)
            解析強度.Instance.TextBox149.Text = CStr(安全率F1)
            解析強度.Instance.TextBox148.Text = CStr(安全率F2)
        End If

        ' This turns the allowable stress back into a torque: 許容曲げ応力1 · module · width / (P1 · Q1
        ' · R1) / (S1 · U1 · V1). The CheckBox4 stress uses 係数T1 where this uses 係数U1. Example:
        ' 許容曲げ応力1 250, module 2, width 20 and all six coefficients 1 give 10000, and 必要安全率F 1.25
        ' then gives 8000. Gear 2 uses 係数L2 and 係数A2 where gear 1 uses 係数Q1 and 係数S1.
        If HomeDetailSettingsForm3.Instance.CheckBox1.Checked Then
            許容曲げ応力1 = 1.5 * 係数H1 * 係数J1 * 係数D1 * 係数N1 / 係数O1
            許容トルクF3 = 許容曲げ応力1 * (歯直角モジュール * 歯幅 / (係数P1 * 係数Q1 * 係数R1)) * (1 / (係数S1 * 係数U1 * 係数V1))
            許容曲げ応力2 = 1.5 * 係数H2 * 係数J2 * 係数D2 * 係数N2 / 係数O2
            許容トルクF4 = 許容曲げ応力2 * (歯直角モジュール * 歯幅 / (係数P2 * 係数L2 * 係数R2)) * (1 / (係数A2 * 係数U2 * 係数V2))
            設計トルクF3 = 許容トルクF3 / 必要安全率F
            設計トルクF4 = 許容トルクF4 / 必要安全率F
            安全率F1 = 許容トルクF3 / 必要安全率F / σ1
            安全率F2 = 許容トルクF4 / 必要安全率F / σ1

            ' These values overwrite the F3/F4 numbers from the CheckBox9/10 block. That block's
            ' boxes were already filled, so its displayed output is unaffected.
            Dim 丸め桁 As Double = 1000000.0
            Dim 丸め値 As Double = 許容トルクF3
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクF3 = 丸め値
            丸め値 = 許容トルクF4
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクF4 = 丸め値
            丸め値 = 設計トルクF3
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計トルクF3 = 丸め値
            丸め値 = 設計トルクF4
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計トルクF4 = 丸め値
            丸め値 = 安全率F1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F1 = 丸め値
            丸め値 = 安全率F2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率F2 = 丸め値

            ' σ1 is compared with the unrounded quotient 許容トルクF3 / 必要安全率F, and equality passes.
            If σ1 <= 許容トルクF3 / 必要安全率F Then
                解析強度.Instance.TextBox55.Text = "○"
            End If
            If σ1 > 許容トルクF3 / 必要安全率F Then
                解析強度.Instance.TextBox55.Text = "X"
            End If
            If σ1 <= 許容トルクF4 / 必要安全率F Then
                解析強度.Instance.TextBox57.Text = "○"
            End If
            If σ1 > 許容トルクF4 / 必要安全率F Then
                解析強度.Instance.TextBox57.Text = "X"
            End If
            解析強度.Instance.TextBox60.Text = CStr(σ1)
            解析強度.Instance.TextBox65.Text = CStr(設計トルクF3)
            解析強度.Instance.TextBox67.Text = CStr(設計トルクF4)
            解析強度.Instance.TextBox105.Text = CStr(安全率F1)
            解析強度.Instance.TextBox107.Text = CStr(安全率F2)
            ' The second group repeats these results and shows 必要安全率F in TextBox93.
            If σ1 <= 許容トルクF3 / 必要安全率F Then
                解析強度.Instance.TextBox5.Text = "○"
            End If
            If σ1 > 許容トルクF3 / 必要安全率F Then
                解析強度.Instance.TextBox5.Text = "X"
            End If
            If σ1 <= 許容トルクF4 / 必要安全率F Then
                解析強度.Instance.TextBox30.Text = "○"
            End If
            If σ1 > 許容トルクF4 / 必要安全率F Then
                解析強度.Instance.TextBox30.Text = "X"
            End If
            解析強度.Instance.TextBox7.Text = CStr(σ1)
            解析強度.Instance.TextBox6.Text = CStr(設計トルクF3)
            解析強度.Instance.TextBox29.Text = CStr(設計トルクF4)
            解析強度.Instance.TextBox93.Text = CStr(必要安全率F)
            解析強度.Instance.TextBox115.Text = CStr(安全率F1)
            解析強度.Instance.TextBox129.Text = CStr(安全率F2)
        End If

        解析強度.Instance.CheckBox7.Checked = False
        解析強度.Instance.CheckBox2.Checked = False
        ' The reads that follow replace 必要安全率P, 係数S1, 係数T1, 係数U1, 係数A2, 係数T2, 係数U2 and 材料定数ZE2
        ' with values from new boxes. Those variables were used by earlier sections, so this group
        ' has to stay after them.
        If HomeDetailSettingsForm3.Instance.CheckBox7.Checked Then
            解析強度.Instance.CheckBox7.Checked = True
        End If
        If HomeDetailSettingsForm3.Instance.CheckBox2.Checked Then
            解析強度.Instance.CheckBox2.Checked = True
        End If
        設定表示設定.Instance.RadioButton41.Checked = True

        面圧限度1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox39.Text)
        必要安全率P = CDbl(HomeDetailSettingsForm3.Instance.TextBox22.Text)
        寿命係数1a = CDbl(HomeDetailSettingsForm3.Instance.TextBox12.Text)
        寿命係数1b = CDbl(HomeDetailSettingsForm3.Instance.TextBox15.Text)
        寿命係数1c = CDbl(HomeDetailSettingsForm3.Instance.TextBox11.Text)
        寿命係数1d = CDbl(HomeDetailSettingsForm3.Instance.TextBox14.Text)
        寿命係数1e = CDbl(HomeDetailSettingsForm3.Instance.TextBox4.Text)
        寿命係数1f = CDbl(HomeDetailSettingsForm3.Instance.TextBox26.Text)
        面圧安全率1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox40.Text)
        面圧係数1a = CDbl(HomeDetailSettingsForm3.Instance.TextBox21.Text)
        面圧係数1b = CDbl(HomeDetailSettingsForm3.Instance.TextBox25.Text)
        面圧係数1c = CDbl(HomeDetailSettingsForm3.Instance.TextBox19.Text)
        面圧係数1d = CDbl(HomeDetailSettingsForm3.Instance.TextBox18.Text)
        面圧係数1e = CDbl(HomeDetailSettingsForm3.Instance.TextBox17.Text)
        係数S1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox16.Text)
        係数T1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox161.Text)
        係数U1 = CDbl(HomeDetailSettingsForm3.Instance.TextBox36.Text)
        荷重係数1a = CDbl(HomeDetailSettingsForm3.Instance.TextBox166.Text)
        荷重係数1b = CDbl(HomeDetailSettingsForm3.Instance.TextBox37.Text)
        荷重係数1c = CDbl(HomeDetailSettingsForm3.Instance.TextBox168.Text)
        荷重係数1d = CDbl(HomeDetailSettingsForm3.Instance.TextBox38.Text)
        面圧限度2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox101.Text)
        寿命係数2a = CDbl(HomeDetailSettingsForm3.Instance.TextBox97.Text)
        寿命係数2b = CDbl(HomeDetailSettingsForm3.Instance.TextBox107.Text)
        寿命係数2c = CDbl(HomeDetailSettingsForm3.Instance.TextBox105.Text)
        寿命係数2d = CDbl(HomeDetailSettingsForm3.Instance.TextBox106.Text)
        寿命係数2e = CDbl(HomeDetailSettingsForm3.Instance.TextBox104.Text)
        寿命係数2f = CDbl(HomeDetailSettingsForm3.Instance.TextBox91.Text)
        面圧安全率2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox102.Text)
        面圧係数2a = CDbl(HomeDetailSettingsForm3.Instance.TextBox118.Text)
        面圧係数2b = CDbl(HomeDetailSettingsForm3.Instance.TextBox110.Text)
        材料定数ZE2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox117.Text)
        面圧係数2d = CDbl(HomeDetailSettingsForm3.Instance.TextBox116.Text)
        面圧係数2e = CDbl(HomeDetailSettingsForm3.Instance.TextBox115.Text)
        係数A2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox114.Text)
        係数T2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox160.Text)
        係数U2 = CDbl(HomeDetailSettingsForm3.Instance.TextBox112.Text)
        荷重係数2a = CDbl(HomeDetailSettingsForm3.Instance.TextBox165.Text)
        荷重係数2b = CDbl(HomeDetailSettingsForm3.Instance.TextBox111.Text)
        荷重係数2c = CDbl(HomeDetailSettingsForm3.Instance.TextBox167.Text)
        荷重係数2d = CDbl(HomeDetailSettingsForm3.Instance.TextBox113.Text)

        ' The stress is the product of the five 面圧係数1 values · √(σ1 / (r1 · width) · (Sg2_WA + 1)
        ' / Sg2_WA) · √(S1 · T1 · 荷重係数1a · 荷重係数1c). Gear 2 puts 材料定数ZE2 from TextBox117 in the
        ' third factor and 圧力角α0_WA in the ratio. Example: σ1 1000, r1 20, width 10 and Sg2_WA 3
        ' give √(5 · 4/3) ≈ 2.581989. A coefficient product of 190 then gives about 490.58.
        If HomeDetailSettingsForm3.Instance.CheckBox7.Checked Then
            面圧応力1 = 面圧係数1a * 面圧係数1b * 面圧係数1c * 面圧係数1d * 面圧係数1e * Math.Sqrt(σ1 / (遷移曲線先端半径m1 * 歯幅) * ((Sg2_WA + 1) / Sg2_WA)) * Math.Sqrt(係数S1 * 係数T1 * 荷重係数1a * 荷重係数1c)
            面圧応力2 = 面圧係数2a * 面圧係数2b * 材料定数ZE2 * 面圧係数2d * 面圧係数2e * Math.Sqrt(σ1 / (遷移曲線先端半径m2 * 歯幅) * ((圧力角α0_WA + 1) / 圧力角α0_WA)) * Math.Sqrt(係数A2 * 係数T2 * 荷重係数2a * 荷重係数2c)
            許容面圧応力1 = 面圧限度1 * (寿命係数1a * 寿命係数1b * 寿命係数1c * 寿命係数1d * 寿命係数1e * 寿命係数1f) / 面圧安全率1
            設計面圧応力1 = 許容面圧応力1 / 必要安全率P
            許容面圧応力2 = 面圧限度2 * (寿命係数2a * 寿命係数2b * 寿命係数2c * 寿命係数2d * 寿命係数2e * 寿命係数2f) / 面圧安全率2
            設計面圧応力2 = 許容面圧応力2 / 必要安全率P
            安全率H1 = 許容面圧応力1 / 必要安全率P / 面圧応力1
            安全率H2 = 許容面圧応力2 / 必要安全率P / 面圧応力2

            ' The allowable stress is 面圧限度 · the six 寿命係数 / 面圧安全率 and is not rounded here.
            ' Example: 1200 with all life factors 1 and 面圧安全率 1.2 gives 1000. A 面圧安全率 of 0 makes
            ' it infinite.
            Dim 丸め桁 As Double = 1000000.0
            Dim 丸め値 As Double = 面圧応力1
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            面圧応力1 = 丸め値
            丸め値 = 面圧応力2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            面圧応力2 = 丸め値
            丸め値 = 設計面圧応力1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計面圧応力1 = 丸め値
            丸め値 = 設計面圧応力2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計面圧応力2 = 丸め値
            丸め値 = 安全率H1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H1 = 丸め値
            丸め値 = 安全率H2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H2 = 丸め値

            ' A stress at or below 許容面圧応力 / 必要安全率P passes. A negative value under Math.Sqrt makes
            ' the stress NaN, which fails both tests and keeps the old mark.
            If 面圧応力1 <= 許容面圧応力1 / 必要安全率P Then
                解析強度.Instance.TextBox146.Text = "○"
            End If
            If 面圧応力1 > 許容面圧応力1 / 必要安全率P Then
                解析強度.Instance.TextBox146.Text = "X"
            End If
            If 面圧応力2 <= 許容面圧応力2 / 必要安全率P Then
                解析強度.Instance.TextBox147.Text = "○"
            End If
            If 面圧応力2 > 許容面圧応力2 / 必要安全率P Then
                解析強度.Instance.TextBox147.Text = "X"
            End If
            解析強度.Instance.TextBox167.Text = CStr(面圧応力1)
            解析強度.Instance.TextBox145.Text = CStr(面圧応力2)
            解析強度.Instance.TextBox143.Text = CStr(設計面圧応力1)
            解析強度.Instance.TextBox144.Text = CStr(設計面圧応力2)
            解析強度.Instance.TextBox141.Text = CStr(安全率H1)
            解析強度.Instance.TextBox142.Text = CStr(安全率H2)
            ' The second group repeats the surface results and shows 必要安全率P.
            If 面圧応力1 <= 許容面圧応力1 / 必要安全率P Then
                解析強度.Instance.TextBox162.Text = "○"
            End If
            If 面圧応力1 > 許容面圧応力1 / 必要安全率P Then
                解析強度.Instance.TextBox162.Text = "X"
            End If
            If 面圧応力2 <= 許容面圧応力2 / 必要安全率P Then
                解析強度.Instance.TextBox161.Text = "○"
            End If
            If 面圧応力2 > 許容面圧応力2 / 必要安全率P Then
                解析強度.Instance.TextBox161.Text = "X"
            End If
            解析強度.Instance.TextBox164.Text = CStr(面圧応力1)
            解析強度.Instance.TextBox168.Text = CStr(面圧応力2)
            解析強度.Instance.TextBox163.Text = CStr(設計面圧応力1)
            解析強度.Instance.TextBox158.Text = CStr(設計面圧応力2)
            解析強度.Instance.TextBox160.Text = CStr(必要安全率P)
            解析強度.Instance.TextBox159.Text = CStr(安全率H1)
            解析強度.Instance.TextBox157.Text = CStr(安全率H2)
        End If

        ' This inverts the CheckBox7 stress: torque = 許容面圧応力² · r1 · 歯幅_WA · Sg2_WA / (Sg2_WA + 1)
        ' · (1 / coefficient product)² / (S1 · U1 · 荷重係数1b · 荷重係数1d). The stress instead uses T1,
        ' 1a and 1c. Example: allowable 1000, product 100, r1 20, width 10, Sg2_WA 3 and the rest
        ' 1 give 10² · 200 · 0.75 = 15000. 必要安全率P 1.5 then gives 10000.
        If HomeDetailSettingsForm3.Instance.CheckBox2.Checked Then
            許容面圧応力1 = 面圧限度1 * (寿命係数1a * 寿命係数1b * 寿命係数1c * 寿命係数1d * 寿命係数1e * 寿命係数1f) / 面圧安全率1
            許容トルクH1 = 許容面圧応力1 ^ 2 * 遷移曲線先端半径m1 * 歯幅_WA * (Sg2_WA / (Sg2_WA + 1)) * (1 / (面圧係数1a * 面圧係数1b * 面圧係数1c * 面圧係数1d * 面圧係数1e)) ^ 2 * (1 / (係数S1 * 係数U1 * 荷重係数1b * 荷重係数1d))
            許容面圧応力2 = 面圧限度2 * (寿命係数2a * 寿命係数2b * 寿命係数2c * 寿命係数2d * 寿命係数2e * 寿命係数2f) / 面圧安全率2
            許容トルクH2 = 許容面圧応力2 ^ 2 * 遷移曲線先端半径m2 * 歯幅_WA * (圧力角α0_WA / (圧力角α0_WA + 1)) * (1 / (面圧係数2a * 面圧係数2b * 材料定数ZE2 * 面圧係数2d * 面圧係数2e)) ^ 2 * (1 / (係数A2 * 係数U2 * 荷重係数2b * 荷重係数2d))
            設計トルクH1 = 許容トルクH1 / 必要安全率P
            設計トルクH2 = 許容トルクH2 / 必要安全率P
            安全率H1 = 許容トルクH1 / 必要安全率P / σ1
            安全率H2 = 許容トルクH2 / 必要安全率P / σ1

            ' These H1/H2 values replace those from the CheckBox9/10 block. Their results go to
            ' TextBox56 and TextBox58 and their group, separate from the earlier surface boxes.
            Dim 丸め桁 As Double = 1000000.0
            Dim 丸め値 As Double = 許容トルクH1
            丸め値 *= 丸め桁
            Dim 丸め整数 As Double = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクH1 = 丸め値
            丸め値 = 許容トルクH2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            許容トルクH2 = 丸め値
            丸め値 = 設計トルクH1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計トルクH1 = 丸め値
            丸め値 = 設計トルクH2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            設計トルクH2 = 丸め値
            丸め値 = 安全率H1
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H1 = 丸め値
            丸め値 = 安全率H2
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            安全率H2 = 丸め値

            ' σ1 is tested against the unrounded 許容トルクH1 / 必要安全率P, and equality passes.
            If σ1 <= 許容トルクH1 / 必要安全率P Then
                解析強度.Instance.TextBox56.Text = "○"
            End If
            If σ1 > 許容トルクH1 / 必要安全率P Then
                解析強度.Instance.TextBox56.Text = "X"
            End If
            If σ1 <= 許容トルクH2 / 必要安全率P Then
                解析強度.Instance.TextBox58.Text = "○"
            End If
            If σ1 > 許容トルクH2 / 必要安全率P Then
                解析強度.Instance.TextBox58.Text = "X"
            End If
            解析強度.Instance.TextBox59.Text = CStr(σ1)
            解析強度.Instance.TextBox66.Text = CStr(設計トルクH1)
            解析強度.Instance.TextBox68.Text = CStr(設計トルクH2)
            解析強度.Instance.TextBox106.Text = CStr(安全率H1)
            解析強度.Instance.TextBox108.Text = CStr(安全率H2)
            ' The second group repeats these results and shows 必要安全率P in TextBox94.
            If σ1 <= 許容トルクH1 / 必要安全率P Then
                解析強度.Instance.TextBox2.Text = "○"
            End If
            If σ1 > 許容トルクH1 / 必要安全率P Then
                解析強度.Instance.TextBox2.Text = "X"
            End If
            If σ1 <= 許容トルクH2 / 必要安全率P Then
                解析強度.Instance.TextBox32.Text = "○"
            End If
            If σ1 > 許容トルクH2 / 必要安全率P Then
                解析強度.Instance.TextBox32.Text = "X"
            End If
            解析強度.Instance.TextBox4.Text = CStr(σ1)
            解析強度.Instance.TextBox3.Text = CStr(設計トルクH1)
            解析強度.Instance.TextBox31.Text = CStr(設計トルクH2)
            解析強度.Instance.TextBox94.Text = CStr(必要安全率P)
            解析強度.Instance.TextBox116.Text = CStr(安全率H1)
            解析強度.Instance.TextBox130.Text = CStr(安全率H2)
        End If

        解析強度.Instance.Refresh()
        解析強度.Instance.BringToFront()
        解析強度.Instance.TabControl1.SelectedTab = 解析強度.Instance.TabPage2

        ' The saved radio choices are re-applied only after the result form is refreshed, brought
        ' to the front and switched to TabPage2. The assignments run in the order 41, 42, 34, 40,
        ' so with several flags set the later ones are applied last.
        If 標準諸元選択 = 1 Then
            設定表示設定.Instance.RadioButton41.Checked = True
        End If
        If 加工諸元選択 = 1 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If
        If 歯車諸元選択 = 1 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If 使用諸元選択 = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If

    End Sub

End Class
