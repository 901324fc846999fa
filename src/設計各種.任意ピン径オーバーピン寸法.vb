' When Button3 is clicked, computes a helical gear pair's measurement over pins from pin values
' the user enters. Basic gear data come from the 設計基本諸元設計 form's Instance, and gear 2's reference
' diameter is derived from the center distance. Each gear then gets an 8-pass narrowing grid
' search for the angle whose tooth-space expression best matches its pin value. The gear 1 search
' runs first because its final bestAngle and angleStep feed lines of the gear 2 search's first
' pass before being overwritten. Results are rounded to six decimals and written only when the
' search met its tolerance.
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        Dim mn, z1, z2, d1, d2, centerDist As Double
        Dim factor1a, factor1b, offset1, factor2a, factor2b, offset2 As Double
        Dim MX, MX1 As String
        Dim epsx, epsy, ro1, ro2, bb1, bb2 As Double
        Dim alphaDeg, tai As Double
        Dim kai As String
        Dim betDeg, bet As Double
        Dim db1, db2 As Double
        Dim angleMin, angleMax, Mmm, bestAngle, angleStep As Double
        Dim yVal, yBest, diff, minDiff, target1, target2 As Double
        Dim err1, err2, angle1, angle2, yBest1, yBest2 As Double
        Dim ok1, ok2 As Boolean
        Dim x3r, x4r, eta As Double
        Dim pi As Double = 3.14159265358979

        'はすば歯車基本諸元項目
        mn = 設計基本諸元設計.Instance.TextBox8.Text

        alphaDeg = 設計基本諸元設計.Instance.TextBox2.Text
        tai = alphaDeg * pi / 180

        z1 = 設計基本諸元設計.Instance.TextBox3.Text

        z2 = 設計基本諸元設計.Instance.TextBox19.Text

        betDeg = 設計基本諸元設計.Instance.TextBox6.Text
        bet = betDeg * pi / 180

        '基準円直径
        d1 = 設計基本諸元設計.Instance.TextBox7.Text * 2

        '加工中心距離
        centerDist = 設計基本諸元設計.Instance.TextBox4.Text

        ' Gear 2 takes whatever is left of the center distance after gear 1's radius, e.g.
        ' centerDist 100 and d1 80 give d2 = 2*(100-40) = 120.
        d2 = 2 * (centerDist - d1 / 2)

        factor1a = 設計基本諸元設計.Instance.TextBox16.Text
        factor1b = 設計基本諸元設計.Instance.TextBox14.Text
        factor2a = 設計基本諸元設計.Instance.TextBox15.Text
        factor2b = 設計基本諸元設計.Instance.TextBox13.Text
        offset1 = 設計基本諸元設計.Instance.TextBox9.Text
        offset2 = 設計基本諸元設計.Instance.TextBox12.Text

        ' Divides by cos³ of the helix angle, e.g. z1 = 20 at 15° gives 20/0.9012 ≈ 22.19.
        MX = z1 / (Math.Cos(bet) ^ 3)
        MX1 = z2 / (Math.Cos(bet) ^ 3)

        'トランスバース圧力角
        kai = Math.Atan(Math.Tan(tai) / Math.Cos(bet))

        Dim temp, B1 As Double

        '端面モジュール
        Dim mt As String = mn / Math.Cos(bet)

        ' Quarter of the angular pitch of that tooth count, e.g. 360/22.19/4 ≈ 4.056°, then
        ' converted to radians as ro1.
        epsx = 360 / MX / 4
        ro1 = epsx * (pi / 180)
        epsy = 360 / MX1 / 4
        ro2 = epsy * (pi / 180)

        db1 = d1 * Math.Cos(kai)
        db2 = d2 * Math.Cos(kai)

        bb1 = (mn * (factor1a + factor1b) * Math.Tan(kai) - offset1) * Math.Cos(kai) / (db1 / 2)
        bb2 = (mn * (factor2a + factor2b) * Math.Tan(kai) - offset2) * Math.Cos(kai) / (db2 / 2)

        Dim angleA As Double
        Dim angleB As Double

        ' Pass 1 scans ±mn/(db1·tan α) in 20 steps (mn 2, db1 75, α 20° gives ±0.0733 rad, step
        ' 0.00733). Each later pass spans ±the previous step around bestAngle and divides that
        ' span by 20. The step therefore shrinks tenfold per pass.
        For nn As Integer = 1 To 8

            angleMin = bestAngle - angleStep
            angleMax = bestAngle + angleStep

            Mmm = 20

            angleStep = (angleMax - angleMin) / Mmm

            If nn = 1 Then

                angleMin = -mn / (db1 * Math.Tan(tai))
                angleMax = mn / (db1 * Math.Tan(tai))
                Mmm = 20

                angleStep = (angleMax - angleMin) / Mmm

                ' Starting the best difference at d1 means only points closer than one reference
                ' diameter can be kept.
                minDiff = d1
            End If

            For angleA = angleMin To angleMax Step angleStep

                yVal = db1 * Math.Tan(kai + angleA + ro1) - db1 * Math.Tan(kai) - db1 * angleA - db1 * bb1

                target1 = Instance.TextBox150.Text

                diff = Math.Abs(yVal - target1)

                If diff < minDiff Then
                    minDiff = diff
                    bestAngle = angleA
                    yBest = yVal
                End If
            Next
        Next

        ' The tolerance scales with gear size, e.g. d1 = 80 allows a miss of 0.008, and a miss
        ' clears the gear 1 result box.
        If minDiff < 0.0001 * d1 Then
            err1 = minDiff
            angle1 = bestAngle
            yBest1 = yBest
            ok1 = True
        Else
            Instance.TextBox149.Text = ""
        End If

        ' Even tooth counts have pins diametrically opposite, so the cosine of the quarter-pitch
        ' angle is applied only for odd counts.
        If z1 / 2 - Int(z1 / 2) = 0 Then
            x3r = db1 / Math.Cos(kai + angle1 + ro1) + target1
        Else
            x3r = db1 / Math.Cos(kai + angle1 + ro1) * Math.Cos(ro1) + target1
        End If

        For nn2 As Integer = 1 To 8

            ' On the first pass these use gear 1's leftover values, and the nn2 = 1 block then
            ' replaces them.
            angleMin = bestAngle - angleStep
            angleMax = bestAngle + angleStep

            Mmm = 20

            angleStep = (angleMax - angleMin) / Mmm

            If nn2 = 1 Then

                ' The smaller base diameter gives the wider range: a gear 2 smaller than gear 1
                ' gets its own range, and a larger one keeps gear 1's wider one.
                angleMin = -mn / (Math.Min(db1, db2) * Math.Tan(tai))
                angleMax = mn / (Math.Min(db1, db2) * Math.Tan(tai))
                Mmm = 20

                angleStep = (angleMax - angleMin) / Mmm

                minDiff = d2
            End If

            For angleB = angleMin To angleMax Step angleStep

                yVal = db2 * Math.Tan(kai + angleB + ro2) - db2 * Math.Tan(kai) - db2 * angleB - db2 * bb2

                target2 = Instance.TextBox141.Text

                diff = Math.Abs(yVal - target2)

                If diff < minDiff Then
                    minDiff = diff
                    bestAngle = angleB
                    yBest = yVal
                End If
            Next
        Next

        ' A failed gear 2 search empties TextBox146 here, and the ok2 check further down keeps it
        ' empty.
        If minDiff < 0.0001 * d2 Then
            err2 = minDiff
            angle2 = bestAngle
            yBest2 = yBest
            ok2 = True
        Else
            Instance.TextBox146.Text = ""
        End If

        If z2 / 2 - Int(z2 / 2) = 0 Then
            x4r = db2 / Math.Cos(kai + angle2 + ro2) + target2
        Else
            x4r = db2 / Math.Cos(kai + angle2 + ro2) * Math.Cos(ro2) + target2
        End If

        '実数 x3r,x4r は以下の四捨五入の原則によるものである。
        eta = 1000000

        ' Rounds to six decimals, but an exact .5 remainder rounds down because the test is
        ' strictly greater, e.g. 12.3456786 becomes 12345678.6, then 12345679, then 12.345679.
        temp = x3r
        temp = temp * eta
        B1 = Int(temp)
        If temp - B1 > 0.5 Then B1 = B1 + 1
        temp = B1 / eta
        x3r = temp

        temp = x4r
        temp = temp * eta
        B1 = Int(temp)
        If temp - B1 > 0.5 Then B1 = B1 + 1
        temp = B1 / eta
        x4r = temp

        ' Writing only on success leaves a box cleared earlier empty instead of showing a value
        ' from an unconverged angle.
        If ok1 Then Instance.TextBox149.Text = x3r

        If ok2 Then Instance.TextBox146.Text = x4r

    End Sub

End Class
