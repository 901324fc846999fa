' Shows help pages for creating and replaying stereo (3D) tooth-surface images. Each button
' handler replaces the text of a text box with a fixed Japanese explanation, then loads a matching
' screenshot into a picture box. Buttons 2 and 6 share TextBox4 and PictureBox5 and read images
' from the 立体制作 folder. Buttons 19, 26, 27, 24, 18 and 15 share TextBox5 and PictureBox6 and read
' from the 立体再生 folder. The handlers do not depend on one another, so the order of clicks only
' decides which page is showing. All controls are reached through Instance rather than through Me.
Partial Public Class HomeManualForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the creation page with what the analysis sets up automatically for the pair of tooth
    ''' surfaces, then shows its screenshot.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Plain assignment drops the previous page, so switching buttons never stacks two
        ' explanations. Because the next line also starts with vbCrLf, the heading appears after
        ' two line breaks.
        Instance.TextBox4.Text = vbCrLf
        ' Every appended literal begins with vbCrLf, so each one becomes its own line. Literals
        ' made only of full-width spaces act as blank spacer lines.
        Instance.TextBox4.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ここでは，立体用の歯面データを制作します．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－対象歯面－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯車１および歯車２の一対の歯面を対象とします．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面数は単歯面です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面１の表示方法は外形および歯形母線です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面２の表示方法は外形およびインボリュート歯形です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯幅は基本諸元設計の歯幅に従います．．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】標準諸元以外の場合の表示タイプは使用諸元です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【※】以上は自動的に設定されます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　－立体制作－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】一対の立体画を制作します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Dim fname As String
        Dim gazou As Image
        ' The literal supplies the leading backslash that joins it to the folder returned by
        ' GetExeAppPath.
        fname = GetExeAppPath() & "\System\画像\立体制作\立体制作.png"
        ' Image.FromFile throws if the file is missing, and nothing here catches it. In that case
        ' the new text is already shown while PictureBox5 keeps the previous picture.
        gazou = Image.FromFile(fname)
        ' The loaded image goes to SetPicture together with the target box. The same two calls
        ' close every handler below.
        SetPicture(Instance.PictureBox5, gazou)
    End Sub

    ''' <summary>
    ''' Same pattern for the figure screen of the creation page. Its text is shorter, so it fully
    ''' replaces whatever Button2 wrote.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－立体図－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右の画面に立体画が制作されます．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】進度欄に制作の進度状況が表示されます．"
        Instance.TextBox4.Text &= vbCrLf

        Dim fname As String
        Dim gazou As Image
        fname = GetExeAppPath() & "\System\画像\立体制作\立体図.png"
        gazou = Image.FromFile(fname)
        SetPicture(Instance.PictureBox5, gazou)
    End Sub

    ''' <summary>
    ''' Starts the replay page. It writes TextBox5 and PictureBox6, so the creation page text in
    ''' TextBox4 stays as it was.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－概要－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【★】立体画により解析の接触状況を把握することができます．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ここでは，立体画を示します．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】再生には若干のコツが必要です．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】歯面立体データ選択は立体制作の場合と同じです．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】表示タイプ選択は無効です．"
        Instance.TextBox5.Text &= vbCrLf

        Dim fname As String
        Dim gazou As Image
        fname = GetExeAppPath() & "\System\画像\立体再生\概要.png"
        gazou = Image.FromFile(fname)
        SetPicture(Instance.PictureBox6, gazou)
    End Sub

    ''' <summary>
    ''' Operating steps one to four for replay. Step five continues under Button27, so the two
    ''' handlers together cover the whole procedure.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ここでは，歯面の立体視用の画像を画面に表示します．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－操作手順①－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの立体再生を選択します．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　－操作手順②－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　－操作手順③－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】使用データ（データホルダー）を選択します．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】タイトルボタンでタイトルを表示できます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　－操作手順④－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        Dim fname As String
        Dim gazou As Image
        fname = GetExeAppPath() & "\System\画像\立体再生\詳細設定.png"
        gazou = Image.FromFile(fname)
        SetPicture(Instance.PictureBox6, gazou)
    End Sub

    ''' <summary>
    ''' Carries on the numbering from Button26 with step five only. Each click still clears
    ''' TextBox5, so steps one to four are no longer visible afterwards.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－操作手順⑤－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】立体図の画面が表示され，立体画が表示されます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        Dim fname As String
        Dim gazou As Image
        fname = GetExeAppPath() & "\System\画像\立体再生\再生.png"
        gazou = Image.FromFile(fname)
        SetPicture(Instance.PictureBox6, gazou)
    End Sub

    ''' <summary>
    ''' Explains saving and reusing extra data holders. The limit of five mentioned in the text is
    ''' only displayed here; this handler does not check or enforce it.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－保存－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】詳細設定で５データまで保存ができます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】追加保存のデータを再生する場合は下記の要項に従います．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　－再使用－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】追加保存されているホルダーを元に戻し（貼り付け）ます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        ' One sentence is split over two literals. The second literal starts with extra full-width
        ' spaces so that the wrapped part lines up under the first.
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】同一データ番号のホルダーは上書きするか，一時保存ホルダーに"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　移動しておきます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        Dim fname As String
        Dim gazou As Image
        fname = GetExeAppPath() & "\System\画像\立体再生\追加データ.png"
        gazou = Image.FromFile(fname)
        SetPicture(Instance.PictureBox6, gazou)
    End Sub

    ''' <summary>
    ''' Gives viewing tips for seeing the left and right images as one stereo picture, alongside an
    ''' illustrative screenshot.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－立体視のコツ－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】右目で右図を，左目で左図を見ることにより立体像が得られます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】一般には遠方を見，２つの画像を一致させます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】右図のように用紙で左右を遮ると立体像が得られやすくなります．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        ' Split across two literals in the same way as under Button24, keeping the indentation of
        ' the continued line.
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】右図のように穴のある用紙を目と図の間に置くと立体像が得られや"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　すくなります．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        Dim fname As String
        Dim gazou As Image
        fname = GetExeAppPath() & "\System\画像\立体再生\立体.png"
        gazou = Image.FromFile(fname)
        SetPicture(Instance.PictureBox6, gazou)
    End Sub

    ''' <summary>
    ''' Uses the file name 立体図.png, which Button6 also uses, but in the 立体再生 folder. Each handler
    ''' therefore shows a separate image.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－立体図－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】右の画面に一対の立体画が表示されます．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        Dim fname As String
        Dim gazou As Image
        fname = GetExeAppPath() & "\System\画像\立体再生\立体図.png"
        gazou = Image.FromFile(fname)
        SetPicture(Instance.PictureBox6, gazou)
    End Sub

End Class
