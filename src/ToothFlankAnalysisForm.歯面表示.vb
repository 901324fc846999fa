' Draws tooth flank point rows on the 図解析図 views through its 線画Ｂ routine. 全歯面2表示 replays the rows
' stored in 歯面２.txt once per sheet, turning each sheet one step further, and shows percent
' progress. ImportToothFlankDataB plots a file the user picks, using one fixed angle. 歯面１Ｂ
' computes flank rows, draws them and appends them to a chosen file and to 歯面２.txt, which is the
' file 全歯面2表示 reads. Rows are Shift_JIS and comma-separated, and the third field is a command
' code. With Option Strict Off, the text fields go straight into arithmetic and comparisons as
' numbers.
Option Strict Off
Option Explicit On
Partial Public Class ToothFlankAnalysisForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Replays 歯面２.txt once for each sheet, rotating every row's points about the Z axis by that
	''' sheet's angle. Each row is joined to the previous point by a call to 線画Ｂ. TextBox12 and
	''' TextBox11 are read at the start and written back at the end.
	''' </summary>
	Public Sub 全歯面2表示()
		
		Dim データ() As Double

		' This is a newly constructed 設定表示設定, not its Instance, so TextBox12 and TextBox11 hold
		' whatever that new form starts with.
		Dim フォーム As New 設定表示設定
		Dim 初期設定値 As New 設計諸元設計
		
		Dim デフォルトリードライン数, デフォルトラック量, モジュール, 圧力角 As Double
		Dim 歯数, 歯幅, ねじれ角, 歯数B As Double
		Dim かみあい始め小径, かみあい終わり小径 As Double
		Dim デフォルトリード進み角度, オフセットＰ４, 切込み深さ, デフォルトオフセット２, 傾斜角度 As Double
		Dim 諸元12, 諸元32, 諸元33, 諸元34, 諸元35, 諸元36, 諸元38, 諸元39, 諸元40 As Double
		Dim 諸元41, 諸元42, 諸元43, 諸元45, 諸元46 As Double
		Dim 傾斜角度ラジアン, 線図枚数, TrayR As Double
		
		Dim π As Double = 3.14159265358979
		
		Dim FName As String
		Dim i, h, r As Double
		Dim どのデータ As String
		Dim X00, Y00, Z00, X90, Y90, Z90 As Double
		Dim 桁, 丸め値, 整数部 As Double
		
		ReDim データ(300)
		データ = 設計諸元設計.Instance.諸元設計()
		
		' Of these copied values, only 歯幅 (index 4) is used in the drawing below, for the sheet
		' count and the angle step.
		r = データ(11)
		歯数B = データ(1)
		ねじれ角 = データ(3)
		歯幅 = データ(4)
		諸元12 = データ(12)
		デフォルトラック量 = データ(13)
		圧力角 = データ(14)
		Dim 諸元15 As Double = データ(15)
		かみあい始め小径 = データ(16)
		かみあい終わり小径 = データ(17)
		歯数 = データ(18)
		デフォルトリードライン数 = データ(19)
		デフォルトリード進み角度 = データ(20)
		モジュール = データ(2)
		オフセットＰ４ = データ(31)
		諸元32 = データ(32)
		諸元33 = データ(33)
		諸元34 = データ(34)
		諸元35 = データ(35)
		諸元36 = データ(36)
		切込み深さ = データ(37)
		諸元38 = データ(38)
		諸元41 = データ(41)
		諸元42 = データ(42)
		諸元43 = データ(43)
		デフォルトオフセット２ = データ(44)
		諸元45 = データ(45)
		諸元46 = データ(46)
		諸元39 = データ(39)
		諸元40 = データ(40)
		傾斜角度 = データ(52)

		' This is the same file that 歯面１Ｂ appends its rows to.
		FName = GetExeAppPath() & "\System\各種データ\歯面２.txt"
		
		Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
		
		Dim MaxFlash As Double
		Dim 新フラッシュ As Double
		
        ' CDbl throws if either text box does not hold a number.
        MaxFlash = CDbl(フォーム.TextBox12.Text)
        新フラッシュ = CDbl(フォーム.TextBox11.Text)
		
		' If RadioButton3 is not checked, 線図枚数 stays 0 and the For loop below does not run, so
		' nothing is drawn. Abs lets a negative 歯幅 still give a positive count.
		If HomeDetailSettingsForm.Instance.RadioButton3.Checked Then
			線図枚数 = Math.Abs(歯幅)
		End If


        For h = 1 To 線図枚数

            ' The file is reopened for each sheet. The angle for sheet h is -2π-(h-1)·2π/|歯幅|. For
            ' example, with 歯幅 = 4, sheet 1 gets -2π (no net turn) and sheet 2 gets -2π-π/2.
            Using sr As New System.IO.StreamReader(FName, enc)
            傾斜角度ラジアン = -2.0 * π - (h - 1) * 2.0 * π / Math.Abs(歯幅)

            While sr.Peek() > -1

                どのデータ = sr.ReadLine()
                ' Fields 0 to 49 are read by index, so a row with fewer than 50 fields throws
                ' IndexOutOfRangeException.
                Dim values() As String = Split(どのデータ, ",")
                Dim closeb As String = values(0)
                Dim k0 As String = values(1)
                Dim k1 As String = values(2)
                Dim i1 As String = values(3)
                Dim i0 As String = values(4)
                Dim k2 As String = values(5)
                Dim X2 As String = values(6)
                Dim oper As String = values(7)
                Dim X1 As String = values(8)
                Dim Op As String = values(9)
                Dim Z1 As String = values(10)
                Dim Z2 As String = values(11)
                Dim k7 As String = values(12)
                Dim X7 As String = values(13)
                Dim Y7 As String = values(14)
                Dim k8 As String = values(15)
                Dim X3 As String = values(16)
                Dim Y3 As String = values(17)
                Dim k20 As String = values(18)
                ' Empty fields among these six become "0". X1, Z1 and k7 get no such default, so
                ' an empty value there fails when it is converted for the arithmetic.
                If (X7 = "") Then
                    X7 = 0
                End If
                If (Y7 = "") Then
                    Y7 = 0
                End If
                If (k8 = "") Then
                    k8 = 0
                End If
                If (X3 = "") Then
                    X3 = 0
                End If
                If (Y3 = "") Then
                    Y3 = 0
                End If
                If (k20 = "") Then
                    k20 = 0
                End If

                Dim k21 As String = values(19)
                Dim k22 As String = values(20)
                Dim k23 As String = values(21)
                Dim k24 As String = values(22)
                Dim k25 As String = values(23)
                Dim k26 As String = values(24)
                Dim k3 As String = values(25)
                Dim k9 As String = values(26)
                Dim k34 As String = values(27)
                Dim k38 As String = values(28)
                Dim k27 As String = values(29)
                Dim k28 As String = values(30)
                Dim k10 As String = values(31)
                Dim k11 As String = values(32)
                Dim k12 As String = values(33)
                Dim k13 As String = values(34)
                Dim k29 As String = values(35)
                Dim k30 As String = values(36)
                Dim k14 As String = values(37)
                Dim k15 As String = values(38)
                Dim k16 As String = values(39)
                Dim k17 As String = values(40)
                Dim k31 As String = values(41)
                Dim k32 As String = values(42)
                Dim k33 As String = values(43)
                Dim k35 As String = values(44)
                Dim k40 As String = values(45)
                Dim k44 As String = values(46)
                Dim k45 As String = values(47)
                Dim k50 As String = values(48)
                Dim k51 As String = values(49)


                '単独のシフトによる回転
                If k1 = 0 Then
                ElseIf k1 = 9 Then
                    ' A code of 9 stops reading for this sheet only. The next sheet reopens the
                    ' file and reads it again from the top.
                    Exit While

                Else
                    ' i is the line type passed to 線画Ｂ in sPoint(7).
                    i = 2
                    '第２変換
                    Dim X0 As Double
                    Dim Y0 As Double
                    Dim Z0 As Double
                    Dim X9 As Double
                    Dim Y9 As Double
                    Dim Z9 As Double

                    ' This is a plane rotation of (X1, Z1). At -2π it gives X0 = X1 and Y0 = Z1.
                    ' At -2π-π/2 (cos 0, sin -1) it gives X0 = -Z1 and Y0 = X1.
                    X0 = X1 * Math.Cos(傾斜角度ラジアン) + Z1 * Math.Sin(傾斜角度ラジアン)
                    Y0 = -X1 * Math.Sin(傾斜角度ラジアン) + Z1 * Math.Cos(傾斜角度ラジアン)
                    Z0 = k7

                    ' A second point, built from Y7 and X3, is turned by the same angle and takes
                    ' its height from k20.
                    X9 = Y7 * Math.Cos(傾斜角度ラジアン) + X3 * Math.Sin(傾斜角度ラジアン)
                    Y9 = -Y7 * Math.Sin(傾斜角度ラジアン) + X3 * Math.Cos(傾斜角度ラジアン)
                    Z9 = k20


                    'ライン 
                    If k1 = 11 Then
                    Else
                        ' Rows with code 11 only move the pen and draw nothing. Otherwise slots
                        ' 0–2 hold the current point, 3–5 the previous one, 10–15 the second pair,
                        ' 7 the line type and 8 the value 1. All other slots stay 0.
                        Dim sPoint(45) As Double
                        sPoint(0) = X0
                        sPoint(1) = Y0
                        sPoint(2) = Z0
                        sPoint(3) = X00
                        sPoint(4) = Y00
                        sPoint(5) = Z00
                        sPoint(10) = X9
                        sPoint(11) = Y9
                        sPoint(12) = Z9
                        sPoint(13) = X90
                        sPoint(14) = Y90
                        sPoint(15) = Z90
                        sPoint(7) = i
                        sPoint(8) = 1
                        図解析図.Instance.線画Ｂ(sPoint)
                    End If

                    ' The previous points are declared outside both loops, so they carry across
                    ' rows and across sheets. The first segment drawn starts at (0,0,0) unless a
                    ' code-11 row comes before it, and each new sheet connects to the last point
                    ' of the sheet before.
                    X00 = X0
                    Y00 = Y0
                    Z00 = Z0
                    X90 = X9
                    Y90 = Y9
                    Z90 = Z9
                End If
            End While

            End Using

            ' This gives the percent done, rounded to a whole number. With 線図枚数 = 3, h = 1 gives
            ' 33.33 → 33 and h = 2 gives 66.67 → 67.
            TrayR = 100 * h / 線図枚数
            桁 = 1
            丸め値 = TrayR
            丸め値 = 丸め値 * 桁
            整数部 = Int(丸め値)
            ' The test is strictly greater than 0.5, so an exact half rounds down. For example,
            ' 12.5 shows as 12.
            If 丸め値 - 整数部 > 0.5 Then
                整数部 = 整数部 + 1
            End If
            丸め値 = 整数部 / 桁
            TrayR = 丸め値

            図解析図.Instance.TextBox15.Text = TrayR

            図解析図.Instance.Refresh()

        Next h

        フォーム.TextBox12.Text = MaxFlash
        フォーム.TextBox11.Text = 新フラッシュ

    End Sub

    ''' <summary>
    ''' Lets the user pick a flank file and draws its points as connected lines in the analysis
    ''' views, all turned by the one angle of 設定表示設定's TextBox12 (degrees), with no per-sheet
    ''' turning.
    ''' </summary>
    Public Sub ImportToothFlankDataB()

        Dim π As Double = 3.14159265358979

        Dim データ() As Double

        ' Unlike 全歯面2表示, this reads the shared Instance, so the angle is the one currently shown
        ' to the user.
        Dim フォーム As 設定表示設定 = 設定表示設定.Instance
        Dim 初期設定値 As New 設計諸元設計

        Dim ねじれ角 As Double
        Dim デフォルトピッチ As Double
        Dim MyOpenFile As OpenFileDialog
        Dim Filepass As String
        Dim MaxFlash, 新フラッシュ As String
        Dim j As Double
        Dim 傾斜角度ラジアン As String
        Dim どのデータ As String
        Dim X00, Y00, Z00 As Double

        ReDim データ(300)
        データ = 設計諸元設計.Instance.BuildGearParameters()

        Dim デフォルトリードライン数, デフォルトラック量, モジュール, 圧力角 As Double
        Dim 歯数, 歯幅, 歯数B As Double
        Dim かみあい始め小径, かみあい終わり小径 As Double
        Dim デフォルトリード進み角度, オフセットＰ４, 切込み深さ, デフォルトオフセット２, 傾斜角度 As Double
        Dim 諸元12, 諸元32, 諸元33, 諸元34, 諸元35, 諸元36, 諸元38, 諸元39, 諸元40 As Double
        Dim 諸元41, 諸元42, 諸元43, 諸元45, 諸元46 As Double

        デフォルトピッチ = データ(11)
        歯数B = データ(1)
        ねじれ角 = データ(3)
        歯幅 = データ(4)
        諸元12 = データ(12)
        デフォルトラック量 = データ(13)
        圧力角 = データ(14)
        Dim 諸元15 As Double = データ(15)
        かみあい始め小径 = データ(16)
        かみあい終わり小径 = データ(17)
        歯数 = データ(18)
        デフォルトリードライン数 = データ(19)
        デフォルトリード進み角度 = データ(20)
        モジュール = データ(2)
        オフセットＰ４ = データ(31)
        諸元32 = データ(32)
        諸元33 = データ(33)
        諸元34 = データ(34)
        諸元35 = データ(35)
        諸元36 = データ(36)
        切込み深さ = データ(37)
        諸元38 = データ(38)
        諸元41 = データ(41)
        諸元42 = データ(42)
        諸元43 = データ(43)
        デフォルトオフセット２ = データ(44)
        諸元45 = データ(45)
        諸元46 = データ(46)
        諸元39 = データ(39)
        諸元40 = データ(40)
        傾斜角度 = データ(52)

        MyOpenFile = New OpenFileDialog()

        '相対パスで指定すると変になる？？
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked Then
            ' RadioButton7 and RadioButton8 open the same folder. If none of the three is checked,
            ' Filepass stays Nothing and the dialog opens at its own default folder.
            Filepass = GetExeAppPath() & "\User\歯面２外形データ"
        End If

        If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then
            Filepass = GetExeAppPath() & "\User\歯面２織面データ"
        End If
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked Then
            Filepass = GetExeAppPath() & "\User\歯面２織面データ"
        End If

        MyOpenFile.InitialDirectory = Filepass

        MyOpenFile.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
        ' If the dialog is cancelled, nothing is read or drawn.
        If MyOpenFile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            Dim myFileName As String
            myFileName = MyOpenFile.FileName
            Dim FName As String
            FName = myFileName
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

            ' 傾斜角度ラジアン is a String, so π·MaxFlash/180 is turned into text here and parsed back
            ' wherever Cos and Sin use it. For example, 30 becomes about 0.5236.
            MaxFlash = フォーム.TextBox12.Text
            新フラッシュ = フォーム.TextBox11.Text
            傾斜角度ラジアン = π * MaxFlash / 180
            Using sr As New System.IO.StreamReader(FName, enc)

            While sr.Peek() > -1

                どのデータ = sr.ReadLine()
                Dim values() As String = Split(どのデータ, ",")
                Dim closeb As String = values(0)
                Dim k0 As String = values(1)
                Dim k1 As String = values(2)
                Dim i1 As String = values(3)
                Dim i0 As String = values(4)
                Dim k2 As String = values(5)
                Dim X2 As String = values(6)
                Dim oper As String = values(7)
                Dim X1 As String = values(8)
                Dim Op As String = values(9)
                Dim Z1 As String = values(10)
                Dim Z2 As String = values(11)
                Dim k7 As String = values(12)
                Dim X7 As String = values(13)
                Dim Y7 As String = values(14)
                Dim k8 As String = values(15)
                Dim X3 As String = values(16)
                Dim Y3 As String = values(17)
                Dim k20 As String = values(18)
                Dim k21 As String = values(19)
                Dim k22 As String = values(20)
                Dim k23 As String = values(21)
                Dim k24 As String = values(22)
                Dim k25 As String = values(23)
                Dim k26 As String = values(24)
                Dim k3 As String = values(25)
                Dim k9 As String = values(26)
                Dim k34 As String = values(27)
                Dim k38 As String = values(28)
                Dim k27 As String = values(29)
                Dim k28 As String = values(30)
                Dim k10 As String = values(31)
                Dim k11 As String = values(32)
                Dim k12 As String = values(33)
                Dim k13 As String = values(34)
                Dim k29 As String = values(35)
                Dim k30 As String = values(36)
                Dim k14 As String = values(37)
                Dim k15 As String = values(38)
                Dim k16 As String = values(39)
                Dim k17 As String = values(40)
                Dim k31 As String = values(41)
                Dim k32 As String = values(42)
                Dim k33 As String = values(43)
                Dim k35 As String = values(44)
                Dim k40 As String = values(45)
                Dim k44 As String = values(46)
                Dim k45 As String = values(47)
                Dim k50 As String = values(48)
                Dim k51 As String = values(49)

                ' A code of 0 resets j, so the next point row starts a new polyline instead of
                ' joining the one before. A code of 9 ends the file.
                If k1 = 0 Then
                    j = 0

                ElseIf k1 = 9 Then
                    Exit While

                Else
                    j = j + 1
                    Dim Lineタイプ As Double

                    Lineタイプ = 2

                    '第２変換
                    Dim X9 As String
                    ' These are Strings as well, so the rotated values go through text before
                    ' reaching sPoint and X00. For example, with 30° and X1 = 10, Z1 = 0, X9 ≈
                    ' 8.660 and Y9 = -5.
                    Dim Y9 As String
                    Dim Z9 As String

                    ' 軸の直交軸（Ｐ点）への変換（第一変換）

                    X9 = X1 * Math.Cos(傾斜角度ラジアン) + Z1 * Math.Sin(傾斜角度ラジアン)
                    Y9 = -X1 * Math.Sin(傾斜角度ラジアン) + Z1 * Math.Cos(傾斜角度ラジアン)

                    Z9 = k7

                    'ライン

                    If j = 1 Then
                        ' At the first point of a polyline, the previous point is set to the point
                        ' itself, so 線画Ｂ receives a segment of zero length rather than one from a
                        ' stale point.
                        X00 = X9
                        Y00 = Y9
                        Z00 = Z9
                    End If


                    ' Only slots 0–5 and 7 are set here, so slots 10–15 reach 線画Ｂ as 0.
                    Dim sPoint(45) As Double
                    sPoint(0) = X9
                    sPoint(1) = Y9
                    sPoint(2) = Z9

                    sPoint(3) = X00
                    sPoint(4) = Y00
                    sPoint(5) = Z00

                    sPoint(7) = Lineタイプ


                    図解析図.Instance.線画Ｂ(sPoint)

                    ' The current point becomes the start of the next segment.
                    X00 = X9
                    Y00 = Y9
                    Z00 = Z9
                End If
            End While
            End Using


            図解析図.Instance.PictureBox1.Refresh()
            図解析図.Instance.PictureBox2.Refresh()
            図解析図.Instance.PictureBox3.Refresh()
            図解析図.Instance.PictureBox4.Refresh()

        End If
    End Sub


    '歯面１Ｂ
    Public Sub 歯面１Ｂ()
        ' The counterpart of 歯面１ for the other gear: CalculateToothFlank gives the points, they
        ' are drawn in green on 図解析図 through 線画Ｂ, and the rows go to the chosen file (BK0 1
        ' or 34) and to 歯面２.txt (TN 2 or 4). TextBox13 keeps the number of the last row written.
        Dim AR() As Double = ホーム.Instance.解析設定()
        ' TextBox13 holds the last row number written. Conversion throws if it is not numeric.
        Dim n As Double = HomeDetailSettingsForm2.Instance.TextBox13.Text
        ' Numbering of the new rows starts at n+1, and 線画Ｂ is passed in as the drawing callback.
        Dim 行 As List(Of String) = ToothSurfaceAnalysisForm.歯面線(AddressOf CalculateToothFlank, 設計各種.Instance.ToothSurfaceSpecificationB(), 設計各種.Instance.CalculateSimpleVariableRange(), n + 1, AddressOf 図解析図.Instance.線画Ｂ, True)
        ' For example, with n = 120 and 40 rows returned, TextBox13 becomes 160 and the next call
        ' starts at 161.
        HomeDetailSettingsForm2.Instance.TextBox13.Text = n + 行.Count
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' AR(5) decides whether the rows are added to the file named in TextBox14. AppendAllLines
        ' creates that file if it does not exist.
        Select Case AR(5)
            Case 1, 34
                System.IO.File.AppendAllLines(HomeDetailSettingsForm2.Instance.TextBox14.Text, 行, enc)
        End Select
        Select Case AR(33)
            Case 2, 4
                ' Rows appended here are the ones 全歯面2表示 replays later. That replay stops at the
                ' first row whose third field is 9.
                System.IO.File.AppendAllLines(GetExeAppPath() & "\System\各種データ\歯面２.txt", 行, enc)
        End Select
        ' Refreshing repaints 図特性図3 after the new rows are drawn.
        My.Forms.図特性図3.Refresh()
    End Sub
End Class
