''' <summary>
''' Runs the undercut analysis for both gears by driving other forms' controls and redrawing 図特性図
''' and 図解析図. The form has no controls of its own.
''' </summary>
Public Class 解析切り下げ
    ''' <summary>
    ''' Returns the folder of the running executable. GetEntryAssembly returns Nothing when the
    ''' process was not started from a managed executable, and an empty string is returned then.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then
            Return ""
        Else
            ' Location is the full path of the entry assembly's file, so GetDirectoryName returns
            ' the folder that holds it, without a trailing separator. A caller that appends a file
            ' name has to add the separator itself, as the "\User\" paths elsewhere do.
            Return System.IO.Path.GetDirectoryName(asm.Location)
        End If
    End Function

    ''' <summary>
    ''' Runs the undercut analysis for gear 1. It makes two passes of 切り下げ率 with different display
    ''' choices, then runs 切り下げ歯形, then restores the checkboxes, radio buttons and text it changed.
    ''' Nothing here catches exceptions, so a failure part way leaves the wait dialog open and the
    ''' forced settings in place.
    ''' </summary>
    Sub 切り下げコントロール()

        各種コーション表示.Show()
        各種コーション表示.Label1.Text = "少しお待ちください"
        各種コーション表示.Label2.Text = ""
        各種コーション表示.Button1.Enabled = False
        各種コーション表示.Button1.Visible = False
        各種コーション表示.Refresh()

        ' The wait dialog above is repainted with Refresh because everything below runs on the
        ' calling thread and does not return to the message loop until the end. Without it the
        ' form would stay blank while the three runs work. Declaring hm with bounds allocates 61
        ' elements, but the next line at once replaces them with whatever array 解析設定 returns. The
        ' slot reads below therefore depend on that array's own length.
        Dim hm(60) As Double
        hm = ホーム.解析設定()
        ' The reads from hm go up to index 41, so 解析設定 has to return at least 42 elements. A
        ' shorter array throws IndexOutOfRangeException here, while only the dialog has changed
        ' and no setting has yet been forced.
        Dim as_srcs As Double = hm(5)
        Dim as_srck As Double = hm(30)
        Dim as_srcir As Double = hm(33)
        Dim as_srcmethod As Double = hm(39)
        Dim as_srccc As Double = 3.14159265358979
        Dim as_srcab As Double = hm(36)
        Dim as_srcds As Double = hm(40)
        Dim as_srcdr As Double = hm(41)
        Dim as_srcz1 As Double = hm(2)
        Dim as_srczz1 As Double = hm(10)
        Dim as_srcz1i As Double = hm(15)
        Dim as_srcda1 As Double = hm(11)
        Dim as_srcdf1 As Double = hm(12)
        Dim as_srcbt1 As Double = hm(37)
        Dim as_srcttxt As Double = hm(25)
        ' The text is converted to Double on assignment. An empty or non-numeric box throws here,
        ' before anything is drawn or changed.
        Dim atm As Double = HomeDetailSettings2Form.TextBox3.Text
        Dim stm As Double = HomeDetailSettings2Form.TextBox2.Text
        Dim atmwx As Double = HomeDetailSettings2Form.TextBox4.Text
        Dim enfngrd As Double = HomeDetailSettings2Form.TextBox5.Text
        Dim gq(60) As Double
        ' gq is replaced by the array 歯車設定 returns and is read up to slot 24. Slots 11 and 12 are
        ' the ones the sweeps test: as_pitchr = 2 mirrors the curve offsets, and as_adden1 = -1
        ' chooses mm = 3 instead of 1.
        gq = 設定歯車設定.歯車設定
        Dim as_k As Double = gq(1)
        Dim as_pitchr As Double = gq(11)
        Dim as_adden1 As Double = gq(12)
        Dim as_ded1 As Double = gq(13)
        Dim as_scrzd As Double = gq(14)
        Dim as_k1 As Double = gq(21)
        Dim as_ad As Double = gq(22)
        Dim as_ddn As Double = gq(23)
        Dim as_scrzx As Double = gq(24)
        Dim sq(60) As Double
        ' sq comes from 表示設定 and is read up to slot 49, so that array needs at least 50 elements.
        ' Slots copied into Integer locals go through VB's narrowing conversion from Double. It
        ' rounds to the nearest whole number and sends halves to the even neighbour, so 2.5
        ' becomes 2 and 3.5 becomes 4.
        sq = 設定表示設定.表示設定
        Dim as_display As Integer = sq(48)
        Dim as_mode As Integer = sq(1)
        Dim as_lop2 As Integer = sq(2)
        Dim as_lop3 As Integer = sq(3)
        Dim as_scrw As Double = sq(4)
        Dim as_zxw As Integer = sq(5)
        Dim as_dz As Double = sq(6)
        Dim as_scrz As Double = sq(7)
        Dim as_scrz0 As Double = sq(8)
        Dim as_grz As Double = sq(9)
        Dim as_finez As Double = sq(10)
        Dim as_trimflag As Integer = sq(11)
        Dim as_trimcol1 As Double = sq(12)
        Dim as_trimcol2 As Double = sq(13)
        Dim as_display1 As Double = sq(49)
        Dim lop1 As Integer = sq(14)
        Dim as_waxck As Integer = sq(15)
        Dim as_maxangf11 As Double = sq(16)
        Dim as_maxangf12 As Double = sq(17)
        Dim as_awx As Double = sq(18)
        Dim as_awz As Double = sq(19)
        Dim as_awy As Double = sq(20)
        Dim as_sx As Double = sq(21)
        Dim as_jdd As Double = sq(22)
        Dim as_rw1 As Double = sq(23)
        Dim as_rw2 As Double = sq(24)
        Dim as_ymin As Double = sq(25)
        Dim as_ymax As Double = sq(26)
        Dim as_rgu1 As Double = sq(27)
        Dim as_rgu2 As Double = sq(28)
        Dim as_hgw1 As Double = sq(29)
        Dim as_hgw2 As Double = sq(30)
        Dim as_hgu1 As Double = sq(31)
        Dim as_hgu2 As Double = sq(32)
        Dim as_hxw1 As Double = sq(33)
        Dim as_hxw2 As Double = sq(34)
        Dim as_hxu1 As Double = sq(35)
        Dim as_hxu2 As Double = sq(36)
        Dim as_ggxw1 As Double = sq(37)
        Dim as_ggxw2 As Double = sq(38)
        Dim as_hxu21 As Double = sq(39)
        Dim as_ggxu1 As Double = sq(40)
        Dim as_ggxu2 As Double = sq(41)
        Dim as_czw1 As Double = sq(42)
        Dim as_czw2 As Double = sq(43)
        Dim as_czu1 As Double = sq(44)
        Dim as_czu2 As Double = sq(45)
        Dim as_snw1 As Double = sq(46)
        Dim as_snw2 As Double = sq(47)
        ' Overwriting as_trimflag with as_lop2 drops display slot 11, so any later test of
        ' as_trimflag sees slot 2 instead. Each sweep routine makes the same substitution before
        ' it chooses its outer window.
        as_trimflag = as_lop2
        Dim md As Double = as_trimcol2
        Dim mdn As Double = as_display1
        Dim n3 As Double = as_waxck
        ' as_d and as_w alias display slots 23 and 24. The sweep routines read the same two slots
        ' and divide their ranges by them, so larger values give finer steps. With as_w = 2 the
        ' inner shift step of 切り下げ率 falls from 0.05 to 0.025, and each curve gets 41 points
        ' instead of 21.
        Dim as_d As Double = as_rw1
        Dim as_w As Double = as_rw2
        Dim as_c As Double = as_ymin
        Dim as_f As Double = as_ymax
        Dim hp(300) As Double
        ' hp is read up to index 73, so 諸元設計 must return at least 74 elements. The sweep routines
        ' fetch 諸元設計 again themselves, so they see the design values as they stand when each run
        ' starts, not this copy.
        hp = 設計諸元設計.諸元設計
        Dim ydw As Double = hp(11)
        Dim zbak As Double = hp(1)
        Dim jbaxk As Double = hp(3)
        Dim jbay As Double = hp(4)
        Dim fai As Double = hp(12)
        Dim cbw As Double = hp(13)
        Dim iwbw As Double = hp(14)
        Dim baiw As Double = hp(15)
        Dim kaw As Double = hp(16)
        Dim kfw As Double = hp(17)
        Dim kl As Double = hp(18)
        Dim pd As Double = hp(19)
        Dim context As Double = hp(20)
        Dim pss As Double = hp(2)
        Dim pss5 As Double = hp(31)
        Dim pss7 As Double = hp(32)
        Dim pss9 As Double = hp(33)
        Dim pss11 As Double = hp(34)
        Dim pss13 As Double = hp(35)
        Dim pss15 As Double = hp(36)
        Dim pgs As Double = hp(37)
        Dim tws As Double = hp(38)
        Dim huxw As Double = hp(41)
        Dim hux As Double = hp(42)
        Dim ks As Double = hp(43)
        Dim kks As Double = hp(44)
        Dim jk As Double = hp(45)
        Dim je As Double = hp(46)
        Dim pgw As Double = hp(39)
        Dim tww As Double = hp(40)
        Dim rgx As Double = hp(52)
        Dim rg As Double = hp(53)
        Dim rx As Double = hp(54)
        Dim ix As Double = hp(55)
        Dim tgxd As Double = hp(58)
        Dim tg As Double = hp(59)
        Dim by As Double = hp(60)
        Dim bxy As Double = hp(61)
        Dim dxjgby As Double = hp(62)
        Dim bj As Double = hp(63)
        Dim bk As Double = hp(64)
        Dim dxjgbx As Double = hp(65)
        Dim dwxjgy As Double = hp(66)
        Dim dby As Double = hp(67)
        Dim psq As Double = hp(68)
        Dim psqxx As Double = hp(69)
        Dim alphbt As Double = hp(73)
        Dim rx1 As Double = hp(71)
        Dim rx2 As Double = hp(72)
        Dim tdw As Double = hp(56)
        Dim txw As Double = hp(57)
        ' Each checkbox state is saved as -1 (checked) or 0, the values VB uses for True and
        ' False. This lets the forced state set next be undone after all three runs.
        Dim cnt1 As Integer
        ' Each checkbox is read twice, first against False and then against True. Nothing changes
        ' it between the two reads, so exactly one branch assigns.
        If 設計基本諸元設計.CheckBox1.Checked = False Then
            cnt1 = 0
        End If
        If 設計基本諸元設計.CheckBox1.Checked = True Then
            cnt1 = -1
        End If
        Dim cnt2 As Integer
        If 設計基本諸元設計.CheckBox2.Checked = False Then
            cnt2 = 0
        End If
        If 設計基本諸元設計.CheckBox2.Checked = True Then
            cnt2 = -1
        End If
        Dim cnt3 As Integer
        If 設計基本諸元設計.CheckBox3.Checked = False Then
            cnt3 = 0
        End If
        If 設計基本諸元設計.CheckBox3.Checked = True Then
            cnt3 = -1
        End If
        Dim cnt4 As Integer
        If 設計基本諸元設計.CheckBox4.Checked = False Then
            cnt4 = 0
        End If
        If 設計基本諸元設計.CheckBox4.Checked = True Then
            cnt4 = -1
        End If
        Dim cnt5 As Integer
        If 設計基本諸元設計.CheckBox5.Checked = False Then
            cnt5 = 0
        End If
        If 設計基本諸元設計.CheckBox5.Checked = True Then
            cnt5 = -1
        End If
        設計基本諸元設計.CheckBox1.Checked = True
        設計基本諸元設計.CheckBox2.Checked = True
        設計基本諸元設計.CheckBox3.Checked = True
        設計基本諸元設計.CheckBox4.Checked = False
        設計基本諸元設計.CheckBox5.Checked = False
        図特性図.座標コントロール()
        図特性図.Refresh()
        図特性図.TextBox8.Text = 1
        ' RadioButton56 and RadioButton50 are saved before being forced on for the first pass and
        ' put back straight after it.
        Dim cntir As Double
        ' The five checkboxes are forced before 座標コントロール runs, so the axis setup already sees
        ' boxes 1 to 3 checked and boxes 4 and 5 cleared. 図特性図.TextBox8 then receives the Integer
        ' 1, which VB turns into the text "1" on assignment.
        If 設定歯車設定.RadioButton56.Checked = True Then
            cntir = -1
        Else
            cntir = 0
        End If
        Dim ktkk As Double
        If 設定表示設定.RadioButton50.Checked = True Then
            ktkk = -1
        Else
            ktkk = 0
        End If
        ' These are saved because 切り下げ率 overwrites TextBox16 on every step. Writing a Double back
        ' converts it to text, so the box may not show the user's exact typing; for example "20.0"
        ' returns as "20".
        Dim dpw As Double = 設計基本諸元設計.TextBox5.Text
        ' dpw and min are converted from text to Double here. An empty or non-numeric TextBox5 or
        ' TextBox16 throws at this point. By then the five checkboxes and TextBox8 have already
        ' been changed, but RadioButton56 and RadioButton50 have not yet been forced.
        Dim min As Double = 設計基本諸元設計.TextBox16.Text
        設定歯車設定.RadioButton56.Checked = True
        設定表示設定.RadioButton50.Checked = True
        Dim qqw(25) As Double
        切り下げ率()
        図特性図.Refresh()
        ' Writing False only clears RadioButton56; nothing here selects another button of 設定歯車設定
        ' in its place. When the button was on before the pass, writing True again leaves it as it
        ' was.
        If cntir = -1 Then
            設定歯車設定.RadioButton56.Checked = True
        Else
            設定歯車設定.RadioButton56.Checked = False
        End If
        ' RadioButton50 is put back the same way. When it was off before the first pass, this
        ' restore ends with it cleared, and this code selects no other button of 設定表示設定. TextBox5
        ' and TextBox16 then receive the saved Doubles as text.
        If ktkk = -1 Then
            設定表示設定.RadioButton50.Checked = True
        Else
            設定表示設定.RadioButton50.Checked = False
        End If
        設計基本諸元設計.TextBox5.Text = dpw
        設計基本諸元設計.TextBox16.Text = min
        ' This is read again after the first restore, so the second pass saves and restores what
        ' the first restore left, not the state before the first pass.
        Dim cntir1 As Double
        If 設定歯車設定.RadioButton56.Checked = True Then
            cntir1 = -1
        Else
            cntir1 = 0
        End If
        Dim ktkk1 As Double
        If 設定表示設定.RadioButton50.Checked = True Then
            ktkk1 = -1
        Else
            ktkk1 = 0
        End If
        ' The second pass differs from the first only in forcing RadioButton44 of 設定表示設定 instead
        ' of RadioButton50; RadioButton56 is forced on for both passes. TextBox5 and TextBox16 are
        ' saved again from what the first restore wrote back. A value that has already been
        ' through Double once comes through a second conversion unchanged.
        Dim dpw1 As Double = 設計基本諸元設計.TextBox5.Text
        Dim min1 As Double = 設計基本諸元設計.TextBox16.Text
        設定歯車設定.RadioButton56.Checked = True
        設定表示設定.RadioButton44.Checked = True
        Dim qqpy(25) As Double
        切り下げ率()
        図特性図.Refresh()
        ' Here the off case selects RadioButton55 instead of writing False. Traced: if
        ' RadioButton56 was off at the start, the first restore cleared it and cntir1 was read as
        ' 0. RadioButton55 then ends up selected after this pass, whatever button was selected
        ' before the routine began.
        If cntir1 = -1 Then
            設定歯車設定.RadioButton56.Checked = True
        Else
            設定歯車設定.RadioButton55.Checked = True
        End If
        ' 設定表示設定 follows the same pattern. A RadioButton50 found off after the first restore gives
        ' ktkk1 = 0, and RadioButton44, the button this pass forced, is selected again.
        If ktkk1 = -1 Then
            設定表示設定.RadioButton50.Checked = True
        Else
            設定表示設定.RadioButton44.Checked = True
        End If
        設計基本諸元設計.TextBox5.Text = dpw1
        設計基本諸元設計.TextBox16.Text = min1
        ' ktkkz is read from the state the second restore left, which has RadioButton50 or
        ' RadioButton44 selected. The third run forces RadioButton50, and its restore selects
        ' RadioButton44 whenever RadioButton50 was off at this point.
        Dim ktkkz As Double
        If 設定表示設定.RadioButton50.Checked = True Then
            ktkkz = -1
        Else
            ktkkz = 0
        End If
        ' TextBox16 is saved again around 切り下げ歯形, which writes a shift into it on every step and
        ' ends by writing back a whole number.
        Dim dpwx As Double = 設計基本諸元設計.TextBox5.Text
        ' TextBox16 now holds min1 as written back by the second restore. 切り下げ歯形 reads the same
        ' box itself as an Integer, so the text found here is what it rounds for its own final
        ' write.
        Dim minx As Double = 設計基本諸元設計.TextBox16.Text
        設定表示設定.RadioButton50.Checked = True
        Dim zqdx(25) As Double
        切り下げ歯形()
        図解析図.Refresh()
        ' 図解析図 is refreshed before any setting is restored. It is therefore painted with
        ' RadioButton50 still forced on and with whatever 切り下げ歯形 left in the design boxes,
        ' including its whole-number TextBox16.
        If ktkkz = -1 Then
            設定表示設定.RadioButton50.Checked = True
        Else
            設定表示設定.RadioButton44.Checked = True
        End If
        設計基本諸元設計.TextBox5.Text = dpwx
        設計基本諸元設計.TextBox16.Text = minx
        ' These are restored only after all three runs, so every run sees checkboxes 1-3 on and
        ' 4-5 off.
        If cnt1 = 0 Then
            設計基本諸元設計.CheckBox1.Checked = False
        End If
        ' The saved values are only 0 or -1, so exactly one test of each pair fires and every
        ' checkbox is written once. Each box goes back to its state from before the forced pattern
        ' of on, on, on, off, off.
        If cnt1 = -1 Then
            設計基本諸元設計.CheckBox1.Checked = True
        End If
        If cnt2 = 0 Then
            設計基本諸元設計.CheckBox2.Checked = False
        End If
        If cnt2 = -1 Then
            設計基本諸元設計.CheckBox2.Checked = True
        End If
        If cnt3 = 0 Then
            設計基本諸元設計.CheckBox3.Checked = False
        End If
        If cnt3 = -1 Then
            設計基本諸元設計.CheckBox3.Checked = True
        End If
        If cnt4 = 0 Then
            設計基本諸元設計.CheckBox4.Checked = False
        End If
        If cnt4 = -1 Then
            設計基本諸元設計.CheckBox4.Checked = True
        End If
        If cnt5 = 0 Then
            設計基本諸元設計.CheckBox5.Checked = False
        End If
        If cnt5 = -1 Then
            設計基本諸元設計.CheckBox5.Checked = True
        End If
        ' The axis captions are set after the sweeps: 歯数 for tooth count and 転位係数 for profile
        ' shift coefficient.
        Dim jjhj As String
        jjhj = "歯数"
        図特性図.Label15.Text = jjhj
        jjhj = "転位係数"
        図特性図.Label14.Text = jjhj
        図特性図.BringToFront()
        各種コーション表示.Close()
    End Sub
    ''' <summary>
    ''' Gear 2 counterpart of 切り下げコントロール. It uses TextBox15 for the shift, the Ｂ chart methods,
    ''' TextBox4 of 図特性図 and Label22/Label3 for the captions. hp comes from BuildGearParameters
    ''' instead of 諸元設計.
    ''' </summary>
    Sub ApplyUndercutControlB()

        各種コーション表示.Show()
        各種コーション表示.Label1.Text = "少しお待ちください"
        各種コーション表示.Label2.Text = ""
        各種コーション表示.Button1.Enabled = False
        各種コーション表示.Button1.Visible = False
        各種コーション表示.Refresh()

        ' The same hm, gq and sq slots are read here as in 切り下げコントロール, with the same minimum array
        ' lengths. The wait dialog above is refreshed for the same reason. For gear 2 only three
        ' things differ: the source of hp, the shift box and the chart calls made after the
        ' snapshot.
        Dim hm(60) As Double
        hm = ホーム.解析設定()
        Dim as_srcs As Double = hm(5)
        Dim as_srck As Double = hm(30)
        Dim as_srcir As Double = hm(33)
        Dim as_srcmethod As Double = hm(39)
        Dim as_srccc As Double = 3.14159265358979
        Dim as_srcab As Double = hm(36)
        Dim as_srcds As Double = hm(40)
        Dim as_srcdr As Double = hm(41)
        Dim as_srcz1 As Double = hm(2)
        Dim as_srczz1 As Double = hm(10)
        Dim as_srcz1i As Double = hm(15)
        Dim as_srcda1 As Double = hm(11)
        Dim as_srcdf1 As Double = hm(12)
        Dim as_srcbt1 As Double = hm(37)
        Dim as_srcttxt As Double = hm(25)
        ' Same numeric precondition as in 切り下げコントロール.
        Dim atm As Double = HomeDetailSettings2Form.TextBox3.Text
        Dim stm As Double = HomeDetailSettings2Form.TextBox2.Text
        Dim atmwx As Double = HomeDetailSettings2Form.TextBox4.Text
        Dim enfngrd As Double = HomeDetailSettings2Form.TextBox5.Text
        Dim gq(60) As Double
        gq = 設定歯車設定.歯車設定
        Dim as_k As Double = gq(1)
        Dim as_pitchr As Double = gq(11)
        Dim as_adden1 As Double = gq(12)
        Dim as_ded1 As Double = gq(13)
        Dim as_scrzd As Double = gq(14)
        Dim as_k1 As Double = gq(21)
        Dim as_ad As Double = gq(22)
        Dim as_ddn As Double = gq(23)
        Dim as_scrzx As Double = gq(24)
        Dim sq(60) As Double
        sq = 設定表示設定.表示設定
        Dim as_display As Integer = sq(48)
        Dim as_mode As Integer = sq(1)
        Dim as_lop2 As Integer = sq(2)
        Dim as_lop3 As Integer = sq(3)
        Dim as_scrw As Double = sq(4)
        Dim as_zxw As Integer = sq(5)
        Dim as_dz As Double = sq(6)
        Dim as_scrz As Double = sq(7)
        Dim as_scrz0 As Double = sq(8)
        Dim as_grz As Double = sq(9)
        Dim as_finez As Double = sq(10)
        Dim as_trimflag As Integer = sq(11)
        Dim as_trimcol1 As Double = sq(12)
        Dim as_trimcol2 As Double = sq(13)
        Dim as_display1 As Double = sq(49)
        Dim lop1 As Integer = sq(14)
        Dim as_waxck As Integer = sq(15)
        Dim as_maxangf11 As Double = sq(16)
        Dim as_maxangf12 As Double = sq(17)
        Dim as_awx As Double = sq(18)
        Dim as_awz As Double = sq(19)
        Dim as_awy As Double = sq(20)
        Dim as_sx As Double = sq(21)
        Dim as_jdd As Double = sq(22)
        Dim as_rw1 As Double = sq(23)
        Dim as_rw2 As Double = sq(24)
        Dim as_ymin As Double = sq(25)
        Dim as_ymax As Double = sq(26)
        Dim as_rgu1 As Double = sq(27)
        Dim as_rgu2 As Double = sq(28)
        Dim as_hgw1 As Double = sq(29)
        Dim as_hgw2 As Double = sq(30)
        Dim as_hgu1 As Double = sq(31)
        Dim as_hgu2 As Double = sq(32)
        Dim as_hxw1 As Double = sq(33)
        Dim as_hxw2 As Double = sq(34)
        Dim as_hxu1 As Double = sq(35)
        Dim as_hxu2 As Double = sq(36)
        Dim as_ggxw1 As Double = sq(37)
        Dim as_ggxw2 As Double = sq(38)
        Dim as_hxu21 As Double = sq(39)
        Dim as_ggxu1 As Double = sq(40)
        Dim as_ggxu2 As Double = sq(41)
        Dim as_czw1 As Double = sq(42)
        Dim as_czw2 As Double = sq(43)
        Dim as_czu1 As Double = sq(44)
        Dim as_czu2 As Double = sq(45)
        Dim as_snw1 As Double = sq(46)
        Dim as_snw2 As Double = sq(47)
        as_trimflag = as_lop2
        Dim md As Double = as_trimcol2
        Dim mdn As Double = as_display1
        Dim n3 As Double = as_waxck
        Dim as_d As Double = as_rw1
        Dim as_w As Double = as_rw2
        Dim as_c As Double = as_ymin
        Dim as_f As Double = as_ymax
        Dim hp(300) As Double
        ' BuildGearParameters takes the place of 諸元設計 here. The same slots, up to index 73, are
        ' read from it, so it must return at least 74 elements or this line throws before any
        ' checkbox is touched.
        hp = 設計諸元設計.BuildGearParameters
        Dim ydw As Double = hp(11)
        Dim zbak As Double = hp(1)
        Dim jbaxk As Double = hp(3)
        Dim jbay As Double = hp(4)
        Dim fai As Double = hp(12)
        Dim cbw As Double = hp(13)
        Dim iwbw As Double = hp(14)
        Dim baiw As Double = hp(15)
        Dim kaw As Double = hp(16)
        Dim kfw As Double = hp(17)
        Dim kl As Double = hp(18)
        Dim pd As Double = hp(19)
        Dim context As Double = hp(20)
        Dim pss As Double = hp(2)
        Dim pss5 As Double = hp(31)
        Dim pss7 As Double = hp(32)
        Dim pss9 As Double = hp(33)
        Dim pss11 As Double = hp(34)
        Dim pss13 As Double = hp(35)
        Dim pss15 As Double = hp(36)
        Dim pgs As Double = hp(37)
        Dim tws As Double = hp(38)
        Dim huxw As Double = hp(41)
        Dim hux As Double = hp(42)
        Dim ks As Double = hp(43)
        Dim kks As Double = hp(44)
        Dim jk As Double = hp(45)
        Dim je As Double = hp(46)
        Dim pgw As Double = hp(39)
        Dim tww As Double = hp(40)
        Dim rgx As Double = hp(52)
        Dim rg As Double = hp(53)
        Dim rx As Double = hp(54)
        Dim ix As Double = hp(55)
        Dim tgxd As Double = hp(58)
        Dim tg As Double = hp(59)
        Dim by As Double = hp(60)
        Dim bxy As Double = hp(61)
        Dim dxjgby As Double = hp(62)
        Dim bj As Double = hp(63)
        Dim bk As Double = hp(64)
        Dim dxjgbx As Double = hp(65)
        Dim dwxjgy As Double = hp(66)
        Dim dby As Double = hp(67)
        Dim psq As Double = hp(68)
        Dim psqxx As Double = hp(69)
        Dim alphbt As Double = hp(73)
        Dim rx1 As Double = hp(71)
        Dim rx2 As Double = hp(72)
        Dim tdw As Double = hp(56)
        Dim txw As Double = hp(57)
        ' The five design checkboxes are saved with the same -1 and 0 encoding as in the gear 1
        ' routine. The snapshot is taken before boxes 1 to 3 are forced on and boxes 4 and 5 off,
        ' and all three runs below see that forced pattern.
        Dim cnt1 As Integer
        If 設計基本諸元設計.CheckBox1.Checked = False Then
            cnt1 = 0
        End If
        If 設計基本諸元設計.CheckBox1.Checked = True Then
            cnt1 = -1
        End If
        Dim cnt2 As Integer
        If 設計基本諸元設計.CheckBox2.Checked = False Then
            cnt2 = 0
        End If
        If 設計基本諸元設計.CheckBox2.Checked = True Then
            cnt2 = -1
        End If
        Dim cnt3 As Integer
        If 設計基本諸元設計.CheckBox3.Checked = False Then
            cnt3 = 0
        End If
        If 設計基本諸元設計.CheckBox3.Checked = True Then
            cnt3 = -1
        End If
        Dim cnt4 As Integer
        If 設計基本諸元設計.CheckBox4.Checked = False Then
            cnt4 = 0
        End If
        If 設計基本諸元設計.CheckBox4.Checked = True Then
            cnt4 = -1
        End If
        Dim cnt5 As Integer
        If 設計基本諸元設計.CheckBox5.Checked = False Then
            cnt5 = 0
        End If
        If 設計基本諸元設計.CheckBox5.Checked = True Then
            cnt5 = -1
        End If
        設計基本諸元設計.CheckBox1.Checked = True
        設計基本諸元設計.CheckBox2.Checked = True
        設計基本諸元設計.CheckBox3.Checked = True
        設計基本諸元設計.CheckBox4.Checked = False
        設計基本諸元設計.CheckBox5.Checked = False
        図特性図3.座標コントロールＢ()
        図特性図.Refresh()
        図特性図.TextBox4.Text = 1
        ' The axis setup here goes through 図特性図3.座標コントロールＢ, while the refresh, both here and after
        ' each pass, is called on 図特性図. 図特性図.TextBox4 receives the text "1" where the gear 1
        ' routine writes TextBox8.
        Dim cntir As Double
        If 設定歯車設定.RadioButton56.Checked = True Then
            cntir = -1
        Else
            cntir = 0
        End If
        Dim ktkk As Double
        If 設定表示設定.RadioButton50.Checked = True Then
            ktkk = -1
        Else
            ktkk = 0
        End If
        ' TextBox15 takes the place TextBox16 has in the gear 1 routine, because CalcUndercutRateB
        ' writes gear 2's shift there.
        Dim dpw As Double = 設計基本諸元設計.TextBox5.Text
        ' Converting TextBox15 to Double throws on an empty or non-numeric box. At that point the
        ' checkboxes are already forced but the two radio buttons are not yet. The saved value
        ' goes back as text after the pass, so "3.50" returns as "3.5".
        Dim min As Double = 設計基本諸元設計.TextBox15.Text
        設定歯車設定.RadioButton56.Checked = True
        設定表示設定.RadioButton50.Checked = True
        Dim qqw(25) As Double
        ' CalcUndercutRateB reads all its settings afresh, after RadioButton56 and RadioButton50
        ' have been forced. On each step it writes a new tooth count into TextBox3 and a new shift
        ' into TextBox15. It restores both itself before returning, and the lines after it restore
        ' them again from this routine's own copies.
        CalcUndercutRateB()
        図特性図.Refresh()
        ' As in the gear 1 routine, a RadioButton56 that was off at the start is cleared here by
        ' writing False, and this code selects nothing else in its place.
        If cntir = -1 Then
            設定歯車設定.RadioButton56.Checked = True
        Else
            設定歯車設定.RadioButton56.Checked = False
        End If
        If ktkk = -1 Then
            設定表示設定.RadioButton50.Checked = True
        Else
            設定表示設定.RadioButton50.Checked = False
        End If
        設計基本諸元設計.TextBox5.Text = dpw
        設計基本諸元設計.TextBox15.Text = min
        ' cntir1 and ktkk1 see the state after the first restore. A button that started off
        ' therefore reads as 0 here, and the second restore selects RadioButton55 or RadioButton44
        ' for it.
        Dim cntir1 As Double
        If 設定歯車設定.RadioButton56.Checked = True Then
            cntir1 = -1
        Else
            cntir1 = 0
        End If
        Dim ktkk1 As Double
        If 設定表示設定.RadioButton50.Checked = True Then
            ktkk1 = -1
        Else
            ktkk1 = 0
        End If
        Dim dpw1 As Double = 設計基本諸元設計.TextBox5.Text
        ' TextBox15 is saved again from what the first restore wrote back, so its text has already
        ' been through Double once.
        Dim min1 As Double = 設計基本諸元設計.TextBox15.Text
        設定歯車設定.RadioButton56.Checked = True
        設定表示設定.RadioButton44.Checked = True
        Dim qqpy(25) As Double
        ' The second sweep differs only in having RadioButton44 forced instead of RadioButton50;
        ' RadioButton56 is forced on for both passes.
        CalcUndercutRateB()
        図特性図.Refresh()
        If cntir1 = -1 Then
            設定歯車設定.RadioButton56.Checked = True
        Else
            設定歯車設定.RadioButton55.Checked = True
        End If
        If ktkk1 = -1 Then
            設定表示設定.RadioButton50.Checked = True
        Else
            設定表示設定.RadioButton44.Checked = True
        End If
        設計基本諸元設計.TextBox5.Text = dpw1
        設計基本諸元設計.TextBox15.Text = min1
        ' ktkkz decides whether RadioButton50 or RadioButton44 is selected after the tooth form
        ' run; in either case one of the two ends up selected.
        Dim ktkkz As Double
        If 設定表示設定.RadioButton50.Checked = True Then
            ktkkz = -1
        Else
            ktkkz = 0
        End If
        Dim dpwx As Double = 設計基本諸元設計.TextBox5.Text
        ' CalcUndercutToothFormB ends by writing its own rounded whole number into TextBox15. The
        ' assignment after the run replaces that with the Double saved here.
        Dim minx As Double = 設計基本諸元設計.TextBox15.Text
        設定表示設定.RadioButton50.Checked = True
        Dim zqdx(25) As Double
        CalcUndercutToothFormB()
        図解析図.Refresh()
        If ktkkz = -1 Then
            設定表示設定.RadioButton50.Checked = True
        Else
            設定表示設定.RadioButton44.Checked = True
        End If
        設計基本諸元設計.TextBox5.Text = dpwx
        設計基本諸元設計.TextBox15.Text = minx
        If cnt1 = 0 Then
            設計基本諸元設計.CheckBox1.Checked = False
        End If
        If cnt1 = -1 Then
            設計基本諸元設計.CheckBox1.Checked = True
        End If
        If cnt2 = 0 Then
            設計基本諸元設計.CheckBox2.Checked = False
        End If
        If cnt2 = -1 Then
            設計基本諸元設計.CheckBox2.Checked = True
        End If
        If cnt3 = 0 Then
            設計基本諸元設計.CheckBox3.Checked = False
        End If
        If cnt3 = -1 Then
            設計基本諸元設計.CheckBox3.Checked = True
        End If
        If cnt4 = 0 Then
            設計基本諸元設計.CheckBox4.Checked = False
        End If
        If cnt4 = -1 Then
            設計基本諸元設計.CheckBox4.Checked = True
        End If
        If cnt5 = 0 Then
            設計基本諸元設計.CheckBox5.Checked = False
        End If
        If cnt5 = -1 Then
            設計基本諸元設計.CheckBox5.Checked = True
        End If
        Dim jjhj As String
        jjhj = "歯数"
        図特性図.Label22.Text = jjhj
        jjhj = "転位係数"
        図特性図.Label3.Text = jjhj
        図特性図.BringToFront()
        各種コーション表示.Close()
    End Sub
    ''' <summary>
    ''' Sweeps gear 1 over tooth counts and profile shifts and draws one curve per outer value on
    ''' 図特性図. In mode 1 it also lists in TextBox11 the tooth count and value found at zero shift. It
    ''' rewrites TextBox3 and TextBox16 of the design form on every step and puts them back at the
    ''' end.
    ''' </summary>
    Sub 切り下げ率()

        ' Every array here is fetched once, at the start of the call. The sweep below rewrites
        ' TextBox3 and TextBox16 on each step but never fetches hm, gq, sq, hh, gm or sg again.
        ' Values such as as_adden1, as_pitchr and the design tooth count therefore stay fixed for
        ' the whole sweep; only te is fetched again on each step.
        Dim hm(60) As Double
        hm = ホーム.解析設定()
        Dim as_srcs As Double = hm(5)
        Dim as_srck As Double = hm(30)
        Dim as_srcir As Double = hm(33)
        Dim as_srcmethod As Double = hm(39)
        Dim as_srccc As Double = 3.14159265358979
        Dim as_srcab As Double = hm(36)
        Dim as_srcds As Double = hm(40)
        Dim as_srcdr As Double = hm(41)
        Dim as_srcz1 As Double = hm(2)
        Dim as_srczz1 As Double = hm(10)
        Dim as_srcz1i As Double = hm(15)
        Dim as_srcda1 As Double = hm(11)
        Dim as_srcdf1 As Double = hm(12)
        Dim as_srcbt1 As Double = hm(37)
        Dim as_srcttxt As Double = hm(25)
        ' Same numeric precondition on these text boxes as in 切り下げコントロール.
        Dim atm As Double = HomeDetailSettings2Form.TextBox3.Text
        Dim stm As Double = HomeDetailSettings2Form.TextBox2.Text
        Dim atmwx As Double = HomeDetailSettings2Form.TextBox4.Text
        Dim enfngrd As Double = HomeDetailSettings2Form.TextBox5.Text
        Dim gq(60) As Double
        gq = 設定歯車設定.歯車設定
        Dim as_k As Double = gq(1)
        Dim as_pitchr As Double = gq(11)
        Dim as_adden1 As Double = gq(12)
        Dim as_ded1 As Double = gq(13)
        Dim as_scrzd As Double = gq(14)
        Dim as_k1 As Double = gq(21)
        Dim as_ad As Double = gq(22)
        Dim as_ddn As Double = gq(23)
        Dim as_scrzx As Double = gq(24)
        Dim sq(60) As Double
        sq = 設定表示設定.表示設定
        Dim as_display As Integer = sq(48)
        ' cnt1 is display slot 1 rounded to Integer, so a stored 1.4 gives mode 1, and 2.5 rounds
        ' to 2 and gives mode 2. Only the values 1 and 2 set the sweep bounds below. Any other
        ' value leaves every bound and step of both loops at 0.
        Dim cnt1 As Integer = sq(1)
        Dim as_lop2 As Integer = sq(2)
        Dim as_lop3 As Integer = sq(3)
        Dim as_scrw As Double = sq(4)
        Dim as_zxw As Integer = sq(5)
        Dim as_dz As Double = sq(6)
        Dim as_scrz As Double = sq(7)
        Dim as_scrz0 As Double = sq(8)
        Dim as_grz As Double = sq(9)
        Dim as_finez As Double = sq(10)
        Dim as_trimflag As Integer = sq(11)
        Dim as_trimcol1 As Double = sq(12)
        Dim as_trimcol2 As Double = sq(13)
        Dim as_display1 As Double = sq(49)
        Dim lop1 As Integer = sq(14)
        Dim as_waxck As Integer = sq(15)
        Dim as_maxangf11 As Double = sq(16)
        Dim as_maxangf12 As Double = sq(17)
        Dim as_awx As Double = sq(18)
        Dim as_awz As Double = sq(19)
        Dim as_awy As Double = sq(20)
        Dim as_sx As Double = sq(21)
        Dim as_jdd As Double = sq(22)
        Dim as_rw1 As Double = sq(23)
        Dim as_rw2 As Double = sq(24)
        Dim as_ymin As Double = sq(25)
        Dim as_ymax As Double = sq(26)
        Dim as_rgu1 As Double = sq(27)
        Dim as_rgu2 As Double = sq(28)
        Dim as_hgw1 As Double = sq(29)
        Dim as_hgw2 As Double = sq(30)
        Dim as_hgu1 As Double = sq(31)
        Dim as_hgu2 As Double = sq(32)
        Dim as_hxw1 As Double = sq(33)
        Dim as_hxw2 As Double = sq(34)
        Dim as_hxu1 As Double = sq(35)
        Dim as_hxu2 As Double = sq(36)
        Dim as_ggxw1 As Double = sq(37)
        Dim as_ggxw2 As Double = sq(38)
        Dim as_hxu21 As Double = sq(39)
        Dim as_ggxu1 As Double = sq(40)
        Dim as_ggxu2 As Double = sq(41)
        Dim as_czw1 As Double = sq(42)
        Dim as_czw2 As Double = sq(43)
        Dim as_czu1 As Double = sq(44)
        Dim as_czu2 As Double = sq(45)
        Dim as_snw1 As Double = sq(46)
        Dim as_snw2 As Double = sq(47)
        as_trimflag = as_lop2
        Dim md As Double = as_trimcol2
        Dim mdn As Double = as_display1
        Dim n3 As Double = as_waxck
        ' as_w (display slot 24) sets the inner step in both modes; as_d (slot 23) sets the outer
        ' step in mode 2 only. A value of 0 makes the step division give positive infinity, so
        ' that loop visits only its first value. A negative value gives a negative step, and since
        ' every range here runs upward, that loop then runs no steps at all.
        Dim as_d As Double = as_rw1
        Dim as_w As Double = as_rw2
        Dim as_c As Double = as_ymin
        Dim as_f As Double = as_ymax
        Dim hh(300) As Double
        ' hh is read once, before anything is changed. So hsk0 and the tooth counts are the user's
        ' design values, not those of a swept step, and the restore through aftn0 depends on this.
        hh = 設計諸元設計.諸元設計
        Dim th1w As Double = hh(11)
        Dim as_zbw0 As Double = hh(1)
        Dim as_zbw As Double = hh(3)
        ' as_zaw1 starts as hh(3), the design's tooth count for gear 1, and as_zau1 starts as
        ' hh(4). The sweep overwrites as_zaw1 on every step, so its starting value is first copied
        ' into gdpn1 for the curve offsets and the final restore.
        Dim as_zaw1 As Double = as_zbw
        Dim as_zbu As Double = hh(4)
        Dim as_zau1 As Double = as_zbu
        Dim czz0 As Double = hh(12)
        Dim czw0 As Double = hh(13)
        Dim eiw As Double = hh(14)
        Dim szw0 As Double = hh(15)
        Dim aslfw As Double = hh(16)
        Dim apw0 As Double = hh(17)
        Dim rtw0 As Double = hh(18)
        Dim jd0 As Double = hh(19)
        Dim cotx As Double = hh(20)
        Dim pss0 As Double = hh(2)
        Dim ps5 As Double = hh(31)
        Dim ps7 As Double = hh(32)
        Dim ps9 As Double = hh(33)
        Dim ps11 As Double = hh(34)
        Dim ps13 As Double = hh(35)
        Dim ps15 As Double = hh(36)
        Dim pgw0 As Double = hh(37)
        Dim tsx0 As Double = hh(38)
        ' hsk0 (hh(41)) is what TextBox16 gets back after the sweep, through aftn0. hsxk0 (hh(42))
        ' plays the same part for TextBox15 in CalcUndercutRateB.
        Dim hsk0 As Double = hh(41)
        Dim hsxk0 As Double = hh(42)
        Dim kw0 As Double = hh(43)
        Dim kkw0 As Double = hh(44)
        Dim jkw0 As Double = hh(45)
        Dim jew0 As Double = hh(46)
        Dim pgk0 As Double = hh(39)
        Dim tsk0 As Double = hh(40)
        Dim rgx0 As Double = hh(52)
        Dim rg0 As Double = hh(53)
        Dim rx0 As Double = hh(54)
        Dim ix0 As Double = hh(55)
        Dim tgxd0 As Double = hh(58)
        Dim tg0 As Double = hh(59)
        Dim by0 As Double = hh(60)
        Dim zba0 As Double = hh(61)
        Dim bxa0 As Double = hh(62)
        Dim bj0 As Double = hh(63)
        Dim bk0 As Double = hh(64)
        Dim bya0 As Double = hh(65)
        Dim bxya0 As Double = hh(66)
        Dim dby0 As Double = hh(67)
        Dim ps0 As Double = hh(68)
        Dim psq0 As Double = hh(69)
        Dim alfabt As Double = hh(73)
        Dim rsg1 As Double = hh(71)
        Dim rsg2 As Double = hh(72)
        Dim tsxdw As Double = hh(56)
        Dim tsxw As Double = hh(57)
        ' The spec locals copy hh slots 77 to 268, the highest index read, so 諸元設計 must return at
        ' least 269 elements. hh(300) only sizes the array that the assignment above replaces.
        Dim spec77 As Double = hh(77)
        Dim spec78 As Double = hh(78)
        Dim spec79 As Double = hh(79)
        Dim spec80 As Double = hh(80)
        Dim spec81 As Double = hh(81)
        Dim spec82 As Double = hh(82)
        Dim spec83 As Double = hh(83)
        Dim spec84 As Double = hh(84)
        Dim spec85 As Double = hh(85)
        Dim spec86 As Double = hh(86)
        Dim spec87 As Double = hh(87)
        Dim spec88 As Double = hh(88)
        Dim spec89 As Double = hh(89)
        Dim spec90 As Double = hh(90)
        Dim spec91 As Double = hh(91)
        Dim spec92 As Double = hh(92)
        spec85 = hh(101)
        spec78 = hh(102)
        spec79 = hh(103)
        spec80 = hh(104)
        Dim spec105 As Double = hh(105)
        Dim spec106 As Double = hh(106)
        Dim spec107 As Double = hh(107)
        Dim spec108 As Double = hh(108)
        Dim spec109 As Double = hh(109)
        Dim spec110 As Double = hh(110)
        ps9 = hh(111)
        ps11 = hh(112)
        Dim spec113 As Double = hh(113)
        Dim spec115 As Double = hh(115)
        Dim spec116 As Double = hh(116)
        Dim spec117 As Double = hh(117)
        Dim spec118 As Double = hh(118)
        Dim spec119 As Double = hh(119)
        Dim spec120 As Double = hh(120)
        Dim spec121 As Double = hh(121)
        Dim spec122 As Double = hh(122)
        Dim spec123 As Double = hh(123)
        Dim spec124 As Double = hh(124)
        Dim spec125 As Double = hh(125)
        Dim spec126 As Double = hh(126)
        Dim spec127 As Double = hh(127)
        Dim spec128 As Double = hh(128)
        Dim spec129 As Double = hh(129)
        Dim spec130 As Double = hh(130)
        Dim spec131 As Double = hh(131)
        Dim spec132 As Double = hh(132)
        Dim spec133 As Double = hh(123)
        Dim spec134 As Double = hh(134)
        Dim spec135 As Double = hh(135)
        Dim spec136 As Double = hh(136)
        Dim spec137 As Double = hh(137)
        Dim spec138 As Double = hh(138)
        Dim spec139 As Double = hh(139)
        Dim spec140 As Double = hh(140)
        Dim spec141 As Double = hh(141)
        Dim spec142 As Double = hh(142)
        Dim spec143 As Double = hh(143)
        Dim spec144 As Double = hh(144)
        spec133 = hh(145)
        spec134 = hh(146)
        spec135 = hh(147)
        Dim spec148 As Double = hh(148)
        Dim spec149 As Double = hh(149)
        spec144 = hh(150)
        spec131 = hh(151)
        spec132 = hh(152)
        spec140 = hh(153)
        Dim spec154 As Double = hh(154)
        Dim spec155 As Double = hh(155)
        spec155 = hh(156)
        spec140 = hh(157)
        spec135 = hh(158)
        spec135 = hh(159)
        spec148 = hh(160)
        spec140 = hh(161)
        spec154 = hh(162)
        Dim spec204 As Double = hh(204)
        Dim spec205 As Double = hh(205)
        Dim spec206 As Double = hh(206)
        spec89 = hh(207)
        spec82 = hh(208)
        spec83 = hh(209)
        spec84 = hh(210)
        Dim spec211 As Double = hh(211)
        Dim spec212 As Double = hh(212)
        Dim spec213 As Double = hh(213)
        Dim spec214 As Double = hh(214)
        Dim spec215 As Double = hh(215)
        Dim spec216 As Double = hh(216)
        ps13 = hh(217)
        ps15 = hh(218)
        Dim spec219 As Double = hh(219)
        Dim spec220 As Double = hh(220)
        Dim spec221 As Double = hh(221)
        Dim spec222 As Double = hh(222)
        Dim spec223 As Double = hh(223)
        Dim spec224 As Double = hh(224)
        Dim spec225 As Double = hh(225)
        Dim spec226 As Double = hh(226)
        Dim spec227 As Double = hh(227)
        Dim spec228 As Double = hh(228)
        Dim spec229 As Double = hh(229)
        Dim spec230 As Double = hh(230)
        Dim spec231 As Double = hh(231)
        Dim spec232 As Double = hh(232)
        Dim spec233 As Double = hh(233)
        Dim spec234 As Double = hh(234)
        Dim spec235 As Double = hh(235)
        Dim spec236 As Double = hh(236)
        Dim spec237 As Double = hh(237)
        Dim spec238 As Double = hh(238)
        Dim spec239 As Double = hh(239)
        Dim spec240 As Double = hh(240)
        Dim spec241 As Double = hh(241)
        Dim spec242 As Double = hh(242)
        Dim spec243 As Double = hh(243)
        Dim spec244 As Double = hh(244)
        Dim spec245 As Double = hh(245)
        Dim spec246 As Double = hh(246)
        Dim spec247 As Double = hh(247)
        Dim spec248 As Double = hh(248)
        Dim spec249 As Double = hh(249)
        Dim spec250 As Double = hh(250)
        spec239 = hh(251)
        spec240 = hh(252)
        spec241 = hh(253)
        Dim spec254 As Double = hh(254)
        Dim spec255 As Double = hh(255)
        spec250 = hh(256)
        spec237 = hh(257)
        spec238 = hh(258)
        spec246 = hh(259)
        Dim spec260 As Double = hh(260)
        Dim spec261 As Double = hh(261)
        spec261 = hh(262)
        spec246 = hh(263)
        spec241 = hh(264)
        spec241 = hh(265)
        spec254 = hh(266)
        spec246 = hh(267)
        spec260 = hh(268)
        ' gm is fetched from 歯面諸元 before any step runs, so as_difinaz (slot 2) is the value for
        ' the design as it stands. That value centres the narrow mode 1 window chosen below when
        ' display slot 2 is 2.
        Dim gm(45) As Double
        gm = 設計各種.歯面諸元
        Dim as_difinax As Double = gm(1)
        Dim as_difinaz As Double = gm(2)
        Dim as_difinac As Double = gm(3)
        Dim as_difinam As Double = gm(4)
        Dim as_difinabs As Double = gm(5)
        Dim as_difinarr As Double = gm(6)
        Dim as_difinau As Double = gm(7)
        Dim as_difinaj As Double = gm(8)
        Dim sg(45) As Double
        ' sg is read up to slot 32, so 変数範囲 must return at least 33 elements.
        sg = 設計各種.変数範囲
        Dim as_difinatt1 As Double = sg(21)
        Dim as_difinatt2 As Double = sg(22)
        Dim as_difinajj As Double = sg(29)
        Dim as_difinal1 As Double = sg(30)
        Dim as_difinal2 As Double = sg(31)
        as_difinac = sg(32)
        Dim as_minp As Double = -15.0#
        Dim as_maxp As Double = 15.0#
        Dim as_minat As Double = -as_srccc
        Dim as_maxat As Double = as_srccc
        ' Only mode 1 writes the header. It replaces the whole of TextBox11, which clears the
        ' results of any earlier run. Mode 2 leaves the box untouched.
        If cnt1 = 1 Then
            図特性図.TextBox11.Text = vbCrLf
            図特性図.TextBox11.Text += vbCrLf & "━━━━━━━━━━━━━━"
            図特性図.TextBox11.Text += vbCrLf & "　切り下げ　歯車１"
            図特性図.TextBox11.Text += vbCrLf & "━━━━━━━━━━━━━━"
            図特性図.TextBox11.Text += vbCrLf & ""
            図特性図.TextBox11.Text += vbCrLf & "－切り下げ指標零の歯数"
            図特性図.TextBox11.Text += vbCrLf & "                      と転位係数－"
            図特性図.TextBox11.Text += vbCrLf & ""
        End If
        ' Locals start at 0 on every call. ast2 depends on this.
        Dim range As Double
        Dim min0 As Double
        Dim max0 As Double
        Dim tmin As Double
        Dim tmax As Double
        Dim span As Double
        Dim maxdp As Double
        Dim mindp As Double
        ' maxtt and mintt are not assigned in either mode, so they stay 0. Every mode 2 label
        ' height computed from them works out as (0 - 0) / 4 - 0.05 = -0.05.
        Dim maxtt As Double
        Dim mintt As Double
        Dim ast1 As Double
        Dim ast2 As Double
        ' dt is the number of inner steps, 20 * as_w in both modes. The inner step is then (tmax -
        ' tmin) / dt, which is 1 / dt for the shift range of mode 1 and 4 / dt for the four-tooth
        ' span of mode 2.
        Dim dt As Double
        Dim aftn0 As Double
        Dim gdpn1 As Double
        Dim gdpn2 As Double
        Dim gdpn3 As Double
        ' cnt1, display setting slot 1, chooses which quantity is swept in the outer loop. In mode
        ' 1 the outer loop covers five tooth counts, gdpn1-2 to gdpn1+2 in steps of 1, and the
        ' inner loop covers profile shift -0.5 to 0.5 in 20*as_w steps. With as_w = 1 the inner
        ' step is 0.05, which gives 21 points per curve. Mode 2 swaps them: the outer loop covers
        ' shift -0.5 to 0.5 in 4*as_d steps (0.25 for as_d = 1). The inner loop covers the same
        ' four-tooth span in 20*as_w steps (0.2 for as_w = 1). maxdp is the start and mindp the
        ' end of the outer loop.
        Select Case cnt1
            Case 1
                gdpn1 = as_zaw1
                gdpn2 = gdpn1 - 2.0#
                gdpn3 = gdpn1 + 2.0#
                ' With as_zaw1 = 17 the outer loop runs A = 15, 16, 17, 18 and 19, and each A is
                ' written into TextBox3 as that pass's tooth count. Whole-number steps add
                ' exactly, so none of these values is lost to rounding.
                maxdp = gdpn2
                mindp = gdpn3
                ' (gdpn3 - gdpn2) / 4 is always 1, so the five tooth counts are whole steps apart.
                range = (gdpn3 - gdpn2) / 4.0#
                aftn0 = hsk0
                min0 = -0.5
                max0 = 0.5
                tmin = min0
                tmax = max0
                dt = 20.0# * as_w
                ast1 = (tmax - tmin) / dt
            ' Mode 2 worked with as_zaw1 = 17, as_d = 1 and as_w = 1: A takes -0.5, -0.25, 0, 0.25
            ' and 0.5. For each A the inner loop runs TSA from 15 to 19 in steps of 0.2, so
            ' TextBox3 receives non-whole tooth counts such as 15.2 along each curve.
            Case 2
                aftn0 = hsk0
                min0 = -0.5
                max0 = 0.5
                maxdp = min0
                mindp = max0
                span = 4.0# * as_d
                range = (mindp - maxdp) / span
                gdpn1 = as_zaw1
                gdpn2 = gdpn1 - 2.0#
                gdpn3 = gdpn1 + 2.0#
                tmin = gdpn2
                tmax = gdpn3
                dt = 20.0# * as_w
                ast1 = (tmax - tmin) / dt
        End Select
        ' as_trimflag was replaced by as_lop2 above, so this tests display setting slot 2. When it
        ' is 2, the outer loop shrinks to a window of nominally three values. In mode 1 that is
        ' as_difinaz-0.001 to as_difinaz+0.001 in steps of 0.001. In mode 2 it is -0.0001 to
        ' 0.0001 in steps of 0.0001.
        Select Case as_trimflag
            ' Display slot 2 of 2 narrows only the outer loop; the inner loop keeps its full
            ' range. In mode 1 the window is centred on as_difinaz from gm, not on gdpn1. Worked:
            ' with as_difinaz = 14.2 and gdpn1 = 17, the first pass enters 14.199 in TextBox3. Its
            ' curve is offset (14.199 - 17) * 0.3, about -0.84.
            Case 2
                maxdp = -0.0001
                mindp = maxdp + 0.0002
                range = 0.0001
                Select Case cnt1
                    Case 1
                        maxdp = as_difinaz - 0.001
                        mindp = maxdp + 0.002
                        range = 0.001
                    Case 2
                        maxdp = -0.0001
                        mindp = maxdp + 0.0002
                        range = 0.0001
                End Select
        End Select
        ' mm is 3 when as_adden1 (gear setting slot 12) is -1 and 1 otherwise. It travels in slot
        ' 7 of every line this method draws.
        Dim mm As Double
        If as_adden1 = -1 Then
            mm = 3.0#
        Else
            mm = 1.0#
        End If
        ' as_difinaz_0, as_difinax_0 and as_difinaw_0 hold the previous point and start at 0. The
        ' first inner step of every outer pass never draws, so that zero point is never joined.
        ' For the same reason no segment joins one curve's end to the next curve's start.
        Dim as_zat As Double
        Dim as_aftnx As Double
        Dim as_difinaz_0 As Double
        Dim as_difinax_0 As Double
        Dim as_difinaw_0 As Double
        Dim hi As Double
        Dim xi As Double
        Dim cr As Double
        Dim nget As Double
        Dim ngdp As Double
        Dim dpv As Double
        ' Both For loops run over Double values, and their bounds and steps are evaluated once on
        ' entry. Steps must be positive because every range here runs upward. Adding a fractional
        ' step again and again can overshoot the end bound by a rounding error, so the last point
        ' can be lost. The zero-shift test below uses a tolerance for the same reason.
        For A As Double = maxdp To mindp Step range
            ' TSA starts at tmin, so the first inner step always matches the exact tmin test
            ' below.
            For TSA As Double = tmin To tmax Step ast1
                ' as_zat always ends up holding the tooth count and as_aftnx the shift, whichever
                ' loop supplies them. The code below therefore needs no further mode test until
                ' the labels.
                Select Case cnt1
                    Case 1
                        as_zat = A
                        as_aftnx = TSA
                    Case 2
                        as_aftnx = A
                        as_zat = TSA
                End Select
                ' From here as_zaw1 follows the sweep. The design's own tooth count survives in
                ' gdpn1, which the restore after the loop uses.
                as_zaw1 = as_zat
                ' as_aftn is declared inside the loop but has an initializer, so it is set afresh
                ' on every step. TextBox3 then receives the tooth count as text before
                ' 基本諸元設計コントロール is called, so a mode 2 value such as 15.2 is entered as "15.2".
                Dim as_aftn As Double = as_aftnx
                設計基本諸元設計.TextBox3.Text = as_zaw1
                Dim gg(30) As Double
                設計基本諸元設計.基本諸元設計コントロール()
                ' Worked: in mode 2 the recompute may receive 15.2 teeth. If it leaves any of
                ' these boxes empty for such a value, the whole outer pass ends at that step, and
                ' the rest of that curve is not drawn.
                If 設計基本諸元設計.TextBox3.Text = "" Then
                    GoTo xzrj2
                End If
                ' TextBox16 is tested before this step's shift is written into it, so the test
                ' sees what the recompute left there.
                If 設計基本諸元設計.TextBox16.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox4.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox5.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox6.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox7.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox8.Text = "" Then
                    GoTo xzrj2
                End If
                設計基本諸元設計.TextBox16.Text = as_aftn
                ' te is fetched from 歯面諸元 on every step, after this step's shift has been written
                ' into TextBox16. Its slot 8, copied into as_difinaj_1, is the value this point
                ' plots and the one the zero-shift test reports.
                Dim te(45) As Double
                te = 設計各種.歯面諸元
                Dim as_dfix As Double = te(1)
                Dim as_dfiz As Double = te(2)
                Dim as_dfic As Double = te(3)
                Dim as_dfim As Double = te(4)
                Dim as_dfiabs As Double = te(5)
                Dim as_dfirr As Double = te(6)
                Dim as_dfiu As Double = te(7)
                Dim as_dfij As Double = te(8)
                Dim as_difinaj_1 As Double = as_dfij
                ' as_difinaz_3 is the shift, so slot 0 of every segment follows the shift. In mode
                ' 1 it runs across the curve. In mode 2 it stays fixed at the outer shift, and the
                ' curve moves through slot 1 instead.
                Dim as_difinaz_3 As Double = as_aftn
                ' Each tooth count's curve is lifted 0.3 per tooth away from the centre gdpn1. For
                ' gdpn1 = 17, the curves for 15 and 19 sit at -0.6 and +0.6. as_pitchr = 2 mirrors
                ' the stack. In mode 2 the tooth count changes inside the inner loop, so this
                ' offset changes along each curve.
                Dim as_difinax_1 As Double = (as_zaw1 - gdpn1) * 0.3#
                If as_pitchr = 2.0# Then
                    as_difinax_1 = -as_difinax_1
                End If
                ' The value from slot 8 is plotted at half height. The axis labels below double it
                ' back.
                Dim as_difinaw_1 As Double = as_difinaj_1
                as_difinaw_1 = as_difinaw_1 / 2.0#
                ' The first inner point only seeds the previous-point variables, because a segment
                ' needs two points. A point landing exactly on tmax is not drawn either, but it
                ' still becomes the previous point.
                If TSA = tmin Then
                Else
                    If TSA = tmax Then
                        GoTo xzrj1
                    End If
                    ' Slots 0-2 hold the current point and slots 3-5 the previous one, so each
                    ' call draws one segment. Slot 7 carries mm, and slot 8 is 1 for every line in
                    ' this method.
                    Dim te1(45) As Double
                    ' Worked mode 1 step with gdpn1 = 17, A = 15, TSA = -0.45 and as_pitchr not 2:
                    ' slots 0 to 2 are (-0.45, -0.6, v / 2), where v is slot 8 of 歯面諸元. Slots 3 to
                    ' 5 hold the -0.5 point stored on the step before.
                    te1(0) = as_difinaz_3
                    te1(1) = as_difinax_1
                    te1(2) = as_difinaw_1
                    te1(3) = as_difinaz_0
                    te1(4) = as_difinax_0
                    te1(5) = as_difinaw_0
                    te1(7) = mm
                    te1(8) = 1
                    図特性図.線画(te1)
                    ' The ±0.0001 window stands for zero shift. With a 0.05 step the eleventh
                    ' point is -0.5 plus ten additions of 0.05, which need not be exactly 0. The
                    ' circle is drawn only when the value lies strictly between min0 and max0, but
                    ' hi and xi are recorded either way. VB And evaluates every operand.
                    If cnt1 = 1 And as_aftn > -0.0001 And 0.0001 > as_aftn Then
                        If min0 < as_difinaj_1 And as_difinaj_1 < max0 Then
                            ' The circle takes the full value, not the halved plot height, in slot
                            ' 0 and the curve's offset in slot 1. Slots 3 and 10 hold 1 and slot 8
                            ' holds 0, where every line carries 1.
                            Dim te2(45) As Double
                            te2(0) = as_difinaj_1
                            te2(1) = as_difinax_1
                            te2(2) = 0.0#
                            te2(3) = 1.0#
                            te2(8) = 0.0#
                            te2(10) = 1.0#
                            図特性図.円(te2)
                        End If
                        ' hi and xi are not reset for each outer value. An outer pass that never
                        ' meets zero shift therefore reports what an earlier pass left, or 0 if no
                        ' pass has set them yet.
                        hi = as_zaw1
                        xi = as_difinaj_1
                    End If
