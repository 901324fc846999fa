' Turns the analysis options chosen with radio buttons into numeric codes at fixed positions in an
' array. The buttons are on this form and on three other forms reached through their shared
' Instance properties. One method does all the work. Each group of buttons is tested in a fixed
' ElseIf order, and the first checked button sets the code written to that group's slot. The other
' forms' instances are read live, so their buttons must already hold the intended state when the
' method is called.
Partial Public Class ホーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a Double array with indices 0 to 60. Only 15 slots are filled and every other slot
    ''' stays 0. Callers read each setting by its index, so moving an assignment changes what the
    ''' setting means to them.
    ''' </summary>
    Public Function 解析設定() As Double()
        ' Integer locals start at 0. If no button in a group is checked, its slot gets 0. Every
        ' code assigned below is at least 1, so 0 can only mean that nothing was selected.
        Dim T1 As Integer
        Dim T2 As Integer
        Dim T3 As Integer
        Dim T4 As Integer
        Dim T5 As Integer
        Dim T6 As Integer
        Dim T7 As Integer
        Dim T8 As Integer
        Dim T9 As Integer
        Dim T10 As Integer
        Dim T11 As Integer
        Dim T12 As Integer
        Dim T13 As Integer
        Dim T14 As Integer
        Dim Call_1 As Integer

        ' The first checked button in this chain wins, and if none is checked Call_1 stays 0. The
        ' codes do not follow the button numbers: for example, RadioButton3 gives 4 and
        ' RadioButton5 gives 3. A new button needs its code chosen on purpose rather than inferred
        ' from its position in the chain.
        If RadioButton42.Checked = True Then
            Call_1 = 45
        ElseIf RadioButton25.Checked = True Then
            Call_1 = 32
        ElseIf RadioButton35.Checked = True Then
            Call_1 = 33
        ElseIf RadioButton36.Checked = True Then
            Call_1 = 31
        ElseIf RadioButton3.Checked = True Then
            Call_1 = 4
        ElseIf RadioButton4.Checked = True Then
            Call_1 = 6
        ElseIf RadioButton5.Checked = True Then
            Call_1 = 3
        ElseIf RadioButton6.Checked = True Then
            Call_1 = 5
        ElseIf RadioButton7.Checked = True Then
            Call_1 = 7
        ElseIf RadioButton11.Checked = True Then
            Call_1 = 10
        ElseIf RadioButton34.Checked = True Then
            Call_1 = 12
        ElseIf RadioButton10.Checked = True Then
            Call_1 = 21
        ElseIf RadioButton9.Checked = True Then
            Call_1 = 24
        ElseIf RadioButton8.Checked = True Then
            Call_1 = 22
        ElseIf RadioButton26.Checked = True Then
            Call_1 = 25
        ElseIf RadioButton33.Checked = True Then
            Call_1 = 26
        ElseIf RadioButton15.Checked = True Then
            Call_1 = 34
        ElseIf RadioButton14.Checked = True Then
            Call_1 = 36
        ElseIf RadioButton29.Checked = True Then
            Call_1 = 44
        ElseIf RadioButton19.Checked = True Then
            Call_1 = 40
        ElseIf RadioButton13.Checked = True Then
            Call_1 = 41
        ElseIf RadioButton1.Checked = True Then
            Call_1 = 42
        ElseIf RadioButton2.Checked = True Then
            Call_1 = 43
        ElseIf RadioButton16.Checked = True Then
            Call_1 = 55
        End If

        ' From this group on, every choice is read from another form's shared Instance rather than
        ' from this form's own controls.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            T1 = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            T1 = 2
        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            T1 = 4
        End If

        If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
            T2 = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
            T2 = 3
        ElseIf HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
            T2 = 2
        End If

        If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
            T3 = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
            T3 = 2
        End If

        If HomeDetailSettingsForm.Instance.RadioButton10.Checked = True Then
            T4 = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton9.Checked = True Then
            T4 = 2
        End If

        If HomeDetailSettings2Form.Instance.RadioButton9.Checked = True Then
            T5 = 1
        ElseIf HomeDetailSettings2Form.Instance.RadioButton10.Checked = True Then
            T5 = 2
        ElseIf HomeDetailSettings2Form.Instance.RadioButton3.Checked = True Then
            T5 = 3
        End If

        If HomeDetailSettings2Form.Instance.RadioButton1.Checked = True Then
            T6 = 1
        ElseIf HomeDetailSettings2Form.Instance.RadioButton2.Checked = True Then
            T6 = 2
        End If

        If HomeDetailSettings2Form.Instance.RadioButton24.Checked = True Then
            T7 = 1
        ElseIf HomeDetailSettings2Form.Instance.RadioButton25.Checked = True Then
            T7 = 2
        End If

        If HomeDetailSettings2Form.Instance.RadioButton6.Checked = True Then
            T8 = 1
        ElseIf HomeDetailSettings2Form.Instance.RadioButton5.Checked = True Then
            T8 = 2
        ElseIf HomeDetailSettings2Form.Instance.RadioButton4.Checked = True Then
            T8 = 3
        End If

        If HomeDetailSettings2Form.Instance.RadioButton7.Checked = True Then
            T9 = 1
        ElseIf HomeDetailSettings2Form.Instance.RadioButton8.Checked = True Then
            T9 = 2
        End If

        ' This group uses the codes 4 and 5 instead of 1 and 2, so its slot holds 0, 4 or 5.
        If HomeDetailSettings2Form.Instance.RadioButton12.Checked = True Then
            T10 = 4
        ElseIf HomeDetailSettings2Form.Instance.RadioButton11.Checked = True Then
            T10 = 5
        End If

        If HomeDetailSettings2Form.Instance.RadioButton17.Checked = True Then
            T11 = 1
        ElseIf HomeDetailSettings2Form.Instance.RadioButton18.Checked = True Then
            T11 = 2
        End If

        If HomeDetailSettings2Form.Instance.RadioButton15.Checked = True Then
            T12 = 1
        ElseIf HomeDetailSettings2Form.Instance.RadioButton16.Checked = True Then
            T12 = 2
        End If

        ' T13 and T14 use the codes 2 and 3, which again leaves 0 for an empty selection.
        If HomeDetailSettingsForm2.Instance.RadioButton2.Checked = True Then
            T13 = 2
        ElseIf HomeDetailSettingsForm2.Instance.RadioButton1.Checked = True Then
            T13 = 3
        End If

        If HomeDetailSettingsForm2.Instance.RadioButton4.Checked = True Then
            T14 = 2
        ElseIf HomeDetailSettingsForm2.Instance.RadioButton3.Checked = True Then
            T14 = 3
        End If

        ' In Visual Basic, Dim data(60) sets 60 as the upper bound, which gives 61 elements.
        Dim data(60) As Double
        ' Slots are not filled in the order of the locals. For example, T8 goes to index 2 and T7
        ' to index 3. If RadioButton25 on this form and RadioButton5 on HomeDetailSettings2Form
        ' are checked, data(5) is 32 and data(2) is 2. Each Integer widens to Double exactly.
        data(5) = Call_1
        data(30) = T1
        data(33) = T2
        data(39) = T3
        data(36) = T4
        data(40) = T5
        data(41) = T6
        data(3) = T7
        data(2) = T8
        data(10) = T9
        data(15) = T10
        data(11) = T11
        data(12) = T12
        data(37) = T13
        data(25) = T14
        Return data
    End Function
End Class
