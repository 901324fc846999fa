' A settings form whose values feed the 図解析図 form and a numeric array. ButtonA1 and Button4 copy a
' scale factor and a two-way choice straight into 図解析図's controls. 表示設定 gathers radio-button
' states and text-box numbers from this form and from ホーム into one Double array. Every member
' reaches its controls through the shared Instance property rather than Me, so all of them act on
' the single cached form. Instance creates that form, makes it a child of MDIParent1 and shows it,
' then reuses it until it is disposed. Button6 and Button11 only bring ホーム or 設定取説 forward.
Partial Public Class 設定表示設定
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton

#Region "Singleton instance of the form"
    ''' <summary>
    ''' Cached form behind Instance; it is Nothing before first use and is replaced once the cached
    ''' form has been disposed.
    ''' </summary>
    Private Shared _instance As 設定表示設定
    ''' <summary>
    ''' Show runs only when a new form is built, so later reads return the existing form without
    ''' raising it; callers that need it in front call Show or BringToFront themselves.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 設定表示設定
        Get
            ' OrElse short-circuits, so IsDisposed is never read on Nothing; a closed and disposed
            ' form therefore triggers a fresh instance on the next access.
            If _instance Is Nothing OrElse _instance.IsDisposed = True Then
                ' The My.Forms default instance is used, so _instance and My.Forms.設定表示設定 name the
                ' same object, and direct uses of the default instance see the same controls.
                _instance = My.Forms.設定表示設定
                ' MdiParent is set before Show so the form opens as a child inside MDIParent1
                ' rather than as a separate window.
                _instance.MdiParent = MDIParent1
                Dim ver As Single = 24     '　仮置き
                ' The title gets " 24" appended.
                _instance.Text = "設定表示設定" & " " & ver
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Adjusts the form from MDIParent1's mode buttons with three independent If blocks, each
    ''' checked in turn. RadioButton8 and RadioButton7 both hide and disable Panel24, Panel26 and
    ''' Panel28. RadioButton9 blanks three labels.
    ''' </summary>
    Private Sub 設定表示設定_Load(sender As Object, e As EventArgs)
        If MDIParent1.RadioButton8.Checked = True Then
            Instance.Panel24.Enabled = False
            Instance.Panel24.Visible = False
            Instance.Panel26.Enabled = False
            Instance.Panel26.Visible = False
            Instance.Panel28.Enabled = False
            Instance.Panel28.Visible = False
            ' RadioButton36 is the preset that ButtonA1_Click turns into a factor of 2, so with
            ' the panels hidden the scale defaults to 2.
            Instance.RadioButton36.Checked = True

        End If
        If MDIParent1.RadioButton7.Checked = True Then
            Instance.Panel24.Enabled = False
            Instance.Panel24.Visible = False
            Instance.Panel26.Enabled = False
            Instance.Panel26.Visible = False
            Instance.Panel28.Enabled = False
            Instance.Panel28.Visible = False

        End If
        If MDIParent1.RadioButton9.Checked = True Then
            Instance.Label64.Text = ""
            Instance.Label54.Text = ""
            Instance.Label55.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Show has no further effect on a form that is already visible; BringToFront is what raises
    ''' ホーム above the other MDI children.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' The tab is switched after Show, so the help form always opens on TabPage2 whatever tab it
    ''' last displayed.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        設定取説.Instance.Show()
        設定取説.Instance.BringToFront()
        設定取説.Instance.TabControl1.SelectedTab = 設定取説.Instance.TabPage2

    End Sub

    '倍率設定1
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click
        ' A1 to A3 are declared without a type and so are Object. TryParse hands a Double back
        ' into A1, and the preset branch stores plain integers.
        Dim A1, A2, A3
        ' RadioButton35 selects a typed-in factor validated against 0.1 to 100. Otherwise the
        ' checked preset button supplies a fixed factor.
        If Instance.RadioButton35.Checked = True Then
            A2 = 0.1
            A3 = 100
            Dim s = Instance.TextBox1.Text
            ' The success branch is empty on purpose. Only failure acts: it clears the box, shows
            ' a caution and leaves, so nothing reaches 図解析図. For example, "abc" stops here, while
            ' "2.5" continues to the range test.
            If Double.TryParse(s, A1) Then
            Else
                Instance.TextBox1.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "倍率を半角の数値で入力してください．"
                Exit Sub
            End If
            ' Both bounds are inclusive. 0.05 is rejected here, 100 passes the upper test, and
            ' 100.5 is rejected there. A rejected value clears TextBox1 and leaves 図解析図 unchanged.
            If (A1 < A2) Then
                Instance.Show()     '　表示設定画面の前面化．
                Instance.TextBox1.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "有効範囲内の倍率を入力してください．"
            Else
                ' Only a value in 0.1 to 100 gets past this test. It is then written into seven
                ' 図解析図 text boxes so they all hold the same factor.
                If (A3 < A1) Then
                    Instance.Show()     '　表示設定画面の前面化．
                    Instance.TextBox1.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "有効範囲内の倍率を入力してください．"
                Else
                    図解析図.Instance.TextBox1.Text = A1
                    図解析図.Instance.TextBox3.Text = A1
                    図解析図.Instance.TextBox5.Text = A1
                    図解析図.Instance.TextBox7.Text = A1
                    図解析図.Instance.TextBox9.Text = A1
                    図解析図.Instance.TextBox18.Text = A1
                    図解析図.Instance.TextBox41.Text = A1
                End If
            End If
        Else
            ' Separate Ifs rather than ElseIf, so if several presets were checked the last match
            ' would win. The mapping is 37→1, 36→2, 38→5, 39→10. If none is checked, A1 stays
            ' Nothing and is written as-is.
            If Instance.RadioButton37.Checked = True Then
                A1 = 1
            End If
            If Instance.RadioButton36.Checked = True Then
                A1 = 2
            End If
            If Instance.RadioButton38.Checked = True Then
                A1 = 5
            End If
            If Instance.RadioButton39.Checked = True Then
                A1 = 10
            End If
            図解析図.Instance.TextBox1.Text = A1
            図解析図.Instance.TextBox3.Text = A1
            図解析図.Instance.TextBox5.Text = A1
            図解析図.Instance.TextBox7.Text = A1
            図解析図.Instance.TextBox9.Text = A1
            図解析図.Instance.TextBox18.Text = A1
            図解析図.Instance.TextBox41.Text = A1
        End If
    End Sub

    ''' <summary>
    ''' Collapses the RadioButton48/47 pair into A1 = 1 or 0. Anything other than RadioButton48
    ''' being checked, including neither, counts as 0.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim A1
        If Instance.RadioButton48.Checked = True Then
            A1 = 1
        Else
            A1 = 0
        End If
        ' The same flag picks one button of each of six pairs on 図解析図. A flag of 1 selects 1, 6,
        ' 4, 8, 10 and 12; a flag of 0 selects 2, 5, 3, 7, 9 and 11.
        If A1 = 1 Then
            図解析図.Instance.RadioButton1.Checked = True
        Else
            図解析図.Instance.RadioButton2.Checked = True
        End If
        If A1 = 1 Then
            図解析図.Instance.RadioButton6.Checked = True
        Else
            図解析図.Instance.RadioButton5.Checked = True
        End If
        If A1 = 1 Then
            図解析図.Instance.RadioButton4.Checked = True
        Else
            図解析図.Instance.RadioButton3.Checked = True
        End If
        If A1 = 1 Then
            図解析図.Instance.RadioButton8.Checked = True
        Else
            図解析図.Instance.RadioButton7.Checked = True
        End If
        If A1 = 1 Then
            図解析図.Instance.RadioButton10.Checked = True
        Else
            図解析図.Instance.RadioButton9.Checked = True
        End If
        If A1 = 1 Then
            図解析図.Instance.RadioButton12.Checked = True
        Else
            図解析図.Instance.RadioButton11.Checked = True
        End If
    End Sub

    '　表示設定
    Public Function 表示設定() As Double()
        ' Builds the settings array. Radio groups become small integer codes, and text boxes are
        ' converted to Double by implicit string conversion. An empty or non-numeric box throws
        ' InvalidCastException and no array is returned. With As Double at the end of a Dim list,
        ' every name on that line is Double.
        Dim A1, A2, A3, A4, A5, A6, A7, A8, A9, A10, A11, A12, A13, A14 As Double
        ' These codes start at 0, so a group with no checked button contributes 0 to its slot. For
        ' example, if none of RadioButton41, 42, 34 and 40 is checked, SA(48) is 0.
        Dim A_1, A_2, A_4, A_7 As Integer
        Dim B3, B5, B6, B7, B8, B9, B10, B11, B12, B13, B14, B16, B17, B18 As Double

        If Instance.RadioButton41.Checked = True Then
            A_1 = 1
        ElseIf Instance.RadioButton42.Checked = True Then
            A_1 = 2
        ElseIf Instance.RadioButton34.Checked = True Then
            A_1 = 3
        ElseIf Instance.RadioButton40.Checked = True Then
            A_1 = 4
        End If
        If Instance.RadioButton50.Checked = True Then
            A_2 = 1
        ElseIf Instance.RadioButton44.Checked = True Then
            A_2 = 2
        End If

        ' This code is a sign taken from ホーム: RadioButton18 gives +1 and RadioButton17 gives -1.
        ' It lands in SA(2).
        If ホーム.Instance.RadioButton18.Checked = True Then
            A_4 = 1
        ElseIf ホーム.Instance.RadioButton17.Checked = True Then
            A_4 = -1
        End If

        If ホーム.Instance.RadioButton49.Checked = True Then
            A_7 = 1
        ElseIf ホーム.Instance.RadioButton48.Checked = True Then
            A_7 = 2
        End If

        ' TextBox1 is the same box ButtonA1_Click validates, but no range check is made here, so
        ' any numeric text is accepted.
        B5 = Instance.TextBox1.Text         '　図面倍率
        Dim A_3 As Integer
        If Instance.RadioButton48.Checked = True Then
            A_3 = 1
        ElseIf Instance.RadioButton47.Checked = True Then
            A_3 = 2
        End If

        B10 = Instance.TextBox7.Text
        B11 = Instance.TextBox6.Text

        B6 = Instance.TextBox9.Text
        B8 = Instance.TextBox8.Text
        B7 = Instance.TextBox13.Text
        Dim A_5 As Integer
        If Instance.RadioButton19.Checked = True Then
            A_5 = 1
        ElseIf Instance.RadioButton18.Checked = True Then
            A_5 = 2
        ElseIf Instance.RadioButton16.Checked = True Then
            A_5 = 4
        End If
        B14 = Instance.TextBox14.Text
        Dim A15, A16, A17 As Double
        Dim Pai As Double
        Pai = 3.14159265358979
        ' Degrees are turned into radians with the sign flipped. For example, "90" in TextBox12
        ' gives -3.14159265358979 * 90 / 180 ≈ -1.5708 in SA(13). TextBox11 goes through the same
        ' formula into SA(49).
        B17 = -Pai * Instance.TextBox12.Text / 180
        B16 = -Pai * Instance.TextBox11.Text / 180
        Dim A_6 As Integer
        If Instance.RadioButton14.Checked = True Then
            A_6 = 1
        ElseIf Instance.RadioButton12.Checked = True Then
            A_6 = 2
        ElseIf Instance.RadioButton10.Checked = True Then
            A_6 = 3
        ElseIf Instance.RadioButton22.Checked = True Then
            A_6 = 4
        End If

        Dim A_8 As Integer
        ' The first checked button in this order fixes a code from 1 to 7 for SA(15). ElseIf makes
        ' earlier buttons take precedence.
        If Instance.RadioButton26.Checked = True Then
            A_8 = 1
        ElseIf Instance.RadioButton25.Checked = True Then
            A_8 = 2
        ElseIf Instance.RadioButton27.Checked = True Then
            A_8 = 3
        ElseIf Instance.RadioButton24.Checked = True Then
            A_8 = 4
        ElseIf Instance.RadioButton30.Checked = True Then
            A_8 = 5
        ElseIf Instance.RadioButton29.Checked = True Then
            A_8 = 6
        ElseIf Instance.RadioButton31.Checked = True Then
            A_8 = 7
        End If

        B12 = Instance.TextBox36.Text
        B13 = Instance.TextBox40.Text

        B3 = Instance.TextBox39.Text
        B9 = Instance.TextBox38.Text
        B18 = Instance.TextBox37.Text
        Dim xxxx As Double
        xxxx = Instance.TextBox41.Text
        Dim XX As Double
        XX = Instance.TextBox42.Text
        Dim zz As Double
        zz = Instance.TextBox43.Text
        Dim WW As Double
        Dim GG As Double
        Dim BB As Double
        Dim FF As Double
        Dim MM As Double
        Dim OO As Double
        Dim KK As Double
        Dim LL As Double
        WW = B12
        GG = B13
        MM = B3
        BB = B9
        FF = B18
        OO = xxxx
        KK = XX
        LL = zz

        A1 = Instance.TextBox2.Text
        A2 = Instance.TextBox3.Text
        A3 = Instance.TextBox5.Text
        A4 = Instance.TextBox4.Text
        A5 = Instance.TextBox17.Text
        A6 = Instance.TextBox24.Text
        A7 = Instance.TextBox31.Text
        A8 = Instance.TextBox18.Text
        A9 = Instance.TextBox28.Text
        A10 = Instance.TextBox35.Text
        A11 = Instance.TextBox16.Text
        A12 = Instance.TextBox27.Text
        A13 = Instance.TextBox34.Text
        A14 = Instance.TextBox15.Text
        A15 = Instance.TextBox26.Text
        A16 = Instance.TextBox33.Text
        A17 = Instance.TextBox19.Text
        Dim a18 As Double = Instance.TextBox25.Text
        Dim a19 As Double = Instance.TextBox32.Text
        Dim a20 As Double = Instance.TextBox20.Text
        Dim a21 As Double = Instance.TextBox23.Text
        Dim a22 As Double = Instance.TextBox30.Text
        Dim a_1_2 As Double = Instance.TextBox21.Text
        Dim a_2_3 As Double = Instance.TextBox22.Text
        Dim a_3_1 As Double = Instance.TextBox29.Text

        ' SA(60) has 61 elements, indices 0 to 60. Slots 1 to 50 are filled and slot 0 and slots
        ' 51 to 60 keep 0. The array holds no names, so each slot's position is the only link to
        ' its source control. Moving an assignment changes what that index means to anything
        ' reading it.
        Dim SA(60) As Double


        ' The first value goes to slot 48, and later additions use 49 and 50 (SA(49) from
        ' TextBox11, SA(50) from TextBox43). Slots 1 to 47 keep the order in which the values are
        ' read above.
        SA(48) = A_1
        SA(1) = A_2
        SA(2) = A_4
        SA(3) = A_7
        SA(4) = B5        '  図面倍率
        SA(5) = A_3
        SA(6) = B10
        SA(7) = B11
        SA(8) = B6
        SA(9) = B8
        SA(10) = B7
        SA(11) = A_5
        SA(12) = B14
        SA(13) = B17
        SA(49) = B16
        SA(14) = A_6
        SA(15) = A_8
        SA(16) = B12
        SA(17) = B13
        SA(18) = B3
        SA(19) = B9
        SA(20) = B18
        SA(21) = xxxx
        SA(22) = XX
        SA(50) = zz
        SA(23) = A1
        SA(24) = A2
        SA(25) = A3
        SA(26) = A4
        SA(27) = A5
        SA(28) = A6
        SA(29) = A7
        SA(30) = A8
        SA(31) = A9
        SA(32) = A10
        SA(33) = A11
        SA(34) = A12
        SA(35) = A13
        SA(36) = A14
        SA(37) = A15
        SA(38) = A16
        SA(39) = A17
        SA(40) = a18
        SA(41) = a19
        SA(42) = a20
        SA(43) = a21
        SA(44) = a22
        SA(45) = a_1_2
        SA(46) = a_2_3
        SA(47) = a_3_1
        Return SA
    End Function

    Private Sub Label285_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Panel40_Paint(sender As Object, e As PaintEventArgs) Handles Panel40.Paint

    End Sub

    Private Sub Panel9_Paint(sender As Object, e As PaintEventArgs) Handles Panel9.Paint

    End Sub

    Private Sub Panel28_Paint(sender As Object, e As PaintEventArgs) Handles Panel28.Paint
    End Sub
End Class
