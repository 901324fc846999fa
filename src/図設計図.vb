' Keeps three design drawings in PictureBox37, PictureBox41 and PictureBox39, and lets the user
' zoom, print, preview, copy, save and load them, with 枠線 and 枠文字 drawing lines and text onto
' them. All access goes through the shared Instance property, so handlers and drawing routines
' work on one shown form. Printing depends on shared state: each print or preview handler first
' writes a selector string into TextBox51, then starts PrintDocument2. Its PrintPage handler then
' reads that string back to pick the image and the scale text box. 座標基準 turns values typed in this
' and other forms into an array of reference numbers.
Imports System.Windows.Forms.Form

Partial Public Class 図設計図
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Cached form behind Instance. It is replaced whenever it is Nothing or has been disposed, so
    ''' closing the form leads to a fresh one on the next access.
    ''' </summary>
    Private Shared _instance As 図設計図

    Public Shared ReadOnly Property Instance As 図設計図
        Get
            ' On first access, or after disposal, the form is set up as an MDI child of
            ' MDIParent1, titled and shown. Later accesses return the cached form without calling
            ' Show again.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' Takes the My.Forms default instance, so code elsewhere that uses the class name
                ' as a form refers to the same object.
                _instance = My.Forms.図設計図
                _instance.MdiParent = MDIParent1
                ' The Single 28 is concatenated as text, giving the title "図設計図 28".
                Dim ver As Single = 28
                _instance.Text = "図設計図 " & ver
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Returns the folder of the entry assembly, or "" when there is none. With "" the dialog
    ''' folders below become "\User\設計図ファイル", which is rooted at the current drive.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim callingAssembly As System.Reflection.Assembly
        callingAssembly = System.Reflection.Assembly.GetEntryAssembly

        If callingAssembly Is Nothing Then
            Return ""
        End If

        Return System.IO.Path.GetDirectoryName(callingAssembly.Location)
    End Function

    Private Sub 図設計図_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Brings the ホーム form forward so the user can return to it from this form.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        ' The settings form is shown before its tab is switched to TabPage20 and raised, so the
        ' page is visible when it comes to the front.
        HomeDetailSettingsForm.Instance.Show()

        HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage20
        HomeDetailSettingsForm.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Shows and raises the 設計基本諸元設計 form, which also supplies the TextBox4 value read by 座標基準.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click

        設計基本諸元設計.Instance.Show()

        設計基本諸元設計.Instance.BringToFront()

    End Sub


    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click

        Dim DrawArea1 As Bitmap
        Dim DrawImage1 As System.Drawing.Image

        ' The new bitmap is sized from the PictureBox, not from the current image, so repeated
        ' clicks do not compound. A 400x300 box always gives an 800x600 bitmap resampled from
        ' whatever image is shown.
        DrawArea1 = New Bitmap(PictureBox37.Image, PictureBox37.Width * 2, PictureBox37.Height * 2)

        DrawImage1 = DrawArea1

        PictureBox37.Image = DrawImage1
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click

        Dim DrawArea1 As Bitmap

        Dim DrawImage1 As System.Drawing.Image

        ' Resamples back to the box's own size. After a zoom, a 400x300 box gets a 400x300 bitmap
        ' scaled down from the 800x600 one.
        DrawArea1 = New Bitmap(PictureBox37.Image, PictureBox37.Width * 1, PictureBox37.Height * 1)

        DrawImage1 = DrawArea1

        PictureBox37.Image = DrawImage1
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' The selector must be written before Print, because PrintPage picks the image and scale
        ' text box from this exact string.
        Instance.TextBox51.Text = "設計図"
        'A4用紙で印刷する
        '用紙を横にする
        PrintDocument2.DefaultPageSettings.Landscape = True
        Dim ps As Printing.PaperSize
        Dim pkSrc As Printing.PaperKind = Printing.PaperKind.A4
        Dim find_kind As Boolean = False
        ' Every A4 entry the printer reports is assigned in turn, so the last one wins. If none
        ' match, the printer's default paper size stays in place.
        For Each ps In PrintDocument2.PrinterSettings.PaperSizes
            If ps.Kind = pkSrc Then
                'デフォルトの用紙の設定が、指定した用紙名と等しいか調べる
                PrintDocument2.DefaultPageSettings.PaperSize = ps
                find_kind = True
            End If
        Next ps

        ' StandardPrintController prints without the progress dialog that the default controller
        ' shows.
        PrintDocument2.PrintController = New Printing.StandardPrintController()
        PrintDocument2.Print()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Same print sequence as Button23, but selects the second drawing, PictureBox41, scaled by
        ' TextBox1.
        Instance.TextBox51.Text = "設計図②"
        'A4用紙で印刷する
        '用紙を横にする
        PrintDocument2.DefaultPageSettings.Landscape = True
        Dim ps As Printing.PaperSize
        Dim pkSrc As Printing.PaperKind = Printing.PaperKind.A4
        Dim find_kind As Boolean = False
        For Each ps In PrintDocument2.PrinterSettings.PaperSizes
            If ps.Kind = pkSrc Then
                'デフォルトの用紙の設定が、指定した用紙名と等しいか調べる
                PrintDocument2.DefaultPageSettings.PaperSize = ps
                find_kind = True
            End If
        Next ps

        PrintDocument2.PrintController = New Printing.StandardPrintController()
        PrintDocument2.Print()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Same print sequence, selecting the third drawing, PictureBox39, scaled by TextBox2.
        Instance.TextBox51.Text = "設計図③"
        'A4用紙で印刷する
        '用紙を横にする
        PrintDocument2.DefaultPageSettings.Landscape = True
        Dim ps As Printing.PaperSize
        Dim pkSrc As Printing.PaperKind = Printing.PaperKind.A4
        Dim find_kind As Boolean = False
        For Each ps In PrintDocument2.PrinterSettings.PaperSizes
            If ps.Kind = pkSrc Then
                'デフォルトの用紙の設定が、指定した用紙名と等しいか調べる
                PrintDocument2.DefaultPageSettings.PaperSize = ps
                find_kind = True
            End If
        Next ps

        PrintDocument2.PrintController = New Printing.StandardPrintController()
        PrintDocument2.Print()
    End Sub

    Private Sub PrintDocument2_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage

        ' Renders one page for both Print and the preview dialog. The image and its scale factor
        ' are chosen by the selector text that the calling button wrote into TextBox51.
        Dim PICTURE2 As System.Drawing.Image

        If Instance.TextBox51.Text = "設計図" Then
            PICTURE2 = Instance.PictureBox37.Image
        End If

        If Instance.TextBox51.Text = "設計図②" Then
            PICTURE2 = Instance.PictureBox41.Image
        End If

        If Instance.TextBox51.Text = "設計図③" Then
            PICTURE2 = Instance.PictureBox39.Image
        End If


        Dim AX, AY As Integer
        ' The base size always comes from PictureBox37, even when the second or third drawing is
        ' printed.
        AX = PictureBox37.Width
        AY = PictureBox37.Height


        Dim dBOX As Single

        If Instance.TextBox51.Text = "設計図" Then
            ' The text box string is converted implicitly to Single, so it must hold a number.
            dBOX = Instance.TextBox96.Text
        End If

        If Instance.TextBox51.Text = "設計図②" Then
            dBOX = Instance.TextBox1.Text
        End If

        If Instance.TextBox51.Text = "設計図③" Then
            dBOX = Instance.TextBox2.Text
        End If

        ' The Single product is rounded to the Integer. A 400x300 box with a scale of "1.5" gives
        ' a 600x450 image drawn at offset (10, 0).
        AX = AX * dBOX

        AY = AY * dBOX

        e.Graphics.DrawImage(PICTURE2, 10, 0, AX, AY)

        ' Only one page is produced per print or preview.
        e.HasMorePages = False

    End Sub


    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        ' Sets up the first drawing exactly as the print path does, then hands PrintDocument2 to
        ' the modal preview dialog. The preview renders through the same PrintPage handler.
        Instance.TextBox51.Text = "設計図"
        'A4用紙で印刷する
        '用紙を横にする
        PrintDocument2.DefaultPageSettings.Landscape = True
        Dim ps As Printing.PaperSize
        Dim pkSrc As Printing.PaperKind = Printing.PaperKind.A4
        Dim find_kind As Boolean = False
        For Each ps In PrintDocument2.PrinterSettings.PaperSizes
            If ps.Kind = pkSrc Then
                'デフォルトの用紙の設定が、指定した用紙名と等しいか調べる
                PrintDocument2.DefaultPageSettings.PaperSize = ps
                find_kind = True
            End If
        Next ps
        PrintPreviewDialog2.Document = PrintDocument2

        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Preview of the second drawing; the selector "設計図②" makes PrintPage use PictureBox41 and
        ' TextBox1.
        Instance.TextBox51.Text = "設計図②"
        'A4用紙で印刷する
        '用紙を横にする
        PrintDocument2.DefaultPageSettings.Landscape = True
        Dim ps As Printing.PaperSize
        Dim pkSrc As Printing.PaperKind = Printing.PaperKind.A4
        Dim find_kind As Boolean = False
        For Each ps In PrintDocument2.PrinterSettings.PaperSizes
            If ps.Kind = pkSrc Then
                'デフォルトの用紙の設定が、指定した用紙名と等しいか調べる
                PrintDocument2.DefaultPageSettings.PaperSize = ps
                find_kind = True
            End If
        Next ps
        PrintPreviewDialog2.Document = PrintDocument2

        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Preview of the third drawing; the selector "設計図③" makes PrintPage use PictureBox39 and
        ' TextBox2.
        Instance.TextBox51.Text = "設計図③"
        'A4用紙で印刷する
        '用紙を横にする
        PrintDocument2.DefaultPageSettings.Landscape = True
        Dim ps As Printing.PaperSize
        Dim pkSrc As Printing.PaperKind = Printing.PaperKind.A4
        Dim find_kind As Boolean = False
        For Each ps In PrintDocument2.PrinterSettings.PaperSizes
            If ps.Kind = pkSrc Then
                'デフォルトの用紙の設定が、指定した用紙名と等しいか調べる
                PrintDocument2.DefaultPageSettings.PaperSize = ps
                find_kind = True
            End If
        Next ps
        PrintPreviewDialog2.Document = PrintDocument2

        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        ' Passing True keeps the image on the clipboard after the application exits. Buttons 24, 5
        ' and 12 copy the first, second and third drawings.
        Clipboard.SetDataObject(Instance.PictureBox37.Image, True)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Clipboard.SetDataObject(Instance.PictureBox41.Image, True)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Clipboard.SetDataObject(Instance.PictureBox39.Image, True)
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        ' Shows one save dialog per drawing, in the order PictureBox37, PictureBox41,
        ' PictureBox39, and reuses the same dialog object each time. Cancelling a dialog skips
        ' only that drawing.
        Dim sfd As New SaveFileDialog()
        Dim TANPO As String

        'はじめに表示されるフォルダーを指定する
        TANPO = GetExeAppPath() & "\" & "User" & "\" & "設計図ファイル"

        sfd.InitialDirectory = TANPO

        'フィルターを設定する
        sfd.Filter = "bmp ファイル (*.bmp)|*.bmp|すべてのファイル (*.*)|*.*"

        Dim ipth As String
        'ダイアログボックスを表示する
        If sfd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            ipth = sfd.FileName

        End If

        ' If the first dialog is cancelled, ipth is still Nothing, which VB's = treats as equal to
        ' "", so the save is skipped.
        If ipth = "" Then
        Else
            ' The image is written as PNG-encoded data to the chosen path.
            Instance.PictureBox37.Image.Save(ipth, Imaging.ImageFormat.Png)
        End If

        'はじめに表示されるフォルダーを指定する
        TANPO = GetExeAppPath() & "\" & "User" & "\" & "設計図ファイル"

        sfd.InitialDirectory = TANPO

        ' Cleared so that cancelling this dialog cannot reuse the path picked for the first
        ' drawing.
        ipth = ""
        'ダイアログボックスを表示する
        If sfd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            ipth = sfd.FileName

        End If

        If ipth = "" Then
        Else
            Instance.PictureBox41.Image.Save(ipth, Imaging.ImageFormat.Png)
        End If


        'はじめに表示されるフォルダーを指定する
        TANPO = GetExeAppPath() & "\" & "User" & "\" & "設計図ファイル"

        sfd.InitialDirectory = TANPO
        'フィルターを設定する
        sfd.Filter = "bmp ファイル (*.bmp)|*.bmp|すべてのファイル (*.*)|*.*"

        ' Cleared again so the third save depends only on the third dialog's result.
        ipth = ""
        'ダイアログボックスを表示する
        If sfd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            ipth = sfd.FileName

        End If

        If ipth = "" Then
        Else
            Instance.PictureBox39.Image.Save(ipth, Imaging.ImageFormat.Png)
        End If


    End Sub


    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        ' Shows one open dialog per drawing in the same order as the save handler, replacing each
        ' picture whose dialog returns OK.
        Dim ofd As New OpenFileDialog()
        Dim ipth As String
        Dim TANPO As String
        'はじめに表示されるフォルダーを指定する
        TANPO = GetExeAppPath() & "\" & "User" & "\" & "設計図ファイル"

        ofd.InitialDirectory = TANPO
        'フィルターを設定する
        ofd.Filter = "bmp ファイル (*.bmp)|*.bmp|すべてのファイル (*.*)|*.*"


        'ダイアログボックスを表示する
        If ofd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            ipth = ofd.FileName

        End If

        ' An unset ipth is Nothing, which compares equal to "", so cancelling loads nothing into
        ' PictureBox37.
        If ipth = "" Then
        Else
            ' Image.FromFile keeps the file open while the image is alive, so the file cannot be
            ' overwritten or deleted until the image is released.
            Dim img As System.Drawing.Image = Image.FromFile(ipth)

            Instance.PictureBox37.Image = img
        End If

        'はじめに表示されるフォルダーを指定する
        TANPO = GetExeAppPath() & "\" & "User" & "\" & "設計図ファイル"

        ofd.InitialDirectory = TANPO
        'フィルターを設定する
        ofd.Filter = "bmp ファイル (*.bmp)|*.bmp|すべてのファイル (*.*)|*.*"

        ' Reset so that cancelling the second dialog leaves PictureBox41 unchanged.
        ipth = ""
        'ダイアログボックスを表示する
        If ofd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            ipth = ofd.FileName

        End If

        If ipth = "" Then
        Else
            Dim img2 As System.Drawing.Image = Image.FromFile(ipth)

            Instance.PictureBox41.Image = img2
        End If

        'はじめに表示されるフォルダーを指定する
        TANPO = GetExeAppPath() & "\" & "User" & "\" & "設計図ファイル"

        ofd.InitialDirectory = TANPO
        'フィルターを設定する
        ofd.Filter = "bmp ファイル (*.bmp)|*.bmp|すべてのファイル (*.*)|*.*"

        ' Reset so that cancelling the third dialog leaves PictureBox39 unchanged.
        ipth = ""
        'ダイアログボックスを表示する
        If ofd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            ipth = ofd.FileName

        End If

        If ipth = "" Then
        Else
            Dim img3 As System.Drawing.Image = Image.FromFile(ipth)

            Instance.PictureBox39.Image = img3
        End If

    End Sub

    Sub 枠線(ByVal XSEN() As Double)

        ' Draws one straight line from (XSEN(0), XSEN(1)) to (XSEN(3), XSEN(4)) on each drawing
        ' whose radio button is checked. When XSEN(19) is 1, the line is drawn again with a
        ' 2-pixel pen for emphasis.
        Dim ZB As Integer
        Dim XkYOSEI As Integer

        Dim XX1 As Integer
        Dim XY1 As Integer
        Dim XX2 As Integer
        Dim XY2 As Integer

        Dim km As Single
        Dim km2 As Single

        ' Double to Integer assignments round to the nearest whole pixel, with halves going to the
        ' even value, so 10.5 becomes 10 and 11.5 becomes 12.
        XX1 = XSEN(0)
        XY1 = XSEN(1)
        ZB = XSEN(2)
        XX2 = XSEN(3)
        XY2 = XSEN(4)
        XkYOSEI = XSEN(5)
        km = XSEN(6)
        km2 = XSEN(7)


        Dim SZC As Single
        SZC = XSEN(19)


        Dim g As Graphics
        Dim g7 As Graphics
        Dim g8 As Graphics

        ' Graphics.FromImage needs all three pictures to hold an image with a non-indexed pixel
        ' format, even when only one radio button is checked.
        g = Graphics.FromImage(Instance.PictureBox37.Image)
        g7 = Graphics.FromImage(Instance.PictureBox41.Image)
        g8 = Graphics.FromImage(Instance.PictureBox39.Image)



        Dim fnt As New Font("ＭＳ Ｐゴシック", 8)

        '使用するペンのオブジェクトを作成する
        Dim sliver As System.Drawing.Pen = New System.Drawing.Pen(Color.Black, 2)

        Dim XX As Double


        ' XX holds pi.
        XX = 3.14159265358979

        '変数の宣言
        Dim ZK(60) As Double

        ' 座標基準 runs on every call, so its text box conversions must succeed even though only one
        ' line is drawn.
        ZK = 座標基準()


        Dim Zes As Double
        Dim BWid1 As Double

        Dim ZY2 As Double
        ZY2 = ZK(25)

        Zes = ZK(2)
        BWid1 = ZK(1)

        Dim ZDCL As Double
        Dim ZDCA As Double
        Dim ZDCE As Double

        ZDCL = ZK(18)
        ZDCA = ZK(19)
        ZDCE = ZK(21)

        Dim ZJX1 As Double
        Dim ZJY1 As Double
        Dim ZRX1 As Double
        Dim ZRY1 As Double
        ZJX1 = ZK(26)
        ZJY1 = ZK(27)
        ZRX1 = ZK(28)
        ZRY1 = ZK(29)

        '変数の宣言
        Dim SZS(300) As Double

        ' Fetches the parameter array from the 設計諸元設計 form; its entries are copied into locals
        ' below.
        SZS = 設計諸元設計.Instance.諸元設計()

        Dim Zm As Double


        Dim KAT1 As Double
        Dim b1 As Double
        Dim V1 As Double
        Dim b2 As Double
        Dim V1a As Double
        Dim ZGLD As Double
        Dim V1A8 As Double
        Dim V1A9 As Double
        Dim V1A2 As Double
        Dim V1A3 As Double
        Dim V1A5 As Double
        Dim J23 As Double
        Dim V1A30z As Double
        Zm = SZS(11)
        KAT1 = SZS(1)
        b1 = SZS(3)
        V1 = SZS(4)
        b2 = SZS(12)
        V1a = SZS(13)
        ZGLD = SZS(14)
        V1A8 = SZS(15)
        V1A9 = SZS(16)
        V1A2 = SZS(17)
        V1A3 = SZS(18)
        V1A5 = SZS(19)
        J23 = SZS(20)
        V1A30z = SZS(2)


        Dim KHAM As Double
        KHAM = SZS(31)

        Dim SZK As Double

        SZK = SZS(32)

        Dim ZE As Double

        ZE = SZS(33)


        Dim ZA As Double

        ZA = SZS(34)

        Dim ZR0 As Double

        ZR0 = SZS(35)

        Dim ZC0 As Double

        ZC0 = SZS(36)


        Dim Zvy2 As Double

        Zvy2 = SZS(37)

        Dim ZSLPC As Double

        ZSLPC = SZS(38)

        Dim ZFHWb As Double

        ZFHWb = SZS(39)

        Dim ZHFD As Double
        Dim ZHRD As Double


        ZHFD = SZS(41)
        ZHRD = SZS(42)

        Dim ZJYEI As Double
        ZJYEI = SZS(43)

        Dim ZFHN2 As Double
        ZFHN2 = SZS(44)

        Dim ZFHN4 As Double
        ZFHN4 = SZS(45)

        Dim ZFHN6 As Double
        ZFHN6 = SZS(46)

        Dim ZB3 As Double
        ZB3 = SZS(40)


        Dim ZJX2 As Double
        Dim ZJY2 As Double
        Dim ZRX2 As Double
        Dim ZRY2 As Double
        ZJX2 = SZS(52)
        ZJY2 = SZS(53)
        ZRX2 = SZS(54)
        ZRY2 = SZS(55)

        Dim ZH2 As Double
        Dim ZA2 As Double
        Dim ZJ2 As Double
        Dim ZT4 As Double
        Dim ZK3 As Double
        Dim ZK7 As Double
        Dim ZLB3 As Double
        Dim ZAS11 As Double
        Dim ZHGJI2 As Double

        ZH2 = SZS(58)
        ZA2 = SZS(59)
        ZJ2 = SZS(60)
        ZT4 = SZS(61)
        ZK3 = SZS(62)
        ZK7 = SZS(63)
        ZLB3 = SZS(64)
        ZAS11 = SZS(65)
        ZHGJI2 = SZS(66)

        Dim ZZH2 As Double

        ZZH2 = SZS(67)

        Dim ZB32 As Double

        ZB32 = SZS(68)


        Dim BDT22 As Double

        BDT22 = SZS(69)

        Dim ZM32 As Double

        ZM32 = SZS(71)

        Dim BM32 As Double

        BM32 = SZS(72)

        Dim ZA32 As Double

        ZA32 = SZS(73)

        Dim ZH1 As Double
        Dim ZH12 As Double

        ZH1 = SZS(56)
        ZH12 = SZS(57)

        Dim ZF1 As Double
        Dim ZF12 As Double

        ZF1 = SZS(77)
        ZF12 = SZS(78)

        Dim ZF21 As Double
        ZF21 = SZS(79)

        Dim ZF211 As Double
        ZF211 = SZS(80)

        Dim ZEWs As Double
        ZEWs = SZS(81)

        Dim ZvE27 As Double
        ZvE27 = SZS(82)

        Dim ZEW1 As Double
        ZEW1 = SZS(83)

        Dim ZEWs1 As Double
        ZEWs1 = SZS(84)

        Dim ZEWS2 As Double
        ZEWS2 = SZS(85)


        Dim ZF22 As Double
        ZF22 = SZS(86)


        Dim ZEW2 As Double
        ZEW2 = SZS(87)


        Dim ZEWs3 As Double
        ZEWs3 = SZS(88)


        Dim ZEWS4 As Double
        ZEWS4 = SZS(89)

        Dim ZF23 As Double
        ZF23 = SZS(90)

        Dim ZEW3 As Double
        ZEW3 = SZS(91)

        Dim ZEWS5 As Double
        ZEWS5 = SZS(92)

        ' The three radio buttons are tested independently, so the line goes onto every drawing
        ' whose button is checked.
        If Instance.RadioButton41.Checked Then

            g.DrawLine(Pens.Black, XX1, XY1, XX2, XY2)

            ' The 2-pixel pen is drawn over the 1-pixel line at the same endpoints, so the line
            ' simply appears thicker.
            If SZC = 1 Then
                g.DrawLine(sliver, XX1, XY1, XX2, XY2)
            End If

        End If

        If Instance.RadioButton46.Checked Then
            g7.DrawLine(Pens.Black, XX1, XY1, XX2, XY2)

            If SZC = 1 Then
                g7.DrawLine(sliver, XX1, XY1, XX2, XY2)
            End If

        End If


        If Instance.RadioButton45.Checked Then
            g8.DrawLine(Pens.Black, XX1, XY1, XX2, XY2)

            If SZC = 1 Then
                g8.DrawLine(sliver, XX1, XY1, XX2, XY2)
            End If

        End If

        g.Dispose()
        g7.Dispose()


        fnt.Dispose()


        Exit Sub

    End Sub


    Sub 枠文字(ByVal XMOJI() As Object)


        ' Draws the string in XMOJI(3) in 8-point ＭＳ Ｐゴシック, with its top-left corner at (XMOJI(0),
        ' XMOJI(1)), on each drawing whose radio button is checked. XMOJI(2) is read into ZY1.
        Dim ZX1 As Integer
        Dim ZY1 As Integer
        Dim ZY2 As Integer

        Dim ZMOJI As String


        '変数の宣言
        ZX1 = XMOJI(0)
        ZY2 = XMOJI(1)
        ZY1 = XMOJI(2)
        ZMOJI = XMOJI(3)

        Dim g As Graphics
        Dim g7 As Graphics
        Dim g8 As Graphics


        g = Graphics.FromImage(Instance.PictureBox37.Image)
        g7 = Graphics.FromImage(Instance.PictureBox41.Image)
        g8 = Graphics.FromImage(Instance.PictureBox39.Image)


        Dim fnt As New Font("ＭＳ Ｐゴシック", 8)

        Dim XX As Double


        XX = 3.14159265358979

        '変数の宣言
        Dim ZKA(60) As Double
        ' Reads settings from the ホーム and 設定歯車設定 forms. Zm is taken from KSET(11) here and
        ' overwritten from SZS(11) further down.
        ZKA = ホーム.Instance.解析設定()


        Dim ZS5 As Double

        ZS5 = ZKA(5)


        '変数の宣言
        Dim KSET(60) As Double
        KSET = 設定歯車設定.Instance.歯車設定()

        Dim Zm As Double
        Dim Zes As Double

        Zm = KSET(11)

        Zes = KSET(21)


        '変数の宣言
        Dim ZK(60) As Double

        ' Coordinate references come from 図解析図's own 座標基準, not from the one in this class.
        ZK = 図解析図.Instance.座標基準()


        Dim BWid1 As Double

        Dim ZY3 As Double
        ZY3 = ZK(25)

        BWid1 = ZK(1)

        Dim ZDCL As Double
        Dim ZDCA As Double
        Dim ZDCE As Double

        ZDCL = ZK(18)
        ZDCA = ZK(19)
        ZDCE = ZK(21)

        Dim ZJX1 As Double
        Dim ZJY1 As Double
        Dim ZRX1 As Double
        Dim ZRY1 As Double
        ZJX1 = ZK(26)
        ZJY1 = ZK(27)
        ZRX1 = ZK(28)
        ZRY1 = ZK(29)

        '変数の宣言
        Dim SZS(300) As Double

        SZS = 設計諸元設計.Instance.諸元設計()


        Dim KAT1 As Double
        Dim b1 As Double
        Dim V1 As Double
        Dim b2 As Double
        Dim V1a As Double
        Dim ZGLD As Double
        Dim V1A8 As Double
        Dim V1A9 As Double
        Dim V1A2 As Double
        Dim V1A3 As Double
        Dim V1A5 As Double
        Dim J23 As Double
        Dim V1A30z As Double
        Zm = SZS(11)
        KAT1 = SZS(1)
        b1 = SZS(3)
        V1 = SZS(4)
        b2 = SZS(12)
        V1a = SZS(13)
        ZGLD = SZS(14)
        V1A8 = SZS(15)
        V1A9 = SZS(16)
        V1A2 = SZS(17)
        V1A3 = SZS(18)
        V1A5 = SZS(19)
        J23 = SZS(20)
        V1A30z = SZS(2)


        Dim KHAM As Double
        KHAM = SZS(31)

        Dim SZK As Double

        SZK = SZS(32)

        Dim ZE As Double

        ZE = SZS(33)


        Dim ZA As Double

        ZA = SZS(34)

        Dim ZR0 As Double

        ZR0 = SZS(35)

        Dim ZC0 As Double

        ZC0 = SZS(36)


        Dim Zvy2 As Double

        Zvy2 = SZS(37)

        Dim ZSLPC As Double

        ZSLPC = SZS(38)

        Dim ZFHWb As Double

        ZFHWb = SZS(39)

        Dim ZHFD As Double
        Dim ZHRD As Double


        ZHFD = SZS(41)
        ZHRD = SZS(42)

        Dim ZJYEI As Double
        ZJYEI = SZS(43)

        Dim ZFHN2 As Double
        ZFHN2 = SZS(44)

        Dim ZFHN4 As Double
        ZFHN4 = SZS(45)

        Dim ZFHN6 As Double
        ZFHN6 = SZS(46)

        Dim ZB3 As Double
        ZB3 = SZS(40)


        Dim ZJX2 As Double
        Dim ZJY2 As Double
        Dim ZRX2 As Double
        Dim ZRY2 As Double
        ZJX2 = SZS(52)
        ZJY2 = SZS(53)
        ZRX2 = SZS(54)
        ZRY2 = SZS(55)

        Dim ZH2 As Double
        Dim ZA2 As Double
        Dim ZJ2 As Double
        Dim ZT4 As Double
        Dim ZK3 As Double
        Dim ZK7 As Double
        Dim ZLB3 As Double
        Dim ZAS11 As Double
        Dim ZHGJI2 As Double

        ZH2 = SZS(58)
        ZA2 = SZS(59)
        ZJ2 = SZS(60)
        ZT4 = SZS(61)
        ZK3 = SZS(62)
        ZK7 = SZS(63)
        ZLB3 = SZS(64)
        ZAS11 = SZS(65)
        ZHGJI2 = SZS(66)

        Dim ZZH2 As Double

        ZZH2 = SZS(67)

        Dim ZB32 As Double

        ZB32 = SZS(68)


        Dim BDT22 As Double

        BDT22 = SZS(69)

        Dim ZM32 As Double

        ZM32 = SZS(71)

        Dim BM32 As Double

        BM32 = SZS(72)

        Dim ZA32 As Double

        ZA32 = SZS(73)

        Dim ZH1 As Double
        Dim ZH12 As Double

        ZH1 = SZS(56)
        ZH12 = SZS(57)

        Dim ZF1 As Double
        Dim ZF12 As Double

        ZF1 = SZS(77)
        ZF12 = SZS(78)

        Dim ZF21 As Double
        ZF21 = SZS(79)

        Dim ZF211 As Double
        ZF211 = SZS(80)

        Dim ZEWs As Double
        ZEWs = SZS(81)

        Dim ZvE27 As Double
        ZvE27 = SZS(82)

        Dim ZEW1 As Double
        ZEW1 = SZS(83)

        Dim ZEWs1 As Double
        ZEWs1 = SZS(84)

        Dim ZEWS2 As Double
        ZEWS2 = SZS(85)


        Dim ZF22 As Double
        ZF22 = SZS(86)


        Dim ZEW2 As Double
        ZEW2 = SZS(87)


        Dim ZEWs3 As Double
        ZEWs3 = SZS(88)


        Dim ZEWS4 As Double
        ZEWS4 = SZS(89)

        Dim ZF23 As Double
        ZF23 = SZS(90)

        Dim ZEW3 As Double
        ZEW3 = SZS(91)

        Dim ZEWS5 As Double
        ZEWS5 = SZS(92)


        ' The same three independent radio button checks as in 枠線 decide which drawings receive
        ' the text.
        If Instance.RadioButton41.Checked Then

            ' ZX1 and ZY2 give the top-left corner of the text's layout box, not its baseline.
            g.DrawString(ZMOJI, fnt, System.Drawing.Brushes.Black, ZX1, ZY2)

        End If

        If Instance.RadioButton46.Checked Then


            g7.DrawString(ZMOJI, fnt, System.Drawing.Brushes.Black, ZX1, ZY2)

        End If


        If Instance.RadioButton45.Checked Then

            g8.DrawString(ZMOJI, fnt, System.Drawing.Brushes.Black, ZX1, ZY2)

        End If

        g.Dispose()
        g7.Dispose()


        fnt.Dispose()


        Exit Sub


    End Sub

    '**********************************************
    '　機能　：座標基準
    '**********************************************
    Function 座標基準() As Double()

        '変数の宣言
        Dim Zm As Double
        ' Builds the reference array returned to 枠線 as ZK. Only slots 1, 2, 18, 19, 21 and 25 to
        ' 29 are filled; all other slots stay 0. Each CDbl on a text box raises an exception when
        ' the text is not numeric.
        Dim KAT1 As Double
        Dim CPA As Double

        Dim ZHGT, HALF As Double

        Dim BWid1 As Double
        Zm = 2
        KAT1 = 1
        CPA = 1

        ' With KAT1 and CPA both 1, CPA stays 1, so BWid1 = 2 * 1 = 2.
        CPA = KAT1 * CPA

        BWid1 = Zm * CPA

        HALF = 50

        ' With TextBox4 holding "4", ZHGT = 2 * 50 / 4 = 25. A value of "0" divides a Double by
        ' zero, which gives Infinity rather than an exception.
        ZHGT = BWid1 * HALF / CDbl(設計基本諸元設計.Instance.TextBox4.Text)


        '変数の宣言
        Dim XSGt, XEGt, XDGt As Double
        Dim XTRt, XTTt, XJBt, XJTt, XRBt, XRTt As Double

        Dim TR1 As Double
        Dim TR2 As Double

        ' 設定表示設定 is used through its default form instance, so these values come from whatever
        ' that form currently shows.
        TR1 = CDbl(設定表示設定.TextBox8.Text)

        TR2 = CDbl(設定表示設定.TextBox13.Text)


        ' 1.57079 / 90 converts degrees to radians, so 45 gives about 0.785. The end angle XEGt is
        ' negated, so the same TextBox13 value of 45 gives about -0.785.
        XSGt = 1.57079 * TR1 / 90

        XEGt = -1.57079 * TR2 / 90


        Dim TD As Double

        TD = CDbl(設定表示設定.TextBox9.Text)

        XDGt = 1.57079 * TD / 90

        XTRt = CDbl(Instance.TextBox22.Text)
        XTTt = CDbl(Instance.TextBox48.Text)

        ' With TextBox22 at "3" and BWid1 = 2, XJBt = 6 and XJTt = 6 + 6 = 12. The R pair follows
        ' the same pattern from TextBox48.
        XJBt = XTRt * BWid1
        XJTt = XJBt + XTRt * BWid1
        XRBt = XTTt * BWid1
        XRTt = XRBt + XTTt * BWid1


        Dim ZKIJUN(60) As Double
        ' Slots 25 and 2 return Zm and KAT1; 枠線 reads them back as ZY2 and Zes.
        ZKIJUN(25) = Zm
        ZKIJUN(2) = KAT1
        ZKIJUN(1) = ZHGT
        ZKIJUN(18) = XSGt
        ZKIJUN(19) = XEGt
        ZKIJUN(21) = XDGt
        ZKIJUN(26) = XJBt
        ZKIJUN(27) = XJTt
        ZKIJUN(28) = XRBt
        ZKIJUN(29) = XRTt

        座標基準 = ZKIJUN

    End Function

    '**********************************************
    '　機能　：座標コントロール
    '**********************************************
    Sub 座標コントロール()

        ' Accessing Instance first ensures the form exists and is shown before DrawAxes is called
        ' on it.
        Instance.Show()

        Instance.DrawAxes()


    End Sub

End Class
