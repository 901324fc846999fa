' Fills the help panels of the home-software explanation form. Each button handler replaces a text
' box's contents with a fixed block of Japanese guidance text, then loads a matching picture from
' the application folder into a picture box. The overview, general guidance and general cautions
' pages share TextBox2 and PictureBox3, so clicking any of their buttons overwrites whatever page
' was shown before. The tooth-profile page writes to TextBox77 and PictureBox1 instead. All
' control access goes through Instance, and image paths are built from GetExeAppPath plus a fixed
' subfolder under System\画像.
Option Explicit On
Imports System.DBNull
Imports Microsoft.Win32
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents fields declared in this part of the partial class; the guidance handlers
    ''' below reach them through Instance rather than Me.
    ''' </summary>
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents TextBox2 As TextBox

#Region "解説"

#Region "歯形概論"
    ''' <summary>
    ''' Shows page ④ of the tooth-profile overview (profile modification, backlash, profile shift,
    ''' centre-distance error) and puts its diagram into PictureBox1, not the PictureBox3 used by
    ''' the guidance pages.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        ' Assigning instead of appending discards the previous page; because this first value is a
        ' line break and every following append also begins with vbCrLf, the dashed heading lands
        ' on the third line (empty, empty, dashes).
        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf & "　　　　◆　歯形概論④　"
        Instance.TextBox77.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－歯形修正－　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】騒音を低減するために歯形修正が加えられます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－バックラッシュ－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車がスムースに動作するためにはバックラッシュが必要です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】バックラッシュは転位や加工誤差，組立誤差等により増減します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－転位－"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位設計はピッチ線からラック中心線を離す設計です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位の目的はアンダーカット防止，軸間距離変更，形状変更等です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位諸元としては加工諸元，使用諸元があります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面等の計算は加工諸元を用いて計算されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】使用等の計算は使用諸元を用いて計算されます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－軸間距離誤差－　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】軸間距離誤差としては加工や組立時の誤差があります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】この軸間距離誤差はバックラッシュ等に影響を与えます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】軸間距離の加工誤差は転位と同等の意味合いをもちます．"
        Instance.TextBox77.Text &= vbCrLf

        '歯形概論の図をセット
        Dim gyro As String = GetExeAppPath() + "\System\画像\解析\歯形概論④.png"
        ' Image.FromFile throws if the file is missing (FileNotFoundException) or is not a
        ' readable image (OutOfMemoryException); nothing here catches it, so the new text is
        ' already shown when the picture fails to load.
        Dim gyroImage As System.Drawing.Image = Image.FromFile(gyro)
        ' SetPageImage is handed both the target picture box and the loaded image, so the same
        ' helper serves every page whatever box it draws into.
        SetPageImage(Instance.PictureBox1, gyroImage)

    End Sub

#End Region
#Region "ホームソフトの概要"
    ''' <summary>
    ''' Overview page: writes into the shared TextBox2, replacing any guidance or cautions text
    ''' currently displayed.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox2.Text &= vbCrLf & "　　　　◆　概要　"
        Instance.TextBox2.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－概要－　　"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここでは，本ソフトの案内・注意事項を示します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】本ソフトご使用の際は案内・注意事項に従ってご使用ください．"
        Instance.TextBox2.Text &= vbCrLf

        '概要の図をセット
        Dim gyro As String = GetExeAppPath() + "\System\画像\注意事項\概要.png"
        ' String + concatenates the folder from GetExeAppPath with the fixed suffix, so a folder X
        ' yields X\System\画像\注意事項\概要.png; the suffix supplies the leading backslash itself.
        Dim gyroImage As System.Drawing.Image = Image.FromFile(gyro)
        SetPageImage(Instance.PictureBox3, gyroImage)
    End Sub
#End Region

#Region "ホームソフトの案内"
    ''' <summary>
    ''' General guidance page on file input/output, copying, printing, units and bullet markers;
    ''' long bullet lines are split by hand across two appends, with the second indented further so
    ''' it reads as a continuation.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox2.Text &= vbCrLf & "　　　　◆　一般案内　"
        Instance.TextBox2.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－ファイル出入力－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基本諸元設計の基本諸元データの出入力はメニューバーのファイルで"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　行えます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基本諸元設計の基本諸元表を保存ボタンを押すことによりファイルへ"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　出力することができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】諸量設計の設計諸量を保存ボタンを押すことによりファイルへ出力する"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　ことができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】解析「歯面データ出入力」より歯面データをファイルへ出入力するこ"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　とができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】詳しくは該当するヘルプを参照ください．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－コピー－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】コピーボタンが配置してある設計・解析結果のコピー，他ソフトによる編"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　集文書への貼り付けが可能です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】コピーボタンを押すことにより，クリップボードにコピーされます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－印刷－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】印刷ボタンが配置してある設計・解析結果の印刷が可能です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】印刷ボタンを押すことにより印刷されます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－単位－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】表記のない長さの単位はｍｍ，角度の単位は度（°）です．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－説明文の【□】，【○】，【●】等－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】説明文が理解しやすいように，「【□】，【○】，【●】」等を箇条書きの"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　文の頭に付しています．"
        Instance.TextBox2.Text &= vbCrLf

        '案内の図をセット
        Dim gyro As String = GetExeAppPath() + "\System\画像\注意事項\案内.png"
        Dim gyroImage As System.Drawing.Image = Image.FromFile(gyro)
        SetPageImage(Instance.PictureBox3, gyroImage)

    End Sub
#End Region

#Region "ホームソフトの注意事項"
    ''' <summary>
    ''' General cautions page about input ranges and half-width digits; it follows the same
    ''' reset-then-append pattern and shares TextBox2 and PictureBox3 with the two handlers above.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox2.Text &= vbCrLf & "　　　　◆　一般注意事項　"
        Instance.TextBox2.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－入力－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】記入部の右側（）または取説に入力範囲が示されていいる場合は，"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　この範囲で入力してください．アンバランスを防ぎ，最適な値の入"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　力を助けます．また，誤動作を防ぐことができます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】入力は半角数字で入力してください．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】入力の値あるいは計算値が範囲外の場合は，関連する実行ボタ"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ンが押されたとき入力値あるいは関連入力値がクリアされます．"
        Instance.TextBox2.Text &= vbCrLf

        '注意事項の図をセット
        Dim gyro As String = GetExeAppPath() + "\System\画像\注意事項\注意事項.png"
        ' Same load-then-display step as the other pages, differing only in the file name under
        ' 注意事項.
        Dim gyroImage As System.Drawing.Image = Image.FromFile(gyro)
        SetPageImage(Instance.PictureBox3, gyroImage)

    End Sub
#End Region
#End Region

End Class
