Partial Public Class HomeDetailSettingsForm
    Inherits Form

    ''' <summary>
    ''' Swaps the roles of the two mating gears. The basic specification screen is swapped and
    ''' recomputed first, then the paired values and option choices on this form and on
    ''' HomeDetailSettings2Form are mirrored.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Pi, A歯数, B歯数, C歯数, D歯数, a, b, c, d, e1, f, g, h, i, j, k, l, m, n, o, p, q, r, s, t, u, v, w, x, y, z, za, X2, V2, W2, Y2, Z2, AA, BA, AB, BB As Double
        Pi = 3.14159265358979
        ' Every basic-screen value is read before any is written. Text that is empty or not
        ' numeric in the current culture raises InvalidCastException here, and the basic screen is
        ' left unchanged.
        u = 設計基本諸元設計.Instance.TextBox1.Text
        ' Converts degrees to radians, so 20 degrees becomes about 0.349.
        t = u * (Pi / 180)
        s = 設計基本諸元設計.Instance.TextBox2.Text
        r = s * (Pi / 180)
        A歯数 = 設計基本諸元設計.Instance.TextBox3.Text
        B歯数 = 設計基本諸元設計.Instance.TextBox19.Text
        C歯数 = 設計基本諸元設計.Instance.TextBox4.Text
        y = B歯数 / A歯数
        D歯数 = 0
        q = 設計基本諸元設計.Instance.TextBox6.Text
        p = q * (Pi / 180)
        o = 0
        n = o * (Pi / 180)
        m = 0
        l = m * (Pi / 180)
        k = 設計基本諸元設計.Instance.TextBox7.Text
        j = 0
        i = 0
        h = 設計基本諸元設計.Instance.TextBox8.Text
        g = 設計基本諸元設計.Instance.TextBox11.Text
        f = 設計基本諸元設計.Instance.TextBox10.Text
        e1 = h
        ' 1.25 times TextBox8, so 2 becomes 2.5.
        d = 1.25 * h
        c = h
        b = 1.25 * h
        a = 設計基本諸元設計.Instance.TextBox9.Text
        z = 設計基本諸元設計.Instance.TextBox12.Text
        X2 = 設計基本諸元設計.Instance.TextBox16.Text
        V2 = 設計基本諸元設計.Instance.TextBox15.Text
        W2 = 設計基本諸元設計.Instance.TextBox14.Text
        Y2 = 設計基本諸元設計.Instance.TextBox13.Text
        w = 設計基本諸元設計.Instance.TextBox18.Text
        x = 設計基本諸元設計.Instance.TextBox17.Text
        v = 設計基本諸元設計.Instance.TextBox46.Text
        za = v * (Pi / 180)
        Z2 = 設計基本諸元設計.Instance.TextBox44.Text
        AA = Z2 * (Pi / 180)
        y = 1 / y
        ' These steps round the ratio to three decimals, because AB = 1000 scales it before
        ' truncating. Int floors, so negative values round toward the lower integer before the
        ' adjustment.
        AB = 1000
        BA = y
        BA = BA * AB
        BB = Int(BA)
        ' The half-way case rounds down because the test is strictly greater than 0.5. For
        ' example, 1/16 = 0.0625 gives 62.5, which stays at 62 and yields 0.062, while 20/30 gives
        ' 666.67, which becomes 667 and yields 0.667.
        If BA - BB > 0.5 Then
            BB = BB + 1
        End If
        BA = BB / AB
        y = BA
        設計基本諸元設計.Instance.TextBox3.Text = B歯数
        設計基本諸元設計.Instance.TextBox19.Text = A歯数
        設計基本諸元設計.Instance.TextBox5.Text = y
        設計基本諸元設計.Instance.TextBox7.Text = C歯数 - k
        設計基本諸元設計.Instance.TextBox11.Text = f
        設計基本諸元設計.Instance.TextBox10.Text = g
        設計基本諸元設計.Instance.TextBox9.Text = z
        設計基本諸元設計.Instance.TextBox12.Text = a
        設計基本諸元設計.Instance.TextBox16.Text = V2
        設計基本諸元設計.Instance.TextBox15.Text = X2
        設計基本諸元設計.Instance.TextBox14.Text = Y2
        設計基本諸元設計.Instance.TextBox13.Text = W2
        設計基本諸元設計.Instance.TextBox18.Text = x
        設計基本諸元設計.Instance.TextBox17.Text = w
        設計基本諸元設計.Instance.TextBox46.Text = Z2
        設計基本諸元設計.Instance.TextBox44.Text = v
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
        Dim 精度1,精度2 As Double

        精度1 = Instance.TextBox3.Text
        精度2 = Instance.TextBox55.Text
        Dim 材料1,材料2,熱処理1,熱処理2,有効硬化層深さ1,有効硬化層深さ2,表面硬さ1,表面硬さ2 As String

        材料1 = Instance.TextBox17.Text
        材料2 = Instance.TextBox51.Text
        熱処理1 = Instance.TextBox16.Text
        熱処理2 = Instance.TextBox50.Text
        有効硬化層深さ1 = Instance.TextBox35.Text
        有効硬化層深さ2 = Instance.TextBox42.Text
        表面硬さ1 = Instance.TextBox13.Text
        表面硬さ2 = Instance.TextBox47.Text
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
        Dim 外径上公差2,外径下公差1,外径下公差2,外径上公差1 As Double

        外径上公差1 = Instance.TextBox2.Text
        外径下公差1 = Instance.TextBox5.Text
        外径上公差2 = Instance.TextBox28.Text
        外径下公差2 = Instance.TextBox6.Text
        Dim 文字列試験_項目1採用1,文字列試験_項目6採用1 As String
        Dim 文字列試験_項目7採用1_歯角180度,文字列試験_項目7採用2_歯角90度 As Double
        Dim 試験_項目12B軸_正面1 As Double
        Dim 試験_項目12B軸_反正面2 As Double
        ' Flags held in String locals store "True" or "False", and flags held in Double locals
        ' store -1 or 0, the numeric value of True. The restore block tests each flag in the same
        ' form it was saved in.
        If Instance.RadioButton11.Checked Then
            文字列試験_項目1採用1 = True
        Else
            文字列試験_項目1採用1 = False
        End If

        If Instance.RadioButton72.Checked Then
            試験_項目12B軸_反正面2 = -1
        Else
            試験_項目12B軸_反正面2 = 0
        End If
        If Instance.RadioButton71.Checked Then
            試験_項目12B軸_正面1 = -1
        Else
            試験_項目12B軸_正面1 = 0
        End If
        If Instance.RadioButton15.Checked Then
            文字列試験_項目6採用1 = True
        Else
            文字列試験_項目6採用1 = False
        End If

        If Instance.RadioButton22.Checked Then
            文字列試験_項目7採用2_歯角90度 = -1
        Else
            文字列試験_項目7採用2_歯角90度 = 0
        End If
        If Instance.RadioButton19.Checked Then
            文字列試験_項目7採用1_歯角180度 = -1
        Else
            文字列試験_項目7採用1_歯角180度 = 0
        End If
        Dim 試験項目10A歯数コラム2,試験項目10A歯数コラム1,試験項目10基礎規則数_2コラム1,試験項目10基礎規則数_1コラム1 As Double
        試験項目10A歯数コラム2 = Instance.TextBox78.Text
        試験項目10A歯数コラム1 = Instance.TextBox76.Text
        試験項目10基礎規則数_2コラム1 = Instance.TextBox77.Text
        試験項目10基礎規則数_1コラム1 = Instance.TextBox75.Text
        Dim 試験項目9B歯_反正面ラジオ1,試験項目9B歯_正面ラジオ1,試験項目9B歯数_反正面ラジオ2,試験項目9B歯数_正面ラジオ2,試験項目は,試験項目8歯数_B軸3 As String
        Dim 試験歯先円盤幅_反正面,試験歯先円盤幅_正面,試験項目8B反正面_反正面,試験項目8B反正面_正面,試験項目8歯数_C軸3,試験項目8歯数_A軸3 As Double

        If Instance.RadioButton25.Checked Then
            試験項目9B歯_反正面ラジオ1 = True
        Else
            試験項目9B歯_反正面ラジオ1 = False
        End If
        If Instance.RadioButton27.Checked Then
            試験歯先円盤幅_反正面 = -1
        Else
            試験歯先円盤幅_反正面 = 0
        End If
        If Instance.RadioButton26.Checked Then
            試験項目9B歯_正面ラジオ1 = True
        Else
            試験項目9B歯_正面ラジオ1 = False
        End If
        If Instance.RadioButton28.Checked Then
            試験歯先円盤幅_正面 = -1
        Else
            試験歯先円盤幅_正面 = 0
        End If
        If Instance.RadioButton29.Checked Then
            試験項目9B歯数_反正面ラジオ2 = True
        Else
            試験項目9B歯数_反正面ラジオ2 = False
        End If
        If Instance.RadioButton30.Checked Then
            試験項目8B反正面_反正面 = True
        Else
            試験項目8B反正面_反正面 = False
        End If
        If Instance.RadioButton35.Checked Then
            試験項目9B歯数_正面ラジオ2 = True
        Else
            試験項目9B歯数_正面ラジオ2 = False
        End If
        If Instance.RadioButton36.Checked Then
            試験項目8B反正面_正面 = -1
        Else
            試験項目8B反正面_正面 = 0
        End If
        If Instance.RadioButton33.Checked Then
            試験項目は = True
        Else
            試験項目は = False
        End If
        If Instance.RadioButton34.Checked Then
            試験項目8歯数_C軸3 = -1
        Else
            試験項目8歯数_C軸3 = 0
        End If
        If Instance.RadioButton31.Checked Then
            試験項目8歯数_B軸3 = True
        Else
            試験項目8歯数_B軸3 = False
        End If
        If Instance.RadioButton32.Checked Then
            試験項目8歯数_A軸3 = -1
        Else
            試験項目8歯数_A軸3 = 0
        End If
        Dim 試験項目5B正面_コラム3,試験項目5b反正面_コラム1,試験項目5A歯数_コラム1,試験項目5b反正面_コラム2,試験項目5B正面_コラム2,試験項目5b反正面_コラム3 As Double
        試験項目5B正面_コラム3 = Instance.TextBox72.Text
        試験項目5b反正面_コラム1 = Instance.TextBox70.Text
        試験項目5A歯数_コラム1 = Instance.TextBox74.Text
        試験項目5b反正面_コラム2 = Instance.TextBox71.Text
        試験項目5B正面_コラム2 = Instance.TextBox69.Text
        試験項目5b反正面_コラム3 = Instance.TextBox73.Text

        Dim 試験四番RadioButton10,試験五番RadioButton6,試験二番RadioButton7,試験三番RadioButton8 As String
        If Instance.RadioButton60.Checked Then
            試験四番RadioButton10 = True
        Else
            試験四番RadioButton10 = False
        End If
        If Instance.RadioButton58.Checked Then
            試験五番RadioButton6 = True
        Else
            試験五番RadioButton6 = False
        End If

        If Instance.RadioButton59.Checked Then
            試験二番RadioButton7 = True
        Else
            試験二番RadioButton7 = False
        End If

        If Instance.RadioButton57.Checked Then
            試験三番RadioButton8 = True
        Else
            試験三番RadioButton8 = False
        End If
        Dim 試験項目59_1_2,試験項目59_1_3,試験項目59_1_1,試験項目59_1_4 As Double

        試験項目59_1_1 = Instance.TextBox44.Text
        試験項目59_1_2 = Instance.TextBox43.Text
        試験項目59_1_3 = Instance.TextBox38.Text
        試験項目59_1_4 = Instance.TextBox36.Text
        Dim 試験項目51_完成値1,試験数値,試験数値1,試験項目51_完成値2 As Double

        試験項目51_完成値1 = Instance.TextBox105.Text
        試験数値 = Instance.TextBox107.Text
        試験数値1 = Instance.TextBox104.Text
        試験項目51_完成値2 = Instance.TextBox106.Text
        Dim 試験項目2_大歯車2外_自動システムチェック,試験項目3大歯車_内2,試験項目2大歯車_内2,試験項目2大歯車_内1,試験項目3大歯車_外1,試験項目2大歯車_外1 As String

        If Instance.RadioButton51.Checked = True Then 試験項目3大歯車_内2 = True Else 試験項目3大歯車_内2 = False
        If Instance.RadioButton56.Checked = True Then 試験項目2_大歯車2外_自動システムチェック = True Else 試験項目2_大歯車2外_自動システムチェック = False
        If Instance.RadioButton46.Checked = True Then 試験項目2大歯車_内2 = True Else 試験項目2大歯車_内2 = False
        If Instance.RadioButton47.Checked = True Then 試験項目2大歯車_内1 = True Else 試験項目2大歯車_内1 = False
        If Instance.RadioButton54.Checked = True Then 試験項目3大歯車_外1 = True Else 試験項目3大歯車_外1 = False
        If Instance.RadioButton55.Checked = True Then 試験項目2大歯車_外1 = True Else 試験項目2大歯車_外1 = False
        Dim 試験二番数_点,試験一番数_点,試験あてはめ数_点,試験β歯先R_C軸数_点 As Double
        試験二番数_点 = Instance.TextBox87.Text
        試験一番数_点 = Instance.TextBox86.Text
        試験あてはめ数_点 = Instance.TextBox85.Text
        試験β歯先R_C軸数_点 = Instance.TextBox84.Text
        Dim 試験項目49_2数値1,試験項目49_2フランジ板チェックを入れる1,試験項目49_2数値2,試験項目49_2フランジ板チェックを入れる2,試験項目49_2数値4,試験項目49_2数値3 As Double

        試験項目49_2数値1 = Instance.TextBox99.Text
        試験項目49_2フランジ板チェックを入れる1 = Instance.TextBox119.Text
        試験項目49_2数値2 = Instance.TextBox100.Text
        試験項目49_2フランジ板チェックを入れる2 = Instance.TextBox114.Text
        試験項目49_2数値4 = Instance.TextBox97.Text
        試験項目49_2数値3 = Instance.TextBox117.Text
        ' 米印入力 runs after all locals are captured and before any are written back. Moving it after
        ' the restore would let it overwrite the mirrored values.
        Call 米印入力()
        Instance.TextBox88.Text = 品名
        Instance.TextBox90.Text = 品番
        Instance.TextBox94.Text = 設計者
        Instance.TextBox91.Text = 日付
        Instance.TextBox103.Text = データ名2
        Instance.TextBox110.Text = データ名1
        Instance.TextBox7.Text = またぎ歯厚2
        Instance.TextBox57.Text = またぎ歯厚1
        Instance.TextBox54.Text = またぎ歯厚上公差2
        Instance.TextBox10.Text = またぎ歯厚下公差2
        Instance.TextBox40.Text = またぎ歯厚上公差1
        Instance.TextBox41.Text = またぎ歯厚下公差1
        Instance.TextBox30.Text = またぎ歯数2
        Instance.TextBox56.Text = またぎ歯数1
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
        Instance.TextBox2.Text = 外径上公差2
        Instance.TextBox5.Text = 外径下公差2
        Instance.TextBox28.Text = 外径上公差1
        Instance.TextBox6.Text = 外径下公差1
        ' Each radio button pair is exchanged: 11/15, 72/22 and 71/19. Only Checked = True is set,
        ' so a button whose partner was unchecked keeps its state unless another checked button in
        ' its group clears it.
        If 文字列試験_項目6採用1 Then Instance.RadioButton11.Checked = True
        If 文字列試験_項目7採用2_歯角90度 = -1 Then Instance.RadioButton72.Checked = True
        If 文字列試験_項目7採用1_歯角180度 = -1 Then Instance.RadioButton71.Checked = True
        If 文字列試験_項目1採用1 Then Instance.RadioButton15.Checked = True
        If 試験_項目12B軸_反正面2 = -1 Then Instance.RadioButton22.Checked = True
        If 試験_項目12B軸_正面1 = -1 Then Instance.RadioButton19.Checked = True
        Instance.TextBox78.Text = 試験項目10基礎規則数_2コラム1
        Instance.TextBox76.Text = 試験項目10基礎規則数_1コラム1
        Instance.TextBox77.Text = 試験項目10A歯数コラム2
        Instance.TextBox75.Text = 試験項目10A歯数コラム1
        ' The exchanged pairs are 25/35, 27/36, 26/33, 28/34, 29/31 and 30/32. Only Checked = True
        ' is set.
        If 試験項目9B歯_反正面ラジオ1 Then Instance.RadioButton35.Checked = True
        If 試験歯先円盤幅_反正面 = -1 Then Instance.RadioButton36.Checked = True
        If 試験項目9B歯_正面ラジオ1 Then Instance.RadioButton33.Checked = True
        If 試験歯先円盤幅_正面 = -1 Then Instance.RadioButton34.Checked = True
        If 試験項目9B歯数_反正面ラジオ2 Then Instance.RadioButton31.Checked = True
        If 試験項目8B反正面_反正面 = -1 Then Instance.RadioButton32.Checked = True
        If 試験項目9B歯数_正面ラジオ2 Then Instance.RadioButton25.Checked = True
        If 試験項目8B反正面_正面 = -1 Then Instance.RadioButton27.Checked = True
        If 試験項目は Then Instance.RadioButton26.Checked = True
        If 試験項目8歯数_C軸3 = -1 Then Instance.RadioButton28.Checked = True
        If 試験項目8歯数_B軸3 Then Instance.RadioButton29.Checked = True
        If 試験項目8歯数_A軸3 = -1 Then Instance.RadioButton30.Checked = True
        Instance.TextBox71.Text = 試験項目5B正面_コラム3
        Instance.TextBox69.Text = 試験項目5b反正面_コラム1
        Instance.TextBox73.Text = 試験項目5A歯数_コラム1
        Instance.TextBox72.Text = 試験項目5b反正面_コラム2
        Instance.TextBox70.Text = 試験項目5B正面_コラム2
        Instance.TextBox74.Text = 試験項目5b反正面_コラム3
        ' These exchange 58/60 and 57/59, setting both True and False, so each button ends with
        ' exactly its partner's old state.
        If 試験四番RadioButton10 Then Instance.RadioButton58.Checked = True Else Instance.RadioButton58.Checked = False
        If 試験五番RadioButton6 Then Instance.RadioButton60.Checked = True Else Instance.RadioButton60.Checked = False
        If 試験二番RadioButton7 Then Instance.RadioButton57.Checked = True Else Instance.RadioButton57.Checked = False
        If 試験三番RadioButton8 Then Instance.RadioButton59.Checked = True Else Instance.RadioButton59.Checked = False
        Instance.TextBox44.Text = 試験項目59_1_2
        Instance.TextBox43.Text = 試験項目59_1_1
        Instance.TextBox38.Text = 試験項目59_1_4
        Instance.TextBox36.Text = 試験項目59_1_3
        Instance.TextBox105.Text = 試験数値
        Instance.TextBox107.Text = 試験項目51_完成値1
        Instance.TextBox104.Text = 試験項目51_完成値2
        Instance.TextBox106.Text = 試験数値1
        ' This exchanges 51/56, 46/47 and 54/55. The Else branches change only the local, never
        ' the control.
        If 試験項目3大歯車_内2 = True Then Instance.RadioButton56.Checked = True Else 試験項目3大歯車_内2 = "False"
        If 試験項目2_大歯車2外_自動システムチェック = True Then Instance.RadioButton51.Checked = True Else 試験項目2_大歯車2外_自動システムチェック = "False"
        If 試験項目2大歯車_内2 = True Then Instance.RadioButton47.Checked = True Else 試験項目2大歯車_内2 = "False"
        If 試験項目2大歯車_内1 = True Then Instance.RadioButton46.Checked = True Else 試験項目2大歯車_内1 = "False"
        If 試験項目3大歯車_外1 = True Then Instance.RadioButton55.Checked = True Else 試験項目3大歯車_外1 = "False"
        If 試験項目2大歯車_外1 = True Then Instance.RadioButton54.Checked = True Else 試験項目2大歯車_外1 = "False"
        Instance.TextBox87.Text = 試験一番数_点
        Instance.TextBox86.Text = 試験二番数_点
        Instance.TextBox85.Text = 試験β歯先R_C軸数_点
        Instance.TextBox84.Text = 試験あてはめ数_点
        Instance.TextBox99.Text = 試験項目49_2フランジ板チェックを入れる1
        Instance.TextBox119.Text = 試験項目49_2数値1
        Instance.TextBox100.Text = 試験項目49_2フランジ板チェックを入れる2
        Instance.TextBox114.Text = 試験項目49_2数値2
        Instance.TextBox97.Text = 試験項目49_2数値3
        Instance.TextBox117.Text = 試験項目49_2数値4

        ' Each pair on HomeDetailSettings2Form is read into two locals and then cross-written, so
        ' the exchange for a pair does not depend on the pairs before it. Empty or non-numeric
        ' text stops the remaining pairs from being exchanged.
        Dim 試験b1小数点以下1,試験b小数点以下1 As Double

        試験b1小数点以下1 = HomeDetailSettings2Form.Instance.TextBox164.Text:
        試験b小数点以下1 = HomeDetailSettings2Form.Instance.TextBox162.Text
        HomeDetailSettings2Form.Instance.TextBox164.Text = 試験b小数点以下1:
        HomeDetailSettings2Form.Instance.TextBox162.Text = 試験b1小数点以下1
        Dim 試験項目7B歯先円_C値数字チェック69後ろ数1,試験項目7歯先円b_c_69前数字チェック数1 As Double

        試験項目7B歯先円_C値数字チェック69後ろ数1 = HomeDetailSettings2Form.Instance.TextBox169.Text:
        試験項目7歯先円b_c_69前数字チェック数1 = HomeDetailSettings2Form.Instance.TextBox168.Text
        HomeDetailSettings2Form.Instance.TextBox169.Text = 試験項目7歯先円b_c_69前数字チェック数1:
        HomeDetailSettings2Form.Instance.TextBox168.Text = 試験項目7B歯先円_C値数字チェック69後ろ数1
        Dim 試験項目6B歯先R_A軸数_コラム2,試験項目6B歯先R_A軸数_コラム1 As Double

        試験項目6B歯先R_A軸数_コラム2 = HomeDetailSettings2Form.Instance.TextBox167.Text:
        試験項目6B歯先R_A軸数_コラム1 = HomeDetailSettings2Form.Instance.TextBox166.Text
        HomeDetailSettings2Form.Instance.TextBox167.Text = 試験項目6B歯先R_A軸数_コラム1:
        HomeDetailSettings2Form.Instance.TextBox166.Text = 試験項目6B歯先R_A軸数_コラム2
        Dim 試験項目6B歯先R_B軸数_コラム24,試験項目6B歯先R_B軸数_コラム3 As Double

        試験項目6B歯先R_B軸数_コラム24 = HomeDetailSettings2Form.Instance.TextBox165.Text:
        試験項目6B歯先R_B軸数_コラム3 = HomeDetailSettings2Form.Instance.TextBox163.Text
        HomeDetailSettings2Form.Instance.TextBox165.Text = 試験項目6B歯先R_B軸数_コラム3:
        HomeDetailSettings2Form.Instance.TextBox163.Text = 試験項目6B歯先R_B軸数_コラム24
        Dim 試験項目5_8_C軸2前,試験項目5_8_c軸1前 As Double

        試験項目5_8_C軸2前 = HomeDetailSettings2Form.Instance.TextBox188.Text:
        試験項目5_8_c軸1前 = HomeDetailSettings2Form.Instance.TextBox187.Text
        HomeDetailSettings2Form.Instance.TextBox188.Text = 試験項目5_8_c軸1前:
        HomeDetailSettings2Form.Instance.TextBox187.Text = 試験項目5_8_C軸2前
        Dim 試験項目5_4B歯先R_B軸数_コラム2,試験項目5_4B歯先R_A軸_コラム2,試験項目5_4B歯先R_B軸数_コラム1 As Double

        試験項目5_4B歯先R_B軸数_コラム2 = HomeDetailSettings2Form.Instance.TextBox186.Text:
        試験項目5_4B歯先R_A軸_コラム2 = HomeDetailSettings2Form.Instance.TextBox184.Text
        HomeDetailSettings2Form.Instance.TextBox186.Text = 試験項目5_4B歯先R_A軸_コラム2:
        HomeDetailSettings2Form.Instance.TextBox184.Text = 試験項目5_4B歯先R_B軸数_コラム2
        Dim 試験項目5_4B歯先R_c軸数_コラム1 As Double

        試験項目5_4B歯先R_c軸数_コラム1 = HomeDetailSettings2Form.Instance.TextBox185.Text:
        試験項目5_4B歯先R_B軸数_コラム1 = HomeDetailSettings2Form.Instance.TextBox183.Text
        HomeDetailSettings2Form.Instance.TextBox185.Text = 試験項目5_4B歯先R_B軸数_コラム1:
        HomeDetailSettings2Form.Instance.TextBox183.Text = 試験項目5_4B歯先R_c軸数_コラム1
        Dim 試験項目5_1_b軸数_コラム,試験項目5_1_A軸数_コラム As Double

        試験項目5_1_b軸数_コラム = HomeDetailSettings2Form.Instance.TextBox179.Text:
        試験項目5_1_A軸数_コラム = HomeDetailSettings2Form.Instance.TextBox181.Text
        HomeDetailSettings2Form.Instance.TextBox179.Text = 試験項目5_1_A軸数_コラム:
        HomeDetailSettings2Form.Instance.TextBox181.Text = 試験項目5_1_b軸数_コラム
        Dim 試験項目4minのb軸コラム,試験項目4minのA軸コラム As Double

        試験項目4minのb軸コラム = HomeDetailSettings2Form.Instance.TextBox180.Text:
        試験項目4minのA軸コラム = HomeDetailSettings2Form.Instance.TextBox182.Text
        HomeDetailSettings2Form.Instance.TextBox180.Text = 試験項目4minのA軸コラム:
        HomeDetailSettings2Form.Instance.TextBox182.Text = 試験項目4minのb軸コラム
        Dim 試験項目10歯_C軸_コラム数値1,試験項目10_B軸_コラム数値1 As Double

        試験項目10歯_C軸_コラム数値1 = HomeDetailSettings2Form.Instance.TextBox42.Text:
        試験項目10_B軸_コラム数値1 = HomeDetailSettings2Form.Instance.TextBox41.Text
        HomeDetailSettings2Form.Instance.TextBox42.Text = 試験項目10_B軸_コラム数値1:
        HomeDetailSettings2Form.Instance.TextBox41.Text = 試験項目10歯_C軸_コラム数値1
        Dim 試験項目4歯数A軸数コラム2数値_3,試験項目4歯数A軸数コラム2数値_2 As Double

        試験項目4歯数A軸数コラム2数値_3 = HomeDetailSettings2Form.Instance.TextBox20.Text:
        試験項目4歯数A軸数コラム2数値_2 = HomeDetailSettings2Form.Instance.TextBox22.Text
        HomeDetailSettings2Form.Instance.TextBox20.Text = 試験項目4歯数A軸数コラム2数値_2:
        HomeDetailSettings2Form.Instance.TextBox22.Text = 試験項目4歯数A軸数コラム2数値_3
        Dim 試験項目4歯数_A軸_コラム2_数値,試験項目4_C軸_コラム3_数値 As Double

        試験項目4歯数_A軸_コラム2_数値 = HomeDetailSettings2Form.Instance.TextBox24.Text:
        試験項目4_C軸_コラム3_数値 = HomeDetailSettings2Form.Instance.TextBox23.Text
        HomeDetailSettings2Form.Instance.TextBox24.Text = 試験項目4_C軸_コラム3_数値:
        HomeDetailSettings2Form.Instance.TextBox23.Text = 試験項目4歯数_A軸_コラム2_数値
        Dim 試験項目3歯数外,試験項目3歯数数内 As Double

        試験項目3歯数外 = HomeDetailSettings2Form.Instance.TextBox76.Text:
        試験項目3歯数数内 = HomeDetailSettings2Form.Instance.TextBox77.Text
        HomeDetailSettings2Form.Instance.TextBox76.Text = 試験項目3歯数数内:
        HomeDetailSettings2Form.Instance.TextBox77.Text = 試験項目3歯数外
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
        HomeDetailSettings2Form.Instance.TextBox199.Text = 試験項目14左外2_e2数値
    End Sub
End Class
