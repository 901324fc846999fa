' Gives a single MDI child instance of this form that is rebuilt and shown again once it has been
' disposed, and a helper that returns the folder of the entry executable.
Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

    Public Shared ReadOnly Property Instance() As 図取説
        Get
            ' A closed form is disposed but the field still holds it, so both cases rebuild it.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.図取説
                _instance.MdiParent = MDIParent1
                Dim ver As Single = 14
                ' The Single 14 is joined as "14", so the title is "図取説 14".
                _instance.Text = "図取説 " & ver
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    Public Shared Function GetExeAppPath() As String
        Dim app As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        ' When there is no entry assembly, an empty string is returned instead of a path.
        If app Is Nothing Then Return ""
        Return System.IO.Path.GetDirectoryName(app.Location)
    End Function

End Class
