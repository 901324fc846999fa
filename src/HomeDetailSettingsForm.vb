Imports System.IO

Partial Public Class HomeDetailSettingsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents Panel159 As System.Windows.Forms.Panel
    Friend WithEvents Panel160 As System.Windows.Forms.Panel
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents Label590 As System.Windows.Forms.Label

    '「シングルトン」インスタンスプロパティ(インスタンスがない場合はインスタンス生成,ある場合は既存のインスタンスを利用)
    Private Shared _instance As HomeDetailSettingsForm

    Public Shared ReadOnly Property Instance() As HomeDetailSettingsForm
        Get
            ' Closing the form disposes it, so the next access builds and shows a fresh instance.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.HomeDetailSettingsForm
                'インスタンスの所有者をmdi1にする(インスタンス生成時に所有者を指定)
                _instance.MdiParent = MDIParent1
                '子画面のタイトルバーにバージョン名を追加
                Dim ver As Single = 7
                _instance.Text = "ホーム詳細設定Ⅰ" & " " & ver
                ' Show raises Load, which reads Instance again. _instance is already set here, so
                ' that read returns this same form.
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    Public Shared Function GetExeAppPath() As String
        Dim asm = System.Reflection.Assembly.GetEntryAssembly()

        If asm Is Nothing Then
            ' Without an entry assembly the image paths below start at "\System", the root of the
            ' current drive.
            Return ""
        Else
            Return System.IO.Path.GetDirectoryName(asm.Location)
        End If
    End Function

    Private Sub ホーム詳細設定Ⅰ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        米印入力()

        'アプリケーションと同じディレクトリ にあるイメージファイル
        'アプリケーション実行ファイルのあるディレクトリ
        Dim strFileName As String = GetExeAppPath() + "\System\画像\設計図 -イメージ\クラウニング.bmp"
        ' FromFile throws FileNotFoundException if the bitmap is missing, and it keeps the file
        ' locked while the image is in use.
        Dim img As System.Drawing.Image = Image.FromFile(strFileName)
        HomeDetailSettingsForm.Instance.PictureBox11.Image = img

        Dim strFileName4 As String = GetExeAppPath() + "\System\画像\設計図 -イメージ\歯形修正 - 直線.bmp"
        Dim img4 As System.Drawing.Image = Image.FromFile(strFileName4)
        HomeDetailSettingsForm.Instance.PictureBox2.Image = img4

        Dim strFileName5 As String = GetExeAppPath() + "\System\画像\設計図 -イメージ\歯形修正 - 円弧2.bmp"
        Dim img5 As System.Drawing.Image = Image.FromFile(strFileName5)
        HomeDetailSettingsForm.Instance.PictureBox12.Image = img5

        Dim BI, BE, rbp1, rbp2, rbpInt, BE_1, BE_2 As Double

        Dim ANA1, ANA2 As Double
        Dim SNC As Double

        ' CDbl throws on empty or non-numeric text and parses with the current culture.
        ANA1 = CDbl(HomeDetailSettingsForm.Instance.TextBox44.Text)
        ANA2 = CDbl(HomeDetailSettingsForm.Instance.TextBox43.Text)

        BI = CDbl(設計基本諸元設計.Instance.TextBox11.Text)
        BE = CDbl(設計基本諸元設計.Instance.TextBox10.Text)


        BE_1 = 0
        BE_2 = 0

        HomeDetailSettingsForm.Instance.TextBox38.Text = CStr(ANA1)
        HomeDetailSettingsForm.Instance.TextBox36.Text = CStr(ANA2)

        '示差径
        BE_1 = (ANA1 * ANA1 + (BI / 2) * (BI / 2)) / (2 * ANA1)
        BE_2 = (ANA2 * ANA2 + (BE / 2) * (BE / 2)) / (2 * ANA2)

        SNC = 10 ^ 6

        rbp1 = BE_1
        rbp1 = rbp1 * SNC
        rbpInt = Int(rbp1)
        ' Int floors the value, so only a fraction above 0.5 rounds up. An exact .5 stays down,
        ' and negative values floor away from zero. 1.2345675 becomes 1234567.5, which stays
        ' 1.234567.
        If (rbp1 - rbpInt > 0.5) Then
            rbpInt = rbpInt + 1
        End If
        rbp1 = rbpInt / SNC

        BE_1 = rbp1

        rbp2 = BE_2
        rbp2 = rbp2 * SNC
        rbpInt = Int(rbp2)
        If (rbp2 - rbpInt > 0.5) Then
            rbpInt = rbpInt + 1
        End If
        rbp2 = rbpInt / SNC

        BE_2 = rbp2

        HomeDetailSettingsForm.Instance.TextBox105.Text = CStr(BE_1)
        HomeDetailSettingsForm.Instance.TextBox104.Text = CStr(BE_1)
        HomeDetailSettingsForm.Instance.TextBox107.Text = CStr(BE_2)
        HomeDetailSettingsForm.Instance.TextBox106.Text = CStr(BE_2)

    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        図設計図.Instance.Show()
        図設計図.Instance.BringToFront()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        HomeDetailSettings2Form.Instance.BringToFront()
        HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage21
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        HomeDetailSettings2Form.Instance.BringToFront()
        HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage19
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Call Instance.正面圧力角代入()

    End Sub

    Sub 正面圧力角代入()

        Dim ASE, AT, ATI, SC, NY40() As Double
        Dim ASET As Double

        SC = 10 ^ 6

        ASE = CDbl(設計基本諸元設計.Instance.TextBox2.Text)  '基準位置

        ASET = CDbl(設計基本諸元設計.Instance.TextBox6.Text)    'ヘリカルねじれ角
        HomeDetailSettingsForm.Instance.TextBox29.Text = CStr(ASET)    'ヘリカルねじれ角⇒ホーム詳細設定Ⅰ.TextBox29.Text

        Const PI As Double = 3.14159265358979
        ASE = (ASE * PI) / 180
        ASET = (ASET * PI) / 180

        ' Normal to transverse uses atan(tan αn / cos β). The helix angle must stay below 90°,
        ' where Cos is 0.
        AT = Math.Atan(Math.Tan(ASE) / Math.Cos(ASET))
        AT = (AT * 180) / PI

        AT = AT * SC
        ATI = Int(AT)

        If (AT - ATI > 0.5) Then
            ATI = ATI + 1
        End If
        AT = ATI / SC

        ASE = AT

        設計基本諸元設計.Instance.TextBox2.Text = CStr(ASE)

        HomeDetailSettingsForm.Instance.TextBox83.Text = CStr(ASE)

        ReDim NY40(30)


        ' TextBox2 changed, so the dependent values of 設計基本諸元設計 are recalculated and confirmed
        ' with the new angle.
        Call 設計基本諸元設計.Instance.基本諸元設計コントロール()
        Call 設計基本諸元設計.Instance.基本諸元設計確定コントロール()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Instance.正面圧力角代入を戻す()
    End Sub

    Sub 正面圧力角代入を戻す()

        Dim ASE, AT, ATI, NY40() As Double
        Dim ASET, QQQ As Double

        QQQ = 1

        ASE = CDbl(設計基本諸元設計.Instance.TextBox2.Text)  '基準位置
        ' The helix angle comes from TextBox29, which 正面圧力角代入 fills. This restores the normal
        ' angle only for the helix angle that was used in the forward conversion.
        ASET = CDbl(HomeDetailSettingsForm.Instance.TextBox29.Text)

        Const PI As Double = 3.14159265358979
        ASE = (ASE * PI) / 180
        ASET = (ASET * PI) / 180

        ' This is the inverse of the forward conversion, atan(tan αt × cos β), so it multiplies
        ' where that one divides.
        AT = Math.Atan(Math.Tan(ASE) * Math.Cos(ASET))
        AT = (AT * 180) / PI

        ' QQQ is 1, so this result is rounded to whole degrees, not to 6 decimals like the forward
        ' conversion. 22.795885° at 30° comes back as 20.
        AT = AT * QQQ
        ATI = Int(AT)

        If (AT - ATI > 0.5) Then
            ATI = ATI + 1
        End If
        AT = ATI / QQQ

        ASE = AT

        設計基本諸元設計.Instance.TextBox2.Text = CStr(ASE)

        HomeDetailSettingsForm.Instance.TextBox83.Text = CStr(ASE)

        ReDim NY40(30)


        Call 設計基本諸元設計.Instance.基本諸元設計コントロール()
        Call 設計基本諸元設計.Instance.基本諸元設計確定コントロール()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim SF, DK, ALK, ASK, N, NK, SK, RKC, RP, PI As Double
        Dim K_1, K_2, BI, BE, BIT, BET, DCR As Double
        Dim STROC_1, STROC_2, STROK_1, STROK_2, RSTROK As Double
        Dim PAE, RB_1, RB_2, PE, PB, TL, SA, SAB, TH_1, TH_2, DPR_1, DPR_e1 As Double
        Dim SNC, AAA, AAAI As Double

        PI = 3.14159265358979

        NK = CDbl(設計基本諸元設計.Instance.TextBox8.Text)  '歯直角モジュール

        SK = CDbl(設計基本諸元設計.Instance.TextBox2.Text)  '歯直角圧力角
        ALK = SK * PI / 180

        SF = CDbl(設計基本諸元設計.Instance.TextBox3.Text)  '歯車１歯数
        N = CDbl(設計基本諸元設計.Instance.TextBox19.Text)  '出力軸歯数

        ASK = CDbl(設計基本諸元設計.Instance.TextBox6.Text) * PI / 180

        RP = CDbl(設計基本諸元設計.Instance.TextBox7.Text) * 2  'ピッチ円直径1

        RKC = CDbl(設計基本諸元設計.Instance.TextBox4.Text)

        '中心距離
        DK = 2 * (RKC - RP / 2)  '円直径

        STROC_1 = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
        STROK_1 = STROC_1 * NK '歯車１転位量

        STROC_2 = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
        STROK_2 = STROC_2 * NK  '歯車２転位量

        RSTROK = 2.25 * NK

        K_1 = CDbl(HomeDetailSettingsForm.Instance.TextBox30.Text)
        K_2 = CDbl(HomeDetailSettingsForm.Instance.TextBox56.Text)

        BI = CDbl(設計基本諸元設計.Instance.TextBox9.Text)
        BE = CDbl(設計基本諸元設計.Instance.TextBox12.Text)

        DCR = RKC + STROC_1 * NK + STROC_2 * NK

        PAE = Math.Atan(Math.Tan(ALK) / Math.Cos(ASK))
        ' This keeps PAE non-negative for the Tan(PAE) and "- PAE" terms. Cos(PAE) is the same
        ' either way.
        PAE = Math.Abs(PAE)

        RB_1 = RP / 2 * Math.Cos(PAE)
        RB_2 = DK / 2 * Math.Cos(PAE)

        ' SF divides the full turn, so SF must be nonzero.
        PE = RP / 2 * (2 * PI / SF)
        PB = RB_1 * (2 * PI / SF)

        ' Because RB_1 = r·Cos(PAE), this equals r·Sin(PAE), and the root stays non-negative.
        TL = Math.Sqrt((RP / 2) ^ 2 - RB_1 ^ 2)
        BIT = BI / Math.Cos(ASK)
        SA = PE / 4 + BIT / 2 + STROC_1 * NK * Math.Tan(PAE)
        SAB = SA * Math.Cos(PAE)
        ' This is 2 × (TL + SAB − RB_1·PAE), the same form used for TH_2.
        TH_1 = 2 * RB_1 * (TL / RB_1 + SAB / RB_1 - PAE)
        ' Here (K_1 − 1) base pitches plus TH_1 are projected to the normal plane by Cos(ASK).
        DPR_1 = (PB * (K_1 - 1) + TH_1) * Math.Cos(ASK)

        TL = Math.Sqrt((DK / 2) ^ 2 - RB_2 ^ 2)
        BET = BE / Math.Cos(ASK)
        SA = PE / 4 + BET / 2 + STROC_2 * NK * Math.Tan(PAE)
        SAB = SA * Math.Cos(PAE)
        TH_2 = 2 * RB_2 * (TL / RB_2 + SAB / RB_2 - PAE)
        DPR_e1 = (PB * (K_2 - 1) + TH_2) * Math.Cos(ASK)

        SNC = 10 ^ 6

        ' Both results are rounded to 6 decimals with the same half-down rule as on Load.
        AAA = DPR_1
        AAA = AAA * SNC
        AAAI = Int(AAA)
        If (AAA - AAAI > 0.5) Then
            AAAI = AAAI + 1
        End If
        AAA = AAAI / SNC

        DPR_1 = AAA


        AAA = DPR_e1
        AAA = AAA * SNC
        AAAI = Int(AAA)
        If (AAA - AAAI > 0.5) Then
            AAAI = AAAI + 1
        End If
        AAA = AAAI / SNC

        DPR_e1 = AAA

        HomeDetailSettingsForm.Instance.TextBox7.Text = CStr(DPR_1)
        HomeDetailSettingsForm.Instance.TextBox57.Text = CStr(DPR_e1)

    End Sub

End Class