xzrj1:
                End If
                ' These are stored for the skipped first and last points too, so the next segment
                ' starts from them.
                as_difinaz_0 = as_difinaz_3
                as_difinax_0 = as_difinax_1
                as_difinaw_0 = as_difinaw_1
                ' The curve labels below sit inside the inner loop. In both modes their position
                ' and text depend only on the outer value, so the same label is issued at every
                ' inner step. The first and last points are included, because these calls stand
                ' outside the If above. Only the scale labels that advance ast2 change from step
                ' to step.
                Select Case cnt1
                    Case 1
                        ' Mode 1 writes the tooth count left of its curve, 0.25 before min0 and
                        ' 0.1 above the curve's offset. Mode 2 writes the shift value 0.1 left of
                        ' its column. These arrays are Object, so the numbers reach 文字 as boxed
                        ' numbers.
                        Dim te2(45) As Object
                        ' Mode 1 worked: min0 = -0.5 puts the label at slot 0 = -0.75. For tooth
                        ' count 19 with gdpn1 = 17 the offset is 0.6, so the label sits at height
                        ' 0.7 and reads 19. A mirrored stack (as_pitchr = 2) puts it at -0.5.
                        te2(0) = min0 - 0.25
                        te2(1) = as_difinax_1 + 0.1
                        te2(2) = 0
                        te2(3) = Math.Abs(as_zaw1)
                        te2(4) = 1
                        te2(8) = 0
                        図特性図.文字(te2)
                    ' Mode 2 worked: for the outer shift 0.25 the label goes at slot 0 = 0.15 and
                    ' slot 1 = -0.05, and its text is 0.25.
                    Case 2
                        Dim te2(45) As Object
                        te2(0) = as_difinaz_3 - 0.1
                        te2(1) = (maxtt - mintt) / 4.0# - 0.05
                        te2(2) = 0
                        te2(3) = as_difinaz_3
                        te2(4) = 1
                        te2(8) = 0
                        図特性図.文字(te2)
                End Select

                Select Case cnt1
                    Case 1
                        Dim te2(45) As Object
                        ' Mode 1 places the scale at slot 0 = -0.3. The tick drawn with each scale
                        ' label runs from slot 0 = 0 to -0.05 at height cr, a short mark along the
                        ' shift axis.
                        te2(0) = -0.3
                        te2(1) = 0
                        ' ast2 starts at 0 on each call, grows by 0.5 on every inner step and is
                        ' never reset. So cr runs -1.0, -0.5, 0, 0.5, 1.0 on the first five inner
                        ' steps of the whole sweep and then keeps climbing. Only those five pass
                        ' the ±2.1 test below and get labels -2, -1, 0, 1, 2 at heights -1 to 1.
                        ' The label is cr * 2 because plotted values are halved. Int with the
                        ' factor 10000 cuts cr to four decimals before it is used.
                        ast2 += 0.5
                        cr = Int((-1.5 + ast2) * 10000) / 10000
                        ' Worked for the first step that reaches here: ast2 becomes 0.5, so cr =
                        ' Int(-1 * 10000) / 10000 = -1. The label then sits at height -0.95 and
                        ' reads -2.
                        te2(2) = cr + 0.05
                        te2(3) = cr * 2.0#
                        te2(4) = 2
                        te2(8) = 0
                        ' The 0.1 margin lets ±2 through despite the truncation of cr.
                        If -2.1 < cr * 2.0# And cr * 2.0# < 2.1 Then
                            図特性図.文字(te2)
                            Dim te3(45) As Double
                            te3(0) = 0.0#
                            te3(1) = 0.0#
                            te3(2) = cr
                            te3(3) = -0.05
                            te3(4) = 0.0#
                            te3(5) = cr
                            te3(7) = mm
                            te3(8) = 1
                            図特性図.線画(te3)
                        End If
                    ' This branch fills a String array, so each number is turned into text as it
                    ' is stored rather than boxed. Apart from slot 2 = -0.1 and code 2 in slot 4,
                    ' it repeats the first mode 2 label for the same shift.
                    Case 2
                        Dim te2(45) As String
                        te2(0) = as_difinaz_3 - 0.1
                        te2(1) = (maxtt - mintt) / 4.0# - 0.05
                        te2(2) = -0.1
                        te2(3) = as_difinaz_3
                        te2(4) = 2
                        te2(8) = 0
                        図特性図.文字(te2)
                End Select

                ' The second mode 1 label repeats the tooth count at slot 0 = 0, 0.1 below the
                ' curve's offset, with slot 2 = -0.1 and code 3. For 19 around 17 that is height
                ' 0.5.
                Select Case cnt1
                    Case 1
                        Dim te2(45) As Object
                        te2(0) = 0
                        te2(1) = as_difinax_1 - 0.1
                        te2(2) = -0.1
                        te2(3) = Math.Abs(as_zaw1)
                        te2(4) = 3
                        te2(8) = 0
                        図特性図.文字(te2)
                    ' Mode 2 moves the scale to slot 1 = -0.3. Its tick runs from slot 1 = 0 to
                    ' -0.05 at height cr, which is the mode 1 tick turned onto the other axis.
                    Case 2
                        Dim te2(45) As Object
                        te2(0) = 0
                        te2(1) = -0.3
                        ' Mode 2 advances the same ast2 counter here instead. cnt1 selects one
                        ' case per step, so the counter rises once per inner step in either mode.
                        ast2 += 0.5
                        cr = Int((-1.5 + ast2) * 10000) / 10000
                        te2(2) = cr + 0.05
                        te2(3) = cr * 2.0#
                        te2(4) = 3
                        te2(8) = 0
                        If -2.1 < cr * 2.0# And cr * 2.0# < 2.1 Then
                            図特性図.文字(te2)
                            Dim te3(45) As Double
                            te3(0) = 0.0#
                            te3(1) = 0.0#
                            te3(2) = cr
                            te3(3) = 0.0#
                            te3(4) = -0.05
                            te3(5) = cr
                            te3(7) = mm
                            te3(8) = 1
                            図特性図.線画(te3)
                        End If
                End Select
            Next
            ' Rounds xi to three decimals. For 0.12345, times 1000 is 123.45, Int gives 123, and
            ' the result is 0.123. For 0.1236 the fraction 0.6 lifts it to 124, giving 0.124. A
            ' fraction of exactly .5 is not rounded up. Int floors negatives, so -0.1236 becomes
            ' -123.6, then Int gives -124 with fraction 0.4, and the result is -0.124.
            If cnt1 = 1 Then
                nget = 1000.0#
                dpv = xi
                dpv *= nget
                ngdp = Int(dpv)
                If dpv - ngdp > 0.5 Then
                    ngdp += 1
                End If
                dpv = ngdp / nget
                ' The printed numbers use VB's default conversion of Double to text, so 17 prints
                ' as 17 and 0.120 as 0.12. Under a culture with a decimal comma, a comma is
                ' printed. Each mode 1 outer pass adds one pair: five for the usual range,
                ' nominally three for the narrow window.
                xi = dpv
                図特性図.TextBox11.Text += vbCrLf & "　　　歯数 = " & hi
                図特性図.TextBox11.Text += vbCrLf & "　　　　　　転位 = " & xi
            End If
            図特性図.Refresh()
