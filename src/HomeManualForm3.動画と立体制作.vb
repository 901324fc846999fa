' Fills three help panels of the manual form with fixed Japanese instructions and a matching
' screenshot when the user presses a topic button. Each handler works the same way: it resets one
' multi-line TextBox to a single line break and appends its heading and bullet lines one by one.
' It then loads a PNG from a subfolder under the folder GetExeAppPath returns and passes it, with
' one PictureBox, to SetPicture. TextBox2 pairs with PictureBox3 and the 動画制作 folder, TextBox3
' with PictureBox4 and 動画再生, and TextBox4 with PictureBox5 and 立体制作. The handlers share no state
' beyond these controls, so they can run in any order, and each click replaces its panel's text.
Option Explicit On

Partial Public Class HomeManualForm3
    Inherits System.Windows.Forms.Form

#Region "イベント 解析Ⅲ"
    ''' <summary>
    ''' Shows the save, extra-save and reuse steps for the movie-production panel. TextBox2 and
    ''' PictureBox3 are reached through Instance rather than Me, so the text lands on the form
    ''' Instance refers to.
    ''' </summary>
    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        ' Assigning rather than appending clears any earlier topic. Every later line begins with
        ' vbCrLf, so the text starts with two line breaks and the first heading sits on the third
        ' line.
        Instance.TextBox2.Text = vbCrLf
        With Instance

            ' Headings are padded with full-width spaces. An append of vbCrLf alone adds the blank
            ' line under a heading, while a line of only full-width spaces serves as the spacer
            ' between bullets.
            .TextBox2.Text &= vbCrLf & "　－保存－"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　　　【□】詳細設定で５データまで保存ができます．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            ' A bullet too long for one line is split, and its continuation is indented with extra
            ' full-width spaces so it lines up under the bullet text after the 【□】 marker.
            .TextBox2.Text &= vbCrLf & "　　　【□】それ以上データ保存が必要な場合は下記の追加保存により保存し"
            .TextBox2.Text &= vbCrLf & "　　　　　　　てください．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　－追加保存－"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　　　【□】まずデータホルダーをコピーします．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【□】次に追加保存ホルダー内に保存します．（貼り付けます．）"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　－再使用－"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　　　【□】追加保存されているホルダーを元に戻し（貼り付け）ます．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【□】同一データ番号のホルダーは上書きするか，一時保存ホルダーに"
            .TextBox2.Text &= vbCrLf & "　　　　　　　移動しておきます．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            ' The picture is loaded only after all the text is written. If the file is missing,
            ' Image.FromFile throws FileNotFoundException from the click handler, and the panel
            ' keeps the new text without a new picture. Image.FromFile also keeps the file open
            ' while the image object lives.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\動画制作\追加データ.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス3
            SetPicture(.PictureBox3, img)

        End With
    End Sub
    ''' <summary>
    ''' Describes the analysis step for movie production: which pair of tooth surfaces is used,
    ''' which settings are applied automatically, and that 60 frames of the meshing movie are built.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Instance.TextBox2.Text = vbCrLf
        With Instance

            ' The run of full-width spaces after the heading only pads the line with trailing
            ' blanks.
            .TextBox2.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　　　【□】ここでは，動画用の歯面データを制作します．"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　－対象歯面－"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　　　【□】歯車１および歯車２の一対の歯面を対象とします．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【□】歯面数は単歯面です．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【□】歯面１の表示方法は外形および歯形母線です．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【□】歯面２の表示方法は外形およびインボリュート歯形です．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【□】歯幅は基本諸元設計の歯幅に従います．．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【□】標準諸元以外の場合の表示タイプは使用諸元です．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【※】以上は自動的に設定されます．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　－動画制作－"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　　　【□】かみあい動画の６０枚のコマを制作します．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"
            .TextBox2.Text &= vbCrLf & "　　　【□】その為に時間がかかります．"
            .TextBox2.Text &= vbCrLf & "　　　　　　"

            ' Same loading pattern as the save topic, here for 動画制作.png in the 動画制作 subfolder.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\動画制作\動画制作.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス3
            SetPicture(.PictureBox3, img)


        End With
    End Sub
    ''' <summary>
    ''' Explains the progress window that appears once movie production starts, again replacing
    ''' TextBox2's whole content.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Instance.TextBox2.Text = vbCrLf
        With Instance

            .TextBox2.Text &= vbCrLf & "　－動画図－"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　　　【□】動画制作の開始と共に右の画面が表示されます．"
            .TextBox2.Text &= vbCrLf
            .TextBox2.Text &= vbCrLf & "　　　【□】進度欄に制作の進度状況が表示されます．"
            .TextBox2.Text &= vbCrLf

            ' 動画図.png also exists under 動画再生, which Button1_Click loads. Only the subfolder
            ' decides which screenshot appears, so moving an image between folders changes which
            ' panel shows it.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\動画制作\動画図.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス3
            SetPicture(.PictureBox3, img)

        End With
    End Sub
    ''' <summary>
    ''' Opens the playback panel with its overview. From here on the handlers write to TextBox3 and
    ''' PictureBox4 instead of TextBox2 and PictureBox3.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Resets TextBox3 only, so any movie-production text in TextBox2 stays on screen.
        Instance.TextBox3.Text = vbCrLf
        With Instance

            .TextBox3.Text &= vbCrLf & "　－概要－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【★】かみあい動画により接触状況を把握することができます．"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】ここでは，かみあい動画を示します．"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】歯面動画データ選択は動画制作の場合と同じです．"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　－表示タイプ選択－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】表示タイプ選択は無効です．"
            .TextBox3.Text &= vbCrLf

            ' Loads 概要.png from 動画再生. A file of the same name under 立体制作 is loaded by
            ' Button9_Click.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\動画再生\概要.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス4
            SetPicture(.PictureBox4, img)

        End With
    End Sub
    ''' <summary>
    ''' Lists playback operation steps one to four. Step five continues in Button3_Click, so the two
    ''' handlers together give the full sequence.
    ''' </summary>
    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        Instance.TextBox3.Text = vbCrLf
        With Instance

            .TextBox3.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】ここでは，歯面の動画を再生します．"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　－操作手順①－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの動画再生を選択します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　－操作手順②－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　－操作手順③－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】使用データ（データホルダー）を選択します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】タイトルボタンでタイトルを表示できます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　－操作手順④－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"

            ' 詳細設定.png likewise exists in both the 動画再生 and 立体制作 subfolders, and the path chooses
            ' between them.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\動画再生\詳細設定.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス4
            SetPicture(.PictureBox4, img)

        End With
    End Sub
    ''' <summary>
    ''' Gives step five of playback: pressing the analysis-go button opens the movie view and starts
    ''' playback.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Instance.TextBox3.Text = vbCrLf
        With Instance

            .TextBox3.Text &= vbCrLf & "　－操作手順⑤－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】動画図の画面が表示され，再生が開始されます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】画面右上で再生の各種設定が可能です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"

            ' A failure to load 再生.png surfaces as an exception from this click handler, after
            ' TextBox3 already shows step five.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\動画再生\再生.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス4
            SetPicture(.PictureBox4, img)

        End With
    End Sub
    ''' <summary>
    ''' Playback version of the save topic. It keeps the five-set limit and the reuse steps but
    ''' leaves out the copy-to-extra-folder steps that Button21_Click and Button23_Click show.
    ''' </summary>
    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        Instance.TextBox3.Text = vbCrLf
        With Instance

            .TextBox3.Text &= vbCrLf & "　－保存－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】詳細設定で５データまで保存ができます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】追加保存のデータを再生する場合は下記の要項に従います．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　－再使用－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】追加保存されているホルダーを元に戻し（貼り付け）ます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            ' Same wrapped-bullet layout as the other save topics; when editing the wording, keep
            ' the continuation indent.
            .TextBox3.Text &= vbCrLf & "　　　【□】同一データ番号のホルダーは上書きするか，一時保存ホルダーに"
            .TextBox3.Text &= vbCrLf & "　　　　　　　移動しておきます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"

            ' 追加データ.png is loaded from 動画再生 here, from 動画制作 in Button21_Click and from 立体制作 in
            ' Button23_Click.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\動画再生\追加データ.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス4
            SetPicture(.PictureBox4, img)

        End With
    End Sub
    ''' <summary>
    ''' Explains the playback view's repeat-count and speed fields, where a larger speed value plays
    ''' faster.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Instance.TextBox3.Text = vbCrLf
        With Instance

            .TextBox3.Text &= vbCrLf & "　－動画図－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】右の画面に動画が表示されます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】回数欄より再生の回数を指定できます．"
            ' This spacer line carries far more full-width spaces than the others but still shows
            ' no visible characters.
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】スピード欄により再生速度をコントロールできます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】数値が大きいほど早くなります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"

            ' Loads 動画図.png from 動画再生, not the movie-production copy that Button10_Click loads.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\動画再生\動画図.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス4
            SetPicture(.PictureBox4, img)

        End With
    End Sub
    ''' <summary>
    ''' Opens the 3D-drawing panel. TextBox4 and PictureBox5 receive the overview and the two
    ''' display types, standard and working specifications.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Instance.TextBox4.Text = vbCrLf
        With Instance

            .TextBox4.Text &= vbCrLf & "　－概要－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【★】立体画により接触状況を把握することができます．"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】ここでは，立体画を制作します．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　－表示タイプ選択－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】以下の表示タイプが選択可能です．"
            .TextBox4.Text &= vbCrLf
            ' Display-type names sit at two full-width spaces of indent, less than the bullets, so
            ' they read as subheadings.
            .TextBox4.Text &= vbCrLf & "　　【標準諸元】"
            .TextBox4.Text &= vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　【使用諸元】"
            .TextBox4.Text &= vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
            .TextBox4.Text &= vbCrLf & "　　　　　　計諸元です．"
            .TextBox4.Text &= vbCrLf

            ' Loads 概要.png from 立体制作, separate from the playback copy that Button4_Click loads.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\立体制作\概要.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス5
            SetPicture(.PictureBox5, img)

        End With
    End Sub
    ''' <summary>
    ''' Lists 3D-drawing steps one to four. These cover the choice between new, which overwrites
    ''' files in the chosen data folder, and add, then the image scale and the data folder. Step
    ''' five follows in Button20_Click.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Instance.TextBox4.Text = vbCrLf
        With Instance

            .TextBox4.Text &= vbCrLf & "　－操作手順①－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの立体制作を選択します．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　－操作手順②－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　－操作手順③－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】詳細設定画面に従って各種設定します．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】まず，新規か追加かを選択します．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□新規の場合は，選択データのホルダー内のファイルにデータが上書"
            .TextBox4.Text &= vbCrLf & "　　　　　　きされます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】追加の場合はデータが追加されます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】次に，画像の倍率を設定します．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】次に，使用データ（データホルダー）を選択します．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            ' Bullets marked 【※】 carry notes rather than steps, as with the automatic-settings
            ' note in Button12_Click.
            .TextBox4.Text &= vbCrLf & "　　　【※】制作時はサンプルに上書きしてご使用ください．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】また，必要に応じタイトルを保存や表示してください．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】タイトルボタンでタイトルの入出力ができます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　－操作手順④－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"

            ' 詳細設定.png here comes from 立体制作, while Button25_Click loads the file of the same name
            ' from 動画再生.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\立体制作\詳細設定.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス5
            SetPicture(.PictureBox5, img)

        End With
    End Sub
    ''' <summary>
    ''' Step five for 3D drawing: the analysis-go button opens the 3D view, drawing continues there,
    ''' and results overwrite files in the selected data folder.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Instance.TextBox4.Text = vbCrLf
        With Instance

            .TextBox4.Text &= vbCrLf & "　－操作手順⑤－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】立体図の画面が表示され，制作が開始されます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】立体図の画面上で描画が継続されると共に結果が選択データフォ"
            .TextBox4.Text &= vbCrLf & "　　　　　　　ルダー内のファイルに上書き保存されます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】進度情報は左上に表示されます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"

            ' Same order as the other topics: text first, then 制作.png from 立体制作 into PictureBox5.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\立体制作\制作.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス5
            SetPicture(.PictureBox5, img)

        End With
    End Sub
    ''' <summary>
    ''' 3D-drawing save topic. Its text matches Button21_Click line for line and differs only in the
    ''' target TextBox4 and the 立体制作 image folder, so keeping them in step means editing both.
    ''' </summary>
    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
        Instance.TextBox4.Text = vbCrLf
        With Instance

            .TextBox4.Text &= vbCrLf & "　－保存－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】詳細設定で５データまで保存ができます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】それ以上データ保存が必要な場合は下記の追加保存により保存し"
            .TextBox4.Text &= vbCrLf & "　　　　　　　てください．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　－追加保存－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】まずデータホルダーをコピーします．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】次に追加保存ホルダー内に保存します．（貼り付けます．）"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　－再使用－"
            .TextBox4.Text &= vbCrLf
            .TextBox4.Text &= vbCrLf & "　　　【□】追加保存されているホルダーを元に戻し（貼り付け）ます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"
            .TextBox4.Text &= vbCrLf & "　　　【□】同一データ番号のホルダーは上書きするか，一時保存ホルダーに"
            .TextBox4.Text &= vbCrLf & "　　　　　　　移動しておきます．"
            .TextBox4.Text &= vbCrLf & "　　　　　　"

            ' Like every other handler here, passes the new image and its PictureBox to
            ' SetPicture; how the image is handled past this point is left to SetPicture.
            Dim FileName As String              'ファイル名
            'フォルダ名取得
            FileName = GetExeAppPath() & "\System\画像\立体制作\追加データ.png"
            'イメージ型宣言
            Dim img As Image   'イメージ１
            '読み込み
            img = Image.FromFile(FileName)
            'ピクチャボックス5
            SetPicture(.PictureBox5, img)

        End With
    End Sub

#End Region

End Class
