' Reads a comma-separated tooth-surface data file and turns it into drawing calls on 図設計図.線画 and
' values shown on the settings forms. 設計図作図データ作成 forces some radio buttons on, runs
' 解析歯形修正.歯形修正コントロール, then puts back the five detail-settings buttons it saved. 設計図作図データ reads
' 修正歯面データ.txt row by row. Rows typed by their first field fill parameters and text boxes, and
' point rows are rotated and drawn as segments from the previous point. After reading, it derives
' a scale and, unless HomeDetailSettingsForm.RadioButton60 is checked, draws two mirrored arcs
' from the collected parameters. What gets drawn depends on shared radio-button state on 図設計図, so
' the order in which buttons are checked matters.
Imports System.Text
Imports System.IO

Partial Public Class 設計設計図
    Inherits Form

#Region "設計図作図データ作成"
    ''' <summary>
    ''' Runs tooth-profile correction with RadioButton29 and RadioButton56 forced on, then puts back
    ''' the five detail-settings buttons. Each 選択 flag starts at 0 and is set to -1 when its
    ''' button was checked. Only buttons that were checked before are re-checked; a button that was
    ''' unchecked is not cleared here.
    ''' </summary>
    Public Sub 設計図作図データ作成()

        Dim 潤滑状態選択 As Double
        Dim 潤滑状態Ｃ選択 As Double
        Dim 無潤滑状態選択 As Double
        Dim 歯面描画選択 As Double
        Dim 修正データ作成選択 As Double

        ' The states are read before anything is changed, because the forced checks further down
        ' would otherwise overwrite what the user had selected.
        If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then
            潤滑状態選択 = -1
        End If
        If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then
            潤滑状態Ｃ選択 = -1
        End If
        If HomeDetailSettings2Form.Instance.RadioButton29.Checked = True Then
            無潤滑状態選択 = -1
        End If
        If HomeDetailSettings2Form.Instance.RadioButton55.Checked = True Then
            歯面描画選択 = -1
        End If
        If HomeDetailSettings2Form.Instance.RadioButton56.Checked = True Then
            修正データ作成選択 = -1
        End If

        ホーム.Instance.RadioButton12.Checked = True
        ホーム.Instance.RadioButton33.Checked = True
        ' These two stay forced on while 歯形修正コントロール runs; if either shares a group with
        ' RadioButton30, 36 or 55, that button is unchecked by this and comes back only through
        ' the restore below.
        HomeDetailSettings2Form.Instance.RadioButton29.Checked = True
        HomeDetailSettings2Form.Instance.RadioButton56.Checked = True
        解析歯形修正.歯形修正コントロール()
        ホーム.Instance.RadioButton12.Checked = False
        ホーム.Instance.RadioButton42.Checked = True

        If 潤滑状態選択 = -1 Then
            HomeDetailSettings2Form.Instance.RadioButton30.Checked = True
        End If
        If 潤滑状態Ｃ選択 = -1 Then
            HomeDetailSettings2Form.Instance.RadioButton36.Checked = True
        End If
        ' RadioButton29 and RadioButton56 were left checked before the correction call, so
        ' re-checking them changes something only if that call or an earlier restore in this
        ' sequence cleared them.
        If 無潤滑状態選択 = -1 Then
            HomeDetailSettings2Form.Instance.RadioButton29.Checked = True
        End If
        If 歯面描画選択 = -1 Then
            HomeDetailSettings2Form.Instance.RadioButton55.Checked = True
        End If
        If 修正データ作成選択 = -1 Then
            HomeDetailSettings2Form.Instance.RadioButton56.Checked = True
        End If

    End Sub
#End Region

