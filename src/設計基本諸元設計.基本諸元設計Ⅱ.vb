' Reads numeric inputs from Instance's text boxes and, according to which three of the five check
' boxes are ticked, runs two or three sweeps. Each sweep steps one variable over a range, derives
' the remaining quantities from it and the other inputs, and tests them against range and ratio
' limits. Each sweep keeps its first and last passing values in a pair of locals, and writes them
' to TextBox25/30 for Zi, TextBox24/29 for Kc or Kv, TextBox22/27 for Dk and TextBox21/26 for R,
' showing 0 as blank. Sweeps overwrite the parsed inputs GN, T, α, Kb and FsetsL as scratch, so
' code added after a sweep cannot rely on them still holding the entered values. The form is shown
' at the end whichever branch ran.
Option Explicit On

Partial Public Class 設計基本諸元設計
    Inherits Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. All input comes from Instance's text boxes and check
    ''' boxes, and all output goes back to its text boxes, so it has to run while those controls
    ''' hold the user's entries.
    ''' </summary>
    Public Sub 基本諸元設計Ⅱ()

        ' Used for degree/radian conversion and in the T and GN formulas, where it cancels out:
        ' 2·pei·GN/(p·pei) is simply 2·GN/p.
        Dim pei As Double = 3.14159265358979

        ' The Object-typed text is passed straight to Double.TryParse. An entry that does not
        ' parse leaves FsetsL at 0 instead of raising an error, and Kb, YNb, GN and T below use
        ' the same fallback.
        Dim FsetsLStr As Object = Instance.TextBox4.Text     'z0
        Dim FsetsL As Double
        If Double.TryParse(FsetsLStr, FsetsL) Then '文字列判定
        Else
            FsetsL = 0
        End If

        ' Unlike the TryParse fields, Db and p are converted implicitly from text. An empty or
        ' non-numeric entry in TextBox1 or TextBox3 therefore raises an InvalidCastException
        ' before any sweep runs.
        Dim Db As Double = Instance.TextBox1.Text           'Da
        Dim Dr As Double = Db - 0.0000001
        Dim Tb As Double = 0

        Dim KbStr As Object = Instance.TextBox5.Text        'AT
        Dim Kb As Double
        If Double.TryParse(KbStr, Kb) Then '文字列判定
        Else
            Kb = 0
        End If

        Dim p As Double = Instance.TextBox3.Text            'm
        Dim q As Double = -Kb * p

        Dim r As Double = 0

        Dim YNbStr As Object = Instance.TextBox6.Text       '基準圧力角 αt（度）
        Dim YNb As Double
        If Double.TryParse(YNbStr, YNb) Then '文字列判定
        Else
            YNb = 0
        End If

        ' With YNb = 20 this gives about 0.349 rad. A failed parse leaves α = 0, so cos α = 1 in
        ' the formulas that use the entered angle.
        Dim α As Double = pei / 180 * YNb                 '圧力角αt（ラジアン）
        Dim Bt As Double = 0

        Dim GNStr As Object = Instance.TextBox7.Text        'α0
        Dim GN As Double
        If Double.TryParse(GNStr, GN) Then
        Else
            GN = 0
        End If

        Dim Bi As Double = 0
        Dim G As Double = 0

        Dim TStr As Object = Instance.TextBox8.Text
        Dim T As Double
        If Double.TryParse(TStr, T) Then
        Else
            T = 0
        End If

        ' This is the scale for the rounding blocks further down. A value is multiplied by 1e6,
        ' floored, bumped by one when the dropped fraction exceeds 0.5, and divided back, which
        ' keeps six decimals.
        Dim kokyaku As Double = 1000000                     '小数点以下6桁に丸める用

        ' Bounds for the sweeps and filters: Zi and FsetsL are kept within Zmin..Zmax and Kb
        ' within Kmin..Kmax.
        Dim Zmin As Double = 1
        Dim Zmax As Double = 1000
        Dim Kmin As Double = 1
        Dim Kmax As Double = 12
        Dim Ymin As Double = 0
        Dim Ymax As Double = 50

        ' GN must lie within Alp..Blet (0.1..600) and within Gam..Delt (0.1..0.6) times Zi or
        ' FsetsL. T must lie within Eps..Zet (0.001..300), within The..Phi (0.001..0.3) times Zi
        ' or FsetsL, and within Iot..Kap (0.01..0.5) times GN. Several branches repeat these
        ' numbers as literals, so changing a value here does not change those branches.
        Dim Alp As Double = 0.1
        Dim Blet As Double = 600
        Dim Gam As Double = 0.1
        Dim Delt As Double = 0.6
        Dim Eps As Double = 0.001
        Dim Zet As Double = 300
        Dim The As Double = 0.001
        Dim Phi As Double = 0.3
        Dim Iot As Double = 0.01
        Dim Kap As Double = 0.5

        Dim Zi As Double
        Dim Gi As Double
        Dim GG As Double
        Dim Ni As Double
        Dim Gi1 As Double
        Dim GG1 As Double
        Dim Gi2 As Double
        Dim GG2 As Double

        Dim Kc As Double
        Dim Ks As Double
        Dim Ke As Double
        Dim Kstep As Double

        Dim Dk As Double
        Dim Dks As Double
        Dim Dke As Double
        Dim Dkstep As Double
        Dim Dks1 As Double
        Dim Dke1 As Double
        Dim Dks2 As Double
        Dim Dke2 As Double

        Dim Rc As Double
        Dim Rs As Double
        Dim Re As Double
        Dim Rstep As Double
        Dim Rs1 As Double
        Dim Re1 As Double
        Dim Rs2 As Double
        Dim Re2 As Double

        Dim Dri1 As Double
        Dim Dri2 As Double
        Dim Dbi1 As Double
        Dim Dbi2 As Double
        Dim Dk1 As Double
        Dim Dk2 As Double
        Dim R1 As Double
        Dim R2 As Double

        Dim cosα As Double
        Dim αs As Double
        Dim αe As Double
        Dim 分割数 As Double
        Dim αstep As Double
        Dim αbest As Double
        Dim GNbest As Double
        Dim GN1 As Double
        Dim GN2 As Double
        Dim 誤差 As Double
        Dim ErrMin As Double

        Dim 丸め As Double
        Dim 丸め整数 As Double

        ' i counts the passing values within one sweep, so the first hit can be stored apart from
        ' the last. Every sweep resets it to 0 afterwards, because the next sweep depends on it
        ' starting from 0.
        Dim i As Double

        '1-2-3の組合せ、またはどの組合せにも当たらない場合
        If (Instance.CheckBox1.Checked And Instance.CheckBox2.Checked And Instance.CheckBox3.Checked) Or
            Not ((Instance.CheckBox1.Checked And Instance.CheckBox2.Checked And Instance.CheckBox4.Checked) Or
                 (Instance.CheckBox1.Checked And Instance.CheckBox2.Checked And Instance.CheckBox5.Checked) Or
                 (Instance.CheckBox1.Checked And Instance.CheckBox3.Checked And Instance.CheckBox4.Checked) Or
                 (Instance.CheckBox1.Checked And Instance.CheckBox3.Checked And Instance.CheckBox5.Checked) Or
                 (Instance.CheckBox1.Checked And Instance.CheckBox4.Checked And Instance.CheckBox5.Checked) Or
                 (Instance.CheckBox2.Checked And Instance.CheckBox3.Checked And Instance.CheckBox4.Checked) Or
                 (Instance.CheckBox2.Checked And Instance.CheckBox3.Checked And Instance.CheckBox5.Checked) Or
                 (Instance.CheckBox2.Checked And Instance.CheckBox4.Checked And Instance.CheckBox5.Checked)) Then
            ' This branch also runs when fewer than three boxes are checked or no other triple
            ' matches. With four or more boxes checked, the first matching triple in this
            ' If/ElseIf order wins, and 1-2-3 takes precedence over all the rest.
            ' Converts Dr from degrees to radians.
            Tb = pei / 180 * Dr
            q = -Kb * p
            Gi = Zmin
            GG = Zmax
            Ni = 1
            For Zi = Gi To GG Step Ni
                ' Zi takes every integer from 1 to 1000, and GN is derived as Zi/(1 + Kb). For
                ' example, Kb = 3 and Zi = 40 give GN = 10, whose ratio 0.25 to Zi lies inside
                ' 0.1..0.6.
                GN = Zi / (1 + Kb)
                ' Every test here and in the later filters rejects only when a comparison is true,
                ' so a NaN value fails none of them; the scans that take an arccosine reject a NaN
                ' angle first.
                If GN < Alp Then
                ElseIf Blet < GN Then
                ElseIf GN < Zi * Gam Then
                ElseIf Zi * Delt < GN Then
                Else
                    ' Since pei cancels, T = 2·GN·cos α/p. With GN = 10, p = 5 and α = 20°, T ≈
                    ' 3.76. T/GN = 2·cos α/p ≈ 0.376 depends only on p and α, so the 0.01..0.5
                    ' test passes or fails for every Zi alike; with p = 2 it would be 0.94 and no
                    ' Zi could pass.
                    T = 2 * pei * GN * Math.Cos(α) / (p * pei)
                    If T < Eps Then
                    ElseIf Zet < T Then
                    ElseIf T < Zi * The Then
                    ElseIf Zi * Phi < T Then
                    ElseIf T < GN * Iot Then
                    ElseIf GN * Kap < T Then
                    Else
                        ' The first passing Zi goes to Dri2 and every passing Zi overwrites Dri1.
                        ' After the loop, Dri2 therefore holds the smallest passing Zi and Dri1
                        ' the largest.
                        i = i + 1
                        If i = 1 Then
                            Dri2 = Zi
                        End If
                        Dri1 = Zi
                    End If
                End If
            Next
            i = 0
            ' Dri2 (smallest) goes to TextBox25 and Dri1 (largest) to TextBox30. Both stay at
            ' their initial 0 when no Zi passed, and the checks below then blank the boxes.
            Instance.TextBox25.Text = Dri2
            Instance.TextBox30.Text = Dri1
            If Dri2 = 0 Then
                Instance.TextBox25.Text = ""
            End If
            If Dri1 = 0 Then
                Instance.TextBox30.Text = ""
            End If

            ' In the second sweep, Kc steps through the integers 1..12 and GN is recomputed as
            ' FsetsL/(1 + Kc), replacing what the Zi sweep left. For example, FsetsL = 60 and Kc =
            ' 5 give GN = 10.
            Ks = Kmin
            Ke = Kmax
            Kstep = 1
            For Kc = Ks To Ke Step Kstep
                GN = FsetsL / (1 + Kc)
                If GN < Alp Then
                ElseIf Blet < GN Then
                ElseIf GN < FsetsL * Gam Then
                ElseIf FsetsL * Delt < GN Then
                Else
                    ' This is the same T formula as above, but the T and GN ratio tests are now
                    ' taken against FsetsL instead of Zi.
                    T = 2 * pei * GN * Math.Cos(α) / (p * pei)
                    If T < Eps Then
                    ElseIf Zet < T Then
                    ElseIf T < FsetsL * The Then
                    ElseIf FsetsL * Phi < T Then
                    ElseIf T < GN * Iot Then
                    ElseIf GN * Kap < T Then
                    Else
                        ' Dbi1 keeps the first (smallest) passing Kc and Dbi2 the last (largest),
                        ' the reverse of the Dri naming.
                        i = i + 1
                        If i = 1 Then
                            Dbi1 = Kc
                        End If
                        Dbi2 = Kc
                    End If
                End If
            Next
            i = 0
            Instance.TextBox24.Text = Dbi1
            Instance.TextBox29.Text = Dbi2
            If Dbi1 = 0 Then
                Instance.TextBox24.Text = ""
            End If
            If Dbi2 = 0 Then
                Instance.TextBox29.Text = ""
            End If

        ElseIf Instance.CheckBox1.Checked And Instance.CheckBox2.Checked And Instance.CheckBox4.Checked Then
            Tb = pei / 180 * Dr
            q = -Kb * p
            ' GN is the entered value here. Zi is limited to roughly the integers with GN/Zi
            ' within 0.1..0.6, from Int(GN/0.6)+1 to Int(GN/0.1), clamped to 1..1000; GN = 10
            ' gives 17..100. If Gi ends above GG, the loop body never runs.
            Gi = Int(GN / 0.6) + 1
            GG = Int(GN / 0.1)
            If Gi < 1 Then
                Gi = 1
            End If
            If 1000 < GG Then
                GG = 1000
            End If
            Ni = 1
            For Zi = Gi To GG Step Ni
                α = Math.Atan(Kb * GN / (Zi - GN))
                ' The angle is solved per Zi as atan(Kb·GN/(Zi − GN)), replacing the entered
                ' angle, and must lie within 60°..89.5°. With Kb·GN positive, a Zi below GN gives
                ' a negative angle, and a Zi equal to GN gives 90°; both are skipped.
                YNb = 180 / pei * α
                If YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    ' T uses the angle just solved for this Zi. The limits that follow are the
                    ' same numbers as Eps..Kap, written as literals.
                    T = 2 * pei * GN * Math.Cos(α) / (p * pei)
                    If T < 0.001 Then
                    ElseIf 300 < T Then
                    ElseIf T < Zi * 0.001 Then
                    ElseIf Zi * 0.3 < T Then
                    ElseIf T < GN * 0.01 Then
                    ElseIf GN * 0.5 < T Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dri2 = Zi
                        End If
                        Dri1 = Zi
                    End If
                End If
            Next
            i = 0
            Instance.TextBox25.Text = Dri2
            Instance.TextBox30.Text = Dri1
            If Dri2 = 0 Then
                Instance.TextBox25.Text = ""
            End If
            If Dri1 = 0 Then
                Instance.TextBox30.Text = ""
            End If

            ' Kc runs over 10..100, and the angle is solved as atan(Kc·GN/(FsetsL − GN)). With
            ' positive GN, only an FsetsL above GN can give an angle inside 60°..89.5°.
            Ks = 10
            Ke = 100
            Kstep = 1
            For Kc = Ks To Ke Step Kstep
                α = Math.Atan(Kc * GN / (FsetsL - GN))
                YNb = 180 / pei * α
                If YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    T = 2 * pei * GN * Math.Cos(α) / (p * pei)
                    If T < 0.001 Then
                    ElseIf 300 < T Then
                    ElseIf T < FsetsL * 0.001 Then
                    ElseIf FsetsL * 0.3 < T Then
                    ElseIf T < GN * 0.01 Then
                    ElseIf GN * 0.5 < T Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dbi1 = Kc
                        End If
                        Dbi2 = Kc
                    End If
                End If
            Next
            i = 0
            Instance.TextBox24.Text = Dbi1
            Instance.TextBox29.Text = Dbi2
            If Dbi1 = 0 Then
                Instance.TextBox24.Text = ""
            End If
            If Dbi2 = 0 Then
                Instance.TextBox29.Text = ""
            End If

            ' Dk sweeps the continuous range where Dk/FsetsL is about 0.1..0.6, clamped to
            ' 0.1..600. The step is one thousandth of the span, so about 1001 values are tried,
            ' each solving the angle with the entered Kb and using Dk in place of GN.
            Dks = 0.1 * FsetsL + 0.1
            Dke = 0.6 * FsetsL
            If Dks < 0.1 Then
                Dks = 0.1
            End If
            If 600 < Dke Then
                Dke = 600
            End If
            Dkstep = (Dke - Dks) / 1000
            For Dk = Dks To Dke Step Dkstep
                α = Math.Atan(Kb * Dk / (FsetsL - Dk))
                YNb = 180 / pei * α
                If YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    T = 2 * pei * Dk * Math.Cos(α) / (p * pei)
                    If T < 0.001 Then
                    ElseIf 300 < T Then
                    ElseIf T < FsetsL * 0.001 Then
                    ElseIf FsetsL * 0.3 < T Then
                    ElseIf T < Dk * 0.01 Then
                    ElseIf Dk * 0.5 < T Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dk1 = Dk
                        End If
                        Dk2 = Dk
                    End If
                End If
            Next
            i = 0
            ' TextBox22 shows the smallest and TextBox27 the largest passing Dk; this branch does
            ' not round them.
            Instance.TextBox22.Text = Dk1
            Instance.TextBox27.Text = Dk2
            If Dk1 = 0 Then
                Instance.TextBox22.Text = ""
            End If
            If Dk2 = 0 Then
                Instance.TextBox27.Text = ""
            End If

        ElseIf Instance.CheckBox1.Checked And Instance.CheckBox2.Checked And Instance.CheckBox5.Checked Then
            Tb = pei / 180 * Dr
            q = -Kb * p
            ' The Zi bounds come from the entered T, keeping T/Zi within 0.001..0.3: from
            ' Int(T/0.3)+1 to Int(T/0.001), clamped to 1..1000. For example, T = 2 gives 7..2000,
            ' which the clamp cuts to 7..1000.
            Gi = Int(T / 0.3) + 1
            GG = Int(T / 0.001)
            If Gi < 1 Then
                Gi = 1
            End If
            If 1000 < GG Then
                GG = 1000
            End If
            Ni = 1
            For Zi = Gi To GG Step Ni
                ' For each Zi, an eight-pass refinement searches 60°..89.5° for the α at which GN1
                ' (from Zi, Kb and α) matches GN2 (from T, p and α). Pass 1 scans the whole range
                ' in 1000 steps of 0.0295°. Each later pass takes αs and αe from the previous
                ' αstep before reassigning it, covering ±that step around αbest in 20 steps, so
                ' the step shrinks tenfold per pass.
                For 反復 As Integer = 1 To 8
                    αs = αbest - αstep
                    αe = αbest + αstep
                    分割数 = 20
                    αstep = (αe - αs) / 分割数
                    If 反復 = 1 Then
                        αs = pei * 60 / 180
                        αe = pei * 89.5 / 180
                        分割数 = 1000
                        αstep = (αe - αs) / 分割数
                        ' ErrMin is set to Zi only in pass 1 and then carries through all eight
                        ' passes, so a later pass moves αbest only when it beats every earlier
                        ' candidate. If no candidate ever passes the limits, ErrMin stays at Zi
                        ' (at least 1) and this Zi is rejected below.
                        ErrMin = Zi
                    End If
                    For α = αs To αe Step αstep
                        ' GN1 = Zi·sin α/(sin α + Kb·cos α) and GN2 = T·p/(2·cos α), since pei
                        ' cancels. Their difference is divided by Zi, which makes the 0.001
                        ' acceptance test relative.
                        GN1 = Zi * Math.Sin(α) / (Math.Sin(α) + Kb * Math.Cos(α))
                        GN2 = T * (p * pei) / (2 * pei * Math.Cos(α))
                        誤差 = (GN1 - GN2) / Zi
                        If Math.Abs(誤差) < Math.Abs(ErrMin) Then
                            ' A closer α is kept only if both GN values pass the GN limits and the
                            ' T ratio limits rewritten as GN bounds, T/0.5 ≤ GN ≤ T/0.01, which is
                            ' T/GN within 0.01..0.5.
                            If GN1 < 0.1 Then
                            ElseIf GN2 < 0.1 Then
                            ElseIf 600 < GN1 Then
                            ElseIf 600 < GN2 Then
                            ElseIf GN1 < Zi * 0.1 Then
                            ElseIf GN2 < Zi * 0.1 Then
                            ElseIf Zi * 0.6 < GN1 Then
                            ElseIf Zi * 0.6 < GN2 Then
                            ElseIf GN1 < T / 0.5 Then
                            ElseIf GN2 < T / 0.5 Then
                            ElseIf T / 0.01 < GN1 Then
                            ElseIf T / 0.01 < GN2 Then
                            Else
                                ErrMin = 誤差
                                αbest = α
                                GNbest = GN1
                            End If
                        End If
                    Next
                Next
                ' A Zi counts when the best relative mismatch is under 0.001. GN and α then hold
                ' the matched pair, and otherwise both become 0; the Kc and R sweeps below do not
                ' read them.
                If Math.Abs(ErrMin) < 0.001 Then
                    GN = GNbest
                    α = αbest
                    i = i + 1
                    If i = 1 Then
                        Dri2 = Zi
                    End If
                    Dri1 = Zi
                Else
                    GN = 0
                    α = 0
                End If
            Next
            i = 0
            Instance.TextBox25.Text = Dri2
            Instance.TextBox30.Text = Dri1
            If Dri2 = 0 Then
                Instance.TextBox25.Text = ""
            End If
            If Dri1 = 0 Then
                Instance.TextBox30.Text = ""
            End If

            ' This repeats the eight-pass angle match for each integer Kc in 10..100. FsetsL takes
            ' the place of Zi in GN1, in the error scale and in the ratio limits.
            Ks = 10
            Ke = 100
            Kstep = 1
            For Kc = Ks To Ke Step Kstep
                For 反復 As Integer = 1 To 8
                    αs = αbest - αstep
                    αe = αbest + αstep
                    分割数 = 20
                    αstep = (αe - αs) / 分割数
                    If 反復 = 1 Then
                        αs = pei * 60 / 180
                        αe = pei * 89.5 / 180
                        分割数 = 1000
                        αstep = (αe - αs) / 分割数
                        ErrMin = FsetsL
                    End If
                    For α = αs To αe Step αstep
                        GN1 = FsetsL * Math.Sin(α) / (Math.Sin(α) + Kc * Math.Cos(α))
                        GN2 = T * (p * pei) / (2 * pei * Math.Cos(α))
                        誤差 = (GN1 - GN2) / FsetsL
                        If Math.Abs(誤差) < Math.Abs(ErrMin) Then
                            If GN1 < 0.1 Then
                            ElseIf GN2 < 0.1 Then
                            ElseIf 600 < GN1 Then
                            ElseIf 600 < GN2 Then
                            ElseIf GN1 < FsetsL * 0.1 Then
                            ElseIf GN2 < FsetsL * 0.1 Then
                            ElseIf FsetsL * 0.6 < GN1 Then
                            ElseIf FsetsL * 0.6 < GN2 Then
                            ElseIf GN1 < T / 0.5 Then
                            ElseIf GN2 < T / 0.5 Then
                            ElseIf T / 0.01 < GN1 Then
                            ElseIf T / 0.01 < GN2 Then
                            Else
                                ErrMin = 誤差
                                αbest = α
                                GNbest = GN1
                            End If
                        End If
                    Next
                Next
                If Math.Abs(ErrMin) < 0.001 Then
                    GN = GNbest
                    α = αbest
                    i = i + 1
                    If i = 1 Then
                        Dbi1 = Kc
                    End If
                    Dbi2 = Kc
                Else
                    GN = 0
                    α = 0
                End If
            Next
            i = 0
            Instance.TextBox24.Text = Dbi1
            Instance.TextBox29.Text = Dbi2
            If Dbi1 = 0 Then
                Instance.TextBox24.Text = ""
            End If
            If Dbi2 = 0 Then
                Instance.TextBox29.Text = ""
            End If

            ' In the R sweep, Rv plays the role of T, running from 0.001·FsetsL + 0.01 up to
            ' 0.3·FsetsL, clamped to 0.001..300, in about 1001 steps. Each value gets the same
            ' eight-pass angle match using the entered Kb.
            Rs = 0.001 * FsetsL + 0.01
            Re = 0.3 * FsetsL
            If Rs < 0.001 Then
                Rs = 0.001
            End If
            If 300 < Re Then
                Re = 300
            End If
            Rstep = (Re - Rs) / 1000
            For Rv As Double = Rs To Re Step Rstep
                For 反復 As Integer = 1 To 8
                    αs = αbest - αstep
                    αe = αbest + αstep
                    分割数 = 20
                    αstep = (αe - αs) / 分割数
                    If 反復 = 1 Then
                        αs = pei * 60 / 180
                        αe = pei * 89.5 / 180
                        分割数 = 1000
                        αstep = (αe - αs) / 分割数
                        ErrMin = FsetsL
                    End If
                    For α = αs To αe Step αstep
                        GN1 = FsetsL * Math.Sin(α) / (Math.Sin(α) + Kb * Math.Cos(α))
                        GN2 = Rv * (p * pei) / (2 * pei * Math.Cos(α))
                        誤差 = (GN1 - GN2) / FsetsL
                        If Math.Abs(誤差) < Math.Abs(ErrMin) Then
                            If GN1 < 0.1 Then
                            ElseIf GN2 < 0.1 Then
                            ElseIf 600 < GN1 Then
                            ElseIf 600 < GN2 Then
                            ElseIf GN1 < FsetsL * 0.1 Then
                            ElseIf GN2 < FsetsL * 0.1 Then
                            ElseIf FsetsL * 0.6 < GN1 Then
                            ElseIf FsetsL * 0.6 < GN2 Then
                            ElseIf GN1 < Rv / 0.5 Then
                            ElseIf GN2 < Rv / 0.5 Then
                            ElseIf Rv / 0.01 < GN1 Then
                            ElseIf Rv / 0.01 < GN2 Then
                            Else
                                ErrMin = 誤差
                                αbest = α
                                GNbest = GN1
                            End If
                        End If
                    Next
                Next
                If Math.Abs(ErrMin) < 0.001 Then
                    GN = GNbest
                    α = αbest
                    i = i + 1
                    If i = 1 Then
                        R1 = Rv
                    End If
                    R2 = Rv
                Else
                    GN = 0
                    α = 0
                End If
            Next
            i = 0
            丸め = R1
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            ' This rounds R1 to six decimals. For example, 2.0000007 scales to 2000000.7, floors
            ' to 2000000, and rises to 2000001 because 0.7 > 0.5, giving 2.000001. A dropped
            ' fraction of exactly 0.5 is not rounded up.
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            R1 = 丸め
            丸め = R2
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            R2 = 丸め
            ' TextBox21 shows the smallest and TextBox26 the largest accepted Rv, both rounded.
            Instance.TextBox21.Text = R1
            Instance.TextBox26.Text = R2
            If R1 = 0 Then
                Instance.TextBox21.Text = ""
            End If
            If R2 = 0 Then
                Instance.TextBox26.Text = ""
            End If

        ElseIf Instance.CheckBox1.Checked And Instance.CheckBox3.Checked And Instance.CheckBox4.Checked Then
            Tb = pei / 180 * Dr
            ' The Zi bounds follow from the entered GN and Gam..Delt, clamped to Zmin..Zmax. Kb is
            ' then solved per Zi as (Zi − GN)/GN and must fall within 1..12; GN = 10 and Zi = 40
            ' give Kb = 3.
            Gi = Int(GN / Delt) + 1
            GG = Int(GN / Gam)
            If Gi < Zmin Then
                Gi = Zmin
            End If
            If Zmax < GG Then
                GG = Zmax
            End If
            Ni = 1
            For Zi = Gi To GG Step Ni
                Kb = (Zi - GN) / GN
                If Kb < Kmin Then
                ElseIf Kmax < Kb Then
                Else
                    q = -Kb * p
                    ' T uses the entered angle α, which this branch never overwrites.
                    T = 2 * pei * GN * Math.Cos(α) / (p * pei)
                    If T < Eps Then
                    ElseIf Zet < T Then
                    ElseIf T < Zi * The Then
                    ElseIf Zi * Phi < T Then
                    ElseIf T < GN * Iot Then
                    ElseIf GN * Kap < T Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dri2 = Zi
                        End If
                        Dri1 = Zi
                    End If
                End If
            Next
            i = 0
            Instance.TextBox25.Text = Dri2
            Instance.TextBox30.Text = Dri1
            If Dri2 = 0 Then
                Instance.TextBox25.Text = ""
            End If
            If Dri1 = 0 Then
                Instance.TextBox30.Text = ""
            End If

            ' Dv sweeps from Gam·FsetsL + 0.1 to Delt·FsetsL, clamped to Alp..Blet, and solves Kb
            ' = (FsetsL − Dv)/Dv. For example, FsetsL = 40 and Dv = 10 give Kb = 3.
            Dks = Gam * FsetsL + 0.1
            Dke = Delt * FsetsL
            If Dks < Alp Then
                Dks = Alp
            End If
            If Blet < Dke Then
                Dke = Blet
            End If
            Dkstep = (Dke - Dks) / 1000
            For Dv As Double = Dks To Dke Step Dkstep
                Kb = (FsetsL - Dv) / Dv
                If Kb < Kmin Then
                ElseIf Kmax < Kb Then
                Else
                    T = 2 * pei * Dv * Math.Cos(α) / (p * pei)
                    If T < Eps Then
                    ElseIf Zet < T Then
                    ElseIf T < FsetsL * The Then
                    ElseIf FsetsL * Phi < T Then
                    ElseIf T < Dv * Iot Then
                    ElseIf Dv * Kap < T Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dk1 = Dv
                        End If
                        Dk2 = Dv
                    End If
                End If
            Next
            i = 0
            Instance.TextBox22.Text = Dk1
            Instance.TextBox27.Text = Dk2
            If Dk1 = 0 Then
                Instance.TextBox22.Text = ""
            End If
            If Dk2 = 0 Then
                Instance.TextBox27.Text = ""
            End If

        ElseIf Instance.CheckBox1.Checked And Instance.CheckBox3.Checked And Instance.CheckBox5.Checked Then
            Tb = pei / 180 * Dr
            ' The Zc bounds come from the entered T through The..Phi. GN = T·p/(2·cos α) does not
            ' depend on Zc, so only the GN/Zc ratio and Kb = (Zc − GN)/GN change along the sweep.
            Gi = Int(T / Phi) + 1
            GG = Int(T / The)
            If Gi < Zmin Then
                Gi = Zmin
            End If
            If Zmax < GG Then
                GG = Zmax
            End If
            Ni = 1
            For Zc As Double = Gi To GG Step Ni
                GN = T * (p * pei) / (2 * pei * Math.Cos(α))
                If GN < Alp Then
                ElseIf Blet < GN Then
                ElseIf GN < Zc * Gam Then
                ElseIf Zc * Delt < GN Then
                Else
                    Kb = (Zc - GN) / GN
                    q = -Kb * p
                    If Kb < Kmin Then
                    ElseIf Kmax < Kb Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dri2 = Zc
                        End If
                        Dri1 = Zc
                    End If
                End If
            Next
            i = 0
            Instance.TextBox25.Text = Dri2
            Instance.TextBox30.Text = Dri1
            If Dri2 = 0 Then
                Instance.TextBox25.Text = ""
            End If
            If Dri1 = 0 Then
                Instance.TextBox30.Text = ""
            End If

            ' Rc sweeps from The·FsetsL + 0.1 to Phi·FsetsL, clamped to Eps..Zet, and turns each
            ' Rc into GN = Rc·p/(2·cos α). For example, p = 5, α = 20° and Rc = 3.76 give GN ≈ 10,
            ' and FsetsL = 40 then gives Kb = 3.
            Rs = The * FsetsL + 0.1
            Re = Phi * FsetsL
            If Rs < Eps Then
                Rs = Eps
            End If
            If Zet < Re Then
                Re = Zet
            End If
            Rstep = (Re - Rs) / 1000
            For Rc = Rs To Re Step Rstep
                GN = Rc * (p * pei) / (2 * pei * Math.Cos(α))
                If GN < Alp Then
                ElseIf Blet < GN Then
                ElseIf GN < FsetsL * Gam Then
                ElseIf FsetsL * Delt < GN Then
                Else
                    Kb = (FsetsL - GN) / GN
                    q = -Kb * p
                    If Kb < Kmin Then
                    ElseIf Kmax < Kb Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            R1 = Rc
                        End If
                        R2 = Rc
                    End If
                End If
            Next
            i = 0
            Instance.TextBox21.Text = R1
            Instance.TextBox26.Text = R2
            If R1 = 0 Then
                Instance.TextBox21.Text = ""
            End If
            If R2 = 0 Then
                Instance.TextBox26.Text = ""
            End If

        ElseIf Instance.CheckBox1.Checked And Instance.CheckBox4.Checked And Instance.CheckBox5.Checked Then
            Tb = pei / 180 * Dr
            ' Zi must keep both GN/Zi within 0.1..0.6 and T/Zi within 0.001..0.3, so the larger
            ' start and the smaller end of the two pairs are used. For example, GN = 20 and T = 2
            ' give starts 34 and 7 and ends 200 and 2000, so Zi runs 34..200.
            Gi1 = Int(GN / 0.6) + 1
            GG1 = Int(GN / 0.1)
            Gi2 = Int(T / 0.3) + 1
            GG2 = Int(T / 0.001)
            If Gi1 < Gi2 Then
                Gi = Gi2
            Else
                Gi = Gi1
            End If
            If GG1 < GG2 Then
                GG = GG1
            Else
                GG = GG2
            End If
            If Gi < 0.1 Then
                Gi = 0.1
            End If
            If 600 < GG Then
                GG = 600
            End If
            Ni = 1
            For Zi = Gi To GG Step Ni
                ' cos α = T·p/(2·GN) stays fixed for the whole Zi sweep. The next line is the
                ' arctangent form of arccos, where 2·Atan(1) = π/2. For example, T = 2, p = 5 and
                ' GN = 20 give cos α = 0.25 and α ≈ 75.5°, inside 60°..89.5°.
                cosα = T * p * pei / (2 * pei * GN)
                α = Math.Atan(-cosα / Math.Sqrt(-cosα * cosα + 1)) + 2 * Math.Atan(1)
                YNb = 180 / pei * α
                If Double.IsNaN(YNb) OrElse YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    ' Kb is solved as (Zi − GN)·tan α/GN and must lie within 10..100. Continuing
                    ' the example with tan α ≈ 3.873, Zi = 80 gives Kb ≈ 11.6 and passes, while Zi
                    ' = 34 gives about 2.7 and fails.
                    Kb = (Zi - GN) * Math.Tan(α) / GN
                    q = -Kb * p
                    If Kb < 10 Then
                    ElseIf 100 < Kb Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dri2 = Zi
                        End If
                        Dri1 = Zi
                    End If
                End If
            Next
            i = 0
            丸め = Dri2
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            ' This applies the same six-decimal rounding to the smallest and largest passing Zi
            ' before display.
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            Dri2 = 丸め
            丸め = Dri1
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            Dri1 = 丸め
            Instance.TextBox25.Text = Dri2
            Instance.TextBox30.Text = Dri1
            If Dri2 = 0 Then
                Instance.TextBox25.Text = ""
            End If
            If Dri1 = 0 Then
                Instance.TextBox30.Text = ""
            End If

            ' Dk must keep Dk/FsetsL within 0.1..0.6 and T/Dk within 0.01..0.5, so the larger
            ' start and smaller end of the two ranges are taken, then clamped to 0.1..600.
            Dks1 = 0.1 * FsetsL + 0.1
            Dke1 = 0.6 * FsetsL
            Dks2 = T / 0.5 + 0.1
            Dke2 = T / 0.01
            If Dks1 < Dks2 Then
                Dks = Dks2
            Else
                Dks = Dks1
            End If
            If Dke1 < Dke2 Then
                Dke = Dke1
            Else
                Dke = Dke2
            End If
            If Dks < 0.1 Then
                Dks = 0.1
            End If
            If 600 < Dke Then
                Dke = 600
            End If
            Dkstep = (Dke - Dks) / 1000
            For Dk = Dks To Dke Step Dkstep
                ' Here the angle varies with Dk through cos α = T·p/(2·Dk), and Kb = (FsetsL −
                ' Dk)·tan α/Dk is tested against 10..100.
                cosα = T * p * pei / (2 * pei * Dk)
                α = Math.Atan(-cosα / Math.Sqrt(-cosα * cosα + 1)) + 2 * Math.Atan(1)
                YNb = 180 / pei * α
                If Double.IsNaN(YNb) OrElse YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    Kb = (FsetsL - Dk) * Math.Tan(α) / Dk
                    q = -Kb * p
                    If Kb < 10 Then
                    ElseIf 100 < Kb Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dk1 = Dk
                        End If
                        Dk2 = Dk
                    End If
                End If
            Next
            i = 0
            丸め = Dk1
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            Dk1 = 丸め
            丸め = Dk2
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            Dk2 = 丸め
            Instance.TextBox22.Text = Dk1
            Instance.TextBox27.Text = Dk2
            If Dk1 = 0 Then
                Instance.TextBox22.Text = ""
            End If
            If Dk2 = 0 Then
                Instance.TextBox27.Text = ""
            End If

            ' Rv must keep Rv/FsetsL within 0.001..0.3 and Rv/GN within 0.01..0.5. The tighter
            ' bound of each pair is used, clamped to 0.001..300, and cos α = Rv·p/(2·GN) then
            ' varies with Rv.
            Rs1 = 0.001 * FsetsL + 0.1
            Re1 = 0.3 * FsetsL
            Rs2 = 0.01 * GN + 0.1
            Re2 = 0.5 * GN
            If Rs1 < Rs2 Then
                Rs = Rs2
            Else
                Rs = Rs1
            End If
            If Re1 < Re2 Then
                Re = Re1
            Else
                Re = Re2
            End If
            If Rs < 0.001 Then
                Rs = 0.001
            End If
            If 300 < Re Then
                Re = 300
            End If
            Rstep = (Re - Rs) / 1000
            For Rv As Double = Rs To Re Step Rstep
                cosα = Rv * p * pei / (2 * pei * GN)
                α = Math.Atan(-cosα / Math.Sqrt(-cosα * cosα + 1)) + 2 * Math.Atan(1)
                YNb = 180 / pei * α
                If Double.IsNaN(YNb) OrElse YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    Kb = (FsetsL - GN) * Math.Tan(α) / GN
                    q = -Kb * p
                    If Kb < 10 Then
                    ElseIf 100 < Kb Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            R1 = Rv
                        End If
                        R2 = Rv
                    End If
                End If
            Next
            i = 0
            丸め = R1
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            R1 = 丸め
            丸め = R2
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            R2 = 丸め
            Instance.TextBox21.Text = R1
            Instance.TextBox26.Text = R2
            If R1 = 0 Then
                Instance.TextBox21.Text = ""
            End If
            If R2 = 0 Then
                Instance.TextBox26.Text = ""
            End If

        ElseIf Instance.CheckBox2.Checked And Instance.CheckBox3.Checked And Instance.CheckBox4.Checked Then
            Tb = pei / 180 * Dr
            q = -Kb * p
            ' Kv steps through 1..12, and FsetsL is rebuilt as GN·(1 + Kv), overwriting the
            ' entered value. T depends only on GN, p and α here, so only the FsetsL range and the
            ' T/FsetsL tests change with Kv.
            Ks = Kmin
            Ke = Kmax
            Kstep = 1
            For Kv As Double = Ks To Ke Step Kstep
                FsetsL = GN * (1 + Kv)
                If FsetsL < Zmin Then
                ElseIf Zmax < FsetsL Then
                Else
                    T = 2 * pei * GN * Math.Cos(α) / (p * pei)
                    If T < Eps Then
                    ElseIf Zet < T Then
                    ElseIf T < FsetsL * The Then
                    ElseIf FsetsL * Phi < T Then
                    ElseIf T < GN * Iot Then
                    ElseIf GN * Kap < T Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dbi1 = Kv
                        End If
                        Dbi2 = Kv
                    End If
                End If
            Next
            i = 0
            Instance.TextBox24.Text = Dbi1
            Instance.TextBox29.Text = Dbi2
            If Dbi1 = 0 Then
                Instance.TextBox24.Text = ""
            End If
            If Dbi2 = 0 Then
                Instance.TextBox29.Text = ""
            End If

            ' Dk sweeps the full Alp..Blet range (0.1..600) and sets FsetsL = Dk·(1 + Kb) at every
            ' step, so the FsetsL left by the Kv sweep is not read.
            Dks = Alp
            Dke = Blet
            Dkstep = (Dke - Dks) / 1000
            For Dk = Dks To Dke Step Dkstep
                FsetsL = Dk * (1 + Kb)
                If FsetsL < Zmin Then
                ElseIf Zmax < FsetsL Then
                Else
                    T = 2 * pei * Dk * Math.Cos(α) / (p * pei)
                    If T < Eps Then
                    ElseIf Zet < T Then
                    ElseIf T < FsetsL * The Then
                    ElseIf FsetsL * Phi < T Then
                    ElseIf T < Dk * Iot Then
                    ElseIf Dk * Kap < T Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dk1 = Dk
                        End If
                        Dk2 = Dk
                    End If
                End If
            Next
            i = 0
            Instance.TextBox22.Text = Dk1
            Instance.TextBox27.Text = Dk2
            If Dk1 = 0 Then
                Instance.TextBox22.Text = ""
            End If
            If Dk2 = 0 Then
                Instance.TextBox27.Text = ""
            End If

        ElseIf Instance.CheckBox2.Checked And Instance.CheckBox3.Checked And Instance.CheckBox5.Checked Then
            Tb = pei / 180 * Dr
            q = -Kb * p
            ' GN = T·p/(2·cos α) is the same for every Kc, and GN/FsetsL = 1/(1 + Kc). The
            ' 0.1..0.6 tests therefore keep only Kc from about 0.67 to 9, meaning the integers
            ' 1..9 among those swept.
            Ks = Kmin
            Ke = Kmax
            Kstep = 1
            For Kc = Ks To Ke Step Kstep
                GN = T * (p * pei) / (2 * pei * Math.Cos(α))
                FsetsL = GN * (1 + Kc)
                If GN < Alp Then
                ElseIf Blet < GN Then
                ElseIf GN < FsetsL * Gam Then
                ElseIf FsetsL * Delt < GN Then
                Else
                    If FsetsL < Zmin Then
                    ElseIf Zmax < FsetsL Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dbi1 = Kc
                        End If
                        Dbi2 = Kc
                    End If
                End If
            Next
            i = 0
            Instance.TextBox24.Text = Dbi1
            Instance.TextBox29.Text = Dbi2
            If Dbi1 = 0 Then
                Instance.TextBox24.Text = ""
            End If
            If Dbi2 = 0 Then
                Instance.TextBox29.Text = ""
            End If

            ' Rc sweeps Eps..Zet (0.001..300) in 1000 steps. GN follows from Rc and FsetsL = GN·(1
            ' + Kb), so with the entered Kb the GN/FsetsL tests pass only when Kb lies within
            ' about 0.67..9, whatever Rc is.
            Rs = Eps
            Re = Zet
            Rstep = (Re - Rs) / 1000
            For Rc = Rs To Re Step Rstep
                GN = Rc * (p * pei) / (2 * pei * Math.Cos(α))
                FsetsL = GN * (1 + Kb)
                If GN < Alp Then
                ElseIf Blet < GN Then
                ElseIf GN < FsetsL * Gam Then
                ElseIf FsetsL * Delt < GN Then
                Else
                    If FsetsL < Zmin Then
                    ElseIf Zmax < FsetsL Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            R1 = Rc
                        End If
                        R2 = Rc
                    End If
                End If
            Next
            i = 0
            丸め = R1
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            ' This is the same six-decimal rounding as for the R results above, applied to the
            ' smallest and largest passing Rc.
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            R1 = 丸め
            丸め = R2
            丸め *= kokyaku
            丸め整数 = Int(丸め)
            If 丸め - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め = 丸め整数 / kokyaku
            R2 = 丸め
            Instance.TextBox21.Text = R1
            Instance.TextBox26.Text = R2
            If R1 = 0 Then
                Instance.TextBox21.Text = ""
            End If
            If R2 = 0 Then
                Instance.TextBox26.Text = ""
            End If

        ElseIf Instance.CheckBox2.Checked And Instance.CheckBox4.Checked And Instance.CheckBox5.Checked Then
            Tb = pei / 180 * Dr
            q = -Kb * p
            ' Kc runs over 10..100, and cos α = T·p/(2·GN) is the same for every Kc. Only FsetsL =
            ' GN·(1 + Kc/tan α) changes; for example, GN = 20, tan α ≈ 3.873 and Kc = 10 give
            ' FsetsL ≈ 71.6.
            Ks = 10
            Ke = 100
            Kstep = 1
            For Kc = Ks To Ke Step Kstep
                cosα = T * p * pei / (2 * pei * GN)
                α = Math.Atan(-cosα / Math.Sqrt(-cosα * cosα + 1)) + 2 * Math.Atan(1)
                YNb = 180 / pei * α
                If Double.IsNaN(YNb) OrElse YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    FsetsL = GN * (Math.Sin(α) + Kc * Math.Cos(α)) / Math.Sin(α)
                    ' These tests keep FsetsL within 1..1000, GN/FsetsL within 0.1..0.6 and
                    ' T/FsetsL within 0.001..0.3, each written as a bound on FsetsL.
                    If FsetsL < 1 Then
                    ElseIf 1000 < FsetsL Then
                    ElseIf FsetsL < GN / 0.6 Then
                    ElseIf GN / 0.1 < FsetsL Then
                    ElseIf FsetsL < T / 0.3 Then
                    ElseIf T / 0.001 < FsetsL Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dbi1 = Kc
                        End If
                        Dbi2 = Kc
                    End If
                End If
            Next
            i = 0
            Instance.TextBox24.Text = Dbi1
            Instance.TextBox29.Text = Dbi2
            If Dbi1 = 0 Then
                Instance.TextBox24.Text = ""
            End If
            If Dbi2 = 0 Then
                Instance.TextBox29.Text = ""
            End If

            ' Dk runs over the values where T/Dk lies within 0.01..0.5, clamped to 0.1..600. The
            ' angle varies with Dk, and FsetsL is rebuilt from Dk and the entered Kb.
            Dks = T / 0.5 + 0.1
            Dke = T / 0.01
            If Dks < 0.1 Then
                Dks = 0.1
            End If
            If 600 < Dke Then
                Dke = 600
            End If
            Dkstep = (Dke - Dks) / 1000
            For Dk = Dks To Dke Step Dkstep
                cosα = T * p * pei / (2 * pei * Dk)
                α = Math.Atan(-cosα / Math.Sqrt(-cosα * cosα + 1)) + 2 * Math.Atan(1)
                YNb = 180 / pei * α
                If Double.IsNaN(YNb) OrElse YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    FsetsL = Dk * (Math.Sin(α) + Kb * Math.Cos(α)) / Math.Sin(α)
                    If FsetsL < 1 Then
                    ElseIf 1000 < FsetsL Then
                    ElseIf FsetsL < Dk / 0.6 Then
                    ElseIf Dk / 0.1 < FsetsL Then
                    ElseIf FsetsL < T / 0.3 Then
                    ElseIf T / 0.001 < FsetsL Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            Dk1 = Dk
                        End If
                        Dk2 = Dk
                    End If
                End If
            Next
            i = 0
            Instance.TextBox22.Text = Dk1
            Instance.TextBox27.Text = Dk2
            If Dk1 = 0 Then
                Instance.TextBox22.Text = ""
            End If
            If Dk2 = 0 Then
                Instance.TextBox27.Text = ""
            End If

            ' Rc runs over the values where Rc/GN lies within 0.01..0.5, clamped to 0.001..300.
            ' The angle comes from Rc and the entered GN, FsetsL from GN and Kb, and the ratio
            ' limits on FsetsL use Rc.
            Rs = 0.01 * GN + 0.1
            Re = 0.5 * GN
            If Rs < 0.001 Then
                Rs = 0.001
            End If
            If 300 < Re Then
                Re = 300
            End If
            Rstep = (Re - Rs) / 1000
            For Rc = Rs To Re Step Rstep
                cosα = Rc * p * pei / (2 * pei * GN)
                α = Math.Atan(-cosα / Math.Sqrt(-cosα * cosα + 1)) + 2 * Math.Atan(1)
                YNb = 180 / pei * α
                If Double.IsNaN(YNb) OrElse YNb < 60 Then
                ElseIf 89.5 < YNb Then
                Else
                    FsetsL = GN * (Math.Sin(α) + Kb * Math.Cos(α)) / Math.Sin(α)
                    If FsetsL < 1 Then
                    ElseIf 1000 < FsetsL Then
                    ElseIf FsetsL < GN / 0.6 Then
                    ElseIf GN / 0.1 < FsetsL Then
                    ElseIf FsetsL < Rc / 0.3 Then
                    ElseIf Rc / 0.001 < FsetsL Then
                    Else
                        i = i + 1
                        If i = 1 Then
                            R1 = Rc
                        End If
                        R2 = Rc
                    End If
                End If
            Next
            i = 0
            ' These R values are written without the six-decimal rounding that some other branches
            ' apply.
            Instance.TextBox21.Text = R1
            Instance.TextBox26.Text = R2
            If R1 = 0 Then
                Instance.TextBox21.Text = ""
            End If
            If R2 = 0 Then
                Instance.TextBox26.Text = ""
            End If

        ElseIf Instance.CheckBox2.Checked And Instance.CheckBox4.Checked And Instance.CheckBox5.Checked Then
            Instance.Show()
        End If

        ' Reached after whichever branch ran, so the form is shown even when every result box was
        ' left blank.
        Instance.Show()

    End Sub

End Class
