' Fetches two numeric arrays, one from the gear-settings form through 歯車設定 and one from this
' form's 諸元設計, then rounds the values taken from the second array to three decimal places and
' writes them into this form's text boxes. Four angles are turned from radians into degrees before
' rounding, and the rest are rounded as they come. One radio button on 設定表示設定, together with a
' pair of radio buttons on 設定歯車設定, decides which text boxes are filled. Boxes outside the chosen
' branches are left holding whatever text they already had.
Option Strict Off
Option Explicit On

Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. Everything it shows comes from the two arrays and
    ''' from the radio-button state at the moment of the call.
    ''' </summary>
    Public Sub 主要諸元表示()
        Dim Z2 As Double
        Dim KOFD As Double
        Dim Rd1 As Double
        Dim d1k As Double
        Dim B2 As Double
        Dim d2k As Double
        Dim m2 As Double
        Dim d1 As Double
        Dim ad1 As Double
        Dim ad2 As Double
        Dim d2 As Double
        Dim bet1 As Double
        Dim bet2 As Double
        Dim M21 As Double
        Dim F1 As Double
        Dim F2 As Double
        Dim DK1 As Double
        Dim Z11 As Double
        Dim JT2 As Double
        Dim KetasuU As Double
        Dim Z22 As Double
        Dim JT1 As Double
        Dim PiY1 As Double
        Dim BQJ As Double
        Dim KFDY As Double
        Dim HSUUZI As Double
        Dim B1 As Double
        Dim Rd2k As Double
        Dim L3 As Double
        Dim L4 As Double
        Dim MD As Double
        Dim beta0 As Double
        Dim beta01 As Double
        Dim Pr0k As Double
        Dim Rd1k As Double
        Dim Kmumda As Double
        Dim KmumdaDeg As Double
        Dim L2 As Double
        Dim EV1 As Double
        Dim EV2 As Double
        Dim Z1 As Double
        ' Used only to turn radians into degrees through 180 / PI.
        Dim PI As Double = 3.14159265358979
        '--------------- 歯車設定読込み -------------------------------------
        Dim Y(60) As Double

        ' The returned array replaces the 61-element one declared above, so its length is whatever
        ' 歯車設定 returns. Indices up to 24 are read, and a shorter array raises
        ' IndexOutOfRangeException.
        Y = 設定歯車設定.Instance.歯車設定()

        M21 = Y(1)
        Z11 = Y(11)
        Z22 = Y(12)
        PiY1 = Y(13)
        KFDY = Y(14)
        JT2 = Y(21)
        JT1 = Y(22)
        BQJ = Y(23)
        HSUUZI = Y(24)

        Dim X(60) As Double
        ' As with Y, the array from 諸元設計 replaces the declared one. Indices up to 52 are read, so
        ' that method must return at least 53 elements.
        X = Instance.諸元設計()

        ' Every variable filled in this block is read again from the same X index in the rounding
        ' section before it is used. An index change therefore only takes effect if it is also
        ' made in that section.
        m2 = X(11)
        beta0 = X(1)
        F1 = X(3)
        F2 = X(4)
        Z1 = X(12)
        Z2 = X(13)
        Kmumda = X(14)
        Dim alpha0 As Double
        Dim alpha01 As Double
        Dim L1 As Double = X(15)
        L2 = X(16)
        L3 = X(17)
        L4 = X(18)
        MD = X(19)
        DK1 = X(20)
        alpha0 = X(2)

        ' 基準直径（歯底Ｒ）の算定        D1,D2
        d1 = X(31)
        d2 = X(32)
        ad1 = X(33)
        ad2 = X(34)
        bet1 = X(35)
        bet2 = X(36)
        d1k = X(37)
        d2k = X(38)
        B1 = X(41)
        Rd2k = X(42)
        EV1 = X(43)
        EV2 = X(44)
        Pr0k = X(45)
        Rd1k = X(46)
        Rd1 = X(39)
        B2 = X(40)
        KOFD = X(52)

        '*****四捨五入******************************************************************
        KetasuU = 1000

        m2 = X(11)
        Dim L1Deg As Double
        ' X1 and X2 are scratch variables shared by every rounding block. Each block reloads X1
        ' from its own source first, so a block's result does not depend on the block before it.
        Dim X1 As Double = m2
        X1 = X1 * KetasuU
        ' Each block scales by KetasuU, floors with Int, adds one when the dropped fraction
        ' exceeds 0.5, then scales back. For example, 12.3456 becomes 12345.6, floors to 12345,
        ' and the fraction 0.6 lifts it to 12346, giving 12.346. A product of exactly 2000.5 is
        ' not lifted and gives 2.0. Int floors toward negative infinity, so -1.2346 becomes
        ' -1234.6, floors to -1235, and its fraction 0.4 leaves -1.235. Setting KetasuU to 100
        ' would give two decimals instead.
        Dim X2 As Double = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        m2 = X1

        beta0 = X(1)
        ' beta0 keeps its raw value, and only the degree copy beta01 is rounded and shown. For
        ' example, 0.5 rad gives 28.64789 degrees, which becomes 28647.89, then 28648, then
        ' 28.648.
        beta01 = beta0 * (180 / PI)
        X1 = beta01
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        beta01 = X1

        F1 = X(3)
        X1 = F1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        F1 = X1

        F2 = X(4)
        X1 = F2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        F2 = X1

        Z1 = X(12)
        X1 = Z1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        Z1 = X1

        Z2 = X(13)
        X1 = Z2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        Z2 = X1

        Kmumda = X(14)
        ' Kmumda is converted the same way into KmumdaDeg, which is the one value written in every
        ' display group below.
        KmumdaDeg = Kmumda * (180 / PI)
        X1 = KmumdaDeg
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        KmumdaDeg = X1

        L1 = X(15)
        ' L1 is kept raw, and only L1Deg is rounded and displayed.
        L1Deg = L1 * (180 / PI)
        X1 = L1Deg
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        L1Deg = X1

        L2 = X(16)
        X1 = L2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        L2 = X1

        L3 = X(17)
        X1 = L3
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        L3 = X1

        L4 = X(18)
        X1 = L4
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        L4 = X1

        MD = X(19)
        X1 = MD
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        MD = X1

        DK1 = X(20)
        X1 = DK1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        DK1 = X1

        alpha0 = X(2)
        ' alpha0 itself stays in radians, because the display branch compares it against
        ' PI / 2.
        alpha01 = alpha0 * (180 / PI)
        X1 = alpha01
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        alpha01 = X1

        d1 = X(31)
        X1 = d1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        d1 = X1

        d2 = X(32)
        X1 = d2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        d2 = X1

        ad1 = X(33)
        X1 = ad1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        ad1 = X1

        ad2 = X(34)
        X1 = ad2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        ad2 = X1

        bet1 = X(35)
        X1 = bet1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        bet1 = X1

        bet2 = X(36)
        X1 = bet2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        bet2 = X1

        d1k = X(37)
        X1 = m2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        m2 = X1

        d2k = X(38)
        X1 = d1k
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        d1k = X1

        B1 = X(41)
        X1 = B1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        B1 = X1

        Rd2k = X(42)
        X1 = Rd2k
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        Rd2k = X1

        EV1 = X(43)
        X1 = EV1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        EV1 = X1

        EV2 = X(44)
        X1 = EV2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        EV2 = X1

        Pr0k = X(45)
        X1 = Pr0k
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        Pr0k = X1

        Rd1k = X(46)
        X1 = Rd1k
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        Rd1k = X1

        Rd1 = X(39)
        X1 = Rd1
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        Rd1 = X1

        B2 = X(40)
        X1 = B2
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        B2 = X1

        KOFD = X(52)
        X1 = KOFD
        X1 = X1 * KetasuU
        X2 = Int(X1)
        If X1 - X2 > 0.5 Then
            X2 = X2 + 1
        End If
        X1 = X2 / KetasuU
        KOFD = X1
        '*****四捨五入******************************************************************

        If 設定表示設定.Instance.RadioButton41.Checked = True Then    '平歯車

            ' Inside each display group, RadioButton56 or RadioButton55 is combined with
            ' RadioButton36 or RadioButton35 to pick a case. A combination whose If body is empty
            ' changes no text box.
            If 設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True Then
                ' Assigning a Double to Text relies on Option Strict Off for the implicit
                ' conversion to String. That conversion follows the current culture, so the
                ' decimal separator can differ between machines.
                Instance.TextBox1.Text = (beta01)
                ' alpha0 is compared in radians. Past a right angle, the shown value is folded to
                ' its supplement, so alpha0 = 2.0 rad rounds to 114.592 degrees and is shown as
                ' 65.408. Because Math.Abs is applied, a negative angle beyond -PI/2 also comes
                ' out positive.
                If PI / 2 < Math.Abs(alpha0) Then
                    alpha01 = 180 - Math.Abs(alpha01)
                End If
                Instance.TextBox2.Text = (alpha01)
                Instance.TextBox3.Text = (F1)
                Instance.TextBox19.Text = (F2)
                Instance.TextBox4.Text = (m2)
                Instance.TextBox5.Text = (Z1)
                Instance.TextBox20.Text = (Z2)
                Instance.TextBox6.Text = (KmumdaDeg)
                Instance.TextBox21.Text = (L1Deg)
                Instance.TextBox7.Text = (L3)
                Instance.TextBox22.Text = (L4)
                Instance.TextBox23.Text = (MD)
                Instance.TextBox8.Text = (DK1)
                Instance.TextBox9.Text = (ad1)
                Instance.TextBox12.Text = (ad2)
                Instance.TextBox11.Text = (bet1)
                Instance.TextBox10.Text = (bet2)
                Instance.TextBox16.Text = (Rd1)
                Instance.TextBox15.Text = (B2)
                Instance.TextBox75.Text = (KOFD)

            End If
            If 設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True Then
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True Then
                ' In this case the spur-gear group updates only the KmumdaDeg box.
                Instance.TextBox68.Text = (KmumdaDeg)
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True Then
            End If
        End If

        ' The display groups are tested with separate If blocks, not ElseIf. If more than one of
        ' these buttons reports Checked, each of their groups is filled in turn.
        If 設定表示設定.Instance.RadioButton42.Checked = True Then

            ' This group writes KmumdaDeg, the ad, bet and Rd1/B2 values and KOFD, but none of the
            ' first group's angle, module or count fields.
            If 設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True Then
                Instance.TextBox65.Text = (KmumdaDeg)
                Instance.TextBox37.Text = (ad1)
                Instance.TextBox36.Text = (ad2)
                Instance.TextBox25.Text = (bet1)
                Instance.TextBox24.Text = (bet2)
                Instance.TextBox47.Text = (Rd1)
                Instance.TextBox46.Text = (B2)
                Instance.TextBox72.Text = (KOFD)
            End If
            If 設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True Then
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True Then
                Instance.TextBox33.Text = (KmumdaDeg)
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True Then
            End If
        End If

        ' This group has no branch for RadioButton35, so with that button checked it fills
        ' nothing.
        If 設定表示設定.Instance.RadioButton34.Checked = True Then

            If 設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True Then
                Instance.TextBox13.Text = (m2)
                Instance.TextBox32.Text = (KmumdaDeg)
                Instance.TextBox14.Text = (L3)
                Instance.TextBox41.Text = (ad1)
                Instance.TextBox40.Text = (ad2)
                Instance.TextBox39.Text = (bet1)
                Instance.TextBox38.Text = (bet2)
                Instance.TextBox49.Text = (Rd1)
                Instance.TextBox48.Text = (B2)
                Instance.TextBox69.Text = (KOFD)
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True Then
                Instance.TextBox28.Text = (KmumdaDeg)
            End If
        End If

        ' This group is the only one with a body for all four radio-button combinations.
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            If 設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True Then
                ' alpha01 is overwritten in place by the fold in the RadioButton41 group. When
                ' that branch has run, this box receives the folded value rather than the plain
                ' rounded angle.
                Instance.TextBox50.Text = (alpha01)
                Instance.TextBox17.Text = (Z2)
                Instance.TextBox29.Text = (KmumdaDeg)
                Instance.TextBox27.Text = (L1Deg)
                Instance.TextBox31.Text = (L4)
                Instance.TextBox35.Text = (MD)
                Instance.TextBox52.Text = (DK1)
                Instance.TextBox45.Text = (ad1)
                Instance.TextBox44.Text = (ad2)
                Instance.TextBox43.Text = (bet1)
                Instance.TextBox42.Text = (bet2)
            End If
            If 設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True Then
                ' With RadioButton35 checked, this group shows only Z2, L1Deg, L4 and MD, in a
                ' separate set of boxes from the RadioButton36 case.
                Instance.TextBox18.Text = (Z2)
                Instance.TextBox26.Text = (L1Deg)
                Instance.TextBox30.Text = (L4)
                Instance.TextBox34.Text = (MD)
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True Then
                Instance.TextBox73.Text = (KmumdaDeg)
                Instance.TextBox71.Text = (L1Deg)
                Instance.TextBox67.Text = (L4)
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True Then
                ' Unlike the RadioButton36 case just above, this combination also writes Z2 and
                ' MD.
                Instance.TextBox74.Text = (Z2)
                Instance.TextBox70.Text = (L1Deg)
                Instance.TextBox66.Text = (L4)
                Instance.TextBox64.Text = (MD)
            End If
        End If

    End Sub

End Class
