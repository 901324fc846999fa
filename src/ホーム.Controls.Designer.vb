<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ホーム
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to these controls.
    ''' Assigning another control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Button2 As Button
    ''' <summary>
    ''' Radio buttons on the same panel form one exclusive group. Moving a button to another panel
    ''' changes which choices clear each other.
    ''' </summary>
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents Button10 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents RadioButton14 As RadioButton
    Friend WithEvents RadioButton15 As RadioButton
    Friend WithEvents Button20 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents RadioButton9 As RadioButton
    Friend WithEvents RadioButton10 As RadioButton
    Friend WithEvents RadioButton11 As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents RadioButton17 As RadioButton
    Friend WithEvents RadioButton18 As RadioButton
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents RadioButton48 As RadioButton
    Friend WithEvents RadioButton49 As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents RadioButton13 As RadioButton
    Friend WithEvents RadioButton19 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton24 As RadioButton
    Friend WithEvents RadioButton25 As RadioButton
    Friend WithEvents Button11 As Button
    Friend WithEvents button8Control As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents RadioButton26 As RadioButton
    Friend WithEvents Panel6 As Panel
    Friend WithEvents RadioButton27 As RadioButton
    Friend WithEvents Panel10 As Panel
    Friend WithEvents RadioButton28 As RadioButton
    Friend WithEvents RadioButton29 As RadioButton
    Friend WithEvents Button13 As Button
    Friend WithEvents RadioButton30 As RadioButton
    Friend WithEvents Button14 As Button
    Friend WithEvents Label36 As Label
    Friend WithEvents RadioButton31 As RadioButton
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Label38 As Label
    Friend WithEvents RadioButton34 As RadioButton
    Friend WithEvents Panel13 As Panel
    Friend WithEvents RadioButton32 As RadioButton
    Friend WithEvents RadioButton33 As RadioButton
    Friend WithEvents RadioButton36 As RadioButton
    Friend WithEvents RadioButton35 As RadioButton
    Friend WithEvents Button1 As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents Button16 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Panel17 As Panel
    Friend WithEvents RadioButton41 As RadioButton
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Button23 As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents Button21 As Button
    Friend WithEvents Button25 As Button

    ''' <summary>
    ''' Keep InitializeComponent as the first step. The control fields start as Nothing, so code
    ''' placed above this call would fail on them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form still releases its resources even if disposing the
        ' component list throws.
        Try
            ' disposing is False when this is called from the finalizer. Other managed objects may
            ' already be finalized then, so the list is disposed only on an explicit call.
            ' components is Nothing when no components were registered.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