' The empty-field checks GoTo this point. That skips the rest of the inner sweep, the printed
' result and the Refresh for that outer value. After the loop, TextBox3 and TextBox16 are set back
' to gdpn1 and aftn0 and the form is recomputed, so the last swept pair does not stay in the
' design inputs.
xzrj2:
        Next
        設計基本諸元設計.TextBox3.Text = gdpn1
        設計基本諸元設計.TextBox16.Text = aftn0
        設計基本諸元設計.基本諸元設計コントロール()
    End Sub
    ''' <summary>
    ''' Draws tooth profiles on 図解析図 for five neighbouring cases around the design. Afterwards it
    ''' puts the detail settings back as they were, but ホーム always ends with RadioButton8 selected.
    ''' </summary>
    Sub 切り下げ歯形()

        ' Like the sweep, this method fetches its settings once at the start, but it draws nothing
        ' itself. It sets up one design case at a time in 設計基本諸元設計 and hands it to
        ' ToothSurfaceAnalysisForm.歯面１コントロール, then labels the case in 図解析図.
        Dim hm(60) As Double
        hm = ホーム.解析設定()
        Dim as_srcs As Double = hm(5)
        Dim as_srck As Double = hm(30)
        Dim as_srcir As Double = hm(33)
        Dim as_srcmethod As Double = hm(39)
        Dim as_srccc As Double = 3.14159265358979
        Dim as_srcab As Double = hm(36)
        Dim as_srcds As Double = hm(40)
        Dim as_srcdr As Double = hm(41)
        Dim as_srcz1 As Double = hm(2)
        Dim as_srczz1 As Double = hm(10)
        Dim as_srcz1i As Double = hm(15)
        Dim as_srcda1 As Double = hm(11)
        Dim as_srcdf1 As Double = hm(12)
        Dim as_srcbt1 As Double = hm(37)
        Dim as_srcttxt As Double = hm(25)
        ' Same numeric precondition as in 切り下げコントロール.
        Dim atm As Double = HomeDetailSettings2Form.TextBox3.Text
        Dim stm As Double = HomeDetailSettings2Form.TextBox2.Text
        Dim atmwx As Double = HomeDetailSettings2Form.TextBox4.Text
        Dim enfngrd As Double = HomeDetailSettings2Form.TextBox5.Text
        Dim gq(60) As Double
        gq = 設定歯車設定.歯車設定
        Dim as_k As Double = gq(1)
        Dim as_pitchr As Double = gq(11)
        Dim as_adden1 As Double = gq(12)
        Dim as_ded1 As Double = gq(13)
        Dim as_scrzd As Double = gq(14)
        Dim as_k1 As Double = gq(21)
        Dim as_ad As Double = gq(22)
        Dim as_ddn As Double = gq(23)
        Dim as_scrzx As Double = gq(24)
        Dim sq(60) As Double
        sq = 設定表示設定.表示設定
        Dim as_display As Integer = sq(48)
        ' cnt1 is display slot 1 rounded to Integer, as in 切り下げ率. Again only 1 and 2 set the loop
        ' bounds; any other value leaves both loops and both steps at 0.
        Dim cnt1 As Integer = sq(1)
        Dim as_lop2 As Integer = sq(2)
        Dim as_lop3 As Integer = sq(3)
        Dim as_scrw As Double = sq(4)
        Dim as_zxw As Integer = sq(5)
        Dim as_dz As Double = sq(6)
        Dim as_scrz As Double = sq(7)
        Dim as_scrz0 As Double = sq(8)
        Dim as_grz As Double = sq(9)
        Dim as_finez As Double = sq(10)
        Dim as_trimflag As Integer = sq(11)
        Dim as_trimcol1 As Double = sq(12)
        Dim as_trimcol2 As Double = sq(13)
        Dim as_display1 As Double = sq(49)
        Dim lop1 As Integer = sq(14)
        Dim as_waxck As Integer = sq(15)
        Dim as_maxangf11 As Double = sq(16)
        Dim as_maxangf12 As Double = sq(17)
        Dim as_awx As Double = sq(18)
        Dim as_awz As Double = sq(19)
        Dim as_awy As Double = sq(20)
        Dim as_sx As Double = sq(21)
        Dim as_jdd As Double = sq(22)
        Dim as_rw1 As Double = sq(23)
        Dim as_rw2 As Double = sq(24)
        Dim as_ymin As Double = sq(25)
        Dim as_ymax As Double = sq(26)
        Dim as_rgu1 As Double = sq(27)
        Dim as_rgu2 As Double = sq(28)
        Dim as_hgw1 As Double = sq(29)
        Dim as_hgw2 As Double = sq(30)
        Dim as_hgu1 As Double = sq(31)
        Dim as_hgu2 As Double = sq(32)
        Dim as_hxw1 As Double = sq(33)
        Dim as_hxw2 As Double = sq(34)
        Dim as_hxu1 As Double = sq(35)
        Dim as_hxu2 As Double = sq(36)
        Dim as_ggxw1 As Double = sq(37)
        Dim as_ggxw2 As Double = sq(38)
        Dim as_hxu21 As Double = sq(39)
        Dim as_ggxu1 As Double = sq(40)
        Dim as_ggxu2 As Double = sq(41)
        Dim as_czw1 As Double = sq(42)
        Dim as_czw2 As Double = sq(43)
        Dim as_czu1 As Double = sq(44)
        Dim as_czu2 As Double = sq(45)
        Dim as_snw1 As Double = sq(46)
        Dim as_snw2 As Double = sq(47)
        as_trimflag = as_lop2
        Dim md As Double = as_trimcol2
        Dim mdn As Double = as_display1
        Dim n3 As Double = as_waxck
        Dim as_d As Double = as_rw1
        Dim as_w As Double = as_rw2
        Dim as_c As Double = as_ymin
        Dim as_f As Double = as_ymax
        Dim hh(300) As Double
        ' hh is read up to index 268, so 諸元設計 must return at least 269 elements. It is fetched
        ' before anything is forced, so as_zaw1 and hsk0 are the design's own values, and the
        ' restore after the loop brings those back.
        hh = 設計諸元設計.諸元設計
        Dim th1w As Double = hh(11)
        Dim as_zbw0 As Double = hh(1)
        Dim as_zbw As Double = hh(3)
        Dim as_zaw1 As Double = as_zbw
        Dim as_zbu As Double = hh(4)
        Dim as_zau1 As Double = as_zbu
        Dim czz0 As Double = hh(12)
        Dim czw0 As Double = hh(13)
        Dim eiw As Double = hh(14)
        Dim szw0 As Double = hh(15)
        Dim aslfw As Double = hh(16)
        Dim apw0 As Double = hh(17)
        Dim rtw0 As Double = hh(18)
        Dim jd0 As Double = hh(19)
        Dim cotx As Double = hh(20)
        Dim pss0 As Double = hh(2)
        Dim ps5 As Double = hh(31)
        Dim ps7 As Double = hh(32)
        Dim ps9 As Double = hh(33)
        Dim ps11 As Double = hh(34)
        Dim ps13 As Double = hh(35)
        Dim ps15 As Double = hh(36)
        Dim pgw0 As Double = hh(37)
        Dim tsx0 As Double = hh(38)
        Dim hsk0 As Double = hh(41)
        Dim hsxk0 As Double = hh(42)
        Dim kw0 As Double = hh(43)
        Dim kkw0 As Double = hh(44)
        Dim jkw0 As Double = hh(45)
        Dim jew0 As Double = hh(46)
        Dim pgk0 As Double = hh(39)
        Dim tsk0 As Double = hh(40)
        Dim rgx0 As Double = hh(52)
        Dim rg0 As Double = hh(53)
        Dim rx0 As Double = hh(54)
        Dim ix0 As Double = hh(55)
        Dim tgxd0 As Double = hh(58)
        Dim tg0 As Double = hh(59)
        Dim by0 As Double = hh(60)
        Dim zba0 As Double = hh(61)
        Dim bxa0 As Double = hh(62)
        Dim bj0 As Double = hh(63)
        Dim bk0 As Double = hh(64)
        Dim bya0 As Double = hh(65)
        Dim bxya0 As Double = hh(66)
        Dim dby0 As Double = hh(67)
        Dim ps0 As Double = hh(68)
        Dim psq0 As Double = hh(69)
        Dim alfabt As Double = hh(73)
        Dim rsg1 As Double = hh(71)
        Dim rsg2 As Double = hh(72)
        Dim tsxdw As Double = hh(56)
        Dim tsxw As Double = hh(57)
        Dim spec77 As Double = hh(77)
        Dim spec78 As Double = hh(78)
        Dim spec79 As Double = hh(79)
        Dim spec80 As Double = hh(80)
        Dim spec81 As Double = hh(81)
        Dim spec82 As Double = hh(82)
        Dim spec83 As Double = hh(83)
        Dim spec84 As Double = hh(84)
        Dim spec85 As Double = hh(85)
        Dim spec86 As Double = hh(86)
        Dim spec87 As Double = hh(87)
        Dim spec88 As Double = hh(88)
        Dim spec89 As Double = hh(89)
        Dim spec90 As Double = hh(90)
        Dim spec91 As Double = hh(91)
        Dim spec92 As Double = hh(92)
        spec85 = hh(101)
        spec78 = hh(102)
        spec79 = hh(103)
        spec80 = hh(104)
        Dim spec105 As Double = hh(105)
        Dim spec106 As Double = hh(106)
        Dim spec107 As Double = hh(107)
        Dim spec108 As Double = hh(108)
        Dim spec109 As Double = hh(109)
        Dim spec110 As Double = hh(110)
        ps9 = hh(111)
        ps11 = hh(112)
        Dim spec113 As Double = hh(113)
        Dim spec115 As Double = hh(115)
        Dim spec116 As Double = hh(116)
        Dim spec117 As Double = hh(117)
        Dim spec118 As Double = hh(118)
        Dim spec119 As Double = hh(119)
        Dim spec120 As Double = hh(120)
        Dim spec121 As Double = hh(121)
        Dim spec122 As Double = hh(122)
        Dim spec123 As Double = hh(123)
        Dim spec124 As Double = hh(124)
        Dim spec125 As Double = hh(125)
        Dim spec126 As Double = hh(126)
        Dim spec127 As Double = hh(127)
        Dim spec128 As Double = hh(128)
        Dim spec129 As Double = hh(129)
        Dim spec130 As Double = hh(130)
        Dim spec131 As Double = hh(131)
        Dim spec132 As Double = hh(132)
        Dim spec133 As Double = hh(123)
        Dim spec134 As Double = hh(134)
        Dim spec135 As Double = hh(135)
        Dim spec136 As Double = hh(136)
        Dim spec137 As Double = hh(137)
        Dim spec138 As Double = hh(138)
        Dim spec139 As Double = hh(139)
        Dim spec140 As Double = hh(140)
        Dim spec141 As Double = hh(141)
        Dim spec142 As Double = hh(142)
        Dim spec143 As Double = hh(143)
        Dim spec144 As Double = hh(144)
        spec133 = hh(145)
        spec134 = hh(146)
        spec135 = hh(147)
        Dim spec148 As Double = hh(148)
        Dim spec149 As Double = hh(149)
        spec144 = hh(150)
        spec131 = hh(151)
        spec132 = hh(152)
        spec140 = hh(153)
        Dim spec154 As Double = hh(154)
        Dim spec155 As Double = hh(155)
        spec155 = hh(156)
        spec140 = hh(157)
        spec135 = hh(158)
        spec135 = hh(159)
        spec148 = hh(160)
        spec140 = hh(161)
        spec154 = hh(162)
        Dim spec204 As Double = hh(204)
        Dim spec205 As Double = hh(205)
        Dim spec206 As Double = hh(206)
        spec89 = hh(207)
        spec82 = hh(208)
        spec83 = hh(209)
        spec84 = hh(210)
        Dim spec211 As Double = hh(211)
        Dim spec212 As Double = hh(212)
        Dim spec213 As Double = hh(213)
        Dim spec214 As Double = hh(214)
        Dim spec215 As Double = hh(215)
        Dim spec216 As Double = hh(216)
        ps13 = hh(217)
        ps15 = hh(218)
        Dim spec219 As Double = hh(219)
        Dim spec220 As Double = hh(220)
        Dim spec221 As Double = hh(221)
        Dim spec222 As Double = hh(222)
        Dim spec223 As Double = hh(223)
        Dim spec224 As Double = hh(224)
        Dim spec225 As Double = hh(225)
        Dim spec226 As Double = hh(226)
        Dim spec227 As Double = hh(227)
        Dim spec228 As Double = hh(228)
        Dim spec229 As Double = hh(229)
        Dim spec230 As Double = hh(230)
        Dim spec231 As Double = hh(231)
        Dim spec232 As Double = hh(232)
        Dim spec233 As Double = hh(233)
        Dim spec234 As Double = hh(234)
        Dim spec235 As Double = hh(235)
        Dim spec236 As Double = hh(236)
        Dim spec237 As Double = hh(237)
        Dim spec238 As Double = hh(238)
        Dim spec239 As Double = hh(239)
        Dim spec240 As Double = hh(240)
        Dim spec241 As Double = hh(241)
        Dim spec242 As Double = hh(242)
        Dim spec243 As Double = hh(243)
        Dim spec244 As Double = hh(244)
        Dim spec245 As Double = hh(245)
        Dim spec246 As Double = hh(246)
        Dim spec247 As Double = hh(247)
        Dim spec248 As Double = hh(248)
        Dim spec249 As Double = hh(249)
        Dim spec250 As Double = hh(250)
        spec239 = hh(251)
        spec240 = hh(252)
        spec241 = hh(253)
        Dim spec254 As Double = hh(254)
        Dim spec255 As Double = hh(255)
        spec250 = hh(256)
        spec237 = hh(257)
        spec238 = hh(258)
        spec246 = hh(259)
        Dim spec260 As Double = hh(260)
        Dim spec261 As Double = hh(261)
        spec261 = hh(262)
        spec246 = hh(263)
        spec241 = hh(264)
        spec241 = hh(265)
        spec254 = hh(266)
        spec246 = hh(267)
        spec260 = hh(268)
        Dim gm(45) As Double
        gm = 設計各種.歯面諸元
        Dim as_difinax As Double = gm(1)
        Dim as_difinaz As Double = gm(2)
        Dim as_difinac As Double = gm(3)
        Dim as_difinam As Double = gm(4)
        Dim as_difinabs As Double = gm(5)
        Dim as_difinarr As Double = gm(6)
        Dim as_difinau As Double = gm(7)
        Dim as_difinaj As Double = gm(8)
        Dim gmn(45) As Double
        ' gmn comes from ToothSurfaceSpecificationB and needs at least 9 elements; sg comes from
        ' 変数範囲 and needs at least 33. gm, gmn and sg are all fetched before any selection below is
        ' forced.
        gmn = 設計各種.ToothSurfaceSpecificationB
        Dim as_difinaxk As Double = gmn(1)
        Dim as_difinazk As Double = gmn(2)
        Dim as_difinack As Double = gmn(3)
        Dim as_difinamk As Double = gmn(4)
        Dim as_difinabsk As Double = gmn(5)
        Dim as_difinarrk As Double = gmn(6)
        Dim as_difinauk As Double = gmn(7)
        Dim as_difinajk As Double = gmn(8)
        Dim sg(45) As Double
        sg = 設計各種.変数範囲
        Dim as_difinaz1 As Double = sg(2)
        Dim as_difinaz2 As Double = sg(3)
        Dim as_difinac1 As Double = sg(4)
        Dim as_difinac2 As Double = sg(5)
        Dim as_difinatt1 As Double = sg(21)
        Dim as_difinatt2 As Double = sg(22)
        Dim as_difinajj As Double = sg(29)
        Dim as_difinal1 As Double = sg(30)
        Dim as_difinal2 As Double = sg(31)
        as_difinac = sg(32)
        Dim tj9 As Integer
        Dim tj8 As Integer
        Dim tj6 As Integer
        ' The three checkboxes are saved before anything is forced. Only CheckBox32 is forced on
        ' below, but all three are written back at the end from these saved states.
        If HomeDetailSettingsForm.CheckBox33.Checked = True Then
            tj9 = -1
        Else
            tj9 = 0
        End If
        If HomeDetailSettingsForm.CheckBox32.Checked = True Then
            tj8 = -1
        Else
            tj8 = 0
        End If
        If HomeDetailSettingsForm.CheckBox30.Checked = True Then
            tj6 = -1
        Else
            tj6 = 0
        End If
        ' as_srck and as_srcir are replaced by a code for the checked radio button: 1, 2 or 4, and
        ' 1, 3 or 2. With none checked they keep the values read from hm, and the restore below
        ' then selects no button.
        If HomeDetailSettingsForm.RadioButton7.Checked = True Then
            as_srck = 1.0#
        ElseIf HomeDetailSettingsForm.RadioButton6.Checked = True Then
            as_srck = 2.0#
        ElseIf HomeDetailSettingsForm.RadioButton8.Checked = True Then
            as_srck = 4.0#
        End If
        If HomeDetailSettingsForm.RadioButton1.Checked = True Then
            as_srcir = 1.0#
        ElseIf HomeDetailSettingsForm.RadioButton2.Checked = True Then
            as_srcir = 3.0#
        ElseIf HomeDetailSettingsForm.RadioButton3.Checked = True Then
            as_srcir = 2.0#
        End If
        ' ndf22 and ndf1s are the values TextBox11 and 設定表示設定.TextBox12 receive at the end.
        ' Assigning text to Integer rounds it to a whole number, with halves going to even (0.5
        ' becomes 0, 1.5 becomes 2). So TextBox16 comes back as a whole number, and 切り下げコントロール
        ' then writes its own Double copy back over it.
        Dim ndf22 As Integer = ps5
        ' as_key converts TextBox16 to Integer, so an empty or non-numeric box throws here, after
        ' the snapshots but before anything is forced. It is written back only after the final
        ' recompute, which runs with aftn0 from hh(41) in TextBox16. If the box held 0.35 on
        ' entry, it ends showing 0 while the last recompute used aftn0.
        Dim as_key As Integer = 設計基本諸元設計.TextBox16.Text
        Dim ndf1s As Integer = md
        ホーム.RadioButton5.Checked = True
        ' Together with ホーム.RadioButton5 set just above, these three complete the selections
        ' forced for every case. The codes and checkbox states were captured first, so the restore
        ' can select the original buttons again.
        HomeDetailSettingsForm.CheckBox32.Checked = True
        HomeDetailSettingsForm.RadioButton6.Checked = True
        HomeDetailSettingsForm.RadioButton2.Checked = True
        Dim th1wk As Double
        Dim zatw1 As Double
        Dim aftnw1 As Double
        Dim gdpn1 As Double
        Dim gdpn2 As Double
        Dim gstep As Double
        Dim aftn0 As Double
        Dim min0 As Double
        Dim max0 As Double
        Dim tmin As Double
        Dim tmax As Double
        Dim dt As Double
        Dim at1n As Double
        ' Mode 1 uses a single tooth count th1wk, so the outer loop runs once, and five shifts
        ' -0.5, -0.25, 0, 0.25 and 0.5, because at1n = 1/4. Mode 2 uses a single shift 0 and five
        ' tooth counts th1wk-2 to th1wk+2 in steps of 1.
        Select Case cnt1
            ' Mode 1 traced with as_zaw1 = 17: gms runs from 17 to 17, once. gmx runs from -0.5 to
            ' 0.5 in steps of (0.5 - -0.5) / 4 = 0.25, giving five cases that all use tooth count
            ' 17.
            Case 1
                th1wk = as_zaw1
                zatw1 = th1wk
                aftnw1 = th1wk
                gdpn1 = zatw1
                gdpn2 = aftnw1
                gstep = 1.0#
                aftn0 = hsk0
                min0 = -0.5
                max0 = 0.5
                tmin = min0
                tmax = max0
                dt = 4.0#
                at1n = (tmax - tmin) / dt
            ' Mode 2 traced with as_zaw1 = 17: gms runs from 0 to 0, once. gmx runs from 15 to 19
            ' in steps of (19 - 15) / 4 = 1, giving tooth counts 15 to 19, all at shift 0.
            Case 2
                aftn0 = hsk0
                min0 = 0.0#
                max0 = 0.0#
                gdpn1 = min0
                gdpn2 = max0
                gstep = 1.0#
                th1wk = as_zaw1
                zatw1 = th1wk - 2.0#
                aftnw1 = th1wk + 2.0#
                tmin = zatw1
                tmax = aftnw1
                dt = 4.0#
                at1n = (tmax - tmin) / dt
        End Select
        Dim mm As Double
        If as_adden1 = -1 Then
            mm = 3.0#
        Else
            mm = 1.0#
        End If
        Dim n As Double = 0
        Dim zatk1 As Double
        Dim aftnk1 As Double
        Dim zatk2 As Double
        Dim ast1 As Double
        ' gstep is 1 and the outer bounds are equal in both modes, so the outer loop runs exactly
        ' once and the inner loop produces all five cases.
        For gms As Double = gdpn1 To gdpn2 Step gstep
            For gmx As Double = tmin To tmax Step at1n
                Select Case cnt1
                    Case 1
                        zatk1 = gms
                        aftnk1 = gmx
                    Case 2
                        aftnk1 = gms
                        zatk1 = gmx
                End Select
                ' as_zaw1 takes the case's tooth count and zatk2 its shift, whichever loop
                ' supplied them. TextBox21 is written twice per case: first 0, then 1 unless the
                ' case is the design.
                as_zaw1 = zatk1
                zatk2 = aftnk1
                図解析図.TextBox21.Text = 0
                ' TextBox21 is 0 only for the design's own tooth count at zero shift and 1 for
                ' every other case. TextBox20 numbers the cases from 1.
                If as_zaw1 = th1wk And zatk2 = 0.0# Then
                Else
                    図解析図.TextBox21.Text = 1
                End If
                n = n + 1
                図解析図.TextBox20.Text = n
                設計基本諸元設計.TextBox3.Text = as_zaw1
                Dim gg(30) As Double
                設計基本諸元設計.基本諸元設計コントロール()
                ' Exit For leaves only the inner loop. Unlike the sweep in 切り下げ率, TextBox3 and
                ' TextBox16 are not checked here.
                If 設計基本諸元設計.TextBox4.Text = "" Then
                    ' Because the outer loop runs once, leaving the inner loop here ends the cases
                    ' altogether. The cases after the failed one are not drawn, but TextBox20 and
                    ' TextBox21 already show its number and flag, and the restore below still
                    ' runs.
                    Exit For
                End If
                If 設計基本諸元設計.TextBox5.Text = "" Then
                    Exit For
                End If
                If 設計基本諸元設計.TextBox6.Text = "" Then
                    Exit For
                End If
                If 設計基本諸元設計.TextBox7.Text = "" Then
                    Exit For
                End If
                If 設計基本諸元設計.TextBox8.Text = "" Then
                    Exit For
                End If
                ' TextBox11 receives HomeDetailSettings2Form.TextBox7 before each profile is
                ' drawn. At the end it is set to ndf22 rather than to its earlier text.
                ast1 = HomeDetailSettings2Form.TextBox7.Text
                設計基本諸元設計.TextBox11.Text = ast1
                設計基本諸元設計.TextBox16.Text = zatk2
                Dim wa(45) As Object
                ' 歯面１コントロール runs with TextBox3, TextBox11 and TextBox16 set for this case and the
                ' forced selections in place. TextBox11 got TextBox7's text through the Double
                ' ast1, so a typed 20.0 arrives as 20. A non-numeric TextBox7 throws before this
                ' call is reached.
                ToothSurfaceAnalysisForm.歯面１コントロール()
                図解析図.TextBox25.Visible = True
                図解析図.TextBox28.Visible = True
                図解析図.TextBox29.Visible = True
                図解析図.TextBox26.Visible = True
                図解析図.TextBox27.Visible = True
                図解析図.TextBox16.Visible = True
                図解析図.TextBox23.Visible = True
                図解析図.TextBox30.Visible = True
                図解析図.TextBox24.Visible = True
                図解析図.TextBox22.Visible = True
                ' (zatk2 - min0) / at1n chooses the caption box. In mode 1 the shifts -0.5 to 0.5
                ' give exactly 0, 1, 2, 3 and 4, since quarter steps are exact in binary, so each
                ' of the five boxes gets one shift. In mode 2 min0 is 0 and zatk2 is always 0, so
                ' only TextBox16 is written.
                If 0.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox16.Text = zatk2
                End If
                ' In mode 2 this test and the three below never match. TextBox23, 30, 24 and 22,
                ' though made visible above, therefore keep whatever text they held before.
                If 1.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox23.Text = zatk2
                End If
                If 2.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox30.Text = zatk2
                End If
                If 3.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox24.Text = zatk2
                End If
                If 4.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox22.Text = zatk2
                End If
            Next
        Next
        設計基本諸元設計.TextBox3.Text = th1wk
        設計基本諸元設計.TextBox16.Text = aftn0
        設計基本諸元設計.基本諸元設計コントロール()
        ホーム.RadioButton8.Checked = True
        ' Restored from the snapshot taken before the forced settings, with -1 and 0 standing for
        ' checked and unchecked.
        If tj9 = -1 Then
            HomeDetailSettingsForm.CheckBox33.Checked = True
        Else
            HomeDetailSettingsForm.CheckBox33.Checked = False
        End If
        If tj8 = -1 Then
            HomeDetailSettingsForm.CheckBox32.Checked = True
        Else
            HomeDetailSettingsForm.CheckBox32.Checked = False
        End If
        If tj6 = -1 Then
            HomeDetailSettingsForm.CheckBox30.Checked = True
        Else
            HomeDetailSettingsForm.CheckBox30.Checked = False
        End If
        ' This selects the button for the saved code. A code other than 1, 2 or 4 leaves the
        ' forced RadioButton6 selected.
        If as_srck = 1.0# Then
            HomeDetailSettingsForm.RadioButton7.Checked = True
        ElseIf as_srck = 2.0# Then
            HomeDetailSettingsForm.RadioButton6.Checked = True
        ElseIf as_srck = 4.0# Then
            HomeDetailSettingsForm.RadioButton8.Checked = True
        End If
        ' A code other than 1, 3 or 2 leaves the forced RadioButton2 selected.
        If as_srcir = 1.0# Then
            HomeDetailSettingsForm.RadioButton1.Checked = True
        ElseIf as_srcir = 3.0# Then
            HomeDetailSettingsForm.RadioButton2.Checked = True
        ElseIf as_srcir = 2.0# Then
            HomeDetailSettingsForm.RadioButton3.Checked = True
        End If
        設計基本諸元設計.TextBox11.Text = ndf22
        設計基本諸元設計.TextBox16.Text = as_key
        設定表示設定.TextBox12.Text = ndf1s
        図特性図.BringToFront()
    End Sub
    ''' <summary>
    ''' Gear 2 version of 切り下げ率. The sweep runs around as_zau1, results go into TextBox2, the shift
    ''' goes into TextBox15, and drawing uses the Ｂ methods of 図特性図3.
    ''' </summary>
    Sub CalcUndercutRateB()

        ' Reads the same arrays as 切り下げ率 but sweeps gear 2. The centre tooth count is hh(4), and
        ' each step's plotted value comes from ToothSurfaceSpecificationB. Gear 1's hh(3) is kept
        ' aside to put back into TextBox3, which this sweep uses for the divided gear 2 count.
        Dim hm(60) As Double
        hm = ホーム.解析設定()
        Dim as_srcs As Double = hm(5)
        Dim as_srck As Double = hm(30)
        Dim as_srcir As Double = hm(33)
        Dim as_srcmethod As Double = hm(39)
        Dim as_srccc As Double = 3.14159265358979
        Dim as_srcab As Double = hm(36)
        Dim as_srcds As Double = hm(40)
        Dim as_srcdr As Double = hm(41)
        Dim as_srcz1 As Double = hm(2)
        Dim as_srczz1 As Double = hm(10)
        Dim as_srcz1i As Double = hm(15)
        Dim as_srcda1 As Double = hm(11)
        Dim as_srcdf1 As Double = hm(12)
        Dim as_srcbt1 As Double = hm(37)
        Dim as_srcttxt As Double = hm(25)
        ' Same numeric precondition as in 切り下げコントロール.
        Dim atm As Double = HomeDetailSettings2Form.TextBox3.Text
        Dim stm As Double = HomeDetailSettings2Form.TextBox2.Text
        Dim atmwx As Double = HomeDetailSettings2Form.TextBox4.Text
        Dim enfngrd As Double = HomeDetailSettings2Form.TextBox5.Text
        Dim gq(60) As Double
        gq = 設定歯車設定.歯車設定
        Dim as_k As Double = gq(1)
        Dim as_pitchr As Double = gq(11)
        Dim as_adden1 As Double = gq(12)
        Dim as_ded1 As Double = gq(13)
        Dim as_scrzd As Double = gq(14)
        Dim as_k1 As Double = gq(21)
        Dim as_ad As Double = gq(22)
        Dim as_ddn As Double = gq(23)
        Dim as_scrzx As Double = gq(24)
        Dim sq(60) As Double
        sq = 設定表示設定.表示設定
        Dim as_display As Integer = sq(48)
        ' Display slot 1 is rounded to Integer into cnt1 and chooses between the same two modes as
        ' the gear 1 sweep; other values leave the ranges at 0.
        Dim cnt1 As Integer = sq(1)
        Dim as_lop2 As Integer = sq(2)
        Dim as_lop3 As Integer = sq(3)
        Dim as_scrw As Double = sq(4)
        Dim as_zxw As Integer = sq(5)
        Dim as_dz As Double = sq(6)
        Dim as_scrz As Double = sq(7)
        Dim as_scrz0 As Double = sq(8)
        Dim as_grz As Double = sq(9)
        Dim as_finez As Double = sq(10)
        Dim as_trimflag As Integer = sq(11)
        Dim as_trimcol1 As Double = sq(12)
        Dim as_trimcol2 As Double = sq(13)
        Dim as_display1 As Double = sq(49)
        Dim lop1 As Integer = sq(14)
        Dim as_waxck As Integer = sq(15)
        Dim as_maxangf11 As Double = sq(16)
        Dim as_maxangf12 As Double = sq(17)
        Dim as_awx As Double = sq(18)
        Dim as_awz As Double = sq(19)
        Dim as_awy As Double = sq(20)
        Dim as_sx As Double = sq(21)
        Dim as_jdd As Double = sq(22)
        Dim as_rw1 As Double = sq(23)
        Dim as_rw2 As Double = sq(24)
        Dim as_ymin As Double = sq(25)
        Dim as_ymax As Double = sq(26)
        Dim as_rgu1 As Double = sq(27)
        Dim as_rgu2 As Double = sq(28)
        Dim as_hgw1 As Double = sq(29)
        Dim as_hgw2 As Double = sq(30)
        Dim as_hgu1 As Double = sq(31)
        Dim as_hgu2 As Double = sq(32)
        Dim as_hxw1 As Double = sq(33)
        Dim as_hxw2 As Double = sq(34)
        Dim as_hxu1 As Double = sq(35)
        Dim as_hxu2 As Double = sq(36)
        Dim as_ggxw1 As Double = sq(37)
        Dim as_ggxw2 As Double = sq(38)
        Dim as_hxu21 As Double = sq(39)
        Dim as_ggxu1 As Double = sq(40)
        Dim as_ggxu2 As Double = sq(41)
        Dim as_czw1 As Double = sq(42)
        Dim as_czw2 As Double = sq(43)
        Dim as_czu1 As Double = sq(44)
        Dim as_czu2 As Double = sq(45)
        Dim as_snw1 As Double = sq(46)
        Dim as_snw2 As Double = sq(47)
        as_trimflag = as_lop2
        Dim md As Double = as_trimcol2
        Dim mdn As Double = as_display1
        Dim n3 As Double = as_waxck
        Dim as_d As Double = as_rw1
        Dim as_w As Double = as_rw2
        Dim as_c As Double = as_ymin
        Dim as_f As Double = as_ymax
        Dim hh(300) As Double
        hh = 設計諸元設計.諸元設計
        Dim th1w As Double = hh(11)
        Dim as_zbw0 As Double = hh(1)
        Dim as_zbw As Double = hh(3)
        Dim as_zaw1 As Double = as_zbw
        Dim as_zbu As Double = hh(4)
        Dim as_zau1 As Double = as_zbu
        ' czz0 is hh(12), the divisor between gear 2's swept tooth count and the value entered in
        ' gear 1's TextBox3. It is read once, so it stays fixed for the whole sweep even though
        ' TextBox3 changes.
        Dim czz0 As Double = hh(12)
        Dim czw0 As Double = hh(13)
        Dim eiw As Double = hh(14)
        Dim szw0 As Double = hh(15)
        Dim aslfw As Double = hh(16)
        Dim apw0 As Double = hh(17)
        Dim rtw0 As Double = hh(18)
        Dim jd0 As Double = hh(19)
        Dim cotx As Double = hh(20)
        Dim pss0 As Double = hh(2)
        Dim ps5 As Double = hh(31)
        Dim ps7 As Double = hh(32)
        Dim ps9 As Double = hh(33)
        Dim ps11 As Double = hh(34)
        Dim ps13 As Double = hh(35)
        Dim ps15 As Double = hh(36)
        Dim pgw0 As Double = hh(37)
        Dim tsx0 As Double = hh(38)
        ' hsxk0 (hh(42)) is what TextBox15 gets back after the sweep, through aftn0, just as hsk0
        ' is for TextBox16 in the gear 1 sweep.
        Dim hsk0 As Double = hh(41)
        Dim hsxk0 As Double = hh(42)
        Dim kw0 As Double = hh(43)
        Dim kkw0 As Double = hh(44)
        Dim jkw0 As Double = hh(45)
        Dim jew0 As Double = hh(46)
        Dim pgk0 As Double = hh(39)
        Dim tsk0 As Double = hh(40)
        Dim rgx0 As Double = hh(52)
        Dim rg0 As Double = hh(53)
        Dim rx0 As Double = hh(54)
        Dim ix0 As Double = hh(55)
        Dim tgxd0 As Double = hh(58)
        Dim tg0 As Double = hh(59)
        Dim by0 As Double = hh(60)
        Dim zba0 As Double = hh(61)
        Dim bxa0 As Double = hh(62)
        Dim bj0 As Double = hh(63)
        Dim bk0 As Double = hh(64)
        Dim bya0 As Double = hh(65)
        Dim bxya0 As Double = hh(66)
        Dim dby0 As Double = hh(67)
        Dim ps0 As Double = hh(68)
        Dim psq0 As Double = hh(69)
        Dim alfabt As Double = hh(73)
        Dim rsg1 As Double = hh(71)
        Dim rsg2 As Double = hh(72)
        Dim tsxdw As Double = hh(56)
        Dim tsxw As Double = hh(57)
        Dim spec77 As Double = hh(77)
        Dim spec78 As Double = hh(78)
        Dim spec79 As Double = hh(79)
        Dim spec80 As Double = hh(80)
        Dim spec81 As Double = hh(81)
        Dim spec82 As Double = hh(82)
        Dim spec83 As Double = hh(83)
        Dim spec84 As Double = hh(84)
        Dim spec85 As Double = hh(85)
        Dim spec86 As Double = hh(86)
        Dim spec87 As Double = hh(87)
        Dim spec88 As Double = hh(88)
        Dim spec89 As Double = hh(89)
        Dim spec90 As Double = hh(90)
        Dim spec91 As Double = hh(91)
        Dim spec92 As Double = hh(92)
        spec85 = hh(101)
        spec78 = hh(102)
        spec79 = hh(103)
        spec80 = hh(104)
        Dim spec105 As Double = hh(105)
        Dim spec106 As Double = hh(106)
        Dim spec107 As Double = hh(107)
        Dim spec108 As Double = hh(108)
        Dim spec109 As Double = hh(109)
        Dim spec110 As Double = hh(110)
        ps9 = hh(111)
        ps11 = hh(112)
        Dim spec113 As Double = hh(113)
        Dim spec115 As Double = hh(115)
        Dim spec116 As Double = hh(116)
        Dim spec117 As Double = hh(117)
        Dim spec118 As Double = hh(118)
        Dim spec119 As Double = hh(119)
        Dim spec120 As Double = hh(120)
        Dim spec121 As Double = hh(121)
        Dim spec122 As Double = hh(122)
        Dim spec123 As Double = hh(123)
        Dim spec124 As Double = hh(124)
        Dim spec125 As Double = hh(125)
        Dim spec126 As Double = hh(126)
        Dim spec127 As Double = hh(127)
        Dim spec128 As Double = hh(128)
        Dim spec129 As Double = hh(129)
        Dim spec130 As Double = hh(130)
        Dim spec131 As Double = hh(131)
        Dim spec132 As Double = hh(132)
        Dim spec133 As Double = hh(123)
        Dim spec134 As Double = hh(134)
        Dim spec135 As Double = hh(135)
        Dim spec136 As Double = hh(136)
        Dim spec137 As Double = hh(137)
        Dim spec138 As Double = hh(138)
        Dim spec139 As Double = hh(139)
        Dim spec140 As Double = hh(140)
        Dim spec141 As Double = hh(141)
        Dim spec142 As Double = hh(142)
        Dim spec143 As Double = hh(143)
        Dim spec144 As Double = hh(144)
        spec133 = hh(145)
        spec134 = hh(146)
        spec135 = hh(147)
        Dim spec148 As Double = hh(148)
        Dim spec149 As Double = hh(149)
        spec144 = hh(150)
        spec131 = hh(151)
        spec132 = hh(152)
        spec140 = hh(153)
        Dim spec154 As Double = hh(154)
        Dim spec155 As Double = hh(155)
        spec155 = hh(156)
        spec140 = hh(157)
        spec135 = hh(158)
        spec135 = hh(159)
        spec148 = hh(160)
        spec140 = hh(161)
        spec154 = hh(162)
        Dim spec204 As Double = hh(204)
        Dim spec205 As Double = hh(205)
        Dim spec206 As Double = hh(206)
        spec89 = hh(207)
        spec82 = hh(208)
        spec83 = hh(209)
        spec84 = hh(210)
        Dim spec211 As Double = hh(211)
        Dim spec212 As Double = hh(212)
        Dim spec213 As Double = hh(213)
        Dim spec214 As Double = hh(214)
        Dim spec215 As Double = hh(215)
        Dim spec216 As Double = hh(216)
        ps13 = hh(217)
        ps15 = hh(218)
        Dim spec219 As Double = hh(219)
        Dim spec220 As Double = hh(220)
        Dim spec221 As Double = hh(221)
        Dim spec222 As Double = hh(222)
        Dim spec223 As Double = hh(223)
        Dim spec224 As Double = hh(224)
        Dim spec225 As Double = hh(225)
        Dim spec226 As Double = hh(226)
        Dim spec227 As Double = hh(227)
        Dim spec228 As Double = hh(228)
        Dim spec229 As Double = hh(229)
        Dim spec230 As Double = hh(230)
        Dim spec231 As Double = hh(231)
        Dim spec232 As Double = hh(232)
        Dim spec233 As Double = hh(233)
        Dim spec234 As Double = hh(234)
        Dim spec235 As Double = hh(235)
        Dim spec236 As Double = hh(236)
        Dim spec237 As Double = hh(237)
        Dim spec238 As Double = hh(238)
        Dim spec239 As Double = hh(239)
        Dim spec240 As Double = hh(240)
        Dim spec241 As Double = hh(241)
        Dim spec242 As Double = hh(242)
        Dim spec243 As Double = hh(243)
        Dim spec244 As Double = hh(244)
        Dim spec245 As Double = hh(245)
        Dim spec246 As Double = hh(246)
        Dim spec247 As Double = hh(247)
        Dim spec248 As Double = hh(248)
        Dim spec249 As Double = hh(249)
        Dim spec250 As Double = hh(250)
        spec239 = hh(251)
        spec240 = hh(252)
        spec241 = hh(253)
        Dim spec254 As Double = hh(254)
        Dim spec255 As Double = hh(255)
        spec250 = hh(256)
        spec237 = hh(257)
        spec238 = hh(258)
        spec246 = hh(259)
        Dim spec260 As Double = hh(260)
        Dim spec261 As Double = hh(261)
        spec261 = hh(262)
        spec246 = hh(263)
        spec241 = hh(264)
        spec241 = hh(265)
        spec254 = hh(266)
        spec246 = hh(267)
        spec260 = hh(268)
        Dim gm(45) As Double
        gm = 設計各種.歯面諸元
        Dim as_difinax As Double = gm(1)
        Dim as_difinaz As Double = gm(2)
        Dim as_difinac As Double = gm(3)
        Dim as_difinam As Double = gm(4)
        Dim as_difinabs As Double = gm(5)
        Dim as_difinarr As Double = gm(6)
        Dim as_difinau As Double = gm(7)
        Dim as_difinaj As Double = gm(8)
        Dim sg(45) As Double
        sg = 設計各種.変数範囲
        Dim as_difinatt1 As Double = sg(21)
        Dim as_difinatt2 As Double = sg(22)
        Dim as_difinajj As Double = sg(29)
        Dim as_difinal1 As Double = sg(30)
        Dim as_difinal2 As Double = sg(31)
        as_difinac = sg(32)
        Dim as_minp As Double = -15.0#
        Dim as_maxp As Double = 15.0#
        Dim as_minat As Double = -as_srccc
        Dim as_maxat As Double = as_srccc
        ' The gear 2 header replaces all of 図特性図.TextBox2, which clears the pairs from any earlier
        ' gear 2 run; gear 1's TextBox11 is not touched. Mode 2 again leaves the box as it is.
        If cnt1 = 1 Then
            図特性図.TextBox2.Text = vbCrLf
            図特性図.TextBox2.Text += vbCrLf & "━━━━━━━━━━━━━━"
            図特性図.TextBox2.Text += vbCrLf & "　切り下げ　歯車２"
            図特性図.TextBox2.Text += vbCrLf & "━━━━━━━━━━━━━━"
            図特性図.TextBox2.Text += vbCrLf & ""
            図特性図.TextBox2.Text += vbCrLf & "－切り下げ指標零の歯数と転位係数－"
            図特性図.TextBox2.Text += vbCrLf & ""
        End If
        Dim range As Double
        Dim min0 As Double
        Dim max0 As Double
        Dim tmin As Double
        Dim tmax As Double
        Dim span As Double
        Dim maxdp As Double
        Dim mindp As Double
        Dim maxtt As Double
        Dim mintt As Double
        Dim ast1 As Double
        Dim ast2 As Double
        Dim dt As Double
        Dim aftn0 As Double
        Dim zbw0 As Double
        Dim gdpn1 As Double
        Dim gdpn2 As Double
        Dim gdpn3 As Double
        ' Mode 1 traced with hh(4) = 40 and czz0 = 2: A runs 38 to 42, and TextBox3 receives 19,
        ' 19.5, 20, 20.5 and 21. Each curve is offset 0.3 per gear 2 tooth from 40, so the curve
        ' for 38 sits at -0.6.
        Select Case cnt1
            Case 1
                ' zbw0 keeps gear 1's design value. TextBox3 must get it back at the end because
                ' the sweep writes divided gear 2 values into it.
                zbw0 = as_zaw1
                gdpn1 = as_zau1
                gdpn2 = gdpn1 - 2.0#
                gdpn3 = gdpn1 + 2.0#
                maxdp = gdpn2
                mindp = gdpn3
                range = (gdpn3 - gdpn2) / 4.0#
                aftn0 = hsxk0
                min0 = -0.5
                max0 = 0.5
                tmin = min0
                tmax = max0
                dt = 20.0# * as_w
                ast1 = (tmax - tmin) / dt
            ' Mode 2 traced with hh(4) = 40, as_d = 1 and as_w = 1: the outer loop takes five
            ' shifts from -0.5 to 0.5. The inner loop runs gear 2 counts 38 to 42 in steps of 0.2,
            ' each divided by czz0 before it reaches TextBox3.
            Case 2
                aftn0 = hsxk0
                min0 = -0.5
                max0 = 0.5
                maxdp = min0
                mindp = max0
                span = 4.0# * as_d
                range = (mindp - maxdp) / span
                zbw0 = as_zaw1
                gdpn1 = as_zau1
                gdpn2 = gdpn1 - 2.0#
                gdpn3 = gdpn1 + 2.0#
                tmin = gdpn2
                tmax = gdpn3
                dt = 20.0# * as_w
                ast1 = (tmax - tmin) / dt
        End Select
        ' Display slot 2 of 2 narrows the outer loop as in the gear 1 sweep. In mode 1 the window
        ' is still centred on as_difinaz from gm, that is from 歯面諸元, while each step's plotted
        ' value comes from ToothSurfaceSpecificationB.
        Select Case as_trimflag
            Case 2
                maxdp = -0.0001
                mindp = maxdp + 0.0002
                range = 0.0001
                Select Case cnt1
                    Case 1
                        maxdp = as_difinaz - 0.001
                        mindp = maxdp + 0.002
                        range = 0.001
                    Case 2
                        maxdp = -0.0001
                        mindp = maxdp + 0.0002
                        range = 0.0001
                End Select
        End Select
        Dim mm As Double
        If as_adden1 = -1 Then
            mm = 3.0#
        Else
            mm = 1.0#
        End If
        Dim as_zat As Double
        Dim as_aftnx As Double
        Dim as_difinaz_0 As Double
        Dim as_difinax_0 As Double
        Dim as_difinaw_0 As Double
        Dim gf As Double
        Dim xi As Double
        Dim cr As Double
        Dim nget As Double
        Dim ngdp As Double
        Dim dpv As Double
        ' With as_w = 0 the inner step is infinite here too, so each outer pass visits only tmin,
        ' which only seeds the previous point. No segment is drawn, though the labels still are.
        For A As Double = maxdp To mindp Step range
            For TSA As Double = tmin To tmax Step ast1
                Select Case cnt1
                    Case 1
                        as_zat = A
                        as_aftnx = TSA
                    Case 2
                        as_aftnx = A
                        as_zat = TSA
                End Select
                ' as_zau1 takes the step's gear 2 count and keeps it until the next step. The
                ' offset and the recorded gf work from it, and so do the labels, through czz0 *
                ' as_zaw1.
                as_zau1 = as_zat
                Dim as_aftn As Double = as_aftnx
                ' Gear 2's tooth count reaches the design form only through gear 1's box,
                ' TextBox3, divided by czz0. With czz0 = 2, an as_zau1 of 40 is entered as 20. A
                ' czz0 of 0 makes the Double division give an infinite or NaN entry.
                as_zaw1 = as_zau1 / czz0
                設計基本諸元設計.TextBox3.Text = as_zaw1
                Dim gg(30) As Double
                設計基本諸元設計.基本諸元設計コントロール()
                ' TextBox19 and TextBox15 take the place of the TextBox3 and TextBox16 checks in
                ' the gear 1 sweep.
                If 設計基本諸元設計.TextBox19.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox15.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox4.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox5.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox6.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox7.Text = "" Then
                    GoTo xzrj2
                End If
                If 設計基本諸元設計.TextBox8.Text = "" Then
                    GoTo xzrj2
                End If
                設計基本諸元設計.TextBox15.Text = as_aftn
                ' te now comes from ToothSurfaceSpecificationB, fetched after TextBox15 holds this
                ' step's shift. Its slot 8 is the value plotted and reported, as 歯面諸元's slot 8 is
                ' in the gear 1 sweep.
                Dim te(45) As Double
                te = 設計各種.ToothSurfaceSpecificationB
                Dim as_dfix As Double = te(1)
                Dim as_dfiz As Double = te(2)
                Dim as_dfic As Double = te(3)
                Dim as_dfim As Double = te(4)
                Dim as_dfiabs As Double = te(5)
                Dim as_dfirr As Double = te(6)
                Dim as_dfiu As Double = te(7)
                Dim as_dfij As Double = te(8)
                Dim as_difinaj_1 As Double = as_dfij
                Dim as_difinaz_3 As Double = as_aftn
                ' The offset is measured in gear 2 teeth from gdpn1 = as_zau1, 0.3 per tooth as
                ' for gear 1.
                Dim as_difinax_1 As Double = (as_zau1 - gdpn1) * 0.3#
                If as_pitchr = 2.0# Then
                    as_difinax_1 = -as_difinax_1
                End If
                Dim as_difinaw_1 As Double = as_difinaj_1
                as_difinaw_1 = as_difinaw_1 / 2.0#
                If TSA = tmin Then
                Else
                    If TSA = tmax Then
                        GoTo xzrj1
                    End If
                    ' The segment slots match the gear 1 sweep. With hh(4) = 40, A = 42 and TSA =
                    ' -0.45 in mode 1, slots 0 to 2 are (-0.45, 0.6, v / 2), where v is slot 8 of
                    ' ToothSurfaceSpecificationB. Slots 3 to 5 hold the -0.5 point.
                    Dim te1(45) As Double
                    te1(0) = as_difinaz_3
                    te1(1) = as_difinax_1
                    te1(2) = as_difinaw_1
                    te1(3) = as_difinaz_0
                    te1(4) = as_difinax_0
                    te1(5) = as_difinaw_0
                    te1(7) = mm
                    te1(8) = 1
                    図特性図3.線画Ｂ(te1)
                    ' The zero-shift test and its circle follow the gear 1 sweep, drawn with 円Ｂ on
                    ' 図特性図3. gf records the gear 2 count as swept, not the divided value entered
                    ' in TextBox3.
                    If cnt1 = 1 And as_aftn > -0.0001 And 0.0001 > as_aftn Then
                        If min0 < as_difinaj_1 And as_difinaj_1 < max0 Then
                            Dim te2(45) As Double
                            te2(0) = as_difinaj_1
                            te2(1) = as_difinax_1
                            te2(2) = 0.0#
                            te2(3) = 1.0#
                            te2(8) = 0.0#
                            te2(10) = 1.0#
                            図特性図3.円Ｂ(te2)
                        End If
                        ' gf plays the role of hi for gear 2 and carries over between passes in
                        ' the same way.
                        gf = as_zau1
                        xi = as_difinaj_1
                    End If
