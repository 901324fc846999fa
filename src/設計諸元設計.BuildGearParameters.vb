' Computes geometry values for two gear frames from the shared spec and gear-setting forms and
' returns them packed by fixed index into one Double array. The second frame is offset by Wa along
' x and turned by N1 about x. BuildGearParameters reads base values and, depending on radio
' buttons on the settings and home forms, replaces them with operating values. It then builds a
' rotation matrix from Wra, Beta and Ze and intersects two planes built from that matrix with each
' gear axis. From those intersection points it derives face, tip and root coordinates for each
' gear: an inclined layout when the measured angle exceeds a small threshold, and a 45° chamfer
' layout otherwise.
Partial Public Class 設計諸元設計
    Inherits Form

#Region "BuildGearParameters"
    ''' <summary>
    ''' Returns 301 slots (indices 0 to 300); any slot not assigned at the end stays zero. The
    ''' radio-button states are read on every call, so the result depends on the current form state
    ''' as well as on the two input arrays.
    ''' </summary>
    Public Function BuildGearParameters() As Double()
        Dim Ua, Ub, Uc As Double
        Dim Lv, TkSum, Tk1t, Tk1, Tk1a, Tk1b, Tk1c, Tk2t, Tk2, Tk2a, Tk2b, Tk2c As Double
        Dim Sx1, Sy1, Sz1, Wa, Wb, Tx2, Ty2, Tz2, Tx1, Ty1, Tz1 As Double
        Dim Fw1, Fw2, FwSum, Wha, HwSum, Whf, Ha1, Ha2, Wht, Hf1, Hf2, Hh1, Hh2 As Double
        Dim Ro1, Ra1, Rf1, Ro2, Rw2, Rv2, Lu1, Lv1, Lw1, Rx1, Lr1, Lt1 As Double
        Dim Gw1, Gw2, GwSum, Br, GhSum, Whk, Ga1, Ga2, Hk, Gf1, Gf2, Gh1, Gh2 As Double
        Dim Rq1, Ra2, Rf2, Rq2, Rw4, Rv4, Lu2, Lv2, Lw2, Rx2, Lr2, Lt2, Lb As Double
        Dim Alb, At, Add1, Add2, Ded1, Ded2, Den1 As Double
        Dim M11, M12, M13, M21, M22, M23, M31, M32, M33 As Double
        Dim Sl1, Sl2, Sl3, Sl4, Sl5, Sl6, Spare4, Ux, UxE, Uy, Uz, Vx, Vy, Vz As Double
        Dim Den2, Ag, Gb, Gx, Dist, Rxy, DistQ, Rxy2, Rb, Rb1, Rb2, Gt, Ls, Gr, Hc, G, ALc As Double
        Dim Gx2, F3, Ka1, F4, Spare5 As Double
        Dim Fx5, Bx4, Ka2, Cp1x, Cp2x, Cp3x, Cp4x, Ea1, Ea2, Ea3, Ea4 As Double
        Dim res() As Double
        Dim Vn1, Vn2, Vn3, Ox, Oy, Oz, Px, Py, Pz, Px0, Py0, Pz0, Ofs0, Ws1, Ws2, Ws3, Px2, Py2, Pz2, Dx3, Gy2, Gz2, Spare6, Spare7 As Double
        Dim Fz5, By4, Fy5, Cp1y, Cp2y, Cp3y, Cp4y, Cp1z, Cp2z, Cp3z, Cp4z, Tu, Tv, Det As Double
        Dim Eb1, Eb2, Eb3, Eb4, Ec1, Ec2, Ec3, Ec4 As Double
        Dim Fr1, Fs1, Ft1, Fu1, Zq1, Zq2, Zs1, Zs2, Zu1, Zu2, Zc1, Zc2, Bz4, Zr2, Zt2 As Double
        Dim Hq1, Hr1, Hs1, Ht1, Zo1, Zo2, Zv1, Zv2, Zw1, Zw2, Za1, Zb1, Zr1, Zt1 As Double
        Dim N1, N1Save, Lead1, Lead2, Lead3, Lead4, Rt1, Rt2, Rt2b, Rt3, Rt4, Rt4b, Acty, Hu1, Hy1 As Double
        Dim Rs1, Rs2, BetaW, Beta, Ze, Tilt, Spare1, Spare2, c0, Xc1, d0, Xc2, Clr, Dc1, Dc2, Dsh1, Dsh2, Ar As Double

        Dim Pi As Double = 3.14159265358979

        Dim gearSet(60) As Double
        ' The returned array replaces the one declared here, so its own length is what counts; the
        ' reads below need at least 25 elements.
        gearSet = 設定歯車設定.Instance.歯車設定()
        Lb = gearSet(1)
        Gb = gearSet(11)
        Gt = gearSet(12)
        Gr = gearSet(13)
        G = gearSet(14)
        Gx = gearSet(21)
        Ls = gearSet(22)
        Hc = gearSet(23)
        ALc = gearSet(24)

        Dim specs(100) As Double
        ' The spec array likewise replaces the declared one and must hold at least 49 elements for
        ' the reads below.
        specs = 設計基本諸元設計.Instance.GetRecalculatedSpecValues()
        Wa = specs(11)
        N1 = specs(1)
        Dim Alpn As Double = specs(2)
        Alb = specs(3)
        At = specs(4)
        Ar = specs(12)
        Lv = specs(13)
        Beta = specs(14)
        Dim Spare3, Alpt As Double
        Dim Wra As Double = specs(15)
        Ze = specs(16)
        Px = specs(17)
        Py = specs(18)
        Pz = specs(19)
        Ag = specs(20)
        Wha = specs(31)
        Br = specs(32)
        Whf = specs(33)
        Wht = specs(34)
        Whk = specs(35)
        Hk = specs(36)
        Tk1 = specs(37)
        Tk2 = specs(38)
        F3 = specs(39)
        F4 = specs(40)
        ' Ka1 and Ka2 start as copies of F3 and F4 and are always zeroed together with them; later
        ' they are multiplied by Ag or Mn.
        Ka1 = F3
        Ka2 = F4
        c0 = specs(41)
        d0 = specs(43)
        Rs1 = specs(45)
        Rs2 = specs(46)
        Dsh1 = specs(47)
        Dsh2 = specs(48)

        ' Snapshot taken before any operating-mode change. Wc keeps the original Wa, while Rp, Mn,
        ' AlpnS and BetaAbs keep the original Px, Ag, Alpn and |Beta|. The thickness and tip/root
        ' steps further down use these snapshots, not the replaced values.
        Wb = Wa
        Px0 = Px
        Py0 = Py
        Pz0 = Pz
        BetaW = Beta
        ' Helical relation tan αt = tan αn / cos β; Rb is then the base radius for pitch radius
        ' Px. Example: Alpn 20° and Beta 0 give Alpt 20° and Rb = 0.9397·Px.
        Alpt = Math.Atan(Math.Tan(Alpn) / Math.Cos(BetaW))
        Rb = Px * Math.Cos(Alpt)
        Dim TanW, MnOut, RwS, BetaOut, AlpnOut, AlpWOut As Double
        Dim Wc As Double = Wa
        Dim Mn, Rp, BetaAbs As Double
        Dim AlpnS As Double = Alpn
        BetaAbs = Beta
        BetaAbs = Math.Abs(BetaAbs)
        Rp = Px
        Mn = Ag

        ' RadioButton41 sets every Ka, F, c0/d0, Rs and Dsh input to zero, so later steps see none
        ' of those terms; the same button also skips the tip/root recalculation block further
        ' down.
        If (設定表示設定.Instance.RadioButton41.Checked) Then
            F3 = 0.0#
            Ka1 = 0.0#
            F4 = 0.0#
            Ka2 = 0.0#
            c0 = 0.0#
            d0 = 0.0#
            Rs1 = 0.0#
            Rs2 = 0.0#
            Dsh1 = 0.0#
            Dsh2 = 0.0#
        End If
        ' RadioButton42 keeps F3/F4 and c0/d0 but clears the Rs and Dsh terms.
        If (設定表示設定.Instance.RadioButton42.Checked) Then
            Beta += Dc1
            Rs1 = 0.0#
            Rs2 = 0.0#
            Dsh1 = 0.0#
            Dsh2 = 0.0#
        End If

        Dim AlpT2 As Double
        ' Operating mode. Wa grows by Ka·Ag + Rs for each gear, and N1 by both Dsh values. The
        ' pitch radius, pressure angles, helix and Ag are recomputed for the new Wa and written
        ' over Px, Alpt, Beta, Alpn and Ag for all later steps. Without this mode, AlpWOut,
        ' BetaOut, AlpnOut and MnOut stay zero in the result.
        If (設定表示設定.Instance.RadioButton34.Checked Or 設定表示設定.Instance.RadioButton40.Checked) Then
            N1 = N1 + Dsh1 + Dsh2
            Wa = Wa + (Ka1 * Ag + Rs1) + (Ka2 * Ag + Rs2)
            ' With home-form RadioButton26 or 28 checked, Beta is left as it is; otherwise it is
            ' corrected by the Dc and Dsh differences.
            If (ホーム.Instance.RadioButton26.Checked Or ホーム.Instance.RadioButton28.Checked) Then
                Beta = Beta
            Else
                Beta = Beta + (Dc1 - Dsh1) - (Dc2 - Dsh2)
            End If
            ' Wa/Ar/(1+1/Ar) equals Wa/(Ar+1). Example: Wa 100 and Ar 3 give Rw 25. Math.Acos
            ' below needs Rb ≤ Rw, otherwise AlpW becomes NaN.
            Dim Rw As Double = Wa / Ar / (1.0# + 1.0# / Ar)
            Dim BetaWk As Double
            Dim AlpW As Double = Math.Acos(Rb / Rw)
            ' Written as sin/(cos·ratio), this is tan βw = tan β · cos αt / cos αw.
            BetaWk = Math.Atan(Math.Sin(Beta) / (Math.Cos(Beta) * Math.Cos(AlpW) / Math.Cos(Alpt)))
            Dim AlpnW As Double = Math.Asin(Math.Cos(Alpn) * Math.Cos(Beta) * Math.Sin(AlpW) / Math.Cos(Alpt))
            RwS = Rw
            ' The sign of the operating angle is dropped and then chosen by the buttons. With 56
            ' and 35, or with 55 and 36, the angle becomes π − angle; the other two pairings keep
            ' it. Example: 0.4 rad turns into 2.7416.
            AlpWOut = Math.Abs(AlpW)
            If (設定歯車設定.Instance.RadioButton56.Checked) Then
                If (設定歯車設定.Instance.RadioButton36.Checked) Then
                    AlpWOut = AlpWOut
                End If
                If (設定歯車設定.Instance.RadioButton35.Checked) Then
                    AlpWOut = Pi - AlpWOut
                End If
            End If
            If (設定歯車設定.Instance.RadioButton55.Checked) Then
                If (設定歯車設定.Instance.RadioButton36.Checked) Then
                    AlpWOut = Pi - AlpWOut
                End If
                If (設定歯車設定.Instance.RadioButton35.Checked) Then
                    AlpWOut = AlpWOut
                End If
            End If
            ' The helix magnitude is negated under RadioButton56 and stays positive under
            ' RadioButton55.
            BetaOut = Math.Abs(BetaWk)
            If (設定歯車設定.Instance.RadioButton56.Checked) Then
                BetaOut = -BetaOut
            End If
            If (設定歯車設定.Instance.RadioButton55.Checked) Then
                BetaOut = BetaOut
            End If
            AlpnOut = Math.Abs(AlpnW)
            If (設定歯車設定.Instance.RadioButton56.Checked) Then
                If (設定歯車設定.Instance.RadioButton36.Checked) Then
                    AlpnOut = AlpnOut
                End If
                If (設定歯車設定.Instance.RadioButton35.Checked) Then
                    AlpnOut = Pi - AlpnOut
                End If
            End If
            If (設定歯車設定.Instance.RadioButton55.Checked) Then
                If (設定歯車設定.Instance.RadioButton36.Checked) Then
                    AlpnOut = Pi - AlpnOut
                End If
                If (設定歯車設定.Instance.RadioButton35.Checked) Then
                    AlpnOut = AlpnOut
                End If
            End If
            ' Px still holds the original pitch radius here, because it is replaced only on the
            ' next line. Example: Px 25, Alb 20 and BetaOut 0 give MnOut 2.5.
            MnOut = 2.0# * Px / Alb * Math.Cos(BetaOut)
            Px = RwS
            Alpt = AlpWOut
            Beta = BetaOut
            Alpn = AlpnOut
            Ag = MnOut
            Ag = MnOut
        End If

        ' N1 is held at zero for the matrix and reference-point block and restored at the end of
        ' it. With tan N1 = 0, TanW and Wra become 0, Ua and Py become 0, and, when Uc is
        ' non-zero, Pz equals Lv.
        N1Save = N1
        N1 = 0.0#
        TanW = Lv * Math.Tan(N1) / ((Math.Cos(Beta) + Math.Tan(N1) * Math.Sin(Beta)) * Wa)
        Wra = Math.Atan(TanW)
        Ua = Math.Sin(Wra) * Math.Sin(Ze)
        Ub = -Math.Cos(Beta) * Math.Cos(Wra) * Math.Sin(Ze) + Math.Sin(Beta) * Math.Cos(Ze)
        Uc = Math.Sin(Beta) * Math.Cos(Wra) * Math.Sin(Ze) + Math.Cos(Beta) * Math.Cos(Ze)
        Den1 = Ub * Math.Sin(N1) + Uc * (Math.Cos(N1) + Ar)
        Px = Wa * (Ub * Math.Sin(N1) + Uc * Math.Cos(N1)) / Den1
        Py = (Uc * Lv - Wa * Ua) * Math.Sin(N1) / Den1
        Pz = (Uc * Lv * (Math.Cos(N1) + Ar) - Wa * Ua * Math.Cos(N1)) / Den1
        ' Px becomes Wa/(Ar+1), so the reference point P is (Wa/(Ar+1), 0, Lv). Example: Wa 100
        ' and Ar 3 give P = (25, 0, Lv).
        Px = Wa / Ar / (1.0# + 1.0# / Ar)
        ' The third row of M equals (Ua, Ub, Uc) computed above. Later vectors are formed as M11·a
        ' + M21·b + M31·c, which applies the transpose of M.
        M11 = Math.Cos(Wra)
        M12 = Math.Cos(Beta) * Math.Sin(Wra)
        M13 = -Math.Sin(Beta) * Math.Sin(Wra)
        M21 = -Math.Sin(Wra) * Math.Cos(Ze)
        M22 = Math.Cos(Beta) * Math.Cos(Wra) * Math.Cos(Ze) + Math.Sin(Beta) * Math.Sin(Ze)
        M23 = -Math.Sin(Beta) * Math.Cos(Wra) * Math.Cos(Ze) + Math.Cos(Beta) * Math.Sin(Ze)
        M31 = Math.Sin(Wra) * Math.Sin(Ze)
        M32 = -Math.Cos(Beta) * Math.Cos(Wra) * Math.Sin(Ze) + Math.Sin(Beta) * Math.Cos(Ze)
        M33 = Math.Sin(Beta) * Math.Cos(Wra) * Math.Sin(Ze) + Math.Cos(Beta) * Math.Cos(Ze)
        ' Vn is sin(Alpn)·row1 − cos(Alpn)·row2 of M, taken column by column.
        Vn1 = M11 * Math.Sin(Alpn) - M21 * Math.Cos(Alpn)
        Vn2 = M12 * Math.Sin(Alpn) - M22 * Math.Cos(Alpn)
        Vn3 = M13 * Math.Sin(Alpn) - M23 * Math.Cos(Alpn)
        BetaW = Math.Atan(M23 / M33)
        BetaW = -BetaW
        ' Distance from P to (0, 0, Lv); with P as above it equals Px, for example 25.
        Dist = Math.Sqrt(Px * Px + Py * Py + (Pz - Lv) * (Pz - Lv))
        Den2 = Ub * Math.Sin(N1) + Uc * Math.Cos(N1)
        ' O lies on the line x = Wa; with N1 = 0 it is (Wa, 0, Lv). So DistQ = Wa − Px =
        ' Wa·Ar/(Ar+1), for example 75 for Wa 100 and Ar 3.
        Ox = Wa
        Oy = (Uc * Lv - Wa * Ua) * Math.Sin(N1) / Den2
        Oz = (Uc * Lv * Math.Cos(N1) - Wa * Ua * Math.Cos(N1)) / Den2
        DistQ = Math.Sqrt((Ox - Px) * (Ox - Px) + (Oy - Py) * (Oy - Py) + (Oz - Pz) * (Oz - Pz))
        Rxy = Math.Sqrt(Px ^ 2 + Py ^ 2)
        ' P in the second gear's frame: x is shifted by −Wa and y, z are turned by N1. Because N1
        ' is zero here, Gy2 = Py and Gz2 = Pz.
        Gx2 = Px - Wa
        Gy2 = Py * Math.Cos(N1) - Pz * Math.Sin(N1)
        Gz2 = Py * Math.Sin(N1) + Pz * Math.Cos(N1)
        Rxy2 = Math.Sqrt(Gx2 ^ 2 + Gy2 ^ 2)
        ' T1 is the point Dist along M's first row from (0, 0, Lv); T2 scales the third column of
        ' M by Lv, with Dist subtracted from its x.
        Tx1 = M11 * Dist
        Ty1 = M12 * Dist
        Tz1 = M13 * Dist + Lv
        Tx2 = -(M13 * Lv + Dist)
        Ty2 = -M23 * Lv
        Tz2 = -M33 * Lv
        N1 = N1Save

        ' Only the part of c0 below −0.25 counts. Example: c0 −0.4 gives −0.15, and any c0 ≥ −0.25
        ' gives 0. The same rule is applied again in the tip/root block.
        If (c0 < -0.25) Then
            Xc1 = c0 + 0.25
        Else
            Xc1 = 0.0#
        End If
        ' Built from AlpnS and BetaAbs, so the base radii and thickness terms ignore the
        ' operating-mode replacement. Rb2 uses Wc − Rp as the mating radius.
        AlpT2 = Math.Atan(Math.Tan(AlpnS) / Math.Cos(BetaAbs))
        AlpT2 = Math.Abs(AlpT2)
        Rb = Rp * Math.Cos(AlpT2)
        Rb1 = Rb
        Rb2 = (Wc - Rp) * Math.Cos(AlpT2)
        Tk1a = 0.0#
        Tk2a = 0.0#
        ' Each thickness gets 2·(Rs − Mn·c)·tan αt·cos|β| added, and outside operating mode the Rs
        ' part is left out. Example: Mn 2, c0 −0.5, Rs1 0, αt 20°, β 0 add 2·1·0.364 ≈ 0.728 to
        ' Tk1.
        If (設定表示設定.Instance.RadioButton34.Checked Or 設定表示設定.Instance.RadioButton40.Checked) Then
            Tk1a = 2.0# * Tk1a
            Tk1b = 2.0# * (-Mn * c0) * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            Tk1c = 2.0# * Rs1 * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            Tk1t = Tk1 + Tk1a + 2.0# * (Rs1 - Mn * c0) * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            Tk2a = 2.0# * Tk2a
            Tk2b = 2.0# * (-Mn * d0) * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            Tk2c = 2.0# * Rs2 * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            Tk2t = Tk2 + Tk2a + 2.0# * (Rs2 - Mn * d0) * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            TkSum = Tk1t + Tk2t
        Else
            Tk1a = 0.0#
            Tk1b = 2.0# * (-Mn * c0) * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            Tk1c = 0.0#
            Tk1t = Tk1 + 2.0# * (-Mn * c0) * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            Tk2a = 0.0#
            Tk2b = 2.0# * (-Mn * d0) * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            Tk2c = 0.0#
            Tk2t = Tk2 + 2.0# * (-Mn * d0) * Math.Tan(AlpT2) * Math.Cos(BetaAbs)
            TkSum = Tk1t + Tk2t
        End If

        ' From here on, Beta and Alpn are the operating values whenever operating mode ran.
        BetaW = Beta
        Alpt = Math.Atan(Math.Tan(Alpn) / Math.Cos(BetaW))
        ' Lead1 is atan of |Ea1| over the length of (Eb1, Ec1), the angle of the turned third
        ' column of M out of the Eb–Ec plane. Lead2 repeats this with the angles at zero, so Ea2 =
        ' M13, Eb2 = M23 and Ec2 = M33.
        Ea1 = (M13 * Math.Cos(Alpn) + M23 * Math.Sin(Alpn)) * Math.Cos(Tilt) + M33 * Math.Sin(Tilt)
        Eb1 = -M13 * Math.Sin(Alpn) + M23 * Math.Cos(Alpn)
        Ec1 = -(M13 * Math.Cos(Alpn) + M23 * Math.Sin(Alpn)) * Math.Sin(Tilt) + M33 * Math.Cos(Tilt)
        Rt1 = Math.Abs(Ea1) / Math.Sqrt(Eb1 * Eb1 + Ec1 * Ec1)
        Lead1 = Math.Atan(Rt1)
        Ea2 = (M13 * Math.Cos(0.0#) + M23 * Math.Sin(0.0#)) * Math.Cos(0.0#) + M33 * Math.Sin(0.0#)
        Eb2 = -M13 * Math.Sin(0.0#) + M23 * Math.Cos(0.0#)
        Ec2 = -(M13 * Math.Cos(0.0#) + M23 * Math.Sin(0.0#)) * Math.Sin(0.0#) + M33 * Math.Cos(0.0#)
        Rt2 = Math.Abs(Ea2) / Math.Sqrt(Eb2 * Eb2 + Ec2 * Ec2)
        Lead2 = Math.Atan(Rt2)
        ' Angles under 0.001° (about 1.745e-5 rad) count as zero; the intersection step is then
        ' skipped and that contact point stays (0, 0, 0).
        If (Lead1 < 0.001 * Pi / 180.0#) Then
            Lead1 = 0.0#
        End If
        If (Lead1 >= 0.001 * Pi / 180.0#) Then
            ' U and V span a plane and S is the T1 point recomputed. Tu and Tv solve S + Tu·U +
            ' Tv·V for x = 0 and y = 0, with Det = Ux·Vy − Uy·Vx. So Cp1 is where the plane meets
            ' the z axis, and only its z is non-zero.
            Sl1 = -Math.Sin(Alpn)
            Sl2 = -Math.Cos(Alpn) * Math.Sin(Tilt)
            Sl3 = Math.Cos(Alpn)
            Sl4 = -Math.Sin(Alpn) * Math.Sin(Tilt)
            Sl5 = 0.0#
            Sl6 = Math.Cos(Tilt)
            Ux = M11 * Sl1 + M21 * Sl3
            Uy = M12 * Sl1 + M22 * Sl3
            Uz = M13 * Sl1 + M23 * Sl3
            Vx = M11 * Sl2 + M21 * Sl4 + M31 * Sl6
            Vy = M12 * Sl2 + M22 * Sl4 + M32 * Sl6
            Vz = M13 * Sl2 + M23 * Sl4 + M33 * Sl6
            Dist = Math.Sqrt(Px * Px + Py * Py + (Pz - Lv) * (Pz - Lv))
            Sx1 = M11 * Dist
            Sy1 = M12 * Dist
            Sz1 = M13 * Dist + Lv
            Det = -Uy * Vx + Ux * Vy
            Tv = (Uy * Sx1 - Ux * Sy1) / Det
            UxE = Ux + 0.00001
            Tu = (-Vx * Tv - Sx1) / UxE
            Cp1x = 0.0#
            Cp1y = 0.0#
            Cp1z = Uz * Tu + Vz * Tv + Sz1
        End If
        If (Lead2 < 0.001 * Pi / 180.0#) Then
            Lead2 = 0.0#
        End If
        If (Lead2 > 0.001 * Pi / 180.0#) Then
            Sl1 = -Math.Sin(0.0#)
            Sl2 = -Math.Cos(0.0#) * Math.Sin(Tilt)
            Sl3 = Math.Cos(0.0#)
            Sl4 = -Math.Sin(0.0#) * Math.Sin(Tilt)
            Sl5 = 0.0#
            Sl6 = Math.Cos(Tilt)
            Ux = M11 * Sl1 + M21 * Sl3
            Uy = M12 * Sl1 + M22 * Sl3
            Uz = M13 * Sl1 + M23 * Sl3
            Vx = M11 * Sl2 + M21 * Sl4 + M31 * Sl6
            Vy = M12 * Sl2 + M22 * Sl4 + M32 * Sl6
            Vz = M13 * Sl2 + M23 * Sl4 + M33 * Sl6
            Dist = Math.Sqrt(Px * Px + Py * Py + (Pz - Lv) * (Pz - Lv))
            Sx1 = M11 * Dist
            Sy1 = M12 * Dist
            Sz1 = M13 * Dist + Lv
            Det = -Uy * Vx + Ux * Vy
            Tv = (Uy * Sx1 - Ux * Sy1) / (Det + 0.00001)
            UxE = Ux + 0.00001
            Tu = (-Vx * Tv - Sx1) / UxE
            Cp2x = 0.0#
            Cp2y = 0.0#
            Cp2z = Uz * Tu + Vz * Tv + Sz1
        End If

        ' Ws is M applied to (0, sin N1, cos N1) with the restored N1. Lead3 and Lead4 repeat the
        ' Lead1/Lead2 measure against that direction.
        Ws1 = M12 * Math.Sin(N1) + M13 * Math.Cos(N1)
        Ws2 = M22 * Math.Sin(N1) + M23 * Math.Cos(N1)
        Ws3 = M32 * Math.Sin(N1) + M33 * Math.Cos(N1)
        Ea3 = (Ws1 * Math.Cos(Alpn) + Ws2 * Math.Sin(Alpn)) * Math.Cos(Tilt) + Ws3 * Math.Sin(Tilt)
        Eb3 = -Ws1 * Math.Sin(Alpn) + Ws2 * Math.Cos(Alpn)
        Ec3 = -(Ws1 * Math.Cos(Alpn) + Ws2 * Math.Sin(Alpn)) * Math.Sin(Tilt) + Ws3 * Math.Cos(Tilt)
        Rt3 = Math.Abs(Ea3) / Math.Sqrt(Eb3 * Eb3 + Ec3 * Ec3)
        Lead3 = Math.Atan(Rt3)
        Ea4 = (Ws1 * Math.Cos(0.0#) + Ws2 * Math.Sin(0.0#)) * Math.Cos(0.0#) + Ws3 * Math.Sin(0.0#)
        Eb4 = -Ws1 * Math.Sin(0.0#) + Ws2 * Math.Cos(0.0#)
        Ec4 = -(Ws1 * Math.Cos(0.0#) + Ws2 * Math.Sin(0.0#)) * Math.Sin(0.0#) + Ws3 * Math.Cos(0.0#)
        Rt4 = Math.Abs(Ea4) / Math.Sqrt(Eb4 * Eb4 + Ec4 * Ec4)
        Lead4 = Math.Atan(Rt4)
        If (Lead3 < 0.001 * Pi / 180.0#) Then
            Lead3 = 0.0#
        End If
        If (Lead3 >= 0.001 * Pi / 180.0#) Then
            Sl1 = -Math.Sin(Alpn)
            Sl2 = -Math.Cos(Alpn) * Math.Sin(Tilt)
            Sl3 = Math.Cos(Alpn)
            Sl4 = -Math.Sin(Alpn) * Math.Sin(Tilt)
            Sl5 = 0.0#
            Sl6 = Math.Cos(Tilt)
            Ux = M11 * Sl1 + M21 * Sl3
            Uy = M12 * Sl1 + M22 * Sl3
            Uz = M13 * Sl1 + M23 * Sl3
            Vx = M11 * Sl2 + M21 * Sl4 + M31 * Sl6
            Vy = M12 * Sl2 + M22 * Sl4 + M32 * Sl6
            Vz = M13 * Sl2 + M23 * Sl4 + M33 * Sl6
            Dist = Math.Sqrt(Px * Px + Py * Py + (Pz - Lv) * (Pz - Lv))
            Sx1 = M11 * Dist
            Sy1 = M12 * Dist
            Sz1 = M13 * Dist + Lv
            ' Here Tu and Tv solve for x = Wa and y = z·tan N1, a point on the line through (Wa,
            ' 0, 0) along (0, sin N1, cos N1); Cp3 is that point. The 0.0001 keeps Det non-zero.
            Det = Vx * (Uy - Uz * Math.Tan(N1)) + Ux * (-Vy + Vz * Math.Tan(N1)) + 0.0001
            Tv = ((Uy - Uz * Math.Tan(N1)) * (Wa - Sx1) - Ux * (-Sy1 + Sz1 * Math.Tan(N1))) / Det
            Tu = (-Vx * Tv + Wa - Sx1) / Ux
            Cp3z = Uz * Tu + Vz * Tv + Sz1
            Cp3x = Wa
            Cp3y = Cp3z * Math.Tan(N1)
            ' Close to N1 = π/2, tan N1 is very large, so the system is solved with x = Wa and z =
            ' 0 instead, and y is taken from that solution.
            If (N1 < 1.571 And N1 > 1.57) Then
                Tv = (-Ux * Sz1 - Uz * Wa + Uz * Sx1) / (Ux * Vz - Uz * Vx)
                Tu = -(Vz * Tv + Sz1) / Uz
                Cp3x = Wa
                Cp3y = Uy * Tu + Vy * Tv + Sy1
                Cp3z = 0.0#
            End If
        End If
        If (Lead4 < 0.001 * Pi / 180.0#) Then
            Lead4 = 0.0#
        End If
        If (Lead4 >= 0.001 * Pi / 180.0#) Then
            Sl1 = -Math.Sin(0.0#)
            Sl2 = -Math.Cos(0.0#) * Math.Sin(Tilt)
            Sl3 = Math.Cos(0.0#)
            Sl4 = -Math.Sin(0.0#) * Math.Sin(Tilt)
            Sl5 = 0.0#
            Sl6 = Math.Cos(Tilt)
            Ux = M11 * Sl1 + M21 * Sl3
            Uy = M12 * Sl1 + M22 * Sl3
            Uz = M13 * Sl1 + M23 * Sl3
            Vx = M11 * Sl2 + M21 * Sl4 + M31 * Sl6
            Vy = M12 * Sl2 + M22 * Sl4 + M32 * Sl6
            Vz = M13 * Sl2 + M23 * Sl4 + M33 * Sl6
            Dist = Math.Sqrt(Px * Px + Py * Py + (Pz - Lv) * (Pz - Lv))
            Sx1 = M11 * Dist
            Sy1 = M12 * Dist
            Sz1 = M13 * Dist + Lv
            Det = Vx * (Uy - Uz * Math.Tan(N1)) + Ux * (-Vy + Vz * Math.Tan(N1)) + 0.0001
            Tv = ((Uy - Uz * Math.Tan(N1)) * (Wa - Sx1) - Ux * (-Sy1 + Sz1 * Math.Tan(N1))) / Det
            Tu = (-Vx * Tv + Wa - Sx1) / (Ux + 0.00001)
            Cp4z = Uz * Tu + Vz * Tv + Sz1
            Cp4x = Wa
            Cp4y = Cp4z * Math.Tan(N1)
            If (N1 < 1.571 And N1 > 1.57) Then
                Tv = (-Ux * Sz1 - Uz * Wa + Uz * Sx1) / (Ux * Vz - Uz * Vx)
                Tu = -(Vz * Tv + Sz1) / Uz
                Cp4x = Wa
                Cp4y = Uy * Tu + Vy * Tv + Sy1
                Cp4z = 0.0#
            End If
        End If

        ' Unless RadioButton41 is checked, the spec tip and root heights are replaced. Radii come
        ' from Rp or Wc − Rp, Mn, Ka and c0/d0, and heights are then measured from P's distance to
        ' each axis. Example: Mn 2, Ka1 0.5, c0 0 and Rp 20 give Ra1 23 and Rf1 18.5. If P lies 21
        ' from the axis, Whf becomes 2 and Wht 2.5.
        If (設定表示設定.Instance.RadioButton41.Checked) Then
        Else
            Clr = 0.0#
            If (c0 < -0.25) Then
                Xc1 = c0 + 0.25
            Else
                Xc1 = 0.0#
            End If
            Add1 = Mn + Mn * (Ka1 + Xc1) - Clr
            Ded1 = 1.25 * Mn - Mn * (Ka1 + c0) + Clr
            Ra1 = Rp + Add1
            Rf1 = Rp - Ded1
            If (d0 < -0.25) Then
                Xc2 = d0 + 0.25
            Else
                Xc2 = 0.0#
            End If
            Add2 = Mn + Mn * (Ka2 + Xc2) + Clr
            Ded2 = 1.25 * Mn - Mn * (Ka2 + d0) - Clr
            Ra2 = Wc - Rp + Add2
            Rf2 = Wc - Rp - Ded2
            ' P in the second gear's frame for the height measure: x is mirrored about Wa, and y,
            ' z are turned by N1.
            Px2 = -Px + Wa
            Py2 = -Py * Math.Cos(N1) + Pz * Math.Sin(N1)
            Pz2 = Py * Math.Sin(N1) + Pz * Math.Cos(N1)
            Dx3 = Wa - Ofs0
            Add1 = Ra1 - Math.Sqrt(Px ^ 2 + Py ^ 2)
            Ded1 = Math.Sqrt(Px ^ 2 + Py ^ 2) - Rf1
            Add2 = Ra2 - Math.Sqrt(Px2 ^ 2 + Py2 ^ 2)
            Ded2 = Math.Sqrt(Px2 ^ 2 + Py2 ^ 2) - Rf2
            Whf = Add1
            Wht = Ded1
            Whk = Add2
            Hk = Ded2
        End If

        ' Lead2 above 0.0001 rad selects the inclined layout for the first gear, and below it the
        ' 45° chamfer layout. At exactly 0.0001 neither branch runs and those outputs stay zero.
        Acty = 0.0001
        If (Lead2 > Acty) Then
            ' Half of Wha lies on each side of P.
            Fw1 = Wha / 2.0#
            Fw2 = Wha / 2.0#
            FwSum = Fw1 + Fw2
            HwSum = Whf + Wht
            Zt1 = Pz + Wht * Math.Sin(Lead2)
            Lt1 = Rx1 - (Zt1 - Pz) / Math.Tan(Lead2)
            Zr1 = Pz - Whf * Math.Sin(Lead2)
            Lr1 = Rx1 - (Zr1 - Pz) / Math.Tan(Lead2)
            ' Rt2 and Rt2b are reused as angles: Lead2 plus atan of the root or tip height over
            ' P's radius times sin Lead2. Fw·tan of their difference from Lead2 lowers Ha1 and Hf1
            ' at one end and raises Ha2 and Hf2 at the other.
            Rt2 = Math.Atan(-Wht / Math.Sqrt(Px * Px + Py * Py) * Math.Sin(Lead2)) + Lead2
            Rt2b = Math.Atan(Whf / Math.Sqrt(Px * Px + Py * Py) * Math.Sin(Lead2)) + Lead2
            Ha1 = Whf - Fw1 * Math.Tan(Rt2b - Lead2)
            Hf1 = Wht - Fw1 * Math.Tan(Lead2 - Rt2)
            Hh1 = Ha1 + Hf1
            Ha2 = Whf + Fw2 * Math.Tan(Rt2b - Lead2)
            Hf2 = Wht + Fw2 * Math.Tan(Lead2 - Rt2)
            Hh2 = Ha2 + Hf2
            ' Ro1 and Ro2 lie Fw·sin Lead2 inward and outward of Rx1, and Zo steps (Ro − Rx1)/tan
            ' Lead2 from Pz. Every following R/Z pair moves along that same slope by a height
            ' times sin Lead2.
            Rx1 = Math.Sqrt(Px * Px + Py * Py)
            Ro1 = Rx1 - Fw1 * Math.Sin(Lead2)
            Ro2 = Rx1 + Fw2 * Math.Sin(Lead2)
            Zo1 = Pz + (Ro1 - Rx1) / Math.Tan(Lead2)
            Zo2 = Pz + (Ro2 - Rx1) / Math.Tan(Lead2)
            Zv1 = Zo1 - Ha1 * Math.Sin(Lead2)
            Ra1 = Ro1 - (Zv1 - Zo1) / Math.Tan(Lead2)
            Zv2 = Zo2 - Ha2 * Math.Sin(Lead2)
            Rv2 = Ro2 - (Zv2 - Zo2) / Math.Tan(Lead2)
            Zw1 = Zo1 + Hf1 * Math.Sin(Lead2)
            Rf1 = Ro1 - (Zw1 - Zo1) / Math.Tan(Lead2)
            Zw2 = Zo2 + Hf2 * Math.Sin(Lead2)
            Rw2 = Ro2 - (Zw2 - Zo2) / Math.Tan(Lead2)
            ' Cp1z/√(Cp1z²) is the sign of Cp1z, so Hq1 is Cp1's distance from the x axis carrying
            ' that sign. Since tan + 1/tan = 1/(sin·cos), Hr1 = Rx1/(sin Lead2·cos Lead2) + Hq1,
            ' and Ht1 and Hs1 step Fw/cos Lead2 to either side.
            Hq1 = Cp1z / Math.Sqrt(Cp1z * Cp1z) * Math.Sqrt(Cp1y * Cp1y + Cp1z * Cp1z)
            Hr1 = Rx1 * (Math.Tan(Lead2) + 1.0# / Math.Tan(Lead2)) + Hq1
            Ht1 = Hr1 + Fw2 / Math.Cos(Lead2)
            Hu1 = -(Pi / 2.0# - Lead2)
            ' Zb1 sits 2 past Zw2 and Za1 sits 0.1 past Zw1. Lv1 and Lu1 are the slope radii at
            ' those z values, and Lw1 is 10 below Lu1.
            Zb1 = Zw2 + 2.0#
            Lv1 = Ro2 - (Zb1 - Zo2) / Math.Tan(Lead2)
            Hs1 = Hr1 - Fw1 / Math.Cos(Lead2)
            Hu1 = -(Pi / 2.0# - Lead2)
            Za1 = Zw1 + 0.1
            Lu1 = Ro1 - (Za1 - Zo1) / Math.Tan(Lead2)
            Lw1 = Lu1 - 10.0#
        End If
        ' Chamfer layout: the faces are at Pz ∓ Fw, and the chamfer starts at Lu1 = Rx1 + Whf −
        ' 2·Ag/3 and runs at 45°, where tan is 1. Example: Rx1 25, Whf 2, Ag 1.5 give Lu1 26, so
        ' Zo1 = Za1 and Zv1 = Za1 + 1 for Ra1 27.
        If (Lead2 < Acty) Then
            Rx1 = Math.Sqrt(Px * Px + Py * Py)
            Dim Xm1, Xn1 As Double
            Dim Q45a As Double = Pi / 4.0#
            Fw1 = Wha / 2.0#
            Fw2 = Wha / 2.0#
            FwSum = Fw1 + Fw2
            HwSum = Whf + Wht
            Za1 = Pz - Fw1
            Zb1 = Pz + Fw2
            Lu1 = Rx1 + Whf - Ag * 2.0# / 3.0#
            Lv1 = Lu1
            Lw1 = (Rx1 - Wht) / 2.0#
            ' Radii below the chamfer start stay on the face; larger radii move inward axially by
            ' their excess over Lu1 or Lv1.
            If (Rx1 < Lu1) Then
                Zo1 = Za1
            Else
                Zo1 = Za1 + (Rx1 - Lu1) / Math.Tan(Q45a)
            End If
            If (Rx1 < Lv1) Then
                Zo2 = Zb1
            Else
                Zo2 = Zb1 - (Rx1 - Lv1) / Math.Tan(Q45a)
            End If
            Ra1 = Rx1 + Whf
            Zv1 = Za1 + (Rx1 + Whf - Lu1) / Math.Tan(Q45a)
            Zv2 = Zb1 - (Rx1 + Whf - Lv1) / Math.Tan(Q45a)
            Rf1 = Rx1 - Wht
            If (Rf1 < Lu1) Then
                Zw1 = Za1
            Else
                Zw1 = Za1 + (Rx1 - Wht - Lu1) / Math.Tan(Q45a)
            End If
            If (Rf1 < Lv1) Then
                Zw2 = Zb1
            Else
                Zw2 = Zb1 - (Rx1 - Wht - Lv1) / Math.Tan(Q45a)
            End If
            ' Xn1 and Xm1 are where the 45° lines through (Lv1, Zb1) and (Lu1, Za1) reach radius
            ' zero. They fill the slots that the inclined layout fills with Hq1 and Hs1.
            Xn1 = Zb1 + Lv1 / Math.Tan(Q45a)
            Xm1 = Za1 - Lu1 / Math.Tan(Q45a)
            Hq1 = Xn1
            Hu1 = Q45a
            Rv2 = Ra1
            Hs1 = Xm1
            Hu1 = Q45a
        End If

        Acty = 0.0001
        ' The same two layouts are built for the second gear, with P turned into its frame as B4
        ' and Cp3's y, z turned by N1 as Fy5 and Fz5. Br, Whk, Hk and Lead4 take the roles of Wha,
        ' Whf, Wht and Lead2.
        If (Lead4 > Acty) Then
            Bx4 = Px - Wa
            By4 = Py * Math.Cos(N1) - Pz * Math.Sin(N1)
            Bz4 = Py * Math.Sin(N1) + Pz * Math.Cos(N1)
            Fy5 = Cp3y * Math.Cos(N1) - Cp3z * Math.Sin(N1)
            Fx5 = Wa
            Fz5 = Cp3y * Math.Sin(N1) + Cp3z * Math.Cos(N1)
            Gw1 = Br / 2.0#
            Gw2 = Br / 2.0#
            GwSum = Gw1 + Gw2
            GhSum = Whk + Hk
            Zt2 = Bz4 + Hk * Math.Sin(Lead4)
            Lt2 = Rx2 - (Zt2 - Bz4) / Math.Tan(Lead4)
            Zr2 = Bz4 - Whk * Math.Sin(Lead4)
            Lr2 = Rx2 - (Zr2 - Bz4) / Math.Tan(Lead4)
            Rt4 = Math.Atan(-Hk / Math.Sqrt(Bx4 * Bx4 + By4 * By4) * Math.Sin(Lead4)) + Lead4
            Rt4b = Math.Atan(Whk / Math.Sqrt(Bx4 * Bx4 + By4 * By4) * Math.Sin(Lead4)) + Lead4
            Ga1 = Whk - Gw1 * Math.Tan(Rt4b - Lead4)
            Gf1 = Hk - Gw1 * Math.Tan(Lead4 - Rt4)
            Gh1 = Ga1 + Gf1
            Ga2 = Whk + Gw2 * Math.Tan(Rt4b - Lead4)
            Gf2 = Hk + Gw2 * Math.Tan(Lead4 - Rt4)
            Gh2 = Ga2 + Gf2
            Rx2 = Math.Sqrt(Bx4 * Bx4 + By4 * By4)
            Rq1 = Rx2 - Gw1 * Math.Sin(Lead4)
            Rq2 = Rx2 + Gw2 * Math.Sin(Lead4)
            Zq1 = Bz4 + (Rq1 - Rx2) / Math.Tan(Lead4)
            Zq2 = Bz4 + (Rq2 - Rx2) / Math.Tan(Lead4)
            Zs1 = Bz4 + (Rq1 - Rx2) / Math.Tan(Lead4) - Whk * Math.Sin(Lead4)
            Ra2 = Rq1 - (Zs1 - Zq1) / Math.Tan(Lead4)
            Zs2 = Bz4 + (Rq2 - Rx2) / Math.Tan(Lead4) - Ga2 * Math.Sin(Lead4)
            Rv4 = Rq2 - (Zs2 - Zq2) / Math.Tan(Lead4)
            Zu1 = Bz4 + (Rq1 - Rx2) / Math.Tan(Lead4) + Hk * Math.Sin(Lead4)
            Rf2 = Rq1 - (Zu1 - Zq1) / Math.Tan(Lead4)
            Zu2 = Bz4 + (Rq2 - Rx2) / Math.Tan(Lead4) + Gf2 * Math.Sin(Lead4)
            Rw4 = Rq2 - (Zu2 - Zq2) / Math.Tan(Lead4)
            ' As with Za1 and Zb1, the end points sit 0.1 and 2 past the root z values, but Lw2 is
            ' only 0.5 below Lu2.
            Zc1 = Zu1 + 0.1
            Zc2 = Zu2 + 2.0#
            ' Cp3's distance from the x axis, carrying the sign of Cp3y.
            Fr1 = Cp3y / Math.Sqrt(Cp3y * Cp3y) * Math.Sqrt(Cp3y * Cp3y + Cp3z * Cp3z)
            Fs1 = Rx2 * (Math.Tan(Lead4) + 1.0# / Math.Tan(Lead4)) + Fr1
            Fu1 = Fs1 + Gw2 / Math.Cos(Lead4)
            Hy1 = -(Pi / 2.0# - Lead4)
            Lv2 = Rq2 - (Zc2 - Zq2) / Math.Tan(Lead4)
            Ft1 = Fs1 - Gw1 / Math.Cos(Lead4)
            Hy1 = -(Pi / 2.0# - Lead4)
            Lu2 = Rq1 - (Zc1 - Zq1) / Math.Tan(Lead4)
            Lw2 = Lu2 - 0.5
        End If
        If (Lead4 < Acty) Then
            Bx4 = Px - Wa
            By4 = Py * Math.Cos(N1) - Pz * Math.Sin(N1)
            Bz4 = Py * Math.Sin(N1) + Pz * Math.Cos(N1)
            Rx2 = Math.Sqrt(Bx4 * Bx4 + By4 * By4)
            Dim Xm2, Xn2 As Double
            Dim Q45b As Double = Pi / 4.0#
            Gw1 = Br / 2.0#
            Gw2 = Br / 2.0#
            GwSum = Gw1 + Gw2
            GhSum = Whk + Hk
            ' Chamfer layout for the second gear: the faces are Gw on each side of Bz4, with the
            ' same 45° rule as the first gear, applied to Rx2, Whk and Hk.
            Zc1 = Bz4 - Gw1
            Zc2 = Gw2
            ' Both faces are shifted by Bz4.
            Zc2 = Bz4 + Gw2
            Lu2 = Rx2 + Whk - Ag * 2.0# / 3.0#
            Lv2 = Lu2
            Lw2 = (Rx2 - Hk) / 2.0#
            If (Rx2 < Lu2) Then
                Zq1 = Zc1
            Else
                Zq1 = Zc1 + (Rx2 - Lu2) / Math.Tan(Q45b)
            End If
            If (Rx2 < Lv2) Then
                Zq2 = Zc2
            Else
                Zq2 = Zc2 - (Rx2 - Lv2) / Math.Tan(Q45b)
            End If
            Ra2 = Rx2 + Whk
            Zs1 = Zc1 + (Rx2 + Whk - Lu2) / Math.Tan(Q45b)
            Zs2 = Zc2 - (Rx2 + Whk - Lv2) / Math.Tan(Q45b)
            Rf2 = Rx2 - Hk
            If (Rf2 < Lu2) Then
                Zu1 = Zc1
            Else
                Zu1 = Zc1 + (Rx2 - Hk - Lu2) / Math.Tan(Q45b)
            End If
            If (Rf2 < Lv2) Then
                Zu2 = Zc2
            Else
                Zu2 = Zc2 - (Rx2 - Hk - Lv2) / Math.Tan(Q45b)
            End If
            ' Axis intercepts of the two 45° lines, stored where the inclined layout stores Fr1
            ' and Ft1.
            Xn2 = Zc2 + Lv2 / Math.Tan(Q45b)
            Xm2 = Zc1 - Lu2 / Math.Tan(Q45b)
            Fr1 = Xn2
            Hy1 = Q45b
            Rv4 = Ra2
            Ft1 = Xm2
            Hy1 = Q45b
        End If

        ' Slots 1 to 20 and 31 to 38 reuse the input spec indices, but Px, Py, Pz, Wra and the
        ' heights hold the recomputed values. Slots 39 to 46 are laid out differently from the
        ' input: 39 and 40 hold the corrected thicknesses, F3/F4 move to 41/42, c0/d0 to 43/44 and
        ' Rs to 45/46.
        ReDim res(300)

        res(11) = Wa
        res(1) = N1
        res(3) = Alb
        res(4) = At
        res(12) = Ar
        res(13) = Lv
        res(14) = Beta
        res(15) = Wra
        res(16) = Ze
        res(17) = Px
        res(18) = Py
        res(19) = Pz
        res(20) = Ag
        res(2) = Alpn
        res(31) = Wha
        res(32) = Br
        res(33) = Whf
        res(34) = Wht
        res(35) = Whk
        res(36) = Hk
        res(37) = Tk1
        res(38) = Tk2
        res(41) = F3
        res(42) = F4
        res(43) = c0
        res(44) = d0
        res(45) = Rs1
        res(46) = Rs2
        ' Operating-mode outputs; they are zero unless RadioButton34 or 40 was checked.
        res(5) = AlpWOut
        res(6) = BetaOut
        res(7) = AlpnOut
        res(8) = MnOut
        res(39) = Tk1t
        res(40) = Tk2t
        res(52) = TkSum
        res(99) = Alpt
        res(53) = Ua
        res(54) = Ub
        res(55) = Uc
        res(58) = M11
        res(59) = M12
        res(60) = M13
        res(61) = M21
        res(62) = M22
        res(63) = M23
        res(64) = M31
        res(65) = M32
        res(66) = M33
        res(93) = Tx1
        res(94) = Ty1
        res(95) = Tz1
        res(96) = Tx2
        res(97) = Ty2
        res(98) = Tz2
        res(67) = Vn1
        res(68) = Vn2
        res(69) = Vn3
        res(73) = BetaW
        res(71) = Dist
        res(72) = DistQ
        res(56) = Rxy
        res(57) = Rxy2
        res(77) = Lead1
        res(78) = Cp1x
        res(79) = Cp1y
        res(80) = Cp1z
        res(81) = Lead3
        res(82) = Cp3x
        res(83) = Cp3y
        res(84) = Cp3z
        res(85) = Lead2
        res(86) = Cp2x
        res(87) = Cp2y
        res(88) = Cp2z
        res(89) = Lead4
        res(90) = Cp4x
        res(91) = Cp4y
        res(92) = Cp4z
        res(74) = Spare3
        res(75) = Spare2
        res(76) = Spare1
        res(70) = Spare4
        res(99) = Alpt
        ' First-gear face geometry occupies 101 to 162 and second-gear geometry 204 to 268.
        ' Several quantities are written to more than one slot (for example Zb1 and Zc2), so
        ' either index returns the same value.
        res(101) = Lead2
        res(102) = Cp1x
        res(103) = Cp1y
        res(104) = Cp1z
        res(105) = Spare5
        res(106) = Spare6
        res(107) = Spare7
        res(108) = Fw1
        res(109) = Fw2
        res(110) = FwSum
        res(111) = Whf
        res(112) = Wht
        res(113) = HwSum
        res(115) = Lt1
        res(116) = Zr1
        res(117) = Lr1
        res(118) = Rt2
        res(119) = Rt2b
        res(120) = Ha1
        res(121) = Hf1
        res(122) = Hh1
        res(123) = Ha2
        res(124) = Hf2
        res(125) = Hh2
        res(126) = Rx1
        res(127) = Ro1
        res(128) = Ro2
        res(129) = Zo1
        res(130) = Zo2
        res(131) = Zv1
        res(132) = Ra1
        res(133) = Zv2
        res(134) = Rv2
        res(135) = Zb1
        res(136) = Zw1
        res(137) = Rf1
        res(138) = Zw2
        res(139) = Rw2
        res(140) = Za1
        res(141) = Hq1
        res(142) = Hr1
        res(143) = Ht1
        res(144) = Hu1
        res(145) = Zv2
        res(146) = Rv2
        res(147) = Zb1
        res(148) = Lv1
        res(149) = Hs1
        res(150) = Hu1
        res(151) = Zv1
        res(152) = Ra1
        res(153) = Za1
        res(154) = Lu1
        res(155) = Lw1
        res(156) = Lw1
        res(157) = Za1
        res(158) = Zb1
        res(159) = Zb1
        res(160) = Lv1
        res(161) = Za1
        res(162) = Lu1
        res(204) = Bx4
        res(205) = By4
        res(206) = Bz4
        res(207) = Lead4
        res(208) = Cp3x
        res(209) = Cp3y
        res(210) = Cp3z
        res(211) = Fx5
        res(212) = Fz5
        res(213) = Fy5
        res(214) = Gw1
        res(215) = Gw2
        res(216) = GwSum
        res(217) = Whk
        res(218) = Hk
        res(219) = GhSum
        res(220) = Zt2
        res(221) = Lt2
        res(222) = Zr2
        res(223) = Lr2
        res(224) = Rt4
        res(225) = Rt4b
        res(226) = Ga1
        res(227) = Gf1
        res(228) = Gh1
        res(229) = Ga2
        res(230) = Gf2
        res(231) = Gh2
        res(232) = Rx2
        res(233) = Rq1
        res(234) = Rq2
        res(235) = Zq1
        res(236) = Zq2
        res(237) = Zs1
        res(238) = Ra2
        res(239) = Zs2
        res(240) = Rv4
        res(241) = Zc2
        res(242) = Zu1
        res(243) = Rf2
        res(244) = Zu2
        res(245) = Rw4
        res(246) = Zc1
        res(247) = Fr1
        res(248) = Fs1
        res(249) = Fu1
        res(250) = Hy1
        res(251) = Zs2
        res(252) = Rv4
        res(253) = Zc2
        res(254) = Lv2
        res(255) = Ft1
        res(256) = Hy1
        res(257) = Zs1
        res(258) = Ra2
        res(259) = Zc1
        res(260) = Lu2
        res(261) = Lw2
        res(262) = Lw2
        res(263) = Zc1
        res(264) = Zc2
        res(265) = Zc2
        res(266) = Lv2
        res(267) = Zc1
        res(268) = Lu2
        Return res
    End Function
#End Region

End Class
