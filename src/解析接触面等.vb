'=========================================================
'＊[Spurgear332.解析接触面等]
'        [接触面等コントロール]
'
'=========================================================
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 解析接触面等
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even when disposing the components container throws;
        ' components stays Nothing only if InitializeComponent has not run.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "解析接触面等"
    End Sub

    ''' <summary>
    ''' Returns the folder holding the process's entry executable, or an empty string when
    ''' GetEntryAssembly returns Nothing, as it does when the process was started from unmanaged
    ''' code.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim ass As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetEntryAssembly()
        If ass Is Nothing Then
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(ass.Location)
    End Function
    'ExeファイルのあるFolderを得る
    '---------------------------------------
    '*********************************
    '*****[　接触面等コントロール　]******
    '*********************************
    Sub 接触面等コントロール()
        Dim 変数範囲() As Double
        Dim 表示設定() As Double
        Dim 解析設定() As Double
        Dim pai As Double
        Dim heleMawari As Double

        ' Plusminus and zurasi_ab start at 0 and become 1 only when their radio buttons are
        ' checked; either one being 1 forces RadioButton40 on before any computation.
        Dim Plusminus As Double
        If 設定表示設定.Instance.RadioButton42.Checked = True Then
            Plusminus = 1
        End If

        Dim zurasi_ab As Double
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            zurasi_ab = 1
        End If

        If Plusminus = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If

        If zurasi_ab = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If

        '★数値定義
        pai = 3.14159265358979

        ' The array created by ReDim is replaced by the one ホーム.Instance.解析設定 returns, so the
        ' valid indices are those of the returned array, and every index read below must exist in
        ' it.
        ReDim 解析設定(60)
        解析設定 = ホーム.Instance.解析設定()

        Dim mawasi As Double = 解析設定(5)
        Dim Soutaku As Double = 解析設定(30)
        Dim SeikeiEn_hosei As Double = 解析設定(33)
        Dim Dia_kaiteki, Dia_kaitenjiku As Double
        Dim Hele As Double = 解析設定(36)
        Dim Input_soutaku As Double = 解析設定(40)
        Dim Ouyou_nt_mei As Double = 解析設定(41)
        Dim Gijiku As Double = 解析設定(2)
        Dim Tensi_ana As Double = 解析設定(10)
        Dim Midaregeneti As Double = 解析設定(15)
        Dim Y_rev As Double = 解析設定(11)
        Dim ana_kaiten As Double = 解析設定(12)

        ReDim 表示設定(60)
        表示設定 = 設定表示設定.Instance.表示設定()

        ' Assigning a Double to an Integer rounds halves to the nearest even number, so a stored
        ' 2.5 becomes 2 and 3.5 becomes 4; the codes compared below only match as whole numbers.
        Dim juni As Integer = 表示設定(48)
        Dim koudo As Integer = 表示設定(1)

        Dim zikuhosei As Integer = 表示設定(11)

        Dim mawasi_settei As Integer = 表示設定(15)
        Dim Dia_heimen As Double = 表示設定(23)
        Dim Dia_kyu As Double = 表示設定(24)
        Dim Dia_kyu2000 As Double = 表示設定(25)
        Dim Dia_yama As Double = 表示設定(26)
        Dim jikuchigai As Integer = zikuhosei

        Dim 軸交差の捕正 As Double = Dia_kaiteki
        Dim 歯車1の収集回転数 As Double = Dia_kaitenjiku
        Dim Mawa2 As Double = mawasi_settei
        Dim hob_heimen As Double = Dia_heimen
        Dim hob_kyu As Double = Dia_kyu
        Dim hob_kyu2000 As Double = Dia_kyu2000
        Dim hob_yama As Double = Dia_yama

        '形状寸法値
        ReDim 変数範囲(45)
        変数範囲 = 設計各種.Instance.変数範囲()

        Dim Dim_mawasi As Double = 変数範囲(2)
        Dim Dim_gametu As Double = 変数範囲(3)
        Dim Dim_heimen As Double = 変数範囲(4)
        Dim Dim_yama As Double = 変数範囲(5)
        Dim Dim_maxmu1 As Double = 変数範囲(10)
        Dim Dim_minmu1 As Double = 変数範囲(11)


        Dim 歯車1の剣先位置1 As Double = 変数範囲(29)
        Dim 歯車1の剣先位置2 As Double = 変数範囲(30)

        Dim 歯車1の剣先位置3 As Double = 変数範囲(31)

        ' Only a 表示設定(15) value of 5 does any work: this case forces preset options, runs the
        ' computation chosen by mawasi (解析設定(5)), then puts back the options it overwrote, using
        ' values read at the start.
        Select Case Mawa2

            Case 5

                設定表示設定.Instance.RadioButton18.Checked = True
                ' TextBox14 is read as a Double, so non-numeric text throws here before any option
                ' has been changed; the computations run with the box at 0, and the saved number
                ' is written back at the end.
                Dim kaiteki_mawasi9 As Double = 設定表示設定.Instance.TextBox14.Text
                設定表示設定.Instance.TextBox14.Text = 0

                ' For modes 10, 12, 21 and 24 a companion flag switches RadioButton19 on for the
                ' run; the 表示設定(11) restore further down can then select a different button.
                If mawasi = 10 And Ouyou_nt_mei = 1 Then

                    設定表示設定.Instance.RadioButton19.Checked = True

                End If

                If mawasi = 12 And HomeDetailSettings2Form.Instance.RadioButton22.Checked = True Then


                    設定表示設定.Instance.RadioButton19.Checked = True

                End If

                If mawasi = 21 And Tensi_ana = 1 Then


                    設定表示設定.Instance.RadioButton19.Checked = True

                End If


                If mawasi = 24 And ana_kaiten = 1 Then

                    設定表示設定.Instance.RadioButton19.Checked = True

                End If

                設定表示設定.Instance.RadioButton50.Checked = True


                ' Mode 5 runs each routine whose checkbox is ticked, in this fixed order;
                ' PlotToothContactLinesAlt is tied to both CheckBox23 and CheckBox14, so it runs
                ' twice when both are ticked.
                If mawasi = 5 Then

                    If HomeDetailSettingsForm.Instance.CheckBox44.Checked Then
                        ComputeToothContact()
                    End If


                    If HomeDetailSettingsForm.Instance.CheckBox43.Checked Then
                        CalculateToothFlankRqLines()
                    End If

                    If HomeDetailSettingsForm.Instance.CheckBox23.Checked Then
                        PlotToothContactLinesAlt()
                    End If


                    If HomeDetailSettingsForm.Instance.CheckBox41.Checked Then
                        PlotToothContactLines()
                    End If

                    If HomeDetailSettingsForm.Instance.CheckBox14.Checked Then
                        PlotToothContactLinesAlt()

                    End If

                End If


                If mawasi = 7 Then

                    ' Hele (解析設定(36)) equal to 2 runs one computation and 1 sweeps an angle range;
                    ' any other value runs nothing in mode 7.
                    Select Case Hele

                        Case 2

                            ComputeToothContact()

                        Case 1

                            Dim heleMawari2 As Double = 設定表示設定.Instance.TextBox12.Text
                            ' Hele_f and Hele_t convert 変数範囲(10) and 変数範囲(11) from radians to
                            ' degrees, and the range is cut into hob_heimen * 10 steps; for
                            ' example f = 0, t = 10 and hob_heimen = 1 give a step of 1.
                            Dim Hele_f As Double = Dim_maxmu1 * (180 / pai)
                            Dim Hele_t As Double = Dim_minmu1 * (180 / pai)
                            Dim Hele_k As Double = hob_heimen * 10
                            Dim hele_fk As Double = (Hele_t - Hele_f) / Hele_k
                            ' Shrinking the step by 0.01% keeps its sign and stops accumulated
                            ' rounding from pushing the final value past Hele_t: with a step of
                            ' 0.9999 the loop visits 0, 0.9999, up to 9.999, which is 11 values.
                            hele_fk = hele_fk - 0.0001 * hele_fk / Math.Abs(hele_fk)

                            ' A negative step makes the loop count down when Dim_maxmu1 exceeds
                            ' Dim_minmu1; each pass writes the angle into TextBox12 before
                            ' ComputeToothContact, and the text saved in heleMawari2 is put back
                            ' after the loop.
                            For heleMawari = Hele_f To Hele_t Step hele_fk
                                設定表示設定.Instance.TextBox12.Text = heleMawari
                                ComputeToothContact()
                            Next
                            設定表示設定.Instance.TextBox12.Text = heleMawari2
                    End Select

                End If


                ' Modes 10, 12 and 21 each run a single computation with the options forced above.
                If mawasi = 10 Then
                    ComputeToothContact()
                End If


                If mawasi = 12 Then
                    ComputeToothContact()
                End If

                If mawasi = 21 Then
                    ComputeToothContact()
                End If


                If mawasi = 24 Then


                    ' Mode 24 first runs once with the current options; the optional forced runs
                    ' below come after this run.
                    ComputeToothContact()

                    '日付処理

                    Dim bunkatu_nen1_max_bool As String
                    Dim bunkatu_nen1_min_bool As String
                    Dim bunkatu_nen2_max_bool As String
                    Dim bunkatu_nen2_min_bool As String
                    Dim bunkatu_nen1_bool As String


                    ' These five options are recorded before the forced runs overwrite them,
                    ' and are restored after the forced runs. The strings hold "True" or "False" and
                    ' convert back when compared.
                    If HomeDetailSettingsForm.Instance.CheckBox55.Checked = True Then
                        bunkatu_nen1_max_bool = True
                    Else
                        bunkatu_nen1_max_bool = False
                    End If

                    If HomeDetailSettingsForm.Instance.CheckBox54.Checked = True Then
                        bunkatu_nen1_min_bool = True
                    Else
                        bunkatu_nen1_min_bool = False
                    End If

                    If HomeDetailSettingsForm.Instance.CheckBox52.Checked = True Then
                        bunkatu_nen2_max_bool = True
                    Else
                        bunkatu_nen2_max_bool = False
                    End If
                    If HomeDetailSettingsForm.Instance.RadioButton9.Checked = True Then
                        bunkatu_nen2_min_bool = True
                    Else
                        bunkatu_nen2_min_bool = False
                    End If

                    If HomeDetailSettingsForm.Instance.RadioButton10.Checked = True Then
                        bunkatu_nen1_bool = True
                    Else
                        bunkatu_nen1_bool = False
                    End If

                    ' CheckBox3 forces a run with CheckBox55 on and CheckBox54 off, and CheckBox5
                    ' forces one with those two reversed; both clear CheckBox52 and select
                    ' RadioButton9 and ホーム's RadioButton7. When both are ticked, the CheckBox3 run
                    ' comes first.
                    If mawasi = 24 And HomeDetailSettings2Form.Instance.CheckBox3.Checked = True Then
                        ホーム.Instance.RadioButton7.Checked = True
                        HomeDetailSettingsForm.Instance.CheckBox55.Checked = True
                        HomeDetailSettingsForm.Instance.CheckBox54.Checked = False
                        HomeDetailSettingsForm.Instance.CheckBox52.Checked = False
                        HomeDetailSettingsForm.Instance.RadioButton9.Checked = True
                        ComputeToothContact()
                    End If


                    If mawasi = 24 And HomeDetailSettings2Form.Instance.CheckBox5.Checked = True Then
                        ホーム.Instance.RadioButton7.Checked = True
                        HomeDetailSettingsForm.Instance.CheckBox55.Checked = False
                        HomeDetailSettingsForm.Instance.CheckBox54.Checked = True
                        HomeDetailSettingsForm.Instance.CheckBox52.Checked = False
                        HomeDetailSettingsForm.Instance.RadioButton9.Checked = True
                        ComputeToothContact()
                    End If


                    ホーム.Instance.RadioButton9.Checked = True

                    ' ホーム's RadioButton9 is selected unconditionally just above rather than
                    ' restored from a saved value; only the five detail options below are restored
                    ' from the strings.
                    If bunkatu_nen1_max_bool = True Then
                        HomeDetailSettingsForm.Instance.CheckBox55.Checked = True
                    Else
                        HomeDetailSettingsForm.Instance.CheckBox55.Checked = False
                    End If

                    If bunkatu_nen1_min_bool = True Then
                        HomeDetailSettingsForm.Instance.CheckBox54.Checked = True
                    Else
                        HomeDetailSettingsForm.Instance.CheckBox54.Checked = False
                    End If

                    If bunkatu_nen2_max_bool = True Then
                        HomeDetailSettingsForm.Instance.CheckBox52.Checked = True
                    Else
                        HomeDetailSettingsForm.Instance.CheckBox52.Checked = False
                    End If

                    If bunkatu_nen2_min_bool = True Then
                        HomeDetailSettingsForm.Instance.RadioButton9.Checked = True
                    Else
                        HomeDetailSettingsForm.Instance.RadioButton9.Checked = False
                    End If

                    If bunkatu_nen1_bool = True Then
                        HomeDetailSettingsForm.Instance.RadioButton10.Checked = True
                    Else
                        HomeDetailSettingsForm.Instance.RadioButton10.Checked = False
                    End If

                End If

                ' This puts back the option read as 表示設定(11) at the start (1, 2 and 4 for
                ' RadioButton19, 18 and 16). Other values leave RadioButton18 checked from the start
                ' of this mode.
                If jikuchigai = 1 Then
                    設定表示設定.Instance.RadioButton19.Checked = True
                End If

                If jikuchigai = 2 Then
                    設定表示設定.Instance.RadioButton18.Checked = True
                End If

                If jikuchigai = 4 Then
                    設定表示設定.Instance.RadioButton16.Checked = True
                End If


                設定表示設定.Instance.TextBox14.Text = kaiteki_mawasi9

                ' Soutaku (解析設定(30)) values 1, 2 and 4 select RadioButton7, 6 and 8; any other
                ' value leaves the detail form's selection as the runs left it.
                If Soutaku = 1 Then

                    HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                ElseIf Soutaku = 2 Then

                    HomeDetailSettingsForm.Instance.RadioButton6.Checked = True

                ElseIf Soutaku = 4 Then

                    HomeDetailSettingsForm.Instance.RadioButton8.Checked = True

                End If


                ' RadioButton50 was forced on at the start of this case, so koudo 1 keeps it and
                ' koudo 2 moves the choice to RadioButton44; any other value leaves RadioButton50
                ' selected.
                If koudo = 1 Then
                    設定表示設定.Instance.RadioButton50.Checked = True

                ElseIf koudo = 2 Then
                    設定表示設定.Instance.RadioButton44.Checked = True

                End If

                ' The mapping is not in order: SeikeiEn_hosei values 1, 3 and 2 select
                ' RadioButton1, 2 and 3 respectively, and other values change nothing.
                If SeikeiEn_hosei = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton1.Checked = True

                ElseIf SeikeiEn_hosei = 3 Then
                    HomeDetailSettingsForm.Instance.RadioButton2.Checked = True

                ElseIf SeikeiEn_hosei = 2 Then
                    HomeDetailSettingsForm.Instance.RadioButton3.Checked = True


                End If


        End Select

        Select Case Mawa2

            Case 1

        End Select

    End Sub

End Class
