Partial Public Class HomeManualForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lazily creates the single shared help window. Every button handler below reads its controls
    ''' through this property, so the first access also creates and shows the form.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As HomeManualForm4
        Get
            ' A closed form is disposed, so a disposed instance is replaced by a new one instead
            ' of being returned.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.HomeManualForm4
                ' The window opens as a child of MDIParent1, so it stays inside that frame.
                _instance.MdiParent = MDIParent1
                ' コード追加2019.10.31　こっから
                Dim ver As Single = 25.0
                ' & turns a whole-valued Single into text without the fraction, so the title reads
                ' "ホーム取説Ⅳ 25", not "25.0".
                _instance.Text = "ホーム取説Ⅳ " & ver
                ' コード追加2019.10.31　ここまで
                _instance.Show()
            End If
            ' Show runs only when a new instance is built. An existing window is returned as it is
            ' and is not brought to the front here.
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Returns the folder of the entry executable. The help pictures are looked up under it.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then
            ' There is no entry assembly when the code is hosted from unmanaged code. The pictures
            ' then resolve to "\System\..." under the root of the current drive.
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

    ''' <summary>
    ''' Fills the same text and picture as Button5_Click. Keep the two in step when the overview
    ''' wording changes.
    ''' </summary>
    Private Sub ホーム取説Ⅳ_Load(sender As System.Object, e As System.EventArgs)

        ' Text starts with one line break, and every later line adds its own break first. The
        ' first dashed rule therefore sits on the third line, after two blank lines.
        Instance.TextBox3.Text = "" & vbNewLine

        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & "　　　　◆　概要　強度　"
        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－強度解析－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【★】強度設計は主要な設計の１つです．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】強度は曲げ強さと歯面強さとスコーリング強さを扱います．" ' 2023.8
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】表示設定の表示タイプ選択は無効です．"
        Instance.TextBox3.Text += vbNewLine & ""

        Instance.TextBox3.Text += vbNewLine & "　－解法－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】解法は以下の解法に従います．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　　　　■ルイスの式等による解法．"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　■日本機械学会（JSME）ハンドブックによる解法．"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　■日本歯車工業会（JGMA）規格による簡易解法．"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　■日本歯車工業会（JGMA）規格による解法．"
        Instance.TextBox3.Text += vbNewLine & ""

        Dim exeAppPath = GetExeAppPath()

        Dim fName As String = exeAppPath & "\System\画像\強度\概要.png"

        ' FromFile throws if the picture is missing or is not a readable image. It also keeps the
        ' file open for as long as the Image lives, so the file cannot be replaced while it is
        ' shown.
        Dim targetPicture As Image = Image.FromFile(fName)
        ShowPicture(targetPicture)
    End Sub


    ''' <summary>
    ''' Only brings the home screen forward. This help window stays open behind it.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Overview button: shows the same text and picture as the Load handler.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' The handlers write through Instance, not Me. On a form created with New outside
        ' Instance, a click fills the shared instance instead, creating and showing it if needed.
        Instance.TextBox3.Text = "" & vbNewLine

        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & "　　　　◆　概要　強度　"
        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－強度解析－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【★】強度設計は主要な設計の１つです．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】強度は曲げ強さと歯面強さとスコーリング強さを扱います．" ' 2023.8
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】表示設定の表示タイプ選択は無効です．"
        Instance.TextBox3.Text += vbNewLine & ""

        Instance.TextBox3.Text += vbNewLine & "　－解法－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】解法は以下の解法に従います．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　　　　■ルイスの式等による解法．"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　■日本機械学会（JSME）ハンドブックによる解法．"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　■日本歯車工業会（JGMA）規格による簡易解法．"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　■日本歯車工業会（JGMA）規格による解法．"
        Instance.TextBox3.Text += vbNewLine & ""

        Dim exeAppPath = GetExeAppPath()

        Dim fName As String = exeAppPath & "\System\画像\強度\概要.png"

        Dim targetPicture As Image = Image.FromFile(fName)
        ShowPicture(targetPicture)


    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Instance.TextBox3.Text = "" & vbNewLine

        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & "　　　　◆　設定画面　"
        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－保存－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】強度解析データを保存します．"
        Instance.TextBox3.Text += vbNewLine & ""
        ' Long lines are wrapped by hand. The continuation line is indented with full-width spaces
        ' so it lines up under the text after the 【□】 marker.
        Instance.TextBox3.Text += vbNewLine & "　　　【□】保存及び開くは，諸元入力時の基本諸元も合わせて保存および開 "
        Instance.TextBox3.Text += vbNewLine & "　　　　　　きます．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－開く－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】強度解析データを開きます．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－クリア－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】強度解析データをクリアします．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－解析結果へ－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】「解析結果へ」ボタンを押すと，解析結果のページへ移動します．．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】保存及び開くは，諸元入力時の基本諸元も合わせて保存および開 "
        Instance.TextBox3.Text += vbNewLine & "　　　　　　きます．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－Back　基本諸元設計へ－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】「基本諸元設計へ」ボタンを押すと，基本諸元設計のページへ移動"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　します．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－Back　ホームへ－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】「Back　ホームへ」ボタンを押すと，ホームページへ移動します．"
        Instance.TextBox3.Text += vbNewLine & ""

        Dim exeAppPath = GetExeAppPath()

        Dim fName As String = exeAppPath & "\System\画像\強度\設定画面と解法.png"

        Dim targetPicture As Image = Image.FromFile(fName)
        ShowPicture(targetPicture)

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Instance.TextBox3.Text = "" & vbNewLine

        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & "　　　　◆　詳細設定　データ名と解析項目　"
        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－データ名－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】データ名を入力します．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】コメントを入力します．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－解析項目－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】解析項目をチェックします．"
        Instance.TextBox3.Text += vbNewLine & ""

        Dim exeAppPath = GetExeAppPath()

        ' The file name contains a full-width space between 詳細設定 and データ名. It must match the file
        ' on disk exactly.
        Dim fName As String = exeAppPath & "\System\画像\強度\詳細設定　データ名と解析項目.png"

        Dim targetPicture As Image = Image.FromFile(fName)
        ShowPicture(targetPicture)


    End Sub


    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Instance.TextBox3.Text = "" & vbNewLine

        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & "　　　　◆　詳細設定　諸元と材料　"
        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－諸元設定－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】諸元設定は　「①諸元入力」　をクリックして入力します． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－材料－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】材料を入力します． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－精度－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】精度を入力します． "
        Instance.TextBox3.Text += vbNewLine & ""

        Dim exeAppPath = GetExeAppPath()

        ' Same full-width space rule as the other detail pictures. The name must match the file
        ' under System\画像\強度.
        Dim fName As String = exeAppPath & "\System\画像\強度\詳細設定　諸元と材料.png"

        Dim targetPicture As Image = Image.FromFile(fName)
        ShowPicture(targetPicture)


    End Sub

    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        Instance.TextBox3.Text = "" & vbNewLine

        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & "　　　　◆　詳細設定　速度とトルク　"
        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【※】計算前に，タグ諸元の諸元を先に入力してください． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－速度－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】歯車１の回転数を入力します．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】次に　「③↓計算」　をクリックします． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】これにより速度等が計算表示されます． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】最外側接触点でのすべり速度(相対速度)Ｖも計算表示されます． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－トルク設定－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】歯車１のトルクを入力します．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】次に　「②↓計算」　をクリックします． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】これにより接線力等が計算表示されます． "
        Instance.TextBox3.Text += vbNewLine & ""

        Dim exeAppPath = GetExeAppPath()

        ' The file name puts torque before speed, the reverse of the heading above. It has to stay
        ' as the file is named on disk.
        Dim fName As String = exeAppPath & "\System\画像\強度\詳細設定　トルクと速度.png"

        Dim targetPicture As Image = Image.FromFile(fName)
        ShowPicture(targetPicture)


    End Sub

    Private Sub ButtonB2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB2.Click
        Instance.TextBox3.Text = "" & vbNewLine

        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & "　　　　◆　詳細設定　許容値　"
        Instance.TextBox3.Text += vbNewLine & " -----------------------------------------"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【※】④計算前に，タグ諸元の諸元を先に入力してください． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【※】用語・記号等は主として各解法に従います． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【※】数値は関連する便覧，規格，解説書，インターネット上の解説，メ"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　ーカーカタログ等を参照して決定ください．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　－曲げ強さ－　　"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】各解法の許容値と安全係数を入力します．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】【ルイスの式等】の運転状態における許容曲げ応力σwを求める場"
        Instance.TextBox3.Text += vbNewLine & "　　　　　　合は，まず材質を選択します．"
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】次に　「④↓概略計算」　をクリックします． "
        Instance.TextBox3.Text += vbNewLine & ""
        Instance.TextBox3.Text += vbNewLine & "　　　【□】これにより運転状態における許容曲げ応力σwの概略値が計算表示 "
        Instance.TextBox3.Text += vbNewLine & "　　　　　　されます．"
        Instance.TextBox3.Text += vbNewLine & ""

        Dim exeAppPath = GetExeAppPath()

        ' Like every picture here, the file is loaded fresh on each click. Nothing is cached
        ' between buttons.
        Dim fName As String = exeAppPath & "\System\画像\強度\詳細設定　許容値.png"

        Dim targetPicture As Image = Image.FromFile(fName)
        ShowPicture(targetPicture)


    End Sub


End Class
