' Hosts a shared form of unit and load calculators, where each button reads text boxes, computes
' with Doubles and writes the results back. Values pass between handlers through the boxes
' themselves: Button8 fills TextBox24, which Button3 reads, and Button10 and Button3 fill
' TextBox151 and TextBox29, which Button18 reads. Button24 and Button1 copy seven values back and
' forth between two groups of boxes, converting three of them by 9.80665. Most results go through
' the same six-decimal rounding, and text becomes a number by implicit conversion, so a
' non-numeric box throws InvalidCastException and stops that handler.
Imports System.Drawing.Printing
Imports System.Math


Partial Public Class HomeDetailSettingsForm3
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox

    Private Shared _instance As HomeDetailSettingsForm3
    Public Shared ReadOnly Property Instance As HomeDetailSettingsForm3
        Get
            ' A disposed form cannot be shown again, so a closed window is fetched anew from
            ' My.Forms, made an MDI child of MDIParent1, titled "ホーム詳細設定Ⅳ 26" and shown. A live
            ' form is returned as is, without being shown again or brought forward.
            If (_instance Is Nothing) OrElse _instance.IsDisposed Then
                Const formname As String = "ホーム詳細設定Ⅳ"
                Dim Version As Single = 26
                _instance = My.Forms.HomeDetailSettingsForm3

                _instance.MdiParent = MDIParent1
                _instance.Text = formname & " " & Version
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property
    Public Shared Function GetExeAppPath() As String
        Dim entryAsm As System.Reflection.Assembly
        entryAsm = System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly is Nothing when the process was not started from a managed executable,
        ' and the function then returns an empty string instead of throwing.
        If entryAsm Is Nothing Then Return ""
        Return System.IO.Path.GetDirectoryName(entryAsm.Location)
    End Function

    Private Sub ホーム詳細設定Ⅳ_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Call ホーム.Instance.Show()
        Call ホーム.Instance.BringToFront()
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Call 設計基本諸元設計.Instance.Show()
        Call 設計基本諸元設計.Instance.BringToFront()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Call 解析強度.Instance.Show()
        Call 解析強度.Instance.BringToFront()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        '時間計算
        Dim n9, n, n3, b As Double
        ' Converts minutes to hours. Example: 100 gives 1.6666666…, which is scaled to 1666666.67,
        ' floored to 1666666 and bumped to 1666667 because 0.67 > 0.5, giving 1.666667.
        n = Instance.TextBox169.Text '分
        n9 = n / 60 '時
        b = 1000000 '小数点以下処理用
        n3 = n9
        n3 = n3 * b
        '小数点以下　以降処理
        Dim n2 As Double = Microsoft.VisualBasic.Int(n3)
        ' Rounding is done by hand: Int floors, and one is added only when the dropped part is
        ' strictly above 0.5, so exact halves round down. The same pattern recurs throughout the
        ' file.
        If (n3 - n2 > 0.5) Then
            n2 = n2 + 1
        End If
        n3 = n2 / b
        '小数点以下　以降処理
        n9 = n3
        ' Button3 reads TextBox24 as its N10 input, so this handler must run first when Button3
        ' depends on it.
        Instance.TextBox24.Text = n9
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        Dim n, b, n6, n7 As Double

        n = Instance.TextBox152.Text 'kf
        ' Converts kgf to newtons with standard gravity. Example: 2 gives 19.6133, which is
        ' already within six decimals, so rounding leaves it unchanged.
        n6 = n * 9.80665
        '小数点以下処理用
        b = 1000000
        '小数点以下　以降処理
        n6 = n6 * b
        Dim n2 As Double = Microsoft.VisualBasic.Int(n6)
        If (n6 - n2 > 0.5) Then
            n2 = n2 + 1
        End If
        n7 = n2 / b
        '小数点以下　以降処理
        n6 = n7
        Instance.TextBox151.Text = n6
    End Sub
    Private Sub Button18_Click_1(sender As Object, e As EventArgs) Handles Button18.Click

        Dim n11, n10, n7, n8, D2, n29, n30, n31, n13 As Double
        Dim D, K, N28, n As Double

        ' TextBox151 comes from Button10 and TextBox29 from Button3, so both should run first. The
        ' Double division by TextBox86 does not throw on zero, and it gives an infinite or NaN
        ' force instead.
        D = Instance.TextBox151.Text 'トルク　モーメント
        K = Instance.TextBox86.Text
        N28 = Instance.TextBox29.Text '駆動側軸馬力　Power transmitted  (kw)
        ' n13 is the torque divided by 9.80665, so each force below is computed twice: n29, n30
        ' and n8 from D, and n11, n31 and n7 from n13.
        n13 = D / 9.80665
        ' Example: D = 100 and K = 200 give n29 = 2000 * 100 / 200 = 1000, and n11 = 1000 /
        ' 9.80665 ≈ 101.971621 after rounding.
        n29 = 2000 * D / K
        n11 = 2000 * n13 / K 'kgf

        '軸直角方向
        n = Instance.TextBox100.Text '（圧力角20度のタンジェント）
        ' Each transverse value is a force times TextBox100 divided by 2000. Example: n29 = 1000
        ' and n = 0.36397 give 0.181985.
        n30 = n29 * n / 2000
        n31 = n11 * n / 2000

        ' n8 and n7 scale the two forces by TextBox29 / 1000, and n10 is n8 times 1.36. All eight
        ' results are then rounded separately before they are written.
        n8 = n29 * N28 / 1000
        n7 = n11 * N28 / 1000

        '1 kf ＝ 9.8066 N 
        n10 = 1.36 * n8
        D2 = 1000000
        '小数点以下　以降処理
        n13 = n13 * D2
        Dim n2 As Double = Microsoft.VisualBasic.Int(n13)
        If (n13 - n2 > 0.5) Then
            n2 = n2 + 1
        End If
        n13 = n2 / D2
        '小数点以下　以降処理

        '小数点以下　以降処理
        n11 = n11 * D2
        Dim n21 As Double = Microsoft.VisualBasic.Int(n11)
        If (n11 - n21 > 0.5) Then
            n21 = n21 + 1
        End If
        n11 = n21 / D2
        '小数点以下　以降処理

        '小数点以下　以降処理
        n29 = n29 * D2
        Dim n22 As Double = Microsoft.VisualBasic.Int(n29)
        If (n29 - n22 > 0.5) Then
            n22 = n22 + 1
        End If
        n29 = n22 / D2
        '小数点以下　以降処理

        '小数点以下　以降処理
        n30 = n30 * D2
        Dim n23 As Double = Microsoft.VisualBasic.Int(n30)
        If (n30 - n23 > 0.5) Then
            n23 = n23 + 1
        End If
        n30 = n23 / D2
        '小数点以下　以降処理

        '小数点以下　以降処理
        n31 = n31 * D2
        Dim n24 As Double = Microsoft.VisualBasic.Int(n31)
        If (n31 - n24 > 0.5) Then
            n24 = n24 + 1
        End If
        n31 = n24 / D2
        '小数点以下　以降処理

        '小数点以下　以降処理
        n8 = n8 * D2
        Dim n25 As Double = Microsoft.VisualBasic.Int(n8)
        If (n8 - n25 > 0.5) Then
            n25 = n25 + 1
        End If
        n8 = n25 / D2
        '小数点以下　以降処理

        '小数点以下　以降処理
        n7 = n7 * D2
        Dim n26 As Double = Microsoft.VisualBasic.Int(n7)
        If (n7 - n26 > 0.5) Then
            n26 = n26 + 1
        End If
        n7 = n26 / D2
        '小数点以下　以降処理

        '小数点以下　以降処理
        n10 = n10 * D2
        Dim n27 As Double = Microsoft.VisualBasic.Int(n10)
        If (n10 - n27 > 0.5) Then
            n27 = n27 + 1
        End If
        n10 = n27 / D2
        '小数点以下　以降処理

        Instance.TextBox50.Text = n13
        Instance.TextBox82.Text = n29
        Instance.TextBox48.Text = n11
        Instance.TextBox157.Text = n30
        Instance.TextBox41.Text = n31
        Instance.TextBox30.Text = n8
        Instance.TextBox158.Text = n7
        Instance.TextBox159.Text = n10

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim b, D8, D9, N10, N9, n3, X1, Y1, n2, N24, T1, n As Double
        Dim pai As Double = 3.14159265358979

        D9 = Instance.TextBox86.Text 'ピッチ円直径　　ｍｍ
        X1 = Instance.TextBox58.Text '節数
        Y1 = Instance.TextBox32.Text '１次側回転数
        N10 = Instance.TextBox24.Text 'ローラチェーンの速度
        N24 = Instance.TextBox150.Text '軸直角方向荷重　ｋｆ

        ' Example: Y1 = 1200 and X1 = 20 give n3 = 60. With N10 = 1.5 this yields n2 = 0.025, D8 =
        ' 3π ≈ 9.424778 and N9 ≈ 0.15708.
        n3 = Y1 / X1 '駆動側　回転数ｒｐｍ
        n2 = N10 / n3  'ローラチェーンのピッチ数　（節数）
        D8 = N10 * 2 * pai 'ピッチ円周長さ　ｍｍ
        N9 = D8 / n3 '一回転　距離　ｍｍ
        ' T1 multiplies D8 by half of TextBox86 and by 0.001, and n multiplies the sum of N9 and
        ' D8 by TextBox150.
        T1 = D8 * D9 / 2 * 0.001 '軸トルク　kg.m
        n = (N9 + D8) * N24 '軸直角方向考量kg

        '小数点以下処理用  1000000
        b = 1000000
        '小数点以下　以降処理
        n2 = n2 * b
        Dim n8 As Double = Microsoft.VisualBasic.Int(n2)
        If (n2 - n8 > 0.5) Then
            n8 = n8 + 1
        End If
        n2 = n8 / b
        '小数点以下　以降処理
        '小数点以下　以降処理
        D8 = D8 * b
        Dim n5 As Double = Microsoft.VisualBasic.Int(D8)
        If (D8 - n5 > 0.5) Then
            n5 = n5 + 1
        End If
        D8 = n5 / b
        '小数点以下　以降処理
        '小数点以下　以降処理
        N9 = N9 * b
        Dim n6 As Double = Microsoft.VisualBasic.Int(N9)
        If (N9 - n6 > 0.5) Then
            n6 = n6 + 1
        End If
        N9 = n6 / b
        '小数点以下　以降処理
        '小数点以下　以降処理
        T1 = T1 * b
        Dim n11 As Double = Microsoft.VisualBasic.Int(T1)
        If (T1 - n11 > 0.5) Then
            n11 = n11 + 1
        End If
        T1 = n11 / b
        '小数点以下　以降処理
        '小数点以下　以降処理
        n = n * b
        Dim n12 As Double = Microsoft.VisualBasic.Int(n)
        If (n - n12 > 0.5) Then
            n12 = n12 + 1
        End If
        n = n12 / b
        '小数点以下　以降処理

        Instance.TextBox23.Text = n2
        Instance.TextBox149.Text = D8
        Instance.TextBox148.Text = N9
        ' T1 is written to TextBox29, which Button18 reads as N28, so this handler feeds Button18.
        Instance.TextBox29.Text = T1
        Instance.TextBox55.Text = n
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click


        Dim pai As Double = 3.14159265358979
        Dim D1, D2, D3, D4 As String
        Dim D8, D9 As String

        ' The inputs stay strings so the chain below can test for blanks. If any of the six boxes
        ' is exactly empty, the handler does nothing, but whitespace or non-numeric text passes
        ' the test and throws at the multiplication.
        D1 = Instance.TextBox68.Text '歯幅
        D2 = Instance.TextBox78.Text '歯厚
        D3 = Instance.TextBox141.Text '歯数
        D4 = Instance.TextBox144.Text '22.225mm
        D8 = Instance.TextBox145.Text 'モジュール
        D9 = Instance.TextBox146.Text '歯先円直径	

        If D1 = "" Then
        ElseIf D2 = "" Then
        ElseIf D3 = "" Then
        ElseIf D4 = "" Then
        ElseIf D8 = "" Then
        ElseIf D9 = "" Then

        Else

            Dim n3, n4 As String
            Dim n6, b As Double

            ' String operands of * are converted to Double, and the product is stored back as a
            ' string, then read into n6 for rounding. Example: TextBox141 = 20, TextBox145 = 2 and
            ' TextBox68 = 10 give "400".
            n3 = D3 * D8 * D1
            n4 = D4 * D9 * D2

            b = 1000000

            '小数点以下　以降処理
            n6 = n3
            n6 = n6 * b
            Dim n2 As Double = Microsoft.VisualBasic.Int(n6)
            If (n6 - n2 > 0.5) Then
                n2 = n2 + 1
            End If
            n6 = n2 / b
            '小数点以下　以降処理
            n3 = n6

            '小数点以下　以降処理
            n6 = n4
            n6 = n6 * b
            n2 = Microsoft.VisualBasic.Int(n6)
            If (n6 - n2 > 0.5) Then
                n2 = n2 + 1
            End If
            n6 = n2 / b
            '小数点以下　以降処理
            n4 = n6

            Instance.TextBox52.Text = n3
            Instance.TextBox64.Text = n4

        End If

    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Dim nn1, nn2, nn3, nn4, nn5, nn6 As String
        Dim pai As Double = 3.14159265358979

        ' TextBox141 and TextBox144 are shared with Button5. They are copied to TextBox153 and
        ' TextBox156 before the blank check, so the copies happen even when the products are
        ' skipped.
        nn1 = Instance.TextBox134.Text
        nn2 = Instance.TextBox135.Text
        nn3 = Instance.TextBox141.Text
        Instance.TextBox153.Text = nn3
        nn4 = Instance.TextBox144.Text
        Instance.TextBox156.Text = nn4


        If nn1 = "" Then
        ElseIf nn2 = "" Then
        ElseIf nn3 = "" Then
        ElseIf nn4 = "" Then
        Else

            Dim n1, b As Double

            ' Uses the same string-product and rounding steps as Button5, but with two factors
            ' each: TextBox141 × TextBox134 and TextBox144 × TextBox135.
            nn5 = nn3 * nn1
            nn6 = nn4 * nn2

            b = 1000000

            '小数点以下　以降処理
            n1 = nn5
            n1 = n1 * b
            Dim n4 As Double = Microsoft.VisualBasic.Int(n1)
            If (n1 - n4 > 0.5) Then
                n4 = n4 + 1
            End If
            n1 = n4 / b
            '小数点以下　以降処理
            nn5 = n1

            '小数点以下　以降処理
            n1 = nn6
            n1 = n1 * b
            n4 = Microsoft.VisualBasic.Int(n1)
            If (n1 - n4 > 0.5) Then
                n4 = n4 + 1
            End If
            n1 = n4 / b
            '小数点以下　以降処理
            nn6 = n1

            Instance.TextBox61.Text = nn5
            Instance.TextBox27.Text = nn6

        End If

    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Dim N1, N2, N3, N4 As Double
        Dim X1, Y1 As Double
        Dim X2, Y2 As Double
        Dim X0, Y0 As Double

        X1 = Instance.TextBox108.Text 'S
        Y1 = Instance.TextBox119.Text 'T
        X2 = Instance.TextBox85.Text 'U
        Y2 = Instance.TextBox103.Text 'V

        X0 = Instance.TextBox121.Text '圧縮
        Y0 = Instance.TextBox125.Text '引張り
        N4 = Instance.TextBox128.Text '３０度おもりキー溝照査用

        ' Button24 and Button1 mirror each other. This handler copies four values unchanged from
        ' the first group of boxes into the second and multiplies three by 9.80665.
        N1 = X1 : Y1 = Y1 : X2 = X2 : Y2 = Y2

        ' Unlike the other handlers, these products are not rounded. Example: 10 becomes 98.0665.
        N2 = 9.80665 * X0 : N3 = 9.80665 * Y0 : N4 = 9.80665 * N4

        Instance.TextBox120.Text = N1
        Instance.TextBox122.Text = Y1
        Instance.TextBox87.Text = X2
        Instance.TextBox99.Text = Y2

        Instance.TextBox123.Text = N2
        Instance.TextBox124.Text = N3
        Instance.TextBox126.Text = N4

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim N1, N2, N3, N4 As Double
        Dim X1, Y1 As Double
        Dim X2, Y2 As Double
        Dim X0, Y0 As Double

        X1 = Instance.TextBox120.Text 'S
        Y1 = Instance.TextBox122.Text 'T
        X2 = Instance.TextBox87.Text 'U
        Y2 = Instance.TextBox99.Text 'V

        X0 = Instance.TextBox123.Text '圧縮
        Y0 = Instance.TextBox124.Text '引張り
        N4 = Instance.TextBox126.Text '３０度おもりキー溝照査用

        N1 = X1 : Y1 = Y1 : X2 = X2 : Y2 = Y2

        ' Reverses Button24 by dividing by the same factor, so 98.0665 returns as 10, apart from
        ' any floating-point residue.
        N2 = X0 / 9.80665 : N3 = Y0 / 9.80665 : N4 = N4 / 9.80665

        Instance.TextBox108.Text = N1
        Instance.TextBox119.Text = Y1
        Instance.TextBox85.Text = X2
        Instance.TextBox103.Text = Y2

        Instance.TextBox121.Text = N2
        Instance.TextBox125.Text = N3
        Instance.TextBox128.Text = N4

    End Sub
End Class
