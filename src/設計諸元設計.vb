' Keeps three text boxes of results (TextBox77, TextBox78 and TextBox76) and lets the user save
' all three to one text file, copy any one to the clipboard, print any one directly, or preview it
' before printing. The print and preview buttons first write a marker ("図", "元" or "量") into
' TextBox51 and load the matching box's text into StrPrint. PrintDocument4_PrintPage then consumes
' StrPrint page by page. After the last page it reloads StrPrint from the box the marker names, so
' the same document can be printed again. All handlers reach the controls through the shared
' Instance property rather than Me.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text still waiting to be printed; PrintPage cuts each printed page off the front of it, so
    ''' it must be loaded before any Print or preview call.
    ''' </summary>
    Dim StrPrint As String

    ''' <summary>
    ''' Page settings handed to PrintDocument4 by the preview buttons only; the direct-print buttons
    ''' leave the document's own defaults in place.
    ''' </summary>
    Dim PageSetting As New System.Drawing.Printing.PageSettings

    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Holds the marker that says which of the three boxes is being printed; PrintPage reads it to
    ''' refill StrPrint after the last page.
    ''' </summary>
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog4 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label

#Region "プロパティ"
    ''' <summary>
    ''' Single shared form instance handed out by Instance; replaced once the form has been closed
    ''' and disposed.
    ''' </summary>
    Private Shared _instance As 設計諸元設計
    Public Shared ReadOnly Property Instance() As 設計諸元設計
        Get
            ' A disposed form cannot be shown again, so a closed form is treated the same as none
            ' at all and a fresh one is set up.
            If (_instance Is Nothing OrElse _instance.IsDisposed) Then
                ' Takes the My.Forms default instance, makes it an MDI child of MDIParent1, titles
                ' it and shows it, so any caller of Instance gets a visible form.
                _instance = My.Forms.設計諸元設計
                'MdiParentプロパティにオブジェクトを設定する
                _instance.MdiParent = MDIParent1
                Dim ver As Single = 21
                'Formのテキストバーに表示されるテキスト
                _instance.Text = "設計諸元設計 " & ver
                'Formを表示する
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

#End Region

