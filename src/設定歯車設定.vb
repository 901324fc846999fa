' Collects the gear settings chosen on this form into a numeric array that other code reads by
' slot index. A single shared form instance is created on demand, attached to MDIParent1 and
' shown. On load, Panel3 is hidden when MDIParent1's RadioButton8 is checked. Two buttons bring
' the home form or the manual form to the front.
Partial Public Class 設定歯車設定
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a new form only when none exists or the old one was disposed. The nested Instance
    ''' calls in the setup return the already-assigned _instance, so setup runs once per creation.
    ''' The title becomes "設定歯車設定 22", because a Single of 22.0 converts to "22".
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 設定歯車設定
        Get
            If _instance Is Nothing OrElse _
             _instance.IsDisposed = True Then
                _instance = My.Forms.設定歯車設定

                設定歯車設定.Instance.MdiParent = MDIParent1
                Dim ver = 22.0F
                設定歯車設定.Instance.Text = "設定歯車設定 " & ver
                設定歯車設定.Instance.Show()

            End If

            Return _instance
        End Get
    End Property


    Private Sub 設定歯車設定_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Panel3 is both disabled and hidden, so its inputs can't be changed while RadioButton8 on
        ' the parent is checked.
        If MDIParent1.RadioButton8.Checked = True Then

            Instance.Panel3.Enabled = False
            Instance.Panel3.Visible = False

        End If

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        設定取説.Instance.Show()
        設定取説.Instance.BringToFront()
        設定取説.Instance.TabControl1.SelectedTab = 設定取説.Instance.TabPage1
    End Sub

    ''' <summary>
    ''' Each radio group maps to a small integer code in fixed order of checks. If no button in a
    ''' group is checked, that code stays 0.
    ''' </summary>
    Public Function 歯車設定() As Double()

        Dim Mn = 0R
        Dim n2 = 0R
        Dim i1 As Integer
        Dim i2 As Integer
        Dim i3 As Integer
        Dim i4 As Integer
        Dim i5 As Integer
        Dim i6 As Integer
        Dim Mn2 As Integer
        Dim n1 As Integer
        Dim k1 As Integer
        Dim k4 As Integer

        If RadioButton94.Checked = True Then
            i1 = 1
        ElseIf RadioButton93.Checked = True Then
            i1 = 2
        ElseIf RadioButton92.Checked = True Then
            i1 = 3
        ElseIf RadioButton91.Checked = True Then
            i1 = 4
        ElseIf RadioButton90.Checked = True Then
            i1 = 5
        ElseIf RadioButton89.Checked = True Then
            i1 = 6
        ElseIf RadioButton105.Checked = True Then
            i1 = 7
        ElseIf RadioButton104.Checked = True Then
            i1 = 8
        End If

        If RadioButton56.Checked = True Then
            i2 = 1
        ElseIf RadioButton55.Checked = True Then
            i2 = 2
        End If

        ' i3 is a sign rather than an index: +1 or -1.
        If RadioButton36.Checked = True Then
            i3 = 1
        ElseIf RadioButton35.Checked = True Then
            i3 = -1
        End If

        If RadioButton52.Checked = True Then
            i4 = 1
        ElseIf RadioButton51.Checked = True Then
            i4 = 2
        ElseIf RadioButton45.Checked = True Then
            i4 = 3
        End If

        If RadioButton43.Checked = True Then
            i5 = 1
        ElseIf RadioButton42.Checked = True Then
            i5 = 2
        ElseIf RadioButton41.Checked = True Then
            i5 = 3
        ElseIf RadioButton39.Checked = True Then
            i5 = 4
        ElseIf RadioButton38.Checked = True Then
            i5 = 5
        ElseIf RadioButton37.Checked = True Then
            i5 = 6
        End If

        If ホーム.Instance.RadioButton26.Checked = True Or ホーム.Instance.RadioButton28.Checked = True Then
            i6 = 2
        Else
            i6 = 1
        End If

        ' CInt throws on non-numeric text and rounds halves to even, so "2.5" gives 2.
        n1 = CInt(Instance.TextBox4.Text)
        Mn2 = CInt(Instance.TextBox4.Text)

        k1 = 0
        k4 = 0

        ' Uses the same condition that set i6 = 2. In that case n1 is taken from the detail form,
        ' while Mn2 keeps the TextBox4 value.
        If ホーム.Instance.RadioButton26.Checked = True Or ホーム.Instance.RadioButton28.Checked = True Then
            n1 = CInt(HomeDetailSettings2Form.Instance.TextBox10.Text)
        End If
        ' The upper bound is 60, so the array has 61 slots. Unassigned slots stay 0.
        Dim ar(60) As Double


        ar(1) = i1
        ar(11) = i2
        ar(12) = i3
        ar(13) = i4
        ar(14) = i5
        ' Slots 21–24, 35 and 36 are always written as zero here.
        ar(21) = Mn
        ar(22) = n2

        ar(23) = 0
        ar(24) = 0
        ar(25) = i6
        ar(31) = n1
        ar(32) = Mn2

        ar(35) = k1
        ar(36) = k4

        Return ar

    End Function

End Class
