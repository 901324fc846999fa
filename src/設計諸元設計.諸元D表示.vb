' Builds the design-drawing specification report for a pair of mating gears and writes it into
' TextBox77. 諸元D表示 takes its inputs as Double arrays from 設定歯車設定.Instance, from Instance.諸元設計 and
' from four 設計各種.Instance routines, and reads fixed indices from each. It rounds most values to
' three decimal places, then derives each gear's diameters, pitches, tooth thicknesses and helix
' data. Gear 2 is computed after gear 1 and reuses gear 1's helix angle, normal pitch and pitch
' radius. RadioButton41 and RadioButton42 of 設定表示設定.Instance choose whether the standard layout or
' the profile-shifted layout is written.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs straight through with no early exit: fetch the arrays, round the fetched values,
    ''' compute gear 1, compute gear 2, take absolute values, then append text. All arithmetic is
    ''' done on locals, and the method's own output is the text of Instance.TextBox77.
    ''' </summary>
    Public Sub 諸元D表示()
        Const pi As Double = 3.14159265358979
        ' Scale for the rounding idiom used throughout; multiplying by 1000 and dividing back
        ' keeps three decimal places.
        Const 丸め桁 As Integer = 1000

        Dim kgb1 As Double          '歯幅1
        Dim bhani2 As Double
        Dim bhani2B As Double
        Dim bhani1 As Double
        Dim bhani1B As Double
        Dim kgb2 As Double          '歯幅2
        Dim kgh2 As Double
        Dim kgd0 As Double
        Dim kgd1 As Double          '基準ピッチ円直径1
        Dim kgd2 As Double          '基準ピッチ円直径2
        Dim kgdf1 As Double         '歯底円直径1
        Dim kgdf2 As Double         '歯底円直径2
        Dim kgdw1 As Double
        Dim kgdwB As Double
        Dim kgda1 As Double         '歯先円直径1
        Dim kgda2 As Double         '歯先円直径2
        Dim kgha1 As Double
        Dim kgha2 As Double
        Dim kghf1 As Double
        Dim kghf2 As Double
        Dim kgat3 As Double
        Dim kgat31 As Double

        Dim nrg11 As Double
        Dim nrg12 As Double         '全歯たけ1
        Dim nrg13 As Double
        Dim nrg14 As Double
        Dim nrg21 As Double
        Dim nrg22 As Double         '全歯たけ2

        Dim bhani30 As Double
        Dim bhani30B As Double
        Dim bhani4B As Double

        Dim kgpz1 As Double
        Dim kgpz2 As Double
        Dim kgat1r As Double
        Dim kgat1t As Double
        Dim kgat2t As Double
        Dim kgws1 As Double
        Dim kgst1 As Double
        Dim kgst2 As Double
        Dim kgsx1 As Double
        Dim kgsn1 As Double         '歯直角円弧歯厚1
        Dim kgsn2 As Double         '歯直角円弧歯厚2
        Dim kgs2h As Double
        Dim kgs21 As Double
        Dim kgs22 As Double
        Dim kgs2t1 As Double
        Dim kgpn As Double
        Dim kgaw1 As Double
        Dim kgaw1d As Double
        Dim kgawBd As Double
        Dim kgkh21 As Double
        Dim kgkf21 As Double
        Dim kg2d As Double
        Dim kghai1 As Double
        Dim kghai1d As Double
        Dim kghai31 As Double
        Dim kghai31d As Double
        Dim kgh31 As Double
        Dim kgh31d As Double
        Dim kgh31B As Double
        Dim kgh31Bd As Double
        Dim kgbet1 As Double
        Dim kgbet1d As Double
        Dim kghai2 As Double
        Dim kgbet2d As Double
        Dim kgbetad As Double
        Dim kgo As Double
        Dim kgmodr As Double        '歯直角モジュール

        Dim x1 As Double
        Dim x2 As Double

        '-------------------------------------------------------------------------------
        Dim kgsk As Double()
        ' The ReDim allocation is discarded when the next line replaces kgsk with the array that
        ' 歯車設定 returns. The reads below need that array to reach index 24, or an
        ' IndexOutOfRangeException is thrown.
        ReDim kgsk(60)

        kgsk = 設定歯車設定.Instance.歯車設定()

        Dim kga As Double
        Dim kgk As Double           'ねじれ方向
        Dim kgj As Double
        Dim kgz As Double
        Dim kgm As Double

        kga = kgsk(1)
        ' kgk selects the hand wording in the report. A value of 1 or 2 gives the hand for gear 1,
        ' and gear 2 is printed with the opposite hand.
        kgk = kgsk(11)
        kgj = kgsk(12)
        kgz = kgsk(13)
        kgm = kgsk(14)

        Dim kga1 As Double
        Dim kgk1 As Double
        Dim kgj1 As Double
        Dim kgz1 As Double

        kga1 = kgsk(21)
        kgk1 = kgsk(22)
        kgj1 = kgsk(23)
        kgz1 = kgsk(24)
        '-------------------------------------------------------------------------------

        Dim Sitei1() As Double
        ReDim Sitei1(300)

        Dim kgp As Double           '中心距離 mm
        Dim kg2 As Double
        Dim kg3 As Double
        Dim kg4 As Double
        Dim kgm1 As Double          '歯数1
        Dim kgm2 As Double          '歯数2
        Dim kgmn As Double
        Dim kgbeta As Double
        Dim kgan As Double
        Dim kghai As Double
        Dim kgkz1 As Double
        Dim kgkz2 As Double
        Dim kgrh As Double
        Dim kgmod As Double
        Dim kgc01 As Double
        Dim kgc02 As Double
        Dim kgc03 As Double
        Dim kgc04 As Double
        Dim kgc05 As Double
        Dim kgc06 As Double
        Dim kgc1 As Double          'バックラッシュ1
        Dim kgc2 As Double          'バックラッシュ2
        Dim kgc3 As Double          '転位係数1
        Dim kgc4 As Double          '転位係数2
        Dim kgc5 As Double
        Dim kgc6 As Double
        Dim kgc7 As Double
        Dim kgc8 As Double
        Dim kge As Double
        Dim kgl As Double

        ' As with kgsk, the returned array replaces the ReDim one, and reads go up to index 52.
        ' Index 11 is the center distance, 3 and 4 the tooth counts, and 14 the helix angle in
        ' radians.
        Sitei1 = Instance.諸元設計()

        kgp = Sitei1(11)
        kg2 = Sitei1(1)
        kgm1 = Sitei1(3)
        kgm2 = Sitei1(4)
        kgmn = Sitei1(12)
        kg3 = Sitei1(13)
        kgbeta = Sitei1(14)

        Dim kgalx As Double
        Dim kgalxd As Double
        Dim kgaw2 As Double
        Dim kgt As Double
        Dim kgalt As Double
        Dim kgaltd As Double
        Dim kgalt2 As Double
        Dim kgalt2d As Double

        kgan = Sitei1(15)
        kghai = Sitei1(16)
        kgkz1 = Sitei1(17)
        kgkz2 = Sitei1(18)
        kgrh = Sitei1(19)
        kgmod = Sitei1(20)
        kg4 = Sitei1(2)
        kgc01 = Sitei1(31)
        kgc02 = Sitei1(32)
        kgc03 = Sitei1(33)
        kgc04 = Sitei1(34)
        kgc05 = Sitei1(35)
        kgc06 = Sitei1(36)
        kgc1 = Sitei1(37)
        kgc2 = Sitei1(38)
        kgc3 = Sitei1(41)
        kgc4 = Sitei1(42)
        kgc5 = Sitei1(43)
        kgc6 = Sitei1(44)
        kgc7 = Sitei1(45)
        kgc8 = Sitei1(46)
        kge = Sitei1(39)
        kgl = Sitei1(40)
        kgd0 = Sitei1(52)

        Dim kgand As Double
        Dim kgd2b As Double

        '------------------------------------------------------------------------------
        Dim Kansu11() As Double
        ReDim Kansu11(45)

        ' Only indices 1 to 8 are read from this result. The kgws21 taken here is overwritten
        ' further down.
        Kansu11 = 設計各種.Instance.歯面諸元()

        Dim KansuB11() As Double

        Dim kgw As Double
        Dim kgaw As Double
        Dim kgws21 As Double
        Dim kgh03 As Double
        Dim kgkh2 As Double
        Dim kgkf2 As Double
        Dim kgrkh1 As Double
        Dim kgrkf1 As Double

        kgw = Kansu11(1)
        kgaw = Kansu11(2)
        kgws21 = Kansu11(3)
        kgh03 = Kansu11(4)
        kgkh2 = Kansu11(5)
        kgkf2 = Kansu11(6)
        kgrkh1 = Kansu11(7)
        kgrkf1 = Kansu11(8)

        '------------------------------------------------------------------------------
        ReDim KansuB11(45)

        KansuB11 = 設計各種.Instance.ToothSurfaceSpecificationB()

        Dim kgwB As Double
        Dim kgawB As Double
        Dim kgws21B As Double
        Dim kgh03B As Double
        Dim kgkh2B As Double
        Dim kgkf2B As Double
        Dim kgrkh1B As Double
        Dim kgrkf1B As Double

        kgwB = KansuB11(1)
        kgawB = KansuB11(2)
        kgws21B = KansuB11(3)
        kgh03B = KansuB11(4)
        kgkh2B = KansuB11(5)
        kgkf2B = KansuB11(6)
        kgrkh1B = KansuB11(7)
        kgrkf1B = KansuB11(8)

        '------------------------------------------------------------------------------
        Dim Kansu14() As Double
        ReDim Kansu14(45)

        Kansu14 = 設計各種.Instance.変数範囲()

        bhani30 = Kansu14(29)
        bhani1 = Kansu14(30)
        bhani2 = Kansu14(31)
        ' This replaces the kgws21 read from Kansu11(3), so kgws1 and kgdw1 below are built from
        ' Kansu14(32).
        kgws21 = Kansu14(32)

        '------------------------------------------------------------------------------
        Dim Kansu14B() As Double
        ReDim Kansu14B(45)

        ' The B-suffixed results feed only the rounded B values computed near the end of the gear
        ' 2 section.
        Kansu14B = 設計各種.Instance.CalculateVariableRange()

        bhani30B = Kansu14B(29)
        bhani1B = Kansu14B(30)
        bhani2B = Kansu14B(31)
        bhani4B = Kansu14B(32)

        '====================================================================

        x1 = kgp
        ' Three-decimal rounding, repeated for every value below: scale by 1000, floor with Int,
        ' and step up only when the remainder exceeds 0.5, so an exact half goes down. For
        ' example, 12.3456 becomes 12345.6, floors to 12345, and its 0.6 remainder steps it up to
        ' 12346, giving 12.346. By contrast, 0.0625 becomes 62.5, stays at 62 and gives 0.062.
        ' Because Int floors toward negative infinity, -1.2346 becomes -1234.6, floors to -1235,
        ' has a remainder of 0.4, and gives -1.235.
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgp = x1

        ' Angles arrive in radians and are converted to degrees before rounding, so the displayed
        ' angle is rounded in degrees; 0.349066 rad prints as 20.
        kg2d = kg2 * (180 / pi)
        x1 = kg2d
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kg2d = x1

        x1 = kgo
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgo = x1

        x1 = kgm1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgm1 = x1

        ' Face widths come straight from Sitei1(31) and Sitei1(32) and are only rounded, not
        ' derived.
        kgb1 = kgc01
        x1 = kgb1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgb1 = x1

        x1 = kgm2
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgm2 = x1

        x1 = kgmn
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgmn = x1

        x1 = kg3
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kg3 = x1

        kgbetad = kgbeta * (180 / pi)
        x1 = kgbetad
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgbetad = x1

        kgand = kgan * (180 / pi)
        x1 = kgand
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgand = x1

        x1 = kgkz1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgkz1 = x1

        x1 = kgkz2
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgkz2 = x1

        x1 = kgrh
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgrh = x1

        ' kgmodr is the rounded copy of kgmod. Every gear formula below uses kgmodr, while the
        ' shifted center distance at the end uses the unrounded kgmod.
        kgmodr = kgmod
        x1 = kgmodr
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgmodr = x1

        kgaw2 = kg4
        kgt = kgaw2 * (180 / pi)
        ' An angle past 90° is folded to its supplement, so 2.0 rad (114.592°) becomes 65.408. kgt
        ' is printed as the normal pressure angle αn in both layouts.
        If pi / 2 < Math.Abs(kgaw2) Then kgt = 180 - Math.Abs(kgt)
        x1 = kgt
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgt = x1

        kgb2 = kgc02
        x1 = kgb2
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgb2 = x1

        x1 = kgc03
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgc03 = x1

        x1 = kgc04
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgc04 = x1

        x1 = kgc05
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgc05 = x1

        x1 = kgc06
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgc06 = x1

        x1 = kge
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kge = x1

        x1 = kgl
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgl = x1

        '=======================================================================
        '歯車1

        kgbet1 = kgbeta
        ' Normal module divided by cos β; with mn = 2 and β = 0 this gives 2.000, and it grows as
        ' the helix angle grows.
        kgat1r = kgmodr / Math.Cos(kgbet1)
        x1 = kgat1r
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgat1r = x1

        ' Complement of the helix angle. Its cosine equals sin β, so the divisions by
        ' Math.Cos(kghai1) below are divisions by sin β, which is zero when β = 0.
        kghai1 = pi / 2 - kgbet1

        ' When β = 0 the division would be by sin 0, so 999999 is stored in place of the quotient.
        ' The same guard protects kgs2t1 and kgpz1 below.
        If kgbet1 = 0 Then
            kgat1t = 999999
        Else
            kgat1t = kgmodr / Math.Cos(kghai1)
        End If

        x1 = kgat1t
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgat1t = x1

        ' The pitch diameter is twice kgkz1 from Sitei1(17); kgkz1 = 40 gives d1 = 80.
        kgd1 = 2 * kgkz1

        ' Circular pitch π·d1/z1, scaled by cos β to give kgpn. With d1 = 80, z1 = 40 and β = 0,
        ' kgs21 is 6.2832 and kgpn rounds to 6.283. kgpn is formed from the unrounded pitch, and
        ' the repeat below gives kgs21 its own rounded value.
        kgs21 = pi * kgd1 / kgm1
        kgpn = kgs21 * Math.Cos(kgbet1)
        x1 = kgpn
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgpn = x1

        kgs21 = pi * kgd1 / kgm1
        x1 = kgs21
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgs21 = x1

        If kgbet1 = 0 Then
            kgs2t1 = 999999
        Else
            kgs2t1 = kgpn / Math.Cos(kghai1)
        End If

        x1 = kgs2t1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgs2t1 = x1

        ' Angle atan(tan(kgaw2)/cos β). For β = 0 it equals kgaw2, for example 20°, and the same
        ' 90° fold as kgt applies when |kgaw2| exceeds π/2.
        kgalt = Math.Atan(Math.Tan(kgaw2) / Math.Cos(kgbet1))
        kgaltd = kgalt * (180 / pi)
        If pi / 2 < Math.Abs(kgaw2) Then kgaltd = 180 - Math.Abs(kgaltd)
        x1 = kgaltd
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgaltd = x1

        ' With β = 0, cos(kghai1) is zero, so the limit π/2 of atan of an unbounded ratio is
        ' assigned directly, giving kgalxd = 90.
        If kgbet1 = 0 Then
            kgalx = pi / 2
        Else
            kgalx = Math.Atan(Math.Tan(kgaw2) / Math.Cos(kghai1))
        End If

        kgalxd = kgalx * (180 / pi)
        If pi / 2 < Math.Abs(kgaw2) Then kgalxd = 180 - Math.Abs(kgalxd)
        x1 = kgalxd
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgalxd = x1

        kgha1 = kgc03
        ' The tip diameter adds twice the addendum kgc03 to d1, so d1 = 80 and kgc03 = 2 give da1
        ' = 84. The reassignment of kgd1 on the next line yields the same value, so it does not
        ' change this result.
        kgda1 = kgd1 + 2 * kgha1
        kgd1 = 2 * kgkz1
        kghf1 = kgc04
        ' The root diameter subtracts twice kgc04: 80 − 2·2.5 = 75. The diameters are not passed
        ' through the rounding idiom again after this arithmetic.
        kgdf1 = kgd1 - 2 * kghf1

        If kgbet1 = 0 Then
            kgpz1 = 999999
        Else
            ' Tooth count times kgs2t1, which is normal pitch over sin β; kgs2t1 = 24.276 and z1 =
            ' 40 give kgpz1 = 971.040.
            kgpz1 = kgm1 * kgs2t1
        End If

        x1 = kgpz1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgpz1 = x1

        ' β and its degree form are refreshed from kgbeta and kgbetad. kgbet1d is the value
        ' printed as β1, and a zero value selects the no-helix wording.
        kgbet1 = kgbeta
        kgbet1d = kgbetad
        x1 = kgbet1d
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgbet1d = x1

        kghai1 = pi / 2 - kgbet1
        kghai1d = 90 - kgbet1d
        x1 = kghai1d
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kghai1d = x1

        kgha1 = kgc03
        kghf1 = kgc04
        ' Whole depth is fixed at 2.25 normal modules whatever the shift coefficients are, so mn =
        ' 2 gives h1 = 4.5.
        nrg11 = 0.25 * kgmodr
        nrg12 = 2.25 * kgmodr

        ' Half the normal pitch plus 2·mn·(kgc3 + kgc5)·tan(kgaw2), less the backlash kgc1. Take
        ' pn = 6.283, mn = 2, kgc3 = 0.5, kgc5 = 0, kgaw2 = 20° and kgc1 = 0.1. Then 3.1415 +
        ' 0.7279 − 0.1 = 3.7694, which rounds to 3.769. With zero shift the thickness is half the
        ' pitch minus the backlash.
        kgh2 = kgpn / 2 + 2 * kgmodr * (kgc3 + kgc5) * Math.Tan(kgaw2)
        kgsn1 = kgh2 - kgc1
        x1 = kgsn1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgsn1 = x1

        ' Thickness taken across the helix as sn1/cos β, which equals sn1 when β = 0.
        kgst1 = kgsn1 / Math.Cos(kgbet1)
        x1 = kgst1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgst1 = x1

        ' Same β = 0 guard as above, since this line divides by sin β.
        If kgbet1 = 0 Then
            kgsx1 = 999999
        Else
            kgsx1 = kgsn1 / Math.Cos(kghai1)
        End If

        x1 = kgsx1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgsx1 = x1

        ' kgaw from Kansu11(2) is in radians; only its rounded degree form is kept.
        kgaw1 = kgaw
        kgaw1d = kgaw1 * (180 / pi)
        x1 = kgaw1d
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgaw1d = x1

        ' kgws1 holds the rounded Kansu14(32) value because of the overwrite above. kgdw1 doubles
        ' it and is rounded again.
        kgws1 = kgws21
        x1 = kgws1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgws1 = x1

        kgdw1 = 2 * kgws1
        x1 = kgdw1
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgdw1 = x1

        ' kgh31 from Kansu11(4) is converted to degrees, and its complement kghai31d is taken from
        ' the rounded degree value.
        kgh31 = kgh03
        kgh31d = kgh31 * (180 / pi)
        x1 = kgh31d
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgh31d = x1

        kghai31 = pi / 2 - kgh31
        kghai31d = 90 - kgh31d

        kgkh21 = kgkh2
        x1 = kgkh21
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgkh21 = x1

        kgkf21 = kgkf2
        x1 = kgkf21
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgkf21 = x1

        '=======================================================================
        '歯車2

        kghai2 = pi / 2 - kgbet1
        ' Gear 2 starts from the same complement of β, so this is mn divided by sin β.
        kgat2t = kgmodr / Math.Cos(kghai2)
        x1 = kgat2t
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgat2t = x1

        kgpn = kgpn

        ' Gear 2's pitch diameter comes from the center distance, not from its own tooth count:
        ' kgp = 100 and kgkz1 = 40 give d2 = 2·(100 − 40) = 120. kgp here is the rounded,
        ' unshifted center distance.
        kgd2 = 2 * (kgp - kgkz1)
        kgs22 = pi * kgd2 / kgm2
        x1 = kgs22
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgs22 = x1

        ' Unlike gear 1's kgalt, this divides tan(kgaw2) by the cosine of the complement, which is
        ' sin β.
        kgalt2 = Math.Atan(Math.Tan(kgaw2) / Math.Cos(kghai2))
        kgalt2d = kgalt2 * (180 / pi)
        If pi / 2 < Math.Abs(kgaw2) Then kgalt2d = 180 - Math.Abs(kgalt2d)
        x1 = kgalt2d
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgalt2d = x1

        kgha2 = kgc05
        kgda2 = kgd2 + 2 * kgha2
        ' kgd2b repeats kgd2's formula, so both gear 2 diameters build on the same 120 from the
        ' example. kgc05 = 2 gives da2 = 124, and kgc06 = 2.5 gives df2 = 115.
        kgd2b = 2 * (kgp - kgkz1)
        kghf2 = kgc06
        kgdf2 = kgd2b - 2 * kghf2

        ' π·d2 divided by the tangent of the complement equals π·d2·tan β; d2 = 120 and β = 15°
        ' (tan 0.26795) give 101.014.
        kgpz2 = pi * kgd2 / Math.Tan(kghai2)
        x1 = kgpz2
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgpz2 = x1

        ' From here kghai2 holds −β instead of the complement, so kgst2 below divides by cos(−β),
        ' which equals cos β.
        kghai2 = -kgbet1
        ' Gear 2's helix angle is the negative of gear 1's. The sign is dropped before printing,
        ' and the hand wording is reversed instead.
        kgbet2d = -kgbet1d
        x1 = kgbet2d
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgbet2d = x1

        kgha2 = kgc05
        kghf2 = kgc06
        nrg21 = 0.25 * kgmodr
        nrg22 = 2.25 * kgmodr

        ' Same thickness formula as gear 1, but with gear 2's coefficients kgc4 and kgc6 and the
        ' backlash kgc2. kgpn is gear 1's normal pitch, shared by both gears.
        kgh2 = kgpn / 2 + 2 * kgmodr * (kgc4 + kgc6) * Math.Tan(kgaw2)
        kgsn2 = kgh2 - kgc2
        x1 = kgsn2
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgsn2 = x1

        kgst2 = kgsn2 / Math.Cos(kghai2)
        x1 = kgst2
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgst2 = x1

        ' The values from ToothSurfaceSpecificationB are rounded the same way as gear 1's
        ' counterparts, with angles converted to degrees first.
        kgawBd = kgawB * (180 / pi)
        x1 = kgawBd
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgawBd = x1

        x1 = kgws21B
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgws21B = x1

        kgdwB = 2 * kgws21B
        x1 = kgdwB
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgdwB = x1

        kgh31B = kgh03B
        kgh31Bd = kgh31B * (180 / pi)
        x1 = kgh31Bd
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgh31Bd = x1

        x1 = kgkh2B
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgkh2B = x1

        x1 = kgkf2B
        x1 = x1 * 丸め桁
        x2 = Int(x1)
        If x1 - x2 > 0.5 Then x2 += 1
        x1 = x2 / 丸め桁
        kgkf2B = x1

        ' Fixed multiples of the rounded module (1, 1.25, 0.25 and 2.25 mn) and half the normal
        ' pitch; with mn = 2 these are 2, 2.5, 0.5 and 4.5.
        kgat3 = kgmodr
        kgat31 = 1.25 * kgmodr
        nrg13 = 0.25 * kgmodr
        nrg14 = 2.25 * kgmodr
        kgs2h = kgpn / 2

        '====================================================================

        kgm2 = Math.Abs(kgm2)
        kgs22 = Math.Abs(kgs22)
        kgaltd = Math.Abs(kgaltd)
        kgalxd = Math.Abs(kgalxd)
        kgpz1 = Math.Abs(kgpz1)
        kgbet1d = Math.Abs(kgbet1d)
        kgsx1 = Math.Abs(kgsx1)
        kgat2t = Math.Abs(kgat2t)
        kgalt2d = Math.Abs(kgalt2d)
        kgaw1d = Math.Abs(kgaw1d)
        kgpz2 = Math.Abs(kgpz2)
        kgws1 = Math.Abs(kgws1)
        kgdw1 = Math.Abs(kgdw1)
        kgh31d = Math.Abs(kgh31d)
        kgawBd = Math.Abs(kgawBd)
        kgws21B = Math.Abs(kgws21B)
        kgdwB = Math.Abs(kgdwB)
        kgh31Bd = Math.Abs(kgh31Bd)
        bhani30 = Math.Abs(bhani30)
        bhani1 = Math.Abs(bhani1)
        bhani2 = Math.Abs(bhani2)
        bhani1B = Math.Abs(bhani1B)
        bhani2B = Math.Abs(bhani2B)

        '====================================================================
        '表示

        If 設定表示設定.Instance.RadioButton41.Checked Then
            Instance.TextBox77.Text = "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　【設計諸量】　諸元（設計図関連）"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　【標準歯形】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf
        End If

        ' The shifted-profile header is appended after whatever TextBox77 already holds.
        If 設定表示設定.Instance.RadioButton42.Checked Then
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　【転位歯形】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"
            Instance.TextBox77.Text &= vbCrLf
        End If

        If 設定表示設定.Instance.RadioButton41.Checked Then
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "　【歯車１諸元】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【寸法関連】"
            ' Concatenating a Double uses its default string form for the current culture, so
            ' values print unpadded, and a whole number such as 84 prints as "84".
            Instance.TextBox77.Text &= vbCrLf & "  　歯先円直径    　　　  ｄａ１  =  " & kgda1
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径     　　  ｄ１  =  " & kgd1
            Instance.TextBox77.Text &= vbCrLf & "  　歯底円直径    　　　  ｄｆ１  =  " & kgdf1
            Instance.TextBox77.Text &= vbCrLf & "  　歯幅   　　　　 　　　　 b1  =  " & kgb1
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯車歯形     　　　　  ：  標準"
            Instance.TextBox77.Text &= vbCrLf & "  　歯形基準平面  　     ：  歯直角"
            Instance.TextBox77.Text &= vbCrLf & "  　基準ラック"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯形      　　 　　：  並歯"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角モジュール    ｍｎ   =  " & kgmodr
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角圧力角    　　 αｎ  =  " & kgt
            Instance.TextBox77.Text &= vbCrLf & "  　歯数  　　　　　  Z1  =  " & kgm1
            kgbet1d = Math.Abs(kgbet1d)
            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円筒上のねじれ角    β1  =  " & kgbet1d
            ' A printed angle of zero gives the no-helix wording. Otherwise kgk = 1 prints
            ' right-hand and kgk = 2 prints left-hand, and any other kgk adds no hand line.
            If kgbet1d = 0 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　ねじれ無"
            ElseIf kgk = 1 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　右ねじれ"
            ElseIf kgk = 2 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　左ねじれ"
            End If
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径    ｄ１  =    " & kgd1
            Instance.TextBox77.Text &= vbCrLf & "  　全歯たけ   　　　　　  ｈ１  =" & nrg12
            Instance.TextBox77.Text &= vbCrLf & "  　歯直角円弧歯厚 　　ｓｎ1  =  " & kgsn1
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "　【歯車２諸元】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【寸法関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯先円直径  　　　 　ｄａ2  =  " & kgda2
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径    ｄ2  =" & kgd2
            Instance.TextBox77.Text &= vbCrLf & "  　歯底円直径   　　　  ｄｆ2  =  " & kgdf2
            Instance.TextBox77.Text &= vbCrLf & "  　歯幅   　　　　 　　　　 b2  =  " & kgb2
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯車歯形     　　　　  ：  標準"
            Instance.TextBox77.Text &= vbCrLf & "  　歯形基準平面  　     ：  歯直角"
            Instance.TextBox77.Text &= vbCrLf & "  　基準ラック"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯形      　　 　　：  並歯"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角モジュール    ｍｎ   =  " & kgmodr
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角圧力角    　　 αｎ  =  " & kgt
            Instance.TextBox77.Text &= vbCrLf & "  　歯数    　　　　　　　　Ｚ2  =  " & kgm2
            kgbet2d = Math.Abs(kgbet2d)
            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円筒上のねじれ角    β2  =  " & kgbet2d
            ' Gear 2's wording reverses gear 1's for the same kgk, so kgk = 1 prints left-hand
            ' here.
            If kgbet2d = 0 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　ねじれ無"
            ElseIf kgk = 1 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　左ねじれ"
            ElseIf kgk = 2 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　右ねじれ"
            End If
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径  　ｄ2  =  " & kgd2
            Instance.TextBox77.Text &= vbCrLf & "  　全歯たけ   　 　　　   ｈ2  =  " & nrg22
            Instance.TextBox77.Text &= vbCrLf & "  　歯直角円弧歯厚   　ｓｎ2  =  " & kgsn2
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "　【備考】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連　共通】"
            ' The standard layout shows the rounded center distance exactly as read from
            ' Sitei1(11).
            Instance.TextBox77.Text &= vbCrLf & "  　中心距離  　　　　　　　ａ  =  " & kgp
            Instance.TextBox77.Text &= vbCrLf & "  　バックラッシュ１  　　　c01  =  " & kgc1
            Instance.TextBox77.Text &= vbCrLf & "  　バックラッシュ２  　　　c02  =  " & kgc2
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf
        End If

        If 設定表示設定.Instance.RadioButton42.Checked Then
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "　【歯車１諸元】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【寸法関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯先円直径    　　　  ｄａ１  =  " & kgda1
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径     　　  ｄ１  =  " & kgd1
            Instance.TextBox77.Text &= vbCrLf & "  　歯底円直径    　　　  ｄｆ１  =  " & kgdf1
            Instance.TextBox77.Text &= vbCrLf & "  　歯幅   　　　　 　　　　 b1  =  " & kgb1
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯車歯形     　　　　  ：  転位"
            Instance.TextBox77.Text &= vbCrLf & "  　歯形基準平面  　     ：  歯直角"
            Instance.TextBox77.Text &= vbCrLf & "  　基準ラック"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯形      　　 　　：  並歯"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角モジュール    ｍｎ   =  " & kgmodr
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角圧力角    　　 αｎ  =  " & kgt
            Instance.TextBox77.Text &= vbCrLf & "  　歯数     　　　　　　 　Z1  =  " & kgm1
            kgbet1d = Math.Abs(kgbet1d)
            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円筒上のねじれ角    β1  =  " & kgbet1d
            If kgbet1d = 0 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　ねじれ無"
            ElseIf kgk = 1 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　右ねじれ"
            ElseIf kgk = 2 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　左ねじれ"
            End If
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径    ｄ１  =    " & kgd1
            ' The shift amount is the shift coefficient times the rounded module, computed at
            ' print time without rounding; 0.5 × 2 prints as 1.
            Instance.TextBox77.Text &= vbCrLf & "  　転位量  　　　　　　　 x1mn  =    " & (kgc3 * kgmodr)
            Instance.TextBox77.Text &= vbCrLf & "  　全歯たけ   　　　　　  ｈ１  =" & nrg12
            Instance.TextBox77.Text &= vbCrLf & "  　歯直角円弧歯厚 　　ｓｎ1  =  " & kgsn1
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "　【歯車２諸元】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【寸法関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯先円直径  　　　 　ｄａ2  =  " & kgda2
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径    ｄ2  =" & kgd2
            Instance.TextBox77.Text &= vbCrLf & "  　歯底円直径   　　　  ｄｆ2  =  " & kgdf2
            Instance.TextBox77.Text &= vbCrLf & "  　歯幅   　　　　 　　　　 b2  =  " & kgb2
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯車歯形     　　　　  ：  転位"
            Instance.TextBox77.Text &= vbCrLf & "  　歯形基準平面  　     ：  歯直角"
            Instance.TextBox77.Text &= vbCrLf & "  　基準ラック"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯形      　　 　　：  並歯"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角モジュール    ｍｎ   =  " & kgmodr
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角圧力角    　　 αｎ  =  " & kgt
            Instance.TextBox77.Text &= vbCrLf & "  　歯数    　　　　　　　　Ｚ2  =  " & kgm2
            kgbet2d = Math.Abs(kgbet2d)
            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円筒上のねじれ角    β2  =  " & kgbet2d
            If kgbet2d = 0 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　ねじれ無"
            ElseIf kgk = 1 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　左ねじれ"
            ElseIf kgk = 2 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　右ねじれ"
            End If
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径  　ｄ2  =  " & kgd2
            Instance.TextBox77.Text &= vbCrLf & "  　転位量  　　　　　　　 x2mn  =  " & (kgc4 * kgmodr)
            Instance.TextBox77.Text &= vbCrLf & "  　全歯たけ   　 　　　   ｈ2  =  " & nrg22
            Instance.TextBox77.Text &= vbCrLf & "  　歯直角円弧歯厚   　ｓｎ2  =  " & kgsn2
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf & "　【備考】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf
            ' In the shifted layout the center distance grows by (kgc3 + kgc4) times the unrounded
            ' module, so 100 + 0.5·2 + 0.2·2 = 101.4. This happens after d2 and da2 were derived
            ' from the unshifted distance, and the new value is not rounded.
            kgp = kgp + kgc3 * kgmod + kgc4 * kgmod
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連　共通】"
            Instance.TextBox77.Text &= vbCrLf & "  　中心距離  　　　　　　　ａ  =  " & kgp
            Instance.TextBox77.Text &= vbCrLf & "  　バックラッシュ１  　　　c01  =  " & kgc1
            Instance.TextBox77.Text &= vbCrLf & "  　バックラッシュ２  　　　c02  =  " & kgc2
            Instance.TextBox77.Text &= vbCrLf
            Instance.TextBox77.Text &= vbCrLf
        End If
    End Sub
End Class
