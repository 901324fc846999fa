' Computes a gear specification table from design inputs on two other screens and writes the
' results into text boxes on this form's Instance. Button15 runs 米印入力, which reads module, angles,
' dimensions and shift coefficients from 設計基本諸元設計 and the hand choice from 設定歯車設定. It then needs
' the two counts in TextBox30 and TextBox56 of this form; if either is missing, it shows a caution
' and stops before writing anything. It derives radii, span values and diameters, rounds four of
' them to six decimals, and fills the table. Button20 blanks the same table fields.
Imports System.Math
Imports System

Partial Public Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As Label

    ''' <summary>
    ''' Resets the specification table on Instance, not Me. Ma, Mb, Lin, alphas, Dw, W2h and W2c are
    ''' declared but never assigned, so they hold Nothing and their boxes end up blank like the
    ''' rest.
    ''' </summary>
    Private Sub Button20_Click_1(sender As Object, e As EventArgs) Handles Button20.Click
        Dim Lin, alphas As String

        Dim pi As Double = 3.14159265358979

        Dim Ma As String
        Dim Mb As String

        Dim Dw, W2h, W2c As String

        Instance.TextBox88.Text = Ma
        Instance.TextBox90.Text = Mb
        Instance.TextBox94.Text = Lin
        Instance.TextBox91.Text = alphas
        Instance.TextBox12.Text = ""
        Instance.TextBox32.Text = ""
        Instance.TextBox15.Text = ""
        Instance.TextBox8.Text = ""
        Instance.TextBox18.Text = ""
        Instance.TextBox20.Text = ""
        Instance.TextBox58.Text = ""
        Instance.TextBox1.Text = ""
        Instance.TextBox4.Text = ""
        Instance.TextBox19.Text = ""
        Instance.TextBox39.Text = ""
        Instance.TextBox21.Text = ""
        Instance.TextBox34.Text = ""
        Instance.TextBox25.Text = ""
        Instance.TextBox11.Text = ""
        Instance.TextBox23.Text = ""
        Instance.TextBox7.Text = ""
        Instance.TextBox54.Text = ""
        Instance.TextBox10.Text = ""
        Instance.TextBox30.Text = ""
        Instance.TextBox57.Text = ""
        Instance.TextBox40.Text = ""
        Instance.TextBox41.Text = ""
        Instance.TextBox56.Text = ""
        Instance.TextBox27.Text = ""
        Instance.TextBox53.Text = ""
        Instance.TextBox3.Text = ""
        Instance.TextBox55.Text = ""
        Instance.TextBox9.Text = ""
        Instance.TextBox49.Text = ""
        Instance.TextBox33.Text = ""
        Instance.TextBox52.Text = ""
        Instance.TextBox24.Text = ""
        Instance.TextBox14.Text = ""
        Instance.TextBox48.Text = ""
        Instance.TextBox26.Text = ""
        Instance.TextBox46.Text = ""
        Instance.TextBox17.Text = ""
        Instance.TextBox51.Text = ""
        Instance.TextBox16.Text = ""
        Instance.TextBox50.Text = ""

        Instance.TextBox121.Text = Dw
        Instance.TextBox122.Text = W2h
        Instance.TextBox123.Text = W2c


        Instance.TextBox124.Text = ""
        Instance.TextBox126.Text = ""
        Instance.TextBox127.Text = ""
        Instance.TextBox136.Text = ""
        Instance.TextBox134.Text = ""
        Instance.TextBox135.Text = ""
        Instance.TextBox152.Text = ""
        Instance.TextBox137.Text = ""
        Instance.TextBox138.Text = ""
        Instance.TextBox133.Text = ""
        Instance.TextBox144.Text = ""
        Instance.TextBox145.Text = ""
        Instance.TextBox151.Text = ""
        Instance.TextBox146.Text = ""
        Instance.TextBox147.Text = ""
        Instance.TextBox132.Text = ""
        Instance.TextBox153.Text = ""
        Instance.TextBox154.Text = ""
        Instance.TextBox150.Text = ""
        Instance.TextBox148.Text = ""
        Instance.TextBox149.Text = ""
        Instance.TextBox131.Text = ""
        Instance.TextBox155.Text = ""
        Instance.TextBox156.Text = ""
        Instance.TextBox93.Text = ""
        Instance.TextBox2.Text = ""
        Instance.TextBox5.Text = ""
        Instance.TextBox92.Text = ""
        Instance.TextBox28.Text = ""
        Instance.TextBox6.Text = ""
        Instance.TextBox108.Text = ""
        Instance.TextBox109.Text = ""

        Instance.TextBox78.Text = ""
        Instance.TextBox76.Text = ""
        Instance.TextBox77.Text = ""
        Instance.TextBox75.Text = ""
        Instance.TextBox72.Text = ""
        Instance.TextBox70.Text = ""
        Instance.TextBox74.Text = ""
        Instance.TextBox71.Text = ""
        Instance.TextBox69.Text = ""
        Instance.TextBox73.Text = ""
        Instance.TextBox60.Text = ""
        Instance.TextBox61.Text = ""
        Instance.TextBox66.Text = ""
        Instance.TextBox63.Text = ""
        Instance.TextBox68.Text = ""
        Instance.TextBox64.Text = ""
        Instance.TextBox59.Text = ""
        Instance.TextBox65.Text = ""
        Instance.TextBox62.Text = ""
        Instance.TextBox67.Text = ""

        Instance.TextBox87.Text = ""
        Instance.TextBox85.Text = ""
        Instance.TextBox99.Text = ""
        Instance.TextBox100.Text = ""
        Instance.TextBox97.Text = ""
        Instance.TextBox86.Text = ""
        Instance.TextBox84.Text = ""

        Instance.TextBox119.Text = ""
        Instance.TextBox114.Text = ""
        Instance.TextBox117.Text = ""
        Instance.TextBox44.Text = ""
        Instance.TextBox38.Text = ""
        Instance.TextBox43.Text = ""
        Instance.TextBox36.Text = ""

        Instance.TextBox105.Text = ""
        Instance.TextBox104.Text = ""
        Instance.TextBox107.Text = ""
        Instance.TextBox106.Text = ""

    End Sub
    ''' <summary>
    ''' Only delegates; 米印入力 is Public, so other code can run the same fill without the button.
    ''' </summary>
    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click

        米印入力()

    End Sub
    ''' <summary>
    ''' Reads the basic design data from the other screens and fills the specification table.
    ''' CDbl throws on empty or non-numeric text, and only TextBox30 and TextBox56 are checked before use.
    ''' </summary>
    Public Sub 米印入力()

        Dim D, mn, hav2, alpha, mnb, rlna, rlnc, Db, Dd As Double
        Dim mav, mnc, alphadeg, betadeg, beta, rlnb, rlnd, Zb, Lcic0 As Double
        Dim Wrb, Wrd, Wthb, 与えられた円弧の基本曲線の半径, Wrhbd, Zhb, Zhd, x, Wyb, Wso, Wsod, Wscab, Wscad As Double

        Dim Ma As String
        Dim Mb As String
        Dim hb As Double

        Dim ddZ As Double

        ' This literal pi drives both the degree-to-radian conversions and the 2 * pi / D factors
        ' below.
        Dim pi As Double = 3.14159265358979
        Dim Wib As Double
        Dim ZAtext As String

        ' The design-screen reads come before the TryParse checks on ZA and Zb, so a blank design
        ' field stops the routine here, before the caution path is reached. Angles are in degrees
        ' and become radians, e.g. 20 * pi / 180 = 0.349066.
        mn = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        alphadeg = CDbl(設計基本諸元設計.Instance.TextBox2.Text)
        alpha = alphadeg * pi / 180
        D = CDbl(設計基本諸元設計.Instance.TextBox3.Text)
        mav = CDbl(設計基本諸元設計.Instance.TextBox19.Text)
        betadeg = CDbl(設計基本諸元設計.Instance.TextBox6.Text)
        beta = betadeg * pi / 180

        ' The checks run as two independent pairs, so Ma and Mb always get opposite hands. If
        ' neither radio button is checked, both stay Nothing and their table cells come out blank.
        If 設定歯車設定.Instance.RadioButton56.Checked = True Then
            Ma = "右ねじれ"
        End If
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            Ma = "左ねじれ"
        End If
        If 設定歯車設定.Instance.RadioButton56.Checked = True Then
            Mb = "左ねじれ"
        End If
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            Mb = "右ねじれ"
        End If

        ' The stored value is doubled into Wib, and hav2 = 2 * hb - Wib. With TextBox7 = 20 and hb
        ' = 50, Wib = 40 and hav2 = 60.
        Wib = CDbl(設計基本諸元設計.Instance.TextBox7.Text) * 2
        hb = CDbl(設計基本諸元設計.Instance.TextBox4.Text)
        hav2 = 2 * (hb - Wib / 2)

        mnb = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
        Dim Tha, Lcab1u As Double
        Dim Wobab As Double = mnb * mn

        mnc = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
        Dim Wobac As Double = mnc * mn
        Lcab1u = 2.25 * mn
        ' ZA comes from this form's own TextBox30, not from the design screen.
        ZAtext = Instance.TextBox30.Text
        Dim ZA As Double
        ' On failure the form is brought up, the box is cleared and the caution window is shown,
        ' and nothing below is written, so the table keeps its old values.
        If Double.TryParse(ZAtext, ZA) = False Then
            'TextBox30が数値に変換できればTrue、できなければFalse。
            Instance.Show()
            Instance.TextBox30.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "☆印入力の場合は，またぎ歯数を先に入力ください．"
            Exit Sub
        End If

        ' Zb is read with a TryParse check, like ZA.
        If Double.TryParse(Instance.TextBox56.Text, Zb) = False Then
            ' The Zb failure path is identical to the ZA one, down to the same caution text.
            Instance.Show()
            Instance.TextBox56.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "☆印入力の場合は，またぎ歯数を先に入力ください．"
            Exit Sub
        End If
        rlnb = CDbl(設計基本諸元設計.Instance.TextBox9.Text)
        rlnd = CDbl(設計基本諸元設計.Instance.TextBox12.Text)
        rlna = CDbl(設計基本諸元設計.Instance.TextBox11.Text)
        rlnc = CDbl(設計基本諸元設計.Instance.TextBox10.Text)

        ' This adds hb to both shifts times mn, e.g. 50 + (0.5 + 0.3) * 2 = 51.6.
        Lcic0 = hb + mnb * mn + mnc * mn
        ' Tha = Atan(Tan(alpha) / Cos(beta)) in radians. With alpha = 20 and beta = 0 degrees it
        ' stays 20 degrees; with beta = 15 it becomes about 20.65 degrees. Abs keeps it
        ' non-negative for the Tan and Cos terms that follow.
        Tha = Atan(Tan(alpha) / Cos(beta))
        Tha = Abs(Tha)
        ' Each radius is half its diameter times Cos(Tha), e.g. 20 * Cos(20 deg) = 18.7939 for Wib
        ' = 40.
        Wrb = Wib / 2 * Cos(Tha)
        Wrd = hav2 / 2 * Cos(Tha)
        ' Wthb is based on Wib and is reused unchanged in the second x formula for the hav2 side.
        Wthb = Wib / 2 * (2 * pi / D)

        与えられた円弧の基本曲線の半径 = Wrb * (2 * pi / D)

        ' This equals Wib / 2 * Sin(Tha), so Wrhbd / Wrb in the Wso formula below is Tan(Tha). With Wib = 40 and
        ' Tha = 20 degrees, it is 6.8404.
        Wrhbd = Sqrt((Wib / 2) ^ 2 - ((Wrb) ^ 2))

        ' With beta = 0 this equals rlnb; a larger beta makes it larger.
        Zhb = rlnb / Cos(beta)

        x = (Wthb / 4 + Zhb / 2 + mnb * mn * Tan(Tha))


        Wyb = x * Cos(Tha)

        ' Tha must be in radians here, because it is subtracted from the ratio terms. Expanded,
        ' Wso = 2 * Wrb * Tan(Tha) + 2 * Wyb - 2 * Wrb * Tha.
        Wso = 2 * Wrb * ((Wrhbd / Wrb) + (Wyb / Wrb) - Tha)


        ' This adds ZA - 1 steps of the arc value to Wso and scales the sum by Cos(beta). For ZA =
        ' 3 that is two steps, and ZA = 1 gives Wso * Cos(beta) alone.
        Wscab = (与えられた円弧の基本曲線の半径 * (ZA - 1) + Wso) * Cos(beta)

        ' Wrhbd is overwritten with the hav2-side value. The Wib-side value is no longer needed
        ' once Wscab has been computed.
        Wrhbd = Sqrt(((hav2 / 2) ^ 2) - ((Wrd) ^ 2))

        Zhd = rlnd / Cos(beta)

        x = (Wthb / 4 + Zhd / 2 + mnc * mn * Tan(Tha))

        Wyb = x * Cos(Tha)

        Wsod = 2 * Wrd * ((Wrhbd / Wrd) + (Wyb / Wrd) - Tha)

        Wscad = (与えられた円弧の基本曲線の半径 * (Zb - 1) + Wsod) * Cos(beta)

        ' This scale sets the rounding below to six decimal places.
        ddZ = 1000000

        '切り捨て的な処理
        Dim tmp As Double = Wrb
        ' Int floors the value and the fraction test rounds only strictly above one half. For
        ' example, 18.7938524 scales to 18793852.4 and stays at 18.793852, while 18.7938526
        ' becomes 18.793853. An exact .5 rounds down.
        tmp *= ddZ
        Dim tmpi As Double = Int(tmp)
        If (tmp - tmpi) > 0.5 Then
            tmpi = tmpi + 1
        End If
        tmp = tmpi / ddZ
        Wrb = tmp
        '切り捨て的な処理
        tmp = Wrd
        ' This is the same six-decimal rounding, applied to Wrd.
        tmp *= ddZ
        tmpi = Int(tmp)
        If (tmp - tmpi) > 0.5 Then
            tmpi = tmpi + 1
        End If
        tmp = tmpi / ddZ
        Wrd = tmp
        '切り捨て的な処理
        tmp = Wscab
        ' This is the same six-decimal rounding, applied to Wscab, so the table shows the rounded
        ' span value.
        tmp *= ddZ
        tmpi = Int(tmp)
        If (tmp - tmpi) > 0.5 Then
            tmpi = tmpi + 1
        End If
        tmp = tmpi / ddZ
        Wscab = tmp
        '切り捨て的な処理
        tmp = Wscad
        ' This is the same six-decimal rounding, applied to Wscad.
        tmp *= ddZ
        tmpi = Int(tmp)
        If (tmp - tmpi) > 0.5 Then
            tmpi = tmpi + 1
        End If
        tmp = tmpi / ddZ
        Wscad = tmp


        ' This is a numeric comparison after implicit conversion, so "0" and "0.00" both give
        ' 標準. The text already passed CDbl in the mnb and mnc reads above, so it converts.
        If 設計基本諸元設計.Instance.TextBox16.Text = 0 Then
            Instance.TextBox12.Text = "標準"
        Else
            Instance.TextBox12.Text = "転位"
        End If
        If 設計基本諸元設計.Instance.TextBox15.Text = 0 Then
            Instance.TextBox32.Text = "標準"
        Else
            Instance.TextBox32.Text = "転位"
        End If

        'これ以降は各歯車仕様一覧表です．

        Instance.TextBox18.Text = mn
        Instance.TextBox20.Text = alphadeg
        Instance.TextBox58.Text = D
        Instance.TextBox1.Text = mav
        Instance.TextBox4.Text = betadeg
        ' These cells are blank when no hand was chosen.
        Instance.TextBox19.Text = Ma
        Instance.TextBox39.Text = Mb

        Instance.TextBox21.Text = Wib
        Instance.TextBox34.Text = hav2

        Instance.TextBox25.Text = Wobab
        Instance.TextBox11.Text = Wobac

        Instance.TextBox23.Text = Lcab1u


        Instance.TextBox7.Text = Wscab
        Instance.TextBox57.Text = Wscad

        ' Both shift products, mav and D appear a second time in another column, with the order of
        ' Wobab and Wobac swapped.
        Instance.TextBox9.Text = Wobac
        Instance.TextBox49.Text = Wobab
        Instance.TextBox33.Text = mav
        Instance.TextBox52.Text = D

        Instance.TextBox24.Text = Lcic0

        ' The diameters are doubled from the already rounded radii, so they carry at most six
        ' decimals.
        Instance.TextBox14.Text = 2 * Wrb
        Instance.TextBox100.Text = Wrb
        Instance.TextBox48.Text = 2 * Wrd
        Instance.TextBox114.Text = Wrd

        Instance.TextBox26.Text = rlnb
        Instance.TextBox46.Text = rlnd

        ' rlna and rlnc are only displayed; no calculation above uses them.
        Instance.TextBox108.Text = rlna
        Instance.TextBox109.Text = rlnc

        ' Each outside value adds 2 * mn * (1 + shift) to its base, e.g. 40 + 2 * 2 + 2 * 1 = 46
        ' with mn = 2 and mnb = 0.5.
        Db = Wib + mn * 2 + Wobab * 2
        Dd = hav2 + mn * 2 + Wobac * 2

        Instance.TextBox93.Text = Db
        Instance.TextBox92.Text = Dd


    End Sub
    Private Sub Panel143_Paint(sender As Object, e As PaintEventArgs) Handles Panel143.Paint

    End Sub
End Class
