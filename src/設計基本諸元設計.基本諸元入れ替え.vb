Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form
#Region "設計確定"

    ''' <summary>
    ''' Exchanges the driving and driven gear of the pair across the main form,
    ''' HomeDetailSettingsForm and HomeDetailSettings2Form. Each value is copied to a local before
    ''' the box it came from is overwritten, because that write destroys the only copy. Boxes read
    ''' through CDbl throw InvalidCastException on empty or non-numeric text. The main form is
    ''' rewritten before the detail forms are read, so such a failure there leaves the main form
    ''' swapped and the detail forms not.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' The single As Double clause types every name in this list as Double, so each one starts
        ' at 0 until assigned. The writes below draw only on these: the tooth counts, face widths,
        ' parallel counts, the pitch, base and root diameter pairs and the TextBox46/44 entries,
        ' which are exchanged; the shift sum and x1, which give the new TextBox7; and the tooth
        ' ratio, which goes to TextBox5.
        Dim 転位係数2, 並列数1, 並列数2, 転位係数和, 歯幅1, 歯末のたけ1, 歯元のたけ1, 歯幅2, 歯末のたけ2, 歯元のたけ2, 歯数1, 歯数2, 歯直角モジュール1, mm, ピッチ円直径1, ピッチ円直径2, 転位係数1, β1余弦, かみあい率1, 正面圧力角1, 圧力角1, 歯元径1, 歯元径2, 歯直角圧力角1, 工具圧力角1, 二面圧力角1, 歯直角二面圧力角1, 基礎円直径1, 基礎円直径2, インボリュート角1, インボリュート関数1, インボリュート角2, インボリュート関数2, 歯数比 As Double
        ' The pi / 180 factor below turns degree entries into radians, e.g. 20 degrees becomes
        ' about 0.349.
        Dim pi As Double = 3.14159265358979

        圧力角1 = CDbl(Instance.TextBox1.Text)
        正面圧力角1 = 圧力角1 * (pi / 180.0#)
        Dim ねじれ角β1 As Double
        ' TextBox2 goes through CDbl like every other main-form read, so it must hold a number for
        ' the click to reach any write. This handler never writes TextBox2, so its text is left
        ' exactly as entered.
        Dim ねじれ角1 As Double = CDbl(Instance.TextBox2.Text)
        ねじれ角β1 = ねじれ角1 * (pi / 180.0#)
        歯数1 = CDbl(Instance.TextBox3.Text)
        歯数2 = CDbl(Instance.TextBox19.Text)
        転位係数和 = CDbl(Instance.TextBox4.Text)
        歯数比 = 歯数2 / 歯数1
        転位係数2 = 0.0#
        工具圧力角1 = CDbl(Instance.TextBox6.Text)
        歯直角圧力角1 = 工具圧力角1 * (pi / 180.0#)
        Dim 正面かみあい圧力角1 As Double
        ' This starts at 0, so the radian value on the next line is also 0, because 0 times pi /
        ' 180 is 0. 歯直角二面圧力角1 below works the same way and gives 二面圧力角1 = 0.
        Dim かみあい圧力角1 As Double = 0.0#
        正面かみあい圧力角1 = かみあい圧力角1 * (pi / 180.0#)
        歯直角二面圧力角1 = 0.0#
        二面圧力角1 = 歯直角二面圧力角1 * (pi / 180.0#)
        転位係数1 = CDbl(Instance.TextBox7.Text)
        β1余弦 = 0.0#
        かみあい率1 = 0.0#
        歯直角モジュール1 = CDbl(Instance.TextBox8.Text)
        歯幅1 = CDbl(Instance.TextBox11.Text)
        歯幅2 = CDbl(Instance.TextBox10.Text)
        歯末のたけ1 = 歯直角モジュール1
        歯元のたけ1 = 1.25 * 歯直角モジュール1
        歯末のたけ2 = 歯直角モジュール1
        歯元のたけ2 = 1.25 * 歯直角モジュール1
        並列数1 = CDbl(Instance.TextBox9.Text)
        並列数2 = CDbl(Instance.TextBox12.Text)
        ピッチ円直径1 = CDbl(Instance.TextBox16.Text)
        ピッチ円直径2 = CDbl(Instance.TextBox15.Text)
        基礎円直径1 = CDbl(Instance.TextBox14.Text)
        基礎円直径2 = CDbl(Instance.TextBox13.Text)
        歯元径1 = CDbl(Instance.TextBox18.Text)
        歯元径2 = CDbl(Instance.TextBox17.Text)
        インボリュート関数1 = CDbl(Instance.TextBox46.Text)
        インボリュート角1 = インボリュート関数1 * (pi / 180.0#)
        インボリュート関数2 = CDbl(Instance.TextBox44.Text)
        インボリュート角2 = インボリュート関数2 * (pi / 180.0#)
        歯数比 = 1.0# / 歯数比
        mm = 1000000.0#

        ' Nothing above writes to the form, so a conversion failure in the reads leaves this form
        ' untouched.
        Instance.TextBox3.Text = CStr(歯数2)
        ' TextBox1, 2, 4, 6 and 8 are read above but not written, so the pressure angle, helix
        ' angle, shift sum, tool angle and module entries stay as they are. Only the per-gear
        ' boxes change places. A tooth count such as "30.50" comes back as "30.5" because it
        ' passes through Double.
        Instance.TextBox19.Text = CStr(歯数1)
        ' 歯数比 was built as z2 / z1 from the old pair and then inverted, which equals new z2 / new
        ' z1. Example: 20 and 50 teeth give 2.5, inverted to 0.4 for the swapped pair 50 and 20. A
        ' zero first tooth count gives Infinity rather than an exception, and the inversion turns
        ' it into 0. Both counts zero give NaN.
        Instance.TextBox5.Text = CStr(歯数比)
        ' TextBox4 holds the shift sum and TextBox7 one gear's shift, so the other gear's shift is
        ' the sum minus x1. Example: sum 0.5 and x1 0.3 give 0.2 as the new entry.
        Instance.TextBox7.Text = CStr(転位係数和 - 転位係数1)
        ' Face widths 11/10 and parallel counts 9/12 come from locals read before any write. The
        ' two boxes of a pair can therefore be written in either order without one taking its own
        ' new value.
        Instance.TextBox11.Text = CStr(歯幅2)
        Instance.TextBox10.Text = CStr(歯幅1)
        Instance.TextBox9.Text = CStr(並列数2)
        Instance.TextBox12.Text = CStr(並列数1)
        ' Pitch circle 16/15, base circle 14/13 and root diameter 18/17 follow the same pattern.
        ' Each value goes through Double and back to text with CStr, in the current culture's
        ' format.
        Instance.TextBox16.Text = CStr(ピッチ円直径2)
        Instance.TextBox15.Text = CStr(ピッチ円直径1)
        Instance.TextBox14.Text = CStr(基礎円直径2)
        Instance.TextBox13.Text = CStr(基礎円直径1)
        Instance.TextBox18.Text = CStr(歯元径2)
        Instance.TextBox17.Text = CStr(歯元径1)
        ' TextBox46 and TextBox44 are exchanged from their raw entries. The degree-to-radian
        ' results computed from them above are not what goes back, so an entry of 20 in one box
        ' appears as 20 in the other, not as 0.349.
        Instance.TextBox46.Text = CStr(インボリュート関数2)
        Instance.TextBox44.Text = CStr(インボリュート関数1)

        ' Runs after the main form holds the swapped values and before any detail-form value is
        ' read.
        Instance.基本諸元設計確定コントロール()

        ' These receive HomeDetailSettingsForm entries through CDbl, so every box they come from
        ' must hold a number. An empty or non-numeric box stops the click after the main form has
        ' already been rewritten.
        Dim 原動車歯数1, 従動車回転数1, 設計回転比1, 歯直角モジュール2, 中心距離1, 中心距離2, 中心距離3, 中心距離4 As Double
        ' The nine small/large dimension pairs are held here. The small side reads TextBox152,
        ' 137, 138, 151, 146, 147, 150, 148 and 149, and all eighteen are read before any of them
        ' is rewritten.
        Dim 小歯車寸法1, 大歯車寸法1, 小歯車寸法2, 小歯車寸法3, 大歯車寸法2, 大歯車寸法3, 小歯車寸法4, 大歯車寸法4, 小歯車寸法5, 小歯車寸法6, 大歯車寸法5, 大歯車寸法6, 小歯車寸法7, 大歯車寸法7, 小歯車寸法8, 小歯車寸法9, 大歯車寸法8, 大歯車寸法9 As Double
        Dim 歯車諸元5, 歯車諸元6, 歯車諸元7, 歯車諸元8, 小歯車歯先分岐点1, 小歯車歯先分岐点2 As Double
        ' The …10 and …11 flags hold "True" or "False" as strings. They are the only flags written
        ' back as both checked and unchecked.
        Dim 小歯車選択11, 大歯車選択11, 小歯車選択10, 大歯車選択10 As String
        ' The …選択2 and …選択3 names here are Doubles that hold -1 for checked and 0 otherwise. The
        ' 歯車諸元 and 大歯車基礎円 names hold numeric box values.
        Dim 歯車諸元1, 歯車諸元2, 歯車諸元3, 歯車諸元4, 大歯車基礎円1, 大歯車基礎円2, 小歯車選択3, 大歯車選択3, 小歯車選択2, 大歯車選択2 As Double
        Dim 小歯車選択1, 大歯車選択1 As String
        Dim 小歯車係数1, 小歯車係数2, 大歯車係数1, 大歯車係数2, 大歯車歯先分岐点1, 大歯車歯先分岐点2 As Double
        ' Values kept as String are copied back verbatim. Values read through CDbl come back in
        ' CStr form, so "20.0" shows as "20" after a swap. Both conversions use the current
        ' culture's decimal separator.
        Dim 小歯車バックラッシ1, 小歯車バックラッシ2, 大歯車ピッチ線高さ1, 工具下端高さ1 As String
        ' Each of these Doubles takes one box of a HomeDetailSettings2Form pair, and it is read
        ' just before that pair is exchanged near the end of the handler.
        Dim 歯先円値1, 歯先円値2, 大歯車幅広面1, 大歯車幅広面2, 歯幅おおよそ1, 歯幅おおよそ2, 制御記号1, 制御記号2, 比1, 比2 As Double
        Dim 小歯車選択14, 大歯車選択14 As String
        Dim 大歯車歯先円直径1, 大歯車歯先円直径2, レベル1, レベル2 As Double
        ' These are Strings, so the six boxes they come from (TextBox16, 50, 35, 42, 13 and 47)
        ' are never parsed. Empty or non-numeric text there cannot raise an exception and is moved
        ' unchanged.
        Dim 原動側減速比1, 従動車歯数2, 実かみあい率2, 中心距離5, 実歯幅1, 重なり率2 As String
        Dim 小歯車係数3, 小歯車係数4, 小歯車係数5, 大歯車係数3, 大歯車係数4, 大歯車係数5, 小歯車選択5, 小歯車選択7, 小歯車選択9, 大歯車選択5, 大歯車選択7, 大歯車選択9 As Double
        ' The …4, …6 and …8 flags are strings and the …5, …7 and …9 flags are Doubles. Each kind
        ' is checked back the matching way, with CBool for the strings and a comparison with -1
        ' for the Doubles.
        Dim 小歯車選択4, 小歯車選択6, 小歯車選択8, 大歯車選択4, 大歯車選択6, 大歯車選択8 As String

        ' These two boxes and the four read below are captured before 米印入力 runs and written back
        ' after it, so that call cannot leave its own text in them.
        Dim ホーム詳細設定1 As String = HomeDetailSettingsForm.Instance.TextBox88.Text
        ' Every read and write on this form goes through the one HomeDetailSettingsForm.Instance,
        ' so the text captured here is the text later put back into the same control.
        Dim ホーム詳細設定2 As String = HomeDetailSettingsForm.Instance.TextBox90.Text

        Dim 歯形描画用媒介変数2, 歯直角モジュール4, かみあい始め直径3, かみあい始め直径4, 基礎円直径4, 最大歯元当たり始め直径1, 歯直角モジュール3, 歯形描画用媒介変数1 As Double
        ' 大歯車歯先高さ2 holds TextBox91 and the two pitch circle names hold TextBox17 and TextBox51.
        ' Because they are strings, their text goes back character for character, with no culture
        ' formatting.
        Dim 大歯車歯先高さ2, ピッチ円直径3, ピッチ円直径4 As String
        Dim 小歯車歯先円直径3, 小歯車歯先円直径4, 歯元円直径2, 歯元円直径3 As Double
        Dim 小歯車選択12, 大歯車選択12 As String
        Dim 小歯車基礎円1, 小歯車基礎円2 As Double
        Dim 小歯車選択13, 大歯車選択13 As String
        ' その他1 to 4 come from TextBox87, 86, 85 and 84. The 幅広面, 補正値 and リード pairs are taken from
        ' HomeDetailSettings2Form later, not from this form.
        Dim その他1, その他2, その他3, その他4, 小歯車幅広面1, 小歯車幅広面2, 小歯車歯先円直径1, 小歯車歯先円直径2, 歯車補正値1, 歯車補正値2, 小歯車リード1, 小歯車リード2 As Double

        Dim 歯先円高さ1 As String = HomeDetailSettingsForm.Instance.TextBox94.Text
        大歯車歯先高さ2 = HomeDetailSettingsForm.Instance.TextBox91.Text
        大歯車ピッチ線高さ1 = HomeDetailSettingsForm.Instance.TextBox103.Text
        工具下端高さ1 = HomeDetailSettingsForm.Instance.TextBox110.Text

        ' Works on 設定歯車設定, not on the same-named buttons of HomeDetailSettingsForm. If
        ' RadioButton56 is unchecked it is checked; if it is checked, RadioButton55 is checked
        ' instead.
        If 設定歯車設定.Instance.RadioButton56.Checked = False Then
            設定歯車設定.Instance.RadioButton56.Checked = True
        ElseIf 設定歯車設定.Instance.RadioButton56.Checked = True Then
            設定歯車設定.Instance.RadioButton55.Checked = True
        End If

        原動車歯数1 = CDbl(HomeDetailSettingsForm.Instance.TextBox7.Text)
        従動車回転数1 = CDbl(HomeDetailSettingsForm.Instance.TextBox57.Text)
        設計回転比1 = CDbl(HomeDetailSettingsForm.Instance.TextBox54.Text)
        歯直角モジュール2 = CDbl(HomeDetailSettingsForm.Instance.TextBox10.Text)
        中心距離1 = CDbl(HomeDetailSettingsForm.Instance.TextBox40.Text)
        中心距離2 = CDbl(HomeDetailSettingsForm.Instance.TextBox41.Text)
        中心距離3 = CDbl(HomeDetailSettingsForm.Instance.TextBox30.Text)
        中心距離4 = CDbl(HomeDetailSettingsForm.Instance.TextBox56.Text)
        小歯車バックラッシ1 = HomeDetailSettingsForm.Instance.TextBox27.Text
        小歯車バックラッシ2 = HomeDetailSettingsForm.Instance.TextBox53.Text
        小歯車歯先円直径1 = CDbl(HomeDetailSettingsForm.Instance.TextBox3.Text)
        小歯車歯先円直径2 = CDbl(HomeDetailSettingsForm.Instance.TextBox55.Text)
        ピッチ円直径3 = HomeDetailSettingsForm.Instance.TextBox17.Text
        ピッチ円直径4 = HomeDetailSettingsForm.Instance.TextBox51.Text
        原動側減速比1 = HomeDetailSettingsForm.Instance.TextBox16.Text
        従動車歯数2 = HomeDetailSettingsForm.Instance.TextBox50.Text
        実かみあい率2 = HomeDetailSettingsForm.Instance.TextBox35.Text
        中心距離5 = HomeDetailSettingsForm.Instance.TextBox42.Text
        実歯幅1 = HomeDetailSettingsForm.Instance.TextBox13.Text
        重なり率2 = HomeDetailSettingsForm.Instance.TextBox47.Text

        Dim 大歯車補正値1, 大歯車補正値2, 小歯車補正値1, 小歯車補正値2, 小歯車仮想歯先分岐点1, 小歯車仮想歯先分岐点2 As Double
        ' The small-gear settings TextBox124, 126 and 127 and the large-gear settings TextBox136,
        ' 134 and 135 are parsed here. Later each small-gear box receives the large-gear value and
        ' each large-gear box the small-gear one.
        Dim 小歯車設定1 As Double = CDbl(HomeDetailSettingsForm.Instance.TextBox124.Text)
        ' This is declared without a value and assigned two lines down from TextBox136, so it
        ' stays 0 only for the lines in between.
        Dim 大歯車設定1 As Double
        Dim 小歯車設定2 As Double = CDbl(HomeDetailSettingsForm.Instance.TextBox126.Text)
        Dim 小歯車設定3 As Double = CDbl(HomeDetailSettingsForm.Instance.TextBox127.Text)
        大歯車設定1 = CDbl(HomeDetailSettingsForm.Instance.TextBox136.Text)
        Dim 大歯車設定2 As Double = CDbl(HomeDetailSettingsForm.Instance.TextBox134.Text)
        Dim 大歯車設定3 As Double = CDbl(HomeDetailSettingsForm.Instance.TextBox135.Text)

        小歯車寸法1 = CDbl(HomeDetailSettingsForm.Instance.TextBox152.Text)
        小歯車寸法2 = CDbl(HomeDetailSettingsForm.Instance.TextBox137.Text)
        小歯車寸法3 = CDbl(HomeDetailSettingsForm.Instance.TextBox138.Text)
        大歯車寸法1 = CDbl(HomeDetailSettingsForm.Instance.TextBox133.Text)
        大歯車寸法2 = CDbl(HomeDetailSettingsForm.Instance.TextBox144.Text)
        大歯車寸法3 = CDbl(HomeDetailSettingsForm.Instance.TextBox145.Text)
        小歯車寸法4 = CDbl(HomeDetailSettingsForm.Instance.TextBox151.Text)
        小歯車寸法5 = CDbl(HomeDetailSettingsForm.Instance.TextBox146.Text)
        小歯車寸法6 = CDbl(HomeDetailSettingsForm.Instance.TextBox147.Text)
        大歯車寸法4 = CDbl(HomeDetailSettingsForm.Instance.TextBox132.Text)
        大歯車寸法5 = CDbl(HomeDetailSettingsForm.Instance.TextBox153.Text)
        大歯車寸法6 = CDbl(HomeDetailSettingsForm.Instance.TextBox154.Text)
        小歯車寸法7 = CDbl(HomeDetailSettingsForm.Instance.TextBox150.Text)
        小歯車寸法8 = CDbl(HomeDetailSettingsForm.Instance.TextBox148.Text)
        小歯車寸法9 = CDbl(HomeDetailSettingsForm.Instance.TextBox149.Text)
        大歯車寸法7 = CDbl(HomeDetailSettingsForm.Instance.TextBox131.Text)
        大歯車寸法8 = CDbl(HomeDetailSettingsForm.Instance.TextBox155.Text)
        大歯車寸法9 = CDbl(HomeDetailSettingsForm.Instance.TextBox156.Text)

        基礎円直径4 = CDbl(HomeDetailSettingsForm.Instance.TextBox2.Text)
        最大歯元当たり始め直径1 = CDbl(HomeDetailSettingsForm.Instance.TextBox5.Text)
        歯直角モジュール3 = CDbl(HomeDetailSettingsForm.Instance.TextBox28.Text)
        歯形描画用媒介変数1 = CDbl(HomeDetailSettingsForm.Instance.TextBox6.Text)

        ' Every radio button state is saved before any radio button is written. On a Windows Forms
        ' radio button with auto-check on, setting Checked to True clears the other radio buttons
        ' in the same container. A state read after a write could therefore already show the
        ' result of the exchange.
        If HomeDetailSettingsForm.Instance.RadioButton11.Checked = True Then
            小歯車選択1 = CStr(True)
        Else
            小歯車選択1 = CStr(False)
        End If
        ' -1 is stored because it is the numeric value of True in VB. The write-back later tests
        ' for exactly -1, so 0 means the partner button is left as it is.
        If HomeDetailSettingsForm.Instance.RadioButton72.Checked = True Then
            小歯車選択2 = -1
        Else
            小歯車選択2 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton71.Checked = True Then
            小歯車選択3 = -1
        Else
            小歯車選択3 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton15.Checked = True Then
            大歯車選択1 = CStr(True)
        Else
            大歯車選択1 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton22.Checked = True Then
            大歯車選択2 = -1
        Else
            大歯車選択2 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton19.Checked = True Then
            大歯車選択3 = -1
        Else
            大歯車選択3 = 0
        End If

        小歯車係数1 = CDbl(HomeDetailSettingsForm.Instance.TextBox78.Text)
        小歯車係数2 = CDbl(HomeDetailSettingsForm.Instance.TextBox76.Text)
        大歯車係数1 = CDbl(HomeDetailSettingsForm.Instance.TextBox77.Text)
        大歯車係数2 = CDbl(HomeDetailSettingsForm.Instance.TextBox75.Text)

        ' For the pairs 25/35 through 30/32, buttons 25, 26, 29, 35, 33 and 31 are saved as
        ' strings and 27, 28, 30, 36, 34 and 32 as Doubles.
        If HomeDetailSettingsForm.Instance.RadioButton25.Checked = True Then
            小歯車選択4 = CStr(True)
        Else
            小歯車選択4 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton27.Checked = True Then
            小歯車選択5 = -1
        Else
            小歯車選択5 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton26.Checked = True Then
            小歯車選択6 = CStr(True)
        Else
            小歯車選択6 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton28.Checked = True Then
            小歯車選択7 = -1
        Else
            小歯車選択7 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton29.Checked = True Then
            小歯車選択8 = CStr(True)
        Else
            小歯車選択8 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton30.Checked = True Then
            小歯車選択9 = -1
        Else
            小歯車選択9 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton35.Checked = True Then
            大歯車選択4 = CStr(True)
        Else
            大歯車選択4 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton36.Checked = True Then
            大歯車選択5 = -1
        Else
            大歯車選択5 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton33.Checked = True Then
            大歯車選択6 = CStr(True)
        Else
            大歯車選択6 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton34.Checked = True Then
            大歯車選択7 = -1
        Else
            大歯車選択7 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton31.Checked = True Then
            大歯車選択8 = CStr(True)
        Else
            大歯車選択8 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton32.Checked = True Then
            大歯車選択9 = -1
        Else
            大歯車選択9 = 0
        End If

        小歯車係数3 = CDbl(HomeDetailSettingsForm.Instance.TextBox72.Text)
        小歯車係数4 = CDbl(HomeDetailSettingsForm.Instance.TextBox70.Text)
        小歯車係数5 = CDbl(HomeDetailSettingsForm.Instance.TextBox74.Text)
        大歯車係数3 = CDbl(HomeDetailSettingsForm.Instance.TextBox71.Text)
        大歯車係数4 = CDbl(HomeDetailSettingsForm.Instance.TextBox69.Text)
        大歯車係数5 = CDbl(HomeDetailSettingsForm.Instance.TextBox73.Text)

        ' 小歯車選択10 reads RadioButton60 and is later written to RadioButton58, and 大歯車選択10 reads 58
        ' and goes to 60. The …11 flags cross 59 and 57 the same way.
        If HomeDetailSettingsForm.Instance.RadioButton60.Checked = True Then
            小歯車選択10 = CStr(True)
        Else
            小歯車選択10 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton58.Checked = True Then
            大歯車選択10 = CStr(True)
        Else
            大歯車選択10 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton59.Checked = True Then
            小歯車選択11 = CStr(True)
        Else
            小歯車選択11 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton57.Checked = True Then
            大歯車選択11 = CStr(True)
        Else
            大歯車選択11 = CStr(False)
        End If

        歯車諸元1 = CDbl(HomeDetailSettingsForm.Instance.TextBox44.Text)
        歯車諸元2 = CDbl(HomeDetailSettingsForm.Instance.TextBox43.Text)
        歯車諸元3 = CDbl(HomeDetailSettingsForm.Instance.TextBox38.Text)
        歯車諸元4 = CDbl(HomeDetailSettingsForm.Instance.TextBox36.Text)
        歯車諸元5 = CDbl(HomeDetailSettingsForm.Instance.TextBox105.Text)
        歯車諸元6 = CDbl(HomeDetailSettingsForm.Instance.TextBox107.Text)
        歯車諸元7 = CDbl(HomeDetailSettingsForm.Instance.TextBox104.Text)
        歯車諸元8 = CDbl(HomeDetailSettingsForm.Instance.TextBox106.Text)

        ' All six of these string flags are read before any of RadioButton51, 56, 46, 47, 54 or 55
        ' is set, so each one holds the state from before this handler wrote those buttons.
        If HomeDetailSettingsForm.Instance.RadioButton51.Checked = True Then
            小歯車選択12 = CStr(True)
        Else
            小歯車選択12 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton56.Checked = True Then
            大歯車選択12 = CStr(True)
        Else
            大歯車選択12 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton46.Checked = True Then
            小歯車選択13 = CStr(True)
        Else
            小歯車選択13 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton47.Checked = True Then
            大歯車選択13 = CStr(True)
        Else
            大歯車選択13 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton54.Checked = True Then
            小歯車選択14 = CStr(True)
        Else
            小歯車選択14 = CStr(False)
        End If
        If HomeDetailSettingsForm.Instance.RadioButton55.Checked = True Then
            大歯車選択14 = CStr(True)
        Else
            大歯車選択14 = CStr(False)
        End If

        その他1 = CDbl(HomeDetailSettingsForm.Instance.TextBox87.Text)
        その他2 = CDbl(HomeDetailSettingsForm.Instance.TextBox86.Text)
        その他3 = CDbl(HomeDetailSettingsForm.Instance.TextBox85.Text)
        その他4 = CDbl(HomeDetailSettingsForm.Instance.TextBox84.Text)

        小歯車歯先円直径3 = CDbl(HomeDetailSettingsForm.Instance.TextBox99.Text)
        小歯車歯先円直径4 = CDbl(HomeDetailSettingsForm.Instance.TextBox119.Text)
        歯形描画用媒介変数2 = CDbl(HomeDetailSettingsForm.Instance.TextBox100.Text)
        歯直角モジュール4 = CDbl(HomeDetailSettingsForm.Instance.TextBox114.Text)
        大歯車歯先円直径1 = CDbl(HomeDetailSettingsForm.Instance.TextBox97.Text)
        大歯車歯先円直径2 = CDbl(HomeDetailSettingsForm.Instance.TextBox117.Text)

        ' Called between the reads and the writes of this form. Every box it could change here is
        ' then rewritten from the saved locals.
        HomeDetailSettingsForm.Instance.米印入力()

        ' The first four are restored to their own boxes. The last two exchange TextBox103 and
        ' TextBox110.
        HomeDetailSettingsForm.Instance.TextBox88.Text = ホーム詳細設定1
        HomeDetailSettingsForm.Instance.TextBox90.Text = ホーム詳細設定2
        HomeDetailSettingsForm.Instance.TextBox94.Text = 歯先円高さ1
        HomeDetailSettingsForm.Instance.TextBox91.Text = 大歯車歯先高さ2
        HomeDetailSettingsForm.Instance.TextBox103.Text = 工具下端高さ1
        HomeDetailSettingsForm.Instance.TextBox110.Text = 大歯車ピッチ線高さ1

        ' The variable names do not match what is moved; go by box numbers. The pairs exchanged
        ' are TextBox7/57, 54/40, 10/41 and 30/56.
        HomeDetailSettingsForm.Instance.TextBox7.Text = CStr(従動車回転数1)
        ' From here on, every HomeDetailSettingsForm write uses only locals captured before 米印入力
        ' ran, so any text that call put into these boxes is replaced.
        HomeDetailSettingsForm.Instance.TextBox57.Text = CStr(原動車歯数1)
        HomeDetailSettingsForm.Instance.TextBox54.Text = CStr(中心距離1)
        HomeDetailSettingsForm.Instance.TextBox10.Text = CStr(中心距離2)
        HomeDetailSettingsForm.Instance.TextBox40.Text = CStr(設計回転比1)
        HomeDetailSettingsForm.Instance.TextBox41.Text = CStr(歯直角モジュール2)
        ' TextBox30 and TextBox56 both went through CDbl, so they come back in CStr form, for
        ' example "120.00" as "120".
        HomeDetailSettingsForm.Instance.TextBox30.Text = CStr(中心距離4)
        HomeDetailSettingsForm.Instance.TextBox56.Text = CStr(中心距離3)
        ' Backlash and pitch-circle pairs are moved as strings, so their text is kept exactly,
        ' even when empty.
        HomeDetailSettingsForm.Instance.TextBox27.Text = 小歯車バックラッシ2
        HomeDetailSettingsForm.Instance.TextBox53.Text = 小歯車バックラッシ1
        ' TextBox3 and 55 are parsed and reformatted. The pitch circle boxes 17 and 51 next to
        ' them are strings and keep their exact text.
        HomeDetailSettingsForm.Instance.TextBox3.Text = CStr(小歯車歯先円直径2)
        HomeDetailSettingsForm.Instance.TextBox55.Text = CStr(小歯車歯先円直径1)
        HomeDetailSettingsForm.Instance.TextBox17.Text = ピッチ円直径4
        HomeDetailSettingsForm.Instance.TextBox51.Text = ピッチ円直径3
        ' Pairs here are TextBox16/50, 35/42 and 13/47.
        HomeDetailSettingsForm.Instance.TextBox16.Text = 従動車歯数2
        HomeDetailSettingsForm.Instance.TextBox50.Text = 原動側減速比1
        HomeDetailSettingsForm.Instance.TextBox35.Text = 中心距離5
        HomeDetailSettingsForm.Instance.TextBox42.Text = 実かみあい率2
        HomeDetailSettingsForm.Instance.TextBox13.Text = 重なり率2
        HomeDetailSettingsForm.Instance.TextBox47.Text = 実歯幅1

        ' Setting pairs 124/136, 126/134 and 127/135.
        HomeDetailSettingsForm.Instance.TextBox124.Text = CStr(大歯車設定1)
        HomeDetailSettingsForm.Instance.TextBox126.Text = CStr(大歯車設定2)
        HomeDetailSettingsForm.Instance.TextBox127.Text = CStr(大歯車設定3)
        ' The small-gear values saved from TextBox124, 126 and 127 go to the large-gear boxes 136,
        ' 134 and 135, completing each setting pair.
        HomeDetailSettingsForm.Instance.TextBox136.Text = CStr(小歯車設定1)
        HomeDetailSettingsForm.Instance.TextBox134.Text = CStr(小歯車設定2)
        HomeDetailSettingsForm.Instance.TextBox135.Text = CStr(小歯車設定3)

        ' Dimension pairs 152/133, 137/144, 138/145, 151/132, 146/153, 147/154, 150/131, 148/155
        ' and 149/156.
        HomeDetailSettingsForm.Instance.TextBox152.Text = CStr(大歯車寸法1)
        ' All eighteen dimension boxes were parsed, so each returns in CStr form, for example
        ' "1.500" as "1.5". Each pair is crossed using the two locals read for it.
        HomeDetailSettingsForm.Instance.TextBox137.Text = CStr(大歯車寸法2)
        HomeDetailSettingsForm.Instance.TextBox138.Text = CStr(大歯車寸法3)
        HomeDetailSettingsForm.Instance.TextBox133.Text = CStr(小歯車寸法1)
        HomeDetailSettingsForm.Instance.TextBox144.Text = CStr(小歯車寸法2)
        HomeDetailSettingsForm.Instance.TextBox145.Text = CStr(小歯車寸法3)
        HomeDetailSettingsForm.Instance.TextBox151.Text = CStr(大歯車寸法4)
        HomeDetailSettingsForm.Instance.TextBox146.Text = CStr(大歯車寸法5)
        HomeDetailSettingsForm.Instance.TextBox147.Text = CStr(大歯車寸法6)
        HomeDetailSettingsForm.Instance.TextBox132.Text = CStr(小歯車寸法4)
        HomeDetailSettingsForm.Instance.TextBox153.Text = CStr(小歯車寸法5)
        HomeDetailSettingsForm.Instance.TextBox154.Text = CStr(小歯車寸法6)
        HomeDetailSettingsForm.Instance.TextBox150.Text = CStr(大歯車寸法7)
        HomeDetailSettingsForm.Instance.TextBox148.Text = CStr(大歯車寸法8)
        HomeDetailSettingsForm.Instance.TextBox149.Text = CStr(大歯車寸法9)
        HomeDetailSettingsForm.Instance.TextBox131.Text = CStr(小歯車寸法7)
        HomeDetailSettingsForm.Instance.TextBox155.Text = CStr(小歯車寸法8)
        HomeDetailSettingsForm.Instance.TextBox156.Text = CStr(小歯車寸法9)

        ' Exchanges TextBox2 with 28 and TextBox5 with 6.
        HomeDetailSettingsForm.Instance.TextBox2.Text = CStr(歯直角モジュール3)
        ' The locals read from TextBox2 and TextBox28 carry different quantity names. The exchange
        ' follows the box numbers, not those names.
        HomeDetailSettingsForm.Instance.TextBox5.Text = CStr(歯形描画用媒介変数1)
        HomeDetailSettingsForm.Instance.TextBox28.Text = CStr(基礎円直径4)
        HomeDetailSettingsForm.Instance.TextBox6.Text = CStr(最大歯元当たり始め直径1)

        ' Each button takes its partner's old state: 11 with 15, 72 with 22, 71 with 19. Only True
        ' is ever written, so a button whose partner was unchecked keeps whatever state it has.
        ' String flags hold CStr(True), i.e. "True", which CBool reads back. Numeric flags use -1
        ' for checked, the numeric value of True in VB.
        If CBool(大歯車選択1) Then
            ' CStr(Boolean) gives only "True" or "False", and CBool reads both back, so this
            ' conversion receives only values the handler stored itself.
            HomeDetailSettingsForm.Instance.RadioButton11.Checked = True
        End If
        ' This is true only when RadioButton22 was checked at capture time, because the stored
        ' value is then exactly -1. Otherwise RadioButton72 is not written at all.
        If 大歯車選択2 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton72.Checked = True
        End If
        If 大歯車選択3 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton71.Checked = True
        End If
        If CBool(小歯車選択1) Then
            ' RadioButton15 takes RadioButton11's saved state. That state was captured before
            ' RadioButton11 was set just above, so it shows the state from before the exchange.
            HomeDetailSettingsForm.Instance.RadioButton15.Checked = True
        End If
        If 小歯車選択2 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton22.Checked = True
        End If
        If 小歯車選択3 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton19.Checked = True
        End If

        ' Coefficient pairs 78/77 and 76/75.
        HomeDetailSettingsForm.Instance.TextBox78.Text = CStr(大歯車係数1)
        HomeDetailSettingsForm.Instance.TextBox76.Text = CStr(大歯車係数2)
        HomeDetailSettingsForm.Instance.TextBox77.Text = CStr(小歯車係数1)
        HomeDetailSettingsForm.Instance.TextBox75.Text = CStr(小歯車係数2)

        ' Same True-only rule for pairs 25/35, 27/36, 26/33, 28/34, 29/31 and 30/32.
        If CBool(小歯車選択4) Then
            HomeDetailSettingsForm.Instance.RadioButton35.Checked = True
        End If
        ' 小歯車選択5 came from RadioButton27, so RadioButton36 takes 27's earlier state.
        If 小歯車選択5 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton36.Checked = True
        End If
        If CBool(小歯車選択6) Then
            HomeDetailSettingsForm.Instance.RadioButton33.Checked = True
        End If
        If 小歯車選択7 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton34.Checked = True
        End If
        If CBool(小歯車選択8) Then
            HomeDetailSettingsForm.Instance.RadioButton31.Checked = True
        End If
        If 小歯車選択9 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton32.Checked = True
        End If
        ' This is the large-gear half of the pairs. RadioButton25 takes 35's saved state, 27 takes
        ' 36's, and so on down to 30 taking 32's.
        If CBool(大歯車選択4) Then
            HomeDetailSettingsForm.Instance.RadioButton25.Checked = True
        End If
        If 大歯車選択5 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton27.Checked = True
        End If
        If CBool(大歯車選択6) Then
            HomeDetailSettingsForm.Instance.RadioButton26.Checked = True
        End If
        If 大歯車選択7 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton28.Checked = True
        End If
        If CBool(大歯車選択8) Then
            HomeDetailSettingsForm.Instance.RadioButton29.Checked = True
        End If
        If 大歯車選択9 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton30.Checked = True
        End If

        ' Coefficient pairs 72/71, 70/69 and 74/73.
        HomeDetailSettingsForm.Instance.TextBox71.Text = CStr(小歯車係数3)
        HomeDetailSettingsForm.Instance.TextBox69.Text = CStr(小歯車係数4)
        HomeDetailSettingsForm.Instance.TextBox73.Text = CStr(小歯車係数5)
        HomeDetailSettingsForm.Instance.TextBox72.Text = CStr(大歯車係数3)
        HomeDetailSettingsForm.Instance.TextBox70.Text = CStr(大歯車係数4)
        HomeDetailSettingsForm.Instance.TextBox74.Text = CStr(大歯車係数5)

        ' Unlike the blocks above, these write both True and False, so 58/60 and 57/59 are fully
        ' exchanged.
        If CBool(小歯車選択10) Then
            HomeDetailSettingsForm.Instance.RadioButton58.Checked = True
        Else
            ' Clearing Checked does not check any other button. If both partners were unchecked
            ' before, both are unchecked afterwards.
            HomeDetailSettingsForm.Instance.RadioButton58.Checked = False
        End If
        If CBool(大歯車選択10) Then
            HomeDetailSettingsForm.Instance.RadioButton60.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton60.Checked = False
        End If
        If CBool(小歯車選択11) Then
            HomeDetailSettingsForm.Instance.RadioButton57.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton57.Checked = False
        End If
        If CBool(大歯車選択11) Then
            HomeDetailSettingsForm.Instance.RadioButton59.Checked = True
        Else
            ' These four writes run in a fixed order. If two of these buttons share a container, a
            ' later True can clear a button set earlier in the same block.
            HomeDetailSettingsForm.Instance.RadioButton59.Checked = False
        End If

        ' Pairs 44/43, 38/36, 105/107 and 104/106.
        HomeDetailSettingsForm.Instance.TextBox44.Text = CStr(歯車諸元2)
        HomeDetailSettingsForm.Instance.TextBox43.Text = CStr(歯車諸元1)
        HomeDetailSettingsForm.Instance.TextBox38.Text = CStr(歯車諸元4)
        HomeDetailSettingsForm.Instance.TextBox36.Text = CStr(歯車諸元3)
        HomeDetailSettingsForm.Instance.TextBox105.Text = CStr(歯車諸元6)
        HomeDetailSettingsForm.Instance.TextBox107.Text = CStr(歯車諸元5)
        HomeDetailSettingsForm.Instance.TextBox104.Text = CStr(歯車諸元8)
        HomeDetailSettingsForm.Instance.TextBox106.Text = CStr(歯車諸元7)

        ' Pairs 51/56, 46/47 and 54/55. The Else branches only reset the local string, so an
        ' unchecked partner leaves the button as it is.
        If CBool(小歯車選択12) Then
            ' This RadioButton56 belongs to HomeDetailSettingsForm and takes the RadioButton51
            ' state saved above.
            HomeDetailSettingsForm.Instance.RadioButton56.Checked = True
        Else
            小歯車選択12 = CStr(False)
        End If
        If CBool(大歯車選択12) Then
            HomeDetailSettingsForm.Instance.RadioButton51.Checked = True
        Else
            大歯車選択12 = CStr(False)
        End If
        If CBool(小歯車選択13) Then
            HomeDetailSettingsForm.Instance.RadioButton47.Checked = True
        Else
            小歯車選択13 = CStr(False)
        End If
        If CBool(大歯車選択13) Then
            HomeDetailSettingsForm.Instance.RadioButton46.Checked = True
        Else
            大歯車選択13 = CStr(False)
        End If
        If CBool(小歯車選択14) Then
            HomeDetailSettingsForm.Instance.RadioButton55.Checked = True
        Else
            小歯車選択14 = CStr(False)
        End If
        If CBool(大歯車選択14) Then
            ' 大歯車選択14 came from RadioButton55, so RadioButton54 takes 55's earlier state here.
            HomeDetailSettingsForm.Instance.RadioButton54.Checked = True
        Else
            大歯車選択14 = CStr(False)
        End If

        ' Pairs 87/86 and 85/84.
        HomeDetailSettingsForm.Instance.TextBox87.Text = CStr(その他2)
        ' その他2 came from TextBox86 and goes into TextBox87, and the reverse happens on this line.
        HomeDetailSettingsForm.Instance.TextBox86.Text = CStr(その他1)
        HomeDetailSettingsForm.Instance.TextBox85.Text = CStr(その他4)
        HomeDetailSettingsForm.Instance.TextBox84.Text = CStr(その他3)

        ' Pairs 99/119, 100/114 and 97/117.
        HomeDetailSettingsForm.Instance.TextBox99.Text = CStr(小歯車歯先円直径4)
        HomeDetailSettingsForm.Instance.TextBox119.Text = CStr(小歯車歯先円直径3)
        HomeDetailSettingsForm.Instance.TextBox100.Text = CStr(歯直角モジュール4)
        HomeDetailSettingsForm.Instance.TextBox114.Text = CStr(歯形描画用媒介変数2)
        ' The large-gear tip diameters read from TextBox97 and TextBox117 cross here, which
        ' completes the HomeDetailSettingsForm exchange before HomeDetailSettings2Form is touched.
        HomeDetailSettingsForm.Instance.TextBox97.Text = CStr(大歯車歯先円直径2)
        HomeDetailSettingsForm.Instance.TextBox117.Text = CStr(大歯車歯先円直径1)

        小歯車歯先分岐点1 = CDbl(HomeDetailSettings2Form.Instance.TextBox164.Text)
        小歯車歯先分岐点2 = CDbl(HomeDetailSettings2Form.Instance.TextBox162.Text)
        ' From here on, each HomeDetailSettings2Form pair is read and written together. Both boxes
        ' are read before either is written; otherwise the second box would receive its own new
        ' value. These reads come after 米印入力 has run.
        HomeDetailSettings2Form.Instance.TextBox164.Text = CStr(小歯車歯先分岐点2)
        ' These boxes belong to HomeDetailSettings2Form and are separate controls from any
        ' HomeDetailSettingsForm box with the same number.
        HomeDetailSettings2Form.Instance.TextBox162.Text = CStr(小歯車歯先分岐点1)

        大歯車歯先分岐点1 = CDbl(HomeDetailSettings2Form.Instance.TextBox169.Text)
        大歯車歯先分岐点2 = CDbl(HomeDetailSettings2Form.Instance.TextBox168.Text)
        ' If either read just above throws, the 164/162 pair is already exchanged while this pair
        ' and every later one keep their old values, on top of the fully rewritten main and detail
        ' forms.
        HomeDetailSettings2Form.Instance.TextBox169.Text = CStr(大歯車歯先分岐点2)
        HomeDetailSettings2Form.Instance.TextBox168.Text = CStr(大歯車歯先分岐点1)

        小歯車仮想歯先分岐点1 = CDbl(HomeDetailSettings2Form.Instance.TextBox167.Text)
        小歯車仮想歯先分岐点2 = CDbl(HomeDetailSettings2Form.Instance.TextBox166.Text)
        ' The virtual branch-point pair 167/166 is exchanged after both are parsed.
        HomeDetailSettings2Form.Instance.TextBox167.Text = CStr(小歯車仮想歯先分岐点2)
        HomeDetailSettings2Form.Instance.TextBox166.Text = CStr(小歯車仮想歯先分岐点1)

        小歯車基礎円1 = CDbl(HomeDetailSettings2Form.Instance.TextBox165.Text)
        小歯車基礎円2 = CDbl(HomeDetailSettings2Form.Instance.TextBox163.Text)
        ' The small-gear base circle pair 165/163 follows the same read-both-then-write pattern.
        HomeDetailSettings2Form.Instance.TextBox165.Text = CStr(小歯車基礎円2)
        HomeDetailSettings2Form.Instance.TextBox163.Text = CStr(小歯車基礎円1)

        大歯車基礎円1 = CDbl(HomeDetailSettings2Form.Instance.TextBox188.Text)
        大歯車基礎円2 = CDbl(HomeDetailSettings2Form.Instance.TextBox187.Text)
        ' The large-gear base circle pair is 188/187.
        HomeDetailSettings2Form.Instance.TextBox188.Text = CStr(大歯車基礎円2)
        HomeDetailSettings2Form.Instance.TextBox187.Text = CStr(大歯車基礎円1)

        小歯車リード1 = CDbl(HomeDetailSettings2Form.Instance.TextBox186.Text)
        小歯車リード2 = CDbl(HomeDetailSettings2Form.Instance.TextBox184.Text)
        ' The lead pair 186/184 is exchanged as numbers, so each lead comes back in CStr form.
        HomeDetailSettings2Form.Instance.TextBox186.Text = CStr(小歯車リード2)
        HomeDetailSettings2Form.Instance.TextBox184.Text = CStr(小歯車リード1)

        小歯車補正値1 = CDbl(HomeDetailSettings2Form.Instance.TextBox185.Text)
        小歯車補正値2 = CDbl(HomeDetailSettings2Form.Instance.TextBox183.Text)
        ' The small-gear correction pair is 185/183.
        HomeDetailSettings2Form.Instance.TextBox185.Text = CStr(小歯車補正値2)
        HomeDetailSettings2Form.Instance.TextBox183.Text = CStr(小歯車補正値1)

        歯車補正値1 = CDbl(HomeDetailSettings2Form.Instance.TextBox179.Text)
        歯車補正値2 = CDbl(HomeDetailSettings2Form.Instance.TextBox181.Text)
        ' TextBox179 and TextBox181 are crossed as one pair, separate from the 180/182 pair
        ' handled next.
        HomeDetailSettings2Form.Instance.TextBox179.Text = CStr(歯車補正値2)
        HomeDetailSettings2Form.Instance.TextBox181.Text = CStr(歯車補正値1)

        大歯車補正値1 = CDbl(HomeDetailSettings2Form.Instance.TextBox180.Text)
        大歯車補正値2 = CDbl(HomeDetailSettings2Form.Instance.TextBox182.Text)
        ' The large-gear correction pair is 180/182.
        HomeDetailSettings2Form.Instance.TextBox180.Text = CStr(大歯車補正値2)
        HomeDetailSettings2Form.Instance.TextBox182.Text = CStr(大歯車補正値1)

        歯先円値1 = CDbl(HomeDetailSettings2Form.Instance.TextBox42.Text)
        歯先円値2 = CDbl(HomeDetailSettings2Form.Instance.TextBox41.Text)
        ' TextBox42 and 41 here are HomeDetailSettings2Form controls, distinct from
        ' HomeDetailSettingsForm's TextBox42 and 41 exchanged earlier.
        HomeDetailSettings2Form.Instance.TextBox42.Text = CStr(歯先円値2)
        HomeDetailSettings2Form.Instance.TextBox41.Text = CStr(歯先円値1)

        歯幅おおよそ1 = CDbl(HomeDetailSettings2Form.Instance.TextBox20.Text)
        歯幅おおよそ2 = CDbl(HomeDetailSettings2Form.Instance.TextBox22.Text)
        ' The face-width pair TextBox20/22 on HomeDetailSettings2Form is exchanged.
        HomeDetailSettings2Form.Instance.TextBox20.Text = CStr(歯幅おおよそ2)
        HomeDetailSettings2Form.Instance.TextBox22.Text = CStr(歯幅おおよそ1)

        制御記号1 = CDbl(HomeDetailSettings2Form.Instance.TextBox24.Text)
        制御記号2 = CDbl(HomeDetailSettings2Form.Instance.TextBox23.Text)
        ' TextBox24 and TextBox23 are parsed as numbers, so they must hold numeric text for the
        ' handler to get this far.
        HomeDetailSettings2Form.Instance.TextBox24.Text = CStr(制御記号2)
        HomeDetailSettings2Form.Instance.TextBox23.Text = CStr(制御記号1)

        比1 = CDbl(HomeDetailSettings2Form.Instance.TextBox76.Text)
        比2 = CDbl(HomeDetailSettings2Form.Instance.TextBox77.Text)
        ' These TextBox76 and 77 belong to HomeDetailSettings2Form and are not the
        ' HomeDetailSettingsForm coefficient boxes of the same numbers.
        HomeDetailSettings2Form.Instance.TextBox76.Text = CStr(比2)
        HomeDetailSettings2Form.Instance.TextBox77.Text = CStr(比1)

        小歯車幅広面1 = CDbl(HomeDetailSettings2Form.Instance.TextBox207.Text)
        小歯車幅広面2 = CDbl(HomeDetailSettings2Form.Instance.TextBox198.Text)
        ' The small-gear wide-face pair is 207/198.
        HomeDetailSettings2Form.Instance.TextBox207.Text = CStr(小歯車幅広面2)
        HomeDetailSettings2Form.Instance.TextBox198.Text = CStr(小歯車幅広面1)

        大歯車幅広面1 = CDbl(HomeDetailSettings2Form.Instance.TextBox206.Text)
        大歯車幅広面2 = CDbl(HomeDetailSettings2Form.Instance.TextBox197.Text)
        ' The large-gear wide-face pair is 206/197.
        HomeDetailSettings2Form.Instance.TextBox206.Text = CStr(大歯車幅広面2)
        HomeDetailSettings2Form.Instance.TextBox197.Text = CStr(大歯車幅広面1)

        歯元円直径2 = CDbl(HomeDetailSettings2Form.Instance.TextBox190.Text)
        歯元円直径3 = CDbl(HomeDetailSettings2Form.Instance.TextBox200.Text)
        ' The root circle pair is 190/200.
        HomeDetailSettings2Form.Instance.TextBox190.Text = CStr(歯元円直径3)
        HomeDetailSettings2Form.Instance.TextBox200.Text = CStr(歯元円直径2)

        かみあい始め直径3 = CDbl(HomeDetailSettings2Form.Instance.TextBox192.Text)
        かみあい始め直径4 = CDbl(HomeDetailSettings2Form.Instance.TextBox202.Text)
        ' The mesh-start diameter pair is 192/202.
        HomeDetailSettings2Form.Instance.TextBox192.Text = CStr(かみあい始め直径4)
        HomeDetailSettings2Form.Instance.TextBox202.Text = CStr(かみあい始め直径3)

        レベル1 = CDbl(HomeDetailSettings2Form.Instance.TextBox189.Text)
        レベル2 = CDbl(HomeDetailSettings2Form.Instance.TextBox199.Text)
        ' This is the last pair. After it, each exchanged box holds its partner's earlier value,
        ' and nothing further in this handler recomputes from them.
        HomeDetailSettings2Form.Instance.TextBox189.Text = CStr(レベル2)
        HomeDetailSettings2Form.Instance.TextBox199.Text = CStr(レベル1)

    End Sub

#End Region

End Class
