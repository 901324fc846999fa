''' <summary>
''' Keeps one live 契約書 form, re-reading My.Forms.契約書 when the cached one is missing or disposed; its
''' button shows キー's instance and closes this one.
''' </summary>
Public Class 契約書

    Private Shared _instance As 契約書
    Public Shared ReadOnly Property Instance() As 契約書
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.契約書
            End If
            Return _instance
        End Get
    End Property

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        キー.Instance.Show()
        Close()
    End Sub

End Class
