' Four button handlers each rebuild a help page. Each one clears TextBox4 on Instance and appends
' fixed Japanese lines about tooth profiles, crowning shape, crowning types or crowning
' evaluation. It then loads a matching PNG from a folder under the path GetExeAppPath returns and
' passes it to SetPageImage. SetPageImage is the shared step: it swaps the picture in
' Instance.PictureBox5 and disposes the image it replaced, so the box holds only the most recent
' picture across page switches. The handlers share no state except these two controls, so they can
' be clicked in any order and each click simply replaces the text and the picture.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        ' Assigning instead of appending discards the previous page. Every following line also
        ' starts with vbCrLf, so the text opens with two line breaks: an empty line, another empty
        ' line, then the dashed rule.
        Instance.TextBox4.Text = vbCrLf
        Dim filePath As String
        Dim bmp As Drawing.Image
        Instance.TextBox4.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox4.Text &= vbCrLf & "　　　　◆　各種歯形２　"
        Instance.TextBox4.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】各種歯形を表示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"


        ' These lines describe the upper and lower halves of the picture loaded below, so the text
        ' and the PNG must be changed together or the description will point at the wrong figure.
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図上は軸平面上歯形です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図下は歯筋平面上歯形です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"


        ' The folder is built by plain concatenation onto whatever GetExeAppPath returns, with a
        ' leading backslash, so that path must not already end in one.
        filePath = GetExeAppPath() & "\System\画像\片あたり\" & "歯形表示２.png"
        ' Image.FromFile raises FileNotFoundException when the file is absent and
        ' OutOfMemoryException when the file is not a readable image format. Neither is caught
        ' here, so the new text stays on screen while the old picture remains. The returned image
        ' keeps the file open until it is disposed.
        bmp = Bitmap.FromFile(filePath)

        ' Ownership of bmp passes to the PictureBox here. The handler keeps no reference, and
        ' SetPageImage disposes this image when the next page replaces it.
        SetPageImage(Instance.PictureBox5, bmp)

    End Sub


    ''' <summary>
    ''' Same build-then-show sequence as the other handlers. The empty strings appended between
    ''' items act as blank separator lines, since each append adds its own vbCrLf.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Instance.TextBox4.Text = vbCrLf
        Dim filePath As String
        Dim bmp As Drawing.Image
        Instance.TextBox4.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox4.Text &= vbCrLf & "　　　　◆　クラウニング形状　"
        Instance.TextBox4.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】解析で扱うクラウニングの形状は基礎平面上の円弧です．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】円弧は基礎平面上の歯面母線と歯車１軸に垂直な設計基準点を"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　通る平面との交点で歯面母線に接する円弧です．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面母線はクラウニング前のインボリュートヘリコイド歯面を形成す"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　る母線です．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面はインボリュートヘリコイドに接する歯面となります．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ここでは，この円弧歯形をクラウニング歯形，歯面をクラウニング歯"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　面の基本形とします．"
        Instance.TextBox4.Text &= vbCrLf & ""

        filePath = GetExeAppPath() & "\System\画像\片あたり\" & "クラウニング.png"
        bmp = Bitmap.FromFile(filePath)

        SetPageImage(Instance.PictureBox5, bmp)

    End Sub

    ''' <summary>
    ''' The four plane definitions are indented with full-width spaces so their continuation lines
    ''' align under the bracketed labels in the text box; the layout depends on the box using a font
    ''' where those spaces keep a fixed width.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Instance.TextBox4.Text = vbCrLf
        Dim filePath As String
        Dim bmp As Drawing.Image
        Instance.TextBox4.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox4.Text &= vbCrLf & "　　　　◆　各種クラウニング　"
        Instance.TextBox4.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　－各種平面－　　"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図に設計基準点を通る４種類の平面とその上の歯形を示しま"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　す．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　【基礎平面】　基礎円筒に接する平面"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　【歯筋平面】　歯車軸の共通垂線と設計基準点での歯筋方向を"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　　　　　　　　含む面"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　【軸平面】　歯車軸１，２を含む平面"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　【ピッチ平面】　設計基準点を通り歯車軸の共通垂線に垂直な平"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　　　　　　　　面"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　－各種クラウニングの評価－　　"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】本ソフトのクラウニングの基本形は，基礎平面上の歯形を修正す"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　るクラウニングです．"
        Instance.TextBox4.Text &= vbCrLf & ""

        Instance.TextBox4.Text &= vbCrLf & "　　　【□】基本形以外のクラウニングの評価は，基本形の評価法を用い近"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　似的におこないます．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ホブ回動の場合　：ホブ回動によるクラウニング形成の場合"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　・設計基準点での歯筋平面上半径または軸平面上半径がホブ回"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　動半径となる基本のクラウニング歯面によりクラウニング評価を"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　近似的におこないます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　・すなわち，設計基準点でのホブ回動半径を歯筋平面上半径ま"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　たは軸平面上半径とみなして代入し，基礎平面上半径に換算して"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　クラウニング評価を近似的におこないます．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】設計図表示の場合　：歯先面歯形にクラウニングを与えた場合"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　・設計基準点での歯先面歯形の半径がピッチ平面上半径となる基"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　本のクラウニング歯面によりクラウニング評価を近似的におこない"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　・すなわち，設計基準点での歯先面歯形の半径をピッチ平面上半"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　径とみなして代入し，基礎平面上半径に換算してクラウニング評価"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　を近似的におこないます．"
        Instance.TextBox4.Text &= vbCrLf & ""


        ' The image name differs from the heading text, so the pairing of page and picture exists
        ' only in this line.
        filePath = GetExeAppPath() & "\System\画像\片あたり\" & "各種歯形面.png"
        bmp = Bitmap.FromFile(filePath)

        SetPageImage(Instance.PictureBox5, bmp)

    End Sub

    ''' <summary>
    ''' Longest page. Its text refers to analysis figure 1, the red double circle and the progress
    ''' box, but this handler only explains them: it computes and draws nothing beyond showing the
    ''' static picture.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Instance.TextBox4.Text = vbCrLf
        Dim filePath As String
        Dim bmp As Drawing.Image
        Instance.TextBox4.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox4.Text &= vbCrLf & "　　　　◆　評価法　"
        Instance.TextBox4.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　－クラウニング評価－"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ここでは，クラウニングによる片あたり防止効果を評価します．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】回転角零では，歯面１が設計基準点を通ります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【★ 】解析図の歯面は回転零で公差で示した誤差がある場合を表示して"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　います．従って，歯面１と２は干渉した状態で表示されています．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】実際には，歯車２が一定量回転した位置で接します．"
        Instance.TextBox4.Text &= vbCrLf & ""

        Instance.TextBox4.Text &= vbCrLf & "　－簡易評価－"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】簡易評価では回転角零の接触点により評価します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】接触点は歯面内にある場合は，解析図に赤二重丸で表示されま"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　す．歯面内にない場合は表示されません．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】同時に，解析図１左上に評価結果，歯面内または歯面外の表記が"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　されます．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面内は接触点が歯面内にある場合，歯面外は接触点が歯面外"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　にある場合です．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】簡易評価ではラフな評価となり，正確な判断は詳細評価が必要で"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　す．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【★】歯面上に接触点が現れない場合はＮＧです．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【★】歯面上の接触点が歯面中心に近いほどクラウニング効果が大と言"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　えます．"
        Instance.TextBox4.Text &= vbCrLf & ""

        Instance.TextBox4.Text &= vbCrLf & "　－詳細評価－"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】詳細評価では歯面上に触線が表れるかにより判断します．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】触線は歯面上の接触点軌跡線です．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】触線の計算は時間がかかります．進度状況は解析図１左上の進度"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　表示ボックスに表示されます．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【★】触線が歯面から外れると片当たりが発生します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【★】触線は歯幅中心近くにあるのが望ましいと言えます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】また，触線の大きさはかみあい率１以上が確保される大きさである"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　必要があります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　－食違い軸歯車－"
        ' A line of only full-width spaces shows as a blank line, just like the empty strings
        ' elsewhere.
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】軸角誤差とクラウニングがある場合，厳密には点接触で不等角速"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　度比の食違い軸歯車となります．"
        Instance.TextBox4.Text &= vbCrLf & ""


        Instance.TextBox4.Text &= vbCrLf & "　－解析時間－"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】従って，接触点の計算には５次元の数値計算による評価が必要で"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　膨大な時間を要します．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】接触点の軌跡の計算の場合は６次元となります．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】本ソフトでは１次元の評価で可能な新解法を開発することにより劇的"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　に時間短縮を図ることに成功しています．"
        Instance.TextBox4.Text &= vbCrLf & ""
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】接触点の軌跡の計算の場合は２次元となります．"
        Instance.TextBox4.Text &= vbCrLf & ""



        filePath = GetExeAppPath() & "\System\画像\片あたり\" & "解析.png"
        bmp = Bitmap.FromFile(filePath)

        SetPageImage(Instance.PictureBox5, bmp)

    End Sub

    ''' <summary>
    ''' Replaces the image shown in pb and releases the one it displaced. The box takes ownership of
    ''' every image passed in, so a caller must neither dispose img itself nor share it with another
    ''' control.
    ''' </summary>
    Private Sub SetPageImage(pb As PictureBox, img As Drawing.Image)
        ' The old reference is captured before the assignment so it can still be disposed once the
        ' box no longer points to it.
        Dim old As Drawing.Image = pb.Image
        pb.Image = img
        ' Disposing only after the swap means the box never holds a disposed image, which would
        ' fail when it next paints. On the first call the box is empty, so the Nothing check skips
        ' disposal. Disposing also releases the file lock that Image.FromFile held on the previous
        ' PNG.
        If old IsNot Nothing Then old.Dispose()
    End Sub
End Class
