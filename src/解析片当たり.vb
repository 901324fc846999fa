''' <summary>
''' Runs a two-stage analysis that works only through the state of shared singleton forms, and also
''' reports the entry assembly's directory. 片当たりコントロール first checks the analysis-precision entry and
''' reads numeric settings from four calculation tables into locals. For each stage it then stores
''' the user's current radio-button and checkbox choices as -1/0 flags, forces fixed choices, runs
''' that stage's analysis objects and writes the stored choices back. Stage one runs
''' ToothSurfaceAnalysisForm and ToothFlankAnalysisForm, and stage two runs 解析接触面等. Stage one's
''' flags are restored before stage two stores its own, while RadioButton28 and, when RadioButton66
''' is checked, the precision value stay overridden until the very end.
''' </summary>
Public Class 解析片当たり
    ''' <summary>
    ''' Gives the directory part of the entry assembly's Location, so a path such as
    ''' D:\tools\run.exe yields D:\tools.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        '返される最後に\はない
        Dim assem As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly returns Nothing when the process has no managed entry point, and
        ' callers then get an empty string instead of an exception.
        If assem Is Nothing Then
            Return ""
        End If
        'Assembly.Location プロパティは、読み込んだファイルがあるディレクトリも含んだパス
        Return System.IO.Path.GetDirectoryName(assem.Location)
    End Function
    ''' <summary>
    ''' Runs stage one, the tooth-surface analysis, and then stage two, the contact-surface
    ''' analysis. Before each stage it forces chosen form controls and afterwards puts back what the
    ''' user had, so the settings forms look unchanged once the method returns normally.
    ''' </summary>
    Public Sub 片当たりコントロール()
        図解析図.Instance.TabControl1.SelectedTab = 図解析図.Instance.TabPage4
        図解析図.Instance.Refresh()
        Dim Ｅ, ＮＯ, ＲＡＤ As Double
        Dim zp, Φp0, xGp0, z0, Ω, J, K, TQ, θ, hy, B0, γae2, fποe2 As Double
        Dim m2, α0, B1, B2, Dα, ΔC, αδ, B3, Dβ As Double
        Dim 歯幅, t, BHu, BHO, BHOb, betaｂ, zB, BBu, BBo, BBob, CCD, DE, HII, XSUMM, YSUMM, NF,
            RG1, RG2, RG0, Rgu, Ra1, Ra2, Rb1, Rb2, Ru, w, Oi, x1, y1, z1,
            Q1u, Q1o, s1u, s1o, epsilonwu, epsilonαu, epsilonwo, epsilonαo, HW,
            xG, yG, phi, bhud As Double
        Dim rho1, rho2 As Double
        Dim HI1, HI2, HIP1, HIP2, BHU2, Tqo As Double
        Dim Rd, AA As Double
        Dim SF, CF, CC, RCFLAG, IFG, 着色範囲, 着色数, 料金表示本数, ITT As Integer
        Dim HE, P, PTF, BF, BUF, WT, CFG, HFG, GFG As Double
        Dim VOR_Color, VOR_range, slide_Color, slide_range, angle_Color, angle_range, transerror_Color, transerror_range,
            gearangle_Color, gearangle_range, tempe_Color, tempe_range, stress_Color, stress_range As Double
        Dim VOR_min, VOR_max, slide_min, slide_max, angle_min, angle_max, transerror_min, transerror_max,
            gearangle_min, gearangle_max, tempe_min, tempe_max, stress_min, stress_max As Double
        Dim DPRO, PCMI, DCPY, XLLM As Double
        Dim CMZ, FWAT, XLAM, Q1, Q2, ELL1, NK As Double
        Dim HA1, BHF As Double
        Dim 解析精度値保存, 解析精度下限, 円周率 As Double

        ' With RadioButton20 selected, a non-dismissable notice is shown because its button is
        ' hidden and disabled. It is closed only after stage two finishes.
        If HomeDetailSettings2Form.Instance.RadioButton20.Checked Then
            My.Forms.各種コーション表示.Show()
            My.Forms.各種コーション表示.Location = New Point(0, 500)
            My.Forms.各種コーション表示.Label1.Text = "時間がかかります．解析図１左上の進度表示ボックスで進度を確認してください．"
            My.Forms.各種コーション表示.Label2.Text = ""
            My.Forms.各種コーション表示.Button1.Enabled = False
            My.Forms.各種コーション表示.Button1.Visible = False
            My.Forms.各種コーション表示.Refresh()
        End If
        図解析図.Instance.TextBox13.Text = ""
        図解析図.Instance.TextBox12.Text = ""

        解析精度下限 = HomeDetailSettings2Form.Instance.TextBox12.Text
        ' The precision in TextBox10 must lie between the lower limit from TextBox12 and 1000,
        ' both inclusive. Under late binding both texts are converted to Double, so non-numeric
        ' text raises a conversion exception. For example, with a limit of 10 an entry of 5 is
        ' rejected: the field is cleared, tab page 5 is shown and the method exits before any
        ' control is changed.
        If HomeDetailSettings2Form.Instance.TextBox10.Text < 解析精度下限 Then
            HomeDetailSettings2Form.Instance.Show()
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage5
            HomeDetailSettings2Form.Instance.Refresh()
            HomeDetailSettings2Form.Instance.TextBox10.Text = ""
            My.Forms.各種コーション表示.Show()
            My.Forms.各種コーション表示.Location = New Point(0, 500)
            My.Forms.各種コーション表示.Label1.Text = "数値を有効範囲内で入力してください．"
            My.Forms.各種コーション表示.Label2.Text = "   "
            Exit Sub
        ElseIf HomeDetailSettings2Form.Instance.TextBox10.Text > 1000 Then
            HomeDetailSettings2Form.Instance.Show()
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage5
            HomeDetailSettings2Form.Instance.Refresh()
            HomeDetailSettings2Form.Instance.TextBox10.Text = ""
            My.Forms.各種コーション表示.Show()
            My.Forms.各種コーション表示.Location = New Point(0, 500)
            My.Forms.各種コーション表示.Label1.Text = "数値を有効範囲内で入力してください．"
            My.Forms.各種コーション表示.Label2.Text = "   "
            Exit Sub
        End If

        ' When RadioButton66 is set, the run uses the maximum accepted value of 1000, and the
        ' user's entry is stored so it can be written back at the end.
        If HomeDetailSettings2Form.Instance.RadioButton66.Checked Then
            解析精度値保存 = HomeDetailSettings2Form.Instance.TextBox10.Text
            HomeDetailSettings2Form.Instance.TextBox10.Text = 1000
        End If

        円周率 = 3.14159265358979

        ' The declared size does not matter because the array returned by 解析設定 replaces this one.
        ' Each index read below must exist in the returned array and keeps a fixed meaning.
        Dim 診断設定計算値(60) As Double
        診断設定計算値 = ホーム.Instance.解析設定()
        歯幅 = 診断設定計算値(5)
        ＮＯ = 診断設定計算値(30)
        Ｅ = 診断設定計算値(33)
        zp = 診断設定計算値(39)
        ＲＡＤ = 診断設定計算値(36)
        Φp0 = 診断設定計算値(40)
        xGp0 = 診断設定計算値(41)
        z0 = 診断設定計算値(2)
        Ω = 診断設定計算値(10)
        t = 診断設定計算値(15)
        J = 診断設定計算値(11)
        K = 診断設定計算値(12)
        TQ = 診断設定計算値(37)
        θ = 診断設定計算値(25)
        ' These four values come straight from text boxes, so they are converted implicitly to
        ' Double when assigned.
        hy = HomeDetailSettings2Form.Instance.TextBox3.Text
        B0 = HomeDetailSettings2Form.Instance.TextBox2.Text
        γae2 = HomeDetailSettings2Form.Instance.TextBox4.Text
        fποe2 = HomeDetailSettings2Form.Instance.TextBox5.Text
        ' Like the array above, this one is replaced by the result of 歯車設定, and its indices 1 and
        ' 11 to 24 are read.
        Dim 歯車設定計算値(60) As Double
        歯車設定計算値 = 設定歯車設定.Instance.歯車設定()
        m2 = 歯車設定計算値(1)
        α0 = 歯車設定計算値(11)
        B1 = 歯車設定計算値(12)
        B2 = 歯車設定計算値(13)
        Dα = 歯車設定計算値(14)
        ΔC = 歯車設定計算値(21)
        αδ = 歯車設定計算値(22)
        B3 = 歯車設定計算値(23)
        Dβ = 歯車設定計算値(24)

        ' Index 48 only gives a starting value for 料金表示本数; the value is overwritten later whenever
        ' one of the four matching radio buttons is checked.
        Dim 表示設定内部計算値(60) As Double
        表示設定内部計算値 = 設定表示設定.Instance.表示設定()
        料金表示本数 = 表示設定内部計算値(48)
        SF = 表示設定内部計算値(1)
        CF = 表示設定内部計算値(2)
        CC = 表示設定内部計算値(3)
        HE = 表示設定内部計算値(4)
        RCFLAG = 表示設定内部計算値(5)
        P = 表示設定内部計算値(6)
        PTF = 表示設定内部計算値(7)
        BF = 表示設定内部計算値(8)
        BUF = 表示設定内部計算値(9)
        WT = 表示設定内部計算値(10)
        IFG = 表示設定内部計算値(11)
        CFG = 表示設定内部計算値(12)
        HFG = 表示設定内部計算値(13)
        GFG = 表示設定内部計算値(49)
        着色範囲 = 表示設定内部計算値(14)
        着色数 = 表示設定内部計算値(15)
        VOR_Color = 表示設定内部計算値(16)
        VOR_range = 表示設定内部計算値(17)
        slide_Color = 表示設定内部計算値(18)
        slide_range = 表示設定内部計算値(19)
        angle_Color = 表示設定内部計算値(20)
        angle_range = 表示設定内部計算値(21)
        transerror_Color = 表示設定内部計算値(22)
        transerror_range = 表示設定内部計算値(23)
        gearangle_Color = 表示設定内部計算値(24)
        gearangle_range = 表示設定内部計算値(25)
        tempe_Color = 表示設定内部計算値(26)
        tempe_range = 表示設定内部計算値(27)
        stress_Color = 表示設定内部計算値(28)
        stress_range = 表示設定内部計算値(29)
        VOR_min = 表示設定内部計算値(30)
        VOR_max = 表示設定内部計算値(31)
        slide_min = 表示設定内部計算値(32)
        slide_max = 表示設定内部計算値(33)
        angle_min = 表示設定内部計算値(34)
        angle_max = 表示設定内部計算値(35)
        transerror_min = 表示設定内部計算値(36)
        transerror_max = 表示設定内部計算値(37)
        gearangle_min = 表示設定内部計算値(38)
        gearangle_max = 表示設定内部計算値(39)
        tempe_min = 表示設定内部計算値(40)
        tempe_max = 表示設定内部計算値(41)
        stress_min = 表示設定内部計算値(42)
        stress_max = 表示設定内部計算値(43)
        DPRO = 表示設定内部計算値(44)
        PCMI = 表示設定内部計算値(45)
        DCPY = 表示設定内部計算値(46)
        XLLM = 表示設定内部計算値(47)

        ' IFG is read from index 11 above and is replaced here by CF, so the value at index 11
        ' does not survive in IFG.
        IFG = CF
        CMZ = HFG
        FWAT = GFG
        XLAM = 着色数
        Q1 = transerror_range
        Q2 = gearangle_Color
        ELL1 = gearangle_range
        NK = tempe_Color

        ' The design table is indexed up to 73. The slot meanings follow the order used by 諸元設計,
        ' for example index 11 being the count of calculation points.
        Dim 設計諸元設計計算値(300) As Double
        設計諸元設計計算値 = 設計諸元設計.Instance.諸元設計()
        NF = 設計諸元設計計算値(11) '計算点数
        HII = 設計諸元設計計算値(1)
        XSUMM = 設計諸元設計計算値(3)
        YSUMM = 設計諸元設計計算値(4)
        CCD = 設計諸元設計計算値(12)
        DE = 設計諸元設計計算値(13)
        BHu = 設計諸元設計計算値(14)
        BHO = 設計諸元設計計算値(15)
        BHOb = 設計諸元設計計算値(16)
        BBu = 設計諸元設計計算値(17)
        BBo = 設計諸元設計計算値(18)
        BBob = 設計諸元設計計算値(19)
        betaｂ = 設計諸元設計計算値(20)
        Ru = 設計諸元設計計算値(2)
        Ra1 = 設計諸元設計計算値(31)
        Ra2 = 設計諸元設計計算値(32)
        Rb1 = 設計諸元設計計算値(33)
        Rb2 = 設計諸元設計計算値(34)
        RG1 = 設計諸元設計計算値(35)
        RG2 = 設計諸元設計計算値(36)
        RG0 = 設計諸元設計計算値(37)
        Rgu = 設計諸元設計計算値(38)
        xG = 設計諸元設計計算値(41)
        yG = 設計諸元設計計算値(42)
        phi = 設計諸元設計計算値(43)
        bhud = 設計諸元設計計算値(44)
        HIP1 = 設計諸元設計計算値(45)
        HIP2 = 設計諸元設計計算値(46)
        s1u = 設計諸元設計計算値(39)
        s1o = 設計諸元設計計算値(40)
        x1 = 設計諸元設計計算値(52)
        y1 = 設計諸元設計計算値(53)
        z1 = 設計諸元設計計算値(54)
        zB = 設計諸元設計計算値(55)
        epsilonwu = 設計諸元設計計算値(58)
        epsilonαu = 設計諸元設計計算値(59)
        epsilonwo = 設計諸元設計計算値(60)
        epsilonαo = 設計諸元設計計算値(61)
        Q1u = 設計諸元設計計算値(62)
        Q1o = 設計諸元設計計算値(63)
        Oi = 設計諸元設計計算値(64)
        w = 設計諸元設計計算値(65)
        HW = 設計諸元設計計算値(66)
        Rd = 設計諸元設計計算値(67)
        AA = 設計諸元設計計算値(68)
        HI1 = 設計諸元設計計算値(69)
        HI2 = 設計諸元設計計算値(73)
        Tqo = 設計諸元設計計算値(71)
        BHU2 = 設計諸元設計計算値(72)
        rho1 = 設計諸元設計計算値(56)
        rho2 = 設計諸元設計計算値(57)

        ' HA1 stores the RadioButton28 state as -1 or 0 before the button is forced on. It is
        ' restored only after both stages, so RadioButton28 stays checked throughout.
        If ホーム.Instance.RadioButton28.Checked Then
            HA1 = -1
        End If
        If ホーム.Instance.RadioButton28.Checked = False Then
            HA1 = 0
        End If
        ホーム.Instance.RadioButton28.Checked = True
        ' Stores which of the four display-count buttons is checked. If none is checked, the table
        ' value from index 48 is kept, and it is restored later only when it is 1 to 4.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            料金表示本数 = 1
        ElseIf 設定表示設定.Instance.RadioButton42.Checked Then
            料金表示本数 = 2
        ElseIf 設定表示設定.Instance.RadioButton34.Checked Then
            料金表示本数 = 3
        ElseIf 設定表示設定.Instance.RadioButton40.Checked Then
            料金表示本数 = 4
        End If
        設定表示設定.Instance.RadioButton34.Checked = True
        ITT = 25
        ホーム.Instance.RadioButton5.Checked = True
        ' The flags are Integers that hold -1 for checked and 0 for unchecked, matching VB's
        ' numeric value of True, and they are compared against -1 when restored.
        Dim KB, PCLRF0, PCLRF1, PCLRF2, PCLRF3, PCLRF4, PCLRF5, MG1, MG2, MF1L, MG1L, KBF, MG3L, MG1LH As Integer
        ' Stage one stores the user's choices for CheckBoxes 33, 32 and 30 and RadioButtons 1, 2,
        ' 3, 6, 7 and 8 before overriding some of them.
        If HomeDetailSettingsForm.Instance.CheckBox33.Checked Then
            PCLRF2 = -1 '噛み合い番号色
        Else
            PCLRF2 = 0
        End If
        If HomeDetailSettingsForm.Instance.CheckBox32.Checked Then
            PCLRF1 = -1 '基準円色
        Else
            PCLRF1 = 0
        End If
        If HomeDetailSettingsForm.Instance.CheckBox30.Checked Then
            PCLRF0 = -1 '基礎円色
        Else
            PCLRF0 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton1.Checked Then
            MG2 = -1
        Else
            MG2 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton2.Checked Then
            KB = -1
        Else
            KB = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton3.Checked Then
            MG1 = -1
        Else
            MG1 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked Then
            MF1L = -1
        Else
            MF1L = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then
            MG1L = -1
        Else
            MG1L = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked Then
            KBF = -1 '荷重分布条件解析
        Else
            KBF = 0
        End If
        ' These are the fixed choices that are in effect while the stage-one analysis objects run.
        HomeDetailSettingsForm.Instance.CheckBox33.Checked = True '噛み合い番号色
        HomeDetailSettingsForm.Instance.CheckBox32.Checked = True '基準円色
        HomeDetailSettingsForm.Instance.CheckBox30.Checked = False '基礎円色
        HomeDetailSettingsForm.Instance.RadioButton1.Checked = True 'ラック工具
        HomeDetailSettingsForm.Instance.RadioButton6.Checked = True '駆動側(赤←緑)

        図解析図.Instance.Show()
        図解析図.Instance.Refresh()
        図解析図.Instance.BringToFront()

        '*** -----------------------------------------------------
        ' (歯面１)
        '*** -----------------------------------------------------
        Dim 解析歯面１c As New ToothSurfaceAnalysisForm
        解析歯面１c.歯面１コントロール()
        ' The surface analysis runs first and its data is exported afterwards, each through a
        ' freshly created form instance.
        Dim 解析歯面１Ｂc As New ToothFlankAnalysisForm
        解析歯面１Ｂc.ExportToothSurfaceData()

        図解析図.Instance.Refresh()

        ' Puts back the display-count button captured before stage one and then selects
        ' RadioButton26.
        If 料金表示本数 = 1 Then
            設定表示設定.Instance.RadioButton41.Checked = True
        ElseIf 料金表示本数 = 2 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        ElseIf 料金表示本数 = 3 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        ElseIf 料金表示本数 = 4 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        ホーム.Instance.RadioButton26.Checked = True
        ' Each stored stage-one flag is written back, so a control the user had unchecked is
        ' unchecked again even though it was forced on.
        If PCLRF2 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox33.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox33.Checked = False
        End If
        If PCLRF1 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox32.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox32.Checked = False
        End If
        If PCLRF0 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox30.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox30.Checked = False
        End If
        If MG2 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = False
        End If
        If KB = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton2.Checked = False
        End If
        If MG1 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton3.Checked = False
        End If
        If MF1L = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton6.Checked = False
        End If
        If MG1L = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton7.Checked = False
        End If
        If KBF = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton8.Checked = False
        End If

        ' BHF stores the RadioButton27 state before stage two forces it on, and it is restored
        ' right after the contact analysis.
        If ホーム.Instance.RadioButton27.Checked Then
            BHF = -1
        End If
        If ホーム.Instance.RadioButton27.Checked = False Then
            BHF = 0
        End If
        ホーム.Instance.RadioButton27.Checked = True
        ' Captures the display count again. Because it was just restored, this normally reads the
        ' user's original choice, not the stage-one forced button.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            料金表示本数 = 1
        ElseIf 設定表示設定.Instance.RadioButton42.Checked Then
            料金表示本数 = 2
        ElseIf 設定表示設定.Instance.RadioButton34.Checked Then
            料金表示本数 = 3
        ElseIf 設定表示設定.Instance.RadioButton40.Checked Then
            料金表示本数 = 4
        End If
        設定表示設定.Instance.RadioButton40.Checked = True
        ホーム.Instance.RadioButton7.Checked = True
        ' Stage two stores CheckBoxes 55, 54 and 52 and RadioButtons 10 and 9 in the same -1/0
        ' form.
        If HomeDetailSettingsForm.Instance.CheckBox55.Checked Then
            PCLRF5 = -1 '噛み合い番号色
        Else
            PCLRF5 = 0
        End If
        If HomeDetailSettingsForm.Instance.CheckBox54.Checked Then
            PCLRF4 = -1 '基準円色
        Else
            PCLRF4 = 0
        End If
        If HomeDetailSettingsForm.Instance.CheckBox52.Checked Then
            PCLRF3 = -1 '基礎円色
        Else
            PCLRF3 = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton10.Checked Then
            MG3L = -1
        Else
            MG3L = 0
        End If
        If HomeDetailSettingsForm.Instance.RadioButton9.Checked Then
            MG1LH = -1
        Else
            MG1LH = 0
        End If
        ' These are the fixed choices in effect while the contact-surface analysis runs.
        HomeDetailSettingsForm.Instance.CheckBox55.Checked = True
        HomeDetailSettingsForm.Instance.CheckBox54.Checked = True
        HomeDetailSettingsForm.Instance.CheckBox52.Checked = False
        HomeDetailSettingsForm.Instance.RadioButton9.Checked = True
        '*** -----------------------------------------------------
        ' (接触面)
        '*** -----------------------------------------------------
        図解析図.Instance.Refresh()
        ' The contact-surface analysis runs only after stage one's settings have been restored and
        ' stage two's have been forced.
        Dim 接触面等c As New 解析接触面等
        接触面等c.接触面等コントロール()
        図解析図.Instance.Refresh()
        ' After the run, TextBox12 on the analysis view is set to 100, but only in the long-run
        ' notice mode.
        If HomeDetailSettings2Form.Instance.RadioButton20.Checked Then
            図解析図.Instance.TextBox12.Text = 100 '片当り図のパターン数
            図解析図.Instance.Refresh()
        End If
        ' Restores RadioButton27 right after stage two and before the remaining controls.
        If BHF = -1 Then
            ホーム.Instance.RadioButton27.Checked = True
        End If
        If BHF = 0 Then
            ホーム.Instance.RadioButton27.Checked = False
        End If
        ' The notice is moved back to the origin and then closed. This is reached only on a normal
        ' finish, since the early validation exits leave it as it was.
        If HomeDetailSettings2Form.Instance.RadioButton20.Checked Then
            My.Forms.各種コーション表示.Location = New Point(0, 0)
            My.Forms.各種コーション表示.Close()
        End If
        ' Puts back the display-count button captured before stage two.
        If 料金表示本数 = 1 Then
            設定表示設定.Instance.RadioButton41.Checked = True
        ElseIf 料金表示本数 = 2 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        ElseIf 料金表示本数 = 3 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        ElseIf 料金表示本数 = 4 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        ホーム.Instance.RadioButton26.Checked = True
        ' Writes back the stage-two flags in the same way as the stage-one restore.
        If PCLRF5 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox55.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox55.Checked = False
        End If
        If PCLRF4 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox54.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox54.Checked = False
        End If
        If PCLRF3 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox52.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox52.Checked = False
        End If
        If MG3L = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton10.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton10.Checked = False
        End If
        If MG1LH = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton9.Checked = True
        Else
            HomeDetailSettingsForm.Instance.RadioButton9.Checked = False
        End If
        ' Restores RadioButton28 only at this point, which is why it stayed forced on for both
        ' stages.
        If HA1 = -1 Then
            ホーム.Instance.RadioButton28.Checked = True
        End If
        If HA1 = 0 Then
            ホーム.Instance.RadioButton28.Checked = False
        End If

        ' Writes back the precision entry saved before the run, but only if RadioButton66 is still
        ' checked at this point.
        If HomeDetailSettings2Form.Instance.RadioButton66.Checked Then
            HomeDetailSettings2Form.Instance.TextBox10.Text = 解析精度値保存
        End If
    End Sub
End Class
