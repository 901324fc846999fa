Partial Public Class 各種コーション表示
    Private Shared _instance As 各種コーション表示

    Public Sub New()
        MyBase.New()
        'Windows フォーム デザイナーに必要です。
        InitializeComponent()
    End Sub
    Public Shared ReadOnly Property Instance() As 各種コーション表示
        Get
            ' Close disposes this modeless form, so after Button1 the next access builds, attaches
            ' and shows a new one.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' A form of its own: the checks show the default instance, which thus opens as a
                ' separate window in front, not behind as this MDI child would.
                _instance = New 各種コーション表示
                _instance.MdiParent = My.Forms.MDIParent1
                Dim ver As Single = 12
                _instance.Text = "各種コーション表示 " & ver
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
