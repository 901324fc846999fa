' A help panel for the strength settings and strength analysis screens: each ButtonN_Click handler
' replaces the text in Instance.TextBox3 with a fixed Japanese explanation for one screen, then
' loads a matching PNG and shows it through ShowPicture. The handlers share only Instance.TextBox3
' and Instance.PictureBox3, so the most recent click always sets both panes. Within a handler, the
' text is written first and the image is loaded second. If the PNG cannot be loaded, the new text
' is already shown while the previous picture stays. The two Panel Paint handlers add no drawing
' of their own.
Partial Public Class HomeManualForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Help for the tooth-surface allowable values and safety factors, and for the scoring PV
    ''' limit, on the detailed settings screen.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        ' The plain assignment discards whatever an earlier click left in the box, so the panes
        ' never accumulate. Starting from one CRLF and then prefixing every appended line with
        ' another CRLF gives two empty lines above the dashed rule: the text begins with CRLF,
        ' CRLF, then the dashes.
        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　詳細設定　許容値②　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        ' Appending an empty string after vbCrLf is how each blank spacer line is produced;
        ' removing these lines would run the sections together.
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】④計算前に，タグ諸元の諸元を先に入力してください． "
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】用語・記号等は主として各解法に従います． "
        Instance.TextBox3.Text &= vbCrLf & ""
        ' This sentence is split over two appended lines with a full-width indent on the second,
        ' so it wraps at a fixed point instead of relying on the TextBox word wrap.
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】数値は関連する便覧，規格，解説書，インターネット上の解説，メ"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　ーカーカタログ等を参照して決定ください．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－歯面強さ－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】各解法の許容値と安全係数を入力します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－スコーリング強さ－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】PVの限界値を入力します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\詳細設定　許容値 ②.png"
        ' Image.FromFile throws if the file is missing or is not a readable image. Nothing here
        ' catches it, so the error leaves the new text beside the old picture. The returned Image
        ' keeps its file open until it is disposed.
        targetPicture = Image.FromFile(fileName)
        ' Ownership of the loaded Image passes to the PictureBox; this handler keeps no reference
        ' to it.
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the bending-strength coefficients screen, built the same way as the other handlers:
    ''' reset the text, append the lines, then swap the image.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　詳細設定　係数　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】用語・記号等は主として各解法に従います． "
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】数値は関連する便覧，規格，解説書，インターネット上の解説，メ"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　ーカーカタログ等を参照して決定ください．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－係数　曲げ強さ－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】各解法の曲げ強さの係数を入力します．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\詳細設定　係数.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the second coefficients screen, which covers tooth-surface strength rather than
    ''' bending.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　詳細設定　係数②　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】用語・記号等は主として各解法に従います． "
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【※】数値は関連する便覧，規格，解説書，インターネット上の解説，メ"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　ーカーカタログ等を参照して決定ください．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－歯面強さ－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】各解法の歯面強さの係数を入力します．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\詳細設定　係数②.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the analysis summary screen, explaining the selected items, the ○/× verdict, design
    ''' values, limit values and the final safety factor.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　強度一覧　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－強度一覧－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】解析の強度一覧を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－解析選択－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】設定でチェックされた解析項目を示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－判定－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】判定結果を○✕で表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        ' ○ marks a result that meets the allowable condition and × one that does not. The final
        ' safety factor section below describes the ratios behind this judgement.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】○印は強度の許容条件を満たす場合，×印は満たさない場合"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　です．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－設計値－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】基準円上の呼び接線力や応力等を示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－限界値－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】基準円上の許容接線力や許容応力等を示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－最終安全率－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】許容接線力と呼び接線力の比や許容応力と呼び応力の比を示し"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　判定一覧.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)


    End Sub

    ''' <summary>
    ''' Help for the Lewis-formula strength results screen.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　ルイス式等（強度）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－ルイス式等（強度）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ルイス式等による強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　ルイス式等（強度）.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)


    End Sub

    ''' <summary>
    ''' Help for the JSME bending-strength results screen.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　JSME解説（曲げ強度）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－JSME解説（曲げ強度）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】JSME解説による曲げ強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　JSME解説（曲げ強度）.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)


    End Sub

    ''' <summary>
    ''' Help for the JSME tooth-surface strength results screen.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　JSME解説（歯面強度）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－JSME解説（歯面強度）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】JSME解説による歯面強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　JSME解説（歯面強度）.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the JSME scoring results screen.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　JSME解説（スコーリング）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－JSME解説（スコーリング）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】JSME解説によるスコーリング強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　JSME解説（スコーリング）.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the simplified JGMA strength results screen.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　JGMA簡易規格（強度）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－JGMA簡易規格（強度）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】JGMA簡易規格による強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　JGMA簡易規格（強度）.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the JGMA bending results screen. Its note states that the check compares root
    ''' bending stress with the allowable root bending stress. Button11 describes the
    ''' tangential-force comparison instead.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　JGMA規格（曲げ強度）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－JGMA規格（曲げ強度）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】JGMA規格による曲げ強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】曲げ強さ許容条件は，歯元曲げ応力と許容歯元曲げ応力との比"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　較で行います．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　JGMA規格（曲げ強度）.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the second JGMA bending screen, where the check compares the nominal tangential
    ''' force on the reference circle with the allowable tangential force.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　JGMA規格（曲げ強度②）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－JGMA規格（曲げ強度②）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】JGMA規格による曲げ強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】曲げ強さ許容条件は，基準円上の呼び接線力と基準円上の許"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　容接線力との比較で行います．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　JGMA規格（曲げ強度）②.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the JGMA tooth-surface results screen, where the check compares contact stress with
    ''' the allowable contact stress.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　JGMA規格（歯面強度）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－JGMA規格（歯面強度）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】JGMA規格による歯面強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯面強さ許容条件は，歯面の接触応力と許容接触応力との比較"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　で行います．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　JGMA規格（歯面強度）.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Help for the second JGMA tooth-surface screen, which uses the tangential-force comparison
    ''' instead of contact stress.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        Instance.TextBox3.Text = vbCrLf
        'ダイアログの情報
        Dim fileName As String
        Dim targetPicture As Image
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　解析　JGMA規格（歯面強度②）　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　－JGMA規格（歯面強度②）－　　"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】JGMA規格による歯面強度の解析結果を表示します．"
        Instance.TextBox3.Text &= vbCrLf & ""
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯面強さ許容条件は，基準円上の呼び接線力と許容接線力との"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　比較で行います．"
        Instance.TextBox3.Text &= vbCrLf & ""

        '画像の設定

        fileName = GetExeAppPath() & "\System\画像\強度\解析　JGMA規格（歯面強度）②.png"
        targetPicture = Image.FromFile(fileName)
        ShowPicture(targetPicture)

    End Sub

    ''' <summary>
    ''' Swaps the image shown in Instance.PictureBox3 and releases the one it replaces. Every
    ''' handler loads a fresh Image from disk on each click, so without the dispose each click would
    ''' leave another Image and its open file behind.
    ''' </summary>
    Private Sub ShowPicture(newImage As Image)
        Dim oldImage As Image = Instance.PictureBox3.Image
        ' The new image is assigned before the old one is disposed, so the PictureBox never holds
        ' a disposed Image that a repaint could try to draw.
        Instance.PictureBox3.Image = newImage
        ' On the first call the box has no image, so there is nothing to release. Disposing also
        ' frees the file that Image.FromFile kept open for the old picture.
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    ''' <summary>
    ''' An empty handler; Panel27 is drawn only by its default painting.
    ''' </summary>
    Private Sub Panel27_Paint(sender As Object, e As PaintEventArgs) Handles Panel27.Paint

    End Sub

    ''' <summary>
    ''' An empty handler like Panel27_Paint; removing either handler changes nothing that is drawn.
    ''' </summary>
    Private Sub Panel131_Paint(sender As Object, e As PaintEventArgs) Handles Panel131.Paint

    End Sub
End Class