xzrj1:
                End If
                as_difinaz_0 = as_difinaz_3
                as_difinax_0 = as_difinax_1
                as_difinaw_0 = as_difinaw_1
                ' Mode 1 label worked with czz0 = 2 and A = 39: TextBox3 held 19.5, so Math.Abs(2
                ' * 19.5) gives 39. The offset is (39 - 40) * 0.3 = -0.3, so the label sits at
                ' slot 0 = -0.75 and height -0.2.
                Select Case cnt1
                    Case 1
                        Dim te2(45) As Object
                        te2(0) = min0 - 0.25
                        te2(1) = as_difinax_1 + 0.1
                        te2(2) = 0
                        ' czz0 * as_zaw1 turns the entered value back into gear 2's tooth count
                        ' for the label.
                        te2(3) = Math.Abs(czz0 * as_zaw1)
                        te2(4) = 1
                        te2(8) = 0
                        図特性図3.文字Ｂ(te2)
                    Case 2
                        Dim te2(45) As Object
                        te2(0) = as_difinaz_3 - 0.1
                        te2(1) = (maxtt - mintt) / 4.0# - 0.05
                        te2(2) = 0
                        te2(3) = as_difinaz_3
                        te2(4) = 1
                        te2(8) = 0
                        図特性図3.文字Ｂ(te2)
                End Select

                ' The scale labels and ticks here advance ast2 once per inner step, exactly as in
                ' 切り下げ率. Only the first five inner steps of the whole call produce labels -2 to 2,
                ' drawn on 図特性図3.
                Select Case cnt1
                    Case 1
                        Dim te2(45) As Object
                        te2(0) = -0.3
                        te2(1) = 0
                        ast2 += 0.5
                        cr = Int((-1.5 + ast2) * 10000) / 10000
                        te2(2) = cr + 0.05
                        te2(3) = cr * 2.0#
                        te2(4) = 2
                        te2(8) = 0
                        If -2.1 < cr * 2.0# And cr * 2.0# < 2.1 Then
                            図特性図3.文字Ｂ(te2)
                            Dim te3(45) As Double
                            te3(0) = 0.0#
                            te3(1) = 0.0#
                            te3(2) = cr
                            te3(3) = -0.05
                            te3(4) = 0.0#
                            te3(5) = cr
                            te3(7) = mm
                            te3(8) = 1
                            図特性図3.線画Ｂ(te3)
                        End If
                    ' This is a String array again, so each number is stored as text. The label
                    ' repeats the first mode 2 label, with slot 2 = -0.1 and code 2.
                    Case 2
                        Dim te2(45) As String
                        te2(0) = as_difinaz_3 - 0.1
                        te2(1) = (maxtt - mintt) / 4.0# - 0.05
                        te2(2) = -0.1
                        te2(3) = as_difinaz_3
                        te2(4) = 2
                        te2(8) = 0
                        図特性図3.文字Ｂ(te2)
                End Select

                Select Case cnt1
                    Case 1
                        Dim te2(45) As Object
                        te2(0) = 0
                        te2(1) = as_difinax_1 - 0.1
                        te2(2) = -0.1
                        te2(3) = Math.Abs(czz0 * as_zaw1)
                        te2(4) = 3
                        te2(8) = 0
                        図特性図3.文字Ｂ(te2)
                    Case 2
                        Dim te2(45) As Object
                        te2(0) = 0
                        te2(1) = -0.3
                        ast2 += 0.5
                        cr = Int((-1.5 + ast2) * 10000) / 10000
                        te2(2) = cr + 0.05
                        te2(3) = cr * 2.0#
                        te2(4) = 3
                        te2(8) = 0
                        If -2.1 < cr * 2.0# And cr * 2.0# < 2.1 Then
                            図特性図3.文字Ｂ(te2)
                            Dim te3(45) As Double
                            te3(0) = 0.0#
                            te3(1) = 0.0#
                            te3(2) = cr
                            te3(3) = 0.0#
                            te3(4) = -0.05
                            te3(5) = cr
                            te3(7) = mm
                            te3(8) = 1
                            図特性図3.線画Ｂ(te3)
                        End If
                End Select
            Next
            ' The printed pair goes to TextBox2 of 図特性図, rounded to three decimals as for gear 1.
            ' gf prints as a gear 2 tooth count such as 40, even though TextBox3 held 20 for it
            ' when czz0 is 2.
            If cnt1 = 1 Then
                nget = 1000.0#
                dpv = xi
                dpv *= nget
                ngdp = Int(dpv)
                If dpv - ngdp > 0.5 Then
                    ngdp += 1
                End If
                dpv = ngdp / nget
                xi = dpv
                図特性図.TextBox2.Text += vbCrLf & "　　　歯数 = " & gf
                図特性図.TextBox2.Text += vbCrLf & "　　　　　　転位 = " & xi
            End If
            図特性図.Refresh()
