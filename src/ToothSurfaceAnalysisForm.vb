' Builds a tooth-surface analysis run from settings held on other singleton forms, drives repeated
' calls to 歯面１ with adjusted angle values, and frames the run with numbered comma-separated text
' records. 歯面１コントロール first reads the arrays from ホーム, 設定歯車設定 and 設計諸元設計. When BK0 asks for a user
' file it opens a save dialog, and when TN is 2 or 4 it also writes a fixed system file. It then
' computes a start angle, writes it into 設定表示設定.TextBox12 before each 歯面１ pass, and afterwards
' restores the text boxes and radio buttons it changed. Finally it appends closing records and
' optionally calls 全歯面1表示 or 歯面1入力. The record counter n passes between the header and closing
' steps through HomeDetailSettingsForm2.TextBox13.
Imports System.Text
Imports System.IO
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ToothSurfaceAnalysisForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only builds the designer-created controls; all analysis work starts in 歯面１コントロール.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Releases the designer container before the base form, and the Finally block makes sure the
    ''' base Dispose still runs if that throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the container created in InitializeComponent. Dispose frees it only when disposing is
    ''' True.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "解析歯面１"
    End Sub

    ''' <summary>
    ''' Returns the folder of the entry executable, and every user and system file path in this form
    ''' is built by appending a backslash-prefixed subpath to it.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly can return Nothing when the process has no managed entry point, and
        ' then the caller gets an empty string and the paths become rooted at "\User\..." or
        ' "\System\...".
        If asm Is Nothing Then
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

    ''' <summary>
    ''' Runs one complete analysis job. Its steps are: read settings, optionally pick an output
    ''' file, write header records, run one or two 歯面１ passes per TN, restore the UI state, write
    ''' closing records, and then make the follow-up calls. Most inputs are read from text boxes by
    ''' implicit conversion to Double, so non-numeric text in any of them raises an
    ''' InvalidCastException partway through. That can leave a file header already written.
    ''' </summary>
    Sub 歯面１コントロール()
        Dim data_file As String
        Dim DR As String
        Dim n As Double
        Dim HA As Double
        Dim F0 As Double
        Dim Db As Double
        Dim delTHfi As Double
        Dim SEIGEN As Double
        Dim XAd As Double

        図解析図.Instance.TextBox14.Text = 0
        図解析図.Instance.Refresh()

        ' HA records that RadioButton34 was checked on entry. The lines below may switch the
        ' choice to RadioButton42, so the code cannot simply re-read the button later.
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            HA = 1
        End If

        ' F0 stays 0 unless RadioButton40 is checked. In the TN = 1 branch it enables the same
        ' angle correction as HA.
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            F0 = 1
        End If

        ' While the job runs, RadioButton42 is the resting selection. Each 歯面１ pass below
        ' re-checks RadioButton34 just before it runs and RadioButton42 just after, and the end of
        ' the method re-checks RadioButton34.
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If

        Dim BK0, GF, TN, NS, FH, LX00, BK, BJ0, L0, KR, Sa00, Sf00, F00, LY As Double
        Dim DT3, DT2, DT4, DT5 As Double
        Dim JS, GZ1, GZ11, GZ13, GZ14, GZ14b, GZ21, GZ22, GZ23, GZ24 As Double
        Dim M, TH1, KT, GM, K, HT, HT0, MX, YK, ROK, ROE, ZK, KA, ACTCA, MYK, AK, MM, A00, HJP, HA0, HF0, HJA, HJF,
            A2, A3, MC3, MD3, MG3, MH3, MI3, MJ3, A0, A1, Al, AU, Ar, BE, AC, AD, ae, AF, AG, AH, AI, AJ, AK0,
            CA0, CF0, CK0, CI0, BD0, BF0, LL, BC0, CO0, DK0, DB0, DTY0, DZZ0, BM0, DA0, DTY00, DZZ00, BL0, DZ0,
            DTY01, DZZ01, BN0, DY0, DTY02 As Double
        Dim FSgmtB, FSgmtW, FSgmtL, Db01, Dfi, Dbs, PCD, BETb, DELTAHa, XAfi, DELTAHAfi, delTH1, dTHs, THs, XAs As Double

        ' Pi is kept as a literal and used for all degree/radian conversions below, such as
        ' x·180/pai and pai·x/180.
        Dim pai As Double = 3.14159265358979


        Dim DATA0() As Double

        ' The ReDim allocation is replaced on the next line by the array that 解析設定 returns, so
        ' that returned array must hold at least index 41 for the reads below.
        ReDim DATA0(0 To 60)

        DATA0 = ホーム.Instance.解析設定()

        ' BK0 selects the output-file behaviour (1 or 34 write a user-chosen file; 1, 3 and 34
        ' trigger 歯面１ passes; 1 or 36 call 歯面1入力). TN selects the pass mode and whether the system
        ' file is written.
        BK0 = DATA0(5)
        GF = DATA0(30)
        KR = DATA0(10)
        TN = DATA0(33)
        NS = DATA0(39)
        FH = DATA0(15)
        LX00 = DATA0(36)

        BK = DATA0(40)

        BJ0 = DATA0(41)
        L0 = DATA0(2)
        Sa00 = DATA0(11)
        Sf00 = DATA0(12)
        F00 = DATA0(37)
        LY = DATA0(25)

        ' These text boxes are converted to Double on assignment, and an empty or non-numeric box
        ' throws here before any file is touched.
        DT3 = HomeDetailSettings2Form.Instance.TextBox3.Text
        DT2 = HomeDetailSettings2Form.Instance.TextBox2.Text
        DT4 = HomeDetailSettings2Form.Instance.TextBox4.Text
        DT5 = HomeDetailSettings2Form.Instance.TextBox5.Text

        Dim DATA5() As Double

        ReDim DATA5(0 To 60)

        ' The returned array must reach index 24. JS taken from index 12 is only a default,
        ' because the TN branches overwrite it from RadioButton36 and RadioButton35.
        DATA5 = 設定歯車設定.Instance.歯車設定()

        GZ1 = DATA5(1)
        GZ11 = DATA5(11)
        JS = DATA5(12)
        GZ13 = DATA5(13)
        GZ14 = DATA5(14)
        GZ14b = GZ14
        GZ21 = DATA5(21)
        GZ22 = DATA5(22)
        GZ23 = DATA5(23)
        GZ24 = DATA5(24)

        Dim DATA4() As Double

        ReDim DATA4(0 To 300)

        ' The returned array must reach index 92, the highest index read below.
        DATA4 = 設計諸元設計.Instance.諸元設計()

        M = DATA4(11)
        TH1 = DATA4(1)
        KT = DATA4(3)
        ' K starts as a copy of KT and is made non-negative below. FSgmtL formulas that use KT
        ' keep its sign, but those that use K do not.
        GM = KT
        K = KT
        HT = DATA4(4)
        HT0 = HT
        K = KT

        MX = DATA4(12)
        YK = DATA4(13)
        ROK = DATA4(14)
        ROE = DATA4(15)
        ZK = DATA4(16)
        KA = DATA4(17)
        ACTCA = DATA4(18)
        MYK = DATA4(19)
        AK = DATA4(20)
        MM = DATA4(2)
        A00 = DATA4(31)
        HJP = DATA4(32)
        HA0 = DATA4(33)
        HF0 = DATA4(34)
        HJA = DATA4(35)
        HJF = DATA4(36)
        A2 = DATA4(37)
        A3 = DATA4(38)

        MC3 = DATA4(41)
        MD3 = DATA4(42)
        MG3 = DATA4(43)
        MH3 = DATA4(44)
        MI3 = DATA4(45)
        MJ3 = DATA4(46)
        A0 = DATA4(39)
        A1 = DATA4(40)
        Al = DATA4(52)
        AU = DATA4(53)
        Ar = DATA4(54)
        BE = DATA4(55)
        AC = DATA4(58)
        AD = DATA4(59)
        ae = DATA4(60)
        AF = DATA4(61)
        AG = DATA4(62)
        AH = DATA4(63)
        AI = DATA4(64)
        AJ = DATA4(65)
        AK0 = DATA4(66)
        CA0 = DATA4(67)
        CF0 = DATA4(68)
        CK0 = DATA4(69)
        CI0 = DATA4(73)

        BD0 = DATA4(71)
        BF0 = DATA4(72)
        LL = DATA4(56)
        BC0 = DATA4(57)
        CO0 = DATA4(77)
        DK0 = DATA4(78)
        DB0 = DATA4(79)
        DTY0 = DATA4(80)
        DZZ0 = DATA4(81)
        BM0 = DATA4(82)
        DA0 = DATA4(83)
        DTY00 = DATA4(84)
        DZZ00 = DATA4(85)
        BL0 = DATA4(86)
        DZ0 = DATA4(87)
        DTY01 = DATA4(88)
        DZZ01 = DATA4(89)
        BN0 = DATA4(90)
        DY0 = DATA4(91)
        DTY02 = DATA4(92)


        ' Sqrt(K ^ 2) gives the absolute value, so KT = -20 yields K = 20. The half-pitch term
        ' -180/K is therefore always computed from a positive tooth count.
        K = Sqrt(K ^ 2)
        SEIGEN = Sqrt(SEIGEN ^ 2)


        Dim ss1, ss3, ss5, ss7, ss9, ss11, ss13, ss15 As String()
        Dim ss2, ss4, ss6, ss8, ss10, ss12, ss14, ss16 As String

        Dim dc1, dc2 As System.Text.Encoding
        Dim objWriter1, objWriter2 As System.IO.StreamWriter
        Dim ss01 As String()

        Dim dc01, dc02 As System.Text.Encoding
        Dim objWriter01, objWriter02 As System.IO.StreamWriter

        Dim path, path2 As String


        ' Only BK0 values 1 and 34 ask for an output file. With any other value, data_file stays
        ' unset and every later block that writes to it is skipped by the same case test.
        Select Case BK0

            Case 1, 34

                '　２．保存ダイアログボックスを表示する

                Dim sfd1 As New SaveFileDialog()


                '　３．初期表示するディレクトリを指定する．
                If HomeDetailSettingsForm2.Instance.RadioButton17.Checked = True Then
                    ' RadioButton17 picks the 外形 folder. The next test can override it, so if both
                    ' conditions hold, the 織面 folder wins.
                    DR = GetExeAppPath() + "\User\歯面１外形データ"
                End If

                ' The plain Or evaluates both button states, and either one selects the 織面 folder.
                If HomeDetailSettingsForm2.Instance.RadioButton12.Checked = True Or HomeDetailSettingsForm2.Instance.RadioButton11.Checked = True Then
                    DR = GetExeAppPath() + "\User\歯面１織面データ"
                End If
                ' If no folder radio button is checked, DR is still Nothing and the dialog falls
                ' back to its own default directory.
                sfd1.InitialDirectory = DR

                '　４．ダイアログボックスに表示するファイルフィルタを指定する
                sfd1.Filter = _
                    "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

                '　５．保存ダイアログボックスを表示する．
                If sfd1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                    '６．ユーザーが指定したファイル名を表示する．
                    Dim fnm As String = sfd1.FileName
                    ' data_file is reused later, both for the overwrite of the header and for the
                    ' append of the closing records.
                    data_file = fnm

                    ' Shows the chosen path on the settings form so the user can see where the
                    ' records go.
                    HomeDetailSettingsForm2.Instance.TextBox14.Text = data_file
                Else
                    'キャンセルがクリックされた
                    If HA = 1 Then
                        設定表示設定.Instance.RadioButton34.Checked = True
                    End If
                    ' Cancelling jumps to the label at the end of the method. No file is created,
                    ' no 歯面１ pass runs, and only RadioButton34 is restored when it was the entry
                    ' choice.
                    GoTo 900
                End If

        End Select

        Select Case BK0
            Case 1, 34

                ' Opening with append = False truncates any existing file at data_file, so each
                ' run starts the user file with a fresh header.
                dc1 = Encoding.GetEncoding("Shift_JIS")
                objWriter1 = New StreamWriter(data_file, False, dc1)
                ' The counter starts at 1 for the header record. The same n is later stored in
                ' TextBox13 and continues the numbering of the closing records.
                n = 1
                ' New String(49) {} creates 50 slots (indexes 0 to 49), so every record has
                ' exactly 49 commas after the join.
                ss01 = New String(49) {}

                ' Record layout: field 0 is the running number, field 1 the literal "D=", field 2
                ' a numeric code (0 here), field 3 free text, and fields 4 to 49 blank. The Double
                ' and Integer values become strings through implicit conversion, for example 1
                ' becomes "1".
                ss01(0) = n
                ss01(1) = "D="
                ss01(2) = 0
                ss01(3) = "平歯車解析ソフト"
                ss01(4) = ""
                ss01(5) = ""
                ss01(6) = ""
                ss01(7) = ""
                ss01(8) = ""
                ss01(9) = ""
                ss01(10) = ""
                ss01(11) = ""
                ss01(12) = ""
                ss01(13) = ""
                ss01(14) = ""
                ss01(15) = ""
                ss01(16) = ""
                ss01(17) = ""
                ss01(18) = ""
                ss01(19) = ""
                ss01(20) = ""
                ss01(21) = ""
                ss01(22) = ""
                ss01(23) = ""
                ss01(24) = ""
                ss01(25) = ""
                ss01(26) = ""
                ss01(27) = ""
                ss01(28) = ""
                ss01(29) = ""
                ss01(30) = ""
                ss01(31) = ""
                ss01(32) = ""
                ss01(33) = ""
                ss01(34) = ""
                ss01(35) = ""
                ss01(36) = ""
                ss01(37) = ""
                ss01(38) = ""
                ss01(39) = ""
                ss01(40) = ""
                ss01(41) = ""
                ss01(42) = ""
                ss01(43) = ""
                ss01(44) = ""
                ss01(45) = ""
                ss01(46) = ""
                ss01(47) = ""
                ss01(48) = ""
                ss01(49) = ""


                ' The array is shared, not copied, so ss1 and ss01 refer to the same 50 strings at
                ' the moment of the join.
                ss1 = ss01
                '  カンマデリミタで連結
                ss2 = String.Join(",", ss1)

                ' One header line is written, and closing the writer releases the file so that the
                ' append later in this method can reopen it.
                objWriter1.WriteLine(ss2)
                '  ファイルを閉じる
                objWriter1.Close()


        End Select

        ' TN 2 and 4 keep a second copy of the records in a fixed file under the program's System
        ' folder. It is overwritten on every run regardless of BK0, while TN 1 and 3 leave it
        ' untouched.
        Select Case TN
            Case 2, 4

                dc2 = Encoding.GetEncoding("Shift_JIS")
                ' The folder must already exist, because StreamWriter creates the file but not
                ' missing directories.
                path = GetExeAppPath() + "\System\各種データ\歯面１.txt"
                objWriter2 = New StreamWriter(path, False, dc2)
                n = 1
                ss01 = New String(49) {}

                ss01(0) = n
                ss01(1) = "D="
                ss01(2) = 0
                ss01(3) = "平歯車解析ソフト"
                ss01(4) = ""
                ss01(5) = ""
                ss01(6) = ""
                ss01(7) = ""
                ss01(8) = ""
                ss01(9) = ""
                ss01(10) = ""
                ss01(11) = ""
                ss01(12) = ""
                ss01(13) = ""
                ss01(14) = ""
                ss01(15) = ""
                ss01(16) = ""
                ss01(17) = ""
                ss01(18) = ""
                ss01(19) = ""
                ss01(20) = ""
                ss01(21) = ""
                ss01(22) = ""
                ss01(23) = ""
                ss01(24) = ""
                ss01(25) = ""
                ss01(26) = ""
                ss01(27) = ""
                ss01(28) = ""
                ss01(29) = ""
                ss01(30) = ""
                ss01(31) = ""
                ss01(32) = ""
                ss01(33) = ""
                ss01(34) = ""
                ss01(35) = ""
                ss01(36) = ""
                ss01(37) = ""
                ss01(38) = ""
                ss01(39) = ""
                ss01(40) = ""
                ss01(41) = ""
                ss01(42) = ""
                ss01(43) = ""
                ss01(44) = ""
                ss01(45) = ""
                ss01(46) = ""
                ss01(47) = ""
                ss01(48) = ""
                ss01(49) = ""


                ss3 = ss01
                '  カンマデリミタで連結
                ss4 = String.Join(",", ss3)

                objWriter2.WriteLine(ss4)
                '  ファイルを閉じる
                objWriter2.Close()


        End Select
        ' n goes into TextBox13 even when no header was written, so the closing step below always
        ' has a counter to read. For example, n stays 1 when BK0 is 2 and TN is 3, since nothing
        ' above assigned it.
        HomeDetailSettingsForm2.Instance.TextBox13.Text = n


        ' TN 1 runs a single pass per BK0 match. TN 2, 3 and 4 run a first pass and then a
        ' mirrored second pass chosen by JS. Any other TN skips all passes but still writes the
        ' closing records.
        Select Case TN

            Case 1

                ' The original angle pair is saved so that both can be put back after the passes
                ' overwrite TextBox12.
                FSgmtB = 設定表示設定.Instance.TextBox12.Text
                FSgmtW = 設定表示設定.Instance.TextBox11.Text


                ' JS is refreshed from the live radio buttons. If neither is checked, the value
                ' from DATA5(12) stands and neither restore branch at the end of this case fires
                ' unless it equals ±1.
                If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                    JS = 1
                ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
                    JS = -1
                End If


                ' With RadioButton5 checked, TextBox11 on 設計基本諸元設計 is swapped for 設計各種.TextBox1
                ' during the pass, and Db keeps the old text so that it can be restored
                ' afterwards.
                If My.Forms.HomeDetailSettingsForm.RadioButton5.Checked Then
                    Db = 設計基本諸元設計.Instance.TextBox11.Text

                    Db01 = 設計各種.Instance.TextBox1.Text
                    設計基本諸元設計.Instance.TextBox11.Text = Db01
                End If

                ' Without the HA/F0 correction, the pass angle equals the saved base angle.
                FSgmtL = FSgmtB

                If HA = 1 Then
                    設定表示設定.Instance.RadioButton34.Checked = True
                End If

                ' The correction uses the difference between two diameters. BETb is taken as
                ' degrees and converted to radians, ROK is used directly as radians, and the arc
                ' offset is divided by Dfi before being converted back to degrees.
                If HA = 1 Or F0 = 1 Then
                    Dfi = 設計諸元設計.Instance.TextBox14.Text
                    Dbs = 設計基本諸元設計.Instance.TextBox7.Text
                    PCD = 設計基本諸元設計.Instance.TextBox2.Text
                    ' Degrees to radians: PCD = 20 gives BETb = 0.3491 and Tan(BETb) = 0.3640.
                    BETb = pai * PCD / 180
                    DELTAHa = Dfi - Dbs

                    ' Worked case: Dfi = 50, Dbs = 46 and ROK = 0 give XAfi = 4·0.3640 = 1.456.
                    ' DELTAHAfi is then 1.456/50 = 0.02912 rad, so delTH1 = 1.668° and FSgmtL =
                    ' FSgmtB + 1.668.
                    XAfi = DELTAHa * Tan(BETb) / Cos(ROK)
                    DELTAHAfi = XAfi / Dfi
                    delTH1 = 180 * DELTAHAfi / pai
                    FSgmtL = FSgmtB + delTH1
                End If

                設定表示設定.Instance.TextBox12.Text = FSgmtL

                ' BK0 = 1 matches this Select and the next, so 歯面１ is called once from each. BK0 =
                ' 3 matches only this one, 34 only the next, and any other value makes no call.
                Select Case BK0
                    Case 1, 3
                        歯面１()
                End Select

                Select Case BK0
                    Case 1, 34
                        歯面１()
                End Select

                ' Returns to the resting RadioButton42 state after the pass, matching the switch
                ' made at the start of the method.
                If HA = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If

                設定表示設定.Instance.TextBox12.Text = FSgmtB
                設定表示設定.Instance.TextBox11.Text = FSgmtW

                ' Re-asserts the saved hand in case the pass changed the gear-setting radio
                ' buttons.
                If JS = 1 Then
                    設定歯車設定.Instance.RadioButton36.Checked = True
                ElseIf JS = -1 Then
                    設定歯車設定.Instance.RadioButton35.Checked = True
                End If

                ' Puts back the TextBox11 text saved in Db, undoing the temporary swap made before
                ' the pass.
                If My.Forms.HomeDetailSettingsForm.RadioButton5.Checked Then
                    設計基本諸元設計.Instance.TextBox11.Text = Db
                End If

            ' The two-flank mode runs a first pass at FSgmtL and then, if JS is 1 or -1, a second
            ' pass with the radio buttons flipped and a recomputed angle.
            Case 2, 3, 4
                FSgmtB = 設定表示設定.Instance.TextBox12.Text
                FSgmtW = 設定表示設定.Instance.TextBox11.Text
                If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                    JS = 1
                ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
                    JS = -1
                End If

                ' Here the offset uses KA as the reference radius and MM (used as radians) as the
                ' angle. Worked case: TextBox14 = 52, KA = 50, MM = 0.349 and ROK = 0 give XAfi =
                ' 0.728 and DELTAHAfi = 0.01456 rad, so delTHfi = 0.834°.
                If HA = 1 Then
                    DELTAHa = CDbl(設計諸元設計.Instance.TextBox14.Text) - KA
                    XAfi = DELTAHa * Tan(MM)
                    DELTAHAfi = XAfi / Cos(ROK) / KA
                    delTHfi = 180 * DELTAHAfi / pai
                End If

                ' When HA is 0, delTHfi still holds its initial 0, so the first-pass angle equals
                ' FSgmtB.
                FSgmtL = delTHfi + FSgmtB

                ' RadioButton12 replaces the first-pass angle with a quarter-pitch value.
                ' 180·(2π/KT/4)/π reduces to 90/KT degrees, so KT = 20 gives 4.5°.
                If ホーム.Instance.RadioButton12.Checked Then
                    FSgmtL = 180 * (2 * pai / KT / 4) / pai
                    A0 = CDbl(設計基本諸元設計.Instance.TextBox9.Text) / Cos(ROK)
                    dTHs = A0 / KA
                    THs = 180 * dTHs / pai
                    ' XAs scales the sum MC3 + MG3 by -2·AK·Tan(MM). Half of its angle and half of
                    ' THs are then taken off the quarter-pitch value, for example 4.5 - delTHfi/2
                    ' - THs/2.
                    XAs = -AK * (MC3 + MG3) * 2 * Tan(MM)
                    XAfi = XAs
                    DELTAHAfi = XAfi / Cos(ROK) / KA
                    delTHfi = 180 * DELTAHAfi / pai
                    FSgmtL = FSgmtL - delTHfi / 2 - THs / 2
                End If

                設定表示設定.Instance.TextBox12.Text = FSgmtL

                ' RadioButton34 is checked only around the 歯面１ calls, and the code returns to
                ' RadioButton42 straight after them.
                If HA = 1 Then
                    設定表示設定.Instance.RadioButton34.Checked = True
                End If

                Select Case BK0
                    Case 1, 3
                        歯面１()
                End Select

                Select Case BK0
                    Case 1, 34
                        歯面１()
                End Select

                If HA = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If

                ' The JS = 1 and JS = -1 blocks exclude each other because JS itself is not
                ' changed inside them; only the radio buttons are flipped for the pass and put
                ' back afterwards.
                If JS = 1 Then
                    A0 = CDbl(設計基本諸元設計.Instance.TextBox9.Text) / Cos(ROK)
                    dTHs = A0 / KA
                    THs = 180 * dTHs / pai

                    ' XAd keeps its initial 0 when HA is 0, so XAfi then equals XAs alone.
                    If HA = 1 Then
                        DELTAHa = CDbl(設計諸元設計.Instance.TextBox14.Text) - KA
                        XAd = DELTAHa * Tan(MM)
                    End If

                    XAs = -AK * (MC3 + MG3) * 2 * Tan(MM)
                    ' THs converts TextBox9 / Cos(ROK) over KA into degrees. For example, 1.5/50 =
                    ' 0.03 rad gives THs = 1.719°.
                    XAfi = XAd + XAs
                    DELTAHAfi = XAfi / Cos(ROK) / KA
                    delTHfi = 180 * DELTAHAfi / pai
                    ' The second-flank angle is the start angle shifted back half a pitch by
                    ' -180/K. Worked case: K = 20, delTHfi = 0.834, THs = 1.719 and FSgmtB = 0
                    ' give -9 + 0.834 + 1.719 = -6.447°.
                    FSgmtL = -360 * (pai / K / 2) / pai + delTHfi + THs + JS * FSgmtB

                    If ホーム.Instance.RadioButton12.Checked Then
                        FSgmtL = 180 * (2 * pai / KT / 4) / pai
                        A0 = CDbl(設計基本諸元設計.Instance.TextBox9.Text) / Cos(ROK)
                        dTHs = A0 / KA
                        THs = 180 * dTHs / pai
                        XAs = -AK * (MC3 + MG3) * 2 * Tan(MM)
                        XAfi = XAs
                        DELTAHAfi = XAfi / Cos(ROK) / KA
                        delTHfi = 180 * DELTAHAfi / pai
                        FSgmtL = FSgmtL - delTHfi / 2 - THs / 2
                        ' The quarter-pitch result is negated here so this flank gets the mirror
                        ' of the first pass. The JS = -1 block negates its override result the
                        ' same way.
                        FSgmtL = -FSgmtL
                    End If

                    設定表示設定.Instance.TextBox12.Text = FSgmtL
                    設定歯車設定.Instance.RadioButton35.Checked = True

                    ' The second pass uses the same RadioButton34/RadioButton42 toggle as the
                    ' first pass.
                    If HA = 1 Then
                        設定表示設定.Instance.RadioButton34.Checked = True
                    End If

                    Select Case BK0
                        Case 1, 3
                            歯面１()
                    End Select

                    Select Case BK0
                        Case 1, 34
                            歯面１()
                    End Select

                    If HA = 1 Then
                        設定表示設定.Instance.RadioButton42.Checked = True
                    End If

                    設定歯車設定.Instance.RadioButton36.Checked = True
                End If

                ' This mirror of the JS = 1 block subtracts delTHfi and then negates the whole
                ' result. For K = 20, delTHfi = 0.834, THs = 1.719 and FSgmtB = 0, the sum -9 -
                ' 0.834 + 1.719 = -8.115 becomes +8.115°.
                If JS = -1 Then
                    A0 = CDbl(設計基本諸元設計.Instance.TextBox9.Text) / Cos(ROK)
                    dTHs = A0 / KA
                    THs = 180 * dTHs / pai

                    If HA = 1 Then
                        DELTAHa = CDbl(設計諸元設計.Instance.TextBox14.Text) - KA
                        XAd = DELTAHa * Tan(MM)
                    End If

                    XAs = -AK * (MC3 + MG3) * 2 * Tan(MM)
                    XAfi = XAd + XAs
                    DELTAHAfi = XAfi / Cos(ROK) / KA
                    delTHfi = 180 * DELTAHAfi / pai
                    ' With JS = -1 the term JS·FSgmtB subtracts the base angle before the
                    ' negation, so FSgmtB ends up added in the final value.
                    FSgmtL = -360 * (pai / K / 2) / pai - delTHfi + THs + JS * FSgmtB
                    FSgmtL = -FSgmtL

                    If ホーム.Instance.RadioButton12.Checked Then
                        FSgmtL = 180 * (2 * pai / KT / 4) / pai
                        A0 = CDbl(設計基本諸元設計.Instance.TextBox9.Text) / Cos(ROK)
                        dTHs = A0 / KA
                        THs = 180 * dTHs / pai
                        XAs = -AK * (MC3 + MG3) * 2 * Tan(MM)
                        XAfi = XAs
                        DELTAHAfi = XAfi / Cos(ROK) / KA
                        delTHfi = 180 * DELTAHAfi / pai
                        FSgmtL = FSgmtL - delTHfi / 2 - THs / 2
                        FSgmtL = -FSgmtL
                    End If

                    設定表示設定.Instance.TextBox12.Text = FSgmtL
                    設定歯車設定.Instance.RadioButton36.Checked = True

                    ' The pass runs with RadioButton36 checked, the opposite of the entry hand,
                    ' and RadioButton35 is re-checked afterwards.
                    If HA = 1 Then
                        設定表示設定.Instance.RadioButton34.Checked = True
                    End If

                    Select Case BK0
                        Case 1, 3
                            歯面１()
                    End Select

                    Select Case BK0
                        Case 1, 34
                            歯面１()
                    End Select

                    If HA = 1 Then
                        設定表示設定.Instance.RadioButton42.Checked = True
                    End If

                    設定歯車設定.Instance.RadioButton35.Checked = True
                End If

                設定表示設定.Instance.TextBox12.Text = FSgmtB
                設定表示設定.Instance.TextBox11.Text = FSgmtW

                ' The final restore depends only on JS, so if neither hand button was checked on
                ' entry and JS from DATA5 was not ±1, the buttons are left as the last pass set
                ' them.
                If JS = 1 Then
                    設定歯車設定.Instance.RadioButton36.Checked = True
                ElseIf JS = -1 Then
                    設定歯車設定.Instance.RadioButton35.Checked = True
                End If

        End Select

        ' Leaves RadioButton34 selected at the end when it was the entry choice, undoing the
        ' RadioButton42 resting state.
        If HA = 1 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If

        ' Reads the counter back as text converted to Double, so a non-numeric value in TextBox13
        ' throws here.
        n = HomeDetailSettingsForm2.Instance.TextBox13.Text

        Select Case BK0
            Case 1, 34

                dc01 = Encoding.GetEncoding("Shift_JIS")
                ' Opening with append = True adds the three closing records after whatever the
                ' header and the passes left in data_file.
                objWriter01 = New StreamWriter(data_file, True, dc01)
                ss01 = New String(49) {}

                ' The closing block is three records: a code-0 row, the code-9 row labelled "●終了",
                ' and another code-0 row, numbered n, n+1 and n+2.
                ss01(0) = n
                ss01(1) = "D="
                ss01(2) = 0
                ss01(3) = ""
                ss01(4) = ""
                ss01(5) = ""
                ss01(6) = ""
                ss01(7) = ""
                ss01(8) = ""
                ss01(9) = ""
                ss01(10) = ""
                ss01(11) = ""
                ss01(12) = ""
                ss01(13) = ""
                ss01(14) = ""
                ss01(15) = ""
                ss01(16) = ""
                ss01(17) = ""
                ss01(18) = ""
                ss01(19) = ""
                ss01(20) = ""
                ss01(21) = ""
                ss01(22) = ""
                ss01(23) = ""
                ss01(24) = ""
                ss01(25) = ""
                ss01(26) = ""
                ss01(27) = ""
                ss01(28) = ""
                ss01(29) = ""
                ss01(30) = ""
                ss01(31) = ""
                ss01(32) = ""
                ss01(33) = ""
                ss01(34) = ""
                ss01(35) = ""
                ss01(36) = ""
                ss01(37) = ""
                ss01(38) = ""
                ss01(39) = ""
                ss01(40) = ""
                ss01(41) = ""
                ss01(42) = ""
                ss01(43) = ""
                ss01(44) = ""
                ss01(45) = ""
                ss01(46) = ""
                ss01(47) = ""
                ss01(48) = ""
                ss01(49) = ""

                ss5 = ss01
                ss6 = String.Join(",", ss5)
                objWriter01.WriteLine(ss6)
                ' Each record takes the next number, so with n = 1 the three rows are numbered 1,
                ' 2 and 3.
                n = n + 1
                ss01 = New String(49) {}

                ' Field 3 carries the label only on the code-9 row, and every other field after it
                ' stays blank.
                ss01(0) = n
                ss01(1) = "D="
                ss01(2) = 9
                ss01(3) = "●終了"
                ss01(4) = ""
                ss01(5) = ""
                ss01(6) = ""
                ss01(7) = ""
                ss01(8) = ""
                ss01(9) = ""
                ss01(10) = ""
                ss01(11) = ""
                ss01(12) = ""
                ss01(13) = ""
                ss01(14) = ""
                ss01(15) = ""
                ss01(16) = ""
                ss01(17) = ""
                ss01(18) = ""
                ss01(19) = ""
                ss01(20) = ""
                ss01(21) = ""
                ss01(22) = ""
                ss01(23) = ""
                ss01(24) = ""
                ss01(25) = ""
                ss01(26) = ""
                ss01(27) = ""
                ss01(28) = ""
                ss01(29) = ""
                ss01(30) = ""
                ss01(31) = ""
                ss01(32) = ""
                ss01(33) = ""
                ss01(34) = ""
                ss01(35) = ""
                ss01(36) = ""
                ss01(37) = ""
                ss01(38) = ""
                ss01(39) = ""
                ss01(40) = ""
                ss01(41) = ""
                ss01(42) = ""
                ss01(43) = ""
                ss01(44) = ""
                ss01(45) = ""
                ss01(46) = ""
                ss01(47) = ""
                ss01(48) = ""
                ss01(49) = ""

                ss7 = ss01
                ss8 = String.Join(",", ss7)
                objWriter01.WriteLine(ss8)
                ' The counter is not written back to TextBox13, so the system-file block below
                ' starts again from the stored value.
                n = n + 1
                ss01 = New String(49) {}

                ss01(0) = n
                ss01(1) = "D="
                ss01(2) = 0
                ss01(3) = ""
                ss01(4) = ""
                ss01(5) = ""
                ss01(6) = ""
                ss01(7) = ""
                ss01(8) = ""
                ss01(9) = ""
                ss01(10) = ""
                ss01(11) = ""
                ss01(12) = ""
                ss01(13) = ""
                ss01(14) = ""
                ss01(15) = ""
                ss01(16) = ""
                ss01(17) = ""
                ss01(18) = ""
                ss01(19) = ""
                ss01(20) = ""
                ss01(21) = ""
                ss01(22) = ""
                ss01(23) = ""
                ss01(24) = ""
                ss01(25) = ""
                ss01(26) = ""
                ss01(27) = ""
                ss01(28) = ""
                ss01(29) = ""
                ss01(30) = ""
                ss01(31) = ""
                ss01(32) = ""
                ss01(33) = ""
                ss01(34) = ""
                ss01(35) = ""
                ss01(36) = ""
                ss01(37) = ""
                ss01(38) = ""
                ss01(39) = ""
                ss01(40) = ""
                ss01(41) = ""
                ss01(42) = ""
                ss01(43) = ""
                ss01(44) = ""
                ss01(45) = ""
                ss01(46) = ""
                ss01(47) = ""
                ss01(48) = ""
                ss01(49) = ""

                ss9 = ss01
                ss10 = String.Join(",", ss9)
                objWriter01.WriteLine(ss10)
                '  ファイルを閉じる
                objWriter01.Close()

        End Select

        ' n is read back from TextBox13 here, so numbering starts from the same counter whether
        ' or not the BK0 block above wrote its rows.
        Select Case TN
            Case 2, 4

                ' The counter comes straight from TextBox13, so the system file's closing rows get
                ' the same three numbers as the user file's.
                n = HomeDetailSettingsForm2.Instance.TextBox13.Text
                dc02 = Encoding.GetEncoding("Shift_JIS")
                path2 = GetExeAppPath() + "\System\各種データ\歯面１.txt"
                ' Appends to the system file that the TN 2/4 header step truncated earlier in this
                ' same run.
                objWriter02 = New StreamWriter(path2, True, dc02)
                ss01 = New String(49) {}

                ss01(0) = n
                ss01(1) = "D="
                ss01(2) = 0
                ss01(3) = ""
                ss01(4) = ""
                ss01(5) = ""
                ss01(6) = ""
                ss01(7) = ""
                ss01(8) = ""
                ss01(9) = ""
                ss01(10) = ""
                ss01(11) = ""
                ss01(12) = ""
                ss01(13) = ""
                ss01(14) = ""
                ss01(15) = ""
                ss01(16) = ""
                ss01(17) = ""
                ss01(18) = ""
                ss01(19) = ""
                ss01(20) = ""
                ss01(21) = ""
                ss01(22) = ""
                ss01(23) = ""
                ss01(24) = ""
                ss01(25) = ""
                ss01(26) = ""
                ss01(27) = ""
                ss01(28) = ""
                ss01(29) = ""
                ss01(30) = ""
                ss01(31) = ""
                ss01(32) = ""
                ss01(33) = ""
                ss01(34) = ""
                ss01(35) = ""
                ss01(36) = ""
                ss01(37) = ""
                ss01(38) = ""
                ss01(39) = ""
                ss01(40) = ""
                ss01(41) = ""
                ss01(42) = ""
                ss01(43) = ""
                ss01(44) = ""
                ss01(45) = ""
                ss01(46) = ""
                ss01(47) = ""
                ss01(48) = ""
                ss01(49) = ""

                ss11 = ss01
                ss12 = String.Join(",", ss11)
                objWriter02.WriteLine(ss12)
                n = n + 1
                ss01 = New String(49) {}

                ss01(0) = n
                ss01(1) = "D="
                ss01(2) = 9
                ss01(3) = "●終了"
                ss01(4) = ""
                ss01(5) = ""
                ss01(6) = ""
                ss01(7) = ""
                ss01(8) = ""
                ss01(9) = ""
                ss01(10) = ""
                ss01(11) = ""
                ss01(12) = ""
                ss01(13) = ""
                ss01(14) = ""
                ss01(15) = ""
                ss01(16) = ""
                ss01(17) = ""
                ss01(18) = ""
                ss01(19) = ""
                ss01(20) = ""
                ss01(21) = ""
                ss01(22) = ""
                ss01(23) = ""
                ss01(24) = ""
                ss01(25) = ""
                ss01(26) = ""
                ss01(27) = ""
                ss01(28) = ""
                ss01(29) = ""
                ss01(30) = ""
                ss01(31) = ""
                ss01(32) = ""
                ss01(33) = ""
                ss01(34) = ""
                ss01(35) = ""
                ss01(36) = ""
                ss01(37) = ""
                ss01(38) = ""
                ss01(39) = ""
                ss01(40) = ""
                ss01(41) = ""
                ss01(42) = ""
                ss01(43) = ""
                ss01(44) = ""
                ss01(45) = ""
                ss01(46) = ""
                ss01(47) = ""
                ss01(48) = ""
                ss01(49) = ""

                ss13 = ss01
                ss14 = String.Join(",", ss13)
                objWriter02.WriteLine(ss14)
                n = n + 1
                ss01 = New String(49) {}

                ss01(0) = n
                ss01(1) = "D="
                ss01(2) = 0
                ss01(3) = ""
                ss01(4) = ""
                ss01(5) = ""
                ss01(6) = ""
                ss01(7) = ""
                ss01(8) = ""
                ss01(9) = ""
                ss01(10) = ""
                ss01(11) = ""
                ss01(12) = ""
                ss01(13) = ""
                ss01(14) = ""
                ss01(15) = ""
                ss01(16) = ""
                ss01(17) = ""
                ss01(18) = ""
                ss01(19) = ""
                ss01(20) = ""
                ss01(21) = ""
                ss01(22) = ""
                ss01(23) = ""
                ss01(24) = ""
                ss01(25) = ""
                ss01(26) = ""
                ss01(27) = ""
                ss01(28) = ""
                ss01(29) = ""
                ss01(30) = ""
                ss01(31) = ""
                ss01(32) = ""
                ss01(33) = ""
                ss01(34) = ""
                ss01(35) = ""
                ss01(36) = ""
                ss01(37) = ""
                ss01(38) = ""
                ss01(39) = ""
                ss01(40) = ""
                ss01(41) = ""
                ss01(42) = ""
                ss01(43) = ""
                ss01(44) = ""
                ss01(45) = ""
                ss01(46) = ""
                ss01(47) = ""
                ss01(48) = ""
                ss01(49) = ""

                ss15 = ss01
                ss16 = String.Join(",", ss15)
                objWriter02.WriteLine(ss16)
                '  ファイルを閉じる
                objWriter02.Close()

        End Select

        ' The full-surface display is offered only in the modes that wrote the system file, and
        ' only when CheckBox33 is checked.
        Select Case TN
            Case 2, 4
                If HomeDetailSettingsForm.Instance.CheckBox33.Checked Then
                    全歯面1表示()
                End If
        End Select

        ' BK0 = 36 reaches 歯面1入力 without any user file having been chosen or written, while BK0 =
        ' 1 reaches it after the user file has been completed.
        Select Case BK0
            Case 1, 36
                歯面1入力()
        End Select

900:

    End Sub

End Class