#Region "設計図作図データ"
    ''' <summary>
    ''' Fields 0 to 49 are copied from every row without a length check, so any row with fewer than
    ''' 50 fields throws IndexOutOfRangeException. The exception still closes the reader through
    ''' Finally. Field 0 is compared with numbers, so it must convert to Double.
    ''' </summary>
    Public Sub 設計図作図データ()

        ' Values taken from the 3.2, 4.1, 4.2 and 3.1 rows outlive the loop; a row kind that never
        ' appears leaves its values at 0, and a zero ds41 makes din zero and the arc radius a
        ' division by zero.
        Dim ds41, ds42 As Double
        Dim ds81, ds82, ds83, ds84, ds85, ds86 As Double
        Dim ds91, ds92, ds93, ds94, ds95, ds96 As Double
        Dim ds06, ds07, ds08, ds11, ds14, ds16, ds17, ds21, ds23, ds25 As Double
        Dim ds71, ds73, ds78 As Double
        ' The arc geometry after the loop takes prm13, prm14, sjz, ua, nc, ns and rb from the last
        ' 1.2 row read, since each such row overwrites them.
        Dim prm1, prm2, prm3, prm4, prm5, prm6, prm7, prm9, prm10, prm11 As Double
        Dim prm13, prm14, prm17, prm18, prm19, prm21, prm22, prm23, prm24, prm25 As Double
        Dim sjz, ua, nc, ns, rb As Double
        ' dd3 counts the point rows of the current run; separator rows reset it to 0 so the next
        ' point starts a new chain.
        Dim dd3 As Double
        Dim dx4_previous, dy4_previous, sr4_previous As Double

        Dim frmSpec As 設計諸元設計
        Dim frmDisplay As 設定表示設定 = 設定表示設定.Instance
        frmSpec = New 設計諸元設計

        Dim Path_01 As String
        Dim sjis As Encoding
        Dim sr As StreamReader
        Dim csvStr As String

        Dim ubt, dt01, dt05, dd6, rl2 As Double
        Dim alphan, alphah As Double
        Dim din, drm, dcn As Double
        Dim di1, db1, db2 As Double
        Dim dbase, ds101, db3 As Double
        Dim drl, dra, dr0, dm1, dm3 As Double
        Dim dc4x, dc4y, dc4s, dc4t, dc4u, dc4v As Double
        ' Segment ends are Single, so each coordinate passed to 線画 by the arc loops is narrowed to
        ' single precision before going back into a Double array.
        Dim dm71s, dm72s, dm73s, dm74s, dm75s, dm76s As Single
        Dim dth, dm91, dm96, dm97 As Double
        Dim dlin3(), dlin4() As Double

        Dim pai As Double = 3.14159265358979

        ' The file sits at a fixed place below the folder that GetExeAppPath returns and is
        ' decoded as Shift_JIS.
        Path_01 = GetExeAppPath() & "\System\各種データ\修正歯面データ.txt"
        sjis = Encoding.GetEncoding("Shift_JIS")

        ' The rotation angle stays as text and is converted at each use, so non-numeric text in
        ' TextBox12 throws on the first point row.
        csvStr = frmDisplay.TextBox12.Text
        ' The reader is opened before Try, so a missing file throws here with nothing yet to
        ' close.
        sr = New StreamReader(Path_01, sjis)
        Try
        'データ行列を読み込む
        Do While sr.Peek() > -1
            Dim line As String = sr.ReadLine

            'カンマで分割する
            Dim lines() As String = Split(line, ",")

            Dim cdp0, cdp1, cdp2, cdp3, cdp4, cdp5, cdp6, cdp7, cdp8, cdp9 As String
            Dim cdp10, cdp11, cdp12, cdp13, cdp14, cdp15, cdp16, cdp17, cdp18, cdp19 As String
            Dim cdp20, cdp21, cdp22, cdp23, cdp24, cdp25, cdp26, cdp27, cdp28, cdp29 As String
            Dim cdp30, cdp31, cdp32, cdp33, cdp34, cdp35, cdp36, cdp37, cdp38, cdp39 As String
            Dim cdp40, cdp41, cdp42, cdp43, cdp44, cdp45, cdp46, cdp47, cdp48, cdp49 As String
            Dim dx4, dy4, sr4 As String
            Dim di8 As Double
            Dim angleDeg1, angleRad1, angleDeg2, angleRad2, alphat As Double
            Dim dia, baseRadius, px, py As Double
            Dim fileName As String

            cdp0 = lines(0)
            cdp1 = lines(1)
            cdp2 = lines(2)
            cdp3 = lines(3)
            cdp4 = lines(4)
            cdp5 = lines(5)
            cdp6 = lines(6)
            cdp7 = lines(7)
            cdp8 = lines(8)
            cdp9 = lines(9)
            cdp10 = lines(10)
            cdp11 = lines(11)
            cdp12 = lines(12)
            cdp13 = lines(13)
            cdp14 = lines(14)
            cdp15 = lines(15)
            cdp16 = lines(16)
            cdp17 = lines(17)
            cdp18 = lines(18)
            cdp19 = lines(19)
            cdp20 = lines(20)
            cdp21 = lines(21)
            cdp22 = lines(22)
            cdp23 = lines(23)
            cdp24 = lines(24)
            cdp25 = lines(25)
            cdp26 = lines(26)
            cdp27 = lines(27)
            cdp28 = lines(28)
            cdp29 = lines(29)
            cdp30 = lines(30)
            cdp31 = lines(31)
            cdp32 = lines(32)
            cdp33 = lines(33)
            cdp34 = lines(34)
            cdp35 = lines(35)
            cdp36 = lines(36)
            cdp37 = lines(37)
            cdp38 = lines(38)
            cdp39 = lines(39)
            cdp40 = lines(40)
            cdp41 = lines(41)
            cdp42 = lines(42)
            cdp43 = lines(43)
            cdp44 = lines(44)
            cdp45 = lines(45)
            cdp46 = lines(46)
            cdp47 = lines(47)
            cdp48 = lines(48)
            cdp49 = lines(49)

            ' Comparing the String field with a Double converts the field, so "2.30" also matches.
            ' Rows of kinds 2.3 and 2.4 only set a button and then fall through to the tests below
            ' instead of jumping to LOOP_END.
            If cdp0 = 2.3 Then
                図設計図.Instance.RadioButton24.Checked = True
            End If

            If cdp0 = 1.2 Then
                cdp0 = lines(0)
                prm1 = lines(1)
                prm2 = lines(2)
                prm3 = lines(3)
                prm4 = lines(4)
                prm5 = lines(5)
                prm6 = lines(6)
                prm7 = lines(7)
                sjz = lines(8)
                prm9 = lines(9)
                prm10 = lines(10)
                prm11 = lines(11)
                ua = lines(12)
                prm13 = lines(13)
                prm14 = lines(14)
                nc = lines(15)
                ns = lines(16)
                prm17 = lines(17)
                prm18 = lines(18)
                prm19 = lines(19)
                rb = lines(20)
                prm21 = lines(21)
                prm22 = lines(22)
                prm23 = lines(23)
                prm24 = lines(24)
                prm25 = lines(25)
                GoTo LOOP_END
            End If

            ' The 3.1 row is read only at odd field positions from 5 to 33.
            If cdp0 = 3.1 Then
                ds17 = lines(5)
                ds71 = lines(7)
                ds11 = lines(9)
                ds21 = lines(11)
                ds06 = lines(13)
                ds73 = lines(17)
                ds16 = lines(19)
                ds23 = lines(21)
                ds08 = lines(23)
                ds78 = lines(27)
                ds14 = lines(29)
                ds25 = lines(31)
                ds07 = lines(33)

                dbase = 1000.0
                ' Both text boxes are taken in degrees, and alphat = |atan(tan(a1)/cos(a2))|. For
                ' a1 = 20 and a2 = 0 this gives 20°, and a TextBox7 of 50 gives a base radius of
                ' 50·cos 20° = 46.98463.
                angleDeg1 = 設計基本諸元設計.Instance.TextBox2.Text
                angleRad1 = angleDeg1 * pai / 180.0
                angleDeg2 = 設計基本諸元設計.Instance.TextBox6.Text
                angleRad2 = angleDeg2 * pai / 180.0
                alphat = Math.Atan(Math.Tan(angleRad1) / Math.Cos(angleRad2))
                alphat = Math.Abs(alphat)
                dia = 設計基本諸元設計.Instance.TextBox7.Text * 2.0
                baseRadius = dia / 2.0 * Math.Cos(alphat)
                ' px and py use ds21, ds17 and ds06 before they are rounded, and ds11 goes
                ' straight into Cos and Sin as radians.
                px = ds21 - ds17 * Math.Cos(ds11)
                py = ds06 + ds17 * Math.Sin(ds11)

                ' Rounding to three decimals scales by 1000, floors with Int and adds 1 only when
                ' the remainder exceeds 0.5. So 46.98463 becomes 46984.63, then 46984 + 1, giving
                ' 46.985; a remainder of exactly 0.5 is not rounded up.
                ds101 = baseRadius
                ds101 = ds101 * dbase
                db3 = Int(ds101)
                If ds101 - db3 > 0.5 Then db3 = db3 + 1
                ds101 = db3 / dbase
                baseRadius = ds101

                ds101 = ds71
                ds101 = ds101 * dbase
                db3 = Int(ds101)
                If ds101 - db3 > 0.5 Then db3 = db3 + 1
                ds101 = db3 / dbase
                ds71 = ds101

                ds101 = ds17
                ds101 = ds101 * dbase
                db3 = Int(ds101)
                If ds101 - db3 > 0.5 Then db3 = db3 + 1
                ds101 = db3 / dbase
                ds17 = ds101

                ds101 = ds21
                ds101 = ds101 * dbase
                db3 = Int(ds101)
                If ds101 - db3 > 0.5 Then db3 = db3 + 1
                ds101 = db3 / dbase
                ds21 = ds101

                ds101 = ds06
                ds101 = ds101 * dbase
                db3 = Int(ds101)
                If ds101 - db3 > 0.5 Then db3 = db3 + 1
                ds101 = db3 / dbase
                ds06 = ds101

                ds101 = px
                ds101 = ds101 * dbase
                db3 = Int(ds101)
                If ds101 - db3 > 0.5 Then db3 = db3 + 1
                ds101 = db3 / dbase
                px = ds101

                ds101 = py
                ds101 = ds101 * dbase
                db3 = Int(ds101)
                If ds101 - db3 > 0.5 Then db3 = db3 + 1
                ds101 = db3 / dbase
                py = ds101

                fileName = Path.GetFileName(Path_01)
                ' Assigning a Double to Text formats it with the current culture.
                HomeDetailSettingsForm.Instance.TextBox99.Text = ds71
                HomeDetailSettingsForm.Instance.TextBox100.Text = baseRadius
                HomeDetailSettingsForm.Instance.TextBox97.Text = ds17
                HomeDetailSettingsForm.Instance.TextBox102.Text = ds21
                HomeDetailSettingsForm.Instance.TextBox101.Text = ds06
                HomeDetailSettingsForm.Instance.TextBox98.Text = px
                HomeDetailSettingsForm.Instance.TextBox96.Text = py
                GoTo LOOP_END
            End If

            If cdp0 = 2.4 Then
                図設計図.Instance.RadioButton21.Checked = True
            End If

            ' The 4.1 row is read at even positions 8 to 18. After the loop, ubt = ds85 − ds82,
            ' and ds82, ds83, ds85 and ds86 give the ends of the last segment.
            If cdp0 = 4.1 Then
                ds81 = lines(8)
                ds82 = lines(10)
                ds83 = lines(12)
                ds84 = lines(14)
                ds85 = lines(16)
                ds86 = lines(18)
                GoTo LOOP_END
            End If
            If cdp0 = 4.2 Then
                ds91 = lines(8)
                ds92 = lines(10)
                ds93 = lines(12)
                ds94 = lines(14)
                ds95 = lines(16)
                ds96 = lines(18)
                GoTo LOOP_END
            End If
            ' ds41 and ds42 both zero select HomeDetailSettings2Form.RadioButton60, and anything
            ' else selects RadioButton59; the skip tests below read RadioButton60 on
            ' HomeDetailSettingsForm.
            If cdp0 = 3.2 Then
                ds41 = lines(4)
                ds42 = lines(5)
                If ds41 = 0 And ds42 = 0 Then
                    HomeDetailSettings2Form.Instance.RadioButton60.Checked = True
                Else
                    HomeDetailSettings2Form.Instance.RadioButton59.Checked = True
                End If
                HomeDetailSettingsForm.Instance.TextBox44.Text = ds41
                HomeDetailSettingsForm.Instance.TextBox38.Text = ds42
                GoTo LOOP_END
            End If

            ' 1.3 rows, and rows whose first field is 0, end the current run by resetting dd3, so
            ' the next point does not join the previous one.
            If cdp0 = 1.2 Or cdp0 = 1.3 Then
                dd3 = 0
                GoTo LOOP_END
            End If
            If cdp0 = 0 Then
                dd3 = 0
                GoTo LOOP_END
            End If
            ' Field 2 equal to 0 or 2 also marks a separator row.
            If cdp2 = 0 Then
                dd3 = 0
                GoTo LOOP_END
            End If

            If cdp2 = 2 Then
                dd3 = 0
                GoTo LOOP_END
            End If

            ' A 9 in field 2 stops the reading; later rows are ignored, and Finally still closes
            ' the reader.
            If cdp2 = 9 Then
                Exit Do
            End If

            dd3 = dd3 + 1
            di8 = 0

            ' Rotates (cdp8, cdp10) clockwise by the TextBox12 angle, in degrees as elsewhere
            ' (表示設定, 歯面線). For example, an angle of 90 maps (1, 0) to (0, -1).
            dx4 = cdp8 * Math.Cos(pai * csvStr / 180) + cdp10 * Math.Sin(pai * csvStr / 180)
            dy4 = -cdp8 * Math.Sin(pai * csvStr / 180) + cdp10 * Math.Cos(pai * csvStr / 180)
            ' Field 12 passes through unrotated, so the rotation acts only in the plane of fields
            ' 8 and 10.
            sr4 = cdp12

            ' On the first point of a run the previous point is set equal to it, so the first
            ' segment has zero length rather than reaching back to the last run.
            If dd3 = 1 Then
                dx4_previous = dx4
                dy4_previous = dy4
                sr4_previous = sr4
            End If

            ' HomeDetailSettingsForm.RadioButton51 suppresses the first drawing of every point.
            If HomeDetailSettingsForm.Instance.RadioButton51.Checked = True Then
                GoTo LOOP_END3
            End If

            図設計図.Instance.RadioButton45.Checked = True
            ' RadioButton24 is checked by a 2.3 row, or left checked by the code after the loop
            ' from an earlier run of this method.
            If 図設計図.Instance.RadioButton24.Checked = True Then
                ' Dim dlin1(30) gives 31 slots, 0 to 30: slots 0–2 hold the current point, slots
                ' 3–5 the previous point, and slots not set stay 0.
                Dim dlin1(30) As Double
                dlin1(0) = dx4
                dlin1(1) = dy4
                dlin1(2) = sr4
                dlin1(3) = dx4_previous
                dlin1(4) = dy4_previous
                dlin1(5) = sr4_previous
                dlin1(7) = di8
                dlin1(8) = 1.0
                dlin1(19) = 1.0
                図設計図.Instance.線画(dlin1)
            End If
            図設計図.Instance.RadioButton41.Checked = True

LOOP_END3:
            If HomeDetailSettingsForm.Instance.RadioButton60.Checked = True Then
                GoTo LOOP_END4
            End If

            図設計図.Instance.RadioButton46.Checked = True
            If 図設計図.Instance.RadioButton21.Checked = True Then
                ' Unlike dlin1 and the arc arrays, dlin2 leaves slot 19 at 0.
                Dim dlin2(30) As Double
                dlin2(0) = dx4
                dlin2(1) = dy4
                dlin2(2) = sr4
                dlin2(3) = dx4_previous
                dlin2(4) = dy4_previous
                dlin2(5) = sr4_previous
                dlin2(7) = di8
                dlin2(8) = 1.0

                図設計図.Instance.線画(dlin2)
            End If
            図設計図.Instance.RadioButton41.Checked = True

LOOP_END4:
            ' The previous point advances even when both drawings were skipped, so the chain of
            ' segments stays continuous.
            dx4_previous = dx4
            dy4_previous = dy4
            sr4_previous = sr4

LOOP_END:
        Loop
        Finally
            ' Close sits in Finally, so it runs after a normal end, after Exit Do and after an
            ' exception.
            sr.Close()
        End Try
        図設計図.Instance.PictureBox39.Refresh()

        図設計図.Instance.RadioButton45.Checked = True
        図設計図.Instance.RadioButton24.Checked = True

        ' If RadioButton17 is checked, each matching branch below overwrites db2 and the last
        ' match wins. The RadioButton45 and RadioButton24 branch squares TextBox99, so 2 gives 4.
        db2 = 図設計図.Instance.TextBox99.Text
        ' db1 keeps the TextBox99 value so that each RadioButton17 branch multiplies it by a
        ' second factor.
        db1 = db2
        If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then
            If 図設計図.Instance.RadioButton41.Checked = True Then
                di1 = 図設計図.Instance.TextBox102.Text
                db2 = di1 * db1
            End If

            If (図設計図.Instance.RadioButton45.Checked = True AndAlso 図設計図.Instance.RadioButton24.Checked = True) Then
                di1 = 図設計図.Instance.TextBox99.Text
                db2 = di1 * db1
            End If

            If (図設計図.Instance.RadioButton45.Checked = True AndAlso 図設計図.Instance.RadioButton21.Checked = True) Then
                di1 = 図設計図.Instance.TextBox103.Text
                db2 = di1 * db1
            End If

        End If
        ' These scale inversely with db2. With db2 = 2, drl = 20 and dra = 60·20/8/2 = 75; a db2
        ' of 0 gives Infinity, because Double division does not throw.
        drl = 40.0 / db2
        dra = 60.0 * drl / 8.0 / db2
        dr0 = 5.0 / db2
        dm1 = 5.0 / db2
        dm3 = 6.0 / db2

        ' This is the same px/py formula as for the 3.1 row, but applied to the rounded ds21, ds17
        ' and ds06.
        dm71s = ds21 - ds17 * Math.Cos(ds11)
        dm72s = ds06 + ds17 * Math.Sin(ds11)
        dm73s = 0.0
        dm74s = ds25
        dm75s = ds07
        dm76s = 0.0

        If HomeDetailSettingsForm.Instance.RadioButton60.Checked = True Then
            GoTo DXF_END
        End If

        図設計図.Instance.RadioButton46.Checked = True
        図設計図.Instance.RadioButton21.Checked = True

        ' alphah = π/2 − atan(2π·ua·cot(sjz)/(π·2(ua + nc(1 + rb)))). With sjz = 45, ua = 10, nc =
        ' 1 and rb = 0, the ratio is 20/22 = 0.909, so alphah = 1.5708 − 0.7378 = 0.833 rad.
        alphan = sjz * (pai / 180.0)
        dt05 = 2.0 * pai * ua * Math.Tan(pai / 2.0 - alphan)
        dd6 = 2.0 * (ua + nc * (1.0 + rb))
        alphah = pai / 2.0 - Math.Atan(dt05 / (pai * dd6))
        ' A negative alphah mirrors both arcs and the offset segments.
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            alphah = -alphah
        End If

        dt01 = ns / Math.Cos(alphah)
        ubt = ds85 - ds82

        din = ds41 * Math.Cos(alphah)
        drm = din * Math.Sin(alphah)
        dcn = din * Math.Cos(alphah)
        ' VB's ^ binds tighter than unary minus, so rl2 = (din² + (dt01/2)²)/(2·din): the radius
        ' of a circle through a chord of length dt01 with sagitta din. din = 1 and dt01 = 4 give
        ' 2.5.
        rl2 = -(-din ^ 2.0 - (dt01 / 2.0) ^ 2.0) / (2.0 * din)

        ' At dth = π − alphah the arc point equals (dc4y, dc4u), so that point is the arc's
        ' midpoint and the centre (dc4t, dc4v) lies rl2 away from it.
        dc4x = 0.0
        dc4y = prm13 - (dcn + (ubt / 2.0 - ds41))
        dc4u = prm14 + din * Math.Sin(alphah)
        dc4s = 0.0
        dc4t = dc4y + rl2 * Math.Cos(alphah)
        dc4v = dc4u - rl2 * Math.Sin(alphah)

        dm71s = dc4x
        dm72s = dc4y
        dm73s = dc4u
        dm74s = dc4s
        dm75s = dc4t
        dm76s = dc4v

        ' The same rounding at two decimals: 1.2345 becomes 123.45, the floor is 123 and the
        ' remainder 0.45 is not above 0.5, so the result is 1.23.
        dbase = 100.0
        ds101 = ds17
        ds101 = ds101 * dbase
        db3 = Int(ds101)
        If ds101 - db3 > 0.5 Then db3 = db3 + 1
        ds101 = db3 / dbase
        ds17 = ds101

        ' For any nonzero din, din² + (dt01/2)² ≥ 2·|din|·|dt01/2|, so the Asin argument stays
        ' within ±1. The arc spans ±asin around π − alphah; with rl2 = 2.5 and dt01 = 4 that is
        ' ±0.9273 rad.
        dm96 = pai / 2.0 + (pai / 2.0 - alphah) - Math.Asin(dt01 / (2.0 * rl2))
        dm97 = pai / 2.0 + (pai / 2.0 - alphah) + Math.Asin(dt01 / (2.0 * rl2))
        dm91 = 0.001

        ' The loop draws chords of 0.001 rad each, about 1854 for ±0.9273 rad. Stopping at dm97 −
        ' dm91 keeps the last chord from passing dm97, and NaN bounds make the loop run zero
        ' times.
        For dth = dm96 To dm97 - dm91 Step dm91
            dm71s = dc4s
            dm72s = dc4t + rl2 * Math.Cos(dth)
            dm73s = dc4v + rl2 * Math.Sin(dth)
            dm74s = dc4s
            dm75s = dc4t + rl2 * Math.Cos(dth + dm91)
            dm76s = dc4v + rl2 * Math.Sin(dth + dm91)

            ' ReDim gives a fresh zero-filled array for each chord, so no slot is carried over
            ' from the last chord.
            ReDim dlin3(30)
            dlin3(0) = dm71s
            dlin3(1) = dm72s
            dlin3(2) = dm73s
            dlin3(3) = dm74s
            dlin3(4) = dm75s
            dlin3(5) = dm76s
            dlin3(7) = 0
            dlin3(8) = 1.0
            dlin3(19) = 1.0
            図設計図.Instance.線画(dlin3)
        Next

        ' A segment of length 3 from (ds92, ds93) along (sin alphah, cos alphah).
        dm71s = 0
        dm72s = ds92
        dm73s = ds93
        dm74s = dm71s
        dm75s = dm72s + 3.0 * Math.Sin(alphah)
        dm76s = dm73s + 3.0 * Math.Cos(alphah)

        ' The offsets from (prm13, prm14) change sign, so this arc is the first one mirrored
        ' through that point; at dth = 2π − alphah its point again equals (dc4y, dc4u).
        dc4x = 0.0
        dc4y = prm13 + (dcn + (ubt / 2.0 - ds41))
        dc4u = prm14 - din * Math.Sin(alphah)
        dc4s = 0.0
        dc4t = dc4y - rl2 * Math.Cos(alphah)
        dc4v = dc4u + rl2 * Math.Sin(alphah)

        dm71s = dc4x
        dm72s = dc4y
        dm73s = dc4u
        dm74s = dc4s
        dm75s = dc4t
        dm76s = dc4v

        dbase = 100.0
        ds101 = ds17
        ds101 = ds101 * dbase
        db3 = Int(ds101)
        If ds101 - db3 > 0.5 Then db3 = db3 + 1
        ds101 = db3 / dbase
        ds17 = ds101

        ' Adding π turns the angle range to match the reversed centre offset.
        dm96 = pai / 2.0 + (pai / 2.0 - alphah) - Math.Asin(dt01 / (2.0 * rl2)) + pai
        dm97 = pai / 2.0 + (pai / 2.0 - alphah) + Math.Asin(dt01 / (2.0 * rl2)) + pai
        dm91 = 0.001

        For dth = dm96 To dm97 - dm91 Step dm91
            dm71s = dc4s
            dm72s = dc4t + rl2 * Math.Cos(dth)
            dm73s = dc4v + rl2 * Math.Sin(dth)
            dm74s = dc4s
            dm75s = dc4t + rl2 * Math.Cos(dth + dm91)
            dm76s = dc4v + rl2 * Math.Sin(dth + dm91)

            ReDim dlin4(30)
            dlin4(0) = dm71s
            dlin4(1) = dm72s
            dlin4(2) = dm73s
            dlin4(3) = dm74s
            dlin4(4) = dm75s
            dlin4(5) = dm76s
            dlin4(7) = 0
            dlin4(8) = 1.0
            dlin4(19) = 1.0
            図設計図.Instance.線画(dlin4)
        Next

        ' A segment of length 2 from (ds95, ds96) along the same direction as before.
        dm71s = 0
        dm72s = ds95
        dm73s = ds96
        dm74s = dm71s
        dm75s = dm72s + 2.0 * Math.Sin(alphah)
        dm76s = dm73s + 2.0 * Math.Cos(alphah)

        ' Both ends share one second coordinate. The segment starts 1 past the end of the length-2
        ' segment and ends ds41 + 1 short of it, so ds41 = 3 gives length 5.
        dm71s = 0
        dm72s = ds95 + 2.0 * Math.Sin(alphah) + 1.0
        dm73s = ds96 + 2.0 * Math.Cos(alphah)
        dm74s = dm71s
        dm75s = ds95 + 2.0 * Math.Sin(alphah) - ds41 - 1.0
        dm76s = ds96 + 2.0 * Math.Cos(alphah)

        ' The span between the 4.2 row's two points, with each end pulled inward by ds41.
        dm71s = 0
        dm72s = ds92 + ds41
        dm73s = ds93
        dm74s = dm71s
        dm75s = ds95 - ds41
        dm76s = ds96

        ' The same inset span, built from the 4.1 row's points.
        dm71s = 0
        dm72s = ds82 + ds41
        dm73s = ds83
        dm74s = dm71s
        dm75s = ds85 - ds41
        dm76s = ds86

' Reached directly when HomeDetailSettingsForm.RadioButton60 is checked, which skips all arc
' geometry.
DXF_END:
    End Sub
#End Region

End Class
