' Keeps one shared home form that opens inside the MDI frame, and offers a helper that returns the
' folder of the entry executable. Callers reach the form only through Instance, which builds and
' shows it on first use and again after it has been closed and disposed; later reads just hand
' back the live form.
Option Explicit On
Option Strict On

Imports system.Globalization
Imports System.IO
Imports System.Reflection


Partial Public Class ホーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so handlers using Handles clauses can bind to these controls.
    ''' </summary>
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel


    ''' <summary>
    ''' Stays Nothing until Instance is first read, and is replaced once the stored form is
    ''' disposed.
    ''' </summary>
    Private Shared _instance As ホーム
    Public Shared ReadOnly Property Instance() As ホーム
        Get
            ' Closing a form that was opened with Show disposes it, so a stale reference is
            ' swapped for a new form rather than reused.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.ホーム
                ' Inside this getter the name Instance is its return value, not the property, so
                ' the form is reached through _instance. The parent is assigned before Show so the
                ' form opens inside the frame.
                _instance.MdiParent = MDIParent1

                Dim ver As Single = 1

                ' ver is always 1, so the title is always "ホーム 1".
                _instance.Text = "ホーム " & ver
                ' Show runs only when a form is created; a later read returns the existing form
                ' without activating it.
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property


    Public Shared Function GetExeAppPath() As String

        Dim app As Assembly =  _
             Assembly.GetEntryAssembly()

        ' GetEntryAssembly returns Nothing when no managed entry point exists, for example under
        ' an unmanaged host, and then the result is an empty string.
        If app Is Nothing Then
            Return ""
        Else
            ' Removes the file name from the full path, so C:\App\run.exe gives C:\App.
            Return System.IO.Path.GetDirectoryName(app.Location)
        End If

    End Function

End Class
