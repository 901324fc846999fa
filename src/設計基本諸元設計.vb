' A single MDI child form for basic gear dimension design. Its buttons read numbers from text
' boxes and write derived values back into other boxes: a tooth count, a rotation ratio,
' complementary angles, an arccosine angle and an overlap value for two angles. When an input
' fails to parse, the handler empties that box, shows a message on 各種コーション表示 and stops. Every
' handler reaches its controls through the shared Instance property, which creates or recreates
' the form on demand. Other buttons open sibling forms, swap or reset pairs of values, and save,
' print, preview or copy the text in TextBox77, with StrPrint carrying the unprinted remainder
' between PrintPage calls.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the text still waiting to be printed. Each PrintPage call removes the part that fits
    ''' on one page, and the last page restores the full TextBox77 text.
    ''' </summary>
    Dim StrPrint As String

    ''' <summary>
    ''' Page settings that Button74 assigns to PrintDocument1 before the preview; Button16 does not
    ''' assign them itself.
    ''' </summary>
    Dim PageSetting As New System.Drawing.Printing.PageSettings

    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label170 As System.Windows.Forms.Label

#Region "プロパティ"

    ''' <summary>
    ''' Cached form, replaced when it is Nothing or disposed, so reopening through Instance after
    ''' the form was closed yields a fresh form.
    ''' </summary>
    Private Shared _instance As 設計基本諸元設計
    Public Shared ReadOnly Property Instance() As 設計基本諸元設計
        Get
            ' The form is stored and given its MDI parent before Show, because Show raises Load,
            ' whose handler reads Instance again; since _instance is already set, that nested read
            ' returns this same form instead of building another.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.設計基本諸元設計
                _instance.MdiParent = MDIParent1
                ' The fixed number 19 only appears in the window caption after the form name.
                Dim ver As Single = 19
                _instance.Text = "設計基本諸元設計 " & ver
                _instance.Show()
            End If

            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' 実行ファイルのフォルダのパスを返す。引数0個。戻り値String。
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim p As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly
        ' When there is no entry assembly an empty string is returned, so callers end up with a
        ' path that begins with a backslash.
        If p Is Nothing Then
            Return ""
        Else
            Return System.IO.Path.GetDirectoryName(p.Location)
        End If
    End Function

