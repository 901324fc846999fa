' Hosts one MDI child form whose buttons copy design values from its own text boxes into the
' 設計基本諸元設計 form, then show that form and bring it to the front. Instance is the entry point that
' creates or revives the form, attaches it to MDIParent1, sets its caption and shows it. The
' shared m_instance field keeps that form between calls. Each handler turns text box strings into
' Double values, checks coefficient values against the range -1 to 1, and writes accepted values
' into fixed text boxes on the target form.
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are declared Friend WithEvents so that Handles clauses can attach to their
    ''' events and other forms in the project can reach them. Most of these labels, panels and
    ''' picture boxes are never referenced in the code shown here.
    ''' </summary>
    Friend WithEvents Label531 As System.Windows.Forms.Label
    Friend WithEvents Label532 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label523 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Label525 As System.Windows.Forms.Label
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label526 As System.Windows.Forms.Label
    Friend WithEvents Label527 As System.Windows.Forms.Label
    Friend WithEvents Label514 As System.Windows.Forms.Label
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents Label573 As System.Windows.Forms.Label
    Friend WithEvents Label534 As System.Windows.Forms.Label
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Label535 As System.Windows.Forms.Label
    Friend WithEvents Label536 As System.Windows.Forms.Label
    Friend WithEvents Label538 As System.Windows.Forms.Label
    Friend WithEvents Label539 As System.Windows.Forms.Label
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Label540 As System.Windows.Forms.Label
    Friend WithEvents Label541 As System.Windows.Forms.Label
    Friend WithEvents Label542 As System.Windows.Forms.Label
    Friend WithEvents Label543 As System.Windows.Forms.Label
    Friend WithEvents Label544 As System.Windows.Forms.Label
    Friend WithEvents Label545 As System.Windows.Forms.Label
    Friend WithEvents Label546 As System.Windows.Forms.Label
    Friend WithEvents Label547 As System.Windows.Forms.Label
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Label548 As System.Windows.Forms.Label
    Friend WithEvents Label549 As System.Windows.Forms.Label
    Friend WithEvents Label550 As System.Windows.Forms.Label
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents Label551 As System.Windows.Forms.Label
    Friend WithEvents Label552 As System.Windows.Forms.Label
    Friend WithEvents Label553 As System.Windows.Forms.Label
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label533 As System.Windows.Forms.Label
    Friend WithEvents Label530 As System.Windows.Forms.Label
    Friend WithEvents Label529 As System.Windows.Forms.Label
    Friend WithEvents Label528 As System.Windows.Forms.Label
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label555 As System.Windows.Forms.Label
    Friend WithEvents Label556 As System.Windows.Forms.Label
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Label554 As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Label537 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents Label561 As System.Windows.Forms.Label

    ''' <summary>
    ''' Returns the single live form. It builds and shows the form only on first use or after the
    ''' previous one was disposed, so repeated calls do not open duplicate windows.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 設計各種
        Get
            ' A closed form is disposed but its reference is not cleared, so IsDisposed is checked
            ' as well as Nothing; otherwise a dead form would be returned.
            If m_instance Is Nothing OrElse m_instance.IsDisposed Then
                ' Takes the project's default instance of the form through My.Forms rather than
                ' calling New.
                m_instance = My.Forms.設計各種
                ' The parent must be set before Show, so the form opens inside the MDI container
                ' and not as a separate top-level window.
                m_instance.MdiParent = MDIParent1
                ' The title becomes "設計各種 18". Changing ver changes only the caption.
                Dim ver As Single
                ver = 18
                m_instance.Text = "設計各種 " & ver
                m_instance.Show()
            End If
            ' On later calls this skips every setup step and returns the stored form as it is,
            ' hidden or not.
            Return m_instance
        End Get
    End Property
    ''' <summary>
    ''' The only stored reference to the form. Instance sets it and all the handlers below read
    ''' through it.
    ''' </summary>
    Private Shared m_instance As 設計各種
#Region "---設計基本諸元設計へ移動ボタン集"

    ''' <summary>
    ''' Switches to the target form without copying any values.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Copies one coefficient into TextBox16 on the target form. For example, 0.35 is copied, while
    ''' 1.2 falls into the empty branch and nothing happens, with no message.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim Cfh As Double
        ' The string is converted to Double implicitly. Empty or non-numeric text throws an
        ' InvalidCastException here, before the range check runs.
        Cfh = Instance.TextBox19.Text
        ' Both ends are inclusive, so -1 and 1 pass. Or evaluates both comparisons, which has no
        ' side effects for plain doubles.
        If Cfh < -1 Or Cfh > 1 Then
        Else
            設計基本諸元設計.Instance.TextBox16.Text = Cfh

            設計基本諸元設計.Instance.Show()
            設計基本諸元設計.Instance.BringToFront()

        End If

    End Sub

    ''' <summary>
    ''' Works the same way as Button16, but reads TextBox33 and writes TextBox15 instead of
    ''' TextBox16.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Dim cf As Double
        cf = Instance.TextBox33.Text
        ' Out-of-range input leaves TextBox15 unchanged and keeps the target form hidden if it was
        ' hidden.
        If cf < -1 Or cf > 1 Then
        Else
            設計基本諸元設計.Instance.TextBox15.Text = cf

            設計基本諸元設計.Instance.Show()
            設計基本諸元設計.Instance.BringToFront()


        End If


    End Sub

    ''' <summary>
    ''' Sends a pair of values (TextBox3 into TextBox11, TextBox6 into TextBox10) with no range
    ''' check. Any number that converts is copied.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mj As Double
        ' Both conversions run before either target is written. If the second text fails to
        ' convert, neither target changes.
        mj = Instance.TextBox3.Text
        Dim wj As Double
        wj = Instance.TextBox6.Text


        設計基本諸元設計.Instance.TextBox11.Text = mj
        設計基本諸元設計.Instance.TextBox10.Text = wj

        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Writes the same two targets as Button1 but from TextBox4 and TextBox2, so whichever pair
    ''' button is clicked last sets the values.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim mj As Double
        mj = Instance.TextBox4.Text
        Dim wj As Double
        wj = Instance.TextBox2.Text


        設計基本諸元設計.Instance.TextBox11.Text = mj
        設計基本諸元設計.Instance.TextBox10.Text = wj

        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' The third source pair (TextBox1 and TextBox5) for the same TextBox11 and TextBox10 targets.
    ''' Copies a pair with no range check, like the other pair buttons.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim mj As Double
        mj = Instance.TextBox1.Text
        Dim wj As Double
        wj = Instance.TextBox5.Text


        設計基本諸元設計.Instance.TextBox11.Text = mj
        設計基本諸元設計.Instance.TextBox10.Text = wj

        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Shares TextBox16 with Button16. The last of the two to pass the range check sets the value.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim cf As Double
        ' Reads TextBox20 through Instance, so the value comes from the stored form, like the
        ' other handlers.
        cf = Instance.TextBox20.Text
        If cf < -1 Or cf > 1 Then
        Else
            設計基本諸元設計.Instance.TextBox16.Text = cf

            設計基本諸元設計.Instance.Show()
            設計基本諸元設計.Instance.BringToFront()

        End If

    End Sub

#End Region
End Class
