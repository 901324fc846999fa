Imports System.IO
Imports Spurgear332

Public Class RunTests

    Shared Cur As String
    Private Shared Function Ink(f As Form) As String
        Dim s As String = ""
        Dim todo As New Stack(Of Control)({f})
        While todo.Count > 0
            Dim c = todo.Pop()
            For Each k As Control In c.Controls
                todo.Push(k)
            Next
            Dim pb = TryCast(c, PictureBox)
            If pb IsNot Nothing AndAlso pb.Image IsNot Nothing Then
                Dim b = New Bitmap(pb.Image)
                Dim n = 0
                For x = 0 To b.Width - 1 Step 2
                    For y = 0 To b.Height - 1 Step 2
                        Dim p = b.GetPixel(x, y)
                        If p.R < 250 Or p.G < 250 Or p.B < 250 Then n += 1
                    Next
                Next
                s &= " " & pb.Name & "=" & n
                Directory.CreateDirectory("/tmp/hV/shots/" & Cur) : b.Save("/tmp/hV/shots/" & Cur & "/" & f.Name & "_" & pb.Name & ".png")
            End If
        End While
        Return s
    End Function

    <Fact>
    Public Sub Harness()
        StartProgram()
        Dim items = Environment.GetEnvironmentVariable("ITEMS").Split(","c)
        For Each item In items
            Cur = item
            Dim log As String = item & ":"
            Try
                With HomeDetailSettings2Form.Instance
                    .TextBox1.Text = "10" : .TextBox2.Text = "100" : .TextBox3.Text = "1" : .TextBox4.Text = "0"
                    .TextBox5.Text = "1" : .TextBox6.Text = "10" : .TextBox8.Text = "0.01" : .TextBox19.Text = "1"
                    .TextBox24.Text = "0.5" : .TextBox23.Text = "0.5" : .TextBox76.Text = "0.5" : .TextBox77.Text = "0.5"
                    .TextBox42.Text = "0.5" : .TextBox41.Text = "0.5" : .TextBox20.Text = "5" : .TextBox22.Text = "5"
                End With
                ホーム.Instance.Button13.PerformClick()
                設計基本諸元設計.Instance.Button2.PerformClick()
                ホーム.Instance.Button18.PerformClick()
                DirectCast(ホーム.Instance.Controls.Find(item, True)(0), RadioButton).Checked = True
                ホーム.Instance.Button2.PerformClick()
                Application.DoEvents()
            Catch ex As Exception
                log &= " EXC " & ex.ToString().Replace(vbLf, " | ")
            End Try
            log &= " CAUTION[" & Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text & "|" & Spurgear332.My.MyProject.Forms.各種コーション表示.Label2.Text & "]"
            Spurgear332.My.MyProject.Forms.各種コーション表示.Label1.Text = "" : Spurgear332.My.MyProject.Forms.各種コーション表示.Label2.Text = ""
            For Each f As Form In Application.OpenForms
                If f.Visible And "MDIParent1 設計基本諸元設計 設定表示設定 設定歯車設定 HomeDetailSettingsForm 設計各種 ホームソフト解説 ホーム解析手順 図取説 設定取説 HomeManualForm3".Split(" "c).Contains(f.Name) = False Then log &= vbLf & "   [" & f.Name & "]" & Ink(f)
            Next
            log &= vbLf & "   [図特性図3 vis=" & Spurgear332.My.MyProject.Forms.図特性図3.Visible & "]" & Ink(Spurgear332.My.MyProject.Forms.図特性図3)
            log &= vbLf & "   [CoordinateDiagramForm vis=" & Spurgear332.My.MyProject.Forms.CoordinateDiagramForm.Visible & "]" & Ink(Spurgear332.My.MyProject.Forms.CoordinateDiagramForm)
            File.AppendAllText("/tmp/hV/trace.txt", "END img " & System.Runtime.CompilerServices.RuntimeHelpers.GetHashCode(図解析図.Instance.PictureBox1.Image) & " form " & System.Runtime.CompilerServices.RuntimeHelpers.GetHashCode(図解析図.Instance) & vbLf)
            File.AppendAllText("/tmp/hV/log.txt", log & vbLf)
        Next
    End Sub

End Class
Public Class DbgTests
    <Fact>
    Public Sub Dbg()
        StartProgram()
        ホーム.Instance.Button13.PerformClick()
        設計基本諸元設計.Instance.Button2.PerformClick()
        ホーム.Instance.Button18.PerformClick()
        ホーム.Instance.RadioButton5.Checked = True
        ホーム.Instance.RadioButton7.Checked = True
        Dim vr = 設計各種.Instance.変数範囲()
        Dim ds = 設定表示設定.Instance.表示設定()
        Console.WriteLine("vr10 " & vr(10) & " vr11 " & vr(11) & " vr21 " & vr(21) & " vr22 " & vr(22) & " sweep " & ds(1) & " range " & ds(11) & " ds23 " & ds(23) & " ds24 " & ds(24))
    End Sub
End Class
