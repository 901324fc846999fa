''' <summary>
''' Caches one My.Forms instance, fetched again after disposal and made an MDI child of MDIParent1,
''' but not shown.
''' </summary>
Public Class ファイル

    Private Shared _instance As ファイル
    Public Shared ReadOnly Property Instance() As ファイル
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.ファイル
                _instance.MdiParent = MDIParent1
            End If
            Return _instance
        End Get
    End Property

End Class
