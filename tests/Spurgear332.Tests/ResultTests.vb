Imports Spurgear332

''' <summary>
''' The 設計図 run for a wide helical gear.
''' </summary>
Public Class ResultTests

    ' The row 基礎円直径 of the drawing's table: its value cell, inside the frame lines.
    Private Shared Function BaseCircleCell() As Bitmap
        Dim pb = 図設計図.Instance.PictureBox37
        Dim cell As New Rectangle(pb.Width - 109, pb.Height - 629, 78, 18)
        Return DirectCast(pb.Image, Bitmap).Clone(cell, pb.Image.PixelFormat)
    End Function

    ' The text as 図設計図.枠文字 writes it, 4 pixels inside the cell's corner.
    Private Shared Function Written(text As String, background As Color, format As Imaging.PixelFormat) As Bitmap
        Dim bmp As New Bitmap(78, 18, format)
        Using g = Graphics.FromImage(bmp), fnt As New Font("ＭＳ Ｐゴシック", 8)
            g.Clear(background)
            g.DrawString(text, fnt, Brushes.Black, 3, 3)
        End Using
        Return bmp
    End Function

    <Fact>
    Public Sub DrawingOfAWideHelicalGearIsFinishedAndPrintsTheBaseCircleDiameter()
        UseStandardGear()
        Dim f = 設計基本諸元設計.Instance
        f.TextBox11.Text = "20" : f.TextBox6.Text = "15"
        f.Button1.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage1
        f.Button2.PerformClick()
        DrawDesignSheet()
        ' Base circle diameter: pitch diameter 2·XP times cos αt.
        Dim αt = Math.Atan(Math.Tan(20 * Math.PI / 180) / Math.Cos(15 * Math.PI / 180))
        Dim db = CDbl(HomeDetailSettingsForm.Instance.TextBox14.Text)
        Assert.Equal(2 * Val(f.TextBox7.Text) * Math.Cos(αt), db, 4)
        Dim cell = BaseCircleCell()
        Dim background = cell.GetPixel(cell.Width - 1, cell.Height - 1)
        Assert.True(Same(cell, Written(CStr(db), background, cell.PixelFormat)), "the cell does not show " & CStr(db))
    End Sub

    ' A chamfer of 0 gives the cone ends (C, RadioButton71) or the round ends (R, RadioButton72) of
    ' the face no length: the run still ends.
    <Theory>
    <InlineData("RadioButton71")>
    <InlineData("RadioButton72")>
    Public Sub DrawingOfAGearWithoutChamferIsFinished(ends As String)
        UseStandardGear()
        Dim putBack = Keep(HomeDetailSettingsForm.Instance)
        Try
            設計基本諸元設計.Instance.TextBox11.Text = "20"
            設計基本諸元設計.Instance.Button1.PerformClick()
            DirectCast(HomeDetailSettingsForm.Instance.Controls.Find(ends, True)(0), RadioButton).Checked = True
            HomeDetailSettingsForm.Instance.TextBox78.Text = "0"
            DrawDesignSheet()
        Finally
            putBack()
        End Try
    End Sub

    ' 円弧歯形修正 (HomeDetailSettings2Form's RadioButton26) draws its tables on the third sheet
    ' (PictureBox39), over the picture 設計図コントロール loads for it: the data table's row
    ' 歯形修正始点 Ｘic shows TextBox102 of HomeDetailSettingsForm.
    <Fact>
    Public Sub DrawingWithAnArcProfileModificationPrintsItsStartPoint()
        UseStandardGear()
        Dim putBack = Keep(HomeDetailSettings2Form.Instance, HomeDetailSettingsForm.Instance)
        Try
            Dim pb = 図設計図.Instance.PictureBox37
            HomeDetailSettings2Form.Instance.RadioButton26.Checked = True
            HomeDetailSettingsForm.Instance.TextBox102.Text = "13"
            DrawDesignSheet()
            Dim sheet = DirectCast(図設計図.Instance.PictureBox39.Image, Bitmap)
            Dim cell = sheet.Clone(New Rectangle(pb.Width - 149, pb.Height - 369, 78, 18), sheet.PixelFormat)
            Dim background = cell.GetPixel(cell.Width - 1, cell.Height - 1)
            Assert.True(Same(cell, Written("13", background, cell.PixelFormat)), "the cell does not show 13")
        Finally
            putBack()
        End Try
    End Sub

    ' 斜視図 (RadioButton22) turned and tilted by 0° (設定表示設定's TextBox8 and TextBox13) looks the
    ' way 右側図 (RadioButton21) does, 250 pixels higher: a sphere of radius 20 at 0° tilt, drawn at
    ' 90° (TextBox91), shows the same quarter circle in both.
    <Fact>
    Public Sub ObliqueViewOfASphereIsItsSideViewAtNoTurn()
        UseStandardGear()
        Dim putBack = Keep(図設計図.Instance, 設定表示設定.Instance)
        Dim pb = 図設計図.Instance.PictureBox37
        Dim image = pb.Image
        Try
            設定表示設定.Instance.TextBox8.Text = "0"
            設定表示設定.Instance.TextBox13.Text = "0"
            図設計図.Instance.TextBox91.Text = "1.5708"
            Dim sphere As Double() = {0, 0, 0, 0, 0, 20, 0, 0, 0, 0, 1, 0, 0}
            Dim draw = Function(view As RadioButton) As Bitmap
                           view.Checked = True
                           pb.Image = New Bitmap(pb.Width, pb.Height)
                           Using g = Graphics.FromImage(pb.Image)
                               g.Clear(Color.White)
                           End Using
                           図設計図.Instance.球(sphere)
                           Return DirectCast(pb.Image, Bitmap)
                       End Function
            Dim side = draw(図設計図.Instance.RadioButton21)
            Dim oblique = draw(図設計図.Instance.RadioButton22)
            Dim lower = side.Clone(New Rectangle(0, 250, side.Width, side.Height - 250), side.PixelFormat)
            Dim upper = oblique.Clone(New Rectangle(0, 0, side.Width, side.Height - 250), side.PixelFormat)
            Dim columns = Enumerable.Range(0, lower.Width).Where(Function(x) Enumerable.Range(0, lower.Height).Any(Function(y) lower.GetPixel(x, y).ToArgb() <> Color.White.ToArgb())).ToArray()
            Assert.True(columns.Length > 20, "右側図 does not show the sphere")
            Assert.True(Same(upper, lower), "斜視図 does not show the sphere as 右側図 does")
        Finally
            pb.Image = image
            putBack()
        End Try
    End Sub

End Class
