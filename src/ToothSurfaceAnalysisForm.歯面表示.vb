' Draws the traced lines of a tooth flank on the 図解析図 view and stores them as text rows. 歯面線
' sweeps a flank routine over a grid of face positions and roll angles, draws the profile and
' cross-face lines through a line callback, and returns them as 50-field comma rows. 歯面１ numbers
' those rows from the counter in HomeDetailSettingsForm2.TextBox13 and appends them as Shift_JIS
' text to a chosen file, to 歯面１.txt, or to both. 全歯面1表示 reads 歯面１.txt back once per tooth and
' turns it by the tooth pitch, while 歯面1入力 replays a file the user picks, turned by the TextBox12
' angle. Every drawing goes through 図解析図.Instance.線画 with the current point in slots 0 to 2 and
' the previous one in slots 3 to 5, so each reader carries the last point of a chain from one row
' to the next.
Partial Public Class ToothSurfaceAnalysisForm
    Inherits System.Windows.Forms.Form

    '全歯面１表示（外形）
    Public Sub 全歯面1表示()
        ' Replays 歯面１.txt once per tooth, each time turned by a further tooth pitch, and shows the
        ' percentage done in 図解析図.TextBox14; TextBox12 and TextBox11 of this new 設定表示設定 instance
        ' are saved first and written back at the end.
        Dim 設定表示 As New 設定表示設定
        Dim 設計データ() As Double
        Dim 設計諸元 As New 設計諸元設計
        Dim pai As Double = 3.14159265358979
        ReDim 設計データ(300)
        設計データ = 設計諸元設計.Instance.諸元設計()
        Dim ピッチ_円半径 As Double = 設計データ(11)
        Dim 歯筋 As Double = 設計データ(1)
        ' 歯数 sets both the pitch step of the rotation and, through its absolute value, how many
        ' passes are made; a negative count turns the steps the other way.
        Dim 歯数 As Double = 設計データ(3)
        Dim bc As Double = 設計データ(4)
        Dim 内径_円半径 As Double = 設計データ(12)         '内径半径
        Dim 着角_円半径 As Double = 設計データ(13)         '着角半径
        Dim ねじれ角 As Double = 設計データ(14)
        Dim 外径_近似 As Double = 設計データ(15)
        Dim 大端基準丸み As Double = 設計データ(16)         '大端基準丸み
        Dim 倒れ量 As Double = 設計データ(17)           '倒れ量
        Dim 面取量 As Double = 設計データ(18)           '面取量
        Dim 内径L寸法 As Double = 設計データ(19)           '内径L寸法
        Dim cs As Double = 設計データ(20)
        Dim xys As Double = 設計データ(2)
        Dim 設計xe As Double = 設計データ(31)
        Dim 設計ys As Double = 設計データ(32)
        Dim 設計ye As Double = 設計データ(33)
        Dim 設計zs As Double = 設計データ(34)
        Dim 設計ze As Double = 設計データ(35)
        Dim φs As Double = 設計データ(36)
        Dim φe As Double = 設計データ(37)
        Dim φp As Double = 設計データ(38)
        Dim αx As Double = 設計データ(41)         'xシフト量（歯型補正と同じ）
        Dim αy As Double = 設計データ(42)         'yシフト量（歯型補正と同じ）
        Dim αθ As Double = 設計データ(43)
        Dim αφ As Double = 設計データ(44)
        Dim 大端分割 As Double = 設計データ(45)      '歯面表示の時だけ使用 大端分割
        Dim 小端分割 As Double = 設計データ(46)      '歯面表示の時だけ使用 小端分割
        Dim nl As Double = 設計データ(39)
        Dim nc As Double = 設計データ(40)
        Dim ncnt As Double = 設計データ(52)
        Dim s As String = GetExeAppPath() & "\System\各種データ\歯面１.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        ' The Text values convert implicitly to Double, so a non-numeric entry throws here before
        ' anything is drawn.
        Dim B5 As Double = 設定表示.TextBox12.Text
        Dim B6 As Double = 設定表示.TextBox11.Text

        Dim phi_max As Double     '最大本数
        Dim phi As Double
        ' phi_max is set only when RadioButton3 is checked; otherwise it stays 0, the loop From 1
        ' To 0 runs no pass, and nothing is drawn.
        If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
            phi_max = Math.Abs(歯数)
        Else
        End If

        ' These are declared outside both loops, so the last point stays in place across rows and
        ' across teeth; a code 11 row replaces it without drawing, which keeps separate chains
        ' from being joined.
        Dim 前回_x As Double
        Dim 前回_y As Double
        Dim 前回_z As Double
        Dim 前回側面_x As Double
        Dim 前回側面_y As Double
        Dim 前回側面_z As Double

        '歯型（ワークデータ）送る量
        Dim stpcnt As Double
        ' One pass per tooth; the reader is opened again each time because the pass before read
        ' the file to its end.
        For stpcnt = 1 To phi_max
            '歯型（ワークデータ）
            Dim r As System.IO.StreamReader = New System.IO.StreamReader _
                       (s, enc)
            Try
            ' The angle for pass k is -2π + (k-1)·2π/歯数: with 20 teeth, pass 1 gives -2π, which is
            ' the same as no turn, and pass 2 gives -2π + π/10, so the steps are 18°.
            phi = (-2 * pai + (stpcnt - 1) * 2 * pai / 歯数)

            ' 1行ずつ読み込む
            While r.Peek() > -1
                Dim buf As String = r.ReadLine()

                ' Fields up to index 49 are read below, so each row needs at least 50
                ' comma-separated fields or the indexing throws; the rows from 歯面線 have exactly
                ' 50.
                Dim strary As String() = Split(buf, ",")
                Dim 削除フラグ As String   '0
                Dim データ種類 As String   '1
                Dim データ名称 As String   '2
                Dim 通し番号 As String  '3
                Dim 識別1 As String  '4
                Dim xs As String   '5
                Dim x1 As String   '6
                Dim xe As String   '7
                Dim ys As String   '8
                Dim y1 As String   '9
                Dim y2 As String  '10
                Dim ye As String  '11
                Dim z1 As String  '12
                Dim zs As String  '13
                Dim xt As String  '14
                Dim ze As String  '15
                Dim yt As String  '16
                Dim kjr As String  '17
                Dim 識別2 As String '18
                Dim 自由設定1 As String '19
                Dim 自由設定2 As String '20
                Dim 自由設定3 As String '21
                Dim 自由設定4 As String '22
                Dim 自由設定5 As String '23
                Dim 自由設定6 As String '24
                Dim 自由設定7 As String '25
                Dim 自由設定8 As String '26
                Dim s_xt As String '27
                Dim s_yt As String '28
                Dim s_xs As String '29
                Dim s_x1 As String '30
                Dim s_xe As String '31
                Dim s_ys As String '32
                Dim s_y1 As String '33
                Dim s_y2 As String '34
                Dim s_ye As String '35
                Dim s_x2 As String '36
                Dim s_y3 As String '37
                Dim s_1 As String '38
                Dim s_2 As String '39
                Dim s_3 As String '40
                Dim s_4 As String '41
                Dim s_5 As String '42
                Dim 側面_xt As String '43
                Dim 側面_yt As String '44
                Dim 側面_x1 As String '45
                Dim 側面_x2 As String '46
                Dim 側面_xe As String '47
                Dim 側面_y1 As String '48
                Dim 側面_y2 As String '49
                Dim 側面_ye As String '50
                削除フラグ = strary(0)
                データ種類 = strary(1)
                データ名称 = strary(2)
                通し番号 = strary(3)
                識別1 = strary(4)
                xs = strary(5)
                x1 = strary(6)
                xe = strary(7)
                ys = strary(8)
                y1 = strary(9)
                y2 = strary(10)
                ye = strary(11)
                z1 = strary(12)
                zs = strary(13)
                xt = strary(14)
                ze = strary(15)
                yt = strary(16)
                kjr = strary(17)
                識別2 = strary(18)
                ' Blank fields become 0 so that the implicit Double conversions below do not fail;
                ' rows from 歯面線 leave fields 13 to 18 blank, so their side point is (0, 0, 0).
                If zs = "" Then zs = 0
                If xt = "" Then xt = 0
                If ze = "" Then ze = 0
                If yt = "" Then yt = 0
                If kjr = "" Then kjr = 0
                If 識別2 = "" Then 識別2 = 0
                自由設定1 = strary(19)
                自由設定2 = strary(20)
                自由設定3 = strary(21)
                自由設定4 = strary(22)
                自由設定5 = strary(23)
                自由設定6 = strary(24)
                自由設定7 = strary(25)
                自由設定8 = strary(26)
                s_xt = strary(27)
                s_yt = strary(28)
                s_xs = strary(29)
                s_x1 = strary(30)
                s_xe = strary(31)
                s_ys = strary(32)
                s_y1 = strary(33)
                s_y2 = strary(34)
                s_ye = strary(35)
                s_x2 = strary(36)
                s_y3 = strary(37)
                s_1 = strary(38)
                s_2 = strary(39)
                s_3 = strary(40)
                s_4 = strary(41)
                s_5 = strary(42)
                側面_xt = strary(43)
                側面_yt = strary(44)
                側面_x1 = strary(45)
                側面_x2 = strary(46)
                側面_xe = strary(47)
                側面_y1 = strary(48)
                側面_y2 = strary(49)

                ' The code is compared as a number; code 0 rows, which are the separators 歯面線
                ' writes, are skipped entirely and leave the previous point as it was.
                If データ名称 = 0 Then
                Else

                    ' Code 9 ends the reading of the file for this tooth only; the next pass opens
                    ' it again.
                    If データ名称 = 9 Then Exit While

                    Dim snt As Double = 1 'スピードは100,と200,の比で決まる
                    'ワークデータに回転分を加えてそこで移動する
                    Dim s_xt0 As Double = ys * Math.Cos(phi) + y2 * Math.Sin(phi)
                    Dim s_ye0 As Double = -ys * Math.Sin(phi) + y2 * Math.Cos(phi)
                    Dim s_zt0 As Double = z1
                    ' The side point uses xt and yt in the same plane and 識別2 as its height,
                    ' turned by the same angle.
                    Dim 側面_xe0 As Double = xt * Math.Cos(phi) + yt * Math.Sin(phi)
                    Dim 側面_ye0 As Double = -xt * Math.Sin(phi) + yt * Math.Cos(phi)
                    Dim 側面_zt0 As Double = 識別2

                    '回転させたら、歯筋の条件が必要

                    Select Case データ名称
                        ' A code 11 row draws nothing, but the previous point is still updated
                        ' after the Select, so it opens a new chain.
                        Case 11
                        Case Else
                            '表示（ワークデータ）
                            Dim a(45) As Double

                            ' Slots 0 to 2 hold the current point, 3 to 5 the previous one, 10 to
                            ' 15 the same pair for the side point, and 7 and 8 are set to 1, as in
                            ' the other 線画 callers here.
                            a(0) = s_xt0
                            a(1) = s_ye0
                            a(2) = s_zt0

                            a(3) = 前回_x
                            a(4) = 前回_y
                            a(5) = 前回_z

                            a(10) = 側面_xe0
                            a(11) = 側面_ye0
                            a(12) = 側面_zt0

                            a(13) = 前回側面_x
                            a(14) = 前回側面_y
                            a(15) = 前回側面_z

                            a(7) = snt
                            a(8) = 1

                            Call 図解析図.Instance.線画(a)
                    End Select

                    前回_x = s_xt0
                    前回_y = s_ye0
                    前回_z = s_zt0
                    前回側面_x = 側面_xe0
                    前回側面_y = 側面_ye0
                    前回側面_z = 側面_zt0
                End If

            End While
            Finally
            r.Close()
            End Try

            Dim x As Double
            Dim keta As Double
            Dim xr As Double
            Dim xi As Double
            ' Percent done, rounded to a whole number because keta is 1; a fraction of exactly .5
            ' rounds down since the test is strict. With 3 teeth the display reads 33, 67 and then
            ' 100.
            x = 100 * stpcnt / phi_max
            keta = 1 '（小数点以下桁数）
            xr = x
            xr = xr * keta
            xi = Int(xr)
            If xr - xi > 0.5 Then xi = xi + 1
            xr = xi / keta
            x = xr
            図解析図.Instance.TextBox14.Text = x
            図解析図.Instance.Refresh()
        Next

        設定表示.TextBox12.Text = B5
        設定表示.TextBox11.Text = B6
    End Sub
    '歯面１入力
    Public Sub 歯面1入力()
        ' Lets the user pick a row file and draws its chains once, turned by the TextBox12 angle,
        ' then refreshes the four picture boxes of 図解析図.
        Dim 設定表示 As 設定表示設定 = 設定表示設定.Instance
        Dim 設計データ() As Double
        Dim 設計諸元 As New 設計諸元設計
        Dim pai As Double = 3.14159265358979
        ReDim 設計データ(300)
        設計データ = 設計諸元設計.Instance.諸元設計()
        Dim ピッチ_円半径 As Double = 設計データ(11)
        Dim 歯筋 As Double = 設計データ(1)
        Dim 歯数 As Double = 設計データ(3)
        Dim bc As Double = 設計データ(4)
        Dim 内径_円半径 As Double = 設計データ(12)         '内径半径
        Dim 着角_円半径 As Double = 設計データ(13)         '着角半径
        Dim ねじれ角 As Double = 設計データ(14)
        Dim 外径_近似 As Double = 設計データ(15)
        Dim 大端基準丸み As Double = 設計データ(16)         '大端基準丸み
        Dim 倒れ量 As Double = 設計データ(17)           '倒れ量
        Dim 面取量 As Double = 設計データ(18)           '面取量
        Dim 内径L寸法 As Double = 設計データ(19)           '内径L寸法
        Dim cs As Double = 設計データ(20)
        Dim xys As Double = 設計データ(2)
        Dim 設計xe As Double = 設計データ(31)
        Dim 設計ys As Double = 設計データ(32)
        Dim 設計ye As Double = 設計データ(33)
        Dim 設計zs As Double = 設計データ(34)
        Dim 設計ze As Double = 設計データ(35)
        Dim φs As Double = 設計データ(36)
        Dim φe As Double = 設計データ(37)
        Dim φp As Double = 設計データ(38)
        Dim αx As Double = 設計データ(41)         'xシフト量（歯型補正と同じ）
        Dim αy As Double = 設計データ(42)         'yシフト量（歯型補正と同じ）
        Dim αθ As Double = 設計データ(43)
        Dim αφ As Double = 設計データ(44)
        Dim 大端分割 As Double = 設計データ(45)      '歯面表示の時だけ使用 大端分割
        Dim 小端分割 As Double = 設計データ(46)      '歯面表示の時だけ使用 小端分割
        Dim nl As Double = 設計データ(39)
        Dim nc As Double = 設計データ(40)
        Dim ncnt As Double = 設計データ(52)
        Dim strfilter As String
        Dim OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
        'OpenFileダイアログボックス生成
        OpenFileDialog1 = New OpenFileDialog()
        ' The start folder follows the HomeDetailSettingsForm radio buttons, and 7 and 8 both lead
        ' to the 織面 folder; if none is checked, strfolder stays Nothing.
        Dim strfolder As String
        'フォルダ設定
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            strfolder = GetExeAppPath() & "\User\歯面１外形データ"
        End If

        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            strfolder = GetExeAppPath() & "\User\歯面１織面データ"
        End If

        If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            strfolder = GetExeAppPath() & "\User\歯面１織面データ"
        End If
        'フォルダ設定
        OpenFileDialog1.InitialDirectory = strfolder
        'フィルタの設定
        strfilter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
        OpenFileDialog1.Filter = strfilter
        Dim s As String 'ファイル名
        Dim tam0 As String
        Dim tam1 As String
        Dim tam2 As String
        ' Cancelling the dialog skips the whole replay and leaves the view untouched.
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            s = OpenFileDialog1.FileName
            Dim fname As String
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
            '読み込み用ファイルをすべて開く（これが大事）
            '点順処理
            fname = s
            ' tam0 is the TextBox12 angle (degrees) in radians, as 歯面線 turns the flank, and the
            ' same angle applies to every row of the file.
            tam1 = 設定表示.TextBox12.Text
            tam2 = 設定表示.TextBox11.Text
            ' For example, 30 in TextBox12 gives π/6 ≈ 0.5236.
            tam0 = pai * tam1 / 180
            ' The reader is closed in Finally, so the file is released even when a row fails to
            ' convert.
            Dim sr0 As System.IO.StreamReader = New System.IO.StreamReader _
                    (fname, enc)
            Try
            ' pp0 counts the points in the current chain, and ppx0 to ppz0 hold the point before.
            Dim pp0 As Double
            Dim ppx0 As Double
            Dim ppy0 As Double
            Dim ppz0 As Double

            ' 1行ずつ読み込む
            While sr0.Peek() > -1

                Dim buf As String = sr0.ReadLine()

                Dim strary As String() = Split(buf, ",")
                Dim 削除フラグ As String   '0
                Dim データ種類 As String   '1
                Dim データ名称 As String   '2
                Dim 通し番号 As String  '3
                Dim 識別1 As String  '4
                Dim xs As String   '5
                Dim x1 As String   '6
                Dim xe As String   '7
                Dim ys As String   '8
                Dim y1 As String   '9
                Dim y2 As String  '10
                Dim ye As String  '11
                Dim z1 As String  '12
                Dim zs As String  '13
                Dim xt As String  '14
                Dim ze As String  '15
                Dim yt As String  '16
                Dim kjr As String  '17
                Dim 識別2 As String '18
                Dim 自由設定1 As String '19
                Dim 自由設定2 As String '20
                Dim 自由設定3 As String '21
                Dim 自由設定4 As String '22
                Dim 自由設定5 As String '23
                Dim 自由設定6 As String '24
                Dim 自由設定7 As String '25
                Dim 自由設定8 As String '26
                Dim s_xt As String '27
                Dim s_yt As String '28
                Dim s_xs As String '29
                Dim s_x1 As String '30
                Dim s_xe As String '31
                Dim s_ys As String '32
                Dim s_y1 As String '33
                Dim s_y2 As String '34
                Dim s_ye As String '35
                Dim s_x2 As String '36
                Dim s_y3 As String '37
                Dim s_1 As String '38
                Dim s_2 As String '39
                Dim s_3 As String '40
                Dim s_4 As String '41
                Dim s_5 As String '42
                Dim 側面_xt As String '43
                Dim 側面_yt As String '44
                Dim 側面_x1 As String '45
                Dim 側面_x2 As String '46
                Dim 側面_xe As String '47
                Dim 側面_y1 As String '48
                Dim 側面_y2 As String '49
                Dim 側面_ye As String '50
                削除フラグ = strary(0)
                データ種類 = strary(1)
                データ名称 = strary(2)
                通し番号 = strary(3)
                識別1 = strary(4)
                xs = strary(5)
                x1 = strary(6)
                xe = strary(7)
                ys = strary(8)
                y1 = strary(9)
                y2 = strary(10)
                ye = strary(11)
                z1 = strary(12)
                zs = strary(13)
                xt = strary(14)
                ze = strary(15)
                yt = strary(16)
                kjr = strary(17)
                識別2 = strary(18)
                自由設定1 = strary(19)
                自由設定2 = strary(20)
                自由設定3 = strary(21)
                自由設定4 = strary(22)
                自由設定5 = strary(23)
                自由設定6 = strary(24)
                自由設定7 = strary(25)
                自由設定8 = strary(26)
                s_xt = strary(27)
                s_yt = strary(28)
                s_xs = strary(29)
                s_x1 = strary(30)
                s_xe = strary(31)
                s_ys = strary(32)
                s_y1 = strary(33)
                s_y2 = strary(34)
                s_ye = strary(35)
                s_x2 = strary(36)
                s_y3 = strary(37)
                s_1 = strary(38)
                s_2 = strary(39)
                s_3 = strary(40)
                s_4 = strary(41)
                s_5 = strary(42)
                側面_xt = strary(43)
                側面_yt = strary(44)
                側面_x1 = strary(45)
                側面_x2 = strary(46)
                側面_xe = strary(47)
                側面_y1 = strary(48)
                側面_y2 = strary(49)

                ' Field 0 holding 1.2, 1.3 or 0, or a code of 0 or 2, restarts the chain without
                ' drawing. Code 11 is not a reset here, so chains break only at such rows; in rows
                ' from 歯面線, field 0 holds the row number.
                If 削除フラグ = 1.2 Or 削除フラグ = 1.3 Then
                    pp0 = 0
                ElseIf 削除フラグ = 0 Then
                    pp0 = 0
                ElseIf データ名称 = 0 Then
                    pp0 = 0
                ElseIf データ名称 = 2 Then
                    pp0 = 0
                Else
                    ' Code 9 stops the reading; any rows after it are ignored.
                    If データ名称 = 9 Then Exit While


                    pp0 += 1

                    Dim snt As Double = 1 'スピードは100,と200,の比で決まる
                    Dim ppx As String
                    Dim ppy As String
                    Dim ppz As String

                    ' Same turn as in 全歯面1表示: with tam0 = 90° the point (x, y) becomes (y, -x).
                    ppx = (ys * Math.Cos(tam0) + y2 * Math.Sin(tam0))
                    ppy = (-ys * Math.Sin(tam0) + y2 * Math.Cos(tam0))
                    ppz = z1

                    ' For the first point of a chain, the previous point is set to the point
                    ' itself, so the first 線画 call gets a zero-length segment and real segments
                    ' begin with the second point.
                    If pp0 = 1 Then
                        ppx0 = ppx
                        ppy0 = ppy
                        ppz0 = ppz
                    End If
                    ' Slots 0 to 2 hold the current point and 3 to 5 the previous one; no side
                    ' point is sent here.
                    Dim dta(45) As Double
                    dta(0) = ppx
                    dta(1) = ppy
                    dta(2) = ppz

                    dta(3) = ppx0
                    dta(4) = ppy0
                    dta(5) = ppz0

                    dta(7) = snt
                    dta(8) = 1

                    '線画の中は、dta(7) =　速度　進む距離に速度をかけた量　では線が反転でる　意味不明
                    Call 図解析図.Instance.線画(dta)
                    ' The stored previous point moves on only after drawing, so each call links
                    ' two points in file order.
                    ppx0 = ppx
                    ppy0 = ppy
                    ppz0 = ppz
                End If
            End While
            Finally
            ' Closed in Finally, so the file is released even when a row throws.
            sr0.Close()
            End Try
            図解析図.Instance.PictureBox1.Refresh()
            図解析図.Instance.PictureBox2.Refresh()
            図解析図.Instance.PictureBox3.Refresh()
            図解析図.Instance.PictureBox4.Refresh()
        End If

    End Sub
    '歯面１
    Public Sub 歯面１()
        ' One pass over the flank: 歯面線 computes it with 歯面計算 and draws it on 図解析図. The rows
        ' go to the file chosen in 歯面１コントロール (BK0 1 or 34) and to 歯面１.txt (TN 2 or 4), and
        ' TextBox13 keeps the number of the last row written.
        Dim DATA0() As Double = ホーム.Instance.解析設定()
        ' n is the number of the last row written so far, converted from the text box; the new
        ' rows are numbered from n + 1.
        Dim n As Double = HomeDetailSettingsForm2.Instance.TextBox13.Text
        Dim 行 As List(Of String) = 歯面線(AddressOf 歯面計算, 設計各種.Instance.歯面諸元(), 設計各種.Instance.変数範囲簡易(), n + 1, AddressOf 図解析図.Instance.線画)
        ' With n = 100 and 25 new rows, the rows are numbered 101 to 125 and the box then holds
        ' 125.
        HomeDetailSettingsForm2.Instance.TextBox13.Text = n + 行.Count
        ' Shift_JIS matches the encoding the two readers use.
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' AppendAllLines creates the file if it is absent and adds to its end, so repeated calls
        ' pile up rows; both targets can receive the same rows.
        Select Case DATA0(5)
            Case 1, 34
                System.IO.File.AppendAllLines(HomeDetailSettingsForm2.Instance.TextBox14.Text, 行, enc)
        End Select
        ' 歯面１.txt is the file 全歯面1表示 reads back, drawing one copy per tooth.
        Select Case DATA0(33)
            Case 2, 4
                System.IO.File.AppendAllLines(GetExeAppPath() & "\System\各種データ\歯面１.txt", 行, enc)
        End Select
        図解析図.Instance.Refresh()
    End Sub

    ''' <summary>
    ''' Sweeps a flank over the face positions K(2) to K(3) and the roll angles K(4) to K(5) of a
    ''' simple variable range, with the inputs laid out as 解析接触面等 lays them out for its tooth
    ''' points. 計算 returns each point in slots 25 to 27; it is turned by the angle in
    ''' 設定表示設定.TextBox12 (degrees) and mirrored for RadioButton35. The profiles at each face
    ''' position and the lines across the face are drawn with 線 and returned as rows of 50 fields
    ''' numbered from n: code 11 starts a line, 1 continues it, and a row coded 0 stands between
    ''' lines (歯面1入力 breaks its chains there). The origin, which the point routines
    ''' return outside the tip, breaks a line.
    ''' </summary>
    Friend Shared Function 歯面線(ByVal 計算 As Func(Of Double(), Double()), ByVal 面() As Double, ByVal K() As Double, ByVal n As Double, ByVal 線 As Action(Of Double()), Optional ByVal 歯車２ As Boolean = False) As List(Of String)
        Dim pai As Double = 3.14159265358979
        Dim 諸元() As Double = 設計諸元設計.Instance.諸元設計()
        Dim 歯車() As Double = 設定歯車設定.Instance.歯車設定()
        Dim 表示() As Double = 設定表示設定.Instance.表示設定()
        ' CDbl throws on a non-numeric TextBox12; for example, 45 gives 0.785 rad.
        Dim 回転 As Double = pai * CDbl(設定表示設定.Instance.TextBox12.Text) / 180
        ' With RadioButton35 checked, x is negated before the turn, which mirrors the flank across
        ' the y axis.
        Dim 向き As Double = If(設定歯車設定.Instance.RadioButton35.Checked, -1, 1)
        ' The grid density scales with display setting 23: 1.5 gives 30 steps, and 0 gives CInt(0)
        ' = 0, which is lifted to 1 so the division below never uses zero.
        Dim NW As Integer = Math.Max(1, CInt(20 * 表示(23)))
        ' Same for the face direction: display setting 24 × 10, at least 1.
        Dim NL As Integer = Math.Max(1, CInt(10 * 表示(24)))
        ' The grid holds (NW+1) × (NL+1) points; a cell left Nothing marks a point that was not
        ' drawn.
        Dim P(NW, NL)() As Double
        ' 外形表示 (RadioButton6) has no points of its own: the flank is computed as for 面表示１ and only its edges are drawn.
        Dim 外形 As Boolean = HomeDetailSettingsForm.Instance.RadioButton6.Checked
        ' 計算 is run with RadioButton7 checked, and RadioButton6 is checked again after the sweep.
        If 外形 Then HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        For i = 0 To NW
            For j = 0 To NL
                ' A new input array for each point, so no values left by the call before can leak
                ' into it.
                Dim XH(60) As Double
                XH(1) = 諸元(2) : XH(5) = 諸元(13) : XH(6) = 諸元(71)
                XH(7) = 諸元(58) : XH(8) = 諸元(59) : XH(9) = 諸元(60)
                ' XH(10) is the pitch radius of the gear computed: 諸元(17) for gear 1, centre distance 諸元(11) less it for gear 2.
                XH(10) = If(歯車２, 諸元(11) - 諸元(17), 諸元(17)) : XH(11) = 諸元(18) : XH(12) = 諸元(19) : XH(13) = K(32)
                XH(14) = 面(2) : XH(16) = 面(4) : XH(17) = 諸元(77) : XH(23) = 歯車(13)
                ' XH(30) to XH(35) take 諸元(61) to 諸元(66).
                For s = 30 To 35
                    XH(s) = 諸元(s + 31)
                Next
                ' Face position for column j: with K(2) = 0, K(3) = 10 and NL = 10, column 3 gives
                ' 3.
                XH(2) = K(2) + (K(3) - K(2)) * j / NL
                ' Roll angle for row i, spread the same way from K(4) to K(5) over NW steps.
                XH(3) = K(4) + (K(5) - K(4)) * i / NW
                XH = 計算(XH)
                ' Only x and y are tested, so a point with both at 0 is left out whatever its z
                ' is.
                If XH(25) <> 0 Or XH(26) <> 0 Then
                    Dim x As Double = 向き * XH(25)
                    ' Same turn as the readers use: x' = x·cos + y·sin and y' = -x·sin + y·cos.
                    ' The stored rows are already turned, and 歯面1入力 turns them again by its own
                    ' angle.
                    P(i, j) = New Double() {x * Math.Cos(回転) + XH(26) * Math.Sin(回転), -x * Math.Sin(回転) + XH(26) * Math.Cos(回転), XH(27)}
                End If
            Next
        Next
        If 外形 Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        Dim 行 As New List(Of String)
        ' Pass 0 walks the roll angles at each face position, which gives the profiles; pass 1
        ' walks the face positions at each roll angle, which gives the lines across the face. With
        ' NW = 20 and NL = 10 and every point valid, that makes 462 point rows and 31 separators,
        ' 493 rows in all.
        For 向 = 0 To 1
            ' In outline mode the step equals the upper bound, so only the first and last lines of
            ' each pass are drawn: with NL = 10 and NW = 20, 64 point rows and 3 separators.
            For a = 0 To If(向 = 0, NL, NW) Step If(外形, If(向 = 0, NL, NW), 1)
                ' The previous point is cleared at each line, so lines never join end to start.
                Dim 前() As Double = Nothing
                For b = 0 To If(向 = 0, NW, NL)
                    Dim 点() As Double = If(向 = 0, P(b, a), P(a, b))
                    If 点 IsNot Nothing Then
                        ' A gap or a new line gets a code 0 row with 50 fields, except before the
                        ' very first row, so readers stop the chain here.
                        If 前 Is Nothing AndAlso 行.Count > 0 Then 行.Add(n + 行.Count & ",D=,0" & New String(","c, 47))
                        Dim ss(49) As String
                        ' Numbering follows the list length, so separators use numbers too and the
                        ' rows stay consecutive from n.
                        ss(0) = n + 行.Count
                        ss(1) = "D="
                        ' Code 11 opens a chain, and 全歯面1表示 draws nothing for it; code 1 continues
                        ' the chain.
                        ss(2) = If(前 Is Nothing, 11, 1)
                        ' x, y and z go into fields 8, 10 and 12, which the readers take as ys, y2
                        ' and z1; String.Join writes the unset fields as empty.
                        ss(8) = 点(0)
                        ss(10) = 点(1)
                        ss(12) = 点(2)
                        行.Add(String.Join(",", ss))
                        ' The segment from the previous point is drawn only when there is one;
                        ' d(7) is 2 for the second gear and 1 otherwise.
                        If 前 IsNot Nothing Then
                            Dim d(45) As Double
                            d(0) = 点(0) : d(1) = 点(1) : d(2) = 点(2)
                            d(3) = 前(0) : d(4) = 前(1) : d(5) = 前(2)
                            d(7) = If(歯車２, 2, 1) : d(8) = 1
                            線(d)
                        End If
                    End If
                    前 = 点
                Next
            Next
        Next
        ' The rows come back in drawing order, numbered from n, ready for 歯面１ to append.
        Return 行
    End Function
End Class
