<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 解析歯形修正
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        '解析歯形修正
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Name = "解析歯形修正"
        Me.Text = "解析歯形修正"
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' 現在実行中のEXEファイルのパスを返す
    ''' </summary>
    ''' <returns>パス</returns>
    Public Shared Function GetExeAppPath() As String
        Dim app As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly is Nothing when the assembly is loaded from unmanaged code, so callers
        ' get an empty string instead of a folder.
        If app Is Nothing Then
            Return ""
        Else
            ' The file name is dropped with no trailing separator: "C:\app\tool.exe" gives
            ' "C:\app".
            Return System.IO.Path.GetDirectoryName(app.Location)
        End If
    End Function

End Class
