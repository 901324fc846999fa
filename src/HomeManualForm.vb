' Keeps a single live copy of this form, shown inside the MDI parent and recreated whenever the
' cached copy is missing or disposed, and reports the folder of the running executable.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    Public Shared ReadOnly Property Instance As HomeManualForm
        Get
            ' A closed form is disposed and can't be shown again, so a fresh one is fetched
            ' instead.
            If (_instance Is Nothing) OrElse _instance.IsDisposed Then
                _instance = My.Forms.HomeManualForm

                _instance.MdiParent = My.Forms.MDIParent1

                Dim ver As Single
                ver = 4
                ' ver is a Single holding 4, so the caption ends in " 4".
                _instance.Text = "ホーム取説Ⅰ " & ver

                _instance.Show()

            End If

            Return _instance

        End Get

    End Property

    Public Shared Function GetExeAppPath() As String
        Dim assem As System.Reflection.Assembly =
        System.Reflection.Assembly.GetEntryAssembly()
        ' With no entry assembly, callers get an empty string rather than a path.
        If assem Is Nothing Then Return ""
        Return System.IO.Path.GetDirectoryName(assem.Location)
    End Function

End Class
