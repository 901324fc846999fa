''' <summary>
''' Splash form that, when it loads, shows the application title in Label1 and "Version " plus the
''' assembly version in Label2; Instance returns the My.Forms form, fetched again once disposed.
''' </summary>
Public NotInheritable Class frmSplash

    Private Shared _instance As frmSplash
    Public Shared ReadOnly Property Instance() As frmSplash
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.frmSplash
            End If
            Return _instance
        End Get
    End Property

    Private Sub frmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title
        Label2.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

End Class
