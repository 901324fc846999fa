Partial Public Class HomeDetailSettingsForm
    Inherits Form

    ''' <summary>
    ''' Swaps the roles of the two mating gears. The basic specification screen is swapped and
    ''' recomputed first, then the paired values and option choices on this form and on
    ''' HomeDetailSettings2Form are mirrored.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Each of these is a Double, so every TextBox read goes through an implicit
        ' String-to-Double conversion and every write-back through Double-to-String. A value typed
        ' as "20.0" is therefore written back as "20".
        Dim Pi, 歯数1, 歯数2, 軸間距離, D歯数, バックラッシュ1, b, c, d, e1, 歯幅2, 歯幅1, 歯直角モジュール, i, j, 設計基準点, l, m, n, o, p, ねじれ角, r, 歯直角圧力角, t, 軸角, 軸角組立誤差1, 軸間組立誤差1, 軸間組立誤差2, 回転比, バックラッシュ2, za, 転位係数1, 転位係数2, 軸間加工誤差係数1, 軸間加工誤差係数2, 軸角組立誤差2, AA, BA, AB, BB As Double
        ' Pi is used only inside the factor Pi / 180, about 0.01745, which turns each degree value
        ' in this method into radians.
        Pi = 3.14159265358979
        ' Every basic-screen value is read before any is written. Text that is empty or not
        ' numeric in the current culture raises InvalidCastException here, and the basic screen is
        ' left unchanged.
        軸角 = 設計基本諸元設計.Instance.TextBox1.Text
        ' Converts degrees to radians, so 20 degrees becomes about 0.349.
        t = 軸角 * (Pi / 180)
        歯直角圧力角 = 設計基本諸元設計.Instance.TextBox2.Text
        ' This is the same degrees-to-radians scaling as the axis angle, so a normal pressure
        ' angle of 14.5 gives about 0.2531.
        r = 歯直角圧力角 * (Pi / 180)
        歯数1 = 設計基本諸元設計.Instance.TextBox3.Text
        歯数2 = 設計基本諸元設計.Instance.TextBox19.Text
        軸間距離 = 設計基本諸元設計.Instance.TextBox4.Text
        回転比 = 歯数2 / 歯数1
        D歯数 = 0
        ねじれ角 = 設計基本諸元設計.Instance.TextBox6.Text
        ' This is the helix angle in radians, so 30 degrees gives about 0.5236.
        p = ねじれ角 * (Pi / 180)
        ' o and m are set to 0 directly, so n and l, their radian forms, are also 0 whatever the
        ' screens hold.
        o = 0
        n = o * (Pi / 180)
        m = 0
        l = m * (Pi / 180)
        設計基準点 = 設計基本諸元設計.Instance.TextBox7.Text
        ' No text box supplies j and i; both are constant zeros here.
        j = 0
        i = 0
        歯直角モジュール = 設計基本諸元設計.Instance.TextBox8.Text
        歯幅1 = 設計基本諸元設計.Instance.TextBox11.Text
        歯幅2 = 設計基本諸元設計.Instance.TextBox10.Text
        ' e1 and c copy TextBox8 as it is, while d and b take 1.25 times it. With TextBox8 = 3, e1
        ' and c are 3 and d and b are 3.75.
        e1 = 歯直角モジュール
        ' 1.25 times TextBox8, so 2 becomes 2.5.
        d = 1.25 * 歯直角モジュール
        c = 歯直角モジュール
        b = 1.25 * 歯直角モジュール
        バックラッシュ1 = 設計基本諸元設計.Instance.TextBox9.Text
        バックラッシュ2 = 設計基本諸元設計.Instance.TextBox12.Text
        転位係数1 = 設計基本諸元設計.Instance.TextBox16.Text
        転位係数2 = 設計基本諸元設計.Instance.TextBox15.Text
        軸間加工誤差係数1 = 設計基本諸元設計.Instance.TextBox14.Text
        軸間加工誤差係数2 = 設計基本諸元設計.Instance.TextBox13.Text
        軸間組立誤差1 = 設計基本諸元設計.Instance.TextBox18.Text
        軸間組立誤差2 = 設計基本諸元設計.Instance.TextBox17.Text
        軸角組立誤差1 = 設計基本諸元設計.Instance.TextBox46.Text
        ' za and AA are the two axis-angle assembly errors in radians, so 0.05 degrees gives about
        ' 0.000873.
        za = 軸角組立誤差1 * (Pi / 180)
        軸角組立誤差2 = 設計基本諸元設計.Instance.TextBox44.Text
        AA = 軸角組立誤差2 * (Pi / 180)
        回転比 = 1 / 回転比
        ' These steps round the ratio to three decimals, because AB = 1000 scales it before
        ' truncating. Int floors, so negative values round toward the lower integer before the
        ' adjustment.
        AB = 1000
        BA = 回転比
        BA = BA * AB
        ' At this point 回転比 is the old first-gear count over the old second-gear count. With 17
        ' and 23 teeth BA is 739.13 and Int gives 739. A fraction of 0.13 fails the test, so the
        ' result is 0.739. A negative -666.67 floors to -667, leaving 0.33 and giving -0.667.
        BB = Int(BA)
        ' The half-way case rounds down because the test is strictly greater than 0.5. For
        ' example, 1/16 = 0.0625 gives 62.5, which stays at 62 and yields 0.062, while 20/30 gives
        ' 666.67, which becomes 667 and yields 0.667.
        If BA - BB > 0.5 Then
            ' A second-gear count of 0 (with a nonzero first) makes 回転比 Infinity after the
            ' inversion. Int keeps Infinity, Infinity minus Infinity is NaN, this test fails, and
            ' Infinity reaches TextBox5.
            BB = BB + 1
        End If
        ' Dividing by AB restores the scale, so 739 becomes 0.739. In the swapped screen this
        ' value equals the new TextBox19 count over the new TextBox3 count, the same orientation
        ' the first division used on the old boxes. The writes that follow turn TextBox7 into
        ' TextBox4 minus TextBox7. A center distance of 50 with a reference of 20 gives 30, and a
        ' second swap returns 20.
        BA = BB / AB
        回転比 = BA
        設計基本諸元設計.Instance.TextBox3.Text = 歯数2
        設計基本諸元設計.Instance.TextBox19.Text = 歯数1
        設計基本諸元設計.Instance.TextBox5.Text = 回転比
        設計基本諸元設計.Instance.TextBox7.Text = 軸間距離 - 設計基準点
        設計基本諸元設計.Instance.TextBox11.Text = 歯幅2
        設計基本諸元設計.Instance.TextBox10.Text = 歯幅1
        設計基本諸元設計.Instance.TextBox9.Text = バックラッシュ2
        設計基本諸元設計.Instance.TextBox12.Text = バックラッシュ1
        設計基本諸元設計.Instance.TextBox16.Text = 転位係数2
        設計基本諸元設計.Instance.TextBox15.Text = 転位係数1
        設計基本諸元設計.Instance.TextBox14.Text = 軸間加工誤差係数2
        設計基本諸元設計.Instance.TextBox13.Text = 軸間加工誤差係数1
        設計基本諸元設計.Instance.TextBox18.Text = 軸間組立誤差2
        設計基本諸元設計.Instance.TextBox17.Text = 軸間組立誤差1
        設計基本諸元設計.Instance.TextBox46.Text = 軸角組立誤差2
        設計基本諸元設計.Instance.TextBox44.Text = 軸角組立誤差1
        ' This is called only after every swapped basic field, including the rounded ratio, has
        ' been written. Anything it reads from that screen therefore sees the swapped set.
        Call 設計基本諸元設計.Instance.基本諸元設計確定コントロール()
        ' These four boxes, and TextBox103 and TextBox110 below, are captured before 米印入力 runs and
        ' written back after it. Whatever that call does to them, the first four end up unchanged
        ' and the last two end up exchanged.
        Dim 品名,品番,設計者,日付 As String

        品名 = Instance.TextBox88.Text
        品番 = Instance.TextBox90.Text
        設計者 = Instance.TextBox94.Text
        日付 = Instance.TextBox91.Text


        ' Held as Strings, these two carry any text, an empty box included, without the numeric
        ' conversion that the Double locals below need.
        Dim データ名2 As String
        Dim データ名1 As String
        データ名1 = Instance.TextBox103.Text
        データ名2 = Instance.TextBox110.Text
        ' Flips the choice on 設定歯車設定: if RadioButton56 is unchecked it is checked, otherwise
        ' RadioButton55 is checked. This runs before anything on this form is captured.
        If 設定歯車設定.Instance.RadioButton56.Checked = False Then
            設定歯車設定.Instance.RadioButton56.Checked = True
        ElseIf 設定歯車設定.Instance.RadioButton56.Checked = True Then
            設定歯車設定.Instance.RadioButton55.Checked = True
        End If
        ' All paired values on this form are read into locals before any is written. Writing one
        ' box of a pair first would otherwise destroy its partner's value before it was read.
        Dim またぎ歯厚1,またぎ歯厚2,またぎ歯厚上公差1,またぎ歯厚下公差1,またぎ歯厚上公差2,またぎ歯厚下公差2,またぎ歯数1,またぎ歯数2 As Double

        またぎ歯厚1 = Instance.TextBox7.Text
        またぎ歯厚2 = Instance.TextBox57.Text
        またぎ歯厚上公差1 = Instance.TextBox54.Text
        またぎ歯厚下公差1 = Instance.TextBox10.Text
        またぎ歯厚上公差2 = Instance.TextBox40.Text
        またぎ歯厚下公差2 = Instance.TextBox41.Text
        またぎ歯数1 = Instance.TextBox30.Text
        またぎ歯数2 = Instance.TextBox56.Text
        ' String locals keep the box text exactly as typed, and blank text is allowed.
        Dim 仕上方法1 As String
        Dim 仕上方法2 As String
        仕上方法1 = Instance.TextBox27.Text
        仕上方法2 = Instance.TextBox53.Text
        ' From here on, a failed Double conversion stops the method after the basic screen and the
        ' 設定歯車設定 choice have already been swapped and 基本諸元設計確定コントロール has run. At that point
        ' nothing on this form has been written yet.
        Dim 精度1,精度2 As Double

        精度1 = Instance.TextBox3.Text
        精度2 = Instance.TextBox55.Text
        ' Material, heat treatment, case depth and surface hardness are kept as Strings, so
        ' non-numeric entries are allowed and pass through unchanged.
        Dim 材料1,材料2,熱処理1,熱処理2,有効硬化層深さ1,有効硬化層深さ2,表面硬さ1,表面硬さ2 As String

        材料1 = Instance.TextBox17.Text
        材料2 = Instance.TextBox51.Text
        熱処理1 = Instance.TextBox16.Text
        熱処理2 = Instance.TextBox50.Text
        有効硬化層深さ1 = Instance.TextBox35.Text
        有効硬化層深さ2 = Instance.TextBox42.Text
        表面硬さ1 = Instance.TextBox13.Text
        表面硬さ2 = Instance.TextBox47.Text
        ' Each cylinder set has a size with an upper and a lower tolerance. The a set is
        ' TextBox124, 126 and 127 on one side and TextBox136, 134 and 135 on the other, and each
        ' triple moves whole onto its partner.
        Dim 円筒寸法a1,円筒公差上a1,円筒公差下a1,円筒寸法a2,円筒公差上a2,円筒公差下a2,キ円筒寸法a1,キ円筒公差上a1,キ円筒公差下a1,キ円筒寸法a2,キ円筒公差上a2,キ円筒公差下a2 As Double

        円筒寸法a1 = Instance.TextBox124.Text
        円筒公差上a1 = Instance.TextBox126.Text
        円筒公差下a1 = Instance.TextBox127.Text
        円筒寸法a2 = Instance.TextBox136.Text
        円筒公差上a2 = Instance.TextBox134.Text
        円筒公差下a2 = Instance.TextBox135.Text
        キ円筒寸法a1 = Instance.TextBox152.Text
        キ円筒公差上a1 = Instance.TextBox137.Text
        キ円筒公差下a1 = Instance.TextBox138.Text
        キ円筒寸法a2 = Instance.TextBox133.Text
        キ円筒公差上a2 = Instance.TextBox144.Text
        キ円筒公差下a2 = Instance.TextBox145.Text
        ' The b and c sets use the same triple layout: TextBox151, 146 and 147 pair with 132, 153
        ' and 154, and TextBox150, 148 and 149 pair with 131, 155 and 156.
        Dim キ円筒寸法b1,キ円筒公差上b1,キ円筒公差下b1,キ円筒寸法b2,キ円筒公差上b2,キ円筒公差下b2,キ円筒寸法c1,キ円筒公差上c1,キ円筒公差下c1,キ円筒寸法c2,キ円筒公差上c2 As Double

        キ円筒寸法b1 = Instance.TextBox151.Text
        キ円筒公差上b1 = Instance.TextBox146.Text
        キ円筒公差下b1 = Instance.TextBox147.Text
        キ円筒寸法b2 = Instance.TextBox132.Text
        キ円筒公差上b2 = Instance.TextBox153.Text
        キ円筒公差下b2 = Instance.TextBox154.Text
        キ円筒寸法c1 = Instance.TextBox150.Text
        キ円筒公差上c1 = Instance.TextBox148.Text
        キ円筒公差下c1 = Instance.TextBox149.Text
        キ円筒寸法c2 = Instance.TextBox131.Text
        キ円筒公差上c2 = Instance.TextBox155.Text
        Dim キ円筒公差下c2 As Double
        キ円筒公差下c2 = Instance.TextBox156.Text
        ' For outside diameter tolerances, TextBox2 and TextBox5 form the first set and TextBox28
        ' and TextBox6 the second. The restore writes each value onto the box in the same position
        ' of the other set.
        Dim 外径上公差2,外径下公差1,外径下公差2,外径上公差1 As Double

        外径上公差1 = Instance.TextBox2.Text
        外径下公差1 = Instance.TextBox5.Text
        外径上公差2 = Instance.TextBox28.Text
        外径下公差2 = Instance.TextBox6.Text
        ' The corner choice is captured as three flags per gear, from RadioButton11, 72 and 71 for
        ' the first and from RadioButton15, 22 and 19 for the second.
        Dim コーナー無_歯車1,コーナー無_歯車2 As String
        Dim コーナーC_歯車2,コーナーR_歯車2 As Double
        Dim コーナーC_歯車1 As Double
        Dim コーナーR_歯車1 As Double
        ' Flags held in String locals store "True" or "False", and flags held in Double locals
        ' store -1 or 0, the numeric value of True. The restore block tests each flag in the same
        ' form it was saved in.
        If Instance.RadioButton11.Checked Then
            コーナー無_歯車1 = True
        Else
            コーナー無_歯車1 = False
        End If

        If Instance.RadioButton72.Checked Then
            コーナーR_歯車1 = -1
        Else
            コーナーR_歯車1 = 0
        End If
        If Instance.RadioButton71.Checked Then
            コーナーC_歯車1 = -1
        Else
            コーナーC_歯車1 = 0
        End If
        If Instance.RadioButton15.Checked Then
            コーナー無_歯車2 = True
        Else
            コーナー無_歯車2 = False
        End If

        If Instance.RadioButton22.Checked Then
            コーナーR_歯車2 = -1
        Else
            コーナーR_歯車2 = 0
        End If
        If Instance.RadioButton19.Checked Then
            コーナーC_歯車2 = -1
        Else
            コーナーC_歯車2 = 0
        End If
        ' Corner R/C dimensions: TextBox78 and TextBox76 belong to the first gear, and TextBox77
        ' and TextBox75 to the second.
        Dim コーナーRC1_歯車1,コーナーRC2_歯車1,コーナーRC1_歯車2,コーナーRC2_歯車2 As Double
        コーナーRC1_歯車1 = Instance.TextBox78.Text
        コーナーRC2_歯車1 = Instance.TextBox76.Text
        コーナーRC1_歯車2 = Instance.TextBox77.Text
        コーナーRC2_歯車2 = Instance.TextBox75.Text
        ' The tolerance option flags use the same split as the corner flags: the 無 flags are
        ' Strings and the 有 flags are Doubles.
        Dim 各種公差1無_歯車1,各種公差2無_歯車1,各種公差3無_歯車1,各種公差1無_歯車2,各種公差2無_歯車2,各種公差3無_歯車2 As String
        Dim 各種公差1有_歯車1,各種公差2有_歯車1,各種公差3有_歯車1,各種公差1有_歯車2,各種公差2有_歯車2,各種公差3有_歯車2 As Double

        If Instance.RadioButton25.Checked Then
            各種公差1無_歯車1 = True
        Else
            各種公差1無_歯車1 = False
        End If
        If Instance.RadioButton27.Checked Then
            各種公差1有_歯車1 = -1
        Else
            各種公差1有_歯車1 = 0
        End If
        If Instance.RadioButton26.Checked Then
            各種公差2無_歯車1 = True
        Else
            各種公差2無_歯車1 = False
        End If
        If Instance.RadioButton28.Checked Then
            各種公差2有_歯車1 = -1
        Else
            各種公差2有_歯車1 = 0
        End If
        If Instance.RadioButton29.Checked Then
            各種公差3無_歯車1 = True
        Else
            各種公差3無_歯車1 = False
        End If
        ' 各種公差3有_歯車1 is a Double, so assigning True stores -1 and False stores 0. It therefore
        ' matches the -1 test in the restore like the other 有 flags.
        If Instance.RadioButton30.Checked Then
            各種公差3有_歯車1 = True
        Else
            各種公差3有_歯車1 = False
        End If
        If Instance.RadioButton35.Checked Then
            各種公差1無_歯車2 = True
        Else
            各種公差1無_歯車2 = False
        End If
        If Instance.RadioButton36.Checked Then
            各種公差1有_歯車2 = -1
        Else
            各種公差1有_歯車2 = 0
        End If
        If Instance.RadioButton33.Checked Then
            各種公差2無_歯車2 = True
        Else
            各種公差2無_歯車2 = False
        End If
        If Instance.RadioButton34.Checked Then
            各種公差2有_歯車2 = -1
        Else
            各種公差2有_歯車2 = 0
        End If
        If Instance.RadioButton31.Checked Then
            各種公差3無_歯車2 = True
        Else
            各種公差3無_歯車2 = False
        End If
        If Instance.RadioButton32.Checked Then
            各種公差3有_歯車2 = -1
        Else
            各種公差3有_歯車2 = 0
        End If
        ' Tolerance values TextBox72, 70 and 74 form the first set and TextBox71, 69 and 73 the
        ' second.
        Dim 各種公差1_歯車1,各種公差2_歯車1,各種公差3_歯車1,各種公差1_歯車2,各種公差2_歯車2,各種公差3_歯車2 As Double
        各種公差1_歯車1 = Instance.TextBox72.Text
        各種公差2_歯車1 = Instance.TextBox70.Text
        各種公差3_歯車1 = Instance.TextBox74.Text
        各種公差1_歯車2 = Instance.TextBox71.Text
        各種公差2_歯車2 = Instance.TextBox69.Text
        各種公差3_歯車2 = Instance.TextBox73.Text

        ' All four crowning flags are Strings holding "True" or "False", and the restore tests
        ' them directly as conditions.
        Dim クラウニング無_歯車1,クラウニング無_歯車2,クラウニング有_歯車1,クラウニング有_歯車2 As String
        If Instance.RadioButton60.Checked Then
            クラウニング無_歯車1 = True
        Else
            クラウニング無_歯車1 = False
        End If
        If Instance.RadioButton58.Checked Then
            クラウニング無_歯車2 = True
        Else
            クラウニング無_歯車2 = False
        End If

        If Instance.RadioButton59.Checked Then
            クラウニング有_歯車1 = True
        Else
            クラウニング有_歯車1 = False
        End If

        If Instance.RadioButton57.Checked Then
            クラウニング有_歯車2 = True
        Else
            クラウニング有_歯車2 = False
        End If
        ' Crowning amounts: TextBox44 and TextBox38 belong to the first gear, and TextBox43 and
        ' TextBox36 to the second.
        Dim クラウニング量H1_歯車2,クラウニング量H2_歯車1,クラウニング量H1_歯車1,クラウニング量H2_歯車2 As Double

        クラウニング量H1_歯車1 = Instance.TextBox44.Text
        クラウニング量H1_歯車2 = Instance.TextBox43.Text
        クラウニング量H2_歯車1 = Instance.TextBox38.Text
        クラウニング量H2_歯車2 = Instance.TextBox36.Text
        ' Crowning radii: TextBox105 and TextBox104 belong to the first gear, and TextBox107 and
        ' TextBox106 to the second.
        Dim クラウニング半径R1_歯車1,クラウニング半径R1_歯車2,クラウニング半径R2_歯車1,クラウニング半径R2_歯車2 As Double

        クラウニング半径R1_歯車1 = Instance.TextBox105.Text
        クラウニング半径R1_歯車2 = Instance.TextBox107.Text
        クラウニング半径R2_歯車1 = Instance.TextBox104.Text
        クラウニング半径R2_歯車2 = Instance.TextBox106.Text
        Dim 歯形修正無_歯車2,歯形修正無_歯車1,歯形修正直線_歯車1,歯形修正直線_歯車2,歯形修正円弧_歯車1,歯形修正円弧_歯車2 As String

        If Instance.RadioButton51.Checked = True Then 歯形修正無_歯車1 = True Else 歯形修正無_歯車1 = False
        ' This reads this form's own RadioButton56, and RadioButton55 below is likewise this
        ' form's. Both are separate from the 設定歯車設定 buttons of the same names flipped earlier.
        If Instance.RadioButton56.Checked = True Then 歯形修正無_歯車2 = True Else 歯形修正無_歯車2 = False
        If Instance.RadioButton46.Checked = True Then 歯形修正直線_歯車1 = True Else 歯形修正直線_歯車1 = False
        If Instance.RadioButton47.Checked = True Then 歯形修正直線_歯車2 = True Else 歯形修正直線_歯車2 = False
        If Instance.RadioButton54.Checked = True Then 歯形修正円弧_歯車1 = True Else 歯形修正円弧_歯車1 = False
        If Instance.RadioButton55.Checked = True Then 歯形修正円弧_歯車2 = True Else 歯形修正円弧_歯車2 = False
        ' Linear modification amounts h1 and h2: TextBox87 and TextBox85 belong to the first gear,
        ' and TextBox86 and TextBox84 to the second.
        Dim 直線修正量h1_歯車1,直線修正量h1_歯車2,直線修正量h2_歯車1,直線修正量h2_歯車2 As Double
        直線修正量h1_歯車1 = Instance.TextBox87.Text
        直線修正量h1_歯車2 = Instance.TextBox86.Text
        直線修正量h2_歯車1 = Instance.TextBox85.Text
        直線修正量h2_歯車2 = Instance.TextBox84.Text
        ' The modification start radius, base circle radius and arc profile radius are TextBox99,
        ' 100 and 97 for the first gear and TextBox119, 114 and 117 for the second.
        Dim 歯形修正始点半径1,歯形修正始点半径2,基礎円半径1,基礎円半径2,円弧歯形半径1,円弧歯形半径2 As Double

        歯形修正始点半径1 = Instance.TextBox99.Text
        歯形修正始点半径2 = Instance.TextBox119.Text
        基礎円半径1 = Instance.TextBox100.Text
        基礎円半径2 = Instance.TextBox114.Text
        円弧歯形半径1 = Instance.TextBox97.Text
        円弧歯形半径2 = Instance.TextBox117.Text
        ' 米印入力 runs after all locals are captured and before any are written back. Moving it after
        ' the restore would let it overwrite the mirrored values.
        Call 米印入力()
        Instance.TextBox88.Text = 品名
        Instance.TextBox90.Text = 品番
        Instance.TextBox94.Text = 設計者
        Instance.TextBox91.Text = 日付
        Instance.TextBox103.Text = データ名2
        Instance.TextBox110.Text = データ名1
        ' Each Double is written back in its default string form, so a span thickness typed as
        ' 12.300 in TextBox57 appears as 12.3 in TextBox7.
        Instance.TextBox7.Text = またぎ歯厚2
        Instance.TextBox57.Text = またぎ歯厚1
        ' The span tolerances move as a pair: TextBox54 and TextBox10 take the old TextBox40 and
        ' TextBox41, and the reverse.
        Instance.TextBox54.Text = またぎ歯厚上公差2
        Instance.TextBox10.Text = またぎ歯厚下公差2
        Instance.TextBox40.Text = またぎ歯厚上公差1
        Instance.TextBox41.Text = またぎ歯厚下公差1
        ' The span tooth counts exchange as Doubles, so a fractional entry carries across
        ' unrounded.
        Instance.TextBox30.Text = またぎ歯数2
        Instance.TextBox56.Text = またぎ歯数1
        ' The finishing method texts are exchanged exactly as captured, blank text included.
        Instance.TextBox27.Text = 仕上方法2
        Instance.TextBox53.Text = 仕上方法1

        ' TextBox3 and TextBox55 exchange values, and likewise each following pair. The rule
        ' throughout is that box X receives what its partner held before the click.
        Instance.TextBox3.Text = 精度2
        Instance.TextBox55.Text = 精度1
        Instance.TextBox17.Text = 材料2
        Instance.TextBox51.Text = 材料1
        Instance.TextBox16.Text = 熱処理2
        Instance.TextBox50.Text = 熱処理1
        Instance.TextBox35.Text = 有効硬化層深さ2
        Instance.TextBox42.Text = 有効硬化層深さ1
        Instance.TextBox13.Text = 表面硬さ2
        Instance.TextBox47.Text = 表面硬さ1
        ' For the cylinder a triples, TextBox124, 126 and 127 receive the second set's size and
        ' tolerances, and TextBox136, 134 and 135 receive the first set's.
        Instance.TextBox124.Text = 円筒寸法a2
        Instance.TextBox126.Text = 円筒公差上a2
        Instance.TextBox127.Text = 円筒公差下a2
        Instance.TextBox136.Text = 円筒寸法a1
        Instance.TextBox134.Text = 円筒公差上a1
        Instance.TextBox135.Text = 円筒公差下a1
        Instance.TextBox152.Text = キ円筒寸法a2
        Instance.TextBox137.Text = キ円筒公差上a2
        Instance.TextBox138.Text = キ円筒公差下a2
        Instance.TextBox133.Text = キ円筒寸法a1
        Instance.TextBox144.Text = キ円筒公差上a1
        Instance.TextBox145.Text = キ円筒公差下a1
        Instance.TextBox151.Text = キ円筒寸法b2
        Instance.TextBox146.Text = キ円筒公差上b2
        Instance.TextBox147.Text = キ円筒公差下b2
        Instance.TextBox132.Text = キ円筒寸法b1
        Instance.TextBox153.Text = キ円筒公差上b1
        Instance.TextBox154.Text = キ円筒公差下b1
        Instance.TextBox150.Text = キ円筒寸法c2
        Instance.TextBox148.Text = キ円筒公差上c2
        Instance.TextBox149.Text = キ円筒公差下c2
        Instance.TextBox131.Text = キ円筒寸法c1
        Instance.TextBox155.Text = キ円筒公差上c1
        Instance.TextBox156.Text = キ円筒公差下c1
        ' TextBox2 and TextBox5 take the old TextBox28 and TextBox6, which in turn take the old
        ' TextBox2 and TextBox5.
        Instance.TextBox2.Text = 外径上公差2
        Instance.TextBox5.Text = 外径下公差2
        Instance.TextBox28.Text = 外径上公差1
        Instance.TextBox6.Text = 外径下公差1
        ' Each radio button pair is exchanged: 11/15, 72/22 and 71/19. Only Checked = True is set,
        ' so a button whose partner was unchecked keeps its state unless another checked button in
        ' its group clears it.
        If コーナー無_歯車2 Then Instance.RadioButton11.Checked = True
        If コーナーR_歯車2 = -1 Then Instance.RadioButton72.Checked = True
        If コーナーC_歯車2 = -1 Then Instance.RadioButton71.Checked = True
        ' For example, if RadioButton11 was checked before the click, コーナー無_歯車1 holds "True" and
        ' RadioButton15 is checked here.
        If コーナー無_歯車1 Then Instance.RadioButton15.Checked = True
        If コーナーR_歯車1 = -1 Then Instance.RadioButton22.Checked = True
        If コーナーC_歯車1 = -1 Then Instance.RadioButton19.Checked = True
        ' The corner dimensions swap sets: TextBox78 and TextBox76 receive the old TextBox77 and
        ' TextBox75, and the reverse.
        Instance.TextBox78.Text = コーナーRC1_歯車2
        Instance.TextBox76.Text = コーナーRC2_歯車2
        Instance.TextBox77.Text = コーナーRC1_歯車1
        Instance.TextBox75.Text = コーナーRC2_歯車1
        ' The exchanged pairs are 25/35, 27/36, 26/33, 28/34, 29/31 and 30/32. Only Checked = True
        ' is set.
        If 各種公差1無_歯車1 Then Instance.RadioButton35.Checked = True
        If 各種公差1有_歯車1 = -1 Then Instance.RadioButton36.Checked = True
        If 各種公差2無_歯車1 Then Instance.RadioButton33.Checked = True
        If 各種公差2有_歯車1 = -1 Then Instance.RadioButton34.Checked = True
        If 各種公差3無_歯車1 Then Instance.RadioButton31.Checked = True
        ' This -1 comparison also holds for the flag that was assigned True rather than -1,
        ' because that assignment stored -1.
        If 各種公差3有_歯車1 = -1 Then Instance.RadioButton32.Checked = True
        If 各種公差1無_歯車2 Then Instance.RadioButton25.Checked = True
        If 各種公差1有_歯車2 = -1 Then Instance.RadioButton27.Checked = True
        If 各種公差2無_歯車2 Then Instance.RadioButton26.Checked = True
        If 各種公差2有_歯車2 = -1 Then Instance.RadioButton28.Checked = True
        If 各種公差3無_歯車2 Then Instance.RadioButton29.Checked = True
        If 各種公差3有_歯車2 = -1 Then Instance.RadioButton30.Checked = True
        ' The tolerance values cross over position by position, with TextBox71 receiving the old
        ' TextBox72, TextBox69 the old TextBox70, and so on.
        Instance.TextBox71.Text = 各種公差1_歯車1
        Instance.TextBox69.Text = 各種公差2_歯車1
        Instance.TextBox73.Text = 各種公差3_歯車1
        Instance.TextBox72.Text = 各種公差1_歯車2
        Instance.TextBox70.Text = 各種公差2_歯車2
        Instance.TextBox74.Text = 各種公差3_歯車2
        ' These exchange 58/60 and 57/59, setting both True and False, so each button ends with
        ' exactly its partner's old state.
        If クラウニング無_歯車1 Then Instance.RadioButton58.Checked = True Else Instance.RadioButton58.Checked = False
        If クラウニング無_歯車2 Then Instance.RadioButton60.Checked = True Else Instance.RadioButton60.Checked = False
        If クラウニング有_歯車1 Then Instance.RadioButton57.Checked = True Else Instance.RadioButton57.Checked = False
        If クラウニング有_歯車2 Then Instance.RadioButton59.Checked = True Else Instance.RadioButton59.Checked = False
        ' The crowning amounts and radii swap between gears: TextBox44 with 43, 38 with 36, 105
        ' with 107, and 104 with 106.
        Instance.TextBox44.Text = クラウニング量H1_歯車2
        Instance.TextBox43.Text = クラウニング量H1_歯車1
        Instance.TextBox38.Text = クラウニング量H2_歯車2
        Instance.TextBox36.Text = クラウニング量H2_歯車1
        Instance.TextBox105.Text = クラウニング半径R1_歯車2
        Instance.TextBox107.Text = クラウニング半径R1_歯車1
        Instance.TextBox104.Text = クラウニング半径R2_歯車2
        Instance.TextBox106.Text = クラウニング半径R2_歯車1
        ' This exchanges 51/56, 46/47 and 54/55. The Else branches change only the local, never
        ' the control.
        If 歯形修正無_歯車1 = True Then Instance.RadioButton56.Checked = True Else 歯形修正無_歯車1 = "False"
        ' If RadioButton56 was checked before the click, 歯形修正無_歯車2 holds "True" and this line
        ' checks RadioButton51.
        If 歯形修正無_歯車2 = True Then Instance.RadioButton51.Checked = True Else 歯形修正無_歯車2 = "False"
        If 歯形修正直線_歯車1 = True Then Instance.RadioButton47.Checked = True Else 歯形修正直線_歯車1 = "False"
        If 歯形修正直線_歯車2 = True Then Instance.RadioButton46.Checked = True Else 歯形修正直線_歯車2 = "False"
        If 歯形修正円弧_歯車1 = True Then Instance.RadioButton55.Checked = True Else 歯形修正円弧_歯車1 = "False"
        If 歯形修正円弧_歯車2 = True Then Instance.RadioButton54.Checked = True Else 歯形修正円弧_歯車2 = "False"
        ' The linear amounts swap TextBox87 with 86 and TextBox85 with 84.
        Instance.TextBox87.Text = 直線修正量h1_歯車2
        Instance.TextBox86.Text = 直線修正量h1_歯車1
        Instance.TextBox85.Text = 直線修正量h2_歯車2
        Instance.TextBox84.Text = 直線修正量h2_歯車1
        ' The start, base circle and arc radii swap TextBox99 with 119, TextBox100 with 114, and
        ' TextBox97 with 117.
        Instance.TextBox99.Text = 歯形修正始点半径2
        Instance.TextBox119.Text = 歯形修正始点半径1
        Instance.TextBox100.Text = 基礎円半径2
        Instance.TextBox114.Text = 基礎円半径1
        Instance.TextBox97.Text = 円弧歯形半径2
        Instance.TextBox117.Text = 円弧歯形半径1

        ' Each pair on HomeDetailSettings2Form is read into two locals and then cross-written, so
        ' the exchange for a pair does not depend on the pairs before it. Empty or non-numeric
        ' text stops the remaining pairs from being exchanged.
        Dim 設計図直線修正開始直径1,設計図直線修正開始直径2 As Double

        設計図直線修正開始直径1 = HomeDetailSettings2Form.Instance.TextBox164.Text:
        設計図直線修正開始直径2 = HomeDetailSettings2Form.Instance.TextBox162.Text
        ' A trailing colon only separates statements in Visual Basic, so each pair's reads and
        ' write-backs run as plain consecutive statements.
        HomeDetailSettings2Form.Instance.TextBox164.Text = 設計図直線修正開始直径2:
        HomeDetailSettings2Form.Instance.TextBox162.Text = 設計図直線修正開始直径1
        Dim 設計直線修正高さ1,設計直線修正高さ2 As Double

        設計直線修正高さ1 = HomeDetailSettings2Form.Instance.TextBox169.Text:
        設計直線修正高さ2 = HomeDetailSettings2Form.Instance.TextBox168.Text
        HomeDetailSettings2Form.Instance.TextBox169.Text = 設計直線修正高さ2:
        HomeDetailSettings2Form.Instance.TextBox168.Text = 設計直線修正高さ1
        Dim 設計直線修正量1,設計直線修正量2 As Double

        設計直線修正量1 = HomeDetailSettings2Form.Instance.TextBox167.Text:
        設計直線修正量2 = HomeDetailSettings2Form.Instance.TextBox166.Text
        HomeDetailSettings2Form.Instance.TextBox167.Text = 設計直線修正量2:
        HomeDetailSettings2Form.Instance.TextBox166.Text = 設計直線修正量1
        Dim 設計円弧修正高さ1,設計円弧修正高さ2 As Double

        設計円弧修正高さ1 = HomeDetailSettings2Form.Instance.TextBox165.Text:
        設計円弧修正高さ2 = HomeDetailSettings2Form.Instance.TextBox163.Text
        HomeDetailSettings2Form.Instance.TextBox165.Text = 設計円弧修正高さ2:
        HomeDetailSettings2Form.Instance.TextBox163.Text = 設計円弧修正高さ1
        Dim 設計円弧半径1,設計円弧半径2 As Double

        設計円弧半径1 = HomeDetailSettings2Form.Instance.TextBox188.Text:
        設計円弧半径2 = HomeDetailSettings2Form.Instance.TextBox187.Text
        HomeDetailSettings2Form.Instance.TextBox188.Text = 設計円弧半径2:
        HomeDetailSettings2Form.Instance.TextBox187.Text = 設計円弧半径1
        ' 設計図円弧修正開始直径2 is declared here but used only in the TextBox185/TextBox183 exchange below,
        ' where its partner is declared.
        Dim 設計図直線修正量1,設計図直線修正量2,設計図円弧修正開始直径2 As Double

        設計図直線修正量1 = HomeDetailSettings2Form.Instance.TextBox186.Text:
        設計図直線修正量2 = HomeDetailSettings2Form.Instance.TextBox184.Text
        HomeDetailSettings2Form.Instance.TextBox186.Text = 設計図直線修正量2:
        HomeDetailSettings2Form.Instance.TextBox184.Text = 設計図直線修正量1
        Dim 設計図円弧修正開始直径1 As Double

        設計図円弧修正開始直径1 = HomeDetailSettings2Form.Instance.TextBox185.Text:
        設計図円弧修正開始直径2 = HomeDetailSettings2Form.Instance.TextBox183.Text
        HomeDetailSettings2Form.Instance.TextBox185.Text = 設計図円弧修正開始直径2:
        HomeDetailSettings2Form.Instance.TextBox183.Text = 設計図円弧修正開始直径1
        Dim 設計図円弧半径1,設計図円弧半径2 As Double

        設計図円弧半径1 = HomeDetailSettings2Form.Instance.TextBox179.Text:
        設計図円弧半径2 = HomeDetailSettings2Form.Instance.TextBox181.Text
        HomeDetailSettings2Form.Instance.TextBox179.Text = 設計図円弧半径2:
        HomeDetailSettings2Form.Instance.TextBox181.Text = 設計図円弧半径1
        ' The b-axis and A-axis column values in TextBox180 and TextBox182 are exchanged like the
        ' numbered pairs.
        Dim 試験項目4minのb軸コラム,試験項目4minのA軸コラム As Double

        試験項目4minのb軸コラム = HomeDetailSettings2Form.Instance.TextBox180.Text:
        試験項目4minのA軸コラム = HomeDetailSettings2Form.Instance.TextBox182.Text
        HomeDetailSettings2Form.Instance.TextBox180.Text = 試験項目4minのA軸コラム:
        HomeDetailSettings2Form.Instance.TextBox182.Text = 試験項目4minのb軸コラム
        Dim 直線歯形修正始点位置係数1,直線歯形修正始点位置係数2 As Double

        直線歯形修正始点位置係数1 = HomeDetailSettings2Form.Instance.TextBox42.Text:
        直線歯形修正始点位置係数2 = HomeDetailSettings2Form.Instance.TextBox41.Text
        HomeDetailSettings2Form.Instance.TextBox42.Text = 直線歯形修正始点位置係数2:
        HomeDetailSettings2Form.Instance.TextBox41.Text = 直線歯形修正始点位置係数1
        Dim 修正角1,修正角2 As Double

        修正角1 = HomeDetailSettings2Form.Instance.TextBox20.Text:
        修正角2 = HomeDetailSettings2Form.Instance.TextBox22.Text
        HomeDetailSettings2Form.Instance.TextBox20.Text = 修正角2:
        HomeDetailSettings2Form.Instance.TextBox22.Text = 修正角1
        Dim 円弧歯形修正始点位置係数1,円弧歯形修正始点位置係数2 As Double

        円弧歯形修正始点位置係数1 = HomeDetailSettings2Form.Instance.TextBox24.Text:
        円弧歯形修正始点位置係数2 = HomeDetailSettings2Form.Instance.TextBox23.Text
        HomeDetailSettings2Form.Instance.TextBox24.Text = 円弧歯形修正始点位置係数2:
        HomeDetailSettings2Form.Instance.TextBox23.Text = 円弧歯形修正始点位置係数1
        Dim 円弧半径係数1,円弧半径係数2 As Double

        円弧半径係数1 = HomeDetailSettings2Form.Instance.TextBox76.Text:
        円弧半径係数2 = HomeDetailSettings2Form.Instance.TextBox77.Text
        HomeDetailSettings2Form.Instance.TextBox76.Text = 円弧半径係数2:
        HomeDetailSettings2Form.Instance.TextBox77.Text = 円弧半径係数1
        ' Go by the boxes rather than the names: TextBox207 and TextBox198 exchange their
        ' contents.
        Dim 試験項目1reg2aa_指定応力_2数値,試験項目1reg2a_2数値_指定応力1 As Double

        試験項目1reg2aa_指定応力_2数値 = HomeDetailSettings2Form.Instance.TextBox207.Text:
        試験項目1reg2a_2数値_指定応力1 = HomeDetailSettings2Form.Instance.TextBox198.Text
        HomeDetailSettings2Form.Instance.TextBox207.Text = 試験項目1reg2a_2数値_指定応力1:
        HomeDetailSettings2Form.Instance.TextBox198.Text = 試験項目1reg2aa_指定応力_2数値
        Dim 試験reg1_C軸外r2数1_2数値,試験reg1_c軸外1_1数値 As Double

        試験reg1_C軸外r2数1_2数値 = HomeDetailSettings2Form.Instance.TextBox206.Text:
        試験reg1_c軸外1_1数値 = HomeDetailSettings2Form.Instance.TextBox197.Text
        HomeDetailSettings2Form.Instance.TextBox206.Text = 試験reg1_c軸外1_1数値:
        HomeDetailSettings2Form.Instance.TextBox197.Text = 試験reg1_C軸外r2数1_2数値
        Dim 試験項目reg1r1_j軸数値,試験reg1r1_c軸数値 As Double

        試験項目reg1r1_j軸数値 = HomeDetailSettings2Form.Instance.TextBox190.Text:
        試験reg1r1_c軸数値 = HomeDetailSettings2Form.Instance.TextBox200.Text
        HomeDetailSettings2Form.Instance.TextBox190.Text = 試験reg1r1_c軸数値:
        HomeDetailSettings2Form.Instance.TextBox200.Text = 試験項目reg1r1_j軸数値
        Dim 試験r1_C軸_内2数値,試験r1_C軸_内1数値 As Double

        試験r1_C軸_内2数値 = HomeDetailSettings2Form.Instance.TextBox192.Text:
        試験r1_C軸_内1数値 = HomeDetailSettings2Form.Instance.TextBox202.Text
        HomeDetailSettings2Form.Instance.TextBox192.Text = 試験r1_C軸_内1数値:
        HomeDetailSettings2Form.Instance.TextBox202.Text = 試験r1_C軸_内2数値
        Dim 試験項目14左外2_e2数値,試験項目1_c4_外2数値 As Double

        試験項目14左外2_e2数値 = HomeDetailSettings2Form.Instance.TextBox189.Text:
        試験項目1_c4_外2数値 = HomeDetailSettings2Form.Instance.TextBox199.Text
        HomeDetailSettings2Form.Instance.TextBox189.Text = 試験項目1_c4_外2数値:
        ' This is the last exchange. The method ends without recomputing either form, so the
        ' HomeDetailSettings2Form values stay exactly as cross-written.
        HomeDetailSettings2Form.Instance.TextBox199.Text = 試験項目14左外2_e2数値
    End Sub
End Class
