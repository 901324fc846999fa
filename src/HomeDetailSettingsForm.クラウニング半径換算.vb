' Converts two crown heights into crowning radii with the chord-and-sagitta formula R = (x² +
' (D/2)²) / (2x), taking the heights from this form and the chord diameters from 設計基本諸元設計; the
' button handler only forwards to the public routine.
Partial Public Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        クラウニング半径換算()

    End Sub

    Public Sub クラウニング半径換算()

        Dim DX1, DXF, r, r1 As Double
        Dim RA1, RF1, XF, Ax1 As Double
        Dim pi As Double = 3.14159265358979
        Dim RA1Q, RF1Q As Double

        ' CDbl throws if any of these four boxes is blank or non-numeric, and since all four reads
        ' come first, nothing is written then.
        XF = CDbl(Instance.TextBox44.Text)
        Ax1 = CDbl(Instance.TextBox43.Text)
        DXF = CDbl(設計基本諸元設計.Instance.TextBox11.Text)
        DX1 = CDbl(設計基本諸元設計.Instance.TextBox10.Text)

        Instance.TextBox38.Text = XF
        Instance.TextBox36.Text = Ax1

        ' Example: XF = 1 and DXF = 20 give (1 + 100) / 2 = 50.5.
        RF1Q = (XF * XF + DXF / 2 * (DXF / 2)) / (2 * XF)

        RA1Q = (Ax1 * Ax1 + DX1 / 2 * (DX1 / 2)) / (2 * Ax1)
        ' Scaling by 100000, flooring, and adding one only when the remainder exceeds 0.5 rounds
        ' to five decimals, so an exact half rounds down.
        r = 100000
        r1 = RF1Q * r
        r1 = Int(r1)
        If (RF1Q * r - r1) > 0.5 Then r1 = r1 + 1

        RF1 = r1 / r
        RF1Q = RF1
        r1 = RA1Q * r
        r1 = Int(r1)
        If (RA1Q * r - r1) > 0.5 Then r1 = r1 + 1

        RA1 = r1 / r
        RA1Q = RA1

        Instance.TextBox105.Text = RF1Q
        Instance.TextBox104.Text = RF1Q
        Instance.TextBox107.Text = RA1Q
        Instance.TextBox106.Text = RA1Q

    End Sub

End Class
