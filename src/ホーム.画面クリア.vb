' Resets the drawing forms to blank white images and opens or raises the program's other windows
' from the home form's buttons. 画面クリア builds a white bitmap sized to each picture box and passes
' it to ReplaceImage, which installs it and disposes the image it replaces. The picture boxes on
' 図解析図 and 図設計図 are cleared on every call. MDIParent1's RadioButton8, RadioButton3 and
' RadioButton21 decide whether the boxes on 図特性図, 解析動画 and 解析立体 are cleared as well. The other
' handlers show a form through its shared Instance and bring it forward, and some of them pick a
' tab from whichever radio buttons on Instance are checked.
Partial Public Class ホーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declares a fresh array before each clear: Dim XKAMIAI(20) sets the upper bound to 20, so
    ''' indexes 0 to 20 (21 elements) all start at 0.0.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim XKAMIAI(20) As Double
        画面クリア(XKAMIAI)
    End Sub

    ''' <summary>
    ''' Each block makes a bitmap the size of one picture box, fills it white and hands it to
    ''' ReplaceImage. The blocks run in a fixed order. An exception stops the clear partway and
    ''' leaves later boxes with their old drawings; for example, the Bitmap constructor rejects a
    ''' control whose width or height is 0. When MDIParent1.RadioButton8 is checked, only the 図解析図
    ''' and 図設計図 boxes are cleared.
    ''' </summary>
    Public Sub 画面クリア(ByVal XKAMIAI() As Double)

        ' The bitmap takes the control's current Width and Height, so a box that was resized after
        ' its last drawing gets a blank image that matches its new size.
        Dim BM1 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox1.Width, 図解析図.Instance.PictureBox1.Height)
        Dim Gr1 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM1)
        ' For a Graphics made from an image, VisibleClipBounds is the whole bitmap, so this fill
        ' covers every pixel. Without it, a new Bitmap would start transparent rather than white.
        Gr1.FillRectangle(Brushes.White, Gr1.VisibleClipBounds)
        ' The Graphics is released before the bitmap goes to the control, so no drawing handle on
        ' it outlives this block.
        Gr1.Dispose()
        ' ReplaceImage disposes whatever image the box held before, so repeated clears do not
        ' leave undisposed bitmaps behind.
        ReplaceImage(図解析図.Instance.PictureBox1, BM1)
        ' The same four steps follow for PictureBox2, and every later block repeats them for one
        ' more box.
        Dim BM15 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox2.Width, 図解析図.Instance.PictureBox2.Height)
        Dim Gr15 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM15)
        Gr15.FillRectangle(Brushes.White, Gr15.VisibleClipBounds)
        Gr15.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox2, BM15)
        Dim BM25 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox3.Width, 図解析図.Instance.PictureBox3.Height)
        Dim Gr25 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM25)
        Gr25.FillRectangle(Brushes.White, Gr25.VisibleClipBounds)
        Gr25.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox3, BM25)
        Dim BM26 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox4.Width, 図解析図.Instance.PictureBox4.Height)
        Dim Gr26 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM26)
        Gr26.FillRectangle(Brushes.White, Gr26.VisibleClipBounds)
        Gr26.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox4, BM26)
        Dim BM27 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox5.Width, 図解析図.Instance.PictureBox5.Height)
        Dim Gr27 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM27)
        Gr27.FillRectangle(Brushes.White, Gr27.VisibleClipBounds)
        Gr27.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox5, BM27)
        Dim BM28 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox6.Width, 図解析図.Instance.PictureBox6.Height)
        Dim Gr28 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM28)
        Gr28.FillRectangle(Brushes.White, Gr28.VisibleClipBounds)
        Gr28.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox6, BM28)
        Dim BM29 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox7.Width, 図解析図.Instance.PictureBox7.Height)
        Dim Gr29 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM29)
        Gr29.FillRectangle(Brushes.White, Gr29.VisibleClipBounds)
        Gr29.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox7, BM29)
        Dim BM30 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox8.Width, 図解析図.Instance.PictureBox8.Height)
        Dim Gr30 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM30)
        Gr30.FillRectangle(Brushes.White, Gr30.VisibleClipBounds)
        Gr30.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox8, BM30)
        Dim BM31 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox9.Width, 図解析図.Instance.PictureBox9.Height)
        Dim Gr31 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM31)
        Gr31.FillRectangle(Brushes.White, Gr31.VisibleClipBounds)
        Gr31.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox9, BM31)
        ' The bitmap variable numbers do not follow the picture box numbers (BM2 goes with
        ' PictureBox10, BM3 with PictureBox11). Only the pairing of each bitmap with its box
        ' matters.
        Dim BM2 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox10.Width, 図解析図.Instance.PictureBox10.Height)
        Dim Gr2 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM2)
        Gr2.FillRectangle(Brushes.White, Gr2.VisibleClipBounds)
        Gr2.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox10, BM2)
        Dim BM3 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox11.Width, 図解析図.Instance.PictureBox11.Height)
        Dim Gr3 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM3)
        Gr3.FillRectangle(Brushes.White, Gr3.VisibleClipBounds)
        Gr3.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox11, BM3)
        Dim BM4 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox12.Width, 図解析図.Instance.PictureBox12.Height)
        Dim Gr4 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM4)
        Gr4.FillRectangle(Brushes.White, Gr4.VisibleClipBounds)
        Gr4.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox12, BM4)
        Dim BM7 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox13.Width, 図解析図.Instance.PictureBox13.Height)
        Dim Gr7 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM7)
        Gr7.FillRectangle(Brushes.White, Gr7.VisibleClipBounds)
        Gr7.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox13, BM7)
        Dim BM9 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox14.Width, 図解析図.Instance.PictureBox14.Height)
        Dim Gr9 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM9)
        Gr9.FillRectangle(Brushes.White, Gr9.VisibleClipBounds)
        Gr9.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox14, BM9)
        Dim BM10 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox15.Width, 図解析図.Instance.PictureBox15.Height)
        Dim Gr10 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM10)
        Gr10.FillRectangle(Brushes.White, Gr10.VisibleClipBounds)
        Gr10.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox15, BM10)
        Dim BM11 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox16.Width, 図解析図.Instance.PictureBox16.Height)
        Dim Gr11 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM11)
        Gr11.FillRectangle(Brushes.White, Gr11.VisibleClipBounds)
        Gr11.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox16, BM11)
        Dim BM12 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox17.Width, 図解析図.Instance.PictureBox17.Height)
        Dim Gr12 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM12)
        Gr12.FillRectangle(Brushes.White, Gr12.VisibleClipBounds)
        Gr12.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox17, BM12)
        Dim BM13 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox18.Width, 図解析図.Instance.PictureBox18.Height)
        Dim Gr13 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM13)
        Gr13.FillRectangle(Brushes.White, Gr13.VisibleClipBounds)
        Gr13.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox18, BM13)
        Dim BM14 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox19.Width, 図解析図.Instance.PictureBox19.Height)
        Dim Gr14 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM14)
        Gr14.FillRectangle(Brushes.White, Gr14.VisibleClipBounds)
        Gr14.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox19, BM14)
        Dim BM5 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox20.Width, 図解析図.Instance.PictureBox20.Height)
        Dim Gr5 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM5)
        Gr5.FillRectangle(Brushes.White, Gr5.VisibleClipBounds)
        Gr5.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox20, BM5)
        ' PictureBox23 and 24 are cleared before 21 and 22, and 27 and 28 before 25 and 26.
        ' Together with the blocks above, this covers boxes 1 to 28 on 図解析図. The order only
        ' matters if a block throws, because the boxes after it stay uncleared.
        Dim BM22 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox23.Width, 図解析図.Instance.PictureBox23.Height)
        Dim Gr22 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM22)
        Gr22.FillRectangle(Brushes.White, Gr22.VisibleClipBounds)
        Gr22.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox23, BM22)
        Dim BM23 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox24.Width, 図解析図.Instance.PictureBox24.Height)
        Dim Gr23 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM23)
        Gr23.FillRectangle(Brushes.White, Gr23.VisibleClipBounds)
        Gr23.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox24, BM23)
        Dim BM6 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox21.Width, 図解析図.Instance.PictureBox21.Height)
        Dim Gr6 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM6)
        Gr6.FillRectangle(Brushes.White, Gr6.VisibleClipBounds)
        Gr6.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox21, BM6)
        Dim BM8 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox22.Width, 図解析図.Instance.PictureBox22.Height)
        Dim Gr8 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM8)
        Gr8.FillRectangle(Brushes.White, Gr8.VisibleClipBounds)
        Gr8.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox22, BM8)
        Dim BM19 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox27.Width, 図解析図.Instance.PictureBox27.Height)
        Dim Gr19 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM19)
        Gr19.FillRectangle(Brushes.White, Gr19.VisibleClipBounds)
        Gr19.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox27, BM19)
        Dim BM20 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox28.Width, 図解析図.Instance.PictureBox28.Height)
        Dim Gr20 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM20)
        Gr20.FillRectangle(Brushes.White, Gr20.VisibleClipBounds)
        Gr20.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox28, BM20)
        Dim BM17 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox25.Width, 図解析図.Instance.PictureBox25.Height)
        Dim Gr17 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM17)
        Gr17.FillRectangle(Brushes.White, Gr17.VisibleClipBounds)
        Gr17.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox25, BM17)
        Dim BM18 As New System.Drawing.Bitmap(図解析図.Instance.PictureBox26.Width, 図解析図.Instance.PictureBox26.Height)
        Dim Gr18 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM18)
        Gr18.FillRectangle(Brushes.White, Gr18.VisibleClipBounds)
        Gr18.Dispose()
        ReplaceImage(図解析図.Instance.PictureBox26, BM18)
        ' The three 図設計図 boxes, 37, 41 and 39, are cleared on every call, before any radio button
        ' is read.
        Dim BM6C As New System.Drawing.Bitmap(図設計図.Instance.PictureBox37.Width, 図設計図.Instance.PictureBox37.Height)
        Dim Gr6C As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM6C)
        Gr6C.FillRectangle(Brushes.White, Gr6C.VisibleClipBounds)
        Gr6C.Dispose()
        ReplaceImage(図設計図.Instance.PictureBox37, BM6C)
        Dim BM8C As New System.Drawing.Bitmap(図設計図.Instance.PictureBox41.Width, 図設計図.Instance.PictureBox41.Height)
        Dim Gr8C As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM8C)
        Gr8C.FillRectangle(Brushes.White, Gr8C.VisibleClipBounds)
        Gr8C.Dispose()
        ReplaceImage(図設計図.Instance.PictureBox41, BM8C)
        Dim BM9C As New System.Drawing.Bitmap(図設計図.Instance.PictureBox39.Width, 図設計図.Instance.PictureBox39.Height)
        Dim Gr9C As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM9C)
        Gr9C.FillRectangle(Brushes.White, Gr9C.VisibleClipBounds)
        Gr9C.Dispose()
        ReplaceImage(図設計図.Instance.PictureBox39, BM9C)

        ' With MDIParent1.RadioButton8 checked, the twelve 図特性図 boxes keep their drawings;
        ' otherwise all twelve are blanked.
        If MDIParent1.RadioButton8.Checked Then
            GoTo label8
        Else
            ' BM, Gr and the other names in this branch are scoped to the Else block. That is why
            ' the later branch can declare BM, Gr, BMP and GrP again without a clash.
            Dim BM As New System.Drawing.Bitmap(図特性図.Instance.PictureBox5.Width, 図特性図.Instance.PictureBox5.Height)
            Dim Gr As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM)
            Gr.FillRectangle(Brushes.White, Gr.VisibleClipBounds)
            Gr.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox5, BM)
            Dim BMgp As New System.Drawing.Bitmap(図特性図.Instance.PictureBox6.Width, 図特性図.Instance.PictureBox6.Height)
            Dim Grgp As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BMgp)
            Grgp.FillRectangle(Brushes.White, Grgp.VisibleClipBounds)
            Grgp.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox6, BMgp)
            Dim BM2P As New System.Drawing.Bitmap(図特性図.Instance.PictureBox7.Width, 図特性図.Instance.PictureBox7.Height)
            Dim Gr2P As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM2P)
            Gr2P.FillRectangle(Brushes.White, Gr2P.VisibleClipBounds)
            Gr2P.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox7, BM2P)
            Dim BM34P As New System.Drawing.Bitmap(図特性図.Instance.PictureBox8.Width, 図特性図.Instance.PictureBox8.Height)
            Dim Gr34P As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM34P)
            Gr34P.FillRectangle(Brushes.White, Gr34P.VisibleClipBounds)
            Gr34P.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox8, BM34P)
            ' After boxes 5 to 8, boxes 1 to 4 are cleared, then 11, 12, 9 and 10, so each 図特性図
            ' box from 1 to 12 is cleared once.
            Dim BM3T As New System.Drawing.Bitmap(図特性図.Instance.PictureBox1.Width, 図特性図.Instance.PictureBox1.Height)
            Dim Gr3T As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM3T)
            Gr3T.FillRectangle(Brushes.White, Gr3T.VisibleClipBounds)
            Gr3T.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox1, BM3T)
            Dim BM1P As New System.Drawing.Bitmap(図特性図.Instance.PictureBox2.Width, 図特性図.Instance.PictureBox2.Height)
            Dim Gr1P As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM1P)
            Gr1P.FillRectangle(Brushes.White, Gr1P.VisibleClipBounds)
            Gr1P.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox2, BM1P)
            Dim BM11P As New System.Drawing.Bitmap(図特性図.Instance.PictureBox3.Width, 図特性図.Instance.PictureBox3.Height)
            Dim Gr11P As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM11P)
            Gr11P.FillRectangle(Brushes.White, Gr11P.VisibleClipBounds)
            Gr11P.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox3, BM11P)
            Dim BMP As New System.Drawing.Bitmap(図特性図.Instance.PictureBox4.Width, 図特性図.Instance.PictureBox4.Height)
            Dim GrP As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BMP)
            GrP.FillRectangle(Brushes.White, GrP.VisibleClipBounds)
            GrP.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox4, BMP)
            Dim BME As New System.Drawing.Bitmap(図特性図.Instance.PictureBox11.Width, 図特性図.Instance.PictureBox11.Height)
            Dim GrE As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BME)
            GrE.FillRectangle(Brushes.White, GrE.VisibleClipBounds)
            GrE.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox11, BME)
            Dim BMP2 As New System.Drawing.Bitmap(図特性図.Instance.PictureBox12.Width, 図特性図.Instance.PictureBox12.Height)
            Dim GrP2 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BMP2)
            GrP2.FillRectangle(Brushes.White, GrP2.VisibleClipBounds)
            GrP2.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox12, BMP2)
            Dim BME2 As New System.Drawing.Bitmap(図特性図.Instance.PictureBox9.Width, 図特性図.Instance.PictureBox9.Height)
            Dim GrE2 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BME2)
            GrE2.FillRectangle(Brushes.White, GrE2.VisibleClipBounds)
            GrE2.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox9, BME2)
            Dim BMP3 As New System.Drawing.Bitmap(図特性図.Instance.PictureBox10.Width, 図特性図.Instance.PictureBox10.Height)
            Dim GrP3 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BMP3)
            GrP3.FillRectangle(Brushes.White, GrP3.VisibleClipBounds)
            GrP3.Dispose()
            ReplaceImage(図特性図.Instance.PictureBox10, BMP3)

        End If

