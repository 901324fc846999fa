' Writes tooth-flank outline records to Shift_JIS text files and runs 歯面１Ｂ passes using settings
' held on other singleton forms. ExportToothSurfaceData reads setting arrays from ホーム, 設定歯車設定 and
' 設計諸元設計, records the state of several radio buttons and check boxes, and, in some modes, asks for
' a user file. It writes a header record, shifts the angle in 設定表示設定.TextBox12 for one or more
' 歯面１Ｂ passes, then sets back the buttons, check box and text box values it changed. Finally it
' appends a blank record, an end marker and another blank. The record counter passes between these
' steps through HomeDetailSettingsForm2.TextBox13, and GetExeAppPath roots the fixed file paths.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ToothFlankAnalysisForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MyBase.Dispose sits in Finally, so the base form is still released even if disposing the
        ' component container throws.
        Try
            ' When disposing is False (finalizer path), only the base class runs; managed
            ' components are left alone.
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
        Me.Text = "解析歯面１Ｂ"
    End Sub

#Region "共通コード"

    '================================================
    '   コンストラクター
    '================================================
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    '================================================
    '   アプリケーション実行パスを返す関数   
    '================================================
    Public Shared Function GetExeAppPath() As String
        ' GetEntryAssembly returns Nothing when there is no managed entry point, for example when
        ' called from unmanaged code.
        Dim myAsm As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        If myAsm Is Nothing Then
            ' With an empty result, the callers' "\User\..." and "\System\..." paths begin with a
            ' backslash and resolve against the root of the current drive.
            Return ""
        Else
            ' Location is the full path of the loaded executable, so this is its folder without a
            ' trailing backslash; callers therefore add their own leading "\".
            Return System.IO.Path.GetDirectoryName(myAsm.Location)
        End If
    End Function

#End Region

