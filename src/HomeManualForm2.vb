' Keeps one live instance of this form as an MDI child, creating, titling and showing it on first
' use or after disposal, and also gives the entry executable's folder.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>シングルトンインスタンス取得プロパティ</summary>
    Public Shared ReadOnly Property Instance() As HomeManualForm2
        Get
            ' A closed form is disposed, so the next access builds and shows a fresh one.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.HomeManualForm2
                'MDI子フォームであればMDI親の指定
                _instance.MdiParent = MDIParent1
                'タイトルにバージョン追記
                Dim ver As Single = 5
                _instance.Text = "ホーム取説Ⅱ " & ver
                'フォームの表示
                _instance.Show()
            End If

            Return _instance
        End Get
    End Property

    ''' <summary>EXE存在フォルダパス取得</summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then
            ' Without an entry assembly, an empty path is returned rather than reading Location.
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

End Class