' Control reaches this label both by falling out of the If above and through the GoTo.
' RadioButton8 is tested again here so that, when it is checked, the 解析動画 and 解析立体 clears are
' skipped too.
label8:
        If MDIParent1.RadioButton8.Checked Then
            ' This jump leaves the method with nothing more cleared, matching the earlier skip of
            ' 図特性図.
            GoTo labelR
        ElseIf MDIParent1.RadioButton3.Checked Then

            ' Example: RadioButton8 off, RadioButton3 on and RadioButton21 off clears 図特性図 plus
            ' 解析動画 PictureBox4 and 解析立体 PictureBox3 and PictureBox4. With RadioButton21 on, or
            ' with RadioButton3 off, those last three boxes keep their content.
            If MDIParent1.RadioButton21.Checked Then
                GoTo label333
            Else
                ' This branch clears one box on 解析動画 (PictureBox4) and two on 解析立体 (PictureBox3
                ' and PictureBox4).
                Dim BM As New System.Drawing.Bitmap(解析動画.Instance.PictureBox4.Width, 解析動画.Instance.PictureBox4.Height)
                Dim Gr As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM)
                Gr.FillRectangle(Brushes.White, Gr.VisibleClipBounds)
                Gr.Dispose()
                ReplaceImage(解析動画.Instance.PictureBox4, BM)

                Dim BM2D As New System.Drawing.Bitmap(解析立体.Instance.PictureBox3.Width, 解析立体.Instance.PictureBox3.Height)
                Dim Gr2D As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BM2D)
                Gr2D.FillRectangle(Brushes.White, Gr2D.VisibleClipBounds)
                Gr2D.Dispose()
                ReplaceImage(解析立体.Instance.PictureBox3, BM2D)

                Dim BMP As New System.Drawing.Bitmap(解析立体.Instance.PictureBox4.Width, 解析立体.Instance.PictureBox4.Height)
                Dim GrP As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BMP)
                GrP.FillRectangle(Brushes.White, GrP.VisibleClipBounds)
                GrP.Dispose()
                ReplaceImage(解析立体.Instance.PictureBox4, BMP)
            End If

        End If

