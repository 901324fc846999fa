Imports System.IO
Imports System.Reflection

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

    ''' <summary>
    ''' Enters the program's own gear pair (the start values of 設計基本諸元設計) and presses 計算 and 確定
    ''' as a user would, so that a run doesn't depend on the gear an earlier test left.
    ''' </summary>
    Public Sub UseStandardGear()
        StartProgram()
        Dim f = Spurgear332.設計基本諸元設計.Instance
        Dim boxes = {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox19, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox8, f.TextBox11, f.TextBox10,
                     f.TextBox9, f.TextBox12, f.TextBox16, f.TextBox15, f.TextBox14, f.TextBox13, f.TextBox18, f.TextBox17, f.TextBox46, f.TextBox44}
        Dim values = "0 20 20 55 50 2.75 20.364 13.333 1.25 10 10 0.05 0.05 0.3 0.3 0 0 0 0 0 0".Split(" "c)
        For i = 0 To boxes.Length - 1
            boxes(i).Text = values(i)
        Next
        Dim checks = {f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox4, f.CheckBox5}
        For i = 0 To 4
            checks(i).Checked = i < 3
        Next
        f.Button1.PerformClick()
        ' 確定 writes the sheet on TabPage1: shown, mono lays its text out in a moment, not seconds.
        f.TabControl1.SelectedTab = f.TabPage1
        f.Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs 設計図 from ホーム on the gear as it stands, the charts cleared first as a user does. A run
    ''' that never ends is stopped after two minutes and fails.
    ''' </summary>
    Public Sub DrawDesignSheet()
        Spurgear332.ホーム.Instance.Button18.PerformClick()
        Spurgear332.ホーム.Instance.RadioButton42.Checked = True
        WithinTwoMinutes("設計図", Sub() Spurgear332.ホーム.Instance.Button2.PerformClick())
    End Sub

    ''' <summary>Runs the job; a run that never ends is stopped after two minutes and fails.</summary>
    Public Sub WithinTwoMinutes(job As String, run As Action)
        Dim ui = Threading.Thread.CurrentThread
        Using watchdog As New Threading.Timer(Sub() ui.Abort(), Nothing, 120000, Threading.Timeout.Infinite)
            Try
                run()
            Catch ex As Threading.ThreadAbortException
                Threading.Thread.ResetAbort()
                Assert.Fail(job & " did not finish")
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Runs the action, answering the file dialog it shows with the file (or cancelling it, where the
    ''' file is Nothing): mono's dialog is a form of its own whose field owner is the FileDialog. The
    ''' timer waits for that form and ends with the action.
    ''' </summary>
    Public Sub AnswerFileDialog(file As String, action As Action)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms
                        Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                        Dim dlg = If(owner Is Nothing, Nothing, TryCast(owner.GetValue(f), FileDialog))
                        If dlg Is Nothing OrElse Not f.Visible Then Continue For
                        t.Stop()
                        Dim field = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)
                        If file Is Nothing Then
                            CType(field("cancelButton"), Button).PerformClick()
                            Return
                        End If
                        CType(field("fileNameComboBox"), ComboBox).Text = file
                        CType(field("openSaveButton"), Button).PerformClick()
                        Return
                    Next
                End Sub
            t.Start()
            action()
        End Using
    End Sub

    ''' <summary>
    ''' Whether the two pictures have the same pixels (a's size is read).
    ''' </summary>
    Public Function Same(a As Bitmap, b As Bitmap) As Boolean
        For x = 0 To a.Width - 1
            For y = 0 To a.Height - 1
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' The boxes and buttons of the forms as they are now; the action puts them back, so that a
    ''' test leaves the settings as it found them.
    ''' </summary>
    Public Function Keep(ParamArray forms() As Form) As Action
        Dim all As New List(Of Control)
        Dim add As Action(Of Control) = Sub(c)
                                            all.Add(c)
                                            For Each k As Control In c.Controls
                                                add(k)
                                            Next
                                        End Sub
        For Each f In forms
            add(f)
        Next
        Dim texts = all.OfType(Of TextBox)().Select(Function(b) (Box:=b, Text:=b.Text)).ToArray()
        Dim checks = all.OfType(Of CheckBox)().Select(Function(c) (Box:=c, Checked:=c.Checked)).ToArray()
        Dim radios = all.OfType(Of RadioButton)().Where(Function(r) r.Checked).ToArray()
        Return Sub()
                   For Each r In radios
                       r.Checked = True
                   Next
                   For Each t In texts.Where(Function(x) x.Box.Text <> x.Text)
                       t.Box.Text = t.Text
                   Next
                   For Each c In checks
                       c.Box.Checked = c.Checked
                   Next
               End Sub
    End Function

    ''' <summary>Runs the dialog's preview, closing it once it has drawn a page (or after 10 s), and counts the pages drawn.</summary>
    Public Function PreviewPages(doc As Printing.PrintDocument, dialog As Form, button As Button) As Integer
        Dim pages = 0
        Dim count As Printing.PrintPageEventHandler = Sub(s, e) pages += 1
        AddHandler doc.PrintPage, count
        Dim ticks = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ticks += 1
                                   If Not dialog.Visible OrElse (pages = 0 AndAlso ticks < 100) Then Return
                                   t.Stop()
                                   dialog.Close()
                               End Sub
            t.Start()
            button.PerformClick()
        End Using
        RemoveHandler doc.PrintPage, count
        Return pages
    End Function

End Module
