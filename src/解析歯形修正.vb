' Runs the tooth-profile modification analysis as a sequence of passes over shared form
' singletons. Each pass snapshots radio buttons, check boxes and text boxes, forces the settings
' it needs, calls the surface, contact and drawing routines, and then puts the user's choices
' back. The passes run in a fixed order: two surface passes, an arc/line contact pass, a
' modified-surface data file, a contact-point sweep saved to a user-chosen file, a replay that
' reads such a file and plots each point, and a final contact-surface pass; most are gated by
' HomeDetailSettings2Form options. Results move between passes as text in form text boxes rather
' than as arguments, so the order of writes and reads to those boxes carries the data. Both files
' hold comma-joined Shift_JIS records with the line number first and a D code third. Normal
' completion and every GoTo end at RestoreSettings.
Imports System.IO
Imports System.Text

Partial Public Class 解析歯形修正
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. Input comes from the Instance singletons of the
    ''' settings forms and from four settings arrays. Output goes to form controls, the drawing
    ''' forms and text files. Callers should expect the settings forms' selections to change while
    ''' the method runs, and a modal save dialog when HomeDetailSettings2Form.RadioButton30 is the
    ''' restored choice.
    ''' </summary>
    Public Sub 歯形修正コントロール()
        '歯形修正sub
        Dim sRB35g, sRB36g, sRB55g, sRB56g As Integer
        ' Set to 1 for whichever of 設定表示設定 RadioButton41, 42, 34 and 40 is checked when the
        ' arc/line contact pass starts. The pass can then force RadioButton42 and afterwards
        ' re-check the original.
        Dim mk41, mk42, mk34, mk40 As Double
        Dim filename As String     'ファイル名
        ' Set to 1 for each of HomeDetailSettingsForm RadioButton1–3 found checked when the
        ' contact sweep starts. The sweep forces RadioButton1 and re-checks these buttons after
        ' its closing rows.
        Dim kRB1, kRB2, kRB3 As Integer
        ' Label for the kind of profile modification, written into the contact file's title row.
        ' It stays Nothing when no matching option combination is checked, and String.Join writes
        ' Nothing as an empty field.
        Dim k2SNC As String
        ' p41, p42, p34 and p40 record the display choice inside each sweep step. They are set to
        ' 1 but never reset to 0, so a button seen checked in one step is re-checked in every
        ' later step. rPoint and rPoint2 hold a replayed point's distance from the origin and from
        ' the mating centre.
        Dim p41, p42, p34, p40, lineW, RGaR, RGcR, rPoint, rPoint2, v1sel, v2sel As Double
        ' Integer copies of selection-type display settings. CInt rounds the Double it gets from
        ' DispSet, and a value ending in .5 goes to the nearest even integer.
        Dim dsp1, dsp2, dsp3, dsp5, dsp11, dsp14, dsp15, dsp48 As Integer
        ' Snapshots of HomeDetailSettingsForm check boxes and radio buttons, taken before anything
        ' is forced. They use -1 for checked and 0 for unchecked, and RestoreSettings writes all
        ' nine back.
        Dim sCB30, sCB32, sCB33, sRB1, sRB2, sRB3, sRB6, sRB7, sRB8 As Integer
        ' Per-step snapshots of HomeDetailSettingsForm CheckBox44, 43 and 41, taken around each
        ' contact-surface call in the sweep.
        Dim k41, k43, k44 As Integer
        Dim pSA0s As Double
        Dim LA1 As Double  '解析歯数
        Dim RGMI As Double '図半径
        Dim DSP As Double
        Dim RGSEt As Double      '計算用円弧半径１
        Dim RGSEH As Double      '計算用円弧半径２
        Dim RGmc, RGma As Double       '円弧位置係数用:RGma=歯末Ｒｇa, RGmc=歯元Ｒｇc
        Dim RGT As Double
        Dim aの計算 As Double    '実中心距離
        Dim vG As Double
        Dim jhen As Double      '1ピッチを10等分
        Dim aset25 As Double
        Dim hdVal2, hdVal3, hdVal4, hdVal5 As Double
        ' gearDir is GearSet(12). The replay compares it with 1 and -1 to decide whether a step in
        ' Y counts as going the skipped way; any other value lets every segment be drawn.
        Dim gs1, gs11, gearDir, gs13, gs14, gs21, gs22, gs23, gs24 As Double
        ' rotStart and rotEnd start as DispSet(16) and DispSet(17). They are replaced by
        ' HomeDetailSettings2Form TextBox26 and TextBox27 before either file writes them.
        Dim dsp4, dsp6, dsp7, dsp8, dsp9, dsp10, dsp12, dsp13, dsp49, rotStart, rotEnd As Double
        Dim dsp18, dsp19, dsp20, dsp21, dsp22, dsp23, dsp24, dsp25, dsp26, dsp27, dsp28, dsp29, dsp30 As Double
        Dim dsp31, dsp32, dsp33, dsp34, dsp35, dsp36, dsp37, dsp38, dsp39, dsp40, dsp41, dsp42, dsp43, dsp44 As Double
        Dim dsp45, dsp46, dsp47 As Double
        ' Second copies of display settings, taken right after loading. divCoef starts as
        ' DispSet(23) and is overwritten from TextBox25 before the sweep uses it.
        Dim dsp13b, dsp49b, dsp15b, divCoef, dsp24b, dsp25b, dsp26b As Double
        Dim spec4, spec11, spec13, spec14, spec15, spec16, spec17, spec18, spec19 As Double
        Dim spec31, spec32, spec33, spec34, spec35, spec36, spec37, spec38, spec39, spec40 As Double
        Dim spec41, spec42, spec43, spec44, spec45, spec46, spec52, spec53, spec54, spec55, spec56, spec57 As Double
        Dim spec58, spec59, spec60, spec61, spec62, spec63, spec65, spec66, spec67, spec68, spec69 As Double
        Dim spec71, spec72, spec73 As Double
        ' SA, psa and the spec values start as design-data entries. They are replaced by fresh
        ' text-box readings, with angles converted to radians, whenever the modified-surface file
        ' or the contact sweep runs.
        Dim SA, teeth1, gearRatio, modul, CSTB As Double
        Dim psa As Double      '圧力角
        Dim tb14Save As Double
        ' One instance of each surface form is created per call and reused by every pass, so any
        ' state they hold carries over from pass to pass within the call.
        Dim surf1 As ToothSurfaceAnalysisForm
        Dim surf1B As ToothFlankAnalysisForm
        ' Snapshot of HomeDetailSettings2Form RadioButton29, 30 and 36. It is taken twice because
        ' each of the first two passes forces RadioButton30 and must put the user's choice back
        ' afterwards.
        Dim sHdRB29, sHdRB30, sHdRB36 As Double
        Dim des65, des66, des67, des68, des69, des70, des71, des72, des73, des74 As Double
        Dim des75, des76, des77, des78, des79, des80, des109, des110 As Double
        Dim hd34, hd38, hd39, hd40, hd89, hd125, hd127, hd129, hd131, hd133, hd135, hd137, hd139, hd141 As Double
        ' Raw text of TextBox38, 40, 34 and 39, so the settings record stores these values exactly
        ' as typed.
        Dim v11s, v12s, v21s, v22s As String
        Dim shift1 As Double
        Dim sjis, enc2, enc3 As Encoding
        Dim dataPath As String
        ' One writer per block. Only sw0 truncates the data file; every other writer appends. Each
        ' writer is closed before the next surface call or the next writer opens.
        Dim sw0, sw1, sw2, sw3, sw4, sw5, sw6 As StreamWriter
        ' LNO is the record number written as the first field. Whole numbers count rows in order,
        ' while fixed fractional numbers such as 2.2 or 3.1 tag special rows. LNOsave lets a
        ' tagged row be written without disturbing the count.
        Dim LNO, LNOsave As Double
        Dim deg1, deg2, deg6, deg20, rad20, deg15, deg16 As Double
        Dim cb1, cb2, cb4, cb5, tb16, tb15 As Double
        Dim rb27s, rb26s, rb23s, rb38s As String
        Dim rb34v As Double
        ' Coefficients kept as text and written as typed. Their partners arcPos2 and linePos2 are
        ' Doubles, so those two pass through CDbl and CStr and are written in converted form.
        Dim arcPos1, arcRad1, arcRad2, linePos1, lineAng1, lineAng2, arcLinePos1, arcLinePos2 As String
        Dim arcPos2, linePos2, rotDiv, profNo As Double
        ' Reference radii for the modified-surface file. RGb comes from the tooth data, RGc equals
        ' RGb, and RGa is set back from RGb by the arc position coefficient.
        Dim Rcirc, RGa, RGb, RGc, arcPosCoef, tb16c, tb14c As Double
        Dim va, vb, vc, XGa, XGb, XGc, YGa, YGb, YGc As Double
        Dim tb12Save, crownR, crownR2 As Double
        Dim rotSave As Double
        Dim sfd As System.Windows.Forms.SaveFileDialog
        Dim initDir, fname As String
        Dim swA, swB, swC, swD As StreamWriter
        ' lineNo numbers the contact-point file's rows the same way LNO does for the data file.
        ' The first sweep row gets 3, which is the value the replay tests to recognise a first
        ' point.
        Dim lineNo, lineNoSave As Double
        Dim deg1b, deg2b, deg6b, deg20b, rad20b, deg15b, deg16b As Double
        Dim cb1b, cb2b, cb4b, cb5b, tb16b, tb15b As Double
        Dim rb27s2, rb26s2, rb23s2, rb38s2 As String
        Dim rb34v2 As Double
        Dim arcPos1b, arcRad1b, arcRad2b, linePos1b, lineAng1b, lineAng2b, arcLinePos1b, arcLinePos2b As String
        Dim arcPos2b, linePos2b, rotDivB, profNoB As Double
        ' Sweep start, end, division count, step and current angle, all in degrees and all taken
        ' from HomeDetailSettings2Form.
        Dim sitaStart, sitaEnd, divCount, sitaStep, sita As Double
        Dim contact, contact2 As 解析接触面等
        ' Values the contact routine leaves in the first group of HomeDetailSettings2Form text
        ' boxes. The B-suffixed variables on the following lines come from a second group of
        ' boxes.
        Dim psiK, psiKrad, dpsi2a, dpsi2aRad, Xb, Yb, Zb As Double
        Dim n1, n2, n3 As Double
        Dim omega As Double   '角速度
        Dim sigma1, sigma2 As Double  '相対滑り率
        Dim kappa As Double      '曲率
        Dim v1, v2, v1B, v2B As Double
        Dim psiKB, psiKBrad, dpsi2aB, dpsi2aBRad, XbB, YbB, ZbB As Double
        Dim n1B, n2B, n3B, omegaB, sigma1B, sigma2B, kappaB As Double
        Dim rotA1, rotB1, rotA2, rotB2, rotC1, rotD1, rotC2, rotD2 As Double
        ' Progress percentage shown in 図解析図.TextBox17, rounded to whole numbers through roundUnit.
        Dim roundUnit, progress, progTmp, progInt As Double
        Dim readPath, lineText As String
        Dim reader As StreamReader
        Dim cols() As String
        ' Columns of one replay line, cols(0) to cols(49). cLNO is the record number and cD the D
        ' code.
        Dim cLNO, c1, cD, c3, c4, c5, c6, c7, c8, c9 As String
        Dim c10, c11, c12, c13, c14, c15, c16, c17, c18, c19 As String
        Dim c20, c21, c22, c23, c24, c25, c26, c27, c28, c29 As String
        Dim c30, c31, c32, c33, c34, c35, c36, c37, c38, c39 As String
        Dim c40, c41, c42, c43, c44, c45, c46, c47, c48, c49 As String
        ' Marks the branch for D=0 rows, which carry no data.
        Dim dZero As Double
        ' In the replay, prev-prefixed values are the previous row's, recovered from the B text
        ' boxes. The others are parsed from the current line.
        Dim psiR, psiRB, dpsiR, dpsiRB, prevDpsi As Double
        Dim curX, prevX, curY, prevY, curZ, prevZ, saveX, savePrevX As Double
        Dim n1R, n2R, n3R, prevN1, prevN2, prevN3 As Double
        Dim omegaR, prevOmega, sig1R, prevSig1, sig2R, prevSig2, kappaR, prevKappa As Double
        ' v1min and v2min hold whichever value of each limit pair has the smaller magnitude.
        Dim v11, v12, v21, v22, v1min, v2min, vcVal, tb112, tb128, tb111 As Double
        Dim penType, profNoR As Double
        ' Radii and coefficients recomputed in the replay for the straight-modification marker
        ' test.
        Dim tb7r, tb16r, tb14r, RGbR, posCoef, tb4m7, tb15r, tb13r, RGbR2, posCoef2 As Double
        Dim centerDist, dxc, dyc As Double
        Dim ck41, ck43, ck44 As Double

        ' The same constant is used for every degree/radian conversion. A ψ value written in
        ' radians by the sweep and turned back to degrees by the replay therefore goes through
        ' matching factors.
        Dim pi As Double = 3.14159265358979

        '解析設定変数読込
        Dim DX(60) As Double
        ' The array returned here replaces the declared one. Indices up to 41 are read, so a
        ' shorter array throws IndexOutOfRangeException.
        DX = ホーム.Instance.解析設定()

        pSA0s = DX(5)
        LA1 = DX(30)
        RGMI = DX(33)
        DSP = DX(39)

        '歯形修正設定の読み込み
        Dim PH As Double = DX(36)
        RGSEH = DX(40)
        RGSEt = DX(41)
        RGma = DX(2)
        RGmc = DX(10)
        RGT = DX(15)
        aの計算 = DX(11)
        vG = DX(12)
        jhen = DX(37)
        aset25 = DX(25)
        ' CDbl parses using the current culture and throws InvalidCastException on empty or
        ' non-numeric text. This holds for every text-box read in this method.
        hdVal3 = CDbl(HomeDetailSettings2Form.Instance.TextBox3.Text)
        hdVal2 = CDbl(HomeDetailSettings2Form.Instance.TextBox2.Text)
        hdVal4 = CDbl(HomeDetailSettings2Form.Instance.TextBox4.Text)
        hdVal5 = CDbl(HomeDetailSettings2Form.Instance.TextBox5.Text)

        Dim GearSet(60) As Double
        ' Entries up to index 24 are read from the gear settings array.
        GearSet = 設定歯車設定.Instance.歯車設定()
        gs1 = GearSet(1)
        gs11 = GearSet(11)
        gearDir = GearSet(12)
        gs13 = GearSet(13)
        gs14 = GearSet(14)
        gs21 = GearSet(21)
        gs22 = GearSet(22)
        gs23 = GearSet(23)
        gs24 = GearSet(24)

        Dim DispSet(60) As Double
        ' Entries up to index 49 are read from the display settings array.
        DispSet = 設定表示設定.Instance.表示設定()
        ' dsp48 is a fallback taken from DispSet(48). The checks below replace it with the live
        ' display choice when one of four buttons is checked.
        dsp48 = CInt(DispSet(48))
        dsp1 = CInt(DispSet(1))
        dsp2 = CInt(DispSet(2))
        dsp3 = CInt(DispSet(3))
        dsp4 = DispSet(4)
        dsp5 = CInt(DispSet(5))
        dsp6 = DispSet(6)
        dsp7 = DispSet(7)
        dsp8 = DispSet(8)
        dsp9 = DispSet(9)
        dsp10 = DispSet(10)
        dsp11 = CInt(DispSet(11))
        dsp12 = DispSet(12)
        dsp13 = DispSet(13)
        dsp49 = DispSet(49)
        dsp14 = CInt(DispSet(14))
        dsp15 = CInt(DispSet(15))
        rotStart = DispSet(16)
        rotEnd = DispSet(17)
        dsp18 = DispSet(18)
        dsp19 = DispSet(19)
        dsp20 = DispSet(20)
        dsp21 = DispSet(21)
        dsp22 = DispSet(22)
        dsp23 = DispSet(23)
        dsp24 = DispSet(24)
        dsp25 = DispSet(25)
        dsp26 = DispSet(26)
        dsp27 = DispSet(27)
        dsp28 = DispSet(28)
        dsp29 = DispSet(29)
        dsp30 = DispSet(30)
        dsp31 = DispSet(31)
        dsp32 = DispSet(32)
        dsp33 = DispSet(33)
        dsp34 = DispSet(34)
        dsp35 = DispSet(35)
        dsp36 = DispSet(36)
        dsp37 = DispSet(37)
        dsp38 = DispSet(38)
        dsp39 = DispSet(39)
        dsp40 = DispSet(40)
        dsp41 = DispSet(41)
        dsp42 = DispSet(42)
        dsp43 = DispSet(43)
        dsp44 = DispSet(44)
        dsp45 = DispSet(45)
        dsp46 = DispSet(46)
        dsp47 = DispSet(47)
        ' dsp11 is replaced by DispSet(2), so the closing RadioButton19/18/16 restore depends on
        ' entry 2, not entry 11. A value of 1 selects 19, 2 selects 18, 4 selects 16, and any
        ' other value leaves them alone.
        dsp11 = dsp2
        dsp13b = dsp13
        dsp49b = dsp49
        dsp15b = dsp15
        divCoef = dsp23
        dsp24b = dsp24
        dsp25b = dsp25
        dsp26b = dsp26

        Dim DATAX(300) As Double  '歯車設計諸元データ
        ' Design data is read up to index 73.
        DATAX = 設計諸元設計.Instance.諸元設計()
        spec11 = DATAX(11)
        SA = DATAX(1)
        teeth1 = DATAX(3)
        spec4 = DATAX(4)
        gearRatio = DATAX(12)
        spec13 = DATAX(13)
        spec14 = DATAX(14)
        spec15 = DATAX(15)
        spec16 = DATAX(16)
        spec17 = DATAX(17)
        spec18 = DATAX(18)
        spec19 = DATAX(19)
        modul = DATAX(20)
        psa = DATAX(2)
        spec31 = DATAX(31)
        spec32 = DATAX(32)
        spec33 = DATAX(33)
        spec34 = DATAX(34)
        spec35 = DATAX(35)
        spec36 = DATAX(36)
        spec37 = DATAX(37)
        spec38 = DATAX(38)
        spec41 = DATAX(41)
        spec42 = DATAX(42)
        spec43 = DATAX(43)
        spec44 = DATAX(44)
        spec45 = DATAX(45)
        spec46 = DATAX(46)
        spec39 = DATAX(39)
        spec40 = DATAX(40)
        spec52 = DATAX(52)
        spec53 = DATAX(53)
        spec54 = DATAX(54)
        spec55 = DATAX(55)
        spec58 = DATAX(58)
        spec59 = DATAX(59)
        spec60 = DATAX(60)
        spec61 = DATAX(61)
        spec62 = DATAX(62)
        spec63 = DATAX(63)
        CSTB = DATAX(64)
        spec65 = DATAX(65)
        spec66 = DATAX(66)
        spec67 = DATAX(67)
        spec68 = DATAX(68)
        spec69 = DATAX(69)
        spec73 = DATAX(73)
        spec71 = DATAX(71)
        spec72 = DATAX(72)
        spec56 = DATAX(56)
        spec57 = DATAX(57)

        ホーム.Instance.RadioButton32.Checked = True
        ホーム.Instance.RadioButton5.Checked = True
        ' Records which display radio is checked, as 1 to 4, before RadioButton34 is forced;
        ' RestoreSettings re-checks the matching button. If none of the four is checked, the
        ' DispSet(48) value stands.
        If 設定表示設定.Instance.RadioButton41.Checked Then
            dsp48 = 1
        ElseIf 設定表示設定.Instance.RadioButton42.Checked Then
            dsp48 = 2
        ElseIf 設定表示設定.Instance.RadioButton34.Checked Then
            dsp48 = 3
        ElseIf 設定表示設定.Instance.RadioButton40.Checked Then
            dsp48 = 4
        End If
        設定表示設定.Instance.RadioButton34.Checked = True
        ' Snapshot taken before the forced values below. -1 follows the VB convention for True.
        If HomeDetailSettingsForm.Instance.CheckBox33.Checked Then sCB33 = -1 Else sCB33 = 0
        If HomeDetailSettingsForm.Instance.CheckBox32.Checked Then sCB32 = -1 Else sCB32 = 0
        If HomeDetailSettingsForm.Instance.CheckBox30.Checked Then sCB30 = -1 Else sCB30 = 0
        If HomeDetailSettingsForm.Instance.RadioButton1.Checked Then sRB1 = -1 Else sRB1 = 0
        If HomeDetailSettingsForm.Instance.RadioButton2.Checked Then sRB2 = -1 Else sRB2 = 0
        If HomeDetailSettingsForm.Instance.RadioButton3.Checked Then sRB3 = -1 Else sRB3 = 0
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked Then sRB6 = -1 Else sRB6 = 0
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then sRB7 = -1 Else sRB7 = 0
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked Then sRB8 = -1 Else sRB8 = 0
        ' These three are forced for the whole call and are restored only at RestoreSettings.
        HomeDetailSettingsForm.Instance.CheckBox33.Checked = True
        HomeDetailSettingsForm.Instance.CheckBox32.Checked = True
        HomeDetailSettingsForm.Instance.CheckBox30.Checked = False
        ' Mirrors the HomeDetailSettings2Form choice onto HomeDetailSettingsForm: 29 maps to
        ' RadioButton2, 30 and 36 map to RadioButton1, and 33, 32, 31 map to 6, 7, 8.
        If HomeDetailSettings2Form.Instance.RadioButton29.Checked Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
        If HomeDetailSettings2Form.Instance.RadioButton30.Checked Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
        If HomeDetailSettings2Form.Instance.RadioButton36.Checked Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
        If HomeDetailSettings2Form.Instance.RadioButton33.Checked Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        If HomeDetailSettings2Form.Instance.RadioButton32.Checked Then HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        If HomeDetailSettings2Form.Instance.RadioButton31.Checked Then HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        ' Several passes set TextBox14 to 0. This saved text is written back as the last step of
        ' RestoreSettings.
        tb14Save = CDbl(設定表示設定.Instance.TextBox14.Text)
        図解析図.Instance.TextBox17.Text = CStr(0)
        ' Two surface forms are created up front and used by every pass below.
        surf1 = New ToothSurfaceAnalysisForm()
        surf1B = New ToothFlankAnalysisForm()
        ' 座標コントロールＢ runs on the default 図特性図3 instance before the replay draws on that same
        ' instance with 円Ｂ and 線画Ｂ.
        My.Forms.図特性図3.座標コントロールＢ()
        図特性図.Instance.Refresh()
        ' Only buttons found checked raise a flag. RadioButton56 and 36 are then forced for the
        ' passes that follow.
        If 設定歯車設定.Instance.RadioButton56.Checked Then sRB56g = -1
        If 設定歯車設定.Instance.RadioButton55.Checked Then sRB55g = -1
        If 設定歯車設定.Instance.RadioButton36.Checked Then sRB36g = -1
        If 設定歯車設定.Instance.RadioButton35.Checked Then sRB35g = -1
        設定歯車設定.Instance.RadioButton56.Checked = True
        設定歯車設定.Instance.RadioButton36.Checked = True
        ' Captures the user's choice before RadioButton30 is forced. The restore after the block
        ' puts it back.
        If HomeDetailSettings2Form.Instance.RadioButton29.Checked Then sHdRB29 = -1 Else sHdRB29 = 0
        If HomeDetailSettings2Form.Instance.RadioButton30.Checked Then sHdRB30 = -1 Else sHdRB30 = 0
        If HomeDetailSettings2Form.Instance.RadioButton36.Checked Then sHdRB36 = -1 Else sHdRB36 = 0
        HomeDetailSettings2Form.Instance.RadioButton30.Checked = True
        ' RadioButton30 is checked just before this test, so this first surface pass runs on every
        ' call.
        If HomeDetailSettings2Form.Instance.RadioButton30.Checked Or HomeDetailSettings2Form.Instance.RadioButton36.Checked Then
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
            設定表示設定.Instance.RadioButton44.Checked = True
            設定表示設定.Instance.RadioButton18.Checked = True
            設定表示設定.Instance.TextBox14.Text = CStr(0)
            図解析図.Instance.Show()
            図解析図.Instance.Refresh()
            図解析図.Instance.BringToFront()
            ' RadioButton37 is checked only while the two surface routines run, and is cleared
            ' right after.
            HomeDetailSettings2Form.Instance.RadioButton37.Checked = True
            surf1.歯面１コントロール()
            surf1B.ExportToothSurfaceData()
            HomeDetailSettings2Form.Instance.RadioButton37.Checked = False
            If HomeDetailSettings2Form.Instance.RadioButton29.Checked Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
            ' Puts RadioButton1–3 back to their snapshot before the next pass.
            If sRB1 = -1 Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton1.Checked = False
            If sRB2 = -1 Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton2.Checked = False
            If sRB3 = -1 Then HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton3.Checked = False
        End If
        ' Restores the user's RadioButton29/30/36 choice captured before the pass.
        If sHdRB29 = -1 Then HomeDetailSettings2Form.Instance.RadioButton29.Checked = True Else HomeDetailSettings2Form.Instance.RadioButton29.Checked = False
        If sHdRB30 = -1 Then HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Else HomeDetailSettings2Form.Instance.RadioButton30.Checked = False
        If sHdRB36 = -1 Then HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Else HomeDetailSettings2Form.Instance.RadioButton36.Checked = False

        ' The arc/line contact pass runs only when both RadioButton27 and RadioButton38 are
        ' checked.
        If HomeDetailSettings2Form.Instance.RadioButton27.Checked AndAlso HomeDetailSettings2Form.Instance.RadioButton38.Checked Then
            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
            設定表示設定.Instance.RadioButton44.Checked = True
            設定表示設定.Instance.RadioButton18.Checked = True
            設定表示設定.Instance.TextBox14.Text = CStr(0)
            図解析図.Instance.Show()
            図解析図.Instance.Refresh()
            図解析図.Instance.BringToFront()
            ' Snapshot of the display choice before RadioButton42 is forced.
            If 設定表示設定.Instance.RadioButton41.Checked Then mk41 = 1
            If 設定表示設定.Instance.RadioButton42.Checked Then mk42 = 1
            If 設定表示設定.Instance.RadioButton34.Checked Then mk34 = 1
            If 設定表示設定.Instance.RadioButton40.Checked Then mk40 = 1
            設定表示設定.Instance.RadioButton42.Checked = True
            HomeDetailSettings2Form.Instance.RadioButton37.Checked = True
            ' Each contact routine gets its own 201-element array, indices 0 to 200.
            Dim arcData(200) As Double
            円弧直線接点コントロール(arcData)
            ' If TextBox93 reads 1 after either routine, control jumps to RestoreSettings. On that
            ' path RadioButton37 stays checked, the forced 設定歯車設定 buttons keep their forced state,
            ' and the display choice comes from dsp48 rather than the mk flags.
            If CDbl(HomeDetailSettings2Form.Instance.TextBox93.Text) = 1 Then GoTo RestoreSettings
            Dim arcDataB(200) As Double
            CalculateArcLineContact(arcDataB)
            If CDbl(HomeDetailSettings2Form.Instance.TextBox93.Text) = 1 Then GoTo RestoreSettings
            HomeDetailSettings2Form.Instance.RadioButton37.Checked = False
            If mk41 = 1 Then 設定表示設定.Instance.RadioButton41.Checked = True
            If mk42 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            If mk34 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
            If mk40 = 1 Then 設定表示設定.Instance.RadioButton40.Checked = True
        End If
        ' Re-checks each gear button that was flagged; unflagged buttons are not touched.
        If sRB56g = -1 Then 設定歯車設定.Instance.RadioButton56.Checked = True
        If sRB55g = -1 Then 設定歯車設定.Instance.RadioButton55.Checked = True
        If sRB36g = -1 Then 設定歯車設定.Instance.RadioButton36.Checked = True
        If sRB35g = -1 Then 設定歯車設定.Instance.RadioButton35.Checked = True
        ' Captures the choice again and forces RadioButton30, so the second surface pass also runs
        ' on every call.
        If HomeDetailSettings2Form.Instance.RadioButton29.Checked Then sHdRB29 = -1 Else sHdRB29 = 0
        If HomeDetailSettings2Form.Instance.RadioButton30.Checked Then sHdRB30 = -1 Else sHdRB30 = 0
        If HomeDetailSettings2Form.Instance.RadioButton36.Checked Then sHdRB36 = -1 Else sHdRB36 = 0
        HomeDetailSettings2Form.Instance.RadioButton30.Checked = True

        If HomeDetailSettings2Form.Instance.RadioButton30.Checked Then
            ' Re-captures the gear buttons, whose flags may already be set from the first capture,
            ' then forces RadioButton36 for this pass.
            If 設定歯車設定.Instance.RadioButton36.Checked Then sRB36g = -1
            If 設定歯車設定.Instance.RadioButton35.Checked Then sRB35g = -1
            設定歯車設定.Instance.RadioButton36.Checked = True
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
            設定表示設定.Instance.RadioButton44.Checked = True
            設定表示設定.Instance.RadioButton18.Checked = True
            設定表示設定.Instance.TextBox14.Text = CStr(0)
            図解析図.Instance.Show()
            図解析図.Instance.Refresh()
            図解析図.Instance.BringToFront()
            HomeDetailSettings2Form.Instance.RadioButton37.Checked = True
            surf1.歯面１コントロール()
            surf1B.ExportToothSurfaceData()
            HomeDetailSettings2Form.Instance.RadioButton37.Checked = False
            If sRB36g = -1 Then 設定歯車設定.Instance.RadioButton36.Checked = True
            If sRB35g = -1 Then 設定歯車設定.Instance.RadioButton35.Checked = True
            ' des109, des110, des65 and des66 are read first from 設計各種 and then overwritten from
            ' HomeDetailSettings2Form, so the second source wins.
            des67 = CDbl(設計各種.Instance.TextBox67.Text)
            des69 = CDbl(設計各種.Instance.TextBox69.Text)
            des109 = CDbl(設計各種.Instance.TextBox109.Text)
            des110 = CDbl(設計各種.Instance.TextBox110.Text)
            des65 = CDbl(設計各種.Instance.TextBox65.Text)
            des66 = CDbl(設計各種.Instance.TextBox66.Text)
            des68 = CDbl(設計各種.Instance.TextBox68.Text)
            des70 = CDbl(設計各種.Instance.TextBox70.Text)
            des71 = CDbl(設計各種.Instance.TextBox71.Text)
            des72 = CDbl(設計各種.Instance.TextBox72.Text)
            des79 = CDbl(設計各種.Instance.TextBox79.Text)
            des80 = CDbl(設計各種.Instance.TextBox80.Text)
            des77 = CDbl(設計各種.Instance.TextBox77.Text)
            des78 = CDbl(設計各種.Instance.TextBox78.Text)
            des75 = CDbl(設計各種.Instance.TextBox75.Text)
            des76 = CDbl(設計各種.Instance.TextBox76.Text)
            des73 = CDbl(設計各種.Instance.TextBox73.Text)
            des74 = CDbl(設計各種.Instance.TextBox74.Text)
            des109 = CDbl(HomeDetailSettings2Form.Instance.TextBox108.Text)
            des110 = CDbl(HomeDetailSettings2Form.Instance.TextBox110.Text)
            des65 = CDbl(HomeDetailSettings2Form.Instance.TextBox144.Text)
            des66 = CDbl(HomeDetailSettings2Form.Instance.TextBox142.Text)
            hd38 = CDbl(HomeDetailSettings2Form.Instance.TextBox38.Text)
            hd40 = CDbl(HomeDetailSettings2Form.Instance.TextBox40.Text)
            hd34 = CDbl(HomeDetailSettings2Form.Instance.TextBox34.Text)
            hd39 = CDbl(HomeDetailSettings2Form.Instance.TextBox39.Text)
            hd133 = CDbl(HomeDetailSettings2Form.Instance.TextBox133.Text)
            hd125 = CDbl(HomeDetailSettings2Form.Instance.TextBox125.Text)
            hd127 = CDbl(HomeDetailSettings2Form.Instance.TextBox127.Text)
            hd131 = CDbl(HomeDetailSettings2Form.Instance.TextBox131.Text)
            hd137 = CDbl(HomeDetailSettings2Form.Instance.TextBox137.Text)
            hd135 = CDbl(HomeDetailSettings2Form.Instance.TextBox135.Text)
            hd129 = CDbl(HomeDetailSettings2Form.Instance.TextBox129.Text)
            hd139 = CDbl(HomeDetailSettings2Form.Instance.TextBox139.Text)
            hd141 = CDbl(HomeDetailSettings2Form.Instance.TextBox141.Text)
            hd89 = CDbl(HomeDetailSettings2Form.Instance.TextBox89.Text)
            ' Puts RadioButton1–3 back to their snapshot.
            If sRB1 = -1 Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton1.Checked = False
            If sRB2 = -1 Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton2.Checked = False
            If sRB3 = -1 Then HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton3.Checked = False
        End If
        ' Restores the user's choice, so the next test sees the real RadioButton29 state.
        If sHdRB29 = -1 Then HomeDetailSettings2Form.Instance.RadioButton29.Checked = True Else HomeDetailSettings2Form.Instance.RadioButton29.Checked = False
        If sHdRB30 = -1 Then HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Else HomeDetailSettings2Form.Instance.RadioButton30.Checked = False
        If sHdRB36 = -1 Then HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Else HomeDetailSettings2Form.Instance.RadioButton36.Checked = False

        ' The modified-surface stage is driven by the user's RadioButton29. Inside it,
        ' RadioButton55 runs a plain surface pass and RadioButton56 writes the data file.
        If HomeDetailSettings2Form.Instance.RadioButton29.Checked Then
            ' dsp1 selects the display radio: 1 checks RadioButton50, 2 checks RadioButton44, and
            ' other values leave both alone.
            If dsp1 = 1 Then
                設定表示設定.Instance.RadioButton50.Checked = True
            ElseIf dsp1 = 2 Then
                設定表示設定.Instance.RadioButton44.Checked = True
            End If
            If HomeDetailSettings2Form.Instance.RadioButton33.Checked Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
            If HomeDetailSettings2Form.Instance.RadioButton32.Checked Then HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
            If HomeDetailSettings2Form.Instance.RadioButton31.Checked Then HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
            設定表示設定.Instance.RadioButton16.Checked = True
            設定表示設定.Instance.TextBox14.Text = CStr(0)
            図解析図.Instance.Show()
            図解析図.Instance.Refresh()
            図解析図.Instance.BringToFront()
            If HomeDetailSettings2Form.Instance.RadioButton55.Checked Then
                surf1.歯面１コントロール()
                surf1B.ExportToothSurfaceData()
                図解析図.Instance.Refresh()
            End If
            If HomeDetailSettings2Form.Instance.RadioButton56.Checked Then
                sjis = Encoding.GetEncoding("Shift_JIS")
                ' With ホーム.RadioButton12 checked, the fixed System\各種データ path is used unless
                ' HomeDetailSettingsForm.RadioButton48 selects the path typed in TextBox112.
                ' Without RadioButton12, the fixed path is used and also shown in
                ' HomeDetailSettingsForm2.TextBox14.
                If ホーム.Instance.RadioButton12.Checked And Not HomeDetailSettingsForm.Instance.RadioButton48.Checked Then
                    dataPath = GetExeAppPath() & "\System\各種データ\修正歯面データ.txt"
                ElseIf ホーム.Instance.RadioButton12.Checked And HomeDetailSettingsForm.Instance.RadioButton48.Checked Then
                    dataPath = HomeDetailSettingsForm.Instance.TextBox112.Text
                Else
                    dataPath = GetExeAppPath() & "\System\各種データ\修正歯面データ.txt"
                    HomeDetailSettingsForm2.Instance.TextBox14.Text = dataPath
                End If
                ' Only the fixed-path case with RadioButton12 starts a fresh file. The other two
                ' cases append the title row to whatever the file already holds.
                If ホーム.Instance.RadioButton12.Checked And Not HomeDetailSettingsForm.Instance.RadioButton48.Checked Then
                    sw0 = New StreamWriter(dataPath, False, sjis)
                    LNO = 1
                    ' Title and blank rows are padded with empty strings to 50 comma-separated
                    ' fields, with LNO first and the D code third.
                    Dim recR1a() As String = {CStr(LNO), "D=", CStr(0), "★平歯車解析ソフト", "　　■■基本諸元　修正歯面設定　歯形変数範囲",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", ""}
                    Dim txtR1a As String = String.Join(",", recR1a)
                    sw0.WriteLine(txtR1a)
                    sw0.Close()
                Else
                    sw1 = New StreamWriter(dataPath, True, sjis)
                    LNO = 1
                    Dim recR1b() As String = {CStr(LNO), "D=", CStr(0), "★平歯車解析ソフト", "　　■■基本諸元　修正歯面設定　歯形変数範囲",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", ""}
                    Dim txtR1b As String = String.Join(",", recR1b)
                    sw1.WriteLine(txtR1b)
                    sw1.Close()
                End If
                ' Re-reads the basic specification. Entries 1, 2, 6 and 20 are degrees converted
                ' to radians, but the 1.2 record stores the degree values. deg15, deg16, spec13,
                ' spec18 and spec19 are fixed at 0.
                deg1 = CDbl(設計基本諸元設計.Instance.TextBox1.Text)
                SA = deg1 * (pi / 180)
                deg2 = CDbl(設計基本諸元設計.Instance.TextBox2.Text)
                psa = deg2 * (pi / 180)
                teeth1 = CDbl(設計基本諸元設計.Instance.TextBox3.Text)
                spec4 = CDbl(設計基本諸元設計.Instance.TextBox19.Text)
                spec11 = CDbl(設計基本諸元設計.Instance.TextBox4.Text)
                gearRatio = CDbl(設計基本諸元設計.Instance.TextBox5.Text)
                spec13 = 0
                deg6 = CDbl(設計基本諸元設計.Instance.TextBox6.Text)
                spec14 = deg6 * (pi / 180)
                deg20 = CDbl(設計基本諸元設計.Instance.TextBox20.Text)
                rad20 = deg20 * (pi / 180)
                deg15 = 0
                spec15 = deg15 * (pi / 180)
                deg16 = 0
                spec16 = deg16 * (pi / 180)
                spec17 = CDbl(設計基本諸元設計.Instance.TextBox7.Text)
                spec18 = 0
                spec19 = 0
                modul = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
                ' The check boxes become 1 or 0 for the 1.3 record.
                If 設計基本諸元設計.Instance.CheckBox1.Checked Then cb1 = 1 Else cb1 = 0
                If 設計基本諸元設計.Instance.CheckBox2.Checked Then cb2 = 1 Else cb2 = 0
                If 設計基本諸元設計.Instance.CheckBox4.Checked Then cb4 = 1 Else cb4 = 0
                If 設計基本諸元設計.Instance.CheckBox5.Checked Then cb5 = 1 Else cb5 = 0
                spec31 = CDbl(設計基本諸元設計.Instance.TextBox11.Text)
                spec32 = CDbl(設計基本諸元設計.Instance.TextBox10.Text)
                spec37 = CDbl(設計基本諸元設計.Instance.TextBox9.Text)
                spec38 = CDbl(設計基本諸元設計.Instance.TextBox12.Text)
                tb16 = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
                tb15 = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
                spec43 = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
                spec44 = CDbl(設計基本諸元設計.Instance.TextBox13.Text)
                spec45 = CDbl(設計基本諸元設計.Instance.TextBox18.Text)
                spec46 = CDbl(設計基本諸元設計.Instance.TextBox17.Text)
                ' RadioButton34 is held as a Double, so CStr writes 1 or 0 just like the string
                ' flags beside it.
                If HomeDetailSettings2Form.Instance.RadioButton27.Checked Then rb27s = CStr(1) Else rb27s = CStr(0)
                If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then rb34v = 1 Else rb34v = 0
                If HomeDetailSettings2Form.Instance.RadioButton26.Checked Then rb26s = CStr(1) Else rb26s = CStr(0)
                If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then rb23s = CStr(1) Else rb23s = CStr(0)
                If HomeDetailSettings2Form.Instance.RadioButton38.Checked Then rb38s = CStr(1) Else rb38s = CStr(0)
                arcPos1 = HomeDetailSettings2Form.Instance.TextBox24.Text
                arcPos2 = CDbl(HomeDetailSettings2Form.Instance.TextBox23.Text)
                arcRad1 = HomeDetailSettings2Form.Instance.TextBox76.Text
                arcRad2 = HomeDetailSettings2Form.Instance.TextBox77.Text
                linePos1 = HomeDetailSettings2Form.Instance.TextBox42.Text
                linePos2 = CDbl(HomeDetailSettings2Form.Instance.TextBox41.Text)
                lineAng1 = HomeDetailSettings2Form.Instance.TextBox20.Text
                lineAng2 = HomeDetailSettings2Form.Instance.TextBox22.Text
                arcLinePos1 = HomeDetailSettings2Form.Instance.TextBox44.Text
                arcLinePos2 = HomeDetailSettings2Form.Instance.TextBox43.Text
                ' shift1 is TextBox30 negated and is written under the (-) label.
                shift1 = -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)
                v11s = HomeDetailSettings2Form.Instance.TextBox38.Text
                v12s = HomeDetailSettings2Form.Instance.TextBox40.Text
                v21s = HomeDetailSettings2Form.Instance.TextBox34.Text
                v22s = HomeDetailSettings2Form.Instance.TextBox39.Text
                ' sw2 appends the 1.2, 1.3, 2 and 2.2 records in one open.
                sw2 = New StreamWriter(dataPath, True, sjis)
                LNO = 1.2
                ' The 1.2 record has no D= field. The 26 basic values follow LNO, then padding
                ' brings the row to 50 fields.
                Dim recR2() As String = {CStr(LNO), CStr(deg1), CStr(deg2), CStr(teeth1), CStr(spec4), CStr(spec11), CStr(gearRatio), CStr(spec13), CStr(deg6), CStr(deg20),
                    CStr(deg15), CStr(deg16), CStr(spec17), CStr(spec18), CStr(spec19), CStr(modul), CStr(spec31), CStr(spec32), CStr(spec37), CStr(spec38),
                    CStr(tb16), CStr(tb15), CStr(spec43), CStr(spec44), CStr(spec45), CStr(spec46),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", ""}
                Dim txtR2 As String = String.Join(",", recR2)
                sw2.WriteLine(txtR2)
                LNO = 1.3
                Dim recR3() As String = {CStr(LNO), CStr(cb1), CStr(cb2), CStr(cb4), CStr(cb5),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", ""}
                Dim txtR3 As String = String.Join(",", recR3)
                sw2.WriteLine(txtR3)
                ' LNO 2 is the settings record: label/value pairs, 75 fields in all.
                LNO = 2
                Dim recR4() As String = {CStr(LNO), "D=", CStr(2), CStr(0), CStr(0), CStr(0), CStr(0),
                    "ホーム詳細設定ⅡRB27C＝", rb27s, "ホーム詳細設定ⅡRB34C＝", CStr(rb34v), "ホーム詳細設定ⅡRB26C＝", rb26s,
                    "ホーム詳細設定ⅡRB23C = ", rb23s, "ホーム詳細設定ⅡRB38C = ", rb38s,
                    "円弧位置係数1 = ", arcPos1, "円弧位置係数2 = ", CStr(arcPos2),
                    "円弧半径係数1 = ", arcRad1, "円弧半径係数2 = ", arcRad2,
                    "直線位置係数1 = ", linePos1, "直線位置係数2 = ", CStr(linePos2),
                    "直線修正角1 = ", lineAng1, "直線修正角2＝", lineAng2,
                    "円弧直線位置係数1 (仮)＝", arcLinePos1, "円弧直線位置係数2 (仮)＝", arcLinePos2,
                    " (-)歯形１ずれ角 =  ", CStr(shift1), "ｖ11 =  ", v11s, "ｖ12 =  ", v12s, "ｖ21 = ", v21s, "ｖ22 =  ", v22s,
                    "", "", "", "", " ",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", ""}
                Dim txtR4 As String = String.Join(",", recR4)
                sw2.WriteLine(txtR4)
                rotStart = CDbl(HomeDetailSettings2Form.Instance.TextBox26.Text)
                rotEnd = CDbl(HomeDetailSettings2Form.Instance.TextBox27.Text)
                rotDiv = CDbl(HomeDetailSettings2Form.Instance.TextBox25.Text)
                profNo = CDbl(HomeDetailSettings2Form.Instance.TextBox75.Text)
                ' 2.2 is a tagged row. LNO is parked in LNOsave and restored afterwards, so the
                ' running count continues from 2.
                LNOsave = LNO
                LNO = 2.2
                Dim recR5() As String = {CStr(LNO), "D=", CStr(2), CStr(0), CStr(0), CStr(0), CStr(0), "回転角範囲始 = ", CStr(rotStart), "回転角範囲終 = ", CStr(rotEnd), "回転角範囲表示分割係数 = ", CStr(rotDiv), "歯形ＮＯ = ", CStr(profNo),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", ""}
                Dim txtR5 As String = String.Join(",", recR5)
                sw2.WriteLine(txtR5)
                LNO = LNOsave
                ' With CheckBox12 checked, a blank row, a 2.3 heading and another blank row are
                ' added, and the surface routine then runs with RadioButton63 forced. LNO goes 2,
                ' 3, then 4 around the tagged 2.3 row.
                If HomeDetailSettings2Form.Instance.CheckBox12.Checked Then
                    HomeDetailSettings2Form.Instance.RadioButton58.Checked = True
                    LNO += 1
                    Dim recR6() As String = {CStr(LNO), "D=", CStr(0),
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", ""}
                    Dim txtR6 As String = String.Join(",", recR6)
                    sw2.WriteLine(txtR6)
                    LNOsave = LNO
                    LNO = 2.3
                    Dim recR7() As String = {CStr(LNO), "D=", CStr(2), "■■【修正歯形数値データ】",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", ""}
                    Dim txtR7 As String = String.Join(",", recR7)
                    sw2.WriteLine(txtR7)
                    LNO = LNOsave
                    LNO += 1
                    Dim recR8() As String = {CStr(LNO), "D=", CStr(0),
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", ""}
                    Dim txtR8 As String = String.Join(",", recR8)
                    sw2.WriteLine(txtR8)
                    ' The writer is closed before the surface routine runs, and later blocks
                    ' reopen the file in append mode, so the file is not held open across that
                    ' call.
                    sw2.Close()
                    HomeDetailSettings2Form.Instance.RadioButton63.Checked = True
                    ' Maps 63, 64 and 54 onto HomeDetailSettingsForm RadioButton1, 2 and 3. With
                    ' 63 just forced, RadioButton1 is set here.
                    If HomeDetailSettings2Form.Instance.RadioButton63.Checked Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
                    If HomeDetailSettings2Form.Instance.RadioButton64.Checked Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
                    If HomeDetailSettings2Form.Instance.RadioButton54.Checked Then HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
                    surf1.歯面１コントロール()
                Else
                    sw2.Close()
                End If
                ' Derives the radii for the 3.1 record. Example: TextBox7 50, module 2, TextBox16
                ' 0.5, TextBox14 0, with RadioButton41 unchecked, gives RGb = 50 + 2 + 0.5×2 = 53.
                ' A position coefficient of 0.3 then gives RGa = 53 − 0.6 = 52.4. With
                ' RadioButton34 checked, RGa equals RGb.
                Rcirc = CDbl(HomeDetailSettings2Form.Instance.TextBox21.Text)
                modul = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
                tb16c = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
                tb14c = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
                If 設定表示設定.Instance.RadioButton41.Checked Then
                    RGb = spec17 + modul
                Else
                    RGb = spec17 + modul + (tb16c + tb14c) * modul
                End If
                RGc = RGb
                arcPosCoef = CDbl(HomeDetailSettings2Form.Instance.TextBox24.Text)
                RGa = RGb - arcPosCoef * modul
                If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then RGa = RGb
                ' va, vb, vc and the X/Y pairs come straight from the detail boxes and are written
                ' unchanged.
                va = CDbl(HomeDetailSettings2Form.Instance.TextBox133.Text)
                XGa = CDbl(HomeDetailSettings2Form.Instance.TextBox125.Text)
                YGa = CDbl(HomeDetailSettings2Form.Instance.TextBox127.Text)
                vb = CDbl(HomeDetailSettings2Form.Instance.TextBox131.Text)
                XGb = CDbl(HomeDetailSettings2Form.Instance.TextBox137.Text)
                YGb = CDbl(HomeDetailSettings2Form.Instance.TextBox135.Text)
                vc = CDbl(HomeDetailSettings2Form.Instance.TextBox129.Text)
                XGc = CDbl(HomeDetailSettings2Form.Instance.TextBox139.Text)
                YGc = CDbl(HomeDetailSettings2Form.Instance.TextBox141.Text)
                sw3 = New StreamWriter(dataPath, True, sjis)
                ' The count continues: LNO becomes 3 when CheckBox12 was off and 5 when it was on.
                LNO += 1
                Dim recR9() As String = {CStr(LNO), "D=", CStr(0),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", ""}
                Dim txtR9 As String = String.Join(",", recR9)
                sw3.WriteLine(txtR9)
                LNOsave = LNO
                ' 3.1 is tagged the same way as 2.2, leaving the running count untouched.
                LNO = 3.1
                Dim recR10() As String = {CStr(LNO), "D=", CStr(2), "■■【修正歯形諸元】", "R円=", CStr(Rcirc), "RGa=", CStr(RGa), "va=", CStr(va), "Xga=", CStr(XGa), "YGa=", CStr(YGa), "", "",
                    "Rgb = ", CStr(RGb), "vb = ", CStr(vb), "XGb = ", CStr(XGb), "YGb = ", CStr(YGb), "", "",
                    "Rgc = ", CStr(RGc), "vc = ", CStr(vc), "XGc = ", CStr(XGc), "YGc = ", CStr(YGc),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", ""}
                Dim txtR10 As String = String.Join(",", recR10)
                sw3.WriteLine(txtR10)
                LNO = LNOsave
                LNO += 1
                Dim recR11() As String = {CStr(LNO), "D=", CStr(0),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", ""}
                Dim txtR11 As String = String.Join(",", recR11)
                sw3.WriteLine(txtR11)
                sw3.Close()
                ' The crowning block, gated by CheckBox11, adds a 2.4 heading, runs the surface
                ' routine with RadioButton64 forced, then writes a 3.2 crowning row.
                If HomeDetailSettings2Form.Instance.CheckBox11.Checked Then
                    HomeDetailSettings2Form.Instance.RadioButton57.Checked = True
                    sw5 = New StreamWriter(dataPath, True, sjis)
                    LNO += 1
                    Dim recR12() As String = {CStr(LNO), "D=", CStr(0),
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", ""}
                    Dim txtR12 As String = String.Join(",", recR12)
                    sw5.WriteLine(txtR12)
                    LNOsave = LNO
                    LNO = 2.4
                    Dim recR13() As String = {CStr(LNO), "D=", CStr(2), "■■【クラウニング用の歯形修正歯面数値データ】",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", ""}
                    Dim txtR13 As String = String.Join(",", recR13)
                    sw5.WriteLine(txtR13)
                    LNO = LNOsave
                    LNO += 1
                    Dim recR14() As String = {CStr(LNO), "D=", CStr(0),
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", ""}
                    Dim txtR14 As String = String.Join(",", recR14)
                    sw5.WriteLine(txtR14)
                    sw5.Close()
                    ' Display TextBox12 is saved here and written back at the end of the crowning
                    ' block, after the surface routine has run.
                    tb12Save = CDbl(設定表示設定.Instance.TextBox12.Text)
                    HomeDetailSettings2Form.Instance.RadioButton64.Checked = True
                    If HomeDetailSettings2Form.Instance.RadioButton63.Checked Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
                    If HomeDetailSettings2Form.Instance.RadioButton64.Checked Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
                    If HomeDetailSettings2Form.Instance.RadioButton54.Checked Then HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
                    surf1.歯面１コントロール()
                    ' Restores RadioButton1–3 once the forced surface run is done.
                    If sRB1 = -1 Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton1.Checked = False
                    If sRB2 = -1 Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton2.Checked = False
                    If sRB3 = -1 Then HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton3.Checked = False
                    ' The single crowning value from TextBox44 is written twice in the 3.2 row.
                    crownR = CDbl(HomeDetailSettingsForm.Instance.TextBox44.Text)
                    crownR2 = crownR
                    sw6 = New StreamWriter(dataPath, True, sjis)
                    LNO += 1
                    Dim recR15() As String = {CStr(LNO), "D=", CStr(0),
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", ""}
                    Dim txtR15 As String = String.Join(",", recR15)
                    sw6.WriteLine(txtR15)
                    LNOsave = LNO
                    LNO = 3.2
                    Dim recR16() As String = {CStr(LNO), "D=", CStr(2), "■■【クラウニング諸元】", CStr(crownR), CStr(crownR2),
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", ""}
                    Dim txtR16 As String = String.Join(",", recR16)
                    sw6.WriteLine(txtR16)
                    LNO = LNOsave
                    LNO += 1
                    Dim recR17() As String = {CStr(LNO), "D=", CStr(0),
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", "", "", "", "",
                        "", "", "", "", "", "", ""}
                    Dim txtR17 As String = String.Join(",", recR17)
                    sw6.WriteLine(txtR17)
                    sw6.Close()
                    設定表示設定.Instance.TextBox12.Text = CStr(tb12Save)
                End If
                ' Closing rows: a blank row, the D=9 end marker, and another blank row, each
                ' numbered by the running LNO.
                sw4 = New StreamWriter(dataPath, True, sjis)
                LNO += 1
                Dim recR18() As String = {CStr(LNO), "D=", CStr(0),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", ""}
                Dim txtR18 As String = String.Join(",", recR18)
                sw4.WriteLine(txtR18)
                LNO += 1
                Dim recR19() As String = {CStr(LNO), "D=", CStr(9), "■■終了",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", ""}
                Dim txtR19 As String = String.Join(",", recR19)
                sw4.WriteLine(txtR19)
                LNO += 1
                Dim recR20() As String = {CStr(LNO), "D=", CStr(0),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", ""}
                Dim txtR20 As String = String.Join(",", recR20)
                sw4.WriteLine(txtR20)
                sw4.Close()
            End If
        End If

        ' The contact-point sweep runs when the restored choice is RadioButton30.
        If HomeDetailSettings2Form.Instance.RadioButton30.Checked Then
            ' TextBox12 is overwritten with rotation angles on every step. The saved value is
            ' written back after the closing rows.
            rotSave = CDbl(設定表示設定.Instance.TextBox12.Text)
            設定表示設定.Instance.RadioButton44.Checked = True
            設定表示設定.Instance.RadioButton18.Checked = True
            設定表示設定.Instance.TextBox14.Text = CStr(0)
            ' TextBox31 starts at 0 for every sweep.
            HomeDetailSettings2Form.Instance.TextBox31.Text = CStr(0)
            enc2 = Encoding.GetEncoding("Shift_JIS")
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked Then kRB1 = 1
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked Then kRB2 = 1
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked Then kRB3 = 1
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            ' The dialog opens in the User\修正歯形接触点データ folder under the executable's path, filtered
            ' to .txt files or all files.
            sfd = New System.Windows.Forms.SaveFileDialog()
            initDir = GetExeAppPath() & "\User\修正歯形接触点データ"
            sfd.InitialDirectory = initDir
            sfd.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
            If sfd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                fname = sfd.FileName
                filename = fname
            End If
            ' Cancelling the dialog leaves filename Nothing, and VB treats Nothing = "" as
            ' True, so nothing is saved and the settings changed above are put back at
            ' RestoreSettings.
            If filename = "" Then GoTo RestoreSettings
            ' The contact file is created afresh; every later writer appends to it.
            swA = New StreamWriter(filename, False, enc2)
            ' If RadioButton26 and RadioButton23 were both checked along with 27, the later test
            ' wins and the straight label is used.
            If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then k2SNC = "歯形修正無"
            If HomeDetailSettings2Form.Instance.RadioButton27.Checked And HomeDetailSettings2Form.Instance.RadioButton26.Checked Then k2SNC = "円弧歯形修正"
            If HomeDetailSettings2Form.Instance.RadioButton27.Checked And HomeDetailSettings2Form.Instance.RadioButton23.Checked Then k2SNC = "直線歯形修正"
            lineNo = 0
            ' The title row is LNO 0, D=0, and carries the modification label.
            Dim recT1() As String = {CStr(lineNo), "D=", CStr(0), "平歯車解析ソフト", "歯形修正データ", k2SNC,
                "", "", "", "", "", " ", "", "", "", " ",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", ""}
            Dim txtT1 As String = String.Join(",", recT1)
            swA.WriteLine(txtT1)
            ' Legend row listing what each LNO and D code means.
            Dim recT2() As String = {CStr(lineNo), "D=", CStr(0), "    ※LNO=0 題名", "    ※LNO=1/1.2/1.3 基本諸元", "  ※LNO=2/2.2 設定", "  ※D=0  題名 REM", "  ※D=1 データ保存", "  ※D=2  設定", "  ※D=3  基本諸元", "  ※D=9 終了",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", ""}
            Dim txtT2 As String = String.Join(",", recT2)
            swA.WriteLine(txtT2)
            Dim recT3() As String = {CStr(lineNo), "D=", CStr(0),
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", ""}
            Dim txtT3 As String = String.Join(",", recT3)
            swA.WriteLine(txtT3)
            swA.Close()
            ' Re-reads the basic specification exactly as the data-file stage does.
            deg1b = CDbl(設計基本諸元設計.Instance.TextBox1.Text)
            SA = deg1b * (pi / 180)
            deg2b = CDbl(設計基本諸元設計.Instance.TextBox2.Text)
            psa = deg2b * (pi / 180)
            teeth1 = CDbl(設計基本諸元設計.Instance.TextBox3.Text)
            spec4 = CDbl(設計基本諸元設計.Instance.TextBox19.Text)
            spec11 = CDbl(設計基本諸元設計.Instance.TextBox4.Text)
            gearRatio = CDbl(設計基本諸元設計.Instance.TextBox5.Text)
            spec13 = 0
            deg6b = CDbl(設計基本諸元設計.Instance.TextBox6.Text)
            spec14 = deg6b * (pi / 180)
            deg20b = CDbl(設計基本諸元設計.Instance.TextBox20.Text)
            rad20b = deg20b * (pi / 180)
            deg15b = 0
            spec15 = deg15b * (pi / 180)
            deg16b = 0
            spec16 = deg16b * (pi / 180)
            spec17 = CDbl(設計基本諸元設計.Instance.TextBox7.Text)
            spec18 = 0
            spec19 = 0
            modul = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
            If 設計基本諸元設計.Instance.CheckBox1.Checked Then cb1b = 1 Else cb1b = 0
            If 設計基本諸元設計.Instance.CheckBox2.Checked Then cb2b = 1 Else cb2b = 0
            If 設計基本諸元設計.Instance.CheckBox4.Checked Then cb4b = 1 Else cb4b = 0
            If 設計基本諸元設計.Instance.CheckBox5.Checked Then cb5b = 1 Else cb5b = 0
            spec31 = CDbl(設計基本諸元設計.Instance.TextBox11.Text)
            spec32 = CDbl(設計基本諸元設計.Instance.TextBox10.Text)
            spec37 = CDbl(設計基本諸元設計.Instance.TextBox9.Text)
            spec38 = CDbl(設計基本諸元設計.Instance.TextBox12.Text)
            tb16b = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
            tb15b = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
            spec43 = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
            spec44 = CDbl(設計基本諸元設計.Instance.TextBox13.Text)
            spec45 = CDbl(設計基本諸元設計.Instance.TextBox18.Text)
            spec46 = CDbl(設計基本諸元設計.Instance.TextBox17.Text)
            If HomeDetailSettings2Form.Instance.RadioButton27.Checked Then rb27s2 = CStr(1) Else rb27s2 = CStr(0)
            If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then rb34v2 = 1 Else rb34v2 = 0
            If HomeDetailSettings2Form.Instance.RadioButton26.Checked Then rb26s2 = CStr(1) Else rb26s2 = CStr(0)
            If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then rb23s2 = CStr(1) Else rb23s2 = CStr(0)
            If HomeDetailSettings2Form.Instance.RadioButton38.Checked Then rb38s2 = CStr(1) Else rb38s2 = CStr(0)
            arcPos1b = HomeDetailSettings2Form.Instance.TextBox24.Text
            arcPos2b = CDbl(HomeDetailSettings2Form.Instance.TextBox23.Text)
            arcRad1b = HomeDetailSettings2Form.Instance.TextBox76.Text
            arcRad2b = HomeDetailSettings2Form.Instance.TextBox77.Text
            linePos1b = HomeDetailSettings2Form.Instance.TextBox42.Text
            linePos2b = CDbl(HomeDetailSettings2Form.Instance.TextBox41.Text)
            lineAng1b = HomeDetailSettings2Form.Instance.TextBox20.Text
            lineAng2b = HomeDetailSettings2Form.Instance.TextBox22.Text
            arcLinePos1b = HomeDetailSettings2Form.Instance.TextBox44.Text
            arcLinePos2b = HomeDetailSettings2Form.Instance.TextBox43.Text
            shift1 = -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)
            v11s = HomeDetailSettings2Form.Instance.TextBox38.Text
            v12s = HomeDetailSettings2Form.Instance.TextBox40.Text
            v21s = HomeDetailSettings2Form.Instance.TextBox34.Text
            v22s = HomeDetailSettings2Form.Instance.TextBox39.Text
            ' swB appends the base-spec and settings blocks. The 2.1 and the 0/1.1 rows are
            ' section headings whose D codes are neither 0, 1 nor 9, so the replay passes over
            ' them.
            swB = New StreamWriter(filename, True, enc2)
            lineNo = 1
            Dim recT4() As String = {CStr(lineNo), "D=", CStr(3), "■基本諸元  　　 ※LNO=1/1.2/1.3  ※D=3",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", ""}
            Dim txtT4 As String = String.Join(",", recT4)
            swB.WriteLine(txtT4)
            lineNo = 1.2
            ' The 1.2 row's third field is deg2b, not a D code. That is why the replay overrides
            ' the D code for LNO 1.2 and 1.3.
            Dim recT5() As String = {CStr(lineNo), CStr(deg1b), CStr(deg2b), CStr(teeth1), CStr(spec4), CStr(spec11), CStr(gearRatio), CStr(spec13), CStr(deg6b), CStr(deg20b),
                CStr(deg15b), CStr(deg16b), CStr(spec17), CStr(spec18), CStr(spec19), CStr(modul), CStr(spec31), CStr(spec32), CStr(spec37), CStr(spec38),
                CStr(tb16b), CStr(tb15b), CStr(spec43), CStr(spec44), CStr(spec45), CStr(spec46),
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", ""}
            Dim txtT5 As String = String.Join(",", recT5)
            swB.WriteLine(txtT5)
            lineNo = 1.3
            ' The 1.3 row's third field is the CheckBox2 flag, 0 or 1. Without the override, a 1
            ' there would be read as a contact-point row.
            Dim recT6() As String = {CStr(lineNo), CStr(cb1b), CStr(cb2b), CStr(cb4b), CStr(cb5b),
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", ""}
            Dim txtT6 As String = String.Join(",", recT6)
            swB.WriteLine(txtT6)
            Dim recT7() As String = {CStr(2.1), "D=", CStr(2.1), "■設定 　　 ※LNO = 2/2.2    ※D=2",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", ""}
            Dim txtT7 As String = String.Join(",", recT7)
            swB.WriteLine(txtT7)
            lineNo = 2
            Dim recT8() As String = {CStr(lineNo), "D=", CStr(2), CStr(0), CStr(0), CStr(0), CStr(0),
                "ホーム詳細設定ⅡRB27C＝", rb27s2, "ホーム詳細設定ⅡRB34C＝", CStr(rb34v2), "ホーム詳細設定ⅡRB26C＝", rb26s2,
                "ホーム詳細設定ⅡRB23C = ", rb23s2, "ホーム詳細設定ⅡRB38C = ", rb38s2,
                "円弧位置係数1 = ", arcPos1b, "円弧位置係数2 = ", CStr(arcPos2b),
                "円弧半径係数1 = ", arcRad1b, "円弧半径係数2 = ", arcRad2b,
                "直線位置係数1 = ", linePos1b, "直線位置係数2 = ", CStr(linePos2b),
                "直線修正角1 = ", lineAng1b, "直線修正角2＝", lineAng2b,
                "円弧直線位置係数1 (仮)＝", arcLinePos1b, "円弧直線位置係数2 (仮)＝", arcLinePos2b,
                " (-)歯形１ずれ角 =  ", CStr(shift1), "ｖ11 =  ", v11s, "ｖ12 =  ", v12s, "ｖ21 = ", v21s, "ｖ22 =  ", v22s,
                "", "", "", "", " ",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", ""}
            Dim txtT8 As String = String.Join(",", recT8)
            swB.WriteLine(txtT8)
            rotStart = CDbl(HomeDetailSettings2Form.Instance.TextBox26.Text)
            rotEnd = CDbl(HomeDetailSettings2Form.Instance.TextBox27.Text)
            rotDivB = CDbl(HomeDetailSettings2Form.Instance.TextBox25.Text)
            profNoB = CDbl(HomeDetailSettings2Form.Instance.TextBox75.Text)
            ' lineNo is parked around the 2.2 row and comes back as 2, so the first sweep row is
            ' numbered 3.
            lineNoSave = lineNo
            lineNo = 2.2
            Dim recT9() As String = {CStr(lineNo), "D=", CStr(2), CStr(0), CStr(0), CStr(0), CStr(0), "回転角範囲始 = ", CStr(rotStart), "回転角範囲終 = ", CStr(rotEnd), "回転角範囲表示分割係数 = ", CStr(rotDivB), "歯形ＮＯ = ", CStr(profNoB),
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", ""}
            Dim txtT9 As String = String.Join(",", recT9)
            swB.WriteLine(txtT9)
            Dim recT10() As String = {CStr(0), "D=", CStr(1.1), "■データ保存  　　※D=1",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", ""}
            Dim txtT10 As String = String.Join(",", recT10)
            swB.WriteLine(txtT10)
            swB.Close()
            lineNo = lineNoSave
            sitaStart = CDbl(HomeDetailSettings2Form.Instance.TextBox26.Text)
            sitaEnd = CDbl(HomeDetailSettings2Form.Instance.TextBox27.Text)
            divCoef = CDbl(HomeDetailSettings2Form.Instance.TextBox25.Text)
            ' divCount is ten times the division coefficient. For example, 0° to 30° with
            ' coefficient 3 gives 30 steps of 1°. When the end is below the start the step is
            ' negative and the For loop counts down. The end angle itself is visited only if
            ' the accumulated Double steps land on it. Equal start and end give a zero step,
            ' which would never move the counter; a step of 1 runs the one angle once.
            divCount = divCoef * 10
            sitaStep = (sitaEnd - sitaStart) / divCount
            If sitaStep = 0 Then sitaStep = 1
            For sita = sitaStart To sitaEnd Step sitaStep
                ' The current angle reaches the contact routine through TextBox28.
                HomeDetailSettings2Form.Instance.TextBox28.Text = CStr(sita)
                ' TextBox31 depends on the gear button and the sign of TextBox30. With
                ' RadioButton36 and TextBox30 of 0 or more, TextBox31 becomes 0. With
                ' RadioButton35, a TextBox30 of 0 is copied as is; 0.4 is copied and then replaced
                ' by 0.1. A negative TextBox30 leaves TextBox31 unchanged.
                If 設定歯車設定.Instance.RadioButton36.Checked And -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text) <= 0 Then
                    HomeDetailSettings2Form.Instance.TextBox31.Text = CStr(0)
                End If
                If 設定歯車設定.Instance.RadioButton35.Checked And -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text) <= 0 Then
                    HomeDetailSettings2Form.Instance.TextBox31.Text = HomeDetailSettings2Form.Instance.TextBox30.Text
                End If
                If 設定歯車設定.Instance.RadioButton35.Checked And CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text) > 0 Then
                    HomeDetailSettings2Form.Instance.TextBox31.Text = CStr(0.1)
                End If
                ' Snapshot of the three check boxes before they are forced for the contact
                ' routine.
                If HomeDetailSettingsForm.Instance.CheckBox44.Checked Then k44 = -1 Else k44 = 0
                If HomeDetailSettingsForm.Instance.CheckBox43.Checked Then k43 = -1 Else k43 = 0
                If HomeDetailSettingsForm.Instance.CheckBox41.Checked Then k41 = -1 Else k41 = 0
                ホーム.Instance.RadioButton6.Checked = True
                HomeDetailSettingsForm.Instance.CheckBox44.Checked = True
                HomeDetailSettingsForm.Instance.CheckBox43.Checked = False
                HomeDetailSettingsForm.Instance.CheckBox41.Checked = False
                ' A new 解析接触面等 is created for each angle.
                contact = New 解析接触面等()
                contact.接触面等コントロール()
                ホーム.Instance.RadioButton5.Checked = True
                If k44 = -1 Then HomeDetailSettingsForm.Instance.CheckBox44.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox44.Checked = False
                If k43 = -1 Then HomeDetailSettingsForm.Instance.CheckBox43.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox43.Checked = False
                If k41 = -1 Then HomeDetailSettingsForm.Instance.CheckBox41.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox41.Checked = False
                ' If TextBox106 reads 1 after the contact routine, the method ends here. No
                ' further rows are written, so the file has no D=9 row, and kRB1–3 and TextBox12
                ' are not restored.
                If CDbl(HomeDetailSettings2Form.Instance.TextBox106.Text) = 1 Then Exit Sub
                ' psiK is read back from TextBox28 rather than taken from sita, so whatever that
                ' box holds after the contact routine is what gets recorded.
                psiK = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text)
                psiKrad = psiK * (pi / 180)
                dpsi2a = CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text)
                dpsi2aRad = dpsi2a * (pi / 180)
                Yb = CDbl(HomeDetailSettings2Form.Instance.TextBox33.Text)
                Xb = CDbl(HomeDetailSettings2Form.Instance.TextBox32.Text)
                Zb = CDbl(HomeDetailSettings2Form.Instance.TextBox29.Text)
                n1 = CDbl(HomeDetailSettings2Form.Instance.TextBox37.Text)
                n2 = CDbl(HomeDetailSettings2Form.Instance.TextBox35.Text)
                n3 = CDbl(HomeDetailSettings2Form.Instance.TextBox36.Text)
                omega = CDbl(HomeDetailSettings2Form.Instance.TextBox53.Text)
                sigma1 = CDbl(HomeDetailSettings2Form.Instance.TextBox54.Text)
                sigma2 = CDbl(HomeDetailSettings2Form.Instance.TextBox52.Text)
                kappa = CDbl(HomeDetailSettings2Form.Instance.TextBox57.Text)
                v1 = CDbl(HomeDetailSettings2Form.Instance.TextBox72.Text)
                v2 = CDbl(HomeDetailSettings2Form.Instance.TextBox71.Text)
                ' The second group of boxes is read each step, but only the first group's values
                ' go into the row.
                psiKB = CDbl(HomeDetailSettings2Form.Instance.TextBox62.Text)
                psiKBrad = psiKB * (pi / 180)
                dpsi2aB = CDbl(HomeDetailSettings2Form.Instance.TextBox69.Text)
                dpsi2aBRad = dpsi2aB * (pi / 180)
                YbB = CDbl(HomeDetailSettings2Form.Instance.TextBox66.Text)
                XbB = CDbl(HomeDetailSettings2Form.Instance.TextBox65.Text)
                ZbB = CDbl(HomeDetailSettings2Form.Instance.TextBox63.Text)
                n1B = CDbl(HomeDetailSettings2Form.Instance.TextBox67.Text)
                n2B = CDbl(HomeDetailSettings2Form.Instance.TextBox68.Text)
                n3B = CDbl(HomeDetailSettings2Form.Instance.TextBox64.Text)
                omegaB = CDbl(HomeDetailSettings2Form.Instance.TextBox60.Text)
                sigma1B = CDbl(HomeDetailSettings2Form.Instance.TextBox61.Text)
                sigma2B = CDbl(HomeDetailSettings2Form.Instance.TextBox59.Text)
                kappaB = CDbl(HomeDetailSettings2Form.Instance.TextBox58.Text)
                ' Each point is appended and the file closed at once, so rows already written stay
                ' on disk if a later step ends the method.
                swD = New StreamWriter(filename, True, enc2)
                lineNo += 1
                ' Layout the replay reads back: X, Y, Z in fields 8, 10, 12; ψ and Δψ2a in radians
                ' in 14 and 16; n1–n3 in 18, 20, 22; ω, σ1, σ2, κ in 24–30; v1 and v2 in 32 and
                ' 34. Each value follows its label.
                Dim recT11() As String = {CStr(lineNo), "D=", CStr(1), CStr(0), CStr(0), CStr(0), CStr(0),
                    "XＢ＝", CStr(Xb), "YＢ＝", CStr(Yb), "ZＢ＝", CStr(Zb),
                    "ψkiseki = ", CStr(psiKrad), "Δψ2a = ", CStr(dpsi2aRad),
                    "n1 = ", CStr(n1), "n2 = ", CStr(n2), "n3 = ", CStr(n3),
                    "ω = ", CStr(omega), "σ1 = ", CStr(sigma1), "σ2 = ", CStr(sigma2), "κ = ", CStr(kappa),
                    "v1=", CStr(v1), "v2=", CStr(v2),
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", "", "",
                    "", "", "", "", "", "", "", "", ""}
                Dim txtT11 As String = String.Join(",", recT11)
                swD.WriteLine(txtT11)
                swD.Close()
                ' Display snapshot before RadioButton34 is forced for the marker.
                If 設定表示設定.Instance.RadioButton41.Checked Then p41 = 1
                If 設定表示設定.Instance.RadioButton42.Checked Then p42 = 1
                If 設定表示設定.Instance.RadioButton34.Checked Then p34 = 1
                If 設定表示設定.Instance.RadioButton40.Checked Then p40 = 1
                設定表示設定.Instance.RadioButton34.Checked = True
                ' 13-element marker array: the point in elements 0–2 and 1 in elements 3, 8 and
                ' 10. The replay uses the same pattern, apart from circE's 1.5 in element 3 and
                ' circG's pen type in element 4 in place of element 8.
                Dim circ(12) As Double
                circ(0) = Xb
                circ(1) = Yb
                circ(2) = Zb
                circ(3) = 1
                circ(8) = 1
                circ(10) = 1
                図解析図.Instance.円(circ)
                ' Four surface renders per point: surf1 at psiK − TextBox30 and surf1B at
                ' −psiK/ratio + TextBox31, then at psiK + 360/teeth with the same ratio rule.
                ' Example: psiK 10, TextBox30 0.5, TextBox31 0, 20 teeth and ratio 2 give 9.5, −5,
                ' 28 and −14.
                rotA1 = psiK - CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)
                設定表示設定.Instance.TextBox12.Text = CStr(rotA1)
                surf1.歯面１コントロール()
                図解析図.Instance.Refresh()
                rotB1 = psiK
                rotB1 = -rotB1 / gearRatio + CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text)
                設定表示設定.Instance.TextBox12.Text = CStr(rotB1)
                surf1B.ExportToothSurfaceData()
                図解析図.Instance.Refresh()
                rotA2 = psiK + 360 / teeth1
                設定表示設定.Instance.TextBox12.Text = CStr(rotA2)
                surf1.歯面１コントロール()
                図解析図.Instance.Refresh()
                rotB2 = psiK + 360 / teeth1
                rotB2 = -rotB2 / gearRatio + CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text)
                設定表示設定.Instance.TextBox12.Text = CStr(rotB2)
                surf1B.ExportToothSurfaceData()
                If p41 = 1 Then 設定表示設定.Instance.RadioButton41.Checked = True
                If p42 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
                If p34 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
                If p40 = 1 Then 設定表示設定.Instance.RadioButton40.Checked = True
                ' Progress adds the fraction covered to a step-sized share of what remains.
                ' Example: 0 to 30 in steps of 1 at sita 15 gives 50 + 100×(15/30)/30 ≈ 51.67.
                ' Equal start and end make both divisions 0/0, which for Double gives NaN rather
                ' than an exception.
                roundUnit = 1
                progress = Math.Abs(100 * (sitaStart - sita) / (sitaEnd - sitaStart)) + Math.Abs(100 * (sitaStep * (sitaEnd - sita) / (sitaEnd - sitaStart)) / (sitaEnd - sitaStart))
                progTmp = progress
                progTmp *= roundUnit
                progInt = Int(progTmp)
                ' Rounds half away only above .5: 51.67 becomes 52, while 2.5 stays 2.
                If progTmp - progInt > 0.5 Then progInt += 1
                progTmp = progInt / roundUnit
                progress = progTmp
                図解析図.Instance.TextBox17.Text = CStr(progress)
                図解析図.Instance.Refresh()
            Next
            ' Closing rows of the contact file: blank, D=9 "●終了", blank, continuing lineNo.
            swC = New StreamWriter(filename, True, enc2)
            lineNo += 1
            Dim recT12() As String = {CStr(lineNo), "D=", CStr(0),
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", ""}
            Dim txtT12 As String = String.Join(",", recT12)
            swC.WriteLine(txtT12)
            lineNo += 1
            Dim recT13() As String = {CStr(lineNo), "D=", CStr(9), "●終了",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", ""}
            Dim txtT13 As String = String.Join(",", recT13)
            swC.WriteLine(txtT13)
            lineNo += 1
            Dim recT14() As String = {CStr(lineNo), "D=", CStr(0),
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", ""}
            Dim txtT14 As String = String.Join(",", recT14)
            swC.WriteLine(txtT14)
            swC.Close()
            設定表示設定.Instance.TextBox12.Text = CStr(rotSave)
            If kRB1 = 1 Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            If kRB2 = 1 Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
            If kRB3 = 1 Then HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
        End If

        ' The replay stage reads a contact file and plots each D=1 row.
        If HomeDetailSettings2Form.Instance.RadioButton36.Checked Then
            enc3 = Encoding.GetEncoding("Shift_JIS")
            rotSave = CDbl(設定表示設定.Instance.TextBox12.Text)
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            設定表示設定.Instance.RadioButton44.Checked = True
            設定表示設定.Instance.RadioButton18.Checked = True
            設定表示設定.Instance.TextBox14.Text = CStr(0)
            HomeDetailSettings2Form.Instance.TextBox31.Text = CStr(0)
            ' The file named in TextBox16 is read as Shift_JIS. A missing file makes the
            ' StreamReader constructor throw.
            readPath = HomeDetailSettings2Form.Instance.TextBox16.Text
            reader = New StreamReader(readPath, enc3)
            ' Peek returns -1 at end of stream, so the loop stops at end of file or at a D=9 row,
            ' whichever comes first.
            Do While reader.Peek() > -1
                lineText = reader.ReadLine()
                ' The column reads below need at least 50 fields. The sweep pads every row to 50
                ' or more; a shorter line throws IndexOutOfRangeException.
                cols = Split(lineText, ",")
                cLNO = cols(0)
                c1 = cols(1)
                cD = cols(2)
                c3 = cols(3)
                c4 = cols(4)
                c5 = cols(5)
                c6 = cols(6)
                c7 = cols(7)
                c8 = cols(8)
                c9 = cols(9)
                c10 = cols(10)
                c11 = cols(11)
                c12 = cols(12)
                c13 = cols(13)
                c14 = cols(14)
                c15 = cols(15)
                c16 = cols(16)
                c17 = cols(17)
                c18 = cols(18)
                c19 = cols(19)
                c20 = cols(20)
                c21 = cols(21)
                c22 = cols(22)
                c23 = cols(23)
                c24 = cols(24)
                c25 = cols(25)
                c26 = cols(26)
                c27 = cols(27)
                c28 = cols(28)
                c29 = cols(29)
                c30 = cols(30)
                c31 = cols(31)
                c32 = cols(32)
                c33 = cols(33)
                c34 = cols(34)
                c35 = cols(35)
                c36 = cols(36)
                c37 = cols(37)
                c38 = cols(38)
                c39 = cols(39)
                c40 = cols(40)
                c41 = cols(41)
                c42 = cols(42)
                c43 = cols(43)
                c44 = cols(44)
                c45 = cols(45)
                c46 = cols(46)
                c47 = cols(47)
                c48 = cols(48)
                c49 = cols(49)
                ' Replaces the D code of the base-spec rows, whose third field holds data, so they
                ' cannot pass for D=1 or D=9.
                If CDbl(cLNO) = 1.2 Then cD = CStr(1.2)
                If CDbl(cLNO) = 1.3 Then cD = CStr(1.3)
                ' D=0 rows do nothing, D=1 rows are plotted, and D=9 ends the loop. Other codes,
                ' such as 1.1, 2, 2.1, 3 or the overridden 1.2 and 1.3, are passed over.
                If CDbl(cD) = 0 Then
                    dZero = 0
                Else
                    If CDbl(cD) = 1 Then
                        ' Shifts the text boxes. The first group's values (from the previous row,
                        ' or from before the replay for the first row) are copied to the B group.
                        ' The current row then goes into the first group, and the previous values
                        ' are read back from the B group.
                        psiKB = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text)
                        prevDpsi = CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text)
                        prevY = CDbl(HomeDetailSettings2Form.Instance.TextBox33.Text)
                        prevX = CDbl(HomeDetailSettings2Form.Instance.TextBox32.Text)
                        prevZ = CDbl(HomeDetailSettings2Form.Instance.TextBox29.Text)
                        prevN1 = CDbl(HomeDetailSettings2Form.Instance.TextBox37.Text)
                        prevN2 = CDbl(HomeDetailSettings2Form.Instance.TextBox35.Text)
                        prevN3 = CDbl(HomeDetailSettings2Form.Instance.TextBox36.Text)
                        prevOmega = CDbl(HomeDetailSettings2Form.Instance.TextBox53.Text)
                        prevSig1 = CDbl(HomeDetailSettings2Form.Instance.TextBox54.Text)
                        prevSig2 = CDbl(HomeDetailSettings2Form.Instance.TextBox52.Text)
                        prevKappa = CDbl(HomeDetailSettings2Form.Instance.TextBox57.Text)
                        v1B = CDbl(HomeDetailSettings2Form.Instance.TextBox72.Text)
                        v2B = CDbl(HomeDetailSettings2Form.Instance.TextBox71.Text)
                        HomeDetailSettings2Form.Instance.TextBox62.Text = CStr(psiKB)
                        HomeDetailSettings2Form.Instance.TextBox69.Text = CStr(prevDpsi)
                        HomeDetailSettings2Form.Instance.TextBox66.Text = CStr(prevY)
                        HomeDetailSettings2Form.Instance.TextBox65.Text = CStr(prevX)
                        HomeDetailSettings2Form.Instance.TextBox63.Text = CStr(prevZ)
                        HomeDetailSettings2Form.Instance.TextBox67.Text = CStr(prevN1)
                        HomeDetailSettings2Form.Instance.TextBox68.Text = CStr(prevN2)
                        HomeDetailSettings2Form.Instance.TextBox64.Text = CStr(prevN3)
                        HomeDetailSettings2Form.Instance.TextBox60.Text = CStr(prevOmega)
                        HomeDetailSettings2Form.Instance.TextBox61.Text = CStr(prevSig1)
                        HomeDetailSettings2Form.Instance.TextBox59.Text = CStr(prevSig2)
                        HomeDetailSettings2Form.Instance.TextBox58.Text = CStr(prevKappa)
                        HomeDetailSettings2Form.Instance.TextBox74.Text = CStr(v1B)
                        HomeDetailSettings2Form.Instance.TextBox73.Text = CStr(v2B)
                        curX = CDbl(c8)
                        curY = CDbl(c10)
                        curZ = CDbl(c12)
                        psiR = CDbl(c14)
                        dpsiR = CDbl(c16)
                        n1R = CDbl(c18)
                        n2R = CDbl(c20)
                        n3R = CDbl(c22)
                        omegaR = CDbl(c24)
                        sig1R = CDbl(c26)
                        sig2R = CDbl(c28)
                        kappaR = CDbl(c30)
                        v1 = CDbl(c32)
                        v2 = CDbl(c34)
                        ' ψ and Δψ2a were stored in radians and are converted back to degrees, so
                        ' TextBox28 and TextBox31 hold degrees again.
                        psiK = psiR * (180 / pi)
                        HomeDetailSettings2Form.Instance.TextBox28.Text = CStr(psiK)
                        dpsi2a = dpsiR * (180 / pi)
                        HomeDetailSettings2Form.Instance.TextBox31.Text = CStr(dpsi2a)
                        HomeDetailSettings2Form.Instance.TextBox33.Text = CStr(curY)
                        HomeDetailSettings2Form.Instance.TextBox32.Text = CStr(curX)
                        HomeDetailSettings2Form.Instance.TextBox29.Text = CStr(curZ)
                        HomeDetailSettings2Form.Instance.TextBox37.Text = CStr(n1R)
                        HomeDetailSettings2Form.Instance.TextBox35.Text = CStr(n2R)
                        HomeDetailSettings2Form.Instance.TextBox36.Text = CStr(n3R)
                        HomeDetailSettings2Form.Instance.TextBox53.Text = CStr(omegaR)
                        HomeDetailSettings2Form.Instance.TextBox54.Text = CStr(sig1R)
                        HomeDetailSettings2Form.Instance.TextBox52.Text = CStr(sig2R)
                        HomeDetailSettings2Form.Instance.TextBox57.Text = CStr(kappaR)
                        HomeDetailSettings2Form.Instance.TextBox72.Text = CStr(v1)
                        HomeDetailSettings2Form.Instance.TextBox71.Text = CStr(v2)
                        psiKB = CDbl(HomeDetailSettings2Form.Instance.TextBox62.Text)
                        psiRB = psiKB * (pi / 180)
                        prevDpsi = CDbl(HomeDetailSettings2Form.Instance.TextBox69.Text)
                        dpsiRB = prevDpsi * (pi / 180)
                        prevY = CDbl(HomeDetailSettings2Form.Instance.TextBox66.Text)
                        prevX = CDbl(HomeDetailSettings2Form.Instance.TextBox65.Text)
                        prevZ = CDbl(HomeDetailSettings2Form.Instance.TextBox63.Text)
                        prevN1 = CDbl(HomeDetailSettings2Form.Instance.TextBox67.Text)
                        prevN2 = CDbl(HomeDetailSettings2Form.Instance.TextBox68.Text)
                        prevN3 = CDbl(HomeDetailSettings2Form.Instance.TextBox64.Text)
                        prevOmega = CDbl(HomeDetailSettings2Form.Instance.TextBox60.Text)
                        prevSig1 = CDbl(HomeDetailSettings2Form.Instance.TextBox61.Text)
                        prevSig2 = CDbl(HomeDetailSettings2Form.Instance.TextBox59.Text)
                        prevKappa = CDbl(HomeDetailSettings2Form.Instance.TextBox58.Text)
                        v1B = CDbl(HomeDetailSettings2Form.Instance.TextBox74.Text)
                        v2B = CDbl(HomeDetailSettings2Form.Instance.TextBox73.Text)
                        v11 = CDbl(HomeDetailSettings2Form.Instance.TextBox38.Text)
                        v12 = CDbl(HomeDetailSettings2Form.Instance.TextBox40.Text)
                        v21 = CDbl(HomeDetailSettings2Form.Instance.TextBox34.Text)
                        v22 = CDbl(HomeDetailSettings2Form.Instance.TextBox39.Text)
                        ' Chooses by magnitude, keeping the sign. For example, v11 −3 and v12 2
                        ' give v1min 2; a tie picks v12.
                        If Math.Abs(v11) < Math.Abs(v12) Then
                            v1min = v11
                        Else
                            v1min = v12
                        End If
                        If Math.Abs(v21) < Math.Abs(v22) Then
                            v2min = v21
                        Else
                            v2min = v22
                        End If
                        ' When v1 is unchanged from the previous row (within 0.001) on the
                        ' negative-Y side, σ1 and κ become −100 × spec11, and σ2 and its previous
                        ' value become 1. The next block mirrors this for v2 on the positive-Y
                        ' side. spec11 0.5 gives −50.
                        If Math.Abs(v1 - v1B) < 0.001 And curY < 0 Then
                            sig1R = -100 * spec11
                            sig2R = 1
                            prevSig2 = 1
                            kappaR = -100 * spec11
                            HomeDetailSettings2Form.Instance.TextBox54.Text = CStr(sig1R)
                            HomeDetailSettings2Form.Instance.TextBox52.Text = CStr(sig2R)
                            HomeDetailSettings2Form.Instance.TextBox57.Text = CStr(kappaR)
                        End If
                        If Math.Abs(v2 - v2B) < 0.001 And curY > 0 Then
                            sig1R = 1
                            prevSig1 = 1
                            sig2R = -100 * spec11
                            prevSig2 = -100 * spec11
                            kappaR = -100 * spec11
                            prevKappa = -100 * spec11
                            HomeDetailSettings2Form.Instance.TextBox54.Text = CStr(sig1R)
                            HomeDetailSettings2Form.Instance.TextBox52.Text = CStr(sig2R)
                            HomeDetailSettings2Form.Instance.TextBox57.Text = CStr(kappaR)
                        End If
                        ' RadioButton50 picks the smaller limits, 48 picks TextBox129/128, and 49
                        ' picks TextBox112/111. If none is checked, v1sel and v2sel keep their
                        ' earlier values.
                        vcVal = CDbl(HomeDetailSettings2Form.Instance.TextBox129.Text)
                        tb112 = CDbl(HomeDetailSettings2Form.Instance.TextBox112.Text)
                        If HomeDetailSettings2Form.Instance.RadioButton50.Checked Then v1sel = v1min
                        If HomeDetailSettings2Form.Instance.RadioButton48.Checked Then v1sel = vcVal
                        If HomeDetailSettings2Form.Instance.RadioButton49.Checked Then v1sel = tb112
                        tb128 = CDbl(HomeDetailSettings2Form.Instance.TextBox128.Text)
                        tb111 = CDbl(HomeDetailSettings2Form.Instance.TextBox111.Text)
                        If HomeDetailSettings2Form.Instance.RadioButton50.Checked Then v2sel = v2min
                        If HomeDetailSettings2Form.Instance.RadioButton48.Checked Then v2sel = tb128
                        If HomeDetailSettings2Form.Instance.RadioButton49.Checked Then v2sel = tb111
                        ' Five plots follow, each chosen by checking a HomeDetailSettings2Form
                        ' radio before drawing: 28 for position, 39 for ω, 40 for σ1, 42 for σ2
                        ' and 41 for κ. X changes per plot; Y and Z stay the contact point's.
                        HomeDetailSettings2Form.Instance.RadioButton28.Checked = True
                        ' Keeps the unshifted X values so the last block can mark the point at its
                        ' real position.
                        saveX = curX
                        savePrevX = prevX
                        ' Position plot only: both points are shifted by 設計諸元設計.TextBox14 before
                        ' drawing.
                        curX -= CDbl(設計諸元設計.Instance.TextBox14.Text)
                        prevX -= CDbl(設計諸元設計.Instance.TextBox14.Text)
                        Dim circA(12) As Double
                        circA(0) = curX
                        circA(1) = curY
                        circA(2) = curZ
                        circA(3) = 1
                        circA(8) = 1
                        circA(10) = 1
                        My.Forms.図特性図3.円Ｂ(circA)
                        penType = 1
                        ' A segment to the previous point is drawn unless this is the first point
                        ' (LNO 3) or Y moved the way gearDir names. With gearDir 1 and prevY 2, a
                        ' curY of 1.5 draws and 2.5 does not; gearDir −1 reverses this.
                        If Not (CDbl(cLNO) = 3) AndAlso Not (gearDir = 1 And curY - prevY > 0) AndAlso Not (gearDir = -1 And curY - prevY < 0) Then
                            ' Segment array: end points in elements 0–5, then width, pen type and
                            ' 1 in elements 6–8.
                            Dim lineA(45) As Double
                            lineA(0) = curX
                            lineA(1) = curY
                            lineA(2) = curZ
                            lineA(3) = prevX
                            lineA(4) = prevY
                            lineA(5) = prevZ
                            lineA(6) = 0.5
                            lineA(7) = penType
                            lineA(8) = 1
                            My.Forms.図特性図3.線画Ｂ(lineA)
                        End If
                        HomeDetailSettings2Form.Instance.RadioButton39.Checked = True
                        curX = omegaR
                        prevX = prevOmega
                        Dim circB(12) As Double
                        circB(0) = curX
                        circB(1) = curY
                        circB(2) = curZ
                        circB(3) = 1
                        circB(8) = 1
                        circB(10) = 1
                        My.Forms.図特性図3.円Ｂ(circB)
                        penType = 1
                        If Not (CDbl(cLNO) = 3) AndAlso Not (gearDir = 1 And curY - prevY > 0) AndAlso Not (gearDir = -1 And curY - prevY < 0) Then
                            Dim lineB(45) As Double
                            lineB(0) = curX
                            lineB(1) = curY
                            lineB(2) = curZ
                            lineB(3) = prevX
                            lineB(4) = prevY
                            lineB(5) = prevZ
                            lineB(6) = lineW
                            lineB(7) = penType
                            lineB(8) = 1
                            My.Forms.図特性図3.線画Ｂ(lineB)
                        End If
                        HomeDetailSettings2Form.Instance.RadioButton40.Checked = True
                        ' The σ1 plot is drawn only when CheckBox9 is checked.
                        If HomeDetailSettings2Form.Instance.CheckBox9.Checked Then
                            curX = sig1R
                            prevX = prevSig1
                            ' For the first point with a negative TextBox30, prevY becomes 0 so
                            ' the direction test compares against 0. The change carries over to
                            ' the σ2 and κ plots of the same row.
                            If CDbl(cLNO) = 3 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text) Then prevY = 0
                            ' Here the whole point is skipped, not just its segment, when Y moves
                            ' the gearDir way and TextBox30 is negative. With TextBox30 of 0 or
                            ' more, the point is always marked.
                            If Not (gearDir = 1 And curY - prevY > 0 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)) AndAlso Not (gearDir = -1 And curY - prevY < 0 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)) Then
                                Dim circC(12) As Double
                                circC(0) = curX
                                circC(1) = curY
                                circC(2) = curZ
                                circC(3) = 1
                                circC(8) = 1
                                circC(10) = 1
                                My.Forms.図特性図3.円Ｂ(circC)
                                ' The σ1 segment uses the pen type typed in TextBox70; the other
                                ' plots use 1.
                                penType = CDbl(HomeDetailSettings2Form.Instance.TextBox70.Text)
                                If Not (CDbl(cLNO) = 3) AndAlso Not (gearDir = 1 And curY - prevY > 0) AndAlso Not (gearDir = -1 And curY - prevY < 0) Then
                                    Dim lineC(45) As Double
                                    lineC(0) = curX
                                    lineC(1) = curY
                                    lineC(2) = curZ
                                    lineC(3) = prevX
                                    lineC(4) = prevY
                                    lineC(5) = prevZ
                                    lineC(6) = lineW
                                    lineC(7) = penType
                                    lineC(8) = 1
                                    My.Forms.図特性図3.線画Ｂ(lineC)
                                End If
                            End If
                        End If
                        HomeDetailSettings2Form.Instance.RadioButton42.Checked = True
                        ' The σ2 plot is drawn only when CheckBox10 is checked.
                        If HomeDetailSettings2Form.Instance.CheckBox10.Checked Then
                            penType = 1
                            curX = sig2R
                            prevX = prevSig2
                            If CDbl(cLNO) = 3 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text) Then prevY = 0
                            If Not (gearDir = 1 And curY - prevY > 0 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)) AndAlso Not (gearDir = -1 And curY - prevY < 0 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)) Then
                                Dim circD(12) As Double
                                circD(0) = curX
                                circD(1) = curY
                                circD(2) = curZ
                                circD(3) = 1
                                circD(8) = 1
                                circD(10) = 1
                                My.Forms.図特性図3.円Ｂ(circD)
                                ' A second marker at the same point differs only in element 3, 1.5
                                ' instead of 1.
                                Dim circE(12) As Double
                                circE(0) = curX
                                circE(1) = curY
                                circE(2) = curZ
                                circE(3) = 1.5
                                circE(8) = 1
                                circE(10) = 1
                                My.Forms.図特性図3.円Ｂ(circE)
                                If Not (CDbl(cLNO) = 3) AndAlso Not (gearDir = 1 And curY - prevY > 0) AndAlso Not (gearDir = -1 And curY - prevY < 0) Then
                                    Dim lineD(45) As Double
                                    lineD(0) = curX
                                    lineD(1) = curY
                                    lineD(2) = curZ
                                    lineD(3) = prevX
                                    lineD(4) = prevY
                                    lineD(5) = prevZ
                                    lineD(6) = lineW
                                    lineD(7) = penType
                                    lineD(8) = 1
                                    My.Forms.図特性図3.線画Ｂ(lineD)
                                End If
                            End If
                        End If
                        HomeDetailSettings2Form.Instance.RadioButton41.Checked = True
                        penType = 1
                        curX = kappaR
                        prevX = prevKappa
                        If CDbl(cLNO) = 3 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text) Then prevY = 0
                        If Not (gearDir = 1 And curY - prevY > 0 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)) AndAlso Not (gearDir = -1 And curY - prevY < 0 And 0 < -CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)) Then
                            Dim circF(12) As Double
                            circF(0) = curX
                            circF(1) = curY
                            circF(2) = curZ
                            circF(3) = 1
                            circF(8) = 1
                            circF(10) = 1
                            My.Forms.図特性図3.円Ｂ(circF)
                            If Not (CDbl(cLNO) = 3) AndAlso Not (gearDir = 1 And curY - prevY > 0) AndAlso Not (gearDir = -1 And curY - prevY < 0) Then
                                Dim lineE(45) As Double
                                lineE(0) = curX
                                lineE(1) = curY
                                lineE(2) = curZ
                                lineE(3) = prevX
                                lineE(4) = prevY
                                lineE(5) = prevZ
                                lineE(6) = lineW
                                lineE(7) = penType
                                lineE(8) = 1
                                My.Forms.図特性図3.線画Ｂ(lineE)
                            End If
                        End If
                        profNoR = CDbl(HomeDetailSettings2Form.Instance.TextBox75.Text)
                        ' With RadioButton44 checked, only the row whose LNO equals the profile
                        ' number + 2 is marked and rendered; profile 1 is LNO 3, the first sweep
                        ' point. Without RadioButton44, every D=1 row is.
                        If Not HomeDetailSettings2Form.Instance.RadioButton44.Checked OrElse CDbl(cLNO) = profNoR + 2 Then
                            curX = saveX
                            prevX = savePrevX
                            ' Straight modification only: radius of the first marker circle, built
                            ' like RGb in the data-file stage.
                            If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                                tb7r = CDbl(設計基本諸元設計.Instance.TextBox7.Text)
                                tb16r = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
                                tb14r = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
                                If 設定表示設定.Instance.RadioButton41.Checked Then
                                    RGbR = tb7r + modul
                                Else
                                    RGbR = tb7r + modul + (tb16r + tb14r) * modul
                                End If
                                posCoef = CDbl(HomeDetailSettings2Form.Instance.TextBox24.Text)
                                ' This test always holds inside the RadioButton23 block, so the
                                ' TextBox42 coefficient replaces TextBox24.
                                If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                                    posCoef = CDbl(HomeDetailSettings2Form.Instance.TextBox42.Text)
                                End If
                                modul = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
                                RGaR = RGbR - posCoef * modul
                                If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then RGaR = RGbR
                                ' Distance of the unshifted point from the origin, compared with
                                ' RGaR below.
                                rPoint = Math.Sqrt(curX ^ 2 + curY ^ 2)
                            End If
                            If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                                ' Second radius from TextBox4 − TextBox7. Example: 120 − 50 = 70,
                                ' module 2, TextBox15 0, TextBox13 0.5 give 73; coefficient 0.2
                                ' gives RGcR 72.6.
                                tb4m7 = CDbl(設計基本諸元設計.Instance.TextBox4.Text) - CDbl(設計基本諸元設計.Instance.TextBox7.Text)
                                modul = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
                                tb15r = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
                                tb13r = CDbl(設計基本諸元設計.Instance.TextBox13.Text)
                                If 設定表示設定.Instance.RadioButton41.Checked Then
                                    RGbR2 = tb4m7 + modul
                                Else
                                    RGbR2 = tb4m7 + modul + (tb15r + tb13r) * modul
                                End If
                                posCoef2 = CDbl(HomeDetailSettings2Form.Instance.TextBox23.Text)
                                If HomeDetailSettings2Form.Instance.RadioButton23.Checked Then
                                    posCoef2 = CDbl(HomeDetailSettings2Form.Instance.TextBox41.Text)
                                End If
                                RGcR = RGbR2 - posCoef2 * modul
                                If HomeDetailSettings2Form.Instance.RadioButton34.Checked Then RGcR = RGbR2
                                ' Distance from the point (centre distance, 0). Example: centre
                                ' distance 100 and point (40, 3) give √(60² + 3²) ≈ 60.07.
                                centerDist = CDbl(設計諸元設計.Instance.TextBox13.Text)
                                dxc = centerDist - curX
                                dyc = -curY
                                rPoint2 = Math.Sqrt(dxc ^ 2 + dyc ^ 2)
                            End If
                            ' Pen 4 marks a point that lies within 0.1 of either radius under
                            ' straight modification, lies within 0.01 of v11 or v22, or has v1 or
                            ' v2 unchanged from the previous row. Every other point uses pen 1.
                            If HomeDetailSettings2Form.Instance.RadioButton23.Checked AndAlso (Math.Abs(rPoint - RGaR) < 0.1 Or Math.Abs(rPoint2 - RGcR) < 0.1) Then
                                penType = 4
                            ElseIf Math.Abs(v1 - v11) < 0.01 Or Math.Abs(v2 - v22) < 0.01 Then
                                penType = 4
                            ElseIf Math.Abs(v1 - v1B) < 0.001 Or Math.Abs(v2 - v2B) < 0.001 Then
                                penType = 4
                            Else
                                penType = 1
                            End If
                            ' This marker puts the pen type in element 4 and leaves element 8 at
                            ' 0.
                            Dim circG(12) As Double
                            circG(0) = curX
                            circG(1) = curY
                            circG(2) = curZ
                            circG(3) = 1
                            circG(4) = penType
                            circG(10) = 1
                            図解析図.Instance.円(circG)
                            ' Same four surface renders as in the sweep, at this row's ψ.
                            rotC1 = psiK - CDbl(HomeDetailSettings2Form.Instance.TextBox30.Text)
                            設定表示設定.Instance.TextBox12.Text = CStr(rotC1)
                            surf1.歯面１コントロール()
                            図解析図.Instance.Refresh()
                            rotD1 = psiK
                            rotD1 = -rotD1 / gearRatio + CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text)
                            設定表示設定.Instance.TextBox12.Text = CStr(rotD1)
                            surf1B.ExportToothSurfaceData()
                            図解析図.Instance.Refresh()
                            rotC2 = psiK + 360 / teeth1
                            設定表示設定.Instance.TextBox12.Text = CStr(rotC2)
                            surf1.歯面１コントロール()
                            図解析図.Instance.Refresh()
                            rotD2 = psiK + 360 / teeth1
                            rotD2 = -rotD2 / gearRatio + CDbl(HomeDetailSettings2Form.Instance.TextBox31.Text)
                            設定表示設定.Instance.TextBox12.Text = CStr(rotD2)
                            surf1B.ExportToothSurfaceData()
                            図解析図.Instance.Refresh()
                        End If
                    End If
                    ' A D=9 row ends the replay; later lines are not read.
                    If CDbl(cD) = 9 Then Exit Do
                End If
            Loop
            ' Closes the reader and restores TextBox12 once the loop ends.
            reader.Close()
            設定表示設定.Instance.TextBox12.Text = CStr(rotSave)
        End If

        ' The final contact-surface pass runs with ホーム.RadioButton32 cleared and RadioButton35
        ' checked, and with the same check-box save and force as the sweep.
        If HomeDetailSettings2Form.Instance.CheckBox8.Checked Then
            ホーム.Instance.RadioButton32.Checked = False
            HomeDetailSettings2Form.Instance.RadioButton35.Checked = True
            図解析図.Instance.Show()
            図解析図.Instance.Refresh()
            図解析図.Instance.BringToFront()
            contact2 = New 解析接触面等()
            ホーム.Instance.RadioButton6.Checked = True
            ' Check-box snapshot around the contact routine, as in the sweep.
            If HomeDetailSettingsForm.Instance.CheckBox44.Checked Then ck44 = -1 Else ck44 = 0
            If HomeDetailSettingsForm.Instance.CheckBox43.Checked Then ck43 = -1 Else ck43 = 0
            If HomeDetailSettingsForm.Instance.CheckBox41.Checked Then ck41 = -1 Else ck41 = 0
            HomeDetailSettingsForm.Instance.CheckBox44.Checked = True
            HomeDetailSettingsForm.Instance.CheckBox43.Checked = False
            HomeDetailSettingsForm.Instance.CheckBox41.Checked = False
            contact2.接触面等コントロール()
            If ck44 = -1 Then HomeDetailSettingsForm.Instance.CheckBox44.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox44.Checked = False
            If ck43 = -1 Then HomeDetailSettingsForm.Instance.CheckBox43.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox43.Checked = False
            If ck41 = -1 Then HomeDetailSettingsForm.Instance.CheckBox41.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox41.Checked = False
            図解析図.Instance.Refresh()
            HomeDetailSettings2Form.Instance.RadioButton35.Checked = False
            ホーム.Instance.RadioButton32.Checked = True
        End If

' Reached by falling through, from the TextBox93 jumps or from a cancelled file dialog. The Exit
' Sub in the sweep leaves without passing here. RadioButton33, not the earlier home choice, is
' checked.
RestoreSettings:
        ホーム.Instance.RadioButton32.Checked = False
        ホーム.Instance.RadioButton33.Checked = True
        ' Re-checks the display radio captured at the start. A dsp48 outside 1 to 4 leaves the
        ' current choice.
        If dsp48 = 1 Then
            設定表示設定.Instance.RadioButton41.Checked = True
        ElseIf dsp48 = 2 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        ElseIf dsp48 = 3 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        ElseIf dsp48 = 4 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        ' Puts all nine HomeDetailSettingsForm snapshots back.
        If sCB33 = -1 Then HomeDetailSettingsForm.Instance.CheckBox33.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox33.Checked = False
        If sCB32 = -1 Then HomeDetailSettingsForm.Instance.CheckBox32.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox32.Checked = False
        If sCB30 = -1 Then HomeDetailSettingsForm.Instance.CheckBox30.Checked = True Else HomeDetailSettingsForm.Instance.CheckBox30.Checked = False
        If sRB1 = -1 Then HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton1.Checked = False
        If sRB2 = -1 Then HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton2.Checked = False
        If sRB3 = -1 Then HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton3.Checked = False
        If sRB6 = -1 Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton6.Checked = False
        If sRB7 = -1 Then HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton7.Checked = False
        If sRB8 = -1 Then HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Else HomeDetailSettingsForm.Instance.RadioButton8.Checked = False
        ' Re-applies the display radio chosen by dsp1.
        If dsp1 = 1 Then
            設定表示設定.Instance.RadioButton50.Checked = True
        ElseIf dsp1 = 2 Then
            設定表示設定.Instance.RadioButton44.Checked = True
        End If
        ' Re-applies the button chosen by DispSet(2), through dsp11.
        If dsp11 = 1 Then 設定表示設定.Instance.RadioButton19.Checked = True
        If dsp11 = 2 Then 設定表示設定.Instance.RadioButton18.Checked = True
        If dsp11 = 4 Then 設定表示設定.Instance.RadioButton16.Checked = True
        設定表示設定.Instance.TextBox14.Text = CStr(tb14Save)
    End Sub

End Class