' Both labels sit at the end of the method, so jumping to either one simply returns.
label333:
labelR:

    End Sub

    ''' <summary>
    ''' Installs bm in the picture box and disposes the image it replaces. The box then holds bm
    ''' until the next call for that same box disposes it.
    ''' </summary>
    Private Sub ReplaceImage(ByVal pb As System.Windows.Forms.PictureBox, ByVal bm As System.Drawing.Bitmap)
        ' The old reference is captured first because after the assignment pb.Image no longer
        ' reaches it.
        Dim old As System.Drawing.Image = pb.Image
        ' The new image is assigned before the old one is disposed, so the control never holds a
        ' disposed image when it next paints.
        pb.Image = bm
        ' For a box that has never had an image, old is Nothing and nothing is disposed.
        If old IsNot Nothing Then old.Dispose()
    End Sub

    ''' <summary>
    ''' Application.Exit closes all of the application's forms and ends its message loops, not just
    ''' this form.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Show followed by BringToFront raises a form that is already open above the other windows
    ''' instead of leaving it behind them. The handlers below use the same pair.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        設定歯車設定.Instance.Show()
        設定歯車設定.Instance.BringToFront()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        設定表示設定.Instance.Show()
        設定表示設定.Instance.BringToFront()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ホーム解析手順.Instance.Show()
        ホーム解析手順.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' This button always lands on TabPage4, whatever tab was selected before.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ホームソフト解説.Instance.Show()
        ホームソフト解説.Instance.BringToFront()
        ホームソフト解説.Instance.TabControl1.SelectedTab = ホームソフト解説.Instance.TabPage4
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        設計取説.Instance.Show()
        設計取説.Instance.BringToFront()
    End Sub



    ''' <summary>
    ''' Opens 図解析図, the form whose boxes 画面クリア clears on every call.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Opens 図特性図, whose boxes 画面クリア clears only while MDIParent1.RadioButton8 is unchecked.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens 解析動画, whose PictureBox4 画面クリア clears only under the RadioButton3 and RadioButton21
    ''' conditions.
    ''' </summary>
    Private Sub Button８_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button８.Click
        解析動画.Instance.Show()
        解析動画.Instance.BringToFront()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        解析立体.Instance.Show()
        解析立体.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' The tab follows the radio buttons on Instance. The tests are separate Ifs rather than
    ''' ElseIf, so when more than one is checked the last one tested wins. When none is checked, the
    ''' form keeps the tab it already had.
    ''' </summary>
    Private Sub Button22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        HomeDetailSettingsForm.Instance.Show()
        HomeDetailSettingsForm.Instance.BringToFront()

        ' Example: with only RadioButton25 checked, the first three tests fail, TabPage8 is
        ' selected, and the tests after it change nothing.
        If Instance.RadioButton42.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage20
        End If
        If Instance.RadioButton35.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage17
        End If
        If Instance.RadioButton36.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage21
        End If
        If Instance.RadioButton25.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage8
        End If

        If Instance.RadioButton3.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage1
        End If
        If Instance.RadioButton4.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage2
        End If
        ' RadioButton5 selects TabPage22 here, while the same button selects TabPage3 in
        ' Button10's handler.
        If Instance.RadioButton5.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage22
        End If
        If Instance.RadioButton6.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage4
        End If
        If Instance.RadioButton7.Checked Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage5
        End If
    End Sub


    ''' <summary>
    ''' Uses the same last-one-wins selection over seven radio buttons. If several are checked,
    ''' RadioButton33's TabPage18 takes precedence over the others.
    ''' </summary>
    Private Sub Button34_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        HomeDetailSettings2Form.Instance.Show()
        HomeDetailSettings2Form.Instance.BringToFront()

        If Instance.RadioButton11.Checked Then
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage1
        End If
        If Instance.RadioButton34.Checked Then
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage6
        End If

        If Instance.RadioButton10.Checked Then
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage2
        End If
        If Instance.RadioButton9.Checked Then
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage3
        End If
        If Instance.RadioButton8.Checked Then
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage4
        End If
        If Instance.RadioButton26.Checked Then
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage16
        End If
        If Instance.RadioButton33.Checked Then
            HomeDetailSettings2Form.Instance.TabControl1.SelectedTab = HomeDetailSettings2Form.Instance.TabPage18
        End If
    End Sub

    ''' <summary>
    ''' Uses the same last-one-wins selection over seven radio buttons that map onto five distinct
    ''' tabs.
    ''' </summary>
    Private Sub Button40_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        HomeDetailSettingsForm2.Instance.Show()
        HomeDetailSettingsForm2.Instance.BringToFront()

        If Instance.RadioButton15.Checked Then
            HomeDetailSettingsForm2.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm2.Instance.TabPage1
        End If
        If Instance.RadioButton14.Checked Then
            HomeDetailSettingsForm2.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm2.Instance.TabPage2
        End If

        If Instance.RadioButton29.Checked Then
            HomeDetailSettingsForm2.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm2.Instance.TabPage4
        End If
        If Instance.RadioButton19.Checked Then
            HomeDetailSettingsForm2.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm2.Instance.TabPage6
        End If

        ' RadioButton13 selects the same TabPage6 as RadioButton19, so either one lands there.
        If Instance.RadioButton13.Checked Then
            HomeDetailSettingsForm2.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm2.Instance.TabPage6
        End If

        ' RadioButton1 and RadioButton2 both select TabPage7.
        If Instance.RadioButton1.Checked Then
            HomeDetailSettingsForm2.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm2.Instance.TabPage7
        End If
        If Instance.RadioButton2.Checked Then
            HomeDetailSettingsForm2.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm2.Instance.TabPage7
        End If

    End Sub

    ''' <summary>
    ''' Always opens on TabPage1, with no radio button lookup.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        HomeDetailSettingsForm3.Instance.Show()
        HomeDetailSettingsForm3.Instance.BringToFront()
        HomeDetailSettingsForm3.Instance.BringToFront()

        ' The tab is set after Show, so the form opens with TabPage1 selected even if another tab
        ' was chosen earlier.
        HomeDetailSettingsForm3.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm3.Instance.TabPage1

    End Sub

    ''' <summary>
    ''' Tests the same nine radio buttons as Button22, in the same order, but maps them onto
    ''' HomeManualForm's tabs. For example, RadioButton42 selects TabPage9 here but TabPage20 in
    ''' HomeDetailSettingsForm. Later matches still override earlier ones.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        HomeManualForm.Instance.Show()
        HomeManualForm.Instance.BringToFront()

        If Instance.RadioButton42.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage9
        End If
        If Instance.RadioButton35.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage6
        End If

        If Instance.RadioButton36.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage7
        End If

        If Instance.RadioButton25.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage8
        End If

        If Instance.RadioButton3.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage1
        End If
        If Instance.RadioButton4.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage2
        End If
        If Instance.RadioButton5.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage3
        End If
        If Instance.RadioButton6.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage4
        End If
        If Instance.RadioButton7.Checked Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage5
        End If
    End Sub

End Class
