''' <summary>
''' Written by this project from its one caller, 解析接触面等 (label 2 of ComputeToothContact, 歯形修正
''' with 潤滑状態), which hands it the slot layout of かみあい計算２ and reads back the same slots.
''' かみあい計算３ is the contact search of かみあい計算２ (解析接触面等２) on the modified tooth surfaces
''' of 解析歯形修正 (its KAMIAI12C and KAMIAI12C2), at the angle ψ of the 歯形修正 sweep.
''' </summary>
Public Class 解析接触面等３
    Inherits ContactAnalysisForm

    Public Sub かみあい計算３(ByVal XKAMIAI As Double())
        ' The caller runs its loops once at 1 here. The sweep puts ψ in TextBox28, in degrees.
        XKAMIAI(7) = CDbl(HomeDetailSettings2Form.Instance.TextBox28.Text) * Math.PI / 180
        かみあい計算２(XKAMIAI)
    End Sub

    ''' <summary>
    ''' 解析歯形修正's surfaces take the roll angle itself in slot 6, where かみあい計算２ hands on the
    ''' roll angle less A2 (歯面諸元 element 2), which its own KAMIAI12C adds back. They write up to
    ''' slot 133, past the end of かみあい計算２'s arrays (130), so they get a longer copy.
    ''' </summary>
    Public Overrides Sub KAMIAI12C(ByVal XKAMIAI As Double())
        Dim XK(150) As Double
        XKAMIAI.CopyTo(XK, 0)
        XK(6) += 設計各種.Instance.歯面諸元()(2)
        My.Forms.解析歯形修正.KAMIAI12C(XK)
        Array.Copy(XK, XKAMIAI, XKAMIAI.Length)
    End Sub

    ''' <summary>
    ''' Gear 2's surface of 解析歯形修正 stays in gear 2's own frame. The point, the two tangents and
    ''' the normal that かみあい計算２ reads are mapped into gear 1's frame as its own KAMIAI12C2 maps
    ''' them: x becomes R0 - x for the point (-x for a direction), y and z turn through XX1.
    ''' </summary>
    Public Overrides Sub KAMIAI12C2(ByVal XKAMIAI As Double())
        Dim XK(150) As Double
        XKAMIAI.CopyTo(XK, 0)
        XK(6) += 設計各種.Instance.ToothSurfaceSpecificationB()(2)
        My.Forms.解析歯形修正.KAMIAI12C2(XK)
        Array.Copy(XK, XKAMIAI, XKAMIAI.Length)
        Dim 設計諸元() As Double = 設計諸元設計.Instance.諸元設計()
        Dim X, Y, Z As Double
        For Each k As Integer In {51, 78, 82, 125}
            X = XKAMIAI(k)
            Y = XKAMIAI(k + 1)
            Z = XKAMIAI(k + 2)
            XKAMIAI(k) = -X
            If k = 51 Then XKAMIAI(k) = -X + 設計諸元(11)
            XKAMIAI(k + 1) = -Y * Math.Cos(設計諸元(1)) + Z * Math.Sin(設計諸元(1))
            XKAMIAI(k + 2) = Y * Math.Sin(設計諸元(1)) + Z * Math.Cos(設計諸元(1))
        Next
    End Sub
End Class