#Region "関数"

    ''' <summary>
    ''' Returns the folder of the running program's entry assembly, or an empty string when no entry
    ''' assembly is available.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim entryAssembly As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        If entryAssembly Is Nothing Then
            Return ""
        End If
        Return IO.Path.GetDirectoryName(entryAssembly.Location)
    End Function

#End Region

    '設計諸元設計
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()


    End Sub

    ''' <summary>
    ''' Does the same as Button6: brings the home form forward while this form stays open.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click 'ホームに戻る

        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Writes the three boxes into one text file chosen by the user; the dialog opens in the
    ''' User\設計諸量 folder under the program folder.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim saveFileDlg As New System.Windows.Forms.SaveFileDialog()
        Dim saveFolderPath As String
        saveFolderPath = GetExeAppPath() + "\User\設計諸量"
        saveFileDlg.InitialDirectory = saveFolderPath ' 起動時のカレントディレクトリ
        saveFileDlg.Filter =
            "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*" ' テキストファイルのみ表示

        'ダイアログの表示
        If saveFileDlg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim saveFileName As String = saveFileDlg.FileName ' 選択されたファイル名
            '書き込むファイルが既に存在している場合は、上書きする
            Dim sw As New System.IO.StreamWriter(saveFileName, False, System.Text.Encoding.Default)
            ' Lines are written in the order TextBox77, TextBox78, TextBox76; the False argument
            ' above makes an existing file be overwritten rather than appended to, and
            ' Encoding.Default uses the system's ANSI code page.
            sw.WriteLine(Instance.TextBox77.Text)
            sw.WriteLine(Instance.TextBox78.Text)
            sw.WriteLine(Instance.TextBox76.Text)
            '閉じる
            sw.Close()
        End If
    End Sub

    ''' <summary>
    ''' Prints TextBox77 straight to the default printer. The marker is set first, so of the three
    ''' checks only the "図" one matches and loads StrPrint.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        設計諸元設計.Instance.TextBox51.Text = "図"
        If 設計諸元設計.Instance.TextBox51.Text = "図" Then
            StrPrint = Instance.TextBox77.Text
        End If
        If 設計諸元設計.Instance.TextBox51.Text = "元" Then
            StrPrint = Instance.TextBox78.Text
        End If
        If 設計諸元設計.Instance.TextBox51.Text = "量" Then
            StrPrint = Instance.TextBox76.Text
        End If
        ' StandardPrintController sends the job without the printing-progress dialog that Windows
        ' Forms shows by default.
        PrintDocument4.PrintController = New Printing.StandardPrintController()
        PrintDocument4.Print()
    End Sub

    ''' <summary>
    ''' Same flow as Button4, but for TextBox78 under the "元" marker.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        設計諸元設計.Instance.TextBox51.Text = "元"

        If 設計諸元設計.Instance.TextBox51.Text = "図" Then
            StrPrint = Instance.TextBox77.Text
        End If
        If 設計諸元設計.Instance.TextBox51.Text = "元" Then
            StrPrint = Instance.TextBox78.Text
        End If
        If 設計諸元設計.Instance.TextBox51.Text = "量" Then
            StrPrint = Instance.TextBox76.Text
        End If

        '印刷
        PrintDocument4.PrintController = New Printing.StandardPrintController()
        PrintDocument4.Print()
    End Sub

    ''' <summary>
    ''' Same flow as Button4, but for TextBox76 under the "量" marker.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        設計諸元設計.Instance.TextBox51.Text = "量"
        If 設計諸元設計.Instance.TextBox51.Text = "図" Then
            StrPrint = Instance.TextBox77.Text
        End If
        If 設計諸元設計.Instance.TextBox51.Text = "元" Then
            StrPrint = Instance.TextBox78.Text
        End If
        If 設計諸元設計.Instance.TextBox51.Text = "量" Then
            StrPrint = Instance.TextBox76.Text
        End If
        '印刷
        PrintDocument4.PrintController = New Printing.StandardPrintController()
        PrintDocument4.Print()
    End Sub

    ''' <summary>
    ''' Draws as much of StrPrint as fits inside the page margins, then either keeps the rest for
    ''' the next page or ends the job.
    ''' </summary>
    Private Sub PrintDocument4_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage
        Dim fnt As New Font("MS UI Gothic", 11)
        Dim chars As Integer, lines As Integer
        Dim rect As New RectangleF(e.MarginBounds.Left, _
            e.MarginBounds.Top, e.MarginBounds.Width, _
            e.MarginBounds.Height)
        ' The measuring area is one font line shorter than the drawing rectangle, so the
        ' characters it reports always fit with room to spare.
        Dim size As New SizeF(e.MarginBounds.Width, _
            e.MarginBounds.Height - fnt.GetHeight(e.Graphics))
        Dim format As StringFormat
        Dim lnsString As String

        'e.Graphics.MeasureStringメソッドで印刷した文字列を数える
        e.Graphics.MeasureString(StrPrint, fnt, size, format, _
            chars, lines)
        '印刷する文字列を取得する
        lnsString = StrPrint.Substring(0, chars)

        '印刷する
        e.Graphics.DrawString(lnsString, fnt, Brushes.Black, _
            rect, format)

        ' Example: StrPrint holds 5000 characters and 1800 fit on a page. Page one draws
        ' characters 0 to 1799, StrPrint shrinks to the remaining 3200, and HasMorePages asks for
        ' another page. The loop repeats until chars reaches the full remaining length.
        If chars < StrPrint.Length Then
            'すべての文字列を印刷するまで続ける
            StrPrint = StrPrint.Substring(chars)
            'まだ印刷する文字があるときはtrueを設定
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' StrPrint has been used up by now, so it is reloaded from the box named by the
            ' marker. Without this, pressing print from the preview window would print an empty
            ' page.
            If 設計諸元設計.Instance.TextBox51.Text = "図" Then
                StrPrint = Instance.TextBox77.Text
            End If
            If 設計諸元設計.Instance.TextBox51.Text = "元" Then
                StrPrint = Instance.TextBox78.Text
            End If
            If 設計諸元設計.Instance.TextBox51.Text = "量" Then
                StrPrint = Instance.TextBox76.Text
            End If
        End If
        ' A new font is made for every page, so each one is disposed before the handler returns.
        fnt.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a print preview of TextBox77. The marker is set so PrintPage can reload the same text
    ''' once the preview has rendered it.
    ''' </summary>
    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click

        '印刷するテキストボックスの呼び出し
        設計諸元設計.Instance.TextBox51.Text = "図"

        '印刷開始
        PrintDocument4.DefaultPageSettings = PageSetting
        ' StrPrint must be filled before ShowDialog, because the preview runs PrintPage right away
        ' to build its pages.
        StrPrint = Instance.TextBox77.Text '印刷するテキスト
        '印刷プレビューに使われるドキュメントを設定する
        PrintPreviewDialog4.Document = PrintDocument4
        PrintPreviewDialog4.ShowDialog() '印刷プレビュー
    End Sub

    ''' <summary>
    ''' Preview of TextBox78 under the "元" marker, same flow as Button74.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        '印刷するテキストボックスの呼び出し
        設計諸元設計.Instance.TextBox51.Text = "元"

        '印刷開始
        PrintDocument4.DefaultPageSettings = PageSetting
        StrPrint = Instance.TextBox78.Text '印刷するテキスト
        '印刷プレビューに使われるドキュメントを設定する
        PrintPreviewDialog4.Document = PrintDocument4
        PrintPreviewDialog4.ShowDialog() '印刷プレビュー
    End Sub

    ''' <summary>
    ''' Preview of TextBox76 under the "量" marker, same flow as Button74.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        '印刷するテキストボックスの呼び出し
        設計諸元設計.Instance.TextBox51.Text = "量"

        '印刷開始
        PrintDocument4.DefaultPageSettings = PageSetting
        StrPrint = Instance.TextBox76.Text '印刷するテキスト
        '印刷プレビューに使われるドキュメントを設定する
        PrintPreviewDialog4.Document = PrintDocument4
        PrintPreviewDialog4.ShowDialog() '印刷プレビュー
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Passing True keeps the copied text on the clipboard after the program exits; Button3 and
        ' Button8 do the same for TextBox78 and TextBox76.
        Clipboard.SetDataObject(Instance.TextBox77.Text, True)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Clipboard.SetDataObject(Instance.TextBox78.Text, True)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Clipboard.SetDataObject(Instance.TextBox76.Text, True)
    End Sub

End Class
