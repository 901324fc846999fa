' A Windows Forms MDI child screen, reached through the shared Instance property rather than built
' directly. Instance keeps one live form: when the cached form is missing or disposed, it takes a
' new one from My.Forms, attaches it to MDIParent1, sets its caption and shows it. Each of the six
' buttons returns to the ホーム screen by showing that form's Instance and bringing it to the front.
' The remaining Paint and Click handlers have empty bodies.
Partial Public Class 課題対応
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These labels are declared WithEvents so that Handles clauses can bind to their events.
    ''' </summary>
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label

    ' クラス変数
    Private Shared _instance As 課題対応

    Public Shared ReadOnly Property Instance As 課題対応
        Get
            ' A closed form is disposed and cannot be shown again, so the IsDisposed check makes
            ' the property build a fresh form instead of returning the closed one.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.課題対応
                ' This is set before Show so that the form opens inside the MDI parent window.
                _instance.MdiParent = MDIParent1
                Dim ver As Single = 18.0F
                ' The Single 18.0F converts to the text "18", so the caption reads "課題対応 18".
                _instance.Text = "課題対応 " & ver
                ' Show runs only when a form is created here; an existing live form is returned
                ' without being shown or activated again.
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Button1 through Button6 all run this same pair of calls.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub Panel32_Paint(sender As Object, e As PaintEventArgs) Handles Panel32.Paint

    End Sub

    Private Sub Panel7_Paint(sender As Object, e As PaintEventArgs) Handles Panel7.Paint

    End Sub

    Private Sub Label164_Click(sender As Object, e As EventArgs) Handles Label164.Click

    End Sub

    Private Sub Label259_Click(sender As Object, e As EventArgs) Handles Label259.Click

    End Sub

    Private Sub Panel21_Paint(sender As Object, e As PaintEventArgs) Handles Panel21.Paint

    End Sub

    Private Sub Panel26_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Panel25_Paint(sender As Object, e As PaintEventArgs) Handles Panel25.Paint

    End Sub

    Private Sub Panel14_Paint(sender As Object, e As PaintEventArgs) Handles Panel14.Paint

    End Sub
End Class
