Imports System.IO
Imports System.Text

Partial Public Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    '１６　設計図・スタート

    Private Sub Button16_Click_1(sender As Object, e As EventArgs) Handles Button16.Click

        'Shift_JISを取得する
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")

        'OpenFileDialogクラスのインスタンスを作成
        Dim openFileDialog1 As New OpenFileDialog()

        Dim FOLDER_PATH As String = ""

        Dim カレントフォルダ As String

        カレントフォルダ = GetExeAppPath() & "\User\設計図"

        ' The dialog opens in User\設計図 under the executable's folder, but the user may browse
        ' anywhere.
        openFileDialog1.InitialDirectory = カレントフォルダ
        openFileDialog1.Filter = _
    "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        If openFileDialog1.ShowDialog(Me) = _
           Windows.Forms.DialogResult.OK Then
            '選択されたファイル名を取得する
            Dim ファイル名 As String

            ファイル名 = openFileDialog1.FileName 'フルパス取得

            ' Despite its name, FOLDER_PATH holds the full file path. It stays the empty
            ' string only when the dialog is not confirmed.
            FOLDER_PATH = ファイル名

            Dim strFileNameNoExt As String
            strFileNameNoExt = System.IO.Path.GetFileNameWithoutExtension(FOLDER_PATH)

            ' Only the file name without folder or extension is shown, e.g. "A01" for
            ' "…\User\設計図\A01.txt".
            Instance.TextBox103.Text = strFileNameNoExt

        End If

        ' On cancel nothing is read and no field is touched.
        If FOLDER_PATH = "" Then
            Exit Sub
        End If

        'ファイルを開く
        Dim sr As StreamReader = New StreamReader(FOLDER_PATH, enc)
        Try

        Dim 鋼種名 As String
        Dim 型番 As String
        Dim 使用素材 As String
        Dim JIS番号 As String
        Dim ローストモジュール As String
        Dim 輪帯 As String
        Dim 軸径 As String
        Dim ノズルのすきま As String
        Dim 歯丈 As String
        Dim 使用箇所 As String
        Dim 歯車用途 As String
        Dim 首の径 As String
        Dim 首の幅 As String
        Dim 歯1 As String
        Dim 歯2 As String
        Dim 外径 As String
        Dim 歯底の円弧 As String
        Dim 材質番号 As String
        Dim 備考 As String
        Dim 歯溝 As String

        Dim 鋼種名_3 As String
        Dim 型番_3 As String
        Dim 使用素材_3 As String
        Dim JIS番号_3 As String
        Dim ローストモジュール_3 As String
        Dim 出荷時衝撃値表記 As String
        Dim 出荷時衝撃値 As Double
        Dim 設計ノイズ表記 As Double
        Dim 外周 As String
        Dim 歯丈_3 As String
        Dim 使用箇所_3 As String
        Dim 面の使用 As String
        Dim タイプ種類 As String
        Dim 中空の有無 As String
        Dim 歯面形状仕上げは必要か As String
        Dim 浸炭雰囲気ガス浸炭 As String
        Dim 浸炭窒化 As String
        Dim JIS工具歯数 As String
        Dim モジュール As String
        Dim ラック圧力角 As String

        Dim 鋼種名_4 As String
        Dim 歯数１ As String
        Dim 歯数２ As String
        Dim 型番_4 As String
        Dim JIS番号_4 As String
        Dim 設計ノイズ表記_4 As String
        Dim ローストモジュール_4 As String
        Dim 首の幅_4 As String
        Dim 外径_4 As String
        Dim 輪帯_4 As String
        Dim 歯溝方向 As String
        Dim 歯溝_4 As String
        Dim 面の使用_4 As String
        Dim 軸径_4 As String
        Dim ノズルのすきま_4 As String
        Dim 歯丈_4 As String
        Dim 使用箇所_4 As String
        Dim 内歯車の歯数 As String
        Dim 外周_4 As String
        Dim 歯車用途_4 As String

        Dim 鋼種名_5 As String
        Dim 型番_5 As String
        Dim JIS番号_5 As String
        Dim ローストモジュール_5 As String
        Dim 設計ノイズ表記_5 As String
        Dim 内歯車の内径 As Double
        Dim 内径を使うか As Double
        Dim フランジをボルトで固定するための穴数 As Double
        Dim フランジに穴を設ける全周の直径 As Double
        Dim フランジの肉厚 As Double
        Dim ボスの直径 As Double
        Dim 首の径_5 As Double
        Dim 首の幅_5 As Double
        Dim 面の使用_5 As String
        Dim タイプ歯溝方向 As String
        Dim 面の使用歯車の長さ方向 As String
        Dim 面の使用歯溝 As String

        Dim 軸の種類 As String
        Dim スプラインの処理 As String
        Dim 出荷時の段部の処理 As String
        Dim 出荷時の歯面 As String
        Dim 罫書みの入った穴 As String
        Dim 中心の穴 As String

        Dim 鋼種名_9 As String
        Dim 型番_9 As String
        Dim JIS番号_9 As String
        Dim ローストモジュール_9 As String
        Dim 首当たりの径 As String
        Dim 歯底の円弧_9 As String
        Dim ボス幅 As String
        Dim ラップを組み込む溝の深さ As String
        Dim ラップを組み込む溝の幅 As String
        Dim ハブの処理 As String
        Dim ハブの処理ボスの直径 As String

        Dim リストコア As String = 3.14159265358979

        ' The file is read as Shift_JIS, one record per line, until the end of the stream or a
        ' line whose third field is 9.
        Do While sr.Peek() > -1
            Dim line As String

            line = sr.ReadLine()

            Dim sData() As String

            ' Split does no quoting, so a value that contains a comma shifts every later
            ' column of its line.
            sData = Split(line, ",")

            ' Field 0 selects the record type. In every type the values are taken from
            ' even-numbered columns starting at 8, and the odd columns between them are never
            ' read.
            Dim 種類 As String
            ' Every line, blank ones included, must split into at least 50 fields (indexes 0
            ' to 49), or reading sData(49) throws IndexOutOfRangeException. Fields past index
            ' 49 are ignored.
            Dim 列1, 列2, 列3, 列4, 列5, 列6, 列7, 列8 As String
            Dim 列9, 列10, 列11, 列12, 列13, 列14, 列15, 列16, 列17, 列18 As String
            Dim 列19, 列20, 列21, 列22, 列23, 列24, 列25, 列26, 列27, 列28 As String
            Dim 列29, 列30, 列31, 列32, 列33, 列34, 列35, 列36, 列37, 列38 As String
            Dim 列39, 列40, 列41, 列42, 列43, 列44, 列45, 列46, 列47, 列48, 列49 As String

            種類 = sData(0)
            列1 = sData(1)
            列2 = sData(2)
            列3 = sData(3)
            列4 = sData(4)
            列5 = sData(5)
            列6 = sData(6)
            列7 = sData(7)
            列8 = sData(8)
            列9 = sData(9)
            列10 = sData(10)
            列11 = sData(11)
            列12 = sData(12)
            列13 = sData(13)
            列14 = sData(14)
            列15 = sData(15)
            列16 = sData(16)
            列17 = sData(17)
            列18 = sData(18)
            列19 = sData(19)
            列20 = sData(20)
            列21 = sData(21)
            列22 = sData(22)
            列23 = sData(23)
            列24 = sData(24)
            列25 = sData(25)
            列26 = sData(26)
            列27 = sData(27)
            列28 = sData(28)
            列29 = sData(29)
            列30 = sData(30)
            列31 = sData(31)
            列32 = sData(32)
            列33 = sData(33)
            列34 = sData(34)
            列35 = sData(35)
            列36 = sData(36)
            列37 = sData(37)
            列38 = sData(38)
            列39 = sData(39)
            列40 = sData(40)
            列41 = sData(41)
            列42 = sData(42)
            列43 = sData(43)
            列44 = sData(44)
            列45 = sData(45)
            列46 = sData(46)
            列47 = sData(47)
            列48 = sData(48)
            列49 = sData(49)

            ' 種類 is a string compared with a number, so field 0 must convert to a number on
            ' every line or the comparison throws. "2" and "2.0" both select this block. A
            ' line whose type is not 2 to 9 fills nothing.
            If 種類 = 2 Then

                鋼種名 = 列8
                型番 = 列10
                使用素材 = 列12
                JIS番号 = 列14
                ローストモジュール = 列16
                輪帯 = 列18
                軸径 = 列20
                ノズルのすきま = 列22
                歯丈 = 列24
                使用箇所 = 列26
                歯車用途 = 列28
                首の径 = 列30
                首の幅 = 列32
                歯1 = 列34
                歯2 = 列36
                外径 = 列38
                歯底の円弧 = 列40
                材質番号 = 列42
                備考 = 列44
                歯溝 = 列46

                Instance.TextBox12.Text = 鋼種名

                Instance.TextBox32.Text = 型番
                Instance.TextBox12.Text = 鋼種名

                Instance.TextBox32.Text = 型番

                Instance.TextBox15.Text = 使用素材

                Instance.TextBox8.Text = JIS番号
                Instance.TextBox18.Text = ローストモジュール

                Instance.TextBox20.Text = 輪帯

                Instance.TextBox58.Text = 軸径

                Instance.TextBox1.Text = ノズルのすきま

                Instance.TextBox4.Text = 歯丈

                Instance.TextBox19.Text = 使用箇所

                Instance.TextBox39.Text = 歯車用途

                Instance.TextBox21.Text = 首の径

                Instance.TextBox34.Text = 首の幅

                Instance.TextBox25.Text = 歯1

                Instance.TextBox11.Text = 歯2

                Instance.TextBox23.Text = 外径

                Instance.TextBox7.Text = 歯底の円弧

                Instance.TextBox54.Text = 材質番号

                Instance.TextBox10.Text = 備考

                Instance.TextBox30.Text = 歯溝

            End If

            If 種類 = 3 Then

                鋼種名_3 = 列8
                型番_3 = 列10
                使用素材_3 = 列12
                JIS番号_3 = 列14
                ローストモジュール_3 = 列16
                出荷時衝撃値表記 = 列18
                出荷時衝撃値 = CDbl(列20)
                設計ノイズ表記 = CDbl(列22)
                外周 = 列24
                歯丈_3 = 列26
                使用箇所_3 = 列28
                面の使用 = 列30
                タイプ種類 = 列32
                中空の有無 = 列34
                歯面形状仕上げは必要か = 列36
                浸炭雰囲気ガス浸炭 = 列38
                浸炭窒化 = 列40
                JIS工具歯数 = 列42
                モジュール = 列44
                ラック圧力角 = 列46

                Instance.TextBox57.Text = 鋼種名_3

                Instance.TextBox40.Text = 型番_3

                Instance.TextBox41.Text = 使用素材_3

                Instance.TextBox56.Text = JIS番号_3

                Instance.TextBox27.Text = ローストモジュール_3

                Instance.TextBox53.Text = 出荷時衝撃値表記

                ' Columns 20 and 22 go through CDbl and back through CStr. The current
                ' culture's decimal separator applies, and formatting is normalised, e.g.
                ' "1.50" shows as "1.5". A non-numeric value throws InvalidCastException.
                Instance.TextBox3.Text = CStr(出荷時衝撃値)

                Instance.TextBox55.Text = CStr(設計ノイズ表記)

                ' TextBox9, TextBox49, TextBox33 and TextBox52 take their values from the most
                ' recent type-2 line, not from this line. A type-2 line must therefore come
                ' earlier in the file, or these four are set from variables that were never
                ' assigned.
                Instance.TextBox9.Text = 歯2

                Instance.TextBox49.Text = 歯1

                Instance.TextBox33.Text = ノズルのすきま

                Instance.TextBox52.Text = 軸径

                Instance.TextBox24.Text = 外周

                Instance.TextBox14.Text = 歯丈_3

                Instance.TextBox48.Text = 使用箇所_3

                Instance.TextBox26.Text = 面の使用

                Instance.TextBox46.Text = タイプ種類

                ' Each pair is set only on an exact "無" or "有". Any other value, including an
                ' empty field, leaves the pair as it was before loading.
                If 中空の有無 = "無" Then
                    Instance.RadioButton51.Checked = True
                End If

                If 中空の有無 = "有" Then
                    Instance.RadioButton54.Checked = True
                End If

                If 歯面形状仕上げは必要か = "無" Then
                    Instance.RadioButton56.Checked = True
                End If

                If 歯面形状仕上げは必要か = "有" Then
                    Instance.RadioButton55.Checked = True
                End If

                '耐摩耗性向上処理の選択
                If 浸炭雰囲気ガス浸炭 = "無" Then
                    Instance.RadioButton60.Checked = True
                End If

                If 浸炭雰囲気ガス浸炭 = "有" Then
                    Instance.RadioButton59.Checked = True
                End If

                If 浸炭窒化 = "無" Then
                    Instance.RadioButton58.Checked = True
                End If

                If 浸炭窒化 = "有" Then
                    Instance.RadioButton57.Checked = True
                End If

                '歯車、ラック
                Instance.TextBox17.Text = JIS工具歯数
                Instance.TextBox51.Text = モジュール

                Instance.TextBox16.Text = ラック圧力角

            End If

            If 種類 = 4 Then

                鋼種名_4 = 列8
                歯数１ = 列10
                歯数２ = 列12
                型番_4 = 列14
                JIS番号_4 = 列16
                設計ノイズ表記_4 = 列18
                ローストモジュール_4 = 列20
                首の幅_4 = 列22
                外径_4 = 列24
                輪帯_4 = 列26
                歯溝方向 = 列28
                歯溝_4 = 列30
                面の使用_4 = 列32
                軸径_4 = 列34
                ノズルのすきま_4 = 列36
                歯丈_4 = 列38
                使用箇所_4 = 列40
                内歯車の歯数 = 列42
                外周_4 = 列44
                歯車用途_4 = 列46

                Instance.TextBox50.Text = 鋼種名_4

                Instance.TextBox93.Text = 歯数１
                Instance.TextBox92.Text = 歯数２

                Instance.TextBox108.Text = 型番_4

                Instance.TextBox109.Text = JIS番号_4

                Instance.TextBox78.Text = 設計ノイズ表記_4

                Instance.TextBox76.Text = ローストモジュール_4

                Instance.TextBox77.Text = 首の幅_4

                Instance.TextBox75.Text = 外径_4

                Instance.TextBox72.Text = 輪帯_4

                Instance.TextBox70.Text = 歯溝方向

                Instance.TextBox74.Text = 歯溝_4

                Instance.TextBox71.Text = 面の使用_4

                Instance.TextBox69.Text = 軸径_4

                Instance.TextBox73.Text = ノズルのすきま_4

                Instance.TextBox60.Text = 歯丈_4

                Instance.TextBox61.Text = 使用箇所_4

                Instance.TextBox66.Text = 内歯車の歯数

                Instance.TextBox63.Text = 外周_4

                Instance.TextBox68.Text = 歯車用途_4

            End If

            If 種類 = 5 Then

                鋼種名_5 = 列8
                型番_5 = 列10
                JIS番号_5 = 列12
                ローストモジュール_5 = 列14
                設計ノイズ表記_5 = 列16

                内歯車の内径 = CDbl(列18)
                内径を使うか = CDbl(列20)
                フランジをボルトで固定するための穴数 = CDbl(列22)
                フランジに穴を設ける全周の直径 = CDbl(列24)

                フランジの肉厚 = CDbl(列26)
                ボスの直径 = CDbl(列28)

                首の径_5 = CDbl(列30)
                首の幅_5 = CDbl(列32)

                面の使用_5 = 列34
                タイプ歯溝方向 = 列36
                面の使用歯車の長さ方向 = 列38
                面の使用歯溝 = 列40

                Instance.TextBox64.Text = 鋼種名_5

                Instance.TextBox59.Text = 型番_5

                Instance.TextBox65.Text = JIS番号_5

                Instance.TextBox62.Text = ローストモジュール_5

                Instance.TextBox67.Text = 設計ノイズ表記_5

                ' These values went through CDbl when read, so one non-numeric column stops
                ' the load before any type-5 field is shown. They are redisplayed in the
                ' number's default form, e.g. "40.0" becomes "40".
                Instance.TextBox87.Text = 内歯車の内径
                Instance.TextBox85.Text = 内径を使うか
                Instance.TextBox86.Text = フランジをボルトで固定するための穴数

                Instance.TextBox84.Text = フランジに穴を設ける全周の直径

                Instance.TextBox44.Text = フランジの肉厚
                Instance.TextBox38.Text = ボスの直径

                Instance.TextBox43.Text = 首の径_5
                Instance.TextBox36.Text = 首の幅_5

                ' Only "無", "R" or "C" selects a button. Anything else leaves the group's
                ' earlier selection in place.
                If 面の使用_5 = "無" Then
                    Instance.RadioButton11.Checked = True
                End If

                If 面の使用_5 = "R" Then
                    Instance.RadioButton72.Checked = True
                End If

                If 面の使用_5 = "C" Then
                    Instance.RadioButton71.Checked = True
                End If

                If タイプ歯溝方向 = "無" Then
                    Instance.RadioButton15.Checked = True
                End If

                If タイプ歯溝方向 = "R" Then
                    Instance.RadioButton22.Checked = True
                End If

                If タイプ歯溝方向 = "C" Then
                    Instance.RadioButton19.Checked = True
                End If

                '歯車の長さ方向
                If 面の使用歯車の長さ方向 = "無" Then
                    ' The length-direction group and the tooth-groove group below both accept
                    ' "無", "自由", "削り有り" or "削り無し" and nothing else.
                    Instance.RadioButton23.Checked = True
                End If

                If 面の使用歯車の長さ方向 = "自由" Then
                    Instance.RadioButton13.Checked = True
                End If

                If 面の使用歯車の長さ方向 = "削り有り" Then
                    Instance.RadioButton12.Checked = True

                End If

                If 面の使用歯車の長さ方向 = "削り無し" Then
                    Instance.RadioButton14.Checked = True

                End If

                '歯溝
                If 面の使用歯溝 = "無" Then
                    Instance.RadioButton24.Checked = True
                End If

                If 面の使用歯溝 = "自由" Then
                    Instance.RadioButton20.Checked = True
                End If

                If 面の使用歯溝 = "削り有り" Then
                    Instance.RadioButton21.Checked = True
                End If

                If 面の使用歯溝 = "削り無し" Then
                    Instance.RadioButton16.Checked = True
                End If

            End If

            If 種類 = 6 Then

                軸の種類 = 列8
                スプラインの処理 = 列10
                出荷時の段部の処理 = 列12
                出荷時の歯面 = 列14
                罫書みの入った穴 = 列16
                中心の穴 = 列18

                ' Type-6 values must carry one trailing space to match, e.g. "無 ". A bare "無"
                ' matches nothing and leaves these buttons unchanged.
                If 軸の種類 = "無 " Then

                    Instance.RadioButton25.Checked = True
                End If

                If 軸の種類 = "有 " Then

                    Instance.RadioButton27.Checked = True
                End If

                If スプラインの処理 = "無 " Then

                    Instance.RadioButton26.Checked = True

                End If

                If スプラインの処理 = "有 " Then
                    Instance.RadioButton28.Checked = True

                End If

                If 出荷時の段部の処理 = "無 " Then
                    Instance.RadioButton29.Checked = True

                End If

                If 出荷時の段部の処理 = "有 " Then
                    Instance.RadioButton30.Checked = True

                End If

                If 出荷時の歯面 = "無 " Then
                    Instance.RadioButton35.Checked = True

                End If

                If 出荷時の歯面 = "有 " Then
                    Instance.RadioButton36.Checked = True

                End If

                If 罫書みの入った穴 = "無 " Then
                    Instance.RadioButton33.Checked = True

                End If

                If 罫書みの入った穴 = "有 " Then
                    Instance.RadioButton34.Checked = True

                End If

                If 中心の穴 = "無 " Then
                    Instance.RadioButton31.Checked = True

                End If

                If 中心の穴 = "有 " Then
                    Instance.RadioButton32.Checked = True

                End If
            End If

            Dim 値7_1, 値7_2, 値7_3, 値7_4, 値7_5, 値7_6, 値7_7, 値7_8, 値7_9, 値7_10 As String
            Dim 値7_11, 値7_12, 値7_13, 値7_14, 値7_15, 値7_16, 値7_17, 値7_18, 値7_19, 値7_20 As String
            Dim 値8_1, 値8_2, 値8_3, 値8_4 As String
            Dim 設計ノイズ表記_9, 歯数１_9, 首の幅_9, 外径_9 As String
            Dim 軸径_9, 歯1_9, 詳細設定値1, 詳細設定値2, 詳細設定値3 As Double

            If 種類 = 7 Then

                Dim 軸形状 As String = 列8
                値7_1 = 列10
                値7_2 = 列12
                値7_3 = 列14
                値7_4 = 列16
                値7_5 = 列18
                値7_6 = 列20
                値7_7 = 列22
                値7_8 = 列24
                値7_9 = 列26
                値7_10 = 列28
                値7_11 = 列30
                値7_12 = 列32
                値7_13 = 列34
                値7_14 = 列36
                値7_15 = 列38
                値7_16 = 列40
                値7_17 = 列42
                値7_18 = 列44
                値7_19 = 列46
                値7_20 = 列48

                ' An unlisted shape leaves the shape buttons as they were. The twenty values
                ' below are shown either way.
                If 軸形状 = "無" Then
                    Instance.RadioButton90.Checked = True
                End If

                If 軸形状 = "円筒" Then
                    Instance.RadioButton91.Checked = True
                End If

                If 軸形状 = "キー溝付円筒" Then
                    Instance.RadioButton92.Checked = True
                End If

                Instance.TextBox124.Text = 値7_1
                Instance.TextBox126.Text = 値7_2
                Instance.TextBox127.Text = 値7_3
                Instance.TextBox136.Text = 値7_4
                Instance.TextBox134.Text = 値7_5
                Instance.TextBox135.Text = 値7_6
                Instance.TextBox152.Text = 値7_7
                Instance.TextBox137.Text = 値7_8
                Instance.TextBox138.Text = 値7_9
                Instance.TextBox133.Text = 値7_10
                Instance.TextBox144.Text = 値7_11
                Instance.TextBox145.Text = 値7_12
                Instance.TextBox151.Text = 値7_13
                Instance.TextBox146.Text = 値7_14
                Instance.TextBox147.Text = 値7_15
                Instance.TextBox132.Text = 値7_16
                Instance.TextBox153.Text = 値7_17
                Instance.TextBox154.Text = 値7_18
                Instance.TextBox150.Text = 値7_19
                Instance.TextBox148.Text = 値7_20

            End If

            If 種類 = 8 Then

                値8_1 = 列8
                値8_2 = 列10
                値8_3 = 列12
                値8_4 = 列14

                Instance.TextBox149.Text = 値8_1
                Instance.TextBox131.Text = 値8_2
                Instance.TextBox155.Text = 値8_3
                Instance.TextBox156.Text = 値8_4

            End If

            ' Type 9 starts at column 10, not 8. Columns 14, 20, 22, 24 and 26 must be numeric
            ' for CDbl, or the load stops with InvalidCastException.
            If 種類 = 9 Then

                設計ノイズ表記_9 = 列10
                歯数１_9 = 列12
                軸径_9 = CDbl(列14)
                首の幅_9 = 列16
                外径_9 = 列18
                歯1_9 = CDbl(列20)
                詳細設定値1 = CDbl(列22)
                詳細設定値2 = CDbl(列24)
                詳細設定値3 = CDbl(列26)
                鋼種名_9 = 列28
                型番_9 = 列30
                JIS番号_9 = 列32
                ローストモジュール_9 = 列34
                首当たりの径 = 列36
                歯底の円弧_9 = 列38
                ボス幅 = 列40
                ラップを組み込む溝の深さ = 列42
                ラップを組み込む溝の幅 = 列44
                ハブの処理 = 列46
                ハブの処理ボスの直径 = 列48

                Instance.TextBox88.Text = 鋼種名_9

                Instance.TextBox90.Text = 型番_9

                Instance.TextBox94.Text = JIS番号_9

                Instance.TextBox91.Text = ローストモジュール_9

                Instance.TextBox99.Text = 設計ノイズ表記_9

                Instance.TextBox100.Text = 歯数１_9

                Instance.TextBox97.Text = 軸径_9

                Instance.TextBox119.Text = 首の幅_9

                Instance.TextBox114.Text = 外径_9

                Instance.TextBox117.Text = 歯1_9

                ' These three values go to the second settings screen, not this one.
                HomeDetailSettings2Form.Instance.TextBox193.Text = 詳細設定値1
                HomeDetailSettings2Form.Instance.TextBox194.Text = 詳細設定値2
                HomeDetailSettings2Form.Instance.TextBox12.Text = 詳細設定値3

                Instance.TextBox121.Text = 首当たりの径
                Instance.TextBox122.Text = 歯底の円弧_9
                Instance.TextBox123.Text = ボス幅
                Instance.TextBox2.Text = ラップを組み込む溝の深さ
                Instance.TextBox5.Text = ラップを組み込む溝の幅

                Instance.TextBox28.Text = ハブの処理

                Instance.TextBox6.Text = ハブの処理ボスの直径

            End If

            ' Any line whose third field is 9 ends reading once that line has been applied,
            ' whatever its type. 列2 must also convert to a number on every line read, or this
            ' comparison throws.
            If 列2 = 9 Then

                Exit Do

            End If

        Loop

        Finally
        'ファイルを閉じる
        sr.Close()
        End Try

        ' These calls run only after the file is closed, so they see every field filled by
        ' every line. Keep them in the order shown.
        Call HomeDetailSettings2Form.Instance.設計図より歯形修正諸元()

        Call HomeDetailSettings2Form.Instance.歯形修正設計諸元から解析諸元へ()
        Call HomeDetailSettings2Form.Instance.設計図から設計クラウニング量へ()
        Call HomeDetailSettings2Form.Instance.クラウニング量からピッチ平面上歯形の曲率半径へ()

        Call HomeDetailSettings2Form.Instance.ピッチ平面上曲率半径から相対曲率半径へ()
        Call HomeDetailSettings2Form.Instance.ピッチ平面上歯形の曲率半径から基礎平面上半径へ()

        ' The five flags record which of RadioButton30, 36, 29, 55 and 56 on the second
        ' screen were checked before 29 and 56 are forced on and the control routine runs, so
        ' the user's choice can be put back afterwards. They are Doubles: assigning True
        ' stores -1, and "= True" compares against -1.
        Dim 潤滑状態歯形修正量 As Double
        Dim 潤滑状態歯形修正量C As Double
        Dim 無潤滑状態歯形修正量 As Double
        Dim 歯面描画 As Double
        Dim 修正データ作成 As Double

        '歯形修正量の勘合を保存
        If HomeDetailSettings2Form.Instance.RadioButton30.Checked = True Then

            潤滑状態歯形修正量 = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton36.Checked = True Then

            潤滑状態歯形修正量C = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton29.Checked = True Then

            無潤滑状態歯形修正量 = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton55.Checked = True Then

            歯面描画 = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton56.Checked = True Then

            修正データ作成 = True
        End If

        ' These are forced on before 設計図コントロール runs. The saved flags overwrite them
        ' afterwards.
        HomeDetailSettings2Form.Instance.RadioButton29.Checked = True
        HomeDetailSettings2Form.Instance.RadioButton56.Checked = True

        ' TextBox115 receives the full path while RadioButton49 is checked, and the check is
        ' cleared again before the control routine runs. Keep this order.
        Instance.RadioButton49.Checked = True

        Instance.TextBox115.Text = FOLDER_PATH

        Instance.RadioButton49.Checked = False

        Call My.Forms.設計設計図.設計図コントロール()

        If 潤滑状態歯形修正量 = True Then
            HomeDetailSettings2Form.Instance.RadioButton30.Checked = True

        End If

        If 潤滑状態歯形修正量C = True Then
            HomeDetailSettings2Form.Instance.RadioButton36.Checked = True

        End If

        ' RadioButton29 is restored after 30 and 36, and 55 and 56 after it. Where these
        ' buttons share a group, the later assignment wins.
        If 無潤滑状態歯形修正量 = True Then
            HomeDetailSettings2Form.Instance.RadioButton29.Checked = True

        End If

        If 歯面描画 = True Then
            HomeDetailSettings2Form.Instance.RadioButton55.Checked = True

        End If

        If 修正データ作成 = True Then
            HomeDetailSettings2Form.Instance.RadioButton56.Checked = True

        End If

        ' The form is shown and raised only after every field and option has been set.
        Instance.Show()
        Instance.BringToFront()

    End Sub

End Class