#End Region
    ''' <summary>
    ''' Adapts the form to the mode chosen on MDIParent1. Both modes hide and disable Button5 and
    ''' fill TextBox11 and TextBox10, with 12 for RadioButton8 and 6 for RadioButton7. If neither is
    ''' checked, the designer values stay; if both were checked, the RadioButton7 block runs last
    ''' and its values win.
    ''' </summary>
    Private Sub 設計基本諸元設計_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If MDIParent1.RadioButton8.Checked Then
            Instance.Button5.Enabled = False
            Instance.Button5.Visible = False

            ' The integer is turned into the text "12" by VB's implicit conversion.
            Instance.TextBox11.Text = 12
            Instance.TextBox10.Text = 12
        End If


        If MDIParent1.RadioButton7.Checked Then
            Instance.Button5.Enabled = False
            Instance.Button5.Visible = False

            Instance.TextBox11.Text = 6
            Instance.TextBox10.Text = 6
            Instance.Label95.Text = " ５．確定"
        End If

    End Sub

    ''' <summary>
    ''' Buttons 6, 43, 31, 104 and 105 all do the same thing: they only show the ホーム form and bring
    ''' it to the front.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click, Button105.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens 設計取説 directly on its TabPage3.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        設計取説.Instance.Show()
        設計取説.Instance.BringToFront()
        設計取説.Instance.TabControl1.SelectedTab = 設計取説.Instance.TabPage3

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        設計各種.Instance.Show()
        設計各種.Instance.BringToFront()
        ' After showing 設計各種, runs its 各種設計コントロール; Button5 does exactly the same.
        Call 設計各種.Instance.各種設計コントロール()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        設計各種.Instance.Show()
        設計各種.Instance.BringToFront()

        ' Button7 first runs 主要諸元コントロール on the 設計諸元設計 form and then 各種設計コントロール.
        Call 設計諸元設計.Instance.主要諸元コントロール()
        Call 設計各種.Instance.各種設計コントロール()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        設計各種.Instance.Show()
        設計各種.Instance.BringToFront()

        Call 設計各種.Instance.各種設計コントロール()

    End Sub


    ''' <summary>
    ''' Gear 2 tooth count = tooth count 1 × rotation ratio; for example, 20 teeth and ratio 1.5
    ''' give 30. Nothing is written unless both inputs pass TryParse.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        '歯車２歯数計算

        Dim txtcheck1 As Object
        Dim DL1 As Double
        txtcheck1 = Instance.TextBox3.Text

        If Double.TryParse(txtcheck1, DL1) = True Then

        Else
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim txtcheck2 As Object
        Dim DL2 As Double
        txtcheck2 = Instance.TextBox5.Text

        If Double.TryParse(txtcheck2, DL2) = True Then

        Else
            Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "回転比を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim A As Double
        A = DL2 * DL1

        ' The Double becomes text through implicit conversion, so 30.0 is shown as "30".
        Instance.TextBox19.Text = A

    End Sub

    ''' <summary>
    ''' Inverse of Button11: ratio = gear 2 teeth / teeth 1, e.g. 30 / 20 = 1.5. A zero tooth count
    ''' still passes TryParse, and Double division then yields Infinity (or NaN for 0/0) rather than
    ''' an exception.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        '回転比計算

        Dim txtcheck1 As Object
        Dim DL1 As Double
        txtcheck1 = Instance.TextBox3.Text

        If Double.TryParse(txtcheck1, DL1) = True Then

        Else
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim txtcheck2 As Object
        Dim DL2 As Double
        txtcheck2 = Instance.TextBox19.Text

        If Double.TryParse(txtcheck2, DL2) = True Then

        Else
            Instance.TextBox19.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２歯数を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim A As Double
        A = DL2 / DL1

        Instance.TextBox5.Text = A

    End Sub

    ''' <summary>
    ''' Writes the complement 90 − TextBox6, rounded to three decimals, into TextBox20; Button10
    ''' does the same in the opposite direction, so the two boxes can be kept complementary.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'ＺをXに計算

        Dim txtcheck1 As Object
        Dim DL1 As Double
        txtcheck1 = Instance.TextBox6.Text
        If Double.TryParse(txtcheck1, DL1) = True Then

        Else
            Instance.TextBox6.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "設計基準面の傾きを半角の数値で入力してください．"
            Exit Sub
        End If

        Dim A As Double
        Dim B As Double
        Dim C As Double

        A = 90 - DL1
        B = 1000
        A *= B
        ' Rounds by scaling by 1000, flooring with Int and adding 1 only when the remainder is
        ' strictly above 0.5. Example: 30.12345 gives 59.87655, scaled to 59876.55, floored to
        ' 59876, remainder 0.55, result 59.877. An exact remainder of 0.5 rounds down.
        C = Int(A)
        If A - C > 0.5 Then
            C += 1
        End If
        A = C / B

        Instance.TextBox20.Text = A


    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'ＸをＺに計算

        Dim txtcheck1 As Object
        Dim DL1 As Double
        txtcheck1 = Instance.TextBox20.Text
        If Double.TryParse(txtcheck1, DL1) = True Then

        Else
            Instance.TextBox20.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "進み角を半角の数値で入力してください．"
            Exit Sub
        End If


        Dim C As Double

        Dim A As Double
        Dim B As Double
        ' Same 90 − value and three-decimal rounding as Button12, reading TextBox20 and writing
        ' TextBox6.
        A = 90 - DL1
        B = 1000
        A *= B
        C = Int(A)
        If A - C > 0.5 Then
            C += 1
        End If
        A = C / B

        Instance.TextBox6.Text = A

    End Sub


    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        '重なり率計算

        '【入力】
        'モジュールＸ　外端　　：Xto
        '外端の重なり率　　　　：Cto
        'モジュールＸ　平均　　：x
        '進み角Ｘ              ：ZX

        '【出力】
        '重なり率Ｘ ：Cx

        Dim Xto As Double   'モジュールＸ　外端
        Dim R As Double
        Dim zo As Double    '歯数
        Dim Zi As Double
        Dim Cx As Double    '重なり率
        Dim x As Double     'モジュールＸ　平均
        Dim rRad As Double
        Dim Xti As Double   'モジュールＸ　内端
        Dim Cti As Double   '内端の重なり率
        Dim r2 As Double
        Dim Cto As Double   '外端の重なり率
        Dim ZX As Double    '進み角Ｘ
        Dim ZX1 As Double
        Dim Bx As Double    '設計基準円の底面半径
        Dim iPI As Double   '円周率πの定義

        Dim i As Double '０回目の場合ZX1，２回目の場合ZX2

        iPI = 3.14159265358979

        ' Xto, Cto, x and Cx are converted implicitly instead of with TryParse. A non-numeric
        ' entry in a ticked box therefore throws InvalidCastException rather than showing the
        ' caution form, and an unticked box leaves its value at 0.
        If Instance.CheckBox1.Checked = True Then Xto = Instance.TextBox4.Text
        If Not Double.TryParse(Instance.TextBox1.Text, R) Then
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "軸角を半角の数値で入力してください．"
            Exit Sub
        End If
        r2 = R - 0.0000001                     'インボリュ－タン０にならないように
        rRad = iPI / 180 * r2

        If Instance.CheckBox2.Checked = True Then Cto = Instance.TextBox5.Text
        If Not Double.TryParse(Instance.TextBox3.Text, zo) Then    '歯数
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を半角の数値で入力してください．"
            Exit Sub
        End If
        Zi = -Cto * zo
        Bx = 0
        ZX1 = 0

        If Instance.CheckBox4.Checked = True Then x = Instance.TextBox7.Text
        Xti = 0
        Cti = 0

        If Instance.CheckBox5.Checked = True Then Cx = Instance.TextBox8.Text

        ' The calculation runs twice. When CheckBox3 is ticked, ZX is 0 rad on pass 1 and 50° in
        ' radians on pass 2; when it is unticked, ZX stays 0 on both passes and the two outputs
        ' match.
        For i = 1 To 2

            If i = 1 AndAlso Instance.CheckBox3.Checked = True Then ZX = iPI / 180 * 0
            If i = 2 AndAlso Instance.CheckBox3.Checked = True Then ZX = iPI / 180 * 50

            ' The tick combinations are tested in order and the first match wins: 1+2+3 goes to
            ' condition 1, 1+3+4 to condition 2 and 2+3+4 to condition 3. The other listed triples
            ' jump straight to output with Cx as read from TextBox8, or 0. With boxes 1 to 4 all
            ' ticked, condition 1 is taken. A combination matching no test falls through into
            ' end0, because the labels follow one another.
            If Instance.CheckBox1.Checked And Instance.CheckBox2.Checked And Instance.CheckBox3.Checked = True Then
                GoTo end0
            End If

            If Instance.CheckBox1.Checked And Instance.CheckBox2.Checked And Instance.CheckBox4.Checked = True Then
                GoTo endd
            End If

            If Instance.CheckBox1.Checked And Instance.CheckBox2.Checked And Instance.CheckBox5.Checked = True Then
                GoTo endd
            End If

            If Instance.CheckBox1.Checked And Instance.CheckBox3.Checked And Instance.CheckBox4.Checked = True Then
                GoTo end1
            End If

            If Instance.CheckBox1.Checked And Instance.CheckBox3.Checked And Instance.CheckBox5.Checked = True Then
                GoTo endd
            End If

            If Instance.CheckBox1.Checked And Instance.CheckBox4.Checked And Instance.CheckBox5.Checked = True Then
                GoTo endd
            End If

            If Instance.CheckBox2.Checked And Instance.CheckBox3.Checked And Instance.CheckBox4.Checked = True Then
                GoTo end2
            End If

            If Instance.CheckBox2.Checked And Instance.CheckBox3.Checked And Instance.CheckBox5.Checked = True Then
                GoTo endd
            End If

            If Instance.CheckBox2.Checked And Instance.CheckBox4.Checked And Instance.CheckBox5.Checked = True Then
                GoTo endd
            End If

            If Instance.CheckBox2.Checked And Instance.CheckBox4.Checked And Instance.CheckBox5.Checked = True Then
                Exit For
            End If

end0:
            '条件１
            'モジュールＸ　外端と外端の重なり率から平均を求める
            'x = Xto / (1 + Cto)

            rRad = iPI / 180 * r2
            Zi = -Cto * zo
            x = Xto / (1 + Cto)
            ' π cancels, so Cx = 2·x·cos(ZX)/zo. Example: Xto 2.4 and Cto 0.2 give x = 2.0; with
            ' zo = 20, pass 1 (ZX = 0) gives 0.2 and pass 2 (cos 50° ≈ 0.643) about 0.129.
            Cx = 2 * iPI * x * Math.Cos(ZX) / (zo * iPI)

            GoTo endd

end1:
            '条件２
            'モジュールＸ　外端と平均から外端の重なり率を求める
            'Cto = (Xto - x) / x

            rRad = iPI / 180 * r2
            ' Example: Xto 2.4 and x 2.0 give Cto 0.2. When x is 0, the division yields Infinity
            ' or NaN instead of raising an error.
            Cto = (Xto - x) / x
            Zi = -Cto * zo
            Cx = 2 * iPI * x * Math.Cos(ZX) / (zo * iPI)

            GoTo endd

end2:
            '条件３
            'モジュールＸ　平均と外端の重なり率から外端を求める
            'Xto = x * (1 + Cto)

            rRad = iPI / 180 * r2
            Zi = -Cto * zo
            ' Example: x 2.0 and Cto 0.2 give Xto 2.4.
            Xto = x * (1 + Cto)
            Cx = 2 * iPI * x * Math.Cos(ZX) / (zo * iPI)

endd:
            '出力
            If i = 1 Then Instance.TextBox54.Text = Cx
            If i = 2 Then Instance.TextBox56.Text = Cx
        Next i
    End Sub


    ''' <summary>
    ''' Writes an angle in degrees, arccos(teeth × module / (2 × TextBox7)), into TextBox37.
    ''' Example: 20 teeth, module 2 and 40 give 40 / 80 = 0.5, so 60°.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        '歯長さ

        Dim txtcheck1 As Object
        Dim DL1 As Double
        txtcheck1 = Instance.TextBox3.Text

        If Double.TryParse(txtcheck1, DL1) = True Then

        Else
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯数１を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim txtcheck2 As Object
        Dim DL2 As Double
        txtcheck2 = Instance.TextBox34.Text

        If Double.TryParse(txtcheck2, DL2) = True Then

        Else
            Instance.TextBox34.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "モジュールを半角の数値で入力してください．"
            Exit Sub
        End If

        Dim txtcheck3 As Object
        Dim DL3 As Double
        txtcheck3 = Instance.TextBox7.Text

        If Double.TryParse(txtcheck3, DL3) = True Then

        Else
            Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "設計基準点を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim A As Double
        A = 2 * DL3

        Dim C As Double

        Dim PI As Double
        PI = 3.14159265358979


        ' Math.Acos returns NaN for ratios outside −1…1; the result in radians is converted to
        ' degrees with 180/π.
        C = Math.Acos(DL1 * DL2 / A) * (180 / PI)

        Dim BB0, BB1, BB2 As Double
        ' Same floor-plus-half rounding as Button12, but with a factor of 10^6, so six decimals
        ' are kept.
        BB1 = 1000 * 1000
        BB0 = C
        BB0 *= BB1
        BB2 = Int(BB0)
        If BB0 - BB2 > 0.5 Then
            BB2 += 1
        End If
        BB0 = BB2 / BB1


        C = BB0

        Instance.TextBox37.Text = C

    End Sub

    ''' <summary>
    ''' Copies the angle from TextBox37 into TextBox6, which is the input Button12 reads, after
    ''' checking that it parses.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        '歯長さ結果表示
        Dim txtcheck1 As Object
        Dim DL1 As Double
        txtcheck1 = Instance.TextBox37.Text

        If Double.TryParse(txtcheck1, DL1) = True Then

        Else
            Instance.TextBox37.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "基準面を半角の数値で入力してください．"
            Exit Sub
        End If

        Instance.TextBox6.Text = DL1

    End Sub

    'Defaultボタン
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        ' Resets the TextBox16/TextBox15 pair that Button14 swaps.
        Instance.TextBox16.Text = 0
        Instance.TextBox15.Text = 0
    End Sub

    ''' <summary>
    ''' Swaps TextBox16/TextBox15 with TextBox38/TextBox41. The values pass through Double, so
    ''' non-numeric text throws InvalidCastException and numeric text comes back reformatted (e.g.
    ''' "1.50" as "1.5").
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        'アップダウンボタン実装

        Dim A As Double = Instance.TextBox16.Text
        Dim B As Double = Instance.TextBox15.Text

        Dim AA As Double = Instance.TextBox38.Text
        Dim BB As Double = Instance.TextBox41.Text

        Instance.TextBox16.Text = AA
        Instance.TextBox15.Text = BB

        Instance.TextBox38.Text = A
        Instance.TextBox41.Text = B

    End Sub

    'Defaultボタン
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        ' Resets the four boxes that Button13 swaps.
        Instance.TextBox14.Text = 0
        Instance.TextBox13.Text = 0
        Instance.TextBox18.Text = 0
        Instance.TextBox17.Text = 0

    End Sub

    ''' <summary>
    ''' Swaps TextBox14, 13, 18 and 17 with TextBox39, 42, 40 and 43 respectively. All eight values
    ''' are read before any box is written, which is what makes this a swap; conversion behaves as
    ''' in Button14.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        'GOに呼応
        Dim A As Double = Instance.TextBox14.Text
        Dim B As Double = Instance.TextBox13.Text
        Dim C As Double = Instance.TextBox18.Text
        Dim D As Double = Instance.TextBox17.Text

        Dim AA As Double = Instance.TextBox39.Text
        Dim AB As Double = Instance.TextBox42.Text
        Dim BA As Double = Instance.TextBox40.Text
        Dim BB As Double = Instance.TextBox43.Text

        Instance.TextBox14.Text = AA
        Instance.TextBox13.Text = AB
        Instance.TextBox18.Text = BA
        Instance.TextBox17.Text = BB

        Instance.TextBox39.Text = A
        Instance.TextBox42.Text = B
        Instance.TextBox40.Text = C
        Instance.TextBox43.Text = D
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' ユーザフォルダ保存

        Dim SFD As System.Windows.Forms.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()

        Dim InitialSaveFolder As String
        ' The save dialog starts in User\基本諸元表 under the executable's folder and defaults to .txt
        ' files.
        InitialSaveFolder = GetExeAppPath() & "\User\基本諸元表"

        SFD.InitialDirectory = InitialSaveFolder '指定ディレクトリを開く
        SFD.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
        If SFD.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim SaveFilename As String = SFD.FileName

            Dim objWriter As System.IO.StreamWriter
            ' False overwrites any existing file, and the text is written in the platform's
            ' default encoding.
            objWriter = New System.IO.StreamWriter _
                (SaveFilename, False, System.Text.Encoding.Default)

            ' WriteLine adds a line break after the whole TextBox77 text.
            objWriter.WriteLine(Instance.TextBox77.Text)
            objWriter.Close()
        End If
    End Sub

    ''' <summary>
    ''' Prints at once, without preview. StrPrint is loaded first because PrintPage consumes it.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        'PDS文字を取得

        StrPrint = Instance.TextBox77.Text
        ' プレビューの後は mono のプレビューが残した PrintController では何も送られないので、標準のものに戻す
        PrintDocument1.PrintController = New Printing.StandardPrintController()
        ' Print raises PrintPage once per page until HasMorePages is False.
        PrintDocument1.Print()

    End Sub

    ''' <summary>
    ''' Paginates StrPrint: each call measures how many characters fit, draws them and keeps the
    ''' rest for the next page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim NowFont As New Font("MS UI Gothic", 11)

        Dim len, line As Integer
        Dim Rect As RectangleF              '印刷エリア
        Dim Area As SizeF
        Dim Format As StringFormat
        Dim Str As String

        '印刷エリアの高さと幅を取得
        With e.MarginBounds
            ' Measuring uses an area one font line shorter than the margin box while drawing uses
            ' the full box, which leaves a line of slack so the measured text fits when drawn.
            Rect = New RectangleF(.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
            'MarginBoundsの高さからフォントの高さをを引いた値を高さとする
            Area = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - NowFont.GetHeight(e.Graphics))
        End With

        '印刷文字列の文字数、行数を取得
        e.Graphics.MeasureString(StrPrint, NowFont, Area, Format, len, line)

        '文字列を印刷可能な分だけに抽出
        Str = StrPrint.Substring(0, len)

        'DrawStringで印刷可能な分だけを格納
        e.Graphics.DrawString(Str, NowFont, Brushes.Black, Rect, Format)

        ' len is the number of characters MeasureString reported as fitting. Example: with 5000
        ' characters of which 3000 fit, 3000 are printed now and 2000 are left for the next page.
        If len < StrPrint.Length Then
            '印刷処理した文字列を削除する
            StrPrint = StrPrint.Substring(len)
            e.HasMorePages = True
        Else
            'すべて印刷終了の場合
            e.HasMorePages = False
            ' Restoring the full text lets the preview dialog print or redisplay the document from
            ' the first page again.
            StrPrint = Instance.TextBox77.Text
        End If

        ' The font is created and disposed anew for every page.
        NowFont.Dispose()
    End Sub
    '印刷ボタン
    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        'PDS文字を取得

        PrintDocument1.DefaultPageSettings = PageSetting

        ' StrPrint must be set before the dialog opens, since the preview renders its pages
        ' through PrintPage.
        StrPrint = Instance.TextBox77.Text

        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()

    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        'コピー
        '表示している文を選択しクリップボードへコピー
        Clipboard.SetDataObject(Instance.TextBox77.Text, True)
    End Sub

End Class
