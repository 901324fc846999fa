' Builds a help window that describes each analysis and characteristic figure. Each tab pairs a
' read-only text with an overview picture. The Load handler reads the mode from MDIParent1's
' RadioButton8 and RadioButton7, hides the tabs that mode does not use, then fills every TextBox
' with fixed Japanese text and every PictureBox with a PNG from the System\画像 tree beside the
' executable. The button handlers show and raise other single-instance forms (図解析図, 図特性図, 解析動画,
' 解析立体), and ButtonA1 rebuilds the first tab. Every control update goes through 図取説.Instance
' rather than Me, so the changes land on whichever object that property returns.
Partial Public Class 図取説
    Inherits System.Windows.Forms.Form


#Region "   Ａ図取説  　"

    ''' <summary>
    ''' Order matters here. Tab hiding runs first, then TextBox3 and PictureBox3 get the general
    ''' text and image, and only afterwards can the mode check overwrite them. Each Image.FromFile
    ''' call throws if its file is missing or is not a valid image. Such an exception ends the
    ''' handler at that point, so every tab after the failing one keeps its designer content. GDI+
    ''' also keeps each loaded file open for as long as its Image object lives.
    ''' </summary>
    Private Sub 図取説_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' RadioButton8 mode blanks the captions of nine tab pages, TabPage10 among them. It also
        ' disables and hides nine panels, Panel45 among them, so only the untouched tabs stay
        ' labelled and usable.
        If MDIParent1.RadioButton8.Checked = True Then
            図取説.Instance.TabPage2.Text = ""
            図取説.Instance.TabPage3.Text = ""
            図取説.Instance.TabPage4.Text = ""
            図取説.Instance.TabPage5.Text = ""
            図取説.Instance.TabPage9.Text = ""
            図取説.Instance.TabPage6.Text = ""
            図取説.Instance.TabPage10.Text = ""
            図取説.Instance.TabPage7.Text = ""
            図取説.Instance.TabPage8.Text = ""
            図取説.Instance.Panel10.Enabled = False
            図取説.Instance.Panel3.Enabled = False
            図取説.Instance.Panel1.Enabled = False
            図取説.Instance.Panel13.Enabled = False
            図取説.Instance.Panel38.Enabled = False
            図取説.Instance.Panel20.Enabled = False
            図取説.Instance.Panel45.Enabled = False
            図取説.Instance.Panel31.Enabled = False
            図取説.Instance.Panel36.Enabled = False
            図取説.Instance.Panel10.Visible = False
            図取説.Instance.Panel3.Visible = False
            図取説.Instance.Panel1.Visible = False
            図取説.Instance.Panel13.Visible = False
            図取説.Instance.Panel38.Visible = False
            図取説.Instance.Panel20.Visible = False
            図取説.Instance.Panel45.Visible = False
            図取説.Instance.Panel31.Visible = False
            図取説.Instance.Panel36.Visible = False
        End If

        ' RadioButton7 mode hides the same set as RadioButton8 mode except TabPage10 and Panel45.
        ' It then relabels TabPage10, Label29 and Buttons 14 and 15 to point at the characteristic
        ' figure. The two checks are separate Ifs. If both buttons were checked, Panel45 would
        ' stay hidden from the first block while TabPage10 would still get its 特性図 caption from
        ' this one.
        If MDIParent1.RadioButton7.Checked = True Then
            図取説.Instance.TabPage2.Text = ""
            図取説.Instance.TabPage3.Text = ""
            図取説.Instance.TabPage4.Text = ""
            図取説.Instance.TabPage5.Text = ""
            図取説.Instance.TabPage9.Text = ""
            図取説.Instance.TabPage6.Text = ""
            図取説.Instance.TabPage7.Text = ""
            図取説.Instance.TabPage8.Text = ""
            図取説.Instance.Panel10.Enabled = False
            図取説.Instance.Panel3.Enabled = False
            図取説.Instance.Panel1.Enabled = False
            図取説.Instance.Panel13.Enabled = False
            図取説.Instance.Panel38.Enabled = False
            図取説.Instance.Panel20.Enabled = False
            図取説.Instance.Panel31.Enabled = False
            図取説.Instance.Panel36.Enabled = False
            図取説.Instance.Panel10.Visible = False
            図取説.Instance.Panel3.Visible = False
            図取説.Instance.Panel1.Visible = False
            図取説.Instance.Panel13.Visible = False
            図取説.Instance.Panel38.Visible = False
            図取説.Instance.Panel20.Visible = False
            図取説.Instance.Panel31.Visible = False
            図取説.Instance.Panel36.Visible = False
            図取説.Instance.TabPage10.Text = "特性図"
            図取説.Instance.Label29.Text = "特性図"
            図取説.Instance.Button15.Text = "Back　特性図へ"
            図取説.Instance.Button14.Text = "特性図"
        End If


        図取説.Instance.TextBox3.Text = vbCrLf _
                        & vbCrLf & " -----------------------------------------" _
                        & vbCrLf & "　　　　◆　概要　解析図　"


        図取説.Instance.TextBox3.Text() &= vbCrLf & " -----------------------------------------" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は解析結果を示す基本の図です．" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図はかみあい状態にある一対の平歯車を表します．" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は歯車１を主体に構成されています．" _
                    & vbCrLf

        ' Paths are GetExeAppPath() plus a fixed relative path. File names must match exactly,
        ' including their full-width spaces and letters such as Ｗ.
        Dim sTPath0 As String = GetExeAppPath() & "\System\画像\解析図\解析図　概要Ｗ.png"
        Dim TImage0 As Image = Image.FromFile(sTPath0)
        図取説.Instance.PictureBox3.Image = TImage0

        ' In either mode, TextBox3's text is replaced by one combined summary covering the five
        ' analysis figures. That summary uses the same sentences as TextBox3, 4, 2, 1 and 5, each
        ' under a －name－ subheading. The overview picture is swapped as well. The
        ' non-short-circuit Or is harmless because both operands are plain property reads.
        If MDIParent1.RadioButton8.Checked = True Or MDIParent1.RadioButton7.Checked = True Then

            図取説.Instance.TextBox3.Text = vbCrLf _
& vbCrLf & " -----------------------------------------" _
& vbCrLf & "　　　　◆　概要　解析図　"

            図取説.Instance.TextBox3.Text() &= vbCrLf & " -----------------------------------------" _
            & vbCrLf & "" _
            & vbCrLf & "　－解析図－" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【★】この図は解析結果を示す基本の図です．" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【★】この図はかみあい状態にある一対の平歯車を表します．" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【★】この図は歯車１を主体に構成されています．" & vbCrLf _
            & vbCrLf & "　－解析図Ｓ－" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【★】この図は設計基準を中心に描いたものです．" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【□】歯車のかみあい原理，加工原理は基準ラックを介して説明されます．" _
            & vbCrLf & "" _
            & vbCrLf & "　－解析図Ｂ－" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【★】この図は解析図を歯車２を中心に描いたもので，解析結果の理解を助け" _
            & vbCrLf & "　　　　　　ます．" _
            & vbCrLf & "　　　" _
            & vbCrLf & "　　　【□】この図は解析図を両歯車軸の中線を軸として半回転させたものです" _
            & vbCrLf & "　　　" _
            & vbCrLf & "　－解析図１－" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【★】この図は歯車１単体を中心に描いたものです．" _
            & vbCrLf & "" _
            & vbCrLf & "　－解析図２－" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【★】この図は歯車２単体を中心に描いたものです．" _
            & vbCrLf & ""

            ' This image replaces the one assigned to PictureBox3 a few lines above, so in these
            ' modes the first load only serves as an intermediate value.
            Dim sTPath8 As String = GetExeAppPath() & "\System\画像\解析図\概要　歯形修正.png"
            Dim TImage8 As Image = Image.FromFile(sTPath8)
            図取説.Instance.PictureBox3.Image = TImage8
        End If


        図取説.Instance.TextBox4.Text = vbCrLf _
                        & vbCrLf & " -----------------------------------------" _
                        & vbCrLf & "　　　　◆　概要　解析図Ｓ　"


        図取説.Instance.TextBox4.Text() &= vbCrLf & " -----------------------------------------" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は設計基準を中心に描いたものです．" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【□】歯車のかみあい原理，加工原理は基準ラックを介して説明されます．" _
                    & vbCrLf

        ' 解析図Ｓ tab: TextBox4 pairs with PictureBox4, and the image comes from the 解析図Ｓ folder.
        Dim sTPath5 As String = GetExeAppPath() & "\System\画像\解析図Ｓ\仮想ラック図　概要Ｗ.png"
        Dim TImage5 As Image = Image.FromFile(sTPath5)
        図取説.Instance.PictureBox4.Image = TImage5


        図取説.Instance.TextBox2.Text = vbCrLf _
                        & vbCrLf & " -----------------------------------------" _
                        & vbCrLf & "　　　　◆　概要　解析図Ｂ　"


        図取説.Instance.TextBox2.Text() &= vbCrLf & " -----------------------------------------" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は解析図を歯車２を中心に描いたもので，解析結果の理解を助け" _
                    & vbCrLf & "　　　　　　ます．" _
                    & vbCrLf & "　　　" _
                    & vbCrLf & "　　　【□】この図は解析図を両歯車軸の中線を軸として半回転させたものです" _
                    & vbCrLf & "　　　"

        ' 解析図Ｂ tab: here the control numbers do not match, since TextBox2 pairs with PictureBox1.
        Dim sTPath6 As String = GetExeAppPath() & "\System\画像\解析図Ｂ\解析図Ｂ　概要Ｗ.png"
        Dim TImage6 As Image = Image.FromFile(sTPath6)
        図取説.Instance.PictureBox1.Image = TImage6

        図取説.Instance.TextBox1.Text = vbCrLf _
                        & vbCrLf & " -----------------------------------------" _
                        & vbCrLf & "　　　　◆　概要　解析図１　"


        図取説.Instance.TextBox1.Text() &= vbCrLf & " -----------------------------------------" _
                        & vbCrLf & "" _
                        & vbCrLf & "　　　【★】この図は歯車１単体を中心に描いたものです．" _
                        & vbCrLf
        ' 解析図１ tab pairs TextBox1 with PictureBox2, again with mismatched numbers.
        Dim sTPath7 As String = GetExeAppPath() & "\System\画像\歯車１図\歯車１図　概要Ｗ.png"
        Dim TImage7 As Image = Image.FromFile(sTPath7)
        図取説.Instance.PictureBox2.Image = TImage7

        図取説.Instance.TextBox5.Text = vbCrLf _
& vbCrLf & " -----------------------------------------" _
& vbCrLf & "　　　　◆　概要　解析図２　"


        図取説.Instance.TextBox5.Text() &= vbCrLf & " -----------------------------------------" _
                        & vbCrLf & "" _
                        & vbCrLf & "　　　【★】この図は歯車２単体を中心に描いたものです．" _
                        & vbCrLf
        ' 解析図２ tab: TextBox5 pairs with PictureBox5, with the image taken from the 歯車２図 folder.
        Dim sTPath10 As String = GetExeAppPath() & "\System\画像\歯車２図\歯車２図　概要Ｗ.png"
        Dim TImage10 As Image = Image.FromFile(sTPath10)
        図取説.Instance.PictureBox5.Image = TImage10

        図取説.Instance.TextBox11.Text = vbCrLf _
& vbCrLf & " -----------------------------------------" _
& vbCrLf & "　　　　◆　概要　解析図C　"


        図取説.Instance.TextBox11.Text() &= vbCrLf & " -----------------------------------------" _
& vbCrLf & "" _
& vbCrLf & "　　　【□】この図は歯車１単体を中心に描いたものです．" _
& vbCrLf & "" _
& vbCrLf & "　　　【□】４ケの斜視図を示します．" _
& vbCrLf & "" _
& vbCrLf & "　　　【★】例えば転位量を変化させたときの歯面の変化状況が表現できます．" _
& vbCrLf

        ' 解析図C tab: TextBox11 pairs with PictureBox11. The file name has an ordinary space between
        ' 解析図 and C, unlike the full-width spaces used elsewhere.
        Dim sTPath12 As String = GetExeAppPath() & "\System\画像\解析図C\解析図 C　概要.png"
        Dim TImage12 As Image = Image.FromFile(sTPath12)
        図取説.Instance.PictureBox11.Image = TImage12

        図取説.Instance.TextBox12.Text = vbCrLf _
            & vbCrLf & " -----------------------------------------" _
            & vbCrLf & "　　　　◆　概要　解析図C２　"


        図取説.Instance.TextBox12.Text() &= vbCrLf & " -----------------------------------------" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【□】この図は歯車２単体を中心に描いたものです．" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【□】４ケの斜視図を示します．" _
            & vbCrLf & "" _
            & vbCrLf & "　　　【★】例えば転位量を変化させたときの歯面の変化状況が表現できます．" _
            & vbCrLf

        ' 解析図C２ tab: TextBox12 pairs with PictureBox12. Its text matches TextBox11's except that
        ' it names gear 2, and its file name also uses an ordinary space.
        Dim sT12Path As String = GetExeAppPath() & "\System\画像\解析図C２\解析図 C２　概要.png"
        Dim TImage13 As Image = Image.FromFile(sT12Path)
        図取説.Instance.PictureBox12.Image = TImage13

        図取説.Instance.TextBox9.Text = vbCrLf _
         & vbCrLf & " -----------------------------------------" _
         & vbCrLf & "　　　　◆　概要　特性図１　"


        図取説.Instance.TextBox9.Text() &= vbCrLf & " -----------------------------------------" _
         & vbCrLf & "" _
         & vbCrLf & "　　　【★】この図は解析結果を示す特性図です．" _
         & vbCrLf & "" _
         & vbCrLf & "　　　【□】この図は切り下げ等の解析結果を示す最初の図です．" _
         & vbCrLf
        ' 特性図１ tab: TextBox9 pairs with PictureBox9. Several folders use the same file name
        ' 概要.png, so only the folder name tells this image apart from the 特性図 and 特性図３ ones.
        Dim sTPath9 As String = GetExeAppPath() & "\System\画像\特性図１\概要.png"
        Dim TImage9 As Image = Image.FromFile(sTPath9)
        図取説.Instance.PictureBox9.Image = TImage9


        図取説.Instance.TextBox6.Text = vbCrLf _
        & vbCrLf & " -----------------------------------------" _
        & vbCrLf & "　　　　◆　概要　特性図２　"


        図取説.Instance.TextBox6.Text() &= vbCrLf & " -----------------------------------------" _
        & vbCrLf & "" _
        & vbCrLf & "　　　【★】この図は解析結果を示す特性図です．" _
        & vbCrLf & "" _
        & vbCrLf & "　　　【□】この図は切り下げ等の解析結果を示す最初の図です．" _
        & vbCrLf
        ' 特性図２ tab: TextBox6 pairs with PictureBox6, but the image is read from the 特性図 folder,
        ' not 特性図２. Its body text is identical to TextBox9's, and only the heading differs.
        Dim sTPath2 As String = GetExeAppPath() & "\System\画像\特性図\概要.png"
        Dim TImage2 As Image = Image.FromFile(sTPath2)
        図取説.Instance.PictureBox6.Image = TImage2

        図取説.Instance.TextBox10.Text = vbCrLf _
        & vbCrLf & " -----------------------------------------" _
        & vbCrLf & "　　　　◆　概要　特性図３　"


        図取説.Instance.TextBox10.Text() &= vbCrLf & " -----------------------------------------" _
        & vbCrLf & "" _
        & vbCrLf & "　　　【★】この図は接触点での歯面性能を示す図です．" _
        & vbCrLf
        ' 特性図３ tab: TextBox10 pairs with PictureBox10.
        Dim sTPath3 As String = GetExeAppPath() & "\System\画像\特性図３\概要.png"
        Dim TImage3 As Image = Image.FromFile(sTPath3)
        図取説.Instance.PictureBox10.Image = TImage3

        図取説.Instance.TextBox7.Text = vbCrLf _
        & vbCrLf & " -----------------------------------------" _
        & vbCrLf & "　　　　◆　概要　動画図　"


        図取説.Instance.TextBox7.Text() &= vbCrLf & " -----------------------------------------" _
        & vbCrLf & "" _
        & vbCrLf & "　　　【★】動画図には歯面のかみあい動画が再生されます．" _
& vbCrLf
        ' 動画図 tab: TextBox7 pairs with PictureBox7. This tab and the 立体図 tab share the 動画立体図
        ' folder and differ only in file name.
        Dim sTPath4 As String = GetExeAppPath() & "\System\画像\動画立体図\概要.png"
        Dim TImage4 As Image = Image.FromFile(sTPath4)
        図取説.Instance.PictureBox7.Image = TImage4

        図取説.Instance.TextBox8.Text = vbCrLf _
        & vbCrLf & " -----------------------------------------" _
        & vbCrLf & "　　　　◆　概要　立体図　"


        図取説.Instance.TextBox8.Text() &= vbCrLf & " -----------------------------------------" _
        & vbCrLf & "" _
        & vbCrLf & "　　　【★】立体図には歯面の立体画が表示されます．" _
& vbCrLf
        ' 立体図 tab: TextBox8 pairs with PictureBox8. This is the last tab filled, so any earlier
        ' load failure leaves it unset.
        Dim sTPath5R As String = GetExeAppPath() & "\System\画像\動画立体図\立体概要.png"
        Dim TImage5R As Image = Image.FromFile(sTPath5R)
        図取説.Instance.PictureBox8.Image = TImage5R


    End Sub


    ''' <summary>
    ''' ButtonAK and the six handlers after it all do the same thing: show the 図解析図 form and raise
    ''' it above sibling windows. None of them selects a tab, so that form keeps whatever tab it
    ''' last showed. Show has no visible effect on an already shown form, so BringToFront is what
    ''' brings it forward.
    ''' </summary>
    Private Sub ButtonAK_Click(sender As Object, e As EventArgs) Handles ButtonAK.Click

        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same as ButtonAK.
    ''' </summary>
    Private Sub ButtonBK_Click(sender As Object, e As EventArgs) Handles ButtonBK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Same as ButtonAK.
    ''' </summary>
    Private Sub ButtonCK_Click(sender As Object, e As EventArgs) Handles ButtonCK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub


    ''' <summary>
    ''' Same as ButtonAK.
    ''' </summary>
    Private Sub ButtonDK_Click(sender As Object, e As EventArgs) Handles ButtonDK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same as ButtonAK.
    ''' </summary>
    Private Sub ButtonEK_Click(sender As Object, e As EventArgs) Handles ButtonEK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same as ButtonAK.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same as ButtonAK.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub


    ''' <summary>
    ''' Shows and raises 図特性図 on whatever tab it currently has.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Same as Button11.
    ''' </summary>
    Private Sub ButtonFK_Click(sender As Object, e As EventArgs) Handles ButtonFK.Click

        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()
        図特性図.Instance.TabControl1.SelectedTab = 図特性図.Instance.TabPage3

    End Sub

    ''' <summary>
    ''' Brings up the shared 解析動画 form.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click


        解析動画.Instance.Show()
        解析動画.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Brings up the shared 解析立体 form.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        解析立体.Instance.Show()
        解析立体.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Rebuilds the first tab from scratch, resetting any changes made to TextBox3 and PictureBox3
    ''' since Load. It follows the same two steps as Load: the general text and image first, then
    ''' the mode-specific version. In the mode case the heading differs, becoming "【概要】" instead of
    ''' the dashed 解析図 heading Load writes.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click

        図取説.Instance.TextBox3.Text = vbCrLf _
                        & vbCrLf & " -----------------------------------------" _
                        & vbCrLf & "　　　　◆　概要　解析図　"


        図取説.Instance.TextBox3.Text() &= vbCrLf & " -----------------------------------------" _
                        & vbCrLf & "" _
                        & vbCrLf & "　　　【★】この図は解析結果を示す基本の図です．" _
                        & vbCrLf & "" _
                        & vbCrLf & "　　　【★】この図はかみあい状態にある一対の平歯車を表します．" _
                        & vbCrLf & "" _
                        & vbCrLf & "　　　【★】この図は歯車１を主体に構成されています．" _
                        & vbCrLf

        Dim sTPath0 As String = GetExeAppPath() & "\System\画像\解析図\解析図　概要Ｗ.png"
        Dim TImage0 As Image = Image.FromFile(sTPath0)
        ' The image goes through SetPictureImage here, whereas Load assigns PictureBox3.Image
        ' directly.
        SetPictureImage(図取説.Instance.PictureBox3, TImage0)

        ' Same mode test as Load, so the general text and image set just above remain only when
        ' neither radio button is checked.
        If MDIParent1.RadioButton8.Checked = True Or MDIParent1.RadioButton7.Checked = True Then

            図取説.Instance.TextBox3.Text = vbCrLf _
                            & vbCrLf & "　【概要】"
            図取説.Instance.TextBox3.Text() &= vbCrLf _
                    & vbCrLf & "　－解析図－" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は解析結果を示す基本の図です．" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図はかみあい状態にある一対の平歯車を表します．" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は歯車１を主体に構成されています．" & vbCrLf _
                    & vbCrLf & "　－解析図Ｓ－" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は設計基準を中心に描いたものです．" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【□】歯車のかみあい原理，加工原理は基準ラックを介して説明されます．" _
                    & vbCrLf & "" _
                    & vbCrLf & "　－解析図Ｂ－" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は解析図を歯車２を中心に描いたもので，解析結果の理解を助け" _
                    & vbCrLf & "　　　　　　ます．" _
                    & vbCrLf & "　　　" _
                    & vbCrLf & "　　　【□】この図は解析図を両歯車軸の中線を軸として半回転させたものです" _
                    & vbCrLf & "　　　" _
                    & vbCrLf & "　－解析図１－" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は歯車１単体を中心に描いたものです．" _
                    & vbCrLf & "" _
                    & vbCrLf & "　－解析図２－" _
                    & vbCrLf & "" _
                    & vbCrLf & "　　　【★】この図は歯車２単体を中心に描いたものです．" _
                    & vbCrLf & ""

            ' Same modification-overview image that Load shows in these modes. Like the other
            ' loads, it throws if the file is absent, which leaves TextBox3 already holding the
            ' new text.
            Dim sTPath8 As String = GetExeAppPath() & "\System\画像\解析図\概要　歯形修正.png"
            Dim TImage8 As Image = Image.FromFile(sTPath8)
            SetPictureImage(図取説.Instance.PictureBox3, TImage8)
        End If

    End Sub

#End Region
End Class
