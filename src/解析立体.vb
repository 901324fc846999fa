Partial Public Class 解析立体
    Inherits System.Windows.Forms.Form

    Private Shared _instance As 解析立体
    Public Shared ReadOnly Property Instance() As 解析立体
        Get
            ' A disposed form counts as absent, so closing the window and reopening it builds a
            ' new form; a live one is returned without being shown again.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.解析立体
                _instance.MdiParent = MDIParent1
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' ホーム詳細設定Ⅲで選ばれた歯面立体データのフォルダ（RadioButton16, 10, 9, 8, 7 → データ１～５）。
    ''' </summary>
    Private Function データフォルダ() As String
        ' Data 1 is the default when RadioButton16 or no button is checked; the later Ifs override
        ' it in order, so RadioButton7 wins if several are checked.
        Dim 番号 As Integer = 1
        If HomeDetailSettingsForm2.Instance.RadioButton10.Checked Then 番号 = 2
        If HomeDetailSettingsForm2.Instance.RadioButton9.Checked Then 番号 = 3
        If HomeDetailSettingsForm2.Instance.RadioButton8.Checked Then 番号 = 4
        If HomeDetailSettingsForm2.Instance.RadioButton7.Checked Then 番号 = 5
        ' 番号 picks one full-width digit, so 番号 = 3 gives a folder ending in データ３.
        Return HomeDetailSettingsForm2.GetExeAppPath() & "\User\歯面立体データ\データ" & "１２３４５".Substring(番号 - 1, 1)
    End Function

    ''' <summary>
    ''' 立体制作：歯車１と歯車２の歯面がピッチ点で接するかみあいの一コマ（解析動画.かみあいコマ）を選択データの
    ''' 立体.txt に保存し（RadioButton22 の追加なら後ろに足し、新規なら上書き）、その立体画を描く。進度（％）を
    ''' TextBox1 に示す。
    ''' </summary>
    Public Sub 歯面１立体制作コントロール()
        Show()
        BringToFront()
        ' Refresh makes the 0 visible before the long calculation below blocks the form.
        TextBox1.Text = 0
        Refresh()
        Dim 行 As List(Of String) = 解析動画.かみあいコマ(New Double() {0})(0)
        ' The folder is created if it is absent, so the write below has somewhere to go.
        System.IO.Directory.CreateDirectory(データフォルダ())
        Dim ファイル As String = データフォルダ() & "\立体.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        If HomeDetailSettingsForm2.Instance.RadioButton22.Checked Then
            System.IO.File.AppendAllLines(ファイル, 行, enc)
        Else
            System.IO.File.WriteAllLines(ファイル, 行, enc)
        End If
        歯面１立体コントロール()
        ' The drawing has already read the whole file back, appended frames included, before the
        ' progress reaches 100.
        TextBox1.Text = 100
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' 立体表示：選択データの 立体.txt を、左右の目の一対（縦軸回りに ∓3°）として PictureBox3 と
    ''' PictureBox4 に描く。倍率は ホーム詳細設定Ⅲ の立体倍率（TextBox12）。
    ''' </summary>
    Public Sub 歯面１立体コントロール()
        Show()
        BringToFront()
        ' This throws if the selected data has no 立体.txt yet.
        Dim 行() As String = System.IO.File.ReadAllLines(データフォルダ() & "\立体.txt", System.Text.Encoding.GetEncoding("Shift_JIS"))
        ' Empty or non-numeric text throws here.
        Dim 倍率 As Double = HomeDetailSettingsForm2.Instance.TextBox12.Text
        解析動画.歯面描画(PictureBox3, 行, -Math.PI / 60, 倍率)
        解析動画.歯面描画(PictureBox4, 行, Math.PI / 60, 倍率)
    End Sub

End Class
