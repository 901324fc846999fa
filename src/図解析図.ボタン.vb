Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seven buttons share this handler, and each one shows the home form and brings it to the
    ''' front.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click, Button2.Click, Button5.Click, Button8.Click, Button59.Click, Button42.Click, Button43.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' This handler shows the basic design form and raises it above this one.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' 特性図１へ（解析図、解析図１）、特性図２へ（解析図２）、特性図３へ（解析図）は図特性図をそのタブで開く。
    ''' 図特性図の TabPage2 が特性図１、TabPage1 が特性図２、TabPage3 が特性図３。
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click, Button20.Click
        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()
        図特性図.Instance.TabControl1.SelectedTab = 図特性図.Instance.TabPage2
    End Sub

    ''' <summary>
    ''' It follows the same steps as Button21_Click but selects TabPage1. Show runs before the tab
    ''' is set, so the form is visible when the tab changes.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()
        図特性図.Instance.TabControl1.SelectedTab = 図特性図.Instance.TabPage1
    End Sub

    ''' <summary>
    ''' The same steps again, but this one selects TabPage3.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()
        図特性図.Instance.TabControl1.SelectedTab = 図特性図.Instance.TabPage3
    End Sub

    ''' <summary>
    ''' Shows the manual form and brings it to the front.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        図取説.Instance.Show()
        図取説.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' 各タブの四つの図（左上、左下、右上、右下）と、その横の 印刷、プレビュー、コピー のボタン。
    ''' </summary>
    Private Function 図とボタン() As Control()()
        ' There are 28 rows, four for each of seven tabs. Each row holds the picture box at index
        ' 0, then its print, preview and copy buttons in that order. The three click handlers
        ' below list these buttons column by column, so a button added here must also be added to
        ' the matching Handles clause. The array is rebuilt on every call.
        Return {
            New Control() {PictureBox1, Button11, Button4, Button13}, New Control() {PictureBox2, Button16, Button10, Button15},
            New Control() {PictureBox4, Button14, Button61, Button12}, New Control() {PictureBox3, Button18, Button60, Button17},
            New Control() {PictureBox5, Button19, Button62, Button31}, New Control() {PictureBox6, Button34, Button63, Button33},
            New Control() {PictureBox8, Button29, Button65, Button28}, New Control() {PictureBox7, Button30, Button64, Button32},
            New Control() {PictureBox9, Button35, Button66, Button47}, New Control() {PictureBox10, Button50, Button67, Button49},
            New Control() {PictureBox12, Button45, Button69, Button44}, New Control() {PictureBox11, Button46, Button68, Button48},
            New Control() {PictureBox13, Button24, Button70, Button38}, New Control() {PictureBox14, Button41, Button71, Button40},
            New Control() {PictureBox16, Button26, Button73, Button25}, New Control() {PictureBox15, Button27, Button72, Button39},
            New Control() {PictureBox17, Button51, Button74, Button55}, New Control() {PictureBox18, Button58, Button75, Button57},
            New Control() {PictureBox20, Button53, Button77, Button52}, New Control() {PictureBox19, Button54, Button76, Button56},
            New Control() {PictureBox23, Button81, Button37, Button85}, New Control() {PictureBox24, Button88, Button36, Button87},
            New Control() {PictureBox22, Button83, Button22, Button82}, New Control() {PictureBox21, Button84, Button23, Button86},
            New Control() {PictureBox27, Button90, Button89, Button94}, New Control() {PictureBox28, Button97, Button80, Button96},
            New Control() {PictureBox26, Button92, Button78, Button91}, New Control() {PictureBox25, Button93, Button79, Button95}}
    End Function

    ''' <summary>
    ''' Returns the picture box in the row that holds the clicked button, or Nothing when no row
    ''' holds it.
    ''' </summary>
    Private Function 図(ByVal ボタン As Object) As PictureBox
        For Each 行 As Control() In 図とボタン()
            ' The test is greater than 0, not 0 or more, so a picture box passed in never matches
            ' its own row. Only a button in positions 1 to 3 finds its box.
            If Array.IndexOf(行, ボタン) > 0 Then Return 行(0)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 印刷：押したボタンの図の名前を TextBox11（印刷箇所）に置いて印刷する。PrintPage はそれを読んで図を選ぶ。
    ''' mono のプレビューは自分の PrintController を PrintDocument2 に残すので、印刷の前に標準のものに戻す。
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click, Button16.Click, Button14.Click, Button18.Click,
            Button19.Click, Button34.Click, Button29.Click, Button30.Click, Button35.Click, Button50.Click, Button45.Click, Button46.Click,
            Button24.Click, Button41.Click, Button26.Click, Button27.Click, Button51.Click, Button58.Click, Button53.Click, Button54.Click,
            Button81.Click, Button88.Click, Button83.Click, Button84.Click, Button90.Click, Button97.Click, Button92.Click, Button93.Click
        ' Only the box's Name is handed over, through TextBox11. PrintPage looks the box up again
        ' by that name, so the name must be unique among the form's controls.
        TextBox11.Text = 図(sender).Name
        ' StandardPrintController prints without showing a status dialog.
        PrintDocument2.PrintController = New Printing.StandardPrintController()
        PrintDocument2.Print()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, Button10.Click, Button61.Click, Button60.Click,
            Button62.Click, Button63.Click, Button65.Click, Button64.Click, Button66.Click, Button67.Click, Button69.Click, Button68.Click,
            Button70.Click, Button71.Click, Button73.Click, Button72.Click, Button74.Click, Button75.Click, Button77.Click, Button76.Click,
            Button37.Click, Button36.Click, Button22.Click, Button23.Click, Button89.Click, Button80.Click, Button78.Click, Button79.Click
        ' The preview uses the same TextBox11 handoff, so it renders exactly the page that
        ' printing would produce.
        TextBox11.Text = 図(sender).Name
        ' The document is assigned again on every click before the dialog opens.
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click, Button15.Click, Button12.Click, Button17.Click,
            Button31.Click, Button33.Click, Button28.Click, Button32.Click, Button47.Click, Button49.Click, Button44.Click, Button48.Click,
            Button38.Click, Button40.Click, Button25.Click, Button39.Click, Button55.Click, Button57.Click, Button52.Click, Button56.Click,
            Button85.Click, Button87.Click, Button82.Click, Button86.Click, Button94.Click, Button96.Click, Button91.Click, Button95.Click
        ' Copies the box's current bitmap. Passing True keeps the data on the clipboard after the
        ' application exits.
        Clipboard.SetDataObject(図(sender).Image, True)
    End Sub

    ''' <summary>
    ''' TextBox11 の名前の図を、その大きさで一枚に印刷する。
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ' With True, Controls.Find searches every nested tab page. Index (0) takes the first
        ' match, so a name with no match throws, and CType fails if the match is not a PictureBox.
        Dim 箱 As PictureBox = CType(Controls.Find(TextBox11.Text, True)(0), PictureBox)
        ' Draws at offset 10, 0 on the page, scaled to the box's on-screen width and height rather
        ' than the bitmap's own size.
        e.Graphics.DrawImage(箱.Image, 10, 0, 箱.Width, 箱.Height)
        ' Every print job is a single page.
        e.HasMorePages = False
    End Sub

End Class
