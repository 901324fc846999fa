' Computes one set of derived geometry values from two parameter arrays and returns them in a
' single 301-slot Double array. The function reads those arrays from the 設定歯車設定 and 設計基本諸元設計
' singletons and checks radio buttons on several other form singletons. Depending on the options,
' the shift inputs are zeroed or folded in, and the radius and angle inputs can be replaced before
' the main work. It then builds a frame of unit vectors with Obiki forced to zero, turns the
' shifts into lengths and angles, and finds plane intersection points. Last, it lays out tip, root
' and chamfer coordinates for two sides. No state is kept between calls; callers read the results
' from fixed slot numbers.
Imports System.Math

Partial Public Class 設計諸元設計
    Inherits Form

    ''' <summary>
    ''' A new array is built on every call, and the form controls are read each time, so the result
    ''' follows whatever options are selected at the moment of the call.
    ''' </summary>
    Function 諸元設計() As Double()
        Dim Pri_Evo_L As Double
        Dim Pri_Evo_L_Ai_Fai As Double
        Dim Pri_Evo_L_Ba As Double
        Dim Pri_Evo_L_Ba_Fai As Double
        Dim Su_Tan_R_Ang As Double
        Dim Su_R_Ba As Double
        Dim Su_R_Ba_Ang As Double
        Dim Su_R_Total As Double
        Dim Su_R_Total_Ang As Double
        Dim Su_Evo_R_Len As Double
        Dim Su_Evo_R_Ang As Double
        Dim Su_Tan_L_Ang As Double
        Dim Su_L_Ba As Double
        Dim Su_L_Ba_Ang As Double
        Dim Su_L_Total As Double
        Dim Su_L_Total_Ang As Double
        Dim Su_Evo_L_Len As Double
        Dim Su_Evo_L_Ang As Double
        Dim Su_Evo_Ai As Double
        Dim Su_Evo_Ai_n As Double
        Dim Su_Evo_Len As Double
        Dim Su_Evo_Len_L As Double
        Dim Su_Evo_Len_R As Double
        Dim Su_Evo_Len_t As Double
        Dim Pta01 As Double
        Dim Ptb01 As Double
        Dim Ptc01 As Double
        Dim offa As Double
        Dim Distab As Double
        Dim Lengtbt As Double
        Dim lengtbs As Double
        Dim PS As Double
        Dim Z01_r02_D11 As Double
        Dim Hubi02 As Double
        Dim Z01_r02_D12 As Double
        Dim Beta_s02 As Double
        Dim offa0 As Double
        Dim Distab0 As Double
        Dim Lengtbs0 As Double
        Dim offa1 As Double
        Dim Distab1 As Double
        Dim Lengtbst As Double
        Dim Disx01 As Double
        Dim kz1 As Double
        Dim kz2 As Double
        Dim w1_z1_2Di2 As Double
        Dim w1_z1_2Di0 As Double
        Dim w1_2Di1 As Double
        Dim w1_2Di0 As Double
        Dim w1_2Di2 As Double
        Dim w2_2Di2 As Double
        Dim w1t As Double
        Dim w2t As Double
        Dim Da_R As Double
        Dim Df_R As Double
        Dim Da_L As Double
        Dim Df_L As Double
        Dim Kaku02 As Double
        Dim Kaku03 As Double
        Dim Kaku04 As Double
        Dim Kaku05 As Double
        Dim Kaku_ang As Double
        Dim kz1t As Double
        Dim kz1tc As Double
        Dim kz1tx As Double
        Dim kz2t As Double
        Dim kz2tc As Double
        Dim offb As Double
        Dim Distbb As Double
        Dim Lengtbt2 As Double
        Dim lengtbs2 As Double
        Dim PS2 As Double
        Dim Z02_r02_D11 As Double
        Dim Hubi03 As Double
        Dim Z02_r02_D12 As Double
        Dim Beta_s12 As Double
        Dim offb0 As Double
        Dim Distbb0 As Double
        Dim Lengtbs2_0 As Double
        Dim offb1 As Double
        Dim Distbb1 As Double
        Dim Lengtbst2 As Double
        Dim Disx02 As Double
        Dim kz3 As Double
        Dim kz4 As Double
        Dim w3_z1_2Di2 As Double
        Dim w3_z1_2Di0 As Double
        Dim w3_2Di1 As Double
        Dim w3_2Di0 As Double
        Dim w3_2Di2 As Double
        Dim w4_2Di2 As Double
        Dim w3t As Double
        Dim w4t As Double
        Dim Kaku12 As Double
        Dim Kaku13 As Double
        Dim Kaku14 As Double
        Dim Kaku15 As Double
        Dim Kaku_ang2 As Double
        Dim kz3t As Double
        Dim kz3tc As Double
        Dim kz3tx As Double
        Dim kz4t As Double
        Dim kz4tc As Double
        Dim Pri_x_D03 As Double
        Dim Pri_y_D03 As Double
        Dim Pri_z_D03 As Double
        Dim Se_x05 As Double
        Dim Se_y05 As Double
        Dim Se_z05 As Double
        Dim Anx As Double
        Dim Any As Double
        Dim Anz As Double
        Dim Bnx As Double
        Dim Bny As Double
        Dim Bnz As Double
        Dim Cnx As Double
        Dim Cny As Double
        Dim Cnz As Double
        Dim Dnx As Double
        Dim Dny As Double
        Dim Dnz As Double
        Dim Cec01 As Double
        Dim gamma_c02 As Double
        Dim S02 As Double
        Dim Ssx As Double
        Dim Se_x01 As Double
        Dim Se_y01 As Double
        Dim Se_z01 As Double
        Dim Se_x02 As Double
        Dim Se_y02 As Double
        Dim Se_z02 As Double
        Dim Se_x03 As Double
        Dim Se_y03 As Double
        Dim Se_z03 As Double
        Dim Se_x04 As Double
        Dim Se_y04 As Double
        Dim Se_z04 As Double
        Dim Ha_R As Double
        Dim Hf_R As Double
        Dim Ha_L As Double
        Dim Hf_L As Double
        Dim Cgx As Double
        Dim Su_R_Ba_Cut As Double
        Dim Su_L_Ba_Cut As Double
        Dim Miscut_R As Double
        Dim Miscut_L As Double
        Dim Rot_phi As Double
        Dim Px_D0 As Double
        Dim Normal_gamma As Double
        Dim de_ud As Double
        Dim de_lr As Double
        Dim Su_R_Ba_D0 As Double
        Dim Su_L_Ba_D0 As Double
        Dim Ki As Double 'ラック歯車の方向ベクトルのx成分
        Dim Kj As Double 'ラック歯車の方向ベクトルのy成分
        Dim Kk As Double 'ラック歯車の方向ベクトルのz成分
        Dim gosa As Double
        ' This local PI shadows Math.PI from the System.Math import, so every PI used below in
        ' this method is this literal.
        Dim PI As Double
        PI = 3.14159265358979

        ' The 61-slot allocation is replaced by the array the call returns, so slots 1 to 24 read
        ' below must exist in that returned array, or an IndexOutOfRangeException is thrown.
        Dim array_歯車設定(60) As Double
        array_歯車設定 = 設定歯車設定.Instance.歯車設定()
        Dim Gear_set01 As Double = array_歯車設定(1)
        Dim Aro_myu_tmp As Double = array_歯車設定(11)
        Dim Wo_myu_tmp As Double = array_歯車設定(12)
        Dim G_myu_tmp As Double = array_歯車設定(13)
        Dim G_myu_tmp2 As Double = array_歯車設定(14)
        Dim Aro_myu_tmp_b As Double = array_歯車設定(21)
        Dim Wo_myu_tmp_b As Double = array_歯車設定(22)
        Dim G_myu_tmp_b As Double = array_歯車設定(23)
        Dim G_myu_tmp2_b As Double = array_歯車設定(24)

        Dim array(100) As Double
        ' The same pattern applies here. The 101-slot array is replaced by the returned one, and
        ' slots 1 to 48 are read from it, except 42 and 44.
        array = 設計基本諸元設計.Instance.基本諸元()

        Dim Pita As Double = array(11)
        Dim Obiki As Double = array(1)
        Dim Pn As Double = array(2)
        Dim PanO As Double = array(3)
        Dim PanS As Double = array(4)
        Dim Sita As Double = array(12)
        Dim ALPHA As Double = array(13)
        Dim BETA As Double = array(14)
        Dim Hubi_D0 As Double
        Dim LeadAngle As Double
        Dim GAMMA As Double = array(15)
        Dim Pri_L As Double = array(16)
        Dim Pri_R As Double = array(17)
        Dim Pri_Tan_R As Double = array(18)
        Dim Pri_Tan_L As Double = array(19)
        Dim Miscut As Double = array(20)

        Dim Pri_L_Ai_Fai As Double = array(31)
        Dim Pri_R_Ai_Fai As Double = array(32)
        Dim Pri_Tan_R_Ai_Fai As Double = array(33)
        Dim Pri_Tan_L_Ai_Fai As Double = array(34)
        Dim Ritu As Double = array(35)

        Dim Su_doum As Double = array(36)
        Dim Su_Tan_R As Double = array(37)
        Dim Su_Tan_L As Double = array(38)
        Dim Su_R As Double = array(39)
        Dim Su_L As Double = array(40)

        ' Su_R_Ai_Fai and Su_L_Ai_Fai start as copies of Su_R and Su_L. Both pairs are cleared
        ' together under RadioButton41, and the copies feed the Pita shift and the tip and root
        ' heights further down.
        Dim Su_R_Ai_Fai As Double = Su_R
        Dim Su_L_Ai_Fai As Double = Su_L

        Dim Su_R_Ba_Fai As Double = array(41)
        Dim Su_L_Ba_Fai As Double = array(43)

        Dim Su_R_Ofs As Double = array(45)
        Dim Su_L_Ofs As Double = array(46)
        Dim Su_Evo_R As Double = array(47)
        Dim Su_Evo_L As Double = array(48)

        ' gamma0 starts as BETA only to build LeadAngle = Atan(Tan(Pn) / Cos(BETA)). For Pn = 20°
        ' and BETA = 0 this gives 20°, and BETA = 30° gives about 22.8°.
        Dim gamma0 As Double = BETA

        LeadAngle = Atan(Tan(Pn) / Cos(gamma0))
        ' NormalPressureAngle is a length here: Pri_R scaled by Cos(LeadAngle). It is later
        ' divided by Rp02 inside Acos, so a ratio above 1 makes phic02 NaN.
        Dim NormalPressureAngle As Double = Pri_R * Cos(LeadAngle)

        Dim Tan_gamma201 As Double
        Dim Pn03 As Double
        Dim Pita03 As Double
        Dim belta03 As Double
        Dim gamma03 As Double
        Dim Sita03 As Double
        ' Pita02, Pn01, BETA01 (taken as an absolute value), Pri_R02 and Miscut01 keep the input
        ' values before the option blocks overwrite Pita, Pn, BETA, Pri_R and Miscut. The
        ' shift-length and tip/root blocks further down read these copies, so those results ignore
        ' the replacements.
        Dim Pita02 As Double = Pita
        Dim Miscut01 As Double
        Dim Pri_R02 As Double
        Dim BETA01 As Double
        Dim Pn01 As Double = Pn
        BETA01 = BETA
        BETA01 = Abs(BETA01)
        Pri_R02 = Pri_R
        Miscut01 = Miscut

        ' RadioButton41 clears the shift, offset and evolution inputs for both sides. Su_Tan_R and
        ' Su_Tan_L are kept, so the side totals below still carry them. The tip/root block near
        ' the end is also skipped under this option.
        If 設定表示設定.Instance.RadioButton41.Checked = True Then
            Su_R = 0.0
            Su_R_Ai_Fai = 0.0
            Su_L = 0.0
            Su_L_Ai_Fai = 0.0
            Su_R_Ba_Fai = 0.0
            Su_L_Ba_Fai = 0.0
            Su_R_Ofs = 0.0
            Su_L_Ofs = 0.0
            Su_Evo_R = 0.0
            Su_Evo_L = 0.0
        End If

        ' RadioButton42 keeps Su_R, Su_L and their Ba_Fai values but clears the offsets and
        ' evolution amounts. It is tested independently of RadioButton41. Miscut_R is a local that
        ' has not been assigned at this point, so it adds 0.0 to BETA.
        If 設定表示設定.Instance.RadioButton42.Checked = True Then
            BETA = BETA + Miscut_R
            Su_R_Ofs = 0.0
            Su_L_Ofs = 0.0
            Su_Evo_R = 0.0
            Su_Evo_L = 0.0
        End If

        Dim Miscut03 As Double
        ' Under RadioButton34 or RadioButton40, the shift inputs are folded into Obiki, Pita and
        ' BETA. A new radius and three angles are then derived from them. For the Pita step,
        ' Miscut = 2, Su_R = 0.5, Su_R_Ofs = 0.1, Su_L = 0.3 and Su_L_Ofs = 0 add 1.1 + 0.6 = 1.7
        ' to Pita.
        If 設定表示設定.Instance.RadioButton34.Checked = True Or 設定表示設定.Instance.RadioButton40.Checked = True Then
            Obiki = Obiki + Su_Evo_R + Su_Evo_L
            Pita = Pita + (Su_R_Ai_Fai * Miscut + Su_R_Ofs) + (Su_L_Ai_Fai * Miscut + Su_L_Ofs)
            ' When RadioButton26 or RadioButton28 on ホーム is checked, BETA keeps its value.
            ' Otherwise Miscut_R and Miscut_L hold 0.0 as unassigned locals, so the net change is
            ' Su_Evo_L - Su_Evo_R. For example, Su_Evo_R = 0.02 and Su_Evo_L = 0.01 change BETA by
            ' -0.01.
            If (ホーム.Instance.RadioButton26.Checked = True Or ホーム.Instance.RadioButton28.Checked = True) Then
                BETA = BETA
            Else
                BETA = BETA + (Miscut_R - Su_Evo_R) - (Miscut_L - Su_Evo_L)
            End If

            ' Rp02 = Pita / Sita / (1 + 1 / Sita) simplifies to Pita / (Sita + 1), so Pita = 100
            ' and Sita = 3 give 25. With NormalPressureAngle = 25 × Cos 20° ≈ 23.49, phic02 =
            ' Acos(0.9397) = 20°.
            Dim Rp02 As Double = Pita / Sita / (1.0 + 1.0 / Sita)
            Dim gam02 As Double
            Dim phic02 As Double = Acos(NormalPressureAngle / Rp02)
            ' gam02 is 0 whenever BETA is 0, because its numerator is Sin(BETA). bet02 equals
            ' phic02 when BETA is 0 and LeadAngle equals Pn. Asin returns NaN when its argument
            ' leaves the range -1 to 1.
            gam02 = Atan(Sin(BETA) / (Cos(BETA) * Cos(phic02) / Cos(LeadAngle)))
            Dim bet02 As Double = Asin(Cos(Pn) * Cos(BETA) * Sin(phic02) / Cos(LeadAngle))

            Pita03 = Rp02
            ' Sita03 and gamma03 start as absolute values and become PI minus that value when
            ' RadioButton35 is checked. belta03 is negated when RadioButton55 is checked. If
            ' neither button of a pair is checked, the absolute value stays.
            Sita03 = Abs(phic02)
            If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                Sita03 = Sita03
            End If
            If 設定歯車設定.Instance.RadioButton35.Checked = True Then
                Sita03 = PI - Sita03
            End If
            belta03 = Abs(gam02)
            If 設定歯車設定.Instance.RadioButton56.Checked = True Then
                belta03 = belta03
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True Then
                belta03 = -belta03
            End If
            gamma03 = Abs(bet02)
            If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                gamma03 = gamma03
            End If
            If 設定歯車設定.Instance.RadioButton35.Checked = True Then
                gamma03 = PI - gamma03
            End If

            ' Pn03 = 2 × Pita03 / PanO × Cos(belta03), so Pita03 = 25, PanO = 50 and belta03 = 0
            ' give 1.0, and PanO = 0 gives an infinite value. From here on, BETA, Pn, LeadAngle
            ' and Miscut carry these derived values into the frame vectors, the evolution length
            ' and the second side's chamfer height. Pri_R is recomputed again below.
            Pn03 = 2.0 * Pita03 / PanO * Cos(belta03)
            Pri_R = Pita03
            LeadAngle = Sita03
            BETA = belta03
            Pn = gamma03
            Miscut = Pn03
        End If

        ' Obiki is saved and forced to 0.0, so the frame below is built with no Obiki rotation; it
        ' is restored after the Q point. With Obiki = 0, Tan_gamma201 is 0, so GAMMA becomes 0 and
        ' replaces the value read from slot 15. If Cos(BETA) × Pita is 0, the result is 0/0 and
        ' GAMMA becomes NaN.
        Dim Obiki_save As Double = Obiki
        Obiki = 0.0
        Tan_gamma201 = ALPHA * Tan(Obiki) / ((Cos(BETA) + Tan(Obiki) * Sin(BETA)) * Pita)
        GAMMA = Atan(Tan_gamma201)

        ' Cva01, Cvb01 and Cvc01 use the same formulas as the Vg vector below. With GAMMA = 0,
        ' Cva01 = 0, Cvb01 = Sin(BETA - Pri_L) and Cvc01 = Cos(Pri_L - BETA).
        Dim Cva01 As Double = Sin(GAMMA) * Sin(Pri_L)
        Dim Cvb01 As Double = -Cos(BETA) * Cos(GAMMA) * Sin(Pri_L) + Sin(BETA) * Cos(Pri_L)
        Dim Cvc01 As Double = Sin(BETA) * Cos(GAMMA) * Sin(Pri_L) + Cos(BETA) * Cos(Pri_L)

        ' With Obiki = 0, Mag_v0a = Cvc01 × (1 + Sita), which gives Pri_R = Pita / (1 + Sita),
        ' Pri_Tan_R = 0 and Pri_Tan_L = ALPHA. If Cvc01 = 0, all three become NaN. The line after
        ' these sets Pri_R to the same Pita / (Sita + 1) without depending on Cvc01.
        Dim Mag_v0a As Double = Cvb01 * Sin(Obiki) + Cvc01 * (Cos(Obiki) + Sita)
        Pri_R = Pita * (Cvb01 * Sin(Obiki) + Cvc01 * Cos(Obiki)) / Mag_v0a
        Pri_Tan_R = (Cvc01 * ALPHA - Pita * Cva01) * Sin(Obiki) / Mag_v0a
        Pri_Tan_L = (Cvc01 * ALPHA * (Cos(Obiki) + Sita) - Pita * Cva01 * Cos(Obiki)) / Mag_v0a

        Pri_R = Pita / Sita / (1.0 + 1.0 / Sita)

        ' Ve, Vf and Vg are mutually perpendicular unit vectors built from GAMMA, BETA and Pri_L.
        ' With GAMMA = 0, Ve = (1, 0, 0), Vf = (0, Cos(Pri_L - BETA), Sin(Pri_L - BETA)) and Vg =
        ' (0, Sin(BETA - Pri_L), Cos(Pri_L - BETA)).
        Dim Vex01 As Double = Cos(GAMMA)
        Dim Vey01 As Double = Cos(BETA) * Sin(GAMMA)
        Dim Vez01 As Double = -Sin(BETA) * Sin(GAMMA)
        Dim Vfx01 As Double = -Sin(GAMMA) * Cos(Pri_L)
        Dim Vfy01 As Double = Cos(BETA) * Cos(GAMMA) * Cos(Pri_L) + Sin(BETA) * Sin(Pri_L)
        Dim Vfz01 As Double = -Sin(BETA) * Cos(GAMMA) * Cos(Pri_L) + Cos(BETA) * Sin(Pri_L)
        Dim Vgx01 As Double = Sin(GAMMA) * Sin(Pri_L)
        Dim Vgy01 As Double = -Cos(BETA) * Cos(GAMMA) * Sin(Pri_L) + Sin(BETA) * Cos(Pri_L)
        Dim Vgz01 As Double = Sin(BETA) * Cos(GAMMA) * Sin(Pri_L) + Cos(BETA) * Cos(Pri_L)

        'ラックの方向ベクトル値
        Ki = Vex01 * Sin(Pn) - Vfx01 * Cos(Pn)
        ' Together with Ki, this mixes Ve and Vf by Pn, giving a unit vector. With GAMMA = 0 the
        ' vector is (Sin(Pn), -Cos(Pn) × Cos(Pri_L - BETA), -Cos(Pn) × Sin(Pri_L - BETA)).
        Kj = Vey01 * Sin(Pn) - Vfy01 * Cos(Pn)
        Kk = Vez01 * Sin(Pn) - Vfz01 * Cos(Pn)

        ' gamma0 becomes the negated angle of Vfz01 over Vgz01. With GAMMA = 0, that is BETA -
        ' Pri_L when the difference lies within ±90°. gamma0 is set back to BETA further down
        ' before it is stored, so slot 73 receives BETA.
        gamma0 = Atan(Vfz01 / Vgz01)
        gamma0 = -gamma0
        ' Ds01 is the distance from (Pri_R, Pri_Tan_R, Pri_Tan_L) to (0, 0, ALPHA). Because
        ' Pri_Tan_R = 0 and Pri_Tan_L = ALPHA here, it equals Pri_R, for example 25.
        Dim Ds01 As Double = Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R + (Pri_Tan_L - ALPHA) * (Pri_Tan_L - ALPHA))
        ' The _x values repeat the Pri formulas with Sita left out of the denominator, which gives
        ' (Pita, 0, ALPHA) at Obiki = 0. Ds0_03 is then |Pita - Pri_R|, for example 100 - 25 = 75.
        Dim Du_x As Double = Cvb01 * Sin(Obiki) + Cvc01 * Cos(Obiki)
        Dim Pri_L02_x As Double = Pita
        Dim Pri_Tan_R02_x As Double = (Cvc01 * ALPHA - Pita * Cva01) * Sin(Obiki) / Du_x
        Dim Pri_Tan_L02_x As Double = (Cvc01 * ALPHA * Cos(Obiki) - Pita * Cva01 * Cos(Obiki)) / Du_x
        Dim Ds0_03 As Double = Sqrt((Pri_L02_x - Pri_R) * (Pri_L02_x - Pri_R) + (Pri_Tan_R02_x - Pri_Tan_R) * (Pri_Tan_R02_x - Pri_Tan_R) + (Pri_Tan_L02_x - Pri_Tan_L) * (Pri_Tan_L02_x - Pri_Tan_L))
        ' Do_xz reduces to Pri_R and Amari02 to |Pri_R - Pita|, because Pri_Tan_R is 0 and Obiki =
        ' 0 makes Pri_y_D02 equal 0.
        Dim Do_xz As Double = Sqrt(Pri_R ^ 2 + Pri_Tan_R ^ 2)
        Dim Pri_x_D02 As Double = Pri_R - Pita
        Dim Pri_y_D02 As Double = Pri_Tan_R * Cos(Obiki) - Pri_Tan_L * Sin(Obiki)
        Dim Pri_z_D02 As Double = Pri_Tan_R * Sin(Obiki) + Pri_Tan_L * Cos(Obiki)
        Dim Amari02 As Double = Sqrt(Pri_x_D02 ^ 2 + Pri_y_D02 ^ 2)
        ' P = Ve × Ds01 + (0, 0, ALPHA), which gives (25, 0, ALPHA) for the values above. Q has
        ' the components -(Vez01 × ALPHA + Ds01), -Vfz01 × ALPHA and -Vgz01 × ALPHA, so its x
        ' component is -25 because Vez01 is 0.
        Dim Px02 As Double = Vex01 * Ds01
        Dim Py02 As Double = Vey01 * Ds01
        Dim Pz02 As Double = Vez01 * Ds01 + ALPHA
        Dim Qx02 As Double = -(Vez01 * ALPHA + Ds01)
        Dim Qy02 As Double = -Vfz01 * ALPHA
        Dim Qz02 As Double = -Vgz01 * ALPHA
        ' Obiki returns to its input value, plus the evolution shift if the option block ran.
        ' GAMMA, Pri_R, Pri_Tan_R and Pri_Tan_L keep their Obiki = 0 results for the rest of the
        ' method.
        Obiki = Obiki_save

        ' Su_R_Ba_Cut keeps only the part of Su_R_Ba_Fai below -0.25. A value of -0.4 gives -0.15,
        ' while -0.1 gives 0.
        If Su_R_Ba_Fai < -0.25 Then
            Su_R_Ba_Cut = Su_R_Ba_Fai + 0.25
        Else
            Su_R_Ba_Cut = 0.0
        End If

        ' Miscut03 uses the same formula as LeadAngle at the top, but with the saved Pn01 and
        ' |BETA|, so the option block does not affect it. Base_R01 and Base_R02 scale the input
        ' Pri_R and Pita - Pri_R by Cos(Miscut03). For example, 25, 100 and 20° give 23.49 and
        ' 70.48.
        Miscut03 = Atan(Tan(Pn01) / Cos(BETA01))
        Miscut03 = Abs(Miscut03)
        NormalPressureAngle = Pri_R02 * Cos(Miscut03)
        Dim Base_R01 As Double = NormalPressureAngle
        Dim Base_R02 As Double = (Pita02 - Pri_R02) * Cos(Miscut03)

        ' Each side's shift becomes a length, 2 × shift × Tan(Miscut03) × Cos(|BETA|), and then an
        ' angle, the length × Cos(Miscut03) / Base_R01. With Miscut01 = 2, Su_R_Ba_Fai = -0.5, 20°
        ' and BETA = 0, Su_R_Ba = 0.728 and its angle is about 0.0291. If Base_R01 is 0, every
        ' angle is infinite or NaN.
        If 設定表示設定.Instance.RadioButton34.Checked = True Or 設定表示設定.Instance.RadioButton40.Checked = True Then
            Su_R_Ba = 2.0 * (-Miscut01 * Su_R_Ba_Fai) * Tan(Miscut03) * Cos(BETA01)
            Su_Evo_R_Len = 2.0 * Su_R_Ofs * Tan(Miscut03) * Cos(BETA01)
            Su_R_Total = Su_Tan_R + Su_R_Ba + Su_Evo_R_Len
            Su_Tan_R_Ang = Su_Tan_R * Cos(Miscut03) * (1.0 / Base_R01)
            Su_R_Ba_Ang = Su_R_Ba * Cos(Miscut03) * (1.0 / Base_R01)
            Su_Evo_R_Ang = Su_Evo_R_Len * Cos(Miscut03) * (1.0 / Base_R01)
            Su_R_Total_Ang = Su_R_Total * Cos(Miscut03) * (1.0 / Base_R01)
            Su_L_Ba = 2.0 * (-Miscut01 * Su_L_Ba_Fai) * Tan(Miscut03) * Cos(BETA01)
            Su_Evo_L_Len = 2.0 * Su_L_Ofs * Tan(Miscut03) * Cos(BETA01)
            Su_L_Total = Su_Tan_L + Su_L_Ba + Su_Evo_L_Len
            Su_Tan_L_Ang = Su_Tan_L * Cos(Miscut03) * (1.0 / Base_R01)
            Su_L_Ba_Ang = Su_L_Ba * Cos(Miscut03) * (1.0 / Base_R01)
            Su_Evo_L_Ang = Su_Evo_L_Len * Cos(Miscut03) * (1.0 / Base_R01)
            Su_L_Total_Ang = Su_L_Total * Cos(Miscut03) * (1.0 / Base_R01)
            ' Pri_Evo_L uses the modified Pita and LeadAngle, which holds Sita03 in this branch,
            ' against the unmodified Miscut03 and base lengths. It is 0 whenever LeadAngle equals
            ' Miscut03.
            Pri_Evo_L = Pita * Sin(LeadAngle) - Pita * Sin(Miscut03) - (Base_R01 + Base_R02) * (LeadAngle - Miscut03)
            Pri_Evo_L_Ba = Pri_Evo_L
            Pri_Evo_L_Ai_Fai = Pri_Evo_L * (1.0 / Base_R01)
            Pri_Evo_L_Ba_Fai = Pri_Evo_L_Ba * (1.0 / Base_R01)
            ' Here Su_Evo_Ai sums both sides' total angles and the Pri_Evo_L angle. Su_Evo_Len
            ' turns that sum back into a length on Base_R01. Su_Evo_Ai_n divides that length by
            ' Cos(Miscut03), and Su_Evo_Len_t further multiplies by Cos(|BETA|). The L and R
            ' lengths are the same value.
            Su_Evo_Ai = Su_R_Total_Ang + Su_L_Total_Ang + Pri_Evo_L_Ba_Fai
            Su_Evo_Ai_n = Base_R01 * Su_Evo_Ai / Cos(Miscut03)
            Su_Evo_Len = Base_R01 * Su_Evo_Ai
            Su_Evo_Len_L = Su_Evo_Len
            Su_Evo_Len_R = Su_Evo_Len
            Su_Evo_Len_t = Base_R01 * Su_Evo_Ai / Cos(Miscut03) * Cos(BETA01)
        Else
            ' Without the option, Pri_Evo_L and both evolution lengths are 0, so Su_Evo_Ai reduces
            ' to Su_R_Total_Ang. The left-side total is still computed and stored, but it is not
            ' part of this sum.
            Pri_Evo_L = 0.0
            Su_R_Ba = 2.0 * (-Miscut01 * Su_R_Ba_Fai) * Tan(Miscut03) * Cos(BETA01)
            Su_Evo_R_Len = 0.0
            Su_R_Total = Su_Tan_R + Su_R_Ba + Su_Evo_R_Len
            Pri_Evo_L_Ba = Pri_Evo_L
            Su_Tan_R_Ang = Su_Tan_R * Cos(Miscut03) * (1.0 / Base_R01)
            Su_R_Ba_Ang = Su_R_Ba * Cos(Miscut03) * (1.0 / Base_R01)
            Su_Evo_R_Ang = Su_Evo_R_Len * Cos(Miscut03) * (1.0 / Base_R01)
            Su_R_Total_Ang = Su_R_Total * Cos(Miscut03) * (1.0 / Base_R01)
            Pri_Evo_L_Ai_Fai = Pri_Evo_L * (1.0 / Base_R01)
            Pri_Evo_L_Ba_Fai = Pri_Evo_L_Ba * (1.0 / Base_R01)
            Su_L_Ba = 2.0 * (-Miscut01 * Su_L_Ba_Fai) * Tan(Miscut03) * Cos(BETA01)
            Su_Evo_L_Len = 0.0
            Su_L_Total = Su_Tan_L + Su_L_Ba + Su_Evo_L_Len
            Su_Tan_L_Ang = Su_Tan_L * Cos(Miscut03) * (1.0 / Base_R01)
            Su_L_Ba_Ang = Su_L_Ba * Cos(Miscut03) * (1.0 / Base_R01)
            Su_Evo_L_Ang = Su_Evo_L_Len * Cos(Miscut03) * (1.0 / Base_R01)
            Su_L_Total_Ang = Su_L_Total * Cos(Miscut03) * (1.0 / Base_R01)
            Su_Evo_Ai = Su_R_Total_Ang + Pri_Evo_L_Ba_Fai + Pri_Evo_L_Ai_Fai
            Su_Evo_Ai_n = Base_R01 * Su_Evo_Ai / Cos(Miscut03)
            Su_Evo_Len = Base_R01 * Su_Evo_Ai
            Su_Evo_Len_L = Su_Evo_Len
            Su_Evo_Len_R = Su_Evo_Len
            Su_Evo_Len_t = Base_R01 * Su_Evo_Ai / Cos(Miscut03) * Cos(BETA01)
        End If

        ' gamma0 and LeadAngle are recomputed from the current BETA and Pn, which are belta03 and
        ' gamma03 when the option block ran. This LeadAngle is the value stored in slot 99.
        gamma0 = BETA
        LeadAngle = Atan(Tan(Pn) / Cos(gamma0))
        ' Rot_phi is a local that is never assigned, so it is 0.0, with Cos = 1 and Sin = 0. The z
        ' components of Ve, Vf and Vg are rotated by Pn, and gamma_a01 = Atan(|Gx| / Sqrt(Gy² +
        ' Gz²)) lies between 0 and π/2. When Gy and Gz are both 0, the result is π/2 for a nonzero
        ' Gx and NaN for a zero Gx.
        Dim Gxa01 As Double = (Vez01 * Cos(Pn) + Vfz01 * Sin(Pn)) * Cos(Rot_phi) + Vgz01 * Sin(Rot_phi)
        Dim Gya01 As Double = -Vez01 * Sin(Pn) + Vfz01 * Cos(Pn)
        Dim Gza01 As Double = -(Vez01 * Cos(Pn) + Vfz01 * Sin(Pn)) * Sin(Rot_phi) + Vgz01 * Cos(Rot_phi)
        Dim Du_adiv02 As Double = Abs(Gxa01) / Sqrt(Gya01 * Gya01 + Gza01 * Gza01)
        Dim gamma_a01 As Double = Atan(Du_adiv02)

        ' The same construction with both angles at 0 reduces to Gxa02 = Vez01, Gya02 = Vfz01 and
        ' Gza02 = Vgz01. With GAMMA = 0, Vez01 is 0, so gamma_a02 comes out 0.
        Dim Gxa02 As Double = (Vez01 * Cos(0.0) + Vfz01 * Sin(0.0)) * Cos(0.0) + Vgz01 * Sin(0.0)
        Dim Gya02 As Double = -Vez01 * Sin(0.0) + Vfz01 * Cos(0.0)
        Dim Gza02 As Double = -(Vez01 * Cos(0.0) + Vfz01 * Sin(0.0)) * Sin(0.0) + Vgz01 * Cos(0.0)
        Dim Beta_s01 As Double = Abs(Gxa02) / Sqrt(Gya02 * Gya02 + Gza02 * Gza02)
        Dim gamma_a02 As Double = Atan(Beta_s01)

        'ラック座標系のノーマル方向回転角γ
        If gamma_a01 < 0.001 * PI / 180.0 Then
            ' Angles below 0.001°, about 1.745e-5 rad, are snapped to 0. The >= test then skips
            ' the intersection block, which leaves Se_x01, Se_y01 and Se_z01 at 0.
            gamma_a01 = 0.0
        End If

        If gamma_a01 >= 0.001 * PI / 180.0 Then
            ' C and D are two directions built from Pn and Rot_phi and expressed in the Ve, Vf, Vg
            ' frame. The block solves P + Ssx·C + gamma_c02·D for the point with x = 0 and y = 0.
            ' Cramer's rule on the x and y equations gives gamma_c02, and the x equation gives
            ' Ssx. Se_z01 is where that plane through P crosses the z axis.
            Anx = -Sin(Pn)
            Anz = -Cos(Pn) * Sin(Rot_phi)
            Any = Cos(Pn)
            Bnx = -Sin(Pn) * Sin(Rot_phi)
            Bny = 0.0
            Bnz = Cos(Rot_phi)
            Cnx = Vex01 * Anx + Vfx01 * Any
            Cny = Vey01 * Anx + Vfy01 * Any
            Cnz = Vez01 * Anx + Vfz01 * Any
            Dnx = Vex01 * Anz + Vfx01 * Bnx + Vgx01 * Bnz
            Dny = Vey01 * Anz + Vfy01 * Bnx + Vgy01 * Bnz
            Dnz = Vez01 * Anz + Vfz01 * Bnx + Vgz01 * Bnz
            Ds01 = Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R + (Pri_Tan_L - ALPHA) * (Pri_Tan_L - ALPHA))
            Pta01 = Vex01 * Ds01
            Ptb01 = Vey01 * Ds01
            Ptc01 = Vez01 * Ds01 + ALPHA
            Cec01 = -Cny * Dnx + Cnx * Dny
            ' If Cec01 is 0, meaning C and D are parallel in x-y, gamma_c02 becomes infinite or
            ' NaN. The 0.00001 added to Cnx keeps the Ssx division finite when Cnx is 0, at the
            ' price of a slight shift in Se_z01.
            gamma_c02 = (Cny * Pta01 - Cnx * Ptb01) / Cec01
            S02 = Cnx + 0.00001
            Ssx = (-Dnx * gamma_c02 - Pta01) / S02
            Se_x01 = 0.0
            Se_y01 = 0.0
            Se_z01 = Cnz * Ssx + Dnz * gamma_c02 + Ptc01
        End If

        If gamma_a02 < 0.001 * PI / 180.0 Then
            gamma_a02 = 0.0
        End If
        ' This is the same intersection with Pn replaced by 0, and 0.00001 is added to Cec01 as
        ' well. The test uses > rather than >=, so an angle of exactly 0.001° leaves Se_x02 to
        ' Se_z02 at 0.
        If gamma_a02 > 0.001 * PI / 180.0 Then
            Anx = -Sin(0.0)
            Anz = -Cos(0.0) * Sin(Rot_phi)
            Any = Cos(0.0)
            Bnx = -Sin(0.0) * Sin(Rot_phi)
            Bny = 0.0
            Bnz = Cos(Rot_phi)
            Cnx = Vex01 * Anx + Vfx01 * Any
            Cny = Vey01 * Anx + Vfy01 * Any
            Cnz = Vez01 * Anx + Vfz01 * Any
            Dnx = Vex01 * Anz + Vfx01 * Bnx + Vgx01 * Bnz
            Dny = Vey01 * Anz + Vfy01 * Bnx + Vgy01 * Bnz
            Dnz = Vez01 * Anz + Vfz01 * Bnx + Vgz01 * Bnz
            Ds01 = Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R + (Pri_Tan_L - ALPHA) * (Pri_Tan_L - ALPHA))
            Pta01 = Vex01 * Ds01
            Ptb01 = Vey01 * Ds01
            Ptc01 = Vez01 * Ds01 + ALPHA
            Cec01 = -Cny * Dnx + Cnx * Dny
            gamma_c02 = (Cny * Pta01 - Cnx * Ptb01) / (Cec01 + 0.00001)
            S02 = Cnx + 0.00001
            Ssx = (-Dnx * gamma_c02 - Pta01) / S02
            Se_x02 = 0.0
            Se_y02 = 0.0
            Se_z02 = Cnz * Ssx + Dnz * gamma_c02 + Ptc01
        End If

        ' Fh combines the y and z components of Ve, Vf and Vg through the restored Obiki.
        ' gamma_b01 and gamma_b02 repeat the gamma_a construction on it. With GAMMA = 0, Fhx = 0,
        ' so gamma_b02 is 0.
        Dim Fhx As Double = Vey01 * Sin(Obiki) + Vez01 * Cos(Obiki)
        Dim Fhy As Double = Vfy01 * Sin(Obiki) + Vfz01 * Cos(Obiki)
        Dim Fhz As Double = Vgy01 * Sin(Obiki) + Vgz01 * Cos(Obiki)
        Dim Gxb01 As Double = (Fhx * Cos(Pn) + Fhy * Sin(Pn)) * Cos(Rot_phi) + Fhz * Sin(Rot_phi)
        Dim Gyb01 As Double = -Fhx * Sin(Pn) + Fhy * Cos(Pn)
        Dim Gzb01 As Double = -(Fhx * Cos(Pn) + Fhy * Sin(Pn)) * Sin(Rot_phi) + Fhz * Cos(Rot_phi)
        Dim Du_bdiv03 As Double = Abs(Gxb01) / Sqrt(Gyb01 * Gyb01 + Gzb01 * Gzb01)
        Dim gamma_b01 As Double = Atan(Du_bdiv03)

        Dim Gxb02 As Double = (Fhx * Cos(0.0) + Fhy * Sin(0.0)) * Cos(0.0) + Fhz * Sin(0.0)
        Dim Gyb02 As Double = -Fhx * Sin(0.0) + Fhy * Cos(0.0)
        Dim Gzb02 As Double = -(Fhx * Cos(0.0) + Fhy * Sin(0.0)) * Sin(0.0) + Fhz * Cos(0.0)
        Dim Beta_s11 As Double = Abs(Gxb02) / Sqrt(Gyb02 * Gyb02 + Gzb02 * Gzb02)
        Dim gamma_b02 As Double = Atan(Beta_s11)

        'ラック座標系のノーマル方向回転角γ
        If gamma_b01 < 0.001 * PI / 180.0 Then
            gamma_b01 = 0.0
        End If

        If gamma_b01 >= 0.001 * PI / 180.0 Then
            Anx = -Sin(Pn)
            Anz = -Cos(Pn) * Sin(Rot_phi)
            Any = Cos(Pn)
            Bnx = -Sin(Pn) * Sin(Rot_phi)
            Bny = 0.0
            Bnz = Cos(Rot_phi)
            Cnx = Vex01 * Anx + Vfx01 * Any
            Cny = Vey01 * Anx + Vfy01 * Any
            Cnz = Vez01 * Anx + Vfz01 * Any
            Dnx = Vex01 * Anz + Vfx01 * Bnx + Vgx01 * Bnz
            Dny = Vey01 * Anz + Vfy01 * Bnx + Vgy01 * Bnz
            Dnz = Vez01 * Anz + Vfz01 * Bnx + Vgz01 * Bnz
            Ds01 = Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R + (Pri_Tan_L - ALPHA) * (Pri_Tan_L - ALPHA))
            Pta01 = Vex01 * Ds01
            Ptb01 = Vey01 * Ds01
            Ptc01 = Vez01 * Ds01 + ALPHA
            ' This block solves for the point of the plane through P where x = Pita and y = z ×
            ' Tan(Obiki). The 0.0001 added to Cec01 keeps the division finite.
            Cec01 = Dnx * (Cny - Cnz * Tan(Obiki)) + Cnx * (-Dny + Dnz * Tan(Obiki)) + 0.0001
            gamma_c02 = ((Cny - Cnz * Tan(Obiki)) * (Pita - Pta01) - Cnx * (-Ptb01 + Ptc01 * Tan(Obiki))) / Cec01
            Ssx = (-Dnx * gamma_c02 + Pita - Pta01) / Cnx
            Se_z03 = Cnz * Ssx + Dnz * gamma_c02 + Ptc01
            Se_x03 = Pita
            Se_y03 = Se_z03 * Tan(Obiki)
            ' For Obiki between 1.57 and 1.571 rad, near 90° where Tan(Obiki) grows without bound,
            ' the point is solved again with x = Pita and z = 0. In that case y comes from the C
            ' and D equations.
            If Obiki < 1.571 And Obiki > 1.57 Then
                gamma_c02 = (-Cnx * Ptc01 - Cnz * Pita + Cnz * Pta01) / (Cnx * Dnz - Cnz * Dnx)
                Ssx = -(Dnz * gamma_c02 + Ptc01) / Cnz
                Se_x03 = Pita
                Se_y03 = Cny * Ssx + Dny * gamma_c02 + Ptb01
                Se_z03 = 0.0
            End If
        End If

        If gamma_b02 < 0.001 * PI / 180.0 Then
            gamma_b02 = 0.0
        End If
        ' This repeats the block above with Pn replaced by 0 and stores into Se_x04 to Se_z04.
        ' Here 0.00001 is also added to Cnx in the Ssx division.
        If gamma_b02 >= 0.001 * PI / 180.0 Then
            Anx = -Sin(0.0)
            Anz = -Cos(0.0) * Sin(Rot_phi)
            Any = Cos(0.0)
            Bnx = -Sin(0.0) * Sin(Rot_phi)
            Bny = 0.0
            Bnz = Cos(Rot_phi)
            Cnx = Vex01 * Anx + Vfx01 * Any
            Cny = Vey01 * Anx + Vfy01 * Any
            Cnz = Vez01 * Anx + Vfz01 * Any
            Dnx = Vex01 * Anz + Vfx01 * Bnx + Vgx01 * Bnz
            Dny = Vey01 * Anz + Vfy01 * Bnx + Vgy01 * Bnz
            Dnz = Vez01 * Anz + Vfz01 * Bnx + Vgz01 * Bnz
            Ds01 = Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R + (Pri_Tan_L - ALPHA) * (Pri_Tan_L - ALPHA))
            Pta01 = Vex01 * Ds01
            Ptb01 = Vey01 * Ds01
            Ptc01 = Vez01 * Ds01 + ALPHA
            Cec01 = Dnx * (Cny - Cnz * Tan(Obiki)) + Cnx * (-Dny + Dnz * Tan(Obiki)) + 0.0001
            gamma_c02 = ((Cny - Cnz * Tan(Obiki)) * (Pita - Pta01) - Cnx * (-Ptb01 + Ptc01 * Tan(Obiki))) / Cec01
            Ssx = (-Dnx * gamma_c02 + Pita - Pta01) / (Cnx + 0.00001)
            Se_z04 = Cnz * Ssx + Dnz * gamma_c02 + Ptc01
            Se_x04 = Pita
            Se_y04 = Se_z04 * Tan(Obiki)
            If Obiki < 1.571 And Obiki > 1.57 Then
                gamma_c02 = (-Cnx * Ptc01 - Cnz * Pita + Cnz * Pta01) / (Cnx * Dnz - Cnz * Dnx)
                Ssx = -(Dnz * gamma_c02 + Ptc01) / Cnz
                Se_x04 = Pita
                Se_y04 = Cny * Ssx + Dny * gamma_c02 + Ptb01
                Se_z04 = 0.0
            End If
        End If

        ' Tip and root heights are computed only when RadioButton41 is unchecked. Cgx is 0, so
        ' Miscut01 = 2, Su_R_Ai_Fai = 0.5 and Su_R_Ba_Fai = -0.1 (no cut) give Ha_R = 2 + 1 = 3
        ' and Hf_R = 2.5 - 2 × 0.4 = 1.7.
        If 設定表示設定.Instance.RadioButton41.Checked = True Then
        Else
            Cgx = 0.0
            If Su_R_Ba_Fai < -0.25 Then
                Su_R_Ba_Cut = Su_R_Ba_Fai + 0.25
            Else
                Su_R_Ba_Cut = 0.0
            End If
            Ha_R = Miscut01 + Miscut01 * (Su_R_Ai_Fai + Su_R_Ba_Cut) - Cgx
            Hf_R = 1.25 * Miscut01 - Miscut01 * (Su_R_Ai_Fai + Su_R_Ba_Fai) + Cgx
            Da_R = Pri_R02 + Ha_R
            Df_R = Pri_R02 - Hf_R
            If Su_L_Ba_Fai < -0.25 Then
                Su_L_Ba_Cut = Su_L_Ba_Fai + 0.25
            Else
                Su_L_Ba_Cut = 0.0
            End If
            Ha_L = Miscut01 + Miscut01 * (Su_L_Ai_Fai + Su_L_Ba_Cut) + Cgx
            Hf_L = 1.25 * Miscut01 - Miscut01 * (Su_L_Ai_Fai + Su_L_Ba_Fai) - Cgx
            ' The left side measures from Pita02 - Pri_R02 instead of Pri_R02, and Cgx enters with
            ' the opposite sign.
            Da_L = Pita02 - Pri_R02 + Ha_L
            Df_L = Pita02 - Pri_R02 - Hf_L
            ' The heights are then measured again from Dw_R / 2 = Pri_R and Dw_L / 2 = Pita -
            ' Pri_R, using the current Pri_R and Pita rather than the saved inputs. When the
            ' current and saved values agree, the heights come back unchanged; for example, Ha_R
            ' stays 3.
            Dim Dw_R As Double = 2.0 * Pri_R
            Dim Dw_L As Double = 2.0 * (Pita - Pri_R)
            Ha_R = Da_R - Dw_R / 2.0
            Hf_R = Dw_R / 2.0 - Df_R
            Ha_L = Da_L - Dw_L / 2.0
            Hf_L = Dw_L / 2.0 - Df_L
            ' The four heights go into Pri_Tan_R_Ai_Fai, Pri_Tan_L_Ai_Fai, Ritu and Su_doum, which
            ' the chamfer blocks below read as each side's tip and root heights. With
            ' RadioButton41 checked, these variables keep their input values from slots 33 to 36.
            Pri_Tan_R_Ai_Fai = Ha_R
            Pri_Tan_L_Ai_Fai = Hf_R
            Ritu = Ha_L
            Su_doum = Hf_L
        End If

        ' gosa, 0.0001 rad, chooses between a tilted layout and a 45° chamfer layout for each
        ' side. An angle exactly equal to gosa matches neither test, so those values stay at 0.
        gosa = 0.0001

        If (gamma_a02 > gosa) Then
            ' Above gosa, Pri_L_Ai_Fai is split into equal halves, offa and Distab, and each point
            ' is moved along the tilt. A shift h across becomes h × Sin(gamma_a02) in height and h
            ' / Tan(gamma_a02) along. Beta_s01 and Beta_s02 widen the tilt by the root and tip
            ' heights over the radius Sqrt(Pri_R² + Pri_Tan_R²).
            offa = Pri_L_Ai_Fai / 2.0
            Distab = Pri_L_Ai_Fai / 2.0
            Lengtbt = offa + Distab
            lengtbs = Pri_Tan_R_Ai_Fai + Pri_Tan_L_Ai_Fai
            PS = Pri_Tan_L + Pri_Tan_L_Ai_Fai * Sin(gamma_a02)
            Z01_r02_D11 = Disx01 - (PS - Pri_Tan_L) / Tan(gamma_a02)
            Hubi02 = Pri_Tan_L - Pri_Tan_R_Ai_Fai * Sin(gamma_a02)
            Z01_r02_D12 = Disx01 - (Hubi02 - Pri_Tan_L) / Tan(gamma_a02)
            Beta_s01 = Atan(-Pri_Tan_L_Ai_Fai / Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R) * Sin(gamma_a02)) + gamma_a02
            Beta_s02 = Atan(Pri_Tan_R_Ai_Fai / Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R) * Sin(gamma_a02)) + gamma_a02
            offa0 = Pri_Tan_R_Ai_Fai - offa * Tan(Beta_s02 - gamma_a02)
            Distab0 = Pri_Tan_L_Ai_Fai - offa * Tan(gamma_a02 - Beta_s01)
            Lengtbs0 = offa0 + Distab0
            offa1 = Pri_Tan_R_Ai_Fai + Distab * Tan(Beta_s02 - gamma_a02)
            Distab1 = Pri_Tan_L_Ai_Fai + Distab * Tan(gamma_a02 - Beta_s01)
            Lengtbst = offa1 + Distab1
            Disx01 = Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R)
            kz1 = Disx01 - offa * Sin(gamma_a02)
            kz2 = Disx01 + Distab * Sin(gamma_a02)
            w1_z1_2Di2 = Pri_Tan_L + (kz1 - Disx01) / Tan(gamma_a02)
            w1_z1_2Di0 = Pri_Tan_L + (kz2 - Disx01) / Tan(gamma_a02)
            w1_2Di1 = w1_z1_2Di2 - offa0 * Sin(gamma_a02)
            Da_R = kz1 - (w1_2Di1 - w1_z1_2Di2) / Tan(gamma_a02)
            w1_2Di0 = w1_z1_2Di0 - offa1 * Sin(gamma_a02)
            w1t = kz2 - (w1_2Di0 - w1_z1_2Di0) / Tan(gamma_a02)
            w1_2Di2 = w1_z1_2Di2 + Distab0 * Sin(gamma_a02)
            Df_R = kz1 - (w1_2Di2 - w1_z1_2Di2) / Tan(gamma_a02)
            w2_2Di2 = w1_z1_2Di0 + Distab1 * Sin(gamma_a02)
            w2t = kz2 - (w2_2Di2 - w1_z1_2Di0) / Tan(gamma_a02)
            ' Se_z01 / Sqrt(Se_z01²) is the sign of Se_z01, so Kaku03 is that sign times the
            ' distance of (Se_y01, Se_z01) from the origin. If Se_z01 is 0, Kaku03 is NaN from
            ' 0/0.
            Kaku03 = Se_z01 / Sqrt(Se_z01 * Se_z01) * Sqrt(Se_y01 * Se_y01 + Se_z01 * Se_z01)
            Kaku04 = Disx01 * (Tan(gamma_a02) + 1.0 / Tan(gamma_a02)) + Kaku03
            Kaku05 = Kaku04 + Distab / Cos(gamma_a02)
            ' Kaku_ang is the tilt measured from the vertical, -(90° - gamma_a02). kz2t and kz2tc
            ' sit 2.0 and 0.1 beyond w2_2Di2 and w1_2Di2, and kz1tx sits 10.0 below kz1tc.
            Kaku_ang = -(PI / 2.0 - gamma_a02)
            kz2t = w2_2Di2 + 2.0
            kz1t = kz2 - (kz2t - w1_z1_2Di0) / Tan(gamma_a02)
            Kaku02 = Kaku04 - offa / Cos(gamma_a02)
            Kaku_ang = -(PI / 2.0 - gamma_a02)
            kz2tc = w1_2Di2 + 0.1
            kz1tc = kz1 - (kz2tc - w1_z1_2Di2) / Tan(gamma_a02)
            kz1tx = kz1tc - 10.0
        End If

        If (gamma_a02 < gosa) Then
            ' Below gosa, the layout is upright and the chamfers run at comchar1 = 45°.
            ' Tan(comchar1) is 1 up to rounding, so each chamfer step equals its height
            ' difference. Disx01 reduces to Pri_R because Pri_Tan_R is 0, and the two halves of
            ' Pri_L_Ai_Fai sit at -offa and +Distab.
            Disx01 = Sqrt(Pri_R * Pri_R + Pri_Tan_R * Pri_Tan_R)
            Dim comant1 As Double
            Dim comant2 As Double
            Dim comchar1 As Double = PI / 4.0
            offa = Pri_L_Ai_Fai / 2.0
            Distab = Pri_L_Ai_Fai / 2.0
            Lengtbt = offa + Distab
            lengtbs = Pri_Tan_R_Ai_Fai + Pri_Tan_L_Ai_Fai
            kz2tc = -offa
            kz2t = Distab
            ' The chamfer starts the TextBox78 amount below the tip Disx01 + Pri_Tan_R_Ai_Fai.
            ' Disx01 = 20, a tip height of 2 and 0.5 give kz1t = 21.5. CDbl throws on text
            ' that is not a number.
            ' Option 11 replaces both text-box amounts with 0.0001.
            If (HomeDetailSettingsForm.Instance.RadioButton11.Checked = True) Then
                kz1t = Disx01 + Pri_Tan_R_Ai_Fai - 0.0001
            Else
                kz1t = Disx01 + Pri_Tan_R_Ai_Fai - CDbl(HomeDetailSettingsForm.Instance.TextBox78.Text)
            End If
            If (HomeDetailSettingsForm.Instance.RadioButton11.Checked = True) Then
                kz1tc = Disx01 + Pri_Tan_R_Ai_Fai - 0.0001
            Else
                kz1tc = Disx01 + Pri_Tan_R_Ai_Fai - CDbl(HomeDetailSettingsForm.Instance.TextBox76.Text)
            End If
            ' kz1tx is half of the root height Disx01 - Pri_Tan_L_Ai_Fai.
            kz1tx = (Disx01 - Pri_Tan_L_Ai_Fai) / 2.0
            ' Each chamfer line is clamped. A height below the chamfer start keeps the flat edge
            ' value; otherwise the point moves toward the centre by the height above the start.
            ' With offa = 5 and Disx01 = 20, kz1tc = 19.5 gives w1_z1_2Di2 = -5 + 0.5 = -4.5,
            ' while kz1tc = 21.5 leaves -5.
            If Disx01 < kz1tc Then
                w1_z1_2Di2 = kz2tc
            Else
                w1_z1_2Di2 = kz2tc + (Disx01 - kz1tc) / Tan(comchar1)
            End If

            If Disx01 < kz1t Then
                w1_z1_2Di0 = kz2t
            Else
                w1_z1_2Di0 = kz2t - (Disx01 - kz1t) / Tan(comchar1)
            End If

            ' Da_R and Df_R are replaced here by heights measured from Disx01, so the values set
            ' in the tip/root block are not kept. With Disx01 = 30, Pri_Tan_R_Ai_Fai = 3 and kz1tc
            ' = 32, Da_R = 33 and w1_2Di1 = -5 + 1 = -4.
            Da_R = Disx01 + Pri_Tan_R_Ai_Fai
            w1_2Di1 = kz2tc + (Disx01 + Pri_Tan_R_Ai_Fai - kz1tc) / Tan(comchar1)
            w1_2Di0 = kz2t - (Disx01 + Pri_Tan_R_Ai_Fai - kz1t) / Tan(comchar1)

            Df_R = Disx01 - Pri_Tan_L_Ai_Fai

            ' The root points use the same clamp at Df_R. When Df_R is below a chamfer start, the
            ' point stays at the flat edge, -offa or Distab.
            If Df_R < kz1tc Then
                w1_2Di2 = kz2tc
            Else
                w1_2Di2 = kz2tc + (Disx01 - Pri_Tan_L_Ai_Fai - kz1tc) / Tan(comchar1)
            End If

            If Df_R < kz1t Then
                w2_2Di2 = kz2t
            Else
                w2_2Di2 = kz2t - (Disx01 - Pri_Tan_L_Ai_Fai - kz1t) / Tan(comchar1)
            End If

            ' comant2 and comant1 extend the two 45° lines down to height 0. The outer line kz2t -
            ' (h - kz1t) reaches kz2t + kz1t. The inner line kz2tc + (h - kz1tc) reaches kz2tc -
            ' kz1tc, for example -5 - 32 = -37.
            comant2 = kz2t + kz1t / Tan(comchar1)
            comant1 = kz2tc - kz1tc / Tan(comchar1)
            Kaku03 = comant2
            Kaku_ang = comchar1
            w1t = Da_R
            Kaku02 = comant1
            Kaku_ang = comchar1
        End If

        gosa = 0.0001

        If (gamma_b02 > gosa) Then
            ' The second side repeats the first side's layout on the point (Pri_R - Pita, -ALPHA ×
            ' Sin(Obiki), ALPHA × Cos(Obiki)), which is what these three values reduce to when
            ' Pri_Tan_R = 0 and Pri_Tan_L = ALPHA. Ritu and Su_doum take the tip and root roles,
            ' and Pri_R_Ai_Fai is split into offb and Distbb.
            Pri_x_D03 = Pri_R - Pita
            Pri_y_D03 = Pri_Tan_R * Cos(Obiki) - Pri_Tan_L * Sin(Obiki)
            Pri_z_D03 = Pri_Tan_R * Sin(Obiki) + Pri_Tan_L * Cos(Obiki)
            ' Se_05 rotates (Se_y03, Se_z03) by Obiki about the x axis, keeping x at Pita.
            Se_y05 = Se_y03 * Cos(Obiki) - Se_z03 * Sin(Obiki)
            Se_x05 = Pita
            Se_z05 = Se_y03 * Sin(Obiki) + Se_z03 * Cos(Obiki)
            offb = Pri_R_Ai_Fai / 2.0
            Distbb = Pri_R_Ai_Fai / 2.0
            Lengtbt2 = offb + Distbb
            lengtbs2 = Ritu + Su_doum
            PS2 = Pri_z_D03 + Su_doum * Sin(gamma_b02)
            Z02_r02_D11 = Disx02 - (PS2 - Pri_z_D03) / Tan(gamma_b02)
            Hubi03 = Pri_z_D03 - Ritu * Sin(gamma_b02)
            Z02_r02_D12 = Disx02 - (Hubi03 - Pri_z_D03) / Tan(gamma_b02)
            Beta_s11 = Atan(-Su_doum / Sqrt(Pri_x_D03 * Pri_x_D03 + Pri_y_D03 * Pri_y_D03) * Sin(gamma_b02)) + gamma_b02
            Beta_s12 = Atan(Ritu / Sqrt(Pri_x_D03 * Pri_x_D03 + Pri_y_D03 * Pri_y_D03) * Sin(gamma_b02)) + gamma_b02
            offb0 = Ritu - offb * Tan(Beta_s12 - gamma_b02)
            Distbb0 = Su_doum - offb * Tan(gamma_b02 - Beta_s11)
            Lengtbs2_0 = offb0 + Distbb0
            offb1 = Ritu + Distbb * Tan(Beta_s12 - gamma_b02)
            Distbb1 = Su_doum + Distbb * Tan(gamma_b02 - Beta_s11)
            Lengtbst2 = offb1 + Distbb1
            Disx02 = Sqrt(Pri_x_D03 * Pri_x_D03 + Pri_y_D03 * Pri_y_D03)
            kz3 = Disx02 - offb * Sin(gamma_b02)
            kz4 = Disx02 + Distbb * Sin(gamma_b02)
            w3_z1_2Di2 = Pri_z_D03 + (kz3 - Disx02) / Tan(gamma_b02)
            w3_z1_2Di0 = Pri_z_D03 + (kz4 - Disx02) / Tan(gamma_b02)
            w3_2Di1 = Pri_z_D03 + (kz3 - Disx02) / Tan(gamma_b02) - Ritu * Sin(gamma_b02)
            Da_L = kz3 - (w3_2Di1 - w3_z1_2Di2) / Tan(gamma_b02)
            w3_2Di0 = Pri_z_D03 + (kz4 - Disx02) / Tan(gamma_b02) - offb1 * Sin(gamma_b02)
            w3t = kz4 - (w3_2Di0 - w3_z1_2Di0) / Tan(gamma_b02)
            w3_2Di2 = Pri_z_D03 + (kz3 - Disx02) / Tan(gamma_b02) + Su_doum * Sin(gamma_b02)
            Df_L = kz3 - (w3_2Di2 - w3_z1_2Di2) / Tan(gamma_b02)
            w4_2Di2 = Pri_z_D03 + (kz4 - Disx02) / Tan(gamma_b02) + Distbb1 * Sin(gamma_b02)
            w4t = kz4 - (w4_2Di2 - w3_z1_2Di0) / Tan(gamma_b02)
            kz4tc = w3_2Di2 + 0.1
            kz4t = w4_2Di2 + 2.0
            ' As on the first side, the leading factor is the sign of Se_y03, and it is NaN when
            ' Se_y03 is 0. kz3tx sits 0.5 below kz3tc here, compared with 10.0 on the first side.
            Kaku13 = Se_y03 / Sqrt(Se_y03 * Se_y03) * Sqrt(Se_y03 * Se_y03 + Se_z03 * Se_z03)
            Kaku14 = Disx02 * (Tan(gamma_b02) + 1.0 / Tan(gamma_b02)) + Kaku13
            Kaku15 = Kaku14 + Distbb / Cos(gamma_b02)
            Kaku_ang2 = -(PI / 2.0 - gamma_b02)
            kz3t = kz4 - (kz4t - w3_z1_2Di0) / Tan(gamma_b02)
            Kaku12 = Kaku14 - offb / Cos(gamma_b02)
            Kaku_ang2 = -(PI / 2.0 - gamma_b02)
            kz3tc = kz3 - (kz4tc - w3_z1_2Di2) / Tan(gamma_b02)
            kz3tx = kz3tc - 0.5
        End If

        If (gamma_b02 < gosa) Then
            ' Disx02 is the distance of the second point from the z axis, Sqrt((Pri_R - Pita)² +
            ' (ALPHA × Sin(Obiki))²). Pita = 100, Pri_R = 25 and ALPHA = 0 give 75.
            Pri_x_D03 = Pri_R - Pita
            Pri_y_D03 = Pri_Tan_R * Cos(Obiki) - Pri_Tan_L * Sin(Obiki)
            Pri_z_D03 = Pri_Tan_R * Sin(Obiki) + Pri_Tan_L * Cos(Obiki)
            Disx02 = Sqrt(Pri_x_D03 * Pri_x_D03 + Pri_y_D03 * Pri_y_D03)
            Dim comant3 As Double
            Dim comant4 As Double
            Dim comchar2 As Double = PI / 4.0
            offb = Pri_R_Ai_Fai / 2.0
            Distbb = Pri_R_Ai_Fai / 2.0
            Lengtbt2 = offb + Distbb
            lengtbs2 = Ritu + Su_doum
            kz4tc = -offb
            kz4t = Distbb
            ' kz4t is set twice and ends as Pri_z_D03 + Distbb, while kz4tc stays at -offb.
            kz4t = Pri_z_D03 + Distbb
            ' Both chamfers on this side start at the same height, two thirds of Miscut below the
            ' tip Disx02 + Ritu, with no text-box input. Miscut holds Pn03 when the option block
            ' ran. For example, Disx02 = 75, Ritu = 3 and Miscut = 3 give kz3tc = kz3t = 76.
            kz3tc = Disx02 + Ritu - Miscut * 2.0 / 3.0
            kz3t = kz3tc
            kz3tx = (Disx02 - Su_doum) / 2.0
            ' These are the same clamped 45° lines as on the first side. Disx02 = 75 is below 76,
            ' so w3_z1_2Di2 stays at kz4tc and w3_z1_2Di0 stays at kz4t.
            If Disx02 < kz3tc Then
                w3_z1_2Di2 = kz4tc
            Else
                w3_z1_2Di2 = kz4tc + (Disx02 - kz3tc) / Tan(comchar2)
            End If

            If Disx02 < kz3t Then
                w3_z1_2Di0 = kz4t
            Else
                w3_z1_2Di0 = kz4t - (Disx02 - kz3t) / Tan(comchar2)
            End If

            ' Da_L and Df_L are replaced by the tip Disx02 + Ritu and the root Disx02 - Su_doum.
            ' With Ritu = 3, the tip at 78 is 2 above the chamfer start of 76, so w3_2Di1 = kz4tc
            ' + 2.
            Da_L = Disx02 + Ritu
            w3_2Di1 = kz4tc + (Disx02 + Ritu - kz3tc) / Tan(comchar2)
            w3_2Di0 = kz4t - (Disx02 + Ritu - kz3t) / Tan(comchar2)

            Df_L = Disx02 - Su_doum

            If Df_L < kz3tc Then
                w3_2Di2 = kz4tc
            Else
                w3_2Di2 = kz4tc + (Disx02 - Su_doum - kz3tc) / Tan(comchar2)
            End If

            If Df_L < kz3t Then
                w4_2Di2 = kz4t
            Else
                w4_2Di2 = kz4t - (Disx02 - Su_doum - kz3t) / Tan(comchar2)
            End If

            ' comant4 and comant3 extend this side's two 45° lines down to height 0, in the same
            ' way as on the first side.
            comant4 = kz4t + kz3t / Tan(comchar2)
            comant3 = kz4tc - kz3tc / Tan(comchar2)
            Kaku13 = comant4
            Kaku_ang2 = comchar2
            w3t = Da_L
            Kaku12 = comant3
            Kaku_ang2 = comchar2
        End If

        ' array7 has 301 slots, 0 to 300, and any slot not written below stays 0. Slots 5 to 8
        ' carry the option block's derived angles and Pn03, which are 0 when that block did not
        ' run.
        Dim array7(300) As Double

        ' Slots 1 to 20 follow the input layout but hold the values after the options and the
        ' Obiki = 0 frame. For example, slot 17 holds Pita / (Sita + 1) and slot 15 holds the
        ' GAMMA computed above.
        array7(11) = Pita
        array7(1) = Obiki
        array7(3) = PanO
        array7(4) = PanS
        array7(12) = Sita
        array7(13) = ALPHA
        array7(14) = BETA
        array7(15) = GAMMA
        array7(16) = Pri_L
        array7(17) = Pri_R
        array7(18) = Pri_Tan_R
        array7(19) = Pri_Tan_L
        array7(20) = Miscut
        array7(2) = Pn

        ' Slots 33 to 36 hold the tip/root heights when RadioButton41 is unchecked. Several shift
        ' values move relative to the input array: Su_R and Su_L go to 41 and 42, and the Ba_Fai
        ' values go to 43 and 44. Slots 39 and 40 receive the side totals below.
        array7(31) = Pri_L_Ai_Fai
        array7(32) = Pri_R_Ai_Fai
        array7(33) = Pri_Tan_R_Ai_Fai
        array7(34) = Pri_Tan_L_Ai_Fai
        array7(35) = Ritu
        array7(36) = Su_doum
        array7(37) = Su_Tan_R
        array7(38) = Su_Tan_L
        array7(41) = Su_R
        array7(42) = Su_L
        array7(43) = Su_R_Ba_Fai
        array7(44) = Su_L_Ba_Fai
        array7(45) = Su_R_Ofs
        array7(46) = Su_L_Ofs

        array7(5) = Sita03
        array7(6) = belta03
        array7(7) = gamma03
        array7(8) = Pn03

        ' Slots 170 to 193 hold the shift lengths and their angles. Su_Tan_R and Su_Tan_L appear
        ' both here and in slots 37 and 38, and slot 175 is not written.
        array7(170) = Su_Tan_R
        array7(171) = Pri_Evo_L
        array7(172) = Su_R_Ba
        array7(173) = Su_Evo_R_Len
        array7(174) = Su_Tan_L
        array7(176) = Su_L_Ba
        array7(177) = Su_Evo_L_Len
        array7(39) = Su_R_Total
        array7(40) = Su_L_Total
        array7(192) = Pri_Evo_L_Ba

        array7(178) = Su_Tan_R_Ang
        array7(179) = Su_R_Ba_Ang
        array7(180) = Su_Evo_R_Ang
        array7(181) = Su_R_Total_Ang
        array7(182) = Pri_Evo_L_Ai_Fai
        array7(183) = Pri_Evo_L_Ba_Fai
        array7(184) = Su_Tan_L_Ang
        array7(185) = Su_L_Ba_Ang
        array7(186) = Su_Evo_L_Ang
        array7(187) = Su_L_Total_Ang
        array7(52) = Su_Evo_Ai
        array7(188) = Su_Evo_Ai_n
        array7(189) = Su_Evo_Len
        array7(190) = Su_Evo_Len_L
        array7(191) = Su_Evo_Len_R
        array7(193) = Su_Evo_Len_t

        array7(99) = LeadAngle

        ' Slots 53 to 66 carry the C values and the Ve, Vf, Vg frame built at Obiki = 0. Slots 93
        ' to 98 carry the P and Q points.
        array7(53) = Cva01
        array7(54) = Cvb01
        array7(55) = Cvc01
        array7(58) = Vex01
        array7(59) = Vey01
        array7(60) = Vez01
        array7(61) = Vfx01
        array7(62) = Vfy01
        array7(63) = Vfz01
        array7(64) = Vgx01
        array7(65) = Vgy01
        array7(66) = Vgz01
        array7(93) = Px02
        array7(94) = Py02
        array7(95) = Pz02
        array7(96) = Qx02
        array7(97) = Qy02
        array7(98) = Qz02

        '出力パラメータ
        array7(67) = Ki
        array7(68) = Kj
        array7(69) = Kk

        ' Slot 73 receives gamma0 after it was set back to BETA. Slots 77 to 92 pair each plane
        ' angle with its intersection point, in the order a01, b01, a02, b02.
        array7(73) = gamma0
        array7(71) = Ds01
        array7(72) = Ds0_03
        array7(56) = Do_xz
        array7(57) = Amari02
        array7(77) = gamma_a01
        array7(78) = Se_x01
        array7(79) = Se_y01
        array7(80) = Se_z01
        array7(81) = gamma_b01
        array7(82) = Se_x03
        array7(83) = Se_y03
        array7(84) = Se_z03
        array7(85) = gamma_a02
        array7(86) = Se_x02
        array7(87) = Se_y02
        array7(88) = Se_z02
        array7(89) = gamma_b02
        array7(90) = Se_x04
        array7(91) = Se_y04
        array7(92) = Se_z04
        array7(74) = Hubi_D0
        array7(75) = Su_L_Ba_D0
        array7(76) = Su_R_Ba_D0
        array7(70) = Px_D0

        ' Slots 101 to 104 pair gamma_a02 with Se_x01 to Se_z01, while slots 85 to 88 pair it with
        ' Se_x02 to Se_z02.
        array7(101) = gamma_a02
        array7(102) = Se_x01
        array7(103) = Se_y01
        array7(104) = Se_z01

        array7(105) = Normal_gamma
        array7(106) = de_ud
        array7(107) = de_lr

        ' Slots 108 to 162 hold the first side's layout, and several values are written to more
        ' than one slot. Examples are Da_R at 132 and 152, w1_2Di0 at 133 and 145, and kz2tc at
        ' 140, 153, 157 and 161, so changing one variable moves all of its slots.
        array7(108) = offa
        array7(109) = Distab
        array7(110) = Lengtbt
        array7(111) = Pri_Tan_R_Ai_Fai
        array7(112) = Pri_Tan_L_Ai_Fai
        array7(113) = lengtbs

        array7(115) = Z01_r02_D11
        array7(116) = Hubi02
        array7(117) = Z01_r02_D12
        array7(118) = Beta_s01
        array7(119) = Beta_s02
        array7(120) = offa0
        array7(121) = Distab0
        array7(122) = Lengtbs0
        array7(123) = offa1
        array7(124) = Distab1
        array7(125) = Lengtbst
        array7(126) = Disx01
        array7(127) = kz1
        array7(128) = kz2
        array7(129) = w1_z1_2Di2
        array7(130) = w1_z1_2Di0
        array7(131) = w1_2Di1
        array7(132) = Da_R
        array7(133) = w1_2Di0
        array7(134) = w1t
        array7(135) = kz2t
        array7(136) = w1_2Di2
        array7(137) = Df_R
        array7(138) = w2_2Di2
        array7(139) = w2t
        array7(140) = kz2tc
        array7(141) = Kaku03
        array7(142) = Kaku04
        array7(143) = Kaku05
        array7(144) = Kaku_ang
        array7(145) = w1_2Di0
        array7(146) = w1t
        array7(147) = kz2t
        array7(148) = kz1t
        array7(149) = Kaku02
        array7(150) = Kaku_ang
        array7(151) = w1_2Di1
        array7(152) = Da_R
        array7(153) = kz2tc
        array7(154) = kz1tc
        array7(155) = kz1tx
        array7(156) = kz1tx
        array7(157) = kz2tc
        array7(158) = kz2t
        array7(159) = kz2t
        array7(160) = kz1t
        array7(161) = kz2tc
        array7(162) = kz1tc

        ' Slots 214 to 268 follow slots 108 to 162 nearly one for one, 106 higher, with the same
        ' repeats. Slots 204 to 213 hold the second side's point and intersection, with Se_05
        ' stored in x, z, y order.
        array7(204) = Pri_x_D03
        array7(205) = Pri_y_D03
        array7(206) = Pri_z_D03
        array7(207) = gamma_b02
        array7(208) = Se_x03
        array7(209) = Se_y03
        array7(210) = Se_z03
        array7(211) = Se_x05
        array7(212) = Se_z05
        array7(213) = Se_y05
        array7(214) = offb
        array7(215) = Distbb
        array7(216) = Lengtbt2
        array7(217) = Ritu
        array7(218) = Su_doum
        array7(219) = lengtbs2
        array7(220) = PS2
        array7(221) = Z02_r02_D11
        array7(222) = Hubi03
        array7(223) = Z02_r02_D12
        array7(224) = Beta_s11
        array7(225) = Beta_s12
        array7(226) = offb0
        array7(227) = Distbb0
        array7(228) = Lengtbs2_0
        array7(229) = offb1
        array7(230) = Distbb1
        array7(231) = Lengtbst2
        array7(232) = Disx02
        array7(233) = kz3
        array7(234) = kz4
        array7(235) = w3_z1_2Di2
        array7(236) = w3_z1_2Di0
        array7(237) = w3_2Di1
        array7(238) = Da_L
        array7(239) = w3_2Di0
        array7(240) = w3t
        array7(241) = kz4t
        array7(242) = w3_2Di2
        array7(243) = Df_L
        array7(244) = w4_2Di2
        array7(245) = w4t
        array7(246) = kz4tc
        array7(247) = Kaku13
        array7(248) = Kaku14
        array7(249) = Kaku15
        array7(250) = Kaku_ang2
        array7(251) = w3_2Di0
        array7(252) = w3t
        array7(253) = kz4t
        array7(254) = kz3t
        array7(255) = Kaku12
        array7(256) = Kaku_ang2
        array7(257) = w3_2Di1
        array7(258) = Da_L
        array7(259) = kz4tc
        array7(260) = kz3tc
        array7(261) = kz3tx
        array7(262) = kz3tx
        array7(263) = kz4tc
        array7(264) = kz4t
        array7(265) = kz4t
        array7(266) = kz3t
        array7(267) = kz4tc
        array7(268) = kz3tc

        ' Callers read the results only through these fixed slot numbers, so moving a value to
        ' another slot changes what every reader of the array sees.
        Return array7

    End Function

End Class
