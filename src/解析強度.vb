' Declares part of a Windows Forms window that the program keeps as a single shared copy. The
' Instance property builds that copy from the project's default instance, attaches it to the MDI
' parent, sets its caption and shows it, but only on first use or after the form has been
' disposed. The rest of this part holds text boxes, labels and panels, plus three button handlers
' that raise other windows through their own Instance properties. 解析強度コントロール runs the other
' window's 主要諸元コントロール first and then this form's 解析強度Public, both through shared instances.
Partial Public Class 解析強度
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are Friend so other code in the project can read and fill them, and WithEvents
    ''' so Handles clauses can attach to their events.
    ''' </summary>
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label

    Public Shared ReadOnly Property Instance() As 解析強度
        Get
            ' A closed MDI child is disposed, so the IsDisposed test makes the next access build a
            ' fresh form instead of returning one that can no longer be shown.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.解析強度
                ' Inside this getter the name Instance is its return value, still Nothing here,
                ' so the new form is reached through _instance.
                _instance.MdiParent = MDIParent1

                ' The Single 27.0 becomes the text 27 when it is joined to the string, so the
                ' caption reads 解析強度 27.
                Dim ver As Single = 27.0F
                _instance.Text = "解析強度 " & ver

                ' Only a newly made form is shown here; later calls return the existing form
                ' unchanged, which is why callers still call Show themselves.
                _instance.Show()

            End If
            Return _instance
        End Get
    End Property
    ''' <summary>
    ''' Shared backing field, so every caller in the program gets the same form until that form is
    ''' disposed.
    ''' </summary>
    Private Shared _instance As 解析強度

    Private Sub 解析度_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Instance creates and shows the home window if none is live; Show then unhides an existing
    ''' one, and BringToFront lifts it above the other MDI children.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This follows the same pattern as the other buttons: reading Instance makes sure the
        ' window exists before it is shown and raised.
        HomeDetailSettingsForm3.Instance.Show()
        HomeDetailSettingsForm3.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' The call goes through the shared instance rather than Me, so if no live form exists, one is
    ''' created, attached and shown before 解析強度Public runs, and this happens only after the other
    ''' window's 主要諸元コントロール has finished.
    ''' </summary>
    Public Sub 解析強度コントロール()
        設計諸元設計.Instance.主要諸元コントロール()
        解析強度.Instance.解析強度Public()
    End Sub

End Class
