Partial Public Class ホーム解析手順

    ''' <summary>
    ''' Holds the one window this form uses. A closed, disposed form is replaced the next time
    ''' Instance is read.
    ''' </summary>
    Private Shared _instance As ホーム解析手順
    Public Shared ReadOnly Property Instance() As ホーム解析手順
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' My.Forms gives the default instance and makes a new one when the previous
                ' default was disposed. MdiParent is set before Show so the window opens inside
                ' MDIParent1, and Show raises Load, which fills the text.
                _instance = My.Forms.ホーム解析手順
                _instance.MdiParent = MDIParent1
                _instance.Text = "ホーム解析手順 "
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    Private Sub ホーム解析手順_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The text is built with vbCrLf and &=, so each bare vbCrLf adds an empty line. The
        ' picture is loaded last, so a missing file throws after the text is already set.
        TextBox77.Text = vbCrLf
        TextBox77.Text &= vbCrLf & " -----------------------------------------"
        TextBox77.Text &= vbCrLf & "　　　　◆　解析手順　"
        TextBox77.Text &= vbCrLf & " -----------------------------------------"
        TextBox77.Text &= vbCrLf
        TextBox77.Text &= vbCrLf & "　　　【□】①基本諸元設計"
        TextBox77.Text &= vbCrLf & "　　　　　　　・基本諸元設計へのボタンで基本諸元を入力します．"
        TextBox77.Text &= vbCrLf
        TextBox77.Text &= vbCrLf & "　　　【□】②歯車設定および表示設定"
        TextBox77.Text &= vbCrLf & "　　　　　　　・歯車設定へ，表示設定へのボタンで各設定をします．"
        TextBox77.Text &= vbCrLf
        TextBox77.Text &= vbCrLf & "　　　【□】③解析項目選択"
        TextBox77.Text &= vbCrLf & "　　　　　　　・解析項目から解析したい項目を１つ選択します．"
        TextBox77.Text &= vbCrLf
        TextBox77.Text &= vbCrLf & "　　　【★】④解析ＧＯ"
        TextBox77.Text &= vbCrLf & "　　　　　　　・解析ＧＯのボタンを押すと解析が実行され結果が表示されます．"
        TextBox77.Text &= vbCrLf
        TextBox77.Text &= vbCrLf & "　　　【★】⑤評価"
        TextBox77.Text &= vbCrLf & "　　　　　　　・解析図，特性図等で結果を評価します．"
        TextBox77.Text &= vbCrLf
        TextBox77.Text &= vbCrLf & "　　　【□】⑥再設計"
        TextBox77.Text &= vbCrLf & "　　　　　　　・①～⑤を繰り返しOKであれば終了です．"
        TextBox77.Text &= vbCrLf
        PictureBox1.Image = Image.FromFile(ホームソフト解説.GetExeAppPath() & "\System\画像\解析\解析手順.png")
    End Sub

End Class
