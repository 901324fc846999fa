' Holds a three-stage numeric solver and two routines that repeat display calls over every
' combination of radio-button settings. OptimizeGearAngles reads inputs from fixed slots of XｂψSw
' and finds ψ first, then s, then φ together with θ and η. Each stage is a coarse-to-fine grid
' search that feeds the next stage through shared locals, and the results and a non-convergence
' flag are written into slots 30 to 42 of the same array. 主要諸元コントロール and 諸元コントロール save which
' buttons on 設定表示設定 and 設定歯車設定 are checked, step through sixteen button pairings with one display
' call per pairing, and then re-check the saved buttons. 解析図説明コントロール only forwards its call.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' The three stages must run in this order, because the s stage uses the ψ_new and w left
        ''' by the ψ stage, and the φ stage uses p_x_fin, p_y_fin and p_z_fin from the s stage.
        ''' XｂψSw is an array, so the writes into slots 30 to 42 land in the caller's array, which
        ''' is also the value returned.
        ''' </summary>
        Public Function OptimizeGearAngles(ByVal XｂψSw() As Double) As Double()
            Dim R11, R12, R13, R21, R22, R23, R31, R32, R33 As Double
            Dim T1, T2, T3 As Double
            Dim n_x, n_y, n_z As Double
            Dim v_x, v_y, v_z As Double
            Dim w_x, w_y, w_z, w_x_best, w_y_best, w_z_best As Double
            Dim p_x, p_y, p_z, p_x_best, p_y_best, p_z_best, p_x_fin, p_y_fin, p_z_fin As Double
            Dim 内積1, 内積2, 差1, 差1_min, 差2, 差2_min, 差y, 差z, 差y_min, 差z_min As Double
            Dim s_save, φ_save, η_save As Double
            Dim ψ_min, ψ_max, ψ_div, Δψ, 角_best, ψ_new As Double
            Dim s_min, s_max, s_div, Δs, s_best, s_fin, s_new As Double
            Dim φ_min, φ_max, φ_div, Δφ, φ_best, η_best As Double
            Dim θ, tanθ, sinη As Double
            Dim 分母, 係数A, 係数B, 係数C, 係数D, 係数C2 As Double
            Dim 係数A_best, 係数B_best, 係数C_best, 係数A_fin, 係数B_fin, 係数C_fin As Double
            Dim ω, ω2, ω_best, h_calc, h_best, 傾斜角, 傾斜角2 As Double
            ' 未収束 starts at the Double default of 0 and becomes 1 whenever a stage ends with its
            ' residual above 0.001. It is returned in slot 42.
            Dim 未収束, 回数, cos交差, 交差角 As Double

            ' Inputs come from slots 1, 2, 3, 5, 7, 8, 9, 10 and 11. φ and η are reassigned by the
            ' third stage, so their input values are used only by the ψ and s stages.
            Dim c1 As Double = XｂψSw(1)
            Dim ｂ2 As Double = XｂψSw(2)
            Dim ｂ1 As Double = XｂψSw(3)
            Dim φ As Double = XｂψSw(5)
            Dim η As Double = XｂψSw(7)
            Dim ｂ3p As Double = XｂψSw(8)
            Dim ｂ3c As Double = XｂψSw(9)
            Dim ｂ3d As Double = XｂψSw(10)
            Dim ｂpcon As Double = XｂψSw(11)
            Dim π As Double = 3.14159265358979

            回数 = 1
            ' The search makes eight passes. Pass 1 covers −π/2 to π/2 in 100 steps of π/100 ≈
            ' 0.0314. Each later pass spans one previous step on either side of 角_best in 20
            ' steps, so the step shrinks tenfold each time: π/1000 on pass 2 and about π·10^-9 on
            ' pass 8.
            Do
                ψ_min = 角_best - Δψ
                ψ_max = 角_best + Δψ
                ψ_div = 20
                Δψ = (ψ_max - ψ_min) / ψ_div
                ' On pass 1 the four lines above see the zero defaults of 角_best and Δψ, so they
                ' are overwritten here. 差1_min is set only once and carries across passes, so a
                ' finer pass can only improve on the best ψ found so far.
                If 回数 = 1 Then
                    ψ_min = -π * 90 / 180
                    ψ_max = π * 90 / 180
                    ψ_div = 100
                    Δψ = (ψ_max - ψ_min) / ψ_div
                    差1_min = 1
                End If

                For ψ_new = ψ_min To ψ_max Step Δψ
                    s_new = 0
                    θ = 0
                    ' With θ = 0, the first row of this rotation collapses to (1, 0, 0), and R21
                    ' and R31 are both 0.
                    R11 = Math.Cos(θ)
                    R12 = Math.Cos(φ) * Math.Sin(θ)
                    R13 = -Math.Sin(φ) * Math.Sin(θ)
                    R21 = -Math.Sin(θ) * Math.Cos(η)
                    R22 = Math.Cos(φ) * Math.Cos(θ) * Math.Cos(η) + Math.Sin(φ) * Math.Sin(η)
                    R23 = -Math.Sin(φ) * Math.Cos(θ) * Math.Cos(η) + Math.Cos(φ) * Math.Sin(η)
                    R31 = Math.Sin(θ) * Math.Sin(η)
                    R32 = -Math.Cos(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Sin(φ) * Math.Cos(η)
                    R33 = Math.Sin(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Cos(φ) * Math.Cos(η)
                    ' v = sin ｂ3p·(R11, R12, R13) − cos ｂ3p·(R21, R22, R23). For example, ｂ3p = 0
                    ' gives v = −(R21, R22, R23).
                    v_x = R11 * Math.Sin(ｂ3p) - R21 * Math.Cos(ｂ3p)
                    v_y = R12 * Math.Sin(ｂ3p) - R22 * Math.Cos(ｂ3p)
                    v_z = R13 * Math.Sin(ｂ3p) - R23 * Math.Cos(ｂ3p)
                    θ = -ψ_new
                    ' w is v turned about the z axis by θ = −ψ_new, so w is the only vector here
                    ' that depends on the candidate ψ. Its z part is unchanged.
                    w_x = v_x * Math.Cos(θ) + v_y * Math.Sin(θ)
                    w_y = -v_x * Math.Sin(θ) + v_y * Math.Cos(θ)
                    w_z = v_z
                    n_x = 0
                    ' n = (0, sin ｂ2, cos ｂ2) is a unit vector in the y-z plane, and 内積1 is the
                    ' projection of w onto it.
                    n_y = Math.Sin(ｂ2)
                    n_z = Math.Cos(ｂ2)
                    内積1 = w_x * n_x + w_y * n_y + w_z * n_z

                    ' The second vector reuses these variables, and the saved s, φ and η are put
                    ' back after 内積2 is formed, so the next ψ candidate starts from the inputs again.
                    s_save = s_new
                    φ_save = φ
                    η_save = η
                    ' The second vector uses φ + ｂ3c + ｂ3d with θ and η at 0 and is not turned by
                    ' ψ, so 内積2 is the same for every candidate. The stage looks for the ψ whose
                    ' 内積1 matches it.
                    s_new = 0
                    φ = φ + ｂ3c + ｂ3d
                    θ = 0
                    η = 0
                    R11 = Math.Cos(θ)
                    R12 = Math.Cos(φ) * Math.Sin(θ)
                    R13 = -Math.Sin(φ) * Math.Sin(θ)
                    R21 = -Math.Sin(θ) * Math.Cos(η)
                    R22 = Math.Cos(φ) * Math.Cos(θ) * Math.Cos(η) + Math.Sin(φ) * Math.Sin(η)
                    R23 = -Math.Sin(φ) * Math.Cos(θ) * Math.Cos(η) + Math.Cos(φ) * Math.Sin(η)
                    R31 = Math.Sin(θ) * Math.Sin(η)
                    R32 = -Math.Cos(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Sin(φ) * Math.Cos(η)
                    R33 = Math.Sin(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Cos(φ) * Math.Cos(η)
                    v_x = R11 * Math.Sin(ｂ3p) - R21 * Math.Cos(ｂ3p)
                    v_y = R12 * Math.Sin(ｂ3p) - R22 * Math.Cos(ｂ3p)
                    v_z = R13 * Math.Sin(ｂ3p) - R23 * Math.Cos(ｂ3p)
                    n_x = 0
                    n_y = Math.Sin(ｂ2)
                    n_z = Math.Cos(ｂ2)
                    内積2 = v_x * n_x + v_y * n_y + v_z * n_z
                    s_new = s_save
                    φ = φ_save
                    η = η_save

                    差1 = 内積1 - 内積2
                    ' The signed 差1 is kept, but magnitudes are compared, so the ψ and w that are
                    ' kept are those with the smallest |内積1 − 内積2| seen on any pass.
                    If Math.Abs(差1) < Math.Abs(差1_min) Then
                        差1_min = 差1
                        角_best = ψ_new
                        w_x_best = w_x
                        w_y_best = w_y
                        w_z_best = w_z
                    End If
                Next
                回数 = 回数 + 1
            Loop While 回数 <= 8

            ' The result is accepted only when |差1_min| is below 0.001. Otherwise ψ_new and w keep
            ' what the loop left, and only 未収束 records the miss. A value of exactly 0.001 passes
            ' neither test.
            If Math.Abs(差1_min) < 0.001 Then
                ψ_new = 角_best
                w_x = w_x_best
                w_y = w_y_best
                w_z = w_z_best
            End If
            If Math.Abs(差1_min) > 0.001 Then
                未収束 = 1
            End If

            回数 = 1
            ' The same eight-pass narrowing is applied to s. Pass 1 spans −2·c1 to 2·c1 in 100
            ' steps of 0.04·c1, so c1 = 50 gives steps of 2, then 0.2, then 0.02, and so on.
            ' Setting 差2_min = c1 means the first kept s must bring |h_calc − ｂpcon| below |c1|.
            Do
                s_min = s_best - Δs
                s_max = s_best + Δs
                s_div = 20
                Δs = (s_max - s_min) / s_div
                If 回数 = 1 Then
                    s_min = -2 * c1
                    s_max = 2 * c1
                    s_div = 100
                    Δs = (s_max - s_min) / s_div
                    差2_min = c1
                End If

                For s_new = s_min To s_max Step Δs
                    θ = 0
                    ' With θ = 0, T1 is 0, and (T1, T2, T3) is the third row of the rotation. It
                    ' is then turned about z by −ψ_new into p, so p is the same for every s.
                    T1 = Math.Sin(θ) * Math.Sin(η)
                    T2 = -Math.Cos(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Sin(φ) * Math.Cos(η)
                    T3 = Math.Sin(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Cos(φ) * Math.Cos(η)
                    θ = -ψ_new
                    p_x = T1 * Math.Cos(θ) + T2 * Math.Sin(θ)
                    p_y = -T1 * Math.Sin(θ) + T2 * Math.Cos(θ)
                    ' 分母 and 係数A depend only on p, ｂ1, ｂ2 and c1. Only 係数B and 係数C grow linearly
                    ' with s_new, so h_calc is linear in s.
                    p_z = T3
                    分母 = p_y * Math.Sin(ｂ2) + p_z * (Math.Cos(ｂ2) + ｂ1)
                    係数A = c1 * (p_y * Math.Sin(ｂ2) + p_z * Math.Cos(ｂ2)) / 分母
                    係数B = (p_z * s_new - c1 * p_x) * Math.Sin(ｂ2) / 分母
                    係数C = (p_z * s_new * (Math.Cos(ｂ2) + ｂ1) - c1 * p_x * Math.Cos(ｂ2)) / 分母
                    ' ω comes from the w chosen in the ψ stage, so it is the same for every s. If
                    ' w_x is 0, the quotient is infinite and ω is ±π/2, or it is NaN when w_y is
                    ' also 0.
                    v_x = w_x
                    v_y = w_y
                    v_z = w_z
                    ω = -Math.Atan(v_y / v_x)
                    ω2 = ω
                    ' h_calc equals 係数A·sin ω + 係数B·cos ω. When ω is 0 or 分母 is 0, the result is
                    ' NaN or infinite. A NaN 差2 fails the comparison with 差2_min below, so that s is never
                    ' kept.
                    h_calc = (係数A + 係数B / Math.Tan(ω)) * Math.Sin(ω)
                    傾斜角 = Math.Atan(v_z / Math.Sqrt(-v_z * v_z + 1))
                    傾斜角2 = 傾斜角
                    係数D = 係数A * Math.Cos(ω) - 係数B * Math.Sin(ω)
                    係数C2 = 係数C

                    差2 = h_calc - ｂpcon
                    ' 差2_min carries across passes, so the stored s, p, coefficients, h and ω
                    ' belong to the closest match of h_calc to ｂpcon found on any pass.
                    If Math.Abs(差2) < Math.Abs(差2_min) Then
                        差2_min = 差2
                        s_best = s_new
                        p_x_best = p_x
                        p_y_best = p_y
                        p_z_best = p_z
                        係数A_best = 係数A
                        係数B_best = 係数B
                        係数C_best = 係数C
                        h_best = h_calc
                        ω_best = ω
                    End If
                Next
                回数 = 回数 + 1
            Loop While 回数 <= 8

            ' On acceptance, the best values are copied into the _fin variables. Otherwise those
            ' variables keep their zero defaults, so slots 30 and 35 to 40 are written as 0, and
            ' the φ stage compares against a p of zeros.
            If Math.Abs(差2_min) < 0.001 Then
                s_fin = s_best
                p_x_fin = p_x_best
                p_y_fin = p_y_best
                p_z_fin = p_z_best
                係数A_fin = 係数A_best
                係数B_fin = 係数B_best
                係数C_fin = 係数C_best
                h_calc = h_best
            End If
            If Math.Abs(差2_min) > 0.001 Then
                未収束 = 1
            End If

            回数 = 1
            ' The third stage searches φ over −π/2 to π/2 with the same 100-step start and tenfold
            ' narrowing. For each φ, θ and η are derived directly rather than searched.
            Do
                φ_min = φ_best - Δφ
                φ_max = φ_best + Δφ
                φ_div = 20
                Δφ = (φ_max - φ_min) / φ_div
                ' 差y_min and 差z_min both start at 1. A candidate must lower both magnitudes at
                ' once to replace the best.
                If 回数 = 1 Then
                    φ_min = -π * 90 / 180
                    φ_max = π * 90 / 180
                    φ_div = 100
                    Δφ = (φ_max - φ_min) / φ_div
                    差y_min = 1
                    差z_min = 1
                End If

                For φ = φ_min To φ_max Step Δφ
                    ' θ is fixed by φ. For example, φ = 0 reduces tanθ to s_new·tan ｂ2 / c1.
                    tanθ = s_new * Math.Tan(ｂ2) / ((Math.Cos(φ) + Math.Tan(ｂ2) * Math.Sin(φ)) * c1)
                    θ = Math.Atan(tanθ)
                    ' θ = 0 makes sinη infinite, and |sinη| > 1 makes the square root NaN. η is
                    ' then NaN and the comparison with 差y_min and 差z_min below is false, so that φ is skipped.
                    sinη = p_x_fin / Math.Sin(θ)
                    η = Math.Atan(sinη / Math.Sqrt(-sinη * sinη + 1))
                    ' p_y and p_z are the second and third entries of the rotation's third row for
                    ' this φ, θ and η. They are checked against the p found in the s stage.
                    p_y = -Math.Cos(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Sin(φ) * Math.Cos(η)
                    p_z = Math.Sin(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Cos(φ) * Math.Cos(η)
                    差y = p_y - p_y_fin
                    差z = p_z - p_z_fin
                    ' 角_best held the best ψ earlier and is reused here for the best θ.
                    If Math.Abs(差y) < Math.Abs(差y_min) And Math.Abs(差z) < Math.Abs(差z_min) Then
                        差y_min = 差y
                        差z_min = 差z
                        φ_best = φ
                        角_best = θ
                        η_best = η
                    End If
                Next
                回数 = 回数 + 1
            Loop While 回数 <= 8

            ' Acceptance and 未収束 depend on 差y_min alone. If the result is rejected, φ, θ and η
            ' keep the values the loop left.
            If Math.Abs(差y_min) < 0.001 Then
                φ = φ_best
                θ = 角_best
                η = η_best
            End If
            If Math.Abs(差y_min) > 0.001 Then
                未収束 = 1
            End If

            ' The rotation is rebuilt from the final φ, θ and η. With ｂ3p then set to 0, v below
            ' becomes minus its second row.
            R11 = Math.Cos(θ)
            R12 = Math.Cos(φ) * Math.Sin(θ)
            R13 = -Math.Sin(φ) * Math.Sin(θ)
            R21 = -Math.Sin(θ) * Math.Cos(η)
            R22 = Math.Cos(φ) * Math.Cos(θ) * Math.Cos(η) + Math.Sin(φ) * Math.Sin(η)
            R23 = -Math.Sin(φ) * Math.Cos(θ) * Math.Cos(η) + Math.Cos(φ) * Math.Sin(η)
            R31 = Math.Sin(θ) * Math.Sin(η)
            R32 = -Math.Cos(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Sin(φ) * Math.Cos(η)
            R33 = Math.Sin(φ) * Math.Cos(θ) * Math.Sin(η) + Math.Cos(φ) * Math.Cos(η)
            ｂ3p = 0
            v_x = R11 * Math.Sin(ｂ3p) - R21 * Math.Cos(ｂ3p)
            v_y = R12 * Math.Sin(ｂ3p) - R22 * Math.Cos(ｂ3p)
            v_z = R13 * Math.Sin(ｂ3p) - R23 * Math.Cos(ｂ3p)
            ' cos交差 is the dot product of the w from the ψ stage with this v. The next line turns
            ' it into an angle from 0 to π, since atan(−x/√(1−x²)) + 2·atan(1) equals acos x. For
            ' example, x = 0.5 gives −π/6 + π/2 = π/3, and |x| > 1 gives NaN.
            cos交差 = w_x * v_x + w_y * v_y + w_z * v_z
            交差角 = Math.Atan(-cos交差 / Math.Sqrt(-cos交差 * cos交差 + 1)) + 2 * Math.Atan(1)

            ' Results go to fixed slots: 30 holds s_fin, 31 to 33 hold φ, θ and η, 34 holds ψ_new,
            ' 35 to 37 hold p_fin, 38 to 40 hold 係数A_fin to 係数C_fin, 41 holds 交差角 and 42 holds
            ' 未収束. XｂψSw needs at least 43 elements, or these writes throw
            ' IndexOutOfRangeException.
            XｂψSw(30) = s_fin
            XｂψSw(31) = φ
            XｂψSw(32) = θ
            XｂψSw(33) = η
            XｂψSw(34) = ψ_new
            XｂψSw(35) = p_x_fin
            XｂψSw(36) = p_y_fin
            XｂψSw(37) = p_z_fin
            XｂψSw(38) = 係数A_fin
            XｂψSw(39) = 係数B_fin
            XｂψSw(40) = 係数C_fin
            XｂψSw(41) = 交差角
            XｂψSw(42) = 未収束
            OptimizeGearAngles = XｂψSw
        End Function

        ''' <summary>
        ''' Calls 主要諸元表示 once for each pairing of RadioButton41, 42, 34 and 40 with the four
        ''' combinations of 56 or 55 and 36 or 35, which makes 16 calls. It then re-checks the
        ''' buttons that were checked on entry.
        ''' </summary>
        Public Sub 主要諸元コントロール()
            Dim 設計諸元表示前 As New 設計諸元表示
            Dim 標準諸元選択, 加工諸元選択 As Double
            Dim 歯車諸元選択, 使用諸元選択 As Double
            Dim 左歯面選択, 右歯面選択, 左ねじれ選択, 右ねじれ選択 As Double

            歯車諸元選択 = 0
            使用諸元選択 = 0
            標準諸元選択 = 0
            加工諸元選択 = 0

            ' Each flag is a Double set to 1 only if its button was checked on entry. The flags
            ' are captured before the sweep below sets every one of these buttons.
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

            左歯面選択 = 0
            右歯面選択 = 0
            左ねじれ選択 = 0
            右ねじれ選択 = 0
            ' The 56/55 and 36/35 states are saved the same way, because every sweep step below
            ' overwrites them.
            If 設定歯車設定.Instance.RadioButton56.Checked = True Then
                右ねじれ選択 = 1
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True Then
                左ねじれ選択 = 1
            End If
            If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                右歯面選択 = 1
            End If
            If 設定歯車設定.Instance.RadioButton35.Checked = True Then
                左歯面選択 = 1
            End If

            設定表示設定.Instance.RadioButton41.Checked = True
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            主要諸元表示()

            設定表示設定.Instance.RadioButton42.Checked = True
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            主要諸元表示()

            設定表示設定.Instance.RadioButton34.Checked = True
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            主要諸元表示()

            設定表示設定.Instance.RadioButton40.Checked = True
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            主要諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            主要諸元表示()

            ' Only buttons flagged 1 are re-checked, and none is explicitly unchecked. If several
            ' flags are 1, they are applied in this order.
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
            If 右ねじれ選択 = 1 Then
                設定歯車設定.Instance.RadioButton56.Checked = True
            End If
            If 左ねじれ選択 = 1 Then
                設定歯車設定.Instance.RadioButton55.Checked = True
            End If
            If 右歯面選択 = 1 Then
                設定歯車設定.Instance.RadioButton36.Checked = True
            End If
            If 左歯面選択 = 1 Then
                設定歯車設定.Instance.RadioButton35.Checked = True
            End If

        End Sub


        ''' <summary>
        ''' Saves, sweeps and restores as 主要諸元コントロール does, but first calls 諸元D表示 once under
        ''' RadioButton41 and once under RadioButton42. It runs the 16-case sweep through 諸元表示 on a
        ''' new 設計諸元表示 instance, then calls 諸量表示 on that same instance after the buttons are
        ''' restored.
        ''' </summary>
        Public Sub 諸元コントロール()
            Dim 設計諸元表示前 As New 設計諸元表示

            Dim 標準諸元選択, 加工諸元選択 As Double
            Dim 歯車諸元選択, 使用諸元選択 As Double

            Dim 左歯面選択, 右歯面選択, 左ねじれ選択, 右ねじれ選択 As Double


            歯車諸元選択 = 0
            使用諸元選択 = 0

            標準諸元選択 = 0
            加工諸元選択 = 0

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


            左歯面選択 = 0
            右歯面選択 = 0
            左ねじれ選択 = 0
            右ねじれ選択 = 0
            If 設定歯車設定.Instance.RadioButton56.Checked = True Then
                右ねじれ選択 = 1
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True Then
                左ねじれ選択 = 1
            End If
            If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                右歯面選択 = 1
            End If
            If 設定歯車設定.Instance.RadioButton35.Checked = True Then
                左歯面選択 = 1
            End If

            設定表示設定.Instance.RadioButton41.Checked = True
            諸元D表示()

            設定表示設定.Instance.RadioButton42.Checked = True

            ' TextBox14 and TextBox13 are read into Doubles by implicit conversion, set to 0 for
            ' the 諸元D表示 call under RadioButton42, and then written back. Empty or non-numeric text
            ' throws InvalidCastException at the read, and a value such as "1.50" comes back as
            ' "1.5".
            Dim 識別係数5, 応力集中係数6 As Double
            識別係数5 = 設計基本諸元設計.Instance.TextBox14.Text
            応力集中係数6 = 設計基本諸元設計.Instance.TextBox13.Text
            設計基本諸元設計.Instance.TextBox14.Text = 0
            設計基本諸元設計.Instance.TextBox13.Text = 0
            諸元D表示()
            設計基本諸元設計.Instance.TextBox14.Text = 識別係数5
            設計基本諸元設計.Instance.TextBox13.Text = 応力集中係数6


            設定表示設定.Instance.RadioButton41.Checked = True
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            設計諸元表示前.諸元表示()

            設定表示設定.Instance.RadioButton42.Checked = True
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            設計諸元表示前.諸元表示()


            設定表示設定.Instance.RadioButton34.Checked = True
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            設計諸元表示前.諸元表示()

            設定表示設定.Instance.RadioButton40.Checked = True
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton56.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton36.Checked = True
            設計諸元表示前.諸元表示()
            設定歯車設定.Instance.RadioButton55.Checked = True
            設定歯車設定.Instance.RadioButton35.Checked = True
            設計諸元表示前.諸元表示()

            ' The restore happens before 諸量表示 runs, so the buttons already show the entry
            ' selection again when that call is made.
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
            If 右ねじれ選択 = 1 Then
                設定歯車設定.Instance.RadioButton56.Checked = True
            End If
            If 左ねじれ選択 = 1 Then
                設定歯車設定.Instance.RadioButton55.Checked = True
            End If
            If 右歯面選択 = 1 Then
                設定歯車設定.Instance.RadioButton36.Checked = True
            End If
            If 左歯面選択 = 1 Then
                設定歯車設定.Instance.RadioButton35.Checked = True
            End If
            設計諸元表示前.諸量表示()
        End Sub
        ''' <summary>
        ''' Forwards to 解析図説明 and does nothing else.
        ''' </summary>
        Public Sub 解析図説明コントロール()
            解析図説明()
        End Sub
    End Class