#Region "記録開始１コントロール　ExportToothSurfaceData"

    ''' <summary>
    ''' Records the state of the settings controls, picks the output files from mode が and case 解析e,
    ''' and writes the header. It then runs the 歯面１Ｂ passes with adjusted angles and sets back the
    ''' controls it changed. After that it appends the closing records and, depending on mode,
    ''' refreshes the display or imports data. Text box values go through implicit String-to-Double
    ''' conversion, so non-numeric text throws InvalidCastException at the point it is read.
    ''' </summary>
    Public Sub ExportToothSurfaceData()

        ' Used only for degree/radian conversion, as 180 * x / pi and pi * deg / 180.
        Dim pi As Double = 3.14159265358979
        ' Holds the entry value of 解析e while 解析e is forced to 1. It stays 0 when RadioButton40 is
        ' unchecked.
        Dim 作成 As Double
        ' Set to 1 only when this method unchecks CheckBox30, so the box is checked again later
        ' only in that case.
        Dim 追加 As Double
        Dim 作成用name As String
        Dim 歯車データCAD保存ファイル名 As String
        ' Record counter written as field 0 of every record. The value is also passed through
        ' TextBox13 between the header and the appended records.
        Dim 外形下n As Double

        図解析図.Instance.TextBox15.Text = 0

        図解析図.Instance.Refresh()

        ' 歯側１ to 歯側７ record whether their buttons were checked at entry (1) or not (0, the Double
        ' default). Later code switches those buttons for the 歯面１Ｂ passes and uses these flags to
        ' put them back.
        Dim 歯側１ As Double
        Dim 歯側２ As Double
        Dim 歯側３ As Double
        Dim 歯側４ As Double
        Dim 歯側７ As Double

        ' 歯側７ on its own changes nothing. It matters only together with 歯側４ or 歯側３ in the final
        ' restore after the passes.
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            歯側７ = 1
        End If

        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            歯側４ = 1
        End If

        If 設定歯車設定.Instance.RadioButton35.Checked = True Then
            歯側３ = 1
        End If
        ' 歯側２ is read before the next statement checks RadioButton42, so the entry state of
        ' RadioButton34 is kept for the later restores.
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            歯側２ = 1
        End If
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            歯側１ = 1
        End If


        ' While the method runs, RadioButton42 is the checked choice. RadioButton34 is checked
        ' again only around each 歯面１Ｂ call and at the end.
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If

        ' が comes from AR(5) and selects the mode. 1 and 34 write the user file. 1 and 3 run 歯面１Ｂ
        ' in the first block of each pass, and 1 and 34 run it in the second. 1 and 36 trigger the
        ' final import.
        Dim が, 解析i, 解析e, 解析a, 解析n, 解析u, 解析t, 解析pw, 解析ph, 解析iw, 解析ie, 解析ih, 解析ff, 解析回転比較 As Double
        Dim 解析fy, 解析fx, 解析fo, 解析上 As Double
        Dim 設計歯元修正率左q, エS設定歯側, エV設定値１, エW設定値２, チイ左近, リ左遠, エZ設定値３, チ設定, ラ右近, ル右遠 As Double
        Dim 解析回転, 設計方向, 設計半径左d, 設計半径右d, バネ定数D, 解析半径歯先左da, 解析半径歯先右da, 解析歯先半径da As Double
        Dim ホ設計, 解析移動量左Xf, 解析法線円直径右df, 解析歯面位置, チ鼓山位置設定, 歯中心Ｘ, ヒ歯中心Ｙ, 歯始点X, 基始円弧始点X, 設計圧力角 As Double
        Dim 歯面始点歯底, 解析歯底Ｘ, 解析歯底Ｙ, 歯面終点, 解析歯先Ｘ, ヌ歯面始点首下, 基始円弧終点首下, フ歯面終点首下 As Double
        Dim 解析諸元値40, 解析諸元値41, 解析諸元値42, 解析諸元値43, 解析諸元値44, 解析諸元値45, 解析諸元値46, 基終円弧終点先下 As Double
        Dim 解析始角度, 解析始角位相, 解析終角度, ソ終円位相 As Double
        Dim 解析設計値uz, 解析設計値jz, 解析設計値kz, 解析設計値az, 解析設計値bz, 解析設計値cz, 解析設計値dz, 解析設計値ez, 解析設計値fz As Double
        Dim 基円弧ピッチ誤差, 歯面円弧ピッチ誤差, 設計基円ピッチ円直径, 解析基円ピッチ円直径n1, 解析歯車左o, 機械歯中心左oo, 解析前移動量Ｙ, 解析後移動量Ｚ As Double
        Dim 解析設計Ｘ, 悟理設計Ｘ, 悟理施工Ｘ, 情規, ユ理設計Ｙ, 悟理施工Ｙ, ミ法線円圧力角α, 解析X, 解析Ｙ, ヱ歯面前移動量Ｙ, 翔 As Double
        Dim 解析符号, 解析比較, 解析ずれ, 解析歯面前移動量, 解析歯面後移動量 As Double

        ' The declared bound does not limit the result, because the array returned by 解析設定
        ' replaces it. That array needs at least 42 elements, or reading AR(41) throws
        ' IndexOutOfRangeException.
        Dim AR(60) As Double
        AR = ホーム.Instance.解析設定()
        が = AR(5)
        解析i = AR(30)
        解析e = AR(33)
        解析a = AR(39)

        解析n = AR(36)

        解析u = AR(40)
        解析t = AR(41)
        解析pw = AR(2)
        解析ph = AR(10)
        解析iw = AR(15)
        解析ie = AR(11)
        解析ih = AR(12)
        解析ff = AR(37)
        解析回転比較 = AR(25)

        解析fy = HomeDetailSettings2Form.Instance.TextBox3.Text
        解析fx = HomeDetailSettings2Form.Instance.TextBox2.Text
        解析fo = HomeDetailSettings2Form.Instance.TextBox4.Text

        解析上 = HomeDetailSettings2Form.Instance.TextBox5.Text

        ' ZN371(12) seeds エV設定値１. If neither RadioButton36 nor RadioButton35 is checked later,
        ' that stored value decides the side branches, and only exactly 1 or -1 selects one.
        Dim ZN371(60) As Double
        ZN371 = 設定歯車設定.Instance.歯車設定()
        設計歯元修正率左q = ZN371(1)

        エS設定歯側 = ZN371(11)
        エV設定値１ = ZN371(12)
        エW設定値２ = ZN371(13)
        チイ左近 = ZN371(14)
        リ左遠 = チイ左近
        エZ設定値３ = ZN371(21)
        チ設定 = ZN371(22)
        ラ右近 = ZN371(23)
        ル右遠 = ZN371(24)

        ' The returned array must reach index 92. PO(3) becomes バネ定数D, made non-negative below by
        ' Sqrt of its square (-40 gives 40). PO(14) is passed to Math.Cos as an angle in radians,
        ' and PO(17) is a divisor in the angle formulas.
        Dim PO(300) As Double
        PO = 設計諸元設計.Instance.BuildGearParameters()
        解析回転 = PO(11)
        設計方向 = PO(1)
        設計半径左d = PO(3)
        設計半径右d = 設計半径左d
        バネ定数D = 設計半径左d
        解析半径歯先左da = PO(4)
        解析半径歯先右da = 解析半径歯先左da
        解析歯先半径da = 解析半径歯先左da

        ホ設計 = PO(12)

        解析移動量左Xf = PO(13)
        解析法線円直径右df = PO(14)

        解析歯面位置 = PO(15)
        チ鼓山位置設定 = PO(16)

        歯中心Ｘ = PO(17)
        ヒ歯中心Ｙ = PO(18)
        歯始点X = PO(19)
        基始円弧始点X = PO(20)
        設計圧力角 = PO(2)
        歯面始点歯底 = PO(31)

        解析歯底Ｘ = PO(32)
        解析歯底Ｙ = PO(33)

        歯面終点 = PO(34)
        解析歯先Ｘ = PO(35)
        ヌ歯面始点首下 = PO(36)
        基始円弧終点首下 = PO(37)
        フ歯面終点首下 = PO(38)
        解析諸元値41 = PO(41)
        解析諸元値42 = PO(42)
        解析諸元値43 = PO(43)
        解析諸元値44 = PO(44)
        解析諸元値45 = PO(45)
        解析諸元値46 = PO(46)
        基終円弧終点先下 = PO(39)
        解析諸元値40 = PO(40)
        解析始角度 = PO(52)
        解析始角位相 = PO(53)
        解析終角度 = PO(54)
        ソ終円位相 = PO(55)

        解析設計値uz = PO(58)
        解析設計値jz = PO(59)
        解析設計値kz = PO(60)
        解析設計値az = PO(61)
        解析設計値bz = PO(62)
        解析設計値cz = PO(63)
        解析設計値dz = PO(64)
        解析設計値ez = PO(65)
        解析設計値fz = PO(66)

        基円弧ピッチ誤差 = PO(67)
        歯面円弧ピッチ誤差 = PO(68)
        設計基円ピッチ円直径 = PO(69)
        解析基円ピッチ円直径n1 = PO(73)

        解析歯車左o = PO(71)
        機械歯中心左oo = PO(72)

        解析前移動量Ｙ = PO(56)
        解析後移動量Ｚ = PO(57)

        解析設計Ｘ = PO(77)
        悟理設計Ｘ = PO(78)
        悟理施工Ｘ = PO(79)
        情規 = PO(80)
        ユ理設計Ｙ = PO(81)
        悟理施工Ｙ = PO(82)
        ミ法線円圧力角α = PO(83)
        解析X = PO(84)
        解析Ｙ = PO(85)
        ヱ歯面前移動量Ｙ = PO(86)
        翔 = PO(87)
        解析符号 = PO(88)
        解析比較 = PO(89)
        解析ずれ = PO(90)
        解析歯面前移動量 = PO(91)
        解析歯面後移動量 = PO(92)

        バネ定数D = Math.Sqrt((バネ定数D ^ 2))
        解析歯先半径da = Math.Sqrt((解析歯先半径da ^ 2))

        ' 解析e is forced to 1 so the Case 1 branch runs. The original value is kept in 作成 and put
        ' back at the end. The overwrite of 歯面２.txt below follows the original value.
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            作成 = 解析e
            ' Checking RadioButton1 here makes the settings form match the forced case 1 while the
            ' passes run.
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            解析e = 1
        End If
        ' VB's And evaluates both checks. CheckBox30 is cleared only when RadioButton40 is also
        ' checked, and 追加 records that this happened.
        If 設定表示設定.Instance.RadioButton40.Checked = True And HomeDetailSettingsForm.Instance.CheckBox30.Checked = True Then
            追加 = 1
            HomeDetailSettingsForm.Instance.CheckBox30.Checked = False
        End If

        Dim SF5 As SaveFileDialog

        '     保存するファイル名
        Dim FN5 As String
        Dim NameString2() As String
        Dim NameString3 As String
        Dim re As System.Text.Encoding
        Dim sw4 As System.IO.StreamWriter
        Dim NameString5() As String  '　出力する文字列の配列
        Dim NameString6 As String
        Dim re7 As System.Text.Encoding
        Dim FN8 As String
        Dim sw9 As System.IO.StreamWriter
        ' Inputs for the case-1 angle correction. Each is read from a design text box only when
        ' 歯側１ or 歯側２ was set at entry.
        Dim 解析記録用datay, 解析記録用dataz, 解析記録用dataara, 記録開始記録用dataaraθ, 解析記録用datax, 解析記録用data As Double
        Dim NameString40() As String
        Dim NameString41 As String
        Dim NameString42() As String
        Dim NameString43 As String
        Dim NameString44() As String
        Dim NameString45 As String
        Dim re4 As System.Text.Encoding
        Dim sw42 As System.IO.StreamWriter


        ' Only modes 1 and 34 ask for a file. Cancelling puts back RadioButton34, the analysis
        ' case button and CheckBox30, then leaves the method at once.
        Select Case が

            ' The dialog result also decides whether the later header and append steps have a file
            ' name. For が other than 1 or 34, 歯車データCAD保存ファイル名 stays Nothing and those steps are
            ' skipped by the same Select.
            Case 1, 34

                SF5 = New SaveFileDialog()

                ' If neither button is checked, 作成用name stays Nothing as the initial folder. If
                ' RadioButton17 and one of the others are both checked, the second assignment
                ' wins.
                If HomeDetailSettingsForm2.Instance.RadioButton17.Checked = True Then
                    作成用name = GetExeAppPath() + "\User\歯面２外形データ"
                End If
                If HomeDetailSettingsForm2.Instance.RadioButton12.Checked = True Or HomeDetailSettingsForm2.Instance.RadioButton11.Checked = True Then
                    作成用name = GetExeAppPath() + "\User\歯面２織面データ"
                End If

                SF5.InitialDirectory = 作成用name
                SF5.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

                ' ShowDialog(Me) makes this form the owner, so the dialog stays in front of it
                ' while open.
                If SF5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                    FN5 = SF5.FileName
                Else
                    If 歯側１ = 1 Then
                        ' 作成 3 maps back to RadioButton2 and 2 to RadioButton3. 1, 4 or any other
                        ' value leaves RadioButton1, which was checked above, in place.
                        If 作成 = 3 Then
                            HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
                        ElseIf 作成 = 2 Then
                            HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
                        End If
                    End If
                    If 追加 = 1 Then
                        HomeDetailSettingsForm.Instance.CheckBox30.Checked = True
                    End If
                    If 歯側２ = 1 Then
                        設定表示設定.Instance.RadioButton34.Checked = True
                    End If

                    ' Nothing has been written yet at this point, so returning here leaves both
                    ' output files as they were.
                    Exit Sub
                End If
                '　保存するファイル名テキストボックスに代入
                歯車データCAD保存ファイル名 = FN5
                ' TextBox14 shows the chosen path. The appends below use the local copy, not the
                ' text box.
                HomeDetailSettingsForm2.Instance.TextBox14.Text = 歯車データCAD保存ファイル名
        End Select

        Select Case が

            Case 1, 34
                ' GetEncoding throws if the Shift_JIS code page is not available in the running
                ' .NET runtime.
                re = System.Text.Encoding.GetEncoding("Shift_JIS")
                '　書き込むファイルが既に存在している場合は、上書きする
                sw4 = New System.IO.StreamWriter(歯車データCAD保存ファイル名, False, re)

                '　出力する文字列をすべて配列に用意する
                外形下n = 1
                ' Every record is 50 fields joined by commas, so each line carries 49 commas.
                ' Field 0 is the counter, field 1 "D=", field 2 a numeric code (0 here) and field
                ' 3 a label; the rest are empty.
                NameString2 = New String(49) {}
                ' The Double counter converts to text on assignment, so 1 is written as "1".
                NameString2(0) = 外形下n
                NameString2(1) = "D="
                NameString2(2) = 0
                NameString2(3) = "平歯車解析ソフト"
                NameString2(4) = ""
                NameString2(5) = ""
                NameString2(6) = ""
                NameString2(7) = ""
                NameString2(8) = ""
                NameString2(9) = ""
                NameString2(10) = ""
                NameString2(11) = ""
                NameString2(12) = ""
                NameString2(13) = ""
                NameString2(14) = ""
                NameString2(15) = ""
                NameString2(16) = ""
                NameString2(17) = ""
                NameString2(18) = ""
                NameString2(19) = ""
                NameString2(20) = ""
                NameString2(21) = ""
                NameString2(22) = ""
                NameString2(23) = ""
                NameString2(24) = ""
                NameString2(25) = ""
                NameString2(26) = ""
                NameString2(27) = ""
                NameString2(28) = ""
                NameString2(29) = ""
                NameString2(30) = ""
                NameString2(31) = ""
                NameString2(32) = ""
                NameString2(33) = ""
                NameString2(34) = ""
                NameString2(35) = ""
                NameString2(36) = ""
                NameString2(37) = ""
                NameString2(38) = ""
                NameString2(39) = ""
                NameString2(40) = ""
                NameString2(41) = ""
                NameString2(42) = ""
                NameString2(43) = ""
                NameString2(44) = ""
                NameString2(45) = ""
                NameString2(46) = ""
                NameString2(47) = ""
                NameString2(48) = ""
                NameString2(49) = ""

                '必要な項目をすべて、カンマで区切ってWriteLineで書き込む
                NameString3 = String.Join(",", NameString2)
                ' The header opens a freshly truncated file, so a user file always starts with
                ' record 1.
                sw4.WriteLine(NameString3)

                '閉じる
                sw4.Close()

        End Select

        ' Only cases 2 and 4 reset the system file, judged by the entry case when it was forced
        ' to 1. Case 3 leaves its previous contents untouched.
        Select Case If(歯側１ = 1, 作成, 解析e)

            ' The file sits at a fixed place under the executable's folder. If the \System\各種データ
            ' folder is missing, the StreamWriter constructor throws DirectoryNotFoundException.
            Case 2, 4

                re7 = System.Text.Encoding.GetEncoding("Shift_JIS")
                ' The same path is built again for the appends further down, so the two spellings
                ' must stay identical.
                FN8 = GetExeAppPath() + "\System\各種データ\歯面２.txt"
                sw9 = New System.IO.StreamWriter(FN8, False, re7)

                '　出力する文字列をすべて配列に用意する
                外形下n = 1
                ' This header matches the user-file header field for field, so both files share
                ' the same line layout.
                NameString5 = New String(49) {}
                NameString5(0) = 外形下n
                NameString5(1) = "D="
                NameString5(2) = 0
                NameString5(3) = "平歯車解析ソフト"
                NameString5(4) = ""
                NameString5(5) = ""
                NameString5(6) = ""
                NameString5(7) = ""
                NameString5(8) = ""
                NameString5(9) = ""
                NameString5(10) = ""
                NameString5(11) = ""
                NameString5(12) = ""
                NameString5(13) = ""
                NameString5(14) = ""
                NameString5(15) = ""
                NameString5(16) = ""
                NameString5(17) = ""
                NameString5(18) = ""
                NameString5(19) = ""
                NameString5(20) = ""
                NameString5(21) = ""
                NameString5(22) = ""
                NameString5(23) = ""
                NameString5(24) = ""
                NameString5(25) = ""
                NameString5(26) = ""
                NameString5(27) = ""
                NameString5(28) = ""
                NameString5(29) = ""
                NameString5(30) = ""
                NameString5(31) = ""
                NameString5(32) = ""
                NameString5(33) = ""
                NameString5(34) = ""
                NameString5(35) = ""
                NameString5(36) = ""
                NameString5(37) = ""
                NameString5(38) = ""
                NameString5(39) = ""
                NameString5(40) = ""
                NameString5(41) = ""
                NameString5(42) = ""
                NameString5(43) = ""
                NameString5(44) = ""
                NameString5(45) = ""
                NameString5(46) = ""
                NameString5(47) = ""
                NameString5(48) = ""
                NameString5(49) = ""

                '必要な項目をすべて、カンマで区切ってWriteLineで書き込む
                NameString6 = String.Join(",", NameString5)
                sw9.WriteLine(NameString6)
                '閉じる
                sw9.Close()

        End Select
        ' TextBox13 carries the counter across the 歯面１Ｂ calls. The appends read it back from the
        ' box, not from this local variable.
        HomeDetailSettingsForm2.Instance.TextBox13.Text = 外形下n

        ' 解析回転自己 and ttt keep the entry texts of TextBox12 and TextBox11. Each branch writes them
        ' back after its passes, overwriting whatever those boxes hold then.
        Dim 解析回転自己, 解析回転自己２, ttt As Double
        Dim 記録開始記録用Δy, 記録開始記録用yy, 記録開始記録用yy２, 記録開始記録用収, 解析記録用収, 解析記録用収２ As Double
        Dim 記録開始記録用y, 解析記録用y, 記録開始記録用バネ定数右 As Double

        ' A 解析e outside 1 to 4 runs no pass and calls 歯面１Ｂ zero times, but the file records around
        ' it are still written.
        Select Case 解析e
            Case 1

                解析回転自己 = 設定表示設定.Instance.TextBox12.Text
                ' If RadioButton36 is checked, エV設定値１ becomes 1; if RadioButton35 is checked, it
                ' becomes -1. That value decides which button is checked again after the pass.
                ttt = 設定表示設定.Instance.TextBox11.Text
                '2020/03/23
                If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                    エV設定値１ = 1
                ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
                    エV設定値１ = -1
                End If

                解析回転自己２ = 解析回転自己

                ' RadioButton34 is checked only for the duration of the 歯面１Ｂ calls and is swapped
                ' back to RadioButton42 right after.
                If 歯側２ = 1 Then
                    設定表示設定.Instance.RadioButton34.Checked = True
                End If
                ' The angle shifts by θ = pi*ara/180, Δy = x - y - (data - z), yy = Δy*tan θ /
                ' cos(df) and degrees = 180*(yy/(x - y))/pi. Example: ara 20, x 50, y 10, data 30,
                ' z 25, df 0 gives Δy 35, yy ≈ 12.74 and ≈ 18.25°. If TextBox12 held 5, it becomes
                ' ≈ 23.25. When x equals y, the Double division yields Infinity or NaN rather than
                ' an exception.
                If 歯側２ = 1 Or 歯側１ = 1 Then
                    解析記録用data = 設計基本諸元設計.Instance.TextBox4.Text
                    解析記録用datax = 設計諸元設計.Instance.TextBox13.Text
                    解析記録用datay = 設計諸元設計.Instance.TextBox14.Text
                    解析記録用dataz = 設計基本諸元設計.Instance.TextBox7.Text
                    解析記録用dataara = 設計基本諸元設計.Instance.TextBox2.Text

                    記録開始記録用dataaraθ = pi * 解析記録用dataara / 180
                    記録開始記録用Δy = 解析記録用datax - 解析記録用datay - (解析記録用data - 解析記録用dataz)
                    記録開始記録用yy = 記録開始記録用Δy * Math.Tan(記録開始記録用dataaraθ) / Math.Cos(解析法線円直径右df)
                    記録開始記録用収 = 記録開始記録用yy / (解析記録用datax - 解析記録用datay)
                    解析記録用収 = 180 * 記録開始記録用収 / pi

                    解析回転自己２ = 解析回転自己 + 解析記録用収

                End If

                設定表示設定.Instance.TextBox12.Text = 解析回転自己２

                ' The two Selects overlap, so が = 1 calls 歯面１Ｂ twice, while 3 and 34 call it once
                ' each. Every pass block below repeats this pattern.
                Select Case が
                    Case 1, 3
                        歯面１Ｂ()
                End Select
                '2020/03/01
                Select Case が
                    Case 1, 34
                        歯面１Ｂ()
                End Select

                ' 歯側２ governs both the swap before the calls and the swap back after them, so the
                ' pair stays balanced.
                If 歯側２ = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If

                設定表示設定.Instance.TextBox12.Text = 解析回転自己
                設定表示設定.Instance.TextBox11.Text = ttt
                ' This puts the side button back as it was at entry, since later code may switch
                ' it. A stored value other than ±1 leaves both buttons untouched.
                If エV設定値１ = 1 Then
                    設定歯車設定.Instance.RadioButton36.Checked = True
                ElseIf エV設定値１ = -1 Then
                    設定歯車設定.Instance.RadioButton35.Checked = True
                End If

            ' Cases 2, 3 and 4 share one path: a first pass with a corrected angle, then a second
            ' pass on the other side when エV設定値１ is exactly 1 or -1.
            Case 3, 2, 4
                解析回転自己 = 設定表示設定.Instance.TextBox12.Text
                ttt = 設定表示設定.Instance.TextBox11.Text
                '2020/03/23
                If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                    エV設定値１ = 1
                ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
                    エV設定値１ = -1
                End If
                ' With 歯側２ set: Δy = TextBox13 - TextBox14 - 歯中心Ｘ, yy = Δy*tan(設計圧力角), and degrees
                ' = 180*(yy/cos(df)/歯中心Ｘ)/pi. Example: 60, 10, 40, pressure angle 0.349 rad, df 0
                ' gives Δy 10, yy ≈ 3.64 and ≈ 5.21°. Without 歯側２, 解析記録用収２ stays 0 and TextBox12
                ' gets its own value back.
                If 歯側２ = 1 Then
                    記録開始記録用Δy = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - 歯中心Ｘ
                    記録開始記録用yy = 記録開始記録用Δy * Math.Tan(設計圧力角)
                    記録開始記録用収 = 記録開始記録用yy / Math.Cos(解析法線円直径右df) / 歯中心Ｘ
                    解析記録用収２ = 180 * 記録開始記録用収 / pi
                End If
                解析回転自己２ = 解析記録用収２ + 解析回転自己
                設定表示設定.Instance.TextBox12.Text = 解析回転自己２
                If 歯側２ = 1 Then
                    設定表示設定.Instance.RadioButton34.Checked = True
                End If
                Select Case が
                    Case 1, 3
                        歯面１Ｂ()
                End Select
                Select Case が
                    Case 1, 34
                        歯面１Ｂ()
                End Select
                ' Next, for side 1, the angle uses 基終円弧終点先下 = TextBox12/cos(df), an extra term
                ' -基始円弧始点X*(PO41+PO43)*2*tan(設計圧力角), and a base of -360*(pi/D/2)/pi, which equals
                ' -180/D. 記録開始記録用yy２ is non-zero only when 歯側２ is set.
                If 歯側２ = 1 Then
                    設定表示設定.Instance.RadioButton42.Checked = True
                End If
                '2022/02/18
                If エV設定値１ = 1 Then
                    基終円弧終点先下 = 設計基本諸元設計.Instance.TextBox12.Text / Math.Cos(解析法線円直径右df)
                    記録開始記録用y = 基終円弧終点先下 / 歯中心Ｘ
                    解析記録用y = 180 * 記録開始記録用y / pi
                    '2022/02/16
                    If 歯側２ = 1 Then
                        記録開始記録用Δy = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - 歯中心Ｘ
                        記録開始記録用yy２ = 記録開始記録用Δy * Math.Tan(設計圧力角)
                    End If
                    記録開始記録用バネ定数右 = -基始円弧始点X * (解析諸元値41 + 解析諸元値43) * 2 * Math.Tan(設計圧力角)
                    記録開始記録用yy = 記録開始記録用yy２ + 記録開始記録用バネ定数右
                    記録開始記録用収 = 記録開始記録用yy / Math.Cos(解析法線円直径右df) / 歯中心Ｘ
                    解析記録用収２ = 180 * 記録開始記録用収 / pi
                    解析回転自己２ = (-360) * (pi / バネ定数D / 2) / pi + 解析記録用収２ + 解析記録用y + エV設定値１ * 解析回転自己
                    設定表示設定.Instance.TextBox12.Text = 解析回転自己２
                    設定歯車設定.Instance.RadioButton35.Checked = True
                    ' The result written above is -180/D + 収２ + y° + 回転自己. Example: D 20, 収２ 2, y°
                    ' 3, entry angle 5 gives -9 + 2 + 3 + 5 = 1. This second pass runs with
                    ' RadioButton35 checked and then checks RadioButton36 again.
                    If 歯側２ = 1 Then
                        設定表示設定.Instance.RadioButton34.Checked = True
                    End If
                    ' が still decides the call count here: 1 calls 歯面１Ｂ twice, 3 or 34 once.
                    Select Case が
                        Case 1, 3
                            歯面１Ｂ()
                    End Select
                    Select Case が
                        Case 1, 34
                            歯面１Ｂ()
                    End Select
                    If 歯側２ = 1 Then
                        設定表示設定.Instance.RadioButton42.Checked = True
                    End If
                    設定歯車設定.Instance.RadioButton36.Checked = True
                End If
                ' The mirror branch subtracts 収２ and then negates the whole sum, giving 180/D + 収２
                ' - y° + 回転自己. With D 20, 収２ 2, y° 3 and entry angle 5, this is 9 + 2 - 3 + 5 =
                ' 13.
                If エV設定値１ = -1 Then
                    基終円弧終点先下 = 設計基本諸元設計.Instance.TextBox12.Text / Math.Cos(解析法線円直径右df)
                    記録開始記録用y = 基終円弧終点先下 / 歯中心Ｘ
                    解析記録用y = 180 * 記録開始記録用y / pi
                    '2022/02/16
                    If 歯側２ = 1 Then
                        記録開始記録用Δy = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - 歯中心Ｘ
                        記録開始記録用yy２ = 記録開始記録用Δy * Math.Tan(設計圧力角)
                    End If
                    記録開始記録用バネ定数右 = -基始円弧始点X * (解析諸元値41 + 解析諸元値43) * 2 * Math.Tan(設計圧力角)
                    記録開始記録用yy = 記録開始記録用yy２ + 記録開始記録用バネ定数右
                    記録開始記録用収 = 記録開始記録用yy / Math.Cos(解析法線円直径右df) / 歯中心Ｘ
                    解析記録用収２ = 180 * 記録開始記録用収 / pi
                    解析回転自己２ = (-360) * (pi / バネ定数D / 2) / pi - 解析記録用収２ + 解析記録用y + エV設定値１ * 解析回転自己
                    解析回転自己２ = -解析回転自己２
                    設定表示設定.Instance.TextBox12.Text = 解析回転自己２
                    設定歯車設定.Instance.RadioButton36.Checked = True
                    ' The pass runs on RadioButton36. RadioButton35 is checked again after the
                    ' calls, as it was at entry.
                    If 歯側２ = 1 Then
                        設定表示設定.Instance.RadioButton34.Checked = True
                    End If
                    Select Case が
                        Case 1, 3
                            歯面１Ｂ()
                    End Select
                    Select Case が
                        Case 1, 34
                            歯面１Ｂ()
                    End Select
                    If 歯側２ = 1 Then
                        設定表示設定.Instance.RadioButton42.Checked = True
                    End If
                    設定歯車設定.Instance.RadioButton35.Checked = True
                End If

                設定表示設定.Instance.TextBox12.Text = 解析回転自己
                設定表示設定.Instance.TextBox11.Text = ttt
                ' This is the same final side restore as in case 1, run after both passes so that
                ' the entry side wins.
                If エV設定値１ = 1 Then
                    設定歯車設定.Instance.RadioButton36.Checked = True
                ElseIf エV設定値１ = -1 Then
                    設定歯車設定.Instance.RadioButton35.Checked = True
                End If

        End Select

        ' The entry snapshots apply last. When RadioButton55 was checked at entry, the side button
        ' also checked at entry is checked again.
        If 歯側７ = 1 And 歯側４ = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        If 歯側７ = 1 And 歯側３ = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        ' This undoes the RadioButton42 switch made at the start for callers that entered with
        ' RadioButton34 checked.
        If 歯側２ = 1 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        ' 解析e returns to its entry value, so the appends below follow the original mode, as
        ' the system-file overwrite above did. Only 1, 3 and 2 map
        ' to a button; 4 or any other value leaves the buttons as they are.
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            解析e = 作成
            '2019/04/24
            If 解析e = 1 Then
                ' This reverses the forced case so that the settings form shows the mode it had on
                ' entry.
                HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            ElseIf 解析e = 3 Then
                HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
            ElseIf 解析e = 2 Then
                HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
            End If
        End If
        ' This is checked only when this method cleared the box itself, so a box that was already
        ' off stays off.
        If 設定表示設定.Instance.RadioButton40.Checked = True And 追加 = 1 Then
            HomeDetailSettingsForm.Instance.CheckBox30.Checked = True
        End If

        外形下n = HomeDetailSettingsForm2.Instance.TextBox13.Text

        ' Only the modes that chose a file at the start append here. The file was closed after its
        ' header, so it is reopened in append mode.
        Select Case が
            Case 1, 34

                re4 = System.Text.Encoding.GetEncoding("Shift_JIS")
                ' Appending after the header keeps record 1 first, followed by whatever the
                ' counter now yields.
                sw42 = New System.IO.StreamWriter(歯車データCAD保存ファイル名, True, re4)

                外形下n = 外形下n + 1
                ' The closing sequence is a blank record with code 0, an end record with code 9
                ' and label "●終了", and a final blank record with code 0. Each one increments the
                ' counter by 1.
                NameString40 = New String(49) {}
                NameString40(0) = 外形下n
                NameString40(1) = "D="
                NameString40(2) = 0
                NameString40(3) = ""
                NameString40(4) = ""
                NameString40(5) = ""
                NameString40(6) = ""
                NameString40(7) = ""
                NameString40(8) = ""
                NameString40(9) = ""
                NameString40(10) = ""
                NameString40(11) = ""
                NameString40(12) = ""
                NameString40(13) = ""
                NameString40(14) = ""
                NameString40(15) = ""
                NameString40(16) = ""
                NameString40(17) = ""
                NameString40(18) = ""
                NameString40(19) = ""
                NameString40(20) = ""
                NameString40(21) = ""
                NameString40(22) = ""
                NameString40(23) = ""
                NameString40(24) = ""
                NameString40(25) = ""
                NameString40(26) = ""
                NameString40(27) = ""
                NameString40(28) = ""
                NameString40(29) = ""
                NameString40(30) = ""
                NameString40(31) = ""
                NameString40(32) = ""
                NameString40(33) = ""
                NameString40(34) = ""
                NameString40(35) = ""
                NameString40(36) = ""
                NameString40(37) = ""
                NameString40(38) = ""
                NameString40(39) = ""
                NameString40(40) = ""
                NameString40(41) = ""
                NameString40(42) = ""
                NameString40(43) = ""
                NameString40(44) = ""
                NameString40(45) = ""
                NameString40(46) = ""
                NameString40(47) = ""
                NameString40(48) = ""
                NameString40(49) = ""

                '必要な項目をすべて、カンマで区切ってWriteLineで書き込む
                NameString41 = String.Join(",", NameString40)
                sw42.WriteLine(NameString41)

                外形下n = 外形下n + 1
                ' Code 9 in field 2 together with "●終了" in field 3 sets the end record apart from
                ' the code-0 blank records around it.
                NameString42 = New String(49) {}
                NameString42(0) = 外形下n
                NameString42(1) = "D="
                NameString42(2) = 9
                NameString42(3) = "●終了"
                NameString42(4) = ""
                NameString42(5) = ""
                NameString42(6) = ""
                NameString42(7) = ""
                NameString42(8) = ""
                NameString42(9) = ""
                NameString42(10) = ""
                NameString42(11) = ""
                NameString42(12) = ""
                NameString42(13) = ""
                NameString42(14) = ""
                NameString42(15) = ""
                NameString42(16) = ""
                NameString42(17) = ""
                NameString42(18) = ""
                NameString42(19) = ""
                NameString42(20) = ""
                NameString42(21) = ""
                NameString42(22) = ""
                NameString42(23) = ""
                NameString42(24) = ""
                NameString42(25) = ""
                NameString42(26) = ""
                NameString42(27) = ""
                NameString42(28) = ""
                NameString42(29) = ""
                NameString42(30) = ""
                NameString42(31) = ""
                NameString42(32) = ""
                NameString42(33) = ""
                NameString42(34) = ""
                NameString42(35) = ""
                NameString42(36) = ""
                NameString42(37) = ""
                NameString42(38) = ""
                NameString42(39) = ""
                NameString42(40) = ""
                NameString42(41) = ""
                NameString42(42) = ""
                NameString42(43) = ""
                NameString42(44) = ""
                NameString42(45) = ""
                NameString42(46) = ""
                NameString42(47) = ""
                NameString42(48) = ""
                NameString42(49) = ""

                '必要な項目をすべて、カンマで区切ってWriteLineで書き込む
                NameString43 = String.Join(",", NameString42)
                sw42.WriteLine(NameString43)
                外形下n = 外形下n + 1
                ' The trailing blank record follows the end marker, so the file's last line is a
                ' code-0 record.
                NameString44 = New String(49) {}
                NameString44(0) = 外形下n
                NameString44(1) = "D="
                NameString44(2) = 0
                NameString44(3) = ""
                NameString44(4) = ""
                NameString44(5) = ""
                NameString44(6) = ""
                NameString44(7) = ""
                NameString44(8) = ""
                NameString44(9) = ""
                NameString44(10) = ""
                NameString44(11) = ""
                NameString44(12) = ""
                NameString44(13) = ""
                NameString44(14) = ""
                NameString44(15) = ""
                NameString44(16) = ""
                NameString44(17) = ""
                NameString44(18) = ""
                NameString44(19) = ""
                NameString44(20) = ""
                NameString44(21) = ""
                NameString44(22) = ""
                NameString44(23) = ""
                NameString44(24) = ""
                NameString44(25) = ""
                NameString44(26) = ""
                NameString44(27) = ""
                NameString44(28) = ""
                NameString44(29) = ""
                NameString44(30) = ""
                NameString44(31) = ""
                NameString44(32) = ""
                NameString44(33) = ""
                NameString44(34) = ""
                NameString44(35) = ""
                NameString44(36) = ""
                NameString44(37) = ""
                NameString44(38) = ""
                NameString44(39) = ""
                NameString44(40) = ""
                NameString44(41) = ""
                NameString44(42) = ""
                NameString44(43) = ""
                NameString44(44) = ""
                NameString44(45) = ""
                NameString44(46) = ""
                NameString44(47) = ""
                NameString44(48) = ""
                NameString44(49) = ""

                '必要な項目をすべて、カンマで区切ってWriteLineで書き込む
                NameString45 = String.Join(",", NameString44)
                ' Three lines are added to the single header line, so a run with counter 1 in
                ' TextBox13 leaves a four-line user file.
                sw42.WriteLine(NameString45)

                '閉じる
                sw42.Close()

        End Select

        ' The same three records go to the system file. 外形下n is read back from TextBox13, so
        ' they are numbered as in the user file: with が 1 and 解析e 2, both files get 2, 3 and 4.
        Select Case 解析e

            ' This uses the 解析e value as restored above. When RadioButton40 was checked at entry
            ' but is no longer checked here, the forced value 1 remains and the append is skipped.
            Case 2, 4

                Dim rx As System.Text.Encoding
                Dim sw As System.IO.StreamWriter
                Dim NameString32() As String  '　出力する文字列の配列
                Dim NameString33 As String
                Dim NameString34() As String
                Dim NameString35 As String
                Dim NameString36() As String
                Dim NameString37 As String
                Dim NameString12 As String  '　保存するファイル名


                rx = System.Text.Encoding.GetEncoding("Shift_JIS")
                NameString12 = GetExeAppPath() + "\System\各種データ\歯面２.txt"
                ' True means append, so these lines follow the header written earlier. In case 3,
                ' where the file was not reset, they are appended after its previous contents.
                sw = New System.IO.StreamWriter(NameString12, True, rx)

                外形下n = HomeDetailSettingsForm2.Instance.TextBox13.Text
                外形下n = 外形下n + 1
                NameString32 = New String(49) {}
                NameString32(0) = 外形下n
                NameString32(1) = "D="
                NameString32(2) = 0
                NameString32(3) = ""
                NameString32(4) = ""
                NameString32(5) = ""
                NameString32(6) = ""
                NameString32(7) = ""
                NameString32(8) = ""
                NameString32(9) = ""
                NameString32(10) = ""
                NameString32(11) = ""
                NameString32(12) = ""
                NameString32(13) = ""
                NameString32(14) = ""
                NameString32(15) = ""
                NameString32(16) = ""
                NameString32(17) = ""
                NameString32(18) = ""
                NameString32(19) = ""
                NameString32(20) = ""
                NameString32(21) = ""
                NameString32(22) = ""
                NameString32(23) = ""
                NameString32(24) = ""
                NameString32(25) = ""
                NameString32(26) = ""
                NameString32(27) = ""
                NameString32(28) = ""
                NameString32(29) = ""
                NameString32(30) = ""
                NameString32(31) = ""
                NameString32(32) = ""
                NameString32(33) = ""
                NameString32(34) = ""
                NameString32(35) = ""
                NameString32(36) = ""
                NameString32(37) = ""
                NameString32(38) = ""
                NameString32(39) = ""
                NameString32(40) = ""
                NameString32(41) = ""
                NameString32(42) = ""
                NameString32(43) = ""
                NameString32(44) = ""
                NameString32(45) = ""
                NameString32(46) = ""
                NameString32(47) = ""
                NameString32(48) = ""
                NameString32(49) = ""

                '必要な項目をすべて、カンマで区切ってWriteLineで書き込む
                NameString33 = String.Join(",", NameString32)
                sw.WriteLine(NameString33)

                外形下n = 外形下n + 1
                ' The end marker in the system file uses the same code 9 and label as in the user
                ' file.
                NameString34 = New String(49) {}
                NameString34(0) = 外形下n
                NameString34(1) = "D="
                NameString34(2) = 9
                NameString34(3) = "●終了"
                NameString34(4) = ""
                NameString34(5) = ""
                NameString34(6) = ""
                NameString34(7) = ""
                NameString34(8) = ""
                NameString34(9) = ""
                NameString34(10) = ""
                NameString34(11) = ""
                NameString34(12) = ""
                NameString34(13) = ""
                NameString34(14) = ""
                NameString34(15) = ""
                NameString34(16) = ""
                NameString34(17) = ""
                NameString34(18) = ""
                NameString34(19) = ""
                NameString34(20) = ""
                NameString34(21) = ""
                NameString34(22) = ""
                NameString34(23) = ""
                NameString34(24) = ""
                NameString34(25) = ""
                NameString34(26) = ""
                NameString34(27) = ""
                NameString34(28) = ""
                NameString34(29) = ""
                NameString34(30) = ""
                NameString34(31) = ""
                NameString34(32) = ""
                NameString34(33) = ""
                NameString34(34) = ""
                NameString34(35) = ""
                NameString34(36) = ""
                NameString34(37) = ""
                NameString34(38) = ""
                NameString34(39) = ""
                NameString34(40) = ""
                NameString34(41) = ""
                NameString34(42) = ""
                NameString34(43) = ""
                NameString34(44) = ""
                NameString34(45) = ""
                NameString34(46) = ""
                NameString34(47) = ""
                NameString34(48) = ""
                NameString34(49) = ""

                '必要な項目をすべて、カンマで区切ってWriteLineで書き込む
                NameString35 = String.Join(",", NameString34)

                sw.WriteLine(NameString35)
                外形下n = 外形下n + 1
                NameString36 = New String(49) {}
                NameString36(0) = 外形下n
                NameString36(1) = "D="
                NameString36(2) = 0
                NameString36(3) = ""
                NameString36(4) = ""
                NameString36(5) = ""
                NameString36(6) = ""
                NameString36(7) = ""
                NameString36(8) = ""
                NameString36(9) = ""
                NameString36(10) = ""
                NameString36(11) = ""
                NameString36(12) = ""
                NameString36(13) = ""
                NameString36(14) = ""
                NameString36(15) = ""
                NameString36(16) = ""
                NameString36(17) = ""
                NameString36(18) = ""
                NameString36(19) = ""
                NameString36(20) = ""
                NameString36(21) = ""
                NameString36(22) = ""
                NameString36(23) = ""
                NameString36(24) = ""
                NameString36(25) = ""
                NameString36(26) = ""
                NameString36(27) = ""
                NameString36(28) = ""
                NameString36(29) = ""
                NameString36(30) = ""
                NameString36(31) = ""
                NameString36(32) = ""
                NameString36(33) = ""
                NameString36(34) = ""
                NameString36(35) = ""
                NameString36(36) = ""
                NameString36(37) = ""
                NameString36(38) = ""
                NameString36(39) = ""
                NameString36(40) = ""
                NameString36(41) = ""
                NameString36(42) = ""
                NameString36(43) = ""
                NameString36(44) = ""
                NameString36(45) = ""
                NameString36(46) = ""
                NameString36(47) = ""
                NameString36(48) = ""
                NameString36(49) = ""

                '必要な項目をすべて、カンマで区切ってWriteLineで書き込む
                NameString37 = String.Join(",", NameString36)
                sw.WriteLine(NameString37)

                ' Closing flushes the buffered lines. The append to the system file above is
                ' complete only after this call returns.
                sw.Close()

        End Select


        Select Case 解析e
            Case 2, 4

                ' Cases 2 and 4 also call 全歯面2表示, but only when CheckBox32 is checked. Case 3
                ' never does.
                If HomeDetailSettingsForm.Instance.CheckBox32.Checked = True Then
                    全歯面2表示()
                End If

        End Select

        Select Case が
            ' The sets differ: mode 34 writes the user file but skips this import, and mode 36
            ' imports without writing a user file.
            Case 1, 36

                ImportToothFlankDataB()

        End Select

    End Sub

#End Region

End Class
