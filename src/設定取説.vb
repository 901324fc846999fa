''' <summary>
''' Help form with two tabs: gear settings use TextBox77 and PictureBox1, display settings use
''' TextBox2 and PictureBox3. Each button handler replaces the whole text of one tab and the picture
''' beside it. Handlers write through 設定取説.Instance rather than Me, so they act on this window only
''' when it was created through Instance; create the form only that way.
''' </summary>
Partial Public Class 設定取説

    'このフォームを表示するプロパティを実装する(シングルトン)
    Private Shared _instance As 設定取説
    ''' <summary>
    ''' Creates the form on first access and shows it. Later accesses return the same form without
    ''' showing or activating it again.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 設定取説
        Get
            'まだ一度も作成されていないか、破棄された時は、再作成する
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' Closing a modeless form disposes it, so after the user closes the window the
                ' next access builds a new one. _instance is assigned before Show because Show
                ' raises Load, and Load reads Instance; it must find this object instead of
                ' creating another one. Setting MdiParent throws ArgumentException unless
                ' MDIParent1 is an MDI container.
                _instance = My.Forms.設定取説
                'MDIコントロールにする
                _instance.MdiParent = MDIParent1

                ' The number is joined to the title as text: 23 gives the caption "設定取説 23".
                Dim ver As Single = 23
                ' The caption is set before Show, so the window first appears with it. Nothing
                ' else in this class writes Text, so the caption stays as set here until the form
                ' is closed and this branch builds a new one.
                _instance.Text = "設定取説 " & ver

                'フォームを表示する
                _instance.Show()
            End If
            ' If the form already exists, it comes back without another Show, so a form that is
            ' alive but hidden stays hidden. During the first creation, Load runs inside the Show
            ' call above. Each Instance read in Load then lands here through the _instance that
            ' was already assigned. Each read after creation costs only the Nothing and IsDisposed
            ' check.
            Return _instance
        End Get
    End Property

    'Get exe application directry
    Public Shared Function GetExeAppPath() As String
        ' GetEntryAssembly returns Nothing when the process was not started from a managed
        ' executable. In that case the function returns "" and callers build paths that begin with
        ' "\System".
        Dim myAsm As Reflection.Assembly
        ' GetEntryAssembly looks at the process entry point, not at the assembly that holds this
        ' class. Images are therefore looked up next to the exe that started the process. The
        ' function is Shared and reads no form state, so it works before Instance exists. Every
        ' image load in this class calls it again and gets the same directory each time.
        myAsm = Reflection.Assembly.GetEntryAssembly
        ' Callers do not check for the empty result. They join it to the relative part and pass
        ' the result to Bitmap.FromFile, which throws if no file exists at that path.
        If myAsm Is Nothing Then
            '失敗
            Return ""
        End If
        ' Location is the full path of the exe file and GetDirectoryName drops the file name, for
        ' example C:\App\Gear.exe gives C:\App with no trailing separator. That is why callers add
        ' a leading "\" before "System".
        Return System.IO.Path.GetDirectoryName(myAsm.Location)
    End Function

    ''' <summary>
    ''' Runs once per form instance, during the Show inside Instance. The radio buttons on
    ''' MDIParent1 are read here only for the hiding below, so changing them later has no effect
    ''' until the form is closed and created again. The button handlers read them again on every
    ''' click.
    ''' </summary>
    Private Sub 設定取説_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' In this mode the detail panels of both tabs and the gear 1, gear 2 and display settings
        ' 2 buttons are hidden and disabled. Nothing in this class makes them visible again.
        If MDIParent1.RadioButton8.Checked = True Then
            設定取説.Instance.Panel1.Enabled = False
            設定取説.Instance.Panel8.Enabled = False
            設定取説.Instance.Panel1.Visible = False
            設定取説.Instance.Panel8.Visible = False

            設定取説.Instance.ButtonA3.Enabled = False

            設定取説.Instance.ButtonA4.Enabled = False
            設定取説.Instance.Button1.Enabled = False

            設定取説.Instance.ButtonA3.Visible = False

            設定取説.Instance.ButtonA4.Visible = False
            設定取説.Instance.Button1.Visible = False

        End If
        ' Same hiding as above. Either mode is enough.
        If MDIParent1.RadioButton7.Checked = True Then
            設定取説.Instance.Panel1.Enabled = False
            設定取説.Instance.Panel8.Enabled = False
            設定取説.Instance.Panel1.Visible = False
            設定取説.Instance.Panel8.Visible = False


            設定取説.Instance.ButtonA3.Enabled = False

            設定取説.Instance.ButtonA4.Enabled = False
            設定取説.Instance.Button1.Enabled = False

            設定取説.Instance.ButtonA3.Visible = False

            設定取説.Instance.ButtonA4.Visible = False
            設定取説.Instance.Button1.Visible = False

        End If
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　概要　歯車設定　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面には左右のねじれ方向があります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】また，歯面には左右の歯面があります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】これらを選択，設定することにより各種歯面の解析が可能となります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

        ' Image paths are relative to the exe directory and must match the file names exactly,
        ' including the full-width spaces and the half-width W here versus the full-width Ｗ in
        ' other names. If the file is missing, Bitmap.FromFile throws, and the display tab text
        ' and picture below are never set.
        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　概要W.png"
        ' Bitmap.FromFile keeps the file open for as long as the image exists.
        Dim img1 As Image = Bitmap.FromFile(filename1)
        設定取説.Instance.PictureBox1.Image = img1

        設定取説.Instance.TextBox2.Text = vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　◆　概要　表示設定　"
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】解析図一括変更設定により図の倍率設定や図センターの変更を"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　一括して行うことができます．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】歯面や接触線軌跡面等の表示精度を設定します．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】変数ＡＢ選択により形の異なる図表示が可能となります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】表示タイプ選択により各種諸元に応じた図表示が可能となります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"


        ' Default display overview. The blocks below overwrite both the text and the picture in
        ' the modes they test, so this must stay before them.
        Dim filename2 As String
        ' This is the same file as the default in ButtonB1_Click. It is loaded even when a block
        ' below replaces it at once, so this file must exist in every mode, not only in the
        ' default one.
        filename2 = GetExeAppPath() + "\System\画像\表示設定\表示設定　概要Ｗ.png"
        ' Bitmap.FromFile throws FileNotFoundException for a missing file and OutOfMemoryException
        ' for a file GDI+ cannot read as an image. Either one stops Load at this point.
        Dim img2 As Image = Bitmap.FromFile(filename2)
        設定取説.Instance.PictureBox3.Image = img2
        ' RadioButton8 and the RadioButton21-with-RadioButton3 case give the same short overview
        ' and picture. When both hold, the result is the same whichever block runs last.
        If MDIParent1.RadioButton8.Checked = True Then
            設定取説.Instance.TextBox2.Text = vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】解析図一括変更設定により図の倍率設定や図センターの変更を"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　一括して行うことができます．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"


            ' Reached only when RadioButton8 is checked. By now TextBox2 already holds the shorter
            ' overview that keeps only the batch-change paragraph. The next lines replace img2 in
            ' PictureBox3.
            Dim filename22 As String
            ' This file is also used by the RadioButton21-with-RadioButton3 block below and by
            ' both override blocks in ButtonB1_Click. Renaming it means changing all four paths.
            filename22 = GetExeAppPath() + "\System\画像\表示設定\概要歯形修正.png"
            ' If this file is missing, the exception leaves TextBox2 with the short text already
            ' written. PictureBox3 still holds the default overview picture.
            Dim img22 As Image = Bitmap.FromFile(filename22)
            設定取説.Instance.PictureBox3.Image = img22
        End If

        ' Both radio buttons must be checked. RadioButton21 alone keeps the full overview.
        If MDIParent1.RadioButton21.Checked = True AndAlso MDIParent1.RadioButton3.Checked = True Then
            設定取説.Instance.TextBox2.Text = vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】解析図一括変更設定により図の倍率設定や図センターの変更を"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　一括して行うことができます．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"

            ' The radio buttons on MDIParent1 are read at the moment Load runs. AndAlso skips the
            ' RadioButton3 test when RadioButton21 is unchecked.
            Dim filename12 As String
            ' The path is rebuilt from GetExeAppPath because filename22 was declared inside the
            ' RadioButton8 block and is out of scope here.
            filename12 = GetExeAppPath() + "\System\画像\表示設定\概要歯形修正.png"
            ' When RadioButton8 is also checked, this reads the same file a second time.
            ' PictureBox3 then gets an identical picture in place of img22.
            Dim img12 As Image = Bitmap.FromFile(filename12)
            設定取説.Instance.PictureBox3.Image = img12
        End If

    End Sub

    ''' <summary>
    ''' Show alone does not move an already visible window forward. BringToFront raises it above the
    ''' other MDI children.
    ''' </summary>
    Private Sub ButtonA20_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA20.Click
        設定歯車設定.Instance.Show()
        設定歯車設定.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Show then BringToFront, as in ButtonA20_Click.
    ''' </summary>
    Private Sub ButtonB20_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB20.Click
        設定表示設定.Instance.Show()
        設定表示設定.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' The first line assigns, so it discards whatever the previous button wrote. Text = vbCrLf
    ''' followed by += vbCrLf &amp; " ---" gives CR LF CR LF and then the dashes, so the box opens
    ''' with two empty lines. This produces the same text and picture as Load, with no mode check,
    ''' because Load has none for this tab either.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA1.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　概要　歯車設定　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面には左右のねじれ方向があります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】また，歯面には左右の歯面があります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】これらを選択，設定することにより各種歯面の解析が可能となります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

        ' Load never hides ButtonA1, so this overview can be brought back in every mode.
        Dim filename1 As String
        ' This must match the path in Load exactly, including the full-width space and the
        ' half-width W.
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　概要W.png"
        ' The new image is read only after the text has been replaced. A missing file throws here,
        ' so the overview text ends up beside the previous picture, and that picture's file handle
        ' stays open.
        Dim img1 As Image = Bitmap.FromFile(filename1)
        ' SetPicture disposes the image that PictureBox1 held, which releases the file it was read
        ' from. For example, after Load a click on ButtonA1 disposes img1 from Load and shows a
        ' freshly read copy of the same file. A second click disposes that copy in turn.
        SetPicture(設定取説.Instance.PictureBox1, img1)
    End Sub

    ''' <summary>
    ''' The full text and picture are written first and then replaced in the modes tested below. If
    ''' RadioButton8 and RadioButton9 are both checked, the RadioButton9 block runs last and its
    ''' flank picture wins. The text is the same in both blocks.
    ''' </summary>
    Private Sub ButtonA2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA2.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　歯車設定　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－ねじれ方向－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面のねじれ方向を設定します．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【※】この選択は歯車１の場合です．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【※】歯車２は歯車１の場合と逆になります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－歯面の左右－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面の左右を設定します．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－歯形修正の修正歯面－　　　　　　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】修正歯面表示の場合は左右ねじれ，左右歯面の設定が有効です．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－歯形修正の歯形軌跡と特性－　"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】解析歯形修正の歯形軌跡と特性は右歯面で計算表示します．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【★】左歯面の場合は，歯車中心線を軸として右歯面の場合と線対称とな"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　ります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【★】左ねじれの場合は，右ねじれの場合と同じです．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

        ' The general gear-settings picture is loaded in every mode. The RadioButton8 and
        ' RadioButton9 blocks below may replace it.
        Dim filename2 As String
        ' Unlike the overview file, 歯車設定.png has no space and no W in its name.
        filename2 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定.png"
        Dim img2 As Image = Bitmap.FromFile(filename2)
        ' In RadioButton8 mode this copy is shown only briefly. That block loads the same file
        ' again, and SetPicture disposes this one.
        SetPicture(設定取説.Instance.PictureBox1, img2)

        ' Drops the header and the tooth-profile-modification sections but keeps the general gear
        ' settings picture.
        If MDIParent1.RadioButton8.Checked = True Then
            設定取説.Instance.TextBox77.Text = vbCrLf
            設定取説.Instance.TextBox77.Text += vbCrLf & "　－ねじれ方向－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面のねじれ方向を設定します．"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【※】この選択は歯車１の場合です．"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【※】歯車２は歯車１の場合と逆になります．"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　－歯面の左右－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面の左右を設定します．"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

            ' filename7 is local to this If block. The RadioButton9 block declares its own
            ' filename7, which VB allows because each block has its own scope.
            Dim filename7 As String
            ' This is the same file as the default above, so in this mode only the text changes
            ' and the picture looks the same.
            filename7 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定.png"
            Dim img7 As Image = Bitmap.FromFile(filename7)
            ' Disposes img2, the default loaded just above.
            SetPicture(設定取説.Instance.PictureBox1, img7)
        End If


        ' Same text as the block above, with the flank picture instead.
        If MDIParent1.RadioButton9.Checked = True Then
            設定取説.Instance.TextBox77.Text = vbCrLf
            設定取説.Instance.TextBox77.Text += vbCrLf & "　－ねじれ方向－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面のねじれ方向を設定します．"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【※】この選択は歯車１の場合です．"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【※】歯車２は歯車１の場合と逆になります．"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　－歯面の左右－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面の左右を設定します．"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

            ' The text written above is identical to the RadioButton8 block's text. Any change to
            ' the wording must be made in both places.
            Dim filename7 As String
            ' The separator between 歯車設定 and 歯面 is a full-width space, and the name has no W.
            filename7 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　歯面.png"
            Dim img7 As Image = Bitmap.FromFile(filename7)
            ' Disposes whatever PictureBox1 held at this point. That is img2, or img7 from the
            ' RadioButton8 block when both modes are on.
            SetPicture(設定取説.Instance.PictureBox1, img7)


        End If
    End Sub

    ''' <summary>
    ''' In the RadioButton8 and RadioButton7 modes this button is hidden by Load, so this text
    ''' cannot be reached from the window.
    ''' </summary>
    Private Sub ButtonA3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA3.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　左右のねじれと歯面（歯車１の場合）　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－左右のねじれと歯面（歯車１の場合）－"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に，歯車１の場合の左右ねじれ歯面と左右歯面を示します．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"


        ' ButtonA3 shows the gear 1 example and ButtonA4 the gear 2 example. Neither handler reads
        ' the radio buttons on MDIParent1.
        Dim filename1 As String
        ' ウォーム歯面例.png has no W in its name. The gear 2 counterpart in ButtonA4_Click is
        ' ホイール歯面例.png.
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\ウォーム歯面例.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        ' Replaces and disposes whichever picture the last gear-tab handler left in PictureBox1.
        SetPicture(設定取説.Instance.PictureBox1, img1)
    End Sub

    ''' <summary>
    ''' Hidden by Load in the same modes as ButtonA3.
    ''' </summary>
    Private Sub ButtonA4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA4.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　左右のねじれと歯面（歯車２の場合）　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－左右のねじれと歯面（歯車２の場合）－"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に，歯車２の場合の左右ねじれ歯面と左右歯面を示します．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】設定が右ねじれの場合は左ねじれとなります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】逆に，設定が左ねじれの場合は右ねじれとなります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

        ' The text layout is the same as ButtonA3_Click, with two more paragraphs on the reversed
        ' hand for gear 2.
        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\ホイール歯面例.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        SetPicture(設定取説.Instance.PictureBox1, img1)
    End Sub

    ''' <summary>
    ''' There are no mode checks here, and ButtonA5 is not among the controls Load hides. This text
    ''' and picture therefore appear the same in every mode.
    ''' </summary>
    Private Sub ButtonA5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA5.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　回転伝達方向　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－回転伝達方向－"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車１と歯車２の回転伝達方向を示します．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】ω1，ω2は歯車１，２の角速度ベクトルを表します．回転方向は矢印方向"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　に向かって右回転です．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

        ' The gear-tab handlers end with the same three steps. They build the path from
        ' GetExeAppPath, read the file with Bitmap.FromFile, and pass the result to SetPicture for
        ' PictureBox1.
        Dim filename1 As String
        ' The name mixes full-width Ａ and Ｂ with a half-width W, and each character must match the
        ' file on disk.
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　回転方向ＡとＢW.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        SetPicture(設定取説.Instance.PictureBox1, img1)
    End Sub

    ''' <summary>
    ''' Same structure as ButtonA5_Click: a dashed header block, section titles, and paragraphs
    ''' separated by bare vbCrLf lines, then one picture. No radio button is read, so the content is
    ''' identical in every mode.
    ''' </summary>
    Private Sub ButtonA6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA6.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　ねじれ　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－右ねじれと左ねじれ－"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車軸が縦になるようにして歯車を見た場合，歯筋方向が右上を向いて"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　いれば右ねじれ，左上を向いていれば左ねじれです．"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯筋は歯面とピッチ面の交線です．本歯車ではツルマキ線になります．"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】JIS規格の定義に従えば，右ねじれ歯は「基準面の直線母線に沿って観"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　察者からの距離が増加していくにつれて，正面歯形が順次時計方向に"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　変位するような歯」である．"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】JIS規格の定義に従えば，左ねじれ歯は「基準面の直線母線に沿って観"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　察者からの距離が増加していくにつれて，正面歯形が順次反時計方向"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　に変位するような歯」である．"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】JIS規格の定義に従えば，基準面は「基準ラックとのかみ合いにおける"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　ピッチ面」である．"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】JIS規格の定義に従えば，ピッチ面は「ある歯車対で，考えている歯車に"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　対する相手歯車の相対運動の瞬間軸によって描かれる幾何学的な面」"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　である．"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車１と歯車２のねじれ方向は逆です．"
        設定取説.Instance.TextBox77.Text += vbCrLf


        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　右ねじれと左ねじれW.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        SetPicture(設定取説.Instance.PictureBox1, img1)
    End Sub

    ''' <summary>
    ''' Unlike ButtonA5 and ButtonA6, this text has no dashed header block. It starts with a section
    ''' title after one empty line, and there are no mode checks.
    ''' </summary>
    Private Sub ButtonA7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA7.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－右ねじれと回転伝達方向Ａ－"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】ねじれ方向と回転伝達方向は密接な関係があります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】右ねじれの場合は回転伝達方向Ａとなり，回転伝達方向Ａの場合は右"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　ねじれとなります．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

        ' The full-width Ａ in the file name matches the direction named in the text above.
        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　右ねじれと回転方向ＡW.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        SetPicture(設定取説.Instance.PictureBox1, img1)
    End Sub

    ''' <summary>
    ''' Counterpart of ButtonA7_Click for left hand and direction Ｂ, with the same short layout and
    ''' no header block.
    ''' </summary>
    Private Sub ButtonA8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA8.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－左ねじれと回転伝達方向Ｂ－"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】左ねじれの場合は回転伝達方向Ｂとなり，回転伝達方向Ｂの場合は左"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　ねじれとなります．"
        設定取説.Instance.TextBox77.Text += vbCrLf

        ' Full-width Ｂ and a half-width W, in the same pattern as the direction Ａ file in
        ' ButtonA7_Click.
        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　左ねじれと回転方向ＢW.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        SetPicture(設定取説.Instance.PictureBox1, img1)
    End Sub

    ''' <summary>
    ''' Right flank. ButtonA10_Click is the left-flank counterpart with the same header layout.
    ''' </summary>
    Private Sub ButtonA9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA9.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　右歯面　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－右歯面－"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車の歯はかみあいに関与する２つの側面すなわち右歯面と左歯面"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　を有します．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車１ではＺ軸方向，歯車２ではＺⅡ軸方向（上方向）から歯を見て，右"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　側の側面を右歯面と呼びます．"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　"

        ' The left-flank file loaded in ButtonA10_Click has the same name with 左 in place of 右.
        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　右歯面W.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        ' Every gear-tab button writes PictureBox1, so the picture on screen always comes from the
        ' last handler that got as far as SetPicture.
        SetPicture(設定取説.Instance.PictureBox1, img1)

    End Sub

    ''' <summary>
    ''' Left-flank counterpart of ButtonA9_Click. It leaves out the opening paragraph about a tooth
    ''' having two flanks.
    ''' </summary>
    Private Sub ButtonA10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA10.Click
        設定取説.Instance.TextBox77.Text = vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　◆　左歯面　"
        設定取説.Instance.TextBox77.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　－左歯面－"
        設定取説.Instance.TextBox77.Text += vbCrLf
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車１ではＺ軸方向，歯車２ではＺⅡ軸方向（上方向）から歯を見て，左"
        設定取説.Instance.TextBox77.Text += vbCrLf & "　　　　　　側の側面を左歯面と呼びます．"
        設定取説.Instance.TextBox77.Text += vbCrLf

        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\歯車設定\歯車設定　左歯面W.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        SetPicture(設定取説.Instance.PictureBox1, img1)
    End Sub

    ''' <summary>
    ''' Repeats the display-tab part of Load, including the mode overrides, so the tab looks the
    ''' same after a click as when it opens. Change both together.
    ''' </summary>
    Private Sub ButtonB1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB1.Click
        設定取説.Instance.TextBox2.Text = vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　◆　概要　表示設定　"
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】解析図一括変更設定により図の倍率設定や図センターの変更を"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　一括して行うことができます．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】歯面や接触線軌跡面等の表示精度を設定します．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】変数ＡＢ選択により形の異なる図表示が可能となります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】表示タイプ選択により各種諸元に応じた図表示が可能となります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"


        ' Same file as the default overview in Load, read before the mode checks just as Load
        ' does.
        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\表示設定\表示設定　概要Ｗ.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        ' Unlike Load, this goes through SetPicture, so the picture shown before the click is
        ' disposed.
        SetPicture(設定取説.Instance.PictureBox3, img1)

        ' Same condition and result as the first display override in Load.
        If MDIParent1.RadioButton8.Checked = True Then
            設定取説.Instance.TextBox2.Text = vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】解析図一括変更設定により図の倍率設定や図センターの変更を"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　一括して行うことができます．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"

            ' filename12 is declared in both If blocks of this method, and each declaration is
            ' local to its own block.
            Dim filename12 As String
            filename12 = GetExeAppPath() + "\System\画像\表示設定\概要歯形修正.png"
            Dim img12 As Image = Bitmap.FromFile(filename12)
            ' When RadioButton8 is on, this disposes img1 loaded just above. The default file is
            ' therefore opened and released within the same click.
            SetPicture(設定取説.Instance.PictureBox3, img12)
        End If

        ' Both radio buttons must be checked, as in Load.
        If MDIParent1.RadioButton21.Checked = True AndAlso MDIParent1.RadioButton3.Checked = True Then
            設定取説.Instance.TextBox2.Text = vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】解析図一括変更設定により図の倍率設定や図センターの変更を"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　一括して行うことができます．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"

            Dim filename12 As String
            filename12 = GetExeAppPath() + "\System\画像\表示設定\概要歯形修正.png"
            Dim img12 As Image = Bitmap.FromFile(filename12)
            ' When both override conditions hold, this disposes img12 from the previous block and
            ' shows another copy of the same file.
            SetPicture(設定取説.Instance.PictureBox3, img12)
        End If

    End Sub

    ''' <summary>
    ''' Up to three overrides follow, and each replaces both the text and the picture. They run in
    ''' order, so the last matching one decides: RadioButton9 beats the
    ''' RadioButton21-with-RadioButton3 case, which beats RadioButton8.
    ''' </summary>
    Private Sub DisplaySettingsButton_Click(sender As System.Object, e As System.EventArgs) Handles DisplaySettingsButton.Click
        設定取説.Instance.TextBox2.Text = vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　◆　表示設定　"
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　－解析図一括変更－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】図倍率の数値を選択し，一括変更ボタンをクリックすることにより，解析"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　各図の倍率を一括して変更できます．"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】任意を選択した場合は，図倍率の数値を入力し，一括変更ボタンをクリ"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ックすることにより，解析各図の倍率を一括して変更できます．"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】図センターを歯車中心にするか基準点にするか選択し，一括変更ボタ"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ンをクリックすることにより，図センターを一括して変更することができま"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　す．"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】ただし，解析図Ｓは常に基準点が図センターになります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"

        設定取説.Instance.TextBox2.Text += vbCrLf & "　－表示精度（変数分割数の倍率）－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】イニシャルの変数の分割数はできるだけ最適化を図って設定します．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　変数分割数の倍率はこのイニシャルの分割数に対する倍率です．"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】歯面や接触線軌跡面等の表示精度を設定します．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】適用範囲は下記の解析項目です．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　　　　　歯面，会線，触線"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】ただし，触線の場合の変数分割数倍率は歯車１，歯車２の別なく，"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　歯車１の変数分割数倍率が適用されます．"
        設定取説.Instance.TextBox2.Text += vbCrLf

        ' Default picture, kept only when none of the blocks below match.
        Dim filename1 As String
        ' With the exe in C:\App this resolves to C:\App\System\画像\表示設定\表示設定.png.
        filename1 = GetExeAppPath() + "\System\画像\表示設定\表示設定.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        ' The default is loaded and shown even when an override follows, so 表示設定.png must exist in
        ' every mode.
        SetPicture(設定取説.Instance.PictureBox3, img1)

        ' Leaves out the header and the precision section and uses the tooth-profile-modification
        ' picture.
        If MDIParent1.RadioButton8.Checked = True Then
            設定取説.Instance.TextBox2.Text = vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　－解析図一括変更－"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】図倍率の数値を選択し，一括変更ボタンをクリックすることにより，解析"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　各図の倍率を一括して変更できます．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】任意を選択した場合は，図倍率の数値を入力し，一括変更ボタンをクリ"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ックすることにより，解析各図の倍率を一括して変更できます．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】図センターを歯車中心にするか基準点にするか選択し，一括変更ボタ"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ンをクリックすることにより，図センターを一括して変更することができま"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　す．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】ただし，解析図Ｓは常に基準点が図センターになります．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"

            ' The override picture here is 表示設定歯形修正.png. That is a different file from 概要歯形修正.png,
            ' which the overview in Load and ButtonB1_Click uses.
            Dim filename12 As String
            filename12 = GetExeAppPath() + "\System\画像\表示設定\表示設定歯形修正.png"
            Dim img12 As Image = Bitmap.FromFile(filename12)
            ' Disposes img1, the default picture loaded above.
            SetPicture(設定取説.Instance.PictureBox3, img12)
        End If


        ' Produces the same text and picture as the RadioButton8 block, so when both hold the
        ' order between them does not matter.
        If MDIParent1.RadioButton21.Checked = True AndAlso MDIParent1.RadioButton3.Checked = True Then
            設定取説.Instance.TextBox2.Text = vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　－解析図一括変更－"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】図倍率の数値を選択し，一括変更ボタンをクリックすることにより，解析"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　各図の倍率を一括して変更できます．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】任意を選択した場合は，図倍率の数値を入力し，一括変更ボタンをクリ"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ックすることにより，解析各図の倍率を一括して変更できます．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】図センターを歯車中心にするか基準点にするか選択し，一括変更ボタ"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ンをクリックすることにより，図センターを一括して変更することができま"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　す．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】ただし，解析図Ｓは常に基準点が図センターになります．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"

            Dim filename12 As String
            filename12 = GetExeAppPath() + "\System\画像\表示設定\表示設定歯形修正.png"
            Dim img12 As Image = Bitmap.FromFile(filename12)
            ' Disposes whatever the RadioButton8 block or the default left in PictureBox3.
            SetPicture(設定取説.Instance.PictureBox3, img12)
        End If

        ' Keeps the precision section but ends it with a different paragraph from the default
        ' text.
        If MDIParent1.RadioButton9.Checked = True Then
            設定取説.Instance.TextBox2.Text = vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　－解析図一括変更－"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】図倍率の数値を選択し，一括変更ボタンをクリックすることにより，解析"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　各図の倍率を一括して変更できます．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】任意を選択した場合は，図倍率の数値を入力し，一括変更ボタンをクリ"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ックすることにより，解析各図の倍率を一括して変更できます．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】図センターを歯車中心にするか基準点にするか選択し，一括変更ボタ"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ンをクリックすることにより，図センターを一括して変更することができま"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　す．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】ただし，解析図Ｓは常に基準点が図センターになります．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　－表示精度（変数分割数の倍率）－"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】イニシャルの変数の分割数はできるだけ最適化を図って設定します．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　変数分割数の倍率はこのイニシャルの分割数に対する倍率です．"
            設定取説.Instance.TextBox2.Text += vbCrLf
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】変数分割数の倍率の設定により曲面表示の密度等を変えることがで"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　きます．"
            設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"

            ' This file name contains a half-width space, unlike the full-width spaces in the
            ' other names. It must match the file on disk exactly.
            Dim filename11 As String
            filename11 = GetExeAppPath() + "\System\画像\表示設定\表示設定 歯面.png"
            ' If this file is missing, TextBox2 already shows the RadioButton9 text while
            ' PictureBox3 keeps the picture set by an earlier step of this handler.
            Dim img11 As Image = Bitmap.FromFile(filename11)
            SetPicture(設定取説.Instance.PictureBox3, img11)

        End If
    End Sub

    ''' <summary>
    ''' Reachable only when Load left Button1 visible, that is, outside the RadioButton8 and
    ''' RadioButton7 modes.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        設定取説.Instance.TextBox2.Text = vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　◆　表示設定２　"
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　－変数ＡＢ選択－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】変数ＡＢ選択により形の異なる図表示が可能となります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】一般に変数ＡＢの選択は必要に応じて自動的におこなわれます．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】解析の詳細設定等に選択方法が記載されている場合はこれに基づいて"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　選択してください．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　－表示タイプ選択－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】表示タイプ選択により各種諸元に応じた図表示が可能となります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】表示タイプ"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　    　標準諸元"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　    　加工諸元"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　    　　　使用諸元"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】ソフト内部の表示タイプの選択は必要に応じて自動的におこなわれます．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　－標準諸元－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【■】転位零，誤差無の場合の設計諸元です．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　－加工諸元－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【■】加工時の転位諸元です．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】ラックの位置は変わりますが，ラックの歯形形状は変わりません．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】設計基準点の位置は変わりません．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【■】【設計時】  基本諸元設計で軸間加工誤差（転位誤差）０を入力して"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ください．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【■】【公差検討時】  基本諸元設計で最大軸間加工誤差を入力してくだ"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　さい．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　－使用諸元－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【■】使用時の転位諸元です．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】歯車１，２軸の軸間距離が変化し，設計基準点が変わります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】設計基準点での圧力角，はすじのねじれ角が変わります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】ピッチ円直径を歯数で除した計算上のモジュールは変化します．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】この場合のモジュールは，基本のモジュールとは異なるので，仮想モジ"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ュールとよびます．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【※】仮想モジュールに対応するラックは，基本のラックとは異なるので，仮想"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　ラックとよびます．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【■】【設計時】  基本諸元設計で，軸間加工誤差０および軸間組立誤差０を"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　入力してください．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【■】【公差検討時】  基本諸元設計で，最大軸間加工誤差および最大軸間"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　組立誤差を入力してください．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"

        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\表示設定\表示設定２.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        SetPicture(設定取説.Instance.PictureBox3, img1)

    End Sub

    ''' <summary>
    ''' Independent of the radio buttons, and ButtonB3 is not among the controls Load hides, so it
    ''' works the same in every mode.
    ''' </summary>
    Private Sub ButtonB3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB3.Click
        設定取説.Instance.TextBox2.Text = vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　◆　変数選択　"
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　－変数ＡＢ選択－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】歯面等は第１変数，第２変数の２つの変数を介して計算されます．"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】第１変数を間隔をもって変化させ，各数値毎に第２変数を微小間隔で"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　      変化させ曲線を描きます．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "      【□】最終的に曲線織面としての歯面等が描かれます．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "      【□】歯面等はｕ，ｖを変数とし，ｕ曲線（ｖ一定，ｕ変化曲線）は歯面母線，ｖ"
        設定取説.Instance.TextBox2.Text += vbCrLf & "            曲線（ｕ一定，ｖ変化曲線）はインボリュート曲線またはツルマキ線とな"
        設定取説.Instance.TextBox2.Text += vbCrLf & "            ります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "      【★】変数Ａは第１変数，第２変数としてｖ，ｕを選択した場合で，歯面等はｕ"
        設定取説.Instance.TextBox2.Text += vbCrLf & "            曲線の線織面（歯面母線の線織面）となります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "      【★】変数Ｂは第１変数，第２変数としてｕ，ｖを選択した場合で，歯面等はｖ"
        設定取説.Instance.TextBox2.Text += vbCrLf & "           曲線の曲線織面（インボリュート曲線またはツルマキ線の曲線織面）と"
        設定取説.Instance.TextBox2.Text += vbCrLf & "           なります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】右図に例を示します．"
        設定取説.Instance.TextBox2.Text += vbCrLf

        ' The name ends in a full-width Ｗ. A half-width W would point to a different file.
        Dim filename1 As String
        filename1 = GetExeAppPath() + "\System\画像\表示設定\表示設定　変数と表示Ｗ.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        ' Disposes the previous display-tab picture, whichever button set it.
        SetPicture(設定取説.Instance.PictureBox3, img1)

    End Sub

    ''' <summary>
    ''' The blank source lines after the first assignment add nothing to the text. The output still
    ''' opens with two empty lines, like the other texts that have a header.
    ''' </summary>
    Private Sub ButtonB4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB4.Click
        設定取説.Instance.TextBox2.Text = vbCrLf


        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　◆　変数分割数倍率　"
        設定取説.Instance.TextBox2.Text += vbCrLf & " -----------------------------------------"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　－変数分割数倍率の設定－"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】歯面等は曲線織面で表示します．"
        設定取説.Instance.TextBox2.Text += vbCrLf
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【★】第1変数の分割数（曲線織面の曲線数に関連）が少ないと表示が荒く"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　　　　なります."
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】逆に多いと，密となり画面がつぶれてきますのでバランスが必要です．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "            また，多いと計算時間が長くなります．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【★】第２変数の分割数が少ないと曲線が不連続となり，多いと計算時間が"
        設定取説.Instance.TextBox2.Text += vbCrLf & "            長くなりますのでバランスが必要です．"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　"
        設定取説.Instance.TextBox2.Text += vbCrLf & "　　　【□】右図に例を示します．"
        設定取説.Instance.TextBox2.Text += vbCrLf

        Dim filename1 As String
        ' The name has a full-width space after 表示設定 and a full-width Ｗ at the end.
        filename1 = GetExeAppPath() + "\System\画像\表示設定\表示設定　変数分割数倍率Ｗ.png"
        Dim img1 As Image = Bitmap.FromFile(filename1)
        SetPicture(設定取説.Instance.PictureBox3, img1)
    End Sub

    ''' <summary>
    ''' Swaps the image in a PictureBox and disposes the one it replaces. Each click thus releases
    ''' the file held by the previous Bitmap.FromFile image, so old images do not stay open until
    ''' they are collected. Every caller in this class passes a newly read image.
    ''' </summary>
    Private Sub SetPicture(box As PictureBox, img As Image)
        ' The old reference is kept first, because after the next line box.Image no longer points
        ' to it.
        Dim oldImage As Image = box.Image
        ' The new image is assigned before the old one is disposed, so the PictureBox never holds
        ' a disposed image. Painting a disposed Image throws.
        box.Image = img
        ' On the first call for a box that has no image yet, oldImage is Nothing and nothing is
        ' disposed. Every caller passes an image it has just loaded, so img is never the object
        ' being disposed. Passing the current image back in would dispose the picture on screen.
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub
End Class