' After the outer loop TextBox3 gets gear 1's zbw0 back rather than any gear 2 value, and
' TextBox15 gets hsxk0. The recompute then runs with both design values in place.
xzrj2:
        Next
        設計基本諸元設計.TextBox3.Text = zbw0
        設計基本諸元設計.TextBox15.Text = aftn0
        設計基本諸元設計.基本諸元設計コントロール()
    End Sub
    ''' <summary>
    ''' Gear 2 version of 切り下げ歯形. It writes as_zau1 / czz0 into TextBox3, the shift into TextBox15
    ''' and the HomeDetailSettings2Form.TextBox6 value into TextBox10. Flags and captions go into
    ''' TextBox39/40 and TextBox38, 36, 43, 35 and 37.
    ''' </summary>
    Sub CalcUndercutToothFormB()

        ' Follows 切り下げ歯形 step for step, but its cases are gear 2 tooth counts around hh(4), each
        ' divided by czz0 before it reaches TextBox3. Each case is handed to
        ' ToothFlankAnalysisForm.ExportToothSurfaceData instead of 歯面１コントロール.
        Dim hm(60) As Double
        hm = ホーム.解析設定()
        Dim as_srcs As Double = hm(5)
        Dim as_srck As Double = hm(30)
        Dim as_srcir As Double = hm(33)
        Dim as_srcmethod As Double = hm(39)
        Dim as_srccc As Double = 3.14159265358979
        Dim as_srcab As Double = hm(36)
        Dim as_srcds As Double = hm(40)
        Dim as_srcdr As Double = hm(41)
        Dim as_srcz1 As Double = hm(2)
        Dim as_srczz1 As Double = hm(10)
        Dim as_srcz1i As Double = hm(15)
        Dim as_srcda1 As Double = hm(11)
        Dim as_srcdf1 As Double = hm(12)
        Dim as_srcbt1 As Double = hm(37)
        Dim as_srcttxt As Double = hm(25)
        ' Same numeric precondition as in 切り下げコントロール.
        Dim atm As Double = HomeDetailSettings2Form.TextBox3.Text
        Dim stm As Double = HomeDetailSettings2Form.TextBox2.Text
        Dim atmwx As Double = HomeDetailSettings2Form.TextBox4.Text
        Dim enfngrd As Double = HomeDetailSettings2Form.TextBox5.Text
        Dim gq(60) As Double
        gq = 設定歯車設定.歯車設定
        Dim as_k As Double = gq(1)
        Dim as_pitchr As Double = gq(11)
        Dim as_adden1 As Double = gq(12)
        Dim as_ded1 As Double = gq(13)
        Dim as_scrzd As Double = gq(14)
        Dim as_k1 As Double = gq(21)
        Dim as_ad As Double = gq(22)
        Dim as_ddn As Double = gq(23)
        Dim as_scrzx As Double = gq(24)
        Dim sq(60) As Double
        sq = 設定表示設定.表示設定
        Dim as_display As Integer = sq(48)
        Dim cnt1 As Integer = sq(1)
        Dim as_lop2 As Integer = sq(2)
        Dim as_lop3 As Integer = sq(3)
        Dim as_scrw As Double = sq(4)
        Dim as_zxw As Integer = sq(5)
        Dim as_dz As Double = sq(6)
        Dim as_scrz As Double = sq(7)
        Dim as_scrz0 As Double = sq(8)
        Dim as_grz As Double = sq(9)
        Dim as_finez As Double = sq(10)
        Dim as_trimflag As Integer = sq(11)
        Dim as_trimcol1 As Double = sq(12)
        Dim as_trimcol2 As Double = sq(13)
        Dim as_display1 As Double = sq(49)
        Dim lop1 As Integer = sq(14)
        Dim as_waxck As Integer = sq(15)
        Dim as_maxangf11 As Double = sq(16)
        Dim as_maxangf12 As Double = sq(17)
        Dim as_awx As Double = sq(18)
        Dim as_awz As Double = sq(19)
        Dim as_awy As Double = sq(20)
        Dim as_sx As Double = sq(21)
        Dim as_jdd As Double = sq(22)
        Dim as_rw1 As Double = sq(23)
        Dim as_rw2 As Double = sq(24)
        Dim as_ymin As Double = sq(25)
        Dim as_ymax As Double = sq(26)
        Dim as_rgu1 As Double = sq(27)
        Dim as_rgu2 As Double = sq(28)
        Dim as_hgw1 As Double = sq(29)
        Dim as_hgw2 As Double = sq(30)
        Dim as_hgu1 As Double = sq(31)
        Dim as_hgu2 As Double = sq(32)
        Dim as_hxw1 As Double = sq(33)
        Dim as_hxw2 As Double = sq(34)
        Dim as_hxu1 As Double = sq(35)
        Dim as_hxu2 As Double = sq(36)
        Dim as_ggxw1 As Double = sq(37)
        Dim as_ggxw2 As Double = sq(38)
        Dim as_hxu21 As Double = sq(39)
        Dim as_ggxu1 As Double = sq(40)
        Dim as_ggxu2 As Double = sq(41)
        Dim as_czw1 As Double = sq(42)
        Dim as_czw2 As Double = sq(43)
        Dim as_czu1 As Double = sq(44)
        Dim as_czu2 As Double = sq(45)
        Dim as_snw1 As Double = sq(46)
        Dim as_snw2 As Double = sq(47)
        as_trimflag = as_lop2
        Dim md As Double = as_trimcol2
        Dim mdn As Double = as_display1
        Dim n3 As Double = as_waxck
        Dim as_d As Double = as_rw1
        Dim as_w As Double = as_rw2
        Dim as_c As Double = as_ymin
        Dim as_f As Double = as_ymax
        Dim hh(300) As Double
        hh = 設計諸元設計.諸元設計
        Dim th1w As Double = hh(11)
        Dim as_zbw0 As Double = hh(1)
        Dim as_zbw As Double = hh(3)
        Dim as_zaw1 As Double = as_zbw
        Dim as_zbu As Double = hh(4)
        ' as_zau1 starts at hh(4). Below, th1wk copies it as the centre of the cases, and zbw0k
        ' keeps gear 1's hh(3) for the final restore of TextBox3.
        Dim as_zau1 As Double = as_zbu
        Dim czz0 As Double = hh(12)
        Dim czw0 As Double = hh(13)
        Dim eiw As Double = hh(14)
        Dim szw0 As Double = hh(15)
        Dim aslfw As Double = hh(16)
        Dim apw0 As Double = hh(17)
        Dim rtw0 As Double = hh(18)
        Dim jd0 As Double = hh(19)
        Dim cotx As Double = hh(20)
        Dim pss0 As Double = hh(2)
        Dim ps5 As Double = hh(31)
        Dim ps7 As Double = hh(32)
        Dim ps9 As Double = hh(33)
        Dim ps11 As Double = hh(34)
        Dim ps13 As Double = hh(35)
        Dim ps15 As Double = hh(36)
        Dim pgw0 As Double = hh(37)
        Dim tsx0 As Double = hh(38)
        Dim hsk0 As Double = hh(41)
        Dim hsxk0 As Double = hh(42)
        Dim kw0 As Double = hh(43)
        Dim kkw0 As Double = hh(44)
        Dim jkw0 As Double = hh(45)
        Dim jew0 As Double = hh(46)
        Dim pgk0 As Double = hh(39)
        Dim tsk0 As Double = hh(40)
        Dim rgx0 As Double = hh(52)
        Dim rg0 As Double = hh(53)
        Dim rx0 As Double = hh(54)
        Dim ix0 As Double = hh(55)
        Dim tgxd0 As Double = hh(58)
        Dim tg0 As Double = hh(59)
        Dim by0 As Double = hh(60)
        Dim zba0 As Double = hh(61)
        Dim bxa0 As Double = hh(62)
        Dim bj0 As Double = hh(63)
        Dim bk0 As Double = hh(64)
        Dim bya0 As Double = hh(65)
        Dim bxya0 As Double = hh(66)
        Dim dby0 As Double = hh(67)
        Dim ps0 As Double = hh(68)
        Dim psq0 As Double = hh(69)
        Dim alfabt As Double = hh(73)
        Dim rsg1 As Double = hh(71)
        Dim rsg2 As Double = hh(72)
        Dim tsxdw As Double = hh(56)
        Dim tsxw As Double = hh(57)
        Dim spec77 As Double = hh(77)
        Dim spec78 As Double = hh(78)
        Dim spec79 As Double = hh(79)
        Dim spec80 As Double = hh(80)
        Dim spec81 As Double = hh(81)
        Dim spec82 As Double = hh(82)
        Dim spec83 As Double = hh(83)
        Dim spec84 As Double = hh(84)
        Dim spec85 As Double = hh(85)
        Dim spec86 As Double = hh(86)
        Dim spec87 As Double = hh(87)
        Dim spec88 As Double = hh(88)
        Dim spec89 As Double = hh(89)
        Dim spec90 As Double = hh(90)
        Dim spec91 As Double = hh(91)
        Dim spec92 As Double = hh(92)
        spec85 = hh(101)
        spec78 = hh(102)
        spec79 = hh(103)
        spec80 = hh(104)
        Dim spec105 As Double = hh(105)
        Dim spec106 As Double = hh(106)
        Dim spec107 As Double = hh(107)
        Dim spec108 As Double = hh(108)
        Dim spec109 As Double = hh(109)
        Dim spec110 As Double = hh(110)
        ps9 = hh(111)
        ps11 = hh(112)
        Dim spec113 As Double = hh(113)
        Dim spec115 As Double = hh(115)
        Dim spec116 As Double = hh(116)
        Dim spec117 As Double = hh(117)
        Dim spec118 As Double = hh(118)
        Dim spec119 As Double = hh(119)
        Dim spec120 As Double = hh(120)
        Dim spec121 As Double = hh(121)
        Dim spec122 As Double = hh(122)
        Dim spec123 As Double = hh(123)
        Dim spec124 As Double = hh(124)
        Dim spec125 As Double = hh(125)
        Dim spec126 As Double = hh(126)
        Dim spec127 As Double = hh(127)
        Dim spec128 As Double = hh(128)
        Dim spec129 As Double = hh(129)
        Dim spec130 As Double = hh(130)
        Dim spec131 As Double = hh(131)
        Dim spec132 As Double = hh(132)
        Dim spec133 As Double = hh(123)
        Dim spec134 As Double = hh(134)
        Dim spec135 As Double = hh(135)
        Dim spec136 As Double = hh(136)
        Dim spec137 As Double = hh(137)
        Dim spec138 As Double = hh(138)
        Dim spec139 As Double = hh(139)
        Dim spec140 As Double = hh(140)
        Dim spec141 As Double = hh(141)
        Dim spec142 As Double = hh(142)
        Dim spec143 As Double = hh(143)
        Dim spec144 As Double = hh(144)
        spec133 = hh(145)
        spec134 = hh(146)
        spec135 = hh(147)
        Dim spec148 As Double = hh(148)
        Dim spec149 As Double = hh(149)
        spec144 = hh(150)
        spec131 = hh(151)
        spec132 = hh(152)
        spec140 = hh(153)
        Dim spec154 As Double = hh(154)
        Dim spec155 As Double = hh(155)
        spec155 = hh(156)
        spec140 = hh(157)
        spec135 = hh(158)
        spec135 = hh(159)
        spec148 = hh(160)
        spec140 = hh(161)
        spec154 = hh(162)
        Dim spec204 As Double = hh(204)
        Dim spec205 As Double = hh(205)
        Dim spec206 As Double = hh(206)
        spec89 = hh(207)
        spec82 = hh(208)
        spec83 = hh(209)
        spec84 = hh(210)
        Dim spec211 As Double = hh(211)
        Dim spec212 As Double = hh(212)
        Dim spec213 As Double = hh(213)
        Dim spec214 As Double = hh(214)
        Dim spec215 As Double = hh(215)
        Dim spec216 As Double = hh(216)
        ps13 = hh(217)
        ps15 = hh(218)
        Dim spec219 As Double = hh(219)
        Dim spec220 As Double = hh(220)
        Dim spec221 As Double = hh(221)
        Dim spec222 As Double = hh(222)
        Dim spec223 As Double = hh(223)
        Dim spec224 As Double = hh(224)
        Dim spec225 As Double = hh(225)
        Dim spec226 As Double = hh(226)
        Dim spec227 As Double = hh(227)
        Dim spec228 As Double = hh(228)
        Dim spec229 As Double = hh(229)
        Dim spec230 As Double = hh(230)
        Dim spec231 As Double = hh(231)
        Dim spec232 As Double = hh(232)
        Dim spec233 As Double = hh(233)
        Dim spec234 As Double = hh(234)
        Dim spec235 As Double = hh(235)
        Dim spec236 As Double = hh(236)
        Dim spec237 As Double = hh(237)
        Dim spec238 As Double = hh(238)
        Dim spec239 As Double = hh(239)
        Dim spec240 As Double = hh(240)
        Dim spec241 As Double = hh(241)
        Dim spec242 As Double = hh(242)
        Dim spec243 As Double = hh(243)
        Dim spec244 As Double = hh(244)
        Dim spec245 As Double = hh(245)
        Dim spec246 As Double = hh(246)
        Dim spec247 As Double = hh(247)
        Dim spec248 As Double = hh(248)
        Dim spec249 As Double = hh(249)
        Dim spec250 As Double = hh(250)
        spec239 = hh(251)
        spec240 = hh(252)
        spec241 = hh(253)
        Dim spec254 As Double = hh(254)
        Dim spec255 As Double = hh(255)
        spec250 = hh(256)
        spec237 = hh(257)
        spec238 = hh(258)
        spec246 = hh(259)
        Dim spec260 As Double = hh(260)
        Dim spec261 As Double = hh(261)
        spec261 = hh(262)
        spec246 = hh(263)
        spec241 = hh(264)
        spec241 = hh(265)
        spec254 = hh(266)
        spec246 = hh(267)
        spec260 = hh(268)
        Dim gm(45) As Double
        gm = 設計各種.歯面諸元
        Dim as_difinax As Double = gm(1)
        Dim as_difinaz As Double = gm(2)
        Dim as_difinac As Double = gm(3)
        Dim as_difinam As Double = gm(4)
        Dim as_difinabs As Double = gm(5)
        Dim as_difinarr As Double = gm(6)
        Dim as_difinau As Double = gm(7)
        Dim as_difinaj As Double = gm(8)
        Dim gmn(45) As Double
        ' gmn and sg are read by fixed slot, so ToothSurfaceSpecificationB must return at least 9
        ' elements and 変数範囲 at least 33. Both are fetched before anything is forced.
        gmn = 設計各種.ToothSurfaceSpecificationB
        Dim as_difinaxk As Double = gmn(1)
        Dim as_difinazk As Double = gmn(2)
        Dim as_difinack As Double = gmn(3)
        Dim as_difinamk As Double = gmn(4)
        Dim as_difinabsk As Double = gmn(5)
        Dim as_difinarrk As Double = gmn(6)
        Dim as_difinauk As Double = gmn(7)
        Dim as_difinajk As Double = gmn(8)
        Dim sg(45) As Double
        sg = 設計各種.変数範囲
        Dim as_difinaz1 As Double = sg(2)
        Dim as_difinaz2 As Double = sg(3)
        Dim as_difinac1 As Double = sg(4)
        Dim as_difinac2 As Double = sg(5)
        Dim as_difinatt1 As Double = sg(21)
        Dim as_difinatt2 As Double = sg(22)
        Dim as_difinajj As Double = sg(29)
        Dim as_difinal1 As Double = sg(30)
        Dim as_difinal2 As Double = sg(31)
        as_difinac = sg(32)
        Dim tj9 As Integer
        Dim tj8 As Integer
        Dim tj6 As Integer
        ' CheckBox33, 32 and 30 are saved as in the gear 1 tooth form. The snapshot is taken
        ' before CheckBox32 is forced on, and all three are written back at the end.
        If HomeDetailSettingsForm.CheckBox33.Checked = True Then
            tj9 = -1
        Else
            tj9 = 0
        End If
        If HomeDetailSettingsForm.CheckBox32.Checked = True Then
            tj8 = -1
        Else
            tj8 = 0
        End If
        If HomeDetailSettingsForm.CheckBox30.Checked = True Then
            tj6 = -1
        Else
            tj6 = 0
        End If
        ' The radio button codes are taken before RadioButton6 and RadioButton2 are forced, using
        ' the same values as 切り下げ歯形. The restore maps them back to the same buttons.
        If HomeDetailSettingsForm.RadioButton7.Checked = True Then
            as_srck = 1.0#
        ElseIf HomeDetailSettingsForm.RadioButton6.Checked = True Then
            as_srck = 2.0#
        ElseIf HomeDetailSettingsForm.RadioButton8.Checked = True Then
            as_srck = 4.0#
        End If
        If HomeDetailSettingsForm.RadioButton1.Checked = True Then
            as_srcir = 1.0#
        ElseIf HomeDetailSettingsForm.RadioButton2.Checked = True Then
            as_srcir = 3.0#
        ElseIf HomeDetailSettingsForm.RadioButton3.Checked = True Then
            as_srcir = 2.0#
        End If
        ' ps7 goes back into TextBox10 at the end. as_key rounds TextBox15 to a whole number, as
        ' in the gear 1 version.
        Dim ndf22 As Integer = ps7
        ' TextBox15 is converted to Integer here, so an empty or non-numeric box throws before
        ' ホーム.RadioButton5 and the other selections are forced. If it held 0.35 on entry, it ends
        ' showing 0, while the last recompute used hsxk0.
        Dim as_key As Integer = 設計基本諸元設計.TextBox15.Text
        Dim ndf1s As Integer = md
        ホーム.RadioButton5.Checked = True
        HomeDetailSettingsForm.CheckBox32.Checked = True
        HomeDetailSettingsForm.RadioButton6.Checked = True
        HomeDetailSettingsForm.RadioButton2.Checked = True
        Dim zbw0k As Double
        Dim th1wk As Double
        Dim zatw1 As Double
        Dim aftnw1 As Double
        Dim gdpn1 As Double
        Dim gdpn2 As Double
        Dim gstep As Double
        Dim aftn0 As Double
        Dim min0 As Double
        Dim max0 As Double
        Dim tmin As Double
        Dim tmax As Double
        Dim dt As Double
        Dim at1n As Double
        ' Mode 1 traced with hh(4) = 40 and czz0 = 2: one outer pass covers five shifts from -0.5
        ' to 0.5, and each case enters 20 in TextBox3. Mode 2 runs gear 2 counts 38 to 42 at shift
        ' 0, entering 19 to 21 in half steps.
        Select Case cnt1
            Case 1
                zbw0k = as_zaw1
                th1wk = as_zau1
                zatw1 = th1wk
                aftnw1 = th1wk
                gdpn1 = zatw1
                gdpn2 = aftnw1
                gstep = 1.0#
                aftn0 = hsxk0
                min0 = -0.5
                max0 = 0.5
                tmin = min0
                tmax = max0
                dt = 4.0#
                at1n = (tmax - tmin) / dt
            Case 2
                aftn0 = hsxk0
                min0 = 0.0#
                max0 = 0.0#
                gdpn1 = min0
                gdpn2 = max0
                gstep = 1.0#
                zbw0k = as_zaw1
                th1wk = as_zau1
                zatw1 = th1wk - 2.0#
                aftnw1 = th1wk + 2.0#
                tmin = zatw1
                tmax = aftnw1
                dt = 4.0#
                at1n = (tmax - tmin) / dt
        End Select
        Dim mm As Double
        If as_adden1 = -1 Then
            mm = 3.0#
        Else
            mm = 1.0#
        End If
        ' n starts at 0 on every call, so the case count starts again from 1.
        Dim n As Double
        Dim zatk1 As Double
        Dim aftnk1 As Double
        Dim zatk2 As Double
        Dim ast1a As Double
        ' As in 切り下げ歯形 the outer loop runs once, so the inner loop holds all five cases. Any Exit
        ' For below ends them, and the restore after the loops still runs.
        For gms As Double = gdpn1 To gdpn2 Step gstep
            For gmx As Double = tmin To tmax Step at1n
                Select Case cnt1
                    Case 1
                        zatk1 = gms
                        aftnk1 = gmx
                    Case 2
                        aftnk1 = gms
                        zatk1 = gmx
                End Select
                as_zau1 = zatk1
                zatk2 = aftnk1
                図解析図.TextBox39.Text = 0
                ' The design case is matched on gear 2's own tooth count, before the division by
                ' czz0.
                If as_zau1 = th1wk And zatk2 = 0.0# Then
                Else
                    図解析図.TextBox39.Text = 1
                End If
                ' n numbers the cases into TextBox40, and TextBox39 flags every case except the
                ' design one. These are the gear 2 counterparts of TextBox20 and TextBox21.
                n = n + 1
                図解析図.TextBox40.Text = n
                ' The division comes after the flag test. With czz0 = 3 and as_zau1 = 40 the entry
                ' is 40 / 3, about 13.33, so TextBox3 can receive a fraction even in mode 1, where
                ' the gear 2 count is whole.
                as_zaw1 = as_zau1 / czz0
                設計基本諸元設計.TextBox3.Text = as_zaw1
                Dim gg(30) As Double
                設計基本諸元設計.基本諸元設計コントロール()
                ' Only TextBox4 to TextBox8 are tested here, as in 切り下げ歯形; TextBox19 and
                ' TextBox15, which the gear 2 sweep checks, are not tested.
                If 設計基本諸元設計.TextBox4.Text = "" Then
                    Exit For
                End If
                If 設計基本諸元設計.TextBox5.Text = "" Then
                    Exit For
                End If
                If 設計基本諸元設計.TextBox6.Text = "" Then
                    Exit For
                End If
                If 設計基本諸元設計.TextBox7.Text = "" Then
                    Exit For
                End If
                If 設計基本諸元設計.TextBox8.Text = "" Then
                    Exit For
                End If
                ' This is the counterpart of TextBox7 into TextBox11 in the gear 1 version.
                ast1a = HomeDetailSettings2Form.TextBox6.Text
                設計基本諸元設計.TextBox10.Text = ast1a
                設計基本諸元設計.TextBox15.Text = zatk2
                Dim wa(45) As Object
                ' ExportToothSurfaceData runs with TextBox3, TextBox10 and TextBox15 set for this
                ' case. TextBox10 got TextBox6's text through the Double ast1a, so a typed 20.0
                ' arrives as 20. A non-numeric TextBox6 throws before the call is reached.
                ToothFlankAnalysisForm.ExportToothSurfaceData()
                図解析図.TextBox34.Visible = True
                図解析図.TextBox31.Visible = True
                図解析図.TextBox44.Visible = True
                図解析図.TextBox33.Visible = True
                図解析図.TextBox32.Visible = True
                図解析図.TextBox38.Visible = True
                図解析図.TextBox36.Visible = True
                図解析図.TextBox43.Visible = True
                図解析図.TextBox35.Visible = True
                図解析図.TextBox37.Visible = True
                ' Same mapping as in 切り下げ歯形, into the gear 2 caption boxes.
                If 0.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox38.Text = zatk2
                End If
                ' In mode 2 zatk2 and min0 are both 0, so this test and the three below never
                ' match and TextBox38 alone is written. TextBox36, 43, 35 and 37 are shown with
                ' their earlier text.
                If 1.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox36.Text = zatk2
                End If
                If 2.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox43.Text = zatk2
                End If
                If 3.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox35.Text = zatk2
                End If
                If 4.0# = (zatk2 - min0) / at1n Then
                    図解析図.TextBox37.Text = zatk2
                End If
            Next
        Next
        設計基本諸元設計.TextBox3.Text = zbw0k
        設計基本諸元設計.TextBox15.Text = aftn0
        設計基本諸元設計.基本諸元設計コントロール()
        ホーム.RadioButton8.Checked = True
        ' By here TextBox3 holds zbw0k and TextBox15 holds hsxk0, the design form has been
        ' recomputed, and ホーム is on RadioButton8. The checkbox states are now put back from the
        ' snapshot.
        If tj9 = -1 Then
            HomeDetailSettingsForm.CheckBox33.Checked = True
        Else
            HomeDetailSettingsForm.CheckBox33.Checked = False
        End If
        If tj8 = -1 Then
            HomeDetailSettingsForm.CheckBox32.Checked = True
        Else
            HomeDetailSettingsForm.CheckBox32.Checked = False
        End If
        If tj6 = -1 Then
            HomeDetailSettingsForm.CheckBox30.Checked = True
        Else
            HomeDetailSettingsForm.CheckBox30.Checked = False
        End If
        If as_srck = 1.0# Then
            HomeDetailSettingsForm.RadioButton7.Checked = True
        ElseIf as_srck = 2.0# Then
            HomeDetailSettingsForm.RadioButton6.Checked = True
        ElseIf as_srck = 4.0# Then
            HomeDetailSettingsForm.RadioButton8.Checked = True
        End If
        If as_srcir = 1.0# Then
            HomeDetailSettingsForm.RadioButton1.Checked = True
        ElseIf as_srcir = 3.0# Then
            HomeDetailSettingsForm.RadioButton2.Checked = True
        ElseIf as_srcir = 2.0# Then
            HomeDetailSettingsForm.RadioButton3.Checked = True
        End If
        設計基本諸元設計.TextBox10.Text = ndf22
        設計基本諸元設計.TextBox15.Text = as_key
        設定表示設定.TextBox12.Text = ndf1s
        図特性図.BringToFront()
    End Sub
End Class
