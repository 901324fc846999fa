Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program the way its start does: キー with the code's own test key, which writes
''' System\System Data.txt and opens MDIParent1 (whose Load opens the child forms).
''' </summary>
Public Module TestSupport

    Public ReadOnly Property ExeFolder As String
        Get
            Return Spurgear332.キー.GetExeAppPath()
        End Get
    End Property

    Public ReadOnly Property KeyFile As String
        Get
            Return Path.Combine(ExeFolder, "System", "System Data.txt")
        End Get
    End Property

    Public ReadOnly Property MainWindow As Spurgear332.MDIParent1
        Get
            Return Spurgear332.My.MyProject.Forms.MDIParent1
        End Get
    End Property

    Public Sub EnterKey(userId As String, key As String)
        Dim k = Spurgear332.キー.Instance
        k.Show()
        k.TextBox1.Text = userId
        k.TextBox2.Text = key
        k.Button1.PerformClick()
        Application.DoEvents()
    End Sub

    Public Sub StartProgram()
        If MainWindow.Visible Then Return
        EnterKey("tester", "a")
    End Sub

End Module
